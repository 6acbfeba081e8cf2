' Loads a saved tax return into this form, lets the user edit it, and decides which extra tab
' pages to show. Form_Load sizes the shared pole array, and Loading fills it with input controls
' indexed by TabIndex. Loading then writes the ZV rows into those controls and attaches the focus
' and key handlers. Addons runs last because it reads pole values to add or remove tab pages. Key
' presses set FieldChanged, and the closing handler checks that flag before offering to save.
Imports System.Data.OleDb
Partial Public Class J0108104
    Inherits System.Windows.Forms.Form

    Private Sub Form_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' When the form is disposed, Form2 refreshes its list and is shown again.
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub J0108104_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a return value of 1 from mBox calls FieldSave. Any other answer closes the form
        ' without saving, because the close is never cancelled here.
        If FieldChanged Then
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then
                Call FieldSave(False)
            End If
        End If
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація з податку на прибуток підприємства" & " (" & YR & ")"
        ' Once this handler is active, an error inside Loading ends Loading early, and execution
        ' resumes at the Addons call.
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Longer text is cut so that the label holds at most 77 characters: 74 characters plus
        ' "...".
        If Len(lblTin.Text) > 77 Then lblTin.Text = Strings.Left(lblTin.Text, 74) & "..."
        ' This default is overwritten when a saved ROW 0 supplies p6.
        If YR = Year(Now) Then chkLIQ.Checked = True

        ' FieldSave writes eight rows of 30 fields, pole(1) to pole(240).
        ReDim pole(240)
        Call Loading()
        Call Addons()
    End Sub

    Sub Loading()
        Dim n As Integer
        For k As Integer = 0 To Me.TabControl1.TabCount - 1
            For m As Integer = 0 To Me.TabControl1.TabPages(k).Controls.Count - 1
                ' Mid is 1-based, so the second test checks characters 4 to 7 of the name. Each
                ' control's TabIndex must be unique and no larger than 240, or it overwrites
                ' another slot or falls outside pole.
                If Mid(Me.TabControl1.TabPages(k).Controls(m).Name, 1, 2) = "R0" Or Mid(Me.TabControl1.TabPages(k).Controls(m).Name, 4, 4) = "XXXX" Then
                    n = Me.TabControl1.TabPages(k).Controls(m).TabIndex
                    pole(n) = Me.TabControl1.TabPages(k).Controls(m)
                    AddHandler pole(n).LostFocus, AddressOf Me.txt_LostFocus
                    AddHandler pole(n).GotFocus, AddressOf Me.txt_GotFocus
                    AddHandler pole(n).KeyDown, AddressOf Me.txt_KeyDown
                End If
            Next
        Next
        For m As Integer = 0 To Me.gbVP.Controls.Count - 1
            If Strings.Left(Me.gbVP.Controls(m).Name, 2) = "R0" Then
                n = Me.gbVP.Controls(m).TabIndex
                pole(n) = Me.gbVP.Controls(m)
                ' The control is renamed to the last 8 characters of its original name.
                pole(n).Name = Strings.Right(Me.gbVP.Controls(m).Name, 8)
                AddHandler pole(n).LostFocus, AddressOf Me.txt_LostFocus
                AddHandler pole(n).GotFocus, AddressOf Me.txt_GotFocus
                AddHandler pole(n).KeyDown, AddressOf Me.txt_KeyDown
            End If
        Next

        ' Rows come back in descending ROW order, so ROW 0 is applied last. Its p6 therefore wins
        ' over the current-year default for chkLIQ.
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=? ORDER BY ROW DESC;", dbZvit)
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader()
        If readZvit.HasRows Then
            For Each row As System.Data.Common.DbDataRecord In readZvit
                If row.Item("ROW") = 0 Then
                    Me.chk1.Checked = row.Item("p1")
                    Me.chk2.Checked = row.Item("p2")
                    Me.chk3.Checked = row.Item("p3")
                    Me.chk4.Checked = row.Item("p4")
                    Me.chk5.Checked = row.Item("p5")
                    Me.chkLIQ.Checked = row.Item("p6")
                    Me.cmbTYP.SelectedIndex = row.Item("p7")
                    Me.chk6.Checked = row.Item("p8")
                    Me.chk7.Checked = row.Item("p9")

                    ' p21 to p30 are appended to whatever txtRish already holds, not assigned to
                    ' it.
                    For i As Integer = 21 To 30
                        txtRish.Text &= row.Item("p" & i)
                    Next
                Else
                    For i As Integer = 1 To 30
                        ' Field indices above 228 are skipped. For example, ROW 8 covers 211 to
                        ' 240, so only p1 to p18 land, in pole(211) to pole(228). ROW 3, p5 goes
                        ' to pole(65).
                        If i + (row.Item("ROW") - 1) * 30 <= 228 Then
                            ' For example, ROW 1, p30 fills pole(30).
                            Me.pole(i + (row.Item("ROW") - 1) * 30).Text = row.Item("p" & i)
                        End If
                    Next
                End If
            Next
        End If
        readZvit.Close()

        ' Set here before Filler(pole(1)) runs. txt_GotFocus clears it, and any key other than
        ' Enter or Tab sets it again.
        poleChange = True

        'перевірка на те що заповнений 4-й кввартал
        If MN = 4 Then
            ' YR is concatenated into the SQL, while TIN is passed as a parameter. ZVyear ends up
            ' True only when MN is 4 and no matching ZVREG row exists.
            comZvit = New OleDbCommand("SELECT * FROM ZVREG where TIN=? AND ZV=18 AND RIK=" & YR & " AND PERIOD<4;", dbZvit)
            comZvit.Parameters.AddWithValue("@TIN", TN)
            readZvit = comZvit.ExecuteReader()
            If readZvit.HasRows Then
                ZVyear = False
            Else
                ZVyear = True
            End If
            readZvit.Close()
        Else
            ZVyear = False
        End If

        Call Filler(pole(1))

        If TP = 3 Then gbVP.Enabled = True
    End Sub

    Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        ' SuppressKeyPress stops Enter from reaching KeyPress as a character.
        If e.KeyValue = Keys.Enter Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Enter Or e.KeyValue = Keys.Tab Then
            ' If the next slot is empty or out of range, On Error Resume Next skips the failing
            ' Focus call.
            pole(sender.tabindex + 1).Focus()
        Else
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(sender As Object, e As System.EventArgs)
        poleChange = False
        ' Shows the message that Errors returns for the control that just gained focus.
        lblError.Text = Errors(sender)
    End Sub

    Private Sub txt_LostFocus(sender As Object, e As System.EventArgs)
        Call Filler(sender)
    End Sub

    ''' <summary>
    ''' Removes every page from index Idx onward, then appends pages 2 to 9 in order for each
    ''' controlling field that is non-zero. With Idx = 1, only the first page survives the loop. For
    ''' example, pole(3) = 0 and pole(5) = 7 leave the first page and TabPage3.
    ''' </summary>
    Private Sub Addons(Optional ByVal Idx As Integer = 1)
        ' The upper bound is evaluated once, and each RemoveAt(Idx) shifts the later pages down,
        ' so every page from Idx onward is removed.
        For i As Integer = Idx To TabControl1.TabCount - 1
            TabControl1.TabPages.RemoveAt(Idx)
        Next

        ' TabPage2 is reconsidered only when Idx is below 2. Otherwise it keeps its current state.
        If Idx < 2 Then
            If num(pole(3).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage2) Then TabControl1.TabPages.Remove(TabPage2)
            Else
                If Not TabControl1.TabPages.Contains(TabPage2) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage2)
            End If
        End If
        If num(pole(5).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage3) Then TabControl1.TabPages.Remove(TabPage3)
        Else
            If Not TabControl1.TabPages.Contains(TabPage3) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage3)
        End If
        If num(pole(22).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage4) Then TabControl1.TabPages.Remove(TabPage4)
        Else
            If Not TabControl1.TabPages.Contains(TabPage4) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage4)
        End If
        If num(pole(26).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage5) Then TabControl1.TabPages.Remove(TabPage5)
        Else
            If Not TabControl1.TabPages.Contains(TabPage5) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage5)
        End If
        If num(pole(29).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage6) Then TabControl1.TabPages.Remove(TabPage6)
        Else
            If Not TabControl1.TabPages.Contains(TabPage6) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage6)
        End If
        ' Pages 7 to 9 are added only while TabPage2 is shown. Pages 8 and 9 need just one of
        ' their two fields to be non-zero.
        If TabControl1.TabPages.Contains(TabPage2) Then
            If num(pole(37).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage7) Then TabControl1.TabPages.Remove(TabPage7)
            Else
                If Not TabControl1.TabPages.Contains(TabPage7) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage7)
            End If
            If num(pole(66).Text, 2) = 0 And num(pole(67).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage8) Then TabControl1.TabPages.Remove(TabPage8)
            Else
                If Not TabControl1.TabPages.Contains(TabPage8) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage8)
            End If
            If num(pole(81).Text, 2) = 0 And num(pole(82).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage9) Then TabControl1.TabPages.Remove(TabPage9)
            Else
                If Not TabControl1.TabPages.Contains(TabPage9) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage9)
            End If
        End If
    End Sub
End Class
