Imports FastReport
Imports FastReport.Code
Imports FastReport.Utils
Imports FastReport.Preview
Imports FastReport.Import
Imports FastReport.Export
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.Compression

''' <summary>
''' Reads label rows from topluetiket.MehsuletiketBindingSource and renders them through
''' topluetiket.Report1, so the preview, the designer and both print paths all work on that one
''' report object.
''' </summary>
Public Class topluetiketcap

    ''' <summary>
    ''' Holds the path of the template last rendered into Report1. Printing reuses the prepared
    ''' pages only while this path matches the currently selected template, compared ignoring case.
    ''' </summary>
    Private _preparedReportPath As String
    ''' <summary>
    ''' Stays true while Load fills the lists, so SaveCurrentPrintDefaults ignores the selection
    ''' events that filling raises and does not overwrite the saved printer and template with
    ''' intermediate values.
    ''' </summary>
    Private _isInitializing As Boolean
    ''' <summary>
    ''' Relative folder holding the .frx templates, also used as the key for the remembered
    ''' template. Being relative, it resolves against the process working directory.
    ''' </summary>
    Private Const TemplateDefaultKey As String = "Raportlar\Etiket-Coxlu"

    ''' <summary>
    ''' Order matters: printers must be listed before SelectSavedPrinter can match a saved name, and
    ''' templates must be listed before the default one is selected. The flag is cleared on both
    ''' paths so a failure does not disable saving for the rest of the form's life.
    ''' </summary>
    Private Sub etiket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _isInitializing = True
            listdoldur()
            printeryukle()
            SelectSavedPrinter()
            LabelTemplateDefaultStore.SelectDefaultTemplate(ListBoxControl1, TemplateDefaultKey, Nothing)
            _isInitializing = False
        Catch ex As Exception
            _isInitializing = False
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends every installed printer name, so a second call would add each name again.
    ''' </summary>
    Public Sub printeryukle()
        Try
            Try
                Dim pr As String
                For Each pr In PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(pr)
                Next
            Catch exp As Exception
                MsgBox(exp.Message)
            End Try
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Loads the list with no item to keep selected, because Load picks the default template
    ''' separately afterwards.
    ''' </summary>
    Sub listdoldur()

        Try
            StandardLabelTemplateService.LoadTemplateList(ListBoxControl1, TemplateDefaultKey, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

#Region "Buttons"

    ''' <summary>
    ''' EndEdit commits any pending edit so the report sees the latest values. This throws when the
    ''' source is not a DataSet with a Mehsuletiket table, and callers show that message. The copy
    ''' goes into a new DataSet named SETETIKET, which is the name passed to the report helpers.
    ''' </summary>
    Private Function BuildReportData() As DataSet
        Dim binding As BindingSource = topluetiket.MehsuletiketBindingSource
        binding.EndEdit()

        Dim sourceSet As DataSet = TryCast(binding.DataSource, DataSet)
        If sourceSet Is Nothing OrElse Not sourceSet.Tables.Contains("Mehsuletiket") Then
            Throw New InvalidOperationException("Etiket melumatlari tapilmadi")
        End If

        Dim data As New DataSet("SETETIKET")
        data.Tables.Add(AmbarReportPrintHelper.CloneTableForReport(sourceSet.Tables("Mehsuletiket"), "Mehsuletiket", "say"))
        Return data
    End Function

    Private Sub QovluğuAçToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QovluğuAçToolStripMenuItem.Click
        Try
            ' Path.Combine with a single element returns it unchanged, so the shell opens the
            ' relative template folder.
            Dim dirPath As String = IO.Path.Combine({TemplateDefaultKey})
            Process.Start(dirPath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The path is recorded only after PreparePreview returns, so a failed render never lets
    ''' printing reuse stale pages.
    ''' </summary>
    Private Sub ListBoxControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxControl1.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then Exit Sub
            SaveCurrentPrintDefaults()
            Dim data As DataSet = BuildReportData()
            Dim reportPath As String = GetSelectedReportPath()
            AmbarReportPrintHelper.PreparePreview(topluetiket.Report1, reportPath, data, "SETETIKET", PreviewControl1, "Mehsuletiket")
            _preparedReportPath = reportPath
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the path by hand, so item "Kicik" opens Raportlar\Etiket-Coxlu\Kicik.frx in the
    ''' designer on the shared Report1.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            If ListBoxControl1.ItemCount = 0 Then Exit Sub
            Dim reportDirectory As String = System.IO.Path.Combine(TemplateDefaultKey, ListBoxControl1.SelectedItem.ToString())
            topluetiket.Report1.Load(reportDirectory + ".frx")
            topluetiket.Report1.Design()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any zoom exception is ignored without a message.
    ''' </summary>
    Private Sub btnZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomIn.Click
        Try
            PreviewControl1.ZoomIn()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoomOut.Click
        Try
            PreviewControl1.ZoomOut()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reuse example: after previewing "A", selecting "B" gives a different path, so B is built
    ''' fresh from current data and printed directly. The reuse branch never calls BuildReportData,
    ''' so edits made after the preview are not read.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Try

            If ComboBox1.Text = "" Then
                MsgBox("Printer seçimi edin", vbInformation, "")
                ComboBox1.Focus()
                Exit Sub
            End If

            SaveCurrentPrintDefaults()
            Dim reportPath As String = GetSelectedReportPath()
            If Not topluetiket.Report1 Is Nothing AndAlso topluetiket.Report1.IsPrepared AndAlso String.Equals(_preparedReportPath, reportPath, StringComparison.OrdinalIgnoreCase) Then
                AmbarReportPrintHelper.PrintPreparedReport(topluetiket.Report1, ComboBox1.Text, False)
            Else

                Dim printData As DataSet = BuildReportData()
                AmbarReportPrintHelper.PrintDirect(reportPath, printData, "SETETIKET", ComboBox1.Text, "Mehsuletiket")

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Remembers the printer and template on close, and any save error is ignored.
    ''' </summary>
    Private Sub topluetiketcap_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            SaveCurrentPrintDefaults()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reloads while keeping the current item. Convert.ToString turns a missing selection into an
    ''' empty string.
    ''' </summary>
    Private Sub SiyahınıYeniləToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            StandardLabelTemplateService.LoadTemplateList(ListBoxControl1, TemplateDefaultKey, Convert.ToString(ListBoxControl1.SelectedItem))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After the templates are ensured, the preview is rebuilt only if the list is non-empty. The
    ''' summary message is shown either way.
    ''' </summary>
    Private Sub btnCreateStandardTemplates_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreateStandardTemplates.Click
        Try
            Dim result As StandardLabelTemplateEnsureResult = StandardLabelTemplateService.EnsurePremiumTemplatesAndRefreshList(ListBoxControl1, TemplateDefaultKey, StandardLabelTemplateDataSource.Mehsuletiket)
            If ListBoxControl1.ItemCount > 0 Then
                Dim data As DataSet = BuildReportData()
                Dim reportPath As String = GetSelectedReportPath()
                AmbarReportPrintHelper.PreparePreview(topluetiket.Report1, reportPath, data, "SETETIKET", PreviewControl1, "Mehsuletiket")
                _preparedReportPath = reportPath
            End If
            MsgBox(StandardLabelTemplateService.FormatEnsureMessage(result), vbInformation, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Falls back to the first item when nothing is selected. This changes the selection, which
    ''' raises SelectedIndexChanged and saves that item as the default.
    ''' </summary>
    Private Function GetSelectedReportPath() As String
        If ListBoxControl1.ItemCount = 0 Then
            Throw New InvalidOperationException("Etiket sablonu tapilmadi")
        End If
        If ListBoxControl1.SelectedItem Is Nothing Then ListBoxControl1.SelectedIndex = 0
        Return System.IO.Path.Combine(TemplateDefaultKey, ListBoxControl1.SelectedItem.ToString() & ".frx")
    End Function

    Private Sub ListBoxControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        SaveCurrentPrintDefaults()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        SaveCurrentPrintDefaults()
    End Sub

    Private Sub ComboBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Leave
        SaveCurrentPrintDefaults()
    End Sub

    ''' <summary>
    ''' Uses the list's own spelling when a name matches ignoring case. Otherwise it still puts the
    ''' saved name into the text, so a printer that is no longer installed is passed to printing.
    ''' </summary>
    Private Sub SelectSavedPrinter()
        Dim savedPrinter As String = Convert.ToString(My.Settings.barkodprinter)
        If String.IsNullOrWhiteSpace(savedPrinter) Then
            Return
        End If

        For Each item As Object In ComboBox1.Items
            If String.Equals(Convert.ToString(item), savedPrinter, StringComparison.OrdinalIgnoreCase) Then
                ComboBox1.Text = Convert.ToString(item)
                Return
            End If
        Next

        ComboBox1.Text = savedPrinter
    End Sub

    ''' <summary>
    ''' Writes the printer text and the selected template, then persists the settings. Errors are
    ''' swallowed so that selection events never raise a message.
    ''' </summary>
    Private Sub SaveCurrentPrintDefaults()
        If _isInitializing Then Return

        Try
            My.Settings.barkodprinter = ComboBox1.Text
            LabelTemplateDefaultStore.SaveSelectedTemplate(ListBoxControl1, TemplateDefaultKey)
            My.Settings.Save()
        Catch
        End Try
    End Sub
End Class
