Partial Class perakendesatis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim GridLevelNode6 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendesatis))
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EndirimfaizLabel As System.Windows.Forms.Label
        Dim IdtipLabel As System.Windows.Forms.Label
        Dim IdcariLabel As System.Windows.Forms.Label
        Dim IdkartLabel As System.Windows.Forms.Label
        Dim IdqaimeLabel As System.Windows.Forms.Label
        EndirimfaizLabel = New System.Windows.Forms.Label()
        IdtipLabel = New System.Windows.Forms.Label()
        IdcariLabel = New System.Windows.Forms.Label()
        IdkartLabel = New System.Windows.Forms.Label()
        IdqaimeLabel = New System.Windows.Forms.Label()
        CType(RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(MehsulolcuBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RepositoryItemSpinEdit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SaticilarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        '
        'EndirimfaizLabel
        '
        EndirimfaizLabel.AutoSize = True
        EndirimfaizLabel.Location = New System.Drawing.Point(24, 29)
        EndirimfaizLabel.Name = "EndirimfaizLabel"
        EndirimfaizLabel.Size = New System.Drawing.Size(67, 13)
        EndirimfaizLabel.TabIndex = 2
        EndirimfaizLabel.Text = "endirimfaiz:"
        '
        'IdtipLabel
        '
        IdtipLabel.AutoSize = True
        IdtipLabel.Location = New System.Drawing.Point(326, 19)
        IdtipLabel.Name = "IdtipLabel"
        IdtipLabel.Size = New System.Drawing.Size(62, 13)
        IdtipLabel.TabIndex = 12
        IdtipLabel.Text = "idqaimetip"
        '
        'IdcariLabel
        '
        IdcariLabel.AutoSize = True
        IdcariLabel.Location = New System.Drawing.Point(361, 44)
        IdcariLabel.Name = "IdcariLabel"
        IdcariLabel.Size = New System.Drawing.Size(38, 13)
        IdcariLabel.TabIndex = 14
        IdcariLabel.Text = "idcari:"
        '
        'IdkartLabel
        '
        IdkartLabel.AutoSize = True
        IdkartLabel.Location = New System.Drawing.Point(12, 49)
        IdkartLabel.Name = "IdkartLabel"
        IdkartLabel.Size = New System.Drawing.Size(40, 13)
        IdkartLabel.TabIndex = 21
        IdkartLabel.Text = "idkart:"
        '
        'IdqaimeLabel
        '
        IdqaimeLabel.AutoSize = True
        IdqaimeLabel.Location = New System.Drawing.Point(3, 75)
        IdqaimeLabel.Name = "IdqaimeLabel"
        IdqaimeLabel.Size = New System.Drawing.Size(51, 13)
        IdqaimeLabel.TabIndex = 57
        IdqaimeLabel.Text = "idqaime:"
        '
        'RepositoryItemSpinEdit8
        '
        RepositoryItemSpinEdit8.AutoHeight = False
        RepositoryItemSpinEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit8.EditFormat.FormatString = "n2"
        RepositoryItemSpinEdit8.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit8.MaskSettings.Set("mask", "n2")
        RepositoryItemSpinEdit8.Name = "RepositoryItemSpinEdit8"
        RepositoryItemSpinEdit8.NullValuePrompt = "0"
        '
        'RepositoryItemSpinEdit7
        '
        RepositoryItemSpinEdit7.AutoHeight = False
        RepositoryItemSpinEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit7.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit7.EditFormat.FormatString = "n2"
        RepositoryItemSpinEdit7.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit7.Mask.EditMask = "n2"
        RepositoryItemSpinEdit7.Name = "RepositoryItemSpinEdit7"
        '
        'RepositoryItemSpinEdit4
        '
        RepositoryItemSpinEdit4.AutoHeight = False
        RepositoryItemSpinEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit4.Name = "RepositoryItemSpinEdit4"
        '
        'RepositoryItemButtonEdit2
        '
        RepositoryItemButtonEdit2.AutoHeight = False
        RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'RepositoryItemSpinEdit1
        '
        RepositoryItemSpinEdit1.AutoHeight = False
        RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemSpinEdit2
        '
        RepositoryItemSpinEdit2.AutoHeight = False
        RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit2.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'RepositoryItemSpinEdit6
        '
        RepositoryItemSpinEdit6.AutoHeight = False
        RepositoryItemSpinEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit6.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit6.EditFormat.FormatString = "n3"
        RepositoryItemSpinEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit6.Mask.EditMask = "n3"
        RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'RepositoryItemSpinEdit9
        '
        RepositoryItemSpinEdit9.AutoHeight = False
        RepositoryItemSpinEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit9.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit9.EditFormat.FormatString = "n2"
        RepositoryItemSpinEdit9.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit9.Mask.EditMask = "n2"
        RepositoryItemSpinEdit9.Name = "RepositoryItemSpinEdit9"
        '
        'RepositoryItemLookUpEdit2
        '
        RepositoryItemLookUpEdit2.AutoHeight = False
        RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemLookUpEdit2.DataSource = Me.MehsulolcuBindingSource1
        RepositoryItemLookUpEdit2.DisplayMember = "olcu"
        RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        RepositoryItemLookUpEdit2.NullText = ""
        RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'MehsulolcuBindingSource1
        '
        Me.MehsulolcuBindingSource1.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource1.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MehsulolcuBindingSource
        '
        Me.MehsulolcuBindingSource.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource.DataSource = Me.Setperakende
        '
        'RepositoryItemTextEdit1
        '
        RepositoryItemTextEdit1.AutoHeight = False
        RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        RepositoryItemTextEdit1.NullText = "x"
        '
        'RepositoryItemSpinEdit11
        '
        RepositoryItemSpinEdit11.AutoHeight = False
        RepositoryItemSpinEdit11.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit11.EditFormat.FormatString = "n3"
        RepositoryItemSpinEdit11.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit11.Name = "RepositoryItemSpinEdit11"
        '
        'GridControl1
        '
        GridControl1.DataSource = Me.PerakendemalhereketBindingSource
        GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        GridLevelNode6.RelationName = "Level1"
        GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode6})
        GridControl1.Location = New System.Drawing.Point(0, 273)
        GridControl1.LookAndFeel.SkinName = "WXI"
        GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        GridControl1.MainView = GridView1
        GridControl1.Name = "GridControl1"
        GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {RepositoryItemButtonEdit1, RepositoryItemLookUpEdit1, RepositoryItemSpinEdit3, RepositoryItemSpinEdit5, RepositoryItemSpinEdit10})
        GridControl1.Size = New System.Drawing.Size(1092, 46)
        GridControl1.TabIndex = 4
        GridControl1.UseDirectXPaint = DevExpress.Utils.DefaultBoolean.[True]
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        '
        'PerakendemalhereketBindingSource
        '
        Me.PerakendemalhereketBindingSource.DataMember = "Perakendemalhereket"
        Me.PerakendemalhereketBindingSource.DataSource = Me.Setperakende
        '
        'GridView1
        '
        GridView1.ActiveFilterEnabled = False
        GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        GridView1.Appearance.FocusedRow.Options.UseFont = True
        GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 6.75!)
        GridView1.Appearance.FooterPanel.Options.UseFont = True
        GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.HeaderPanel.FontStyleDelta = System.Drawing.FontStyle.Bold
        GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(133, Byte), Integer))
        GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        GridView1.Appearance.HeaderPanel.Options.UseFont = True
        GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        GridView1.Appearance.Preview.BackColor = System.Drawing.Color.Blue
        GridView1.Appearance.Preview.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.White
        GridView1.Appearance.Preview.Options.UseBackColor = True
        GridView1.Appearance.Preview.Options.UseFont = True
        GridView1.Appearance.Preview.Options.UseForeColor = True
        GridView1.Appearance.Row.BackColor = System.Drawing.Color.Ivory
        GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.Appearance.Row.Options.UseBackColor = True
        GridView1.Appearance.Row.Options.UseFont = True
        GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.White
        GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        GridView1.AppearancePrint.Preview.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GridView1.AppearancePrint.Preview.Options.UseFont = True
        GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colid, colidhereket, colidcari, colidambar, coltarix1, coltarix2, colsaat, colgiren, colmiqdar, colgirenqiymet, colqiymet, colendirimfaiz, colendirimmebleg, coledv, colbarkod, GridColumn1, GridColumn2, GridColumn3, GridColumn4, colSatisqiymet, colMehsulad, colidmal, GridColumn5, GridColumn6, GridColumn7, GridColumn8, GridColumn9, GridColumn12, GridColumn13, GridColumn14, GridColumn15, GridColumn16, GridColumn17, GridColumn18, GridColumn11, GridColumn19, GridColumn10, GridColumn22, GridColumn23, GridColumn24, GridColumn25, menfetqiymetgridcol, gridcolumnicsay, GridColumn26, GridColumn27, GridColumn28, colqaliq, GridColumn29, GridColumn30, GridColumn31, GridColumn32, GridColumn33, colvattype, GridColumn34, GridColumn20})
        GridView1.FixedLineWidth = 1
        GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridView1.FooterPanelHeight = 2
        GridView1.GridControl = GridControl1
        GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        GridView1.IndicatorWidth = 50
        GridView1.LevelIndent = 5
        GridView1.Name = "GridView1"
        GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        GridView1.OptionsBehavior.UnboundColumnExpressionEditorMode = DevExpress.XtraEditors.ExpressionEditorMode.AutoComplete
        GridView1.OptionsCustomization.AllowFilter = False
        GridView1.OptionsCustomization.AllowGroup = False
        GridView1.OptionsCustomization.AllowSort = False
        GridView1.OptionsEditForm.ShowOnEnterKey = DevExpress.Utils.DefaultBoolean.[True]
        GridView1.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        GridView1.OptionsFilter.AllowFilterEditor = False
        GridView1.OptionsFilter.AllowFilterIncrementalSearch = False
        GridView1.OptionsFilter.AllowMRUFilterList = False
        GridView1.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        GridView1.OptionsFilter.ShowCustomFunctions = DevExpress.Utils.DefaultBoolean.[False]
        GridView1.OptionsFind.AllowFindPanel = False
        GridView1.OptionsHint.ShowColumnHeaderHints = False
        GridView1.OptionsLayout.StoreAllOptions = True
        GridView1.OptionsLayout.StoreFormatRules = True
        GridView1.OptionsMenu.EnableFooterMenu = False
        GridView1.OptionsMenu.EnableGroupPanelMenu = False
        GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        GridView1.OptionsMenu.ShowFooterItem = True
        GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        GridView1.OptionsNavigation.EnterMoveNextColumn = True
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.OptionsView.ColumnAutoWidth = False
        GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        GridView1.OptionsView.ShowPreview = True
        GridView1.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        GridView1.PreviewFieldName = "mehsulad"
        GridView1.PreviewIndent = 5
        GridView1.RowHeight = 1
        GridView1.RowSeparatorHeight = 1
        GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(colmiqdar, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colid
        '
        colid.FieldName = "id"
        colid.Name = "colid"
        colid.OptionsColumn.AllowEdit = False
        colid.OptionsColumn.AllowShowHide = False
        colid.Width = 85
        '
        'colidhereket
        '
        colidhereket.FieldName = "idqaime"
        colidhereket.Name = "colidhereket"
        colidhereket.OptionsColumn.AllowEdit = False
        colidhereket.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        colidcari.FieldName = "idcari"
        colidcari.Name = "colidcari"
        colidcari.OptionsColumn.AllowEdit = False
        colidcari.OptionsColumn.AllowShowHide = False
        '
        'colidambar
        '
        colidambar.FieldName = "idambar"
        colidambar.Name = "colidambar"
        colidambar.OptionsColumn.AllowEdit = False
        colidambar.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        coltarix1.FieldName = "tarix1"
        coltarix1.Name = "coltarix1"
        coltarix1.OptionsColumn.AllowEdit = False
        coltarix1.OptionsColumn.AllowShowHide = False
        '
        'coltarix2
        '
        coltarix2.FieldName = "tarix2"
        coltarix2.Name = "coltarix2"
        coltarix2.OptionsColumn.AllowEdit = False
        coltarix2.OptionsColumn.AllowShowHide = False
        '
        'colsaat
        '
        colsaat.FieldName = "saat"
        colsaat.Name = "colsaat"
        colsaat.OptionsColumn.AllowEdit = False
        colsaat.OptionsColumn.AllowShowHide = False
        '
        'colgiren
        '
        colgiren.FieldName = "giren"
        colgiren.Name = "colgiren"
        colgiren.OptionsColumn.AllowEdit = False
        colgiren.OptionsColumn.AllowShowHide = False
        '
        'colmiqdar
        '
        colmiqdar.AppearanceCell.Options.UseTextOptions = True
        colmiqdar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colmiqdar.AppearanceHeader.Options.UseTextOptions = True
        colmiqdar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colmiqdar.Caption = "Miqdar"
        colmiqdar.ColumnEdit = RepositoryItemSpinEdit8
        colmiqdar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colmiqdar.FieldName = "miqdar"
        colmiqdar.Name = "colmiqdar"
        colmiqdar.OptionsColumn.AllowEdit = False
        colmiqdar.OptionsColumn.AllowShowHide = False
        colmiqdar.ShowUnboundExpressionMenu = True
        colmiqdar.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "miqdar", "{0:0.##}")})
        colmiqdar.Visible = True
        colmiqdar.VisibleIndex = 2
        colmiqdar.Width = 97
        '
        'colgirenqiymet
        '
        colgirenqiymet.FieldName = "girenqiymet"
        colgirenqiymet.Name = "colgirenqiymet"
        colgirenqiymet.OptionsColumn.AllowEdit = False
        colgirenqiymet.OptionsColumn.AllowShowHide = False
        '
        'colqiymet
        '
        colqiymet.AppearanceCell.Options.UseTextOptions = True
        colqiymet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colqiymet.AppearanceHeader.Options.UseTextOptions = True
        colqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colqiymet.Caption = "Qiymət"
        colqiymet.ColumnEdit = RepositoryItemSpinEdit7
        colqiymet.DisplayFormat.FormatString = "n2"
        colqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colqiymet.FieldName = "qiymet"
        colqiymet.Name = "colqiymet"
        colqiymet.OptionsColumn.AllowShowHide = False
        colqiymet.ShowUnboundExpressionMenu = True
        colqiymet.Visible = True
        colqiymet.VisibleIndex = 3
        colqiymet.Width = 121
        '
        'colendirimfaiz
        '
        colendirimfaiz.AppearanceCell.Options.UseTextOptions = True
        colendirimfaiz.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colendirimfaiz.AppearanceHeader.Options.UseTextOptions = True
        colendirimfaiz.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colendirimfaiz.Caption = "Endirim %"
        colendirimfaiz.DisplayFormat.FormatString = "n"
        colendirimfaiz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colendirimfaiz.FieldName = "endirimfaiz"
        colendirimfaiz.Name = "colendirimfaiz"
        colendirimfaiz.OptionsColumn.AllowEdit = False
        colendirimfaiz.ShowUnboundExpressionMenu = True
        colendirimfaiz.Width = 104
        '
        'colendirimmebleg
        '
        colendirimmebleg.AppearanceCell.Options.UseTextOptions = True
        colendirimmebleg.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colendirimmebleg.AppearanceHeader.Options.UseTextOptions = True
        colendirimmebleg.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colendirimmebleg.Caption = "Endirim Məbləği"
        colendirimmebleg.ColumnEdit = RepositoryItemSpinEdit4
        colendirimmebleg.DisplayFormat.FormatString = "n2"
        colendirimmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        colendirimmebleg.FieldName = "endirimmeblegi"
        colendirimmebleg.Name = "colendirimmebleg"
        colendirimmebleg.ShowUnboundExpressionMenu = True
        colendirimmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "endirimtoplam", "{0:n2}")})
        colendirimmebleg.UnboundExpression = "[qiymet] * [endirimfaiz] / 100"
        colendirimmebleg.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        colendirimmebleg.Width = 93
        '
        'coledv
        '
        coledv.AppearanceCell.Options.UseTextOptions = True
        coledv.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        coledv.AppearanceHeader.Options.UseTextOptions = True
        coledv.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        coledv.Caption = "Ədv"
        coledv.ColumnEdit = RepositoryItemSpinEdit4
        coledv.DisplayFormat.FormatString = "n"
        coledv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        coledv.FieldName = "edv"
        coledv.Name = "coledv"
        coledv.ShowUnboundExpressionMenu = True
        coledv.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        coledv.Width = 61
        '
        'colbarkod
        '
        colbarkod.Caption = "Barkodu"
        colbarkod.ColumnEdit = RepositoryItemButtonEdit2
        colbarkod.FieldName = "barkod"
        colbarkod.Name = "colbarkod"
        colbarkod.OptionsColumn.AllowEdit = False
        colbarkod.OptionsColumn.AllowShowHide = False
        colbarkod.Visible = True
        colbarkod.VisibleIndex = 0
        colbarkod.Width = 149
        '
        'GridColumn1
        '
        GridColumn1.AppearanceCell.Options.UseTextOptions = True
        GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn1.Caption = "Ədv Xaric Qiymət"
        GridColumn1.ColumnEdit = RepositoryItemSpinEdit1
        GridColumn1.DisplayFormat.FormatString = "n2"
        GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn1.FieldName = "toplama"
        GridColumn1.Name = "GridColumn1"
        GridColumn1.OptionsColumn.AllowEdit = False
        GridColumn1.ShowUnboundExpressionMenu = True
        GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "toplama", "{0:0.##}")})
        GridColumn1.UnboundExpression = "[qiymet] / (1 + [edv] / 100)"
        GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn2
        '
        GridColumn2.FieldName = "cixan"
        GridColumn2.Name = "GridColumn2"
        GridColumn2.OptionsColumn.AllowEdit = False
        GridColumn2.OptionsColumn.AllowShowHide = False
        '
        'GridColumn3
        '
        GridColumn3.FieldName = "girenqiymet"
        GridColumn3.Name = "GridColumn3"
        GridColumn3.OptionsColumn.AllowEdit = False
        GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn4
        '
        GridColumn4.FieldName = "cixanqiymet"
        GridColumn4.Name = "GridColumn4"
        GridColumn4.OptionsColumn.AllowEdit = False
        GridColumn4.OptionsColumn.AllowShowHide = False
        '
        'colSatisqiymet
        '
        colSatisqiymet.AppearanceCell.Options.UseTextOptions = True
        colSatisqiymet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colSatisqiymet.Caption = "Satış qiymet1"
        colSatisqiymet.FieldName = "Satisqiymet"
        colSatisqiymet.Name = "colSatisqiymet"
        colSatisqiymet.OptionsColumn.AllowEdit = False
        colSatisqiymet.OptionsColumn.AllowShowHide = False
        '
        'colMehsulad
        '
        colMehsulad.Caption = "Məhsul Adı"
        colMehsulad.FieldName = "mehsulad"
        colMehsulad.Name = "colMehsulad"
        colMehsulad.OptionsColumn.AllowEdit = False
        colMehsulad.OptionsColumn.AllowFocus = False
        colMehsulad.OptionsColumn.AllowShowHide = False
        colMehsulad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsulad", "{0}")})
        colMehsulad.Visible = True
        colMehsulad.VisibleIndex = 1
        colMehsulad.Width = 239
        '
        'colidmal
        '
        colidmal.FieldName = "idmal"
        colidmal.Name = "colidmal"
        colidmal.OptionsColumn.AllowEdit = False
        colidmal.OptionsColumn.AllowShowHide = False
        '
        'GridColumn5
        '
        GridColumn5.AppearanceCell.Options.UseTextOptions = True
        GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn5.Caption = "Endirimli Qiymət"
        GridColumn5.ColumnEdit = RepositoryItemSpinEdit2
        GridColumn5.DisplayFormat.FormatString = "n2"
        GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn5.FieldName = "endirimliqiymet"
        GridColumn5.Name = "GridColumn5"
        GridColumn5.OptionsColumn.AllowEdit = False
        GridColumn5.ShowUnboundExpressionMenu = True
        GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kdvsizqiymet", "{0:0.##}")})
        GridColumn5.UnboundExpression = "[GridColumn15] / (1 + [edv] / 100)"
        GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn6
        '
        GridColumn6.AppearanceCell.Options.UseTextOptions = True
        GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn6.Caption = "Ədv Məbləği"
        GridColumn6.ColumnEdit = RepositoryItemSpinEdit7
        GridColumn6.DisplayFormat.FormatString = "n2"
        GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn6.FieldName = "kdvmeblegi"
        GridColumn6.Name = "GridColumn6"
        GridColumn6.OptionsColumn.AllowEdit = False
        GridColumn6.ShowUnboundExpressionMenu = True
        GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "kdvmeblegi", "{0:n2}")})
        GridColumn6.UnboundExpression = "1 * [GridColumn15] - [endirimliqiymet]"
        GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn7
        '
        GridColumn7.AppearanceCell.Options.UseTextOptions = True
        GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn7.Caption = "Ümumi Toplam"
        GridColumn7.ColumnEdit = RepositoryItemSpinEdit8
        GridColumn7.DisplayFormat.FormatString = "n2"
        GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn7.FieldName = "Umumitoplam"
        GridColumn7.Name = "GridColumn7"
        GridColumn7.OptionsColumn.AllowEdit = False
        GridColumn7.ShowUnboundExpressionMenu = True
        GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Umumitoplam", "{0:n2}")})
        GridColumn7.UnboundExpression = "Iif([miqdar] * [qiymet] * 100 % 1 >= 0.5, Ceiling([miqdar] * [qiymet] * 100) / 100, Floor([miqdar] * [qiymet] * 100) / 100)"
        GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        GridColumn7.Visible = True
        GridColumn7.VisibleIndex = 6
        GridColumn7.Width = 97
        '
        'GridColumn8
        '
        GridColumn8.AppearanceCell.Options.UseTextOptions = True
        GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn8.Caption = "Ədv Toplam"
        GridColumn8.ColumnEdit = RepositoryItemSpinEdit6
        GridColumn8.DisplayFormat.FormatString = "n2"
        GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn8.FieldName = "edvtoplam"
        GridColumn8.Name = "GridColumn8"
        GridColumn8.OptionsColumn.AllowEdit = False
        GridColumn8.ShowUnboundExpressionMenu = True
        GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "edvtoplam", "{0:0.##}")})
        GridColumn8.UnboundExpression = "[kdvmeblegi] * [miqdar]"
        GridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn9
        '
        GridColumn9.Caption = "GridColumn9"
        GridColumn9.FieldName = "idistifadeci"
        GridColumn9.Name = "GridColumn9"
        GridColumn9.OptionsColumn.AllowEdit = False
        GridColumn9.OptionsColumn.AllowShowHide = False
        '
        'GridColumn12
        '
        GridColumn12.Caption = "GridColumn12"
        GridColumn12.FieldName = "nomre"
        GridColumn12.Name = "GridColumn12"
        GridColumn12.OptionsColumn.AllowEdit = False
        GridColumn12.OptionsColumn.AllowShowHide = False
        '
        'GridColumn13
        '
        GridColumn13.AppearanceCell.Options.UseTextOptions = True
        GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn13.Caption = "Endirim Məbləği"
        GridColumn13.FieldName = "endirimmebleg"
        GridColumn13.Name = "GridColumn13"
        GridColumn13.OptionsColumn.AllowEdit = False
        GridColumn13.OptionsColumn.AllowShowHide = False
        '
        'GridColumn14
        '
        GridColumn14.AppearanceCell.Options.UseTextOptions = True
        GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn14.Caption = "Ədv Məbləği"
        GridColumn14.FieldName = "edvmebleg"
        GridColumn14.Name = "GridColumn14"
        GridColumn14.OptionsColumn.AllowEdit = False
        GridColumn14.OptionsColumn.AllowShowHide = False
        '
        'GridColumn15
        '
        GridColumn15.AppearanceCell.Options.UseTextOptions = True
        GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn15.Caption = "E\Qiymət"
        GridColumn15.DisplayFormat.FormatString = "n2"
        GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn15.FieldName = "GridColumn15"
        GridColumn15.Name = "GridColumn15"
        GridColumn15.OptionsColumn.AllowEdit = False
        GridColumn15.ShowUnboundExpressionMenu = True
        GridColumn15.UnboundExpression = "1 * [qiymet] * (100 - [endirimfaiz]) / 100"
        GridColumn15.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        GridColumn15.Width = 114
        '
        'GridColumn16
        '
        GridColumn16.AppearanceCell.Options.UseTextOptions = True
        GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn16.Caption = "Toplam"
        GridColumn16.ColumnEdit = RepositoryItemSpinEdit9
        GridColumn16.DisplayFormat.FormatString = "n2"
        GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn16.FieldName = "GridColumn16"
        GridColumn16.Name = "GridColumn16"
        GridColumn16.OptionsColumn.AllowEdit = False
        GridColumn16.OptionsColumn.AllowFocus = False
        GridColumn16.OptionsColumn.AllowShowHide = False
        GridColumn16.ShowUnboundExpressionMenu = True
        GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn16", "{0:n2}")})
        GridColumn16.UnboundExpression = "Iif([miqdar] * [GridColumn15] * 100 % 1 >= 0.5, Ceiling([miqdar] * [GridColumn15]" & " * 100) / 100, Floor([miqdar] * [GridColumn15] * 100) / 100)"
        GridColumn16.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        GridColumn16.Visible = True
        GridColumn16.VisibleIndex = 4
        GridColumn16.Width = 87
        '
        'GridColumn17
        '
        GridColumn17.AppearanceCell.Options.UseTextOptions = True
        GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn17.Caption = "Yekun endirim toplam"
        GridColumn17.DisplayFormat.FormatString = "n2"
        GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridColumn17.FieldName = "GridColumn17"
        GridColumn17.Name = "GridColumn17"
        GridColumn17.OptionsColumn.AllowEdit = False
        GridColumn17.ShowUnboundExpressionMenu = True
        GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn17", "{0:n2}")})
        GridColumn17.UnboundExpression = "[miqdar] * [qiymet] * [endirimfaiz] / 100"
        GridColumn17.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn18
        '
        GridColumn18.AppearanceCell.Options.UseTextOptions = True
        GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        GridColumn18.Caption = "Endirim sonra satilan qiymet"
        GridColumn18.FieldName = "endrimsonracixanqiymet"
        GridColumn18.Name = "GridColumn18"
        GridColumn18.OptionsColumn.AllowEdit = False
        GridColumn18.OptionsColumn.AllowShowHide = False
        '
        'GridColumn11
        '
        GridColumn11.FieldName = "itemqodetype"
        GridColumn11.Name = "GridColumn11"
        GridColumn11.OptionsColumn.AllowEdit = False
        GridColumn11.OptionsColumn.AllowShowHide = False
        '
        'GridColumn19
        '
        GridColumn19.FieldName = "itemquantytpye"
        GridColumn19.Name = "GridColumn19"
        GridColumn19.OptionsColumn.AllowEdit = False
        GridColumn19.OptionsColumn.AllowShowHide = False
        '
        'GridColumn10
        '
        GridColumn10.ColumnEdit = RepositoryItemButtonEdit2
        GridColumn10.Name = "GridColumn10"
        GridColumn10.OptionsColumn.AllowEdit = False
        GridColumn10.OptionsColumn.AllowIncrementalSearch = False
        GridColumn10.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        GridColumn10.OptionsColumn.AllowMove = False
        GridColumn10.OptionsColumn.AllowSize = False
        GridColumn10.Visible = True
        GridColumn10.VisibleIndex = 5
        GridColumn10.Width = 36
        '
        'GridColumn22
        '
        GridColumn22.Caption = "idqaimetipi"
        GridColumn22.FieldName = "idqaimetipi"
        GridColumn22.Name = "GridColumn22"
        GridColumn22.OptionsColumn.AllowShowHide = False
        '
        'GridColumn23
        '
        GridColumn23.Caption = "GridColumn23"
        GridColumn23.FieldName = "idkassasilinme"
        GridColumn23.Name = "GridColumn23"
        GridColumn23.OptionsColumn.AllowShowHide = False
        '
        'GridColumn24
        '
        GridColumn24.Caption = "GridColumn24"
        GridColumn24.FieldName = "silinme"
        GridColumn24.Name = "GridColumn24"
        GridColumn24.OptionsColumn.AllowShowHide = False
        '
        'GridColumn25
        '
        GridColumn25.FieldName = "qeydler"
        GridColumn25.Name = "GridColumn25"
        GridColumn25.OptionsColumn.AllowShowHide = False
        '
        'menfetqiymetgridcol
        '
        menfetqiymetgridcol.Caption = "GridColumn26"
        menfetqiymetgridcol.FieldName = "menfetqiymet"
        menfetqiymetgridcol.Name = "menfetqiymetgridcol"
        menfetqiymetgridcol.OptionsColumn.AllowShowHide = False
        '
        'gridcolumnicsay
        '
        gridcolumnicsay.ColumnEdit = RepositoryItemSpinEdit5
        gridcolumnicsay.FieldName = "icsay"
        gridcolumnicsay.Name = "gridcolumnicsay"
        gridcolumnicsay.OptionsColumn.AllowEdit = False
        '
        'RepositoryItemSpinEdit5
        '
        RepositoryItemSpinEdit5.AutoHeight = False
        RepositoryItemSpinEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit5.DisplayFormat.FormatString = "n1"
        RepositoryItemSpinEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit5.Name = "RepositoryItemSpinEdit5"
        '
        'GridColumn26
        '
        GridColumn26.Caption = "İç Miqdar"
        GridColumn26.ColumnEdit = RepositoryItemSpinEdit3
        GridColumn26.FieldName = "GridColumn26"
        GridColumn26.Name = "GridColumn26"
        GridColumn26.OptionsColumn.AllowEdit = False
        GridColumn26.UnboundExpression = "[miqdar] * [icsay]"
        GridColumn26.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit3
        '
        RepositoryItemSpinEdit3.AutoHeight = False
        RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit3.DisplayFormat.FormatString = "n1"
        RepositoryItemSpinEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'GridColumn27
        '
        GridColumn27.Caption = "İç Qiymət"
        GridColumn27.ColumnEdit = RepositoryItemSpinEdit10
        GridColumn27.FieldName = "GridColumn27"
        GridColumn27.Name = "GridColumn27"
        GridColumn27.OptionsColumn.AllowEdit = False
        GridColumn27.UnboundExpression = "[GridColumn15] / [icsay]"
        GridColumn27.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit10
        '
        RepositoryItemSpinEdit10.AutoHeight = False
        RepositoryItemSpinEdit10.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemSpinEdit10.DisplayFormat.FormatString = "n2"
        RepositoryItemSpinEdit10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RepositoryItemSpinEdit10.Name = "RepositoryItemSpinEdit10"
        '
        'GridColumn28
        '
        GridColumn28.Caption = "Kodu"
        GridColumn28.CustomizationCaption = "Kod"
        GridColumn28.FieldName = "kod"
        GridColumn28.Name = "GridColumn28"
        GridColumn28.OptionsColumn.AllowEdit = False
        '
        'colqaliq
        '
        colqaliq.Caption = "Qaliq"
        colqaliq.ColumnEdit = RepositoryItemSpinEdit11
        colqaliq.FieldName = "qaliq"
        colqaliq.Name = "colqaliq"
        colqaliq.OptionsColumn.AllowEdit = False
        colqaliq.OptionsColumn.AllowShowHide = False
        '
        'GridColumn29
        '
        GridColumn29.Caption = "idsatici"
        GridColumn29.FieldName = "idsatici"
        GridColumn29.Name = "GridColumn29"
        GridColumn29.OptionsColumn.AllowEdit = False
        GridColumn29.OptionsColumn.AllowFocus = False
        GridColumn29.OptionsColumn.AllowShowHide = False
        '
        'GridColumn30
        '
        GridColumn30.Caption = "Satıcı"
        GridColumn30.FieldName = "satici"
        GridColumn30.Name = "GridColumn30"
        GridColumn30.OptionsColumn.AllowEdit = False
        '
        'GridColumn31
        '
        GridColumn31.Caption = "Setir Toplam"
        GridColumn31.FieldName = "setirtoplam"
        GridColumn31.Name = "GridColumn31"
        GridColumn31.OptionsColumn.AllowEdit = False
        GridColumn31.OptionsColumn.AllowFocus = False
        GridColumn31.OptionsColumn.AllowShowHide = False
        '
        'GridColumn32
        '
        GridColumn32.Caption = "İadə Sətr Toplam"
        GridColumn32.FieldName = "iadesetirtoplam"
        GridColumn32.Name = "GridColumn32"
        GridColumn32.OptionsColumn.AllowEdit = False
        GridColumn32.OptionsColumn.AllowFocus = False
        GridColumn32.OptionsColumn.AllowShowHide = False
        '
        'GridColumn33
        '
        GridColumn33.Caption = "Satış Qiymət 2"
        GridColumn33.FieldName = "sqiymet2"
        GridColumn33.Name = "GridColumn33"
        GridColumn33.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        GridColumn33.Width = 42
        '
        'colvattype
        '
        colvattype.Caption = "Ədv Tipi"
        colvattype.FieldName = "vattype"
        colvattype.Name = "colvattype"
        '
        'GridColumn34
        '
        GridColumn34.ColumnEdit = RepositoryItemButtonEdit1
        GridColumn34.Name = "GridColumn34"
        GridColumn34.OptionsColumn.AllowIncrementalSearch = False
        GridColumn34.OptionsColumn.AllowMove = False
        GridColumn34.OptionsColumn.AllowShowHide = False
        GridColumn34.OptionsColumn.AllowSize = False
        GridColumn34.Visible = True
        GridColumn34.VisibleIndex = 7
        '
        'RepositoryItemButtonEdit1
        '
        RepositoryItemButtonEdit1.AutoHeight = False
        EditorButtonImageOptions7.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn20
        '
        GridColumn20.Caption = "Vahid"
        GridColumn20.ColumnEdit = RepositoryItemLookUpEdit1
        GridColumn20.FieldName = "idolcu"
        GridColumn20.Name = "GridColumn20"
        GridColumn20.Visible = True
        GridColumn20.VisibleIndex = 8
        '
        'RepositoryItemLookUpEdit1
        '
        RepositoryItemLookUpEdit1.AutoHeight = False
        RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        RepositoryItemLookUpEdit1.DataSource = Me.MehsulolcuBindingSource
        RepositoryItemLookUpEdit1.DisplayMember = "olcu"
        RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        RepositoryItemLookUpEdit1.NullText = ""
        RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'SaticilarBindingSource
        '
        Me.SaticilarBindingSource.DataMember = "Saticilar"
        Me.SaticilarBindingSource.DataSource = Me.Setperakende
        '
        'txtqeyd
        '
        txtqeyd.AutoCompleteCustomSource.AddRange(New String() {"fhgfdjjh"})
        txtqeyd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        txtqeyd.BorderRadius = 7
        txtqeyd.Cursor = System.Windows.Forms.Cursors.IBeam
        txtqeyd.DefaultText = ""
        txtqeyd.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        txtqeyd.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        txtqeyd.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        txtqeyd.DisabledState.Parent = txtqeyd
        txtqeyd.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        txtqeyd.Dock = System.Windows.Forms.DockStyle.Top
        txtqeyd.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        txtqeyd.FocusedState.Parent = txtqeyd
        txtqeyd.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtqeyd.ForeColor = System.Drawing.Color.Black
        txtqeyd.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        txtqeyd.HoverState.Parent = txtqeyd
        txtqeyd.Location = New System.Drawing.Point(0, 232)
        txtqeyd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        txtqeyd.Name = "txtqeyd"
        txtqeyd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        txtqeyd.PlaceholderForeColor = System.Drawing.Color.Black
        txtqeyd.PlaceholderText = "Satış Üçün Qeydlər"
        txtqeyd.SelectedText = ""
        txtqeyd.ShadowDecoration.Parent = txtqeyd
        txtqeyd.Size = New System.Drawing.Size(1092, 41)
        txtqeyd.TabIndex = 25
        '
        'PanelControl4
        '
        PanelControl4.Controls.Add(numberTextBox)
        PanelControl4.Controls.Add(short_document_idTextBox)
        PanelControl4.Controls.Add(shift_document_numberTextBox)
        PanelControl4.Controls.Add(document_numberTextBox)
        PanelControl4.Controls.Add(document_idTextBox)
        PanelControl4.Controls.Add(kreditSpinEdit)
        PanelControl4.Controls.Add(qeydtextedit)
        PanelControl4.Controls.Add(bonusfaiztxt)
        PanelControl4.Controls.Add(bonusbarkodtxt)
        PanelControl4.Controls.Add(IdqaimeLabel)
        PanelControl4.Controls.Add(IdqaimeSpinEdit)
        PanelControl4.Controls.Add(barkodTextEdit)
        PanelControl4.Controls.Add(qaytarSpinEdit)
        PanelControl4.Controls.Add(odenenSpinEdit)
        PanelControl4.Controls.Add(bonusspinedit)
        PanelControl4.Controls.Add(bankSpinEdit)
        PanelControl4.Controls.Add(nagdSpinEdit)
        PanelControl4.Controls.Add(idkatSpinEdit)
        PanelControl4.Controls.Add(IdkartLabel)
        PanelControl4.Controls.Add(QebznomreTextBox)
        PanelControl4.Controls.Add(IdmenecerTextEdit)
        PanelControl4.Controls.Add(IdcariLabel)
        PanelControl4.Controls.Add(IdcariSpinEdit)
        PanelControl4.Controls.Add(IdtipLabel)
        PanelControl4.Controls.Add(IdtipSpinEdit)
        PanelControl4.Controls.Add(EndirimfaizLabel)
        CType(RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(MehsulolcuBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemSpinEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SaticilarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub

End Class
