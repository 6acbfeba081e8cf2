' Lets the user find a payer by typing a 10-digit TIN or part of a name, and open the chosen payer
' in Form2 by double-clicking. The same list also serves client mode: when FZVIT is set, the form
' only searches, and a double-click closes it with crTIN set. Load opens dbZvit, dbSpr and, if its
' file exists, dbRee; Poisk reads dbRee on every keystroke. The menu backs Zvit.mdb up to a zip
' and restores it from one, closing dbZvit around each step. Disposing the form closes all three
' connections and ends the program.
Imports Ionic.Zip
Public Class Form3

    Private Sub Form3_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        On Error Resume Next ' user32 is Windows' own: elsewhere these calls fail and are skipped, as in Form1
        Dim aLayouts(256) As Long
        Dim sKLName As String = StrDup(10, "0")
        Dim lOLayout As Long = GetKeyboardLayout(0)
        For i As Integer = 0 To 10
            ActivateKeyboardLayout(aLayouts(i), 0)
            GetKeyboardLayoutName(sKLName)
            If InStr(sKLName, "422") > 0 Then
                Exit Sub
            End If

        Next i
        ActivateKeyboardLayout(lOLayout, 0)
    End Sub

    ''' <summary>
    ''' Fills List1 with matching payers from r21taxpay, rebuilding the list on every call.
    ''' </summary>
    Public Sub Poisk()
        Dim cmd As OleDb.OleDbCommand
        Dim i, r As Integer
        Dim drr As OleDb.OleDbDataReader
        List1.Items.Clear()
        If Len(txtPoisk.Text) = 0 Then txtPoisk.Focus()
        r = 0
        ' Only the first 10 characters are checked. Mid past the end gives an empty string, which
        ' InStr reports as found, so "12345" scores 10 and "ab" scores 8.
        For i = 1 To 10
            If InStr("0123456789", Mid(txtPoisk.Text, i, 1)) <> 0 Then r += 1
        Next i
        If r = 10 Then
            Criter = "TIN"
        Else
            Criter = "Name"
        End If
        If dbRee.State = ConnectionState.Closed Then dbRee.Open()
        ' instr(column, ?) is nonzero for any row whose TIN or Name contains the typed text, so
        ' this is a substring search. Only rows with the listed c_stan codes are shown.
        cmd = New OleDb.OleDbCommand("SELECT * FROM r21taxpay where instr(" & Criter & _
                                     ",?)  and c_stan in (0,3,19,18,11,12,17);", dbRee)
        cmd.Parameters.AddWithValue("?", txtPoisk.Text)
        drr = cmd.ExecuteReader
        For Each dbr As Data.Common.DbDataRecord In drr
            ' The TIN is right-aligned in a 10-character field: "123" becomes "       123".
            ' List1_MouseDoubleClick reads these 10 characters back and trims them.
            List1.Items.Add(Strings.Right("  " & dbr("TIN"), 10) & _
                            "  " & dbr("Name"))
        Next dbr
        drr.Close()
        ' In client mode dbRee is opened for each search and closed again afterwards.
        If FZVIT Then dbRee.Close()
    End Sub

    Private Sub Txtpoisk_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPoisk.TextChanged
        Poisk()
    End Sub

    ''' <summary>
    ''' Button4 reaches this handler by disposing the form. End then stops the whole application,
    ''' not just this form.
    ''' </summary>
    Private Sub Form3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        dbZvit.Close()
        dbRee.Close()
        dbSpr.Close()
        End
    End Sub

    Private Sub Form3_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' Mono's modal dialogs disable the open forms, this one too while "Клієнтський режим" only
        ' hides it; shown again (as Form4's registry picker) it takes input.
        If Visible Then Enabled = True
    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion

        ' In client mode Load only fills the list. It skips opening connections, PrnConf,
        ' UpVersion and hiding the splash.
        If FZVIT Then
            Poisk()
            Exit Sub
        End If
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Вибір платника"
        If dbZvit.State = ConnectionState.Closed Then
            dbZvit.Open()
        End If
        If dbSpr.State = ConnectionState.Closed Then
            dbSpr.Open()
        End If
        ' dbRee is opened only when reestr.mdb is in the program folder.
        If Dir(Application.StartupPath & "\reestr.mdb") = "" Then
        Else
            If dbRee.State = ConnectionState.Closed Then
                dbRee.Open()
            End If
        End If
        PrnConf()
        UpVersion()

        txtPoisk.Focus()
        Poisk()
        Splash.Hide()
    End Sub

    Private Sub List1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List1.MouseDoubleClick
        crTIN = Trim(Strings.Left(List1.SelectedItem, 10))
        ' In client mode the caller reads crTIN after this form closes, even when it is empty.
        If FZVIT Then Me.Close() : Exit Sub
        If crTIN <> "" Then
            Form2.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub ДовідкаToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ДовідкаToolStripMenuItem.Click
        mBox("Вибачте, довідка буде реалізована пізніше...", 1, 0, "OK", "", "", "", 0)
    End Sub

    Private Sub ЗвязокЗАвторомToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ЗвязокЗАвторомToolStripMenuItem.Click
        Process.Start("mailto:author@mail.example?Subject=FreeZvit " & InfoVers(0) & _
                      "." & InfoVers(1) & _
                      "." & InfoVers(2) & _
                      "." & InfoVers(3))
    End Sub

    Private Sub ОбговоритиНаФоруміToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОбговоритиНаФоруміToolStripMenuItem.Click
        Process.Start("http://opz.org.ua/forum/viewforum.php?f=39")
    End Sub

    Private Sub ПідтриматиПрограмуToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПідтриматиПрограмуToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim zFile As String
        Dim zNew As ZipFile
        ' The default name is a day-month-year_hour-minute timestamp with no folder.
        SaveFileDialog1.FileName = Now.ToString("ddMMyyyy_HHmm")
        SaveFileDialog1.ShowDialog()
        zFile = SaveFileDialog1.FileName
        ' A cancelled dialog keeps the default name, which is no full path, so nothing is
        ' archived.
        If IO.Path.IsPathRooted(zFile) Then
            ' dbZvit is closed so that Zvit.mdb is not held open while it is read into the
            ' archive.
            dbZvit.Close()
            zNew = New ZipFile(zFile)
            Try
                ' A new archive gets Zvit.mdb at its root. An existing one has that entry
                ' replaced, and its other entries are kept.
                If Dir(zFile) = "" Then
                    zNew.AddFile(Application.StartupPath & "\Zvit.mdb", "")
                Else
                    zNew.UpdateFile(Application.StartupPath & "\Zvit.mdb", "")
                End If
                zNew.Save(zFile)
                System.Threading.Thread.Sleep(1000)
            Finally
                If Not zNew Is Nothing Then
                    zNew.Dispose()
                End If
            End Try
            ' Success is judged only by whether the archive file exists after saving.
            If Dir(zFile) <> "" Then
                mBox("Архів створено!" & vbCrLf & zFile, 1, 0, "OK", "", "", "", 0)
            Else
                mBox("Помилка архівації!", 1, 0, "OK", "", "", "", 2)
            End If
            ' Reopened after both outcomes, so the form keeps a live dbZvit.
            dbZvit.Open()
        End If
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' Any failure jumps to EE, which reports Err.Description and removes Zvit.mdb.tmp.
        On Error GoTo EE
        If Dir("Zvit.mdb.tmp") <> "" Then Kill("Zvit.mdb.tmp")
        If mBox("Відновлення з копії знищить існуючі дані" & vbCrLf & _
                "Продовжити відновлення?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then
            OpenFileDialog1.ShowDialog()
            Dim zFile As String = OpenFileDialog1.FileName
            If Dir(zFile) <> "" Then
                dbZvit.Close()
                System.Threading.Thread.Sleep(1000)
                Using zOld As ZipFile = New ZipFile(zFile)
                    ' Only the Zvit.mdb entry is extracted, into the program folder, silently
                    ' replacing the current database.
                    zOld.ExtractSelectedEntries("Zvit.mdb", _
                                                "", _
                                                Application.StartupPath & _
                                                "\", _
                                                ExtractExistingFileAction.OverwriteSilently)
                    System.Threading.Thread.Sleep(500)
                End Using
                dbZvit.Open()
                ' Refreshes List1 from the restored data.
                Poisk()
                mBox("Дані відновлено успішно!", 1, 0, "OK", "", "", "", 0)
            End If
        End If
        Exit Sub
EE:     mBox("Помилка відновлення!" & vbCrLf & _
             "Закрийте програму та спробуйте ще раз." & vbCrLf & vbCrLf & _
             Err.Description, _
             1, 0, "OK", "", "", "", 2)
        If Dir("Zvit.mdb.tmp") <> "" Then Kill("Zvit.mdb.tmp")
    End Sub

    Private Sub КлієнтськийРежимToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles КлієнтськийРежимToolStripMenuItem.Click
        FZVIT = True
        ' Hidden first: under Mono, Shown runs inside Show, and an empty list there goes on to
        ' Form4, whose registry picker shows this form modally.
        Me.Hide()
        Form1.Show()
        ' An empty filter asks Form1 for its full list.
        Form1.Poisk("")
        Form1.txtPoisk.Focus()
    End Sub

#Region "ME-Move"

    ''' <summary>
    ''' LT is updated only while the left button is held, so only a drag by the user records a
    ''' position.
    ''' </summary>
    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If (MouseButtons = Windows.Forms.MouseButtons.Left) Then
            LT = Location
        End If
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Every activation moves the form to LT, the last position recorded by a drag.
        Location = LT
    End Sub

#End Region

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Dispose()
    End Sub

End Class
