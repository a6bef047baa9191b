Imports System.Text.Json
Imports DbProcesses
Imports Newtonsoft.Json
Imports WeldaRio.PerakendeSatisLogger
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Net.Http.Headers
Partial Public Class perakendesatis
    Inherits System.Windows.Forms.Form

    ' Məhsul qalıq məlumatı yoxdursa - həmin barkodlar burada saxlanır

    ''' <summary>
    ''' Sets the focused sale row's VAT from the current product when the store setting edvsatis is
    ''' on, and to 0 otherwise. It reads Current on both binding sources, so it only gives the right
    ''' result right after a product lookup with the new row focused, which is how AddNewRowToGrid
    ''' calls it.
    ''' </summary>
    Public Sub edvcontrol()
        Try


            If AyarBindingSource.Current("edvsatis") = True Then


                GridView1.GetFocusedRow()("edv") = MehsulaxtarBindingSource.Current("edv")


            Else

                GridView1.GetFocusedRow()("edv") = 0

            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "edvcontrol", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 1868)
            MsgBox(ex.Message & "  996565")
        End Try

    End Sub
    ''' <summary>
    ''' Handles a normal scanned barcode: it refuses it, adds it or merges it into the sale, then
    ''' resets SpinEdit2 to 1 and clears TextEdit1 for the next scan. An exception is only logged;
    ''' the cashier sees no message.
    ''' </summary>
    Public Sub axtaris()
        Try

            Dim barkod As String = TextEdit1.Text
            Dim hasQaliq As Boolean = False
            ' Stock is read before the product lookup, and hasQaliq as it stands after this call
            ' decides whether any stock limit applies below.
            Dim qaliqVal As Decimal = TryGetQaliq(barkod, hasQaliq)
            ' Fill returns the number of product rows found for the barcode. Only a count of
            ' exactly 1 is handled, so a barcode matching several products falls through every
            ' branch and nothing is added.
            Dim foundCount As Integer = MehsulaxtarTableAdapter.Fill(Setperakende.mehsulaxtar, barkod)

            If foundCount = 0 Then
                ses()

                TextEdit1.Focus()
                TextEdit1.Text = ""
                CustomMessageError.Show("Barkod tapılmadı")

            ElseIf foundCount = 1 AndAlso MehsulaxtarBindingSource.Current("aktiv") = 0 Then

                ses()
                TextEdit1.Focus()
                TextEdit1.Text = ""
                CustomMessageError.Show(MehsulaxtarBindingSource.Current("mehsul") & "  Satışa İcazə Yoxdur")

            ElseIf foundCount = 1 Then
                Dim satiqiymet As Decimal
                satiqiymet = Convert.ToDecimal(MehsulaxtarBindingSource.Current("sqiymet"))
                If satiqiymet = 0 Then

                    ses()
                    TextEdit1.Focus()
                    TextEdit1.Text = ""
                    CustomMessageError.Show("Qiymət 0 olduqda əlavə edilmir")
                Else
                    ' A new scan is refused for being out of stock only when all three gates hold:
                    ' stock data exists, QaligiOlmayanMehsulSatilmasin is on, and IdtipSpinEdit is
                    ' 5. NormalizeQtyByStock repeats the same gates.
                    If hasQaliq AndAlso QaligiOlmayanMehsulSatilmasin() AndAlso Val(IdtipSpinEdit.EditValue) = 5 Then

                        If qaliqVal <= 0 Then
                            ses()
                            TextEdit1.Focus()
                            TextEdit1.Text = ""
                            CustomMessageError.Show("Məhsul sayı bitmişdir")
                            Exit Sub
                        End If
                    End If
                    Dim perakendemiqdar As Decimal = Convert.ToDecimal(SpinEdit2.EditValue)

                    ' Find returns -1 when no sale row has this barcode, so a first scan adds a
                    ' row and a repeat scan raises the quantity of the existing row.
                    If PerakendemalhereketBindingSource.Find("barkod", barkod) = -1 Then

                        AddNewRowToGrid()
                        ' The row stores the stock figure that qaliqcontrol later compares its
                        ' miqdar against.
                        GridView1.SetFocusedRowCellValue("qaliq", qaliqVal)

                        Dim idol As String = ""
                        Try
                            idol = Convert.ToString(GridView1.GetFocusedRowCellValue("idolcu"))
                        Catch
                            WriteHidden("Bare Catch", "axtaris", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 1924)
                        End Try
                        ' Clamps the requested quantity to stock. For example, SpinEdit2 at 5 with
                        ' qaliq 3 gives 3 plus a warning, and qaliq 0 gives 0.
                        perakendemiqdar = NormalizeQtyByStock(barkod, idol, perakendemiqdar, qaliqVal, hasQaliq)
                        GridView1.SetFocusedRowCellValue("miqdar", perakendemiqdar)
                        ' Resets the quantity so the next scan defaults to one unit.
                        SpinEdit2.EditValue = 1
                        TextEdit1.Focus()
                        TextEdit1.Text = ""
                        Hesapla_Setir_Qiymet()
                        GridView1.CloseEditor()
                        GridView1.UpdateCurrentRow()

                    Else


                        TextEdit1.Text = ""

                        TextEdit1.Focus()
                        ' Moves the binding source to the existing line so the focused-row reads
                        ' and writes that follow act on that line.
                        PerakendemalhereketBindingSource.Position = PerakendemalhereketBindingSource.Find("barkod", barkod).ToString
                        GridView1.SetFocusedRowCellValue("qaliq", qaliqVal)
                        Dim seldakimiq As Decimal = 0
                        Try
                            ' A missing or non-numeric quantity counts as 0.
                            seldakimiq = Convert.ToDecimal(GridView1.GetFocusedRowCellValue("miqdar"))
                        Catch
                            seldakimiq = 0
                        End Try
                        Dim idolc As String = ""
                        Try
                            idolc = Convert.ToString(GridView1.GetFocusedRowCellValue("idolcu"))
                        Catch
                            WriteHidden("Bare Catch", "axtaris", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 1952)
                        End Try
                        ' The cap applies to the line total, not to the increment. With 2 already
                        ' on the line, SpinEdit2 at 1 and qaliq 2, the total of 3 is clamped back
                        ' to 2.
                        Dim totalRequested As Decimal = seldakimiq + perakendemiqdar
                        totalRequested = NormalizeQtyByStock(barkod, idolc, totalRequested, qaliqVal, hasQaliq)
                        GridView1.SetFocusedRowCellValue("miqdar", totalRequested)
                        SpinEdit2.EditValue = 1

                        Hesapla_Setir_Qiymet()
                        GridView1.CloseEditor()
                        GridView1.UpdateCurrentRow()

                    End If

                End If
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "axtaris", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 1969)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the newly added focused row from MehsulaxtarBindingSource.Current, so it must run
    ''' after a successful single-row Fill. Both qiymet and Satisqiymet start at the product's
    ''' sqiymet, and menfetqiymet takes the aqiymet value.
    ''' </summary>
    Private Sub AddNewRowToGrid()
        GridView1.AddNewRow()
        GridView1.GetFocusedRow()("Mehsulad") = MehsulaxtarBindingSource.Current("mehsul")
        GridView1.GetFocusedRow()("idolcu") = MehsulaxtarBindingSource.Current("idolcu")
        GridView1.GetFocusedRow()("itemquantytpye") = MehsulaxtarBindingSource.Current("olcutipi")

        GridView1.GetFocusedRow()("itemqodetype") = MehsulaxtarBindingSource.Current("codetype")
        GridView1.GetFocusedRow()("vattype") = MehsulaxtarBindingSource.Current("edvderece")

        GridView1.GetFocusedRow()("idmal") = MehsulaxtarBindingSource.Current("id")

        GridView1.GetFocusedRow()("barkod") = MehsulaxtarBindingSource.Current("barkod")
        GridView1.GetFocusedRow()("qiymet") = MehsulaxtarBindingSource.Current("sqiymet")
        GridView1.GetFocusedRow()("Satisqiymet") = MehsulaxtarBindingSource.Current("sqiymet")
        GridView1.GetFocusedRow()("sqiymet2") = MehsulaxtarBindingSource.Current("sqiymet2")

        ' VAT is set while the new row is still focused and the product is still current.
        edvcontrol()
        GridView1.GetFocusedRow()("kod") = MehsulaxtarBindingSource.Current("kod")
        GridView1.GetFocusedRow()("menfetqiymet") = MehsulaxtarBindingSource.Current("aqiymet")


        GridView1.GetFocusedRow()("icsay") = MehsulaxtarBindingSource.Current("icsay")

        ' idqrub is copied only when the grid has that column, so a grid laid out without it does
        ' not fail here.
        If GridView1.Columns.ColumnByFieldName("idqrub") IsNot Nothing Then
            GridView1.GetFocusedRow()("idqrub") = MehsulaxtarBindingSource.Current("idqrub")

        End If



    End Sub
    ''' <summary>
    ''' Shows or hides the stock label LabelControl11, which kgaxtar fills in, according to
    ''' SatisdaMiqdarQaligiGorunsun.
    ''' </summary>
    Public Sub miqdaryoxla()
        Try



            If SatisdaMiqdarQaligiGorunsun() Then
                LabelControl11.Show()
            Else
                LabelControl11.Hide()
            End If
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "miqdaryoxla", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2009)

        End Try

    End Sub
    ''' <summary>
    ''' Checks the focused row's miqdar against its stored qaliq and lowers it to the stock, or to
    ''' 0, with a warning. Unlike NormalizeQtyByStock, it reads every value from the grid row rather
    ''' than from a fresh lookup.
    ''' </summary>
    Public Sub qaliqcontrol()
        Try
            ' There is nothing to check when the grid has no rows or the focused handle is
            ' negative, as it is for the new-item row.
            If GridView1.RowCount = 0 OrElse GridView1.FocusedRowHandle < 0 Then Exit Sub
            If Not QaligiOlmayanMehsulSatilmasin() Then Exit Sub
            ' Skipped while a cell editor is open, so the value being typed is not overwritten
            ' during the edit.
            If GridView1.IsEditing OrElse GridView1.ActiveEditor IsNot Nothing Then Exit Sub

            Dim miqdar As Decimal = GetDecimalSafe("miqdar")
            Dim qaliq As Decimal = GetDecimalSafe("qaliq")
            Dim idolcu As String = GetStringSafe("idolcu")
            Dim barkod As String = GetStringSafe("barkod")

            ' Ölçülü məhsullar (27 ilə başlayan 7 rəqəmli barkodlar) qalıq yoxlamasından keçirilmir
            If barkod.Length = 7 AndAlso barkod.StartsWith("27") Then Exit Sub
            ' Qalıq məlumatı olmayan məhsullar yoxlanmır
            If Not String.IsNullOrEmpty(barkod) AndAlso _unknownQaliq.Contains(barkod) Then Exit Sub

            ' Uses the same IdtipSpinEdit = 5 gate as the scan paths; any other value leaves
            ' quantities unchecked.
            If Val(IdtipSpinEdit.EditValue) <> 5 Then Exit Sub

            ' With zero or negative stock the line is set to 0 rather than removed.
            If qaliq <= 0 Then
                HandleProductOutOfStock(barkod, idolcu)
                TriggerGridViewCalculations()
                Return
            End If

            ' For example, miqdar 5 against qaliq 3 sets miqdar to 3.
            If miqdar > qaliq Then
                HandleQaliqExceeded(qaliq, idolcu, barkod)
                TriggerGridViewCalculations()
            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "qaliqcontrol", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2042)
            MessageBox.Show(ex.ToString, "Xeta 7500")
        End Try

    End Sub
    ''' <summary>
    ''' Caps the focused row's miqdar at qaliq and shows the xeberdarliq dialog only when
    ''' ThrottleWarn returns True. The key holds both the barcode and the limit, so a new limit for
    ''' the same barcode counts as a new warning.
    ''' </summary>
    Private Sub HandleQaliqExceeded(ByVal qaliq As Decimal, ByVal idolcu As String, Optional ByVal barkod As String = "")
        ses()
        GridView1.SetFocusedRowCellValue("miqdar", qaliq)
        GridView1.RefreshRow(GridView1.FocusedRowHandle)
        Dim throttleKey As String = "MAX|" & barkod & "|" & qaliq.ToString()
        If ThrottleWarn(throttleKey, 2) Then
            ' The format '0.##' drops trailing zeros, so 3 shows as 3 and 2.5 shows as 2.5.
            Dim qaliqStr As String = qaliq.ToString("0.##")
            Dim ic As String = idolcu.Trim()

            ' The unit text is appended only when idolcu is non-empty and non-numeric. For
            ' example, idolcu 'kq' gives '... 3 kq', while '12' or '0' gives just '... 3'.
            If ic = "" OrElse ic = "0" OrElse IsNumeric(ic) Then
                xeberdarliq.LabelControl1.Text = "Maximum satıla biləcək miqdar " & qaliqStr
            Else
                xeberdarliq.LabelControl1.Text = "Maximum satıla biləcək miqdar " & qaliqStr & " " & ic
            End If
            xeberdarliq.LabelControl2.Text = ""
            xeberdarliq.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Sets the focused row's miqdar to 0 and warns through ThrottleWarn with a key per barcode.
    ''' The dialog is disposed after it closes.
    ''' </summary>
    Private Sub HandleProductOutOfStock(Optional ByVal barkod As String = "", Optional ByVal idolcu As String = "")
        ses()
        GridView1.SetFocusedRowCellValue("miqdar", 0D)
        GridView1.RefreshRow(GridView1.FocusedRowHandle)
        Dim throttleKey As String = "OOS|" & barkod
        If ThrottleWarn(throttleKey, 2) Then
            xeberdarliq.LabelControl1.Text = "Məhsul sayı bitmişdir"
            xeberdarliq.LabelControl2.Text = ""
            xeberdarliq.ShowDialog()
            xeberdarliq.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns the quantity allowed for a line. The requested quantity comes back unchanged unless
    ''' enforcement is on, IdtipSpinEdit is 5 and stock data exists. Zero or negative stock returns
    ''' 0 with a warning; otherwise the result is the smaller of the requested quantity and the
    ''' stock. The warning handlers also write the focused row's miqdar, and the callers then write
    ''' the returned value again.
    ''' </summary>
    Private Function NormalizeQtyByStock(ByVal barkod As String, ByVal idolcu As String, ByVal requestedQty As Decimal, ByVal qaliqVal As Decimal, ByVal hasQaliq As Boolean) As Decimal
        If Not QaligiOlmayanMehsulSatilmasin() Then Return requestedQty
        If Val(IdtipSpinEdit.EditValue) <> 5 Then Return requestedQty
        If Not hasQaliq Then Return requestedQty
        If qaliqVal <= 0 Then
            HandleProductOutOfStock(barkod, idolcu)
            Return 0
        End If
        If requestedQty > qaliqVal Then
            HandleQaliqExceeded(qaliqVal, idolcu, barkod)
            Return qaliqVal
        End If
        Return requestedQty
    End Function

    ''' <summary>
    ''' Reads a focused-row cell as a Decimal and turns Nothing, DBNull or unparsable text into 0,
    ''' so qaliqcontrol can compare values without exceptions. Parsing follows the current culture.
    ''' </summary>
    Private Function GetDecimalSafe(ByVal fieldName As String) As Decimal
        Dim val As Object = GridView1.GetFocusedRowCellValue(fieldName)
        If val Is Nothing OrElse val Is DBNull.Value Then Return 0D
        Dim result As Decimal
        If Decimal.TryParse(val.ToString(), result) Then Return result
        Return 0D
    End Function

    ''' <summary>
    ''' Nothing or DBNull becomes an empty string, so barkod.Length and StartsWith are safe to call
    ''' in qaliqcontrol.
    ''' </summary>
    Private Function GetStringSafe(ByVal fieldName As String) As String
        Dim val As Object = GridView1.GetFocusedRowCellValue(fieldName)
        If val Is Nothing OrElse val Is DBNull.Value Then Return ""
        Return val.ToString()
    End Function
    ''' <summary>
    ''' Handles weighed-item input. The first seven characters are the product barcode, and for
    ''' longer input the quantity comes from the code's trailing digits instead of SpinEdit2. Unlike
    ''' axtaris it always adds a new row, so stock is checked against the sum of all existing rows
    ''' for that barcode.
    ''' </summary>
    Public Sub kgaxtar()
        Try


            Dim kg As String = TextEdit1.Text.Trim
            If kg = "" Then Exit Sub

            ' Left returns the whole string when it is shorter than seven characters, so short
            ' input is looked up as typed.
            Dim son7 As String = Strings.Left(kg, 7)

            ' A bare seven-character code keeps the SpinEdit2 quantity, and an unreadable, zero or
            ' negative value becomes 1.
            If kg.Length = 7 Then
                Dim qeyd2 As Decimal = 1D
                Try
                    qeyd2 = Convert.ToDecimal(SpinEdit2.EditValue)
                Catch
                    WriteHidden("Bare Catch", "kgaxtar", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2233)
                    qeyd2 = 1D
                End Try
                If qeyd2 <= 0 Then qeyd2 = 1D
                SpinEdit2.EditValue = qeyd2
            Else

                ' For example, the trailing six digits '012345' give the first five '01234', and a
                ' comma is inserted at index 2 to make '01,234', which is 1.234 where the comma is
                ' the decimal separator. The last digit is dropped.
                Dim str As String = Strings.Right(kg, 6).ToString()
                Dim numericVal As String = Strings.Left(str, 5).Insert(str.Length - 4, ",")
                SpinEdit2.EditValue = numericVal
            End If

            Dim hasQaliq As Boolean = False
            Dim qaliqVal As Decimal = TryGetQaliq(son7, hasQaliq)

            Dim foundCount As Integer = MehsulaxtarTableAdapter.Fill(Setperakende.mehsulaxtar, son7)

            If foundCount = 0 Then

                ses()
                TextEdit1.Text = ""
                TextEdit1.Focus()
                CustomMessageError.Show("Barkod tapılmadı")

            ElseIf foundCount = 1 AndAlso MehsulaxtarBindingSource.Current("aktiv") = 0 Then
                ses()
                TextEdit1.Text = ""
                TextEdit1.Focus()
                CustomMessageError.Show(MehsulaxtarBindingSource.Current("mehsul") & "  Satışa İcazə Yoxdur")

            Else

                If foundCount = 1 Then

                    Dim satiqiymet As Decimal
                    satiqiymet = Convert.ToDecimal(MehsulaxtarBindingSource.Current("sqiymet"))
                    If satiqiymet = 0 Then

                        ses()
                        TextEdit1.Text = ""
                        TextEdit1.Focus()
                        CustomMessageError.Show("Qiymət 0 olduqda əlavə edilmir")
                    Else

                        Dim perakendemiqdar As Decimal = Convert.ToDecimal(SpinEdit2.EditValue)

                        Dim currentQtyForBarcode As Decimal = 0D
                        Try
                            ' Adds up the quantity of every sale row already holding this barcode,
                            ' because each weighed scan becomes a row of its own.
                            For Each rh As Integer In SaleRowHandles()
                                Dim b As String = ""
                                Try
                                    b = Convert.ToString(GridView1.GetRowCellValue(rh, "barkod"))
                                Catch
                                    WriteHidden("Bare Catch", "kgaxtar", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2291)
                                    b = ""
                                End Try
                                If b = son7 Then
                                    Dim q As Decimal = 0D
                                    Try
                                        q = Convert.ToDecimal(GridView1.GetRowCellValue(rh, "miqdar"))
                                    Catch
                                        WriteHidden("Bare Catch", "kgaxtar", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2301)
                                        q = 0D
                                    End Try
                                    currentQtyForBarcode += q
                                End If
                            Next
                        Catch
                            WriteHidden("Bare Catch", "kgaxtar", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2309)
                            ' If reading the rows fails, the existing total is treated as 0.
                            currentQtyForBarcode = 0D
                        End Try

                        If hasQaliq AndAlso QaligiOlmayanMehsulSatilmasin() AndAlso Val(IdtipSpinEdit.EditValue) = 5 Then
                            If qaliqVal <= 0 Then
                                ses()
                                TextEdit1.Text = ""
                                TextEdit1.Focus()
                                CustomMessageError.Show("Məhsul sayı bitmişdir")
                                Exit Sub
                            End If

                            ' Remaining stock after earlier rows. For example, qaliq 5 with 3.5
                            ' already on the sale leaves 1.5, so a weighed quantity of 2 is cut to
                            ' 1.5 with a message, and nothing remaining refuses the scan.
                            Dim allowedNow As Decimal = qaliqVal - currentQtyForBarcode
                            If allowedNow <= 0 Then
                                ses()
                                TextEdit1.Text = ""
                                TextEdit1.Focus()
                                CustomMessageError.Show("Maximum satıla biləcək miqdar " & qaliqVal.ToString("0.###"))
                                Exit Sub
                            End If
                            If perakendemiqdar > allowedNow Then
                                perakendemiqdar = allowedNow
                                CustomMessageError.Show("Maximum satıla biləcək miqdar " & allowedNow.ToString("0.###"))
                            End If
                        End If

                        AddNewRowToGrid()
                        ' barkod is overwritten with the seven-character code, which is what the
                        ' row loop above compares against.
                        GridView1.SetFocusedRowCellValue("barkod", son7)
                        GridView1.SetFocusedRowCellValue("qaliq", qaliqVal)
                        GridView1.SetFocusedRowCellValue("miqdar", perakendemiqdar)
                        ' The label shows the total stock, not the amount left after this row.
                        LabelControl11.Text = " Qalıq Miqdar  " & qaliqVal.ToString("0.###")
                        SpinEdit2.EditValue = 1
                        TextEdit1.Text = ""
                        TextEdit1.Focus()


                        Hesapla_Setir_Qiymet()
                        GridView1.CloseEditor()
                        GridView1.UpdateCurrentRow()

                    End If

                End If

            End If

        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "", "kgaxtar", "C:\Users\User\Desktop\Project\Magaza-Topdan-Guna\Yenimacro\perakende\perakendesatis.vb", 2364)
            MsgBox(ex.StackTrace & "    0085")

        End Try


    End Sub

End Class
