Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Text
Imports System.IO
''' <summary>
''' Wraps one request type for the cash register. The constructor fixes the operation name and the
''' device's host and port, callers set Data, and ExecuteAsync posts it and returns the typed reply
''' or throws with a cashier-readable message.
''' </summary>
Friend Class CashRegisterCommand(Of TRequest As Class)
    Private _operationId As String
    Private _endpointAddress As String
    Private _port As Integer
    Private _isZmq As Boolean
    ''' <summary>
    ''' The operation id stored here is what ExecuteAsync sends as the "operation" field, and
    ''' EndpointAddress with Port make up the URL that is posted to.
    ''' </summary>
    Public Sub New(OperationId As String, EndpointAddress As String, Port As Integer, Optional IsZmq As Boolean = False)
        _operationId = OperationId
        _endpointAddress = EndpointAddress
        _port = Port
        _isZmq = IsZmq
    End Sub

    Public Event OnExecuting As EventHandler(Of EventArgs)
    Public Event OnExecuted As EventHandler(Of EventArgs)

    ''' <summary>
    ''' The payload sent under the request's "data" key; it is passed through as it stands, so a
    ''' Nothing value goes out as null.
    ''' </summary>
    <JsonProperty("data")> Public Property Data As TRequest


    ''' <summary>
    ''' Callers can read the operation id, but only the constructor sets it, so one command object
    ''' always targets one operation.
    ''' </summary>
    <JsonProperty("operationId")>
    Public Property OperationId As String
        Get
            Return _operationId
        End Get
        Private Set(value As String)
            _operationId = value
        End Set
    End Property

    ' Xəta formunu göstərən funksiya
    Private Sub ShowErrorForm(ByVal errorMessage As String, ByVal title As String)
        ' Yeni formu yaradın
        Dim errorform As New errorcashregister()

        ' Form başlığını quraşdır
        errorform.Text = title

        ' Xəta mesajını label-ə yaz
        errorform.LabelControl1.Text = errorMessage

        ' Formu modal olaraq göstər
        errorform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the text shown to the cashier from the device's error code and message. The message
    ''' check runs before the code lookup, so it wins whatever the code is. Because Contains is
    ''' called on message first, message must not be Nothing.
    ''' </summary>
    Public Function TranslateErrorMessage(code As Integer, message As String) As String
        ' A VAT-type error is recognised by its wording rather than by a code, and gets the full
        ' list of VAT types the device accepts.
        If message.Contains("Ədv tipi yanlışdı") Then
            Return "Ədv tipi yanlışdı. CashPos kassalarında dəstəklənən ƏDV tipləri aşağıdakı kimidir:" & Environment.NewLine &
               "1 - ƏDV 18%" & Environment.NewLine &
               "2 - Ticarət ƏDV-si 18%" & Environment.NewLine &
               "3 - ƏDV-dən azad" & Environment.NewLine &
               "5 - ƏDV 0%" & Environment.NewLine &
               "6 - Sadələşdirilmiş 2%" & Environment.NewLine &
               "7 - Sadələşdirilmiş 8%" & Environment.NewLine &
               "Lütfən, satış etdiyiniz məhsulun uyğun ƏDV tipini düzgün qeyd edin."
        End If
        ' Each known code maps to a fixed Azerbaijani hint, and the device's own message is
        ' dropped.
        Select Case code

            Case 503
                Return "Növbə bağlanmayıb. Lütfən, növbəni bağlayın və təkrar cəhd edin."

            Case 505
                Return "Əvvəlki sənəd nömrəsi yanlışdır. Növbəni açmaq mümkün deyil."

            Case 606
                Return "Yanlış valyuta adı. Valyuta dərəcəsini yoxlayın."

            Case 602
                Return "Sənədin vaxtı əvvəlkindən uzun olmalıdır."

            Case 1001
                Return "Giriş məlumatlarını yoxlayın və yenidən daxil olmağa cəhd edin."

            Case 1000
                Return "Zəhmət olmasa tokenin vaxtının keçmədiyini və düzgün olduğunu yoxlayın."

            Case 1003
                Return "Daxil etdiyiniz şifrə və ya istifadəçi adı səhvdir. Yenidən cəhd edin."

            Case 601
                Return "Kassa nömrəsi şirkət sertifikatındakı dəyərlə uyğun gəlmir. Sertifikat məlumatlarını yoxlayın."

            Case 501
                Return "Seçilmiş sənəd növünü yenidən nəzərdən keçirin."

            Case 1201
                Return "Əməliyyat ID-sini düzgün daxil edin."

            Case 604
                Return "Çap cihazının işlək vəziyyətdə olduğuna əmin olun."

            Case 613
                Return "Yanlış ƏDV məbləği cəmi. ƏDV məbləğini yenidən yoxlayın."

            Case 610
                Return "Məhsul siyahısı boşdur. Məhsulları əlavə edib yenidən cəhd edin."

            Case 607
                Return "Yanlış ümumi məbləğ. Hesablama məbləğini yoxlayın və yenidən cəhd edin."

            Case 702
                Return "İnternet bağlantınızı yoxlayın və yenidən cəhd edin."

            Case 1200
                Return "Əməliyyat ID-sini və proqram versiyasını yoxlayın və yenidən cəhd edin."

            Case 1300
                Return "Proqramın versiyası köhnədir. Zəhmət olmasa, proqramı yeniləyin."

            Case 1301
                Return "İstifadə edilən proqram versiyası sistemlə uyğun gəlmir. Proqramın ən son versiyasını quraşdırın."

            Case 110
                Return "Kassa cihazının yaddaşı doludur. Yaddaşı boşaltmaq üçün lazımi tədbirlər alın."

            Case 632
                Return "Kredit və ya qabaqcadan ödəniş məbləği icazə verilmir. Ödəniş tipini yenidən nəzərdən keçirin."

            Case 230
                Return "Nəzarət lentinin yaddaşı dolub. Lent yaddaşını boşaldın və yenidən cəhd edin."

            Case 253
                Return "Kassa cihazının yaddaşı dolub. Yaddaşı boşaltmaq üçün köhnə sənədləri silin."

            Case 1119
                Return "Faylın oxunması və ya yazılması zamanı səhv baş verib. Zəhmət olmasa, fayl icazələrini və yaddaş boşluğunu yoxlayın."

            Case 1120
                Return "Fiscal Driver-ın silinməsinə icazə verilmir. Məhsul adlarını daxil edin və yenidən cəhd edin."

            Case 1121
                Return "Sertifikatın seriya nömrəsi çıxarıla bilmir. Sertifikatı yenidən yoxlayın və ya texniki dəstəyə müraciət edin."

            Case 1203
                Return "Yanlış sənəd növü daxil edilib. Düzgün sənəd növünü seçib yenidən cəhd edin."

            Case 1204
                Return "Zaman formatı yanlışdır. Doğru formatı istifadə edin və yenidən cəhd edin."

            Case 1205
                Return "Sənəd yaradıldı, lakin məhsul adları düzgün işlənmədi. Məhsul adlarını düzəldin və yenidən yoxlayın."

            Case 1206
                Return "Məhsul adında icazəsiz simvollar var. Məhsul adlarını düzgün daxil edin."

            ' Unknown codes keep the device's text, so code 999 with message "x" becomes "Xəta
            ' Kodu: 999 |  x".
            Case Else
                Return $"Xəta Kodu: {code} |  {message}"
        End Select
    End Function

    ''' <summary>
    ''' Appends one sent or received JSON record to Log\LogJson.json under the application folder,
    ''' then trims the file. The message must be valid JSON, because JToken.Parse throws otherwise
    ''' and nothing gets written.
    ''' </summary>
    Private Sub AddToLog(message As String, response As Boolean)
        ' Log faylının tam yolunu təmin et
        Dim logFolderPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Log")

        ' Log qovluğu yoxdursa, onu yarat
        If Not Directory.Exists(logFolderPath) Then
            Directory.CreateDirectory(logFolderPath)
        End If

        ' Log faylının tam yolu
        Dim logFilePath As String = Path.Combine(logFolderPath, "LogJson.json")

        ' JSON mesajını formatla (şifrə və tokenlər gizlədilir)
        Dim parsedJson As Newtonsoft.Json.Linq.JToken = Newtonsoft.Json.Linq.JToken.Parse(message)
        ' Only objects and arrays can hold properties, so a bare JSON value skips the masking
        ' step.
        Dim jsonContainer As Newtonsoft.Json.Linq.JContainer = TryCast(parsedJson, Newtonsoft.Json.Linq.JContainer)
        If jsonContainer IsNot Nothing Then
            ' ToList takes a snapshot before any value is replaced, so the loop never walks a tree
            ' it is changing. Descendants reaches nested properties too, so a password inside
            ' "data", such as a login payload, is masked as well as the outer one. Matching is
            ' exact and case-sensitive.
            For Each prop As Newtonsoft.Json.Linq.JProperty In jsonContainer.Descendants().OfType(Of Newtonsoft.Json.Linq.JProperty)().ToList()
                If prop.Name = "password" OrElse prop.Name = "access_token" Then
                    prop.Value = New Newtonsoft.Json.Linq.JValue("***")
                End If
            Next
        End If
        ' Indented output puts each property on its own line, which keeps the log easy to read.
        Dim formattedJson As String = parsedJson.ToString(Formatting.Indented)

        ' Əlavə ediləcək məlumatları təyin et
        Dim textToAppend As String
        ' The response flag picks the header. Only received records end with the dashed separator.
        If response Then
            textToAppend = $"**********CASHPOS SUNMU KASSADAN CAVAB ALINDI **********{Environment.NewLine}" &
                       $"TARİX: [{DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}]{Environment.NewLine}" &
                        formattedJson & Environment.NewLine &
                       "-----------------------------------------" & Environment.NewLine
        Else
            textToAppend = $"**********CACHPOS KASSAYA MƏLUMAT GÖNDƏRİLDİ **********{Environment.NewLine}" &
                       $"TARİX: [{DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")}]{Environment.NewLine}" &
                       formattedJson & Environment.NewLine
        End If

        ' Mesajı log faylına əlavə et
        File.AppendAllText(logFilePath, textToAppend & Environment.NewLine)

        ' Mövcud log məlumatlarını oxu
        Dim logContent As String = File.ReadAllText(logFilePath)

        ' Log məlumatlarını "**********" işarəsinə görə ayır
        Dim logEntries As String() = logContent.Split(New String() {"**********"}, StringSplitOptions.RemoveEmptyEntries)

        ' Əgər 200-dən çox mesaj varsa, son 100 mesajı saxla
        If logEntries.Length > 200 Then
            ' Each record's header is wrapped in the ten-asterisk marker on both sides, so one
            ' record splits into two pieces: the title, then the date and JSON. With 101 records
            ' there are 202 pieces, so Skip(102) keeps the last 100 pieces, which is the last 50
            ' whole records, starting on a title. This only holds while no logged JSON contains
            ' the marker.
            Dim recentEntries As String() = logEntries.Skip(logEntries.Length - 100).ToArray()

            ' Yeni log məlumatlarını yaz
            Dim newContent As New StringBuilder()
            For Each entry In recentEntries
                ' The split removed the markers, so putting one back in front of every piece
                ' restores each record's original layout.
                newContent.Append("**********")
                newContent.Append(entry)
            Next

            ' Yeni məlumatları fayla yaz
            File.WriteAllText(logFilePath, newContent.ToString())
        End If
    End Sub
    ''' <summary>
    ''' Sends the command to the cash register as JSON and returns its response
    ''' </summary>
    Public Async Function ExecuteAsync(Of TResponse As Class)(Optional TimeOutInSeconds As Integer = 10) As Task(Of ResponseModel(Of TResponse))
        ' The outer envelope has the shape {"data", "operation", "username", "password"}. The
        ' password field is masked by AddToLog before anything is written to the log.
        Dim jsonRequest = New RequestModel(Of TRequest) With {
                .operation = _operationId,
                .Data = Data,
                .UserName = "username",
                .Password = "password"
            }

        ' The request is logged before it is sent, so it appears in the log even when the POST
        ' fails.
        Dim json As String = JsonConvert.SerializeObject(jsonRequest)

        ' Json loq faylına Yaz

        AddToLog(json, False)

        Try


            ' Every call opens its own HttpClient and disposes it when the Using block ends.
            Using client As New HttpClient()
                If TimeOutInSeconds > 0 Then
                    client.Timeout = TimeSpan.FromSeconds(TimeOutInSeconds)
                End If
                Dim content As New StringContent(json, Encoding.UTF8, "application/json")


                Dim response As HttpResponseMessage = Await client.PostAsync($"http://{_endpointAddress}:{_port}", content)
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                ' With NullValueHandling.Ignore, nulls in the reply leave the model's property
                ' defaults in place. An empty body gives Nothing, and reading Code on it then ends
                ' up in the Catch below.
                Dim responseJson = JsonConvert.DeserializeObject(Of ResponseModel(Of TResponse))(responseContent, New JsonSerializerSettings With {
                  .NullValueHandling = NullValueHandling.Ignore,
                  .DateFormatString = "yyyy-MM-ddThh:mm:ssZ"
                  })

                ' Add To Log 
                Try
                    AddToLog(responseContent, True)
                Catch
                End Try
                ' daha sonra cavab yoxlanılır əgər error yoxdursa cavab qaytarır əks-halda xəta atır.

                If responseJson.Code <> 0 Then

                    ' Code 0 means success. Any other code turns into the translated cashier text,
                    ' which becomes the exception message.
                    Dim _ex As String = TranslateErrorMessage(responseJson.Code, responseJson.Message)

                    Throw New Exception(_ex)
                End If
                Return responseJson

            End Using

        Catch ex As Exception
            ' Every failure, whether network, parsing or a device error code, reaches the
            ' caller as a plain Exception that carries only the original message text.
            Throw New Exception(ex.Message)
        End Try


    End Function


End Class


''' <summary>
''' This is the wire envelope that ExecuteAsync serializes. The JsonProperty names fix the lowercase
''' keys the device expects.
''' </summary>
Class RequestModel(Of TRequest As Class)
    <JsonProperty("data")>
    Public Property Data As TRequest

    <JsonProperty("operation")>
    Public Property operation As String

    <JsonProperty("username")>
    Public Property UserName As String

    <JsonProperty("password")>
    Public Property Password As String

End Class

''' <summary>
''' Payload for a deposit document. The access_token key here is one of the two names masked in the
''' log.
''' </summary>
Class depositparametrs
    <JsonProperty("access_token")>
    Public Property AccessToken As String

    <JsonProperty("doc_type")>
    Public Property DocType As String


    <JsonProperty("data")>
    Public Property Data As DepositData
End Class
''' <summary>
''' Payload for a withdrawal document, with the same keys as the deposit payload, so the device
''' tells them apart by doc_type and the operation name.
''' </summary>
Class Withdrawparametrs
    <JsonProperty("access_token")>
    Public Property AccessToken As String

    <JsonProperty("doc_type")>
    Public Property DocType As String

    <JsonProperty("data")>
    Public Property Data As Withdrawdata
End Class
''' <summary>
''' The amount starts at 0 and the currency at "AZN", so fields left unset still serialize with
''' these values.
''' </summary>
Class DepositData
    <JsonProperty("sum")>
    Public Property sum As Decimal = 0D

    <JsonProperty("cashierName")>
    Public Property cashierName As String

    <JsonProperty("currency")>
    Public Property Currency As String = "AZN"


End Class
''' <summary>
''' This has the same defaults and keys as DepositData, so the two JSON bodies differ only in the
''' values set.
''' </summary>
Class Withdrawdata
    <JsonProperty("sum")>
    Public Property sum As Decimal = 0D

    <JsonProperty("cashierName")>
    Public Property cashierName As String

    <JsonProperty("currency")>
    Public Property Currency As String = "AZN"


End Class

''' <summary>
''' Login payload. Its "password" key is masked in the log because the masking search reaches nested
''' properties.
''' </summary>
Friend Class LoginParameters
    <JsonProperty("password")>
    Public Property password As String

    <JsonProperty("username")>
    Public Property username As String

    <JsonProperty("cashregister_factory_number")>
    Public Property CashregisterFactoryNumber As String
End Class
