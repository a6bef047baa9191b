Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class perakendemehsul

    ''' <summary>
    ''' Not assigned in this class; gonder reads it to pick the mode: True sends the focused product
    ''' to the sale, False writes it into the current quick-menu row. It defaults to False.
    ''' </summary>
    Public forSale As Boolean
    ''' <summary>
    ''' A relative path, resolved against the process working directory; FormClosed saves to the
    ''' same path.
    ''' </summary>
    Dim fileName As String = "xml\perakendemehsullar.xml"

    Private Sub perakendemehsul_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Columns must exist before a layout is restored onto them. The restore has to come
            ' before selahiyetyukle, or a saved layout could show the stock column again after the
            ' permission check hid it.
            GridControl1.ForceInitialize()
            If IO.File.Exists(fileName) Then GridControl1.MainView.RestoreLayoutFromXml(fileName) ' none is saved before the first closing
            CheckEdit1.Checked = My.Settings.baglanma
            Me.MehsulTableAdapter.Fill(Me.Setperakende.Mehsul)
            ' Loads only the signed-in user's permission rows; the ToString result is discarded.
            Me.SelahiyetlerTableAdapter.FillBy(Me.Setperakende.selahiyetler, giris.istifadeciid).ToString()
            selahiyetyukle()
            ' Any exception above is swallowed, so a failure skips the remaining steps, including
            ' the default quantity of 1.
            SpinEdit1.Text = 1
        Catch ex As Exception

        End Try
    End Sub
    Sub selahiyetyukle()
        Try
            ' Reads the permission flag from the current permission row; with no row for the user,
            ' Current is Nothing and the lookup throws, which ends in the message box.
            If SelahiyetlerBindingSource.Current!pperakendeqaliq = True Then
                GridView1.Columns("qaliq").Visible = True
                GridView1.Columns("qaliq").OptionsColumn.ShowInCustomizationForm = True
            Else
                ' Hiding it from the customization form too keeps staff from bringing it back
                ' through the column chooser.
                GridView1.Columns("qaliq").Visible = False
                GridView1.Columns("qaliq").OptionsColumn.ShowInCustomizationForm = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Xeta 99655")
        End Try
    End Sub
    Sub mehsulyukle()
        Try
        Catch ex As Exception

        End Try
    End Sub
    Private Sub perakendemehsul_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dim filepath As String = "xml\perakendemehsullar.xml"
            ' Filter, search text and grouping are cleared before saving so they are not stored in
            ' the layout.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearGrouping()
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(filepath)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The grid's find filter does the search even though its own find panel is disabled.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub
    Public Sub gonder()
        Try
            ' Nothing to send when the search matches no rows.
            If GridView1.RowCount = 0 Then Exit Sub
            If forSale = True Then
                If SpinEdit1.EditValue < 0 Then Exit Sub
                If SpinEdit1.EditValue = 0 Then Exit Sub
                Dim b As String = GridView1.GetFocusedRow("barkod").ToString()
                ' The quantity is written before the barcode is set and before axtaris runs.
                perakendesatis.TextEdit1.Text = ""
                perakendesatis.SpinEdit2.EditValue = SpinEdit1.EditValue
                perakendesatis.TextEdit1.Text = b
                perakendesatis.axtaris()
                ' Resets the quantity for the next pick when the form stays open.
                SpinEdit1.EditValue = 1
                TextEdit1.Focus()
                If CheckEdit1.Checked = True Then
                    Me.Close()
                Else

                End If

            ElseIf forSale = False Then
                Dim barkod As String = GridView1.GetFocusedRow("barkod")
                Dim idmehsul As String = GridView1.GetFocusedRow("id")
                Dim mehsul As String = GridView1.GetFocusedRow("mehsul")
                Dim qiymet As String = GridView1.GetFocusedRow("sqiymet")
                celdmenu.CeldmenuBindingSource.Current!barkod = barkod
                celdmenu.CeldmenuBindingSource.Current!mehsul = mehsul
                celdmenu.CeldmenuBindingSource.Current!idmehsul = idmehsul
                celdmenu.CeldmenuBindingSource.Current!qiymet = qiymet
                ' EndEdit commits the row to the table before Update writes it to the database.
                celdmenu.CeldmenuBindingSource.EndEdit()
                celdmenu.CeldmenuTableAdapter.Update(celdmenu.Setceldmenu.celdmenu)
                ' Find returns the first row with this idmehsul, so if another button already
                ' holds the same product, the selection moves to that button.
                celdmenu.CeldmenuBindingSource.Position = celdmenu.CeldmenuBindingSource.Find("idmehsul", idmehsul)
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            gonder()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' With KeyPreview on, these keys reach the form even while the search box has focus, so
    ''' Up/Down move the grid during typing.
    ''' </summary>
    Private Sub perakendemehsul_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Up Then
                GridView1.MovePrev()
                e.SuppressKeyPress = True
            End If
            If e.KeyCode = Keys.Down Then
                GridView1.MoveNext()
                e.SuppressKeyPress = True
            End If
            If e.KeyCode = Keys.Enter Then
                gonder()
            End If
            If e.KeyCode = Keys.Right Then
                SpinEdit1.SelectAll()
                SpinEdit1.Focus()
                e.SuppressKeyPress = True
            End If
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Try
            If CheckEdit1.Checked = True Then
                My.Settings.baglanma = True
                TextEdit1.Focus()
            ElseIf CheckEdit1.Checked = False Then
                My.Settings.baglanma = False
                TextEdit1.Focus()
            End If
            ' Saved at once, so the choice survives even if the form is not closed normally.
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            GridView1.ShowCustomization()
            GridView1.CustomizationForm.Text = "Sütun Seçimi"
        Catch ex As Exception

        End Try
    End Sub
End Class
