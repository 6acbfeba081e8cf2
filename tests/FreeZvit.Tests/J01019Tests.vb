Imports System.IO
Imports System.Reflection
Imports System.Text

' The non-profit organisation report J01019, opened as Form2.LoadFrm opens it: the newer layout
' (Panel2 with the ГД appendix) from 2017 or for a new filing after 09.2017, the older one (Panel1)
' before.
Public Class J01019Tests
    Private Const TIN As String = "34567890"

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts from a reset database
        ' holding one profile. The send and output folders are also cleared of this report's
        ' files, so earlier runs can't change the file lists the tests index.
        TestDb.Reset()
        TestDb.AddProfile(TIN)
        For Each folder As String In {"send", "output"}
            ' Only names that Files matches are deleted, so other reports' files in these folders
            ' stay.
            For Each x As String In Files(folder)
                File.Delete(Application.StartupPath & "/" & folder & "/" & x)
            Next
        Next
    End Sub

    ' A key pressed in the field, then focus leaves it.
    Private Shared Sub Type(f As Form, box As Control, text As String)
        box.Text = text
        ' poleChange is raised before Filler runs, as a keystroke would raise it. Filler then sees
        ' the box as changed and recalculates.
        poleChange = True
        Run(f, "Filler", box)
    End Sub

    Private Shared Function Files(folder As String) As String()
        ' Only .xml names containing the TIN followed by J01 are matched. Sorting by name puts the
        ' main document (J0101903…) before its appendix (J0111903…), which is the order fn(0) and
        ' fn(1) rely on.
        Return Directory.GetFiles(Application.StartupPath & "/" & folder, "*" & TIN & "J01*.xml").Select(Function(x) Path.GetFileName(x)).OrderBy(Function(x) x).ToArray()
    End Function

    Private Shared Function Xml(folder As String, name As String) As String
        ' Code page 1251 is used to read the files, so the Cyrillic text compares as written.
        Return File.ReadAllText(Application.StartupPath & "/" & folder & "/" & name, Encoding.GetEncoding(1251))
    End Function

    <Fact>
    Public Sub NewLayoutCountsTotalsTaxAndOpensTheGdAppendix()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2025, 4, Today)
        ' The new layout's tx1 box carries the bare tag name, which shows that Panel2 was chosen.
        Assert.Equal("R01000G3", f.tx1R01000G3.Name)
        Type(f, f.tx1R01010G3, "1000")
        Type(f, f.tx1R01020G3, "500")
        ' 1000 + 500 from the two detail rows.
        Assert.Equal("1500", f.tx1R01000G3.Text)
        Type(f, f.tx1R03000G3, "1000")
        ' 1000 at 18 % gives 180.
        Assert.Equal("180", f.tx1R06000G3.Text)
        Assert.False(f.gbGD.Enabled)
        Type(f, f.tx1R01062G3, "200")
        ' A value in R01062G3 unlocks the ГД appendix group.
        Assert.True(f.gbGD.Enabled)
        ' R01060G3 is still empty here, so the check fires on the 200; the file test types 600
        ' into R01060G3 first.
        Assert.Equal("Загальна сума менша, ніж сума по рядках ’у тому числі’", f.Errors(f.tx1R01062G3))
        Type(f, f.gd01T1RXXXXG6, "2,5")
        ' FormatNumber follows the current culture, so the expected three-decimal text matches the
        ' machine's separator.
        Assert.Equal(FormatNumber(2.5, 3), f.gd01T1RXXXXG6.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ChecksShowTheirMessagesAndCheckBoxesFollowEachOther()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2025, 4, Today)
        ' Focus in, type, focus out, focus in again.
        Run(f, "txt_GotFocus", f.txtON, EventArgs.Empty)
        f.txtON.Text = "25"
        Run(f, "txt_LostFocus", f.txtON, EventArgs.Empty)
        ' Leaving the field pads the code to four digits.
        Assert.Equal("0025", f.txtON.Text)
        Run(f, "txt_GotFocus", f.txtON, EventArgs.Empty)
        ' When focus comes back, the error for 0025 is shown, since 25 lies in neither listed
        ' range.
        Assert.Equal("Код ознаки відсутній в довіднику (1..19 або 31..48)", f.lblError.Text)
        Assert.Equal("Вкажіть дату рішення у форматі " & Now.ToString("dd.MM.yyyy"), f.Errors(f.txtRD))
        f.txtON.Text = "0031"
        f.txtRD.Text = "01.02.2020"
        ' 0031 lies in 31..48, so no error remains for the code.
        Assert.Equal("", f.Errors(f.txtON))
        f.chk4.Checked = True
        ' Checking chk4 also checks chk9 and chk10 and leaves chk9 enabled.
        Assert.True(f.chk9.Checked And f.chk10.Checked And f.chk9.Enabled)
        f.chk5.Checked = True
        ' chk5 and chk4 exclude each other.
        Assert.False(f.chk4.Checked)
        f.chk11.Checked = False
        f.chk12.Checked = False
        ' Clearing both chk11 and chk12 clears chk5 as well.
        Assert.False(f.chk5.Checked)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SavedValuesComeBackAndSeedTheNextPeriod()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2025, 3, Today)
        Type(f, f.tx1R01010G3, "1000")
        f.txtON.Text = "0031"
        f.txtRN.Text = "7/2020"
        f.chk1.Checked = True
        f.gd15T5RXXXXG21S.Text = "RED CROSS"
        ' Button1 saves; the J01019 created afterwards reloads the same filing, as the asserts
        ' below show.
        f.Button1.PerformClick()
        f.Dispose()
        f = New J01019
        f.Show()
        ' Only R01010G3 was typed, and its derived total R01000G3 comes back too.
        Assert.Equal("1000", f.tx1R01000G3.Text)
        Assert.Equal("0031", f.txtON.Text)
        Assert.True(f.chk1.Checked)
        Assert.Equal("RED CROSS", f.gd15T5RXXXXG21S.Text)
        f.Dispose()
        f = TestDb.OpenReport(TIN, 17, 1, 2025, 4, Today)
        ' The next period starts with empty sums but keeps txtON and txtRN from the saved one.
        Assert.Equal("", f.tx1R01000G3.Text)
        Assert.Equal("0031", f.txtON.Text)
        Assert.Equal("7/2020", f.txtRN.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FileHoldsHeaderValuesAndLinkedGdAppendix()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2025, 4, Today)
        Type(f, f.tx1R01060G3, "600")
        Type(f, f.tx1R01062G3, "200")
        f.txtRD.Text = "01.02.2020"
        f.gd01T1RXXXXG21S.Text = "RED CROSS"
        Type(f, f.gd01T1RXXXXG3D, "05.03.2025")
        Type(f, f.gd02T1RXXXXG7, "2500")
        f.Button2.PerformClick()
        Dim fn() As String = Files("send")
        ' The main document and its appendix, in name order.
        Assert.Equal({"16010034567890J0101903100000000051220251601.xml", "16010034567890J0111903100000000051220251601.xml"}, fn)
        Dim d As String = Xml("send", fn(0))
        Assert.Contains("<C_DOC_SUB>019</C_DOC_SUB>", d)
        Assert.Contains("<PERIOD_TYPE>5</PERIOD_TYPE>", d)
        ' The main document names its appendix by the appendix's 43-character base name, which is
        ' the name without ".xml", followed by an upper-case extension.
        Assert.Contains("<FILENAME>" & Strings.Left(fn(1), 43) & ".XML</FILENAME>", d)
        ' The total is the 600 typed into R01060G3.
        Assert.Contains("<R01000G3>600</R01000G3>", d)
        ' Dates are written without dots.
        Assert.Contains("<HDRISH>01022020</HDRISH>", d)
        ' Rows left empty are not written.
        Assert.DoesNotContain("R07000G3", d)
        Dim a As String = Xml("send", fn(1))
        Assert.Contains("<DOC TYPE=""2"" NUM=""1"">", a)
        Assert.Contains("<T1RXXXXG21S ROWNUM=""1"">RED CROSS</T1RXXXXG21S>", a)
        Assert.Contains("<T1RXXXXG3D ROWNUM=""1"">05032025</T1RXXXXG3D>", a)
        ' gd01 boxes go to row 1 and gd02 boxes to row 2; amounts carry a point and two decimals.
        Assert.Contains("<T1RXXXXG7 ROWNUM=""2"">2500.00</T1RXXXXG7>", a)
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & fn(0), f.Button2))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OldLayoutBefore2017PrintsTheReportAlone()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2016, 4, #1/15/2017#)
        Assert.Equal("R01000G3", f.txtR01000G3.Name)
        Type(f, f.txtR01010G3, "700")
        Type(f, f.txtR01080G3, "50")
        ' 700 + 50.
        Assert.Equal("750", f.txtR01000G3.Text)
        ' formFile with False leaves its file in output, under version 02 of the code.
        Run(f, "formFile", False)
        Dim fn() As String = Files("output")
        Assert.Equal({"J0101902"}, fn.Select(Function(x) Mid(x, 15, 8)).ToArray())
        Assert.Contains("<R01080G3>50</R01080G3>", Xml("output", fn(0)))
        f.Dispose()
        ' The same year as a new filing after 09.2017 takes the newer layout.
        f = TestDb.OpenReport(TIN, 17, 1, 2016, 4, Today)
        Assert.Equal("R01000G3", f.tx1R01000G3.Name)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CorrectionCopiesTheFilingAndChargesPeniaAndFine()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2017, 4, #12/1/2018#)
        Type(f, f.tx1R03000G3, "1000")
        f.Button1.PerformClick()
        f.Dispose()
        ' Keeps the first 11 characters and characters 13 to 18, sets the twelfth to 3 and the
        ' last two to 00. Form2.LoadFrm then opens the form for that key.
        GUIDzv = Strings.Left(GUIDzv, 11) & "3" & Mid(GUIDzv, 13, 6) & "00"
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        f = FreeZvit.My.MyProject.Forms.J01019
        ' The reopened form enables gbVP2 and carries R06000G3 over from the saved filing.
        Assert.True(f.gbVP2.Enabled)
        Assert.Equal("180", f.tx1R06000G3.Text)
        Type(f, f.tx1R6, "100")
        ' 180 declared, less the 100 typed into tx1R6, gives 80.
        Assert.Equal("80", f.tx1R07000G3.Text)
        Assert.True(num(f.tx1R09000G3.Text) > 0)
        Assert.Equal("2", f.tx1R10000G3.Text)
        f.tx1R09000G3.Text = "-"
        Type(f, f.tx1R6, "120")
        ' A dash typed over the computed R09000G3 survives the next recalculation.
        Assert.Equal("-", f.tx1R09000G3.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ExitWithoutChangesGoesBackToForm2()
        Dim f As J01019 = TestDb.OpenReport(TIN, 17, 1, 2025, 4, Today)
        FieldChanged = False
        f.Button4.PerformClick()
        ' With FieldChanged cleared, Button4 disposes the form and makes Form2 visible again.
        Assert.True(f.IsDisposed)
        Assert.True(FreeZvit.My.MyProject.Forms.Form2.Visible)
    End Sub
End Class
