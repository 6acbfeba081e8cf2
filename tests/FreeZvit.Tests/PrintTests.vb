' Printing through FOP: the report's own XML to a PDF in output\.
Public Class PrintTests
    <Fact>
    Public Sub PrintMakesPdfsFromTheFormsFiles()
        TestDb.Reset()
        TestDb.AddProfile("3012345672")
        ' Today is the working date, and Pole(1, 1) is set directly, without the typing steps.
        Dim frm As FreeZvit.J30005 = TestDb.OpenReport("3012345672", 5, 1, 2018, 1, Today)
        Pole(1, 1).Text = "3723"
        Dim output As String = Application.StartupPath & "/output"
        ' output\ is emptied first so that only this print's files are counted.
        For Each f As String In IO.Directory.GetFiles(output) : IO.File.Delete(f) : Next
        frm.Button3.PerformClick()
        Dim pdfs() As String = IO.Directory.GetFiles(output, "*.pdf")
        ' Button3 makes exactly two PDFs, each beginning with the %PDF signature, and leaves no
        ' XML in output\.
        Assert.Equal(2, pdfs.Length)
        Assert.All(pdfs, Sub(p) Assert.StartsWith("%PDF", IO.File.ReadAllText(p)))
        Assert.Empty(IO.Directory.GetFiles(output, "*.xml"))
        frm.Dispose()
    End Sub
End Class

' "На флешку" with no removable drive: "В папку..." moves the TIN's files from send\ into the folder picked.
Public Class ExpFlashTests
    <Fact>
    Public Sub ToFolderMovesTheTinsFilesFromSend()
        TestDb.Reset()
        ' target is recreated empty under the temp folder, so only the moved files are found
        ' there.
        Dim send As String = Application.StartupPath & "/send/", target As String = IO.Path.GetTempPath() & "FreeZvitFlash"
        If IO.Directory.Exists(target) Then IO.Directory.Delete(target, True)
        IO.Directory.CreateDirectory(target)
        For Each f As String In IO.Directory.GetFiles(send) : IO.File.Delete(f) : Next
        ' The first two names carry the TIN later put into TN; the third does not, and must stay
        ' in send\.
        Dim names() As String = {"16013012345672F3000512100000000051220181601.xml", "16013012345672F3050112100000000051220181601.xml", "16012345678901F3000512100000000051220181601.xml"}
        For Each n As String In names : IO.File.WriteAllText(send & n, "") : Next
        TN = "3012345672"
        Dim f2 As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        Dim fb As FolderBrowserDialog = f2.Form2.FolderBrowserDialog1
        ' okButton is a non-public field of the folder dialog, read by reflection so the timer can
        ' press it.
        Dim ok As Button = GetType(FolderBrowserDialog).GetField("okButton", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fb)
        ' Answers "В папку...", picks the folder, then closes the report of what was moved.
        Dim answer As New Timer With {.Interval = 100, .Enabled = True}
        ' Each tick answers whatever window is up: Dialog1 with bt2 when that button shows,
        ' otherwise bt0, and the folder window with target and OK.
        AddHandler answer.Tick, Sub()
                                    If f2.Dialog1.Visible Then
                                        If f2.Dialog1.bt2.Visible Then f2.Dialog1.bt2.PerformClick() Else f2.Dialog1.bt0.PerformClick()
                                    ElseIf ok.FindForm() IsNot Nothing AndAlso ok.FindForm().Visible Then
                                        fb.SelectedPath = target : ok.PerformClick()
                                    End If
                                End Sub
        f2.Dialog1.Dispose()
        mBoxShow = False
        ' The "*" parts let both names of this TIN fit the pattern, while the third name's prefix
        ' differs.
        ExpFlash("16013012345672F30*5*100000000051220181601.xml")
        answer.Dispose()
        mBoxShow = True
        Assert.Equal({names(0), names(1)}, IO.Directory.GetFiles(target).Select(Function(p) IO.Path.GetFileName(p)).OrderBy(Function(n) n))
        Assert.Equal({names(2)}, IO.Directory.GetFiles(send).Select(Function(p) IO.Path.GetFileName(p)))
    End Sub
End Class
