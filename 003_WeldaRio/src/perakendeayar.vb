Imports DevExpress.XtraEditors

Partial Public Class PerakendeAyarControl
    Inherits XtraUserControl

#Region "Parametr testləri"

    ''' <summary>
    ''' Runs a DataPay login test from the text boxes and reports the outcome in LabelControl10,
    ''' green on success and red with the exception message on any failure.
    ''' </summary>
    Private Async Function TestLogin_DataPay() As Task

        Try
            ' When validation fails, the method returns without changing the label.
            If Not ValidateFiscalSettings() Then Return

            Dim paddedPort As Integer = DataPayPortValue()
            Dim client As New DataPayCashRegister(TextBoxEndpoint.Text, paddedPort, TextBoxRole.Text, TextBoxPin.Text)
            Dim loginInfo = Await client.LoginAsync()
            Dim tokenInfo As DataPayTokenInfoResponse = Nothing
            ' Token info is read in its own Try, so a failure here is only logged and the test is
            ' still reported as successful, just without company details.
            Try
                tokenInfo = Await client.TokenInfoAsync()
            Catch ex As Exception
                PerakendeSatisLogger.Write(ex, "DataPay login oldu, token info oxunmadı.")
            End Try

            ' The access token is kept in the control's token field, and only after a successful
            ' login.
            token = loginInfo.AccessToken
            Dim sonuc = "DataPay test uğurlu. Əlaqə quruldu."
            If tokenInfo IsNot Nothing Then
                ' With both names present the text ends like "…quruldu. CompanyName ObjectName";
                ' Trim removes the trailing spaces left when ObjectName is empty.
                sonuc &= " " & tokenInfo.CompanyName & " " & tokenInfo.ObjectName
            End If
            LabelControl10.Text = sonuc.Trim()
            LabelControl10.ForeColor = Color.Green
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "DataPay parametr test login uğursuz oldu.")
            LabelControl10.Text = "DataPay test uğursuz: " & ex.Message
            LabelControl10.ForeColor = Color.Red
        End Try
    End Function

    ''' <summary>
    ''' Omnitech receives the port as raw text, with no range check here.
    ''' </summary>
    Private Async Function TestLogin_Omnitech() As Task
        Try
            If Not ValidateFiscalSettings() Then Return

            Dim client As New OmnitechCashRegister(TextBoxEndpoint.Text, TextBoxPort.Text, TextBoxRole.Text, TextBoxPin.Text)
            Await client.LoginAsync()
            ' Unlike DataPay, a failure reading info is not caught separately, so it makes the
            ' whole test fail.
            Dim info = Await client.GetInfoAsync()
            Dim sonuc = "Omnitech test uğurlu. Əlaqə quruldu."
            If info IsNot Nothing Then
                sonuc &= " " & info.CompanyName & " " & info.ObjectName
            End If
            LabelControl10.Text = sonuc.Trim()
            LabelControl10.ForeColor = Color.Green
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Omnitech parametr test login uğursuz oldu.")
            LabelControl10.Text = "Omnitech test uğursuz: " & ex.Message
            LabelControl10.ForeColor = Color.Red
        End Try
    End Function

    ''' <summary>
    ''' The NBA test checks the port itself, then logs in and reads the device info and the shift
    ''' state.
    ''' </summary>
    Private Async Function TestLogin_Nba() As Task
        Try
            If Not ValidateFiscalSettings() Then Return

            Dim port As Integer
            ' Leading and trailing spaces are trimmed first, so " 8080 " passes, while "0",
            ' "70000" and "abc" all throw and end up in the red message.
            If Not Integer.TryParse(TextBoxPort.Text.Trim(), port) OrElse port <= 0 OrElse port > 65535 Then
                Throw New InvalidOperationException("NBA portu 1-65535 aralığında rəqəm olmalıdır.")
            End If

            Dim client As New NbaCashRegisterClient(TextBoxEndpoint.Text, port)
            ' The token returned by this login is passed only to the shift status call;
            ' GetInfoAsync is called without it.
            Dim receivedToken = Await client.LoginAsync(TextBoxPin.Text, TextBoxRole.Text, TextBoxFactoryNumber.Text)
            Dim info = Await client.GetInfoAsync()
            Dim shiftStatus = Await client.GetShiftStatusAsync(receivedToken)

            Dim sonuc = "NBA test uğurlu. Əlaqə quruldu."
            If info IsNot Nothing Then
                sonuc &= " " & info.FirmwareVersion
            End If
            If shiftStatus IsNot Nothing Then
                sonuc &= " Növbə: " & If(shiftStatus.ShiftOpen, "açıq", "bağlı")
            End If
            ' The result goes through UpdateLabel rather than setting LabelControl10 directly as
            ' the other two tests do.
            UpdateLabel(sonuc.Trim(), Color.Green)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "NBA parametr test login uğursuz oldu.")
            UpdateLabel("NBA test uğursuz: " & ex.Message, Color.Red)
        End Try
    End Function

#End Region

End Class

''' <summary>
''' A dialog window whose only content is the settings control, filling the window; it closes itself
''' when the control raises CloseRequested.
''' </summary>
Public Class perakendeayar
    Inherits XtraForm

    Private ReadOnly _content As PerakendeAyarControl

    Public Sub New()
        Text = "Parametrlər"
        StartPosition = FormStartPosition.CenterScreen
        MinimumSize = New Size(900, 620)
        Size = New Size(1100, 720)
        ShowInTaskbar = False

        _content = New PerakendeAyarControl() With {.Dock = DockStyle.Fill}
        ' Without this handler, the control's close request would leave the window open.
        AddHandler _content.CloseRequested, AddressOf Content_CloseRequested
        Controls.Add(_content)
    End Sub

    Private Sub Content_CloseRequested(sender As Object, e As EventArgs)
        Close()
    End Sub
End Class
