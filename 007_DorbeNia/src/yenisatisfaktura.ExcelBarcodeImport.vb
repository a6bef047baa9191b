Imports OfficeOpenXml
Imports System.IO

Partial Public Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Try
            Dim ofd As New OpenFileDialog()
            ofd.Filter = "Excel Files|*.xlsx;*.xlsm"
            ofd.Title = "Excel-dən Barkod Siyahısı Seçin"

            If ofd.ShowDialog() <> DialogResult.OK Then Return

            Dim filePath As String = ofd.FileName
            If Not File.Exists(filePath) Then
                MessageBox.Show("Fayl tapılmadı.")
                Return
            End If

            Using package As New ExcelPackage(New FileInfo(filePath))
                Dim sheet = package.Workbook.Worksheets.FirstOrDefault
                If sheet Is Nothing Then
                    MessageBox.Show("Excel səhifəsi tapılmadı.")
                    Return
                End If

                ' A worksheet with no cells has a Dimension of Nothing, so this line raises and
                ' the Catch below reports it.
                Dim totalCols = sheet.Dimension.End.Column
                Dim excelColumnHeaders As New List(Of String)

                For col As Integer = 1 To totalCols
                    Dim cellValue = sheet.Cells(1, col).Value ' Hər zaman 1-ci sətir başlıqdır
                    If cellValue Is Nothing Then
                        ' A blank header cell becomes "Sütun" plus its column number, for example
                        ' "Sütun3" for column 3, so the list keeps one entry per column.
                        excelColumnHeaders.Add("Sütun" & col)
                    Else
                        excelColumnHeaders.Add(cellValue.ToString().Trim())
                    End If
                Next

                ' The dialog opens inside the package's Using block, so the worksheet it receives
                ' stays readable while it imports rows.
                Using frm As New ExcelSutunSecForm()
                    frm.ExcelColumnNames = excelColumnHeaders ' ✅ burda başlıqları veririk
                    frm.Worksheet = sheet
                    frm.StartRow = 2 ' Datanın haradan başladığı
                    frm.MainFormObject = Me ' Bu səhifə içində GridView olmalıdır (adı "GridView1")
                    Dim result = frm.ShowDialog()
                    If result = DialogResult.OK Then
                        GridView1.RefreshData() ' və ya data bind etmisənsə yenilə
                    End If
                End Using

            End Using

        Catch ex As Exception
            ' Only the message text is shown, and the exception is not rethrown.
            MessageBox.Show("Xəta: " & ex.Message)
        End Try

    End Sub
End Class
