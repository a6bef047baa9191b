Imports System.Globalization
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Loads deleted documents and their line items into one DataSet; the lower grid follows the
''' selected document through the dataset relation, and the upper list is narrowed to a chosen
''' deletion date range.
''' </summary>
Public Class Silinensenedler
    Dim tarix1 As Date = Date.Today
    Dim tarix2 As Date = Date.Today

    ''' <summary>
    ''' Loads both tables unfiltered, so all deleted documents show until the interval button is
    ''' pressed.
    ''' </summary>
    Private Sub Silinensenedler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.SilinensatislarTableAdapter.Fill(Me.Set_silinensenedler.silinensatislar)
            Me.SilinenhereketlerTableAdapter.Fill(Me.Set_silinensenedler.silinenhereketler)
            DateEdit1.EditValue = tarix1
            DateEdit2.EditValue = tarix2

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.SilinenhereketlerTableAdapter.Fill(Me.Set_silinensenedler.silinenhereketler)
            ' Invariant culture keeps the filter's date literals month-first regardless of
            ' regional settings.
            SilinenhereketlerBindingSource.Filter = String.Format(CultureInfo.InvariantCulture, "silinmesaat >= #{0:M/dd/yyyy}# AND silinmesaat < #{1:M/dd/yyyy}#", DateEdit1.EditValue, CDate(DateEdit2.EditValue).Date.AddDays(1))
            Me.SilinensatislarTableAdapter.Fill(Me.Set_silinensenedler.silinensatislar)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub
End Class
