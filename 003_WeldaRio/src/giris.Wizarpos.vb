Imports System.Net.Http
Imports System.Text.Json
Imports System.Threading.Tasks
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports DevExpress.XtraEditors
Imports Guna.UI2.AnimatorNS
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.Text

Partial Public Class giris
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm
    ''' <summary>
    ''' Checks the register's shift state first and opens a shift only when none is open, then
    ''' reloads the register details through KasInfo_Wizarpos. A failure reaches the caller.
    ''' </summary>
    Public Async Function OpenShift_Wizarpos() As Task
        Try
            '==============================
            ' 1. Növbə statusunu yoxla
            '==============================
            Dim shiftResp = Await cashRegister.GetKasShiftAsync()

            ' An already open shift stops the method here, so OpenKasShiftAsync is not called for
            ' a shift that is running.
            If shiftResp.Data.ShiftOpen Then
                Throw New InvalidOperationException("Növbə artıq açıqdır.")
            End If

            '==============================
            ' 2. Növbəni aç
            '==============================
            Dim resp = Await cashRegister.OpenKasShiftAsync()

            ' Code 0 counts as success; any other code passes the register's Message on as the
            ' exception text and skips KasInfo_Wizarpos.
            If resp.Code <> 0 Then
                Throw New Exception(resp.Message)
            End If

            Await KasInfo_Wizarpos()

        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Mirrors OpenShift_Wizarpos: it closes only an open shift, then refreshes the shift status
    ''' through wizarpos_shiftstatus.
    ''' </summary>
    Public Async Function CloseShift_Wizarpos() As Task
        Try
            '==============================
            ' 1. Növbə statusunu yoxla
            '==============================
            Dim shiftResp = Await cashRegister.GetKasShiftAsync()

            ' With no open shift, CloseKasShiftAsync is never reached.
            If Not shiftResp.Data.ShiftOpen Then
                Throw New InvalidOperationException("Növbə artıq bağlıdır.")
            End If

            '==============================
            ' 2. Növbəni bağla
            '==============================
            Dim resp = Await cashRegister.CloseKasShiftAsync()

            ' As when opening, a non-zero Code skips the status refresh.
            If resp.Code <> 0 Then
                Throw New Exception(resp.Message)
            End If

            Await wizarpos_shiftstatus()

        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Async Function XReport_Wizarpos() As Task
        Try
            Dim resp As KasXReportResponse = Await cashRegister.GetKasXReportAsync()

        Catch ex As Exception
            ' A failed X report request is shown to the user as an error dialog carrying the
            ' exception's message.
            DevExpress.XtraEditors.XtraMessageBox.Show($"X Raporu alınırken bir hata oluştu: {ex.Message}", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ' KassInfo 

    Public Async Function KasInfo_Wizarpos() As Task
        ' A failure in the request or in reading resp.Data lands in the catch, which clears
        ' kasInfoData.
        Try
            ' cashRegister kassası üçün qısayol
            Dim resp = Await cashRegister.GetKasInfoAsync()

            ' Məlumatları formun sahəsində saxlayırıq
            kasInfoData = resp.Data

            ' Məlumatlar əldə edildikdən sonra, form daxili məlumatları göstəririk
            application_version.Text = String.Format("Kassa versiyası: {0}", kasInfoData.FirmwareVersion)
            application_version.Show()

            ' Məlumatları etiketdə göstərmək
            Dim infoMessage As New System.Text.StringBuilder()
            infoMessage.AppendLine("Kassa məlumatları alındı:")
            infoMessage.AppendLine($"Şirkət adı: {kasInfoData.CompanyName}")
            infoMessage.AppendLine($"Obyekt adı: {kasInfoData.ObjectName}")
            ' The login label gets the heading plus the company and outlet names, each on its own
            ' line because AppendLine ends every entry with a newline.
            LabelLogin.Text = infoMessage.ToString()

        Catch ex As Exception
            ' Hata olursa, sessizce geç
            kasInfoData = Nothing
            ' The version label is hidden so that no firmware version text is shown when the
            ' register details could not be read.
            application_version.Hide()
        End Try
    End Function

End Class
