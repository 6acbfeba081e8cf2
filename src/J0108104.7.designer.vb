Partial Class J0108104
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J0108104))
        Me.R0101G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox37.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(70, 88)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(70, 23)
        Me.TextBox37.TabIndex = 120
        Me.TextBox37.Text = "1"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox38.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(2, 88)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(68, 23)
        Me.TextBox38.TabIndex = 119
        Me.TextBox38.Text = "А1"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox9.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(2, 65)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(754, 23)
        Me.TextBox9.TabIndex = 116
        Me.TextBox9.Text = "Основні засоби"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(340, 42)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(200, 23)
        Me.TextBox6.TabIndex = 113
        Me.TextBox6.Text = "на кінець періоду"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(140, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(200, 23)
        Me.TextBox5.TabIndex = 112
        Me.TextBox5.Text = "на початок періоду"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(540, 20)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(216, 45)
        Me.TextBox4.TabIndex = 111
        Me.TextBox4.Text = "Розрахована сума аморти-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "зації за звітний період"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(140, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(400, 23)
        Me.TextBox3.TabIndex = 110
        Me.TextBox3.Text = "Балансова вартість"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(70, 20)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(70, 45)
        Me.TextBox2.TabIndex = 109
        Me.TextBox2.Text = "Номер" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "групи"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(2, 20)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(68, 45)
        Me.TextBox1.TabIndex = 108
        Me.TextBox1.Text = "Код" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "рядка"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label172.Location = New System.Drawing.Point(0, 0)
        Me.Label172.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label172.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(757, 17)
        Me.Label172.TabIndex = 107
        Me.Label172.Text = "Інформація щодо нарахованої амортизації"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage8.Controls.Add(Me.Label170)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(777, 334)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Дод.ТЦ"
        Me.TabPage8.UseVisualStyleBackColor = True
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label170.Location = New System.Drawing.Point(0, 0)
        Me.Label170.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label170.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(757, 17)
        Me.Label170.TabIndex = 107
        Me.Label170.Text = "Можливість формувати додаток не реалізована"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage9.Controls.Add(Me.Label171)
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(777, 334)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Дод.ЦП"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label171.Location = New System.Drawing.Point(0, 0)
        Me.Label171.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label171.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(757, 17)
        Me.Label171.TabIndex = 107
        Me.Label171.Text = "Можливість формувати додаток не реалізована"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox17.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(310, 560)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 23)
        Me.TextBox17.TabIndex = 46
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.Location = New System.Drawing.Point(0, 560)
        Me.Label52.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label52.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(310, 105)
        Me.Label52.TabIndex = 45
        Me.Label52.Text = resources.GetString("Label52.Text")
        Me.TextBox18.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(688, 573)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 23)
        Me.TextBox18.TabIndex = 44
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.Location = New System.Drawing.Point(378, 573)
        Me.Label53.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label53.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(310, 75)
        Me.Label53.TabIndex = 43
        Me.Label53.Text = "2.2.5 Сума списання банком або небанків- ською фінансовою установою у попередніх" & _
            " звітних періодах активу, який у звітному періоді набув ознак, визначених підпун" & _
            "ктом 14.1.11 (п.139.3.4 ПКУ)"
        Me.TextBox19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(688, 483)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(68, 23)
        Me.TextBox19.TabIndex = 42
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.Location = New System.Drawing.Point(378, 483)
        Me.Label54.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label54.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(310, 90)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = resources.GetString("Label54.Text")
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.Location = New System.Drawing.Point(0, 460)
        Me.Label55.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label55.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(757, 17)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "Страховий резерв банків (пункт 139.3 ПКУ)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox20.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(310, 483)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(68, 23)
        Me.TextBox20.TabIndex = 39
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Location = New System.Drawing.Point(0, 483)
        Me.Label56.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label56.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(310, 75)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "2.1.4 Сума перевищення розміру резерву фінансової установи станом на кінець подат" & _
            "кового (звітного) періоду над лімітом, який визначається відповідно до підпункту" & _
            " 139.3.3 (п.139.3.3 ПКУ)"
        Me.TextBox21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(310, 400)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 23)
        Me.TextBox21.TabIndex = 37
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(0, 400)
        Me.Label57.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label57.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(310, 60)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "2.1.3 Сума витрат від списання дебіторської заборгованості, яка не відповідає п.14" & _
            ".1.11 ПКУ, понад суму резерву сумнівних боргів (п.139.2.1 ПКУ)"
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.Location = New System.Drawing.Point(-1, 341)
        Me.Label58.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label58.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(757, 17)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "Резерв сумнівних боргів (пункт 139.2 ПКУ)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(688, 361)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(68, 23)
        Me.TextBox22.TabIndex = 34
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(378, 361)
        Me.Label59.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label59.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(310, 60)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "2.2.2 Сума коригування (зменшення) резерву сумнівних боргів, на яку збільшився фі" & _
            "нансовий результат до оподаткування (п.139.2.2 ПКУ)"
        Me.TextBox23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(310, 361)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(68, 23)
        Me.TextBox23.TabIndex = 32
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.Location = New System.Drawing.Point(0, 361)
        Me.Label60.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label60.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(310, 30)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "2.1.2 Сума витрат на формування резерву сумнівних боргів (п.139.2.1 ПКУ)"
        Me.TextBox24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(688, 293)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(68, 23)
        Me.TextBox24.TabIndex = 30
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.Location = New System.Drawing.Point(378, 293)
        Me.Label61.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label61.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(310, 45)
        Me.Label61.TabIndex = 29
        Me.Label61.Text = "2.2.2 Сума коригування (зменшення) резервів та забезпечень для відшкодування наст" & _
            "упних (майбутніх) витрат (п.139.1.2 ПКУ)"
        Me.TextBox25.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(688, 248)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 23)
        Me.TextBox25.TabIndex = 26
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.Location = New System.Drawing.Point(378, 248)
        Me.Label62.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label62.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(310, 45)
        Me.Label62.TabIndex = 25
        Me.Label62.Text = "2.2.1 Cума витрат, які відшкодовані за рахунок резервів та забезпечень (п.139.1.2 " & _
            "ПКУ)"
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.Location = New System.Drawing.Point(0, 225)
        Me.Label63.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label63.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(757, 17)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Забезпечення для відшкодування наступних (майбутніх) витрат (пункт 139.1 ПКУ)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox26.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(310, 248)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 23)
        Me.TextBox26.TabIndex = 23
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(0, 248)
        Me.Label64.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label64.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(310, 45)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "2.1.1 Сума витрат на формування резервів та забезпечень для відшкодування наступни" & _
            "х (майбутніх) витрат (п.139.1.1 ПКУ)"
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(0, 206)
        Me.Label65.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label65.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(757, 16)
        Me.Label65.TabIndex = 19
        Me.Label65.Text = "2. Різниці, що виникають при формуванні резервів (забезпечень) (ст.139, 141 ПКУ)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(688, 143)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(68, 23)
        Me.TextBox27.TabIndex = 16
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(378, 143)
        Me.Label66.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label66.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(310, 60)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "1.2.3 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
            "их активів, у разі ліквідації або продажу такого об’єкта (п.138.2 ПКУ)"
        Me.TextBox28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(310, 143)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 23)
        Me.TextBox28.TabIndex = 14
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.Location = New System.Drawing.Point(0, 143)
        Me.Label67.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label67.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(310, 60)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "1.1.3 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
            "их активів, у разі ліквідації або продажу такого об’єкта (п.138.1 ПКУ)"
        Me.TextBox29.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(688, 83)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 23)
        Me.TextBox29.TabIndex = 12
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(378, 83)
        Me.Label68.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label68.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(310, 60)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "1.2.2 Cума дооцінки та вигід від відновлен- ня корисності основних засобів або не" & _
            "мате- ріальних активів в межах попередньо відне- сених до витрат сум (п.138.2 ПКУ)"
        Me.TextBox30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(310, 83)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(68, 23)
        Me.TextBox30.TabIndex = 10
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.Location = New System.Drawing.Point(0, 83)
        Me.Label69.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label69.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(310, 60)
        Me.Label69.TabIndex = 9
        Me.Label69.Text = "1.1.2 Сума уцінки та втрат від зменшення корисності основних засобів або нематері-" & _
            " альних активів, включених до витрат звітного періоду (п.138.1 ПКУ)"
        Me.TextBox31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(688, 38)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(68, 23)
        Me.TextBox31.TabIndex = 8
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.Location = New System.Drawing.Point(378, 38)
        Me.Label70.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label70.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(310, 45)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "1.2.1 (АМ) Cума розрахованої амортизації основних засобів або нематеріальних акти" & _
            "вів (п.138.2 ПКУ)"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.Location = New System.Drawing.Point(0, 18)
        Me.Label71.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label71.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(757, 16)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "1. Різниці, які виникають при нарахуванні амортизації необоротних активів (ст.138" & _
            " ПКУ)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(378, 0)
        Me.Label72.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label72.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(378, 17)
        Me.Label72.TabIndex = 5
        Me.Label72.Text = "Зменшення фінансового результату"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label73.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(378, 17)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Збільшення фінансового результату"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TextBox32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(310, 38)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(68, 23)
        Me.TextBox32.TabIndex = 3
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.Location = New System.Drawing.Point(0, 38)
        Me.Label74.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label74.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(310, 45)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "1.1.1 Сума нарахованої амортизації основних засобів або нематеріальних активів (п." & _
            "138.1 ПКУ)"
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk6.Location = New System.Drawing.Point(525, 420)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(159, 19)
        Me.chk6.TabIndex = 64
        Me.chk6.TabStop = False
        Me.chk6.Text = "Про власний капітал"
        Me.chk6.UseVisualStyleBackColor = True
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk7.Location = New System.Drawing.Point(700, 420)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(82, 19)
        Me.chk7.TabIndex = 65
        Me.chk7.TabStop = False
        Me.chk7.Text = "Примітки"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'J0108104
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(794, 499)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkLIQ)
        Me.Controls.Add(Me.cmbTYP)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J0108104"
        Me.Text = "FreeZvit - Декларація з податку на прибуток підприємства"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.gbVP.ResumeLayout(False)
        Me.gbVP.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
