<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class J01033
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
        Me.lblTin = New System.Windows.Forms.Label()
        Me.Gr1 = New System.Windows.Forms.GroupBox()
        Me.ch1 = New System.Windows.Forms.CheckBox()
        Me.txt1gr42 = New System.Windows.Forms.TextBox()
        Me.txt1gr41 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt1gr14 = New System.Windows.Forms.TextBox()
        Me.txt1gr13 = New System.Windows.Forms.TextBox()
        Me.txt1gr12 = New System.Windows.Forms.TextBox()
        Me.txt1gr11 = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt1gr34 = New System.Windows.Forms.TextBox()
        Me.txt1gr33 = New System.Windows.Forms.TextBox()
        Me.txt1gr32 = New System.Windows.Forms.TextBox()
        Me.txt1gr31 = New System.Windows.Forms.TextBox()
        Me.txt1gr24 = New System.Windows.Forms.TextBox()
        Me.txt1gr23 = New System.Windows.Forms.TextBox()
        Me.txt1gr22 = New System.Windows.Forms.TextBox()
        Me.txt1gr21 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Gr2 = New System.Windows.Forms.GroupBox()
        Me.ch2 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt2gr44 = New System.Windows.Forms.TextBox()
        Me.txt2gr43 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt2gr54 = New System.Windows.Forms.TextBox()
        Me.txt2gr53 = New System.Windows.Forms.TextBox()
        Me.txt2gr52 = New System.Windows.Forms.TextBox()
        Me.txt2gr51 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt2gr74 = New System.Windows.Forms.TextBox()
        Me.txt2gr73 = New System.Windows.Forms.TextBox()
        Me.txt2gr72 = New System.Windows.Forms.TextBox()
        Me.txt2gr71 = New System.Windows.Forms.TextBox()
        Me.txt2gr64 = New System.Windows.Forms.TextBox()
        Me.txt2gr63 = New System.Windows.Forms.TextBox()
        Me.txt2gr62 = New System.Windows.Forms.TextBox()
        Me.txt2gr61 = New System.Windows.Forms.TextBox()
        Me.Gr3 = New System.Windows.Forms.GroupBox()
        Me.cmbStavka = New System.Windows.Forms.ComboBox()
        Me.txt3gr92 = New System.Windows.Forms.TextBox()
        Me.txt3gr91 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Gr4 = New System.Windows.Forms.GroupBox()
        Me.txt4gr94 = New System.Windows.Forms.TextBox()
        Me.txt4gr99 = New System.Windows.Forms.TextBox()
        Me.txt4gr93 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Gr5 = New System.Windows.Forms.GroupBox()
        Me.txt5gr83 = New System.Windows.Forms.TextBox()
        Me.txt5gr84 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt5gr81 = New System.Windows.Forms.TextBox()
        Me.txt5gr82 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmbKVED = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt3gr90 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkKV = New System.Windows.Forms.CheckBox()
        Me.Gr1.SuspendLayout()
        Me.Gr2.SuspendLayout()
        Me.Gr3.SuspendLayout()
        Me.Gr4.SuspendLayout()
        Me.Gr5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTin.Location = New System.Drawing.Point(12, 3)
        Me.lblTin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 1
        Me.lblTin.Text = "TIN - NAME"
        '
        'Gr1
        '
        Me.Gr1.Controls.Add(Me.ch1)
        Me.Gr1.Controls.Add(Me.txt1gr42)
        Me.Gr1.Controls.Add(Me.txt1gr41)
        Me.Gr1.Controls.Add(Me.Label8)
        Me.Gr1.Controls.Add(Me.Label6)
        Me.Gr1.Controls.Add(Me.txt1gr14)
        Me.Gr1.Controls.Add(Me.txt1gr13)
        Me.Gr1.Controls.Add(Me.txt1gr12)
        Me.Gr1.Controls.Add(Me.txt1gr11)
        Me.Gr1.Controls.Add(Me.lbl1)
        Me.Gr1.Controls.Add(Me.Label14)
        Me.Gr1.Controls.Add(Me.txt1gr34)
        Me.Gr1.Controls.Add(Me.txt1gr33)
        Me.Gr1.Controls.Add(Me.txt1gr32)
        Me.Gr1.Controls.Add(Me.txt1gr31)
        Me.Gr1.Controls.Add(Me.txt1gr24)
        Me.Gr1.Controls.Add(Me.txt1gr23)
        Me.Gr1.Controls.Add(Me.txt1gr22)
        Me.Gr1.Controls.Add(Me.txt1gr21)
        Me.Gr1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr1.ForeColor = System.Drawing.Color.Blue
        Me.Gr1.Location = New System.Drawing.Point(68, 20)
        Me.Gr1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr1.Size = New System.Drawing.Size(288, 115)
        Me.Gr1.TabIndex = 2
        Me.Gr1.TabStop = False
        Me.Gr1.Text = "1 група"
        '
        'ch1
        '
        Me.ch1.AutoSize = True
        Me.ch1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1.Location = New System.Drawing.Point(92, 0)
        Me.ch1.Name = "ch1"
        Me.ch1.Size = New System.Drawing.Size(174, 20)
        Me.ch1.TabIndex = 17
        Me.ch1.Text = "автозаповнення 10% ПМ"
        Me.ch1.UseVisualStyleBackColor = True
        '
        'txt1gr42
        '
        Me.txt1gr42.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr42.Location = New System.Drawing.Point(192, 83)
        Me.txt1gr42.Name = "txt1gr42"
        Me.txt1gr42.Size = New System.Drawing.Size(91, 23)
        Me.txt1gr42.TabIndex = 14
        Me.txt1gr42.Tag = "Дохід з початку року (1 група)"
        Me.txt1gr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1gr41
        '
        Me.txt1gr41.BackColor = System.Drawing.SystemColors.Menu
        Me.txt1gr41.Enabled = False
        Me.txt1gr41.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr41.Location = New System.Drawing.Point(192, 75)
        Me.txt1gr41.Name = "txt1gr41"
        Me.txt1gr41.Size = New System.Drawing.Size(91, 23)
        Me.txt1gr41.TabIndex = 13
        Me.txt1gr41.Tag = "Дохід за попередній період (1 група)"
        Me.txt1gr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr41.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(4, 87)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "з початку року"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(4, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 18)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "попередній період"
        Me.Label6.Visible = False
        '
        'txt1gr14
        '
        Me.txt1gr14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr14.Location = New System.Drawing.Point(214, 50)
        Me.txt1gr14.Name = "txt1gr14"
        Me.txt1gr14.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr14.TabIndex = 4
        Me.txt1gr14.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1gr13
        '
        Me.txt1gr13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr13.Location = New System.Drawing.Point(144, 50)
        Me.txt1gr13.Name = "txt1gr13"
        Me.txt1gr13.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr13.TabIndex = 3
        Me.txt1gr13.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1gr12
        '
        Me.txt1gr12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr12.Location = New System.Drawing.Point(74, 50)
        Me.txt1gr12.Name = "txt1gr12"
        Me.txt1gr12.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr12.TabIndex = 2
        Me.txt1gr12.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt1gr11
        '
        Me.txt1gr11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr11.Location = New System.Drawing.Point(4, 50)
        Me.txt1gr11.Name = "txt1gr11"
        Me.txt1gr11.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr11.TabIndex = 1
        Me.txt1gr11.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.Location = New System.Drawing.Point(9, 16)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl1.MinimumSize = New System.Drawing.Size(270, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(270, 17)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Щомісячні платежі"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 33)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(268, 18)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "1 кв.  2 кв.  3 кв.  4 кв."
        '
        'txt1gr34
        '
        Me.txt1gr34.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr34.Location = New System.Drawing.Point(214, 100)
        Me.txt1gr34.Name = "txt1gr34"
        Me.txt1gr34.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr34.TabIndex = 12
        Me.txt1gr34.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr34.Visible = False
        '
        'txt1gr33
        '
        Me.txt1gr33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr33.Location = New System.Drawing.Point(144, 100)
        Me.txt1gr33.Name = "txt1gr33"
        Me.txt1gr33.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr33.TabIndex = 11
        Me.txt1gr33.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr33.Visible = False
        '
        'txt1gr32
        '
        Me.txt1gr32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr32.Location = New System.Drawing.Point(74, 100)
        Me.txt1gr32.Name = "txt1gr32"
        Me.txt1gr32.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr32.TabIndex = 10
        Me.txt1gr32.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr32.Visible = False
        '
        'txt1gr31
        '
        Me.txt1gr31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr31.Location = New System.Drawing.Point(4, 100)
        Me.txt1gr31.Name = "txt1gr31"
        Me.txt1gr31.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr31.TabIndex = 9
        Me.txt1gr31.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr31.Visible = False
        '
        'txt1gr24
        '
        Me.txt1gr24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr24.Location = New System.Drawing.Point(214, 75)
        Me.txt1gr24.Name = "txt1gr24"
        Me.txt1gr24.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr24.TabIndex = 8
        Me.txt1gr24.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr24.Visible = False
        '
        'txt1gr23
        '
        Me.txt1gr23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr23.Location = New System.Drawing.Point(144, 75)
        Me.txt1gr23.Name = "txt1gr23"
        Me.txt1gr23.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr23.TabIndex = 7
        Me.txt1gr23.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr23.Visible = False
        '
        'txt1gr22
        '
        Me.txt1gr22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr22.Location = New System.Drawing.Point(74, 75)
        Me.txt1gr22.Name = "txt1gr22"
        Me.txt1gr22.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr22.TabIndex = 6
        Me.txt1gr22.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr22.Visible = False
        '
        'txt1gr21
        '
        Me.txt1gr21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt1gr21.Location = New System.Drawing.Point(4, 75)
        Me.txt1gr21.Name = "txt1gr21"
        Me.txt1gr21.Size = New System.Drawing.Size(70, 23)
        Me.txt1gr21.TabIndex = 5
        Me.txt1gr21.Tag = "Сума сплати за місяць (1 група)"
        Me.txt1gr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt1gr21.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Сплата"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Дохід:"
        '
        'Gr2
        '
        Me.Gr2.Controls.Add(Me.ch2)
        Me.Gr2.Controls.Add(Me.Label21)
        Me.Gr2.Controls.Add(Me.txt2gr44)
        Me.Gr2.Controls.Add(Me.txt2gr43)
        Me.Gr2.Controls.Add(Me.Label9)
        Me.Gr2.Controls.Add(Me.Label11)
        Me.Gr2.Controls.Add(Me.txt2gr54)
        Me.Gr2.Controls.Add(Me.txt2gr53)
        Me.Gr2.Controls.Add(Me.txt2gr52)
        Me.Gr2.Controls.Add(Me.txt2gr51)
        Me.Gr2.Controls.Add(Me.Label12)
        Me.Gr2.Controls.Add(Me.txt2gr74)
        Me.Gr2.Controls.Add(Me.txt2gr73)
        Me.Gr2.Controls.Add(Me.txt2gr72)
        Me.Gr2.Controls.Add(Me.txt2gr71)
        Me.Gr2.Controls.Add(Me.txt2gr64)
        Me.Gr2.Controls.Add(Me.txt2gr63)
        Me.Gr2.Controls.Add(Me.txt2gr62)
        Me.Gr2.Controls.Add(Me.txt2gr61)
        Me.Gr2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr2.ForeColor = System.Drawing.Color.Blue
        Me.Gr2.Location = New System.Drawing.Point(365, 20)
        Me.Gr2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr2.Name = "Gr2"
        Me.Gr2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr2.Size = New System.Drawing.Size(288, 115)
        Me.Gr2.TabIndex = 9
        Me.Gr2.TabStop = False
        Me.Gr2.Text = "2 група"
        '
        'ch2
        '
        Me.ch2.AutoSize = True
        Me.ch2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2.Location = New System.Drawing.Point(90, 0)
        Me.ch2.Name = "ch2"
        Me.ch2.Size = New System.Drawing.Size(181, 20)
        Me.ch2.TabIndex = 30
        Me.ch2.Text = "автозаповнення 20% МЗП"
        Me.ch2.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 16)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.MinimumSize = New System.Drawing.Size(270, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(270, 17)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Щомісячні платежі"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt2gr44
        '
        Me.txt2gr44.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr44.Location = New System.Drawing.Point(192, 83)
        Me.txt2gr44.Name = "txt2gr44"
        Me.txt2gr44.Size = New System.Drawing.Size(91, 23)
        Me.txt2gr44.TabIndex = 28
        Me.txt2gr44.Tag = "Дохід з початку року (2 група)"
        Me.txt2gr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr43
        '
        Me.txt2gr43.BackColor = System.Drawing.SystemColors.Menu
        Me.txt2gr43.Enabled = False
        Me.txt2gr43.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr43.Location = New System.Drawing.Point(192, 75)
        Me.txt2gr43.Name = "txt2gr43"
        Me.txt2gr43.Size = New System.Drawing.Size(91, 23)
        Me.txt2gr43.TabIndex = 27
        Me.txt2gr43.Tag = "Дохід за попередній період (2 група)"
        Me.txt2gr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr43.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(4, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(148, 18)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "з початку року"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(4, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 18)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "попередній період"
        Me.Label11.Visible = False
        '
        'txt2gr54
        '
        Me.txt2gr54.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr54.Location = New System.Drawing.Point(214, 50)
        Me.txt2gr54.Name = "txt2gr54"
        Me.txt2gr54.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr54.TabIndex = 18
        Me.txt2gr54.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr53
        '
        Me.txt2gr53.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr53.Location = New System.Drawing.Point(144, 50)
        Me.txt2gr53.Name = "txt2gr53"
        Me.txt2gr53.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr53.TabIndex = 17
        Me.txt2gr53.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr52
        '
        Me.txt2gr52.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr52.Location = New System.Drawing.Point(74, 50)
        Me.txt2gr52.Name = "txt2gr52"
        Me.txt2gr52.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr52.TabIndex = 16
        Me.txt2gr52.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr51
        '
        Me.txt2gr51.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr51.Location = New System.Drawing.Point(4, 50)
        Me.txt2gr51.Name = "txt2gr51"
        Me.txt2gr51.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr51.TabIndex = 15
        Me.txt2gr51.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 33)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(268, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "1 кв.  2 кв.  3 кв.  4 кв."
        '
        'txt2gr74
        '
        Me.txt2gr74.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr74.Location = New System.Drawing.Point(214, 100)
        Me.txt2gr74.Name = "txt2gr74"
        Me.txt2gr74.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr74.TabIndex = 26
        Me.txt2gr74.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr74.Visible = False
        '
        'txt2gr73
        '
        Me.txt2gr73.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr73.Location = New System.Drawing.Point(144, 100)
        Me.txt2gr73.Name = "txt2gr73"
        Me.txt2gr73.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr73.TabIndex = 25
        Me.txt2gr73.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr73.Visible = False
        '
        'txt2gr72
        '
        Me.txt2gr72.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr72.Location = New System.Drawing.Point(74, 100)
        Me.txt2gr72.Name = "txt2gr72"
        Me.txt2gr72.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr72.TabIndex = 24
        Me.txt2gr72.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr72.Visible = False
        '
        'txt2gr71
        '
        Me.txt2gr71.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr71.Location = New System.Drawing.Point(4, 100)
        Me.txt2gr71.Name = "txt2gr71"
        Me.txt2gr71.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr71.TabIndex = 23
        Me.txt2gr71.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr71.Visible = False
        '
        'txt2gr64
        '
        Me.txt2gr64.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr64.Location = New System.Drawing.Point(214, 75)
        Me.txt2gr64.Name = "txt2gr64"
        Me.txt2gr64.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr64.TabIndex = 22
        Me.txt2gr64.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr64.Visible = False
        '
        'txt2gr63
        '
        Me.txt2gr63.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr63.Location = New System.Drawing.Point(144, 75)
        Me.txt2gr63.Name = "txt2gr63"
        Me.txt2gr63.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr63.TabIndex = 21
        Me.txt2gr63.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr63.Visible = False
        '
        'txt2gr62
        '
        Me.txt2gr62.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr62.Location = New System.Drawing.Point(74, 75)
        Me.txt2gr62.Name = "txt2gr62"
        Me.txt2gr62.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr62.TabIndex = 20
        Me.txt2gr62.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr62.Visible = False
        '
        'txt2gr61
        '
        Me.txt2gr61.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr61.Location = New System.Drawing.Point(4, 75)
        Me.txt2gr61.Name = "txt2gr61"
        Me.txt2gr61.Size = New System.Drawing.Size(70, 23)
        Me.txt2gr61.TabIndex = 19
        Me.txt2gr61.Tag = "Сума сплати за місяць (2 група)"
        Me.txt2gr61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt2gr61.Visible = False
        '
        'Gr3
        '
        Me.Gr3.Controls.Add(Me.cmbStavka)
        Me.Gr3.Controls.Add(Me.txt3gr92)
        Me.Gr3.Controls.Add(Me.txt3gr91)
        Me.Gr3.Controls.Add(Me.Label13)
        Me.Gr3.Controls.Add(Me.Label15)
        Me.Gr3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr3.ForeColor = System.Drawing.Color.Blue
        Me.Gr3.Location = New System.Drawing.Point(68, 150)
        Me.Gr3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr3.Name = "Gr3"
        Me.Gr3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr3.Size = New System.Drawing.Size(288, 70)
        Me.Gr3.TabIndex = 10
        Me.Gr3.TabStop = False
        Me.Gr3.Text = "3 група [5%]"
        '
        'cmbStavka
        '
        Me.cmbStavka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStavka.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbStavka.FormattingEnabled = True
        Me.cmbStavka.Items.AddRange(New Object() {"5%", "3%"})
        Me.cmbStavka.Location = New System.Drawing.Point(152, 42)
        Me.cmbStavka.Name = "cmbStavka"
        Me.cmbStavka.Size = New System.Drawing.Size(40, 24)
        Me.cmbStavka.TabIndex = 31
        Me.cmbStavka.TabStop = False
        '
        'txt3gr92
        '
        Me.txt3gr92.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3gr92.Location = New System.Drawing.Point(192, 42)
        Me.txt3gr92.Name = "txt3gr92"
        Me.txt3gr92.Size = New System.Drawing.Size(91, 23)
        Me.txt3gr92.TabIndex = 30
        Me.txt3gr92.Tag = "Дохід з початку року (3 група)"
        Me.txt3gr92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3gr91
        '
        Me.txt3gr91.BackColor = System.Drawing.SystemColors.Menu
        Me.txt3gr91.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3gr91.Location = New System.Drawing.Point(192, 17)
        Me.txt3gr91.Name = "txt3gr91"
        Me.txt3gr91.ReadOnly = True
        Me.txt3gr91.Size = New System.Drawing.Size(91, 23)
        Me.txt3gr91.TabIndex = 29
        Me.txt3gr91.Tag = "Дохід за попередній період (3 група) (автоматично з попереднього звіту)"
        Me.txt3gr91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(4, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 18)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "з початку року"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(4, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 18)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "попередній період"
        '
        'Gr4
        '
        Me.Gr4.Controls.Add(Me.txt4gr94)
        Me.Gr4.Controls.Add(Me.txt4gr99)
        Me.Gr4.Controls.Add(Me.txt4gr93)
        Me.Gr4.Controls.Add(Me.Label16)
        Me.Gr4.Controls.Add(Me.Label17)
        Me.Gr4.Controls.Add(Me.Label18)
        Me.Gr4.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr4.ForeColor = System.Drawing.Color.Maroon
        Me.Gr4.Location = New System.Drawing.Point(365, 150)
        Me.Gr4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr4.Name = "Gr4"
        Me.Gr4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr4.Size = New System.Drawing.Size(288, 95)
        Me.Gr4.TabIndex = 11
        Me.Gr4.TabStop = False
        Me.Gr4.Text = "Розрахунок податку"
        '
        'txt4gr94
        '
        Me.txt4gr94.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr94.Location = New System.Drawing.Point(192, 67)
        Me.txt4gr94.Name = "txt4gr94"
        Me.txt4gr94.Size = New System.Drawing.Size(91, 23)
        Me.txt4gr94.TabIndex = 33
        Me.txt4gr94.Tag = "Сума до сплати за квартал"
        Me.txt4gr94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr99
        '
        Me.txt4gr99.BackColor = System.Drawing.SystemColors.Window
        Me.txt4gr99.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr99.Location = New System.Drawing.Point(192, 17)
        Me.txt4gr99.Name = "txt4gr99"
        Me.txt4gr99.Size = New System.Drawing.Size(91, 23)
        Me.txt4gr99.TabIndex = 31
        Me.txt4gr99.Tag = "Сума податку з початку року"
        Me.txt4gr99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr93
        '
        Me.txt4gr93.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr93.Location = New System.Drawing.Point(192, 42)
        Me.txt4gr93.Name = "txt4gr93"
        Me.txt4gr93.ReadOnly = True
        Me.txt4gr93.Size = New System.Drawing.Size(91, 23)
        Me.txt4gr93.TabIndex = 32
        Me.txt4gr93.Tag = "Сума податку за попередній період"
        Me.txt4gr93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(4, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(158, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "звітний квартал"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(4, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(148, 18)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "з початку року"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(4, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(178, 18)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "попередній період"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 172)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 18)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Дохід:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(68, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 25)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(214, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(145, 25)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(360, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 25)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(506, 280)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(145, 25)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Gr5
        '
        Me.Gr5.Controls.Add(Me.txt5gr83)
        Me.Gr5.Controls.Add(Me.txt5gr84)
        Me.Gr5.Controls.Add(Me.Label7)
        Me.Gr5.Controls.Add(Me.Label10)
        Me.Gr5.Controls.Add(Me.txt5gr81)
        Me.Gr5.Controls.Add(Me.txt5gr82)
        Me.Gr5.Controls.Add(Me.Label22)
        Me.Gr5.Controls.Add(Me.Label23)
        Me.Gr5.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gr5.Location = New System.Drawing.Point(68, 280)
        Me.Gr5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr5.Name = "Gr5"
        Me.Gr5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr5.Size = New System.Drawing.Size(585, 69)
        Me.Gr5.TabIndex = 39
        Me.Gr5.TabStop = False
        Me.Gr5.Text = "Розрахунок уточнення"
        Me.Gr5.Visible = False
        '
        'txt5gr83
        '
        Me.txt5gr83.BackColor = System.Drawing.SystemColors.Window
        Me.txt5gr83.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5gr83.Location = New System.Drawing.Point(489, 17)
        Me.txt5gr83.Name = "txt5gr83"
        Me.txt5gr83.Size = New System.Drawing.Size(91, 23)
        Me.txt5gr83.TabIndex = 37
        Me.txt5gr83.Tag = "Штраф (3% від різниці)"
        Me.txt5gr83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5gr84
        '
        Me.txt5gr84.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5gr84.Location = New System.Drawing.Point(489, 42)
        Me.txt5gr84.Name = "txt5gr84"
        Me.txt5gr84.Size = New System.Drawing.Size(91, 23)
        Me.txt5gr84.TabIndex = 38
        Me.txt5gr84.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt5gr84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(301, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 18)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "сума штрафу (3%)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(301, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 18)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Сума пені"
        '
        'txt5gr81
        '
        Me.txt5gr81.BackColor = System.Drawing.SystemColors.Window
        Me.txt5gr81.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5gr81.Location = New System.Drawing.Point(192, 17)
        Me.txt5gr81.Name = "txt5gr81"
        Me.txt5gr81.Size = New System.Drawing.Size(91, 23)
        Me.txt5gr81.TabIndex = 35
        Me.txt5gr81.Tag = "Сума ЄП у звітному документі"
        Me.txt5gr81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt5gr82
        '
        Me.txt5gr82.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt5gr82.Location = New System.Drawing.Point(192, 42)
        Me.txt5gr82.Name = "txt5gr82"
        Me.txt5gr82.Size = New System.Drawing.Size(91, 23)
        Me.txt5gr82.TabIndex = 36
        Me.txt5gr82.Tag = "Уточнена сума ЄП"
        Me.txt5gr82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(4, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 18)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "сума ЄП у звіті"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(4, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 18)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Уточнена сума ЄП"
        '
        'cmbKVED
        '
        Me.cmbKVED.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKVED.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbKVED.FormattingEnabled = True
        Me.cmbKVED.Location = New System.Drawing.Point(68, 250)
        Me.cmbKVED.Name = "cmbKVED"
        Me.cmbKVED.Size = New System.Drawing.Size(581, 24)
        Me.cmbKVED.Sorted = True
        Me.cmbKVED.TabIndex = 40
        Me.cmbKVED.Tag = "Види діяльності"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 310)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(659, 22)
        Me.StatusStrip1.TabIndex = 41
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(176, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(69, 227)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(218, 18)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "Кількість працівників"
        '
        'txt3gr90
        '
        Me.txt3gr90.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt3gr90.Location = New System.Drawing.Point(296, 222)
        Me.txt3gr90.Name = "txt3gr90"
        Me.txt3gr90.Size = New System.Drawing.Size(55, 23)
        Me.txt3gr90.TabIndex = 43
        Me.txt3gr90.Tag = "Кількість найманих працівників"
        Me.txt3gr90.Text = "0"
        Me.txt3gr90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "3 міс."
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "2 міс."
        Me.Label3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "1 міс."
        Me.Label1.Visible = False
        '
        'chkKV
        '
        Me.chkKV.AutoSize = True
        Me.chkKV.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkKV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chkKV.Location = New System.Drawing.Point(562, 2)
        Me.chkKV.Name = "chkKV"
        Me.chkKV.Size = New System.Drawing.Size(97, 20)
        Me.chkKV.TabIndex = 45
        Me.chkKV.Text = "квартальні"
        Me.chkKV.UseVisualStyleBackColor = True
        '
        'J01033
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(659, 332)
        Me.Controls.Add(Me.chkKV)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txt3gr90)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cmbKVED)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Gr4)
        Me.Controls.Add(Me.Gr3)
        Me.Controls.Add(Me.Gr2)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "J01033"
        Me.Text = "FreeZvit - Декларація платника єдиного податку"
        Me.Gr1.ResumeLayout(False)
        Me.Gr1.PerformLayout()
        Me.Gr2.ResumeLayout(False)
        Me.Gr2.PerformLayout()
        Me.Gr3.ResumeLayout(False)
        Me.Gr3.PerformLayout()
        Me.Gr4.ResumeLayout(False)
        Me.Gr4.PerformLayout()
        Me.Gr5.ResumeLayout(False)
        Me.Gr5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTin As System.Windows.Forms.Label
    Friend WithEvents Gr1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents txt1gr11 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr14 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr13 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt1gr42 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr41 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt1gr12 As System.Windows.Forms.TextBox
    Friend WithEvents Gr2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt2gr44 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr43 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt2gr54 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr53 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr52 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr51 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Gr3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt3gr92 As System.Windows.Forms.TextBox
    Friend WithEvents txt3gr91 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Gr4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt4gr94 As System.Windows.Forms.TextBox
    Friend WithEvents txt4gr99 As System.Windows.Forms.TextBox
    Friend WithEvents txt4gr93 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Gr5 As System.Windows.Forms.GroupBox
    Friend WithEvents txt5gr81 As System.Windows.Forms.TextBox
    Friend WithEvents txt5gr82 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbKVED As System.Windows.Forms.ComboBox
    Friend WithEvents txt5gr83 As System.Windows.Forms.TextBox
    Friend WithEvents txt5gr84 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt3gr90 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt1gr34 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr33 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr32 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr31 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr24 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr23 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr22 As System.Windows.Forms.TextBox
    Friend WithEvents txt1gr21 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr74 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr73 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr72 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr71 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr64 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr63 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr62 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr61 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbStavka As System.Windows.Forms.ComboBox
    Friend WithEvents ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKV As System.Windows.Forms.CheckBox
End Class
