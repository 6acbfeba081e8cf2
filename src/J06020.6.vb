Option Strict Off
Option Explicit On

Imports System.Xml
Imports Ionic.Zip
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the GUIDzv key, replaces all stored rows for that key and inserts a ZVREG header
    ''' plus every Zv row: grid rows of both kinds, row 0 for the address fields, row 3000, row 9999
    ''' and, when TP is 3, row 3100. FromForm = True saves without the closing message box.
    ''' </summary>
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim r, i As Integer
        r = 0
        cmd = New OleDbCommand
        cmd.Connection = dbZvit

        ' Keeps the first 11 characters and appends TP, YR, MN padded to 2 digits and CN padded to
        ' 4. For example, MN = 3 and CN = 12 append "03" and "0012".
        GUIDzv = Microsoft.VisualBasic.Left(GUIDzv, 11) & TP & YR & MN.ToString("00") & CN.ToString("0000")
        ' Position 12 is the first character of TP as just written by the line above. When it
        ' matches, the old rows are deleted first so that a repeated save replaces them rather
        ' than duplicating them.
        If TP = num(Mid(GUIDzv, 12, 1), 2) Then
            cmd.CommandText = "DELETE FROM Zv WHERE GUIDzv='" & GUIDzv & "'"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'"
            cmd.ExecuteNonQuery()
        End If
        ' The date is formatted with dots and then the dots are replaced, because "/" in a .NET
        ' format string becomes the culture's date separator. The result is a #MM/dd/yyyy#
        ' literal.
        cmd.CommandText = "INSERT INTO ZVREG VALUES ('" & TN & "'," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & ",'','" & GUIDzv & "','',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        cmd.ExecuteNonQuery()

        ' Pole holds two grids. Grid k starts at row 1500*k + 1 and has pans(k) sheets of 15 rows
        ' each.
        For k As Integer = 0 To 1
            ' ROW numbering restarts at 0 or 1500 for each grid. Only rows with a non-empty column
            ' 1 are written, so the numbers stay contiguous. For example, with rows 1 and 3
            ' filled, they are stored as ROW 1 and 2.
            r = k * 1500
            For l As Integer = 1 + 1500 * k To pans(k) * 15 + 1500 * k
                If Pole(l, 1) <> "" Then
                    r = r + 1
                    cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "'," & r
                    ' The first grid writes 14 columns and the second writes 10. The padding loop
                    ' that follows adds empty strings, so every statement supplies GUIDzv, ROW and
                    ' exactly 30 text values.
                    For i = 1 To IIf(k = 0, 14, 10)
                        cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Pole(l, i))
                    Next i
                    For i = IIf(k = 0, 15, 11) To 30
                        cmd.CommandText = cmd.CommandText & "','"
                    Next i
                    cmd.CommandText = cmd.CommandText & "')"
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next

        ' таблицы адреса, 1 строка
        cmd.CommandText = "INSERT INTO Zv (GUIDzv,ROW,p1,p2,p3,p4,p5,p6,p7,p8,p9) VALUES ('" & GUIDzv & "',0,'" & cmbZem.SelectedIndex & "','" & cmbType.SelectedIndex & "',?,?,?,?,?,?,'" & cmbDPI.SelectedIndex & "')"
        ' The ? placeholders are positional under OleDb, so these calls must stay in the p3..p8
        ' order; the parameter names are ignored.
        cmd.Parameters.AddWithValue("@p3", txtKOATUU.Text)
        cmd.Parameters.AddWithValue("@p4", txtNUM.Text)
        cmd.Parameters.AddWithValue("@p5", tNd.Text)
        cmd.Parameters.AddWithValue("@p6", tNm.Text)
        cmd.Parameters.AddWithValue("@p7", tUd.Text)
        cmd.Parameters.AddWithValue("@p8", tUm.Text)
        cmd.ExecuteNonQuery()
        ' The command object is reused below, so the six values must not stay attached to the
        ' later statements.
        cmd.Parameters.Clear()

        ' таблицы основные ЗЕМЛИ, ЗДАНИЯ
        cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "'," & 3000
        ' Row 3000 takes txt3001..txt3012 as p1..p12 and txt3000 as p13. The loop at 65 then pads
        ' p14..p30.
        For i = 1 To 12
            cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Me.Controls("txt" & 3000 + i).Text)
        Next
        cmd.CommandText = cmd.CommandText & "','" & txt3000.Text
        For i = 14 To 30
            cmd.CommandText = cmd.CommandText & "','"
        Next
        cmd.CommandText = cmd.CommandText & "')"
        cmd.ExecuteNonQuery()

        ' Row 9999 slices Dopovnenna into 30 chunks of 50 characters (p1 = characters 1–50, p2 =
        ' 51–100, and so on). Mid yields "" past the end, so short text leaves the trailing
        ' columns empty, and text beyond 1500 characters is not stored.
        cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "'," & 9999
        For i = 1 To 30
            cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Mid(Dopovnenna, 50 * (i - 1) + 1, 50))
        Next
        cmd.CommandText = cmd.CommandText & "')"
        cmd.ExecuteNonQuery()

        ' Row 3100 is written only for TP = 3, from the 15 boxes txt3101..txt3115 in Gr5, plus 15
        ' empty columns.
        If TP = 3 Then
            cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "'," & 3100
            For i = 1 To 15
                cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Gr5.Controls("txt" & 3100 + i).Text)
            Next
            For i = 16 To 30
                cmd.CommandText = cmd.CommandText & "','"
            Next
            cmd.CommandText = cmd.CommandText & "')"
            cmd.ExecuteNonQuery()
        End If
        ' Clearing the flag stops Button4 from asking about unsaved changes.
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        FieldSave(False)
    End Sub

    ''' <summary>
    ''' Closes the form. Without changes ans stays 1 and the form closes at once. With changes, a
    ''' result of 2 saves and closes, 1 closes without saving, and any other result leaves the form
    ''' open.
    ''' </summary>
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        Dim ans As Integer = 1
        If FieldChanged Then ans = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)

        If ans = 2 Then
            FieldSave(False)
            Me.Dispose()
        End If
        If ans = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If

    End Sub

    Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub

    Private Sub Button3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3.Click
        Dim sKOD, txt As String

        waiter(Me, True)

        sKOD = Application.StartupPath & "\output"
        formFile(False)
        ' formFile runs before FileN is read. The eight characters of FileN from position 15
        ' choose the .fo stylesheet in the fop folder, and the XML and PDF both live in the output
        ' folder.
        txt = cmdJ & " -xml """ & sKOD & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo"" -pdf """ & sKOD & "\" & FileN & ".pdf"""
        PrnZvit(txt, FileN, Mid(FileN, 15, 8))
        waiter(Me, False)
    End Sub

    ''' <summary>
    ''' Each grid panel owns one set of 15 rows of text boxes, whose Names encode globalRow*100 +
    ''' column. Showing sheet n renames those boxes to that sheet's global rows and reloads their
    ''' text from Pole.
    ''' </summary>
    Private Sub ShowPanel(ByVal n As Integer, _
                          Optional ByVal row As Integer = 1, _
                          Optional ByVal col As Integer = 1)

        If n > 0 Then
            Dim ix, L As Integer
            ' Recovers the currently shown sheet, including the 100*Zem offset, from the first
            ' child control's name. For example, with Zem = 0, "1601" gives 16, then (16 - 1) \ 15
            ' + 1 = 2. With Zem = 1, "150101" gives 101.
            L = ((CLng(Me.vPanel(Zem).Controls(0).Name) \ 100) - 1) \ 15 + 1
            For i As Integer = 1 To 15
                ix = (n - 1 + 100 * Zem) * 15 + i
                For j = 1 To IIf(Zem = 0, 14, 10)
                    ' Old name ((L-1)*15 + i)*100 + j becomes ix*100 + j. For example, going from
                    ' sheet 2 to sheet 3 renames "1601" to "3101".
                    Me.vPanel(Zem).Controls(CStr(((L - 1) * 15 + i) * 100 + j)).Name = ix * 100 + j
                    Me.vPanel(Zem).Controls(CStr(ix * 100 + j)).Text = Pole(ix, j)
                    Errors(ix * 100 + j)
                    ' Keeps the window responsive during up to 210 renames.
                    Application.DoEvents()
                Next
            Next
        End If
        vPanel(Zem).BringToFront()
        If n > 0 Then
            NumSheet.Value = n
            ' Focus uses the same name formula, so row and col are counted within the sheet.
            Me.vPanel(Zem).Controls(CStr(((n - 1 + 100 * Zem) * 15 + row) * 100 + col)).Focus()
        End If
        ' Moving to any sheet above 1 autosaves silently; sheet 1 does not trigger a save.
        If n > 1 Then FieldSave(True)
    End Sub

    Private Sub BtnSheet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnSheet.Click
        ' Asking for a sheet past pans(Zem) raises pans straight to that number. Any skipped
        ' sheets stay blank, and FieldSave passes over their empty rows.
        If Me.pans(Zem) < NumSheet.Value Then
            If mBox("Аркуш №" & CStr(NumSheet.Value) & " не створено. Створити новий аркуш?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then
                Me.pans(Zem) = NumSheet.Value
                ShowPanel(NumSheet.Value, 1, 1)
            End If
        Else
            ShowPanel(NumSheet.Value, 1, 1)
        End If
    End Sub

    Private Sub NumSheet_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles NumSheet.KeyDown
        ' Suppressing the key stops Enter from reaching the box, so Enter acts only as a press of
        ' BtnSheet.
        If eventArgs.KeyValue = Keys.Return Then eventArgs.SuppressKeyPress = True
        If eventArgs.KeyValue = Keys.Return Then BtnSheet_Click(eventSender, eventArgs)
    End Sub

    Private Sub cmbZem_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbZem.SelectedIndexChanged
        lblFldName.Text = ""
        Select Case cmbZem.SelectedIndex
            Case 0
                ' Only a real change of Zem swaps which panel set is enabled and in front, and
                ' shows sheet 1. Itog runs either way.
                If Zem <> 0 Then
                    Zem = 0
                    Pn1.Enabled = False
                    Pn0.Enabled = True
                    Pn00.BringToFront()
                    Pn0.BringToFront()
                    ShowPanel(1)
                End If
            Case 1
                If Zem <> 1 Then
                    Zem = 1
                    Pn0.Enabled = False
                    Pn1.Enabled = True
                    Pn01.BringToFront()
                    Pn1.BringToFront()
                    ShowPanel(1)
                End If
        End Select
        Itog("")
    End Sub


    Private Sub cmbType_SelectedIndexChanged()
        Dim ddY As Integer = Gr5.Height + 5

        ' TP is the combo index plus 1.
        TP = cmbType.SelectedIndex + 1
        If TP = 3 Then
            ' CN switches between its short and long forms. For example, with TP = 3, 5 becomes
            ' 501; for other types, 501 becomes 5 again.
            CN = IIf(CN > 100, CN, CN * 100 + 1)
            tUd.Enabled = True
            tUm.Enabled = True
            tNd.Enabled = False
            tNm.Enabled = False
            ddY = Gr5.Height + 5
            ' While tUm is zero, PanelUT covers the form and both grid panels are disabled.
            If num(tUm.Text, 2) = 0 Then
                PanelUT.Visible = True
                PanelUT.BringToFront()
                Pn0.Enabled = False
                Pn1.Enabled = False
            End If
        Else
            CN = IIf(CN > 100, CN \ 100, CN)
            tUd.Enabled = False
            tUm.Enabled = False
            tNd.Enabled = True
            tNm.Enabled = True
            ddY = 0
            PanelUT.Visible = False
            Pn0.Enabled = True
            Pn1.Enabled = True
        End If
        ' The form height grows by Gr5.Height + 5 only for TP = 3. The buttons and sheet controls
        ' are kept 80*Siz above the bottom.
        Me.Height = Gr5.Top + 80 * Siz + ddY
        Button1.Top = Me.Height - 80 * Siz
        Button2.Top = Me.Height - 80 * Siz
        Button3.Top = Me.Height - 80 * Siz
        Button4.Top = Me.Height - 80 * Siz
        BtnSheet.Top = Me.Height - 80 * Siz
        NumSheet.Top = Me.Height - 80 * Siz + 2
        Label1.Top = Me.Height - 80 * Siz - 3
        Gr5.Visible = TP = 3
    End Sub

    Private Sub txtKOATUU_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtKOATUU.TextChanged
        cmbDPI.Items.Clear()
        ' cDPI is always item 0. Looked-up codes follow it.
        cmbDPI.Items.Add(cDPI)
        Errors((Zem * 1500 + 1) * 100 + 1)

        ' CStr(CDec(Val(...))) turns the entered code into a plain number, dropping leading zeros.
        ' For example, "0510100000" becomes "510100000".
        comRee = New OleDbCommand("SELECT b.OZNBD,a.name FROM D_11city a, D_raj_00 b" & _
                                  " where a.C_TERRIT='" & CStr(CDec(Val(txtKOATUU.Text))) & _
                                  "' and a.c_region=b.c_reg and a.c_distr=b.c_raj;", dbSpr)
        readZvit = comRee.ExecuteReader()
        If readZvit.HasRows Then
            For Each row As System.Data.Common.DbDataRecord In readZvit
                ' Right("0" & x, 4) adds one leading zero. For example, "123" becomes "0123".
                cmbDPI.Items.Add(Microsoft.VisualBasic.Right("0" & row.Item("OZNBD"), 4))
            Next
        Else
            txtKOATUU.BackColor = Color.Yellow
        End If

        ' When any code was found, the first one is selected; otherwise the selection falls back
        ' to cDPI.
        If cmbDPI.Items.Count > 1 Then cmbDPI.SelectedIndex = 1 Else cmbDPI.SelectedIndex = 0
        readZvit.Close()
    End Sub

    Private Sub mnuExp2Flash_Click()
        Dim code As String = IIf(cmbDPI.SelectedItem <> "", cmbDPI.SelectedItem, cDPI)
        ' TN is zero-padded to 10 digits and CN to 9. For example, CN = 501 gives "000000501".
        ' code appears both at the start and before ".xml".
        FileN = code & Microsoft.VisualBasic.Right("0000000000" & TN, 10) & FJ & "06020*" & TP & CN.ToString("000000000") & "*" & YR & code & ".xml"
        ExpFlash(FileN)
    End Sub

    Private Sub tm_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tNd.TextChanged, tNm.TextChanged, tUm.TextChanged, tUd.TextChanged
        ' Copies Gr5's first 12 boxes into txt3001..txt3012 and their numeric values into sUt(i,
        ' 0) before Itog recomputes the totals.
        For i As Integer = 1 To 12
            Me.Controls("txt" & CStr(3000 + i)).Text = Gr5.Controls("txt" & CStr(3100 + i)).Text
            sUt(i, 0) = num(Gr5.Controls("txt" & CStr(3100 + i)).Text, 2)
        Next
        Call Itog("")

        If TP = 3 AndAlso num(tUm.Text, 2) = 0 Then
            PanelUT.Visible = True
            PanelUT.BringToFront()
            Pn0.Enabled = False
            Pn1.Enabled = False
        Else
            PanelUT.Visible = False
            Pn0.Enabled = True
            Pn1.Enabled = True
        End If

        Errors(1 * 100 + 1)

        ' Gr5 accepts input only when tUm or tNm holds a value above zero.
        Gr5.Enabled = num(tUm.Text, 2) > 0 Or num(tNm.Text, 2) > 0

    End Sub

    Private Sub mnuImpXML_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuImpXml.Click
        Dim sPath As String
        Dim nPath As String
        Dim idk, vuz, str As String

        Dim i, j, lc, col As Integer

        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        nPath = OpenFileDialog1.SafeFileName
        sPath = OpenFileDialog1.FileName
        str = Microsoft.VisualBasic.Left(sPath, Len(sPath) - Len(nPath))
        col = 0

        ' Only files ending in xml whose upper-cased name contains FJ & "06020" are read. Reading
        ' is line by line as code page 1251 text, so each element must sit on a single line.
        If LCase(Microsoft.VisualBasic.Right(nPath, 3)) = "xml" And InStr(UCase(nPath), FJ & "06020") > 0 Then

            Dim sr As New StreamReader(sPath, System.Text.Encoding.GetEncoding(1251))
            Try
                Dim line As String = sr.ReadLine()

                ' Clears the current grid's filled sheets and restarts its count at one sheet. The
                ' HPO/HPZ lines can then switch Zem through cmbZem.
                For i = Zem * 1500 + 1 To Zem * 1500 + pans(Zem) * 15
                    For j = 1 To 14
                        Pole(i, j) = ""
                    Next
                Next
                pans(Zem) = 1
                lc = 0
                i = 0
                idk = ""

                While (Not line Is Nothing)

                    If InStr(line, "HPO") > 0 Then cmbZem.SelectedIndex = 1
                    If InStr(line, "HPZ") > 0 Then cmbZem.SelectedIndex = 0
                    If InStr(line, "HKOATUU") > 0 Then txtKOATUU.Text = Mid(line, InStr(line, ">") + 1, InStr(line, "</") - InStr(line, ">") - 1)

                    If InStr(line, "ROWNUM") > 0 And InStr(line, "xsi:nil") = 0 Then

                        ' A change in the two characters after "<"+1 starts a new tag group. lc
                        ' then holds the last row reached, so the new group's ROWNUM values
                        ' continue after it. For example, if group A ends at row 3, ROWNUM=1 in
                        ' group B gives row 4.
                        If idk <> Mid(line, InStr(line, "<") + 2, 2) Then
                            lc = i
                            idk = Mid(line, InStr(line, "<") + 2, 2)
                        End If

                        ' The ROWNUM value is the text between the first "=" and either "xsi" or
                        ' ">", with quotes stripped. For example, ROWNUM="2"> gives 2.
                        i = lc + CDec(num(Replace(Replace(Mid(line, InStr(line, "=") + 1, IIf(InStr(line, "xsi") > 0, InStr(line, "xsi"), InStr(line, ">")) - InStr(line, "=") - 1), """", ""), "'", ""), 0))

                        ' The column comes from the two characters nine places after "<", with D
                        ' and S removed, minus 1. For example, "5S" gives 4.
                        j = CDec(num(Replace(Replace(Mid(line, InStr(line, "<") + 9, 2), "D", ""), "S", ""), 0)) - 1

                        ' Tag columns from 13 up shift down once more. For example, 14 gives 13
                        ' and then 12.
                        If j >= 12 Then j -= 1

                        If PoleIndexValid(Zem * 1500 + i, j) Then
                            If pans(Zem) = 0 Then LoadPanel()
                            ' The sheet count grows to cover row i. For example, row 31 gives (31
                            ' - 1) \ 15 + 1 = 3 sheets.
                            If pans(Zem) < (i - 1) \ 15 + 1 Then pans(Zem) = (i - 1) \ 15 + 1
                            Application.DoEvents()
                        End If

                        If InStr(line, "xsi:nil") = 0 AndAlso PoleIndexValid(Zem * 1500 + i, j) Then
                            If InStr(line, "XXXXG" & CStr(j + 1) & "D") > 0 Then
                                vuz = Mid(line, InStr(line, ">") + 1, InStr(line, "</") - InStr(line, ">") - 1)
                                ' The value is split as its first 2 characters, ".", and the next
                                ' 4. For example, "011234" becomes "01.1234".
                                Pole(Zem * 1500 + i, j) = Mid(vuz, 1, 2) & "." & Mid(vuz, 3, 4)

                            Else
                                Pole(Zem * 1500 + i, j) = Mid(line, InStr(line, ">") + 1, InStr(line, "</") - InStr(line, ">") - 1)
                            End If
                            If j = 7 Then Pole(Zem * 1500 + i, j) = num(Pole(Zem * 1500 + i, j), 4)
                            ' Column 11 keeps its raw text; the other columns above 7 pass through
                            ' num.
                            If j > 7 And j <> 11 Then
                                Pole(Zem * 1500 + i, j) = num(Pole(Zem * 1500 + i, j), 2)
                            End If
                        End If
                    End If
                    line = sr.ReadLine()
                End While
                Call Itog("")

                ' The data is marked as changed, so closing asks to save. ShowPanel(1) then
                ' redisplays without an autosave. The message reports i, the row of the last
                ' ROWNUM line read.
                FieldChanged = True
                ShowPanel(1)
                Call mBox("Завантаження завершено.. рядків " & i, 1, 0, "OK", "", "", "", 0)
            Finally
                ' The reader is released even if parsing throws.
                If Not sr Is Nothing Then
                    sr.Dispose()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rows start at 1 regardless of Pole's lower bound, so row 0 is rejected. Columns follow the
    ''' array's own bounds.
    ''' </summary>
    Private Function PoleIndexValid(ByVal rowIndex As Integer, ByVal colIndex As Integer) As Boolean
        Return rowIndex >= 1 AndAlso rowIndex <= UBound(Pole, 1) AndAlso _
               colIndex >= LBound(Pole, 2) AndAlso colIndex <= UBound(Pole, 2)
    End Function

End Class
