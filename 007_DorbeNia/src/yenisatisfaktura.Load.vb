Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class yenisatisfaktura
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The order matters: settings, customers and units are filled first, then the grid layout is
    ''' restored, then styled, then the summary is attached. All steps share one Try, so an
    ''' exception in any step skips every step after it and its message is shown.
    ''' </summary>
    Private Sub yenisatisfaktura_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Timer1.Interval = 1000
        Timer1.Stop()
        Try
            Me.AyarTableAdapter.Fill(Me.Setperakende.Ayar)
            ' Customers go into Setperakende1, a separate dataset instance from the one holding
            ' settings and units.
            Me.CarisiyahiTableAdapter.Fill(Me.Setperakende1.Carisiyahi)

            Me.MehsulolcuTableAdapter.Fill(Me.Setperakende.mehsulolcu)
            ' Forces the grid to create its view and columns, so the layout restore below has
            ' columns to match against.
            GridControl1.ForceInitialize()
            SafeGridLayoutManager.RestoreOrDefault(
                GridView1,
                Me.satisfaktura,
                Me.InvoiceLayoutSchemaVersion,
                New String() {"idmal", "barkod", "miqdar", "qiymet"})
            InvoiceVisualStyle.ApplyInvoiceGridPolicy(GridView1)

            _invoiceSummaryPresenter = InvoiceLineSummaryPresenter.Attach(
                PanelControl3,
                Nothing,
                GridView1,
                Me.PerakendemalhereketBindingSource,
                Me.Setperakende.mehsulolcu)

            ' Removes any sort the restored layout carried, so rows appear in data-source order
            ' and the indicator numbers follow that order.
            GridView1.ClearSorting()
            ' The invoice number is proposed only when IsNewInvoice is True. Otherwise txtqaime keeps its
            ' text.
            If IsNewInvoice = True Then

                ' + binds tighter than &, so the number is incremented before being joined. For
                ' example, satisno 41 gives "ST" & 42, which is "ST42".
                txtqaime.Text = "ST" & AyarBindingSource.Current("satisno") + 1

            End If


            ' 0 is treated as no customer.
            If idcarispinedit.EditValue = 0 Then
                LabelControl12.Text = ""
            Else
                ' Reads the qaliq column of the selected customer row. For example, qaliq 150.5
                ' shows "Qalıq Hesab  150.5".
                LabelControl12.Text = "Qalıq Hesab  " & idcarispinedit.GetColumnValue("qaliq")
            End If

            SpinEdit2.Properties.DisplayFormat.FormatType = FormatType.Numeric
            ' G29 drops trailing zeros from a decimal, so 12.500 displays as "12.5".
            SpinEdit2.Properties.DisplayFormat.FormatString = "G29"

        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Numbers data rows from 1 in the row indicator. 1.ToString gives "1", and VB adds it
    ''' numerically to the handle, so handle 4 becomes 5 and CStr turns that into "5".
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try

            ' Group rows and special rows have negative handles, so they keep their default
            ' indicator text.
            If e.RowHandle >= 0 Then
                e.Info.DisplayText = CStr(e.RowHandle + 1.ToString)
            End If
        Catch ex As Exception

        End Try
    End Sub



End Class
