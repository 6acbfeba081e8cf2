Partial Class J01019
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.gbGD.Controls.Add(Me.gd01T2RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd01T2RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd01T2RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd01T2RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd01T2RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd15T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd14T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd13T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd12T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd11T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd10T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd09T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd08T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd07T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd06T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd05T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd04T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd03T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd02T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG7)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG6)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG5S)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG4S)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG3S)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG3D)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG22S)
        Me.gbGD.Controls.Add(Me.gd01T1RXXXXG21S)
        Me.gbGD.Controls.Add(Me.Label47)
        Me.gbGD.Enabled = False
        Me.gbGD.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gbGD.Location = New System.Drawing.Point(3, 880)
        Me.gbGD.Name = "gbGD"
        Me.gbGD.Size = New System.Drawing.Size(758, 1740)
        Me.gbGD.TabIndex = 66
        Me.gbGD.TabStop = False
        Me.gbGD.Text = "Додаток ГД (гуманітарна допомога)"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 1383)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(544, 17)
        Me.Label81.TabIndex = 809
        Me.Label81.Text = "Табл.5. Залишок нерозподіленої гуманітарної допомоги на кінець року"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 1043)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(688, 17)
        Me.Label80.TabIndex = 808
        Me.Label80.Text = "Табл.4. Гуманітарна допомога, використана не за цільовим призначенням, за звітний" & _
            " рік"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(6, 703)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(648, 17)
        Me.Label79.TabIndex = 807
        Me.Label79.Text = "Табл.3. Розподілено гуманітарну допомогу за цільовим призначенням за звітний рік"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(6, 363)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(424, 17)
        Me.Label78.TabIndex = 806
        Me.Label78.Text = "Табл.2. Отримано гуманітарну допомогу за звітний рік"
        '
        'gd15T5RXXXXG7
        '
        Me.gd15T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG7.Location = New System.Drawing.Point(670, 1697)
        Me.gd15T5RXXXXG7.Name = "gd15T5RXXXXG7"
        Me.gd15T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd15T5RXXXXG7.TabIndex = 805
        Me.gd15T5RXXXXG7.Tag = "Вартість"
        Me.gd15T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG6
        '
        Me.gd15T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG6.Location = New System.Drawing.Point(590, 1697)
        Me.gd15T5RXXXXG6.Name = "gd15T5RXXXXG6"
        Me.gd15T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd15T5RXXXXG6.TabIndex = 804
        Me.gd15T5RXXXXG6.Tag = "Кількість"
        Me.gd15T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG5S
        '
        Me.gd15T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG5S.Location = New System.Drawing.Point(540, 1697)
        Me.gd15T5RXXXXG5S.Name = "gd15T5RXXXXG5S"
        Me.gd15T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd15T5RXXXXG5S.TabIndex = 803
        Me.gd15T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd15T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG4S
        '
        Me.gd15T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG4S.Location = New System.Drawing.Point(420, 1697)
        Me.gd15T5RXXXXG4S.Name = "gd15T5RXXXXG4S"
        Me.gd15T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd15T5RXXXXG4S.TabIndex = 802
        Me.gd15T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd15T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG3S
        '
        Me.gd15T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG3S.Location = New System.Drawing.Point(340, 1697)
        Me.gd15T5RXXXXG3S.Name = "gd15T5RXXXXG3S"
        Me.gd15T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd15T5RXXXXG3S.TabIndex = 801
        Me.gd15T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd15T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG3D
        '
        Me.gd15T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG3D.Location = New System.Drawing.Point(260, 1697)
        Me.gd15T5RXXXXG3D.Name = "gd15T5RXXXXG3D"
        Me.gd15T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd15T5RXXXXG3D.TabIndex = 800
        Me.gd15T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd15T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG22S
        '
        Me.gd15T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG22S.Location = New System.Drawing.Point(180, 1697)
        Me.gd15T5RXXXXG22S.Name = "gd15T5RXXXXG22S"
        Me.gd15T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd15T5RXXXXG22S.TabIndex = 799
        Me.gd15T5RXXXXG22S.Tag = "Країна організації"
        Me.gd15T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd15T5RXXXXG21S
        '
        Me.gd15T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd15T5RXXXXG21S.Location = New System.Drawing.Point(0, 1697)
        Me.gd15T5RXXXXG21S.Name = "gd15T5RXXXXG21S"
        Me.gd15T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd15T5RXXXXG21S.TabIndex = 798
        Me.gd15T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd15T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG7
        '
        Me.gd14T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG7.Location = New System.Drawing.Point(670, 1676)
        Me.gd14T5RXXXXG7.Name = "gd14T5RXXXXG7"
        Me.gd14T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd14T5RXXXXG7.TabIndex = 797
        Me.gd14T5RXXXXG7.Tag = "Вартість"
        Me.gd14T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG6
        '
        Me.gd14T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG6.Location = New System.Drawing.Point(590, 1676)
        Me.gd14T5RXXXXG6.Name = "gd14T5RXXXXG6"
        Me.gd14T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd14T5RXXXXG6.TabIndex = 796
        Me.gd14T5RXXXXG6.Tag = "Кількість"
        Me.gd14T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG5S
        '
        Me.gd14T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG5S.Location = New System.Drawing.Point(540, 1676)
        Me.gd14T5RXXXXG5S.Name = "gd14T5RXXXXG5S"
        Me.gd14T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd14T5RXXXXG5S.TabIndex = 795
        Me.gd14T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd14T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG4S
        '
        Me.gd14T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG4S.Location = New System.Drawing.Point(420, 1676)
        Me.gd14T5RXXXXG4S.Name = "gd14T5RXXXXG4S"
        Me.gd14T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd14T5RXXXXG4S.TabIndex = 794
        Me.gd14T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd14T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG3S
        '
        Me.gd14T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG3S.Location = New System.Drawing.Point(340, 1676)
        Me.gd14T5RXXXXG3S.Name = "gd14T5RXXXXG3S"
        Me.gd14T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd14T5RXXXXG3S.TabIndex = 793
        Me.gd14T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd14T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG3D
        '
        Me.gd14T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG3D.Location = New System.Drawing.Point(260, 1676)
        Me.gd14T5RXXXXG3D.Name = "gd14T5RXXXXG3D"
        Me.gd14T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd14T5RXXXXG3D.TabIndex = 792
        Me.gd14T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd14T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG22S
        '
        Me.gd14T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG22S.Location = New System.Drawing.Point(180, 1676)
        Me.gd14T5RXXXXG22S.Name = "gd14T5RXXXXG22S"
        Me.gd14T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd14T5RXXXXG22S.TabIndex = 791
        Me.gd14T5RXXXXG22S.Tag = "Країна організації"
        Me.gd14T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd14T5RXXXXG21S
        '
        Me.gd14T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd14T5RXXXXG21S.Location = New System.Drawing.Point(0, 1676)
        Me.gd14T5RXXXXG21S.Name = "gd14T5RXXXXG21S"
        Me.gd14T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd14T5RXXXXG21S.TabIndex = 790
        Me.gd14T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd14T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG7
        '
        Me.gd13T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG7.Location = New System.Drawing.Point(670, 1655)
        Me.gd13T5RXXXXG7.Name = "gd13T5RXXXXG7"
        Me.gd13T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd13T5RXXXXG7.TabIndex = 789
        Me.gd13T5RXXXXG7.Tag = "Вартість"
        Me.gd13T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG6
        '
        Me.gd13T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG6.Location = New System.Drawing.Point(590, 1655)
        Me.gd13T5RXXXXG6.Name = "gd13T5RXXXXG6"
        Me.gd13T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd13T5RXXXXG6.TabIndex = 788
        Me.gd13T5RXXXXG6.Tag = "Кількість"
        Me.gd13T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG5S
        '
        Me.gd13T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG5S.Location = New System.Drawing.Point(540, 1655)
        Me.gd13T5RXXXXG5S.Name = "gd13T5RXXXXG5S"
        Me.gd13T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd13T5RXXXXG5S.TabIndex = 787
        Me.gd13T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd13T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG4S
        '
        Me.gd13T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG4S.Location = New System.Drawing.Point(420, 1655)
        Me.gd13T5RXXXXG4S.Name = "gd13T5RXXXXG4S"
        Me.gd13T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd13T5RXXXXG4S.TabIndex = 786
        Me.gd13T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd13T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG3S
        '
        Me.gd13T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG3S.Location = New System.Drawing.Point(340, 1655)
        Me.gd13T5RXXXXG3S.Name = "gd13T5RXXXXG3S"
        Me.gd13T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd13T5RXXXXG3S.TabIndex = 785
        Me.gd13T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd13T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG3D
        '
        Me.gd13T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG3D.Location = New System.Drawing.Point(260, 1655)
        Me.gd13T5RXXXXG3D.Name = "gd13T5RXXXXG3D"
        Me.gd13T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd13T5RXXXXG3D.TabIndex = 784
        Me.gd13T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd13T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG22S
        '
        Me.gd13T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG22S.Location = New System.Drawing.Point(180, 1655)
        Me.gd13T5RXXXXG22S.Name = "gd13T5RXXXXG22S"
        Me.gd13T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd13T5RXXXXG22S.TabIndex = 783
        Me.gd13T5RXXXXG22S.Tag = "Країна організації"
        Me.gd13T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd13T5RXXXXG21S
        '
        Me.gd13T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd13T5RXXXXG21S.Location = New System.Drawing.Point(0, 1655)
        Me.gd13T5RXXXXG21S.Name = "gd13T5RXXXXG21S"
        Me.gd13T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd13T5RXXXXG21S.TabIndex = 782
        Me.gd13T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd13T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG7
        '
        Me.gd12T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG7.Location = New System.Drawing.Point(670, 1634)
        Me.gd12T5RXXXXG7.Name = "gd12T5RXXXXG7"
        Me.gd12T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd12T5RXXXXG7.TabIndex = 781
        Me.gd12T5RXXXXG7.Tag = "Вартість"
        Me.gd12T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG6
        '
        Me.gd12T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG6.Location = New System.Drawing.Point(590, 1634)
        Me.gd12T5RXXXXG6.Name = "gd12T5RXXXXG6"
        Me.gd12T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd12T5RXXXXG6.TabIndex = 780
        Me.gd12T5RXXXXG6.Tag = "Кількість"
        Me.gd12T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG5S
        '
        Me.gd12T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG5S.Location = New System.Drawing.Point(540, 1634)
        Me.gd12T5RXXXXG5S.Name = "gd12T5RXXXXG5S"
        Me.gd12T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd12T5RXXXXG5S.TabIndex = 779
        Me.gd12T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd12T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG4S
        '
        Me.gd12T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG4S.Location = New System.Drawing.Point(420, 1634)
        Me.gd12T5RXXXXG4S.Name = "gd12T5RXXXXG4S"
        Me.gd12T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd12T5RXXXXG4S.TabIndex = 778
        Me.gd12T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd12T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG3S
        '
        Me.gd12T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG3S.Location = New System.Drawing.Point(340, 1634)
        Me.gd12T5RXXXXG3S.Name = "gd12T5RXXXXG3S"
        Me.gd12T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T5RXXXXG3S.TabIndex = 777
        Me.gd12T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd12T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG3D
        '
        Me.gd12T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG3D.Location = New System.Drawing.Point(260, 1634)
        Me.gd12T5RXXXXG3D.Name = "gd12T5RXXXXG3D"
        Me.gd12T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd12T5RXXXXG3D.TabIndex = 776
        Me.gd12T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd12T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG22S
        '
        Me.gd12T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG22S.Location = New System.Drawing.Point(180, 1634)
        Me.gd12T5RXXXXG22S.Name = "gd12T5RXXXXG22S"
        Me.gd12T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd12T5RXXXXG22S.TabIndex = 775
        Me.gd12T5RXXXXG22S.Tag = "Країна організації"
        Me.gd12T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd12T5RXXXXG21S
        '
        Me.gd12T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd12T5RXXXXG21S.Location = New System.Drawing.Point(0, 1634)
        Me.gd12T5RXXXXG21S.Name = "gd12T5RXXXXG21S"
        Me.gd12T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd12T5RXXXXG21S.TabIndex = 774
        Me.gd12T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd12T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG7
        '
        Me.gd11T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG7.Location = New System.Drawing.Point(670, 1613)
        Me.gd11T5RXXXXG7.Name = "gd11T5RXXXXG7"
        Me.gd11T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd11T5RXXXXG7.TabIndex = 773
        Me.gd11T5RXXXXG7.Tag = "Вартість"
        Me.gd11T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG6
        '
        Me.gd11T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG6.Location = New System.Drawing.Point(590, 1613)
        Me.gd11T5RXXXXG6.Name = "gd11T5RXXXXG6"
        Me.gd11T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd11T5RXXXXG6.TabIndex = 772
        Me.gd11T5RXXXXG6.Tag = "Кількість"
        Me.gd11T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG5S
        '
        Me.gd11T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG5S.Location = New System.Drawing.Point(540, 1613)
        Me.gd11T5RXXXXG5S.Name = "gd11T5RXXXXG5S"
        Me.gd11T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd11T5RXXXXG5S.TabIndex = 771
        Me.gd11T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd11T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG4S
        '
        Me.gd11T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG4S.Location = New System.Drawing.Point(420, 1613)
        Me.gd11T5RXXXXG4S.Name = "gd11T5RXXXXG4S"
        Me.gd11T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd11T5RXXXXG4S.TabIndex = 770
        Me.gd11T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd11T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG3S
        '
        Me.gd11T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG3S.Location = New System.Drawing.Point(340, 1613)
        Me.gd11T5RXXXXG3S.Name = "gd11T5RXXXXG3S"
        Me.gd11T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T5RXXXXG3S.TabIndex = 769
        Me.gd11T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd11T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG3D
        '
        Me.gd11T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG3D.Location = New System.Drawing.Point(260, 1613)
        Me.gd11T5RXXXXG3D.Name = "gd11T5RXXXXG3D"
        Me.gd11T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd11T5RXXXXG3D.TabIndex = 768
        Me.gd11T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd11T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG22S
        '
        Me.gd11T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG22S.Location = New System.Drawing.Point(180, 1613)
        Me.gd11T5RXXXXG22S.Name = "gd11T5RXXXXG22S"
        Me.gd11T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd11T5RXXXXG22S.TabIndex = 767
        Me.gd11T5RXXXXG22S.Tag = "Країна організації"
        Me.gd11T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd11T5RXXXXG21S
        '
        Me.gd11T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd11T5RXXXXG21S.Location = New System.Drawing.Point(0, 1613)
        Me.gd11T5RXXXXG21S.Name = "gd11T5RXXXXG21S"
        Me.gd11T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd11T5RXXXXG21S.TabIndex = 766
        Me.gd11T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd11T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG7
        '
        Me.gd10T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG7.Location = New System.Drawing.Point(670, 1592)
        Me.gd10T5RXXXXG7.Name = "gd10T5RXXXXG7"
        Me.gd10T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd10T5RXXXXG7.TabIndex = 765
        Me.gd10T5RXXXXG7.Tag = "Вартість"
        Me.gd10T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG6
        '
        Me.gd10T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG6.Location = New System.Drawing.Point(590, 1592)
        Me.gd10T5RXXXXG6.Name = "gd10T5RXXXXG6"
        Me.gd10T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd10T5RXXXXG6.TabIndex = 764
        Me.gd10T5RXXXXG6.Tag = "Кількість"
        Me.gd10T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG5S
        '
        Me.gd10T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG5S.Location = New System.Drawing.Point(540, 1592)
        Me.gd10T5RXXXXG5S.Name = "gd10T5RXXXXG5S"
        Me.gd10T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd10T5RXXXXG5S.TabIndex = 763
        Me.gd10T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd10T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG4S
        '
        Me.gd10T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG4S.Location = New System.Drawing.Point(420, 1592)
        Me.gd10T5RXXXXG4S.Name = "gd10T5RXXXXG4S"
        Me.gd10T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd10T5RXXXXG4S.TabIndex = 762
        Me.gd10T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd10T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG3S
        '
        Me.gd10T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG3S.Location = New System.Drawing.Point(340, 1592)
        Me.gd10T5RXXXXG3S.Name = "gd10T5RXXXXG3S"
        Me.gd10T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T5RXXXXG3S.TabIndex = 761
        Me.gd10T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd10T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG3D
        '
        Me.gd10T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG3D.Location = New System.Drawing.Point(260, 1592)
        Me.gd10T5RXXXXG3D.Name = "gd10T5RXXXXG3D"
        Me.gd10T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd10T5RXXXXG3D.TabIndex = 760
        Me.gd10T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd10T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG22S
        '
        Me.gd10T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG22S.Location = New System.Drawing.Point(180, 1592)
        Me.gd10T5RXXXXG22S.Name = "gd10T5RXXXXG22S"
        Me.gd10T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd10T5RXXXXG22S.TabIndex = 759
        Me.gd10T5RXXXXG22S.Tag = "Країна організації"
        Me.gd10T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd10T5RXXXXG21S
        '
        Me.gd10T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd10T5RXXXXG21S.Location = New System.Drawing.Point(0, 1592)
        Me.gd10T5RXXXXG21S.Name = "gd10T5RXXXXG21S"
        Me.gd10T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd10T5RXXXXG21S.TabIndex = 758
        Me.gd10T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd10T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG7
        '
        Me.gd09T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG7.Location = New System.Drawing.Point(670, 1571)
        Me.gd09T5RXXXXG7.Name = "gd09T5RXXXXG7"
        Me.gd09T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd09T5RXXXXG7.TabIndex = 757
        Me.gd09T5RXXXXG7.Tag = "Вартість"
        Me.gd09T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG6
        '
        Me.gd09T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG6.Location = New System.Drawing.Point(590, 1571)
        Me.gd09T5RXXXXG6.Name = "gd09T5RXXXXG6"
        Me.gd09T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd09T5RXXXXG6.TabIndex = 756
        Me.gd09T5RXXXXG6.Tag = "Кількість"
        Me.gd09T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG5S
        '
        Me.gd09T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG5S.Location = New System.Drawing.Point(540, 1571)
        Me.gd09T5RXXXXG5S.Name = "gd09T5RXXXXG5S"
        Me.gd09T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd09T5RXXXXG5S.TabIndex = 755
        Me.gd09T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd09T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG4S
        '
        Me.gd09T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG4S.Location = New System.Drawing.Point(420, 1571)
        Me.gd09T5RXXXXG4S.Name = "gd09T5RXXXXG4S"
        Me.gd09T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd09T5RXXXXG4S.TabIndex = 754
        Me.gd09T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd09T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG3S
        '
        Me.gd09T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG3S.Location = New System.Drawing.Point(340, 1571)
        Me.gd09T5RXXXXG3S.Name = "gd09T5RXXXXG3S"
        Me.gd09T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T5RXXXXG3S.TabIndex = 753
        Me.gd09T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd09T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG3D
        '
        Me.gd09T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG3D.Location = New System.Drawing.Point(260, 1571)
        Me.gd09T5RXXXXG3D.Name = "gd09T5RXXXXG3D"
        Me.gd09T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd09T5RXXXXG3D.TabIndex = 752
        Me.gd09T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd09T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG22S
        '
        Me.gd09T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG22S.Location = New System.Drawing.Point(180, 1571)
        Me.gd09T5RXXXXG22S.Name = "gd09T5RXXXXG22S"
        Me.gd09T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd09T5RXXXXG22S.TabIndex = 751
        Me.gd09T5RXXXXG22S.Tag = "Країна організації"
        Me.gd09T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd09T5RXXXXG21S
        '
        Me.gd09T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd09T5RXXXXG21S.Location = New System.Drawing.Point(0, 1571)
        Me.gd09T5RXXXXG21S.Name = "gd09T5RXXXXG21S"
        Me.gd09T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd09T5RXXXXG21S.TabIndex = 750
        Me.gd09T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
        Me.gd09T5RXXXXG21S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG7
        '
        Me.gd08T5RXXXXG7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG7.Location = New System.Drawing.Point(670, 1550)
        Me.gd08T5RXXXXG7.Name = "gd08T5RXXXXG7"
        Me.gd08T5RXXXXG7.Size = New System.Drawing.Size(85, 21)
        Me.gd08T5RXXXXG7.TabIndex = 749
        Me.gd08T5RXXXXG7.Tag = "Вартість"
        Me.gd08T5RXXXXG7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG6
        '
        Me.gd08T5RXXXXG6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG6.Location = New System.Drawing.Point(590, 1550)
        Me.gd08T5RXXXXG6.Name = "gd08T5RXXXXG6"
        Me.gd08T5RXXXXG6.Size = New System.Drawing.Size(80, 21)
        Me.gd08T5RXXXXG6.TabIndex = 748
        Me.gd08T5RXXXXG6.Tag = "Кількість"
        Me.gd08T5RXXXXG6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG5S
        '
        Me.gd08T5RXXXXG5S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG5S.Location = New System.Drawing.Point(540, 1550)
        Me.gd08T5RXXXXG5S.Name = "gd08T5RXXXXG5S"
        Me.gd08T5RXXXXG5S.Size = New System.Drawing.Size(50, 21)
        Me.gd08T5RXXXXG5S.TabIndex = 747
        Me.gd08T5RXXXXG5S.Tag = "Одиниця виміру"
        Me.gd08T5RXXXXG5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG4S
        '
        Me.gd08T5RXXXXG4S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG4S.Location = New System.Drawing.Point(420, 1550)
        Me.gd08T5RXXXXG4S.Name = "gd08T5RXXXXG4S"
        Me.gd08T5RXXXXG4S.Size = New System.Drawing.Size(120, 21)
        Me.gd08T5RXXXXG4S.TabIndex = 746
        Me.gd08T5RXXXXG4S.Tag = "Найменування гуманітарної допомоги"
        Me.gd08T5RXXXXG4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG3S
        '
        Me.gd08T5RXXXXG3S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG3S.Location = New System.Drawing.Point(340, 1550)
        Me.gd08T5RXXXXG3S.Name = "gd08T5RXXXXG3S"
        Me.gd08T5RXXXXG3S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T5RXXXXG3S.TabIndex = 745
        Me.gd08T5RXXXXG3S.Tag = "Номер наказу"
        Me.gd08T5RXXXXG3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG3D
        '
        Me.gd08T5RXXXXG3D.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG3D.Location = New System.Drawing.Point(260, 1550)
        Me.gd08T5RXXXXG3D.Name = "gd08T5RXXXXG3D"
        Me.gd08T5RXXXXG3D.Size = New System.Drawing.Size(80, 21)
        Me.gd08T5RXXXXG3D.TabIndex = 744
        Me.gd08T5RXXXXG3D.Tag = "Дата наказу, за яким відбувся розподіл (у форматі дд.мм.рррр)"
        Me.gd08T5RXXXXG3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG22S
        '
        Me.gd08T5RXXXXG22S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG22S.Location = New System.Drawing.Point(180, 1550)
        Me.gd08T5RXXXXG22S.Name = "gd08T5RXXXXG22S"
        Me.gd08T5RXXXXG22S.Size = New System.Drawing.Size(80, 21)
        Me.gd08T5RXXXXG22S.TabIndex = 743
        Me.gd08T5RXXXXG22S.Tag = "Країна організації"
        Me.gd08T5RXXXXG22S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gd08T5RXXXXG21S
        '
        Me.gd08T5RXXXXG21S.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gd08T5RXXXXG21S.Location = New System.Drawing.Point(0, 1550)
        Me.gd08T5RXXXXG21S.Name = "gd08T5RXXXXG21S"
        Me.gd08T5RXXXXG21S.Size = New System.Drawing.Size(180, 21)
        Me.gd08T5RXXXXG21S.TabIndex = 742
        Me.gd08T5RXXXXG21S.Tag = "Назва організації, що надала гуманітарну допомогу"
    End Sub
End Class
