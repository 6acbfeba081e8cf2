' Edits a paged grid of records held in the two-dimensional string store Pole and saves nothing
' itself: Zem selects the grid, with rows 1–1500 using 15 columns when Zem is 0 and rows from 1501
' using 11 columns otherwise. Each page of 15 rows is shown in vPanel(Zem), whose cell controls
' are named row*100+column, so the handlers recover the Pole position from a control's name.
' Focusing a cell records it in inTab and may open the lookup panel, and a double-click there
' writes a code back through Filler. Filler normalises typed values, fills derived columns and
' redraws the visible page, while poleChange and FieldChanged carry the edit state between
' handlers.
Imports System.Data.OleDb
Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    Sub btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) '- Button Click (Видалення)
        ' The page's first row comes from the first panel control's name, and the button name
        ' gives the row within the page; e.g. first control 1601 and button 300 give 15 + 3 = 18.
        Dim iROW As Integer = (vPanel(Zem).Controls(0).Name \ 100 - 1) \ 15 * 15 + (sender.name \ 100) Mod 1500
        If mBox("Видалити запис №" & iROW Mod 1500 & "?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
            NumSheet.Focus()

            ' Shifts every later row up by one over all columns of the active grid, and the last
            ' used row, pans(Zem)*15 + Zem*1500, is blanked.
            For i = iROW To pans(Zem) * 15 + Zem * 1500
                For k = 1 To IIf(Zem = 0, 15, 11)
                    If i < pans(Zem) * 15 + Zem * 1500 Then Pole(i, k) = Pole(i + 1, k) Else Pole(i, k) = ""
                Next
            Next
            ' Redraws the page holding the deleted position; e.g. iROW 18 gives page 2 and in-page
            ' row 3.
            ShowPanel((((vPanel(Zem).Controls(0).Name \ 100) Mod 1500 - 1) \ 15) + 1, (iROW - 1) Mod 15 + 1, 1)
            FieldChanged = True : Itog("")
        End If
    End Sub

    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        ' Enter is suppressed so it only moves focus, like Tab.
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            sender.selectionstart = Len(sender.text)
            sender.selectionlength = Len(sender.text)

            If Strings.Left(sender.name, 3) = "txt" Then
                ' Fields whose name has "30" at characters 4–5 sit directly on the form; the
                ' others are looked up inside Gr5.
                If Mid(sender.name, 4, 2) = 30 Then
                    Controls("txt" & num(Strings.Right(sender.name, 4), 0) + 1).Focus()
                Else
                    Gr5.Controls("txt" & num(Strings.Right(sender.name, 4), 0) + 1).Focus()
                End If
            Else
                ' From the last column, focus wraps to column 1 of the next row, or back to the
                ' page's top row when the row number is a multiple of 15; e.g. 3015 goes to 1601
                ' and 1715 to 1801.
                If sender.name Mod 100 = IIf(Zem = 0, 15, 11) Then
                    If (sender.name \ 100) Mod 15 = 0 Then
                        vPanel(Zem).Controls(CStr(((sender.name \ 100) - 14) * 100 + 1)).Focus()
                    Else
                        vPanel(Zem).Controls(CStr(((sender.name \ 100) + 1) * 100 + 1)).Focus()
                    End If
                Else
                    vPanel(Zem).Controls(CStr((sender.name \ 100) * 100 + sender.name Mod 100 + 1)).Focus()
                End If
            End If
        Else
            ' Any other key marks the cell as user-edited so Filler will normalise it.
            poleChange = True
            FieldChanged = True
        End If
    End Sub


    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If Strings.Left(sender.name, 3) = "txt" Then
            lblFldName.Text = sender.tag
        Else
            ' With poleChange False, Filler only copies the control text into Pole and redraws,
            ' without normalising.
            poleChange = False : Filler(sender.name, False)
            inTab(1) = sender.name \ 100
            inTab(2) = sender.name Mod 100

            ' Column 1 offers the category list only for a block's first row or a row whose
            ' predecessor already has column 1 filled, so rows are added without gaps.
            If (inTab(1) Mod 1500 = 1 Or Pole(inTab(1) - 1, 1) <> "") And inTab(2) = 1 Then
                FillSPR("CAT_ZEM WHERE LEN(CAT)=5", "CAT", "NAME", "Довідник категорій земельної ділянки")
                PanelSPR.Visible = True : PanelSPR.BringToFront()
            ElseIf (inTab(1) = 1 Or Pole(inTab(1), 1) <> "") And inTab(2) = 2 And inTab(1) < 1500 Then
                FillSPR("CAT_VID", "CAT", "NAME", "Довідник видів права на земельну ділянку")
                PanelSPR.Visible = True : PanelSPR.BringToFront()
            ElseIf (inTab(1) = 1 Or Pole(inTab(1), 1) <> "") And inTab(2) = 12 And inTab(1) < 1500 Then
                FillSPR("E_PILG WHERE mid(KPG,1,6)='180105' order by 1", "KPG", "NAIM_PILG", "Довідник пільг")
                PanelSPR.Visible = True : PanelSPR.BringToFront()
            Else
                PanelSPR.Visible = False
            End If
        End If
    End Sub

    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick
        If lstSPR.SelectedIndex > -1 Then
            ' The code is the list text before its first space, matching the "code - name" items
            ' built by FillSPR.
            Pole(inTab(1), inTab(2)) = Strings.Left(lstSPR.Text, InStr(lstSPR.Text, " ") - 1)
            poleChange = True : FieldChanged = True
            ' FromLoading True keeps Filler from overwriting the chosen code with the control's
            ' old text, and poleChange True makes it normalise the value.
            Filler(inTab(1) * 100 + inTab(2), True)
            vPanel(Zem).Controls(CStr(inTab(1) * 100 + inTab(2))).Focus()
            PanelSPR.Visible = False
        End If
    End Sub
    Private Sub lblSPR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            MovePanel = True
            Me.Cursor = Cursors.SizeAll
            LocationCursorStart = Cursor.Position
            LocationPanelStart = PanelSPR.Location
        End If
    End Sub
    Private Sub lblSPR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseMove
        If MovePanel = True Then
            ' The offset is taken from the previous move event, so the panel follows the cursor
            ' step by step.
            LocationCursorOffset = Cursor.Position - LocationCursorStart
            LocationCursorStart = Cursor.Position
            PanelSPR.Location += LocationCursorOffset
        End If
    End Sub
    Private Sub lblSPR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseUp
        Me.Cursor = Cursors.Default : MovePanel = False
    End Sub

    ''' <summary>
    ''' spr is appended after FROM, so it may carry a table name with a WHERE or ORDER BY clause.
    ''' </summary>
    Private Sub FillSPR(ByRef spr As String, ByVal kod As String, ByVal nam As String, ByVal sprN As String)
        lstSPR.Items.Clear() : lblSPR.Text = sprN

        ' This list is built in code and does not use the database.
        If spr = "CAT_VID" Then
            lstSPR.Items.Add("1 – власність")
            lstSPR.Items.Add("2 – постійне користування")
            lstSPR.Items.Add("3 – оренда")
            Exit Sub
        End If

        comZvit = New OleDb.OleDbCommand("SELECT * FROM " & spr, dbSpr) : readZvit = comZvit.ExecuteReader()
        If readZvit.HasRows Then
            For Each T As System.Data.Common.DbDataRecord In readZvit
                lstSPR.Items.Add(T(kod) & " - " & T(nam))
            Next
        End If
        readZvit.Close()
    End Sub
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If Strings.Left(sender.name, 3) = "txt" Then
            ' Field 3115 may keep a bare "-"; any other non-numeric value is cleared and the rest
            ' are formatted to 2 decimals.
            If Not (Strings.Right(sender.name, 4) = "3115") Or (Strings.Right(sender.name, 4) = "3115" And sender.text <> "-") Then
                If Not IsNumeric(sender.text) Then sender.text = ""
                sender.text = to_num(sender.text, 2)
            End If
            Itog(Mid(sender.name, 4, 2))
        Else
            Filler(sender.name, False)
        End If
    End Sub
    Private Sub Filler(ByVal sender As Integer, Optional ByVal FromLoading As Boolean = False)
        Dim i As Integer = sender \ 100 'Номер вузлового Row на Sheet 
        Dim k As Integer = sender Mod 100 'Номер Полячейки Col на вузловом Row
        On Error Resume Next
        ' When FromLoading is set, the value already in Pole is kept instead of the control text.
        If Not FromLoading Then Pole(i, k) = Trim(vPanel(Zem).Controls(CStr(i * 100 + k)).Text)

        If poleChange = True Then
            If Pole(i, 1) <> "" Then
                Pole(i, k) = Trim(Pole(i, k))
                ' In column 1, ",", "*", "/" and "-" all become "." separators.
                If k = 1 Then Pole(i, k) = Replace(Replace(Replace(Replace(Pole(i, k), ",", "."), "*", "."), "/", "."), "-", ".")
                ' Date columns are 4 in both grids, plus 2 in the second; a failed conversion is
                ' skipped by On Error Resume Next, and IsDate then clears the leftover text.
                If (k = IIf(Zem = 0, 4, 2) Or k = 4) And Pole(i, k) <> "" Then
                    Pole(i, k) = Replace(Replace(Pole(i, k), "/", "."), ",", ".")
                    Pole(i, k) = Convert.ToDateTime(Pole(i, k))
                    If Not IsDate(Pole(i, k)) Then Pole(i, k) = ""
                End If

                If k = 3 Then
                    ' Prefill runs only while columns 7–9 are empty, copying p4–p13 of a matching
                    ' Zv record into columns 4–13; with several matches the last one wins. OleDb
                    ' binds the "?" markers by position, so the AddWithValue order must match.
                    If (Pole(i, 7) & Pole(i, 8) & Pole(i, 9)) = "" Then
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM Zv where p3=? and left(GUIDzv,11)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("p3", If(Pole(i, 3), ""))
                        comZvit.Parameters.AddWithValue("GUIDzv", Mid(GUIDzv, 1, 11))
                        readZvit = comZvit.ExecuteReader()
                        If readZvit.HasRows Then
                            For Each T As System.Data.Common.DbDataRecord In readZvit
                                For v = 4 To 13
                                    Pole(i, v) = T("p" & CStr(v))
                                Next
                            Next
                        End If
                        readZvit.Close()
                    End If
                End If

                If k = 6 Then
                    ' Column 6 accepts ";", ".", "/" or "," and stores ":".
                    Pole(i, k) = Replace(Replace(Replace(Replace(Pole(i, k), ";", ":"), ".", ":"), "/", ":"), ",", ":")
                End If

                ' Columns 7 and 8 exclude each other, and in the first grid nonzero 9 and 10 do as
                ' well.
                If k = 7 And Pole(i, 7) <> "" Then Pole(i, 8) = ""
                If k = 8 And Pole(i, 8) <> "" Then Pole(i, 7) = ""

                If k = 7 Or k = 8 Or k = 9 Or k = 10 Or k = 11 Or k = 13 Or k = 14 Or k = 15 Then
                    If Zem = 0 Then
                        If k = 9 And num(Pole(i, 9), 2) <> 0 Then Pole(i, 10) = ""
                        If k = 10 And num(Pole(i, 10), 2) <> 0 Then Pole(i, 9) = ""
                    End If
                    ' Column 14 = area (7, else 8) × rate (9 if positive, else 10) × column 11 /
                    ' 100, rounded, then × column 13 / 100; e.g. 2 × 1000 × 1 / 100 = 20, and with
                    ' 50 in column 13 the result is 10.
                    Pole(i, 14) = to_num(num(num(Pole(i, IIf(Pole(i, 7) <> "", 7, 8)), 4) * IIf(num(Pole(i, 9), 2) > 0, num(Pole(i, 9), 2), num(Pole(i, 10), 2)) * num(Pole(i, 11), 6) / 100, 2) * num(Pole(i, 13), 2) / 100, 2)
                    ' The total column (15 or 11) is recalculated unless it is the one being
                    ' edited.
                    If k <> IIf(Zem = 0, 15, 11) Then Pole(i, IIf(Zem = 0, 15, 11)) = Summ(i)
                    ' Column 7 keeps 4 decimals, column 11 (first grid) or 10 (second) keeps 6,
                    ' and the rest keep 2.
                    If k <> IIf(Zem = 0, 11, 10) Then
                        Pole(i, k) = to_num(Pole(i, k), IIf(k = 7, 4, 2))
                    Else
                        Pole(i, k) = to_num(Pole(i, k), 6)
                    End If

                    If Not IsNumeric(Pole(i, k)) Then Pole(i, k) = ""
                    Itog("")
                End If
            Else
                ' An empty column 1 clears the whole row; k is reused as the loop variable here.
                For k = 2 To IIf(Zem = 0, 15, 11)
                    Pole(i, k) = ""
                    Errors((i) * 100 + k)
                Next
            End If

            ' Error checks run only for rows on the page shown now.
            If (i - 1) \ 15 = (vPanel(Zem).Controls(0).Name \ 100 - 1) \ 15 Then
                For k = 1 To IIf(Zem = 0, 15, 11)
                    If Pole(i, 1) <> "" Then Errors((i) * 100 + k)
                Next
            End If
        End If

        ' This redraw runs even without poleChange, so focus changes also refresh the row's
        ' controls.
        If (i - 1) \ 15 = (vPanel(Zem).Controls(0).Name \ 100 - 1) \ 15 Then
            For k = 1 To IIf(Zem = 0, 15, 11)
                vPanel(Zem).Controls(CStr(i * 100 + k)).Text = Pole(i, k)
            Next
        End If

        Label1.Text = Errors(sender)
    End Sub
    Function Summ(ByVal i As Integer) As String
        ' Rows above 1500 use area × column 9 × column 10 / 100. Other rows use the column 14
        ' formula's first product minus column 14; e.g. 20 − 10 = 10.
        Return to_num(If(i > 1500,
        num(num(Pole(i, IIf(Pole(i, 7) <> "", 7, 8)), 4) * num(Pole(i, 9), 2) * num(Pole(i, 10), 6) / 100, 2),
                          num(num(Pole(i, IIf(Pole(i, 7) <> "", 7, 8)), 4) * IIf(num(Pole(i, 9), 2) > 0, num(Pole(i, 9), 2), num(Pole(i, 10), 2)) * num(Pole(i, 11), 6) / 100, 2) - num(Pole(i, 14), 2)), 2)
    End Function
End Class
