<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class istifadecicontrol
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DBISTIFADECIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coladsoyad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqeydtarix = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colaktiv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidambar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidkassa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkassaad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colambarad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DBISTIFADECITableAdapter = New DorbeNia.setistifadecilerTableAdapters.DBISTIFADECITableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBISTIFADECIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(928, 52)
        Me.PanelControl1.TabIndex = 4
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(240, 14)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(100, 23)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "Səlahiyyətlər"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(125, 14)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 23)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Düzəliş"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(19, 14)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(100, 23)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Yeni"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(346, 14)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 23)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Şifrələr"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DBISTIFADECIBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 52)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(928, 556)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DBISTIFADECIBindingSource
        '
        Me.DBISTIFADECIBindingSource.DataMember = "DBISTIFADECI"
        Me.DBISTIFADECIBindingSource.DataSource = Me.Setistifadeciler
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colistifadeci, Me.colparol, Me.coladsoyad, Me.colqeydtarix, Me.colaktiv, Me.colidambar, Me.colidkassa, Me.colkassaad, Me.colambarad})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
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
        '
        'colistifadeci
        '
        Me.colistifadeci.Caption = "İstifadəçi Adı"
        Me.colistifadeci.FieldName = "istifadeci"
        Me.colistifadeci.Name = "colistifadeci"
        Me.colistifadeci.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "istifadeci", "{0}")})
        Me.colistifadeci.Visible = True
        Me.colistifadeci.VisibleIndex = 1
        '
        'colparol
        '
        Me.colparol.FieldName = "parol"
        Me.colparol.Name = "colparol"
        Me.colparol.OptionsColumn.AllowShowHide = False
        '
        'coladsoyad
        '
        Me.coladsoyad.Caption = "Adı Soyadı"
        Me.coladsoyad.FieldName = "adsoyad"
        Me.coladsoyad.Name = "coladsoyad"
        Me.coladsoyad.Visible = True
        Me.coladsoyad.VisibleIndex = 2
        '
        'colqeydtarix
        '
        Me.colqeydtarix.Caption = "Qeyd Tarixi"
        Me.colqeydtarix.FieldName = "qeydtarix"
        Me.colqeydtarix.Name = "colqeydtarix"
        Me.colqeydtarix.Visible = True
        Me.colqeydtarix.VisibleIndex = 3
        '
        'colaktiv
        '
        Me.colaktiv.Caption = "Aktiv/Passiv"
        Me.colaktiv.FieldName = "aktiv"
        Me.colaktiv.Name = "colaktiv"
        Me.colaktiv.Visible = True
        Me.colaktiv.VisibleIndex = 4
        '
        'colidambar
        '
        Me.colidambar.FieldName = "idambar"
        Me.colidambar.Name = "colidambar"
        Me.colidambar.OptionsColumn.AllowShowHide = False
        '
        'colidkassa
        '
        Me.colidkassa.FieldName = "idkassa"
        Me.colidkassa.Name = "colidkassa"
        Me.colidkassa.OptionsColumn.AllowShowHide = False
        '
        'colkassaad
        '
        Me.colkassaad.Caption = "Kassa"
        Me.colkassaad.FieldName = "kassaad"
        Me.colkassaad.Name = "colkassaad"
        '
        'colambarad
        '
        Me.colambarad.Caption = "Ambar"
        Me.colambarad.FieldName = "ambarad"
        Me.colambarad.Name = "colambarad"
        '
        'DBISTIFADECITableAdapter
        '
        Me.DBISTIFADECITableAdapter.ClearBeforeFill = True
        '
        'istifadecicontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "istifadecicontrol"
        Me.Size = New System.Drawing.Size(928, 608)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBISTIFADECIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DBISTIFADECIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Setistifadeciler As DorbeNia.setistifadeciler
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coladsoyad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqeydtarix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colaktiv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidambar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidkassa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkassaad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colambarad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DBISTIFADECITableAdapter As DorbeNia.setistifadecilerTableAdapters.DBISTIFADECITableAdapter
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Private PermissionTemplatesButton As DevExpress.XtraEditors.SimpleButton
    Private CopyPermissionsButton As DevExpress.XtraEditors.SimpleButton
End Class
