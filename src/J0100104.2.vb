' Runs a declaration form whose text fields sit in "Gr" group boxes and are gathered at load into
' the Pole grid by the row and column in their names, so navigation, lookups and change tracking
' work by index. Focusing a field stores its cell in inTab, and a double-click on the lookup list
' writes back to that cell. Closing offers a save when FieldChanged is set, and disposal shows
' Form2 again.
Imports System.Data.Common

Partial Public Class J0100104
    Inherits System.Windows.Forms.Form

    Private Sub FormZv_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged Then
            ' A result of 1 from mBox saves through FieldSave(False); any other result closes
            ' without saving.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then FieldSave(False)
        End If
    End Sub

    Private Sub FormZv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A field named txtRRC lands at Pole(RR, C), so txt123 sits at row 12, column 3.
        ReDim Pole(24, 30)
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName + " " + Application.ProductVersion + " - Декларація про доходи (" & MN & "'" & YR & ")"
        ' The colon puts both the height reduction and hiding Gr0 inside the single-line Else.
        If Tp = 3 Then Gr0.Visible = True Else Me.Height -= 75 * Siz : Gr0.Visible = False
        ' From here on, a failing step is skipped instead of stopping the load.
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        Dim i As Integer, j As Integer
        Dim cS As Integer, CP As Integer
        For j = 0 To Me.Controls.Count - 1
            If Strings.Left(Me.Controls(j).Name, 2) = "Gr" Then
                For i = 0 To Me.Controls(j).Controls.Count - 1
                    If Strings.Left(Me.Controls(j).Controls(i).Name, 3) = "txt" Then
                        cS = CInt(Mid(Me.Controls(j).Controls(i).Name, 4, 2))
                        CP = CInt(Strings.Right(Me.Controls(j).Controls(i).Name, 1))
                        Pole(cS, CP) = Me.Controls(j).Controls(i)
                        AddHandler Pole(cS, CP).LostFocus, AddressOf txt_LostFocus
                        AddHandler Pole(cS, CP).GotFocus, AddressOf txt_GotFocus
                        AddHandler Pole(cS, CP).KeyDown, AddressOf txt_KeyDown
                    End If
                Next
            End If
        Next
        ' The loop scans only children of "Gr" containers, so txt005 is placed here directly.
        Pole(0, 5) = txt005
        Loading()
        cmbTabl.SelectedIndex = IIf(cOPF = 910 Or cOPF = 81, 0, 1)

        If txt005.Text = "" Then
            comRee = New OleDb.OleDbCommand("SELECT * FROM r21taxpay where TIN=?;", dbRee)
            comRee.Parameters.AddWithValue("@TIN", If(TN, ""))
            readRee = comRee.ExecuteReader()
            If readRee.HasRows Then
                ' If several rows match, the last row's D_ZAKR_G is kept.
                For Each dbRow As DbDataRecord In readRee
                    txt005.Text = dbRow.Item("D_ZAKR_G")
                Next
            End If
            readRee.Close()
        End If
        ' Starts checked whenever txt005 holds text, whether it came from Loading or from the
        ' query.
        chkLIQ.Checked = txt005.Text <> ""
        If cOPF <> 910 And cOPF <> 81 Then
            txt002.Enabled = False
            chkLIQ.Enabled = False
            chkLIQ.Checked = False
        End If
        If MN <> 4 Then
            chkLIQ.Enabled = False
            chkLIQ.Checked = False
        End If
        ' Reset last so that values set during load don't prompt a save on close.
        FieldChanged = False
    End Sub
    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        ' Suppressing Enter stops the key from reaching the textbox, so it only navigates.
        If e.KeyValue = Keys.Return Then e.SuppressKeyPress = True
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            ' On the row's last column (5 for rows above 15 without a sixth cell, 6 otherwise), move
            ' to column 1 of the next row: txt156 goes to Pole(16,1), txt213 to Pole(21,4).
            If Strings.Right(sender.name, 1) = IIf(num(Mid(sender.name, 4, 2), 2) > 15 And Pole(CInt(Mid(sender.name, 4, 2)), 6) Is Nothing, 5, 6) Then
                Pole(CInt(Mid(sender.name, 4, 2)) + 1, 1).Focus()
            Else
                ' Otherwise focus moves one column right, so txt123 goes to Pole(12,4).
                Pole(CInt(Mid(sender.name, 4, 2)), Strings.Right(sender.name, 1) + 1).Focus()
            End If
        Else
            ' Any other key marks both the field and the document as edited.
            poleChange = True
            FieldChanged = True
        End If
    End Sub
    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The hint is indexed by the name's three digits, so txt123 shows Errors(123).
        ToolStripStatusLabel1.Text = Errors(CInt(Strings.Right(sender.name, 3)))
        poleChange = False
        Filler(sender)
        ' Integer division splits 123 into row 12 and column 3; lstSPR's double-click later writes
        ' to this cell.
        inTab(1) = Mid(sender.name, 4, 3) \ 10
        inTab(2) = Mid(sender.name, 4, 3) Mod 10
        ' Column 1 of rows below 6 gets the activity-category list, except for cOPF 910 or 81.
        ' Column 1 of rows 6–15 gets the object-category list. Every other field hides the panel.
        If inTab(1) < 6 Then
            If inTab(2) = 1 And cOPF <> 910 And cOPF <> 81 Then FillSPR("1", "OZN", "NAME", "Довідник категорій діяльності") : PanelSPR.Visible = True : PanelSPR.BringToFront() Else PanelSPR.Visible = False
        ElseIf inTab(1) < 16 Then
            If inTab(2) = 1 Then FillSPR("2", "OZN", "NAME", "Довідник категорій об’єктів") : PanelSPR.Visible = True : PanelSPR.BringToFront() Else PanelSPR.Visible = False
        Else
            PanelSPR.Visible = False
        End If
    End Sub
    Private Sub lstSPR_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseClick
        ToolStripStatusLabel1.Text = lstSPR.Text
    End Sub
    Private Sub lstSPR_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSPR.MouseDoubleClick
        If lstSPR.SelectedIndex > -1 Then
            ' Only the code before the first space is written, so "12 Name" puts "12" into the
            ' field that last had focus.
            Pole(inTab(1), inTab(2)).Text = Strings.Left(lstSPR.Text, InStr(lstSPR.Text, " ") - 1)
            poleChange = True
            Filler(Pole(inTab(1), inTab(2)))
        End If
    End Sub

End Class
