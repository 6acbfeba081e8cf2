' Recalculates the form's derived fields whenever one input box in the `pole` array is edited.
' Which block runs depends on the edited box's tab index: each range of tab indexes covers one
' group of inputs and the totals computed from them. Within each group, later totals read earlier
' computed boxes, so the order of assignments matters. After any recalculation, the edited box is
' passed to `Errors`, and certain tab indexes also trigger `Addons`.
Partial Public Class J0108104
    Inherits System.Windows.Forms.Form
    Private Sub Filler(ByVal sender As Object)
        ' Any failing step, such as a late-bound property call on `sender` or a conversion, falls
        ' through to the next statement, so the remaining totals are still attempted.
        On Error Resume Next
        ' Recalculation happens only while `poleChange` is set; `Errors` and `Addons` at the end
        ' run either way.
        If poleChange Then

            ' Tab indexes up to 35 form the first group; each later `ElseIf` catches the next
            ' range, up to 228.
            If sender.tabindex <= 35 Then
                ' Before any totals are computed, the edited box is normalised: a zero value
                ' becomes blank, and anything else is trimmed and reformatted through `to_num`.
                If num(sender.text, 2) = 0 Then
                    sender.text = ""
                End If
                If sender.text <> "" Then
                    sender.text = to_num(Trim(sender.text), 0)
                End If
                pole(4).Text = to_num(num(pole(2).Text, 0) + num(pole(3).Text, 0), 0)
                If num(pole(4).Text, 2) = 0 Then
                    pole(4).Text = ""
                End If
                ' Box 6 is 18% of (box 4 − box 5); for example, with 1000 and 200 the result is
                ' 800 × 18 / 100 = 144. A negative or zero result is blanked.
                pole(6).Text = to_num((num(pole(4).Text, 0) - num(pole(5).Text, 0)) * 18 / 100, 0)
                If num(pole(6).Text, 2) <= 0 Then
                    pole(6).Text = ""
                End If
                ' Box 10 is 3% of box 7 minus boxes 8 and 9; for example, (5000 − 1000 − 0) × 3 /
                ' 100 = 120.
                pole(10).Text = to_num(((num(pole(7).Text, 0) - num(pole(8).Text, 0) - num(pole(9).Text, 0)) * 3) / 100, 0)
                If num(pole(10).Text, 2) <= 0 Then
                    pole(10).Text = ""
                End If
                ' Box 12 must be computed before box 11, because box 11 adds box 15 to it. Box 16,
                ' in turn, takes 10% of box 11.
                pole(12).Text = to_num(num(pole(13).Text, 0) - num(pole(14).Text, 0), 0)
                If num(pole(12).Text, 2) <= 0 Then
                    pole(12).Text = ""
                End If
                pole(11).Text = to_num(num(pole(12).Text, 0) + num(pole(15).Text, 0), 0)
                If num(pole(11).Text, 2) <= 0 Then
                    pole(11).Text = ""
                End If
                pole(16).Text = to_num((num(pole(11).Text, 0) * 10) / 100, 0)
                If num(pole(16).Text, 2) <= 0 Then
                    pole(16).Text = ""
                End If
                pole(18).Text = to_num((num(pole(17).Text, 0) * 10) / 100, 0)
                If num(pole(18).Text, 2) <= 0 Then
                    pole(18).Text = ""
                End If
                pole(21).Text = to_num(((num(pole(19).Text, 0) - num(pole(20).Text, 0)) * 18) / 100, 0)
                If num(pole(21).Text, 2) <= 0 Then
                    pole(21).Text = ""
                End If
                ' Box 23 sums the five computed amounts (6, 10, 16, 18, 21) less box 22, so it
                ' must come after all of them. Unlike the others, a non-positive result is set to
                ' `num(0, 0)` instead of being blanked.
                pole(23).Text = to_num(num(pole(6).Text, 0) + num(pole(10).Text, 0) + num(pole(16).Text, 0) + num(pole(18).Text, 0) + num(pole(21).Text, 0) - num(pole(22).Text, 0), 0)
                If num(pole(23).Text, 2) <= 0 Then
                    pole(23).Text = num(0, 0)
                End If
                ' Box 25 is not blanked, so it can show zero or a negative difference.
                pole(25).Text = to_num((num(pole(23).Text, 0) - num(pole(24).Text, 0)), 0)
                pole(28).Text = to_num((num(pole(26).Text, 0) - num(pole(27).Text, 0)), 0)
                If num(pole(28).Text, 2) = 0 Then
                    pole(28).Text = ""
                End If
                pole(31).Text = to_num((num(pole(29).Text, 0) - num(pole(30).Text, 0)), 0)
                If num(pole(31).Text, 2) = 0 Then
                    pole(31).Text = ""
                End If


                ' The boxes 34 and 35 are filled only when `TP` is 3.
                If TP = 3 Then
                    ' A literal "-" in box 34 is left untouched and is not overwritten.
                    If pole(34).Text <> "-" Then
                        If (num(pole(32).Text, 2) + num(pole(33).Text, 2)) > 0 Then
                            ' The date passed to `Penia` is the first day of month `MN`×3, plus
                            ' one month, plus 49 days. For example, with `MN` = 1: March 1 becomes
                            ' April 1, then May 20.
                            pole(34).Text = to_num(Penia(DateAdd(DateInterval.Day, 49, DateAdd(DateInterval.Month, 1, DateSerial(YR, MN * 3, 1))), (num(pole(32).Text, 2) + num(pole(33).Text, 2))), 0)
                        Else
                            pole(34).Text = to_num(0, 0)
                        End If
                    End If
                    ' Box 35 is 3% of boxes 32 and 33 combined; for example, 400 + 100 gives 15.
                    pole(35).Text = If((num(pole(32).Text, 2) + num(pole(33).Text, 2)) > 0, to_num((num(pole(32).Text, 2) + num(pole(33).Text, 2)) * 3 / 100, 0), to_num(0, 0))
                End If

            ElseIf sender.tabindex <= 111 Then

                If num(sender.text, 2) = 0 Then
                    sender.text = ""
                End If
                If sender.text <> "" Then
                    sender.text = to_num(Trim(sender.text), 0)
                End If

                ' Box 109 and box 110 each sum a fixed, separate set of boxes from 36 to 108. Box
                ' 111 is their difference and is not blanked.
                pole(109).Text = to_num(num(pole(36).Text, 0) + num(pole(38).Text, 0) + num(pole(41).Text, 0) + num(pole(43).Text, 0) + num(pole(45).Text, 0) + num(pole(46).Text, 0) + num(pole(49).Text, 0) + num(pole(51).Text, 0) + num(pole(53).Text, 0) + num(pole(55).Text, 0) + num(pole(59).Text, 0) + num(pole(61).Text, 0) + num(pole(66).Text, 0) + num(pole(67).Text, 0) + num(pole(68).Text, 0) + num(pole(69).Text, 0) + num(pole(70).Text, 0) + num(pole(71).Text, 0) + num(pole(72).Text, 0) + num(pole(73).Text, 0) + num(pole(74).Text, 0) + num(pole(75).Text, 0) + num(pole(76).Text, 0) + num(pole(78).Text, 0) + num(pole(80).Text, 0) + num(pole(81).Text, 0) + num(pole(85).Text, 0) + num(pole(86).Text, 0) + num(pole(87).Text, 0) + num(pole(88).Text, 0) + num(pole(89).Text, 0) + num(pole(91).Text, 0) + num(pole(93).Text, 0) + num(pole(95).Text, 0) + num(pole(97).Text, 0) + num(pole(100).Text, 0) + num(pole(102).Text, 0) + num(pole(105).Text, 0) + num(pole(107).Text, 0), 0)
                pole(110).Text = to_num(num(pole(37).Text, 0) + num(pole(39).Text, 0) + num(pole(40).Text, 0) + num(pole(42).Text, 0) + num(pole(44).Text, 0) + num(pole(47).Text, 0) + num(pole(48).Text, 0) + num(pole(50).Text, 0) + num(pole(52).Text, 0) + num(pole(54).Text, 0) + num(pole(56).Text, 0) + num(pole(57).Text, 0) + num(pole(58).Text, 0) + num(pole(60).Text, 0) + num(pole(62).Text, 0) + num(pole(63).Text, 0) + num(pole(64).Text, 0) + num(pole(65).Text, 0) + num(pole(77).Text, 0) + num(pole(79).Text, 0) + num(pole(82).Text, 0) + num(pole(83).Text, 0) + num(pole(84).Text, 0) + num(pole(90).Text, 0) + num(pole(92).Text, 0) + num(pole(94).Text, 0) + num(pole(96).Text, 0) + num(pole(98).Text, 0) + num(pole(99).Text, 0) + num(pole(101).Text, 0) + num(pole(103).Text, 0) + num(pole(104).Text, 0) + num(pole(106).Text, 0) + num(pole(108).Text, 0), 0)
                pole(111).Text = to_num((num(pole(109).Text, 0) - num(pole(110).Text, 0)), 0)

            ElseIf sender.tabindex <= 123 Then
                If num(sender.text, 2) = 0 Then
                    sender.text = ""
                End If
                If sender.text <> "" Then
                    sender.text = to_num(Trim(sender.text), 0)
                End If
                ' Three parallel rows each compute (a + b − c), and box 124 totals them without
                ' blanking a zero.
                pole(115).Text = to_num((num(pole(112).Text, 0) + num(pole(113).Text, 0)) - num(pole(114).Text, 0), 0)
                If num(pole(115).Text, 2) = 0 Then
                    pole(115).Text = ""
                End If
                pole(119).Text = to_num((num(pole(116).Text, 0) + num(pole(117).Text, 0)) - num(pole(118).Text, 0), 0)
                If num(pole(119).Text, 2) = 0 Then
                    pole(119).Text = ""
                End If
                pole(123).Text = to_num((num(pole(120).Text, 0) + num(pole(121).Text, 0)) - num(pole(122).Text, 0), 0)
                If num(pole(123).Text, 2) = 0 Then
                    pole(123).Text = ""
                End If
                pole(124).Text = to_num(num(pole(115).Text, 0) + num(pole(119).Text, 0) + num(pole(123).Text, 0), 0)
            ElseIf sender.tabindex <= 139 Then

            ElseIf sender.tabindex <= 146 Then
                If num(sender.text, 2) = 0 Then
                    sender.text = ""
                End If
                If sender.text <> "" Then
                    sender.text = to_num(Trim(sender.text), 0)
                End If
                pole(144).Text = to_num((num(pole(142).Text, 0) + num(pole(143).Text, 0)), 0)
                If num(pole(144).Text, 2) = 0 Then
                    pole(144).Text = ""
                End If
                pole(146).Text = to_num((num(pole(144).Text, 0) - num(pole(145).Text, 0)), 0)
                If num(pole(146).Text, 2) = 0 Then
                    pole(146).Text = ""
                End If
                ' Box 140 is computed last, from box 141 and box 145.
                pole(140).Text = to_num(num(pole(141).Text, 0) + num(pole(145).Text, 0), 0)
            ElseIf sender.tabindex <= 228 Then
                If num(sender.text, 2) = 0 Then
                    sender.text = ""
                End If
                If sender.text <> "" Then
                    sender.text = to_num(Trim(sender.text), 0)
                End If
                ' Three parallel columns (k = 0, 1, 2) are handled here. Box 198+k sums the 17
                ' boxes spaced 3 apart below it; for k = 0, that is 195, 192 … 147. Box 225+k sums
                ' the 6 boxes spaced 4 apart, starting at 222+k; for k = 0, that is 222, 218 …
                ' 202.
                For k As Integer = 0 To 2
                    ' These running totals are accumulated directly in `Text` and are not passed
                    ' through `to_num`.
                    pole(198 + k).Text = 0
                    For i As Integer = 1 To 17
                        pole(198 + k).Text += num(pole(198 + k - (i * 3)).Text, 0)
                    Next
                    If num(pole(198 + k).Text, 2) = 0 Then pole(198 + k).Text = ""
                    pole(225 + k).Text = 0
                    For i As Integer = 1 To 6
                        pole(225 + k).Text += num(pole(225 + k - (i * 4) + 1).Text, 0)
                    Next
                    If num(pole(225 + k).Text, 2) = 0 Then pole(225 + k).Text = ""
                Next
                ' Box 228 combines the first column's totals from the two tables (box 200 + box
                ' 227), so it must follow the loop.
                pole(228).Text = to_num(num(pole(200).Text, 0) + num(pole(227).Text, 0), 0)
                If num(pole(228).Text, 2) = 0 Then pole(228).Text = ""


            End If

        End If
        ' `Errors` is called for every edited box, whether or not anything was recalculated.
        Errors(sender)
        ' Only edits to these specific tab indexes run `Addons(1)` (first group) or `Addons(2)`
        ' (second group).
        If sender.tabindex = 3 Or sender.tabindex = 5 Or sender.tabindex = 22 Or sender.tabindex = 26 Or sender.tabindex = 29 Then
            Addons(1)
        End If
        If sender.tabindex = 37 Or sender.tabindex = 66 Or sender.tabindex = 67 Or sender.tabindex = 81 Or sender.tabindex = 82 Then
            Addons(2)
        End If
    End Sub

End Class
