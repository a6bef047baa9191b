<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qaimeqaytarma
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
        Dim Label1 As System.Windows.Forms.Label
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.QaimelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qaimeqaytar = New WeldaRio.qaimeqaytar()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.QaimelerTableAdapter = New WeldaRio.qaimeqaytarTableAdapters.QaimelerTableAdapter()
        Me.TableAdapterManager = New WeldaRio.qaimeqaytarTableAdapters.TableAdapterManager()
        Me.PerakendemalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerakendemalhereketTableAdapter = New WeldaRio.qaimeqaytarTableAdapters.PerakendemalhereketTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidherekettipi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidhereket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgirenqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlisqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMehsulad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MehsulolcuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colicsay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.vttype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.menfetqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        Me.TableAdapterManager1 = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.SaleDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleResponseDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.QebznomreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QebznomreTableAdapter = New WeldaRio.qaimeqaytarTableAdapters.QebznomreTableAdapter()
        Me.MehsulolcuTableAdapter = New WeldaRio.qaimeqaytarTableAdapters.mehsulolcuTableAdapter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qaimeqaytar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleResponseDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QebznomreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(11, 17)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(87, 13)
        Label1.TabIndex = 7
        Label1.Text = "Məbləği Qaytar :"
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(475, 36)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Size = New System.Drawing.Size(142, 22)
        Me.TextEdit5.TabIndex = 26
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(475, 14)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 15)
        Me.LabelControl2.TabIndex = 25
        Me.LabelControl2.Text = "Ficsal Nö"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(475, 64)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(142, 30)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Axtar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(322, 36)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(147, 22)
        Me.TextEdit1.TabIndex = 23
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(322, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(112, 15)
        Me.LabelControl3.TabIndex = 22
        Me.LabelControl3.Text = "Ficsal Sənəd Nö Qısa"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(322, 64)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(147, 30)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "Axtar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(23, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(134, 30)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Axtar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'QaimelerBindingSource
        '
        Me.QaimelerBindingSource.DataMember = "Qaimeler"
        Me.QaimelerBindingSource.DataSource = Me.Qaimeqaytar
        '
        'Qaimeqaytar
        '
        Me.Qaimeqaytar.DataSetName = "qaimeqaytar"
        Me.Qaimeqaytar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(24, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "Barkod Axtar"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(23, 36)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(135, 22)
        Me.TextEdit2.TabIndex = 20
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(171, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(145, 30)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Axtar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(171, 36)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Size = New System.Drawing.Size(145, 22)
        Me.TextEdit4.TabIndex = 17
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(171, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 15)
        Me.LabelControl4.TabIndex = 16
        Me.LabelControl4.Text = "Qəbz Nö"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(171, 113)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(145, 33)
        Me.SimpleButton1.TabIndex = 14
        Me.SimpleButton1.Text = "Seçilən Sətir"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(24, 113)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(134, 33)
        Me.SimpleButton3.TabIndex = 6
        Me.SimpleButton3.Text = "Hamısını Seç"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Enabled = False
        Me.SpinEdit1.Location = New System.Drawing.Point(107, 14)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.SpinEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.SpinEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.SpinEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.DisplayFormat.FormatString = "n1"
        Me.SpinEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit1.Properties.Mask.EditMask = "n1"
        Me.SpinEdit1.Size = New System.Drawing.Size(100, 22)
        Me.SpinEdit1.TabIndex = 6
        '
        'QaimelerTableAdapter
        '
        Me.QaimelerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.malhereketTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Nothing
        Me.TableAdapterManager.QebznomreTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.qaimeqaytarTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PerakendemalhereketBindingSource
        '
        Me.PerakendemalhereketBindingSource.DataMember = "Perakendemalhereket"
        Me.PerakendemalhereketBindingSource.DataSource = Me.Qaimeqaytar
        '
        'PerakendemalhereketTableAdapter
        '
        Me.PerakendemalhereketTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.PerakendemalhereketBindingSource
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(9, 166)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemSpinEdit1, Me.RepositoryItemSpinEdit2, Me.RepositoryItemSpinEdit3, Me.RepositoryItemSpinEdit4, Me.RepositoryItemSpinEdit5, Me.RepositoryItemSpinEdit6, Me.RepositoryItemCheckEdit1, Me.RepositoryItemLookUpEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1031, 409)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.WindowText
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidherekettipi, Me.colidhereket, Me.colidcari, Me.colidambar, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colgiren, Me.colmiqdar, Me.colgirenqiymet, Me.colqiymet, Me.colendirimfaiz, Me.colendirimmebleg, Me.coledv, Me.colbarkod, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colSatisqiymet, Me.colAlisqiymet, Me.colMehsulad, Me.colidmal, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn10, Me.GridColumn11, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.colicsay, Me.colkodu, Me.GridColumn22, Me.GridColumn23, Me.vttype, Me.menfetqiymet})
        Me.GridView1.FixedLineWidth = 1
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.IndicatorWidth = 15
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.KeepGroupExpandedOnSorting = False
        Me.GridView1.OptionsBehavior.UnboundColumnExpressionEditorMode = DevExpress.XtraEditors.ExpressionEditorMode.AutoComplete
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.GridView1.OptionsFilter.AllowMRUFilterList = False
        Me.GridView1.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.GridView1.OptionsFilter.ShowCustomFunctions = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsHint.ShowColumnHeaderHints = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowShowHide = False
        Me.colid.Width = 85
        '
        'colidherekettipi
        '
        Me.colidherekettipi.FieldName = "idherekettipi"
        Me.colidherekettipi.Name = "colidherekettipi"
        Me.colidherekettipi.OptionsColumn.AllowShowHide = False
        '
        'colidhereket
        '
        Me.colidhereket.FieldName = "idqaime"
        Me.colidhereket.Name = "colidhereket"
        Me.colidhereket.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        Me.colidambar.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.OptionsColumn.AllowShowHide = False
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        Me.coltarix2.OptionsColumn.AllowShowHide = False
        '
        'colsaat
        '
        Me.colsaat.FieldName = "saat"
        Me.colsaat.Name = "colsaat"
        Me.colsaat.OptionsColumn.AllowShowHide = False
        '
        'colgiren
        '
        Me.colgiren.FieldName = "giren"
        Me.colgiren.Name = "colgiren"
        Me.colgiren.OptionsColumn.AllowShowHide = False
        '
        'colmiqdar
        '
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.ShowUnboundExpressionMenu = True
        Me.colmiqdar.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "miqdar", "{0:0.##}")})
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 4
        Me.colmiqdar.Width = 109
        '
        'colgirenqiymet
        '
        Me.colgirenqiymet.FieldName = "girenqiymet"
        Me.colgirenqiymet.Name = "colgirenqiymet"
        Me.colgirenqiymet.OptionsColumn.AllowShowHide = False
        '
        'colqiymet
        '
        Me.colqiymet.Caption = "Qiymət"
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.ShowUnboundExpressionMenu = True
        Me.colqiymet.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qiymet", "{0:0.##}")})
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 5
        Me.colqiymet.Width = 81
        '
        'colendirimfaiz
        '
        Me.colendirimfaiz.Caption = "Endirim %"
        Me.colendirimfaiz.FieldName = "endirimfaiz"
        Me.colendirimfaiz.Name = "colendirimfaiz"
        Me.colendirimfaiz.ShowUnboundExpressionMenu = True
        Me.colendirimfaiz.Visible = True
        Me.colendirimfaiz.VisibleIndex = 6
        Me.colendirimfaiz.Width = 116
        '
        'colendirimmebleg
        '
        Me.colendirimmebleg.Caption = "Endirim Məbləği"
        Me.colendirimmebleg.ColumnEdit = Me.RepositoryItemSpinEdit4
        Me.colendirimmebleg.DisplayFormat.FormatString = "n2"
        Me.colendirimmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimmebleg.FieldName = "endirimmeblegi"
        Me.colendirimmebleg.Name = "colendirimmebleg"
        Me.colendirimmebleg.ShowUnboundExpressionMenu = True
        Me.colendirimmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "endirimtoplam", "{0:n2}")})
        Me.colendirimmebleg.UnboundExpression = "[qiymet] - [GridColumn15]"
        Me.colendirimmebleg.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.colendirimmebleg.Width = 104
        '
        'RepositoryItemSpinEdit4
        '
        Me.RepositoryItemSpinEdit4.AutoHeight = False
        Me.RepositoryItemSpinEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit4.Name = "RepositoryItemSpinEdit4"
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.ShowUnboundExpressionMenu = True
        Me.coledv.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.coledv.Visible = True
        Me.coledv.VisibleIndex = 7
        Me.coledv.Width = 91
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkodu"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.OptionsColumn.AllowEdit = False
        Me.colbarkod.Width = 104
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Ədv Xaric Qiymət"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.GridColumn1.DisplayFormat.FormatString = "n2"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn1.FieldName = "toplama"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.ShowUnboundExpressionMenu = True
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "toplama", "{0:0.##}")})
        Me.GridColumn1.UnboundExpression = "[qiymet] / (1 + [edv] / 100)"
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "cixan"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "girenqiymet"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowShowHide = False
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "cixanqiymet"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowShowHide = False
        '
        'colSatisqiymet
        '
        Me.colSatisqiymet.Caption = "Satış qiymet1"
        Me.colSatisqiymet.FieldName = "Satisqiymet"
        Me.colSatisqiymet.Name = "colSatisqiymet"
        Me.colSatisqiymet.OptionsColumn.AllowShowHide = False
        '
        'colAlisqiymet
        '
        Me.colAlisqiymet.FieldName = "Alisqiymet"
        Me.colAlisqiymet.Name = "colAlisqiymet"
        Me.colAlisqiymet.OptionsColumn.AllowShowHide = False
        '
        'colMehsulad
        '
        Me.colMehsulad.Caption = "Məhsul Adı"
        Me.colMehsulad.FieldName = "mehsulad"
        Me.colMehsulad.Name = "colMehsulad"
        Me.colMehsulad.OptionsColumn.AllowEdit = False
        Me.colMehsulad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsulad", "{0}")})
        Me.colMehsulad.Visible = True
        Me.colMehsulad.VisibleIndex = 1
        Me.colMehsulad.Width = 249
        '
        'colidmal
        '
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        Me.colidmal.OptionsColumn.AllowShowHide = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Endirimli Qiymət"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemSpinEdit2
        Me.GridColumn5.DisplayFormat.FormatString = "n2"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn5.FieldName = "endirimliqiymet"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.ShowUnboundExpressionMenu = True
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kdvsizqiymet", "{0:0.##}")})
        Me.GridColumn5.UnboundExpression = "[GridColumn15] / (1 + [edv] / 100)"
        Me.GridColumn5.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit2
        '
        Me.RepositoryItemSpinEdit2.AutoHeight = False
        Me.RepositoryItemSpinEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit2.Name = "RepositoryItemSpinEdit2"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ədv Məbləği"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemSpinEdit3
        Me.GridColumn6.DisplayFormat.FormatString = "n2"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "kdvmeblegi"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.ShowUnboundExpressionMenu = True
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "kdvmeblegi", "{0:n2}")})
        Me.GridColumn6.UnboundExpression = "1 * [GridColumn15] - [endirimliqiymet]"
        Me.GridColumn6.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit3
        '
        Me.RepositoryItemSpinEdit3.AutoHeight = False
        Me.RepositoryItemSpinEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit3.Name = "RepositoryItemSpinEdit3"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Ümumi Toplam"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemSpinEdit5
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "Umumitoplam"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.ShowUnboundExpressionMenu = True
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.GridColumn7.UnboundExpression = "[miqdar] * [toplama]"
        Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'RepositoryItemSpinEdit5
        '
        Me.RepositoryItemSpinEdit5.AutoHeight = False
        Me.RepositoryItemSpinEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit5.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit5.Name = "RepositoryItemSpinEdit5"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Ədv Toplam"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemSpinEdit6
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "edvtoplam"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.ShowUnboundExpressionMenu = True
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "edvtoplam", "{0:0.##}")})
        Me.GridColumn8.UnboundExpression = "[kdvmeblegi] * [miqdar]"
        Me.GridColumn8.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn8.Width = 96
        '
        'RepositoryItemSpinEdit6
        '
        Me.RepositoryItemSpinEdit6.AutoHeight = False
        Me.RepositoryItemSpinEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemSpinEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.EditFormat.FormatString = "n3"
        Me.RepositoryItemSpinEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit6.Mask.EditMask = "n3"
        Me.RepositoryItemSpinEdit6.Name = "RepositoryItemSpinEdit6"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.FieldName = "idistifadeci"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowShowHide = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "GridColumn12"
        Me.GridColumn12.FieldName = "nomre"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowShowHide = False
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Endirim Məbləği"
        Me.GridColumn13.FieldName = "endirimmebleg"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowShowHide = False
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Ədv Məbləği"
        Me.GridColumn14.FieldName = "edvmebleg"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowShowHide = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Endirim Sonra Qiymət"
        Me.GridColumn15.DisplayFormat.FormatString = "n2"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "GridColumn15"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.ShowUnboundExpressionMenu = True
        Me.GridColumn15.UnboundExpression = "1 * [qiymet] * (100 - [endirimfaiz]) / 100"
        Me.GridColumn15.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Yekun Toplam"
        Me.GridColumn16.DisplayFormat.FormatString = "n2"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "GridColumn16"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.ShowUnboundExpressionMenu = True
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn16", "{0:n2}")})
        Me.GridColumn16.UnboundExpression = "[miqdar] * [GridColumn15]"
        Me.GridColumn16.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 8
        Me.GridColumn16.Width = 124
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Yekun endirim toplam"
        Me.GridColumn17.DisplayFormat.FormatString = "n2"
        Me.GridColumn17.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn17.FieldName = "GridColumn17"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.ShowUnboundExpressionMenu = True
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GridColumn17", "{0:n2}")})
        Me.GridColumn17.UnboundExpression = "[Umumitoplam] * [endirimfaiz] / 100"
        Me.GridColumn17.UnboundType = DevExpress.Data.UnboundColumnType.[Decimal]
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Endirim sonra satilan qiymet"
        Me.GridColumn18.FieldName = "endrimsonracixanqiymet"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowShowHide = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "olcutipi"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "itemqodetype"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn19
        '
        Me.GridColumn19.FieldName = "itemquantytpye"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Ölçü Vahidi"
        Me.GridColumn20.FieldName = "olcuvahidi"
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Ölçü"
        Me.GridColumn21.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn21.FieldName = "idolcu"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 3
        Me.GridColumn21.Width = 89
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.MehsulolcuBindingSource
        Me.RepositoryItemLookUpEdit2.DisplayMember = "olcu"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "id"
        '
        'MehsulolcuBindingSource
        '
        Me.MehsulolcuBindingSource.DataMember = "mehsulolcu"
        Me.MehsulolcuBindingSource.DataSource = Me.Qaimeqaytar
        '
        'colicsay
        '
        Me.colicsay.Caption = "icsay"
        Me.colicsay.FieldName = "icsay"
        Me.colicsay.Name = "colicsay"
        '
        'colkodu
        '
        Me.colkodu.Caption = "kod"
        Me.colkodu.FieldName = "kod"
        Me.colkodu.Name = "colkodu"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "GridColumn22"
        Me.GridColumn22.FieldName = "idsatici"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowShowHide = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Satıcı"
        Me.GridColumn23.FieldName = "satici"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        Me.GridColumn23.Width = 73
        '
        'vttype
        '
        Me.vttype.Caption = "vttype"
        Me.vttype.FieldName = "vattype"
        Me.vttype.Name = "vttype"
        '
        'menfetqiymet
        '
        Me.menfetqiymet.Caption = "menfetqiymet"
        Me.menfetqiymet.CustomizationCaption = "menfetqiymet"
        Me.menfetqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.menfetqiymet.FieldName = "menfetqiymet"
        Me.menfetqiymet.Name = "menfetqiymet"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NbaayarBindingSource
        '
        Me.NbaayarBindingSource.DataMember = "nbaayar"
        Me.NbaayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'NbaayarTableAdapter
        '
        Me.NbaayarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.nbaayarTableAdapter = Me.NbaayarTableAdapter
        Me.TableAdapterManager1.terminalayarTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Label1)
        Me.PanelControl2.Controls.Add(Me.SpinEdit1)
        Me.PanelControl2.Location = New System.Drawing.Point(9, 575)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1031, 48)
        Me.PanelControl2.TabIndex = 6
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(213, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(94, 23)
        Me.SimpleButton2.TabIndex = 8
        Me.SimpleButton2.Text = "Çıxış"
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'QebznomreBindingSource
        '
        Me.QebznomreBindingSource.DataMember = "Qebznomre"
        Me.QebznomreBindingSource.DataSource = Me.Qaimeqaytar
        '
        'QebznomreTableAdapter
        '
        Me.QebznomreTableAdapter.ClearBeforeFill = True
        '
        'MehsulolcuTableAdapter
        '
        Me.MehsulolcuTableAdapter.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Button4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.TextEdit5)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit4)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.Button2)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.Button3)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1052, 160)
        Me.PanelControl1.TabIndex = 28
        '
        'qaimeqaytarma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1052, 635)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "qaimeqaytarma"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Qaimə Qaytarma"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qaimeqaytar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleResponseDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QebznomreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Qaimeqaytar As WeldaRio.qaimeqaytar
    Friend WithEvents QaimelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QaimelerTableAdapter As WeldaRio.qaimeqaytarTableAdapters.QaimelerTableAdapter
    Friend WithEvents TableAdapterManager As WeldaRio.qaimeqaytarTableAdapters.TableAdapterManager
    Friend WithEvents PerakendemalhereketBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerakendemalhereketTableAdapter As WeldaRio.qaimeqaytarTableAdapters.PerakendemalhereketTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidherekettipi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidhereket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidambar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgirenqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlisqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMehsulad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TerminalDataSet As WeldaRio.terminalDataSet
    Friend WithEvents NbaayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NbaayarTableAdapter As WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents TableAdapterManager1 As WeldaRio.terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SaleDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleResponseDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TerminalayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalayarTableAdapter As WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter
    Friend WithEvents QebznomreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QebznomreTableAdapter As WeldaRio.qaimeqaytarTableAdapters.QebznomreTableAdapter
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents MehsulolcuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MehsulolcuTableAdapter As WeldaRio.qaimeqaytarTableAdapters.mehsulolcuTableAdapter
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents colicsay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkodu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents vttype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents menfetqiymet As DevExpress.XtraGrid.Columns.GridColumn

End Class
