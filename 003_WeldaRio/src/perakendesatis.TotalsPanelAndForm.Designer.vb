Partial Class perakendesatis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(perakendesatis))
        Me.Guna2GradientPanel3.ShadowDecoration.Parent = Me.Guna2GradientPanel3
        Me.Guna2GradientPanel3.Size = New System.Drawing.Size(1092, 40)
        Me.Guna2GradientPanel3.TabIndex = 27
        Me.Panel2.BackColor = System.Drawing.Color.Tomato
        Me.Panel2.Controls.Add(Me.kartadsoyadtext)
        Me.Panel2.Controls.Add(Me.kartbonusTextEdit)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.kartbarkodTextEdit)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.karttelno)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 190)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.ShadowDecoration.Parent = Me.Panel2
        Me.Panel2.Size = New System.Drawing.Size(1092, 42)
        Me.Panel2.TabIndex = 28
        '
        'Guna2GradientPanel4
        '
        Me.Guna2GradientPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.Guna2GradientPanel4.BorderRadius = 5
        Me.Guna2GradientPanel4.Controls.Add(Me.PanelControl4)
        Me.Guna2GradientPanel4.Controls.Add(Me.imtinaButton)
        Me.Guna2GradientPanel4.Controls.Add(Me.nagdbutton)
        Me.Guna2GradientPanel4.Controls.Add(Me.ferqliButton)
        Me.Guna2GradientPanel4.Controls.Add(Me.bankbutoon)
        Me.Guna2GradientPanel4.Controls.Add(Me.TableLayoutPanel4)
        Me.Guna2GradientPanel4.Controls.Add(Me.TableLayoutPanel3)
        Me.Guna2GradientPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Guna2GradientPanel4.Location = New System.Drawing.Point(0, 352)
        Me.Guna2GradientPanel4.Name = "Guna2GradientPanel4"
        Me.Guna2GradientPanel4.ShadowDecoration.Parent = Me.Guna2GradientPanel4
        Me.Guna2GradientPanel4.Size = New System.Drawing.Size(1092, 236)
        Me.Guna2GradientPanel4.TabIndex = 66
        '
        'Lblmiqdar
        '
        Me.Lblmiqdar.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblmiqdar.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lblmiqdar.Appearance.Options.UseFont = True
        Me.Lblmiqdar.Appearance.Options.UseForeColor = True
        Me.Lblmiqdar.Location = New System.Drawing.Point(643, 2)
        Me.Lblmiqdar.Name = "Lblmiqdar"
        Me.Lblmiqdar.Size = New System.Drawing.Size(100, 30)
        Me.Lblmiqdar.TabIndex = 67
        Me.Lblmiqdar.Text = "Lblmiqdar"
        '
        'Lblcesid
        '
        Me.Lblcesid.Appearance.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblcesid.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lblcesid.Appearance.Options.UseFont = True
        Me.Lblcesid.Appearance.Options.UseForeColor = True
        Me.Lblcesid.Location = New System.Drawing.Point(447, 1)
        Me.Lblcesid.Name = "Lblcesid"
        Me.Lblcesid.Size = New System.Drawing.Size(90, 30)
        Me.Lblcesid.TabIndex = 66
        Me.Lblcesid.Text = "Lablcesid"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.Lblmiqdar)
        Me.PanelControl1.Controls.Add(Me.Lblcesid)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 319)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1092, 33)
        Me.PanelControl1.TabIndex = 67
        '
        'perakendesatis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1092, 588)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.txtqeyd)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Guna2GradientPanel2)
        Me.Controls.Add(Me.Guna2GradientPanel3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Guna2GradientPanel4)
        Me.Controls.Add(Me.Guna2GradientPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "perakendesatis"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SelviRo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemSpinEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setperakende, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulolcuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendemalhereketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaticilarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.kreditSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QaimelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setsatisqaime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qeydtextedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bonusfaiztxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bonusbarkodtxt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdqaimeSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AyarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qaytarSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.odenenSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bonusspinedit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bankSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nagdSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.idkatSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QebznomreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdmenecerTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdcariSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IdtipSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndirimfaizSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.karttelno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KartbonusqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Setbonuskartlar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kartadsoyadtext.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kartbarkodTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kartbonusTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleResponseDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmbarlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MehsulaxtarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelahiyetlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IstifadecilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbaayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SirketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.MehsulqaliqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DemoqaimeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerakendecailerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2GradientPanel1.ResumeLayout(False)
        Me.Guna2GradientPanel1.PerformLayout()
        CType(Me.Guna2PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2GradientPanel2.ResumeLayout(False)
        Me.Guna2GradientPanel2.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2GradientPanel3.ResumeLayout(False)
        Me.Guna2GradientPanel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Guna2GradientPanel4.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
