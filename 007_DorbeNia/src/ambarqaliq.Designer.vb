<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ambarqaliq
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ambarqaliq))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Setambarqaliq = New DorbeNia.setambarqaliq()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UspMehsulQaliqListeleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkateqoriyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqrubad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgiris = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcixis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlisolunub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlinanqaytarilib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisolunub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisqaytarilib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQaimesizgiris = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQaimesizcixis = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlisMaliyeti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSatisGeliri = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSonAlisQiymeti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSonSatisQiymeti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrutMenfeet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQalanAlisMaliyeti = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colicsay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsqiymet2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.HtmlContentControl1 = New DevExpress.XtraEditors.HtmlContentControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Usp_MehsulQaliq_ListeleTableAdapter = New DorbeNia.setambarqaliqTableAdapters.usp_MehsulQaliq_ListeleTableAdapter()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setambarqaliq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UspMehsulQaliqListeleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.HtmlContentControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(956, 197)
        Me.GroupControl1.TabIndex = 51
        Me.GroupControl1.Text = "GroupControl1"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.TextEdit1)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Location = New System.Drawing.Point(11, 117)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(934, 69)
        Me.GroupControl4.TabIndex = 91
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(69, 31)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(216, 22)
        Me.TextEdit1.TabIndex = 88
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 34)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl3.TabIndex = 89
        Me.LabelControl3.Text = "Axtarış"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.DateEdit1)
        Me.GroupControl3.Controls.Add(Me.SimpleButton1)
        Me.GroupControl3.Controls.Add(Me.SimpleButton4)
        Me.GroupControl3.Controls.Add(Me.SimpleButton6)
        Me.GroupControl3.Controls.Add(Me.DateEdit2)
        Me.GroupControl3.Controls.Add(Me.SimpleButton2)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 37)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(934, 70)
        Me.GroupControl3.TabIndex = 90
        Me.GroupControl3.Text = "Filtir parametrələri"
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(69, 34)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.DateEdit1.Properties.NullDateCalendarValue = New Date(1000, 12, 31, 23, 59, 0, 0)
        Me.DateEdit1.Properties.VistaCalendarInitialViewStyle = DevExpress.XtraEditors.VistaCalendarInitialViewStyle.YearView
        Me.DateEdit1.Properties.VistaCalendarViewStyle = DevExpress.XtraEditors.VistaCalendarViewStyle.MonthView
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Size = New System.Drawing.Size(105, 22)
        Me.DateEdit1.TabIndex = 85
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(291, 33)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(63, 23)
        Me.SimpleButton1.TabIndex = 79
        Me.SimpleButton1.Text = "Filtir"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(360, 33)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(96, 23)
        Me.SimpleButton4.TabIndex = 79
        Me.SimpleButton4.Text = "Hamısını göstər"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Location = New System.Drawing.Point(531, 33)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(63, 23)
        Me.SimpleButton6.TabIndex = 87
        Me.SimpleButton6.Text = "Sütunlar"
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(180, 34)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.DateEdit2.Properties.NullDateCalendarValue = New Date(1000, 12, 31, 23, 59, 0, 0)
        Me.DateEdit2.Properties.VistaCalendarInitialViewStyle = DevExpress.XtraEditors.VistaCalendarInitialViewStyle.YearView
        Me.DateEdit2.Properties.VistaCalendarViewStyle = DevExpress.XtraEditors.VistaCalendarViewStyle.MonthView
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Size = New System.Drawing.Size(105, 22)
        Me.DateEdit2.TabIndex = 80
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(462, 33)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(63, 23)
        Me.SimpleButton2.TabIndex = 81
        Me.SimpleButton2.Text = "Excel"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 15)
        Me.LabelControl1.TabIndex = 84
        Me.LabelControl1.Text = "Tarix"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(11, 11)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(421, 17)
        Me.LabelControl2.TabIndex = 86
        Me.LabelControl2.Text = "Hesablama nəticələrini bilmək üçün bura klikliyırək qeydləri oxuyun"
        '
        'Setambarqaliq
        '
        Me.Setambarqaliq.DataSetName = "setambarqaliq"
        Me.Setambarqaliq.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.UspMehsulQaliqListeleBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 197)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(956, 441)
        Me.GridControl1.TabIndex = 52
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'UspMehsulQaliqListeleBindingSource
        '
        Me.UspMehsulQaliqListeleBindingSource.DataMember = "usp_MehsulQaliq_Listele"
        Me.UspMehsulQaliqListeleBindingSource.DataSource = Me.Setambarqaliq
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colmehsul, Me.colqaliq, Me.colkod, Me.colbarkod, Me.colaqiymet, Me.colsqiymet, Me.coledv, Me.colmarka, Me.colmodel, Me.cololcu, Me.colkateqoriyad, Me.colqrubad, Me.colcariad, Me.colaktiv, Me.colgiris, Me.colcixis, Me.colAlisolunub, Me.colAlinanqaytarilib, Me.colSatisolunub, Me.colSatisqaytarilib, Me.colQaimesizgiris, Me.colQaimesizcixis, Me.colAlisMaliyeti, Me.colSatisGeliri, Me.colSonAlisQiymeti, Me.colSonSatisQiymeti, Me.colBrutMenfeet, Me.colQalanAlisMaliyeti, Me.colicsay, Me.colsqiymet2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.Condition = DevExpress.Data.Filtering.FilterCondition.StartsWith
        Me.GridView1.OptionsFind.FindDelay = 100000
        Me.GridView1.OptionsFind.FindFilterColumns = "mehsul;barkod;kod"
        Me.GridView1.OptionsFind.ShowSearchNavButtons = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.GridView1.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul ad"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0} Çeşid")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 1
        '
        'colqaliq
        '
        Me.colqaliq.Caption = "Qalıq"
        Me.colqaliq.DisplayFormat.FormatString = "n2"
        Me.colqaliq.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqaliq.FieldName = "qaliq"
        Me.colqaliq.Name = "colqaliq"
        Me.colqaliq.Visible = True
        Me.colqaliq.VisibleIndex = 18
        '
        'colkod
        '
        Me.colkod.Caption = "Kod"
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkod"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        '
        'colaqiymet
        '
        Me.colaqiymet.Caption = "Alış qiymət"
        Me.colaqiymet.DisplayFormat.FormatString = "n2"
        Me.colaqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colaqiymet.FieldName = "aqiymet"
        Me.colaqiymet.Name = "colaqiymet"
        Me.colaqiymet.Visible = True
        Me.colaqiymet.VisibleIndex = 3
        '
        'colsqiymet
        '
        Me.colsqiymet.Caption = "Satış qiymət"
        Me.colsqiymet.DisplayFormat.FormatString = "n2"
        Me.colsqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsqiymet.FieldName = "sqiymet"
        Me.colsqiymet.Name = "colsqiymet"
        Me.colsqiymet.Visible = True
        Me.colsqiymet.VisibleIndex = 4
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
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
        '
        'colqrubad
        '
        Me.colqrubad.Caption = "Qrub"
        Me.colqrubad.FieldName = "qrubad"
        Me.colqrubad.Name = "colqrubad"
        '
        'colcariad
        '
        Me.colcariad.Caption = "Tədarükcü"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 5
        '
        'colaktiv
        '
        Me.colaktiv.Caption = "Aktiv"
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        '
        'colgiris
        '
        Me.colgiris.Caption = "Giriş"
        Me.colgiris.FieldName = "giris"
        Me.colgiris.Name = "colgiris"
        '
        'colcixis
        '
        Me.colcixis.Caption = "Çıxış"
        Me.colcixis.FieldName = "cixis"
        Me.colcixis.Name = "colcixis"
        '
        'colAlisolunub
        '
        Me.colAlisolunub.Caption = "Alınan"
        Me.colAlisolunub.DisplayFormat.FormatString = "n2"
        Me.colAlisolunub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlisolunub.FieldName = "Alis olunub"
        Me.colAlisolunub.Name = "colAlisolunub"
        Me.colAlisolunub.Visible = True
        Me.colAlisolunub.VisibleIndex = 6
        '
        'colAlinanqaytarilib
        '
        Me.colAlinanqaytarilib.Caption = "Alınan qaytarılıb"
        Me.colAlinanqaytarilib.DisplayFormat.FormatString = "n2"
        Me.colAlinanqaytarilib.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlinanqaytarilib.FieldName = "Alinan qaytarilib"
        Me.colAlinanqaytarilib.Name = "colAlinanqaytarilib"
        Me.colAlinanqaytarilib.Visible = True
        Me.colAlinanqaytarilib.VisibleIndex = 7
        '
        'colSatisolunub
        '
        Me.colSatisolunub.Caption = "Satılan"
        Me.colSatisolunub.DisplayFormat.FormatString = "n2"
        Me.colSatisolunub.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSatisolunub.FieldName = "Satis olunub"
        Me.colSatisolunub.Name = "colSatisolunub"
        Me.colSatisolunub.Visible = True
        Me.colSatisolunub.VisibleIndex = 8
        '
        'colSatisqaytarilib
        '
        Me.colSatisqaytarilib.Caption = "Satılan Qaytarılıb"
        Me.colSatisqaytarilib.DisplayFormat.FormatString = "n2"
        Me.colSatisqaytarilib.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSatisqaytarilib.FieldName = "Satis qaytarilib"
        Me.colSatisqaytarilib.Name = "colSatisqaytarilib"
        Me.colSatisqaytarilib.Visible = True
        Me.colSatisqaytarilib.VisibleIndex = 9
        '
        'colQaimesizgiris
        '
        Me.colQaimesizgiris.Caption = "Qaiməsiz Giriş"
        Me.colQaimesizgiris.DisplayFormat.FormatString = "n2"
        Me.colQaimesizgiris.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQaimesizgiris.FieldName = "Qaimesiz giris"
        Me.colQaimesizgiris.Name = "colQaimesizgiris"
        Me.colQaimesizgiris.Visible = True
        Me.colQaimesizgiris.VisibleIndex = 10
        '
        'colQaimesizcixis
        '
        Me.colQaimesizcixis.Caption = "Qaiməsiz Çıxış"
        Me.colQaimesizcixis.DisplayFormat.FormatString = "n2"
        Me.colQaimesizcixis.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQaimesizcixis.FieldName = "Qaimesiz cixis"
        Me.colQaimesizcixis.Name = "colQaimesizcixis"
        Me.colQaimesizcixis.Visible = True
        Me.colQaimesizcixis.VisibleIndex = 11
        '
        'colAlisMaliyeti
        '
        Me.colAlisMaliyeti.Caption = "Alış Maliyyəti"
        Me.colAlisMaliyeti.DisplayFormat.FormatString = "n2"
        Me.colAlisMaliyeti.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAlisMaliyeti.FieldName = "AlisMaliyeti"
        Me.colAlisMaliyeti.Name = "colAlisMaliyeti"
        Me.colAlisMaliyeti.Visible = True
        Me.colAlisMaliyeti.VisibleIndex = 12
        '
        'colSatisGeliri
        '
        Me.colSatisGeliri.Caption = "Satışın Cəmi"
        Me.colSatisGeliri.DisplayFormat.FormatString = "n2"
        Me.colSatisGeliri.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSatisGeliri.FieldName = "SatisGeliri"
        Me.colSatisGeliri.Name = "colSatisGeliri"
        Me.colSatisGeliri.Visible = True
        Me.colSatisGeliri.VisibleIndex = 13
        '
        'colSonAlisQiymeti
        '
        Me.colSonAlisQiymeti.Caption = "Son Alış Qiymət"
        Me.colSonAlisQiymeti.DisplayFormat.FormatString = "n2"
        Me.colSonAlisQiymeti.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSonAlisQiymeti.FieldName = "SonAlisQiymeti"
        Me.colSonAlisQiymeti.Name = "colSonAlisQiymeti"
        Me.colSonAlisQiymeti.Visible = True
        Me.colSonAlisQiymeti.VisibleIndex = 14
        '
        'colSonSatisQiymeti
        '
        Me.colSonSatisQiymeti.Caption = "Son Satış Qiymət"
        Me.colSonSatisQiymeti.DisplayFormat.FormatString = "n2"
        Me.colSonSatisQiymeti.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSonSatisQiymeti.FieldName = "SonSatisQiymeti"
        Me.colSonSatisQiymeti.Name = "colSonSatisQiymeti"
        Me.colSonSatisQiymeti.Visible = True
        Me.colSonSatisQiymeti.VisibleIndex = 15
        '
        'colBrutMenfeet
        '
        Me.colBrutMenfeet.Caption = "Mənfəət"
        Me.colBrutMenfeet.DisplayFormat.FormatString = "n2"
        Me.colBrutMenfeet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBrutMenfeet.FieldName = "BrutMenfeet"
        Me.colBrutMenfeet.Name = "colBrutMenfeet"
        Me.colBrutMenfeet.Visible = True
        Me.colBrutMenfeet.VisibleIndex = 16
        '
        'colQalanAlisMaliyeti
        '
        Me.colQalanAlisMaliyeti.Caption = "Qalan alış maliyyət"
        Me.colQalanAlisMaliyeti.DisplayFormat.FormatString = "n2"
        Me.colQalanAlisMaliyeti.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQalanAlisMaliyeti.FieldName = "QalanAlisMaliyeti"
        Me.colQalanAlisMaliyeti.Name = "colQalanAlisMaliyeti"
        Me.colQalanAlisMaliyeti.Visible = True
        Me.colQalanAlisMaliyeti.VisibleIndex = 17
        '
        'colicsay
        '
        Me.colicsay.Caption = "İçsay"
        Me.colicsay.FieldName = "icsay"
        Me.colicsay.Name = "colicsay"
        '
        'colsqiymet2
        '
        Me.colsqiymet2.Caption = "Satış qiymət 2"
        Me.colsqiymet2.DisplayFormat.FormatString = "n2"
        Me.colsqiymet2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colsqiymet2.FieldName = "sqiymet2"
        Me.colsqiymet2.Name = "colsqiymet2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl1.Size = New System.Drawing.Size(958, 640)
        Me.XtraTabControl1.TabIndex = 53
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(956, 638)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.HtmlContentControl1)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(956, 638)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'HtmlContentControl1
        '
        Me.HtmlContentControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HtmlContentControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HtmlContentControl1.HtmlTemplate.Template = resources.GetString("HtmlContentControl1.HtmlTemplate.Template")
        Me.HtmlContentControl1.Location = New System.Drawing.Point(0, 69)
        Me.HtmlContentControl1.Name = "HtmlContentControl1"
        Me.HtmlContentControl1.Size = New System.Drawing.Size(956, 569)
        Me.HtmlContentControl1.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.SimpleButton5)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(956, 69)
        Me.GroupControl2.TabIndex = 52
        Me.GroupControl2.Text = "GroupControl2"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(11, 13)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(108, 31)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "Hesabata Qayıt"
        '
        'Usp_MehsulQaliq_ListeleTableAdapter
        '
        Me.Usp_MehsulQaliq_ListeleTableAdapter.ClearBeforeFill = True
        '
        'ambarqaliq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 640)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "ambarqaliq"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ambar qalıq"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setambarqaliq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UspMehsulQaliqListeleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.HtmlContentControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Setambarqaliq As DorbeNia.setambarqaliq
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UspMehsulQaliqListeleBindingSource As BindingSource
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cololcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkateqoriyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqrubad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgiris As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcixis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlisolunub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlinanqaytarilib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisolunub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisqaytarilib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQaimesizgiris As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQaimesizcixis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlisMaliyeti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSatisGeliri As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSonAlisQiymeti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSonSatisQiymeti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrutMenfeet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQalanAlisMaliyeti As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colicsay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Usp_MehsulQaliq_ListeleTableAdapter As DorbeNia.setambarqaliqTableAdapters.usp_MehsulQaliq_ListeleTableAdapter
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HtmlContentControl1 As DevExpress.XtraEditors.HtmlContentControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colsqiymet2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
