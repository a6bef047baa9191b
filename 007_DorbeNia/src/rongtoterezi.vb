Imports System.Globalization
Imports System.IO
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class rongtoterezi
    ''' <summary>
    ''' Relative path, so the file lands in a Terezi folder under the process's current working
    ''' directory rather than next to the executable.
    ''' </summary>
    Private Shared ReadOnly RongtoLegacyExcelPath As String = _
        Path.Combine("Terezi", "rongtomallar.xls")
    ''' <summary>
    ''' Same folder and base name with the extension swapped, giving Terezi\rongtomallar.xlsx, so
    ''' both exports always sit side by side.
    ''' </summary>
    Private Shared ReadOnly RongtoXlsxPath As String = _
        Path.ChangeExtension(RongtoLegacyExcelPath, ".xlsx")

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The unbound Tip and Ölçü İd columns are forced to Integer before export so that
            ' CustomUnboundColumnData values are exported as numbers.
            GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Integer
            GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.Integer

            ' Without a loader path, nothing is exported or launched.
            If String.IsNullOrEmpty(ButtonEdit1.Text) Then
                MsgBox("Rongto Tərəzi Programını Yolunu Göstərin", MsgBoxStyle.Information, "")
                Return
            End If

            With GridView1
                .OptionsSelection.MultiSelect = True
                ' Selecting every row first means the XLSX export includes every row the find
                ' filter leaves visible, and the count in the message matches that.
                .SelectAll()
                .OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                .OptionsSelection.ShowCheckBoxSelectorInGroupRow = DefaultBoolean.True
                ExportRongtoFiles()
                MsgBox(.GetSelectedRows().Count() & "  Mal Göndərildi", MsgBoxStyle.Information, "")
            End With

            ' The loader is started only after both files are written, so it reads the fresh
            ' export; an exception in any earlier step skips the launch and keeps the form open.
            Process.Start(ButtonEdit1.Text.Trim)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DirectSendButton_Click(sender As Object, e As EventArgs) Handles DirectSendButton.Click
        Try
            ' Works from the DataTable, not the grid, so the find filter and row selection have no
            ' effect here and every non-deleted product is sent.
            Dim products = BuildAllRongtoScaleProducts()

            If products.Count = 0 Then
                XtraMessageBox.Show(Me, "Listədə tərəziyə göndəriləcək məhsul yoxdur.", "Rongto tərəzi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            ' The transfer form receives the prepared list and is disposed as soon as its modal
            ' dialog closes.
            Using formInstance As New RongtoScaleTransferForm(products)
                formInstance.ShowDialog(Me)
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(Me, ex.Message, "Rongto tərəzi", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one scale record per product, deriving barcode type, weight unit and department from
    ''' idolcu. For example, a row with plu 105 and idolcu 2 becomes LFCode 105, Code "105",
    ''' BarcodeType 7, WeightUnit 4, Department 27.
    ''' </summary>
    Private Function BuildAllRongtoScaleProducts() As List(Of RongtoScalePlu)
        Dim products As New List(Of RongtoScalePlu)(Setterezi.mehsul.Rows.Count)

        For Each row As DataRow In Setterezi.mehsul.Rows
            ' Reading fields of a Deleted row throws, so those rows are skipped.
            If row.RowState = DataRowState.Deleted Then Continue For

            Dim lfCode = ToInteger(row("plu"), "LFCode")
            Dim barcodeType As Integer
            Dim weightUnit As Integer
            Dim department As Integer

            ' Only idolcu 1 and 2 are accepted; any other value, including an empty one that
            ' ToInteger turns into 0, aborts the whole build with an error naming the PLU.
            Select Case ToInteger(row("idolcu"), "Ölçü tipi")
                Case 1
                    barcodeType = 9
                    weightUnit = 9
                    department = 24
                Case 2
                    barcodeType = 7
                    weightUnit = 4
                    department = 27
                Case Else
                    Throw New InvalidDataException($"PLU {lfCode} üçün ölçü tipi düzgün deyil. Yalnız 1 (ədəd) və 2 (çəki) ola bilər.")
            End Select

            products.Add(New RongtoScalePlu() With {
                .LFCode = lfCode,
                .PluName = ToText(row("mehsul")),
                .Code = lfCode.ToString(CultureInfo.InvariantCulture),
                .UnitPrice = ToDecimalValue(row("sqiymet"), "Satış qiyməti"),
                .WeightUnit = weightUnit,
                .QtyUnit = 0,
                .BarcodeType = barcodeType,
                .Department = department
            })
        Next

        Return products
    End Function

    ''' <summary>
    ''' The log path is shown with the error so the user can open the file by hand.
    ''' </summary>
    Private Sub RongtoLogButton_Click(sender As Object, e As EventArgs) Handles RongtoLogButton.Click
        Try
            RongtoScaleTransferLog.OpenLog()
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Log faylı açıla bilmədi:" & Environment.NewLine & RongtoScaleTransferLog.FilePath & Environment.NewLine & Environment.NewLine & ex.Message, "Rongto log", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The folder is created first because both exporters write into it and would fail if it were
    ''' missing.
    ''' </summary>
    Private Sub ExportRongtoFiles()
        Dim legacyDirectory = Path.GetDirectoryName(RongtoLegacyExcelPath)
        If Not String.IsNullOrWhiteSpace(legacyDirectory) Then
            Directory.CreateDirectory(legacyDirectory)
        End If

        ' The .xls is the grid's own export of visible columns and rows, while the .xlsx is built
        ' from typed values by BuildRongtoXlsxRows.
        GridView1.ExportToXls(RongtoLegacyExcelPath)
        RongtoXlsxExporter.Export(RongtoXlsxPath, BuildRongtoXlsxRows())
    End Sub

    Private Function BuildRongtoXlsxRows() As List(Of RongtoPluExportRow)
        Dim rows As New List(Of RongtoPluExportRow)()

        ' RowCount covers only rows that pass the find filter, so rows hidden by the search box
        ' are never exported.
        For rowIndex As Integer = 0 To GridView1.RowCount - 1
            Dim rowHandle As Integer = GridView1.GetVisibleRowHandle(rowIndex)
            ' Group rows and unselected rows are skipped.
            If Not GridView1.IsDataRow(rowHandle) OrElse Not GridView1.IsRowSelected(rowHandle) Then Continue For

            rows.Add(New RongtoPluExportRow() With {
                .LFCode = ToInteger(GetGridValue(rowHandle, colplu), "LFCode"),
                .PluName = ToText(GetGridValue(rowHandle, colmal)),
                .Code = ToText(GetGridValue(rowHandle, GridColumn1)),
                .HotKey = 0,
                .UnitPrice = ToDecimalValue(GetGridValue(rowHandle, colsqiymet), "Birim Fiyat"),
                .WeightUnit = ToInteger(GetGridValue(rowHandle, GridColumn3), "Birim Ağırlık"),
                .QtyUnit = ToInteger(GetGridValue(rowHandle, GridColumn5), "Birim Tutar"),
                .BarcodeType = ToInteger(GetGridValue(rowHandle, GridColumn2), "Barkod Tipi"),
                .Department = ToInteger(GetGridValue(rowHandle, GridColumn4), "Departman")
            })
        Next

        Return rows
    End Function

    ''' <summary>
    ''' Falls back to the cell's display text when the raw value is empty, so a column with no
    ''' stored value still yields whatever the editor displays.
    ''' </summary>
    Private Function GetGridValue(rowHandle As Integer, column As GridColumn) As Object
        Dim value = GridView1.GetRowCellValue(rowHandle, column)

        If value Is Nothing OrElse Convert.IsDBNull(value) OrElse String.IsNullOrWhiteSpace(Convert.ToString(value, CultureInfo.CurrentCulture)) Then
            Return GridView1.GetRowCellDisplayText(rowHandle, column)
        End If

        Return value
    End Function

    Private Shared Function ToText(value As Object) As String
        If value Is Nothing OrElse Convert.IsDBNull(value) Then Return String.Empty

        Return Convert.ToString(value, CultureInfo.CurrentCulture).Trim()
    End Function

    ''' <summary>
    ''' Empty or DBNull input gives 0 rather than an error. Parsing uses the current culture: "12"
    ''' gives 12, and under a culture using comma thousands separators "1,234" gives 1234.
    ''' Non-numeric text throws with the field name in the message.
    ''' </summary>
    Private Shared Function ToInteger(value As Object, fieldName As String) As Integer
        If value Is Nothing OrElse Convert.IsDBNull(value) OrElse String.IsNullOrWhiteSpace(Convert.ToString(value, CultureInfo.CurrentCulture)) Then Return 0

        Dim number As Integer
        If Integer.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then
            Return number
        End If

        Throw New InvalidDataException(fieldName & " dəyəri tam ədəd deyil: " & Convert.ToString(value, CultureInfo.CurrentCulture))
    End Function

    ''' <summary>
    ''' Same rules as ToInteger, so with a "." decimal separator "12.50" gives 12.50D and "abc"
    ''' throws.
    ''' </summary>
    Private Shared Function ToDecimalValue(value As Object, fieldName As String) As Decimal
        If value Is Nothing OrElse Convert.IsDBNull(value) OrElse String.IsNullOrWhiteSpace(Convert.ToString(value, CultureInfo.CurrentCulture)) Then Return 0D

        Dim number As Decimal
        If Decimal.TryParse(Convert.ToString(value, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then
            Return number
        End If

        Throw New InvalidDataException(fieldName & " dəyəri rəqəm deyil: " & Convert.ToString(value, CultureInfo.CurrentCulture))
    End Function

    ''' <summary>
    ''' Supplies values for the Tip and Ölçü İd columns from the row's idolcu: 1 gives 9 and 9, 2
    ''' gives 7 and 4, anything else gives 0 and 0. Other unbound columns pass through untouched.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Try
            ' Only reads are handled, so edits typed into these columns are not stored anywhere.
            If Not e.IsGetData Then Return

            Dim view = CType(sender, GridView)
            Dim idolcuValue = view.GetListSourceRowCellValue(e.ListSourceRowIndex, "idolcu")
            ' A null idolcu is treated as 0, which lands in the zero branch.
            Dim idolcu As Integer = If(IsDBNull(idolcuValue), 0, Convert.ToInt32(idolcuValue))

            If idolcu = 1 Then
                If e.Column Is GridColumn2 Then e.Value = 9
                If e.Column Is GridColumn3 Then e.Value = 9
            ElseIf idolcu = 2 Then
                If e.Column Is GridColumn2 Then e.Value = 7
                If e.Column Is GridColumn3 Then e.Value = 4
            Else
                If e.Column Is GridColumn2 Then e.Value = 0
                If e.Column Is GridColumn3 Then e.Value = 0
            End If
        Catch
        End Try
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonEdit1.ButtonClick
        Try
            Me.OpenFileDialog1.Filter = "EXE Files (*.exe*)|*.exe"
            Me.OpenFileDialog1.FilterIndex = 2
            Me.OpenFileDialog1.CheckFileExists = True
            Me.OpenFileDialog1.FileName = ""
            Me.OpenFileDialog1.DereferenceLinks = True

            If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ButtonEdit1.Text = OpenFileDialog1.FileName
            End If

            ' Runs whether or not the dialog was accepted, so the current path text is written to
            ' ayarlar\rongto.txt either way and the file is overwritten, not appended.
            Dim dosya As StreamWriter
            dosya = My.Computer.FileSystem.OpenTextFileWriter("ayarlar\rongto.txt", False)
            dosya.WriteLine(ButtonEdit1.Text)
            dosya.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub rongtoterezi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Try
                ' A missing or unreadable settings file leaves the path box empty without an
                ' error.
                ButtonEdit1.Text = My.Computer.FileSystem.ReadAllText("ayarlar\rongto.txt".Trim)
            Catch : End Try

            ' Fills the product table that both the grid and BuildAllRongtoScaleProducts read.
            MehsulTableAdapter.FillBy(Setterezi.mehsul)

            ' Sets department 24 for idolcu 1 and 27 for idolcu 2, the same values the direct-send
            ' mapping uses. Other rows keep their loaded department, and changed rows become
            ' Modified in the DataTable.
            For Each Row As DataRow In Setterezi.mehsul.Rows
                Dim idolcu As Integer = If(IsDBNull(Row("idolcu")), 0, CInt(Row("idolcu")))

                If idolcu = 1 Then
                    Row("departament") = 24
                ElseIf idolcu = 2 Then
                    Row("departament") = 27
                End If
            Next

            With GridView1
                .OptionsSelection.MultiSelect = True
                .OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
                .OptionsSelection.ShowCheckBoxSelectorInGroupRow = DevExpress.Utils.DefaultBoolean.True
            End With

            GridColumn2.UnboundType = DevExpress.Data.UnboundColumnType.Integer
            GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.Integer
            ' Starts with every row selected, so an immediate export or count covers the whole
            ' list.
            GridView1.SelectAll()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' The search text becomes the grid's find filter, narrowing the rows the XLSX export
            ' walks.
            GridView1.FindFilterText = TextEdit1.Text
        Catch : End Try
    End Sub

End Class
