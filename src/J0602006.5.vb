' Works out and checks the figures of a land tax or land rent form. Itog adds up the annual-sum
' column of the grid rows for the current Zem and spreads the total over twelve monthly boxes,
' txt3001 to txt3012, prorating a starting month. When TP is 3, it also compares those months with
' the Gr5 boxes to total the differences, a 3% charge and Penia amounts. Errors checks one grid
' cell, found by its control number, and then the header fields, marking failing boxes and
' returning a message. Both methods read and write shared form state: Pole, Zem, Pans, sUt and the
' text boxes.
Imports System.Data.OleDb

Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passing txt = "30" skips every write to txt3000 and the monthly boxes. sUt is still reloaded
    ''' from the boxes as they stand, and the comparison and MN steps below still run.
    ''' </summary>
    Public Sub Itog(Optional ByVal txt As String = "")
        Dim r, six, m As Integer
        Dim Perer As Decimal

        Perer = 0
        ' Each Zem has its own block of 1500 rows in Pole. For example, with Zem = 1 and Pans(1) =
        ' 2 the loop covers rows 1501 to 1530.
        For r = 1 + 1500 * Zem To Pans(Zem) * 15 + 1500 * Zem
            ' Column 15 is the annual land tax when Zem is 0, and column 11 is the annual rent
            ' otherwise, matching the labels set in Errors.
            Perer += num(Pole(r, IIf(Zem = 0, 15, 11)), 2)
        Next
        If txt <> "30" Then txt3000.Text = to_num(Perer, 2)
        If TP = 3 Then
            If txt <> "30" Then
                For six = 1 To 12
                    sUt(six, 0) = num(Gr5.Controls("txt" & 3100 + six).Text, 2)
                Next
                ' The loop stops at 11 because month 12 gets the remainder at the end. If tUm is
                ' 12 the loop does not run at all, and months before the start month keep their
                ' previous text.
                For mb = IIf(num(tUm.Text, 2) > 0, num(tUm.Text, 0), 1) To 11
                    If mb = num(tUm.Text, 2) And num(tUd.Text, 2) > 0 Then
                        ' The start month is split at day tUd. Days before it take the Gr5 value
                        ' for that month pro rata, and the remaining days take a share of
                        ' Perer/12. Example: Perer = 1200, tUm = 3, tUd = 11, a 31-day March and a
                        ' Gr5 value of 62 give 62/31*10 + 100/31*21 = 20 + 67.74 = 87.74.
                        Controls("txt" & 3000 + mb).Text = to_num(num(Gr5.Controls("txt" & 3100 + mb).Text, 2) / Date.DaysInMonth(YR, CInt(num(tUm.Text, 2))) * DateDiff(DateInterval.Day, DateSerial(YR, CInt(num(tUm.Text, 0)), 1), DateSerial(YR, CInt(num(tUm.Text, 0)), CInt(num(tUd.Text, 0)))) + num(Perer / 12, 2) / Date.DaysInMonth(YR, CInt(num(tUm.Text, 0))) * (Date.DaysInMonth(YR, CInt(num(tUm.Text, 0))) - num(tUd.Text, 0) + 1), 2)
                    Else
                        Controls("txt" & 3000 + mb).Text = to_num(Perer / 12, 2)
                    End If
                Next
            End If

        Else
            If txt <> "30" Then

                For mb = IIf(num(tNm.Text, 2) > 0, num(tNm.Text, 0), 1) To 11
                    If mb = num(tNm.Text, 2) And num(tNd.Text, 2) > 0 Then
                        ' Only the days from tNd to the month's end are charged. Example: Perer =
                        ' 1200, tNm = 4 and tNd = 16 in a 30-day April give 100/30*15 = 50.
                        Controls("txt" & 3000 + mb).Text = to_num(num(Perer / 12, 2) / Date.DaysInMonth(YR, CInt(num(tNm.Text, 0))) * (Date.DaysInMonth(YR, CInt(num(tNm.Text, 0))) - num(tNd.Text, 0) + 1), 2)
                    Else
                        Controls("txt" & 3000 + mb).Text = to_num(Perer / 12, 2)
                    End If
                Next
            End If
        End If
        ' December takes whatever is left after eleven rounded twelfths, so full-year months add
        ' back to Perer exactly. Example: Perer = 1000 gives 83.33*11 = 916.63, so December is
        ' 83.37.
        If txt <> "30" Then txt3012.Text = to_num(Perer - (num(Perer / 12, 2) * 11), 2)

        For six = 1 To 12
            ' Column 0 of sUt is refilled from the boxes as they now stand, so the comparison
            ' below uses the monthly figures just written, or the old ones when txt is "30".
            sUt(six, 0) = num(Controls("txt" & 3000 + six).Text, 2)
        Next
        'МІСЯЦЕМ
        If TP = 3 AndAlso FieldChanged Then
            ' The three totals are cleared before the month loop adds to them. A "-" in txt3115
            ' turns the Penia total off and is left in place.
            txt3113.Text = to_num(0, 2)
            txt3114.Text = to_num(0, 2)
            If txt3115.Text <> "-" Then txt3115.Text = to_num(0, 2)
            For m = 1 To 12
                sUt(m, 1) = num(Gr5.Controls("txt" & 3100 + m).Text, 2)
                ' Columns 2 and 3 hold the surplus on either side. At most one of them is non-zero
                ' for a month.
                If sUt(m, 0) > sUt(m, 1) Then
                    sUt(m, 2) = sUt(m, 0) - sUt(m, 1)
                Else
                    sUt(m, 2) = 0
                End If
                If sUt(m, 1) > sUt(m, 0) Then
                    sUt(m, 3) = sUt(m, 1) - sUt(m, 0)
                Else
                    sUt(m, 3) = 0
                End If
                ' Rounding the picker value through a short date string drops its time of day.
                ' DateDiff in months counts month boundaries, so March with a picker date in May
                ' gives 2 and counts, while a date in April gives 1 and puts zero in the month's
                ' column 4.
                If DateDiff(DateInterval.Month, DateSerial(YR, m, 1), Convert.ToDateTime(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) > 1 Then
                    sUt(m, 4) = sUt(m, 2)
                Else
                    sUt(m, 4) = 0
                End If
                If DateDiff(DateInterval.Month, DateSerial(YR, m, 1), Convert.ToDateTime(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) > 1 Then
                    sUt(m, 5) = sUt(m, 3)
                Else
                    sUt(m, 5) = 0
                End If
                sUt(m, 6) = num(sUt(m, 4) * 0.03, 2)
                ' Penia gets the day 29 days after the first of the following month. For m = 3
                ' that is 30 April of the same year.
                If txt3115.Text <> "-" Then sUt(m, 7) = Penia(DateAdd(DateInterval.Day, 29, DateAdd(DateInterval.Month, 1, DateSerial(YR, m, 1))), sUt(m, 4)) Else sUt(m, 7) = 0

                txt3113.Text = to_num(num(txt3113.Text, 2) + sUt(m, 4), 2)
                txt3114.Text = to_num(num(txt3114.Text, 2) + sUt(m, 6), 2)
                If txt3115.Text <> "-" Then txt3115.Text = to_num(num(txt3115.Text, 2) + sUt(m, 7), 2)
            Next
        End If

        ' This runs after the comparison above, so the totals there use every month. Afterwards
        ' only month MN - 1 keeps its value; for MN = 4 only month 3 is kept.
        If MN > 1 Then
            For m = 1 To 12
                If m <> MN - 1 Then
                    sUt(m, 0) = 0
                    Controls("txt" & 3000 + m).Text = to_num(0, 2)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' SNDRName encodes row and column as row*100 + column. For example, 150307 gives row 1503 and
    ''' column 7, and the label shows row 3. On a runtime error in the cell checks, control jumps to
    ''' L0, so the header checks always run.
    ''' </summary>
    Public Function Errors(ByVal SNDRName As Integer) As String
        On Error GoTo L0
        Dim Er As String
        Dim TextBox1 As TextBox
        Dim PoleName() As String
        Dim by, six As Integer
        Dim Eror As Integer = 0

        by = SNDRName \ 100
        six = SNDRName Mod 100

        'поточний контрол по номеру на формі
        TextBox1 = vPanel(Zem).Controls(CStr(SNDRName))

        ' The labels for columns 2, 3, 4, 5, 10 and 11 depend on Zem. The Zem = 0 layout describes
        ' tax and the other layout describes rent.
        ReDim PoleName(15)
        PoleName(0) = ""
        PoleName(1) = "Категорія земельної ділянки"
        PoleName(2) = IIf(Zem = 0, "Вид права на земельну ділянку: 1 – власність; 2 – постійне користування; 3 – оренда", "Дата договору оренди земельної ділянки (дд.мм.рррр)")
        PoleName(3) = IIf(Zem = 0, "Серія та н", "Н") & "омер документа, який засвідчує/підтверджує право власності/користування/оренди земельної ділянки"
        PoleName(4) = "Дата державної реєстрації прав " & IIf(Zem = 0, "власності/користування", "оренди")
        PoleName(5) = "Номер державної реєстрації прав " & IIf(Zem = 0, "власності/користування", "оренди")
        PoleName(6) = "Кадастровий номер земельної ділянки у форматі (хххххххххх:хх:ххх:хххх)"
        PoleName(7) = "Площа земельної ділянки (в гектарах, з 4 десятковими знаками)"
        PoleName(8) = "Площа земельної ділянки (в кв.метрах, з 2 десятковими знаками)"
        PoleName(9) = "Нормативна грошова оцінка земельної ділянки (за одиницю площі (за гектар або за кв.метр))"
        PoleName(10) = IIf(Zem = 0, "Нормативна грошова оцінка одиниці площі ріллі по області (якщо НГО ділянки не проведено)", "Розмір орендної плати (%)")
        PoleName(11) = IIf(Zem = 0, "Ставка податку (%)", "Річна сума орендної плати")
        PoleName(12) = "Код пільги (за наявності)"
        PoleName(13) = "Розмір пільги (%)"
        PoleName(14) = "Сума пільги"
        PoleName(15) = "Річна сума земельного податку"

        lblFldName.Text = "Ряд " & by Mod 1500 & "; " & PoleName(six)

        Er = ""
        ' The base colour is reset to alternate by row parity before any check runs, so a
        ' corrected cell loses its earlier yellow mark.
        If by Mod 2 > 0 Then TextBox1.BackColor = Color.White Else TextBox1.BackColor = Color.WhiteSmoke

        TextBox1.ForeColor = Color.Black
        Dim S As String
        S = Pole(by, six)
        If Len(S) > 0 Then
            ' Shifting by one makes each Case the column number minus one. For example, Case 5 is
            ' the cadastral number in column 6.
            Select Case six - 1
                Case 0
                    If Len(S) <> 5 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Невірна категорія, оберіть з довідника"
                    Else
                        ' A five-character category is valid only if CAT_ZEM on dbSpr has a
                        ' matching CAT. Each matching row's NAME is appended to the field label.
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM CAT_ZEM where CAT=?;", dbSpr)
                        comZvit.Parameters.AddWithValue("CAT", S)
                        readZvit = comZvit.ExecuteReader()
                        If readZvit.HasRows Then
                            For Each ObjResult As System.Data.Common.DbDataRecord In readZvit
                                lblFldName.Text &= " (" & S & " - " & ObjResult("NAME") & ")"
                            Next
                        Else
                            TextBox1.BackColor = Color.Yellow
                            Er &= "Невірна категорія, оберіть з довідника"
                        End If
                        readZvit.Close()
                    End If
                Case 1, 3
                    ' With Zem = 0, column 2 is a right type from 1 to 3, while column 4, and
                    ' column 2 for other Zem, must be a dd.mm.yyyy date from 1991 up to today.
                    If Zem = 0 And six = 2 Then
                        If Not IsNumeric(S) Then
                            TextBox1.BackColor = Color.Yellow
                            Er = "Помилкове значення (від 1 до 3)"
                        Else
                            If num(S, 2) < 1 Or num(S, 2) > 3 Then
                                TextBox1.BackColor = Color.Yellow
                                Er = "Помилкове значення (від 1 до 3)"
                            End If
                        End If
                    Else
                        If Len(S) <> 10 Or Not IsDate(S) Then
                            TextBox1.BackColor = Color.Yellow
                            Er = "Невірний формат дати (дд.мм.рррр)"
                        Else
                            If CDate(S).Year < 1991 Or CDate(S).Date > Today Then
                                TextBox1.BackColor = Color.Yellow
                                Er = "Невірна дата (від 01.01.1991 до " & Today & ")"
                            End If
                        End If
                    End If
                Case 5
                    ' The value must be 22 characters: digit groups of 10, 2, 3 and 4 separated by
                    ' colons at positions 11, 14 and 18.
                    If Len(S) <> 22 Or Not IsNumeric(Strings.Left(S, 10)) Or Not IsNumeric(Mid(S, 12, 2)) Or Not IsNumeric(Mid(S, 15, 3)) Or Not IsNumeric(Strings.Right(S, 4)) Or Mid(S, 11, 1) <> ":" Or Mid(S, 14, 1) <> ":" Or Mid(S, 18, 1) <> ":" Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Невірний формат (xxxxxxxxxx:xx:xxx:xxxx) (10:2:3:4 цифри)"
                    Else
                        ' A well-formed number whose first 8 characters differ from those of
                        ' txtKOATUU is marked with red text rather than a yellow background.
                        If Strings.Left(S, 8) <> Strings.Left(txtKOATUU.Text, 8) Then
                            TextBox1.ForeColor = Color.Red
                            Er = "Кадастровий номер не відповідає коду території (КОАТУУ)"
                        End If
                    End If
                Case 11
                    If Not IsNumeric(S) Or Len(S) <> 8 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Невірний формат (xxxxxxxx) (8 цифр)"
                    End If
            End Select
        End If
        ' The area, valuation and rate checks apply only to rows that have a category in column 1.
        If Pole(by, 1) <> "" Then
            Select Case six - 7
                Case 0, 1
                    If num(Pole(by, 7), 4) = 0 And num(Pole(by, 8), 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Вкажіть площу в гектарах або в кв.метрах"
                    End If
                Case 2
                    ' For Zem = 0, either the plot valuation in column 9 or the regional valuation
                    ' in column 10 must be non-zero.
                    If Zem = 0 And num(Pole(by, 10), 2) = 0 And num(Pole(by, 9), 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Вкажіть нормативно-грошову оцінку одиниці площі землі (якщо відсутня, то середньообласну)"
                    End If
                    If Zem = 1 And num(S, 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Вкажіть нормативно-грошову оцінку одиниці площі землі"
                    End If
                Case 3
                    If Zem = 0 And num(Pole(by, 10), 2) = 0 And num(Pole(by, 9), 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Вкажіть нормативно-грошову оцінку одиниці площі землі (якщо відсутня, то середньообласну)"
                    End If
                    If Zem = 1 And num(S, 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Ставка податку не повинна дорівнювати 0"
                    End If
                Case 4
                    If Zem = 0 And num(S, 2) = 0 Then
                        TextBox1.BackColor = Color.Yellow
                        Er = "Ставка податку не повинна дорівнювати 0"
                    End If
            End Select
        End If
' Every check sets Er instead of adding to it, so the last failing check decides the message. A
' header error therefore replaces any cell error.
L0:
        If Not IsNumeric(txtKOATUU.Text) Or Len(txtKOATUU.Text) <> 10 Then
            txtKOATUU.BackColor = Color.Yellow
            Er = "Помилкове значення КОАТУУ"
        Else
            If Mid(txtKOATUU.Text, 9, 2) <> "00" Then
                txtKOATUU.BackColor = Color.Yellow
                Er = "Перевірте КОАТУУ, можливо потрібно вказувати " & Mid(txtKOATUU.Text, 1, 8) & "00"
            Else
                txtKOATUU.BackColor = Color.White
            End If
        End If
        If Not IsNumeric(txtNUM.Text) Or Len(txtNUM.Text) > 3 Then
            txtNUM.BackColor = Color.Yellow
            Er = "Помилкове значення номера документа в періоді"
        Else
            txtNUM.BackColor = Color.White
        End If
        ' The day must fit the month given. Example: tNm = 2 with tNd = 30 fails in a 28-day
        ' February. If the month is outside 1 to 12, up to 31 days are accepted.
        If tNm.Text <> "" AndAlso (num(tNd.Text, 2) < 1 Or num(tNd.Text, 2) > If(num(tNm.Text, 2) >= 1 And num(tNm.Text, 2) <= 12, Date.DaysInMonth(YR, CInt(num(tNm.Text, 0))), 31)) Then
            tNd.BackColor = Color.Yellow
            Er = "Помилкове значення дня місяця"
        Else
            tNd.BackColor = Color.White
        End If
        If tUm.Text <> "" AndAlso (num(tUd.Text, 2) < 1 Or num(tUd.Text, 2) > If(num(tUm.Text, 2) >= 1 And num(tUm.Text, 2) <= 12, Date.DaysInMonth(YR, CInt(num(tUm.Text, 0))), 31)) Then
            tUd.BackColor = Color.Yellow
            Er = "Помилкове значення дня місяця"
        Else
            tUd.BackColor = Color.White
        End If
        If (num(tNm.Text, 2) < 0 Or num(tNm.Text, 2) > 12) Then
            tNm.BackColor = Color.Yellow
            Er = "Помилкове значення місяця"
        Else
            tNm.BackColor = Color.White
        End If
        ' When TP is 3, a bad tUm returns at once with its own message, whatever Er holds.
        If TP = 3 AndAlso (num(tUm.Text, 2) < 1 Or num(tUm.Text, 2) > 12) Then
            tUm.BackColor = Color.Yellow
            Return "Помилкове значення місяця"
        Else
            tUm.BackColor = Color.White
        End If

        Return Er
    End Function

End Class
