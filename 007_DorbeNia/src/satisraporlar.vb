Imports System.IO
Imports System.Xml
Imports FastReport
Imports FastReport.Preview
Imports DevExpress.XtraEditors
Public Class satisraporlar
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    Private FDataSet As DataSet
    Private FReport As Report
    Private FReportsFolder As String
    Private fileName As String

    Public Sub New()
        MyBase.New()
        FReport = Report2
        ' ResizeRedraw repaints the whole form on every resize, and the two buffering flags draw
        ' each frame off-screen in one pass, so the large preview area does not flicker while the
        ' window is resized.
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Builds the side menu from Raportlar\Satisrapor\reports.xml under the current directory. Each
    ''' child of the Reports root becomes a group titled by its Name attribute, and each child of a
    ''' group becomes a clickable item. Any failure stops the whole build at that point and shows
    ''' the exception message. Such failures include a missing file, a node without the expected
    ''' attribute, or an XML comment among a group's items; comments among the groups are skipped.
    ''' Groups added before the failure stay in the menu and later ones are lost.
    ''' </summary>
    Private Sub LoadAccordionControlFromXML()
        Try
            Dim currentDirectory As String = Directory.GetCurrentDirectory()
            Dim xmlFilePath As String = Path.Combine(currentDirectory, "Raportlar\Satisrapor\reports.xml")
            Dim xmlDoc As New XmlDocument()
            xmlDoc.Load(xmlFilePath)

            Dim reportsNode As XmlNode = xmlDoc.SelectSingleNode("Reports")
            If reportsNode IsNot Nothing Then
                For Each reportNode As XmlNode In reportsNode.ChildNodes
                    If reportNode.NodeType <> XmlNodeType.Element Then Continue For
                    Dim groupName As String = reportNode.Attributes("Name").Value
                    Dim groupElement As New DevExpress.XtraBars.Navigation.AccordionControlElement With {
                        .Text = groupName,
                        .Style = DevExpress.XtraBars.Navigation.ElementStyle.Group ' Grup stili
                    }

                    ' Qovluğu seçeriken göstərməyəcəksə avadanlıq bara bu
                    Dim imagePath As String = Path.Combine(currentDirectory, "Images\folder_48px.png")
                    ' A missing icon file raises an exception here, which ends the menu build
                    ' through the catch below.
                    groupElement.ImageOptions.Image = System.Drawing.Image.FromFile(imagePath)

                    ' Report elementlərini əlavə edək
                    For Each fileNode As XmlNode In reportNode.ChildNodes
                        Dim fileName As String = fileNode.Attributes("File").Value
                        ' Only the bare name is kept. A File value of "sub\Satılan toplamlı.frx"
                        ' gives the item text "Satılan toplamlı", and LoadAndShowReport rebuilds
                        ' the path from that text. So every template must sit directly in
                        ' Raportlar\Satisrapor, whatever folder the catalog names.
                        Dim reportName As String = Path.GetFileNameWithoutExtension(fileName)
                        Dim reportElement As New DevExpress.XtraBars.Navigation.AccordionControlElement With {
                        .Text = reportName,
                        .Style = DevExpress.XtraBars.Navigation.ElementStyle.Item ' Report stili
                    }

                        ' Raporu yükləmək və göstərmək üçün klik hadisəsi əlavə edək
                        AddHandler reportElement.Click, Sub(sender, e)
                                                            ' The handler reads the element from sender rather
                                                            ' than from the loop variable, so each item loads
                                                            ' its own template.
                                                            LoadAndShowReport(DirectCast(sender, DevExpress.XtraBars.Navigation.AccordionControlElement))
                                                        End Sub

                        groupElement.Elements.Add(reportElement) ' Report elementini qrupa əlavə et

                        ' The matching report is loaded into the preview while the menu is still
                        ' being built, before its group is added to the accordion. If several
                        ' entries share this name, each load replaces the previous one.
                        If reportName = "Aylara görə satışlar" Then
                            LoadAndShowReport(reportElement)
                        End If
                    Next

                    ' Qrup elementini Accordion Control-a əlavə et
                    AccordionControl1.Elements.Add(groupElement)
                Next
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the FastReport designer on whatever template Report2 currently holds, which is the
    ''' last one loaded from the menu.
    ''' </summary>
    Private Sub LoadAndShowdesgin()
        Try
            Report2.Preview = PreviewControl1 ' Qeyd olunan preview control
            Report2.Design() ' dizayn
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Function GetDatabaseConnectionString() As String
        ' DB-dən bağlantı məlumatlarını almaq üçün
        Return DbConnectionStore.ReadConnectionString(Nothing, False)
    End Function
    ''' <summary>
    ''' Every menu click reuses the single Report2 instance, so loading a template replaces the
    ''' previous one. The dataset is registered again each time under the name the templates refer
    ''' to.
    ''' </summary>
    Private Sub LoadAndShowReport(reportElement As DevExpress.XtraBars.Navigation.AccordionControlElement)
        Try
            Dim currentDirectory As String = Directory.GetCurrentDirectory()
            Dim fileName As String = reportElement.Text & ".frx" ' Report2.frx kimi fayl veriləcək
            Dim filePath As String = Path.Combine(currentDirectory, "Raportlar\Satisrapor\" & fileName)

            Dim report As New Report()

            Report2.Load(filePath)

            Report2.RegisterData(Setsatis_raporlar, "Setsatis_raporlar") ' Datasetı qeyd edirik

            ' Only this template triggers a database fill. Other templates show whatever rows the
            ' dataset already holds, which are either the rows from the last fill of this template
            ' or none at all. The fill reads both date editors at click time, so a changed range
            ' takes effect only after the item is clicked again.
            If fileName = "Satılan toplamlı.frx" Then

                SatilanmehsulsaytoplamesasTableAdapter.Fill(Setsatis_raporlar.Satilanmehsulsaytoplamesas, DateEdit1.EditValue, DateEdit2.EditValue)
            End If

            ' Setting Preview first makes Show render into the embedded preview instead of opening
            ' a separate window.
            Report2.Preview = PreviewControl1
            Report2.Show()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Call LoadAndShowdesgin()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub satisraporlar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both dates default to today before the menu is built, so the first fill covers a
            ' single day until the user picks another range.
            DateEdit1.EditValue = DateTime.Today
            DateEdit2.EditValue = DateTime.Today
            Call LoadAccordionControlFromXML()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReportSettings_Progress(sender As Object, e As ProgressEventArgs)
        PreviewControl1.ShowStatus(e.Message)
    End Sub

    Private Sub PreviewReport()
        If Not Report2.IsRunning Then
            Report2.Show()
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            PreviewControl1.Last()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub QovluğuAçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        ' With a single element Path.Combine returns the path unchanged. The folder is therefore
        ' resolved against the process's current directory, and Process.Start opens it through the
        ' shell.
        Dim reportsPath As String = Path.Combine({"Raportlar\Satisrapor"})
        Process.Start(reportsPath)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Prints the pages currently prepared in the preview; any error is shown in a
            ' message.
            PreviewControl1.Print()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Try
            Dim export1 As New FastReport.Export.OoXML.Excel2007Export()
            Dim saveFileDialog As New SaveFileDialog()

            saveFileDialog.Filter = "Excel Faylları (*.xlsx)|*.xlsx"
            saveFileDialog.Title = "Excel'e Export"
            ' A cancelled dialog does nothing. Preparing again before the export makes the file
            ' reflect the template and data currently loaded, and any export error is shown in a
            ' message.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Export etmek üçün raportu prepare edib qeyd olunan exporta export edirik)
                PreviewControl1.Report.Prepare()
                PreviewControl1.Report.Export(export1, saveFileDialog.FileName)
                Call CustomMessageError.Show("Rapor uğurla Excel'e export edildi")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Dim export As New FastReport.Export.Pdf.PDFExport()
            Dim saveFileDialog As New SaveFileDialog()

            saveFileDialog.Filter = "PDF Faylları (*.pdf)|*.pdf"
            saveFileDialog.Title = "PDF'ye Export"
            ' Same steps as the Excel export but with the PDF exporter; errors are likewise
            ' shown in a message.
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Export etmek üçün raport prepare edib qeyd olunan exporta export edirik)
                PreviewControl1.Report.Prepare()
                PreviewControl1.Report.Export(export, saveFileDialog.FileName)
                CustomMessageError.Show("Rapor uğurla PDF'ə export edildi")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FillToolStripButton_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
