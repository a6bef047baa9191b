<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class perakendemehsul
    Inherits DevExpress.XtraEditors.XtraForm

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendemehsul))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MehsulBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqrub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkateqoriya = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colplu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidolcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkateqoriyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.MehsulTableAdapter = New WeldaRio.setperakendeTableAdapters.MehsulTableAdapter()
        Me.SelahiyetlerTableAdapter = New WeldaRio.setperakendeTableAdapters.selahiyetlerTableAdapter()
        Me.SelahiyetlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.SpinEdit1)
        Me.PanelControl1.Controls.Add(Me.CheckEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1129, 47)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(371, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 19)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Miqdar"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(433, 9)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpinEdit1.Properties.Appearance.Options.UseFont = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.ShowNullValuePrompt = CType(7, DevExpress.XtraEditors.ShowNullValuePromptOptions)
        Me.SpinEdit1.Size = New System.Drawing.Size(87, 28)
        Me.SpinEdit1.TabIndex = 3
        '
        'CheckEdit1
        '
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(712, 15)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Avtomatik baglansın"
        Me.CheckEdit1.Size = New System.Drawing.Size(150, 20)
        Me.CheckEdit1.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(17, 14)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Axtarış"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(92, 6)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(260, 34)
        Me.TextEdit1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1129, 596)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MehsulBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemButtonEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1125, 592)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MehsulBindingSource
        '
        Me.MehsulBindingSource.DataMember = "Mehsul"
        Me.MehsulBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.MediumBlue
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colmehsul, Me.colidqrub, Me.colidkateqoriya, Me.colkod, Me.colbarkod, Me.colref, Me.colaqiymet, Me.colsqiymet, Me.colplu, Me.coledv, Me.colmarka, Me.colmodel, Me.colidolcu, Me.cololcu, Me.colkateqoriyad, Me.colqrubad, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.ParserKind = CType(2, DevExpress.Data.Filtering.FindPanelParserKind)
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = CType(1, DevExpress.XtraEditors.Controls.FilterButtonShowMode)
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.Caption = "İd"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        Me.colid.Width = 54
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul Adı"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.OptionsColumn.AllowShowHide = False
        Me.colmehsul.OptionsFilter.AutoFilterCondition = CType(4, DevExpress.XtraGrid.Columns.AutoFilterCondition)
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0}")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 1
        Me.colmehsul.Width = 343
        '
        'colidqrub
        '
        Me.colidqrub.FieldName = "idqrub"
        Me.colidqrub.Name = "colidqrub"
        Me.colidqrub.OptionsColumn.AllowShowHide = False
        '
        'colidkateqoriya
        '
        Me.colidkateqoriya.FieldName = "idkateqoriya"
        Me.colidkateqoriya.Name = "colidkateqoriya"
        Me.colidkateqoriya.OptionsColumn.AllowShowHide = False
        '
        'colkod
        '
        Me.colkod.Caption = "Kodu"
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        Me.colkod.Width = 115
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkod"
        Me.colbarkod.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 151
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.ContextImageOptions.Image = CType(resources.GetObject("RepositoryItemButtonEdit1.ContextImageOptions.Image"), System.Drawing.Image)
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'colref
        '
        Me.colref.Caption = "Rəf"
        Me.colref.FieldName = "ref"
        Me.colref.Name = "colref"
        '
        'colaqiymet
        '
        Me.colaqiymet.Caption = "Alış Qiyməti"
        Me.colaqiymet.FieldName = "aqiymet"
        Me.colaqiymet.Name = "colaqiymet"
        '
        'colsqiymet
        '
        Me.colsqiymet.AppearanceHeader.Options.UseTextOptions = True
        Me.colsqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colsqiymet.Caption = "Satış Qiyməti"
        Me.colsqiymet.FieldName = "sqiymet"
        Me.colsqiymet.Name = "colsqiymet"
        Me.colsqiymet.Visible = True
        Me.colsqiymet.VisibleIndex = 3
        Me.colsqiymet.Width = 122
        '
        'colplu
        '
        Me.colplu.Caption = "Plu"
        Me.colplu.FieldName = "plu"
        Me.colplu.Name = "colplu"
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.Width = 93
        '
        'colmarka
        '
        Me.colmarka.Caption = "Marka"
        Me.colmarka.FieldName = "marka"
        Me.colmarka.Name = "colmarka"
        '
        'colmodel
        '
        Me.colmodel.Caption = "Model"
        Me.colmodel.FieldName = "model"
        Me.colmodel.Name = "colmodel"
        '
        'colidolcu
        '
        Me.colidolcu.FieldName = "idolcu"
        Me.colidolcu.Name = "colidolcu"
        Me.colidolcu.OptionsColumn.AllowShowHide = False
        '
        'cololcu
        '
        Me.cololcu.Caption = "Ölçü"
        Me.cololcu.FieldName = "olcu"
        Me.cololcu.Name = "cololcu"
        '
        'colkateqoriyad
        '
        Me.colkateqoriyad.Caption = "Kateqoriya"
        Me.colkateqoriyad.FieldName = "kateqoriyad"
        Me.colkateqoriyad.Name = "colkateqoriyad"
        Me.colkateqoriyad.Width = 90
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrubu"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        Me.colqrubad.Width = 93
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn1.Caption = "Qalıq"
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "qaliq"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 98
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Qeyd"
        Me.GridColumn2.FieldName = "qeyd"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Width = 87
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Aktivlik Vəziyyəti"
        Me.GridColumn3.FieldName = "AktivlikDurumu"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 167
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RepositoryItemSpinEdit1.Appearance.ForeColor = System.Drawing.Color.White
        Me.RepositoryItemSpinEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemSpinEdit1.Appearance.Options.UseForeColor = True
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.BorderStyle = CType(1, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'MehsulTableAdapter
        '
        Me.MehsulTableAdapter.ClearBeforeFill = True
        '
        'SelahiyetlerTableAdapter
        '
        Me.SelahiyetlerTableAdapter.ClearBeforeFill = True
        '
        'SelahiyetlerBindingSource
        '
        Me.SelahiyetlerBindingSource.DataMember = "selahiyetler"
        Me.SelahiyetlerBindingSource.DataSource = Me.Setperakende
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(545, 10)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(70, 29)
        Me.SimpleButton2.TabIndex = 17
        Me.SimpleButton2.Text = "Sütunlar"
        '
        'perakendemehsul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 664)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "perakendemehsul"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Məhsullar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Setperakende As setperakende
    Friend WithEvents MehsulBindingSource As BindingSource
    Friend WithEvents MehsulTableAdapter As setperakendeTableAdapters.MehsulTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqrub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkateqoriya As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidolcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkateqoriyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SelahiyetlerTableAdapter As setperakendeTableAdapters.selahiyetlerTableAdapter
    Friend WithEvents SelahiyetlerBindingSource As BindingSource
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
