' Runs one fixed SQL query when the form loads and shows the result in a read-only grid. A
' connection or query failure is reported in a message box and leaves the grid without a data
' source.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Dead stock: the products the dashboard counts as DeadStock, received (invoice type 1 or 13)
''' and never issued, with what is on hand and its purchase value.
''' </summary>
Public Class Olustokforum
    Inherits XtraForm

    ''' <summary>
    ''' Rows are grouped per product. HAVING keeps products whose received quantity on invoice types
    ''' 1 and 13 is positive and whose issued total is zero. qaliq sums giren over all types, and
    ''' aliskeyeri multiplies it by the purchase price, so 12 received at 2.50 gives 30.00; a null
    ''' price gives 0.
    ''' </summary>
    Private Const DeadStockQuery As String = "SELECT m.id, m.kod, m.mehsul, m.barkod, SUM(ISNULL(mh.giren, 0)) AS qaliq, m.aqiymet, SUM(ISNULL(mh.giren, 0)) * ISNULL(m.aqiymet, 0) AS aliskeyeri, MAX(mh.tarix1) AS songiris FROM dbo.malhereket mh INNER JOIN dbo.mehsul m ON m.id = mh.idmal GROUP BY m.id, m.kod, m.mehsul, m.barkod, m.aqiymet HAVING SUM(CASE WHEN mh.idqaimetipi IN (1, 13) THEN ISNULL(mh.giren, 0) ELSE 0 END) > 0 AND SUM(ISNULL(mh.cixan, 0)) = 0 ORDER BY m.mehsul"

    Friend WithEvents GridControl1 As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
    Friend WithEvents GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView()

    Public Sub New()
        Text = "Satılmayan (ölü) stok"
        ClientSize = New Size(820, 480)
        StartPosition = FormStartPosition.CenterParent
        GridControl1.MainView = GridView1
        GridControl1.ViewCollection.Add(GridView1)
        GridView1.GridControl = GridControl1
        GridView1.OptionsBehavior.Editable = False
        Controls.Add(GridControl1)
    End Sub

    Private Sub Olustokforum_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim table As New DataTable()
            Using adapter As New SqlDataAdapter(DeadStockQuery, DbConnectionStore.ReadConnectionString(Nothing, False))
                adapter.Fill(table)
            End Using
            GridControl1.DataSource = table
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
