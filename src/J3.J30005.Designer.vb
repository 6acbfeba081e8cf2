Partial Class J30005
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label
        Me.Gr1 = New System.Windows.Forms.GroupBox
        Me.sh6 = New System.Windows.Forms.TextBox
        Me.sh5 = New System.Windows.Forms.TextBox
        Me.sh4 = New System.Windows.Forms.TextBox
        Me.sh3 = New System.Windows.Forms.TextBox
        Me.sh2 = New System.Windows.Forms.TextBox
        Me.sh1 = New System.Windows.Forms.TextBox
        Me.txt513 = New System.Windows.Forms.TextBox
        Me.txt512 = New System.Windows.Forms.TextBox
        Me.txt511 = New System.Windows.Forms.TextBox
        Me.txt510 = New System.Windows.Forms.TextBox
        Me.txt509 = New System.Windows.Forms.TextBox
        Me.txt508 = New System.Windows.Forms.TextBox
        Me.txt507 = New System.Windows.Forms.TextBox
        Me.txt506 = New System.Windows.Forms.TextBox
        Me.txt505 = New System.Windows.Forms.TextBox
        Me.txt504 = New System.Windows.Forms.TextBox
        Me.txt503 = New System.Windows.Forms.TextBox
        Me.txt502 = New System.Windows.Forms.TextBox
        Me.txt501 = New System.Windows.Forms.TextBox
        Me.txt413 = New System.Windows.Forms.TextBox
        Me.txt412 = New System.Windows.Forms.TextBox
        Me.txt411 = New System.Windows.Forms.TextBox
        Me.txt410 = New System.Windows.Forms.TextBox
        Me.txt409 = New System.Windows.Forms.TextBox
        Me.txt408 = New System.Windows.Forms.TextBox
        Me.txt407 = New System.Windows.Forms.TextBox
        Me.txt406 = New System.Windows.Forms.TextBox
        Me.txt405 = New System.Windows.Forms.TextBox
        Me.txt404 = New System.Windows.Forms.TextBox
        Me.txt403 = New System.Windows.Forms.TextBox
        Me.txt402 = New System.Windows.Forms.TextBox
        Me.txt401 = New System.Windows.Forms.TextBox
        Me.txt313 = New System.Windows.Forms.TextBox
        Me.txt312 = New System.Windows.Forms.TextBox
        Me.txt311 = New System.Windows.Forms.TextBox
        Me.txt310 = New System.Windows.Forms.TextBox
        Me.txt309 = New System.Windows.Forms.TextBox
        Me.txt308 = New System.Windows.Forms.TextBox
        Me.txt307 = New System.Windows.Forms.TextBox
        Me.txt306 = New System.Windows.Forms.TextBox
        Me.txt305 = New System.Windows.Forms.TextBox
        Me.txt304 = New System.Windows.Forms.TextBox
        Me.txt303 = New System.Windows.Forms.TextBox
        Me.txt302 = New System.Windows.Forms.TextBox
        Me.txt301 = New System.Windows.Forms.TextBox
        Me.txt213 = New System.Windows.Forms.TextBox
        Me.txt212 = New System.Windows.Forms.TextBox
        Me.txt211 = New System.Windows.Forms.TextBox
        Me.txt210 = New System.Windows.Forms.TextBox
        Me.txt209 = New System.Windows.Forms.TextBox
        Me.txt208 = New System.Windows.Forms.TextBox
        Me.txt207 = New System.Windows.Forms.TextBox
        Me.txt206 = New System.Windows.Forms.TextBox
        Me.txt205 = New System.Windows.Forms.TextBox
        Me.txt204 = New System.Windows.Forms.TextBox
        Me.txt203 = New System.Windows.Forms.TextBox
        Me.txt202 = New System.Windows.Forms.TextBox
        Me.txt201 = New System.Windows.Forms.TextBox
        Me.txt113 = New System.Windows.Forms.TextBox
        Me.m01 = New System.Windows.Forms.TextBox
        Me.m12 = New System.Windows.Forms.TextBox
        Me.m02 = New System.Windows.Forms.TextBox
        Me.m11 = New System.Windows.Forms.TextBox
        Me.m03 = New System.Windows.Forms.TextBox
        Me.m10 = New System.Windows.Forms.TextBox
        Me.m04 = New System.Windows.Forms.TextBox
        Me.m09 = New System.Windows.Forms.TextBox
        Me.m05 = New System.Windows.Forms.TextBox
        Me.m08 = New System.Windows.Forms.TextBox
        Me.m06 = New System.Windows.Forms.TextBox
        Me.m07 = New System.Windows.Forms.TextBox
        Me.m13 = New System.Windows.Forms.TextBox
        Me.txt112 = New System.Windows.Forms.TextBox
        Me.txt111 = New System.Windows.Forms.TextBox
        Me.txt110 = New System.Windows.Forms.TextBox
        Me.txt109 = New System.Windows.Forms.TextBox
        Me.txt108 = New System.Windows.Forms.TextBox
        Me.txt107 = New System.Windows.Forms.TextBox
        Me.txt106 = New System.Windows.Forms.TextBox
        Me.txt105 = New System.Windows.Forms.TextBox
        Me.txt104 = New System.Windows.Forms.TextBox
        Me.txt103 = New System.Windows.Forms.TextBox
        Me.txt102 = New System.Windows.Forms.TextBox
        Me.txt101 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tsKVED = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.ctl602 = New System.Windows.Forms.TextBox
        Me.ctl601 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ch01 = New System.Windows.Forms.CheckBox
        Me.ctl604 = New System.Windows.Forms.TextBox
        Me.ctl603 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ch02 = New System.Windows.Forms.CheckBox
        Me.ctl606 = New System.Windows.Forms.TextBox
        Me.ctl605 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ch03 = New System.Windows.Forms.CheckBox
        Me.ctl608 = New System.Windows.Forms.TextBox
        Me.ctl607 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ch04 = New System.Windows.Forms.CheckBox
        Me.ctl609 = New System.Windows.Forms.TextBox
        Me.ch05 = New System.Windows.Forms.CheckBox
        Me.PanelSPR = New System.Windows.Forms.Panel
        Me.lblSPR = New System.Windows.Forms.Label
        Me.lstSPR = New System.Windows.Forms.ListBox
        Me.ctl618 = New System.Windows.Forms.TextBox
        Me.ctl617 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Gr1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PanelSPR.SuspendLayout()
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
        'Gr1
        '
        Me.Gr1.Controls.Add(Me.sh6)
        Me.Gr1.Controls.Add(Me.sh5)
        Me.Gr1.Controls.Add(Me.sh4)
        Me.Gr1.Controls.Add(Me.sh3)
        Me.Gr1.Controls.Add(Me.sh2)
        Me.Gr1.Controls.Add(Me.sh1)
        Me.Gr1.Controls.Add(Me.txt513)
        Me.Gr1.Controls.Add(Me.txt512)
        Me.Gr1.Controls.Add(Me.txt511)
        Me.Gr1.Controls.Add(Me.txt510)
        Me.Gr1.Controls.Add(Me.txt509)
        Me.Gr1.Controls.Add(Me.txt508)
        Me.Gr1.Controls.Add(Me.txt507)
        Me.Gr1.Controls.Add(Me.txt506)
        Me.Gr1.Controls.Add(Me.txt505)
        Me.Gr1.Controls.Add(Me.txt504)
        Me.Gr1.Controls.Add(Me.txt503)
        Me.Gr1.Controls.Add(Me.txt502)
        Me.Gr1.Controls.Add(Me.txt501)
        Me.Gr1.Controls.Add(Me.txt413)
        Me.Gr1.Controls.Add(Me.txt412)
        Me.Gr1.Controls.Add(Me.txt411)
        Me.Gr1.Controls.Add(Me.txt410)
        Me.Gr1.Controls.Add(Me.txt409)
        Me.Gr1.Controls.Add(Me.txt408)
        Me.Gr1.Controls.Add(Me.txt407)
        Me.Gr1.Controls.Add(Me.txt406)
        Me.Gr1.Controls.Add(Me.txt405)
        Me.Gr1.Controls.Add(Me.txt404)
        Me.Gr1.Controls.Add(Me.txt403)
        Me.Gr1.Controls.Add(Me.txt402)
        Me.Gr1.Controls.Add(Me.txt401)
        Me.Gr1.Controls.Add(Me.txt313)
        Me.Gr1.Controls.Add(Me.txt312)
        Me.Gr1.Controls.Add(Me.txt311)
        Me.Gr1.Controls.Add(Me.txt310)
        Me.Gr1.Controls.Add(Me.txt309)
        Me.Gr1.Controls.Add(Me.txt308)
        Me.Gr1.Controls.Add(Me.txt307)
        Me.Gr1.Controls.Add(Me.txt306)
        Me.Gr1.Controls.Add(Me.txt305)
        Me.Gr1.Controls.Add(Me.txt304)
        Me.Gr1.Controls.Add(Me.txt303)
        Me.Gr1.Controls.Add(Me.txt302)
        Me.Gr1.Controls.Add(Me.txt301)
        Me.Gr1.Controls.Add(Me.txt213)
        Me.Gr1.Controls.Add(Me.txt212)
        Me.Gr1.Controls.Add(Me.txt211)
        Me.Gr1.Controls.Add(Me.txt210)
        Me.Gr1.Controls.Add(Me.txt209)
        Me.Gr1.Controls.Add(Me.txt208)
        Me.Gr1.Controls.Add(Me.txt207)
        Me.Gr1.Controls.Add(Me.txt206)
        Me.Gr1.Controls.Add(Me.txt205)
        Me.Gr1.Controls.Add(Me.txt204)
        Me.Gr1.Controls.Add(Me.txt203)
        Me.Gr1.Controls.Add(Me.txt202)
        Me.Gr1.Controls.Add(Me.txt201)
        Me.Gr1.Controls.Add(Me.txt113)
        Me.Gr1.Controls.Add(Me.m01)
        Me.Gr1.Controls.Add(Me.m12)
        Me.Gr1.Controls.Add(Me.m02)
        Me.Gr1.Controls.Add(Me.m11)
        Me.Gr1.Controls.Add(Me.m03)
        Me.Gr1.Controls.Add(Me.m10)
        Me.Gr1.Controls.Add(Me.m04)
        Me.Gr1.Controls.Add(Me.m09)
        Me.Gr1.Controls.Add(Me.m05)
        Me.Gr1.Controls.Add(Me.m08)
        Me.Gr1.Controls.Add(Me.m06)
        Me.Gr1.Controls.Add(Me.m07)
        Me.Gr1.Controls.Add(Me.m13)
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
        Me.Gr1.Location = New System.Drawing.Point(5, 20)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Size = New System.Drawing.Size(435, 345)
        Me.Gr1.TabIndex = 21
        Me.Gr1.TabStop = False
        '
        'sh6
        '
        Me.sh6.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh6.Location = New System.Drawing.Point(350, 5)
        Me.sh6.Multiline = True
        Me.sh6.Name = "sh6"
        Me.sh6.ReadOnly = True
        Me.sh6.Size = New System.Drawing.Size(80, 35)
        Me.sh6.TabIndex = 132
        Me.sh6.TabStop = False
        Me.sh6.Tag = ""
        Me.sh6.Text = "Сума" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ЄСВ"
        Me.sh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh5
        '
        Me.sh5.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh5.Location = New System.Drawing.Point(300, 5)
        Me.sh5.Multiline = True
        Me.sh5.Name = "sh5"
        Me.sh5.ReadOnly = True
        Me.sh5.Size = New System.Drawing.Size(50, 35)
        Me.sh5.TabIndex = 131
        Me.sh5.TabStop = False
        Me.sh5.Tag = ""
        Me.sh5.Text = "Ставка" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "%"
        Me.sh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh4
        '
        Me.sh4.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh4.Location = New System.Drawing.Point(220, 5)
        Me.sh4.Multiline = True
        Me.sh4.Name = "sh4"
        Me.sh4.ReadOnly = True
        Me.sh4.Size = New System.Drawing.Size(80, 35)
        Me.sh4.TabIndex = 130
        Me.sh4.TabStop = False
        Me.sh4.Tag = ""
        Me.sh4.Text = "База" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "нарахування"
        Me.sh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh3
        '
        Me.sh3.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh3.Location = New System.Drawing.Point(140, 5)
        Me.sh3.Multiline = True
        Me.sh3.Name = "sh3"
        Me.sh3.ReadOnly = True
        Me.sh3.Size = New System.Drawing.Size(80, 35)
        Me.sh3.TabIndex = 129
        Me.sh3.TabStop = False
        Me.sh3.Tag = ""
        Me.sh3.Text = "Сума" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "доходу"
        Me.sh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh2
        '
        Me.sh2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh2.Location = New System.Drawing.Point(80, 5)
        Me.sh2.Multiline = True
        Me.sh2.Name = "sh2"
        Me.sh2.ReadOnly = True
        Me.sh2.Size = New System.Drawing.Size(60, 35)
        Me.sh2.TabIndex = 128
        Me.sh2.TabStop = False
        Me.sh2.Tag = ""
        Me.sh2.Text = "Код ка-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "тегорії"
        Me.sh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh1
        '
        Me.sh1.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh1.Location = New System.Drawing.Point(5, 5)
        Me.sh1.Multiline = True
        Me.sh1.Name = "sh1"
        Me.sh1.ReadOnly = True
        Me.sh1.Size = New System.Drawing.Size(75, 35)
        Me.sh1.TabIndex = 127
        Me.sh1.TabStop = False
        Me.sh1.Tag = ""
        Me.sh1.Text = "Місяць"
        Me.sh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt513
        '
        Me.txt513.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt513.Location = New System.Drawing.Point(350, 317)
        Me.txt513.Name = "txt513"
        Me.txt513.ReadOnly = True
        Me.txt513.Size = New System.Drawing.Size(80, 23)
        Me.txt513.TabIndex = 126
        Me.txt513.TabStop = False
        Me.txt513.Tag = ""
        Me.txt513.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt512
        '
        Me.txt512.BackColor = System.Drawing.SystemColors.Window
        Me.txt512.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt512.Location = New System.Drawing.Point(350, 293)
        Me.txt512.Name = "txt512"
        Me.txt512.Size = New System.Drawing.Size(80, 23)
        Me.txt512.TabIndex = 125
        Me.txt512.Tag = ""
        Me.txt512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt511
        '
        Me.txt511.BackColor = System.Drawing.SystemColors.Window
        Me.txt511.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt511.Location = New System.Drawing.Point(350, 270)
        Me.txt511.Name = "txt511"
        Me.txt511.Size = New System.Drawing.Size(80, 23)
        Me.txt511.TabIndex = 124
        Me.txt511.Tag = ""
        Me.txt511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt510
        '
        Me.txt510.BackColor = System.Drawing.SystemColors.Window
        Me.txt510.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt510.Location = New System.Drawing.Point(350, 247)
        Me.txt510.Name = "txt510"
        Me.txt510.Size = New System.Drawing.Size(80, 23)
        Me.txt510.TabIndex = 123
        Me.txt510.Tag = ""
        Me.txt510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt509
        '
        Me.txt509.BackColor = System.Drawing.SystemColors.Window
        Me.txt509.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt509.Location = New System.Drawing.Point(350, 224)
        Me.txt509.Name = "txt509"
        Me.txt509.Size = New System.Drawing.Size(80, 23)
        Me.txt509.TabIndex = 122
        Me.txt509.Tag = ""
        Me.txt509.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt508
        '
        Me.txt508.BackColor = System.Drawing.SystemColors.Window
        Me.txt508.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt508.Location = New System.Drawing.Point(350, 201)
        Me.txt508.Name = "txt508"
        Me.txt508.Size = New System.Drawing.Size(80, 23)
        Me.txt508.TabIndex = 121
        Me.txt508.Tag = ""
        Me.txt508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt507
        '
        Me.txt507.BackColor = System.Drawing.SystemColors.Window
        Me.txt507.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt507.Location = New System.Drawing.Point(350, 178)
        Me.txt507.Name = "txt507"
        Me.txt507.Size = New System.Drawing.Size(80, 23)
        Me.txt507.TabIndex = 120
        Me.txt507.Tag = ""
        Me.txt507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt506
        '
        Me.txt506.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt506.Location = New System.Drawing.Point(350, 155)
        Me.txt506.Name = "txt506"
        Me.txt506.Size = New System.Drawing.Size(80, 23)
        Me.txt506.TabIndex = 119
        Me.txt506.Tag = ""
        Me.txt506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt505
        '
        Me.txt505.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt505.Location = New System.Drawing.Point(350, 132)
        Me.txt505.Name = "txt505"
        Me.txt505.Size = New System.Drawing.Size(80, 23)
        Me.txt505.TabIndex = 118
        Me.txt505.Tag = ""
        Me.txt505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt504
        '
        Me.txt504.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt504.Location = New System.Drawing.Point(350, 109)
        Me.txt504.Name = "txt504"
        Me.txt504.Size = New System.Drawing.Size(80, 23)
        Me.txt504.TabIndex = 117
        Me.txt504.Tag = ""
        Me.txt504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt503
        '
        Me.txt503.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt503.Location = New System.Drawing.Point(350, 86)
        Me.txt503.Name = "txt503"
        Me.txt503.Size = New System.Drawing.Size(80, 23)
        Me.txt503.TabIndex = 116
        Me.txt503.Tag = ""
        Me.txt503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt502
        '
        Me.txt502.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt502.Location = New System.Drawing.Point(350, 63)
        Me.txt502.Name = "txt502"
        Me.txt502.Size = New System.Drawing.Size(80, 23)
        Me.txt502.TabIndex = 115
        Me.txt502.Tag = ""
        Me.txt502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt501
        '
        Me.txt501.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt501.Location = New System.Drawing.Point(350, 40)
        Me.txt501.Name = "txt501"
        Me.txt501.Size = New System.Drawing.Size(80, 23)
        Me.txt501.TabIndex = 114
        Me.txt501.Tag = "Нараховано ЄСВ"
        Me.txt501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt413
        '
        Me.txt413.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt413.Location = New System.Drawing.Point(300, 317)
        Me.txt413.Name = "txt413"
        Me.txt413.ReadOnly = True
        Me.txt413.Size = New System.Drawing.Size(50, 23)
        Me.txt413.TabIndex = 113
        Me.txt413.TabStop = False
        Me.txt413.Tag = ""
        Me.txt413.Text = "х"
        Me.txt413.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt412
        '
        Me.txt412.BackColor = System.Drawing.SystemColors.Window
        Me.txt412.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt412.Location = New System.Drawing.Point(300, 293)
        Me.txt412.Name = "txt412"
        Me.txt412.ReadOnly = True
        Me.txt412.Size = New System.Drawing.Size(50, 23)
        Me.txt412.TabIndex = 112
        Me.txt412.Tag = ""
        Me.txt412.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt411
        '
        Me.txt411.BackColor = System.Drawing.SystemColors.Window
        Me.txt411.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt411.Location = New System.Drawing.Point(300, 270)
        Me.txt411.Name = "txt411"
        Me.txt411.ReadOnly = True
        Me.txt411.Size = New System.Drawing.Size(50, 23)
        Me.txt411.TabIndex = 111
        Me.txt411.Tag = ""
        Me.txt411.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt410
        '
        Me.txt410.BackColor = System.Drawing.SystemColors.Window
        Me.txt410.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt410.Location = New System.Drawing.Point(300, 247)
        Me.txt410.Name = "txt410"
        Me.txt410.ReadOnly = True
        Me.txt410.Size = New System.Drawing.Size(50, 23)
        Me.txt410.TabIndex = 110
        Me.txt410.Tag = ""
        Me.txt410.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt409
        '
        Me.txt409.BackColor = System.Drawing.SystemColors.Window
        Me.txt409.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt409.Location = New System.Drawing.Point(300, 224)
        Me.txt409.Name = "txt409"
        Me.txt409.ReadOnly = True
        Me.txt409.Size = New System.Drawing.Size(50, 23)
        Me.txt409.TabIndex = 109
        Me.txt409.Tag = ""
        Me.txt409.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt408
        '
        Me.txt408.BackColor = System.Drawing.SystemColors.Window
        Me.txt408.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt408.Location = New System.Drawing.Point(300, 201)
        Me.txt408.Name = "txt408"
        Me.txt408.ReadOnly = True
        Me.txt408.Size = New System.Drawing.Size(50, 23)
        Me.txt408.TabIndex = 108
        Me.txt408.Tag = ""
        Me.txt408.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt407
        '
        Me.txt407.BackColor = System.Drawing.SystemColors.Window
        Me.txt407.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt407.Location = New System.Drawing.Point(300, 178)
        Me.txt407.Name = "txt407"
        Me.txt407.ReadOnly = True
        Me.txt407.Size = New System.Drawing.Size(50, 23)
        Me.txt407.TabIndex = 107
        Me.txt407.Tag = ""
        Me.txt407.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt406
        '
        Me.txt406.BackColor = System.Drawing.SystemColors.Window
        Me.txt406.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt406.Location = New System.Drawing.Point(300, 155)
        Me.txt406.Name = "txt406"
        Me.txt406.ReadOnly = True
        Me.txt406.Size = New System.Drawing.Size(50, 23)
        Me.txt406.TabIndex = 106
        Me.txt406.Tag = ""
        Me.txt406.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt405
        '
        Me.txt405.BackColor = System.Drawing.SystemColors.Window
        Me.txt405.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt405.Location = New System.Drawing.Point(300, 132)
        Me.txt405.Name = "txt405"
        Me.txt405.ReadOnly = True
        Me.txt405.Size = New System.Drawing.Size(50, 23)
        Me.txt405.TabIndex = 105
        Me.txt405.Tag = ""
        Me.txt405.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt404
        '
        Me.txt404.BackColor = System.Drawing.SystemColors.Window
        Me.txt404.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt404.Location = New System.Drawing.Point(300, 109)
        Me.txt404.Name = "txt404"
        Me.txt404.ReadOnly = True
        Me.txt404.Size = New System.Drawing.Size(50, 23)
        Me.txt404.TabIndex = 104
        Me.txt404.Tag = ""
        Me.txt404.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt403
        '
        Me.txt403.BackColor = System.Drawing.SystemColors.Window
        Me.txt403.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt403.Location = New System.Drawing.Point(300, 86)
        Me.txt403.Name = "txt403"
        Me.txt403.ReadOnly = True
        Me.txt403.Size = New System.Drawing.Size(50, 23)
        Me.txt403.TabIndex = 103
        Me.txt403.Tag = ""
        Me.txt403.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt402
        '
        Me.txt402.BackColor = System.Drawing.SystemColors.Window
        Me.txt402.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt402.Location = New System.Drawing.Point(300, 63)
        Me.txt402.Name = "txt402"
        Me.txt402.ReadOnly = True
        Me.txt402.Size = New System.Drawing.Size(50, 23)
        Me.txt402.TabIndex = 102
        Me.txt402.Tag = ""
        Me.txt402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt401
        '
        Me.txt401.BackColor = System.Drawing.SystemColors.Window
        Me.txt401.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt401.Location = New System.Drawing.Point(300, 40)
        Me.txt401.Name = "txt401"
        Me.txt401.ReadOnly = True
        Me.txt401.Size = New System.Drawing.Size(50, 23)
        Me.txt401.TabIndex = 101
        Me.txt401.Tag = "Відсоток нарахування"
        Me.txt401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt313
        '
        Me.txt313.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt313.Location = New System.Drawing.Point(220, 317)
        Me.txt313.Name = "txt313"
        Me.txt313.ReadOnly = True
        Me.txt313.Size = New System.Drawing.Size(80, 23)
        Me.txt313.TabIndex = 100
        Me.txt313.TabStop = False
        Me.txt313.Tag = ""
        Me.txt313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt312
        '
        Me.txt312.BackColor = System.Drawing.SystemColors.Window
        Me.txt312.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt312.Location = New System.Drawing.Point(220, 293)
        Me.txt312.Name = "txt312"
        Me.txt312.Size = New System.Drawing.Size(80, 23)
        Me.txt312.TabIndex = 99
        Me.txt312.Tag = ""
        Me.txt312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt311
        '
        Me.txt311.BackColor = System.Drawing.SystemColors.Window
        Me.txt311.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt311.Location = New System.Drawing.Point(220, 270)
        Me.txt311.Name = "txt311"
        Me.txt311.Size = New System.Drawing.Size(80, 23)
        Me.txt311.TabIndex = 98
        Me.txt311.Tag = ""
        Me.txt311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt310
        '
        Me.txt310.BackColor = System.Drawing.SystemColors.Window
        Me.txt310.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt310.Location = New System.Drawing.Point(220, 247)
        Me.txt310.Name = "txt310"
        Me.txt310.Size = New System.Drawing.Size(80, 23)
        Me.txt310.TabIndex = 97
        Me.txt310.Tag = ""
        Me.txt310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt309
        '
        Me.txt309.BackColor = System.Drawing.SystemColors.Window
        Me.txt309.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt309.Location = New System.Drawing.Point(220, 224)
        Me.txt309.Name = "txt309"
        Me.txt309.Size = New System.Drawing.Size(80, 23)
        Me.txt309.TabIndex = 96
        Me.txt309.Tag = ""
        Me.txt309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt308
        '
        Me.txt308.BackColor = System.Drawing.SystemColors.Window
        Me.txt308.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt308.Location = New System.Drawing.Point(220, 201)
        Me.txt308.Name = "txt308"
        Me.txt308.Size = New System.Drawing.Size(80, 23)
        Me.txt308.TabIndex = 95
        Me.txt308.Tag = ""
        Me.txt308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt307
        '
        Me.txt307.BackColor = System.Drawing.SystemColors.Window
        Me.txt307.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt307.Location = New System.Drawing.Point(220, 178)
        Me.txt307.Name = "txt307"
        Me.txt307.Size = New System.Drawing.Size(80, 23)
        Me.txt307.TabIndex = 94
        Me.txt307.Tag = ""
        Me.txt307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt306
        '
        Me.txt306.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt306.Location = New System.Drawing.Point(220, 155)
        Me.txt306.Name = "txt306"
        Me.txt306.Size = New System.Drawing.Size(80, 23)
        Me.txt306.TabIndex = 93
        Me.txt306.Tag = ""
        Me.txt306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt305
        '
        Me.txt305.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt305.Location = New System.Drawing.Point(220, 132)
        Me.txt305.Name = "txt305"
        Me.txt305.Size = New System.Drawing.Size(80, 23)
        Me.txt305.TabIndex = 92
        Me.txt305.Tag = ""
        Me.txt305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt304
        '
        Me.txt304.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt304.Location = New System.Drawing.Point(220, 109)
        Me.txt304.Name = "txt304"
        Me.txt304.Size = New System.Drawing.Size(80, 23)
        Me.txt304.TabIndex = 91
        Me.txt304.Tag = ""
        Me.txt304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt303
        '
        Me.txt303.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt303.Location = New System.Drawing.Point(220, 86)
        Me.txt303.Name = "txt303"
        Me.txt303.Size = New System.Drawing.Size(80, 23)
        Me.txt303.TabIndex = 90
        Me.txt303.Tag = ""
        Me.txt303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt302
        '
        Me.txt302.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt302.Location = New System.Drawing.Point(220, 63)
        Me.txt302.Name = "txt302"
        Me.txt302.Size = New System.Drawing.Size(80, 23)
        Me.txt302.TabIndex = 89
        Me.txt302.Tag = ""
        Me.txt302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt301
        '
        Me.txt301.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt301.Location = New System.Drawing.Point(220, 40)
        Me.txt301.Name = "txt301"
        Me.txt301.Size = New System.Drawing.Size(80, 23)
        Me.txt301.TabIndex = 88
        Me.txt301.Tag = "Сума, на яку нараховується ЄСВ"
        Me.txt301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt213
        '
        Me.txt213.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt213.Location = New System.Drawing.Point(140, 317)
        Me.txt213.Name = "txt213"
        Me.txt213.ReadOnly = True
        Me.txt213.Size = New System.Drawing.Size(80, 23)
        Me.txt213.TabIndex = 87
        Me.txt213.TabStop = False
        Me.txt213.Tag = ""
        Me.txt213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt212
        '
        Me.txt212.BackColor = System.Drawing.SystemColors.Window
        Me.txt212.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt212.Location = New System.Drawing.Point(140, 293)
        Me.txt212.Name = "txt212"
        Me.txt212.Size = New System.Drawing.Size(80, 23)
        Me.txt212.TabIndex = 86
        Me.txt212.Tag = ""
        Me.txt212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt211
        '
        Me.txt211.BackColor = System.Drawing.SystemColors.Window
        Me.txt211.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt211.Location = New System.Drawing.Point(140, 270)
        Me.txt211.Name = "txt211"
        Me.txt211.Size = New System.Drawing.Size(80, 23)
        Me.txt211.TabIndex = 85
        Me.txt211.Tag = ""
        Me.txt211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt210
        '
        Me.txt210.BackColor = System.Drawing.SystemColors.Window
        Me.txt210.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt210.Location = New System.Drawing.Point(140, 247)
        Me.txt210.Name = "txt210"
        Me.txt210.Size = New System.Drawing.Size(80, 23)
        Me.txt210.TabIndex = 84
        Me.txt210.Tag = ""
        Me.txt210.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt209
        '
        Me.txt209.BackColor = System.Drawing.SystemColors.Window
        Me.txt209.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt209.Location = New System.Drawing.Point(140, 224)
        Me.txt209.Name = "txt209"
        Me.txt209.Size = New System.Drawing.Size(80, 23)
        Me.txt209.TabIndex = 83
        Me.txt209.Tag = ""
        Me.txt209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt208
        '
        Me.txt208.BackColor = System.Drawing.SystemColors.Window
        Me.txt208.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt208.Location = New System.Drawing.Point(140, 201)
        Me.txt208.Name = "txt208"
        Me.txt208.Size = New System.Drawing.Size(80, 23)
        Me.txt208.TabIndex = 82
        Me.txt208.Tag = ""
        Me.txt208.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt207
        '
        Me.txt207.BackColor = System.Drawing.SystemColors.Window
        Me.txt207.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt207.Location = New System.Drawing.Point(140, 178)
        Me.txt207.Name = "txt207"
        Me.txt207.Size = New System.Drawing.Size(80, 23)
        Me.txt207.TabIndex = 81
        Me.txt207.Tag = ""
        Me.txt207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt206
        '
        Me.txt206.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt206.Location = New System.Drawing.Point(140, 155)
        Me.txt206.Name = "txt206"
        Me.txt206.Size = New System.Drawing.Size(80, 23)
        Me.txt206.TabIndex = 80
        Me.txt206.Tag = ""
        Me.txt206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt205
        '
        Me.txt205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt205.Location = New System.Drawing.Point(140, 132)
        Me.txt205.Name = "txt205"
        Me.txt205.Size = New System.Drawing.Size(80, 23)
        Me.txt205.TabIndex = 79
        Me.txt205.Tag = ""
        Me.txt205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt204
        '
        Me.txt204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt204.Location = New System.Drawing.Point(140, 109)
        Me.txt204.Name = "txt204"
        Me.txt204.Size = New System.Drawing.Size(80, 23)
        Me.txt204.TabIndex = 78
        Me.txt204.Tag = ""
        Me.txt204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt203
        '
        Me.txt203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt203.Location = New System.Drawing.Point(140, 86)
        Me.txt203.Name = "txt203"
        Me.txt203.Size = New System.Drawing.Size(80, 23)
        Me.txt203.TabIndex = 77
        Me.txt203.Tag = ""
        Me.txt203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt202
        '
        Me.txt202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt202.Location = New System.Drawing.Point(140, 63)
        Me.txt202.Name = "txt202"
        Me.txt202.Size = New System.Drawing.Size(80, 23)
        Me.txt202.TabIndex = 76
        Me.txt202.Tag = ""
        Me.txt202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt201
        '
        Me.txt201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt201.Location = New System.Drawing.Point(140, 40)
        Me.txt201.Name = "txt201"
        Me.txt201.Size = New System.Drawing.Size(80, 23)
        Me.txt201.TabIndex = 75
        Me.txt201.Tag = "Сума чистого доходу за місяць / самостійно визначена сума доходу"
        Me.txt201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt113
        '
        Me.txt113.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt113.Location = New System.Drawing.Point(80, 317)
        Me.txt113.Name = "txt113"
        Me.txt113.ReadOnly = True
        Me.txt113.Size = New System.Drawing.Size(60, 23)
        Me.txt113.TabIndex = 72
        Me.txt113.TabStop = False
        Me.txt113.Tag = ""
        Me.txt113.Text = "х"
        Me.txt113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'm01
        '
        Me.m01.BackColor = System.Drawing.SystemColors.Control
        Me.m01.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m01.Location = New System.Drawing.Point(5, 40)
        Me.m01.Name = "m01"
        Me.m01.ReadOnly = True
        Me.m01.Size = New System.Drawing.Size(75, 23)
        Me.m01.TabIndex = 60
        Me.m01.TabStop = False
        Me.m01.Tag = ""
        Me.m01.Text = "Січень"
        '
        'm12
        '
        Me.m12.BackColor = System.Drawing.SystemColors.Control
        Me.m12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m12.Location = New System.Drawing.Point(5, 293)
        Me.m12.Name = "m12"
        Me.m12.ReadOnly = True
        Me.m12.Size = New System.Drawing.Size(75, 23)
        Me.m12.TabIndex = 71
        Me.m12.TabStop = False
        Me.m12.Tag = ""
        Me.m12.Text = "Грудень"
        '
        'm02
        '
        Me.m02.BackColor = System.Drawing.SystemColors.Control
        Me.m02.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m02.Location = New System.Drawing.Point(5, 63)
        Me.m02.Name = "m02"
        Me.m02.ReadOnly = True
        Me.m02.Size = New System.Drawing.Size(75, 23)
        Me.m02.TabIndex = 61
        Me.m02.TabStop = False
        Me.m02.Tag = ""
        Me.m02.Text = "Лютий"
        '
        'm11
        '
        Me.m11.BackColor = System.Drawing.SystemColors.Control
        Me.m11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m11.Location = New System.Drawing.Point(5, 270)
        Me.m11.Name = "m11"
        Me.m11.ReadOnly = True
        Me.m11.Size = New System.Drawing.Size(75, 23)
        Me.m11.TabIndex = 70
        Me.m11.TabStop = False
        Me.m11.Tag = ""
        Me.m11.Text = "Листопад"
        '
        'm03
        '
        Me.m03.BackColor = System.Drawing.SystemColors.Control
        Me.m03.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m03.Location = New System.Drawing.Point(5, 86)
        Me.m03.Name = "m03"
        Me.m03.ReadOnly = True
        Me.m03.Size = New System.Drawing.Size(75, 23)
        Me.m03.TabIndex = 62
        Me.m03.TabStop = False
        Me.m03.Tag = ""
        Me.m03.Text = "Березень"
        '
        'm10
        '
        Me.m10.BackColor = System.Drawing.SystemColors.Control
        Me.m10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m10.Location = New System.Drawing.Point(5, 247)
        Me.m10.Name = "m10"
        Me.m10.ReadOnly = True
        Me.m10.Size = New System.Drawing.Size(75, 23)
        Me.m10.TabIndex = 69
        Me.m10.TabStop = False
        Me.m10.Tag = ""
        Me.m10.Text = "Жовтень"
        '
        'm04
        '
        Me.m04.BackColor = System.Drawing.SystemColors.Control
        Me.m04.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m04.Location = New System.Drawing.Point(5, 109)
        Me.m04.Name = "m04"
        Me.m04.ReadOnly = True
        Me.m04.Size = New System.Drawing.Size(75, 23)
        Me.m04.TabIndex = 63
        Me.m04.TabStop = False
        Me.m04.Tag = ""
        Me.m04.Text = "Квітень"
        '
        'm09
        '
        Me.m09.BackColor = System.Drawing.SystemColors.Control
        Me.m09.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m09.Location = New System.Drawing.Point(5, 224)
        Me.m09.Name = "m09"
        Me.m09.ReadOnly = True
        Me.m09.Size = New System.Drawing.Size(75, 23)
        Me.m09.TabIndex = 68
        Me.m09.TabStop = False
        Me.m09.Tag = ""
        Me.m09.Text = "Вересень"
        '
        'm05
        '
        Me.m05.BackColor = System.Drawing.SystemColors.Control
        Me.m05.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m05.Location = New System.Drawing.Point(5, 132)
        Me.m05.Name = "m05"
        Me.m05.ReadOnly = True
        Me.m05.Size = New System.Drawing.Size(75, 23)
        Me.m05.TabIndex = 64
        Me.m05.TabStop = False
        Me.m05.Tag = ""
        Me.m05.Text = "Травень"
        '
        'm08
        '
        Me.m08.BackColor = System.Drawing.SystemColors.Control
        Me.m08.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m08.Location = New System.Drawing.Point(5, 201)
        Me.m08.Name = "m08"
        Me.m08.ReadOnly = True
        Me.m08.Size = New System.Drawing.Size(75, 23)
        Me.m08.TabIndex = 67
        Me.m08.TabStop = False
        Me.m08.Tag = ""
        Me.m08.Text = "Серпень"
        '
        'm06
        '
        Me.m06.BackColor = System.Drawing.SystemColors.Control
        Me.m06.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m06.Location = New System.Drawing.Point(5, 155)
        Me.m06.Name = "m06"
        Me.m06.ReadOnly = True
        Me.m06.Size = New System.Drawing.Size(75, 23)
        Me.m06.TabIndex = 65
        Me.m06.TabStop = False
        Me.m06.Tag = ""
        Me.m06.Text = "Червень"
        '
        'm07
        '
        Me.m07.BackColor = System.Drawing.SystemColors.Control
        Me.m07.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m07.Location = New System.Drawing.Point(5, 178)
        Me.m07.Name = "m07"
        Me.m07.ReadOnly = True
        Me.m07.Size = New System.Drawing.Size(75, 23)
        Me.m07.TabIndex = 66
        Me.m07.TabStop = False
        Me.m07.Tag = ""
        Me.m07.Text = "Липень"
        '
        'm13
        '
        Me.m13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m13.Location = New System.Drawing.Point(5, 317)
        Me.m13.Name = "m13"
        Me.m13.ReadOnly = True
        Me.m13.Size = New System.Drawing.Size(75, 23)
        Me.m13.TabIndex = 33
        Me.m13.TabStop = False
        Me.m13.Tag = ""
        Me.m13.Text = "х"
        Me.m13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt112
        '
        Me.txt112.BackColor = System.Drawing.SystemColors.Window
        Me.txt112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt112.Location = New System.Drawing.Point(80, 293)
        Me.txt112.Name = "txt112"
        Me.txt112.Size = New System.Drawing.Size(60, 23)
        Me.txt112.TabIndex = 32
        Me.txt112.Tag = ""
        Me.txt112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt111
        '
        Me.txt111.BackColor = System.Drawing.SystemColors.Window
        Me.txt111.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt111.Location = New System.Drawing.Point(80, 270)
        Me.txt111.Name = "txt111"
        Me.txt111.Size = New System.Drawing.Size(60, 23)
        Me.txt111.TabIndex = 31
        Me.txt111.Tag = ""
        Me.txt111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt110
        '
        Me.txt110.BackColor = System.Drawing.SystemColors.Window
        Me.txt110.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt110.Location = New System.Drawing.Point(80, 247)
        Me.txt110.Name = "txt110"
        Me.txt110.Size = New System.Drawing.Size(60, 23)
        Me.txt110.TabIndex = 30
        Me.txt110.Tag = ""
        Me.txt110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt109
        '
        Me.txt109.BackColor = System.Drawing.SystemColors.Window
        Me.txt109.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt109.Location = New System.Drawing.Point(80, 224)
        Me.txt109.Name = "txt109"
        Me.txt109.Size = New System.Drawing.Size(60, 23)
        Me.txt109.TabIndex = 29
        Me.txt109.Tag = ""
        Me.txt109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt108
        '
        Me.txt108.BackColor = System.Drawing.SystemColors.Window
        Me.txt108.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt108.Location = New System.Drawing.Point(80, 201)
        Me.txt108.Name = "txt108"
        Me.txt108.Size = New System.Drawing.Size(60, 23)
        Me.txt108.TabIndex = 28
        Me.txt108.Tag = ""
        Me.txt108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt107
        '
        Me.txt107.BackColor = System.Drawing.SystemColors.Window
        Me.txt107.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt107.Location = New System.Drawing.Point(80, 178)
        Me.txt107.Name = "txt107"
        Me.txt107.Size = New System.Drawing.Size(60, 23)
        Me.txt107.TabIndex = 27
        Me.txt107.Tag = ""
        Me.txt107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt106
        '
        Me.txt106.BackColor = System.Drawing.SystemColors.Window
        Me.txt106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt106.Location = New System.Drawing.Point(80, 155)
        Me.txt106.Name = "txt106"
        Me.txt106.Size = New System.Drawing.Size(60, 23)
        Me.txt106.TabIndex = 26
        Me.txt106.Tag = ""
        Me.txt106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt105
        '
        Me.txt105.BackColor = System.Drawing.SystemColors.Window
        Me.txt105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt105.Location = New System.Drawing.Point(80, 132)
        Me.txt105.Name = "txt105"
        Me.txt105.Size = New System.Drawing.Size(60, 23)
        Me.txt105.TabIndex = 25
        Me.txt105.Tag = ""
        Me.txt105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt104
        '
        Me.txt104.BackColor = System.Drawing.SystemColors.Window
        Me.txt104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt104.Location = New System.Drawing.Point(80, 109)
        Me.txt104.Name = "txt104"
        Me.txt104.Size = New System.Drawing.Size(60, 23)
        Me.txt104.TabIndex = 24
        Me.txt104.Tag = ""
        Me.txt104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt103
        '
        Me.txt103.BackColor = System.Drawing.SystemColors.Window
        Me.txt103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt103.Location = New System.Drawing.Point(80, 86)
        Me.txt103.Name = "txt103"
        Me.txt103.Size = New System.Drawing.Size(60, 23)
        Me.txt103.TabIndex = 23
        Me.txt103.Tag = ""
        Me.txt103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt102
        '
        Me.txt102.BackColor = System.Drawing.SystemColors.Window
        Me.txt102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt102.Location = New System.Drawing.Point(80, 63)
        Me.txt102.Name = "txt102"
        Me.txt102.Size = New System.Drawing.Size(60, 23)
        Me.txt102.TabIndex = 22
        Me.txt102.Tag = ""
        Me.txt102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt101
        '
        Me.txt101.BackColor = System.Drawing.SystemColors.Window
        Me.txt101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt101.Location = New System.Drawing.Point(80, 40)
        Me.txt101.Name = "txt101"
        Me.txt101.Size = New System.Drawing.Size(60, 23)
        Me.txt101.TabIndex = 21
        Me.txt101.Tag = "Код категорії застрахованої особи"
        Me.txt101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(446, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 28)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(446, 337)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(230, 28)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(446, 279)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(230, 28)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(446, 308)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(230, 28)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsKVED, Me.tsStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 369)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(680, 22)
        Me.StatusStrip1.TabIndex = 33
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsKVED
        '
        Me.tsKVED.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.tsKVED.ForeColor = System.Drawing.Color.DarkBlue
        Me.tsKVED.Name = "tsKVED"
        Me.tsKVED.Size = New System.Drawing.Size(38, 17)
        Me.tsKVED.Text = "КВЕД"
        '
        'tsStatus
        '
        Me.tsStatus.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.tsStatus.ForeColor = System.Drawing.Color.Green
        Me.tsStatus.Name = "tsStatus"
        Me.tsStatus.Size = New System.Drawing.Size(32, 17)
        Me.tsStatus.Text = "..."
        '
        'ctl602
        '
        Me.ctl602.Enabled = False
        Me.ctl602.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl602.Location = New System.Drawing.Point(585, 40)
        Me.ctl602.Name = "ctl602"
        Me.ctl602.Size = New System.Drawing.Size(90, 23)
        Me.ctl602.TabIndex = 42
        Me.ctl602.Tag = "Дата закінчення перебування на загальній системі протягом року"
        Me.ctl602.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctl601
        '
        Me.ctl601.Enabled = False
        Me.ctl601.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl601.Location = New System.Drawing.Point(465, 40)
        Me.ctl601.Name = "ctl601"
        Me.ctl601.Size = New System.Drawing.Size(90, 23)
        Me.ctl601.TabIndex = 39
        Me.ctl601.Tag = "Дата початку перебування на загальній системі протягом року"
        Me.ctl601.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(560, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 17)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "по"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(445, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 17)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "з"
        '
        'ch01
        '
        Me.ch01.AutoSize = True
        Me.ch01.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch01.Location = New System.Drawing.Point(448, 20)
        Me.ch01.Name = "ch01"
        Me.ch01.Size = New System.Drawing.Size(211, 21)
        Me.ch01.TabIndex = 38
        Me.ch01.Text = "ФОП (загальна система):"
        Me.ch01.UseVisualStyleBackColor = True
        '
        'ctl604
        '
        Me.ctl604.Enabled = False
        Me.ctl604.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl604.Location = New System.Drawing.Point(585, 108)
        Me.ctl604.Name = "ctl604"
        Me.ctl604.Size = New System.Drawing.Size(90, 23)
        Me.ctl604.TabIndex = 47
        Me.ctl604.Tag = "Дата закінчення перебування на єдиному податку протягом року"
        Me.ctl604.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctl603
        '
        Me.ctl603.Enabled = False
        Me.ctl603.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl603.Location = New System.Drawing.Point(465, 108)
        Me.ctl603.Name = "ctl603"
        Me.ctl603.Size = New System.Drawing.Size(90, 23)
        Me.ctl603.TabIndex = 44
        Me.ctl603.Tag = "Дата початку перебування на єдиному податку протягом року"
        Me.ctl603.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(560, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 17)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "по"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(445, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "з"
        '
        'ch02
        '
        Me.ch02.AutoSize = True
        Me.ch02.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch02.Location = New System.Drawing.Point(448, 90)
        Me.ch02.Name = "ch02"
        Me.ch02.Size = New System.Drawing.Size(195, 21)
        Me.ch02.TabIndex = 43
        Me.ch02.Text = "ФОП (єдиний податок):"
        Me.ch02.UseVisualStyleBackColor = True
        '
        'ctl606
        '
        Me.ctl606.Enabled = False
        Me.ctl606.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl606.Location = New System.Drawing.Point(585, 151)
        Me.ctl606.Name = "ctl606"
        Me.ctl606.Size = New System.Drawing.Size(90, 23)
        Me.ctl606.TabIndex = 52
        Me.ctl606.Tag = "Дата закінчення здійснення діяльності протягом року"
        Me.ctl606.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctl605
        '
        Me.ctl605.Enabled = False
        Me.ctl605.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl605.Location = New System.Drawing.Point(465, 151)
        Me.ctl605.Name = "ctl605"
        Me.ctl605.Size = New System.Drawing.Size(90, 23)
        Me.ctl605.TabIndex = 49
        Me.ctl605.Tag = "Дата початку здійснення діяльності протягом року"
        Me.ctl605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(560, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 17)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "по"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(445, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 17)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "з"
        '
        'ch03
        '
        Me.ch03.AutoSize = True
        Me.ch03.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch03.Location = New System.Drawing.Point(448, 132)
        Me.ch03.Name = "ch03"
        Me.ch03.Size = New System.Drawing.Size(195, 21)
        Me.ch03.TabIndex = 48
        Me.ch03.Text = "Незалежна діяльність:"
        Me.ch03.UseVisualStyleBackColor = True
        '
        'ctl608
        '
        Me.ctl608.Enabled = False
        Me.ctl608.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl608.Location = New System.Drawing.Point(585, 194)
        Me.ctl608.Name = "ctl608"
        Me.ctl608.Size = New System.Drawing.Size(90, 23)
        Me.ctl608.TabIndex = 57
        Me.ctl608.Tag = "Дата закінчення страхування як член СФГ протягом року"
        Me.ctl608.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctl607
        '
        Me.ctl607.Enabled = False
        Me.ctl607.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl607.Location = New System.Drawing.Point(465, 194)
        Me.ctl607.Name = "ctl607"
        Me.ctl607.Size = New System.Drawing.Size(90, 23)
        Me.ctl607.TabIndex = 54
        Me.ctl607.Tag = "Дата початку страхування як член СФГ протягом року"
        Me.ctl607.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(560, 196)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 17)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "по"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(445, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 17)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "з"
        '
        'ch04
        '
        Me.ch04.AutoSize = True
        Me.ch04.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch04.Location = New System.Drawing.Point(448, 174)
        Me.ch04.Name = "ch04"
        Me.ch04.Size = New System.Drawing.Size(219, 21)
        Me.ch04.TabIndex = 53
        Me.ch04.Text = "Член фермерського госп.:"
        Me.ch04.UseVisualStyleBackColor = True
        '
        'ctl609
        '
        Me.ctl609.Enabled = False
        Me.ctl609.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl609.Location = New System.Drawing.Point(585, 221)
        Me.ctl609.Name = "ctl609"
        Me.ctl609.Size = New System.Drawing.Size(90, 23)
        Me.ctl609.TabIndex = 59
        Me.ctl609.Tag = "Дата припинення діяльності"
        Me.ctl609.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ch05
        '
        Me.ch05.AutoSize = True
        Me.ch05.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ch05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ch05.Location = New System.Drawing.Point(448, 222)
        Me.ch05.Name = "ch05"
        Me.ch05.Size = New System.Drawing.Size(139, 21)
        Me.ch05.TabIndex = 58
        Me.ch05.Text = "Дата закриття:"
        Me.ch05.UseVisualStyleBackColor = True
        '
        'PanelSPR
        '
        Me.PanelSPR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelSPR.Controls.Add(Me.lblSPR)
        Me.PanelSPR.Controls.Add(Me.lstSPR)
        Me.PanelSPR.Location = New System.Drawing.Point(50, 120)
        Me.PanelSPR.Name = "PanelSPR"
        Me.PanelSPR.Size = New System.Drawing.Size(379, 60)
        Me.PanelSPR.TabIndex = 130
        Me.PanelSPR.Visible = False
        '
        'lblSPR
        '
        Me.lblSPR.AutoSize = True
        Me.lblSPR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.lblSPR.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSPR.Location = New System.Drawing.Point(10, 1)
        Me.lblSPR.MinimumSize = New System.Drawing.Size(313, 0)
        Me.lblSPR.Name = "lblSPR"
        Me.lblSPR.Size = New System.Drawing.Size(313, 17)
        Me.lblSPR.TabIndex = 2
        Me.lblSPR.Text = "Довідник категорії"
        '
        'lstSPR
        '
        Me.lstSPR.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstSPR.FormattingEnabled = True
        Me.lstSPR.ItemHeight = 15
        Me.lstSPR.Items.AddRange(New Object() {"5 - ФОП на загальній системі оподаткування", "6 - ФОП на єдиному податку", "9 - Особа, яка отримує дохід від незалежної діяльності", "4 - Член фермерського господарства"})
        Me.lstSPR.Location = New System.Drawing.Point(7, 18)
        Me.lstSPR.Name = "lstSPR"
        Me.lstSPR.Size = New System.Drawing.Size(365, 34)
        Me.lstSPR.TabIndex = 0
        '
        'ctl618
        '
        Me.ctl618.Enabled = False
        Me.ctl618.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl618.Location = New System.Drawing.Point(585, 65)
        Me.ctl618.Name = "ctl618"
        Me.ctl618.Size = New System.Drawing.Size(90, 23)
        Me.ctl618.TabIndex = 134
        Me.ctl618.Tag = "Дата закінчення перебування на загальній системі протягом року"
        Me.ctl618.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctl617
        '
        Me.ctl617.Enabled = False
        Me.ctl617.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ctl617.Location = New System.Drawing.Point(465, 65)
        Me.ctl617.Name = "ctl617"
        Me.ctl617.Size = New System.Drawing.Size(90, 23)
        Me.ctl617.TabIndex = 131
        Me.ctl617.Tag = "Дата початку перебування на загальній системі протягом року"
        Me.ctl617.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(560, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 17)
        Me.Label9.TabIndex = 133
        Me.Label9.Text = "по"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(445, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 17)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = "з"
        '
        'J30005
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(680, 391)
        Me.Controls.Add(Me.ctl618)
        Me.Controls.Add(Me.ctl617)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ctl602)
        Me.Controls.Add(Me.ctl601)
        Me.Controls.Add(Me.ctl604)
        Me.Controls.Add(Me.ctl603)
        Me.Controls.Add(Me.ctl606)
        Me.Controls.Add(Me.ctl605)
        Me.Controls.Add(Me.PanelSPR)
        Me.Controls.Add(Me.ctl609)
        Me.Controls.Add(Me.ch05)
        Me.Controls.Add(Me.ctl608)
        Me.Controls.Add(Me.ctl607)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ch04)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ch03)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ch02)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ch01)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.lblTin)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J30005"
        Me.Text = "FreeZvit - ЄСВ. Річна. Додаток 5"
        Me.Gr1.ResumeLayout(False)
        Me.Gr1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PanelSPR.ResumeLayout(False)
        Me.PanelSPR.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
