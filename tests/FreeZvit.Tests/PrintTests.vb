' Printing through FOP: the report's own XML to a PDF in output\.
Public Class PrintTests
    <Fact>
    Public Sub PrintMakesPdfsFromTheFormsFiles()
        TestDb.Reset()
        TestDb.AddProfile("3012345672")
        Dim frm As FreeZvit.J30005 = TestDb.OpenReport("3012345672", 5, 1, 2018, 1, Today)
        Pole(1, 1).Text = "3723"
        Dim output As String = Application.StartupPath & "/output"
        For Each f As String In IO.Directory.GetFiles(output) : IO.File.Delete(f) : Next
        frm.Button3.PerformClick()
        Dim pdfs() As String = IO.Directory.GetFiles(output, "*.pdf")
        Assert.Equal(2, pdfs.Length)
        Assert.All(pdfs, Sub(p) Assert.StartsWith("%PDF", IO.File.ReadAllText(p)))
        Assert.Empty(IO.Directory.GetFiles(output, "*.xml"))
    End Sub
End Class
