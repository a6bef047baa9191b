<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class alisqaytarcap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(alisqaytarcap))
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QovluğuAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.btnZoomIn = New System.Windows.Forms.Button()
        Me.btnZoomOut = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Report1 = New FastReport.Report()
        Me.Set_alisrapor = New DorbeNia.set_alisrapor()
        Me.RaporqaimeTableAdapter = New DorbeNia.set_alisraporTableAdapters.RaporqaimeTableAdapter()
        Me.RaporqaimeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RapormalhereketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New DorbeNia.set_alisraporTableAdapters.TableAdapterManager()
        Me.RapormalhereketTableAdapter = New DorbeNia.set_alisraporTableAdapters.rapormalhereketTableAdapter()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Set_alisrapor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaporqaimeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RapormalhereketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ListBoxControl1.Location = New System.Drawing.Point(5, 12)
        Me.ListBoxControl1.LookAndFeel.SkinName = "DevExpress Style"
        Me.ListBoxControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ListBoxControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(226, 575)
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
        'PreviewControl1
        '
        Me.PreviewControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PreviewControl1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PreviewControl1.Clouds = CType(0, FastReport.PreviewClouds)
        Me.PreviewControl1.Exports = CType(50331646, FastReport.PreviewExports)
        Me.PreviewControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PreviewControl1.Location = New System.Drawing.Point(237, 52)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviewControl1.SaveInitialDirectory = Nothing
        Me.PreviewControl1.Size = New System.Drawing.Size(649, 535)
        Me.PreviewControl1.TabIndex = 42
        Me.PreviewControl1.ToolbarVisible = False
        Me.PreviewControl1.UIStyle = CType(7, FastReport.Utils.UIStyle)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(245, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Printer"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(248, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox1.TabIndex = 47
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Location = New System.Drawing.Point(626, 21)
        Me.btnZoomIn.Name = "btnZoomIn"
        Me.btnZoomIn.Size = New System.Drawing.Size(32, 23)
        Me.btnZoomIn.TabIndex = 45
        Me.btnZoomIn.Text = "+"
        Me.btnZoomIn.UseVisualStyleBackColor = True
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Location = New System.Drawing.Point(590, 21)
        Me.btnZoomOut.Name = "btnZoomOut"
        Me.btnZoomOut.Size = New System.Drawing.Size(32, 23)
        Me.btnZoomOut.TabIndex = 46
        Me.btnZoomOut.Text = "-"
        Me.btnZoomOut.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(517, 21)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(56, 23)
        Me.btnExport.TabIndex = 43
        Me.btnExport.Text = "Dizayn"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(457, 21)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 23)
        Me.btnPrint.TabIndex = 44
        Me.btnPrint.Text = "Cap Et"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'Set_alisrapor
        '
        Me.Set_alisrapor.DataSetName = "set_alisrapor"
        Me.Set_alisrapor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RaporqaimeTableAdapter
        '
        Me.RaporqaimeTableAdapter.ClearBeforeFill = True
        '
        'RaporqaimeBindingSource
        '
        Me.RaporqaimeBindingSource.DataMember = "Raporqaime"
        Me.RaporqaimeBindingSource.DataSource = Me.Set_alisrapor
        '
        'RapormalhereketBindingSource
        '
        Me.RapormalhereketBindingSource.DataMember = "Rapormalhereket"
        Me.RapormalhereketBindingSource.DataSource = Me.Set_alisrapor
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = DorbeNia.set_alisraporTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RapormalhereketTableAdapter
        '
        Me.RapormalhereketTableAdapter.ClearBeforeFill = True
        '
        'alisqaytarcap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 599)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnZoomIn)
        Me.Controls.Add(Me.btnZoomOut)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.IconOptions.ShowIcon = False
        Me.LookAndFeel.SkinName = "WXI"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "alisqaytarcap"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alış Qaytarma"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Set_alisrapor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaporqaimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RapormalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents btnZoomIn As Button
    Friend WithEvents btnZoomOut As Button
    Friend WithEvents btnExport As Button
    Friend WithEvents btnPrint As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents QovluğuAçToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents RaporqaimeTableAdapter As set_alisraporTableAdapters.RaporqaimeTableAdapter
    Friend WithEvents RaporqaimeBindingSource As BindingSource
    Friend WithEvents Set_alisrapor As set_alisrapor
    Friend WithEvents RapormalhereketBindingSource As BindingSource
    Friend WithEvents TableAdapterManager As set_alisraporTableAdapters.TableAdapterManager
    Friend WithEvents RapormalhereketTableAdapter As set_alisraporTableAdapters.rapormalhereketTableAdapter
    Friend WithEvents Report1 As FastReport.Report
End Class
