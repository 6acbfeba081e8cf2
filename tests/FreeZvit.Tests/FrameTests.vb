' The frame's jobs: profiles, Form2 and the report forms it opens.
Public Class FrameTests
    <Fact>
    Public Sub CreateOpensTheReportForm()
        TestDb.Reset()
        TestDb.AddProfile("34567890")
        Dim frm As Form = TestDb.OpenReport("34567890", 3, 1, 2026, 3, Today)
        Assert.IsType(Of FreeZvit.J01035)(frm)
        Assert.True(frm.Visible)
        Assert.Equal("0034567890312026030", Left(GUIDzv, 19))
    End Sub
End Class
