<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class J01035
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTin = New System.Windows.Forms.Label
        Me.txtNgr34 = New System.Windows.Forms.TextBox
        Me.txtNgr32 = New System.Windows.Forms.TextBox
        Me.txtNgr33 = New System.Windows.Forms.TextBox
        Me.txtNgr31 = New System.Windows.Forms.TextBox
        Me.txt4gr24 = New System.Windows.Forms.TextBox
        Me.txt4gr23 = New System.Windows.Forms.TextBox
        Me.txt2gr14 = New System.Windows.Forms.TextBox
        Me.txt2gr13 = New System.Windows.Forms.TextBox
        Me.txt4gr22 = New System.Windows.Forms.TextBox
        Me.txt4gr21 = New System.Windows.Forms.TextBox
        Me.txt2gr12 = New System.Windows.Forms.TextBox
        Me.txt2gr11 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GrU = New System.Windows.Forms.GroupBox
        Me.txtUgr43 = New System.Windows.Forms.TextBox
        Me.txtUgr44 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtUgr41 = New System.Windows.Forms.TextBox
        Me.txtUgr42 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.txN4 = New System.Windows.Forms.TextBox
        Me.txN2 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tHNY = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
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
        Me.lblTin.TabIndex = 1
        Me.lblTin.Text = "TIN - NAME"
        '
        'txtNgr34
        '
        Me.txtNgr34.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNgr34.Location = New System.Drawing.Point(553, 203)
        Me.txtNgr34.Name = "txtNgr34"
        Me.txtNgr34.Size = New System.Drawing.Size(90, 23)
        Me.txtNgr34.TabIndex = 12
        Me.txtNgr34.Tag = "Загальна сума ЄП за попередній період за ставкою 4%"
        Me.txtNgr34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNgr32
        '
        Me.txtNgr32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNgr32.Location = New System.Drawing.Point(462, 203)
        Me.txtNgr32.Name = "txtNgr32"
        Me.txtNgr32.Size = New System.Drawing.Size(90, 23)
        Me.txtNgr32.TabIndex = 6
        Me.txtNgr32.Tag = "Загальна сума ЄП за попередній період за ставкою 2%"
        Me.txtNgr32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNgr33
        '
        Me.txtNgr33.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.txtNgr33.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNgr33.Location = New System.Drawing.Point(553, 177)
        Me.txtNgr33.Name = "txtNgr33"
        Me.txtNgr33.Size = New System.Drawing.Size(90, 23)
        Me.txtNgr33.TabIndex = 11
        Me.txtNgr33.Tag = "Загальна сума ЄП з початку року за ставкою 4% (+ подвійний розмір ставки)"
        Me.txtNgr33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNgr31
        '
        Me.txtNgr31.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.txtNgr31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtNgr31.Location = New System.Drawing.Point(462, 177)
        Me.txtNgr31.Name = "txtNgr31"
        Me.txtNgr31.Size = New System.Drawing.Size(90, 23)
        Me.txtNgr31.TabIndex = 5
        Me.txtNgr31.Tag = "Загальна сума ЄП з початку року за ставкою 2% (+ подвійний розмір ставки)"
        Me.txtNgr31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr24
        '
        Me.txt4gr24.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr24.Location = New System.Drawing.Point(553, 129)
        Me.txt4gr24.Name = "txt4gr24"
        Me.txt4gr24.Size = New System.Drawing.Size(90, 23)
        Me.txt4gr24.TabIndex = 10
        Me.txt4gr24.Tag = "Сума доходу від діяльності, що не дає права на спрощену систему (4% х 2)"
        Me.txt4gr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr23
        '
        Me.txt4gr23.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr23.Location = New System.Drawing.Point(553, 103)
        Me.txt4gr23.Name = "txt4gr23"
        Me.txt4gr23.Size = New System.Drawing.Size(90, 23)
        Me.txt4gr23.TabIndex = 9
        Me.txt4gr23.Tag = "Сума доходу, від іншого способу розрахунків, ніж грошовий, п.291.6 ПКУ (4% х 2)"
        Me.txt4gr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr14
        '
        Me.txt2gr14.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr14.Location = New System.Drawing.Point(462, 129)
        Me.txt2gr14.Name = "txt2gr14"
        Me.txt2gr14.Size = New System.Drawing.Size(90, 23)
        Me.txt2gr14.TabIndex = 4
        Me.txt2gr14.Tag = "Сума доходу від діяльності, що не дає права на спрощену систему (2% х 2)"
        Me.txt2gr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr13
        '
        Me.txt2gr13.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr13.Location = New System.Drawing.Point(462, 103)
        Me.txt2gr13.Name = "txt2gr13"
        Me.txt2gr13.Size = New System.Drawing.Size(90, 23)
        Me.txt2gr13.TabIndex = 3
        Me.txt2gr13.Tag = "Сума доходу, від іншого способу розрахунків, ніж грошовий, п.291.6 ПКУ (2% х 2)"
        Me.txt2gr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr22
        '
        Me.txt4gr22.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr22.Location = New System.Drawing.Point(553, 77)
        Me.txt4gr22.Name = "txt4gr22"
        Me.txt4gr22.Size = New System.Drawing.Size(90, 23)
        Me.txt4gr22.TabIndex = 8
        Me.txt4gr22.Tag = "Сума доходу, що перевищує граничний обсяг, визначений пп.3 п.291.4 ПКУ (4% х 2)"
        Me.txt4gr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt4gr21
        '
        Me.txt4gr21.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt4gr21.Location = New System.Drawing.Point(553, 51)
        Me.txt4gr21.Name = "txt4gr21"
        Me.txt4gr21.Size = New System.Drawing.Size(90, 23)
        Me.txt4gr21.TabIndex = 7
        Me.txt4gr21.Tag = "Сума доходу з початку року для розрахунку за ставкою 4%"
        Me.txt4gr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr12
        '
        Me.txt2gr12.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr12.Location = New System.Drawing.Point(462, 77)
        Me.txt2gr12.Name = "txt2gr12"
        Me.txt2gr12.Size = New System.Drawing.Size(90, 23)
        Me.txt2gr12.TabIndex = 2
        Me.txt2gr12.Tag = "Сума доходу, що перевищує граничний обсяг, визначений пп.3 п.291.4 ПКУ (2% х 2)"
        Me.txt2gr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2gr11
        '
        Me.txt2gr11.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txt2gr11.Location = New System.Drawing.Point(462, 51)
        Me.txt2gr11.Name = "txt2gr11"
        Me.txt2gr11.Size = New System.Drawing.Size(90, 23)
        Me.txt2gr11.TabIndex = 1
        Me.txt2gr11.Tag = "Сума доходу з початку року для розрахунку за ставкою 2% (платники ПДВ)"
        Me.txt2gr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(131, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 25)
        Me.Button1.TabIndex = 39
        Me.Button1.TabStop = False
        Me.Button1.Text = "Зберегти"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.Location = New System.Drawing.Point(262, 330)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 25)
        Me.Button2.TabIndex = 40
        Me.Button2.TabStop = False
        Me.Button2.Text = "Сформувати файл"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button3.Location = New System.Drawing.Point(393, 330)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(125, 25)
        Me.Button3.TabIndex = 41
        Me.Button3.TabStop = False
        Me.Button3.Text = "Друк"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button4.Location = New System.Drawing.Point(524, 330)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(125, 25)
        Me.Button4.TabIndex = 42
        Me.Button4.TabStop = False
        Me.Button4.Text = "Вихід"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GrU
        '
        Me.GrU.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GrU.ForeColor = System.Drawing.Color.Maroon
        Me.GrU.Location = New System.Drawing.Point(11, 255)
        Me.GrU.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GrU.Name = "GrU"
        Me.GrU.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GrU.Size = New System.Drawing.Size(637, 73)
        Me.GrU.TabIndex = 39
        Me.GrU.TabStop = False
        Me.GrU.Text = "Розрахунок уточнення:"
        '
        'txtUgr43
        '
        Me.txtUgr43.BackColor = System.Drawing.SystemColors.Window
        Me.txtUgr43.Enabled = False
        Me.txtUgr43.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUgr43.Location = New System.Drawing.Point(553, 274)
        Me.txtUgr43.Name = "txtUgr43"
        Me.txtUgr43.Size = New System.Drawing.Size(90, 23)
        Me.txtUgr43.TabIndex = 37
        Me.txtUgr43.Tag = "Штраф (3% від різниці)"
        Me.txtUgr43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUgr44
        '
        Me.txtUgr44.BackColor = System.Drawing.SystemColors.Window
        Me.txtUgr44.Enabled = False
        Me.txtUgr44.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUgr44.Location = New System.Drawing.Point(553, 300)
        Me.txtUgr44.Name = "txtUgr44"
        Me.txtUgr44.Size = New System.Drawing.Size(90, 23)
        Me.txtUgr44.TabIndex = 38
        Me.txtUgr44.Tag = "Пеня (сума недоплати * кількість днів * 120% * облікова ставка НБУ / 365)"
        Me.txtUgr44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(360, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 18)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "сума штрафу (3%)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(360, 305)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 18)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Сума пені"
        '
        'txtUgr41
        '
        Me.txtUgr41.BackColor = System.Drawing.SystemColors.Window
        Me.txtUgr41.Enabled = False
        Me.txtUgr41.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUgr41.Location = New System.Drawing.Point(227, 274)
        Me.txtUgr41.Name = "txtUgr41"
        Me.txtUgr41.Size = New System.Drawing.Size(100, 23)
        Me.txtUgr41.TabIndex = 35
        Me.txtUgr41.Tag = "Сума ЄП, що уточнюється, із звітного документа"
        Me.txtUgr41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUgr42
        '
        Me.txtUgr42.BackColor = System.Drawing.SystemColors.Window
        Me.txtUgr42.Enabled = False
        Me.txtUgr42.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtUgr42.Location = New System.Drawing.Point(227, 300)
        Me.txtUgr42.Name = "txtUgr42"
        Me.txtUgr42.Size = New System.Drawing.Size(100, 23)
        Me.txtUgr42.TabIndex = 36
        Me.txtUgr42.Tag = "Уточнена сума ЄП"
        Me.txtUgr42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(40, 279)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 18)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "сума ЄП у звіті"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(40, 305)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 18)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "уточнена сума ЄП"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 360)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(659, 22)
        Me.StatusStrip1.TabIndex = 41
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(176, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'txN4
        '
        Me.txN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txN4.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txN4.Location = New System.Drawing.Point(553, 229)
        Me.txN4.Name = "txN4"
        Me.txN4.ReadOnly = True
        Me.txN4.Size = New System.Drawing.Size(90, 23)
        Me.txN4.TabIndex = 46
        Me.txN4.TabStop = False
        Me.txN4.Tag = "Сума до сплати за звітний квартал за ставкою 4%"
        Me.txN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txN2
        '
        Me.txN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txN2.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txN2.Location = New System.Drawing.Point(462, 229)
        Me.txN2.Name = "txN2"
        Me.txN2.ReadOnly = True
        Me.txN2.Size = New System.Drawing.Size(90, 23)
        Me.txN2.TabIndex = 45
        Me.txN2.TabStop = False
        Me.txN2.Tag = "Сума до сплати за звітний квартал за ставкою 2%"
        Me.txN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(11, 157)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(637, 98)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Сума єдиного податку:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(11, 25)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(637, 132)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Сума доходу:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(462, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 18)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Ставка 3%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(553, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 18)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Ставка 5%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(40, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(408, 18)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "з початку року для розрахунку за ставкою"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(40, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(378, 18)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "перевищення граничного розміру доходу"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(40, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(328, 18)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "від негрошової форми розрахунків"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(40, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(268, 18)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "від інших видів діяльності"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(40, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(428, 18)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "загальна (р.1 х %) + (р.2+р.3+р.4 х % х 2)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(40, 205)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 18)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "за минулий період"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(40, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 18)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "до сплати за звітний квартал"
        '
        'tHNY
        '
        Me.tHNY.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tHNY.Location = New System.Drawing.Point(102, 331)
        Me.tHNY.Name = "tHNY"
        Me.tHNY.Size = New System.Drawing.Size(25, 23)
        Me.tHNY.TabIndex = 60
        Me.tHNY.Tag = "Порядковий № за рік (вкажіть перед формуванням файлу та друком)"
        Me.tHNY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(13, 333)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 18)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "№ за рік"
        '
        'J01035
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(659, 382)
        Me.Controls.Add(Me.tHNY)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtUgr43)
        Me.Controls.Add(Me.txN4)
        Me.Controls.Add(Me.txtUgr44)
        Me.Controls.Add(Me.txN2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtNgr34)
        Me.Controls.Add(Me.txtUgr41)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtUgr42)
        Me.Controls.Add(Me.txtNgr32)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtNgr33)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtNgr31)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txt4gr24)
        Me.Controls.Add(Me.txt4gr23)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.txt4gr22)
        Me.Controls.Add(Me.txt2gr14)
        Me.Controls.Add(Me.txt4gr21)
        Me.Controls.Add(Me.txt2gr13)
        Me.Controls.Add(Me.GrU)
        Me.Controls.Add(Me.txt2gr11)
        Me.Controls.Add(Me.txt2gr12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "J01035"
        Me.Text = "FreeZvit - Декларація платника єдиного податку"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTin As System.Windows.Forms.Label
    Friend WithEvents txt4gr22 As System.Windows.Forms.TextBox
    Friend WithEvents txt4gr21 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr11 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr14 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr13 As System.Windows.Forms.TextBox
    Friend WithEvents txt4gr24 As System.Windows.Forms.TextBox
    Friend WithEvents txt4gr23 As System.Windows.Forms.TextBox
    Friend WithEvents txtNgr34 As System.Windows.Forms.TextBox
    Friend WithEvents txtNgr32 As System.Windows.Forms.TextBox
    Friend WithEvents txtNgr33 As System.Windows.Forms.TextBox
    Friend WithEvents txtNgr31 As System.Windows.Forms.TextBox
    Friend WithEvents txt2gr12 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GrU As System.Windows.Forms.GroupBox
    Friend WithEvents txtUgr41 As System.Windows.Forms.TextBox
    Friend WithEvents txtUgr42 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtUgr43 As System.Windows.Forms.TextBox
    Friend WithEvents txtUgr44 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txN4 As System.Windows.Forms.TextBox
    Friend WithEvents txN2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tHNY As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
