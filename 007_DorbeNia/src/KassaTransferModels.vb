''' <summary>
''' A cash register offered as sender or receiver of a transfer (kassalar.id and kassaad).
''' </summary>
Public Class KassaTransferCashbox
    Public Property Id As Integer
    Public Property Name As String
End Class

''' <summary>
''' What the transfer dialog asks KassaTransferService to record or change.
''' </summary>
Public Class KassaTransferRequest
    Public Property FromCashboxId As Integer
    Public Property ToCashboxId As Integer
    Public Property Amount As Decimal
    Public Property TransferDate As Date
    Public Property Note As String
    Public Property UserId As Integer?
End Class

''' <summary>
''' The transfer number and the two hereketler rows (out of the sender, into the receiver).
''' </summary>
Public Class KassaTransferResult
    Public Property TransferNumber As String
    Public Property OutgoingMovementId As Integer
    Public Property IncomingMovementId As Integer
End Class

''' <summary>
''' A saved transfer read back from its two hereketler rows for editing.
''' </summary>
Public Class KassaTransferDetails
    Public Property TransferNumber As String
    Public Property OutgoingMovementId As Integer
    Public Property IncomingMovementId As Integer
    Public Property FromCashboxId As Integer
    Public Property ToCashboxId As Integer
    Public Property Amount As Decimal
    Public Property TransferDate As Date
    Public Property Note As String
    Public Property UserId As Integer?
End Class
