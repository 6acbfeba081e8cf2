Partial Class J01019
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'gd03T2RXXXXG21S
        '
        Me.gd03T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd03T2RXXXXG21S.TabIndex = 247
        Me.gd03T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd03T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG12
        '
        Me.gd02T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG12.Location = New System.Drawing.Point(700, 404)
        Me.gd02T2RXXXXG12.Name = "gd02T2RXXXXG12"
        Me.gd02T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd02T2RXXXXG12.TabIndex = 246
        Me.gd02T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd02T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG11S
        '
        Me.gd02T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG11S.Location = New System.Drawing.Point(660, 404)
        Me.gd02T2RXXXXG11S.Name = "gd02T2RXXXXG11S"
        Me.gd02T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd02T2RXXXXG11S.TabIndex = 245
        Me.gd02T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd02T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG10D
        '
        Me.gd02T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG10D.Location = New System.Drawing.Point(600, 404)
        Me.gd02T2RXXXXG10D.Name = "gd02T2RXXXXG10D"
        Me.gd02T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd02T2RXXXXG10D.TabIndex = 244
        Me.gd02T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd02T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG9
        '
        Me.gd02T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG9.Location = New System.Drawing.Point(540, 404)
        Me.gd02T2RXXXXG9.Name = "gd02T2RXXXXG9"
        Me.gd02T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd02T2RXXXXG9.TabIndex = 243
        Me.gd02T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd02T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG8
        '
        Me.gd02T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG8.Location = New System.Drawing.Point(490, 404)
        Me.gd02T2RXXXXG8.Name = "gd02T2RXXXXG8"
        Me.gd02T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd02T2RXXXXG8.TabIndex = 242
        Me.gd02T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd02T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG7
        '
        Me.gd02T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG7.Location = New System.Drawing.Point(450, 404)
        Me.gd02T2RXXXXG7.Name = "gd02T2RXXXXG7"
        Me.gd02T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd02T2RXXXXG7.TabIndex = 241
        Me.gd02T2RXXXXG7.Tag = "Код валюти"
        Me.gd02T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG6
        '
        Me.gd02T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG6.Location = New System.Drawing.Point(390, 404)
        Me.gd02T2RXXXXG6.Name = "gd02T2RXXXXG6"
        Me.gd02T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd02T2RXXXXG6.TabIndex = 240
        Me.gd02T2RXXXXG6.Tag = "Кількість"
        Me.gd02T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG5S
        '
        Me.gd02T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG5S.Location = New System.Drawing.Point(350, 404)
        Me.gd02T2RXXXXG5S.Name = "gd02T2RXXXXG5S"
        Me.gd02T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd02T2RXXXXG5S.TabIndex = 239
        Me.gd02T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd02T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG4S
        '
        Me.gd02T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG4S.Location = New System.Drawing.Point(270, 404)
        Me.gd02T2RXXXXG4S.Name = "gd02T2RXXXXG4S"
        Me.gd02T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd02T2RXXXXG4S.TabIndex = 238
        Me.gd02T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd02T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG3S
        '
        Me.gd02T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG3S.Location = New System.Drawing.Point(210, 404)
        Me.gd02T2RXXXXG3S.Name = "gd02T2RXXXXG3S"
        Me.gd02T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd02T2RXXXXG3S.TabIndex = 237
        Me.gd02T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd02T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG3D
        '
        Me.gd02T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG3D.Location = New System.Drawing.Point(130, 404)
        Me.gd02T2RXXXXG3D.Name = "gd02T2RXXXXG3D"
        Me.gd02T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd02T2RXXXXG3D.TabIndex = 236
        Me.gd02T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd02T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG22S
        '
        Me.gd02T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG22S.Location = New System.Drawing.Point(80, 404)
        Me.gd02T2RXXXXG22S.Name = "gd02T2RXXXXG22S"
        Me.gd02T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd02T2RXXXXG22S.TabIndex = 235
        Me.gd02T2RXXXXG22S.Tag = "Країна організації"
        Me.gd02T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd02T2RXXXXG21S
        '
        Me.gd02T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd02T2RXXXXG21S.Location = New System.Drawing.Point(0, 404)
        Me.gd02T2RXXXXG21S.Name = "gd02T2RXXXXG21S"
        Me.gd02T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd02T2RXXXXG21S.TabIndex = 234
        Me.gd02T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd02T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG12
        '
        Me.gd01T2RXXXXG12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG12.Location = New System.Drawing.Point(700, 383)
        Me.gd01T2RXXXXG12.Name = "gd01T2RXXXXG12"
        Me.gd01T2RXXXXG12.Size = New System.Drawing.Size(55, 21)
        Me.gd01T2RXXXXG12.TabIndex = 233
        Me.gd01T2RXXXXG12.Tag = "Код товару за УКТЗЕД"
        Me.gd01T2RXXXXG12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG11S
        '
        Me.gd01T2RXXXXG11S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG11S.Location = New System.Drawing.Point(660, 383)
        Me.gd01T2RXXXXG11S.Name = "gd01T2RXXXXG11S"
        Me.gd01T2RXXXXG11S.Size = New System.Drawing.Size(40, 21)
        Me.gd01T2RXXXXG11S.TabIndex = 232
        Me.gd01T2RXXXXG11S.Tag = "Номер митної декларації"
        Me.gd01T2RXXXXG11S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG10D
        '
        Me.gd01T2RXXXXG10D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG10D.Location = New System.Drawing.Point(600, 383)
        Me.gd01T2RXXXXG10D.Name = "gd01T2RXXXXG10D"
        Me.gd01T2RXXXXG10D.Size = New System.Drawing.Size(60, 21)
        Me.gd01T2RXXXXG10D.TabIndex = 231
        Me.gd01T2RXXXXG10D.Tag = "Дата митної декларації"
        Me.gd01T2RXXXXG10D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG9
        '
        Me.gd01T2RXXXXG9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG9.Location = New System.Drawing.Point(540, 383)
        Me.gd01T2RXXXXG9.Name = "gd01T2RXXXXG9"
        Me.gd01T2RXXXXG9.Size = New System.Drawing.Size(60, 21)
        Me.gd01T2RXXXXG9.TabIndex = 230
        Me.gd01T2RXXXXG9.Tag = "Вартість допомоги у грн за курсом НБУ"
        Me.gd01T2RXXXXG9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG8
        '
        Me.gd01T2RXXXXG8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG8.Location = New System.Drawing.Point(490, 383)
        Me.gd01T2RXXXXG8.Name = "gd01T2RXXXXG8"
        Me.gd01T2RXXXXG8.Size = New System.Drawing.Size(50, 21)
        Me.gd01T2RXXXXG8.TabIndex = 229
        Me.gd01T2RXXXXG8.Tag = "Сума допомоги у валюті"
        Me.gd01T2RXXXXG8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG7
        '
        Me.gd01T2RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG7.Location = New System.Drawing.Point(450, 383)
        Me.gd01T2RXXXXG7.Name = "gd01T2RXXXXG7"
        Me.gd01T2RXXXXG7.Size = New System.Drawing.Size(40, 21)
        Me.gd01T2RXXXXG7.TabIndex = 228
        Me.gd01T2RXXXXG7.Tag = "Код валюти"
        Me.gd01T2RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG6
        '
        Me.gd01T2RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG6.Location = New System.Drawing.Point(390, 383)
        Me.gd01T2RXXXXG6.Name = "gd01T2RXXXXG6"
        Me.gd01T2RXXXXG6.Size = New System.Drawing.Size(60, 21)
        Me.gd01T2RXXXXG6.TabIndex = 227
        Me.gd01T2RXXXXG6.Tag = "Кількість"
        Me.gd01T2RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG5S
        '
        Me.gd01T2RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG5S.Location = New System.Drawing.Point(350, 383)
        Me.gd01T2RXXXXG5S.Name = "gd01T2RXXXXG5S"
        Me.gd01T2RXXXXG5S.Size = New System.Drawing.Size(40, 21)
        Me.gd01T2RXXXXG5S.TabIndex = 226
        Me.gd01T2RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd01T2RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG4S
        '
        Me.gd01T2RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG4S.Location = New System.Drawing.Point(270, 383)
        Me.gd01T2RXXXXG4S.Name = "gd01T2RXXXXG4S"
        Me.gd01T2RXXXXG4S.Size = New System.Drawing.Size(80, 21)
        Me.gd01T2RXXXXG4S.TabIndex = 225
        Me.gd01T2RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd01T2RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG3S
        '
        Me.gd01T2RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG3S.Location = New System.Drawing.Point(210, 383)
        Me.gd01T2RXXXXG3S.Name = "gd01T2RXXXXG3S"
        Me.gd01T2RXXXXG3S.Size = New System.Drawing.Size(60, 21)
        Me.gd01T2RXXXXG3S.TabIndex = 224
        Me.gd01T2RXXXXG3S.Tag = "Номер наказу"
        Me.gd01T2RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG3D
        '
        Me.gd01T2RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG3D.Location = New System.Drawing.Point(130, 383)
        Me.gd01T2RXXXXG3D.Name = "gd01T2RXXXXG3D"
        Me.gd01T2RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd01T2RXXXXG3D.TabIndex = 223
        Me.gd01T2RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd01T2RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG22S
        '
        Me.gd01T2RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG22S.Location = New System.Drawing.Point(80, 383)
        Me.gd01T2RXXXXG22S.Name = "gd01T2RXXXXG22S"
        Me.gd01T2RXXXXG22S.Size = New System.Drawing.Size(50, 21)
        Me.gd01T2RXXXXG22S.TabIndex = 222
        Me.gd01T2RXXXXG22S.Tag = "Країна організації"
        Me.gd01T2RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd01T2RXXXXG21S
        '
        Me.gd01T2RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd01T2RXXXXG21S.Location = New System.Drawing.Point(0, 383)
        Me.gd01T2RXXXXG21S.Name = "gd01T2RXXXXG21S"
        Me.gd01T2RXXXXG21S.Size = New System.Drawing.Size(80, 21)
        Me.gd01T2RXXXXG21S.TabIndex = 221
        Me.gd01T2RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd01T2RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG7
        '
        Me.gd15T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG7.Location = New System.Drawing.Point(670, 337)
        Me.gd15T1RXXXXG7.Name = "gd15T1RXXXXG7"
        Me.gd15T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd15T1RXXXXG7.TabIndex = 220
        Me.gd15T1RXXXXG7.Tag = "Вартість"
        Me.gd15T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG6
        '
        Me.gd15T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG6.Location = New System.Drawing.Point(590, 337)
        Me.gd15T1RXXXXG6.Name = "gd15T1RXXXXG6"
        Me.gd15T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd15T1RXXXXG6.TabIndex = 219
        Me.gd15T1RXXXXG6.Tag = "Кількість"
        Me.gd15T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG5S
        '
        Me.gd15T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG5S.Location = New System.Drawing.Point(540, 337)
        Me.gd15T1RXXXXG5S.Name = "gd15T1RXXXXG5S"
        Me.gd15T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd15T1RXXXXG5S.TabIndex = 218
        Me.gd15T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd15T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG4S
        '
        Me.gd15T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG4S.Location = New System.Drawing.Point(420, 337)
        Me.gd15T1RXXXXG4S.Name = "gd15T1RXXXXG4S"
        Me.gd15T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd15T1RXXXXG4S.TabIndex = 217
        Me.gd15T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd15T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG3S
        '
        Me.gd15T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG3S.Location = New System.Drawing.Point(340, 337)
        Me.gd15T1RXXXXG3S.Name = "gd15T1RXXXXG3S"
        Me.gd15T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd15T1RXXXXG3S.TabIndex = 216
        Me.gd15T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd15T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG3D
        '
        Me.gd15T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG3D.Location = New System.Drawing.Point(260, 337)
        Me.gd15T1RXXXXG3D.Name = "gd15T1RXXXXG3D"
        Me.gd15T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd15T1RXXXXG3D.TabIndex = 215
        Me.gd15T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd15T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG22S
        '
        Me.gd15T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG22S.Location = New System.Drawing.Point(180, 337)
        Me.gd15T1RXXXXG22S.Name = "gd15T1RXXXXG22S"
        Me.gd15T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd15T1RXXXXG22S.TabIndex = 214
        Me.gd15T1RXXXXG22S.Tag = "Країна організації"
        Me.gd15T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T1RXXXXG21S
        '
        Me.gd15T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T1RXXXXG21S.Location = New System.Drawing.Point(0, 337)
        Me.gd15T1RXXXXG21S.Name = "gd15T1RXXXXG21S"
        Me.gd15T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd15T1RXXXXG21S.TabIndex = 213
        Me.gd15T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd15T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG7
        '
        Me.gd14T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG7.Location = New System.Drawing.Point(670, 316)
        Me.gd14T1RXXXXG7.Name = "gd14T1RXXXXG7"
        Me.gd14T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd14T1RXXXXG7.TabIndex = 212
        Me.gd14T1RXXXXG7.Tag = "Вартість"
        Me.gd14T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG6
        '
        Me.gd14T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG6.Location = New System.Drawing.Point(590, 316)
        Me.gd14T1RXXXXG6.Name = "gd14T1RXXXXG6"
        Me.gd14T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd14T1RXXXXG6.TabIndex = 211
        Me.gd14T1RXXXXG6.Tag = "Кількість"
        Me.gd14T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG5S
        '
        Me.gd14T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG5S.Location = New System.Drawing.Point(540, 316)
        Me.gd14T1RXXXXG5S.Name = "gd14T1RXXXXG5S"
        Me.gd14T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd14T1RXXXXG5S.TabIndex = 210
        Me.gd14T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd14T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG4S
        '
        Me.gd14T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG4S.Location = New System.Drawing.Point(420, 316)
        Me.gd14T1RXXXXG4S.Name = "gd14T1RXXXXG4S"
        Me.gd14T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd14T1RXXXXG4S.TabIndex = 209
        Me.gd14T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd14T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG3S
        '
        Me.gd14T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG3S.Location = New System.Drawing.Point(340, 316)
        Me.gd14T1RXXXXG3S.Name = "gd14T1RXXXXG3S"
        Me.gd14T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd14T1RXXXXG3S.TabIndex = 208
        Me.gd14T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd14T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG3D
        '
        Me.gd14T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG3D.Location = New System.Drawing.Point(260, 316)
        Me.gd14T1RXXXXG3D.Name = "gd14T1RXXXXG3D"
        Me.gd14T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd14T1RXXXXG3D.TabIndex = 207
        Me.gd14T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd14T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG22S
        '
        Me.gd14T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG22S.Location = New System.Drawing.Point(180, 316)
        Me.gd14T1RXXXXG22S.Name = "gd14T1RXXXXG22S"
        Me.gd14T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd14T1RXXXXG22S.TabIndex = 206
        Me.gd14T1RXXXXG22S.Tag = "Країна організації"
        Me.gd14T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T1RXXXXG21S
        '
        Me.gd14T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T1RXXXXG21S.Location = New System.Drawing.Point(0, 316)
        Me.gd14T1RXXXXG21S.Name = "gd14T1RXXXXG21S"
        Me.gd14T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd14T1RXXXXG21S.TabIndex = 205
        Me.gd14T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd14T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG7
        '
        Me.gd13T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG7.Location = New System.Drawing.Point(670, 295)
        Me.gd13T1RXXXXG7.Name = "gd13T1RXXXXG7"
        Me.gd13T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd13T1RXXXXG7.TabIndex = 204
        Me.gd13T1RXXXXG7.Tag = "Вартість"
        Me.gd13T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG6
        '
        Me.gd13T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG6.Location = New System.Drawing.Point(590, 295)
        Me.gd13T1RXXXXG6.Name = "gd13T1RXXXXG6"
        Me.gd13T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd13T1RXXXXG6.TabIndex = 203
        Me.gd13T1RXXXXG6.Tag = "Кількість"
        Me.gd13T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG5S
        '
        Me.gd13T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG5S.Location = New System.Drawing.Point(540, 295)
        Me.gd13T1RXXXXG5S.Name = "gd13T1RXXXXG5S"
        Me.gd13T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd13T1RXXXXG5S.TabIndex = 202
        Me.gd13T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd13T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG4S
        '
        Me.gd13T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG4S.Location = New System.Drawing.Point(420, 295)
        Me.gd13T1RXXXXG4S.Name = "gd13T1RXXXXG4S"
        Me.gd13T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd13T1RXXXXG4S.TabIndex = 201
        Me.gd13T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd13T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG3S
        '
        Me.gd13T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG3S.Location = New System.Drawing.Point(340, 295)
        Me.gd13T1RXXXXG3S.Name = "gd13T1RXXXXG3S"
        Me.gd13T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd13T1RXXXXG3S.TabIndex = 200
        Me.gd13T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd13T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG3D
        '
        Me.gd13T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG3D.Location = New System.Drawing.Point(260, 295)
        Me.gd13T1RXXXXG3D.Name = "gd13T1RXXXXG3D"
        Me.gd13T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd13T1RXXXXG3D.TabIndex = 199
        Me.gd13T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd13T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG22S
        '
        Me.gd13T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG22S.Location = New System.Drawing.Point(180, 295)
        Me.gd13T1RXXXXG22S.Name = "gd13T1RXXXXG22S"
        Me.gd13T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd13T1RXXXXG22S.TabIndex = 198
        Me.gd13T1RXXXXG22S.Tag = "Країна організації"
        Me.gd13T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T1RXXXXG21S
        '
        Me.gd13T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T1RXXXXG21S.Location = New System.Drawing.Point(0, 295)
        Me.gd13T1RXXXXG21S.Name = "gd13T1RXXXXG21S"
        Me.gd13T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd13T1RXXXXG21S.TabIndex = 197
        Me.gd13T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd13T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG7
        '
        Me.gd12T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG7.Location = New System.Drawing.Point(670, 274)
        Me.gd12T1RXXXXG7.Name = "gd12T1RXXXXG7"
        Me.gd12T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd12T1RXXXXG7.TabIndex = 196
        Me.gd12T1RXXXXG7.Tag = "Вартість"
        Me.gd12T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG6
        '
        Me.gd12T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG6.Location = New System.Drawing.Point(590, 274)
        Me.gd12T1RXXXXG6.Name = "gd12T1RXXXXG6"
        Me.gd12T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd12T1RXXXXG6.TabIndex = 195
        Me.gd12T1RXXXXG6.Tag = "Кількість"
        Me.gd12T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG5S
        '
        Me.gd12T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG5S.Location = New System.Drawing.Point(540, 274)
        Me.gd12T1RXXXXG5S.Name = "gd12T1RXXXXG5S"
        Me.gd12T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd12T1RXXXXG5S.TabIndex = 194
        Me.gd12T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd12T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG4S
        '
        Me.gd12T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG4S.Location = New System.Drawing.Point(420, 274)
        Me.gd12T1RXXXXG4S.Name = "gd12T1RXXXXG4S"
        Me.gd12T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd12T1RXXXXG4S.TabIndex = 193
        Me.gd12T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd12T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG3S
        '
        Me.gd12T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG3S.Location = New System.Drawing.Point(340, 274)
        Me.gd12T1RXXXXG3S.Name = "gd12T1RXXXXG3S"
        Me.gd12T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T1RXXXXG3S.TabIndex = 192
        Me.gd12T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd12T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG3D
        '
        Me.gd12T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG3D.Location = New System.Drawing.Point(260, 274)
        Me.gd12T1RXXXXG3D.Name = "gd12T1RXXXXG3D"
        Me.gd12T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd12T1RXXXXG3D.TabIndex = 191
        Me.gd12T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd12T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG22S
        '
        Me.gd12T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG22S.Location = New System.Drawing.Point(180, 274)
        Me.gd12T1RXXXXG22S.Name = "gd12T1RXXXXG22S"
        Me.gd12T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T1RXXXXG22S.TabIndex = 190
        Me.gd12T1RXXXXG22S.Tag = "Країна організації"
        Me.gd12T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T1RXXXXG21S
        '
        Me.gd12T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T1RXXXXG21S.Location = New System.Drawing.Point(0, 274)
        Me.gd12T1RXXXXG21S.Name = "gd12T1RXXXXG21S"
        Me.gd12T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd12T1RXXXXG21S.TabIndex = 189
        Me.gd12T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd12T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG7
        '
        Me.gd11T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG7.Location = New System.Drawing.Point(670, 253)
        Me.gd11T1RXXXXG7.Name = "gd11T1RXXXXG7"
        Me.gd11T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd11T1RXXXXG7.TabIndex = 188
        Me.gd11T1RXXXXG7.Tag = "Вартість"
        Me.gd11T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG6
        '
        Me.gd11T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG6.Location = New System.Drawing.Point(590, 253)
        Me.gd11T1RXXXXG6.Name = "gd11T1RXXXXG6"
        Me.gd11T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd11T1RXXXXG6.TabIndex = 187
        Me.gd11T1RXXXXG6.Tag = "Кількість"
        Me.gd11T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG5S
        '
        Me.gd11T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG5S.Location = New System.Drawing.Point(540, 253)
        Me.gd11T1RXXXXG5S.Name = "gd11T1RXXXXG5S"
        Me.gd11T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd11T1RXXXXG5S.TabIndex = 186
        Me.gd11T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd11T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG4S
        '
        Me.gd11T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG4S.Location = New System.Drawing.Point(420, 253)
        Me.gd11T1RXXXXG4S.Name = "gd11T1RXXXXG4S"
        Me.gd11T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd11T1RXXXXG4S.TabIndex = 185
        Me.gd11T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd11T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG3S
        '
        Me.gd11T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG3S.Location = New System.Drawing.Point(340, 253)
        Me.gd11T1RXXXXG3S.Name = "gd11T1RXXXXG3S"
        Me.gd11T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T1RXXXXG3S.TabIndex = 184
        Me.gd11T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd11T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG3D
        '
        Me.gd11T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG3D.Location = New System.Drawing.Point(260, 253)
        Me.gd11T1RXXXXG3D.Name = "gd11T1RXXXXG3D"
        Me.gd11T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd11T1RXXXXG3D.TabIndex = 183
        Me.gd11T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd11T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG22S
        '
        Me.gd11T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG22S.Location = New System.Drawing.Point(180, 253)
        Me.gd11T1RXXXXG22S.Name = "gd11T1RXXXXG22S"
        Me.gd11T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T1RXXXXG22S.TabIndex = 182
        Me.gd11T1RXXXXG22S.Tag = "Країна організації"
        Me.gd11T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T1RXXXXG21S
        '
        Me.gd11T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T1RXXXXG21S.Location = New System.Drawing.Point(0, 253)
        Me.gd11T1RXXXXG21S.Name = "gd11T1RXXXXG21S"
        Me.gd11T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd11T1RXXXXG21S.TabIndex = 181
        Me.gd11T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd11T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG7
        '
        Me.gd10T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG7.Location = New System.Drawing.Point(670, 232)
        Me.gd10T1RXXXXG7.Name = "gd10T1RXXXXG7"
        Me.gd10T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd10T1RXXXXG7.TabIndex = 180
        Me.gd10T1RXXXXG7.Tag = "Вартість"
        Me.gd10T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG6
        '
        Me.gd10T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG6.Location = New System.Drawing.Point(590, 232)
        Me.gd10T1RXXXXG6.Name = "gd10T1RXXXXG6"
        Me.gd10T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd10T1RXXXXG6.TabIndex = 179
        Me.gd10T1RXXXXG6.Tag = "Кількість"
        Me.gd10T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG5S
        '
        Me.gd10T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG5S.Location = New System.Drawing.Point(540, 232)
        Me.gd10T1RXXXXG5S.Name = "gd10T1RXXXXG5S"
        Me.gd10T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd10T1RXXXXG5S.TabIndex = 178
        Me.gd10T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd10T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG4S
        '
        Me.gd10T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG4S.Location = New System.Drawing.Point(420, 232)
        Me.gd10T1RXXXXG4S.Name = "gd10T1RXXXXG4S"
        Me.gd10T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd10T1RXXXXG4S.TabIndex = 177
        Me.gd10T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd10T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG3S
        '
        Me.gd10T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG3S.Location = New System.Drawing.Point(340, 232)
        Me.gd10T1RXXXXG3S.Name = "gd10T1RXXXXG3S"
        Me.gd10T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T1RXXXXG3S.TabIndex = 176
        Me.gd10T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd10T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG3D
        '
        Me.gd10T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG3D.Location = New System.Drawing.Point(260, 232)
        Me.gd10T1RXXXXG3D.Name = "gd10T1RXXXXG3D"
        Me.gd10T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd10T1RXXXXG3D.TabIndex = 175
        Me.gd10T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd10T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG22S
        '
        Me.gd10T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG22S.Location = New System.Drawing.Point(180, 232)
        Me.gd10T1RXXXXG22S.Name = "gd10T1RXXXXG22S"
        Me.gd10T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T1RXXXXG22S.TabIndex = 174
        Me.gd10T1RXXXXG22S.Tag = "Країна організації"
        Me.gd10T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T1RXXXXG21S
        '
        Me.gd10T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T1RXXXXG21S.Location = New System.Drawing.Point(0, 232)
        Me.gd10T1RXXXXG21S.Name = "gd10T1RXXXXG21S"
        Me.gd10T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd10T1RXXXXG21S.TabIndex = 173
        Me.gd10T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd10T1RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG7
        '
        Me.gd09T1RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG7.Location = New System.Drawing.Point(670, 211)
        Me.gd09T1RXXXXG7.Name = "gd09T1RXXXXG7"
        Me.gd09T1RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd09T1RXXXXG7.TabIndex = 172
        Me.gd09T1RXXXXG7.Tag = "Вартість"
        Me.gd09T1RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG6
        '
        Me.gd09T1RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG6.Location = New System.Drawing.Point(590, 211)
        Me.gd09T1RXXXXG6.Name = "gd09T1RXXXXG6"
        Me.gd09T1RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd09T1RXXXXG6.TabIndex = 171
        Me.gd09T1RXXXXG6.Tag = "Кількість"
        Me.gd09T1RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG5S
        '
        Me.gd09T1RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG5S.Location = New System.Drawing.Point(540, 211)
        Me.gd09T1RXXXXG5S.Name = "gd09T1RXXXXG5S"
        Me.gd09T1RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd09T1RXXXXG5S.TabIndex = 170
        Me.gd09T1RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd09T1RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG4S
        '
        Me.gd09T1RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG4S.Location = New System.Drawing.Point(420, 211)
        Me.gd09T1RXXXXG4S.Name = "gd09T1RXXXXG4S"
        Me.gd09T1RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd09T1RXXXXG4S.TabIndex = 169
        Me.gd09T1RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd09T1RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG3S
        '
        Me.gd09T1RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG3S.Location = New System.Drawing.Point(340, 211)
        Me.gd09T1RXXXXG3S.Name = "gd09T1RXXXXG3S"
        Me.gd09T1RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T1RXXXXG3S.TabIndex = 168
        Me.gd09T1RXXXXG3S.Tag = "Номер наказу"
        Me.gd09T1RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG3D
        '
        Me.gd09T1RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG3D.Location = New System.Drawing.Point(260, 211)
        Me.gd09T1RXXXXG3D.Name = "gd09T1RXXXXG3D"
        Me.gd09T1RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T1RXXXXG3D.TabIndex = 167
        Me.gd09T1RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd09T1RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG22S
        '
        Me.gd09T1RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG22S.Location = New System.Drawing.Point(180, 211)
        Me.gd09T1RXXXXG22S.Name = "gd09T1RXXXXG22S"
        Me.gd09T1RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T1RXXXXG22S.TabIndex = 166
        Me.gd09T1RXXXXG22S.Tag = "Країна організації"
        Me.gd09T1RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T1RXXXXG21S
        '
        Me.gd09T1RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T1RXXXXG21S.Location = New System.Drawing.Point(0, 211)
        Me.gd09T1RXXXXG21S.Name = "gd09T1RXXXXG21S"
        Me.gd09T1RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd09T1RXXXXG21S.TabIndex = 165
        Me.gd09T1RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"

    End Sub

End Class
