Imports System.Collections.Generic
Imports Newtonsoft.Json

Public Class KasSaleResponse
    <JsonProperty("data")>
    Public Property Data As KasSaleData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
    ''' <summary>
    ''' Filled from a top-level "DocumentId" key, separate from data.document_id. The two are
    ''' read independently and may differ or be empty.
    ''' </summary>
    <JsonProperty("DocumentId")>
    Public Property DocumentId As String
End Class

Public Class KasSaleData
    <JsonProperty("receiptId")>
    Public Property ReceiptId As String
    ''' <summary>
    ''' Decimal keeps the digits of the JSON number exactly, avoiding binary floating-point
    ''' rounding of the amount.
    ''' </summary>
    <JsonProperty("totalAmount")>
    Public Property TotalAmount As Decimal
    <JsonProperty("document_id")>
    Public Property DocumentId As String
    <JsonProperty("document_number")>
    Public Property DocumentNumber As Integer
    <JsonProperty("shift_document_number")>
    Public Property ShiftDocumentNumber As Integer
    <JsonProperty("short_document_id")>
    Public Property ShortDocumentId As String
    ''' <summary>
    ''' Elements are KasSaleItemResponse. If "items" is missing or null, this stays Nothing
    ''' rather than an empty list.
    ''' </summary>
    <JsonProperty("items")>
    Public Property Items As List(Of KasSaleItemResponse)
End Class
