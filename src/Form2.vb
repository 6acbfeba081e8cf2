' Runs the report-creation dialog. On load it sets FJ to "F" or "J" from the shape of the selected
' list entry, fills shared module variables through one of two profile loaders (the local REG
' table or the r21* registry tables), and adjusts and selects the report list in cmbZV. Each cmbZV
' change runs a z… routine that sets Frm, fills the year, period and type combos and calls
' SelectList, which shows the ZVREG documents as a year/document tree. Create_Click builds a
' GUIDzv from TIN, Frm, type, year, period and a sequence number, while a double-click takes the
' GUIDzv of an existing node. Both paths end in LoadFrm, which decodes GUIDzv, reloads the profile
' and opens the matching report form.
Imports FreeZvit.Module1
Public Class Form2
    ''' <summary>
    ''' Closing the dialog hands control back to the list it was opened from. With FZVIT set,
    ''' Form1's search box is emptied, Form1.Poisk is called with TN and Form1 gets focus; otherwise
    ''' Form3 is shown with focus on its search box.
    ''' </summary>
    Private Sub Form2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If FZVIT Then
            Form1.txtPoisk.Text = ""
            Form1.Poisk(TN)
            Form1.Show()
            Form1.txtPoisk.Focus()
        Else
            Form3.Show()
            Form3.txtPoisk.Focus()
        End If
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Dispose rather than Hide is used so that the Disposed handler above runs and brings back
        ' the calling form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters here. FJ must be set before either profile loader runs, because both loaders
    ''' use it for name formatting and director data. cmbZV must also be edited before its
    ''' SelectedIndex is assigned at the end, since that assignment fires
    ''' cmbZV_SelectedIndexChanged.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = Form1.Icon
        ' With no TN, Frm is forced to 1, so the frmArr lookup at the end uses row 1; otherwise
        ' Frm keeps whatever value it already holds.
        If TN = "" Then Frm = 1
        ' FormatDateTime gives a short-date string, and converting it back to a Date leaves the
        ' picker at today with no time part.
        DTPicker.Value = FormatDateTime(Now, DateFormat.ShortDate)
        Me.Text = Application.ProductName + " " + Application.ProductVersion + " - Створення звіту"
        ' IIf evaluates both branches, so Form1.lstRee and Form3.List1 are both read whatever
        ' FZVIT is. An entry longer than 60 characters is cut to 58 characters plus "...", so a
        ' 75-character entry becomes 61 characters.
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        If Len(lblTin.Text) > 60 Then lblTin.Text = Strings.Left(lblTin.Text, 58) + "..."
        ' The first 10 characters of the entry, trimmed, decide FJ. A full 10-character code gives
        ' "F", and so does an 8-character code whose first two characters are not numeric, e.g.
        ' "АБ123456 …". Anything else gives "J", e.g. "12345678 …", because its first two
        ' characters are digits.
        If ((Len(Trim(Strings.Left(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text), 10))) = 10) Or (Len(Trim(Strings.Left(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text), 10))) = 8 And Not IsNumeric(Strings.Left(Trim(Strings.Left(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text), 10)), 2)))) Then
            FJ = "F"
        Else
            FJ = "J"
        End If
        If Form1.lblVer.Text <> "" Then
            lblVer.Text = "Ви використовуєте не останню версію програми!"
        End If
        ' Both loaders fill cDir, sDir, cOPF, sKVED and the address variables that are read below
        ' and by the report forms.
        If FZVIT Then
            SelectForLoadFrmFZvit()
        Else
            SelectForLoadFrmReestr()
        End If
        If FJ = "J" Then
            ' Rows 1 and 2 of cDir and sDir are shown as director and accountant, with "БК"
            ' removed from the code column.
            lblDir.Text = "Директор: " + Replace(cDir(1, 1), "БК", "") + " " + sDir(1) & ";  Бухгалтер: " + Replace(cDir(2, 1), "БК", "") + " " + sDir(2)
        End If
        ' The drop-down list extends down to 5 pixels above the bottom edge of the form.
        cmbZV.DropDownHeight = Me.Height - cmbZV.Top - 5
 
        ' For J, items 2, 3 and 5 get new labels and a statistics entry is appended. Then every
        ' Latin "F" in every item becomes "J", so the codes read by cmbZV_SelectedIndexChanged
        ' start with J.
        If FJ = "J" Then
            cmbZV.Items.Item(2) = "J01035 - Єдиний податок юридичних осіб 3 групи"
            cmbZV.Items.Item(3) = "J01038 - Єдиний податок юридичних осіб 4 групи"
            cmbZV.Items.Item(5) = "J02014 - Звіт про суми податкових пільг"
            cmbZV.Items.Add("S01xxx - Фінансова (статистична) звітність")
            For k As Integer = 0 To cmbZV.Items.Count - 1
                cmbZV.Items.Item(k) = Replace(cmbZV.Items.Item(k), "F", "J")
            Next
        Else
            ' For F, three items are removed from the highest index down so that the lower indices
            ' stay valid. After this, index 2 holds the item that was originally at index 3.
            cmbZV.Items.RemoveAt(8)
            cmbZV.Items.RemoveAt(4)
            cmbZV.Items.RemoveAt(1)
            ' Unless cOPF is 910 or 81, item 2 is switched from F01001 to F01002.
            ' cmbZV_SelectedIndexChanged sends both codes to zF01001.
            If cOPF <> 910 And cOPF <> 81 Then
                cmbZV.Items.Item(2) = Replace(cmbZV.Items.Item(2), "F01001", "F01002")
            End If
            ' When the current year is later than the year in the condition, every "4" in item 2's
            ' text becomes "2".
            If Year(Now()) > 2016 Then
                cmbZV.Items.Item(2) = Replace(cmbZV.Items.Item(2), "4", "2")
            End If
        End If
        ' Assigning the index fires cmbZV_SelectedIndexChanged, which sets Frm, fills the combos
        ' and builds the tree. Column 0 of frmArr is used for F and column 1 for J.
        cmbZV.SelectedIndex = frmArr(Frm, IIf(FJ = "F", 0, 1))
    End Sub
    ''' <summary>
    ''' Rebuilds treeZvit from ZVREG for crTIN and the current Frm. Top nodes are years keyed by
    ''' RIK, and their children are documents keyed by GUIDzv with DREG in Tag. cmbMN and cmbTP must
    ''' already hold the current form's entries, because node text indexes into them.
    ''' </summary>
    Sub SelectList()
        ' Under Resume Next a failing statement is skipped and execution continues with the next
        ' one. Err.Clear at the top of each row discards errors left from the previous row.
        On Error Resume Next
        treeZvit.Nodes.Clear()
        FileN = ""
        Dim mFrm As Long = 0

        ' Frm is concatenated into the SQL and crTIN is bound to the single positional parameter.
        ' Ordering by RIK then PERIOD makes the year nodes appear in ascending order and the
        ' documents appear in period order within each year.
        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZVREG WHERE TIN=? AND ZV=" + CStr(Frm) + " ORDER BY RIK,PERIOD,TYP,GUIDzv", dbZvit)
        comZvit.Parameters.AddWithValue("@TIN", crTIN)
        readZvit = comZvit.ExecuteReader()
        If readZvit.HasRows = True Then
            For Each row As System.Data.Common.DbDataRecord In readZvit
                Err.Clear()
                ' A year node is added the first time its RIK appears; Find with searchAllChildren
                ' then locates it by key.
                If treeZvit.Nodes.Find(CStr(row("RIK")), True).Length = 0 Then
                    treeZvit.Nodes.Add(CStr(row("RIK")), CStr(row("RIK")))
                End If
                Dim arrNd() As TreeNode
                arrNd = treeZvit.Nodes.Find(CStr(row("RIK")), True)
                Dim mNamePeriod As String = ""
                ' For ZV 3, a period above 4 is shown as MonName(PERIOD-10), so 13 shows as
                ' MonName(3). Other periods index cmbMN from zero, so PERIOD 1 shows the first
                ' entry.
                If row("PERIOD") > 4 And row("ZV") = 3 Then
                    mNamePeriod = MonName(row("PERIOD") - 10)
                Else
                    mNamePeriod = cmbMN.Items(row("PERIOD") - 1)
                End If
                ' Frm 20 documents numbered above 400 take their month from DREG instead.
                If Frm = 20 And row("NDOC") > 400 Then
                    mNamePeriod = MonName(Month(row("DREG")))
                End If
                ' The stored TYP is turned back into a cmbTP position, the inverse of
                ' Create_Click. For Frm 5, 1→1, 6→2 and any other value→3; for Frm 1, 1→1, 2→2,
                ' 5→3 and any other value→4. Other forms store the position itself.
                mFrm = CInt(row("TYP"))
                If Frm = 5 Then mFrm = IIf(mFrm = 1, 1, IIf(mFrm = 6, 2, 3))
                If Frm = 1 Then mFrm = IIf(mFrm = 1, 1, IIf(mFrm = 2, 2, IIf(mFrm = 5, 3, 4)))
                ' The node text is "period year, type [NDOC] - file name or 'not formed'", then
                ' for Frm 20 a frmElse label, then DREG in braces. The frmElse label is picked by
                ' characters 19–20 of GUIDzv, the sequence part, with its J replaced by FJ. The
                ' double-click handler reads FileN back from this text after the first hyphen.
                treeZvit.Nodes(arrNd(0).Index).Nodes.Add(CStr(row("GUIDzv")), mNamePeriod & " " & row("RIK") & ", " & cmbTP.Items(mFrm - 1) & " [" & row("NDOC") & "] - " & IIf(Not (IsDBNull(row("FN")) OrElse row("FN") = ""), row("FN"), "Файл не сформовано") & If(Frm = 20, " - " + Replace(frmElse(num(Mid(row("GUIDzv"), 19, 2), 0)), "J", FJ), "") & " - {" & CStr(row("DREG")) & "}")
                ' Tag keeps DREG so that opening the node can restore the registration date.
                treeZvit.Nodes(arrNd(0).Index).Nodes.Item(row("GUIDzv")).Tag = row("DREG")
            Next
            readZvit.Close()

            Dim rType() As TreeNode
            ' The year of the previous month is expanded and its last document selected, so in
            ' January the previous year's node is used. If that year has no node, the indexing
            ' fails and Resume Next skips these lines.
            rType = treeZvit.Nodes.Find(CStr(Year(DateAdd(DateInterval.Month, -1, Now))), True)

            treeZvit.Nodes.Item(rType(0).Index).Expand()
            treeZvit.SelectedNode = treeZvit.Nodes(rType(0).Index).LastNode

        End If
        ' This Close also runs on the no-rows path; closing a reader that is already closed does
        ' nothing.
        readZvit.Close()
        treeZvit.Select()

    End Sub
    ''' <summary>
    ''' Sets up Frm 1 as a monthly form with years from 2011 to next year and four types, which
    ''' Create_Click maps to stored TYP codes.
    ''' </summary>
    Private Sub zE04T00()

        Frm = 1
        cmbYR.Items.Clear()
        For i As Integer = 2011 To Year(Now) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        For i As Integer = 1 To 12
            cmbMN.Items.Add(MonName(i))
        Next

        cmbTP.Items.Clear()
        cmbTP.Items.Add("Початкова")
        cmbTP.Items.Add("Початкова нова")
        cmbTP.Items.Add("Додаткова")
        cmbTP.Items.Add("Скасовуюча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True

        ' The default is the previous month. In January that is December (index 11) of the
        ' previous year (index Year-2012, since the list starts at 2011). Otherwise it is index
        ' Month-2, e.g. May gives index 3 (April).
        If Month(Now()) = 1 Then
            cmbMN.SelectedIndex = 11
        Else
            cmbMN.SelectedIndex = Month(Now()) - 2
        End If
        If Month(Now()) = 1 Then
            cmbYR.SelectedIndex = Year(Now()) - 2012
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2011
        End If
        SelectList()
    End Sub
    ''' <summary>
    ''' Sets up Frm 2 as a quarterly form with years from 2013 to next year.
    ''' </summary>
    Private Sub z_05001()

        Frm = 2
        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next

        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("II квартал")
        cmbMN.Items.Add("III квартал")
        cmbMN.Items.Add("IV квартал")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()

    End Sub
    ''' <summary>
    ''' Frm 3 serves both the "0103x" and "01035" entries. Its periods are cumulative (quarter, half
    ''' year, nine months, year) and use the same default formula as z_05001.
    ''' </summary>
    Private Sub z_01033()

        Frm = 3
        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        ' For F only, a fifth monthly reference period is added, stored as PERIOD 5 by
        ' Create_Click.
        If FJ = "F" Then
            cmbMN.Items.Add("Місяць (довідкова)")
        End If
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 4 is quarterly, with the fourth quarter labelled as the year; its defaults follow the
    ''' same quarter formula.
    ''' </summary>
    Private Sub zF01001()
        Frm = 4

        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("II квартал")
        cmbMN.Items.Add("III квартал")
        cmbMN.Items.Add("IV квартал (рік)")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 5 is annual only. Its three types become TYP 1, 6 and 4 in Create_Click.
    ''' </summary>
    Private Sub zE05T00()
        Frm = 5
        cmbYR.Items.Clear()
        For i As Integer = 2011 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        ' Before April the previous year is selected (index Year-2012); from April the current
        ' year is selected (index Year-2011).
        cmbYR.SelectedIndex = Year(Now) - IIf(Month(Now()) < 4, 2012, 2011)
        cmbMN.Items.Clear()
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = 0
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Початкова")
        cmbTP.Items.Add("Ліквідаційна")
        cmbTP.Items.Add("Призначення пенсії")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 6 is monthly from 2015. In January it defaults to December of the previous year (index
    ''' Year-2016); otherwise to the previous month.
    ''' </summary>
    Private Sub z_02095()

        Frm = 6
        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next

        cmbMN.Items.Clear()

        For i = 1 To 12
            cmbMN.Items.Add(MonName(i))
        Next

        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True

        If Month(Now()) = 1 Then
            cmbMN.SelectedIndex = 11
        Else
            cmbMN.SelectedIndex = Month(Now()) - 2
        End If
        If Month(Now()) = 1 Then
            cmbYR.SelectedIndex = Year(Now()) - 2016
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2015
        End If
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 7 defaults to the current month and year rather than the previous ones, and has two
    ''' types. Create_Click always gives its documents a new sequence number.
    ''' </summary>
    Private Sub z_30010()

        Frm = 7

        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next

        cmbMN.Items.Clear()

        For i = 1 To 12
            cmbMN.Items.Add(MonName(i))
        Next

        cmbTP.Items.Clear()
        cmbTP.Items.Add("Початкова")
        cmbTP.Items.Add("Скасовуюча")
        cmbTP.SelectedIndex = 0

        cmbMN.SelectedIndex = Month(Now()) - 1
        cmbYR.SelectedIndex = Year(Now()) - 2015

        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' For Frm 8, entry 0 of cmbMN is the whole year and entries 1–12 are months. The type combo is
    ''' disabled, so the type stays at index 0, stored as TYP 1.
    ''' </summary>
    Private Sub z_06020()
        Frm = 8
        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbYR.SelectedIndex = Year(Now) - 2013
        cmbMN.Items.Clear()
        cmbMN.Items.Add("Рік")
        For i As Integer = 1 To 12
            cmbMN.Items.Add(MonName(i))
        Next
        cmbMN.SelectedIndex = 0
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = False
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 9 is quarterly, with the same defaults as z_05001.
    ''' </summary>
    Private Sub z_08001()
        Frm = 9

        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("II квартал")
        cmbMN.Items.Add("III квартал")
        cmbMN.Items.Add("IV квартал")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 10 is annual from 2015, defaults to the current year and has its type locked to the
    ''' first entry.
    ''' </summary>
    Private Sub zJ01038()
        Frm = 10

        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbYR.SelectedIndex = Year(Now) - 2015
        cmbMN.Items.Clear()
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = 0
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = False
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 11 is monthly, with the same defaults as z_02095.
    ''' </summary>
    Private Sub z_05002()

        Frm = 11

        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next

        cmbMN.Items.Clear()
        For i = 1 To 12
            cmbMN.Items.Add(MonName(i))
        Next

        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True

        If Month(Now()) = 1 Then
            cmbMN.SelectedIndex = 11
        Else
            cmbMN.SelectedIndex = Month(Now()) - 2
        End If
        If Month(Now()) = 1 Then
            cmbYR.SelectedIndex = Year(Now()) - 2016
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2015
        End If
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 12 is quarterly, with the same defaults as z_05001.
    ''' </summary>
    Private Sub z_03020()
        Frm = 12

        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("II квартал")
        cmbMN.Items.Add("III квартал")
        cmbMN.Items.Add("IV квартал")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' For Frm 15 the years stop at the current year and there is a single type. cmbTP.Enabled is
    ''' left as the previous routine set it. With Frm 15, both profile loaders keep the full cTerrit
    ''' code.
    ''' </summary>
    Private Sub z_Stat()
        Frm = 15

        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now())
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2016
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2015
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.SelectedIndex = 0
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 16 uses cumulative periods and offers only two types.
    ''' </summary>
    Private Sub zJ02014()
        Frm = 16

        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 17 uses cumulative periods and three types, with the quarter-based defaults.
    ''' </summary>
    Private Sub zJ01019()
        Frm = 17

        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' For Frm 18 the years stop at the current year, so the Year-2015 / Year-2016 indices select
    ''' the current or previous year.
    ''' </summary>
    Private Sub zJ01081()
        Frm = 18
        cmbYR.Items.Clear()

        For i As Integer = 2015 To Year(Now())
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2016
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2015
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 19 is annual, with its type locked to the first entry; Create_Click always numbers its
    ''' documents anew.
    ''' </summary>
    Private Sub zJ03021()
        Frm = 19

        cmbYR.Items.Clear()
        For i As Integer = 2015 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbYR.SelectedIndex = Year(Now) - 2015
        cmbMN.Items.Clear()
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = 0
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = False
        SelectList()
    End Sub
    ''' <summary>
    ''' Frm 20 documents always get a new sequence number, and their tree labels include a frmElse
    ''' name.
    ''' </summary>
    Private Sub z_XXXXX()
        Frm = 20
        cmbYR.Items.Clear()
        For i As Integer = 2013 To Year(Now()) + 1
            cmbYR.Items.Add(i)
        Next
        cmbMN.Items.Clear()
        cmbMN.Items.Add("I квартал")
        cmbMN.Items.Add("6 місяців")
        cmbMN.Items.Add("9 місяців")
        cmbMN.Items.Add("Рік")
        cmbMN.SelectedIndex = IIf(Month(Now()) < 4, 3, ((Month(Now) + 2) \ 3) - 2)
        If Month(Now()) < 4 Then
            cmbYR.SelectedIndex = Year(Now()) - 2014
        Else
            cmbYR.SelectedIndex = Year(Now()) - 2013
        End If
        cmbTP.Items.Clear()
        cmbTP.Items.Add("Звітна")
        cmbTP.Items.Add("Звітна нова")
        cmbTP.Items.Add("Уточнююча")
        cmbTP.SelectedIndex = 0
        cmbTP.Enabled = True
        SelectList()
    End Sub
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' isOpening False marks creation. The double-click path sets it to True; both paths reach
        ' LoadFrm.
        isOpening = False
        Create_Click()
    End Sub
    ''' <summary>
    ''' Builds the GUIDzv for the chosen form, type, year and period, either for a new document or
    ''' pointing at the latest existing one, and then opens it through LoadFrm.
    ''' </summary>
    Private Sub Create_Click()
        Dim mTyp As Integer

        DReg = Me.DTPicker.Value.Date
        ' A working date other than today needs confirmation. AndAlso asks only when the dates
        ' differ, and a result of 0 (the "Ні" button) cancels.
        If DTPicker.Value.Date <> Today AndAlso _
        mBox("Робоча дата не дорівнює системній даті." + vbNewLine + _
             "Створити звіт з датою " + CStr(DTPicker.Value) + "?", 2, 0, "Ні", "Так", "", "", 2) = 0 Then

            Exit Sub
        End If
        ' When the menu option is checked, the send folder is emptied once per change of TN.
        ' ClrPrfl remembers the last profile, so repeated creations for the same profile do not
        ' clear it again.
        If Form1.mnuClearSend.Checked And ClrPrfl <> TN Then
            ClrPrfl = TN
            If Dir(Application.StartupPath + "\send\*") <> "" Then Kill(Application.StartupPath + "\send\*")
        End If
        mRes = 0
        ' mTyp is the 1-based position in cmbTP, mapped to the stored codes for Frm 5 (2→6, 3→4)
        ' and Frm 1 (3→5, 4→3). SelectList applies the reverse mapping.
        mTyp = cmbTP.SelectedIndex + 1
        If Frm = 5 Then mTyp = IIf(mTyp = 1, 1, IIf(mTyp = 2, 6, 4))
        If Frm = 1 Then mTyp = IIf(mTyp = 1, 1, IIf(mTyp = 2, 2, IIf(mTyp = 3, 5, 3)))

        ' Looks up the highest NDOC for this TIN, form, period (index+1) and year. For Frm 1, all
        ' non-initial types share one count through TYP>1. MAX returns one row even when nothing
        ' matches (DBNull then), so the loop runs once.
        comZvit = New OleDb.OleDbCommand("SELECT max(NDOC) as NDOC FROM ZVREG WHERE TIN=? AND TYP" _
    + IIf(Frm = 1 And mTyp > 1, ">1", "=" + CStr(mTyp)) _
    + " AND ZV=" + CStr(Frm) + " AND PERIOD=" + CStr(cmbMN.SelectedIndex + 1) + " AND RIK=" + cmbYR.Text, dbZvit)
        comZvit.Parameters.AddWithValue("@TIN", crTIN)

        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows = True Then
            For Each nmb As System.Data.Common.DbDataRecord In readZvit
                ' GUIDzv layout: characters 1–10 are the TIN left-padded with zeros, 11 is
                ' Hex36(Frm), 12 is mTyp, 13–16 the year and 17–18 the period, with the sequence
                ' appended below as 19–20. LoadFrm decodes the same offsets. For example, TIN
                ' "12345678" becomes "0012345678".
                GUIDzv = Strings.Right("0000000000" & crTIN, 10) _
                     + Hex36(Frm) + CStr(mTyp) & _
                     cmbYR.Text & Strings.Right("00" & CStr(cmbMN.SelectedIndex + 1), 2)
                ' These cases always get a fresh number: "01" when nothing exists, otherwise
                ' NDOC+1, where an NDOC above 100 is first integer-divided by 100. So 3 gives "04"
                ' and 502 gives 5+1, "06".
                If (Frm = 1 And mTyp > 1) Or (Frm = 3 And mTyp = 3) Or (Frm = 6 And mTyp = 3) Or Frm = 7 Or Frm = 8 Or Frm = 10 Or Frm = 19 Or _
                   Frm = 20 Then

                    If IsDBNull(nmb("NDOC")) Then
                        GUIDzv += "01"
                    Else
                        GUIDzv += Strings.Right("00" & (IIf(nmb("NDOC") > 100, nmb("NDOC") \ 100, nmb("NDOC")) + 1), 2)
                    End If
                Else
                    ' The other cases reuse the highest existing number, so GUIDzv points at that
                    ' document and LoadFrm opens it instead of a new one. Nothing gives "00" and 7
                    ' gives "07"; only the last two digits are kept, so 123 gives "23".
                    If IsDBNull(nmb("NDOC")) Then
                        GUIDzv += "00"
                    Else
                        GUIDzv += Strings.Right("0" & CStr(nmb("NDOC")), 2)
                        ' These messages are notices only. Their result is ignored and LoadFrm
                        ' still runs with the existing document's GUIDzv. Frm 2 gets its own
                        ' wording, and Frm 5 and 15 get none.
                        If (mTyp = 1 And Frm <> 15) And Frm <> 2 And Frm <> 5 Then
                            mBox("Ви вже створили документ з типом ’" & cmbTP.Items.Item(0) & "’ в періоді " & cmbMN.SelectedItem & " " & cmbYR.SelectedItem & " року." & vbCrLf + _
                                 "Для повторної подачі звіту вкажіть тип ’" & cmbTP.Items.Item(1) & "’", 1, 0, "Відкрити", "ОК", "", "", 2)
                        End If
                        If mTyp = 1 And Frm = 2 Then
                            mBox("Ви вже створили документ з типом ’" & cmbTP.Items.Item(0) & "’ в періоді " & cmbMN.SelectedItem & " " & cmbYR.SelectedItem & " року." & vbCrLf + _
                                 "Для доповнення даних порції №1 створіть ’" & cmbTP.Items.Item(0) & "’ з номером порції 2. Для уточнення, виправлення даних вкажіть тип ’" & cmbTP.Items.Item(1) & "’ або ’" & cmbTP.Items.Item(2) & "’", 2, 0, "Відкрити №1", "Створити №2", "", "", 2)
                        End If
                    End If
                End If
            Next
        End If
        readZvit.Close()
        LoadFrm()

    End Sub
    Private Sub treeZvit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles treeZvit.KeyDown
        ' The Delete key goes through the same confirmation as a right-click.
        If e.KeyCode = Keys.Delete Then
            DelZvit()
        End If
    End Sub
    Private Sub treeZvit_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles treeZvit.NodeMouseClick
        ' The clicked node is selected first because DelZvit works on SelectedNode, not on the
        ' node that was clicked.
        If Not e.Node.IsSelected Then e.Node.TreeView.SelectedNode = e.Node
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DelZvit()
        End If
    End Sub
    Private Sub DelZvit()
        ' Only level-1 (document) nodes can be deleted; year nodes are ignored. The prompt shows
        ' the node text up to and including "]", and a result of 1 is the "Так" button.
        If treeZvit.SelectedNode.Level = 1 Then
            If mBox("Видалити звіт?" + vbCrLf + Strings.Left(treeZvit.SelectedNode.Text, InStr(treeZvit.SelectedNode.Text, "]")), 2, 0, "Ні", "Так", "", "", 1) = 1 Then
                Dim comx As New OleDb.OleDbCommand
                On Error Resume Next
                comx.Connection = dbZvit
                ' The one parameter stays on comx while CommandText changes, so both deletes use
                ' the node's GUIDzv key. The ZV rows go first, then the ZVREG row; under Resume
                ' Next a failed delete does not stop the refresh.
                comx.Parameters.AddWithValue("@GUIDzv", treeZvit.SelectedNode.Name)
                comx.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
                comx.ExecuteNonQuery()
                comx.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
                comx.ExecuteNonQuery()
                SelectList()
            End If
        End If
    End Sub
    Private Sub treeZvit_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles treeZvit.NodeMouseDoubleClick
        ' Any error jumps to L0 and ends the handler silently.
        On Error GoTo L0
        mRes = 0
        If treeZvit.SelectedNode.Level = 1 Then
            GUIDzv = treeZvit.SelectedNode.Name
            isOpening = True
            ' FileN is the node text after the first hyphen and the character following it, or
            ' empty if there is no hyphen. DReg is taken from Tag when it parses as a date,
            ' otherwise today.
            FileN = IIf(InStr(treeZvit.SelectedNode.Text, "-") <> 0, Strings.Right(treeZvit.SelectedNode.Text, Len(treeZvit.SelectedNode.Text) - InStr(treeZvit.SelectedNode.Text, "-") - 1), "")
            DReg = IIf(IsDate(e.Node.Tag), e.Node.Tag, Today)
            LoadFrm()
        End If
L0:
    End Sub
    ''' <summary>
    ''' Loads the profile for the FZVIT path. It reads the taxpayer's REG row from dbZvit into the
    ''' shared variables, then resolves the tax office, pension code, address parts and KVED names
    ''' from dbSpr. TN is set to crTIN first, and every query here uses it.
    ''' </summary>
    Sub SelectForLoadFrmFZvit()

        TN = crTIN
        ' sKVED is refilled on each call from row 1; row 0 stays unused. Resizing it first clears
        ' codes left from a previous profile.
        ReDim sKVED(99, 2)
        Dim comx As OleDb.OleDbCommand
        Dim rowx As OleDb.OleDbDataReader
        Dim s() As String
        For I As Integer = 1 To 2
            cDir(I, 1) = ""
            cDir(I, 2) = ""
            sDir(I) = ""
        Next
        cTelP = ""
        nREG = ""
        ' Split of an empty string returns one empty element, so s(0) exists for the single-code
        ' assignments below.
        s = Split("", " ", 3)
        comRee = New OleDb.OleDbCommand("SELECT * FROM REG where TIN=?;", dbZvit)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader

        For Each row As System.Data.Common.DbDataRecord In readRee
            ' "ФОП" is removed from NAMED and runs of spaces are collapsed. The name is split into
            ' at most three words, and ReDim Preserve adds slots so ss(1) and ss(2) always exist,
            ' Nothing when a word is missing. For F, sNAME puts initials before the surname: "A B
            ' C" becomes "B. C. A".
            cNAME = Trim(Replace(row("NAMED"), "ФОП", ""))
            Do While InStr(cNAME, "  ") > 0
                cNAME = Replace(cNAME, "  ", " ")
            Loop
            Dim ss() As String
            ss = Split(cNAME, " ", 3)
            ReDim Preserve ss(3)
            If IsNothing(ss(2)) Then ss(2) = ""
            If FJ = "F" Then
                sNAME = IIf(IsNothing(ss(1)), "", Strings.Left(ss(1), 1) & ". ") + IIf(ss(2) = "", "", Strings.Left(ss(2), 1) & ". ") + ss(0)
            Else
                sNAME = cNAME
            End If

            ' cNAME is then replaced by the NAME field, so NAMED only feeds sNAME and the director
            ' data.
            cNAME = Trim(row("NAME"))

            cAdr = IIf(IsDBNull(row("ADRNS")), "", row("ADRNS"))
            cBnkMFO = IIf(IsDBNull(row("BNKMFO")), "", row("BNKMFO"))
            cBnkNAM = IIf(IsDBNull(row("BNKNAM")), "", row("BNKNAM"))
            cBnkCHT = IIf(IsDBNull(row("BNKCHT")), "", row("BNKCHT"))
            cMIN = IIf(IsDBNull(row("MINSTR")), "", row("MINSTR"))
            cNum = IIf(IsDBNull(row("ID_ERS")), "", row("ID_ERS"))
            cRISK = IIf(IsDBNull(row("RCLASS")), 0, row("RCLASS"))
            ' BUDJ values 1, 2 and 3 each set one of three flags; any other value leaves all three
            ' False.
            cBudj = row("BUDJ") = 1
            cUTOG = row("BUDJ") = 2
            cInva = row("BUDJ") = 3
            ' One "0" is prepended and the last five characters are kept: "1234" becomes "01234",
            ' and a null value becomes "0".
            cPFU = Strings.Right(0 & IIf(IsDBNull(row("PFU")), "", row("PFU")), 5)
            cKVED = Replace(row("KVED"), "_", "")
            ' Secondary codes come from PKVED as a comma-separated list with spaces removed. A
            ' null or empty PKVED falls back to the main code alone; the codes are resolved at the
            ' end.
            If IsDBNull(row("PKVED")) Then
                s(0) = cKVED
            Else
                If row("PKVED") = "" Then
                    s(0) = cKVED
                Else
                    s = Split(Replace(row("PKVED"), " ", ""), ",")
                End If
            End If
            cPodat = row("SYS")

            cDPI = row("C_STI_MAIN")

            cZIP = IIf(IsDBNull(row("ZIP")), "", row("ZIP"))
            cTel = If(IsDBNull(row("N_TEL")), "", Replace(row("N_TEL"), "-", ""))
            cTelB = IIf(IsDBNull(row("N_TELB")), "", row("N_TELB"))
            cEmail = IIf(IsDBNull(row("EMAIL")), "", row("EMAIL"))

            ' For J only, rows 1 and 2 of cDir and sDir are filled from the director and
            ' accountant fields. A name that already contains a dot is used as is; otherwise it is
            ' put in initials-first form.
            If FJ = "J" Then
                cDir(1, 1) = row("PIND")
                cDir(1, 2) = row("NAMED")
                cDir(2, 1) = IIf(IsDBNull(row("PINB")), "", row("PINB"))
                cDir(2, 2) = IIf(IsDBNull(row("NAMEB")), "", row("NAMEB"))
                ss = Split(row("NAMED"), " ", 3)
                ReDim Preserve ss(3)

                If InStr(row("NAMED"), ".") <> 0 Then
                    sDir(1) = row("NAMED")
                Else
                    sDir(1) = IIf(IsNothing(ss(1)), "", Strings.Left(ss(1), 1) & ". ") & IIf(IsNothing(ss(2)), "", Strings.Left(ss(2), 1) & ". ") + ss(0)
                End If
                ss = Split(IIf(IsDBNull(row("NAMEB")), "", row("NAMEB")), " ", 3)
                ReDim Preserve ss(3)
                If InStr(IIf(IsDBNull(row("NAMEB")), "", row("NAMEB")), ".") <> 0 Then
                    sDir(2) = row("NAMEB")
                Else
                    sDir(2) = IIf(IsNothing(ss(1)), "", Strings.Left(ss(1), 1) & ". ") & IIf(IsNothing(ss(2)), "", Strings.Left(ss(2), 1) & ". ") + ss(0)
                End If
            End If

            cOPF = CInt(row("OPF"))
            ' The OPF name is looked up and upper-cased; an OPF of zero or less leaves it empty.
            If row("OPF") > 0 Then
                comZvit = New OleDb.OleDbCommand("SELECT NU FROM D_opf WHERE kd = " & row("OPF") & ";", dbSpr)
                readZvit = comZvit.ExecuteReader()
                For Each row2 As System.Data.Common.DbDataRecord In readZvit
                    nOPF = UCase(row2("NU"))
                Next
            Else
                nOPF = ""
            End If
        Next

        ' cDPI is split into region and district parts: "0" is prepended, the last four characters
        ' kept, the first two become cREG and the last two cRAJ. So "265" → "0265" → "02" and
        ' "65". Both values are concatenated into SQL.
        cREG = Strings.Left(Strings.Right("0" + cDPI, 4), 2)
        cRAJ = Strings.Right(cDPI, 2)
        comRee = New OleDb.OleDbCommand("SELECT * FROM d_raj_00 where C_REG=" + cREG + " and C_RAJ=" + cRAJ + ";", dbSpr)
        readRee = comRee.ExecuteReader

        For Each row As System.Data.Common.DbDataRecord In readRee
            nDPI = row("NAME_STI")
            cSTI = row("C_STI")
            aSTI = row("ADRESS")
        Next

        ' An empty cPFU is looked up in orgs by tax office.
        If cPFU = "" Then
            comZvit = New OleDb.OleDbCommand("SELECT * FROM orgs where DPI=?;", dbSpr)
            comZvit.Parameters.AddWithValue("@DPI", cDPI)
            readZvit = comZvit.ExecuteReader

            For Each row As System.Data.Common.DbDataRecord In readZvit
                cPFU = Strings.Right(0 & IIf(IsDBNull(row("PFU")), "", row("PFU")), 5)
            Next
        End If

        ' REG is read a second time here, for its address fields.
        comx = New OleDb.OleDbCommand("SELECT * FROM REG where TIN=?;", dbZvit)
        comx.Parameters.AddWithValue("@TIN", TN)
        rowx = comx.ExecuteReader
        If rowx.HasRows = True Then

            For Each row2 As System.Data.Common.DbDataRecord In rowx

                comRee = New OleDb.OleDbCommand("SELECT * FROM D_11city where C_CITY=" & row2("C_CITY") & ";", dbSpr)
                readRee = comRee.ExecuteReader

                For Each row As System.Data.Common.DbDataRecord In readRee
                    ' cTerrit keeps the full code for Frm 15; otherwise its last two characters
                    ' become "00". The city ZIP is used only when the profile has none.
                    cTerrit = IIf(Frm = 15, row("C_TERRIT"), Mid(row("C_TERRIT"), 1, Len(row("C_TERRIT")) - 2) + "00")
                    If cZIP = "" Then cZIP = row("ZIP_CODE")
                    ' cTelP is the city dialling prefix without hyphens, shortened so that prefix
                    ' plus phone fits 10 characters. Prefix "0441" with a 7-digit phone keeps
                    ' "044"; a 10-digit phone leaves "". It is also empty when num gives 0 for the
                    ' prefix or there is no phone.
                    cTelP = IIf(num(Replace(row("PFIX_TEL"), "-", ""), 2) = 0 Or cTel = "", "", Strings.Left(Replace(row("PFIX_TEL"), "-", ""), 10 - IIf(Len(Replace(cTel, "-", "")) > 10, 10, Len(Replace(cTel, "-", "")))))
                    nCity = row("NAME")
                    ' The settlement-type letters are replaced in a chain, each Replace working on
                    ' the previous result, then a non-breaking space and the city name are
                    ' appended. The next line collapses a doubled "М." marker.
                    cCity = Replace(Replace(Replace(Replace(row("T_POINT"), "С", "С."), "М", "М."), "Щ", "С-ЩЕ"), "Т", "СМТ") & Chr(160) & row("NAME")
                    cCity = Replace(cCity, "М." & ChrW(160) & "М.", "М. ")
                    ' Finds the upper-level record: a C_TERRIT ending in five zeros whose first
                    ' five characters, after padding to ten, match the city's. A name containing
                    ' "РАЙОН" is cut at "/", the same record as the city gives "", and anything
                    ' else gives its type and name.
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM D_11city where right(C_TERRIT,5)='00000' and left(right('00' & C_TERRIT,10),5)=left(right('00' & " & row("C_TERRIT") & ",10),5);", dbSpr)
                    readZvit = comZvit.ExecuteReader
                    For Each row8 As System.Data.Common.DbDataRecord In readZvit
                        If InStr(row8("NAME"), "РАЙОН") > 0 Then
                            nRAJ = Strings.Left(row8("NAME"), InStr(row8("NAME"), "/") - 1)
                        Else
                            If row("C_TERRIT") = row8("C_TERRIT") Then
                                nRAJ = ""
                            Else
                                nRAJ = row8("T_POINT") & ". " & row8("NAME")
                            End If
                        End If
                    Next

                    ' nREG is the first word of the region record, the one with empty T_POINT and
                    ' a ZIP ending in 000 within cREG.
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM D_11city where  T_POINT='' AND right(ZIP_CODE,3)='000' and C_REGION=" + cREG + ";",
                                                 dbSpr)
                    readZvit = comZvit.ExecuteReader
                    For Each row7 As System.Data.Common.DbDataRecord In readZvit
                        nREG = Trim(Strings.Left(row7("NAME"), InStr(row7("NAME"), " ")))
                    Next
                Next
                cStreet = ""
                comRee = New OleDb.OleDbCommand("SELECT * FROM D_11tstr where T_STREET=" & IIf(IsDBNull(row2("T_STREET")), 0, row2("T_STREET")) & ";", dbSpr)
                readRee = comRee.ExecuteReader

                For Each row3 As System.Data.Common.DbDataRecord In readRee
                    ' The street-type abbreviation and a non-breaking space are used only when
                    ' there is a street name; the whole street is then upper-cased.
                    cStreet = If(IsDBNull(row2("C_STREET")) OrElse row2("C_STREET") = "", "", row3("SHORT") & Chr(160))
                Next

                cStreet = UCase(cStreet & row2("C_STREET"))
                cBuild = row2("HOUSE") & IIf(Not (IsDBNull(row2("HOUSE_ADD")) OrElse row2("HOUSE_ADD") = ""), "/" & row2("HOUSE_ADD"), "")
                cApt = IIf(IsDBNull(row2("APARTMENT")), "", row2("APARTMENT"))
                ' nOBL becomes "region ОБЛ., " plus either "name Р-Н, " for a district or nRAJ
                ' followed by a comma; it is empty when cREG is 26. nRAJ then drops " РАЙОН".
                nOBL = IIf(cREG = 26, "", nREG + Chr(160) & "ОБЛ., " + IIf(InStr(nRAJ, "РАЙОН") > 0, Strings.Left(nRAJ, InStr(nRAJ, " ")) & Chr(160) & "Р-Н, ", nRAJ & IIf(nRAJ = "", "", ", ")))
                nRAJ = IIf(InStr(nRAJ, "РАЙОН") > 0, Replace(nRAJ, " РАЙОН", ""), nRAJ)
                ' The composed address replaces cAdr only when ADRNS is empty or "-".
                If cAdr = "" Or cAdr = "-" Then cAdr = cCity & IIf(cStreet = "", "", ", " & cStreet) & IIf(cBuild = "", "", ", БУД." & Chr(160) & cBuild) & IIf(cApt = "", "", ", КВ." & Chr(160) & cApt)
            Next
        End If

        rowx.Close()
        ' Each code is looked up with a leading "_" and stored from sKVED row 1 up. A missing code
        ' shows a message (unless the code is empty) and ends the routine, so later codes are not
        ' loaded. i_kved advances only on a match, and the exit ends the other path.
        Dim i_kved As Integer = 0
        Do While i_kved < s.Length
            comx = New OleDb.OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
            comx.Parameters.AddWithValue("@KOD", "_" + s(i_kved))
            rowx = comx.ExecuteReader
            If rowx.HasRows = True Then
                i_kved += 1
                For Each row4 As System.Data.Common.DbDataRecord In rowx
                    sKVED(i_kved, 1) = Replace(row4("KOD"), "_", "")
                    sKVED(i_kved, 2) = row4("NU")
                Next
            Else
                If s(i_kved) <> "" Then mBox(s(i_kved) + " - КВЕД відсутній у довіднику. Відкорегуйте профіль!", 1, 0, "OK", "", "", "", 2)
                rowx.Close()
                Exit Sub
            End If
            rowx.Close()
        Loop
    End Sub
    ''' <summary>
    ''' Loads the profile for the registry path, filling the same shared variables from the r21*
    ''' tables in dbRee. Fields the registry does not hold are blanked first so that values from a
    ''' previous profile do not remain.
    ''' </summary>
    Sub SelectForLoadFrmReestr()

        ReDim sKVED(99, 2)

        cBnkMFO = ""
        cBnkNAM = ""
        cBnkCHT = ""
        cTelB = ""
        cEmail = ""
        cBudj = False
        cUTOG = False
        cInva = False
        cPFU = ""

        TN = crTIN
        cTelP = ""
        ' YR and MN fall back to the current year and month; they feed the single-tax query below.
        ' LoadFrm sets them from GUIDzv before calling this routine.
        If YR = 0 Then YR = Year(Now)
        If MN = 0 Then MN = Month(Now)
        For I As Integer = 1 To 2
            cDir(I, 1) = ""
            cDir(I, 2) = ""
            sDir(I) = ""
        Next

        comRee = New OleDb.OleDbCommand("SELECT * FROM r21taxpay where TIN=?;", dbRee)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader
        For Each row As System.Data.Common.DbDataRecord In readRee
            ' cDPI is left-padded to four characters. In FULL_NAME each double space is replaced
            ' once, not repeatedly.
            cDPI = Strings.Right("0" & row("C_STI_MAIN"), 4)
            cKVED = Replace(row("KVED"), "_", "")
            cNAME = Trim(Replace(row("FULL_NAME"), "  ", " "))
            cOPF = CInt(row("C_KIND"))
            Dim s() As String
            s = Split(cNAME, " ", 3)
            ReDim Preserve s(3)
            If FJ = "F" Then
                sNAME = IIf(IsNothing(s(1)), "", Strings.Left(s(1), 1) & ". ") + IIf(IsNothing(s(2)), "", Strings.Left(s(2), 1) & ". ") + s(0)
            Else
                sNAME = cNAME
            End If
        Next

        cREG = Strings.Left(Strings.Right("0" + cDPI, 4), 2)
        cRAJ = Strings.Right(cDPI, 2)
        comRee = New OleDb.OleDbCommand("SELECT * FROM d_raj_00 where C_REG=" + cREG + " and C_RAJ=" + cRAJ + ";", dbSpr)
        readRee = comRee.ExecuteReader
        For Each row As System.Data.Common.DbDataRecord In readRee
            nDPI = row("NAME_STI")
            cSTI = row("C_STI")
            aSTI = row("ADRESS")
        Next
        ' PFUO is taken as stored, without the padding the other loader applies.
        comZvit = New OleDb.OleDbCommand("SELECT * FROM orgs where DPI=?;", dbSpr)
        comZvit.Parameters.AddWithValue("@DPI", cDPI)

        readZvit = comZvit.ExecuteReader
        For Each row As System.Data.Common.DbDataRecord In readZvit
            cPFU = row("PFUO")
        Next

        ' Only the address row with C_ADR=1 is used.
        Dim comx As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM r21paddr where TIN=? and C_ADR=1;", dbRee)
        comx.Parameters.AddWithValue("@TIN", TN)
        Dim rowx As OleDb.OleDbDataReader = comx.ExecuteReader

        If rowx.HasRows = True Then
            For Each row2 As System.Data.Common.DbDataRecord In rowx
                comRee = New OleDb.OleDbCommand("SELECT * FROM D_11city where C_CITY=" & row2("C_CITY") & ";", dbSpr)
                readRee = comRee.ExecuteReader

                For Each row As System.Data.Common.DbDataRecord In readRee
                    ' Here cTerrit comes from the address row (row2), not from the city record.
                    cTerrit = IIf(Frm = 15, row2("C_TERRIT"), Mid(row2("C_TERRIT"), 1, Len(row2("C_TERRIT")) - 2) + "00")
                    cZIP = row("ZIP_CODE")
                    cTel = IIf(IsDBNull(row2("N_TEL")), "", row2("N_TEL"))
                    cTelP = Replace(row("PFIX_TEL"), "-", "")
                    nCity = row("NAME")
                    cCity = Replace(Replace(Replace(Replace(row("T_POINT"), "С", "С."), "М", "М."), "Щ", "С-ЩЕ"), "Т", "СМТ") & Chr(160) & row("NAME")
                    cCity = Replace(cCity, "М." & ChrW(160) & "М.", "М. ")
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM D_11city where C_TERRIT=?;", dbSpr)
                    ' The upper-level record is found by the address C_TERRIT with its last five
                    ' characters replaced by zeros, passed as a parameter.
                    comZvit.Parameters.AddWithValue("@C_TERRIT", Strings.Left(row2("C_TERRIT"), Len(row2("C_TERRIT")) - 5) + "00000")
                    readZvit = comZvit.ExecuteReader
                    For Each row8 As System.Data.Common.DbDataRecord In readZvit
                        If InStr(row8("NAME"), "РАЙОН") > 0 Then
                            nRAJ = Strings.Left(row8("NAME"), InStr(row8("NAME"), "/") - 1)
                        Else
                            If row("C_TERRIT") = row8("C_TERRIT") Then
                                nRAJ = ""
                            Else
                                nRAJ = row8("T_POINT") & ". " & row8("NAME")
                            End If
                        End If
                    Next
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM D_11city where  T_POINT='' AND right(ZIP_CODE,3)='000' and C_REGION=" + cREG + ";", dbSpr)
                    readZvit = comZvit.ExecuteReader
                    For Each row7 As System.Data.Common.DbDataRecord In readZvit
                        ' nREG keeps the text up to and including the first space; it is not
                        ' trimmed here.
                        nREG = Strings.Left(row7("NAME"), InStr(row7("NAME"), " "))
                    Next
                Next
                Dim row3 As System.Data.Common.DbDataRecord
                cStreet = ""
                comRee = New OleDb.OleDbCommand("SELECT * FROM D_11tstr where T_STREET=" & IIf(IsDBNull(row2("T_STREET")), 0, row2("T_STREET")) & ";", dbSpr)
                readRee = comRee.ExecuteReader

                ' The abbreviation always ends with a dot; the street name from D_s_street is then
                ' appended after a non-breaking space.
                For Each row3 In readRee
                    cStreet = row3("SHORT") & IIf(Strings.Right(row3("SHORT"), 1) = ".", "", ".")
                Next

                Dim row4 As System.Data.Common.DbDataRecord
                comRee = New OleDb.OleDbCommand("SELECT * FROM D_s_street where C_STREET=" & IIf(IsDBNull(row2("C_STREET")), 0, row2("C_STREET")) & ";", dbRee)
                readRee = comRee.ExecuteReader
                For Each row4 In readRee
                    cStreet = cStreet + Chr(160) & row4("NAME")
                Next

                cBuild = row2("HOUSE") & IIf(IsDBNull(row2("HOUSE_ADD")), "", "/" & row2("HOUSE_ADD"))
                cApt = IIf(IsDBNull(row2("APARTMENT")), "", row2("APARTMENT"))

            Next
            ' These run after the address loop, so they use the last address row's values, and
            ' cAdr is always rebuilt.
            nOBL = IIf(cREG = 26, "", nREG + Chr(160) & "ОБЛ., " + IIf(InStr(nRAJ, "РАЙОН") > 0, Strings.Left(nRAJ, InStr(nRAJ, " ")) & Chr(160) & "Р-Н, ", nRAJ & IIf(nRAJ = "", "", ", ")))
            nRAJ = IIf(InStr(nRAJ, "РАЙОН") > 0, Replace(nRAJ, " РАЙОН", ""), nRAJ)
            cAdr = cCity & IIf(cStreet = "", "", ", " & cStreet) & IIf(cBuild = "", "", ", БУД." & Chr(160) & cBuild) & IIf(cApt = "", "", ", КВ." & Chr(160) & cApt)

        End If

        Dim row5 As System.Data.Common.DbDataRecord
        comRee = New OleDb.OleDbCommand("SELECT * FROM r21manager where TIN=?;", dbRee)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader
        For Each row5 In readRee
            ' A manager's phone is used only when the address row gave none.
            cTel = IIf(cTel = "", IIf(IsDBNull(row5("N_TEL")), "", row5("N_TEL")), cTel)
            If FJ = "J" Then
                ' For J, C_POST is used directly as the row index, so posts 1 and 2 fill the
                ' director and accountant slots that Form2_Load displays.
                cDir(row5("C_POST"), 1) = IIf(IsDBNull(row5("PIN")), "", row5("PIN"))
                cDir(row5("C_POST"), 2) = IIf(IsDBNull(row5("NAME")), "", row5("NAME"))
                Dim ss() As String
                ss = Split(row5("NAME"), " ", 3)
                ReDim Preserve ss(3)
                If InStr(row5("NAME"), ".") <> 0 Then
                    sDir(row5("C_POST")) = row5("NAME")
                Else
                    sDir(row5("C_POST")) = IIf(IsNothing(ss(1)), "", Strings.Left(ss(1), 1) & ". ") & IIf(IsNothing(ss(2)), "", Strings.Left(ss(2), 1) & ". ") + ss(0)
                End If
            End If
        Next

        Dim row6 As System.Data.Common.DbDataRecord
        comRee = New OleDb.OleDbCommand("SELECT * FROM r21esv where TIN=?;", dbRee)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader
        For Each row6 In readRee
            cNum = row6("ID_ERS")
            cRISK = IIf(IsDBNull(row6("RCLASS")), 0, row6("RCLASS"))
        Next

        ' Any r21edpodat row with DATA_K after the first day of MN/YR (an Access #month/day/year#
        ' literal) sets cPodat to 2 for F or 4 for J. Otherwise cPodat keeps its earlier value.
        comRee = New OleDb.OleDbCommand("SELECT * FROM r21edpodat where TIN=? AND DATA_K>#" + CStr(MN) + "/01/" + CStr(YR) + "#;", dbRee)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader
        If readRee.HasRows = True Then
            cPodat = IIf(FJ = "F", 2, 4)
        End If

        comRee = New OleDb.OleDbCommand("SELECT NU FROM D_opf WHERE kd = " & cOPF & ";", dbSpr)
        readRee = comRee.ExecuteReader
        For Each row2 As System.Data.Common.DbDataRecord In readRee
            nOPF = UCase(row2("NU"))
        Next
        ' Codes are resolved in KVED order. Unlike the REG loader, a code missing from d_kved is
        ' skipped silently and the loop continues.
        Dim mI As Integer = 0
        comRee = New OleDb.OleDbCommand("SELECT KVED FROM r21pkved where TIN=? ORDER BY KVED;", dbRee)
        comRee.Parameters.AddWithValue("@TIN", TN)
        readRee = comRee.ExecuteReader
        If readRee.HasRows = True Then
            For Each rowKved As System.Data.Common.DbDataRecord In readRee
                comx = New OleDb.OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
                comx.Parameters.AddWithValue("@KOD", "_" + Replace(rowKved("KVED"), "_", ""))
                rowx = comx.ExecuteReader
                If rowx.HasRows = True Then
                    For Each row4 As System.Data.Common.DbDataRecord In rowx
                        mI += 1
                        sKVED(mI, 1) = Replace(row4("KOD"), "_", "")
                        sKVED(mI, 2) = row4("NU")
                    Next
                End If
                rowx.Close()
            Next
        End If
        cTel = Replace(cTel, "-", "")

        ' This is the same prefix-length rule as in the REG loader, applied after the hyphens are
        ' removed.
        cTelP = IIf(num(cTelP, 2) = 0 Or cTel = "", "", Strings.Left(cTelP, 10 - IIf(Len(cTel) > 10, 10, Len(cTel))))
        readRee.Close()

        ' The first row in descending order is the latest end date. The icon is red when that date
        ' has passed, yellow within a month of it, and normal otherwise; Tag keeps the date for
        ' the tooltip. Exceptions are swallowed, and since Visible is cleared first, the icon then
        ' stays hidden.
        Try
            pbCrt.Visible = False
            comRee = New OleDb.OleDbCommand("SELECT data_end FROM r21acsk WHERE tin = ? order by data_end desc;", dbRee)
            comRee.Parameters.AddWithValue("@tin", TN)
            readRee = comRee.ExecuteReader
            readRee.Read()
            If readRee.HasRows = True Then
                If readRee(0) < Today Then
                    pbCrt.Image = My.Resources.certR
                ElseIf DateAdd(DateInterval.Month, -1, readRee(0)) < Today Then
                    pbCrt.Image = My.Resources.certY
                Else
                    pbCrt.Image = My.Resources.cert
                End If
                pbCrt.Visible = True
                pbCrt.Tag = readRee(0)
            End If
            readRee.Close()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub pbCrt_MouseHover(sender As Object, e As EventArgs) Handles pbCrt.MouseHover
        ' The tooltip shows the certificate end date kept in Tag, placed up and to the left of the
        ' icon.
        ToolTip1.Show(pbCrt.Tag, sender, -15, -40)
    End Sub
    Private Sub pbCrt_MouseLeave(sender As Object, e As EventArgs) Handles pbCrt.MouseLeave
        ToolTip1.Hide(sender)
    End Sub
    ''' <summary>Report types whose forms this version does not hold.</summary>
    Private Sub NoFrm(ByVal code As String)
        mBox(code & " - форма звіту відсутня у цій версії програми", 1, 0, "ОК")
    End Sub
    ''' <summary>
    ''' Decodes GUIDzv into ZV, TP, YR, MN and CN at the offsets Create_Click writes, then reloads
    ''' the profile so that Frm-dependent values such as cTerrit are current. It then fixes DReg and
    ''' FDate and opens the form chosen by Frm and date. GUIDzv, Frm, DReg and the picker must be
    ''' set before calling.
    ''' </summary>
    Sub LoadFrm()
        TN = crTIN
        ' Position 11 is read as one digit through Hex_to_Dec. CN reads from position 19, and Mid
        ' returns only the characters that exist there.
        ZV = Hex_to_Dec(Mid(GUIDzv, 11, 1))
        TP = CInt(Mid(GUIDzv, 12, 1))
        YR = CInt(Mid(GUIDzv, 13, 4))
        MN = CInt(Mid(GUIDzv, 17, 2))
        CN = CInt(Mid(GUIDzv, 19, 6))


        If FZVIT Then
            SelectForLoadFrmFZvit()
        Else
            SelectForLoadFrmReestr()
        End If

        Try
            tmpFDate = FormatDateTime(DTPicker.Value, DateFormat.ShortDate)
            ' If the picker shows today and DReg is not later than that, DReg is kept, so an
            ' opened document keeps its registration date. Any other picker date replaces DReg.
            If tmpFDate = Today And DReg <= tmpFDate Then
            Else
                DReg = tmpFDate
            End If
            tmpFDate = FormatDateTime(DReg, DateFormat.ShortDate)
            ' FDate is DReg as ddMMyyyy: day 5 of month 3 gives "0503" followed by the four-digit
            ' year.
            FDate = tmpFDate.ToString("ddMMyyyy")

            frmName = "ФриЗвит " & InfoVers(0) & "." & InfoVers(1) & "." & InfoVers(2) & "." & InfoVers(3)
            ' Each case either shows a report form and falls through to Me.Hide, or calls NoFrm
            ' and exits with this dialog still visible. Form versions are chosen by comparing
            ' year*100+month of the working date with each case's threshold.
            Select Case Frm
                Case 1
                    NoFrm("JE04") : Exit Sub
                Case 2
                    NoFrm("J05001") : Exit Sub
                Case 3
                    If FJ = "F" Then
                        J01033.Show()
                    Else
                        J01035.Show()
                    End If
                Case 4
                    ' The wait indicator is on while the chosen version of the form loads and is
                    ' switched off after Show.
                    waiter(Me, True)
                    If (tmpFDate.Year * 100 + tmpFDate.Month) < 201504 Then
                        J01001.Show()
                        waiter(Me, False)
                    Else
                        J0100104.Show()
                        waiter(Me, False)
                    End If
                Case 5
                    ' Frm 5 also requires the report year YR from GUIDzv to reach the year in the
                    ' condition before the newer form is used.
                    If YR >= 2016 AndAlso (tmpFDate.Year * 100 + tmpFDate.Month) >= 201809 Then
                        J30005.Show()
                    Else
                        JE05.Show()
                    End If
                Case 6
                    NoFrm("J02095") : Exit Sub
                Case 7
                    NoFrm("J30010") : Exit Sub
                Case 8
                    If (tmpFDate.Year * 100 + tmpFDate.Month) < 201801 Then
                        J06020.Show()
                    Else
                        J0602006.Show()
                    End If
                Case 9
                    If (tmpFDate.Year * 100 + tmpFDate.Month) < 201604 Then
                        NoFrm("J08001") : Exit Sub
                    Else
                        NoFrm("J0800104") : Exit Sub
                    End If
                Case 10
                    NoFrm("J01038") : Exit Sub

                Case 11
                    NoFrm("J05002") : Exit Sub
                Case 12
                    NoFrm("J03020") : Exit Sub
                Case 15
                    NoFrm("FormStat") : Exit Sub

                Case 16
                    NoFrm("J02014") : Exit Sub
                Case 17
                    J01019.Show()
                Case 18
                    If (tmpFDate.Year * 100 + tmpFDate.Month) < 201710 Then
                        J01081.Show()
                    Else
                        J0108104.Show()
                    End If
                Case 19
                    NoFrm("J03021") : Exit Sub
                Case 20
                    NoFrm("Jxxxxx") : Exit Sub
            End Select

            ' The dialog is hidden, not disposed, so the Disposed handler does not run here.
            Me.Hide()
        Catch ex As Exception
            ' Exceptions raised while the report form loads are shown in a message box.
            mBox(ex.Message, 1, 0, "OK", "ОК", "", "", 2)
        End Try


    End Sub
    Private Sub Link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        System.Diagnostics.Process.Start("http://support.example/index.php?name=Files&op=cat&id=11")
    End Sub

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
        ' The position is recorded only while the left button is down, i.e. while the user drags
        ' the window. The Activated handler below restores it, so the dialog reappears where the
        ' user left it.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Me.Location
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Location = LT
    End Sub

    Private Sub DTPicker1_CloseUp(sender As Object, e As EventArgs) Handles DTPicker.CloseUp
        ' After a date is picked, focus moves to the create button.
        Button1.Focus()
    End Sub
    ''' <summary>
    ''' Frm is reset to 1 first, so an item that matches no case leaves Frm at 1 with the combos
    ''' from the previous choice. The code is characters 2–6 of the item text, after the one-letter
    ''' prefix, so the F and J labels give the same code. "0103x" and "01035" both use z_01033.
    ''' </summary>
    Private Sub cmbZV_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbZV.SelectedIndexChanged
        Frm = 1
        Select Case Mid(cmbZV.SelectedItem, 2, 5)
            Case "30004"
                zE04T00()
            Case "30005"
                zE05T00()
            Case "01001", "01002"
                zF01001()
            Case "01019"
                zJ01019()
            Case "0103x"
                z_01033()
            Case "01035"
                z_01033()
            Case "01038"
                zJ01038()
            Case "01081"
                zJ01081()
            Case "02014"
                zJ02014()
            Case "02095"
                z_02095()
            Case "03020"
                z_03020()
            Case "03021"
                zJ03021()
            Case "05001"
                z_05001()
            Case "05002"
                z_05002()
            Case "06020"
                z_06020()
            Case "08001"
                z_08001()
            Case "30010"
                z_30010()
            Case "01xxx"
                z_Stat()
            Case "xxxxx"
                z_XXXXX()
        End Select
    End Sub
End Class
