Public Class sqlbaglanti
#Disable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır
#Disable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır
    ''' <summary>
    ''' Shared by FillTextboxes, which parses the saved string into the fields, and
    ''' BuildConnectionString, which replaces it with a fresh builder, so btnSave_Click reads it
    ''' only after rebuilding.
    ''' </summary>
    Dim conStringBuilder As New SqlClient.SqlConnectionStringBuilder
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır
    ''' <summary>
    ''' The same file is read by FillTextboxes when the form is built and written by btnSave_Click;
    ''' papkayarat creates its folder.
    ''' </summary>
    Private ReadOnly ConnectionStringFilePath As String = "C:\Miterodb\miterodata.txt"

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the text boxes exist before saved values are copied
        ' into them.
        FillTextboxes()
    End Sub

    Private Sub sqlbaglanti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır
    Public Sub papkayarat()
        Try
            ' Path.Combine returns the second argument when it is rooted, so the application base
            ' directory is dropped and the folder is always c:\Miterodb.
            Dim folderPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "c:\Miterodb")

            If Not IO.Directory.Exists(folderPath) Then
                IO.Directory.CreateDirectory(folderPath)
            End If
        Catch ex As Exception

        End Try
    End Sub
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır
    Private Sub BuildConnectionString()
        ' A new builder drops any keys left over from the loaded string, so only the form's fields
        ' reach the saved string.
        conStringBuilder = New SqlClient.SqlConnectionStringBuilder

        conStringBuilder.DataSource = txtDataSource.Text
        conStringBuilder.InitialCatalog = txtDatabase.Text

        ' Ensure Integrated Security is set to True if User ID and Password are empty
        If Not String.IsNullOrWhiteSpace(txtUserId.Text) Then
            conStringBuilder.UserID = txtUserId.Text
            conStringBuilder.Password = txtPassword.Text
        Else
            ' With no user name, Windows authentication is used and anything typed in the password
            ' box is ignored.
            conStringBuilder.IntegratedSecurity = True
        End If
        ' The normalized form returned by DbConnectionStore replaces the built string, so that is
        ' what gets prepared and saved.
        conStringBuilder.ConnectionString = DbConnectionStore.NormalizeConnectionString(conStringBuilder.ConnectionString)
    End Sub

    ''' <summary>
    ''' Only server and database are required; an empty user name is allowed because
    ''' BuildConnectionString then uses integrated security.
    ''' </summary>
    Private Function TextboxesIsEmpty() As Boolean
        Return String.IsNullOrWhiteSpace(txtDataSource.Text) OrElse
               String.IsNullOrWhiteSpace(txtDatabase.Text)
    End Function

    Private Sub FillTextboxes()
        Try
            If IO.File.Exists(ConnectionStringFilePath) Then
                Dim TXTConnectionStrings As String = DbConnectionStore.ReadConfiguredConnectionString(ConnectionStringFilePath)

                ' The builder throws on a string with an unknown keyword, before any box is set;
                ' the catch then shows the numbered error and the boxes stay empty.
                conStringBuilder.ConnectionString = TXTConnectionStrings
                txtDataSource.Text = conStringBuilder.DataSource
                txtUserId.Text = conStringBuilder.UserID
                txtPassword.Text = conStringBuilder.Password
                txtDatabase.Text = conStringBuilder.InitialCatalog
            End If
        Catch ex As Exception
            MessageBox.Show("Xəta Kodu 22656")
        End Try
    End Sub

    Private Sub ConnectionSetup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Keeps the form open while a save is running, since btnSave stays disabled from
        ' validation through database preparation.
        If btnSave.Enabled = False Then
            e.Cancel = True
        End If
    End Sub
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır

    ''' <summary>
    ''' Clears all four boxes first, so user and password end up empty and BuildConnectionString
    ''' chooses integrated security for the LocalDB defaults.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            txtDataSource.Text = ""
            txtPassword.Text = ""
            txtUserId.Text = ""
            txtDatabase.Text = ""

            txtDataSource.Text = "(LocalDB)\MSSQLLocalDB"
            txtDatabase.Text = "evreniadata"
        Catch ex As Exception

        End Try

    End Sub
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır

    Private Sub sqlbaglanti_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview lets the form see Escape even when a text box has focus; FormClosing still
        ' blocks the close during a save.
        If e.KeyValue = Keys.Escape Then
            Me.Close()
        End If
    End Sub
#Enable Warning BC42105 ' Funksiyanın bütün kod yolları dəyər qaytarmır

    Private Async Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Not btnSave.Enabled Then
            Exit Sub
        End If

        Try
            Dim areTextboxesEmpty = TextboxesIsEmpty()
            If areTextboxesEmpty Then
                CustomMessageError.Show("Lütfən xanaları doldurun")
                Exit Sub
            End If

            btnSave.Enabled = False
            BuildConnectionString()
            Dim configuredConnectionString = conStringBuilder.ConnectionString
            ' The database is prepared before the file is written, so a failure here leaves the
            ' previously saved string unchanged.
            Await DatabaseConnectionConfiguration.PrepareDatabaseAsync(configuredConnectionString)
            DbConnectionStore.WriteConnectionString(configuredConnectionString, ConnectionStringFilePath)
            ' Re-enabling before the restart lets FormClosing allow this form to close.
            btnSave.Enabled = True
            ApplicationInstanceIdentity.RestartCurrentApplication()
        Catch ex As Exception
            CustomMessageError.Show("Bağlantı ayarı tamamlanmadı: " & ex.Message)
        Finally
            ' Also runs after a failure, so the user can correct the fields and retry, and the
            ' form can be closed again.
            btnSave.Enabled = True
        End Try
    End Sub
End Class
