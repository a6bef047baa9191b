<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class capsatici
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(capsatici))
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PreviewControl1 = New FastReport.Preview.PreviewControl()
        Me.Report1 = New FastReport.Report()
        Me.Setcariler = New DorbeNia.setcariler()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QovluğuAçToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SiyahınıYeniləToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaticilarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaticilarTableAdapter = New DorbeNia.setcarilerTableAdapters.SaticilarTableAdapter()
        Me.TableAdapterManager = New DorbeNia.setcarilerTableAdapters.TableAdapterManager()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.DizaynToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SaticilarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.ListBoxControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBoxControl1.Appearance.Options.UseBackColor = True
        Me.ListBoxControl1.Appearance.Options.UseFont = True
        Me.ListBoxControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.ListBoxControl1.ColumnWidth = 10
        Me.ListBoxControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBoxControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListBoxControl1.HorizontalScrollbar = True
        Me.ListBoxControl1.ItemAutoHeight = True
        Me.ListBoxControl1.Location = New System.Drawing.Point(0, 0)
        Me.ListBoxControl1.LookAndFeel.SkinName = "DevExpress Style"
        Me.ListBoxControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.ListBoxControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(226, 612)
        Me.ListBoxControl1.SortOrder = System.Windows.Forms.SortOrder.Ascending
        Me.ListBoxControl1.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.ComboBox1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.btnPrint)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(226, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(629, 91)
        Me.PanelControl1.TabIndex = 3
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(65, 43)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(203, 21)
        Me.ComboBox1.TabIndex = 39
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Printer"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(274, 41)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(56, 23)
        Me.btnPrint.TabIndex = 35
        Me.btnPrint.Text = "Cap Et"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'PreviewControl1
        '
        Me.PreviewControl1.ActivePageBorderColor = System.Drawing.Color.Empty
        Me.PreviewControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.PreviewControl1.Clouds = FastReport.PreviewClouds.None
        Me.PreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewControl1.Exports = CType(50331646, FastReport.PreviewExports)
        Me.PreviewControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.PreviewControl1.Location = New System.Drawing.Point(226, 91)
        Me.PreviewControl1.Name = "PreviewControl1"
        Me.PreviewControl1.PageOffset = New System.Drawing.Point(10, 10)
        Me.PreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreviewControl1.SaveInitialDirectory = Nothing
        Me.PreviewControl1.Size = New System.Drawing.Size(629, 521)
        Me.PreviewControl1.StatusbarVisible = False
        Me.PreviewControl1.TabIndex = 4
        Me.PreviewControl1.ToolbarVisible = False
        Me.PreviewControl1.UIStyle = CType(2, FastReport.Utils.UIStyle)
        Me.PreviewControl1.UseBackColor = True
        '
        'Report1
        '
        Me.Report1.NeedRefresh = False
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.Tag = Nothing
        '
        'Setcariler
        '
        Me.Setcariler.DataSetName = "setcariler"
        Me.Setcariler.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.QovluğuAçToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripSeparator3, Me.SiyahınıYeniləToolStripMenuItem, Me.ToolStripSeparator4, Me.DizaynToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 94)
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
        'SaticilarBindingSource
        '
        Me.SaticilarBindingSource.DataMember = "Saticilar"
        Me.SaticilarBindingSource.DataSource = Me.Setcariler
        '
        'SaticilarTableAdapter
        '
        Me.SaticilarTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.carilerTableAdapter = Nothing
        Me.TableAdapterManager.cariqrublarTableAdapter = Nothing
        Me.TableAdapterManager.hereketlerTableAdapter = Nothing
        Me.TableAdapterManager.SaticilarTableAdapter = Me.SaticilarTableAdapter
        Me.TableAdapterManager.UpdateOrder = DorbeNia.setcarilerTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DizaynToolStripMenuItem
        '
        Me.DizaynToolStripMenuItem.Name = "DizaynToolStripMenuItem"
        Me.DizaynToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DizaynToolStripMenuItem.Text = "Dizayn"
        '
        'capsatici
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 612)
        Me.Controls.Add(Me.PreviewControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "capsatici"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setcariler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.SaticilarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents Label1 As Label
    Friend WithEvents btnPrint As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents QovluğuAçToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SiyahınıYeniləToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents Setcariler As DorbeNia.setcariler
    Friend WithEvents SaticilarBindingSource As BindingSource
    Friend WithEvents SaticilarTableAdapter As DorbeNia.setcarilerTableAdapters.SaticilarTableAdapter
    Friend WithEvents TableAdapterManager As DorbeNia.setcarilerTableAdapters.TableAdapterManager
    Friend WithEvents SaticilarBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents SaticilarBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents DizaynToolStripMenuItem As ToolStripMenuItem
End Class
