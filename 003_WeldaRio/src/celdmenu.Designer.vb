<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class celdmenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition3 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ƏlavəEtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SilməmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CeldmenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setceldmenu = New WeldaRio.setceldmenu()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colid = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colidmehsul = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colbarkod1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemSpinEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.CeldmenuTableAdapter = New WeldaRio.setceldmenuTableAdapters.celdmenuTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CeldmenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setceldmenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colmehsul
        '
        Me.colmehsul.AppearanceCell.Options.UseTextOptions = True
        Me.colmehsul.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmehsul.AppearanceHeader.Options.UseTextOptions = True
        Me.colmehsul.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.OptionsFilter.AllowAutoFilter = False
        Me.colmehsul.OptionsFilter.AllowFilter = False
        Me.colmehsul.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowForFocusedCell
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 0
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.Caption = "qiymet"
        Me.TileViewColumn1.FieldName = "qiymet"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 550)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(949, 41)
        Me.PanelControl1.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton1.Location = New System.Drawing.Point(2, 2)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(945, 37)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Çıxış [ESC]"
        '
        'GridControl2
        '
        Me.GridControl2.AllowDrop = True
        Me.GridControl2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl2.DataSource = Me.CeldmenuBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.TileView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit6})
        Me.GridControl2.Size = New System.Drawing.Size(949, 550)
        Me.GridControl2.TabIndex = 32
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ƏlavəEtToolStripMenuItem, Me.SilməmToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(253, 56)
        '
        'ƏlavəEtToolStripMenuItem
        '
        Me.ƏlavəEtToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ƏlavəEtToolStripMenuItem.Name = "ƏlavəEtToolStripMenuItem"
        Me.ƏlavəEtToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.ƏlavəEtToolStripMenuItem.Text = "Şablona məhsul əlavə et"
        '
        'SilməmToolStripMenuItem
        '
        Me.SilməmToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SilməmToolStripMenuItem.Name = "SilməmToolStripMenuItem"
        Me.SilməmToolStripMenuItem.Size = New System.Drawing.Size(252, 26)
        Me.SilməmToolStripMenuItem.Text = "Şablondan məhsulu sil"
        '
        'CeldmenuBindingSource
        '
        Me.CeldmenuBindingSource.DataMember = "celdmenu"
        Me.CeldmenuBindingSource.DataSource = Me.Setceldmenu
        '
        'Setceldmenu
        '
        Me.Setceldmenu.DataSetName = "setceldmenu"
        Me.Setceldmenu.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TileView1
        '
        Me.TileView1.ActiveFilterEnabled = False
        Me.TileView1.Appearance.ItemNormal.BackColor = System.Drawing.Color.SteelBlue
        Me.TileView1.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView1.Appearance.ItemNormal.Options.UseTextOptions = True
        Me.TileView1.Appearance.ItemNormal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileView1.Appearance.ItemNormal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidmehsul, Me.colmehsul, Me.colbarkod1, Me.TileViewColumn1})
        Me.TileView1.FocusBorderColor = System.Drawing.Color.LightGray
        Me.TileView1.GridControl = Me.GridControl2
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsDragDrop.ShowDropIndicators = False
        Me.TileView1.OptionsFind.AllowFindPanel = False
        Me.TileView1.OptionsLayout.StoreAllOptions = True
        Me.TileView1.OptionsLayout.StoreAppearance = True
        Me.TileView1.OptionsLayout.StoreFormatRules = True
        Me.TileView1.OptionsTiles.ColumnCount = 5
        Me.TileView1.OptionsTiles.GroupTextPadding = New System.Windows.Forms.Padding(100, 0, 0, 16)
        Me.TileView1.OptionsTiles.HighlightFocusedTileStyle = DevExpress.XtraGrid.Views.Tile.HighlightFocusedTileStyle.UseColor
        Me.TileView1.OptionsTiles.IndentBetweenGroups = 0
        Me.TileView1.OptionsTiles.IndentBetweenItems = 5
        Me.TileView1.OptionsTiles.ItemPadding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.ItemSize = New System.Drawing.Size(155, 89)
        Me.TileView1.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.Kanban
        Me.TileView1.OptionsTiles.Padding = New System.Windows.Forms.Padding(0)
        Me.TileView1.OptionsTiles.RowCount = 8
        Me.TileView1.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        TableRowDefinition1.Length.Value = 8
        TableRowDefinition2.Length.Value = 95
        TableRowDefinition3.Length.Value = 7
        Me.TileView1.TileRows.Add(TableRowDefinition1)
        Me.TileView1.TileRows.Add(TableRowDefinition2)
        Me.TileView1.TileRows.Add(TableRowDefinition3)
        TileViewItemElement1.AnchorIndent = 1
        TileViewItemElement1.AnimateTransition = DevExpress.Utils.DefaultBoolean.[False]
        TileViewItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        TileViewItemElement1.Appearance.Normal.ForeColor = System.Drawing.Color.White
        TileViewItemElement1.Appearance.Normal.Options.UseBorderColor = True
        TileViewItemElement1.Appearance.Normal.Options.UseFont = True
        TileViewItemElement1.Appearance.Normal.Options.UseForeColor = True
        TileViewItemElement1.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement1.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement1.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileViewItemElement1.Column = Me.colmehsul
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.ZoomInside
        TileViewItemElement1.RowIndex = 1
        TileViewItemElement1.StretchVertical = True
        TileViewItemElement1.Text = "colmehsul"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileView1.TileTemplate.Add(TileViewItemElement1)
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colidmehsul
        '
        Me.colidmehsul.FieldName = "idmehsul"
        Me.colidmehsul.Name = "colidmehsul"
        '
        'colbarkod1
        '
        Me.colbarkod1.FieldName = "barkod"
        Me.colbarkod1.Name = "colbarkod1"
        '
        'RepositoryItemSpinEdit6
        '
        Me.RepositoryItemSpinEdit6.AutoHeight = False
        Me.RepositoryItemSpinEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.EditFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.Mask.EditMask = "n2"
        Me.RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'CeldmenuTableAdapter
        '
        Me.CeldmenuTableAdapter.ClearBeforeFill = True
        '
        'celdmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 591)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "celdmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CeldmenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setceldmenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colidmehsul As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colbarkod1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemSpinEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents Setceldmenu As WeldaRio.setceldmenu
    Friend WithEvents CeldmenuBindingSource As BindingSource
    Friend WithEvents CeldmenuTableAdapter As setceldmenuTableAdapters.celdmenuTableAdapter
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ƏlavəEtToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SilməmToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TileViewColumn1 As DevExpress.XtraGrid.Columns.TileViewColumn
End Class
