' Lets the user pick a company profile from the REG table of the Jet database Zvit.mdb, and backs
' up, restores and merges that database as zip archives. Poisk fills lstRee with items that hold
' the TIN in their first ten characters; the other handlers read the TIN back from that prefix,
' pass it on through the shared crTIN and AED, then show another form and hide this one. Load
' opens dbZvit, dbSpr and, when present, dbRee; disposing the form closes them, writes a dated
' archive and ends the process. Backup and restore close dbZvit before touching Zvit.mdb and
' reopen it afterwards, and the selective copy and the merge both work through a scratch Zvit.mdb
' under fop\backup. The update-check and send-cleanup options are stored as the presence of marker
' files in the startup folder.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Threading
Imports Ionic.Zip

Public Class Form1
    ''' <summary>
    ''' Runs when the form is disposed, for example by Button4. All three connections are closed
    ''' first so Zvit.mdb is not held open while it is zipped. The archive is named down to the
    ''' minute, so a second close in the same minute finds the file and replaces the entry with
    ''' UpdateFile instead of adding a duplicate. The End statement after the archive is saved stops
    ''' the whole process.
    ''' </summary>
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        dbZvit.Close()
        dbRee.Close()
        dbSpr.Close()
        Dim bk As String
        Dim bckdir As String = Application.StartupPath & "\fop\backup\"
        ' Compares drive prefixes: for "C:\Apps\..." and "C:\Windows\system32" both sides give
        ' "C:". Only when the program is on the system drive is a folder on a fixed D: drive used
        ' for the automatic backup; otherwise backups stay under the startup folder.
        If Mid(Application.StartupPath, 1, 2) = Mid(System.Environment.SystemDirectory, 1, 2) Then
            If Directory.Exists("D:\") AndAlso My.Computer.FileSystem.GetDriveInfo("D:\").DriveType = IO.DriveType.Fixed Then bckdir = "D:\FreeZvit\fop\backup\"
        End If
        ' CreateDirectory builds every missing level, so a fresh D: drive with no folder tree
        ' still works.
        If Not Directory.Exists(bckdir) Then Directory.CreateDirectory(bckdir)
        bk = bckdir & Now.ToString("yyyyMMdd_HHmm") & ".fzz"
        Using zipbase As New ZipFile(bk)
            If Dir(bk) = "" Then
                zipbase.AddFile(Application.StartupPath & "\Zvit.mdb", "")
            Else
                zipbase.UpdateFile(Application.StartupPath & "\Zvit.mdb", "")
            End If
            zipbase.Save(bk)
            Thread.Sleep(1000)
        End Using
        End
    End Sub

    ''' <summary>
    ''' Runs on every invalidation of the form. It saves the active layout handle, then goes through
    ''' eleven array slots (indexes 0 to 10), activating each one and reading the active layout
    ''' name. It returns as soon as a name contains "422", leaving that layout active; if no name
    ''' matches, it re-activates the saved layout. Any exception is caught and dropped, so nothing
    ''' propagates out of the event.
    ''' </summary>
    Private Sub Form1_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        Try
            Dim pptrKeyboardName(256) As Long
            Dim sRet As String = StrDup(10, "0")
            Dim CurLayout As Long
            Dim i As Integer
            CurLayout = GetKeyboardLayout(0)
            For i = 0 To 10
                ActivateKeyboardLayout(pptrKeyboardName(i), 0)
                GetKeyboardLayoutName(sRet)
                If InStr(sRet, "422") > 0 Then
                    Exit Sub
                End If
            Next
            ActivateKeyboardLayout(CurLayout, 0)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs once before the form first appears and sets up the connections, option states and
    ''' profile list that the other handlers rely on.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Checking the state first keeps Open from being called on a connection that is already
        ' open, which would throw.
        If dbZvit.State = ConnectionState.Closed Then dbZvit.Open()
        If dbSpr.State = ConnectionState.Closed Then dbSpr.Open()
        ' Dir returns an empty string when nothing matches. The registry database is optional:
        ' when it exists, its menu item appears and dbRee is opened for Form3.
        If Dir(Application.StartupPath & "\reestr.mdb") <> "" Then
            DFSToolStripMenuItem.Visible = True
            If dbRee.State = ConnectionState.Closed Then dbRee.Open()
        End If
        ' Options live as marker files: a NoUpdate file turns the automatic update check off, and
        ' a ClrSend file turns clearing of the send folder on. CheckUpDate and mnuClearSend_Click
        ' create and delete these files.
        If Dir(Application.StartupPath & "\NoUpdate.*") = "" Then
            chkUpd.Checked = True
        Else
            chkUpd.Checked = False
        End If
        If Dir(Application.StartupPath & "\ClrSend.*") = "" Then
            mnuClearSend.Checked = False
        Else
            mnuClearSend.Checked = True
        End If
        PrnConf()
        UpVersion()
        txtPoisk.Focus()
        ' Poisk runs with an empty search box at this point; under its digit-count rule that
        ' searches the TIN column.
        Call Poisk()
        Text = Application.ProductName & " " & Application.ProductVersion & " - Вибір підприємства"
        ' The user is told only when InfoVersion returns a number above VerProg; an answer of 1
        ' from mBox opens the download page in the default browser.
        If InfoVersion() > VerProg Then
            lblVer.Text = "Ви використовуєте не останню версію програми!"
            If mBox("Ви використовуєте не останню версію програми FreeZvit!" & vbNewLine & "Встановлена версія - " & InfoVers(0) & "." & InfoVers(1) & "." & InfoVers(2) & "." & InfoVers(3) & "." & vbNewLine & "Актуальна версія - " & NewVers & vbNewLine & "Перейти на сайт 'http://support.example/' для завантаження?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then System.Diagnostics.Process.Start("http://support.example/index.php?name=Files&op=view_file&lid=214")
        End If
    End Sub

    ''' <summary>
    ''' LT is updated only while the left mouse button is held, which means while the user drags the
    ''' form; moves made by code leave it unchanged. ME_Activated moves the form back to LT, and
    ''' lstRee_MouseClick uses LT.Y to place its tooltip.
    ''' </summary>
    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Me.Location
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Location = LT
    End Sub
    ''' <summary>
    ''' When the first display finds no search text and an empty list, meaning REG gave no match for
    ''' an empty search, the user is offered a restore if a backup archive exists. The D: folder is
    ''' checked before the startup folder. Answer 1 in mRes starts RestoreCopy; any other value
    ''' opens the new-profile form and hides this one.
    ''' </summary>
    Private Sub ME_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If txtPoisk.Text = "" And lstRee.Items.Count = 0 Then
            ' With a wildcard, Dir returns only the first matching file name, so the message names
            ' a single archive even when several exist.
            If Dir("D:\FreeZvit\fop\backup\*.fzz") <> "" Then
                mBox("Знайдено резервну копію: D:\FreeZvit\fop\backup\" & Dir("D:\FreeZvit\fop\backup\*.fzz"), 2, 0, "Продовжити", "Відновити", "", "", 0)
            ElseIf Dir(Application.StartupPath & "\fop\backup\*.fzz") <> "" Then
                mBox("Знайдено резервну копію: " & Application.StartupPath & "\fop\backup\" & Dir(Application.StartupPath & "\fop\backup\*.fzz"), 2, 0, "Продовжити", "Відновити", "", "", 0)
            End If
            If mRes = 1 Then
                RestoreCopy()
            Else
                Button1_Click()
                Hide()
            End If
        End If
    End Sub

#Region "Кнопки"
    ''' <summary>
    ''' Mode 1 is set without touching crTIN; the edit handler sets mode 2 together with crTIN.
    ''' </summary>
    Private Sub Button1_Click() Handles Button1.Click, ДодатиToolStripMenuItem.Click
        AED = 1
        Form4.Show()
        Hide()
    End Sub
    ''' <summary>
    ''' Rebuilds lstRee from REG using the search text. Cr is an optional TIN to select after the
    ''' refresh; without it, the index selected before the refresh is kept when it still exists.
    ''' </summary>
    Public Sub Poisk(Optional ByVal Cr As String = "")
        Dim nC As Integer = lstRee.SelectedIndex
        Dim cmdZvit As OleDb.OleDbCommand
        Dim drrrr As OleDb.OleDbDataReader
        Dim rec As DbDataRecord
        Dim ik As Integer
        Dim i As Integer
        lstRee.Items.Clear()
        If Len(txtPoisk.Text) = 0 Then txtPoisk.Focus()
        ' Counts the first ten character positions that are digits. Mid past the end of the text
        ' returns "", and InStr with an empty search string returns 1, so missing positions also
        ' count. "1234567890" and "12345678" both reach 10 and search TIN, as does an empty box;
        ' "Acme 12" stops at 2 and searches Name.
        For ik = 1 To 10
            If InStr("0123456789", Mid(txtPoisk.Text, ik, 1)) <> 0 Then
                i += 1
            End If
        Next
        If i = 10 Then
            Criter = "TIN"
        Else
            Criter = "Name"
        End If
        ' Criter comes from the two literals just above, and the typed text goes in as a
        ' parameter. Jet's instr returns 0 when there is no match, so every row whose column
        ' contains the text anywhere is listed, ordered by TIN.
        cmdZvit = New OleDbCommand("SELECT * FROM REG where instr(" & Criter & ",?) ORDER BY TIN;", dbZvit)
        cmdZvit.Parameters.AddWithValue("@Poisk", txtPoisk.Text)
        drrrr = cmdZvit.ExecuteReader
        For Each rec In drrrr
            ' Right-aligns the TIN in a ten-character field followed by two spaces: "12345678"
            ' becomes "  12345678", and a longer value keeps only its last ten characters. Every
            ' handler that reads the TIN back uses Trim(Left(item, 10)), so this layout and those
            ' readers must change together.
            lstRee.Items.Add(Strings.Right("  " & rec.Item("TIN"), 10) & "  " & rec.Item("Name"))
        Next
        If Cr <> "" Then
            For ik = 0 To lstRee.Items.Count - 1
                ' If several items share the same TIN, the last one wins because the loop does not
                ' stop.
                If Trim(Strings.Left(lstRee.Items(ik), 10)) = Cr Then nC = ik
            Next
        End If
        drrrr.Close()
        ' nC is the index from before the refresh. If the list shrank below it, for example index
        ' 4 with three items left, the selection is cleared; a previous -1 stays -1.
        If lstRee.Items.Count <= nC Then lstRee.SelectedIndex = -1 Else lstRee.SelectedIndex = nC
    End Sub
    Private Sub Txtpoisk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPoisk.TextChanged
        ' The query runs again on every keystroke.
        Call Poisk()
    End Sub

    ''' <summary>
    ''' Enter is suppressed so the text box never handles it. When exactly one profile matches,
    ''' Enter opens it just like a double-click. On Error Resume Next drops any error from selecting
    ''' or opening.
    ''' </summary>
    Public Sub Txtpoisk_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPoisk.KeyDown
        On Error Resume Next
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True

        If e.KeyValue = Keys.Return Then
            If lstRee.Items.Count = 1 Then
                lstRee.SelectedIndex = 0
                Call SelProfile()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, РедагуватиToolStripMenuItem.Click
        ' Editing needs exactly one selected item.
        If lstRee.SelectedItems.Count <> 1 Then
            Exit Sub
        End If
        AED = 2
        crTIN = Trim(Strings.Left(lstRee.SelectedItem, 10))

        Form4.Show()
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, ВидалитиToolStripMenuItem.Click
        Dim nm As String
        ' After the user confirms with answer 1, the profile's rows are removed from REG, Zv and
        ' ZVREG through one command whose parameters are cleared between statements; the list is
        ' then rebuilt.
        If lstRee.SelectedItems.Count = 1 Then
            nm = lstRee.SelectedItem
            If mBox("Видалити профіль?" & vbNewLine & nm, 2, 0, "Ні", "Так", "", "", 1) = 1 Then
                cmd = New OleDb.OleDbCommand
                cmd.Connection = dbZvit
                cmd.CommandText = "DELETE FROM REG WHERE TIN=?"
                cmd.Parameters.AddWithValue("@TIN", Trim(Strings.Left(nm, 10)))
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                cmd.CommandText = "DELETE FROM Zv WHERE mid(GUIDzv,1,10)=?"
                ' Zv rows are matched by the first ten characters of GUIDzv, which hold the TIN
                ' padded with zeros: "12345678" becomes "0000012345678", and its right ten
                ' characters give "0012345678". A ten-digit TIN stays as it is.
                cmd.Parameters.AddWithValue("@GUIDzv", Strings.Right("00000" & Trim(Strings.Left(nm, 10)), 10))
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                cmd.CommandText = "DELETE FROM ZVREG WHERE TIN=?"
                cmd.Parameters.AddWithValue("@TIN", Trim(Strings.Left(nm, 10)))
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                Poisk()
            End If
        End If
    End Sub
    Private Sub lstRee_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstRee.MouseClick
        ' MousePosition is in screen coordinates. With the cursor at Y 400 and the form at Y 100,
        ' the tooltip is placed 250 pixels down inside the list.
        ToolTip1.Show(lstRee.Text, lstRee, 10, MousePosition.Y - LT.Y - 50)
    End Sub
    Private Sub lstRee_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRee.MouseLeave
        ToolTip1.Hide(lstRee)
    End Sub
    Private Sub lstRee_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstRee.MouseUp
        ' A right-click copies the trimmed TIN prefix of the current item to the clipboard. Text
        ' shorter than ten characters, such as when nothing is selected, clears the clipboard
        ' instead.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If sender.text.length > 9 Then Clipboard.SetText(Trim(Mid(sender.text, 1, 10))) Else Clipboard.Clear()
        End If
    End Sub

    ''' <summary>
    ''' A double-click opens the reporting form for the selected TIN. An empty TIN, as when nothing
    ''' is selected, stops here before any form is shown.
    ''' </summary>
    Private Sub SelProfile() Handles lstRee.MouseDoubleClick
        crTIN = Trim(Strings.Left(lstRee.SelectedItem, 10))
        If crTIN = "" Then Exit Sub
        Form2.Show()
        Hide()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        System.Diagnostics.Process.Start("http://support.example/index.php?name=Files&op=cat&id=11")
    End Sub
#End Region
#Region "Sub-меню"
    Private Sub СтворитиЗвітністьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СтворитиЗвітністьToolStripMenuItem.Click
        ' A single search result is selected automatically, so the user does not have to click it
        ' first.
        If lstRee.Items.Count = 1 Then lstRee.SelectedIndex = 0
        crTIN = Trim(Strings.Left(lstRee.SelectedItem, 10))
        If crTIN <> "" Then
            Form2.Show()
            Me.Hide()
        Else
            mBox("Спочатку оберіть підприємство із списку", 1, 0, "OK", "", "", "", 0)
        End If
    End Sub

    Private Sub ЗвязокЗАвторомToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗвязокЗАвторомToolStripMenuItem.Click
        ' The subject line carries the four parts of the installed version, joined by dots.
        System.Diagnostics.Process.Start("mailto:author@mail.example?Subject=FreeZvit " & InfoVers(0) & "." & InfoVers(1) & "." & InfoVers(2) & "." & InfoVers(3))
    End Sub
    Private Sub ДовідкаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДовідкаToolStripMenuItem.Click
        System.Diagnostics.Process.Start(Application.StartupPath & "\fop\FZhelp.chm")
    End Sub

    Private Sub ПідтриматиПрограмуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПідтриматиПрограмуToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub
    Private Sub ОбговоритиНаФоруміToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбговоритиНаФоруміToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://support.example/forum/viewforum.php?f=39")
    End Sub
#End Region

    ''' <summary>
    ''' Disposing the form starts Form1_Disposed, which makes the automatic backup and ends the
    ''' process.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Dispose()
    End Sub

    Private Sub DFSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DFSToolStripMenuItem.Click
        ' FZVIT is cleared before Form3 is shown and its list is filled.
        FZVIT = False
        Form3.Show()
        Form3.Poisk()
        Form3.txtPoisk.Focus()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The code treats Checked as the state the user has just chosen. Turning the check on deletes
    ''' the marker file and re-runs the version check. Turning it off asks for confirmation and then
    ''' writes the marker file.
    ''' </summary>
    Private Sub CheckUpDate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUpd.Click
        Dim CKUPD As StreamWriter
        If chkUpd.Checked Then
            If Dir(Application.StartupPath & "\NoUpdate.*") <> "" Then Kill(Application.StartupPath & "\NoUpdate.*")
            If InfoVersion() > VerProg Then
                lblVer.Text = "Ви використовуєте не останню версію програми!"
                If mBox("Ви використовуєте не останню версію програми FreeZvit!" & vbNewLine & "Перейти на сайт 'http://support.example/' для завантаження?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then System.Diagnostics.Process.Start("http://support.example/index.php?name=Files&op=view_file&lid=214")
            End If
        Else
            If mBox("Ви відмовляєтесь від автоматичної перевірки оновлень?" & vbNewLine & _
                    "Перевірити наявність оновлення можна на сайті 'http://support.example/'" & vbNewLine & _
                    "Вимкнути автоматичну перевірку?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
                ' The file is written in code page 1251; only its existence matters to Form1_Load,
                ' and the text just explains it to anyone who opens it.
                CKUPD = New StreamWriter(Application.StartupPath & "\NoUpdate", False, System.Text.Encoding.GetEncoding(1251))
                CKUPD.WriteLine("При наявності цього файла автоматична перевірка наявності оновлень не відбувається.")
                CKUPD.WriteLine("Для увімкнення перевірки оновлень при запуску програми, видаліть цей файл або")
                CKUPD.WriteLine("зніміть відмітку 'Про програму' - 'Перевірка оновлень'")
                CKUPD.Close()
            Else
                ' When the user declines, the check mark is put back and the outdated-version
                ' notice is refreshed.
                chkUpd.Checked = True
                If InfoVersion() > VerProg Then lblVer.Text = "Ви використовуєте не останню версію програми!"
            End If
        End If
    End Sub

    Private Sub mnuClearSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearSend.Click
        Dim CLRSND As StreamWriter
        ' The same marker-file scheme as CheckUpDate: confirming creates ClrSend, and unchecking
        ' deletes it.
        If mnuClearSend.Checked Then
            If mBox("Перед створенням звітів каталог send буде очищатись автоматично без попереджень." & vbNewLine & "Очищати каталог ./send?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
                CLRSND = New StreamWriter(Application.StartupPath & "\ClrSend", False, System.Text.Encoding.GetEncoding(1251))
                CLRSND.WriteLine("При наявності цього файла відбувається автоматична очистка каталога send при формуванні xml-файлів.")
                CLRSND.WriteLine("Для вимкнення автоматичної очистки видаліть цей файл або зніміть відмітку 'Про програму' - 'Очистка /send'")
                CLRSND.Close()
            End If
        Else
            If Dir(Application.StartupPath & "\ClrSend.*") <> "" Then Kill(Application.StartupPath & "\ClrSend.*")
        End If
    End Sub

    Private Sub mnuZvitOKpath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZvitOKpath.Click
        Dim zvz As String
        OpenFileDialog1.Filter = "ZvitOK|*.exe"
        OpenFileDialog1.Title = "Вкажіть файл ZvitOK.exe"
        OpenFileDialog1.ShowDialog()
        zvz = OpenFileDialog1.FileName
        ' Accepted only when the file exists and its lower-cased path contains the expected
        ' executable name.
        If Dir(zvz) <> "" AndAlso InStr(zvz.ToLower, "zvitok.exe") > 0 Then
            comZvit = New OleDb.OleDbCommand
            comZvit.Connection = dbZvit
            ' The UPDATE has no WHERE clause, so the path is written to every row of Info.
            comZvit.CommandText = "UPDATE Info SET Zvitok=?;"
            comZvit.Parameters.AddWithValue("@Zvitok", zvz)
            comZvit.ExecuteNonQuery()
            comZvit.Parameters.Clear()
            ZvitOK = True
            ZvitOKpath = zvz
            mBox("Шлях до ZvitOK збережено:" & vbNewLine & zvz, 1, 1, "OK", "ОК", "", "", 1)
        End If
        ' OpenFileDialog1 is shared with RestoreCopy and CombineCopy, which set no filter of their
        ' own. The archive filter and title are therefore restored here, whether or not a path was
        ' saved.
        OpenFileDialog1.Filter = "FreeZvit|*.fzz"
        OpenFileDialog1.Title = "Відновлення резервної копії FreeZvit"
    End Sub

#Region "Копіювання бази"
    ''' <summary>
    ''' Answer 1 picks a selective copy: a panel opens listing every profile, all checked. Any other
    ''' answer makes a full copy of Zvit.mdb. In that case dbZvit is closed while zipping so the Jet
    ''' file is not locked, then reopened; success is judged by whether the archive file exists
    ''' afterwards.
    ''' </summary>
    Private Sub CreateCopy(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СтворитиToolStripMenuItem.Click
        Dim k As Integer
        If mBox("Створити повну чи вибіркову копію?" & vbNewLine & "Створення вибіркової копії може тривати деякий час в залежності від кількості обраних профілів", 2, 0, "Повна копія", "Вибіркова", "", "", 0) = 1 Then
            Panel1.Visible = True
            CheckBox1.Checked = True
            ' Items are appended to the list, and btnEsc and btnCopy clear it when the panel
            ' closes, so reopening the panel does not duplicate them. Each item uses the same
            ' TIN-prefix format as lstRee, which CheckedCopy reads back.
            Dim cmd As New OleDb.OleDbCommand("SELECT * FROM REG;", dbZvit)
            Dim cdr = cmd.ExecuteReader
            For Each rec As DbDataRecord In cdr
                CheckedListBox1.Items.Add(Strings.Right("  " & rec.Item("TIN"), 10) & "  " & rec.Item("Name"))
            Next
            For k = 0 To CheckedListBox1.Items.Count - 1
                CheckedListBox1.SetItemChecked(k, True)
            Next
        Else
            ' The preset name is day, month, year, an underscore, then hours and minutes.
            SaveFileDialog1.FileName = Now.ToString("ddMMyyyy_HHmm")
            SaveFileDialog1.ShowDialog()
            Dim bk As String = SaveFileDialog1.FileName
            ' After Cancel, FileName stays the preset name, which is no full path, so no archive is
            ' written.
            If IO.Path.IsPathRooted(bk) Then
                dbZvit.Close()
                Using zipbase As New ZipFile(bk)
                    If Dir(bk) = "" Then
                        zipbase.AddFile(Application.StartupPath & "\Zvit.mdb", "")
                    Else
                        zipbase.UpdateFile(Application.StartupPath & "\Zvit.mdb", "")
                    End If
                    zipbase.Save(bk)
                    Thread.Sleep(1000)
                End Using
                If Dir(bk) <> "" Then mBox("Архів створено!" & vbNewLine & bk, 1, 0, "OK", "", "", "", 0) Else mBox("Помилка архівації!", 1, 0, "OK", "", "", "", 2)
                dbZvit.Open()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts as select-all: every item takes the state of this check box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim k As Integer
        For k = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(k, CheckBox1.Checked)
        Next
    End Sub
    Private Sub btnEscCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsc.Click
        Panel1.Visible = False
        ProgressBar1.Value = 0
        CheckedListBox1.Items.Clear()
    End Sub
    ''' <summary>
    ''' The trimmed database is built by CheckedCopy before the file name is asked for, then zipped
    ''' from the fop\backup folder. The scratch Zvit.mdb is deleted afterwards even when the dialog
    ''' was cancelled, and the panel is always closed and reset.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        If CheckedListBox1.CheckedItems.Count > 0 Then
            CheckedCopy()
            SaveFileDialog1.FileName = Now.ToString("ddMMyyyy_HHmm")
            SaveFileDialog1.ShowDialog()
            Dim bk As String = SaveFileDialog1.FileName
            If IO.Path.IsPathRooted(bk) Then
                dbZvit.Close()
                Using zipbase As New ZipFile(bk)
                    If Dir(bk) = "" Then
                        zipbase.AddFile(Application.StartupPath & "\fop\backup\Zvit.mdb", "")
                    Else
                        zipbase.UpdateFile(Application.StartupPath & "\fop\backup\Zvit.mdb", "")
                    End If
                    zipbase.Save(bk)
                    Thread.Sleep(1000)
                End Using
                If Dir(bk) <> "" Then mBox("Архів створено!" & vbNewLine & bk, 1, 0, "OK", "", "", "", 0) Else mBox("Помилка архівації!", 1, 0, "OK", "", "", "", 2)
                dbZvit.Open()
            End If
            File.Delete(Application.StartupPath & "\fop\backup\Zvit.mdb")
        End If
        Panel1.Visible = False
        ProgressBar1.Value = 0
        CheckedListBox1.Items.Clear()
    End Sub
    ''' <summary>
    ''' Starts from a file copy of the live database, so the scratch file has the same schema and
    ''' keeps every table that is not emptied here. REG, Zv, Zv_Sort and ZVREG are cleared and the
    ''' file is compacted; then, for each checked profile, its REG row, ZVREG rows and ZV rows are
    ''' copied across from dbZvit. The INSERTs list no columns, so they depend on both files having
    ''' the same column order, which the file copy provides.
    ''' </summary>
    Private Sub CheckedCopy()  'Вибіркова копія
        Dim dbBackupZvit As New OleDb.OleDbConnection("PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =" & Application.StartupPath & "\fop\backup\Zvit.mdb")
        ' File.Delete does not throw for a missing file, so a stale scratch file from an earlier
        ' run is removed. File.Copy without overwrite would fail if the target existed.
        File.Delete(Application.StartupPath & "\fop\backup\Zvit.mdb")
        File.Copy(Application.StartupPath & "\Zvit.mdb", Application.StartupPath & "\fop\backup\Zvit.mdb")
        dbBackupZvit.Open()
        Dim comBackupZvit As New OleDb.OleDbCommand("DELETE * FROM REG", dbBackupZvit)
        comBackupZvit.ExecuteNonQuery()
        comBackupZvit.CommandText = "DELETE * FROM Zv"
        comBackupZvit.ExecuteNonQuery()
        comBackupZvit.CommandText = "DELETE * FROM Zv_Sort"
        comBackupZvit.ExecuteNonQuery()
        comBackupZvit.CommandText = "DELETE * FROM ZVREG"
        comBackupZvit.ExecuteNonQuery()
        ' The scratch connection is closed before compacting, because JRO compacts into a new file
        ' and the source must not be open.
        dbBackupZvit.Close()
        Dim jet As New JRO.JetEngine
        jet.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Application.StartupPath & "\fop\backup\Zvit.mdb", "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Application.StartupPath & "\fop\backup\Zvit_pck.mdb")
        ' The uncompacted file is removed only when the compact produced output; Rename then moves
        ' the compacted file into its place.
        If System.IO.File.Exists(Application.StartupPath & "\fop\backup\Zvit_pck.mdb") Then
            File.Delete(Application.StartupPath & "\fop\backup\Zvit.mdb")
        End If
        Rename(Application.StartupPath & "\fop\backup\Zvit_pck.mdb", Application.StartupPath & "\fop\backup\Zvit.mdb")
        jet = Nothing

        dbBackupZvit.Open()
        ' Maximum is the last index kk reaches, so three profiles run the bar through 0, 1 and 2.
        ProgressBar1.Maximum = CheckedListBox1.CheckedItems.Count - 1
        Dim rec As OleDb.OleDbDataReader
        Dim recZv As DbDataRecord
        For kk = 0 To CheckedListBox1.CheckedItems.Count - 1
            ProgressBar1.Value = kk
            'Заносимо підприємство REG
            Dim com As OleDb.OleDbCommand
            com = New OleDb.OleDbCommand("SELECT * FROM REG WHERE TIN=?", dbZvit)
            com.Parameters.AddWithValue("@TIN", Trim(Mid(CheckedListBox1.CheckedItems(kk), 1, 10)))
            rec = com.ExecuteReader
            ' The item came from REG, so the single Read is expected to land on that profile's
            ' row.
            rec.Read()
            Dim typF As String
            ' Builds a literal INSERT. Column 0 is quoted through Quot, and each further column is
            ' chosen by the first letter of its .NET type name: "S" values are quoted (a null
            ' becomes ''), names beginning with "D" go through Jet's format() with a
            ' day.month.year pattern, a null of any other type leaves an empty slot, and other
            ' values are written as their text. A row ("12345678", "Acme", null string) gives
            ' Insert into REG Values ('12345678','Acme','');
            comBackupZvit.CommandText = "Insert into REG Values ('" & Quot(rec.Item("TIN")) & "'"
            For i = 1 To rec.FieldCount - 1
                typF = Mid(rec.GetFieldType(i).Name, 1, 1)
                If IsDBNull(rec.Item(i)) Then
                    comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "''", "")
                Else
                    comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "'" & Quot(rec.Item(i)) & "'", IIf(typF = "D", "format('" & rec.Item(i) & "','dd.mm.yyyy')", rec.Item(i)))
                End If
            Next
            comBackupZvit.CommandText = comBackupZvit.CommandText & ");"
            comBackupZvit.ExecuteNonQuery()
            rec.Close()
            '========================================
            com = New OleDb.OleDbCommand("SELECT * FROM ZVREG WHERE TIN=?", dbZvit)
            com.Parameters.AddWithValue("@TIN", Trim(Mid(CheckedListBox1.CheckedItems(kk), 1, 10)))
            rec = com.ExecuteReader
            For Each recZv In rec
                comBackupZvit.CommandText = "Insert into ZVREG Values ('" & Quot(recZv.Item("TIN")) & "'"
                For i = 1 To recZv.FieldCount - 1
                    typF = Mid(recZv.GetFieldType(i).Name, 1, 1)
                    If IsDBNull(recZv.Item(i)) Then
                        comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "''", "")
                    Else
                        comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "'" & Quot(recZv.Item(i)) & "'", IIf(typF = "D", "format('" & recZv.Item(i) & "','dd.mm.yyyy')", recZv.Item(i)))
                    End If

                Next
                comBackupZvit.CommandText = comBackupZvit.CommandText & ");"
                comBackupZvit.ExecuteNonQuery()
            Next
            rec.Close()
            '========================================
            com = New OleDb.OleDbCommand("SELECT * FROM ZV WHERE mid(GUIDZV,1,10)=?", dbZvit)
            ' Report rows are selected by the zero-padded GUIDZV prefix, the same key
            ' Button3_Click deletes by.
            com.Parameters.AddWithValue("@GUIDZV", Strings.Right("00000" & Trim(Mid(CheckedListBox1.CheckedItems(kk), 1, 10)), 10))
            rec = com.ExecuteReader
            For Each recZv In rec
                comBackupZvit.CommandText = "Insert into ZV Values ('" & Quot(recZv.Item("GUIDZV")) & "'"
                For i = 1 To recZv.FieldCount - 1
                    typF = Mid(recZv.GetFieldType(i).Name, 1, 1)
                    If IsDBNull(recZv.Item(i)) Then
                        comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "''", "")
                    Else
                        comBackupZvit.CommandText = comBackupZvit.CommandText & "," & IIf(typF = "S", "'" & Quot(recZv.Item(i)) & "'", IIf(typF = "D", "format('" & recZv.Item(i) & "','dd.mm.yyyy')", recZv.Item(i)))
                    End If

                Next
                comBackupZvit.CommandText = comBackupZvit.CommandText & ");"
                comBackupZvit.ExecuteNonQuery()
            Next
            rec.Close()
            '========================================
        Next
        dbBackupZvit.Close()
    End Sub
#End Region
#Region "Відновлення бази"
    ''' <summary>
    ''' Also reached from ME_Shown. Any Zvit.mdb.tmp in the current directory is removed at the
    ''' start and again on the error path. After confirmation (answer 1), dbZvit is closed and given
    ''' a second so the file is not locked, and only the Zvit.mdb entry is extracted over the live
    ''' file. The connection is then reopened, UpVersion runs and the list is refreshed. Errors jump
    ''' to err_, whose message tells the user to unpack the archive by hand.
    ''' </summary>
    Private Sub RestoreCopy() Handles ВідновитиToolStripMenuItem.Click   'Відновлення з резервної копії
        On Error GoTo err_
        If Dir("Zvit.mdb.tmp") <> "" Then Kill("Zvit.mdb.tmp")
        If mBox("Відновлення з копії знищить існуючі дані" & vbNewLine & "Продовжити відновлення?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
            OpenFileDialog1.ShowDialog()
            Dim bk As String = OpenFileDialog1.FileName
            If Dir(bk) <> "" Then
                dbZvit.Close()
                Thread.Sleep(1000)
                Using zipbase As New ZipFile(bk)
                    zipbase.ExtractSelectedEntries("Zvit.mdb", "", Application.StartupPath & "\", ExtractExistingFileAction.OverwriteSilently)
                    Thread.Sleep(1000)
                End Using

                dbZvit.Open()
                UpVersion()
                Poisk()
                mBox("Дані відновлено успішно!", 1, 0, "OK", "", "", "", 0)

            End If
        End If
        Exit Sub
err_:
        mBox("Помилка відновлення!" & vbNewLine & _
             "Закрийте програму та спробуйте ще раз." & vbNewLine & vbNewLine & _
             "Якщо помилка повторюється, Ви можете відновити дані, розпакувавши будь-яким архіватором файл резервної копії у каталог " & Application.StartupPath & vbNewLine & vbNewLine & "Опис помилки: " & Err.Description, 1, 0, "OK", "", "", "", 2)
        If Dir("Zvit.mdb.tmp") <> "" Then Kill("Zvit.mdb.tmp")
    End Sub

    ''' <summary>
    ''' Merges profiles from a backup archive into the live database. The archive's Zvit.mdb is
    ''' extracted to fop\backup and opened as adoZvit, and each of its REG profiles is copied in
    ''' together with its ZVREG and ZV rows. When a TIN already exists, the user is asked what to
    ''' do. The scratch file is deleted at the end.
    ''' </summary>
    Private Sub CombineCopy(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбєднатиToolStripMenuItem.Click
        On Error GoTo err_
        Dim RezCombine() As Integer = New Integer(3) {}
        Dim adoZvit As System.Data.OleDb.OleDbConnection = New OleDbConnection("PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =" & Application.StartupPath & "\fop\backup\Zvit.mdb")
        If Dir(Application.StartupPath & "\fop\backup\Zvit.mdb.tmp") <> "" Then Kill(Application.StartupPath & "\fop\backup\Zvit.mdb.tmp")
        Dim bk As String
        OpenFileDialog1.ShowDialog()
        bk = OpenFileDialog1.FileName
        If Dir(bk) <> "" Then
            Thread.Sleep(1000)
            Using zipbase As New ZipFile(bk)
                zipbase.ExtractSelectedEntries("Zvit.mdb", "", Application.StartupPath & "\fop\backup\", ExtractExistingFileAction.OverwriteSilently)
                Thread.Sleep(1000)
            End Using
        End If
        If Dir(Application.StartupPath & "\fop\backup\Zvit.mdb") <> "" Then
            adoZvit.Open()
            Dim cmd As New OleDbCommand("SELECT * FROM Info;", adoZvit)
            Dim rec As OleDb.OleDbDataReader = cmd.ExecuteReader
            rec.Read()
            Dim fv = Split(rec.Item("Vers"), ".", 4)
            ' Version strings must match exactly. On a mismatch the extracted file is deleted and
            ' nothing is merged.
            If rec.Item("Vers") <> Application.ProductVersion Then
                mBox("Помилка об’єднання баз!" & vbNewLine & "Версія програми: " & Application.ProductVersion & vbNewLine & "Версія бази даних: " & rec.Item("Vers"), 1, 0, "OK", "", "", "", 2)
                rec.Close()
                adoZvit.Close()
                Kill(Application.StartupPath & "\fop\backup\Zvit.mdb")
                Exit Sub
            End If
        Else
            mBox("Помилка відновлення з архіву!", 1, 0, "OK", "", "", "", 2)
            Exit Sub
        End If
        ' IU holds the answer about an existing profile: 0 cancels the merge, 1 skips the profile,
        ' 2 replaces it, and 3 replaces it and every later duplicate without asking. Starting at 4
        ' means "insert without asking".
        Dim IU As Integer = 4
        Dim cdr As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM REG order BY TIN", adoZvit)
        Dim drr As OleDb.OleDbDataReader = cdr.ExecuteReader
        For Each irr As DbDataRecord In drr
            Dim cdr2 As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM REG WHERE TIN=?", dbZvit)
            cdr2.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
            Dim rrr As OleDb.OleDbDataReader = cdr2.ExecuteReader
            ' A skip is reset to 4 so the next duplicate is asked about again, while 3 stays set
            ' for the rest of the loop.
            If IU < 3 Then IU = 4
            If IU <> 3 Then
                If rrr.HasRows Then
                    ' The question is asked only for a TIN that already exists; a new TIN keeps IU
                    ' at 4 and goes straight to the insert branch.
                    IU = mBox("Профіль вже існує" & vbNewLine & irr.Item("TIN") & " - " & irr.Item("Name"), 4, 0, "Відміна", "Пропуск", "Змінити", "Додати всі", 1)
                End If
                If IU = 2 Then rrr.Close()
                If IU = 0 Then rrr.Close() : Exit Sub
                If IU = 1 Then
                    RezCombine(1) += 1
                End If
                ' Replace: the live profile's REG, Zv and ZVREG rows are deleted, and IU is set
                ' back to 4 so the insert branch below runs and the next duplicate is asked about
                ' again. The profile is counted as updated.
                If IU = 2 Then
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "DELETE FROM REG WHERE TIN=?"
                    cdr2.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
                    cdr2.ExecuteNonQuery()
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "DELETE FROM Zv WHERE mid(GUIDzv,1,10)=?"
                    cdr2.Parameters.AddWithValue("@GUIDzv", Strings.Right("00000" & irr.Item("TIN"), 10))
                    cdr2.ExecuteNonQuery()
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "DELETE FROM ZVREG WHERE TIN=?"
                    cdr2.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
                    cdr2.ExecuteNonQuery()
                    cdr2.Parameters.Clear()
                    IU = 4
                    RezCombine(2) += 1
                End If
            End If
            If IU >= 3 Then
                ' Under replace-all only the REG row is deleted here; report rows are removed one
                ' GUIDzv at a time in the ZVREG loop below.
                If IU = 3 AndAlso rrr.HasRows Then
                    rrr.Close()
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "DELETE FROM REG WHERE TIN=?"
                    cdr2.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
                    cdr2.ExecuteNonQuery()
                    RezCombine(2) += 1
                End If

                If Not rrr.IsClosed Then rrr.Close()
                cdr2.Parameters.Clear()
                Dim cdr3 As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM REG WHERE TIN=?", adoZvit)
                cdr3.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
                Dim rrr2 As OleDb.OleDbDataReader = cdr3.ExecuteReader
                rrr2.Read()
                Dim typF As String
                ' Builds each row with the same column-type rules as CheckedCopy, relying on both
                ' databases having the same column order, which the version check above helps
                ' keep.
                cdr2.CommandText = "Insert into REG Values ('" & Quot(rrr2.Item("TIN")) & "'"
                For i = 1 To rrr2.FieldCount - 1
                    typF = Mid(rrr2.GetFieldType(i).Name, 1, 1)
                    If IsDBNull(rrr2.Item(i)) Then
                        cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "''", "")
                    Else
                        cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "'" & Quot(rrr2.Item(i)) & "'", IIf(typF = "D", "format('" & rrr2.Item(i) & "','dd.mm.yyyy')", rrr2.Item(i)))
                    End If
                Next
                cdr2.CommandText = cdr2.CommandText & ");"
                cdr2.ExecuteNonQuery()
                rrr2.Close()
                '------
                cdr3 = New OleDb.OleDbCommand("SELECT * FROM ZVREG WHERE TIN=?", adoZvit)
                cdr3.Parameters.AddWithValue("@TIN", irr.Item("TIN"))
                rrr2 = cdr3.ExecuteReader
                For Each irr2 As DbDataRecord In rrr2
                    cdr2.Parameters.Clear()
                    ' Before each backup report row is inserted, any live rows with the same
                    ' GUIDzv are deleted from ZvREG and Zv, so the inserts that follow do not
                    ' duplicate them.
                    cdr2.CommandText = "DELETE FROM ZvREG WHERE GUIDzv=?"
                    cdr2.Parameters.AddWithValue("@GUIDzv", rrr2.Item("GUIDzv"))
                    cdr2.ExecuteNonQuery()
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "DELETE FROM Zv WHERE GUIDzv=?"
                    cdr2.Parameters.AddWithValue("@GUIDzv", rrr2.Item("GUIDzv"))
                    cdr2.ExecuteNonQuery()
                    cdr2.Parameters.Clear()
                    cdr2.CommandText = "Insert into ZVREG Values ('" & Quot(rrr2.Item("TIN")) & "'"
                    For i = 1 To rrr2.FieldCount - 1
                        typF = Mid(rrr2.GetFieldType(i).Name, 1, 1)
                        If IsDBNull(rrr2.Item(i)) Then
                            cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "''", "")
                        Else
                            cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "'" & Quot(rrr2.Item(i)) & "'", IIf(typF = "D", "format('" & rrr2.Item(i) & "','dd.mm.yyyy')", rrr2.Item(i)))
                        End If
                    Next
                    cdr2.CommandText = cdr2.CommandText & ");"
                    cdr2.ExecuteNonQuery()
                Next
                rrr2.Close()
                cdr3 = New OleDb.OleDbCommand("SELECT * FROM ZV WHERE mid(GUIDZV,1,10)=?", adoZvit)
                cdr3.Parameters.AddWithValue("@GUIDZV", Strings.Right("00000" & irr.Item("TIN"), 10))
                rrr2 = cdr3.ExecuteReader
                For Each irr2 As DbDataRecord In rrr2
                    cdr2.CommandText = "Insert into ZV Values ('" & Quot(rrr2.Item("GUIDZV")) & "'"
                    For i = 1 To rrr2.FieldCount - 1
                        typF = Mid(rrr2.GetFieldType(i).Name, 1, 1)
                        If IsDBNull(rrr2.Item(i)) Then
                            cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "''", "")
                        Else
                            cdr2.CommandText = cdr2.CommandText & "," & IIf(typF = "S", "'" & Quot(rrr2.Item(i)) & "'", IIf(typF = "D", "format('" & rrr2.Item(i) & "','dd.mm.yyyy')", rrr2.Item(i)))
                        End If
                    Next
                    cdr2.CommandText = cdr2.CommandText & ");"
                    cdr2.ExecuteNonQuery()
                Next
                rrr2.Close()
                ' Counts every inserted profile, while RezCombine(2) counts replacements, so the
                ' number added is their difference. With five backup profiles where two already
                ' exist, one skipped and one replaced: (3) = 4, (2) = 1 and (1) = 1, so the report
                ' shows 3 added, 1 updated and 1 skipped.
                RezCombine(3) += 1
            End If
        Next
        drr.Close()
        adoZvit.Close()
        ' The extracted scratch file is deleted only on this success path; the error path closes
        ' adoZvit but leaves the file.
        Kill(Application.StartupPath & "\fop\backup\Zvit.mdb")
        Poisk()
        mBox("Об’єднання баз виконано успішно!" & vbNewLine & _
             "Додано: " & RezCombine(3) - RezCombine(2) & vbNewLine & _
             "Оновлено: " & RezCombine(2) & vbNewLine & _
             "Пропущено: " & RezCombine(1), 1, 0, "OK", "", "", "", 0)
        Exit Sub
err_:
        mBox("Помилка об’єднання баз!" & vbNewLine & vbNewLine & _
             "Опис помилки: " & Err.Description, 1, 0, "OK", "", "", "", 2)
        If adoZvit.State = ConnectionState.Open Then adoZvit.Close()


    End Sub
#End Region

    Private Sub mnuClearBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearBase.Click
        ' Groups ZVREG by rik and shows how many reports each value has, in one message. For two
        ' years with 12 and 30 reports, the message reads "year - 12; year - 30".
        Dim cmdRik As New OleDb.OleDbCommand("SELECT rik,count(zv) as cou FROM ZVREG GROUP BY rik ORDER BY rik;", dbZvit)
        Dim k As Integer
        Dim msg As String
        Dim drRik As OleDb.OleDbDataReader = cmdRik.ExecuteReader
        k = 0
        msg = "Знайдено звітів по роках:" & vbNewLine
        For Each rec As DbDataRecord In drRik
            ' k only decides whether a "; " separator goes before an entry.
            msg = msg & (IIf(k > 0, "; ", "") & rec.Item("rik") & " - " & rec.Item("cou"))
            k += 1
        Next
        mBox(msg, 1, 0, "OK", "", "", "", 0)
    End Sub
End Class
