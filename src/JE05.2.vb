' Runs the window for the yearly Appendix 5 report. On load it fills the Pole grid with the "txt"
' text boxes inside the "Gr" group boxes and gives each one focus, key and double-click handlers.
' It then calls Loading and enables or hides controls based on cOPF, cPodat and YR. On closing it
' offers to save if FieldChanged is set, and on disposal it refreshes Form2's list and shows Form2
' again.
Partial Public Class JE05
    Inherits System.Windows.Forms.Form

	Private Sub FormZv5_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
		Form2.SelectList()
		Form2.Show()
	End Sub

	Private Sub FormZv5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If FieldChanged Then
			If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1)=1 Then FieldSave(False)
		End If
	End Sub

	Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		Pole(1, 1).Focus()
	End Sub

	Private Sub FormZv5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' Each box name gives its grid slot: the fourth character is the row and the last two
		' characters are the column, so "txt512" becomes Pole(5,12).
		ReDim Pole(7, 13)

		Icon = Form1.Icon

		Me.Text = Application.ProductName & " " & Application.ProductVersion & " - ЄСВ Додаток 5. Річний (" & YR & ")"

		' From here on, any statement that fails is skipped without notice, including CInt on a
		' badly formed box name.
		On Error Resume Next

		lblTin.Text = Trim(IIf(FZVIT, IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text), Form3.List1.Text))

		Dim i As Integer
		Dim j As Integer

		For j = 0 To Controls.Count - 1
			If Strings.Left(Controls(j).Name, 2) = "Gr" Then
				For i = 0 To Controls(j).Controls.Count - 1
					If Strings.Left(Controls(j).Controls(i).Name, 3) = "txt" Then
						Dim nn As Integer = CInt(Mid(Controls(j).Controls(i).Name, 4, 1))
						Dim nf As Integer = CInt(Strings.Right(Controls(j).Controls(i).Name, 2))
						Pole(nn, nf) = Controls(j).Controls(i)
						AddHandler Pole(nn, nf).LostFocus, AddressOf txt_LostFocus
						AddHandler Pole(nn, nf).GotFocus, AddressOf txt_GotFocus
						AddHandler Pole(nn, nf).KeyDown, AddressOf txt_KeyDown
						' Column 13 boxes get no double-click handler.
						If nf < 13 Then
							AddHandler Pole(nn, nf).DoubleClick, AddressOf txt_DblClick
						End If
					End If
				Next i
			End If
		Next j

		cmbType.SelectedIndex = 8

		Loading()
		' Cleared after Loading, so the save prompt on closing reacts only to later edits.
		FieldChanged = False

		' RB2 is chosen only when cOPF is 910 or 81 and cPodat is not 1.
		If (cOPF<>910 And cOPF<>81) Or cPodat = 1 Then
			RB1.Checked = True
		Else
			RB2.Checked = True
		End If

		chkBase.Visible = (YR = 2017 AndAlso RB2.Checked)

		If cOPF = 910 Or cOPF = 81 Then
			Height = Height - 25
			cmbType.Visible = False
			Label7.Visible = False
		Else
			RB1.Text = "незалежна діял.(т3)"
			' For years after 2015, RB2 and row 2, columns 1 to 12, are locked.
			If YR>2015 Then
				RB2.Enabled = False
				For i = 1 To 12
					Pole(2, i).Enabled = False
				Next
			End If
		End If

		If YR>2015 Then Gr6.Enabled = False

	End Sub
End Class
