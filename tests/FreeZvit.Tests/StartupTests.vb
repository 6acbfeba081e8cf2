' The start-up globals the forms read, and Module1's rules the jobs rest on.
Public Class StartupTests
    Public Sub New()
        FreeZvit.My.MyApplication.Globals()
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
    Public Sub FrmArrPointsAtTheReportInBothLists()
        ' F list after Form2_Load's RemoveAt(8/4/1); J list after its item edits and the S01xxx item.
        Dim f() As String = {"30004", "30005", "01001", "0103x", "02095", "03020", "05001", "05002", "06020", "08001", "30010", "xxxxx"}
        Dim j() As String = {"30004", "01019", "01035", "01038", "01081", "02014", "02095", "03020", "03021", "05001", "05002", "06020", "08001", "30010", "xxxxx", "01xxx"}
        Assert.Equal("01001", f(frmArr(4, 0)))
        Assert.Equal("06020", f(frmArr(8, 0)))
        Assert.Equal("30005", f(frmArr(5, 0)))
        Assert.Equal("01019", j(frmArr(17, 1)))
        Assert.Equal("01081", j(frmArr(18, 1)))
        Assert.Equal("01035", j(frmArr(3, 1)))
        Assert.Equal("06020", j(frmArr(8, 1)))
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
