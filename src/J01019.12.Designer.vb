Partial Class J01019
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 490)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(672, 17)
        Me.Label56.TabIndex = 42
        Me.Label56.Text = " - гуманітарна допомога . . . . . . . . . . . . . . . . . . . . . . . . .ГД (2.4.2)"
        '
        'tx1R02041G3
        '
        Me.tx1R02041G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02041G3.Location = New System.Drawing.Point(671, 464)
        Me.tx1R02041G3.Name = "tx1R02041G3"
        Me.tx1R02041G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02041G3.TabIndex = 21
        Me.tx1R02041G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(3, 467)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(672, 17)
        Me.Label57.TabIndex = 40
        Me.Label57.Text = " - благодійна допомога  . . . . . . . . . . . . . . . . . . . . . . . . . . (2.4.1)"
        '
        'tx1R02040G3
        '
        Me.tx1R02040G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02040G3.Location = New System.Drawing.Point(671, 441)
        Me.tx1R02040G3.Name = "tx1R02040G3"
        Me.tx1R02040G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02040G3.TabIndex = 20
        Me.tx1R02040G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 444)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(672, 17)
        Me.Label58.TabIndex = 38
        Me.Label58.Text = "безповоротна фінансова допомога, пожертвування, милосердя, тощо, у т.ч. . . . (2.4" & _
            ")"
        '
        'tx1R02030G3
        '
        Me.tx1R02030G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02030G3.Location = New System.Drawing.Point(671, 418)
        Me.tx1R02030G3.Name = "tx1R02030G3"
        Me.tx1R02030G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02030G3.TabIndex = 19
        Me.tx1R02030G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(3, 421)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(672, 17)
        Me.Label59.TabIndex = 36
        Me.Label59.Text = "вартість активів, товарів для діяльності, визначеної установчими документами. (2" & _
            ".3)"
        '
        'tx1R02020G3
        '
        Me.tx1R02020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02020G3.Location = New System.Drawing.Point(671, 395)
        Me.tx1R02020G3.Name = "tx1R02020G3"
        Me.tx1R02020G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02020G3.TabIndex = 18
        Me.tx1R02020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 398)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(672, 17)
        Me.Label60.TabIndex = 34
        Me.Label60.Text = "сума видатків за спеціальним фондом відповідно до затверджених кошторисів . . (2.2" & _
            ")"
        '
        'tx1R02010G3
        '
        Me.tx1R02010G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02010G3.Location = New System.Drawing.Point(671, 372)
        Me.tx1R02010G3.Name = "tx1R02010G3"
        Me.tx1R02010G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02010G3.TabIndex = 17
        Me.tx1R02010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.Location = New System.Drawing.Point(3, 375)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(672, 17)
        Me.Label61.TabIndex = 32
        Me.Label61.Text = "сума видатків за загальним фондом відповідно до затверджених кошторисів . . . (2." & _
            "1)"
        '
        'tx1R02000G3
        '
        Me.tx1R02000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R02000G3.Location = New System.Drawing.Point(671, 349)
        Me.tx1R02000G3.Name = "tx1R02000G3"
        Me.tx1R02000G3.ReadOnly = True
        Me.tx1R02000G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R02000G3.TabIndex = 16
        Me.tx1R02000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.Location = New System.Drawing.Point(3, 352)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(672, 17)
        Me.Label62.TabIndex = 30
        Me.Label62.Text = "Видатки неприбуткових організацій (сума рядків 2.1 – 2.6) . . . . . . . . . . . (2" & _
            ")"
        '
        'tx1R01110G3
        '
        Me.tx1R01110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01110G3.Location = New System.Drawing.Point(671, 326)
        Me.tx1R01110G3.Name = "tx1R01110G3"
        Me.tx1R01110G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01110G3.TabIndex = 15
        Me.tx1R01110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.Location = New System.Drawing.Point(3, 329)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(672, 17)
        Me.Label63.TabIndex = 28
        Me.Label63.Text = "інші доходи  . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . (1.11)"
        '
        'tx1R01100G3
        '
        Me.tx1R01100G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01100G3.Location = New System.Drawing.Point(671, 303)
        Me.tx1R01100G3.Name = "tx1R01100G3"
        Me.tx1R01100G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01100G3.TabIndex = 14
        Me.tx1R01100G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(3, 306)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(672, 17)
        Me.Label64.TabIndex = 26
        Me.Label64.Text = "вартість активів (коштів, майна), отриманих при припиненні юридичної особи . (1.1" & _
            "0)"
        '
        'tx1R01090G3
        '
        Me.tx1R01090G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01090G3.Location = New System.Drawing.Point(671, 280)
        Me.tx1R01090G3.Name = "tx1R01090G3"
        Me.tx1R01090G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01090G3.TabIndex = 13
        Me.tx1R01090G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(3, 283)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(672, 17)
        Me.Label65.TabIndex = 24
        Me.Label65.Text = "пасивні доходи  . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . (1.9)"
        '
        'tx1R01080G3
        '
        Me.tx1R01080G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01080G3.Location = New System.Drawing.Point(671, 257)
        Me.tx1R01080G3.Name = "tx1R01080G3"
        Me.tx1R01080G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01080G3.TabIndex = 12
        Me.tx1R01080G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(3, 260)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(672, 17)
        Me.Label66.TabIndex = 22
        Me.Label66.Text = "суми, які надходять у вигляді внесків на недержавне пенсійне забезпечення . . (1." & _
            "8)"
        '
        'tx1R01070G3
        '
        Me.tx1R01070G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01070G3.Location = New System.Drawing.Point(671, 234)
        Me.tx1R01070G3.Name = "tx1R01070G3"
        Me.tx1R01070G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01070G3.TabIndex = 11
        Me.tx1R01070G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 237)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(672, 17)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "разові, періодичні, цільові внески та відрахування засновників і членів . . . (1." & _
            "7)"
        '
        'tx1R01063G3
        '
        Me.tx1R01063G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01063G3.Location = New System.Drawing.Point(671, 211)
        Me.tx1R01063G3.Name = "tx1R01063G3"
        Me.tx1R01063G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01063G3.TabIndex = 10
        Me.tx1R01063G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(3, 214)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(672, 17)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = " - суми коштів або товарів для потреб забезпечення проведення АТО . . . . . (1.6.3" & _
            ")"
        '
        'tx1R01062G3
        '
        Me.tx1R01062G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01062G3.Location = New System.Drawing.Point(671, 188)
        Me.tx1R01062G3.Name = "tx1R01062G3"
        Me.tx1R01062G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01062G3.TabIndex = 9
        Me.tx1R01062G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.Location = New System.Drawing.Point(3, 191)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(672, 17)
        Me.Label69.TabIndex = 16
        Me.Label69.Text = " - гуманітарна допомога . . . . . . . . . . . . . . . . . . . . . . . . .ГД (1.6.2" & _
            ")"
        '
        'tx1R01061G3
        '
        Me.tx1R01061G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01061G3.Location = New System.Drawing.Point(671, 165)
        Me.tx1R01061G3.Name = "tx1R01061G3"
        Me.tx1R01061G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01061G3.TabIndex = 8
        Me.tx1R01061G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.Location = New System.Drawing.Point(3, 168)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(672, 17)
        Me.Label70.TabIndex = 14
        Me.Label70.Text = " - благодійна допомога  . . . . . . . . . . . . . . . . . . . . . . . . . . (1.6.1" & _
            ")"
        '
        'tx1R01060G3
        '
        Me.tx1R01060G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01060G3.Location = New System.Drawing.Point(671, 142)
        Me.tx1R01060G3.Name = "tx1R01060G3"
        Me.tx1R01060G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01060G3.TabIndex = 7
        Me.tx1R01060G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.Location = New System.Drawing.Point(3, 145)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(672, 17)
        Me.Label71.TabIndex = 12
        Me.Label71.Text = "безповоротна фінансова допомога, пожертвування, милосердя, тощо, у т.ч. . . . (1." & _
            "6)"
        '
        'tx1R01050G3
        '
        Me.tx1R01050G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01050G3.Location = New System.Drawing.Point(671, 119)
        Me.tx1R01050G3.Name = "tx1R01050G3"
        Me.tx1R01050G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01050G3.TabIndex = 6
        Me.tx1R01050G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(3, 122)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(672, 17)
        Me.Label72.TabIndex = 10
        Me.Label72.Text = "вартість активів, товарів для діяльності, визначеної установчими документами. (1" & _
            ".5)"
        '
        'tx1R01040G3
        '
        Me.tx1R01040G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01040G3.Location = New System.Drawing.Point(671, 96)
        Me.tx1R01040G3.Name = "tx1R01040G3"
        Me.tx1R01040G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01040G3.TabIndex = 5
        Me.tx1R01040G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.Location = New System.Drawing.Point(3, 99)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(672, 17)
        Me.Label73.TabIndex = 8
        Me.Label73.Text = "дотації або субсидії, отримані з бюджетів, цільових фондів або як техдопомога (1." & _
            "4)"
        '
        'tx1R01030G3
        '
        Me.tx1R01030G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01030G3.Location = New System.Drawing.Point(671, 73)
        Me.tx1R01030G3.Name = "tx1R01030G3"
        Me.tx1R01030G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01030G3.TabIndex = 4
        Me.tx1R01030G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.Location = New System.Drawing.Point(3, 76)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(672, 17)
        Me.Label74.TabIndex = 6
        Me.Label74.Text = "доходи, що зараховані на рахунки спеціального фонду згідно із кошторисом  . . (1." & _
            "3)"
        '
        'tx1R01020G3
        '
        Me.tx1R01020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01020G3.Location = New System.Drawing.Point(671, 50)
        Me.tx1R01020G3.Name = "tx1R01020G3"
        Me.tx1R01020G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01020G3.TabIndex = 3
        Me.tx1R01020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(3, 53)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(672, 17)
        Me.Label75.TabIndex = 4
        Me.Label75.Text = "залишки коштів на спецрахунках, що перейшли з попереднього року . . . . . . . (1." & _
            "2)"
        '
        'tx1R01010G3
        '
        Me.tx1R01010G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01010G3.Location = New System.Drawing.Point(671, 27)
        Me.tx1R01010G3.Name = "tx1R01010G3"
        Me.tx1R01010G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01010G3.TabIndex = 2
        Me.tx1R01010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label76.Location = New System.Drawing.Point(3, 30)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(672, 17)
        Me.Label76.TabIndex = 2
        Me.Label76.Text = "фактично одержане фінансування бюджетної організації за загальним фондом  . . (1." & _
            "1)"
        '
        'tx1R01000G3
        '
        Me.tx1R01000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R01000G3.Location = New System.Drawing.Point(671, 4)
        Me.tx1R01000G3.Name = "tx1R01000G3"
        Me.tx1R01000G3.ReadOnly = True
        Me.tx1R01000G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R01000G3.TabIndex = 1
        Me.tx1R01000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(3, 7)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(672, 17)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Доходи неприбуткової організації (сума рядків 1.1 – 1.16) . . . . . . . . . . . (" & _
            "1)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 651)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(672, 17)
        Me.Label50.TabIndex = 54
        Me.Label50.Text = " - вартість активів, товарів, використаних не для установчої діяльності . . . (3.2" & _
            ")"
        '
        'gbVP2
        '
        Me.gbVP2.Controls.Add(Me.tx1R10000G3)
        Me.gbVP2.Controls.Add(Me.Label41)
        Me.gbVP2.Controls.Add(Me.tx1R09000G3)
        Me.gbVP2.Controls.Add(Me.Label42)
        Me.gbVP2.Controls.Add(Me.tx1R07000G3)
        Me.gbVP2.Controls.Add(Me.Label43)
        Me.gbVP2.Controls.Add(Me.tx1R6)
        Me.gbVP2.Controls.Add(Me.Label44)
        Me.gbVP2.Enabled = False
        Me.gbVP2.Font = New System.Drawing.Font("Courier New", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gbVP2.Location = New System.Drawing.Point(3, 749)
        Me.gbVP2.Name = "gbVP2"
        Me.gbVP2.Size = New System.Drawing.Size(758, 117)
        Me.gbVP2.TabIndex = 65
        Me.gbVP2.TabStop = False
        Me.gbVP2.Text = "Виправлення помилок:"
        '
        'tx1R10000G3
        '
        Me.tx1R10000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R10000G3.Location = New System.Drawing.Point(668, 89)
        Me.tx1R10000G3.Name = "tx1R10000G3"
        Me.tx1R10000G3.ReadOnly = True
        Me.tx1R10000G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R10000G3.TabIndex = 35
        Me.tx1R10000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 92)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(664, 17)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "Сума штрафу (3%) . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . .(10" & _
            ")"
        '
        'tx1R09000G3
        '
        Me.tx1R09000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R09000G3.Location = New System.Drawing.Point(668, 66)
        Me.tx1R09000G3.Name = "tx1R09000G3"
        Me.tx1R09000G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R09000G3.TabIndex = 34
        Me.tx1R09000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 69)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(664, 17)
        Me.Label42.TabIndex = 70
        Me.Label42.Text = "Пеня, нарахована на виконання вимог п.129.1.3 ПКУ  . . . . . . . . . . . . . . (9" & _
            ")"
        '
        'tx1R07000G3
        '
        Me.tx1R07000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R07000G3.Location = New System.Drawing.Point(668, 43)
        Me.tx1R07000G3.Name = "tx1R07000G3"
        Me.tx1R07000G3.ReadOnly = True
        Me.tx1R07000G3.Size = New System.Drawing.Size(88, 23)
        Me.tx1R07000G3.TabIndex = 33
        Me.tx1R07000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(664, 17)
        Me.Label43.TabIndex = 68
        Me.Label43.Text = "Збільшення (зменшення) податкового зобов’язання  . . . . . . . . . . . . . . . (" & _
            "7)"
        '
        'tx1R6
        '
        Me.tx1R6.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tx1R6.Location = New System.Drawing.Point(668, 20)
        Me.tx1R6.Name = "tx1R6"
        Me.tx1R6.Size = New System.Drawing.Size(88, 23)
        Me.tx1R6.TabIndex = 32
        Me.tx1R6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(656, 17)
        Me.Label44.TabIndex = 66
        Me.Label44.Text = "Податкове зобов’язання (р.6) з декларації, що уточнюється . . . . . . . . . . . ."
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk6.Location = New System.Drawing.Point(489, 400)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(159, 19)
        Me.chk6.TabIndex = 105
        Me.chk6.TabStop = False
        Me.chk6.Text = "Про власний капітал"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk7.Location = New System.Drawing.Point(670, 400)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(82, 19)
        Me.chk7.TabIndex = 106
        Me.chk7.TabStop = False
        Me.chk7.Text = "Примітки"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Enabled = False
        Me.chk10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk10.Location = New System.Drawing.Point(224, 424)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(138, 19)
        Me.chk10.TabIndex = 108
        Me.chk10.TabStop = False
        Me.chk10.Text = "фін.результати )"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Enabled = False
        Me.chk9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk9.Location = New System.Drawing.Point(155, 424)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(68, 19)
        Me.chk9.TabIndex = 107
        Me.chk9.TabStop = False
        Me.chk9.Text = "Баланс"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk12
        '
        Me.chk12.AutoSize = True
        Me.chk12.Enabled = False
        Me.chk12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk12.Location = New System.Drawing.Point(636, 424)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(138, 19)
        Me.chk12.TabIndex = 110
        Me.chk12.TabStop = False
        Me.chk12.Text = "фін.результати )"
        Me.chk12.UseVisualStyleBackColor = True
        '
        'chk11
        '
        Me.chk11.AutoSize = True
        Me.chk11.Enabled = False
        Me.chk11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk11.Location = New System.Drawing.Point(567, 424)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(68, 19)
        Me.chk11.TabIndex = 109
        Me.chk11.TabStop = False
        Me.chk11.Text = "Баланс"
        Me.chk11.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk8.Location = New System.Drawing.Point(10, 448)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(285, 19)
        Me.chk8.TabIndex = 111
        Me.chk8.TabStop = False
        Me.chk8.Text = "Про рез-ти фін.діяльності (бюдж.уст.)"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'J01019
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(794, 499)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.chk12)
        Me.Controls.Add(Me.chk11)
        Me.Controls.Add(Me.chk10)
        Me.Controls.Add(Me.chk9)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.txtRN)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.txtRD)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.txtON)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J01019"
        Me.Text = "FreeZvit - Фінансовий звіт суб’єкта малого підприємництва"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbVP.ResumeLayout(False)
        Me.gbVP.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.gbGD.ResumeLayout(False)
        Me.gbGD.PerformLayout()
        Me.gbVP2.ResumeLayout(False)
        Me.gbVP2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
