Partial Class J01019
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.gd08T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd08T3RXXXXG9D.TabIndex = 494
        Me.gd08T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd08T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG8
        '
        Me.gd08T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG8.Location = New System.Drawing.Point(550, 870)
        Me.gd08T3RXXXXG8.Name = "gd08T3RXXXXG8"
        Me.gd08T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd08T3RXXXXG8.TabIndex = 493
        Me.gd08T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd08T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG7
        '
        Me.gd08T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG7.Location = New System.Drawing.Point(490, 870)
        Me.gd08T3RXXXXG7.Name = "gd08T3RXXXXG7"
        Me.gd08T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd08T3RXXXXG7.TabIndex = 492
        Me.gd08T3RXXXXG7.Tag = "Кількість"
        Me.gd08T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG6S
        '
        Me.gd08T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG6S.Location = New System.Drawing.Point(450, 870)
        Me.gd08T3RXXXXG6S.Name = "gd08T3RXXXXG6S"
        Me.gd08T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd08T3RXXXXG6S.TabIndex = 491
        Me.gd08T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd08T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG5S
        '
        Me.gd08T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG5S.Location = New System.Drawing.Point(380, 870)
        Me.gd08T3RXXXXG5S.Name = "gd08T3RXXXXG5S"
        Me.gd08T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd08T3RXXXXG5S.TabIndex = 490
        Me.gd08T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd08T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG4S
        '
        Me.gd08T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG4S.Location = New System.Drawing.Point(310, 870)
        Me.gd08T3RXXXXG4S.Name = "gd08T3RXXXXG4S"
        Me.gd08T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd08T3RXXXXG4S.TabIndex = 489
        Me.gd08T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd08T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG4D
        '
        Me.gd08T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG4D.Location = New System.Drawing.Point(230, 870)
        Me.gd08T3RXXXXG4D.Name = "gd08T3RXXXXG4D"
        Me.gd08T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd08T3RXXXXG4D.TabIndex = 488
        Me.gd08T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd08T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG3S
        '
        Me.gd08T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG3S.Location = New System.Drawing.Point(80, 870)
        Me.gd08T3RXXXXG3S.Name = "gd08T3RXXXXG3S"
        Me.gd08T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd08T3RXXXXG3S.TabIndex = 487
        Me.gd08T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd08T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG2S
        '
        Me.gd08T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG2S.Location = New System.Drawing.Point(0, 870)
        Me.gd08T3RXXXXG2S.Name = "gd08T3RXXXXG2S"
        Me.gd08T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T3RXXXXG2S.TabIndex = 486
        Me.gd08T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd08T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG9S
        '
        Me.gd07T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG9S.Location = New System.Drawing.Point(700, 849)
        Me.gd07T3RXXXXG9S.Name = "gd07T3RXXXXG9S"
        Me.gd07T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd07T3RXXXXG9S.TabIndex = 485
        Me.gd07T3RXXXXG9S.Tag = "Номер акта"
        Me.gd07T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG9D
        '
        Me.gd07T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG9D.Location = New System.Drawing.Point(620, 849)
        Me.gd07T3RXXXXG9D.Name = "gd07T3RXXXXG9D"
        Me.gd07T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd07T3RXXXXG9D.TabIndex = 484
        Me.gd07T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd07T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG8
        '
        Me.gd07T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG8.Location = New System.Drawing.Point(550, 849)
        Me.gd07T3RXXXXG8.Name = "gd07T3RXXXXG8"
        Me.gd07T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd07T3RXXXXG8.TabIndex = 483
        Me.gd07T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd07T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG7
        '
        Me.gd07T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG7.Location = New System.Drawing.Point(490, 849)
        Me.gd07T3RXXXXG7.Name = "gd07T3RXXXXG7"
        Me.gd07T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd07T3RXXXXG7.TabIndex = 482
        Me.gd07T3RXXXXG7.Tag = "Кількість"
        Me.gd07T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG6S
        '
        Me.gd07T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG6S.Location = New System.Drawing.Point(450, 849)
        Me.gd07T3RXXXXG6S.Name = "gd07T3RXXXXG6S"
        Me.gd07T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd07T3RXXXXG6S.TabIndex = 481
        Me.gd07T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd07T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG5S
        '
        Me.gd07T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG5S.Location = New System.Drawing.Point(380, 849)
        Me.gd07T3RXXXXG5S.Name = "gd07T3RXXXXG5S"
        Me.gd07T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd07T3RXXXXG5S.TabIndex = 480
        Me.gd07T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd07T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG4S
        '
        Me.gd07T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG4S.Location = New System.Drawing.Point(310, 849)
        Me.gd07T3RXXXXG4S.Name = "gd07T3RXXXXG4S"
        Me.gd07T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd07T3RXXXXG4S.TabIndex = 479
        Me.gd07T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd07T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG4D
        '
        Me.gd07T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG4D.Location = New System.Drawing.Point(230, 849)
        Me.gd07T3RXXXXG4D.Name = "gd07T3RXXXXG4D"
        Me.gd07T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd07T3RXXXXG4D.TabIndex = 478
        Me.gd07T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd07T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG3S
        '
        Me.gd07T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG3S.Location = New System.Drawing.Point(80, 849)
        Me.gd07T3RXXXXG3S.Name = "gd07T3RXXXXG3S"
        Me.gd07T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd07T3RXXXXG3S.TabIndex = 477
        Me.gd07T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd07T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T3RXXXXG2S
        '
        Me.gd07T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T3RXXXXG2S.Location = New System.Drawing.Point(0, 849)
        Me.gd07T3RXXXXG2S.Name = "gd07T3RXXXXG2S"
        Me.gd07T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd07T3RXXXXG2S.TabIndex = 476
        Me.gd07T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd07T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG9S
        '
        Me.gd06T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG9S.Location = New System.Drawing.Point(700, 828)
        Me.gd06T3RXXXXG9S.Name = "gd06T3RXXXXG9S"
        Me.gd06T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd06T3RXXXXG9S.TabIndex = 475
        Me.gd06T3RXXXXG9S.Tag = "Номер акта"
        Me.gd06T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG9D
        '
        Me.gd06T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG9D.Location = New System.Drawing.Point(620, 828)
        Me.gd06T3RXXXXG9D.Name = "gd06T3RXXXXG9D"
        Me.gd06T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd06T3RXXXXG9D.TabIndex = 474
        Me.gd06T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd06T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG8
        '
        Me.gd06T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG8.Location = New System.Drawing.Point(550, 828)
        Me.gd06T3RXXXXG8.Name = "gd06T3RXXXXG8"
        Me.gd06T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd06T3RXXXXG8.TabIndex = 473
        Me.gd06T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd06T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG7
        '
        Me.gd06T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG7.Location = New System.Drawing.Point(490, 828)
        Me.gd06T3RXXXXG7.Name = "gd06T3RXXXXG7"
        Me.gd06T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd06T3RXXXXG7.TabIndex = 472
        Me.gd06T3RXXXXG7.Tag = "Кількість"
        Me.gd06T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG6S
        '
        Me.gd06T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG6S.Location = New System.Drawing.Point(450, 828)
        Me.gd06T3RXXXXG6S.Name = "gd06T3RXXXXG6S"
        Me.gd06T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd06T3RXXXXG6S.TabIndex = 471
        Me.gd06T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd06T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG5S
        '
        Me.gd06T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG5S.Location = New System.Drawing.Point(380, 828)
        Me.gd06T3RXXXXG5S.Name = "gd06T3RXXXXG5S"
        Me.gd06T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd06T3RXXXXG5S.TabIndex = 470
        Me.gd06T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd06T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG4S
        '
        Me.gd06T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG4S.Location = New System.Drawing.Point(310, 828)
        Me.gd06T3RXXXXG4S.Name = "gd06T3RXXXXG4S"
        Me.gd06T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd06T3RXXXXG4S.TabIndex = 469
        Me.gd06T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd06T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG4D
        '
        Me.gd06T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG4D.Location = New System.Drawing.Point(230, 828)
        Me.gd06T3RXXXXG4D.Name = "gd06T3RXXXXG4D"
        Me.gd06T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd06T3RXXXXG4D.TabIndex = 468
        Me.gd06T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd06T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG3S
        '
        Me.gd06T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG3S.Location = New System.Drawing.Point(80, 828)
        Me.gd06T3RXXXXG3S.Name = "gd06T3RXXXXG3S"
        Me.gd06T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd06T3RXXXXG3S.TabIndex = 467
        Me.gd06T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd06T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T3RXXXXG2S
        '
        Me.gd06T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T3RXXXXG2S.Location = New System.Drawing.Point(0, 828)
        Me.gd06T3RXXXXG2S.Name = "gd06T3RXXXXG2S"
        Me.gd06T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd06T3RXXXXG2S.TabIndex = 466
        Me.gd06T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd06T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG9S
        '
        Me.gd05T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG9S.Location = New System.Drawing.Point(700, 807)
        Me.gd05T3RXXXXG9S.Name = "gd05T3RXXXXG9S"
        Me.gd05T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd05T3RXXXXG9S.TabIndex = 465
        Me.gd05T3RXXXXG9S.Tag = "Номер акта"
        Me.gd05T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG9D
        '
        Me.gd05T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG9D.Location = New System.Drawing.Point(620, 807)
        Me.gd05T3RXXXXG9D.Name = "gd05T3RXXXXG9D"
        Me.gd05T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd05T3RXXXXG9D.TabIndex = 464
        Me.gd05T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd05T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG8
        '
        Me.gd05T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG8.Location = New System.Drawing.Point(550, 807)
        Me.gd05T3RXXXXG8.Name = "gd05T3RXXXXG8"
        Me.gd05T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd05T3RXXXXG8.TabIndex = 463
        Me.gd05T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd05T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG7
        '
        Me.gd05T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG7.Location = New System.Drawing.Point(490, 807)
        Me.gd05T3RXXXXG7.Name = "gd05T3RXXXXG7"
        Me.gd05T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd05T3RXXXXG7.TabIndex = 462
        Me.gd05T3RXXXXG7.Tag = "Кількість"
        Me.gd05T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG6S
        '
        Me.gd05T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG6S.Location = New System.Drawing.Point(450, 807)
        Me.gd05T3RXXXXG6S.Name = "gd05T3RXXXXG6S"
        Me.gd05T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd05T3RXXXXG6S.TabIndex = 461
        Me.gd05T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd05T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG5S
        '
        Me.gd05T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG5S.Location = New System.Drawing.Point(380, 807)
        Me.gd05T3RXXXXG5S.Name = "gd05T3RXXXXG5S"
        Me.gd05T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd05T3RXXXXG5S.TabIndex = 460
        Me.gd05T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd05T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG4S
        '
        Me.gd05T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG4S.Location = New System.Drawing.Point(310, 807)
        Me.gd05T3RXXXXG4S.Name = "gd05T3RXXXXG4S"
        Me.gd05T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd05T3RXXXXG4S.TabIndex = 459
        Me.gd05T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd05T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG4D
        '
        Me.gd05T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG4D.Location = New System.Drawing.Point(230, 807)
        Me.gd05T3RXXXXG4D.Name = "gd05T3RXXXXG4D"
        Me.gd05T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd05T3RXXXXG4D.TabIndex = 458
        Me.gd05T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd05T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG3S
        '
        Me.gd05T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG3S.Location = New System.Drawing.Point(80, 807)
        Me.gd05T3RXXXXG3S.Name = "gd05T3RXXXXG3S"
        Me.gd05T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd05T3RXXXXG3S.TabIndex = 457
        Me.gd05T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd05T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T3RXXXXG2S
        '
        Me.gd05T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T3RXXXXG2S.Location = New System.Drawing.Point(0, 807)
        Me.gd05T3RXXXXG2S.Name = "gd05T3RXXXXG2S"
        Me.gd05T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd05T3RXXXXG2S.TabIndex = 456
        Me.gd05T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd05T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG9S
        '
        Me.gd04T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG9S.Location = New System.Drawing.Point(700, 786)
        Me.gd04T3RXXXXG9S.Name = "gd04T3RXXXXG9S"
        Me.gd04T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd04T3RXXXXG9S.TabIndex = 455
        Me.gd04T3RXXXXG9S.Tag = "Номер акта"
        Me.gd04T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG9D
        '
        Me.gd04T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG9D.Location = New System.Drawing.Point(620, 786)
        Me.gd04T3RXXXXG9D.Name = "gd04T3RXXXXG9D"
        Me.gd04T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd04T3RXXXXG9D.TabIndex = 454
        Me.gd04T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd04T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG8
        '
        Me.gd04T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG8.Location = New System.Drawing.Point(550, 786)
        Me.gd04T3RXXXXG8.Name = "gd04T3RXXXXG8"
        Me.gd04T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd04T3RXXXXG8.TabIndex = 453
        Me.gd04T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd04T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG7
        '
        Me.gd04T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG7.Location = New System.Drawing.Point(490, 786)
        Me.gd04T3RXXXXG7.Name = "gd04T3RXXXXG7"
        Me.gd04T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd04T3RXXXXG7.TabIndex = 452
        Me.gd04T3RXXXXG7.Tag = "Кількість"
        Me.gd04T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG6S
        '
        Me.gd04T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG6S.Location = New System.Drawing.Point(450, 786)
        Me.gd04T3RXXXXG6S.Name = "gd04T3RXXXXG6S"
        Me.gd04T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd04T3RXXXXG6S.TabIndex = 451
        Me.gd04T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd04T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG5S
        '
        Me.gd04T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG5S.Location = New System.Drawing.Point(380, 786)
        Me.gd04T3RXXXXG5S.Name = "gd04T3RXXXXG5S"
        Me.gd04T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd04T3RXXXXG5S.TabIndex = 450
        Me.gd04T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd04T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG4S
        '
        Me.gd04T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG4S.Location = New System.Drawing.Point(310, 786)
        Me.gd04T3RXXXXG4S.Name = "gd04T3RXXXXG4S"
        Me.gd04T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd04T3RXXXXG4S.TabIndex = 449
        Me.gd04T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd04T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG4D
        '
        Me.gd04T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG4D.Location = New System.Drawing.Point(230, 786)
        Me.gd04T3RXXXXG4D.Name = "gd04T3RXXXXG4D"
        Me.gd04T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd04T3RXXXXG4D.TabIndex = 448
        Me.gd04T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd04T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG3S
        '
        Me.gd04T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG3S.Location = New System.Drawing.Point(80, 786)
        Me.gd04T3RXXXXG3S.Name = "gd04T3RXXXXG3S"
        Me.gd04T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd04T3RXXXXG3S.TabIndex = 447
        Me.gd04T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd04T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T3RXXXXG2S
        '
        Me.gd04T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T3RXXXXG2S.Location = New System.Drawing.Point(0, 786)
        Me.gd04T3RXXXXG2S.Name = "gd04T3RXXXXG2S"
        Me.gd04T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd04T3RXXXXG2S.TabIndex = 446
        Me.gd04T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd04T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG9S
        '
        Me.gd03T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG9S.Location = New System.Drawing.Point(700, 765)
        Me.gd03T3RXXXXG9S.Name = "gd03T3RXXXXG9S"
        Me.gd03T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd03T3RXXXXG9S.TabIndex = 445
        Me.gd03T3RXXXXG9S.Tag = "Номер акта"
        Me.gd03T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG9D
        '
        Me.gd03T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG9D.Location = New System.Drawing.Point(620, 765)
        Me.gd03T3RXXXXG9D.Name = "gd03T3RXXXXG9D"
        Me.gd03T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd03T3RXXXXG9D.TabIndex = 444
        Me.gd03T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd03T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG8
        '
        Me.gd03T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG8.Location = New System.Drawing.Point(550, 765)
        Me.gd03T3RXXXXG8.Name = "gd03T3RXXXXG8"
        Me.gd03T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd03T3RXXXXG8.TabIndex = 443
        Me.gd03T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd03T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG7
        '
        Me.gd03T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG7.Location = New System.Drawing.Point(490, 765)
        Me.gd03T3RXXXXG7.Name = "gd03T3RXXXXG7"
        Me.gd03T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd03T3RXXXXG7.TabIndex = 442
        Me.gd03T3RXXXXG7.Tag = "Кількість"
        Me.gd03T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG6S
        '
        Me.gd03T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG6S.Location = New System.Drawing.Point(450, 765)
        Me.gd03T3RXXXXG6S.Name = "gd03T3RXXXXG6S"
        Me.gd03T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd03T3RXXXXG6S.TabIndex = 441
        Me.gd03T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd03T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG5S
        '
        Me.gd03T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG5S.Location = New System.Drawing.Point(380, 765)
        Me.gd03T3RXXXXG5S.Name = "gd03T3RXXXXG5S"
        Me.gd03T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd03T3RXXXXG5S.TabIndex = 440
        Me.gd03T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd03T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG4S
        '
        Me.gd03T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG4S.Location = New System.Drawing.Point(310, 765)
        Me.gd03T3RXXXXG4S.Name = "gd03T3RXXXXG4S"
        Me.gd03T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd03T3RXXXXG4S.TabIndex = 439
        Me.gd03T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd03T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG4D
        '
        Me.gd03T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG4D.Location = New System.Drawing.Point(230, 765)
        Me.gd03T3RXXXXG4D.Name = "gd03T3RXXXXG4D"
        Me.gd03T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd03T3RXXXXG4D.TabIndex = 438
        Me.gd03T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd03T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG3S
        '
        Me.gd03T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG3S.Location = New System.Drawing.Point(80, 765)
        Me.gd03T3RXXXXG3S.Name = "gd03T3RXXXXG3S"
        Me.gd03T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd03T3RXXXXG3S.TabIndex = 437
        Me.gd03T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd03T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T3RXXXXG2S
        '
        Me.gd03T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T3RXXXXG2S.Location = New System.Drawing.Point(0, 765)
        Me.gd03T3RXXXXG2S.Name = "gd03T3RXXXXG2S"
        Me.gd03T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd03T3RXXXXG2S.TabIndex = 436
        Me.gd03T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd03T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG9S
        '
        Me.gd02T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG9S.Location = New System.Drawing.Point(700, 744)
        Me.gd02T3RXXXXG9S.Name = "gd02T3RXXXXG9S"
        Me.gd02T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd02T3RXXXXG9S.TabIndex = 435
        Me.gd02T3RXXXXG9S.Tag = "Номер акта"
        Me.gd02T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG9D
        '
        Me.gd02T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG9D.Location = New System.Drawing.Point(620, 744)
        Me.gd02T3RXXXXG9D.Name = "gd02T3RXXXXG9D"
        Me.gd02T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd02T3RXXXXG9D.TabIndex = 434
        Me.gd02T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd02T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG8
        '
        Me.gd02T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG8.Location = New System.Drawing.Point(550, 744)
        Me.gd02T3RXXXXG8.Name = "gd02T3RXXXXG8"
        Me.gd02T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd02T3RXXXXG8.TabIndex = 433
        Me.gd02T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd02T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG7
        '
        Me.gd02T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG7.Location = New System.Drawing.Point(490, 744)
        Me.gd02T3RXXXXG7.Name = "gd02T3RXXXXG7"
        Me.gd02T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd02T3RXXXXG7.TabIndex = 432
        Me.gd02T3RXXXXG7.Tag = "Кількість"
        Me.gd02T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG6S
        '
        Me.gd02T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG6S.Location = New System.Drawing.Point(450, 744)
        Me.gd02T3RXXXXG6S.Name = "gd02T3RXXXXG6S"
        Me.gd02T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd02T3RXXXXG6S.TabIndex = 431
        Me.gd02T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd02T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG5S
        '
        Me.gd02T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG5S.Location = New System.Drawing.Point(380, 744)
        Me.gd02T3RXXXXG5S.Name = "gd02T3RXXXXG5S"
        Me.gd02T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd02T3RXXXXG5S.TabIndex = 430
        Me.gd02T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd02T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG4S
        '
        Me.gd02T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG4S.Location = New System.Drawing.Point(310, 744)
        Me.gd02T3RXXXXG4S.Name = "gd02T3RXXXXG4S"
        Me.gd02T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd02T3RXXXXG4S.TabIndex = 429
        Me.gd02T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd02T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG4D
        '
        Me.gd02T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG4D.Location = New System.Drawing.Point(230, 744)
        Me.gd02T3RXXXXG4D.Name = "gd02T3RXXXXG4D"
        Me.gd02T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd02T3RXXXXG4D.TabIndex = 428
        Me.gd02T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd02T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG3S
        '
        Me.gd02T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG3S.Location = New System.Drawing.Point(80, 744)
        Me.gd02T3RXXXXG3S.Name = "gd02T3RXXXXG3S"
        Me.gd02T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd02T3RXXXXG3S.TabIndex = 427
        Me.gd02T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd02T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T3RXXXXG2S
        '
        Me.gd02T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T3RXXXXG2S.Location = New System.Drawing.Point(0, 744)
        Me.gd02T3RXXXXG2S.Name = "gd02T3RXXXXG2S"
        Me.gd02T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd02T3RXXXXG2S.TabIndex = 426
        Me.gd02T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd02T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG9S
        '
        Me.gd01T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG9S.Location = New System.Drawing.Point(700, 723)
        Me.gd01T3RXXXXG9S.Name = "gd01T3RXXXXG9S"
        Me.gd01T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd01T3RXXXXG9S.TabIndex = 425
        Me.gd01T3RXXXXG9S.Tag = "Номер акта"
        Me.gd01T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG9D
        '
        Me.gd01T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG9D.Location = New System.Drawing.Point(620, 723)
        Me.gd01T3RXXXXG9D.Name = "gd01T3RXXXXG9D"
        Me.gd01T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd01T3RXXXXG9D.TabIndex = 424
        Me.gd01T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd01T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG8
        '
        Me.gd01T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG8.Location = New System.Drawing.Point(550, 723)
        Me.gd01T3RXXXXG8.Name = "gd01T3RXXXXG8"
        Me.gd01T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd01T3RXXXXG8.TabIndex = 423
        Me.gd01T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd01T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG7
        '
        Me.gd01T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG7.Location = New System.Drawing.Point(490, 723)
        Me.gd01T3RXXXXG7.Name = "gd01T3RXXXXG7"
        Me.gd01T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd01T3RXXXXG7.TabIndex = 422
        Me.gd01T3RXXXXG7.Tag = "Кількість"
        Me.gd01T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG6S
        '
        Me.gd01T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG6S.Location = New System.Drawing.Point(450, 723)
        Me.gd01T3RXXXXG6S.Name = "gd01T3RXXXXG6S"
        Me.gd01T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd01T3RXXXXG6S.TabIndex = 421
        Me.gd01T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd01T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG5S
        '
        Me.gd01T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG5S.Location = New System.Drawing.Point(380, 723)
        Me.gd01T3RXXXXG5S.Name = "gd01T3RXXXXG5S"
        Me.gd01T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd01T3RXXXXG5S.TabIndex = 420
        Me.gd01T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd01T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG4S
        '
        Me.gd01T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG4S.Location = New System.Drawing.Point(310, 723)
        Me.gd01T3RXXXXG4S.Name = "gd01T3RXXXXG4S"
        Me.gd01T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd01T3RXXXXG4S.TabIndex = 419
        Me.gd01T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd01T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG4D
        '
        Me.gd01T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG4D.Location = New System.Drawing.Point(230, 723)
        Me.gd01T3RXXXXG4D.Name = "gd01T3RXXXXG4D"
        Me.gd01T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd01T3RXXXXG4D.TabIndex = 418
        Me.gd01T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd01T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG3S
        '
        Me.gd01T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG3S.Location = New System.Drawing.Point(80, 723)
        Me.gd01T3RXXXXG3S.Name = "gd01T3RXXXXG3S"
        Me.gd01T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd01T3RXXXXG3S.TabIndex = 417
        Me.gd01T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd01T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T3RXXXXG2S
        '
        Me.gd01T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T3RXXXXG2S.Location = New System.Drawing.Point(0, 723)
        Me.gd01T3RXXXXG2S.Name = "gd01T3RXXXXG2S"
        Me.gd01T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd01T3RXXXXG2S.TabIndex = 416
        Me.gd01T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd01T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T2RXXXXG12
        '
        Me.gd15T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T2RXXXXG12.Location = New System.Drawing.Point(700, 677)
        Me.gd15T2RXXXXG12.Name = "gd15T2RXXXXG12"
        Me.gd15T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd15T2RXXXXG12.TabIndex = 415
        Me.gd15T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd15T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T2RXXXXG11S
        '
        Me.gd15T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T2RXXXXG11S.Location = New System.Drawing.Point(660, 677)
        Me.gd15T2RXXXXG11S.Name = "gd15T2RXXXXG11S"
        Me.gd15T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd15T2RXXXXG11S.TabIndex = 414
        Me.gd15T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd15T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T2RXXXXG10D
        '
        Me.gd15T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T2RXXXXG10D.Location = New System.Drawing.Point(600, 677)
        Me.gd15T2RXXXXG10D.Name = "gd15T2RXXXXG10D"
        Me.gd15T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd15T2RXXXXG10D.TabIndex = 413
        Me.gd15T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd15T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T2RXXXXG9
        '
        Me.gd15T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T2RXXXXG9.Location = New System.Drawing.Point(540, 677)
        Me.gd15T2RXXXXG9.Name = "gd15T2RXXXXG9"
        Me.gd15T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd15T2RXXXXG9.TabIndex = 412
    End Sub


End Class
