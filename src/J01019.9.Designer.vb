Partial Class J01019
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.gd09T2RXXXXG4S.Location = New System.Drawing.Point(270, 551)
        Me.gd09T2RXXXXG4S.Name = "gd09T2RXXXXG4S"
        Me.gd09T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T2RXXXXG4S.TabIndex = 329
        Me.gd09T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd09T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T2RXXXXG3S
        '
        Me.gd09T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T2RXXXXG3S.Location = New System.Drawing.Point(210, 551)
        Me.gd09T2RXXXXG3S.Name = "gd09T2RXXXXG3S"
        Me.gd09T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd09T2RXXXXG3S.TabIndex = 328
        Me.gd09T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd09T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T2RXXXXG3D
        '
        Me.gd09T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T2RXXXXG3D.Location = New System.Drawing.Point(130, 551)
        Me.gd09T2RXXXXG3D.Name = "gd09T2RXXXXG3D"
        Me.gd09T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T2RXXXXG3D.TabIndex = 327
        Me.gd09T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd09T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T2RXXXXG22S
        '
        Me.gd09T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T2RXXXXG22S.Location = New System.Drawing.Point(80, 551)
        Me.gd09T2RXXXXG22S.Name = "gd09T2RXXXXG22S"
        Me.gd09T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd09T2RXXXXG22S.TabIndex = 326
        Me.gd09T2RXXXXG22S.Tag = "Країна організації"
        Me.gd09T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T2RXXXXG21S
        '
        Me.gd09T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T2RXXXXG21S.Location = New System.Drawing.Point(0, 551)
        Me.gd09T2RXXXXG21S.Name = "gd09T2RXXXXG21S"
        Me.gd09T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T2RXXXXG21S.TabIndex = 325
        Me.gd09T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd09T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG12
        '
        Me.gd08T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG12.Location = New System.Drawing.Point(700, 530)
        Me.gd08T2RXXXXG12.Name = "gd08T2RXXXXG12"
        Me.gd08T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd08T2RXXXXG12.TabIndex = 324
        Me.gd08T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd08T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG11S
        '
        Me.gd08T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG11S.Location = New System.Drawing.Point(660, 530)
        Me.gd08T2RXXXXG11S.Name = "gd08T2RXXXXG11S"
        Me.gd08T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd08T2RXXXXG11S.TabIndex = 323
        Me.gd08T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd08T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG10D
        '
        Me.gd08T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG10D.Location = New System.Drawing.Point(600, 530)
        Me.gd08T2RXXXXG10D.Name = "gd08T2RXXXXG10D"
        Me.gd08T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd08T2RXXXXG10D.TabIndex = 322
        Me.gd08T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd08T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG9
        '
        Me.gd08T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG9.Location = New System.Drawing.Point(540, 530)
        Me.gd08T2RXXXXG9.Name = "gd08T2RXXXXG9"
        Me.gd08T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd08T2RXXXXG9.TabIndex = 321
        Me.gd08T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd08T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG8
        '
        Me.gd08T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG8.Location = New System.Drawing.Point(490, 530)
        Me.gd08T2RXXXXG8.Name = "gd08T2RXXXXG8"
        Me.gd08T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd08T2RXXXXG8.TabIndex = 320
        Me.gd08T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd08T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG7
        '
        Me.gd08T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG7.Location = New System.Drawing.Point(450, 530)
        Me.gd08T2RXXXXG7.Name = "gd08T2RXXXXG7"
        Me.gd08T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd08T2RXXXXG7.TabIndex = 319
        Me.gd08T2RXXXXG7.Tag = "Код валюти"
        Me.gd08T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG6
        '
        Me.gd08T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG6.Location = New System.Drawing.Point(390, 530)
        Me.gd08T2RXXXXG6.Name = "gd08T2RXXXXG6"
        Me.gd08T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd08T2RXXXXG6.TabIndex = 318
        Me.gd08T2RXXXXG6.Tag = "Кількість"
        Me.gd08T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG5S
        '
        Me.gd08T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG5S.Location = New System.Drawing.Point(350, 530)
        Me.gd08T2RXXXXG5S.Name = "gd08T2RXXXXG5S"
        Me.gd08T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd08T2RXXXXG5S.TabIndex = 317
        Me.gd08T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd08T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG4S
        '
        Me.gd08T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG4S.Location = New System.Drawing.Point(270, 530)
        Me.gd08T2RXXXXG4S.Name = "gd08T2RXXXXG4S"
        Me.gd08T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T2RXXXXG4S.TabIndex = 316
        Me.gd08T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd08T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG3S
        '
        Me.gd08T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG3S.Location = New System.Drawing.Point(210, 530)
        Me.gd08T2RXXXXG3S.Name = "gd08T2RXXXXG3S"
        Me.gd08T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd08T2RXXXXG3S.TabIndex = 315
        Me.gd08T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd08T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG3D
        '
        Me.gd08T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG3D.Location = New System.Drawing.Point(130, 530)
        Me.gd08T2RXXXXG3D.Name = "gd08T2RXXXXG3D"
        Me.gd08T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd08T2RXXXXG3D.TabIndex = 314
        Me.gd08T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd08T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG22S
        '
        Me.gd08T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG22S.Location = New System.Drawing.Point(80, 530)
        Me.gd08T2RXXXXG22S.Name = "gd08T2RXXXXG22S"
        Me.gd08T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd08T2RXXXXG22S.TabIndex = 313
        Me.gd08T2RXXXXG22S.Tag = "Країна організації"
        Me.gd08T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T2RXXXXG21S
        '
        Me.gd08T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T2RXXXXG21S.Location = New System.Drawing.Point(0, 530)
        Me.gd08T2RXXXXG21S.Name = "gd08T2RXXXXG21S"
        Me.gd08T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T2RXXXXG21S.TabIndex = 312
        Me.gd08T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd08T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG12
        '
        Me.gd07T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG12.Location = New System.Drawing.Point(700, 509)
        Me.gd07T2RXXXXG12.Name = "gd07T2RXXXXG12"
        Me.gd07T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd07T2RXXXXG12.TabIndex = 311
        Me.gd07T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd07T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG11S
        '
        Me.gd07T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG11S.Location = New System.Drawing.Point(660, 509)
        Me.gd07T2RXXXXG11S.Name = "gd07T2RXXXXG11S"
        Me.gd07T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd07T2RXXXXG11S.TabIndex = 310
        Me.gd07T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd07T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG10D
        '
        Me.gd07T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG10D.Location = New System.Drawing.Point(600, 509)
        Me.gd07T2RXXXXG10D.Name = "gd07T2RXXXXG10D"
        Me.gd07T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd07T2RXXXXG10D.TabIndex = 309
        Me.gd07T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd07T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG9
        '
        Me.gd07T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG9.Location = New System.Drawing.Point(540, 509)
        Me.gd07T2RXXXXG9.Name = "gd07T2RXXXXG9"
        Me.gd07T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd07T2RXXXXG9.TabIndex = 308
        Me.gd07T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd07T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG8
        '
        Me.gd07T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG8.Location = New System.Drawing.Point(490, 509)
        Me.gd07T2RXXXXG8.Name = "gd07T2RXXXXG8"
        Me.gd07T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd07T2RXXXXG8.TabIndex = 307
        Me.gd07T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd07T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG7
        '
        Me.gd07T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG7.Location = New System.Drawing.Point(450, 509)
        Me.gd07T2RXXXXG7.Name = "gd07T2RXXXXG7"
        Me.gd07T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd07T2RXXXXG7.TabIndex = 306
        Me.gd07T2RXXXXG7.Tag = "Код валюти"
        Me.gd07T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG6
        '
        Me.gd07T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG6.Location = New System.Drawing.Point(390, 509)
        Me.gd07T2RXXXXG6.Name = "gd07T2RXXXXG6"
        Me.gd07T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd07T2RXXXXG6.TabIndex = 305
        Me.gd07T2RXXXXG6.Tag = "Кількість"
        Me.gd07T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG5S
        '
        Me.gd07T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG5S.Location = New System.Drawing.Point(350, 509)
        Me.gd07T2RXXXXG5S.Name = "gd07T2RXXXXG5S"
        Me.gd07T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd07T2RXXXXG5S.TabIndex = 304
        Me.gd07T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd07T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG4S
        '
        Me.gd07T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG4S.Location = New System.Drawing.Point(270, 509)
        Me.gd07T2RXXXXG4S.Name = "gd07T2RXXXXG4S"
        Me.gd07T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd07T2RXXXXG4S.TabIndex = 303
        Me.gd07T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd07T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG3S
        '
        Me.gd07T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG3S.Location = New System.Drawing.Point(210, 509)
        Me.gd07T2RXXXXG3S.Name = "gd07T2RXXXXG3S"
        Me.gd07T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd07T2RXXXXG3S.TabIndex = 302
        Me.gd07T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd07T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG3D
        '
        Me.gd07T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG3D.Location = New System.Drawing.Point(130, 509)
        Me.gd07T2RXXXXG3D.Name = "gd07T2RXXXXG3D"
        Me.gd07T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd07T2RXXXXG3D.TabIndex = 301
        Me.gd07T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd07T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG22S
        '
        Me.gd07T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG22S.Location = New System.Drawing.Point(80, 509)
        Me.gd07T2RXXXXG22S.Name = "gd07T2RXXXXG22S"
        Me.gd07T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd07T2RXXXXG22S.TabIndex = 300
        Me.gd07T2RXXXXG22S.Tag = "Країна організації"
        Me.gd07T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T2RXXXXG21S
        '
        Me.gd07T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T2RXXXXG21S.Location = New System.Drawing.Point(0, 509)
        Me.gd07T2RXXXXG21S.Name = "gd07T2RXXXXG21S"
        Me.gd07T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd07T2RXXXXG21S.TabIndex = 299
        Me.gd07T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd07T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG12
        '
        Me.gd06T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG12.Location = New System.Drawing.Point(700, 488)
        Me.gd06T2RXXXXG12.Name = "gd06T2RXXXXG12"
        Me.gd06T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd06T2RXXXXG12.TabIndex = 298
        Me.gd06T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd06T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG11S
        '
        Me.gd06T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG11S.Location = New System.Drawing.Point(660, 488)
        Me.gd06T2RXXXXG11S.Name = "gd06T2RXXXXG11S"
        Me.gd06T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd06T2RXXXXG11S.TabIndex = 297
        Me.gd06T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd06T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG10D
        '
        Me.gd06T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG10D.Location = New System.Drawing.Point(600, 488)
        Me.gd06T2RXXXXG10D.Name = "gd06T2RXXXXG10D"
        Me.gd06T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd06T2RXXXXG10D.TabIndex = 296
        Me.gd06T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd06T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG9
        '
        Me.gd06T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG9.Location = New System.Drawing.Point(540, 488)
        Me.gd06T2RXXXXG9.Name = "gd06T2RXXXXG9"
        Me.gd06T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd06T2RXXXXG9.TabIndex = 295
        Me.gd06T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd06T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG8
        '
        Me.gd06T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG8.Location = New System.Drawing.Point(490, 488)
        Me.gd06T2RXXXXG8.Name = "gd06T2RXXXXG8"
        Me.gd06T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd06T2RXXXXG8.TabIndex = 294
        Me.gd06T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd06T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG7
        '
        Me.gd06T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG7.Location = New System.Drawing.Point(450, 488)
        Me.gd06T2RXXXXG7.Name = "gd06T2RXXXXG7"
        Me.gd06T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd06T2RXXXXG7.TabIndex = 293
        Me.gd06T2RXXXXG7.Tag = "Код валюти"
        Me.gd06T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG6
        '
        Me.gd06T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG6.Location = New System.Drawing.Point(390, 488)
        Me.gd06T2RXXXXG6.Name = "gd06T2RXXXXG6"
        Me.gd06T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd06T2RXXXXG6.TabIndex = 292
        Me.gd06T2RXXXXG6.Tag = "Кількість"
        Me.gd06T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG5S
        '
        Me.gd06T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG5S.Location = New System.Drawing.Point(350, 488)
        Me.gd06T2RXXXXG5S.Name = "gd06T2RXXXXG5S"
        Me.gd06T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd06T2RXXXXG5S.TabIndex = 291
        Me.gd06T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd06T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG4S
        '
        Me.gd06T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG4S.Location = New System.Drawing.Point(270, 488)
        Me.gd06T2RXXXXG4S.Name = "gd06T2RXXXXG4S"
        Me.gd06T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd06T2RXXXXG4S.TabIndex = 290
        Me.gd06T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd06T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG3S
        '
        Me.gd06T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG3S.Location = New System.Drawing.Point(210, 488)
        Me.gd06T2RXXXXG3S.Name = "gd06T2RXXXXG3S"
        Me.gd06T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd06T2RXXXXG3S.TabIndex = 289
        Me.gd06T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd06T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG3D
        '
        Me.gd06T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG3D.Location = New System.Drawing.Point(130, 488)
        Me.gd06T2RXXXXG3D.Name = "gd06T2RXXXXG3D"
        Me.gd06T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd06T2RXXXXG3D.TabIndex = 288
        Me.gd06T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd06T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG22S
        '
        Me.gd06T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG22S.Location = New System.Drawing.Point(80, 488)
        Me.gd06T2RXXXXG22S.Name = "gd06T2RXXXXG22S"
        Me.gd06T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd06T2RXXXXG22S.TabIndex = 287
        Me.gd06T2RXXXXG22S.Tag = "Країна організації"
        Me.gd06T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T2RXXXXG21S
        '
        Me.gd06T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T2RXXXXG21S.Location = New System.Drawing.Point(0, 488)
        Me.gd06T2RXXXXG21S.Name = "gd06T2RXXXXG21S"
        Me.gd06T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd06T2RXXXXG21S.TabIndex = 286
        Me.gd06T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd06T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG12
        '
        Me.gd05T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG12.Location = New System.Drawing.Point(700, 467)
        Me.gd05T2RXXXXG12.Name = "gd05T2RXXXXG12"
        Me.gd05T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd05T2RXXXXG12.TabIndex = 285
        Me.gd05T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd05T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG11S
        '
        Me.gd05T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG11S.Location = New System.Drawing.Point(660, 467)
        Me.gd05T2RXXXXG11S.Name = "gd05T2RXXXXG11S"
        Me.gd05T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd05T2RXXXXG11S.TabIndex = 284
        Me.gd05T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd05T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG10D
        '
        Me.gd05T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG10D.Location = New System.Drawing.Point(600, 467)
        Me.gd05T2RXXXXG10D.Name = "gd05T2RXXXXG10D"
        Me.gd05T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd05T2RXXXXG10D.TabIndex = 283
        Me.gd05T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd05T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG9
        '
        Me.gd05T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG9.Location = New System.Drawing.Point(540, 467)
        Me.gd05T2RXXXXG9.Name = "gd05T2RXXXXG9"
        Me.gd05T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd05T2RXXXXG9.TabIndex = 282
        Me.gd05T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd05T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG8
        '
        Me.gd05T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG8.Location = New System.Drawing.Point(490, 467)
        Me.gd05T2RXXXXG8.Name = "gd05T2RXXXXG8"
        Me.gd05T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd05T2RXXXXG8.TabIndex = 281
        Me.gd05T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd05T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG7
        '
        Me.gd05T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG7.Location = New System.Drawing.Point(450, 467)
        Me.gd05T2RXXXXG7.Name = "gd05T2RXXXXG7"
        Me.gd05T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd05T2RXXXXG7.TabIndex = 280
        Me.gd05T2RXXXXG7.Tag = "Код валюти"
        Me.gd05T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG6
        '
        Me.gd05T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG6.Location = New System.Drawing.Point(390, 467)
        Me.gd05T2RXXXXG6.Name = "gd05T2RXXXXG6"
        Me.gd05T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd05T2RXXXXG6.TabIndex = 279
        Me.gd05T2RXXXXG6.Tag = "Кількість"
        Me.gd05T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG5S
        '
        Me.gd05T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG5S.Location = New System.Drawing.Point(350, 467)
        Me.gd05T2RXXXXG5S.Name = "gd05T2RXXXXG5S"
        Me.gd05T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd05T2RXXXXG5S.TabIndex = 278
        Me.gd05T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd05T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG4S
        '
        Me.gd05T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG4S.Location = New System.Drawing.Point(270, 467)
        Me.gd05T2RXXXXG4S.Name = "gd05T2RXXXXG4S"
        Me.gd05T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd05T2RXXXXG4S.TabIndex = 277
        Me.gd05T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd05T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG3S
        '
        Me.gd05T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG3S.Location = New System.Drawing.Point(210, 467)
        Me.gd05T2RXXXXG3S.Name = "gd05T2RXXXXG3S"
        Me.gd05T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd05T2RXXXXG3S.TabIndex = 276
        Me.gd05T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd05T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG3D
        '
        Me.gd05T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG3D.Location = New System.Drawing.Point(130, 467)
        Me.gd05T2RXXXXG3D.Name = "gd05T2RXXXXG3D"
        Me.gd05T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd05T2RXXXXG3D.TabIndex = 275
        Me.gd05T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd05T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG22S
        '
        Me.gd05T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG22S.Location = New System.Drawing.Point(80, 467)
        Me.gd05T2RXXXXG22S.Name = "gd05T2RXXXXG22S"
        Me.gd05T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd05T2RXXXXG22S.TabIndex = 274
        Me.gd05T2RXXXXG22S.Tag = "Країна організації"
        Me.gd05T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T2RXXXXG21S
        '
        Me.gd05T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T2RXXXXG21S.Location = New System.Drawing.Point(0, 467)
        Me.gd05T2RXXXXG21S.Name = "gd05T2RXXXXG21S"
        Me.gd05T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd05T2RXXXXG21S.TabIndex = 273
        Me.gd05T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd05T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG12
        '
        Me.gd04T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG12.Location = New System.Drawing.Point(700, 446)
        Me.gd04T2RXXXXG12.Name = "gd04T2RXXXXG12"
        Me.gd04T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd04T2RXXXXG12.TabIndex = 272
        Me.gd04T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd04T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG11S
        '
        Me.gd04T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG11S.Location = New System.Drawing.Point(660, 446)
        Me.gd04T2RXXXXG11S.Name = "gd04T2RXXXXG11S"
        Me.gd04T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd04T2RXXXXG11S.TabIndex = 271
        Me.gd04T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd04T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG10D
        '
        Me.gd04T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG10D.Location = New System.Drawing.Point(600, 446)
        Me.gd04T2RXXXXG10D.Name = "gd04T2RXXXXG10D"
        Me.gd04T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd04T2RXXXXG10D.TabIndex = 270
        Me.gd04T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd04T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG9
        '
        Me.gd04T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG9.Location = New System.Drawing.Point(540, 446)
        Me.gd04T2RXXXXG9.Name = "gd04T2RXXXXG9"
        Me.gd04T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd04T2RXXXXG9.TabIndex = 269
        Me.gd04T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd04T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG8
        '
        Me.gd04T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG8.Location = New System.Drawing.Point(490, 446)
        Me.gd04T2RXXXXG8.Name = "gd04T2RXXXXG8"
        Me.gd04T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd04T2RXXXXG8.TabIndex = 268
        Me.gd04T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd04T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG7
        '
        Me.gd04T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG7.Location = New System.Drawing.Point(450, 446)
        Me.gd04T2RXXXXG7.Name = "gd04T2RXXXXG7"
        Me.gd04T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd04T2RXXXXG7.TabIndex = 267
        Me.gd04T2RXXXXG7.Tag = "Код валюти"
        Me.gd04T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG6
        '
        Me.gd04T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG6.Location = New System.Drawing.Point(390, 446)
        Me.gd04T2RXXXXG6.Name = "gd04T2RXXXXG6"
        Me.gd04T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd04T2RXXXXG6.TabIndex = 266
        Me.gd04T2RXXXXG6.Tag = "Кількість"
        Me.gd04T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG5S
        '
        Me.gd04T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG5S.Location = New System.Drawing.Point(350, 446)
        Me.gd04T2RXXXXG5S.Name = "gd04T2RXXXXG5S"
        Me.gd04T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd04T2RXXXXG5S.TabIndex = 265
        Me.gd04T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd04T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG4S
        '
        Me.gd04T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG4S.Location = New System.Drawing.Point(270, 446)
        Me.gd04T2RXXXXG4S.Name = "gd04T2RXXXXG4S"
        Me.gd04T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd04T2RXXXXG4S.TabIndex = 264
        Me.gd04T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd04T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG3S
        '
        Me.gd04T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG3S.Location = New System.Drawing.Point(210, 446)
        Me.gd04T2RXXXXG3S.Name = "gd04T2RXXXXG3S"
        Me.gd04T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd04T2RXXXXG3S.TabIndex = 263
        Me.gd04T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd04T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG3D
        '
        Me.gd04T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG3D.Location = New System.Drawing.Point(130, 446)
        Me.gd04T2RXXXXG3D.Name = "gd04T2RXXXXG3D"
        Me.gd04T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd04T2RXXXXG3D.TabIndex = 262
        Me.gd04T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd04T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG22S
        '
        Me.gd04T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG22S.Location = New System.Drawing.Point(80, 446)
        Me.gd04T2RXXXXG22S.Name = "gd04T2RXXXXG22S"
        Me.gd04T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd04T2RXXXXG22S.TabIndex = 261
        Me.gd04T2RXXXXG22S.Tag = "Країна організації"
        Me.gd04T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T2RXXXXG21S
        '
        Me.gd04T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T2RXXXXG21S.Location = New System.Drawing.Point(0, 446)
        Me.gd04T2RXXXXG21S.Name = "gd04T2RXXXXG21S"
        Me.gd04T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd04T2RXXXXG21S.TabIndex = 260
        Me.gd04T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd04T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG12
        '
        Me.gd03T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG12.Location = New System.Drawing.Point(700, 425)
        Me.gd03T2RXXXXG12.Name = "gd03T2RXXXXG12"
        Me.gd03T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd03T2RXXXXG12.TabIndex = 259
        Me.gd03T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd03T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG11S
        '
        Me.gd03T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG11S.Location = New System.Drawing.Point(660, 425)
        Me.gd03T2RXXXXG11S.Name = "gd03T2RXXXXG11S"
        Me.gd03T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd03T2RXXXXG11S.TabIndex = 258
        Me.gd03T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd03T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG10D
        '
        Me.gd03T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG10D.Location = New System.Drawing.Point(600, 425)
        Me.gd03T2RXXXXG10D.Name = "gd03T2RXXXXG10D"
        Me.gd03T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd03T2RXXXXG10D.TabIndex = 257
        Me.gd03T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd03T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG9
        '
        Me.gd03T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG9.Location = New System.Drawing.Point(540, 425)
        Me.gd03T2RXXXXG9.Name = "gd03T2RXXXXG9"
        Me.gd03T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd03T2RXXXXG9.TabIndex = 256
        Me.gd03T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd03T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG8
        '
        Me.gd03T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG8.Location = New System.Drawing.Point(490, 425)
        Me.gd03T2RXXXXG8.Name = "gd03T2RXXXXG8"
        Me.gd03T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd03T2RXXXXG8.TabIndex = 255
        Me.gd03T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd03T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG7
        '
        Me.gd03T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG7.Location = New System.Drawing.Point(450, 425)
        Me.gd03T2RXXXXG7.Name = "gd03T2RXXXXG7"
        Me.gd03T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd03T2RXXXXG7.TabIndex = 254
        Me.gd03T2RXXXXG7.Tag = "Код валюти"
        Me.gd03T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG6
        '
        Me.gd03T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG6.Location = New System.Drawing.Point(390, 425)
        Me.gd03T2RXXXXG6.Name = "gd03T2RXXXXG6"
        Me.gd03T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd03T2RXXXXG6.TabIndex = 253
        Me.gd03T2RXXXXG6.Tag = "Кількість"
        Me.gd03T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG5S
        '
        Me.gd03T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG5S.Location = New System.Drawing.Point(350, 425)
        Me.gd03T2RXXXXG5S.Name = "gd03T2RXXXXG5S"
        Me.gd03T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd03T2RXXXXG5S.TabIndex = 252
        Me.gd03T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd03T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG4S
        '
        Me.gd03T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG4S.Location = New System.Drawing.Point(270, 425)
        Me.gd03T2RXXXXG4S.Name = "gd03T2RXXXXG4S"
        Me.gd03T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd03T2RXXXXG4S.TabIndex = 251
        Me.gd03T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd03T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG3S
        '
        Me.gd03T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG3S.Location = New System.Drawing.Point(210, 425)
        Me.gd03T2RXXXXG3S.Name = "gd03T2RXXXXG3S"
        Me.gd03T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd03T2RXXXXG3S.TabIndex = 250
        Me.gd03T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd03T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG3D
        '
        Me.gd03T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG3D.Location = New System.Drawing.Point(130, 425)
        Me.gd03T2RXXXXG3D.Name = "gd03T2RXXXXG3D"
        Me.gd03T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd03T2RXXXXG3D.TabIndex = 249
        Me.gd03T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd03T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG22S
        '
        Me.gd03T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG22S.Location = New System.Drawing.Point(80, 425)
        Me.gd03T2RXXXXG22S.Name = "gd03T2RXXXXG22S"
        Me.gd03T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd03T2RXXXXG22S.TabIndex = 248
        Me.gd03T2RXXXXG22S.Tag = "Країна організації"
        Me.gd03T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T2RXXXXG21S
        '
        Me.gd03T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T2RXXXXG21S.Location = New System.Drawing.Point(0, 425)
        Me.gd03T2RXXXXG21S.Name = "gd03T2RXXXXG21S"
    End Sub

End Class
