' Builds connection strings for the API that carry no catalog. BuildBaseConnectionString strips
' every catalog key and adds TrustServerCertificate=True when no value is given.
' MergeServerCredentialsIntoBase copies server, user and password from another string into a base,
' then passes the result back through BuildBaseConnectionString. That means a merged string also
' loses any catalog it had. Key lookups ignore case, and each setting is matched through a list of
' alias spellings.
Imports System.Data.Common

''' <summary>
''' The mobile API's DefaultConnectionBase: a server connection without a catalog (the API picks
''' the database from each route), with TrustServerCertificate set when the text did not say.
''' </summary>
Public NotInheritable Class ApiConnectionStringNormalizer
    ''' <summary>
    ''' Alias order matters: CopyValue takes the first alias found in each builder, so the earlier
    ''' spellings win.
    ''' </summary>
    Private Shared ReadOnly DataSourceKeys As String() = {"Data Source", "Server", "Address", "Addr", "Network Address"}
    Private Shared ReadOnly UserIdKeys As String() = {"User ID", "User Id", "UID", "User"}
    Private Shared ReadOnly PasswordKeys As String() = {"Password", "PWD"}
    Private Shared ReadOnly CatalogKeys As String() = {"Initial Catalog", "Database"}

    Private Sub New()
    End Sub

    Public Shared Function BuildBaseConnectionString(connectionString As String) As String
        ' A Nothing input is treated as empty, so it yields a string holding only
        ' TrustServerCertificate=True.
        Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = If(connectionString, "")}
        For Each key In CatalogKeys
            Dim existing = FindKey(builder, key)
            ' Both Initial Catalog and Database are removed, so no catalog survives under either
            ' spelling.
            If existing IsNot Nothing Then builder.Remove(existing)
        Next
        ' An explicit TrustServerCertificate, including False, is kept as given.
        If FindKey(builder, "TrustServerCertificate") Is Nothing Then builder("TrustServerCertificate") = "True"
        Return builder.ConnectionString
    End Function

    ''' <summary>
    ''' Takes server, user and password from the program's own connection into the API's base,
    ''' keeping the base's other settings.
    ''' </summary>
    Public Shared Function MergeServerCredentialsIntoBase(baseConnectionString As String, sourceConnectionString As String) As String
        Dim source As New DbConnectionStringBuilder() With {.ConnectionString = sourceConnectionString}
        Dim target As New DbConnectionStringBuilder() With {.ConnectionString = If(baseConnectionString, "")}
        CopyValue(source, target, DataSourceKeys, "Data Source")
        CopyValue(source, target, UserIdKeys, "User ID")
        CopyValue(source, target, PasswordKeys, "Password")
        Return BuildBaseConnectionString(target.ConnectionString)
    End Function

    Private Shared Sub CopyValue(source As DbConnectionStringBuilder, target As DbConnectionStringBuilder, aliases As String(), defaultKey As String)
        ' The value is read from the first alias present in the source. It is written under
        ' whichever alias the target already uses, or under the default key, so the target never
        ' gains a second spelling. For example, source "Server=a" into target "Data Source=b"
        ' gives "Data Source=a".
        Dim sourceKey = aliases.Select(Function(a) FindKey(source, a)).FirstOrDefault(Function(k) k IsNot Nothing)
        ' A setting missing from the source leaves the target's own value unchanged.
        If sourceKey Is Nothing Then Return
        Dim targetKey = If(aliases.Select(Function(a) FindKey(target, a)).FirstOrDefault(Function(k) k IsNot Nothing), defaultKey)
        target(targetKey) = source(sourceKey)
    End Sub

    Private Shared Function FindKey(builder As DbConnectionStringBuilder, key As String) As String
        ' Returns the builder's key as stored when it matches ignoring case, or Nothing, so
        ' callers can remove or overwrite the existing entry.
        Return builder.Keys.Cast(Of String)().FirstOrDefault(Function(k) String.Equals(k, key, StringComparison.OrdinalIgnoreCase))
    End Function
End Class
