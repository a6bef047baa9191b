Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Public Class qaimeqaytarma
    Public qebzqaytarma As String = "xml\qebzqaytarma.xml"
    Private totalSummary As Integer = 0
    Private gonderFailed As Boolean = False
    ''' <summary>
    ''' Fills the two lookup tables, then lets the fiscal-register setting decide which pair of
    ''' search boxes works. With the register on, only TextEdit1/Button3 and TextEdit5/Button1 stay
    ''' enabled; with it off, only TextEdit2/Button2 and TextEdit4/Button4. Any exception here is
    ''' shown in a message box, and the enabling steps after it are skipped.
    ''' </summary>
    Private Sub qaimeqaytarma_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            Me.NbaayarTableAdapter.Fill(Me.TerminalDataSet.nbaayar)
            ' mehsulolcu is the data source for the idolcu column's lookup editor, which shows
            ' olcu for each id.
            Me.MehsulolcuTableAdapter.Fill(Me.Qaimeqaytar.mehsulolcu)
            Dim fiscalEnabled As Boolean = FiscalRegisterSettings.IsFiscalRegisterEnabled()
            If fiscalEnabled Then
                TextEdit2.Enabled = False
                TextEdit4.Enabled = False
                Button2.Enabled = False
                Button4.Enabled = False
            Else
                TextEdit1.Enabled = False
                TextEdit5.Enabled = False
                Button3.Enabled = False
                Button1.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub axtar()
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub QaimelerBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        ' Validate and EndEdit push pending edits into the dataset first, so UpdateAll writes them
        ' too.
        Me.Validate()
        Me.QaimelerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Qaimeqaytar)

    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
        Try

            If e.KeyCode = Keys.Enter Then
                Dim str As String = TextEdit1.Text
                If str = "" Then Exit Sub

                axtar()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Totals the checked rows into SpinEdit1 from GridColumn16, an unbound value equal to miqdar *
    ''' qiymet * (100 - endirimfaiz) / 100. For example, qiymet 10 with endirimfaiz 20 gives 8, and
    ''' miqdar 3 gives 24. Adding a second row worth 5 shows 29.0, because SpinEdit1 uses the n1
    ''' format.
    ''' </summary>
    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged
        Dim total As Decimal = 0D

        ' The view uses CheckBoxRowSelect, so these are the rows whose checkbox is ticked. An
        ' empty selection leaves the total at 0.
        For Each rowHandle As Integer In GridView1.GetSelectedRows()
            total += GridView1.GetRowCellValue(rowHandle, GridColumn16)
        Next

        SpinEdit1.Value = total


    End Sub

    Private Sub GridView1_CustomDrawFooterCell(sender As Object, e As FooterCellCustomDrawEventArgs) Handles GridView1.CustomDrawFooterCell
        ' Only the qiymet footer is changed; its shown text becomes totalSummary instead of the
        ' grid's computed sum.
        If Equals(e.Column.FieldName, "qiymet") Then
            e.Info.DisplayText = totalSummary.ToString()
            e.Column.SummaryItem.DisplayFormat = "Tổng: {0:N2}"
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Copies every checked row to the sales screen as return lines. It neither closes this form
    ''' nor sets documentid; SimpleButton3_Click does both after the call.
    ''' </summary>
    Public Sub Gonder()
        Dim isBegun As Boolean = False
        gonderFailed = False

        Try

            Dim selectedRows = GridView1.GetSelectedRows()

            ' The line type is set to 6 before any row is added.
            perakendesatis.IdtipSpinEdit.EditValue = 6

            ' The update lock batches repainting while many rows are added. isBegun ensures
            ' EndUpdate runs only after a BeginUpdate that succeeded.
            perakendesatis.GridView1.BeginUpdate()
            isBegun = True

            For Each rowHandle As Integer In selectedRows
                CopyReturnRowToSaleScreen(rowHandle)
            Next

        Catch ex As Exception
            gonderFailed = True
            MessageBox.Show("Hata: " & ex.Message & Environment.NewLine & ex.StackTrace, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If isBegun Then
                Try
                    perakendesatis.GridView1.EndUpdate()
                Catch

                End Try
            End If
            ' Runs even after an error, so the sales screen recalculates totals over whatever rows
            ' were already copied.
            perakendesatis.TriggerGridViewCalculations()
        End Try

    End Sub
    ''' <summary>
    ''' Sends the whole sale: it checks every row, copies them through Gonder and closes the form.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' An empty grid returns here, so nothing is sent and the form stays open.
            If GridView1.RowCount <= 0 Then Exit Sub
            GridView1.SelectAll()
            perakendesatis.IdtipSpinEdit.EditValue = 6
            Gonder()
            If gonderFailed Then Exit Sub
            Dim fiscalEnabled As Boolean = FiscalRegisterSettings.IsFiscalRegisterEnabled()
            If fiscalEnabled Then
                ' With the fiscal register on, the sales screen receives the documentid of the
                ' current header row.
                perakendesatis.documentid = QaimelerBindingSource.Current("documentid")
            End If
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

            Me.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends only the rows the cashier checked. Unlike Gonder, it also passes documentid and closes
    ''' the form inside the Try. An exception therefore skips both steps and leaves this form open
    ''' after the message box.
    ''' </summary>
    Public Sub GonderSeciliSatirlar()
        Dim isBegun As Boolean = False

        Try
            Dim selectedRows = GridView1.GetSelectedRows()
            perakendesatis.IdtipSpinEdit.EditValue = 6
            perakendesatis.GridView1.BeginUpdate()
            isBegun = True
            For Each rowHandle As Integer In selectedRows
                CopyReturnRowToSaleScreen(rowHandle)
            Next

            Dim fiscalEnabled As Boolean = FiscalRegisterSettings.IsFiscalRegisterEnabled()
            If fiscalEnabled Then
                perakendesatis.documentid = QaimelerBindingSource.Current("documentid")
            End If
            Me.Close()

        Catch ex As Exception
            MessageBox.Show("Hata: " & ex.Message & Environment.NewLine & ex.StackTrace, "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If isBegun Then
                Try
                    perakendesatis.GridView1.EndUpdate()
                Catch

                End Try
            End If
            perakendesatis.TriggerGridViewCalculations()
        End Try

    End Sub
    ''' <summary>
    ''' Appends one new line to the sales screen's binding source and fills it from a single row of
    ''' this grid. AddNew makes the new line Current, so every assignment below goes into it.
    ''' </summary>
    Private Sub CopyReturnRowToSaleScreen(rowHandle As Integer)
        perakendesatis.PerakendemalhereketBindingSource.AddNew()

        ' Only stored fields are copied. The unbound totals (GridColumn15, GridColumn16 and the
        ' rest) are not copied.
        Dim returnFields = {"mehsulad", "barkod", "idmal", "idolcu", "edv", "qiymet",
                            "miqdar", "endirimfaiz", "satisqiymet", "kod", "icsay",
                            "idsatici", "satici", "vattype", "menfetqiymet"}

        For Each fieldName As String In returnFields
            ' A field that yields Nothing from the grid is stored as DBNull, so the typed column
            ' accepts it.
            perakendesatis.PerakendemalhereketBindingSource.Current(fieldName) =
                If(GridView1.GetRowCellValue(rowHandle, fieldName), DBNull.Value)
        Next

        Dim returnedRowView = TryCast(perakendesatis.PerakendemalhereketBindingSource.Current, DataRowView)
        Dim returnedPeakId As Integer
        ' The source line's id is registered only when the new line is a DataRowView and the id
        ' parses as an Integer; otherwise that step is skipped.
        If returnedRowView IsNot Nothing AndAlso
           Integer.TryParse(Convert.ToString(GridView1.GetRowCellValue(rowHandle, "id")), returnedPeakId) Then
            perakendesatis.RegisterSatisKampaniyaReturnSource(returnedRowView.Row, returnedPeakId)
        End If

        ' UpdateCurrentRow commits the new line in the sales grid before RefreshData redraws it.
        perakendesatis.GridView1.UpdateCurrentRow()
        perakendesatis.GridView1.RefreshData()
    End Sub

    ''' <summary>
    ''' Finds a sale by the text in TextEdit4 using FillBy4. Because ClearBeforeFill is set, the
    ''' Qaimeler table is replaced each time, and result is the number of rows loaded.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            If TextEdit4.Text = "" Then Exit Sub
            Dim numara1 As String = TextEdit4.Text
            Dim result As Integer = Me.QaimelerTableAdapter.FillBy4(Me.Qaimeqaytar.Qaimeler, numara1)

            ' Only an exact single match loads that sale's lines. Any other count clears the
            ' Qaimeler and Perakendemalhereket tables; mehsulolcu keeps the rows filled at load.
            If result = 1 Then
                ' The header row's id keys the fill of Perakendemalhereket, which is the grid's
                ' data source.
                Dim id As String = QaimelerBindingSource.Current("id")
                Me.QaimelerTableAdapter.FillBy4(Me.Qaimeqaytar.Qaimeler, numara1)
                Me.PerakendemalhereketTableAdapter.FillBy(Me.Qaimeqaytar.Perakendemalhereket, id)
            Else
                Qaimeqaytar.Perakendemalhereket.Clear()
                Qaimeqaytar.Qaimeler.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Button4_Click, but it searches with TextEdit2's text and FillBy.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            If TextEdit2.Text = "" Then Exit Sub
            Dim numara As String = TextEdit2.Text
            Dim result As Integer = Me.QaimelerTableAdapter.FillBy(Me.Qaimeqaytar.Qaimeler, numara)

            If result = 1 Then
                Dim id As String = QaimelerBindingSource.Current("id")
                Me.QaimelerTableAdapter.FillBy(Me.Qaimeqaytar.Qaimeler, numara)
                Me.PerakendemalhereketTableAdapter.FillBy(Me.Qaimeqaytar.Perakendemalhereket, id)
            Else
                Qaimeqaytar.Perakendemalhereket.Clear()
                Qaimeqaytar.Qaimeler.Clear()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow, searching with TextEdit1's text and FillBy3.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            If TextEdit1.Text = "" Then Exit Sub
            Dim numara As String = TextEdit1.Text
            Dim result As Integer = Me.QaimelerTableAdapter.FillBy3(Me.Qaimeqaytar.Qaimeler, numara)

            If result = 1 Then
                Dim id As String = QaimelerBindingSource.Current("id")
                Me.QaimelerTableAdapter.FillBy3(Me.Qaimeqaytar.Qaimeler, numara)
                Me.PerakendemalhereketTableAdapter.FillBy(Me.Qaimeqaytar.Perakendemalhereket, id)
            Else
                Qaimeqaytar.Perakendemalhereket.Clear()
                Qaimeqaytar.Qaimeler.Clear()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Errors raised by GonderSeciliSatirlar before its own Try also surface here as a message box.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            GonderSeciliSatirlar()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Same flow, searching with TextEdit5's text and FillBy2.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If TextEdit5.Text = "" Then Exit Sub
            Dim numara As String = TextEdit5.Text
            Dim result As Integer = Me.QaimelerTableAdapter.FillBy2(Me.Qaimeqaytar.Qaimeler, numara)

            If result = 1 Then
                Dim id As String = QaimelerBindingSource.Current("id")
                Me.QaimelerTableAdapter.FillBy2(Me.Qaimeqaytar.Qaimeler, numara)
                Me.PerakendemalhereketTableAdapter.FillBy(Me.Qaimeqaytar.Perakendemalhereket, id)
            Else
                Qaimeqaytar.Perakendemalhereket.Clear()
                Qaimeqaytar.Qaimeler.Clear()
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
        Try
            If QaimelerBindingSource.Current IsNot Nothing Then
                MsgBox(QaimelerBindingSource.Current("shortdocumentid"))
            Else
                MsgBox("QaimelerBindingSource.Current is Nothing")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
