Imports System.Data.OleDb

Partial Public Class JE05
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j As Integer
        Dim Com As New OleDbCommand
        Com.Connection = dbZvit

        Com.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
        Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        Com.ExecuteNonQuery()
        Com.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
        Com.ExecuteNonQuery()
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)

        GUIDzv = Strings.Left(GUIDzv, 18) & Strings.Right("00" & CN, 2)

        Com.Parameters.Clear()
        Com.CommandText = "INSERT INTO ZVREG VALUES (?,?,?,?,?,?,'',?,'',?)"
        Com.Parameters.AddWithValue("@TN", TN)
        Com.Parameters.AddWithValue("@ZV", ZV)
        Com.Parameters.AddWithValue("@TP", TP)
        Com.Parameters.AddWithValue("@MN", MN)
        Com.Parameters.AddWithValue("@YR", YR)
        Com.Parameters.AddWithValue("@CN", CN)
        Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        Com.Parameters.AddWithValue("@DReg", DReg.Date)
        Com.ExecuteNonQuery()

        ' Rows 1-7 keep months 1-12 in p1-p12; row 6 keeps the contract in p1-p5 and the activity
        ' type and both check boxes in p10-p12, as Loading reads them back.
        For i = 1 To 7
            Com.Parameters.Clear()
            Com.CommandText = "INSERT INTO ZV VALUES (?,?"
            Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
            Com.Parameters.AddWithValue("@ROW", i)
            For j = 1 To 30
                Com.CommandText = Com.CommandText & ",?"
                If i = 6 And j = 10 Then
                    Com.Parameters.AddWithValue("@p" & j, cmbType.SelectedIndex.ToString)
                ElseIf i = 6 And j = 11 Then
                    Com.Parameters.AddWithValue("@p" & j, CheckBox1.Checked.ToString)
                ElseIf i = 6 And j = 12 Then
                    Com.Parameters.AddWithValue("@p" & j, CheckBox2.Checked.ToString)
                ElseIf j > 12 OrElse IsNothing(Pole(i, j)) Then
                    Com.Parameters.AddWithValue("@p" & j, "")
                Else
                    Com.Parameters.AddWithValue("@p" & j, Pole(i, j).Text)
                End If
            Next j
            Com.CommandText = Com.CommandText & ")"
            Com.ExecuteNonQuery()
        Next

        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    ''' <summary>
    ''' n is row*100+month (705 = row 7, May). Each failing check overwrites the text, so the last
    ''' one is returned; the field is coloured.
    ''' </summary>
    Private Function Errors(ByVal n As Integer) As String
        Dim i, iRow, iCol As Integer
        Dim er As String
        Dim Sum As Decimal = 0
        iRow = n \ 100
        iCol = n Mod 100
        ' Row 6 keeps its own hint per field, the other rows the hint on their first month.
        er = Pole(iRow, IIf(iRow = 6, iCol, 1)).Tag
        If iCol < 13 Then er = Replace(er, "місяць", MonName(iCol))
        ToolStripStatusLabel1.ForeColor = Color.Green

        For i = 1 To 12
            Sum += num(Pole(1, i).Text, 2)
        Next
        If Sum <> tmpSumDekl And tmpIsDekl Then
            Pole(1, 13).BackColor = Color.Yellow
            ToolStripStatusLabel1.ForeColor = Color.Red
            er = "Сума доходу не дорівнює чистому доходу з декларації (" & to_num(tmpSumDekl, 2) & ")"
        Else
            Pole(1, 13).BackColor = Color.Empty
        End If

        If iRow = 6 Then
            Pole(6, iCol).BackColor = Color.Empty
            If iCol > 1 And Pole(6, iCol).Text <> "" Then
                If Not IsDate(Pole(6, iCol).Text) Then
                    Pole(6, iCol).BackColor = Color.Yellow
                    ToolStripStatusLabel1.ForeColor = Color.Red
                    er = "Невірна дата"
                ElseIf iCol > 3 AndAlso IsDate(Pole(6, 3).Text) AndAlso CDate(Pole(6, iCol).Text) < CDate(Pole(6, 3).Text) Then
                    Pole(6, iCol).BackColor = Color.Yellow
                    ToolStripStatusLabel1.ForeColor = Color.Red
                    er = "Дата раніше початку дії договору"
                End If
            End If
        ElseIf iCol < 13 And (iRow = 1 Or iRow = 2 Or iRow = 7) Then
            Pole(iRow, iCol).BackColor = Color.White
            Pole(iRow, iCol).ForeColor = Color.Black
            If Len(Pole(iRow, iCol).Text) > 0 Then
                If iRow = 1 Then
                    If num(Pole(iRow, iCol).Text, 2) < 0 Then
                        Pole(iRow, iCol).ForeColor = Color.Red
                        ToolStripStatusLabel1.ForeColor = Color.Red
                        er = "Податківцям не подобаються збитки :)"
                    End If
                Else
                    ' Zero is accepted; row 2 takes half the minimal wage when "0.5" is ticked.
                    If num(Pole(iRow, iCol).Text, 2) < mzpM(iCol) And num(Pole(iRow, iCol).Text, 2) <> 0 And Not (iRow = 2 And chkBase.Checked) Then
                        Pole(iRow, iCol).ForeColor = Color.Red
                        ToolStripStatusLabel1.ForeColor = Color.Red
                        er = "База нарахування ЄСВ не повинна бути менше мінімальної зарплати (МЗП = " & to_num(mzpM(iCol), 2) & ")"
                    ElseIf num(Pole(iRow, iCol).Text, 2) > mpmM(iCol) * IIf(YR > 2015, 25, 17) Then
                        Pole(iRow, iCol).ForeColor = Color.Red
                        ToolStripStatusLabel1.ForeColor = Color.Red
                        er = "База нарахування ЄСВ перевищує максимальний розмір (" & to_num(mpmM(iCol) * IIf(YR > 2015, 25, 17), 2) & ")"
                    End If
                End If
                If iCol > Month(DReg) And YR >= Year(DReg) And iRow < 3 Then
                    Pole(iRow, iCol).BackColor = Color.Yellow
                    ToolStripStatusLabel1.ForeColor = Color.Red
                    er = "За майбутні періоди не заповнюється, поле повинне бути пустим."
                End If
            End If
        End If
        Errors = er
    End Function

    ''' <summary>
    ''' Recalculates after a field was typed in (poleChange): income gives the base of row 7, the
    ''' contract (row 6) gives the rates of row 3, and Itog the contributions and totals.
    ''' </summary>
    Private Sub Filler(ByVal sender As Object)
        Dim r, m, i As Integer
        Dim mz, mx As Decimal
        If poleChange = False Then Exit Sub
        r = Mid(sender.name, 4, 1)
        m = Strings.Right(sender.name, 2)
        If r = 6 Then
            If m > 1 And IsDate(sender.text) Then sender.text = CDate(sender.text).ToString("dd.MM.yyyy")
            ' The contract runs from the month of its start to the month of its termination or
            ' end, within the year.
            DogS = 1
            DogF = 12
            If IsDate(Pole(6, 3).Text) AndAlso CDate(Pole(6, 3).Text).Year = YR Then DogS = Month(CDate(Pole(6, 3).Text))
            If IsDate(Pole(6, 5).Text) AndAlso CDate(Pole(6, 5).Text).Year = YR Then
                DogF = Month(CDate(Pole(6, 5).Text))
            ElseIf IsDate(Pole(6, 4).Text) AndAlso CDate(Pole(6, 4).Text).Year = YR Then
                DogF = Month(CDate(Pole(6, 4).Text))
            End If
            For i = 1 To 12
                Pole(3, i).Text = to_num(IIf(YR < 2016, 34.7, 22) + IIf(i >= DogS And i <= DogF, IIf(CheckBox1.Checked, 1.9, 0) + IIf(CheckBox2.Checked, 1.51, 0), 0), 2)
            Next
        ElseIf m < 13 Then
            If sender.text <> "" Then sender.text = to_num(sender.text, 2)
            If r = 1 Then
                If Pole(1, m).Text = "" Then
                    Pole(7, m).Text = ""
                Else
                    ' The base is the income up to the maximum; from 2016 not below the minimal
                    ' wage, and from 2017 the minimal wage also for a month without income.
                    mz = num(Pole(1, m).Text, 2)
                    mx = mpmM(m) * IIf(YR > 2015, 25, 17)
                    If mz > mx Then
                        mz = mx
                    ElseIf mz > 0 And mz < mzpM(m) And YR > 2015 Then
                        mz = mzpM(m)
                    ElseIf mz <= 0 Then
                        mz = IIf(YR > 2016, mzpM(m), 0)
                    End If
                    Pole(7, m).Text = to_num(mz, 2)
                End If
            End If
        End If
        Itog()
        Errors(r * 100 + m)
    End Sub

    ''' <summary>
    ''' Row 4 = base (row 7 or row 2) × rate / 100; row 5 = the top-up to the minimal wage's
    ''' contribution for a month whose income base is below it; column 13 the totals.
    ''' </summary>
    Private Sub Itog()
        Dim i, j As Integer
        For j = 1 To 12
            If Pole(1, j).Text <> "" Or Pole(2, j).Text <> "" Then
                Pole(4, j).Text = to_num(CStr((num(Pole(7, j).Text, 2) + num(Pole(2, j).Text, 2)) * num(Pole(3, j).Text, 2) / 100), 2)
                Pole(5, j).Text = to_num(CStr(IIf(num(Pole(1, j).Text, 2) > 0 And num(Pole(7, j).Text, 2) < mzpM(j), (mzpM(j) - num(Pole(7, j).Text, 2)) * num(Pole(3, j).Text, 2) / 100, 0)), 2)
            Else
                Pole(4, j).Text = ""
                Pole(5, j).Text = ""
            End If
        Next
        For Each i In New Integer() {1, 2, 4, 5, 7}
            Pole(i, 13).Text = 0
            For j = 1 To 12
                Pole(i, 13).Text = to_num(CStr(num(Pole(i, 13).Text, 2) + num(Pole(i, j).Text, 2)), 2)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Dod 6, and Dod 5 before 2016, go to the pension fund as .pfz; Dod 5 from 2016 is the tax
    ''' office's set of files, named as J30005 names them.
    ''' </summary>
    Private Sub mnuExp2Flash_Click(ByVal Dod As Integer)
        If Dod = 6 Or YR < 2016 Then
            FileN = cPFU & TN & "ZZZZZ*E0" & Dod & "IF.pfz"
        Else
            FileN = cDPI & Strings.Right("0000000000" & TN, 10) & FJ & "30*5*" & 1 & Strings.Right("000000000" & CN, 9) & "512" & YR & cDPI & ".xml"
        End If
        Call ExpFlash(FileN)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If YR < 2016 Then
            formFile5(True)
        Else
            formFile52016(True)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim iDir As String = Application.StartupPath & "\output"
        Dim TemP As String
        If YR < 2016 Then
            formFile5(False)
            ' PrnZvit reads the xml named after the "_": TN_E05T01I prints E05T01I.xml with the
            ' E05T01I template into TN_E05T01I.pdf, and deletes the xml, which ends the loop.
            While Dir(iDir & "\E05T0*I.xml") <> ""
                TemP = Strings.Left(Dir(iDir & "\E05T0*I.xml"), 7)
                Call PrnZvit(cmdJ & " -xml """ & iDir & "\" & TemP & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & TemP & ".fo"" -pdf """ & iDir & "\" & TN & "_" & TemP & ".pdf""", TN & "_" & TemP, TemP)
            End While
        Else
            formFile52016(False)
            While Dir(iDir & "\*" & TN & cDoc & "*.xml") <> ""
                TemP = Strings.Left(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 43)
                Call PrnZvit(cmdJ & " -xml """ & iDir & "\" & TemP & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(TemP, 15, 8) & ".fo"" -pdf """ & iDir & "\" & TemP & ".pdf""", TemP, Mid(TemP, 15, 8))
            End While
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim mb As Integer = 1
        If FieldChanged Then mb = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If mb = 2 Then
            FieldSave()
            Dispose()
        End If
        If mb = 1 Then
            FieldChanged = False
            Dispose()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        formFile6(True)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim iDir As String = Application.StartupPath & "\output"
        formFile6(False)
        Call PrnZvit(cmdJ & " -xml """ & iDir & "\E06T09I.xml"" -xsl """ & Application.StartupPath & "\fop\E06T09I.fo"" -pdf """ & iDir & "\" & TN & "_E06T09I.pdf""", TN & "_E06T09I", "E06T09I")
    End Sub

    ''' <summary>
    ''' The voluntary insurance contract (ДСС) adds 1.9 (temporary disability) and 1.51
    ''' (accidents) to the rate of its months.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged
        For i As Integer = 1 To 5
            Pole(6, i).Enabled = CheckBox1.Checked Or CheckBox2.Checked
        Next
        poleChange = True
        Filler(Pole(6, 1))
        FieldChanged = True
    End Sub

    ''' <summary>
    ''' Table 1 (general system) or table 2 (single tax). Past months of the chosen table get
    ''' Loading's default where empty (zero income, or the minimal wage as the base); the other
    ''' table is cleared.
    ''' </summary>
    Private Sub RB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB1.Click, RB2.Click
        Gr1.Enabled = RB1.Checked
        Gr2.Enabled = RB2.Checked
        chkBase.Visible = (YR = 2017 And RB2.Checked)
        For M As Integer = 1 To 12
            Pole(IIf(RB1.Checked, 2, 1), M).Text = ""
            If Not ((M > Month(Now) And YR = Year(Now)) Or (YR > Year(Now))) Then
                If RB1.Checked And Pole(1, M).Text = "" Then Pole(1, M).Text = to_num(0, 2)
                If RB2.Checked And Pole(2, M).Text = "" Then Pole(2, M).Text = to_num(mzpM(M) * IIf(chkBase.Checked, 0.5, 1), 2)
            End If
            poleChange = True
            Filler(Pole(1, M))
        Next
        FieldChanged = True
    End Sub

    Private Sub chkBase_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBase.CheckedChanged
        For M As Integer = 1 To 12
            If Pole(2, M).Text <> "" Then Pole(2, M).Text = to_num(mzpM(M) * IIf(chkBase.Checked, 0.5, 1), 2)
        Next
        Itog()
        FieldChanged = True
    End Sub

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Location
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Location = LT
    End Sub
End Class
