Partial Class J0108104
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J0108104))
        Me.R023G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 649)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(672, 17)
        Me.Label24.TabIndex = 103
        Me.Label24.Text = "Сума податків при виплаті доходів нерезидентам за звітний період . . . . . .(23 ПН" & _
            ")"
        '
        'R022G3
        '
        Me.R022G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R022G3.Location = New System.Drawing.Point(671, 623)
        Me.R022G3.Name = "R022G3"
        Me.R022G3.ReadOnly = True
        Me.R022G3.Size = New System.Drawing.Size(80, 23)
        Me.R022G3.TabIndex = 28
        Me.R022G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 626)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(672, 17)
        Me.Label23.TabIndex = 102
        Me.Label23.Text = "Сума авансового внеску при виплаті дивідендів за останній період (р.20 – р.21) (2" & _
            "2)"
        '
        'R021G3
        '
        Me.R021G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R021G3.Location = New System.Drawing.Point(671, 600)
        Me.R021G3.Name = "R021G3"
        Me.R021G3.Size = New System.Drawing.Size(80, 23)
        Me.R021G3.TabIndex = 27
        Me.R021G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 603)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(672, 17)
        Me.Label22.TabIndex = 101
        Me.Label22.Text = "Сума авансового внеску при виплаті дивідендів за попередній період . . . . . . (21" & _
            ")"
        '
        'R020G3
        '
        Me.R020G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R020G3.Location = New System.Drawing.Point(671, 577)
        Me.R020G3.Name = "R020G3"
        Me.R020G3.Size = New System.Drawing.Size(80, 23)
        Me.R020G3.TabIndex = 26
        Me.R020G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 580)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(672, 17)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "Сума авансового внеску при виплаті дивідендів за звітний період. . . . . . .(20 А" & _
            "В)"
        '
        'R019G3
        '
        Me.R019G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R019G3.Location = New System.Drawing.Point(671, 554)
        Me.R019G3.Name = "R019G3"
        Me.R019G3.ReadOnly = True
        Me.R019G3.Size = New System.Drawing.Size(80, 23)
        Me.R019G3.TabIndex = 25
        Me.R019G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 557)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(672, 17)
        Me.Label20.TabIndex = 99
        Me.Label20.Text = "Податок на прибуток за звітний період (рядок 17 – рядок 18) (+, -) . . . . . . (1" & _
            "9)"
        '
        'R018G3
        '
        Me.R018G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R018G3.Location = New System.Drawing.Point(671, 531)
        Me.R018G3.Name = "R018G3"
        Me.R018G3.Size = New System.Drawing.Size(80, 23)
        Me.R018G3.TabIndex = 24
        Me.R018G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 534)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(672, 17)
        Me.Label19.TabIndex = 98
        Me.Label19.Text = "Податок на прибуток з попереднього звітного періоду поточного року . . . . . . (1" & _
            "8)"
        '
        'R017G3
        '
        Me.R017G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R017G3.Location = New System.Drawing.Point(671, 508)
        Me.R017G3.Name = "R017G3"
        Me.R017G3.ReadOnly = True
        Me.R017G3.Size = New System.Drawing.Size(80, 23)
        Me.R017G3.TabIndex = 23
        Me.R017G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 511)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(672, 17)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "Податок на прибуток (р.06 + р.08 + р.10 + р.12 + р.15 – р.16 ЗП) . . . . . . . (1" & _
            "7)"
        '
        'R016G3
        '
        Me.R016G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R016G3.Location = New System.Drawing.Point(671, 485)
        Me.R016G3.Name = "R016G3"
        Me.R016G3.Size = New System.Drawing.Size(80, 23)
        Me.R016G3.TabIndex = 22
        Me.R016G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 488)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(672, 17)
        Me.Label17.TabIndex = 96
        Me.Label17.Text = "Зменшення нарахованої суми податку . . . . . . . . . . . . . . . . . . . . .(16 ЗП" & _
            ")"
        '
        'R015G3
        '
        Me.R015G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R015G3.Location = New System.Drawing.Point(671, 462)
        Me.R015G3.Name = "R015G3"
        Me.R015G3.ReadOnly = True
        Me.R015G3.Size = New System.Drawing.Size(80, 23)
        Me.R015G3.TabIndex = 21
        Me.R015G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 465)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(672, 17)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "Податок на дохід від букмекерської діяльності (рядок 13 - рядок 14) х 18/100). (15" & _
            ")"
        '
        'R014G3
        '
        Me.R014G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R014G3.Location = New System.Drawing.Point(671, 439)
        Me.R014G3.Name = "R014G3"
        Me.R014G3.Size = New System.Drawing.Size(80, 23)
        Me.R014G3.TabIndex = 20
        Me.R014G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 442)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(672, 17)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Сума виплачених виплат гравцю  . . . . . . . . . . . . . . . . . . . . . . . . (14" & _
            ")"
        '
        'R013G3
        '
        Me.R013G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R013G3.Location = New System.Drawing.Point(671, 416)
        Me.R013G3.Name = "R013G3"
        Me.R013G3.Size = New System.Drawing.Size(80, 23)
        Me.R013G3.TabIndex = 19
        Me.R013G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 419)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(672, 17)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Сума доходу від букмекерської діяльності, азартних ігор без гральних автоматів (13" & _
            ")"
        '
        'R012G3
        '
        Me.R012G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R012G3.Location = New System.Drawing.Point(671, 393)
        Me.R012G3.Name = "R012G3"
        Me.R012G3.ReadOnly = True
        Me.R012G3.Size = New System.Drawing.Size(80, 23)
        Me.R012G3.TabIndex = 18
        Me.R012G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 396)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(672, 17)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "Податок на дохід від азартних ігор з гральними автоматами (рядок 11 x 10/100). (1" & _
            "2)"
        '
        'R011G3
        '
        Me.R011G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R011G3.Location = New System.Drawing.Point(671, 370)
        Me.R011G3.Name = "R011G3"
        Me.R011G3.Size = New System.Drawing.Size(80, 23)
        Me.R011G3.TabIndex = 17
        Me.R011G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 373)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(672, 17)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Сума доходу від азартних ігор з використанням гральних автоматів . . . . . . . (1" & _
            "1)"
        '
        'R010G3
        '
        Me.R010G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R010G3.Location = New System.Drawing.Point(671, 347)
        Me.R010G3.Name = "R010G3"
        Me.R010G3.ReadOnly = True
        Me.R010G3.Size = New System.Drawing.Size(80, 23)
        Me.R010G3.TabIndex = 16
        Me.R010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 350)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(672, 17)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Податок на дохід від випуску та проведення лотерей (рядок 09 x 10/100) . . . . (1" & _
            "0)"
        '
        'R009G3
        '
        Me.R009G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R009G3.Location = New System.Drawing.Point(671, 232)
        Me.R009G3.Name = "R009G3"
        Me.R009G3.ReadOnly = True
        Me.R009G3.Size = New System.Drawing.Size(80, 23)
        Me.R009G3.TabIndex = 11
        Me.R009G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(672, 17)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Сума доходу від діяльності з випуску та проведення лотерей (р.09.1 + р.09.2) . (09" & _
            ")"
        '
        'R008G3
        '
        Me.R008G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R008G3.Location = New System.Drawing.Point(671, 209)
        Me.R008G3.Name = "R008G3"
        Me.R008G3.ReadOnly = True
        Me.R008G3.Size = New System.Drawing.Size(80, 23)
        Me.R008G3.TabIndex = 10
        Me.R008G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(672, 17)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "Податок на дохід за договорами страхування ((р.07 – р.07.1 – р.07.2) х 3/100). (0" & _
            "8)"
        '
        'R0071G3
        '
        Me.R0071G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0071G3.Location = New System.Drawing.Point(671, 163)
        Me.R0071G3.Name = "R0071G3"
        Me.R0071G3.Size = New System.Drawing.Size(80, 23)
        Me.R0071G3.TabIndex = 8
        Me.R0071G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(672, 17)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = " - у тому числі страхування життя, медичне, пенсійне страхування та ін . . . (07.1" & _
            ")"
        '
        'R007G3
        '
        Me.R007G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R007G3.Location = New System.Drawing.Point(671, 140)
        Me.R007G3.Name = "R007G3"
        Me.R007G3.Size = New System.Drawing.Size(80, 23)
        Me.R007G3.TabIndex = 7
        Me.R007G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 143)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(672, 17)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Дохід за договорами страхування, співстрахування, перестрахування (141.1.2 ПКУ)(0" & _
            "7)"
        '
        'R006G3
        '
        Me.R006G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R006G3.Location = New System.Drawing.Point(671, 117)
        Me.R006G3.Name = "R006G3"
        Me.R006G3.ReadOnly = True
        Me.R006G3.Size = New System.Drawing.Size(80, 23)
        Me.R006G3.TabIndex = 6
        Me.R006G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(672, 17)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Податок на прибуток ((позитивне значення) (рядок 04 – рядок 05 ПЗ) х 18/100) . (0" & _
            "6)"
        '
        'R005G3
        '
        Me.R005G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R005G3.Location = New System.Drawing.Point(671, 94)
        Me.R005G3.Name = "R005G3"
        Me.R005G3.Size = New System.Drawing.Size(80, 23)
        Me.R005G3.TabIndex = 5
        Me.R005G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(672, 17)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Прибуток або збиток від діяльності, звільненої від оподаткування . . . . . .(05 " & _
            "ПЗ)"
        '
        'R004G3
        '
        Me.R004G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R004G3.Location = New System.Drawing.Point(671, 71)
        Me.R004G3.Name = "R004G3"
        Me.R004G3.ReadOnly = True
        Me.R004G3.Size = New System.Drawing.Size(80, 23)
        Me.R004G3.TabIndex = 4
        Me.R004G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(672, 16)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Об’єкт оподаткування (рядок 02 + рядок 03 РІ) (+, -) . . . . . . . . . . . . . (0" & _
            "4)"
        '
        'R003G3
        '
        Me.R003G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R003G3.Location = New System.Drawing.Point(671, 48)
        Me.R003G3.Name = "R003G3"
        Me.R003G3.Size = New System.Drawing.Size(80, 23)
        Me.R003G3.TabIndex = 3
        Me.R003G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(672, 17)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Різниці, які виникають відповідно до Податкового кодексу України (+, -). . .(03 РІ" & _
            ")"
        '
        'R002G3
        '
        Me.R002G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R002G3.Location = New System.Drawing.Point(671, 25)
        Me.R002G3.Name = "R002G3"
        Me.R002G3.Size = New System.Drawing.Size(80, 23)
        Me.R002G3.TabIndex = 2
        Me.R002G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(672, 17)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Фінансовий результат до оподаткування (прибуток або збиток)  . . . . . . . . . (0" & _
            "2)"
        '
        'R001G3
        '
        Me.R001G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R001G3.Location = New System.Drawing.Point(671, 2)
        Me.R001G3.Name = "R001G3"
        Me.R001G3.Size = New System.Drawing.Size(80, 23)
        Me.R001G3.TabIndex = 1
        Me.R001G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(672, 17)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Дохід від будь-якої діяльності (за вирахуванням непрямих податків) . . . . . . (" & _
            "01)"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMinSize = New System.Drawing.Size(0, 3855)
        Me.TabPage2.Controls.Add(Me.R04216G3)
        Me.TabPage2.Controls.Add(Me.Label108)
        Me.TabPage2.Controls.Add(Me.R04117G3)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.R04215G3)
        Me.TabPage2.Controls.Add(Me.Label96)
        Me.TabPage2.Controls.Add(Me.R04116G3)
        Me.TabPage2.Controls.Add(Me.Label101)
        Me.TabPage2.Controls.Add(Me.R03112G3)
        Me.TabPage2.Controls.Add(Me.Label188)
        Me.TabPage2.Controls.Add(Me.R03111G3)
        Me.TabPage2.Controls.Add(Me.Label187)
        Me.TabPage2.Controls.Add(Me.R03110G3)
        Me.TabPage2.Controls.Add(Me.Label186)
        Me.TabPage2.Controls.Add(Me.R0223G3)
        Me.TabPage2.Controls.Add(Me.Label185)
        Me.TabPage2.Controls.Add(Me.R0114G3)
        Me.TabPage2.Controls.Add(Me.Label184)
        Me.TabPage2.Controls.Add(Me.R0122G3)
        Me.TabPage2.Controls.Add(Me.Label182)
        Me.TabPage2.Controls.Add(Me.R0112G3)
        Me.TabPage2.Controls.Add(Me.Label183)
        Me.TabPage2.Controls.Add(Me.R01212G3)
        Me.TabPage2.Controls.Add(Me.Label181)
        Me.TabPage2.Controls.Add(Me.R003G3_d1)
        Me.TabPage2.Controls.Add(Me.Label135)
        Me.TabPage2.Controls.Add(Me.R002G3_d1)
        Me.TabPage2.Controls.Add(Me.Label132)
        Me.TabPage2.Controls.Add(Me.R001G3_d1)
        Me.TabPage2.Controls.Add(Me.Label133)
        Me.TabPage2.Controls.Add(Me.R04214G3)
        Me.TabPage2.Controls.Add(Me.Label131)
        Me.TabPage2.Controls.Add(Me.R04213G3)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.R04115G3)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.R04212G3)
        Me.TabPage2.Controls.Add(Me.Label127)
        Me.TabPage2.Controls.Add(Me.R04114G3)
        Me.TabPage2.Controls.Add(Me.Label128)
        Me.TabPage2.Controls.Add(Me.R04211G3)
        Me.TabPage2.Controls.Add(Me.Label126)
        Me.TabPage2.Controls.Add(Me.R04210G3)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.R04113G3)
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.R0429G3)
        Me.TabPage2.Controls.Add(Me.Label122)
        Me.TabPage2.Controls.Add(Me.R04112G3)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.R0428G3)
        Me.TabPage2.Controls.Add(Me.Label120)
        Me.TabPage2.Controls.Add(Me.R04111G3)
        Me.TabPage2.Controls.Add(Me.Label121)
        Me.TabPage2.Controls.Add(Me.R0427G3)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.R04110G3)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.R0426G3)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.R0419G3)
        Me.TabPage2.Controls.Add(Me.Label117)
        Me.TabPage2.Controls.Add(Me.R0418G3)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.R0417G3)
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.R0416G3)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.R0415G3)
        Me.TabPage2.Controls.Add(Me.Label111)
        Me.TabPage2.Controls.Add(Me.R0425G3)
        Me.TabPage2.Controls.Add(Me.Label105)
        Me.TabPage2.Controls.Add(Me.Label106)
        Me.TabPage2.Controls.Add(Me.R0424G3)
        Me.TabPage2.Controls.Add(Me.Label107)
        Me.TabPage2.Controls.Add(Me.Label103)
        Me.TabPage2.Controls.Add(Me.R0423G3)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.R0414G3)
        Me.TabPage2.Controls.Add(Me.Label102)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Controls.Add(Me.R0413G3)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.R0422G3)
        Me.TabPage2.Controls.Add(Me.R0412G3)
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.R0421G3)
        Me.TabPage2.Controls.Add(Me.Label93)
        Me.TabPage2.Controls.Add(Me.R0411G3)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.R0319G3)
        Me.TabPage2.Controls.Add(Me.Label91)
        Me.TabPage2.Controls.Add(Me.R0318G3)
        Me.TabPage2.Controls.Add(Me.Label90)
        Me.TabPage2.Controls.Add(Me.R0317G3)
        Me.TabPage2.Controls.Add(Me.Label89)
        Me.TabPage2.Controls.Add(Me.R0316G3)
        Me.TabPage2.Controls.Add(Me.Label88)
        Me.TabPage2.Controls.Add(Me.R0315G3)
        Me.TabPage2.Controls.Add(Me.Label87)
        Me.TabPage2.Controls.Add(Me.R0314G3)
        Me.TabPage2.Controls.Add(Me.Label86)
        Me.TabPage2.Controls.Add(Me.R0313G3)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.R0312G3)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.R03221G3)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.R0324G3)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.R0323G3)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.R0322G3)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.R0321G3)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.R0311G3)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.R0227G3)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.R0226G3)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.R0215G3)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.R0225G3)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.R0224G3)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.R0214G3)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.R0213G3)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.R0222G3)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.R0212G3)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.R02211G3)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.R0221G3)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.R0211G3)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.R0123G3)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.R0113G3)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.R01211G3)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.R01111G3)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.R0121G3)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.R0111G3)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label134)
        Me.TabPage2.Controls.Add(Me.Label136)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(777, 334)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Дод.РІ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'R04216G3
        '
        Me.R04216G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04216G3.Location = New System.Drawing.Point(688, 3674)
        Me.R04216G3.Name = "R04216G3"
        Me.R04216G3.Size = New System.Drawing.Size(68, 23)
        Me.R04216G3.TabIndex = 108
        Me.R04216G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label108.Location = New System.Drawing.Point(378, 3674)
        Me.Label108.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label108.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(310, 60)
        Me.Label108.TabIndex = 189
        Me.Label108.Text = "4.2.16 Сума розрахованої амортизації основних засобів 4 групи відповідно до п.138" & _
            ".3 ПКУ за відповідні звітні періоди (п.43 підр.4 розділу ХХ ПКУ)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'R04117G3
        '
        Me.R04117G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04117G3.Location = New System.Drawing.Point(310, 3674)
        Me.R04117G3.Name = "R04117G3"
        Me.R04117G3.Size = New System.Drawing.Size(68, 23)
        Me.R04117G3.TabIndex = 107
        Me.R04117G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label109.Location = New System.Drawing.Point(0, 3674)
        Me.Label109.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label109.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(310, 75)
        Me.Label109.TabIndex = 188
        Me.Label109.Text = "4.1.17 Сума нарахованої амортизації основних засобів 4 групи протягом звітних пері" & _
            "одів, у яких нарахування здійснювалося із застосуванням мінімально допустимих с" & _
            "троків (п.43 підр.4 розділу ХХ ПКУ)"
        '
        'R04215G3
        '
        Me.R04215G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04215G3.Location = New System.Drawing.Point(688, 3596)
        Me.R04215G3.Name = "R04215G3"
        Me.R04215G3.Size = New System.Drawing.Size(68, 23)
        Me.R04215G3.TabIndex = 106
        Me.R04215G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label96.Location = New System.Drawing.Point(378, 3596)
        Me.Label96.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label96.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(310, 75)
        Me.Label96.TabIndex = 185
        Me.Label96.Text = resources.GetString("Label96.Text")
        '
        'R04116G3
        '
        Me.R04116G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04116G3.Location = New System.Drawing.Point(310, 3596)
        Me.R04116G3.Name = "R04116G3"
        Me.R04116G3.Size = New System.Drawing.Size(68, 23)
        Me.R04116G3.TabIndex = 105
        Me.R04116G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label101.Location = New System.Drawing.Point(0, 3596)
        Me.Label101.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label101.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(310, 75)
        Me.Label101.TabIndex = 184
        Me.Label101.Text = resources.GetString("Label101.Text")
        '
        'R03112G3
        '
        Me.R03112G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R03112G3.Location = New System.Drawing.Point(310, 1850)
        Me.R03112G3.Name = "R03112G3"
        Me.R03112G3.Size = New System.Drawing.Size(68, 23)
        Me.R03112G3.TabIndex = 75
        Me.R03112G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label188.Location = New System.Drawing.Point(0, 1850)
        Me.Label188.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label188.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(310, 60)
        Me.Label188.TabIndex = 181
        Me.Label188.Text = "3.1.12 Сума доходів, отриманих як оплата за товари, відвантажені під час перебува" & _
            "ння на спрощеній системі оподаткування (п.140.5.12 ПКУ)"
        '
        'R03111G3
        '
        Me.R03111G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R03111G3.Location = New System.Drawing.Point(310, 1772)
        Me.R03111G3.Name = "R03111G3"
        Me.R03111G3.Size = New System.Drawing.Size(68, 23)
        Me.R03111G3.TabIndex = 74
        Me.R03111G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label187.Location = New System.Drawing.Point(0, 1772)
        Me.Label187.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label187.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(310, 75)
        Me.Label187.TabIndex = 179
        Me.Label187.Text = "3.1.11 Сума штрафів, пені, неустойок, нарахованих відповідно до цивільного законо" & _
            "давства на користь осіб, що не є платниками податку (крім фізичних осіб) (п.140." & _
            "5.11 ПКУ)"
        '
        'R03110G3
        '
        Me.R03110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R03110G3.Location = New System.Drawing.Point(310, 1709)
        Me.R03110G3.Name = "R03110G3"
        Me.R03110G3.Size = New System.Drawing.Size(68, 23)
        Me.R03110G3.TabIndex = 73
        Me.R03110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label186.Location = New System.Drawing.Point(0, 1709)
        Me.Label186.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label186.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(310, 60)
        Me.Label186.TabIndex = 177
        Me.Label186.Text = "3.1.10 Сума перерахованої безповоротної фінансової допомоги особам, що не є платн" & _
            "иками податку (крім фізичних осіб) (п.140.5.10 ПКУ)"
        '
        'R0223G3
        '
        Me.R0223G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0223G3.Location = New System.Drawing.Point(688, 616)
        Me.R0223G3.Name = "R0223G3"
        Me.R0223G3.Size = New System.Drawing.Size(68, 23)
        Me.R0223G3.TabIndex = 52
        Me.R0223G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label185.Location = New System.Drawing.Point(378, 616)
        Me.Label185.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label185.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(310, 45)
        Me.Label185.TabIndex = 174
        Me.Label185.Text = "2.2.3 Сума списаної дебіторської заборгованості, яка відповідає ознакам пп.14.1.11" & _
            " ПКУ (п.139.2.1 ПКУ)"
        '
        'R0114G3
        '
        Me.R0114G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0114G3.Location = New System.Drawing.Point(310, 350)
        Me.R0114G3.Name = "R0114G3"
        Me.R0114G3.Size = New System.Drawing.Size(68, 23)
        Me.R0114G3.TabIndex = 45
        Me.R0114G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label184.Location = New System.Drawing.Point(0, 350)
        Me.Label184.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label184.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(310, 60)
        Me.Label184.TabIndex = 172
        Me.Label184.Text = "1.1.4 Сума витрат на ремонт або інші поліпшення невиробничих основних засобів або" & _
            " невиробничих нематеріальних активів, віднесені до витрат (п.138.1 ПКУ)"
        '
        'R0122G3
        '
        Me.R0122G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0122G3.Location = New System.Drawing.Point(688, 209)
        Me.R0122G3.Name = "R0122G3"
        Me.R0122G3.Size = New System.Drawing.Size(68, 23)
        Me.R0122G3.TabIndex = 42
        Me.R0122G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label182.Location = New System.Drawing.Point(378, 209)
        Me.Label182.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label182.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(310, 60)
        Me.Label182.TabIndex = 169
        Me.Label182.Text = "1.2.2 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
            "их активів, у разі ліквідації або продажу такого об’єкта (п.138.2 ПКУ)"
        '
        'R0112G3
        '
        Me.R0112G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0112G3.Location = New System.Drawing.Point(310, 209)
        Me.R0112G3.Name = "R0112G3"
        Me.R0112G3.Size = New System.Drawing.Size(68, 23)
        Me.R0112G3.TabIndex = 41
        Me.R0112G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label183.Location = New System.Drawing.Point(0, 209)
        Me.Label183.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label183.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(310, 60)
        Me.Label183.TabIndex = 168
        Me.Label183.Text = "1.1.2 Сума залишкової вартості окремого об’єкта основних засобів або нематеріальн" & _
            "их активів, у разі ліквідації або продажу такого об’єкта (п.138.1 ПКУ)"
        '
        'R01212G3
        '
        Me.R01212G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R01212G3.Location = New System.Drawing.Point(688, 131)
        Me.R01212G3.Name = "R01212G3"
        Me.R01212G3.Size = New System.Drawing.Size(68, 23)
        Me.R01212G3.TabIndex = 40
        Me.R01212G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label181.Location = New System.Drawing.Point(378, 131)
        Me.Label181.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label181.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(310, 75)
        Me.Label181.TabIndex = 166
        Me.Label181.Text = "1.2.1.2 Cума вигід від відновлення корис- ності основних засобів або нематеріальн" & _
            "их активів в межах попередньо віднесених до витрат втрат від зменшення корисност" & _
            "і (п.138.2 ПКУ)"
        '
        'R003G3_d1
        '
        Me.R003G3_d1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R003G3_d1.Location = New System.Drawing.Point(688, 3814)
        Me.R003G3_d1.Name = "R003G3_d1"
        Me.R003G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R003G3_d1.TabIndex = 111
        Me.R003G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label135.Location = New System.Drawing.Point(0, 3814)
        Me.Label135.MaximumSize = New System.Drawing.Size(685, 0)
        Me.Label135.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(683, 36)
        Me.Label135.TabIndex = 163
        Me.Label135.Text = "Різниці, які виникають відповідно до Податкового кодексу України (рядок 01- рядок" & _
            " 02) (+, -)"
        '
        'R002G3_d1
        '
        Me.R002G3_d1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R002G3_d1.Location = New System.Drawing.Point(688, 3769)
        Me.R002G3_d1.Name = "R002G3_d1"
        Me.R002G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R002G3_d1.TabIndex = 110
        Me.R002G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label132.Location = New System.Drawing.Point(378, 3769)
        Me.Label132.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label132.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(310, 32)
        Me.Label132.TabIndex = 160
        Me.Label132.Text = "02. Усього різниць, на які зменшується фінансовий результат"
        '
        'R001G3_d1
        '
        Me.R001G3_d1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R001G3_d1.Location = New System.Drawing.Point(310, 3769)
        Me.R001G3_d1.Name = "R001G3_d1"
        Me.R001G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R001G3_d1.TabIndex = 109
        Me.R001G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

End Class
