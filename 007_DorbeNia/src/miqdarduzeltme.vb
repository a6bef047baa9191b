Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Windows.Forms
''' <summary>
''' Modal window that records stock movements for one product. Quantities always flow through
''' artiqSpinEdit1 (entry) and eksikSpinEdit3 (exit). A count typed into sayimSpinEdit4 only fills
''' those two fields; it is never saved on its own.
''' </summary>
Public Class miqdarduzeltme
    ''' <summary>
    ''' The product id is kept as text and re-parsed with TryGetPositiveInteger by Load,
    ''' ValidateMovement and the delete handler.
    ''' </summary>
    Public idmal As String
    ''' <summary>
    ''' When True, the count field gets the first focus in Shown instead of the entry field.
    ''' </summary>
    Public miqdarsecim As Boolean = False
    ''' <summary>
    ''' This flag is set only at the very end of a successful Load and is cleared by DisableSave.
    ''' Saving, count recalculation and initial focusing all require it.
    ''' </summary>
    Private _isLoaded As Boolean
    ''' <summary>
    ''' Blocks a second save while one is in progress, whether it comes from the button or from the
    ''' Enter key in KeyDown.
    ''' </summary>
    Private _isSaving As Boolean

    ''' <summary>
    ''' The id is checked before the form is created, so an invalid selection never opens the
    ''' window. Using disposes the form once the modal dialog closes.
    ''' </summary>
    Public Shared Sub ShowForProduct(owner As IWin32Window, productIdValue As Object, productNameValue As Object, Optional countMode As Boolean = False)
        Dim productId As Integer
        If Not TryGetPositiveInteger(productIdValue, productId) Then
            MessageBox.Show("Məhsul seçilməyib. Siyahıdan məhsulu seçib yenidən cəhd edin.", "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Using form As New miqdarduzeltme()
            form.idmal = productId.ToString()
            form.LabelControl6.Text = NormalizeText(productNameValue)
            form.miqdarsecim = countMode
            form.ShowDialog(owner)
        End Using
    End Sub

    ''' <summary>
    ''' Load fails closed. Any failed guard or exception calls DisableSave and returns before
    ''' _isLoaded is set, so the form stays open but cannot save.
    ''' </summary>
    Private Sub miqdarduzeltme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim productId As Integer
            If Not TryGetPositiveInteger(idmal, productId) Then
                DisableSave("Məhsul məlumatı düzgün deyil. Pəncərəni bağlayıb məhsulu yenidən seçin.")
                Return
            End If

            ' The total-balance editor bound to the qaliq table stays hidden. The per-warehouse
            ' grid shows the balances instead.
            qaliqSpinEdit2.Hide()
            QaliqTableAdapter.FillBy(Setmiqdar.qaliq, productId)
            Qaliq2TableAdapter.FillBy(Setmiqdar.qaliq2, productId)
            MalhereketTableAdapter.Fill(Setmiqdar.malhereket, productId)
            AmbarlarTableAdapter.Fill(Setmiqdar.ambarlar)
            AmbarmiqdarTableAdapter.Fill(Setmiqdar.ambarmiqdar)

            ' An empty qaliq result is treated as "product not found". TryGetCurrentTotalStock
            ' also needs row 0 of this table.
            If Setmiqdar.qaliq.Rows.Count = 0 Then
                DisableSave("Seçilmiş məhsul verilənlər bazasında tapılmadı. Siyahını yeniləyib məhsulu yenidən seçin.")
                Return
            End If

            If Setmiqdar.ambarlar.Rows.Count = 0 Then
                DisableSave("Sistemdə ambar tapılmadı. Əvvəlcə ambar yaradın, sonra miqdar əməliyyatını təkrarlayın.")
                Return
            End If

            DateEdit1.EditValue = Date.Today
            ' The first warehouse row becomes the default choice. The check above guarantees that
            ' row 0 exists.
            LookUpEdit1.EditValue = Setmiqdar.ambarlar.Rows(0)("id")
            _isLoaded = True
        Catch ex As Exception
            DisableSave(BuildUserErrorMessage("Məlumatlar yüklənmədi.", ex))
            LogOperationError("Load", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Save flow: validate, insert one malhereket row through the binding source, push it to the
    ''' database, then clear the inputs and reload. A failed reload is reported separately, because
    ''' the row is already stored by then.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If _isSaving Then Return

        Dim productId As Integer
        Dim warehouseId As Integer
        Dim userId As Integer
        Dim movementDate As Date
        Dim entryQuantity As Decimal
        Dim exitQuantity As Decimal
        Dim previousTotalStock As Decimal

        If Not ValidateMovement(productId, warehouseId, userId, movementDate, entryQuantity, exitQuantity, previousTotalStock) Then
            Return
        End If

        ' The guard and the disabled button stay in place until the Finally block. This is what
        ' prevents double inserts.
        _isSaving = True
        SimpleButton1.Enabled = False
        Dim newRow As DataRow = Nothing

        Try
            ' The values are loaded into the columns' DefaultValue properties. AddNew then creates
            ' a row that already holds them.
            Setmiqdar.malhereket.tarix1Column.DefaultValue = movementDate
            Setmiqdar.malhereket.tarix2Column.DefaultValue = Date.Today
            Setmiqdar.malhereket.saatColumn.DefaultValue = Date.Now
            Setmiqdar.malhereket.idistifadeciColumn.DefaultValue = userId
            Setmiqdar.malhereket.girenColumn.DefaultValue = entryQuantity
            Setmiqdar.malhereket.cixanColumn.DefaultValue = exitQuantity
            Setmiqdar.malhereket.idmalColumn.DefaultValue = productId
            Setmiqdar.malhereket.idambarColumn.DefaultValue = warehouseId
            Setmiqdar.malhereket.qeydlerColumn.DefaultValue = TextEdit1.Text.Trim()
            ' The document type is 13 when the movement is an entry and 14 otherwise.
            ' ValidateMovement guarantees exactly one of the two quantities is positive.
            Setmiqdar.malhereket.idqaimetipiColumn.DefaultValue = If(entryQuantity > 0D, 13, 14)

            MalhereketBindingSource.AddNew()
            Dim rowView = TryCast(MalhereketBindingSource.Current, DataRowView)
            If rowView Is Nothing Then Throw New InvalidOperationException("Yeni miqdar hərəkəti sətri yaradıla bilmədi.")
            newRow = rowView.Row
            ' The balance before this movement is stored with the row. For example, a total of 50
            ' with an exit of 3 stores 50.
            rowView("sayimqaliq") = previousTotalStock
            GridView1.UpdateCurrentRow()
            MalhereketBindingSource.EndEdit()
            MalhereketTableAdapter.Update(Setmiqdar.malhereket)
        Catch ex As Exception
            MalhereketBindingSource.CancelEdit()
            If newRow IsNot Nothing AndAlso newRow.RowState = DataRowState.Added Then
                Setmiqdar.malhereket.Rows.Remove(newRow)
            End If
            MessageBox.Show(BuildUserErrorMessage("Miqdar əməliyyatı yadda saxlanmadı.", ex), "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LogOperationError("Save", ex)
            ' Returning here skips the field reset and the reload, so the user's input stays on
            ' screen for a retry. The Finally block still runs.
            Return
        Finally
            _isSaving = False
            ' The button is re-enabled only if the form loaded successfully.
            SimpleButton1.Enabled = _isLoaded
        End Try

        ResetEntryFields()

        Try
            ReloadProductData(productId)
        Catch ex As Exception
            ' This message tells the user not to re-enter the movement. The insert has already
            ' succeeded, so repeating it would record it twice.
            MessageBox.Show("Miqdar əməliyyatı yadda saxlanıldı, amma siyahı yenilənmədi." & vbCrLf & "Pəncərəni bağlayıb siyahını yeniləyin; əməliyyatı təkrar yazmayın.", "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LogOperationError("ReloadAfterSave", ex)
        End Try

        RefreshOpenStockList(productId)
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, showing a single warning. Each
    ''' ByRef output is valid only when the function returns True.
    ''' </summary>
    Private Function ValidateMovement(ByRef productId As Integer, ByRef warehouseId As Integer, ByRef userId As Integer, ByRef movementDate As Date, ByRef entryQuantity As Decimal, ByRef exitQuantity As Decimal, ByRef previousTotalStock As Decimal) As Boolean
        If Not _isLoaded Then
            ShowWarning("Məlumatlar tam yüklənməyib. Pəncərəni bağlayıb yenidən açın.")
            Return False
        End If

        If Not TryGetPositiveInteger(idmal, productId) Then
            ShowWarning("Məhsul seçilməyib. Pəncərəni bağlayıb məhsulu yenidən seçin.")
            Return False
        End If

        ' The editor value is turned into text and parsed back with the current culture's date
        ' rules.
        If DateEdit1.EditValue Is Nothing OrElse Not Date.TryParse(Convert.ToString(DateEdit1.EditValue), movementDate) Then
            ShowWarning("Tarix qeyd olunmayıb. Tarixi seçib yenidən cəhd edin.")
            DateEdit1.Focus()
            Return False
        End If

        If Not TryGetPositiveInteger(LookUpEdit1.EditValue, warehouseId) Then
            ShowWarning("Ambar seçilməyib. Əməliyyatın ediləcəyi ambarı seçin.")
            LookUpEdit1.Focus()
            Return False
        End If

        If Not TryGetCurrentUserId(userId) Then
            ShowWarning("İstifadəçi məlumatı tapılmadı. Proqramdan çıxıb yenidən daxil olun.")
            Return False
        End If

        If Not TryGetDecimal(artiqSpinEdit1.EditValue, entryQuantity) OrElse Not TryGetDecimal(eksikSpinEdit3.EditValue, exitQuantity) Then
            ShowWarning("Giriş və ya çıxış miqdarı düzgün yazılmayıb. Rəqəmləri yoxlayın.")
            Return False
        End If

        ' The spin editors do not block negative values here, so this check does.
        If entryQuantity < 0D OrElse exitQuantity < 0D Then
            ShowWarning("Miqdar mənfi ola bilməz. Giriş və çıxış sahələrinə müsbət rəqəm yazın.")
            Return False
        End If

        If entryQuantity = 0D AndAlso exitQuantity = 0D Then
            ShowWarning("Miqdar qeyd olunmayıb. Giriş və ya çıxış sahələrindən birini doldurun.")
            artiqSpinEdit1.Focus()
            Return False
        End If

        ' One movement row holds either an entry or an exit. Entering both values at once is
        ' refused instead of being netted against each other.
        If entryQuantity > 0D AndAlso exitQuantity > 0D Then
            ShowWarning("Giriş və çıxış eyni əməliyyatda yazıla bilməz. Sahələrdən yalnız birini doldurun.")
            Return False
        End If

        If Not TryGetCurrentTotalStock(previousTotalStock) Then
            ShowWarning("Məhsulun mövcud qalığı oxunmadı. Pəncərəni bağlayıb siyahını yeniləyin.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Reads the qaliq value from row 0. It returns False with 0 when the table is empty or the
    ''' value is null or not numeric.
    ''' </summary>
    Private Function TryGetCurrentTotalStock(ByRef totalStock As Decimal) As Boolean
        totalStock = 0D
        If Setmiqdar.qaliq.Rows.Count = 0 Then Return False
        Return TryGetDecimal(Setmiqdar.qaliq.Rows(0)("qaliq"), totalStock)
    End Function

    Private Function TryGetCurrentUserId(ByRef userId As Integer) As Boolean
        userId = 0
        Try
            ' Any exception while reaching the login form's lookup is treated as "no user". The
            ' caller then shows a warning instead of crashing.
            Return My.Forms.m_giris IsNot Nothing AndAlso giris.LookUpEdit1 IsNot Nothing AndAlso TryGetPositiveInteger(giris.LookUpEdit1.EditValue, userId)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The warehouse list is not refilled here, unlike in Load. Only the tables that a movement
    ''' changes are reloaded.
    ''' </summary>
    Private Sub ReloadProductData(productId As Integer)
        QaliqTableAdapter.FillBy(Setmiqdar.qaliq, productId)
        Qaliq2TableAdapter.FillBy(Setmiqdar.qaliq2, productId)
        MalhereketTableAdapter.Fill(Setmiqdar.malhereket, productId)
        AmbarmiqdarTableAdapter.Fill(Setmiqdar.ambarmiqdar)
    End Sub

    ''' <summary>
    ''' Setting the count back to 0 raises TextChanged, which recomputes entry and exit from the new
    ''' balance. The two lines that follow then force both to 0.
    ''' </summary>
    Private Sub ResetEntryFields()
        sayimSpinEdit4.EditValue = 0D
        artiqSpinEdit1.EditValue = 0D
        eksikSpinEdit3.EditValue = 0D
        TextEdit1.Text = ""
        DateEdit1.EditValue = Date.Today
    End Sub

    ''' <summary>
    ''' Only the first open Esasform with a non-null Stoklarcontrol1 is refreshed. Errors are logged
    ''' but not shown, because the movement itself has already been stored.
    ''' </summary>
    Private Sub RefreshOpenStockList(productId As Integer)
        Try
            For Each frm As Form In Application.OpenForms
                Dim mainForm = TryCast(frm, Esasform)
                If mainForm Is Nothing OrElse mainForm.Stoklarcontrol1 Is Nothing Then Continue For
                mainForm.Stoklarcontrol1.Yukle(True, productId)
                Exit For
            Next
        Catch ex As Exception
            LogOperationError("RefreshStockList", ex)
        End Try
    End Sub

    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click
        ' A negative FocusedRowHandle means no data row is focused.
        If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then
            ShowWarning("Silmək üçün hərəkət sətrini seçin.")
            Return
        End If

        If MessageBox.Show("Seçilmiş miqdar hərəkəti silinəcək. Davam etmək istəyirsiniz?", "Miqdar hərəkətini sil", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
            Return
        End If

        Try
            Dim movementId As Integer
            Dim productId As Integer
            If Not TryGetPositiveInteger(GridView1.GetFocusedRow()("id"), movementId) Then
                ShowWarning("Seçilmiş hərəkətin məlumatı oxunmadı. Siyahını yeniləyib yenidən cəhd edin.")
                Return
            End If
            If Not TryGetPositiveInteger(idmal, productId) Then
                ShowWarning("Məhsul məlumatı düzgün deyil. Pəncərəni bağlayıb yenidən açın.")
                Return
            End If
            ' The row is deleted in the database by id, not through the DataTable. The reload that
            ' follows is what removes it from the grid and updates the balances.
            MalhereketTableAdapter.DeleteQuery(movementId)
            ReloadProductData(productId)
            RefreshOpenStockList(productId)
        Catch ex As Exception
            MessageBox.Show(BuildUserErrorMessage("Miqdar hərəkəti silinmədi.", ex), "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Error)
            LogOperationError("Delete", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a physical count into the matching entry or exit against the current total. With a
    ''' total of 50, a count of 55 gives entry 5 and exit 0, and a count of 47 gives entry 0 and
    ''' exit 3.
    ''' </summary>
    Private Sub sayimSpinEdit4_TextChanged(sender As Object, e As EventArgs) Handles sayimSpinEdit4.TextChanged
        If Not _isLoaded Then Return
        Dim actualQuantity As Decimal
        Dim previousTotalStock As Decimal
        ' An unreadable count or balance leaves both quantity fields unchanged.
        If Not TryGetDecimal(sayimSpinEdit4.EditValue, actualQuantity) OrElse Not TryGetCurrentTotalStock(previousTotalStock) Then Return

        If actualQuantity > previousTotalStock Then
            artiqSpinEdit1.EditValue = actualQuantity - previousTotalStock
            eksikSpinEdit3.EditValue = 0D
        ElseIf actualQuantity < previousTotalStock Then
            eksikSpinEdit3.EditValue = previousTotalStock - actualQuantity
            artiqSpinEdit1.EditValue = 0D
        Else
            artiqSpinEdit1.EditValue = 0D
            eksikSpinEdit3.EditValue = 0D
        End If
    End Sub

    Private Sub artiqSpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles artiqSpinEdit1.EditValueChanged

    End Sub

    Private Sub artiqSpinEdit1_Click(sender As Object, e As EventArgs) Handles artiqSpinEdit1.Click
        ' Selecting the whole value on click lets a typed number replace it instead of being
        ' appended. The same applies to the two handlers below.
        artiqSpinEdit1.SelectAll()
    End Sub

    Private Sub eksikSpinEdit3_Click(sender As Object, e As EventArgs) Handles eksikSpinEdit3.Click
        eksikSpinEdit3.SelectAll()
    End Sub

    Private Sub sayimSpinEdit4_Click(sender As Object, e As EventArgs) Handles sayimSpinEdit4.Click
        sayimSpinEdit4.SelectAll()
    End Sub

    Private Sub miqdarduzeltme_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub miqdarduzeltme_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If Not _isLoaded Then Return

        If miqdarsecim Then
            sayimSpinEdit4.Focus()
            sayimSpinEdit4.SelectAll()
        Else
            artiqSpinEdit1.Focus()
            artiqSpinEdit1.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so the form sees Enter and Escape before the focused
    ''' editor does. Neither key acts while a save is running.
    ''' </summary>
    Private Sub miqdarduzeltme_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter AndAlso SimpleButton1.Enabled AndAlso Not _isSaving Then
            e.Handled = True
            SimpleButton1.PerformClick()
        ElseIf e.KeyCode = Keys.Escape AndAlso Not _isSaving Then
            e.Handled = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Clears _isLoaded, so later saves fail in ValidateMovement even if the button were enabled
    ''' again.
    ''' </summary>
    Private Sub DisableSave(message As String)
        _isLoaded = False
        SimpleButton1.Enabled = False
        MessageBox.Show(message, "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub ShowWarning(message As String)
        MessageBox.Show(message, "Miqdar əməliyyatı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' SQL Server error numbers from anywhere in the exception chain are mapped to specific advice.
    ''' Next, the text of an InvalidOperationException, such as the one thrown when no new row is
    ''' created, is shown directly. Anything else gets a generic message pointing to the log file.
    ''' </summary>
    Private Shared Function BuildUserErrorMessage(prefix As String, ex As Exception) As String
        Dim sqlEx = FindSqlException(ex)
        If sqlEx IsNot Nothing Then
            Select Case sqlEx.Number
                Case -1, 2, 53
                    Return prefix & vbCrLf & "SQL Server ilə əlaqə qurulmadı. Serverin və şəbəkə bağlantısının işlədiyini yoxlayın."
                Case 18456
                    Return prefix & vbCrLf & "Verilənlər bazasına giriş qəbul edilmədi. Bağlantı istifadəçisi və parolunu yoxlayın."
                Case 547
                    Return prefix & vbCrLf & "Seçilmiş məhsul, ambar və ya istifadəçi məlumatı artıq mövcud deyil. Siyahıları yeniləyin."
                Case 4060
                    Return prefix & vbCrLf & "Seçilmiş verilənlər bazası açılmadı. Baza bağlantısını yoxlayın."
                Case -2
                    Return prefix & vbCrLf & "Verilənlər bazası gec cavab verdi. Bir neçə saniyə sonra yenidən cəhd edin."
                Case 1205
                    Return prefix & vbCrLf & "Məlumat həmin anda başqa əməliyyat tərəfindən istifadə olunurdu. Yenidən cəhd edin."
            End Select
        End If

        Dim invalidOpEx = TryCast(ex, InvalidOperationException)
        If invalidOpEx IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(invalidOpEx.Message) Then
            Return prefix & vbCrLf & invalidOpEx.Message
        End If

        Return prefix & vbCrLf & "Pəncərəni bağlayıb məhsulu yenidən seçin. Problem təkrarlanarsa proqramın 'Gunluk Log' qovluğundakı miqdar logunu texniki dəstəyə göndərin."
    End Function

    ''' <summary>
    ''' Walks the InnerException chain and returns the first SqlException found, or Nothing.
    ''' </summary>
    Private Shared Function FindSqlException(ex As Exception) As SqlException
        Dim current = ex
        While current IsNot Nothing
            Dim sqlEx = TryCast(current, SqlException)
            If sqlEx IsNot Nothing Then Return sqlEx
            current = current.InnerException
        End While
        Return Nothing
    End Function

    ''' <summary>
    ''' Appends one line per error to a log folder under the application directory, with a
    ''' millisecond timestamp, the operation name and the full exception. Every failure is
    ''' swallowed, so logging can never replace the error being reported.
    ''' </summary>
    Private Shared Sub LogOperationError(operation As String, ex As Exception)
        Try
            Dim logDirectory = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gunluk Log")
            IO.Directory.CreateDirectory(logDirectory)
            Dim logPath = IO.Path.Combine(logDirectory, "miqdar-emeliyyati.log")
            Dim logLine = Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " | " & operation & " | " & ex.ToString() & Environment.NewLine
            IO.File.AppendAllText(logPath, logLine)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The value is trimmed and must parse as an Integer greater than zero. " 7 " gives 7, while
    ''' "0", "-3", "1.5", null and DBNull all return False with a result of 0.
    ''' </summary>
    Private Shared Function TryGetPositiveInteger(value As Object, ByRef result As Integer) As Boolean
        result = 0
        If value Is Nothing OrElse value Is DBNull.Value Then Return False
        Return Integer.TryParse(Convert.ToString(value).Trim(), result) AndAlso result > 0
    End Function

    ''' <summary>
    ''' Tries Convert.ToDecimal first. If that throws, it falls back to parsing the value's text, so
    ''' a failed result is 0 with False.
    ''' </summary>
    Private Shared Function TryGetDecimal(value As Object, ByRef result As Decimal) As Boolean
        result = 0D
        If value Is Nothing OrElse value Is DBNull.Value Then Return False
        Try
            result = Convert.ToDecimal(value)
            Return True
        Catch ex As Exception
            Return Decimal.TryParse(Convert.ToString(value), result)
        End Try
    End Function

    Private Shared Function NormalizeText(value As Object) As String
        If value Is Nothing OrElse value Is DBNull.Value Then Return ""
        Return Convert.ToString(value).Trim()
    End Function

End Class
