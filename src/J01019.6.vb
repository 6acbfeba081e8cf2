' Saves the form's fields to the ZV and ZVREG tables and handles export, printing and closing.
' FieldSave deletes the rows of the current GUIDzv, builds a new key, writes a register row, then
' writes ZV row 0 (fields 1–30), row 1 (check boxes and extra text) and one row per non-empty
' block of 30 fields from 101–820. ExecZv and InsertZv reuse the shared cmd, so FieldSave creates
' it before calling them. Button3 prints using FileN after formFile(False) runs. Moving the form
' with the left button stores its location, which is restored on activation.
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        cmd = New OleDb.OleDbCommand With {.Connection = dbZvit}
        ExecZv("DELETE FROM Zv WHERE GUIDzv=?", GUIDzv)
        ExecZv("DELETE FROM ZVREG WHERE GUIDzv=?", GUIDzv)
        ' The counter wraps from 99 back to 1; a save with FromForm set keeps CN unchanged.
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)
        ' The first 11 characters are kept, then TP, YR, MN and CN are appended; MN=3 and CN=7 end
        ' the key with "0307".
        GUIDzv = Strings.Left(GUIDzv, 11) & TP & YR & MN.ToString("00") & CN.ToString("00")
        ExecZv("INSERT INTO ZVREG VALUES (?,?,?,?,?,?,'',?,'',?)", CStr(TN), ZV, TP, MN, YR, CN, GUIDzv, DReg.Date)
        Dim i As Integer
        Dim vals0(29) As String
        For i = 1 To 30
            If IsNothing(pole(i)) Then
                vals0(i - 1) = ""
            Else
                vals0(i - 1) = pole(i).Text
            End If
        Next i
        InsertZv(0, vals0)


        Dim vals1(29) As String
        ' This gives 19 values; the loop below pads the row to 30 with empty strings.
        Dim first() As String = {chk1.Checked.ToString(), chk2.Checked.ToString(), chk3.Checked.ToString(), chk4.Checked.ToString(), chk5.Checked.ToString(), txtON.Text, txtRD.Text, txtRN.Text, pole(33).Text, pole(35).Text, chk6.Checked.ToString(), chk7.Checked.ToString(), chk8.Checked.ToString(), chk9.Checked.ToString(), chk10.Checked.ToString(), chk11.Checked.ToString(), chk12.Checked.ToString(), pole(32).Text, pole(34).Text}
        For i = 0 To 29
            If i < first.Length Then vals1(i) = first(i) Else vals1(i) = ""
        Next i
        InsertZv(1, vals1)

        Dim j As Integer = 2
        Dim k As Integer = 0
        Dim row As Integer = 2
        Dim NotEmpty As Boolean = False
        Dim vals(29) As String
        For i = 101 To 820
            ' Each block of 30 fields is one ZV row: i=101 gives j=2, k=1 and i=130 gives j=3,
            ' k=0, so row is captured at k=1 and the row is written at k=0, giving rows 2 to 25.
            j = (i - 100) \ 30 + 2
            k = (i - 100) Mod 30
            ' NotEmpty restarts for each block, so a block whose fields are all empty writes no
            ' row.
            If k = 1 Then NotEmpty = False : row = j
            If IsNothing(pole(i)) Then
                ' (k+29) Mod 30 maps k=1 to slot 0 and k=0 to slot 29.
                vals((k + 29) Mod 30) = ""
            Else
                If pole(i).Text <> "" Then NotEmpty = True
                vals((k + 29) Mod 30) = pole(i).Text
            End If
            If k = 0 And NotEmpty Then InsertZv(row, vals)
        Next i
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub

    Private Sub ExecZv(ByVal sql As String, ByVal ParamArray values() As Object)
        cmd.CommandText = sql
        cmd.Parameters.Clear()
        For Each v As Object In values
            ' OLE DB parameters are positional, so their order must follow the order of the ?
            ' marks.
            If TypeOf v Is Date Then
                cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = v
            Else
                cmd.Parameters.AddWithValue("?", v)
            End If
        Next
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub InsertZv(ByVal row As Integer, ByVal vals() As String)
        ' A ZV row is GUIDzv, the row number and then every value, which is 32 columns for 30
        ' values.
        Dim args As New System.Collections.Generic.List(Of Object) From {GUIDzv, row}
        Dim sql As String = "INSERT INTO ZV VALUES (?,?"
        For Each v As String In vals
            args.Add(v)
            sql &= ",?"
        Next
        ExecZv(sql & ")", args.ToArray())
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub

    Private Sub mnuExp2Flash_Click()
        ' TN is left-padded with zeros to 10 characters, so TN=123 becomes "0000000123".
        FileN = "*" & Strings.Right("0000000000" & TN, 10) & "J01*.xml"
        ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim PathXML As String = Application.StartupPath & "\output"
        formFile(False)
        Dim cmds As String
        ' The 8 characters of FileN starting at position 15 name the .fo stylesheet.
        cmds = cmdJ & " -xml """ & PathXML & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo"" -pdf """ & PathXML & "\" & FileN & ".pdf"""
        PrnZvit(cmds, FileN, Mid(FileN, 15, 8))

        ' The second document (the ГД appendix of the newer layout) is printed only when field 9,
        ' 22 or 27 is nonzero.
        If pole(1).Parent Is Panel2 AndAlso (num(pole(9).Text, 2) <> 0 OrElse num(pole(22).Text, 2) <> 0 OrElse num(pole(27).Text, 2) <> 0) Then
            ' The name of the second document replaces cDoc & cDocSub in FileN with cDoc &
            ' cDocSubD.
            cmds = cmdJ & " -xml """ & PathXML & "\" & Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD) & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD), 15, 8) & ".fo"" -pdf """ & PathXML & "\" & Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD) & ".pdf"""
            PrnZvit(cmds, Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD), Mid(Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD), 15, 8))
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim MsgRes As Integer = 1
        If FieldChanged Then MsgRes = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        ' A result of 2 saves and then closes, and 1 closes without saving. Any other result keeps
        ' the form open. An unchanged form closes directly.
        If MsgRes = 2 Then FieldSave() : Dispose()
        If MsgRes = 1 Then FieldChanged = False : Dispose()
    End Sub

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Location
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Location = LT
    End Sub
End Class
