Imports Newtonsoft.Json

''' <summary>
''' Properties missing from the JSON file keep these initial values, because Json.NET only assigns
''' properties present in the text.
''' </summary>
Public Class SettingsObject
    Public Property DefaultRecordLimit As Integer = 100
    Public Property ConnectionString As String = ""
    Public Property Full As Boolean = False
    Public Property Autosales As Boolean = False
    Private _dbBackupFolder As String = ""
    Public Property DbBackupFolder As String
        Get
            Return _dbBackupFolder
        End Get
        Set(value As String)
            ' A null value is stored as an empty string, so after any assignment, including one
            ' from JSON, DbBackupFolder never returns Nothing.
            _dbBackupFolder = If(String.IsNullOrEmpty(value), "", value)
        End Set
    End Property
    Public Property TakeBackupAfterWorkPeriod As Boolean = False
    Private _terminalName As String = ""
    Public Property TerminalName As String
        Get
            Return _terminalName
        End Get
        Set(value As String)
            ' Unlike DbBackupFolder, the value is stored as given, so a null from JSON or a caller
            ' is returned as Nothing.
            _terminalName = value
        End Set
    End Property
    Public Property Users As List(Of LisenceUser) = New List(Of LisenceUser) From {
        New LisenceUser() With {.LisenceUsername = "kullanıcı", .LisencePassword = "şifre"}
    }

End Class

''' <summary>
''' Holds one username and password pair for the SettingsObject.Users list.
''' </summary>
Public Class LisenceUser
    Public Property LisenceUsername As String
    Public Property LisencePassword As String
End Class
