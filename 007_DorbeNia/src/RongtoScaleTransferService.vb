Imports System.Threading
Imports Newtonsoft.Json
''' <summary>
''' Owns the whole transfer: it checks every product first, then checks the network, connects,
''' clears the scale and sends the batches. Cancellation is checked between these steps. Once the
''' scale has been cleared, any later failure is reported as a possibly incomplete list on the
''' scale.
''' </summary>
Friend NotInheritable Class RongtoScaleTransferService
Inherits Object
''' <summary>
''' Sets how many payloads go into each DownloadPlu call. For example, 10 products are sent as 3
''' batches of 4, 4 and 2.
''' </summary>
Friend Const BatchSize As Integer = 4

Private ReadOnly _gateway As IRongtoScaleGateway
Private ReadOnly _availabilityProbe As IRongtoScaleAvailabilityProbe

Public Sub New()
Me.New(New RongtoNativeScaleGateway(), New RongtoScalePingProbe())
End Sub

Friend Sub New(gateway As IRongtoScaleGateway)
Me.New(gateway, New RongtoScalePingProbe())
End Sub

''' <summary>
''' Both dependencies are required. The other constructors pass their defaults in through this one.
''' </summary>
Friend Sub New(gateway As IRongtoScaleGateway, availabilityProbe As IRongtoScaleAvailabilityProbe)
If gateway Is Nothing Then Throw New ArgumentNullException("gateway")
If availabilityProbe Is Nothing Then Throw New ArgumentNullException("availabilityProbe")
_gateway = gateway
_availabilityProbe = availabilityProbe
End Sub

Public Function Transfer(ipAddress As String, products As IReadOnlyList(Of RongtoScalePlu), progress As IProgress(Of RongtoTransferProgress), cancellationToken As CancellationToken) As RongtoTransferResult
Dim address As String = RongtoScaleAddress.Normalize(ipAddress)
ValidateProducts(products)
Dim payloads As List(Of RongtoPluPayload) = BuildPayloads(products)
' VB's / operator gives a Double, so the ceiling rounds up: 10 / 4 = 2.5 becomes 3.
' ValidateProducts rejects an empty list, so there is always at least one batch.
Dim totalBatches As Integer = CInt(Math.Ceiling(payloads.Count / BatchSize))
' Counts the trimmed names longer than the 36-character limit that NormalizeProductName applies.
Dim truncatedNameCount As Integer = products.Where(Function(product) product.PluName IsNot Nothing AndAlso product.PluName.Trim().Length > 36).Count()

Report(progress, RongtoTransferStage.Preparing, 0, payloads.Count, 0, totalBatches, payloads.Count.ToString() & " məhsul tam göndərilməyə hazırlanıb.")
cancellationToken.ThrowIfCancellationRequested()

Report(progress, RongtoTransferStage.CheckingNetwork, 0, payloads.Count, 0, totalBatches, address & " ünvanının şəbəkə bağlantısı yoxlanır...")
_availabilityProbe.EnsureReachable(address, cancellationToken)
cancellationToken.ThrowIfCancellationRequested()

_gateway.LoadConfiguration()
_gateway.ConfigureCancellation(Function() cancellationToken.IsCancellationRequested)

Report(progress, RongtoTransferStage.Connecting, 0, payloads.Count, 0, totalBatches, address & " ünvanlı tərəziyə qoşulur...")

' These flags record how far the transfer got, so the catch and Finally blocks can choose the
' right message and decide whether to disconnect.
Dim connectionId As Integer = -1
Dim connected As Boolean = False
Dim completed As Boolean = False
Dim scaleCleared As Boolean = False
Dim sentCount As Integer = 0

Try
connectionId = _gateway.Connect(address)
connected = True
cancellationToken.ThrowIfCancellationRequested()

Report(progress, RongtoTransferStage.Clearing, 0, payloads.Count, 0, totalBatches, "Tərəzidəki əvvəlki PLU-lar silinir...")
_gateway.ClearPluData(connectionId)
' Set only after ClearPluData returns. From this point on, any failure means the scale's old list
' is already gone.
scaleCleared = True
Report(progress, RongtoTransferStage.Cleared, 0, payloads.Count, 0, totalBatches, "Tərəzidəki əvvəlki PLU-lar silindi. Tam siyahı göndərilir...")
cancellationToken.ThrowIfCancellationRequested()

For batchIndex As Integer = 0 To totalBatches - 1
cancellationToken.ThrowIfCancellationRequested()
Dim offset As Integer = batchIndex * BatchSize
' Handles the short final batch. With 10 products, batchIndex 2 gives offset 8 and count 2.
Dim count As Integer = Math.Min(BatchSize, payloads.Count - offset)
Dim batch As List(Of RongtoPluPayload) = payloads.GetRange(offset, count)
Dim productsJson As String = JsonConvert.SerializeObject(batch, Formatting.None)
_gateway.DownloadPlu(connectionId, productsJson, batchIndex)
Dim sentSoFar As Integer = offset + count
' Updated only after DownloadPlu returns, so it counts only batches the gateway accepted.
sentCount = sentSoFar
Report(progress, RongtoTransferStage.Sending, sentSoFar, payloads.Count, batchIndex + 1, totalBatches, String.Format("{0} / {1} məhsul göndərildi.", sentSoFar, payloads.Count))
Next

completed = True
Catch ex As OperationCanceledException
' Wraps the cancellation with whether the scale had been cleared and how many products were sent.
' The caller can then warn that the list may be incomplete.
Throw CreateCancellationException(ex, cancellationToken, scaleCleared, sentCount)
Catch ex As Exception
' If an ordinary exception arrives after cancellation was requested, it is treated as the SDK's
' response to the cancel check.
If cancellationToken.IsCancellationRequested Then
Dim canceled As New OperationCanceledException("Rongto SDK dayandırma sorğusuna cavab verdi.", ex, cancellationToken)
Throw CreateCancellationException(canceled, cancellationToken, scaleCleared, sentCount)
End If
' After the clear, the error message gets a warning and the sent and total counts.
If scaleCleared Then Throw CreateClearedScaleException(ex, sentCount, payloads.Count)
' Before the clear nothing has changed on the scale, so the original exception is rethrown
' unchanged.
Throw
Finally
If connected Then
' Works out the batches already sent. For example, 8 sent products give 2 batches.
Dim sentBatches As Integer = CInt(Math.Ceiling(sentCount / BatchSize))
Report(progress, RongtoTransferStage.Disconnecting, sentCount, payloads.Count, sentBatches, totalBatches, "Tərəzi bağlantısı bağlanır...")
Try
_gateway.Disconnect(connectionId)
Catch ex As Exception
' A disconnect failure is raised only after a full success. Otherwise it is swallowed so it does
' not replace the exception already on its way out.
If completed Then Throw
End Try
End If
End Try

Report(progress, RongtoTransferStage.Completed, payloads.Count, payloads.Count, totalBatches, totalBatches, "Göndərmə uğurla tamamlandı.")
' Reaching this line means every batch was sent, so SentCount is the full payload count.
Return New RongtoTransferResult With {.SentCount = payloads.Count, .TotalBatches = totalBatches, .TruncatedNameCount = truncatedNameCount}
End Function

Private Shared Function CreateCancellationException(innerException As OperationCanceledException, cancellationToken As CancellationToken, scaleWasCleared As Boolean, sentCount As Integer) As RongtoScaleTransferCanceledException
Dim message As String
If scaleWasCleared Then
message = String.Format("Göndərmə dayandırıldı. Tərəzi əvvəlcə təmizlənmişdi və {0} məhsul göndərilmişdi. Tərəzidə siyahı natamam ola bilər; tam göndərməni yenidən başladın.", sentCount)
Else
message = "Göndərmə dayandırıldı. Tərəzidəki əvvəlki PLU siyahısı silinməyib."
End If
Return New RongtoScaleTransferCanceledException(message, innerException, cancellationToken, scaleWasCleared, sentCount)
End Function

Private Shared Function CreateClearedScaleException(innerException As Exception, sentCount As Integer, totalCount As Integer) As RongtoScaleTransferException
' If the SDK error has a blank message, a generic text is used instead.
Dim errorText As String = If(String.IsNullOrWhiteSpace(innerException.Message), "Naməlum SDK xətası baş verdi.", innerException.Message)
Dim message As String = errorText & Environment.NewLine & Environment.NewLine & String.Format("DİQQƏT: tərəzidəki köhnə PLU-lar silinmişdi. {0} / {1} məhsul göndərildi; siyahı natamam ola bilər. Problemi aradan qaldırıb tam göndərməni yenidən başladın.", sentCount, totalCount)
' The True flag records that the scale had been cleared before the failure.
Return New RongtoScaleTransferException(message, innerException, True, sentCount)
End Function

''' <summary>
''' Expects ValidateProducts to have run first, because Code.Trim and NormalizeProductName would
''' throw on a null value. The fields the tool does not manage are always sent as zero.
''' </summary>
Friend Shared Function BuildPayloads(products As IReadOnlyList(Of RongtoScalePlu)) As List(Of RongtoPluPayload)
Dim payloads As New List(Of RongtoPluPayload)(products.Count)
For Each product As RongtoScalePlu In products
payloads.Add(New RongtoPluPayload With {
.PackageWeight = 0D,
.PackageType = 0,
.Message2 = 0,
.Message1 = 0,
.BarCode = product.BarcodeType,
.WeightUnit = product.WeightUnit,
.PluName = NormalizeProductName(product.PluName),
.LabelId = 0,
.Tolerance = 0,
.UnitPrice = ToScalePrice(product.UnitPrice),
.QtyUnit = product.QtyUnit,
.LFCode = product.LFCode,
.Rebate = 0,
.Deptment = product.Department,
.Tare = 0D,
.Code = product.Code.Trim(),
.ShelfDays = 0
})
Next
Return payloads
End Function

''' <summary>
''' Checks run in order and stop at the first failure. Each error message names the product's LFCode
''' and name. HashSet.Add returns False for a repeated LFCode, which catches duplicates.
''' </summary>
Friend Shared Sub ValidateProducts(products As IReadOnlyList(Of RongtoScalePlu))
If products Is Nothing OrElse products.Count = 0 Then Throw New RongtoScaleTransferException("Göndəriləcək məhsul yoxdur.")
Dim lfCodes As New HashSet(Of Integer)()
For Each product As RongtoScalePlu In products
If product Is Nothing Then Throw New RongtoScaleTransferException("Məhsul siyahısında boş qeyd var.")
If product.LFCode < 1 OrElse product.LFCode > 999999 Then Throw ProductError(product, "LFCode 1-999999 aralığında olmalıdır.")
If Not lfCodes.Add(product.LFCode) Then Throw ProductError(product, "Eyni LFCode siyahıda iki dəfə mövcuddur.")
If String.IsNullOrWhiteSpace(product.PluName) Then Throw ProductError(product, "məhsul adı boşdur.")
Dim parsedCode As Long
Dim code As String = If(product.Code, String.Empty).Trim()
' The trimmed code must be 1 to 10 digits, with no sign, and must parse as a Long.
If Not (code.Length <> 0 AndAlso code.Length <= 10) OrElse Not Long.TryParse(code, System.Globalization.NumberStyles.None, System.Globalization.CultureInfo.InvariantCulture, parsedCode) Then Throw ProductError(product, "məhsul kodu 1-10 rəqəmdən ibarət olmalıdır.")
' Only barcode types 7 and 9 are accepted. The messages name them as weighed and counted items,
' each with a fixed department and unit. Both types also limit the code to 5 characters.
If product.BarcodeType = 7 Then
If code.Length > 5 Then Throw ProductError(product, "çəki barkodu üçün məhsul kodu ən çox 5 rəqəm ola bilər.")
If product.Department <> 27 OrElse product.WeightUnit <> 4 Then Throw ProductError(product, "çəki məhsulu 27 departament və kiloqram ölçüsü ilə göndərilməlidir.")
ElseIf product.BarcodeType = 9 Then
If code.Length > 5 Then Throw ProductError(product, "ədədli barkod üçün məhsul kodu ən çox 5 rəqəm ola bilər.")
If product.Department <> 24 OrElse product.WeightUnit <> 9 Then Throw ProductError(product, "ədədli məhsul 24 departament və PCS ölçüsü ilə göndərilməlidir.")
Else
Throw ProductError(product, "yalnız barkod tipi 7 (çəki) və 9 (ədəd) göndərilə bilər.")
End If
' Runs the same conversion as BuildPayloads so the price rules cannot drift apart. Its error is
' reissued with the product named.
Try
ToScalePrice(product.UnitPrice)
Catch ex As RongtoScaleTransferException
Throw ProductError(product, ex.Message)
End Try
Next
End Sub

Private Shared Function ProductError(product As RongtoScalePlu, message As String) As RongtoScaleTransferException
Return New RongtoScaleTransferException(String.Format("PLU {0} ({1}): {2}", product.LFCode, If(product.PluName, String.Empty), message))
End Function

Private Shared Function NormalizeProductName(value As String) As String
Dim trimmed As String = value.Trim()
If Not (trimmed.Length > 36) Then
Return trimmed
Else
Return trimmed.Substring(0, 36)
End If
End Function

Private Shared Function ToScalePrice(value As Decimal) As Integer
If value < 0D Then Throw New RongtoScaleTransferException("Satış qiyməti mənfi ola bilməz.")
' Turns the price into hundredths and rounds midpoints away from zero. For example, 12.345 becomes
' 1234.5 and then 1235.
Dim scaled As Decimal = Decimal.Round(value * 100D, 0, MidpointRounding.AwayFromZero)
' The largest allowed value, 9999999, is a price of 99999.99.
If scaled > 9999999D Then Throw New RongtoScaleTransferException("Satış qiyməti tərəzinin icazə verdiyi həddi keçir.")
' The value is between 0 and 9999999, so it always fits in an Int32.
Return Decimal.ToInt32(scaled)
End Function

Private Shared Sub Report(progress As IProgress(Of RongtoTransferProgress), stage As RongtoTransferStage, sentCount As Integer, totalCount As Integer, batchIndex As Integer, totalBatches As Integer, message As String)
' Progress reporting is optional, so a null reporter is skipped.
If progress Is Nothing Then Return
progress.Report(New RongtoTransferProgress With {.Stage = stage, .SentCount = sentCount, .TotalCount = totalCount, .BatchIndex = batchIndex, .TotalBatches = totalBatches, .Message = message})
End Sub

''' <summary>
''' Newtonsoft serializes these property names as JSON keys for DownloadPlu. Renaming any of them,
''' including Deptment, changes the JSON sent to the scale.
''' </summary>
Friend NotInheritable Class RongtoPluPayload
Public Property PackageWeight As Decimal
Public Property PackageType As Integer
Public Property Message2 As Integer
Public Property Message1 As Integer
Public Property BarCode As Integer
Public Property WeightUnit As Integer
Public Property PluName As String
Public Property LabelId As Integer
Public Property Tolerance As Integer
Public Property UnitPrice As Integer
Public Property QtyUnit As Integer
Public Property LFCode As Integer
Public Property Rebate As Integer
Public Property Deptment As Integer
Public Property Tare As Decimal
Public Property Code As String
Public Property ShelfDays As Integer
End Class
End Class
