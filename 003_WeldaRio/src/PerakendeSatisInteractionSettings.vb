''' <summary>
''' Holds the three shortcut strings and the receiptless-sale policy exactly as assigned. Nothing
''' here validates them or sets defaults, so each property starts as Nothing.
''' </summary>
Public Class PerakendeSatisInteractionSettings
    Public Property CashPaymentShortcut As String
    Public Property ReceiptPaymentShortcut As String
    Public Property ReceiptlessPaymentShortcut As String
    Public Property ReceiptlessSalePolicy As String
End Class

Public NotInheritable Class PerakendeSettingOption
    Public Sub New(id As String, displayText As String)
        Me.Id = id
        Me.DisplayText = displayText
    End Sub

    Public ReadOnly Property Id As String
    Public ReadOnly Property DisplayText As String

    ''' <summary>
    ''' List controls call ToString, so an option shows its DisplayText while its Id stays on the
    ''' object.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return DisplayText
    End Function
End Class
