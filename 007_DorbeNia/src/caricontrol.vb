Imports DevExpress.XtraEditors

Public Class caricontrol

    ''' <summary>
    ''' Relative path of the layout file read by gridyukle. It resolves against the process's
    ''' current working directory, so the xml folder is looked up there and not beside this control.
    ''' </summary>
    Dim carisiyahi As String = "xml\carisiyahi.xml"
    ''' <summary>
    ''' Starts as False; any change to it comes from code outside this class.
    ''' </summary>
    Public Property IsDataLoaded As Boolean = False
    ''' <summary>
    ''' Kept as a field because CariMenuButton_Click anchors the shared context menu to this button
    ''' when showing it.
    ''' </summary>
    Private cariMenuButton As SimpleButton

    ' İstifadəçi kontrolu yaradılanda heç nəyi yükləmir.
    Sub New()
        InitializeComponent()
        ' Must run after InitializeComponent, because it reuses the designer's menu items and
        ' positions the button from TextEdit1.Right.
        ConfigureModernCariMenu()
    End Sub

    ''' <summary>
    ''' Regroups the designer's flat menu into top-level new, edit and delete entries plus two
    ''' sections. The sections hold the same item objects, so their Handles clauses and shortcut
    ''' keys (Insert, F4, Delete, F5) still fire.
    ''' </summary>
    Private Sub ConfigureModernCariMenu()
        ' With the designer sizes, X = 97 + 215 + 14 = 326, just right of the search box. Y is 17
        ' against the box's 20.
        cariMenuButton = New SimpleButton() With {.Name = "CariMenuButton", .Location = New Point(TextEdit1.Right + 14, 17)}
        ModernContextMenuStyle.ConfigureMenuButton(cariMenuButton, "Cari menyusu", 146)
        AddHandler cariMenuButton.Click, AddressOf CariMenuButton_Click
        PanelControl1.Controls.Add(cariMenuButton)
        ' Brought to front so the label and search box in the same panel never cover it.
        cariMenuButton.BringToFront()

        Dim operationsMenu As ToolStripMenuItem = ModernContextMenuStyle.CreateSection("Maliyyə əməliyyatları", {HərəkətlərinəBaxToolStripMenuItem, MədaxilToolStripMenuItem1, ÖdənişEtməkToolStripMenuItem})
        Dim reportingMenu As ToolStripMenuItem = ModernContextMenuStyle.CreateSection("Siyahı və hesabat", {ÜmumiCarilerHesabatıToolStripMenuItem, ExcelYaradToolStripMenuItem, GörünüşüÇapEtToolStripMenuItem, GörünüşüSaxlaToolStripMenuItem, SiyahınıYeniləToolStripMenuItem})

        ' Clearing first leaves only the arrangement built below, with no leftover flat entries
        ' from the designer.
        ContextMenuStrip1.Items.Clear()
        ' Silmək goes last, behind a separator, away from the everyday actions.
        ContextMenuStrip1.Items.AddRange({YeniCariToolStripMenuItem, DəyişdirToolStripMenuItem, New ToolStripSeparator(), operationsMenu, reportingMenu, New ToolStripSeparator(), SilməkToolStripMenuItem})
        ModernContextMenuStyle.Apply(ContextMenuStrip1, 300)
    End Sub

    Private Sub CariMenuButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Shows the same strip the grid uses on right-click, so the button and the grid always
        ' offer identical items.
        ModernContextMenuStyle.ShowResponsive(ContextMenuStrip1, cariMenuButton)
    End Sub

    ''' <summary>
    ''' Data is loaded when the control loads, not in the constructor. If the fill fails, the grid
    ''' stays empty and no message appears.
    ''' </summary>
    Private Sub caricontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' userkntrool yüklənəndə lazımi veriləri yüklə.
        Try
            yukle()

        Catch exp As Exception


        End Try

    End Sub
    ''' <summary>
    ''' Clears the active filter and the find text before saving, so a temporary search or
    ''' auto-filter value is not stored in the layout. Both are put back after the layout is saved.
    ''' </summary>
    Public Sub gridsaxla()
        ' istifadəçinin gridcontrol görünüşünü xml də saxlayır.
        Try

            Dim carisiyahi As String = "xml\carisiyahi.xml"

            Dim filtr As String = GridView1.ActiveFilterString
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(carisiyahi)
            GridView1.ActiveFilterString = filtr
            GridView1.FindFilterText = TextEdit1.Text

        Catch exp As Exception


        End Try



    End Sub

    ''' <summary>
    ''' ForceInitialize makes the grid build its view and columns before the restore, so the saved
    ''' layout has columns to apply to. If the file is missing, the designer layout stays.
    ''' </summary>
    Public Sub gridyukle()
        ' xml fayldan gridcontrol yükləyir.
        Try

            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(carisiyahi)


        Catch exp As Exception


        End Try

    End Sub
    ''' <summary>
    ''' With ClearBeforeFill set, each call replaces the Carisiyahi rows instead of appending them.
    ''' The grid follows through CarisiyahiBindingSource.
    ''' </summary>
    Public Sub yukle()
        ' Dataset Doldurur.
        Try
            Me.CarisiyahiTableAdapter.Fill(Me.Setcariler.Carisiyahi)
        Catch exp As Exception


        End Try

    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim SaveFileDialog1 As New SaveFileDialog()
            SaveFileDialog1.Filter = "xlsx files (*.xlsx)|*.xlsx"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.RestoreDirectory = True
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                GridView1.OptionsPrint.AutoWidth = False
                Dim cc As String
                cc = SaveFileDialog1.FileName
                GridView1.ExportToXlsx(cc)

                If System.IO.File.Exists(cc) = True Then

                    Dim dr As Windows.Forms.DialogResult = CustomMessageBox.Show("Cari hesablar excel fayla çıxarıldı " & cc & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?")

                    If dr = Windows.Forms.DialogResult.Yes Then

                        System.Diagnostics.Process.Start(cc)

                    End If

                End If


            End If
        Catch ex As Exception


        End Try

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Sets column defaults on yenicari's cariler table before AddNew, so the new row starts with
    ''' qeydtarix set to the click time and idqrub and satisqiymet2 set to 1. This list is not
    ''' refilled afterwards.
    ''' </summary>
    Private Sub YeniCariToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniCariToolStripMenuItem.Click
        Try

            If Not Esasform.kecerli Then DevExpress.XtraEditors.XtraMessageBox.Show("Lisenziya Qeydləri Tapılmadı") : Exit Sub
            yenicari.Setcariler.cariler.qeydtarixColumn.DefaultValue = DateTime.Now
            yenicari.Setcariler.cariler.idqrubColumn.DefaultValue = 1
            yenicari.Setcariler.cariler.satisqiymet2Column.DefaultValue = 1


            yenicari.CarilerBindingSource.AddNew()

            ' The dialog is disposed once it closes, so the next use of yenicari does not inherit
            ' this instance's state.
            yenicari.ShowDialog()
            yenicari.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Opens the focused account in yenicari for editing. It refills cariler, then moves the
    ''' binding position to the row whose id matches. The row with id 1 is never opened this way.
    ''' </summary>
    Sub deyis()

        Try
            Dim id As String = GridView1.GetFocusedRow()("id")
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            If GridView1.GetFocusedRow()("id") = 1 Then Exit Sub
            If Not Esasform.kecerli Then DevExpress.XtraEditors.XtraMessageBox.Show("Lisenziya Qeydləri Tapılmadı") : Exit Sub
            yenicari.CarilerTableAdapter.Fill(yenicari.Setcariler.cariler)

            ' Find returns the index of the first row with this id, and that index becomes the
            ' current record the dialog binds to.
            yenicari.CarilerBindingSource.Position = yenicari.CarilerBindingSource.Find("id", id)
            ' Enables two of the dialog's buttons on this edit path; the new-account path leaves
            ' them as they are.
            yenicari.SimpleButton6.Enabled = True
            yenicari.DropDownButton1.Enabled = True


            yenicari.ShowDialog()
            yenicari.Dispose()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DəyişdirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DəyişdirToolStripMenuItem.Click

        Try
            deyis()
        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as F4.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            deyis()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Deletion is refused whenever the account has movements, so nothing is removed from the
    ''' movements table here.
    ''' </summary>
    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click
        'seçilən carini və onun bütün əməliyyatlarını cədvəldən silirik.
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If
            Dim id As String = GridView1.GetFocusedRow()("id")

            ' FillBy returns the number of rows loaded. For example, 3 movements gives 3 ≠ 0, so
            ' an error is shown and the method exits. As a side effect, hereketler now holds this
            ' account's movements.
            If HereketlerTableAdapter.FillBy(Setcariler.hereketler, CInt(id)) <> 0 Then
                Call CustomMessageError.Show("Silmək İstədiyiniz Cari Hesabın Təyinatları Var Silinə Bilməz")
                Exit Sub
            End If

            ' Any answer but Yes leaves the account in place.
            If CustomMessageBox.Show("Carı Hesabı Silmək İstədiyinizdən Əminsiniz ?") <> DialogResult.Yes Then
                Exit Sub
            End If
            ' The database row is deleted first. DeleteSelectedRows then removes the focused grid
            ' row locally, so the list matches without a refill.
            CarisiyahiTableAdapter.DeleteQuery(CInt(id))
            GridView1.DeleteSelectedRows()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Exports the grid as it is currently shown, including filter and sort. Nothing happens when
    ''' no rows are visible.
    ''' </summary>
    Private Sub ExcelYaradToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExcelYaradToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim SaveFileDialog1 As New SaveFileDialog()
            SaveFileDialog1.Filter = "xlsx files (*.xlsx)|*.xlsx"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.RestoreDirectory = True
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                ' Turning AutoWidth off keeps the on-screen column widths in the file instead of
                ' squeezing the columns to fit a page.
                GridView1.OptionsPrint.AutoWidth = False
                Dim cc As String
                cc = SaveFileDialog1.FileName
                GridView1.ExportToXlsx(cc)

                If System.IO.File.Exists(cc) = True Then

                    Dim dr As Windows.Forms.DialogResult = CustomMessageBox.Show("Cari hesablar excel fayla çıxarıldı " & cc & vbCrLf & "Siyahıyını açmaq istəyrsiniz ?")

                    If dr = Windows.Forms.DialogResult.Yes Then

                        ' Starting a file path opens it in whatever application Windows associates
                        ' with .xlsx.
                        System.Diagnostics.Process.Start(cc)

                    End If

                End If


            End If
        Catch ex As Exception


        End Try

    End Sub

    Private Sub GörünüşüÇapEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüÇapEtToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            GridView1.ShowPrintPreview()

            GridView1.AppearancePrint.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap


        Catch ex As Exception


        End Try

    End Sub

    Private Sub GörünüşüSaxlaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        ' Görünüşü saxlayır 
        Try
            gridsaxla()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Replaces the list with fresh rows from the database (F5).
    ''' </summary>
    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            CarisiyahiTableAdapter.Fill(Setcariler.Carisiyahi)

        Catch ex As Exception


        End Try

    End Sub

    Private Sub MədaxilToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ÖdənişToolStripMenuItem1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Saves the layout each time a column is moved, so the file always holds the latest
    ''' arrangement.
    ''' </summary>
    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        'grid kontrolun yerləri dəyişdirlərsə görünüşün yenilənir.
        Try
            gridsaxla()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Fires on every column resize, and each one rewrites the layout file.
    ''' </summary>
    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        ' Əgər grid kontrlnun sutunu böyüdülərsə görünüş yenilənir.
        Try
            gridsaxla()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Saves when the customization form opens, so the file reflects the layout from before any
    ''' changes made in that form.
    ''' </summary>
    Private Sub GridView1_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        ' Sutun Yerləri yeniləndikdə görünüş yenilənir.

        Try
            gridsaxla()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Passes the focused row's id and name to carihereketler before showing it modally.
    ''' </summary>
    Private Sub HərəkətlərinəBaxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HərəkətlərinəBaxToolStripMenuItem.Click


        'Seçilən cariinin əməliyyatlarına baxır. 
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim id As String = GridView1.GetFocusedRow()("id")
            Dim cariad As String = GridView1.GetFocusedRow()("cariad")

            carihereketler.LabelControl3.Text = "Cari hesab  " & cariad & "  Hərəkətləri"

            carihereketler.idcari = id

            carihereketler.ShowDialog()
            carihereketler.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Sets the default idcari on mexaric1's hereketler table before yeni(), so the payment row it
    ''' creates belongs to this account. Current is the focused grid row, because the grid is bound
    ''' to this binding source.
    ''' </summary>
    Private Sub ÖdənişEtməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖdənişEtməkToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim id As String = CarisiyahiBindingSource.Current("id")

            mexaric1.Setodemeler.hereketler.idcariColumn.DefaultValue = id
            mexaric1.yeni()

            mexaric1.ShowDialog()
            mexaric1.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the payment handler, but through medaxil, recording money received from the
    ''' account.
    ''' </summary>
    Private Sub MədaxilToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MədaxilToolStripMenuItem1.Click
        Try
            If GridView1.RowCount = 0 Then
                Exit Sub
            End If

            Dim id As String = CarisiyahiBindingSource.Current("id")

            medaxil.Setodemeler.hereketler.idcariColumn.DefaultValue = id
            medaxil.yeni()

            medaxil.ShowDialog()
            medaxil.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, applying the text as the grid's find filter even though the find
    ''' panel itself is hidden.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged_1(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged

        Try
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Needs no focused row, so it also works when the list is empty.
    ''' </summary>
    Private Sub ÜmumiCarilerHesabatıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÜmumiCarilerHesabatıToolStripMenuItem.Click
        Try
            Analizumumicari.ShowDialog()
            Analizumumicari.Dispose()

        Catch ex As Exception

        End Try

    End Sub
End Class
