' Builds the XML declaration files for document code E05 from the form's grid and header fields,
' writing each in windows-1251 into the application's send or output folder. A summary page is
' written first. One or two detail pages follow, depending on whether grid row 1 or row 2 holds
' any month value, and the summary's counts name exactly those pages. When NoPrn is true, each
' page goes to Compress under one shared package name FileN, the register row gets that name, and
' the archive is renamed to .pfz and offered for export. Any error jumps to one handler that
' closes the open writer and shows the message.
Imports System.IO
Imports System.Text
Imports System.Data.OleDb

Partial Public Class JE05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NoPrn picks the folder: true writes to "\send" and packages, registers and announces the
    ''' result, while false writes plain XML to "\output" and stops there.
    ''' </summary>
    Private Sub formFile5(Optional NoPrn As Boolean = True)
        Dim tmpstr As String
        Dim inti, intj, intl As Integer
        On Error GoTo On_Error_Fail
        Dim tmppath As String = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        Dim sw As IO.StreamWriter
        Dim namePart(3) As String
        Dim SUM_ As Decimal
        Dim TotalSUM0101, TotalSUM0102, TotalSUM0103, TotalSUM0104 As Decimal
        Dim TotalSUM0201, TotalSUM0202, TotalSUM0203, TotalSUM0204 As Decimal
        ' intj and intl act as 0/1 flags for grid rows 1 and 2. They feed the summary counts and
        ' decide which detail pages are produced.
        intj = 0
        intl = 0
        ' Split with a limit of 3 gives at most three parts, and the third keeps everything after
        ' the second space, so "X Y Z W" yields "X", "Y", "Z W". ReDim widens the array to four
        ' slots, and the loop turns unfilled slots into "" so Escape and to_nil never receive
        ' Nothing.
        namePart = Split(cNAME, " ", 3)
        ReDim Preserve namePart(3)
        For inti = 0 To 3
            If IsNothing(namePart(inti)) Then namePart(inti) = ""
        Next
        cDoc = "E05"
        cDocSub = "T0"
        cDocVer = "I"
        ' FileN is built from cPFU, TN, the literal ZZZZZ, FDate, the current time without colons,
        ' cDoc, cDocVer and "F". The cleanup below compares fixed character positions of this
        ' name, so changing the length of any leading part shifts what gets matched.
        FileN = cPFU & TN & "ZZZZZ" & FDate & Replace(TimeString, ":", "") & cDoc & cDocVer & "F"
        For Each FoundFile As String In IO.Directory.GetFiles(tmppath)
            'Перебираем все найденные файлы
            On Error GoTo On_Error_Resume_Next
            ' A file is deleted when its first 15 name characters equal FileN's, its 8 characters
            ' from position 21 differ, and its full path contains "E05" case-sensitively. InStrRev
            ' makes the Mid positions count from the file name rather than the folder path.
            If Mid(FoundFile, InStrRev(FoundFile, "\") + 1, 15) = Strings.Left(FileN, 15) And
                Mid(FoundFile, InStrRev(FoundFile, "\") + 21, 8) <> Mid(FileN, 21, 8) And
                InStr(FoundFile, cDoc, CompareMethod.Binary) > 0 Then
                Kill(FoundFile)
            End If
        Next
On_Error_Resume_Next:
        ' Resetting the pending error from the cleanup loop lets the next line re-arm
        ' On_Error_Fail for the rest of the method.
        On Error GoTo -1
        On Error GoTo On_Error_Fail

        ' The summary page is E05T00I.xml. Detail pages use digit 1 or 3 for row 1 and digit 2 for
        ' row 2, and each root element names the .xsd with the same stem.
        tmpstr = cDoc & cDocSub & "0" & cDocVer & ".xml"

        ' False overwrites any earlier file of the same name, and code page 1251 must agree with
        ' the encoding stated in the XML declaration written next.
        sw = New System.IO.StreamWriter(tmppath & "\" & tmpstr, False, System.Text.Encoding.GetEncoding(1251))
        sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & "0" & cDocVer & ".xsd"">")
        sw.WriteLine(" <DECLARHEAD>")
        sw.WriteLine(" <VER>3.0</VER>")
        sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        sw.WriteLine("  <C_PFU>" & cPFU & "</C_PFU>")
        sw.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        sw.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        sw.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        sw.WriteLine("  <TIN>" & TN & "</TIN>")
        sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        sw.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")
        sw.WriteLine(" </DECLARHEAD>")
        sw.WriteLine(" <DECLARBODY>")
        sw.WriteLine("  <PAGE>")
        sw.WriteLine("   <HEADER>")
        sw.WriteLine(to_nil("FIRM_EDRPOU", TN, 0, 4))
        ' Only the free-text name, address and boss fields go through Escape, so characters such
        ' as & or < in them cannot break the XML. The other values are written as they are.
        sw.WriteLine("    <FIRM_NAME>" & System.Security.SecurityElement.Escape(cNAME) & "</FIRM_NAME>")
        sw.WriteLine("    <FIRM_ADR>" & System.Security.SecurityElement.Escape(cZIP & ", " & nOBL & cAdr) & "</FIRM_ADR>")
        sw.WriteLine("    <FIRM_PHON>" & cTel & "</FIRM_PHON>")
        sw.WriteLine(to_nil("DPACD_ST", cDPI, 0, 4))
        sw.WriteLine(to_nil("FORM_TYPE", TP, 0, 4))
        sw.WriteLine("   </HEADER>")
        sw.WriteLine("   <TABLE>")
        ' A cell reading "//" or nothing counts as an empty month. The category flag becomes 1 if any of the
        ' twelve months holds anything else.
        For inti = 1 To 12
            If Pole(1, inti).Text <> "/" & "/" And Pole(1, inti).Text <> "" Then intj = 1
        Next
        For inti = 1 To 12
            If Pole(2, inti).Text <> "/" & "/" And Pole(2, inti).Text <> "" Then intl = 1
        Next
        ' When cOPF is 910 or 81, the row-1 flag lands in N1_0; otherwise it lands in N3_0. NN_0
        ' counts the detail pages. For example, with row 1 filled, row 2 empty and cOPF 81, the
        ' output is N1_0=1, N2_0=0, N3_0=0, NN_0=1.
        sw.WriteLine(to_nil("N1_0", IIf(cOPF = 910 Or cOPF = 81, intj, 0), 0, 4))
        sw.WriteLine(to_nil("N2_0", intl, 0, 4))
        sw.WriteLine(to_nil("N3_0", IIf(cOPF = 910 Or cOPF = 81, 0, intj), 0, 4))
        sw.WriteLine(to_nil("N6_0", 0, 0, 4))
        sw.WriteLine(to_nil("NN_0", intj + intl, 0, 4))
        sw.WriteLine("   </TABLE>")
        sw.WriteLine("   <FOOTER>")
        sw.WriteLine("    <FIRM_BOSS>" & System.Security.SecurityElement.Escape(sNAME) & "</FIRM_BOSS>")
        sw.WriteLine("   </FOOTER>")
        sw.WriteLine("  </PAGE>")
        sw.WriteLine(" </DECLARBODY>")
        sw.WriteLine("</DECLAR>")
        sw.Close()
        If NoPrn Then Compress(tmppath, tmpstr, FileN)
        If intj = 1 Then
            ' The file digit follows the same cOPF test as the summary, so N1_0 pairs with page 1
            ' and N3_0 pairs with page 3.
            tmpstr = cDoc & cDocSub & IIf(cOPF = 910 Or cOPF = 81, "1", "3") & cDocVer & ".xml"

            sw = New System.IO.StreamWriter(tmppath & "\" & tmpstr, False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & (cDocSub) & IIf(cOPF = 910 Or cOPF = 81, "1", "3") & cDocVer & ".xsd"">")
            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine(" <VER>3.0</VER>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_PFU>" & cPFU & "</C_PFU>")
            sw.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            sw.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            sw.WriteLine("  <PAGE>")
            sw.WriteLine("   <HEADER>")
            sw.WriteLine(to_nil("FIRM_EDRPOU", TN, 0, 4))
            sw.WriteLine("    <LN>" & System.Security.SecurityElement.Escape(namePart(0)) & "</LN>")
            sw.WriteLine("    <NM>" & System.Security.SecurityElement.Escape(namePart(1)) & "</NM>")
            sw.WriteLine(to_nil("FTN", namePart(2), 0, 4))
            ' With no selection, SelectedIndex is -1, so BUS_TYPE is written as 0.
            If cOPF <> 910 And cOPF <> 81 Then sw.WriteLine("    <BUS_TYPE>" & (cmbType.SelectedIndex + 1) & "</BUS_TYPE>")
            sw.WriteLine("    <PV_1>" & IIf(CheckBox1.Checked, 1, 0) & "</PV_1>")
            sw.WriteLine("    <PV_2>" & IIf(CheckBox2.Checked, 1, 0) & "</PV_2>")
            ' Column 6 fields are filled only if either checkbox is ticked; otherwise empty values
            ' go to to_nil. Dots are stripped from the dates, so a dd.mm.yyyy entry becomes
            ' ddmmyyyy.
            sw.WriteLine(to_nil("NN_DGV", IIf((CheckBox1.Checked Or CheckBox2.Checked), Pole(6, 1).Text, ""), 0, 4))
            sw.WriteLine(to_nil("DT_DGV", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 2).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("START_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 3).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("END_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 4).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("STOP_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 5).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("PAGE_NUM", "1", 0, 4))
            sw.WriteLine(to_nil("FORM_TYPE", TP, 0, 4))
            sw.WriteLine("   </HEADER>")
            sw.WriteLine("   <TABLE>")
            ' SUM_ restarts for each page, so SUMY_3 covers only this page's months.
            SUM_ = 0
            For inti = 1 To 12
                ' Strings.Right(0 & inti, 2) pads the month number: 3 gives "03", and 12 gives
                ' "012" and then "12".
                sw.WriteLine(to_nil("SUM" & Strings.Right(0 & inti, 2) & "_1", to_num(Pole(1, inti).Text, 2), 0, 5))
                sw.WriteLine(to_nil("SUM" & Strings.Right(0 & inti, 2) & "_2", to_num(Pole(7, inti).Text, 2), 0, 5))
                ' A month marked "//" emits 0.00 for the rate and the SUM_3 amount. An empty month
                ' is not matched by this test and still reads columns 3 and 4.
                sw.WriteLine(to_nil("TARUF" & Strings.Right(0 & inti, 2), IIf(Pole(1, inti).Text = "/" & "/", "0.00", to_num(Pole(3, inti).Text, 2)), 0, 5))
                sw.WriteLine(to_nil("SUM" & Strings.Right(0 & inti, 2) & "_3", IIf(Pole(1, inti).Text = "/" & "/", "0.00", to_num(Pole(4, inti).Text, 2)), 0, 5))
                ' The column-4 text is converted to a number implicitly, so non-numeric text
                ' raises an error that lands in On_Error_Fail with this page file left open.
                SUM_ += IIf(Pole(1, inti).Text = "/" & "/", 0, Pole(4, inti).Text)
                If Pole(1, inti).Text <> "/" & "/" Then
                    ' Column-4 amounts are grouped by the column-3 rate: 34.7 or 22 go to TSUM01,
                    ' 36.6 to TSUM02, 36.21 to TSUM03 and 38.11 to TSUM04. Any other rate counts
                    ' only toward SUMY_3. For example, rates 22 and 36.6 with amounts 100 and 50
                    ' give TSUM01=100, TSUM02=50 and SUMY_3=150.
                    TotalSUM0101 += IIf(num(Pole(3, inti).Text, 2) = 34.7 Or num(Pole(3, inti).Text, 2) = 22, Pole(4, inti).Text, 0)
                    TotalSUM0102 += IIf(num(Pole(3, inti).Text, 2) = 36.6, Pole(4, inti).Text, 0)
                    TotalSUM0103 += IIf(num(Pole(3, inti).Text, 2) = 36.21, Pole(4, inti).Text, 0)
                    TotalSUM0104 += IIf(num(Pole(3, inti).Text, 2) = 38.11, Pole(4, inti).Text, 0)
                End If
            Next
            ' Grid row 13 supplies the yearly figures for columns 1 and 7 as displayed, while
            ' SUMY_3 comes from the loop total.
            sw.WriteLine(to_nil("SUMY_1", to_num(Pole(1, 13).Text, 2), 0, 5))
            sw.WriteLine(to_nil("SUMY_2", to_num(Pole(7, 13).Text, 2), 0, 5))
            sw.WriteLine(to_nil("SUMY_3", to_num(SUM_, 2), 0, 5))
            sw.WriteLine("   </TABLE>")
            sw.WriteLine("   <FOOTER>")
            sw.WriteLine(to_nil("TSUM01", to_num(TotalSUM0101, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM02", to_num(TotalSUM0102, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM03", to_num(TotalSUM0103, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM04", to_num(TotalSUM0104, 2), 0, 5))
            sw.WriteLine("    <FIRM_BOSS>" & System.Security.SecurityElement.Escape(sNAME) & "</FIRM_BOSS>")
            sw.WriteLine("   </FOOTER>")
            sw.WriteLine("  </PAGE>")
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
            ' Every page is passed to Compress with the same FileN, so all pages end up in one
            ' package.
            If NoPrn Then Compress(tmppath, tmpstr, FileN)
        End If
        ' The row-2 page mirrors the row-1 page but has no BUS_TYPE and no column-7 sums, and it
        ' uses its own TotalSUM02 accumulators.
        If intl = 1 Then
            tmpstr = cDoc & cDocSub & "2" & cDocVer & ".xml"

            sw = New System.IO.StreamWriter(tmppath & "\" & tmpstr, False, System.Text.Encoding.GetEncoding(1251))
            sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            sw.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & (cDocSub) & "2" & cDocVer & ".xsd"">")
            sw.WriteLine(" <DECLARHEAD>")
            sw.WriteLine(" <VER>3.0</VER>")
            sw.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            sw.WriteLine("  <C_PFU>" & cPFU & "</C_PFU>")
            sw.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            sw.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            sw.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            sw.WriteLine("  <TIN>" & TN & "</TIN>")
            sw.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            sw.WriteLine("  <DATA_FILL>" & FDate & "</DATA_FILL>")
            sw.WriteLine(" </DECLARHEAD>")
            sw.WriteLine(" <DECLARBODY>")
            sw.WriteLine("  <PAGE>")
            sw.WriteLine("   <HEADER>")
            sw.WriteLine(to_nil("FIRM_EDRPOU", TN, 0, 4))
            sw.WriteLine("    <LN>" & System.Security.SecurityElement.Escape(namePart(0)) & "</LN>")
            sw.WriteLine("    <NM>" & System.Security.SecurityElement.Escape(namePart(1)) & "</NM>")
            sw.WriteLine(to_nil("FTN", namePart(2), 0, 4))
            sw.WriteLine("    <PV_1>" & IIf(CheckBox1.Checked, 1, 0) & "</PV_1>")
            sw.WriteLine("    <PV_2>" & IIf(CheckBox2.Checked, 1, 0) & "</PV_2>")
            sw.WriteLine(to_nil("NN_DGV", IIf((CheckBox1.Checked Or CheckBox2.Checked), Pole(6, 1).Text, ""), 0, 4))
            sw.WriteLine(to_nil("DT_DGV", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 2).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("START_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 3).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("END_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 4).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("STOP_DT", IIf((CheckBox1.Checked Or CheckBox2.Checked), Replace(Pole(6, 5).Text, ".", ""), ""), 0, 4))
            sw.WriteLine(to_nil("PAGE_NUM", "1", 0, 4))
            sw.WriteLine(to_nil("FORM_TYPE", TP, 0, 4))
            sw.WriteLine("   </HEADER>")
            sw.WriteLine("   <TABLE>")
            SUM_ = 0
            For inti = 1 To 12
                sw.WriteLine(to_nil("SUM" & Strings.Right(0 & inti, 2) & "_1", to_num(Pole(2, inti).Text, 2), 0, 5))
                sw.WriteLine(to_nil("TARUF" & Strings.Right(0 & inti, 2), IIf(Pole(2, inti).Text = "/" & "/", "0.00", to_num(Pole(3, inti).Text, 2)), 0, 5))
                sw.WriteLine(to_nil("SUM" & Strings.Right(0 & inti, 2) & "_3", IIf(Pole(2, inti).Text = "/" & "/", "0.00", to_num(Pole(4, inti).Text, 2)), 0, 5))
                SUM_ += IIf(Pole(2, inti).Text = "/" & "/", 0, Pole(4, inti).Text)
                If Pole(2, inti).Text <> "/" & "/" Then
                    TotalSUM0201 += IIf(num(Pole(3, inti).Text, 2) = 34.7 Or num(Pole(3, inti).Text, 2) = 22, Pole(4, inti).Text, 0)
                    TotalSUM0202 += IIf(num(Pole(3, inti).Text, 2) = 36.6, Pole(4, inti).Text, 0)
                    TotalSUM0203 += IIf(num(Pole(3, inti).Text, 2) = 36.21, Pole(4, inti).Text, 0)
                    TotalSUM0204 += IIf(num(Pole(3, inti).Text, 2) = 38.11, Pole(4, inti).Text, 0)
                End If
            Next
            sw.WriteLine(to_nil("SUMY_1", to_num(Pole(2, 13).Text, 2), 0, 5))
            sw.WriteLine(to_nil("SUMY_3", to_num(SUM_, 2), 0, 5))
            sw.WriteLine("   </TABLE>")
            sw.WriteLine("   <FOOTER>")
            sw.WriteLine(to_nil("TSUM01", to_num(TotalSUM0201, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM02", to_num(TotalSUM0202, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM03", to_num(TotalSUM0203, 2), 0, 5))
            sw.WriteLine(to_nil("TSUM04", to_num(TotalSUM0204, 2), 0, 5))
            sw.WriteLine("    <FIRM_BOSS>" & System.Security.SecurityElement.Escape(sNAME) & "</FIRM_BOSS>")
            sw.WriteLine("   </FOOTER>")
            sw.WriteLine("  </PAGE>")
            sw.WriteLine(" </DECLARBODY>")
            sw.WriteLine("</DECLAR>")
            sw.Close()
            If NoPrn Then Compress(tmppath, tmpstr, FileN)
        End If

        If NoPrn Then

            FieldSave(True)

            Dim Command As OleDbCommand = New OleDbCommand
            Command.Connection = dbZvit
            ' OleDb binds the ? markers by position, not by name, so the parameters must be added
            ' in the same order as the markers: FN first, then GUIDzv.
            Command.CommandText = "UPDATE ZVREG SET " & "FN=? WHERE " & "GUIDzv=?"
            Command.Parameters.AddWithValue("FN", FileN)
            Command.Parameters.AddWithValue("GUIDzv", GUIDzv)
            Command.ExecuteNonQuery()

            ' Dir returns "" when the archive is absent, so the rename to .pfz happens only if a
            ' .zip named FileN exists.
            If Dir(tmppath & "\" & FileN & ".zip") <> "" Then Rename(tmppath & "\" & FileN & ".zip", tmppath & "\" & FileN & ".pfz")
            ' A result of 1 hands over to the flash export with argument 5. Otherwise, when mRes
            ' is 2, the external program at ZvitOKpath is started.
            If mBox("Файл сформовано: " & tmppath & "\" & vbCrLf & FileN & ".pfz",
                    IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
                mnuExp2Flash_Click(5)
            Else
                ' The folder argument ends with a doubled backslash before the closing quote.
                ' Under the usual Windows argument parsing this becomes one backslash and does not
                ' escape the quote.
                If mRes = 2 Then Process.Start(ZvitOKpath, TN & " """ & tmppath & "\\""")
            End If
        End If

        Exit Sub
On_Error_Fail:
        ' sw is still Nothing if the failure came before the first writer was created. Closing an
        ' open writer releases the file, so a later run can overwrite it.
        If sw IsNot Nothing Then sw.Close()
        MsgBox(Err.Description, MsgBoxStyle.Critical)

    End Sub

End Class
