Imports Net.Codecrete.QrCodeGenerator

''' <summary>
''' Static helper that turns a QR symbol into a black-on-white bitmap with a white border (quiet
''' zone) around it; the private constructor stops anyone from creating an instance.
''' </summary>
Public NotInheritable Class QrCodeBitmapRenderer
    ''' <summary>
    ''' Border width in modules, used when the caller gives no border and also when Render is passed
    ''' a negative one.
    ''' </summary>
    Public Const DefaultBorderModules As Integer = 4

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Null, empty or whitespace-only payloads are rejected before encoding, so Render never
    ''' receives an empty symbol from this path.
    ''' </summary>
    Public Shared Function RenderText(payload As String, targetSize As Integer, Optional borderModules As Integer = DefaultBorderModules) As Bitmap
        If String.IsNullOrWhiteSpace(payload) Then
            Throw New ArgumentException("QR payload is empty.", NameOf(payload))
        End If

        Dim qr = QrCode.EncodeText(payload, QrCode.Ecc.Quartile)
        Return Render(qr, targetSize, borderModules)
    End Function

    ''' <summary>
    ''' Each module becomes a square of whole pixels, so the image side is (qr.Size + 2 × border) ×
    ''' scale. It may be smaller than targetSize, or larger when targetSize is below the module
    ''' count. Example: qr.Size 25 and border 4 give 33 modules; targetSize 200 gives 200/33 = 6.06,
    ''' floored to 6, so the image is 198 px. targetSize 20 floors to 0, is raised to 1, and gives
    ''' 33 px.
    ''' </summary>
    Public Shared Function Render(qr As QrCode, targetSize As Integer, Optional borderModules As Integer = DefaultBorderModules) As Bitmap
        If qr Is Nothing Then
            Throw New ArgumentNullException(NameOf(qr))
        End If

        If borderModules < 0 Then
            borderModules = DefaultBorderModules
        End If

        targetSize = Math.Max(1, targetSize)

        Dim totalModules = qr.Size + borderModules * 2
        Dim scale = Math.Max(1, CInt(Math.Floor(targetSize / totalModules)))
        Dim imageSize = totalModules * scale
        Dim bitmap As New Bitmap(imageSize, imageSize)

        Using canvas = Graphics.FromImage(bitmap)
            ' The white fill serves as both the light modules and the quiet zone, so only dark
            ' modules are drawn.
            canvas.Clear(Color.White)

            Using darkBrush As New SolidBrush(Color.Black)
                For y = 0 To qr.Size - 1
                    For x = 0 To qr.Size - 1
                        If qr.GetModule(x, y) Then
                            ' Every module is shifted by the border width so the quiet zone stays
                            ' white on all four sides.
                            canvas.FillRectangle(darkBrush, (x + borderModules) * scale, (y + borderModules) * scale, scale, scale)
                        End If
                    Next
                Next
            End Using
        End Using

        ' The bitmap goes to the caller, who must dispose of it.
        Return bitmap
    End Function
End Class

Public NotInheritable Class HostingQrPayloadBuilder
    Private Sub New()
    End Sub

    ''' <summary>
    ''' All ByRef outputs are reset first, so a False result always leaves payload and databaseName
    ''' empty, and message holds the status text to show. The result trims trailing slashes from the
    ''' URL, adds exactly one slash, and percent-encodes the catalog name, so a space in the name
    ''' becomes %20.
    ''' </summary>
    Public Shared Function TryBuild(publicUrl As String, ByRef payload As String, ByRef databaseName As String, ByRef message As String) As Boolean
        payload = ""
        databaseName = ""
        message = ""

        Dim normalizedUrl = NormalizePublicUrl(publicUrl)
        If String.IsNullOrWhiteSpace(normalizedUrl) Then
            message = "Xarici ünvan hazır deyil."
            Return False
        End If

        If Not DbConnectionStore.Exists(Nothing) Then
            message = "Verilənlər bazası bağlantısı tapılmadı."
            Return False
        End If

        ' Any exception from reading or parsing the stored connection string becomes a False
        ' result with a message instead of being thrown.
        Try
            Dim connectionString = DbConnectionStore.ReadConnectionString(Nothing, False)
            Dim builder As New SqlClient.SqlConnectionStringBuilder(connectionString)
            databaseName = If(builder.InitialCatalog, "").Trim()
        Catch ex As Exception
            message = "Verilənlər bazası adı oxunmadı."
            Return False
        End Try

        If String.IsNullOrWhiteSpace(databaseName) Then
            message = "Verilənlər bazası adı boşdur."
            Return False
        End If

        payload = normalizedUrl.TrimEnd("/"c) & "/" & Uri.EscapeDataString(databaseName)
        message = "Hazır"
        Return True
    End Function

    Private Shared Function NormalizePublicUrl(publicUrl As String) As String
        If String.IsNullOrWhiteSpace(publicUrl) Then
            Return ""
        End If

        Dim trimmed = publicUrl.Trim()
        If trimmed = "-" Then
            Return ""
        End If

        If String.Equals(trimmed, "Token servisi yoxdur", StringComparison.OrdinalIgnoreCase) Then
            Return ""
        End If

        If trimmed.IndexOf("hazır deyil", StringComparison.OrdinalIgnoreCase) >= 0 Then
            Return ""
        End If

        If trimmed.StartsWith("http://", StringComparison.OrdinalIgnoreCase) OrElse trimmed.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
            Return trimmed
        End If

        Return "https://" & trimmed
    End Function
End Class
