' Loads, recalculates, saves and prints a report whose cells are the text controls in the Pole
' grid, indexed by row and column. Loading reads mzp, the stored cell texts for GUIDzv (or a
' matching earlier record) and a cEN sum, then calls Itog. Itog derives rows 5, 0 and 90 from the
' entered rows and, when TP = 3, row 21. FieldSave rewrites rows 0 to 21 under a GUIDzv whose last
' two characters are a new CN.
Imports System.Data.Common

Partial Public Class J01001
    Inherits System.Windows.Forms.Form

#Region " Процедура для підрахунку Разом "
    Private Sub Itog()
        ' A failing statement, such as a conversion of non-numeric text, is skipped. That cell
        ' keeps its old text and the remaining calculations still run.
        On Error Resume Next

        Dim I, k As Integer
        ' Rows 1 to 4: column 6 is column 2 minus columns 3, 4 and 5; 1000, 100, 50 and 0 give
        ' 850.
        For I = 1 To 4
            Pole(I, 6).Text = Pole(I, 2).Text
            For k = 3 To 5
                Pole(I, 6).Text = to_num(num(Pole(I, 6).Text, 2) - num(Pole(I, k).Text, 2), 2)
            Next
        Next

        ' Row 5 totals rows 1 to 4 for columns 2 to 6, so it must follow the loop above.
        For k = 2 To 6
            Pole(5, k).Text = to_num(num(Pole(1, k).Text, 2) + num(Pole(2, k).Text, 2) + num(Pole(3, k).Text, 2) + num(Pole(4, k).Text, 2), 2)
        Next
        ' Divisor Pole(0,1) is set by Loading to MN*3; 60000 over 6 gives 10000.
        Pole(0, 2).Text = to_num(num(Pole(5, 6).Text, 2) / num(Pole(0, 1).Text, 2), 2) 'обчислюється комп 
        If YR > 2015 Then
            Pole(0, 3).Text = to_num(num(Pole(0, 2).Text, 2) * 0.18D * Pole(0, 1).Text, 2) 'визначення середньої заробітної плати
        Else
            If Pole(0, 2).Text > mzp * 10 Then
                ' The part up to mzp*10 takes 0.15 and the excess takes 0.17 before 2015 or 0.2 in
                ' 2015, all times Pole(0,1). With mzp*10 = 10000, 12000 in 2014 and Pole(0,1) = 3
                ' this gives (1500 + 340) * 3 = 5520.
                Pole(0, 3).Text = to_num((mzp * 10 * 0.15D + (num(Pole(0, 2).Text, 2) - mzp * 10) * IIf(YR < 2015, 0.17D, 0.2D)) * Pole(0, 1).Text, 2)
            Else
                Pole(0, 3).Text = to_num(num(Pole(0, 2).Text, 2) * 0.15D * Pole(0, 1).Text, 2)
            End If 'визначення середньої заробітної плати
        End If
        Pole(0, 5).Text = to_num(num(Pole(0, 3).Text, 2) - num(Pole(0, 4).Text, 2), 2)
        Pole(0, 6).Text = to_num(num(Pole(5, 6).Text, 2) * 0.015D, 2) 'ціа строка по стовбцю 7
        ' Column 7 keeps a value only when MN = 4 and it is not "-". Otherwise it is reset to "-",
        ' which also replaces a value set by btnCalcAvans.
        If MN = 4 And Pole(0, 7).Text <> "-" Then
            Pole(0, 7).Text = to_num(Pole(0, 7).Text, 2)
        Else
            Pole(0, 7).Text = "-"
        End If


        ' Row 90 columns 1 to 4 get the sums of rows 16 to 20 over columns 2 to 5. Each is cleared
        ' first because the inner loop adds onto it, so repeated calls do not accumulate.
        For k = 2 To 5
            Pole(90, k - 1).Text = ""
            For I = 16 To 20
                Pole(90, k - 1).Text = to_num(num(Pole(90, k - 1).Text, 2) + num(Pole(I, k).Text, 2), 2)
            Next
        Next
        Pole(90, 5).Text = to_num(num(Pole(90, 3).Text, 2) + num(Pole(0, 5).Text, 2), 2)
        Pole(90, 6).Text = to_num(num(Pole(90, 4).Text, 2) + num(Pole(0, 6).Text, 2), 2)

        If TP = 3 Then
            ' The reference date is the 19th of month MN*3+2 in YR, so MN = 1 gives 19 May. MN = 4
            ' uses month 2 of YR+1. Its yyyyMMdd text is passed to stav_NBU.
            Dim dt As Date = DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19)
            StavNBU = stav_NBU(dt.ToString("yyyyMMdd"))
            ' Only the excess of row 90 over the row-21 base counts: 0.03 of it goes in column 2.
            ' Column 3 gets excess times days times 1.2 times StavNBU/100/365, so 1000 over 30
            ' days at StavNBU 10 gives 9.86. Days run from the reference date to Form2.DTPicker,
            ' so an earlier picker date gives a negative day count.
            If num(Pole(90, 5).Text, 2) > num(Pole(21, 1).Text, 2) Then
                Pole(21, 2).Text = to_num((num(Pole(90, 5).Text, 2) - num(Pole(21, 1).Text, 2)) * 0.03, 2)
                Pole(21, 3).Text = to_num((num(Pole(90, 5).Text, 2) - num(Pole(21, 1).Text, 2)) * DateDiff(DateInterval.Day, DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), CDate(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) * 1.2 * StavNBU / 100 / 365, 2)
            Else
                Pole(21, 2).Text = to_num(0, 2)
                Pole(21, 3).Text = to_num(0, 2)
            End If

            If num(Pole(90, 6).Text, 2) > num(Pole(21, 4).Text, 2) Then
                Pole(21, 5).Text = to_num((num(Pole(90, 6).Text, 2) - num(Pole(21, 4).Text, 2)) * 0.03, 2)
                Pole(21, 6).Text = to_num((num(Pole(90, 6).Text, 2) - num(Pole(21, 4).Text, 2)) * DateDiff(DateInterval.Day, DateSerial(IIf(MN = 4, YR + 1, YR), IIf(MN = 4, 0, MN) * 3 + 2, 19), CDate(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))) * 1.2 * StavNBU / 100 / 365, 2)
            Else
                Pole(21, 5).Text = to_num(0, 2)
                Pole(21, 6).Text = to_num(0, 2)
            End If
        End If
    End Sub
#End Region
    Private Sub btnCalcAvans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcAvans.Click
        Pole(0, 7).Text = to_num(num(Pole(0, 3).Text, 2) / 4, 2)
    End Sub
    Private Sub btnCalcAvans_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcAvans.MouseHover
        ToolStripStatusLabel1.ForeColor = Color.Blue
        ToolStripStatusLabel1.Text = "Розрахувати авансові платежі на наступний рік"
    End Sub
    Private Sub btnCalcAvans_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalcAvans.MouseLeave
        ToolStripStatusLabel1.Text = ""
    End Sub
#Region " Процедура для загрузки таблицы "
    Public Sub Loading()
        ' Вытаскиваем данные для первой таблицы из файла Cпр
        On Error Resume Next

        ' Itog divides by this cell, so it is set before any Itog call.
        Pole(0, 1).Text = MN * 3       'Кількість місяців у півріччі

        ' Вытаскиваем данные для третей таблицы из файла Cпр
        On Error Resume Next
        ' If several rows match, the last one read sets mzp; with none, mzp keeps its earlier
        ' value.
        comZvit = New OleDb.OleDbCommand("SELECT * FROM MINZP where MN=1 and YR=" & YR & ";", dbSpr)
        readZvit = comZvit.ExecuteReader
        For Each ITog1 As DbDataRecord In readZvit
            mzp = to_num(ITog1.Item("ZN"), 2)
        Next
        readZvit.Close()

        ' A non-empty Pole(1,1) later makes Button3 print a second document from FileND.
        If (cOPF = 910 Or cOPF = 94) Or cOPF = 81 Then
            Pole(1, 1).Text = cKVED  ' с 21 по 24 приложение 14
        End If

        comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where GUIDzv=?;", dbZvit)
        comZvit.Parameters.AddWithValue("?", GUIDzv)
        readZvit = comZvit.ExecuteReader

        ' Each record gives its grid row in ROW and the texts of columns 1 to 7 in p1 to p7, then
        ' Errors is called with ROW*10+1.
        If readZvit.HasRows Then
            For Each z As DbDataRecord In readZvit
                For K = 1 To 7
                    Pole(z.Item("ROW"), K).Text = z.Item("p" & K)
                Next
                Errors(z.Item("ROW") * 10 + 1)
            Next
        Else
            readZvit.Close()
            ' With nothing stored under GUIDzv, values come from a record whose key starts with
            ' TN, ZV, "1", YR and two-digit MN (3 gives "03"). They reach the current GUIDzv only
            ' when FieldSave runs.
            If TP = 2 Then
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("?", TN & ZV & "1" & YR & Strings.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows Then
                    For Each z As DbDataRecord In readZvit
                        For K = 1 To 7
                            Pole(z.Item("ROW"), K).Text = z.Item("p" & K)
                        Next
                        Errors(z.Item("ROW") * 10 + 1)
                    Next
                End If
            ElseIf TP = 3 Then
                ' For TP = 3 the prefix with "2" is tried first, then the one with "1".
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("?", TN & ZV & "2" & YR & Strings.Right("00" & MN, 2))
                readZvit = comZvit.ExecuteReader
                If readZvit.HasRows = False Then
                    readZvit.Close()
                    comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                    comZvit.Parameters.AddWithValue("?", TN & ZV & "1" & YR & Strings.Right("00" & MN, 2))
                    readZvit = comZvit.ExecuteReader
                End If
                If readZvit.HasRows Then
                    For Each z As DbDataRecord In readZvit
                        For K = 1 To 7
                            Pole(z.Item("ROW"), K).Text = z.Item("p" & K)
                        Next
                        Errors(z.Item("ROW") * 10 + 1)
                    Next
                End If
            End If
        End If
        ' The first Itog fills row 90. For TP = 3 with empty bases, it seeds row 21 columns 1 and
        ' 4, and the second Itog then finds no excess, so columns 2, 3, 5 and 6 become zero.
        Itog()
        If TP = 3 And Pole(21, 1).Text = "" And Pole(21, 4).Text = "" Then
            Pole(21, 1).Text = Pole(90, 5).Text
            Pole(21, 4).Text = Pole(90, 6).Text
        End If
        Itog()
        readZvit.Close()
        For I = 4 To 1 Step -1
            comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
            comZvit.Parameters.AddWithValue("?", TN & "32" & YR & Strings.Right("00" & I, 2))
            readZvit = comZvit.ExecuteReader

            If readZvit.HasRows = False Then
                readZvit.Close()
                comZvit = New OleDb.OleDbCommand("SELECT * FROM ZV where left(GUIDzv,18)=?;", dbZvit)
                comZvit.Parameters.AddWithValue("?", TN & "31" & YR & Strings.Right("00" & I, 2))
                readZvit = comZvit.ExecuteReader
            End If

            If readZvit.HasRows Then
                For Each z As DbDataRecord In readZvit
                    If z.Item("ROW") = 4 Then cEN += num(z.Item("p2"), 2) + num(z.Item("p4"), 2)
                    If z.Item("ROW") = 9 Then cEN += num(z.Item("p2"), 2)
                Next
                Exit For
            End If
            readZvit.Close()
        Next
        ' Exit For skips the Close inside the loop, so the reader is closed here.
        readZvit.Close()
    End Sub
#End Region
#Region " Процедура сохранения формы "
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Dim i, j As Integer
        Dim command As New OleDb.OleDbCommand()                                                             'створюємо новий обєкт класу OleDbCommand
        command.Connection = dbZvit
        ' Both deletes use the old GUIDzv; the one parameter serves the second delete because
        ' Parameters is cleared only afterwards.
        command.CommandText = "DELETE FROM ZV WHERE GUIDzv=?"                                    'Видаляємо старі дані з таблиці
        command.Parameters.AddWithValue("?", GUIDzv)
        command.ExecuteNonQuery()
        command.CommandText = "DELETE FROM ZVREG WHERE GUIDzv=?"
        command.ExecuteNonQuery()
        ' A button save bumps CN, wrapping 99 to 1; FromForm = True keeps CN.
        If FromForm = False Then CN = IIf(CN = 99, 1, CN + 1)

        ' Keeping the first 18 characters lets Loading's prefix searches still match; CN = 7 gives
        ' the suffix "07".
        GUIDzv = Strings.Left(GUIDzv, 18) & Strings.Right("00" & CN, 2)

        command.Parameters.Clear()
        ' Dots in the format are literal, so replacing them yields an Access #MM/dd/yyyy# literal
        ' whatever the culture's date separator.
        command.CommandText = "INSERT INTO ZVREG VALUES (?," & ZV & "," & TP & "," & MN & "," & YR & "," & CN & ",'',?,'',#" & DReg.ToString("MM.dd.yyyy").Replace(".", "/") & "#)"
        command.Parameters.AddWithValue("?", TN)
        command.Parameters.AddWithValue("?", GUIDzv)
        command.ExecuteNonQuery()
        ' Rows 0 to 21 are stored with 30 cells each, cut to 50 characters, using empty text where
        ' no control exists. Row 90 is not stored; Itog rebuilds it.
        For i = 0 To 21
            command.Parameters.Clear()
            command.CommandText = "INSERT INTO ZV VALUES (?," & i
            command.Parameters.AddWithValue("?", GUIDzv)
            For j = 1 To 30
                command.CommandText = command.CommandText & ",?"
                If IsNothing(Pole(i, j)) = True Then
                    command.Parameters.AddWithValue("?", "")
                Else
                    command.Parameters.AddWithValue("?", Mid(Pole(i, j).Text, 1, 50))
                End If
            Next
            command.CommandText = command.CommandText & ")"
            command.ExecuteNonQuery()
        Next
        FieldChanged = False
        If FromForm = False Then
            mBox("Дані збережено успішно...", 1, 0, "ОК", "", "", "", 0)
        End If
    End Sub
#End Region
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FieldSave()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim R As Integer = 1
        ' R starts at 1, so an unchanged form just closes. An answer of 2 saves and closes, 1
        ' discards changes, and any other value keeps the form open.
        If FieldChanged = True Then R = mBox("Документ було змінено. Зберегти зміни?", 3, 2, "Відміна", "Ні", "Так", "", 1)
        If R = 2 Then
            FieldSave()
            Me.Dispose()
        End If
        If R = 1 Then
            FieldChanged = False
            Me.Dispose()
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        formFile(True)
    End Sub
    Private Sub mnuExp2Flash_Click()
        ' CN is written as nine digits, so 5 becomes 000000005, and TN is zero-padded to 10
        ' characters.
        FileN = (cDPI) & Strings.Right("0000000000" & TN, 10) & FJ & "01*" & TP & CN.ToString("000000000") & "*" & YR & cDPI & ".xml"
        ExpFlash(FileN)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Printing - print click
        Dim sCmd As String
        Dim Str As String

        Str = Application.StartupPath & "\output"

        formFile(False)

        ' The .fo template name is characters 15 to 22 of FileN, read after formFile runs.
        sCmd = cmdJ & " -xml """ & Str & "\" & FileN & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileN, 15, 8) & ".fo"" -pdf """ & Str & "\" & FileN & ".pdf"""
        PrnZvit(sCmd, FileN, Mid(FileN, 15, 8))

        If Pole(1, 1).Text <> "" Then
            sCmd = cmdJ & " -xml """ & Str & "\" & FileND & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(FileND, 15, 8) & ".fo"" -pdf """ & Str & "\" & FileND & ".pdf"""
            PrnZvit(sCmd, FileND, Mid(FileND, 15, 8))
        End If
    End Sub
    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Only moves made with the left button held are recorded in LT, which Activated restores.
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then LT = Location
    End Sub
    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Location = LT
    End Sub

    Private Sub cmbTabl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTabl.SelectedIndexChanged
        ' Gr0 and Gr9 change only for indexes 0 and 3 and otherwise keep their previous
        ' visibility.
        For I = 1 To 4
            Me.Controls("Gr" & I).Visible = False
        Next
        Me.Controls("Gr" & (cmbTabl.SelectedIndex + 1)).Visible = True
        If cmbTabl.SelectedIndex = 0 Then Me.Controls("Gr0").Visible = True : Me.Controls("Gr9").Visible = False
        If cmbTabl.SelectedIndex = 3 Then Me.Controls("Gr9").Visible = True : Me.Controls("Gr0").Visible = False
        ' Focus goes to row index*5+1; index 3 lands on row 16, the first row summed into row 90.
        Pole(cmbTabl.SelectedIndex * 5 + 1, 1).Focus()
    End Sub
End Class
