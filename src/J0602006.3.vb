' Builds and fills a report entry form: one pass creates row grids of text boxes and delete
' buttons on two panels, the other loads a saved document from table Zv into the header, the grids
' and the summary boxes. LoadPanel fills vPanel and pans, and Loading then writes into the
' controls it named. Grid cells are named row*100+column, where row ids below 1500 belong to panel
' 0 and ids from 1500 belong to panel 1. When the current document has no stored rows, Loading
' copies the header and grid from an earlier document found by a built GUIDzv prefix. Failing
' that, it asks the user for the report type and zeroes the summary group.
Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    Public Sub Loading()
        txtKOATUU.Text = cTerrit
        cmbZem.SelectedIndex = 0
        cmbType.SelectedIndex = TP - 1
        txtNUM.Text = CN
        Dim RESed As Boolean = False
        '-----------------Початок. Введення текстових даних в шапку з бази------------------------ 
        comZvit = New OleDb.OleDbCommand("SELECT * FROM Zv where GUIDzv=? order by row;", dbZvit)
        comZvit.Parameters.AddWithValue("GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            Dim mb As Integer
            ' mb stays 0 unless TP is 3, and the 3000 and 3100 branches below branch on it.
            If TP = 3 Then
                mb = mBox("Відкрити існуючий чи створити новий уточнюючий документ?",
                          2, 1, "Відкрити", "Створити", "", "", 1)
                If mb = 1 Then
                    DReg = FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate)
                End If
            End If
            For Each row As Data.Common.DbDataRecord In readZvit
                If row.Item("ROW") = 0 Then
                    cmbZem.SelectedIndex = row.Item("p1")
                    cmbType.SelectedIndex = row.Item("p2")
                    txtKOATUU.Text = row.Item("p3")
                    txtNUM.Text = row.Item("p4")
                    tNd.Text = row.Item("p5")
                    tNm.Text = row.Item("p6")
                    tUd.Text = row.Item("p7")
                    tUm.Text = row.Item("p8")
                    ' An empty p9 selects the last DPI item.
                    cmbDPI.SelectedIndex = IIf(row.Item("p9") <> "", row.Item("p9"), cmbDPI.Items.Count - 1)
                ElseIf row.Item("ROW") = 9999 Then
                    ' Row 9999 holds a text split over p1..p30, which is appended to Dopovnenna in
                    ' field order.
                    For i As Integer = 1 To 30
                        Dopovnenna &= row.Item("p" & i)
                    Next
                ElseIf row.Item("ROW") = 3000 Then
                    For i As Integer = 1 To 12
                        Controls("txt" & 3000 + i).Text = row.Item("p" & i)
                        ' The txt3101..txt3112 boxes in Gr5 copy row 3000 except when TP is 3 and
                        ' mb is not 1.
                        If TP <> 3 Or mb = 1 Then _
                            Gr5.Controls("txt" & 3100 + i).Text = row.Item("p" & i)
                    Next
                    txt3000.Text = row.Item("p13")
                    Itog("30")
                ElseIf row.Item("ROW") = 3100 Then
                    ' With mb 0 the 3100 values replace the copies from row 3000. Boxes 3113..3115
                    ' are written twice, the second time through num rather than to_num. With any
                    ' other mb the stored values are skipped and CN goes up by one.
                    If mb = 0 Then
                        For i As Integer = 1 To 15
                            Gr5.Controls("txt" & 3100 + i).Text = to_num(row.Item("p" & i), 2)
                        Next
                        txt3113.Text = num(row.Item("p13"), 2)
                        txt3114.Text = num(row.Item("p14"), 2)
                        txt3115.Text = num(row.Item("p15"), 2)
                    Else
                        CN = CN + 1
                    End If
                    FieldChanged = True
                    Itog("30")
                Else
                    ' pans holds each panel's page count, 15 rows to a page, and only grows.
                    ' Example: row 17 gives (17-1)\15+1 = 2 pages on panel 0, and row 1516 gives
                    ' (1516-1501)\15+1 = 2 pages on panel 1.
                    If pans(row.Item("ROW") \ 1500) < (row.Item("ROW") - _
                    IIf(row.Item("ROW") > 1500, 1501, 1)) \ 15 + 1 Then _
                    pans(row.Item("ROW") \ 1500) = (row.Item("ROW") - _
                    IIf(row.Item("ROW") > 1500, 1501, 1)) \ 15 + 1
                    ' Panel 0 rows carry 15 fields and panel 1 rows carry 11, matching the columns
                    ' LoadPanel builds.
                    For i As Object = 1 To IIf(row.Item("ROW") < 1500, 15, 11)
                        Pole(row.Item("ROW"), i) = row.Item("p" & i)
                        ' Only rows 1..15 reach a text box here, through the name row*100+column
                        ' that CrTB gave it. Other rows go only into Pole.
                        If row.Item("ROW") < 16 Then vPanel(row.Item("ROW") \ 1500) _
                            .Controls(CStr(row.Item("ROW") * 100 + i)).Text = row.Item("p" & i)
                    Next
                    Application.DoEvents()
                    Itog("")
                End If
            Next
            cmbZem.Enabled = False
        Else
            '-----------------Початок. Введення текстових даних в шапку з попереднього ------------------------ 
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,16)=? order by row;", dbZvit)
            comZvit.Parameters.AddWithValue("GUIDzv", Mid(GUIDzv, 1, 11) & 1 & YR)
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows = False Then
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,16)=? order by GUIDzv, row;", dbZvit)
                ' The fallback prefix takes 10 characters of GUIDzv, then ZV, "1" and YR-1.
                ' Ordering by GUIDzv keeps each document's rows together.
                comZvit.Parameters.AddWithValue("GUIDzv", Mid(GUIDzv, 1, 10) & ZV & 1 & YR - 1)
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows Then
                    Dim rowDocName As String = ""
                    For Each row As Data.Common.DbDataRecord In readZvit
                        If rowDocName = "" Then rowDocName = row.Item("GUIDzv")
                        ' Only the first matching document is copied, and the loop stops at the
                        ' first row whose GUIDzv differs.
                        If rowDocName <> "" And
                        rowDocName <> row.Item("GUIDzv") Then Exit For
                        If row.Item("ROW") = 0 Then
                            cmbZem.SelectedIndex = row.Item("p1")
                            cmbType.SelectedIndex = row.Item("p2")
                            ' The last two characters of the copied territory code become "00".
                            ' For example "1234567890" becomes "1234567800".
                            txtKOATUU.Text = Mid(row.Item("p3"), 1, Len(row.Item("p3")) - 2) & "00"
                            cmbDPI.SelectedIndex = IIf(row.Item("p9") <> "", row.Item("p9"), cmbDPI.Items.Count - 1)
                        ElseIf row.Item("ROW") <> 3000 And row.Item("ROW") <> 3100 And row.Item("ROW") <> 9999 Then
                            If pans(row.Item("ROW") \ 1500) < (row.Item("ROW") - _
                            IIf(row.Item("ROW") > 1500, 1501, 1)) \ 15 + 1 Then _
                            pans(row.Item("ROW") \ 1500) = (row.Item("ROW") - _
                            IIf(row.Item("ROW") > 1500, 1501, 1)) \ 15 + 1
                            For i As Object = 1 To IIf(row.Item("ROW") < 1500, 15, 11)
                                Dim old2017 As Integer
                                ' When characters 13..16 of the source id read "2017", fields from
                                ' 8 on shift one column right and column 8 is cleared. p8 lands in
                                ' Pole column 9, p9 in 10, and so on.
                                If Len(rowDocName) > 15 AndAlso Mid(rowDocName, 13, 4) = "2017" Then old2017 = 1 Else old2017 = 0
                                If old2017 Then
                                    If i > 7 Then
                                        If i = 8 Then Pole(row.Item("ROW"), i) = ""
                                        Pole(row.Item("ROW"), i + 1) = row.Item("p" & i)
                                    Else
                                        Pole(row.Item("ROW"), i) = row.Item("p" & i)
                                    End If
                                Else
                                    Pole(row.Item("ROW"), i) = row.Item("p" & i)
                                End If
                            Next
                            Application.DoEvents()
                            poleChange = True
                            ' poleChange is set before Filler is called for column 9 of the row.
                            Filler(row.Item("ROW") * 100 + 9, True)
                            Label1.Text = "УВАГА! НГО проіндексовано на коефіцієнт " & IIf(YR = 2017, "1,06",
                                            IIf(YR = 2018, "1,00", "1,00"))
                            Itog("")
                        End If
                    Next
                Else
                    ' The returned button index becomes the report type, and the summary boxes and
                    ' sUt(1..12,1) start at zero.
                    cmbZem.SelectedIndex = mBox("Оберіть тип звіту:", 2, 1, "Плата за землю", "Орендна плата", "", "", 2)
                    For i As Integer = 1 To 15
                        Gr5.Controls("txt" & 3100 + i).Text = to_num(0, 2)
                        If i < 13 Then sUt(i, 1) = 0
                    Next
                End If
            Else
                cmbZem.SelectedIndex = mBox("Оберіть тип звіту:", 2, 1, "Плата за землю", "Орендна плата", "", "", 2)
                For i As Integer = 1 To 15
                    Gr5.Controls("txt" & 3100 + i).Text = to_num(0, 2)
                    If i < 13 Then sUt(i, 1) = 0
                Next
            End If
            Itog("")
        End If 'Виносной Scan Table
        readZvit.Close()
        If RESed And YR = 2017 Then mBox("По землях не сільськогосподарського призначення нормативна грошова " &
              "оцінка проіндексована на коефіцієнт 1.06", 1, 0, "ОК", "", "", "", 0)
    End Sub

    ''' <summary>
    ''' The layout loop runs once for e=0 and once for e=1. Each pass copies Left and Width from
    ''' template boxes in panel "Pn0"&amp;e onto 15 generated rows held in vPanel(e).
    ''' </summary>
    Private Sub LoadPanel()
        '----------------------Scan Table-------------------------- 
        Dim e As Integer = 0
        Do
            vPanel(e) = Controls("Pn" & e)
            For i As Integer = 1 To 15
                For R As Object = 1 To IIf(e = 0, 15, 11) Step 1
                    ' The template name is "txt", the panel digit and a two-digit column. For e=1
                    ' and R=3 that is "txt103".
                    CrTB(i + 1500 * e, R, _
                                 Controls("Pn0" & e).Controls("txt" & e & Strings.Right("0" & R, 2)).Left, _
                                 Controls("Pn0" & e).Controls("txt" & e & Strings.Right("0" & R, 2)).Width)
                Next
                ' The delete button sits one column past the last field, which is 16 on panel 0
                ' and 12 on panel 1. It takes the left edge of "txtB"&e.
                CrBtn(i + 1500 * e, IIf(e = 0, 16, 12), _
                        Controls("Pn0" & e).Controls("txtB" & e).Left, 23)
            Next
            ' Each panel starts with at least one page.
            If pans(e) = 0 Then pans(e) = 1
            e = e + 1
        Loop While e <= 1
        ' The summary boxes share the grid's key and focus handlers.
        For i As Integer = 0 To 12
            AddHandler Controls("txt" & 3000 + i).KeyDown, AddressOf txt_KeyDown
            AddHandler Controls("txt" & 3000 + i).LostFocus, AddressOf txt_LostFocus
            AddHandler Controls("txt" & 3000 + i).GotFocus, AddressOf txt_GotFocus
        Next
        For i As Integer = 1 To 15
            AddHandler Gr5.Controls("txt" & 3100 + i).KeyDown, AddressOf txt_KeyDown
            AddHandler Gr5.Controls("txt" & 3100 + i).LostFocus, AddressOf txt_LostFocus
            AddHandler Gr5.Controls("txt" & 3100 + i).GotFocus, AddressOf txt_GotFocus
        Next
    End Sub

    '----------------ТИП ПЕРЕДАТИ БЕЗ ЗНАЧЕННЯ ПОЛЯ РЯДКА. ЛИШЕ ЛІВЕ РОЗТАШУВАННЯ------------------
    Sub CrTB(ByRef i As Integer, ByRef j As Integer, ByRef l As Integer, ByRef w As Integer)
        ' Top repeats every 15 rows, so each page reuses the same vertical slots. Row 1517 gives
        ' (1516 Mod 15)*22*Siz = 22*Siz. The name row*100+column, for example 151703, is the key
        ' that Loading uses to find the box. The last column of each panel is read-only.
        Dim tb As New TextBox With {
                                       .Top = ((i - 1) Mod 15) * 22 * Siz,
                                       .TextAlign = IIf(j = 1 Or j = 2, HorizontalAlignment.Center, HorizontalAlignment.Right),
                                       .Left = l,
                                       .Width = w,
                                       .Height = 22 * Siz,
                                       .Name = i * 100 + j,
                                       .ReadOnly = IIf((i < 1500 And j = 15) Or (i > 1500 And j = 11), True, False)
                                       }
        AddHandler tb.KeyDown, AddressOf txt_KeyDown
        AddHandler tb.LostFocus, AddressOf txt_LostFocus
        AddHandler tb.GotFocus, AddressOf txt_GotFocus
        vPanel(i \ 1500).Controls.Add(tb)
        ' Odd rows are white and even rows are WhiteSmoke, so adjacent rows alternate in shade.
        If i Mod 2 > 0 Then vPanel(i \ 1500).Controls.Item(CStr(i * 100 + j)).BackColor = Color.White _
       Else vPanel(i \ 1500).Controls.Item(CStr(i * 100 + j)).BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' Creates an "x" button named row*100+column on the row's panel, at the same row height step
    ''' as CrTB. Its clicks go to btn_Click.
    ''' </summary>
    Sub CrBtn(ByRef i As Integer, ByRef j As Integer, ByRef l As Integer, ByRef w As Integer)
        Dim bt As New Button With {
                                       .Top = ((i - 1) Mod 15) * 22 * Siz,
                                       .Left = l,
                                       .Width = w,
                                       .Height = 24 * Siz,
                                       .Name = (i) * 100 + (j),
                                       .Text = "x"
                                       }
        AddHandler bt.Click, AddressOf btn_Click
        vPanel(i \ 1500).Controls.Add(bt)
    End Sub

End Class
