Imports System

''' <summary>
''' Token servisləri ekranında bir servis sətiri (UI + servis məntiqi).
''' </summary>
Public Class TokenServiceRow
    ''' <summary>
    ''' Mutable row whose strings default to an empty string instead of Nothing; IsManagedByApp is
    ''' False until it is set.
    ''' </summary>
    Public Property ServiceKey As String = ""
    Public Property DisplayName As String = ""
    Public Property Status As String = ""
    Public Property IsManagedByApp As Boolean
End Class
