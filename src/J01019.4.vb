' Builds an index of the form's input controls, fills them from the ZV table, and links the
' checkbox groups. Loading registers every "tx" and "gd" control in the shared pole array under
' its TabIndex, so that array sets both the data slot and the Enter/Tab order used by txt_KeyDown.
' Loading then loads the saved ZV rows for GUIDzv. If there are none and TP > 1, it loads rows
' under related keys instead. With CN = 0 and TP = 1 it also copies txtON/txtRD/txtRN from an
' earlier period or from r21nonpr2017. Focus and key handlers switch poleChange and call Filler
' and Errors, and the CheckedChanged handlers keep chk4/chk5 and their sub-boxes consistent.
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run before any field is used, because pole is filled here and the ZV values are written
    ''' through pole indexes.
    ''' </summary>
    Public Sub Loading()
        Dim CTRLGRPcount As Integer
        Dim i As Integer, TabIndexN As Integer
        Dim cntrl As GroupBox
        Dim cntrlGD As GroupBox
        ' Picks the newer layout when YR > 2016, or when CN = 0 and tmpFDate is after September
        ' 2017: October 2017 gives 2017*100+10 = 201710 > 201709, so Panel2 is used.
        Dim View_AllWork As Panel = IIf(YR > 2016 OrElse (CN = 0 And tmpFDate.Year * 100 + tmpFDate.Month > 201709), Panel2, Panel1)
        View_AllWork.BringToFront()
        For CTRLGRPcount = 0 To View_AllWork.Controls.Count - 1
            If Microsoft.VisualBasic.Left(View_AllWork.Controls(CTRLGRPcount).Name, 2) = "tx" Then
                TabIndexN = View_AllWork.Controls(CTRLGRPcount).TabIndex
                ' The slot is the TabIndex, so two controls with the same TabIndex share one slot
                ' and the one registered last wins.
                pole(TabIndexN) = View_AllWork.Controls(CTRLGRPcount)
                ' Drops the first three characters, so a control named "txtR05" is known from here
                ' on as "R05".
                pole(TabIndexN).Name = Mid(View_AllWork.Controls(CTRLGRPcount).Name, 4, 10)
                AddHandler pole(TabIndexN).LostFocus, AddressOf txt_LostFocus
                AddHandler pole(TabIndexN).GotFocus, AddressOf txt_GotFocus
                AddHandler pole(TabIndexN).KeyDown, AddressOf txt_KeyDown
            End If
        Next

        ' Uses the same condition as the panel choice, so the group box always matches the layout
        ' shown.
        cntrl = IIf(YR > 2016 OrElse (CN = 0 And tmpFDate.Year * 100 + tmpFDate.Month > 201709), gbVP2, gbVP)

        For CTRLGRPcount = 0 To cntrl.Controls.Count - 1
            If Microsoft.VisualBasic.Left(cntrl.Controls(CTRLGRPcount).Name, 2) = "tx" Then
                TabIndexN = cntrl.Controls(CTRLGRPcount).TabIndex
                pole(TabIndexN) = cntrl.Controls(CTRLGRPcount)
                pole(TabIndexN).Name = Mid(cntrl.Controls(CTRLGRPcount).Name, 4, 10)
                AddHandler pole(TabIndexN).LostFocus, AddressOf txt_LostFocus
                AddHandler pole(TabIndexN).GotFocus, AddressOf txt_GotFocus
                AddHandler pole(TabIndexN).KeyDown, AddressOf txt_KeyDown
            End If
        Next
        cntrlGD = Me.gbGD
        For CTRLGRPcount = 0 To cntrlGD.Controls.Count - 1
            ' The "gd" controls keep their names, which txt_GotFocus relies on to tell them apart.
            If Microsoft.VisualBasic.Left(cntrlGD.Controls(CTRLGRPcount).Name, 2) = "gd" Then
                TabIndexN = cntrlGD.Controls(CTRLGRPcount).TabIndex
                pole(TabIndexN) = cntrlGD.Controls(CTRLGRPcount)
                AddHandler pole(TabIndexN).LostFocus, AddressOf txt_LostFocus
                AddHandler pole(TabIndexN).GotFocus, AddressOf txt_GotFocus
                AddHandler pole(TabIndexN).KeyDown, AddressOf txt_KeyDown
            End If
        Next


        ' 1.0.6 ЗАПОЛНИМ ПОЛЯ ДАННЫХ из таблицы ЗВИТНИЙ - ZV
        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where GUIDzv=? ORDER BY ROW DESC;", dbZvit)
        ' Appending "" turns a Nothing GUIDzv into an empty string parameter.
        comZvit.Parameters.AddWithValue("@GUIDzv", GUIDzv & "")
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            For Each row1 As System.Data.Common.DbDataRecord In readZvit
                ' Row 0 holds fields 1–30; row 1 holds the checkboxes, txtON/txtRD/txtRN and
                ' fields 32–35; rows from 2 up hold 30 fields each from slot 101 on.
                If row1.Item("ROW") = 0 Then
                    For i = 1 To 30
                        pole(i).Text = row1.Item("p" & i)
                    Next
                ElseIf row1.Item("ROW") = 1 Then
                    chk1.Checked = row1.Item("p1")
                    chk2.Checked = row1.Item("p2")
                    chk3.Checked = row1.Item("p3")
                    chk4.Checked = row1.Item("p4")
                    chk5.Checked = row1.Item("p5")
                    txtON.Text = row1.Item("p6")
                    txtRD.Text = row1.Item("p7")
                    txtRN.Text = row1.Item("p8")
                    pole(33).Text = row1.Item("p9")
                    pole(35).Text = row1.Item("p10")
                    ' An empty p11..p17 counts as unchecked, while p1..p5 are assigned directly.
                    chk6.Checked = IIf(row1.Item("p11") = "", False, row1.Item("p11"))
                    chk7.Checked = IIf(row1.Item("p12") = "", False, row1.Item("p12"))
                    chk8.Checked = IIf(row1.Item("p13") = "", False, row1.Item("p13"))
                    chk9.Checked = IIf(row1.Item("p14") = "", False, row1.Item("p14"))
                    chk10.Checked = IIf(row1.Item("p15") = "", False, row1.Item("p15"))
                    chk11.Checked = IIf(row1.Item("p16") = "", False, row1.Item("p16"))
                    chk12.Checked = IIf(row1.Item("p17") = "", False, row1.Item("p17"))
                    pole(32).Text = row1.Item("p18")
                    pole(34).Text = row1.Item("p19")
                Else
                    For ijk = 1 To 30
                        ' Row 2 fills slots 101–130, row 3 fills 131–160; for row 25 only slots
                        ' 791–805 are filled and p16..p30 are ignored.
                        If (row1.Item("ROW") - 2) * 30 + 100 + ijk <= 805 Then pole((row1.Item("ROW") - 2) * 30 + 100 + ijk).Text = row1.Item("p" & ijk)
                    Next
                End If
            Next
        Else
            readZvit.Close()
            ' With no saved report, a report with TP > 1 borrows data from a related key that
            ' matches on its first 18 characters.
            If TP > 1 Then
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                ' The key is the first 11 characters of GUIDzv, then a digit, then YR, then MN
                ' padded to two digits: YR 2018, MN 3 gives "…32018" + "03".
                comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 11) & 3 & YR & Microsoft.VisualBasic.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader
                ' Tries digit 3 first, then 2, then 1, and stops at the first key that has rows.
                If Not readZvit.HasRows Then
                    readZvit.Close()
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 11) & 2 & YR & Microsoft.VisualBasic.Right("00" & MN, 2))
                    readZvit = comZvit.ExecuteReader
                    If Not readZvit.HasRows Then
                        readZvit.Close()
                        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@GUIDzv", Mid(GUIDzv, 1, 11) & 1 & YR & Microsoft.VisualBasic.Right("00" & MN, 2))
                        readZvit = comZvit.ExecuteReader
                    End If
                End If
                ' Unlike the first query, this one has no ORDER BY, so the row order is whatever
                ' the database returns.
                If readZvit.HasRows Then
                    For Each row1 As System.Data.Common.DbDataRecord In readZvit
                        If row1.Item("ROW") = 0 Then
                            For i = 1 To 30
                                pole(i).Text = row1.Item("p" & i)
                            Next
                        ElseIf row1.Item("ROW") = 1 Then
                            chk1.Checked = row1.Item("p1")
                            chk2.Checked = row1.Item("p2")
                            chk3.Checked = row1.Item("p3")
                            chk4.Checked = row1.Item("p4")
                            chk5.Checked = row1.Item("p5")
                            txtON.Text = row1.Item("p6")
                            txtRD.Text = row1.Item("p7")
                            txtRN.Text = row1.Item("p8")
                            ' The borrowed row 1 leaves fields 32–35 unchanged, because p9, p10,
                            ' p18 and p19 are not copied here.
                            chk6.Checked = IIf(row1.Item("p11") = "", False, row1.Item("p11"))
                            chk7.Checked = IIf(row1.Item("p12") = "", False, row1.Item("p12"))
                            chk8.Checked = IIf(row1.Item("p13") = "", False, row1.Item("p13"))
                            chk9.Checked = IIf(row1.Item("p14") = "", False, row1.Item("p14"))
                            chk10.Checked = IIf(row1.Item("p15") = "", False, row1.Item("p15"))
                            chk11.Checked = IIf(row1.Item("p16") = "", False, row1.Item("p16"))
                            chk12.Checked = IIf(row1.Item("p17") = "", False, row1.Item("p17"))
                        Else
                            For ijk = 1 To 30
                                If (row1.Item("ROW") - 2) * 30 + 100 + ijk <= 805 Then pole((row1.Item("ROW") - 2) * 30 + 100 + ijk).Text = row1.Item("p" & ijk)
                            Next
                        End If
                    Next
                End If
            End If
        End If
        readZvit.Close()
        ' Only for CN = 0 and TP = 1: txtON/txtRD/txtRN are taken from the previous period, which
        ' overwrites any value loaded above.
        If CN = 0 And TP = 1 Then
            ' The previous period is MN − 1 in the same year, so MN 7 searches month "06".
            Dim MMM As Integer = MN - 1
            Dim YYYY As Integer = YR

            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            comZvit.Parameters.AddWithValue("@GUIDzv", Microsoft.VisualBasic.Left(GUIDzv, 12) & YYYY & Microsoft.VisualBasic.Right("00" & MMM, 2))
            readZvit = comZvit.ExecuteReader
            ' If that month has no rows, month 04 of the previous year is used instead.
            If Not readZvit.HasRows Then
                MMM = 4
                YYYY = YR - 1
            End If
            readZvit.Close()
            ' Only row 1 is read, because that row holds p6–p8.
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=? AND ROW=1;", dbZvit)
            comZvit.Parameters.AddWithValue("@GUIDzv", Microsoft.VisualBasic.Left(GUIDzv, 12) & YYYY & Microsoft.VisualBasic.Right("00" & MMM, 2))
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows Then
                For Each row1 As System.Data.Common.DbDataRecord In readZvit
                    If row1.Item("ROW") > 0 Then
                        txtON.Text = row1.Item("p6")
                        txtRD.Text = row1.Item("p7")
                        txtRN.Text = row1.Item("p8")
                    End If
                Next
            End If
            readZvit.Close()

            ' Runs only when FZVIT is False and txtON is still empty after the earlier periods
            ' were tried.
            If Not FZVIT AndAlso txtON.Text = "" Then '1.1.6.
                Try '1.1.6.
                    ' Ordered by d_rish and each row overwrites the three boxes, so the last row
                    ' returned is the one that stays.
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM r21nonpr2017 WHERE tin=? order by d_rish;", dbRee)
                    comZvit.Parameters.AddWithValue("@tin", TN & "")
                    readZvit = comZvit.ExecuteReader
                    For Each row1 As System.Data.Common.DbDataRecord In readZvit
                        ' c_nonpr is shown with at least four digits, so 7 becomes "0007".
                        txtON.Text = num(row1.Item("c_nonpr"), 0).ToString("0000")
                        txtRD.Text = row1.Item("d_rish")
                        txtRN.Text = row1.Item("n_rish")
                    Next
                    ' Any exception in this lookup is caught and ignored, so the form still loads
                    ' with the boxes empty.
                    readZvit.Close()
                Catch ex As Exception
                End Try
            End If '1.1.6.


        End If
        ' Set before Filler so it treats the fields as changed.
        poleChange = True
        Filler(pole(1))
        ' For TP = 3, field 33 defaults to field 32, the group box is enabled, and Filler runs
        ' again on the new values.
        If TP = 3 Then
            If pole(33).Text = "" Then pole(33).Text = pole(32).Text
            cntrl.Enabled = True
            Filler(pole(1))
        End If
    End Sub
    ''' <summary>
    ''' chk9 and chk10 follow chk4 and can only be edited while chk4 is checked; checking chk4
    ''' clears chk5.
    ''' </summary>
    Private Sub FinZv(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk4.CheckedChanged
        chk9.Checked = chk4.Checked
        chk10.Checked = chk4.Checked
        chk9.Enabled = chk4.Checked
        chk10.Enabled = chk4.Checked
        If chk4.Checked Then chk5.Checked = False
    End Sub
    ''' <summary>
    ''' Mirror of FinZv: chk11/chk12 follow chk5, and checking chk5 clears chk4, which in turn
    ''' clears and disables chk9/chk10.
    ''' </summary>
    Private Sub FinZvSpr(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk5.CheckedChanged
        chk11.Checked = chk5.Checked
        chk12.Checked = chk5.Checked
        chk11.Enabled = chk5.Checked
        chk12.Enabled = chk5.Checked
        If chk5.Checked Then chk4.Checked = False
    End Sub
    ''' <summary>
    ''' When both sub-boxes are cleared, chk4 is cleared too; FinZv then disables them.
    ''' </summary>
    Private Sub FinZvAdd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk9.CheckedChanged, chk10.CheckedChanged
        If Not chk9.Checked And Not chk10.Checked Then
            chk4.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' When both chk11 and chk12 are cleared, chk5 is cleared, which disables them through
    ''' FinZvSpr.
    ''' </summary>
    Private Sub FinZvSprAdd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk11.CheckedChanged, chk12.CheckedChanged
        If Not chk11.Checked And Not chk12.Checked Then
            chk5.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Enter and Tab move to the pole slot with the next TabIndex; any other key marks the form as
    ''' edited.
    ''' </summary>
    Public Sub txt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' If the next slot holds no control, the error from Focus is skipped and focus stays where
        ' it is.
        On Error Resume Next
        ' Suppressing Enter stops the text box from handling the key itself.
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            pole(sender.tabindex + 1).Focus()
        Else
            ' Both flags are set on any key other than Enter or Tab, including keys that change no
            ' text.
            poleChange = True
            FieldChanged = True
        End If
    End Sub
    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRD.GotFocus, txtRN.GotFocus, txtON.GotFocus
        ' Cleared on entry so that only a key press in this field sets poleChange again.
        poleChange = False
        ' The report's fields (shortened names beginning with "R") and txtON, txtRD and txtRN show
        ' their Errors text. The gd cells show their Tag in lblGD.
        If Mid(sender.NAME, 1, 2) <> "gd" Then
            lblError.Text = Errors(sender)
        Else
            lblGD.Text = sender.tag
        End If
    End Sub
    Private Sub txt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRN.LostFocus, txtRD.LostFocus, txtON.LostFocus
        ' Filler runs for every field the user leaves, whether or not its text changed.
        Filler(sender)
    End Sub
End Class
