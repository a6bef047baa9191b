''' <summary>
''' Holds one currency's shift totals, one instance per entry of the X-report's currencies array.
''' The properties have no JsonProperty attributes, so Newtonsoft matches JSON keys to these names
''' directly, without regard to case. Sales, money back, rollbacks and corrections each carry a
''' count, a total, a split by payment form and their own VAT array. Deposits and withdrawals carry
''' only a count and a sum. Keys missing from the JSON leave zero or Nothing.
''' </summary>
Public Class Currency
    Public Property currency As String
    Public Property saleCount As Integer
    Public Property saleSum As Double
    Public Property saleCashSum As Double
    Public Property saleCashlessSum As Double
    Public Property salePrepaymentSum As Double
    Public Property saleCreditSum As Double
    Public Property saleBonusSum As Double
    ''' <summary>
    ''' When the key is absent this stays Nothing, so check it before iterating.
    ''' </summary>
    Public Property saleVatAmounts As SaleVatAmount()
    Public Property depositCount As Integer
    Public Property depositSum As Double
    Public Property withdrawCount As Integer
    Public Property withdrawSum As Double
    Public Property moneyBackCount As Integer
    Public Property moneyBackSum As Double
    Public Property moneyBackCashSum As Double
    Public Property moneyBackCashlessSum As Double
    Public Property moneyBackPrepaymentSum As Double
    Public Property moneyBackCreditSum As Double
    Public Property moneyBackBonusSum As Double
    Public Property moneyBackVatAmounts As MoneyBackVatAmount()
    Public Property rollbackCount As Integer
    Public Property rollbackSum As Double
    Public Property rollbackCashSum As Double
    Public Property rollbackCashlessSum As Double
    Public Property rollbackPrepaymentSum As Double
    Public Property rollbackCreditSum As Double
    Public Property rollbackBonusSum As Double
    Public Property rollbackVatAmounts As RollbackVatAmount()
    Public Property correctionCount As Integer
    Public Property correctionSum As Double
    Public Property correctionCashSum As Double
    Public Property correctionCashlessSum As Double
    Public Property correctionPrepaymentSum As Double
    Public Property correctionCreditSum As Double
    Public Property correctionBonusSum As Double
    Public Property correctionVatAmounts As CorrectionVatAmount()
End Class
