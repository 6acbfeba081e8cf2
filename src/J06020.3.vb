' Fills a report form from the rows that table Zv stores under the key GUIDzv, and builds the
' grids of text boxes those rows are written into. Loading depends on vPanel and on the controls
' that LoadPanel, CrTB and CrBtn create. Loading reads the current report's rows if there are any.
' Failing that, it tries a report found by a derived key prefix, then one from the previous year,
' and as a last step asks the user for the report kind. The ROW value routes each record: 0 is the
' header, 3000 and 3100 are summary blocks, 9999 is appended text, and every other row feeds Pole
' and the grids, with Itog recalculating after each. Rows below 1500 belong to panel 0 with 14
' columns; rows from 1501 belong to panel 1 with 10.
Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    Sub Loading()

        txtKOATUU.Text = cTerrit
        cmbZem.SelectedIndex = 0
        cmbType.SelectedIndex = TP - 1
        txtNUM.Text = CN
        Dim Indexed As Boolean = False
        ' Ordering by row makes header row 0 come first, before any data row is applied.
        comZvit = New OleDb.OleDbCommand("SELECT * FROM Zv where GUIDzv=? order by row;", dbZvit) : comZvit.Parameters.AddWithValue("GUIDzv", GUIDzv) : readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            Dim AcY As Integer
            If TP = 3 Then
                ' AcY is only asked for when TP is 3; otherwise it stays 0, and it later decides
                ' how rows 3000 and 3100 are applied.
                AcY = mBox("Відкрити існуючий чи створити новий уточнюючий документ?", 2, 1, "Відкрити", "Створити", "", "", 1)
            End If
            For Each rec As System.Data.Common.DbDataRecord In readZvit
                If rec("ROW") = 0 Then
                    cmbZem.SelectedIndex = rec("p1")
                    cmbType.SelectedIndex = rec("p2")
                    txtKOATUU.Text = rec("p3")
                    txtNUM.Text = rec("p4")
                    tNd.Text = rec("p5")
                    tNm.Text = rec("p6")
                    tUd.Text = rec("p7")
                    tUm.Text = rec("p8")
                    ' An empty p9 selects the last DPI item instead of a stored index.
                    cmbDPI.SelectedIndex = IIf(rec("p9") <> "", rec("p9"), cmbDPI.Items.Count - 1)
                ElseIf rec("ROW") = 9999 Then
                    ' Appends p1 to p30 onto Dopovnenna, whatever it already holds.
                    For i = 1 To 30
                        Dopovnenna &= rec("p" & i)
                    Next
                ElseIf rec("ROW") = 3000 Then
                    For i = 1 To 12
                        Me.Controls("txt" & 3000 + i).Text = rec("p" & i)
                        ' The 3000 values are also copied into the Gr5 3100 fields, except when TP
                        ' is 3 and the user did not answer 1.
                        If TP <> 3 Or AcY = 1 Then Gr5.Controls("txt" & 3100 + i).Text = rec("p" & i)
                    Next
                    txt3000.Text = rec("p13")
                    Itog("30")
                ElseIf rec("ROW") = 3100 Then
                    ' Stored 3100 values are loaded only when AcY is 0; otherwise the row is
                    ' skipped and CN is incremented.
                    If AcY = 0 Then
                        For i = 1 To 15
                            Gr5.Controls("txt" & 3100 + i).Text = to_num(rec("p" & i), 2)
                        Next
                        txt3113.Text = num(rec("p13"), 2)
                        txt3114.Text = num(rec("p14"), 2)
                        txt3115.Text = num(rec("p15"), 2)
                    Else
                        CN += 1
                    End If
                    FieldChanged = True
                    Itog("30")
                Else
                    ' pans keeps the highest page per panel, with 15 rows per page. Row 17 gives
                    ' (17-1)\15+1 = 2 on panel 0, and row 1520 gives (1520-1501)\15+1 = 2 on panel
                    ' 1.
                    If pans(rec("ROW") \ 1500) < (rec("ROW") - IIf(rec("ROW") > 1500, 1501, 1)) \ 15 + 1 Then pans(rec("ROW") \ 1500) = (rec("ROW") - IIf(rec("ROW") > 1500, 1501, 1)) \ 15 + 1
                    For i = 1 To IIf(rec("ROW") < 1500, 14, 10)
                        Pole(rec("ROW"), i) = rec.Item("p" & i)
                        ' Only rows 1 to 15 have on-screen boxes at this point, each named
                        ' row*100+column. Row 3, column 8, for example, goes to control "308".
                        If rec("ROW") < 16 Then vPanel(rec("ROW") \ 1500).Controls(CStr(rec("ROW") * 100 + i)).Text = rec.Item("p" & i)
                    Next
                    ' Lets the form repaint between records during a long load.
                    System.Windows.Forms.Application.DoEvents()
                    Itog("")
                End If
            Next : cmbZem.Enabled = False
        Else
            readZvit.Close()
            ' The fallback key is the first 11 characters of GUIDzv, then "1", then YR. It is
            ' compared with the first 16 characters of stored keys.
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,16)=? order by row;", dbZvit) : comZvit.Parameters.AddWithValue("GUIDzv", Mid(GUIDzv, 1, 11) & 1 & YR) : readZvit = comZvit.ExecuteReader 'код попереднього звіту для перенесення чи редагування (переведення з орендної у грошову або навпаки)
            If readZvit.HasRows = False Then
                readZvit.Close()
                ' Looks for the previous year's report. Sorting by GUIDzv first keeps each
                ' report's rows together, which the loop below relies on.
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,16)=? order by GUIDzv, row;", dbZvit) : comZvit.Parameters.AddWithValue("GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 1 & YR - 1) : readZvit = comZvit.ExecuteReader 'код попереднього звіту для перенесення чи редагування (переведення з орендної у грошову або навпаки)
                If readZvit.HasRows Then
                    Dim tmpGUID As String = ""
                    For Each rec As System.Data.Common.DbDataRecord In readZvit
                        If tmpGUID = "" Then tmpGUID = rec("GUIDzv")
                        ' Stops at the first change of key, so only one matching report is copied.
                        If tmpGUID <> "" And tmpGUID <> rec("GUIDzv") Then Exit For
                        If rec("ROW") = 0 Then
                            cmbZem.SelectedIndex = rec("p1")
                            cmbType.SelectedIndex = rec("p2")
                            txtKOATUU.Text = rec("p3")
                            cmbDPI.SelectedIndex = IIf(rec("p9") <> "", rec("p9"), cmbDPI.Items.Count - 1)
                        ElseIf (rec("ROW") <> 3000 And rec("ROW") <> 3100 And rec("ROW") <> 9999) Then
                            If pans(rec("ROW") \ 1500) < (rec("ROW") - IIf(rec("ROW") > 1500, 1501, 1)) \ 15 + 1 Then pans(rec("ROW") \ 1500) = (rec("ROW") - IIf(rec("ROW") > 1500, 1501, 1)) \ 15 + 1
                            For i = 1 To IIf(rec("ROW") < 1500, 14, 10)
                                Pole(rec("ROW"), i) = rec.Item("p" & i)
                                ' For YR 2017, column 8 is scaled by 1.06 when column 1 exceeds 1.
                                ' A value of 1000 becomes 1060. Indexed records that this
                                ' happened, for the message at the end.
                                If YR = 2017 AndAlso i = 8 AndAlso num(Pole(rec("ROW"), 1), 2) > 1 Then
                                    Pole(rec("ROW"), i) = num(num(rec.Item("p" & i), 2) * 1.06, 2)
                                    Indexed = True
                                End If
                                ' The boxes receive the unscaled stored value, while Pole holds
                                ' the scaled one.
                                If rec("ROW") < 16 Then vPanel(rec("ROW") \ 1500).Controls(CStr(rec("ROW") * 100 + i)).Text = rec.Item("p" & i)
                            Next
                            System.Windows.Forms.Application.DoEvents()
                            poleChange = True
                            Filler(rec("ROW") * 100 + 8, True)
                            ' Rewritten for each carried-over row; the coefficient text depends
                            ' only on YR.
                            Label1.Text = "УВАГА! НГО проіндексовано на коефіцієнт " & IIf(YR = 2017, "1,06", IIf(YR = 2018, "1,06", "1,00"))
                            Itog("")
                        End If
                    Next
                Else
                    ' Reached when no earlier report exists. The user picks the kind, all 15 Gr5
                    ' fields are zeroed, and sUt(1..12, 1) is reset.
                    cmbZem.SelectedIndex = mBox("Оберіть тип звіту:", 2, 1, "Плата за землю", "Орендна плата", "", "", 2)
                    For i = 1 To 15
                        Gr5.Controls("txt" & 3100 + i).Text = to_num(0, 2)
                        If i < 13 Then sUt(i, 1) = 0
                    Next
                End If
            Else
                ' Same reset as the branch above, used when the derived-key query also finds
                ' nothing.
                cmbZem.SelectedIndex = mBox("Оберіть тип звіту:", 2, 1, "Плата за землю", "Орендна плата", "", "", 2)
                For i = 1 To 15
                    Gr5.Controls("txt" & 3100 + i).Text = to_num(0, 2)
                    If i < 13 Then sUt(i, 1) = 0
                Next
            End If
            Itog("")
        End If
        ' Every branch leaves readZvit open until here.
        readZvit.Close()
        ' Shown once after loading, only if at least one value was scaled.
        If Indexed And YR = 2017 Then mBox("По землях не сільськогосподарського призначення нормативна грошова оцінка проіндексована на коефіцієнт 1.06", 1, 0, "ОК", "", "", "", 0)
    End Sub


    ''' <summary>
    ''' Builds 15 rows for each of the two panels: rows 1 to 15 on panel 0 and rows 1501 to 1515 on
    ''' panel 1. Positions and widths come from template boxes inside Pn00 and Pn01. It then
    ''' attaches the shared key and focus handlers to the summary fields txt3000 to txt3012 and to
    ''' the Gr5 fields 3101 to 3115.
    ''' </summary>
    Private Sub LoadPanel()
        Dim i As Integer
        For k = 0 To 1
            vPanel(k) = Me.Controls("Pn" & k)
            For i = 1 To 15
                For j = 1 To IIf(k = 0, 14, 10)
                    ' The template name is padded to two digits: panel 1, column 3 reads "txt103".
                    CrTB(i + 1500 * k, j, Me.Controls("Pn0" & k).Controls("txt" & k & Microsoft.VisualBasic.Right("0" & j, 2)).Left, Me.Controls("Pn0" & k).Controls("txt" & k & Microsoft.VisualBasic.Right("0" & j, 2)).Width)
                Next
                CrBtn(i + 1500 * k, IIf(k = 0, 15, 11), Me.Controls("Pn0" & k).Controls("txtB" & k).Left, 23)
            Next
            ' Ensures each panel reports at least one page even before any rows are loaded.
            If pans(k) = 0 Then pans(k) = 1
        Next
        For i = 0 To 12
            AddHandler Me.Controls("txt" & 3000 + i).KeyDown, AddressOf txt_KeyDown
            AddHandler Me.Controls("txt" & 3000 + i).LostFocus, AddressOf txt_LostFocus
            AddHandler Me.Controls("txt" & 3000 + i).GotFocus, AddressOf txt_GotFocus
        Next
        For i = 1 To 15
            AddHandler Gr5.Controls("txt" & 3100 + i).KeyDown, AddressOf txt_KeyDown
            AddHandler Gr5.Controls("txt" & 3100 + i).LostFocus, AddressOf txt_LostFocus
            AddHandler Gr5.Controls("txt" & 3100 + i).GotFocus, AddressOf txt_GotFocus
        Next
    End Sub

    ''' <summary>
    ''' (i-1) Mod 15 puts row 1501 at the top just like row 1. The box name is i*100+j, so row 1502,
    ''' column 4 becomes "150204". The last column (14 or 10) is read-only, and odd rows are white
    ''' while even rows are WhiteSmoke.
    ''' </summary>
    Public Sub CrTB(ByRef i As Integer, ByRef j As Integer, ByRef l As Integer, ByRef w As Integer)
        Dim tb As New TextBox
        With tb
            .Top = ((i - 1) Mod 15) * 22 * Siz
            .TextAlign = IIf(j = 1 Or j = 2, HorizontalAlignment.Center, HorizontalAlignment.Right)
            .Left = l : .Width = w
            .Height = (22) * Siz
            .Name = i * 100 + j
            .ReadOnly = IIf((i < 1500 And j = 14) Or (i > 1500 And j = 10), True, False)
            AddHandler tb.KeyDown, AddressOf txt_KeyDown
            AddHandler tb.LostFocus, AddressOf txt_LostFocus
            AddHandler tb.GotFocus, AddressOf txt_GotFocus
            vPanel(i \ 1500).Controls.Add(tb)
            If i Mod 2 > 0 Then vPanel(i \ 1500).Controls(CStr(i * 100 + j)).BackColor = Color.White Else vPanel(i \ 1500).Controls(CStr(i * 100 + j)).BackColor = Color.WhiteSmoke
        End With
    End Sub

    ''' <summary>
    ''' Adds an "x" button in column 15 on panel 0 or column 11 on panel 1, named with the same
    ''' i*100+j scheme and wired to btn_Click.
    ''' </summary>
    Public Sub CrBtn(ByRef i As Integer, ByRef j As Integer, ByRef l As Integer, ByRef w As Integer)
        Dim btn As New Button
        With btn
            .Top = ((i - 1) Mod 15) * 22 * Siz
            .Left = l : .Width = w
            .Height = (24) * Siz
            .Name = i * 100 + j
            .Text = "x"
            AddHandler btn.Click, AddressOf btn_Click
            vPanel(i \ 1500).Controls.Add(btn)
        End With
    End Sub

End Class
