Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
''' <summary>
''' Data comes from AlissiyahiTableAdapter into Setalis.Alissiyahi, which the grid shows through
''' AlissiyahiBindingSource. Records with idqaimetip 1 open in alisfaktura and records with
''' idqaimetip 2 open in alisqaytarma, both for creating and for editing.
''' </summary>
Public Class alislarcontrol
    ''' <summary>
    ''' Relative path, so it resolves against the process's current directory. gridsaxla writes the
    ''' grid layout to this file and gridyukle reads it back.
    ''' </summary>
    Dim alissiyahi As String = "xml\alissiyahi.xml"
    ''' <summary>
    ''' tarix1 and tarix2 only seed the two date editors on load; the later date logic reads the
    ''' editors, not these fields.
    ''' </summary>
    Private tarix1 As Date = Date.Today
    Private tarix2 As Date = Date.Today
    Public Property IsDataLoaded As Boolean = False

    ''' <summary>
    ''' The list is loaded before the permission lookup. The inner Try means a failed permission
    ''' lookup still leaves the list loaded. In that case the delete item is disabled.
    ''' </summary>
    Private Sub alislarcontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2
            yukle()
            Try
                ' This fills the permission row for the current role. duzelis later reads
                ' SelahiyetyukleBindingSource.Current, so editing depends on this fill having
                ' succeeded.
                SelahiyetyukleTableAdapter.FillBy(Setistifadeciler.Selahiyetyukle, CInt(Esasform.idselahiyet))
                If SelahiyetyukleBindingSource.Current("depoalissilme") = True Then
                    SilməkToolStripMenuItem.Enabled = True
                Else
                    SilməkToolStripMenuItem.Enabled = False
                End If
            Catch ex As Exception
                SilməkToolStripMenuItem.Enabled = False
            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' ForceInitialize builds the view before the saved layout is applied. A missing or unreadable
    ''' layout file is swallowed, and the designer layout stays.
    ''' </summary>
    Public Sub gridyukle()
        Try
            GridControl1.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(alissiyahi)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BarButtonItem4_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            yukle()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub YeniAlışToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniAlışToolStripMenuItem.Click
        Try
            ' Column defaults must be set before AddNew, because the new row takes its values from
            ' them. Type 1 is what duzelis and the delete handler route to alisfaktura.
            alisfaktura.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            alisfaktura.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            alisfaktura.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            alisfaktura.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            alisfaktura.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 1
            alisfaktura.QaimelerBindingSource.AddNew()
            ' alisfaktura is used as a Visual Basic default form instance. Disposing it after the
            ' modal dialog closes makes the next access create a fresh form, so no state from this
            ' dialog carries into the next one.
            alisfaktura.ShowDialog()
            alisfaktura.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' focusId is optional. When it is given, the matching id is focused after the reload. Find
    ''' returns -1 when the id is not in the range.
    ''' </summary>
    Public Sub yukle(Optional focusId As Object = Nothing)
        Try
            Dim startDate As Date = NormalizeListDate(DateEdit1.EditValue)
            Dim endDate As Date = NormalizeListDate(DateEdit2.EditValue)
            ' Reversed editors are swapped rather than rejected. For example, day 9 to day 5 is
            ' queried as day 5 to day 9.
            If endDate < startDate Then
                Dim tempDate As Date = startDate
                startDate = endDate
                endDate = tempDate
            End If
            ' The upper bound passed is the day after the later date. For example, editors set to
            ' day 3 and day 5 send day 3 and day 6. Because ClearBeforeFill is set, rows from the
            ' previous range are replaced rather than appended.
            AlissiyahiTableAdapter.FillByDateRange(Setalis.Alissiyahi, startDate, endDate.Date.AddDays(1))
            ' This clears any BindingSource filter so every row in the fetched range is visible.
            ' The grid's find text is separate and is not touched.
            AlissiyahiBindingSource.Filter = Nothing
            If focusId IsNot Nothing Then
                AlissiyahiBindingSource.Position = AlissiyahiBindingSource.Find("id", focusId)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Null, DBNull or unparsable values all fall back to today, and the time part is dropped. For
    ''' example, day 4 at 15:30 becomes day 4 at 00:00. The value is formatted and parsed with the
    ''' same current culture, so a Date survives the round trip.
    ''' </summary>
    Private Shared Function NormalizeListDate(value As Object) As Date
        If value Is Nothing OrElse value Is DBNull.Value Then Return Date.Today
        Dim parsed As Date
        If Date.TryParse(Convert.ToString(value), parsed) Then
            Return parsed.Date
        End If
        Return Date.Today
    End Function


    Private Sub YeniAlışıQaytarmaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniAlışıQaytarmaToolStripMenuItem.Click
        Try
            alisqaytarma.IsNewInvoice = True
            alisqaytarma.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            alisqaytarma.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            alisqaytarma.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            alisqaytarma.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            ' Type 2 marks a return. Unlike a new purchase, a return also starts with one empty
            ' movement row via HereketlerBindingSource.
            alisqaytarma.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 2
            alisqaytarma.QaimelerBindingSource.AddNew()
            alisqaytarma.HereketlerBindingSource.AddNew()
            alisqaytarma.ShowDialog()
            alisqaytarma.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Public Sub gridsaxla()
        Try
            ' The filter and find text are cleared first so they are not written into the saved
            ' layout; both are put back after the layout is saved.
            Dim filtr As String = GridView1.ActiveFilterString
            GridView1.ActiveFilter.Clear()
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(alissiyahi)
            GridView1.ActiveFilterString = filtr
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GörünüşüSaxlaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub duzelis()
        Try
            ' The RowCount guard stops GetFocusedRow from being read on an empty list.
            If GridView1.RowCount > 0 Then

                Dim id As String = GridView1.GetFocusedRow()("id")
                Dim tarix As Date = GridView1.GetFocusedRow()("tarix1")
                Dim qtip As Integer = GridView1.GetFocusedRow()("idqaimetip")
                ' This value is False only when the kohnetarixmiqdar permission is False and the
                ' record is not dated today. For example, with the permission off and a record
                ' from yesterday, SimpleButton1 and SimpleButton2 are disabled. With the
                ' permission on, they are always enabled.
                Dim [readonly] As Boolean = Not (SelahiyetyukleBindingSource.Current("kohnetarixmiqdar") = False AndAlso tarix <> Date.Today)
                ' The header and its movement rows are both loaded by the record id before the
                ' dialog opens. Types other than 1 and 2 do nothing.
                Select Case qtip
                    Case 1
                        alisfaktura.IsNewInvoice = False
                        alisfaktura.QaimelerTableAdapter.FillBy(alisfaktura.Setalis.Qaimeler, CInt(id))
                        alisfaktura.MalhereketTableAdapter.FillBy(alisfaktura.Setalis.malhereket, CInt(id))
                        alisfaktura.SimpleButton3.Enabled = True
                        alisfaktura.SimpleButton4.Enabled = True
                        alisfaktura.SimpleButton5.Enabled = True
                        alisfaktura.SimpleButton1.Enabled = [readonly]
                        alisfaktura.SimpleButton2.Enabled = [readonly]
                        alisfaktura.ShowDialog()
                        alisfaktura.Dispose()
                    Case 2
                        alisqaytarma.IsNewInvoice = False
                        alisqaytarma.QaimelerTableAdapter.FillBy(alisqaytarma.Setalis.Qaimeler, CInt(id))
                        alisqaytarma.MalhereketTableAdapter.FillBy(alisqaytarma.Setalis.malhereket, CInt(id))
                        alisqaytarma.SimpleButton3.Enabled = True
                        alisqaytarma.SimpleButton4.Enabled = True
                        alisqaytarma.SimpleButton5.Enabled = True
                        alisqaytarma.SimpleButton1.Enabled = [readonly]
                        alisqaytarma.SimpleButton2.Enabled = [readonly]
                        alisqaytarma.ShowDialog()
                        alisqaytarma.Dispose()
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişEtToolStripMenuItem.Click
        Try
            duzelis()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            duzelis()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            yukle()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs)
        Try

            ' Sets the grid's find text directly, so searching works even though the find panel
            ' itself is turned off in the designer.
            GridView1.FindFilterText = TextEdit1.Text

        Catch ex As Exception
        End Try
    End Sub

    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click
        Try
            ' An empty grid makes delete a no-op.
            If GridView1.RowCount = 0 Then
            Else

                ' The id is read as text and converted with CInt for each adapter call. A
                ' non-numeric id throws, and the message box below shows the error.
                Dim nomre As String = GridView1.GetFocusedRow()("id").ToString
                Dim idqaimetip As Integer = Convert.ToInt32(GridView1.GetFocusedRow()("idqaimetip"))
                If idqaimetip = 1 Then
                    ' Nothing is deleted unless the user answers Yes. The three queries run in one
                    ' transaction: if any throws, none of them is kept and the grid row stays.
                    If CustomMessageBox.Show("Alış qaiməsini silmək istədiyinizdən əminsiniz ?") = Windows.Forms.DialogResult.Yes Then
                        Using scope As New Transactions.TransactionScope()
                            AlissiyahiTableAdapter.mallarsil(CInt(nomre))
                            AlissiyahiTableAdapter.hereketsil(CInt(nomre))
                            AlissiyahiTableAdapter.qaimesil(CInt(nomre))
                            scope.Complete()
                        End Using
                        GridView1.DeleteSelectedRows()
                    End If
                ElseIf idqaimetip = 2 Then
                    If CustomMessageBox.Show("Alış qaytarma qaiməsini silmək istədiyinizdən əminsiniz ?") = Windows.Forms.DialogResult.Yes Then
                        Using scope As New Transactions.TransactionScope()
                            AlissiyahiTableAdapter.qaimesil(CInt(nomre))
                            AlissiyahiTableAdapter.hereketsil(CInt(nomre))
                            AlissiyahiTableAdapter.mallarsil(CInt(nomre))
                            scope.Complete()
                        End Using
                        GridView1.DeleteSelectedRows()
                        ' After a return is deleted, the main form's stock and account lists are
                        ' reloaded. The purchase branch above does not do this.
                        Esasform.Stoklarcontrol1.Yukle(False, Nothing)
                        Esasform.Caricontrol1.yukle()
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moving a column, resizing one, or opening the customization form saves the layout
    ''' immediately. Each of these also clears the grid's current search through gridsaxla.
    ''' </summary>
    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridView1_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        Try
            gridsaxla()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DateEdit1.EditValue = Date.Today
            DateEdit2.EditValue = Date.Today
            yukle()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The range collapses to the single day before the old start. For example, editors on day 10
    ''' and day 15 become day 9 and day 9. AddDays is late-bound on the Object EditValue, so an
    ''' empty editor throws, and the error is swallowed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            DateEdit2.EditValue = DateEdit1.EditValue
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(-1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddDays(-1)
            yukle()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            yukle()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The range collapses to the single day after the old end. For example, day 10 to day 15
    ''' becomes day 16 to day 16.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            DateEdit1.EditValue = DateEdit2.EditValue
            DateEdit1.EditValue = DateEdit1.EditValue.AddDays(1)
            DateEdit2.EditValue = DateEdit2.EditValue.AddDays(1)
            yukle()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every edit to the search box, so the grid refilters on each keystroke.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged_1(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception
        End Try
    End Sub
End Class
