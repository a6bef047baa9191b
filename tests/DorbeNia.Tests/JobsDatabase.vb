Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' The database the forms' tests work on: the start's catalog (StartDatabase), made and migrated on
''' the SQL Server stand-in by 001's example, named in the connection file the program reads; the
''' logged-in user is Admin, as giris leaves it for the forms.
''' </summary>
Public Class JobsDatabase
    Private Shared ReadOnly Gate As New Object()
    Private Shared prepared As Boolean

    Public Sub New()
        SyncLock Gate
            If prepared Then
                LogInAdmin()
                Return
            End If
            ' Mono's forms put their own SynchronizationContext on a thread that makes a control;
            ' the fixture gives the thread back as it found it (a test class that then waits on a
            ' task here would wait for a loop nobody pumps).
            Dim previous = Threading.SynchronizationContext.Current
            Dim example = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..",
                                           "examples", "DbProcesses.Example", "bin", "Release", "net10.0", "DbProcesses.Example.dll"))
            Dim start As New ProcessStartInfo("dotnet", """" & example & """ " & StartDatabase.Name) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            start.EnvironmentVariables("STANDIN_SQL_CONNECTION") = New SqlConnectionStringBuilder(StartDatabase.ConnectionString()) With {.InitialCatalog = ""}.ConnectionString
            Using maker = Process.Start(start)
                maker.StandardOutput.ReadToEnd()
                maker.WaitForExit()
            End Using
            Directory.CreateDirectory("C:/Miterodb") ' with MONO_IOMAP=all the file is C:/Miterodb/miterodata.txt
            StartDatabase.WriteConnectionFile()
            Directory.CreateDirectory("xml") ' grid layouts (xml\*.xml) are kept beside the program
            ' The print forms list their templates with Windows paths (Directory.GetFiles("Raportlar\qaimeler\satislar")),
            ' which Mono takes as one literal name: the run folder gives each folder that name too.
            For Each folder In If(Directory.Exists("Raportlar"), Directory.GetDirectories("Raportlar", "*", SearchOption.AllDirectories), {})
                FormDriver.WindowsPath(folder.Replace("/"c, "\"c))
            Next
            FormDriver.Guard()
            Threading.SynchronizationContext.SetSynchronizationContext(previous)
            LogInAdmin()
            prepared = True
        End SyncLock
    End Sub

    ''' <summary>
    ''' The logged-in user is Admin, as giris leaves it for the forms (for each class: the start
    ''' tests close every form, so a later class gets a new giris).
    ''' </summary>
    Private Shared Sub LogInAdmin()
        Dim previous = Threading.SynchronizationContext.Current
        DorbeNia.My.MyProject.Forms.giris.LookUpEdit1.EditValue = CInt(Scalar("SELECT id FROM istifadeciler WHERE istifadeci = N'Admin'"))
        Threading.SynchronizationContext.SetSynchronizationContext(previous)
    End Sub

    Public Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(StartDatabase.ConnectionString()), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Shared Function Rows(sql As String, ParamArray values As Object()) As DataTable
        Using con As New SqlConnection(StartDatabase.ConnectionString()), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable()
            Using adapter As New SqlDataAdapter(cmd)
                adapter.Fill(table)
            End Using
            Return table
        End Using
    End Function
End Class

''' <summary>
''' Runs what opens a modal form, and once a form of that type shows, does the user's part on it
''' and closes it. Message boxes raised meanwhile are answered with their default button; their
''' texts are kept.
''' </summary>
Public Module FormDriver
    Public ReadOnly Said As New List(Of String)
    Private ReadOnly BoxTypes As String() = {"MessageBoxForm", "CustomMessageBox", "CustomMessageError", "ThreadExceptionDialog"}
    Private ReadOnly Seen As New Dictionary(Of Form, Date)
    Private guardTimer As Threading.Timer

    ''' <summary>
    ''' Starts (once) the guard of the whole run: a box that a form raises outside a test's
    ''' Answering (a refresh after the test, a form made by a default instance on another thread)
    ''' would wait for a user forever; one still open after 5 s is closed on its own thread and
    ''' its text kept in Said.
    ''' </summary>
    Public Sub Guard()
        SyncLock Seen
            If guardTimer Is Nothing Then guardTimer = New Threading.Timer(AddressOf CloseStaleBoxes, Nothing, 1000, 1000)
        End SyncLock
    End Sub

    Private Sub CloseStaleBoxes(state As Object)
        SyncLock Seen
            Try
                Dim boxes = Application.OpenForms.Cast(Of Form)().ToArray().Where(Function(f) BoxTypes.Contains(f.GetType().Name) AndAlso Not f.IsDisposed).ToList()
                For Each gone In Seen.Keys.Except(boxes).ToList()
                    Seen.Remove(gone)
                Next
                For Each box In boxes
                    If Not Seen.ContainsKey(box) Then Seen(box) = Date.Now
                    If Date.Now - Seen(box) < TimeSpan.FromSeconds(5) OrElse Not box.IsHandleCreated Then Continue For
                    Seen(box) = Date.MaxValue
                    Dim stale = box
                    box.BeginInvoke(New MethodInvoker(Sub()
                                                          Said.Add(Text(stale))
                                                          stale.Close()
                                                      End Sub))
                Next
            Catch ex As Exception ' the open forms changed meanwhile (read from this timer's thread): next round
            End Try
        End SyncLock
    End Sub

    Public Sub WhileShown(Of T As Form)(open As Action, work As Action(Of T), Optional answer As DialogResult = DialogResult.Yes)
        Dim done = False, failure As Exception = Nothing, shown As T = Nothing
        ' The worker's own timer: the boxes its work raises are closed by the closer meanwhile.
        Dim worker As New Timer() With {.Interval = 100}
        AddHandler worker.Tick,
            Sub()
                If done Then
                    ' Mono shows a dialog (and runs timers) before its modal loop begins; a Close then is lost: again
                    If shown.Visible Then shown.Close()
                    Return
                End If
                shown = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                done = True
                worker.Stop()
                Try
                    work(shown)
                Catch ex As Exception ' the program's own Catch around the form would drop it
                    failure = ex
                Finally
                    shown.Close()
                    worker.Start()
                End Try
            End Sub
        worker.Start()
        Try
            Answering(open, answer)
        Finally
            worker.Stop()
            worker.Dispose()
        End Try
        Assert.True(done, GetType(T).Name & " did not open: " & String.Join(" | ", Said))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>While a test's action runs in Answering, its boxes are Answering's to answer (and keep).</summary>
    Public ReadOnly Property IsAnswering As Boolean
        Get
            Return answeringDepth > 0
        End Get
    End Property
    Private answeringDepth As Integer

    ''' <summary>Runs what the user does; message and confirmation boxes it raises get the answer.</summary>
    Public Sub Answering(action As Action, answer As DialogResult)
        ' An Async Sub a form starts meanwhile goes on in this thread's loop, not in xunit's
        ' context, which would wait for it after the test.
        Dim previous = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Dim closer As New Timer() With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso {"MessageBoxForm", "CustomMessageBox", "CustomMessageError"}.Contains(f.GetType().Name)).ToList()
                    Said.Add(Text(box))
                    box.DialogResult = answer
                    box.Close()
                Next
            End Sub
        closer.Start()
        answeringDepth += 1
        Try
            action()
        Finally
            answeringDepth -= 1
            closer.Stop()
            closer.Dispose()
            Threading.SynchronizationContext.SetSynchronizationContext(previous)
        End Try
    End Sub

    ''' <summary>What the user types into a bound editor and leaves it: the value goes to its row.</summary>
    Public Sub Enter(editor As Control, value As Object)
        CObj(editor).EditValue = value
        For Each b As Binding In editor.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>The user's click on the button of that caption the form shows, once it is enabled (the form's work meanwhile
    ''' pumped, at most 10 s); the test fails where it stays hidden or disabled.</summary>
    Public Sub Press(form As Control, caption As String)
        Dim limit = Date.Now.AddSeconds(10)
        Dim shown As Button = Nothing
        Do
            shown = Descendants(form).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = caption AndAlso b.Visible AndAlso b.Enabled)
            If shown IsNot Nothing OrElse Date.Now > limit Then Exit Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(shown IsNot Nothing, "No enabled button """ & caption & """ shown: " &
                    String.Join(", ", Descendants(form).OfType(Of Button)().Where(Function(b) b.Visible).Select(Function(b) b.Text & If(b.Enabled, "", " (disabled)"))))
        shown.PerformClick()
    End Sub

    Public Function Descendants(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>A menu item the main form adds to a submenu in code, found by its name.</summary>
    Public Function FindItem(menu As DevExpress.XtraBars.BarSubItem, name As String) As DevExpress.XtraBars.BarItemLink
        Return menu.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().First(Function(l) l.Item.Name = name)
    End Function

    Public Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(owner)
    End Function

    ''' <summary>A field (or WithEvents control) of the object or of a type it is built on.</summary>
    Public Function Field(owner As Object, name As String) As Object
        Dim type = owner.GetType()
        While type IsNot Nothing
            Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly
            Dim found = type.GetField(name, flags)
            If found IsNot Nothing Then Return found.GetValue(owner)
            Dim withEventsField = type.GetProperty(name, flags) ' a WithEvents control
            If withEventsField IsNot Nothing Then Return withEventsField.GetValue(owner)
            type = type.BaseType
        End While
        Throw New MissingFieldException(owner.GetType().Name, name)
    End Function

    ''' <summary>
    ''' The program reaches its files with Windows paths ("Raportlar\Etiket-Coxlu", "Images\folder_48px.png") in calls that
    ''' Mono takes as one literal name (Directory calls, images): the run folder holds that name beside the shipped file.
    ''' </summary>
    Public Sub WindowsPath(windowsPath As String)
        Using link = Process.Start(New ProcessStartInfo("ln", "-sfn """ & Path.GetFullPath(windowsPath.Replace("\"c, "/"c)) & """ """ & windowsPath & """") With {.UseShellExecute = False})
            link.WaitForExit()
        End Using
    End Sub

    ''' <summary>The prepared report as the PDF export writes it.</summary>
    Public Function Exported(report As FastReport.Report) As String
        Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Try
            report.Export(New FastReport.Export.Pdf.PDFExport(), pdf)
            Return File.ReadAllText(pdf, System.Text.Encoding.UTF8)
        Finally
            File.Delete(pdf)
        End Try
    End Function

    Private Function Text(box As Form) As String
        Dim parts As New List(Of String) From {box.Text}
        For Each f In box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
            If f.FieldType Is GetType(String) Then parts.Add(CStr(f.GetValue(box)))
        Next
        parts.AddRange(box.Controls.Cast(Of Control)().Select(Function(c) c.Text))
        Return String.Join(" ", parts.Where(Function(p) Not String.IsNullOrEmpty(p)))
    End Function
End Module
