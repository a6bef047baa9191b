<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Karthereketleri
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.KatbonushereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setbonuskart = New DorbeNia.setbonuskart()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidbonustip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidhereket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colalisverismebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgirenbonus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixanbonus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbonustip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.KatbonushereketTableAdapter = New DorbeNia.setbonuskartTableAdapters.KatbonushereketTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KatbonushereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(955, 64)
        Me.PanelControl1.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(24, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.KatbonushereketBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 64)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(955, 517)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'KatbonushereketBindingSource
        '
        Me.KatbonushereketBindingSource.DataMember = "Katbonushereket"
        Me.KatbonushereketBindingSource.DataSource = Me.Setbonuskart
        '
        'Setbonuskart
        '
        Me.Setbonuskart.DataSetName = "setbonuskart"
        Me.Setbonuskart.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidistifadeci, Me.colidbonustip, Me.colidkart, Me.colidhereket, Me.coltarix, Me.colsaat, Me.colalisverismebleg, Me.colgirenbonus, Me.colcixanbonus, Me.colbonustip, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "id", "{0}")})
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        Me.colidistifadeci.OptionsColumn.AllowShowHide = False
        '
        'colidbonustip
        '
        Me.colidbonustip.FieldName = "idbonustip"
        Me.colidbonustip.Name = "colidbonustip"
        Me.colidbonustip.OptionsColumn.AllowShowHide = False
        '
        'colidkart
        '
        Me.colidkart.FieldName = "idkart"
        Me.colidkart.Name = "colidkart"
        Me.colidkart.OptionsColumn.AllowShowHide = False
        '
        'colidhereket
        '
        Me.colidhereket.FieldName = "idhereket"
        Me.colidhereket.Name = "colidhereket"
        Me.colidhereket.OptionsColumn.AllowShowHide = False
        '
        'coltarix
        '
        Me.coltarix.Caption = "Tarix"
        Me.coltarix.DisplayFormat.FormatString = "d"
        Me.coltarix.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coltarix.FieldName = "tarix"
        Me.coltarix.Name = "coltarix"
        Me.coltarix.Visible = True
        Me.coltarix.VisibleIndex = 1
        Me.coltarix.Width = 106
        '
        'colsaat
        '
        Me.colsaat.Caption = "Saat"
        Me.colsaat.DisplayFormat.FormatString = "t"
        Me.colsaat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.Visible = True
        Me.colsaat.VisibleIndex = 2
        Me.colsaat.Width = 110
        '
        'colalisverismebleg
        '
        Me.colalisverismebleg.Caption = "Məbləğ"
        Me.colalisverismebleg.DisplayFormat.FormatString = "n2"
        Me.colalisverismebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colalisverismebleg.FieldName = "yekunmebleg"
        Me.colalisverismebleg.Name = "colalisverismebleg"
        Me.colalisverismebleg.Visible = True
        Me.colalisverismebleg.VisibleIndex = 3
        Me.colalisverismebleg.Width = 124
        '
        'colgirenbonus
        '
        Me.colgirenbonus.Caption = "Mədxil Bonus"
        Me.colgirenbonus.DisplayFormat.FormatString = "n2"
        Me.colgirenbonus.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgirenbonus.FieldName = "girenbonus"
        Me.colgirenbonus.Name = "colgirenbonus"
        Me.colgirenbonus.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "girenbonus", "{0:0.##}")})
        Me.colgirenbonus.Visible = True
        Me.colgirenbonus.VisibleIndex = 5
        Me.colgirenbonus.Width = 127
        '
        'colcixanbonus
        '
        Me.colcixanbonus.Caption = "Məxaric Bonus"
        Me.colcixanbonus.DisplayFormat.FormatString = "n2"
        Me.colcixanbonus.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcixanbonus.FieldName = "cixanbonus"
        Me.colcixanbonus.Name = "colcixanbonus"
        Me.colcixanbonus.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cixanbonus", "{0:0.##}")})
        Me.colcixanbonus.Visible = True
        Me.colcixanbonus.VisibleIndex = 6
        Me.colcixanbonus.Width = 125
        '
        'colbonustip
        '
        Me.colbonustip.Caption = "Əməliyyat"
        Me.colbonustip.FieldName = "bonustip"
        Me.colbonustip.Name = "colbonustip"
        Me.colbonustip.Visible = True
        Me.colbonustip.VisibleIndex = 4
        Me.colbonustip.Width = 135
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "GridColumn1"
        '
        'KatbonushereketTableAdapter
        '
        Me.KatbonushereketTableAdapter.ClearBeforeFill = True
        '
        'Karthereketleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 581)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "Karthereketleri"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kart Hərəkətləri"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KatbonushereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KatbonushereketBindingSource As BindingSource
    Friend WithEvents Setbonuskart As setbonuskart
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidbonustip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidhereket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colalisverismebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenbonus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixanbonus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbonustip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KatbonushereketTableAdapter As setbonuskartTableAdapters.KatbonushereketTableAdapter
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
