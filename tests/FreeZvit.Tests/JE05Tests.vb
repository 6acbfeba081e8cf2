' JE05, the single social contribution annual return as filed before J30005 (YR < 2016 to the pension
' fund, 2016-2017 to the tax office): calculation, save, files, checks.
Public Class JE05Tests
    Private f As FreeZvit.JE05

    ' A new filing for yr, opened through Form2 with a working date in March of the next year (or
    ' workDate); declared puts an income declaration of that sum in Zv first.
    Private Sub Open(ByVal yr As Integer, Optional ByVal workDate As Date = Nothing, Optional ByVal declared As String = "")
        TestDb.Reset()
        TestDb.AddProfile("2876543211")
        ' Zvit.mdb is written with the sqlite3 tool, and WaitForExit makes sure the row exists
        ' before the report opens; p7 holds the declared sum that income is compared with.
        If declared <> "" Then Process.Start("sqlite3", String.Format("""{0}/Zvit.mdb"" ""INSERT INTO Zv (GUIDzv, ROW, p7, p17, p27) VALUES ('287654321142{1}0401', 101, '{2}', '', '')""", Application.StartupPath, yr, declared)).WaitForExit()
        For Each s As String In IO.Directory.GetFiles(Application.StartupPath & "/send") : IO.File.Delete(s) : Next
        ' An omitted Date is Nothing, that is 01.01.0001, which the If tests for: Open(2015) gets
        ' 10.03.2016.
        f = TestDb.OpenReport("2876543211", 5, 1, yr, 1, If(workDate = Nothing, New Date(yr + 1, 3, 10), workDate))
    End Sub

    ' Types v into Pole(r, c) as a user does (a key, then leaving the field) and returns what the
    ' status bar says when the field is entered again.
    Private Function Typ(ByVal r As Integer, ByVal c As Integer, ByVal v As String) As String
        Pole(r, c).Focus()
        Pole(r, c).Text = v
        poleChange = True
        FieldChanged = True
        Application.DoEvents()
        Pole(1, 13).Focus()
        Application.DoEvents()
        Pole(r, c).Focus()
        Application.DoEvents()
        Return f.ToolStripStatusLabel1.Text
    End Function

    Private Function Unzip(ByVal pattern As String, ByVal entry As String) As String
        ' Single() requires exactly one matching file in send\, and unzip -p prints the entry to
        ' standard output, so an entry missing from the archive reads as empty text.
        Dim p As Process = Process.Start(New ProcessStartInfo("unzip", "-p """ & IO.Directory.GetFiles(Application.StartupPath & "/send", pattern).Single() & """ " & entry) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return p.StandardOutput.ReadToEnd()
    End Function

    ' Opens yr's filing of the registry's entrepreneur 3012345670 in the registry mode (reestr.mdb
    ' open, FZVIT off) as Form2 does; the caller ends it with EndRegistry.
    Friend Shared Function OpenFromRegistry(ByVal yr As Integer, ByVal workDate As Date) As Form
        TestDb.Reset()
        ' The registry database is rebuilt from db/reestr.sql on each call, so every test starts
        ' from the same data, and it must exist before dbRee.Open.
        IO.File.Delete(Application.StartupPath & "/reestr.mdb")
        Process.Start("sqlite3", String.Format("""{0}/reestr.mdb"" "".read '{0}/../../../db/reestr.sql'""", Application.StartupPath)).WaitForExit()
        dbRee.Open()
        ' With FZVIT off and crTIN set, the forms run in registry mode for that TIN; the Form3
        ' entry is the TIN, two spaces and a name.
        FZVIT = False
        InfoVer()
        crTIN = "3012345670"
        FreeZvit.My.MyProject.Forms.Form3.List1.Items.Add(crTIN & "  КОВАЛЕНКО ОЛЕНА ПЕТРІВНА")
        FreeZvit.My.MyProject.Forms.Form3.List1.SelectedIndex = 0
        With FreeZvit.My.MyProject.Forms.Form2
            .Show()
            .cmbZV.SelectedIndex = frmArr(5, 0)
            .DTPicker.Value = workDate
            ' GUIDzv is built from crTIN, "51", the year and "0100" before LoadFrm opens the
            ' filing.
            GUIDzv = crTIN & "51" & yr & "0100"
            .LoadFrm()
        End With
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    Friend Shared Sub EndRegistry()
        FZVIT = True
        ' The connection is closed before the file is deleted, since an open connection holds it.
        dbRee.Close()
        IO.File.Delete(Application.StartupPath & "/reestr.mdb")
    End Sub

    <Fact>
    Public Sub IncomeGivesBaseContributionTopUpAndTotals()
        Open(2015)
        Typ(1, 1, "1000")
        Typ(1, 2, "50000")
        ' January's 1000 stays as the base, and February's 50000 is capped at 20706,00.
        Assert.Equal({"1000,00", "20706,00"}, {Pole(7, 1).Text, Pole(7, 2).Text})
        ' At 34,7 %, 1000 gives 347,00 and 20706 gives 7184,98, which add up to 7531,98.
        Assert.Equal({"347,00", "7184,98", "7531,98"}, {Pole(4, 1).Text, Pole(4, 2).Text, Pole(4, 13).Text})
        ' The top-up lifts January to the minimum wage: 1218 × 34,7 % − 347 = 75,65, while
        ' February needs none.
        Assert.Equal({"75,65", "0,00", "75,65"}, {Pole(5, 1).Text, Pole(5, 2).Text, Pole(5, 13).Text})
        Assert.Equal("51000,00", Pole(1, 13).Text)
    End Sub

    <Fact>
    Public Sub FromTwoThousandSixteenTheRateIs22AndTheBaseAtLeastTheMinimalWage()
        Open(2016)
        Typ(1, 1, "1000")
        ' From 2016 the rate is 22 % and the base is raised to 1378,00: 1378 × 22 % = 303,16, with
        ' no top-up.
        Assert.Equal({"22,00", "1378,00", "303,16", "0,00"}, {Pole(3, 1).Text, Pole(7, 1).Text, Pole(4, 1).Text, Pole(5, 1).Text})
    End Sub

    <Fact>
    Public Sub SingleTaxTableTakesTheMinimalWageOrHalfOfItIn2017()
        Open(2017)
        ' RB2 switches to the single-tax table with no income and base 3200,00: 3200 × 22 % =
        ' 704,00.
        f.RB2.PerformClick()
        Assert.Equal({"", "3200,00", "704,00"}, {Pole(1, 1).Text, Pole(2, 1).Text, Pole(4, 1).Text})
        Assert.True(f.chkBase.Visible)
        ' chkBase halves the base to 1600,00: 1600 × 22 % = 352,00, and 12 × 352 = 4224,00 for the
        ' year.
        f.chkBase.Checked = True
        Assert.Equal({"1600,00", "352,00", "4224,00"}, {Pole(2, 1).Text, Pole(4, 1).Text, Pole(4, 13).Text})
        Assert.DoesNotContain("мінімальної", Typ(2, 1, "1600"))
    End Sub

    <Fact>
    Public Sub ContractAddsToTheRateOfItsMonths()
        Open(2015)
        f.CheckBox1.Checked = True
        f.CheckBox2.Checked = True
        Typ(6, 3, "1.3.2015")
        Typ(6, 4, "30.06.2015")
        Assert.Equal("01.03.2015", Pole(6, 3).Text)
        ' With both boxes ticked and a contract from March to June, months 3–6 get 38,11 while
        ' February and July keep 34,70.
        Assert.Equal({"34,70", "38,11", "38,11", "34,70"}, {Pole(3, 2).Text, Pole(3, 3).Text, Pole(3, 6).Text, Pole(3, 7).Text})
    End Sub

    <Fact>
    Public Sub SavedFilingComesBackAfterClosing()
        Open(2015)
        Typ(1, 1, "1000")
        f.CheckBox1.Checked = True
        Typ(6, 1, "ДСС-7")
        f.cmbType.SelectedIndex = 3
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(FreeZvit.My.MyProject.Forms.Form2.Visible)
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        f = Application.OpenForms(Application.OpenForms.Count - 1)
        Assert.Equal({"1000,00", "1000,00", "36,60", "ДСС-7"}, {Pole(1, 1).Text, Pole(7, 1).Text, Pole(3, 1).Text, Pole(6, 1).Text})
        Assert.True(f.CheckBox1.Checked)
        Assert.Equal(3, f.cmbType.SelectedIndex)
        ' A freshly loaded filing is not marked as changed.
        Assert.False(FieldChanged)
    End Sub

    <Fact>
    Public Sub PensionFundGetsThePfzBefore2016()
        Open(2015)
        Typ(1, 1, "1000")
        ' The "&" in the name has to come out escaped as &amp; in FIRM_NAME.
        cNAME = "KOVALENKO & CO"
        f.Button2.PerformClick()
        ' The archive name contains TN, and "*" fills in the rest; the single-tax appendix E05T02I
        ' is not in the archive and reads as empty.
        Dim t1 As String = Unzip("16101" & TN & "ZZZZZ10032016*E05IF.pfz", "E05T01I.xml")
        Assert.Contains("<TIN>2876543211</TIN>", t1)
        Assert.Contains("<SUM01_1>1000.00</SUM01_1>", t1)
        Assert.Contains("<TSUM01>347.00</TSUM01>", t1)
        ' The single-tax table is unused: no appendix for it.
        Dim t0 As String = Unzip("*E05IF.pfz", "E05T00I.xml")
        Assert.Contains("<PERIOD_YEAR>2015</PERIOD_YEAR>", t0)
        Assert.Contains("<N2_0>0</N2_0>", t0)
        Assert.Contains("<FIRM_NAME>KOVALENKO &amp; CO</FIRM_NAME>", t0)
        Assert.Empty(Unzip("*E05IF.pfz", "E05T02I.xml"))
        ' Button5 writes a separate E06 archive that carries January's top-up 75.65.
        f.Button5.PerformClick()
        Assert.Contains("<SUM01_1>75.65</SUM01_1>", Unzip("*E06IF.pfz", "E06T03I.xml"))
    End Sub

    <Fact>
    Public Sub TaxOfficeGetsTheReportAndItsScheduleFrom2016()
        Open(2016)
        Typ(1, 1, "1000")
        f.Button2.PerformClick()
        ' From 2016, Button2 writes a main XML and a schedule that the main file names in
        ' FILENAME; the schedule holds income 1000.00 and base 1378.00.
        Dim main As String = IO.File.ReadAllText(Application.StartupPath & "/send/16012876543211F3000511100000000051220161601.xml", Text.Encoding.GetEncoding(1251))
        Assert.Contains("<C_DOC_SUB>005</C_DOC_SUB>", main)
        Assert.Contains("<FILENAME>16012876543211F3050111100000000051220161601.XML</FILENAME>", main)
        Dim sched As String = IO.File.ReadAllText(Application.StartupPath & "/send/16012876543211F3050111100000000051220161601.xml", Text.Encoding.GetEncoding(1251))
        Assert.Contains("<R001G2>1000.00</R001G2>", sched)
        Assert.Contains("<R001G3>1378.00</R001G3>", sched)
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/16012876543211F3050111100000000051220161601.xml", f.Button2))
    End Sub

    <Fact>
    Public Sub ChecksNameTheFault()
        ' A June 2015 working date makes August a future month, which must stay empty.
        Open(2015, #6/10/2015#)
        Assert.Equal("Податківцям не подобаються збитки :)", Typ(1, 3, "-5"))
        Assert.Equal("База нарахування ЄСВ не повинна бути менше мінімальної зарплати (МЗП = 1218,00)", Typ(7, 4, "500"))
        Assert.Equal("База нарахування ЄСВ перевищує максимальний розмір (20706,00)", Typ(7, 5, "99999"))
        Assert.Equal("За майбутні періоди не заповнюється, поле повинне бути пустим.", Typ(1, 8, "100"))
        Assert.Equal("Невірна дата", Typ(6, 2, "31.02.2015"))
        Typ(6, 3, "01.03.2015")
        Assert.Equal("Дата раніше початку дії договору", Typ(6, 4, "01.01.2015"))
    End Sub

    <Fact>
    Public Sub IncomeIsComparedWithTheDeclaration()
        Open(2015, , "5000")
        ' January's 3000 alone differs from the declared 5000; once February adds 2000 the income
        ' totals 5000 and the message is gone.
        Assert.Equal("Сума доходу не дорівнює чистому доходу з декларації (5000,00)", Typ(1, 1, "3000"))
        Assert.NotEqual("Сума доходу не дорівнює чистому доходу з декларації (5000,00)", Typ(1, 2, "2000"))
    End Sub

    <Fact>
    Public Sub RegistryGivesTheSingleTaxMonths()
        f = OpenFromRegistry(2016, #2/10/2017#)
        Assert.True(f.RB2.Checked)
        ' Registry mode picks the single-tax table: January's base is 1378,00 (303,16) and
        ' December's is 1600,00.
        Assert.Equal({"", "1378,00", "303,16", "1600,00", "3797,64"}, {Pole(1, 1).Text, Pole(2, 1).Text, Pole(4, 1).Text, Pole(2, 12).Text, Pole(4, 13).Text})
        EndRegistry()
    End Sub

    <Fact>
    Public Sub PrintMakesThePdfsOfBothAppendicesAndOfTheTaxOfficeFiles()
        Dim output As String = Application.StartupPath & "/output/"
        ' output\ is emptied so the PDF list holds only these prints.
        For Each s As String In IO.Directory.GetFiles(output) : IO.File.Delete(s) : Next
        Open(2015)
        f.Button3.PerformClick()
        ' Button6 adds the E06 appendix to the two 2015 ones, and the 2016 print adds the two
        ' tax-office PDFs.
        f.Button6.PerformClick()
        Open(2016)
        f.Button3.PerformClick()
        Dim pdfs As String() = IO.Directory.GetFiles(output, "*.pdf").Select(Function(s) IO.Path.GetFileName(s)).OrderBy(Function(s) s).ToArray()
        Assert.Equal({"16012876543211F3000511100000000051220161601.pdf", "16012876543211F3050111100000000051220161601.pdf",
                      "2876543211_E05T00I.pdf", "2876543211_E05T01I.pdf", "2876543211_E06T09I.pdf"}, pdfs)
        ' Printing leaves no E05 XML behind in output\.
        Assert.Empty(IO.Directory.GetFiles(output, "E05*.xml"))
    End Sub
End Class
