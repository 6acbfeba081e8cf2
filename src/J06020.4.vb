' Edits a paged grid of text boxes named row*100+column, whose values live in Pole(row, column),
' shown 15 rows per page in vPanel(Zem), with rows offset by Zem*1500. Key, focus and button
' handlers move between cells, delete rows and open a draggable reference list (PanelSPR) for the
' first two columns. Filler stores a cell's text in Pole, normalises it, fills or recomputes
' dependent columns while poleChange is set, and redraws the row if it is on the visible page.
' Summ gives the row's last-column value.
Imports System.Data.Common
Imports System.Data.OleDb
Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    Public Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The page base ((first visible row - 1) \ 15 * 15) is added to the button's row taken Mod
        ' 1500, since \ binds tighter than Mod and Mod tighter than +.
        Dim q As Integer = ((vPanel(Zem).Controls.Item(0).Name \ 100 - 1) \ 15) * 15 + sender.Name \ 100 Mod 1500     'визначення рядка
        ' Deletion runs only when mBox returns 1.
        If mBox("Видалити запис №" & q Mod 1500 & "?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
            NumSheet.Focus()
            Dim col As Integer
            ' Each row from q to the last row of the last page takes the values of the row below,
            ' and the final row is blanked.
            For i As Integer = q To pans(Zem) * 15 + Zem * 1500                           'здвиг рядків вгору
                For col = 1 To IIf(Zem = 0, 14, 10)
                    If i < pans(Zem) * 15 + Zem * 1500 Then Pole(i, col) = Pole(i + 1, col) Else Pole(i, col) = ""
                Next
            Next
            ' q's position within its page is passed, e.g. q = 32 gives (31 Mod 15) + 1 = 2.
            ShowPanel((vPanel(Zem).Controls.Item(0).Name \ 100 Mod 1500 - 1) \ 15 + 1, (q - 1) Mod 15 + 1, 1)
            FieldChanged = True
            Itog("")
        End If
    End Sub
    Public Sub txt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            sender.selectionstart = Len(sender.text)
            sender.selectionlength = Len(sender.text)
            ' Summary boxes move to the name whose last four digits are one higher: on the form
            ' when characters 4–5 are "30", inside Gr5 otherwise.
            If Strings.Left(sender.name, 3) = "txt" Then
                If Mid(sender.name, 4, 2) = "30" Then
                    Controls("txt" & num(Strings.Right(sender.name, 4), 0) + 1).Focus()
                Else
                    Gr5.Controls("txt" & num(Strings.Right(sender.name, 4), 0) + 1).Focus()
                End If
            Else
                ' The last column (14 when Zem = 0, else 10) wraps to column 1 of the next row,
                ' and a page's 15th row wraps to its first, e.g. "1714" goes to "1801" and "1514"
                ' to "101".
                If sender.name Mod 100 = IIf(Zem = 0, 14, 10) Then
                    If sender.name \ 100 Mod 15 = 0 Then
                        vPanel(Zem).Controls.Item(CStr((sender.name \ 100 - 14) * 100 + 1)).Focus()
                    Else
                        vPanel(Zem).Controls.Item(CStr((sender.name \ 100 + 1) * 100 + 1)).Focus()
                    End If
                Else
                    vPanel(Zem).Controls.Item(CStr((sender.name \ 100) * 100 + (sender.name Mod 100) + 1)).Focus()
                End If
            End If
        Else
            ' Any other key marks the cell as edited, which makes Filler recompute.
            poleChange = True
            FieldChanged = True
        End If
    End Sub
    Private Sub txt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Strings.Left(sender.name, 3) = "txt" Then
            lblFldName.Text = sender.tag
        Else
            ' With poleChange cleared, the Filler call only stores and redisplays the value.
            poleChange = False
            Filler(sender.name, False)
            inTab(1) = sender.name \ 100
            inTab(2) = sender.name Mod 100
            ' Categories open in column 1 only on a table's first row or below a filled row, so
            ' rows fill without gaps; the kind-of-right list needs row below 1500 and a category
            ' or row 1.
            If (inTab(1) Mod 1500 = 1 Or Pole(inTab(1) - 1, 1) <> "") And inTab(2) = 1 Then
                FillSPR("CAT_ZEM WHERE LEN(CAT)=2", "CAT", "NAME", "Довідник категорій земельної ділянки")
                PanelSPR.Visible = True : PanelSPR.BringToFront()
            ElseIf (inTab(1) = 1 Or Pole(inTab(1), 1) <> "") And inTab(2) = 2 And inTab(1) < 1500 Then
                FillSPR("CAT_VID", "CAT", "NAME", "Довідник видів права на земельну ділянку")
                PanelSPR.Visible = True : PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        End If
    End Sub
    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick
        If lstSPR.SelectedIndex > -1 Then
            ' The code is the text before the first space, matching the "code - name" entries
            ' FillSPR builds.
            Pole(inTab(1), inTab(2)) = Strings.Left(lstSPR.Text, InStr(lstSPR.Text, " ") - 1)
            poleChange = True
            FieldChanged = True
            ' FromLoading True keeps the old box text from overwriting the new code, and the box
            ' is updated before focus returns and GotFocus re-reads it.
            Filler(inTab(1) * 100 + inTab(2), True)
            vPanel(Zem).Controls.Item(CStr(inTab(1) * 100 + inTab(2))).Focus()
            PanelSPR.Visible = False
        End If
    End Sub
    Private Sub lblSPR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MovePanel = True
            Me.Cursor = Cursors.SizeAll
            LocationCursorStart = System.Windows.Forms.Cursor.Position
            LocationPanelStart = PanelSPR.Location
        End If
    End Sub
    Private Sub lblSPR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseMove
        If MovePanel Then
            LocationCursorOffset = System.Windows.Forms.Cursor.Position - LocationCursorStart
            LocationCursorStart = System.Windows.Forms.Cursor.Position
            PanelSPR.Location += LocationCursorOffset
        End If
    End Sub
    Private Sub lblSPR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseUp
        Me.Cursor = Cursors.Default
        MovePanel = False
    End Sub
    Private Sub FillSPR(ByRef spr As String, ByVal kod As String, ByVal nam As String, ByVal sprN As String)
        Dim x As DbDataRecord
        lstSPR.Items.Clear()
        lblSPR.Text = sprN
        If spr = "CAT_VID" Then
            lstSPR.Items.Add("1 – власність") : lstSPR.Items.Add("2 – постійне користування") : lstSPR.Items.Add("3 – оренда")
        Else
            ' spr is appended after FROM, so it may carry a WHERE clause.
            comZvit = New OleDbCommand("SELECT * FROM " & spr, dbSpr)
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows Then
                For Each x In readZvit
                    lstSPR.Items.Add(x(kod) & " - " & x(nam))
                Next
            End If : readZvit.Close()
        End If
    End Sub

    Private Sub txt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Strings.Left(sender.name, 3) = "txt" Then
            ' The field ending in 3115 may keep a lone "-"; other non-numeric text is cleared and
            ' the rest formatted to two decimals.
            If Strings.Right(sender.name, 4) <> "3115" Or (Strings.Right(sender.name, 4) = "3115" And sender.text <> "-") Then
                If Not IsNumeric(sender.text) Then sender.text = ""
                sender.text = to_num(sender.text, 2)
            End If
            Itog(Mid(sender.name, 4, 2))
        Else
            Filler(sender.name, False)
        End If
    End Sub
    Private Sub Filler(ByVal sender As Integer, Optional ByVal FromLoading As Boolean = False)
        Dim vRow As Integer = sender \ 100
        Dim vCol As Integer = sender Mod 100
        On Error Resume Next
        ' Loading from the list skips this read, since Pole already holds the chosen value.
        If Not FromLoading Then Pole(vRow, vCol) = Trim(vPanel(Zem).Controls.Item(CStr(vRow * 100 + vCol)).Text)
        If poleChange Then
            If Pole(vRow, 1) <> "" Then
                Pole(vRow, vCol) = Trim(Pole(vRow, vCol))
                If vCol = 2 Or vCol = 4 Then
                    ' Dates are padded and use dots, e.g. "1/3/21" becomes "01/3/21", then
                    ' "01.3.21".
                    Pole(vRow, vCol) = Replace(Replace(Strings.Right("0" & Pole(vRow, vCol), 7), "/", "."), ",", ".")
                End If
                If vCol = 3 Then
                    ' Zv8 is searched by the column-3 value only while columns 7–9 are empty, so
                    ' typed amounts survive; with several matches the last row wins.
                    If Pole(vRow, 7) & Pole(vRow, 8) & Pole(vRow, 9) = "" Then
                        comZvit = New OleDbCommand("SELECT * FROM Zv8 where p3=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@p3", Pole(vRow, 3))
                        readZvit = comZvit.ExecuteReader
                        If readZvit.HasRows Then
                            Dim x As DbDataRecord
                            For Each x In readZvit
                                For c As Integer = 4 To 13
                                    Pole(vRow, c) = x("p" & c)
                                Next
                            Next
                        End If : readZvit.Close()
                    End If
                End If
                If vCol = 6 Then
                    Pole(vRow, vCol) = Replace(Replace(Replace(Replace(Pole(vRow, vCol), ";", ":"), ".", ":"), "/", ":"), ",", ":")
                End If
                If vCol = 7 Or vCol = 8 Or vCol = 9 Or vCol = 10 Or vCol = 12 Or vCol = 13 Or vCol = 14 Then
                    ' Column 13 = col7 (4 places) × (col8, or col9 when col8 is not positive) ×
                    ' col10 / 100, rounded, then × col12 / 100, e.g. 2 × 100 × 50 / 100 = 100,
                    ' then 100 × 10 / 100 = 10.00.
                    Pole(vRow, 13) = to_num(num(num(Pole(vRow, 7), 4) * IIf(num(Pole(vRow, 8), 2) > 0, num(Pole(vRow, 8), 2), num(Pole(vRow, 9), 2)) * num(Pole(vRow, 10), 2) / 100, 2) * num(Pole(vRow, 12), 2) / 100, 2)
                    ' A typed value in the last column itself is not replaced by Summ.
                    If vCol <> IIf(Zem = 0, 14, 10) Then Pole(vRow, IIf(Zem = 0, 14, 10)) = Summ(vRow)
                    Pole(vRow, vCol) = to_num(Pole(vRow, vCol), IIf(vCol = 7, 4, 2))
                    If Not IsNumeric(Pole(vRow, vCol)) Then Pole(vRow, vCol) = ""
                    Itog("")
                End If
            Else
                ' Clearing column 1 blanks the rest of the row.
                For i As Integer = 2 To IIf(Zem = 0, 14, 10)
                    Pole(vRow, i) = "" : Errors(vRow * 100 + i)
                Next
            End If
            ' Errors are refreshed only for rows on the visible page, where both (row - 1) \ 15
            ' values match.
            If (vRow - 1) \ 15 = ((vPanel(Zem).Controls.Item(0).Name \ 100) - 1) \ 15 Then
                For i As Integer = 1 To IIf(Zem = 0, 14, 10)
                    If Pole(vRow, 1) <> "" Then Errors(vRow * 100 + i)
                Next
            End If
        End If
        If (vRow - 1) \ 15 = ((vPanel(Zem).Controls.Item(0).Name \ 100) - 1) \ 15 Then
            For i As Integer = 1 To IIf(Zem = 0, 14, 10)
                vPanel(Zem).Controls.Item(CStr(vRow * 100 + i)).Text = Pole(vRow, i)
            Next
        End If
        Label1.Text = Errors(sender)
    End Sub
    Public Function Summ(ByVal i As Integer) As String
        Dim q As Decimal
        ' Rows above 1500 use col7 × col8 × col9 / 100; others use the column-13 base minus column
        ' 13, e.g. 100 − 10 = 90.00.
        If i > 1500 Then
            q = num(num(Pole(i, 7), 4) * num(Pole(i, 8), 2) * num(Pole(i, 9), 2) / 100, 2)
        Else
            q = num(num(Pole(i, 7), 4) * IIf(num(Pole(i, 8), 2) > 0, num(Pole(i, 8), 2), num(Pole(i, 9), 2)) * num(Pole(i, 10), 2) / 100, 2) - num(Pole(i, 13), 2)
        End If
        Return to_num(q, 2)
    End Function
End Class
