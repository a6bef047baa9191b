Imports System.Globalization

''' <summary>
''' Dialog that either records a new cash transfer (parameterless constructor) or edits an existing
''' one identified by its movement id. After a successful save it sets DialogResult to OK and
''' exposes FocusMovementId to the caller.
''' </summary>
Public Class kassakocurme
    Private ReadOnly transferService As New KassaTransferService()
    ''' <summary>
    ''' When this has a value the form is in edit mode: Load fills the fields from the stored
    ''' transfer, and the save button calls UpdateTransfer instead of Transfer.
    ''' </summary>
    Private ReadOnly editMovementId As Integer?
    ''' <summary>
    ''' RefreshBalances caches both balances so that amount changes can recompute the preview
    ''' without another service call. The Loaded flags tell UpdateProjectedBalances whether a cached
    ''' value is real or only the 0 fallback.
    ''' </summary>
    Private fromCashboxBalance As Decimal = 0D
    Private toCashboxBalance As Decimal = 0D
    Private fromBalanceLoaded As Boolean = False
    Private toBalanceLoaded As Boolean = False

    ''' <summary>
    ''' Stays 0 unless a save succeeds. Edit mode keeps the edited id, and a new transfer takes the
    ''' outgoing movement id from the service result.
    ''' </summary>
    Private focusMovementIdValue As Integer = 0
    Public ReadOnly Property FocusMovementId As Integer
        Get
            Return focusMovementIdValue
        End Get
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Me.New() runs InitializeComponent before the id is stored. editMovementId is ReadOnly, so it
    ''' can only be assigned here.
    ''' </summary>
    Public Sub New(ByVal movementId As Integer)
        Me.New()
        editMovementId = movementId
    End Sub

    Private Sub kassakocurme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set to now first; in edit mode LoadTransferForEdit overwrites it with the stored date.
        TransferDatePicker.Value = DateTime.Now
        LoadCashboxes()
        ' Edit data is loaded after LoadCashboxes so that both combo boxes already have data
        ' sources and SelectedValue can match the stored cashbox ids.
        If editMovementId.HasValue Then
            LoadTransferForEdit()
        End If
    End Sub

    Private Sub LoadCashboxes()
        Dim cashboxes As List(Of KassaTransferCashbox)

        Try
            cashboxes = transferService.LoadCashboxes()
            FromCashboxComboBox.DisplayMember = "Name"
            FromCashboxComboBox.ValueMember = "Id"
            ' Each combo box gets its own copy of the list. If both were bound to one list
            ' instance they would share a binding position, so choosing the sender would also move
            ' the receiver.
            FromCashboxComboBox.DataSource = New List(Of KassaTransferCashbox)(cashboxes)

            ToCashboxComboBox.DisplayMember = "Name"
            ToCashboxComboBox.ValueMember = "Id"
            ToCashboxComboBox.DataSource = New List(Of KassaTransferCashbox)(cashboxes)

            ' The defaults are the first and second cashbox, so the pair starts out different.
            ' With fewer than two cashboxes saving is disabled.
            If cashboxes.Count > 1 Then
                FromCashboxComboBox.SelectedIndex = 0
                ToCashboxComboBox.SelectedIndex = 1
                TransferButtonControl.Enabled = True
            Else
                TransferButtonControl.Enabled = False
                MessageBox.Show("Transfer üçün ən azı iki kassa olmalıdır.", "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Runs even with fewer than two cashboxes, so a single cashbox still shows its
            ' balance.
            RefreshBalances()
        Catch ex As Exception
            TransferButtonControl.Enabled = False
            MessageBox.Show(ex.Message, "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CashboxSelectionChanged(sender As Object, e As EventArgs) Handles FromCashboxComboBox.SelectedIndexChanged,
                                                                                ToCashboxComboBox.SelectedIndexChanged
        RefreshBalances()
    End Sub

    Private Sub AmountNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles AmountNumericUpDown.ValueChanged
        UpdateProjectedBalances()
    End Sub

    Private Sub RefreshBalances()
        Try
            ' If either service call throws, the Catch resets both flags and both labels,
            ' whichever side failed.
            fromBalanceLoaded = LoadSelectedCashboxBalance(FromCashboxComboBox, fromCashboxBalance)
            toBalanceLoaded = LoadSelectedCashboxBalance(ToCashboxComboBox, toCashboxBalance)
            UpdateProjectedBalances()
        Catch
            fromBalanceLoaded = False
            toBalanceLoaded = False
            FromBalanceValueLabel.Text = "Mövcud: -"
            ToBalanceValueLabel.Text = "Mövcud: -"
            TransferPreviewLabel.Text = "Kassa qalığı oxunmadı."
        End Try
    End Sub

    ''' <summary>
    ''' Returns False with balance 0 when no valid id is selected, without calling the service.
    ''' Service exceptions propagate to RefreshBalances.
    ''' </summary>
    Private Function LoadSelectedCashboxBalance(ByVal comboBox As ComboBox, ByRef balance As Decimal) As Boolean
        Dim cashboxId As Integer

        If Not TryGetSelectedCashboxId(comboBox, cashboxId) Then
            balance = 0D
            Return False
        End If

        balance = transferService.GetCashboxBalance(cashboxId)
        Return True
    End Function

    ''' <summary>
    ''' Example: sender 500, receiver 120, amount 200 gives 300 and 320. An amount of 600 gives -100
    ''' for the sender, which is shown in Firebrick. Projections are always computed but only
    ''' displayed for sides whose balance loaded.
    ''' </summary>
    Private Sub UpdateProjectedBalances()
        Dim amount As Decimal = AmountNumericUpDown.Value
        Dim projectedFromBalance As Decimal = fromCashboxBalance - amount
        Dim projectedToBalance As Decimal = toCashboxBalance + amount

        If fromBalanceLoaded Then
            FromBalanceValueLabel.Text = BuildBalanceText(fromCashboxBalance, projectedFromBalance)
            FromBalanceValueLabel.ForeColor = If(projectedFromBalance < 0D, Color.Firebrick, Color.FromArgb(45, 96, 45))
        Else
            FromBalanceValueLabel.Text = "Mövcud: -"
            FromBalanceValueLabel.ForeColor = SystemColors.ControlDarkDark
        End If

        If toBalanceLoaded Then
            ToBalanceValueLabel.Text = BuildBalanceText(toCashboxBalance, projectedToBalance)
            ' The receiving side only increases, so it is always shown in green.
            ToBalanceValueLabel.ForeColor = Color.FromArgb(45, 96, 45)
        Else
            ToBalanceValueLabel.Text = "Mövcud: -"
            ToBalanceValueLabel.ForeColor = SystemColors.ControlDarkDark
        End If

        ' The preview needs both balances and a positive amount. With amount 0 the hint text is
        ' restored.
        If fromBalanceLoaded AndAlso toBalanceLoaded AndAlso amount > 0D Then
            TransferPreviewLabel.Text = "Transferdən sonra: " & GetSelectedCashboxName(FromCashboxComboBox) & " = " & FormatMoney(projectedFromBalance) & "  |  " & GetSelectedCashboxName(ToCashboxComboBox) & " = " & FormatMoney(projectedToBalance)
            TransferPreviewLabel.ForeColor = If(projectedFromBalance < 0D, Color.Firebrick, Color.FromArgb(64, 64, 64))
        Else
            TransferPreviewLabel.Text = "Məbləği yazdıqda transferdən sonrakı vəziyyət burada görünəcək."
            TransferPreviewLabel.ForeColor = Color.FromArgb(90, 90, 90)
        End If
    End Sub

    Private Function BuildBalanceText(ByVal currentBalance As Decimal, ByVal projectedBalance As Decimal) As String
        Return "Mövcud: " & FormatMoney(currentBalance) & "    Transferdən sonra: " & FormatMoney(projectedBalance)
    End Function

    Private Function FormatMoney(ByVal value As Decimal) As String
        ' N3 matches the three decimal places of the amount box, and the current culture supplies
        ' the separators.
        Return value.ToString("N3", CultureInfo.CurrentCulture)
    End Function

    Private Function GetSelectedCashboxName(ByVal comboBox As ComboBox) As String
        ' Falls back to the combo box text when the item is not a KassaTransferCashbox or its name
        ' is blank.
        Dim selectedCashbox As KassaTransferCashbox = TryCast(comboBox.SelectedItem, KassaTransferCashbox)

        If selectedCashbox IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(selectedCashbox.Name) Then
            Return selectedCashbox.Name
        End If

        Return comboBox.Text
    End Function

    ''' <summary>
    ''' Assigning SelectedValue and Value raises the change handlers, so balances are refreshed
    ''' along the way. The final RefreshBalances makes sure the labels reflect the fully loaded
    ''' pair.
    ''' </summary>
    Private Sub LoadTransferForEdit()
        Dim transfer As KassaTransferDetails
        transfer = transferService.LoadTransferByMovementId(editMovementId.Value)
        FromCashboxComboBox.SelectedValue = transfer.FromCashboxId
        ToCashboxComboBox.SelectedValue = transfer.ToCashboxId
        AmountNumericUpDown.Value = transfer.Amount
        TransferDatePicker.Value = transfer.TransferDate
        NoteTextBox.Text = transfer.Note
        TransferButtonControl.Text = "Yadda saxla"
        Text = "Kassalar arası transfer - " & transfer.TransferNumber
        RefreshBalances()
    End Sub

    Private Sub TransferButtonControl_Click(sender As Object, e As EventArgs) Handles TransferButtonControl.Click
        Dim result As KassaTransferResult

        Try
            ' ValidateInput shows its own message and focuses the offending control, so returning
            ' here leaves the dialog open.
            If Not ValidateInput() Then
                Return
            End If

            ' GetSelectedCashboxId throws InvalidOperationException for a non-positive or
            ' unparsable id. The Catch below shows it like any service error.
            Dim request As New KassaTransferRequest() With {
                .FromCashboxId = GetSelectedCashboxId(FromCashboxComboBox),
                .ToCashboxId = GetSelectedCashboxId(ToCashboxComboBox),
                .Amount = AmountNumericUpDown.Value,
                .TransferDate = TransferDatePicker.Value,
                .Note = NoteTextBox.Text,
                .UserId = GetCurrentUserId()
            }

            ' If the service throws, the message box is shown and DialogResult stays unset, so the
            ' user can correct the input and retry.
            If editMovementId.HasValue Then
                result = transferService.UpdateTransfer(editMovementId.Value, request)
                focusMovementIdValue = editMovementId.Value
                MessageBox.Show("Transfer yeniləndi. Əməliyyat No: " & result.TransferNumber, "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                result = transferService.Transfer(request)
                focusMovementIdValue = result.OutgoingMovementId
                MessageBox.Show("Transfer tamamlandı. Əməliyyat No: " & result.TransferNumber, "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' OK is set only after the service call returns, so a caller that sees OK can rely on
            ' FocusMovementId.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function ValidateInput() As Boolean
        If FromCashboxComboBox.SelectedValue Is Nothing Then
            MessageBox.Show("Göndərən kassa seçilməyib.", "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            FromCashboxComboBox.Focus()
            Return False
        End If

        If ToCashboxComboBox.SelectedValue Is Nothing Then
            MessageBox.Show("Qəbul edən kassa seçilməyib.", "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ToCashboxComboBox.Focus()
            Return False
        End If

        ' Identical ids are rejected because sender and receiver must differ.
        If GetSelectedCashboxId(FromCashboxComboBox) = GetSelectedCashboxId(ToCashboxComboBox) Then
            MessageBox.Show("Göndərən və qəbul edən kassa eyni ola bilməz.", "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ToCashboxComboBox.Focus()
            Return False
        End If

        ' The control's minimum is 0, so this check rejects exactly a zero amount.
        If AmountNumericUpDown.Value <= 0D Then
            MessageBox.Show("Transfer məbləği sıfırdan böyük olmalıdır.", "Kassalar arası transfer", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            AmountNumericUpDown.Focus()
            Return False
        End If

        Return True
    End Function

    Private Function GetSelectedCashboxId(ByVal comboBox As ComboBox) As Integer
        Dim cashboxId As Integer

        If Not TryGetSelectedCashboxId(comboBox, cashboxId) Then
            Throw New InvalidOperationException("Kassa seçilməyib.")
        End If

        Return cashboxId
    End Function

    ''' <summary>
    ''' Accepts SelectedValue either as a KassaTransferCashbox or as any value that converts to an
    ''' integer. For example, 7 yields True and 7, while 0, -3 or "abc" yield False. Non-positive
    ''' ids count as not selected.
    ''' </summary>
    Private Function TryGetSelectedCashboxId(ByVal comboBox As ComboBox, ByRef cashboxId As Integer) As Boolean
        cashboxId = 0

        ' SelectedValue is Nothing when the list is empty or nothing is selected.
        If comboBox.SelectedValue Is Nothing OrElse comboBox.SelectedValue Is DBNull.Value Then
            Return False
        End If

        Dim selectedCashbox As KassaTransferCashbox = TryCast(comboBox.SelectedValue, KassaTransferCashbox)

        If selectedCashbox IsNot Nothing Then
            cashboxId = selectedCashbox.Id
            Return cashboxId > 0
        End If

        Return Integer.TryParse(Convert.ToString(comboBox.SelectedValue, CultureInfo.InvariantCulture), cashboxId) AndAlso cashboxId > 0
    End Function

    ''' <summary>
    ''' Reads the signed-in user from the LookUpEdit on giris. Empty, DBNull or non-numeric values
    ''' give Nothing, so the request carries a null UserId instead of failing.
    ''' </summary>
    Private Function GetCurrentUserId() As Integer?
        Try
            If giris.LookUpEdit1.EditValue Is Nothing OrElse giris.LookUpEdit1.EditValue Is DBNull.Value Then
                Return Nothing
            End If

            Return Convert.ToInt32(giris.LookUpEdit1.EditValue)
        Catch
            Return Nothing
        End Try
    End Function

    Private Sub CloseButtonControl_Click(sender As Object, e As EventArgs) Handles CloseButtonControl.Click
        ' Cancel leaves FocusMovementId at 0, so the caller has nothing to focus.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
