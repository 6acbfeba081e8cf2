' Saves the report held in the Pole grid and the form's controls to the Zv and ZVREG tables, and
' drives the sheet panels, report type and print/export actions. FieldSave rebuilds the key GUIDzv
' from TP, YR, MN and CN. It clears old rows for that key, then writes one ZVREG row and several
' Zv rows: numbered data rows, header row 0, row 3000, text row 9999 and, for TP 3, row 3100.
' ShowPanel reuses one set of 15-row text boxes per block by renaming them to the chosen sheet's
' cell keys (grid row * 100 + column). It saves through FieldSave when leaving for sheet 2 or
' later. State shared across the handlers includes Pole, pans, Zem, TP, CN, DReg and FieldChanged.
Imports System.Data.Common

Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i As Integer, j As Integer, nUD As Integer, x As Integer
        nUD = 0
        cmd = New OleDb.OleDbCommand
        cmd.Connection = dbZvit
        ' The key keeps its first 11 characters and then appends TP, YR, MN as two digits and CN
        ' as four digits; with TP 1, MN 3 and CN 7 the tail is "1" & YR & "03" & "0007".
        GUIDzv = Strings.Left(GUIDzv, 11) & TP & YR & MN.ToString("00") & CN.ToString("0000")
        ' Position 12 is where TP was just written, so for a one-digit TP this compares TP with
        ' its own digit through num. When they match, earlier rows under this key are deleted so
        ' the inserts below replace them rather than add to them.
        If TP = num(Mid(GUIDzv, 12, 1), 2) Then
            cmd.CommandText = "DELETE FROM Zv WHERE GUIDzv='" & GUIDzv & "'"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'"
            cmd.ExecuteNonQuery()
        End If
        ' The ZVREG row carries two empty text values (Chr(39) twice gives ''). DReg is written as
        ' a #MM/dd/yyyy# literal, so the month always comes first.
        cmd.CommandText = "INSERT INTO ZVREG VALUES ('" & TN & "'," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & "," & Chr(39) & Chr(39) & ",'" & GUIDzv & "','',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        cmd.ExecuteNonQuery()
        ' Block 0 covers Pole rows 1 to 1500 with 15 columns; block 1 covers rows 1501 to 3000
        ' with 11 columns. ROW numbering starts at j*1500, so block 1 rows are saved from 1501
        ' upward.
        For j = 0 To 1
            nUD = j * 1500
            Dim t As Integer = 1 + 1500 * j
            ' Last grid row on the created sheets: with pans(1) = 2, x = 2*15 + 1500 = 1530, so
            ' rows 1501 to 1530 are scanned.
            x = pans(j) * 15 + 1500 * j
            For i = t To x
                ' Rows whose first column is empty are skipped and nUD counts only saved rows, so
                ' gaps close up: filled rows 1 and 3 are stored as ROW 1 and 2.
                If Pole(i, 1) <> "" Then
                    nUD = nUD + 1
                    cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "'," & nUD
                    ' Every Zv row has 30 value columns: the grid's own columns go through Quot,
                    ' and the rest are padded with empty strings.
                    For k As Integer = 1 To IIf(j = 0, 15, 11)
                        cmd.CommandText = cmd.CommandText & IIf(k = 1, ",'", "','") & Quot(Pole(i, k))
                    Next k
                    For k As Integer = IIf(j = 0, 16, 12) To 30
                        cmd.CommandText = cmd.CommandText + "','"
                    Next k
                    cmd.CommandText = cmd.CommandText + "')"
                    cmd.ExecuteNonQuery()
                End If
            Next i
        Next j
        ' Row 0 is the header: the combo boxes are saved as selected indexes and the text boxes
        ' with single quotes doubled.
        cmd.CommandText = "INSERT INTO Zv (GUIDzv,ROW,p1,p2,p3,p4,p5,p6,p7,p8,p9) VALUES ('" & GUIDzv & "',0,'" & cmbZem.SelectedIndex & "','" & cmbType.SelectedIndex & "','" & txtKOATUU.Text.Replace("'", "''") & "','" & txtNUM.Text.Replace("'", "''") & "','" & tNd.Text.Replace("'", "''") & "','" & tNm.Text.Replace("'", "''") & "','" & tUd.Text.Replace("'", "''") & "','" & tUm.Text.Replace("'", "''") & "','" & cmbDPI.SelectedIndex & "')"
        cmd.ExecuteNonQuery()
        ' Row 3000 takes txt3001 to txt3012 as values 1 to 12 and txt3000 as value 13, then pads
        ' values 14 to 30.
        cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "',3000"
        For i = 1 To 12
            cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Me.Controls("txt" & 3000 + i).Text)
        Next i
        cmd.CommandText = cmd.CommandText + "','" & txt3000.Text.Replace("'", "''")
        For j = 14 To 30
            cmd.CommandText = cmd.CommandText + "','"
        Next j
        cmd.CommandText = cmd.CommandText + "')"
        cmd.ExecuteNonQuery()
        ' Row 9999 stores the text in 30 chunks of 50 characters. Text past 1500 characters is not
        ' kept.
        cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "',9999"
        ' Mid returns an empty string when the start is past the end, so short text simply leaves
        ' the later chunks empty.
        For i = 1 To 30
            cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Mid(Dopovnenna, 50 * (i - 1) + 1, 50))
        Next i
        cmd.CommandText = cmd.CommandText + "')"
        cmd.ExecuteNonQuery()

        ' Row 3100 exists only for TP 3 and is filled from Gr5's txt3101 to txt3115.
        If TP = 3 Then
            cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "',3100"
            For i = 1 To 15
                cmd.CommandText = cmd.CommandText & IIf(i = 1, ",'", "','") & Quot(Gr5.Controls("txt" & 3100 + i).Text)
            Next i
            For i = 16 To 30
                cmd.CommandText = cmd.CommandText + "','"
            Next i
            cmd.CommandText = cmd.CommandText & "')"
            cmd.ExecuteNonQuery()
        End If

        ' Clearing the flag stops Button4 from asking again. FromForm = True, as ShowPanel passes,
        ' saves without the message box.
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave(False)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim u As Integer = 1

        ' If nothing changed, u stays 1 and the form just closes. Any answer other than 1 or 2
        ' leaves the form open.
        If FieldChanged Then u = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)

        ' In a single-line If, every statement after the colon belongs to the If, so Dispose runs
        ' only for that answer.
        If u = 2 Then FieldSave(False) : Me.Dispose()
        If u = 1 Then FieldChanged = False : Me.Dispose()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        waiter(Me, True)
        Dim fp2 As String
        fp2 = Application.StartupPath + "\output"
        formFile(False)
        Dim pCMD As String
        ' Runs after formFile(False) and uses FileN as it is then. The .fo template name is the 8
        ' characters of FileN starting at position 15, and the XML and PDF both go to the output
        ' folder.
        pCMD = cmdJ + " -xml " & Chr(34) & fp2 & "\" & FileN & ".xml" & Chr(34) & " -xsl " & Chr(34) & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo" & Chr(34) & " -pdf " & Chr(34) & fp2 & "\" & FileN & ".pdf" & Chr(34)
        PrnZvit(pCMD, FileN, Mid(FileN, 15, 8))
        waiter(Me, False)
    End Sub
    Private Sub ShowPanel(ByVal n As Integer, Optional ByVal row As Integer = 1, Optional ByVal col As Integer = 1)
        Dim y As Integer, i As Integer, j
        If n > 0 Then
            ' Recovers the sheet currently mapped from the first control's name: name 1601 gives
            ' grid row 16, so y = (15 \ 15) + 1 = 2. For Zem 1 the names carry the 100-sheet
            ' offset, so grid rows start at 1501.
            y = ((vPanel(Zem).Controls.Item(0).Name \ 100 - 1) \ 15) + 1
            For i = 1 To 15
                For j = 1 To IIf(Zem = 0, 15, 11) Step 1
                    ' Each box is renamed from the old sheet's key to the new one before the next
                    ' line looks it up by the new name; reversing the two lines would fail the
                    ' lookup.
                    vPanel(Zem).Controls.Item(CStr(((y - 1) * 15 + i) * 100 + j)).Name = ((n + (100 * Zem) - 1) * 15 + i) * 100 + j
                    vPanel(Zem).Controls.Item(CStr(((n + (100 * Zem) - 1) * 15 + i) * 100 + j)).Text = Pole((n + (100 * Zem) - 1) * 15 + i, j)
                    Errors(((n + (100 * Zem) - 1) * 15 + i) * 100 + j)
                    Application.DoEvents()
                Next j
            Next i
        End If
        vPanel(Zem).BringToFront()
        If n > 0 Then
            NumSheet.Value = n
            ' Focuses the given row and column on sheet n, using the same key formula as above.
            vPanel(Zem).Controls.Item(CStr(((n - 1 + (100 * Zem)) * 15 + row) * 100 + col)).Focus()

        End If
        ' Sheet 1 displays, such as those from switching blocks, do not save.
        If n > 1 Then FieldSave(True)
    End Sub
    Private Sub BtnSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSheet.Click
        Dim n As Integer
        ' pans holds the number of created sheets per block. Accepting simply raises it to the
        ' requested number, so asking for sheet 5 with 2 sheets makes pans 5.
        If pans(Zem) < NumSheet.Value Then
            n = mBox("Аркуш №" & NumSheet.Value & " не створено. Створити новий аркуш?", 2, 1, "Ні", "Так", "", "", 1)
            If n = 1 Then
                pans(Zem) = CInt(NumSheet.Value)
                ShowPanel(CInt(NumSheet.Value))
            End If
        Else
            ShowPanel(CInt(NumSheet.Value))
        End If
    End Sub
    Private Sub NumSheet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumSheet.KeyDown
        'Обробник перемикання аркушів
        If e.KeyValue = Keys.Enter Then e.SuppressKeyPress = True
        ' The key press is suppressed first so Enter only triggers the sheet switch.
        If e.KeyValue = Keys.Enter Then BtnSheet_Click(sender, e)
    End Sub
    Private Sub cmbZem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbZem.SelectedIndexChanged
        lblFldName.Text = ""
        ' Acts only when the block really changes; it swaps the enabled panel pair and refills
        ' sheet 1 without saving.
        Select Case cmbZem.SelectedIndex
            Case 0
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
        Dim tppp As Integer = Gr5.Height + 5

        TP = cmbType.SelectedIndex + 1
        If TP = 3 Then
            ' For TP 3, CN 7 becomes 701 and CN 701 is kept; the other branch turns 701 back into
            ' 7 and keeps small values as they are.
            CN = IIf(CN > 100, CN, CN * 100 + 1)
            tUd.Enabled = True
            tUm.Enabled = True
            tNd.Enabled = False
            tNm.Enabled = False
            tppp = Gr5.Height + 5
            ' Until tUm holds a non-zero value, PanelUT covers the form and both grid panels stay
            ' disabled.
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
            tppp = 0
            PanelUT.Visible = False
            Pn0.Enabled = True
            Pn1.Enabled = True
        End If
        ' The form grows by Gr5's height plus 5 only for TP 3. The buttons and sheet controls sit
        ' 80*Siz above the bottom edge.
        Me.Height = Gr5.Top + 80 * Siz + tppp
        Button1.Top = Me.Height - 80 * Siz
        Button2.Top = Me.Height - 80 * Siz
        Button3.Top = Me.Height - 80 * Siz
        Button4.Top = Me.Height - 80 * Siz
        BtnSheet.Top = Me.Height - 80 * Siz
        NumSheet.Top = Me.Height - 80 * Siz + 2
        Label1.Top = Me.Height - 80 * Siz - 3
        Gr5.Visible = TP = 3
    End Sub
    Private Sub txtKOATUU_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKOATUU.TextChanged
        Dim SprR As DbDataRecord
        cmbDPI.Items.Clear()
        cmbDPI.Items.Add(cDPI)
        Label1.Text = Errors((Zem * 1500 + 1) * 100 + 1)
        ' Val turns non-numeric text into 0 before the lookup. Each OZNBD match is shown as four
        ' digits, so 123 becomes "0123".
        comRee = New OleDb.OleDbCommand("SELECT b.OZNBD,a.name FROM D_11city a, D_raj_00 b where a.C_TERRIT='" & CDec(Val(txtKOATUU.Text)) & "' and a.c_region=b.c_reg and a.c_distr=b.c_raj;", dbSpr)
        readZvit = comRee.ExecuteReader
        If readZvit.HasRows Then
            For Each SprR In readZvit
                cmbDPI.Items.Add(Strings.Right("0" & SprR("OZNBD"), 4))
            Next
        Else
            txtKOATUU.BackColor = Color.Yellow
        End If
        ' The first lookup result is preselected when there is one; otherwise the default cDPI at
        ' index 0.
        If cmbDPI.Items.Count > 1 Then cmbDPI.SelectedIndex = 1 Else cmbDPI.SelectedIndex = 0

        readZvit.Close()
    End Sub
    Private Sub mnuExp2Flash_Click()
        Dim dck As String
        ' TN is zero-padded to 10 digits, so 42 becomes "0000000042", and CN is padded to 9
        ' digits. The DPI code appears both at the start and before ".xml".
        dck = IIf(cmbDPI.SelectedItem <> "", cmbDPI.SelectedItem, cDPI)
        FileN = dck & Strings.Right("0000000000" & TN, 10) & FJ & "06020*" & TP & CN.ToString("000000000") & "*" & YR & dck & ".xml"
        ExpFlash(FileN)
    End Sub
    Private Sub tm_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles tNd.TextChanged, tNm.TextChanged, tUm.TextChanged, tUd.TextChanged
        Dim v As Integer
        ' Copies Gr5's txt3101 to txt3112 into the form's txt3001 to txt3012 and stores their
        ' numeric values in sUt(v, 0) before totals are recomputed.
        For v = 1 To 12 Step 1
            Me.Controls("txt" & 3000 + v).Text = Gr5.Controls("txt" & 3100 + v).Text
            sUt(v, 0) = num(Gr5.Controls("txt" & 3100 + v).Text, 2)
        Next v
        Itog("")
        If TP = 3 AndAlso num(tUm.Text, 2) = 0 Then
            PanelUT.Visible = True
            PanelUT.BringToFront()
            Pn0.Enabled = False
            Pn1.Enabled = False
        Else
            ' DReg is taken from Form2's date picker whenever tUm has any text.
            If tUm.TextLength > 0 Then DReg = FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate)
            PanelUT.Visible = False
            Pn0.Enabled = True
            Pn1.Enabled = True

        End If

        Label1.Text = Errors(101)
        ' Gr5 can be edited only when tUm or tNm holds a positive value.
        Gr5.Enabled = num(tUm.Text, 2) > 0 Or num(tNm.Text, 2) > 0
    End Sub
End Class
