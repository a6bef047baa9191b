Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Linq

Partial Public Class yenistok
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Looks for an existing product with the given barcode in data that other open forms have
    ''' already loaded, and returns its name, or an empty string when none is found. The search goes
    ''' depth first: each form's control tree, then each BindingSource field, then each row, and it
    ''' stops at the first non-empty name. Any exception, such as the form collection changing
    ''' during the loop, ends the search with an empty result.
    ''' </summary>
    Private Function FindProductNameInOpenBindingSources(ByVal barkodValue As String) As String
        Try
            For Each openForm As Form In Application.OpenForms
                ' The card itself is skipped, so its own new or edited row never counts as a match
                ' for its barcode.
                If openForm Is Me Then
                    Continue For
                End If

                Dim existingName = FindProductNameInControlTree(openForm, barkodValue)
                If existingName.Length > 0 Then
                    Return existingName
                End If

            Next
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' The control's own BindingSource fields are checked before its children, so a form's fields
    ''' are searched before those of its nested user controls, and the first name found anywhere
    ''' wins.
    ''' </summary>
    Private Function FindProductNameInControlTree(ByVal control As Control, ByVal barkodValue As String) As String
        Dim existingName = FindProductNameInControlBindingSources(control, barkodValue)
        If existingName.Length > 0 Then
            Return existingName
        End If

        For Each childControl As Control In control.Controls
            existingName = FindProductNameInControlTree(childControl, barkodValue)
            If existingName.Length > 0 Then
                Return existingName
            End If
        Next

        Return ""
    End Function

    Private Function FindProductNameInControlBindingSources(ByVal owner As Object, ByVal barkodValue As String) As String
        Try
            ' Reads the declared instance fields of the runtime type, public and non-public,
            ' because designer-created binding sources are usually non-public fields; the type
            ' test below keeps only BindingSource fields.
            Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
            For Each field As FieldInfo In owner.GetType().GetFields(flags)
                If Not GetType(BindingSource).IsAssignableFrom(field.FieldType) Then
                    Continue For
                End If

                ' A field holding Nothing gives a null source, which the next method turns into an
                ' empty result.
                Dim source = TryCast(field.GetValue(owner), BindingSource)
                Dim existingName = FindProductNameInBindingSource(source, barkodValue)
                If existingName.Length > 0 Then
                    Return existingName
                End If
            Next
        Catch
        End Try

        Return ""
    End Function

    Private Function FindProductNameInBindingSource(ByVal source As BindingSource, ByVal barkodValue As String) As String
        ' A missing source or list gives an empty result; within a list only DataRowView items are
        ' searched, so sources bound to other object types contribute nothing.
        If source Is Nothing OrElse source.List Is Nothing Then
            Return ""
        End If

        Try
            For Each item As Object In source.List
                Dim rowView = TryCast(item, DataRowView)
                If rowView Is Nothing Then
                    Continue For
                End If

                Dim existingName = FindProductNameInDataRow(rowView.Row, barkodValue)
                If existingName.Length > 0 Then
                    Return existingName
                End If
            Next
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Only the row's barcode is trimmed here, so the caller must pass barkodValue already trimmed;
    ''' for example, a row holding " 123 " matches "123" but not " 123". Rows from tables without a
    ''' barkod column never match.
    ''' </summary>
    Private Function FindProductNameInDataRow(ByVal row As DataRow, ByVal barkodValue As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains("barkod") Then
            Return ""
        End If

        If NormalizeBarcode(row("barkod")) <> barkodValue Then
            Return ""
        End If

        ' Name columns are tried in this order. A column that is DBNull or only blanks falls
        ' through to the next, and if all are empty the row counts as no match and the search goes
        ' on.
        For Each columnName As String In {"mehsul", "mehsulad", "mal"}
            If row.Table.Columns.Contains(columnName) AndAlso Not IsDBNull(row(columnName)) Then
                Dim existingName = Convert.ToString(row(columnName)).Trim()
                If existingName.Length > 0 Then
                    Return existingName
                End If
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Database counterpart of the open-form search: returns the trimmed name of a product with
    ''' this barcode, or an empty string when the connection string is blank, nothing matches, the
    ''' value is NULL, or any error occurs.
    ''' </summary>
    Private Function FindProductNameInDatabase(ByVal barkodValue As String, ByVal connectionString As String) As String
        If String.IsNullOrWhiteSpace(connectionString) Then
            Return ""
        End If

        Try
            Using baglanti As New SqlConnection(connectionString)
                ' Trimming is done in SQL so that stored barcodes with surrounding spaces still
                ' match; ORDER BY id makes TOP 1 return the lowest id when several rows share the
                ' barcode.
                Using dyi As New SqlCommand("SELECT TOP 1 mehsul FROM mehsul WHERE LTRIM(RTRIM(barkod)) = @barkod ORDER BY id", baglanti)
                    ' The barcode is passed as a parameter, never as part of the SQL text.
                    dyi.Parameters.Add("@barkod", SqlDbType.NVarChar, 100).Value = barkodValue
                    baglanti.Open()

                    Dim result = dyi.ExecuteScalar()
                    If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                        Return Convert.ToString(result).Trim()
                    End If
                End Using
            End Using
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Turns Nothing and DBNull into an empty string and trims everything else, so a missing
    ''' barcode compares equal to an empty one.
    ''' </summary>
    Private Function NormalizeBarcode(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Return Convert.ToString(value).Trim()
    End Function

    ''' <summary>
    ''' Decides whether a save failure means the barcode already exists, checking the exception and
    ''' then each InnerException in turn. SQL Server errors 2601 and 2627 are its duplicate-key
    ''' errors for unique indexes and constraints. Any other exception counts when its message
    ''' contains "duplicate" together with "unique" or "barkod", ignoring case; "duplicate value"
    ''' alone does not count.
    ''' </summary>
    Private Function IsDuplicateBarcodeException(ByVal ex As Exception) As Boolean
        Dim currentException As Exception = ex
        While currentException IsNot Nothing
            Dim sqlException As SqlException = TryCast(currentException, SqlException)
            If sqlException IsNot Nothing Then
                For Each sqlError As SqlError In sqlException.Errors
                    If sqlError.Number = 2601 OrElse sqlError.Number = 2627 Then
                        Return True
                    End If
                Next
            End If

            Dim message = If(currentException.Message, "")
            If message.IndexOf("duplicate", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso
               (message.IndexOf("unique", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                message.IndexOf("barkod", StringComparison.OrdinalIgnoreCase) >= 0) Then
                Return True
            End If

            currentException = currentException.InnerException
        End While

        Return False
    End Function

    ''' <summary>
    ''' Returns True when any row already loaded in MehsulBindingSource has exactly this barcode
    ''' text, and False otherwise; values are compared without trimming, and the card's own current
    ''' row is part of the list.
    ''' </summary>
    Private Function BarkodTekrarlanmiyor(ByVal barkod As String) As Boolean
        For Each mehsul As DataRowView In MehsulBindingSource.List
            If mehsul.Item("Barkod").ToString = barkod Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Capitalises the first letter of the product name. The result goes both into the editor and
    ''' straight into the bound row's mehsul column, so the row holds the formatted name even before
    ''' binding pushes the edit. The caret then moves to the end so typing continues after the last
    ''' character. An empty name is left alone.
    ''' </summary>
    Sub ilkherifboyuk()
        Try
            Dim formattedProductName As String = TextFormatHelper.CapitalizeFirstLetter(MehsulTextEdit.Text)
            If formattedProductName.Length > 0 Then
                MehsulTextEdit.Text = formattedProductName

                Dim currentRow As DataRowView = TryCast(MehsulBindingSource.Current, DataRowView)
                If currentRow IsNot Nothing AndAlso
                   currentRow.Row.Table.Columns.Contains("mehsul") Then
                    currentRow.Item("mehsul") = formattedProductName
                End If

                MehsulTextEdit.Select(MehsulTextEdit.Text.Length, 0)
            End If
        Catch ex As Exception
            ShowSaveError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Pushes the saved product out to every open form that lists products. The selection list is
    ''' reloaded and repositioned on this product, the main form's stock control reloads around it,
    ''' and the invoice and return forms refill both of their product tables. The form type names
    ''' here are VB default instances, chosen by a TypeOf test on each open form. Errors are
    ''' swallowed, so a failed refresh never blocks the card.
    ''' </summary>
    Sub yukle()
        Try
            Dim selectedProductId As String = ""
            ' The id is read before any refresh so the same product can be reselected after each
            ' list reloads; if there is no current row this throws and nothing is refreshed.
            selectedProductId = Convert.ToString(MehsulBindingSource.Current("id"))
            PublishCurrentProductIdentity()
            For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If TypeOf openForm Is stoksecim Then
                    stoksecim.MehsulsiyahiTableAdapter.mehsulsecim(stoksecim.Setmehsul.Mehsulsiyahi)
                    stoksecim.MehsulsiyahiBindingSource.Position = stoksecim.MehsulsiyahiBindingSource.Find("id", selectedProductId)
                ElseIf TypeOf openForm Is alisfaktura Then
                    alisfaktura.MehsulTableAdapter.Fill(alisfaktura.Setalis.mehsul)
                    alisfaktura.MehsulaxtarTableAdapter.Fill(alisfaktura.Setalis.mehsulaxtar)
                ElseIf TypeOf openForm Is Esasform Then
                    Esasform.Stoklarcontrol1.Yukle(False, selectedProductId)
                ElseIf TypeOf openForm Is satisfaktura Then
                    satisfaktura.MehsulTableAdapter.Fill(satisfaktura.Setalis.mehsul)
                    satisfaktura.MehsulaxtarTableAdapter.Fill(satisfaktura.Setalis.mehsulaxtar)
                ElseIf TypeOf openForm Is satisqaytarma Then
                    satisqaytarma.MehsulTableAdapter.Fill(satisqaytarma.Setalis.mehsul)
                    satisqaytarma.MehsulaxtarTableAdapter.Fill(satisqaytarma.Setalis.mehsulaxtar)
                ElseIf TypeOf openForm Is alisqaytarma Then
                    alisqaytarma.MehsulTableAdapter.Fill(alisqaytarma.Setalis.mehsul)
                    alisqaytarma.MehsulaxtarTableAdapter.Fill(alisqaytarma.Setalis.mehsulaxtar)
                ElseIf TypeOf openForm Is qiymetgore Then
                    ' For the price lookup form, the card closes and hands its barcode to that
                    ' form's search, so the lookup shows the product just saved.
                    Me.Close()
                    qiymetgore.TextEdit1.Text = BarkodTextEdit.Text
                    qiymetgore.axtar()
                End If

            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Starts a new blank product. Column DefaultValue settings stay on the table for every later
    ''' AddNew, so all of them are reset here to blanks and zeros, with unit 1 and the VAT rate
    ''' taken from the settings row; otherwise values copied by SimpleButton4 would carry into this
    ''' row.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Try
            Setmehsul.mehsul.qeydtarixColumn.DefaultValue = DateTime.Now
            Setmehsul.mehsul.mehsulColumn.DefaultValue = ""
            Setmehsul.mehsul.idolcuColumn.DefaultValue = 1
            Setmehsul.mehsul.modelColumn.DefaultValue = ""
            Setmehsul.mehsul.markaColumn.DefaultValue = ""
            Setmehsul.mehsul.idqrubColumn.DefaultValue = 0
            Setmehsul.mehsul.idkateqoriyaColumn.DefaultValue = 0
            Setmehsul.mehsul.aqiymetColumn.DefaultValue = 0
            Setmehsul.mehsul.sqiymetColumn.DefaultValue = 0
            Setmehsul.mehsul.faizColumn.DefaultValue = 0
            Setmehsul.mehsul.refColumn.DefaultValue = ""
            Setmehsul.mehsul.qeydColumn.DefaultValue = ""
            Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")



            MehsulBindingSource.AddNew()
            ' Label printing, stock adjustment and copying need a saved product, so they stay
            ' disabled until SimpleButton12 saves it.
            SimpleButton6.Enabled = False
            SimpleButton7.Enabled = False
            SimpleButton10.Enabled = False
            SimpleButton4.Enabled = False
            SetIcSayLocked(True)
            InvalidateProductNavigationState()
            UpdateSavedProductActionButtons()
            MehsulTextEdit.Focus()

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Each barcode menu item runs one barcode routine; any error is ignored so the card stays
    ''' usable.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            barkodean13()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            barkodean8()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            barkodterezi()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            barkodterezieded()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the sale price as the purchase price plus the markup percent; for example,
    ''' purchase 10 and markup 25 give 10 * 25 / 100 + 10 = 12.5. Users without price rights change
    ''' nothing, and a zero or negative purchase price leaves the sale price as it is.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        Try
            If Not _canViewAndEditProductPrices Then
                Return
            End If

            If AqiymetSpinEdit.EditValue > 0 Then
                SqiymetSpinEdit.EditValue = AqiymetSpinEdit.EditValue * FaizSpinEdit.EditValue / 100 + AqiymetSpinEdit.EditValue
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Try
            ' A missing id makes ToString throw, and the catch below then shows no label.
            Dim productId As String = IdSpinEdit.EditValue.ToString()
            Dim productName As String = MehsulTextEdit.Text
            SingleProductLabelPrint.ShowSingleProductLabel(Me, productId, productName, True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

    End Sub

    ''' <summary>
    ''' Stock adjustment opens only when the current permission row on the main form has
    ''' depomiqdarduzelis set to True; otherwise, or on an error, the user gets a message instead.
    ''' </summary>
    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        Try
            If Esasform.SelahiyetyukleBindingSource.Current("depomiqdarduzelis") = True Then
                miqdarduzeltme.ShowForProduct(Me, IdSpinEdit.EditValue, MehsulTextEdit.Text, False)

            Else
                ShowFormMessage("Miqdar düzəliş üçün səlahiyətiniz yoxdur")

            End If
        Catch ex As Exception
            ShowFormMessage(ex.Message)
        End Try
    End Sub

    Private Sub AqiymetSpinEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AqiymetSpinEdit.Click
        AqiymetSpinEdit.SelectAll()
    End Sub

    Private Sub SqiymetSpinEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SqiymetSpinEdit.Click
        SqiymetSpinEdit.SelectAll()
    End Sub

    ''' <summary>
    ''' Enter moves focus through the fields in entry order: name, barcode, purchase price, sale
    ''' price.
    ''' </summary>
    Private Sub AqiymetSpinEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AqiymetSpinEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            SqiymetSpinEdit.Focus()

        End If
    End Sub

    Private Sub MehsulTextEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MehsulTextEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            BarkodTextEdit.Focus()

        End If
    End Sub

    Private Sub BarkodTextEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BarkodTextEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' When prices are hidden from this user, the chain skips the price fields and goes to
            ' the reference field.
            If Not _canViewAndEditProductPrices Then
                RefTextEdit.Focus()

                Return
            End If

            AqiymetSpinEdit.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The price warning is refreshed on first display; an empty name means a new product, so focus
    ''' goes to the name field.
    ''' </summary>
    Private Sub yenistok_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            RefreshProductPriceWarning()

            If MehsulTextEdit.Text = "" Then
                MehsulTextEdit.Focus()

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Form-level shortcuts: Escape closes, F8 runs SimpleButton5, F9 starts a new product, F10
    ''' opens stock adjustment, F2 runs barkodean8, F11 saves and F7 runs the save-and-close of
    ''' SimpleButton14. Going through PerformClick keeps each button's own permission checks and
    ''' error handling.
    ''' </summary>
    Private Sub yenistok_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then Me.Close()
            If e.KeyCode = Keys.F8 Then SimpleButton5.PerformClick()
            If e.KeyCode = Keys.F9 Then SimpleButton6.PerformClick()
            If e.KeyCode = Keys.F10 Then SimpleButton10.PerformClick()
            If e.KeyCode = Keys.F2 Then barkodean8()
            If e.KeyCode = Keys.F11 Then SimpleButton12.PerformClick()
            If e.KeyCode = Keys.F7 Then SimpleButton14.PerformClick()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows a fixed reference list of the VAT codes used by the cash register equipment.
    ''' </summary>
    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        Try
            XtraMessageBox.Show("CashPOS Avadanlığına Aid ƏDV Qeydləri" + vbNewLine + vbNewLine + "1- ƏDV 18%" + vbNewLine + "2- Ticarət ƏDV 18%" + vbNewLine + "3- ƏDV-dən azad" + vbNewLine + "5- ƏDV 0%" + vbNewLine + "6- Sadaləşdirilmiş 2%" + vbNewLine + "7- Sadaləşdirilmiş 8%")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates, persists, re-enables the actions that need a saved product, publishes its
    ''' identity, passes the barcode to the purchase invoice and closes. If validation fails nothing
    ''' is saved and the card stays open; if any later step throws, the error is shown and the card
    ''' also stays open.
    ''' </summary>
    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        Try
            If Not ValidateProductForSave() Then
                Return
            End If

            RefreshProductPriceWarning()
            PersistProduct()

            SimpleButton6.Enabled = True
            SimpleButton7.Enabled = True
            SimpleButton10.Enabled = True
            PublishCurrentProductIdentity()
            alisfaktura.MehsuluAlisaGonder(BarkodTextEdit.Text)
            Me.Close()
        Catch ex As Exception
            ShowSaveError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same markup calculation as SimpleButton9, run on every change of the markup value so the
    ''' sale price follows it; the purchase price guard keeps an empty purchase price from zeroing
    ''' the sale price.
    ''' </summary>
    Private Sub FaizSpinEdit_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaizSpinEdit.EditValueChanged
        Try
            If Not _canViewAndEditProductPrices Then
                Return
            End If

            If AqiymetSpinEdit.EditValue > 0 Then
                SqiymetSpinEdit.EditValue = AqiymetSpinEdit.EditValue * FaizSpinEdit.EditValue / 100 + AqiymetSpinEdit.EditValue
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButton1.Click

    End Sub

    ''' <summary>
    ''' Starts a new product as a copy of the current one. The current name (first letter
    ''' capitalised), unit, model, brand, group, category, prices, markup, reference and note become
    ''' column defaults, so AddNew fills the new row with them. The barcode, id and picture are not
    ''' copied, and the VAT rate comes from the settings row rather than the current product.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton4.Click
        Try
            Dim mehsul As String = TextFormatHelper.CapitalizeFirstLetter(MehsulTextEdit.Text)
            Dim idolcu As String = IdolcuSpinEdit.EditValue
            Dim model As String = ModelTextEdit.Text
            Dim marka As String = MarkaTextEdit.Text
            Dim qeydtarix As Date = Date.Now
            Setmehsul.mehsul.qeydtarixColumn.DefaultValue = qeydtarix
            Setmehsul.mehsul.mehsulColumn.DefaultValue = mehsul
            Setmehsul.mehsul.idolcuColumn.DefaultValue = idolcu
            Setmehsul.mehsul.modelColumn.DefaultValue = model
            Setmehsul.mehsul.markaColumn.DefaultValue = marka
            Setmehsul.mehsul.idqrubColumn.DefaultValue = IdqrubSpinEdit.EditValue
            Setmehsul.mehsul.idkateqoriyaColumn.DefaultValue = IdkateqoriyaSpinEdit.EditValue
            Setmehsul.mehsul.aqiymetColumn.DefaultValue = AqiymetSpinEdit.EditValue
            Setmehsul.mehsul.sqiymetColumn.DefaultValue = SqiymetSpinEdit.EditValue
            Setmehsul.mehsul.faizColumn.DefaultValue = FaizSpinEdit.EditValue
            Setmehsul.mehsul.refColumn.DefaultValue = RefTextEdit.Text
            Setmehsul.mehsul.edvColumn.DefaultValue = AyarBindingSource.Current("sabitedv")
            Setmehsul.mehsul.qeydColumn.DefaultValue = QeydTextEdit.Text

            MehsulBindingSource.AddNew()
            SimpleButton6.Enabled = False
            SimpleButton7.Enabled = False
            SimpleButton10.Enabled = False
            SimpleButton4.Enabled = False
            ' The history button is disabled here too, because the copied row has no saved id yet.
            SimpleButton15.Enabled = False
            SetIcSayLocked(True)
            InvalidateProductNavigationState()
            UpdateSavedProductActionButtons()
            MehsulTextEdit.Focus()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        OpenCurrentProductMovements()
    End Sub

    Private Sub SimpleButton14_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The picture menu loads an image from a file, takes one with the camera dialog, or removes
    ''' it; failures are ignored.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            PictureEdit1.LoadImage()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        Try
            PictureEdit1.ShowTakePictureDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ŞəkiliSilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ŞəkiliSilToolStripMenuItem.Click
        Try
            PictureEdit1.CutImage()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fills the viewer's table with only this product's row by id, shows it modally and then
    ''' disposes the default instance, so the next double-click builds a fresh viewer.
    ''' </summary>
    Private Sub PictureEdit1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.DoubleClick
        Try
            sekilebax.MehsulTableAdapter.FillBy1(sekilebax.Setmehsul.mehsul, CInt(IdSpinEdit.EditValue))
            sekilebax.ShowDialog()
            sekilebax.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.EditValueChanged


    End Sub
    ''' <summary>
    ''' Closes only when SaveProductCore reports success; on False the card stays open with the
    ''' user's input, and exceptions are shown as save errors.
    ''' </summary>
    Private Sub SimpleButton14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton14.Click
        Try
            If SaveProductCore(True) Then
                Me.Close()
            End If
        Catch ex As Exception
            ShowSaveError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' SpinEdit1 is locked through SetIcSayLocked for new products; a double-click unlocks it and
    ''' selects its contents for direct entry.
    ''' </summary>
    Private Sub SpinEdit1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles SpinEdit1.DoubleClick
        SetIcSayLocked(False)
        SpinEdit1.Focus()
        SpinEdit1.SelectAll()

    End Sub
    ''' <summary>
    ''' Stock history needs a saved product id, so an unsaved product gets a message. If the access
    ''' guard refuses, the method just returns; otherwise the audit log opens for this product.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            Dim mehsulId As Integer

            If Not TryGetCurrentProductId(mehsulId) Then
                ShowFormMessage("Stok tarixçəsinə baxmaq üçün məhsul əvvəlcə yadda saxlanmalıdır.")
                Return
            End If
            If Not StokAuditLogAccessGuard.CanOpen() Then
                Return
            End If
            StokAuditLogForm.ShowForProduct(mehsulId, MehsulTextEdit.Text, Me)
        Catch ex As Exception
        End Try
    End Sub

End Class
