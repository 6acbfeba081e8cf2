' Fills the form's Pole grid when the report opens. It first reads a yearly value from MINZP into
' mzp, then restores rows saved in ZV under the exact GUIDzv. If none are saved, it copies rows
' from another report whose key shares the first 10 characters of GUIDzv, with TP choosing the
' source: digit 1 for the same YR and MN when TP is 2, digit 2 then 1 when TP is 3, and otherwise
' digit 3, 2 or 1 of the previous year with month 04. In that last branch, for cOPF 910 or 81, it
' can also sum figures from other reports of the same year into empty cells. All branches share
' the comZvit and readZvit fields, and the routine ends by calling Itog.
Imports System.Data.OleDb
Partial Public Class J0100104
    Inherits Form

    Public Sub Loading()
        ' On Error Resume Next covers the whole routine, so a failing statement is skipped and the
        ' next one runs. That includes an unknown column, a grid index outside Pole or a DBNull
        ' that cannot convert, and in each case the affected cells are left unchanged.
        On Error Resume Next
        On Error Resume Next
        'зчитуємо дані до РВЗ
        comZvit = New OleDbCommand("SELECT * FROM MINZP where MN=1 and YR=?;", dbSpr)
        ' OleDb parameters bind by position, so the ? takes this value whatever the @YR name says;
        ' the same holds for every query below.
        comZvit.Parameters.AddWithValue("@YR", YR)
        readZvit = comZvit.ExecuteReader()
        ' If several MINZP rows match, mzp keeps the value of the last one read.
        For Each row As Data.Common.DbDataRecord In readZvit
            mzp = to_num(row("ZN"), 2)
        Next

        ' For these three cOPF values cell (1,2) is set to cKVED before saved data is read, so a
        ' saved record covering row 1 overwrites it.
        If cOPF = 910 Or cOPF = 94 Or cOPF = 81 Then
            Pole(1, 2).Text = cKVED
        End If


        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=?;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader()
        'поновлюємо табличну частину, якщо такі дані є
        If readZvit.HasRows Then
            Dim row As Data.Common.DbDataRecord
            For Each row In readZvit
                Dim i As Integer
                ' Records below 100 map one-to-one to grid rows, with p1..p7 going into columns
                ' 1..7. For rows 6 to 15, column 2 also gets p28, p29 and p30 appended as text, so
                ' p2 "1" with "2","3","4" gives "1234".
                If row("ROW") < 100 Then
                    For i = 1 To 7
                        Pole(row("ROW"), i).Text = row("p" & i)
                        If row("ROW") > 5 And row("ROW") < 16 And i = 2 Then
                            Pole(row("ROW"), i).Text = Pole(row("ROW"), i).Text & row("p28") & row("p29") & row("p30")
                        End If
                    Next
                    ' Errors receives ROW*10+1 after each row is filled, e.g. 71 for row 7.
                    Errors(row("ROW") * 10 + 1)
                ElseIf row("ROW") = 100 Then
                    ' Record 100 holds only the header cells (0,2) and (0,5).
                    Pole(0, 2).Text = row("p2")
                    Pole(0, 5).Text = row("p5")
                Else
                    ' Each record above 100 packs three grid rows. Grid row (ROW-101)*3+i2 takes
                    ' p((i2-1)*10+1) to p((i2-1)*10+7), so ROW 103 fills rows 7, 8 and 9 from
                    ' p1..p7, p11..p17 and p21..p27. For rows 6 to 15, column 2 is extended by the
                    ' next three fields, e.g. p18, p19 and p20 for row 8.
                    Dim i2, i3 As Integer
                    For i2 = 1 To 3
                        For i3 = 1 To 7
                            Pole((row("ROW") - 101) * 3 + i2, i3).Text = row("p" & ((i2 - 1) * 10 + i3))
                            If (row("ROW") - 101) * 3 + i2 > 5 And (row("ROW") - 101) * 3 + i2 < 16 And i3 = 2 Then
                                Pole((row("ROW") - 101) * 3 + i2, i3).Text = Pole((row("ROW") - 101) * 3 + i2, i3).Text & row("p" & ((i2 - 1) * 10 + 8)) & row("p" & ((i2 - 1) * 10 + 9)) & row("p" & ((i2 - 1) * 10 + 10))
                            End If
                        Next
                        ' Errors is called once per unpacked grid row, with that row's number
                        ' times 10 plus 1.
                        Errors(((row("ROW") - 101) * 3 + i2) * 10 + 1)
                    Next
                End If
            Next
        ElseIf TP = 2 Then 'активу квартальні 
            'грузим місячні
            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            ' The key is the first 10 characters of GUIDzv, then ZV, the digit 1, YR, and MN
            ' padded to two digits (MN 3 gives "03", MN 12 gives "12"). It is compared with the
            ' first 18 characters of stored GUIDzv values, so anything after them is ignored.
            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 1 & YR & Strings.Right("00" & MN, 2))
            readZvit = comZvit.ExecuteReader()
            If readZvit.HasRows Then
                Dim row As Data.Common.DbDataRecord
                For Each row In readZvit
                    Dim i As Integer
                    If row("ROW") < 100 Then
                        For i = 1 To 7
                            Pole(row("ROW"), i).Text = row("p" & i)
                            If row("ROW") > 5 And row("ROW") < 16 And i = 2 Then
                                Pole(row("ROW"), i).Text = Pole(row("ROW"), i).Text & row("p28") & row("p29") & row("p30")
                            End If
                        Next
                        Errors(row("ROW") * 10 + 1)
                    ElseIf row("ROW") = 100 Then
                        ' Unlike the saved-data case, only (0,2) is copied from record 100; (0,5)
                        ' keeps its current value.
                        Pole(0, 2).Text = row("p2")
                    Else
                        Dim i2, i3 As Integer
                        For i2 = 1 To 3
                            For i3 = 1 To 7
                                Pole((row("ROW") - 101) * 3 + i2, i3).Text = row("p" & ((i2 - 1) * 10 + i3))
                                If (row("ROW") - 101) * 3 + i2 > 5 And (row("ROW") - 101) * 3 + i2 < 16 And i3 = 2 Then
                                    Pole((row("ROW") - 101) * 3 + i2, i3).Text = Pole((row("ROW") - 101) * 3 + i2, i3).Text & row("p" & ((i2 - 1) * 10 + 8)) & row("p" & ((i2 - 1) * 10 + 9)) & row("p" & ((i2 - 1) * 10 + 10))
                                End If
                            Next
                            Errors(((row("ROW") - 101) * 3 + i2) * 10 + 1)
                        Next
                    End If
                Next
            End If
            readZvit.Close()
        ElseIf TP = 3 Then 'активу річні 
            'грузим півріччя
            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            ' The digit-2 report for the same YR and MN is tried first, and digit 1 is used only
            ' when it has no rows.
            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 2 & YR & Strings.Right("00" & MN, 2))
            readZvit = comZvit.ExecuteReader()
            If readZvit.HasRows = False Then
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 1 & YR & Strings.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader()
            End If

            If readZvit.HasRows Then
                Dim row As Data.Common.DbDataRecord
                For Each row In readZvit
                    Dim i As Integer
                    If row("ROW") < 100 Then
                        For i = 1 To 7
                            Pole(row("ROW"), i).Text = row("p" & i)
                            If row("ROW") > 5 And row("ROW") < 16 And i = 2 Then
                                Pole(row("ROW"), i).Text = Pole(row("ROW"), i).Text & row("p28") & row("p29") & row("p30")
                            End If
                        Next
                        Errors(row("ROW") * 10 + 1)
                    ElseIf row("ROW") = 100 Then
                        Pole(0, 2).Text = row("p2")
                    Else
                        Dim i2, i3 As Integer
                        For i2 = 1 To 3
                            For i3 = 1 To 7
                                Pole((row("ROW") - 101) * 3 + i2, i3).Text = row("p" & ((i2 - 1) * 10 + i3))
                                If (row("ROW") - 101) * 3 + i2 > 5 And (row("ROW") - 101) * 3 + i2 < 16 And i3 = 2 Then
                                    Pole((row("ROW") - 101) * 3 + i2, i3).Text = Pole((row("ROW") - 101) * 3 + i2, i3).Text & row("p" & ((i2 - 1) * 10 + 8)) & row("p" & ((i2 - 1) * 10 + 9)) & row("p" & ((i2 - 1) * 10 + 10))
                                End If
                            Next
                            Errors(((row("ROW") - 101) * 3 + i2) * 10 + 1)
                        Next
                    End If
                Next
            End If
            readZvit.Close()

        Else  'пасиву 
            'ПАСИВ - видгружаємо даниі із річного підприємства
            'або  із попереднього //менше-більше
            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            ' The previous year is searched with the month fixed to 04, trying digits 3, 2 and 1
            ' in that order and keeping the first that has rows.
            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 3 & (YR - 1) & "04")
            readZvit = comZvit.ExecuteReader()

            If readZvit.HasRows = False Then
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 2 & (YR - 1) & "04")
                readZvit = comZvit.ExecuteReader()
                If readZvit.HasRows = False Then
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & ZV & 1 & (YR - 1) & "04")
                    readZvit = comZvit.ExecuteReader()
                End If
            End If

            If readZvit.HasRows Then
                Dim row As Data.Common.DbDataRecord
                For Each row In readZvit
                    Dim i As Integer

                    ' Only grid rows 6 to 15 are copied in full here; ROW values 1 to 5, 16 to 99
                    ' and from 106 up are ignored.
                    If row("ROW") > 5 And row("ROW") < 16 Then

                        For i = 1 To 7
                            Pole(row("ROW"), i).Text = row("p" & i)
                            If row("ROW") > 5 And row("ROW") < 16 And i = 2 Then
                                Pole(row("ROW"), i).Text = Pole(row("ROW"), i).Text & row("p28") & row("p29") & row("p30")
                            End If
                        Next
                        Errors(row("ROW") * 10 + 1)
                    ElseIf row("ROW") = 100 Then
                        Pole(0, 2).Text = row("p2")
                    ElseIf row("ROW") < 106 Then
                        Dim i2 As Integer, i3 As Object
                        For i2 = 1 To 3
                            For i3 = 1 To 7
                                If (row("ROW") - 101) * 3 + i2 > 5 And (row("ROW") - 101) * 3 + i2 < 16 Then
                                    Pole((row("ROW") - 101) * 3 + i2, i3).Text = row("p" & ((i2 - 1) * 10 + i3))
                                    If i3 = 2 Then
                                        Pole((row("ROW") - 101) * 3 + i2, i3).Text = Pole((row("ROW") - 101) * 3 + i2, i3).Text & row("p" & ((i2 - 1) * 10 + 8)) & row("p" & ((i2 - 1) * 10 + 9)) & row("p" & ((i2 - 1) * 10 + 10))
                                    End If
                                ElseIf i3 < 3 Then
                                    Pole((row("ROW") - 101) * 3 + i2, i3).Text = row("p" & ((i2 - 1) * 10 + i3))
                                End If
                            Next
                            Errors(((row("ROW") - 101) * 3 + i2) * 10 + 1)
                        Next
                    End If
                Next
            End If
            ' c_flag starts at 0 and becomes 1 only for cOPF 910 or 81 when mBox returns 1;
            ' otherwise none of the summing below runs.
            Dim c_flag As Integer
            If cOPF = 910 Or cOPF = 81 Then
                If mBox("Автоматичне заповнення Декларації про доходи з місячних декларацій Акцизного податку та дод.4 ЄСВ може зайняти кілька хвилин.", 2, 0, "Без заповнення", "Автозаповнення", "", "", 1) = 1 Then
                    c_flag = 1
                Else
                    c_flag = 0
                End If
            End If

            If c_flag Then
                'менше
                Dim c_MN As Integer
                ' This sum runs only while cell (21,1) is zero, so a value already copied or typed
                ' there is kept.
                If num(Pole(21, 1).Text, 2) = 0 Then
                    ' c_MN runs from 4 down to 1, and for each value the 32 key is tried before
                    ' 31. The first c_MN with rows is used, and Exit For ends the search, so only
                    ' one report is summed.
                    For c_MN = 4 To 1 Step -1
                        comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 32 & YR & Strings.Right("00" & c_MN, 2))
                        readZvit = comZvit.ExecuteReader()
                        If readZvit.HasRows = False Then
                            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 31 & YR & Strings.Right("00" & c_MN, 2))
                            readZvit = comZvit.ExecuteReader()
                        End If
                        If readZvit.HasRows Then
                            Dim row As Data.Common.DbDataRecord
                            For Each row In readZvit
                                ' cEN is not reset here, so the total starts from whatever cEN
                                ' already held. Row 0 adds p6, p8 and p18, row 4 adds p2 and p4,
                                ' and row 9 adds p2. The cell is rewritten after every record, so
                                ' it ends with the final sum.
                                If row("ROW") = 0 Then cEN = cEN + num(row("p6"), 2) + num(row("p8"), 2) + num(row("p18"), 2)
                                If row("ROW") = 4 Then cEN = cEN + num(row("p2"), 2) + num(row("p4"), 2)
                                If row("ROW") = 9 Then cEN = cEN + num(row("p2"), 2)
                                Pole(21, 1).Text = cEN
                            Next
                            Exit For
                        End If
                    Next
                End If

                If cOPF = 910 Or cOPF = 81 Then
                    ' Unlike the search above, this loop does not stop early. Every month from 12
                    ' down to 1 that has a 62 report, or failing that a 61 report, adds into cell
                    ' (1,3).
                    If num(Pole(1, 3).Text, 2) = 0 Then
                        'фсгн
                        Dim c_MN2 As Integer
                        For c_MN2 = 12 To 1 Step -1
                            ' DISTINCT drops records identical in every column, so a duplicated
                            ' record is not counted twice; only ROW below 11 is read.
                            comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND ROW<11;", dbZvit)
                            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 62 & YR & Strings.Right("00" & c_MN2, 2))
                            readZvit = comZvit.ExecuteReader()
                            If readZvit.HasRows = False Then
                                comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND ROW<11;", dbZvit)
                                comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 61 & YR & Strings.Right("00" & c_MN2, 2))
                                readZvit = comZvit.ExecuteReader()
                            End If
                            If readZvit.HasRows Then
                                Dim row As Data.Common.DbDataRecord
                                For Each row In readZvit
                                    ' A null p3, p5, p7 or p9 counts as 0, so one missing field
                                    ' does not drop the whole record's contribution.
                                    Pole(1, 3).Text = num(Pole(1, 3).Text, 2) + If(IsDBNull(row("p3")), 0, num(row("p3"), 2)) + If(IsDBNull(row("p5")), 0, num(row("p5"), 2)) + If(IsDBNull(row("p7")), 0, num(row("p7"), 2)) + If(IsDBNull(row("p9")), 0, num(row("p9"), 2))
                                Next
                            End If
                            readZvit.Close()
                        Next
                    End If
                End If

                ' Only (1,5) is tested for zero; (1,6) is added to whatever it already holds.
                If num(Pole(1, 5).Text, 2) = 0 Then
                    'єсв
                    Dim c_MN3 As Integer
                    For c_MN3 = 12 To 1 Step -1
                        comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? and ROW<1500;", dbZvit)
                        comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 12 & YR & Strings.Right("00" & c_MN3, 2))
                        readZvit = comZvit.ExecuteReader()
                        If readZvit.HasRows = False Then
                            comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? and ROW<1500;", dbZvit)
                            comZvit.Parameters.AddWithValue("@key", Mid(GUIDzv, 1, 10) & 11 & YR & Strings.Right("00" & c_MN3, 2))
                            readZvit = comZvit.ExecuteReader()
                        End If


                        If readZvit.HasRows Then
                            Dim row As Data.Common.DbDataRecord
                            For Each row In readZvit
                                ' Each record of every month with a 12 or 11 report adds p14 to
                                ' (1,5) and p17 to (1,6).
                                Pole(1, 5).Text = num(Pole(1, 5).Text, 2) + num(row("p14"), 2)
                                Pole(1, 6).Text = num(Pole(1, 6).Text, 2) + num(row("p17"), 2)
                            Next
                        End If
                        readZvit.Close()
                    Next
                End If


            End If  '-------------нв---------------------------------------------
        End If

        ' Itog runs before and after the TP 3 step. Cells (22,1) and (22,4) are tested after its
        ' first run, and any values copied into them are seen by its second.
        Itog()
        ' The cells are filled from sPDFO and sVZ only when both are empty; if either has text,
        ' neither changes.
        If TP = 3 And Pole(22, 1).Text = "" And Pole(22, 4).Text = "" Then
            Pole(22, 1).Text = sPDFO.Text
            Pole(22, 4).Text = sVZ.Text
        End If

        Itog()
        ' This closes the reader left open by the last query the chosen branch ran.
        readZvit.Close()

    End Sub


End Class
