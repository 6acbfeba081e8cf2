Partial Class J0108104
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J0108104))
        '
        'R0324G3
        '
        Me.R0324G3.Font = New System.Drawing.Font("Courier New", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0324G3.Location = New System.Drawing.Point(688, 1280)
        Me.R0324G3.Name = "R0324G3"
        Me.R0324G3.Size = New System.Drawing.Size(68, 23)
        Me.R0324G3.TabIndex = 65
        Me.R0324G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label82.Location = New System.Drawing.Point(378, 1280)
        Me.Label82.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label82.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(310, 30)
        Me.Label82.TabIndex = 61
        Me.Label82.Text = "3.2.4 Сума від’ємного значення об’єкта оподаткування минулих років (п.140.4.2 ПКУ" & _
            ")"
        '
        'R0323G3
        '
        Me.R0323G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0323G3.Location = New System.Drawing.Point(688, 1217)
        Me.R0323G3.Name = "R0323G3"
        Me.R0323G3.Size = New System.Drawing.Size(68, 23)
        Me.R0323G3.TabIndex = 64
        Me.R0323G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(378, 1217)
        Me.Label81.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label81.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(310, 60)
        Me.Label81.TabIndex = 59
        Me.Label81.Text = "3.2.3 Сума нарахованих доходів у вигляді дивідендів, що підлягають виплаті від ін" & _
            "ших платників податку на прибуток та єдиного податку (п.140.4.1 ПКУ)"
        '
        'R0322G3
        '
        Me.R0322G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0322G3.Location = New System.Drawing.Point(688, 1091)
        Me.R0322G3.Name = "R0322G3"
        Me.R0322G3.Size = New System.Drawing.Size(68, 23)
        Me.R0322G3.TabIndex = 62
        Me.R0322G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label80.Location = New System.Drawing.Point(378, 1091)
        Me.Label80.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label80.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(310, 75)
        Me.Label80.TabIndex = 57
        Me.Label80.Text = "3.2.2 Сума уцінки, врахованої у фінансовому результаті до оподаткування у поточно" & _
            "му періоді на інструменти власного капіталу, перекласифіковані у фінансові зобо" & _
            "в’язання (п.140.4.3 ПКУ)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(0, 966)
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
        Me.R0321G3.Location = New System.Drawing.Point(688, 983)
        Me.R0321G3.Name = "R0321G3"
        Me.R0321G3.Size = New System.Drawing.Size(68, 23)
        Me.R0321G3.TabIndex = 60
        Me.R0321G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(378, 983)
        Me.Label77.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label77.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(310, 45)
        Me.Label77.TabIndex = 54
        Me.Label77.Text = "3.2.1 Сума процентів, зменшена щорічно на 5%, яка збільшила фінансовий результат " & _
            "до оподаткування минулих періодів(п.140.3 ПКУ)"
        '
        'R0311G3
        '
        Me.R0311G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0311G3.Location = New System.Drawing.Point(310, 983)
        Me.R0311G3.Name = "R0311G3"
        Me.R0311G3.Size = New System.Drawing.Size(68, 23)
        Me.R0311G3.TabIndex = 59
        Me.R0311G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(0, 983)
        Me.Label79.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label79.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(310, 105)
        Me.Label79.TabIndex = 51
        Me.Label79.Text = resources.GetString("Label79.Text")
        '
        'R0227G3
        '
        Me.R0227G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0227G3.Location = New System.Drawing.Point(688, 903)
        Me.R0227G3.Name = "R0227G3"
        Me.R0227G3.Size = New System.Drawing.Size(68, 23)
        Me.R0227G3.TabIndex = 58
        Me.R0227G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(378, 903)
        Me.Label76.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label76.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(310, 60)
        Me.Label76.TabIndex = 49
        Me.Label76.Text = "2.2.7 Сума доходів (зменшення витрат) від погашення раніше списаної за рахунок ре" & _
            "зерву заборгованості, яка не відповідає ознакам пп.14.1.11 ПКУ (п.139.3.4 ПКУ)"
        '
        'R0226G3
        '
        Me.R0226G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0226G3.Location = New System.Drawing.Point(688, 825)
        Me.R0226G3.Name = "R0226G3"
        Me.R0226G3.Size = New System.Drawing.Size(68, 23)
        Me.R0226G3.TabIndex = 57
        Me.R0226G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(378, 825)
        Me.Label75.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label75.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(310, 75)
        Me.Label75.TabIndex = 47
        Me.Label75.Text = "2.2.6 Сума зменшення витрат від зменшення частини резерву, на яку збільшувався фі" & _
            "нансовий результат до оподаткування у зв’язку з перевищенням над лімітом (п.139" & _
            ".3.4 ПКУ)"
        '
        'R0215G3
        '
        Me.R0215G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0215G3.Location = New System.Drawing.Point(310, 762)
        Me.R0215G3.Name = "R0215G3"
        Me.R0215G3.Size = New System.Drawing.Size(68, 23)
        Me.R0215G3.TabIndex = 55
        Me.R0215G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.Location = New System.Drawing.Point(0, 762)
        Me.Label51.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label51.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(310, 90)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'R0225G3
        '
        Me.R0225G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0225G3.Location = New System.Drawing.Point(688, 762)
        Me.R0225G3.Name = "R0225G3"
        Me.R0225G3.Size = New System.Drawing.Size(68, 23)
        Me.R0225G3.TabIndex = 56
        Me.R0225G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(378, 762)
        Me.Label47.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label47.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(310, 60)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "2.2.5 Сума списання у попередніх звітних періодах активу, який у звітному періоді " & _
            "набув ознак, визначених пп.14.1.11 ПКУ (п.139.3.4 ПКУ)"
        '
        'R0224G3
        '
        Me.R0224G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0224G3.Location = New System.Drawing.Point(688, 684)
        Me.R0224G3.Name = "R0224G3"
        Me.R0224G3.Size = New System.Drawing.Size(68, 23)
        Me.R0224G3.TabIndex = 54
        Me.R0224G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.Location = New System.Drawing.Point(378, 684)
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
        Me.Label49.Location = New System.Drawing.Point(1, 664)
        Me.Label49.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label49.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(757, 17)
        Me.Label49.TabIndex = 40
        Me.Label49.Text = "Резерви банків та небанківських фінансових установ"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0214G3
        '
        Me.R0214G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0214G3.Location = New System.Drawing.Point(310, 684)
        Me.R0214G3.Name = "R0214G3"
        Me.R0214G3.Size = New System.Drawing.Size(68, 23)
        Me.R0214G3.TabIndex = 53
        Me.R0214G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(0, 684)
        Me.Label50.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label50.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(310, 60)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "2.1.4 Сума перевищення розміру резерву станом на кінець податкового (звітного) пе" & _
            "ріоду над лімітом, який визначається відповідно до підпункту 139.3.3 ПКУ"
        '
        'R0213G3
        '
        Me.R0213G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0213G3.Location = New System.Drawing.Point(310, 616)
        Me.R0213G3.Name = "R0213G3"
        Me.R0213G3.Size = New System.Drawing.Size(68, 23)
        Me.R0213G3.TabIndex = 51
        Me.R0213G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.Location = New System.Drawing.Point(0, 616)
        Me.Label40.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label40.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(310, 45)
        Me.Label40.TabIndex = 36
        Me.Label40.Text = "2.1.3 Сума витрат від списання дебіторської заборгованості понад суму резерву сум" & _
            "нівних боргів (п.139.2.1 ПКУ)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(0, 533)
        Me.Label46.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label46.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(757, 17)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Резерв сумнівних боргів"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0222G3
        '
        Me.R0222G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0222G3.Location = New System.Drawing.Point(688, 553)
        Me.R0222G3.Name = "R0222G3"
        Me.R0222G3.Size = New System.Drawing.Size(68, 23)
        Me.R0222G3.TabIndex = 50
        Me.R0222G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(378, 553)
        Me.Label44.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label44.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(310, 60)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "2.2.2 Сума коригування (зменшення) резерву сумнівних боргів, на яку збільшився фі" & _
            "нансовий результат до оподаткування (п.139.2.2 ПКУ)"
        '
        'R0212G3
        '
        Me.R0212G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0212G3.Location = New System.Drawing.Point(310, 553)
        Me.R0212G3.Name = "R0212G3"
        Me.R0212G3.Size = New System.Drawing.Size(68, 23)
        Me.R0212G3.TabIndex = 49
        Me.R0212G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(0, 553)
        Me.Label45.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label45.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(310, 30)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "2.1.2 Сума витрат на формування резерву сумнівних боргів (п.139.2.1 ПКУ)"
        '
        'R02211G3
        '
        Me.R02211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R02211G3.Location = New System.Drawing.Point(688, 485)
        Me.R02211G3.Name = "R02211G3"
        Me.R02211G3.Size = New System.Drawing.Size(68, 23)
        Me.R02211G3.TabIndex = 48
        Me.R02211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(378, 485)
        Me.Label38.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label38.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(310, 45)
        Me.Label38.TabIndex = 29
        Me.Label38.Text = "2.2.1.1 Сума коригування (зменшення) забез- печень (резервів) для відшкодування " & _
            "наступ- них (майбутніх) витрат (п.139.1.2 ПКУ)"
        '
        'R0221G3
        '
        Me.R0221G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0221G3.Location = New System.Drawing.Point(688, 452)
        Me.R0221G3.Name = "R0221G3"
        Me.R0221G3.Size = New System.Drawing.Size(68, 23)
        Me.R0221G3.TabIndex = 47
        Me.R0221G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.Location = New System.Drawing.Point(378, 452)
        Me.Label41.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label41.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(310, 30)
        Me.Label41.TabIndex = 25
        Me.Label41.Text = "2.2.1 Cума використання створених забез- печень (резервів) витрат (п.139.1.2 ПКУ" & _
            ")"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.Location = New System.Drawing.Point(0, 432)
        Me.Label42.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label42.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(757, 17)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "Забезпечення для відшкодування наступних (майбутніх) витрат"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0211G3
        '
        Me.R0211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0211G3.Location = New System.Drawing.Point(310, 452)
        Me.R0211G3.Name = "R0211G3"
        Me.R0211G3.Size = New System.Drawing.Size(68, 23)
        Me.R0211G3.TabIndex = 46
        Me.R0211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(0, 452)
        Me.Label43.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label43.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(310, 45)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "2.1.1 Сума витрат на створення забезпечень (резервів) для відшкодування наступних" & _
            " (майбутніх) витрат (п.139.1.1 ПКУ)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(0, 413)
        Me.Label39.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label39.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(757, 16)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "2. Різниці, що виникають при формуванні забезпечень (резервів) (ст.139 ПКУ)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0123G3
        '
        Me.R0123G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0123G3.Location = New System.Drawing.Point(688, 272)
        Me.R0123G3.Name = "R0123G3"
        Me.R0123G3.Size = New System.Drawing.Size(68, 23)
        Me.R0123G3.TabIndex = 44
        Me.R0123G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(378, 272)
        Me.Label36.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label36.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(310, 75)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'R0113G3
        '
        Me.R0113G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0113G3.Location = New System.Drawing.Point(310, 272)
        Me.R0113G3.Name = "R0113G3"
        Me.R0113G3.Size = New System.Drawing.Size(68, 23)
        Me.R0113G3.TabIndex = 43
        Me.R0113G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(0, 272)
        Me.Label37.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label37.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(310, 75)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "1.1.3 Сума залишкової вартості окремого об’єкта невиробничих основних засобів або " & _
            "невиробничих нематеріальних активів, у разі ліквідації або продажу такого об’єкт" & _
            "а (п.138.1 ПКУ)"
        '
        'R01211G3
        '
        Me.R01211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01211G3.Location = New System.Drawing.Point(688, 83)
        Me.R01211G3.Name = "R01211G3"
        Me.R01211G3.Size = New System.Drawing.Size(68, 23)
        Me.R01211G3.TabIndex = 39
        Me.R01211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(378, 83)
        Me.Label33.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label33.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(310, 45)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "1.2.1.1 Cума дооцінки основних засобів або нематеріальних активів в межах попереднь" & _
            "о віднесених до витрат уцінки (п.138.2 ПКУ)"
        '
        'R01111G3
        '
        Me.R01111G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01111G3.Location = New System.Drawing.Point(310, 83)
        Me.R01111G3.Name = "R01111G3"
        Me.R01111G3.Size = New System.Drawing.Size(68, 23)
        Me.R01111G3.TabIndex = 38
        Me.R01111G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Label35.Text = "1.1.1.1 Сума уцінки та втрат від зменшення корисності основних засобів або нематері" & _
            "- альних активів, включених до витрат звітного періоду (п.138.1 ПКУ)"
        '
        'R0121G3
        '
        Me.R0121G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0121G3.Location = New System.Drawing.Point(688, 38)
        Me.R0121G3.Name = "R0121G3"
        Me.R0121G3.Size = New System.Drawing.Size(68, 23)
        Me.R0121G3.TabIndex = 37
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
        Me.R0111G3.TabIndex = 36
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
        Me.Label134.Location = New System.Drawing.Point(0, 3749)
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
        Me.Label136.Location = New System.Drawing.Point(0, 3794)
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
        Me.T2RXXXXG4S_3.TabIndex = 137
        Me.T2RXXXXG4S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_3
        '
        Me.T2RXXXXG6_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_3.Location = New System.Drawing.Point(656, 292)
        Me.T2RXXXXG6_3.Name = "T2RXXXXG6_3"
        Me.T2RXXXXG6_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_3.TabIndex = 139
        Me.T2RXXXXG6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_3
        '
        Me.T2RXXXXG5S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_3.Location = New System.Drawing.Point(556, 292)
        Me.T2RXXXXG5S_3.Name = "T2RXXXXG5S_3"
        Me.T2RXXXXG5S_3.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_3.TabIndex = 138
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
        Me.T2RXXXXG3S_3.TabIndex = 136
        Me.T2RXXXXG3S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_3
        '
        Me.T2RXXXXG2S_3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_3.Location = New System.Drawing.Point(76, 292)
        Me.T2RXXXXG2S_3.Name = "T2RXXXXG2S_3"
        Me.T2RXXXXG2S_3.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_3.TabIndex = 135
        Me.T2RXXXXG2S_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG4S_2
        '
        Me.T2RXXXXG4S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG4S_2.Location = New System.Drawing.Point(456, 268)
        Me.T2RXXXXG4S_2.Name = "T2RXXXXG4S_2"
        Me.T2RXXXXG4S_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG4S_2.TabIndex = 132
        Me.T2RXXXXG4S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_2
        '
        Me.T2RXXXXG6_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_2.Location = New System.Drawing.Point(656, 268)
        Me.T2RXXXXG6_2.Name = "T2RXXXXG6_2"
        Me.T2RXXXXG6_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_2.TabIndex = 134
        Me.T2RXXXXG6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_2
        '
        Me.T2RXXXXG5S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_2.Location = New System.Drawing.Point(556, 268)
        Me.T2RXXXXG5S_2.Name = "T2RXXXXG5S_2"
        Me.T2RXXXXG5S_2.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_2.TabIndex = 133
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
        Me.T2RXXXXG3S_2.TabIndex = 131
        Me.T2RXXXXG3S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_2
        '
        Me.T2RXXXXG2S_2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_2.Location = New System.Drawing.Point(76, 268)
        Me.T2RXXXXG2S_2.Name = "T2RXXXXG2S_2"
        Me.T2RXXXXG2S_2.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_2.TabIndex = 130
        Me.T2RXXXXG2S_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG4S_1
        '
        Me.T2RXXXXG4S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG4S_1.Location = New System.Drawing.Point(456, 244)
        Me.T2RXXXXG4S_1.Name = "T2RXXXXG4S_1"
        Me.T2RXXXXG4S_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG4S_1.TabIndex = 127
        Me.T2RXXXXG4S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG6_1
        '
        Me.T2RXXXXG6_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG6_1.Location = New System.Drawing.Point(656, 244)
        Me.T2RXXXXG6_1.Name = "T2RXXXXG6_1"
        Me.T2RXXXXG6_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG6_1.TabIndex = 129
        Me.T2RXXXXG6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG5S_1
        '
        Me.T2RXXXXG5S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG5S_1.Location = New System.Drawing.Point(556, 244)
        Me.T2RXXXXG5S_1.Name = "T2RXXXXG5S_1"
        Me.T2RXXXXG5S_1.Size = New System.Drawing.Size(100, 23)
        Me.T2RXXXXG5S_1.TabIndex = 128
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
        Me.T2RXXXXG3S_1.TabIndex = 126
        Me.T2RXXXXG3S_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'T2RXXXXG2S_1
        '
        Me.T2RXXXXG2S_1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.T2RXXXXG2S_1.Location = New System.Drawing.Point(76, 244)
        Me.T2RXXXXG2S_1.Name = "T2RXXXXG2S_1"
        Me.T2RXXXXG2S_1.Size = New System.Drawing.Size(280, 23)
        Me.T2RXXXXG2S_1.TabIndex = 125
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
    End Sub

End Class
