Imports WeldaRio

''' <summary>
''' The fiscal register, from the login, for each provider chosen in the settings: terminal.mdb's
''' register row points at the register stand-in (stubs/fiscal) on 127.0.0.1; the seed PIN logs in,
''' which logs in to the register and reads its shift; then the register tab's open shift, X report
''' and close shift; then the register stops and the screen says the shift could not be opened. A register
''' port that is no number is said at the login, which stays usable.
''' </summary>
Public Class FiscalLoginTests

    <Theory>
    <InlineData("cashpos", "", "kassir", "5555", "", "getXReport")>
    <InlineData("wizarpos", "", "", "4321", "", "kas_xreport")>
    <InlineData("datapay", "", "kassir", "5555", "", "DataPay X hesabatı göndərildi")>
    <InlineData("omnitech", "/v2", "SuperApi", "5555", "", "Omnitech X hesabatı göndərildi")>
    <InlineData("nba", "", "admin", "2468", "123456712345670", "NBA X hesabatı göndərildi")>
    Public Sub Register_LoginOpenXReportClose_StoppedRegisterSaid(provider As String, pathAfterPort As String, user As String, pin As String, serial As String, xReportSeen As String)
        For Each setting In {"cashpos", "wizarpos", "datapay", "omnitech", "nba"}
            WeldaRio.My.MySettings.Default(setting) = (setting = provider)
        Next
        Dim register As New FiscalStandIn(provider, "user=" & user, "password=" & pin, "serial=" & serial)
        Dim stopped = False
        Try
            PosProgram.SetRegister(register.Port & pathAfterPort, user, pin, serial)
            Using program As New PosProgram(JobsDatabase.Prepare())
                Dim login = program.LoginForm
                Assert.True(program.LogIn("1234"))
                Assert.Same(login.cashpostabpage, login.XtraTabControl1.SelectedTabPage)
                Assert.False(login.ButtonCloseShift.Enabled)
                ' What a valid licence would leave: the lock off, the register's closed shift openable.
                login.kecerli = True
                login.ButtonOpenShift.Enabled = True

                program.Run(AddressOf login.ButtonOpenShift.PerformClick, Function() login.Enabled AndAlso login.ButtonCloseShift.Enabled, 60)
                Assert.True(login.XReportbutton.Enabled, login.LabelLogin.Text)

                Dim logs = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")
                If Directory.Exists(logs) Then Directory.Delete(logs, True)
                Dim seen = Function() login.LabelLogin.Text.Contains(xReportSeen) OrElse
                               (Directory.Exists(logs) AndAlso Directory.GetFiles(logs).Any(Function(f) File.ReadAllText(f).Contains(xReportSeen)))
                Assert.True(program.Run(AddressOf login.XReportbutton.PerformClick, seen, 30), login.LabelLogin.Text)

                program.Run(AddressOf login.ButtonCloseShift.PerformClick, Function() login.Enabled AndAlso login.ButtonOpenShift.Enabled, 60)
                Assert.False(login.ButtonCloseShift.Enabled, login.LabelLogin.Text)

                register.Dispose()
                stopped = True
                program.Run(AddressOf login.ButtonOpenShift.PerformClick, Function() login.Enabled AndAlso login.LabelLogin.Text <> "", 90)
                Assert.Equal("Növbə açıla bilmədi", login.LabelLogin.Text)
                Assert.False(login.ButtonCloseShift.Enabled)
            End Using
        Finally
            If Not stopped Then register.Dispose()
            WeldaRio.My.MySettings.Default(provider) = False
        End Try
    End Sub

    <Fact>
    Public Sub CashPos_PortNotANumber_LoginSaysSoAndStaysUsable()
        For Each setting In {"cashpos", "wizarpos", "datapay", "omnitech", "nba"}
            WeldaRio.My.MySettings.Default(setting) = (setting = "cashpos")
        Next
        Try
            PosProgram.SetRegister("67x3", "kassir", "5555", "")
            Using program As New PosProgram(JobsDatabase.Prepare())
                Dim login = program.LoginForm
                program.Run(Sub()
                                login.Guna2TextBox1.Text = "1234"
                                login.btnLoginPasswordEnter.PerformClick()
                            End Sub, Function() program.Said.Any(), 30)
                Assert.Contains("Kassaya giriş zamanı xəta baş verdi", program.Said.Single())
                Assert.True(program.Run(Sub()
                                        End Sub, Function() login.Enabled, 10))
            End Using
        Finally
            WeldaRio.My.MySettings.Default("cashpos") = False
        End Try
    End Sub
End Class
