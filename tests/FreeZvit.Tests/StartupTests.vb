' The start-up globals the forms read, and Module1's rules the jobs rest on.
Public Class StartupTests
    Public Sub New()
        ' Once: new connections would leave the forms other tests left open without their database.
        If dbZvit Is Nothing Then FreeZvit.My.MyApplication.Globals()
    End Sub

    <Fact>
    Public Sub MonthNamesAndSeparatorAreSet()
        Assert.Equal("Січень", MonName(1))
        Assert.Equal("Грудень", MonName(12))
        Assert.Equal(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, SysSep)
        Assert.Equal(1.5D, num("1,5"))
        Assert.Equal(1.5D, num("1.5"))
        Assert.Equal(FormatNumber(1.5, 2), to_num("1.5"))
        Assert.Equal(0D, num("abc"))
    End Sub

    <Fact>
    Public Sub Form2SelectsTheReportOfFrmInEitherList()
        ' Frm carries over between profiles; Form2_Load picks its report in the profile's own list.
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        TestDb.AddProfile("34567890")
        For Each c As String In {"3012345670 4 F01001", "3012345670 5 F30005", "3012345670 8 F06020", "3012345670 17 F30004",
                                 "34567890 17 J01019", "34567890 18 J01081", "34567890 3 J01035", "34567890 8 J06020"}
            Dim a() As String = c.Split(" "c)
            Assert.StartsWith(a(2), FrameTests.Reports(a(0), a(1)).cmbZV.Text)
        Next
    End Sub

    <Fact>
    Public Sub CheckINNTestsTheCheckDigit()
        Assert.True(CheckINN("1234567899"))
        Assert.False(CheckINN("1234567890"))
    End Sub

    <Fact>
    Public Sub XmlValuesAreWrittenOrMarkedNil()
        Assert.Equal("  <R01G3>12.50</R01G3>", to_nil("R01G3", "12,50"))
        Assert.Equal("  <R01G3 ROWNUM=""2"" xsi:nil=""true""></R01G3>", to_nil("R01G3", "", 2))
        Assert.Equal("1234.50", to_nul("1234,5"))
        Assert.Equal("[x]", to_nul("0", 2, False))
        Assert.Equal("0.00", to_nul(""))
    End Sub

    <Fact>
    Public Sub Hex36RoundTrips()
        For i As Integer = 0 To 35
            Assert.Equal(i, Hex_to_Dec(Hex36(i)))
        Next
        Assert.Equal("H", Hex36(17))
    End Sub

    <Fact>
    Public Sub ChpuTransliterates()
        Assert.Equal("Kyyiv Taras", CHPU("Київ Taras"))
    End Sub
End Class
