' Drives a grid of text fields, each named "ctl" plus a column digit and a two-digit row and
' reached through Pole(column, row), along with a draggable lookup list and five checkboxes. A key
' press marks a field as changed and moves focus down its column. Gaining focus stores the field's
' column and row in inTab and shows the lookup panel for rows 1–12 of column 1, and losing focus
' runs Filler. Filler blanks the fields of unchecked boxes, derives column 3 from column 2 using
' per-row limits and the year YR, turns column 6 date ranges into month codes in column 1, and
' then calls Itog and Errors. Filler recomputes only when poleChange was set by a key press or a
' list pick, because gaining focus clears it.
Partial Public Class J30005
    Inherits System.Windows.Forms.Form

    Public LocationCursorStart As Point
    Public LocationPanelStart As Point
    Public LocationCursorOffset As Point
    Public MovePanel As Boolean

    ''' <summary>
    ''' Column (index 1) and row (index 2) of the field that last got focus; a pick from the lookup
    ''' list is written back to that field.
    ''' </summary>
    Public inTab() As Integer

    ''' <summary>
    ''' Per-row amounts for rows 1–12; Filler uses each as the row's floor for column 3 and, after
    ''' 2017, multiplies it by 15 to get the row's cap.
    ''' </summary>
    Private mzpM() As Decimal
    ''' <summary>
    ''' Per-row base for the cap up to 2017, multiplied by 25 after 2015 and by 17 before that.
    ''' </summary>
    Private mpmM() As Decimal

    Friend WithEvents ctl602 As System.Windows.Forms.TextBox
    Friend WithEvents ctl601 As System.Windows.Forms.TextBox
    Friend WithEvents ch01 As System.Windows.Forms.CheckBox
    Friend WithEvents ctl604 As System.Windows.Forms.TextBox
    Friend WithEvents ctl603 As System.Windows.Forms.TextBox
    Friend WithEvents ch02 As System.Windows.Forms.CheckBox
    Friend WithEvents ctl606 As System.Windows.Forms.TextBox
    Friend WithEvents ctl605 As System.Windows.Forms.TextBox
    Friend WithEvents ch03 As System.Windows.Forms.CheckBox
    Friend WithEvents ctl608 As System.Windows.Forms.TextBox
    Friend WithEvents ctl607 As System.Windows.Forms.TextBox
    Friend WithEvents ch04 As System.Windows.Forms.CheckBox
    Friend WithEvents ctl609 As System.Windows.Forms.TextBox
    Friend WithEvents ch05 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelSPR As System.Windows.Forms.Panel
    Friend WithEvents lstSPR As System.Windows.Forms.ListBox
    Friend WithEvents ctl618 As System.Windows.Forms.TextBox
    Friend WithEvents ctl617 As System.Windows.Forms.TextBox


    Sub txt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next

        ' Suppressing Enter keeps the key from reaching the text box, so it only moves focus.
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            sender.selectionstart = 0
            sender.selectionlength = 0
            ' Row 12 wraps to row 1 of the next column, e.g. ctl312 goes to Pole(4, 1).
            If Microsoft.VisualBasic.Right(sender.name, 2) = "12" Then
                Pole(Mid(sender.name, 4, 1) + 1, 1).Focus()
            ElseIf (num(Mid(sender.name, 4, 1), 2) >= 6) And ((num(Microsoft.VisualBasic.Right(sender.name, 2), 2) Mod 2) <> 0) Then
                ' ctl609 wraps back to Pole(6, 1) instead of going to row 10; every other field
                ' moves one row down, and because of On Error Resume Next an error here leaves
                ' focus where it was.
                If sender.name = "ctl609" Then
                    Pole(6, 1).Focus()
                Else
                    Pole(Mid(sender.name, 4, 1), CInt(Microsoft.VisualBasic.Right(sender.name, 2)) + 1).Focus()
                End If
            Else
                Pole(Mid(sender.name, 4, 1), CInt(Microsoft.VisualBasic.Right(sender.name, 2)) + 1).Focus()
            End If

        Else
            ' Any other key marks the field as edited, so Filler recomputes when focus leaves it.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_DblClick(ByVal sender As Object, ByVal e As EventArgs)
        ' A double-click unlocks a read-only field for typing.
        sender.readonly = False
    End Sub

    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        ' Cleared on every focus, so Filler on leaving recomputes only if a key or a list pick
        ' sets it again.
        poleChange = False
        sender.selectionstart = 0
        sender.selectionlength = sender.textlength
        ' The last three characters of the name are the field code, e.g. ctl107 gives 107, which
        ' the next lines split into column 1 and row 7.
        tsStatus.Text = Errors(CInt(Microsoft.VisualBasic.Right(sender.name, 3)))
        inTab(1) = Mid(sender.name, 4, 3) \ 100
        inTab(2) = Mid(sender.name, 4, 3) Mod 100

        ' Rows 1–12 of column 1 get the lookup panel, placed 10 pixels below the top of the next
        ' row's field; any other field hides it.
        If inTab(1) = 1 And inTab(2) < 13 Then
            PanelSPR.Top = Pole(1, inTab(2) + 1).Top + 10
            PanelSPR.Visible = True
            PanelSPR.BringToFront()
        Else
            PanelSPR.Visible = False
        End If


    End Sub

    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As EventArgs)
        Filler(sender)
    End Sub

    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub


    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick

        If lstSPR.SelectedIndex > -1 Then

            ' Only the text before the first space of the picked item is copied, so each item must
            ' start with a code followed by a space.
            Pole(inTab(1), inTab(2)).Text = Microsoft.VisualBasic.Left(lstSPR.Text, InStr(lstSPR.Text, " ") - 1)
            ' The flags are set before Filler runs because Filler recomputes only when poleChange
            ' is True, and the Focus call that follows clears it again through txt_GotFocus.
            poleChange = True
            FieldChanged = True
            Filler(Pole(inTab(1), inTab(2)))
            Pole(inTab(1), inTab(2)).Focus()
            ' The panel is hidden after Focus because txt_GotFocus shows it again for column 1
            ' rows.
            PanelSPR.Visible = False

        End If
    End Sub

    Private Sub lblSPR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseDown
        '-Определяем, была ли нажата кнопка мыши
        If e.Button = Windows.Forms.MouseButtons.Left Then
            '-Присваиваем глобальной переменной МоvePanel значение TRUE
            MovePanel = True
            '-Меняем вид курсора
            Me.Cursor = Cursors.SizeAll
            '-Определяем координаты курсора мыши
            LocationCursorStart = Cursor.Position
            '-Определяем координаты панели
            LocationPanelStart = Me.PanelSPR.Location
        End If

    End Sub

    Private Sub lblSPR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseMove
        '-Проверяем значение на TRUE
        If MovePanel = True Then
            '-Высчитываем смещение координат
            LocationCursorOffset = Cursor.Position - LocationCursorStart
            ' Resetting the start point means each move adds only the change since the last event;
            ' e.g. a cursor move from (100,50) to (104,48) shifts the panel by (4,-2).
            LocationCursorStart = Cursor.Position
            '-Перемещаем панель
            PanelSPR.Location += LocationCursorOffset
        End If


    End Sub

    ''' <summary>
    ''' The drag ends on the release of any button.
    ''' </summary>
    Private Sub lblSPR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSPR.MouseUp
        '-Возвращаем курсор в первоначальное значение
        Me.Cursor = Cursors.Default
        '-Присваиваем глобальной переменной значение FALSE
        MovePanel = False

    End Sub

    Private Sub Filler(ByVal sender As Object, Optional ByVal Errs As Boolean = True)
        Dim row As Integer
        Dim col As Integer
        Dim mzp As Decimal

        ' The column is the fourth character of the name and the row is the fifth and sixth, e.g.
        ' ctl617 gives column 6, row 17.
        col = CInt(num(Mid(sender.name, 4, 1), 2))
        row = CInt(num(Mid(sender.name, 5, 2), 2))

        ' This runs on every call, so fields tied to an unchecked box are blanked even when
        ' nothing changed; ch01 covers ctl601, ctl602, ctl617 and ctl618.
        If ch01.Checked = False Then
            ctl601.Text = ""
            ctl602.Text = ""
            ctl617.Text = ""
            ctl618.Text = ""
        End If
        If ch02.Checked = False Then
            ctl603.Text = ""
            ctl604.Text = ""
        End If
        If ch03.Checked = False Then
            ctl605.Text = ""
            ctl606.Text = ""
        End If
        If ch04.Checked = False Then
            ctl607.Text = ""
            ctl608.Text = ""
        End If
        If ch05.Checked = False Then
            ctl609.Text = ""
        End If

        ' Recalculation happens only after an edit, and never for row 13.
        If poleChange = True And row <> 13 Then
            If col < 6 Then
                ' mzp is the row's cap: after 2017 it is 15 times mzpM, so 1000 gives 15000;
                ' otherwise it is mpmM times 25 from 2016 or times 17 before. In column 6 it stays
                ' at zero.
                If YR > 2017 Then
                    mzp = (mzpM(row)) * 15
                Else
                    mzp = (mpmM(row)) * IIf(YR > 2015, 25, 17)
                End If
            End If
            ' Column 6 is processed even when empty, so clearing a date also clears the month
            ' codes it set.
            If sender.text <> "" Or col = 6 Then
                If col = 1 Then
                    Pole(4, row).Text = CStr(num(22, 2))
                    ' Code 6 fills column 2 with the row's mzpM and any other code fills it with
                    ' 0; the call with Errs False then derives column 3 from that value.
                    If Pole(col, row).Text = "6" Then
                        Pole(2, row).Text = CStr(mzpM(row))
                    Else
                        Pole(2, row).Text = CStr(0)
                    End If
                    Filler(Pole(2, row), False)

                ElseIf col < 6 Then
                    sender.text = to_num(sender.text, 2)
                ElseIf (row < 10 Or row > 16) Then
                    ' Dates are rewritten as dd.MM.yyyy and anything that is not a date is
                    ' emptied; rows 10–16 of column 6 skip this whole block.
                    If IsDate(sender.text) Then
                        Dim D0 As Date
                        D0 = CDate(sender.text)
                        sender.text = D0.ToString("dd.MM.yyyy")
                    Else
                        sender.text = ""
                    End If
                    ' The column 1 codes for all 12 months are rebuilt from scratch out of the
                    ' date pairs below.
                    For i As Integer = 1 To 12
                        Pole(1, i).Text = ""
                    Next

                    ' Each start/end pair marks the months from start through end with a code, and
                    ' an empty end means December; e.g. a start of 15.03 with no end gives code 5
                    ' to months 3–12. An end month earlier than the start month marks nothing.
                    If Pole(6, 1).Text <> "" Then
                        Dim D1 As DateTime = CDate(Pole(6, 1).Text)
                        Dim h1, h2 As Integer
                        h1 = D1.Month
                        If Pole(6, 2).Text <> "" Then
                            Dim D2 As DateTime = CDate(Pole(6, 2).Text)
                            h2 = D2.Month
                        Else
                            h2 = 12
                        End If
                        For i1 As Integer = h1 To h2
                            Pole(1, i1).Text = "5"
                        Next
                    End If

                    If Pole(6, 17).Text <> "" Then
                        Dim D1 As DateTime = CDate(Pole(6, 17).Text)
                        Dim h1, h2 As Integer
                        h1 = D1.Month
                        If Pole(6, 18).Text <> "" Then
                            Dim D2 As DateTime = CDate(Pole(6, 18).Text)
                            h2 = D2.Month
                        Else
                            h2 = 12
                        End If
                        For i1 As Integer = h1 To h2
                            Pole(1, i1).Text = "5"
                        Next
                    End If


                    ' The pairs are applied in order, so where ranges overlap the later code wins,
                    ' and code 4 from rows 7/8 overrides all others.
                    If Pole(6, 3).Text <> "" Then
                        Dim D1 As DateTime = CDate(Pole(6, 3).Text)
                        Dim h1, h2 As Integer
                        h1 = D1.Month
                        If Pole(6, 4).Text <> "" Then
                            Dim D2 As DateTime = CDate(Pole(6, 4).Text)
                            h2 = D2.Month
                        Else
                            h2 = 12
                        End If
                        For i1 As Integer = h1 To h2
                            Pole(1, i1).Text = "6"
                        Next
                    End If

                    If Pole(6, 5).Text <> "" Then
                        Dim D1 As DateTime = CDate(Pole(6, 5).Text)
                        Dim h1, h2 As Integer
                        h1 = D1.Month
                        If Pole(6, 6).Text <> "" Then
                            Dim D2 As DateTime = CDate(Pole(6, 6).Text)
                            h2 = D2.Month
                        Else
                            h2 = 12
                        End If
                        For i1 As Integer = h1 To h2
                            Pole(1, i1).Text = "9"
                        Next
                    End If

                    If Pole(6, 7).Text <> "" Then
                        Dim D1 As DateTime = CDate(Pole(6, 7).Text)
                        Dim h1, h2 As Integer
                        h1 = D1.Month
                        If Pole(6, 8).Text <> "" Then
                            Dim D2 As DateTime = CDate(Pole(6, 8).Text)
                            h2 = D2.Month
                        Else
                            h2 = 12
                        End If
                        For i1 As Integer = h1 To h2
                            Pole(1, i1).Text = "4"
                        Next
                    End If


                    ' Each month row is then recomputed; an empty code clears that row's columns
                    ' 1–5 through the empty-text branch.
                    For i2 As Integer = 1 To 12
                        Filler(Pole(1, i2), False)
                    Next

                End If
                If col = 2 And row < 13 Then
                    Dim mz As Decimal
                    mz = num(Pole(col, row).Text, 2)
                    ' Column 3 becomes column 2 held between mzpM and mzp: with 1000 and 15000,
                    ' 500 gives 1000, 20000 gives 15000 and 8000 stays. Zero or less gives mzpM
                    ' after 2016 or for code 6, and 0 otherwise.
                    If (mz < mzpM(row)) And (mz > 0) Then
                        Pole(3, row).Text = to_num(mzpM(row), 2)
                    ElseIf mz > mzp Then
                        Pole(3, row).Text = to_num(mzp, 2)
                    ElseIf mz <= 0 Then
                        If YR > 2016 Or num(Pole(1, row).Text, 2) = 6 Then
                            Pole(3, row).Text = to_num(mzpM(row), 2)
                        Else
                            Pole(3, row).Text = to_num(0, 2)
                        End If
                    Else
                        Pole(3, row).Text = to_num(mz, 2)
                    End If
                    ' An empty column 2 empties column 3, whatever the bounds gave.
                    If Pole(2, row).Text = "" Then Pole(3, row).Text = ""
                End If

                ' An edit to column 3 is checked against column 2 and against the same bounds.
                If col = 3 And row < 13 Then
                    Dim mz, az As Decimal
                    mz = num(Pole(2, row).Text, 2)
                    az = num(Pole(3, row).Text, 2)
                    ' Column 3 never goes above the cap, and it is set to the cap whenever column
                    ' 2 is above it.
                    If az > mzp Then
                        Pole(3, row).Text = to_num(mzp, 2)
                    ElseIf mz > mzp Then
                        Pole(3, row).Text = to_num(mzp, 2)
                    Else
                        ' Column 3 may not fall below a column 2 value that is above the floor.
                        If mz > mzpM(row) And az < mz Then
                            Pole(3, row).Text = to_num(mz, 2)
                        ElseIf mz <= 0 Then
                            If YR > 2016 Then
                                If (az < mzpM(row)) Then
                                    ' In 2017 a code 6 row holding exactly 1600 is left as it is;
                                    ' in every other case a value under the floor is raised to
                                    ' mzpM.
                                    If (YR = 2017) AndAlso num(Pole(1, row).Text, 2) = 6 AndAlso num(Pole(3, row).Text, 2) = 1600 Then
                                    Else
                                        Pole(3, row).Text = to_num(mzpM(row), 2)
                                    End If
                                End If
                            Else
                                ' Up to 2016, with no column 2 value, a positive value under the
                                ' floor is raised to it, a value of zero or less becomes 0, and
                                ' anything else stays.
                                If az > 0 And az < mzpM(row) Then
                                    Pole(3, row).Text = to_num(mzpM(row), 2)
                                ElseIf az <= 0 Then
                                    Pole(3, row).Text = to_num(0, 2)
                                End If
                            End If
                        ElseIf mz < mzpM(row) And mz > 0 And az < mzpM(row) And YR > 2015 Then
                            Pole(3, row).Text = to_num(mzpM(row), 2)
                        Else
                            Pole(3, row).Text = to_num(az, 2)
                        End If
                    End If
                End If
            ElseIf sender.text = "" Then
                ' Emptying a column 1 code clears all five columns of that row.
                If col = 1 Then
                    Pole(1, row).Text = ""
                    Pole(2, row).Text = ""
                    Pole(3, row).Text = ""
                    Pole(4, row).Text = ""
                    Pole(5, row).Text = ""
                End If
            End If
            ' Itog runs after every recalculation, including each recursive one.
            Itog()
        End If


        ' Only top-level calls pass Errs True, so recursive calls skip this pass; it calls Errors
        ' for codes 101–112 through 501–512 and for 601–609, and then once more for the field that
        ' triggered the call.
        If Errs = True Then
            For c As Integer = 1 To 6
                For i As Object = 1 To IIf(c = 6, 9, 12) Step 1
                    Errors(c * 100 + i)
                Next
            Next
            Errors(col * 100 + row)

        End If
    End Sub

End Class
