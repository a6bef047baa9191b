''' <summary>
''' One PLU item as the calling code describes it; the gateway in this document receives items only
''' as a JSON string per batch, never as these objects.
''' </summary>
Friend NotInheritable Class RongtoScalePlu
    Public Property LFCode As Integer

    Public Property PluName As String

    Public Property Code As String

    Public Property UnitPrice As Decimal

    Public Property WeightUnit As Integer

    Public Property QtyUnit As Integer

    Public Property BarcodeType As Integer

    Public Property Department As Integer
End Class

''' <summary>
''' Progress snapshot: SentCount counts items out of TotalCount, and BatchIndex counts batches out
''' of TotalBatches, so a progress bar can use either pair.
''' </summary>
Friend NotInheritable Class RongtoTransferProgress
    Public Property Stage As RongtoTransferStage

    Public Property SentCount As Integer

    Public Property TotalCount As Integer

    Public Property BatchIndex As Integer

    Public Property TotalBatches As Integer

    Public Property Message As String
End Class

Friend NotInheritable Class RongtoTransferResult
    Public Property SentCount As Integer

    Public Property TotalBatches As Integer

    Public Property TruncatedNameCount As Integer
End Class

Friend NotInheritable Class RongtoScaleTransferException
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub

    Public Sub New(message As String, innerException As Exception)
        MyBase.New(message, innerException)
    End Sub

    ''' <summary>
    ''' Tells the caller what state the scale was left in: whether its old PLUs were already wiped
    ''' and how many new items got through before the failure. The two shorter constructors leave
    ''' these as False and 0.
    ''' </summary>
    Public Sub New(message As String,
                   innerException As Exception,
                   scaleWasCleared As Boolean,
                   sentCount As Integer)
        MyBase.New(message, innerException)
        Me.ScaleWasCleared = scaleWasCleared
        Me.SentCount = sentCount
    End Sub

    Public ReadOnly Property ScaleWasCleared As Boolean

    Public ReadOnly Property SentCount As Integer
End Class

''' <summary>
''' Derives from OperationCanceledException, so handlers that catch ordinary cancellation also catch
''' it. It carries the same scale-state facts as the failure exception.
''' </summary>
Friend NotInheritable Class RongtoScaleTransferCanceledException
    Inherits OperationCanceledException

    Public Sub New(message As String,
                   innerException As Exception,
                   cancellationToken As Threading.CancellationToken,
                   scaleWasCleared As Boolean,
                   sentCount As Integer)
        MyBase.New(message, innerException, cancellationToken)
        Me.ScaleWasCleared = scaleWasCleared
        Me.SentCount = sentCount
    End Sub

    Public ReadOnly Property ScaleWasCleared As Boolean

    Public ReadOnly Property SentCount As Integer
End Class
