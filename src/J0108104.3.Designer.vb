Partial Class J0108104
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J0108104))
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(0, 3769)
        Me.Label133.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label133.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(310, 32)
        Me.Label133.TabIndex = 158
        Me.Label133.Text = "01. Усього різниць, на які збільшується фінансовий результат"
        '
        'R04214G3
        '
        Me.R04214G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04214G3.Location = New System.Drawing.Point(688, 3531)
        Me.R04214G3.Name = "R04214G3"
        Me.R04214G3.Size = New System.Drawing.Size(68, 23)
        Me.R04214G3.TabIndex = 104
        Me.R04214G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label131.Location = New System.Drawing.Point(378, 3531)
        Me.Label131.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label131.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(310, 60)
        Me.Label131.TabIndex = 156
        Me.Label131.Text = "4.2.14 Сума доходів, визнаних внаслідок списання податкового боргу, анулювання а" & _
            "бо розстрочення (відстрочення) зобов'язань платника (п.39 підрозділу 4 розділу Х" & _
            "Х ПКУ)"
        '
        'R04213G3
        '
        Me.R04213G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04213G3.Location = New System.Drawing.Point(688, 3423)
        Me.R04213G3.Name = "R04213G3"
        Me.R04213G3.Size = New System.Drawing.Size(68, 23)
        Me.R04213G3.TabIndex = 103
        Me.R04213G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label129.Location = New System.Drawing.Point(378, 3423)
        Me.Label129.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label129.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(310, 105)
        Me.Label129.TabIndex = 154
        Me.Label129.Text = resources.GetString("Label129.Text")
        '
        'R04115G3
        '
        Me.R04115G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04115G3.Location = New System.Drawing.Point(310, 3423)
        Me.R04115G3.Name = "R04115G3"
        Me.R04115G3.Size = New System.Drawing.Size(68, 23)
        Me.R04115G3.TabIndex = 102
        Me.R04115G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label130.Location = New System.Drawing.Point(0, 3423)
        Me.Label130.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label130.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(310, 120)
        Me.Label130.TabIndex = 152
        Me.Label130.Text = resources.GetString("Label130.Text")
        '
        'R04212G3
        '
        Me.R04212G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04212G3.Location = New System.Drawing.Point(688, 3345)
        Me.R04212G3.Name = "R04212G3"
        Me.R04212G3.Size = New System.Drawing.Size(68, 23)
        Me.R04212G3.TabIndex = 101
        Me.R04212G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label127.Location = New System.Drawing.Point(378, 3345)
        Me.Label127.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label127.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(310, 60)
        Me.Label127.TabIndex = 150
        Me.Label127.Text = "4.2.12 Сума доходу, що виникла у платника податку, який є боржником за зовнішніми" & _
            " кредитами, залученими під державні гарантії (п.36 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04114G3
        '
        Me.R04114G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04114G3.Location = New System.Drawing.Point(310, 3345)
        Me.R04114G3.Name = "R04114G3"
        Me.R04114G3.Size = New System.Drawing.Size(68, 23)
        Me.R04114G3.TabIndex = 100
        Me.R04114G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label128.Location = New System.Drawing.Point(0, 3345)
        Me.Label128.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label128.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(310, 75)
        Me.Label128.TabIndex = 148
        Me.Label128.Text = resources.GetString("Label128.Text")
        '
        'R04211G3
        '
        Me.R04211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04211G3.Location = New System.Drawing.Point(688, 3252)
        Me.R04211G3.Name = "R04211G3"
        Me.R04211G3.Size = New System.Drawing.Size(68, 23)
        Me.R04211G3.TabIndex = 99
        Me.R04211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label126.Location = New System.Drawing.Point(378, 3252)
        Me.Label126.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label126.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(310, 90)
        Me.Label126.TabIndex = 146
        Me.Label126.Text = resources.GetString("Label126.Text")
        '
        'R04210G3
        '
        Me.R04210G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04210G3.Location = New System.Drawing.Point(688, 3159)
        Me.R04210G3.Name = "R04210G3"
        Me.R04210G3.Size = New System.Drawing.Size(68, 23)
        Me.R04210G3.TabIndex = 98
        Me.R04210G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label124.Location = New System.Drawing.Point(378, 3159)
        Me.Label124.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label124.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(310, 90)
        Me.Label124.TabIndex = 144
        Me.Label124.Text = resources.GetString("Label124.Text")
        '
        'R04113G3
        '
        Me.R04113G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04113G3.Location = New System.Drawing.Point(310, 3159)
        Me.R04113G3.Name = "R04113G3"
        Me.R04113G3.Size = New System.Drawing.Size(68, 23)
        Me.R04113G3.TabIndex = 97
        Me.R04113G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label125.Location = New System.Drawing.Point(0, 3159)
        Me.Label125.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label125.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(310, 90)
        Me.Label125.TabIndex = 142
        Me.Label125.Text = resources.GetString("Label125.Text")
        '
        'R0429G3
        '
        Me.R0429G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0429G3.Location = New System.Drawing.Point(688, 3099)
        Me.R0429G3.Name = "R0429G3"
        Me.R0429G3.Size = New System.Drawing.Size(68, 23)
        Me.R0429G3.TabIndex = 96
        Me.R0429G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label122.Location = New System.Drawing.Point(378, 3099)
        Me.Label122.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label122.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(310, 60)
        Me.Label122.TabIndex = 140
        Me.Label122.Text = "4.2.9 Сума коштів, що була перерахована на банківський рахунок або в касу контраг" & _
            "ента після 01.01.2015 (абз.2 п.18 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04112G3
        '
        Me.R04112G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04112G3.Location = New System.Drawing.Point(310, 3099)
        Me.R04112G3.Name = "R04112G3"
        Me.R04112G3.Size = New System.Drawing.Size(68, 23)
        Me.R04112G3.TabIndex = 95
        Me.R04112G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label123.Location = New System.Drawing.Point(0, 3099)
        Me.Label123.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label123.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(310, 45)
        Me.Label123.TabIndex = 138
        Me.Label123.Text = "4.1.12 Сума коштів, що надійшла на банків- ський рахунок або в касу після 01.01.2" & _
            "015 (абз.1 п.18 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R0428G3
        '
        Me.R0428G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0428G3.Location = New System.Drawing.Point(688, 3036)
        Me.R0428G3.Name = "R0428G3"
        Me.R0428G3.Size = New System.Drawing.Size(68, 23)
        Me.R0428G3.TabIndex = 94
        Me.R0428G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label120.Location = New System.Drawing.Point(378, 3036)
        Me.Label120.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label120.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(310, 60)
        Me.Label120.TabIndex = 136
        Me.Label120.Text = "4.2.8 Собівартість (її частина, визначена пропорційно сумі погашеної заборгованос" & _
            "ті) товарів (абз.2 п.1.2 п.17 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04111G3
        '
        Me.R04111G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04111G3.Location = New System.Drawing.Point(310, 3036)
        Me.R04111G3.Name = "R04111G3"
        Me.R04111G3.Size = New System.Drawing.Size(68, 23)
        Me.R04111G3.TabIndex = 93
        Me.R04111G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label121.Location = New System.Drawing.Point(0, 3036)
        Me.Label121.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label121.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(310, 45)
        Me.Label121.TabIndex = 134
        Me.Label121.Text = "4.1.11 Сума заборгованості (її частина), погашена покупцем (абз.2 п.1.2 п.17  під" & _
            "розділу 4 розділу ХХ ПКУ)"
        '
        'R0427G3
        '
        Me.R0427G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0427G3.Location = New System.Drawing.Point(688, 2988)
        Me.R0427G3.Name = "R0427G3"
        Me.R0427G3.Size = New System.Drawing.Size(68, 23)
        Me.R0427G3.TabIndex = 92
        Me.R0427G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label118.Location = New System.Drawing.Point(378, 2988)
        Me.Label118.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label118.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(310, 45)
        Me.Label118.TabIndex = 132
        Me.Label118.Text = "4.2.7 Сума погашеної платником – покупцем заборгованості (її частини) (абз.1 п.1." & _
            "2 п.17 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04110G3
        '
        Me.R04110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04110G3.Location = New System.Drawing.Point(310, 2940)
        Me.R04110G3.Name = "R04110G3"
        Me.R04110G3.Size = New System.Drawing.Size(68, 23)
        Me.R04110G3.TabIndex = 91
        Me.R04110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label119.Location = New System.Drawing.Point(0, 2940)
        Me.Label119.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label119.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(310, 45)
        Me.Label119.TabIndex = 128
        Me.Label119.Text = "4.1.10 Сума заборгованості, визнана судом чи за виконавчим написом нотаріуса ( п." & _
            "17  підрозділу 4 розділу ХХ ПКУ)"
        '
        'R0426G3
        '
        Me.R0426G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0426G3.Location = New System.Drawing.Point(688, 2862)
        Me.R0426G3.Name = "R0426G3"
        Me.R0426G3.Size = New System.Drawing.Size(68, 23)
        Me.R0426G3.TabIndex = 90
        Me.R0426G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label116.Location = New System.Drawing.Point(378, 2862)
        Me.Label116.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label116.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(310, 75)
        Me.Label116.TabIndex = 126
        Me.Label116.Text = resources.GetString("Label116.Text")
        '
        'R0419G3
        '
        Me.R0419G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0419G3.Location = New System.Drawing.Point(310, 2862)
        Me.R0419G3.Name = "R0419G3"
        Me.R0419G3.Size = New System.Drawing.Size(68, 23)
        Me.R0419G3.TabIndex = 89
        Me.R0419G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label117.Location = New System.Drawing.Point(0, 2862)
        Me.Label117.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label117.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(310, 60)
        Me.Label117.TabIndex = 124
        Me.Label117.Text = "4.1.9 Сума заборгованості, попередньо віднесеної до зменшення доходу згідно з п.1" & _
            "59.1.1 ПКУ у редакції 01.01.2015 року (пп.1.1 п.17 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R0418G3
        '
        Me.R0418G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0418G3.Location = New System.Drawing.Point(310, 2754)
        Me.R0418G3.Name = "R0418G3"
        Me.R0418G3.Size = New System.Drawing.Size(68, 23)
        Me.R0418G3.TabIndex = 88
        Me.R0418G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label115.Location = New System.Drawing.Point(0, 2754)
        Me.Label115.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label115.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(310, 105)
        Me.Label115.TabIndex = 122
        Me.Label115.Text = resources.GetString("Label115.Text")
        '
        'R0417G3
        '
        Me.R0417G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0417G3.Location = New System.Drawing.Point(310, 2661)
        Me.R0417G3.Name = "R0417G3"
        Me.R0417G3.Size = New System.Drawing.Size(68, 23)
        Me.R0417G3.TabIndex = 87
        Me.R0417G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label114.Location = New System.Drawing.Point(0, 2661)
        Me.Label114.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label114.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(310, 90)
        Me.Label114.TabIndex = 120
        Me.Label114.Text = resources.GetString("Label114.Text")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label112.Location = New System.Drawing.Point(0, 2548)
        Me.Label112.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label112.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(757, 17)
        Me.Label112.TabIndex = 119
        Me.Label112.Text = "Різниці, передбачені підрозділом 4 розділу ХХ Податкового кодексу України"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0416G3
        '
        Me.R0416G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0416G3.Location = New System.Drawing.Point(310, 2568)
        Me.R0416G3.Name = "R0416G3"
        Me.R0416G3.Size = New System.Drawing.Size(68, 23)
        Me.R0416G3.TabIndex = 86
        Me.R0416G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label113.Location = New System.Drawing.Point(0, 2568)
        Me.Label113.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label113.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(310, 90)
        Me.Label113.TabIndex = 117
        Me.Label113.Text = resources.GetString("Label113.Text")
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label110.Location = New System.Drawing.Point(0, 2450)
        Me.Label110.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label110.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(757, 17)
        Me.Label110.TabIndex = 116
        Me.Label110.Text = "Різниці, передбачені розділом ІІ Податкового кодексу України"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0415G3
        '
        Me.R0415G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0415G3.Location = New System.Drawing.Point(310, 2470)
        Me.R0415G3.Name = "R0415G3"
        Me.R0415G3.Size = New System.Drawing.Size(68, 23)
        Me.R0415G3.TabIndex = 85
        Me.R0415G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label111.Location = New System.Drawing.Point(0, 2470)
        Me.Label111.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label111.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(310, 75)
        Me.Label111.TabIndex = 114
        Me.Label111.Text = "4.1.5 Сума сплачених платежів, внесків, премій за договором довгострокового страх" & _
            "ування життя чи договором страхування в межах недержавного пенсійного забезпечен" & _
            "ня (ст.123-1 ПКУ)"
        '
        'R0425G3
        '
        Me.R0425G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0425G3.Location = New System.Drawing.Point(688, 2402)
        Me.R0425G3.Name = "R0425G3"
        Me.R0425G3.Size = New System.Drawing.Size(68, 23)
        Me.R0425G3.TabIndex = 84
        Me.R0425G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label105.Location = New System.Drawing.Point(378, 2402)
        Me.Label105.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label105.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(310, 45)
        Me.Label105.TabIndex = 112
        Me.Label105.Text = "4.2.5 Сума пропорційного коригування витрат з метою трансфертного ціноутворення (" & _
            "п.39.5.5 ПКУ)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label106.Location = New System.Drawing.Point(0, 2337)
        Me.Label106.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label106.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(757, 17)
        Me.Label106.TabIndex = 109
        Me.Label106.Text = "Різниці, передбачені розділом І Податкового кодексу України"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0424G3
        '
        Me.R0424G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0424G3.Location = New System.Drawing.Point(688, 2357)
        Me.R0424G3.Name = "R0424G3"
        Me.R0424G3.Size = New System.Drawing.Size(68, 23)
        Me.R0424G3.TabIndex = 83
        Me.R0424G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label107.Location = New System.Drawing.Point(378, 2357)
        Me.Label107.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label107.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(310, 45)
        Me.Label107.TabIndex = 107
        Me.Label107.Text = "4.2.4 Сума пропорційного коригування доходів з метою трансфертного ціноутворення " & _
            "(п.39.5.5 ПКУ)"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label103.Location = New System.Drawing.Point(0, 2269)
        Me.Label103.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label103.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(757, 17)
        Me.Label103.TabIndex = 104
        Me.Label103.Text = "Інші різниці"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0423G3
        '
        Me.R0423G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0423G3.Location = New System.Drawing.Point(688, 2289)
        Me.R0423G3.Name = "R0423G3"
        Me.R0423G3.Size = New System.Drawing.Size(68, 23)
        Me.R0423G3.TabIndex = 82
        Me.R0423G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label104.Location = New System.Drawing.Point(378, 2289)
        Me.Label104.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label104.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(310, 45)
        Me.Label104.TabIndex = 102
        Me.Label104.Text = "4.2.3 Сума нарахованого страховиком податку на дохід за ставкою, визначеною в під" & _
            "пункті 136.2.1 ПКУ (п.141.1.1 ПКУ)"
        '
        'R0414G3
        '
        Me.R0414G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0414G3.Location = New System.Drawing.Point(310, 2206)
        Me.R0414G3.Name = "R0414G3"
        Me.R0414G3.Size = New System.Drawing.Size(68, 23)
        Me.R0414G3.TabIndex = 81
        Me.R0414G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label102.Location = New System.Drawing.Point(0, 2206)
        Me.Label102.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label102.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(310, 60)
        Me.Label102.TabIndex = 96
        Me.Label102.Text = "4.1.4 (ЦП) Сума позитивного загального фінансового результату від операцій з прода" & _
            "жу або іншого відчуження цінних паперів (п.141.2.5 ПКУ)"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.Location = New System.Drawing.Point(0, 2030)
        Me.Label98.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label98.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(757, 17)
        Me.Label98.TabIndex = 95
        Me.Label98.Text = "Різниці щодо операцій з продажу або іншого відчуження цінних паперів"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.Location = New System.Drawing.Point(378, 2050)
        Me.Label99.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label99.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(310, 75)
        Me.Label99.TabIndex = 93
        Me.Label99.Text = "4.2.2 Сума позитивного фінансового резуль- тату від продажу або іншого відчужен" & _
            "ня цінних паперів, відображеного у складі фінансового результату до оподаткуван" & _
            "ня звітного періоду (п.141.2.2 ПКУ)"
        '
        'R0413G3
        '
        Me.R0413G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0413G3.Location = New System.Drawing.Point(310, 2128)
        Me.R0413G3.Name = "R0413G3"
        Me.R0413G3.Size = New System.Drawing.Size(68, 23)
        Me.R0413G3.TabIndex = 80
        Me.R0413G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label100.Location = New System.Drawing.Point(0, 2128)
        Me.Label100.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label100.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(310, 75)
        Me.Label100.TabIndex = 91
        Me.Label100.Text = "4.1.3 (ЦП) Сума від’ємного загального результату переоцінки цінних паперів, відобр" & _
            "аженого у складі фінансового результату до оподаткування у звітному періоді (п.1" & _
            "41.2.1 ПКУ)"
        '
        'R0422G3
        '
        Me.R0422G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0422G3.Location = New System.Drawing.Point(688, 2050)
        Me.R0422G3.Name = "R0422G3"
        Me.R0422G3.Size = New System.Drawing.Size(68, 23)
        Me.R0422G3.TabIndex = 79
        Me.R0422G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0412G3
        '
        Me.R0412G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0412G3.Location = New System.Drawing.Point(310, 2050)
        Me.R0412G3.Name = "R0412G3"
        Me.R0412G3.Size = New System.Drawing.Size(68, 23)
        Me.R0412G3.TabIndex = 78
        Me.R0412G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.Location = New System.Drawing.Point(0, 2050)
        Me.Label97.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label97.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(310, 60)
        Me.Label97.TabIndex = 87
        Me.Label97.Text = "4.1.2 Сума від’ємного фінансового результа- ту від продажу або іншого відчуженн" & _
            "я цінних паперів, відображеного у складі фінансового результату звітного періоду" & _
            " (п.141.2.1 ПКУ)"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label95.Location = New System.Drawing.Point(0, 1932)
        Me.Label95.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label95.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(757, 17)
        Me.Label95.TabIndex = 86
        Me.Label95.Text = "Страхові резерви страховиків"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label92.Location = New System.Drawing.Point(0, 1913)
        Me.Label92.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label92.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(757, 16)
        Me.Label92.TabIndex = 85
        Me.Label92.Text = "4. Інші різниці (ст.141, ст.39, ст.123.1, підрозділ 4 розділу ХХ ПКУ)"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0421G3
        '
        Me.R0421G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0421G3.Location = New System.Drawing.Point(688, 1952)
        Me.R0421G3.Name = "R0421G3"
        Me.R0421G3.Size = New System.Drawing.Size(68, 23)
        Me.R0421G3.TabIndex = 77
        Me.R0421G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label93.Location = New System.Drawing.Point(378, 1952)
        Me.Label93.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label93.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(310, 75)
        Me.Label93.TabIndex = 83
        Me.Label93.Text = "4.2.1 Від’ємна різниця між приростом сформованих страхових резервів та приростом" & _
            " відповідних резервів, розрахованих за методикою, визначеною уповноваженим орган" & _
            "ом (п.141.1.3 ПКУ)"
        '
        'R0411G3
        '
        Me.R0411G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0411G3.Location = New System.Drawing.Point(310, 1952)
        Me.R0411G3.Name = "R0411G3"
        Me.R0411G3.Size = New System.Drawing.Size(68, 23)
        Me.R0411G3.TabIndex = 76
        Me.R0411G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label94.Location = New System.Drawing.Point(0, 1952)
        Me.Label94.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label94.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(310, 75)
        Me.Label94.TabIndex = 81
        Me.Label94.Text = "4.1.1 Позитивна різниця між приростом сформованих страхових резервів та приростом" & _
            " відповідних резервів, розрахованих за методикою, визначеною уповноваженим орган" & _
            "ом (п.141.1.3 ПКУ)"
        '
        'R0319G3
        '
        Me.R0319G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0319G3.Location = New System.Drawing.Point(310, 1631)
        Me.R0319G3.Name = "R0319G3"
        Me.R0319G3.Size = New System.Drawing.Size(68, 23)
        Me.R0319G3.TabIndex = 72
        Me.R0319G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label91.Location = New System.Drawing.Point(0, 1631)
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
        Me.R0318G3.Location = New System.Drawing.Point(310, 1598)
        Me.R0318G3.Name = "R0318G3"
        Me.R0318G3.Size = New System.Drawing.Size(68, 23)
        Me.R0318G3.TabIndex = 71
        Me.R0318G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label90.Location = New System.Drawing.Point(0, 1598)
        Me.Label90.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label90.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(310, 30)
        Me.Label90.TabIndex = 77
        Me.Label90.Text = "3.1.8 Сума витрат по нарахуванню роялті (п.140.5.6-140.5.7 ПКУ)"
        '
        'R0317G3
        '
        Me.R0317G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0317G3.Location = New System.Drawing.Point(310, 1550)
        Me.R0317G3.Name = "R0317G3"
        Me.R0317G3.Size = New System.Drawing.Size(68, 23)
        Me.R0317G3.TabIndex = 70
        Me.R0317G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label89.Location = New System.Drawing.Point(0, 1550)
        Me.Label89.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label89.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(310, 45)
        Me.Label89.TabIndex = 75
        Me.Label89.Text = "3.1.7 30% вартості товарів, у т.ч. необо- ротних активів, придбаних у нерезидент" & _
            "ів, зазначених у п.39.2.1.2 (п.140.5.4 ПКУ)"
        '
        'R0316G3
        '
        Me.R0316G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0316G3.Location = New System.Drawing.Point(310, 1502)
        Me.R0316G3.Name = "R0316G3"
        Me.R0316G3.Size = New System.Drawing.Size(68, 23)
        Me.R0316G3.TabIndex = 69
        Me.R0316G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label88.Location = New System.Drawing.Point(0, 1502)
        Me.Label88.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label88.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(310, 45)
        Me.Label88.TabIndex = 73
        Me.Label88.Text = "3.1.6 30% вартості товарів, у т.ч. необо- ротних активів, придбаних у неприбутко" & _
            "вих організацій (п.140.5.4 ПКУ)"
        '
        'R0315G3
        '
        Me.R0315G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0315G3.Location = New System.Drawing.Point(310, 1439)
        Me.R0315G3.Name = "R0315G3"
        Me.R0315G3.Size = New System.Drawing.Size(68, 23)
        Me.R0315G3.TabIndex = 68
        Me.R0315G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label87.Location = New System.Drawing.Point(0, 1439)
        Me.Label87.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label87.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(310, 60)
        Me.Label87.TabIndex = 71
        Me.Label87.Text = "3.1.5 Сума втрат від інвестицій в дочірні підприємства, розрахованих за методом у" & _
            "часті в капіталі або методом пропорційної консолідації (п.140.5.3 ПКУ)"
        '
        'R0314G3
        '
        Me.R0314G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0314G3.Location = New System.Drawing.Point(310, 1376)
        Me.R0314G3.Name = "R0314G3"
        Me.R0314G3.Size = New System.Drawing.Size(68, 23)
        Me.R0314G3.TabIndex = 67
        Me.R0314G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label86.Location = New System.Drawing.Point(0, 1376)
        Me.Label86.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label86.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(310, 60)
        Me.Label86.TabIndex = 69
        Me.Label86.Text = "3.1.4 (ТЦ) Сума перевищення договірної вартості придбаних товарів над звичайною ц" & _
            "іною при здійсненні контрольованих операцій згідно ст.39 (п.140.5.2 ПКУ)"
        '
        'R0313G3
        '
        Me.R0313G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0313G3.Location = New System.Drawing.Point(310, 1313)
        Me.R0313G3.Name = "R0313G3"
        Me.R0313G3.Size = New System.Drawing.Size(68, 23)
        Me.R0313G3.TabIndex = 66
        Me.R0313G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.Location = New System.Drawing.Point(0, 1313)
        Me.Label85.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label85.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(310, 60)
        Me.Label85.TabIndex = 67
        Me.Label85.Text = "3.1.3 (ТЦ) Сума перевищення звичайних цін над договірною вартістю товарів при здій-" & _
            " сненні контрольованих операцій у випадках, визначених статтею 39 (п.140.5.1 ПКУ)"
        '
        'R0312G3
        '
        Me.R0312G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0312G3.Location = New System.Drawing.Point(310, 1091)
        Me.R0312G3.Name = "R0312G3"
        Me.R0312G3.Size = New System.Drawing.Size(68, 23)
        Me.R0312G3.TabIndex = 61
        Me.R0312G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.Location = New System.Drawing.Point(0, 1091)
        Me.Label84.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label84.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(310, 75)
        Me.Label84.TabIndex = 65
        Me.Label84.Text = "3.1.2 Сума відсотків та дооцінки, врахова- них у фінансовому результаті у поточно" & _
            "му періоді на інструменти власного капіталу, перекласифіковані у фінансові зобов" & _
            "’язання (п.140.5.8 ПКУ)"
        '
        'R03221G3
        '
        Me.R03221G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R03221G3.Location = New System.Drawing.Point(688, 1169)
        Me.R03221G3.Name = "R03221G3"
        Me.R03221G3.Size = New System.Drawing.Size(68, 23)
        Me.R03221G3.TabIndex = 63
        Me.R03221G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label83.Location = New System.Drawing.Point(378, 1169)
        Me.Label83.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label83.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(310, 45)
        Me.Label83.TabIndex = 63
        Me.Label83.Text = "3.2.2.1 Сума нарахованих доходів від участі в капіталі інших платників податку на" & _
            " прибуток підприємств (п.140.4.1 ПКУ)"
    End Sub

End Class
