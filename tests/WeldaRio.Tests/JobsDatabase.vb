Imports System.Data.SqlClient
Imports System.Diagnostics

''' <summary>
''' The database the jobs behind the login read and write: made and migrated on the SQL Server
''' stand-in by 001's example as its own process, and named in the connection file where the program looks for it (C:\Miterodb\miterodata.txt,
''' under Mono with MONO_IOMAP a file of that name below the working folder).
''' </summary>
Friend Module JobsDatabase
    Friend Const Name As String = "weldario_jobs"
    Private ReadOnly Gate As New Object()
    Private connection As String

    Private Function ServerConnection() As String
        Dim cs = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        Return If(String.IsNullOrWhiteSpace(cs), "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;", cs)
    End Function

    ''' <summary>The migrated database's connection string (the database is made once per run).</summary>
    Friend Function Prepare() As String
        SyncLock Gate
            If connection IsNot Nothing Then Return connection
            Dim example = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..",
                                           "examples", "DbProcesses.Example", "bin", "Release", "net10.0", "DbProcesses.Example.dll"))
            Dim start As New ProcessStartInfo("dotnet", """" & example & """ " & Name) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            start.EnvironmentVariables("STANDIN_SQL_CONNECTION") = ServerConnection()
            Using maker = Process.Start(start)
                maker.StandardOutput.ReadToEnd()
                maker.WaitForExit()
            End Using
            Dim db As New SqlConnectionStringBuilder(ServerConnection()) With {.InitialCatalog = Name}
            Directory.CreateDirectory("C:/Miterodb")
            File.WriteAllText("C:\Miterodb\miterodata.txt", db.ConnectionString)
            connection = db.ConnectionString
            Return connection
        End SyncLock
    End Function

    ''' <summary>Runs one statement with its values as parameters and returns the first column of the first row.</summary>
    Friend Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using con As New SqlConnection(Prepare())
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs action; each modal box it opens is answered (message boxes OK, others Cancel) and the message texts returned in order.</summary>
    Friend Function Answering(action As Action) As List(Of String)
        Dim said As New List(Of String)()
        Dim timer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().Where(Function(f) f.Modal).ToList()
                    Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    If text Is Nothing Then
                        box.DialogResult = Windows.Forms.DialogResult.Cancel
                    Else
                        said.Add(CStr(text.GetValue(box)))
                        box.DialogResult = Windows.Forms.DialogResult.OK
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function
End Module
