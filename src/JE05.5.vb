' Writes a yearly declaration as a set of linked XML files in windows-1251: a main document, an
' income attachment and, only for cOPF 910 or 81, an expense attachment. Which attachments are
' written depends on whether the monthly grid columns Pole(1, …) and Pole(2, …) hold any text, and
' RB1 forces the income attachment when both are empty. The method sets the form-level fields
' cDoc, cDocSub, cDocVer, FileN and ffNames, and every file name is derived from FileN so that the
' main file and its attachments name each other. When writing to the send folder, it also stores
' FileN in ZVREG and offers follow-up export actions.
Imports System.IO
Imports System.Data.OleDb
Imports System.Text

Partial Public Class JE05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NoPrn chooses the target folder under the startup path: True writes to "\send" and also runs
    ''' the database update and the prompt at the end; False writes to "\output" and returns
    ''' silently.
    ''' </summary>
    Private Sub formFile52016(Optional ByVal NoPrn As Boolean = True)
        On Error Resume Next
        Dim w1 As String
        Dim i As Integer, r1 As Integer, r2 As Integer
        Dim FN As String = System.Windows.Forms.Application.StartupPath & IIf(NoPrn, "\send", "\output")
        r1 = 0
        r2 = 0
        Dim fso2 As IO.StreamWriter
        Dim dName(3) As String
        ' Splits the name into at most three parts, so everything after the second space stays in
        ' the third part, e.g. "A B C D" gives "A", "B", "C D".
        dName = Strings.Split(cNAME, " ", 3)
        ' Widens the array to index 3 because Split can return fewer parts; the loop below turns
        ' the missing slots from Nothing into "" so the name tags never receive Nothing.
        ReDim Preserve dName(3)
        For i = 0 To 3
            If IsNothing(dName(i)) Then dName(i) = ""
        Next
        cDoc = FJ & "30"

        ' Organisations with cOPF 910 or 81 use sub-form "005" and may get the 502 expense
        ' attachment; all others use "051" and the 513 income attachment.
        If cOPF = 910 Or cOPF = 81 Then
            cDocSub = "005"
        Else
            cDocSub = "051"
        End If
        cDocVer = "11"
        ffNames = ""

        Dim fff As String, ffN As Decimal, ff As Decimal
        Dim cmd As OleDbCommand
        ' The name is built as cDPI, TN padded to 10 digits, cDoc, cDocSub and cDocVer, a literal
        ' "1", CN padded to 9 digits, "512", YR, then cDPI again. For example, a TN of "123"
        ' becomes "0000000123". The attachments reuse this string with only the sub-form code
        ' replaced.
        FileN = cDPI & Microsoft.VisualBasic.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & (1) & Microsoft.VisualBasic.Right("000000000" & CN, 9) & "512" & YR & cDPI
        ' Removes earlier files for the same TN and document code that share the "512" & YR & cDPI
        ' tail, so a re-run leaves no stale attachments behind.
        For Each fff In Directory.GetFiles(FN)
            ' If a delete fails, control jumps to OKK and the remaining files are left undeleted
            ' instead of aborting the export.
            On Error GoTo OKK
            If InStr(fff, TN & cDoc) > 0 AndAlso InStr(fff, "512" & YR & cDPI & ".") > 0 Then Kill(fff)
        Next
OKK:
        ' Clears the active error raised by a failed Kill. Without this, the ErrWrite handler set
        ' on the next line could not catch later write errors.
        On Error GoTo -1
        On Error GoTo ErrWrite
        'check dohodi
        For i = 1 To 12
            ' Any non-empty income cell in months 1 to 12 marks the income attachment as needed.
            If Pole(1, i).Text <> "" Then r1 = 1
        Next
        'check vytrat
        If cOPF = 910 Or cOPF = 81 Then
            For i = 1 To 12
                If Pole(2, i).Text <> "" Then r2 = 1
            Next
        End If
        w1 = FileN & ".xml"
        ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & w1

        ' Passing False overwrites any existing file of the same name.
        fso2 = New StreamWriter(FN & "\" & w1, False, System.Text.Encoding.GetEncoding(1251))
        fso2.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        fso2.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & cDocVer & ".xsd"">")
        fso2.WriteLine(" <DECLARHEAD>")
        fso2.WriteLine("  <TIN>" & TN & "</TIN>")
        fso2.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        fso2.WriteLine("  <C_DOC_SUB>" & cDocSub & "</C_DOC_SUB>")
        fso2.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
        fso2.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
        fso2.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
        fso2.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        fso2.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        fso2.WriteLine("  <PERIOD_MONTH>12</PERIOD_MONTH>")
        fso2.WriteLine("  <PERIOD_TYPE>5</PERIOD_TYPE>")
        fso2.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        fso2.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
        fso2.WriteLine("  <C_DOC_STAN>" & 1 & "</C_DOC_STAN>")
        fso2.WriteLine("  <LINKED_DOCS>")
        'Pdo
        If r1 = 1 Or (r1 = 0 And r2 = 0 And RB1.Checked) Then
            fso2.WriteLine("    <DOC TYPE=""1"" NUM=""" & r1 & """><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & IIf(cOPF = 910 Or cOPF = 81, "501", "513") & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & Replace(FileN, cDoc & cDocSub, cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "513"), 1, -1) & ".XML</FILENAME></DOC>")
        End If
        'VyPT
        If r2 = 1 Then
            ' The replaced text FJ & "30005" equals cDoc & cDocSub here, because r2 can only be 1
            ' when cDocSub is "005". The result therefore matches the 502 file written further
            ' down. NUM is r1 + r2, giving 2 when an income link precedes it and 1 otherwise.
            fso2.WriteLine("    <DOC TYPE=""1"" NUM=""" & r1 + r2 & """><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>502</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & Replace(FileN, FJ & "30005", FJ & "30502", 1, -1) & ".XML</FILENAME></DOC>")
        End If
        fso2.WriteLine("  </LINKED_DOCS>")
        fso2.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        fso2.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        fso2.WriteLine(" </DECLARHEAD>")
        fso2.WriteLine(" <DECLARBODY>")
        fso2.WriteLine(to_nil("HZY", YR, 0, 2))
        ''''ЗЗВИТ
        fso2.WriteLine(to_nil("HZ" & IIf(TP = 1, "B", IIf(TP = 6, "E", "G")), 1, 0, 2))
        fso2.WriteLine(to_nil("HTIN", TN, 0, 4))
        fso2.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        fso2.WriteLine(to_nil("HLOC", cZIP + ", " + nOBL + cAdr, 0, 4))
        fso2.WriteLine(to_nil("HTEL", cTel, 0, 4))
        fso2.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
        If cOPF = 910 Or cOPF = 81 Then
            ' These flags tell which attachments exist: R001G3 for income and R002G3 for expenses,
            ' while other organisations use R003G3 for income only.
            fso2.WriteLine(to_nil("R001G3", IIf(r1 > 0 Or (r1 = 0 And r2 = 0 And RB1.Checked), 1, ""), 0, 4))
            fso2.WriteLine(to_nil("R002G3", IIf(r2 > 0, 1, ""), 0, 4))
        Else
            fso2.WriteLine(to_nil("R003G3", IIf(r1 > 0 Or (r1 = 0 And r2 = 0 And RB1.Checked), 1, ""), 0, 4))
        End If
        fso2.WriteLine(to_nil("R004G3", "", 0, 4))

        fso2.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        fso2.WriteLine(to_nil("HFILL", FDate, 0, 4))
        fso2.WriteLine(" </DECLARBODY>")
        fso2.WriteLine("</DECLAR>")
        fso2.Close()
        ''формування файлу звіту по доходах
        If r1 = 1 Or (r1 = 0 And r2 = 0 And RB1.Checked) Then
            w1 = Replace(FileN, cDoc & cDocSub, cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "513"), 1, -1) & ".xml"
            ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & w1
            fso2 = New StreamWriter(FN & "\" & w1, False, System.Text.Encoding.GetEncoding(1251))
            fso2.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            fso2.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "513") & cDocVer & ".xsd"">")
            fso2.WriteLine(" <DECLARHEAD>")
            fso2.WriteLine("  <TIN>" & TN & "</TIN>")
            fso2.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            fso2.WriteLine("  <C_DOC_SUB>" & IIf(cOPF = 910 Or cOPF = 81, "501", "513") & "</C_DOC_SUB>")
            fso2.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            fso2.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            fso2.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            fso2.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            fso2.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            fso2.WriteLine("  <PERIOD_MONTH>12</PERIOD_MONTH>")
            fso2.WriteLine("  <PERIOD_TYPE>5</PERIOD_TYPE>")
            fso2.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            fso2.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
            fso2.WriteLine("  <C_DOC_STAN>" & 1 & "</C_DOC_STAN>")
            fso2.WriteLine("  <LINKED_DOCS>")
            ' Each attachment links back to the main document by its unchanged FileN.
            fso2.WriteLine("    <DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSub & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & FileN & ".XML</FILENAME></DOC>")
            fso2.WriteLine("  </LINKED_DOCS>")
            fso2.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            fso2.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            fso2.WriteLine(" </DECLARHEAD>")
            fso2.WriteLine(" <DECLARBODY>")
            fso2.WriteLine(to_nil("HZY", YR, 0, 2))
            fso2.WriteLine(to_nil("HTIN", TN, 0, 4))
            If cOPF = 910 Or cOPF = 81 Then
                ' Organisations with cOPF 910 or 81 get the name split into three separate fields;
                ' the others get the full name plus the cmbType choice, shifted to start at 1.
                fso2.WriteLine(to_nil("HLNAME", dName(0), 0, 4))
                fso2.WriteLine(to_nil("HPNAME", dName(1), 0, 4))
                fso2.WriteLine(to_nil("HFNAME", dName(2), 0, 4))
            Else
                fso2.WriteLine(to_nil("HNAME", cNAME, 0, 4))
                fso2.WriteLine(to_nil("R00G1", cmbType.SelectedIndex + 1, 0, 4))
            End If
            fso2.WriteLine(to_nil("HZ" & IIf(TP = 1, "B", IIf(TP = 6, "E", "G")), 1, 0, 2))
            ff = 0
            For i = 1 To 12
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G2", to_num(Pole(1, i).Text, 2), 0, 5))
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G3", to_num(Pole(7, i).Text, 2), 0, 5))
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G4", to_num(Pole(3, i).Text, 2), 0, 5))
                ' G5 is forced to 0.00 for months without income, so the Pole(4, i) value only
                ' counts in months where income was entered.
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G5", IIf(Pole(1, i).Text = "", "0.00", to_num(Pole(4, i).Text, 2)), 0, 5))
                ' ff sums Pole(4, i) for months with income, and the text is converted to a number
                ' implicitly. Non-numeric text there raises an error that goes to ErrWrite and
                ' leaves this file unfinished. For example, values 10 and 5 in two filled months
                ' give 15.00 for R01G5 and R02G2.
                ff = ff + IIf(Pole(1, i).Text = "", 0, Pole(4, i).Text)
            Next
            ' Row 13 of the grid supplies the R01 totals.
            fso2.WriteLine(to_nil("R01G2", to_num(Pole(1, 13).Text, 2), 0, 5))
            fso2.WriteLine(to_nil("R01G3", to_num(Pole(7, 13).Text, 2), 0, 5))
            fso2.WriteLine(to_nil("R01G5", to_num(ff, 2), 0, 5))
            ' R02G1 is always written as 22.
            fso2.WriteLine(to_nil("R02G1", to_num(22, 2), 0, 5))
            fso2.WriteLine(to_nil("R02G2", to_num(ff, 2), 0, 5))
            fso2.WriteLine(to_nil("HBOS", sNAME, 0, 4))
            fso2.WriteLine(to_nil("HFILL", FDate, 0, 4))
            fso2.WriteLine(" </DECLARBODY>")
            fso2.WriteLine("</DECLAR>")
            fso2.Close()
        End If
        'формування файлу звіту по витратах ПТ
        If r2 = 1 Then
            w1 = Replace(FileN, cDoc & cDocSub, cDoc & "502", 1, -1) & ".xml"
            ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & w1
            fso2 = New StreamWriter(FN & "\" & w1, False, System.Text.Encoding.GetEncoding(1251))
            fso2.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            fso2.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & "502" & cDocVer & ".xsd"">")
            fso2.WriteLine(" <DECLARHEAD>")
            fso2.WriteLine("  <TIN>" & TN & "</TIN>")
            fso2.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            fso2.WriteLine("  <C_DOC_SUB>502</C_DOC_SUB>")
            fso2.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            fso2.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            fso2.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            fso2.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            fso2.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            fso2.WriteLine("  <PERIOD_MONTH>12</PERIOD_MONTH>")
            fso2.WriteLine("  <PERIOD_TYPE>5</PERIOD_TYPE>")
            fso2.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            fso2.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
            fso2.WriteLine("  <C_DOC_STAN>" & 1 & "</C_DOC_STAN>")
            fso2.WriteLine("  <LINKED_DOCS>")
            fso2.WriteLine("    <DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSub & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & FileN & ".XML</FILENAME></DOC>")
            fso2.WriteLine("  </LINKED_DOCS>")
            fso2.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            fso2.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            fso2.WriteLine(" </DECLARHEAD>")
            fso2.WriteLine(" <DECLARBODY>")
            fso2.WriteLine(to_nil("HZY", YR, 0, 2))
            fso2.WriteLine(to_nil("HTIN", TN, 0, 4))
            fso2.WriteLine(to_nil("HLNAME", dName(0), 0, 4))
            fso2.WriteLine(to_nil("HPNAME", dName(1), 0, 4))
            fso2.WriteLine(to_nil("HFNAME", dName(2), 0, 4))
            fso2.WriteLine(to_nil("HZ" & IIf(TP = 1, "B", IIf(TP = 6, "E", "G")), 1, 0, 2))
            ff = 0
            For i = 1 To 12
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G2", to_num(Pole(2, i).Text, 2), 0, 5))
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G3", to_num(Pole(3, i).Text, 2), 0, 5))
                fso2.WriteLine(to_nil("R" & i.ToString("000") & "G4", IIf(Pole(2, i).Text = "", "0.00", to_num(Pole(4, i).Text, 2)), 0, 5))
                ' Same summing rule as the income file, but keyed on whether the expense column
                ' Pole(2, i) is filled.
                ff = ff + IIf(Pole(2, i).Text = "", 0, Pole(4, i).Text)
            Next
            fso2.WriteLine(to_nil("R01G2", to_num(Pole(2, 13).Text, 2), 0, 5))
            fso2.WriteLine(to_nil("R01G4", to_num(ff, 2), 0, 5))
            fso2.WriteLine(to_nil("R02G1", to_num(22, 2), 0, 5))
            fso2.WriteLine(to_nil("R02G2", to_num(ff, 2), 0, 5))
            fso2.WriteLine(to_nil("HBOS", sNAME, 0, 4))
            fso2.WriteLine(to_nil("HFILL", FDate, 0, 4))
            fso2.WriteLine(" </DECLARBODY>")
            fso2.WriteLine("</DECLAR>")
            fso2.Close()
        End If

        If NoPrn Then
            ' Only the send-folder run records FileN against the current GUIDzv in ZVREG, after
            ' FieldSave(True).
            FieldSave(True)
            cmd = New OleDbCommand
            cmd.Connection = dbZvit
            cmd.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
            cmd.Parameters.AddWithValue("FN", FileN)
            cmd.Parameters.AddWithValue("GUIDzv", GUIDzv)
            cmd.ExecuteNonQuery()
            ' ffNames lists every file written, one per line. A result of 1 runs
            ' mnuExp2Flash_Click(5); otherwise, when mRes is 2, ZvitOKpath is started with TN and
            ' the quoted output folder as arguments.
            If mBox("Файли сформовано: " & FN & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
                Call mnuExp2Flash_Click(5)
            Else
                If mRes = 2 Then System.Diagnostics.Process.Start(ZvitOKpath, TN & " """ & FN & "\\""")
            End If
        End If

        Exit Sub
ErrWrite:
        ' Closes the open writer so its file handle is released. Files finished before the error
        ' stay on disk, and the error text is shown to the user.
        If fso2 IsNot Nothing Then fso2.Close()
        mBox(Err.Description, 1, 0, "ОК", "", "", "", 2)
    End Sub

End Class
