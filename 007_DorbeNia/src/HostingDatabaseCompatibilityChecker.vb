Imports System.Data.SqlClient
Public NotInheritable Class HostingDatabaseCompatibilityChecker
    Private Sub New()
    End Sub

    ''' <summary>
    ''' A missing setting, or an error while reading it, is returned as a failed result with the
    ''' exception message appended instead of being thrown.
    ''' </summary>
    Public Shared Function CheckStoredConnection() As HostingDatabaseCheckResult
        If Not DbConnectionStore.Exists(Nothing) Then
            Return Failed("Verilənlər bazası bağlantı ayarı tapılmadı. Sistem administratoru ilə əlaqə yaradın.")
        End If

        Try
            Return CheckConnectionString(DbConnectionStore.ReadConnectionString(Nothing, False))
        Catch ex As Exception
            Return Failed("Verilənlər bazası bağlantı ayarı oxunmadı: " & ex.Message)
        End Try
    End Function

    Public Shared Function CheckConnectionString(ByVal connectionString As String) As HostingDatabaseCheckResult
        If String.IsNullOrWhiteSpace(connectionString) Then
            Return Failed("Verilənlər bazası bağlantı ayarı boşdur. Sistem administratoru ilə əlaqə yaradın.")
        End If

        Try
            ' The builder throws on malformed text or unknown keywords; the catch at the end turns
            ' that into a failed result.
            Dim builder As New SqlConnectionStringBuilder(connectionString)
            Dim serverName As String = (If(builder.DataSource, "")).Trim()
            Dim databaseName As String = (If(builder.InitialCatalog, "")).Trim()
            ' A connection counts as local when the server contains "(localdb)" anywhere, in any
            ' case, or when AttachDBFilename is set. So "(LocalDB)\MSSQLLocalDB" is local, and so
            ' is a named server whose connection string also attaches a file.
            Dim isLocal As Boolean = serverName.IndexOf("(localdb)", StringComparison.OrdinalIgnoreCase) >= 0 OrElse Not String.IsNullOrWhiteSpace(builder.AttachDBFilename)

            ' The local check comes before the completeness check, so a local connection reports
            ' IsLocalDb True even when the database name is empty.
            If isLocal Then
                Return New HostingDatabaseCheckResult With {
                    .CanUseForHosting = False,
                    .IsLocalDb = True,
                    .DatabaseName = databaseName,
                    .Message = "Sisteminiz MSSQL LocalDB üzərində qurulduğu üçün mobil hosting quraşdırılması mümkün deyil. Lütfən sistem administratoru ilə əlaqə yaradın."
                }
            End If

            ' Both the server and Initial Catalog must be non-blank before hosting is allowed.
            If String.IsNullOrWhiteSpace(serverName) OrElse String.IsNullOrWhiteSpace(databaseName) Then
                Return Failed("MSSQL server və ya verilənlər bazası adı hazır deyil. Sistem administratoru ilə əlaqə yaradın.")
            End If

            Return New HostingDatabaseCheckResult With {
                .CanUseForHosting = True,
                .IsLocalDb = False,
                .DatabaseName = databaseName,
                .Message = "Verilənlər bazası uyğundur. Quraşdırma zamanı API appsettings bağlantısı avtomatik güncəllənəcək."
            }
        Catch ex As Exception
            Return Failed("Verilənlər bazası bağlantı formatı düzgün deyil: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Only CanUseForHosting and Message are set, so IsLocalDb stays False and DatabaseName keeps
    ''' its empty default.
    ''' </summary>
    Private Shared Function Failed(ByVal message As String) As HostingDatabaseCheckResult
        Return New HostingDatabaseCheckResult With {
            .CanUseForHosting = False,
            .Message = message
        }
    End Function
End Class
