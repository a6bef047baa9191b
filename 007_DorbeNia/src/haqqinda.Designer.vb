<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class haqqinda
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.HaqqindaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sethaqqinda = New DorbeNia.sethaqqinda()
        Me.HaqqindaTableAdapter = New DorbeNia.sethaqqindaTableAdapters.haqqindaTableAdapter()
        Me.TableAdapterManager = New DorbeNia.sethaqqindaTableAdapters.TableAdapterManager()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        CType(Me.HaqqindaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sethaqqinda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperlinkLabelControl1.Appearance.Options.UseFont = True
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(54, 187)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(184, 16)
        Me.HyperlinkLabelControl1.TabIndex = 2
        Me.HyperlinkLabelControl1.Text = "Web: www.vendor-site.example"
        '
        'HaqqindaBindingSource
        '
        Me.HaqqindaBindingSource.DataMember = "haqqinda"
        Me.HaqqindaBindingSource.DataSource = Me.Sethaqqinda
        '
        'Sethaqqinda
        '
        Me.Sethaqqinda.DataSetName = "sethaqqinda"
        Me.Sethaqqinda.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HaqqindaTableAdapter
        '
        Me.HaqqindaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.haqqindaTableAdapter = Me.HaqqindaTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.sethaqqindaTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Purple
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 1
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.ShowItemCaptionsInCaptionBar = True
        Me.RibbonControl1.ShowItemCaptionsInPageHeader = True
        Me.RibbonControl1.ShowItemCaptionsInQAT = True
        Me.RibbonControl1.ShowMoreCommandsButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersInFormCaption = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Show
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(307, 69)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'haqqinda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 326)
        Me.Controls.Add(Me.HyperlinkLabelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "haqqinda"
        Me.Ribbon = Me.RibbonControl1
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Haqqında"
        CType(Me.HaqqindaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sethaqqinda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Sethaqqinda As sethaqqinda
    Friend WithEvents HaqqindaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HaqqindaTableAdapter As sethaqqindaTableAdapters.haqqindaTableAdapter
    Friend WithEvents TableAdapterManager As sethaqqindaTableAdapters.TableAdapterManager
    Friend WithEvents HyperlinkLabelControl1 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage

End Class
