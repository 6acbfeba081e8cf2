' Single tax returns: J01033 (individual entrepreneur, F profile) and J01035 (legal entity, J profile).
Imports System.Reflection

Public Class J0103xTests
    ''' <summary>
    ''' OpenF opens J01033 for the first number and OpenJ opens J01035 for the second.
    ''' </summary>
    Const FTIN As String = "1234567899"
    Const JTIN As String = "34567890"

    Public Sub New()
        ' Every file in send is removed, whatever its TIN, so SendFile's single match can only
        ' come from the running test. Each test resets the database itself.
        For Each sent As String In IO.Directory.GetFiles(Application.StartupPath & "/send")
            IO.File.Delete(sent)
        Next
    End Sub

    ' Types into a field and leaves it, as the user does.
    Private Shared Sub Type(ByVal f As Form, ByVal box As TextBox, ByVal text As String)
        box.Text = text
        poleChange = True
        Run(f, "Filler", box, EventArgs.Empty)
        ' The flag is cleared again after Filler, so later direct Text assignments start with it
        ' down.
        poleChange = False
    End Sub

    Private Shared Sub Sql(ByVal text As String)
        ' Zvit.mdb is opened through the SQLite provider, and the statement text is run exactly as
        ' given.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Application.StartupPath & "/Zvit.mdb")
            c.Open()
            Call New Mono.Data.Sqlite.SqliteCommand(text, c).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function SendFile(ByVal pattern As String) As String
        Dim found() As String = IO.Directory.GetFiles(Application.StartupPath & "/send", pattern)
        ' Exactly one file must match, so a second filing with the same pattern fails here.
        Assert.Single(found)
        Return IO.File.ReadAllText(found(0), Text.Encoding.GetEncoding(1251))
    End Function

    Private Shared Function OpenF(ByVal typ As Integer, ByVal mn As Integer) As FreeZvit.J01033
        ' Every J01033 test uses the year 2019 and the working date 20.11.2019; only typ and mn
        ' vary.
        Return TestDb.OpenReport(FTIN, 3, typ, 2019, mn, #11/20/2019#)
    End Function

    Private Shared Function OpenJ(ByVal typ As Integer, ByVal mn As Integer, Optional ByVal yr As Integer = 2019) As FreeZvit.J01035
        ' yr defaults to 2019; only the 2015 rate test passes another year.
        Return TestDb.OpenReport(JTIN, 3, typ, yr, mn, #11/20/2019#)
    End Function

    <Fact>
    Public Sub J01033_IncomeIsTaxedByLimitAndRate()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        ' The employees of the quarter's last JE04 filing.
        Sql("INSERT INTO Zv (GUIDzv, ROW, p6) VALUES ('" & FTIN & "1120190301', 0, '4')")
        Dim f As FreeZvit.J01033 = OpenF(1, 1)
        Assert.Equal("4", f.txt3gr90.Text)
        ' After 2015 one payment stands for the quarter.
        Assert.False(f.txt1gr21.Enabled)
        Type(f, f.txt1gr11, "300")
        Assert.Equal("300,00", f.txt1gr31.Text)
        ' Group 1 over its 300000 limit: the 50000 above it at 15 %.
        Type(f, f.txt1gr42, "350000")
        Assert.Equal("7500,00", f.txt4gr94.Text)
        ' Group 3 at 5 %, then at 3 %.
        Type(f, f.txt3gr92, "100000")
        ' 12500 is group 1's 7500 plus 5 % of 100000.
        Assert.Equal("12500,00", f.txt4gr99.Text)
        f.cmbStavka.SelectedIndex = 1
        ' Index 1 of cmbStavka is the 3 % rate: 7500 + 3000.
        Assert.Equal("10500,00", f.txt4gr99.Text)
    End Sub

    <Fact>
    Public Sub J01033_SavedQuarterComesBackAndCarriesIntoTheNext()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        Dim f As FreeZvit.J01033 = OpenF(1, 1)
        Type(f, f.txt3gr92, "100000")
        f.txt3gr90.Text = "2"
        ' Button1 saves and Button4 leaves; reopening the quarter brings the saved values back.
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        f = OpenF(1, 1)
        Assert.Equal("100000,00", f.txt3gr92.Text)
        Assert.Equal("2", f.txt3gr90.Text)
        f.Button4.PerformClick()
        ' The next quarter starts from the previous income and the tax already declared.
        f = OpenF(1, 2)
        Assert.Equal("100000,00", f.txt3gr91.Text)
        ' 5 % of the carried 100000.
        Assert.Equal("5000,00", f.txt4gr93.Text)
        Type(f, f.txt3gr92, "150000")
        ' 150000 at 5 % is 7500, less the 5000 already declared.
        Assert.Equal("2500,00", f.txt4gr94.Text)
        ' A double click unlocks the previous income; the tax declared follows it.
        Run(f.txt3gr91, "OnDoubleClick", EventArgs.Empty)
        ' Both parts are False: txt3gr91 becomes editable and cmbStavka is disabled.
        Assert.False(f.txt3gr91.ReadOnly Or f.cmbStavka.Enabled)
        f.txt3gr91.Text = "120000"
        ' 5 % of the 120000 now typed.
        Assert.Equal("6000,00", f.txt4gr93.Text)
    End Sub

    <Fact>
    Public Sub J01033_FileAndPrintCarryTheTypedValues()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        Dim f As FreeZvit.J01033 = OpenF(1, 3)
        Type(f, f.txt3gr92, "100000")
        f.Button2.PerformClick()
        Dim x As String = SendFile("*" & FTIN & "F010330510000000004092019*.xml")
        ' The flash pattern finds it.
        Run(f, "mnuExp2Flash_Click")
        Assert.Single(IO.Directory.GetFiles(Application.StartupPath & "/send", FileN))
        Assert.Contains("<C_DOC>F01</C_DOC>", x)
        ' mn 3 is filed as PERIOD_MONTH 9 with PERIOD_TYPE 4.
        Assert.Contains("<PERIOD_MONTH>9</PERIOD_MONTH>", x)
        Assert.Contains("<PERIOD_TYPE>4</PERIOD_TYPE>", x)
        Assert.Contains("<R09G2>100000.00</R09G2>", x)
        Assert.Contains("<R106G3>100000.00</R106G3>", x)
        ' 5 % of the 100000 in R106G3.
        Assert.Contains("<R111G3>5000.00</R111G3>", x)
        ' The print path writes the same document into output\.
        Run(f, "formFile5", False)
        Assert.True(IO.File.Exists(Application.StartupPath & "/output/" & FileN & ".xml"))
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", f.Button2))
        ' Form2's list shows the filing with its file.
        f.Button4.PerformClick()
        ' The tree node keyed by GUIDzv shows the file name held in FileN.
        Assert.Contains(FileN, FreeZvit.My.MyProject.Forms.Form2.treeZvit.Nodes.Find(GUIDzv, True)(0).Text)
    End Sub

    <Fact>
    Public Sub J01033_MonthlyFilingIsFiledUnderThePreviousMonth()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        Dim f As FreeZvit.J01033 = OpenF(1, 5)
        f.Button2.PerformClick()
        ' mn 5 with the working date 20.11.2019 carries month 10, both in the file name pattern
        ' and in HZM.
        Dim x As String = SendFile("*F010330510000000001102019*.xml")
        Assert.Contains("<HZM>10</HZM>", x)
        f.Button4.PerformClick()
        Assert.StartsWith("Жовтень 2019", FreeZvit.My.MyProject.Forms.Form2.treeZvit.Nodes.Find(GUIDzv, True)(0).Text)
    End Sub

    <Fact>
    Public Sub J01033_CorrectionFinesTheShortfall()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        Dim f As FreeZvit.J01033 = OpenF(1, 1)
        Type(f, f.txt3gr92, "100000")
        ' At 3 % the original declared 3000.
        f.cmbStavka.SelectedIndex = 1
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        f = OpenF(3, 1)
        Assert.True(f.Gr5.Visible)
        ' The original's 3000 is carried into the correction.
        Assert.Equal("3000,00", f.txt5gr81.Text)
        Type(f, f.txt3gr92, "150000")
        ' 3 % of 150000.
        Assert.Equal("4500,00", f.txt5gr82.Text)
        ' 3 % of the 1500 shortfall.
        Assert.Equal("45,00", f.txt5gr83.Text)
        ' 1500 unpaid from 21.05.2019, 94 days at 18 % by 20.11.2019.
        Assert.Equal("69,53", f.txt5gr84.Text)
        ' A "-" typed into the penalty stays.
        Type(f, f.txt5gr84, "-")
        Type(f, f.txt3gr92, "160000")
        Assert.Equal("-", f.txt5gr84.Text)
    End Sub

    <Fact>
    Public Sub J01033_GroupPaymentsFromWagesMonthlyOrQuarterly()
        TestDb.Reset()
        TestDb.AddProfile(FTIN)
        Dim f As FreeZvit.J01033 = OpenF(1, 2)
        Run(f.ch1, "OnClick", EventArgs.Empty)
        ' With ch1 checked, the payment is worked out monthly.
        Assert.Equal("192,10", f.txt1gr12.Text)
        ' Quarterly: three times 10 % of the living wage and 20 % of the minimum wage.
        Run(f.chkKV, "OnClick", EventArgs.Empty)
        Run(f.ch2, "OnClick", EventArgs.Empty)
        ' Three times 192,10.
        Assert.Equal("576,30", f.txt1gr12.Text)
        ' Three times 834,60.
        Assert.Equal("2503,80", f.txt2gr52.Text)
        f.Button4.PerformClick()
        ' The quarterly choice carries over to quarter 1 even though Button1 was never pressed.
        Assert.True(OpenF(1, 1).chkKV.Checked)
    End Sub

    <Fact>
    Public Sub J01035_QuarterDuesByRate()
        TestDb.Reset()
        TestDb.AddProfile(JTIN)
        Dim f As FreeZvit.J01035 = OpenJ(1, 1)
        ' The first column at the rate, the others at twice the rate.
        Type(f, f.txt2gr11, "100000")
        Type(f, f.txt2gr12, "10000")
        Type(f, f.txt4gr21, "200000")
        ' 100000 at 3 % plus 10000 at 6 % gives 3600; txN2 shows the same sum.
        Assert.Equal("3600,00", f.txtNgr31.Text)
        Assert.Equal("3600,00", f.txN2.Text)
        ' 5 % of 200000.
        Assert.Equal("10000,00", f.txN4.Text)
        Assert.True(f.txtNgr32.ReadOnly)
    End Sub

    <Fact>
    Public Sub J01035_In2015RatesAre2And4AndAMissingOPFIsWarned()
        TestDb.Reset()
        TestDb.AddProfile(JTIN)
        ' OPF is cleared before the form opens, so its load runs against a profile without it.
        Sql("UPDATE REG SET OPF=0")
        Dim f As FreeZvit.J01035 = OpenJ(1, 2, 2015)
        Assert.StartsWith("УВАГА! У профілі не вказано", FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text)
        Assert.Equal("Ставка 2%", f.Label1.Text)
        Type(f, f.txt2gr11, "100000")
        Type(f, f.txt4gr21, "100000")
        ' 2 % and 4 % of 100000.
        Assert.Equal("2000,00", f.txN2.Text)
        Assert.Equal("4000,00", f.txN4.Text)
    End Sub

    <Fact>
    Public Sub J01035_SavedQuarterComesBackAndCarriesIntoTheNext()
        TestDb.Reset()
        TestDb.AddProfile(JTIN)
        Dim f As FreeZvit.J01035 = OpenJ(1, 1)
        Type(f, f.txt2gr11, "100000")
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        f = OpenJ(1, 1)
        Assert.Equal("100000,00", f.txt2gr11.Text)
        f.Button4.PerformClick()
        f = OpenJ(1, 2)
        ' The saved quarter's 3000 comes in as already declared.
        Assert.Equal("3000,00", f.txtNgr32.Text)
        Type(f, f.txt2gr11, "150000")
        ' 150000 at 3 % is 4500, less the 3000 already declared.
        Assert.Equal("1500,00", f.txN2.Text)
    End Sub

    <Fact>
    Public Sub J01035_FileNeedsTheNumberInTheYearAndCarriesTheValues()
        TestDb.Reset()
        TestDb.AddProfile(JTIN)
        Dim f As FreeZvit.J01035 = OpenJ(1, 2)
        Type(f, f.txt2gr11, "100000")
        ' An empty number in the year blocks both the file and the print.
        f.tHNY.Text = ""
        f.Button2.PerformClick()
        Assert.StartsWith("Вкажіть порядковий №", FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text)
        ' Nothing is written for this TIN while the check fails.
        Assert.Empty(IO.Directory.GetFiles(Application.StartupPath & "/send", "*" & JTIN & "J01035*"))
        ' "Друк" stops at the same message.
        f.Button3.PerformClick()
        Assert.StartsWith("Вкажіть порядковий №", FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text)
        f.tHNY.Text = "2"
        f.Button2.PerformClick()
        Dim x As String = SendFile("*" & JTIN & "J010350510000000003062019*.xml")
        Assert.Contains("<HNY>2</HNY>", x)
        Assert.Contains("<R01G1>100000.00</R01G1>", x)
        Assert.Contains("<R03G5>3000.00</R03G5>", x)
        Assert.Contains("<HKBOS>2876543211</HKBOS>", x)
        Assert.Contains("<HBOS>І. М. ШЕВЧЕНКО</HBOS>", x)
        Run(f, "mnuExp2Flash_Click")
        Assert.Single(IO.Directory.GetFiles(Application.StartupPath & "/send", FileN))
        ' formFile with False writes the same FileN into output.
        Run(f, "formFile", False)
        Assert.True(IO.File.Exists(Application.StartupPath & "/output/" & FileN & ".xml"))
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & FileN & ".xml", f.Button2))
    End Sub

    <Fact>
    Public Sub J01035_CorrectionFinesTheShortfall()
        TestDb.Reset()
        TestDb.AddProfile(JTIN)
        Dim f As FreeZvit.J01035 = OpenJ(1, 1)
        Type(f, f.txt2gr11, "100000")
        f.Button1.PerformClick()
        f.Button4.PerformClick()
        f = OpenJ(3, 1)
        ' The original filing's 3000.
        Assert.Equal("3000,00", f.txtUgr41.Text)
        Type(f, f.txt4gr21, "50000")
        ' 3000 plus 50000 at the 5 % that txN4 used in the quarter-dues test.
        Assert.Equal("5500,00", f.txtUgr42.Text)
        ' 3 % of the 2500 shortfall.
        Assert.Equal("75,00", f.txtUgr43.Text)
        ' 2500 × 18 % × 94 / 365 = 115,89, over the same days as the J01033 correction.
        Assert.Equal("115,89", f.txtUgr44.Text)
    End Sub
End Class
