<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class selahiyetlerform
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.CheckEdit17 = New DevExpress.XtraEditors.CheckEdit()
        Me.SelahiyetlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Setistifadeciler = New DorbeNia.setistifadeciler()
        Me.CheckEdit15 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.PcariyesatisCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PsatisCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PazaltmaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PqiymetdeyisCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PmiqdardeyisCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PiadeCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.PendirimCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.CheckEdit19 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit18 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit16 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit14 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit13 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit12 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit11 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit10 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit9 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit8 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit7 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit6 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5 = New DevExpress.XtraEditors.CheckEdit()
        Me.SelahiyetlerTableAdapter = New DorbeNia.setistifadecilerTableAdapters.selahiyetlerTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setistifadecilerTableAdapters.TableAdapterManager()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.CheckEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcariyesatisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PsatisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PazaltmaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PqiymetdeyisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PmiqdardeyisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PiadeCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PendirimCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.CheckEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(593, 37)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "LabelControl1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 43)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(593, 463)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit17)
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit15)
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit3)
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit4)
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit2)
        Me.XtraTabPage1.Controls.Add(Me.CheckEdit1)
        Me.XtraTabPage1.Controls.Add(Me.PcariyesatisCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PsatisCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PazaltmaCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PqiymetdeyisCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PmiqdardeyisCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PiadeCheckEdit)
        Me.XtraTabPage1.Controls.Add(Me.PendirimCheckEdit)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(587, 439)
        Me.XtraTabPage1.Text = "Satış Səlahiyət"
        '
        'CheckEdit17
        '
        Me.CheckEdit17.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pperakendeqaliq", True))
        Me.CheckEdit17.Location = New System.Drawing.Point(11, 317)
        Me.CheckEdit17.Name = "CheckEdit17"
        Me.CheckEdit17.Properties.Caption = "İşarətləsəniz pərakəndə ekranda məhsul siyahısında qalıq görə biləcək"
        Me.CheckEdit17.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit17.TabIndex = 19
        '
        'SelahiyetlerBindingSource
        '
        Me.SelahiyetlerBindingSource.DataMember = "selahiyetler"
        Me.SelahiyetlerBindingSource.DataSource = Me.Setistifadeciler
        '
        'Setistifadeciler
        '
        Me.Setistifadeciler.DataSetName = "setistifadeciler"
        Me.Setistifadeciler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckEdit15
        '
        Me.CheckEdit15.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "tarixce", True))
        Me.CheckEdit15.Location = New System.Drawing.Point(11, 292)
        Me.CheckEdit15.Name = "CheckEdit15"
        Me.CheckEdit15.Properties.Caption = "İşarətləsəniz pərakəndə ekranda tarixcə görə biləcək"
        Me.CheckEdit15.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit15.TabIndex = 18
        '
        'CheckEdit3
        '
        Me.CheckEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pqiymetgorqaliq", True))
        Me.CheckEdit3.Location = New System.Drawing.Point(11, 267)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "İşarətləsəniz pərakəndə ekranda qiymətgör ekrada məhsul qalıq və alış qiyməti gö" & _
    "rünəcək "
        Me.CheckEdit3.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit3.TabIndex = 17
        '
        'CheckEdit4
        '
        Me.CheckEdit4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pqiymetgor", True))
        Me.CheckEdit4.Location = New System.Drawing.Point(11, 242)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında qiymət gör ekranını görəcək"
        Me.CheckEdit4.Size = New System.Drawing.Size(360, 19)
        Me.CheckEdit4.TabIndex = 16
        '
        'CheckEdit2
        '
        Me.CheckEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "psimtina", True))
        Me.CheckEdit2.Location = New System.Drawing.Point(11, 117)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "İşarətləsəniz pərakəndə imtina edə biləcək"
        Me.CheckEdit2.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit2.TabIndex = 15
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "nbxreport", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(11, 217)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "İşarətləsəniz pərakəndə ekranda kassa satış raporu və gün hesabatı görə biləcək"
        Me.CheckEdit1.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit1.TabIndex = 14
        '
        'PcariyesatisCheckEdit
        '
        Me.PcariyesatisCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pcariyesatis", True))
        Me.PcariyesatisCheckEdit.Location = New System.Drawing.Point(11, 192)
        Me.PcariyesatisCheckEdit.Name = "PcariyesatisCheckEdit"
        Me.PcariyesatisCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında müştərilərə satış edə biləcək"
        Me.PcariyesatisCheckEdit.Size = New System.Drawing.Size(360, 19)
        Me.PcariyesatisCheckEdit.TabIndex = 13
        '
        'PsatisCheckEdit
        '
        Me.PsatisCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "psatis", True))
        Me.PsatisCheckEdit.Location = New System.Drawing.Point(11, 17)
        Me.PsatisCheckEdit.Name = "PsatisCheckEdit"
        Me.PsatisCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış edə biləcək"
        Me.PsatisCheckEdit.Size = New System.Drawing.Size(428, 19)
        Me.PsatisCheckEdit.TabIndex = 6
        '
        'PazaltmaCheckEdit
        '
        Me.PazaltmaCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pazaltma", True))
        Me.PazaltmaCheckEdit.Location = New System.Drawing.Point(11, 92)
        Me.PazaltmaCheckEdit.Name = "PazaltmaCheckEdit"
        Me.PazaltmaCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında miqdar sayı azalda biləcək  (minus düymə" & _
    "si)"
        Me.PazaltmaCheckEdit.Size = New System.Drawing.Size(498, 19)
        Me.PazaltmaCheckEdit.TabIndex = 5
        '
        'PqiymetdeyisCheckEdit
        '
        Me.PqiymetdeyisCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pqiymetdeyis", True))
        Me.PqiymetdeyisCheckEdit.Location = New System.Drawing.Point(11, 67)
        Me.PqiymetdeyisCheckEdit.Name = "PqiymetdeyisCheckEdit"
        Me.PqiymetdeyisCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında qiymət dəyişdirmə aktiv olacaq"
        Me.PqiymetdeyisCheckEdit.Size = New System.Drawing.Size(498, 19)
        Me.PqiymetdeyisCheckEdit.TabIndex = 4
        '
        'PmiqdardeyisCheckEdit
        '
        Me.PmiqdardeyisCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pmiqdardeyis", True))
        Me.PmiqdardeyisCheckEdit.Location = New System.Drawing.Point(11, 42)
        Me.PmiqdardeyisCheckEdit.Name = "PmiqdardeyisCheckEdit"
        Me.PmiqdardeyisCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında miqdar dəyişdirmə aktiv olacaq   (grid si" & _
    "yahıda)"
        Me.PmiqdardeyisCheckEdit.Size = New System.Drawing.Size(498, 19)
        Me.PmiqdardeyisCheckEdit.TabIndex = 3
        '
        'PiadeCheckEdit
        '
        Me.PiadeCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "piade", True))
        Me.PiadeCheckEdit.Location = New System.Drawing.Point(11, 167)
        Me.PiadeCheckEdit.Name = "PiadeCheckEdit"
        Me.PiadeCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında məhsulu geri qaytara biləcək"
        Me.PiadeCheckEdit.Size = New System.Drawing.Size(498, 19)
        Me.PiadeCheckEdit.TabIndex = 2
        '
        'PendirimCheckEdit
        '
        Me.PendirimCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "pendirim", True))
        Me.PendirimCheckEdit.Location = New System.Drawing.Point(11, 142)
        Me.PendirimCheckEdit.Name = "PendirimCheckEdit"
        Me.PendirimCheckEdit.Properties.Caption = "İşarətləsəniz pərakəndə satış ekranında endirim edə biləcək"
        Me.PendirimCheckEdit.Size = New System.Drawing.Size(498, 19)
        Me.PendirimCheckEdit.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit19)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit18)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit16)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit14)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit13)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit12)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit11)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit10)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit9)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit8)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit7)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit6)
        Me.XtraTabPage2.Controls.Add(Me.CheckEdit5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(587, 439)
        Me.XtraTabPage2.Text = "Əsas Səlahiyyət"
        '
        'CheckEdit19
        '
        Me.CheckEdit19.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "qaliqhecyergorme", True))
        Me.CheckEdit19.Location = New System.Drawing.Point(11, 316)
        Me.CheckEdit19.Name = "CheckEdit19"
        Me.CheckEdit19.Properties.Caption = "İşarətləsəniz qaliq miqdar bütün səhfələrdə görünəcək"
        Me.CheckEdit19.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit19.TabIndex = 35
        '
        'CheckEdit18
        '
        Me.CheckEdit18.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "mehsulgorme", True))
        Me.CheckEdit18.Location = New System.Drawing.Point(11, 191)
        Me.CheckEdit18.Name = "CheckEdit18"
        Me.CheckEdit18.Properties.Caption = "İşarətləsəniz əsas programda nehsullar ekranını görə biləcək"
        Me.CheckEdit18.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit18.TabIndex = 34
        '
        'CheckEdit16
        '
        Me.CheckEdit16.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "kohnetarixmiqdar", True))
        Me.CheckEdit16.Location = New System.Drawing.Point(11, 291)
        Me.CheckEdit16.Name = "CheckEdit16"
        Me.CheckEdit16.Properties.Caption = "İşarətləsəniz Köhnə Tarixlədə Alış, Satış, Sayım Miqdarını Dəyişdirə Biləcək"
        Me.CheckEdit16.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit16.TabIndex = 33
        '
        'CheckEdit14
        '
        Me.CheckEdit14.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "cariler", True))
        Me.CheckEdit14.Location = New System.Drawing.Point(11, 266)
        Me.CheckEdit14.Name = "CheckEdit14"
        Me.CheckEdit14.Properties.Caption = "İşarətləsəniz əsas programda cariləri görə biləcək"
        Me.CheckEdit14.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit14.TabIndex = 32
        '
        'CheckEdit13
        '
        Me.CheckEdit13.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "esassehfe", True))
        Me.CheckEdit13.Location = New System.Drawing.Point(11, 16)
        Me.CheckEdit13.Name = "CheckEdit13"
        Me.CheckEdit13.Properties.Caption = "İşarətləsəniz əsas programda ana səhifəni görə biləcək"
        Me.CheckEdit13.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit13.TabIndex = 31
        '
        'CheckEdit12
        '
        Me.CheckEdit12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "alislar", True))
        Me.CheckEdit12.Location = New System.Drawing.Point(11, 241)
        Me.CheckEdit12.Name = "CheckEdit12"
        Me.CheckEdit12.Properties.Caption = "İşarətləsəniz əsas programda alışları görə biləcək"
        Me.CheckEdit12.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit12.TabIndex = 30
        '
        'CheckEdit11
        '
        Me.CheckEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "depokassagorme", True))
        Me.CheckEdit11.Location = New System.Drawing.Point(11, 216)
        Me.CheckEdit11.Name = "CheckEdit11"
        Me.CheckEdit11.Properties.Caption = "İşarətləsəniz əsas programda kassa ekranını görə biləcək"
        Me.CheckEdit11.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit11.TabIndex = 29
        '
        'CheckEdit10
        '
        Me.CheckEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "deposatislargorme", True))
        Me.CheckEdit10.Location = New System.Drawing.Point(11, 166)
        Me.CheckEdit10.Name = "CheckEdit10"
        Me.CheckEdit10.Properties.Caption = "İşarətləsəniz əsas programda satışları görə biləcək"
        Me.CheckEdit10.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit10.TabIndex = 28
        '
        'CheckEdit9
        '
        Me.CheckEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "depomiqdarduzelis", True))
        Me.CheckEdit9.Location = New System.Drawing.Point(11, 141)
        Me.CheckEdit9.Name = "CheckEdit9"
        Me.CheckEdit9.Properties.Caption = "İşarətləsəniz əsas programda miqdar düzəliş edə biləcək"
        Me.CheckEdit9.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit9.TabIndex = 27
        '
        'CheckEdit8
        '
        Me.CheckEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "depoistifadecigorme", True))
        Me.CheckEdit8.Location = New System.Drawing.Point(11, 116)
        Me.CheckEdit8.Name = "CheckEdit8"
        Me.CheckEdit8.Properties.Caption = "İşarətləsəniz əsas programda istifadəçiləri görə biləcək"
        Me.CheckEdit8.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit8.TabIndex = 26
        '
        'CheckEdit7
        '
        Me.CheckEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "depoalissilme", True))
        Me.CheckEdit7.Location = New System.Drawing.Point(11, 91)
        Me.CheckEdit7.Name = "CheckEdit7"
        Me.CheckEdit7.Properties.Caption = "İşarətləsəniz əsas programda alış silə biləcək"
        Me.CheckEdit7.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit7.TabIndex = 25
        '
        'CheckEdit6
        '
        Me.CheckEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "deposatissilme", True))
        Me.CheckEdit6.Location = New System.Drawing.Point(11, 66)
        Me.CheckEdit6.Name = "CheckEdit6"
        Me.CheckEdit6.Properties.Caption = "İşarətləsəniz əsas programda satış silə biləcək"
        Me.CheckEdit6.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit6.TabIndex = 24
        '
        'CheckEdit5
        '
        Me.CheckEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.SelahiyetlerBindingSource, "deporaporgorme", True))
        Me.CheckEdit5.Location = New System.Drawing.Point(11, 41)
        Me.CheckEdit5.Name = "CheckEdit5"
        Me.CheckEdit5.Properties.Caption = "İşarətləsəniz əsas programda raporları görə biləcək"
        Me.CheckEdit5.Size = New System.Drawing.Size(498, 19)
        Me.CheckEdit5.TabIndex = 23
        '
        'SelahiyetlerTableAdapter
        '
        Me.SelahiyetlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.istifadecilerTableAdapter = Nothing
        Me.TableAdapterManager.lsTableAdapter = Nothing
        Me.TableAdapterManager.selahiyetlerTableAdapter = Me.SelahiyetlerTableAdapter
        Me.TableAdapterManager.SelahiyetyukleTableAdapter = Nothing
        Me.TableAdapterManager.SilinmeparolTableAdapter = Nothing
        Me.TableAdapterManager.sirketTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setistifadecilerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 512)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Saxla"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(93, 512)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Çıxış"
        '
        'selahiyetlerform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 547)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "DevExpress Style"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "selahiyetlerform"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.CheckEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setistifadeciler, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcariyesatisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PsatisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PazaltmaCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PqiymetdeyisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PmiqdardeyisCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PiadeCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PendirimCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.CheckEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Setistifadeciler As DorbeNia.setistifadeciler
    Friend WithEvents SelahiyetlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelahiyetlerTableAdapter As DorbeNia.setistifadecilerTableAdapters.selahiyetlerTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setistifadecilerTableAdapters.TableAdapterManager
    Friend WithEvents PazaltmaCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PqiymetdeyisCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PmiqdardeyisCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PiadeCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PendirimCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PsatisCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcariyesatisCheckEdit As DevExpress.XtraEditors.CheckEdit
    Private CheckEditSatisAlisQiymetGorme As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CheckEdit9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit13 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit12 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit14 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit15 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit16 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit17 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit18 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit19 As DevExpress.XtraEditors.CheckEdit
End Class
