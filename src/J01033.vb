''' <summary>
''' Edits and saves a single-tax declaration. Load maps the form's text boxes into the shared Pole
''' grid by their names and wires their focus and key handlers. Loading then fills the grid from the
''' registry, from the nearest earlier period's report and from any saved copy of this report, and
''' calls Itog. Itog derives the taxable splits and the tax into ZvTab, txt4gr99 and rows 8 and 9.
''' Each edited field re-runs Itog through Filler on focus loss, and FieldSave replaces the stored
''' ZV and ZVREG rows under a new GUIDzv suffix.
''' </summary>
Public Class J01033
    ''' <summary>
    ''' Index 1 holds the amount taxed at 3% and index 2 the amount taxed at 5%, both fed into Itog.
    ''' Index 0 holds the previous period's increase in Pole(9,2) over Pole(9,1), which Loading adds
    ''' to whichever of the two the saved rate index picks.
    ''' </summary>
    Dim t2t4(2) As Decimal
    ''' <summary>
    ''' One row per year from 2017, reached as row YR-2017, so five rows cover 2017 through 2021.
    ''' The columns are the thresholds that Itog compares against row 4 column 2, rows 4 columns 2
    ''' and 4 together, and those two plus Pole(9,2).
    ''' </summary>
    Dim LimitEP(,) As Object = {{300000, 1500000, 5000000}, _
                                {300000, 1500000, 5000000}, _
                                {300000, 1500000, 5000000}, _
                                {300000, 1500000, 5000000}, _
                                {300000, 1500000, 5000000}}
    ''' <summary>
    ''' Scratch totals rebuilt by each Itog call. Indices 1 to 7 are split amounts, 8 their sum, 9
    ''' to 11 the tax on them and 12 the total tax.
    ''' </summary>
    Dim ZvTab(30) As Decimal

    Private Sub FormZv3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Disposed
        ' Returns control to Form2 and refreshes its list once this form is gone.
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only prompts when a key was typed in a field or a checkbox changed amounts since the
        ' last load or save; a return of 1 from mBox saves.
        If FieldChanged Then
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then
                FieldSave()
            End If
        End If
    End Sub


    Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Shown
        ' Pole is filled in Load, so the first field can be focused only once the form is shown.
        Pole(1, 1).Focus()
    End Sub

    Private Sub FormZv3_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Dim n, m As Integer
        ' The grid is sized 0..9 by 0..9. Row and column come from digits in each box's name, so
        ' any name whose digits exceed 9 would not fit.
        ReDim Pole(9, 9)

        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Єдиний податок (" & MN & "'" & YR & ")"
        ' Only TP 3 shows Gr5, so the form grows and the four buttons move down to stay below it.
        If TP = 3 Then
            Me.Height = Me.Height + 75 * Siz
            Button1.Top = Me.Height - 80 * Siz
            Button2.Top = Me.Height - 80 * Siz
            Button3.Top = Me.Height - 80 * Siz
            Button4.Top = Me.Height - 80 * Siz
            Gr5.Visible = True
        End If
        'додавання елементів в масив
        On Error Resume Next

        ' The TIN label comes from Form1's register list when FZVIT is set, otherwise from Form3's
        ' list.
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))

        For n = 0 To Me.Controls.Count
            If Strings.Left(Me.Controls(n).Name, 2) = "Gr" Then
                For m = 0 To Me.Controls(n).Controls.Count
                    If Strings.Left(Me.Controls(n).Controls(m).Name, 3) = "txt" Then
                        Dim i, j As Integer
                        ' Row index is the character at position 7 of the name and column is the
                        ' last character. For example, txt4gr93 gives i = 9 and j = 3, so that box
                        ' becomes Pole(9,3).
                        i = Mid(Me.Controls(n).Controls(m).Name, 7, Len(Me.Controls(n).Controls(m).Name) - 7)
                        j = Strings.Right(Me.Controls(n).Controls(m).Name, 1)
                        Pole(i, j) = Me.Controls(n).Controls(m)
                        '**********************************************************************************
                        ' редагована форма
                        '**********************************************************************************
                        If i = 2 Or i = 3 Or i = 6 Or i = 7 Then
                            If YR > 2015 Or (YR = 2015 And MN = 4 And Year(DReg) > 2015) Then
                                Pole(i, j).Enabled = False
                            End If
                        End If
                        AddHandler Pole(i, j).LostFocus, AddressOf txt_LostFocus
                        AddHandler Pole(i, j).GotFocus, AddressOf txt_GotFocus

                        AddHandler Pole(i, j).KeyDown, AddressOf txt_KeyDown
                    End If
                Next
            End If
        Next
        ' txt3gr90 is assigned to column 0 of row 9 by hand and given the same three handlers as
        ' the grid boxes.
        Pole(9, 0) = txt3gr90

        If MN = 1 Then
            ' In the first period there is no earlier amount to carry, so Pole(9,3) stays
            ' read-only.
            Me.txt4gr93.ReadOnly = True
        End If
        AddHandler Pole(9, 0).LostFocus, AddressOf txt_LostFocus
        AddHandler Pole(9, 0).GotFocus, AddressOf txt_GotFocus
        AddHandler Pole(9, 0).KeyDown, AddressOf txt_KeyDown
        ' Setting the index raises SelectedIndexChanged, so Itog runs once here before any data is
        ' loaded.
        cmbStavka.SelectedIndex = 0
        Loading()
        '***********************************************************************************
        cmbKVED.Items.Clear()

        n = 1
        ' sKVED is read from index 1 until the first empty code. The combo gets one "code  name"
        ' item per entry and the first item is selected.
        Do Until sKVED(n, 1) = ""
            cmbKVED.Items.Add(sKVED(n, 1) & "  " & sKVED(n, 2))
            n = n + 1
        Loop
        cmbKVED.SelectedIndex = 0


        ' Loading and the handlers it triggers may set the flag, so it is cleared to make a
        ' freshly opened report count as unchanged.
        FieldChanged = False
        '***************
        If YR = 2015 Then
            ' For 2015 the digit 5 in the group 3 caption becomes 4, matching the 0.04 rate Itog
            ' applies in that year.
            Gr3.Text = Replace(Gr3.Text, "5", "4")
        End If
    End Sub

    Public Sub txt_KeyDown(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next

        ' Enter is suppressed so the text box does not act on it; it is then treated like Tab for
        ' moving to the next field.
        If e.KeyValue = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            ' Column 4 is the last column of a row, so focus jumps to another row. Rows 7, 4, 8
            ' and 9 have fixed targets, and row 9 goes to Pole(8,1) only when Gr5 is visible.
            If Strings.Right(sender.name, 1) = 4 Then
                If Mid(sender.name, 7, 1) = 7 Then
                    Pole(4, 3).Focus()
                ElseIf Mid(sender.name, 7, 1) = 4 Then
                    Pole(9, 2).Focus()
                ElseIf Mid(sender.name, 7, 1) = 8 Then
                    Pole(9, 0).Focus()
                ElseIf Mid(sender.name, 7, 1) = 9 Then
                    If TP = 3 Then
                        Pole(8, 1).Focus()
                    Else
                        Pole(9, 0).Focus()
                    End If
                ElseIf (YR > 2015) Or (YR = 2015 And MN = 4 And Year(DReg) > 2015) Then
                    If Mid(sender.name, 7, 1) = 1 Then
                        Pole(4, 2).Focus()
                    ElseIf Mid(sender.name, 7, 1) = 5 Then
                        Pole(4, 4).Focus()
                    Else
                        Pole(Mid(sender.name, 7, 1) + 1, 1).Focus()
                    End If
                Else
                    Pole(Mid(sender.name, 7, 1) + 1, 1).Focus()
                End If
            Else
                ' Inside a row focus moves one column right, except that row 4 column 2 leads to
                ' Pole(5,1).
                If Strings.Right(sender.name, 1) = 2 Then
                    If Mid(sender.name, 7, 1) = 4 Then
                        Pole(5, 1).Focus()
                    Else
                        Pole(Mid(sender.name, 7, 1), Strings.Right(sender.name, 1) + 1).Focus()
                    End If
                Else
                    Pole(Mid(sender.name, 7, 1), Strings.Right(sender.name, 1) + 1).Focus()
                End If
            End If
        Else
            ' Any other key marks the field as edited, so the next focus loss runs Filler's
            ' recalculation and closing will prompt to save.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Cleared on entry so that leaving a field without typing does not reformat it or
        ' recalculate.
        poleChange = False
        ToolStripStatusLabel1.Text = sender.tag
    End Sub

    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender, e)
    End Sub

    Private Sub Filler(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Empty text and "-" are left untouched. Column 0 (txt3gr90) keeps its raw text, while
        ' every other column is reformatted through to_num with 2 decimals.
        If poleChange Then
            If (sender.text <> "") And _
               (sender.text <> "-") Then
                If Strings.Right(sender.name, 1) <> 0 Then sender.text = _
                  to_num(sender.text, 2)
                ' A value typed in row 1 or 5 is copied into the two rows below it in the same
                ' column, for example Pole(5,2) into Pole(6,2) and Pole(7,2). This is how the
                ' locked rows get their values.
                If Mid(sender.name, 7, 1) = 1 Or Mid(sender.name, 7, 1) = 5 Then

                    Pole(Mid(sender.name, 7, 1) + 1, Strings.Right(sender.name, 1)).text = _
                       Pole(Mid(sender.name, 7, 1), Strings.Right(sender.name, 1)).text

                    Pole(Mid(sender.name, 7, 1) + 2, Strings.Right(sender.name, 1)).text = _
                       Pole(Mid(sender.name, 7, 1), Strings.Right(sender.name, 1)).text
                End If
            End If
            ' txt5gr83 and txt5gr84 are Pole(8,3) and Pole(8,4), which Itog writes itself, so
            ' editing them does not trigger a recalculation.
            If sender.name <> "txt5gr83" _
            And sender.name <> "txt5gr84" Then
                Itog()
            End If
        End If
    End Sub

    Private Sub Itog()
        Dim i, j As Integer

        ZvTab = New Decimal(30) {}
        ' From 2017 each income is split at the LimitEP thresholds for the year. For example, with
        ' Pole(4,2) = 400000 against 300000, ZvTab(1) = 300000 and ZvTab(2) = 100000.
        If YR > 2016 Then
            If num(Pole(4, 2).text, 2) > LimitEP(YR - 2017, 0) Then
                ZvTab(2) = num(Pole(4, 2).text, 2) - LimitEP(YR - 2017, 0)
                ZvTab(1) = LimitEP(YR - 2017, 0)
            Else
                ZvTab(1) = num(Pole(4, 2).text, 2)
                ZvTab(2) = 0
            End If
            ' The group 2 threshold applies to rows 4 columns 2 and 4 together. Only the part of
            ' the column 4 income that pushes the sum over the limit goes to ZvTab(4).
            If (num(Pole(4, 2).text, 2) + _
            num(Pole(4, 4).text, 2)) > LimitEP(YR - 2017, 1) Then

                ZvTab(4) = (num(Pole(4, 2).text, 2) + num(Pole(4, 4).text, 2)) - _
                          LimitEP(YR - 2017, 1)
                ZvTab(3) = num(Pole(4, 4).text, 2) - ZvTab(4)
            Else
                ZvTab(3) = num(Pole(4, 4).text, 2)
                ZvTab(4) = 0
            End If
            ' The group 3 threshold counts all three incomes. Rate index 0 sends the period's row
            ' 9 increase plus t2t4(2) to the 5% amount ZvTab(6), and any other index sends it with
            ' t2t4(1) to the 3% amount ZvTab(5); the excess ZvTab(7) is taken out of that chosen
            ' amount.
            If (num(Pole(4, 2).text, 2) + _
                num(Pole(4, 4).text, 2) + _
                num(Pole(9, 2).text, 2)) > LimitEP(YR - 2017, 2) Then

                ZvTab(7) = (num(Pole(4, 2).text, 2) + _
                num(Pole(4, 4).text, 2) + _
                num(Pole(9, 2).text, 2)) - LimitEP(YR - 2017, 2)
                If cmbStavka.SelectedIndex = 0 Then
                    ZvTab(5) = num(t2t4(1), 2)
                    ZvTab(6) = (num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                    num(t2t4(2), 2)) - ZvTab(7)
                Else
                    ZvTab(5) = (num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                    num(t2t4(1), 2)) - ZvTab(7)
                    ZvTab(6) = num(t2t4(2), 2)
                End If
            Else

                If cmbStavka.SelectedIndex = 0 Then
                    ZvTab(5) = num(t2t4(1), 2)
                    ZvTab(6) = ((num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                    num(t2t4(2), 2)))
                Else
                    ZvTab(5) = (num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                    num(t2t4(1), 2))
                    ZvTab(6) = num(t2t4(2), 2)
                End If
                ZvTab(7) = 0
            End If
            For i = 1 To 7
                ZvTab(8) = ZvTab(8) + ZvTab(i)
            Next
            ' Every over-limit amount is taxed at 15%, the 3% amount at 3% and the 5% amount at
            ' 5%. For example, ZvTab(6) = 200000 gives ZvTab(11) = 10000.
            ZvTab(9) = num((ZvTab(2) + ZvTab(4) + ZvTab(7)) * 0.15, 2)
            ZvTab(10) = num(ZvTab(5) * 0.03, 2)
            ZvTab(11) = num(ZvTab(6) * 0.05, 2)
            ZvTab(12) = ZvTab(9) + ZvTab(10) + ZvTab(11)
            txt4gr99.Text = ZvTab(12)
        Else
            ' Before 2017 no limits are applied. The rates are 2% and 4% in 2015 and 3% and 5%
            ' otherwise.
            ZvTab(1) = num(Pole(4, 2).text, 2)
            ZvTab(3) = num(Pole(4, 4).text, 2)
            If cmbStavka.SelectedIndex = 0 Then
                ZvTab(5) = num(t2t4(1), 2)
                ZvTab(6) = (num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                num(t2t4(2), 2))
            Else
                ZvTab(5) = (num(Pole(9, 2).text, 2) - num(Pole(9, 1).text, 2) + _
                num(t2t4(1), 2))
                ZvTab(6) = num(t2t4(2), 2)
            End If
            ZvTab(8) = ZvTab(1) + ZvTab(3) + ZvTab(5) + ZvTab(6)
            ZvTab(10) = num(ZvTab(5) * IIf(YR = 2015, 0.02, 0.03), 2)
            ZvTab(11) = num(ZvTab(6) * IIf(YR = 2015, 0.04, 0.05), 2)
            ZvTab(12) = ZvTab(10) + ZvTab(11)
            txt4gr99.Text = ZvTab(12)

        End If
        ' Pole(9,4) is the total tax less the amount already declared in Pole(9,3).
        Pole(9, 4).Text = to_num(num(txt4gr99.Text, 2) - num(Pole(9, 3).text, 2), 2)
        ' For TP 3, any rise over the earlier figure in Pole(8,1) gets a 3% charge in Pole(8,3).
        ' Pole(8,4) gets Penia's value from a date one month plus 50 days after the first day of
        ' month MN*3: MN = 2 gives 1 June, then 1 July, then 20 August. A "-" in Pole(8,4) is left
        ' as it is, and a negative result becomes 0.
        If TP = 3 Then
            Pole(8, 2).Text = Pole(9, 4).Text
            If num(Pole(8, 2).Text, 2) > num(Pole(8, 1).Text, 2) Then
                Pole(8, 3).Text = to_num((num(Pole(8, 2).Text, 2) - num(Pole(8, 1).Text, 2)) * 0.03, 2)
                If Pole(8, 4).Text <> "-" Then _
                    Pole(8, 4).Text = Penia(DateAdd(DateInterval.Day, 50, DateAdd(DateInterval.Month, 1, DateSerial(YR, MN * 3, 1))), num(Pole(8, 2).Text, 2) - num(Pole(8, 1).Text, 2))
                If num(Pole(8, 4).Text, 2) < 0 Then Pole(8, 4).Text = to_num(0, 2)
            Else
                Pole(8, 3).Text = to_num(0, 2)
                Pole(8, 4).Text = to_num(0, 2)
            End If
        End If
    End Sub

    '******************************************************************************
    Public Sub Loading()
        ' Errors are skipped line by line, so a missing column or record leaves the affected
        ' fields as they were and filling goes on.
        On Error Resume Next
        Dim cGrupa As Integer
        Dim cPM, cStavka As Decimal
        Dim i, n, m As Integer

        If Not FZVIT Then
            On Error Resume Next

            ' If several MINZP rows match, the last one read sets mzp and cPM.
            comZvit = New OleDb.OleDbCommand("SELECT * FROM MINZP where MN=1 and YR=" & YR & ";", dbSpr)
            readZvit = comZvit.ExecuteReader()

            For Each r As Common.DbDataRecord In readZvit
                mzp = to_num(r("ZN"), 2)
                cPM = to_num(r("PM"), 2)
            Next
            readZvit.Close()
            'добираємо дані про групу та ставку ЄП з реєстру
            comRee = New OleDb.OleDbCommand("SELECT * FROM r21edpodat where tin='" & TN & "' AND " & _
                                    "DATA_K=(SELECT MAX(DATA_K) FROM r21edpodat WHERE TIN='" & TN & _
                                    "' AND DATA_SV<#01/01/" & YR + 1 & "#);", dbRee)
            readRee = comRee.ExecuteReader()
            For Each r As Common.DbDataRecord In readRee
                cGrupa = CInt(r("GRUP"))
                cStavka = to_num((r("STAVKA") * IIf((YR >= 2017 And cGrupa = 1), cPM, mzp)) / 100, 2)
            Next
            readRee.Close()
            ' The group box named after the registry group gets " [поточна]" appended to its
            ' caption.
            For i = 0 To Me.Controls.Count
                If Me.Controls(i).Name = "Gr" + CStr(cGrupa) Then
                    Me.Controls(i).Text = Me.Controls(i).Text + " [поточна]"
                End If
            Next
        End If
        '*************
        Pole(9, 3).Text = to_num(0, 2)
        '*************
        For n = (MN - 1) To 1 Step -1
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                        Mid(GUIDzv, 1, 10) & ZV & 3 & YR & n.ToString("00") & "';", dbZvit)
            readZvit = comZvit.ExecuteReader()
            If Not readZvit.HasRows Then
                readZvit.Close()
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                       Mid(GUIDzv, 1, 10) & ZV & 2 & YR & n.ToString("00") & "';", dbZvit)
                readZvit = comZvit.ExecuteReader()
                If Not readZvit.HasRows Then
                    readZvit.Close()
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                       Mid(GUIDzv, 1, 10) & ZV & 1 & YR & n.ToString("00") & "';", dbZvit)
                    readZvit = comZvit.ExecuteReader()
                End If
            End If
            If readZvit.HasRows Then
                For Each r As Common.DbDataRecord In readZvit
                    ' ROW 0 is the single-row layout FieldSave writes: p1-p20 hold rows 1, 4, 5, 8
                    ' and 9 four columns each, then p21 txt3gr90, p22 the rate index, and p23 and
                    ' p24 the two t2t4 amounts.
                    If r("ROW") = 0 Then
                        For m = 1 To 4
                            Pole(1, m).Text = r("p" & m)
                            Pole(5, m).Text = r("p" & m + 8)
                        Next
                        Pole(4, 2).Text = r("p6")
                        Pole(4, 4).Text = r("p8")
                        ' The previous report's cumulative amount (p18) seeds both columns 1 and 2
                        ' of row 9. Its columns 3 and 4 summed become the amount already declared
                        ' in Pole(9,3).
                        Pole(9, 1).Text = r("p18")
                        Pole(9, 2).Text = r("p18")
                        t2t4(0) = num(r("p18"), 2) - num(r("p17"), 2)
                        '**********
                        Pole(9, 9).Text = to_num(num(r("p19"), 2) + num(r("p20"), 2), 2)
                        Pole(9, 3).Text = to_num(num(r("p19"), 2) + num(r("p20"), 2), 2)
                        txt3gr90.Text = r("p21")
                        cmbStavka.SelectedIndex = num(r("p22"), 0)
                        t2t4(1) = num(r("p23"), 2)
                        t2t4(2) = num(r("p24"), 2)
                        '***************
                        If IsDBNull(r("p22")) Then
                            t2t4(2) = num(Pole(9, 1).Text, 2)
                        Else
                            If num(r("p22"), 0) = 0 Then
                                t2t4(2) += t2t4(0)
                            Else
                                t2t4(1) += t2t4(0)
                            End If
                        End If
                    Else
                        ' Records with ROW above 0 use a layout with one record per grid row. Row
                        ' 4 keeps only p2 and p4, each written into two columns, and row 9 is
                        ' carried the same way as in the ROW 0 layout.
                        Select Case r("ROW")
                            Case 1, 2, 3, 5, 6, 7
                                For m = 1 To 4
                                    Pole(r("ROW"), m).Text = r("p" & m)
                                Next
                            Case 4
                                Pole(r("ROW"), 2).Text = r("p2")
                                Pole(r("ROW"), 1).Text = r("p2")
                                Pole(r("ROW"), 3).Text = r("p4")
                                Pole(r("ROW"), 4).Text = r("p4")
                            Case 9
                                Pole(9, 1).Text = r("p2")
                                Pole(9, 2).Text = r("p2")
                                t2t4(0) = num(r("p2"), 2) - num(r("p1"), 2)
                                '*********************
                                Pole(9, 9).Text = to_num(num(r("p3"), 2) + num(r("p4"), 2), 2)
                                Pole(9, 3).Text = to_num((num(r("p3"), 2) + num(r("p4"), 2)), 2)
                            Case 10
                                txt3gr90.Text = r("p1")
                                cmbStavka.SelectedIndex = num(r("p2"), 0)
                                t2t4(1) = num(r("p3"), 2)
                                t2t4(2) = num(r("p4"), 2)

                                If IsDBNull(r("p2")) Then
                                    t2t4(2) = num(Pole(9, 1).Text, 2)
                                Else
                                    If num(r("p2"), 0) = 0 Then
                                        t2t4(2) += t2t4(0)
                                    Else
                                        t2t4(1) += t2t4(0)
                                    End If
                                End If
                        End Select
                    End If
                Next
                readZvit.Close()
                Exit For
            End If
            readZvit.Close()
        Next

        ' A saved copy of this exact report overrides everything carried from earlier periods.
        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where GUIDzv='" & GUIDzv & "';", dbZvit)
        readZvit = comZvit.ExecuteReader()
        If readZvit.HasRows Then
            For Each r As Common.DbDataRecord In readZvit
                '******************************************
                If r("ROW") = 0 Then
                    For m = 1 To 4
                        Pole(1, m).Text = r("p" & m)
                        Pole(4, m).Text = r("p" & m + 4)
                        Pole(5, m).Text = r("p" & m + 8)
                        Pole(8, m).Text = r("p" & m + 12)
                        Pole(9, m).Text = r("p" & m + 16)
                    Next
                    txt3gr90.Text = r("p21")
                    cmbStavka.SelectedIndex = num(r("p22"), 0)
                    t2t4(1) = num(r("p23"), 2)
                    t2t4(2) = num(r("p24"), 2)
                ElseIf r("ROW") < 10 Then
                    For m = 1 To 4
                        Pole(r("ROW"), m).Text = r("p" & m)
                    Next
                Else
                    txt3gr90.Text = r("p1")
                    cmbStavka.SelectedIndex = num(r("p2"), 0)
                    t2t4(1) = num(r("p3"), 2)
                    t2t4(2) = num(r("p4"), 2)
                End If
            Next
        Else
            '******************************************
            If TP = 2 Or TP = 3 Then
                '********
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                   Mid(GUIDzv, 1, 10) & ZV & 3 & YR & Strings.Right("00" & MN, 2) & "';", dbZvit)
                readZvit = comZvit.ExecuteReader()
                If Not readZvit.HasRows Then
                    readZvit.Close()
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                                     Mid(GUIDzv, 1, 10) & ZV & 2 & YR & Strings.Right("00" & MN, 2) & "';", dbZvit)
                    readZvit = comZvit.ExecuteReader()
                    If Not readZvit.HasRows Then
                        readZvit.Close()
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)='" & _
                                       Mid(GUIDzv, 1, 10) & ZV & 1 & YR & Strings.Right("00" & MN, 2) & "';", dbZvit)
                        readZvit = comZvit.ExecuteReader()
                    End If
                End If
                If readZvit.HasRows Then
                    '******************************************
                    For Each r As Common.DbDataRecord In readZvit
                        If r("ROW") = 0 Then
                            cmbStavka.SelectedIndex = num(r("p22"), 0)
                            For m = 1 To 4
                                Pole(1, m).Text = r("p" & m)
                                Pole(4, m).Text = r("p" & m + 4)
                                Pole(5, m).Text = r("p" & m + 8)
                                Pole(8, m).Text = r("p" & m + 12)
                                If m = 4 And num(Pole(9, m).Text, 2) = 0 Then Pole(9, m).Text = r("p" & m + 16)
                            Next
                            txt3gr90.Text = r("p21")
                            t2t4(1) = num(r("p23"), 2)
                            t2t4(2) = num(r("p24"), 2)
                        ElseIf r("ROW") < 10 Then
                            For m = 1 To 4
                                Pole(r("ROW"), m).Text = r("p" & m)
                            Next
                        Else
                            txt3gr90.Text = r("p1")
                            cmbStavka.SelectedIndex = num(r("p2"), 0)
                            t2t4(1) = num(r("p3"), 2)
                            t2t4(2) = num(r("p4"), 2)
                        End If
                    Next
                End If
                '******************************************
                If TP = 3 Then
                    Pole(8, 1).Text = Pole(9, 4).Text
                    Pole(8, 2).Text = Pole(9, 4).Text
                End If
            Else
                ' txt3gr90 takes p6 from a matching type-1 report for month MN*3, but only while
                ' it still reads "0".
                comZvit = New OleDb.OleDbCommand("SELECT p6 FROM ZV where left(GUIDzv,18)='" & _
                                   Mid(GUIDzv, 1, 10) & 1 & 1 & YR & (MN * 3).ToString("00") & "' AND ROW=0;", dbZvit)
                readZvit = comZvit.ExecuteReader()
                If readZvit.HasRows Then
                    For Each r As Common.DbDataRecord In readZvit
                        If txt3gr90.Text = "0" Then
                            txt3gr90.Text = r(0)
                        End If
                    Next
                End If

                ' In the fourth period, txt3gr91 is set to zero if the register holds any earlier
                ' ZV 3 report for the year and the box is empty.
                If MN = 4 And txt3gr91.Text = "" Then
                    readZvit.Close()
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM ZVREG where TIN='" & TN & "' " & _
                                    "AND ZV=3 AND PERIOD<4 AND RIK=" & YR & ";", dbZvit)
                    readZvit = comZvit.ExecuteReader()
                    If readZvit.HasRows Then
                        txt3gr91.Text = num(0, 2)
                    End If
                End If
                '******************
                If Not FZVIT Then
                    ' Registry groups 1 and 2 prefill their three rows (1-3 or 5-7) for columns 1
                    ' to MN with the registry amount. For example, cGrupa = 2 fills rows 5 to 7.
                    If cGrupa < 3 Then
                        For n = 1 + (cGrupa - 1) * 4 To 3 + (cGrupa - 1) * 4
                            For m = 1 To MN
                                Pole(n, m).Text = to_num(cStavka, 2)
                            Next
                        Next
                    End If
                End If
            End If
        End If
        readZvit.Close()

        comZvit = New OleDb.OleDbCommand("SELECT * FROM Info;", dbZvit)
        readZvit = comZvit.ExecuteReader()
        readZvit.Read()
        ' The IsKvEN flag in Info restores the checkbox that ch_Changed reads for tripled amounts.
        If readZvit("IsKvEN") = 1 Then
            chkKV.Checked = True
        End If
        readZvit.Close()
        ' Values set in code do not pass through Filler, so totals are computed once at the end.
        Itog()
    End Sub

    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j As Integer
        Dim nzap As Integer = 0
        Dim comBuffer As New OleDb.OleDbCommand
        comBuffer.Connection = dbZvit
        ' The report is saved by deleting its current rows and inserting fresh ones, so a failure
        ' between the steps can leave it with no rows.
        comBuffer.CommandText = "DELETE FROM ZV WHERE GUIDzv='" & GUIDzv & "'"
        comBuffer.ExecuteNonQuery()
        comBuffer.CommandText = "DELETE FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'"
        comBuffer.ExecuteNonQuery()

        ' CN counts versions from 1 to 99 and wraps back to 1, and becomes the last two characters
        ' of GUIDzv. For example, CN = 7 gives the suffix "07".
        If Not FromForm Then _
            CN = IIf(CN = 99, 1, CN + 1)
        GUIDzv = Strings.Left(GUIDzv, 18) & Strings.Right("00" & CN, 2)
        ' Periods under 5 are stored as they are, and later ones as the month of DReg plus 9. The
        ' date is written as MM/dd/yyyy inside # delimiters.
        comBuffer.CommandText = "INSERT INTO ZVREG VALUES ('" & TN & "'," & ZV & "," & _
                TP & "," & IIf(MN < 5, MN, Month(DReg) + 9) & "," & YR & "," & CN & _
                ",'','" & GUIDzv & "','',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"

        comBuffer.ExecuteNonQuery()

        comBuffer.CommandText = "INSERT INTO ZV VALUES ('" & GUIDzv & "'," & 0

        ' Only rows 1, 4, 5, 8 and 9 are stored, 20 values in all. Rows 2, 3, 6 and 7 are rebuilt
        ' on editing as copies of rows 1 and 5, so Loading reads this record back through its ROW
        ' 0 layout.
        For i = 1 To 9
            If Not i = 2 And Not i = 3 And Not i = 6 And Not i = 7 Then
                For j = 1 To 4
                    If IsNothing(Pole(i, j)) Then
                        ' The first value opens a quote and each later one closes the previous
                        ' quote before opening its own. The text appended after the loop closes
                        ' the last one.
                        comBuffer.CommandText += IIf(i * j = 1, ",'", "','")
                    Else
                        comBuffer.CommandText += IIf(i * j = 1, ",'", "','") + Quot(Pole(i, j).text)
                    End If
                Next
            End If
        Next

        ' p21 to p25 hold txt3gr90, the rate index, the two t2t4 amounts and the total tax,
        ' followed by five empty columns.
        comBuffer.CommandText += "','" & Replace(txt3gr90.Text, "'", "''") & "','" & cmbStavka.SelectedIndex & "','" & _
                                 t2t4(1) & "','" & t2t4(2) & "','" & Replace(txt4gr99.Text, "'", "''") & "','','','','','')"

        comBuffer.ExecuteNonQuery()

        FieldChanged = False

        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Button4.Click
        Dim button As Integer = 1

        ' Without unsaved changes the button value stays 1 and the form closes at once. A return
        ' of 2 saves first, and any other return keeps the form open.
        If FieldChanged Then button = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If button = 2 Then
            FieldSave()
            Me.Dispose()
        End If
        If button = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Button2.Click
        formFile5(True)
    End Sub

    Private Sub mnuExp2Flash_Click()
        '*******************************************************************
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & FJ & "0103*" & TP & CN.ToString("000000000") & "*" & YR & cDPI & ".xml"
        ExpFlash(FileN)
        '*******************************************************************
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Button3.Click
        Dim cmd As String
        Dim dir As String = Application.StartupPath & "\output"
        ' formFile5 is expected to set FileN, because the command builds the .xml, .fo and .pdf
        ' paths from it. The stylesheet name is characters 15 to 22 of FileN.
        formFile5(False)
        cmd = cmdJ & " -xml """ & dir & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & _
              Mid(FileN, 15, 8) & ".fo"" -pdf """ & dir & "\" & FileN & ".pdf"""
        PrnZvit(cmd, FileN, Mid(FileN, 15, 8))
    End Sub

    Private Sub ME_Move(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Me.Move
        ' LT changes only while the window is dragged with the left button, and every activation
        ' moves the form back to LT.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            LT = Me.Location
        End If
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Activated
        Me.Location = LT
    End Sub

    Private Sub cmbStavka_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStavka.SelectedIndexChanged
        Itog()

        ' Changing the rate moves the period's income between the 3% and 5% amounts in Itog, and
        ' the group 3 caption shows the chosen rate.
        Gr3.Text = "3 група [" & cmbStavka.Text & "]"
    End Sub

    Private Sub txt3gr91_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3gr91.DoubleClick
        ' Opening txt3gr91 for editing locks the rate so that its TextChanged split stays
        ' consistent.
        txt3gr91.ReadOnly = False
        cmbStavka.Enabled = False
    End Sub

    Private Sub txt3gr91_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3gr91.TextChanged
        ' The whole Pole(9,1) amount goes to the current rate and the other amount is zeroed. For
        ' example, 10000 at index 0 gives t2t4(2) = 10000 and Pole(9,3) = 500.
        If cmbStavka.SelectedIndex = 0 Then
            t2t4(2) = num(Pole(9, 1).Text, 2)
            t2t4(1) = 0
        Else
            t2t4(1) = num(Pole(9, 1).Text, 2)
            t2t4(2) = 0
        End If

        Pole(9, 3).Text = num((t2t4(2)) * 0.05 + (t2t4(1)) * 0.03, 2)
        Itog()
    End Sub

    Private Sub chkKV_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKV.Click
        Try
            ' The flag is stored before recalculating, so Loading restores it next time. Any
            ' database error is ignored and the amounts are left as they were.
            comZvit = New OleDb.OleDbCommand("UPDATE Info SET iskven=" & IIf(chkKV.Checked, 1, 0) & ";", dbZvit)
            comZvit.ExecuteNonQuery()
            ' Re-running both checkbox handlers reapplies the fixed amounts with or without the
            ' tripling.
            ch_Changed(ch1, EventArgs.Empty)
            ch_Changed(ch2, EventArgs.Empty)
            FieldChanged = True
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ch_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch1.Click, ch2.Click
        Dim PM As Decimal
        Dim n As Integer
        comZvit = New OleDb.OleDbCommand("SELECT * FROM MINZP where MN=1 and YR=" & YR & ";", dbSpr)
        readZvit = comZvit.ExecuteReader()

        ' The last matching MINZP row sets mzp and PM.
        For Each r As Common.DbDataRecord In readZvit
            mzp = to_num(r("ZN"), 2)
            PM = to_num(r("PM"), 2)
        Next

        readZvit.Close()
        For n = 1 To MN
            ' The third character of the sender's name tells ch1 (row 1) from ch2 (row 5). A
            ' cleared box empties columns 1 to MN.
            If Mid(sender.name, 3, 1) = 1 Then
                If sender.checked Then
                    ' Row 1 gets 10% of PM from 2017 and of mzp before that, times 3 when chkKV is
                    ' checked. Row 5 gets 20% of mzp: mzp = 3200 gives 640, or 1920 tripled. These
                    ' writes do not go through Filler, so nothing is copied to the rows below and
                    ' Itog does not run.
                    Pole(1, n).Text = to_num(IIf(YR >= 2017, PM, mzp) * 10 / 100 * IIf(chkKV.Checked, 3, 1), 2)
                Else
                    Pole(1, n).Text = ""
                End If
            Else
                If sender.checked Then
                    Pole(5, n).Text = to_num(((mzp * 20) / 100) * IIf(chkKV.Checked, 3, 1), 2)
                Else
                    Pole(5, n).Text = ""
                End If
            End If
        Next
        FieldChanged = True
    End Sub
End Class
