' Normalises and recalculates the fields of a form after one of them is edited, then recolours the
' fields and builds an error message for it. Filler formats the edited control, rebuilds the total
' rows of the pole grid under one of two field layouts, and always ends by calling Errors. Errors
' resets every colour before marking problems, so each call shows only the current errors. Both
' methods choose the layout with the same YR/CN/tmpFDate test, so any change to it must be made in
' both.
Imports System.Drawing.Color
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

#Region " Filler "
    Private Sub Filler(ByVal sender)

        ''''''''  Округляемые числовые поля  ''''''''

        On Error Resume Next

        If sender.name = "txtON" AndAlso txtON.Text <> "" Then
            ' The value is padded to four digits, so 7 becomes 0007, which is the length Errors
            ' requires.
            txtON.Text = num(txtON.Text, 0).ToString("0000")
        End If

        If sender.name = "txtRD" AndAlso txtRD.Text <> "" Then
            ' Commas become dots before parsing, so 01,02,2020 is read as 01.02.2020. If parsing
            ' throws, the old text stays and the next line blanks it when it is not a date.
            txtRD.Text = CStr(Convert.ToDateTime(Replace(txtRD.Text, ",", ".")))
            If Not (IsDate(txtRD.Text)) Then txtRD.Text = ""
        End If


        If poleChange = True Then


            '~~~~~~~~~~~~~~  2017  ~~~~~~~~~~~~~~~

            If (sender.tabindex < 100) Then
                ' This picks the 2017 layout when YR is after 2016, or when CN is 0 and tmpFDate
                ' is after September 2017: Year*100+Month makes October 2017 into 201710, which
                ' exceeds 201709.
                If Not (YR <= 2016 AndAlso Not (CN = 0 And (tmpFDate.Year * 100 + tmpFDate.Month) > 201709)) Then

                    ' The control with tab index 34 is left as typed. A zero in any other control
                    ' is blanked rather than shown.
                    If (sender.tabindex <> 34 AndAlso num(sender.text, 2) = 0) Then sender.text = ""
                    If (sender.tabindex <> 34 AndAlso sender.text <> "") Then sender.text = to_num(Trim(sender.text), 0)
                    pole(1).Text = to_num((num(pole(2).Text, 0) + num(pole(3).Text, 0) + num(pole(4).Text, 0) + num(pole(5).Text, 0) + num(pole(6).Text, 0) + num(pole(7).Text, 0) + _
                        num(pole(11).Text, 0) + num(pole(12).Text, 0) + num(pole(13).Text, 0) + num(pole(14).Text, 0) + num(pole(15).Text, 0)), 0)
                    If num(pole(1).Text, 2) = 0 Then pole(1).Text = ""

                    ' The sums must run in this order: pole(30) feeds pole(31), and pole(31) feeds
                    ' pole(33).
                    pole(16).Text = to_num((num(pole(17).Text, 0) + num(pole(18).Text, 0) + num(pole(19).Text, 0) + num(pole(20).Text, 0) + num(pole(24).Text, 0) + num(pole(25).Text, 0)), 0)
                    If num(pole(16).Text, 2) = 0 Then pole(16).Text = ""

                    pole(30).Text = to_num((num(pole(26).Text, 0) + num(pole(29).Text, 0)), 0)
                    If num(pole(30).Text, 2) = 0 Then pole(30).Text = ""

                    ' This is 18 percent of pole(30), so 1000 gives 180.
                    pole(31).Text = to_num(num(pole(30).Text, 0) * 18 / 100, 0)
                    If num(pole(31).Text, 2) = 0 Then pole(31).Text = ""

                    If TP = 3 Then
                        pole(33).Text = to_num(num(pole(31).Text, 0) - num(pole(32).Text, 0), 0)
                        ' A "-" in pole(34) blocks its recalculation and keeps the value the user
                        ' entered.
                        If pole(34).Text <> "-" Then
                            If num(pole(33).Text, 2) > 0 Then
                                ' Penia gets the first day of month MN*3 of YR, plus one month and
                                ' 49 days. For example, MN = 2 gives 1 June, then 1 July, then 19
                                ' August.
                                pole(34).Text = to_num(Penia(DateAdd(DateInterval.Day, 49, DateAdd(DateInterval.Month, 1, DateSerial(YR, MN * 3, 1))), num(pole(33).Text, 2)), 0)
                            Else
                                pole(34).Text = to_num(0, 0)
                            End If
                        End If
                        ' This is 3 percent of pole(33) when that amount is positive, so 500 gives
                        ' 15; otherwise it is zero.
                        pole(35).Text = If(num(pole(33).Text, 2) > 0, to_num(num(pole(33).Text, 0) * 3 / 100, 0), to_num(0, 0))
                    End If

                    ' The gbGD group is enabled only while at least one of pole(9), pole(22) and
                    ' pole(27) is nonzero.
                    If num(pole(9).Text, 2) + num(pole(22).Text, 2) + num(pole(27).Text, 2) = 0 Then
                        gbGD.Enabled = False
                    Else
                        gbGD.Enabled = True
                    End If

                    '~~~~~~~~~~~~~~  2015  ~~~~~~~~~~~~~~~

                Else

                    ' The older layout uses the same steps with shifted indices: tab index 35 is
                    ' left as typed, and "-" is checked in pole(35).
                    If (sender.tabindex <> 35 AndAlso num(sender.text, 2) = 0) Then sender.text = ""
                    If (sender.tabindex <> 35 AndAlso sender.text <> "") Then sender.text = to_num(Trim(sender.text), 0)

                    pole(1).Text = to_num((num(pole(2).Text, 0) + num(pole(3).Text, 0) + num(pole(4).Text, 0) + num(pole(5).Text, 0) + num(pole(6).Text, 0) + num(pole(7).Text, 0) + num(pole(8).Text, 0) + num(pole(9).Text, 0) + _
                        num(pole(10).Text, 0) + num(pole(11).Text, 0) + num(pole(12).Text, 0) + num(pole(13).Text, 0) + num(pole(14).Text, 0) + num(pole(15).Text, 0) + num(pole(16).Text, 0) + num(pole(19).Text, 0)), 0)
                    If num(pole(1).Text, 2) = 0 Then pole(1).Text = ""

                    pole(20).Text = to_num((num(pole(21).Text, 0) + num(pole(22).Text, 0) + num(pole(23).Text, 0) + num(pole(24).Text, 0) + num(pole(25).Text, 0) + num(pole(26).Text, 0)), 0)
                    If num(pole(20).Text, 2) = 0 Then pole(20).Text = ""

                    pole(31).Text = to_num((num(pole(29).Text, 0) + num(pole(30).Text, 0)), 0)
                    If num(pole(31).Text, 2) = 0 Then pole(31).Text = ""

                    pole(32).Text = to_num(num(pole(31).Text, 0) * 18 / 100, 0)
                    If num(pole(32).Text, 2) = 0 Then pole(32).Text = ""

                    If TP = 3 Then
                        pole(34).Text = to_num(num(pole(32).Text, 0) - num(pole(33).Text, 0), 0)
                        If pole(35).Text <> "-" Then
                            If num(pole(34).Text, 2) > 0 Then
                                pole(35).Text = to_num(Penia(DateAdd(DateInterval.Day, 49, DateAdd(DateInterval.Month, 1, DateSerial(YR, MN * 3, 1))), num(pole(34).Text, 2)), 0)
                            Else
                                pole(35).Text = to_num(0, 0)
                            End If
                        End If
                        pole(36).Text = If(num(pole(34).Text, 2) > 0, to_num(num(pole(34).Text, 0) * 3 / 100, 0), to_num(0, 0))
                    End If

                End If
                '~~~~~~~~~~~~~~  Другая форма  ~~~~~~~~~~~~~~~

            Else

                ' The last character of the control name decides the format: D means a date, and S
                ' means the text is left untouched.
                If Mid(sender.name, sender.name.length, 1) = "D" Then
                    sender.text = System.Convert.ToDateTime(sender.text) '##### Date ####
                    If Not (IsDate(sender.text)) Then sender.text = ""
                Else
                    If Mid(sender.name, sender.name.length, 1) <> "S" Then
                        ' A name ending in 7 that contains T3 is formatted with 3 decimals. A name
                        ' ending in 7 or 12 that contains T2 is left unformatted, and every other
                        ' name gets 2 decimals.
                        If Mid(sender.name, sender.name.length, 1) = "6" Or (Mid(sender.name, sender.name.length, 1) = "7" And InStr(sender.name, "T3") > 0) Then
                            sender.text = to_num(sender.text, 3)
                        ElseIf ((Mid(sender.name, sender.name.length, 1) = "7" Or (Mid(sender.name, sender.name.length - 1, 2) = "12")) And InStr(sender.name, "T2") > 0) = False Then
                            sender.text = to_num(sender.text, 2)
                        End If
                    End If
                End If

            End If

        End If
        ' Errors runs even when poleChange is false, so the colours are refreshed on every edit.
        ' Its returned message is discarded here.
        Errors(sender)
    End Sub

#End Region

#Region " Errors"
    Public Function Errors(ByVal sender) As String
        Dim sRet As String = "", i As Integer
        txtON.BackColor = White : txtRD.BackColor = White
        ' Slots of pole from 1 to 40 that hold Nothing are skipped.
        For i = 1 To 40
            If Not pole(i) Is Nothing Then pole(i).ForeColor = Black : pole(i).BackColor = White
        Next


        ' The message is set only when the sender is txtON, but the yellow mark appears whichever
        ' control triggered the check.
        If (Len(txtON.Text) <> 4 Or num(txtON.Text, 2) = 0) Then
            txtON.BackColor = Yellow : If sender.name = "txtON" Then sRet = "Кількість знаків повинна дорівнювати 4"
        End If
        ' And binds tighter than Or, so the range check fails below 1, between 20 and 30, or above
        ' 48. For example, 25 is flagged and 31 passes.
        If (num(txtON.Text, 2) < 1 Or num(txtON.Text, 2) > 19 And num(txtON.Text, 2) < 31 Or num(txtON.Text, 2) > 48) Then
            txtON.BackColor = Yellow : If sender.name = "txtON" Then sRet = "Код ознаки відсутній в довіднику (1..19 або 31..48)"
        End If

        If Not (IsDate(txtRD.Text)) Then
            txtRD.BackColor = Yellow : If sender.name = "txtRD" Then sRet = "Вкажіть дату рішення у форматі " & Now.ToString("dd.MM.yyyy")
        End If
        If Not (YR <= 2016 AndAlso Not (CN = 0 And (tmpFDate.Year * 100 + tmpFDate.Month) > 201709)) Then
            ' In a single-line If, every statement after Then is conditional. Each failing check
            ' overwrites sRet, so the last failing check supplies the message that is returned.
            If (num(pole(8).Text, 2) + num(pole(9).Text, 2) + num(pole(10).Text, 2) > num(pole(7).Text, 2)) Then pole(7).ForeColor = Red : pole(8).ForeColor = Red : pole(9).ForeColor = Red : pole(10).ForeColor = Red : sRet = "Загальна сума менша, ніж сума по рядках ’у тому числі’"
            If (num(pole(21).Text, 2) + num(pole(22).Text, 2) + num(pole(23).Text, 2) > num(pole(20).Text, 2)) Then pole(20).ForeColor = Red : pole(21).ForeColor = Red : pole(22).ForeColor = Red : pole(23).ForeColor = Red : sRet = "Загальна сума менша, ніж сума по рядках ’у тому числі’"
            If num(pole(27).Text, 2) + num(pole(28).Text, 2) > num(pole(26).Text, 2) Then pole(26).ForeColor = Red : pole(27).ForeColor = Red : pole(28).ForeColor = Red : sRet = "Загальна сума менша, ніж сума по рядках ’у тому числі’"
        Else
            If (num(pole(17).Text, 2) + num(pole(18).Text, 2) > num(pole(16).Text, 2)) Then pole(16).ForeColor = Red : pole(17).ForeColor = Red : pole(18).ForeColor = Red : sRet = "Загальна сума менша, ніж сума по рядках ’у тому числі’"
            If num(pole(27).Text, 2) + num(pole(28).Text, 2) > num(pole(26).Text, 2) Then pole(26).ForeColor = Red : pole(27).ForeColor = Red : pole(28).ForeColor = Red : sRet = "Загальна сума менша, ніж сума по рядках ’у тому числі’"
        End If
        ' An empty string means no error was found for the sender.
        Return sRet
    End Function
#End Region
End Class
