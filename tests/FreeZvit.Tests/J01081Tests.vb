Imports System.IO
Imports System.Reflection
Imports System.Text

' The profit tax declaration: J01081 (working date before 10.2017) and J0108104, opened as
' Form2.LoadFrm opens them.
Public Class J01081Tests
    Private Const TIN As String = "34567890"

    Public Sub New()
        ' A fresh database with one profile, and this report's files cleared from send and output,
        ' for each test.
        TestDb.Reset()
        TestDb.AddProfile(TIN)
        For Each folder As String In {"send", "output"}
            For Each x As String In Files(folder)
                File.Delete(Application.StartupPath & "/" & folder & "/" & x)
            Next
        Next
    End Sub

    ' A key pressed in the field, then focus leaves it.
    Private Shared Sub Type(f As Form, box As Control, text As String)
        box.Text = text
        poleChange = True
        Run(f, "Filler", box)
    End Sub

    Private Shared Function Files(folder As String) As String()
        ' Sorting by name puts the main document (J0108103, J0108104) before its appendix
        ' (J0118103, J0128104).
        Return Directory.GetFiles(Application.StartupPath & "/" & folder, "*" & TIN & "J01*.xml").Select(Function(x) Path.GetFileName(x)).OrderBy(Function(x) x).ToArray()
    End Function

    Private Shared Function Xml(folder As String, name As String) As String
        Return File.ReadAllText(Application.StartupPath & "/" & folder & "/" & name, Encoding.GetEncoding(1251))
    End Function

    <Fact>
    Public Sub OldFormCountsTheTaxAndShowsAndChecksTheAppendices()
        ' A working date before 10.2017 makes OpenReport return the older J01081.
        Dim f As J01081 = TestDb.OpenReport(TIN, 18, 1, 2016, 4, #9/1/2017#)
        Type(f, f.R002G3, "1000")
        Type(f, f.R003G3, "500")
        Type(f, f.R005G3, "200")
        ' 1000 + 500.
        Assert.Equal("1500,00", f.R004G3.Text)
        ' 18 % of 1500 less the 200 in R005G3: 1300 × 0.18 = 234.
        Assert.Equal("234,00", f.R006G3.Text)
        Assert.True(f.TabControl1.TabPages.Contains(f.TabPage2))
        Assert.True(f.TabControl1.TabPages.Contains(f.TabPage3))
        ' R003G3 must equal the RI appendix total, which is still 0 here.
        Assert.Equal("Не заповнений додаток РІ, або не співпадають суми: 500<>0", f.Errors(f.R003G3))
        Type(f, f.R0111G3, "500")
        ' R0111G3 fills the appendix total R003G3_d1, which now matches R003G3.
        Assert.Equal("500,00", f.R003G3_d1.Text)
        Assert.Equal("", f.Errors(f.R003G3))
        Type(f, f.R020G3, "10")
        Assert.Equal("Формування цього додатка ще не реалізовано", f.Errors(f.R020G3))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OldFormFileHoldsHeaderValuesAndLinkedAppendix()
        Dim f As J01081 = TestDb.OpenReport(TIN, 18, 1, 2016, 4, #9/1/2017#)
        Type(f, f.R003G3, "500")
        Type(f, f.R0111G3, "500")
        f.Button2.PerformClick()
        Dim fn() As String = Files("send")
        Assert.Equal(2, fn.Length)
        ' Characters 5 to 22 hold "00", the TIN and the document code with version 03.
        Assert.Equal("00" & TIN & "J0108103", Mid(fn(0), 5, 18))
        Assert.Equal("J0118103", Mid(fn(1), 15, 8))
        Assert.Equal("5122016", Mid(fn(0), 33, 7))
        Dim d As String = Xml("send", fn(0))
        Assert.Contains("<TIN>" & TIN & "</TIN>", d)
        Assert.Contains("<C_DOC_SUB>081</C_DOC_SUB>", d)
        ' The appendix is named by its 43-character base name.
        Assert.Contains("<FILENAME>" & Strings.Left(fn(1), 43) & ".XML</FILENAME>", d)
        Assert.Contains("<R003G3>500.00</R003G3>", d)
        Dim a As String = Xml("send", fn(1))
        Assert.Contains("<DOC TYPE=""2"" NUM=""1"">", a)
        Assert.Contains("<R0111G3>500.00</R0111G3>", a)
        ' The appendix repeats R003G3 alongside its own row.
        Assert.Contains("<R003G3>500.00</R003G3>", a)
        ' The program's own OleDb types (the Jet stand-in), late-bound: System.Data has the same names.
        Dim q As Object = Activator.CreateInstance(dbZvit.GetType().Assembly.GetType("System.Data.OleDb.OleDbCommand"), "SELECT FN FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'", dbZvit)
        Dim r As Object = q.ExecuteReader()
        r.Read()
        ' ZVREG keeps the main file's base name for this GUIDzv.
        Assert.Equal(Strings.Left(fn(0), 43), r("FN"))
        r.Close()
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & fn(0), f.Button2))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NewFormSavesAndReadsBackEveryField()
        ' The 2018 working date opens J0108104.
        Dim f As J0108104 = TestDb.OpenReport(TIN, 18, 1, 2018, 1, #4/20/2018#)
        ' Field 212 and the total 228 lie past the 211 the load loop once stopped at.
        Type(f, f.R0203G5, "300")
        ' R0203G5 is carried into R00121G3.
        Assert.Equal("300", f.R00121G3.Text)
        f.chk6.Checked = True
        ' The apostrophe is the 50th character, the last of the first stored chunk.
        f.txtRish.Text = "Рішення 1 від 20.04.2018 про розстрочку сплати, п'ятниця"
        f.Button1.PerformClick()
        f.Dispose()
        ' A new instance reloads the filing saved by Button1.
        f = New J0108104
        f.Show()
        Assert.Equal("300", f.R0203G5.Text)
        Assert.Equal("300", f.R00121G3.Text)
        Assert.True(f.chk6.Checked)
        Assert.Equal("Рішення 1 від 20.04.2018 про розстрочку сплати, п'ятниця", f.txtRish.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NewFormPrintFilesCarryTableRows()
        Dim f As J0108104 = TestDb.OpenReport(TIN, 18, 1, 2018, 1, #4/20/2018#)
        Type(f, f.R005G3, "70")
        ' The _2 box becomes row 2 of the appendix table.
        f.T1RXXXXG2_2.Text = "70"
        Run(f, "formFile", False)
        Dim fn() As String = Files("output")
        ' formFile with False writes the main document and its appendix into output.
        Assert.Equal({"J0108104", "J0128104"}, fn.Select(Function(x) Mid(x, 15, 8)).ToArray())
        Dim d As String = Xml("output", fn(0))
        Assert.Contains("<HZ>1</HZ>", d)
        Assert.Contains("<R005G3>70</R005G3>", d)
        Assert.Contains("<T1RXXXXG2 ROWNUM=""2"">70</T1RXXXXG2>", Xml("output", fn(1)))
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/" & fn(0), f.Button2))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CorrectingFilingChargesPenaltyAndPenia()
        Dim f As J0108104 = TestDb.OpenReport(TIN, 18, 3, 2018, 1, #10/1/2018#)
        ' typ 3 enables the gbVP group.
        Assert.True(f.gbVP.Enabled)
        Type(f, f.R026G3, "1000")
        Type(f, f.R027G3, "500")
        ' 3 % of the 1500 that R026G3 and R027G3 hold together.
        Assert.Equal("45", f.R030G3.Text)
        Dim p As Decimal = Penia(#5/20/2018#, 1500)
        Assert.True(p > 0)
        ' R029G3 shows Penia on 1500 from 20.05.2018, in the text to_num gives for it with 0.
        Assert.Equal(to_num(p, 0), f.R029G3.Text)
        f.Dispose()
    End Sub
End Class
