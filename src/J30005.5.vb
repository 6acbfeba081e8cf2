' Builds and prints the appendix 5 report output and manages the date-period checkboxes on this
' form. The F10 button runs check60let, calls formFile52018, then passes every matching XML in the
' output folder to PrnZvit together with an XSL-FO template chosen from the file name. check60let
' warns when the person looks to be past the age limit, worked out from TN, or when table r21esv
' flags invalidity or age pension. The checkbox handlers fill paired date fields Pole(6, n) with
' year bounds or adjacent days, set poleChange and call Filler. The window position is kept in LT.
Partial Public Class J30005
    Inherits System.Windows.Forms.Form

#Region " НАТИСТАНИЕ КНОПКИ  - F10 - ВИВОД В     "
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        check60let()
        Dim iDir As String = Application.StartupPath & "\output"
        Call formFile52018(False)

        Dim TemP As String
        ' Dir is queried again on each pass, so the loop keeps going until no file matching TN and
        ' cDoc is left in the output folder.
        While Dir(iDir & "\*" & TN & cDoc & "*.xml") <> ""
            TemP = Dir(iDir & "\*" & TN & cDoc & "*.xml")
            ' The first 43 characters of the found name are the base name for both the .xml input
            ' and the .pdf output. Characters 15 to 22 pick the .fo template in the fop folder.
            Call PrnZvit(cmdJ & " -xml """ & iDir & "\" & Strings.Left(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 43) & ".xml"" -xsl """ & Application.StartupPath & "\fop\" & Mid(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 15, 8) & ".fo"" -pdf """ & iDir & "\" & Strings.Left(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 43) & ".pdf""", Strings.Left(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 43), Mid(Dir(iDir & "\*" & TN & cDoc & "*.xml"), 15, 8))
        End While
    End Sub
#End Region
#Region " КНОПКА  - 'ФАЙЛ ДЛЯ ЗВ''ЯЗКУ З ДПІ'    "

    Private Sub mnuExp2Flash_Click(ByRef Dod As Byte)
        ' TN is left-padded with zeros to 10 characters and CN to 9, so TN "123" becomes
        ' "0000000123". The asterisks in "F30*5*" make the name a wildcard pattern.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & "F30*5*" & 1 & Strings.Right("000000000" & CN, 9) & "512" & YR & cDPI & ".xml"
        Call ExpFlash(FileN)
    End Sub
#End Region

    Private Sub ME_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' The position is stored only while the left button is held, so only user drags are
        ' remembered and ME_Activated can restore them.
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            LT = Me.Location
        End If
    End Sub

    Private Sub ME_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Location = LT
    End Sub
    Private Function check60let(Optional ByVal msg As Boolean = True) As Boolean
        ' The result starts as False and becomes True when any check below matches. Passing msg =
        ' False runs the checks without showing message boxes.
        check60let = False
        'проверка на право сдавать 5 додаток
        If IsNumeric(Mid(TN, 1, 2)) Then
            ' The first five digits of TN are treated as a day count from 31 Dec 1899. For
            ' example, 25000 gives a date in 1968, and with YR 2030 the difference is 62. The
            ' limit is 58 when the ninth digit is even and 60 otherwise.
            If YR - Year(DateAdd(DateInterval.Day, CDbl(CDec(Mid(TN, 1, 5))), DateSerial(1899, 12, 31))) > IIf(CDec(Mid(TN, 9, 1)) Mod 2 = 0, 58, 60) Then
                If msg Then mBox("Пенсіонери за віком не сплачують ЄСВ за себе та не подають додаток 5." & vbCrLf & "Перевірте необхідність подання звіту.", 1, 0, "ОК", "ОК", "", "", 2)
                check60let = True
            End If
        End If
        ' The registry lookup runs only when FZVIT is False.
        If Not FZVIT Then
            Try
                comRee = New OleDb.OleDbCommand("SELECT * FROM r21esv WHERE TIN=?", dbRee)
                comRee.Parameters.AddWithValue("@TIN", TN)
                readRee = comRee.ExecuteReader
                ' Only the first row is read, and only when the reader has rows and more than six
                ' columns.
                If readRee.HasRows And readRee.FieldCount > 6 Then
                    readRee.Read()
                    If Not IsDBNull(readRee.Item("IS_INVALID")) AndAlso readRee.Item("IS_INVALID") = 1 Then
                        If msg Then mBox("Особа отримує допомогу по інвалідності з " & readRee.Item("DATE_PENS_INVALID") & vbNewLine & "Підтвердження ПФУ " & If(IsDate(readRee.Item("DATE_POV_PENS_INVALID")), readRee.Item("DATE_POV_PENS_INVALID"), "відсутнє") & vbNewLine & "Перевірте необхідність подання звіту.", 1, 0, "ОК", "ОК", "", "", 2)
                        check60let = True
                    End If
                    ' This check is independent of the invalidity flag, so both messages can
                    ' appear and either one sets the result.
                    If Not IsDBNull(readRee.Item("IS_PENSIONER_AGE")) AndAlso readRee.Item("IS_PENSIONER_AGE") = 1 Then
                        If msg Then mBox("Особа є пенсіонером за віком з " & readRee.Item("DATE_PENS_INVALID") & vbNewLine & "Підтвердження ПФУ " & If(IsDate(readRee.Item("DATE_POV_PENS_INVALID")), readRee.Item("DATE_POV_PENS_INVALID"), "відсутнє") & vbNewLine & "Перевірте необхідність подання звіту.", 1, 0, "ОК", "ОК", "", "", 2)
                        check60let = True
                    End If
                End If
                readRee.Close()
            Catch ex As Exception
            End Try
        End If
    End Function

#Region " ВИБОР СПИСКА ОСОБЛИВИХ УМОВ ПРАЦІ           "
    ''' <summary>
    ''' Only ch05 is never disabled here. When cOPF is 910 or 81, ch01 and ch02 drive fields 1–4 and
    ''' 17–18. Otherwise ch03 and ch04 drive fields 5–8.
    ''' </summary>
    Private Sub ch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch01.CheckedChanged, ch02.CheckedChanged, ch03.CheckedChanged, ch04.CheckedChanged, ch05.CheckedChanged
        ch01.Enabled = False : ch02.Enabled = False : ch03.Enabled = False : ch04.Enabled = False
        If cOPF = 910 Or cOPF = 81 Then
            ch01.Enabled = True : ch02.Enabled = True
            Pole(6, 1).Enabled = ch01.Checked
            Pole(6, 2).Enabled = ch01.Checked
            Pole(6, 3).Enabled = ch02.Checked
            Pole(6, 4).Enabled = ch02.Checked

            Pole(6, 17).Enabled = ch01.Checked
            Pole(6, 18).Enabled = ch01.Checked
        Else
            ch03.Enabled = True : ch04.Enabled = True

            Pole(6, 5).Enabled = ch03.Checked
            Pole(6, 6).Enabled = ch03.Checked
            Pole(6, 7).Enabled = ch04.Checked
            Pole(6, 8).Enabled = ch04.Checked
        End If
        Pole(6, 9).Enabled = ch05.Checked
        If ch05.Checked Then
            ' An existing date in field 9 is kept. Today's date is filled in only when the field
            ' is empty.
            If Pole(6, 9).Text = "" Then Pole(6, 9).Text = Today
        Else
            Pole(6, 9).Text = ""
        End If
        Dim I As Integer
        ' Error checks 101 to 112 are rerun so that enabling or disabling fields updates their
        ' validation.
        For I = 1 To 12
            Call Errors(100 + I)
        Next
    End Sub
#End Region
#Region " НАТИСТАНИЕ НА ГАЛКУ -  ПРИЙНЯТО В ООСІБ ...  "
    ''' <summary>
    ''' Fills fields 1–2 with the part of year YR not covered by fields 3–4. For example, with YR
    ''' 2024 and field 3 = 2024-05-01, fields 1–2 become 2024-01-01 to 2024-04-30.
    ''' </summary>
    Private Sub ch1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch01.Click
        If sender.checked Then
            If Not Pole(6, 3).Text = "" AndAlso Not CDate(Pole(6, 3).Text) = DateSerial(YR, 1, 1) Then
                Pole(6, 1).Text = DateSerial(YR, 1, 1)
                Pole(6, 2).Text = DateAdd(DateInterval.Day, -1, CDate(Pole(6, 3).Text))
            ElseIf Not Pole(6, 4).Text = "" AndAlso Not CDate(Pole(6, 4).Text) = DateSerial(YR, 12, 31) Then
                Pole(6, 1).Text = DateAdd(DateInterval.Day, 1, CDate(Pole(6, 4).Text))
                Pole(6, 2).Text = DateSerial(YR, 12, 31)
            Else
                Pole(6, 1).Text = DateSerial(YR, 1, 1)
                Pole(6, 2).Text = DateSerial(YR, 12, 31)
            End If
            ' When the period in fields 3–4 ends before year end and fields 1–2 end the day before
            ' it, fields 17–18 take the rest of the year. For example, field 4 = 2024-08-31 gives
            ' 2024-09-01 to 2024-12-31.
            If Not Pole(6, 4).Text = "" AndAlso Not CDate(Pole(6, 4).Text) = DateSerial(YR, 12, 31) AndAlso CDate(Pole(6, 2).Text) = DateAdd(DateInterval.Day, -1, CDate(Pole(6, 3).Text)) Then
                Pole(6, 17).Text = DateAdd(DateInterval.Day, 1, CDate(Pole(6, 4).Text))
                Pole(6, 18).Text = DateSerial(YR, 12, 31)
            ElseIf Not Pole(6, 3).Text = "" AndAlso Not Pole(6, 4).Text = "" AndAlso Not CDate(Pole(6, 4).Text) = DateSerial(YR, 12, 31) AndAlso Not CDate(Pole(6, 3).Text) = DateSerial(YR, 1, 1) AndAlso CDate(Pole(6, 2).Text) = DateAdd(DateInterval.Day, -1, CDate(Pole(6, 3).Text)) Then
                Pole(6, 17).Text = DateAdd(DateInterval.Day, 1, CDate(Pole(6, 4).Text))
                Pole(6, 18).Text = DateSerial(YR, 12, 31)
            Else
                Pole(6, 17).Text = ""
                Pole(6, 18).Text = ""
            End If
        Else
            Pole(6, 1).Text = ""
            Pole(6, 2).Text = ""

            Pole(6, 17).Text = ""
            Pole(6, 18).Text = ""
        End If
        poleChange = True
        Call Filler(ctl601, True)
    End Sub
#End Region
#Region " НАТИСТАНИЕ НА ГАЛКУ -  ЗВІЛЬНЕНО З ООСІБ   "
    ''' <summary>
    ''' Fills fields 3–4 with the gap left by fields 1–2. For example, field 1 = 2024-03-01 with
    ''' field 2 empty gives field 3 = 2024-01-01 and field 4 = 2024-02-29.
    ''' </summary>
    Private Sub ch2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch02.Click
        If sender.checked Then
            If Not Pole(6, 1).Text = "" AndAlso Not CDate(Pole(6, 1).Text) = DateSerial(YR, 1, 1) Then
                Pole(6, 3).Text = DateSerial(YR, 1, 1)
            ElseIf Not Pole(6, 2).Text = "" AndAlso Not CDate(Pole(6, 2).Text) = DateSerial(YR, 12, 31) Then
                Pole(6, 3).Text = DateAdd(DateInterval.Day, 1, CDate(Pole(6, 2).Text))
            ElseIf Pole(6, 1).Text = "" Then
                Pole(6, 3).Text = DateSerial(YR, 1, 1)
            Else
                ' This is reached when field 1 is 1 January and field 2 is empty or 31 December,
                ' so no gap exists and field 3 is cleared.
                Pole(6, 3).Text = ""
            End If
            If Not Pole(6, 2).Text = "" AndAlso Not CDate(Pole(6, 2).Text) = DateSerial(YR, 12, 31) Then
                ' When a second period in field 17 does not start right after field 2, field 4
                ' ends the day before field 17 so the periods do not overlap.
                If Not Pole(6, 17).Text = "" AndAlso CDate(Pole(6, 17).Text) <> DateAdd(DateInterval.Day, 1, CDate(Pole(6, 2).Text)) Then
                    Pole(6, 4).Text = DateAdd(DateInterval.Day, -1, CDate(Pole(6, 17).Text))
                Else
                    Pole(6, 4).Text = DateSerial(YR, 12, 31)
                End If
            Else
                If Pole(6, 1).Text = "" OrElse CDate(Pole(6, 1).Text) = DateSerial(YR, 1, 1) Then
                    If Pole(6, 2).Text = "" Then
                        Pole(6, 4).Text = DateSerial(YR, 12, 31)
                    Else
                        Pole(6, 4).Text = ""
                    End If
                Else
                    Pole(6, 4).Text = DateAdd(DateInterval.Day, -1, CDate(Pole(6, 1).Text))
                End If
            End If
        Else
            Pole(6, 3).Text = ""
            Pole(6, 4).Text = ""
        End If
        poleChange = True
        Call Filler(ctl603, True)
    End Sub
#End Region
#Region " НАТИСТАНИЕ НА ГАЛКУ -                       "
    ''' <summary>
    ''' Checking the box sets fields 5–6 to the whole year YR, and unchecking clears them.
    ''' </summary>
    Private Sub ch03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch03.Click
        If sender.checked Then
            Pole(6, 5).Text = DateSerial(YR, 1, 1)
            Pole(6, 6).Text = DateSerial(YR, 12, 31)
        Else
            Pole(6, 5).Text = ""
            Pole(6, 6).Text = ""
        End If
        ' poleChange marks the form as edited before Filler is called with the period's first
        ' field.
        poleChange = True
        Call Filler(ctl605, True)
    End Sub
#End Region
#Region " НАТИСТАНИЕ НА ГАЛКУ -                       "
    Private Sub ch04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ch04.Click
        If sender.checked Then
            ' This is the same whole-year fill as ch03, applied to fields 7–8.
            Pole(6, 7).Text = DateSerial(YR, 1, 1)
            Pole(6, 8).Text = DateSerial(YR, 12, 31)
        Else
            Pole(6, 7).Text = ""
            Pole(6, 8).Text = ""
        End If
        poleChange = True
        Call Filler(ctl607, True)
    End Sub
#End Region
End Class
