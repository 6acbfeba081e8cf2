' Handles the report form's lifecycle: loading sets the title and taxpayer label, sizes pole and
' calls Loading; closing offers to save unsaved changes; disposal calls Form2.SelectList and shows
' Form2 again.
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

    Private Sub Form_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub
    Private Sub J01019_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' FieldSave(False) runs only when the prompt returns 1.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then FieldSave(False)
        End If
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Звіт про використання доходів неприбуткової організації (" & YR & ")"
        ' From here on a failing line is skipped, so Loading is still reached.
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Keeps the label at 77 characters at most: an 80-character name becomes its first 74
        ' characters plus "...".
        If Len(lblTin.Text) > 77 Then lblTin.Text = Strings.Left(lblTin.Text, 74) & "..."
        ' Slots 1..40 hold the report's fields and 101..805 the ГД cells; FieldSave reads up to 820.
        ReDim pole(820)
        Call Loading()
    End Sub
End Class
