' Event handlers for a form's numbered input fields, held in pole, where the code treats each
' field's TabIndex as its index in pole. Typing marks the field as changed through poleChange.
' Enter or Tab moves focus to the field with the next index. Leaving a field runs Filler, which
' recalculates the derived fields in the tab-index block the field belongs to, then calls Errors.
' When certain fields change, Filler calls Addons, which rebuilds the visible tab pages from the
' values in those fields. GotFocus clears poleChange, so Filler recalculates only after a key
' other than Enter or Tab has been pressed since the field was entered.
Partial Public Class J01081
    Inherits System.Windows.Forms.Form

    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Failures are skipped silently, for instance when no pole entry follows the last field.
        On Error Resume Next
        If e.KeyValue = Keys.Return Then
            ' Suppressing the key press keeps Enter from reaching the text box itself.
            e.SuppressKeyPress = True
        End If
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            ' Focus moves by index in pole rather than by the form's tab order, so the two must
            ' agree.
            pole(sender.tabindex + 1).Focus()
        Else
            ' Any other key counts as an edit, including keys that change no text, so Filler will
            ' recalculate on leaving the field.
            poleChange = True
            FieldChanged = True
        End If
    End Sub

    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        poleChange = False
        ' The text from Errors for the entered field is shown while it has focus.
        lblError.Text = Errors(sender)
    End Sub

    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender)
    End Sub

    Private Sub Addons(Optional ByVal Idx As Integer = 1)
        ' The upper bound is read once, so exactly TabCount - Idx pages are removed from position
        ' Idx. With six pages and Idx 2, four removals leave the first two pages.
        For i As Integer = Idx To TabControl1.TabCount - 1
            TabControl1.TabPages.RemoveAt(Idx)
        Next i

        ' With Idx 2 the TabPage2 check is skipped, and whatever stands at the first two positions
        ' is kept as it is.
        If Idx < 2 Then
            If num(pole(3).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage2) Then TabControl1.TabPages.Remove(TabPage2) Else
            Else
                ' Pages are always appended at the end, so they keep the fixed order in which
                ' these checks run.
                If Not TabControl1.TabPages.Contains(TabPage2) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage2) Else
            End If
        End If

        If num(pole(5).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage3) Then TabControl1.TabPages.Remove(TabPage3) Else
        Else
            If Not TabControl1.TabPages.Contains(TabPage3) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage3) Else
        End If

        If num(pole(17).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage4) Then TabControl1.TabPages.Remove(TabPage4) Else
        Else
            If Not TabControl1.TabPages.Contains(TabPage4) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage4) Else
        End If

        If num(pole(21).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage5) Then TabControl1.TabPages.Remove(TabPage5) Else
        Else
            If Not TabControl1.TabPages.Contains(TabPage5) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage5) Else
        End If

        If num(pole(24).Text, 2) = 0 Then
            If TabControl1.TabPages.Contains(TabPage6) Then TabControl1.TabPages.Remove(TabPage6) Else
        Else
            If Not TabControl1.TabPages.Contains(TabPage6) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage6) Else
        End If

        ' Pages 7 to 9 are re-added only while TabPage2 is shown.
        If TabControl1.TabPages.Contains(TabPage2) Then
            If num(pole(29).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage7) Then TabControl1.TabPages.Remove(TabPage7) Else
            Else
                If Not TabControl1.TabPages.Contains(TabPage7) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage7) Else
            End If

            ' TabPage8 appears if either pole(53) or pole(54) is nonzero.
            If num(pole(53).Text, 2) = 0 And num(pole(54).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage8) Then TabControl1.TabPages.Remove(TabPage8) Else
            Else
                If Not TabControl1.TabPages.Contains(TabPage8) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage8) Else
            End If

            If num(pole(64).Text, 2) = 0 Then
                If TabControl1.TabPages.Contains(TabPage9) Then TabControl1.TabPages.Remove(TabPage9) Else
            Else
                If Not TabControl1.TabPages.Contains(TabPage9) Then TabControl1.TabPages.Insert(TabControl1.TabCount, TabPage9) Else
            End If
        End If
    End Sub

    Private Sub Filler(ByVal sender As Object)

        'Якщо користувач змінив щось - перерахуємо всю форму
        On Error Resume Next
        ' Without a key press since focus arrived, no recalculation happens, but the Errors and
        ' Addons steps below still run.
        If poleChange = True Then
            ' The tab-index ranges pick independent blocks: up to 27, 28 to 95, 96 to 108, 124 to
            ' 132 and 133 to 211. Each block recalculates only its own fields.
            If sender.tabindex <= 27 Then
                ' An input whose value reads as zero is blanked, and any other input is rewritten
                ' through to_num.
                If num(sender.text, 2) = 0 Then sender.text = ""
                If Not sender.text = "" Then sender.text = to_num(Trim(sender.text))

                pole(4).Text = to_num(num(pole(2).Text) + num(pole(3).Text))
                If num(pole(4).Text, 2) = 0 Then pole(4).Text = ""
                ' If pole(4) reads 1000 and pole(5) reads 200, pole(6) becomes (1000 - 200) * 18 /
                ' 100 = 144. A result of zero or below blanks the field.
                pole(6).Text = to_num((num(pole(4).Text) - num(pole(5).Text)) * 18 / 100)
                If Not num(pole(6).Text, 2) > 0 Then pole(6).Text = ""
                pole(9).Text = to_num((num(pole(7).Text) - num(pole(8).Text)) * 3 / 100)
                If Not num(pole(9).Text, 2) > 0 Then pole(9).Text = ""
                pole(11).Text = to_num(num(pole(10).Text) * 10 / 100)
                If Not num(pole(11).Text, 2) > 0 Then pole(11).Text = ""
                pole(13).Text = to_num(num(pole(12).Text) * 10 / 100)
                If Not num(pole(13).Text, 2) > 0 Then pole(13).Text = ""
                pole(16).Text = to_num((num(pole(14).Text) - num(pole(15).Text)) * 18 / 100)
                If Not num(pole(16).Text, 2) > 0 Then pole(16).Text = ""

                pole(18).Text = to_num(num(pole(6).Text) + num(pole(9).Text) + num(pole(11).Text) + num(pole(13).Text) + num(pole(16).Text) - num(pole(17).Text))
                ' Unlike the other fields, pole(18) is set to num(0) instead of blank when it is
                ' not positive, so pole(20) is always filled and can be negative.
                If Not num(pole(18).Text, 2) > 0 Then pole(18).Text = num(0)
                pole(20).Text = to_num(num(pole(18).Text) - num(pole(19).Text))

                pole(23).Text = to_num(num(pole(21).Text) - num(pole(22).Text))
                If num(pole(23).Text, 2) = 0 Then pole(23).Text = ""
                pole(26).Text = to_num(num(pole(24).Text) - num(pole(25).Text))
                If num(pole(26).Text, 2) = 0 Then pole(26).Text = ""
            ElseIf sender.tabindex <= 95 Then
                If num(sender.text, 2) = 0 Then sender.text = ""
                If Not sender.text = "" Then sender.text = to_num(Trim(sender.text))

                ' pole(93) and pole(94) total two interleaved sets of fields from 28 to 92, and
                ' pole(95) is their difference.
                pole(93).Text = to_num(num(pole(28).Text) + num(pole(30).Text) + num(pole(32).Text) + num(pole(34).Text) + _
                    num(pole(37).Text) + num(pole(39).Text) + num(pole(40).Text) + num(pole(42).Text) + num(pole(46).Text) + _
                    num(pole(51).Text) + num(pole(53).Text) + num(pole(54).Text) + num(pole(55).Text) + num(pole(56).Text) + _
                    num(pole(57).Text) + num(pole(58).Text) + num(pole(59).Text) + num(pole(60).Text) + num(pole(62).Text) + _
                    num(pole(64).Text) + num(pole(66).Text) + num(pole(67).Text) + num(pole(69).Text) + num(pole(71).Text) + _
                    num(pole(73).Text) + num(pole(74).Text) + num(pole(75).Text) + num(pole(76).Text) + num(pole(77).Text) + _
                    num(pole(79).Text) + num(pole(81).Text) + num(pole(83).Text) + num(pole(85).Text) + num(pole(88).Text) + num(pole(90).Text))
                pole(94).Text = to_num(num(pole(29).Text) + num(pole(31).Text) + num(pole(33).Text) + num(pole(35).Text) + _
                    num(pole(36).Text) + num(pole(38).Text) + num(pole(41).Text) + num(pole(43).Text) + num(pole(44).Text) + _
                    num(pole(45).Text) + num(pole(47).Text) + num(pole(48).Text) + num(pole(49).Text) + num(pole(50).Text) + _
                    num(pole(52).Text) + num(pole(61).Text) + num(pole(63).Text) + num(pole(65).Text) + num(pole(68).Text) + _
                    num(pole(70).Text) + num(pole(72).Text) + num(pole(78).Text) + num(pole(80).Text) + num(pole(82).Text) + _
                    num(pole(84).Text) + num(pole(86).Text) + num(pole(87).Text) + num(pole(89).Text) + num(pole(91).Text) + num(pole(92).Text))
                pole(95).Text = to_num(num(pole(93).Text) - num(pole(94).Text))
            ElseIf sender.tabindex <= 108 Then
                If num(sender.text, 2) = 0 Then sender.text = ""
                If Not sender.text = "" Then sender.text = to_num(Trim(sender.text))

                ' Each of the three groups computes first plus second minus third, and pole(108)
                ' adds the three results.
                pole(99).Text = to_num(num(pole(96).Text) + num(pole(97).Text) - num(pole(98).Text))
                If num(pole(99).Text, 2) = 0 Then pole(99).Text = ""
                pole(103).Text = to_num(num(pole(100).Text) + num(pole(101).Text) - num(pole(102).Text))
                If num(pole(103).Text, 2) = 0 Then pole(103).Text = ""
                pole(107).Text = to_num(num(pole(104).Text) + num(pole(105).Text) - num(pole(106).Text))
                If num(pole(107).Text, 2) = 0 Then pole(107).Text = ""

                pole(108).Text = to_num(num(pole(99).Text) + num(pole(103).Text) + num(pole(107).Text))
            ElseIf sender.tabindex <= 123 Then
            ElseIf sender.tabindex <= 132 Then
                If num(sender.text, 2) = 0 Then sender.text = ""
                If Not sender.text = "" Then sender.text = to_num(Trim(sender.text))

                pole(128).Text = to_num(num(pole(126).Text) + num(pole(127).Text))
                If num(pole(128).Text, 2) = 0 Then pole(128).Text = ""
                pole(130).Text = to_num(num(pole(128).Text) - num(pole(129).Text))
                If num(pole(130).Text, 2) = 0 Then pole(130).Text = ""

                ' pole(124) is computed after pole(128) and pole(130) but uses neither of them.
                pole(124).Text = to_num(num(pole(125).Text) + num(pole(129).Text) + num(pole(131).Text) + num(pole(132).Text))
            ElseIf sender.tabindex <= 211 Then
                If num(sender.text, 2) = 0 Then sender.text = ""
                If Not sender.text = "" Then sender.text = to_num(Trim(sender.text))

                ' Each i from 0 to 2 is one column. pole(181 + i) sums every third field going
                ' back 16 steps, so for i = 0 it adds pole(178), pole(175) and so on down to
                ' pole(133).
                For i As Integer = 0 To 2
                    ' Because the right operand is numeric, VB's += converts the text to a number
                    ' and adds, so the field holds a running total.
                    pole(181 + i).Text = 0
                    For ii As Integer = 1 To 16
                        pole(181 + i).Text += num(pole(181 + i - ii * 3).Text)
                    Next
                    If num(pole(181 + i).Text, 2) = 0 Then pole(181 + i).Text = ""

                    pole(208 + i).Text = 0
                    ' pole(208 + i) sums six fields four apart. For i = 0 these are pole(205),
                    ' pole(201) and so on down to pole(185).
                    For ii As Integer = 1 To 6
                        pole(208 + i).Text += num(pole(208 + i - ii * 4 + 1).Text)
                    Next
                    If num(pole(208 + i).Text, 2) = 0 Then pole(208 + i).Text = ""

                Next
                ' pole(211) adds the last column totals from the two tables.
                pole(211).Text = to_num(num(pole(183).Text) + num(pole(210).Text))
                If num(pole(211).Text, 2) = 0 Then pole(211).Text = ""
            End If
        End If
        ' Errors runs on every exit from a field, and its result is discarded here.
        Errors(sender)
        ' These are the fields that control TabPage2 to TabPage6, so only the first tab page is
        ' kept and the rest are rebuilt.
        If sender.tabindex = 3 Or sender.tabindex = 5 Or sender.tabindex = 17 Or sender.tabindex = 21 Or sender.tabindex = 24 Then
            Addons()
        End If
        If sender.tabindex = 29 Or sender.tabindex = 53 Or sender.tabindex = 54 Or sender.tabindex = 64 Then
            ' These fields control only pages 7 to 9, so the first two positions are kept.
            Addons(2)
        End If
    End Sub

End Class
