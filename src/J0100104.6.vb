Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Partial Public Class J0100104
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the declaration (F01001 for forms 910 and 81, F01002 otherwise) and, when row 1 has
    ''' a KVED in column 2, its attachment Ф4 (F01104) into FileND. NoPrn picks the folder: \send
    ''' when True, \output for printing when False; only a NoPrn run saves, registers and prompts.
    ''' </summary>
    Private Sub formFile(ByVal NoPrn As Boolean)
        On Error Resume Next
        Dim xFile, xPath, sLink As String
        Dim i, k As Integer
        ' The chosen folder must already exist, because both GetFiles and the StreamWriter open it
        ' directly.
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")

        Dim FF As StreamWriter
        cDoc = FJ & "01"
        If cOPF = 910 Or cOPF = 81 Then
            cDocSub = "001"
        Else
            cDocSub = "002"
        End If
        ' Version 04 goes into both file names and the XSD reference, and CDec writes it in
        ' C_DOC_VER as 4; the attachment copies it through cDocVerD.
        cDocVer = "04"
        cDocSubD = "104"
        cDocVerD = cDocVer
        ffNames = ""
        ' Period type 2..5 (quarter, half-year, nine months, year) and month 03..12 follow MN.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & Strings.Right("000000000" & CN, 9) & (MN + 1) & (MN * 3).ToString("00") & YR & cDPI
        ' For MN 4 the period part reads 5 and 12, a full year ending in December; with TN 12345
        ' and CN 1 the padded parts are 0000012345 and 000000001.
        FileND = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSubD & cDocVerD & TP & Strings.Right("000000000" & CN, 9) & (MN + 1) & (MN * 3).ToString("00") & YR & cDPI

        Dim dbCommand As OleDbCommand
        Dim tFile As String
        For Each tFile In Directory.GetFiles(xPath)
            ' The declaration and its attachment of any earlier count for this period go; a file
            ' that cannot be deleted stays.
            If (InStr(tFile, TN & cDoc & cDocSub) > 0 Or InStr(tFile, TN & cDoc & cDocSubD) > 0) AndAlso InStr(tFile, (MN + 1) & (MN * 3).ToString("00") & YR & cDPI & ".") > 0 Then Kill(tFile)
        Next
        On Error GoTo ErrWrite
        ' {0} receives the linked subtype and {1} the linked file name, so the declaration and the
        ' attachment share one template for their link entries.
        sLink = "<C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>{0}</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & TP & "</C_DOC_STAN><FILENAME>{1}.XML</FILENAME>"
        ' The KVED test uses column 2 both here and in the Ф4 loop, so a row with only column 1
        ' filled neither creates the attachment nor appears in it.
        For k = 0 To IIf(Pole(1, 2).Text <> "", 1, 0)
            xFile = IIf(k = 0, FileN, FileND) & ".xml"
            ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & xFile
            ' False overwrites an earlier file of the same name, and code page 1251 matches the
            ' encoding given in the XML header.
            FF = New StreamWriter(xPath & "\" & xFile, False, Encoding.GetEncoding(1251))
            FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & IIf(k = 0, cDocSub & cDocVer, cDocSubD & cDocVerD) & ".xsd"">")
            FF.WriteLine(" <DECLARHEAD>")
            FF.WriteLine("  <TIN>" & TN & "</TIN>")
            FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            FF.WriteLine("  <C_DOC_SUB>" & IIf(k = 0, cDocSub, cDocSubD) & "</C_DOC_SUB>")
            FF.WriteLine("  <C_DOC_VER>" & CDec(IIf(k = 0, cDocVer, cDocVerD)) & "</C_DOC_VER>")
            FF.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            FF.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            FF.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            FF.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            FF.WriteLine("  <PERIOD_MONTH>" & MN * 3 & "</PERIOD_MONTH>")
            FF.WriteLine("  <PERIOD_TYPE>" & MN + 1 & "</PERIOD_TYPE>")
            FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            FF.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
            FF.WriteLine("  <C_DOC_STAN>" & TP & "</C_DOC_STAN>")
            ' The declaration links its attachment with TYPE 1, the attachment links back with 2.
            If k = 1 Then
                FF.WriteLine("  <LINKED_DOCS>")
                FF.WriteLine("    <DOC TYPE=""2"" NUM=""1"">" & String.Format(sLink, cDocSub, FileN) & "</DOC>")
                FF.WriteLine("  </LINKED_DOCS>")
            ElseIf Pole(1, 2).Text <> "" Then
                FF.WriteLine("  <LINKED_DOCS>")
                FF.WriteLine("    <DOC TYPE=""1"" NUM=""1"">" & String.Format(sLink, cDocSubD, FileND) & "</DOC>")
                FF.WriteLine("  </LINKED_DOCS>")
            End If
            FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            FF.WriteLine(" </DECLARHEAD>")
            FF.WriteLine(" <DECLARBODY>")
            ' One flag is set to 1: HZ for TP 1, HZN for TP 2, and HZU for every other TP,
            ' including 3.
            FF.WriteLine(to_nil(IIf(TP = 1, "HZ", IIf(TP = 2, "HZN", "HZU")), 1, 0, 4))
            FF.WriteLine(to_nil("HZY", YR, 0, 4))
            FF.WriteLine(to_nil("HZKV", MN, 0, 4))
            FF.WriteLine(to_nil("HTIN", TN, 0, 4))
            FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
            If k = 0 Then
                FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
                FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
                FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
                ' Property rows 6 to 15 make table 1; only rows with a category are written,
                ' numbered from 1.
                i = 0
                ' Both property groups, rows 6 to 15, share one table, so a filled row 6 and a
                ' filled row 12 become rows 1 and 2 of T1, because i counts only the rows that are
                ' kept.
                For r As Integer = 6 To 15
                    If Pole(r, 1).Text <> "" Then
                        i += 1
                        FF.WriteLine(to_nil("T1RXXXXG1", Pole(r, 1).Text, i, 4))
                        FF.WriteLine(to_nil("T1RXXXXG2S", Pole(r, 2).Text, i, 4))
                        For c As Integer = 3 To 6
                            FF.WriteLine(to_nil("T1RXXXXG" & c, Pole(r, c).Text, i, 4))
                        Next
                    End If
                Next
                ' Other incomes: rows 16 to 20 are lines 01 to 05 (the "x" of row 16 left out),
                ' row 21's three amounts lines 06 to 08, then totals, tax and levy.
                For r As Integer = 16 To 20
                    For c As Integer = 1 To 5
                        ' Replace removes every lowercase x from the text of every cell in rows 16
                        ' to 20, not only row 16.
                        FF.WriteLine(to_nil("R" & (r - 15).ToString("00") & "G" & c, Replace(Pole(r, c).Text, "x", ""), 0, 4))
                    Next
                Next
                For c As Integer = 1 To 3
                    ' c + 5 gives 06 to 08, so row 21 columns 1 to 3 become R06G1, R07G1 and
                    ' R08G1.
                    FF.WriteLine(to_nil("R" & (c + 5).ToString("00") & "G1", Pole(21, c).Text, 0, 4))
                Next
                ' R09G1 to R09G5 come from the separate boxes s012 to s016, each passed through
                ' to_num with 2 before it is written.
                FF.WriteLine(to_nil("R09G1", to_num(s012.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R09G2", to_num(s013.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R09G3", to_num(s014.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R09G4", to_num(s015.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R09G5", to_num(s016.Text, 2), 0, 4))
                ' Tax and levy are written straight from the text of sPDFO and sVZ, without
                ' to_num.
                FF.WriteLine(to_nil("R10G1", sPDFO.Text, 0, 4))
                FF.WriteLine(to_nil("R11G1", sVZ.Text, 0, 4))
                ' Row 22 goes out as R12G1 to R12G6 only for TP 3, the case flagged HZU above.
                If TP = 3 Then
                    For c As Integer = 1 To 6
                        FF.WriteLine(to_nil("R12G" & c, Pole(22, c).Text, 0, 4))
                    Next
                End If
            Else
                ' Ф4: the KVED rows 1 to 5, their totals and the tax (row 0).
                i = 0
                For r As Integer = 1 To 5
                    If Pole(r, 2).Text <> "" Then
                        i += 1
                        ' Column 1 is written for every kept row even when it is empty, because
                        ' only column 2 decides whether the row is kept.
                        FF.WriteLine(to_nil("T1RXXXXG1", Pole(r, 1).Text, i, 4))
                        FF.WriteLine(to_nil("T1RXXXXG2S", Pole(r, 2).Text, i, 4))
                        For c As Integer = 3 To 7
                            FF.WriteLine(to_nil("T1RXXXXG" & c, Pole(r, c).Text, i, 4))
                        Next
                    End If
                Next
                ' The Ф4 totals R01G3 to R01G7 come from the boxes s003 to s007, not from a grid
                ' row.
                FF.WriteLine(to_nil("R01G3", to_num(s003.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R01G4", to_num(s004.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R01G5", to_num(s005.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R01G6", to_num(s006.Text, 2), 0, 4))
                FF.WriteLine(to_nil("R01G7", to_num(s007.Text, 2), 0, 4))
                ' c + 1 maps row 0 columns 1 to 4 onto R02G1 to R05G1.
                For c As Integer = 1 To 4
                    FF.WriteLine(to_nil("R" & (c + 1).ToString("00") & "G1", Pole(0, c).Text, 0, 4))
                Next
                ' The liquidation date (ddMMyyyy) only when the box is ticked.
                If chkLIQ.Checked AndAlso IsDate(txt005.Text) Then
                    FF.WriteLine(to_nil("R06G1D", CDate(txt005.Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R06G1D", "", 0, 4))
                End If
            End If
            FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
            FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
            FF.WriteLine(" </DECLARBODY>")
            FF.WriteLine("</DECLAR>")
            FF.Close()
        Next
        ' A print run ends here, with the files only in \output and the register untouched.
        If NoPrn = False Then Exit Sub

        ' FieldSave comes before the register update, so if it fails the jump to ErrWrite leaves
        ' ZVREG.FN unchanged.
        FieldSave(True)
        dbCommand = New OleDbCommand
        dbCommand.Connection = dbZvit
        dbCommand.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
        ' Only FileN, without its extension, is stored; the positional ? markers take the
        ' parameters in the order they are added.
        dbCommand.Parameters.AddWithValue("@FN", FileN)
        dbCommand.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        dbCommand.ExecuteNonQuery()
        ' The message lists every written file from ffNames, and a result of 1 sends them to the
        ' flash drive.
        If mBox("Файли сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
            mnuExp2Flash_Click()
        Else
            ' Ending the quoted folder with two backslashes keeps its closing quote from being
            ' read as escaped under the usual Windows argument rules.
            If mRes = 2 Then Process.Start(ZvitOKpath, TN & " """ & xPath & "\\""")
        End If
        Exit Sub
ErrWrite:
        ' Files finished before the error stay in the folder; the handler only closes the current
        ' writer and shows the error text.
        If FF IsNot Nothing Then FF.Close()
        mBox(Err.Description, 1, 0, "ОК", "", "", "", 2)
    End Sub

End Class
