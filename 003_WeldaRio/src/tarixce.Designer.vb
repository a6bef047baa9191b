<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class tarixce
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tarixce))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.QebzbasliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Settarixce = New WeldaRio.settarixce()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkassa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidcari = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltarix2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsaat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colnomre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirim = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colodendi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqaytarildi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgorunenmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcariad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colherekettip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkassaad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.QebzbasliqTableAdapter = New WeldaRio.settarixceTableAdapters.QebzbasliqTableAdapter()
        Me.TableAdapterManager = New WeldaRio.terminalDataSetTableAdapters.TableAdapterManager()
        Me.TerminalayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.terminalayarTableAdapter()
        Me.TerminalDataSet = New WeldaRio.terminalDataSet()
        Me.TerminalayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.NbaayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NbaayarTableAdapter = New WeldaRio.terminalDataSetTableAdapters.nbaayarTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QebzbasliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Settarixce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Button7)
        Me.PanelControl1.Controls.Add(Me.Button4)
        Me.PanelControl1.Controls.Add(Me.Button2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton8)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Controls.Add(Me.Button6)
        Me.PanelControl1.Controls.Add(Me.Button3)
        Me.PanelControl1.Controls.Add(Me.Button5)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1006, 129)
        Me.PanelControl1.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(12, 77)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(134, 33)
        Me.Button7.TabIndex = 124
        Me.Button7.Text = "Loga baxmaq"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(418, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 33)
        Me.Button4.TabIndex = 123
        Me.Button4.Text = "Qeydlər"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(330, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 33)
        Me.Button2.TabIndex = 122
        Me.Button2.Text = "Baxmaq"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DateEdit1
        '
        Me.DateEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(611, 8)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit1.Properties.Appearance.Options.UseFont = True
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(182, 38)
        Me.DateEdit1.TabIndex = 120
        '
        'SimpleButton8
        '
        Me.SimpleButton8.ImageOptions.Image = CType(resources.GetObject("SimpleButton8.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton8.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton8.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton8.Location = New System.Drawing.Point(278, 13)
        Me.SimpleButton8.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(46, 33)
        Me.SimpleButton8.TabIndex = 2
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(799, 8)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateEdit2.Properties.Appearance.Options.UseFont = True
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Size = New System.Drawing.Size(182, 38)
        Me.DateEdit2.TabIndex = 121
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(697, 52)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 32)
        Me.Button1.TabIndex = 114
        Me.Button1.Text = "Bu Gün"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(900, 52)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(81, 32)
        Me.Button6.TabIndex = 115
        Me.Button6.Text = ">>"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Location = New System.Drawing.Point(611, 52)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 32)
        Me.Button3.TabIndex = 116
        Me.Button3.Text = "<<"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(799, 52)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(94, 32)
        Me.Button5.TabIndex = 113
        Me.Button5.Text = "İnterval"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(88, 11)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(184, 34)
        Me.TextEdit1.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 30)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Axtar"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.QebzbasliqBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 129)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1006, 411)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'QebzbasliqBindingSource
        '
        Me.QebzbasliqBindingSource.DataMember = "Qebzbasliq"
        Me.QebzbasliqBindingSource.DataSource = Me.Settarixce
        '
        'Settarixce
        '
        Me.Settarixce.DataSetName = "settarixce"
        Me.Settarixce.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidkassa, Me.colidcari, Me.coltarix1, Me.coltarix2, Me.colsaat, Me.colnomre, Me.colidistifadeci, Me.colendirim, Me.coledv, Me.colodendi, Me.colqaytarildi, Me.colmebleg, Me.colgorunenmebleg, Me.colcariad, Me.colherekettip, Me.colkassaad, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsFind.AllowMruItems = False
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.DialogFormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowAutoFilterRowItem = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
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
        'colidkassa
        '
        Me.colidkassa.FieldName = "idkassa"
        Me.colidkassa.Name = "colidkassa"
        Me.colidkassa.OptionsColumn.AllowShowHide = False
        '
        'colidcari
        '
        Me.colidcari.FieldName = "idcari"
        Me.colidcari.Name = "colidcari"
        Me.colidcari.OptionsColumn.AllowShowHide = False
        '
        'coltarix1
        '
        Me.coltarix1.Caption = "Tarix"
        Me.coltarix1.DisplayFormat.FormatString = "d"
        Me.coltarix1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coltarix1.FieldName = "tarix1"
        Me.coltarix1.Name = "coltarix1"
        Me.coltarix1.Visible = True
        Me.coltarix1.VisibleIndex = 1
        '
        'coltarix2
        '
        Me.coltarix2.FieldName = "tarix2"
        Me.coltarix2.Name = "coltarix2"
        Me.coltarix2.OptionsColumn.AllowShowHide = False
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
        '
        'colnomre
        '
        Me.colnomre.Caption = "Nömrə"
        Me.colnomre.FieldName = "nomre"
        Me.colnomre.Name = "colnomre"
        Me.colnomre.Visible = True
        Me.colnomre.VisibleIndex = 3
        '
        'colidistifadeci
        '
        Me.colidistifadeci.FieldName = "idistifadeci"
        Me.colidistifadeci.Name = "colidistifadeci"
        Me.colidistifadeci.OptionsColumn.AllowShowHide = False
        '
        'colendirim
        '
        Me.colendirim.Caption = "Endirim"
        Me.colendirim.DisplayFormat.FormatString = "n2"
        Me.colendirim.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirim.FieldName = "endirim"
        Me.colendirim.Name = "colendirim"
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.FieldName = "edvtoplam"
        Me.coledv.Name = "coledv"
        '
        'colodendi
        '
        Me.colodendi.Caption = "Ödənildi"
        Me.colodendi.FieldName = "odendi"
        Me.colodendi.Name = "colodendi"
        '
        'colqaytarildi
        '
        Me.colqaytarildi.Caption = "Qaytaıldı"
        Me.colqaytarildi.FieldName = "qaytarildi"
        Me.colqaytarildi.Name = "colqaytarildi"
        '
        'colmebleg
        '
        Me.colmebleg.Caption = "Məbləğ"
        Me.colmebleg.DisplayFormat.FormatString = "n2"
        Me.colmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmebleg.FieldName = "mebleg"
        Me.colmebleg.Name = "colmebleg"
        '
        'colgorunenmebleg
        '
        Me.colgorunenmebleg.Caption = "Yekun"
        Me.colgorunenmebleg.DisplayFormat.FormatString = "n2"
        Me.colgorunenmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgorunenmebleg.FieldName = "yekunmebleg"
        Me.colgorunenmebleg.Name = "colgorunenmebleg"
        Me.colgorunenmebleg.Visible = True
        Me.colgorunenmebleg.VisibleIndex = 4
        '
        'colcariad
        '
        Me.colcariad.Caption = "Cari Hesab"
        Me.colcariad.FieldName = "cariad"
        Me.colcariad.Name = "colcariad"
        Me.colcariad.Visible = True
        Me.colcariad.VisibleIndex = 5
        '
        'colherekettip
        '
        Me.colherekettip.Caption = "Əməliyyat"
        Me.colherekettip.FieldName = "qaimetipi"
        Me.colherekettip.Name = "colherekettip"
        Me.colherekettip.Visible = True
        Me.colherekettip.VisibleIndex = 6
        '
        'colkassaad
        '
        Me.colkassaad.Caption = "Kassa"
        Me.colkassaad.FieldName = "kassaad"
        Me.colkassaad.Name = "colkassaad"
        Me.colkassaad.Visible = True
        Me.colkassaad.VisibleIndex = 7
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "İstifadəçi"
        Me.GridColumn1.FieldName = "istifadeci"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 8
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "idkart"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowShowHide = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "documentid"
        Me.GridColumn3.FieldName = "documentid"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Ficsal Nö"
        Me.GridColumn4.FieldName = "documentnumber"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "shiftdocumentnumber"
        Me.GridColumn5.FieldName = "shiftdocumentnumber"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Ficsal İd"
        Me.GridColumn6.FieldName = "shortdocumentid"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Nağd ödəmə"
        Me.GridColumn7.DisplayFormat.FormatString = "n2"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "nagdodeme"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Bank ödəmə"
        Me.GridColumn8.DisplayFormat.FormatString = "n2"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "kreditodeme"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Bonus ödəmə"
        Me.GridColumn9.DisplayFormat.FormatString = "n2"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "bonusodeme"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Barkod"
        Me.GridColumn10.FieldName = "barkod"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'QebzbasliqTableAdapter
        '
        Me.QebzbasliqTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.nbaayarTableAdapter = Nothing
        Me.TableAdapterManager.terminalayarTableAdapter = Me.TerminalayarTableAdapter
        Me.TableAdapterManager.UpdateOrder = WeldaRio.terminalDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TerminalayarTableAdapter
        '
        Me.TerminalayarTableAdapter.ClearBeforeFill = True
        '
        'TerminalDataSet
        '
        Me.TerminalDataSet.DataSetName = "terminalDataSet"
        Me.TerminalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TerminalayarBindingSource
        '
        Me.TerminalayarBindingSource.DataMember = "terminalayar"
        Me.TerminalayarBindingSource.DataSource = Me.TerminalDataSet
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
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
        'tarixce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1006, 540)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "tarixce"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarixce"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QebzbasliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Settarixce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Settarixce As settarixce
    Friend WithEvents QebzbasliqBindingSource As BindingSource
    Friend WithEvents QebzbasliqTableAdapter As settarixceTableAdapters.QebzbasliqTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkassa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidcari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltarix2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsaat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirim As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colodendi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqaytarildi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgorunenmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcariad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colherekettip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkassaad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button1 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents TableAdapterManager As terminalDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TerminalayarTableAdapter As terminalDataSetTableAdapters.terminalayarTableAdapter
    Friend WithEvents TerminalDataSet As terminalDataSet
    Friend WithEvents TerminalayarBindingSource As BindingSource
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NbaayarBindingSource As BindingSource
    Friend WithEvents NbaayarTableAdapter As terminalDataSetTableAdapters.nbaayarTableAdapter
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button7 As Button
End Class
