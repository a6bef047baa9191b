Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' The program's own start: the splash reads the connection file, prepares the
''' database, then opens the login (giris) that lists the users; logging in opens the main form
''' with that user's permissions and, with no licence snapshot on this machine, locked.
''' </summary>
Public Class StartTests
    Implements IClassFixture(Of StartedProgram)

    Private ReadOnly program As StartedProgram

    Public Sub New(program As StartedProgram)
        Me.program = program
    End Sub

    <Fact>
    Public Sub Start_reaches_the_login_and_logging_in_opens_the_locked_main_form_with_the_users_permissions()
        Dim login = program.LoginForm
        Dim users = CType(login.Controls.Find("LookUpEdit1", True)(0), Object).Properties.DataSource
        Dim names = CType(users, Collections.IList).Cast(Of Data.DataRowView)().Select(Function(r) CStr(r("istifadeci"))).ToList()
        Assert.Contains("Admin", names)
        Assert.Contains(StartDatabase.CashierName, names)

        Dim main = program.LogIn(StartDatabase.CashierName, StartDatabase.CashierPassword)

        Assert.NotNull(main)
        Assert.Equal(StartDatabase.CashierName, CStr(CObj(StartedProgram.Member(main, "BarStaticItem3")).Caption))
        Assert.False(TabVisible(main, "SuperTabItem3"))   ' Carilər: cariler = 0
        Assert.False(TabVisible(main, "SuperTabItem6"))   ' Kassa: depokassagorme = 0
        Assert.True(TabVisible(main, "SuperTabItem2"))    ' Məhsullar: mehsulgorme = 1
        Assert.False(main.kecerli)                        ' no licence snapshot: locked
        ' The connection file is found at each step (splash, the main form's backup check); the
        ' status bar names its catalog.
        Assert.DoesNotContain(program.ClosedDialogs, Function(s) s.Contains("Bağlantı stringini oxuyarkən xəta"))
        Assert.Equal("Şöbə : " & StartDatabase.Name, CStr(CObj(StartedProgram.Member(main, "BarStaticItem2")).Caption))
    End Sub

    <Fact>
    Public Sub A_wrong_password_is_refused()
        Dim before = Application.OpenForms.OfType(Of Esasform)().Select(Function(f) f.idselahiyet).FirstOrDefault()

        Dim main = program.LogIn("Admin", "yanlış")

        Assert.Null(main)
        Assert.True(program.LoginForm.Visible)
        Assert.Equal(before, Application.OpenForms.OfType(Of Esasform)().Select(Function(f) f.idselahiyet).FirstOrDefault())
    End Sub

    Private Shared Function TabVisible(main As Esasform, name As String) As Boolean
        Return CBool(CObj(StartedProgram.Member(main, name)).Visible)
    End Function
End Class
