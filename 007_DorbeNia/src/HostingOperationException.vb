Imports System

''' <summary>
''' Xidmət qurulumu zamanı baş verən və log faylı olan xətalar.
''' </summary>
Public Class HostingOperationException
    Inherits Exception

    Public ReadOnly Property LogPath As String
    Public ReadOnly Property Details As String

    Public Sub New(message As String)
        Me.New(message, Nothing, Nothing)
    End Sub

    Public Sub New(message As String, logPath As String)
        Me.New(message, logPath, Nothing)
    End Sub

    ''' <summary>
    ''' Both shorter constructors chain here. Nothing for logPath or details is stored as an empty
    ''' string, so LogPath and Details are never Nothing.
    ''' </summary>
    Public Sub New(message As String, logPath As String, details As String)
        MyBase.New(message)
        Me.LogPath = If(logPath, "")
        Me.Details = If(details, "")
    End Sub
End Class
