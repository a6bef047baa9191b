<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bonsuXtraUserControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.YeniCariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartHərəkətləriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DüzəlişToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartSilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GörünüşüSaxlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcelYaradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartlarsiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setbonuskart = New DorbeNia.setbonuskart()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colkartno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydtari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldogumtarix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colataad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydler = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.KartlarsiyahiTableAdapter = New DorbeNia.setbonuskartTableAdapters.KartlarsiyahiTableAdapter()
        Me.KatbonushereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KatbonushereketTableAdapter = New DorbeNia.setbonuskartTableAdapters.KatbonushereketTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setbonuskartTableAdapters.TableAdapterManager()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.KartlarsiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatbonushereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(873, 64)
        Me.PanelControl1.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(93, 20)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(189, 24)
        Me.TextEdit1.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.DataSource = Me.KartlarsiyahiBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 64)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(873, 496)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniCariToolStripMenuItem, Me.KartHərəkətləriToolStripMenuItem, Me.DüzəlişToolStripMenuItem, Me.KartSilToolStripMenuItem, Me.YeniləToolStripMenuItem, Me.GörünüşüSaxlaToolStripMenuItem, Me.ExcelYaradToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 158)
        '
        'YeniCariToolStripMenuItem
        '
        Me.YeniCariToolStripMenuItem.Name = "YeniCariToolStripMenuItem"
        Me.YeniCariToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.YeniCariToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.YeniCariToolStripMenuItem.Text = "Yeni Kartlar"
        '
        'KartHərəkətləriToolStripMenuItem
        '
        Me.KartHərəkətləriToolStripMenuItem.Name = "KartHərəkətləriToolStripMenuItem"
        Me.KartHərəkətləriToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.KartHərəkətləriToolStripMenuItem.Text = "Kart Hərəkətləri"
        '
        'DüzəlişToolStripMenuItem
        '
        Me.DüzəlişToolStripMenuItem.Name = "DüzəlişToolStripMenuItem"
        Me.DüzəlişToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.DüzəlişToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.DüzəlişToolStripMenuItem.Text = "Düzəliş"
        '
        'KartSilToolStripMenuItem
        '
        Me.KartSilToolStripMenuItem.Name = "KartSilToolStripMenuItem"
        Me.KartSilToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.KartSilToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.KartSilToolStripMenuItem.Text = "Kart Sil"
        '
        'YeniləToolStripMenuItem
        '
        Me.YeniləToolStripMenuItem.Name = "YeniləToolStripMenuItem"
        Me.YeniləToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.YeniləToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.YeniləToolStripMenuItem.Text = "Yenilə"
        '
        'GörünüşüSaxlaToolStripMenuItem
        '
        Me.GörünüşüSaxlaToolStripMenuItem.Name = "GörünüşüSaxlaToolStripMenuItem"
        Me.GörünüşüSaxlaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.GörünüşüSaxlaToolStripMenuItem.Text = "Görünüşü Saxla"
        '
        'ExcelYaradToolStripMenuItem
        '
        Me.ExcelYaradToolStripMenuItem.Name = "ExcelYaradToolStripMenuItem"
        Me.ExcelYaradToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ExcelYaradToolStripMenuItem.Text = "Excel Yarad"
        '
        'KartlarsiyahiBindingSource
        '
        Me.KartlarsiyahiBindingSource.DataMember = "Kartlarsiyahi"
        Me.KartlarsiyahiBindingSource.DataSource = Me.Setbonuskart
        '
        'Setbonuskart
        '
        Me.Setbonuskart.DataSetName = "setbonuskart"
        Me.Setbonuskart.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colkartno, Me.colid, Me.colqaliq, Me.colcixan, Me.colgiren, Me.colfaiz, Me.colqeydtari, Me.coltel1, Me.coldogumtarix, Me.coladsoyad, Me.colataad, Me.colqeydler})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colkartno
        '
        Me.colkartno.Caption = "Kart Nö"
        Me.colkartno.FieldName = "kartno"
        Me.colkartno.Name = "colkartno"
        Me.colkartno.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "kartno", "{0}")})
        Me.colkartno.Visible = True
        Me.colkartno.VisibleIndex = 2
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Qalıq Bonus"
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 5
        '
        'colcixan
        '
        Me.colcixan.Caption = "Xərclənən Bonus"
        Me.colcixan.FieldName = "cixan"
        Me.colcixan.Name = "colcixan"
        Me.colcixan.Visible = True
        Me.colcixan.VisibleIndex = 6
        '
        'colgiren
        '
        Me.colgiren.Caption = "Qazanılan Bonus"
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.Visible = True
        Me.colgiren.VisibleIndex = 4
        '
        'colfaiz
        '
        Me.colfaiz.Caption = "Bonus Faizi"
        Me.colfaiz.FieldName = "faiz"
        Me.colfaiz.Name = "colfaiz"
        Me.colfaiz.Visible = True
        Me.colfaiz.VisibleIndex = 3
        '
        'colqeydtari
        '
        Me.colqeydtari.Caption = "Qeyd Tarixi"
        Me.colqeydtari.FieldName = "qeydtari"
        Me.colqeydtari.Name = "colqeydtari"
        Me.colqeydtari.Visible = True
        Me.colqeydtari.VisibleIndex = 1
        '
        'coltel1
        '
        Me.coltel1.Caption = "Tel"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 10
        '
        'coldogumtarix
        '
        Me.coldogumtarix.Caption = "Doğum Tarixi"
        Me.coldogumtarix.FieldName = "dogumtarix"
        Me.coldogumtarix.Name = "coldogumtarix"
        Me.coldogumtarix.Visible = True
        Me.coldogumtarix.VisibleIndex = 9
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Ad Soyad"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 7
        '
        'colataad
        '
        Me.colataad.Caption = "Ata Adı"
        Me.colataad.FieldName = "ataad"
        Me.colataad.Name = "colataad"
        Me.colataad.Visible = True
        Me.colataad.VisibleIndex = 8
        '
        'colqeydler
        '
        Me.colqeydler.Caption = "Qeydlər"
        Me.colqeydler.FieldName = "qeydler"
        Me.colqeydler.Name = "colqeydler"
        '
        'KartlarsiyahiTableAdapter
        '
        Me.KartlarsiyahiTableAdapter.ClearBeforeFill = True
        '
        'KatbonushereketBindingSource
        '
        Me.KatbonushereketBindingSource.DataMember = "Katbonushereket"
        Me.KatbonushereketBindingSource.DataSource = Me.Setbonuskart
        '
        'KatbonushereketTableAdapter
        '
        Me.KatbonushereketTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.KartlarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setbonuskartTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bonsuXtraUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "bonsuXtraUserControl"
        Me.Size = New System.Drawing.Size(873, 560)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.KartlarsiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatbonushereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents YeniCariToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DüzəlişToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KartSilToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GörünüşüSaxlaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KartlarsiyahiBindingSource As BindingSource
    Friend WithEvents Setbonuskart As setbonuskart
    Friend WithEvents KartlarsiyahiTableAdapter As setbonuskartTableAdapters.KartlarsiyahiTableAdapter
    Friend WithEvents KatbonushereketBindingSource As BindingSource
    Friend WithEvents KatbonushereketTableAdapter As setbonuskartTableAdapters.KatbonushereketTableAdapter
    Friend WithEvents TableAdapterManager As setbonuskartTableAdapters.TableAdapterManager
    Friend WithEvents ExcelYaradToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KartHərəkətləriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents colkartno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydtari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldogumtarix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colataad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydler As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
