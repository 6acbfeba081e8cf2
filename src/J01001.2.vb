' Drives an income-declaration entry form whose text boxes, named txt plus a two-digit row and a
' one-digit column, are gathered at load into the Pole grid so handlers can address a cell by row
' and column. Typing in a cell sets poleChange and FieldChanged, and leaving it runs Filler, which
' normalises the value, fills dependent cells, recolours through Errors and recalculates through
' Itog. Enter and Tab walk across a row and then to the next row's first cell. Errors also
' supplies the status-bar hint shown on focus, checking activity codes against the d_kved table.
' Unsaved changes are offered for saving on close, and disposal refreshes and shows Form2 again.
Partial Public Class J01001
    Inherits System.Windows.Forms.Form

    Private Sub FormZv_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' FieldSave(False) runs only when the dialog returns 1; any other answer closes
            ' without saving.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then FieldSave(False)
        End If
    End Sub

    Private Sub FormZv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReDim Pole(90, 30)
        Me.Icon = Form1.Icon
        Me.Text = System.Windows.Forms.Application.ProductName & " " & System.Windows.Forms.Application.ProductVersion & " - Декларація про доходи (" & MN & "'" & YR & ")"
        ' In the single-line If, both the height reduction and hiding Gr5 belong to the Else
        ' branch, so the form shrinks only when Gr5 is hidden.
        If TP = 3 Then Gr5.Visible = True Else Me.Height -= 75 * Siz : Gr5.Visible = False
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        Dim i, j, n1, n2 As Integer
        For j = 0 To Me.Controls.Count
            If Microsoft.VisualBasic.Left(Me.Controls(j).Name, 2) = "Gr" Then
                For i = 0 To Me.Controls(j).Controls.Count
                    If Microsoft.VisualBasic.Left(Me.Controls(j).Controls(i).Name, 3) = "txt" Then
                        ' Name characters 4-5 give the row and the last character gives the
                        ' column, so txt161 is stored at Pole(16, 1).
                        n1 = Mid(Me.Controls(j).Controls(i).Name, 4, 2)
                        n2 = Microsoft.VisualBasic.Right(Me.Controls(j).Controls(i).Name, 1)
                        Pole(n1, n2) = Me.Controls(j).Controls(i)
                        AddHandler Pole(n1, n2).LostFocus, AddressOf txt_LostFocus
                        AddHandler Pole(n1, n2).GotFocus, AddressOf txt_GotFocus
                        AddHandler Pole(n1, n2).KeyDown, AddressOf txt_KeyDown
                    End If
                Next
            End If
        Next
        Loading()
        cmbTabl.SelectedIndex = 0
        If cOPF <> 910 And cOPF <> 81 Then txt004.Enabled = False
        ' Reset after Loading fills the cells, so loaded values do not count as unsaved edits.
        FieldChanged = False
    End Sub

    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True 'Отмена Enter
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            ' Finds the last column of the sender's row. If the row's second digit is above 5, the
            ' last column is 4 for rows 06-09 and 5 for rows 16-19. Otherwise it is 6. For
            ' example, txt165 is last in row 16, and txt034 is not last in row 03.
            If Microsoft.VisualBasic.Right(sender.name, 1) = IIf(num(Mid(sender.name, 5, 1), 2) > 5, IIf(num(Mid(sender.name, 4, 1), 2) = 0, 4, 5), 6) Then
                ' From the last cell of row 00, focus goes to Pole(0, 7). From the last cell of
                ' any other row, it goes to column 1 of the next row.
                If num(Mid(sender.name, 4, 2), 2) = 0 Then Pole(0, 7).Focus() Else Pole(Mid(sender.name, 4, 2) + 1, 1).Focus()
            Else
                Pole(Mid(sender.name, 4, 2), Microsoft.VisualBasic.Right(sender.name, 1) + 1).Focus()
            End If
        Else
            ' Any key other than Enter or Tab counts as an edit. This makes Filler act on the cell
            ' when focus leaves it.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        poleChange = False
        ' The last three name characters form row*10+column. For example, txt161 gives 161, which
        ' Errors splits into row 16 and column 1.
        ToolStripStatusLabel1.Text = Errors(Microsoft.VisualBasic.Right(sender.name, 3))
    End Sub

    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender, e)
    End Sub

    Private Sub Filler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The same row*10+column split as in Errors, taken from name characters 4-6.
        Dim n1 As Integer = CLng(Mid(sender.name, 4, 3)) \ 10
        Dim n2 As Integer = Mid(sender.name, 4, 3) Mod 10
        If poleChange Then
            If sender.text <> "" Then
                If n1 < 6 Then
                    ' In rows 00-05, column 1 keeps its text with commas turned into periods, and
                    ' columns 2-6 are formatted as two-decimal numbers.
                    If n2 = 1 Then sender.text = Replace(sender.text, ",", ".") Else If n2 < 7 Then sender.text = to_num(sender.text, 2)
                ElseIf n1 < 11 Then
                    ' In rows 06-10, column 1 is reset to 1 outside 0..6, column 3 becomes a whole
                    ' year forced to YR outside 1901..YR, and column 4 keeps only 1.
                    If n2 = 1 And (num(Pole(n1, n2).Text, 2) < 0 Or num(Pole(n1, n2).Text, 2) > 6) Then Pole(n1, n2).Text = 1
                    If n2 = 3 Then Pole(n1, n2).Text = num(Pole(n1, n2).Text, 0)
                    If n2 = 3 And (num(Pole(n1, n2).Text, 2) < 1901 Or num(Pole(n1, n2).Text, 2) > YR) Then Pole(n1, n2).Text = YR
                    If n2 = 4 And num(Pole(n1, n2).Text, 2) <> 1 Then Pole(n1, n2).Text = ""
                ElseIf n1 < 15 Then
                    ' Rows 11-14 follow the same pattern: column 1 is allowed 0..7, column 5 is
                    ' allowed 0..1, columns 4 and 5 use four decimals, and column 6 keeps only 1.
                    If n2 = 1 And (num(Pole(n1, n2).Text, 2) < 0 Or num(Pole(n1, n2).Text, 2) > 7) Then Pole(n1, n2).Text = 1
                    If n2 = 3 Then Pole(n1, n2).Text = num(Pole(n1, n2).Text, 0)
                    If n2 = 3 And (num(Pole(n1, n2).Text, 2) < 1901 Or num(Pole(n1, n2).Text, 2) > YR) Then Pole(n1, n2).Text = YR
                    If n2 = 4 Then Pole(n1, n2).Text = to_num(Pole(n1, n2).Text, 4)
                    If n2 = 5 And (num(Pole(n1, n2).Text, 2) < 0 Or num(Pole(n1, n2).Text, 2) > 1) Then Pole(n1, n2).Text = 1
                    If n2 = 5 Then Pole(n1, n2).Text = to_num(Pole(n1, n2).Text, 4)
                    If n2 = 6 And num(Pole(n1, n2).Text, 2) <> 1 Then Pole(n1, n2).Text = ""
                ElseIf n1 < 21 Then
                    ' In rows 15-20, a row whose column 1 is not positive is cleared entirely.
                    If num(Pole(n1, 1).Text, 2) > 0 Then
                        Pole(n1, n2).Text = to_num(Pole(n1, n2).Text, 2)
                        If n2 = 1 Then
                            If n1 = 16 Then
                                ' Row 16 takes 18% (15% when YR is 2015 or earlier) and 1.5% of
                                ' column 1 into columns 2-3, while the other rows put them into
                                ' columns 4-5. For example, 1000 with YR 2016 gives 180.00 and
                                ' 15.00.
                                Pole(n1, 2).Text = to_num(num(Pole(n1, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15), 2)
                                Pole(n1, 3).Text = to_num(num(Pole(n1, 1).Text, 2) * 0.015, 2)
                                Pole(n1, 4).Text = ""
                                Pole(n1, 5).Text = ""
                            Else
                                Pole(n1, 2).Text = ""
                                Pole(n1, 3).Text = ""
                                Pole(n1, 4).Text = to_num(num(Pole(n1, 1).Text, 2) * IIf(YR > 2015, 0.18, 0.15), 2)
                                Pole(n1, 5).Text = to_num(num(Pole(n1, 1).Text, 2) * 0.015, 2)
                            End If
                        End If
                        ' A value typed in column 2 or 3 blanks column 4 or 5 of the same row, so
                        ' only one side of each pair stays filled.
                        If n2 = 2 And Pole(n1, 2).Text <> "" Then Pole(n1, 4).Text = ""
                        If n2 = 3 And Pole(n1, 3).Text <> "" Then Pole(n1, 5).Text = ""
                        Pole(1, 5).Text = ""
                    Else
                        For i As Integer = 1 To 5
                            Pole(n1, i).Text = ""
                        Next
                    End If
                Else
                    For i As Integer = 1 To 6
                        Pole(n1, i).Text = to_num(Pole(n1, i).Text, 2)
                    Next i
                End If
                ' Called only for its recolouring; the returned hint text is discarded.
                Errors(n1 * 10 + n2)
            End If
            ' Runs whenever the cell was edited, even if it was left empty. In row 21, only
            ' columns 1 and 4 trigger it.
            If (n1 <> 21) Or ((n1 = 21) And ((n2 = 1) Or (n2 = 4))) Then
                Itog()
            End If
        End If
    End Sub

    Public Function Errors(ByVal SNDRName As Integer) As String
        Dim sNDR As String = ""
        Dim n1 As Integer = SNDRName \ 10
        Dim n2 As Integer = SNDRName Mod 10
        Dim SS As String = Pole(n1, n2).Text

        ToolStripStatusLabel1.ForeColor = Color.Green

        ' Rows 01-04, columns 1-5: colours are reset first and the code check runs only when
        ' column 1 of the row is not empty.
        If (n1 > 0 And n1 < 5) And n2 < 6 Then
            Pole(n1, n2).BackColor = Color.White
            Pole(n1, n2).ForeColor = Color.Black
            If Len(Pole(n1, 1).Text) > 0 Then
                Select Case n2
                    Case 1
                        '______ Контроль вида КВЭД _____________________________________
                        comZvit = New System.Data.OleDb.OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
                        ' Codes are stored in d_kved with a leading underscore, so the typed code
                        ' is prefixed before lookup.
                        comZvit.Parameters.AddWithValue("@KOD", "_" & Pole(n1, n2).Text)
                        readZvit = comZvit.ExecuteReader
                        If Not readZvit.HasRows Then
                            Pole(n1, n2).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                            sNDR = Pole(n1, n2).Text & " - КВЕД відсутній у довіднику!"
                        Else
                            Dim dr As System.Data.Common.DbDataRecord
                            For Each dr In readZvit
                                ' The hint shows the code with the first 66 characters of the NU
                                ' column from the matching row.
                                sNDR = Pole(n1, n2).Text & " - " & Microsoft.VisualBasic.Left(dr("NU"), 66) & "..."
                            Next
                        End If
                        readZvit.Close()
                End Select
            End If
        End If
        If (n1 > 5 And n1 < 15) Then
            Pole(n1, n2).BackColor = Color.White
            Pole(n1, n2).ForeColor = Color.Black
            If Len(Pole(n1, 1).Text) > 0 Then
                Select Case n2
                    Case 1
                        '______ Контроль полей "Соответствие установленному перечню" _____
                        If Not IsNumeric(Pole(n1, n2).Text) Then
                            Pole(n1, n2).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                        ElseIf num(Pole(n1, n2).Text, 2) > 7 Or num(Pole(n1, n2).Text, 2) < 1 Then
                            Pole(n1, n2).BackColor = Color.Yellow
                            ToolStripStatusLabel1.ForeColor = Color.Red
                        End If
                End Select
            End If
        End If
        ' Checked on every call, so an invalid month count in Pole(0, 1) replaces any other
        ' message for any cell.
        If num(Pole(0, 1).Text, 2) > 12 Or num(Pole(0, 1).Text, 2) < 1 Then
            Pole(0, 1).BackColor = Color.Yellow
            sNDR = "Кількість місяців одержання доходу від 1 до 12"
        Else
            Pole(0, 1).BackColor = Color.White
        End If
        ' With no error or lookup text, the cell's Tag serves as its hint.
        If sNDR = "" Then sNDR = Pole(n1, n2).Tag
        Return sNDR
    End Function

End Class
