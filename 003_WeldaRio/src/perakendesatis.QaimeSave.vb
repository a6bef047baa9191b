Imports System.Drawing.Printing
Imports DevExpress.Utils.Behaviors
Imports DevExpress.XtraPrinting
Imports System.IO
Imports Newtonsoft.Json
Imports Guna.UI2.WinForms
Imports Guna.UI
Imports System.Net.Http
Imports System.Text.Json
Imports System.Globalization
Imports WeldaRio.SatisSaleMetricsHelper
Imports WeldaRio.PerakendeWeightHelper

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves a return on the CashPOS path: besides the totals it copies the four document id fields
    ''' from their text boxes and the perakendebarkod setting into the row. An exception from
    ''' syncing, saving or the report is logged and its raw message shown, and the clearing steps
    ''' are skipped, leaving the basket on screen; a printing failure is logged and clearing still runs.
    ''' </summary>
    Public Sub cashposqaimeasaxla()

        Try

            ' Qaimə saxla
            SyncSaleTotals(True)
            ' Runs before nomre and barkod are read from AyarBindingSource, so whatever qebzno
            ' leaves in the current settings row is what gets stored.
            qebzno()

            ' The document ids are stored as the text boxes hold them; this path does not parse or
            ' check them.
            QaimelerBindingSource.Current("documentid") = document_idTextBox.Text
            QaimelerBindingSource.Current("documentnumber") = document_numberTextBox.Text
            QaimelerBindingSource.Current("shiftdocumentnumber") = shift_document_numberTextBox.Text
            QaimelerBindingSource.Current("shortdocumentid") = short_document_idTextBox.Text

            QaimelerBindingSource.Current("idodenistip") = idodeme
            QaimelerBindingSource.Current("tarix1") = Now
            QaimelerBindingSource.Current("tarix2") = Now
            ' These four totals go through ConvertDecimal rather than SafeDecimal, so a bad label
            ' fails in whatever way ConvertDecimal does.
            QaimelerBindingSource.Current("mebleg") = ConvertDecimal(LabelControl2.Text)
            QaimelerBindingSource.Current("edvtoplam") = ConvertDecimal(LabelControl7.Text)
            QaimelerBindingSource.Current("endirim") = ConvertDecimal(LabelControl4.Text)
            QaimelerBindingSource.Current("yekunmebleg") = ConvertDecimal(LabelControl5.Text)
            QaimelerBindingSource.Current("saat") = Now
            ' The note is stored untrimmed here, whereas the NB paths trim it.
            QaimelerBindingSource.Current("qeydler") = txtqeyd.Text
            QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")
            QaimelerBindingSource.Current("barkod") = AyarBindingSource.Current("perakendebarkod")
            ' Everything after this call depends on the commit; if it throws, the report, printing
            ' and clearing steps do not run.
            SaveCurrentQaimeAndSaleRowsInTransaction()

            ' Runs only after the commit returns, so no report is sent for a return that failed to
            ' save.
            FireReturnReportEmail("CashPOS iade")

            qebznomre = False

            Try
                ' Qeydi çap et
                qebzcix()
            Catch ex1 As Exception
                PerakendeSatisLogger.Write(ex1, "İade DB-də yazıldı, amma qəbz çapı alınmadı.", "cashposqaimeasaxla")
                If Not PaymentFlowActive Then
                    CustomMessageError.Show("Qəbz çap edilmədi. Printeri yoxlayın.")
                End If
            End Try

            ' Clearing comes after qebzcix, so the tables still hold the saved sale while the
            ' receipt step runs.
            Setperakende.Perakendemalhereket.Clear()
            Setsatisqaime.Qaimeler.Clear()
            txtqeyd.Text = ""

            yeni()

            iademebleg = 0

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, , "cashposqaimeasaxla")
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Parses a total label by turning every comma into a period and parsing with invariant
    ''' culture, so either mark works as the decimal separator. For example "12,50" becomes "12.50"
    ''' and returns 12.50, while "1,234.50" becomes "1.234.50" and fails. A failure throws a plain
    ''' Exception naming fieldName and the original text, so the catch blocks give it the default
    ''' log hint, not the format hint.
    ''' </summary>
    Private Function SafeDecimal(text As String, fieldName As String) As Decimal
        Dim normalized = text.Replace(",", ".")
        Dim result As Decimal
        If Not Decimal.TryParse(normalized, NumberStyles.Any, CultureInfo.InvariantCulture, result) Then
            Throw New Exception(fieldName & " üçün düzgün format deyil: " & text)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Saves a normal sale on the NB path and prints its receipt. All four totals are parsed and
    ''' the payment type and receipt number are checked before anything is written to the row, so
    ''' bad input leaves the row as it was until the catch cancels edits.
    ''' </summary>
    Public Sub nbqaimeasaxla()

        Try

            ' Must run before the labels are read, because the four totals below come from the
            ' label text.
            SyncSaleTotals(True)

            qebzno()

            Dim mebleg = SafeDecimal(LabelControl2.Text, "Məbləğ")
            Dim edvtoplam = SafeDecimal(LabelControl7.Text, "EDV Toplam")
            Dim endirim = SafeDecimal(LabelControl4.Text, "Endirim")
            Dim yekunmebleg = SafeDecimal(LabelControl5.Text, "Yekun Məbləğ")

            ' Checked after parsing, so a bad total is reported ahead of a missing payment type.
            If idodeme Is Nothing Then
                Throw New Exception("Ödəniş tipi seçilməyib.")
            End If

            If AyarBindingSource.Current("perakendeqebzno") Is Nothing Then
                Throw New Exception("Perakende qəbz nömrəsi boş ola bilməz.")
            End If

            ' Each time column gets its own Now call, so the three values can differ by a few
            ' ticks.
            QaimelerBindingSource.Current("idodenistip") = idodeme
            QaimelerBindingSource.Current("tarix1") = Now
            QaimelerBindingSource.Current("tarix2") = Now
            QaimelerBindingSource.Current("saat") = Now
            QaimelerBindingSource.Current("mebleg") = mebleg
            QaimelerBindingSource.Current("edvtoplam") = edvtoplam
            QaimelerBindingSource.Current("endirim") = endirim
            QaimelerBindingSource.Current("yekunmebleg") = yekunmebleg
            QaimelerBindingSource.Current("qeydler") = txtqeyd.Text.Trim
            QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")
            ' Commits the row and the sale lines together; printing below happens only after this
            ' returns.
            SaveCurrentQaimeAndSaleRowsInTransaction()

            qebznomre = False

            ' Printing has its own catch, so a printer failure after the commit is logged and
            ' reported but still lets the basket be cleared and a new sale started.
            Try
                ' Qeydi çap et
                qebzcix()
            Catch ex1 As Exception
                ' Printer xətası olsa belə — yadda saxlamaya maneə yoxdur
                PerakendeSatisLogger.Write(ex1, "Satış DB-də yazıldı, amma qəbz çapı alınmadı.", "nbqaimeasaxla")
                ' The local log write is guarded on its own, so a missing folder or permission
                ' error here cannot escape into the outer catch and cancel edits on a sale that is
                ' already saved.
                Try
                    ' Printer xətasını log faylına yaz (məlumat itkisi yoxdur)
                    Dim logPath As String = "C:\Log\ErrorLog.txt"
                    System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(logPath))
                    System.IO.File.AppendAllText(logPath, DateTime.Now.ToString() & " - Printer xətası: " & ex1.ToString() & Environment.NewLine & New String("-"c, 50) & Environment.NewLine)
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqaimeasaxla")
                End Try
                ' Istifadəçiyə bildiriş ver (ödəniş axını aktiv deyilsə)
                If Not PaymentFlowActive Then
                    CustomMessageError.Show("Qəbz çap edilmədi. Printeri yoxlayın.")
                End If
            End Try


            ' Reached whether or not the receipt printed; emptying both tables and the note here
            ' is what lets the next sale start empty.
            Setperakende.Perakendemalhereket.Clear()
            Setsatisqaime.Qaimeler.Clear()
            txtqeyd.Text = ""

            yeni()

            iademebleg = 0

        Catch ex As Exception
            ' Logged first, before any rollback step that might itself fail.
            PerakendeSatisLogger.Write(ex, , "nbqaimeasaxla")
            ' Əgər NB metodu xəta verirsə — dərhal yadda saxlamaya dayandır!
            ' Heç bir satış qrid-də qalmamalıdır
            Try
                ' Each CancelEdit sits in its own Try, so a failure on one binding source still
                ' lets the other be cancelled.
                QaimelerBindingSource.CancelEdit()
            Catch ex1 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqaimeasaxla")
            End Try

            Try
                PerakendemalhereketBindingSource.CancelEdit()
            Catch ex2 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqaimeasaxla")
            End Try

            ' Serverdəki xətafa təslim olmadan, kassir ona niyə yaranıldığını bilsin diye 
            ' müəyyən pattern-lərlə xəta mesajları göstər:
            Dim helpTip As String = "Problemin səbəbini müəyyənləşdirmək üçün log faylına baxın."
            ' Only the first matching branch applies. SafeDecimal failures are plain Exceptions
            ' and fall through to the default hint. The payment-type case is matched by the exact
            ' message thrown above, so changing that text breaks this match.
            If TypeOf ex Is FormatException Then
                helpTip = "Format xətası. Region/dil ayarlarını və ya sayı düzgün daxil etdiyinizdən əmin olun."
            ElseIf ex.Message.Contains("Ödəniş tipi seçilməyib.") Then
                helpTip = "Ödəniş növü boşdur. Müvafiq ödəniş tipini seçib yenidən cəhd edin."
            ElseIf TypeOf ex Is System.Data.SqlClient.SqlException Then
                helpTip = "Məlumat bazası ilə bağlı xəta. Server/connection ayarlarını yoxlayın."
            End If

            ' Xətanı qeydiyyat faylına yaz — müştəriyə çatdırılmadan xətaları asanlıqla həll etmək üçün
            Dim logPath As String = "C:\Log\ErrorLog.txt"
            Try
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(logPath))
                ' Each entry holds the timestamp, the full exception with its stack, the chosen
                ' hint and a 50-dash separator; appending keeps earlier entries.
                System.IO.File.AppendAllText(logPath, DateTime.Now.ToString() & " - Xəta: " & ex.ToString() & Environment.NewLine & "Həll tövsiyəsi: " & helpTip & Environment.NewLine & New String("-"c, 50) & Environment.NewLine)
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqaimeasaxla")
            End Try

            ' Ödəniş axını aktivdirsə xətanı yuxarı qaldır. Yoxdursa, dialog göstər
            If PaymentFlowActive Then
                ' A bare Throw keeps the original stack trace for the caller running the payment
                ' flow; the dialog branch ends the error here instead.
                Throw
            Else
                CustomMessageError.Show("Xəta baş verdi. Zəhmət olmasa yenidən cəhd edin.")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Same save as nbqaimeasaxla, but with no receipt step: after the commit it goes straight to
    ''' clearing and yeni. Its catch behaves the same way, including the rethrow when
    ''' PaymentFlowActive is set.
    ''' </summary>
    Public Sub nbqebzyoxsaxla()

        Try

            SyncSaleTotals(True)

            qebzno()

            Dim mebleg = SafeDecimal(LabelControl2.Text, "Məbləğ")
            Dim edvtoplam = SafeDecimal(LabelControl7.Text, "EDV Toplam")
            Dim endirim = SafeDecimal(LabelControl4.Text, "Endirim")
            Dim yekunmebleg = SafeDecimal(LabelControl5.Text, "Yekun Məbləğ")

            If idodeme Is Nothing Then
                Throw New Exception("Ödəniş tipi seçilməyib.")
            End If

            If AyarBindingSource.Current("perakendeqebzno") Is Nothing Then
                Throw New Exception("Perakende qəbz nömrəsi boş ola bilməz.")
            End If

            QaimelerBindingSource.Current("idodenistip") = idodeme
            QaimelerBindingSource.Current("tarix1") = Now
            QaimelerBindingSource.Current("tarix2") = Now
            QaimelerBindingSource.Current("saat") = Now
            QaimelerBindingSource.Current("mebleg") = mebleg
            QaimelerBindingSource.Current("edvtoplam") = edvtoplam
            QaimelerBindingSource.Current("endirim") = endirim
            QaimelerBindingSource.Current("yekunmebleg") = yekunmebleg
            QaimelerBindingSource.Current("qeydler") = txtqeyd.Text.Trim
            QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")
            SaveCurrentQaimeAndSaleRowsInTransaction()

            ' Reset here too, even though this path prints nothing.
            qebznomre = False

            Setperakende.Perakendemalhereket.Clear()
            Setsatisqaime.Qaimeler.Clear()
            txtqeyd.Text = ""

            yeni()

            iademebleg = 0

        Catch ex As Exception
            ' With no print step, any exception reaching here came from syncing, parsing, the
            ' checks or the save itself.
            PerakendeSatisLogger.Write(ex, , "nbqebzyoxsaxla")
            ' Əgər NB metodu xəta verirsə — dərhal yadda saxlamaya dayandır!
            ' Heç bir satış qrid-də qalmamalıdır
            Try
                QaimelerBindingSource.CancelEdit()
            Catch ex1 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqebzyoxsaxla")
            End Try

            Try
                PerakendemalhereketBindingSource.CancelEdit()
            Catch ex2 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqebzyoxsaxla")
            End Try

            ' Serverdəki xətafa təslim olmadan, kassir ona niyə yaranıldığını bilsin diye 
            ' müəyyən pattern-lərlə xəta mesajları göstər:
            Dim helpTip As String = "Problemin səbəbini müəyyənləşdirmək üçün log faylına baxın."
            If TypeOf ex Is FormatException Then
                helpTip = "Format xətası. Region/dil ayarlarını və ya sayı düzgün daxil etdiyinizdən əmin olun."
            ElseIf ex.Message.Contains("Ödəniş tipi seçilməyib.") Then
                helpTip = "Ödəniş növü boşdur. Müvafiq ödəniş tipini seçib yenidən cəhd edin."
            ElseIf TypeOf ex Is System.Data.SqlClient.SqlException Then
                helpTip = "Məlumat bazası ilə bağlı xəta. Server/connection ayarlarını yoxlayın."
            End If

            ' Xətanı qeydiyyat faylına yaz — müştəriyə çatdırılmadan xətaları asanlıqla həll etmək üçün
            Dim logPath As String = "C:\Log\ErrorLog.txt"
            Try
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(logPath))
                System.IO.File.AppendAllText(logPath, DateTime.Now.ToString() & " - Xəta: " & ex.ToString() & Environment.NewLine & "Həll tövsiyəsi: " & helpTip & Environment.NewLine & New String("-"c, 50) & Environment.NewLine)
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbqebzyoxsaxla")
            End Try

            ' Ödəniş axını aktivdirsə xətanı yuxarı qaldır. Yoxdursa, dialog göstər
            If PaymentFlowActive Then
                Throw
            Else
                CustomMessageError.Show("Xəta baş verdi. Zəhmət olmasa yenidən cəhd edin.")
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Saves a refund on the NB path. It works like nbqaimeasaxla but also stores the refund amount
    ''' in iademebleg and fires the return report after the commit. Its printer-failure log entry
    ''' and catch log entry carry refund-specific text.
    ''' </summary>
    Public Sub nbiadesaxla()

        Try
            SyncSaleTotals(True)

            qebzno()

            ' Reads the same label as yekunmebleg below, so a label of 25.00 gives 25.00 in both.
            ' If this parse throws, the assignment never happens and the field keeps its previous
            ' value.
            iademebleg = SafeDecimal(LabelControl5.Text, "İade Məbləği")

            Dim mebleg = SafeDecimal(LabelControl2.Text, "Məbləğ")
            Dim edvtoplam = SafeDecimal(LabelControl7.Text, "EDV Toplam")
            Dim endirim = SafeDecimal(LabelControl4.Text, "Endirim")
            Dim yekunmebleg = SafeDecimal(LabelControl5.Text, "Yekun Məbləğ")

            If idodeme Is Nothing Then
                Throw New Exception("Ödəniş tipi seçilməyib.")
            End If

            If AyarBindingSource.Current("perakendeqebzno") Is Nothing Then
                Throw New Exception("Perakende qəbz nömrəsi boş ola bilməz.")
            End If

            QaimelerBindingSource.Current("idodenistip") = idodeme
            QaimelerBindingSource.Current("tarix1") = Now
            QaimelerBindingSource.Current("tarix2") = Now
            QaimelerBindingSource.Current("saat") = Now
            QaimelerBindingSource.Current("mebleg") = mebleg
            QaimelerBindingSource.Current("edvtoplam") = edvtoplam
            QaimelerBindingSource.Current("endirim") = endirim
            QaimelerBindingSource.Current("yekunmebleg") = yekunmebleg
            QaimelerBindingSource.Current("qeydler") = txtqeyd.Text.Trim
            QaimelerBindingSource.Current("nomre") = AyarBindingSource.Current("perakendeqebzno")
            SaveCurrentQaimeAndSaleRowsInTransaction()

            ' Sent after the commit but before printing, so the report goes out even if the
            ' receipt then fails to print.
            FireReturnReportEmail("NB / Lokal iade")

            qebznomre = False
            Try
                ' Qeydi çap et
                qebzcix()
            Catch ex1 As Exception
                ' Printer xətası olsa belə — yadda saxlamaya maneə yoxdur
                PerakendeSatisLogger.Write(ex1, "İade DB-də yazıldı, amma qəbz çapı alınmadı.", "nbiadesaxla")
                ' Guarded like the sale path, so a log write failure cannot undo the handling of
                ' an already-saved refund.
                Try
                    Dim logPath As String = "C:\Log\ErrorLog.txt"
                    System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(logPath))
                    System.IO.File.AppendAllText(logPath, DateTime.Now.ToString() & " - Printer xətası (iade): " & ex1.ToString() & Environment.NewLine & New String("-"c, 50) & Environment.NewLine)
                Catch
                    PerakendeSatisLogger.WriteHidden("Bare Catch", "nbiadesaxla")
                End Try
                ' Istifadəçiyə bildiriş ver (ödəniş axını aktiv deyilsə)
                If Not PaymentFlowActive Then
                    CustomMessageError.Show("Qəbz çap edilmədi. Printeri yoxlayın.")
                End If
            End Try


            Setperakende.Perakendemalhereket.Clear()
            Setsatisqaime.Qaimeler.Clear()
            txtqeyd.Text = ""

            yeni()

            iademebleg = 0

        Catch ex As Exception
            ' The rollback, hint and log steps match the sale path; only the log prefix and caller
            ' name differ.
            PerakendeSatisLogger.Write(ex, , "nbiadesaxla")
            ' Əgər Iade metodu xəta verirsə — dərhal yadda saxlamaya dayandır!
            ' Heç bir iade qrid-də qalmamalıdır
            Try
                QaimelerBindingSource.CancelEdit()
            Catch ex1 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbiadesaxla")
            End Try

            Try
                PerakendemalhereketBindingSource.CancelEdit()
            Catch ex2 As Exception
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbiadesaxla")
            End Try

            ' Serverdəki xətafa təslim olmadan, kassir ona niyə yaranıldığını bilsin diye 
            ' müəyyən pattern-lərlə xəta mesajları göstər:
            Dim helpTip As String = "Problemin səbəbini müəyyənləşdirmək üçün log faylına baxın."
            If TypeOf ex Is FormatException Then
                helpTip = "Format xətası. Region/dil ayarlarını və ya sayı düzgün daxil etdiyinizdən əmin olun."
            ElseIf ex.Message.Contains("Ödəniş tipi seçilməyib.") Then
                helpTip = "Ödəniş növü boşdur. Müvafiq ödəniş tipini seçib yenidən cəhd edin."
            ElseIf TypeOf ex Is System.Data.SqlClient.SqlException Then
                helpTip = "Məlumat bazası ilə bağlı xəta. Server/connection ayarlarını yoxlayın."
            End If

            ' Xətanı qeydiyyat faylına yaz — müştəriyə çatdırılmadan xətaları asanlıqla həll etmək üçün
            Dim logPath As String = "C:\Log\ErrorLog.txt"
            Try
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(logPath))
                System.IO.File.AppendAllText(logPath, DateTime.Now.ToString() & " - Xəta (iade): " & ex.ToString() & Environment.NewLine & "Həll tövsiyəsi: " & helpTip & Environment.NewLine & New String("-"c, 50) & Environment.NewLine)
            Catch
                PerakendeSatisLogger.WriteHidden("Bare Catch", "nbiadesaxla")
            End Try

            ' Ödəniş axını aktivdirsə xətanı yuxarı qaldır. Yoxdursa, dialog göstər
            If PaymentFlowActive Then
                ' Reached only when a caller has set PaymentFlowActive, and that caller must then
                ' handle the refund error itself.
                Throw
            Else
                CustomMessageError.Show("Xəta baş verdi. Zəhmət olmasa yenidən cəhd edin.")
            End If
        End Try

    End Sub

End Class
