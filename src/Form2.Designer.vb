<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.lblTin = New System.Windows.Forms.Label()
        Me.DTPicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbTP = New System.Windows.Forms.ComboBox()
        Me.cmbYR = New System.Windows.Forms.ComboBox()
        Me.cmbMN = New System.Windows.Forms.ComboBox()
        Me.treeZvit = New System.Windows.Forms.TreeView()
        Me.lblVer = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDir = New System.Windows.Forms.Label()
        Me.grpZvitCmb = New System.Windows.Forms.GroupBox()
        Me.cmbZV = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.pbCrt = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpZvitCmb.SuspendLayout()
        CType(Me.pbCrt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTin
        '
        Me.lblTin.AutoSize = True
        Me.lblTin.Font = New System.Drawing.Font("Courier New", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTin.Location = New System.Drawing.Point(12, 3)
        Me.lblTin.MaximumSize = New System.Drawing.Size(650, 20)
        Me.lblTin.Name = "lblTin"
        Me.lblTin.Size = New System.Drawing.Size(109, 19)
        Me.lblTin.TabIndex = 0
        Me.lblTin.Text = "TIN - NAME"
        '
        'DTPicker
        '
        Me.DTPicker.Checked = False
        Me.DTPicker.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DTPicker.Font = New System.Drawing.Font("Courier New", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPicker.Location = New System.Drawing.Point(490, 60)
        Me.DTPicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DTPicker.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.DTPicker.Name = "DTPicker"
        Me.DTPicker.Size = New System.Drawing.Size(140, 24)
        Me.DTPicker.TabIndex = 66
        Me.DTPicker.TabStop = False
        Me.DTPicker.Value = New Date(2016, 1, 2, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(340, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Робоча дата:"
        '
        'cmbTP
        '
        Me.cmbTP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTP.FormattingEnabled = True
        Me.cmbTP.Location = New System.Drawing.Point(10, 95)
        Me.cmbTP.Name = "cmbTP"
        Me.cmbTP.Size = New System.Drawing.Size(300, 26)
        Me.cmbTP.TabIndex = 2
        '
        'cmbYR
        '
        Me.cmbYR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYR.FormattingEnabled = True
        Me.cmbYR.Location = New System.Drawing.Point(230, 60)
        Me.cmbYR.Name = "cmbYR"
        Me.cmbYR.Size = New System.Drawing.Size(80, 26)
        Me.cmbYR.TabIndex = 1
        '
        'cmbMN
        '
        Me.cmbMN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMN.FormattingEnabled = True
        Me.cmbMN.Location = New System.Drawing.Point(10, 60)
        Me.cmbMN.Name = "cmbMN"
        Me.cmbMN.Size = New System.Drawing.Size(210, 26)
        Me.cmbMN.TabIndex = 0
        '
        'treeZvit
        '
        Me.treeZvit.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeZvit.Location = New System.Drawing.Point(12, 186)
        Me.treeZvit.Name = "treeZvit"
        Me.treeZvit.Size = New System.Drawing.Size(640, 194)
        Me.treeZvit.TabIndex = 3
        '
        'lblVer
        '
        Me.lblVer.AutoSize = True
        Me.lblVer.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblVer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblVer.Location = New System.Drawing.Point(15, 378)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(0, 16)
        Me.lblVer.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Courier New", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(15, 378)
        Me.Label2.MaximumSize = New System.Drawing.Size(650, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(497, 14)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Ви використовуєте FreeZvit © за технічної підтримки http://support.example/"
        '
        'lblDir
        '
        Me.lblDir.AutoSize = True
        Me.lblDir.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDir.Location = New System.Drawing.Point(12, 24)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.Size = New System.Drawing.Size(0, 17)
        Me.lblDir.TabIndex = 61
        '
        'grpZvitCmb
        '
        Me.grpZvitCmb.Controls.Add(Me.DTPicker)
        Me.grpZvitCmb.Controls.Add(Me.cmbZV)
        Me.grpZvitCmb.Controls.Add(Me.Label1)
        Me.grpZvitCmb.Controls.Add(Me.cmbTP)
        Me.grpZvitCmb.Controls.Add(Me.Button2)
        Me.grpZvitCmb.Controls.Add(Me.cmbMN)
        Me.grpZvitCmb.Controls.Add(Me.Button1)
        Me.grpZvitCmb.Controls.Add(Me.cmbYR)
        Me.grpZvitCmb.Location = New System.Drawing.Point(12, 45)
        Me.grpZvitCmb.Name = "grpZvitCmb"
        Me.grpZvitCmb.Size = New System.Drawing.Size(640, 135)
        Me.grpZvitCmb.TabIndex = 64
        Me.grpZvitCmb.TabStop = False
        Me.grpZvitCmb.Text = "Оберіть тип та період звіту"
        '
        'cmbZV
        '
        Me.cmbZV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbZV.FormattingEnabled = True
        Me.cmbZV.Items.AddRange(New Object() {"F30004 - ЄСВ. Додаток 4. (місяць)", "J01019 - Звіт неприбуткової організації", "F30005 - ЄСВ. Додаток 5. (річний)", "F01001 - Декларація про майновий стан і доходи (Додаток Ф4)", "J01081 - Декларація з податку на прибуток підприємства", "F0103x - Єдиний податок фізичних осіб - підпрємців 1-3 гр.", "F02095 - Акцизний податок (роздрібна торгівля)", "F03020 - Екологічний податок (Додатки 1, 2, 3)", "F03021 - Декларація з податку на нерухомість", "F05001 - Форма № 1ДФ", "F05002 - Звіт про використання КОРО (Форма № ЗВР-1)", "F06020 - Плата за землю (земельний податок/орендна плата)", "F08001 - Рентна плата (Додаток 5 - вода, Додаток 1 - надра)", "F30010 - Повідомлення про прийняття працівника на роботу", "Fxxxxx - Інша податкова звітність, заяви та запити"})
        Me.cmbZV.Location = New System.Drawing.Point(10, 25)
        Me.cmbZV.Name = "cmbZV"
        Me.cmbZV.Size = New System.Drawing.Size(620, 26)
        Me.cmbZV.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(490, 92)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 30)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Відміна"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(340, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 30)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Створити"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pbCrt
        '
        Me.pbCrt.Image = My.Resources.Resources.cert
        Me.pbCrt.Location = New System.Drawing.Point(618, 3)
        Me.pbCrt.Name = "pbCrt"
        Me.pbCrt.Size = New System.Drawing.Size(34, 26)
        Me.pbCrt.TabIndex = 66
        Me.pbCrt.TabStop = False
        Me.pbCrt.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Form2
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(664, 392)
        Me.Controls.Add(Me.pbCrt)
        Me.Controls.Add(Me.grpZvitCmb)
        Me.Controls.Add(Me.lblDir)
        Me.Controls.Add(Me.treeZvit)
        Me.Controls.Add(Me.lblVer)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "FreeZvit - Створення звіту"
        Me.grpZvitCmb.ResumeLayout(False)
        Me.grpZvitCmb.PerformLayout()
        CType(Me.pbCrt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTin As System.Windows.Forms.Label
    Friend WithEvents cmbYR As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMN As System.Windows.Forms.ComboBox
    Friend WithEvents treeZvit As System.Windows.Forms.TreeView
    Friend WithEvents cmbTP As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDir As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpZvitCmb As System.Windows.Forms.GroupBox
    Friend WithEvents cmbZV As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents pbCrt As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
