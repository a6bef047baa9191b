Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the current sale or refund to one of two fiscal cash register services, Omnitech or
    ''' NBA, and saves the returned document result. All four public flows follow the same order.
    ''' Each one disables the form and shows a LoadingForm window. It then syncs totals, builds the
    ''' fiscal document, submits it and calls SaveFiscalDocumentResult with a label and a refund
    ''' flag. Refunds pass the documentid field into the document builder and need it to be
    ''' non-blank. NBA calls also get a cached login token and fail unless the register reports an
    ''' open shift. Any failure is logged, marks PaymentErrorShown, shows the cashier a message and
    ''' is rethrown.
    ''' </summary>
    Public Async Function omnitech_sale() As Task
        Dim loading As LoadingForm = Nothing
        Try
            ' The form is disabled before the first await, so the cashier cannot start a second
            ' submission while this one is pending; Finally re-enables it on every path, the
            ' rethrow included.
            Me.Enabled = False
            loading = New LoadingForm
            loading.Show()
            ' Totals are synced before the document is built, so the document carries the synced
            ' figures; Nothing means the document has no parent document.
            SyncSaleTotals(True)
            Dim document = BuildFiscalSaleDocument(Nothing)
            Dim register = GetOmnitechRegister()
            Dim docresult = Await register.CreateSaleAsync(document)
            SaveFiscalDocumentResult(docresult, "Omnitech", False)
        Catch ex As System.Exception
            PerakendeSatisLogger.Write(ex, "Omnitech satış uğursuz oldu.")
            PaymentErrorShown = True
            CustomMessageError.Show("Omnitech satış zamanı xəta baş verdi: " & ex.Message)
            ' Throw rethrows the original exception, so the caller still sees the failure after it
            ' has been logged and shown.
            Throw
        Finally
            ' Close is skipped when the window was never created or is already disposed.
            If loading IsNot Nothing AndAlso Not loading.IsDisposed Then loading.Close()
            Me.Enabled = True
        End Try
    End Function

    Public Async Function omnitech_moneyback() As Task
        Dim loading As LoadingForm = Nothing
        Try
            ' The check runs before the form is disabled, so a missing parent id fails before any
            ' loading window appears.
            If String.IsNullOrWhiteSpace(documentid) Then
                Throw New InvalidOperationException("Omnitech qaytarma üçün ana documentId boşdur.")
            End If
            Me.Enabled = False
            loading = New LoadingForm
            loading.Show()
            SyncSaleTotals(True)
            Dim document = BuildFiscalSaleDocument(documentid)
            Dim register = GetOmnitechRegister()
            Dim docresult = Await register.CreateSaleReturnAsync(document)
            SaveFiscalDocumentResult(docresult, "Omnitech iade", True)
        Catch ex As System.Exception
            PerakendeSatisLogger.Write(ex, "Omnitech qaytarma uğursuz oldu.")
            PaymentErrorShown = True
            CustomMessageError.Show("Omnitech qaytarma zamanı xəta baş verdi: " & ex.Message)
            Throw
        Finally
            If loading IsNot Nothing AndAlso Not loading.IsDisposed Then loading.Close()
            Me.Enabled = True
        End Try
    End Function

    ''' <summary>
    ''' Returns the token field when it is non-blank; otherwise logs in with the userpin, userad and
    ''' cashseri values of the current NbaayarBindingSource row and caches the result in token. If
    ''' LoginAsync throws, token is left unchanged, so the next call tries to log in again.
    ''' </summary>
    Private Async Function EnsureNbaAccessTokenAsync(register As NbaCashRegisterClient) As Task(Of String)
        If Not String.IsNullOrWhiteSpace(token) Then
            Return token
        End If

        token = Await register.LoginAsync(
            Convert.ToString(NbaayarBindingSource.Current("userpin")),
            Convert.ToString(NbaayarBindingSource.Current("userad")),
            Convert.ToString(NbaayarBindingSource.Current("cashseri")))
        Return token
    End Function

    Public Async Function nba_sale() As Task
        Dim loading As LoadingForm = Nothing
        Try
            Me.Enabled = False
            loading = New LoadingForm
            loading.Show()
            SyncSaleTotals(True)
            Dim document = BuildFiscalSaleDocument(Nothing)
            Dim register = CreateNbaRegister()
            Dim registerToken = Await EnsureNbaAccessTokenAsync(register)
            Dim shiftStatus = Await register.GetShiftStatusAsync(registerToken)
            ' A null status counts as a closed shift; this throw lands in the Catch below, so it
            ' is logged and shown like any other error and no document is sent.
            If shiftStatus Is Nothing OrElse Not shiftStatus.ShiftOpen Then
                Throw New InvalidOperationException("NBA kassasında növbə açıq deyil.")
            End If
            Dim docresult = Await register.SaleAsync(registerToken, document, BarStaticItem6.Text, barkodTextEdit.Text, NbaUsesLegacyPaymentFields())
            SaveFiscalDocumentResult(docresult, "NBA", False)
        Catch ex As System.Exception
            PerakendeSatisLogger.Write(ex, "NBA satış uğursuz oldu.")
            PaymentErrorShown = True
            CustomMessageError.Show("NBA satış zamanı xəta baş verdi: " & ex.Message)
            Throw
        Finally
            If loading IsNot Nothing AndAlso Not loading.IsDisposed Then loading.Close()
            Me.Enabled = True
        End Try
    End Function

    Public Async Function nba_moneyback() As Task
        Dim loading As LoadingForm = Nothing
        Try
            If String.IsNullOrWhiteSpace(documentid) Then
                Throw New InvalidOperationException("NBA qaytarma üçün əsas fiskal sənəd ID-si yoxdur.")
            End If
            Me.Enabled = False
            loading = New LoadingForm
            loading.Show()
            SyncSaleTotals(True)
            Dim document = BuildFiscalSaleDocument(documentid)
            Dim register = CreateNbaRegister()
            Dim registerToken = Await EnsureNbaAccessTokenAsync(register)
            Dim shiftStatus = Await register.GetShiftStatusAsync(registerToken)
            If shiftStatus Is Nothing OrElse Not shiftStatus.ShiftOpen Then
                Throw New InvalidOperationException("NBA kassasında növbə açıq deyil.")
            End If
            ' The refund uses MoneyBackAsync with the same token and arguments as the sale; True
            ' marks the saved result as a refund.
            Dim docresult = Await register.MoneyBackAsync(registerToken, document, BarStaticItem6.Text, barkodTextEdit.Text, NbaUsesLegacyPaymentFields())
            SaveFiscalDocumentResult(docresult, "NBA qaytarma", True)
        Catch ex As System.Exception
            PerakendeSatisLogger.Write(ex, "NBA qaytarma uğursuz oldu.")
            PaymentErrorShown = True
            CustomMessageError.Show("NBA qaytarma zamanı xəta baş verdi: " & ex.Message)
            Throw
        Finally
            If loading IsNot Nothing AndAlso Not loading.IsDisposed Then loading.Close()
            Me.Enabled = True
        End Try
    End Function

End Class
