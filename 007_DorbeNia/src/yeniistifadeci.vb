''' <summary>
''' Edits one user record bound through IstifadecilerBindingSource, together with the kassalar and
''' ambarlar lookup data loaded with the form. Save (Button1) validates and normalizes the name and
''' PIN, writes them into the current row and updates the istifadeciler table. It then refills the
''' user list on istifadeciforum's control and selects the saved id there. In demo mode, users that
''' are already saved cannot be changed. The email field is shown only for the record with id 1, and
''' Button2 opens the permission dialog for the current user once a save has succeeded.
''' </summary>
Public Class yeniistifadeci
    ''' <summary>
    ''' The connection string is passed as a callback, so it is read only when
    ''' DemoEnvironment.IsActive invokes it.
    ''' </summary>
    Private Shared Function IsDemoModeActive() As Boolean
        Return Foundation.Runtime.DemoEnvironment.IsActive(Function()
                                                               Return DbConnectionStore.ReadConnectionString(Nothing, False)
                                                           End Function)
    End Function

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' This must follow InitializeComponent, because the dataset and the adapter it configures
        ' are created there.
        ConfigurePermissionData()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub IstifadecilerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits the focused editor's value and EndEdit pushes pending edits into the
        ' row, so UpdateAll writes current values.
        Me.Validate()
        Me.IstifadecilerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Setistifadeciler)

    End Sub

    Private Sub yeniistifadeci_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failed fill only reports a message. The form stays open, and email visibility is still
        ' updated below.
        Try


            Me.KassalarTableAdapter.Fill(Me.Setkassa.kassalar)
            Me.AmbarlarTableAdapter.Fill(Me.Setambar.ambarlar)


        Catch ex As Exception
            MessageBox.Show("Kassa və ambar məlumatları yüklənmədi." & Environment.NewLine & ex.Message,
                            "Yükləmə xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        UpdateEmailVisibility()
    End Sub

    Private Sub IstifadecilerBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles IstifadecilerBindingSource.PositionChanged
        UpdateEmailVisibility()
    End Sub

    Private Sub UpdateEmailVisibility()
        Dim shouldShow As Boolean = False
        ' A missing current row or a DBNull id hides the email. For example, id 1 shows it and id
        ' 2 hides it.
        If IstifadecilerBindingSource.Current IsNot Nothing AndAlso Not IsDBNull(IstifadecilerBindingSource.Current("id")) Then
            Dim currentId As Integer = Convert.ToInt32(IstifadecilerBindingSource.Current("id"))
            shouldShow = (currentId = 1)
        End If

        emailtxt.Visible = shouldShow
        ' The search is recursive through child containers, only the first match is toggled, and a
        ' missing label is ignored.
        Dim labels = Me.Controls.Find("aalabel", True)
        If labels.Length > 0 Then labels(0).Visible = shouldShow
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Validate()

            Dim currentRow = TryCast(IstifadecilerBindingSource.Current, DataRowView)
            If currentRow Is Nothing Then
                MessageBox.Show("Yadda saxlanılacaq istifadəçi məlumatı tapılmadı.",
                                "İstifadəçi", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim currentUserId = GetPersistedUserId(currentRow)
            ' Only persisted users are blocked, so new users can still be created in demo mode.
            If currentUserId.HasValue AndAlso IsDemoModeActive() Then
                MessageBox.Show("Demo baza üzərində mövcud istifadəçinin şifrəsi və məlumatları dəyişdirilə bilməz.",
                                "Demo baza", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Invalid input throws UserIdentityValidationException, which is handled by the first
            ' Catch.
            Dim normalizedIdentity = UserIdentityValidator.ValidateForSave(IstifadeciTextEdit.Text, TextEdit1.Text, currentUserId)
            ApplyNormalizedIdentity(currentRow, normalizedIdentity)

            ' Endedit and update
            Me.IstifadecilerBindingSource.EndEdit()
            Me.IstifadecilerTableAdapter.Update(Me.Setistifadeciler.istifadeciler)
            ' The id is read after the update and is used to select the same user after the other
            ' form's list is refilled.
            Dim u As String = Convert.ToString(IstifadecilerBindingSource.Current("id"))
            istifadeciforum.Istifadecicontrol1.DBISTIFADECITableAdapter.Fill(istifadeciforum.Istifadecicontrol1.Setistifadeciler.DBISTIFADECI)
            istifadeciforum.Istifadecicontrol1.DBISTIFADECIBindingSource.Position = istifadeciforum.Istifadecicontrol1.DBISTIFADECIBindingSource.Find("id", u)
            ' Permissions become reachable only after a successful save.
            Button2.Enabled = True
            Return

        Catch validationException As UserIdentityValidationException
            ShowIdentityValidationError(validationException)
        Catch exception As Exception
            ' Database errors that the validator can map are shown like input errors, and all
            ' others fall through to the generic message.
            Dim translatedException = UserIdentityValidator.TryTranslateDatabaseException(exception)
            If translatedException IsNot Nothing Then
                ShowIdentityValidationError(translatedException)
                Return
            End If

            MessageBox.Show("İstifadəçi məlumatları yadda saxlanılmadı." & Environment.NewLine & exception.Message,
                            "Yadda saxlama xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a value only for a saved row with a positive id. For example, id 5 in an Unchanged
    ''' row gives 5, while id 5 in an Added row or id -1 gives Nothing.
    ''' </summary>
    Private Shared Function GetPersistedUserId(row As DataRowView) As Integer?
        If row.Row.IsNull("id") Then
            Return Nothing
        End If

        Dim persistedUserId = Convert.ToInt32(row("id"))
        If persistedUserId <= 0 OrElse row.Row.RowState = DataRowState.Added Then
            Return Nothing
        End If

        Return persistedUserId
    End Function

    ''' <summary>
    ''' The editors and the row both receive the normalized values, so the form shows what is
    ''' stored. An empty PIN is stored as DBNull rather than an empty string.
    ''' </summary>
    Private Sub ApplyNormalizedIdentity(row As DataRowView, identity As NormalizedUserIdentity)
        IstifadeciTextEdit.EditValue = identity.UserName
        row("istifadeci") = identity.UserName

        If identity.PinCode.Length = 0 Then
            TextEdit1.EditValue = Nothing
            row("pinkod") = DBNull.Value
        Else
            TextEdit1.EditValue = identity.PinCode
            row("pinkod") = identity.PinCode
        End If
    End Sub

    Private Sub ShowIdentityValidationError(validationException As UserIdentityValidationException)
        MessageBox.Show(validationException.Message, "Məlumatı yoxlayın",
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ' PIN errors focus the PIN editor, and errors on any other field focus the user name
        ' editor.
        If validationException.Field = UserIdentityField.PinCode Then
            TextEdit1.Focus()
            TextEdit1.SelectAll()
            Return
        End If

        IstifadeciTextEdit.Focus()
        IstifadeciTextEdit.SelectAll()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            If IstifadecilerBindingSource.Current Is Nothing Then
                Exit Sub
            End If

            ' An id that cannot be converted throws, and the Catch reports it as a failure to open
            ' permissions.
            Dim userId As Integer = Convert.ToInt32(IstifadecilerBindingSource.Current("id"))
            Dim userName As String = Convert.ToString(IstifadecilerBindingSource.Current("istifadeci"))

            ' The dialog is modal, and Using disposes it once it closes.
            Using formSelahiyyet As New selahiyetlerform()
                formSelahiyyet.LoadUserPermissions(userId, userName)
                formSelahiyyet.ShowDialog()
            End Using
        Catch ex As Exception
            MessageBox.Show("Səlahiyyətlər açılmadı." & Environment.NewLine & ex.Message,
                            "Səlahiyyətlər", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ConfigurePermissionData()
        Setistifadeciler.selahiyetler.EnsureMobilePermissionColumns()
        SelahiyetlerTableAdapter.ConfigureMobilePermissionColumns()
    End Sub
End Class
