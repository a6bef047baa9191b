Imports FastReport

''' <summary>
''' Shows either one sale's receipt or a caller-supplied report in the embedded FastReport preview,
''' and lets staff reprint it. For a sale, callers run LoadSaleReceipt before the form is shown; it
''' fills the receipt tables for that sale and loads the saved template through
''' LoadSavedSaleTemplate. Setting CustomReportPath switches the Load handler to LoadCustomReport
''' instead. Either way, Load prepares Report2 into PreviewControl1. Reprint goes to the local
''' printer for custom reports; otherwise it goes to an Omnitech or NBA register when those settings
''' are on, and otherwise the nbaayar active flag picks between a network register command and the
''' local printer.
''' </summary>
Public Class qebzreport
    Public Property CustomReportPath As String
    Public Property CustomReportData As DataSet
    Public Property CustomReportDataSetName As String
    Public Property CustomReportDataSourceName As String
    ''' <summary>
    ''' Set only by LoadSavedSaleTemplate, so Load knows not to reload the template and lose the
    ''' campaign section already added for the chosen sale.
    ''' </summary>
    Private _saleReportLoaded As Boolean
    ''' <summary>
    ''' Cached by LoadSavedSaleTemplate so PrintLocalReceipt uses the same settings the template was
    ''' loaded with; it stays Nothing in custom-report mode.
    ''' </summary>
    Private _receiptOutput As ReceiptOutputSettings

    Public Sub LoadSaleReceipt(qaimeId As Integer, Optional cardId As Integer = 0, Optional campaignText As String = Nothing)
        If qaimeId <= 0 Then
            Throw New InvalidOperationException("Önizlənəcək satış seçilməyib.")
        End If

        ReceiptTemplateFileService.ResolveTemplatePath(ReceiptOutputSettingsRepository.Load(0).TemplatePath)
        SirketTableAdapter.Fill(Setayar.sirket)

        Qebz_BasliqTableAdapter.FillBy(Setqebz._Qebz_Basliq, qaimeId)
        Qebz_MehsulTableAdapter.FillBy(Setqebz._Qebz_Mehsul, qaimeId)
        GirenbonusTableAdapter.FillBy(Setqebz.Girenbonus, qaimeId)
        ' Cleared on every call, so a card balance left from an earlier sale does not appear when
        ' cardId is 0.
        Setqebz.Kartbonusqaliq.Clear()

        If cardId > 0 Then
            KartbonusqaliqTableAdapter.FillBy(Setqebz.Kartbonusqaliq, cardId)
        End If

        ' The check runs after all fills, so for an unknown id the product and bonus tables have
        ' already been refilled before the exception.
        If Setqebz._Qebz_Basliq.Rows.Count = 0 Then
            Throw New InvalidOperationException("Seçilmiş satış tapılmadı.")
        End If

        LoadSavedSaleTemplate(qaimeId, campaignText)
    End Sub

    Public Sub LoadSavedSaleTemplate(Optional qaimeId As Integer = 0, Optional campaignText As String = Nothing)
        _receiptOutput = ReceiptOutputSettingsRepository.Load(0)
        ' The output settings are reread on each call, and loading the template replaces the
        ' report definition, so data registration and the printer are applied after it.
        Report2.Load(ReceiptTemplateFileService.ResolveTemplatePath(_receiptOutput.TemplatePath))
        Report2.RegisterData(Setqebz, "Setqebz")
        Report2.RegisterData(Setayar, "Setayar")
        Report2.PrintSettings.Printer = _receiptOutput.PrinterName
        ' Runs after the template load because the campaign section is added into the loaded
        ' Report2; a qaimeId of 0 falls back to the first header row.
        SatisKampaniyaMelumatiniElaveEt(qaimeId, campaignText)
        _saleReportLoaded = True
    End Sub

    Public Sub PrintLocalReceipt()
        ' Falls back to freshly loaded settings when no sale template was loaded, as in
        ' custom-report mode.
        Dim output = If(_receiptOutput, ReceiptOutputSettingsRepository.Load(0))
        If Not output.HasPrinterSelection Then
            Throw New InvalidOperationException("Lokal qəbz printeri seçilməyib.")
        End If

        ' IsValid is false when no installed printer has the saved name, so the print fails with a
        ' readable message instead.
        Dim printer As New Drawing.Printing.PrinterSettings With {.PrinterName = output.PrinterName}
        If Not printer.IsValid Then
            Throw New InvalidOperationException("Saxlanmış printer tapılmadı: " & output.PrinterName & ". Ayarlarda printeri yoxlayın.")
        End If

        ' Set again here because the fallback settings may name a different printer from the one
        ' set at template load.
        Report2.PrintSettings.Printer = output.PrinterName
        Report2.Print()
    End Sub

    Private ReadOnly Property HasCustomReport As Boolean
        Get
            Return Not String.IsNullOrWhiteSpace(CustomReportPath)
        End Get
    End Property

    Private Sub qebzreport_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            If HasCustomReport Then
                LoadCustomReport()
            Else
                ' Filled only for sale receipts, because only the sale reprint path reads the
                ' register settings from NbaayarBindingSource.
                NbaayarTableAdapter.Fill(TerminalDataSet.nbaayar)
                If Not _saleReportLoaded Then
                    LoadSavedSaleTemplate()
                End If
            End If

            ' Any failure while loading or preparing is logged and shown, and the form stays open
            ' with an empty preview.
            Report2.Preview = PreviewControl1
            Report2.Prepare()
            Report2.ShowPrepared()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Qəbz önizləmə hazırlanmadı.")
            CustomMessageError.Show("Qəbz önizləmə hazırlanmadı: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Campaign errors are only logged, so the receipt still shows without the extra section;
    ''' custom reports never get one.
    ''' </summary>
    Public Sub SatisKampaniyaMelumatiniElaveEt(Optional qaimeId As Integer = 0, Optional hazirMetn As String = Nothing)
        If HasCustomReport Then
            Return
        End If

        Try
            Dim activeQaimeId = qaimeId
            ' With qaimeId 0, the id comes from the first loaded header row; if no header was
            ' loaded, the method returns without adding anything.
            If activeQaimeId <= 0 AndAlso Setqebz._Qebz_Basliq.Rows.Count > 0 Then
                activeQaimeId = Convert.ToInt32(Setqebz._Qebz_Basliq.Rows(0)("id"))
            End If

            If activeQaimeId <= 0 Then
                Return
            End If

            ' The database is queried only when hazirMetn is Nothing; an empty string from the
            ' caller is used as it is.
            Dim campaignText = If(hazirMetn, SatisKampaniyaCixisService.QebzMetni(My.Settings.datamagazaConnectionString, activeQaimeId))
            SatisKampaniyaCixisService.HesabataBolmeElaveEt(Report2, "SatisKampaniyaQebzMelumati", campaignText, True)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Qəbzə kampaniya məlumatı əlavə olunmadı.")
        End Try
    End Sub

    Private Sub LoadCustomReport()
        If CustomReportData Is Nothing Then
            Throw New InvalidOperationException("Qəbz dataseti boşdur.")
        End If

        Report2.Load(CustomReportPath)
        ' The data is registered under CustomReportDataSetName, the name the template's data
        ' sources refer to.
        Report2.RegisterData(CustomReportData, CustomReportDataSetName)

        If Not String.IsNullOrWhiteSpace(CustomReportDataSourceName) Then
            Dim dataSource = Report2.GetDataSource(CustomReportDataSourceName)
            ' A source name that the template does not contain is ignored rather than treated as
            ' an error.
            If dataSource IsNot Nothing Then
                dataSource.Enabled = True
            End If
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Try
            Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Errors from the zoom buttons are swallowed, so a failed zoom leaves the preview
            ' unchanged.
            PreviewControl1.ZoomOut()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            PreviewControl1.ZoomPageWidth()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Order of checks: custom report, Omnitech setting, NBA setting, the nbaayar active flag, then
    ''' a network command. The first match wins, so Omnitech takes precedence when both register
    ''' settings are on.
    ''' </summary>
    Private Async Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

            If HasCustomReport Then
                PrintLocalReceipt()
            Else
                If My.Settings.omnitech Then
                    Await PrintOmnitechReceiptCopyAsync()
                    Return
                End If

                If My.Settings.nba Then
                    Await PrintNbaReceiptCopyAsync()
                    Return
                End If

                If NbaayarBindingSource.Current("aktiv") = False Then
                    PrintLocalReceipt()
                    Return
                End If

                Dim ip As String = NbaayarBindingSource.Current("ip")
                Dim port As String = NbaayarBindingSource.Current("port")

                ' Sends a printCheque command identifying the receipt by the current header row's
                ' documentid, with document type 0.
                Dim ZreportSend As New CashRegisterCommand(Of RecieptCopyParameters)("printCheque", ip, port, False)
                With ZreportSend
                    .Data = New RecieptCopyParameters With
                                       {
                                            .documentId = Qebz_BasliqBindingSource.Current("documentid"),
                                            .documentType = 0
                                        }
                    Try
                        Dim response As ResponseModel(Of RecieptCopyResponseData) = Await .ExecuteAsync(Of RecieptCopyResponseData)(10)
                        ' A nonzero response code means the register refused the command; its
                        ' message and code are shown, and the form stays open.
                        If response.Code <> 0 Then
                            MessageBox.Show(response.Message & Environment.NewLine & "Code : " & response.Code, "Error",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End Try

                End With

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Async Function PrintOmnitechReceiptCopyAsync() As Task
        ' The address and user name are trimmed, while the port and pin are passed exactly as
        ' stored.
        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As String = Convert.ToString(NbaayarBindingSource.Current("port"))
        Dim userName As String = Convert.ToString(NbaayarBindingSource.Current("userad")).Trim()
        Dim userPin As String = Convert.ToString(NbaayarBindingSource.Current("userpin"))
        Dim checkNo As String = Convert.ToString(Qebz_BasliqBindingSource.Current("documentid")).Trim()

        Dim omnitechPrinter As New OmnitechCashRegister(ip, port, userName, userPin)
        Await omnitechPrinter.PrintReceiptCopyAsync(checkNo)
    End Function

    Private Async Function PrintNbaReceiptCopyAsync() As Task
        Dim ip As String = Convert.ToString(NbaayarBindingSource.Current("ip")).Trim()
        Dim port As Integer
        ' The port must parse to 1–65535: "8080" passes, while "0", "70000" or "abc" throw, and
        ' the click handler shows the message.
        If Not Integer.TryParse(Convert.ToString(NbaayarBindingSource.Current("port")), port) OrElse port <= 0 OrElse port > 65535 Then
            Throw New InvalidOperationException("NBA portu düzgün qeyd edilməyib.")
        End If

        Dim nbaPrinter As New NbaCashRegisterClient(ip, port)
        ' The NBA register needs three identifiers from the current header row, each converted to
        ' text.
        Await nbaPrinter.PrintReceiptCopyAsync(
            Convert.ToString(Qebz_BasliqBindingSource.Current("documentid")),
            Convert.ToString(Qebz_BasliqBindingSource.Current("documentnumber")),
            Convert.ToString(Qebz_BasliqBindingSource.Current("shortdocumentid")))
    End Function

End Class
