<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.txtPoisk = New System.Windows.Forms.TextBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ПроПрограмуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПідтриматиПрограмуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ЗвязокЗАвторомToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОбговоритиНаФоруміToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.КлієнтськийРежимToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДовідкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPoisk
        '
        Me.txtPoisk.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtPoisk.Location = New System.Drawing.Point(129, 5)
        Me.txtPoisk.Name = "txtPoisk"
        Me.txtPoisk.Size = New System.Drawing.Size(353, 26)
        Me.txtPoisk.TabIndex = 0
        '
        'List1
        '
        Me.List1.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.List1.FormattingEnabled = True
        Me.List1.ItemHeight = 18
        Me.List1.Location = New System.Drawing.Point(16, 45)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(560, 220)
        Me.List1.Sorted = True
        Me.List1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Пошук -->"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроПрограмуToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(485, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 10, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(105, 279)
        Me.MenuStrip1.TabIndex = 61
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ПроПрограмуToolStripMenuItem
        '
        Me.ПроПрограмуToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПідтриматиПрограмуToolStripMenuItem, Me.ЗвязокЗАвторомToolStripMenuItem, Me.ОбговоритиНаФоруміToolStripMenuItem, Me.ToolStripMenuItem4, Me.КлієнтськийРежимToolStripMenuItem, Me.ДовідкаToolStripMenuItem})
        Me.ПроПрограмуToolStripMenuItem.Name = "ПроПрограмуToolStripMenuItem"
        Me.ПроПрограмуToolStripMenuItem.Size = New System.Drawing.Size(92, 19)
        Me.ПроПрограмуToolStripMenuItem.Text = "Про програму"
        '
        'ПідтриматиПрограмуToolStripMenuItem
        '
        Me.ПідтриматиПрограмуToolStripMenuItem.Name = "ПідтриматиПрограмуToolStripMenuItem"
        Me.ПідтриматиПрограмуToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ПідтриматиПрограмуToolStripMenuItem.Text = "Інформація"
        '
        'ЗвязокЗАвторомToolStripMenuItem
        '
        Me.ЗвязокЗАвторомToolStripMenuItem.Name = "ЗвязокЗАвторомToolStripMenuItem"
        Me.ЗвязокЗАвторомToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ЗвязокЗАвторомToolStripMenuItem.Text = "Написати e-mail автору"
        '
        'ОбговоритиНаФоруміToolStripMenuItem
        '
        Me.ОбговоритиНаФоруміToolStripMenuItem.Name = "ОбговоритиНаФоруміToolStripMenuItem"
        Me.ОбговоритиНаФоруміToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ОбговоритиНаФоруміToolStripMenuItem.Text = "Обговорити на форумі"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(204, 22)
        Me.ToolStripMenuItem4.Text = "Резервна копія"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem5.Text = "Створити"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem6.Text = "Відновити"
        '
        'КлієнтськийРежимToolStripMenuItem
        '
        Me.КлієнтськийРежимToolStripMenuItem.Name = "КлієнтськийРежимToolStripMenuItem"
        Me.КлієнтськийРежимToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.КлієнтськийРежимToolStripMenuItem.Text = "Клієнтський режим"
        '
        'ДовідкаToolStripMenuItem
        '
        Me.ДовідкаToolStripMenuItem.Name = "ДовідкаToolStripMenuItem"
        Me.ДовідкаToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ДовідкаToolStripMenuItem.Text = "Довідка"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "Створити"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem3.Text = "Відновити"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "FreeZvit|*.fzz"
        Me.SaveFileDialog1.Title = "Збереження резервної копії FreeZvit"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "FreeZvit|*.fzz"
        Me.OpenFileDialog1.Title = "Відновлення резервної копії FreeZvit"
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Location = New System.Drawing.Point(130, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(1, 1)
        Me.Button4.TabIndex = 62
        Me.Button4.TabStop = False
        Me.Button4.Text = "E"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(590, 279)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.txtPoisk)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(50, 50)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Додавання з Реєстру ПП"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPoisk As System.Windows.Forms.TextBox
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ПроПрограмуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДовідкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗвязокЗАвторомToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбговоритиНаФоруміToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПідтриматиПрограмуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents КлієнтськийРежимToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
