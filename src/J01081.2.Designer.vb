Partial Class J01081
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J01081))
        '
        'Label12
        '
        Me.Label12.Size = New System.Drawing.Size(672, 17)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Сума доходу від азартних ігор з використанням гральних автоматів . . . . . . . (1" & _
    "1)"
        '
        'R010G3
        '
        Me.R010G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R010G3.Location = New System.Drawing.Point(671, 232)
        Me.R010G3.Name = "R010G3"
        Me.R010G3.ReadOnly = True
        Me.R010G3.Size = New System.Drawing.Size(80, 23)
        Me.R010G3.TabIndex = 11
        Me.R010G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 235)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(672, 17)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Податок на дохід від випуску та проведення лотерей (рядок 09 x 10/100) . . . . (1" & _
    "0)"
        '
        'R009G3
        '
        Me.R009G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R009G3.Location = New System.Drawing.Point(671, 209)
        Me.R009G3.Name = "R009G3"
        Me.R009G3.Size = New System.Drawing.Size(80, 23)
        Me.R009G3.TabIndex = 10
        Me.R009G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 212)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(672, 17)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Сума доходу, отриманого від діяльності з випуску та проведення лотерей . . . . (0" & _
    "9)"
        '
        'R008G3
        '
        Me.R008G3.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R008G3.Location = New System.Drawing.Point(671, 186)
        Me.R008G3.Name = "R008G3"
        Me.R008G3.ReadOnly = True
        Me.R008G3.Size = New System.Drawing.Size(80, 23)
        Me.R008G3.TabIndex = 9
        Me.R008G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(672, 17)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "Податок на дохід за договорами страхування ((рядок 07 – рядок 07.1) х 3/100) . (0" & _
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
        Me.Label8.Text = " - у тому числі за договорами страхування життя, мадичне страхування та ін . (07." & _
    "1)"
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
        Me.Label7.Text = "Дохід за договорами страхування і співстрахування (п.п.141.1.2 ПКУ). . . . . . (" & _
    "07)"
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
        Me.Label4.Text = "Об’єкт оподаткування (рядок 02 + рядок 03 РІ) (+, -) . . . . . . . . . . . . . (" & _
    "04)"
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
        Me.Label3.Text = "Різниці, які виникають відповідно до Податкового кодексу України (+, -). . .(03 Р" & _
    "І)"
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
        Me.Label1.Text = "Дохід від будь-якої діяльності (за вирахуванням непрямих податків) . . . . . . (0" & _
    "1)"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMinSize = New System.Drawing.Size(0, 3320)
        Me.TabPage2.Controls.Add(Me.R003G3_d1)
        Me.TabPage2.Controls.Add(Me.Label135)
        Me.TabPage2.Controls.Add(Me.R002G3_d1)
        Me.TabPage2.Controls.Add(Me.Label132)
        Me.TabPage2.Controls.Add(Me.R001G3_d1)
        Me.TabPage2.Controls.Add(Me.Label133)
        Me.TabPage2.Controls.Add(Me.R04215G3)
        Me.TabPage2.Controls.Add(Me.Label131)
        Me.TabPage2.Controls.Add(Me.R04214G3)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.R04118G3)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.R04213G3)
        Me.TabPage2.Controls.Add(Me.Label127)
        Me.TabPage2.Controls.Add(Me.R04117G3)
        Me.TabPage2.Controls.Add(Me.Label128)
        Me.TabPage2.Controls.Add(Me.R04212G3)
        Me.TabPage2.Controls.Add(Me.Label126)
        Me.TabPage2.Controls.Add(Me.R04211G3)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.R04116G3)
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.R04210G3)
        Me.TabPage2.Controls.Add(Me.Label122)
        Me.TabPage2.Controls.Add(Me.R04115G3)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.R0429G3)
        Me.TabPage2.Controls.Add(Me.Label120)
        Me.TabPage2.Controls.Add(Me.R04114G3)
        Me.TabPage2.Controls.Add(Me.Label121)
        Me.TabPage2.Controls.Add(Me.R0428G3)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.R04113G3)
        Me.TabPage2.Controls.Add(Me.Label119)
        Me.TabPage2.Controls.Add(Me.R0427G3)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.R04112G3)
        Me.TabPage2.Controls.Add(Me.Label117)
        Me.TabPage2.Controls.Add(Me.R04111G3)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.R04110G3)
        Me.TabPage2.Controls.Add(Me.Label114)
        Me.TabPage2.Controls.Add(Me.Label112)
        Me.TabPage2.Controls.Add(Me.R0419G3)
        Me.TabPage2.Controls.Add(Me.Label113)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.R0418G3)
        Me.TabPage2.Controls.Add(Me.Label111)
        Me.TabPage2.Controls.Add(Me.R0426G3)
        Me.TabPage2.Controls.Add(Me.Label105)
        Me.TabPage2.Controls.Add(Me.R0417G3)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.Label106)
        Me.TabPage2.Controls.Add(Me.R0425G3)
        Me.TabPage2.Controls.Add(Me.Label107)
        Me.TabPage2.Controls.Add(Me.R0416G3)
        Me.TabPage2.Controls.Add(Me.Label108)
        Me.TabPage2.Controls.Add(Me.Label103)
        Me.TabPage2.Controls.Add(Me.R0424G3)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.R0415G3)
        Me.TabPage2.Controls.Add(Me.Label101)
        Me.TabPage2.Controls.Add(Me.R0414G3)
        Me.TabPage2.Controls.Add(Me.Label102)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.R0423G3)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Controls.Add(Me.R0413G3)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.R0422G3)
        Me.TabPage2.Controls.Add(Me.Label96)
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
        Me.TabPage2.Controls.Add(Me.R0325G3)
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
        Me.TabPage2.Controls.Add(Me.R0223G3)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.R0212G3)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.R0222G3)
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
        Me.TabPage2.Controls.Add(Me.R0122G3)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.R0112G3)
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
        'R003G3_d1
        '
        Me.R003G3_d1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R003G3_d1.Location = New System.Drawing.Point(688, 3280)
        Me.R003G3_d1.Name = "R003G3_d1"
        Me.R003G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R003G3_d1.TabIndex = 95
        Me.R003G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label135.Location = New System.Drawing.Point(0, 3280)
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
        Me.R002G3_d1.Location = New System.Drawing.Point(688, 3235)
        Me.R002G3_d1.Name = "R002G3_d1"
        Me.R002G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R002G3_d1.TabIndex = 94
        Me.R002G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label132.Location = New System.Drawing.Point(378, 3235)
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
        Me.R001G3_d1.Location = New System.Drawing.Point(310, 3235)
        Me.R001G3_d1.Name = "R001G3_d1"
        Me.R001G3_d1.Size = New System.Drawing.Size(68, 23)
        Me.R001G3_d1.TabIndex = 93
        Me.R001G3_d1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Courier New", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label133.Location = New System.Drawing.Point(0, 3235)
        Me.Label133.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label133.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(310, 32)
        Me.Label133.TabIndex = 158
        Me.Label133.Text = "01. Усього різниць, на які збільшується фінансовий результат"
        '
        'R04215G3
        '
        Me.R04215G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04215G3.Location = New System.Drawing.Point(688, 3155)
        Me.R04215G3.Name = "R04215G3"
        Me.R04215G3.Size = New System.Drawing.Size(68, 23)
        Me.R04215G3.TabIndex = 92
        Me.R04215G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label131.Location = New System.Drawing.Point(378, 3155)
        Me.Label131.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label131.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(310, 60)
        Me.Label131.TabIndex = 156
        Me.Label131.Text = "4.2.15 Сума доходів, визнаних внаслідок списання податкового боргу, анулювання аб" & _
    "о розстрочення (відстрочення) зобов'язань платника (п.39 підрозділу 4 розділу ХХ" & _
    " ПКУ)"
        '
        'R04214G3
        '
        Me.R04214G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04214G3.Location = New System.Drawing.Point(688, 3050)
        Me.R04214G3.Name = "R04214G3"
        Me.R04214G3.Size = New System.Drawing.Size(68, 23)
        Me.R04214G3.TabIndex = 91
        Me.R04214G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label129.Location = New System.Drawing.Point(378, 3050)
        Me.Label129.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label129.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(310, 105)
        Me.Label129.TabIndex = 154
        Me.Label129.Text = resources.GetString("Label129.Text")
        '
        'R04118G3
        '
        Me.R04118G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04118G3.Location = New System.Drawing.Point(310, 3050)
        Me.R04118G3.Name = "R04118G3"
        Me.R04118G3.Size = New System.Drawing.Size(68, 23)
        Me.R04118G3.TabIndex = 90
        Me.R04118G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label130.Location = New System.Drawing.Point(0, 3050)
        Me.Label130.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label130.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(310, 120)
        Me.Label130.TabIndex = 152
        Me.Label130.Text = resources.GetString("Label130.Text")
        '
        'R04213G3
        '
        Me.R04213G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04213G3.Location = New System.Drawing.Point(688, 2975)
        Me.R04213G3.Name = "R04213G3"
        Me.R04213G3.Size = New System.Drawing.Size(68, 23)
        Me.R04213G3.TabIndex = 89
        Me.R04213G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label127.Location = New System.Drawing.Point(378, 2975)
        Me.Label127.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label127.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(310, 60)
        Me.Label127.TabIndex = 150
        Me.Label127.Text = "4.2.13 Сума доходу, що виникла у платника податку, який є боржником за зовнішніми " & _
    "кредитами, залученими під державні гарантії (п.36 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04117G3
        '
        Me.R04117G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04117G3.Location = New System.Drawing.Point(310, 2975)
        Me.R04117G3.Name = "R04117G3"
        Me.R04117G3.Size = New System.Drawing.Size(68, 23)
        Me.R04117G3.TabIndex = 88
        Me.R04117G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label128.Location = New System.Drawing.Point(0, 2975)
        Me.Label128.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label128.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(310, 75)
        Me.Label128.TabIndex = 148
        Me.Label128.Text = resources.GetString("Label128.Text")
        '
        'R04212G3
        '
        Me.R04212G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04212G3.Location = New System.Drawing.Point(688, 2885)
        Me.R04212G3.Name = "R04212G3"
        Me.R04212G3.Size = New System.Drawing.Size(68, 23)
        Me.R04212G3.TabIndex = 87
        Me.R04212G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label126.Location = New System.Drawing.Point(378, 2885)
        Me.Label126.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label126.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(310, 90)
        Me.Label126.TabIndex = 146
        Me.Label126.Text = resources.GetString("Label126.Text")
        '
        'R04211G3
        '
        Me.R04211G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04211G3.Location = New System.Drawing.Point(688, 2795)
        Me.R04211G3.Name = "R04211G3"
        Me.R04211G3.Size = New System.Drawing.Size(68, 23)
        Me.R04211G3.TabIndex = 86
        Me.R04211G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label124.Location = New System.Drawing.Point(378, 2795)
        Me.Label124.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label124.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(310, 90)
        Me.Label124.TabIndex = 144
        Me.Label124.Text = resources.GetString("Label124.Text")
        '
        'R04116G3
        '
        Me.R04116G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04116G3.Location = New System.Drawing.Point(310, 2795)
        Me.R04116G3.Name = "R04116G3"
        Me.R04116G3.Size = New System.Drawing.Size(68, 23)
        Me.R04116G3.TabIndex = 85
        Me.R04116G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label125.Location = New System.Drawing.Point(0, 2795)
        Me.Label125.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label125.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(310, 90)
        Me.Label125.TabIndex = 142
        Me.Label125.Text = resources.GetString("Label125.Text")
        '
        'R04210G3
        '
        Me.R04210G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04210G3.Location = New System.Drawing.Point(688, 2735)
        Me.R04210G3.Name = "R04210G3"
        Me.R04210G3.Size = New System.Drawing.Size(68, 23)
        Me.R04210G3.TabIndex = 84
        Me.R04210G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label122.Location = New System.Drawing.Point(378, 2735)
        Me.Label122.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label122.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(310, 60)
        Me.Label122.TabIndex = 140
        Me.Label122.Text = "4.2.10 Сума коштів, що була перерахована на банківський рахунок або в касу контра" & _
    "гента після 01.01.2015 (абз.2 п.18 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04115G3
        '
        Me.R04115G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04115G3.Location = New System.Drawing.Point(310, 2735)
        Me.R04115G3.Name = "R04115G3"
        Me.R04115G3.Size = New System.Drawing.Size(68, 23)
        Me.R04115G3.TabIndex = 83
        Me.R04115G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label123.Location = New System.Drawing.Point(0, 2735)
        Me.Label123.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label123.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(310, 45)
        Me.Label123.TabIndex = 138
        Me.Label123.Text = "4.1.15 Сума коштів, що надійшла на банків- ський рахунок або в касу після 01.01.2" & _
    "015 (абз.1 п.18 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R0429G3
        '
        Me.R0429G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0429G3.Location = New System.Drawing.Point(688, 2675)
        Me.R0429G3.Name = "R0429G3"
        Me.R0429G3.Size = New System.Drawing.Size(68, 23)
        Me.R0429G3.TabIndex = 82
        Me.R0429G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label120.Location = New System.Drawing.Point(378, 2675)
        Me.Label120.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label120.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(310, 60)
        Me.Label120.TabIndex = 136
        Me.Label120.Text = "4.2.9 Собівартість (її частина, визначена пропорційно сумі погашеної заборгованос" & _
    "ті) товарів (абз.2 п.1.2 п.17 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04114G3
        '
        Me.R04114G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04114G3.Location = New System.Drawing.Point(310, 2675)
        Me.R04114G3.Name = "R04114G3"
        Me.R04114G3.Size = New System.Drawing.Size(68, 23)
        Me.R04114G3.TabIndex = 81
        Me.R04114G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label121.Location = New System.Drawing.Point(0, 2675)
        Me.Label121.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label121.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(310, 45)
        Me.Label121.TabIndex = 134
        Me.Label121.Text = "4.1.14 Сума заборгованості (її частина), погашена покупцем (абз.2 п.1.2 п.17  під" & _
    "розділу 4 розділу ХХ ПКУ)"
        '
        'R0428G3
        '
        Me.R0428G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0428G3.Location = New System.Drawing.Point(688, 2630)
        Me.R0428G3.Name = "R0428G3"
        Me.R0428G3.Size = New System.Drawing.Size(68, 23)
        Me.R0428G3.TabIndex = 80
        Me.R0428G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label118.Location = New System.Drawing.Point(378, 2630)
        Me.Label118.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label118.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(310, 45)
        Me.Label118.TabIndex = 132
        Me.Label118.Text = "4.2.8 Сума погашеної платником – покупцем заборгованості (її частини) (абз.1 п.1." & _
    "2 п.17 підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04113G3
        '
        Me.R04113G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04113G3.Location = New System.Drawing.Point(310, 2585)
        Me.R04113G3.Name = "R04113G3"
        Me.R04113G3.Size = New System.Drawing.Size(68, 23)
        Me.R04113G3.TabIndex = 79
        Me.R04113G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label119.Location = New System.Drawing.Point(0, 2585)
        Me.Label119.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label119.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(310, 45)
        Me.Label119.TabIndex = 128
        Me.Label119.Text = "4.1.13 Сума заборгованості, визнана судом чи за виконавчим написом нотаріуса ( п." & _
    "17  підрозділу 4 розділу ХХ ПКУ)"
        '
        'R0427G3
        '
        Me.R0427G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0427G3.Location = New System.Drawing.Point(688, 2510)
        Me.R0427G3.Name = "R0427G3"
        Me.R0427G3.Size = New System.Drawing.Size(68, 23)
        Me.R0427G3.TabIndex = 78
        Me.R0427G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label116.Location = New System.Drawing.Point(378, 2510)
        Me.Label116.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label116.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(310, 75)
        Me.Label116.TabIndex = 126
        Me.Label116.Text = resources.GetString("Label116.Text")
        '
        'R04112G3
        '
        Me.R04112G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04112G3.Location = New System.Drawing.Point(310, 2510)
        Me.R04112G3.Name = "R04112G3"
        Me.R04112G3.Size = New System.Drawing.Size(68, 23)
        Me.R04112G3.TabIndex = 77
        Me.R04112G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label117.Location = New System.Drawing.Point(0, 2510)
        Me.Label117.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label117.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(310, 60)
        Me.Label117.TabIndex = 124
        Me.Label117.Text = "4.1.12 Сума заборгованості, попередньо віднесеної до зменшення доходу згідно з п." & _
    "159.1.1 ПКУ у редакції 01.01.2015 року (пп.1.1 п.17  підрозділу 4 розділу ХХ ПКУ)"
        '
        'R04111G3
        '
        Me.R04111G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04111G3.Location = New System.Drawing.Point(310, 2405)
        Me.R04111G3.Name = "R04111G3"
        Me.R04111G3.Size = New System.Drawing.Size(68, 23)
        Me.R04111G3.TabIndex = 76
        Me.R04111G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label115.Location = New System.Drawing.Point(0, 2405)
        Me.Label115.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label115.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(310, 105)
        Me.Label115.TabIndex = 122
        Me.Label115.Text = resources.GetString("Label115.Text")
        '
        'R04110G3
        '
        Me.R04110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R04110G3.Location = New System.Drawing.Point(310, 2315)
        Me.R04110G3.Name = "R04110G3"
        Me.R04110G3.Size = New System.Drawing.Size(68, 23)
        Me.R04110G3.TabIndex = 75
        Me.R04110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label114.Location = New System.Drawing.Point(0, 2315)
        Me.Label114.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label114.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(310, 90)
        Me.Label114.TabIndex = 120
        Me.Label114.Text = resources.GetString("Label114.Text")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label112.Location = New System.Drawing.Point(0, 2205)
        Me.Label112.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label112.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(757, 17)
        Me.Label112.TabIndex = 119
        Me.Label112.Text = "Різниці, передбачені Перехідними положеннями ПКУ (підрозділ 4 розділу ХХ)"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0419G3
        '
        Me.R0419G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0419G3.Location = New System.Drawing.Point(310, 2225)
        Me.R0419G3.Name = "R0419G3"
        Me.R0419G3.Size = New System.Drawing.Size(68, 23)
        Me.R0419G3.TabIndex = 74
        Me.R0419G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label113.Location = New System.Drawing.Point(0, 2225)
        Me.Label113.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label113.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(310, 90)
        Me.Label113.TabIndex = 117
        Me.Label113.Text = resources.GetString("Label113.Text")
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label110.Location = New System.Drawing.Point(0, 2107)
        Me.Label110.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label110.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(757, 17)
        Me.Label110.TabIndex = 116
        Me.Label110.Text = "Різниці, передбачені розділом І Податкового кодексу України"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'R0418G3
        '
        Me.R0418G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0418G3.Location = New System.Drawing.Point(310, 2127)
        Me.R0418G3.Name = "R0418G3"
        Me.R0418G3.Size = New System.Drawing.Size(68, 23)
        Me.R0418G3.TabIndex = 73
        Me.R0418G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label111.Location = New System.Drawing.Point(0, 2127)
        Me.Label111.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label111.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(310, 75)
        Me.Label111.TabIndex = 114
        Me.Label111.Text = "4.1.8 Сума сплачених платежів, внесків, премій за договором довгострокового страх" & _
    "ування життя чи договором страхування в межах недержавного пенсійного забезпечен" & _
    "ня (ст.123-1 ПКУ)"
        '
        'R0426G3
        '
        Me.R0426G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0426G3.Location = New System.Drawing.Point(688, 2059)
        Me.R0426G3.Name = "R0426G3"
        Me.R0426G3.Size = New System.Drawing.Size(68, 23)
        Me.R0426G3.TabIndex = 72
        Me.R0426G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label105.Location = New System.Drawing.Point(378, 2059)
        Me.Label105.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label105.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(310, 45)
        Me.Label105.TabIndex = 112
        Me.Label105.Text = "4.2.6 Сума пропорційного коригування витрат з метою трансфертного ціноутворення (" & _
    "п.39.5.5 ПКУ)"
        '
        'R0417G3
        '
        Me.R0417G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0417G3.Location = New System.Drawing.Point(310, 2059)
        Me.R0417G3.Name = "R0417G3"
        Me.R0417G3.Size = New System.Drawing.Size(68, 23)
        Me.R0417G3.TabIndex = 71
        Me.R0417G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label109.Location = New System.Drawing.Point(0, 2059)
    End Sub

End Class
