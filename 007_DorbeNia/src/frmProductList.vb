''' <summary>
''' One choice in the bulk price operation list. ToString returns Name so list controls display it,
''' and the caption fields and the flag describe what input the chosen operation asks for.
''' </summary>
Friend NotInheritable Class ProductBulkPriceOperationOption
    Public Property Operation As ProductBulkPriceOperation
    Public Property Name As String
    Public Property ValueCaption As String
    Public Property SecondaryValueCaption As String
    Public Property UsesSecondaryValue As Boolean
    Public Property Description As String

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class

''' <summary>
''' Lookup entry whose Id may be Nothing; list controls display it by Name.
''' </summary>
Friend NotInheritable Class ProductBulkLookupItem
    Public Property Id As Integer?
    Public Property Name As String

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class
