' The land payment declaration: J06020 (Form2's working date before 01.2018) and J0602006, opened
' through Form1/Form2 for a company profile and driven through their own fields and buttons.
Public Class J06020Tests
    ''' <summary>
    ''' Cadastral number typed in most rows; its first ten digits equal the KOATUU 5310100000 that
    ''' the profile puts into txtKOATUU, which the cadastral check compares against.
    ''' </summary>
    Private Const Cad As String = "5310100000:01:001:0001"

    ''' <summary>A fresh database and profile (unless fresh is False) and a new report; period 1 is the year.</summary>
    Private Shared Function Open(ByVal typ As Integer, ByVal yr As Integer, ByVal work As Date, Optional ByVal fresh As Boolean = True, Optional ByVal period As Integer = 1) As Form
        ' Both statements after Then belong to the single-line If, so fresh:=False keeps the
        ' database and any filing an earlier Open saved, which is how a 2016 or 2017 filing is
        ' carried into the next year.
        If fresh Then TestDb.Reset() : TestDb.AddProfile("34567890")
        Siz = 1 ' as Splash sets it for a 96 dpi screen
        ' typ picks the filing type (1 for a new filing, 3 for the clarifying one in these tests);
        ' callers cast the result to J06020 or J0602006, chosen by year and working date.
        Return TestDb.OpenReport("34567890", 8, typ, yr, period, work)
    End Function

    ''' <summary>Types the values into row r's cells from column 1 on ("" leaves a cell), as a user does.</summary>
    Private Shared Sub Row(ByVal f As Object, ByVal r As Integer, ByVal ParamArray v() As String)
        ' v(c - 1) goes to column c, so leading empty strings skip columns: five "" and then Cad
        ' types the cadastral number straight into column 6.
        For c As Integer = 1 To v.Length
            If v(c - 1) <> "" Then Cell(f, r, c, v(c - 1))
        Next
    End Sub

    Private Shared Sub Cell(ByVal f As Object, ByVal r As Integer, ByVal c As Integer, ByVal v As String)
        ' Cells are named r * 100 + c and sit on vPanel(r \ 1500): row 1 column 1 is "101" on
        ' vPanel(0), and row 1501 column 11 is "150111" on vPanel(1).
        Dim tb As Control = f.vPanel(r \ 1500).Controls(CStr(r * 100 + c))
        tb.Focus() : Application.DoEvents()
        ' Setting Text raises no key event, so the form's KeyDown handler is called directly with
        ' a digit key to mark the cell as typed.
        tb.Text = v : f.txt_KeyDown(tb, New KeyEventArgs(Keys.D0))
        ' Moving focus to NumSheet makes the cell lose focus; the checks and sums asserted after a
        ' Cell call come from this step.
        CType(f, Form).Controls("NumSheet").Focus() : Application.DoEvents()
    End Sub

    ''' <summary>Focuses row r's cell c and double-clicks item i of the pick list it opens.</summary>
    Private Shared Sub Pick(ByVal f As Object, ByVal r As Integer, ByVal c As Integer, ByVal i As Integer)
        ' Focusing the cell shows PanelSPR with that column's list, so SelectedIndex can only be
        ' set after it.
        CType(f.vPanel(r \ 1500).Controls(CStr(r * 100 + c)), Control).Focus() : Application.DoEvents()
        Dim lst As ListBox = CType(f, Form).Controls("PanelSPR").Controls("lstSPR")
        lst.SelectedIndex = i
        ' OnMouseDoubleClick is protected, hence the reflection; the double-click, not the
        ' selection, writes the item into the cell.
        GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lst, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    ''' <summary>
    ''' Runs act, which opens one modal window, and answers it from a timer: text into its text box,
    ''' then "Так" (Dialog1's bt1) or the window's default button. Later dialogs are skipped again.
    ''' </summary>
    Private Shared Sub Reply(ByVal act As Action, Optional ByVal text As String = Nothing)
        ' act does not return until its modal window closes, so the answer has to come from a
        ' timer ticking inside that window's message loop.
        Dim t As New Timer With {.Interval = 300, .Enabled = True}
        AddHandler t.Tick, Sub()
                               ' The last visible modal form is the newest dialog; until one
                               ' appears the tick returns and polling goes on.
                               Dim d As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Visible AndAlso o.Modal)
                               If d Is Nothing Then Return
                               ' Stopping at the first dialog found answers exactly one window per
                               ' Reply.
                               t.Stop()
                               For Each c As Control In d.Controls
                                   If text IsNot Nothing AndAlso TypeOf c Is TextBox Then c.Text = text
                               Next
                               ' Any window other than Dialog1 needs an AcceptButton for this
                               ' branch.
                               If TypeOf d Is FreeZvit.Dialog1 Then CType(d.Controls("bt1"), Button).PerformClick() Else d.AcceptButton.PerformClick()
                               mBoxShow = True
                           End Sub
        FreeZvit.My.MyProject.Forms.Dialog1.Dispose() ' skipped dialogs leave their buttons hidden
        mBoxShow = False
        act()
        ' Disposed even when no dialog came, so a leftover timer cannot answer a window in a later
        ' step.
        t.Dispose()
        mBoxShow = True
    End Sub

    Private Shared Function Sent() As String
        ' The files are read as code page 1251, so the Cyrillic text in the XML matches the test's
        ' strings.
        Return IO.File.ReadAllText(Application.StartupPath & "/send/" & FileN & ".xml", Text.Encoding.GetEncoding(1251))
    End Function

    Private Shared Function Plot(ByVal f As Object, ByVal r As Integer, ByVal n As Integer) As String
        ' A row becomes one "|"-joined string of Pole(r, 1..n), so a whole row can be compared
        ' before and after save, reopen or import.
        Return String.Join("|", Enumerable.Range(1, n).Select(Function(c) CStr(f.Pole(r, c))))
    End Function

    ''' <summary>The writer's file imported back through the menu's file dialog.</summary>
    Private Shared Sub Import(ByVal dlg As OpenFileDialog, ByVal menu As ToolStripItem)
        ' With FileName preset to the file just written, accepting the dialog imports exactly that
        ' file.
        dlg.FileName = Application.StartupPath & "/send/" & FileN & ".xml"
        Reply(Sub() menu.PerformClick())
    End Sub

    <Fact>
    Public Sub J06020_NewFilingSumsThePlotIntoTheMonths()
        ' A working date in June 2017 opens the J06020 form.
        Dim f As FreeZvit.J06020 = Open(1, 2017, #6/15/2017#)
        Assert.Equal("Оберіть тип звіту:", FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text)
        Assert.Equal("5310100000", f.txtKOATUU.Text)
        Assert.Equal({"1601", "1601"}, f.cmbDPI.Items.Cast(Of String)())
        ' Item 0 of the category list gives "01"; item 2 of column 2's three-item list gives 3.
        Pick(f, 1, 1, 0)
        Assert.Equal("01", f.Pole(1, 1))
        Pick(f, 1, 2, 2)
        Assert.Equal(3, f.lstSPR.Items.Count)
        Assert.Equal(3D, num(f.Pole(1, 2)))
        ' Area 2 in column 7, value 1000 in column 8 and rate 1 in column 10 give the year's sum
        ' in column 14: 2 × 1000 × 1 % = 20,00.
        Row(f, 1, "", "", "", "", "", Cad, "2", "1000", "", "1")
        Assert.Equal("20,00", f.Pole(1, 14))
        Assert.Equal("20,00", f.txt3000.Text)
        ' 20 / 12 rounds to 1,67 per month, and txt3012 holds the remainder, 20 − 11 × 1,67 =
        ' 1,63, so the months add up exactly to the year.
        Assert.Equal("1,67", f.txt3001.Text)
        Assert.Equal("1,63", f.txt3012.Text)
        ' A 50 % relief halves the year's sum.
        Cell(f, 1, 12, "50")
        ' With 50 in column 12, column 13 holds 20 × 50 % = 10,00.
        Assert.Equal("10,00", f.Pole(1, 13))
        Assert.Equal("10,00", f.txt3000.Text)
    End Sub

    <Fact>
    Public Sub J06020_ChecksNameTheFaultyField()
        Dim f As FreeZvit.J06020 = Open(1, 2017, #6/15/2017#)
        ' Each bad value is typed on its own, and Label1 names the fault of that cell.
        Cell(f, 1, 1, "99")
        Assert.Equal("Невірна категорія, оберіть з довідника", f.Label1.Text)
        ' Control "101" is row 1 column 1; it turns yellow while its value is invalid.
        Assert.Equal(Drawing.Color.Yellow, f.vPanel(0).Controls("101").BackColor)
        ' A valid category comes first, so the label then reports column 4, where month 13 is out
        ' of range.
        Row(f, 1, "01", "", "", "13.2015")
        Assert.StartsWith("Невірна дата (від 01.1991 до", f.Label1.Text)
        Cell(f, 1, 6, "5310100000-01")
        Assert.Equal("Невірний формат (xxxxxxxxxx:xx:xxx:xxxx) (10:2:3:4 цифри)", f.Label1.Text)
        ' The format is right, but the first ten digits 5320000000 differ from the KOATUU
        ' 5310100000.
        Cell(f, 1, 6, "5320000000:01:001:0001")
        Assert.Equal("Кадастровий номер не відповідає коду території (КОАТУУ)", f.Label1.Text)
        Cell(f, 1, 7, "0")
        Assert.Equal("Поле обов’язкове для заповнення і не повинно дорівнювати 0", f.Label1.Text)
        ' Column 11 wants eight digits and gets four.
        Cell(f, 1, 11, "1801")
        Assert.Equal("Невірний формат (xxxxxxxx) (8 цифр)", f.Label1.Text)
        ' Setting txtKOATUU.Text without moving focus still records the fault, which is read from
        ' Errors instead of Label1.
        f.txtKOATUU.Text = "53101"
        Assert.Equal("Помилкове значення КОАТУУ", f.Errors(101))
    End Sub

    <Fact>
    Public Sub J06020_SaveReopenFileImportAndClose()
        Dim f As FreeZvit.J06020 = Open(1, 2017, #6/15/2017#)
        ' "3/2015" in column 4 comes back as "03.2015" after reopening and is written as 032015 in
        ' the XML.
        Row(f, 1, "01", "1", "АБВ 123", "3/2015", "77", Cad, "2", "1000", "", "1")
        ' btnDopovn opens a window with a text box; the text typed there is written as HDOPOVN.
        Reply(Sub() f.btnDopovn.PerformButtonClick(), "Ділянку продано")
        ' Button1 saves, and Plot is taken after it, so the reopened form is compared with what
        ' was stored.
        f.Button1.PerformClick()
        Dim saved As String = Plot(f, 1, 14)
        f.Dispose()
        ' LoadFrm on Form2 reopens the saved filing as the newest open form.
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        f = Application.OpenForms(Application.OpenForms.Count - 1)
        Assert.Equal(saved, Plot(f, 1, 14))
        Assert.Equal("03.2015", f.vPanel(0).Controls("104").Text)
        Assert.False(f.cmbZem.Enabled)

        ' Button2 writes the send file and sets FileN; numbers show a comma on screen but a point
        ' in the XML (20.00, 1.63).
        f.Button2.PerformClick()
        Assert.Equal("16010034567890J0602005100000000151220171601", FileN)
        Dim xml As String = Sent()
        Assert.Contains("<C_DOC_SUB>020</C_DOC_SUB>", xml)
        Assert.Contains("<C_DOC_VER>5</C_DOC_VER>", xml)
        Assert.Contains("<PERIOD_TYPE>5</PERIOD_TYPE>", xml)
        Assert.Contains("<C_STI_ORIG>1601</C_STI_ORIG>", xml)
        Assert.Contains("<HPZ>1</HPZ>", xml)
        Assert.Contains("<T1RXXXXG5D ROWNUM=""1"">032015</T1RXXXXG5D>", xml)
        Assert.Contains("<T1RXXXXG16 ROWNUM=""1"">20.00</T1RXXXXG16>", xml)
        Assert.Contains("<R3012>1.63</R3012>", xml)
        Assert.Contains("<HDOPOVN>Ділянку продано</HDOPOVN>", xml)

        ' Columns 6 and 8 are emptied so that equality after import shows the file put them back.
        f.Pole(1, 6) = "" : f.Pole(1, 8) = ""
        Import(f.OpenFileDialog1, f.mnuImpXml)
        Assert.Equal(saved, Plot(f, 1, 14))
        ' With the send file blocked, Button2 must not report it as formed.
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", f.Button2))

        ' Print: the same file, into output\ for the template.
        f.GetType().GetMethod("formFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {False})
        ' formFile is non-public and is called through reflection with False; the file it writes
        ' into output\ must carry the cadastral number.
        Assert.Contains(Cad, IO.File.ReadAllText(Application.StartupPath & "/output/" & FileN & ".xml", Text.Encoding.GetEncoding(1251)))

        ' Closing asks about the imported changes ("Ні"); Form2 lists the filing with its file.
        Dim sentName As String = FileN
        ' After Button4 the form is disposed and Form2 is shown again.
        Reply(Sub() f.Button4.PerformClick())
        Assert.True(f.IsDisposed)
        With FreeZvit.My.MyProject.Forms.Form2
            Assert.True(.Visible)
            ' The sent file's name appears in the first child of treeZvit's first node.
            Assert.Contains(sentName, .treeZvit.Nodes(0).Nodes(0).Text)
        End With
    End Sub

    <Fact>
    Public Sub J06020_SheetsAndRowDelete()
        Dim f As FreeZvit.J06020 = Open(1, 2017, #6/15/2017#)
        ' Index 1 of cmbZem enables the second table Pn1, whose rows start at 1501.
        f.cmbZem.SelectedIndex = 1
        Assert.True(f.Pn1.Enabled)
        ' The rate sits in column 9 here: 1 × 1000 × 3 % = 30 and 1 × 1000 × 6 % = 60, so 90,00 in
        ' all.
        Row(f, 1501, "01", "3.2015", "", "", "", Cad, "1", "1000", "3")
        Row(f, 1502, "01", "4.2015", "", "", "", Cad, "1", "1000", "6")
        Assert.Equal("90,00", f.txt3000.Text)
        ' Sheet 2 of Pn1 starts at row 1516, so its first control is named "151601".
        f.NumSheet.Value = 2
        Reply(Sub() f.BtnSheet.PerformClick())
        Assert.Equal("151601", f.Pn1.Controls(0).Name)
        f.NumSheet.Value = 1 : f.BtnSheet.PerformClick()
        ' Button "150111" (row 1501, column 11) deletes the row once Reply confirms; row 1502
        ' moves up into 1501 and the total drops to its 60,00.
        Reply(Sub() CType(f.Pn1.Controls("150111"), Button).PerformClick())
        Assert.Equal("04.2015", f.Pole(1501, 2))
        Assert.True(String.IsNullOrEmpty(f.Pole(1502, 1)))
        Assert.Equal("60,00", f.txt3000.Text)
    End Sub

    <Fact>
    Public Sub J06020_LastYearsPlotsComeIn2017Indexed()
        Dim f As FreeZvit.J06020 = Open(1, 2016, #6/15/2016#)
        Row(f, 1, "02", "1", "", "", "", Cad, "2", "1000", "", "1")
        f.Button1.PerformClick() : f.Dispose()
        ' fresh:=False keeps the saved 2016 filing, whose plot comes into 2017 with value 1060,00,
        ' so the sum becomes 2 × 1060 × 1 % = 21,20.
        f = Open(1, 2017, #6/15/2017#, False)
        Assert.Equal("1060,00", f.Pole(1, 8))
        Assert.Equal("21,20", f.txt3000.Text)
        Assert.StartsWith("По землях не сільськогосподарського призначення", FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text)
    End Sub

    <Fact>
    Public Sub J06020_ClarifyingFilingChargesUnderpaymentFineAndPenalty()
        ' typ 3 sets CN to 101 and shows Gr5 and PanelUT; Pn0 stays disabled until tUd and tUm are
        ' both filled, which also hides PanelUT.
        Dim f As FreeZvit.J06020 = Open(3, 2017, #11/20/2017#)
        Assert.Equal(101, CN)
        Assert.True(f.Gr5.Visible)
        Assert.True(f.PanelUT.Visible)
        Assert.False(f.Pn0.Enabled)
        f.tUd.Text = "1" : f.tUm.Text = "1"
        Assert.False(f.PanelUT.Visible)
        Row(f, 1, "01", "1", "", "", "", Cad, "12", "1000", "", "1")
        ' 10 a month more than declared; January to September are overdue by 20.11.2017.
        Assert.Equal("90,00", f.txt3113.Text)
        Assert.Equal("2,70", f.txt3114.Text)
        Assert.Equal("2,30", f.txt3115.Text)
        f.Button2.PerformClick()
        Assert.Equal("16010034567890J0602005" & "3000000101" & "51220171601", FileN)
        ' The clarifying file carries HZU = 1.
        Assert.Contains("<HZU>1</HZU>", Sent())
        Assert.Contains("<R3113>90.00</R3113>", Sent())
    End Sub

    <Fact>
    Public Sub J0602006_NewFilingJoinsTypeAndExportAndChecksItsFields()
        ' From 2018 the working date opens J0602006.
        Dim f As FreeZvit.J0602006 = Open(1, 2018, #3/15/2018#)
        Assert.Equal(22, f.Pn0.Controls("201").Top)
        ' Here the type is chosen in cmbType: index 2 shows Gr5 and sets CN to 101, and index 0
        ' sets CN back to 1.
        f.cmbType.SelectedIndex = 2
        Assert.True(f.Gr5.Visible)
        Assert.Equal(101, CN)
        f.cmbType.SelectedIndex = 0
        Assert.Equal(1, CN)
        ' Export to flash leaves FileN as a pattern with "*" in two places and the .xml extension.
        f.mnuExp2Flash.PerformClick()
        Assert.Equal("16010034567890J06020*1000000001*20181601.xml", FileN)

        ' J0602006 categories are dotted codes such as "02.01", so "01" is refused.
        Cell(f, 1, 1, "01")
        Assert.Equal("Невірна категорія, оберіть з довідника", f.Label1.Text)
        Row(f, 1, "02.01", "1", "", "01.01.1990")
        Assert.StartsWith("Невірна дата (від 01.01.1991 до ", f.Label1.Text)
        Cell(f, 1, 6, Cad)
        ' A cadastral number with no area stores the fault of column 7 in Errors(107).
        Assert.Equal("Вкажіть площу в гектарах або в кв.метрах", f.Errors(107))
        ' Column 8 gets 500, column 9 gets 100 and column 11 rate 1: 500 × 100 × 1 % = 500,00 in
        ' column 15.
        Row(f, 1, "", "", "", "", "", "", "", "500", "100", "", "1")
        Assert.Equal("500,00", f.Pole(1, 15))
        ' Item 0 of column 12's relief list gives code 18010501.
        Pick(f, 1, 12, 0)
        Assert.Equal("Довідник пільг", f.lblSPR.Text)
        Assert.Equal("18010501", f.Pole(1, 12))
        ' KOATUU 5310100012 draws a warning proposing 5310100000.
        f.txtKOATUU.Text = "5310100012"
        Assert.Equal("Перевірте КОАТУУ, можливо потрібно вказувати 5310100000", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub J0602006_MonthlyFilingKeepsAndWritesItsMonth()
        ' period:=4 leaves two entries in cmbType.
        Dim f As FreeZvit.J0602006 = Open(1, 2018, #3/15/2018#, period:=4)
        Assert.Equal(2, f.cmbType.Items.Count)
        ' 12 × 1000 × 1 % = 120,00 for the year, and txt3003 gets 120 / 12 = 10,00 while txt3004
        ' stays 0,00.
        Row(f, 1, "02.01", "1", "", "", "", Cad, "12", "", "1000", "", "1")
        Assert.Equal("120,00", f.txt3000.Text)
        Assert.Equal("10,00", f.txt3003.Text)
        Assert.Equal("0,00", f.txt3004.Text)
        f.Button2.PerformClick()
        Assert.Equal("16010034567890J0602006" & "1000000001" & "10320181601", FileN)
        ' The file carries month 3, the working date's month, with PERIOD_TYPE 1.
        Assert.Contains("<PERIOD_MONTH>3</PERIOD_MONTH>", Sent())
        Assert.Contains("<PERIOD_TYPE>1</PERIOD_TYPE>", Sent())
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", f.Button2))
    End Sub

    <Fact>
    Public Sub J0602006_CopiesThe2017PlotsOneColumnOnAndRoundTrips()
        Dim old As FreeZvit.J06020 = Open(1, 2017, #6/15/2017#)
        Row(old, 1, "01", "1", "", "", "", Cad, "2", "1000", "", "1")
        old.Button1.PerformClick() : old.Dispose()
        Dim f As FreeZvit.J0602006 = Open(1, 2018, #3/15/2018#, False)
        ' The copied row keeps columns 1–7 and moves the rest one column on: value 1000 from 8 to
        ' 9, rate from 10 to 11, sum 20,00 from 14 to 15; the area becomes 2,0000 and "1" becomes
        ' "01".
        Assert.Equal("01|01||||" & Cad & "|2,0000||1000,00||1,00|||0,00|20,00", Plot(f, 1, 15))
        ' A full date "5.3.2016" is kept as 05.03.2016 and written as 05032016.
        Row(f, 2, "02.01", "1", "", "5.3.2016", "", Cad, "", "500", "100", "", "1")
        f.Button1.PerformClick()
        Dim saved As String = Plot(f, 1, 15) & Plot(f, 2, 15)
        f.Dispose()
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        f = Application.OpenForms(Application.OpenForms.Count - 1)
        Assert.Equal(saved, Plot(f, 1, 15) & Plot(f, 2, 15))
        Assert.Equal("05.03.2016", f.vPanel(0).Controls("204").Text)

        f.Button2.PerformClick()
        Assert.Equal("16010034567890J0602006100000000151220181601", FileN)
        Assert.Contains("<T1RXXXXG5D ROWNUM=""2"">05032016</T1RXXXXG5D>", Sent())
        Assert.Contains("<T1RXXXXG17 ROWNUM=""2"">500.00</T1RXXXXG17>", Sent())
        ' Columns 4 and 9 are emptied, so the import has to restore both the date and the value.
        f.Pole(2, 4) = "" : f.Pole(2, 9) = ""
        Import(f.OpenFileDialog1, f.mnuImpXml)
        Assert.Equal("02.01|1||05.03.2016||" & Cad & "||500,00|100,00||1,00|||0,00|500,00", Plot(f, 2, 15))
    End Sub
End Class
