' Loads inactive product rows through a table adapter into a dataset that a read-only grid shows.
' The "Aktiv et" button writes the change straight to the database for the focused row, then
' refills the same dataset table so the grid matches the database again. Both steps show any error
' as a message box and leave the form open.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' The passive products (mehsul.aktiv = 0) that stoklarcontrol's "Passiv et" hid from the lists.
''' "Aktiv et" makes the focused product active again and drops it from this list.
''' </summary>
Public Class passivmehsullar
    Inherits XtraForm

    Friend WithEvents Setmehsul As New setmehsul()
    ''' <summary>
    ''' The binding source points at the Passivmehsullar table of Setmehsul, so refilling that table
    ''' updates the grid without rebinding.
    ''' </summary>
    Friend WithEvents PassivmehsullarBindingSource As New BindingSource() With {.DataSource = Setmehsul, .DataMember = "Passivmehsullar"}
    Friend WithEvents PassivmehsullarTableAdapter As New setmehsulTableAdapters.PassivmehsullarTableAdapter()
    Friend WithEvents GridControl1 As New DevExpress.XtraGrid.GridControl() With {.Dock = DockStyle.Fill}
    Friend WithEvents GridView1 As New DevExpress.XtraGrid.Views.Grid.GridView()
    Friend WithEvents PanelControl1 As New PanelControl() With {.Dock = DockStyle.Bottom, .Height = 44}
    Friend WithEvents SimpleButton1 As New SimpleButton() With {.Text = "Aktiv et", .Location = New Point(10, 8), .Size = New Size(100, 28)}
    Friend WithEvents SimpleButton2 As New SimpleButton() With {.Text = "Bağla", .Location = New Point(116, 8), .Size = New Size(100, 28)}

    Public Sub New()
        Text = "Passiv məhsullar"
        ClientSize = New Size(640, 420)
        StartPosition = FormStartPosition.CenterParent
        GridControl1.MainView = GridView1
        GridControl1.ViewCollection.Add(GridView1)
        GridView1.GridControl = GridControl1
        GridView1.OptionsBehavior.Editable = False
        GridControl1.DataSource = PassivmehsullarBindingSource
        PanelControl1.Controls.AddRange(New Control() {SimpleButton1, SimpleButton2})
        ' The grid is added before the bottom panel. WinForms docks from the back of the z-order,
        ' so the panel takes its bottom strip first and the filling grid gets the rest.
        Controls.Add(GridControl1)
        Controls.Add(PanelControl1)
    End Sub

    Private Sub passivmehsullar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            PassivmehsullarTableAdapter.Fill(Setmehsul.Passivmehsullar)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' With an empty grid there is no focused row to read, so nothing is updated.
            If GridView1.RowCount = 0 Then Exit Sub
            ' A missing or DBNull id makes CInt throw, and the handler below shows that message.
            Dim id = CInt(GridView1.GetFocusedRow()("id"))
            Using connection As New SqlConnection(My.Settings.datamagazaConnectionString),
                  command As New SqlCommand("UPDATE mehsul SET aktiv = 1 WHERE id = @id", connection)
                command.Parameters.AddWithValue("@id", id)
                connection.Open()
                ' The audit context is set only after Open and before the update, so the update
                ' runs on a connection that already has it.
                AuditSessionContext.SetForOpenConnection(connection)
                command.ExecuteNonQuery()
            End Using
            ' The refill comes after the Using block has closed the connection.
            PassivmehsullarTableAdapter.Fill(Setmehsul.Passivmehsullar)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Close()
    End Sub
End Class
