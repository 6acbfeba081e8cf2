Partial Class J01019
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для работы конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'gd12T4RXXXXG5S
        '
        Me.gd12T4RXXXXG5S.TabIndex = 659
        Me.gd12T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd12T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T4RXXXXG4S
        '
        Me.gd12T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T4RXXXXG4S.Location = New System.Drawing.Point(420, 1294)
        Me.gd12T4RXXXXG4S.Name = "gd12T4RXXXXG4S"
        Me.gd12T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd12T4RXXXXG4S.TabIndex = 658
        Me.gd12T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd12T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T4RXXXXG3S
        '
        Me.gd12T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T4RXXXXG3S.Location = New System.Drawing.Point(340, 1294)
        Me.gd12T4RXXXXG3S.Name = "gd12T4RXXXXG3S"
        Me.gd12T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T4RXXXXG3S.TabIndex = 657
        Me.gd12T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd12T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T4RXXXXG3D
        '
        Me.gd12T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T4RXXXXG3D.Location = New System.Drawing.Point(260, 1294)
        Me.gd12T4RXXXXG3D.Name = "gd12T4RXXXXG3D"
        Me.gd12T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd12T4RXXXXG3D.TabIndex = 656
        Me.gd12T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd12T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T4RXXXXG22S
        '
        Me.gd12T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T4RXXXXG22S.Location = New System.Drawing.Point(180, 1294)
        Me.gd12T4RXXXXG22S.Name = "gd12T4RXXXXG22S"
        Me.gd12T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T4RXXXXG22S.TabIndex = 655
        Me.gd12T4RXXXXG22S.Tag = "Країна організації"
        Me.gd12T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T4RXXXXG21S
        '
        Me.gd12T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T4RXXXXG21S.Location = New System.Drawing.Point(0, 1294)
        Me.gd12T4RXXXXG21S.Name = "gd12T4RXXXXG21S"
        Me.gd12T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd12T4RXXXXG21S.TabIndex = 654
        Me.gd12T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd12T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG7
        '
        Me.gd11T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG7.Location = New System.Drawing.Point(670, 1273)
        Me.gd11T4RXXXXG7.Name = "gd11T4RXXXXG7"
        Me.gd11T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd11T4RXXXXG7.TabIndex = 653
        Me.gd11T4RXXXXG7.Tag = "Вартість"
        Me.gd11T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG6
        '
        Me.gd11T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG6.Location = New System.Drawing.Point(590, 1273)
        Me.gd11T4RXXXXG6.Name = "gd11T4RXXXXG6"
        Me.gd11T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd11T4RXXXXG6.TabIndex = 652
        Me.gd11T4RXXXXG6.Tag = "Кількість"
        Me.gd11T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG5S
        '
        Me.gd11T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG5S.Location = New System.Drawing.Point(540, 1273)
        Me.gd11T4RXXXXG5S.Name = "gd11T4RXXXXG5S"
        Me.gd11T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd11T4RXXXXG5S.TabIndex = 651
        Me.gd11T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd11T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG4S
        '
        Me.gd11T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG4S.Location = New System.Drawing.Point(420, 1273)
        Me.gd11T4RXXXXG4S.Name = "gd11T4RXXXXG4S"
        Me.gd11T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd11T4RXXXXG4S.TabIndex = 650
        Me.gd11T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd11T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG3S
        '
        Me.gd11T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG3S.Location = New System.Drawing.Point(340, 1273)
        Me.gd11T4RXXXXG3S.Name = "gd11T4RXXXXG3S"
        Me.gd11T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T4RXXXXG3S.TabIndex = 649
        Me.gd11T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd11T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG3D
        '
        Me.gd11T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG3D.Location = New System.Drawing.Point(260, 1273)
        Me.gd11T4RXXXXG3D.Name = "gd11T4RXXXXG3D"
        Me.gd11T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd11T4RXXXXG3D.TabIndex = 648
        Me.gd11T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd11T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG22S
        '
        Me.gd11T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG22S.Location = New System.Drawing.Point(180, 1273)
        Me.gd11T4RXXXXG22S.Name = "gd11T4RXXXXG22S"
        Me.gd11T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T4RXXXXG22S.TabIndex = 647
        Me.gd11T4RXXXXG22S.Tag = "Країна організації"
        Me.gd11T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T4RXXXXG21S
        '
        Me.gd11T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T4RXXXXG21S.Location = New System.Drawing.Point(0, 1273)
        Me.gd11T4RXXXXG21S.Name = "gd11T4RXXXXG21S"
        Me.gd11T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd11T4RXXXXG21S.TabIndex = 646
        Me.gd11T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd11T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG7
        '
        Me.gd10T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG7.Location = New System.Drawing.Point(670, 1252)
        Me.gd10T4RXXXXG7.Name = "gd10T4RXXXXG7"
        Me.gd10T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd10T4RXXXXG7.TabIndex = 645
        Me.gd10T4RXXXXG7.Tag = "Вартість"
        Me.gd10T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG6
        '
        Me.gd10T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG6.Location = New System.Drawing.Point(590, 1252)
        Me.gd10T4RXXXXG6.Name = "gd10T4RXXXXG6"
        Me.gd10T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd10T4RXXXXG6.TabIndex = 644
        Me.gd10T4RXXXXG6.Tag = "Кількість"
        Me.gd10T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG5S
        '
        Me.gd10T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG5S.Location = New System.Drawing.Point(540, 1252)
        Me.gd10T4RXXXXG5S.Name = "gd10T4RXXXXG5S"
        Me.gd10T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd10T4RXXXXG5S.TabIndex = 643
        Me.gd10T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd10T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG4S
        '
        Me.gd10T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG4S.Location = New System.Drawing.Point(420, 1252)
        Me.gd10T4RXXXXG4S.Name = "gd10T4RXXXXG4S"
        Me.gd10T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd10T4RXXXXG4S.TabIndex = 642
        Me.gd10T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd10T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG3S
        '
        Me.gd10T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG3S.Location = New System.Drawing.Point(340, 1252)
        Me.gd10T4RXXXXG3S.Name = "gd10T4RXXXXG3S"
        Me.gd10T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T4RXXXXG3S.TabIndex = 641
        Me.gd10T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd10T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG3D
        '
        Me.gd10T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG3D.Location = New System.Drawing.Point(260, 1252)
        Me.gd10T4RXXXXG3D.Name = "gd10T4RXXXXG3D"
        Me.gd10T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd10T4RXXXXG3D.TabIndex = 640
        Me.gd10T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd10T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG22S
        '
        Me.gd10T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG22S.Location = New System.Drawing.Point(180, 1252)
        Me.gd10T4RXXXXG22S.Name = "gd10T4RXXXXG22S"
        Me.gd10T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T4RXXXXG22S.TabIndex = 639
        Me.gd10T4RXXXXG22S.Tag = "Країна організації"
        Me.gd10T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T4RXXXXG21S
        '
        Me.gd10T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T4RXXXXG21S.Location = New System.Drawing.Point(0, 1252)
        Me.gd10T4RXXXXG21S.Name = "gd10T4RXXXXG21S"
        Me.gd10T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd10T4RXXXXG21S.TabIndex = 638
        Me.gd10T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd10T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG7
        '
        Me.gd09T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG7.Location = New System.Drawing.Point(670, 1231)
        Me.gd09T4RXXXXG7.Name = "gd09T4RXXXXG7"
        Me.gd09T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd09T4RXXXXG7.TabIndex = 637
        Me.gd09T4RXXXXG7.Tag = "Вартість"
        Me.gd09T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG6
        '
        Me.gd09T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG6.Location = New System.Drawing.Point(590, 1231)
        Me.gd09T4RXXXXG6.Name = "gd09T4RXXXXG6"
        Me.gd09T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd09T4RXXXXG6.TabIndex = 636
        Me.gd09T4RXXXXG6.Tag = "Кількість"
        Me.gd09T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG5S
        '
        Me.gd09T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG5S.Location = New System.Drawing.Point(540, 1231)
        Me.gd09T4RXXXXG5S.Name = "gd09T4RXXXXG5S"
        Me.gd09T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd09T4RXXXXG5S.TabIndex = 635
        Me.gd09T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd09T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG4S
        '
        Me.gd09T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG4S.Location = New System.Drawing.Point(420, 1231)
        Me.gd09T4RXXXXG4S.Name = "gd09T4RXXXXG4S"
        Me.gd09T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd09T4RXXXXG4S.TabIndex = 634
        Me.gd09T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd09T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG3S
        '
        Me.gd09T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG3S.Location = New System.Drawing.Point(340, 1231)
        Me.gd09T4RXXXXG3S.Name = "gd09T4RXXXXG3S"
        Me.gd09T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T4RXXXXG3S.TabIndex = 633
        Me.gd09T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd09T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG3D
        '
        Me.gd09T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG3D.Location = New System.Drawing.Point(260, 1231)
        Me.gd09T4RXXXXG3D.Name = "gd09T4RXXXXG3D"
        Me.gd09T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T4RXXXXG3D.TabIndex = 632
        Me.gd09T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd09T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG22S
        '
        Me.gd09T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG22S.Location = New System.Drawing.Point(180, 1231)
        Me.gd09T4RXXXXG22S.Name = "gd09T4RXXXXG22S"
        Me.gd09T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T4RXXXXG22S.TabIndex = 631
        Me.gd09T4RXXXXG22S.Tag = "Країна організації"
        Me.gd09T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T4RXXXXG21S
        '
        Me.gd09T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T4RXXXXG21S.Location = New System.Drawing.Point(0, 1231)
        Me.gd09T4RXXXXG21S.Name = "gd09T4RXXXXG21S"
        Me.gd09T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd09T4RXXXXG21S.TabIndex = 630
        Me.gd09T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd09T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG7
        '
        Me.gd08T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG7.Location = New System.Drawing.Point(670, 1210)
        Me.gd08T4RXXXXG7.Name = "gd08T4RXXXXG7"
        Me.gd08T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd08T4RXXXXG7.TabIndex = 629
        Me.gd08T4RXXXXG7.Tag = "Вартість"
        Me.gd08T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG6
        '
        Me.gd08T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG6.Location = New System.Drawing.Point(590, 1210)
        Me.gd08T4RXXXXG6.Name = "gd08T4RXXXXG6"
        Me.gd08T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd08T4RXXXXG6.TabIndex = 628
        Me.gd08T4RXXXXG6.Tag = "Кількість"
        Me.gd08T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG5S
        '
        Me.gd08T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG5S.Location = New System.Drawing.Point(540, 1210)
        Me.gd08T4RXXXXG5S.Name = "gd08T4RXXXXG5S"
        Me.gd08T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd08T4RXXXXG5S.TabIndex = 627
        Me.gd08T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd08T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG4S
        '
        Me.gd08T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG4S.Location = New System.Drawing.Point(420, 1210)
        Me.gd08T4RXXXXG4S.Name = "gd08T4RXXXXG4S"
        Me.gd08T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd08T4RXXXXG4S.TabIndex = 626
        Me.gd08T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd08T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG3S
        '
        Me.gd08T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG3S.Location = New System.Drawing.Point(340, 1210)
        Me.gd08T4RXXXXG3S.Name = "gd08T4RXXXXG3S"
        Me.gd08T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T4RXXXXG3S.TabIndex = 625
        Me.gd08T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd08T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG3D
        '
        Me.gd08T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG3D.Location = New System.Drawing.Point(260, 1210)
        Me.gd08T4RXXXXG3D.Name = "gd08T4RXXXXG3D"
        Me.gd08T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd08T4RXXXXG3D.TabIndex = 624
        Me.gd08T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd08T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG22S
        '
        Me.gd08T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG22S.Location = New System.Drawing.Point(180, 1210)
        Me.gd08T4RXXXXG22S.Name = "gd08T4RXXXXG22S"
        Me.gd08T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T4RXXXXG22S.TabIndex = 623
        Me.gd08T4RXXXXG22S.Tag = "Країна організації"
        Me.gd08T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T4RXXXXG21S
        '
        Me.gd08T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T4RXXXXG21S.Location = New System.Drawing.Point(0, 1210)
        Me.gd08T4RXXXXG21S.Name = "gd08T4RXXXXG21S"
        Me.gd08T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd08T4RXXXXG21S.TabIndex = 622
        Me.gd08T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd08T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG7
        '
        Me.gd07T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG7.Location = New System.Drawing.Point(670, 1189)
        Me.gd07T4RXXXXG7.Name = "gd07T4RXXXXG7"
        Me.gd07T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd07T4RXXXXG7.TabIndex = 621
        Me.gd07T4RXXXXG7.Tag = "Вартість"
        Me.gd07T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG6
        '
        Me.gd07T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG6.Location = New System.Drawing.Point(590, 1189)
        Me.gd07T4RXXXXG6.Name = "gd07T4RXXXXG6"
        Me.gd07T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd07T4RXXXXG6.TabIndex = 620
        Me.gd07T4RXXXXG6.Tag = "Кількість"
        Me.gd07T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG5S
        '
        Me.gd07T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG5S.Location = New System.Drawing.Point(540, 1189)
        Me.gd07T4RXXXXG5S.Name = "gd07T4RXXXXG5S"
        Me.gd07T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd07T4RXXXXG5S.TabIndex = 619
        Me.gd07T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd07T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG4S
        '
        Me.gd07T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG4S.Location = New System.Drawing.Point(420, 1189)
        Me.gd07T4RXXXXG4S.Name = "gd07T4RXXXXG4S"
        Me.gd07T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd07T4RXXXXG4S.TabIndex = 618
        Me.gd07T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd07T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG3S
        '
        Me.gd07T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG3S.Location = New System.Drawing.Point(340, 1189)
        Me.gd07T4RXXXXG3S.Name = "gd07T4RXXXXG3S"
        Me.gd07T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd07T4RXXXXG3S.TabIndex = 617
        Me.gd07T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd07T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG3D
        '
        Me.gd07T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG3D.Location = New System.Drawing.Point(260, 1189)
        Me.gd07T4RXXXXG3D.Name = "gd07T4RXXXXG3D"
        Me.gd07T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd07T4RXXXXG3D.TabIndex = 616
        Me.gd07T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd07T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG22S
        '
        Me.gd07T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG22S.Location = New System.Drawing.Point(180, 1189)
        Me.gd07T4RXXXXG22S.Name = "gd07T4RXXXXG22S"
        Me.gd07T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd07T4RXXXXG22S.TabIndex = 615
        Me.gd07T4RXXXXG22S.Tag = "Країна організації"
        Me.gd07T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd07T4RXXXXG21S
        '
        Me.gd07T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd07T4RXXXXG21S.Location = New System.Drawing.Point(0, 1189)
        Me.gd07T4RXXXXG21S.Name = "gd07T4RXXXXG21S"
        Me.gd07T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd07T4RXXXXG21S.TabIndex = 614
        Me.gd07T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd07T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG7
        '
        Me.gd06T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG7.Location = New System.Drawing.Point(670, 1168)
        Me.gd06T4RXXXXG7.Name = "gd06T4RXXXXG7"
        Me.gd06T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd06T4RXXXXG7.TabIndex = 613
        Me.gd06T4RXXXXG7.Tag = "Вартість"
        Me.gd06T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG6
        '
        Me.gd06T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG6.Location = New System.Drawing.Point(590, 1168)
        Me.gd06T4RXXXXG6.Name = "gd06T4RXXXXG6"
        Me.gd06T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd06T4RXXXXG6.TabIndex = 612
        Me.gd06T4RXXXXG6.Tag = "Кількість"
        Me.gd06T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG5S
        '
        Me.gd06T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG5S.Location = New System.Drawing.Point(540, 1168)
        Me.gd06T4RXXXXG5S.Name = "gd06T4RXXXXG5S"
        Me.gd06T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd06T4RXXXXG5S.TabIndex = 611
        Me.gd06T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd06T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG4S
        '
        Me.gd06T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG4S.Location = New System.Drawing.Point(420, 1168)
        Me.gd06T4RXXXXG4S.Name = "gd06T4RXXXXG4S"
        Me.gd06T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd06T4RXXXXG4S.TabIndex = 610
        Me.gd06T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd06T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG3S
        '
        Me.gd06T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG3S.Location = New System.Drawing.Point(340, 1168)
        Me.gd06T4RXXXXG3S.Name = "gd06T4RXXXXG3S"
        Me.gd06T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd06T4RXXXXG3S.TabIndex = 609
        Me.gd06T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd06T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG3D
        '
        Me.gd06T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG3D.Location = New System.Drawing.Point(260, 1168)
        Me.gd06T4RXXXXG3D.Name = "gd06T4RXXXXG3D"
        Me.gd06T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd06T4RXXXXG3D.TabIndex = 608
        Me.gd06T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd06T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG22S
        '
        Me.gd06T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG22S.Location = New System.Drawing.Point(180, 1168)
        Me.gd06T4RXXXXG22S.Name = "gd06T4RXXXXG22S"
        Me.gd06T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd06T4RXXXXG22S.TabIndex = 607
        Me.gd06T4RXXXXG22S.Tag = "Країна організації"
        Me.gd06T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd06T4RXXXXG21S
        '
        Me.gd06T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd06T4RXXXXG21S.Location = New System.Drawing.Point(0, 1168)
        Me.gd06T4RXXXXG21S.Name = "gd06T4RXXXXG21S"
        Me.gd06T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd06T4RXXXXG21S.TabIndex = 606
        Me.gd06T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd06T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG7
        '
        Me.gd05T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG7.Location = New System.Drawing.Point(670, 1147)
        Me.gd05T4RXXXXG7.Name = "gd05T4RXXXXG7"
        Me.gd05T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd05T4RXXXXG7.TabIndex = 605
        Me.gd05T4RXXXXG7.Tag = "Вартість"
        Me.gd05T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG6
        '
        Me.gd05T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG6.Location = New System.Drawing.Point(590, 1147)
        Me.gd05T4RXXXXG6.Name = "gd05T4RXXXXG6"
        Me.gd05T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd05T4RXXXXG6.TabIndex = 604
        Me.gd05T4RXXXXG6.Tag = "Кількість"
        Me.gd05T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG5S
        '
        Me.gd05T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG5S.Location = New System.Drawing.Point(540, 1147)
        Me.gd05T4RXXXXG5S.Name = "gd05T4RXXXXG5S"
        Me.gd05T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd05T4RXXXXG5S.TabIndex = 603
        Me.gd05T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd05T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG4S
        '
        Me.gd05T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG4S.Location = New System.Drawing.Point(420, 1147)
        Me.gd05T4RXXXXG4S.Name = "gd05T4RXXXXG4S"
        Me.gd05T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd05T4RXXXXG4S.TabIndex = 602
        Me.gd05T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd05T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG3S
        '
        Me.gd05T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG3S.Location = New System.Drawing.Point(340, 1147)
        Me.gd05T4RXXXXG3S.Name = "gd05T4RXXXXG3S"
        Me.gd05T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd05T4RXXXXG3S.TabIndex = 601
        Me.gd05T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd05T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG3D
        '
        Me.gd05T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG3D.Location = New System.Drawing.Point(260, 1147)
        Me.gd05T4RXXXXG3D.Name = "gd05T4RXXXXG3D"
        Me.gd05T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd05T4RXXXXG3D.TabIndex = 600
        Me.gd05T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd05T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG22S
        '
        Me.gd05T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG22S.Location = New System.Drawing.Point(180, 1147)
        Me.gd05T4RXXXXG22S.Name = "gd05T4RXXXXG22S"
        Me.gd05T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd05T4RXXXXG22S.TabIndex = 599
        Me.gd05T4RXXXXG22S.Tag = "Країна організації"
        Me.gd05T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd05T4RXXXXG21S
        '
        Me.gd05T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd05T4RXXXXG21S.Location = New System.Drawing.Point(0, 1147)
        Me.gd05T4RXXXXG21S.Name = "gd05T4RXXXXG21S"
        Me.gd05T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd05T4RXXXXG21S.TabIndex = 598
        Me.gd05T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd05T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG7
        '
        Me.gd04T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG7.Location = New System.Drawing.Point(670, 1126)
        Me.gd04T4RXXXXG7.Name = "gd04T4RXXXXG7"
        Me.gd04T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd04T4RXXXXG7.TabIndex = 597
        Me.gd04T4RXXXXG7.Tag = "Вартість"
        Me.gd04T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG6
        '
        Me.gd04T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG6.Location = New System.Drawing.Point(590, 1126)
        Me.gd04T4RXXXXG6.Name = "gd04T4RXXXXG6"
        Me.gd04T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd04T4RXXXXG6.TabIndex = 596
        Me.gd04T4RXXXXG6.Tag = "Кількість"
        Me.gd04T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG5S
        '
        Me.gd04T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG5S.Location = New System.Drawing.Point(540, 1126)
        Me.gd04T4RXXXXG5S.Name = "gd04T4RXXXXG5S"
        Me.gd04T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd04T4RXXXXG5S.TabIndex = 595
        Me.gd04T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd04T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG4S
        '
        Me.gd04T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG4S.Location = New System.Drawing.Point(420, 1126)
        Me.gd04T4RXXXXG4S.Name = "gd04T4RXXXXG4S"
        Me.gd04T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd04T4RXXXXG4S.TabIndex = 594
        Me.gd04T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd04T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG3S
        '
        Me.gd04T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG3S.Location = New System.Drawing.Point(340, 1126)
        Me.gd04T4RXXXXG3S.Name = "gd04T4RXXXXG3S"
        Me.gd04T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd04T4RXXXXG3S.TabIndex = 593
        Me.gd04T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd04T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG3D
        '
        Me.gd04T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG3D.Location = New System.Drawing.Point(260, 1126)
        Me.gd04T4RXXXXG3D.Name = "gd04T4RXXXXG3D"
        Me.gd04T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd04T4RXXXXG3D.TabIndex = 592
        Me.gd04T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd04T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG22S
        '
        Me.gd04T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG22S.Location = New System.Drawing.Point(180, 1126)
        Me.gd04T4RXXXXG22S.Name = "gd04T4RXXXXG22S"
        Me.gd04T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd04T4RXXXXG22S.TabIndex = 591
        Me.gd04T4RXXXXG22S.Tag = "Країна організації"
        Me.gd04T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd04T4RXXXXG21S
        '
        Me.gd04T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd04T4RXXXXG21S.Location = New System.Drawing.Point(0, 1126)
        Me.gd04T4RXXXXG21S.Name = "gd04T4RXXXXG21S"
        Me.gd04T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd04T4RXXXXG21S.TabIndex = 590
        Me.gd04T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd04T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG7
        '
        Me.gd03T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG7.Location = New System.Drawing.Point(670, 1105)
        Me.gd03T4RXXXXG7.Name = "gd03T4RXXXXG7"
        Me.gd03T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd03T4RXXXXG7.TabIndex = 589
        Me.gd03T4RXXXXG7.Tag = "Вартість"
        Me.gd03T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG6
        '
        Me.gd03T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG6.Location = New System.Drawing.Point(590, 1105)
        Me.gd03T4RXXXXG6.Name = "gd03T4RXXXXG6"
        Me.gd03T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd03T4RXXXXG6.TabIndex = 588
        Me.gd03T4RXXXXG6.Tag = "Кількість"
        Me.gd03T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG5S
        '
        Me.gd03T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG5S.Location = New System.Drawing.Point(540, 1105)
        Me.gd03T4RXXXXG5S.Name = "gd03T4RXXXXG5S"
        Me.gd03T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd03T4RXXXXG5S.TabIndex = 587
        Me.gd03T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd03T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG4S
        '
        Me.gd03T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG4S.Location = New System.Drawing.Point(420, 1105)
        Me.gd03T4RXXXXG4S.Name = "gd03T4RXXXXG4S"
        Me.gd03T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd03T4RXXXXG4S.TabIndex = 586
        Me.gd03T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd03T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG3S
        '
        Me.gd03T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG3S.Location = New System.Drawing.Point(340, 1105)
        Me.gd03T4RXXXXG3S.Name = "gd03T4RXXXXG3S"
        Me.gd03T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd03T4RXXXXG3S.TabIndex = 585
        Me.gd03T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd03T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG3D
        '
        Me.gd03T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG3D.Location = New System.Drawing.Point(260, 1105)
        Me.gd03T4RXXXXG3D.Name = "gd03T4RXXXXG3D"
        Me.gd03T4RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd03T4RXXXXG3D.TabIndex = 584
        Me.gd03T4RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd03T4RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG22S
        '
        Me.gd03T4RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG22S.Location = New System.Drawing.Point(180, 1105)
        Me.gd03T4RXXXXG22S.Name = "gd03T4RXXXXG22S"
        Me.gd03T4RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd03T4RXXXXG22S.TabIndex = 583
        Me.gd03T4RXXXXG22S.Tag = "Країна організації"
        Me.gd03T4RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd03T4RXXXXG21S
        '
        Me.gd03T4RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd03T4RXXXXG21S.Location = New System.Drawing.Point(0, 1105)
        Me.gd03T4RXXXXG21S.Name = "gd03T4RXXXXG21S"
        Me.gd03T4RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd03T4RXXXXG21S.TabIndex = 582
        Me.gd03T4RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd03T4RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG7
        '
        Me.gd02T4RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG7.Location = New System.Drawing.Point(670, 1084)
        Me.gd02T4RXXXXG7.Name = "gd02T4RXXXXG7"
        Me.gd02T4RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd02T4RXXXXG7.TabIndex = 581
        Me.gd02T4RXXXXG7.Tag = "Вартість"
        Me.gd02T4RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG6
        '
        Me.gd02T4RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG6.Location = New System.Drawing.Point(590, 1084)
        Me.gd02T4RXXXXG6.Name = "gd02T4RXXXXG6"
        Me.gd02T4RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd02T4RXXXXG6.TabIndex = 580
        Me.gd02T4RXXXXG6.Tag = "Кількість"
        Me.gd02T4RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG5S
        '
        Me.gd02T4RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG5S.Location = New System.Drawing.Point(540, 1084)
        Me.gd02T4RXXXXG5S.Name = "gd02T4RXXXXG5S"
        Me.gd02T4RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd02T4RXXXXG5S.TabIndex = 579
        Me.gd02T4RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd02T4RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG4S
        '
        Me.gd02T4RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG4S.Location = New System.Drawing.Point(420, 1084)
        Me.gd02T4RXXXXG4S.Name = "gd02T4RXXXXG4S"
        Me.gd02T4RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd02T4RXXXXG4S.TabIndex = 578
        Me.gd02T4RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd02T4RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG3S
        '
        Me.gd02T4RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG3S.Location = New System.Drawing.Point(340, 1084)
        Me.gd02T4RXXXXG3S.Name = "gd02T4RXXXXG3S"
        Me.gd02T4RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd02T4RXXXXG3S.TabIndex = 577
        Me.gd02T4RXXXXG3S.Tag = "Номер наказу"
        Me.gd02T4RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T4RXXXXG3D
        '
        Me.gd02T4RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T4RXXXXG3D.Location = New System.Drawing.Point(260, 1084)
    End Sub

End Class
