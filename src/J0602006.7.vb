' Imports an XML file into the form's grid array Pole and also handles a few small menu and button
' events. The import clears the current Zem block of Pole and reads the file line by line, turning
' each ROWNUM element into a row and column and storing its text there, reformatted by the file's
' PERIOD_YEAR. After loading it calls Itog, sets FieldChanged and redisplays the first panel. The
' last two handlers only forward to parameterless methods.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    Private Sub mnuImpXML_Click(sender As System.Object, e As System.EventArgs) Handles mnuImpXml.Click
        Dim Fname, Ffile As String
        Dim s As String
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        Fname = OpenFileDialog1.SafeFileName
        Ffile = OpenFileDialog1.FileName
        ' Cutting the file name off the full path leaves only the folder part.
        Ffile = Microsoft.VisualBasic.Left(Ffile, Len(Ffile) - Len(Fname))
        Dim i, j, rejub As Integer
        i = 0
        Dim sf, ss As String
        ' Only files ending in "xml" whose upper-cased name contains FJ followed by "06020" are
        ' loaded; any other choice does nothing.
        If LCase(Microsoft.VisualBasic.Right(Fname, 3)) = "xml" And InStr(UCase(Fname), FJ + "06020") > 0 Then
            Using sr As New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.GetEncoding(1251))
                s = sr.ReadLine

                ' Each Zem owns a block of 1500 rows starting at Zem*1500+1, shown 15 rows per
                ' panel; e.g. Zem=1 with pans=2 clears rows 1501 to 1530.
                For i = Zem * 1500 + 1 To Zem * 1500 + pans(Zem) * 15
                    For j = 1 To 15
                        Pole(i, j) = ""
                    Next
                Next
                pans(Zem) = 1
                Dim is1, n, rf As Integer
                is1 = 0 : i = 0 : rf = 0
                Dim si As String = ""

                Do Until s Is Nothing
                    If InStr(s, "HPO") > 0 Then cmbZem.SelectedIndex = 1
                    If InStr(s, "HPZ") > 0 Then cmbZem.SelectedIndex = 0
                    '===================================================================

                    If InStr(s, "<PERIOD_YEAR>") > 0 Then
                        ' rf stays 0 until PERIOD_YEAR is read, so lines before it are treated as
                        ' 2017 or earlier.
                        rf = Mid(s, InStr(s, ">") + 1, InStr(s, "</") - InStr(s, ">") - 1)
                    End If
                    If InStr(s, "HKOATUU") > 0 Then
                        txtKOATUU.Text = Mid(s, InStr(s, ">") + 1, InStr(s, "</") - InStr(s, ">") - 1)
                    End If
                    If InStr(s, "ROWNUM") > 0 And InStr(s, "xsi:nil") = 0 Then
                        ' When the two characters after "<"+1 change, a new section starts and its
                        ' row numbers continue after the last row; e.g. last i=5, then ROWNUM="1"
                        ' gives i=6.
                        If si <> Mid(s, InStr(s, "<") + 2, 2) Then
                            is1 = i : si = Mid(s, InStr(s, "<") + 2, 2)
                        End If
                        i = CDec(is1) + num(Replace(Replace(Mid(s, InStr(s, "=") + 1, IIf(InStr(s, "xsi") > 0, InStr(s, "xsi"), InStr(s, ">")) - InStr(s, "=") - 1), """", ""), "'", ""), 0)
                        If pans(Zem) = 0 Then LoadPanel()
                        ' Panels grow to hold row i: i=16 gives (15)\15+1 = 2 panels.
                        If pans(Zem) < (i - 1) \ 15 + 1 Then pans(Zem) = (i - 1) \ 15 + 1
                        Application.DoEvents()
                        n = num(Replace(Replace(Mid(s, InStr(s, "<") + 9, 2), "D", ""), "S", ""), 0) - 1

                        ' For years up to 2017 columns above 7 shift up by one; then any column of
                        ' 12 or more drops by one, e.g. n=11 in 2016 becomes 12 and then 11 again.
                        If n > 7 And rf <= 2017 Then n = n + 1
                        If n >= 12 Then n = n - 1
                        If InStr(s, "xsi:nil") = 0 Then
                            If InStr(s, "XXXXG" & n + 1 & "D") > 0 Then
                                sf = Mid(s, InStr(s, ">") + 1, InStr(s, "</") - InStr(s, ">") - 1)
                                If sf <> "" Then
                                    ' Up to 2017 "052016" becomes "05.2016"; later "15032019" is
                                    ' read as day, month, year and becomes "15.03.2019".
                                    Pole(Zem * 1500 + i, n) = If(rf <= 2017, Mid(sf, 1, 2) & "." & Mid(sf, 3, 4), DateSerial(Mid(sf, 5, 4), Mid(sf, 3, 2), Mid(sf, 1, 2)).ToString("dd.MM.yyyy"))
                                End If
                            Else
                                Pole(Zem * 1500 + i, n) = Mid(s, InStr(s, ">") + 1, InStr(s, "</") - InStr(s, ">") - 1)
                            End If
                            If n = 7 Then Pole(Zem * 1500 + i, n) = num(Pole(Zem * 1500 + i, n), 4)
                            If n > 7 And n <> 12 Then Pole(Zem * 1500 + i, n) = num(Pole(Zem * 1500 + i, n), 2)
                        End If
                    End If

                    ' ReadLine returns Nothing at the end of the stream, which ends the loop.
                    s = sr.ReadLine()
                Loop
                Itog("")
                FieldChanged = True
                ShowPanel(1, 1, 1)
                ' The count shown is the last row index i, not the number of lines read.
                mBox("Завантаження завершено.. рядків " & i, 1, 0, "OK", "", "", "", 0)
            End Using
        End If
    End Sub
    Private Sub btnDopovn_ButtonClick(sender As System.Object, e As System.EventArgs) Handles btnDopovn.ButtonClick
        Dim s As String
        ' Dopovnenna is replaced only when StrPtr of the reply differs from this stored value.
        intInputBoxCancel = StrPtr(String.Empty)
        s = InputBox("Зміст доповнення:", , Dopovnenna)
        If StrPtr(s) <> intInputBoxCancel Then Dopovnenna = s
    End Sub

    ''' <summary>
    ''' These handlers forward to parameterless methods so the same logic can also be called without
    ''' event arguments.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChangedHandler(ByVal sender As Object, ByVal e As EventArgs) Handles cmbType.SelectedIndexChanged
        cmbType_SelectedIndexChanged()
    End Sub

    Private Sub mnuExp2Flash_ClickHandler(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExp2Flash.Click
        mnuExp2Flash_Click()
    End Sub
End Class
