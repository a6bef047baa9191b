Imports System.Text

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the receipt for the current sale. It reads the local receipt output settings, logs a
    ''' skip and returns when printing is off or no printer is chosen, and otherwise loads the sale
    ''' into a qebzreport and prints it. On any failure it logs the printer and template details and
    ''' tells the cashier that the sale was saved but the receipt was not printed.
    ''' </summary>
    Sub qebzcix()
        Try
            ' The settings are loaded fresh on every call, so a change to the terminal's printer
            ' choice takes effect on the next receipt without reopening the form.
            Dim outputSettings = ReceiptOutputSettingsRepository.Load(0)
            If outputSettings.PrintEnabled Then
                ' A missing printer selection counts as a skip, not an error: it is logged as a
                ' warning and the cashier sees no message.
                If Not outputSettings.HasPrinterSelection Then
                    PerakendeSatisLogger.Warn("RECEIPT_PRINT_SKIPPED", "TraceId=" & ActiveSaleTraceIdText() & "; QaimeId=" & CurrentQaimeText("id") & "; QebzNo=" & CurrentQaimeText("nomre") & "; Reason=No local receipt printer selected")
                    Exit Sub
                End If

                ' The receipt template path is only written to the log here and is not passed to
                ' the report.
                Dim templatePath As String = outputSettings.TemplatePath
                PerakendeSatisLogger.Info("RECEIPT_PRINT_STARTED", "TraceId=" & ActiveSaleTraceIdText() & "; QaimeId=" & CurrentQaimeText("id") & "; QebzNo=" & CurrentQaimeText("nomre") & "; Printer=" & outputSettings.PrinterName & "; ReportFile=" & templatePath)

                ' idkart may be absent or DBNull when no bonus card is attached to the sale; both
                ' cases become 0 before being passed to the report.
                Dim idkartValue As Object = QaimelerBindingSource.Current("idkart")
                Dim idkart As Integer = If(idkartValue Is Nothing OrElse Convert.IsDBNull(idkartValue), 0, Convert.ToInt32(idkartValue))

                ' Using disposes the report even when loading or printing throws, so a failed
                ' print does not leave the report object open.
                Using qrd As New qebzreport()
                    ' The report receives the sale id from the current QaimelerBindingSource row,
                    ' the card id (0 when there is none) and the campaign text for the receipt, so
                    ' the binding source must already be positioned on the saved sale.
                    qrd.LoadSaleReceipt(Convert.ToInt32(QaimelerBindingSource.Current("id")), idkart, CariSatisKampaniyaQebzMetni())
                    qrd.PrintLocalReceipt()
                End Using

                PerakendeSatisLogger.Info("RECEIPT_PRINT_COMPLETED", "TraceId=" & ActiveSaleTraceIdText() & "; QaimeId=" & CurrentQaimeText("id") & "; QebzNo=" & CurrentQaimeText("nomre") & "; Printer=" & outputSettings.PrinterName)
            Else
                PerakendeSatisLogger.Warn("RECEIPT_PRINT_SKIPPED", "TraceId=" & ActiveSaleTraceIdText() & "; QaimeId=" & CurrentQaimeText("id") & "; QebzNo=" & CurrentQaimeText("nomre") & "; Reason=Terminal qebzcixsin setting is False")
            End If

        Catch ex As Exception
            ' The failure text gathers trace, receipt number and sale id so the log entry can be
            ' matched to the sale the cashier was ringing up.
            Dim failureDetails As New StringBuilder()
            failureDetails.AppendLine("Qebz print failed.")
            failureDetails.AppendLine("TraceId=" & ActiveSaleTraceIdText())
            failureDetails.AppendLine("QebzNo=" & CurrentQaimeText("nomre"))
            failureDetails.AppendLine("QaimeId=" & CurrentQaimeText("id"))
            ' Settings are reloaded inside their own Try so that an error while reading them only
            ' adds a ReportFileReadError line and does not hide the original print exception.
            Try
                Dim failedSettings = ReceiptOutputSettingsRepository.Load(0)
                failureDetails.AppendLine("Printer=" & failedSettings.PrinterName)
                failureDetails.AppendLine("ReportFile=" & failedSettings.TemplatePath)
            Catch detailEx As Exception
                failureDetails.AppendLine("ReportFileReadError=" & detailEx.Message)
            End Try

            ' The first exception is always logged before the user is told, whatever happened
            ' while the details were collected.
            PerakendeSatisLogger.Write(ex, failureDetails.ToString())
            ' The message says the sale was stored and asks the cashier not to repeat it, but to
            ' check the printer and reprint from History; a repeated sale would record the goods
            ' twice.
            CustomMessageError.Show("Əməliyyat yadda saxlanıldı, lakin qəbz çap olunmadı: " & ex.Message & Environment.NewLine & "Əməliyyatı təkrar etməyin. Printeri yoxlayıb Tarixçədən yenidən çap edə bilərsiniz.")
        End Try

    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus, for example after any of the modal dialogs below
    ''' closes, so the shortcut caption stays current.
    ''' </summary>
    Private Sub perakendesatis_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        UpdateSaleShortcutCaption()
    End Sub

    ''' <summary>
    ''' Cancels the current sale. An empty basket is only reset, with no permission check; a basket
    ''' with rows is cleared when the psimtina right is set, and otherwise the manager password form
    ''' opens.
    ''' </summary>
    Private Sub imtinaButton_Click(sender As Object, e As EventArgs) Handles imtinaButton.Click
        Try
            LogSaleAction("Cancel sale button clicked", "", False)
            ' With no rows there is nothing to discard, so only the input fields and the sale
            ' defaults are reset.
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""
                txtqeyd.Text = ""
                TextEdit1.Focus()

                ' These are the defaults every new sale starts from: document type 5, partner 1,
                ' no manager, category 0 and price level 1, with the label showing the matching
                ' price name.
                IdtipSpinEdit.EditValue = 5
                IdcariSpinEdit.EditValue = 1
                IdmenecerTextEdit.EditValue = 0

                idkatSpinEdit.EditValue = 0
                Satisqiymetler = 1

                LabelControl12.Text = "Satış Qiyməti 1"

                ' Clearing the table and resetting the default idqaimetipi to 5 means any row
                ' added afterwards is created again as a retail movement.
                Setperakende.Perakendemalhereket.Clear()
                Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5

                Exit Sub
            End If
            ' The permission value is compared directly; only an explicit True or False takes one
            ' of the two branches.
            If SelahiyetlerBindingSource.Current("psimtina") = True Then 'secili gridi imtina et 
                ' silinmesaxla runs before the rows are deleted, so it still sees every item of
                ' the sale being cancelled.
                silinmesaxla()


                ' Multi-select is switched on for a moment because SelectAll in the grid only
                ' selects every row when multi-selection is enabled; it is switched off again to
                ' restore single-row behaviour.
                GridView1.OptionsSelection.MultiSelect = True
                GridView1.SelectAll()
                GridView1.DeleteSelectedRows()
                GridView1.OptionsSelection.MultiSelect = False

                TextEdit1.Text = ""
                TextEdit1.Focus()
                ' After the grid rows are deleted the underlying table is cleared as well, then
                ' the same defaults as for an empty basket are restored.
                Setperakende.Perakendemalhereket.Clear()

                IdtipSpinEdit.EditValue = 5
                IdcariSpinEdit.EditValue = 1
                txtqeyd.Text = ""
                Satisqiymetler = 1
                LabelControl12.Text = "Satış Qiyməti 1"
                idkatSpinEdit.EditValue = 0
                IdmenecerTextEdit.EditValue = 0

                Setperakende.Perakendemalhereket.idqaimetipiColumn.DefaultValue = 5

            ElseIf SelahiyetlerBindingSource.Current("psimtina") = False Then
                ' Without the cancel right the input is cleared and imtinaparol opens as a modal
                ' dialog; nothing in this method removes the rows.
                TextEdit1.Text = ""
                TextEdit1.Focus()
                ' Disposing the default form instance after ShowDialog means the next access to
                ' imtinaparol creates a fresh form.
                imtinaparol.ShowDialog()
                imtinaparol.Dispose()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
            MsgBox(ex.StackTrace & "  xeta19")
        End Try


    End Sub

    Private Sub mehsulbutton_Click(sender As Object, e As EventArgs) Handles mehsulbutton.Click
        Try
            ' The flag is set on the product form before it opens so the dialog starts in that
            ' mode.
            perakendemehsul.forSale = True
            TextEdit1.Text = ""
            TextEdit1.Focus()
            perakendemehsul.ShowDialog()
            perakendemehsul.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Parks the basket: it copies every sale row into the waiting form gozletme so the sale can be
    ''' taken up later.
    ''' </summary>
    Private Sub gozlebutton_Click(sender As Object, e As EventArgs) Handles gozlebutton.Click
        Try


            ' When there are no rows the method returns at once and the waiting form is not shown.
            Dim selectedRowHandles As List(Of Integer) = SaleRowHandles()
            If selectedRowHandles.Count = 0 Then
                TextEdit1.Focus()
                Exit Sub

            End If
            ' Timer2 is stopped before the waiting form opens; the form is shown modeless and kept
            ' on top.
            Timer2.Stop()
            gozletme.Show()
            gozlebutton.Enabled = False
            gozletme.TopMost = True

            ' One new row is added per sale row first; the second loop then fills target row i
            ' from source row i, so it depends on the new rows having handles 0 to count minus 1.
            For i As Integer = 0 To selectedRowHandles.Count - 1
                gozletme.PerakendegozleyenmallarBindingSource.AddNew()
            Next


            For i As Integer = 0 To selectedRowHandles.Count - 1
                Dim rowHandle As Integer = selectedRowHandles(i)


                ' Each pass commits and refreshes the target grid so the values written into the
                ' previous row are posted before the next row is written.
                gozletme.GridView1.UpdateCurrentRow()
                gozletme.GridView1.RefreshData()


                Dim ces As Object = GridView1.GetRowCellValue(rowHandle, colidmal)
                Dim ad As Object = GridView1.GetRowCellDisplayText(rowHandle, colMehsulad)
                Dim bar As Object = GridView1.GetRowCellValue(rowHandle, colbarkod)
                Dim qiy As Object = GridView1.GetRowCellValue(rowHandle, colqiymet)
                Dim ila As Object = GridView1.GetRowCellValue(rowHandle, menfetqiymetgridcol)
                Dim Satisqiymet1 As Object = GridView1.GetRowCellValue(rowHandle, colSatisqiymet)
                Dim edv As Object = GridView1.GetRowCellValue(rowHandle, coledv)
                Dim miq As Object = GridView1.GetRowCellValue(rowHandle, colmiqdar)
                Dim qaliq As Object = GridView1.GetRowCellValue(rowHandle, colqaliq)

                Dim itemcodetype1 As Object = GridView1.GetRowCellValue(rowHandle, GridColumn11)
                Dim itemcuantytype1 As Object = GridView1.GetRowCellValue(rowHandle, GridColumn19)

                Dim idolcu1 As Object = GridView1.GetRowCellValue(rowHandle, GridColumn20)
                Dim idsatici1 As Object = GridView1.GetRowCellValue(rowHandle, GridColumn29)

                Dim satici As Object = GridView1.GetRowCellValue(rowHandle, GridColumn30)
                Dim icsay As Object = GridView1.GetRowCellValue(rowHandle, gridcolumnicsay)
                Dim kod As Object = GridView1.GetRowCellValue(rowHandle, GridColumn28)
                Dim vattype As Object = GridView1.GetRowCellValue(rowHandle, colvattype)


                ' The product name is copied as display text, while every other field keeps its
                ' raw cell value, so types such as numbers and ids carry over unchanged.
                gozletme.GridView1.SetRowCellValue(i, "malad", ad)
                gozletme.GridView1.SetRowCellValue(i, "barkod", bar)
                gozletme.GridView1.SetRowCellValue(i, "qiymet", qiy)
                gozletme.GridView1.SetRowCellValue(i, "miqdar", miq)
                gozletme.GridView1.SetRowCellValue(i, "idmal", ces)
                gozletme.GridView1.SetRowCellValue(i, "satisqiymet", Satisqiymet1)
                gozletme.GridView1.SetRowCellValue(i, "edv", edv)
                gozletme.GridView1.SetRowCellValue(i, "itemcodetype", itemcodetype1)
                gozletme.GridView1.SetRowCellValue(i, "itemcuantytype", itemcuantytype1)
                gozletme.GridView1.SetRowCellValue(i, "idolcu", idolcu1)
                gozletme.GridView1.SetRowCellValue(i, "perakendeqiymet", ila)
                gozletme.GridView1.SetRowCellValue(i, "qaliq", qaliq)
                gozletme.GridView1.SetRowCellValue(i, "icsay", icsay)
                gozletme.GridView1.SetRowCellValue(i, "idsatici", idsatici1)
                gozletme.GridView1.SetRowCellValue(i, "satici", satici)
                gozletme.GridView1.SetRowCellValue(i, "kod", kod)
                gozletme.GridView1.SetRowCellValue(i, "vattype", vattype)
                gozletme.GridView1.UpdateCurrentRow()
                gozletme.GridView1.RefreshData()

            Next


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
            MsgBox(ex.StackTrace & "    XƏTA 2791")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the basket form only when the current sale is empty; with items on screen it just
    ''' clears and focuses the input.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles sebetbutton.Click

        Try
            If GridView1.RowCount = 0 Then
                TextEdit1.Text = ""

                TextEdit1.Focus()
                sebet.ShowDialog()
                sebet.Dispose()
            Else
                TextEdit1.Text = ""

                TextEdit1.Focus()

            End If


        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
            MsgBox(ex.StackTrace & "    XƏTA 2792")
        End Try


    End Sub

    ''' <summary>
    ''' Returns are only offered on an empty sale: with the piade right qaytarmamenu opens,
    ''' otherwise the password form iadeparol opens; with rows present nothing happens.
    ''' </summary>
    Private Sub qaytarbutton_Click_1(sender As Object, e As EventArgs) Handles qaytarbutton.Click
        Try

            If GridView1.RowCount = 0 Then
                If SelahiyetlerBindingSource.Current("piade") = True Then
                    TextEdit1.Text = ""

                    TextEdit1.Focus()
                    qaytarmamenu.ShowDialog()
                    qaytarmamenu.Dispose()
                Else
                    TextEdit1.Text = ""

                    TextEdit1.Focus()
                    iadeparol.ShowDialog()
                    iadeparol.Dispose()
                End If
                Exit Sub
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
            MessageBox.Show(ex.Message)


        End Try
    End Sub

    ''' <summary>
    ''' Opens the percentage discount form. A missing permission row or a DBNull pendirim value
    ''' counts as no permission.
    ''' </summary>
    Private Sub sendirimbutton_Click_1(sender As Object, e As EventArgs) Handles sendirimbutton.Click
        Try
            Dim hasSendirimPermission As Boolean = False
            ' TryCast yields Nothing when there is no current permission row, which keeps the flag
            ' False instead of throwing.
            Dim selahiyetRow As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If selahiyetRow IsNot Nothing AndAlso Not IsDBNull(selahiyetRow("pendirim")) Then
                hasSendirimPermission = Convert.ToBoolean(selahiyetRow("pendirim"))
            End If

            ' Both branches end in SendirimAc, either directly or passed as a callback to the
            ' parol form, so the dialog code lives in one place.
            If hasSendirimPermission Then
                SendirimAc()
            Else
                ' A new parol instance is made each time and KaynakForm tells it which action it
                ' is unlocking.
                Dim permitFrm As New parol()
                permitFrm.KaynakForm = "Sendirim"
                permitFrm.SendirimCallback = AddressOf SendirimAc
                permitFrm.ShowDialog()
                permitFrm.Dispose()
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")

        End Try


    End Sub

    ''' <summary>
    ''' Opens faizform modally, then returns the cursor to the barcode input so scanning can
    ''' continue.
    ''' </summary>
    Private Sub SendirimAc()
        faizform.ShowDialog()
        faizform.Dispose()

        TextEdit1.Text = ""
        TextEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the faizdeyis discount form, checking the same pendirim permission column as the
    ''' percentage discount button above.
    ''' </summary>
    Private Sub mendirimbutton_Click(sender As Object, e As EventArgs) Handles mendirimbutton.Click
        Try
            Dim hasMendirimPermission As Boolean = False
            Dim selahiyetRow As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If selahiyetRow IsNot Nothing AndAlso Not IsDBNull(selahiyetRow("pendirim")) Then
                hasMendirimPermission = Convert.ToBoolean(selahiyetRow("pendirim"))
            End If

            If hasMendirimPermission Then
                MendirimAc()
            Else
                Dim permitFrm As New parol()
                permitFrm.KaynakForm = "Mendirim"
                permitFrm.MendirimCallback = AddressOf MendirimAc
                permitFrm.ShowDialog()
                permitFrm.Dispose()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")

            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub MendirimAc()
        faizdeyis.ShowDialog()
        faizdeyis.Dispose()


        TextEdit1.Text = ""
        TextEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Price lookup: with the pqiymetgor right qiymetgormek opens; without it the input is only
    ''' cleared and no password is asked.
    ''' </summary>
    Private Sub qiymetgorbutton_Click(sender As Object, e As EventArgs) Handles qiymetgorbutton.Click


        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            If SelahiyetlerBindingSource.Current("pqiymetgor") = True Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
                qiymetgormek.ShowDialog()
                qiymetgormek.Dispose()
            Else
                TextEdit1.Text = ""
                TextEdit1.Focus()

            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Opens sales history, asking for the manager password through parol when the tarixce right is
    ''' missing or DBNull.
    ''' </summary>
    Private Sub tarixcebutton_Click(sender As Object, e As EventArgs) Handles tarixcebutton.Click
        Try
            Dim hasTarixcePermission As Boolean = False
            Dim selahiyetRow As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If selahiyetRow IsNot Nothing AndAlso Not IsDBNull(selahiyetRow("tarixce")) Then
                hasTarixcePermission = Convert.ToBoolean(selahiyetRow("tarixce"))
            End If

            If hasTarixcePermission Then
                TarixceAc()
            Else
                Dim permitFrm As New parol()
                permitFrm.KaynakForm = "Tarixce"
                permitFrm.TarixceCallback = AddressOf TarixceAc
                permitFrm.ShowDialog()
                permitFrm.Dispose()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")

        End Try


    End Sub

    ''' <summary>
    ''' The input is cleared before the history form opens, unlike the discount openers, which clear
    ''' it after their dialog closes.
    ''' </summary>
    Private Sub TarixceAc()
        TextEdit1.Text = ""
        TextEdit1.Focus()
        tarixce.ShowDialog()
        tarixce.Dispose()
    End Sub

    ''' <summary>
    ''' The button only delegates, so partner selection can also be started from other code in the
    ''' form without a click.
    ''' </summary>
    Private Sub partnyorbutton_Click_1(sender As Object, e As EventArgs) Handles partnyorbutton.Click
        OpenPartnerSelection()
    End Sub

    ''' <summary>
    ''' Opens partner selection when the pcariyesatis right is set, and otherwise sends the cashier
    ''' through parol with PartnyorAc as the callback.
    ''' </summary>
    Private Sub OpenPartnerSelection()
        Try
            Dim hasPartnyorPermission As Boolean = False
            Dim selahiyetRow As DataRowView = TryCast(SelahiyetlerBindingSource.Current, DataRowView)
            If selahiyetRow IsNot Nothing AndAlso Not IsDBNull(selahiyetRow("pcariyesatis")) Then
                hasPartnyorPermission = Convert.ToBoolean(selahiyetRow("pcariyesatis"))
            End If

            If hasPartnyorPermission Then
                PartnyorAc()
            Else
                Dim permitFrm As New parol()
                permitFrm.KaynakForm = "Partnyor"
                permitFrm.PartnyorCallback = AddressOf PartnyorAc
                permitFrm.ShowDialog()
                permitFrm.Dispose()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")

        End Try
    End Sub

    ''' <summary>
    ''' perakendecari is a default form instance; disposing it after the dialog closes makes the
    ''' next opening start with a new form.
    ''' </summary>
    Private Sub PartnyorAc()
        perakendecari.ShowDialog()
        perakendecari.Dispose()
        TextEdit1.Text = ""
        TextEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Opens the employee list with no permission check after clearing the input.
    ''' </summary>
    Private Sub emekdasbutton_Click(sender As Object, e As EventArgs) Handles emekdasbutton.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

            emekdaslar.ShowDialog()
            emekdaslar.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")

        End Try
    End Sub

    ''' <summary>
    ''' Opens the bonus card search modally with no permission check; exceptions are only logged and
    ''' no message is shown.
    ''' </summary>
    Private Sub bonusbuton_Click(sender As Object, e As EventArgs) Handles bonusbuton.Click

        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()

            kartaxtar.ShowDialog()
            kartaxtar.Dispose()



        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "")
        End Try


    End Sub



End Class
