Partial Class J01081
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBox26.Location = New System.Drawing.Point(310, 248)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(68, 23)
        Me.TextBox26.TabIndex = 23
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(0, 248)
        Me.Label64.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label64.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(310, 45)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "2.1.1 Сума витрат на формування резервів та забезпечень для відшкодування наступн" & _
            "их (майбутніх) витрат (п.139.1.1 ПКУ)"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(0, 206)
        Me.Label65.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label65.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(757, 16)
        Me.Label65.TabIndex = 19
        Me.Label65.Text = "2. Різниці, що виникають при формуванні резервів (забезпечень) (ст.139, 141 ПКУ)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(688, 143)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(68, 23)
        Me.TextBox27.TabIndex = 16
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(378, 143)
        Me.Label66.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label66.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(310, 60)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "1.2.3 Сума залишкової вартості окремого об’єкта основних засобів або " & _
            "нематеріальних активів, у разі ліквідації або продажу такого об’єкта (п.138.2 ПКУ" & _
            ")"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(310, 143)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(68, 23)
        Me.TextBox28.TabIndex = 14
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.Location = New System.Drawing.Point(0, 143)
        Me.Label67.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label67.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(310, 60)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "1.1.3 Сума залишкової вартості окремого об’єкта основних засобів або " & _
            "нематеріальних активів, у разі ліквідації або продажу такого об’єкта (п.138.1 ПКУ" & _
            ")"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(688, 83)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 23)
        Me.TextBox29.TabIndex = 12
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.Location = New System.Drawing.Point(378, 83)
        Me.Label68.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label68.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(310, 60)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "1.2.2 Cума дооцінки та вигід від відновлен- ня корисності основних засобі" & _
            "в або немате- ріальних активів в межах попередньо відне- сених до витрат сум (п.138." & _
            "2 ПКУ)"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(310, 83)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(68, 23)
        Me.TextBox30.TabIndex = 10
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.Location = New System.Drawing.Point(0, 83)
        Me.Label69.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label69.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(310, 60)
        Me.Label69.TabIndex = 9
        Me.Label69.Text = "1.1.2 Сума уцінки та втрат від зменшення корисності основних засобів або " & _
            "нематері- альних активів, включених до витрат звітного періоду (п.138.1 ПКУ)"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(688, 38)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(68, 23)
        Me.TextBox31.TabIndex = 8
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.Location = New System.Drawing.Point(378, 38)
        Me.Label70.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label70.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(310, 45)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "1.2.1 (АМ) Cума розрахованої амортизації основних засобів або нематеріаль" & _
            "них активів (п.138.2 ПКУ)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Courier New", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.Location = New System.Drawing.Point(0, 18)
        Me.Label71.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label71.MinimumSize = New System.Drawing.Size(757, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(757, 16)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "1. Різниці, які виникають при нарахуванні амортизації необоротних активів (ст.13" & _
            "8 ПКУ)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.Location = New System.Drawing.Point(378, 0)
        Me.Label72.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label72.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(378, 17)
        Me.Label72.TabIndex = 5
        Me.Label72.Text = "Зменшення фінансового результату"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Courier New", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.MaximumSize = New System.Drawing.Size(388, 0)
        Me.Label73.MinimumSize = New System.Drawing.Size(378, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(378, 17)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Збільшення фінансового результату"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(310, 38)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(68, 23)
        Me.TextBox32.TabIndex = 3
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.Location = New System.Drawing.Point(0, 38)
        Me.Label74.MaximumSize = New System.Drawing.Size(310, 0)
        Me.Label74.MinimumSize = New System.Drawing.Size(310, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(310, 45)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "1.1.1 Сума нарахованої амортизації основних засобів або нематеріальних акти" & _
            "вів (п.138.1 ПКУ)"
        '
        'J01081
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button4
        Me.ClientSize = New System.Drawing.Size(794, 499)
        Me.Controls.Add(Me.chkLIQ)
        Me.Controls.Add(Me.cmbTYP)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.chk5)
        Me.Controls.Add(Me.chk4)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.chk2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.lblTin)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.Name = "J01081"
        Me.Text = "FreeZvit - Декларація з податку на прибуток підприємства"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
