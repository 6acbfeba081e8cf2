<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtKod = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtINNdir = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPIBdir = New System.Windows.Forms.TextBox
        Me.txtPIBbuh = New System.Windows.Forms.TextBox
        Me.txtINNbuh = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.cmbReg = New System.Windows.Forms.ComboBox
        Me.cmbRaj = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.txtMIN = New System.Windows.Forms.TextBox
        Me.txtPKVED = New System.Windows.Forms.TextBox
        Me.txtNS = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TSlblInfo = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ЄДРПОУ / ДРФО"
        '
        'txtKod
        '
        Me.txtKod.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtKod.Location = New System.Drawing.Point(155, 7)
        Me.txtKod.Name = "txtKod"
        Me.txtKod.Size = New System.Drawing.Size(113, 26)
        Me.txtKod.TabIndex = 1
        Me.txtKod.Tag = "Податковий номер (8 або 10 цифр)"
        Me.txtKod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtKod, "Податковий номер" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ЄДРПОУ - для юр.осіб 8 цифр" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ДРФО - для фіз.осіб 10 цифр")
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtName.Location = New System.Drawing.Point(156, 37)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(429, 26)
        Me.txtName.TabIndex = 3
        Me.txtName.Tag = "ПІБ підприємця або назва юридичної особи"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(11, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Назва / П.І.Б."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(11, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Адреса"
        '
        'txtINNdir
        '
        Me.txtINNdir.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtINNdir.Location = New System.Drawing.Point(155, 250)
        Me.txtINNdir.Name = "txtINNdir"
        Me.txtINNdir.Size = New System.Drawing.Size(113, 26)
        Me.txtINNdir.TabIndex = 11
        Me.txtINNdir.Tag = "Ідент.номер керівника (підприємця)"
        Me.ToolTip1.SetToolTip(Me.txtINNdir, "РНОК керівника (10 цифр або серія та номер паспорта)")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(11, 253)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Керівник"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox5.Location = New System.Drawing.Point(435, 7)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(149, 26)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.Tag = "Реєстраційний номер в ПФУ"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(270, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "№ страхувальника"
        '
        'txtPIBdir
        '
        Me.txtPIBdir.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtPIBdir.Location = New System.Drawing.Point(273, 250)
        Me.txtPIBdir.Name = "txtPIBdir"
        Me.txtPIBdir.Size = New System.Drawing.Size(311, 26)
        Me.txtPIBdir.TabIndex = 12
        Me.txtPIBdir.Tag = "Прізвище, ім'я, по батькові керівника (підприємця)"
        Me.ToolTip1.SetToolTip(Me.txtPIBdir, "Прізвище, ім'я та по батькові керівника (повністю)")
        '
        'txtPIBbuh
        '
        Me.txtPIBbuh.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtPIBbuh.Location = New System.Drawing.Point(273, 280)
        Me.txtPIBbuh.Name = "txtPIBbuh"
        Me.txtPIBbuh.Size = New System.Drawing.Size(311, 26)
        Me.txtPIBbuh.TabIndex = 14
        Me.txtPIBbuh.Tag = "Прізвище, ім'я, по батькові бухгатера (тільки для юр.осіб)"
        Me.ToolTip1.SetToolTip(Me.txtPIBbuh, "Прізвище, ім'я та по батькові бухгалтера (повністю)")
        '
        'txtINNbuh
        '
        Me.txtINNbuh.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtINNbuh.Location = New System.Drawing.Point(155, 280)
        Me.txtINNbuh.Name = "txtINNbuh"
        Me.txtINNbuh.Size = New System.Drawing.Size(113, 26)
        Me.txtINNbuh.TabIndex = 13
        Me.txtINNbuh.Tag = "Ідент номер бухгалтера (тільки для юр.осіб)"
        Me.ToolTip1.SetToolTip(Me.txtINNbuh, "РНОК бухгалтера (10 цифр або серія та номер паспорта)")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(11, 283)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 18)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Бухгалтер"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox9.Location = New System.Drawing.Point(155, 220)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(212, 26)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Tag = "Номер телефона керівника"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(11, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "ОПФ"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(155, 310)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(429, 26)
        Me.ComboBox1.TabIndex = 15
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Загальна система оподаткування", "Єдиний податок"})
        Me.ComboBox2.Location = New System.Drawing.Point(155, 340)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(429, 26)
        Me.ComboBox2.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(11, 343)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 18)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Система опод."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(11, 522)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 18)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Код ДФС / ПФУ"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(156, 521)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(145, 26)
        Me.ComboBox3.TabIndex = 17
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(156, 460)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(145, 26)
        Me.ComboBox4.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(11, 463)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 18)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Основний КВЕД"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(304, 521)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(145, 26)
        Me.ComboBox5.TabIndex = 18
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(457, 460)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(63, 26)
        Me.ComboBox6.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(457, 491)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 25)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(457, 522)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 25)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Відміна"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(528, 461)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(57, 24)
        Me.TextBox10.TabIndex = 28
        '
        'cmbReg
        '
        Me.cmbReg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbReg.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.cmbReg.FormattingEnabled = True
        Me.cmbReg.Location = New System.Drawing.Point(156, 67)
        Me.cmbReg.Name = "cmbReg"
        Me.cmbReg.Size = New System.Drawing.Size(172, 26)
        Me.cmbReg.TabIndex = 29
        '
        'cmbRaj
        '
        Me.cmbRaj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRaj.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.cmbRaj.FormattingEnabled = True
        Me.cmbRaj.Location = New System.Drawing.Point(334, 67)
        Me.cmbRaj.Name = "cmbRaj"
        Me.cmbRaj.Size = New System.Drawing.Size(250, 26)
        Me.cmbRaj.TabIndex = 30
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(157, 99)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(171, 26)
        Me.ComboBox9.TabIndex = 31
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(334, 99)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(84, 26)
        Me.ComboBox10.TabIndex = 32
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(200, 131)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(47, 24)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Tag = "номер будинку"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(334, 131)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(51, 24)
        Me.TextBox11.TabIndex = 8
        Me.TextBox11.Tag = "квартира"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(261, 130)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(38, 24)
        Me.TextBox12.TabIndex = 7
        Me.TextBox12.Tag = "додаток до номеру будинку"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label11.Location = New System.Drawing.Point(154, 133)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 18)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Буд."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label12.Location = New System.Drawing.Point(246, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 18)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "/"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(302, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 18)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Кв."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label14.Location = New System.Drawing.Point(11, 223)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 18)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Телефони"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox13.Location = New System.Drawing.Point(424, 99)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(160, 26)
        Me.TextBox13.TabIndex = 4
        Me.TextBox13.Tag = "вулиця"
        Me.ToolTip1.SetToolTip(Me.TextBox13, "Вулиця")
        Me.ToolTip1.ToolTipTitle = "FreeZvit"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox15.Location = New System.Drawing.Point(273, 370)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(311, 26)
        Me.TextBox15.TabIndex = 45
        Me.TextBox15.Tag = "Номер банківського рахунку"
        Me.ToolTip1.SetToolTip(Me.TextBox15, "Номер рахунку")
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox16.Location = New System.Drawing.Point(155, 370)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(113, 26)
        Me.TextBox16.TabIndex = 44
        Me.TextBox16.Tag = "МФО банку (6 цифр)"
        Me.ToolTip1.SetToolTip(Me.TextBox16, "МФО банку")
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox17.Location = New System.Drawing.Point(155, 400)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(429, 26)
        Me.TextBox17.TabIndex = 46
        Me.TextBox17.Tag = "Назва банківської установи"
        Me.ToolTip1.SetToolTip(Me.TextBox17, "Назва банку")
        '
        'txtMIN
        '
        Me.txtMIN.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtMIN.Location = New System.Drawing.Point(155, 430)
        Me.txtMIN.Name = "txtMIN"
        Me.txtMIN.Size = New System.Drawing.Size(429, 26)
        Me.txtMIN.TabIndex = 52
        Me.txtMIN.Tag = "Міністерство"
        Me.ToolTip1.SetToolTip(Me.txtMIN, "для юридичних осіб")
        '
        'txtPKVED
        '
        Me.txtPKVED.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtPKVED.Location = New System.Drawing.Point(155, 491)
        Me.txtPKVED.Name = "txtPKVED"
        Me.txtPKVED.Size = New System.Drawing.Size(294, 26)
        Me.txtPKVED.TabIndex = 50
        Me.txtPKVED.Tag = "Перелік КВЕД (розділені комою)"
        Me.ToolTip1.SetToolTip(Me.txtPKVED, "Перелік КВЕД (розділені комою)")
        '
        'txtNS
        '
        Me.txtNS.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.txtNS.Location = New System.Drawing.Point(155, 160)
        Me.txtNS.Name = "txtNS"
        Me.txtNS.Size = New System.Drawing.Size(429, 26)
        Me.txtNS.TabIndex = 60
        Me.txtNS.Tag = "Адреса неструктурована (якщо не заповнено, формується автоматично)"
        Me.ToolTip1.SetToolTip(Me.txtNS, "для юридичних осіб")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label15.Location = New System.Drawing.Point(395, 133)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(118, 18)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Пошт.індекс"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox14.Location = New System.Drawing.Point(514, 129)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(71, 26)
        Me.TextBox14.TabIndex = 9
        Me.TextBox14.Tag = "Поштовий індекс (5 цифр)"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label16.Location = New System.Drawing.Point(12, 373)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 36)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Банківські" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "реквізити"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Юридична особа (або ФОП)", "Бюджетна установа", "Організація УТОГ/УТОС", "Організація інвалідів"})
        Me.ComboBox11.Location = New System.Drawing.Point(334, 191)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(251, 25)
        Me.ComboBox11.TabIndex = 48
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label17.Location = New System.Drawing.Point(11, 433)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 18)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Міністерство"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label18.Location = New System.Drawing.Point(11, 494)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 18)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Перелік КВЕД"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(335, 463)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 18)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "Клас ризику"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSlblInfo})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 553)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(590, 22)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TSlblInfo
        '
        Me.TSlblInfo.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TSlblInfo.ForeColor = System.Drawing.Color.Green
        Me.TSlblInfo.Name = "TSlblInfo"
        Me.TSlblInfo.Size = New System.Drawing.Size(35, 17)
        Me.TSlblInfo.Text = "..."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label20.Location = New System.Drawing.Point(11, 193)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 18)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "e-mail"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox18.Location = New System.Drawing.Point(372, 220)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(212, 26)
        Me.TextBox18.TabIndex = 57
        Me.TextBox18.Tag = "Номер телефона бухгалтера (факс)"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.TextBox19.Location = New System.Drawing.Point(155, 190)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(173, 26)
        Me.TextBox19.TabIndex = 58
        Me.TextBox19.Tag = "e-mail"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Courier New", 12.0!)
        Me.Label21.Location = New System.Drawing.Point(11, 163)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(148, 18)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "м.,вул.,буд..."
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(590, 575)
        Me.Controls.Add(Me.txtNS)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtMIN)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtPKVED)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.cmbRaj)
        Me.Controls.Add(Me.cmbReg)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.txtPIBbuh)
        Me.Controls.Add(Me.txtINNbuh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPIBdir)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtINNdir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtKod)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Font = New System.Drawing.Font("Courier New", 11.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.Text = "Профіль організації"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKod As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtINNdir As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPIBdir As System.Windows.Forms.TextBox
    Friend WithEvents txtPIBbuh As System.Windows.Forms.TextBox
    Friend WithEvents txtINNbuh As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents cmbReg As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRaj As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents txtMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPKVED As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TSlblInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents txtNS As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
