Imports Newtonsoft.Json

''' <summary>
''' Asks the register to roll back a whole earlier sale named by ParentDocument; unlike
''' KasMoneyBackRequest it sends no item lines and no incoming or change sums, only totals and VAT.
''' </summary>
Public Class KasRollbackRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    ''' <summary>
    ''' Валюта (shartan "TJS")
    ''' </summary>    
    <JsonProperty("currency")>
    Public Property Currency As String

    ''' <summary>
    ''' Чеки хариди баргардонидашаванда shartan (Y/2212_11-88/5566) 
    ''' </summary>    
    <JsonProperty("parentDocument")>
    Public Property ParentDocument As String

    ''' <summary>
    ''' Пурра супоридашуда бояд хамаи чеки хариди асл бошад
    ''' </summary>    
    <JsonProperty("sum")>
    Public Property Sum As Decimal

    ''' <summary>
    ''' Маблағи нақд shartan 0
    ''' </summary>    
    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal

    ''' <summary>
    ''' CashlessSum, PrepaymentSum, CreditSum and BonusSum split Sum by payment kind next to
    ''' CashSum; nothing in this class makes the parts add up to Sum, so the caller must keep them
    ''' consistent.
    ''' </summary>
    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal

    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal

    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal

    ''' <summary>
    ''' Банаке, ки мирзо аз магозаи мо гирифтааст.
    ''' </summary>    
    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal

    ''' <summary>
    ''' VatAmounts starts as Nothing; under default Newtonsoft settings an unset list is written as
    ''' JSON null rather than an empty array.
    ''' </summary>
    <JsonProperty("vatAmounts")>
    Public Property VatAmounts As List(Of KasVatAmount)
End Class

''' <summary>
''' A partial return against ParentDocument: it carries item lines plus IncomingSum and ChangeSum,
''' so the returned goods can be listed one by one.
''' </summary>
Public Class KasMoneyBackRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    ''' <summary>
    ''' Валюта (shartan "TJS")
    ''' </summary>    
    <JsonProperty("currency")>
    Public Property Currency As String

    ''' <summary>
    ''' Чеки хариди баргардонидашаванда shartan (Y/2212_11-88/5566) 
    ''' </summary>    
    <JsonProperty("parentDocument")>
    Public Property ParentDocument As String

    <JsonProperty("sum")>
    Public Property Sum As Decimal

    ''' <summary>
    ''' Маблағи нақд shartan 0
    ''' </summary>    
    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal

    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal

    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal

    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal

    ''' <summary>
    ''' Банаке, ки мирзо аз магозаи мо гирифтааст.
    ''' </summary>    
    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal

    ''' <summary>
    ''' Маблаги полученое от Покупателя
    ''' </summary>    
    <JsonProperty("incomingSum")>
    Public Property IncomingSum As Decimal

    ''' <summary>
    ''' Маблаги возврата- Маблаги баргошт
    ''' </summary>    
    <JsonProperty("changeSum")>
    Public Property ChangeSum As Decimal


    ''' <summary>
    ''' Items also defaults to Nothing, so the caller must fill it for the returned lines to be
    ''' sent.
    ''' </summary>
    <JsonProperty("items")>
    Public Property Items As List(Of KasSaleItem)


    <JsonProperty("vatAmounts")>
    Public Property VatAmounts As List(Of KasVatAmount)
End Class


''' <summary>
''' Cash withdrawal serializes only three fields (cashier, currency and amount) and carries no
''' payment split.
''' </summary>
Public Class KasWithdrawRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    ''' <summary>
    ''' Валюта (shartan "TJS")
    ''' </summary>    
    <JsonProperty("currency")>
    Public Property Currency As String

    <JsonProperty("sum")>
    Public Property Sum As Decimal
End Class

''' <summary>
''' Correction covers a span of operations between two UTC times and links to an earlier document
''' through PrevDocNumber.
''' </summary>
Public Class KasCorrectionRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    ''' <summary>
    ''' Both times are plain strings, so whatever format the caller passes in is sent unchanged.
    ''' </summary>
    <JsonProperty("firstOperationAtUtc")>
    Public Property FirstOperationAtUtc As String

    <JsonProperty("lastOperationAtUtc")>
    Public Property LastOperationAtUtc As String

    ''' <summary>
    ''' Валюта (shartan "TJS")
    ''' </summary>    
    <JsonProperty("currency")>
    Public Property Currency As String

    <JsonProperty("sum")>
    Public Property Sum As Decimal

    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal

    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal

    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal

    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal

    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal

    <JsonProperty("vatAmounts")>
    Public Property VatAmounts As List(Of KasVatAmount)

    ''' <summary>
    ''' This is the only snake_case field here; an Integer left unset goes out as 0, not omitted.
    ''' </summary>
    <JsonProperty("prev_doc_number")>
    Public Property PrevDocNumber As Integer
End Class

''' <summary>
''' Z-report for a period: From and To are passed through as unvalidated strings.
''' </summary>
Public Class KasPeriodicZRequest
    <JsonProperty("from")>
    Public Property From As String

    ''' <summary>
    ''' The brackets escape the VB keyword To; the JSON name stays "to".
    ''' </summary>
    <JsonProperty("to")>
    Public Property [To] As String
End Class

''' <summary>
''' Credit sale: the fields inherited from KasSaleRequest are serialized along with the credit
''' contract, payment number, payer and Residue added here.
''' </summary>
Public Class KasSaleCreditRequest
    Inherits KasSaleRequest

    ''' <summary>
    ''' Only calls the base constructor, so any initialization KasSaleRequest does still runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    <JsonProperty("creditContract")>
    Public Property CreditContract As String

    <JsonProperty("paymentNumber")>
    Public Property PaymentNumber As Integer

    <JsonProperty("creditPayer")>
    Public Property CreditPayer As String

    <JsonProperty("residue")>
    Public Property Residue As Decimal
End Class

Public Class KasSalePrepayRequest
    Inherits KasSaleRequest

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Parents lists the earlier documents the prepayment applies to; it is Nothing until assigned.
    ''' </summary>
    <JsonProperty("parents")>
    Public Property Parents As List(Of String)

End Class

''' <summary>
''' Looks up a sale by its numeric id, held as Long.
''' </summary>
Public Class KasSaleByIdRequest
    <JsonProperty("receiptCheckId")>
    Public Property ReceiptCheckId As Long
End Class

Public Class KasReceiptCopyRequest
    ''' <summary>
    ''' Рақам чоп фискалӣ.
    ''' </summary>    
    <JsonProperty("fiscalId")>
    Public Property FiscalId As String
End Class

''' <summary>
''' Checks whether a document already exists by id, type and total, using snake_case JSON names.
''' </summary>
Public Class KasCheckDocExistsRequest
    <JsonProperty("document_id")>
    Public Property DocumentId As String

    ''' <summary>
    ''' Номи намуди чек (н-н sale, saleRollback)
    ''' </summary>    
    <JsonProperty("document_type")>
    Public Property DocumentType As String

    ''' <summary>
    ''' TotalSum defaults to 0 if not set.
    ''' </summary>
    <JsonProperty("total_sum")>
    Public Property TotalSum As Decimal
End Class
