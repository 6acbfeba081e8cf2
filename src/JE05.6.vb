Imports System.IO
Imports System.Data.OleDb

Partial Public Class JE05
    Inherits System.Windows.Forms.Form

#Region "ZVIT"

    ''' <summary>
    ''' Writes the E06 report as windows-1251 XML files into one folder. The "9" file is written
    ''' only when NoPrn is False, and the "0" and "3" files are written on every call. When NoPrn is
    ''' True, the method also compresses the "0" and "3" files, records FileN in ZVREG, renames the
    ''' archive and asks the user what to do next.
    ''' </summary>
    Private Sub formFile6(Optional ByVal NoPrn As Boolean = True)
        Dim i, iLast As Integer
        Dim DirZv, FileNa As String
        ' NoPrn True writes to "send" and archives the files. False writes to "output" and skips
        ' archiving and the register.
        DirZv = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        ''''''''''''' Шапка
        iLast = 0
        ' One writer variable is reused for every file, and each file is closed before the next
        ' New, so no file is left open when the writer is reassigned.
        Dim YWriter As StreamWriter

        ' Split with a limit of 3 gives at most surname, name and the remainder. ReDim to 4 slots
        ' lets FIO(2) be read safely, and absent parts become "". For example, "A B" gives
        ' {"A","B","",""}.
        Dim FIO() As String = Split(cNAME, " ", 3)
        ReDim Preserve FIO(3)
        For i = 0 To 3
            If IsNothing(FIO(i)) Then FIO(i) = ""
        Next

        ' These form-level fields must be set before FileN is built, because FileN, every XML name
        ' and schema name, and the cleanup's InStr test all read them.
        cDoc = "E06" : cDocSub = "T0" : cDocVer = "I"

        ' TimeString without colons is part of the name, so each run makes a new FileN. The
        ' archive and the register entry both use it.
        FileN = cPFU & TN & "ZZZZZ" & FDate & Replace(TimeString, ":", "") & cDoc & cDocVer & "F"

        ' This block is the only writer of the "9" file, so in send mode that file is neither
        ' created nor refreshed.
        If NoPrn = False Then
            ' The "9" file is only made for the output folder and is never compressed.
            YWriter = New StreamWriter(DirZv & "\" & cDoc & cDocSub & "9" & cDocVer & ".xml", False, System.Text.Encoding.GetEncoding(1251))

            YWriter.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            YWriter.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & "9" & cDocVer & ".xsd"">")
            YWriter.WriteLine(" <DECLARHEAD>")
            YWriter.WriteLine(" </DECLARHEAD>")

            YWriter.WriteLine(" <DECLARBODY>")
            ' Only NAME and ADR go through SecurityElement.Escape. YR, nDPI, TN and FDate are
            ' written as they stand.
            YWriter.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            YWriter.WriteLine("  <DPI>" & nDPI & "</DPI>")
            YWriter.WriteLine("  <TIN>" & TN & "</TIN>")
            YWriter.WriteLine("  <NAME>" & System.Security.SecurityElement.Escape(cNAME) & "</NAME>")
            YWriter.WriteLine("  <ADR>" & System.Security.SecurityElement.Escape(cZIP & ", " & nOBL & cAdr) & "</ADR>")
            YWriter.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")

            YWriter.WriteLine("   <TABLE>")
            ' These totals add up only what the twelve monthly rows compute, and they are written
            ' after the table as SUMM, SUMN and SUMD.
            Dim tr_base As Decimal = 0
            Dim tr_nazn As Decimal = 0
            Dim tr_zaliz As Decimal = 0
            For i = 1 To 12
                YWriter.WriteLine(to_nil("TRF" & i, Pole(3, i).Text, 0, 4))
                ' MIN is mzpM(i) times the column 3 value divided by 100, and only when column 1
                ' is numerically above zero. For example, 6700 with 50 in column 3 gives 3350.
                YWriter.WriteLine(to_nil("MIN" & i, IIf(num(Pole(1, i).Text, 2) > 0, to_num(CStr(mzpM(i) * num(Pole(3, i).Text, 2) / 100), 2), 0), 0, 4))
                ' This repeats the MIN expression so that tr_base adds exactly the value written
                ' for each month, or 0.
                tr_base = tr_base + (IIf(num(Pole(1, i).Text, 2) > 0, to_num(CStr(mzpM(i) * num(Pole(3, i).Text, 2) / 100), 2), 0))
                ' NAR and DOP test column 1 for non-empty text, not for a value above zero as MIN
                ' does. So a column 1 of "0" gives MIN 0 but still writes columns 4 and 5.
                YWriter.WriteLine(to_nil("NAR" & i, CStr(IIf(Pole(1, i).Text <> "", Pole(4, i).Text, 0)), 0, 4))
                tr_nazn = tr_nazn + IIf(Pole(1, i).Text <> "", num(Pole(4, i).Text, 2), 0)
                YWriter.WriteLine(to_nil("DOP" & i, CStr(IIf(Pole(1, i).Text <> "", Pole(5, i).Text, 0)), 0, 4))
                tr_zaliz = tr_zaliz + IIf(Pole(1, i).Text <> "", num(Pole(5, i).Text, 2), 0)
            Next i
            YWriter.WriteLine("   </TABLE>")

            YWriter.WriteLine(to_nil("SUMM", tr_base, 0, 3))
            YWriter.WriteLine(to_nil("SUMN", tr_nazn, 0, 3))
            YWriter.WriteLine(to_nil("SUMD", tr_zaliz, 0, 3))

            YWriter.WriteLine(" </DECLARBODY>")
            YWriter.WriteLine("</DECLAR>")
            YWriter.Close()

        End If

        ' Deletes earlier files in this folder that share the first 15 characters of FileN, differ
        ' in characters 21–28 and contain cDoc. Any error jumps to fEndP0 and skips the rest of
        ' the cleanup.
        For Each FileNa In Directory.GetFiles(DirZv)
            On Error GoTo fEndP0

            If Mid(FileNa, InStrRev(FileNa, "\") + 1, 15) = Strings.Left(FileN, 15) And _
                Mid(FileNa, InStrRev(FileNa, "\") + 21, 8) <> Mid(FileN, 21, 8) And InStr(FileNa, cDoc) > 0 Then Kill(FileNa)
        Next FileNa

fEndP0:
        ' The label is reached both after a normal loop end and after an error. Turning the
        ' handler off here lets errors in the file writes below surface normally instead of
        ' jumping back.
        On Error GoTo 0
        ' fname is reused for the "3" file later, so the Compress call for each file must run
        ' before fname changes.
        Dim fname As String = cDoc & cDocSub & "0" & cDocVer & ".xml"


        ' Passing False overwrites any earlier file of the same name, and code page 1251 matches
        ' the encoding declared in the prolog.
        YWriter = New StreamWriter(DirZv & "\" & fname, False, System.Text.Encoding.GetEncoding(1251))

        YWriter.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        YWriter.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & "0" & cDocVer & ".xsd"">")
        YWriter.WriteLine(" <DECLARHEAD>")
        YWriter.WriteLine(" <VER>3.0</VER>")

        YWriter.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        YWriter.WriteLine("  <C_PFU>" & cPFU & "</C_PFU>")
        YWriter.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        YWriter.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        YWriter.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")

        YWriter.WriteLine("  <TIN>" & TN & "</TIN>")
        ' PERIOD_YEAR in the "0" and "3" heads is the current calendar year from Now, while the
        ' "9" file and PAY_YEAR use YR, so the two can differ.
        YWriter.WriteLine("  <PERIOD_YEAR>" & Year(Now) & "</PERIOD_YEAR>")
        YWriter.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")
        YWriter.WriteLine(" </DECLARHEAD>")

        YWriter.WriteLine(" <DECLARBODY>")
        YWriter.WriteLine("  <PAGE>")


        YWriter.WriteLine("   <HEADER>")
        YWriter.WriteLine(to_nil("FIRM_EDRPOU", TN, 0, 4))
        YWriter.WriteLine("    <FIRM_NAME>" & System.Security.SecurityElement.Escape(cNAME) & "</FIRM_NAME>")
        YWriter.WriteLine("    <FIRM_ADR>" & System.Security.SecurityElement.Escape(cZIP & ", " & nOBL & cAdr) & "</FIRM_ADR>")
        YWriter.WriteLine("    <FIRM_PHON>" & cTel & "</FIRM_PHON>")
        YWriter.WriteLine("    <DPACD_ST>" & cDPI & "</DPACD_ST>")

        ' Contract number and dates are filled only when either checkbox is ticked. Otherwise the
        ' fields are empty.
        YWriter.WriteLine(to_nil("NN_DGV", CStr(IIf(CheckBox1.Checked Or CheckBox2.Checked, Pole(6, 1).Text, "")), 0, 4))
        ' Dots are removed from the date text, so "12.34.5678" is written as "12345678".
        YWriter.WriteLine(to_nil("DT_DGV", CStr(IIf(CheckBox1.Checked Or CheckBox2.Checked, Replace(Pole(6, 2).Text, ".", ""), "")), 0, 4))
        YWriter.WriteLine(to_nil("START_DT", CStr(IIf(CheckBox1.Checked Or CheckBox2.Checked, Replace(Pole(6, 3).Text, ".", ""), "")), 0, 4))
        YWriter.WriteLine(to_nil("END_DT", CStr(IIf(CheckBox1.Checked Or CheckBox2.Checked, Replace(Pole(6, 4).Text, ".", ""), "")), 0, 4))
        YWriter.WriteLine(to_nil("STOP_DT", CStr(IIf(CheckBox1.Checked Or CheckBox2.Checked, Replace(Pole(6, 5).Text, ".", ""), "")), 0, 4))

        ' The three additional-period dates are always written empty, whatever the checkboxes
        ' hold.
        YWriter.WriteLine(to_nil("DOPL_START_DT", "", 0, 4))
        YWriter.WriteLine(to_nil("DOPL_END_DT", "", 0, 4))
        YWriter.WriteLine(to_nil("DOP_DT", "", 0, 4))

        YWriter.WriteLine("   </HEADER>")


        YWriter.WriteLine("   <TABLE>")
        ' These four table values are fixed at 0, 1, 0 and 1 and do not depend on the form.
        YWriter.WriteLine(to_nil("N1_0", 0, 0, 4))
        YWriter.WriteLine(to_nil("N3_0", 1, 0, 4))
        YWriter.WriteLine(to_nil("N4_0", 0, 0, 4))
        YWriter.WriteLine(to_nil("NN_0", 1, 0, 4))

        YWriter.WriteLine("   </TABLE>")

        YWriter.WriteLine("   <FOOTER>")
        YWriter.WriteLine("    <FIRM_BOSS>" & System.Security.SecurityElement.Escape(sNAME) & "</FIRM_BOSS>")

        YWriter.WriteLine("   </FOOTER>")
        YWriter.WriteLine("  </PAGE>")
        YWriter.WriteLine(" </DECLARBODY>")
        YWriter.WriteLine("</DECLAR>")
        YWriter.Close()
        ' The "0" file and the "3" file are both compressed under the same name, FileN.
        If NoPrn = True Then Compress(DirZv, fname, FileN)

        ' The "3" file is written into the same folder right after the "0" file has been handed to
        ' Compress.
        fname = cDoc & cDocSub & "3" & cDocVer & ".xml"


        YWriter = New StreamWriter(DirZv & "\" & fname, False, System.Text.Encoding.GetEncoding(1251))

        YWriter.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        YWriter.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & "3" & cDocVer & ".xsd"">")
        YWriter.WriteLine(" <DECLARHEAD>")
        YWriter.WriteLine(" <VER>3.0</VER>")

        YWriter.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        YWriter.WriteLine("  <C_PFU>" & cPFU & "</C_PFU>")
        YWriter.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        YWriter.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        YWriter.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")

        YWriter.WriteLine("  <TIN>" & TN & "</TIN>")
        YWriter.WriteLine("  <PERIOD_YEAR>" & Year(Now) & "</PERIOD_YEAR>")
        YWriter.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")
        YWriter.WriteLine(" </DECLARHEAD>")

        YWriter.WriteLine(" <DECLARBODY>")
        YWriter.WriteLine("  <PAGE>")


        YWriter.WriteLine("   <HEADER>")
        YWriter.WriteLine(to_nil("FIRM_EDRPOU", TN, 0, 4))
        ' FIO(0) and FIO(1) are escaped. FIO(2) holds everything after the second space, so "A B C
        ' D" writes "C D" as FTN.
        YWriter.WriteLine("    <LN>" & System.Security.SecurityElement.Escape(FIO(0)) & "</LN>")
        YWriter.WriteLine("    <NM>" & System.Security.SecurityElement.Escape(FIO(1)) & "</NM>")

        YWriter.WriteLine(to_nil("FTN", FIO(2), 0, 4))
        ' ZO is always the constant 35.
        YWriter.WriteLine("    <ZO>35</ZO>")

        YWriter.WriteLine(to_nil("PAGE_NUM", "1", 0, 4))
        YWriter.WriteLine(to_nil("PAY_YEAR", YR, 0, 4))
        YWriter.WriteLine(to_nil("FORM_TYPE", "1", 0, 4))
        ' SUM_INS reads row 13 of column 5, a row outside the twelve monthly rows used below.
        YWriter.WriteLine(to_nil("SUM_INS", Pole(5, 13).Text, 0, 4))

        YWriter.WriteLine("   </HEADER>")


        YWriter.WriteLine("   <TABLE>")
        Dim SumAll As Decimal = 0
        Dim SumALLk As Decimal = 0
        For i = 1 To 12
            ' Prefixing "0" and keeping the last two characters pads the month: 3 gives "03", and
            ' 12 gives "012", which becomes "12".
            YWriter.WriteLine(to_nil("PAY_MNTH" & Strings.Right("0" & i, 2) & "", i, 0, 5))
            YWriter.WriteLine(to_nil("PAY_YEAR" & Strings.Right("0" & i, 2) & "", YR, 0, 5))
            ' When column 1 is numerically non-zero, SUMnn_0 is how far mzpM(i) exceeds the column
            ' 7 value, and 0 otherwise. For example, 6700 against 5000 gives 1700, and 6700
            ' against 7000 gives 0.
            YWriter.WriteLine(to_nil("SUM" & Strings.Right("0" & i, 2) & "_0", IIf(num(Pole(1, i).Text, 2) = 0, "0.00", to_num(CStr(IIf(mzpM(i) > num(Pole(7, i).Text, 2), mzpM(i) - num(Pole(7, i).Text, 2), 0)), 2)), 0, 5))
            ' SumAll adds the raw difference, not the text written by to_num, and it is formatted
            ' only once for SUMY_0.
            SumAll = SumAll + IIf(num(Pole(1, i).Text, 2) = 0, 0, IIf(mzpM(i) > num(Pole(7, i).Text, 2), mzpM(i) - num(Pole(7, i).Text, 2), 0))

            ' Unlike SUMnn_0, column 5 is written and added to SUMY_1 for every month, whatever
            ' column 1 holds.
            YWriter.WriteLine(to_nil("SUM" & Strings.Right("0" & i, 2) & "_1", to_num(Pole(5, i).Text, 2), 0, 5))
            SumALLk = SumALLk + num(Pole(5, i).Text, 2)

        Next

        ' The totals are turned into strings and then passed through to_num, which is the same
        ' route the monthly values take.
        YWriter.WriteLine(to_nil("SUMY_0", to_num(CStr(SumAll), 2), 0, 5))
        YWriter.WriteLine(to_nil("SUMY_1", to_num(CStr(SumALLk), 2), 0, 5))
        YWriter.WriteLine("   </TABLE>")


        YWriter.WriteLine("   <FOOTER>")
        YWriter.WriteLine("    <FIRM_BOSS>" & System.Security.SecurityElement.Escape(sNAME) & "</FIRM_BOSS>")

        YWriter.WriteLine("   </FOOTER>")
        YWriter.WriteLine("  </PAGE>")
        YWriter.WriteLine(" </DECLARBODY>")
        YWriter.WriteLine("</DECLAR>")
        YWriter.Close()

        If NoPrn = True Then Compress(DirZv, fname, FileN)

        ' The register update and the rename run only after both Compress calls, so the .zip check
        ' below happens after both files have been handed over.
        If NoPrn = True Then
            ' OleDb binds "?" placeholders by position, not by name, so FN must be added before
            ' GUIDzv to match the order in the SQL.
            Dim rs As New OleDbCommand
            rs.Connection = dbZvit
            ' The register stores FileN without an extension, while the file on disk ends in .pfz.
            rs.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
            rs.Parameters.AddWithValue("@FN", FileN)
            rs.Parameters.AddWithValue("@GUIDzv", GUIDzv)
            ' If no ZVREG row has this GUIDzv, nothing is updated and no error is raised.
            rs.ExecuteNonQuery()
            ' The archive is renamed only if the .zip exists.
            If Dir(DirZv & "\" & FileN & ".zip") <> "" Then Rename(DirZv & "\" & FileN & ".zip", DirZv & "\" & FileN & ".pfz")

            ' Result 1 copies to removable media. Otherwise mRes 2, offered only when ZvitOK is
            ' set, starts ZvitOKpath with the TIN and the quoted folder.
            If mBox("Файл сформовано: " & DirZv & "\" & vbCrLf & FileN & ".pfz", _
                  IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
                mnuExp2Flash_Click(6)
            Else
                If mRes = 2 Then
                    ' The argument is TN, a space, and then the folder in quotes followed by two
                    ' backslashes. For example, folder X\send gives TN "X\send\\".
                    Process.Start(ZvitOKpath, TN & " """ & DirZv & "\\""")
                End If
            End If
        End If

    End Sub
#End Region

End Class
