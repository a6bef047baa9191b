Imports System
Imports System.Windows.Forms
Imports SelviRo.Shared.QuickMenu
Imports DevExpress.XtraEditors
''' <summary>
''' Fills the dialog with one editor control that reads its connection string from application
''' settings, and has it load its data once, on first show rather than at construction.
''' </summary>
Public NotInheritable Class QuickMenuSettingsForm
    Inherits XtraForm

    Private ReadOnly _editor As QuickMenuSettingsEditorControl
    Private _dataLoaded As Boolean

    Public Sub New()
        Me.Text = "Sürətli menyu ayarları"
        Me.Name = "QuickMenuSettingsForm"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimumSize = New Drawing.Size(1100, 700)
        Me.Size = New Drawing.Size(1200, 760)
        Me.ShowIcon = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False

        ' Passing a lambda means the setting is read whenever the editor invokes it, not captured
        ' now.
        _editor = New QuickMenuSettingsEditorControl() With {
            .Dock = DockStyle.Fill,
            .AllowProductEditing = True,
            .ConnectionStringProvider = Function() My.Settings.datamagazaConnectionString
        }
        Me.Controls.Add(_editor)
    End Sub

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        If _dataLoaded Then
            Return
        End If
        ' The flag is set before LoadData, so a later Shown event never reloads, even if loading
        ' threw.
        _dataLoaded = True
        _editor.LoadData()
    End Sub
End Class
