' Validates and recalculates a quarterly tax form whose input fields are addressed as Pole(row,
' column). Every field that loses focus goes through Filler, which decodes the row and column from
' the control's name, normalises or clears dependent fields, and then runs Errors and Itog. Errors
' colours the field, queries the d_kved table for activity codes and returns a status message.
' Itog recomputes the row totals, the derived tax amounts and, when TP is 3, the penalties in row
' 22. FillSPR fills the pick list with one of two fixed code lists.
Partial Public Class J0100104
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the list, then loads the 12 activity categories when spr is "1" or the 12 property
    ''' kinds when spr is "2"; any other value leaves the list empty with only the caption set.
    ''' </summary>
    Private Sub FillSPR(ByRef spr As String, ByVal kod As String, ByVal nam As String, ByVal sprN As String)
        lstSPR.Items.Clear()
        lblSPR.Text = sprN
        If spr = "1" Then
            lstSPR.Items.Add("0 - фізична особа - підприємець")
            lstSPR.Items.Add("1 - приватний нотаріус")
            lstSPR.Items.Add("2 - адвокат")
            lstSPR.Items.Add("3 - арбітражний керуючий")
            lstSPR.Items.Add("4 - аудитор")
            lstSPR.Items.Add("5 - бухгалтер")
            lstSPR.Items.Add("6 - оцінщик")
            lstSPR.Items.Add("7 - інженер чи архітектор")
            lstSPR.Items.Add("8 - особа, зайнята релігійною діяльністю")
            lstSPR.Items.Add("9 - науковий, артистичний, освітній діяч")
            lstSPR.Items.Add("10 - лікар")
            lstSPR.Items.Add("11 - інша подібна діяльність")
        ElseIf spr = "2" Then
            lstSPR.Items.Add("1 – земельні ділянки")
            lstSPR.Items.Add("2 - житлові будинки")
            lstSPR.Items.Add("3 - квартири")
            lstSPR.Items.Add("4 - садові (дачні) будинки")
            lstSPR.Items.Add("5 - гаражі")
            lstSPR.Items.Add("6 - водойми")
            lstSPR.Items.Add("7 - автомобілі легкові")
            lstSPR.Items.Add("8 - автомобілі вантажні (спеціальні)")
            lstSPR.Items.Add("9 - водні транспортні засоби")
            lstSPR.Items.Add("10 - повітряні судна")
            lstSPR.Items.Add("11 - мотоцикли (мопеди)")
            lstSPR.Items.Add("12 – інше нерухоме (рухоме) майно")
        End If
    End Sub
    '==============================================================================================
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender)
    End Sub
    '----------------------------------------------------------------
    Private Sub Filler(ByVal sender As Object)
        ' The three characters from position 4 of the control name give row and column: a name
        ' whose characters there are "153" yields c = 15 and d = 3.
        Dim c As Integer = CLng(Mid(sender.name, 4, 3)) \ 10
        Dim d As Integer = Mid(sender.name, 4, 3) Mod 10
        Dim lin As Integer
        Dim kol As Integer
        ' Nothing is normalised or totalled unless poleChange is set.
        If poleChange Then
            If sender.text <> "" Then
                If c < 1 Then
                    sender.text = to_num(sender.text, 2)
                ElseIf c < 6 Then
                    ' For cOPF 910 or 81, column 1 of rows 1–5 is always wiped.
                    If d = 1 And (cOPF = 910 Or cOPF = 81) Then Pole(c, d).Text = ""

                    If d = 2 Then
                        ' Commas become dots so the code matches the KOD format that Errors looks
                        ' up.
                        sender.text = Replace(sender.text, ",", ".")
                    ElseIf d < 7 And d > 2 Then
                        sender.text = to_num(sender.text, 2)
                    End If

                ElseIf c < 16 Then
                    ' Codes 7 to 11 in column 1 clear columns 4–6 of the same row.
                    If d = 1 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then
                        Pole(c, 4).Text = "" : Pole(c, 5).Text = "" : Pole(c, 6).Text = ""
                    End If

                    ' A code outside 0..12 resets to "1"; Errors still flags 0, because it accepts
                    ' only 1..12.
                    If d = 1 And (num(Pole(c, d).Text, 2) < 0 Or num(Pole(c, d).Text, 2) > 12) Then Pole(c, d).Text = "1"
                    If d = 3 Then Pole(c, d).Text = num(Pole(c, d).Text, 0)
                    ' The year is made an integer and forced into 1901..YR, so 1850 becomes YR.
                    If d = 3 And (num(Pole(c, d).Text, 2) < 1901 Or num(Pole(c, d).Text, 2) > YR) Then Pole(c, d).Text = YR

                    If d = 4 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then Pole(c, d).Text = ""
                    If d = 4 And (num(Pole(c, 1).Text, 2) < 7 Or num(Pole(c, 1).Text, 2) = 12) And Pole(c, d).Text <> "" Then
                        Pole(c, d).Text = to_num(Pole(c, d).Text, 4)
                    End If
                    If d = 5 And num(Pole(c, 1).Text, 2) > 6 And num(Pole(c, 1).Text, 2) < 12 Then Pole(c, d).Text = ""
                    ' A value above 1 or below 0 becomes 1, then it is formatted with four
                    ' decimals.
                    If d = 5 And (num(Pole(c, d).Text, 2) < 0 Or num(Pole(c, d).Text, 2) > 1) And Pole(c, d).Text <> "" Then Pole(c, d).Text = 1
                    If d = 5 And Pole(c, d).Text <> "" Then Pole(c, d).Text = to_num(Pole(c, d).Text, 4)
                    ' Column 6 keeps only the value 1 and clears anything else.
                    If d = 6 And num(Pole(c, d).Text, 2) <> 1 Then Pole(c, d).Text = ""

                ElseIf c < 21 Then
                    ' Rows 16–20 are active only while column 1 is positive; otherwise all five
                    ' columns, including the one just typed, are cleared.
                    If num(Pole(c, 1).Text, 2) > 0 Then
                        ' Columns 4 and 5 of row 16 hold "x" markers, so they are not reformatted
                        ' as numbers.
                        If c <> 16 Or c = 16 And d < 4 Then
                            Pole(c, d).Text = to_num(Pole(c, d).Text, 2)
                        End If

                        If d = 1 Then
                            If c = 16 Then '«+» *** '2017
                                ' Row 16 puts the 18% (15% up to 2015) and 1.5% amounts in columns
                                ' 2 and 3; in 2016, 1000 gives 180.00 and 15.00.
                                Pole(c, 2).Text = to_num(num(Pole(c, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15), 2)
                                Pole(c, 3).Text = to_num(CDbl(num(Pole(c, 1).Text, 2)) * 0.015, 2)
                                Pole(c, 4).Text = "x"
                                Pole(c, 5).Text = "x"
                            Else
                                ' Other rows put the same two amounts in columns 4 and 5 and leave
                                ' columns 2 and 3 empty for manual entry.
                                Pole(c, 2).Text = ""
                                Pole(c, 3).Text = ""
                                Pole(c, 4).Text = to_num(num(Pole(c, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15), 2)
                                Pole(c, 5).Text = to_num(CDbl(num(Pole(c, 1).Text, 2)) * 0.015, 2)
                            End If
                        End If

                        If c <> 16 Then
                            ' A value typed in column 2 or 3 clears its partner column 4 or 5, so
                            ' only one of each pair is filled.
                            If d = 2 And Pole(c, 2).Text <> "" Then Pole(c, 4).Text = "" '«+» 2016
                            If d = 3 And Pole(c, 3).Text <> "" Then Pole(c, 5).Text = ""
                        End If
                    Else
                        For kol = 1 To 5
                            Pole(c, kol).Text = ""
                        Next
                    End If
                Else
                    Pole(c, d).Text = to_num(Pole(c, d).Text, 2)
                End If
                ' Validation runs after normalisation, so it sees the cleaned text.
                Errors(c * 10 + d)
            ElseIf sender.text = "" And c < 6 And d = 2 Then
                For kol = 3 To 6
                    Pole(c, kol).Text = ""
                Next
            End If
            ' In row 22 only columns 1 and 4 trigger recalculation, because they are the only
            ' row-22 inputs Itog reads; the other columns there are Itog's own output.
            If c <> 22 Or (c = 22 And (d = 1 Or d = 4)) Then Itog()
        End If
        '====================================================================
    End Sub
    '===========================================================================================
    Public Function Errors(ByVal SNDRName As Integer) As String
        Errors = ""

        ' SNDRName packs row and column as row*10 + column, the same code Filler passes.
        Dim c As Integer = SNDRName \ 10
        Dim d As Integer = SNDRName Mod 10
        Dim s3 As String = Pole(c, d).Text
        ToolStripStatusLabel1.ForeColor = Color.Green
        If c > 0 And c < 6 And d < 7 Then 'Интерактив проверок приложения1
            Pole(c, d).BackColor = Color.White
            Pole(c, d).ForeColor = Color.Black
            If Len(Pole(c, 2).Text) > 0 Then
                ' With cOPF 94, a filled activity code requires a category in column 1; the
                ' column-2 lookup below can overwrite this message.
                If cOPF = 94 AndAlso Len(Pole(c, 1).Text) = 0 Then
                    Pole(c, 1).BackColor = Color.Yellow
                    Errors = "Вкажіть категорію незалежної професійної діяльності"
                End If
                Select Case d
                    Case 2
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
                        ' The stored KOD carries a leading underscore, so one is prefixed to the
                        ' typed code.
                        comZvit.Parameters.AddWithValue("KOD", "_" & Pole(c, d).Text)
                        readZvit = comZvit.ExecuteReader
                        If Not readZvit.HasRows Then
                            Pole(c, d).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                            Errors = Pole(c, d).Text & " - КВЕД відсутній у довіднику!"
                        Else
                            ' When several rows match, the message takes the last one, trimmed to
                            ' 66 characters of NU.
                            For Each rw As Data.Common.DbDataRecord In readZvit
                                Errors = Pole(c, d).Text & " - " & Strings.Left(rw("NU"), 66) & "..."
                            Next
                        End If
                        readZvit.Close()
                End Select
            End If
        ElseIf c > 5 And c < 16 Then
            Pole(c, d).BackColor = Color.White
            Pole(c, d).ForeColor = Color.Black
            If Len(Pole(c, 1).Text) > 0 Then
                Select Case d
                    Case 1
                        ' Rows 6–15 only get colouring and no message: a non-numeric code or one
                        ' outside 1..12 is marked yellow and the status turns red.
                        If IsNumeric(Pole(c, d).Text) = False Then
                            Pole(c, d).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                        ElseIf num(Pole(c, d).Text, 2) > 12 Or num(Pole(c, d).Text, 2) < 1 Then
                            Pole(c, d).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                        End If
                End Select
            End If
        End If

        ' Without an error message, the field's Tag text is returned as its hint.
        If Errors = "" Then Errors = Pole(c, d).Tag
    End Function
    '==============================================================================================================
    Private Sub Itog()
        ' Any failing statement is skipped, so a bad value leaves its target field unchanged and
        ' the rest continues.
        On Error Resume Next
        Dim itg(20) As Decimal
        'МЕСЯЦЫ
        For lin As Integer = 1 To 5
            ' Column 7 is column 3 minus columns 4, 5 and 6; itg(3..7) then hold the column totals
            ' of rows 1–5.
            Pole(lin, 7).Text = to_num(num(Pole(lin, 3).Text, 2) - num(Pole(lin, 4).Text, 2) - num(Pole(lin, 5).Text, 2) - num(Pole(lin, 6).Text, 2), 2)
            For kol As Integer = 3 To 7
                itg(kol) += num(Pole(lin, kol).Text, 2)
            Next
        Next
        s003.Text = itg(3)
        s004.Text = itg(4)
        s005.Text = itg(5)
        s006.Text = itg(6)
        s007.Text = itg(7)
        'МЕСЯЦЫ

        itg(12) = num(Pole(21, 1).Text, 2) + num(Pole(21, 2).Text, 2) + num(Pole(21, 3).Text, 2)
        For lin As Integer = 16 To 20
            For kol As Integer = 2 To 6
                itg(kol + 10) += num(Pole(lin, kol - 1).Text, 2)
            Next
        Next
        s012.Text = itg(12)
        s013.Text = itg(13)
        s014.Text = itg(14)
        s015.Text = itg(15)
        s016.Text = itg(16)

        If YR > 2015 Then
            ' From 2016 the tax is a flat 18% of the positive column-7 total.
            Pole(0, 1).Text = to_num(IIf(itg(7) > 0, itg(7), 0) * 0.18D, 2)
        Else
            ' Up to 2015 the total is averaged over MN*3 months. Example: MN = 1, mzp = 1000 and a
            ' total of 45000 give an average of 15000 above 10000. In 2015 that is (1500 +
            ' 5000*0.2)*3 = 7500.
            If itg(7) / (MN * 3) > mzp * 10 Then
                Pole(0, 1).Text = to_num(((mzp * 10 * 0.15D + (itg(7) / (MN * 3) - mzp * 10) * IIf(YR < 2015, 0.17D, 0.2D)) * (MN * 3)), 2)
            Else
                Pole(0, 1).Text = to_num(IIf(itg(7) > 0, itg(7), 0) * 0.15D, 2)
            End If
        End If
        Pole(0, 3).Text = to_num(num(Pole(0, 1).Text, 2) - num(Pole(0, 2).Text, 2), 2)

        ' The 1.5% amount uses only the positive column-7 total.
        Pole(0, 4).Text = to_num(IIf(itg(7) > 0, itg(7), 0) * 0.015D, 2)

        ' Rows 16–20 contribute their column-4 and column-5 sums (itg(15), itg(16)) to the two
        ' grand totals.
        sPDFO.Text = to_num(num(Pole(0, 1).Text, 2) + itg(15), 2)
        sVZ.Text = to_num(num(Pole(0, 4).Text, 2) + itg(16), 2)

        If TP = 3 Then
            ' When TP is 3, a total above the amount declared in row 22 yields a 3% charge and a
            ' Penia result on the shortfall; otherwise both show 0.00.
            If num(sPDFO.Text, 2) > num(Pole(22, 1).Text, 2) Then
                Pole(22, 2).Text = to_num((num(sPDFO.Text, 2) - num(Pole(22, 1).Text, 2)) * 0.03, 2)
                ' The date is the 19th of month MN*3+2, so MN = 1 gives 19 May of YR; MN = 4 uses
                ' month 2 of YR+1.
                Pole(22, 3).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(sPDFO.Text, 2) - num(Pole(22, 1).Text, 2))
            Else
                Pole(22, 2).Text = to_num(0, 2)
                Pole(22, 3).Text = to_num(0, 2)
            End If
            If num(sVZ.Text, 2) > num(Pole(22, 4).Text, 2) Then
                Pole(22, 5).Text = to_num((num(sVZ.Text, 2) - num(Pole(22, 4).Text, 2)) * 0.03, 2)
                Pole(22, 6).Text = Penia(DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), num(sVZ.Text, 2) - num(Pole(22, 4).Text, 2))
            Else
                Pole(22, 5).Text = to_num(0, 2)
                Pole(22, 6).Text = to_num(0, 2)
            End If
        End If
    End Sub
    '==========================================================================================================
End Class
