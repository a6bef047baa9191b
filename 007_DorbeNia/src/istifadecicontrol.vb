Imports Foundation.Runtime

Public Class istifadecicontrol


    ''' <summary>
    ''' IsActive is called on every check, with the stored connection string handed over through a
    ''' lambda rather than read here first, so the answer follows the current connection settings.
    ''' </summary>
    Private Shared Function IsDemoModeActive() As Boolean
        Return DemoEnvironment.IsActive(Function() DbConnectionStore.ReadConnectionString(Nothing, False))
    End Function

    Private Shared Sub ShowDemoEditWarning()
        MessageBox.Show("Demo baza üzərində mövcud istifadəçinin şifrəsi və məlumatları dəyişdirilə bilməz.", "Demo baza", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Docks the control, adds the two extra buttons and fills the DBISTIFADECI table that the grid
    ''' shows through DBISTIFADECIBindingSource; any exception here is caught and shown in a message.
    ''' </summary>
    Private Sub istifadecicontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dock = DockStyle.Fill
            ' Runs before Fill, so the template and copy buttons exist even when the fill throws.
            EnsurePermissionTemplatesButton()

            Me.DBISTIFADECITableAdapter.Fill(Me.Setistifadeciler.DBISTIFADECI)


        Catch ex As Exception
            MessageBox.Show("İstifadəçiləri yükləmək mümkün olmadı: " & ex.Message, "İstifadəçilər", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub YeniİstifadəçiToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Shared edit path for the Düzəliş button and grid double-click: demo mode stops it with a
    ''' warning, an empty grid does nothing, otherwise the edit form is refilled, positioned on the
    ''' focused user's id and shown modally.
    ''' </summary>
    Public Sub deyisdir()
        Try
            If IsDemoModeActive() Then
                ShowDemoEditWarning()
                Exit Sub
            End If
            If GridView1.RowCount = 0 Then
            Else
                ' The id is read as a string and compared with 1 through VB conversion, so a row
                ' with id 1 takes the first branch and id 7 takes the second; the branches differ
                ' only in hiding AktivCheckEdit.
                Dim ra As String = GridView1.GetFocusedRow()("id")
                If ra = 1 Then
                    ' Refilling before Find lets the position lookup see the current rows,
                    ' including users saved since the last fill.
                    yeniistifadeci.IstifadecilerTableAdapter.Fill(yeniistifadeci.Setistifadeciler.istifadeciler)
                    yeniistifadeci.IstifadecilerBindingSource.Position = yeniistifadeci.IstifadecilerBindingSource.Find("id", ra)
                    yeniistifadeci.Button2.Enabled = True
                    yeniistifadeci.AktivCheckEdit.Hide()
                    yeniistifadeci.ShowDialog()
                    yeniistifadeci.Dispose()
                Else

                    yeniistifadeci.IstifadecilerTableAdapter.Fill(yeniistifadeci.Setistifadeciler.istifadeciler)
                    yeniistifadeci.IstifadecilerBindingSource.Position = yeniistifadeci.IstifadecilerBindingSource.Find("id", ra)
                    yeniistifadeci.Button2.Enabled = True
                    yeniistifadeci.ShowDialog()
                    yeniistifadeci.Dispose()
                End If

            End If
        Catch ex As Exception
            ' Edit failures are shown to the user, unlike the button handlers below, which swallow
            ' their exceptions.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SəlahiyətlərToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try


            deyisdir()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DəyişdirToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try


            ' The password dialog is modal and disposed as soon as it closes.
            silinmesifreler.ShowDialog()
            silinmesifreler.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Creates a new user on the edit form without a demo check.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Set immediately before AddNew, so the new row's qeydtarix becomes the moment Yeni
            ' was clicked, not an older value.
            yeniistifadeci.Setistifadeciler.istifadeciler.qeydtarixColumn.DefaultValue = Date.Now
            yeniistifadeci.IstifadecilerBindingSource.AddNew()
            yeniistifadeci.ShowDialog()
            yeniistifadeci.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try


            deyisdir()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes the focused row's id and user name to the permission form before it is shown;
    ''' Convert.ToInt32 throws on a non-numeric id, and that error reaches the message below.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            If GridView1.RowCount = 0 Then
            Else
                Dim userId As Integer = Convert.ToInt32(GridView1.GetFocusedRow()("id"))
                Dim userName As String = Convert.ToString(GridView1.GetFocusedRow()("istifadeci"))
                Using permissionForm As New selahiyetlerform()
                    permissionForm.LoadUserPermissions(userId, userName)
                    permissionForm.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            MessageBox.Show("Selahiyyetleri acmaq mumkun olmadi: " & ex.Message, "Selahiyyetler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the template and copy buttons in code as a second row on the top panel; the null
    ''' check makes repeated calls add nothing.
    ''' </summary>
    Private Sub EnsurePermissionTemplatesButton()
        If PermissionTemplatesButton IsNot Nothing Then
            Return
        End If

        ' The designer height is 52, but the new row sits at y 47 with height 23, ending at 70, so
        ' the panel grows to at least 84 to keep it visible.
        PanelControl1.Height = Math.Max(PanelControl1.Height, 84)

        PermissionTemplatesButton = New DevExpress.XtraEditors.SimpleButton()
        PermissionTemplatesButton.Location = New System.Drawing.Point(19, 47)
        PermissionTemplatesButton.Name = "PermissionTemplatesButton"
        PermissionTemplatesButton.Size = New System.Drawing.Size(125, 23)
        PermissionTemplatesButton.Text = "İcazə şablonları"
        PermissionTemplatesButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        AddHandler PermissionTemplatesButton.Click, AddressOf PermissionTemplatesButton_Click
        PanelControl1.Controls.Add(PermissionTemplatesButton)
        PermissionTemplatesButton.BringToFront()

        CopyPermissionsButton = New DevExpress.XtraEditors.SimpleButton()
        CopyPermissionsButton.Location = New System.Drawing.Point(150, 47)
        CopyPermissionsButton.Name = "CopyPermissionsButton"
        CopyPermissionsButton.Size = New System.Drawing.Size(125, 23)
        CopyPermissionsButton.Text = "Icazeni kopyala"
        CopyPermissionsButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        AddHandler CopyPermissionsButton.Click, AddressOf CopyPermissionsButton_Click
        PanelControl1.Controls.Add(CopyPermissionsButton)
        CopyPermissionsButton.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the template manager modally; Using disposes it when it closes.
    ''' </summary>
    Private Sub PermissionTemplatesButton_Click(sender As Object, e As EventArgs)
        Try
            Using templatesForm As New SelahiyetSablonlariForm()
                templatesForm.ShowDialog()
            End Using
        Catch ex As Exception
            MessageBox.Show("İcazə şablonlarını açmaq mümkün olmadı: " & ex.Message, "İcazə şablonları", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The focused user's id goes to the dialog, or 0 when the grid is empty or the id does not
    ''' parse as an integer.
    ''' </summary>
    Private Sub CopyPermissionsButton_Click(sender As Object, e As EventArgs)
        Try
            Dim selectedUserId As Integer = 0
            If GridView1.RowCount > 0 Then
                Integer.TryParse(Convert.ToString(GridView1.GetFocusedRow()("id")), selectedUserId)
            End If

            Using copyDialog As New PermissionCopyDialog(selectedUserId)
                If copyDialog.ShowDialog(Me) <> DialogResult.OK Then
                    Return
                End If
                ' Copying uses the source and target chosen in the dialog, not the grid row, and
                ' runs only after OK; Cancel returns with nothing changed.
                PermissionTemplateService.CopyUserPermissions(copyDialog.SourceUserId, copyDialog.TargetUserId)
                MessageBox.Show("Icazeler secilmis istifadeciye kopyalandi.", "Icazeni kopyala", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        Catch ex As Exception
            MessageBox.Show("Icazeleri kopyalamaq mumkun olmadi: " & ex.Message, "Icazeni kopyala", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
