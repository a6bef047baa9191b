Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Mobile hosting from the program's menu: Kömək → Mobil tətbiq opens the hosting panel for the admin
''' the login signed in. The build lays HostedApi (006) beside the program and the host's .NET 8
''' ASP.NET Core runtime in dotnet/ of the working folder (Program Files under Mono); the Windows
''' service manager has no service installed (stubs/ServiceProcess) and the hosting service
''' GalteLin.Service.exe is not there, so the wizard's install step ends at the missing service.
''' </summary>
Public Class MobileHostingTests
    Implements IClassFixture(Of JobsDatabase), IDisposable

    Public Sub New(db As JobsDatabase)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The login this class showed goes too: a later start (StartTests' splash) shows a new one that lists the users then.
        FormDriver.Answering(Sub()
                                 DorbeNia.My.MyProject.Forms.Esasform = Nothing
                                 DorbeNia.My.MyProject.Forms.giris = Nothing
                             End Sub, DialogResult.OK)
    End Sub

    ''' <summary>The wizard's checks pass (database on the stand-in, runtime, HostedApi), the tunnel mode and its settings are taken with no tunnel service listed, install ends at the missing hosting service; diagnostics show the service not installed, the print agent's link finds no browser.</summary>
    <Fact>
    Public Sub Mobile_panel_wizard_runs_to_the_install_which_reports_the_missing_service()
        Dim main = LogIn("Admin", "1234")
        FormDriver.Said.Clear()
        Dim free As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0) ' the port the user types: one free here
        free.Start()
        Dim port = CType(free.LocalEndpoint, System.Net.IPEndPoint).Port
        free.Stop()
        WhileShown(Of HostingManagementForm)(
            Sub() main.BarSubItem4.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().First(Function(l) l.Item.Name = "HostingMenuItem").PerformClick(),
            Sub(f)
                Dim wizard = CType(Field(f, "_wizard"), DevExpress.XtraWizard.WizardControl)
                Dim nextButton = Descendants(wizard).OfType(Of Button)().First(Function(b) b.Text.StartsWith("Davam et"))
                Dim page = Function() wizard.SelectedPage.Text
                Assert.Equal("✓ UYĞUNDUR  ·  " & StartDatabase.Name, CType(Field(f, "_databaseStatusLabel"), Label).Text)
                Press(nextButton)
                Assert.StartsWith("2/5", page())
                Assert.StartsWith("Hazır  ·  8.0.", CType(Field(f, "_dotNetStatusLabel"), Label).Text)
                Assert.Equal("Hazır", CType(Field(f, "_apiPackageStatusLabel"), Label).Text)
                Press(nextButton)
                Assert.StartsWith("3/5", page())
                Assert.False(nextButton.Enabled)
                Press(CType(Field(f, "_tokenModeRadio"), RadioButton))
                Press(nextButton)
                Press(CType(Field(f, "_tokenReadyYesRadio"), RadioButton))
                Press(nextButton)
                Assert.Equal("4/5 · Tunel ayarları", page())

                WhileShown(Of HostingTokenServicesForm)(
                    Sub() Press(Descendants(f).OfType(Of Button)().First(Function(b) b.Text = "Mövcud tunel servisləri")),
                    Sub(d) Assert.Equal(0, CType(Field(d, "_list"), ListView).Items.Count), DialogResult.OK)
                CType(Field(f, "_portTextBox"), TextBox).Text = port.ToString()
                CType(Field(f, "_hostnameTextBox"), TextBox).Text = "magaza.example"
                CType(Field(f, "_tokenTextBox"), TextBox).Text = "eyJhIjoiMSIsInQiOiIyIiwicyI6IjMifQ=="
                Press(nextButton)
                Assert.StartsWith("5/5", page())
                Assert.Contains("Bağlantı: https://magaza.example", CType(Field(f, "_installSummaryLabel"), Label).Text)
                Press(Descendants(f).OfType(Of Button)().First(Function(b) b.Text = "Quraşdır və başlat"))
                MainMenuData.Until(Function() Not CBool(Field(f, "_isBusy")))
                Application.DoEvents() ' what the install reported meanwhile has arrived
                Assert.Equal("Hosting service executable was not found.", CType(Field(f, "_installProgressLabel"), Label).Text)

                WhileShown(Of HostingDiagnosticsForm)(
                    Sub() Press(Descendants(f).OfType(Of Button)().First(Function(b) b.Text = "Diaqnostika")),
                    Sub(d)
                        Dim grid = CType(Field(d, "_grid"), DataGridView)
                        MainMenuData.Until(Function() grid.Rows.Count > 0 AndAlso Not CBool(Field(d, "_isBusy")))
                        Dim summary = Function(component As String) CStr(grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Component").Value) = component).Cells("Summary").Value)
                        Assert.Equal("Hosting servisi quraşdırılmayıb.", summary("Hosting Windows servisi"))
                        Assert.Equal("SQL server və baza cavab verir.", summary("Verilənlər bazası"))
                    End Sub, DialogResult.OK)

                Press(Descendants(f).OfType(Of Button)().First(Function(b) b.Text = "Print Agent yüklə"))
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
                                 ' The main form's Shown goes on after a delay with the licence check: it ends here, in this
                                 ' class, and not during the next class's test.
                                 MainMenuData.Until(Function() DorbeNia.My.MyProject.Forms.Esasform.lisencelabel.Text <> "Lisenziya")
                             End Sub, DialogResult.OK)
        Return DorbeNia.My.MyProject.Forms.Esasform
    End Function

    ''' <summary>The user's click, once the button can be clicked (a box of the main form's start may cover the panel meanwhile).</summary>
    Private Shared Sub Press(button As ButtonBase)
        MainMenuData.Until(Function() button.CanSelect)
        Assert.True(button.CanSelect, button.Text & " can't be clicked")
        CObj(button).PerformClick()
    End Sub

End Class
