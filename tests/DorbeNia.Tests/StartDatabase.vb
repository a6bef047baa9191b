Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics

''' <summary>
''' The database the start reads: the connection file where the program looks for it
''' (C:\Miterodb\miterodata.txt, under Mono a file of that name in the working folder) names a
''' catalog on the SQL Server stand-in; the program's own start (PrepareDatabaseAsync, 001's
''' SqlDbGenerator) creates it with the seed, whose user Admin (1234) may do everything. The test
''' adds a cashier whose permissions hide the customers and cash tabs.
''' </summary>
Friend Module StartDatabase
    Friend Const Name As String = "dorbenia_tests"
    Friend Const CashierName As String = "Kassir"
    Friend Const CashierPassword As String = "5678"

    Private Function ServerConnection() As String
        Dim cs = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
        Return If(String.IsNullOrWhiteSpace(cs), "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;", cs)
    End Function

    Friend Function ConnectionString() As String
        Return New SqlConnectionStringBuilder(ServerConnection()) With {.InitialCatalog = Name}.ConnectionString
    End Function

    ''' <summary>
    ''' Makes and migrates the catalog with 001's example (the permission columns the main form reads
    ''' come with 001's migrations, which the POS runs at its login; here the example does it, as for
    ''' 002's tests), then adds the cashier.
    ''' </summary>
    Friend Sub Prepare()
        Dim example = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..",
                                       "examples", "DbProcesses.Example", "bin", "Release", "net10.0", "DbProcesses.Example.dll"))
        Dim start As New ProcessStartInfo("dotnet", """" & example & """ " & Name) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables("STANDIN_SQL_CONNECTION") = ServerConnection()
        Using maker = Process.Start(start)
            maker.StandardOutput.ReadToEnd()
            maker.WaitForExit()
        End Using
        AddCashier()
    End Sub

    Friend Sub WriteConnectionFile()
        Directory.CreateDirectory(Path.Combine("C:", "Miterodb"))
        File.WriteAllText("C:\Miterodb\miterodata.txt", ConnectionString())
    End Sub

    ''' <summary>
    ''' Adds (once) the cashier with a permission row like Admin's but without customers and cash.
    ''' </summary>
    Friend Sub AddCashier()
        Using con As New SqlConnection(ConnectionString())
            con.Open()
            Using cmd As New SqlCommand("IF NOT EXISTS (SELECT 1 FROM istifadeciler WHERE istifadeci = @ad) " &
                                        "INSERT INTO istifadeciler (istifadeci, parol, adsoyad, aktiv, idambar, idkassa) VALUES (@ad, @parol, @ad, 1, 1, 1)", con)
                cmd.Parameters.Add("@ad", SqlDbType.NVarChar, 100).Value = CashierName
                cmd.Parameters.Add("@parol", SqlDbType.NVarChar, 50).Value = CashierPassword
                cmd.ExecuteNonQuery()
            End Using
            Using cmd As New SqlCommand("DECLARE @id int = (SELECT id FROM istifadeciler WHERE istifadeci = @ad); " &
                                        "DELETE FROM selahiyetler WHERE idistifadeci = @id; " &
                                        "INSERT INTO selahiyetler (idistifadeci, esassehfe, mehsulgorme, alislar, deposatislargorme, cariler, depokassagorme, deporaporgorme, depoistifadecigorme) " &
                                        "VALUES (@id, 1, 1, 1, 1, 0, 0, 0, 0)", con)
                cmd.Parameters.Add("@ad", SqlDbType.NVarChar, 100).Value = CashierName
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
