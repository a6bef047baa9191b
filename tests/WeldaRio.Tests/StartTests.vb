Imports System.Data.SqlClient
Imports WeldaRio

' The tests share one X display, the stand-in, the program's forms and the processes they start: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own start: the splash opens the login, which migrates the
''' database (001's runner, 0 -> 194) and reads terminal.mdb; a wrong PIN is refused and the seed
''' user's PIN logs in to the main page (no fiscal register chosen), whose licence check finds no
''' licence on this machine.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_MigratesAtLogin_SeedPinLogsIn_WrongPinRefused()
        For Each provider In {"cashpos", "wizarpos", "datapay", "omnitech", "nba"}
            WeldaRio.My.MySettings.Default(provider) = False
        Next
        Dim connection = PosProgram.NewDatabase("weldario_start")
        Using program As New PosProgram(connection)
            Dim login = program.LoginForm
            Using con As New SqlConnection(connection)
                con.Open()
                Assert.Equal(194L, CLng(New SqlCommand("SELECT MAX(Version) FROM dbo.VersionInfo", con).ExecuteScalar()))
            End Using
            Assert.Equal("Kassa 1", login.TerminalDataSet.terminalayar(0).kassaad)

            Assert.False(program.LogIn("0000", 3))
            Assert.False(program.LogIn("7515" & Date.Now.ToString("HHmm"), 3)) ' 7515 and the hour and minute: in no user's row, so refused
            Assert.Same(login.XtraTabPage1, login.XtraTabControl1.SelectedTabPage)
            Assert.Equal("", login.Guna2TextBox1.Text)

            Assert.True(program.LogIn("1234"))
            Assert.Same(login.XtraTabPage2, login.XtraTabControl1.SelectedTabPage)
            Assert.Equal("Admin", login.BarStaticItem2.Caption)
            Assert.True(login.btnparametr.Enabled)            ' selahiyetler read: user 1 may change the settings
            Assert.Empty(program.Said)
            Assert.False(login.kecerli)                        ' no licence snapshot: locked
            Assert.Equal("Lisenziya Məlumatları Tapılmadı", login.lisencelabel.Text)
        End Using
    End Sub
End Class
