' Computes the annual total of one column over the current block of grid rows and spreads it into
' twelve monthly text boxes. It also validates single grid cells and the header fields, colouring
' the faulty boxes. Pole(row, column) holds the grid values, and Zem picks the block of rows,
' which are offset by 1500. sUt(month, k) holds per-month working figures that Itog fills and
' compares. Monthly results live in controls named "txt" & 3000+month, with the previously
' declared amounts in Gr5's "txt" & 3100+month.
Imports System.Data.Common

Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When txt is "30", no total or monthly text box is written. The monthly boxes are still read
    ''' back into sUt, and the TP 3 comparison below still runs on whatever they already hold.
    ''' </summary>
    Public Sub Itog(Optional ByVal txt As String = "")
        ' Rows run from 1+1500*Zem to 1500*Zem+pans(Zem)*15. For example, Zem=1 with pans(1)=2
        ' gives rows 1501..1530. The summed column is 14, the annual land-tax sum, when Zem=0, or
        ' 10, the annual rent sum, otherwise.
        Dim i As Decimal = 0, j As Integer, s As Integer = 1 + 1500 * Zem, fin As Integer = pans(Zem) * 15 + 1500 * Zem
        For j = s To fin
            i += num(Pole(j, IIf(Zem = 0, 14, 10)), 2)
        Next
        If txt <> "30" Then txt3000.Text = to_num(i, 2)

        If [TP] = 3 Then
            If txt <> "30" Then
                For j = 1 To 12
                    sUt(j, 0) = num(Gr5.Controls("txt" & 3100 + j).Text, 2)
                Next

                ' Starts at the month in tUm, or at January when it is empty or zero, and stops at
                ' November because December is set separately at txt3012. Months before the start
                ' month keep their earlier text.
                For var As Object = IIf(num(tUm.Text, 2) > 0, num(tUm.Text, 0), 1) To 11
                    If var = num(tUm.Text, 2) And num(tUd.Text, 2) > 0 Then
                        ' Splits the start month by days. Days 1..d-1 take the Gr5 amount for that
                        ' month, and days d..end take the rounded annual/12. In a 30-day month
                        ' with tUd=11, DateDiff gives 10 old days and 30-11+1 gives 20 new days.
                        Me.Controls(CStr("txt" & 3000 + var)).Text = to_num(num(Gr5.Controls(CStr("txt" & 3100 + var)).Text, 2) / Date.DaysInMonth(YR, num(tUm.Text, 2)) * DateDiff(DateInterval.Day, DateSerial(YR, num(tUm.Text, 0), 1), DateSerial(YR, num(tUm.Text, 0), num(tUd.Text, 0))) + num(CDec(i / 12), 2) / Date.DaysInMonth(YR, num(tUm.Text, 0)) * (Date.DaysInMonth(YR, num(tUm.Text, 0)) - num(tUd.Text, 0) + 1), 2)
                    Else
                        Me.Controls(CStr("txt" & 3000 + var)).Text = to_num(i / 12, 2)
                    End If
                Next
            End If
        Else
            If txt <> "30" Then
                For var As Object = IIf(num(tNm.Text, 2) > 0, num(tNm.Text, 0), 1) To 11
                    If var = num(tNm.Text, 2) And num(tNd.Text, 2) > 0 Then
                        ' Without TP 3 only the days from tNd to month end are charged. For a
                        ' 31-day month with tNd=21, that is 11/31 of the rounded monthly share.
                        Me.Controls(CStr("txt" & 3000 + var)).Text = to_num(num(CDec(i / 12), 2) / Date.DaysInMonth(YR, num(tNm.Text, 0)) * (Date.DaysInMonth(YR, num(tNm.Text, 0)) - num(tNd.Text, 0) + 1), 2)
                    Else
                        Me.Controls(CStr("txt" & 3000 + var)).Text = to_num(i / 12, 2)
                    End If
                Next
            End If
        End If

        ' December takes the remainder so the twelve months add back to the total. With a total of
        ' 1000.00, eleven months of 83.33 make 916.63, leaving 83.37.
        If txt <> "30" Then txt3012.Text = to_num(i - num(CDec(i / 12), 2) * 11, 2)

        For var As Integer = 1 To 12
            sUt(var, 0) = num(Me.Controls("txt" & 3000 + var).Text, 2)
        Next

        If [TP] = 3 AndAlso FieldChanged = True Then
            txt3113.Text = to_num(0, 2)
            txt3114.Text = to_num(0, 2)
            If txt3115.Text <> "-" Then txt3115.Text = to_num(0, 2)

            For var As Integer = 1 To 12
                sUt(var, 1) = num(Gr5.Controls("txt" & 3100 + var).Text, 2)
                ' Column 2 keeps the amount by which the new monthly figure exceeds the declared
                ' one, and column 3 keeps the amount by which it falls short. At most one of them
                ' is non-zero.
                If sUt(var, 0) > sUt(var, 1) Then
                    sUt(var, 2) = sUt(var, 0) - sUt(var, 1)
                Else
                    sUt(var, 2) = 0
                End If
                If sUt(var, 1) > sUt(var, 0) Then
                    sUt(var, 3) = sUt(var, 1) - sUt(var, 0)
                Else
                    sUt(var, 3) = 0
                End If

                ' A month whose first day lies more than one month before the Form2 picker date
                ' counts as past. For example, January against a picker date in April gives a
                ' difference of 3. Its differences move into columns 4 and 5, and columns 2 and 3
                ' are cleared.
                If DateDiff(DateInterval.Month, DateSerial(YR, var, 1), Convert.ToDateTime(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) > 1 Then
                    sUt(var, 4) = sUt(var, 2)
                    sUt(var, 2) = 0
                Else
                    sUt(var, 4) = 0
                End If
                If DateDiff(DateInterval.Month, DateSerial(YR, var, 1), Convert.ToDateTime(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) > 1 Then
                    sUt(var, 5) = sUt(var, 3)
                    sUt(var, 3) = 0
                Else
                    sUt(var, 5) = 0
                End If

                ' Column 6 is 3% of the moved excess, rounded to 2 places. For example, 200.00
                ' gives 6.00.
                sUt(var, 6) = num(sUt(var, 4) * 0.03, 2)

                If txt3115.Text <> "-" Then
                    ' Penia is called with the first of the following month plus 29 days and the
                    ' moved excess. Writing "-" in txt3115 switches this column off and keeps that
                    ' box as "-".
                    sUt(var, 7) = Penia(DateAdd(DateInterval.Day, 29, DateAdd(DateInterval.Month, 1, DateSerial(YR, var, 1))), sUt(var, 4))
                Else
                    sUt(var, 7) = 0
                End If
                ' Running totals over the months: txt3113 sums column 4, txt3114 sums column 6 and
                ' txt3115 sums column 7. They were reset to zero above so that repeated calls do
                ' not add up.
                txt3113.Text = to_num(num(txt3113.Text, 2) + sUt(var, 4), 2)
                txt3114.Text = to_num(num(txt3114.Text, 2) + sUt(var, 6), 2)
                If txt3115.Text <> "-" Then txt3115.Text = to_num(num(txt3115.Text, 2) + sUt(var, 7), 2)
            Next
        End If

        ' When MN is above 1, every month except MN-1 is zeroed in both sUt and the text boxes.
        ' This happens after the totals above, so those totals still include all months.
        If MN > 1 Then
            For var As Integer = 1 To 12
                If var <> MN - 1 Then
                    sUt(var, 0) = 0
                    Me.Controls("txt" & 3000 + var).Text = to_num(0, 2)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' SNDRName encodes row*100+column. For example, 1503 gives row 15 and column 3, and 150107
    ''' gives row 1501 and column 7. It is also the name of the text box in vPanel(Zem). The
    ''' returned text is the message of the last failed check, or "" when all pass.
    ''' </summary>
    Public Function Errors(ByVal SNDRName As Integer) As String
        ' Any runtime error in the cell checks jumps straight to the header checks at L0, so those
        ' still colour their boxes and may set the message.
        On Error GoTo L0
        Dim Error_string As String = "", TxtBox As TextBox = vPanel(Zem).Controls(CStr(SNDRName)), i As Integer, j As Integer = 0, VAL As String
        ' Caption labels indexed by column number. Index 0 is blank, and the texts for columns 2,
        ' 3, 4, 5, 9 and 10 depend on Zem.
        Dim Rows_ As DbDataRecord, a() As String = {"", "Категорія земельної ділянки", IIf(Zem = 0, "Вид права на земельну ділянку: 1 – власність; 2 – постійне користування; 3 – оренда", "Дата договору оренди земельної ділянки (мм.рррр)"), IIf(Zem = 0, "Серія та н", "Н") & "омер документа, який засвідчує/підтверджує право власності/користування/оренди земельної ділянки", "Дата державної реєстрації прав " & IIf(Zem = 0, "власності/користування", "оренди"), "Номер державної реєстрації прав " & IIf(Zem = 0, "власності/користування", "оренди"), "Кадастровий номер земельної ділянки у форматі (хххххххххх:хх:ххх:хххх)", "Площа земельної ділянки", "Нормативна грошова оцінка земельної ділянки (1 га)", IIf(Zem = 0, "Нормативна грошова оцінка одиниці площі ріллі по області (якщо НГО ділянки не проведено)", "Розмір орендної плати (%)"), IIf(Zem = 0, "Ставка податку (%)", "Річна сума орендної плати"), "Код пільги (за наявності)", "Розмір пільги (%)", "Сума пільги", "Річна сума земельного податку"}
        i = SNDRName \ 100
        j = SNDRName Mod 100
        ' Mod 1500 shows the row number inside its block, so row 1501 appears as 1.
        lblFldName.Text = "Ряд " & i Mod 1500 & "; " & a(j)
        Errors = ""
        ' Resets the cell to its striped colour by row parity before any check marks it yellow or
        ' red.
        If i Mod 2 > 0 Then TxtBox.BackColor = Color.White Else TxtBox.BackColor = Color.WhiteSmoke
        TxtBox.ForeColor = Color.Black
        VAL = Pole(i, j)
        If Len(VAL) > 0 Then
            ' Format checks run only on non-empty values. Required fields are checked separately
            ' below.
            Select Case j
                Case 1
                    If Len(VAL) = 2 Then
                        ' The category must be a 2-character code found in CAT_ZEM, and its NAME
                        ' is appended to the label. Errors is still "" here, so += acts as plain
                        ' assignment.
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM CAT_ZEM where CAT=?;", dbSpr)
                        comZvit.Parameters.AddWithValue("@CAT", VAL)
                        readZvit = comZvit.ExecuteReader
                        If readZvit.HasRows Then
                            For Each Rows_ In readZvit
                                lblFldName.Text = lblFldName.Text & " (" & VAL & " - " & Rows_("NAME") & ")"
                            Next
                        Else
                            TxtBox.BackColor = Color.Yellow
                            Errors += "Невірна категорія, оберіть з довідника"
                        End If
                        readZvit.Close()
                    Else
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Невірна категорія, оберіть з довідника"
                    End If
                Case 2, 4
                    ' With Zem=0, column 2 is a number from 1 to 3. Every other case reaching here
                    ' is a date "mm.yyyy" of exactly 7 characters with a dot third, a month from 1
                    ' to 12 and a year from 1991 to YR.
                    If Zem = 0 And j = 2 Then
                        If Not IsNumeric(VAL) Then
                            TxtBox.BackColor = Color.Yellow
                            Errors = "Помилкове значення (від 1 до 3)"
                        Else
                            If num(VAL, 2) < 1 Or num(VAL, 2) > 3 Then
                                TxtBox.BackColor = Color.Yellow
                                Errors = "Помилкове значення (від 1 до 3)"
                            End If
                        End If
                    Else
                        If Len(VAL) <> 7 Or Not IsNumeric(Strings.Left(VAL, 2)) Or Not IsNumeric(Strings.Right(VAL, 4)) Or Mid(VAL, 3, 1) <> "." Then
                            TxtBox.BackColor = Color.Yellow
                            Errors = "Невірний формат (мм.рррр)"
                        Else
                            If num(Strings.Left(VAL, 2), 2) < 1 Or num(Strings.Left(VAL, 2), 2) > 12 Or num(Strings.Right(VAL, 4), 2) < 1991 Or num(Strings.Right(VAL, 4), 2) > YR Then
                                TxtBox.BackColor = Color.Yellow
                                Errors = "Невірна дата (від 01.1991 до " & Month(Now).ToString("00") & "." & Year(Now) & ")"
                            End If
                        End If
                    End If
                Case 6
                    ' Cadastral number of exactly 22 characters: 10 digits, then ":", 2 digits,
                    ' then ":", 3 digits, then ":", 4 digits, with the colons at positions 11, 14
                    ' and 18.
                    If Len(VAL) <> 22 Or Not IsNumeric(Strings.Left(VAL, 10)) Or Not IsNumeric(Mid(VAL, 12, 2)) Or Not IsNumeric(Mid(VAL, 15, 3)) Or Not IsNumeric(Strings.Right(VAL, 4)) Or Mid(VAL, 11, 1) <> ":" Or Mid(VAL, 14, 1) <> ":" Or Mid(VAL, 18, 1) <> ":" Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Невірний формат (xxxxxxxxxx:xx:xxx:xxxx) (10:2:3:4 цифри)"
                    Else
                        ' A well-formed number whose first 8 characters differ from those of the
                        ' KOATUU box gets red text instead of a yellow background.
                        If Strings.Left(VAL, 8) <> Strings.Left(txtKOATUU.Text, 8) Then
                            TxtBox.ForeColor = Color.Red
                            Errors = "Кадастровий номер не відповідає коду території (КОАТУУ)"
                        End If
                    End If
                Case 11
                    If Not IsNumeric(VAL) Or Len(VAL) <> 8 Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Невірний формат (xxxxxxxx) (8 цифр)"
                    End If
            End Select
        End If
        ' A row counts as in use once its category (column 1) is filled, and only then are the
        ' area and valuation fields required.
        If Pole(i, 1) <> "" Then
            Select Case j
                Case 7
                    If num(VAL, 4) = 0 Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Поле обов’язкове для заповнення і не повинно дорівнювати 0"
                    End If
                Case 8, 9
                    ' With Zem=0, columns 8 and 9 are alternatives, and the error is raised only
                    ' when both are zero. With Zem=1, each of them must be non-zero on its own.
                    If Zem = 0 And num(Pole(i, 9), 2) = 0 And num(Pole(i, 8), 2) = 0 Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Поле обов’язкове для заповнення і не повинно дорівнювати 0"
                    End If
                    If Zem = 1 And num(Pole(i, j), 2) = 0 Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Поле обов’язкове для заповнення і не повинно дорівнювати 0"
                    End If
                Case 10
                    If Zem = 0 And num(VAL, 2) = 0 Then
                        TxtBox.BackColor = Color.Yellow
                        Errors = "Поле обов’язкове для заповнення і не повинно дорівнювати 0"
                    End If
            End Select
        End If
' The header checks run for every cell. Each failure overwrites the message, so a header error
' replaces any cell error.
L0:
        If Not IsNumeric(txtKOATUU.Text) Or Len(txtKOATUU.Text) <> 10 Then
            txtKOATUU.BackColor = Color.Yellow
            Errors = "Помилкове значення КОАТУУ"
        Else
            txtKOATUU.BackColor = Color.White
        End If
        ' The document number must be numeric with at most 3 characters.
        If Not IsNumeric(txtNUM.Text) Or Len(txtNUM.Text) > 3 Then
            txtNUM.BackColor = Color.Yellow
            Errors = "Помилкове значення номера документа в періоді"
        Else
            txtNUM.BackColor = Color.White
        End If

        ' A day is required, from 1 to 31, only when its month box is non-empty. The day is not
        ' checked against the actual month length.
        If tNm.Text <> "" AndAlso (num(tNd.Text, 2) < 1 Or num(tNd.Text, 2) > 31) Then
            tNd.BackColor = Color.Yellow
            Errors = "Помилкове значення дня місяця"
        Else
            tNd.BackColor = Color.White
        End If
        If tUm.Text <> "" AndAlso (num(tUd.Text, 2) < 1 Or num(tUd.Text, 2) > 31) Then
            tUd.BackColor = Color.Yellow
            Errors = "Помилкове значення дня місяця"
        Else
            tUd.BackColor = Color.White
        End If

        ' tNm may be 0 or empty, which means from January. tUm must be from 1 to 12 only when TP
        ' is 3.
        If (num(tNm.Text, 2) < 0 Or num(tNm.Text, 2) > 12) Then
            tNm.BackColor = Color.Yellow
            Errors = "Помилкове значення місяця"
        Else
            tNm.BackColor = Color.White
        End If
        If [TP] = 3 AndAlso (num(tUm.Text, 2) < 1 Or num(tUm.Text, 2) > 12) Then
            tUm.BackColor = Color.Yellow
            Errors = "Помилкове значення місяця"
        Else
            tUm.BackColor = Color.White
        End If
    End Function

End Class
