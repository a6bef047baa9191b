Imports System.Data.OleDb
Imports System.IO

''' <summary>Printer və terminal identifikatoru kimi lokal terminal sətirləri həmişə proqramın terminal.mdb faylından oxunmalıdır.</summary>
Public NotInheritable Class TerminalSettingsDatabase
    Private Sub New()
    End Sub

    ''' <summary>
    ''' This path is based on the application base directory, not the current directory, so it
    ''' always names the terminal.mdb beside the executable.
    ''' </summary>
    Public Shared ReadOnly Property FilePath As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "terminal.mdb")
        End Get
    End Property

    Public Shared ReadOnly Property ConnectionString As String
        Get
            ' The builder quotes the path as needed. The Jet 4.0 provider is 32-bit only, so the
            ' process must run as 32-bit.
            Return (New OleDbConnectionStringBuilder() With {
                .Provider = "Microsoft.Jet.OLEDB.4.0",
                .DataSource = FilePath
            }).ConnectionString
        End Get
    End Property

    ''' <summary>
    ''' A relative Data Source is resolved against the base directory before the comparison.
    ''' Example: "Data Source=terminal.mdb" passes, while any other file throws.
    ''' </summary>
    Public Shared Sub VerifyAssignment(value As String)
        Dim builder As New OleDbConnectionStringBuilder(value)
        Dim dataSource As String = builder.DataSource
        If Not Path.IsPathRooted(dataSource) Then
            dataSource = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, dataSource)
        End If

        If Not String.Equals(Path.GetFullPath(dataSource), Path.GetFullPath(FilePath), StringComparison.OrdinalIgnoreCase) Then
            Throw New InvalidOperationException("Terminal ayarları yalnız proqramın öz terminal.mdb faylından oxunmalıdır.")
        End If
    End Sub
End Class
