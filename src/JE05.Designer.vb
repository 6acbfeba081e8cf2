Partial Class JE05
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label()
        Me.Gr6 = New System.Windows.Forms.GroupBox()
        Me.txt605 = New System.Windows.Forms.TextBox()
        Me.txt604 = New System.Windows.Forms.TextBox()
        Me.txt603 = New System.Windows.Forms.TextBox()
        Me.txt602 = New System.Windows.Forms.TextBox()
        Me.txt601 = New System.Windows.Forms.TextBox()
        Me.wtxt604 = New System.Windows.Forms.MaskedTextBox()
        Me.wtxt605 = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.wtxt603 = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.wtxt602 = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Gr1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt713 = New System.Windows.Forms.TextBox()
        Me.txt701 = New System.Windows.Forms.TextBox()
        Me.txt712 = New System.Windows.Forms.TextBox()
        Me.txt702 = New System.Windows.Forms.TextBox()
        Me.txt711 = New System.Windows.Forms.TextBox()
        Me.txt703 = New System.Windows.Forms.TextBox()
        Me.txt710 = New System.Windows.Forms.TextBox()
        Me.txt704 = New System.Windows.Forms.TextBox()
        Me.txt709 = New System.Windows.Forms.TextBox()
        Me.txt705 = New System.Windows.Forms.TextBox()
        Me.txt708 = New System.Windows.Forms.TextBox()
        Me.txt706 = New System.Windows.Forms.TextBox()
        Me.txt707 = New System.Windows.Forms.TextBox()
        Me.txt113 = New System.Windows.Forms.TextBox()
        Me.txt112 = New System.Windows.Forms.TextBox()
        Me.txt111 = New System.Windows.Forms.TextBox()
        Me.txt110 = New System.Windows.Forms.TextBox()
        Me.txt109 = New System.Windows.Forms.TextBox()
        Me.txt108 = New System.Windows.Forms.TextBox()
        Me.txt107 = New System.Windows.Forms.TextBox()
        Me.txt106 = New System.Windows.Forms.TextBox()
        Me.txt105 = New System.Windows.Forms.TextBox()
        Me.txt104 = New System.Windows.Forms.TextBox()
        Me.txt103 = New System.Windows.Forms.TextBox()
        Me.txt102 = New System.Windows.Forms.TextBox()
        Me.txt101 = New System.Windows.Forms.TextBox()
        Me.Gr2 = New System.Windows.Forms.GroupBox()
        Me.chkBase = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt213 = New System.Windows.Forms.TextBox()
        Me.txt212 = New System.Windows.Forms.TextBox()
        Me.txt211 = New System.Windows.Forms.TextBox()
        Me.txt210 = New System.Windows.Forms.TextBox()
        Me.txt209 = New System.Windows.Forms.TextBox()
        Me.txt208 = New System.Windows.Forms.TextBox()
        Me.txt207 = New System.Windows.Forms.TextBox()
        Me.txt206 = New System.Windows.Forms.TextBox()
        Me.txt205 = New System.Windows.Forms.TextBox()
        Me.txt204 = New System.Windows.Forms.TextBox()
        Me.txt203 = New System.Windows.Forms.TextBox()
        Me.txt202 = New System.Windows.Forms.TextBox()
        Me.txt201 = New System.Windows.Forms.TextBox()
        Me.Gr3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt313 = New System.Windows.Forms.TextBox()
        Me.txt312 = New System.Windows.Forms.TextBox()
        Me.txt311 = New System.Windows.Forms.TextBox()
        Me.txt310 = New System.Windows.Forms.TextBox()
        Me.txt309 = New System.Windows.Forms.TextBox()
        Me.txt308 = New System.Windows.Forms.TextBox()
        Me.txt307 = New System.Windows.Forms.TextBox()
        Me.txt306 = New System.Windows.Forms.TextBox()
        Me.txt305 = New System.Windows.Forms.TextBox()
        Me.txt304 = New System.Windows.Forms.TextBox()
        Me.txt303 = New System.Windows.Forms.TextBox()
        Me.txt302 = New System.Windows.Forms.TextBox()
        Me.txt301 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gr4 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt413 = New System.Windows.Forms.TextBox()
        Me.txt412 = New System.Windows.Forms.TextBox()
        Me.txt411 = New System.Windows.Forms.TextBox()
        Me.txt410 = New System.Windows.Forms.TextBox()
        Me.txt409 = New System.Windows.Forms.TextBox()
        Me.txt408 = New System.Windows.Forms.TextBox()
        Me.txt407 = New System.Windows.Forms.TextBox()
        Me.txt406 = New System.Windows.Forms.TextBox()
        Me.txt405 = New System.Windows.Forms.TextBox()
        Me.txt404 = New System.Windows.Forms.TextBox()
        Me.txt403 = New System.Windows.Forms.TextBox()
        Me.txt402 = New System.Windows.Forms.TextBox()
        Me.txt401 = New System.Windows.Forms.TextBox()
        Me.Gr5 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt513 = New System.Windows.Forms.TextBox()
        Me.txt512 = New System.Windows.Forms.TextBox()
        Me.txt511 = New System.Windows.Forms.TextBox()
        Me.txt510 = New System.Windows.Forms.TextBox()
        Me.txt509 = New System.Windows.Forms.TextBox()
        Me.txt508 = New System.Windows.Forms.TextBox()
        Me.txt507 = New System.Windows.Forms.TextBox()
        Me.txt506 = New System.Windows.Forms.TextBox()
        Me.txt505 = New System.Windows.Forms.TextBox()
        Me.txt504 = New System.Windows.Forms.TextBox()
        Me.txt503 = New System.Windows.Forms.TextBox()
        Me.txt502 = New System.Windows.Forms.TextBox()
        Me.txt501 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Gr6.SuspendLayout()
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
        Me.lblTin.TabIndex = 3
        Me.lblTin.Text = "TIN - NAME"
        '
        'Gr6
        '
        Me.Gr6.Controls.Add(Me.txt605)
        Me.Gr6.Controls.Add(Me.txt604)
        Me.Gr6.Controls.Add(Me.txt603)
        Me.Gr6.Controls.Add(Me.txt602)
        Me.Gr6.Controls.Add(Me.txt601)
        Me.Gr6.Controls.Add(Me.wtxt604)
        Me.Gr6.Controls.Add(Me.wtxt605)
        Me.Gr6.Controls.Add(Me.Label6)
        Me.Gr6.Controls.Add(Me.Label5)
        Me.Gr6.Controls.Add(Me.Label4)
        Me.Gr6.Controls.Add(Me.Label3)
        Me.Gr6.Controls.Add(Me.Label2)
        Me.Gr6.Controls.Add(Me.wtxt603)
        Me.Gr6.Controls.Add(Me.CheckBox2)
        Me.Gr6.Controls.Add(Me.wtxt602)
        Me.Gr6.Controls.Add(Me.CheckBox1)
        Me.Gr6.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr6.Location = New System.Drawing.Point(560, 20)
        Me.Gr6.Name = "Gr6"
        Me.Gr6.Size = New System.Drawing.Size(185, 183)
        Me.Gr6.TabIndex = 4
        Me.Gr6.TabStop = False
        Me.Gr6.Text = "Договір ДСС"
        '
        'txt605
        '
        Me.txt605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt605.Location = New System.Drawing.Point(90, 155)
        Me.txt605.Name = "txt605"
        Me.txt605.Size = New System.Drawing.Size(90, 23)
        Me.txt605.TabIndex = 32
        Me.txt605.Tag = "Дата розірвання договору ДСС"
        Me.txt605.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt604
        '
        Me.txt604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt604.Location = New System.Drawing.Point(90, 130)
        Me.txt604.Name = "txt604"
        Me.txt604.Size = New System.Drawing.Size(90, 23)
        Me.txt604.TabIndex = 31
        Me.txt604.Tag = "Дата закінчення дії договору ДСС"
        Me.txt604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt603
        '
        Me.txt603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt603.Location = New System.Drawing.Point(90, 105)
        Me.txt603.Name = "txt603"
        Me.txt603.Size = New System.Drawing.Size(90, 23)
        Me.txt603.TabIndex = 30
        Me.txt603.Tag = "Дата початку дії договору ДСС"
        Me.txt603.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt602
        '
        Me.txt602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt602.Location = New System.Drawing.Point(90, 80)
        Me.txt602.Name = "txt602"
        Me.txt602.Size = New System.Drawing.Size(90, 23)
        Me.txt602.TabIndex = 29
        Me.txt602.Tag = "Дата укладання договору ДСС"
        Me.txt602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt601
        '
        Me.txt601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt601.Location = New System.Drawing.Point(90, 55)
        Me.txt601.Name = "txt601"
        Me.txt601.Size = New System.Drawing.Size(90, 23)
        Me.txt601.TabIndex = 20
        Me.txt601.Tag = "Номер договору добровільного соціального страхування"
        Me.txt601.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'wtxt604
        '
        Me.wtxt604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.wtxt604.Location = New System.Drawing.Point(90, 130)
        Me.wtxt604.Mask = "00/00/0000"
        Me.wtxt604.Name = "wtxt604"
        Me.wtxt604.Size = New System.Drawing.Size(90, 23)
        Me.wtxt604.TabIndex = 22
        Me.wtxt604.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wtxt604.ValidatingType = GetType(Date)
        '
        'wtxt605
        '
        Me.wtxt605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.wtxt605.Location = New System.Drawing.Point(90, 155)
        Me.wtxt605.Mask = "00/00/0000"
        Me.wtxt605.Name = "wtxt605"
        Me.wtxt605.Size = New System.Drawing.Size(90, 23)
        Me.wtxt605.TabIndex = 23
        Me.wtxt605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wtxt605.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(5, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 17)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "розірвано"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(5, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 17)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "кін. дії"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(5, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "поч. дії"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(5, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "укладено"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(5, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Номер"
        '
        'wtxt603
        '
        Me.wtxt603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.wtxt603.Location = New System.Drawing.Point(90, 105)
        Me.wtxt603.Mask = "00/00/0000"
        Me.wtxt603.Name = "wtxt603"
        Me.wtxt603.Size = New System.Drawing.Size(90, 23)
        Me.wtxt603.TabIndex = 21
        Me.wtxt603.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wtxt603.ValidatingType = GetType(Date)
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(10, 35)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(163, 21)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "від нещасних вип."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'wtxt602
        '
        Me.wtxt602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.wtxt602.Location = New System.Drawing.Point(90, 80)
        Me.wtxt602.Mask = "00/00/0000"
        Me.wtxt602.Name = "wtxt602"
        Me.wtxt602.Size = New System.Drawing.Size(90, 23)
        Me.wtxt602.TabIndex = 20
        Me.wtxt602.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wtxt602.ValidatingType = GetType(Date)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(10, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(163, 21)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "з тимчасової втр."
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Gr1
        '
        Me.Gr1.Controls.Add(Me.Label9)
        Me.Gr1.Controls.Add(Me.Label8)
        Me.Gr1.Controls.Add(Me.txt713)
        Me.Gr1.Controls.Add(Me.txt701)
        Me.Gr1.Controls.Add(Me.txt712)
        Me.Gr1.Controls.Add(Me.txt702)
        Me.Gr1.Controls.Add(Me.txt711)
        Me.Gr1.Controls.Add(Me.txt703)
        Me.Gr1.Controls.Add(Me.txt710)
        Me.Gr1.Controls.Add(Me.txt704)
        Me.Gr1.Controls.Add(Me.txt709)
        Me.Gr1.Controls.Add(Me.txt705)
        Me.Gr1.Controls.Add(Me.txt708)
        Me.Gr1.Controls.Add(Me.txt706)
        Me.Gr1.Controls.Add(Me.txt707)
        Me.Gr1.Controls.Add(Me.txt113)
        Me.Gr1.Controls.Add(Me.txt112)
        Me.Gr1.Controls.Add(Me.txt111)
        Me.Gr1.Controls.Add(Me.txt110)
        Me.Gr1.Controls.Add(Me.txt109)
        Me.Gr1.Controls.Add(Me.txt108)
        Me.Gr1.Controls.Add(Me.txt107)
        Me.Gr1.Controls.Add(Me.txt106)
        Me.Gr1.Controls.Add(Me.txt105)
        Me.Gr1.Controls.Add(Me.txt104)
        Me.Gr1.Controls.Add(Me.txt103)
        Me.Gr1.Controls.Add(Me.txt102)
        Me.Gr1.Controls.Add(Me.txt101)
        Me.Gr1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr1.Location = New System.Drawing.Point(30, 20)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Size = New System.Drawing.Size(175, 357)
        Me.Gr1.TabIndex = 21
        Me.Gr1.TabStop = False
        Me.Gr1.Text = "Загальна"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(90, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 14)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "База нарах."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Сума доходу"
        '
        'txt713
        '
        Me.txt713.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt713.Location = New System.Drawing.Point(91, 329)
        Me.txt713.Name = "txt713"
        Me.txt713.ReadOnly = True
        Me.txt713.Size = New System.Drawing.Size(80, 23)
        Me.txt713.TabIndex = 72
        Me.txt713.Tag = ""
        Me.txt713.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt701
        '
        Me.txt701.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt701.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt701.Location = New System.Drawing.Point(91, 40)
        Me.txt701.Name = "txt701"
        Me.txt701.Size = New System.Drawing.Size(80, 23)
        Me.txt701.TabIndex = 60
        Me.txt701.Tag = "Сума, на яку нараховується ЄСВ (для платників на загальній системі)"
        Me.txt701.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt712
        '
        Me.txt712.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt712.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt712.Location = New System.Drawing.Point(91, 305)
        Me.txt712.Name = "txt712"
        Me.txt712.Size = New System.Drawing.Size(80, 23)
        Me.txt712.TabIndex = 71
        Me.txt712.Tag = ""
        Me.txt712.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt702
        '
        Me.txt702.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt702.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt702.Location = New System.Drawing.Point(91, 64)
        Me.txt702.Name = "txt702"
        Me.txt702.Size = New System.Drawing.Size(80, 23)
        Me.txt702.TabIndex = 61
        Me.txt702.Tag = ""
        Me.txt702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt711
        '
        Me.txt711.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt711.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt711.Location = New System.Drawing.Point(91, 281)
        Me.txt711.Name = "txt711"
        Me.txt711.Size = New System.Drawing.Size(80, 23)
        Me.txt711.TabIndex = 70
        Me.txt711.Tag = ""
        Me.txt711.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt703
        '
        Me.txt703.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt703.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt703.Location = New System.Drawing.Point(91, 88)
        Me.txt703.Name = "txt703"
        Me.txt703.Size = New System.Drawing.Size(80, 23)
        Me.txt703.TabIndex = 62
        Me.txt703.Tag = ""
        Me.txt703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt710
        '
        Me.txt710.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt710.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt710.Location = New System.Drawing.Point(91, 257)
        Me.txt710.Name = "txt710"
        Me.txt710.Size = New System.Drawing.Size(80, 23)
        Me.txt710.TabIndex = 69
        Me.txt710.Tag = ""
        Me.txt710.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt704
        '
        Me.txt704.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt704.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt704.Location = New System.Drawing.Point(91, 113)
        Me.txt704.Name = "txt704"
        Me.txt704.Size = New System.Drawing.Size(80, 23)
        Me.txt704.TabIndex = 63
        Me.txt704.Tag = ""
        Me.txt704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt709
        '
        Me.txt709.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt709.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt709.Location = New System.Drawing.Point(91, 233)
        Me.txt709.Name = "txt709"
        Me.txt709.Size = New System.Drawing.Size(80, 23)
        Me.txt709.TabIndex = 68
        Me.txt709.Tag = ""
        Me.txt709.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt705
        '
        Me.txt705.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt705.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt705.Location = New System.Drawing.Point(91, 137)
        Me.txt705.Name = "txt705"
        Me.txt705.Size = New System.Drawing.Size(80, 23)
        Me.txt705.TabIndex = 64
        Me.txt705.Tag = ""
        Me.txt705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt708
        '
        Me.txt708.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt708.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt708.Location = New System.Drawing.Point(91, 209)
        Me.txt708.Name = "txt708"
        Me.txt708.Size = New System.Drawing.Size(80, 23)
        Me.txt708.TabIndex = 67
        Me.txt708.Tag = ""
        Me.txt708.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt706
        '
        Me.txt706.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt706.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt706.Location = New System.Drawing.Point(91, 161)
        Me.txt706.Name = "txt706"
        Me.txt706.Size = New System.Drawing.Size(80, 23)
        Me.txt706.TabIndex = 65
        Me.txt706.Tag = ""
        Me.txt706.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt707
        '
        Me.txt707.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt707.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt707.Location = New System.Drawing.Point(91, 185)
        Me.txt707.Name = "txt707"
        Me.txt707.Size = New System.Drawing.Size(80, 23)
        Me.txt707.TabIndex = 66
        Me.txt707.Tag = ""
        Me.txt707.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt113
        '
        Me.txt113.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt113.Location = New System.Drawing.Point(5, 329)
        Me.txt113.Name = "txt113"
        Me.txt113.ReadOnly = True
        Me.txt113.Size = New System.Drawing.Size(80, 23)
        Me.txt113.TabIndex = 33
        Me.txt113.Tag = ""
        Me.txt113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt112
        '
        Me.txt112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt112.Location = New System.Drawing.Point(5, 305)
        Me.txt112.Name = "txt112"
        Me.txt112.Size = New System.Drawing.Size(80, 23)
        Me.txt112.TabIndex = 32
        Me.txt112.Tag = ""
        Me.txt112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt111
        '
        Me.txt111.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt111.Location = New System.Drawing.Point(5, 281)
        Me.txt111.Name = "txt111"
        Me.txt111.Size = New System.Drawing.Size(80, 23)
        Me.txt111.TabIndex = 31
        Me.txt111.Tag = ""
        Me.txt111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt110
        '
        Me.txt110.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt110.Location = New System.Drawing.Point(5, 257)
        Me.txt110.Name = "txt110"
        Me.txt110.Size = New System.Drawing.Size(80, 23)
        Me.txt110.TabIndex = 30
        Me.txt110.Tag = ""
        Me.txt110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt109
        '
        Me.txt109.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt109.Location = New System.Drawing.Point(5, 233)
        Me.txt109.Name = "txt109"
        Me.txt109.Size = New System.Drawing.Size(80, 23)
        Me.txt109.TabIndex = 29
        Me.txt109.Tag = ""
        Me.txt109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt108
        '
        Me.txt108.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt108.Location = New System.Drawing.Point(5, 209)
        Me.txt108.Name = "txt108"
        Me.txt108.Size = New System.Drawing.Size(80, 23)
        Me.txt108.TabIndex = 28
        Me.txt108.Tag = ""
        Me.txt108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt107
        '
        Me.txt107.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt107.Location = New System.Drawing.Point(5, 185)
        Me.txt107.Name = "txt107"
        Me.txt107.Size = New System.Drawing.Size(80, 23)
        Me.txt107.TabIndex = 27
        Me.txt107.Tag = ""
        Me.txt107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt106
        '
        Me.txt106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt106.Location = New System.Drawing.Point(5, 161)
        Me.txt106.Name = "txt106"
        Me.txt106.Size = New System.Drawing.Size(80, 23)
        Me.txt106.TabIndex = 26
        Me.txt106.Tag = ""
        Me.txt106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt105
        '
        Me.txt105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt105.Location = New System.Drawing.Point(5, 137)
        Me.txt105.Name = "txt105"
        Me.txt105.Size = New System.Drawing.Size(80, 23)
        Me.txt105.TabIndex = 25
        Me.txt105.Tag = ""
        Me.txt105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt104
        '
        Me.txt104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt104.Location = New System.Drawing.Point(5, 113)
        Me.txt104.Name = "txt104"
        Me.txt104.Size = New System.Drawing.Size(80, 23)
        Me.txt104.TabIndex = 24
        Me.txt104.Tag = ""
        Me.txt104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt103
        '
        Me.txt103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt103.Location = New System.Drawing.Point(5, 88)
        Me.txt103.Name = "txt103"
        Me.txt103.Size = New System.Drawing.Size(80, 23)
        Me.txt103.TabIndex = 23
        Me.txt103.Tag = ""
        Me.txt103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt102
        '
        Me.txt102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt102.Location = New System.Drawing.Point(5, 64)
        Me.txt102.Name = "txt102"
        Me.txt102.Size = New System.Drawing.Size(80, 23)
        Me.txt102.TabIndex = 22
        Me.txt102.Tag = ""
        Me.txt102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt101
        '
        Me.txt101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt101.Location = New System.Drawing.Point(5, 40)
        Me.txt101.Name = "txt101"
        Me.txt101.Size = New System.Drawing.Size(80, 23)
        Me.txt101.TabIndex = 21
        Me.txt101.Tag = "Дохід за місяць для платників на загальній системі оподаткування (таблиця 1)"
        Me.txt101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr2
        '
        Me.Gr2.Controls.Add(Me.chkBase)
        Me.Gr2.Controls.Add(Me.Label10)
        Me.Gr2.Controls.Add(Me.txt213)
        Me.Gr2.Controls.Add(Me.txt212)
        Me.Gr2.Controls.Add(Me.txt211)
        Me.Gr2.Controls.Add(Me.txt210)
        Me.Gr2.Controls.Add(Me.txt209)
        Me.Gr2.Controls.Add(Me.txt208)
        Me.Gr2.Controls.Add(Me.txt207)
        Me.Gr2.Controls.Add(Me.txt206)
        Me.Gr2.Controls.Add(Me.txt205)
        Me.Gr2.Controls.Add(Me.txt204)
        Me.Gr2.Controls.Add(Me.txt203)
        Me.Gr2.Controls.Add(Me.txt202)
        Me.Gr2.Controls.Add(Me.txt201)
        Me.Gr2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr2.Location = New System.Drawing.Point(210, 20)
        Me.Gr2.Name = "Gr2"
        Me.Gr2.Size = New System.Drawing.Size(90, 357)
        Me.Gr2.TabIndex = 22
        Me.Gr2.TabStop = False
        Me.Gr2.Text = "Єдиний"
        '
        'chkBase
        '
        Me.chkBase.AutoSize = True
        Me.chkBase.Font = New System.Drawing.Font("Courier New", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkBase.Location = New System.Drawing.Point(42, 22)
        Me.chkBase.Name = "chkBase"
        Me.chkBase.Size = New System.Drawing.Size(42, 16)
        Me.chkBase.TabIndex = 76
        Me.chkBase.Text = "0.5"
        Me.chkBase.UseVisualStyleBackColor = True
        Me.chkBase.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 14)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "База нарах"
        '
        'txt213
        '
        Me.txt213.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt213.Location = New System.Drawing.Point(5, 329)
        Me.txt213.Name = "txt213"
        Me.txt213.ReadOnly = True
        Me.txt213.Size = New System.Drawing.Size(80, 23)
        Me.txt213.TabIndex = 46
        Me.txt213.Tag = ""
        Me.txt213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt212
        '
        Me.txt212.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt212.Location = New System.Drawing.Point(5, 305)
        Me.txt212.Name = "txt212"
        Me.txt212.Size = New System.Drawing.Size(80, 23)
        Me.txt212.TabIndex = 45
        Me.txt212.Tag = ""
        Me.txt212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt211
        '
        Me.txt211.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt211.Location = New System.Drawing.Point(5, 281)
        Me.txt211.Name = "txt211"
        Me.txt211.Size = New System.Drawing.Size(80, 23)
        Me.txt211.TabIndex = 44
        Me.txt211.Tag = ""
        Me.txt211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt210
        '
        Me.txt210.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt210.Location = New System.Drawing.Point(5, 257)
        Me.txt210.Name = "txt210"
        Me.txt210.Size = New System.Drawing.Size(80, 23)
        Me.txt210.TabIndex = 43
        Me.txt210.Tag = ""
        Me.txt210.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt209
        '
        Me.txt209.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt209.Location = New System.Drawing.Point(5, 233)
        Me.txt209.Name = "txt209"
        Me.txt209.Size = New System.Drawing.Size(80, 23)
        Me.txt209.TabIndex = 42
        Me.txt209.Tag = ""
        Me.txt209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt208
        '
        Me.txt208.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt208.Location = New System.Drawing.Point(5, 209)
        Me.txt208.Name = "txt208"
        Me.txt208.Size = New System.Drawing.Size(80, 23)
        Me.txt208.TabIndex = 41
        Me.txt208.Tag = ""
        Me.txt208.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt207
        '
        Me.txt207.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt207.Location = New System.Drawing.Point(5, 185)
        Me.txt207.Name = "txt207"
        Me.txt207.Size = New System.Drawing.Size(80, 23)
        Me.txt207.TabIndex = 40
        Me.txt207.Tag = ""
        Me.txt207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt206
        '
        Me.txt206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt206.Location = New System.Drawing.Point(5, 161)
        Me.txt206.Name = "txt206"
        Me.txt206.Size = New System.Drawing.Size(80, 23)
        Me.txt206.TabIndex = 39
        Me.txt206.Tag = ""
        Me.txt206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt205
        '
        Me.txt205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt205.Location = New System.Drawing.Point(5, 137)
        Me.txt205.Name = "txt205"
        Me.txt205.Size = New System.Drawing.Size(80, 23)
        Me.txt205.TabIndex = 38
        Me.txt205.Tag = ""
        Me.txt205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt204
        '
        Me.txt204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt204.Location = New System.Drawing.Point(5, 113)
        Me.txt204.Name = "txt204"
        Me.txt204.Size = New System.Drawing.Size(80, 23)
        Me.txt204.TabIndex = 37
        Me.txt204.Tag = ""
        Me.txt204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt203
        '
        Me.txt203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt203.Location = New System.Drawing.Point(5, 88)
        Me.txt203.Name = "txt203"
        Me.txt203.Size = New System.Drawing.Size(80, 23)
        Me.txt203.TabIndex = 36
        Me.txt203.Tag = ""
        Me.txt203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt202
        '
        Me.txt202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt202.Location = New System.Drawing.Point(5, 64)
        Me.txt202.Name = "txt202"
        Me.txt202.Size = New System.Drawing.Size(80, 23)
        Me.txt202.TabIndex = 35
        Me.txt202.Tag = ""
        Me.txt202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt201
        '
        Me.txt201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt201.Location = New System.Drawing.Point(5, 40)
        Me.txt201.Name = "txt201"
        Me.txt201.Size = New System.Drawing.Size(80, 23)
        Me.txt201.TabIndex = 34
        Me.txt201.Tag = "Сума, на яку нараховується ЄСВ (для платників Єдиного податку) (таблиця 2)"
        Me.txt201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr3
        '
        Me.Gr3.Controls.Add(Me.Label11)
        Me.Gr3.Controls.Add(Me.txt313)
        Me.Gr3.Controls.Add(Me.txt312)
        Me.Gr3.Controls.Add(Me.txt311)
        Me.Gr3.Controls.Add(Me.txt310)
        Me.Gr3.Controls.Add(Me.txt309)
        Me.Gr3.Controls.Add(Me.txt308)
        Me.Gr3.Controls.Add(Me.txt307)
        Me.Gr3.Controls.Add(Me.txt306)
        Me.Gr3.Controls.Add(Me.txt305)
        Me.Gr3.Controls.Add(Me.txt304)
        Me.Gr3.Controls.Add(Me.txt303)
        Me.Gr3.Controls.Add(Me.txt302)
        Me.Gr3.Controls.Add(Me.txt301)
        Me.Gr3.Location = New System.Drawing.Point(305, 20)
        Me.Gr3.Name = "Gr3"
        Me.Gr3.Size = New System.Drawing.Size(60, 357)
        Me.Gr3.TabIndex = 23
        Me.Gr3.TabStop = False
        Me.Gr3.Text = "%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "Ставка"
        '
        'txt313
        '
        Me.txt313.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt313.Location = New System.Drawing.Point(5, 329)
        Me.txt313.Name = "txt313"
        Me.txt313.ReadOnly = True
        Me.txt313.Size = New System.Drawing.Size(50, 23)
        Me.txt313.TabIndex = 46
        Me.txt313.Tag = ""
        Me.txt313.Text = "x"
        Me.txt313.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt312
        '
        Me.txt312.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt312.Location = New System.Drawing.Point(5, 305)
        Me.txt312.Name = "txt312"
        Me.txt312.ReadOnly = True
        Me.txt312.Size = New System.Drawing.Size(50, 23)
        Me.txt312.TabIndex = 45
        Me.txt312.Tag = ""
        Me.txt312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt311
        '
        Me.txt311.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt311.Location = New System.Drawing.Point(5, 281)
        Me.txt311.Name = "txt311"
        Me.txt311.ReadOnly = True
        Me.txt311.Size = New System.Drawing.Size(50, 23)
        Me.txt311.TabIndex = 44
        Me.txt311.Tag = ""
        Me.txt311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt310
        '
        Me.txt310.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt310.Location = New System.Drawing.Point(5, 257)
        Me.txt310.Name = "txt310"
        Me.txt310.ReadOnly = True
        Me.txt310.Size = New System.Drawing.Size(50, 23)
        Me.txt310.TabIndex = 43
        Me.txt310.Tag = ""
        Me.txt310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt309
        '
        Me.txt309.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt309.Location = New System.Drawing.Point(5, 233)
        Me.txt309.Name = "txt309"
        Me.txt309.ReadOnly = True
        Me.txt309.Size = New System.Drawing.Size(50, 23)
        Me.txt309.TabIndex = 42
        Me.txt309.Tag = ""
        Me.txt309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt308
        '
        Me.txt308.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt308.Location = New System.Drawing.Point(5, 209)
        Me.txt308.Name = "txt308"
        Me.txt308.ReadOnly = True
        Me.txt308.Size = New System.Drawing.Size(50, 23)
        Me.txt308.TabIndex = 41
        Me.txt308.Tag = ""
        Me.txt308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt307
        '
        Me.txt307.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt307.Location = New System.Drawing.Point(5, 185)
        Me.txt307.Name = "txt307"
        Me.txt307.ReadOnly = True
        Me.txt307.Size = New System.Drawing.Size(50, 23)
        Me.txt307.TabIndex = 40
        Me.txt307.Tag = ""
        Me.txt307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt306
        '
        Me.txt306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt306.Location = New System.Drawing.Point(5, 161)
        Me.txt306.Name = "txt306"
        Me.txt306.ReadOnly = True
        Me.txt306.Size = New System.Drawing.Size(50, 23)
        Me.txt306.TabIndex = 39
        Me.txt306.Tag = ""
        Me.txt306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt305
        '
        Me.txt305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt305.Location = New System.Drawing.Point(5, 137)
        Me.txt305.Name = "txt305"
        Me.txt305.ReadOnly = True
        Me.txt305.Size = New System.Drawing.Size(50, 23)
        Me.txt305.TabIndex = 38
        Me.txt305.Tag = ""
        Me.txt305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt304
        '
        Me.txt304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt304.Location = New System.Drawing.Point(5, 113)
        Me.txt304.Name = "txt304"
        Me.txt304.ReadOnly = True
        Me.txt304.Size = New System.Drawing.Size(50, 23)
        Me.txt304.TabIndex = 37
        Me.txt304.Tag = ""
        Me.txt304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt303
        '
        Me.txt303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt303.Location = New System.Drawing.Point(5, 88)
        Me.txt303.Name = "txt303"
        Me.txt303.ReadOnly = True
        Me.txt303.Size = New System.Drawing.Size(50, 23)
        Me.txt303.TabIndex = 36
        Me.txt303.Tag = ""
        Me.txt303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt302
        '
        Me.txt302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt302.Location = New System.Drawing.Point(5, 64)
        Me.txt302.Name = "txt302"
        Me.txt302.ReadOnly = True
        Me.txt302.Size = New System.Drawing.Size(50, 23)
        Me.txt302.TabIndex = 35
        Me.txt302.Tag = ""
        Me.txt302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt301
        '
        Me.txt301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt301.Location = New System.Drawing.Point(5, 40)
        Me.txt301.Name = "txt301"
        Me.txt301.ReadOnly = True
        Me.txt301.Size = New System.Drawing.Size(50, 23)
        Me.txt301.TabIndex = 34
        Me.txt301.Tag = "Відсоток нарахування ЕСВ з урахуванням договору ДСС"
        Me.txt301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 15.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 288)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gr4
        '
        Me.Gr4.Controls.Add(Me.Label12)
        Me.Gr4.Controls.Add(Me.txt413)
        Me.Gr4.Controls.Add(Me.txt412)
        Me.Gr4.Controls.Add(Me.txt411)
        Me.Gr4.Controls.Add(Me.txt410)
        Me.Gr4.Controls.Add(Me.txt409)
        Me.Gr4.Controls.Add(Me.txt408)
        Me.Gr4.Controls.Add(Me.txt407)
        Me.Gr4.Controls.Add(Me.txt406)
        Me.Gr4.Controls.Add(Me.txt405)
        Me.Gr4.Controls.Add(Me.txt404)
        Me.Gr4.Controls.Add(Me.txt403)
        Me.Gr4.Controls.Add(Me.txt402)
        Me.Gr4.Controls.Add(Me.txt401)
        Me.Gr4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr4.Location = New System.Drawing.Point(370, 20)
        Me.Gr4.Name = "Gr4"
        Me.Gr4.Size = New System.Drawing.Size(90, 357)
        Me.Gr4.TabIndex = 25
        Me.Gr4.TabStop = False
        Me.Gr4.Text = "Сума ЄСВ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 14)
        Me.Label12.TabIndex = 76
        Me.Label12.Text = "До сплати"
        '
        'txt413
        '
        Me.txt413.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt413.Location = New System.Drawing.Point(5, 329)
        Me.txt413.Name = "txt413"
        Me.txt413.ReadOnly = True
        Me.txt413.Size = New System.Drawing.Size(80, 23)
        Me.txt413.TabIndex = 46
        Me.txt413.Tag = ""
        Me.txt413.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt412
        '
        Me.txt412.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt412.Location = New System.Drawing.Point(5, 305)
        Me.txt412.Name = "txt412"
        Me.txt412.ReadOnly = True
        Me.txt412.Size = New System.Drawing.Size(80, 23)
        Me.txt412.TabIndex = 45
        Me.txt412.Tag = ""
        Me.txt412.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt411
        '
        Me.txt411.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt411.Location = New System.Drawing.Point(5, 281)
        Me.txt411.Name = "txt411"
        Me.txt411.ReadOnly = True
        Me.txt411.Size = New System.Drawing.Size(80, 23)
        Me.txt411.TabIndex = 44
        Me.txt411.Tag = ""
        Me.txt411.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt410
        '
        Me.txt410.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt410.Location = New System.Drawing.Point(5, 257)
        Me.txt410.Name = "txt410"
        Me.txt410.ReadOnly = True
        Me.txt410.Size = New System.Drawing.Size(80, 23)
        Me.txt410.TabIndex = 43
        Me.txt410.Tag = ""
        Me.txt410.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt409
        '
        Me.txt409.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt409.Location = New System.Drawing.Point(5, 233)
        Me.txt409.Name = "txt409"
        Me.txt409.ReadOnly = True
        Me.txt409.Size = New System.Drawing.Size(80, 23)
        Me.txt409.TabIndex = 42
        Me.txt409.Tag = ""
        Me.txt409.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt408
        '
        Me.txt408.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt408.Location = New System.Drawing.Point(5, 209)
        Me.txt408.Name = "txt408"
        Me.txt408.ReadOnly = True
        Me.txt408.Size = New System.Drawing.Size(80, 23)
        Me.txt408.TabIndex = 41
        Me.txt408.Tag = ""
        Me.txt408.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt407
        '
        Me.txt407.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt407.Location = New System.Drawing.Point(5, 185)
        Me.txt407.Name = "txt407"
        Me.txt407.ReadOnly = True
        Me.txt407.Size = New System.Drawing.Size(80, 23)
        Me.txt407.TabIndex = 40
        Me.txt407.Tag = ""
        Me.txt407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt406
        '
        Me.txt406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt406.Location = New System.Drawing.Point(5, 161)
        Me.txt406.Name = "txt406"
        Me.txt406.ReadOnly = True
        Me.txt406.Size = New System.Drawing.Size(80, 23)
        Me.txt406.TabIndex = 39
        Me.txt406.Tag = ""
        Me.txt406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt405
        '
        Me.txt405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt405.Location = New System.Drawing.Point(5, 137)
        Me.txt405.Name = "txt405"
        Me.txt405.ReadOnly = True
        Me.txt405.Size = New System.Drawing.Size(80, 23)
        Me.txt405.TabIndex = 38
        Me.txt405.Tag = ""
        Me.txt405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt404
        '
        Me.txt404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt404.Location = New System.Drawing.Point(5, 113)
        Me.txt404.Name = "txt404"
        Me.txt404.ReadOnly = True
        Me.txt404.Size = New System.Drawing.Size(80, 23)
        Me.txt404.TabIndex = 37
        Me.txt404.Tag = ""
        Me.txt404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt403
        '
        Me.txt403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt403.Location = New System.Drawing.Point(5, 88)
        Me.txt403.Name = "txt403"
        Me.txt403.ReadOnly = True
        Me.txt403.Size = New System.Drawing.Size(80, 23)
        Me.txt403.TabIndex = 36
        Me.txt403.Tag = ""
        Me.txt403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt402
        '
        Me.txt402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt402.Location = New System.Drawing.Point(5, 64)
        Me.txt402.Name = "txt402"
        Me.txt402.ReadOnly = True
        Me.txt402.Size = New System.Drawing.Size(80, 23)
        Me.txt402.TabIndex = 35
        Me.txt402.Tag = ""
        Me.txt402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt401
        '
        Me.txt401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt401.Location = New System.Drawing.Point(5, 40)
        Me.txt401.Name = "txt401"
        Me.txt401.ReadOnly = True
        Me.txt401.Size = New System.Drawing.Size(80, 23)
        Me.txt401.TabIndex = 34
        Me.txt401.Tag = "Нараховано ЄСВ"
        Me.txt401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr5
        '
        Me.Gr5.Controls.Add(Me.Label13)
        Me.Gr5.Controls.Add(Me.txt513)
        Me.Gr5.Controls.Add(Me.txt512)
        Me.Gr5.Controls.Add(Me.txt511)
        Me.Gr5.Controls.Add(Me.txt510)
        Me.Gr5.Controls.Add(Me.txt509)
        Me.Gr5.Controls.Add(Me.txt508)
        Me.Gr5.Controls.Add(Me.txt507)
        Me.Gr5.Controls.Add(Me.txt506)
        Me.Gr5.Controls.Add(Me.txt505)
        Me.Gr5.Controls.Add(Me.txt504)
        Me.Gr5.Controls.Add(Me.txt503)
        Me.Gr5.Controls.Add(Me.txt502)
        Me.Gr5.Controls.Add(Me.txt501)
        Me.Gr5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr5.Location = New System.Drawing.Point(465, 20)
        Me.Gr5.Name = "Gr5"
        Me.Gr5.Size = New System.Drawing.Size(90, 357)
        Me.Gr5.TabIndex = 26
        Me.Gr5.TabStop = False
        Me.Gr5.Text = "Доплата"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "(додаток 6)"
        '
        'txt513
        '
        Me.txt513.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt513.Location = New System.Drawing.Point(5, 329)
        Me.txt513.Name = "txt513"
        Me.txt513.ReadOnly = True
        Me.txt513.Size = New System.Drawing.Size(80, 23)
        Me.txt513.TabIndex = 46
        Me.txt513.Tag = ""
        Me.txt513.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt512
        '
        Me.txt512.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt512.Location = New System.Drawing.Point(5, 305)
        Me.txt512.Name = "txt512"
        Me.txt512.ReadOnly = True
        Me.txt512.Size = New System.Drawing.Size(80, 23)
        Me.txt512.TabIndex = 45
        Me.txt512.Tag = ""
        Me.txt512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt511
        '
        Me.txt511.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt511.Location = New System.Drawing.Point(5, 281)
        Me.txt511.Name = "txt511"
        Me.txt511.ReadOnly = True
        Me.txt511.Size = New System.Drawing.Size(80, 23)
        Me.txt511.TabIndex = 44
        Me.txt511.Tag = ""
        Me.txt511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt510
        '
        Me.txt510.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt510.Location = New System.Drawing.Point(5, 257)
        Me.txt510.Name = "txt510"
        Me.txt510.ReadOnly = True
        Me.txt510.Size = New System.Drawing.Size(80, 23)
        Me.txt510.TabIndex = 43
        Me.txt510.Tag = ""
        Me.txt510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt509
        '
        Me.txt509.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt509.Location = New System.Drawing.Point(5, 233)
        Me.txt509.Name = "txt509"
        Me.txt509.ReadOnly = True
        Me.txt509.Size = New System.Drawing.Size(80, 23)
        Me.txt509.TabIndex = 42
        Me.txt509.Tag = ""
        Me.txt509.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt508
        '
        Me.txt508.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt508.Location = New System.Drawing.Point(5, 209)
        Me.txt508.Name = "txt508"
        Me.txt508.ReadOnly = True
        Me.txt508.Size = New System.Drawing.Size(80, 23)
        Me.txt508.TabIndex = 41
        Me.txt508.Tag = ""
        Me.txt508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt507
        '
        Me.txt507.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt507.Location = New System.Drawing.Point(5, 185)
        Me.txt507.Name = "txt507"
        Me.txt507.ReadOnly = True
        Me.txt507.Size = New System.Drawing.Size(80, 23)
        Me.txt507.TabIndex = 40
        Me.txt507.Tag = ""
        Me.txt507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt506
        '
        Me.txt506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt506.Location = New System.Drawing.Point(5, 161)
        Me.txt506.Name = "txt506"
        Me.txt506.ReadOnly = True
        Me.txt506.Size = New System.Drawing.Size(80, 23)
        Me.txt506.TabIndex = 39
        Me.txt506.Tag = ""
        Me.txt506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt505
        '
        Me.txt505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt505.Location = New System.Drawing.Point(5, 137)
        Me.txt505.Name = "txt505"
        Me.txt505.ReadOnly = True
        Me.txt505.Size = New System.Drawing.Size(80, 23)
        Me.txt505.TabIndex = 38
        Me.txt505.Tag = ""
        Me.txt505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt504
        '
        Me.txt504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt504.Location = New System.Drawing.Point(5, 113)
        Me.txt504.Name = "txt504"
        Me.txt504.ReadOnly = True
        Me.txt504.Size = New System.Drawing.Size(80, 23)
        Me.txt504.TabIndex = 37
        Me.txt504.Tag = ""
        Me.txt504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt503
        '
        Me.txt503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt503.Location = New System.Drawing.Point(5, 88)
        Me.txt503.Name = "txt503"
        Me.txt503.ReadOnly = True
        Me.txt503.Size = New System.Drawing.Size(80, 23)
        Me.txt503.TabIndex = 36
        Me.txt503.Tag = ""
        Me.txt503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt502
        '
        Me.txt502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt502.Location = New System.Drawing.Point(5, 64)
        Me.txt502.Name = "txt502"
        Me.txt502.ReadOnly = True
        Me.txt502.Size = New System.Drawing.Size(80, 23)
        Me.txt502.TabIndex = 35
        Me.txt502.Tag = ""
        Me.txt502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt501
        '
        Me.txt501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt501.Location = New System.Drawing.Point(5, 40)
        Me.txt501.Name = "txt501"
        Me.txt501.ReadOnly = True
        Me.txt501.Size = New System.Drawing.Size(80, 23)
        Me.txt501.TabIndex = 34
        Me.txt501.Tag = "Доплата до мінімального внеску ( таблиця 3 додатка 6)"
        Me.txt501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(560, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(185, 28)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(560, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(185, 28)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(560, 234)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(185, 28)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Сформувати файл - Дод.5"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button5.Location = New System.Drawing.Point(560, 292)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(185, 28)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "Сформувати файл - Дод.6"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(560, 263)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(185, 28)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Друк - дод.5"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button6.Location = New System.Drawing.Point(560, 321)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(185, 28)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "Друк - Дод.6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 410)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(749, 22)
        Me.StatusStrip1.TabIndex = 33
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel1.Text = "..."
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RB1.Location = New System.Drawing.Point(32, 18)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(178, 21)
        Me.RB1.TabIndex = 35
        Me.RB1.TabStop = True
        Me.RB1.Text = "Загальна сист. (т1)"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Checked = True
        Me.RB2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RB2.Location = New System.Drawing.Point(212, 18)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(82, 21)
        Me.RB2.TabIndex = 49
        Me.RB2.TabStop = True
        Me.RB2.Text = "ЄП (т2)"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Items.AddRange(New Object() {"наукової", "літературної", "артистичної", "художньої", "освітньої", "викладацької", "медичної", "адвокатської", "нотаріальної", "іншої юридичної", "релігійної"})
        Me.cmbType.Location = New System.Drawing.Point(560, 380)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(184, 26)
        Me.cmbType.TabIndex = 50
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(105, 385)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 18)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "одержано дохід безпосередньо від діяльності:"
        '
        'JE05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(749, 432)
        Me.Controls.Add(Me.RB1)
        Me.Controls.Add(Me.RB2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.Gr4)
        Me.Controls.Add(Me.Gr3)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Gr2)
        Me.Controls.Add(Me.Gr6)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbType)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "JE05"
        Me.Text = "FreeZvit - ЄСВ. Річна. Додаток 5"
        Me.Gr6.ResumeLayout(False)
        Me.Gr6.PerformLayout()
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
End Class
