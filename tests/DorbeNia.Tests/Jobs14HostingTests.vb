Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Job 007-14 from the program's menu: Kömək → Mobil tətbiq opens the hosting panel for the admin
''' the login signed in. On this machine the Windows service manager has no service installed
''' (stubs/ServiceProcess), and there is no .NET 8 runtime and no HostedApi package beside the
''' program, so the wizard ends at its second step; the panel's own buttons say what is missing.
''' </summary>
Public Class Jobs14HostingTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FormDriver.Answering(Sub() DorbeNia.My.MyProject.Forms.Esasform = Nothing, DialogResult.OK)
    End Sub

    ''' <summary>007-14: the database check passes on the stand-in, the packages step stops the wizard, diagnostics show the hosting service as not installed, the print agent's link finds no browser.</summary>
    <Fact>
    Public Sub Mobile_panel_checks_the_database_stops_at_the_missing_packages_and_reports_the_missing_service()
        Dim main = LogIn("Admin", "1234")
        FormDriver.Said.Clear()
        FormDriver.WhileShown(Of HostingManagementForm)(
            Sub() main.BarSubItem4.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().First(Function(l) l.Item.Name = "HostingMenuItem").PerformClick(),
            Sub(f)
                Dim wizard = CType(Field(f, "_wizard"), DevExpress.XtraWizard.WizardControl)
                Assert.Equal("✓ UYĞUNDUR  ·  " & StartDatabase.Name, CType(Field(f, "_databaseStatusLabel"), Label).Text)
                Dim nextButton = Buttons(wizard).First(Function(b) b.Text.StartsWith("Davam et"))
                nextButton.PerformClick()
                Jobs0914Data.Until(Function() wizard.SelectedPage.Text.StartsWith("2/5"))
                Assert.StartsWith("2/5", wizard.SelectedPage.Text)
                Assert.Equal("Quraşdırılmayıb", CType(Field(f, "_dotNetStatusLabel"), Label).Text)
                Assert.Equal("Paket tapılmadı", CType(Field(f, "_apiPackageStatusLabel"), Label).Text)
                Assert.False(nextButton.Enabled)

                FormDriver.WhileShown(Of HostingDiagnosticsForm)(
                    Sub() Buttons(f).First(Function(b) b.Text = "Diaqnostika").PerformClick(),
                    Sub(d)
                        Dim grid = CType(Field(d, "_grid"), DataGridView)
                        Jobs0914Data.Until(Function() grid.Rows.Count > 0 AndAlso Not CBool(Field(d, "_isBusy")))
                        Dim summary = Function(component As String) CStr(grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Component").Value) = component).Cells("Summary").Value)
                        Assert.Equal("Hosting servisi quraşdırılmayıb.", summary("Hosting Windows servisi"))
                        Assert.Equal("SQL server və baza cavab verir.", summary("Verilənlər bazası"))
                    End Sub, DialogResult.OK)

                Buttons(f).First(Function(b) b.Text = "Print Agent yüklə").PerformClick()
            End Sub, DialogResult.OK)
        Assert.Contains(FormDriver.Said, Function(s) s.Contains("Print Agent yükləmə linki brauzerdə açıla bilmədi"))
    End Sub

    ''' <summary>The login (giris) as the user signs in: the user, the password, "Daxil ol"; the main form it opens.</summary>
    Private Shared Function LogIn(user As String, password As String) As Esasform
        Dim form = DorbeNia.My.MyProject.Forms.giris
        FormDriver.Answering(Sub()
                                 form.Show()
                                 form.LookUpEdit1.EditValue = CInt(JobsDatabase.Scalar("SELECT id FROM istifadeciler WHERE istifadeci = @p0", user))
                                 form.TextEdit1.Text = password
                                 form.SimpleButton1.PerformClick()
                             End Sub, DialogResult.OK)
        Return DorbeNia.My.MyProject.Forms.Esasform
    End Function

    Private Shared Function Buttons(owner As Control) As IEnumerable(Of Button)
        Return owner.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is Button, {DirectCast(c, Button)}, {}).Concat(Buttons(c)))
    End Function
End Class
