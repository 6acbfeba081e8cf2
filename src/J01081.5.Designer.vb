Partial Class J01081
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J01081))
        '
        'R0113G5
        '
        Me.R0113G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0113G5.Location = New System.Drawing.Point(540, 364)
        Me.R0113G5.Name = "R0113G5"
        Me.R0113G5.Size = New System.Drawing.Size(216, 23)
        Me.R0113G5.TabIndex = 171
        Me.R0113G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(70, 364)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(70, 23)
        Me.TextBox100.TabIndex = 180
        Me.TextBox100.Text = "13"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(2, 364)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(68, 23)
        Me.TextBox101.TabIndex = 179
        Me.TextBox101.Text = "А13"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0112G4
        '
        Me.R0112G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0112G4.Location = New System.Drawing.Point(340, 341)
        Me.R0112G4.Name = "R0112G4"
        Me.R0112G4.Size = New System.Drawing.Size(200, 23)
        Me.R0112G4.TabIndex = 167
        Me.R0112G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0112G3_d3
        '
        Me.R0112G3_d3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0112G3_d3.Location = New System.Drawing.Point(140, 341)
        Me.R0112G3_d3.Name = "R0112G3_d3"
        Me.R0112G3_d3.Size = New System.Drawing.Size(200, 23)
        Me.R0112G3_d3.TabIndex = 166
        Me.R0112G3_d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0112G5
        '
        Me.R0112G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0112G5.Location = New System.Drawing.Point(540, 341)
        Me.R0112G5.Name = "R0112G5"
        Me.R0112G5.Size = New System.Drawing.Size(216, 23)
        Me.R0112G5.TabIndex = 168
        Me.R0112G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(70, 341)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(70, 23)
        Me.TextBox105.TabIndex = 175
        Me.TextBox105.Text = "12"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(2, 341)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(68, 23)
        Me.TextBox106.TabIndex = 174
        Me.TextBox106.Text = "А12"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0111G4
        '
        Me.R0111G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0111G4.Location = New System.Drawing.Point(340, 318)
        Me.R0111G4.Name = "R0111G4"
        Me.R0111G4.Size = New System.Drawing.Size(200, 23)
        Me.R0111G4.TabIndex = 164
        Me.R0111G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0111G3_d3
        '
        Me.R0111G3_d3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0111G3_d3.Location = New System.Drawing.Point(140, 318)
        Me.R0111G3_d3.Name = "R0111G3_d3"
        Me.R0111G3_d3.Size = New System.Drawing.Size(200, 23)
        Me.R0111G3_d3.TabIndex = 163
        Me.R0111G3_d3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0111G5
        '
        Me.R0111G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0111G5.Location = New System.Drawing.Point(540, 318)
        Me.R0111G5.Name = "R0111G5"
        Me.R0111G5.Size = New System.Drawing.Size(216, 23)
        Me.R0111G5.TabIndex = 165
        Me.R0111G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(70, 318)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(70, 23)
        Me.TextBox110.TabIndex = 170
        Me.TextBox110.Text = "11"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(2, 318)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(68, 23)
        Me.TextBox111.TabIndex = 169
        Me.TextBox111.Text = "А11"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0110G4
        '
        Me.R0110G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0110G4.Location = New System.Drawing.Point(340, 295)
        Me.R0110G4.Name = "R0110G4"
        Me.R0110G4.Size = New System.Drawing.Size(200, 23)
        Me.R0110G4.TabIndex = 161
        Me.R0110G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0110G3
        '
        Me.R0110G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0110G3.Location = New System.Drawing.Point(140, 295)
        Me.R0110G3.Name = "R0110G3"
        Me.R0110G3.Size = New System.Drawing.Size(200, 23)
        Me.R0110G3.TabIndex = 160
        Me.R0110G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0110G5
        '
        Me.R0110G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0110G5.Location = New System.Drawing.Point(540, 295)
        Me.R0110G5.Name = "R0110G5"
        Me.R0110G5.Size = New System.Drawing.Size(216, 23)
        Me.R0110G5.TabIndex = 162
        Me.R0110G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(70, 295)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(70, 23)
        Me.TextBox65.TabIndex = 165
        Me.TextBox65.Text = "10"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(2, 295)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(68, 23)
        Me.TextBox66.TabIndex = 164
        Me.TextBox66.Text = "А10"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0109G4
        '
        Me.R0109G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0109G4.Location = New System.Drawing.Point(340, 272)
        Me.R0109G4.Name = "R0109G4"
        Me.R0109G4.Size = New System.Drawing.Size(200, 23)
        Me.R0109G4.TabIndex = 158
        Me.R0109G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0109G3
        '
        Me.R0109G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0109G3.Location = New System.Drawing.Point(140, 272)
        Me.R0109G3.Name = "R0109G3"
        Me.R0109G3.Size = New System.Drawing.Size(200, 23)
        Me.R0109G3.TabIndex = 157
        Me.R0109G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0109G5
        '
        Me.R0109G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0109G5.Location = New System.Drawing.Point(540, 272)
        Me.R0109G5.Name = "R0109G5"
        Me.R0109G5.Size = New System.Drawing.Size(216, 23)
        Me.R0109G5.TabIndex = 159
        Me.R0109G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox70
        '
        Me.TextBox70.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(70, 272)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(70, 23)
        Me.TextBox70.TabIndex = 160
        Me.TextBox70.Text = "9"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(2, 272)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(68, 23)
        Me.TextBox71.TabIndex = 159
        Me.TextBox71.Text = "А9"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0108G4
        '
        Me.R0108G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0108G4.Location = New System.Drawing.Point(340, 249)
        Me.R0108G4.Name = "R0108G4"
        Me.R0108G4.Size = New System.Drawing.Size(200, 23)
        Me.R0108G4.TabIndex = 155
        Me.R0108G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0108G3
        '
        Me.R0108G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0108G3.Location = New System.Drawing.Point(140, 249)
        Me.R0108G3.Name = "R0108G3"
        Me.R0108G3.Size = New System.Drawing.Size(200, 23)
        Me.R0108G3.TabIndex = 154
        Me.R0108G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0108G5
        '
        Me.R0108G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0108G5.Location = New System.Drawing.Point(540, 249)
        Me.R0108G5.Name = "R0108G5"
        Me.R0108G5.Size = New System.Drawing.Size(216, 23)
        Me.R0108G5.TabIndex = 156
        Me.R0108G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(70, 249)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(70, 23)
        Me.TextBox75.TabIndex = 155
        Me.TextBox75.Text = "8"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(2, 249)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(68, 23)
        Me.TextBox76.TabIndex = 154
        Me.TextBox76.Text = "А8"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0107G4
        '
        Me.R0107G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0107G4.Location = New System.Drawing.Point(340, 226)
        Me.R0107G4.Name = "R0107G4"
        Me.R0107G4.Size = New System.Drawing.Size(200, 23)
        Me.R0107G4.TabIndex = 152
        Me.R0107G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0107G3
        '
        Me.R0107G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0107G3.Location = New System.Drawing.Point(140, 226)
        Me.R0107G3.Name = "R0107G3"
        Me.R0107G3.Size = New System.Drawing.Size(200, 23)
        Me.R0107G3.TabIndex = 151
        Me.R0107G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0107G5
        '
        Me.R0107G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0107G5.Location = New System.Drawing.Point(540, 226)
        Me.R0107G5.Name = "R0107G5"
        Me.R0107G5.Size = New System.Drawing.Size(216, 23)
        Me.R0107G5.TabIndex = 153
        Me.R0107G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox80
        '
        Me.TextBox80.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(70, 226)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(70, 23)
        Me.TextBox80.TabIndex = 150
        Me.TextBox80.Text = "7"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(2, 226)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(68, 23)
        Me.TextBox81.TabIndex = 149
        Me.TextBox81.Text = "А7"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0106G4
        '
        Me.R0106G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0106G4.Location = New System.Drawing.Point(340, 203)
        Me.R0106G4.Name = "R0106G4"
        Me.R0106G4.Size = New System.Drawing.Size(200, 23)
        Me.R0106G4.TabIndex = 149
        Me.R0106G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0106G3
        '
        Me.R0106G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0106G3.Location = New System.Drawing.Point(140, 203)
        Me.R0106G3.Name = "R0106G3"
        Me.R0106G3.Size = New System.Drawing.Size(200, 23)
        Me.R0106G3.TabIndex = 148
        Me.R0106G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0106G5
        '
        Me.R0106G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0106G5.Location = New System.Drawing.Point(540, 203)
        Me.R0106G5.Name = "R0106G5"
        Me.R0106G5.Size = New System.Drawing.Size(216, 23)
        Me.R0106G5.TabIndex = 150
        Me.R0106G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox85
        '
        Me.TextBox85.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(70, 203)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(70, 23)
        Me.TextBox85.TabIndex = 145
        Me.TextBox85.Text = "6"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(2, 203)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(68, 23)
        Me.TextBox86.TabIndex = 144
        Me.TextBox86.Text = "А6"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0105G4
        '
        Me.R0105G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0105G4.Location = New System.Drawing.Point(340, 180)
        Me.R0105G4.Name = "R0105G4"
        Me.R0105G4.Size = New System.Drawing.Size(200, 23)
        Me.R0105G4.TabIndex = 146
        Me.R0105G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0105G3
        '
        Me.R0105G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0105G3.Location = New System.Drawing.Point(140, 180)
        Me.R0105G3.Name = "R0105G3"
        Me.R0105G3.Size = New System.Drawing.Size(200, 23)
        Me.R0105G3.TabIndex = 145
        Me.R0105G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0105G5
        '
        Me.R0105G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0105G5.Location = New System.Drawing.Point(540, 180)
        Me.R0105G5.Name = "R0105G5"
        Me.R0105G5.Size = New System.Drawing.Size(216, 23)
        Me.R0105G5.TabIndex = 147
        Me.R0105G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox60
        '
        Me.TextBox60.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(70, 180)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(70, 23)
        Me.TextBox60.TabIndex = 140
        Me.TextBox60.Text = "5"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(2, 180)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(68, 23)
        Me.TextBox61.TabIndex = 139
        Me.TextBox61.Text = "А5"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0104G4
        '
        Me.R0104G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0104G4.Location = New System.Drawing.Point(340, 157)
        Me.R0104G4.Name = "R0104G4"
        Me.R0104G4.Size = New System.Drawing.Size(200, 23)
        Me.R0104G4.TabIndex = 143
        Me.R0104G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0104G3
        '
        Me.R0104G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0104G3.Location = New System.Drawing.Point(140, 157)
        Me.R0104G3.Name = "R0104G3"
        Me.R0104G3.Size = New System.Drawing.Size(200, 23)
        Me.R0104G3.TabIndex = 142
        Me.R0104G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0104G5
        '
        Me.R0104G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0104G5.Location = New System.Drawing.Point(540, 157)
        Me.R0104G5.Name = "R0104G5"
        Me.R0104G5.Size = New System.Drawing.Size(216, 23)
        Me.R0104G5.TabIndex = 144
        Me.R0104G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(70, 157)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(70, 23)
        Me.TextBox55.TabIndex = 135
        Me.TextBox55.Text = "4"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(2, 157)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(68, 23)
        Me.TextBox56.TabIndex = 134
        Me.TextBox56.Text = "А4"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0103G4
        '
        Me.R0103G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0103G4.Location = New System.Drawing.Point(340, 134)
        Me.R0103G4.Name = "R0103G4"
        Me.R0103G4.Size = New System.Drawing.Size(200, 23)
        Me.R0103G4.TabIndex = 140
        Me.R0103G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0103G3
        '
        Me.R0103G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0103G3.Location = New System.Drawing.Point(140, 134)
        Me.R0103G3.Name = "R0103G3"
        Me.R0103G3.Size = New System.Drawing.Size(200, 23)
        Me.R0103G3.TabIndex = 139
        Me.R0103G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0103G5
        '
        Me.R0103G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0103G5.Location = New System.Drawing.Point(540, 134)
        Me.R0103G5.Name = "R0103G5"
        Me.R0103G5.Size = New System.Drawing.Size(216, 23)
        Me.R0103G5.TabIndex = 141
        Me.R0103G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(70, 134)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(70, 23)
        Me.TextBox49.TabIndex = 130
        Me.TextBox49.Text = "3"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(2, 134)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(68, 23)
        Me.TextBox50.TabIndex = 129
        Me.TextBox50.Text = "А3"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0102G4
        '
        Me.R0102G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0102G4.Location = New System.Drawing.Point(340, 111)
        Me.R0102G4.Name = "R0102G4"
        Me.R0102G4.Size = New System.Drawing.Size(200, 23)
        Me.R0102G4.TabIndex = 137
        Me.R0102G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0102G3
        '
        Me.R0102G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0102G3.Location = New System.Drawing.Point(140, 111)
        Me.R0102G3.Name = "R0102G3"
        Me.R0102G3.Size = New System.Drawing.Size(200, 23)
        Me.R0102G3.TabIndex = 136
        Me.R0102G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0102G5
        '
        Me.R0102G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0102G5.Location = New System.Drawing.Point(540, 111)
        Me.R0102G5.Name = "R0102G5"
        Me.R0102G5.Size = New System.Drawing.Size(216, 23)
        Me.R0102G5.TabIndex = 138
        Me.R0102G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(70, 111)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(70, 23)
        Me.TextBox43.TabIndex = 125
        Me.TextBox43.Text = "2"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(2, 111)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(68, 23)
        Me.TextBox44.TabIndex = 124
        Me.TextBox44.Text = "А2"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'R0101G4
        '
        Me.R0101G4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0101G4.Location = New System.Drawing.Point(340, 88)
        Me.R0101G4.Name = "R0101G4"
        Me.R0101G4.Size = New System.Drawing.Size(200, 23)
        Me.R0101G4.TabIndex = 134
        Me.R0101G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0101G3
        '
        Me.R0101G3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0101G3.Location = New System.Drawing.Point(140, 88)
        Me.R0101G3.Name = "R0101G3"
        Me.R0101G3.Size = New System.Drawing.Size(200, 23)
        Me.R0101G3.TabIndex = 133
        Me.R0101G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R0101G5
        '
        Me.R0101G5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R0101G5.Location = New System.Drawing.Point(540, 88)
        Me.R0101G5.Name = "R0101G5"
        Me.R0101G5.Size = New System.Drawing.Size(216, 23)
        Me.R0101G5.TabIndex = 135
        Me.R0101G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(70, 88)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(70, 23)
        Me.TextBox37.TabIndex = 120
        Me.TextBox37.Text = "1"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(2, 88)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(68, 23)
        Me.TextBox38.TabIndex = 119
        Me.TextBox38.Text = "А1"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(2, 65)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(754, 23)
        Me.TextBox9.TabIndex = 116
        Me.TextBox9.Text = "Основні засоби"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(340, 42)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(200, 23)
        Me.TextBox6.TabIndex = 113
        Me.TextBox6.Text = "на кінець періоду"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(140, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(200, 23)
        Me.TextBox5.TabIndex = 112
        Me.TextBox5.Text = "на початок періоду"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(540, 20)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(216, 45)
        Me.TextBox4.TabIndex = 111
        Me.TextBox4.Text = "Розрахована сума аморти-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "зації за звітний період"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(140, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(400, 23)
        Me.TextBox3.TabIndex = 110
        Me.TextBox3.Text = "Балансова вартість"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(70, 20)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(70, 45)
        Me.TextBox2.TabIndex = 109
        Me.TextBox2.Text = "Номер" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "групи"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(2, 20)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(68, 45)
        Me.TextBox1.TabIndex = 108
        Me.TextBox1.Text = "Код" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "рядка"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label172.Location = New System.Drawing.Point(0, 0)
        Me.Label172.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label172.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(757, 17)
        Me.Label172.TabIndex = 107
        Me.Label172.Text = "Інформація щодо нарахованої амортизації"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage8.Controls.Add(Me.Label170)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(777, 334)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Дод.ТЦ"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label170.Location = New System.Drawing.Point(0, 0)
        Me.Label170.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label170.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(757, 17)
        Me.Label170.TabIndex = 107
        Me.Label170.Text = "Можливість формувати додаток не реалізована"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.AutoScrollMinSize = New System.Drawing.Size(0, 335)
        Me.TabPage9.Controls.Add(Me.Label171)
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(777, 334)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Дод.ЦП"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label171.Location = New System.Drawing.Point(0, 0)
        Me.Label171.MaximumSize = New System.Drawing.Size(757, 0)
        Me.Label171.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(757, 17)
        Me.Label171.TabIndex = 107
        Me.Label171.Text = "Можливість формувати додаток не реалізована"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(310, 560)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 23)
        Me.TextBox17.TabIndex = 46
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.Location = New System.Drawing.Point(0, 560)
        Me.Label52.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label52.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(310, 105)
        Me.Label52.TabIndex = 45
        Me.Label52.Text = resources.GetString("Label52.Text")
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(688, 573)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(68, 23)
        Me.TextBox18.TabIndex = 44
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.Location = New System.Drawing.Point(378, 573)
        Me.Label53.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label53.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(310, 75)
        Me.Label53.TabIndex = 43
        Me.Label53.Text = "2.2.5 Сума списання банком або небанків- ською фінансовою установою у попередніх" & _
            " звітних періодах активу, який у звітному періоді набув ознак, визначених підпун" & _
            "ктом 14.1.11 (п.139.3.4 ПКУ)"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(688, 483)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(68, 23)
        Me.TextBox19.TabIndex = 42
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.Location = New System.Drawing.Point(378, 483)
        Me.Label54.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label54.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(310, 90)
        Me.Label54.TabIndex = 41
        Me.Label54.Text = resources.GetString("Label54.Text")
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.Location = New System.Drawing.Point(0, 460)
        Me.Label55.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label55.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(757, 17)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "Страховий резерв банків (пункт 139.3 ПКУ)"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(310, 483)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(68, 23)
        Me.TextBox20.TabIndex = 39
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.Location = New System.Drawing.Point(0, 483)
        Me.Label56.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label56.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(310, 75)
        Me.Label56.TabIndex = 38
        Me.Label56.Text = "2.1.4 Сума перевищення розміру резерву фінансової установи станом на кінець подат" & _
            "кового (звітного) періоду над лімітом, який визначається відповідно до підпункту" & _
            " 139.3.3 (п.139.3.3 ПКУ)"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(310, 400)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 23)
        Me.TextBox21.TabIndex = 37
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.Location = New System.Drawing.Point(0, 400)
        Me.Label57.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label57.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(310, 60)
        Me.Label57.TabIndex = 36
        Me.Label57.Text = "2.1.3 Сума витрат від списання дебіторської заборгованості, яка не відповідає п.1" & _
            "4.1.11 ПКУ, понад суму резерву сумнівних боргів (п.139.2.1 ПКУ)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.Location = New System.Drawing.Point(-1, 341)
        Me.Label58.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label58.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(757, 17)
        Me.Label58.TabIndex = 35
        Me.Label58.Text = "Резерв сумнівних боргів (пункт 139.2 ПКУ)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(688, 361)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(68, 23)
        Me.TextBox22.TabIndex = 34
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.Location = New System.Drawing.Point(378, 361)
        Me.Label59.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label59.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(310, 60)
        Me.Label59.TabIndex = 33
        Me.Label59.Text = "2.2.2 Сума коригування (зменшення) резерву сумнівних боргів, на яку збільшився ф" & _
            "інансовий результат до оподаткування (п.139.2.2 ПКУ)"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(310, 361)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(68, 23)
        Me.TextBox23.TabIndex = 32
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.Location = New System.Drawing.Point(0, 361)
        Me.Label60.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label60.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(310, 30)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "2.1.2 Сума витрат на формування резерву сумнівних боргів (п.139.2.1 ПКУ)"
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(688, 293)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(68, 23)
        Me.TextBox24.TabIndex = 30
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.Location = New System.Drawing.Point(378, 293)
        Me.Label61.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label61.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(310, 45)
        Me.Label61.TabIndex = 29
        Me.Label61.Text = "2.2.2 Сума коригування (зменшення) резервів та забезпечень для відшкодування наст" & _
            "упних (майбутніх) витрат (п.139.1.2 ПКУ)"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(688, 248)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 23)
        Me.TextBox25.TabIndex = 26
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label62.Location = New System.Drawing.Point(378, 248)
        Me.Label62.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label62.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(310, 45)
        Me.Label62.TabIndex = 25
        Me.Label62.Text = "2.2.1 Cума витрат, які відшкодовані за рахунок резервів та забезпечень (п.139.1.2 ПКУ)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label63.Location = New System.Drawing.Point(0, 225)
        Me.Label63.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label63.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(757, 17)
        Me.Label63.TabIndex = 24
        Me.Label63.Text = "Забезпечення для відшкодування наступних (майбутніх) витрат (пункт 139.1 ПКУ)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

End Class
