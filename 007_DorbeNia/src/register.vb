Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Foundation.Runtime
Imports System.Net
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Security.AccessControl
Imports System.Windows.Forms

Public Class register
    ''' <summary>
    ''' The designer controls must exist before ConfigureRegisterVisuals restyles them.
    ''' RemoteChannel is initialised here with the node key, so RemoteChannel.Current is ready when
    ''' the register button awaits Register.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ConfigureRegisterVisuals()
        RemoteChannel.Initialize(NodeVault.GetNodeKey())
    End Sub
    ''' <summary>
    ''' Replaces the designer layout at runtime. It resizes the form to 620x430, recolours the
    ''' header and places the controls over a white card panel. The Finally block always resumes
    ''' layout, so the form is never left with layout suspended even if a step throws part way
    ''' through.
    ''' </summary>
    Private Sub ConfigureRegisterVisuals()
        Try
            SuspendLayout()
            ClientSize = New Size(620, 430)
            BackColor = Color.FromArgb(241, 245, 249)
            Padding = New Padding(0)

            Guna2Elipse1.BorderRadius = 18
            Guna2GradientPanel1.Height = 62
            Guna2GradientPanel1.BorderRadius = 0
            Guna2GradientPanel1.FillColor = Color.FromArgb(15, 76, 129)
            Guna2GradientPanel1.FillColor2 = Color.FromArgb(30, 136, 229)
            Label1.Text = "Lisenziya qeydiyyatı"
            Label1.Font = New Font("Segoe UI", 12.5F, FontStyle.Bold)
            Label1.ForeColor = Color.White
            Label1.Location = New Point(24, 19)
            Guna2ControlBox1.IconColor = Color.White
            Guna2ControlBox1.FillColor = Color.Transparent
            Guna2ControlBox1.HoverState.FillColor = Color.FromArgb(220, 53, 69)
            ' The control box is placed from the new width: 620 - 48 = 572, which leaves 14 px to
            ' the right of its 34 px width.
            Guna2ControlBox1.Location = New Point(ClientSize.Width - 48, 13)
            Guna2ControlBox1.Size = New Size(34, 32)

            Dim contentCard = GetOrCreateContentCard()
            ' The card spans 28 to 592 across the 620 px width, a 28 px margin on each side, and
            ' starts 20 px below the 62 px header.
            contentCard.Location = New Point(28, 82)
            contentCard.Size = New Size(564, 294)
            contentCard.BackColor = Color.White
            ' The card is a sibling on the form, not a parent of the fields. SendToBack puts it
            ' behind everything, and the BringToFront calls below keep the labels, editors and
            ' buttons drawn above it.
            contentCard.SendToBack()

            ConfigureInfoText()
            ConfigureFieldLabel(LabelControl1, "İstifadəçi adı", New Point(76, 156))
            ConfigureFieldLabel(LabelControl2, "Şifrə", New Point(76, 224))
            ConfigureTextEdit(txtlogin, New Point(220, 146), New Size(322, 38))
            ConfigureTextEdit(txtpass, New Point(220, 214), New Size(322, 38))
            ' Masks the password field. ConfigureTextEdit does not set this itself.
            txtpass.Properties.UseSystemPasswordChar = True
            ConfigureButton(SimpleButton1, New Point(220, 286), New Size(154, 46), Color.FromArgb(16, 185, 129), Color.White)
            ConfigureButton(SimpleButton2, New Point(388, 286), New Size(154, 46), Color.FromArgb(71, 85, 105), Color.White)
            ConfigureStatusLabel(msglabel, New Point(48, 386))
            ConfigureStatusLabel(msglabel2, New Point(48, 408))

            ' Each BringToFront places that control above those handled before it. All of them end
            ' up above the card that was sent to the back.
            Guna2GradientPanel1.BringToFront()
            LabelControl3.BringToFront()
            LabelControl1.BringToFront()
            LabelControl2.BringToFront()
            txtlogin.BringToFront()
            txtpass.BringToFront()
            SimpleButton1.BringToFront()
            SimpleButton2.BringToFront()
            msglabel.BringToFront()
            msglabel2.BringToFront()
        Catch
        Finally
            ResumeLayout(False)
            PerformLayout()
        End Try
    End Sub
    ''' <summary>
    ''' Looks for the card by Name among the form's direct controls and adds one only if none
    ''' exists, so a repeated styling pass reuses the same panel instead of stacking duplicates.
    ''' DirectCast throws if a control that is not a Panel carries that name.
    ''' </summary>
    Private Function GetOrCreateContentCard() As Panel
        For Each ctrl As Control In Controls
            If ctrl.Name = "registerContentCard" Then Return DirectCast(ctrl, Panel)
        Next

        Dim contentCard As New Panel() With {.Name = "registerContentCard"}
        Controls.Add(contentCard)
        Return contentCard
    End Function
    Private Sub ConfigureInfoText()
        ' With AutoSizeMode None the label keeps the fixed 524x30 size it is given, which gives
        ' the centred alignment room to act.
        LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl3.Location = New Point(48, 104)
        LabelControl3.Size = New Size(524, 30)
        LabelControl3.Appearance.Font = New Font("Segoe UI", 10.5F, FontStyle.Regular)
        LabelControl3.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        LabelControl3.Appearance.Options.UseFont = True
        LabelControl3.Appearance.Options.UseForeColor = True
        LabelControl3.Appearance.Options.UseTextOptions = True
        LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
    ''' <summary>
    ''' Shared styling for the two caption labels. It also replaces the caption text set by the
    ''' designer.
    ''' </summary>
    Private Sub ConfigureFieldLabel(label As DevExpress.XtraEditors.LabelControl, caption As String, location As Point)
        label.Text = caption
        label.Location = location
        label.Appearance.Font = New Font("Segoe UI", 10.75F, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(30, 41, 59)
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
    End Sub
    ''' <summary>
    ''' Each DevExpress Appearance value applies only when its matching Options.Use flag is set,
    ''' which is why every font and colour is paired with a flag. AppearanceFocused tints the
    ''' background of whichever field has focus.
    ''' </summary>
    Private Sub ConfigureTextEdit(editor As DevExpress.XtraEditors.TextEdit, location As Point, size As Size)
        editor.Location = location
        editor.Size = size
        editor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        editor.Properties.Appearance.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        editor.Properties.Appearance.BackColor = Color.White
        editor.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseBackColor = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.AppearanceFocused.BackColor = Color.FromArgb(240, 249, 255)
        editor.Properties.AppearanceFocused.Options.UseBackColor = True
    End Sub
    ''' <summary>
    ''' Turning off UseDefaultLookAndFeel and using the Flat style lets the given BackColor show
    ''' instead of the skin colours.
    ''' </summary>
    Private Sub ConfigureButton(button As DevExpress.XtraEditors.SimpleButton, location As Point, size As Size, backColor As Color, foreColor As Color)
        button.Location = location
        button.Size = size
        button.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        button.LookAndFeel.UseDefaultLookAndFeel = False
        button.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        button.Appearance.BackColor = backColor
        button.Appearance.ForeColor = foreColor
        button.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseFont = True
    End Sub
    ''' <summary>
    ''' Both status lines get a fixed width of 524 with centred text, so messages of any length stay
    ''' centred. They sit 22 px apart, at 386 and 408.
    ''' </summary>
    Private Sub ConfigureStatusLabel(label As DevExpress.XtraEditors.LabelControl, location As Point)
        label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        label.Location = location
        label.Size = New Size(524, 18)
        label.Appearance.Font = New Font("Segoe UI", 9.25F, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(220, 38, 38)
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
        label.Appearance.Options.UseTextOptions = True
        label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub
    ''' <summary>
    ''' Called only after the service accepts a registration. Any failure while storing is ignored,
    ''' so the success message still appears even if the credentials were not written.
    ''' </summary>
    Sub saveloginpass()
        Try
            ConfigHelper.SaveCredentials(txtlogin.Text, txtpass.Text)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Prefills both fields from saved credentials, so re-registering needs only a button press.
    ''' When TryGetCredentials returns False the fields keep their current text. Exceptions are
    ''' shown in a message box and the form stays open.
    ''' </summary>
    Private Sub FrmRegisters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim lgn As String = Nothing
            Dim pass As String = Nothing
            If ConfigHelper.TryGetCredentials(lgn, pass) Then
                txtlogin.Text = lgn
                txtpass.Text = pass
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try



    End Sub
    ''' <summary>
    ''' Makes one synchronous request to a public site, and any exception yields False. GetResponse
    ''' also throws on error HTTP statuses, so those count as offline too. The call runs on the UI
    ''' thread and blocks it until a response arrives or the request times out.
    ''' </summary>
    Public Function CheckInternetConnection() As Boolean
        Dim url As New System.Uri("https://www.google.com")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(url)
        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse()
            ' Closing the response releases its connection.
            objResp.Close()
            objResp = Nothing
            Return True
        Catch
            objResp = Nothing
            objWebReq = Nothing
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds a warning that names the app's subfolder under the common application data folder. It
    ''' tells the user to grant Users the Modify right with inheritance. Errors while showing it are
    ''' ignored.
    ''' </summary>
    Private Sub ShowPermError()
        Try
            Dim dataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "Mitero")
            Dim message As String = """" & dataDir & """ qovluğuna yazmaq mümkün olmadı." & vbCrLf & "Lütfən proqramı Administrator səlahiyyətləri ilə başladın və ya bu qovluğa icazələr təyin edin:" & vbCrLf & " • İstifadəçilər (Users) → Modify (Dəyişiklik) icazəsi" & vbCrLf & " • Varislik: qovluq və daxilindəki fayllar"
            MessageBox.Show(message, "İcazə tələb olunur", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch
        End Try
    End Sub

    Private Sub Register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Closes only this window and saves nothing.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' RuntimeAccessPanel first decides from the password text whether a local licence operation
    ''' was requested. Completed or Cancelled clear the password and stop there, with no network
    ''' call. Otherwise the internet check gates everything, then an empty login and then an empty
    ''' password are rejected in that order, showing one message at a time.
    ''' </summary>
    Private Async Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Select Case RuntimeAccessPanel.ShowIfRequested(Me, txtpass.Text)
                Case RuntimeAccessResult.Completed
                    txtpass.Text = ""
                    msglabel.Text = "Lokal lisenziya əməliyyatı tamamlandı"
                Case RuntimeAccessResult.Cancelled
                    txtpass.Text = ""
                    msglabel.Text = "Lokal lisenziya əməliyyatı ləğv edildi"
                Case Else
                    If CheckInternetConnection() Then
                        If txtlogin.Text = "" Then
                            msglabel.Text = "Lütfən İstifadəçi Adınızı Qeyd edin"
                        ElseIf txtpass.Text = "" Then
                            msglabel.Text = "Lütfən Şifrənizi  Qeyd edin"
                        Else
                            ' This text is set before the Await, so it stays visible while
                            ' Register is in flight. The Async handler keeps the window responsive
                            ' meanwhile.
                            msglabel.Text = "Məlumatlar Yoxlanılır Lütfən Gözlüyün....."

                            Dim request As New ConnectRequest()
                            Dim currentSnapshot As RuntimePacket = NodeVault.LoadSnapshot()
                            request.UserName = txtlogin.Text
                            request.Password = txtpass.Text
                            request.ComputerName = Environment.MachineName
                            request.IpAdress = NodeVault.GetLocalIPAddress()

                            ' In a WinForms event handler the Await resumes on the UI thread, so
                            ' the label updates that follow are made on the thread that owns the
                            ' controls.
                            Dim registerResult As TransportResult = Await RemoteChannel.Current.Register(request)
                            ' On success the response is persisted first and the credentials
                            ' second, so only a login the service accepted is stored. On failure
                            ' the stored licence state is kept, the service's message is shown and
                            ' the second status line is cleared.
                            If registerResult.Status Then
                                NodeVault.SaveFromResponse(registerResult)
                                saveloginpass()
                                Dim refreshedSnapshot As RuntimePacket = NodeVault.LoadSnapshot()
                                msglabel.Text = "Məlumatlar Yeniləndi"
                            Else
                                NodeVault.KeepCurrentState()
                                msglabel.Text = registerResult.Message
                                msglabel2.Text = ""
                            End If

                        End If

                        ' Runs after every online attempt, including when a field was empty, so
                        ' the main form re-evaluates its licence from whatever is now stored. It
                        ' is skipped when there is no internet and on the local path.
                        Esasform.lisenziyakontrolayliq(False)
                    Else
                        msglabel.Text = "Məlumatları Yoxlamaq Üçün İnternete Qoşulu Olmalısınız"
                    End If
            End Select
        Catch ex As Exception
            ' Any exception ends here, including one from Register or from the main form refresh.
            ' The generic message overwrites whatever status was showing.
            msglabel.Text = "Məlumatları Yoxlamaq Mümkün Olmadı"
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same registration as the button but without any UI. It sets ComputerName and
    ''' IpAdress on the given model, awaits Register, then saves the response or keeps the current
    ''' state. Credentials are not stored, and the returned Task completes normally even when
    ''' registration fails.
    ''' </summary>
    Public Async Function yoxlasave(model As ConnectRequest) As Task
        Try
            Dim currentSnapshot As RuntimePacket = NodeVault.LoadSnapshot()
            model.ComputerName = Environment.MachineName
            model.IpAdress = NodeVault.GetLocalIPAddress()
            Dim result As TransportResult = Await RemoteChannel.Current.Register(model)
            If result.Status Then
                NodeVault.SaveFromResponse(result)
            Else
                NodeVault.KeepCurrentState()
            End If
        Catch ex As Exception
        End Try

    End Function

End Class
