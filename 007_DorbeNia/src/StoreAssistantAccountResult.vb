Imports System

''' <summary>
''' One customer account row from the data provider, with a non-nullable balance.
''' </summary>
Public NotInheritable Class StoreAssistantAccountResult
    Public Property Id As Integer
    Public Property Name As String
    Public Property Code As String
    Public Property Balance As Decimal
End Class
