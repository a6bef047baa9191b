<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class etrafliaxtarkart
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkartno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colataad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldogumtarix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydtari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Setbonuskartlar = New WeldaRio.setbonuskart()
        Me.KartbonusqaliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KartbonusqaliqTableAdapter = New WeldaRio.setbonuskartTableAdapters.KartbonusqaliqTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(928, 68)
        Me.PanelControl1.TabIndex = 2
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(577, 12)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(193, 32)
        Me.SimpleButton1.TabIndex = 17
        Me.SimpleButton1.Text = "Düzəliş Et"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(336, 12)
        Me.SimpleButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(193, 32)
        Me.SimpleButton3.TabIndex = 16
        Me.SimpleButton3.Text = "Satışa Göndər"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(93, 14)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(237, 30)
        Me.TextEdit1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.KartbonusqaliqBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 68)
        Me.GridControl1.LookAndFeel.SkinName = "Office 2019 Colorful"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(928, 488)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Teal
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Teal
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colkartno, Me.colfaiz, Me.coladsoyad, Me.coltel1, Me.colataad, Me.coldogumtarix, Me.colgiren, Me.colcixan, Me.colqaliq, Me.colqeydtari})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ParserKind = DevExpress.Data.Filtering.FindPanelParserKind.[And]
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 58
        '
        'colkartno
        '
        Me.colkartno.Caption = "Kart Barkod"
        Me.colkartno.FieldName = "kartno"
        Me.colkartno.Name = "colkartno"
        Me.colkartno.OptionsColumn.AllowShowHide = False
        Me.colkartno.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "kartno", "Say {0}")})
        Me.colkartno.Visible = True
        Me.colkartno.VisibleIndex = 1
        Me.colkartno.Width = 128
        '
        'colfaiz
        '
        Me.colfaiz.Caption = "Kart Faizi"
        Me.colfaiz.FieldName = "faiz"
        Me.colfaiz.Name = "colfaiz"
        Me.colfaiz.Visible = True
        Me.colfaiz.VisibleIndex = 2
        Me.colfaiz.Width = 88
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Ad Soyadı"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.OptionsColumn.AllowShowHide = False
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 3
        Me.coladsoyad.Width = 88
        '
        'coltel1
        '
        Me.coltel1.Caption = "Tel"
        Me.coltel1.FieldName = "tel1"
        Me.coltel1.Name = "coltel1"
        Me.coltel1.OptionsColumn.AllowShowHide = False
        Me.coltel1.Visible = True
        Me.coltel1.VisibleIndex = 6
        Me.coltel1.Width = 100
        '
        'colataad
        '
        Me.colataad.Caption = "Ata Ad"
        Me.colataad.FieldName = "ataad"
        Me.colataad.Name = "colataad"
        Me.colataad.Visible = True
        Me.colataad.VisibleIndex = 4
        Me.colataad.Width = 88
        '
        'coldogumtarix
        '
        Me.coldogumtarix.Caption = "Doğum Tarixi"
        Me.coldogumtarix.FieldName = "dogumtarix"
        Me.coldogumtarix.Name = "coldogumtarix"
        Me.coldogumtarix.Visible = True
        Me.coldogumtarix.VisibleIndex = 5
        Me.coldogumtarix.Width = 98
        '
        'colgiren
        '
        Me.colgiren.AppearanceHeader.Options.UseTextOptions = True
        Me.colgiren.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colgiren.Caption = "Toplanan"
        Me.colgiren.DisplayFormat.FormatString = "n"
        Me.colgiren.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.OptionsColumn.AllowShowHide = False
        Me.colgiren.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "giren", "Toplanıb {0:0.##}")})
        Me.colgiren.Visible = True
        Me.colgiren.VisibleIndex = 7
        Me.colgiren.Width = 106
        '
        'colcixan
        '
        Me.colcixan.AppearanceHeader.Options.UseTextOptions = True
        Me.colcixan.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colcixan.Caption = "Xərclənən"
        Me.colcixan.DisplayFormat.FormatString = "n"
        Me.colcixan.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colcixan.FieldName = "cixan"
        Me.colcixan.Name = "colcixan"
        Me.colcixan.OptionsColumn.AllowShowHide = False
        Me.colcixan.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cixan", "Xərclənib {0:0.##}")})
        Me.colcixan.Visible = True
        Me.colcixan.VisibleIndex = 8
        Me.colcixan.Width = 86
        '
        'colqaliq
        '
        Me.colqaliq.AppearanceHeader.Options.UseTextOptions = True
        Me.colqaliq.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqaliq.Caption = "Qalıq"
        Me.colqaliq.DisplayFormat.FormatString = "n"
        Me.colqaliq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.OptionsColumn.AllowShowHide = False
        Me.colqaliq.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qaliq", "Qalıq {0:0.##}")})
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 9
        Me.colqaliq.Width = 111
        '
        'colqeydtari
        '
        Me.colqeydtari.FieldName = "qeydtari"
        Me.colqeydtari.Name = "colqeydtari"
        '
        'Setbonuskartlar
        '
        Me.Setbonuskartlar.DataSetName = "setbonuskartlar"
        Me.Setbonuskartlar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KartbonusqaliqBindingSource
        '
        Me.KartbonusqaliqBindingSource.DataMember = "Kartbonusqaliq"
        Me.KartbonusqaliqBindingSource.DataSource = Me.Setbonuskartlar
        '
        'KartbonusqaliqTableAdapter
        '
        Me.KartbonusqaliqTableAdapter.ClearBeforeFill = True
        '
        'etrafliaxtarkart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 556)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "etrafliaxtarkart"
        Me.RightToLeftLayout = True
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ətraflı Axtarış"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkartno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colataad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldogumtarix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydtari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents KartbonusqaliqBindingSource As BindingSource
    Friend WithEvents Setbonuskartlar As setbonuskart
    Friend WithEvents KartbonusqaliqTableAdapter As setbonuskartTableAdapters.KartbonusqaliqTableAdapter
End Class
