' Form for a land-payment declaration, judging by its title. On load it fills the title and
' taxpayer label, builds and shows the panels, and shrinks every control when the screen is
' narrow. On close it offers to save unsaved changes. When the form is disposed it refreshes and
' reshows Form2.
Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    Private Sub FormZv_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' FieldSave(False) runs only when mBox returns 1.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then FieldSave(False)
        End If
    End Sub
    Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        vPanel(Zem).Controls(0).Focus()
    End Sub
    Private Sub FormZv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = Form1.Icon
        Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація з плати за землю (" & YR & ")"
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Caps the label at 71 characters plus "...", so an 80-character name becomes 74
        ' characters.
        If Len(lblTin.Text) > 71 Then lblTin.Text = Strings.Left(lblTin.Text, 71) & "..."
        LoadPanel() : Loading() : Call ShowPanel(1, 1, 1)
        If TP = 3 Then Me.cmbType.Enabled = False
        Dim i As Integer, j As Integer = 0, rect As Rectangle
        rect = Screen.PrimaryScreen.Bounds 'Ширина екрану
        ' Scales by rect.Width / Siz / 1024, but only the form's controls and their direct
        ' children. For example, width 800 with Siz 1 gives a factor of 0.78125, so Top 100
        ' becomes CInt(78.125) = 78. Font size is divided by Siz * 0.9 when Siz > 1, otherwise by
        ' 1, then rounded.
        If rect.Width / Siz < 1024 Then
            For j = 0 To Me.Controls.Count - 1
                Me.Controls(j).Top = CInt(Me.Controls(j).Top / 1024 * rect.Width / Siz)
                Me.Controls(j).Left = CInt(Me.Controls(j).Left / 1024 * rect.Width / Siz)
                Me.Controls(j).Width = CInt(Me.Controls(j).Width / 1024 * rect.Width / Siz)
                Me.Controls(j).Height = CInt(Me.Controls(j).Height / 1024 * rect.Width / Siz)
                Me.Controls(j).Font = New Font("Courier New", CSng(Math.Round(Me.Controls(j).Font.Size / IIf(Siz > 1, Siz * 0.9, 1), 0)))
                For i = 0 To Me.Controls(j).Controls.Count - 1
                    Me.Controls(j).Controls(i).Top = CInt(Me.Controls(j).Controls(i).Top / 1024 * rect.Width / Siz)
                    Me.Controls(j).Controls(i).Left = CInt(Me.Controls(j).Controls(i).Left / 1024 * rect.Width / Siz)
                    Me.Controls(j).Controls(i).Width = CInt(Me.Controls(j).Controls(i).Width / 1024 * rect.Width / Siz)
                    Me.Controls(j).Controls(i).Height = CInt(Me.Controls(j).Controls(i).Height / 1024 * rect.Width / Siz)
                    Me.Controls(j).Controls(i).Font = New Font("Courier New", CSng(Math.Round(Me.Controls(j).Controls(i).Font.Size / IIf(Siz > 1, Siz * 0.9, 1), 0)))
                Next i
            Next j

            ' Runs only after rescaling, so it sees the new sizes.
            cmbType_SelectedIndexChanged()
        End If
        If MN > 1 Then Me.cmbType.Items.RemoveAt(2)
    End Sub

End Class
