' Handles validation, saving, printing and closing for a report-editing form whose values sit in
' the indexed control array pole. Errors recolours the four total fields that are cross-checked
' against other fields and returns a message only for the control that triggered the check.
' FieldSave replaces the report's rows in the Zv and ZVREG tables under the key GUIDzv. The print
' button regenerates output files and passes each matching XML file to PrnZvit.
Imports System.Data.OleDb

Partial Public Class J0108104
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colours are reset on every call, so only mismatches found in this pass stay highlighted. The
    ''' message texts belong to disjoint tab indexes, so at most one of them is returned.
    ''' </summary>
    Public Function Errors(ByVal sender As System.Object) As String
        Errors = ""

        pole(3).BackColor = Color.White
        pole(5).BackColor = Color.White
        pole(22).BackColor = Color.White
        pole(37).BackColor = Color.White

        sender.ForeColor = Color.Black

        If pole(26).Text <> "" Or pole(29).Text <> "" Then
            If sender.tabindex = 26 Or sender.tabindex = 29 Or _
               sender.tabindex = 66 Or sender.tabindex = 67 Or _
               sender.tabindex = 81 Or sender.tabindex = 82 Then Errors = "Формування цього додатка ще не реалізовано"
            pole(26).ForeColor = Color.Red
            pole(29).ForeColor = Color.Red
            pole(66).ForeColor = Color.Red
            pole(67).ForeColor = Color.Red
            pole(81).ForeColor = Color.Red
            pole(82).ForeColor = Color.Red
        End If

        ' Field 3 must equal field 111 after num(…, 2); the message shows both values through
        ' num(…, 0). Fields 5/124, 22/140 and 37/228 follow the same rule.
        If pole(3).Text <> "" AndAlso num(pole(3).Text, 2) <> num(pole(111).Text, 2) Then
            If sender.tabindex = 3 Then Errors = "Не заповнений додаток РІ, або не співпадають суми: " & num(pole(3).Text, 0) & "<>" & num(pole(111).Text, 0)
            pole(3).BackColor = Color.Yellow
        End If
        If pole(5).Text <> "" AndAlso num(pole(5).Text, 2) <> num(pole(124).Text, 2) Then
            If sender.tabindex = 5 Then Errors = "Не заповнений додаток ПЗ, або не співпадають суми: " & num(pole(5).Text, 0) & "<>" & num(pole(124).Text, 0)
            pole(5).BackColor = Color.Yellow
        End If
        If pole(22).Text <> "" AndAlso num(pole(22).Text, 2) <> num(pole(140).Text, 2) Then
            If sender.tabindex = 22 Then Errors = "Не заповнений додаток ЗП, або не співпадають суми: " & num(pole(22).Text, 0) & "<>" & num(pole(140).Text, 0)
            pole(22).BackColor = Color.Yellow
        End If
        If pole(37).Text <> "" AndAlso num(pole(37).Text, 2) <> num(pole(228).Text, 2) Then
            If sender.tabindex = 37 Then Errors = "Не заповнений додаток АМ, або не співпадають суми: " & num(pole(37).Text, 0) & "<>" & num(pole(228).Text, 0)
            pole(37).BackColor = Color.Yellow
        End If
    End Function

    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j, k As Integer

        ' Existing rows for the current key are deleted first, so saving again replaces the report
        ' rather than duplicating it.
        cmd = New OleDbCommand
        cmd.Connection = dbZvit
        cmd.CommandText = "DELETE FROM Zv WHERE GUIDzv='" & GUIDzv & "'"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM ZVREG WHERE GUIDzv='" & GUIDzv & "'"
        cmd.ExecuteNonQuery()
        ' CN wraps from 99 to 1, so the two-digit suffix stays between "01" and "99"; saves
        ' started from the form keep the current CN.
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)
        GUIDzv = Strings.Left(GUIDzv, 11) & TP & YR & MN.ToString("00") & CN.ToString("00")

        ' The registration date is written as MM/dd/yyyy between # signs, the date literal form
        ' Access expects.
        cmd.CommandText = "INSERT INTO ZVREG VALUES ('" & TN & "'," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & ",'','" & GUIDzv & "','',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        cmd.ExecuteNonQuery()

        ' Row number 0 holds the check boxes and the type index, followed by eleven empty columns
        ' from the next loop.
        cmd.CommandText = "INSERT INTO Zv VALUES ('" & GUIDzv & "',0,'" & chk1.Checked & "','" & chk2.Checked & "','" & chk3.Checked & "','" & chk4.Checked & "','" & chk5.Checked & "','" & chkLIQ.Checked & "','" & cmbTYP.SelectedIndex & "','" & chk6.Checked & "','" & chk7.Checked
        For i = 10 To 20
            cmd.CommandText = cmd.CommandText & "','"
        Next
        ' txtRish is split into ten 50-character columns, so text beyond 500 characters is not
        ' stored.
        For i = 21 To 30
            cmd.CommandText = cmd.CommandText & "','" & Quot(Mid(txtRish.Text, (i - 21) * 50 + 1, 50))
        Next
        cmd.CommandText = cmd.CommandText & "')"
        cmd.ExecuteNonQuery()

        ' Rows 1 to 8 each store 30 fields: row j+1, column k reads pole(k + j*30), for example
        ' j=2, k=1 gives pole(61). Fields that are Nothing are stored as empty strings.
        For j = 0 To 7
            cmd.CommandText = "INSERT INTO ZV VALUES ('" & GUIDzv & "'," & j + 1
            For k = 1 To 30
                If IsNothing(pole(k + j * 30)) Then
                    cmd.CommandText = cmd.CommandText & IIf(k = 1, ",'", "','")
                Else
                    cmd.CommandText = cmd.CommandText & IIf(k = 1, ",'", "','") & Quot(pole(k + j * 30).Text)
                End If
            Next
            cmd.CommandText = cmd.CommandText & "')"
            cmd.ExecuteNonQuery()
        Next
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call formFile(True)
    End Sub

    Private Sub mnuExp2Flash_Click()
        ' CN is not zero-padded here, so CN = 5 produces the pattern "*00005*".
        FileN = "*" & TN & cDoc & "*0000" & CN & "*.xml"
        Call ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim pth As String = Application.StartupPath & "\output"
        Dim cmd1, fl As String

        Call formFile(False)
        ' The loop keeps running while Dir still finds a match, so it ends only once each
        ' processed file no longer matches the pattern. The first 43 characters of the name give
        ' the base for the .xml and .pdf files, and characters 15–22 give the .fo template name.
        While Dir(pth & "\*" & TN & cDoc & "*0000" & CN & "*.xml") <> ""
            fl = Dir(pth & "\*" & TN & cDoc & "*0000" & CN & "*.xml")
            cmd1 = cmdJ & " -xml """ & pth & "\" & Strings.Left(fl, 43) & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(fl, 15, 8) & ".fo"" -pdf """ & pth & "\" & Strings.Left(fl, 43) & ".pdf"""
            Call PrnZvit(cmd1, Strings.Left(fl, 43), Mid(fl, 15, 8))
        End While
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ret As Integer = 1
        ' ret stays 1 when nothing changed. A result of 2 saves and closes, 1 closes without
        ' saving, and any other value keeps the form open.
        If FieldChanged Then ret = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If ret = 2 Then
            Call FieldSave()
            Me.Dispose()
        End If
        If ret = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub ME_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        ' LT is updated only while the form is dragged with the left button, and Activated
        ' restores that position.
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Me.Location
    End Sub

    Private Sub ME_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Location = LT
    End Sub

End Class
