' Validates, totals and saves a monthly contribution report held in the grid Pole, whose cells are
' addressed by row and column. Errors takes a cell code and checks that cell, the whole form and a
' registry row, then returns the one message to show, colouring cells and the status strip as it
' goes. Itog rebuilds row 5 and the column-13 totals from rows 2 to 4. FieldSave replaces the
' stored rows for the report under a new two-digit revision suffix. The buttons run check60let
' before saving or exporting, and closing asks whether to save when FieldChanged is set.
Partial Public Class J30005
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared income to compare against the row 2 total in Errors; the comparison runs only while
    ''' tmpIsDekl is True.
    ''' </summary>
    Dim tmpSumDekl As Decimal
    Dim tmpIsDekl As Boolean
    ''' <summary>
    ''' Returns the status text for one cell. It starts from the cell's hint in Tag, and each failed
    ''' check overwrites er, so the last failing check in the method is the message returned.
    ''' </summary>
    Function Errors(SNDRName As Integer) As String
        'Тут будуть контролі на полі
        Dim i, iRow, iCol As Integer
        Dim er, ertext As String
        Dim Sum As Decimal
        Sum = 0.0#
        ' The code packs row and column as row*100+column, so 315 gives row 3, column 15.
        iRow = SNDRName \ 100
        iCol = SNDRName Mod 100
        ertext = Pole(iRow, iCol).Text
        ' Row 6 cells carry their own hints, while rows 1 to 5 share the hint on column 1. For
        ' months 1 to 12 the word "місяць" in the hint becomes that month's name.
        er = Pole(iRow, IIf(iRow = 6, iCol, 1)).Tag

        If iCol < 13 Then er = Replace(er, "місяць", MonName(iCol))
        tsStatus.ForeColor = Color.Green

        ' Adds row 2 for each month whose category in row 1 is 5 or 9, across the whole year and
        ' not just the edited cell.
        For i = 1 To 12
            If num(Pole(1, i).Text, 2) = 5 Or num(Pole(1, i).Text, 2) = 9 Then Sum += num(Pole(2, i).Text, 2)
        Next
        If Sum <> tmpSumDekl And tmpIsDekl Then
            Pole(2, 13).BackColor = Color.Yellow
            tsStatus.ForeColor = Color.Red
            ' The category named in the message is 5 when cOPF is 910 or 81, and 9 otherwise.
            er = "Сума по категорії " & IIf(cOPF = 910 Or cOPF = 81, 5, 9) & " не дорівнює чистому доходу з декларації (" & to_num(tmpSumDekl, 2) & ")"
        Else
            tsStatus.ForeColor = Color.Green
            Pole(2, 13).BackColor = Color.Empty
        End If

        ' Looks up the person by TIN in r21esv unless FZVIT is set. Only the first matching row is
        ' read.
        If Not FZVIT Then
            comRee = New OleDb.OleDbCommand("SELECT * FROM r21esv WHERE TIN=?", dbRee)
            comRee.Parameters.AddWithValue("@TIN", TN)
            readRee = comRee.ExecuteReader
            ' Needs more than six columns, because the row must include the invalidity, pensioner
            ' and date fields read below.
            If readRee.HasRows And readRee.FieldCount > 6 Then
                readRee.Read()
                If Not IsDBNull(readRee.Item("IS_INVALID")) AndAlso readRee.Item("IS_INVALID") = 1 Then _
                    er = "Особа отримує допомогу по інвалідності з " & readRee.Item("DATE_PENS_INVALID") & ". Підтвердження ПФУ " & _
                    IIf(IsDate(readRee.Item("DATE_POV_PENS_INVALID")), readRee.Item("DATE_POV_PENS_INVALID"), "відсутнє")

                ' When both flags are 1, the pensioner message replaces the invalidity message.
                ' Both messages show the same DATE_PENS_INVALID value, and print "відсутнє" when
                ' the confirmation date is not a date.
                If Not IsDBNull(readRee.Item("IS_PENSIONER_AGE")) AndAlso readRee.Item("IS_PENSIONER_AGE") = 1 Then _
                    er = "Особа є пенсіонером за віком з " & readRee.Item("DATE_PENS_INVALID") & ". Підтвердження ПФУ " & _
                    IIf(IsDate(readRee.Item("DATE_POV_PENS_INVALID")), readRee.Item("DATE_POV_PENS_INVALID"), "відсутнє")

                ' Turns the status red for either registry message without clearing the highlight
                ' on the declaration total.
                If Mid(er, 1, 5) = "Особа" Then tsStatus.ForeColor = Color.Red
            End If
            readRee.Close()
        End If

        ' Row 6 holds period dates. Its colours are reset here, and each check below marks only
        ' what fails again.
        If iRow = 6 Then
            Pole(iRow, iCol).BackColor = Color.Empty
            Pole(iRow, iCol).ForeColor = Color.Black
            If Len(Pole(iRow, iCol).Text) > 0 Then
                If IsDate(Pole(iRow, iCol).Text) AndAlso CDate(Pole(iRow, iCol).Text).Year > YR Then
                    Pole(iRow, iCol).BackColor = Color.Yellow
                    tsStatus.ForeColor = Color.Red
                    er = "Дата більша звітного року"
                End If
            End If
            ' Columns 1 and 3 hold the same kind of period, and so do columns 2 and 4, so equal
            ' non-empty text in a pair marks both cells red.
            If Pole(iRow, 1).Text <> "" AndAlso Pole(iRow, 1).Text = Pole(iRow, 3).Text Then
                Pole(iRow, 1).ForeColor = Color.Red
                Pole(iRow, 3).ForeColor = Color.Red
                er = "Період на спрощеній системі = періоду на загальній"
            End If
            If Pole(iRow, 2).Text <> "" AndAlso Pole(iRow, 2).Text = Pole(iRow, 4).Text Then
                Pole(iRow, 2).ForeColor = Color.Red
                Pole(iRow, 4).ForeColor = Color.Red
                er = "Період на спрощеній системі = періоду на загальній"
            End If

            ' Only month numbers are compared against the end-of-activity date in ctl609, so the
            ' year part is not considered.
            If IsDate(Pole(6, iCol).Text) Then 'перевірки дати завершення, якщо я беремо її
                If ctl609.Text <> "" Then 'Якщо є поле з датою завершення, перевіяємо
                    If CDate(Pole(6, iCol).Text).Month > CDate(ctl609.Text).Month Then
                        Pole(iRow, iCol).BackColor = Color.Yellow
                        tsStatus.ForeColor = Color.Red
                        er = "Дата більша від дати припинення діяльності"
                    End If
                End If
                ' Odd columns other than 9 must hold the first day of a month.
                If iCol Mod 2 = 1 And iCol <> 9 And CDate(Pole(6, iCol).Text).Day <> 1 Then ' Непарні числа - початок місяця
                    Pole(iRow, iCol).BackColor = Color.Yellow
                    tsStatus.ForeColor = Color.Red
                    er = "Потрібно вказувати 01 число місяця"
                End If
                ' Even columns must hold the last day of the month, counted in report year YR. For
                ' example, day 30 in a 31-day month fails.
                If iCol Mod 2 = 0 And CDate(Pole(6, iCol).Text).Day <> Date.DaysInMonth(YR, CDate(Pole(6, iCol).Text).Month) Then ' Парні числа - кінець місяця
                    Pole(iRow, iCol).BackColor = Color.Yellow
                    tsStatus.ForeColor = Color.Red
                    er = "Потрібно вказувати останнє число місяця"
                End If
            End If
        End If

        ' Covers the monthly cells of rows 1 to 5. Empty cells get the white reset only and skip
        ' every check.
        If iCol < 13 And iRow < 6 Then
            Pole(iRow, iCol).BackColor = Color.White
            Pole(iRow, iCol).ForeColor = Color.Black
            If Len(Pole(iRow, iCol).Text) > 0 Then
                'перевірки внутрішні
                Select Case iRow 'в залежності від рядка
                    Case 1
                        ' Categories 4 and 5 show in blue and 6 and 9 in black; any other value is
                        ' an error. Each valid category also requires its period checkbox, from
                        ' ch01 through ch04.
                        If Pole(iRow, iCol).Text = "5" Or Pole(iRow, iCol).Text = "4" Then
                            Pole(iRow, iCol).ForeColor = Color.Blue
                        ElseIf Pole(iRow, iCol).Text = "6" Or Pole(iRow, iCol).Text = "9" Then
                            Pole(iRow, iCol).ForeColor = Color.Black
                        Else
                            Pole(iRow, iCol).BackColor = Color.Yellow
                            tsStatus.ForeColor = Color.Red
                            er = "Категорія може дорівнювати тільки 4, 5, 6 або 9"
                        End If
                        If Pole(iRow, iCol).Text = "5" And ch01.Checked = False Then
                            Pole(iRow, iCol).BackColor = Color.Yellow
                            tsStatus.ForeColor = Color.Red
                            er = "Не вказано період перебування на загальній системі"
                        End If
                        If Pole(iRow, iCol).Text = "6" And ch02.Checked = False Then
                            Pole(iRow, iCol).BackColor = Color.Yellow
                            tsStatus.ForeColor = Color.Red
                            er = "Не вказано період перебування на єдиному податку"
                        End If
                        If Pole(iRow, iCol).Text = "9" And ch03.Checked = False Then
                            Pole(iRow, iCol).BackColor = Color.Yellow
                            tsStatus.ForeColor = Color.Red
                            er = "Не вказано період зайняття незалежною діяльністю"
                        End If
                        If Pole(iRow, iCol).Text = "4" And ch04.Checked = False Then
                            Pole(iRow, iCol).BackColor = Color.Yellow
                            tsStatus.ForeColor = Color.Red
                            er = "Не вказано період страхування як члена СФГ"
                        End If
                    Case 2
                        ' Zero income is allowed, but any nonzero amount must reach the month's
                        ' minimum wage in mzpM.
                        If num(Pole(iRow, iCol).Text, 2) < mzpM(iCol) And num(Pole(iRow, iCol).Text, 2) <> 0 Then
                            Pole(iRow, iCol).ForeColor = Color.Red
                            tsStatus.ForeColor = Color.Red
                            er = "Сума менше мінімальної зарплати (МЗП = " & to_num(mzpM(iCol), 2) & ")"
                        End If
                        ' This check comes after the minimum-wage check, so a negative amount ends
                        ' with this message.
                        If num(Pole(iRow, iCol).Text, 2) < 0 Then
                            Pole(iRow, iCol).ForeColor = Color.Red
                            tsStatus.ForeColor = Color.Red
                            er = "Податківцям не подобаються збитки :)"
                        End If
                    Case 3
                        ' The lower bound applies only when the month has a nonzero category.
                        If num(Pole(iRow, iCol).Text, 2) < mzpM(iCol) And num(Pole(1, iCol).Text, 2) <> 0 Then
                            Pole(iRow, iCol).ForeColor = Color.Red
                            tsStatus.ForeColor = Color.Red
                            er = "База нарахування ЄСВ не повинна бути менше мінімальної зарплати (МЗП = " & to_num(mzpM(iCol), 2) & ")"
                        ElseIf num(Pole(iRow, iCol).Text, 2) > IIf(YR > 2017, mzpM(iCol) * 15, mpmM(iCol) * IIf(YR > 2015, 25, 17)) Then
                            Pole(iRow, iCol).ForeColor = Color.Red
                            tsStatus.ForeColor = Color.Red
                            er = "База нарахування ЄСВ перевищує максимальний розмір (" &
                                to_num(IIf(YR > 2017, mzpM(iCol) * 15, mpmM(iCol) * IIf(YR > 2015, 25, 17)), 2) & ")"
                        End If
                End Select
                ' Rows 1 and 2 must stay empty for months after the month of DReg, in DReg's year
                ' or any later year.
                If iCol > Month(DReg) And YR >= Year(DReg) And iRow < 3 Then
                    Pole(iRow, iCol).BackColor = Color.Yellow
                    tsStatus.ForeColor = Color.Red
                    er = "За майбутні періоди не заповнюється, поле повинне бути пустим."
                End If
            End If
        End If

        ' These report-level checks run last, so their messages win over every cell message above.
        If YR > Year(DReg) Then
            tsStatus.ForeColor = Color.Red
            er = "Звіт не подається за майбутній рік!"
        End If
        If YR = Year(DReg) And TP = 1 Then
            tsStatus.ForeColor = Color.Red
            er = "Звіт до закінчення року не може бути початковим!"
        End If
        Errors = er
    End Function
    ''' <summary>
    ''' Works through rows 2, 3 and 5 and leaves row 4 untouched. It recomputes row 5 before adding
    ''' it, so the total in column 13 uses the fresh values.
    ''' </summary>
    Private Sub Itog()
        Dim i, j As Integer
        For i = 2 To 5
            If i <> 4 Then
                Pole(i, 13).Text = 0
                For j = 1 To 12
                    If Pole(1, j).Text <> "" Then
                        If i = 5 Then
                            ' Row 5 is row 3 times the rate in row 4 over 100; a base of 10000 at
                            ' rate 22 gives 2200.
                            Pole(5, j).Text = to_num(CStr((num(Pole(3, j).Text, 2) * num(Pole(4, j).Text, 2)) / 100), 2)
                        End If
                        Pole(i, 13).Text = to_num(CStr(num(Pole(i, 13).Text, 2) + num(Pole(i, j).Text, 2)), 2)
                    Else
                        ' Months with no category in row 1 have their amounts cleared, so they
                        ' never count toward a total.
                        If i <> 4 Then Pole(i, j).Text = ""
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' FromForm True saves without changing the revision number or showing the success message.
    ''' </summary>
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j, c As Integer
        c = 0
        Dim Com As OleDb.OleDbCommand
        Com = New OleDb.OleDbCommand
        Com.Connection = dbZvit

        ' The delete uses the current GUIDzv before the suffix changes. The second delete reuses
        ' the same parameter, because the parameters are not cleared between the two statements.
        Com.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
        Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        Com.ExecuteNonQuery()
        Com.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
        Com.ExecuteNonQuery()
        ' The revision number wraps from 99 back to 1.
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)

        ' Keeps the first 18 characters and appends CN padded to two digits, so CN 7 gives "07"
        ' and CN 12 gives "12".
        GUIDzv = Strings.Left(GUIDzv, 18) & Strings.Right("00" & CN, 2)

        Com.Parameters.Clear()
        ' The date is written with dots and then turned into slashes. In a .NET format string "/"
        ' would become the culture's date separator, and the #month/day/year# literal needs real
        ' slashes.
        Com.CommandText = "INSERT INTO ZVREG VALUES (?," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & _
            ",'',?,'',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        Com.Parameters.AddWithValue("@TN", TN)
        Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        Com.ExecuteNonQuery()

        ' Writes one ZV row per grid row, each with GUIDzv, the row number and 30 values. OleDb
        ' binds "?" markers by position, so the parameters must be added in the same order as the
        ' markers.
        For i = 1 To 6
            Com.Parameters.Clear()
            Com.CommandText = "INSERT INTO ZV VALUES (?," & i.ToString
            Com.Parameters.AddWithValue("@GUIDzv", GUIDzv)
            For j = 1 To 30
                ' Row 6 columns 11 to 15 store the checkbox states as the text "True" or "False"
                ' in place of cell text.
                If i = 6 And j >= 11 And j <= 15 Then
                    Select Case j
                        Case 11
                            Com.CommandText = Com.CommandText & ",?"
                            Com.Parameters.AddWithValue("@p" & j, ch01.Checked.ToString)
                        Case 12
                            Com.CommandText = Com.CommandText & ",?"
                            Com.Parameters.AddWithValue("@p" & j, ch02.Checked.ToString)
                        Case 13
                            Com.CommandText = Com.CommandText & ",?"
                            Com.Parameters.AddWithValue("@p" & j, ch03.Checked.ToString)
                        Case 14
                            Com.CommandText = Com.CommandText & ",?"
                            Com.Parameters.AddWithValue("@p" & j, ch04.Checked.ToString)
                        Case 15
                            Com.CommandText = Com.CommandText & ",?"
                            Com.Parameters.AddWithValue("@p" & j, ch05.Checked.ToString)
                    End Select
                ElseIf IsNothing(Pole(i, j)) Then
                    Com.CommandText = Com.CommandText & ",?"
                    Com.Parameters.AddWithValue("@p" & j, "")
                Else
                    Com.CommandText = Com.CommandText & ",?"
                    Com.Parameters.AddWithValue("@p" & j, Pole(i, j).Text)
                End If
            Next j
            Com.CommandText = Com.CommandText & ")"

            Com.ExecuteNonQuery()
        Next

        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    ''' Події

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        check60let(True)
        FieldSave()
    End Sub

    ''' <summary>
    ''' With no unsaved changes mb stays 1, and the form closes without asking. A result of 2 saves
    ''' and then closes, 1 closes and drops the changes, and any other result leaves the form open.
    ''' </summary>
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

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        check60let(True)
        formFile52018(True)
    End Sub
End Class
