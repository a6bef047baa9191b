''' <summary>
''' Loads the Ayar and sirket tables of the Setayar dataset through their table adapters, lets the
''' bound editors change them, and writes both back when Button1 is clicked. A product change
''' history check box is built in code on the first tab and saved through
''' MehsulAuditLogSettingsService, apart from the dataset. After a save, the main form's caption and
''' the Ayar table held by Stoklarcontrol1 are refreshed to show the new values.
''' </summary>
Public Class ayarlar
    Private ReadOnly _mehsulAuditLogCheckEdit As New DevExpress.XtraEditors.CheckEdit()
    Private ReadOnly _mehsulAuditLogStatusLabel As New Label()
    ''' <summary>
    ''' Set only by LoadMehsulAuditLogSetting; when False the check box is disabled and
    ''' SaveMehsulAuditLogSetting writes nothing.
    ''' </summary>
    Private _mehsulAuditLogSettingAvailable As Boolean
    ''' <summary>
    ''' TableAdapterManager has no sirket adapter assigned, so this path writes only Ayar rows.
    ''' </summary>
    Private Sub AyarBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.AyarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setayar)

    End Sub
    Private Sub ayarlar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filled outside the Try, so a failure here is not caught by the message box below.
        Me.SirketTableAdapter.Fill(Me.Setayar.sirket)
        Try
            Me.AyarTableAdapter.Fill(Me.Setayar.Ayar)
            ' If the Ayar fill throws, neither the check box nor its setting is set up.
            EnsureMehsulAuditLogControls()
            LoadMehsulAuditLogSetting()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Commits pending editor values to the dataset rows, so the last typed value reaches
            ' Update.
            Me.AyarBindingSource.EndEdit()
            Me.SirketBindingSource.EndEdit()
            Me.AyarTableAdapter.Update(Me.Setayar.Ayar)
            Me.SirketTableAdapter.Update(Me.Setayar.sirket)
            ' Runs only after both table updates succeed; a failure in either skips this and the
            ' caption refresh.
            SaveMehsulAuditLogSetting()
            My.Forms.Esasform.Text = SirketadTextEdit.Text
            ' Refills the main form's own copy of Ayar so stock screens use the saved defaults.
            My.Forms.Esasform.Stoklarcontrol1.AyarTableAdapter.Fill(My.Forms.Esasform.Stoklarcontrol1.Setayar.Ayar)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub ayarlar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try

        Catch ex As Exception
        End Try
    End Sub

    Private Sub EnsureMehsulAuditLogControls()
        ' Parent is set once the controls are added, so a second load does not add them twice.
        If _mehsulAuditLogCheckEdit.Parent IsNot Nothing Then
            Return
        End If

        _mehsulAuditLogCheckEdit.Location = New Point(136, 268)
        _mehsulAuditLogCheckEdit.Name = "MehsulAuditLogCheckEdit"
        _mehsulAuditLogCheckEdit.Properties.Caption = "Məhsul dəyişiklik tarixçəsini saxla"
        _mehsulAuditLogCheckEdit.Size = New Size(300, 19)
        _mehsulAuditLogCheckEdit.TabIndex = 24

        _mehsulAuditLogStatusLabel.AutoSize = True
        _mehsulAuditLogStatusLabel.Location = New Point(136, 292)
        _mehsulAuditLogStatusLabel.Name = "MehsulAuditLogStatusLabel"
        _mehsulAuditLogStatusLabel.Size = New Size(0, 13)
        _mehsulAuditLogStatusLabel.TabIndex = 25
        _mehsulAuditLogStatusLabel.ForeColor = Color.FromArgb(96, 96, 96)

        TabPage1.Controls.Add(_mehsulAuditLogCheckEdit)
        TabPage1.Controls.Add(_mehsulAuditLogStatusLabel)
    End Sub

    Private Sub LoadMehsulAuditLogSetting()
        Dim enabled As Boolean = True
        Dim errorMessage As String = ""
        ' The Boolean result says whether the setting could be read; on failure the box is
        ' disabled and errorMessage is shown under it.
        _mehsulAuditLogSettingAvailable = MehsulAuditLogSettingsService.TryLoadEnabled(enabled, errorMessage)
        _mehsulAuditLogCheckEdit.Checked = enabled
        _mehsulAuditLogCheckEdit.Enabled = _mehsulAuditLogSettingAvailable
        _mehsulAuditLogStatusLabel.Text = If(_mehsulAuditLogSettingAvailable, "", errorMessage)
    End Sub

    Private Sub SaveMehsulAuditLogSetting()
        If Not _mehsulAuditLogSettingAvailable Then
            Return
        End If

        MehsulAuditLogSettingsService.SaveEnabled(_mehsulAuditLogCheckEdit.Checked)
    End Sub
End Class
