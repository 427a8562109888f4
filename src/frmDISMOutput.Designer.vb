<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDISMOutput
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
        Me.tbCMDOutput = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'tbCMDOutput
        '
        Me.tbCMDOutput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCMDOutput.Location = New System.Drawing.Point(12, 12)
        Me.tbCMDOutput.Multiline = True
        Me.tbCMDOutput.Name = "tbCMDOutput"
        Me.tbCMDOutput.ReadOnly = True
        Me.tbCMDOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbCMDOutput.Size = New System.Drawing.Size(260, 238)
        Me.tbCMDOutput.TabIndex = 2
        Me.tbCMDOutput.WordWrap = False
        '
        'frmDISMOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.tbCMDOutput)
        Me.Name = "frmDISMOutput"
        Me.Text = "DISM Output Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbCMDOutput As System.Windows.Forms.TextBox
End Class
