Imports System.Reflection
' The income and property declaration: J01001 (working date before 04.2015) and J0100104.
Public Class J01001Tests
    ''' <summary>
    ''' A ten-digit code makes this an F profile, so report 4 opens the F01001 declaration, as
    ''' Form2TellsFFromJAndNumbersGuidZv checks.
    ''' </summary>
    Const TIN As String = "2876543211"

    ' Types a value into a cell the way leaving it after a key press does (poleChange, then Filler).
    Private Shared Sub Fill(ByVal frm As Form, ByVal name As String, ByVal value As String)
        ' Find also searches child containers and takes the first match, so each name used here
        ' must be unique on the form.
        Dim t As Control = frm.Controls.Find(name, True)(0)
        t.Text = value
        poleChange = True
        ' Filler takes a sender and event args on one form and only the control on the other, so
        ' the parameter count picks the argument list.
        Dim m As MethodInfo = frm.GetType().GetMethod("Filler", BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(frm, If(m.GetParameters().Length = 2, New Object() {t, EventArgs.Empty}, New Object() {t}))
    End Sub

    Private Shared Function Xml(ByVal folder As String, ByVal name As String) As String
        ' The files are read as Windows-1251, the encoding in which the Cyrillic text asserted on
        ' them matches.
        Return IO.File.ReadAllText(Application.StartupPath & "/" & folder & "/" & name & ".xml", Text.Encoding.GetEncoding(1251))
    End Function

    ' The filing opened last again, as a double click in Form2's list does.
    Private Shared Function Reopen(ByVal frm As Form) As Form
        frm.Dispose()
        ' LoadFrm reopens the filing chosen last in Form2, and the newest entry of
        ' Application.OpenForms is taken as the form it opened.
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    Private Shared Function Open(ByVal typ As Integer, ByVal yr As Integer, ByVal mn As Integer, ByVal workDate As Date) As Form
        TestDb.Reset()
        TestDb.AddProfile(TIN)
        ' Each test starts from a fresh database holding only this profile, then opens report 4
        ' with the given type, year, period and working date.
        Return TestDb.OpenReport(TIN, 4, typ, yr, mn, workDate)
    End Function

    <Fact>
    Public Sub J01001_OpensAndCalculates()
        ' The 10.03.2015 working date picks J01001. 320000 less 20000 leaves the 300000 in
        ' Pole(1,6). The 1827 is 15 % of 12180, ten minimum wages. The 4500 is 1.5 % of 300000,
        ' and 1500 is 15 % of the 10000 in txt161.
        Dim frm As FreeZvit.J01001 = Open(1, 2014, 4, #3/10/2015#)
        Assert.False(frm.Gr5.Visible)
        Assert.Equal("12", Pole(0, 1).Text)
        Assert.Equal("47.11", Pole(1, 1).Text)
        Fill(frm, "txt012", "320000")
        Fill(frm, "txt013", "20000")
        Fill(frm, "txt161", "10000")
        Assert.Equal(to_num(300000, 2), Pole(1, 6).Text)
        ' 25000 a month over ten minimum wages (1218): (1827 + 12820 * 17 %) * 12.
        Assert.Equal(to_num(48076.8, 2), Pole(0, 3).Text)
        Assert.Equal(to_num(4500, 2), Pole(0, 6).Text)
        Assert.Equal(to_num(1500, 2), Pole(16, 2).Text)
        Assert.Equal(to_num(1500, 2), Pole(90, 1).Text)
        ' The advance of 12019.2 is a quarter of the 48076.8 year total.
        frm.btnCalcAvans.PerformClick()
        Assert.Equal(to_num(12019.2, 2), Pole(0, 7).Text)
        frm.cmbTabl.SelectedIndex = 3
        Assert.True(frm.Gr4.Visible And frm.Gr9.Visible)
        Assert.False(frm.Gr1.Visible Or frm.Gr0.Visible)
    End Sub

    <Fact>
    Public Sub J01001_ChecksMarkWrongCells()
        Dim frm As FreeZvit.J01001 = Open(1, 2015, 1, #3/10/2015#)
        ' "99,99" comes back as "99.99" in the message, so a comma is read as a dot.
        Fill(frm, "txt011", "99,99")
        Assert.Equal("99.99 - КВЕД відсутній у довіднику!", frm.Errors(11))
        Assert.Equal(Drawing.Color.Yellow, Pole(1, 1).BackColor)
        Fill(frm, "txt061", "а")
        ' Errors(61) is called only to colour its cell; its text is not checked.
        frm.Errors(61)
        Assert.Equal(Drawing.Color.Yellow, Pole(6, 1).BackColor)
        Fill(frm, "txt001", "13")
        Assert.Equal("Кількість місяців одержання доходу від 1 до 12", frm.Errors(1))
    End Sub

    <Fact>
    Public Sub J01001_SavesReopensAndCloses()
        Dim frm As FreeZvit.J01001 = Open(1, 2015, 1, #3/10/2015#)
        Fill(frm, "txt012", "120000")
        Fill(frm, "txt112", "Полтава, вул. Соборності, 1")
        frm.Button1.PerformClick()
        ' After one save CN must be 1, and reopening must return both the amount and the address.
        Assert.Equal(1, CN)
        frm = Reopen(frm)
        Assert.Equal(to_num(120000, 2), Pole(1, 2).Text)
        Assert.Equal("Полтава, вул. Соборності, 1", Pole(11, 2).Text)
        ' Changed: "Відміна" (the skipped question answers 0) keeps the form; unchanged, it closes.
        FieldChanged = True
        frm.Button4.PerformClick()
        Assert.False(frm.IsDisposed)
        FieldChanged = False
        frm.Button4.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.True(FreeZvit.My.MyProject.Forms.Form2.Visible And FreeZvit.My.MyProject.Forms.Form2.Enabled)
    End Sub

    <Fact>
    Public Sub J01001_WritesDeclarationWithAttachment()
        Dim frm As FreeZvit.J01001 = Open(1, 2015, 1, #3/10/2015#)
        Fill(frm, "txt012", "120000")
        Fill(frm, "txt171", "5000")
        frm.Button2.PerformClick()
        ' The attachment is named like the declaration with F01001 turned into F01104, and the
        ' declaration names it in FILENAME. The 5000 from txt171 lands in R02G1.
        Assert.Equal("16012876543211F0100103100000000020320151601", FileN)
        Dim x As String = Xml("send", FileN)
        Assert.Contains("<C_DOC_SUB>001</C_DOC_SUB>", x)
        Assert.Contains("<PERIOD_TYPE>2</PERIOD_TYPE>", x)
        Assert.Contains("<FILENAME>16012876543211F0110403100000000020320151601.XML</FILENAME>", x)
        Assert.Contains("<R02G1>5000.00</R02G1>", x)
        x = Xml("send", Replace(FileN, "F01001", "F01104"))
        Assert.Contains("<T1RXXXXG1S ROWNUM=""1"">47.11</T1RXXXXG1S>", x)
        ' The next-year advance shows "-" in a quarter and is written empty.
        Assert.Contains("<R08G1 xsi:nil=""true""></R08G1>", x)
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", frm.Button2))
        ' Printing writes the same files into output\; without a KVED there is no attachment.
        Fill(frm, "txt011", "")
        Run(frm, "formFile", False)
        Assert.DoesNotContain("LINKED_DOCS", Xml("output", FileN))
        Assert.False(IO.File.Exists(Application.StartupPath & "/output/" & Replace(FileN, "F01001", "F01104") & ".xml"))
    End Sub

    <Fact>
    Public Sub J01001_CorrectionTakesEarlierFilingAndAddsFine()
        Dim frm As FreeZvit.J01001 = Open(1, 2014, 4, #3/10/2015#)
        Fill(frm, "txt012", "120000")
        frm.Button1.PerformClick()
        frm.Dispose()
        frm = TestDb.OpenReport(TIN, 4, 3, 2014, 4, #3/10/2015#)
        ' Type 3 for the same year and period is the correction. It opens with Gr5 shown and the
        ' earlier 120000, and Pole(21,1) holds the old Pole(90,5) total so the rise can be
        ' measured from it. The 19 days are the 9 left in February 2015 plus 10 in March.
        Assert.True(frm.Gr5.Visible)
        Assert.Equal(to_num(120000, 2), Pole(1, 2).Text)
        Assert.Equal(Pole(90, 5).Text, Pole(21, 1).Text)
        Dim before As Decimal = num(Pole(21, 1).Text)
        Fill(frm, "txt012", "130000")
        ' 3 % of the rise, and interest at 120 % of the NBU rate (19.5 %) for the 19 days since 19.02.2015.
        Dim rise As Decimal = num(Pole(90, 5).Text) - before
        Assert.Equal(to_num(rise * 0.03, 2), Pole(21, 2).Text)
        Assert.Equal(to_num(rise * 19 * 1.2 * 19.5 / 100 / 365, 2), Pole(21, 3).Text)
    End Sub

    <Fact>
    Public Sub J0100104_OpensAndCalculates()
        ' With today as the working date, the newer J0100104 opens.
        Dim frm As FreeZvit.J0100104 = Open(1, 2026, 4, Today)
        Assert.Equal(0, frm.cmbTabl.SelectedIndex)
        Assert.True(frm.chkLIQ.Enabled)
        Assert.Equal("47.11", Pole(1, 2).Text)
        Fill(frm, "txt013", "120000")
        Fill(frm, "txt014", "20000")
        Fill(frm, "txt161", "10000")
        ' 120000 less 20000 leaves 100000, of which 18000 is 18 %; sPDFO shows the same 18000.
        Assert.Equal(to_num(100000, 2), Pole(1, 7).Text)
        Assert.Equal(to_num(18000, 2), Pole(0, 1).Text)
        Assert.Equal(to_num(1500, 2), Pole(0, 4).Text)
        Assert.Equal("x", Pole(16, 4).Text)
        Assert.Equal(to_num(18000, 2), frm.sPDFO.Text)
        frm.cmbTabl.SelectedIndex = 2
        Assert.True(frm.Gr3.Visible)
        Assert.False(frm.Gr1.Visible)
    End Sub

    <Fact>
    Public Sub J0100104_ChecksAndCategoryList()
        Dim frm As FreeZvit.J0100104 = Open(1, 2026, 4, Today)
        Fill(frm, "txt012", "99.99")
        ' This form checks the KVED in row 12 rather than 11.
        Assert.Equal("99.99 - КВЕД відсутній у довіднику!", frm.Errors(12))
        Fill(frm, "txt061", "13")
        ' Of "13" typed into txt061, only "1" stays.
        Assert.Equal("1", Pole(6, 1).Text)
        Fill(frm, "txt061", "а")
        frm.Errors(61)
        Assert.Equal(Drawing.Color.Yellow, Pole(6, 1).BackColor)
        ' An independent professional (94) must give a category with the KVED.
        cOPF = 94
        Assert.Equal("Вкажіть категорію незалежної професійної діяльності", frm.Errors(13))
        Run(frm, "txt_GotFocus", Pole(7, 1), EventArgs.Empty)
        Assert.True(frm.PanelSPR.Visible)
        ' The entry at index 2 writes "3", one more than its index.
        frm.lstSPR.SelectedIndex = 2
        Run(frm, "lstSPR_MouseDoubleClick", frm.lstSPR, Nothing)
        Assert.Equal("3", Pole(7, 1).Text)
    End Sub

    <Fact>
    Public Sub J0100104_SavesReopensAndWritesFiles()
        Dim frm As FreeZvit.J0100104 = Open(1, 2026, 4, Today)
        ' The apostrophe is the 50th character, the last of the first stored chunk.
        Dim adr As String = "м. Полтава, вулиця Соборності, буд. 1, кв. 2, під'їзд 2"
        Fill(frm, "txt013", "120000")
        Fill(frm, "txt061", "3")
        Fill(frm, "txt062", adr)
        frm.chkLIQ.Checked = True
        frm.Button1.PerformClick()
        frm = Reopen(frm)
        ' The address must come back whole after saving, so the stored chunks are joined again. It
        ' must appear in the XML with its apostrophe as typed. chkLIQ and today's date in txt005
        ' must also survive the reopen, and the date goes into R06G1D as ddMMyyyy.
        Assert.Equal(adr, Pole(6, 2).Text)
        Assert.Equal(to_num(120000, 2), Pole(1, 3).Text)
        Assert.Equal(Today.ToString("dd.MM.yyyy"), frm.txt005.Text)
        Assert.True(frm.chkLIQ.Checked)
        frm.Button2.PerformClick()
        Assert.Equal("16012876543211F0100104100000000151220261601", FileN)
        Dim x As String = Xml("send", FileN)
        Assert.Contains("<C_DOC_VER>4</C_DOC_VER>", x)
        Assert.Contains("<T1RXXXXG2S ROWNUM=""1"">" & adr & "</T1RXXXXG2S>", x)
        x = Xml("send", Replace(FileN, "F01001", "F01104"))
        Assert.Contains("<T1RXXXXG3 ROWNUM=""1"">120000.00</T1RXXXXG3>", x)
        Assert.Contains("<R06G1D>" & Today.ToString("ddMMyyyy") & "</R06G1D>", x)
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", frm.Button2))
    End Sub

    <Fact>
    Public Sub J0100104_NewYearCarriesPropertyAndAutofills()
        ' The 2025 filing's property row (txt061, txt062) must carry into the 2026 filing of type
        ' 1, while its income in txt013 must not.
        Dim frm As FreeZvit.J0100104 = Open(1, 2025, 4, Today)
        Fill(frm, "txt061", "7")
        Fill(frm, "txt062", "Renault Logan")
        Fill(frm, "txt013", "50000")
        frm.Button1.PerformClick()
        frm.Dispose()
        frm = TestDb.OpenReport(TIN, 4, 1, 2026, 1, Today)
        Assert.Equal("Renault Logan", Pole(6, 2).Text)
        Assert.Equal("", Pole(1, 3).Text)
        ' "Автозаповнення" takes the single tax filing's income (J01033, row 4 p2 + p4) into row 21.
        Activator.CreateInstance(dbZvit.GetType().Assembly.GetType("System.Data.OleDb.OleDbCommand"), "INSERT INTO ZV (GUIDzv, ROW, p2, p4) VALUES ('" & TIN & "3220260101', 4, '700', '300')", dbZvit).ExecuteNonQuery()
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        ' The timer presses bt1 on the question Loading asks, and mBoxShow is False meanwhile so
        ' that the dialog shows. 700 + 300 gives the 1000 expected in row 21.
        AddHandler t.Tick, Sub() If FreeZvit.My.MyProject.Forms.Dialog1.Visible Then FreeZvit.My.MyProject.Forms.Dialog1.bt1.PerformClick() : t.Stop()
        mBoxShow = False
        frm.Loading()
        t.Dispose()
        mBoxShow = True
        Assert.Equal(to_num(1000, 2), Pole(21, 1).Text)
    End Sub

    <Fact>
    Public Sub J0100104_CorrectionAddsFineAndPenalty()
        Dim frm As FreeZvit.J0100104 = Open(1, 2025, 4, Today)
        Fill(frm, "txt013", "100000")
        frm.Button1.PerformClick()
        frm.Dispose()
        frm = TestDb.OpenReport(TIN, 4, 3, 2025, 4, Today)
        Assert.True(frm.Gr0.Visible)
        ' The 100000 of the first filing gives the 18000 the correction starts from. At 110000 the
        ' tax becomes 19800, which is where the 1800 rise comes from.
        Assert.Equal(to_num(18000, 2), Pole(22, 1).Text)
        Fill(frm, "txt013", "110000")
        ' 3 % of the 1800 rise; interest (Penia) from 19.02.2026, more than 90 days before the working date.
        Assert.Equal(to_num(54, 2), Pole(22, 2).Text)
        Assert.Equal(Penia(#2/19/2026#, 1800).ToString(), Pole(22, 3).Text)
        Assert.True(num(Pole(22, 3).Text) > 0)
    End Sub
End Class
