Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.Skins
''' <summary>
''' Lists retail partners from Setperakende. The binding-source filter hides ids below
''' MinimumSelectablePartnerId, and edit and payment actions need an id strictly above it. So id 1
''' stays visible and can be sent to a sale, but it can never be edited or paid.
''' </summary>
Public Class perakendecari
    ''' <summary>
    ''' Serves two checks: the list filter keeps id &gt;= 1, and the actionable check needs id &gt;
    ''' 1.
    ''' </summary>
    Private Const MinimumSelectablePartnerId As Integer = 1
    Private Sub perakendecari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim path As String
            path = "xml\perakendecariler.xml"
            ' The view must exist before a saved layout is applied (none before the first closing).
            ' Restoring happens before Fill, and any exception here silently skips every later
            ' step, including Fill and the filter.
            GridControl1.ForceInitialize()
            If IO.File.Exists(path) Then GridControl1.MainView.RestoreLayoutFromXml(path)
            PerakendecailerTableAdapter.Fill(Setperakende.Perakendecailer)
            ApplySelectablePartnerFilter()
            UpdatePartnerActionButtons()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ApplySelectablePartnerFilter()
        ' Builds the text "id >= 1". The invariant culture keeps the number in plain digits
        ' whatever the machine's regional settings are.
        PerakendecailerBindingSource.Filter = "id >= " & MinimumSelectablePartnerId.ToString(Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Returns False with partnerId 0 when the grid is empty, when the focused handle is negative
    ''' (not a data row), or when id is Nothing, DBNull or not parseable as an Integer.
    ''' </summary>
    Private Function TryGetSelectedPartnerId(ByRef partnerId As Integer) As Boolean
        partnerId = 0

        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then Return False

        Dim idValue = GridView1.GetFocusedRow()("id")
        If idValue Is Nothing OrElse Convert.IsDBNull(idValue) Then Return False

        Return Integer.TryParse(idValue.ToString(), partnerId)
    End Function

    Private Function TryGetActionablePartnerId(ByRef partnerId As Integer) As Boolean
        ' Example: id 1 is selected but 1 > 1 fails, so it is not actionable; id 7 passes.
        Return TryGetSelectedPartnerId(partnerId) AndAlso partnerId > MinimumSelectablePartnerId
    End Function

    ''' <summary>
    ''' Runs after load and on every focus change, so the three buttons always follow the focused
    ''' row.
    ''' </summary>
    Private Sub UpdatePartnerActionButtons()
        Dim selectedPartnerId As Integer
        Dim hasActionablePartner As Boolean = TryGetActionablePartnerId(selectedPartnerId)

        SimpleButton2.Enabled = hasActionablePartner
        SimpleButton3.Enabled = hasActionablePartner
        SimpleButton4.Enabled = hasActionablePartner
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        UpdatePartnerActionButtons()
    End Sub
    Private Sub perakendecari_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Dim path As String
            path = "xml\perakendecariler.xml"
            ' Search, filter and grouping are cleared before saving, so Load restores only columns
            ' and view options, and the next session opens unfiltered.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearGrouping()
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(path)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The grid's own find panel is disabled, so this box is the only source of the find
            ' text.
            GridView1.FindFilterText = TextEdit1.Text

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Passes the focused row to the perakendesatis sale form. The price from satisqiymet2 must be
    ''' set before HesaplaQiymet recalculates. Any conversion failure, such as a DBNull id, is shown
    ''' in a message box.
    ''' </summary>
    Sub gonder()
        Try
            If GridView1.RowCount = 0 Then Return
            Dim idd As Integer = Convert.ToInt32(GridView1.GetFocusedRow()("id"))
            ' Only ids below 1 are refused here, so id 1 can still be picked for a sale.
            If idd < 1 Then Return
            Dim cari As String = GridView1.GetFocusedRow()("cariad").ToString
            perakendesatis.IdcariSpinEdit.EditValue = idd
            perakendesatis.Satisqiymetler = CDec(GridView1.GetFocusedRow()("satisqiymet2").ToString)
            perakendesatis.HesaplaQiymet()
            perakendesatis.Label6.Text = cari
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
           gonder()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        Try
            ' The arrow keys move the grid focus while typing, which also refreshes the buttons
            ' through FocusedRowChanged.
            If e.KeyCode = Keys.Up Then
                GridView1.MovePrev()

            End If
            If e.KeyCode = Keys.Down Then
                GridView1.MoveNext()

            End If
            If e.KeyCode = Keys.Enter Then
                If GridView1.RowCount = 0 Then Return
                gonder()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Clearing the text also clears the find filter through EditValueChanged. The defaults
            ' are set before AddNew so the new row takes them.
            TextEdit1.Text = ""
            yenicari.DatamagazaDataSet.cariler.qeydtarixColumn.DefaultValue = DateTime.Now
            yenicari.DatamagazaDataSet.cariler.idqrubColumn.DefaultValue = 1
            yenicari.DatamagazaDataSet.cariler.satisqiymet2Column.DefaultValue = 1
            yenicari.DatamagazaDataSet.cariler.ilkqaliqColumn.DefaultValue = 0
            yenicari.CarilerBindingSource.AddNew()
            yenicari.ShowDialog()
            ' Disposing the default instance means the next use of yenicari gets a fresh form.
            yenicari.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Dim selectedPartnerId As Integer
            If Not TryGetActionablePartnerId(selectedPartnerId) Then Return

            ' The table is refilled first so that Find can locate the partner by id.
            yenicari.CarilerTableAdapter.Fill(yenicari.DatamagazaDataSet.cariler)
            yenicari.CarilerBindingSource.Position = yenicari.CarilerBindingSource.Find("id", selectedPartnerId)
            yenicari.SimpleButton6.Enabled = True

            yenicari.ShowDialog()
            yenicari.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Dim selectedPartnerId As Integer
            If Not TryGetActionablePartnerId(selectedPartnerId) Then Return

            ' A column default applies only to rows created after it is set, so it must come
            ' before yeni().
            medaxil.Setodemeler.hereketler.idcariColumn.DefaultValue = selectedPartnerId
            medaxil.yeni()
            medaxil.ShowDialog()
            medaxil.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Dim selectedPartnerId As Integer
            If Not TryGetActionablePartnerId(selectedPartnerId) Then Return

            ' Works the same way as the incoming payment, but uses the mexaric1 form.
            mexaric1.Setodemeler.hereketler.idcariColumn.DefaultValue = selectedPartnerId
            mexaric1.yeni()
            mexaric1.ShowDialog()
            mexaric1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub perakendecari_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' KeyPreview is on, so Escape closes the form even while the search box has focus.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
