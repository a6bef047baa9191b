<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gozletme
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
        Dim QeydLabel As System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.QeydTextBox = New System.Windows.Forms.TextBox()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PerakendegozleyenmallarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setperakende = New WeldaRio.setperakende()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidbasliq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colidmal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmiqdar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmalad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colperakendeqiymet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemcodetype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.itemcuantytype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.idolcu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridcolumnicsay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.vattype = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PerakendegozleyenmallarTableAdapter = New WeldaRio.setperakendeTableAdapters.PerakendegozleyenmallarTableAdapter()
        Me.PegozlemebasliqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PegozlemebasliqTableAdapter = New WeldaRio.setperakendeTableAdapters.PegozlemebasliqTableAdapter()
        Me.TableAdapterManager = New WeldaRio.setperakendeTableAdapters.TableAdapterManager()
        QeydLabel = New System.Windows.Forms.Label()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerakendegozleyenmallarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PegozlemebasliqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QeydLabel
        '
        QeydLabel.AutoSize = True
        QeydLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        QeydLabel.Location = New System.Drawing.Point(5, 13)
        QeydLabel.Name = "QeydLabel"
        QeydLabel.Size = New System.Drawing.Size(210, 16)
        QeydLabel.TabIndex = 0
        QeydLabel.Text = "Qeydlərinizi bura yaza bilərsiniz"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.QeydTextBox)
        Me.PanelControl1.Controls.Add(QeydLabel)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(894, 85)
        Me.PanelControl1.TabIndex = 1
        '
        'QeydTextBox
        '
        Me.QeydTextBox.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QeydTextBox.Location = New System.Drawing.Point(8, 40)
        Me.QeydTextBox.Name = "QeydTextBox"
        Me.QeydTextBox.Size = New System.Drawing.Size(859, 27)
        Me.QeydTextBox.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.PerakendegozleyenmallarBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(12, 103)
        Me.GridControl1.LookAndFeel.SkinName = "WXI"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(894, 356)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PerakendegozleyenmallarBindingSource
        '
        Me.PerakendegozleyenmallarBindingSource.DataMember = "Perakendegozleyenmallar"
        Me.PerakendegozleyenmallarBindingSource.DataSource = Me.Setperakende
        '
        'Setperakende
        '
        Me.Setperakende.DataSetName = "setperakende"
        Me.Setperakende.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colidbasliq, Me.colidmal, Me.colqiymet, Me.colmiqdar, Me.colmalad, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colperakendeqiymet, Me.GridColumn4, Me.itemcodetype, Me.itemcuantytype, Me.idolcu, Me.GridColumn5, Me.gridcolumnicsay, Me.GridColumn6, Me.vattype, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsFilter.AllowFilterEditor = False
        Me.GridView1.OptionsFind.AllowFindPanel = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.ShowConditionalFormattingItem = True
        Me.GridView1.OptionsMenu.ShowFooterItem = True
        Me.GridView1.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.GridView1.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.SmartTag
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.PaintStyleName = "Skin"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colidbasliq
        '
        Me.colidbasliq.FieldName = "idbasliq"
        Me.colidbasliq.Name = "colidbasliq"
        '
        'colidmal
        '
        Me.colidmal.FieldName = "idmal"
        Me.colidmal.Name = "colidmal"
        '
        'colqiymet
        '
        Me.colqiymet.AppearanceHeader.Options.UseTextOptions = True
        Me.colqiymet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqiymet.Caption = "Qiyməti"
        Me.colqiymet.FieldName = "qiymet"
        Me.colqiymet.Name = "colqiymet"
        Me.colqiymet.Visible = True
        Me.colqiymet.VisibleIndex = 2
        Me.colqiymet.Width = 150
        '
        'colmiqdar
        '
        Me.colmiqdar.AppearanceCell.Options.UseTextOptions = True
        Me.colmiqdar.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colmiqdar.AppearanceHeader.Options.UseTextOptions = True
        Me.colmiqdar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colmiqdar.Caption = "Miqdar"
        Me.colmiqdar.FieldName = "miqdar"
        Me.colmiqdar.Name = "colmiqdar"
        Me.colmiqdar.Visible = True
        Me.colmiqdar.VisibleIndex = 3
        Me.colmiqdar.Width = 153
        '
        'colmalad
        '
        Me.colmalad.Caption = "Məhsul Adı"
        Me.colmalad.FieldName = "malad"
        Me.colmalad.Name = "colmalad"
        Me.colmalad.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "malad", "{0}")})
        Me.colmalad.Visible = True
        Me.colmalad.VisibleIndex = 0
        Me.colmalad.Width = 361
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Barkodu"
        Me.GridColumn1.FieldName = "barkod"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 157
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "alisqiymet"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "satisqiymet"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colperakendeqiymet
        '
        Me.colperakendeqiymet.FieldName = "perakendeqiymet"
        Me.colperakendeqiymet.Name = "colperakendeqiymet"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.Caption = "Ədv"
        Me.GridColumn4.FieldName = "edv"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'itemcodetype
        '
        Me.itemcodetype.FieldName = "itemcodetype"
        Me.itemcodetype.Name = "itemcodetype"
        '
        'itemcuantytype
        '
        Me.itemcuantytype.FieldName = "itemcuantytype"
        Me.itemcuantytype.Name = "itemcuantytype"
        '
        'idolcu
        '
        Me.idolcu.FieldName = "idolcu"
        Me.idolcu.Name = "idolcu"
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "perakendeqiymet"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'gridcolumnicsay
        '
        Me.gridcolumnicsay.AppearanceCell.Options.UseTextOptions = True
        Me.gridcolumnicsay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gridcolumnicsay.AppearanceHeader.Options.UseTextOptions = True
        Me.gridcolumnicsay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.gridcolumnicsay.Caption = "İç Say"
        Me.gridcolumnicsay.FieldName = "icsay"
        Me.gridcolumnicsay.Name = "gridcolumnicsay"
        Me.gridcolumnicsay.Visible = True
        Me.gridcolumnicsay.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Qalıq"
        Me.GridColumn6.FieldName = "qaliq"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'vattype
        '
        Me.vattype.Caption = "vattype"
        Me.vattype.FieldName = "vattype"
        Me.vattype.Name = "vattype"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.FieldName = "idsatici"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Satıcı"
        Me.GridColumn9.FieldName = "satici"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 117
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "GridColumn10"
        Me.GridColumn10.FieldName = "kod"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "mehsul"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "id"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 479)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(102, 35)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Gözlət [F9]"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(121, 479)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(118, 35)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "İmtina [ESC]"
        '
        'PerakendegozleyenmallarTableAdapter
        '
        Me.PerakendegozleyenmallarTableAdapter.ClearBeforeFill = True
        '
        'PegozlemebasliqBindingSource
        '
        Me.PegozlemebasliqBindingSource.DataMember = "Pegozlemebasliq"
        Me.PegozlemebasliqBindingSource.DataSource = Me.Setperakende
        '
        'PegozlemebasliqTableAdapter
        '
        Me.PegozlemebasliqTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ambarlarTableAdapter = Nothing
        Me.TableAdapterManager.AyarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.EmekdasliqTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.kassalarTableAdapter = Nothing
        Me.TableAdapterManager.mehsulolcuTableAdapter = Nothing
        Me.TableAdapterManager.PegozlemebasliqTableAdapter = Me.PegozlemebasliqTableAdapter
        Me.TableAdapterManager.PerakendegozleyenmallarTableAdapter = Me.PerakendegozleyenmallarTableAdapter
        Me.TableAdapterManager.PerakendemalhereketTableAdapter = Nothing
        Me.TableAdapterManager.QebznomreTableAdapter = Nothing
        Me.TableAdapterManager.SaticilarTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WeldaRio.setperakendeTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'gozletme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 525)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "gozletme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gözlətmə"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendegozleyenmallarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PegozlemebasliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents QeydTextBox As TextBox
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Setperakende As setperakende
    Friend WithEvents PerakendegozleyenmallarBindingSource As BindingSource
    Friend WithEvents PerakendegozleyenmallarTableAdapter As setperakendeTableAdapters.PerakendegozleyenmallarTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidbasliq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colidmal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmiqdar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmalad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PegozlemebasliqBindingSource As BindingSource
    Friend WithEvents PegozlemebasliqTableAdapter As setperakendeTableAdapters.PegozlemebasliqTableAdapter
    Friend WithEvents TableAdapterManager As setperakendeTableAdapters.TableAdapterManager
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colperakendeqiymet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents itemcodetype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents itemcuantytype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents idolcu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridcolumnicsay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vattype As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
End Class
