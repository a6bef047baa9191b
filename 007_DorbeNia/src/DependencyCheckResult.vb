Imports System

''' <summary>
''' Kurulum ekranında gösterilen asılılık durumu.
''' </summary>
Public Class DependencyCheckResult
    Public ReadOnly Property Name As String
    Public ReadOnly Property IsInstalled As Boolean
    Public ReadOnly Property Version As String
    Public ReadOnly Property Message As String
    Public ReadOnly Property DownloadUrl As String

    ''' <summary>
    ''' Immutable after construction. The constructor stores all five values exactly as given, with
    ''' no null or blank checks, so a Nothing version or download URL reaches the reader unchanged.
    ''' </summary>
    Public Sub New(name As String, isInstalled As Boolean, version As String, message As String, downloadUrl As String)
        Me.Name = name
        Me.IsInstalled = isInstalled
        Me.Version = version
        Me.Message = message
        Me.DownloadUrl = downloadUrl
    End Sub
End Class
