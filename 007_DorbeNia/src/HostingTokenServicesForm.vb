' Lists the tunnel services the manager reports in a three-column list and deletes the selected
' one after a yes/no confirmation. Loading the form, the refresh button and every delete attempt
' all go through LoadServices, which clears the list and fills it again. Each row keeps its
' service object in its Tag, so a delete reads the key back from the row instead of from the
' displayed text. The one manager passed to the constructor serves both the reads and the deletes.
Imports DevExpress.XtraEditors

''' <summary>
''' Lists the tunnel (token) services the machine has, with their state, and deletes the one the
''' user picks. Refresh reads them again from TokenTunnelServiceManager.
''' </summary>
Public Class HostingTokenServicesForm
    Inherits XtraForm

    Private ReadOnly _manager As TokenTunnelServiceManager
    ''' <summary>
    ''' MultiSelect is False, so at most one row is selected and DeleteButton_Click only has to read
    ''' SelectedItems(0).
    ''' </summary>
    Private ReadOnly _list As New ListView() With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False}
    Private WithEvents RefreshButton As New SimpleButton() With {.Text = "Yenilə", .Location = New Point(10, 8), .Size = New Size(100, 28)}
    Private WithEvents DeleteButton As New SimpleButton() With {.Text = "Servisi sil", .Location = New Point(116, 8), .Size = New Size(100, 28)}
    Private WithEvents CloseButton As New SimpleButton() With {.Text = "Bağla", .Location = New Point(222, 8), .Size = New Size(100, 28), .DialogResult = DialogResult.Cancel}

    Public Sub New(manager As TokenTunnelServiceManager)
        _manager = manager
        Text = "Token servisləri"
        ClientSize = New Size(620, 320)
        StartPosition = FormStartPosition.CenterParent
        _list.Columns.Add("Servis", 200)
        _list.Columns.Add("Ad", 220)
        _list.Columns.Add("Vəziyyət", 170)
        Dim buttons As New PanelControl() With {.Dock = DockStyle.Bottom, .Height = 44}
        buttons.Controls.AddRange(New Control() {RefreshButton, DeleteButton, CloseButton})
        Controls.Add(_list)
        Controls.Add(buttons)
        ' Escape closes the form through CloseButton, whose DialogResult is Cancel.
        CancelButton = CloseButton
    End Sub

    Private Sub HostingTokenServicesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadServices()
    End Sub

    Private Sub LoadServices()
        ' The list is cleared first, so if GetServices throws partway, only the rows added before
        ' the failure remain and a warning is shown.
        _list.Items.Clear()
        Try
            For Each service In _manager.GetServices()
                ' The cell order matches the column headers added in the constructor: key, display
                ' name, status.
                Dim item = New ListViewItem(New String() {service.ServiceKey, service.DisplayName, service.Status}) With {.Tag = service}
                _list.Items.Add(item)
            Next
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        LoadServices()
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        If _list.SelectedItems.Count = 0 Then Exit Sub
        Dim service = CType(_list.SelectedItems(0).Tag, TokenServiceRow)
        If XtraMessageBox.Show($"{service.ServiceKey} servisi silinsin?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Try
            _manager.DeleteService(service.ServiceKey)
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The reload runs whether or not DeleteService threw, so the list always reflects what the
        ' manager reports after the attempt.
        LoadServices()
    End Sub
End Class
