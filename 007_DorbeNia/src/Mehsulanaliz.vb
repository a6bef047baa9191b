' Shows the form's own Setmalrapor dataset in a read-only grid bound through a BindingSource. The
' constructor only builds and binds the controls and runs no query, so rows appear only after
' other code fills the dataset through the exposed table adapter.
Imports DevExpress.XtraEditors

''' <summary>
''' Product analysis: the totals per invoice type that dbo.stokanalizproceduru returns for one
''' product (malhereketler fills StokanalizproceduruTableAdapter before showing it).
''' </summary>
Public Class Mehsulanaliz
    Inherits XtraForm

    Friend WithEvents Setmalrapor As New Setmalrapor()
    ''' <summary>
    ''' DataMember selects the stokanalizproceduru table inside the dataset, so filling that table
    ''' refreshes the grid through the binding.
    ''' </summary>
    Friend WithEvents StokanalizproceduruBindingSource As New BindingSource() With {.DataSource = Setmalrapor, .DataMember = "stokanalizproceduru"}
    Friend WithEvents StokanalizproceduruTableAdapter As New SetmalraporTableAdapters.stokanalizproceduruTableAdapter()
    Friend WithEvents GridControl1 As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
    Friend WithEvents GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView()

    Public Sub New()
        Text = "Məhsul analizi"
        ClientSize = New Size(820, 420)
        StartPosition = FormStartPosition.CenterParent
        GridControl1.MainView = GridView1
        GridControl1.ViewCollection.Add(GridView1)
        GridView1.GridControl = GridControl1
        GridView1.OptionsBehavior.Editable = False
        GridControl1.DataSource = StokanalizproceduruBindingSource
        Controls.Add(GridControl1)
    End Sub
End Class
