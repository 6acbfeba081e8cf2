<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.bt1 = New System.Windows.Forms.Button
        Me.bt2 = New System.Windows.Forms.Button
        Me.bt3 = New System.Windows.Forms.Button
        Me.bt0 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 10)
        Me.Label1.MaximumSize = New System.Drawing.Size(355, 77)
        Me.Label1.MinimumSize = New System.Drawing.Size(355, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 70)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'bt1
        '
        Me.bt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.bt1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.bt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bt1.Location = New System.Drawing.Point(250, 95)
        Me.bt1.Name = "bt1"
        Me.bt1.Size = New System.Drawing.Size(90, 25)
        Me.bt1.TabIndex = 0
        Me.bt1.TabStop = False
        Me.bt1.Text = "1"
        '
        'bt2
        '
        Me.bt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.bt2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bt2.Location = New System.Drawing.Point(155, 95)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(90, 25)
        Me.bt2.TabIndex = 0
        Me.bt2.TabStop = False
        Me.bt2.Text = "2"
        '
        'bt3
        '
        Me.bt3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.bt3.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.bt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bt3.Location = New System.Drawing.Point(60, 95)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(90, 25)
        Me.bt3.TabIndex = 0
        Me.bt3.TabStop = False
        Me.bt3.Text = "3"
        '
        'bt0
        '
        Me.bt0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.bt0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bt0.Location = New System.Drawing.Point(345, 95)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(90, 25)
        Me.bt0.TabIndex = 0
        Me.bt0.TabStop = False
        Me.bt0.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.fzd0
        Me.PictureBox1.Location = New System.Drawing.Point(0, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 75)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Dialog1
        '
        Me.AcceptButton = Me.bt1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(444, 130)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bt1)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FreeZvit"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bt1 As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
