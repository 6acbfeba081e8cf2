' Fills a twelve-month grid of text boxes, Pole(row, month), for one year and report. It first
' reads the year's MINZP values into the month arrays mzpM and mpmM. It then seeds rows 1–3 from
' the date, the FZVIT/cOPF flags and lookups in r21edpodat and r21taxpay. Saved ZV rows for GUIDzv
' then overwrite the grid; when there are none, values come from a related record. Filler and Itog
' run last. The key handlers move focus through the same grid using the row and column packed into
' each control's name.
Imports VB = Microsoft.VisualBasic
Imports System.Data.Common
Imports System.Data.OleDb


Partial Public Class JE05
    Inherits System.Windows.Forms.Form

    Private Sub Loading()
        On Error Resume Next
        ' Only for years before 2016 with num(cPFU, 2) giving zero is the code asked for. If it
        ' still gives zero, the last REG value is used, and NULL becomes an empty string.
        If num(cPFU, 2) = 0 And YR < 2016 Then
            cPFU = InputBox("Вкажіть код ПФУ, до якого формується звіт", , , LT.X + 150, LT.Y + 150)
            If num(cPFU, 2) = 0 Then
                comZvit = New OleDbCommand("SELECT last(PFU) FROM REG", dbZvit)
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows Then
                    readZvit.Read()
                    cPFU = IIf(IsDBNull(readZvit(0)), "", readZvit(0))
                End If
                readZvit.Close()
            End If
        End If
        comZvit = New OleDbCommand("SELECT * FROM MINZP where YR=" & YR & ";", dbSpr)
        readZvit = comZvit.ExecuteReader
        Dim rows As DbDataRecord
        ' Each MINZP row fills index MN of both arrays. A month with no row keeps whatever value
        ' the array already held.
        For Each rows In readZvit
            mzpM(rows("MN")) = rows("ZN")
            mpmM(rows("MN")) = rows("PM")
        Next
        readZvit.Close()
        For M As Integer = 1 To 12
            Pole(3, M).Text = to_num(IIf(YR < 2016, "34,70", "22"), 2)
            ' Rows 1 and 2 are blanked for later months of the current year, or for every month of
            ' a future year. For example, in March months 4–12 are cleared.
            If (M > Month(Now) And YR = Year(Now)) Or (YR > Year(Now)) Then
                Pole(1, M).Text = ""
                Pole(2, M).Text = ""
            Else
                If FZVIT Then
                    ' And binds tighter than Or, so this reads (cOPF <> 910 And cOPF <> 81) Or
                    ' cPodat = 1.
                    If cOPF <> 910 And cOPF <> 81 Or cPodat = 1 Then
                        Pole(1, M).Text = to_num(0, 2)
                    Else
                        Pole(2, M).Text = to_num(mzpM(M), 2)
                    End If
                Else
                    ' Dates are written month/day/year so the query covers the whole month, e.g.
                    ' M=2, YR=2020 gives #2/1/2020# to #2/29/2020#. A match here sets row 2.
                    ' Otherwise r21taxpay decides row 1, where a NULL D_ZAKR_STI counts as still
                    ' open.
                    comRee = New OleDbCommand("SELECT * FROM r21edpodat WHERE TIN=? AND DATA_SV<=#" & M & "/" & Date.DaysInMonth(YR, M) & "/" & YR &
                    "# AND DATA_K>=#" & M & "/1/" & YR & "#;", dbRee)
                    comRee.Parameters.AddWithValue("@TIN", TN)
                    readRee = comRee.ExecuteReader
                    If readRee.HasRows Then
                        Pole(2, M).Text = to_num(mzpM(M), 2)
                    Else
                        readRee.Close()
                        comRee = New OleDbCommand("SELECT * FROM r21taxpay WHERE TIN=? AND D_REG_STI<=#" & M & "/" & Date.DaysInMonth(YR, M) & "/" & YR & "# AND (isnull(D_ZAKR_STI) or D_ZAKR_STI>=#" & M & "/1/" & YR & "#);", dbRee)
                        comRee.Parameters.AddWithValue("@TIN", TN)
                        readRee = comRee.ExecuteReader
                        If readRee.HasRows Then
                            Pole(1, M).Text = to_num(0, 2)
                        Else
                            Pole(1, M).Text = ""
                        End If
                    End If
                    readRee.Close()
                End If
            End If
        Next

        ' Each saved row overwrites all twelve columns of its grid row. Row 6 also stores the
        ' combo index and both checkbox states in p10–p12.
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=? order by ROW desc;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader
        Dim rowsZvit As DbDataRecord
        If readZvit.HasRows Then
            For Each rowsZvit In readZvit
                For C As Integer = 1 To 12
                    Pole(rowsZvit("ROW"), C).Text = rowsZvit("p" & C)
                Next
                If rowsZvit("ROW") = 6 Then
                    cmbType.SelectedIndex = rowsZvit("p10")
                    CheckBox1.Checked = rowsZvit("p11")
                    CheckBox2.Checked = rowsZvit("p12")
                End If
                For M As Integer = 1 To 12
                    ' The key is row*100+month, e.g. row 2, month 5 gives 205. txt_GotFocus reads
                    ' the same key from the last three characters of a control name.
                    Errors(rowsZvit("ROW") * 100 + M)
                Next
            Next
        Else
            readZvit.Close()
            If TP = 2 Then
                ' The fallback matches the first 18 characters of GUIDzv against TN, ZV, 1, YR and
                ' a two-digit MN. MN=3 is padded to "03".
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@GUIDzv", TN & ZV & 1 & YR & VB.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows Then
                    For Each rowsZvit In readZvit
                        For C As Integer = 1 To 12
                            Pole(rowsZvit("ROW"), C).Text = rowsZvit("p" & C)
                            Errors(rowsZvit("ROW") * 100 + C)
                        Next
                    Next
                End If
            Else
                If cOPF <> 910 And cOPF <> 81 Then
                    RB1.Select()
                    ' The same kind of key with the previous year restores only the row 6 combo
                    ' selection.
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=? and ROW=6;", dbZvit)
                    comZvit.Parameters.AddWithValue("@GUIDzv", TN & ZV & 1 & YR - 1 & VB.Right("00" & MN, 2))
                    readZvit = comZvit.ExecuteReader
                    If readZvit.HasRows Then
                        For Each rowsZvit In readZvit
                            cmbType.SelectedIndex = rowsZvit("p10")
                        Next
                    End If
                End If
            End If
        End If
        readZvit.Close()

        For M As Integer = 1 To 12
            ' poleChange is set before Filler, as txt_KeyDown does after an edit, for months with
            ' row 1 filled but row 7 empty.
            If Pole(1, M).Text <> "" And Pole(7, M).Text = "" Then
                poleChange = True
                Filler(Pole(1, M))
            End If
        Next
        Itog()

        ' The 42 key is tried first and the 41 key only if it finds nothing. p7+p17+p27 of rows
        ' 101/102 are added onto tmpSumDekl's existing value.
        If num(Pole(1, 3).Text, 2) = 0 Then
            comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND (ROW=101 or ROW=102);", dbZvit)
            comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & 42 & YR & "04")
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows = False Then
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT distinct * FROM ZV where left(GUIDzv,18)=? AND (ROW=101 or ROW=102);", dbZvit)
                comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 10) & 41 & YR & "04")
                readZvit = comZvit.ExecuteReader
            End If
            If readZvit.HasRows Then
                Dim rowsDekl As DbDataRecord
                For Each rowsDekl In readZvit
                    tmpSumDekl += num(rowsDekl("p7"), 2) + num(rowsDekl("p17"), 2) + num(rowsDekl("p27"), 2)
                Next
                tmpIsDekl = True
            End If
            readZvit.Close()
        End If

    End Sub
    
    ''' <summary>
    ''' Control names hold the row at character 4 and the column in the last two characters. Enter
    ''' is suppressed so it only moves focus. From column 13, focus wraps to column 1: row 1 goes to
    ''' row 7, row 7 goes to row 2, and any other row goes to the next row. Other keys mark the
    ''' field as changed.
    ''' </summary>
    Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        If e.KeyValue = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            If VB.Right(sender.name, 2) = 13 Then
                If Mid(sender.name, 4, 1) = 1 Then
                    Pole(7, 1).Focus()
                ElseIf Mid(sender.name, 4, 1) = 7 Then
                    Pole(2, 1).Focus()
                Else
                    Pole(Mid(sender.name, 4, 1) + 1, 1).Focus()
                End If
            Else
                Pole(Mid(sender.name, 4, 1), VB.Right(sender.name, 2) + 1).Focus()
            End If
        Else
            poleChange = True
            FieldChanged = True
        End If
    End Sub
    Private Sub txt_DblClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A double-click makes a read-only box editable.
        sender.readonly = False
    End Sub
    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        poleChange = False
        ToolStripStatusLabel1.Text = Errors(VB.Right(sender.name, 3))
    End Sub
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Filler runs on every focus loss, whether or not poleChange was set.
        Filler(sender)
    End Sub

End Class
