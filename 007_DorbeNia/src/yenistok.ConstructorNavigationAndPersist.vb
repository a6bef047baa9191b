Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports DevExpress.XtraPrinting
Imports DorbeNia.DbProcesses.Connection
Imports DorbeNia.SelviRo.PermissionCatalog
Imports DevExpress.XtraEditors

Partial Public Class yenistok
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit

    Private _navigationStateProductId As Integer = -1
    ''' <summary>
    ''' The reference is ReadOnly, so any change to the navigation set has to change this list's
    ''' contents rather than replace the list.
    ''' </summary>
    Private ReadOnly _navigationProductIds As New List(Of Integer)()
    Private ReadOnly priceWarningLabel As New DevExpress.XtraEditors.LabelControl()
    Private ReadOnly icSayWarningLabel As DevExpress.XtraEditors.LabelControl
    Private _canViewAndEditProductPrices As Boolean = True
    Private WithEvents _plNetCopyEdit As DevExpress.XtraEditors.CalcEdit
    Private WithEvents _plBrutCopyEdit As DevExpress.XtraEditors.CalcEdit
    Private WithEvents _marginEdit As DevExpress.XtraEditors.CalcEdit
    Dim OrginalPicture As Image
    Private ReadOnly _isImageChanged As Boolean
    Dim barkod As String = 0

    ''' <summary>
    ''' InitializeComponent runs first because the three configuration calls that follow work on the
    ''' designer-created controls.
    ''' </summary>
    Public Sub New()
        ' Bu çağırış dizayner tərəfindən tələb olunur.
        InitializeComponent()
        ApplyProductPricePermission()
        ConfigureProductActionButtons()
        ConfigureInlinePriceWarning()
        ' InitializeComponent əməliyyatından sonra hər hansı əlavə kodu bura əlavə edin.
    End Sub

    ''' <summary>
    ''' The previous flag value is saved and restored in Finally, so nested calls keep the outer
    ''' suppression and an exception cannot leave the flag stuck. Example: the outer call sees False
    ''' and sets True, an inner call sees True and restores True on exit, and the outer call then
    ''' restores False.
    ''' </summary>
    Private Sub RunWithSavedProductActionButtonUpdatesDeferred(action As Action)
        Dim previousValue = _suppressSavedProductActionButtonUpdates
        _suppressSavedProductActionButtonUpdates = True
        Try
            action()
        Finally
            _suppressSavedProductActionButtonUpdates = previousValue
        End Try
    End Sub

    ''' <summary>
    ''' Fixed-list mode: navigation follows only the given ids, and database navigation is switched
    ''' off.
    ''' </summary>
    Public Sub ConfigureProductNavigation(productIds As IEnumerable(Of Integer), sourceControl As stoklarcontrol)
        _navigationSource = sourceControl
        _allowDatabaseProductNavigation = False
        SetProductNavigationIds(productIds)
        InvalidateProductNavigationState()
        UpdateSavedProductActionButtons()
    End Sub

    ''' <summary>
    ''' Database mode: no explicit ids are kept, and the source control is stored for navigation.
    ''' </summary>
    Public Sub ConfigureProductNavigationSource(sourceControl As stoklarcontrol)
        _navigationSource = sourceControl
        _allowDatabaseProductNavigation = True
        SetProductNavigationIds(Nothing)
        InvalidateProductNavigationState()
        UpdateSavedProductActionButtons()
    End Sub

    ''' <summary>
    ''' Both navigation buttons are disabled directly here instead of through
    ''' UpdateSavedProductActionButtons.
    ''' </summary>
    Public Sub ClearProductNavigation()
        _navigationSource = Nothing
        _allowDatabaseProductNavigation = False
        SetProductNavigationIds(Nothing)
        InvalidateProductNavigationState()
        SetProductNavigationButtons(False, False)
    End Sub

    ''' <summary>
    ''' When there is a current product id, the navigation context is rebuilt around it. Otherwise
    ''' the cached state is invalidated. The buttons are refreshed in either case.
    ''' </summary>
    Public Sub RefreshProductNavigationButtons()
        Dim currentProductId As Integer
        If TryGetCurrentProductId(currentProductId) Then
            EnsureProductNavigationContext(currentProductId)
        Else
            InvalidateProductNavigationState()
        End If
        UpdateSavedProductActionButtons()
    End Sub

    Public Sub LoadProductForExternalEdit(productIdValue As Object)
        ' Convert.ToString turns Nothing into an empty string, so a missing id reaches the
        ' ArgumentException below instead of failing later.
        Dim productId As String = Convert.ToString(productIdValue)
        If String.IsNullOrWhiteSpace(productId) Then
            Throw New ArgumentException("Məhsul id boşdur.", "productIdValue")
        End If

        ' Navigation is cleared before loading, so an externally opened product never steps
        ' through a list left from an earlier session.
        ClearProductNavigation()
        SimpleButton6.Enabled = True
        SimpleButton7.Enabled = True
        SimpleButton10.Enabled = True
        ' FillBy refills the product table with the row for this id. CInt throws if the id text is
        ' not a whole number.
        MehsulTableAdapter.FillBy(Setmehsul.mehsul, CInt(productId))
        ' Inner quantity editing is locked after loading, as it is after every save.
        SetIcSayLocked(True)
        UpdateSavedProductActionButtons()
    End Sub

    Private Sub ShowFormMessage(message As String)
        CustomMessageError.Show(message)
    End Sub

    ''' <summary>
    ''' The result is always False, so validation checks can return this call directly as their
    ''' failure result.
    ''' </summary>
    Private Function ShowValidationMessage(message As String, focusControl As Control) As Boolean
        ShowFormMessage(message)
        If focusControl IsNot Nothing Then
            focusControl.Focus()
        End If
        Return False
    End Function

    ''' <summary>
    ''' Checks run in the order name, unit, barcode, and stop at the first failure, which gets the
    ''' message and the focus. Text made only of whitespace counts as missing.
    ''' </summary>
    Private Function ValidateProductForSave() As Boolean
        If String.IsNullOrWhiteSpace(MehsulTextEdit.Text) Then
            Return ShowValidationMessage("Məhsul adı qeyd olunmayıb", MehsulTextEdit)
        End If

        If String.IsNullOrWhiteSpace(IdolcuSpinEdit.Text) Then
            Return ShowValidationMessage("Ölçü vahidi qeyd olunmayıb", IdolcuSpinEdit)
        End If

        If String.IsNullOrWhiteSpace(BarkodTextEdit.Text) Then
            Return ShowValidationMessage("Barkod qeyd olunmayıb", BarkodTextEdit)
        End If

        Return True
    End Function


    ''' <summary>
    ''' Settings are saved before product rows, all inside one deferral, so the saved-product
    ''' buttons are not updated while the save is half done.
    ''' </summary>
    Private Sub PersistProduct()
        RunWithSavedProductActionButtonUpdatesDeferred(Sub()
            ' EndEdit pushes the pending edit into the row first. Without it, GetChanges could
            ' miss the field that is still being edited.
            AyarBindingSource.EndEdit()
            Dim changes = Setmehsul.Ayar.GetChanges
            ' GetChanges returns Nothing when no settings row changed, and in that case the
            ' settings update is skipped.
            If changes IsNot Nothing Then
                AyarTableAdapter.Update(Setmehsul.Ayar)
            End If

            ilkherifboyuk()
            ' The product edit is committed only after ilkherifboyuk runs, so anything it writes
            ' to the bound fields is included in the update.
            MehsulBindingSource.EndEdit()
            ' The product update runs inside the audit session so that it uses the connection that
            ' carries the audit context.
            RunWithMehsulAuditSession(Sub()
                MehsulTableAdapter.Update(Setmehsul.mehsul)
            End Sub)
            SetIcSayLocked(True)
        End Sub)
    End Sub

    ''' <summary>
    ''' The connection is opened here only if it is not already open, and it is closed only if it
    ''' was opened here, so a caller's open connection stays open. Keeping the connection open
    ''' across both steps stops the adapter from opening a new connection of its own, which would
    ''' not carry the audit context set below.
    ''' </summary>
    Private Sub RunWithMehsulAuditSession(action As Action)
        Dim connection = MehsulTableAdapter.Connection
        Dim openedConnection = connection.State <> ConnectionState.Open
        If openedConnection Then
            connection.Open()
        End If

        Try
            ' The audit context is set on the open connection before the action runs, so every
            ' command in the action runs in that session.
            AuditSessionContext.SetForOpenConnection(connection)
            action()
        Finally
            If openedConnection Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is published when the binding source has no current row. The id comes from the bound
    ''' row, while the name and barcode come from the editor text.
    ''' </summary>
    Private Sub PublishCurrentProductIdentity()
        Dim currentRow = TryCast(MehsulBindingSource.Current, DataRowView)
        If currentRow Is Nothing Then Return

        ProductIdentityChangeNotifier.Publish(currentRow("id"), MehsulTextEdit.Text, BarkodTextEdit.Text)
    End Sub

End Class
