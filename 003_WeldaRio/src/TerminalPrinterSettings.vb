Imports System.Data.OleDb

''' <summary>
''' Holds the receipt and report printer names for one terminal id. Both names are trimmed, with
''' Nothing becoming empty, so neither is ever Nothing.
''' </summary>
Public NotInheritable Class TerminalPrinterSettings
    Public Sub New(id As Integer, receiptPrinter As String, reportPrinter As String)
        _TerminalId = id
        _ReceiptPrinterName = NormalizePrinterName(receiptPrinter)
        _ReportPrinterName = NormalizePrinterName(reportPrinter)
    End Sub

    Public ReadOnly Property TerminalId As Integer
    Public ReadOnly Property ReceiptPrinterName As String
    Public ReadOnly Property ReportPrinterName As String

    Private Shared Function NormalizePrinterName(value As String) As String
        Return If(value, String.Empty).Trim()
    End Function
End Class
