' Stand-in for ZvitOK.exe, the e-reporting client the program hands its report files to (the real one
' signs them and sends them to the tax office). This one lists the report files of the TIN it is
' given, in the folder it is given, to stdout and to ZvitOK.log beside itself. Nothing is signed or sent.
' Called as the forms call it: ZvitOK.exe TIN "<folder>\"
Module ZvitOK
    Sub Main(ByVal args() As String)
        ' The program starts it by a path with "\", which Mono keeps in the assembly's location.
        Dim log As New IO.StreamWriter(IO.Path.ChangeExtension(Reflection.Assembly.GetEntryAssembly().Location, "log"), True)
        Dim line As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & " ZvitOK " & args(0) & " " & args(1)
        Console.WriteLine(line) : log.WriteLine(line)
        For Each f As String In IO.Directory.GetFiles(args(1), "*" & args(0) & "*")
            Console.WriteLine("  " & IO.Path.GetFileName(f)) : log.WriteLine("  " & IO.Path.GetFileName(f))
        Next
        log.Close()
    End Sub
End Module
