''' <summary>
''' Publish always fills this with trimmed values. ProductId is never empty, and a missing name or
''' barcode arrives as an empty string, not Nothing.
''' </summary>
Public Class ProductIdentityChangedEventArgs
    Inherits EventArgs

    Public Property ProductId As String
    Public Property ProductName As String
    Public Property Barcode As String

    Public Sub New(ByVal productId As String, ByVal productName As String, ByVal barcode As String)
        Me.ProductId = productId
        Me.ProductName = productName
        Me.Barcode = barcode
    End Sub
End Class

Public NotInheritable Class ProductIdentityChangeNotifier
    ''' <summary>
    ''' The event is shared, so handlers stay attached until removed. The sender is always Nothing.
    ''' </summary>
    Public Shared Event ProductIdentityChanged As EventHandler(Of ProductIdentityChangedEventArgs)

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Example: Publish(" 42 ", DBNull.Value, "X1") raises the event with "42", "" and "X1". A
    ''' Nothing, DBNull or whitespace id raises nothing.
    ''' </summary>
    Public Shared Sub Publish(ByVal productId As Object, ByVal productName As Object, ByVal barcode As Object)
        Dim normalizedProductId As String = NormalizeProductId(productId)
        If normalizedProductId.Length = 0 Then
            Return
        End If

        RaiseEvent ProductIdentityChanged(Nothing, New ProductIdentityChangedEventArgs(normalizedProductId, NormalizeText(productName), NormalizeText(barcode)))
    End Sub

    ''' <summary>
    ''' Both sides are trimmed and compared ignoring case, so " ab " matches "AB". Two missing ids
    ''' both become empty and count as equal.
    ''' </summary>
    Public Shared Function SameProductId(ByVal value As Object, ByVal productId As String) As Boolean
        Return String.Equals(NormalizeProductId(value), NormalizeProductId(productId), StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function NormalizeProductId(ByVal value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return String.Empty
        End If

        Return Convert.ToString(value).Trim()
    End Function

    Private Shared Function NormalizeText(ByVal value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then
            Return String.Empty
        End If

        Return Convert.ToString(value).Trim()
    End Function
End Class
