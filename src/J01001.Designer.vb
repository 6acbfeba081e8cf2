Partial Class J01001
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(J01001))
        Me.lblTin = New System.Windows.Forms.Label()
        Me.Gr1 = New System.Windows.Forms.GroupBox()
        Me.txt051 = New System.Windows.Forms.TextBox()
        Me.Nm15 = New System.Windows.Forms.TextBox()
        Me.Nm16 = New System.Windows.Forms.TextBox()
        Me.Nm14 = New System.Windows.Forms.TextBox()
        Me.Nm13 = New System.Windows.Forms.TextBox()
        Me.Nm12 = New System.Windows.Forms.TextBox()
        Me.Nm11 = New System.Windows.Forms.TextBox()
        Me.txt046 = New System.Windows.Forms.TextBox()
        Me.txt045 = New System.Windows.Forms.TextBox()
        Me.txt044 = New System.Windows.Forms.TextBox()
        Me.txt043 = New System.Windows.Forms.TextBox()
        Me.txt042 = New System.Windows.Forms.TextBox()
        Me.txt041 = New System.Windows.Forms.TextBox()
        Me.txt056 = New System.Windows.Forms.TextBox()
        Me.txt055 = New System.Windows.Forms.TextBox()
        Me.txt054 = New System.Windows.Forms.TextBox()
        Me.txt053 = New System.Windows.Forms.TextBox()
        Me.txt052 = New System.Windows.Forms.TextBox()
        Me.txt036 = New System.Windows.Forms.TextBox()
        Me.txt035 = New System.Windows.Forms.TextBox()
        Me.txt034 = New System.Windows.Forms.TextBox()
        Me.txt033 = New System.Windows.Forms.TextBox()
        Me.txt032 = New System.Windows.Forms.TextBox()
        Me.txt031 = New System.Windows.Forms.TextBox()
        Me.txt026 = New System.Windows.Forms.TextBox()
        Me.txt025 = New System.Windows.Forms.TextBox()
        Me.txt024 = New System.Windows.Forms.TextBox()
        Me.txt023 = New System.Windows.Forms.TextBox()
        Me.txt022 = New System.Windows.Forms.TextBox()
        Me.txt021 = New System.Windows.Forms.TextBox()
        Me.txt016 = New System.Windows.Forms.TextBox()
        Me.txt015 = New System.Windows.Forms.TextBox()
        Me.txt014 = New System.Windows.Forms.TextBox()
        Me.txt013 = New System.Windows.Forms.TextBox()
        Me.txt012 = New System.Windows.Forms.TextBox()
        Me.txt011 = New System.Windows.Forms.TextBox()
        Me.Nm17 = New System.Windows.Forms.TextBox()
        Me.Gr0 = New System.Windows.Forms.GroupBox()
        Me.btnCalcAvans = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt007 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt006 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt005 = New System.Windows.Forms.TextBox()
        Me.txt004 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt003 = New System.Windows.Forms.TextBox()
        Me.txt002 = New System.Windows.Forms.TextBox()
        Me.txt001 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Gr3 = New System.Windows.Forms.GroupBox()
        Me.txt104 = New System.Windows.Forms.TextBox()
        Me.txt103 = New System.Windows.Forms.TextBox()
        Me.txt102 = New System.Windows.Forms.TextBox()
        Me.txt101 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.txt094 = New System.Windows.Forms.TextBox()
        Me.txt093 = New System.Windows.Forms.TextBox()
        Me.txt092 = New System.Windows.Forms.TextBox()
        Me.txt091 = New System.Windows.Forms.TextBox()
        Me.txt084 = New System.Windows.Forms.TextBox()
        Me.txt083 = New System.Windows.Forms.TextBox()
        Me.txt082 = New System.Windows.Forms.TextBox()
        Me.txt081 = New System.Windows.Forms.TextBox()
        Me.txt074 = New System.Windows.Forms.TextBox()
        Me.txt073 = New System.Windows.Forms.TextBox()
        Me.txt072 = New System.Windows.Forms.TextBox()
        Me.txt071 = New System.Windows.Forms.TextBox()
        Me.txt064 = New System.Windows.Forms.TextBox()
        Me.txt063 = New System.Windows.Forms.TextBox()
        Me.txt062 = New System.Windows.Forms.TextBox()
        Me.txt061 = New System.Windows.Forms.TextBox()
        Me.cmbTabl = New System.Windows.Forms.ComboBox()
        Me.Gr2 = New System.Windows.Forms.GroupBox()
        Me.txt156 = New System.Windows.Forms.TextBox()
        Me.txt155 = New System.Windows.Forms.TextBox()
        Me.txt154 = New System.Windows.Forms.TextBox()
        Me.txt153 = New System.Windows.Forms.TextBox()
        Me.txt152 = New System.Windows.Forms.TextBox()
        Me.txt151 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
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
        Me.Gr4 = New System.Windows.Forms.GroupBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.txt205 = New System.Windows.Forms.TextBox()
        Me.txt204 = New System.Windows.Forms.TextBox()
        Me.txt203 = New System.Windows.Forms.TextBox()
        Me.txt202 = New System.Windows.Forms.TextBox()
        Me.txt201 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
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
        Me.Gr9 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt906 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt905 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt904 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt903 = New System.Windows.Forms.TextBox()
        Me.txt902 = New System.Windows.Forms.TextBox()
        Me.txt901 = New System.Windows.Forms.TextBox()
        Me.Gr5 = New System.Windows.Forms.GroupBox()
        Me.txt215 = New System.Windows.Forms.TextBox()
        Me.txt216 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt212 = New System.Windows.Forms.TextBox()
        Me.txt213 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt211 = New System.Windows.Forms.TextBox()
        Me.txt214 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Gr1.SuspendLayout()
        Me.Gr0.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Gr3.SuspendLayout()
        Me.Gr2.SuspendLayout()
        Me.Gr4.SuspendLayout()
        Me.Gr9.SuspendLayout()
        Me.Gr5.SuspendLayout()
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
        Me.Gr1.Controls.Add(Me.Nm15)
        Me.Gr1.Controls.Add(Me.Nm16)
        Me.Gr1.Controls.Add(Me.Nm14)
        Me.Gr1.Controls.Add(Me.Nm13)
        Me.Gr1.Controls.Add(Me.Nm12)
        Me.Gr1.Controls.Add(Me.Nm11)
        Me.Gr1.Controls.Add(Me.txt046)
        Me.Gr1.Controls.Add(Me.txt045)
        Me.Gr1.Controls.Add(Me.txt044)
        Me.Gr1.Controls.Add(Me.txt043)
        Me.Gr1.Controls.Add(Me.txt042)
        Me.Gr1.Controls.Add(Me.txt041)
        Me.Gr1.Controls.Add(Me.txt056)
        Me.Gr1.Controls.Add(Me.txt055)
        Me.Gr1.Controls.Add(Me.txt054)
        Me.Gr1.Controls.Add(Me.txt053)
        Me.Gr1.Controls.Add(Me.txt052)
        Me.Gr1.Controls.Add(Me.txt036)
        Me.Gr1.Controls.Add(Me.txt035)
        Me.Gr1.Controls.Add(Me.txt034)
        Me.Gr1.Controls.Add(Me.txt033)
        Me.Gr1.Controls.Add(Me.txt032)
        Me.Gr1.Controls.Add(Me.txt031)
        Me.Gr1.Controls.Add(Me.txt026)
        Me.Gr1.Controls.Add(Me.txt025)
        Me.Gr1.Controls.Add(Me.txt024)
        Me.Gr1.Controls.Add(Me.txt023)
        Me.Gr1.Controls.Add(Me.txt022)
        Me.Gr1.Controls.Add(Me.txt021)
        Me.Gr1.Controls.Add(Me.txt016)
        Me.Gr1.Controls.Add(Me.txt015)
        Me.Gr1.Controls.Add(Me.txt014)
        Me.Gr1.Controls.Add(Me.txt013)
        Me.Gr1.Controls.Add(Me.txt012)
        Me.Gr1.Controls.Add(Me.txt011)
        Me.Gr1.Controls.Add(Me.Nm17)
        Me.Gr1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr1.Location = New System.Drawing.Point(12, 20)
        Me.Gr1.Name = "Gr1"
        Me.Gr1.Size = New System.Drawing.Size(640, 174)
        Me.Gr1.TabIndex = 3
        Me.Gr1.TabStop = False
        Me.Gr1.Text = "Доходи від підприємницької діяльності по КВЕД"
        '
        'txt051
        '
        Me.txt051.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt051.Location = New System.Drawing.Point(5, 146)
        Me.txt051.Name = "txt051"
        Me.txt051.ReadOnly = True
        Me.txt051.Size = New System.Drawing.Size(55, 23)
        Me.txt051.TabIndex = 25
        Me.txt051.Tag = ""
        Me.txt051.Text = "x"
        Me.txt051.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm15
        '
        Me.Nm15.Enabled = False
        Me.Nm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm15.Location = New System.Drawing.Point(405, 36)
        Me.Nm15.Multiline = True
        Me.Nm15.Name = "Nm15"
        Me.Nm15.Size = New System.Drawing.Size(115, 18)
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
        Me.Nm14.Location = New System.Drawing.Point(290, 36)
        Me.Nm14.Multiline = True
        Me.Nm14.Name = "Nm14"
        Me.Nm14.Size = New System.Drawing.Size(115, 18)
        Me.Nm14.TabIndex = 33
        Me.Nm14.Tag = ""
        Me.Nm14.Text = "оплата праці"
        Me.Nm14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm13
        '
        Me.Nm13.Enabled = False
        Me.Nm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm13.Location = New System.Drawing.Point(175, 36)
        Me.Nm13.Multiline = True
        Me.Nm13.Name = "Nm13"
        Me.Nm13.Size = New System.Drawing.Size(115, 18)
        Me.Nm13.TabIndex = 32
        Me.Nm13.Tag = ""
        Me.Nm13.Text = "придбання товару"
        Me.Nm13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm12
        '
        Me.Nm12.Enabled = False
        Me.Nm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm12.Location = New System.Drawing.Point(60, 18)
        Me.Nm12.Multiline = True
        Me.Nm12.Name = "Nm12"
        Me.Nm12.Size = New System.Drawing.Size(115, 36)
        Me.Nm12.TabIndex = 31
        Me.Nm12.Tag = ""
        Me.Nm12.Text = "Загальна сума доходу"
        Me.Nm12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Nm11
        '
        Me.Nm11.Enabled = False
        Me.Nm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm11.Location = New System.Drawing.Point(5, 18)
        Me.Nm11.Multiline = True
        Me.Nm11.Name = "Nm11"
        Me.Nm11.Size = New System.Drawing.Size(55, 36)
        Me.Nm11.TabIndex = 30
        Me.Nm11.Tag = ""
        Me.Nm11.Text = "КВЕД"
        Me.Nm11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt046
        '
        Me.txt046.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt046.Location = New System.Drawing.Point(520, 123)
        Me.txt046.Name = "txt046"
        Me.txt046.ReadOnly = True
        Me.txt046.Size = New System.Drawing.Size(115, 23)
        Me.txt046.TabIndex = 24
        Me.txt046.Tag = ""
        Me.txt046.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt045
        '
        Me.txt045.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt045.Location = New System.Drawing.Point(405, 123)
        Me.txt045.Name = "txt045"
        Me.txt045.Size = New System.Drawing.Size(115, 23)
        Me.txt045.TabIndex = 23
        Me.txt045.Tag = ""
        Me.txt045.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt044
        '
        Me.txt044.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt044.Location = New System.Drawing.Point(290, 123)
        Me.txt044.Name = "txt044"
        Me.txt044.Size = New System.Drawing.Size(115, 23)
        Me.txt044.TabIndex = 22
        Me.txt044.Tag = ""
        Me.txt044.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt043
        '
        Me.txt043.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt043.Location = New System.Drawing.Point(175, 123)
        Me.txt043.Name = "txt043"
        Me.txt043.Size = New System.Drawing.Size(115, 23)
        Me.txt043.TabIndex = 21
        Me.txt043.Tag = ""
        Me.txt043.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt042
        '
        Me.txt042.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt042.Location = New System.Drawing.Point(60, 123)
        Me.txt042.Name = "txt042"
        Me.txt042.Size = New System.Drawing.Size(115, 23)
        Me.txt042.TabIndex = 20
        Me.txt042.Tag = ""
        Me.txt042.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt041
        '
        Me.txt041.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt041.Location = New System.Drawing.Point(5, 123)
        Me.txt041.Name = "txt041"
        Me.txt041.Size = New System.Drawing.Size(55, 23)
        Me.txt041.TabIndex = 19
        Me.txt041.Tag = "КВЕД"
        Me.txt041.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt056
        '
        Me.txt056.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt056.Location = New System.Drawing.Point(520, 146)
        Me.txt056.Name = "txt056"
        Me.txt056.ReadOnly = True
        Me.txt056.Size = New System.Drawing.Size(115, 23)
        Me.txt056.TabIndex = 30
        Me.txt056.Tag = ""
        Me.txt056.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt055
        '
        Me.txt055.BackColor = System.Drawing.SystemColors.Control
        Me.txt055.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt055.Location = New System.Drawing.Point(405, 146)
        Me.txt055.Name = "txt055"
        Me.txt055.ReadOnly = True
        Me.txt055.Size = New System.Drawing.Size(115, 23)
        Me.txt055.TabIndex = 29
        Me.txt055.Tag = ""
        Me.txt055.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt054
        '
        Me.txt054.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt054.Location = New System.Drawing.Point(290, 146)
        Me.txt054.Name = "txt054"
        Me.txt054.ReadOnly = True
        Me.txt054.Size = New System.Drawing.Size(115, 23)
        Me.txt054.TabIndex = 28
        Me.txt054.Tag = ""
        Me.txt054.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt053
        '
        Me.txt053.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt053.Location = New System.Drawing.Point(175, 146)
        Me.txt053.Name = "txt053"
        Me.txt053.ReadOnly = True
        Me.txt053.Size = New System.Drawing.Size(115, 23)
        Me.txt053.TabIndex = 27
        Me.txt053.Tag = ""
        Me.txt053.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt052
        '
        Me.txt052.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt052.Location = New System.Drawing.Point(60, 146)
        Me.txt052.Name = "txt052"
        Me.txt052.ReadOnly = True
        Me.txt052.Size = New System.Drawing.Size(115, 23)
        Me.txt052.TabIndex = 26
        Me.txt052.Tag = ""
        Me.txt052.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt036
        '
        Me.txt036.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt036.Location = New System.Drawing.Point(520, 100)
        Me.txt036.Name = "txt036"
        Me.txt036.ReadOnly = True
        Me.txt036.Size = New System.Drawing.Size(115, 23)
        Me.txt036.TabIndex = 18
        Me.txt036.Tag = ""
        Me.txt036.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt035
        '
        Me.txt035.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt035.Location = New System.Drawing.Point(405, 100)
        Me.txt035.Name = "txt035"
        Me.txt035.Size = New System.Drawing.Size(115, 23)
        Me.txt035.TabIndex = 17
        Me.txt035.Tag = ""
        Me.txt035.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt034
        '
        Me.txt034.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt034.Location = New System.Drawing.Point(290, 100)
        Me.txt034.Name = "txt034"
        Me.txt034.Size = New System.Drawing.Size(115, 23)
        Me.txt034.TabIndex = 16
        Me.txt034.Tag = ""
        Me.txt034.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt033
        '
        Me.txt033.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt033.Location = New System.Drawing.Point(175, 100)
        Me.txt033.Name = "txt033"
        Me.txt033.Size = New System.Drawing.Size(115, 23)
        Me.txt033.TabIndex = 15
        Me.txt033.Tag = ""
        Me.txt033.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt032
        '
        Me.txt032.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt032.Location = New System.Drawing.Point(60, 100)
        Me.txt032.Name = "txt032"
        Me.txt032.Size = New System.Drawing.Size(115, 23)
        Me.txt032.TabIndex = 14
        Me.txt032.Tag = ""
        Me.txt032.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt031
        '
        Me.txt031.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt031.Location = New System.Drawing.Point(5, 100)
        Me.txt031.Name = "txt031"
        Me.txt031.Size = New System.Drawing.Size(55, 23)
        Me.txt031.TabIndex = 13
        Me.txt031.Tag = "КВЕД"
        Me.txt031.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt026
        '
        Me.txt026.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt026.Location = New System.Drawing.Point(520, 77)
        Me.txt026.Name = "txt026"
        Me.txt026.ReadOnly = True
        Me.txt026.Size = New System.Drawing.Size(115, 23)
        Me.txt026.TabIndex = 12
        Me.txt026.Tag = ""
        Me.txt026.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt025
        '
        Me.txt025.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt025.Location = New System.Drawing.Point(405, 77)
        Me.txt025.Name = "txt025"
        Me.txt025.Size = New System.Drawing.Size(115, 23)
        Me.txt025.TabIndex = 11
        Me.txt025.Tag = ""
        Me.txt025.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt024
        '
        Me.txt024.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt024.Location = New System.Drawing.Point(290, 77)
        Me.txt024.Name = "txt024"
        Me.txt024.Size = New System.Drawing.Size(115, 23)
        Me.txt024.TabIndex = 10
        Me.txt024.Tag = ""
        Me.txt024.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt023
        '
        Me.txt023.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt023.Location = New System.Drawing.Point(175, 77)
        Me.txt023.Name = "txt023"
        Me.txt023.Size = New System.Drawing.Size(115, 23)
        Me.txt023.TabIndex = 9
        Me.txt023.Tag = ""
        Me.txt023.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt022
        '
        Me.txt022.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt022.Location = New System.Drawing.Point(60, 77)
        Me.txt022.Name = "txt022"
        Me.txt022.Size = New System.Drawing.Size(115, 23)
        Me.txt022.TabIndex = 8
        Me.txt022.Tag = ""
        Me.txt022.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt021
        '
        Me.txt021.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt021.Location = New System.Drawing.Point(5, 77)
        Me.txt021.Name = "txt021"
        Me.txt021.Size = New System.Drawing.Size(55, 23)
        Me.txt021.TabIndex = 7
        Me.txt021.Tag = "КВЕД"
        Me.txt021.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt016
        '
        Me.txt016.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt016.Location = New System.Drawing.Point(520, 54)
        Me.txt016.Name = "txt016"
        Me.txt016.ReadOnly = True
        Me.txt016.Size = New System.Drawing.Size(115, 23)
        Me.txt016.TabIndex = 6
        Me.txt016.Tag = ""
        Me.txt016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt015
        '
        Me.txt015.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt015.Location = New System.Drawing.Point(405, 54)
        Me.txt015.Name = "txt015"
        Me.txt015.Size = New System.Drawing.Size(115, 23)
        Me.txt015.TabIndex = 5
        Me.txt015.Tag = ""
        Me.txt015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt014
        '
        Me.txt014.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt014.Location = New System.Drawing.Point(290, 54)
        Me.txt014.Name = "txt014"
        Me.txt014.Size = New System.Drawing.Size(115, 23)
        Me.txt014.TabIndex = 4
        Me.txt014.Tag = ""
        Me.txt014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt013
        '
        Me.txt013.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt013.Location = New System.Drawing.Point(175, 54)
        Me.txt013.Name = "txt013"
        Me.txt013.Size = New System.Drawing.Size(115, 23)
        Me.txt013.TabIndex = 3
        Me.txt013.Tag = ""
        Me.txt013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt012
        '
        Me.txt012.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt012.Location = New System.Drawing.Point(60, 54)
        Me.txt012.Name = "txt012"
        Me.txt012.Size = New System.Drawing.Size(115, 23)
        Me.txt012.TabIndex = 2
        Me.txt012.Tag = ""
        Me.txt012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt011
        '
        Me.txt011.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt011.Location = New System.Drawing.Point(5, 54)
        Me.txt011.Name = "txt011"
        Me.txt011.Size = New System.Drawing.Size(55, 23)
        Me.txt011.TabIndex = 1
        Me.txt011.Tag = "КВЕД"
        Me.txt011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nm17
        '
        Me.Nm17.Enabled = False
        Me.Nm17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Nm17.Location = New System.Drawing.Point(175, 18)
        Me.Nm17.Multiline = True
        Me.Nm17.Name = "Nm17"
        Me.Nm17.Size = New System.Drawing.Size(345, 18)
        Me.Nm17.TabIndex = 36
        Me.Nm17.Tag = ""
        Me.Nm17.Text = "Документально підтверджені витрати"
        Me.Nm17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr0
        '
        Me.Gr0.Controls.Add(Me.btnCalcAvans)
        Me.Gr0.Controls.Add(Me.Label6)
        Me.Gr0.Controls.Add(Me.txt007)
        Me.Gr0.Controls.Add(Me.Label7)
        Me.Gr0.Controls.Add(Me.txt006)
        Me.Gr0.Controls.Add(Me.Label4)
        Me.Gr0.Controls.Add(Me.Label5)
        Me.Gr0.Controls.Add(Me.txt005)
        Me.Gr0.Controls.Add(Me.txt004)
        Me.Gr0.Controls.Add(Me.Label3)
        Me.Gr0.Controls.Add(Me.Label2)
        Me.Gr0.Controls.Add(Me.Label1)
        Me.Gr0.Controls.Add(Me.txt003)
        Me.Gr0.Controls.Add(Me.txt002)
        Me.Gr0.Controls.Add(Me.txt001)
        Me.Gr0.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gr0.Location = New System.Drawing.Point(12, 195)
        Me.Gr0.Name = "Gr0"
        Me.Gr0.Size = New System.Drawing.Size(476, 185)
        Me.Gr0.TabIndex = 4
        Me.Gr0.TabStop = False
        Me.Gr0.Text = "Розрахунок зобов’язань (без інших доходів)"
        '
        'btnCalcAvans
        '
        Me.btnCalcAvans.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCalcAvans.Image = CType(resources.GetObject("btnCalcAvans.Image"), System.Drawing.Image)
        Me.btnCalcAvans.Location = New System.Drawing.Point(360, 156)
        Me.btnCalcAvans.Name = "btnCalcAvans"
        Me.btnCalcAvans.Size = New System.Drawing.Size(21, 23)
        Me.btnCalcAvans.TabIndex = 39
        Me.btnCalcAvans.TabStop = False
        Me.btnCalcAvans.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(10, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(341, 17)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Розрахунок авансових на наступний рік"
        '
        'txt007
        '
        Me.txt007.BackColor = System.Drawing.SystemColors.Control
        Me.txt007.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt007.Location = New System.Drawing.Point(360, 156)
        Me.txt007.Name = "txt007"
        Me.txt007.Size = New System.Drawing.Size(108, 23)
        Me.txt007.TabIndex = 38
        Me.txt007.Tag = "Авансові щоквартальні платежі (якщо розрахунок не потрібний, вкажіть знак мінус)"
        Me.txt007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(10, 137)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(296, 17)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Сума військового збору до сплати"
        '
        'txt006
        '
        Me.txt006.BackColor = System.Drawing.SystemColors.Control
        Me.txt006.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt006.Location = New System.Drawing.Point(360, 133)
        Me.txt006.Name = "txt006"
        Me.txt006.Size = New System.Drawing.Size(108, 23)
        Me.txt006.TabIndex = 36
        Me.txt006.Tag = "Військовий збір від господарської діяльності (без інших доходів)"
        Me.txt006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(10, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(296, 17)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Сума ПДФО (до сплати/повернення)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(10, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(305, 17)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Сума сплачених авансових платежів"
        '
        'txt005
        '
        Me.txt005.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt005.Location = New System.Drawing.Point(360, 110)
        Me.txt005.Name = "txt005"
        Me.txt005.ReadOnly = True
        Me.txt005.Size = New System.Drawing.Size(108, 23)
        Me.txt005.TabIndex = 35
        Me.txt005.Tag = "ПДФО від господарської діяльності (без інших доходів)"
        Me.txt005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt004
        '
        Me.txt004.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt004.Location = New System.Drawing.Point(360, 87)
        Me.txt004.Name = "txt004"
        Me.txt004.Size = New System.Drawing.Size(108, 23)
        Me.txt004.TabIndex = 34
        Me.txt004.Tag = ""
        Me.txt004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(332, 17)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Сума податку на доходи фізичних осіб"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(10, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(332, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Середньомісячний оподаткований дохід"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Кількість місяців одержання доходу"
        '
        'txt003
        '
        Me.txt003.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt003.Location = New System.Drawing.Point(360, 64)
        Me.txt003.Name = "txt003"
        Me.txt003.ReadOnly = True
        Me.txt003.Size = New System.Drawing.Size(108, 23)
        Me.txt003.TabIndex = 33
        Me.txt003.Tag = ""
        Me.txt003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt002
        '
        Me.txt002.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt002.Location = New System.Drawing.Point(360, 41)
        Me.txt002.Name = "txt002"
        Me.txt002.ReadOnly = True
        Me.txt002.Size = New System.Drawing.Size(108, 23)
        Me.txt002.TabIndex = 32
        Me.txt002.Tag = ""
        Me.txt002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt001
        '
        Me.txt001.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt001.Location = New System.Drawing.Point(360, 18)
        Me.txt001.Name = "txt001"
        Me.txt001.Size = New System.Drawing.Size(108, 23)
        Me.txt001.TabIndex = 31
        Me.txt001.Tag = ""
        Me.txt001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(494, 237)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 34)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(494, 273)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 34)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(494, 309)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 34)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(494, 345)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(158, 34)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 460)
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
        'Gr3
        '
        Me.Gr3.Controls.Add(Me.txt104)
        Me.Gr3.Controls.Add(Me.txt103)
        Me.Gr3.Controls.Add(Me.txt102)
        Me.Gr3.Controls.Add(Me.txt101)
        Me.Gr3.Controls.Add(Me.TextBox2)
        Me.Gr3.Controls.Add(Me.TextBox3)
        Me.Gr3.Controls.Add(Me.TextBox6)
        Me.Gr3.Controls.Add(Me.TextBox7)
        Me.Gr3.Controls.Add(Me.txt094)
        Me.Gr3.Controls.Add(Me.txt093)
        Me.Gr3.Controls.Add(Me.txt092)
        Me.Gr3.Controls.Add(Me.txt091)
        Me.Gr3.Controls.Add(Me.txt084)
        Me.Gr3.Controls.Add(Me.txt083)
        Me.Gr3.Controls.Add(Me.txt082)
        Me.Gr3.Controls.Add(Me.txt081)
        Me.Gr3.Controls.Add(Me.txt074)
        Me.Gr3.Controls.Add(Me.txt073)
        Me.Gr3.Controls.Add(Me.txt072)
        Me.Gr3.Controls.Add(Me.txt071)
        Me.Gr3.Controls.Add(Me.txt064)
        Me.Gr3.Controls.Add(Me.txt063)
        Me.Gr3.Controls.Add(Me.txt062)
        Me.Gr3.Controls.Add(Me.txt061)
        Me.Gr3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr3.Location = New System.Drawing.Point(12, 20)
        Me.Gr3.Name = "Gr3"
        Me.Gr3.Size = New System.Drawing.Size(640, 174)
        Me.Gr3.TabIndex = 10
        Me.Gr3.TabStop = False
        Me.Gr3.Text = "Інформація про рухоме майно"
        '
        'txt104
        '
        Me.txt104.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt104.Location = New System.Drawing.Point(520, 146)
        Me.txt104.Name = "txt104"
        Me.txt104.Size = New System.Drawing.Size(115, 23)
        Me.txt104.TabIndex = 39
        Me.txt104.Tag = ""
        Me.txt104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt103
        '
        Me.txt103.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt103.Location = New System.Drawing.Point(405, 146)
        Me.txt103.Name = "txt103"
        Me.txt103.Size = New System.Drawing.Size(115, 23)
        Me.txt103.TabIndex = 38
        Me.txt103.Tag = ""
        Me.txt103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt102
        '
        Me.txt102.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt102.Location = New System.Drawing.Point(60, 146)
        Me.txt102.Name = "txt102"
        Me.txt102.Size = New System.Drawing.Size(345, 23)
        Me.txt102.TabIndex = 37
        Me.txt102.Tag = ""
        '
        'txt101
        '
        Me.txt101.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt101.Location = New System.Drawing.Point(5, 146)
        Me.txt101.Name = "txt101"
        Me.txt101.Size = New System.Drawing.Size(55, 23)
        Me.txt101.TabIndex = 36
        Me.txt101.Tag = "Категорія: 1-легкові, 2-вантажні, 3-човни, 4-літаки, 5-мотоцикли, 6-інші"
        Me.txt101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(405, 18)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(115, 36)
        Me.TextBox2.TabIndex = 34
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Рік випуску"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(520, 18)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(115, 36)
        Me.TextBox3.TabIndex = 35
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Надання в оренду" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1 - так; ' ' - ні)"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(60, 18)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(345, 36)
        Me.TextBox6.TabIndex = 31
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Марка, модель, характеристика"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(5, 18)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(55, 36)
        Me.TextBox7.TabIndex = 30
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Категорія об’єкта"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt094
        '
        Me.txt094.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt094.Location = New System.Drawing.Point(520, 123)
        Me.txt094.Name = "txt094"
        Me.txt094.Size = New System.Drawing.Size(115, 23)
        Me.txt094.TabIndex = 29
        Me.txt094.Tag = ""
        Me.txt094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt093
        '
        Me.txt093.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt093.Location = New System.Drawing.Point(405, 123)
        Me.txt093.Name = "txt093"
        Me.txt093.Size = New System.Drawing.Size(115, 23)
        Me.txt093.TabIndex = 28
        Me.txt093.Tag = ""
        Me.txt093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt092
        '
        Me.txt092.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt092.Location = New System.Drawing.Point(60, 123)
        Me.txt092.Name = "txt092"
        Me.txt092.Size = New System.Drawing.Size(345, 23)
        Me.txt092.TabIndex = 25
        Me.txt092.Tag = ""
        '
        'txt091
        '
        Me.txt091.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt091.Location = New System.Drawing.Point(5, 123)
        Me.txt091.Name = "txt091"
        Me.txt091.Size = New System.Drawing.Size(55, 23)
        Me.txt091.TabIndex = 24
        Me.txt091.Tag = "Категорія: 1-легкові, 2-вантажні, 3-човни, 4-літаки, 5-мотоцикли, 6-інші"
        Me.txt091.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt084
        '
        Me.txt084.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt084.Location = New System.Drawing.Point(520, 100)
        Me.txt084.Name = "txt084"
        Me.txt084.Size = New System.Drawing.Size(115, 23)
        Me.txt084.TabIndex = 18
        Me.txt084.Tag = ""
        Me.txt084.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt083
        '
        Me.txt083.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt083.Location = New System.Drawing.Point(405, 100)
        Me.txt083.Name = "txt083"
        Me.txt083.Size = New System.Drawing.Size(115, 23)
        Me.txt083.TabIndex = 17
        Me.txt083.Tag = ""
        Me.txt083.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt082
        '
        Me.txt082.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt082.Location = New System.Drawing.Point(60, 100)
        Me.txt082.Name = "txt082"
        Me.txt082.Size = New System.Drawing.Size(345, 23)
        Me.txt082.TabIndex = 14
        Me.txt082.Tag = ""
        '
        'txt081
        '
        Me.txt081.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt081.Location = New System.Drawing.Point(5, 100)
        Me.txt081.Name = "txt081"
        Me.txt081.Size = New System.Drawing.Size(55, 23)
        Me.txt081.TabIndex = 13
        Me.txt081.Tag = "Категорія: 1-легкові, 2-вантажні, 3-човни, 4-літаки, 5-мотоцикли, 6-інші"
        Me.txt081.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt074
        '
        Me.txt074.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt074.Location = New System.Drawing.Point(520, 77)
        Me.txt074.Name = "txt074"
        Me.txt074.Size = New System.Drawing.Size(115, 23)
        Me.txt074.TabIndex = 12
        Me.txt074.Tag = ""
        Me.txt074.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt073
        '
        Me.txt073.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt073.Location = New System.Drawing.Point(405, 77)
        Me.txt073.Name = "txt073"
        Me.txt073.Size = New System.Drawing.Size(115, 23)
        Me.txt073.TabIndex = 11
        Me.txt073.Tag = ""
        Me.txt073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt072
        '
        Me.txt072.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt072.Location = New System.Drawing.Point(60, 77)
        Me.txt072.Name = "txt072"
        Me.txt072.Size = New System.Drawing.Size(345, 23)
        Me.txt072.TabIndex = 8
        Me.txt072.Tag = ""
        '
        'txt071
        '
        Me.txt071.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt071.Location = New System.Drawing.Point(5, 77)
        Me.txt071.Name = "txt071"
        Me.txt071.Size = New System.Drawing.Size(55, 23)
        Me.txt071.TabIndex = 7
        Me.txt071.Tag = "Категорія: 1-легкові, 2-вантажні, 3-човни, 4-літаки, 5-мотоцикли, 6-інші"
        Me.txt071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt064
        '
        Me.txt064.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt064.Location = New System.Drawing.Point(520, 54)
        Me.txt064.Name = "txt064"
        Me.txt064.Size = New System.Drawing.Size(115, 23)
        Me.txt064.TabIndex = 6
        Me.txt064.Tag = ""
        Me.txt064.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt063
        '
        Me.txt063.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt063.Location = New System.Drawing.Point(405, 54)
        Me.txt063.Name = "txt063"
        Me.txt063.Size = New System.Drawing.Size(115, 23)
        Me.txt063.TabIndex = 5
        Me.txt063.Tag = ""
        Me.txt063.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt062
        '
        Me.txt062.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt062.Location = New System.Drawing.Point(60, 54)
        Me.txt062.Name = "txt062"
        Me.txt062.Size = New System.Drawing.Size(345, 23)
        Me.txt062.TabIndex = 2
        Me.txt062.Tag = ""
        '
        'txt061
        '
        Me.txt061.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt061.Location = New System.Drawing.Point(5, 54)
        Me.txt061.Name = "txt061"
        Me.txt061.Size = New System.Drawing.Size(55, 23)
        Me.txt061.TabIndex = 1
        Me.txt061.Tag = "Категорія: 1-легкові, 2-вантажні, 3-човни, 4-літаки, 5-мотоцикли, 6-інші"
        Me.txt061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTabl
        '
        Me.cmbTabl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTabl.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cmbTabl.FormattingEnabled = True
        Me.cmbTabl.Items.AddRange(New Object() {" Доходи по КВЕД", " Нерухоме майно", "  Рухоме майно", "  Інші  доходи"})
        Me.cmbTabl.Location = New System.Drawing.Point(494, 208)
        Me.cmbTabl.Name = "cmbTabl"
        Me.cmbTabl.Size = New System.Drawing.Size(158, 25)
        Me.cmbTabl.TabIndex = 106
        Me.cmbTabl.TabStop = False
        '
        'Gr2
        '
        Me.Gr2.Controls.Add(Me.txt156)
        Me.Gr2.Controls.Add(Me.txt155)
        Me.Gr2.Controls.Add(Me.txt154)
        Me.Gr2.Controls.Add(Me.txt153)
        Me.Gr2.Controls.Add(Me.txt152)
        Me.Gr2.Controls.Add(Me.txt151)
        Me.Gr2.Controls.Add(Me.TextBox4)
        Me.Gr2.Controls.Add(Me.TextBox5)
        Me.Gr2.Controls.Add(Me.TextBox8)
        Me.Gr2.Controls.Add(Me.TextBox9)
        Me.Gr2.Controls.Add(Me.TextBox10)
        Me.Gr2.Controls.Add(Me.TextBox11)
        Me.Gr2.Controls.Add(Me.txt146)
        Me.Gr2.Controls.Add(Me.txt145)
        Me.Gr2.Controls.Add(Me.txt144)
        Me.Gr2.Controls.Add(Me.txt143)
        Me.Gr2.Controls.Add(Me.txt142)
        Me.Gr2.Controls.Add(Me.txt141)
        Me.Gr2.Controls.Add(Me.txt136)
        Me.Gr2.Controls.Add(Me.txt135)
        Me.Gr2.Controls.Add(Me.txt134)
        Me.Gr2.Controls.Add(Me.txt133)
        Me.Gr2.Controls.Add(Me.txt132)
        Me.Gr2.Controls.Add(Me.txt131)
        Me.Gr2.Controls.Add(Me.txt126)
        Me.Gr2.Controls.Add(Me.txt125)
        Me.Gr2.Controls.Add(Me.txt124)
        Me.Gr2.Controls.Add(Me.txt123)
        Me.Gr2.Controls.Add(Me.txt122)
        Me.Gr2.Controls.Add(Me.txt121)
        Me.Gr2.Controls.Add(Me.txt116)
        Me.Gr2.Controls.Add(Me.txt115)
        Me.Gr2.Controls.Add(Me.txt114)
        Me.Gr2.Controls.Add(Me.txt113)
        Me.Gr2.Controls.Add(Me.txt112)
        Me.Gr2.Controls.Add(Me.txt111)
        Me.Gr2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr2.Location = New System.Drawing.Point(12, 20)
        Me.Gr2.Name = "Gr2"
        Me.Gr2.Size = New System.Drawing.Size(640, 174)
        Me.Gr2.TabIndex = 107
        Me.Gr2.TabStop = False
        Me.Gr2.Text = "Інформація про нерухомість"
        '
        'txt156
        '
        Me.txt156.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt156.Location = New System.Drawing.Point(537, 146)
        Me.txt156.Name = "txt156"
        Me.txt156.Size = New System.Drawing.Size(98, 23)
        Me.txt156.TabIndex = 41
        Me.txt156.Tag = ""
        Me.txt156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt155
        '
        Me.txt155.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt155.Location = New System.Drawing.Point(450, 146)
        Me.txt155.Name = "txt155"
        Me.txt155.Size = New System.Drawing.Size(87, 23)
        Me.txt155.TabIndex = 40
        Me.txt155.Tag = ""
        Me.txt155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt154
        '
        Me.txt154.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt154.Location = New System.Drawing.Point(360, 146)
        Me.txt154.Name = "txt154"
        Me.txt154.Size = New System.Drawing.Size(90, 23)
        Me.txt154.TabIndex = 39
        Me.txt154.Tag = ""
        Me.txt154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt153
        '
        Me.txt153.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt153.Location = New System.Drawing.Point(290, 146)
        Me.txt153.Name = "txt153"
        Me.txt153.Size = New System.Drawing.Size(70, 23)
        Me.txt153.TabIndex = 38
        Me.txt153.Tag = ""
        Me.txt153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt152
        '
        Me.txt152.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt152.Location = New System.Drawing.Point(60, 146)
        Me.txt152.Name = "txt152"
        Me.txt152.Size = New System.Drawing.Size(230, 23)
        Me.txt152.TabIndex = 37
        Me.txt152.Tag = ""
        '
        'txt151
        '
        Me.txt151.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt151.Location = New System.Drawing.Point(5, 146)
        Me.txt151.Name = "txt151"
        Me.txt151.Size = New System.Drawing.Size(55, 23)
        Me.txt151.TabIndex = 36
        Me.txt151.Tag = "Категорія: 1-земля, 2-будинок, 3-квартира, 4-дача, 5-гараж, 6-водойми, 7-інше"
        Me.txt151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TextBox10.Text = "Місцезнаходження" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(країна, адреса)"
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
        'txt146
        '
        Me.txt146.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt146.Location = New System.Drawing.Point(537, 123)
        Me.txt146.Name = "txt146"
        Me.txt146.Size = New System.Drawing.Size(98, 23)
        Me.txt146.TabIndex = 24
        Me.txt146.Tag = ""
        Me.txt146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt145
        '
        Me.txt145.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt145.Location = New System.Drawing.Point(450, 123)
        Me.txt145.Name = "txt145"
        Me.txt145.Size = New System.Drawing.Size(87, 23)
        Me.txt145.TabIndex = 23
        Me.txt145.Tag = ""
        Me.txt145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt144
        '
        Me.txt144.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt144.Location = New System.Drawing.Point(360, 123)
        Me.txt144.Name = "txt144"
        Me.txt144.Size = New System.Drawing.Size(90, 23)
        Me.txt144.TabIndex = 22
        Me.txt144.Tag = ""
        Me.txt144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt143
        '
        Me.txt143.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt143.Location = New System.Drawing.Point(290, 123)
        Me.txt143.Name = "txt143"
        Me.txt143.Size = New System.Drawing.Size(70, 23)
        Me.txt143.TabIndex = 21
        Me.txt143.Tag = ""
        Me.txt143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt142
        '
        Me.txt142.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt142.Location = New System.Drawing.Point(60, 123)
        Me.txt142.Name = "txt142"
        Me.txt142.Size = New System.Drawing.Size(230, 23)
        Me.txt142.TabIndex = 20
        Me.txt142.Tag = ""
        '
        'txt141
        '
        Me.txt141.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt141.Location = New System.Drawing.Point(5, 123)
        Me.txt141.Name = "txt141"
        Me.txt141.Size = New System.Drawing.Size(55, 23)
        Me.txt141.TabIndex = 19
        Me.txt141.Tag = "Категорія: 1-земля, 2-будинок, 3-квартира, 4-дача, 5-гараж, 6-водойми, 7-інше"
        Me.txt141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt136
        '
        Me.txt136.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt136.Location = New System.Drawing.Point(537, 100)
        Me.txt136.Name = "txt136"
        Me.txt136.Size = New System.Drawing.Size(98, 23)
        Me.txt136.TabIndex = 18
        Me.txt136.Tag = ""
        Me.txt136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt135
        '
        Me.txt135.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt135.Location = New System.Drawing.Point(450, 100)
        Me.txt135.Name = "txt135"
        Me.txt135.Size = New System.Drawing.Size(87, 23)
        Me.txt135.TabIndex = 17
        Me.txt135.Tag = ""
        Me.txt135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt134
        '
        Me.txt134.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt134.Location = New System.Drawing.Point(360, 100)
        Me.txt134.Name = "txt134"
        Me.txt134.Size = New System.Drawing.Size(90, 23)
        Me.txt134.TabIndex = 16
        Me.txt134.Tag = ""
        Me.txt134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt133
        '
        Me.txt133.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt133.Location = New System.Drawing.Point(290, 100)
        Me.txt133.Name = "txt133"
        Me.txt133.Size = New System.Drawing.Size(70, 23)
        Me.txt133.TabIndex = 15
        Me.txt133.Tag = ""
        Me.txt133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt132
        '
        Me.txt132.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt132.Location = New System.Drawing.Point(60, 100)
        Me.txt132.Name = "txt132"
        Me.txt132.Size = New System.Drawing.Size(230, 23)
        Me.txt132.TabIndex = 14
        Me.txt132.Tag = ""
        '
        'txt131
        '
        Me.txt131.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt131.Location = New System.Drawing.Point(5, 100)
        Me.txt131.Name = "txt131"
        Me.txt131.Size = New System.Drawing.Size(55, 23)
        Me.txt131.TabIndex = 13
        Me.txt131.Tag = "Категорія: 1-земля, 2-будинок, 3-квартира, 4-дача, 5-гараж, 6-водойми, 7-інше"
        Me.txt131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt126
        '
        Me.txt126.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt126.Location = New System.Drawing.Point(537, 77)
        Me.txt126.Name = "txt126"
        Me.txt126.Size = New System.Drawing.Size(98, 23)
        Me.txt126.TabIndex = 12
        Me.txt126.Tag = ""
        Me.txt126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt125
        '
        Me.txt125.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt125.Location = New System.Drawing.Point(450, 77)
        Me.txt125.Name = "txt125"
        Me.txt125.Size = New System.Drawing.Size(87, 23)
        Me.txt125.TabIndex = 11
        Me.txt125.Tag = ""
        Me.txt125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt124
        '
        Me.txt124.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt124.Location = New System.Drawing.Point(360, 77)
        Me.txt124.Name = "txt124"
        Me.txt124.Size = New System.Drawing.Size(90, 23)
        Me.txt124.TabIndex = 10
        Me.txt124.Tag = ""
        Me.txt124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt123
        '
        Me.txt123.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt123.Location = New System.Drawing.Point(290, 77)
        Me.txt123.Name = "txt123"
        Me.txt123.Size = New System.Drawing.Size(70, 23)
        Me.txt123.TabIndex = 9
        Me.txt123.Tag = ""
        Me.txt123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt122
        '
        Me.txt122.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt122.Location = New System.Drawing.Point(60, 77)
        Me.txt122.Name = "txt122"
        Me.txt122.Size = New System.Drawing.Size(230, 23)
        Me.txt122.TabIndex = 8
        Me.txt122.Tag = ""
        '
        'txt121
        '
        Me.txt121.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt121.Location = New System.Drawing.Point(5, 77)
        Me.txt121.Name = "txt121"
        Me.txt121.Size = New System.Drawing.Size(55, 23)
        Me.txt121.TabIndex = 7
        Me.txt121.Tag = "Категорія: 1-земля, 2-будинок, 3-квартира, 4-дача, 5-гараж, 6-водойми, 7-інше"
        Me.txt121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt116
        '
        Me.txt116.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt116.Location = New System.Drawing.Point(537, 54)
        Me.txt116.Name = "txt116"
        Me.txt116.Size = New System.Drawing.Size(98, 23)
        Me.txt116.TabIndex = 6
        Me.txt116.Tag = ""
        Me.txt116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt115
        '
        Me.txt115.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt115.Location = New System.Drawing.Point(450, 54)
        Me.txt115.Name = "txt115"
        Me.txt115.Size = New System.Drawing.Size(87, 23)
        Me.txt115.TabIndex = 5
        Me.txt115.Tag = ""
        Me.txt115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt114
        '
        Me.txt114.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt114.Location = New System.Drawing.Point(360, 54)
        Me.txt114.Name = "txt114"
        Me.txt114.Size = New System.Drawing.Size(90, 23)
        Me.txt114.TabIndex = 4
        Me.txt114.Tag = ""
        Me.txt114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt113
        '
        Me.txt113.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt113.Location = New System.Drawing.Point(290, 54)
        Me.txt113.Name = "txt113"
        Me.txt113.Size = New System.Drawing.Size(70, 23)
        Me.txt113.TabIndex = 3
        Me.txt113.Tag = ""
        Me.txt113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt112
        '
        Me.txt112.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt112.Location = New System.Drawing.Point(60, 54)
        Me.txt112.Name = "txt112"
        Me.txt112.Size = New System.Drawing.Size(230, 23)
        Me.txt112.TabIndex = 2
        Me.txt112.Tag = ""
        '
        'txt111
        '
        Me.txt111.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt111.Location = New System.Drawing.Point(5, 54)
        Me.txt111.Name = "txt111"
        Me.txt111.Size = New System.Drawing.Size(55, 23)
        Me.txt111.TabIndex = 1
        Me.txt111.Tag = "Категорія: 1-земля, 2-будинок, 3-квартира, 4-дача, 5-гараж, 6-водойми, 7-інше"
        Me.txt111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Gr4
        '
        Me.Gr4.Controls.Add(Me.TextBox48)
        Me.Gr4.Controls.Add(Me.TextBox47)
        Me.Gr4.Controls.Add(Me.txt205)
        Me.Gr4.Controls.Add(Me.txt204)
        Me.Gr4.Controls.Add(Me.txt203)
        Me.Gr4.Controls.Add(Me.txt202)
        Me.Gr4.Controls.Add(Me.txt201)
        Me.Gr4.Controls.Add(Me.TextBox16)
        Me.Gr4.Controls.Add(Me.TextBox17)
        Me.Gr4.Controls.Add(Me.TextBox18)
        Me.Gr4.Controls.Add(Me.TextBox19)
        Me.Gr4.Controls.Add(Me.TextBox20)
        Me.Gr4.Controls.Add(Me.TextBox21)
        Me.Gr4.Controls.Add(Me.TextBox22)
        Me.Gr4.Controls.Add(Me.txt195)
        Me.Gr4.Controls.Add(Me.txt194)
        Me.Gr4.Controls.Add(Me.txt193)
        Me.Gr4.Controls.Add(Me.txt192)
        Me.Gr4.Controls.Add(Me.txt191)
        Me.Gr4.Controls.Add(Me.TextBox28)
        Me.Gr4.Controls.Add(Me.txt185)
        Me.Gr4.Controls.Add(Me.txt184)
        Me.Gr4.Controls.Add(Me.txt183)
        Me.Gr4.Controls.Add(Me.txt182)
        Me.Gr4.Controls.Add(Me.txt181)
        Me.Gr4.Controls.Add(Me.TextBox34)
        Me.Gr4.Controls.Add(Me.txt175)
        Me.Gr4.Controls.Add(Me.txt174)
        Me.Gr4.Controls.Add(Me.txt173)
        Me.Gr4.Controls.Add(Me.txt172)
        Me.Gr4.Controls.Add(Me.txt171)
        Me.Gr4.Controls.Add(Me.TextBox40)
        Me.Gr4.Controls.Add(Me.txt165)
        Me.Gr4.Controls.Add(Me.txt164)
        Me.Gr4.Controls.Add(Me.txt163)
        Me.Gr4.Controls.Add(Me.txt162)
        Me.Gr4.Controls.Add(Me.txt161)
        Me.Gr4.Controls.Add(Me.TextBox46)
        Me.Gr4.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Gr4.Location = New System.Drawing.Point(12, 20)
        Me.Gr4.Name = "Gr4"
        Me.Gr4.Size = New System.Drawing.Size(640, 174)
        Me.Gr4.TabIndex = 108
        Me.Gr4.TabStop = False
        Me.Gr4.Text = "Інформація про інші джерела доходів"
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
        Me.txt205.Tag = ""
        Me.txt205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt204
        '
        Me.txt204.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt204.Location = New System.Drawing.Point(449, 146)
        Me.txt204.Name = "txt204"
        Me.txt204.Size = New System.Drawing.Size(93, 23)
        Me.txt204.TabIndex = 40
        Me.txt204.Tag = ""
        Me.txt204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt203
        '
        Me.txt203.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt203.Location = New System.Drawing.Point(356, 146)
        Me.txt203.Name = "txt203"
        Me.txt203.Size = New System.Drawing.Size(93, 23)
        Me.txt203.TabIndex = 39
        Me.txt203.Tag = ""
        Me.txt203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt202
        '
        Me.txt202.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt202.Location = New System.Drawing.Point(263, 146)
        Me.txt202.Name = "txt202"
        Me.txt202.Size = New System.Drawing.Size(93, 23)
        Me.txt202.TabIndex = 38
        Me.txt202.Tag = ""
        Me.txt202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt201
        '
        Me.txt201.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt201.Location = New System.Drawing.Point(169, 146)
        Me.txt201.Name = "txt201"
        Me.txt201.Size = New System.Drawing.Size(94, 23)
        Me.txt201.TabIndex = 37
        Me.txt201.Tag = ""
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
        Me.TextBox17.Location = New System.Drawing.Point(450, 36)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(93, 18)
        Me.TextBox17.TabIndex = 34
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "ПДФО"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.txt195.Tag = ""
        Me.txt195.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt194
        '
        Me.txt194.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt194.Location = New System.Drawing.Point(449, 123)
        Me.txt194.Name = "txt194"
        Me.txt194.Size = New System.Drawing.Size(93, 23)
        Me.txt194.TabIndex = 23
        Me.txt194.Tag = ""
        Me.txt194.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt193
        '
        Me.txt193.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt193.Location = New System.Drawing.Point(356, 123)
        Me.txt193.Name = "txt193"
        Me.txt193.Size = New System.Drawing.Size(93, 23)
        Me.txt193.TabIndex = 22
        Me.txt193.Tag = ""
        Me.txt193.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt192
        '
        Me.txt192.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt192.Location = New System.Drawing.Point(263, 123)
        Me.txt192.Name = "txt192"
        Me.txt192.Size = New System.Drawing.Size(93, 23)
        Me.txt192.TabIndex = 21
        Me.txt192.Tag = ""
        Me.txt192.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt191
        '
        Me.txt191.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt191.Location = New System.Drawing.Point(169, 123)
        Me.txt191.Name = "txt191"
        Me.txt191.Size = New System.Drawing.Size(94, 23)
        Me.txt191.TabIndex = 20
        Me.txt191.Tag = ""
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
        Me.txt185.Tag = ""
        Me.txt185.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt184
        '
        Me.txt184.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt184.Location = New System.Drawing.Point(449, 100)
        Me.txt184.Name = "txt184"
        Me.txt184.Size = New System.Drawing.Size(93, 23)
        Me.txt184.TabIndex = 17
        Me.txt184.Tag = ""
        Me.txt184.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt183
        '
        Me.txt183.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt183.Location = New System.Drawing.Point(356, 100)
        Me.txt183.Name = "txt183"
        Me.txt183.Size = New System.Drawing.Size(93, 23)
        Me.txt183.TabIndex = 16
        Me.txt183.Tag = ""
        Me.txt183.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt182
        '
        Me.txt182.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt182.Location = New System.Drawing.Point(263, 100)
        Me.txt182.Name = "txt182"
        Me.txt182.Size = New System.Drawing.Size(93, 23)
        Me.txt182.TabIndex = 15
        Me.txt182.Tag = ""
        Me.txt182.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt181
        '
        Me.txt181.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt181.Location = New System.Drawing.Point(169, 100)
        Me.txt181.Name = "txt181"
        Me.txt181.Size = New System.Drawing.Size(94, 23)
        Me.txt181.TabIndex = 14
        Me.txt181.Tag = ""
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
        Me.txt175.Tag = ""
        Me.txt175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt174
        '
        Me.txt174.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt174.Location = New System.Drawing.Point(449, 77)
        Me.txt174.Name = "txt174"
        Me.txt174.Size = New System.Drawing.Size(93, 23)
        Me.txt174.TabIndex = 11
        Me.txt174.Tag = ""
        Me.txt174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt173
        '
        Me.txt173.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt173.Location = New System.Drawing.Point(356, 77)
        Me.txt173.Name = "txt173"
        Me.txt173.Size = New System.Drawing.Size(93, 23)
        Me.txt173.TabIndex = 10
        Me.txt173.Tag = ""
        Me.txt173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt172
        '
        Me.txt172.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt172.Location = New System.Drawing.Point(263, 77)
        Me.txt172.Name = "txt172"
        Me.txt172.Size = New System.Drawing.Size(93, 23)
        Me.txt172.TabIndex = 9
        Me.txt172.Tag = ""
        Me.txt172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt171
        '
        Me.txt171.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt171.Location = New System.Drawing.Point(169, 77)
        Me.txt171.Name = "txt171"
        Me.txt171.Size = New System.Drawing.Size(94, 23)
        Me.txt171.TabIndex = 8
        Me.txt171.Tag = ""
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
        Me.TextBox40.Text = "продаж майна"
        '
        'txt165
        '
        Me.txt165.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt165.Location = New System.Drawing.Point(542, 54)
        Me.txt165.Name = "txt165"
        Me.txt165.Size = New System.Drawing.Size(93, 23)
        Me.txt165.TabIndex = 6
        Me.txt165.Tag = ""
        Me.txt165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt164
        '
        Me.txt164.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt164.Location = New System.Drawing.Point(449, 54)
        Me.txt164.Name = "txt164"
        Me.txt164.Size = New System.Drawing.Size(93, 23)
        Me.txt164.TabIndex = 5
        Me.txt164.Tag = ""
        Me.txt164.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt163
        '
        Me.txt163.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt163.Location = New System.Drawing.Point(356, 54)
        Me.txt163.Name = "txt163"
        Me.txt163.Size = New System.Drawing.Size(93, 23)
        Me.txt163.TabIndex = 4
        Me.txt163.Tag = ""
        Me.txt163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt162
        '
        Me.txt162.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt162.Location = New System.Drawing.Point(263, 54)
        Me.txt162.Name = "txt162"
        Me.txt162.Size = New System.Drawing.Size(93, 23)
        Me.txt162.TabIndex = 3
        Me.txt162.Tag = ""
        Me.txt162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt161
        '
        Me.txt161.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt161.Location = New System.Drawing.Point(169, 54)
        Me.txt161.Name = "txt161"
        Me.txt161.Size = New System.Drawing.Size(94, 23)
        Me.txt161.TabIndex = 2
        Me.txt161.Tag = ""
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
        'Gr9
        '
        Me.Gr9.Controls.Add(Me.Label8)
        Me.Gr9.Controls.Add(Me.txt906)
        Me.Gr9.Controls.Add(Me.Label9)
        Me.Gr9.Controls.Add(Me.txt905)
        Me.Gr9.Controls.Add(Me.Label10)
        Me.Gr9.Controls.Add(Me.Label11)
        Me.Gr9.Controls.Add(Me.txt904)
        Me.Gr9.Controls.Add(Me.Label12)
        Me.Gr9.Controls.Add(Me.Label13)
        Me.Gr9.Controls.Add(Me.Label14)
        Me.Gr9.Controls.Add(Me.txt903)
        Me.Gr9.Controls.Add(Me.txt902)
        Me.Gr9.Controls.Add(Me.txt901)
        Me.Gr9.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gr9.Location = New System.Drawing.Point(12, 195)
        Me.Gr9.Name = "Gr9"
        Me.Gr9.Size = New System.Drawing.Size(476, 185)
        Me.Gr9.TabIndex = 109
        Me.Gr9.TabStop = False
        Me.Gr9.Text = "Розрахунок зобов’язань за декларацією"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(10, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(314, 17)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "  сума військового збору до сплати"
        '
        'txt906
        '
        Me.txt906.BackColor = System.Drawing.SystemColors.Control
        Me.txt906.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt906.Location = New System.Drawing.Point(360, 156)
        Me.txt906.Name = "txt906"
        Me.txt906.ReadOnly = True
        Me.txt906.Size = New System.Drawing.Size(108, 23)
        Me.txt906.TabIndex = 38
        Me.txt906.Tag = "Військовий збір до сплати"
        Me.txt906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(10, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(314, 17)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "  сума ПДФО (до сплати/повернення)"
        '
        'txt905
        '
        Me.txt905.BackColor = System.Drawing.SystemColors.Control
        Me.txt905.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt905.Location = New System.Drawing.Point(360, 133)
        Me.txt905.Name = "txt905"
        Me.txt905.ReadOnly = True
        Me.txt905.Size = New System.Drawing.Size(108, 23)
        Me.txt905.TabIndex = 36
        Me.txt905.Tag = "Податок з доходів до сплати"
        Me.txt905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(10, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(296, 17)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "За декларацією до сплати ВСЬОГО:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(10, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(323, 17)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Військовий збір, що підлягає сплаті"
        '
        'txt904
        '
        Me.txt904.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt904.Location = New System.Drawing.Point(360, 87)
        Me.txt904.Name = "txt904"
        Me.txt904.ReadOnly = True
        Me.txt904.Size = New System.Drawing.Size(108, 23)
        Me.txt904.TabIndex = 34
        Me.txt904.Tag = ""
        Me.txt904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(10, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(332, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "ПДФО, що підлягає самостійній сплаті"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(10, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(314, 17)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Військовий збір, сплачений агентом"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(10, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(215, 17)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "ПДФО, сплачений агентом"
        '
        'txt903
        '
        Me.txt903.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt903.Location = New System.Drawing.Point(360, 64)
        Me.txt903.Name = "txt903"
        Me.txt903.ReadOnly = True
        Me.txt903.Size = New System.Drawing.Size(108, 23)
        Me.txt903.TabIndex = 33
        Me.txt903.Tag = ""
        Me.txt903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt902
        '
        Me.txt902.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt902.Location = New System.Drawing.Point(360, 41)
        Me.txt902.Name = "txt902"
        Me.txt902.ReadOnly = True
        Me.txt902.Size = New System.Drawing.Size(108, 23)
        Me.txt902.TabIndex = 32
        Me.txt902.Tag = ""
        Me.txt902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt901
        '
        Me.txt901.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt901.Location = New System.Drawing.Point(360, 18)
        Me.txt901.Name = "txt901"
        Me.txt901.ReadOnly = True
        Me.txt901.Size = New System.Drawing.Size(108, 23)
        Me.txt901.TabIndex = 31
        Me.txt901.Tag = ""
        Me.txt901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr5
        '
        Me.Gr5.Controls.Add(Me.txt215)
        Me.Gr5.Controls.Add(Me.txt216)
        Me.Gr5.Controls.Add(Me.Label17)
        Me.Gr5.Controls.Add(Me.Label18)
        Me.Gr5.Controls.Add(Me.txt212)
        Me.Gr5.Controls.Add(Me.txt213)
        Me.Gr5.Controls.Add(Me.Label15)
        Me.Gr5.Controls.Add(Me.Label16)
        Me.Gr5.Controls.Add(Me.txt211)
        Me.Gr5.Controls.Add(Me.txt214)
        Me.Gr5.Controls.Add(Me.Label22)
        Me.Gr5.Controls.Add(Me.Label23)
        Me.Gr5.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Gr5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Gr5.Location = New System.Drawing.Point(12, 382)
        Me.Gr5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr5.Name = "Gr5"
        Me.Gr5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Gr5.Size = New System.Drawing.Size(640, 69)
        Me.Gr5.TabIndex = 110
        Me.Gr5.TabStop = False
        Me.Gr5.Text = "Розрахунок уточнення"
        Me.Gr5.Visible = False
        '
        'txt215
        '
        Me.txt215.BackColor = System.Drawing.SystemColors.Window
        Me.txt215.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt215.Location = New System.Drawing.Point(380, 42)
        Me.txt215.Name = "txt215"
        Me.txt215.Size = New System.Drawing.Size(91, 23)
        Me.txt215.TabIndex = 41
        Me.txt215.Tag = "Штраф (3% від суми недоплати)"
        Me.txt215.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt216
        '
        Me.txt216.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt216.Location = New System.Drawing.Point(543, 42)
        Me.txt216.Name = "txt216"
        Me.txt216.Size = New System.Drawing.Size(91, 23)
        Me.txt216.TabIndex = 42
        Me.txt216.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt216.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt212
        '
        Me.txt212.BackColor = System.Drawing.SystemColors.Window
        Me.txt212.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt212.Location = New System.Drawing.Point(380, 17)
        Me.txt212.Name = "txt212"
        Me.txt212.Size = New System.Drawing.Size(91, 23)
        Me.txt212.TabIndex = 37
        Me.txt212.Tag = "Штраф (3% від суми недоплати)"
        Me.txt212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt213
        '
        Me.txt213.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt213.Location = New System.Drawing.Point(543, 17)
        Me.txt213.Name = "txt213"
        Me.txt213.Size = New System.Drawing.Size(91, 23)
        Me.txt213.TabIndex = 38
        Me.txt213.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txt213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'txt211
        '
        Me.txt211.BackColor = System.Drawing.SystemColors.Window
        Me.txt211.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt211.Location = New System.Drawing.Point(210, 17)
        Me.txt211.Name = "txt211"
        Me.txt211.Size = New System.Drawing.Size(91, 23)
        Me.txt211.TabIndex = 35
        Me.txt211.Tag = "Сума ПДФО у звітному документі"
        Me.txt211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt214
        '
        Me.txt214.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt214.Location = New System.Drawing.Point(210, 42)
        Me.txt214.Name = "txt214"
        Me.txt214.Size = New System.Drawing.Size(91, 23)
        Me.txt214.TabIndex = 36
        Me.txt214.Tag = "Сума військового збору у звітному документі"
        Me.txt214.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'J01001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(664, 482)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.cmbTabl)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Gr0)
        Me.Controls.Add(Me.Gr9)
        Me.Controls.Add(Me.Gr4)
        Me.Controls.Add(Me.Gr2)
        Me.Controls.Add(Me.Gr1)
        Me.Controls.Add(Me.Gr3)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J01001"
        Me.Text = "FreeZvit - Декларація про майновий стан + додаток Ф4"
        Me.Gr1.ResumeLayout(False)
        Me.Gr1.PerformLayout()
        Me.Gr0.ResumeLayout(False)
        Me.Gr0.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Gr3.ResumeLayout(False)
        Me.Gr3.PerformLayout()
        Me.Gr2.ResumeLayout(False)
        Me.Gr2.PerformLayout()
        Me.Gr4.ResumeLayout(False)
        Me.Gr4.PerformLayout()
        Me.Gr9.ResumeLayout(False)
        Me.Gr9.PerformLayout()
        Me.Gr5.ResumeLayout(False)
        Me.Gr5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
