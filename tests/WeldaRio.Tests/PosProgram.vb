Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Windows.Forms
Imports WeldaRio

''' <summary>
''' The program started in this process as its main form starts it (My.Forms.SplashForm, which opens
''' the login giris), on the SQL Server stand-in: the connection file C:\Miterodb\miterodata.txt (under
''' Mono with MONO_IOMAP a file of that name below the working folder) names the database, terminal.mdb
''' beside the program is the till's. Modal boxes the program opens are closed, their texts kept.
''' </summary>
Public Class PosProgram
    Implements IDisposable

    Private Const ConnectionFile As String = "C:\Miterodb\miterodata.txt"
    Public ReadOnly Said As New List(Of String)
    Public ReadOnly LoginForm As giris
    Private ReadOnly closer As New Windows.Forms.Timer() With {.Interval = 200}
    Private ReadOnly previousConnection As String
    Private ReadOnly driven As New List(Of Type) ' the forms a test is working on: the closer leaves them

    ''' <summary>A new database with 001's base schema and seed (version 0), as SqlDbGenerator.CreateDatabaseIfNotExist makes it; returns its connection string.</summary>
    Public Shared Function NewDatabase(prefix As String) As String
        Dim server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        If String.IsNullOrWhiteSpace(server) Then server = "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;"
        Dim name = prefix & "_" & Guid.NewGuid().ToString("N").Substring(0, 8)
        DbProcesses.SqlDbGenerator.CreateDatabaseIfNotExist(New SqlConnectionStringBuilder(server), name).GetAwaiter().GetResult()
        Return New SqlConnectionStringBuilder(server) With {.InitialCatalog = name}.ConnectionString
    End Function

    ''' <summary>The fiscal register row of terminal.mdb (the first of nbaayar), as the settings tab keeps it.</summary>
    Public Shared Sub SetRegister(port As String, user As String, pin As String, serial As String)
        Terminal("UPDATE nbaayar SET ip = '127.0.0.1', port = @p0, userad = @p1, userpin = @p2, cashseri = @p3 WHERE nbaid = (SELECT MIN(nbaid) FROM nbaayar)", port, user, pin, serial)
    End Sub

    ''' <summary>Runs a statement on the till's terminal.mdb beside the program, values as @p0, @p1, ...</summary>
    Public Shared Sub Terminal(sql As String, ParamArray values() As Object)
        Dim sqlite = DbProviderFactories.GetFactory("Mono.Data.Sqlite")
        Using connection = sqlite.CreateConnection()
            connection.ConnectionString = "Data Source=" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "terminal.mdb")
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                For i = 0 To values.Length - 1
                    Dim parameter = command.CreateParameter()
                    parameter.ParameterName = "@p" & i
                    parameter.Value = values(i)
                    command.Parameters.Add(parameter)
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The program started on JobsDatabase's database and logged in with the seed PIN, the licence as a
    ''' valid one would leave it; provider is the fiscal register chosen in the settings ("" none,
    ''' Nothing: as the settings left it).
    ''' </summary>
    Public Shared Function LoggedIn(Optional provider As String = "") As PosProgram
        For Each setting In If(provider Is Nothing, {}, {"cashpos", "wizarpos", "datapay", "omnitech", "nba"})
            WeldaRio.My.MySettings.Default(setting) = (setting = provider)
        Next
        Dim program As New PosProgram(JobsDatabase.Prepare())
        Assert.True(program.LogIn("1234"), String.Join(" | ", program.Said))
        program.LoginForm.kecerli = True
        Return program
    End Function

    ''' <summary>What a user's key or mouse does on a control: its own On... raiser.</summary>
    Public Shared Sub Raise(control As Control, raiser As String, args As EventArgs)
        GetType(Control).GetMethod(raiser, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    ''' <summary>The text of a prepared report as its PDF export writes it.</summary>
    Public Shared Function Printed(report As FastReport.Report) As String
        Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        report.Export(New FastReport.Export.Pdf.PDFExport(), pdf)
        Dim text = File.ReadAllText(pdf, System.Text.Encoding.UTF8)
        File.Delete(pdf)
        Return text
    End Function

    Public Sub New(connectionString As String)
        Directory.CreateDirectory("C:/Miterodb")
        Directory.CreateDirectory("xml") ' the till's folder of saved grid layouts and pending sales, beside the connection file
        previousConnection = If(File.Exists(ConnectionFile), File.ReadAllText(ConnectionFile), Nothing)
        File.WriteAllText(ConnectionFile, connectionString)
        AddHandler closer.Tick, AddressOf CloseModalBoxes
        Run(Sub() WeldaRio.My.MyProject.Forms.SplashForm.Show(), Function() WeldaRio.My.MyProject.Forms.m_giris IsNot Nothing AndAlso WeldaRio.My.MyProject.Forms.m_giris.Visible, 180)
        LoginForm = WeldaRio.My.MyProject.Forms.m_giris
        If LoginForm Is Nothing Then Throw New InvalidOperationException("The login did not open: " & String.Join(" | ", Said))
    End Sub

    ''' <summary>Types the PIN and presses the login's enter key; True when the login has finished (its licence check wrote the footer).</summary>
    Public Function LogIn(pin As String, Optional seconds As Integer = 60) As Boolean
        Dim footer = LoginForm.lisencelabel.Text
        Return Run(Sub()
                       LoginForm.Guna2TextBox1.Text = pin
                       LoginForm.btnLoginPasswordEnter.PerformClick()
                   End Sub, Function() LoginForm.lisencelabel.Text <> footer, seconds)
    End Function

    ''' <summary>
    ''' Runs action with this thread's message loop as the program's (its Async handlers go on there)
    ''' and pumps messages until done is true or the time is up.
    ''' </summary>
    Public Function Run(action As Action, done As Func(Of Boolean), seconds As Integer) As Boolean
        Dim previous = SynchronizationContext.Current
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        closer.Stop()
        closer.Start() ' a forms timer ticks on the thread that starts it
        Try
            action()
            Dim until = Date.Now.AddSeconds(seconds)
            Do
                Application.DoEvents()
                If done() Then Return True
                Thread.Sleep(20)
            Loop While Date.Now < until
            Return False
        Finally
            SynchronizationContext.SetSynchronizationContext(previous)
        End Try
    End Function

    ''' <summary>
    ''' Runs open, which shows a form of type T (a button's ShowDialog, as the cashier presses it), and
    ''' once that form shows, does the cashier's part on it (work); then closes it where it is still
    ''' open. A failure of work is the test's, thrown here once open has returned.
    ''' </summary>
    Public Sub WhileShown(Of T As Form)(open As Action, work As Action(Of T), Optional seconds As Integer = 120)
        Dim done = False, failure As Exception = Nothing, shown As T = Nothing
        Dim worker As New Windows.Forms.Timer() With {.Interval = 100}
        AddHandler worker.Tick,
            Sub()
                If done Then
                    ' Mono shows a dialog (and runs timers) before its modal loop begins; a Close then is lost: again
                    If Not shown.IsDisposed AndAlso shown.Visible Then shown.Close()
                    Return
                End If
                shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                worker.Stop()
                Try
                    work(shown)
                Catch ex As Exception ' the program's own Catch around the form would drop it
                    failure = ex
                Finally
                    done = True
                    If failure IsNot Nothing Then TryCast(shown, perakendesatis)?.imtinaButton.PerformClick() ' the sale screen closes only when empty
                    If Not shown.IsDisposed AndAlso shown.Visible Then shown.Close()
                    worker.Start()
                End Try
            End Sub
        driven.Add(GetType(T))
        worker.Start()
        Try
            Run(open, Function() done, seconds)
        Finally
            worker.Stop()
            worker.Dispose()
            driven.Remove(GetType(T))
        End Try
        Assert.True(done, GetType(T).Name & " did not open: " & String.Join(" | ", Said))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub CloseModalBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not driven.Contains(f.GetType())).ToList()
            Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) ' Mono's MessageBox draws its text
            Said.Add(box.Text & " " & If(message?.GetValue(box), "") & String.Join(" ", box.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
            box.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Stop()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        WeldaRio.My.MyProject.Forms.m_giris = Nothing ' the default instance as the process had it before the start
        If previousConnection IsNot Nothing Then File.WriteAllText(ConnectionFile, previousConnection)
    End Sub
End Class
