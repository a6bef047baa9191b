<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ambarsiyahi
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniAmbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzəlişEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmbarıSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmbarlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setambar = New DorbeNia.setambar()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colambarad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AmbarlarTableAdapter = New DorbeNia.setambarTableAdapters.ambarlarTableAdapter()
        Me.MalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MalhereketTableAdapter = New DorbeNia.setambarTableAdapters.malhereketTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setambarTableAdapters.TableAdapterManager()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(651, 59)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.AmbarlarBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 59)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(651, 353)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniAmbarToolStripMenuItem, Me.DüzəlişEtToolStripMenuItem, Me.AmbarıSilToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(136, 70)
        '
        'YeniAmbarToolStripMenuItem
        '
        Me.YeniAmbarToolStripMenuItem.Name = "YeniAmbarToolStripMenuItem"
        Me.YeniAmbarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.YeniAmbarToolStripMenuItem.Text = "Yeni Ambar"
        '
        'DüzəlişEtToolStripMenuItem
        '
        Me.DüzəlişEtToolStripMenuItem.Name = "DüzəlişEtToolStripMenuItem"
        Me.DüzəlişEtToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.DüzəlişEtToolStripMenuItem.Text = "Düzəliş Et"
        '
        'AmbarıSilToolStripMenuItem
        '
        Me.AmbarıSilToolStripMenuItem.Name = "AmbarıSilToolStripMenuItem"
        Me.AmbarıSilToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.AmbarıSilToolStripMenuItem.Text = "Ambarı Sil"
        '
        'AmbarlarBindingSource
        '
        Me.AmbarlarBindingSource.DataMember = "ambarlar"
        Me.AmbarlarBindingSource.DataSource = Me.Setambar
        '
        'Setambar
        '
        Me.Setambar.DataSetName = "setambar"
        Me.Setambar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colambarad, Me.colkodu, Me.colqeydler})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 123
        '
        'colambarad
        '
        Me.colambarad.Caption = "Ambar "
        Me.colambarad.FieldName = "ambarad"
        Me.colambarad.Name = "colambarad"
        Me.colambarad.Visible = True
        Me.colambarad.VisibleIndex = 2
        Me.colambarad.Width = 299
        '
        'colkodu
        '
        Me.colkodu.Caption = "Kodu"
        Me.colkodu.FieldName = "kodu"
        Me.colkodu.Name = "colkodu"
        Me.colkodu.Visible = True
        Me.colkodu.VisibleIndex = 1
        Me.colkodu.Width = 146
        '
        'colqeydler
        '
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'AmbarlarTableAdapter
        '
        Me.AmbarlarTableAdapter.ClearBeforeFill = True
        '
        'MalhereketBindingSource
        '
        Me.MalhereketBindingSource.DataMember = "malhereket"
        Me.MalhereketBindingSource.DataSource = Me.Setambar
        '
        'MalhereketTableAdapter
        '
        Me.MalhereketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.malhereketTableAdapter = Me.MalhereketTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setambarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ambarsiyahi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 412)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ambarsiyahi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ambarlar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setambar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Setambar As DorbeNia.setambar
    Friend WithEvents AmbarlarBindingSource As BindingSource
    Friend WithEvents AmbarlarTableAdapter As DorbeNia.setambarTableAdapters.ambarlarTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colambarad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents YeniAmbarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DüzəlişEtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AmbarıSilToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MalhereketBindingSource As BindingSource
    Friend WithEvents MalhereketTableAdapter As DorbeNia.setambarTableAdapters.malhereketTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setambarTableAdapters.TableAdapterManager
End Class
