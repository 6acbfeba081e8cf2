Partial Class J01019
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'lblTin
        '
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 2
        Me.lblTin.Text = "TIN - NAME"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(544, 445)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 26)
        Me.Button3.TabIndex = 7
        Me.Button3.TabStop = False
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(670, 445)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 26)
        Me.Button4.TabIndex = 8
        Me.Button4.TabStop = False
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelInfo.Location = New System.Drawing.Point(4, 255)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 18)
        Me.LabelInfo.TabIndex = 42
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(419, 445)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 26)
        Me.Button2.TabIndex = 54
        Me.Button2.TabStop = False
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(295, 445)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 26)
        Me.Button1.TabIndex = 55
        Me.Button1.TabStop = False
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMinSize = New System.Drawing.Size(0, 895)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.gbVP)
        Me.Panel1.Controls.Add(Me.txtR06000G3)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.txtR05000G3)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.txtR04000G3)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.txtR03000G3)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.txtR02063G3)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.txtR02061G3)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.txtR02060G3)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.txtR02050G3)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txtR02040G3)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtR02030G3)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txtR02020G3)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txtR02010G3)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtR02000G3)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtR01160G3)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txtR01153G3)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtR01151G3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtR01150G3)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtR01140G3)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtR01130G3)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtR01120G3)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtR01110G3)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtR01100G3)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtR01090G3)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtR01080G3)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtR01070G3)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtR01060G3)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtR01050G3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtR01040G3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtR01030G3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtR01020G3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtR01010G3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtR01000G3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(5, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(785, 345)
        Me.Panel1.TabIndex = 56
        '
        'gbVP
        '
        Me.gbVP.Controls.Add(Me.txtR10000G3)
        Me.gbVP.Controls.Add(Me.Label40)
        Me.gbVP.Controls.Add(Me.txtR09000G3)
        Me.gbVP.Controls.Add(Me.Label39)
        Me.gbVP.Controls.Add(Me.txtR07000G3)
        Me.gbVP.Controls.Add(Me.Label38)
        Me.gbVP.Controls.Add(Me.txtR6)
        Me.gbVP.Controls.Add(Me.Label37)
        Me.gbVP.Enabled = False
        Me.gbVP.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gbVP.Location = New System.Drawing.Point(3, 772)
        Me.gbVP.Name = "gbVP"
        Me.gbVP.Size = New System.Drawing.Size(758, 117)
        Me.gbVP.TabIndex = 65
        Me.gbVP.TabStop = False
        Me.gbVP.Text = "Виправлення помилок:"
        '
        'txtR10000G3
        '
        Me.txtR10000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR10000G3.Location = New System.Drawing.Point(668, 89)
        Me.txtR10000G3.Name = "txtR10000G3"
        Me.txtR10000G3.ReadOnly = True
        Me.txtR10000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR10000G3.TabIndex = 36
        Me.txtR10000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(664, 17)
        Me.Label40.TabIndex = 72
        Me.Label40.Text = "Сума штрафу (3%) . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . .(10)"
        '
        'txtR09000G3
        '
        Me.txtR09000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR09000G3.Location = New System.Drawing.Point(668, 66)
        Me.txtR09000G3.Name = "txtR09000G3"
        Me.txtR09000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR09000G3.TabIndex = 35
        Me.txtR09000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(8, 69)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(664, 17)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "Пеня, нарахована на виконання вимог п.129.1.2 ПКУ  . . . . . . . . . . . . . . (9)"
        '
        'txtR07000G3
        '
        Me.txtR07000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR07000G3.Location = New System.Drawing.Point(668, 43)
        Me.txtR07000G3.Name = "txtR07000G3"
        Me.txtR07000G3.ReadOnly = True
        Me.txtR07000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR07000G3.TabIndex = 34
        Me.txtR07000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(664, 17)
        Me.Label38.TabIndex = 68
        Me.Label38.Text = "Збільшення (зменшення) податкового зобов’язання  . . . . . . . . . . . . . . . " & _
            "(7)"
        '
        'txtR6
        '
        Me.txtR6.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR6.Location = New System.Drawing.Point(668, 20)
        Me.txtR6.Name = "txtR6"
        Me.txtR6.Size = New System.Drawing.Size(88, 23)
        Me.txtR6.TabIndex = 33
        Me.txtR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(656, 17)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "Податкове зобов’язання (р.6) з декларації, що уточнюється . . . . . . . . . . . ."
        '
        'txtR06000G3
        '
        Me.txtR06000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR06000G3.Location = New System.Drawing.Point(671, 740)
        Me.txtR06000G3.Name = "txtR06000G3"
        Me.txtR06000G3.ReadOnly = True
        Me.txtR06000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR06000G3.TabIndex = 32
        Me.txtR06000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 743)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(672, 17)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Податкове зобов’язання (рядок 5 x 18 / 100) . . . . . . . . . . . . . . . . . . " & _
            "(6)"
        '
        'txtR05000G3
        '
        Me.txtR05000G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR05000G3.Location = New System.Drawing.Point(671, 717)
        Me.txtR05000G3.Name = "txtR05000G3"
        Me.txtR05000G3.ReadOnly = True
        Me.txtR05000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR05000G3.TabIndex = 31
        Me.txtR05000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(3, 720)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(672, 16)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "Об’єкт оподаткування (рядок 3 + рядок 4)  . . . . . . . . . . . . . . . . . . . " & _
            "(5)"
        '
        'txtR04000G3
        '
        Me.txtR04000G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR04000G3.Location = New System.Drawing.Point(671, 694)
        Me.txtR04000G3.Name = "txtR04000G3"
        Me.txtR04000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR04000G3.TabIndex = 30
        Me.txtR04000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 697)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(672, 17)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "доходи, розподілені серед засновників чи членів організації . . . . . . . . . . " & _
            "(4)"
        '
        'txtR03000G3
        '
        Me.txtR03000G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR03000G3.Location = New System.Drawing.Point(671, 671)
        Me.txtR03000G3.Name = "txtR03000G3"
        Me.txtR03000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR03000G3.TabIndex = 29
        Me.txtR03000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 674)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(672, 17)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Сума коштів, витрачених не за цільовим призначенням . . . . . . . . . . . . . . " & _
            "(3)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Courier New", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 651)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(376, 17)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "  ЧАСТИНА  ІІ  (нецільове використання коштів)"
        '
        'txtR02063G3
        '
        Me.txtR02063G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02063G3.Location = New System.Drawing.Point(671, 625)
        Me.txtR02063G3.Name = "txtR02063G3"
        Me.txtR02063G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02063G3.TabIndex = 28
        Me.txtR02063G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 628)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(672, 17)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = " - суми коштів або товарів для потреб забезпечення проведення АТО . . . . . (2.6" & _
            ".3)"
        '
        'txtR02061G3
        '
        Me.txtR02061G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02061G3.Location = New System.Drawing.Point(671, 602)
        Me.txtR02061G3.Name = "txtR02061G3"
        Me.txtR02061G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02061G3.TabIndex = 27
        Me.txtR02061G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 605)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(672, 17)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = " - у тому числі благодійна допомога . . . . . . . . . . . . . . . . . . . . (2.6." & _
            "1)"
        '
        'txtR02060G3
        '
        Me.txtR02060G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02060G3.Location = New System.Drawing.Point(671, 579)
        Me.txtR02060G3.Name = "txtR02060G3"
        Me.txtR02060G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02060G3.TabIndex = 26
        Me.txtR02060G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 582)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(672, 17)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "всього використано безоплатної або безповоротної допомоги чи пожертвувань . . (2" & _
            ".6)"
        '
        'txtR02050G3
        '
        Me.txtR02050G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02050G3.Location = New System.Drawing.Point(671, 556)
        Me.txtR02050G3.Name = "txtR02050G3"
        Me.txtR02050G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02050G3.TabIndex = 25
        Me.txtR02050G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 559)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(672, 17)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "активи, передані в бюджет або іншим неприбутковим організаціям при ліквідації (2" & _
            ".5)"
        '
        'txtR02040G3
        '
        Me.txtR02040G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02040G3.Location = New System.Drawing.Point(671, 533)
        Me.txtR02040G3.Name = "txtR02040G3"
        Me.txtR02040G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02040G3.TabIndex = 24
        Me.txtR02040G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 536)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(672, 17)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "витрати для провадження діяльності, визначеної для організації як основна . . (2" & _
            ".4)"
        '
        'txtR02030G3
        '
        Me.txtR02030G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02030G3.Location = New System.Drawing.Point(671, 510)
        Me.txtR02030G3.Name = "txtR02030G3"
        Me.txtR02030G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02030G3.TabIndex = 23
        Me.txtR02030G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 513)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(672, 17)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "сума витрат на утримання організації (крім бюджетних) у межах кошторису . . . (2" & _
            ".3)"
        '
        'txtR02020G3
        '
        Me.txtR02020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02020G3.Location = New System.Drawing.Point(671, 487)
        Me.txtR02020G3.Name = "txtR02020G3"
        Me.txtR02020G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02020G3.TabIndex = 22
        Me.txtR02020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 490)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(672, 17)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "сума видатків за спеціальним фондом відповідно до затверджених кошторисів . . (2" & _
            ".2)"
        '
        'txtR02010G3
        '
        Me.txtR02010G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02010G3.Location = New System.Drawing.Point(671, 464)
        Me.txtR02010G3.Name = "txtR02010G3"
        Me.txtR02010G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02010G3.TabIndex = 21
        Me.txtR02010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 467)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(672, 17)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "сума видатків за загальним фондом відповідно до затверджених кошторисів . . . (2" & _
            ".1)"
        '
        'txtR02000G3
        '
        Me.txtR02000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR02000G3.Location = New System.Drawing.Point(671, 441)
        Me.txtR02000G3.Name = "txtR02000G3"
        Me.txtR02000G3.ReadOnly = True
        Me.txtR02000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR02000G3.TabIndex = 20
        Me.txtR02000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 444)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(672, 17)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Видатки неприбуткових організацій (сума рядків 2.1 – 2.6) . . . . . . . . . . . " & _
            "(2)"
        '
        'txtR01160G3
        '
        Me.txtR01160G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01160G3.Location = New System.Drawing.Point(671, 418)
        Me.txtR01160G3.Name = "txtR01160G3"
        Me.txtR01160G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01160G3.TabIndex = 19
        Me.txtR01160G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 421)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(672, 17)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "інші доходи  . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . (1.16" & _
            ")"
        '
        'txtR01153G3
        '
        Me.txtR01153G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01153G3.Location = New System.Drawing.Point(671, 395)
        Me.txtR01153G3.Name = "txtR01153G3"
        Me.txtR01153G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01153G3.TabIndex = 18
        Me.txtR01153G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 398)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(672, 17)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = " - суми коштів або товарів для потреб забезпечення проведення АТО  . . . . (1.15" & _
            ".3)"
        '
        'txtR01151G3
        '
        Me.txtR01151G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01151G3.Location = New System.Drawing.Point(671, 372)
        Me.txtR01151G3.Name = "txtR01151G3"
        Me.txtR01151G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01151G3.TabIndex = 17
        Me.txtR01151G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 375)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(672, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = " - у тому числі благодійна допомога  . . . . . . . . . . . . . . . . . . . (1.15" & _
            ".1)"
        '
        'txtR01150G3
        '
        Me.txtR01150G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01150G3.Location = New System.Drawing.Point(671, 349)
        Me.txtR01150G3.Name = "txtR01150G3"
        Me.txtR01150G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01150G3.TabIndex = 16
        Me.txtR01150G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 352)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(672, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "безоплатні надходження або у вигляді безповоротної фінансової допомоги . . . (1" & _
            ".15)"
        '
        'txtR01140G3
        '
        Me.txtR01140G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01140G3.Location = New System.Drawing.Point(671, 326)
        Me.txtR01140G3.Name = "txtR01140G3"
        Me.txtR01140G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01140G3.TabIndex = 15
        Me.txtR01140G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 329)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(672, 17)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "пасивні доходи . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . (1.14" & _
            ")"
        '
        'txtR01130G3
        '
        Me.txtR01130G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01130G3.Location = New System.Drawing.Point(671, 303)
        Me.txtR01130G3.Name = "txtR01130G3"
        Me.txtR01130G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01130G3.TabIndex = 14
        Me.txtR01130G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 306)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(672, 17)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "суми, які надходять у вигляді внесків на недержавне пенсійне забезпечення. . (1.1" & _
            "3)"
        '
        'txtR01120G3
        '
        Me.txtR01120G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01120G3.Location = New System.Drawing.Point(671, 280)
        Me.txtR01120G3.Name = "txtR01120G3"
        Me.txtR01120G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01120G3.TabIndex = 13
        Me.txtR01120G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 283)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(672, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "доходи від надання культових послуг  . . . . . . . . . . . . . . . . . . . . (1.1" & _
            "2)"
        '
        'txtR01110G3
        '
        Me.txtR01110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01110G3.Location = New System.Drawing.Point(671, 257)
        Me.txtR01110G3.Name = "txtR01110G3"
        Me.txtR01110G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01110G3.TabIndex = 12
        Me.txtR01110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 260)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(672, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "вартість активів (коштів, майна), отриманих при припинення юридичної особи . (1." & _
            "11)"
        '
        'txtR01100G3
        '
        Me.txtR01100G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01100G3.Location = New System.Drawing.Point(671, 234)
        Me.txtR01100G3.Name = "txtR01100G3"
        Me.txtR01100G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01100G3.TabIndex = 11
        Me.txtR01100G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(672, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "доходи від діяльності, що пропагує ідеї, для захисту яких діє організація  . (1" & _
            ".10)"
        '
        'txtR01090G3
        '
        Me.txtR01090G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01090G3.Location = New System.Drawing.Point(671, 211)
        Me.txtR01090G3.Name = "txtR01090G3"
        Me.txtR01090G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01090G3.TabIndex = 10
        Me.txtR01090G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(672, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "вступні, членські та цільові внески . . . . . . . . . . . . . . . . . . . . . (1." & _
            "9)"
        '
        'txtR01080G3
        '
        Me.txtR01080G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01080G3.Location = New System.Drawing.Point(671, 188)
        Me.txtR01080G3.Name = "txtR01080G3"
        Me.txtR01080G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01080G3.TabIndex = 9
        Me.txtR01080G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 191)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(672, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "разові або періодичні внески, відрахування засновників і членів . . . . . . . (1" & _
            ".8)"
        '
        'txtR01070G3
        '
        Me.txtR01070G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01070G3.Location = New System.Drawing.Point(671, 165)
        Me.txtR01070G3.Name = "txtR01070G3"
        Me.txtR01070G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01070G3.TabIndex = 8
        Me.txtR01070G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(672, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "дотації або субсидії, отримані з бюджетів, цільових фондів або як техдопомога (1" & _
            ".7)"
        '
        'txtR01060G3
        '
        Me.txtR01060G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01060G3.Location = New System.Drawing.Point(671, 142)
        Me.txtR01060G3.Name = "txtR01060G3"
        Me.txtR01060G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01060G3.TabIndex = 7
        Me.txtR01060G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(672, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "інші надходження, що зараховуються до складу кошторисів (на спец.рахунки) . . (1" & _
            ".6)"
        '
        'txtR01050G3
        '
        Me.txtR01050G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01050G3.Location = New System.Drawing.Point(671, 119)
        Me.txtR01050G3.Name = "txtR01050G3"
        Me.txtR01050G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01050G3.TabIndex = 6
        Me.txtR01050G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(672, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "доходи від надання платних послуг, пов’язаних з основною статутною діяльністю (1" & _
            ".5)"
        '
        'txtR01040G3
        '
        Me.txtR01040G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01040G3.Location = New System.Drawing.Point(671, 96)
        Me.txtR01040G3.Name = "txtR01040G3"
        Me.txtR01040G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01040G3.TabIndex = 5
        Me.txtR01040G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(672, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "кошти або майно, що надходять як компенсація вартості отриманих держ.послуг . (1" & _
            ".4)"
        '
        'txtR01030G3
        '
        Me.txtR01030G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01030G3.Location = New System.Drawing.Point(671, 73)
        Me.txtR01030G3.Name = "txtR01030G3"
        Me.txtR01030G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01030G3.TabIndex = 4
        Me.txtR01030G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(672, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "доходи, що зараховані на рахунки спеціального фонду згідно із кошторисом  . . (1" & _
            ".3)"
        '
        'txtR01020G3
        '
        Me.txtR01020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01020G3.Location = New System.Drawing.Point(671, 50)
        Me.txtR01020G3.Name = "txtR01020G3"
        Me.txtR01020G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01020G3.TabIndex = 3
        Me.txtR01020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(672, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "залишки коштів на спецрахунках, що перейшли з попереднього року . . . . . . . (1" & _
            ".2)"
        '
        'txtR01010G3
        '
        Me.txtR01010G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01010G3.Location = New System.Drawing.Point(671, 27)
        Me.txtR01010G3.Name = "txtR01010G3"
        Me.txtR01010G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01010G3.TabIndex = 2
        Me.txtR01010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(672, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "фактично одержане фінансування бюджетної організації за загальним фондом  . . (1" & _
            ".1)"
        '
        'txtR01000G3
        '
        Me.txtR01000G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtR01000G3.Location = New System.Drawing.Point(671, 4)
        Me.txtR01000G3.Name = "txtR01000G3"
        Me.txtR01000G3.ReadOnly = True
        Me.txtR01000G3.Size = New System.Drawing.Size(88, 23)
        Me.txtR01000G3.TabIndex = 1
        Me.txtR01000G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(672, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Доходи неприбуткової організації (сума рядків 1.1 – 1.16) . . . . . . . . . . . " & _
            "(1)"
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk1.Location = New System.Drawing.Point(10, 400)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(68, 19)
        Me.chk1.TabIndex = 57
        Me.chk1.TabStop = False
        Me.chk1.Text = "Баланс"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chk2.Location = New System.Drawing.Point(88, 400)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(194, 19)
        Me.chk2.TabIndex = 60
        Me.chk2.TabStop = False
        Me.chk2.Text = "Про фінансові результати"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
    End Sub

End Class
