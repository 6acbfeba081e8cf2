' Runs the lifecycle of a land-fee declaration form: loading fills the taxpayer label, builds and
' shows panels, and shrinks controls on narrow screens. Closing offers to save edits, and disposal
' hands control back to Form2.
Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form2's list is refreshed before Form2 is shown again.
    ''' </summary>
    Private Sub FormZv_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' FieldSave(False) runs only when mBox returns 1; any other answer closes without
            ' saving.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then FieldSave(False)
        End If
    End Sub

    Private Sub FormShown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        vPanel(Zem).Controls(0).Focus()
    End Sub

    Private Sub FormZv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація з плати за землю" & " (" & YR & ")"
        ' The name comes from Form1.lstRee when FZVIT is set, otherwise from Form3.List1.
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Text longer than 71 characters is cut to 71 plus "...".
        If Len(lblTin.Text) > 71 Then lblTin.Text = Strings.Left(lblTin.Text, 71) & "..."

        LoadPanel()
        Loading()
        ShowPanel(1, 1, 1)
        If TP = 3 Then
            cmbType.Enabled = False
        End If
        Dim scrSize As New Drawing.Rectangle
        scrSize = Screen.PrimaryScreen.Bounds
        ' Scaling runs only when screen width divided by Siz is under 1024; each position and size
        ' is multiplied by width/Siz/1024, so with width 800 and Siz 1 a Left of 512 becomes 400.
        If scrSize.Width / Siz < 1024 Then
            Dim i, j As Integer, Ctrl As Control
            For i = 0 To Me.Controls.Count - 1
                Ctrl = Me.Controls(i)
                Ctrl.Top = (Ctrl.Top / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                Ctrl.Left = (Ctrl.Left / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                Ctrl.Width = (Ctrl.Width / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                Ctrl.Height = (Ctrl.Height / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                ' With Siz 2 the font size is divided by 1.8, so size 9 becomes 5.
                Ctrl.Font = New Font("Courier New", Math.Round(Ctrl.Font.Size / IIf(Siz > 1, Siz * 0.9, 1), 0))

                ' Only direct children of each top-level control are rescaled, not deeper levels.
                For j = 0 To Me.Controls(i).Controls.Count - 1
                    Ctrl = Me.Controls(i).Controls(j)
                    Ctrl.Top = (Ctrl.Top / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                    Ctrl.Left = (Ctrl.Left / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                    Ctrl.Width = (Ctrl.Width / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                    Ctrl.Height = (Ctrl.Height / 1024) * Screen.PrimaryScreen.Bounds.Width / Siz
                    Ctrl.Font = New Font("Courier New", Math.Round(Ctrl.Font.Size / IIf(Siz > 1, Siz * 0.9, 1), 0))
                Next
            Next
            cmbType_SelectedIndexChanged()
        End If
        If MN > 1 Then cmbType.Items.RemoveAt(2) 'для району видаляєм колективне звернення

    End Sub

End Class
