' Saves, closes, exports and prints a report edited through the Pole grid of text boxes, and
' switches between its three table groups. FieldSave replaces the stored rows for the current
' GUIDzv: it deletes the old ZV and ZVREG rows, may advance the copy number CN, rewrites the
' GUIDzv suffix, then inserts one ZVREG row and nine ZV rows. The save and close buttons both go
' through FieldSave. Printing uses the FileN and FileND values that formFile is called to prepare
' first. The window position is kept in LT across moves and activations.
Option Explicit On
Imports System.Data.OleDb
Partial Public Class J0100104
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' FromForm True keeps CN unchanged and suppresses the success message; the default False
    ''' advances CN and shows the message.
    ''' </summary>
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i As Integer, ii As Integer, jj As Integer, nn As Integer = 0
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.Connection = dbZvit
        ' Deleting first means saving the same GUIDzv again replaces its rows instead of adding a
        ' second set.
        cmd.CommandText = "DELETE FROM ZV WHERE GUIDzv='" & GUIDzv & "'"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'"
        cmd.ExecuteNonQuery()

        ' CN cycles through 1..99, so 7 becomes 8 and 99 wraps to 1; the next line puts it into
        ' the last two GUIDzv characters, so CN 8 gives the suffix "08".
        If Not FromForm Then CN = CInt(IIf(CN = 99, 1, CN + 1))
        GUIDzv = Strings.Left(GUIDzv, 18) + Strings.Right("00" & CN, 2)
        cmd.CommandText = "INSERT INTO ZVREG VALUES ('" + TN + "'," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & ",'','" & GUIDzv & "','',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        cmd.ExecuteNonQuery()
        ' Row code 100 holds the 30 values of Pole(0,1..30), each cut to 50 characters; a missing
        ' box still adds an empty value, so the column count stays fixed.
        cmd.CommandText = "INSERT INTO ZV VALUES ('" + GUIDzv + "'," & 100 & ""

        'Обсяги
        For jj = 1 To 30
            ' The first value opens with ,' and each later one closes the previous quote with ',';
            ' the closing ') after the loop ends the last one.
            If IsNothing(Pole(0, jj)) Then
                cmd.CommandText = cmd.CommandText & (IIf(jj = 1, ",'", "','"))
            Else
                cmd.CommandText = cmd.CommandText & (IIf(jj = 1, ",'", "','")) & Quot(Mid(Pole(0, jj).Text, 1, 50))
            End If
        Next
        cmd.CommandText = cmd.CommandText & "')"
        cmd.ExecuteNonQuery()

        'Табиці
        For nn = 0 To 7
            ' Codes 101 to 108 each carry Pole rows nn*3+1 to nn*3+3 (nn=1 gives rows 4..6); each
            ' row adds seven fields plus three more 50-character chunks of field 2, which makes 30
            ' values.
            cmd.CommandText = "INSERT INTO ZV VALUES ('" + GUIDzv + "'," & nn + 101 & ""
            For i = 1 To 3
                For jj = 1 To 7
                    If IsNothing(Pole(nn * 3 + i, jj)) Then
                        cmd.CommandText = cmd.CommandText & (IIf(i * jj = 1, ",'", "','"))
                    Else
                        cmd.CommandText = cmd.CommandText & (IIf(i * jj = 1, ",'", "','")) & Quot(Mid(Pole(nn * 3 + i, jj).Text, 1, 50))
                    End If
                Next
                If Not IsNothing(Pole(nn * 3 + i, 2)) Then
                    ' Characters 51 to 200 of field 2 go into these chunks, so that field keeps up
                    ' to 200 characters.
                    cmd.CommandText = cmd.CommandText & "','" & Quot(Mid(Pole(nn * 3 + i, 2).Text, 51, 50))
                    cmd.CommandText = cmd.CommandText & "','" & Quot(Mid(Pole(nn * 3 + i, 2).Text, 101, 50))
                    cmd.CommandText = cmd.CommandText & "','" & Quot(Mid(Pole(nn * 3 + i, 2).Text, 151, 50))
                Else
                    ' When the box is missing, this writes the same three values as empty strings.
                    cmd.CommandText = cmd.CommandText & "',''" & ",''" & ",'"
                End If
            Next
            cmd.CommandText = cmd.CommandText & "')"
            cmd.ExecuteNonQuery()
        Next
        FieldChanged = False
        If Not FromForm Then Call mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call FieldSave(False)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ibtn As Integer = 1
        ' ibtn stays 1 when nothing changed, so the form closes without asking; any result other
        ' than 1 or 2 leaves it open.
        If FieldChanged Then ibtn = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If ibtn = 2 Then
            Call FieldSave()
            Me.Dispose()
        End If
        If ibtn = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call formFile(True)
    End Sub

    Private Sub mnuExp2Flash_Click()
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) + FJ & "01*" & TP & CN.ToString("000000000") + "*" & YR & cDPI & ".xml"
        ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sPath As String = Application.StartupPath & "\output", Cmd As String
        Call formFile(False)
        ' Characters 15 to 22 of FileN name the .fo stylesheet in the fop folder, and the PDF is
        ' written beside the XML in output.
        Cmd = cmdJ & " -xml """ & sPath & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo"" -pdf """ & sPath & "\" & FileN & ".pdf"""
        PrnZvit(Cmd, FileN, Mid(FileN, 15, 8))

        ' A second document built from FileND is printed only when Pole(1,2) has text.
        If Pole(1, 2).Text <> "" Then
            Cmd = cmdJ & " -xml """ & sPath & "\" & FileND & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileND, 15, 8) & ".fo"" -pdf """ & sPath & "\" & FileND & ".pdf"""
            PrnZvit(Cmd, FileND, Mid(FileND, 15, 8))
        End If
    End Sub

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Only a drag with the left button updates LT, which the Activated handler restores each
        ' time the form is activated.
        If MouseButtons = MouseButtons.Left Then LT = Me.Location
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Location = LT
    End Sub

    Private Sub cmbTabl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTabl.SelectedIndexChanged
        Dim ii As Integer
        For ii = 1 To 3
            Me.Controls("Gr" + ii.ToString).Visible = False
        Next
        ' SelectedIndex 0, 1 and 2 show Gr1, Gr2 and Gr3, and each choice then focuses its own
        ' first field.
        Me.Controls("Gr" + (cmbTabl.SelectedIndex + 1).ToString).Visible = True

        If cmbTabl.SelectedIndex = 0 Then Pole(1, 1).Focus()
        If cmbTabl.SelectedIndex = 1 Then Pole(16, 1).Focus()
        If cmbTabl.SelectedIndex = 2 Then Pole(6, 1).Focus()
    End Sub

    Private Sub chkLIQ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLIQ.CheckedChanged
        txt005.Enabled = chkLIQ.Checked
        ' Today's date is filled in only when the box is empty, so a date already entered survives
        ' toggling.
        If chkLIQ.Checked AndAlso txt005.Text = "" Then txt005.Text = Now.ToString("dd.MM.yyyy")
    End Sub
End Class

