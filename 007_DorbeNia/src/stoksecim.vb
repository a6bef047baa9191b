Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.XtraEditors

Public Class stoksecim
    ''' <summary>
    ''' Relative path of the saved grid layout, resolved against the process's current directory;
    ''' Load, FormClosed and the permission overload must all use this same value.
    ''' </summary>
    Dim xf As String = "xml\stoksecim.xml"
    ''' <summary>
    ''' Starts True and is overwritten by ApplyProductPricePermission; FormClosed reads it to choose
    ''' between saving the layout and deleting it.
    ''' </summary>
    Dim _canViewAndEditProductPrices As Boolean = True
    ''' <summary>
    ''' When a caller sets this, it alone receives the chosen barcode, and fakturayagonder skips the
    ''' scan of open forms.
    ''' </summary>
    Public Property ProductSelectedAction As Action(Of String)

    Private Sub stoksecim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Makes the grid create its view and columns before the stored layout is restored onto
            ' them.
            GridControl1.ForceInitialize()

        Catch ex As Exception

        End Try
        Try
            GridControl1.MainView.RestoreLayoutFromXml(xf)

        Catch ex As Exception
            ' A layout file that cannot be restored is removed, so the next close writes a fresh
            ' one.
            If File.Exists(xf) Then
                File.Delete(xf)
            End If

        End Try
        Try
            ' Fill first, then apply the permission, so whatever the permission sets on GridView1
            ' comes after both the layout restore and the data load.
            MehsulsiyahiTableAdapter.mehsulsecim(Me.Setmehsul.Mehsulsiyahi)
            ApplyProductPricePermission()
            ' Mirrors the saved setting into the checkbox; when it differs from the designer
            ' default of checked, CheckedChanged fires and saves the same value again.
            If My.Settings.aftobaglanma = True Then
                CheckEdit1.Checked = True
            ElseIf My.Settings.aftobaglanma = False Then
                CheckEdit1.Checked = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                ApplyProductPricePermission()
            Catch
                ApplyProductPricePermission(False)
            End Try
        End Try

    End Sub
    Private Sub ApplyProductPricePermission()
        ' Reads the rights from the main form's permission binding source on every call, so
        ' refresh and the column button use the current rights.
        ApplyProductPricePermission(PermissionAccess.CanViewAndEditProductPrices(Esasform.SelahiyetyukleBindingSource))
    End Sub
    ''' <summary>
    ''' Stores the flag for FormClosed, lets ProductPriceGridPermission adjust the grid, and when
    ''' access is denied removes the stored layout so a layout saved while access was allowed is not
    ''' restored later.
    ''' </summary>
    Private Sub ApplyProductPricePermission(canViewAndEdit As Boolean)
        _canViewAndEditProductPrices = canViewAndEdit
        ProductPriceGridPermission.Apply(GridView1, canViewAndEdit, Nothing)
        If Not canViewAndEdit AndAlso File.Exists(xf) Then
            File.Delete(xf)
        End If
    End Sub

    Private Sub BarLargeButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub

    Private Sub BarLargeButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs)

    End Sub
    ''' <summary>
    ''' Does nothing on an empty grid; otherwise sends the focused row's barkod, and every matching
    ''' document form that is open gets it in its TextEdit1 and then runs axtaris; aftobaglan runs
    ''' after each delivery.
    ''' </summary>
    Public Sub fakturayagonder()
        Dim b As String
        Try

            If GridView1.RowCount = 0 Then

            Else
                b = GridView1.GetFocusedRow().Item("barkod")
                If ProductSelectedAction IsNot Nothing Then
                    ProductSelectedAction.Invoke(b)
                    aftobaglan()
                    Return
                End If

                For Each rForm As Form In Application.OpenForms

                    If TypeOf rForm Is alisfaktura Then

                        CType(rForm, alisfaktura).TextEdit1.Text = b
                        CType(rForm, alisfaktura).axtaris()
                        aftobaglan()
                    ElseIf TypeOf rForm Is alisqaytarma Then

                        CType(rForm, alisqaytarma).TextEdit1.Text = b
                        CType(rForm, alisqaytarma).axtaris()
                        aftobaglan()

                    ElseIf TypeOf rForm Is satisfaktura Then

                        CType(rForm, satisfaktura).TextEdit1.Text = b
                        CType(rForm, satisfaktura).axtaris()
                        aftobaglan()
                    ElseIf TypeOf rForm Is yenisatisfaktura Then

                        CType(rForm, yenisatisfaktura).TextEdit1.Text = b
                        CType(rForm, yenisatisfaktura).axtaris()
                        aftobaglan()
                    ElseIf TypeOf rForm Is satisqaytarma Then

                        CType(rForm, satisqaytarma).TextEdit1.Text = b
                        CType(rForm, satisqaytarma).axtaris()
                        aftobaglan()

                    ElseIf TypeOf rForm Is sayimfakturam Then
                        ' This branch writes to the found instance rForm itself.
                        Dim sayimForm As sayimfakturam = CType(rForm, sayimfakturam)
                        sayimForm.TextEdit1.Text = b
                        sayimForm.axtaris()
                        aftobaglan()

                    End If

                Next

            End If

        Catch ex As Exception
            ' Any failure shows the exception's message.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Closes only when the saved setting is on; it reads My.Settings, which CheckedChanged keeps
    ''' in step with the checkbox.
    ''' </summary>
    Public Sub aftobaglan()
        Try
            If My.Settings.aftobaglanma = True Then

                Me.Close()
            Else
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking the grid sends whichever row is focused.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try


            fakturayagonder()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
        Try
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Each edit replaces the view's find filter with the box contents, so clearing the box
            ' clears the filter.
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub stoksecim_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' With prices denied the layout is deleted and never saved.
            If Not _canViewAndEditProductPrices Then
                If File.Exists(xf) Then File.Delete(xf)
                Return
            End If

            ' Filters and find text are cleared before saving, so the saved layout opens
            ' unfiltered.
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(xf)

        Catch ex As Exception

        End Try


    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' The Insert shortcut checks the main form's license flag before opening yenistok on a
            ' new row whose registration date defaults to today.
            If Esasform.kecerli = False Then
                XtraMessageBox.Show("Lisenziya Qeydləri Tapılmadı")
                Exit Sub
            End If
            yenistok.Setmehsul.mehsul.qeydtarixColumn.DefaultValue = Date.Today
            yenistok.MehsulBindingSource.AddNew()
            yenistok.ShowDialog()
            yenistok.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Try

            ' The F4 shortcut does nothing on an empty grid; otherwise it passes the focused row's
            ' id as a string to yenistok.
            If GridView1.RowCount = 0 Then
            Else

                If Esasform.kecerli = False Then
                    XtraMessageBox.Show("Lisenziya Qeydləri Tapılmadı")
                    Exit Sub
                End If
                Dim b As String = GridView1.GetFocusedRow().Item("id")


                yenistok.LoadProductForExternalEdit(b)

                yenistok.ShowDialog()
                yenistok.Dispose()
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub SəhfəniYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SəhfəniYeniləToolStripMenuItem.Click
        Try
            ' The F5 shortcut refills the list; the adapter has ClearBeforeFill set, so rows are
            ' replaced rather than appended, and the permission is applied again afterwards.
            MehsulsiyahiTableAdapter.mehsulsecim(Me.Setmehsul.Mehsulsiyahi)
            ApplyProductPricePermission()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Try
            ' Every toggle is saved at once, so aftobaglan sees it right away.
            If CheckEdit1.Checked = True Then

                My.Settings.aftobaglanma = True
                My.Settings.Save()

            ElseIf CheckEdit1.Checked = False Then
                My.Settings.aftobaglanma = False
                My.Settings.Save()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try

            ' Applies the current rights before the column chooser opens.
            ApplyProductPricePermission()
            GridView1.ShowCustomization()
            GridView1.CustomizationForm.Text = "Sütun Seçimi"
        Catch ex As Exception

        End Try
    End Sub
End Class
