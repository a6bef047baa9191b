Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DorbeNia
Imports OfficeOpenXml

''' <summary>
''' The Excel import (Parametr → "Excel-dən import"): a workbook the test writes with
''' EPPlus goes through the import wizard's pages into mehsul or cariler, on the stand-in.
''' </summary>
Public Class ExcelImportTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>The main form the dialog reaches is let go, so the start tests' login makes its own.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>The rows go into a workbook of one sheet; the wizard is pressed through with its own buttons: the target chosen, the
    ''' file picked in the OpenFileDialog, the file's column for the required name chosen from its combo on the mapping page, the
    ''' review read and the import run; the review text is returned.</summary>
    Private Shared Function Import(cells As Object()(), target As Func(Of Excelimport, RadioButton), nameColumn As String) As String
        Dim book = Path.Combine(Path.GetTempPath(), "jobs-excel-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using package As New ExcelPackage(New FileInfo(book))
            Dim sheet = package.Workbook.Worksheets.Add("Vereq")
            For r = 0 To cells.Length - 1
                For c = 0 To cells(r).Length - 1
                    sheet.Cells(r + 1, c + 1).Value = cells(r)(c)
                Next
            Next
            package.Save()
        End Using

        FormDriver.Said.Clear()
        Dim review As String = Nothing, shown As String = Nothing
        FormDriver.WhileShown(Of Excelimport)(
            Sub() DorbeNia.My.MyProject.Forms.Esasform.BarButtonItem49.PerformClick(),
            Sub(f)
                target(f).Checked = True
                Press(f, NextCaption)
                ' The file is chosen in the OpenFileDialog, Mono's own modal form.
                Dim chooser As New Timer() With {.Interval = 100}
                AddHandler chooser.Tick,
                    Sub()
                        Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(d) d.GetType().Name = "DialogForm" AndAlso d.Visible)
                        If dialog Is Nothing Then Return
                        chooser.Stop()
                        Dim files = Field(dialog, "owner")
                        Field(files, "fileNameComboBox").Text = book
                        Field(files, "openSaveButton").PerformClick()
                    End Sub
                chooser.Start()
                f.excelimportbutton.PerformClick()
                chooser.Dispose()
                Press(f, NextCaption)
                Dim combo = CType(Descendants(f).Single(Function(c) c.Name = "cb_" & If(target(f) Is f.mehsulcheckedit, "mehsul", "cariad")), ComboBoxEdit)
                Pick(combo, nameColumn)
                shown = Descendants(combo).OfType(Of TextBox)().Single(Function(t) t.Visible).Text
                Press(f, NextCaption)
                MainMenuData.Until(Function() Field(f, "preparedPlan") IsNot Nothing AndAlso Not CBool(Field(f, "operationRunning")))
                review = Field(f, "reviewDetailsMemo").Text
                Press(f, NextCaption)
                f.yuklebutton.PerformClick()
                Press(f, "Bağla")
            End Sub, DialogResult.OK)
        File.Delete(book)
        Assert.Equal(nameColumn, shown)
        Return review
    End Function

    Private Const NextCaption As String = "Davam et  ›"

    ''' <summary>The user's pick in a combo: its drop-down button opens the list, where the item is chosen.</summary>
    Private Shared Sub Pick(combo As ComboBoxEdit, item As String)
        Descendants(combo).OfType(Of Button)().Single(Function(b) b.Visible AndAlso CType(b.Tag, EditorButton).Kind = ButtonPredefines.Combo).PerformClick()
        Dim list = CType(Field(combo, "_list"), ListBox)
        list.SelectedIndex = list.Items.IndexOf(item)
        combo.ClosePopup()
    End Sub

    ''' <summary>Two products of the workbook land in mehsul with their name, barcode and sale price (ölçü vahidi from its default); a row repeating a barcode of the file and a row without a name are left out and reported.</summary>
    <Fact>
    Public Sub Excel_import_adds_two_products_and_reports_a_repeated_barcode_and_a_missing_name()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim review = Import({({"Əmtəə", "Barkod", "Satış qiyməti"}),
                             ({"Excel A " & tag, "xa" & tag, CObj(4.5)}),
                             ({"Excel B " & tag, "xb" & tag, CObj(7.0)}),
                             ({"Excel A2 " & tag, "xa" & tag, CObj(5.0)}),
                             ({"", "xc" & tag, CObj(3.0)})}, Function(f) f.mehsulcheckedit, "Əmtəə")

        Assert.Contains("barkodu Excel daxilində təkrarlanır", review)
        Assert.Contains("Sətir 4: məcburi ad sahəsi boşdur.", review)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Əlavə edilənlər: 2"))
        Dim saved = JobsDatabase.Rows("SELECT mehsul, barkod, sqiymet, idolcu FROM mehsul WHERE barkod LIKE @p0 ORDER BY barkod", "x_" & tag)
        Assert.Equal({"Excel A " & tag & ":xa" & tag & ":4.50:1", "Excel B " & tag & ":xb" & tag & ":7.00:1"},
                     saved.Rows.Cast(Of DataRow)().Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0}:{1}:{2:0.00}:{3}", r.ItemArray)).ToArray())
    End Sub

    ''' <summary>A numbering column headed "№" matches no field, so the customer's code is not taken from it.</summary>
    <Fact>
    Public Sub Excel_import_maps_no_field_to_a_numbering_column()
        Dim name = "Excel nömrəli " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Import({({"№", "Müştəri"}), ({CObj(7), name})}, Function(f) f.caricheckedit, "Müştəri")
        Assert.Equal("", CStr(JobsDatabase.Scalar("SELECT COALESCE(kodu, '') FROM cariler WHERE cariad = @p0", name)))
    End Sub

    ''' <summary>The wizard's second target: two customers land in cariler with their phone and earlier debt; a row without a name is left out and reported.</summary>
    <Fact>
    Public Sub Excel_import_adds_two_customers_and_reports_a_missing_name()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim review = Import({({"Şəxs", "Telefon 1", "Əvvəlki borc"}),
                             ({"Excel cari A " & tag, "050" & tag, CObj(12.5)}),
                             ({"", "051" & tag, CObj(3.0)}),
                             ({"Excel cari B " & tag, "055" & tag, CObj(-4.0)})}, Function(f) f.caricheckedit, "Şəxs")

        Assert.Contains("Sətir 2: məcburi ad sahəsi boşdur.", review)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Əlavə edilənlər: 2"))
        Dim saved = JobsDatabase.Rows("SELECT cariad, tel1, evvelkiborc FROM cariler WHERE cariad LIKE @p0 ORDER BY cariad", "Excel cari _ " & tag)
        Assert.Equal({"Excel cari A " & tag & ":050" & tag & ":12.50", "Excel cari B " & tag & ":055" & tag & ":-4.00"},
                     saved.Rows.Cast(Of DataRow)().Select(Function(r) String.Format(Globalization.CultureInfo.InvariantCulture, "{0}:{1}:{2:0.00}", r.ItemArray)).ToArray())
    End Sub
End Class
