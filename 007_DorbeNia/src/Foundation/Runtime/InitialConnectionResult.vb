Imports DorbeNia
Namespace Global.Foundation.Runtime
''' <summary>
''' Immutable pair returned by EnsureInitialConnection: the connection string in use and whether the
''' demo string was just written.
''' </summary>
Public NotInheritable Class InitialConnectionResult
    Public Sub New(ByVal connectionString As String, ByVal createdDemoConnection As Boolean)
        Me.ConnectionString = connectionString
        Me.CreatedDemoConnection = createdDemoConnection
    End Sub

    Public ReadOnly Property ConnectionString As String
    Public ReadOnly Property CreatedDemoConnection As Boolean
End Class
End Namespace
