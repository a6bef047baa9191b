<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class odemeforum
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
        Me.SuspendLayout()
        ' 
        ' odemeforum
        ' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0F, 13.0F)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(606, 551)
        Me.Name = "odemeforum"
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "odemeforum"
        Me.ResumeLayout(False)
    End Sub

    Private lblMsg As System.Windows.Forms.Label
    Private lblInfo As System.Windows.Forms.Label
    Private btnExit As System.Windows.Forms.Button
    Private btnClose As System.Windows.Forms.Button
    Private qrBox As System.Windows.Forms.PictureBox
End Class
