<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class satiscapetme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(satiscapetme))
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QovluğuAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnZoomIn = New System.Windows.Forms.Button()
        Me.btnZoomOut = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.Report1 = New FastReport.Report()
        Me.Set_satisrapor = New DorbeNia.set_satisrapor()
        Me.RaporqaimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RaporqaimeTableAdapter = New DorbeNia.set_satisraporTableAdapters.RaporqaimeTableAdapter()
        Me.TableAdapterManager = New DorbeNia.set_satisraporTableAdapters.TableAdapterManager()
        Me.RapormalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RapormalhereketTableAdapter = New DorbeNia.set_satisraporTableAdapters.RapormalhereketTableAdapter()
        Me.CarisiyahiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarisiyahiTableAdapter = New DorbeNia.set_satisraporTableAdapters.CarisiyahiTableAdapter()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Set_satisrapor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaporqaimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RapormalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ListBoxControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBoxControl1.Appearance.Options.UseBackColor = True
        Me.ListBoxControl1.Appearance.Options.UseFont = True
        Me.ListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.ListBoxControl1.ColumnWidth = 10
        Me.ListBoxControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBoxControl1.HorizontalScrollbar = True
        Me.ListBoxControl1.ItemAutoHeight = True
        Me.ListBoxControl1.Location = New System.Drawing.Point(1, 3)
        Me.ListBoxControl1.LookAndFeel.SkinName = "DevExpress Style"
        Me.ListBoxControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ListBoxControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(226, 596)
        Me.ListBoxControl1.TabIndex = 7
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.QovluğuAçToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.SiyahınıYeniləToolStripMenuItem, Me.ToolStripSeparator4})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 72)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(146, 6)
        '
        'QovluğuAçToolStripMenuItem
        '
        Me.QovluğuAçToolStripMenuItem.Name = "QovluğuAçToolStripMenuItem"
        Me.QovluğuAçToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.QovluğuAçToolStripMenuItem.Text = "Qovluğu Aç"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(146, 6)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(146, 6)
        '
        'SiyahınıYeniləToolStripMenuItem
        '
        Me.SiyahınıYeniləToolStripMenuItem.Name = "SiyahınıYeniləToolStripMenuItem"
        Me.SiyahınıYeniləToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SiyahınıYeniləToolStripMenuItem.Text = "Siyahını Yenilə"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(146, 6)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(230, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Printer"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(233, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox1.TabIndex = 44
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Location = New System.Drawing.Point(611, 22)
        Me.btnZoomIn.Name = "btnZoomIn"
        Me.btnZoomIn.Size = New System.Drawing.Size(32, 23)
        Me.btnZoomIn.TabIndex = 42
        Me.btnZoomIn.Text = "+"
        Me.btnZoomIn.UseVisualStyleBackColor = True
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Location = New System.Drawing.Point(575, 22)
        Me.btnZoomOut.Name = "btnZoomOut"
        Me.btnZoomOut.Size = New System.Drawing.Size(32, 23)
        Me.btnZoomOut.TabIndex = 43
        Me.btnZoomOut.Text = "-"
        Me.btnZoomOut.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(502, 22)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(56, 23)
        Me.btnExport.TabIndex = 40
        Me.btnExport.Text = "Dizayn"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(442, 22)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 23)
        Me.btnPrint.TabIndex = 41
        Me.btnPrint.Text = "Cap Et"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'PreviewControl1
        '
        Me.PreviewControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviewControl1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PreviewControl1.Clouds = FastReport.PreviewClouds.None
        Me.PreviewControl1.Exports = CType(50331646, FastReport.PreviewExports)
        Me.PreviewControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PreviewControl1.Location = New System.Drawing.Point(233, 51)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviewControl1.SaveInitialDirectory = Nothing
        Me.PreviewControl1.Size = New System.Drawing.Size(735, 540)
        Me.PreviewControl1.TabIndex = 46
        Me.PreviewControl1.ToolbarVisible = False
        Me.PreviewControl1.UIStyle = CType(7, FastReport.Utils.UIStyle)
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'Set_satisrapor
        '
        Me.Set_satisrapor.DataSetName = "set_satisrapor"
        Me.Set_satisrapor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RaporqaimeBindingSource
        '
        Me.RaporqaimeBindingSource.DataMember = "Raporqaime"
        Me.RaporqaimeBindingSource.DataSource = Me.Set_satisrapor
        '
        'RaporqaimeTableAdapter
        '
        Me.RaporqaimeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.set_satisraporTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RapormalhereketBindingSource
        '
        Me.RapormalhereketBindingSource.DataMember = "Rapormalhereket"
        Me.RapormalhereketBindingSource.DataSource = Me.Set_satisrapor
        '
        'RapormalhereketTableAdapter
        '
        Me.RapormalhereketTableAdapter.ClearBeforeFill = True
        '
        'CarisiyahiBindingSource
        '
        Me.CarisiyahiBindingSource.DataMember = "Carisiyahi"
        Me.CarisiyahiBindingSource.DataSource = Me.Set_satisrapor
        '
        'CarisiyahiTableAdapter
        '
        Me.CarisiyahiTableAdapter.ClearBeforeFill = True
        '
        'satiscapetme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 603)
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnZoomIn)
        Me.Controls.Add(Me.btnZoomOut)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "satiscapetme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Çap"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Set_satisrapor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaporqaimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RapormalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarisiyahiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub

    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents btnZoomIn As Button
    Friend WithEvents btnZoomOut As Button
    Friend WithEvents btnExport As Button
    Friend WithEvents btnPrint As Button
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents QovluğuAçToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents Set_satisrapor As DorbeNia.set_satisrapor
    Friend WithEvents RaporqaimeBindingSource As BindingSource
    Friend WithEvents RaporqaimeTableAdapter As DorbeNia.set_satisraporTableAdapters.RaporqaimeTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.set_satisraporTableAdapters.TableAdapterManager
    Private WithEvents Report1 As FastReport.Report
    Friend WithEvents RapormalhereketBindingSource As BindingSource
    Friend WithEvents RapormalhereketTableAdapter As DorbeNia.set_satisraporTableAdapters.RapormalhereketTableAdapter
    Friend WithEvents CarisiyahiBindingSource As BindingSource
    Friend WithEvents CarisiyahiTableAdapter As DorbeNia.set_satisraporTableAdapters.CarisiyahiTableAdapter
End Class
