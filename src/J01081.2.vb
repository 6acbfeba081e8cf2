Partial Public Class J01081
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this form is disposed, Form2 refreshes its list and is shown again.
    ''' </summary>
    Private Sub Form_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Декларація з податку на прибуток підприємства (" & YR & ")"
        ' From here to the end of this handler, any runtime error is skipped and execution
        ' continues with the next statement, including errors raised inside Loading and Addons.
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Names over 77 characters are cut to 74 characters plus "...", which gives exactly 77.
        If Len(lblTin.Text) > 77 Then lblTin.Text = Strings.Left(lblTin.Text, 74) & "..."
        ' This default for the current year is overwritten if the stored row 0 supplies p6.
        If YR = Year(Now) Then chkLIQ.Checked = True

        ' FieldSave writes eight rows of 30 fields, pole(1) to pole(240).
        ReDim pole(240)
        Loading()
        Addons(1)

    End Sub
    Sub Loading()
        Dim i As Integer

        For ii As Integer = 0 To Me.TabControl1.TabCount - 1
            For iii As Integer = 0 To Me.TabControl1.TabPages(ii).Controls.Count - 1
                ' Matching controls are stored in pole at their TabIndex, so each TabIndex must be
                ' unique and no greater than 240.
                If Mid(Me.TabControl1.TabPages(ii).Controls(iii).Name, 1, 2) = "R0" Or Mid(Me.TabControl1.TabPages(ii).Controls(iii).Name, 4, 4) = "XXXX" Then
                    i = Me.TabControl1.TabPages(ii).Controls(iii).TabIndex
                    pole(i) = Me.TabControl1.TabPages(ii).Controls(iii)
                    AddHandler pole(i).LostFocus, AddressOf txt_LostFocus
                    AddHandler pole(i).GotFocus, AddressOf txt_GotFocus
                    AddHandler pole(i).KeyDown, AddressOf txt_KeyDown
                End If
            Next iii
        Next ii

        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where GUIDzv=? ORDER BY ROW DESC;", dbZvit)
        comZvit.Parameters.AddWithValue("GUIDzv", GUIDzv)
        readZvit = comZvit.ExecuteReader

        If readZvit.HasRows Then

            ' Row 0 holds the checkboxes and the type selection. Row R maps pN to
            ' pole((R-1)*30+N); for example, row 2 p5 goes to pole(35).
            For Each q As Common.DbDataRecord In readZvit

                If q("ROW") = 0 Then
                    chk1.Checked = q("p1")
                    chk2.Checked = q("p2")
                    chk3.Checked = q("p3")
                    chk4.Checked = q("p4")
                    chk5.Checked = q("p5")
                    chkLIQ.Checked = q("p6")
                    cmbTYP.SelectedIndex = q("p7")
                Else
                    For i = 1 To 30
                        ' Only fields up to pole(211) are filled, so row 8 loads only p1.
                        If i + ((q("ROW") - 1) * 30) <= 211 Then pole(i + ((q("ROW") - 1) * 30)).Text = q("p" & i)
                    Next
                End If

            Next

        End If

        readZvit.Close()

        poleChange = True

        If MN = 4 Then
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZVREG where TIN=? AND ZV=18 AND RIK=" & YR & " AND PERIOD<4;", dbZvit)
            comZvit.Parameters.AddWithValue("TIN", TN)
            readZvit = comZvit.ExecuteReader

            ' ZVyear is True only when no type-18 report with PERIOD below 4 exists for this TIN
            ' and year.
            If readZvit.HasRows Then ZVyear = False Else ZVyear = True
            readZvit.Close()
        Else : ZVyear = False
        End If

        Filler(pole(1))

    End Sub

End Class
