Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' Starts the program the way its main form does (SplashScreen1's Load), on the test thread, and
''' pumps messages until the login is shown. Modal message boxes the start or a login raises are
''' closed by a timer; their texts are kept so tests can see what was said.
''' </summary>
Public Class StartedProgram
    Implements IDisposable

    Public ReadOnly ClosedDialogs As New List(Of String)
    Private ReadOnly closer As New Timer() With {.Interval = 300}
    Private ReadOnly splash As SplashScreen1
    Public ReadOnly LoginForm As Form

    Public Sub New()
        Dim previous = Threading.SynchronizationContext.Current ' given back below (see JobsDatabase)
        StartDatabase.WriteConnectionFile()
        ' The catalog is made by the same call the splash makes, so the cashier can be added
        ' before the login reads the users.
        StartDatabase.Prepare()
        AddHandler closer.Tick, AddressOf CloseModalDialogs
        StartCloser()
        FormDriver.Guard()

        splash = New SplashScreen1()
        splash.Show()
        LoginForm = PumpUntil(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "giris" AndAlso f.Visible), 120)
        Threading.SynchronizationContext.SetSynchronizationContext(previous)
        If LoginForm Is Nothing Then Throw New InvalidOperationException("The login did not open: " & String.Join(" | ", ClosedDialogs))
    End Sub

    ''' <summary>
    ''' Picks the user, types the password and presses "Daxil ol". Returns the main form when it
    ''' opened for that user, Nothing when the login stayed.
    ''' </summary>
    Public Function LogIn(user As String, password As String) As Esasform
        StartCloser()
        ' The main form's Shown (an Async Sub) goes on after a delay with the licence check; it runs
        ' here, on this thread's loop, not in a context xunit waits on after the test.
        Dim previous = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Try
            Dim lookUp As Object = LoginForm.Controls.Find("LookUpEdit1", True)(0)
            Dim rows = CType(lookUp.Properties.DataSource, Collections.IList).Cast(Of Data.DataRowView)()
            lookUp.EditValue = rows.First(Function(r) CStr(r("istifadeci")) = user)("id")
            LoginForm.Controls.Find("TextEdit1", True)(0).Text = password
            CType(LoginForm.Controls.Find("SimpleButton1", True)(0), Button).PerformClick()
            Dim main = PumpUntil(Function() Application.OpenForms.OfType(Of Esasform)().FirstOrDefault(Function(f) f.Visible AndAlso f.idselahiyet IsNot Nothing AndAlso CStr(CObj(Member(f, "BarStaticItem3")).Caption) = user), 20)
            If main IsNot Nothing Then PumpUntil(Function() If(CStr(CObj(Member(main, "lisencelabel")).Text) <> "Lisenziya", main, Nothing), 20)
            Return main
        Finally
            Threading.SynchronizationContext.SetSynchronizationContext(previous)
        End Try
    End Function

    ''' <summary>
    ''' A control or item the form keeps in a Friend field (the designer's WithEvents property).
    ''' </summary>
    Public Shared Function Member(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
    End Function

    Private Shared Function PumpUntil(Of T As Class)(probe As Func(Of T), seconds As Integer) As T
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Dim found = probe()
            If found IsNot Nothing Then Return found
            Threading.Thread.Sleep(20)
        Loop While Date.Now < until
        Return Nothing
    End Function

    ''' <summary>
    ''' (Re)starts the closer on the calling thread (xunit may run a test on another thread than the
    ''' fixture's): under Mono a forms timer ticks on the thread that started it.
    ''' </summary>
    Private Sub StartCloser()
        closer.Stop()
        closer.Start()
    End Sub

    Private Sub CloseModalDialogs(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            ClosedDialogs.Add(dialog.Text & " " & String.Join(" ", dialog.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
            dialog.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Stop()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
