Imports DevExpress.XtraGrid
Imports DevComponents.DotNetBar

''' <summary>
''' Lists sales and returns for the date range in DateEdit1 and DateEdit2, and per-user totals below
''' them, by filling two tables of one typed DataSet that feed the two grids. Load only sets the
''' delete permission from the current role. Nothing is listed until yukle runs, and every date
''' button and the refresh item refill through it. duzelis sends the focused row to one of several
''' dialogs, chosen by invoice type and sale type. Column changes in either grid are written
''' straight to its own XML layout file, which gridyukle reads back.
''' </summary>
Public Class satiscontrol
    ''' <summary>
    ''' Relative paths, so the layout files resolve against the process working directory. The same
    ''' path is used for both saving and restoring.
    ''' </summary>
    Dim satissiyahi As String = "xml\satissiyahi.xml"
    Dim satitoplam As String = "xml\satistoplam.xml"
    Dim tarix1 As Date = Date.Today
    Dim tarix2 As Date = Date.Today
    Public Property IsDataLoaded As Boolean = False
    Private Sub satiscontrol_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Try
                ' With no permission row, Current is Nothing and the lookup throws. The Catch then
                ' disables the delete item.
                Me.SelahiyetyukleTableAdapter.FillBy(Me.Setistifadeciler.Selahiyetyukle, CInt(Esasform.idselahiyet))
                If SelahiyetyukleBindingSource.Current("deposatissilme") = True Then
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
    ''' ForceInitialize makes the columns exist before a layout is applied to them. A missing or
    ''' unreadable file throws and is ignored, so the grid keeps its designer layout.
    ''' </summary>
    Public Sub gridyukle()
        Try
            GridControl1.ForceInitialize()
            GridControl2.ForceInitialize()
            GridControl1.MainView.RestoreLayoutFromXml(satissiyahi)
            GridControl2.MainView.RestoreLayoutFromXml(satitoplam)
        Catch ex As Exception

        End Try
    End Sub
    Public Sub yukle()
        Try
            ' Both tables take the same date pair, so the totals grid always covers the same range
            ' as the list. Any failure is shown in a message.
            Me.SatissiyahiTableAdapter.Fill(Me.Setsatis.Satissiyahi, DateEdit1.EditValue, DateEdit2.EditValue)
            Me.SatistoplamTableAdapter.Fill(Me.Setsatis.Satistoplam, DateEdit1.EditValue, DateEdit2.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub satissiyahisaxla()
        Try
            ' Clears the search text before saving, since GridView1 stores all options and would
            ' otherwise keep the current search in the saved layout.
            GridView1.FindFilterText = ""
            GridView1.ClearDocument()
            GridControl1.MainView.SaveLayoutToXml(satissiyahi)
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub
    Public Sub Toplamsiyahisaxla()
        Try
            ' The totals grid also drops its active column filter before saving, which the list
            ' grid does not do; it is put back after the layout is saved.
            Dim filtr As String = GridView2.ActiveFilterString
            Me.GridView2.ActiveFilter.Clear()
            GridView2.FindFilterText = ""
            GridView2.ClearDocument()
            GridControl2.MainView.SaveLayoutToXml(satitoplam)
            GridView2.ActiveFilterString = filtr
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GörünüşüSaxlaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünüşüSaxlaToolStripMenuItem.Click
        Try
            satissiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Moves to the single day before the old start. With a range of 10 to 12, the end becomes 10,
    ''' then both step back, giving 9 to 9. An empty date throws in the late-bound AddDays and the
    ''' Catch leaves the range unchanged.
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

    ''' <summary>
    ''' Moves to the single day after the old end. With a range of 10 to 12, the start becomes 12,
    ''' then both step forward, giving 13 to 13.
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

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            DateEdit1.EditValue = Date.Today
            DateEdit2.EditValue = Date.Today
            yukle()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub YeniSatışToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            satisfaktura.IsNewInvoice = True
            satisfaktura.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            satisfaktura.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            satisfaktura.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            satisfaktura.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            satisfaktura.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 5
            satisfaktura.Setalis.Qaimeler.satistipidColumn.DefaultValue = 1
            satisfaktura.QaimelerBindingSource.AddNew()
            satisfaktura.ShowDialog()
            satisfaktura.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The column defaults are set before AddNew so the new invoice row picks them up: today's
    ''' dates, the current time, the user from the login lookup, type 6 (which duzelis treats as a
    ''' return) and sale type 1. A blank movement line is also added. After Dispose, the next use of
    ''' the default form instance builds a fresh form.
    ''' </summary>
    Private Sub SatışıQaytarmaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SatışıQaytarmaToolStripMenuItem.Click
        Try
            satisqaytarma.IsNewInvoice = True
            satisqaytarma.Setalis.Qaimeler.tarix1Column.DefaultValue = Date.Today
            satisqaytarma.Setalis.Qaimeler.tarix2Column.DefaultValue = Date.Today
            satisqaytarma.Setalis.Qaimeler.saatColumn.DefaultValue = Date.Now
            satisqaytarma.Setalis.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            satisqaytarma.Setalis.Qaimeler.idqaimetipColumn.DefaultValue = 6
            satisqaytarma.Setalis.Qaimeler.satistipidColumn.DefaultValue = 1
            satisqaytarma.QaimelerBindingSource.AddNew()
            satisqaytarma.HereketlerBindingSource.AddNew()
            satisqaytarma.ShowDialog()
            satisqaytarma.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty grid does nothing. Otherwise the id is taken from the focused row, and a
    ''' non-numeric id fails in CInt; any error is shown in a message.
    ''' </summary>
    Private Sub SilməkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SilməkToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then

            Else
                Dim id As String = GridView1.GetFocusedRow("id")


                If CustomMessageBox.Show("Silmək istədiyinizdən əminsiniz ?") = Windows.Forms.DialogResult.Yes Then
                    ' The related records are removed by invoice id first, and the invoice row
                    ' itself last, all four in one transaction.
                    Using scope As New Transactions.TransactionScope()
                        Me.SatissiyahiTableAdapter.mallarsil(CInt(id))
                        Me.SatissiyahiTableAdapter.hereketsil(CInt(id))
                        Me.SatissiyahiTableAdapter.qaimetoplamsil(CInt(id))
                        Me.SatissiyahiTableAdapter.qaimesil(id)
                        scope.Complete()
                    End Using
                    ' The row is removed only from the local grid, not by refilling the list. The
                    ' stock and account views are reloaded because the deletion changes them, and
                    ' only the totals table is refilled.
                    GridView1.DeleteSelectedRows()
                    Esasform.Stoklarcontrol1.Yukle(False, Nothing)
                    Esasform.Caricontrol1.yukle()
                    Me.SatistoplamTableAdapter.Fill(Me.Setsatis.Satistoplam, DateEdit1.EditValue, DateEdit2.EditValue)
                    GridView2.RefreshData()
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saving is allowed if the row is dated today. Otherwise it depends on the kohnetarixmiqdar
    ''' permission: a row from yesterday can be saved only when that flag is True. Rows of type 5 or
    ''' 6 with sale type 1 open editors, while sale type 0 opens the read-only receipt details. Any
    ''' other combination does nothing.
    ''' </summary>
    Public Sub duzelis()
        Try
            Dim id As String = GridView1.GetFocusedRow("id")
            Dim tarix As Date = GridView1.GetFocusedRow("tarix1")
            Dim deyer As Integer = GridView1.GetFocusedRow("idqaimetip")
            Dim t As Boolean = tarix.Date = Date.Today
            Dim t3 As Boolean = SelahiyetyukleBindingSource.Current("kohnetarixmiqdar")
            Dim aktiv As Boolean = False
            If t = True Then
                aktiv = True
            Else
                aktiv = t3
            End If
            If deyer = 5 And GridView1.GetFocusedRow("satistipid") = 1 Then

                ' Loads the invoice header and its lines by id into the editor's own dataset. IsNewInvoice is
                ' set False here, whereas the new-invoice path sets it True.
                yenisatisfaktura.QaimelerTableAdapter.FillBy(yenisatisfaktura.Setperakende.Qaimeler, id)
                yenisatisfaktura.PerakendemalhereketTableAdapter.FillBy2(yenisatisfaktura.Setperakende.Perakendemalhereket, id)
                yenisatisfaktura.btnsave.Enabled = aktiv
                yenisatisfaktura.btnsave_close.Enabled = aktiv
                yenisatisfaktura.btnprinter.Enabled = True
                yenisatisfaktura.SimpleButton3.Enabled = True
                yenisatisfaktura.IsNewInvoice = False
                yenisatisfaktura.ShowDialog()
                yenisatisfaktura.Dispose()
            ElseIf deyer = 6 And GridView1.GetFocusedRow("satistipid") = 1 Then

                ' Returns reuse the return dialog, with its two buttons gated by the same aktiv
                ' rule.
                satisqaytarma.QaimelerTableAdapter.FillBy(satisqaytarma.Setalis.Qaimeler, id)
                satisqaytarma.MalhereketTableAdapter.FillBy(satisqaytarma.Setalis.malhereket, id)
                satisqaytarma.SimpleButton2.Enabled = aktiv
                satisqaytarma.SimpleButton3.Enabled = aktiv
                satisqaytarma.ShowDialog()
                satisqaytarma.Dispose()

            ElseIf deyer = 5 And GridView1.GetFocusedRow("satistipid") = 0 Then
                ' The caption is built from the operation number followed by a fixed text. The
                ' notes are read through the binding source's current row, which follows the
                ' focused grid row.
                Dim düzelis As String = GridView1.GetFocusedRow("nomre")
                qebzdetallar.OdemedetalTableAdapter.Fill(qebzdetallar.Setsatis.odemedetal, id)
                qebzdetallar.NagddetallarTableAdapter.FillBy(qebzdetallar.Setsatis.Nagddetallar, id)
                qebzdetallar.LabelControl2.Text = düzelis & "  " & "Kassa Satış" & "  " & "Satılan məhsullar"
                qebzdetallar.qeydtxt.Text = SatissiyahiBindingSource.Current("qeydler").ToString
                qebzdetallar.ShowDialog()
                qebzdetallar.Dispose()
            ElseIf deyer = 6 And GridView1.GetFocusedRow("satistipid") = 0 Then
                Dim düzelis As String = GridView1.GetFocusedRow("nomre")
                qebzdetallar.OdemedetalTableAdapter.Fill(qebzdetallar.Setsatis.odemedetal, id)
                qebzdetallar.NagddetallarTableAdapter.FillBy(qebzdetallar.Setsatis.Nagddetallar, id)
                qebzdetallar.LabelControl2.Text = düzelis & "  " & "Kassa Qaytarma" & "  " & "Qaytarılan məhsullar"
                qebzdetallar.qeydtxt.Text = SatissiyahiBindingSource.Current("qeydler").ToString
                qebzdetallar.ShowDialog()
                qebzdetallar.Dispose()
            End If
        Catch ex As Exception
            ' One of the few handlers in this control that show an error to the user. Most others
            ' swallow errors silently.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' F4, double-click and the invoice-edit item all reach duzelis only when the grid has rows.
    ''' </summary>
    Private Sub DüzəlişEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzəlişEtToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then

            Else
                duzelis()

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Try
            If GridView1.RowCount = 0 Then

            Else
                duzelis()

            End If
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
    ''' GridView1 hides its find panel, so this box is the only way to enter search text. Each
    ''' keystroke reapplies the filter.
    ''' </summary>
    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            GridView1.FindFilterText = TextEdit1.Text
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any resize, reorder or opening of the column chooser saves the layout at once, so no
    ''' explicit save step is needed.
    ''' </summary>
    Private Sub GridView1_ColumnWidthChanged(sender As Object, e As Views.Base.ColumnEventArgs) Handles GridView1.ColumnWidthChanged
        Try
            satissiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView1.ColumnPositionChanged
        Try
            satissiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView1.ShowCustomizationForm
        Try
            satissiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The totals grid saves to its own file, separate from the list's file.
    ''' </summary>
    Private Sub GridView2_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridView2.ColumnPositionChanged
        Try
            Toplamsiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView2_ColumnWidthChanged(sender As Object, e As Views.Base.ColumnEventArgs) Handles GridView2.ColumnWidthChanged
        Try
            Toplamsiyahisaxla()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView2_ShowCustomizationForm(sender As Object, e As EventArgs) Handles GridView2.ShowCustomizationForm
        Try
            Toplamsiyahisaxla()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens the refused-sales list: the audit centre's cancelled-sales section.
    ''' </summary>
    Private Sub İmtinaSatışlarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İmtinaSatışlarToolStripMenuItem.Click
        Try
            AuditCenterForm.ShowAudit(FindForm(), AuditCenterSection.CancelledSales)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' F5 reloads both tables for the current date range.
    ''' </summary>
    Private Sub SiyahınıYeniləToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SiyahınıYeniləToolStripMenuItem.Click
        Try
            yukle()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SatışFakturaDüzəlişToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SatışFakturaDüzəlişToolStripMenuItem.Click
        Try
            If GridView1.RowCount = 0 Then

            Else
                duzelis()

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same defaults as the return path, except type 5 on the retail dataset. No movement line is
    ''' pre-added.
    ''' </summary>
    Private Sub YeniSatışFakturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YeniSatışFakturaToolStripMenuItem.Click
        Try
            yenisatisfaktura.IsNewInvoice = True
            yenisatisfaktura.Setperakende.Qaimeler.tarix1Column.DefaultValue = Date.Today
            yenisatisfaktura.Setperakende.Qaimeler.tarix2Column.DefaultValue = Date.Today
            yenisatisfaktura.Setperakende.Qaimeler.saatColumn.DefaultValue = Date.Now
            yenisatisfaktura.Setperakende.Qaimeler.idistifadeciColumn.DefaultValue = giris.LookUpEdit1.EditValue
            yenisatisfaktura.Setperakende.Qaimeler.idqaimetipColumn.DefaultValue = 5
            yenisatisfaktura.Setperakende.Qaimeler.satistipidColumn.DefaultValue = 1
            yenisatisfaktura.QaimelerBindingSource.AddNew()
            yenisatisfaktura.ShowDialog()
            yenisatisfaktura.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
