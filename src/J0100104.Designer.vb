Partial Class J0100104
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label()
        Me.Gr1 = New System.Windows.Forms.GroupBox()
        Me.txt051 = New System.Windows.Forms.TextBox()
        Me.txt057 = New System.Windows.Forms.TextBox()
        Me.txt056 = New System.Windows.Forms.TextBox()
        Me.txt055 = New System.Windows.Forms.TextBox()
        Me.txt054 = New System.Windows.Forms.TextBox()
        Me.txt053 = New System.Windows.Forms.TextBox()
        Me.txt052 = New System.Windows.Forms.TextBox()
        Me.s001 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.txt041 = New System.Windows.Forms.TextBox()
        Me.txt031 = New System.Windows.Forms.TextBox()
        Me.txt021 = New System.Windows.Forms.TextBox()
        Me.txt011 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt004 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt003 = New System.Windows.Forms.TextBox()
        Me.txt002 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt001 = New System.Windows.Forms.TextBox()
        Me.s002 = New System.Windows.Forms.TextBox()
        Me.Nm15 = New System.Windows.Forms.TextBox()
        Me.Nm16 = New System.Windows.Forms.TextBox()
        Me.Nm14 = New System.Windows.Forms.TextBox()
        Me.Nm13 = New System.Windows.Forms.TextBox()
        Me.Nm12 = New System.Windows.Forms.TextBox()
        Me.Nm11 = New System.Windows.Forms.TextBox()
        Me.txt047 = New System.Windows.Forms.TextBox()
        Me.txt046 = New System.Windows.Forms.TextBox()
        Me.txt045 = New System.Windows.Forms.TextBox()
        Me.txt044 = New System.Windows.Forms.TextBox()
        Me.txt043 = New System.Windows.Forms.TextBox()
        Me.txt042 = New System.Windows.Forms.TextBox()
        Me.s007 = New System.Windows.Forms.TextBox()
        Me.s006 = New System.Windows.Forms.TextBox()
        Me.s005 = New System.Windows.Forms.TextBox()
        Me.s004 = New System.Windows.Forms.TextBox()
        Me.s003 = New System.Windows.Forms.TextBox()
        Me.txt037 = New System.Windows.Forms.TextBox()
        Me.txt036 = New System.Windows.Forms.TextBox()
        Me.txt035 = New System.Windows.Forms.TextBox()
        Me.txt034 = New System.Windows.Forms.TextBox()
        Me.txt033 = New System.Windows.Forms.TextBox()
        Me.txt032 = New System.Windows.Forms.TextBox()
        Me.txt027 = New System.Windows.Forms.TextBox()
        Me.txt026 = New System.Windows.Forms.TextBox()
        Me.txt025 = New System.Windows.Forms.TextBox()
        Me.txt024 = New System.Windows.Forms.TextBox()
        Me.txt023 = New System.Windows.Forms.TextBox()
        Me.txt022 = New System.Windows.Forms.TextBox()
        Me.txt017 = New System.Windows.Forms.TextBox()
        Me.txt016 = New System.Windows.Forms.TextBox()
        Me.txt015 = New System.Windows.Forms.TextBox()
        Me.txt014 = New System.Windows.Forms.TextBox()
        Me.txt013 = New System.Windows.Forms.TextBox()
        Me.txt012 = New System.Windows.Forms.TextBox()
        Me.Nm17 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmbTabl = New System.Windows.Forms.ComboBox()
        Me.Gr3 = New System.Windows.Forms.GroupBox()
        Me.txt156 = New System.Windows.Forms.TextBox()
        Me.txt155 = New System.Windows.Forms.TextBox()
        Me.txt154 = New System.Windows.Forms.TextBox()
        Me.txt153 = New System.Windows.Forms.TextBox()
        Me.txt152 = New System.Windows.Forms.TextBox()
        Me.txt151 = New System.Windows.Forms.TextBox()
        Me.txt146 = New System.Windows.Forms.TextBox()
        Me.txt145 = New System.Windows.Forms.TextBox()
        Me.txt144 = New System.Windows.Forms.TextBox()
        Me.txt143 = New System.Windows.Forms.TextBox()
        Me.txt142 = New System.Windows.Forms.TextBox()
        Me.txt141 = New System.Windows.Forms.TextBox()
        Me.txt136 = New System.Windows.Forms.TextBox()
        Me.txt135 = New System.Windows.Forms.TextBox()
        Me.txt134 = New System.Windows.Forms.TextBox()
        Me.txt133 = New System.Windows.Forms.TextBox()
        Me.txt132 = New System.Windows.Forms.TextBox()
        Me.txt131 = New System.Windows.Forms.TextBox()
        Me.txt126 = New System.Windows.Forms.TextBox()
        Me.txt125 = New System.Windows.Forms.TextBox()
        Me.txt124 = New System.Windows.Forms.TextBox()
        Me.txt123 = New System.Windows.Forms.TextBox()
        Me.txt122 = New System.Windows.Forms.TextBox()
        Me.txt121 = New System.Windows.Forms.TextBox()
        Me.txt116 = New System.Windows.Forms.TextBox()
        Me.txt115 = New System.Windows.Forms.TextBox()
        Me.txt114 = New System.Windows.Forms.TextBox()
        Me.txt113 = New System.Windows.Forms.TextBox()
        Me.txt112 = New System.Windows.Forms.TextBox()
        Me.txt111 = New System.Windows.Forms.TextBox()
        Me.txt106 = New System.Windows.Forms.TextBox()
        Me.txt105 = New System.Windows.Forms.TextBox()
        Me.txt104 = New System.Windows.Forms.TextBox()
        Me.txt103 = New System.Windows.Forms.TextBox()
        Me.txt102 = New System.Windows.Forms.TextBox()
        Me.txt101 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.txt096 = New System.Windows.Forms.TextBox()
        Me.txt095 = New System.Windows.Forms.TextBox()
        Me.txt094 = New System.Windows.Forms.TextBox()
        Me.txt093 = New System.Windows.Forms.TextBox()
        Me.txt092 = New System.Windows.Forms.TextBox()
        Me.txt091 = New System.Windows.Forms.TextBox()
        Me.txt086 = New System.Windows.Forms.TextBox()
        Me.txt085 = New System.Windows.Forms.TextBox()
        Me.txt084 = New System.Windows.Forms.TextBox()
        Me.txt083 = New System.Windows.Forms.TextBox()
        Me.txt082 = New System.Windows.Forms.TextBox()
        Me.txt081 = New System.Windows.Forms.TextBox()
        Me.txt076 = New System.Windows.Forms.TextBox()
        Me.txt075 = New System.Windows.Forms.TextBox()
        Me.txt074 = New System.Windows.Forms.TextBox()
        Me.txt073 = New System.Windows.Forms.TextBox()
        Me.txt072 = New System.Windows.Forms.TextBox()
        Me.txt071 = New System.Windows.Forms.TextBox()
        Me.txt066 = New System.Windows.Forms.TextBox()
        Me.txt065 = New System.Windows.Forms.TextBox()
        Me.txt064 = New System.Windows.Forms.TextBox()
        Me.txt063 = New System.Windows.Forms.TextBox()
        Me.txt062 = New System.Windows.Forms.TextBox()
        Me.txt061 = New System.Windows.Forms.TextBox()
        Me.Gr2 = New System.Windows.Forms.GroupBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.txt211 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.s016 = New System.Windows.Forms.TextBox()
        Me.s015 = New System.Windows.Forms.TextBox()
        Me.s014 = New System.Windows.Forms.TextBox()
        Me.s013 = New System.Windows.Forms.TextBox()
        Me.s012 = New System.Windows.Forms.TextBox()
        Me.s011 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.txt214 = New System.Windows.Forms.TextBox()
        Me.txt213 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.txt212 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.txt205 = New System.Windows.Forms.TextBox()
        Me.txt204 = New System.Windows.Forms.TextBox()
        Me.txt203 = New System.Windows.Forms.TextBox()
        Me.txt202 = New System.Windows.Forms.TextBox()
        Me.txt201 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.txt195 = New System.Windows.Forms.TextBox()
        Me.txt194 = New System.Windows.Forms.TextBox()
        Me.txt193 = New System.Windows.Forms.TextBox()
        Me.txt192 = New System.Windows.Forms.TextBox()
        Me.txt191 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.txt185 = New System.Windows.Forms.TextBox()
        Me.txt184 = New System.Windows.Forms.TextBox()
        Me.txt183 = New System.Windows.Forms.TextBox()
        Me.txt182 = New System.Windows.Forms.TextBox()
        Me.txt181 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.txt175 = New System.Windows.Forms.TextBox()
        Me.txt174 = New System.Windows.Forms.TextBox()
        Me.txt173 = New System.Windows.Forms.TextBox()
        Me.txt172 = New System.Windows.Forms.TextBox()
        Me.txt171 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.txt165 = New System.Windows.Forms.TextBox()
        Me.txt164 = New System.Windows.Forms.TextBox()
        Me.txt163 = New System.Windows.Forms.TextBox()
        Me.txt162 = New System.Windows.Forms.TextBox()
        Me.txt161 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Gr0 = New System.Windows.Forms.GroupBox()
        Me.txt225 = New System.Windows.Forms.TextBox()
        Me.txt226 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt222 = New System.Windows.Forms.TextBox()
        Me.txt223 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt221 = New System.Windows.Forms.TextBox()
        Me.txt224 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sVZ = New System.Windows.Forms.TextBox()
        Me.sPDFO = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelSPR = New System.Windows.Forms.Panel()
        Me.lstSPR = New System.Windows.Forms.ListBox()
        Me.lblSPR = New System.Windows.Forms.Label()
        Me.chkLIQ = New System.Windows.Forms.CheckBox()
        Me.txt005 = New System.Windows.Forms.TextBox()
        Me.Gr1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Gr3.SuspendLayout()
        Me.Gr2.SuspendLayout()
        Me.Gr0.SuspendLayout()
        Me.PanelSPR.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTin.Location = New System.Drawing.Point(12, 3)
        Me.lblTin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 2
        Me.lblTin.Text = "TIN - NAME"
        '
        'Gr1
        '
        Me.Gr1.Controls.Add(Me.txt051)
        Me.Gr1.Controls.Add(Me.txt057)
        Me.Gr1.Controls.Add(Me.txt056)
        Me.Gr1.Controls.Add(Me.txt055)
        Me.Gr1.Controls.Add(Me.txt054)
        Me.Gr1.Controls.Add(Me.txt053)
        Me.Gr1.Controls.Add(Me.txt052)
        Me.Gr1.Controls.Add(Me.s001)
        Me.Gr1.Controls.Add(Me.TextBox24)
        Me.Gr1.Controls.Add(Me.txt041)
        Me.Gr1.Controls.Add(Me.txt031)
        Me.Gr1.Controls.Add(Me.txt021)
        Me.Gr1.Controls.Add(Me.txt011)
        Me.Gr1.Controls.Add(Me.Label7)
        Me.Gr1.Controls.Add(Me.txt004)
        Me.Gr1.Controls.Add(Me.Label4)
        Me.Gr1.Controls.Add(Me.Label5)
        Me.Gr1.Controls.Add(Me.txt003)
        Me.Gr1.Controls.Add(Me.txt002)
        Me.Gr1.Controls.Add(Me.Label3)
        Me.Gr1.Controls.Add(Me.txt001)
        Me.Gr1.Controls.Add(Me.s002)
        Me.Gr1.Controls.Add(Me.Nm15)
        Me.Gr1.Controls.Add(Me.Nm16)
        Me.Gr1.Controls.Add(Me.Nm14)
        Me.Gr1.Controls.Add(Me.Nm13)
        Me.Gr1.Controls.Add(Me.Nm12)
        Me.Gr1.Controls.Add(Me.Nm11)
        Me.Gr1.Controls.Add(Me.txt047)
        Me.Gr1.Controls.Add(Me.txt046)
        Me.Gr1.Controls.Add(Me.txt045)
        Me.Gr1.Controls.Add(Me.txt044)
        Me.Gr1.Controls.Add(Me.txt043)
        Me.Gr1.Controls.Add(Me.txt042)
        Me.Gr1.Controls.Add(Me.s007)
        Me.Gr1.Controls.Add(Me.s006)
        Me.Gr1.Controls.Add(Me.s005)
        Me.Gr1.Controls.Add(Me.s004)
        Me.Gr1.Controls.Add(Me.s003)
        Me.Gr1.Controls.Add(Me.txt037)
        Me.Gr1.Controls.Add(Me.txt036)
        Me.Gr1.Controls.Add(Me.txt035)
        Me.Gr1.Controls.Add(Me.txt034)
        Me.Gr1.Controls.Add(Me.txt033)
        Me.Gr1.Controls.Add(Me.txt032)
        Me.Gr1.Controls.Add(Me.txt027)
        Me.Gr1.Controls.Add(Me.txt026)
        Me.Gr1.Controls.Add(Me.txt025)
        Me.Gr1.Controls.Add(Me.txt024)
        Me.Gr1.Controls.Add(Me.txt023)
        Me.Gr1.Controls.Add(Me.txt022)
        Me.Gr1.Controls.Add(Me.txt017)
        Me.Gr1.Controls.Add(Me.txt016)
        Me.Gr1.Controls.Add(Me.txt015)
        Me.Gr1.Controls.Add(Me.txt014)
        Me.Gr1.Controls.Add(Me.txt013)
        Me.Gr1.Controls.Add(Me.txt012)
        Me.Gr1.Controls.Add(Me.Nm17)
        Me.Gr1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr1.Location = New System.Drawing.Point(12, 20)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Size = New System.Drawing.Size(640, 290)
        Me.Gr1.TabIndex = 3
        Me.Gr1.TabStop = False
        Me.Gr1.Text = "Доходи від підприємницької діяльності по КВЕД"
        '
        'txt051
        '
        Me.txt051.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt051.Location = New System.Drawing.Point(5, 146)
        Me.txt051.Name = "txt051"
        Me.txt051.Size = New System.Drawing.Size(40, 23)
        Me.txt051.TabIndex = 153
        Me.txt051.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt051.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt057
        '
        Me.txt057.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt057.Location = New System.Drawing.Point(520, 146)
        Me.txt057.Name = "txt057"
        Me.txt057.ReadOnly = True
        Me.txt057.Size = New System.Drawing.Size(115, 23)
        Me.txt057.TabIndex = 152
        Me.txt057.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt057.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt056
        '
        Me.txt056.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt056.Location = New System.Drawing.Point(415, 146)
        Me.txt056.Name = "txt056"
        Me.txt056.Size = New System.Drawing.Size(105, 23)
        Me.txt056.TabIndex = 151
        Me.txt056.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt056.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt055
        '
        Me.txt055.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt055.Location = New System.Drawing.Point(310, 146)
        Me.txt055.Name = "txt055"
        Me.txt055.Size = New System.Drawing.Size(105, 23)
        Me.txt055.TabIndex = 150
        Me.txt055.Tag = "Витрати на оплату праці"
        Me.txt055.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt054
        '
        Me.txt054.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt054.Location = New System.Drawing.Point(205, 146)
        Me.txt054.Name = "txt054"
        Me.txt054.Size = New System.Drawing.Size(105, 23)
        Me.txt054.TabIndex = 149
        Me.txt054.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt054.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt053
        '
        Me.txt053.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt053.Location = New System.Drawing.Point(100, 146)
        Me.txt053.Name = "txt053"
        Me.txt053.Size = New System.Drawing.Size(105, 23)
        Me.txt053.TabIndex = 148
        Me.txt053.Tag = "Загальна сума доходу"
        Me.txt053.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt052
        '
        Me.txt052.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt052.Location = New System.Drawing.Point(45, 146)
        Me.txt052.Name = "txt052"
        Me.txt052.Size = New System.Drawing.Size(55, 23)
        Me.txt052.TabIndex = 147
        Me.txt052.Tag = "Код виду економічної діяльності"
        Me.txt052.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's001
        '
        Me.s001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s001.Location = New System.Drawing.Point(5, 169)
        Me.s001.Name = "s001"
        Me.s001.ReadOnly = True
        Me.s001.Size = New System.Drawing.Size(40, 23)
        Me.s001.TabIndex = 145
        Me.s001.Tag = ""
        Me.s001.Text = "x"
        Me.s001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(5, 18)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(40, 36)
        Me.TextBox24.TabIndex = 146
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "кате-горія"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt041
        '
        Me.txt041.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt041.Location = New System.Drawing.Point(5, 123)
        Me.txt041.Name = "txt041"
        Me.txt041.Size = New System.Drawing.Size(40, 23)
        Me.txt041.TabIndex = 144
        Me.txt041.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt041.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt031
        '
        Me.txt031.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt031.Location = New System.Drawing.Point(5, 100)
        Me.txt031.Name = "txt031"
        Me.txt031.Size = New System.Drawing.Size(40, 23)
        Me.txt031.TabIndex = 143
        Me.txt031.Tag = "КВЕДКатегорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt031.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt021
        '
        Me.txt021.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt021.Location = New System.Drawing.Point(5, 77)
        Me.txt021.Name = "txt021"
        Me.txt021.Size = New System.Drawing.Size(40, 23)
        Me.txt021.TabIndex = 142
        Me.txt021.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt021.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt011
        '
        Me.txt011.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt011.Location = New System.Drawing.Point(5, 54)
        Me.txt011.Name = "txt011"
        Me.txt011.Size = New System.Drawing.Size(40, 23)
        Me.txt011.TabIndex = 141
        Me.txt011.Tag = "Категорія незалежної діяльності (для ФОП не заповнюється)"
        Me.txt011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(10, 266)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(386, 17)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Сума військового збору, що підлягає сплаті"
        '
        'txt004
        '
        Me.txt004.BackColor = System.Drawing.SystemColors.Control
        Me.txt004.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt004.Location = New System.Drawing.Point(520, 262)
        Me.txt004.Name = "txt004"
        Me.txt004.ReadOnly = True
        Me.txt004.Size = New System.Drawing.Size(115, 23)
        Me.txt004.TabIndex = 45
        Me.txt004.Tag = "Військовий збір від господарської діяльності (без інших доходів)"
        Me.txt004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 243)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(458, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Залишок суми ПДФО до сплати (+) або повернення (-)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 220)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(431, 17)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Сума сплачених протягом року авансових платежів"
        '
        'txt003
        '
        Me.txt003.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt003.Location = New System.Drawing.Point(520, 239)
        Me.txt003.Name = "txt003"
        Me.txt003.ReadOnly = True
        Me.txt003.Size = New System.Drawing.Size(115, 23)
        Me.txt003.TabIndex = 44
        Me.txt003.Tag = "ПДФО від господарської діяльності (без інших доходів)"
        Me.txt003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt002
        '
        Me.txt002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt002.Location = New System.Drawing.Point(520, 216)
        Me.txt002.Name = "txt002"
        Me.txt002.Size = New System.Drawing.Size(115, 23)
        Me.txt002.TabIndex = 43
        Me.txt002.Tag = "Сума здійснених протягом року авансових внесків"
        Me.txt002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(485, 17)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Сума податку на доходи фізичних осіб до сплати за рік"
        '
        'txt001
        '
        Me.txt001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt001.Location = New System.Drawing.Point(520, 193)
        Me.txt001.Name = "txt001"
        Me.txt001.ReadOnly = True
        Me.txt001.Size = New System.Drawing.Size(115, 23)
        Me.txt001.TabIndex = 42
        Me.txt001.Tag = "Сума ПДФО за рік"
        Me.txt001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's002
        '
        Me.s002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s002.Location = New System.Drawing.Point(45, 169)
        Me.s002.Name = "s002"
        Me.s002.ReadOnly = True
        Me.s002.Size = New System.Drawing.Size(55, 23)
        Me.s002.TabIndex = 25
        Me.s002.Tag = ""
        Me.s002.Text = "x"
        Me.s002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm15
        '
        Me.Nm15.Enabled = False
        Me.Nm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm15.Location = New System.Drawing.Point(415, 36)
        Me.Nm15.Multiline = True
        Me.Nm15.Name = "Nm15"
        Me.Nm15.Size = New System.Drawing.Size(105, 18)
        Me.Nm15.TabIndex = 34
        Me.Nm15.Tag = ""
        Me.Nm15.Text = "інші витрати"
        Me.Nm15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm16
        '
        Me.Nm16.Enabled = False
        Me.Nm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm16.Location = New System.Drawing.Point(520, 18)
        Me.Nm16.Multiline = True
        Me.Nm16.Name = "Nm16"
        Me.Nm16.ReadOnly = True
        Me.Nm16.Size = New System.Drawing.Size(115, 36)
        Me.Nm16.TabIndex = 35
        Me.Nm16.Tag = ""
        Me.Nm16.Text = "Сума чистого оподат- ковуваного доходу"
        Me.Nm16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm14
        '
        Me.Nm14.Enabled = False
        Me.Nm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm14.Location = New System.Drawing.Point(310, 36)
        Me.Nm14.Multiline = True
        Me.Nm14.Name = "Nm14"
        Me.Nm14.Size = New System.Drawing.Size(105, 18)
        Me.Nm14.TabIndex = 33
        Me.Nm14.Tag = ""
        Me.Nm14.Text = "оплата праці"
        Me.Nm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm13
        '
        Me.Nm13.Enabled = False
        Me.Nm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm13.Location = New System.Drawing.Point(205, 36)
        Me.Nm13.Multiline = True
        Me.Nm13.Name = "Nm13"
        Me.Nm13.Size = New System.Drawing.Size(105, 18)
        Me.Nm13.TabIndex = 32
        Me.Nm13.Tag = ""
        Me.Nm13.Text = "придбання товару"
        Me.Nm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm12
        '
        Me.Nm12.Enabled = False
        Me.Nm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm12.Location = New System.Drawing.Point(100, 18)
        Me.Nm12.Multiline = True
        Me.Nm12.Name = "Nm12"
        Me.Nm12.Size = New System.Drawing.Size(105, 36)
        Me.Nm12.TabIndex = 31
        Me.Nm12.Tag = ""
        Me.Nm12.Text = "Загальна сума доходу"
        Me.Nm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm11
        '
        Me.Nm11.Enabled = False
        Me.Nm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm11.Location = New System.Drawing.Point(45, 18)
        Me.Nm11.Multiline = True
        Me.Nm11.Name = "Nm11"
        Me.Nm11.Size = New System.Drawing.Size(55, 36)
        Me.Nm11.TabIndex = 30
        Me.Nm11.Tag = ""
        Me.Nm11.Text = "КВЕД"
        Me.Nm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt047
        '
        Me.txt047.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt047.Location = New System.Drawing.Point(520, 123)
        Me.txt047.Name = "txt047"
        Me.txt047.ReadOnly = True
        Me.txt047.Size = New System.Drawing.Size(115, 23)
        Me.txt047.TabIndex = 24
        Me.txt047.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt047.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt046
        '
        Me.txt046.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt046.Location = New System.Drawing.Point(415, 123)
        Me.txt046.Name = "txt046"
        Me.txt046.Size = New System.Drawing.Size(105, 23)
        Me.txt046.TabIndex = 23
        Me.txt046.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt046.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt045
        '
        Me.txt045.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt045.Location = New System.Drawing.Point(310, 123)
        Me.txt045.Name = "txt045"
        Me.txt045.Size = New System.Drawing.Size(105, 23)
        Me.txt045.TabIndex = 22
        Me.txt045.Tag = "Витрати на оплату праці"
        Me.txt045.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt044
        '
        Me.txt044.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt044.Location = New System.Drawing.Point(205, 123)
        Me.txt044.Name = "txt044"
        Me.txt044.Size = New System.Drawing.Size(105, 23)
        Me.txt044.TabIndex = 21
        Me.txt044.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt044.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt043
        '
        Me.txt043.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt043.Location = New System.Drawing.Point(100, 123)
        Me.txt043.Name = "txt043"
        Me.txt043.Size = New System.Drawing.Size(105, 23)
        Me.txt043.TabIndex = 20
        Me.txt043.Tag = "Загальна сума доходу"
        Me.txt043.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt042
        '
        Me.txt042.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt042.Location = New System.Drawing.Point(45, 123)
        Me.txt042.Name = "txt042"
        Me.txt042.Size = New System.Drawing.Size(55, 23)
        Me.txt042.TabIndex = 19
        Me.txt042.Tag = "Код виду економічної діяльності"
        Me.txt042.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's007
        '
        Me.s007.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s007.Location = New System.Drawing.Point(520, 169)
        Me.s007.Name = "s007"
        Me.s007.ReadOnly = True
        Me.s007.Size = New System.Drawing.Size(115, 23)
        Me.s007.TabIndex = 30
        Me.s007.Tag = "Сума чистого оподатковуваного доходу"
        Me.s007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's006
        '
        Me.s006.BackColor = System.Drawing.SystemColors.Control
        Me.s006.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s006.Location = New System.Drawing.Point(415, 169)
        Me.s006.Name = "s006"
        Me.s006.ReadOnly = True
        Me.s006.Size = New System.Drawing.Size(105, 23)
        Me.s006.TabIndex = 29
        Me.s006.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.s006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's005
        '
        Me.s005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s005.Location = New System.Drawing.Point(310, 169)
        Me.s005.Name = "s005"
        Me.s005.ReadOnly = True
        Me.s005.Size = New System.Drawing.Size(105, 23)
        Me.s005.TabIndex = 28
        Me.s005.Tag = "Витрати на оплату праці"
        Me.s005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's004
        '
        Me.s004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s004.Location = New System.Drawing.Point(205, 169)
        Me.s004.Name = "s004"
        Me.s004.ReadOnly = True
        Me.s004.Size = New System.Drawing.Size(105, 23)
        Me.s004.TabIndex = 27
        Me.s004.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.s004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's003
        '
        Me.s003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s003.Location = New System.Drawing.Point(100, 169)
        Me.s003.Name = "s003"
        Me.s003.ReadOnly = True
        Me.s003.Size = New System.Drawing.Size(105, 23)
        Me.s003.TabIndex = 26
        Me.s003.Tag = "Загальна сума доходу"
        Me.s003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt037
        '
        Me.txt037.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt037.Location = New System.Drawing.Point(520, 100)
        Me.txt037.Name = "txt037"
        Me.txt037.ReadOnly = True
        Me.txt037.Size = New System.Drawing.Size(115, 23)
        Me.txt037.TabIndex = 18
        Me.txt037.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt037.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt036
        '
        Me.txt036.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt036.Location = New System.Drawing.Point(415, 100)
        Me.txt036.Name = "txt036"
        Me.txt036.Size = New System.Drawing.Size(105, 23)
        Me.txt036.TabIndex = 17
        Me.txt036.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt036.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt035
        '
        Me.txt035.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt035.Location = New System.Drawing.Point(310, 100)
        Me.txt035.Name = "txt035"
        Me.txt035.Size = New System.Drawing.Size(105, 23)
        Me.txt035.TabIndex = 16
        Me.txt035.Tag = "Витрати на оплату праці"
        Me.txt035.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt034
        '
        Me.txt034.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt034.Location = New System.Drawing.Point(205, 100)
        Me.txt034.Name = "txt034"
        Me.txt034.Size = New System.Drawing.Size(105, 23)
        Me.txt034.TabIndex = 15
        Me.txt034.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt034.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt033
        '
        Me.txt033.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt033.Location = New System.Drawing.Point(100, 100)
        Me.txt033.Name = "txt033"
        Me.txt033.Size = New System.Drawing.Size(105, 23)
        Me.txt033.TabIndex = 14
        Me.txt033.Tag = "Загальна сума доходу"
        Me.txt033.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt032
        '
        Me.txt032.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt032.Location = New System.Drawing.Point(45, 100)
        Me.txt032.Name = "txt032"
        Me.txt032.Size = New System.Drawing.Size(55, 23)
        Me.txt032.TabIndex = 13
        Me.txt032.Tag = "Код виду економічної діяльності"
        Me.txt032.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt027
        '
        Me.txt027.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt027.Location = New System.Drawing.Point(520, 77)
        Me.txt027.Name = "txt027"
        Me.txt027.ReadOnly = True
        Me.txt027.Size = New System.Drawing.Size(115, 23)
        Me.txt027.TabIndex = 12
        Me.txt027.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt027.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt026
        '
        Me.txt026.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt026.Location = New System.Drawing.Point(415, 77)
        Me.txt026.Name = "txt026"
        Me.txt026.Size = New System.Drawing.Size(105, 23)
        Me.txt026.TabIndex = 11
        Me.txt026.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt026.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt025
        '
        Me.txt025.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt025.Location = New System.Drawing.Point(310, 77)
        Me.txt025.Name = "txt025"
        Me.txt025.Size = New System.Drawing.Size(105, 23)
        Me.txt025.TabIndex = 10
        Me.txt025.Tag = "Витрати на оплату праці"
        Me.txt025.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt024
        '
        Me.txt024.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt024.Location = New System.Drawing.Point(205, 77)
        Me.txt024.Name = "txt024"
        Me.txt024.Size = New System.Drawing.Size(105, 23)
        Me.txt024.TabIndex = 9
        Me.txt024.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt024.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt023
        '
        Me.txt023.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt023.Location = New System.Drawing.Point(100, 77)
        Me.txt023.Name = "txt023"
        Me.txt023.Size = New System.Drawing.Size(105, 23)
        Me.txt023.TabIndex = 8
        Me.txt023.Tag = "Загальна сума доходу"
        Me.txt023.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt022
        '
        Me.txt022.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt022.Location = New System.Drawing.Point(45, 77)
        Me.txt022.Name = "txt022"
        Me.txt022.Size = New System.Drawing.Size(55, 23)
        Me.txt022.TabIndex = 7
        Me.txt022.Tag = "Код виду економічної діяльності"
        Me.txt022.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt017
        '
        Me.txt017.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt017.Location = New System.Drawing.Point(520, 54)
        Me.txt017.Name = "txt017"
        Me.txt017.ReadOnly = True
        Me.txt017.Size = New System.Drawing.Size(115, 23)
        Me.txt017.TabIndex = 6
        Me.txt017.Tag = "Сума чистого оподатковуваного доходу"
        Me.txt017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt016
        '
        Me.txt016.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt016.Location = New System.Drawing.Point(415, 54)
        Me.txt016.Name = "txt016"
        Me.txt016.Size = New System.Drawing.Size(105, 23)
        Me.txt016.TabIndex = 5
        Me.txt016.Tag = "Інші витрати, включаючи вартість робіт, послуг"
        Me.txt016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt015
        '
        Me.txt015.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt015.Location = New System.Drawing.Point(310, 54)
        Me.txt015.Name = "txt015"
        Me.txt015.Size = New System.Drawing.Size(105, 23)
        Me.txt015.TabIndex = 4
        Me.txt015.Tag = "Витрати на оплату праці"
        Me.txt015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt014
        '
        Me.txt014.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt014.Location = New System.Drawing.Point(205, 54)
        Me.txt014.Name = "txt014"
        Me.txt014.Size = New System.Drawing.Size(105, 23)
        Me.txt014.TabIndex = 3
        Me.txt014.Tag = "Витрати на придбання товарно-матеріальних цінностей"
        Me.txt014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt013
        '
        Me.txt013.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt013.Location = New System.Drawing.Point(100, 54)
        Me.txt013.Name = "txt013"
        Me.txt013.Size = New System.Drawing.Size(105, 23)
        Me.txt013.TabIndex = 2
        Me.txt013.Tag = "Загальна сума доходу"
        Me.txt013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt012
        '
        Me.txt012.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt012.Location = New System.Drawing.Point(45, 54)
        Me.txt012.Name = "txt012"
        Me.txt012.Size = New System.Drawing.Size(55, 23)
        Me.txt012.TabIndex = 1
        Me.txt012.Tag = "Код виду економічної діяльності"
        Me.txt012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nm17
        '
        Me.Nm17.Enabled = False
        Me.Nm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm17.Location = New System.Drawing.Point(205, 18)
        Me.Nm17.Multiline = True
        Me.Nm17.Name = "Nm17"
        Me.Nm17.Size = New System.Drawing.Size(315, 18)
        Me.Nm17.TabIndex = 36
        Me.Nm17.Tag = ""
        Me.Nm17.Text = "Документально підтверджені витрати"
        Me.Nm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(14, 370)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(174, 370)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 30)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(334, 370)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 30)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(494, 370)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(158, 30)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 482)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(664, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 17)
        Me.ToolStripStatusLabel1.Text = "..."
        '
        'cmbTabl
        '
        Me.cmbTabl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTabl.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbTabl.FormattingEnabled = True
        Me.cmbTabl.Items.AddRange(New Object() {"Доходи по КВЕД", " Інші  доходи", "     Майно"})
        Me.cmbTabl.Location = New System.Drawing.Point(494, 315)
        Me.cmbTabl.Name = "cmbTabl"
        Me.cmbTabl.Size = New System.Drawing.Size(158, 26)
        Me.cmbTabl.TabIndex = 106
        Me.cmbTabl.TabStop = False
        '
        'Gr3
        '
        Me.Gr3.Controls.Add(Me.txt156)
        Me.Gr3.Controls.Add(Me.txt155)
        Me.Gr3.Controls.Add(Me.txt154)
        Me.Gr3.Controls.Add(Me.txt153)
        Me.Gr3.Controls.Add(Me.txt152)
        Me.Gr3.Controls.Add(Me.txt151)
        Me.Gr3.Controls.Add(Me.txt146)
        Me.Gr3.Controls.Add(Me.txt145)
        Me.Gr3.Controls.Add(Me.txt144)
        Me.Gr3.Controls.Add(Me.txt143)
        Me.Gr3.Controls.Add(Me.txt142)
        Me.Gr3.Controls.Add(Me.txt141)
        Me.Gr3.Controls.Add(Me.txt136)
        Me.Gr3.Controls.Add(Me.txt135)
        Me.Gr3.Controls.Add(Me.txt134)
        Me.Gr3.Controls.Add(Me.txt133)
        Me.Gr3.Controls.Add(Me.txt132)
        Me.Gr3.Controls.Add(Me.txt131)
        Me.Gr3.Controls.Add(Me.txt126)
        Me.Gr3.Controls.Add(Me.txt125)
        Me.Gr3.Controls.Add(Me.txt124)
        Me.Gr3.Controls.Add(Me.txt123)
        Me.Gr3.Controls.Add(Me.txt122)
        Me.Gr3.Controls.Add(Me.txt121)
        Me.Gr3.Controls.Add(Me.txt116)
        Me.Gr3.Controls.Add(Me.txt115)
        Me.Gr3.Controls.Add(Me.txt114)
        Me.Gr3.Controls.Add(Me.txt113)
        Me.Gr3.Controls.Add(Me.txt112)
        Me.Gr3.Controls.Add(Me.txt111)
        Me.Gr3.Controls.Add(Me.txt106)
        Me.Gr3.Controls.Add(Me.txt105)
        Me.Gr3.Controls.Add(Me.txt104)
        Me.Gr3.Controls.Add(Me.txt103)
        Me.Gr3.Controls.Add(Me.txt102)
        Me.Gr3.Controls.Add(Me.txt101)
        Me.Gr3.Controls.Add(Me.TextBox4)
        Me.Gr3.Controls.Add(Me.TextBox5)
        Me.Gr3.Controls.Add(Me.TextBox8)
        Me.Gr3.Controls.Add(Me.TextBox9)
        Me.Gr3.Controls.Add(Me.TextBox10)
        Me.Gr3.Controls.Add(Me.TextBox11)
        Me.Gr3.Controls.Add(Me.txt096)
        Me.Gr3.Controls.Add(Me.txt095)
        Me.Gr3.Controls.Add(Me.txt094)
        Me.Gr3.Controls.Add(Me.txt093)
        Me.Gr3.Controls.Add(Me.txt092)
        Me.Gr3.Controls.Add(Me.txt091)
        Me.Gr3.Controls.Add(Me.txt086)
        Me.Gr3.Controls.Add(Me.txt085)
        Me.Gr3.Controls.Add(Me.txt084)
        Me.Gr3.Controls.Add(Me.txt083)
        Me.Gr3.Controls.Add(Me.txt082)
        Me.Gr3.Controls.Add(Me.txt081)
        Me.Gr3.Controls.Add(Me.txt076)
        Me.Gr3.Controls.Add(Me.txt075)
        Me.Gr3.Controls.Add(Me.txt074)
        Me.Gr3.Controls.Add(Me.txt073)
        Me.Gr3.Controls.Add(Me.txt072)
        Me.Gr3.Controls.Add(Me.txt071)
        Me.Gr3.Controls.Add(Me.txt066)
        Me.Gr3.Controls.Add(Me.txt065)
        Me.Gr3.Controls.Add(Me.txt064)
        Me.Gr3.Controls.Add(Me.txt063)
        Me.Gr3.Controls.Add(Me.txt062)
        Me.Gr3.Controls.Add(Me.txt061)
        Me.Gr3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr3.Location = New System.Drawing.Point(12, 20)
        Me.Gr3.Name = "Gr3"
        Me.Gr3.Size = New System.Drawing.Size(640, 290)
        Me.Gr3.TabIndex = 107
        Me.Gr3.TabStop = False
        Me.Gr3.Text = "Інформація про майно (рухоме та нерухоме)"
        '
        'txt156
        '
        Me.txt156.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt156.Location = New System.Drawing.Point(537, 261)
        Me.txt156.Name = "txt156"
        Me.txt156.Size = New System.Drawing.Size(98, 23)
        Me.txt156.TabIndex = 71
        Me.txt156.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt155
        '
        Me.txt155.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt155.Location = New System.Drawing.Point(450, 261)
        Me.txt155.Name = "txt155"
        Me.txt155.Size = New System.Drawing.Size(87, 23)
        Me.txt155.TabIndex = 70
        Me.txt155.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt154
        '
        Me.txt154.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt154.Location = New System.Drawing.Point(360, 261)
        Me.txt154.Name = "txt154"
        Me.txt154.Size = New System.Drawing.Size(90, 23)
        Me.txt154.TabIndex = 69
        Me.txt154.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt153
        '
        Me.txt153.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt153.Location = New System.Drawing.Point(290, 261)
        Me.txt153.Name = "txt153"
        Me.txt153.Size = New System.Drawing.Size(70, 23)
        Me.txt153.TabIndex = 68
        Me.txt153.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt152
        '
        Me.txt152.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt152.Location = New System.Drawing.Point(60, 261)
        Me.txt152.Name = "txt152"
        Me.txt152.Size = New System.Drawing.Size(230, 23)
        Me.txt152.TabIndex = 67
        Me.txt152.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt151
        '
        Me.txt151.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt151.Location = New System.Drawing.Point(5, 261)
        Me.txt151.Name = "txt151"
        Me.txt151.Size = New System.Drawing.Size(55, 23)
        Me.txt151.TabIndex = 66
        Me.txt151.Tag = "Категорія об’єкта"
        Me.txt151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt146
        '
        Me.txt146.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt146.Location = New System.Drawing.Point(537, 238)
        Me.txt146.Name = "txt146"
        Me.txt146.Size = New System.Drawing.Size(98, 23)
        Me.txt146.TabIndex = 65
        Me.txt146.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt145
        '
        Me.txt145.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt145.Location = New System.Drawing.Point(450, 238)
        Me.txt145.Name = "txt145"
        Me.txt145.Size = New System.Drawing.Size(87, 23)
        Me.txt145.TabIndex = 64
        Me.txt145.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt144
        '
        Me.txt144.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt144.Location = New System.Drawing.Point(360, 238)
        Me.txt144.Name = "txt144"
        Me.txt144.Size = New System.Drawing.Size(90, 23)
        Me.txt144.TabIndex = 63
        Me.txt144.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt143
        '
        Me.txt143.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt143.Location = New System.Drawing.Point(290, 238)
        Me.txt143.Name = "txt143"
        Me.txt143.Size = New System.Drawing.Size(70, 23)
        Me.txt143.TabIndex = 62
        Me.txt143.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt142
        '
        Me.txt142.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt142.Location = New System.Drawing.Point(60, 238)
        Me.txt142.Name = "txt142"
        Me.txt142.Size = New System.Drawing.Size(230, 23)
        Me.txt142.TabIndex = 61
        Me.txt142.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt141
        '
        Me.txt141.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt141.Location = New System.Drawing.Point(5, 238)
        Me.txt141.Name = "txt141"
        Me.txt141.Size = New System.Drawing.Size(55, 23)
        Me.txt141.TabIndex = 60
        Me.txt141.Tag = "Категорія об’єкта"
        Me.txt141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt136
        '
        Me.txt136.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt136.Location = New System.Drawing.Point(537, 215)
        Me.txt136.Name = "txt136"
        Me.txt136.Size = New System.Drawing.Size(98, 23)
        Me.txt136.TabIndex = 59
        Me.txt136.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt135
        '
        Me.txt135.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt135.Location = New System.Drawing.Point(450, 215)
        Me.txt135.Name = "txt135"
        Me.txt135.Size = New System.Drawing.Size(87, 23)
        Me.txt135.TabIndex = 58
        Me.txt135.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt134
        '
        Me.txt134.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt134.Location = New System.Drawing.Point(360, 215)
        Me.txt134.Name = "txt134"
        Me.txt134.Size = New System.Drawing.Size(90, 23)
        Me.txt134.TabIndex = 57
        Me.txt134.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt133
        '
        Me.txt133.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt133.Location = New System.Drawing.Point(290, 215)
        Me.txt133.Name = "txt133"
        Me.txt133.Size = New System.Drawing.Size(70, 23)
        Me.txt133.TabIndex = 56
        Me.txt133.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt132
        '
        Me.txt132.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt132.Location = New System.Drawing.Point(60, 215)
        Me.txt132.Name = "txt132"
        Me.txt132.Size = New System.Drawing.Size(230, 23)
        Me.txt132.TabIndex = 55
        Me.txt132.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt131
        '
        Me.txt131.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt131.Location = New System.Drawing.Point(5, 215)
        Me.txt131.Name = "txt131"
        Me.txt131.Size = New System.Drawing.Size(55, 23)
        Me.txt131.TabIndex = 54
        Me.txt131.Tag = "Категорія об’єкта"
        Me.txt131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt126
        '
        Me.txt126.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt126.Location = New System.Drawing.Point(537, 192)
        Me.txt126.Name = "txt126"
        Me.txt126.Size = New System.Drawing.Size(98, 23)
        Me.txt126.TabIndex = 53
        Me.txt126.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt125
        '
        Me.txt125.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt125.Location = New System.Drawing.Point(450, 192)
        Me.txt125.Name = "txt125"
        Me.txt125.Size = New System.Drawing.Size(87, 23)
        Me.txt125.TabIndex = 52
        Me.txt125.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt124
        '
        Me.txt124.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt124.Location = New System.Drawing.Point(360, 192)
        Me.txt124.Name = "txt124"
        Me.txt124.Size = New System.Drawing.Size(90, 23)
        Me.txt124.TabIndex = 51
        Me.txt124.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt123
        '
        Me.txt123.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt123.Location = New System.Drawing.Point(290, 192)
        Me.txt123.Name = "txt123"
        Me.txt123.Size = New System.Drawing.Size(70, 23)
        Me.txt123.TabIndex = 50
        Me.txt123.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt122
        '
        Me.txt122.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt122.Location = New System.Drawing.Point(60, 192)
        Me.txt122.Name = "txt122"
        Me.txt122.Size = New System.Drawing.Size(230, 23)
        Me.txt122.TabIndex = 49
        Me.txt122.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt121
        '
        Me.txt121.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt121.Location = New System.Drawing.Point(5, 192)
        Me.txt121.Name = "txt121"
        Me.txt121.Size = New System.Drawing.Size(55, 23)
        Me.txt121.TabIndex = 48
        Me.txt121.Tag = "Категорія об’єкта"
        Me.txt121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt116
        '
        Me.txt116.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt116.Location = New System.Drawing.Point(537, 169)
        Me.txt116.Name = "txt116"
        Me.txt116.Size = New System.Drawing.Size(98, 23)
        Me.txt116.TabIndex = 47
        Me.txt116.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt115
        '
        Me.txt115.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt115.Location = New System.Drawing.Point(450, 169)
        Me.txt115.Name = "txt115"
        Me.txt115.Size = New System.Drawing.Size(87, 23)
        Me.txt115.TabIndex = 46
        Me.txt115.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt114
        '
        Me.txt114.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt114.Location = New System.Drawing.Point(360, 169)
        Me.txt114.Name = "txt114"
        Me.txt114.Size = New System.Drawing.Size(90, 23)
        Me.txt114.TabIndex = 45
        Me.txt114.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt113
        '
        Me.txt113.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt113.Location = New System.Drawing.Point(290, 169)
        Me.txt113.Name = "txt113"
        Me.txt113.Size = New System.Drawing.Size(70, 23)
        Me.txt113.TabIndex = 44
        Me.txt113.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt112
        '
        Me.txt112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt112.Location = New System.Drawing.Point(60, 169)
        Me.txt112.Name = "txt112"
        Me.txt112.Size = New System.Drawing.Size(230, 23)
        Me.txt112.TabIndex = 43
        Me.txt112.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt111
        '
        Me.txt111.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt111.Location = New System.Drawing.Point(5, 169)
        Me.txt111.Name = "txt111"
        Me.txt111.Size = New System.Drawing.Size(55, 23)
        Me.txt111.TabIndex = 42
        Me.txt111.Tag = "Категорія об’єкта"
        Me.txt111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt106
        '
        Me.txt106.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt106.Location = New System.Drawing.Point(537, 146)
        Me.txt106.Name = "txt106"
        Me.txt106.Size = New System.Drawing.Size(98, 23)
        Me.txt106.TabIndex = 41
        Me.txt106.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt105
        '
        Me.txt105.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt105.Location = New System.Drawing.Point(450, 146)
        Me.txt105.Name = "txt105"
        Me.txt105.Size = New System.Drawing.Size(87, 23)
        Me.txt105.TabIndex = 40
        Me.txt105.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt104
        '
        Me.txt104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt104.Location = New System.Drawing.Point(360, 146)
        Me.txt104.Name = "txt104"
        Me.txt104.Size = New System.Drawing.Size(90, 23)
        Me.txt104.TabIndex = 39
        Me.txt104.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt103
        '
        Me.txt103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt103.Location = New System.Drawing.Point(290, 146)
        Me.txt103.Name = "txt103"
        Me.txt103.Size = New System.Drawing.Size(70, 23)
        Me.txt103.TabIndex = 38
        Me.txt103.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt102
        '
        Me.txt102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt102.Location = New System.Drawing.Point(60, 146)
        Me.txt102.Name = "txt102"
        Me.txt102.Size = New System.Drawing.Size(230, 23)
        Me.txt102.TabIndex = 37
        Me.txt102.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt101
        '
        Me.txt101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt101.Location = New System.Drawing.Point(5, 146)
        Me.txt101.Name = "txt101"
        Me.txt101.Size = New System.Drawing.Size(55, 23)
        Me.txt101.TabIndex = 36
        Me.txt101.Tag = "Категорія об’єкта"
        Me.txt101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(450, 18)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(87, 36)
        Me.TextBox4.TabIndex = 34
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Частка в загальній площі"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(537, 18)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(98, 36)
        Me.TextBox5.TabIndex = 35
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Надання в оренду" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1 - так; ' ' - ні)"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(360, 18)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(90, 36)
        Me.TextBox8.TabIndex = 33
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Загальна площа" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(кв.м)"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(290, 18)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 36)
        Me.TextBox9.TabIndex = 32
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Рік набуття у власність"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(60, 18)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(230, 36)
        Me.TextBox10.TabIndex = 31
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Місцезнаходження нерухомого" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "або марка (модель) рухомого ма" & _
            "йна"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(5, 18)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(55, 36)
        Me.TextBox11.TabIndex = 30
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Категорія об’єкта"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt096
        '
        Me.txt096.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt096.Location = New System.Drawing.Point(537, 123)
        Me.txt096.Name = "txt096"
        Me.txt096.Size = New System.Drawing.Size(98, 23)
        Me.txt096.TabIndex = 24
        Me.txt096.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt095
        '
        Me.txt095.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt095.Location = New System.Drawing.Point(450, 123)
        Me.txt095.Name = "txt095"
        Me.txt095.Size = New System.Drawing.Size(87, 23)
        Me.txt095.TabIndex = 23
        Me.txt095.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt095.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt094
        '
        Me.txt094.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt094.Location = New System.Drawing.Point(360, 123)
        Me.txt094.Name = "txt094"
        Me.txt094.Size = New System.Drawing.Size(90, 23)
        Me.txt094.TabIndex = 22
        Me.txt094.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt094.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt093
        '
        Me.txt093.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt093.Location = New System.Drawing.Point(290, 123)
        Me.txt093.Name = "txt093"
        Me.txt093.Size = New System.Drawing.Size(70, 23)
        Me.txt093.TabIndex = 21
        Me.txt093.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt092
        '
        Me.txt092.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt092.Location = New System.Drawing.Point(60, 123)
        Me.txt092.Name = "txt092"
        Me.txt092.Size = New System.Drawing.Size(230, 23)
        Me.txt092.TabIndex = 20
        Me.txt092.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt091
        '
        Me.txt091.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt091.Location = New System.Drawing.Point(5, 123)
        Me.txt091.Name = "txt091"
        Me.txt091.Size = New System.Drawing.Size(55, 23)
        Me.txt091.TabIndex = 19
        Me.txt091.Tag = "Категорія об’єкта"
        Me.txt091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt086
        '
        Me.txt086.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt086.Location = New System.Drawing.Point(537, 100)
        Me.txt086.Name = "txt086"
        Me.txt086.Size = New System.Drawing.Size(98, 23)
        Me.txt086.TabIndex = 18
        Me.txt086.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt086.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt085
        '
        Me.txt085.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt085.Location = New System.Drawing.Point(450, 100)
        Me.txt085.Name = "txt085"
        Me.txt085.Size = New System.Drawing.Size(87, 23)
        Me.txt085.TabIndex = 17
        Me.txt085.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt085.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt084
        '
        Me.txt084.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt084.Location = New System.Drawing.Point(360, 100)
        Me.txt084.Name = "txt084"
        Me.txt084.Size = New System.Drawing.Size(90, 23)
        Me.txt084.TabIndex = 16
        Me.txt084.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt084.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt083
        '
        Me.txt083.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt083.Location = New System.Drawing.Point(290, 100)
        Me.txt083.Name = "txt083"
        Me.txt083.Size = New System.Drawing.Size(70, 23)
        Me.txt083.TabIndex = 15
        Me.txt083.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt082
        '
        Me.txt082.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt082.Location = New System.Drawing.Point(60, 100)
        Me.txt082.Name = "txt082"
        Me.txt082.Size = New System.Drawing.Size(230, 23)
        Me.txt082.TabIndex = 14
        Me.txt082.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt081
        '
        Me.txt081.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt081.Location = New System.Drawing.Point(5, 100)
        Me.txt081.Name = "txt081"
        Me.txt081.Size = New System.Drawing.Size(55, 23)
        Me.txt081.TabIndex = 13
        Me.txt081.Tag = "Категорія об’єкта"
        Me.txt081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt076
        '
        Me.txt076.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt076.Location = New System.Drawing.Point(537, 77)
        Me.txt076.Name = "txt076"
        Me.txt076.Size = New System.Drawing.Size(98, 23)
        Me.txt076.TabIndex = 12
        Me.txt076.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt076.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt075
        '
        Me.txt075.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt075.Location = New System.Drawing.Point(450, 77)
        Me.txt075.Name = "txt075"
        Me.txt075.Size = New System.Drawing.Size(87, 23)
        Me.txt075.TabIndex = 11
        Me.txt075.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt074
        '
        Me.txt074.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt074.Location = New System.Drawing.Point(360, 77)
        Me.txt074.Name = "txt074"
        Me.txt074.Size = New System.Drawing.Size(90, 23)
        Me.txt074.TabIndex = 10
        Me.txt074.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt074.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt073
        '
        Me.txt073.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt073.Location = New System.Drawing.Point(290, 77)
        Me.txt073.Name = "txt073"
        Me.txt073.Size = New System.Drawing.Size(70, 23)
        Me.txt073.TabIndex = 9
        Me.txt073.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt072
        '
        Me.txt072.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt072.Location = New System.Drawing.Point(60, 77)
        Me.txt072.Name = "txt072"
        Me.txt072.Size = New System.Drawing.Size(230, 23)
        Me.txt072.TabIndex = 8
        Me.txt072.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt071
        '
        Me.txt071.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt071.Location = New System.Drawing.Point(5, 77)
        Me.txt071.Name = "txt071"
        Me.txt071.Size = New System.Drawing.Size(55, 23)
        Me.txt071.TabIndex = 7
        Me.txt071.Tag = "Категорія об’єкта"
        Me.txt071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt066
        '
        Me.txt066.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt066.Location = New System.Drawing.Point(537, 54)
        Me.txt066.Name = "txt066"
        Me.txt066.Size = New System.Drawing.Size(98, 23)
        Me.txt066.TabIndex = 6
        Me.txt066.Tag = "Ознака надання майна в оренду (суборенду)"
        Me.txt066.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt065
        '
        Me.txt065.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt065.Location = New System.Drawing.Point(450, 54)
        Me.txt065.Name = "txt065"
        Me.txt065.Size = New System.Drawing.Size(87, 23)
        Me.txt065.TabIndex = 5
        Me.txt065.Tag = "Частка в загальній площі (для рухомого майна не заповнюється)"
        Me.txt065.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt064
        '
        Me.txt064.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt064.Location = New System.Drawing.Point(360, 54)
        Me.txt064.Name = "txt064"
        Me.txt064.Size = New System.Drawing.Size(90, 23)
        Me.txt064.TabIndex = 4
        Me.txt064.Tag = "Загальна площа (для рухомого майна не заповнюється)"
        Me.txt064.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt063
        '
        Me.txt063.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt063.Location = New System.Drawing.Point(290, 54)
        Me.txt063.Name = "txt063"
        Me.txt063.Size = New System.Drawing.Size(70, 23)
        Me.txt063.TabIndex = 3
        Me.txt063.Tag = "Рік набуття у власність нерухомості або рік випуску рухомого майна"
        Me.txt063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt062
        '
        Me.txt062.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt062.Location = New System.Drawing.Point(60, 54)
        Me.txt062.Name = "txt062"
        Me.txt062.Size = New System.Drawing.Size(230, 23)
        Me.txt062.TabIndex = 2
        Me.txt062.Tag = "Адреса нерухомого майна або модель рухомого майна"
        '
        'txt061
        '
        Me.txt061.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt061.Location = New System.Drawing.Point(5, 54)
        Me.txt061.Name = "txt061"
        Me.txt061.Size = New System.Drawing.Size(55, 23)
        Me.txt061.TabIndex = 1
        Me.txt061.Tag = "Категорія об’єкта"
        Me.txt061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr2
        '
        Me.Gr2.Controls.Add(Me.TextBox33)
        Me.Gr2.Controls.Add(Me.TextBox35)
        Me.Gr2.Controls.Add(Me.TextBox36)
        Me.Gr2.Controls.Add(Me.TextBox37)
        Me.Gr2.Controls.Add(Me.txt211)
        Me.Gr2.Controls.Add(Me.TextBox39)
        Me.Gr2.Controls.Add(Me.s016)
        Me.Gr2.Controls.Add(Me.s015)
        Me.Gr2.Controls.Add(Me.s014)
        Me.Gr2.Controls.Add(Me.s013)
        Me.Gr2.Controls.Add(Me.s012)
        Me.Gr2.Controls.Add(Me.s011)
        Me.Gr2.Controls.Add(Me.TextBox13)
        Me.Gr2.Controls.Add(Me.TextBox14)
        Me.Gr2.Controls.Add(Me.TextBox15)
        Me.Gr2.Controls.Add(Me.txt214)
        Me.Gr2.Controls.Add(Me.txt213)
        Me.Gr2.Controls.Add(Me.TextBox25)
        Me.Gr2.Controls.Add(Me.TextBox1)
        Me.Gr2.Controls.Add(Me.TextBox2)
        Me.Gr2.Controls.Add(Me.TextBox3)
        Me.Gr2.Controls.Add(Me.TextBox6)
        Me.Gr2.Controls.Add(Me.txt212)
        Me.Gr2.Controls.Add(Me.TextBox12)
        Me.Gr2.Controls.Add(Me.TextBox18)
        Me.Gr2.Controls.Add(Me.TextBox48)
        Me.Gr2.Controls.Add(Me.TextBox47)
        Me.Gr2.Controls.Add(Me.txt205)
        Me.Gr2.Controls.Add(Me.txt204)
        Me.Gr2.Controls.Add(Me.txt203)
        Me.Gr2.Controls.Add(Me.txt202)
        Me.Gr2.Controls.Add(Me.txt201)
        Me.Gr2.Controls.Add(Me.TextBox16)
        Me.Gr2.Controls.Add(Me.TextBox17)
        Me.Gr2.Controls.Add(Me.TextBox19)
        Me.Gr2.Controls.Add(Me.TextBox20)
        Me.Gr2.Controls.Add(Me.TextBox21)
        Me.Gr2.Controls.Add(Me.TextBox22)
        Me.Gr2.Controls.Add(Me.txt195)
        Me.Gr2.Controls.Add(Me.txt194)
        Me.Gr2.Controls.Add(Me.txt193)
        Me.Gr2.Controls.Add(Me.txt192)
        Me.Gr2.Controls.Add(Me.txt191)
        Me.Gr2.Controls.Add(Me.TextBox28)
        Me.Gr2.Controls.Add(Me.txt185)
        Me.Gr2.Controls.Add(Me.txt184)
        Me.Gr2.Controls.Add(Me.txt183)
        Me.Gr2.Controls.Add(Me.txt182)
        Me.Gr2.Controls.Add(Me.txt181)
        Me.Gr2.Controls.Add(Me.TextBox34)
        Me.Gr2.Controls.Add(Me.txt175)
        Me.Gr2.Controls.Add(Me.txt174)
        Me.Gr2.Controls.Add(Me.txt173)
        Me.Gr2.Controls.Add(Me.txt172)
        Me.Gr2.Controls.Add(Me.txt171)
        Me.Gr2.Controls.Add(Me.TextBox40)
        Me.Gr2.Controls.Add(Me.txt165)
        Me.Gr2.Controls.Add(Me.txt164)
        Me.Gr2.Controls.Add(Me.txt163)
        Me.Gr2.Controls.Add(Me.txt162)
        Me.Gr2.Controls.Add(Me.txt161)
        Me.Gr2.Controls.Add(Me.TextBox46)
        Me.Gr2.Controls.Add(Me.Label1)
        Me.Gr2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr2.Location = New System.Drawing.Point(12, 20)
        Me.Gr2.Name = "Gr2"
        Me.Gr2.Size = New System.Drawing.Size(640, 290)
        Me.Gr2.TabIndex = 108
        Me.Gr2.TabStop = False
        Me.Gr2.Text = "Інформація про інші джерела доходів"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(542, 186)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(93, 23)
        Me.TextBox33.TabIndex = 138
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "x"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox35.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(449, 186)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(93, 23)
        Me.TextBox35.TabIndex = 137
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "x"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox36.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(356, 186)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(93, 23)
        Me.TextBox36.TabIndex = 136
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = "x"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox37.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(263, 186)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(93, 23)
        Me.TextBox37.TabIndex = 135
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "x"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt211
        '
        Me.txt211.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt211.Location = New System.Drawing.Point(169, 186)
        Me.txt211.Name = "txt211"
        Me.txt211.Size = New System.Drawing.Size(94, 23)
        Me.txt211.TabIndex = 134
        Me.txt211.Tag = "Сума доходу за рік"
        Me.txt211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Enabled = False
        Me.TextBox39.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox39.ForeColor = System.Drawing.Color.Green
        Me.TextBox39.Location = New System.Drawing.Point(5, 186)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(164, 23)
        Me.TextBox39.TabIndex = 133
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "на єдиному податку"
        '
        's016
        '
        Me.s016.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s016.Location = New System.Drawing.Point(542, 260)
        Me.s016.Name = "s016"
        Me.s016.ReadOnly = True
        Me.s016.Size = New System.Drawing.Size(93, 23)
        Me.s016.TabIndex = 132
        Me.s016.Tag = "Податок, що підлягає самостійній сплаті"
        Me.s016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's015
        '
        Me.s015.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s015.Location = New System.Drawing.Point(449, 260)
        Me.s015.Name = "s015"
        Me.s015.ReadOnly = True
        Me.s015.Size = New System.Drawing.Size(93, 23)
        Me.s015.TabIndex = 131
        Me.s015.Tag = "Податок, що підлягає самостійній сплаті"
        Me.s015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's014
        '
        Me.s014.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s014.Location = New System.Drawing.Point(356, 260)
        Me.s014.Name = "s014"
        Me.s014.ReadOnly = True
        Me.s014.Size = New System.Drawing.Size(93, 23)
        Me.s014.TabIndex = 130
        Me.s014.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.s014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's013
        '
        Me.s013.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s013.Location = New System.Drawing.Point(263, 260)
        Me.s013.Name = "s013"
        Me.s013.ReadOnly = True
        Me.s013.Size = New System.Drawing.Size(93, 23)
        Me.s013.TabIndex = 129
        Me.s013.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.s013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's012
        '
        Me.s012.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s012.Location = New System.Drawing.Point(169, 260)
        Me.s012.Name = "s012"
        Me.s012.ReadOnly = True
        Me.s012.Size = New System.Drawing.Size(94, 23)
        Me.s012.TabIndex = 128
        Me.s012.Tag = "Сума доходу за рік"
        Me.s012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's011
        '
        Me.s011.Enabled = False
        Me.s011.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s011.ForeColor = System.Drawing.Color.Black
        Me.s011.Location = New System.Drawing.Point(5, 260)
        Me.s011.Name = "s011"
        Me.s011.ReadOnly = True
        Me.s011.Size = New System.Drawing.Size(164, 23)
        Me.s011.TabIndex = 127
        Me.s011.Tag = ""
        Me.s011.Text = "ВСЬОГО:"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(542, 232)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(93, 23)
        Me.TextBox13.TabIndex = 126
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "x"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(449, 232)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(93, 23)
        Me.TextBox14.TabIndex = 125
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "x"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox15.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(356, 232)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(93, 23)
        Me.TextBox15.TabIndex = 124
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "x"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt214
        '
        Me.txt214.BackColor = System.Drawing.SystemColors.Window
        Me.txt214.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt214.Location = New System.Drawing.Point(263, 232)
        Me.txt214.Name = "txt214"
        Me.txt214.ReadOnly = True
        Me.txt214.Size = New System.Drawing.Size(93, 23)
        Me.txt214.TabIndex = 123
        Me.txt214.Tag = ""
        Me.txt214.Text = "x"
        Me.txt214.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt213
        '
        Me.txt213.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt213.Location = New System.Drawing.Point(169, 232)
        Me.txt213.Name = "txt213"
        Me.txt213.Size = New System.Drawing.Size(94, 23)
        Me.txt213.TabIndex = 122
        Me.txt213.Tag = "Сума доходу за рік"
        Me.txt213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Green
        Me.TextBox25.Location = New System.Drawing.Point(5, 232)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(164, 23)
        Me.TextBox25.TabIndex = 121
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "інші доходи"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(542, 209)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(93, 23)
        Me.TextBox1.TabIndex = 120
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "x"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(449, 209)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(93, 23)
        Me.TextBox2.TabIndex = 119
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "x"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(356, 209)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(93, 23)
        Me.TextBox3.TabIndex = 118
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "x"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(263, 209)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(93, 23)
        Me.TextBox6.TabIndex = 117
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "x"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt212
        '
        Me.txt212.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt212.Location = New System.Drawing.Point(169, 209)
        Me.txt212.Name = "txt212"
        Me.txt212.Size = New System.Drawing.Size(94, 23)
        Me.txt212.TabIndex = 116
        Me.txt212.Tag = "Сума доходу за рік"
        Me.txt212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Green
        Me.TextBox12.Location = New System.Drawing.Point(5, 209)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(164, 23)
        Me.TextBox12.TabIndex = 115
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "продаж/обмін майна"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(542, 36)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(93, 18)
        Me.TextBox18.TabIndex = 35
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "військовий збір"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(449, 18)
        Me.TextBox48.Multiline = True
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(186, 18)
        Me.TextBox48.TabIndex = 43
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = "Податок для самостійної сплати"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(263, 18)
        Me.TextBox47.Multiline = True
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(186, 18)
        Me.TextBox47.TabIndex = 42
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "Податок, сплачений агентом"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt205
        '
        Me.txt205.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt205.Location = New System.Drawing.Point(542, 146)
        Me.txt205.Name = "txt205"
        Me.txt205.Size = New System.Drawing.Size(93, 23)
        Me.txt205.TabIndex = 41
        Me.txt205.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt204
        '
        Me.txt204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt204.Location = New System.Drawing.Point(449, 146)
        Me.txt204.Name = "txt204"
        Me.txt204.Size = New System.Drawing.Size(93, 23)
        Me.txt204.TabIndex = 40
        Me.txt204.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt203
        '
        Me.txt203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt203.Location = New System.Drawing.Point(356, 146)
        Me.txt203.Name = "txt203"
        Me.txt203.Size = New System.Drawing.Size(93, 23)
        Me.txt203.TabIndex = 39
        Me.txt203.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt202
        '
        Me.txt202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt202.Location = New System.Drawing.Point(263, 146)
        Me.txt202.Name = "txt202"
        Me.txt202.Size = New System.Drawing.Size(93, 23)
        Me.txt202.TabIndex = 38
        Me.txt202.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt201
        '
        Me.txt201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt201.Location = New System.Drawing.Point(169, 146)
        Me.txt201.Name = "txt201"
        Me.txt201.Size = New System.Drawing.Size(94, 23)
        Me.txt201.TabIndex = 37
        Me.txt201.Tag = "Сума доходу за рік"
        Me.txt201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(5, 146)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(164, 23)
        Me.TextBox16.TabIndex = 36
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "інші доходи"
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(449, 36)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(93, 18)
        Me.TextBox17.TabIndex = 34
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "ПДФО"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(356, 36)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(93, 18)
        Me.TextBox19.TabIndex = 33
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "військовий збір"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(263, 36)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(93, 18)
        Me.TextBox20.TabIndex = 32
        Me.TextBox20.Tag = ""
        Me.TextBox20.Text = "ПДФО"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(169, 18)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(94, 36)
        Me.TextBox21.TabIndex = 31
        Me.TextBox21.Tag = ""
        Me.TextBox21.Text = "Сума доходу за звітний рік"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(5, 18)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(164, 36)
        Me.TextBox22.TabIndex = 30
        Me.TextBox22.Tag = ""
        Me.TextBox22.Text = "Джерело доходу"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt195
        '
        Me.txt195.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt195.Location = New System.Drawing.Point(542, 123)
        Me.txt195.Name = "txt195"
        Me.txt195.Size = New System.Drawing.Size(93, 23)
        Me.txt195.TabIndex = 24
        Me.txt195.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt195.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt194
        '
        Me.txt194.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt194.Location = New System.Drawing.Point(449, 123)
        Me.txt194.Name = "txt194"
        Me.txt194.Size = New System.Drawing.Size(93, 23)
        Me.txt194.TabIndex = 23
        Me.txt194.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt194.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt193
        '
        Me.txt193.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt193.Location = New System.Drawing.Point(356, 123)
        Me.txt193.Name = "txt193"
        Me.txt193.Size = New System.Drawing.Size(93, 23)
        Me.txt193.TabIndex = 22
        Me.txt193.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt193.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt192
        '
        Me.txt192.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt192.Location = New System.Drawing.Point(263, 123)
        Me.txt192.Name = "txt192"
        Me.txt192.Size = New System.Drawing.Size(93, 23)
        Me.txt192.TabIndex = 21
        Me.txt192.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt192.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt191
        '
        Me.txt191.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt191.Location = New System.Drawing.Point(169, 123)
        Me.txt191.Name = "txt191"
        Me.txt191.Size = New System.Drawing.Size(94, 23)
        Me.txt191.TabIndex = 20
        Me.txt191.Tag = "Сума доходу за рік"
        Me.txt191.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(5, 123)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(164, 23)
        Me.TextBox28.TabIndex = 19
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "спадщина, дарування"
        '
        'txt185
        '
        Me.txt185.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt185.Location = New System.Drawing.Point(542, 100)
        Me.txt185.Name = "txt185"
        Me.txt185.Size = New System.Drawing.Size(93, 23)
        Me.txt185.TabIndex = 18
        Me.txt185.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt185.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt184
        '
        Me.txt184.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt184.Location = New System.Drawing.Point(449, 100)
        Me.txt184.Name = "txt184"
        Me.txt184.Size = New System.Drawing.Size(93, 23)
        Me.txt184.TabIndex = 17
        Me.txt184.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt184.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt183
        '
        Me.txt183.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt183.Location = New System.Drawing.Point(356, 100)
        Me.txt183.Name = "txt183"
        Me.txt183.Size = New System.Drawing.Size(93, 23)
        Me.txt183.TabIndex = 16
        Me.txt183.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt183.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt182
        '
        Me.txt182.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt182.Location = New System.Drawing.Point(263, 100)
        Me.txt182.Name = "txt182"
        Me.txt182.Size = New System.Drawing.Size(93, 23)
        Me.txt182.TabIndex = 15
        Me.txt182.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt182.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt181
        '
        Me.txt181.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt181.Location = New System.Drawing.Point(169, 100)
        Me.txt181.Name = "txt181"
        Me.txt181.Size = New System.Drawing.Size(94, 23)
        Me.txt181.TabIndex = 14
        Me.txt181.Tag = "Сума доходу за рік"
        Me.txt181.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox34
        '
        Me.TextBox34.Enabled = False
        Me.TextBox34.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(5, 100)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(164, 23)
        Me.TextBox34.TabIndex = 13
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "надання в оренду"
        '
        'txt175
        '
        Me.txt175.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt175.Location = New System.Drawing.Point(542, 77)
        Me.txt175.Name = "txt175"
        Me.txt175.Size = New System.Drawing.Size(93, 23)
        Me.txt175.TabIndex = 12
        Me.txt175.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt174
        '
        Me.txt174.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt174.Location = New System.Drawing.Point(449, 77)
        Me.txt174.Name = "txt174"
        Me.txt174.Size = New System.Drawing.Size(93, 23)
        Me.txt174.TabIndex = 11
        Me.txt174.Tag = "Податок, що підлягає самостійній сплаті"
        Me.txt174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt173
        '
        Me.txt173.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt173.Location = New System.Drawing.Point(356, 77)
        Me.txt173.Name = "txt173"
        Me.txt173.Size = New System.Drawing.Size(93, 23)
        Me.txt173.TabIndex = 10
        Me.txt173.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt172
        '
        Me.txt172.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt172.Location = New System.Drawing.Point(263, 77)
        Me.txt172.Name = "txt172"
        Me.txt172.Size = New System.Drawing.Size(93, 23)
        Me.txt172.TabIndex = 9
        Me.txt172.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt171
        '
        Me.txt171.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt171.Location = New System.Drawing.Point(169, 77)
        Me.txt171.Name = "txt171"
        Me.txt171.Size = New System.Drawing.Size(94, 23)
        Me.txt171.TabIndex = 8
        Me.txt171.Tag = "Сума доходу за рік"
        Me.txt171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Enabled = False
        Me.TextBox40.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(5, 77)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(164, 23)
        Me.TextBox40.TabIndex = 7
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "продаж/обмін майна"
        '
        'txt165
        '
        Me.txt165.BackColor = System.Drawing.SystemColors.Window
        Me.txt165.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt165.Location = New System.Drawing.Point(542, 54)
        Me.txt165.Name = "txt165"
        Me.txt165.ReadOnly = True
        Me.txt165.Size = New System.Drawing.Size(93, 23)
        Me.txt165.TabIndex = 6
        Me.txt165.Tag = ""
        Me.txt165.Text = "x"
        Me.txt165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt164
        '
        Me.txt164.BackColor = System.Drawing.SystemColors.Window
        Me.txt164.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt164.Location = New System.Drawing.Point(449, 54)
        Me.txt164.Name = "txt164"
        Me.txt164.ReadOnly = True
        Me.txt164.Size = New System.Drawing.Size(93, 23)
        Me.txt164.TabIndex = 5
        Me.txt164.Tag = ""
        Me.txt164.Text = "x"
        Me.txt164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt163
        '
        Me.txt163.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt163.Location = New System.Drawing.Point(356, 54)
        Me.txt163.Name = "txt163"
        Me.txt163.Size = New System.Drawing.Size(93, 23)
        Me.txt163.TabIndex = 4
        Me.txt163.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt162
        '
        Me.txt162.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt162.Location = New System.Drawing.Point(263, 54)
        Me.txt162.Name = "txt162"
        Me.txt162.Size = New System.Drawing.Size(93, 23)
        Me.txt162.TabIndex = 3
        Me.txt162.Tag = "Податок, сплачений податковим агентом при нарахуванні доходу"
        Me.txt162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt161
        '
        Me.txt161.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt161.Location = New System.Drawing.Point(169, 54)
        Me.txt161.Name = "txt161"
        Me.txt161.Size = New System.Drawing.Size(94, 23)
        Me.txt161.TabIndex = 2
        Me.txt161.Tag = "Сума доходу за рік"
        Me.txt161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.Enabled = False
        Me.TextBox46.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(5, 54)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(164, 23)
        Me.TextBox46.TabIndex = 1
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "заробітна плата"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(6, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(359, 18)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "Доходи, що не підлягають оподаткуванню:"
        '
        'Gr0
        '
        Me.Gr0.Controls.Add(Me.txt225)
        Me.Gr0.Controls.Add(Me.txt226)
        Me.Gr0.Controls.Add(Me.Label17)
        Me.Gr0.Controls.Add(Me.Label18)
        Me.Gr0.Controls.Add(Me.txt222)
        Me.Gr0.Controls.Add(Me.txt223)
        Me.Gr0.Controls.Add(Me.Label15)
        Me.Gr0.Controls.Add(Me.Label16)
        Me.Gr0.Controls.Add(Me.txt221)
        Me.Gr0.Controls.Add(Me.txt224)
        Me.Gr0.Controls.Add(Me.Label22)
        Me.Gr0.Controls.Add(Me.Label23)
        Me.Gr0.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr0.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gr0.Location = New System.Drawing.Point(12, 407)
        Me.Gr0.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr0.Name = "Gr0"
        Me.Gr0.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr0.Size = New System.Drawing.Size(640, 70)
        Me.Gr0.TabIndex = 110
        Me.Gr0.TabStop = False
        Me.Gr0.Text = "Розрахунок уточнення"
        Me.Gr0.Visible = False
        '
        'txt225
        '
        Me.txt225.BackColor = System.Drawing.SystemColors.Window
        Me.txt225.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt225.Location = New System.Drawing.Point(380, 42)
        Me.txt225.Name = "txt225"
        Me.txt225.Size = New System.Drawing.Size(91, 23)
        Me.txt225.TabIndex = 41
        Me.txt225.Tag = "Штраф (3% від суми недоплати)"
        Me.txt225.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt226
        '
        Me.txt226.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt226.Location = New System.Drawing.Point(543, 42)
        Me.txt226.Name = "txt226"
        Me.txt226.Size = New System.Drawing.Size(91, 23)
        Me.txt226.TabIndex = 42
        Me.txt226.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt226.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(320, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 18)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "штраф"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(490, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 18)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "пеня"
        '
        'txt222
        '
        Me.txt222.BackColor = System.Drawing.SystemColors.Window
        Me.txt222.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt222.Location = New System.Drawing.Point(380, 17)
        Me.txt222.Name = "txt222"
        Me.txt222.Size = New System.Drawing.Size(91, 23)
        Me.txt222.TabIndex = 37
        Me.txt222.Tag = "Штраф (3% від суми недоплати)"
        Me.txt222.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt223
        '
        Me.txt223.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt223.Location = New System.Drawing.Point(543, 17)
        Me.txt223.Name = "txt223"
        Me.txt223.Size = New System.Drawing.Size(91, 23)
        Me.txt223.TabIndex = 38
        Me.txt223.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt223.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(320, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 18)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "штраф"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(490, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 18)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "пеня"
        '
        'txt221
        '
        Me.txt221.BackColor = System.Drawing.SystemColors.Window
        Me.txt221.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt221.Location = New System.Drawing.Point(210, 17)
        Me.txt221.Name = "txt221"
        Me.txt221.Size = New System.Drawing.Size(91, 23)
        Me.txt221.TabIndex = 35
        Me.txt221.Tag = "Сума ПДФО у звітному документі"
        Me.txt221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt224
        '
        Me.txt224.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt224.Location = New System.Drawing.Point(210, 42)
        Me.txt224.Name = "txt224"
        Me.txt224.Size = New System.Drawing.Size(91, 23)
        Me.txt224.TabIndex = 36
        Me.txt224.Tag = "Сума військового збору у звітному документі"
        Me.txt224.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(10, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(198, 18)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Попередня сума ПДФО"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(10, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 18)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Попередня сума ВЗ"
        '
        'sVZ
        '
        Me.sVZ.BackColor = System.Drawing.SystemColors.Control
        Me.sVZ.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sVZ.Location = New System.Drawing.Point(390, 315)
        Me.sVZ.Name = "sVZ"
        Me.sVZ.ReadOnly = True
        Me.sVZ.Size = New System.Drawing.Size(98, 26)
        Me.sVZ.TabIndex = 114
        Me.sVZ.Tag = "Військовий збір до сплати за рік"
        Me.sVZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sPDFO
        '
        Me.sPDFO.BackColor = System.Drawing.SystemColors.Control
        Me.sPDFO.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sPDFO.Location = New System.Drawing.Point(234, 315)
        Me.sPDFO.Name = "sPDFO"
        Me.sPDFO.ReadOnly = True
        Me.sPDFO.Size = New System.Drawing.Size(98, 26)
        Me.sPDFO.TabIndex = 112
        Me.sPDFO.Tag = "Податок з доходів до сплати за рік"
        Me.sPDFO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(12, 319)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(224, 17)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "Всього нараховано: ПДФО:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(355, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 17)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "ВЗ:"
        '
        'PanelSPR
        '
        Me.PanelSPR.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelSPR.Controls.Add(Me.lstSPR)
        Me.PanelSPR.Controls.Add(Me.lblSPR)
        Me.PanelSPR.Location = New System.Drawing.Point(200, 80)
        Me.PanelSPR.Name = "PanelSPR"
        Me.PanelSPR.Size = New System.Drawing.Size(312, 214)
        Me.PanelSPR.TabIndex = 115
        Me.PanelSPR.Visible = False
        '
        'lstSPR
        '
        Me.lstSPR.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstSPR.FormattingEnabled = True
        Me.lstSPR.ItemHeight = 15
        Me.lstSPR.Location = New System.Drawing.Point(7, 22)
        Me.lstSPR.Name = "lstSPR"
        Me.lstSPR.Size = New System.Drawing.Size(298, 184)
        Me.lstSPR.TabIndex = 0
        '
        'lblSPR
        '
        Me.lblSPR.AutoSize = True
        Me.lblSPR.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.lblSPR.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSPR.Location = New System.Drawing.Point(10, 5)
        Me.lblSPR.MinimumSize = New System.Drawing.Size(292, 0)
        Me.lblSPR.Name = "lblSPR"
        Me.lblSPR.Size = New System.Drawing.Size(292, 17)
        Me.lblSPR.TabIndex = 1
        Me.lblSPR.Text = "Довідник"
        '
        'chkLIQ
        '
        Me.chkLIQ.AutoSize = True
        Me.chkLIQ.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.chkLIQ.Location = New System.Drawing.Point(19, 346)
        Me.chkLIQ.Name = "chkLIQ"
        Me.chkLIQ.Size = New System.Drawing.Size(495, 21)
        Me.chkLIQ.TabIndex = 116
        Me.chkLIQ.Text = "Особа, яка припинила підприємницьку дяльність датою:"
        Me.chkLIQ.UseVisualStyleBackColor = True
        '
        'txt005
        '
        Me.txt005.Enabled = False
        Me.txt005.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt005.Location = New System.Drawing.Point(532, 344)
        Me.txt005.Name = "txt005"
        Me.txt005.Size = New System.Drawing.Size(115, 23)
        Me.txt005.TabIndex = 117
        Me.txt005.Tag = "Сума здійснених протягом року авансових внесків"
        Me.txt005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'J0100104
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(664, 504)
        Me.Controls.Add(Me.txt005)
        Me.Controls.Add(Me.chkLIQ)
        Me.Controls.Add(Me.sVZ)
        Me.Controls.Add(Me.sPDFO)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Gr0)
        Me.Controls.Add(Me.cmbTabl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PanelSPR)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Gr3)
        Me.Controls.Add(Me.Gr2)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J0100104"
        Me.Text = "FreeZvit - Декларація про майновий стан + додаток Ф4"
        Me.Gr1.ResumeLayout(False)
        Me.Gr1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Gr3.ResumeLayout(False)
        Me.Gr3.PerformLayout()
        Me.Gr2.ResumeLayout(False)
        Me.Gr2.PerformLayout()
        Me.Gr0.ResumeLayout(False)
        Me.Gr0.PerformLayout()
        Me.PanelSPR.ResumeLayout(False)
        Me.PanelSPR.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
