Partial Class J01081
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Label43.Text = "2.1.1 Сума витрат на формування резервів та забезпечень для відшкодування наступних (майбутніх) витрат (п.139.1.1 ПКУ)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(0, 206)
        Me.Label39.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label39.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(757, 16)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "2. Різниці, що виникають при формуванні резервів (забезпечень) (ст.139, 141 ПКУ)" & _
    ""
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0123G3
        '
        Me.R0123G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0123G3.Location = New System.Drawing.Point(688, 143)
        Me.R0123G3.Name = "R0123G3"
        Me.R0123G3.Size = New System.Drawing.Size(68, 23)
        Me.R0123G3.TabIndex = 33
        Me.R0123G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(378, 143)
        Me.Label36.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label36.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(310, 60)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "1.2.3 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
    "их активів, у разі ліквідації або продажу такого об’єкта (п.138.2 ПКУ)"
        '
        'R0113G3
        '
        Me.R0113G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0113G3.Location = New System.Drawing.Point(310, 143)
        Me.R0113G3.Name = "R0113G3"
        Me.R0113G3.Size = New System.Drawing.Size(68, 23)
        Me.R0113G3.TabIndex = 32
        Me.R0113G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(0, 143)
        Me.Label37.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label37.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(310, 60)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "1.1.3 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
    "их активів, у разі ліквідації або продажу такого об’єкта (п.138.1 ПКУ)"
        '
        'R0122G3
        '
        Me.R0122G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0122G3.Location = New System.Drawing.Point(688, 83)
        Me.R0122G3.Name = "R0122G3"
        Me.R0122G3.Size = New System.Drawing.Size(68, 23)
        Me.R0122G3.TabIndex = 31
        Me.R0122G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(378, 83)
        Me.Label33.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label33.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(310, 60)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "1.2.2 Cума дооцінки та вигід від відновлен- ня корисності основних засобів або " & _
    "немате- ріальних активів в межах попередньо відне- сених до витрат сум (п.138.2 " & _
    "ПКУ)"
        '
        'R0112G3
        '
        Me.R0112G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0112G3.Location = New System.Drawing.Point(310, 83)
        Me.R0112G3.Name = "R0112G3"
        Me.R0112G3.Size = New System.Drawing.Size(68, 23)
        Me.R0112G3.TabIndex = 30
        Me.R0112G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.Location = New System.Drawing.Point(0, 83)
        Me.Label35.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label35.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(310, 60)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "1.1.2 Сума уцінки та втрат від зменшення корисності основних засобів або нематері" & _
    "- альних активів, включених до витрат звітного періоду (п.138.1 ПКУ)"
        '
        'R0121G3
        '
        Me.R0121G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0121G3.Location = New System.Drawing.Point(688, 38)
        Me.R0121G3.Name = "R0121G3"
        Me.R0121G3.Size = New System.Drawing.Size(68, 23)
        Me.R0121G3.TabIndex = 29
        Me.R0121G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(378, 38)
        Me.Label32.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label32.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(310, 45)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "1.2.1 (АМ) Cума розрахованої амортизації основних засобів або нематеріальних акти" & _
    "вів (п.138.2 ПКУ)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(0, 18)
        Me.Label31.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label31.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(757, 16)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "1. Різниці, які виникають при нарахуванні амортизації необоротних активів (ст.138" & _
    " ПКУ)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(378, 0)
        Me.Label30.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label30.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(378, 17)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Зменшення фінансового результату"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label29.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(378, 17)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Збільшення фінансового результату"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0111G3
        '
        Me.R0111G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0111G3.Location = New System.Drawing.Point(310, 38)
        Me.R0111G3.Name = "R0111G3"
        Me.R0111G3.Size = New System.Drawing.Size(68, 23)
        Me.R0111G3.TabIndex = 28
        Me.R0111G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(0, 38)
        Me.Label28.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label28.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(310, 45)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "1.1.1 Сума нарахованої амортизації основних засобів або нематеріальних активів (п" & _
    ".138.1 ПКУ)"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label134.Location = New System.Drawing.Point(0, 3215)
        Me.Label134.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label134.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(757, 17)
        Me.Label134.TabIndex = 162
        Me.Label134.Text = "_____________________________________________________________________________________________"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label136.Location = New System.Drawing.Point(0, 3260)
        Me.Label136.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label136.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(757, 17)
        Me.Label136.TabIndex = 165
        Me.Label136.Text = "_____________________________________________________________________________________________"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG4S_3)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG6_3)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG5S_3)
        Me.TabPage3.Controls.Add(Me.TextBox51)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG3S_3)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG2S_3)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG4S_2)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG6_2)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG5S_2)
        Me.TabPage3.Controls.Add(Me.TextBox45)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG3S_2)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG2S_2)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG4S_1)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG6_1)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG5S_1)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG3S_1)
        Me.TabPage3.Controls.Add(Me.T2RXXXXG2S_1)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.TextBox34)
        Me.TabPage3.Controls.Add(Me.TextBox35)
        Me.TabPage3.Controls.Add(Me.TextBox14)
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Me.Label148)
        Me.TabPage3.Controls.Add(Me.R005G3_d2)
        Me.TabPage3.Controls.Add(Me.Label147)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG1_1)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG1_3)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG1_2)
        Me.TabPage3.Controls.Add(Me.Label146)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG4_1)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG4_3)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG4_2)
        Me.TabPage3.Controls.Add(Me.Label142)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG3_1)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG3_3)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG3_2)
        Me.TabPage3.Controls.Add(Me.Label141)
        Me.TabPage3.Controls.Add(Me.Label145)
        Me.TabPage3.Controls.Add(Me.Label144)
        Me.TabPage3.Controls.Add(Me.Label143)
        Me.TabPage3.Controls.Add(Me.Label140)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG2_1)
        Me.TabPage3.Controls.Add(Me.Label139)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG2_3)
        Me.TabPage3.Controls.Add(Me.T1RXXXXG2_2)
        Me.TabPage3.Controls.Add(Me.Label138)
        Me.TabPage3.Controls.Add(Me.Label137)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(777, 334)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Дод.ПЗ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'T2RXXXXG4S_3
        '
        Me.T2RXXXXG4S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG4S_3.Location = New System.Drawing.Point(456, 292)
        Me.T2RXXXXG4S_3.Name = "T2RXXXXG4S_3"
        Me.T2RXXXXG4S_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG4S_3.TabIndex = 121
        Me.T2RXXXXG4S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_3
        '
        Me.T2RXXXXG6_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_3.Location = New System.Drawing.Point(656, 292)
        Me.T2RXXXXG6_3.Name = "T2RXXXXG6_3"
        Me.T2RXXXXG6_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_3.TabIndex = 123
        Me.T2RXXXXG6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_3
        '
        Me.T2RXXXXG5S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_3.Location = New System.Drawing.Point(556, 292)
        Me.T2RXXXXG5S_3.Name = "T2RXXXXG5S_3"
        Me.T2RXXXXG5S_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_3.TabIndex = 122
        Me.T2RXXXXG5S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox51
        '
        Me.TextBox51.Enabled = False
        Me.TextBox51.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(1, 292)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(75, 23)
        Me.TextBox51.TabIndex = 78
        Me.TextBox51.Text = "В"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T2RXXXXG3S_3
        '
        Me.T2RXXXXG3S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG3S_3.Location = New System.Drawing.Point(356, 292)
        Me.T2RXXXXG3S_3.Name = "T2RXXXXG3S_3"
        Me.T2RXXXXG3S_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG3S_3.TabIndex = 120
        Me.T2RXXXXG3S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_3
        '
        Me.T2RXXXXG2S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_3.Location = New System.Drawing.Point(76, 292)
        Me.T2RXXXXG2S_3.Name = "T2RXXXXG2S_3"
        Me.T2RXXXXG2S_3.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_3.TabIndex = 119
        Me.T2RXXXXG2S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG4S_2
        '
        Me.T2RXXXXG4S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG4S_2.Location = New System.Drawing.Point(456, 268)
        Me.T2RXXXXG4S_2.Name = "T2RXXXXG4S_2"
        Me.T2RXXXXG4S_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG4S_2.TabIndex = 116
        Me.T2RXXXXG4S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_2
        '
        Me.T2RXXXXG6_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_2.Location = New System.Drawing.Point(656, 268)
        Me.T2RXXXXG6_2.Name = "T2RXXXXG6_2"
        Me.T2RXXXXG6_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_2.TabIndex = 118
        Me.T2RXXXXG6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_2
        '
        Me.T2RXXXXG5S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_2.Location = New System.Drawing.Point(556, 268)
        Me.T2RXXXXG5S_2.Name = "T2RXXXXG5S_2"
        Me.T2RXXXXG5S_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_2.TabIndex = 117
        Me.T2RXXXXG5S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.Enabled = False
        Me.TextBox45.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(1, 268)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(75, 23)
        Me.TextBox45.TabIndex = 72
        Me.TextBox45.Text = "Б"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T2RXXXXG3S_2
        '
        Me.T2RXXXXG3S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG3S_2.Location = New System.Drawing.Point(356, 268)
        Me.T2RXXXXG3S_2.Name = "T2RXXXXG3S_2"
        Me.T2RXXXXG3S_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG3S_2.TabIndex = 115
        Me.T2RXXXXG3S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_2
        '
        Me.T2RXXXXG2S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_2.Location = New System.Drawing.Point(76, 268)
        Me.T2RXXXXG2S_2.Name = "T2RXXXXG2S_2"
        Me.T2RXXXXG2S_2.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_2.TabIndex = 114
        Me.T2RXXXXG2S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG4S_1
        '
        Me.T2RXXXXG4S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG4S_1.Location = New System.Drawing.Point(456, 244)
        Me.T2RXXXXG4S_1.Name = "T2RXXXXG4S_1"
        Me.T2RXXXXG4S_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG4S_1.TabIndex = 111
        Me.T2RXXXXG4S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_1
        '
        Me.T2RXXXXG6_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_1.Location = New System.Drawing.Point(656, 244)
        Me.T2RXXXXG6_1.Name = "T2RXXXXG6_1"
        Me.T2RXXXXG6_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_1.TabIndex = 113
        Me.T2RXXXXG6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_1
        '
        Me.T2RXXXXG5S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_1.Location = New System.Drawing.Point(556, 244)
        Me.T2RXXXXG5S_1.Name = "T2RXXXXG5S_1"
        Me.T2RXXXXG5S_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_1.TabIndex = 112
        Me.T2RXXXXG5S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Enabled = False
        Me.TextBox39.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(1, 244)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(75, 23)
        Me.TextBox39.TabIndex = 66
        Me.TextBox39.Text = "А"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T2RXXXXG3S_1
        '
        Me.T2RXXXXG3S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG3S_1.Location = New System.Drawing.Point(356, 244)
        Me.T2RXXXXG3S_1.Name = "T2RXXXXG3S_1"
        Me.T2RXXXXG3S_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG3S_1.TabIndex = 110
        Me.T2RXXXXG3S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_1
        '
        Me.T2RXXXXG2S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_1.Location = New System.Drawing.Point(76, 244)
        Me.T2RXXXXG2S_1.Name = "T2RXXXXG2S_1"
        Me.T2RXXXXG2S_1.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_1.TabIndex = 109
        Me.T2RXXXXG2S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox33
        '
        Me.TextBox33.Enabled = False
        Me.TextBox33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(456, 220)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(100, 23)
        Me.TextBox33.TabIndex = 63
        Me.TextBox33.Text = "Пункт"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Enabled = False
        Me.TextBox34.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(656, 220)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 23)
        Me.TextBox34.TabIndex = 62
        Me.TextBox34.Text = "Код пільги"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Enabled = False
        Me.TextBox35.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(556, 220)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 23)
        Me.TextBox35.TabIndex = 61
        Me.TextBox35.Text = "Стаття"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(1, 220)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(75, 23)
        Me.TextBox14.TabIndex = 60
        Me.TextBox14.Text = "Підстава"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(356, 220)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 23)
        Me.TextBox15.TabIndex = 59
        Me.TextBox15.Text = "Підпункт"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(76, 220)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(280, 23)
        Me.TextBox16.TabIndex = 58
        Me.TextBox16.Text = "Норма Податкового кодексу України"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label148.Location = New System.Drawing.Point(0, 200)
        Me.Label148.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label148.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(757, 17)
        Me.Label148.TabIndex = 57
        Me.Label148.Text = "Таблиця 2. Підстави для застосування пільги"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R005G3_d2
        '
        Me.R005G3_d2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R005G3_d2.Location = New System.Drawing.Point(618, 150)
        Me.R005G3_d2.Name = "R005G3_d2"
        Me.R005G3_d2.ReadOnly = True
        Me.R005G3_d2.Size = New System.Drawing.Size(138, 23)
        Me.R005G3_d2.TabIndex = 108
        Me.R005G3_d2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label147.Location = New System.Drawing.Point(0, 139)
        Me.Label147.MaximumSize = New System.Drawing.Size(618, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(611, 34)
        Me.Label147.TabIndex = 55
        Me.Label147.Text = "Прибуток, звільнений від оподаткування, або збиток від діяльності, прибуток від я" & _
    "кої звільняється від оподаткування (всього)"
        '
        'T1RXXXXG1_1
        '
        Me.T1RXXXXG1_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG1_1.Location = New System.Drawing.Point(548, 112)
        Me.T1RXXXXG1_1.Name = "T1RXXXXG1_1"
        Me.T1RXXXXG1_1.ReadOnly = True
        Me.T1RXXXXG1_1.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG1_1.TabIndex = 99
        Me.T1RXXXXG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG1_3
        '
        Me.T1RXXXXG1_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG1_3.Location = New System.Drawing.Point(688, 112)
        Me.T1RXXXXG1_3.Name = "T1RXXXXG1_3"
        Me.T1RXXXXG1_3.ReadOnly = True
        Me.T1RXXXXG1_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG1_3.TabIndex = 107
        Me.T1RXXXXG1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG1_2
        '
        Me.T1RXXXXG1_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG1_2.Location = New System.Drawing.Point(618, 112)
        Me.T1RXXXXG1_2.Name = "T1RXXXXG1_2"
        Me.T1RXXXXG1_2.ReadOnly = True
        Me.T1RXXXXG1_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG1_2.TabIndex = 103
        Me.T1RXXXXG1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label146.Location = New System.Drawing.Point(0, 115)
        Me.Label146.MaximumSize = New System.Drawing.Size(546, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(512, 17)
        Me.Label146.TabIndex = 51
        Me.Label146.Text = "Прибуток, звільнений від оподаткування (на підставах...)"
        '
        'T1RXXXXG4_1
        '
        Me.T1RXXXXG4_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG4_1.Location = New System.Drawing.Point(548, 88)
        Me.T1RXXXXG4_1.Name = "T1RXXXXG4_1"
        Me.T1RXXXXG4_1.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG4_1.TabIndex = 98
        Me.T1RXXXXG4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG4_3
        '
        Me.T1RXXXXG4_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG4_3.Location = New System.Drawing.Point(688, 88)
        Me.T1RXXXXG4_3.Name = "T1RXXXXG4_3"
        Me.T1RXXXXG4_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG4_3.TabIndex = 106
        Me.T1RXXXXG4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG4_2
        '
        Me.T1RXXXXG4_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG4_2.Location = New System.Drawing.Point(618, 88)
        Me.T1RXXXXG4_2.Name = "T1RXXXXG4_2"
        Me.T1RXXXXG4_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG4_2.TabIndex = 102
        Me.T1RXXXXG4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label142.Location = New System.Drawing.Point(0, 91)
        Me.Label142.MaximumSize = New System.Drawing.Size(546, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(539, 17)
        Me.Label142.TabIndex = 47
        Me.Label142.Text = "різниці, що зменшують фінансовий результат до оподаткування"
        '
        'T1RXXXXG3_1
        '
        Me.T1RXXXXG3_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG3_1.Location = New System.Drawing.Point(548, 64)
        Me.T1RXXXXG3_1.Name = "T1RXXXXG3_1"
        Me.T1RXXXXG3_1.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG3_1.TabIndex = 97
        Me.T1RXXXXG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG3_3
        '
        Me.T1RXXXXG3_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG3_3.Location = New System.Drawing.Point(688, 64)
        Me.T1RXXXXG3_3.Name = "T1RXXXXG3_3"
        Me.T1RXXXXG3_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG3_3.TabIndex = 105
        Me.T1RXXXXG3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG3_2
        '
        Me.T1RXXXXG3_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG3_2.Location = New System.Drawing.Point(618, 64)
        Me.T1RXXXXG3_2.Name = "T1RXXXXG3_2"
        Me.T1RXXXXG3_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG3_2.TabIndex = 101
        Me.T1RXXXXG3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label141.Location = New System.Drawing.Point(0, 67)
        Me.Label141.MaximumSize = New System.Drawing.Size(548, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(548, 17)
        Me.Label141.TabIndex = 43
        Me.Label141.Text = "різниці, що збільшують фінансовий результат до оподаткування"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label145.Location = New System.Drawing.Point(548, 20)
        Me.Label145.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label145.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(68, 16)
        Me.Label145.TabIndex = 42
        Me.Label145.Text = "А"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label144.Location = New System.Drawing.Point(618, 20)
        Me.Label144.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label144.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(68, 16)
        Me.Label144.TabIndex = 41
        Me.Label144.Text = "Б"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label143.Location = New System.Drawing.Point(688, 20)
        Me.Label143.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label143.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(68, 16)
        Me.Label143.TabIndex = 40
        Me.Label143.Text = "В"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.Location = New System.Drawing.Point(468, 20)
        Me.Label140.MaximumSize = New System.Drawing.Size(398, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(80, 16)
        Me.Label140.TabIndex = 37
        Me.Label140.Text = "Підстава:"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T1RXXXXG2_1
        '
        Me.T1RXXXXG2_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG2_1.Location = New System.Drawing.Point(548, 40)
        Me.T1RXXXXG2_1.Name = "T1RXXXXG2_1"
        Me.T1RXXXXG2_1.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG2_1.TabIndex = 96
        Me.T1RXXXXG2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label139.Location = New System.Drawing.Point(0, 20)
        Me.Label139.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label139.MinimumSize = New System.Drawing.Size(406, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(406, 16)
        Me.Label139.TabIndex = 33
        Me.Label139.Text = "ПОКАЗНИК"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T1RXXXXG2_3
        '
        Me.T1RXXXXG2_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG2_3.Location = New System.Drawing.Point(688, 40)
        Me.T1RXXXXG2_3.Name = "T1RXXXXG2_3"
        Me.T1RXXXXG2_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG2_3.TabIndex = 104
        Me.T1RXXXXG2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG2_2
        '
        Me.T1RXXXXG2_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG2_2.Location = New System.Drawing.Point(618, 40)
        Me.T1RXXXXG2_2.Name = "T1RXXXXG2_2"
        Me.T1RXXXXG2_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG2_2.TabIndex = 100
        Me.T1RXXXXG2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label138.Location = New System.Drawing.Point(0, 43)
        Me.Label138.MaximumSize = New System.Drawing.Size(546, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(512, 17)
        Me.Label138.TabIndex = 30
        Me.Label138.Text = "Фінансовий результат, визначений у фінансовій звітності:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label137.Location = New System.Drawing.Point(0, 0)
        Me.Label137.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label137.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(757, 17)
        Me.Label137.TabIndex = 5
        Me.Label137.Text = "Таблиця 1. Розрахунок прибутку, що звільняється від оподаткування"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage4.Controls.Add(Me.R0166G3)
        Me.TabPage4.Controls.Add(Me.Label158)
        Me.TabPage4.Controls.Add(Me.R0165G3)
        Me.TabPage4.Controls.Add(Me.Label157)
        Me.TabPage4.Controls.Add(Me.R01642G3)
        Me.TabPage4.Controls.Add(Me.Label156)
        Me.TabPage4.Controls.Add(Me.R01641G3)
        Me.TabPage4.Controls.Add(Me.Label155)
        Me.TabPage4.Controls.Add(Me.R0164G3)
        Me.TabPage4.Controls.Add(Me.Label154)
        Me.TabPage4.Controls.Add(Me.R0163G3)
        Me.TabPage4.Controls.Add(Me.Label153)
        Me.TabPage4.Controls.Add(Me.R0162G3)
        Me.TabPage4.Controls.Add(Me.Label152)
        Me.TabPage4.Controls.Add(Me.R0161G3)
        Me.TabPage4.Controls.Add(Me.Label151)
        Me.TabPage4.Controls.Add(Me.R016G3_d3)
        Me.TabPage4.Controls.Add(Me.Label149)
        Me.TabPage4.Controls.Add(Me.Label150)
        Me.TabPage4.Controls.Add(Me.Label159)
        Me.TabPage4.Controls.Add(Me.Label160)
        Me.TabPage4.Controls.Add(Me.Label161)
        Me.TabPage4.Controls.Add(Me.Label162)
        Me.TabPage4.Controls.Add(Me.Label163)
        Me.TabPage4.Controls.Add(Me.Label164)
        Me.TabPage4.Controls.Add(Me.Label165)
        Me.TabPage4.Controls.Add(Me.Label166)
        Me.TabPage4.Controls.Add(Me.Label167)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(777, 334)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Дод.ЗП"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'R0166G3
        '
        Me.R0166G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0166G3.Location = New System.Drawing.Point(688, 292)
        Me.R0166G3.Name = "R0166G3"
        Me.R0166G3.Size = New System.Drawing.Size(68, 23)
        Me.R0166G3.TabIndex = 132
        Me.R0166G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label158.Location = New System.Drawing.Point(0, 295)
        Me.Label158.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(656, 34)
        Me.Label158.TabIndex = 122
        Me.Label158.Text = "Сума нарахованого авансового внеску з податку на прибуток відповідно до пункту 38" & _
    " підрозділу 4 розділу ХХ ПКУ"
        '
        'R0165G3
        '
        Me.R0165G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0165G3.Location = New System.Drawing.Point(688, 258)
        Me.R0165G3.Name = "R0165G3"
        Me.R0165G3.Size = New System.Drawing.Size(68, 23)
        Me.R0165G3.TabIndex = 131
        Me.R0165G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label157.Location = New System.Drawing.Point(0, 261)
        Me.Label157.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(683, 34)
        Me.Label157.TabIndex = 120
        Me.Label157.Text = "Сума нарахованого за звітний період податку на нерухоме майно, відмінне від земел" & _
    "ьної ділянки, відповідно до ст.266 ПКУ (п.137.6 ПКУ)"
        '
        'R01642G3
        '
        Me.R01642G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01642G3.Location = New System.Drawing.Point(688, 224)
        Me.R01642G3.Name = "R01642G3"
        Me.R01642G3.Size = New System.Drawing.Size(68, 23)
        Me.R01642G3.TabIndex = 130
        Me.R01642G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label156.Location = New System.Drawing.Point(0, 227)
        Me.Label156.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(647, 34)
        Me.Label156.TabIndex = 118
        Me.Label156.Text = "сума, що відноситься на зменшення нарахованої суми податку в наступних звітних (п" & _
    "одаткових) періодах (рядок 16.4 – рядок 16.4.1)"
        '
        'R01641G3
        '
        Me.R01641G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01641G3.Location = New System.Drawing.Point(688, 190)
        Me.R01641G3.Name = "R01641G3"
        Me.R01641G3.Size = New System.Drawing.Size(68, 23)
        Me.R01641G3.TabIndex = 129
        Me.R01641G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label155.Location = New System.Drawing.Point(0, 193)
        Me.Label155.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(647, 34)
        Me.Label155.TabIndex = 116
        Me.Label155.Text = "сума, що відноситься на зменшення нарахованої суми податку в поточному звітному (п" & _
    "одатковому) періоді"
        '
        'R0164G3
        '
        Me.R0164G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0164G3.Location = New System.Drawing.Point(688, 156)
        Me.R0164G3.Name = "R0164G3"
        Me.R0164G3.Size = New System.Drawing.Size(68, 23)
        Me.R0164G3.TabIndex = 128
        Me.R0164G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label154.Location = New System.Drawing.Point(0, 159)
        Me.Label154.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(656, 34)
        Me.Label154.TabIndex = 114
        Me.Label154.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивідендів" & _
    " (рядок 16.2 + рядок 16.3), у тому числі:"
        '
        'R0163G3
        '
        Me.R0163G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0163G3.Location = New System.Drawing.Point(688, 122)
        Me.R0163G3.Name = "R0163G3"
        Me.R0163G3.Size = New System.Drawing.Size(68, 23)
        Me.R0163G3.TabIndex = 127
        Me.R0163G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label153.Location = New System.Drawing.Point(0, 125)
        Me.Label153.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(656, 34)
        Me.Label153.TabIndex = 112
        Me.Label153.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивідендів" & _
    " у минулих періодах, не врахована у зменшення податку"
        '
        'R0162G3
        '
        Me.R0162G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

End Class
