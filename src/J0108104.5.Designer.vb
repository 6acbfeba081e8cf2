Partial Class J0108104
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label148
        '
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
        Me.R005G3_d2.TabIndex = 124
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
        Me.T1RXXXXG1_1.TabIndex = 115
        Me.T1RXXXXG1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG1_3
        '
        Me.T1RXXXXG1_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG1_3.Location = New System.Drawing.Point(688, 112)
        Me.T1RXXXXG1_3.Name = "T1RXXXXG1_3"
        Me.T1RXXXXG1_3.ReadOnly = True
        Me.T1RXXXXG1_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG1_3.TabIndex = 123
        Me.T1RXXXXG1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG1_2
        '
        Me.T1RXXXXG1_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG1_2.Location = New System.Drawing.Point(618, 112)
        Me.T1RXXXXG1_2.Name = "T1RXXXXG1_2"
        Me.T1RXXXXG1_2.ReadOnly = True
        Me.T1RXXXXG1_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG1_2.TabIndex = 119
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
        Me.T1RXXXXG4_1.TabIndex = 114
        Me.T1RXXXXG4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG4_3
        '
        Me.T1RXXXXG4_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG4_3.Location = New System.Drawing.Point(688, 88)
        Me.T1RXXXXG4_3.Name = "T1RXXXXG4_3"
        Me.T1RXXXXG4_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG4_3.TabIndex = 122
        Me.T1RXXXXG4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG4_2
        '
        Me.T1RXXXXG4_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG4_2.Location = New System.Drawing.Point(618, 88)
        Me.T1RXXXXG4_2.Name = "T1RXXXXG4_2"
        Me.T1RXXXXG4_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG4_2.TabIndex = 118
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
        Me.T1RXXXXG3_1.TabIndex = 113
        Me.T1RXXXXG3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG3_3
        '
        Me.T1RXXXXG3_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG3_3.Location = New System.Drawing.Point(688, 64)
        Me.T1RXXXXG3_3.Name = "T1RXXXXG3_3"
        Me.T1RXXXXG3_3.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG3_3.TabIndex = 121
        Me.T1RXXXXG3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG3_2
        '
        Me.T1RXXXXG3_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG3_2.Location = New System.Drawing.Point(618, 64)
        Me.T1RXXXXG3_2.Name = "T1RXXXXG3_2"
        Me.T1RXXXXG3_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG3_2.TabIndex = 117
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
        Me.T1RXXXXG2_1.TabIndex = 112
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
        Me.T1RXXXXG2_3.TabIndex = 120
        Me.T1RXXXXG2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T1RXXXXG2_2
        '
        Me.T1RXXXXG2_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T1RXXXXG2_2.Location = New System.Drawing.Point(618, 40)
        Me.T1RXXXXG2_2.Name = "T1RXXXXG2_2"
        Me.T1RXXXXG2_2.Size = New System.Drawing.Size(68, 23)
        Me.T1RXXXXG2_2.TabIndex = 116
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
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(777, 334)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Дод.ЗП"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'R01642G3
        '
        Me.R01642G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01642G3.Location = New System.Drawing.Point(688, 284)
        Me.R01642G3.Name = "R01642G3"
        Me.R01642G3.Size = New System.Drawing.Size(68, 23)
        Me.R01642G3.TabIndex = 146
        Me.R01642G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label156.Location = New System.Drawing.Point(0, 287)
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
        Me.R01641G3.Location = New System.Drawing.Point(688, 240)
        Me.R01641G3.Name = "R01641G3"
        Me.R01641G3.Size = New System.Drawing.Size(68, 23)
        Me.R01641G3.TabIndex = 145
        Me.R01641G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label155.Location = New System.Drawing.Point(0, 243)
        Me.Label155.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(647, 34)
        Me.Label155.TabIndex = 116
        Me.Label155.Text = "сума, що відноситься на зменшення нарахованої суми податку в поточному звітному (" & _
            "податковому) періоді"
        '
        'R0164G3
        '
        Me.R0164G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0164G3.Location = New System.Drawing.Point(688, 196)
        Me.R0164G3.Name = "R0164G3"
        Me.R0164G3.Size = New System.Drawing.Size(68, 23)
        Me.R0164G3.TabIndex = 144
        Me.R0164G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label154.Location = New System.Drawing.Point(0, 199)
        Me.Label154.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(656, 34)
        Me.Label154.TabIndex = 114
        Me.Label154.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивіденді" & _
            "в (рядок 16.2 + рядок 16.3), у тому числі:"
        '
        'R0163G3
        '
        Me.R0163G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0163G3.Location = New System.Drawing.Point(688, 152)
        Me.R0163G3.Name = "R0163G3"
        Me.R0163G3.Size = New System.Drawing.Size(68, 23)
        Me.R0163G3.TabIndex = 143
        Me.R0163G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label153.Location = New System.Drawing.Point(0, 155)
        Me.Label153.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(656, 34)
        Me.Label153.TabIndex = 112
        Me.Label153.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивіденді" & _
            "в у минулих періодах, не врахована у зменшення податку"
        '
        'R0162G3
        '
        Me.R0162G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0162G3.Location = New System.Drawing.Point(688, 108)
        Me.R0162G3.Name = "R0162G3"
        Me.R0162G3.Size = New System.Drawing.Size(68, 23)
        Me.R0162G3.TabIndex = 142
        Me.R0162G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label152.Location = New System.Drawing.Point(0, 111)
        Me.Label152.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(656, 34)
        Me.Label152.TabIndex = 110
        Me.Label152.Text = "Сума нарахованого та сплаченого авансового внеску у зв’язку із виплатою дивіденді" & _
            "в у звітному (податковому) періоді"
        '
        'R0161G3
        '
        Me.R0161G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0161G3.Location = New System.Drawing.Point(688, 64)
        Me.R0161G3.Name = "R0161G3"
        Me.R0161G3.Size = New System.Drawing.Size(68, 23)
        Me.R0161G3.TabIndex = 141
        Me.R0161G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label151.Location = New System.Drawing.Point(0, 67)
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
        Me.R016G3_d3.TabIndex = 140
        Me.R016G3_d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label149.Location = New System.Drawing.Point(0, 23)
        Me.Label149.MaximumSize = New System.Drawing.Size(688, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(665, 17)
        Me.Label149.TabIndex = 106
        Me.Label149.Text = "Зменшення нарахованої суми податку (рядок 16.1 + рядок 16.4.1 додатка ЗП)"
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
        Me.Label160.Location = New System.Drawing.Point(688, 84)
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
        Me.Label161.Location = New System.Drawing.Point(688, 128)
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
        Me.Label162.Location = New System.Drawing.Point(688, 172)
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
        Me.Label163.Location = New System.Drawing.Point(688, 216)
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
        Me.Label164.Location = New System.Drawing.Point(688, 260)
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
        Me.Label165.Location = New System.Drawing.Point(688, 304)
        Me.Label165.MaximumSize = New System.Drawing.Size(68, 0)
        Me.Label165.MinimumSize = New System.Drawing.Size(68, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(68, 17)
        Me.Label165.TabIndex = 130
        Me.Label165.Text = "16.4.2"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.TabPage7.AutoScrollMinSize = New System.Drawing.Size(0, 735)
        Me.TabPage7.Controls.Add(Me.R01041G4)
        Me.TabPage7.Controls.Add(Me.R01041G3)
        Me.TabPage7.Controls.Add(Me.R01041G5)
        Me.TabPage7.Controls.Add(Me.TextBox12)
        Me.TabPage7.Controls.Add(Me.TextBox13)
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
        Me.TabPage7.Controls.Add(Me.R0114G3_d3)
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
        'R01041G4
        '
        Me.R01041G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01041G4.Location = New System.Drawing.Point(340, 180)
        Me.R01041G4.Name = "R01041G4"
        Me.R01041G4.Size = New System.Drawing.Size(200, 23)
        Me.R01041G4.TabIndex = 160
        Me.R01041G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R01041G3
        '
        Me.R01041G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01041G3.Location = New System.Drawing.Point(140, 180)
        Me.R01041G3.Name = "R01041G3"
        Me.R01041G3.Size = New System.Drawing.Size(200, 23)
        Me.R01041G3.TabIndex = 159
        Me.R01041G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R01041G5
        '
        Me.R01041G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01041G5.Location = New System.Drawing.Point(540, 180)
        Me.R01041G5.Name = "R01041G5"
        Me.R01041G5.Size = New System.Drawing.Size(216, 23)
        Me.R01041G5.TabIndex = 161
        Me.R01041G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(70, 180)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(70, 23)
        Me.TextBox12.TabIndex = 243
        Me.TextBox12.Text = "4"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(2, 180)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(68, 23)
        Me.TextBox13.TabIndex = 242
        Me.TextBox13.Text = "А4.1"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R00121G3
        '
        Me.R00121G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R00121G3.Location = New System.Drawing.Point(540, 698)
        Me.R00121G3.Name = "R00121G3"
        Me.R00121G3.ReadOnly = True
        Me.R00121G3.Size = New System.Drawing.Size(216, 23)
        Me.R00121G3.TabIndex = 228
        Me.R00121G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox152
        '
        Me.TextBox152.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox152.Location = New System.Drawing.Point(70, 698)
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
        Me.TextBox153.Location = New System.Drawing.Point(2, 698)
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
        Me.R0207G4.Location = New System.Drawing.Point(340, 670)
        Me.R0207G4.Name = "R0207G4"
        Me.R0207G4.ReadOnly = True
        Me.R0207G4.Size = New System.Drawing.Size(200, 23)
        Me.R0207G4.TabIndex = 226
        Me.R0207G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0207G3
        '
        Me.R0207G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0207G3.Location = New System.Drawing.Point(140, 670)
        Me.R0207G3.Name = "R0207G3"
        Me.R0207G3.ReadOnly = True
        Me.R0207G3.Size = New System.Drawing.Size(200, 23)
        Me.R0207G3.TabIndex = 225
        Me.R0207G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0207G5
        '
        Me.R0207G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0207G5.Location = New System.Drawing.Point(540, 670)
        Me.R0207G5.Name = "R0207G5"
        Me.R0207G5.ReadOnly = True
        Me.R0207G5.Size = New System.Drawing.Size(216, 23)
        Me.R0207G5.TabIndex = 227
        Me.R0207G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox157
        '
        Me.TextBox157.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox157.Location = New System.Drawing.Point(70, 670)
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
        Me.TextBox158.Location = New System.Drawing.Point(2, 670)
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
        Me.R0206G4.Location = New System.Drawing.Point(340, 647)
        Me.R0206G4.Name = "R0206G4"
        Me.R0206G4.Size = New System.Drawing.Size(200, 23)
        Me.R0206G4.TabIndex = 223
        Me.R0206G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G3
        '
        Me.R0206G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G3.Location = New System.Drawing.Point(140, 647)
        Me.R0206G3.Name = "R0206G3"
        Me.R0206G3.Size = New System.Drawing.Size(200, 23)
        Me.R0206G3.TabIndex = 222
        Me.R0206G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G5
        '
        Me.R0206G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G5.Location = New System.Drawing.Point(540, 647)
        Me.R0206G5.Name = "R0206G5"
        Me.R0206G5.Size = New System.Drawing.Size(216, 23)
        Me.R0206G5.TabIndex = 224
        Me.R0206G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0206G2
        '
        Me.R0206G2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0206G2.Location = New System.Drawing.Point(70, 647)
        Me.R0206G2.Name = "R0206G2"
        Me.R0206G2.Size = New System.Drawing.Size(70, 23)
        Me.R0206G2.TabIndex = 221
        Me.R0206G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox143
        '
        Me.TextBox143.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(1, 647)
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
        Me.R0205G4.Location = New System.Drawing.Point(340, 624)
        Me.R0205G4.Name = "R0205G4"
        Me.R0205G4.Size = New System.Drawing.Size(200, 23)
        Me.R0205G4.TabIndex = 219
        Me.R0205G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0205G3
        '
        Me.R0205G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G3.Location = New System.Drawing.Point(139, 624)
        Me.R0205G3.Name = "R0205G3"
        Me.R0205G3.Size = New System.Drawing.Size(200, 23)
        Me.R0205G3.TabIndex = 218
        Me.R0205G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0205G5
        '
        Me.R0205G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0205G5.Location = New System.Drawing.Point(540, 624)
        Me.R0205G5.Name = "R0205G5"
    End Sub

End Class
