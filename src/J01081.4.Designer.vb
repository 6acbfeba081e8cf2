Partial Class J01081
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'R0162G3
        '
        Me.R0162G3.Location = New System.Drawing.Point(688, 88)
        Me.R0162G3.Name = "R0162G3"
        Me.R0162G3.Size = New System.Drawing.Size(68, 23)
        Me.R0162G3.TabIndex = 126
        Me.R0162G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label152.Location = New System.Drawing.Point(0, 91)
        Me.Label152.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(656, 34)
        Me.Label152.TabIndex = 110
        Me.Label152.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивідендів" & _
            " у звітному (податковому) періоді"
        '
        'R0161G3
        '
        Me.R0161G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0161G3.Location = New System.Drawing.Point(688, 54)
        Me.R0161G3.Name = "R0161G3"
        Me.R0161G3.Size = New System.Drawing.Size(68, 23)
        Me.R0161G3.TabIndex = 125
        Me.R0161G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label151.Location = New System.Drawing.Point(0, 57)
        Me.Label151.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(629, 34)
        Me.Label151.TabIndex = 108
        Me.Label151.Text = "Сума податку на прибуток, отриманий з іноземних джерел, що сплачений суб’єктами г" & _
            "осподарювання за кордоном (підпункт 141.4.9 ПКУ)"
        '
        'R016G3_d3
        '
        Me.R016G3_d3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R016G3_d3.Location = New System.Drawing.Point(688, 20)
        Me.R016G3_d3.Name = "R016G3_d3"
        Me.R016G3_d3.ReadOnly = True
        Me.R016G3_d3.Size = New System.Drawing.Size(68, 23)
        Me.R016G3_d3.TabIndex = 124
        Me.R016G3_d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label149.Location = New System.Drawing.Point(0, 23)
        Me.Label149.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(683, 34)
        Me.Label149.TabIndex = 106
        Me.Label149.Text = "Зменшення нарахованої суми податку (рядок 16.1 + рядок 16.4.1 + рядок 16.5 + ряд" & _
            "ок 16.6 додатка ЗП )"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label150.Location = New System.Drawing.Point(0, 0)
        Me.Label150.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label150.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(757, 17)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "Зменшення нарахованої суми податку"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label159.Location = New System.Drawing.Point(688, 40)
        Me.Label159.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label159.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(68, 17)
        Me.Label159.TabIndex = 124
        Me.Label159.Text = "16"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label160.Location = New System.Drawing.Point(688, 74)
        Me.Label160.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label160.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(68, 17)
        Me.Label160.TabIndex = 125
        Me.Label160.Text = "16.1"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label161.Location = New System.Drawing.Point(688, 108)
        Me.Label161.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label161.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(68, 17)
        Me.Label161.TabIndex = 126
        Me.Label161.Text = "16.2"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label162.Location = New System.Drawing.Point(688, 142)
        Me.Label162.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label162.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(68, 17)
        Me.Label162.TabIndex = 127
        Me.Label162.Text = "16.3"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label163.Location = New System.Drawing.Point(688, 176)
        Me.Label163.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label163.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(68, 17)
        Me.Label163.TabIndex = 128
        Me.Label163.Text = "16.4"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label164.Location = New System.Drawing.Point(688, 210)
        Me.Label164.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label164.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(68, 17)
        Me.Label164.TabIndex = 129
        Me.Label164.Text = "16.4.1"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label165.Location = New System.Drawing.Point(688, 244)
        Me.Label165.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label165.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(68, 17)
        Me.Label165.TabIndex = 130
        Me.Label165.Text = "16.4.2"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label166.Location = New System.Drawing.Point(688, 278)
        Me.Label166.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label166.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(68, 17)
        Me.Label166.TabIndex = 131
        Me.Label166.Text = "16.5"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label167.Location = New System.Drawing.Point(688, 312)
        Me.Label167.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label167.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(68, 17)
        Me.Label167.TabIndex = 132
        Me.Label167.Text = "16.6"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage5.Controls.Add(Me.Label168)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(777, 334)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Дод.АВ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label168.Location = New System.Drawing.Point(0, 0)
        Me.Label168.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label168.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(757, 17)
        Me.Label168.TabIndex = 106
        Me.Label168.Text = "Можливість формувати додаток не реалізована"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage6.Controls.Add(Me.Label169)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(777, 334)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Дод.ПН"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label169.Location = New System.Drawing.Point(0, 0)
        Me.Label169.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label169.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(757, 17)
        Me.Label169.TabIndex = 107
        Me.Label169.Text = "Можливість формувати додаток не реалізована"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.AutoScrollMinSize = New System.Drawing.Size(0, 710)
        Me.TabPage7.Controls.Add(Me.R00121G3)
        Me.TabPage7.Controls.Add(Me.TextBox152)
        Me.TabPage7.Controls.Add(Me.TextBox153)
        Me.TabPage7.Controls.Add(Me.R0207G4)
        Me.TabPage7.Controls.Add(Me.R0207G3)
        Me.TabPage7.Controls.Add(Me.R0207G5)
        Me.TabPage7.Controls.Add(Me.TextBox157)
        Me.TabPage7.Controls.Add(Me.TextBox158)
        Me.TabPage7.Controls.Add(Me.R0206G4)
        Me.TabPage7.Controls.Add(Me.R0206G3)
        Me.TabPage7.Controls.Add(Me.R0206G5)
        Me.TabPage7.Controls.Add(Me.R0206G2)
        Me.TabPage7.Controls.Add(Me.TextBox143)
        Me.TabPage7.Controls.Add(Me.R0205G4)
        Me.TabPage7.Controls.Add(Me.R0205G3)
        Me.TabPage7.Controls.Add(Me.R0205G5)
        Me.TabPage7.Controls.Add(Me.R0205G2)
        Me.TabPage7.Controls.Add(Me.TextBox148)
        Me.TabPage7.Controls.Add(Me.R0204G4)
        Me.TabPage7.Controls.Add(Me.R0204G3)
        Me.TabPage7.Controls.Add(Me.R0204G5)
        Me.TabPage7.Controls.Add(Me.R0204G2)
        Me.TabPage7.Controls.Add(Me.TextBox133)
        Me.TabPage7.Controls.Add(Me.R0203G4)
        Me.TabPage7.Controls.Add(Me.R0203G3)
        Me.TabPage7.Controls.Add(Me.R0203G5)
        Me.TabPage7.Controls.Add(Me.R0203G2)
        Me.TabPage7.Controls.Add(Me.TextBox138)
        Me.TabPage7.Controls.Add(Me.R0202G4)
        Me.TabPage7.Controls.Add(Me.R0202G3)
        Me.TabPage7.Controls.Add(Me.R0202G5)
        Me.TabPage7.Controls.Add(Me.R0202G2)
        Me.TabPage7.Controls.Add(Me.TextBox122)
        Me.TabPage7.Controls.Add(Me.R0201G4)
        Me.TabPage7.Controls.Add(Me.R0201G3)
        Me.TabPage7.Controls.Add(Me.R0201G5)
        Me.TabPage7.Controls.Add(Me.R0201G2)
        Me.TabPage7.Controls.Add(Me.TextBox127)
        Me.TabPage7.Controls.Add(Me.TextBox128)
        Me.TabPage7.Controls.Add(Me.R0117G4)
        Me.TabPage7.Controls.Add(Me.R0117G3)
        Me.TabPage7.Controls.Add(Me.R0117G5)
        Me.TabPage7.Controls.Add(Me.TextBox11)
        Me.TabPage7.Controls.Add(Me.TextBox112)
        Me.TabPage7.Controls.Add(Me.R0116G4)
        Me.TabPage7.Controls.Add(Me.R0116G3)
        Me.TabPage7.Controls.Add(Me.R0116G5)
        Me.TabPage7.Controls.Add(Me.TextBox116)
        Me.TabPage7.Controls.Add(Me.TextBox117)
        Me.TabPage7.Controls.Add(Me.R0115G4)
        Me.TabPage7.Controls.Add(Me.R0115G3)
        Me.TabPage7.Controls.Add(Me.R0115G5)
        Me.TabPage7.Controls.Add(Me.TextBox90)
        Me.TabPage7.Controls.Add(Me.TextBox91)
        Me.TabPage7.Controls.Add(Me.R0114G4)
        Me.TabPage7.Controls.Add(Me.R0114G3)
        Me.TabPage7.Controls.Add(Me.R0114G5)
        Me.TabPage7.Controls.Add(Me.TextBox95)
        Me.TabPage7.Controls.Add(Me.TextBox96)
        Me.TabPage7.Controls.Add(Me.R0113G4)
        Me.TabPage7.Controls.Add(Me.R0113G3_d3)
        Me.TabPage7.Controls.Add(Me.R0113G5)
        Me.TabPage7.Controls.Add(Me.TextBox100)
        Me.TabPage7.Controls.Add(Me.TextBox101)
        Me.TabPage7.Controls.Add(Me.R0112G4)
        Me.TabPage7.Controls.Add(Me.R0112G3_d3)
        Me.TabPage7.Controls.Add(Me.R0112G5)
        Me.TabPage7.Controls.Add(Me.TextBox105)
        Me.TabPage7.Controls.Add(Me.TextBox106)
        Me.TabPage7.Controls.Add(Me.R0111G4)
        Me.TabPage7.Controls.Add(Me.R0111G3_d3)
        Me.TabPage7.Controls.Add(Me.R0111G5)
        Me.TabPage7.Controls.Add(Me.TextBox110)
        Me.TabPage7.Controls.Add(Me.TextBox111)
        Me.TabPage7.Controls.Add(Me.R0110G4)
        Me.TabPage7.Controls.Add(Me.R0110G3)
        Me.TabPage7.Controls.Add(Me.R0110G5)
        Me.TabPage7.Controls.Add(Me.TextBox65)
        Me.TabPage7.Controls.Add(Me.TextBox66)
        Me.TabPage7.Controls.Add(Me.R0109G4)
        Me.TabPage7.Controls.Add(Me.R0109G3)
        Me.TabPage7.Controls.Add(Me.R0109G5)
        Me.TabPage7.Controls.Add(Me.TextBox70)
        Me.TabPage7.Controls.Add(Me.TextBox71)
        Me.TabPage7.Controls.Add(Me.R0108G4)
        Me.TabPage7.Controls.Add(Me.R0108G3)
        Me.TabPage7.Controls.Add(Me.R0108G5)
        Me.TabPage7.Controls.Add(Me.TextBox75)
        Me.TabPage7.Controls.Add(Me.TextBox76)
        Me.TabPage7.Controls.Add(Me.R0107G4)
        Me.TabPage7.Controls.Add(Me.R0107G3)
        Me.TabPage7.Controls.Add(Me.R0107G5)
        Me.TabPage7.Controls.Add(Me.TextBox80)
        Me.TabPage7.Controls.Add(Me.TextBox81)
        Me.TabPage7.Controls.Add(Me.R0106G4)
        Me.TabPage7.Controls.Add(Me.R0106G3)
        Me.TabPage7.Controls.Add(Me.R0106G5)
        Me.TabPage7.Controls.Add(Me.TextBox85)
        Me.TabPage7.Controls.Add(Me.TextBox86)
        Me.TabPage7.Controls.Add(Me.R0105G4)
        Me.TabPage7.Controls.Add(Me.R0105G3)
        Me.TabPage7.Controls.Add(Me.R0105G5)
        Me.TabPage7.Controls.Add(Me.TextBox60)
        Me.TabPage7.Controls.Add(Me.TextBox61)
        Me.TabPage7.Controls.Add(Me.R0104G4)
        Me.TabPage7.Controls.Add(Me.R0104G3)
        Me.TabPage7.Controls.Add(Me.R0104G5)
        Me.TabPage7.Controls.Add(Me.TextBox55)
        Me.TabPage7.Controls.Add(Me.TextBox56)
        Me.TabPage7.Controls.Add(Me.R0103G4)
        Me.TabPage7.Controls.Add(Me.R0103G3)
        Me.TabPage7.Controls.Add(Me.R0103G5)
        Me.TabPage7.Controls.Add(Me.TextBox49)
        Me.TabPage7.Controls.Add(Me.TextBox50)
        Me.TabPage7.Controls.Add(Me.R0102G4)
        Me.TabPage7.Controls.Add(Me.R0102G3)
        Me.TabPage7.Controls.Add(Me.R0102G5)
        Me.TabPage7.Controls.Add(Me.TextBox43)
        Me.TabPage7.Controls.Add(Me.TextBox44)
        Me.TabPage7.Controls.Add(Me.R0101G4)
        Me.TabPage7.Controls.Add(Me.R0101G3)
        Me.TabPage7.Controls.Add(Me.R0101G5)
        Me.TabPage7.Controls.Add(Me.TextBox37)
        Me.TabPage7.Controls.Add(Me.TextBox38)
        Me.TabPage7.Controls.Add(Me.TextBox9)
        Me.TabPage7.Controls.Add(Me.TextBox6)
        Me.TabPage7.Controls.Add(Me.TextBox5)
        Me.TabPage7.Controls.Add(Me.TextBox4)
        Me.TabPage7.Controls.Add(Me.TextBox3)
        Me.TabPage7.Controls.Add(Me.TextBox2)
        Me.TabPage7.Controls.Add(Me.TextBox1)
        Me.TabPage7.Controls.Add(Me.Label172)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(777, 334)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Дод.АМ"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'R00121G3
        '
        Me.R00121G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R00121G3.Location = New System.Drawing.Point(540, 675)
        Me.R00121G3.Name = "R00121G3"
        Me.R00121G3.ReadOnly = True
        Me.R00121G3.Size = New System.Drawing.Size(216, 23)
        Me.R00121G3.TabIndex = 211
        Me.R00121G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox152
        '
        Me.TextBox152.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(70, 675)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(470, 23)
        Me.TextBox152.TabIndex = 241
        Me.TextBox152.Text = "Усього (рядок А17 + рядок Н7)"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox153
        '
        Me.TextBox153.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox153.Location = New System.Drawing.Point(2, 675)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(68, 23)
        Me.TextBox153.TabIndex = 240
        Me.TextBox153.Text = "1.2.1"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0207G4
        '
        Me.R0207G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0207G4.Location = New System.Drawing.Point(340, 647)
        Me.R0207G4.Name = "R0207G4"
        Me.R0207G4.ReadOnly = True
        Me.R0207G4.Size = New System.Drawing.Size(200, 23)
        Me.R0207G4.TabIndex = 209
        Me.R0207G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0207G3
        '
        Me.R0207G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0207G3.Location = New System.Drawing.Point(140, 647)
        Me.R0207G3.Name = "R0207G3"
        Me.R0207G3.ReadOnly = True
        Me.R0207G3.Size = New System.Drawing.Size(200, 23)
        Me.R0207G3.TabIndex = 208
        Me.R0207G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0207G5
        '
        Me.R0207G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0207G5.Location = New System.Drawing.Point(540, 647)
        Me.R0207G5.Name = "R0207G5"
        Me.R0207G5.ReadOnly = True
        Me.R0207G5.Size = New System.Drawing.Size(216, 23)
        Me.R0207G5.TabIndex = 210
        Me.R0207G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox157
        '
        Me.TextBox157.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(70, 647)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(70, 23)
        Me.TextBox157.TabIndex = 236
        Me.TextBox157.Text = "1 ++ 7"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox158
        '
        Me.TextBox158.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox158.Location = New System.Drawing.Point(2, 647)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(68, 23)
        Me.TextBox158.TabIndex = 235
        Me.TextBox158.Text = "Н7"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0206G4
        '
        Me.R0206G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G4.Location = New System.Drawing.Point(340, 624)
        Me.R0206G4.Name = "R0206G4"
        Me.R0206G4.Size = New System.Drawing.Size(200, 23)
        Me.R0206G4.TabIndex = 206
        Me.R0206G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G3
        '
        Me.R0206G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G3.Location = New System.Drawing.Point(140, 624)
        Me.R0206G3.Name = "R0206G3"
        Me.R0206G3.Size = New System.Drawing.Size(200, 23)
        Me.R0206G3.TabIndex = 205
        Me.R0206G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G5
        '
        Me.R0206G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G5.Location = New System.Drawing.Point(540, 624)
        Me.R0206G5.Name = "R0206G5"
        Me.R0206G5.Size = New System.Drawing.Size(216, 23)
        Me.R0206G5.TabIndex = 207
        Me.R0206G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G2
        '
        Me.R0206G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G2.Location = New System.Drawing.Point(70, 624)
        Me.R0206G2.Name = "R0206G2"
        Me.R0206G2.Size = New System.Drawing.Size(70, 23)
        Me.R0206G2.TabIndex = 204
        Me.R0206G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(2, 624)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(68, 23)
        Me.TextBox143.TabIndex = 230
        Me.TextBox143.Text = "Н6"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0205G4
        '
        Me.R0205G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G4.Location = New System.Drawing.Point(340, 601)
        Me.R0205G4.Name = "R0205G4"
        Me.R0205G4.Size = New System.Drawing.Size(200, 23)
        Me.R0205G4.TabIndex = 202
        Me.R0205G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0205G3
        '
        Me.R0205G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G3.Location = New System.Drawing.Point(140, 601)
        Me.R0205G3.Name = "R0205G3"
        Me.R0205G3.Size = New System.Drawing.Size(200, 23)
        Me.R0205G3.TabIndex = 201
        Me.R0205G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0205G5
        '
        Me.R0205G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G5.Location = New System.Drawing.Point(540, 601)
        Me.R0205G5.Name = "R0205G5"
        Me.R0205G5.Size = New System.Drawing.Size(216, 23)
        Me.R0205G5.TabIndex = 203
        Me.R0205G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0205G2
        '
        Me.R0205G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G2.Location = New System.Drawing.Point(70, 601)
        Me.R0205G2.Name = "R0205G2"
        Me.R0205G2.Size = New System.Drawing.Size(70, 23)
        Me.R0205G2.TabIndex = 200
        Me.R0205G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox148
        '
        Me.TextBox148.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(2, 601)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(68, 23)
        Me.TextBox148.TabIndex = 225
        Me.TextBox148.Text = "Н5"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0204G4
        '
        Me.R0204G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0204G4.Location = New System.Drawing.Point(340, 578)
        Me.R0204G4.Name = "R0204G4"
        Me.R0204G4.Size = New System.Drawing.Size(200, 23)
        Me.R0204G4.TabIndex = 198
        Me.R0204G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0204G3
        '
        Me.R0204G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0204G3.Location = New System.Drawing.Point(140, 578)
        Me.R0204G3.Name = "R0204G3"
        Me.R0204G3.Size = New System.Drawing.Size(200, 23)
        Me.R0204G3.TabIndex = 197
        Me.R0204G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0204G5
        '
        Me.R0204G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0204G5.Location = New System.Drawing.Point(540, 578)
        Me.R0204G5.Name = "R0204G5"
        Me.R0204G5.Size = New System.Drawing.Size(216, 23)
        Me.R0204G5.TabIndex = 199
        Me.R0204G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0204G2
        '
        Me.R0204G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0204G2.Location = New System.Drawing.Point(70, 578)
        Me.R0204G2.Name = "R0204G2"
        Me.R0204G2.Size = New System.Drawing.Size(70, 23)
        Me.R0204G2.TabIndex = 196
        Me.R0204G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox133
        '
        Me.TextBox133.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(2, 578)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(68, 23)
        Me.TextBox133.TabIndex = 220
        Me.TextBox133.Text = "Н4"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0203G4
        '
        Me.R0203G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0203G4.Location = New System.Drawing.Point(340, 555)
        Me.R0203G4.Name = "R0203G4"
        Me.R0203G4.Size = New System.Drawing.Size(200, 23)
        Me.R0203G4.TabIndex = 194
        Me.R0203G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0203G3
        '
        Me.R0203G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0203G3.Location = New System.Drawing.Point(140, 555)
        Me.R0203G3.Name = "R0203G3"
        Me.R0203G3.Size = New System.Drawing.Size(200, 23)
        Me.R0203G3.TabIndex = 193
        Me.R0203G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0203G5
        '
        Me.R0203G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0203G5.Location = New System.Drawing.Point(540, 555)
        Me.R0203G5.Name = "R0203G5"
        Me.R0203G5.Size = New System.Drawing.Size(216, 23)
        Me.R0203G5.TabIndex = 195
        Me.R0203G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0203G2
        '
        Me.R0203G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0203G2.Location = New System.Drawing.Point(70, 555)
        Me.R0203G2.Name = "R0203G2"
        Me.R0203G2.Size = New System.Drawing.Size(70, 23)
        Me.R0203G2.TabIndex = 192
        Me.R0203G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox138
        '
        Me.TextBox138.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(2, 555)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(68, 23)
        Me.TextBox138.TabIndex = 215
        Me.TextBox138.Text = "Н3"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0202G4
        '
        Me.R0202G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0202G4.Location = New System.Drawing.Point(340, 532)
        Me.R0202G4.Name = "R0202G4"
        Me.R0202G4.Size = New System.Drawing.Size(200, 23)
        Me.R0202G4.TabIndex = 190
        Me.R0202G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0202G3
        '
        Me.R0202G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0202G3.Location = New System.Drawing.Point(140, 532)
        Me.R0202G3.Name = "R0202G3"
        Me.R0202G3.Size = New System.Drawing.Size(200, 23)
        Me.R0202G3.TabIndex = 189
        Me.R0202G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0202G5
        '
        Me.R0202G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0202G5.Location = New System.Drawing.Point(540, 532)
        Me.R0202G5.Name = "R0202G5"
        Me.R0202G5.Size = New System.Drawing.Size(216, 23)
        Me.R0202G5.TabIndex = 191
        Me.R0202G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0202G2
        '
        Me.R0202G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0202G2.Location = New System.Drawing.Point(70, 532)
        Me.R0202G2.Name = "R0202G2"
        Me.R0202G2.Size = New System.Drawing.Size(70, 23)
        Me.R0202G2.TabIndex = 188
        Me.R0202G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox122
        '
        Me.TextBox122.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(2, 532)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(68, 23)
        Me.TextBox122.TabIndex = 210
        Me.TextBox122.Text = "Н2"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0201G4
        '
        Me.R0201G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0201G4.Location = New System.Drawing.Point(340, 509)
        Me.R0201G4.Name = "R0201G4"
        Me.R0201G4.Size = New System.Drawing.Size(200, 23)
        Me.R0201G4.TabIndex = 186
        Me.R0201G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0201G3
        '
        Me.R0201G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0201G3.Location = New System.Drawing.Point(140, 509)
        Me.R0201G3.Name = "R0201G3"
        Me.R0201G3.Size = New System.Drawing.Size(200, 23)
        Me.R0201G3.TabIndex = 185
        Me.R0201G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0201G5
        '
        Me.R0201G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0201G5.Location = New System.Drawing.Point(540, 509)
        Me.R0201G5.Name = "R0201G5"
        Me.R0201G5.Size = New System.Drawing.Size(216, 23)
        Me.R0201G5.TabIndex = 187
        Me.R0201G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0201G2
        '
        Me.R0201G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0201G2.Location = New System.Drawing.Point(70, 509)
        Me.R0201G2.Name = "R0201G2"
        Me.R0201G2.Size = New System.Drawing.Size(70, 23)
        Me.R0201G2.TabIndex = 184
        Me.R0201G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox127
        '
        Me.TextBox127.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(2, 509)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.ReadOnly = True
        Me.TextBox127.Size = New System.Drawing.Size(68, 23)
        Me.TextBox127.TabIndex = 205
        Me.TextBox127.Text = "Н1"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(2, 486)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(754, 23)
        Me.TextBox128.TabIndex = 204
        Me.TextBox128.Text = "Нематеріальні активи"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0117G4
        '
        Me.R0117G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0117G4.Location = New System.Drawing.Point(340, 457)
        Me.R0117G4.Name = "R0117G4"
        Me.R0117G4.ReadOnly = True
        Me.R0117G4.Size = New System.Drawing.Size(200, 23)
        Me.R0117G4.TabIndex = 182
        Me.R0117G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0117G3
        '
        Me.R0117G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0117G3.Location = New System.Drawing.Point(140, 457)
        Me.R0117G3.Name = "R0117G3"
        Me.R0117G3.ReadOnly = True
        Me.R0117G3.Size = New System.Drawing.Size(200, 23)
        Me.R0117G3.TabIndex = 181
        Me.R0117G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0117G5
        '
        Me.R0117G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0117G5.Location = New System.Drawing.Point(540, 457)
        Me.R0117G5.Name = "R0117G5"
        Me.R0117G5.ReadOnly = True
        Me.R0117G5.Size = New System.Drawing.Size(216, 23)
        Me.R0117G5.TabIndex = 183
        Me.R0117G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(70, 457)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(70, 23)
        Me.TextBox11.TabIndex = 200
        Me.TextBox11.Text = "1 ++ 16"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(2, 457)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(68, 23)
        Me.TextBox112.TabIndex = 199
        Me.TextBox112.Text = "А17"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0116G4
        '
        Me.R0116G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0116G4.Location = New System.Drawing.Point(340, 434)
        Me.R0116G4.Name = "R0116G4"
        Me.R0116G4.Size = New System.Drawing.Size(200, 23)
        Me.R0116G4.TabIndex = 179
        Me.R0116G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0116G3
        '
        Me.R0116G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0116G3.Location = New System.Drawing.Point(140, 434)
        Me.R0116G3.Name = "R0116G3"
        Me.R0116G3.Size = New System.Drawing.Size(200, 23)
        Me.R0116G3.TabIndex = 178
        Me.R0116G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0116G5
        '
        Me.R0116G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0116G5.Location = New System.Drawing.Point(540, 434)
        Me.R0116G5.Name = "R0116G5"
        Me.R0116G5.Size = New System.Drawing.Size(216, 23)
        Me.R0116G5.TabIndex = 180
        Me.R0116G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox116
        '
        Me.TextBox116.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(70, 434)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(70, 23)
        Me.TextBox116.TabIndex = 195
        Me.TextBox116.Text = "16"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox117
        '
        Me.TextBox117.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(2, 434)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(68, 23)
        Me.TextBox117.TabIndex = 194
        Me.TextBox117.Text = "А16"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0115G4
        '
        Me.R0115G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0115G4.Location = New System.Drawing.Point(340, 410)
        Me.R0115G4.Name = "R0115G4"
        Me.R0115G4.Size = New System.Drawing.Size(200, 23)
        Me.R0115G4.TabIndex = 176
        Me.R0115G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0115G3
        '
        Me.R0115G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0115G3.Location = New System.Drawing.Point(140, 410)
        Me.R0115G3.Name = "R0115G3"
        Me.R0115G3.Size = New System.Drawing.Size(200, 23)
        Me.R0115G3.TabIndex = 175
        Me.R0115G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0115G5
        '
        Me.R0115G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0115G5.Location = New System.Drawing.Point(540, 410)
        Me.R0115G5.Name = "R0115G5"
        Me.R0115G5.Size = New System.Drawing.Size(216, 23)
        Me.R0115G5.TabIndex = 177
        Me.R0115G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(70, 410)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(70, 23)
        Me.TextBox90.TabIndex = 190
        Me.TextBox90.Text = "15"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(2, 410)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(68, 23)
        Me.TextBox91.TabIndex = 189
        Me.TextBox91.Text = "А15"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0114G4
        '
        Me.R0114G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0114G4.Location = New System.Drawing.Point(340, 387)
        Me.R0114G4.Name = "R0114G4"
        Me.R0114G4.Size = New System.Drawing.Size(200, 23)
        Me.R0114G4.TabIndex = 173
        Me.R0114G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0114G3
        '
        Me.R0114G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0114G3.Location = New System.Drawing.Point(140, 387)
        Me.R0114G3.Name = "R0114G3"
        Me.R0114G3.Size = New System.Drawing.Size(200, 23)
        Me.R0114G3.TabIndex = 172
        Me.R0114G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0114G5
        '
        Me.R0114G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0114G5.Location = New System.Drawing.Point(540, 387)
        Me.R0114G5.Name = "R0114G5"
        Me.R0114G5.Size = New System.Drawing.Size(216, 23)
        Me.R0114G5.TabIndex = 174
        Me.R0114G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox95
        '
        Me.TextBox95.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(70, 387)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(70, 23)
        Me.TextBox95.TabIndex = 185
        Me.TextBox95.Text = "14"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(2, 387)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(68, 23)
        Me.TextBox96.TabIndex = 184
        Me.TextBox96.Text = "А14"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0113G4
        '
        Me.R0113G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0113G4.Location = New System.Drawing.Point(340, 364)
        Me.R0113G4.Name = "R0113G4"
        Me.R0113G4.Size = New System.Drawing.Size(200, 23)
        Me.R0113G4.TabIndex = 170
        Me.R0113G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0113G3_d3
        '
        Me.R0113G3_d3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0113G3_d3.Location = New System.Drawing.Point(140, 364)
        Me.R0113G3_d3.Name = "R0113G3_d3"
        Me.R0113G3_d3.Size = New System.Drawing.Size(200, 23)
        Me.R0113G3_d3.TabIndex = 169
        Me.R0113G3_d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub
End Class
