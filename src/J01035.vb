' Edits one quarterly single-tax declaration held in the OleDb table ZV. On load, every "txt" text
' box is placed into the grid Pole by row and column read from its name, and focus, key and
' lost-focus handlers are attached. Loading fills the grid from the database and then calls Itog,
' which recomputes the tax rows. Editing sets FieldChanged, and leaving a field reformats it and
' re-runs Itog. FieldSave replaces the ZV and ZVREG rows under a new counter-suffixed GUIDzv.
' Other buttons export the file or print it through an external command.
Imports System.Data.OleDb

Public Class J01035
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing the form is the only exit path from the Close button, so the parent list is
    ''' refreshed and shown again whenever this editor goes away.
    ''' </summary>
    Private Sub FormZv3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form2.SelectList()
        Form2.Show()
    End Sub

    Private Sub FormZv3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FieldChanged = True Then
            ' The argument 0 passed to FieldSave converts to False, so this save also advances CN
            ' and shows the success message.
            If mBox("Документ було змінено. Зберегти зміни?", 2, 1, "Ні", "Так", "", "", 1) = 1 Then
                FieldSave(0)
            End If
        End If
    End Sub
    Private Sub FormShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Pole(2, 1).Focus()
    End Sub
    Private Sub FormZv3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Cnt As Integer, Row As Integer, Col As Integer, i As Integer
        ' Indexes 1..4 are used for both rows and columns; index 0 stays empty.
        ReDim Pole(4, 4)
        Me.Icon = Form1.Icon
        Me.Text = Application.ProductName & " " & Application.ProductVersion & " - Єдиний податок (" & MN & "'" & YR & ")"
        ' From here on, any runtime error in loading (a missing list, a badly named control, a
        ' failed query) is skipped silently and the next statement runs.
        On Error Resume Next
        lblTin.Text = Trim(IIf(FZVIT, Form1.lstRee.Text, Form3.List1.Text))
        ' Long taxpayer names are cut so the label keeps its layout: 64 characters or more become
        ' the first 60 plus "...".
        If Len(lblTin.Text) > 63 Then lblTin.Text = Strings.Left(lblTin.Text, 60) & "..."
        For Cnt = 0 To Me.Controls.Count - 1
            If Strings.Left(Me.Controls(Cnt).Name, 3) = "txt" Then
                ' For an eight-character name such as txtNgr32, Mid(name, 7, 1) gives the row "3"
                ' and the last character gives the column "2", so the box goes into Pole(3, 2).
                Row = Mid(Me.Controls(Cnt).Name, 7, Len(Me.Controls(Cnt).Name) - 7)
                Col = Strings.Right(Me.Controls(Cnt).Name, 1)
                Pole(Row, Col) = Me.Controls(Cnt)
                AddHandler Pole(Row, Col).LostFocus, AddressOf txt_LostFocus
                AddHandler Pole(Row, Col).GotFocus, AddressOf txt_GotFocus
                AddHandler Pole(Row, Col).KeyDown, AddressOf txt_KeyDown
            End If
        Next
        ' Row 4 is only editable for declaration type 3; for other types it stays disabled and
        ' Itog never writes it.
        If TP = 3 Then
            For i = 1 To 4
                Pole(4, i).Enabled = True
            Next
            GrU.ForeColor = Color.Blue
        End If
        Loading()
        FieldChanged = False
        ' Labels default to the 3%/5% rates; 2015 declarations use 2%/4%, matching the rates in
        ' Itog.
        If YR = 2015 Then
            Label1.Text = "Ставка 2%"
            Label2.Text = "Ставка 4%"
        End If
        ' In the first quarter there is no earlier quarter to carry amounts from, so the
        ' carried-over fields are locked.
        If MN = 1 Then
            txtNgr32.ReadOnly = True
            txtNgr34.ReadOnly = True
        End If

        If cOPF = 0 Then
            mBox("УВАГА! У профілі не вказано організаційно-правову форму (ОПФ), звіт може бути не прийнято органом ДФС!" & vbNewLine & _
                 "Внесіть зміни до профілю та переформуйте звіт.", 1, 0, "ОК", "", "", "", 2)
        End If
    End Sub

    Public Sub txt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        'Загальні функції полів введення:
        'Enter - відміняємо звуковий сигнал помилки вводу
        If e.KeyValue = Keys.Return Then
            e.SuppressKeyPress = True
        End If
        'Опрацьовуємо Enter та Tab - переходи по таблиці введення
        If e.KeyValue = Keys.Return Or e.KeyValue = Keys.Tab Then
            ' Enter or Tab walks the table. From column 4 it goes to (1,1) after the last row (row
            ' 4 for type 3, otherwise row 3), row 1 jumps to (3,1), row 2 to (3,3), and other rows
            ' go to column 1 of the next row.
            If Strings.Right(sender.name, 1) = 4 Then
                If Mid(sender.name, 7, 1) = IIf(TP = 3, 4, 3) Then
                    Pole(1, 1).Focus()
                Else
                    If Mid(sender.name, 7, 1) = 1 Then
                        Pole(3, 1).Focus()
                    Else
                        If Mid(sender.name, 7, 1) = 2 Then
                            Pole(3, 3).Focus()
                        Else
                            Pole(Mid(sender.name, 7, 1) + 1, 1).Focus()
                        End If
                    End If
                End If
                Exit Sub
            End If
            ' Row 3, column 2 wraps back to the start of row 2.
            If Strings.Right(sender.name, 1) = 2 And Mid(sender.name, 7, 1) = 3 Then
                Pole(2, 1).Focus()
                Exit Sub
            End If

            ' Default move: the next column in the same row, e.g. txtNgr12 focuses Pole(1, 3).
            Pole(Mid(sender.name, 7, 1), Strings.Right(sender.name, 1) + 1).Focus()
        Else
            'Управляє активацією підтвердження виходу (без змін поле - без запиту)
            poleChange = True
            FieldChanged = True
        End If
    End Sub
    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txN4.GotFocus, txN2.GotFocus, tHNY.GotFocus
        poleChange = False
        ' For years other than 2015 the field hint is rewritten from the 2%/4% wording to 3%/5%.
        ToolStripStatusLabel1.Text = IIf(YR <> 2015, Replace(Replace(sender.tag, "4%", "5%"), "2%", "3%"), sender.tag)
    End Sub
    Private Sub txt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Filler(sender, e)
    End Sub

    Private Sub Filler(ByVal sender As Object, ByVal e As System.EventArgs)
        ' poleChange is cleared on focus and set by any non-navigation key, so a field that was
        ' only visited is neither reformatted nor recalculated.
        If poleChange Then
            If sender.text <> "" And sender.text <> "-" Then sender.text = to_num(sender.text, 2)
            ' Changes in txtUgr43 and txtUgr44 are kept as typed; Itog would otherwise overwrite
            ' them.
            If sender.name <> "txtUgr43" And sender.name <> "txtUgr44" Then Itog()
        End If
    End Sub

    Private Sub Itog()
        Dim RS103 As Decimal = 0.03
        Dim RS104 As Decimal = 0.05
        If YR = 2015 Then
            RS103 = 0.02
            RS104 = 0.04
        End If
        ' Row 3 column 1 is the rate on row 1 column 1 plus double the rate on the sum of columns
        ' 2..4, each part rounded to 2 places. Example with a 3% rate: 1000 and 100 give 30.00 +
        ' 6.00 = 36.00.
        Pole(3, 1).Text = to_num(num(num(Pole(1, 1).Text, 2) * RS103, 2) + num((num(Pole(1, 2).Text, 2) + num(Pole(1, 3).Text, 2) + num(Pole(1, 4).Text, 2)) * RS103 * 2, 2), 2)
        Pole(3, 3).Text = to_num(num(num(Pole(2, 1).Text, 2) * RS104, 2) + num((num(Pole(2, 2).Text, 2) + num(Pole(2, 3).Text, 2) + num(Pole(2, 4).Text, 2)) * RS104 * 2, 2), 2)
        ' Tax due is the computed amount minus the amount carried over in column 2; txN4 does the
        ' same for the second rate with column 4.
        txN2.Text = to_num(num(Pole(3, 1).Text, 2) - num(Pole(3, 2).Text, 2), 2)
        txN4.Text = to_num(num(Pole(3, 3).Text, 2) - num(Pole(3, 4).Text, 2), 2)
        If TP = 3 Then
            Pole(4, 2).Text = to_num(num(txN2.Text, 2) + num(txN4.Text, 2), 2)
            ' Only an increase over the previously declared total in (4,1) produces an extra
            ' charge of 3% of the difference; otherwise both charge fields are zeroed.
            If num(Pole(4, 2).Text, 2) > num(Pole(4, 1).Text, 2) Then
                Pole(4, 3).Text = to_num((num(Pole(4, 2).Text, 2) - num(Pole(4, 1).Text, 2)) * 0.03, 2)
                If Pole(4, 4).Text <> "-" Then
                    ' The penalty is skipped when the field holds "-". Its start date is the first
                    ' day of the quarter's last month plus one month and 50 days; for MN = 1 that
                    ' is DateSerial(YR, 3, 1), then 1 April, then 21 May.
                    Pole(4, 4).Text = Penia(DateAdd(DateInterval.Day, 50, DateAdd(DateInterval.Month, 1, CDate(DateSerial(YR, MN * 3, 1)))), num(Pole(4, 2).Text, 2) - num(Pole(4, 1).Text, 2))
                End If
            Else
                Pole(4, 3).Text = to_num(0, 2)
                Pole(4, 4).Text = to_num(0, 2)
            End If
        End If

    End Sub

    Sub Loading()
        Dim rdrXX As System.Data.Common.DbDataRecord, i As Integer, ii As Integer
        On Error Resume Next
        'Від базової декларації
        comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
        ' The key is the first 18 characters of GUIDzv: "00", taxpayer, report code, declaration
        ' type, year and the two-digit previous quarter. Types 3, 2 and 1 are tried in that order,
        ' and the first that has rows wins.
        comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 3 & YR & Strings.Right("00" & MN - 1, 2))
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows = 0 Then
            readZvit.Close()
            comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 2 & YR & Strings.Right("00" & MN - 1, 2))
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows = 0 Then
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 1 & YR & Strings.Right("00" & MN - 1, 2))
                readZvit = comZvit.ExecuteReader
            End If
        End If
        If readZvit.HasRows Then
            For Each rdrXX In readZvit
                ' Rows saved per line (ROW = 3) hold the earlier computed amounts in p1 and p3. A
                ' single-row record (ROW = 0) holds the same grid cells (3,1) and (3,3) as p9 and
                ' p11. Either becomes this quarter's carried-over amounts.
                If rdrXX("ROW") = 3 Then
                    Pole(3, 2).Text = rdrXX("p1")
                    Pole(3, 4).Text = rdrXX("p3")
                Else
                    If rdrXX("ROW") = 0 Then
                        'Декларація була
                        Pole(3, 2).Text = rdrXX("p9")
                        Pole(3, 4).Text = rdrXX("p11")
                    End If
                End If
            Next
        End If
        readZvit.Close()

        'Поточна декларація
        comZvit = New OleDbCommand("SELECT * FROM ZV where GUIDzv=?;", dbZvit)
        comZvit.Parameters.AddWithValue("@guid", GUIDzv)
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            For Each rdrXX In readZvit
                If rdrXX("ROW") = 0 Then
                    For i = 1 To 16
                        ' A ROW = 0 record stores the grid row by row in p1..p16; for example p6
                        ' goes to (2,2) and p16 to (4,4).
                        Pole((i - 1) \ 4 + 1, (i - 1) Mod 4 + 1).Text = rdrXX("p" & i)
                    Next i
                Else
                    For ii = 1 To 4
                        ' Any other ROW value names one grid row, with its four cells in p1..p4.
                        Pole(rdrXX("ROW"), ii).Text = rdrXX("p" & ii)
                    Next ii
                End If
            Next
        Else
            ' With no saved data for this GUIDzv, types 2 and 3 start from the same quarter's
            ' latest stored declaration, searched as type 3, 2, then 1.
            If TP = 2 Or TP = 3 Then
                readZvit.Close()
                comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 3 & YR & Strings.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows = 0 Then
                    readZvit.Close()
                    comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 2 & YR & Strings.Right("00" & MN, 2))
                    readZvit = comZvit.ExecuteReader
                    If readZvit.HasRows = 0 Then
                        readZvit.Close()
                        comZvit = New OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                        comZvit.Parameters.AddWithValue("@key", "00" & TN & ZV & 1 & YR & Strings.Right("00" & MN, 2))
                        readZvit = comZvit.ExecuteReader
                    End If
                End If
                If readZvit.HasRows Then
                    For Each rdrXX In readZvit
                        If rdrXX("ROW") = 0 Then
                            For i = 1 To 16
                                Pole((i - 1) \ 4 + 1, (i - 1) Mod 4 + 1).Text = rdrXX("p" & i)
                            Next i
                        Else
                            For ii = 1 To 4
                                Pole(rdrXX("ROW"), ii).Text = rdrXX("p" & ii)
                            Next ii
                        End If
                    Next
                End If
                If TP = 3 Then
                    ' For type 3, the total declared in the loaded declaration (both rates, due
                    ' minus carried over) becomes the baseline that Itog compares against.
                    Pole(4, 1).Text = to_num(num(Pole(3, 1).Text, 2) - num(Pole(3, 2).Text, 2) + num(Pole(3, 3).Text, 2) - num(Pole(3, 4).Text, 2), 2)
                End If
            End If
        End If
        readZvit.Close()
        ' Recalculating after loading keeps computed cells consistent even if the stored values
        ' were stale.
        Itog()
        tHNY.Text = MN

    End Sub
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i As Integer, ii As Integer
        Dim UpdCom As OleDbCommand
        UpdCom = New OleDbCommand
        UpdCom.Connection = dbZvit

        UpdCom.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"
        UpdCom.Parameters.AddWithValue("@guid", GUIDzv)
        UpdCom.ExecuteNonQuery()
        UpdCom.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
        UpdCom.ExecuteNonQuery()
        ' A user save moves the counter to the next number, wrapping from 99 back to 1. The GUID
        ' suffix is then rebuilt from it, so each save writes under a new key after the old one is
        ' deleted.
        If Not FromForm Then CN = IIf(CN = 99, 1, CN + 1)
        GUIDzv = Strings.Left(GUIDzv, 18) & Strings.Right("00" & CN, 2)
        UpdCom.Parameters.Clear()
        ' The period column stores the quarter for MN below 5, otherwise the current month plus
        ' 10. DReg is written as a #MM/dd/yyyy# date literal.
        UpdCom.CommandText = "INSERT INTO ZVREG VALUES (?," & ZV & "," & TP & "," & IIf(MN < 5, MN, Month(Now) + 10) & "," & YR & "," & CN & ",'',?,'',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        UpdCom.Parameters.AddWithValue("@tin", TN)
        UpdCom.Parameters.AddWithValue("@guid", GUIDzv)
        UpdCom.ExecuteNonQuery()
        UpdCom.Parameters.Clear()
        ' The row is written with ROW = 0, the single-row form that Loading reads back into the 16
        ' cells.
        UpdCom.CommandText = "INSERT INTO ZV VALUES (?," & 0 & ""
        UpdCom.Parameters.AddWithValue("@guid", GUIDzv)
        For i = 1 To 4
            For ii = 1 To 4
                If IsNothing(Pole(i, ii)) Then
                    ' The first cell opens its quote with ",'" and each later cell closes the
                    ' previous one with "','". Missing controls still write an empty value, so the
                    ' column count stays fixed.
                    UpdCom.CommandText = UpdCom.CommandText & IIf(i * ii = 1, ",'", "','")
                Else
                    UpdCom.CommandText = UpdCom.CommandText & IIf(i * ii = 1, ",'", "','") & Quot(Pole(i, ii).Text)
                End If
            Next
        Next
        ' Fourteen more empty values fill p17..p30, and the closing "')" ends p30.
        For ii = 17 To 30
            UpdCom.CommandText = UpdCom.CommandText & "','"
        Next
        UpdCom.CommandText = UpdCom.CommandText & "')"
        UpdCom.ExecuteNonQuery()
        FieldChanged = False
        If Not FromForm Then mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
    End Sub


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Antw As Integer = 1
        ' Without changes Antw stays 1 and the form closes without saving. Result 2 saves first,
        ' and any other result keeps the form open.
        If FieldChanged = True Then Antw = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If Antw = 2 Then
            FieldSave()
            Me.Dispose()
        End If
        If Antw = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub

    Private Sub mnuExp2Flash_Click()
        ' The XML file name joins cDPI, the taxpayer number padded to 10 digits, FJ, "01035", the
        ' counter padded to 9 digits, the quarter's last month (MN * 3) and the year.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & FJ & "01035*" & CN.ToString("000000000") & "*" & (MN * 3).ToString("00") & _
                YR & cDPI & ".xml"
        ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim tPath As String = Application.StartupPath & "\output"

        formFile(False)
        ' An empty quarter field is the signal to stop before printing.
        If tHNY.Text = "" Then Exit Sub

        ' Characters 15 to 22 of FileN select the .fo template in the fop folder, and the same
        ' text is passed to PrnZvit.
        Dim rCmd As String = cmdJ & " -xml """ & tPath & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo"" -pdf """ & tPath & "\" & FileN & ".pdf"""
        PrnZvit(rCmd, FileN, Mid(FileN, 15, 8))

    End Sub

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' The position is stored only while the user drags with the left button, so programmatic
        ' moves don't change it.
        If MouseButtons = System.Windows.Forms.MouseButtons.Left Then
            LT = Me.Location
        End If
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation puts the form back at the shared position LT.
        Location = LT
    End Sub
End Class
