' Shows a startup splash that backs up and compacts the Zvit.mdb database, then opens the main
' form. On load it sets the font scale Siz and shows the version. If the database is not open
' elsewhere it runs PckDB, which zips a timestamped backup, prunes old backups and compacts the
' file through JRO. It then picks Form1 or Form3, sets FZVIT, and looks for a ZvitOK executable.
' The dbZvit connection must already be open, since the Info query runs on it directly.
Imports System.Data.OleDb
Imports Ionic.Zip 'Zip

Public Class Splash

#Region "Pack Database"
    Public Sub PckDB()
        ' Any failure jumps to the end of the method, so a failed backup also skips the
        ' compaction.
        On Error GoTo er
        Dim BkpDir As String = Application.StartupPath & "\fop\backup\"
        ' When the program runs from the system drive and D: is a fixed drive, backups go to
        ' D:\FreeZvit\fop\backup\ instead.
        If Mid(Application.StartupPath, 1, 2) = Mid(Environment.SystemDirectory, 1, 2) Then
            If IO.Directory.Exists("D:\") AndAlso My.Computer.FileSystem.GetDriveInfo("D:\").DriveType = IO.DriveType.Fixed Then
                BkpDir = "D:\FreeZvit\fop\backup\"
            End If
        End If
        If Not IO.Directory.Exists(BkpDir) Then
            IO.Directory.CreateDirectory(BkpDir)
        End If
        Dim thedir As New IO.DirectoryInfo(BkpDir)

        'Tmp
        Dim foundFiles As IO.FileInfo() = thedir.GetFiles("*.tmp")
        If foundFiles.Length > 0 Then
            For Each tmpFile As IO.FileInfo In foundFiles
                IO.File.Delete(tmpFile.FullName)
            Next
        End If

        'Backup
        foundFiles = thedir.GetFiles("*.fzz")
        Dim file As IO.FileInfo
        ' Pruning starts only once there are more than 30 backups. Files older than 90 days are
        ' then deleted, or older than 7 days when the startup path contains "Debug".
        If foundFiles.Length > 30 Then
            For Each file In foundFiles
                If file.LastWriteTime < DateAdd(DateInterval.Day, IIf(InStr(Application.StartupPath, "Debug", CompareMethod.Binary) > 0, -7, -90), Now) Then
                    IO.File.Delete(file.FullName)
                End If
            Next
        End If

        'Pack
        Dim BkpZvitName As String = BkpDir & Now.ToString("yyyyMMdd_HHmm") & ".fzz"
        Using zip1 As ZipFile = New ZipFile(BkpZvitName)
            ' Dir returns "" for a missing file. The name has only minute resolution, so a second
            ' run in the same minute updates the entry in the existing archive.
            If Dir(BkpZvitName) = "" Then
                zip1.AddFile(Application.StartupPath & "\Zvit.mdb", "")
            Else
                zip1.UpdateFile(Application.StartupPath & "\Zvit.mdb", "")
            End If
            zip1.Save(BkpZvitName)
            Threading.Thread.Sleep(1000)
        End Using

        'Pack
        Dim poDB As New JRO.JetEngine
        ' A leftover Zvit_pck.mdb is removed, because the compact target must not already exist.
        If IO.File.Exists(Application.StartupPath & "\Zvit_pck.mdb") Then
            IO.File.Delete(Application.StartupPath & "\Zvit_pck.mdb")
        End If
        poDB.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Application.StartupPath & "\Zvit.mdb", _
                           "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Application.StartupPath & "\Zvit_pck.mdb")
        ' The original is deleted only after the compacted copy exists. If compaction throws, the
        ' handler skips both the delete and the rename.
        If IO.File.Exists(Application.StartupPath & "\Zvit_pck.mdb") Then
            IO.File.Delete(Application.StartupPath & "\Zvit.mdb")
        End If
        Rename(Application.StartupPath & "\Zvit_pck.mdb", Application.StartupPath & "\Zvit.mdb")
        poDB = Nothing
er:
    End Sub
#End Region

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Font Size
        Select Case SystemFonts.DefaultFont.Height
            Case 15
                Siz = 1.2375D
            Case 19
                Siz = 1.1475D
            Case 16
                Siz = 1
            Case 18
                Siz = 1
            Case Else
                Siz = 1
        End Select

        Label1.Text = Application.ProductVersion
        ' Showing the form and pumping events paints the splash before the slow backup. Jet keeps
        ' a Zvit.ldb lock file while the database is open, so packing is skipped when that file
        ' exists.
        Me.Show() : Application.DoEvents()

        'Pack Database
        If Dir(Application.StartupPath & "\Zvit.ldb") = "" Then PckDB()

        'Which Zvit
        If Dir(Application.StartupPath & "\reestr.mdb") = "" Then
            FZVIT = True : Form1.Show() : Form1.txtPoisk.Focus()
        Else
            ' With reestr.mdb present, the user is asked only when running from a local drive.
            ' From a UNC path or a network drive, Form3 opens without asking.
            If Not Application.ExecutablePath.StartsWith("\\") AndAlso Not My.Computer.FileSystem.GetDriveInfo(Microsoft.VisualBasic.Strings.Left(Application.ExecutablePath, 3)).DriveType = IO.DriveType.Network Then
                Dim msg As Integer = MsgBox("Використовувати облікові дані Податкового Блоку?", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, MsgBoxStyle))
                If msg = MsgBoxResult.Yes Then
                    FZVIT = False : Form3.Show() : Form3.txtPoisk.Focus()
                Else
                    FZVIT = True : Form1.Show() : Form1.txtPoisk.Focus()
                End If
            Else
                FZVIT = False : Form3.Show() : Form3.txtPoisk.Focus()
            End If
        End If

        ' The three locations are checked in order, and each later hit overwrites ZvitOKpath. A
        ' valid path stored in the Info table overrides them all.
        If My.Computer.FileSystem.FileExists(Mid(Application.StartupPath, 1, 3) & "ZvitOK\ZvitOK.exe") Then
            ZvitOK = True : ZvitOKpath = Mid(Application.StartupPath, 1, 3) & "ZvitOK\ZvitOK.exe"
        End If
        If My.Computer.FileSystem.FileExists(Mid(Environment.GetEnvironmentVariable("SystemRoot"), 1, 3) & "ZvitOK\ZvitOK.exe") Then
            ZvitOK = True : ZvitOKpath = Mid(Environment.GetEnvironmentVariable("SystemRoot"), 1, 3) & "ZvitOK\ZvitOK.exe"
        End If
        If My.Computer.FileSystem.FileExists(Environment.GetEnvironmentVariable("ProgramFiles") & "\ZvitOK\ZvitOK.exe") Then
            ZvitOK = True : ZvitOKpath = Environment.GetEnvironmentVariable("ProgramFiles") & "\ZvitOK\ZvitOK.exe"
        End If

        comZvit = New OleDbCommand("SELECT Zvitok FROM Info;", dbZvit)
        ' Zvitok from the first row of Info is used only if it is non-null, non-empty and names an
        ' existing file.
        readZvit = comZvit.ExecuteReader : readZvit.Read()
        If Not IsDBNull(readZvit("Zvitok")) Then
            If readZvit("Zvitok") <> "" Then
                If IO.File.Exists(readZvit("Zvitok")) Then ZvitOK = True : ZvitOKpath = readZvit("Zvitok")
            End If
        End If
        readZvit.Close()

        Me.Close()
    End Sub
End Class
