' J30005, the single social contribution annual return to the tax office (YR >= 2016, working date from
' 09.2018): open, calculation, category list, save, files, checks.
Public Class J30005Tests
    ''' <summary>
    ''' The form under test; Typ and Enter read it, and a test reassigns it after reopening.
    ''' </summary>
    Private f As FreeZvit.J30005

    Private Sub Open(ByVal yr As Integer, ByVal workDate As Date)
        TestDb.Reset()
        TestDb.AddProfile("2876543211")
        ' send\ is emptied so the file checks see only this test's output.
        For Each s As String In IO.Directory.GetFiles(Application.StartupPath & "/send") : IO.File.Delete(s) : Next
        f = TestDb.OpenReport("2876543211", 5, 1, yr, 1, workDate)
    End Sub

    ' Types v into Pole(c, m) as a user does (a key, then leaving the field) and returns what the
    ' status bar says when the field is entered again.
    Private Function Typ(ByVal c As Integer, ByVal m As Integer, ByVal v As String) As String
        ' Pole's first index is the line (1 category, 2 income, 3 base, 5 contribution, 6 period)
        ' and the second the month, with 13 the total.
        Pole(c, m).Focus()
        Pole(c, m).Text = v
        poleChange = True
        FieldChanged = True
        Return Enter(c, m)
    End Function

    ''' <summary>
    ''' Focusing Pole(2, 13) and then coming back runs the edited field's leave and Pole(c, m)'s
    ''' enter; DoEvents between the two lets each focus change be handled before the status bar is
    ''' read.
    ''' </summary>
    Private Function Enter(ByVal c As Integer, ByVal m As Integer) As String
        Application.DoEvents()
        Pole(2, 13).Focus()
        Application.DoEvents()
        Pole(c, m).Focus()
        Application.DoEvents()
        Return f.tsStatus.Text
    End Function

    <Fact>
    Public Sub OpensWithTheProfilesPeriodAndCalculates()
        Open(2018, #2/10/2019#)
        Assert.True(f.ch01.Checked)
        Assert.Equal({"01.01.2018", "31.12.2018"}, {Pole(6, 1).Text, Pole(6, 2).Text})
        ' Month 12 starts as category 5 with the minimum base 3723,00, and 3723 × 22 % = 819,06.
        Assert.Equal({"5", "3723,00", "819,06"}, {Pole(1, 12).Text, Pole(3, 12).Text, Pole(5, 12).Text})
        Assert.Equal("КВЕД: 47.11", f.tsKVED.Text)
        Typ(2, 1, "2500")
        Typ(2, 2, "70000")
        ' January's 2500 is raised to the 3723,00 minimum, and February's 70000 is capped at
        ' 55845,00, whose 22 % is 12285,90.
        Assert.Equal({"3723,00", "55845,00", "12285,90"}, {Pole(3, 1).Text, Pole(3, 2).Text, Pole(5, 2).Text})
        ' The total is 11 × 819,06 + 12285,90 = 21295,56.
        Assert.Equal("21295,56", Pole(5, 13).Text)
    End Sub

    <Fact>
    Public Sub CategoryListSetsTheMonthAndItsPeriodIsChecked()
        Open(2018, #2/10/2019#)
        Pole(1, 1).Focus()
        Application.DoEvents()
        Assert.True(f.PanelSPR.Visible)
        f.lstSPR.SelectedIndex = 1
        ' OnMouseDoubleClick is protected, hence the reflection; item 1 sets category 6 and fills
        ' January's bases.
        GetType(ListBox).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.lstSPR, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Assert.Equal({"6", "3723,00", "3723,00"}, {Pole(1, 1).Text, Pole(2, 1).Text, Pole(3, 1).Text})
        Assert.Equal("Не вказано період перебування на єдиному податку", Enter(1, 1))
        Assert.Equal("Категорія може дорівнювати тільки 4, 5, 6 або 9", Typ(1, 2, "7"))
        Assert.Equal("Потрібно вказувати 01 число місяця", Typ(6, 1, "05.01.2018"))
    End Sub

    <Fact>
    Public Sub SavedFilingComesBackAfterClosing()
        Open(2018, #2/10/2019#)
        Typ(2, 1, "2500")
        f.Button1.PerformClick()
        ' Button4 closes without a prompt once the filing is saved.
        f.Button4.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(FreeZvit.My.MyProject.Forms.Form2.Visible)
        FreeZvit.My.MyProject.Forms.Form2.LoadFrm()
        f = Application.OpenForms(Application.OpenForms.Count - 1)
        Assert.Equal({"2500,00", "3723,00", "01.01.2018"}, {Pole(2, 1).Text, Pole(3, 1).Text, Pole(6, 1).Text})
        Assert.True(f.ch01.Checked)
    End Sub

    <Fact>
    Public Sub FileAndAttachmentCarryTheTypedValues()
        Open(2018, #2/10/2019#)
        Typ(2, 1, "2500")
        ' A file that can't be written is told, not reported as formed.
        Assert.DoesNotContain("сформовано", Blocked(Application.StartupPath & "/send/16012876543211F3000512100000000051220181601.xml", f.Button2))
        f.Button2.PerformClick()
        Dim main As String = IO.File.ReadAllText(Application.StartupPath & "/send/16012876543211F3000512100000000051220181601.xml", Text.Encoding.GetEncoding(1251))
        Assert.Contains("<C_DOC_SUB>005</C_DOC_SUB>", main)
        ' The main file names the attachment in FILENAME with an upper-case extension, and values
        ' use a decimal point.
        Assert.Contains("<FILENAME>16012876543211F3050112100000000051220181601.XML</FILENAME>", main)
        Dim att As String = IO.File.ReadAllText(Application.StartupPath & "/send/16012876543211F3050112100000000051220181601.xml", Text.Encoding.GetEncoding(1251))
        Assert.Contains("<R001G3>2500.00</R001G3>", att)
        Assert.Contains("<R001G4>3723.00</R001G4>", att)
    End Sub

    <Fact>
    Public Sub AnInitialReportBeforeTheYearEndsIsRefused()
        Open(2018, #9/10/2018#)
        Assert.IsType(Of FreeZvit.J30005)(f)
        ' A September 2018 working date is before the year ends, so the new filing is refused as
        ' soon as a value is typed.
        Assert.Equal("Звіт до закінчення року не може бути початковим!", Typ(2, 1, "2500"))
    End Sub

    <Fact>
    Public Sub RegistryGivesTheSingleTaxPeriodWithinTheYear()
        ' Opens through JE05Tests' registry path; EndRegistry has to follow so that later tests
        ' run with FZVIT back on.
        f = JE05Tests.OpenFromRegistry(2018, #2/10/2019#)
        Assert.True(f.ch02.Checked)
        Assert.False(f.ch01.Checked)
        Assert.Equal({"01.01.2018", "31.12.2018", "6", "3723,00"}, {Pole(6, 3).Text, Pole(6, 4).Text, Pole(1, 1).Text, Pole(3, 1).Text})
        JE05Tests.EndRegistry()
    End Sub
End Class
