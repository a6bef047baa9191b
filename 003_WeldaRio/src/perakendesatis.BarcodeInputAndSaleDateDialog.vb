Imports DevExpress.XtraEditors

Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

#Region "Yarat-Yoxla Cədvəl Campaign"
    ''' <summary>
    ''' Reaching this clears the input. For example, with a 1500 ms tick, 13 ticks give 19500 and
    ''' the 14th gives 21000, so text is cleared about 21 seconds after the last change.
    ''' </summary>
    Private Const MaxTime As Integer = 20000
    Private Const Interval As Integer = 1500


    ''' <summary>
    ''' Clears the input and shows celdmenu modally, then disposes it once the dialog closes. Any
    ''' exception is only logged.
    ''' </summary>
    Private Sub celdmenubutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles celdmenubutton.Click
        Try
            TextEdit1.Text = ""
            TextEdit1.Focus()
            celdmenu.ShowDialog()
            celdmenu.Dispose()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Groups a version number, a list of SatisKampaniyaSebetSetri lines and a map from integer
    ''' keys to DataRow objects. It has no behaviour of its own.
    ''' </summary>
    Private NotInheritable Class KampaniyaSebetSnapshot
        Public Property Version As Integer
        Public Property Setirler As List(Of SatisKampaniyaSebetSetri)
        Public Property DataRows As Dictionary(Of Integer, DataRow)
    End Class

    ''' <summary>
    ''' Plain data holder with ids, the MehsulAdi and Barkod text and Decimal quantity and unit
    ''' price fields. It carries no logic.
    ''' </summary>
    Private NotInheritable Class KampaniyaQaytarmaMenbeTetbiqi
        Public Property Id As Long
        Public Property MalHereketId As Integer
        Public Property KampaniyaId As Integer
        Public Property MehsulId As Integer
        Public Property MehsulAdi As String
        Public Property Barkod As String
        Public Property KampaniyaliMiqdar As Decimal
        Public Property EvvelQaytarilanMiqdar As Decimal
        Public Property EsasSetirMiqdari As Decimal
        Public Property EsasVahidQiymet As Decimal
        Public Property KampaniyaliVahidQiymet As Decimal
    End Class

    ''' <summary>
    ''' Branches are tested in order, so a key caught by an earlier test never reaches a later one.
    ''' For example, if the cash shortcut were set to Space, the Space branch would never run. Any
    ''' exception is logged and shown as a message, and the input is cleared, so the next scan
    ''' starts from an empty box.
    ''' </summary>
    Private Sub TextEdit1_KeyDown_1(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown

        Try
            ' Logging runs before dispatch, so a key accepted by IsImportantSaleKey is recorded
            ' even when its branch later throws.
            If IsImportantSaleKey(e.KeyCode) Then
                LogSaleAction("Barcode input keydown",
                    $"Key={e.KeyCode}; Modifiers={e.Modifiers}; Input={ShortLogText(TextEdit1.Text, 80)}",
                    False)
            End If

            If e.KeyCode = Keys.Enter Then
                If TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                Else
                    ' The settings are read again on every Enter, so a change to the settings row
                    ' applies to the next scan. A missing current row throws here and ends in the
                    ' catch.
                    Dim kgdeyer As String = AyarBindingSource.Current.Item("kgdepartament").ToString
                    Dim eddeyer As String = AyarBindingSource.Current.Item("eddepartament").ToString
                    ' Only the first three characters of saticibaslamakod are compared. For
                    ' example, a code of 99001 gives the prefix 990.
                    Dim satici As String = Microsoft.VisualBasic.Left(AyarBindingSource.Current.Item("saticibaslamakod"), 3)

                    ' Order matters here. Text that matches both the kg and the unit prefix goes
                    ' to kgaxtar, and only text matching none of the three prefixes reaches
                    ' axtaris.
                    If TextEdit1.Text.StartsWith(kgdeyer) Then
                        kgaxtar()

                    ElseIf TextEdit1.Text.StartsWith(eddeyer) Then
                        ededaxtar()

                    ElseIf TextEdit1.Text.StartsWith(satici) Then
                        saticiaxtar()

                    Else
                        axtaris()

                    End If
                End If
            ElseIf e.KeyCode = Keys.Add Or e.KeyCode = 187 Then
                ' The plus key adds 1 to the focused row's miqdar, so 2.5 becomes 3.5. The key is
                ' suppressed in both branches, so the plus sign never lands in the input box.
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True


                Else
                    e.SuppressKeyPress = True
                    Dim value As Decimal = DecimalFromObject(GridView1.GetFocusedRowCellValue("miqdar"))
                    GridView1.SetFocusedRowCellValue("miqdar", value + 1)
                    ' The new quantity is committed and the row is redrawn before the stock check
                    ' and the totals run.
                    CommitGridEditor()
                    GridView1.RefreshRow(GridView1.FocusedRowHandle)
                    If QaligiOlmayanMehsulSatilmasin() Then 'Qaliq<=0 mehsull var deye yoxlanilir
                        qaliqcontrol() 'qaliq<=0 diye yoxlanilir
                    End If
                    SyncSaleTotals(False)
                End If
            ElseIf e.KeyCode = Keys.Subtract Or e.KeyCode = 189 Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True


                Else
                    ' Decreasing needs pazaltma; without it the key is simply swallowed. The
                    ' quantity never goes below 1: 1.5 becomes 1, and 1 stays 1. Unlike the plus
                    ' key, this branch does not run the stock check.
                    If SelahiyetlerBindingSource.Current.Item("pazaltma") = False Then
                        e.SuppressKeyPress = True
                    ElseIf SelahiyetlerBindingSource.Current.Item("pazaltma") = True Then
                        e.SuppressKeyPress = True
                        Dim value As Decimal = DecimalFromObject(GridView1.GetFocusedRowCellValue("miqdar"))
                        GridView1.SetFocusedRowCellValue("miqdar", Math.Max(1D, value - 1D))
                        CommitGridEditor()
                        GridView1.RefreshRow(GridView1.FocusedRowHandle)
                        SyncSaleTotals(False)
                        e.Handled = True

                    End If
                End If
            ElseIf PerakendeSatisInteractionSettingsService.Matches(
                   PerakendeSatisInteractionSettingsService.Load().CashPaymentShortcut, e) Then
                ' The cash shortcut is read from the saved settings on every key press. With an
                ' empty cart it is swallowed and logged as ignored; otherwise
                ' TriggerCashPaymentShortcut receives the shortcut from a fresh Load.
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                    e.Handled = True
                    PerakendeSatisLogger.Info(
                        "SALE_SHORTCUT_IGNORED",
                        $"Action=OpenCashPayment; Reason=CartEmpty; Key={e.KeyCode}; Modifiers={e.Modifiers}")
                Else
                    e.SuppressKeyPress = True
                    e.Handled = True
                    Dim interactionSettings = PerakendeSatisInteractionSettingsService.Load()
                    TriggerCashPaymentShortcut(interactionSettings.CashPaymentShortcut)
                End If
            ElseIf e.KeyCode = Keys.Space Then
                ' Reaching this branch means Space is not the configured cash shortcut. It is
                ' therefore swallowed and logged even when the cart has rows.
                e.SuppressKeyPress = True
                e.Handled = True
                PerakendeSatisLogger.Info(
                    "SALE_SHORTCUT_IGNORED",
                    $"Action=OpenCashPayment; Reason=SpaceNotConfigured; " &
                    $"ConfiguredShortcut={PerakendeSatisInteractionSettingsService.Load().CashPaymentShortcut}; " &
                    $"GridRowCount={GridView1.RowCount}")

            ElseIf e.KeyCode = Keys.F1 Then

                ' F1, F2, F4, F5 and F7 to F12 call PerformClick, so a shortcut runs the same
                ' handler as a click on the matching button.
                tarixcebutton.PerformClick()

            ElseIf e.KeyCode = Keys.F2 Then
                mehsulbutton.PerformClick()

            ElseIf e.KeyCode = Keys.F3 Then
                ' F3 calls silmek directly, the same routine the grid's row button calls.
                silmek()
            ElseIf e.KeyCode = Keys.Up Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    ' Up and Down move the grid's focused row while typing focus stays in the
                    ' input box. UpdateCurrentRow then saves any pending edit of the row.
                    GridView1.MovePrev()
                    GridView1.UpdateCurrentRow()
                End If

            ElseIf e.KeyCode = Keys.Down Then
                If GridView1.RowCount = 0 Then
                    e.SuppressKeyPress = True
                Else
                    GridView1.MoveNext()
                    GridView1.UpdateCurrentRow()
                End If

            ElseIf e.KeyCode = Keys.F4 Then
                imtinaButton.PerformClick()

            ElseIf e.KeyCode = Keys.F10 Then
                sendirimbutton.PerformClick()
            ElseIf e.KeyCode = Keys.F6 Then
                TextEdit1.Text = ""
                TextEdit1.Focus()
            ElseIf e.KeyCode = Keys.Insert Then 'miqdar deyism
                TextEdit1.Text = ""
                TextEdit1.Focus()
                ' Before the meblegli dialog opens modally, it is filled with the focused row's
                ' product name, quantity and price.
                If GridView1.RowCount = 0 Then
                Else
                    meblegli.LabelControl1.Text = GridView1.GetFocusedRowCellDisplayText("mehsulad")
                    meblegli.SpinEdit2.EditValue = GridView1.GetFocusedRow()("miqdar".ToString)
                    meblegli.SpinEdit1.EditValue = GridView1.GetFocusedRowCellValue("qiymet".ToString)

                    meblegli.ShowDialog()
                    meblegli.Dispose()
                End If

            ElseIf e.KeyCode = Keys.F5 Then
                qiymetgorbutton.PerformClick()
                TextEdit1.Text = ""
                TextEdit1.Focus()
            ElseIf e.KeyCode = Keys.F7 Then
                partnyorbutton.PerformClick()
            ElseIf e.KeyCode = Keys.F8 Then
                qaytarbutton.PerformClick()
            ElseIf e.KeyCode = Keys.F11 Then
                sebetbutton.PerformClick()
            ElseIf e.KeyCode = Keys.F12 Then
                celdmenubutton.PerformClick()
            ElseIf e.KeyCode = Keys.D1 AndAlso e.Modifiers = Keys.Control Then
                ' The modifiers must be exactly Control, so Ctrl+Shift+1 falls through and does
                ' nothing.
                Satisqiymetler = 1D
                HesaplaQiymet()
            ElseIf e.KeyCode = Keys.D2 AndAlso e.Modifiers = Keys.Control Then
                Satisqiymetler = 2D
                HesaplaQiymet()
            ElseIf e.KeyCode = Keys.F9 Then
                gozlebutton.PerformClick()

            ElseIf e.KeyCode = Keys.Left Then
                TextEdit1.Focus()
                TextEdit1.Text = ""
                If GridView1.RowCount = 0 Then
                Else
                    ' The input box is cleared first in both cases. Left opens miqdardeyis only
                    ' when pmiqdardeyis is set, and Right opens qiymetdeyis only when pqiymetdeyis
                    ' is set.
                    If SelahiyetlerBindingSource.Current.Item("pmiqdardeyis") = True Then
                        miqdardeyis.ShowDialog()
                        miqdardeyis.Dispose()
                    End If
                End If

            ElseIf e.KeyCode = Keys.Right Then
                TextEdit1.Focus()
                TextEdit1.Text = ""
                If GridView1.RowCount = 0 Then
                Else
                    If SelahiyetlerBindingSource.Current.Item("pqiymetdeyis") = True Then
                        qiymetdeyis.ShowDialog()
                        qiymetdeyis.Dispose()
                    End If
                End If

            ElseIf e.KeyCode = Keys.Escape Then
                Me.Close()

            ElseIf e.KeyCode = Keys.Multiply Then

                ' The comparisons convert EditValue at run time. Text that is not a number, such
                ' as "abc", throws at the zero test, and the catch then clears the box. For
                ' example, "3" sets SpinEdit2 to 3 and clears the input.
                If TextEdit1.EditValue = "" Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""

                ElseIf TextEdit1.EditValue = 0 Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""

                ElseIf TextEdit1.EditValue < 0 Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""

                ElseIf TextEdit1.Text = "" Then
                    e.SuppressKeyPress = True
                    TextEdit1.Text = ""

                ElseIf TextEdit1.EditValue > 0 Then
                    e.SuppressKeyPress = True
                    SpinEdit2.EditValue = TextEdit1.EditValue
                    TextEdit1.Text = ""
                End If

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            ' Every failure in this handler ends with the input cleared.
            MsgBox("Bilinmiyən səbəbdən bir xəta baş verdi    XƏTA 2790")
            TextEdit1.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' While a grid cell editor is open, or another editor control has focus, the counter is reset
    ''' and the tick does nothing. This way the timer never takes focus from an editor the user is
    ''' working in.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            If GridView1.IsEditing OrElse GridView1.ActiveEditor IsNot Nothing Then
                elapsedTime = 0
                Exit Sub
            End If

            If ActiveControl IsNot Nothing AndAlso Not TextEdit1.ContainsFocus Then
                Dim ctrl = ActiveControl
                If TypeOf ctrl Is BaseEdit AndAlso Not ctrl Is TextEdit1 Then
                    elapsedTime = 0
                    Exit Sub
                End If
            End If

            ' Otherwise focus is pulled back to the input box on every tick, so scanned codes keep
            ' arriving there.
            If Not TextEdit1.ContainsFocus Then
                TextEdit1.Focus()
            End If

            If Not String.IsNullOrEmpty(TextEdit1.Text) Then
                elapsedTime += Timer2.Interval
                If elapsedTime >= MaxTime Then
                    TextEdit1.Text = String.Empty
                    elapsedTime = 0
                End If
            Else
                elapsedTime = 0
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub


    Private Sub TextEdit1_TextChanged(sender As Object, e As EventArgs) Handles TextEdit1.TextChanged
        Try

            ' Any change restarts the idle count, including the timer's own clearing of the box.
            elapsedTime = 0
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The grid's in-row button deletes through silmek, the same routine as F3.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit1_ButtonClick_1(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Try
            silmek()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Recalculates the totals with True, whereas the plus and minus keys call SyncSaleTotals with
    ''' False.
    ''' </summary>
    Public Sub hesabla()

        SyncSaleTotals(True)
    End Sub

    ''' <summary>
    ''' The same button opens the column chooser when it is closed or hidden and destroys it when it
    ''' is visible.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click


        Try


            TextEdit1.Text = ""
            TextEdit1.Focus()


            If GridView1.CustomizationForm Is Nothing OrElse Not GridView1.CustomizationForm.Visible Then
                GridView1.ShowCustomization()
                GridView1.CustomizationForm.Text = "Sütun Seçimi"
                ' Each opening creates a chooser form and attaches ClearBarcodeInput to its FormClosed, so
                ' closing it clears the input and puts focus back on it.
                AddHandler GridView1.CustomizationForm.FormClosed, AddressOf ClearBarcodeInput
            Else
                GridView1.DestroyCustomization()
                TextEdit1.Text = ""
                TextEdit1.Focus()
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Null or empty input gives 0. Text that Convert.ToDecimal rejects, such as "abc", is logged
    ''' and also gives 0. Parsing follows the current culture's number format.
    ''' </summary>
    Private Function ConvertDecimal(value As String) As Decimal
        Try
            If String.IsNullOrEmpty(value) Then Return 0.00D
            Return Convert.ToDecimal(value)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex)
            Return 0.00D
        End Try
    End Function

    ''' <summary>
    ''' When ProductCount is 0, the panel and both labels are hidden. Otherwise the quantity total
    ''' is shown with up to three decimals: 2.5 shows "2.5", 3 shows "3" and 1.2346 shows "1.235".
    ''' </summary>
    Private Sub UpdateLabels(totals As SaleTotals)
        If totals.ProductCount = 0 Then
            PanelControl1.Visible = False
            Lblcesid.Visible = False
            Lblmiqdar.Visible = False
        Else
            PanelControl1.Visible = True
            Lblcesid.Visible = True
            Lblmiqdar.Visible = True


            Lblcesid.Text = "Çeşid Sayı: " & totals.ProductCount.ToString()
            Lblmiqdar.Text = "Məhsul Sayı: " & totals.QuantityTotal.ToString("0.###")


        End If
    End Sub


    ''' <summary>
    ''' Has no parameters; VB relaxed delegate conversion lets it be attached to FormClosed anyway.
    ''' </summary>
    Private Sub ClearBarcodeInput()

        TextEdit1.Text = ""
        TextEdit1.Focus()

    End Sub

    ''' <summary>
    ''' Modal dialog whose caller reads SelectedDate after it closes with OK.
    ''' </summary>
    Private NotInheritable Class SaleDateSelectionDialog
        Inherits XtraForm

        Private ReadOnly _datePicker As DateTimePicker

        Public ReadOnly Property SelectedDate As Date
            Get
                ' The time of day is dropped, so only the calendar day is returned.
                Return _datePicker.Value.Date
            End Get
        End Property

        Public Sub New(initialDate As Date)
            Me.Text = "Satış tarixini seçin"
            Me.StartPosition = FormStartPosition.CenterParent
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.ClientSize = New Size(410, 190)
            Me.Font = New Font("Segoe UI", 10.0F)

            Dim infoLabel As New Label With {
                .AutoSize = False,
                .Location = New Point(24, 20),
                .Size = New Size(362, 45),
                .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold),
                .ForeColor = Color.FromArgb(15, 23, 42),
                .Text = "Bu satışların yazılacağı tarixi seçin. Saat real qalacaq.",
                .TextAlign = ContentAlignment.MiddleLeft
            }

            ' The initializer sets MaxDate before Value, and Value is clamped to today, because a
            ' Value above MaxDate makes DateTimePicker throw. For example, an initialDate of
            ' tomorrow opens the dialog on today.
            _datePicker = New DateTimePicker With {
                .Location = New Point(24, 76),
                .Size = New Size(362, 32),
                .Format = DateTimePickerFormat.Custom,
                .CustomFormat = "dd.MM.yyyy",
                .MaxDate = Date.Today,
                .Value = If(initialDate.Date > Date.Today, Date.Today, initialDate.Date)
            }

            Dim okButton As New SimpleButton With {
                .Text = "Təsdiq et",
                .DialogResult = DialogResult.OK,
                .Location = New Point(204, 132),
                .Size = New Size(88, 34)
            }

            Dim cancelButton As New SimpleButton With {
                .Text = "Ləğv et",
                .DialogResult = DialogResult.Cancel,
                .Location = New Point(298, 132),
                .Size = New Size(88, 34)
            }

            ' Enter and Escape close the dialog through these buttons, and each button's
            ' DialogResult becomes the dialog's result.
            Me.AcceptButton = okButton
            Me.CancelButton = cancelButton
            Me.Controls.Add(infoLabel)
            Me.Controls.Add(_datePicker)
            Me.Controls.Add(okButton)
            Me.Controls.Add(cancelButton)
        End Sub
    End Class

End Class
