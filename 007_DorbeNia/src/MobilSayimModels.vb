''' <summary>
''' Mobil Sayim header record
''' </summary>
Public Class MobilSayimHeader
    Public Property Id As Long
    Public Property Name As String
    Public Property Status As Integer      ' 0=Taslak
    Public Property WarehouseId As Integer
    Public Property UserId As Integer
    Public Property CreatedAt As DateTime
    Public Property UpdatedAt As DateTime
    ''' <summary>
    ''' Nullable, so it can hold Nothing, while CreatedAt and UpdatedAt fall back to
    ''' DateTime.MinValue when never set.
    ''' </summary>
    Public Property CompletedAt As DateTime?
    Public Property Note As String

    ''' <summary>
    ''' Is this session a draft?
    ''' </summary>
    Public ReadOnly Property IsDraft As Boolean
        Get
            ' Derived only from Status: 0 gives True, and any other value, e.g. 2 or -1, gives
            ' False; there is no setter, so changing Status is the only way to change it.
            Return Status = 0
        End Get
    End Property
End Class

''' <summary>
''' Mobil Sayim product line
''' </summary>
Public Class MobilSayimProduct
    Public Property Id As Integer
    Public Property Name As String
    Public Property Barcode As String
    Public Property Code As String
    ''' <summary>
    ''' Decimal, so counted quantities may be fractional rather than whole units.
    ''' </summary>
    Public Property Quantity As Decimal
    Public Property Price As Decimal
    Public Property SalePrice As Decimal
End Class

''' <summary>
''' Completion result with diff summary
''' </summary>
Public Class MobilSayimCompletionResult
    Public Property AlreadyCompleted As Boolean
    Public Property ProductCount As Integer
    ''' <summary>
    ''' The counts are Integer, while the matching ExtraAmount and ShortAmount totals are Decimal.
    ''' </summary>
    Public Property ExtraCount As Integer
    Public Property ShortCount As Integer
    Public Property ExtraAmount As Decimal
    Public Property ShortAmount As Decimal
End Class
