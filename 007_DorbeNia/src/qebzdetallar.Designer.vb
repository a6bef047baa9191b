<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qebzdetallar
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.qeydtxt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Setsatis = New DorbeNia.setsatis()
        Me.NagddetallarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NagddetallarTableAdapter = New DorbeNia.setsatisTableAdapters.NagddetallarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setsatisTableAdapters.TableAdapterManager()
        Me.NagddetallarGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidqaime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmehsul = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimfaiz = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colendirimmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coledvmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.OdemedetalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colidqaime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colgorunenmebleg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colodemetip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colkassaad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colistifadeci = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.OdemedetalTableAdapter = New DorbeNia.setsatisTableAdapters.odemedetalTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExcelYaradToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.qeydtxt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setsatis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NagddetallarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NagddetallarGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OdemedetalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.qeydtxt)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(889, 105)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Qeydlər"
        '
        'qeydtxt
        '
        Me.qeydtxt.Location = New System.Drawing.Point(76, 70)
        Me.qeydtxt.Name = "qeydtxt"
        Me.qeydtxt.Properties.ReadOnly = True
        Me.qeydtxt.Size = New System.Drawing.Size(777, 20)
        Me.qeydtxt.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(163, 17)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Satış üçün ödəniş detalları"
        '
        'Setsatis
        '
        Me.Setsatis.DataSetName = "setsatis"
        Me.Setsatis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NagddetallarBindingSource
        '
        Me.NagddetallarBindingSource.DataMember = "Nagddetallar"
        Me.NagddetallarBindingSource.DataSource = Me.Setsatis
        '
        'NagddetallarTableAdapter
        '
        Me.NagddetallarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.herekettoplamTableAdapter = Nothing
        Me.TableAdapterManager.MenfeetTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setsatisTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NagddetallarGridControl
        '
        Me.NagddetallarGridControl.DataSource = Me.NagddetallarBindingSource
        Me.NagddetallarGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NagddetallarGridControl.Location = New System.Drawing.Point(0, 105)
        Me.NagddetallarGridControl.LookAndFeel.SkinName = "The Bezier"
        Me.NagddetallarGridControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NagddetallarGridControl.MainView = Me.GridView1
        Me.NagddetallarGridControl.Name = "NagddetallarGridControl"
        Me.NagddetallarGridControl.Size = New System.Drawing.Size(889, 271)
        Me.NagddetallarGridControl.TabIndex = 3
        Me.NagddetallarGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidqaime, Me.colmiqdar, Me.colqiymet, Me.colmehsul, Me.colbarkod, Me.colkod, Me.coledv, Me.colendirimfaiz, Me.colendirimmebleg, Me.coledvmebleg, Me.GridColumn1})
        Me.GridView1.GridControl = Me.NagddetallarGridControl
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.OptionsColumn.AllowShowHide = False
        '
        'colidqaime
        '
        Me.colidqaime.FieldName = "idqaime"
        Me.colidqaime.Name = "colidqaime"
        Me.colidqaime.OptionsColumn.AllowShowHide = False
        '
        'colmiqdar
        '
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.DisplayFormat.FormatString = "n2"
        Me.colmiqdar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 4
        Me.colmiqdar.Width = 102
        '
        'colqiymet
        '
        Me.colqiymet.Caption = "Qiymət"
        Me.colqiymet.DisplayFormat.FormatString = "n2"
        Me.colqiymet.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 3
        Me.colqiymet.Width = 102
        '
        'colmehsul
        '
        Me.colmehsul.Caption = "Məhsul"
        Me.colmehsul.FieldName = "mehsul"
        Me.colmehsul.Name = "colmehsul"
        Me.colmehsul.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "mehsul", "{0}")})
        Me.colmehsul.Visible = True
        Me.colmehsul.VisibleIndex = 0
        Me.colmehsul.Width = 259
        '
        'colbarkod
        '
        Me.colbarkod.Caption = "Barkodu"
        Me.colbarkod.FieldName = "barkod"
        Me.colbarkod.Name = "colbarkod"
        Me.colbarkod.Visible = True
        Me.colbarkod.VisibleIndex = 2
        Me.colbarkod.Width = 102
        '
        'colkod
        '
        Me.colkod.Caption = "Kodu"
        Me.colkod.FieldName = "kod"
        Me.colkod.Name = "colkod"
        Me.colkod.Visible = True
        Me.colkod.VisibleIndex = 1
        Me.colkod.Width = 102
        '
        'coledv
        '
        Me.coledv.Caption = "Ədv"
        Me.coledv.DisplayFormat.FormatString = "n2"
        Me.coledv.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.coledv.FieldName = "edv"
        Me.coledv.Name = "coledv"
        Me.coledv.Visible = True
        Me.coledv.VisibleIndex = 5
        Me.coledv.Width = 102
        '
        'colendirimfaiz
        '
        Me.colendirimfaiz.Caption = "Endirim %"
        Me.colendirimfaiz.DisplayFormat.FormatString = "n2"
        Me.colendirimfaiz.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colendirimfaiz.FieldName = "endirimfaiz"
        Me.colendirimfaiz.Name = "colendirimfaiz"
        Me.colendirimfaiz.Visible = True
        Me.colendirimfaiz.VisibleIndex = 6
        Me.colendirimfaiz.Width = 109
        '
        'colendirimmebleg
        '
        Me.colendirimmebleg.FieldName = "endirimmebleg"
        Me.colendirimmebleg.Name = "colendirimmebleg"
        '
        'coledvmebleg
        '
        Me.coledvmebleg.FieldName = "edvmebleg"
        Me.coledvmebleg.Name = "coledvmebleg"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.OdemedetalBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Location = New System.Drawing.Point(0, 432)
        Me.GridControl2.LookAndFeel.SkinName = "The Bezier"
        Me.GridControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(889, 133)
        Me.GridControl2.TabIndex = 9
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'OdemedetalBindingSource
        '
        Me.OdemedetalBindingSource.DataMember = "odemedetal"
        Me.OdemedetalBindingSource.DataSource = Me.Setsatis
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colidqaime1, Me.colgorunenmebleg, Me.colodemetip, Me.colkassaad, Me.colistifadeci})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsMenu.EnableColumnMenu = False
        Me.GridView2.OptionsMenu.EnableFooterMenu = False
        Me.GridView2.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 1
        '
        'colidqaime1
        '
        Me.colidqaime1.FieldName = "idqaime"
        Me.colidqaime1.Name = "colidqaime1"
        '
        'colgorunenmebleg
        '
        Me.colgorunenmebleg.Caption = "Məbləğ"
        Me.colgorunenmebleg.DisplayFormat.FormatString = "n2"
        Me.colgorunenmebleg.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colgorunenmebleg.FieldName = "gorunenmebleg"
        Me.colgorunenmebleg.Name = "colgorunenmebleg"
        Me.colgorunenmebleg.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gorunenmebleg", "{0:n2}")})
        Me.colgorunenmebleg.Visible = True
        Me.colgorunenmebleg.VisibleIndex = 3
        '
        'colodemetip
        '
        Me.colodemetip.Caption = "Ödəniş Növü"
        Me.colodemetip.FieldName = "odemetip"
        Me.colodemetip.Name = "colodemetip"
        Me.colodemetip.Visible = True
        Me.colodemetip.VisibleIndex = 2
        Me.colodemetip.Width = 134
        '
        'colkassaad
        '
        Me.colkassaad.Caption = "Kassa"
        Me.colkassaad.FieldName = "kassaad"
        Me.colkassaad.Name = "colkassaad"
        Me.colkassaad.Visible = True
        Me.colkassaad.VisibleIndex = 0
        Me.colkassaad.Width = 106
        '
        'colistifadeci
        '
        Me.colistifadeci.Caption = "Istifadəçi"
        Me.colistifadeci.FieldName = "istifadeci"
        Me.colistifadeci.Name = "colistifadeci"
        Me.colistifadeci.Visible = True
        Me.colistifadeci.VisibleIndex = 1
        Me.colistifadeci.Width = 135
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 376)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(889, 56)
        Me.PanelControl3.TabIndex = 9
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Ödəniş detalları"
        '
        'OdemedetalTableAdapter
        '
        Me.OdemedetalTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExcelYaradToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(134, 26)
        '
        'ExcelYaradToolStripMenuItem
        '
        Me.ExcelYaradToolStripMenuItem.Name = "ExcelYaradToolStripMenuItem"
        Me.ExcelYaradToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExcelYaradToolStripMenuItem.Text = "Excel Yarad"
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "GridColumn1"
        '
        'qebzdetallar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 565)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.NagddetallarGridControl)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "qebzdetallar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Satış Qəbzi Detallar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.qeydtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setsatis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NagddetallarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NagddetallarGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OdemedetalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Setsatis As DorbeNia.setsatis
    Friend WithEvents NagddetallarBindingSource As BindingSource
    Friend WithEvents NagddetallarTableAdapter As setsatisTableAdapters.NagddetallarTableAdapter
    Friend WithEvents TableAdapterManager As setsatisTableAdapters.TableAdapterManager
    Friend WithEvents NagddetallarGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidqaime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmehsul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbarkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimfaiz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendirimmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coledvmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OdemedetalBindingSource As BindingSource
    Friend WithEvents OdemedetalTableAdapter As setsatisTableAdapters.odemedetalTableAdapter
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colidqaime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colgorunenmebleg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colodemetip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkassaad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colistifadeci As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents qeydtxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ExcelYaradToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
