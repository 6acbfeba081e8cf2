' Fills the form's period fields and checkboxes, then loads any saved cell values for the current
' record. First it reads the MINZP table for YR into the month-indexed arrays mzpM and mpmM. It
' then sets the Pole(6, n) period dates and ch01–ch05 in one of two ways: from fixed defaults
' chosen by cOPF when FZVIT is set, or otherwise from the r21taxpay and r21edpodat registry rows
' for TN. After Filler runs on the control that matches cOPF, saved ZV rows for GUIDzv (or, when
' there are none and TP is 2, rows found by an 18-character key prefix) overwrite the cells.
' Finally Itog runs, and a zero Pole(1, 13) triggers a sum of values from a related record into
' tmpSumDekl.
Option Explicit On

Imports System.Data.Common
Imports System.Data.OleDb

Partial Public Class J30005
    Inherits System.Windows.Forms.Form

    Private Sub Loading()

        ' Every failing statement below is skipped and execution continues with the next line, so
        ' a CDate on an empty Pole text leaves that field as it was.
        On Error Resume Next

        Dim I1 As Int32, I2 As Int32

        Dim tmpRow As DbDataRecord

        tsKVED.Text = "КВЕД: " & cKVED

        ' Each MINZP row's MN is used as the array index, storing ZN in mzpM and PM in mpmM; a
        ' month with no row keeps its earlier array value.
        comZvit = New OleDbCommand("SELECT * FROM MINZP where YR=" & CStr(YR) & ";", dbSpr)
        readZvit = comZvit.ExecuteReader

        For Each tmpZ As DbDataRecord In readZvit
            mzpM(CInt(tmpZ("MN"))) = CDec(tmpZ("ZN"))
            mpmM(CInt(tmpZ("MN"))) = CDec(tmpZ("PM"))

        Next

        ' readZvit is reused by the later queries, so it is closed here first.
        readZvit.Close()

        ' With FZVIT set, periods come from cOPF alone. 910 or 81 fills (6,1)/(6,2), or
        ' (6,3)/(6,4) when cPodat is 2; 94 fills (6,5)/(6,6); any other value fills (6,7)/(6,8).
        If FZVIT Then
            If cOPF = 910 Or cOPF = 81 Then
                If cPodat = 2 Then
                    ch02.Checked = True

                    Pole(6, 3).Text = CStr(DateSerial(YR, 1, 1))
                    ' The end date is Dec 31 of YR if tmpFDate is in a later year, otherwise the
                    ' last day of tmpFDate's month; e.g. YR 2020 and tmpFDate 15 Feb 2020 give 29
                    ' Feb 2020.
                    Pole(6, 4).Text = CStr(IIf(tmpFDate.Year > YR, DateSerial(YR, 12, 31), DateSerial(YR, tmpFDate.Month, Date.DaysInMonth(tmpFDate.Year, tmpFDate.Month))))

                Else
                    ch01.Checked = True

                    Pole(6, 1).Text = CStr(DateSerial(YR, 1, 1))
                    Pole(6, 2).Text = CStr(IIf(tmpFDate.Year > YR, DateSerial(YR, 12, 31), DateSerial(YR, tmpFDate.Month, Date.DaysInMonth(tmpFDate.Year, tmpFDate.Month))))

                End If

            ElseIf cOPF = 94 Then
                ch03.Checked = True

                Pole(6, 5).Text = CStr(DateSerial(YR, 1, 1))
                Pole(6, 6).Text = CStr(DateSerial(YR, 12, 31))

            Else
                ch04.Checked = True

                Pole(6, 7).Text = CStr(DateSerial(YR, 1, 1))
                Pole(6, 8).Text = CStr(DateSerial(YR, 12, 31))
            End If
        Else
            'с БД СПР-Ре если З найдено

            comRee = New OleDbCommand("SELECT * FROM r21taxpay WHERE TIN=? AND D_REG_STI<=#12/31/" & CStr(YR) & "# AND (isnull(D_ZAKR_STI) or D_ZAKR_STI>=#1/1/" & CStr(YR) & "#);", dbRee)
            ' Selects TN's registry rows active at some point in YR: registered by Dec 31 and
            ' either not closed or closed on or after Jan 1. OleDb binds the ? by position, not by
            ' the parameter name.
            comRee.Parameters.AddWithValue("@TIN", TN)
            readRee = comRee.ExecuteReader

            ' With no active registry row, the else branch marks ch04 and sets the default period.
            If readRee.HasRows Then

                For Each tmpZ As DbDataRecord In readRee

                    If tmpZ("C_KIND") = 910 Or tmpZ("C_KIND") = 81 Then

                        ch01.Checked = True

                        ' Registry dates are moved to month boundaries: registered 17 Mar gives 1
                        ' Mar, closed 10 Jun gives 30 Jun.
                        If IsDate(tmpZ("D_REG_STI")) Then Pole(6, 1).Text = CStr(DateSerial(Year(CDate(tmpZ("D_REG_STI"))), Month(CDate(tmpZ("D_REG_STI"))), 1))
                        If IsDate(tmpZ("D_ZAKR_STI")) Then
                            Pole(6, 2).Text = CStr(DateSerial(Year(CDate(tmpZ("D_ZAKR_STI"))), Month(CDate(tmpZ("D_ZAKR_STI"))), Date.DaysInMonth(Year(CDate(tmpZ("D_ZAKR_STI"))), Month(CDate(tmpZ("D_ZAKR_STI"))))))
                            ch05.Checked = True
                        End If

                        ' Looks up r21edpodat rows overlapping YR, ordered by DATA_SV, while
                        ' readRee stays open for the outer loop.
                        comRee = New OleDbCommand("SELECT * FROM r21edpodat WHERE TIN=? AND DATA_SV<=#12/31/" & CStr(YR) & "# AND DATA_K>=#1/1/" & CStr(YR) & "# order by DATA_SV;", dbRee)
                        comRee.Parameters.AddWithValue("@TIN", TN)
                        readZvit = comRee.ExecuteReader

                        If readZvit.HasRows Then

                            ch02.Checked = True

                            For Each tmpZP As DbDataRecord In readZvit

                                ' Across all rows, (6,3) keeps the earliest DATA_SV moved to the
                                ' first of its month and (6,4) the latest DATA_K moved to the end
                                ' of its month. Rows 5 Feb–20 Apr and 1 Jun–3 Sep give 1 Feb–30
                                ' Sep.
                                If Pole(6, 3).Text = "" OrElse (IsDate(tmpZP("DATA_SV")) AndAlso CDate(tmpZP("DATA_SV")) < CDate(Pole(6, 3).Text)) Then
                                    Pole(6, 3).Text = CStr(DateSerial(Year(CDate(tmpZP("DATA_SV"))), Month(CDate(tmpZP("DATA_SV"))), 1))
                                End If

                                If Pole(6, 4).Text = "" OrElse (IsDate(tmpZP("DATA_K")) AndAlso CDate(tmpZP("DATA_K")) > CDate(Pole(6, 4).Text)) Then
                                    Pole(6, 4).Text = CStr(DateSerial(Year(CDate(tmpZP("DATA_K"))), Month(CDate(tmpZP("DATA_K"))), Date.DaysInMonth(Year(CDate(tmpZP("DATA_K"))), Month(CDate(tmpZP("DATA_K"))))))
                                End If

                            Next

                        End If

                        readZvit.Close()

                    ElseIf tmpZ("C_KIND") = 94 Then
                        ' For C_KIND 94 the start is clamped to Jan 1 of YR, and an empty end
                        ' becomes Dec 31.
                        ch03.Checked = True

                        If IsDate(tmpZ("D_REG_STI")) Then Pole(6, 5).Text = CStr(DateSerial(Year(CDate(tmpZ("D_REG_STI"))), Month(CDate(tmpZ("D_REG_STI"))), 1))
                        If IsDate(tmpZ("D_ZAKR_STI")) Then Pole(6, 6).Text = CStr(DateSerial(Year(CDate(tmpZ("D_ZAKR_STI"))), Month(CDate(tmpZ("D_ZAKR_STI"))), Date.DaysInMonth(Year(CDate(tmpZ("D_ZAKR_STI"))), Month(CDate(tmpZ("D_ZAKR_STI"))))))

                        If CDate(Pole(6, 5).Text) < DateSerial(YR, 1, 1) Then Pole(6, 5).Text = CStr(DateSerial(YR, 1, 1))
                        If Pole(6, 6).Text = "" Then Pole(6, 6).Text = CStr(DateSerial(YR, 12, 31))

                    End If

                    ' A closing date in YR earlier than tmpFDate marks ch05 and stores the
                    ' unrounded date in (6,9), which later caps the period ends.
                    If Not IsDBNull(tmpZ("D_ZAKR_STI")) Then
                        If CDate(tmpZ("D_ZAKR_STI")).Year = YR AndAlso tmpZ("D_ZAKR_STI") < tmpFDate Then
                            ch05.Checked = True
                            If IsDate(tmpZ("D_ZAKR_STI")) Then Pole(6, 9).Text = CStr(tmpZ("D_ZAKR_STI"))
                        End If
                    End If

                    ' Both periods are clamped into YR. These checks run for every registry row,
                    ' whatever its C_KIND.
                    If CDate(Pole(6, 1).Text) < DateSerial(YR, 1, 1) Then Pole(6, 1).Text = CStr(DateSerial(YR, 1, 1))
                    If ch02.Checked AndAlso CDate(Pole(6, 3).Text) < DateSerial(YR, 1, 1) Then Pole(6, 3).Text = CStr(DateSerial(YR, 1, 1))

                    If CDate(Pole(6, 2).Text) > DateSerial(YR, 12, 31) Then Pole(6, 2).Text = CStr(DateSerial(YR, 12, 31))
                    If ch02.Checked AndAlso CDate(Pole(6, 4).Text) > DateSerial(YR, 12, 31) Then Pole(6, 4).Text = CStr(DateSerial(YR, 12, 31))

                    ' If the (6,3)–(6,4) period covers the whole of (6,1)–(6,2), the first period
                    ' is removed and ch01 is cleared.
                    If ch02.Checked AndAlso CDate(Pole(6, 4).Text) >= CDate(Pole(6, 2).Text) AndAlso CDate(Pole(6, 3).Text) <= CDate(Pole(6, 1).Text) Then
                        Pole(6, 1).Text = ""
                        Pole(6, 2).Text = ""
                        ch01.Checked = False
                    End If

                    ' When both periods end on the same date, the first is cut to end the day
                    ' before (6,3). With (6,3) = 1 Jul and both ends 31 Dec, (6,2) becomes 30 Jun.
                    If Pole(6, 4).Text <> "" AndAlso Pole(6, 2).Text = Pole(6, 4).Text Then Pole(6, 2).Text = CStr(DateAdd(DateInterval.Day, -1, CDate(Pole(6, 3).Text)))

                    ' A first period left ending before it starts is removed.
                    If ch01.Checked AndAlso CDate(Pole(6, 2).Text) < CDate(Pole(6, 1).Text) Then
                        Pole(6, 1).Text = ""
                        Pole(6, 2).Text = ""
                        ch01.Checked = False
                    End If

                    ' If the second period lies strictly inside the first, the first is split into
                    ' two parts. Its original end moves to (6,18), it now ends the day before
                    ' (6,3), and (6,17) gets the day after (6,4). For 1 Jan–31 Dec around 1 Apr–30
                    ' Jun, this gives 1 Jan–31 Mar plus 1 Jul–31 Dec.
                    If ch01.Checked AndAlso ch02.Checked AndAlso CDate(Pole(6, 1).Text) < CDate(Pole(6, 3).Text) AndAlso CDate(Pole(6, 2).Text) > CDate(Pole(6, 4).Text) Then
                        Pole(6, 18).Text = Pole(6, 2).Text
                        Pole(6, 2).Text = CStr(DateAdd(DateInterval.Day, -1, CDate(Pole(6, 3).Text)))
                        Pole(6, 17).Text = CStr(DateAdd(DateInterval.Day, 1, CDate(Pole(6, 4).Text)))
                    End If

                    ' With ch05 set, an end whose month is later than the month of (6,9) is cut to
                    ' the end of that month. Only month numbers are compared.
                    If ch05.Checked Then

                        If CDate(Pole(6, 2).Text).Month > CDate(Pole(6, 9).Text).Month Then Pole(6, 2).Text = CStr(DateSerial(Year(CDate(Pole(6, 9).Text)), Month(CDate(Pole(6, 9).Text)), Date.DaysInMonth(Year(CDate(Pole(6, 9).Text)), Month(CDate(Pole(6, 9).Text)))))
                        If CDate(Pole(6, 4).Text).Month > CDate(Pole(6, 9).Text).Month Then Pole(6, 4).Text = CStr(DateSerial(Year(CDate(Pole(6, 9).Text)), Month(CDate(Pole(6, 9).Text)), Date.DaysInMonth(Year(CDate(Pole(6, 9).Text)), Month(CDate(Pole(6, 9).Text)))))

                    End If

                Next

            Else
                ch04.Checked = True

                Pole(6, 7).Text = CStr(DateSerial(YR, 1, 1))
                Pole(6, 8).Text = CStr(IIf(tmpFDate.Year > YR, DateSerial(YR, 12, 31), DateSerial(YR, tmpFDate.Month, Date.DaysInMonth(tmpFDate.Year, tmpFDate.Month))))
            End If

            readRee.Close()

        End If

        ' poleChange is set to True before each Filler call. Filler gets the control of the period
        ' chosen by cOPF, and 910/81 gets both ctl601 and ctl603.
        If cOPF = 910 Or cOPF = 81 Then

            poleChange = True
            Filler(ctl601, True)

            poleChange = True
            Filler(ctl603, True)
        ElseIf cOPF = 94 Then

            poleChange = True
            Filler(ctl605, True)
        Else

            poleChange = True
            Filler(ctl607, True)
        End If


        ' Saved rows are read in descending ROW order, and each fills Pole(ROW, 1..12) from
        ' p1..p12, replacing values set above.
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=? order by ROW desc;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader

        If readZvit.HasRows Then

            For Each tmpZ As DbDataRecord In readZvit

                For I1 = 1 To 12

                    ' For ROW 6, columns 10–12 are not copied as cells. Instead, the checkboxes
                    ' are set from p11–p15 and (6,17)/(6,18) from p17/p18, so the same values are
                    ' applied three times per row.
                    If tmpZ("ROW") = 6 And I1 > 9 Then
                        ch01.Checked = CBool(tmpZ("p11"))
                        ch02.Checked = CBool(tmpZ("p12"))
                        ch03.Checked = CBool(tmpZ("p13"))
                        ch04.Checked = CBool(tmpZ("p14"))
                        ch05.Checked = CBool(tmpZ("p15"))
                        Pole(6, 17).Text = CStr(tmpZ("p17"))
                        Pole(6, 18).Text = CStr(tmpZ("p18"))
                    Else : Pole(CInt(tmpZ("ROW")), I1).Text = CStr(tmpZ("p" & CStr(I1)))
                    End If
                Next

                ' Errors receives ROW*100+column for each of the 12 columns; row 6, column 3 gives
                ' 603.
                For I2 = 1 To 12 : Errors(CInt(tmpZ("ROW") * 100 + I2)) : Next

            Next

        Else

            ' With no saved rows and TP equal to 2, cells come from the record whose key starts
            ' with TN & ZV & "1" & YR & two-digit MN (MN 3 gives "03"). Errors is not called for
            ' these rows.
            If TP = 2 Then
                'цикл помесячных з/в за предыдущий месяц
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@GUIDzv", TN & ZV & CStr(1) & CStr(YR) & Microsoft.VisualBasic.Right("00" & CStr(MN), 2))
                readZvit = comZvit.ExecuteReader

                If readZvit.HasRows Then
                    For Each tmpZ As DbDataRecord In readZvit
                        For I1 = 1 To 12
                            If tmpZ("ROW") = 6 And I1 > 9 Then

                                ch01.Checked = CBool(tmpZ("p11"))
                                ch02.Checked = CBool(tmpZ("p12"))
                                ch03.Checked = CBool(tmpZ("p13"))
                                ch04.Checked = CBool(tmpZ("p14"))
                                ch05.Checked = CBool(tmpZ("p15"))
                                Pole(6, 17).Text = CStr(tmpZ("p17"))
                                Pole(6, 18).Text = CStr(tmpZ("p18"))
                            Else : Pole(CInt(tmpZ("ROW")), I1).Text = CStr(tmpZ("p" & CStr(I1)))
                            End If
                        Next
                    Next

                End If
            End If

        End If

        readZvit.Close()

        ' Itog runs after all cells are filled and before Pole(1, 13) is tested.
        Itog()

        ' Rows 101 and 102 are searched under the first 10 characters of GUIDzv & "42" & YR &
        ' "04", falling back to "41" when none are found.
        If num(Pole(1, 13).Text, 2) = 0 Then 'если итоги за предыдущий месяц есть, а в текущем нет перенос из Декл
            comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND (ROW=101 or ROW=102);", dbZvit)
            comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & CStr(42) & CStr(YR) & "04")
            readZvit = comZvit.ExecuteReader

            If Not readZvit.HasRows Then
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND (ROW=101 or ROW=102);", dbZvit)
                comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & CStr(41) & CStr(YR) & "04")
                readZvit = comZvit.ExecuteReader
            End If

            If readZvit.HasRows Then
                For Each tmpRow In readZvit
                    ' p7, p17 and p27 of each row are added onto tmpSumDekl. The total is not
                    ' reset in this routine.
                    tmpSumDekl += num(CStr(tmpRow("p7")), 2) + num(CStr(tmpRow("p17")), 2) + num(CStr(tmpRow("p27")), 2)
                Next
                tmpIsDekl = True
            End If
        End If
        readZvit.Close()

        ' TP 6 forces ch05 on after all other settings, overriding any saved value.
        If TP = 6 Then
            ch05.Checked = True

        End If

    End Sub

End Class
