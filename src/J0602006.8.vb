Imports System.IO
Imports System.Text
Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With nothing chosen in cmbDPI, the comparison with an empty string holds, so cDPI is used as
    ''' the office code.
    ''' </summary>
    Private Sub formFile(ByVal NoPrn As Boolean)
        ' Until ErrWrite takes over, any error is skipped, so a failed lookup or an old file that
        ' cannot be deleted does not stop the export.
        On Error Resume Next
        Dim xPath, e, code, t As String
        Dim r, c, rn, pt, pm As Integer
        Dim FF As StreamWriter
        ' NoPrn True writes to the send folder and goes on to register the file; False writes to
        ' output for printing and stops once the file is closed.
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        code = IIf(cmbDPI.SelectedItem <> "", cmbDPI.SelectedItem, cDPI)
        cDoc = FJ & "06"
        cDocSub = "020"
        cDocVer = "06"
        ffNames = ""
        ' MN 0 or 1 is the year (period type 5, month 12); a larger MN is month MN - 1 (type 1),
        ' the one month Itog keeps.
        pt = IIf(MN > 1, 1, 5)
        pm = IIf(MN > 1, MN - 1, 12)
        ' TN is padded to 10 digits, CN to 9 and pm to 2, so these parts keep their width whatever
        ' their value; the match below picks parts of the name by position.
        FileN = code & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & CN.ToString("000000000") & pt & pm.ToString("00") & YR & code
        ' Older files of the same report and period (any version, type or number) go first.
        For Each tFile As String In Directory.GetFiles(xPath)
            If InStr(tFile, Mid(FileN, 5, 16)) > 0 AndAlso InStr(tFile, Mid(FileN, 33) & ".") > 0 Then Kill(tFile)
        Next
        ' From here a failure closes the writer and shows the error text instead of being skipped.
        On Error GoTo ErrWrite
        e = FileN & ".xml"
        ffNames = e
        FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
        FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & cDocVer & ".xsd"">")
        FF.WriteLine(" <DECLARHEAD>")
        FF.WriteLine("  <TIN>" & TN & "</TIN>")
        FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        FF.WriteLine("  <C_DOC_SUB>" & cDocSub & "</C_DOC_SUB>")
        ' CDec drops the leading zero: "06" is written as 6.
        FF.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
        FF.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
        FF.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
        ' The office code gives the region from its first two characters and the district from its
        ' last two.
        FF.WriteLine("  <C_REG>" & Strings.Left(code, 2) & "</C_REG>")
        FF.WriteLine("  <C_RAJ>" & Strings.Right(code, 2) & "</C_RAJ>")
        FF.WriteLine("  <PERIOD_MONTH>" & pm & "</PERIOD_MONTH>")
        FF.WriteLine("  <PERIOD_TYPE>" & pt & "</PERIOD_TYPE>")
        FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        FF.WriteLine("  <C_STI_ORIG>" & num(code, 0) & "</C_STI_ORIG>")
        FF.WriteLine("  <C_DOC_STAN>" & TP & "</C_DOC_STAN>")
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")
        ' TP 1 marks HZ, TP 2 marks HZN and any other value marks HZU.
        FF.WriteLine(to_nil(IIf(TP = 1, "HZ", IIf(TP = 2, "HZN", "HZU")), 1, 0, 2))
        FF.WriteLine(to_nil("HZY", YR, 0, 2))
        If MN > 1 Then FF.WriteLine(to_nil("HZM", pm, 0, 2))
        FF.WriteLine(to_nil("HTIN", TN, 0, 4))
        FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
        FF.WriteLine(to_nil("HKSTI", num(code, 0), 0, 4))
        FF.WriteLine(to_nil(IIf(cmbZem.SelectedIndex = 1, "HPO", "HPZ"), 1, 0, 4))
        FF.WriteLine(to_nil("HKOATUU", txtKOATUU.Text, 0, 4))
        ' Plot rows of the sheet shown, numbered again from 1. Column c is tag column c + 1, from
        ' column 12 on c + 2, as mnuImpXML_Click reads it back; dates dd.mm.yyyy go as ddmmyyyy.
        rn = 0
        For r = 1 + 1500 * Zem To pans(Zem) * 15 + 1500 * Zem
            ' A row with an empty first column is skipped without using a number, so rn has no
            ' gaps.
            If Pole(r, 1) <> "" Then
                rn += 1
                For c = 1 To IIf(Zem = 0, 15, 11)
                    t = "T" & Zem + 1 & "RXXXXG" & IIf(c < 12, c + 1, c + 2)
                    If c = 4 Or (Zem = 1 And c = 2) Then
                        FF.WriteLine(to_nil(t & "D", Replace(Pole(r, c), ".", ""), rn, 4))
                    ElseIf c = 1 Or c = 3 Or c = 5 Or c = 6 Or c = 12 Then
                        FF.WriteLine(to_nil(t & "S", Pole(r, c), rn, 4))
                    Else
                        FF.WriteLine(to_nil(t, Pole(r, c), rn, 4))
                    End If
                Next
            End If
        Next
        For c = 0 To 12
            ' The 13 summary fields txt3000 to txt3012 are looked up by name among the form's own
            ' controls.
            FF.WriteLine(to_nil("R" & 3000 + c, Me.Controls("txt" & 3000 + c).Text, 0, 4))
        Next
        If TP = 3 Then
            For c = 1 To 15
                FF.WriteLine(to_nil("R" & 3100 + c, Gr5.Controls("txt" & 3100 + c).Text, 0, 4))
            Next
        End If
        FF.WriteLine(to_nil("HDOPOVN", Dopovnenna, 0, 4))
        FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
        FF.WriteLine(" </DECLARBODY>")
        FF.WriteLine("</DECLAR>")
        FF.Close()
        ' The print path ends here, with nothing saved or registered.
        If NoPrn = False Then Exit Sub

        FieldSave(True)
        ' The parameters are bound by position, so they must be added in the order of the question
        ' marks.
        cmd = New OleDb.OleDbCommand("UPDATE ZVREG SET FN=? WHERE GUIDzv=?", dbZvit)
        cmd.Parameters.AddWithValue("@FN", FileN)
        cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        cmd.ExecuteNonQuery()
        ' The third button appears only when ZvitOK is set; a result of 1 sends the file to the
        ' flash drive.
        If mBox("Файл сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
            mnuExp2Flash_Click()
        Else
            ' The doubled backslash before the closing quote keeps the usual Windows argument
            ' parsing from reading the quote as escaped, so the program gets the folder with one
            ' trailing backslash.
            If mRes = 2 Then Process.Start(ZvitOKpath, TN & " """ & xPath & "\\""")
        End If
        Exit Sub
ErrWrite:
        ' FF is still Nothing when the writer could not be created, as when the folder is missing.
        If FF IsNot Nothing Then FF.Close()
        mBox(Err.Description, 1, 0, "ОК", "", "", "", 2)
    End Sub

End Class
