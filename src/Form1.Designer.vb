<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtPoisk = New System.Windows.Forms.TextBox
        Me.lstRee = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.lblVer = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ПроПрограмуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПідтриматиПрограмуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЗвязокЗАвторомToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОбговоритиНаФоруміToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DFSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ДовідкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.chkUpd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearSend = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuZvitOKpath = New System.Windows.Forms.ToolStripMenuItem
        Me.ПрофільToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ДодатиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РедагуватиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ВидалитиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СтворитиЗвітністьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СтворитиРезервнуКопіюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СтворитиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ВідновитиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОбєднатиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnEsc = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.btnCopy = New System.Windows.Forms.Button
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.mnuClearBase = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPoisk
        '
        Me.txtPoisk.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtPoisk.Location = New System.Drawing.Point(127, 6)
        Me.txtPoisk.Name = "txtPoisk"
        Me.txtPoisk.Size = New System.Drawing.Size(280, 26)
        Me.txtPoisk.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtPoisk, "Вкажіть частину назви або коду для пошуку")
        '
        'lstRee
        '
        Me.lstRee.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstRee.FormattingEnabled = True
        Me.lstRee.ItemHeight = 18
        Me.lstRee.Location = New System.Drawing.Point(10, 40)
        Me.lstRee.Name = "lstRee"
        Me.lstRee.Size = New System.Drawing.Size(570, 220)
        Me.lstRee.Sorted = True
        Me.lstRee.TabIndex = 2
        Me.lstRee.TabStop = False
        Me.ToolTip1.SetToolTip(Me.lstRee, "Подвійний клік для вибору СГД")
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(10, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button1, "Додати профіль")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(49, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button2, "Редагувати дані профілю")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(88, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 30)
        Me.Button3.TabIndex = 4
        Me.Button3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button3, "Видалити профіль")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lblVer
        '
        Me.lblVer.AutoSize = True
        Me.lblVer.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVer.Location = New System.Drawing.Point(15, 258)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(0, 16)
        Me.lblVer.TabIndex = 5
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "FreeZvit"
        Me.ToolTip1.UseAnimation = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(15, 258)
        Me.Label2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(497, 14)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Ви використовуєте FreeZvit © за технічної підтримки http://support.example/"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПроПрограмуToolStripMenuItem, Me.ПрофільToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 10, 10, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(590, 31)
        Me.MenuStrip1.TabIndex = 60
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ПроПрограмуToolStripMenuItem
        '
        Me.ПроПрограмуToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ПроПрограмуToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПідтриматиПрограмуToolStripMenuItem, Me.ЗвязокЗАвторомToolStripMenuItem, Me.ОбговоритиНаФоруміToolStripMenuItem, Me.DFSToolStripMenuItem, Me.ДовідкаToolStripMenuItem, Me.chkUpd, Me.mnuClearSend, Me.mnuZvitOKpath})
        Me.ПроПрограмуToolStripMenuItem.Name = "ПроПрограмуToolStripMenuItem"
        Me.ПроПрограмуToolStripMenuItem.Size = New System.Drawing.Size(99, 19)
        Me.ПроПрограмуToolStripMenuItem.Text = "Про програму"
        '
        'ПідтриматиПрограмуToolStripMenuItem
        '
        Me.ПідтриматиПрограмуToolStripMenuItem.Name = "ПідтриматиПрограмуToolStripMenuItem"
        Me.ПідтриматиПрограмуToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ПідтриматиПрограмуToolStripMenuItem.Text = "Інформація"
        '
        'ЗвязокЗАвторомToolStripMenuItem
        '
        Me.ЗвязокЗАвторомToolStripMenuItem.Name = "ЗвязокЗАвторомToolStripMenuItem"
        Me.ЗвязокЗАвторомToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ЗвязокЗАвторомToolStripMenuItem.Text = "Написати e-mail автору"
        '
        'ОбговоритиНаФоруміToolStripMenuItem
        '
        Me.ОбговоритиНаФоруміToolStripMenuItem.Name = "ОбговоритиНаФоруміToolStripMenuItem"
        Me.ОбговоритиНаФоруміToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ОбговоритиНаФоруміToolStripMenuItem.Text = "Обговорити на форумі"
        '
        'DFSToolStripMenuItem
        '
        Me.DFSToolStripMenuItem.Name = "DFSToolStripMenuItem"
        Me.DFSToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DFSToolStripMenuItem.Text = "Режим ДФС"
        Me.DFSToolStripMenuItem.Visible = False
        '
        'ДовідкаToolStripMenuItem
        '
        Me.ДовідкаToolStripMenuItem.Name = "ДовідкаToolStripMenuItem"
        Me.ДовідкаToolStripMenuItem.ShortcutKeyDisplayString = "F1"
        Me.ДовідкаToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ДовідкаToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ДовідкаToolStripMenuItem.Text = "Довідка"
        '
        'chkUpd
        '
        Me.chkUpd.CheckOnClick = True
        Me.chkUpd.Name = "chkUpd"
        Me.chkUpd.Size = New System.Drawing.Size(207, 22)
        Me.chkUpd.Text = "Перевіряти оновлення"
        '
        'mnuClearSend
        '
        Me.mnuClearSend.CheckOnClick = True
        Me.mnuClearSend.Name = "mnuClearSend"
        Me.mnuClearSend.Size = New System.Drawing.Size(207, 22)
        Me.mnuClearSend.Text = "Очищати каталог ./send"
        '
        'mnuZvitOKpath
        '
        Me.mnuZvitOKpath.Name = "mnuZvitOKpath"
        Me.mnuZvitOKpath.Size = New System.Drawing.Size(207, 22)
        Me.mnuZvitOKpath.Text = "Вказати каталог ZvitOK"
        '
        'ПрофільToolStripMenuItem
        '
        Me.ПрофільToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ПрофільToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ДодатиToolStripMenuItem, Me.РедагуватиToolStripMenuItem, Me.ВидалитиToolStripMenuItem, Me.СтворитиЗвітністьToolStripMenuItem, Me.mnuClearBase, Me.СтворитиРезервнуКопіюToolStripMenuItem})
        Me.ПрофільToolStripMenuItem.Name = "ПрофільToolStripMenuItem"
        Me.ПрофільToolStripMenuItem.Size = New System.Drawing.Size(67, 19)
        Me.ПрофільToolStripMenuItem.Text = "Профіль"
        '
        'ДодатиToolStripMenuItem
        '
        Me.ДодатиToolStripMenuItem.Name = "ДодатиToolStripMenuItem"
        Me.ДодатиToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ДодатиToolStripMenuItem.Text = "Додати профіль"
        '
        'РедагуватиToolStripMenuItem
        '
        Me.РедагуватиToolStripMenuItem.Name = "РедагуватиToolStripMenuItem"
        Me.РедагуватиToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.РедагуватиToolStripMenuItem.Text = "Редагувати профіль"
        '
        'ВидалитиToolStripMenuItem
        '
        Me.ВидалитиToolStripMenuItem.Name = "ВидалитиToolStripMenuItem"
        Me.ВидалитиToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ВидалитиToolStripMenuItem.Text = "Видалити профіль"
        '
        'СтворитиЗвітністьToolStripMenuItem
        '
        Me.СтворитиЗвітністьToolStripMenuItem.Name = "СтворитиЗвітністьToolStripMenuItem"
        Me.СтворитиЗвітністьToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.СтворитиЗвітністьToolStripMenuItem.Text = "Створити звітність"
        '
        'СтворитиРезервнуКопіюToolStripMenuItem
        '
        Me.СтворитиРезервнуКопіюToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СтворитиToolStripMenuItem, Me.ВідновитиToolStripMenuItem, Me.ОбєднатиToolStripMenuItem})
        Me.СтворитиРезервнуКопіюToolStripMenuItem.Name = "СтворитиРезервнуКопіюToolStripMenuItem"
        Me.СтворитиРезервнуКопіюToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.СтворитиРезервнуКопіюToolStripMenuItem.Text = "Резервна копія"
        '
        'СтворитиToolStripMenuItem
        '
        Me.СтворитиToolStripMenuItem.Name = "СтворитиToolStripMenuItem"
        Me.СтворитиToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.СтворитиToolStripMenuItem.Text = "Створити"
        '
        'ВідновитиToolStripMenuItem
        '
        Me.ВідновитиToolStripMenuItem.Name = "ВідновитиToolStripMenuItem"
        Me.ВідновитиToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ВідновитиToolStripMenuItem.Text = "Відновити"
        '
        'ОбєднатиToolStripMenuItem
        '
        Me.ОбєднатиToolStripMenuItem.Name = "ОбєднатиToolStripMenuItem"
        Me.ОбєднатиToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ОбєднатиToolStripMenuItem.Text = "Об’єднати"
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
        Me.Button4.Location = New System.Drawing.Point(138, 9)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(0, 10)
        Me.Button4.TabIndex = 61
        Me.Button4.TabStop = False
        Me.Button4.Text = "E"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnEsc)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.btnCopy)
        Me.Panel1.Controls.Add(Me.CheckedListBox1)
        Me.Panel1.Location = New System.Drawing.Point(10, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 220)
        Me.Panel1.TabIndex = 62
        Me.Panel1.Visible = False
        '
        'btnEsc
        '
        Me.btnEsc.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEsc.Location = New System.Drawing.Point(435, 194)
        Me.btnEsc.Name = "btnEsc"
        Me.btnEsc.Size = New System.Drawing.Size(134, 24)
        Me.btnEsc.TabIndex = 4
        Me.btnEsc.Text = "Відміна"
        Me.btnEsc.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(140, 198)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(149, 16)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 3
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(3, 196)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(117, 21)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Обрати всі"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(295, 194)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(134, 24)
        Me.btnCopy.TabIndex = 1
        Me.btnCopy.Text = "Створити"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(0, 0)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(570, 193)
        Me.CheckedListBox1.Sorted = True
        Me.CheckedListBox1.TabIndex = 0
        '
        'mnuClearBase
        '
        Me.mnuClearBase.Name = "mnuClearBase"
        Me.mnuClearBase.Size = New System.Drawing.Size(203, 22)
        Me.mnuClearBase.Text = "Видалення старих звітів"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(590, 274)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lstRee)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtPoisk)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FreeZvit - Створення звітності"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPoisk As System.Windows.Forms.TextBox
    Friend WithEvents lstRee As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ПрофільToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДодатиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents РедагуватиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВидалитиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПроПрограмуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДовідкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗвязокЗАвторомToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПідтриматиПрограмуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СтворитиЗвітністьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбговоритиНаФоруміToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СтворитиРезервнуКопіюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents СтворитиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ВідновитиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DFSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkUpd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбєднатиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnEsc As System.Windows.Forms.Button
    Friend WithEvents mnuZvitOKpath As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents mnuClearBase As System.Windows.Forms.ToolStripMenuItem

End Class
