Partial Public Class J30005
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Closing this form brings Form2 back with its list refreshed.
	''' </summary>
	Private Sub FormZv5_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
		Form2.SelectList()
		Form2.Show()
	End Sub

	Private Sub FormZv5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If FieldChanged Then
			' A result of 1 saves through FieldSave(False); the close is never cancelled.
			If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1)=1 Then FieldSave(False)
		End If
	End Sub

	Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		Pole(1, 1).Focus()
	End Sub

	Private Sub FormZv5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' FieldSave stores columns up to 30 of each row.
		ReDim Pole(6, 30)
		ReDim inTab(2)
		ReDim mzpM(12)
		ReDim mpmM(12)

		Icon = Form1.Icon

		Me.Text = Application.ProductName & " " & Application.ProductVersion & " - ЄСВ Додаток 5. Річний (" & YR & ")"

		' From here errors are skipped, so a control whose name does not parse does not stop the
		' form from loading.
		On Error Resume Next

		' The inner test repeats the outer one, so lstRee is used when FZVIT is set and Form3's
		' list otherwise.
		lblTin.Text = Trim(IIf(FZVIT, IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text), Form3.List1.Text))

		' txt105 becomes Pole(1, 5) and ctl617 becomes Pole(6, 17).
		For Each c As Control In Gr1.Controls.Cast(Of Control).Concat(Controls.Cast(Of Control))
			If Strings.Left(c.Name, 3) = "txt" Or Strings.Left(c.Name, 3) = "ctl" Then
				' The fourth character of the name gives the row and the last two give the field,
				' so names must end in two digits.
				Dim nn As Integer = CInt(Mid(c.Name, 4, 1))
				Dim nf As Integer = CInt(Strings.Right(c.Name, 2))
				Pole(nn, nf) = c
				AddHandler Pole(nn, nf).LostFocus, AddressOf txt_LostFocus
				AddHandler Pole(nn, nf).GotFocus, AddressOf txt_GotFocus
				AddHandler Pole(nn, nf).KeyDown, AddressOf txt_KeyDown
				If nf < 13 Then
					AddHandler Pole(nn, nf).DoubleClick, AddressOf txt_DblClick
				End If
			End If
		Next

		Loading()
		' Reset after Loading, so a freshly opened document counts as unchanged.
		FieldChanged = False

	End Sub
End Class
