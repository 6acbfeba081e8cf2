Partial Class J0602006
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.МенюToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImpXml = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExp2Flash = New System.Windows.Forms.ToolStripMenuItem
        Me.lblTin = New System.Windows.Forms.Label
        Me.cmbZem = New System.Windows.Forms.ComboBox
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNUM = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtKOATUU = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbDPI = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt3000 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tNd = New System.Windows.Forms.TextBox
        Me.tNm = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tUd = New System.Windows.Forms.TextBox
        Me.tUm = New System.Windows.Forms.TextBox
        Me.Pn00 = New System.Windows.Forms.Panel
        Me.txt001 = New System.Windows.Forms.TextBox
        Me.txt002 = New System.Windows.Forms.TextBox
        Me.txt003 = New System.Windows.Forms.TextBox
        Me.txt004 = New System.Windows.Forms.TextBox
        Me.txt005 = New System.Windows.Forms.TextBox
        Me.txt006 = New System.Windows.Forms.TextBox
        Me.txt007 = New System.Windows.Forms.TextBox
        Me.txt008 = New System.Windows.Forms.TextBox
        Me.txt009 = New System.Windows.Forms.TextBox
        Me.txt010 = New System.Windows.Forms.TextBox
        Me.txt011 = New System.Windows.Forms.TextBox
        Me.txt012 = New System.Windows.Forms.TextBox
        Me.txt013 = New System.Windows.Forms.TextBox
        Me.txt014 = New System.Windows.Forms.TextBox
        Me.txt015 = New System.Windows.Forms.TextBox
        Me.txtB0 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Pn01 = New System.Windows.Forms.Panel
        Me.txt101 = New System.Windows.Forms.TextBox
        Me.txt102 = New System.Windows.Forms.TextBox
        Me.txt103 = New System.Windows.Forms.TextBox
        Me.txt104 = New System.Windows.Forms.TextBox
        Me.txt105 = New System.Windows.Forms.TextBox
        Me.txt106 = New System.Windows.Forms.TextBox
        Me.txt107 = New System.Windows.Forms.TextBox
        Me.txt108 = New System.Windows.Forms.TextBox
        Me.txt109 = New System.Windows.Forms.TextBox
        Me.txt110 = New System.Windows.Forms.TextBox
        Me.txt111 = New System.Windows.Forms.TextBox
        Me.txtB1 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Pn0 = New System.Windows.Forms.Panel
        Me.Pn1 = New System.Windows.Forms.Panel
        Me.PanelUT = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelSPR = New System.Windows.Forms.Panel
        Me.lblSPR = New System.Windows.Forms.Label
        Me.lstSPR = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.txt3001 = New System.Windows.Forms.TextBox
        Me.txt3002 = New System.Windows.Forms.TextBox
        Me.txt3003 = New System.Windows.Forms.TextBox
        Me.txt3004 = New System.Windows.Forms.TextBox
        Me.txt3005 = New System.Windows.Forms.TextBox
        Me.txt3006 = New System.Windows.Forms.TextBox
        Me.txt3007 = New System.Windows.Forms.TextBox
        Me.txt3008 = New System.Windows.Forms.TextBox
        Me.txt3009 = New System.Windows.Forms.TextBox
        Me.txt3010 = New System.Windows.Forms.TextBox
        Me.txt3011 = New System.Windows.Forms.TextBox
        Me.txt3012 = New System.Windows.Forms.TextBox
        Me.Gr5 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.txt3101 = New System.Windows.Forms.TextBox
        Me.txt3102 = New System.Windows.Forms.TextBox
        Me.txt3103 = New System.Windows.Forms.TextBox
        Me.txt3104 = New System.Windows.Forms.TextBox
        Me.txt3105 = New System.Windows.Forms.TextBox
        Me.txt3106 = New System.Windows.Forms.TextBox
        Me.txt3107 = New System.Windows.Forms.TextBox
        Me.txt3108 = New System.Windows.Forms.TextBox
        Me.txt3109 = New System.Windows.Forms.TextBox
        Me.txt3110 = New System.Windows.Forms.TextBox
        Me.txt3111 = New System.Windows.Forms.TextBox
        Me.txt3112 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt3113 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt3114 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt3115 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnSheet = New System.Windows.Forms.Button
        Me.NumSheet = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblFldName = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnDopovn = New System.Windows.Forms.ToolStripSplitButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.NumSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Pn00.SuspendLayout()
        Me.Pn01.SuspendLayout()
        Me.PanelUT.SuspendLayout()
        Me.PanelSPR.SuspendLayout()
        Me.Gr5.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.МенюToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'МенюToolStripMenuItem
        '
        Me.МенюToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImpXml, Me.mnuExp2Flash})
        Me.МенюToolStripMenuItem.Name = "МенюToolStripMenuItem"
        Me.МенюToolStripMenuItem.Text = "Меню"
        '
        'mnuImpXml
        '
        Me.mnuImpXml.Name = "mnuImpXml"
        Me.mnuImpXml.Text = "Імпорт з файлу XML..."
        '
        'mnuExp2Flash
        '
        Me.mnuExp2Flash.Name = "mnuExp2Flash"
        Me.mnuExp2Flash.Text = "На флешку"
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTin.Location = New System.Drawing.Point(8, 28)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Text = "TIN - NAME"
        '
        'cmbZem
        '
        Me.cmbZem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZem.Items.AddRange(New Object() {"Плата за землю", "Орендна плата"})
        Me.cmbZem.Location = New System.Drawing.Point(8, 54)
        Me.cmbZem.Name = "cmbZem"
        Me.cmbZem.Size = New System.Drawing.Size(170, 24)
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.Items.AddRange(New Object() {"Звітна", "Звітна нова", "Уточнююча"})
        Me.cmbType.Location = New System.Drawing.Point(186, 54)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(130, 24)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(326, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "№"
        '
        'txtNUM
        '
        Me.txtNUM.Location = New System.Drawing.Point(346, 54)
        Me.txtNUM.Name = "txtNUM"
        Me.txtNUM.Size = New System.Drawing.Size(40, 22)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(398, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "КОАТУУ"
        '
        'txtKOATUU
        '
        Me.txtKOATUU.Location = New System.Drawing.Point(462, 54)
        Me.txtKOATUU.Name = "txtKOATUU"
        Me.txtKOATUU.Size = New System.Drawing.Size(100, 22)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(574, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "ДПІ"
        '
        'cmbDPI
        '
        Me.cmbDPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDPI.Location = New System.Drawing.Point(610, 54)
        Me.cmbDPI.Name = "cmbDPI"
        Me.cmbDPI.Size = New System.Drawing.Size(70, 24)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(700, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Річна сума"
        '
        'txt3000
        '
        Me.txt3000.Location = New System.Drawing.Point(800, 54)
        Me.txt3000.Name = "txt3000"
        Me.txt3000.Size = New System.Drawing.Size(100, 22)
        Me.txt3000.Tag = "Річна сума податку / орендної плати"
        Me.txt3000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Обов’язок виник з (день, місяць):"
        '
        'tNd
        '
        Me.tNd.Location = New System.Drawing.Point(270, 82)
        Me.tNd.Name = "tNd"
        Me.tNd.Size = New System.Drawing.Size(30, 22)
        '
        'tNm
        '
        Me.tNm.Location = New System.Drawing.Point(304, 82)
        Me.tNm.Name = "tNm"
        Me.tNm.Size = New System.Drawing.Size(30, 22)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(360, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Уточнення з (день, місяць):"
        '
        'tUd
        '
        Me.tUd.Location = New System.Drawing.Point(580, 82)
        Me.tUd.Name = "tUd"
        Me.tUd.Size = New System.Drawing.Size(30, 22)
        Me.tUd.Enabled = False
        '
        'tUm
        '
        Me.tUm.Location = New System.Drawing.Point(614, 82)
        Me.tUm.Name = "tUm"
        Me.tUm.Size = New System.Drawing.Size(30, 22)
        Me.tUm.Enabled = False
        '
        'Pn00
        '
        Me.Pn00.Controls.Add(Me.txt001)
        Me.Pn00.Controls.Add(Me.txt002)
        Me.Pn00.Controls.Add(Me.txt003)
        Me.Pn00.Controls.Add(Me.txt004)
        Me.Pn00.Controls.Add(Me.txt005)
        Me.Pn00.Controls.Add(Me.txt006)
        Me.Pn00.Controls.Add(Me.txt007)
        Me.Pn00.Controls.Add(Me.txt008)
        Me.Pn00.Controls.Add(Me.txt009)
        Me.Pn00.Controls.Add(Me.txt010)
        Me.Pn00.Controls.Add(Me.txt011)
        Me.Pn00.Controls.Add(Me.txt012)
        Me.Pn00.Controls.Add(Me.txt013)
        Me.Pn00.Controls.Add(Me.txt014)
        Me.Pn00.Controls.Add(Me.txt015)
        Me.Pn00.Controls.Add(Me.txtB0)
        Me.Pn00.Controls.Add(Me.TextBox5)
        Me.Pn00.Controls.Add(Me.TextBox31)
        Me.Pn00.Controls.Add(Me.TextBox16)
        Me.Pn00.Controls.Add(Me.TextBox19)
        Me.Pn00.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Pn00.Location = New System.Drawing.Point(5, 110)
        Me.Pn00.Name = "Pn00"
        Me.Pn00.Size = New System.Drawing.Size(1014, 64)
        '
        'txt001
        '
        Me.txt001.Location = New System.Drawing.Point(0, 0)
        Me.txt001.Multiline = True
        Me.txt001.Name = "txt001"
        Me.txt001.ReadOnly = True
        Me.txt001.Size = New System.Drawing.Size(50, 64)
        Me.txt001.TabStop = False
        Me.txt001.Text = "Кате- горія"
        Me.txt001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt002
        '
        Me.txt002.Location = New System.Drawing.Point(50, 0)
        Me.txt002.Multiline = True
        Me.txt002.Name = "txt002"
        Me.txt002.ReadOnly = True
        Me.txt002.Size = New System.Drawing.Size(38, 64)
        Me.txt002.TabStop = False
        Me.txt002.Text = "Вид права"
        Me.txt002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt003
        '
        Me.txt003.Location = New System.Drawing.Point(88, 0)
        Me.txt003.Multiline = True
        Me.txt003.Name = "txt003"
        Me.txt003.ReadOnly = True
        Me.txt003.Size = New System.Drawing.Size(62, 64)
        Me.txt003.TabStop = False
        Me.txt003.Text = "Серія та номер документа"
        Me.txt003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt004
        '
        Me.txt004.Location = New System.Drawing.Point(150, 18)
        Me.txt004.Multiline = True
        Me.txt004.Name = "txt004"
        Me.txt004.ReadOnly = True
        Me.txt004.Size = New System.Drawing.Size(80, 46)
        Me.txt004.TabStop = False
        Me.txt004.Text = "Дата"
        Me.txt004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt005
        '
        Me.txt005.Location = New System.Drawing.Point(230, 18)
        Me.txt005.Multiline = True
        Me.txt005.Name = "txt005"
        Me.txt005.ReadOnly = True
        Me.txt005.Size = New System.Drawing.Size(62, 46)
        Me.txt005.TabStop = False
        Me.txt005.Text = "Номер"
        Me.txt005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt006
        '
        Me.txt006.Location = New System.Drawing.Point(292, 0)
        Me.txt006.Multiline = True
        Me.txt006.Name = "txt006"
        Me.txt006.ReadOnly = True
        Me.txt006.Size = New System.Drawing.Size(170, 64)
        Me.txt006.TabStop = False
        Me.txt006.Text = "Кадастровий номер"
        Me.txt006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt007
        '
        Me.txt007.Location = New System.Drawing.Point(462, 18)
        Me.txt007.Multiline = True
        Me.txt007.Name = "txt007"
        Me.txt007.ReadOnly = True
        Me.txt007.Size = New System.Drawing.Size(58, 46)
        Me.txt007.TabStop = False
        Me.txt007.Text = "га"
        Me.txt007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt008
        '
        Me.txt008.Location = New System.Drawing.Point(520, 18)
        Me.txt008.Multiline = True
        Me.txt008.Name = "txt008"
        Me.txt008.ReadOnly = True
        Me.txt008.Size = New System.Drawing.Size(60, 46)
        Me.txt008.TabStop = False
        Me.txt008.Text = "кв.м"
        Me.txt008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt009
        '
        Me.txt009.Location = New System.Drawing.Point(580, 18)
        Me.txt009.Multiline = True
        Me.txt009.Name = "txt009"
        Me.txt009.ReadOnly = True
        Me.txt009.Size = New System.Drawing.Size(65, 46)
        Me.txt009.TabStop = False
        Me.txt009.Text = "одиниці площі"
        Me.txt009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt010
        '
        Me.txt010.Location = New System.Drawing.Point(645, 18)
        Me.txt010.Multiline = True
        Me.txt010.Name = "txt010"
        Me.txt010.ReadOnly = True
        Me.txt010.Size = New System.Drawing.Size(60, 46)
        Me.txt010.TabStop = False
        Me.txt010.Text = "ріллі по області"
        Me.txt010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt011
        '
        Me.txt011.Location = New System.Drawing.Point(705, 0)
        Me.txt011.Multiline = True
        Me.txt011.Name = "txt011"
        Me.txt011.ReadOnly = True
        Me.txt011.Size = New System.Drawing.Size(60, 64)
        Me.txt011.TabStop = False
        Me.txt011.Text = "Ставка, %"
        Me.txt011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt012
        '
        Me.txt012.Location = New System.Drawing.Point(765, 18)
        Me.txt012.Multiline = True
        Me.txt012.Name = "txt012"
        Me.txt012.ReadOnly = True
        Me.txt012.Size = New System.Drawing.Size(60, 46)
        Me.txt012.TabStop = False
        Me.txt012.Text = "Код"
        Me.txt012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt013
        '
        Me.txt013.Location = New System.Drawing.Point(825, 18)
        Me.txt013.Multiline = True
        Me.txt013.Name = "txt013"
        Me.txt013.ReadOnly = True
        Me.txt013.Size = New System.Drawing.Size(45, 46)
        Me.txt013.TabStop = False
        Me.txt013.Text = "%"
        Me.txt013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt014
        '
        Me.txt014.Location = New System.Drawing.Point(870, 18)
        Me.txt014.Multiline = True
        Me.txt014.Name = "txt014"
        Me.txt014.ReadOnly = True
        Me.txt014.Size = New System.Drawing.Size(55, 46)
        Me.txt014.TabStop = False
        Me.txt014.Text = "Сума"
        Me.txt014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt015
        '
        Me.txt015.Location = New System.Drawing.Point(925, 0)
        Me.txt015.Multiline = True
        Me.txt015.Name = "txt015"
        Me.txt015.ReadOnly = True
        Me.txt015.Size = New System.Drawing.Size(65, 64)
        Me.txt015.TabStop = False
        Me.txt015.Text = "Річна сума податку"
        Me.txt015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB0
        '
        Me.txtB0.Location = New System.Drawing.Point(990, 0)
        Me.txtB0.Multiline = True
        Me.txtB0.Name = "txtB0"
        Me.txtB0.ReadOnly = True
        Me.txtB0.Size = New System.Drawing.Size(23, 64)
        Me.txtB0.TabStop = False
        Me.txtB0.Text = ""
        Me.txtB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(150, 0)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(142, 18)
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "Державна реєстрація прав"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(462, 0)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(118, 18)
        Me.TextBox31.TabStop = False
        Me.TextBox31.Text = "Площа"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(580, 0)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(125, 18)
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "НГО, грн"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(765, 0)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(160, 18)
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "Пільга"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pn01
        '
        Me.Pn01.Controls.Add(Me.txt101)
        Me.Pn01.Controls.Add(Me.txt102)
        Me.Pn01.Controls.Add(Me.txt103)
        Me.Pn01.Controls.Add(Me.txt104)
        Me.Pn01.Controls.Add(Me.txt105)
        Me.Pn01.Controls.Add(Me.txt106)
        Me.Pn01.Controls.Add(Me.txt107)
        Me.Pn01.Controls.Add(Me.txt108)
        Me.Pn01.Controls.Add(Me.txt109)
        Me.Pn01.Controls.Add(Me.txt110)
        Me.Pn01.Controls.Add(Me.txt111)
        Me.Pn01.Controls.Add(Me.txtB1)
        Me.Pn01.Controls.Add(Me.TextBox7)
        Me.Pn01.Controls.Add(Me.TextBox32)
        Me.Pn01.Controls.Add(Me.TextBox10)
        Me.Pn01.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Pn01.Location = New System.Drawing.Point(5, 110)
        Me.Pn01.Name = "Pn01"
        Me.Pn01.Size = New System.Drawing.Size(1002, 64)
        '
        'txt101
        '
        Me.txt101.Location = New System.Drawing.Point(0, 0)
        Me.txt101.Multiline = True
        Me.txt101.Name = "txt101"
        Me.txt101.ReadOnly = True
        Me.txt101.Size = New System.Drawing.Size(50, 64)
        Me.txt101.TabStop = False
        Me.txt101.Text = "Кате- горія"
        Me.txt101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt102
        '
        Me.txt102.Location = New System.Drawing.Point(50, 0)
        Me.txt102.Multiline = True
        Me.txt102.Name = "txt102"
        Me.txt102.ReadOnly = True
        Me.txt102.Size = New System.Drawing.Size(80, 64)
        Me.txt102.TabStop = False
        Me.txt102.Text = "Дата договору оренди"
        Me.txt102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt103
        '
        Me.txt103.Location = New System.Drawing.Point(130, 0)
        Me.txt103.Multiline = True
        Me.txt103.Name = "txt103"
        Me.txt103.ReadOnly = True
        Me.txt103.Size = New System.Drawing.Size(90, 64)
        Me.txt103.TabStop = False
        Me.txt103.Text = "Номер документа"
        Me.txt103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt104
        '
        Me.txt104.Location = New System.Drawing.Point(220, 18)
        Me.txt104.Multiline = True
        Me.txt104.Name = "txt104"
        Me.txt104.ReadOnly = True
        Me.txt104.Size = New System.Drawing.Size(80, 46)
        Me.txt104.TabStop = False
        Me.txt104.Text = "Дата"
        Me.txt104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt105
        '
        Me.txt105.Location = New System.Drawing.Point(300, 18)
        Me.txt105.Multiline = True
        Me.txt105.Name = "txt105"
        Me.txt105.ReadOnly = True
        Me.txt105.Size = New System.Drawing.Size(90, 46)
        Me.txt105.TabStop = False
        Me.txt105.Text = "Номер"
        Me.txt105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt106
        '
        Me.txt106.Location = New System.Drawing.Point(390, 0)
        Me.txt106.Multiline = True
        Me.txt106.Name = "txt106"
        Me.txt106.ReadOnly = True
        Me.txt106.Size = New System.Drawing.Size(170, 64)
        Me.txt106.TabStop = False
        Me.txt106.Text = "Кадастровий номер"
        Me.txt106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt107
        '
        Me.txt107.Location = New System.Drawing.Point(560, 18)
        Me.txt107.Multiline = True
        Me.txt107.Name = "txt107"
        Me.txt107.ReadOnly = True
        Me.txt107.Size = New System.Drawing.Size(65, 46)
        Me.txt107.TabStop = False
        Me.txt107.Text = "га"
        Me.txt107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt108
        '
        Me.txt108.Location = New System.Drawing.Point(625, 18)
        Me.txt108.Multiline = True
        Me.txt108.Name = "txt108"
        Me.txt108.ReadOnly = True
        Me.txt108.Size = New System.Drawing.Size(70, 46)
        Me.txt108.TabStop = False
        Me.txt108.Text = "кв.м"
        Me.txt108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt109
        '
        Me.txt109.Location = New System.Drawing.Point(695, 0)
        Me.txt109.Multiline = True
        Me.txt109.Name = "txt109"
        Me.txt109.ReadOnly = True
        Me.txt109.Size = New System.Drawing.Size(80, 64)
        Me.txt109.TabStop = False
        Me.txt109.Text = "НГО одиниці площі"
        Me.txt109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt110
        '
        Me.txt110.Location = New System.Drawing.Point(775, 18)
        Me.txt110.Multiline = True
        Me.txt110.Name = "txt110"
        Me.txt110.ReadOnly = True
        Me.txt110.Size = New System.Drawing.Size(70, 46)
        Me.txt110.TabStop = False
        Me.txt110.Text = "Розмір, %"
        Me.txt110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt111
        '
        Me.txt111.Location = New System.Drawing.Point(845, 18)
        Me.txt111.Multiline = True
        Me.txt111.Name = "txt111"
        Me.txt111.ReadOnly = True
        Me.txt111.Size = New System.Drawing.Size(90, 46)
        Me.txt111.TabStop = False
        Me.txt111.Text = "Річна сума"
        Me.txt111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB1
        '
        Me.txtB1.Location = New System.Drawing.Point(935, 0)
        Me.txtB1.Multiline = True
        Me.txtB1.Name = "txtB1"
        Me.txtB1.ReadOnly = True
        Me.txtB1.Size = New System.Drawing.Size(23, 64)
        Me.txtB1.TabStop = False
        Me.txtB1.Text = ""
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(220, 0)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(170, 18)
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "Державна реєстрація прав оренди"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(560, 0)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(135, 18)
        Me.TextBox32.TabStop = False
        Me.TextBox32.Text = "Площа"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(775, 0)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(160, 18)
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "Орендна плата"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pn0
        '
        Me.Pn0.Location = New System.Drawing.Point(5, 174)
        Me.Pn0.Name = "Pn0"
        Me.Pn0.Size = New System.Drawing.Size(1014, 332)
        '
        'Pn1
        '
        Me.Pn1.Enabled = False
        Me.Pn1.Location = New System.Drawing.Point(5, 174)
        Me.Pn1.Name = "Pn1"
        Me.Pn1.Size = New System.Drawing.Size(1002, 332)
        '
        'PanelUT
        '
        Me.PanelUT.Controls.Add(Me.Label13)
        Me.PanelUT.Location = New System.Drawing.Point(655, 80)
        Me.PanelUT.Name = "PanelUT"
        Me.PanelUT.Size = New System.Drawing.Size(350, 24)
        Me.PanelUT.Visible = False
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "← вкажіть день і місяць уточнення"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelSPR
        '
        Me.PanelSPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSPR.Controls.Add(Me.lstSPR)
        Me.PanelSPR.Controls.Add(Me.lblSPR)
        Me.PanelSPR.Location = New System.Drawing.Point(150, 200)
        Me.PanelSPR.Name = "PanelSPR"
        Me.PanelSPR.Size = New System.Drawing.Size(600, 260)
        Me.PanelSPR.Visible = False
        '
        'lblSPR
        '
        Me.lblSPR.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblSPR.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSPR.Name = "lblSPR"
        Me.lblSPR.Size = New System.Drawing.Size(598, 22)
        '
        'lstSPR
        '
        Me.lstSPR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSPR.Name = "lstSPR"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 537)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "До сплати:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(100, 512)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(73, 22)
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Січень"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(175, 512)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(73, 22)
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Лютий"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(250, 512)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(73, 22)
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "Березень"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(325, 512)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(73, 22)
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "Квітень"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(400, 512)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(73, 22)
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "Травень"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(475, 512)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(73, 22)
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "Червень"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(550, 512)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(73, 22)
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "Липень"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(625, 512)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(73, 22)
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "Серпень"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(700, 512)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(73, 22)
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "Вересень"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(775, 512)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(73, 22)
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "Жовтень"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(850, 512)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(73, 22)
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "Листопад"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(925, 512)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(73, 22)
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "Грудень"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3001
        '
        Me.txt3001.Location = New System.Drawing.Point(100, 534)
        Me.txt3001.Name = "txt3001"
        Me.txt3001.Size = New System.Drawing.Size(73, 22)
        Me.txt3001.Tag = "Січень — сума до сплати"
        Me.txt3001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3002
        '
        Me.txt3002.Location = New System.Drawing.Point(175, 534)
        Me.txt3002.Name = "txt3002"
        Me.txt3002.Size = New System.Drawing.Size(73, 22)
        Me.txt3002.Tag = "Лютий — сума до сплати"
        Me.txt3002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3003
        '
        Me.txt3003.Location = New System.Drawing.Point(250, 534)
        Me.txt3003.Name = "txt3003"
        Me.txt3003.Size = New System.Drawing.Size(73, 22)
        Me.txt3003.Tag = "Березень — сума до сплати"
        Me.txt3003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3004
        '
        Me.txt3004.Location = New System.Drawing.Point(325, 534)
        Me.txt3004.Name = "txt3004"
        Me.txt3004.Size = New System.Drawing.Size(73, 22)
        Me.txt3004.Tag = "Квітень — сума до сплати"
        Me.txt3004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3005
        '
        Me.txt3005.Location = New System.Drawing.Point(400, 534)
        Me.txt3005.Name = "txt3005"
        Me.txt3005.Size = New System.Drawing.Size(73, 22)
        Me.txt3005.Tag = "Травень — сума до сплати"
        Me.txt3005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3006
        '
        Me.txt3006.Location = New System.Drawing.Point(475, 534)
        Me.txt3006.Name = "txt3006"
        Me.txt3006.Size = New System.Drawing.Size(73, 22)
        Me.txt3006.Tag = "Червень — сума до сплати"
        Me.txt3006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3007
        '
        Me.txt3007.Location = New System.Drawing.Point(550, 534)
        Me.txt3007.Name = "txt3007"
        Me.txt3007.Size = New System.Drawing.Size(73, 22)
        Me.txt3007.Tag = "Липень — сума до сплати"
        Me.txt3007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3008
        '
        Me.txt3008.Location = New System.Drawing.Point(625, 534)
        Me.txt3008.Name = "txt3008"
        Me.txt3008.Size = New System.Drawing.Size(73, 22)
        Me.txt3008.Tag = "Серпень — сума до сплати"
        Me.txt3008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3009
        '
        Me.txt3009.Location = New System.Drawing.Point(700, 534)
        Me.txt3009.Name = "txt3009"
        Me.txt3009.Size = New System.Drawing.Size(73, 22)
        Me.txt3009.Tag = "Вересень — сума до сплати"
        Me.txt3009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3010
        '
        Me.txt3010.Location = New System.Drawing.Point(775, 534)
        Me.txt3010.Name = "txt3010"
        Me.txt3010.Size = New System.Drawing.Size(73, 22)
        Me.txt3010.Tag = "Жовтень — сума до сплати"
        Me.txt3010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3011
        '
        Me.txt3011.Location = New System.Drawing.Point(850, 534)
        Me.txt3011.Name = "txt3011"
        Me.txt3011.Size = New System.Drawing.Size(73, 22)
        Me.txt3011.Tag = "Листопад — сума до сплати"
        Me.txt3011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3012
        '
        Me.txt3012.Location = New System.Drawing.Point(925, 534)
        Me.txt3012.Name = "txt3012"
        Me.txt3012.Size = New System.Drawing.Size(73, 22)
        Me.txt3012.Tag = "Грудень — сума до сплати"
        Me.txt3012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gr5
        '
        Me.Gr5.Controls.Add(Me.Label22)
        Me.Gr5.Controls.Add(Me.TextBox17)
        Me.Gr5.Controls.Add(Me.TextBox18)
        Me.Gr5.Controls.Add(Me.TextBox20)
        Me.Gr5.Controls.Add(Me.TextBox21)
        Me.Gr5.Controls.Add(Me.TextBox22)
        Me.Gr5.Controls.Add(Me.TextBox23)
        Me.Gr5.Controls.Add(Me.TextBox24)
        Me.Gr5.Controls.Add(Me.TextBox25)
        Me.Gr5.Controls.Add(Me.TextBox26)
        Me.Gr5.Controls.Add(Me.TextBox27)
        Me.Gr5.Controls.Add(Me.TextBox28)
        Me.Gr5.Controls.Add(Me.TextBox29)
        Me.Gr5.Controls.Add(Me.txt3101)
        Me.Gr5.Controls.Add(Me.txt3102)
        Me.Gr5.Controls.Add(Me.txt3103)
        Me.Gr5.Controls.Add(Me.txt3104)
        Me.Gr5.Controls.Add(Me.txt3105)
        Me.Gr5.Controls.Add(Me.txt3106)
        Me.Gr5.Controls.Add(Me.txt3107)
        Me.Gr5.Controls.Add(Me.txt3108)
        Me.Gr5.Controls.Add(Me.txt3109)
        Me.Gr5.Controls.Add(Me.txt3110)
        Me.Gr5.Controls.Add(Me.txt3111)
        Me.Gr5.Controls.Add(Me.txt3112)
        Me.Gr5.Controls.Add(Me.Label8)
        Me.Gr5.Controls.Add(Me.txt3113)
        Me.Gr5.Controls.Add(Me.Label9)
        Me.Gr5.Controls.Add(Me.txt3114)
        Me.Gr5.Controls.Add(Me.Label10)
        Me.Gr5.Controls.Add(Me.txt3115)
        Me.Gr5.Controls.Add(Me.Label12)
        Me.Gr5.Location = New System.Drawing.Point(5, 564)
        Me.Gr5.Name = "Gr5"
        Me.Gr5.Size = New System.Drawing.Size(1002, 94)
        Me.Gr5.Text = "Уточнення"
        Me.Gr5.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Раніше:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(95, 14)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(73, 22)
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "Січень"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(170, 14)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(73, 22)
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "Лютий"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(245, 14)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(73, 22)
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "Березень"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(320, 14)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(73, 22)
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "Квітень"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(395, 14)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(73, 22)
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "Травень"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(470, 14)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(73, 22)
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "Червень"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(545, 14)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(73, 22)
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "Липень"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(620, 14)
        Me.TextBox25.Multiline = True
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(73, 22)
        Me.TextBox25.TabStop = False
        Me.TextBox25.Text = "Серпень"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(695, 14)
        Me.TextBox26.Multiline = True
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(73, 22)
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "Вересень"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(770, 14)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(73, 22)
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = "Жовтень"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(845, 14)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(73, 22)
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "Листопад"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(920, 14)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(73, 22)
        Me.TextBox29.TabStop = False
        Me.TextBox29.Text = "Грудень"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3101
        '
        Me.txt3101.Location = New System.Drawing.Point(95, 36)
        Me.txt3101.Name = "txt3101"
        Me.txt3101.Size = New System.Drawing.Size(73, 22)
        Me.txt3101.Tag = "Січень — сума за попереднім звітом"
        Me.txt3101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3102
        '
        Me.txt3102.Location = New System.Drawing.Point(170, 36)
        Me.txt3102.Name = "txt3102"
        Me.txt3102.Size = New System.Drawing.Size(73, 22)
        Me.txt3102.Tag = "Лютий — сума за попереднім звітом"
        Me.txt3102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3103
        '
        Me.txt3103.Location = New System.Drawing.Point(245, 36)
        Me.txt3103.Name = "txt3103"
        Me.txt3103.Size = New System.Drawing.Size(73, 22)
        Me.txt3103.Tag = "Березень — сума за попереднім звітом"
        Me.txt3103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3104
        '
        Me.txt3104.Location = New System.Drawing.Point(320, 36)
        Me.txt3104.Name = "txt3104"
        Me.txt3104.Size = New System.Drawing.Size(73, 22)
        Me.txt3104.Tag = "Квітень — сума за попереднім звітом"
        Me.txt3104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3105
        '
        Me.txt3105.Location = New System.Drawing.Point(395, 36)
        Me.txt3105.Name = "txt3105"
        Me.txt3105.Size = New System.Drawing.Size(73, 22)
        Me.txt3105.Tag = "Травень — сума за попереднім звітом"
        Me.txt3105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3106
        '
        Me.txt3106.Location = New System.Drawing.Point(470, 36)
        Me.txt3106.Name = "txt3106"
        Me.txt3106.Size = New System.Drawing.Size(73, 22)
        Me.txt3106.Tag = "Червень — сума за попереднім звітом"
        Me.txt3106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3107
        '
        Me.txt3107.Location = New System.Drawing.Point(545, 36)
        Me.txt3107.Name = "txt3107"
        Me.txt3107.Size = New System.Drawing.Size(73, 22)
        Me.txt3107.Tag = "Липень — сума за попереднім звітом"
        Me.txt3107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3108
        '
        Me.txt3108.Location = New System.Drawing.Point(620, 36)
        Me.txt3108.Name = "txt3108"
        Me.txt3108.Size = New System.Drawing.Size(73, 22)
        Me.txt3108.Tag = "Серпень — сума за попереднім звітом"
        Me.txt3108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3109
        '
        Me.txt3109.Location = New System.Drawing.Point(695, 36)
        Me.txt3109.Name = "txt3109"
        Me.txt3109.Size = New System.Drawing.Size(73, 22)
        Me.txt3109.Tag = "Вересень — сума за попереднім звітом"
        Me.txt3109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3110
        '
        Me.txt3110.Location = New System.Drawing.Point(770, 36)
        Me.txt3110.Name = "txt3110"
        Me.txt3110.Size = New System.Drawing.Size(73, 22)
        Me.txt3110.Tag = "Жовтень — сума за попереднім звітом"
        Me.txt3110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3111
        '
        Me.txt3111.Location = New System.Drawing.Point(845, 36)
        Me.txt3111.Name = "txt3111"
        Me.txt3111.Size = New System.Drawing.Size(73, 22)
        Me.txt3111.Tag = "Листопад — сума за попереднім звітом"
        Me.txt3111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt3112
        '
        Me.txt3112.Location = New System.Drawing.Point(920, 36)
        Me.txt3112.Name = "txt3112"
        Me.txt3112.Size = New System.Drawing.Size(73, 22)
        Me.txt3112.Tag = "Грудень — сума за попереднім звітом"
        Me.txt3112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Недоплата:"
        '
        'txt3113
        '
        Me.txt3113.Location = New System.Drawing.Point(95, 64)
        Me.txt3113.Name = "txt3113"
        Me.txt3113.Size = New System.Drawing.Size(90, 22)
        Me.txt3113.Tag = "Сума недоплати"
        Me.txt3113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(200, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Штраф 3%:"
        '
        'txt3114
        '
        Me.txt3114.Location = New System.Drawing.Point(290, 64)
        Me.txt3114.Name = "txt3114"
        Me.txt3114.Size = New System.Drawing.Size(90, 22)
        Me.txt3114.Tag = "Штраф (3% недоплати)"
        Me.txt3114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(395, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Пеня:"
        '
        'txt3115
        '
        Me.txt3115.Location = New System.Drawing.Point(445, 64)
        Me.txt3115.Name = "txt3115"
        Me.txt3115.Size = New System.Drawing.Size(90, 22)
        Me.txt3115.Tag = "Пеня (""-"" — не нараховувати)"
        Me.txt3115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(545, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "(""-"" у полі ""Пеня"" — пеню не нараховувати)"
        '
        'BtnSheet
        '
        Me.BtnSheet.Location = New System.Drawing.Point(5, 564)
        Me.BtnSheet.Name = "BtnSheet"
        Me.BtnSheet.Size = New System.Drawing.Size(70, 26)
        Me.BtnSheet.Text = "Аркуш"
        '
        'NumSheet
        '
        Me.NumSheet.Location = New System.Drawing.Point(80, 566)
        Me.NumSheet.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumSheet.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumSheet.Name = "NumSheet"
        Me.NumSheet.Size = New System.Drawing.Size(50, 22)
        Me.NumSheet.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(140, 561)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(430, 32)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(580, 564)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.Text = "Зберегти"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(685, 564)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 26)
        Me.Button2.Text = "Сформувати файл"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(840, 564)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(70, 26)
        Me.Button3.Text = "Друк"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(915, 564)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 26)
        Me.Button4.Text = "Вихід"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblFldName, Me.btnDopovn})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'lblFldName
        '
        Me.lblFldName.Name = "lblFldName"
        Me.lblFldName.Spring = True
        Me.lblFldName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDopovn
        '
        Me.btnDopovn.Name = "btnDopovn"
        Me.btnDopovn.Text = "Доповнення"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Файли XML|*.xml"
        '
        'J0602006
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1024, 620)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PanelSPR)
        Me.Controls.Add(Me.PanelUT)
        Me.Controls.Add(Me.Pn0)
        Me.Controls.Add(Me.Pn1)
        Me.Controls.Add(Me.Pn00)
        Me.Controls.Add(Me.Pn01)
        Me.Controls.Add(Me.Gr5)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.cmbZem)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNUM)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtKOATUU)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbDPI)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt3000)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tNd)
        Me.Controls.Add(Me.tNm)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tUd)
        Me.Controls.Add(Me.tUm)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.txt3001)
        Me.Controls.Add(Me.txt3002)
        Me.Controls.Add(Me.txt3003)
        Me.Controls.Add(Me.txt3004)
        Me.Controls.Add(Me.txt3005)
        Me.Controls.Add(Me.txt3006)
        Me.Controls.Add(Me.txt3007)
        Me.Controls.Add(Me.txt3008)
        Me.Controls.Add(Me.txt3009)
        Me.Controls.Add(Me.txt3010)
        Me.Controls.Add(Me.txt3011)
        Me.Controls.Add(Me.txt3012)
        Me.Controls.Add(Me.BtnSheet)
        Me.Controls.Add(Me.NumSheet)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "J0602006"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FreeZvit - Декларація з плати за землю"
        CType(Me.NumSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Pn00.ResumeLayout(False)
        Me.Pn00.PerformLayout()
        Me.Pn01.ResumeLayout(False)
        Me.Pn01.PerformLayout()
        Me.PanelUT.ResumeLayout(False)
        Me.PanelUT.PerformLayout()
        Me.PanelSPR.ResumeLayout(False)
        Me.PanelSPR.PerformLayout()
        Me.Gr5.ResumeLayout(False)
        Me.Gr5.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
