' Lists the teyyinatlar rows in a read-only grid, filled from the database when the form loads.
' New and edit do no writing here. They prepare the default yeniteyinat instance (a blank row or
' the focused row), show it modally and dispose it, so each opening starts fresh. Delete alone
' writes from this form: it removes the current row and sends the change through the table
' adapter, reloading the list if that fails.
Imports DevExpress.XtraEditors

''' <summary>
''' The purpose codes (teyyinatlar) the cash and payment windows choose from: the list, with new,
''' edit (both in yeniteyinat, which refreshes this list and the four payment windows) and delete.
''' </summary>
Public Class teyinatkodlar
    Inherits XtraForm

    ''' <summary>
    ''' Set by the payment windows' purpose button before they open the list.
    ''' </summary>
    Public teyyinat As Boolean

    ''' <summary>
    ''' This form owns its own setodemeler dataset. yeniteyinat loads and saves through its own
    ''' instance, so the two share no rows in memory.
    ''' </summary>
    Friend WithEvents Setodemeler As New setodemeler()
    Friend WithEvents TeyyinatlarBindingSource As New BindingSource() With {.DataSource = Setodemeler, .DataMember = "teyyinatlar"}
    Friend WithEvents TeyyinatlarTableAdapter As New setodemelerTableAdapters.teyyinatlarTableAdapter()
    Friend WithEvents GridControl1 As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
    Friend WithEvents GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView()
    Friend WithEvents PanelControl1 As New PanelControl() With {.Dock = DockStyle.Bottom, .Height = 44}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Yeni", .Location = New Point(10, 8), .Size = New Size(90, 28)}
    Friend WithEvents SimpleButton2 As New SimpleButton() With {.Text = "Düzəliş", .Location = New Point(106, 8), .Size = New Size(90, 28)}
    Friend WithEvents SimpleButton3 As New SimpleButton() With {.Text = "Sil", .Location = New Point(202, 8), .Size = New Size(90, 28)}
    Friend WithEvents SimpleButton4 As New SimpleButton() With {.Text = "Bağla", .Location = New Point(298, 8), .Size = New Size(90, 28), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Təyinat kodları"
        ClientSize = New Size(520, 400)
        StartPosition = FormStartPosition.CenterParent
        ' The view is set as MainView and added to ViewCollection, and the grid shows rows through
        ' that view.
        GridControl1.MainView = GridView1
        GridControl1.ViewCollection.Add(GridView1)
        GridView1.GridControl = GridControl1
        ' With editing off, rows change only through the buttons and the dialog.
        GridView1.OptionsBehavior.Editable = False
        GridControl1.DataSource = TeyyinatlarBindingSource
        PanelControl1.Controls.AddRange(New Control() {SimpleButton1, SimpleButton2, SimpleButton3, SimpleButton4})
        Controls.Add(GridControl1)
        Controls.Add(PanelControl1)
        CancelButton = SimpleButton4
    End Sub

    Private Sub teyinatkodlar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            TeyyinatlarTableAdapter.Fill(Setodemeler.teyyinatlar)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' AddNew puts an empty row into the dialog's binding source, so its bound editors
            ' start blank for a new code.
            yeniteyinat.TeyyinatlarBindingSource.AddNew()
            yeniteyinat.ShowDialog()
            yeniteyinat.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same edit path as the edit button.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click, GridControl1.DoubleClick
        Try
            ' With no rows there is no focused row, so the id lookup below would fail. This
            ' returns before it.
            If GridView1.RowCount = 0 Then Exit Sub
            ' The dialog's table is filled by the focused row's id. For example, focusing the row
            ' with id 7 passes 7 to FillBy.
            yeniteyinat.TeyyinatlarTableAdapter.FillBy(yeniteyinat.Setodemeler.teyyinatlar, CInt(GridView1.GetFocusedRow()("id")))
            yeniteyinat.ShowDialog()
            yeniteyinat.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Current is Nothing when the list is empty, so there is nothing to delete.
            If TeyyinatlarBindingSource.Current Is Nothing Then Exit Sub
            If CustomMessageBox.Show("Təyinatı silmək istədiyinizdən əminsiniz ?") <> DialogResult.Yes Then Exit Sub
            ' The row is removed from the dataset first. Update then sends that removal to the
            ' database, so the order must stay.
            TeyyinatlarBindingSource.RemoveCurrent()
            TeyyinatlarTableAdapter.Update(Setodemeler.teyyinatlar)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
            ' Refilling after an error reloads the list from the database.
            TeyyinatlarTableAdapter.Fill(Setodemeler.teyyinatlar)
        End Try
    End Sub
End Class
