' Code behind a report form that checks, saves, exports and prints the values held in the pole
' array. Errors highlights fields that fail its checks and returns a message only for the control
' passed as sender. FieldSave replaces the stored record for the current GUIDzv: it deletes the Zv
' and ZVREG rows, then inserts a register row, a header row and eight rows of 30 field values. The
' button handlers save, build a file through formFile, print the generated XML files to PDF, or
' close the form. The Move and Activated handlers keep the form's position in LT.
Partial Public Class J01081
    Inherits System.Windows.Forms.Form

    Public Function Errors(sender As Object) As String
        Dim FF = ""
        ' The four checked fields are reset first, so only those still failing after this call
        ' stay yellow.
        pole(3).BackColor = Color.White
        pole(5).BackColor = Color.White
        pole(17).BackColor = Color.White
        pole(29).BackColor = Color.White
        sender.ForeColor = Color.Black

        ' The five fields turn red whenever field 21 or 24 has text, but the message is returned
        ' only if sender is one of them.
        If pole(21).Text <> "" Or pole(24).Text <> "" Then
            If sender.tabindex = 21 Or sender.tabindex = 24 Or sender.tabindex = 53 Or sender.tabindex = 54 Or sender.tabindex = 64 _
                Then FF = "Формування цього додатка ще не реалізовано"
            pole(21).ForeColor = Color.Red
            pole(24).ForeColor = Color.Red
            pole(53).ForeColor = Color.Red
            pole(54).ForeColor = Color.Red
            pole(64).ForeColor = Color.Red
        End If


        ' Each pair is compared through num with argument 2 and shown through num with argument 0.
        ' Each branch tests a different tab index, so at most one message is set.
        If pole(3).Text <> "" AndAlso num(pole(3).Text, 2) <> num(pole(95).Text, 2) Then
            If sender.tabindex = 3 Then FF = "Не заповнений додаток РІ, або не співпадають суми: " & num(pole(3).Text, 0) & "<>" & num(pole(95).Text, 0)
            pole(3).BackColor = Color.Yellow
        End If

        If pole(5).Text <> "" AndAlso num(pole(5).Text, 2) <> num(pole(108).Text, 2) Then
            If sender.tabindex = 5 Then FF = "Не заповнений додаток ПЗ, або не співпадають суми: " & num(pole(5).Text, 0) & "<>" & num(pole(108).Text, 0)
            pole(5).BackColor = Color.Yellow
        End If

        If pole(17).Text <> "" AndAlso num(pole(17).Text, 2) <> num(pole(124).Text, 2) Then
            If sender.tabindex = 17 Then FF = "Не заповнений додаток ЗП, або не співпадають суми: " & num(pole(17).Text, 0) & "<>" & num(pole(124).Text, 0)
            pole(17).BackColor = Color.Yellow
        End If

        If pole(29).Text <> "" AndAlso num(pole(29).Text, 2) <> num(pole(211).Text, 2) Then
            If sender.tabindex = 29 Then FF = "Не заповнений додаток АМ, або не співпадають суми: " & num(pole(29).Text, 0) & "<>" & num(pole(211).Text, 0)
            pole(29).BackColor = Color.Yellow
        End If

        Return FF
    End Function


    Private Sub FieldSave(Optional FromForm As Boolean = False)
        cmd = New OleDb.OleDbCommand
        cmd.Connection = dbZvit
        Dim i, j As Integer
        ' Both tables are cleared for the old GUIDzv first, so the inserts below replace the
        ' record instead of duplicating it.
        cmd.CommandText = "DELETE FROM Zv WHERE GUIDzv=?"
        ' This parameter also serves the second DELETE, because the parameters are not cleared
        ' between the two commands.
        cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
        cmd.ExecuteNonQuery()
        ' CN wraps from 99 to 1, which keeps it two digits. A save started from the form keeps the
        ' current CN.
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)
        ' For example, MN=3 and CN=7 end the new GUIDzv with 0307, after the first 11 characters,
        ' TP and YR.
        GUIDzv = Strings.Left(GUIDzv, 11) & TP & YR & MN.ToString("00") & CN.ToString("00")
        cmd.Parameters.Clear()
        cmd.CommandText = "INSERT INTO ZVREG VALUES (?," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & ",'',?,'',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        ' OleDb parameters bind by position, so TN must be added before GUIDzv to match the two ?
        ' marks.
        cmd.Parameters.AddWithValue("@TN", TN)
        cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        cmd.ExecuteNonQuery()

        cmd.Parameters.Clear()
        ' Row 0 stores the checkbox states as text and the combo index, then the loop fills the
        ' remaining columns with empty strings.
        cmd.CommandText = "INSERT INTO Zv VALUES (?,0,'" & chk1.Checked & "','" & chk2.Checked & "','" & chk3.Checked _
            & "','" & chk4.Checked & "','" & chk5.Checked & "','" & chkLIQ.Checked & "','" & cmbTYP.SelectedIndex
        cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        For i = 8 To 30
            cmd.CommandText &= "','"
        Next
        cmd.CommandText &= "')"
        cmd.ExecuteNonQuery()

        ' Row i+1 takes pole(i*30+1) through pole(i*30+30). For example, row 2 holds pole(31) to
        ' pole(60). A missing control is stored as an empty string.
        For i = 0 To 7
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
            cmd.CommandText = "INSERT INTO ZV VALUES (?," & i + 1
            For j = 1 To 30
                cmd.CommandText &= ",?"
                If IsNothing(pole(j + i * 30)) Then cmd.Parameters.AddWithValue("@p" & j, "") Else cmd.Parameters.AddWithValue("@p" & j, pole(j + i * 30).Text)
            Next
            cmd.CommandText &= ")"
            cmd.ExecuteNonQuery()
        Next

        FieldChanged = False
        ' The success message appears only for a Button1 save.
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FieldSave()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        formFile(True)

    End Sub
    Private Sub mnuExp2Flash_Click()
        ' Pads TN to 10 digits, for example 12345 becomes 0000012345. "?81" takes the
        ' declaration (081) and its appendices (181, 281, 381, 681) that formFile writes.
        FileN = "*" & Strings.Right("0000000000" & TN, 10) & "J01?81*.xml"
        ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Output As String = Application.StartupPath & "\output"
        Dim cmdFull As String
        Dim fn As String
        formFile(False) 'save to file & save zv
        ' Dir is queried afresh on each pass, so the loop ends only when no output file matches
        ' the pattern.
        Do Until Dir(Output & "\*" & TN & cDoc & "*0000" & CN & "*.xml") = "" 'print
            fn = Dir(Output & "\*" & TN & cDoc & "*0000" & CN & "*.xml")
            ' The first 43 characters of the file name form the base for both the XML and the PDF.
            ' Characters 15 to 22 name the .fo stylesheet.
            cmdFull = cmdJ & " -xml """ & Output & "\" & Strings.Left(fn, 43) & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(fn, 15, 8) & ".fo"" -pdf """ & Output & "\" & Strings.Left(fn, 43) & ".pdf"""
            PrnZvit(cmdFull, Strings.Left(fn, 43), Mid(fn, 15, 8))
        Loop
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dispose()
    End Sub

    Private Sub ME_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' Only moves made with the left button held update LT, so Activated restores the last
        ' position the user dragged to.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Location
    End Sub

    Private Sub ME_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Location = LT
    End Sub
End Class
