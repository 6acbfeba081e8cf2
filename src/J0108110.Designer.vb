Partial Class J01081
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J01081))
        '
        'Label109
        '
        Me.Label109.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label109.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(310, 45)
        Me.Label109.TabIndex = 110
        Me.Label109.Text = "4.1.7 Сума зворотного коригування витрат з метою трансфертного ціноутворення (п.3" & _
            "9.5.5 ПКУ)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label106.Location = New System.Drawing.Point(0, 1994)
        Me.Label106.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label106.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(757, 17)
        Me.Label106.TabIndex = 109
        Me.Label106.Text = "Різниці, передбачені розділом І Податкового кодексу України"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0425G3
        '
        Me.R0425G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0425G3.Location = New System.Drawing.Point(688, 2014)
        Me.R0425G3.Name = "R0425G3"
        Me.R0425G3.Size = New System.Drawing.Size(68, 23)
        Me.R0425G3.TabIndex = 70
        Me.R0425G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label107.Location = New System.Drawing.Point(378, 2014)
        Me.Label107.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label107.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(310, 45)
        Me.Label107.TabIndex = 107
        Me.Label107.Text = "4.2.5 Сума пропорційного коригування доходів з метою трансфертного ціноутворення " & _
            "(п.39.5.5 ПКУ)"
        '
        'R0416G3
        '
        Me.R0416G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0416G3.Location = New System.Drawing.Point(310, 2014)
        Me.R0416G3.Name = "R0416G3"
        Me.R0416G3.Size = New System.Drawing.Size(68, 23)
        Me.R0416G3.TabIndex = 69
        Me.R0416G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label108.Location = New System.Drawing.Point(0, 2014)
        Me.Label108.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label108.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(310, 45)
        Me.Label108.TabIndex = 105
        Me.Label108.Text = "4.1.6 Сума зворотного коригування доходів з метою трансфертного ціноутворення (п." & _
            "39.5.5 ПКУ)"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label103.Location = New System.Drawing.Point(0, 1926)
        Me.Label103.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label103.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(757, 17)
        Me.Label103.TabIndex = 104
        Me.Label103.Text = "Інші різниці, передбачені розділом ІІІ Податкового кодексу України"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0424G3
        '
        Me.R0424G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0424G3.Location = New System.Drawing.Point(688, 1946)
        Me.R0424G3.Name = "R0424G3"
        Me.R0424G3.Size = New System.Drawing.Size(68, 23)
        Me.R0424G3.TabIndex = 68
        Me.R0424G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label104.Location = New System.Drawing.Point(378, 1946)
        Me.Label104.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label104.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(310, 45)
        Me.Label104.TabIndex = 102
        Me.Label104.Text = "4.2.4 Сума нарахованого страховиком податку на дохід за ставкою, визначеною в під" & _
            "пункті 136.2.1 ПКУ (п.141.1.1 ПКУ)"
        '
        'R0415G3
        '
        Me.R0415G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0415G3.Location = New System.Drawing.Point(310, 1863)
        Me.R0415G3.Name = "R0415G3"
        Me.R0415G3.Size = New System.Drawing.Size(68, 23)
        Me.R0415G3.TabIndex = 67
        Me.R0415G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label101.Location = New System.Drawing.Point(0, 1863)
        Me.Label101.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label101.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(310, 60)
        Me.Label101.TabIndex = 98
        Me.Label101.Text = "4.1.5 Сума від’ємного фінансового результа-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ту від продажу або іншого в" & _
            "ідчуження цінних паперів, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "відображеного у складі фінансового результату" & _
            " звітного періоду " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(п.141.2.1 ПКУ)"
        '
        'R0414G3
        '
        Me.R0414G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0414G3.Location = New System.Drawing.Point(310, 1788)
        Me.R0414G3.Name = "R0414G3"
        Me.R0414G3.Size = New System.Drawing.Size(68, 23)
        Me.R0414G3.TabIndex = 66
        Me.R0414G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label102.Location = New System.Drawing.Point(0, 1788)
        Me.Label102.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label102.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(310, 75)
        Me.Label102.TabIndex = 96
        Me.Label102.Text = resources.GetString("Label102.Text")
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.Location = New System.Drawing.Point(0, 1693)
        Me.Label98.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label98.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(757, 17)
        Me.Label98.TabIndex = 95
        Me.Label98.Text = "Різниці щодо операцій з продажу або іншого відчуження цінних паперів (стаття 141 " & _
            "ПКУ)"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0423G3
        '
        Me.R0423G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0423G3.Location = New System.Drawing.Point(688, 1713)
        Me.R0423G3.Name = "R0423G3"
        Me.R0423G3.Size = New System.Drawing.Size(68, 23)
        Me.R0423G3.TabIndex = 65
        Me.R0423G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.Location = New System.Drawing.Point(378, 1713)
        Me.Label99.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label99.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(310, 75)
        Me.Label99.TabIndex = 93
        Me.Label99.Text = "4.2.3 Сума позитивного фінансового резуль-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "тату від продажу або іншого відчуження" & _
            " цінних паперів, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "відображеного у складі фінансового результату до" & _
            " оподаткування " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "звітного періоду (п.141.2.2 ПКУ)"
        '
        'R0413G3
        '
        Me.R0413G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0413G3.Location = New System.Drawing.Point(310, 1713)
        Me.R0413G3.Name = "R0413G3"
        Me.R0413G3.Size = New System.Drawing.Size(68, 23)
        Me.R0413G3.TabIndex = 64
        Me.R0413G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label100.Location = New System.Drawing.Point(0, 1713)
        Me.Label100.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label100.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(310, 60)
        Me.Label100.TabIndex = 91
        Me.Label100.Text = "4.1.3 (ЦП) Сума позитивного загального " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "фінансового результату від операцій з" & _
            " продажу або іншого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "відчуження цінних паперів (п.141.2.5 ПКУ)"
        '
        'R0422G3
        '
        Me.R0422G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0422G3.Location = New System.Drawing.Point(688, 1645)
        Me.R0422G3.Name = "R0422G3"
        Me.R0422G3.Size = New System.Drawing.Size(68, 23)
        Me.R0422G3.TabIndex = 63
        Me.R0422G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label96.Location = New System.Drawing.Point(378, 1645)
        Me.Label96.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label96.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(310, 45)
        Me.Label96.TabIndex = 89
        Me.Label96.Text = "4.2.2 Сума коригування (зменшення)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "страховиком страхових резервів (п.14" & _
            "1.1.4 ПКУ)"
        '
        'R0412G3
        '
        Me.R0412G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0412G3.Location = New System.Drawing.Point(310, 1645)
        Me.R0412G3.Name = "R0412G3"
        Me.R0412G3.Size = New System.Drawing.Size(68, 23)
        Me.R0412G3.TabIndex = 62
        Me.R0412G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.Location = New System.Drawing.Point(0, 1645)
        Me.Label97.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label97.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(310, 45)
        Me.Label97.TabIndex = 87
        Me.Label97.Text = "4.1.2 Сума коригування (зменшення)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "страховиком страхових резервів (п.14" & _
            "1.1.3 ПКУ)"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label95.Location = New System.Drawing.Point(0, 1595)
        Me.Label95.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label95.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(757, 17)
        Me.Label95.TabIndex = 86
        Me.Label95.Text = "Страхові резерви страховиків (стаття 141 ПКУ)"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label92.Location = New System.Drawing.Point(0, 1576)
        Me.Label92.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label92.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(757, 16)
        Me.Label92.TabIndex = 85
        Me.Label92.Text = "4. Інші різниці"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0421G3
        '
        Me.R0421G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0421G3.Location = New System.Drawing.Point(688, 1615)
        Me.R0421G3.Name = "R0421G3"
        Me.R0421G3.Size = New System.Drawing.Size(68, 23)
        Me.R0421G3.TabIndex = 61
        Me.R0421G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label93.Location = New System.Drawing.Point(378, 1615)
        Me.Label93.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label93.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(310, 30)
        Me.Label93.TabIndex = 83
        Me.Label93.Text = "4.2.1 Сума страхового резерву (п.141.1.4 ПКУ)"
        '
        'R0411G3
        '
        Me.R0411G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0411G3.Location = New System.Drawing.Point(310, 1615)
        Me.R0411G3.Name = "R0411G3"
        Me.R0411G3.Size = New System.Drawing.Size(68, 23)
        Me.R0411G3.TabIndex = 60
        Me.R0411G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label94.Location = New System.Drawing.Point(0, 1615)
        Me.Label94.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label94.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(310, 30)
        Me.Label94.TabIndex = 81
        Me.Label94.Text = "4.1.1 Сума витрат страховика на формування страхових резервів (п.141.1.3 ПКУ)"
        '
        'R0319G3
        '
        Me.R0319G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0319G3.Location = New System.Drawing.Point(310, 1498)
        Me.R0319G3.Name = "R0319G3"
        Me.R0319G3.Size = New System.Drawing.Size(68, 23)
        Me.R0319G3.TabIndex = 59
        Me.R0319G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label91.Location = New System.Drawing.Point(0, 1498)
        Me.Label91.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label91.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(310, 75)
        Me.Label91.TabIndex = 79
        Me.Label91.Text = resources.GetString("Label91.Text")
        '
        'R0318G3
        '
        Me.R0318G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0318G3.Location = New System.Drawing.Point(310, 1468)
        Me.R0318G3.Name = "R0318G3"
        Me.R0318G3.Size = New System.Drawing.Size(68, 23)
        Me.R0318G3.TabIndex = 58
        Me.R0318G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 1468)
        Me.Label90.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label90.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(310, 30)
        Me.Label90.TabIndex = 77
        Me.Label90.Text = "3.1.8 Сума витрат по нарахуванню роялті (п.140.5.5-140.5.7 ПКУ)"
        '
        'R0317G3
        '
        Me.R0317G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0317G3.Location = New System.Drawing.Point(310, 1423)
        Me.R0317G3.Name = "R0317G3"
        Me.R0317G3.Size = New System.Drawing.Size(68, 23)
        Me.R0317G3.TabIndex = 57
        Me.R0317G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label89.Location = New System.Drawing.Point(0, 1423)
        Me.Label89.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label89.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(310, 45)
        Me.Label89.TabIndex = 75
        Me.Label89.Text = "3.1.7 30% вартості товарів, у т.ч. необо-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ротних активів, придбаних у нерезидентів, " & _
            "зазначених у " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "п.39.2.1.2 (п.140.5.4 ПКУ)"
        '
        'R0316G3
        '
        Me.R0316G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0316G3.Location = New System.Drawing.Point(310, 1288)
        Me.R0316G3.Name = "R0316G3"
        Me.R0316G3.Size = New System.Drawing.Size(68, 23)
        Me.R0316G3.TabIndex = 56
        Me.R0316G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label88.Location = New System.Drawing.Point(0, 1288)
        Me.Label88.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label88.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(310, 135)
        Me.Label88.TabIndex = 73
        Me.Label88.Text = resources.GetString("Label88.Text")
        '
        'R0315G3
        '
        Me.R0315G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0315G3.Location = New System.Drawing.Point(310, 1228)
        Me.R0315G3.Name = "R0315G3"
        Me.R0315G3.Size = New System.Drawing.Size(68, 23)
        Me.R0315G3.TabIndex = 55
        Me.R0315G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 1228)
        Me.Label87.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label87.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(310, 60)
        Me.Label87.TabIndex = 71
        Me.Label87.Text = "3.1.5 Сума втрат від інвестицій в дочірні" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "підприємства, розрахованих за методом уч" & _
            "асті в капіталі або методом " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "пропорційної консолідації (п.140.5.3 ПКУ)"
        '
        'R0314G3
        '
        Me.R0314G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0314G3.Location = New System.Drawing.Point(310, 1168)
        Me.R0314G3.Name = "R0314G3"
        Me.R0314G3.Size = New System.Drawing.Size(68, 23)
        Me.R0314G3.TabIndex = 54
        Me.R0314G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label86.Location = New System.Drawing.Point(0, 1168)
        Me.Label86.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label86.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(310, 60)
        Me.Label86.TabIndex = 69
        Me.Label86.Text = "3.1.4 (ТЦ) Сума перевищення договірної " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "вартості придбаних товарів над звичай" & _
            "ною ціною при здійсненні" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "контрольованих операцій згідно ст.39 (п.14" & _
            "0.5.2 ПКУ)"
        '
        'R0313G3
        '
        Me.R0313G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0313G3.Location = New System.Drawing.Point(310, 1108)
        Me.R0313G3.Name = "R0313G3"
        Me.R0313G3.Size = New System.Drawing.Size(68, 23)
        Me.R0313G3.TabIndex = 53
        Me.R0313G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.Location = New System.Drawing.Point(0, 1108)
        Me.Label85.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label85.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(310, 60)
        Me.Label85.TabIndex = 67
        Me.Label85.Text = "3.1.3 (ТЦ) Сума перевищення звичайних цін " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "над договірною вартістю товарів при з" & _
            "дій-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сненні контрольованих операцій у випадках, ви" & _
            "значених" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "статтею 39 (п.140.5.1 ПКУ)"
        '
        'R0312G3
        '
        Me.R0312G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0312G3.Location = New System.Drawing.Point(310, 1033)
        Me.R0312G3.Name = "R0312G3"
        Me.R0312G3.Size = New System.Drawing.Size(68, 23)
        Me.R0312G3.TabIndex = 51
        Me.R0312G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.Location = New System.Drawing.Point(0, 1033)
        Me.Label84.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label84.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(310, 75)
        Me.Label84.TabIndex = 65
        Me.Label84.Text = "3.1.2 Сума відсотків та дооцінки, врахова-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "них у фінансовому результаті у поточному" & _
            " періоді на " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "інструменти власного капіталу, перекласифіковані" & _
            " у фінансові " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "зобов’язання (п.140.5.8 ПКУ)"
        '
        'R0325G3
        '
        Me.R0325G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0325G3.Location = New System.Drawing.Point(688, 1033)
        Me.R0325G3.Name = "R0325G3"
        Me.R0325G3.Size = New System.Drawing.Size(68, 23)
        Me.R0325G3.TabIndex = 52
        Me.R0325G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label83.Location = New System.Drawing.Point(378, 1033)
        Me.Label83.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label83.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(310, 75)
        Me.Label83.TabIndex = 63
        Me.Label83.Text = "3.2.5 Сума уцінки, врахованої у фінансовому " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "результаті до оподаткування у поточному " & _
            "періоді на інструменти" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "власного капіталу, перекласифіковані у фіна" & _
            "нсові " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "зобов’язання (п.140.4.3 ПКУ)"
        '
        'R0324G3
        '
        Me.R0324G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0324G3.Location = New System.Drawing.Point(688, 1003)
        Me.R0324G3.Name = "R0324G3"
        Me.R0324G3.Size = New System.Drawing.Size(68, 23)
        Me.R0324G3.TabIndex = 50
        Me.R0324G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label82.Location = New System.Drawing.Point(378, 1003)
        Me.Label82.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label82.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(310, 30)
        Me.Label82.TabIndex = 61
        Me.Label82.Text = "3.2.4 Сума від’ємного значення об’єкта оподаткування минулих (п.140.4.2 ПКУ)"
        '
        'R0323G3
        '
        Me.R0323G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0323G3.Location = New System.Drawing.Point(688, 928)
        Me.R0323G3.Name = "R0323G3"
        Me.R0323G3.Size = New System.Drawing.Size(68, 23)
        Me.R0323G3.TabIndex = 49
        Me.R0323G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(378, 928)
        Me.Label81.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label81.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(310, 75)
        Me.Label81.TabIndex = 59
        Me.Label81.Text = "3.2.3 Сума нарахованих доходів у вигляді " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "дивідендів, що підлягають виплаті від ін" & _
            "ших платників податків, які сплачують авансові внески з " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "податку на прибуток при" & _
            " виплаті дивідендів (п.140.4.1 ПКУ)"
        '
        'R0322G3
        '
        Me.R0322G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0322G3.Location = New System.Drawing.Point(688, 883)
        Me.R0322G3.Name = "R0322G3"
        Me.R0322G3.Size = New System.Drawing.Size(68, 23)
        Me.R0322G3.TabIndex = 48
        Me.R0322G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label80.Location = New System.Drawing.Point(378, 883)
        Me.Label80.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label80.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(310, 45)
        Me.Label80.TabIndex = 57
        Me.Label80.Text = "3.2.2 Сума нарахованих доходів від участі в капіталі інших платників податку на п" & _
            "рибуток підприємств (п.140.4.1 ПКУ)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(0, 804)
        Me.Label78.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label78.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(757, 16)
        Me.Label78.TabIndex = 56
        Me.Label78.Text = "3. Різниці, які виникають при здійсненні фінансових операцій (ст.140 ПКУ)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0321G3
        '
        Me.R0321G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0321G3.Location = New System.Drawing.Point(688, 823)
        Me.R0321G3.Name = "R0321G3"
        Me.R0321G3.Size = New System.Drawing.Size(68, 23)
        Me.R0321G3.TabIndex = 47
        Me.R0321G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(378, 823)
        Me.Label77.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label77.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(310, 60)
        Me.Label77.TabIndex = 54
        Me.Label77.Text = "3.2.1 Сума процентів у сумі, зменшеній на " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5% щорічно, яка збільшила фінансови" & _
            "й результат до " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "оподаткування минулих періодів (п.140.3 ПКУ)"
        '
        'R0311G3
        '
        Me.R0311G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0311G3.Location = New System.Drawing.Point(310, 823)
        Me.R0311G3.Name = "R0311G3"
        Me.R0311G3.Size = New System.Drawing.Size(68, 23)
        Me.R0311G3.TabIndex = 46
        Me.R0311G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(0, 823)
        Me.Label79.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label79.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(310, 90)
        Me.Label79.TabIndex = 51
        Me.Label79.Text = resources.GetString("Label79.Text")
        '
        'R0227G3
        '
        Me.R0227G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0227G3.Location = New System.Drawing.Point(688, 726)
        Me.R0227G3.Name = "R0227G3"
        Me.R0227G3.Size = New System.Drawing.Size(68, 23)
        Me.R0227G3.TabIndex = 45
        Me.R0227G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(378, 726)
        Me.Label76.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label76.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(310, 75)
        Me.Label76.TabIndex = 49
        Me.Label76.Text = resources.GetString("Label76.Text")
        '
        'R0226G3
        '
        Me.R0226G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0226G3.Location = New System.Drawing.Point(688, 651)
        Me.R0226G3.Name = "R0226G3"
        Me.R0226G3.Size = New System.Drawing.Size(68, 23)
        Me.R0226G3.TabIndex = 44
        Me.R0226G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(378, 651)
        Me.Label75.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label75.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(310, 75)
        Me.Label75.TabIndex = 47
        Me.Label75.Text = "2.2.6 Сума зменшення витрат фінансовою ус" & _
            "тановою від зменшення частини резерву, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "на яку збільшувався фінансовий результ" & _
            "ат до оподаткування у зв’язку з " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "перевищенням над лімітом (п.139.3.4 ПКУ)"
        '
        'R0215G3
        '
        Me.R0215G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0215G3.Location = New System.Drawing.Point(310, 576)
        Me.R0215G3.Name = "R0215G3"
        Me.R0215G3.Size = New System.Drawing.Size(68, 23)
        Me.R0215G3.TabIndex = 42
        Me.R0215G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.Location = New System.Drawing.Point(0, 576)
        Me.Label51.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label51.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(310, 105)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'R0225G3
        '
        Me.R0225G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0225G3.Location = New System.Drawing.Point(688, 576)
        Me.R0225G3.Name = "R0225G3"
        Me.R0225G3.Size = New System.Drawing.Size(68, 23)
        Me.R0225G3.TabIndex = 43
        Me.R0225G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(378, 576)
        Me.Label47.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label47.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(310, 75)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "2.2.5 Сума списання банком або небанків-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ською фінансовою установою у поперед" & _
            "ніх звітних періодах " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "активу, який у звітному періоді набув ознак, ви" & _
            "значених " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "підпунктом 14.1.11 (п.139.3.4 ПКУ)"
        '
        'R0224G3
        '
        Me.R0224G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0224G3.Location = New System.Drawing.Point(688, 501)
        Me.R0224G3.Name = "R0224G3"
        Me.R0224G3.Size = New System.Drawing.Size(68, 23)
        Me.R0224G3.TabIndex = 41
        Me.R0224G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(378, 501)
        Me.Label48.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label48.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(310, 75)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = resources.GetString("Label48.Text")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.Location = New System.Drawing.Point(0, 481)
        Me.Label49.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label49.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(757, 17)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "Страховий резерв банків (пункт 139.3 ПКУ)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0214G3
        '
        Me.R0214G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0214G3.Location = New System.Drawing.Point(310, 501)
        Me.R0214G3.Name = "R0214G3"
        Me.R0214G3.Size = New System.Drawing.Size(68, 23)
        Me.R0214G3.TabIndex = 40
        Me.R0214G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(0, 501)
        Me.Label50.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label50.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(310, 75)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "2.1.4 Сума перевищення розміру резерву фінансової установи станом на кінець подат" & _
            "кового (звітного) періоду над лімітом, який визначається відповідно до підпунк" & _
            "ту 139.3.3 (п.139.3.3 ПКУ)"
        '
        'R0213G3
        '
        Me.R0213G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0213G3.Location = New System.Drawing.Point(310, 418)
        Me.R0213G3.Name = "R0213G3"
        Me.R0213G3.Size = New System.Drawing.Size(68, 23)
        Me.R0213G3.TabIndex = 39
        Me.R0213G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.Location = New System.Drawing.Point(0, 418)
        Me.Label40.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label40.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(310, 60)
        Me.Label40.TabIndex = 36
        Me.Label40.Text = "2.1.3 Сума витрат від списання дебіторської" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "заборгованості, яка не відповідає п.14." & _
            "1.11 ПКУ, понад суму резерву сумнівних " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "боргів (п.139.2.1 ПКУ)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(0, 338)
        Me.Label46.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label46.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(757, 17)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Резерв сумнівних боргів (пункт 139.2 ПКУ)"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0223G3
        '
        Me.R0223G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0223G3.Location = New System.Drawing.Point(688, 358)
        Me.R0223G3.Name = "R0223G3"
        Me.R0223G3.Size = New System.Drawing.Size(68, 23)
        Me.R0223G3.TabIndex = 38
        Me.R0223G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(378, 358)
        Me.Label44.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label44.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(310, 60)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "2.2.3 Сума коригування (зменшення) резерву" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "сумнівних боргів, на яку збільшився фін" & _
            "ансовий результат до" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "оподаткування (п.139.2.2 ПКУ)"
        '
        'R0212G3
        '
        Me.R0212G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0212G3.Location = New System.Drawing.Point(310, 358)
        Me.R0212G3.Name = "R0212G3"
        Me.R0212G3.Size = New System.Drawing.Size(68, 23)
        Me.R0212G3.TabIndex = 37
        Me.R0212G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(0, 358)
        Me.Label45.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label45.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(310, 30)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "2.1.2 Сума витрат на формування резерву сумнівних боргів (п.139.2.1 ПКУ)"
        '
        'R0222G3
        '
        Me.R0222G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0222G3.Location = New System.Drawing.Point(688, 290)
        Me.R0222G3.Name = "R0222G3"
        Me.R0222G3.Size = New System.Drawing.Size(68, 23)
        Me.R0222G3.TabIndex = 36
        Me.R0222G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(378, 290)
        Me.Label38.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label38.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(310, 45)
        Me.Label38.TabIndex = 29
        Me.Label38.Text = "2.2.2 Сума коригування (зменшення) резервів та забезпечень для відшкодування наст" & _
            "упних (майбутніх) витрат (п.139.1.2 ПКУ)"
        '
        'R0221G3
        '
        Me.R0221G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0221G3.Location = New System.Drawing.Point(688, 245)
        Me.R0221G3.Name = "R0221G3"
        Me.R0221G3.Size = New System.Drawing.Size(68, 23)
        Me.R0221G3.TabIndex = 35
        Me.R0221G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.Location = New System.Drawing.Point(378, 245)
        Me.Label41.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label41.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(310, 45)
        Me.Label41.TabIndex = 25
        Me.Label41.Text = "2.2.1 Cума витрат, які відшкодовані за рахунок резервів та забезпечень (п.139.1.2 " & _
            "ПКУ)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.Location = New System.Drawing.Point(0, 225)
        Me.Label42.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label42.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(757, 17)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "Забезпечення для відшкодування наступних (майбутніх) витрат (пункт 139.1 ПКУ)"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0211G3
        '
        Me.R0211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0211G3.Location = New System.Drawing.Point(310, 245)
        Me.R0211G3.Name = "R0211G3"
        Me.R0211G3.Size = New System.Drawing.Size(68, 23)
        Me.R0211G3.TabIndex = 34
        Me.R0211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(0, 245)
        Me.Label43.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label43.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(310, 45)
        Me.Label43.TabIndex = 22
    End Sub

End Class
