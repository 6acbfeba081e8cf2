Partial Class J01019
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'gd02T4RXXXXG3D
        '
        Me.gd02T4RXXXXG3D.Name = "gd02T4RXXXXG3D"
        Me.gd02T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd02T4RXXXXG3D.TabIndex = 576
        Me.gd02T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd02T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG22S
        '
        Me.gd02T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG22S.Location = New System.Drawing.Point(180, 1084)
        Me.gd02T4RXXXXG22S.Name = "gd02T4RXXXXG22S"
        Me.gd02T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd02T4RXXXXG22S.TabIndex = 575
        Me.gd02T4RXXXXG22S.Tag = "Країна організації"
        Me.gd02T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG21S
        '
        Me.gd02T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG21S.Location = New System.Drawing.Point(0, 1084)
        Me.gd02T4RXXXXG21S.Name = "gd02T4RXXXXG21S"
        Me.gd02T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd02T4RXXXXG21S.TabIndex = 574
        Me.gd02T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd02T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG7
        '
        Me.gd01T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG7.Location = New System.Drawing.Point(670, 1063)
        Me.gd01T4RXXXXG7.Name = "gd01T4RXXXXG7"
        Me.gd01T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd01T4RXXXXG7.TabIndex = 573
        Me.gd01T4RXXXXG7.Tag = "Вартість"
        Me.gd01T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG6
        '
        Me.gd01T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG6.Location = New System.Drawing.Point(590, 1063)
        Me.gd01T4RXXXXG6.Name = "gd01T4RXXXXG6"
        Me.gd01T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd01T4RXXXXG6.TabIndex = 572
        Me.gd01T4RXXXXG6.Tag = "Кількість"
        Me.gd01T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG5S
        '
        Me.gd01T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG5S.Location = New System.Drawing.Point(540, 1063)
        Me.gd01T4RXXXXG5S.Name = "gd01T4RXXXXG5S"
        Me.gd01T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd01T4RXXXXG5S.TabIndex = 571
        Me.gd01T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd01T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG4S
        '
        Me.gd01T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG4S.Location = New System.Drawing.Point(420, 1063)
        Me.gd01T4RXXXXG4S.Name = "gd01T4RXXXXG4S"
        Me.gd01T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd01T4RXXXXG4S.TabIndex = 570
        Me.gd01T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd01T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG3S
        '
        Me.gd01T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG3S.Location = New System.Drawing.Point(340, 1063)
        Me.gd01T4RXXXXG3S.Name = "gd01T4RXXXXG3S"
        Me.gd01T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd01T4RXXXXG3S.TabIndex = 569
        Me.gd01T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd01T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG3D
        '
        Me.gd01T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG3D.Location = New System.Drawing.Point(260, 1063)
        Me.gd01T4RXXXXG3D.Name = "gd01T4RXXXXG3D"
        Me.gd01T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd01T4RXXXXG3D.TabIndex = 568
        Me.gd01T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd01T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG22S
        '
        Me.gd01T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG22S.Location = New System.Drawing.Point(180, 1063)
        Me.gd01T4RXXXXG22S.Name = "gd01T4RXXXXG22S"
        Me.gd01T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd01T4RXXXXG22S.TabIndex = 567
        Me.gd01T4RXXXXG22S.Tag = "Країна організації"
        Me.gd01T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T4RXXXXG21S
        '
        Me.gd01T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T4RXXXXG21S.Location = New System.Drawing.Point(0, 1063)
        Me.gd01T4RXXXXG21S.Name = "gd01T4RXXXXG21S"
        Me.gd01T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd01T4RXXXXG21S.TabIndex = 566
        Me.gd01T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd01T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG9S
        '
        Me.gd15T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG9S.Location = New System.Drawing.Point(700, 1017)
        Me.gd15T3RXXXXG9S.Name = "gd15T3RXXXXG9S"
        Me.gd15T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd15T3RXXXXG9S.TabIndex = 565
        Me.gd15T3RXXXXG9S.Tag = "Номер акта"
        Me.gd15T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG9D
        '
        Me.gd15T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG9D.Location = New System.Drawing.Point(620, 1017)
        Me.gd15T3RXXXXG9D.Name = "gd15T3RXXXXG9D"
        Me.gd15T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd15T3RXXXXG9D.TabIndex = 564
        Me.gd15T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd15T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG8
        '
        Me.gd15T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG8.Location = New System.Drawing.Point(550, 1017)
        Me.gd15T3RXXXXG8.Name = "gd15T3RXXXXG8"
        Me.gd15T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd15T3RXXXXG8.TabIndex = 563
        Me.gd15T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd15T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG7
        '
        Me.gd15T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG7.Location = New System.Drawing.Point(490, 1017)
        Me.gd15T3RXXXXG7.Name = "gd15T3RXXXXG7"
        Me.gd15T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd15T3RXXXXG7.TabIndex = 562
        Me.gd15T3RXXXXG7.Tag = "Кількість"
        Me.gd15T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG6S
        '
        Me.gd15T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG6S.Location = New System.Drawing.Point(450, 1017)
        Me.gd15T3RXXXXG6S.Name = "gd15T3RXXXXG6S"
        Me.gd15T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd15T3RXXXXG6S.TabIndex = 561
        Me.gd15T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd15T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG5S
        '
        Me.gd15T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG5S.Location = New System.Drawing.Point(380, 1017)
        Me.gd15T3RXXXXG5S.Name = "gd15T3RXXXXG5S"
        Me.gd15T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd15T3RXXXXG5S.TabIndex = 560
        Me.gd15T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd15T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG4S
        '
        Me.gd15T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG4S.Location = New System.Drawing.Point(310, 1017)
        Me.gd15T3RXXXXG4S.Name = "gd15T3RXXXXG4S"
        Me.gd15T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd15T3RXXXXG4S.TabIndex = 559
        Me.gd15T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd15T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG4D
        '
        Me.gd15T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG4D.Location = New System.Drawing.Point(230, 1017)
        Me.gd15T3RXXXXG4D.Name = "gd15T3RXXXXG4D"
        Me.gd15T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd15T3RXXXXG4D.TabIndex = 558
        Me.gd15T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd15T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG3S
        '
        Me.gd15T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG3S.Location = New System.Drawing.Point(80, 1017)
        Me.gd15T3RXXXXG3S.Name = "gd15T3RXXXXG3S"
        Me.gd15T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd15T3RXXXXG3S.TabIndex = 557
        Me.gd15T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd15T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T3RXXXXG2S
        '
        Me.gd15T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T3RXXXXG2S.Location = New System.Drawing.Point(0, 1017)
        Me.gd15T3RXXXXG2S.Name = "gd15T3RXXXXG2S"
        Me.gd15T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd15T3RXXXXG2S.TabIndex = 556
        Me.gd15T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd15T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG9S
        '
        Me.gd14T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG9S.Location = New System.Drawing.Point(700, 996)
        Me.gd14T3RXXXXG9S.Name = "gd14T3RXXXXG9S"
        Me.gd14T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd14T3RXXXXG9S.TabIndex = 555
        Me.gd14T3RXXXXG9S.Tag = "Номер акта"
        Me.gd14T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG9D
        '
        Me.gd14T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG9D.Location = New System.Drawing.Point(620, 996)
        Me.gd14T3RXXXXG9D.Name = "gd14T3RXXXXG9D"
        Me.gd14T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd14T3RXXXXG9D.TabIndex = 554
        Me.gd14T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd14T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG8
        '
        Me.gd14T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG8.Location = New System.Drawing.Point(550, 996)
        Me.gd14T3RXXXXG8.Name = "gd14T3RXXXXG8"
        Me.gd14T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd14T3RXXXXG8.TabIndex = 553
        Me.gd14T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd14T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG7
        '
        Me.gd14T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG7.Location = New System.Drawing.Point(490, 996)
        Me.gd14T3RXXXXG7.Name = "gd14T3RXXXXG7"
        Me.gd14T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd14T3RXXXXG7.TabIndex = 552
        Me.gd14T3RXXXXG7.Tag = "Кількість"
        Me.gd14T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG6S
        '
        Me.gd14T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG6S.Location = New System.Drawing.Point(450, 996)
        Me.gd14T3RXXXXG6S.Name = "gd14T3RXXXXG6S"
        Me.gd14T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd14T3RXXXXG6S.TabIndex = 551
        Me.gd14T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd14T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG5S
        '
        Me.gd14T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG5S.Location = New System.Drawing.Point(380, 996)
        Me.gd14T3RXXXXG5S.Name = "gd14T3RXXXXG5S"
        Me.gd14T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd14T3RXXXXG5S.TabIndex = 550
        Me.gd14T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd14T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG4S
        '
        Me.gd14T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG4S.Location = New System.Drawing.Point(310, 996)
        Me.gd14T3RXXXXG4S.Name = "gd14T3RXXXXG4S"
        Me.gd14T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd14T3RXXXXG4S.TabIndex = 549
        Me.gd14T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd14T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG4D
        '
        Me.gd14T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG4D.Location = New System.Drawing.Point(230, 996)
        Me.gd14T3RXXXXG4D.Name = "gd14T3RXXXXG4D"
        Me.gd14T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd14T3RXXXXG4D.TabIndex = 548
        Me.gd14T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd14T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG3S
        '
        Me.gd14T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG3S.Location = New System.Drawing.Point(80, 996)
        Me.gd14T3RXXXXG3S.Name = "gd14T3RXXXXG3S"
        Me.gd14T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd14T3RXXXXG3S.TabIndex = 547
        Me.gd14T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd14T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T3RXXXXG2S
        '
        Me.gd14T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T3RXXXXG2S.Location = New System.Drawing.Point(0, 996)
        Me.gd14T3RXXXXG2S.Name = "gd14T3RXXXXG2S"
        Me.gd14T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd14T3RXXXXG2S.TabIndex = 546
        Me.gd14T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd14T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG9S
        '
        Me.gd13T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG9S.Location = New System.Drawing.Point(700, 975)
        Me.gd13T3RXXXXG9S.Name = "gd13T3RXXXXG9S"
        Me.gd13T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd13T3RXXXXG9S.TabIndex = 545
        Me.gd13T3RXXXXG9S.Tag = "Номер акта"
        Me.gd13T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG9D
        '
        Me.gd13T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG9D.Location = New System.Drawing.Point(620, 975)
        Me.gd13T3RXXXXG9D.Name = "gd13T3RXXXXG9D"
        Me.gd13T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd13T3RXXXXG9D.TabIndex = 544
        Me.gd13T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd13T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG8
        '
        Me.gd13T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG8.Location = New System.Drawing.Point(550, 975)
        Me.gd13T3RXXXXG8.Name = "gd13T3RXXXXG8"
        Me.gd13T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd13T3RXXXXG8.TabIndex = 543
        Me.gd13T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd13T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG7
        '
        Me.gd13T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG7.Location = New System.Drawing.Point(490, 975)
        Me.gd13T3RXXXXG7.Name = "gd13T3RXXXXG7"
        Me.gd13T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd13T3RXXXXG7.TabIndex = 542
        Me.gd13T3RXXXXG7.Tag = "Кількість"
        Me.gd13T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG6S
        '
        Me.gd13T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG6S.Location = New System.Drawing.Point(450, 975)
        Me.gd13T3RXXXXG6S.Name = "gd13T3RXXXXG6S"
        Me.gd13T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd13T3RXXXXG6S.TabIndex = 541
        Me.gd13T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd13T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG5S
        '
        Me.gd13T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG5S.Location = New System.Drawing.Point(380, 975)
        Me.gd13T3RXXXXG5S.Name = "gd13T3RXXXXG5S"
        Me.gd13T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd13T3RXXXXG5S.TabIndex = 540
        Me.gd13T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd13T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG4S
        '
        Me.gd13T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG4S.Location = New System.Drawing.Point(310, 975)
        Me.gd13T3RXXXXG4S.Name = "gd13T3RXXXXG4S"
        Me.gd13T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd13T3RXXXXG4S.TabIndex = 539
        Me.gd13T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd13T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG4D
        '
        Me.gd13T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG4D.Location = New System.Drawing.Point(230, 975)
        Me.gd13T3RXXXXG4D.Name = "gd13T3RXXXXG4D"
        Me.gd13T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd13T3RXXXXG4D.TabIndex = 538
        Me.gd13T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd13T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG3S
        '
        Me.gd13T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG3S.Location = New System.Drawing.Point(80, 975)
        Me.gd13T3RXXXXG3S.Name = "gd13T3RXXXXG3S"
        Me.gd13T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd13T3RXXXXG3S.TabIndex = 537
        Me.gd13T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd13T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T3RXXXXG2S
        '
        Me.gd13T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T3RXXXXG2S.Location = New System.Drawing.Point(0, 975)
        Me.gd13T3RXXXXG2S.Name = "gd13T3RXXXXG2S"
        Me.gd13T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd13T3RXXXXG2S.TabIndex = 536
        Me.gd13T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd13T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG9S
        '
        Me.gd12T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG9S.Location = New System.Drawing.Point(700, 954)
        Me.gd12T3RXXXXG9S.Name = "gd12T3RXXXXG9S"
        Me.gd12T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd12T3RXXXXG9S.TabIndex = 535
        Me.gd12T3RXXXXG9S.Tag = "Номер акта"
        Me.gd12T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG9D
        '
        Me.gd12T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG9D.Location = New System.Drawing.Point(620, 954)
        Me.gd12T3RXXXXG9D.Name = "gd12T3RXXXXG9D"
        Me.gd12T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd12T3RXXXXG9D.TabIndex = 534
        Me.gd12T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd12T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG8
        '
        Me.gd12T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG8.Location = New System.Drawing.Point(550, 954)
        Me.gd12T3RXXXXG8.Name = "gd12T3RXXXXG8"
        Me.gd12T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd12T3RXXXXG8.TabIndex = 533
        Me.gd12T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd12T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG7
        '
        Me.gd12T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG7.Location = New System.Drawing.Point(490, 954)
        Me.gd12T3RXXXXG7.Name = "gd12T3RXXXXG7"
        Me.gd12T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd12T3RXXXXG7.TabIndex = 532
        Me.gd12T3RXXXXG7.Tag = "Кількість"
        Me.gd12T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG6S
        '
        Me.gd12T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG6S.Location = New System.Drawing.Point(450, 954)
        Me.gd12T3RXXXXG6S.Name = "gd12T3RXXXXG6S"
        Me.gd12T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd12T3RXXXXG6S.TabIndex = 531
        Me.gd12T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd12T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG5S
        '
        Me.gd12T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG5S.Location = New System.Drawing.Point(380, 954)
        Me.gd12T3RXXXXG5S.Name = "gd12T3RXXXXG5S"
        Me.gd12T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd12T3RXXXXG5S.TabIndex = 530
        Me.gd12T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd12T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG4S
        '
        Me.gd12T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG4S.Location = New System.Drawing.Point(310, 954)
        Me.gd12T3RXXXXG4S.Name = "gd12T3RXXXXG4S"
        Me.gd12T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd12T3RXXXXG4S.TabIndex = 529
        Me.gd12T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd12T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG4D
        '
        Me.gd12T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG4D.Location = New System.Drawing.Point(230, 954)
        Me.gd12T3RXXXXG4D.Name = "gd12T3RXXXXG4D"
        Me.gd12T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd12T3RXXXXG4D.TabIndex = 528
        Me.gd12T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd12T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG3S
        '
        Me.gd12T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG3S.Location = New System.Drawing.Point(80, 954)
        Me.gd12T3RXXXXG3S.Name = "gd12T3RXXXXG3S"
        Me.gd12T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd12T3RXXXXG3S.TabIndex = 527
        Me.gd12T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd12T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T3RXXXXG2S
        '
        Me.gd12T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T3RXXXXG2S.Location = New System.Drawing.Point(0, 954)
        Me.gd12T3RXXXXG2S.Name = "gd12T3RXXXXG2S"
        Me.gd12T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T3RXXXXG2S.TabIndex = 526
        Me.gd12T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd12T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG9S
        '
        Me.gd11T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG9S.Location = New System.Drawing.Point(700, 933)
        Me.gd11T3RXXXXG9S.Name = "gd11T3RXXXXG9S"
        Me.gd11T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd11T3RXXXXG9S.TabIndex = 525
        Me.gd11T3RXXXXG9S.Tag = "Номер акта"
        Me.gd11T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG9D
        '
        Me.gd11T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG9D.Location = New System.Drawing.Point(620, 933)
        Me.gd11T3RXXXXG9D.Name = "gd11T3RXXXXG9D"
        Me.gd11T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd11T3RXXXXG9D.TabIndex = 524
        Me.gd11T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd11T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG8
        '
        Me.gd11T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG8.Location = New System.Drawing.Point(550, 933)
        Me.gd11T3RXXXXG8.Name = "gd11T3RXXXXG8"
        Me.gd11T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd11T3RXXXXG8.TabIndex = 523
        Me.gd11T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd11T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG7
        '
        Me.gd11T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG7.Location = New System.Drawing.Point(490, 933)
        Me.gd11T3RXXXXG7.Name = "gd11T3RXXXXG7"
        Me.gd11T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd11T3RXXXXG7.TabIndex = 522
        Me.gd11T3RXXXXG7.Tag = "Кількість"
        Me.gd11T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG6S
        '
        Me.gd11T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG6S.Location = New System.Drawing.Point(450, 933)
        Me.gd11T3RXXXXG6S.Name = "gd11T3RXXXXG6S"
        Me.gd11T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd11T3RXXXXG6S.TabIndex = 521
        Me.gd11T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd11T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG5S
        '
        Me.gd11T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG5S.Location = New System.Drawing.Point(380, 933)
        Me.gd11T3RXXXXG5S.Name = "gd11T3RXXXXG5S"
        Me.gd11T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd11T3RXXXXG5S.TabIndex = 520
        Me.gd11T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd11T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG4S
        '
        Me.gd11T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG4S.Location = New System.Drawing.Point(310, 933)
        Me.gd11T3RXXXXG4S.Name = "gd11T3RXXXXG4S"
        Me.gd11T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd11T3RXXXXG4S.TabIndex = 519
        Me.gd11T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd11T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG4D
        '
        Me.gd11T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG4D.Location = New System.Drawing.Point(230, 933)
        Me.gd11T3RXXXXG4D.Name = "gd11T3RXXXXG4D"
        Me.gd11T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd11T3RXXXXG4D.TabIndex = 518
        Me.gd11T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd11T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG3S
        '
        Me.gd11T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG3S.Location = New System.Drawing.Point(80, 933)
        Me.gd11T3RXXXXG3S.Name = "gd11T3RXXXXG3S"
        Me.gd11T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd11T3RXXXXG3S.TabIndex = 517
        Me.gd11T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd11T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T3RXXXXG2S
        '
        Me.gd11T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T3RXXXXG2S.Location = New System.Drawing.Point(0, 933)
        Me.gd11T3RXXXXG2S.Name = "gd11T3RXXXXG2S"
        Me.gd11T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T3RXXXXG2S.TabIndex = 516
        Me.gd11T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd11T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG9S
        '
        Me.gd10T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG9S.Location = New System.Drawing.Point(700, 912)
        Me.gd10T3RXXXXG9S.Name = "gd10T3RXXXXG9S"
        Me.gd10T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd10T3RXXXXG9S.TabIndex = 515
        Me.gd10T3RXXXXG9S.Tag = "Номер акта"
        Me.gd10T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG9D
        '
        Me.gd10T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG9D.Location = New System.Drawing.Point(620, 912)
        Me.gd10T3RXXXXG9D.Name = "gd10T3RXXXXG9D"
        Me.gd10T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd10T3RXXXXG9D.TabIndex = 514
        Me.gd10T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd10T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG8
        '
        Me.gd10T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG8.Location = New System.Drawing.Point(550, 912)
        Me.gd10T3RXXXXG8.Name = "gd10T3RXXXXG8"
        Me.gd10T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd10T3RXXXXG8.TabIndex = 513
        Me.gd10T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd10T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG7
        '
        Me.gd10T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG7.Location = New System.Drawing.Point(490, 912)
        Me.gd10T3RXXXXG7.Name = "gd10T3RXXXXG7"
        Me.gd10T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd10T3RXXXXG7.TabIndex = 512
        Me.gd10T3RXXXXG7.Tag = "Кількість"
        Me.gd10T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG6S
        '
        Me.gd10T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG6S.Location = New System.Drawing.Point(450, 912)
        Me.gd10T3RXXXXG6S.Name = "gd10T3RXXXXG6S"
        Me.gd10T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd10T3RXXXXG6S.TabIndex = 511
        Me.gd10T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd10T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG5S
        '
        Me.gd10T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG5S.Location = New System.Drawing.Point(380, 912)
        Me.gd10T3RXXXXG5S.Name = "gd10T3RXXXXG5S"
        Me.gd10T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd10T3RXXXXG5S.TabIndex = 510
        Me.gd10T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd10T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG4S
        '
        Me.gd10T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG4S.Location = New System.Drawing.Point(310, 912)
        Me.gd10T3RXXXXG4S.Name = "gd10T3RXXXXG4S"
        Me.gd10T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd10T3RXXXXG4S.TabIndex = 509
        Me.gd10T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd10T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG4D
        '
        Me.gd10T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG4D.Location = New System.Drawing.Point(230, 912)
        Me.gd10T3RXXXXG4D.Name = "gd10T3RXXXXG4D"
        Me.gd10T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd10T3RXXXXG4D.TabIndex = 508
        Me.gd10T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd10T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG3S
        '
        Me.gd10T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG3S.Location = New System.Drawing.Point(80, 912)
        Me.gd10T3RXXXXG3S.Name = "gd10T3RXXXXG3S"
        Me.gd10T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd10T3RXXXXG3S.TabIndex = 507
        Me.gd10T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd10T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T3RXXXXG2S
        '
        Me.gd10T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T3RXXXXG2S.Location = New System.Drawing.Point(0, 912)
        Me.gd10T3RXXXXG2S.Name = "gd10T3RXXXXG2S"
        Me.gd10T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T3RXXXXG2S.TabIndex = 506
        Me.gd10T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd10T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG9S
        '
        Me.gd09T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG9S.Location = New System.Drawing.Point(700, 891)
        Me.gd09T3RXXXXG9S.Name = "gd09T3RXXXXG9S"
        Me.gd09T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd09T3RXXXXG9S.TabIndex = 505
        Me.gd09T3RXXXXG9S.Tag = "Номер акта"
        Me.gd09T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG9D
        '
        Me.gd09T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG9D.Location = New System.Drawing.Point(620, 891)
        Me.gd09T3RXXXXG9D.Name = "gd09T3RXXXXG9D"
        Me.gd09T3RXXXXG9D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T3RXXXXG9D.TabIndex = 504
        Me.gd09T3RXXXXG9D.Tag = "Дата акта передачі допомоги"
        Me.gd09T3RXXXXG9D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG8
        '
        Me.gd09T3RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG8.Location = New System.Drawing.Point(550, 891)
        Me.gd09T3RXXXXG8.Name = "gd09T3RXXXXG8"
        Me.gd09T3RXXXXG8.Size = New System.Drawing.Size(70, 21)
        Me.gd09T3RXXXXG8.TabIndex = 503
        Me.gd09T3RXXXXG8.Tag = "Вартість гуманітарної допомоги"
        Me.gd09T3RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG7
        '
        Me.gd09T3RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG7.Location = New System.Drawing.Point(490, 891)
        Me.gd09T3RXXXXG7.Name = "gd09T3RXXXXG7"
        Me.gd09T3RXXXXG7.Size = New System.Drawing.Size(60, 21)
        Me.gd09T3RXXXXG7.TabIndex = 502
        Me.gd09T3RXXXXG7.Tag = "Кількість"
        Me.gd09T3RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG6S
        '
        Me.gd09T3RXXXXG6S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG6S.Location = New System.Drawing.Point(450, 891)
        Me.gd09T3RXXXXG6S.Name = "gd09T3RXXXXG6S"
        Me.gd09T3RXXXXG6S.Size = New System.Drawing.Size(40, 21)
        Me.gd09T3RXXXXG6S.TabIndex = 501
        Me.gd09T3RXXXXG6S.Tag = "Одиниця виміру"
        Me.gd09T3RXXXXG6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG5S
        '
        Me.gd09T3RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG5S.Location = New System.Drawing.Point(380, 891)
        Me.gd09T3RXXXXG5S.Name = "gd09T3RXXXXG5S"
        Me.gd09T3RXXXXG5S.Size = New System.Drawing.Size(70, 21)
        Me.gd09T3RXXXXG5S.TabIndex = 500
        Me.gd09T3RXXXXG5S.Tag = "Найменування гуманітарної допомоги"
        Me.gd09T3RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG4S
        '
        Me.gd09T3RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG4S.Location = New System.Drawing.Point(310, 891)
        Me.gd09T3RXXXXG4S.Name = "gd09T3RXXXXG4S"
        Me.gd09T3RXXXXG4S.Size = New System.Drawing.Size(70, 21)
        Me.gd09T3RXXXXG4S.TabIndex = 499
        Me.gd09T3RXXXXG4S.Tag = "Номер наказу"
        Me.gd09T3RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG4D
        '
        Me.gd09T3RXXXXG4D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG4D.Location = New System.Drawing.Point(230, 891)
        Me.gd09T3RXXXXG4D.Name = "gd09T3RXXXXG4D"
        Me.gd09T3RXXXXG4D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T3RXXXXG4D.TabIndex = 498
        Me.gd09T3RXXXXG4D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd09T3RXXXXG4D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG3S
        '
        Me.gd09T3RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG3S.Location = New System.Drawing.Point(80, 891)
        Me.gd09T3RXXXXG3S.Name = "gd09T3RXXXXG3S"
        Me.gd09T3RXXXXG3S.Size = New System.Drawing.Size(150, 21)
        Me.gd09T3RXXXXG3S.TabIndex = 497
        Me.gd09T3RXXXXG3S.Tag = "Найменування набувача гуманітарної допомоги"
        Me.gd09T3RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T3RXXXXG2S
        '
        Me.gd09T3RXXXXG2S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T3RXXXXG2S.Location = New System.Drawing.Point(0, 891)
        Me.gd09T3RXXXXG2S.Name = "gd09T3RXXXXG2S"
        Me.gd09T3RXXXXG2S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T3RXXXXG2S.TabIndex = 496
        Me.gd09T3RXXXXG2S.Tag = "Код за ЄДРПОУ набувача гуманітарної допомоги"
        Me.gd09T3RXXXXG2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG9S
        '
        Me.gd08T3RXXXXG9S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG9S.Location = New System.Drawing.Point(700, 870)
        Me.gd08T3RXXXXG9S.Name = "gd08T3RXXXXG9S"
        Me.gd08T3RXXXXG9S.Size = New System.Drawing.Size(55, 21)
        Me.gd08T3RXXXXG9S.TabIndex = 495
        Me.gd08T3RXXXXG9S.Tag = "Номер акта"
        Me.gd08T3RXXXXG9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T3RXXXXG9D
        '
        Me.gd08T3RXXXXG9D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T3RXXXXG9D.Location = New System.Drawing.Point(620, 870)
        Me.gd08T3RXXXXG9D.Name = "gd08T3RXXXXG9D"
    End Sub

End Class
