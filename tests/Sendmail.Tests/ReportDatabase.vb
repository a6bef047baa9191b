Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' The database the report reads: made and migrated on the SQL Server stand-in by 001's example
''' (build.sh builds it), named in the connection file where the program
''' looks for it (C:\Miterodb\miterodata.txt, under Mono a file of that name in the working folder),
''' with today's movements written by the test.
''' </summary>
Friend Module ReportDatabase
    Friend Const Name As String = "sendmail_tests"
    Private ReadOnly Gate As New Object()
    Private prepared As Boolean

    Private Function ServerConnection() As String
        Dim cs = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        Return If(String.IsNullOrWhiteSpace(cs), "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;", cs)
    End Function

    Friend Sub Prepare()
        SyncLock Gate
            If prepared Then Return
            Dim example = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..",
                                           "examples", "DbProcesses.Example", "bin", "Release", "net10.0", "DbProcesses.Example.dll"))
            Dim start As New ProcessStartInfo("dotnet", """" & example & """ " & Name) With {.UseShellExecute = False, .RedirectStandardOutput = True}
            start.EnvironmentVariables("STANDIN_SQL_CONNECTION") = ServerConnection()
            Using maker = Process.Start(start)
                maker.StandardOutput.ReadToEnd()
                maker.WaitForExit()
            End Using
            Dim db As New SqlConnectionStringBuilder(ServerConnection()) With {.InitialCatalog = Name}
            Directory.CreateDirectory("C:/Miterodb") ' with MONO_IOMAP=all (test.sh) the file is C:/Miterodb/miterodata.txt
            File.WriteAllText("C:\Miterodb\miterodata.txt", db.ConnectionString)
            WriteToday(db.ConnectionString)
            prepared = True
        End SyncLock
    End Sub

    ''' <summary>
    ''' Today: a sale of 150, a return of 20, cash 100 and card 30 paid for it, and a utilities
    ''' expense of 12.50 paid in cash (purpose 11, "Komunal Xərclər", from the seed data). Yesterday:
    ''' a partner's cash payment of 40.
    ''' </summary>
    Private Sub WriteToday(connectionString As String)
        Dim at = Date.Today.AddHours(10)
        Using con As New SqlConnection(connectionString)
            con.Open()
            Using cmd As New SqlCommand("DELETE FROM hereketler WHERE tarix1 >= @bas", con)
                cmd.Parameters.Add("@bas", SqlDbType.DateTime).Value = Date.Today.AddDays(-1)
                cmd.ExecuteNonQuery()
            End Using
            For Each row In {(2, 0D, 150D, 0, 0, ""), (1016, 20D, 0D, 0, 0, ""), (3, 100D, 0D, 1, 0, ""),
                             (3, 30D, 0D, 2, 0, ""), (1012, 0D, 12.5D, 1, 11, "işıq pulu")}
                Using cmd As New SqlCommand("INSERT INTO hereketler (idherekettip, medaxil, mexaric, idodeme, idteyinat, idkassa, idcari, qeydler, tarix1, saat) " &
                                            "VALUES (@tip, @medaxil, @mexaric, @odeme, @teyinat, 1, 1, @qeyd, @tarix, @tarix)", con)
                    cmd.Parameters.Add("@tip", SqlDbType.Int).Value = row.Item1
                    cmd.Parameters.Add("@medaxil", SqlDbType.Decimal).Value = row.Item2
                    cmd.Parameters.Add("@mexaric", SqlDbType.Decimal).Value = row.Item3
                    cmd.Parameters.Add("@odeme", SqlDbType.Int).Value = row.Item4
                    cmd.Parameters.Add("@teyinat", SqlDbType.Int).Value = row.Item5
                    cmd.Parameters.Add("@qeyd", SqlDbType.NVarChar, 250).Value = row.Item6
                    cmd.Parameters.Add("@tarix", SqlDbType.DateTime).Value = at
                    cmd.ExecuteNonQuery()
                End Using
            Next
            ' A partner's cash payment of yesterday, which today's cash total leaves out.
            Using cmd As New SqlCommand("INSERT INTO hereketler (idherekettip, medaxil, mexaric, idodeme, idteyinat, idkassa, idcari, qeydler, tarix1, saat) " &
                                        "VALUES (1009, 40, 0, 1, 0, 1, 2, '', @tarix, @tarix)", con)
                cmd.Parameters.Add("@tarix", SqlDbType.DateTime).Value = at.AddDays(-1)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
