' Writes two linked XML declaration files for the current form, in windows-1251, into a "send" or
' "output" folder under the application directory. The first file carries the header fields and
' the date rows chosen by the checkboxes. The second carries the split name and the twelve-row
' grid with its totals. Each file's LINKED_DOCS entry names the other, and both names come from
' FileN with only the subtype segment swapped. In "send" mode the method then stores FileN against
' the current GUIDzv row and asks where the files should go; errors while writing jump to
' ErrWrite.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Text
Partial Public Class J30005
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NoPrn True writes to "send", updates ZVREG and shows the dialog; False writes to "output"
    ''' and returns as soon as both files are closed.
    ''' </summary>
    Private Sub formFile52018(Optional ByVal NoPrn As Boolean = True)
        ' Until the cleanup loop installs its own handler, a failure in the setup steps is skipped
        ' rather than stopping the method.
        On Error Resume Next
        Dim xFile, e, xPath As String
        Dim i, j, k, l As Integer
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        j = 0
        l = 0

        Dim FF As StreamWriter
        ' Split with a limit of 3 keeps any further words in the third part, so "A B C D" gives
        ' "A", "B", "C D". ReDim Preserve then ensures indices 0 to 3 exist, and a shorter name
        ' leaves the extra slots empty strings.
        Dim nameParts() As String = New String(3) {}
        nameParts = Split(cNAME, " ", 3)
        ReDim Preserve nameParts(3)
        For i = 0 To 3
            If IsNothing(nameParts(i)) Then nameParts(i) = ""
        Next
        ' When cOPF is 910 or 81 this file uses subtype "005" and its linked file "501"; any other
        ' value gives "051" and "511".
        cDoc = FJ & "30"
        If cOPF = 910 Or cOPF = 81 Then
            cDocSub = "005"
        Else
            cDocSub = "051"
        End If
        cDocVer = "12"
        ffNames = ""
        ' TN is left-padded to 10 characters and CN to 9, keeping the rightmost ones, so TN
        ' "12345678" becomes "0012345678" and CN "7" becomes "000000007". A TN longer than 10
        ' characters loses its leading characters.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & 1 & Strings.Right("000000000" & CN, 9) & "512" & YR & cDPI


        Dim dbCommand As OleDbCommand
        Dim tFile As String
        ' Deletes earlier files for this TN and document code with the same "512", year and cDPI
        ' suffix, so both subtypes of a previous run are removed before rewriting. A failed
        ' deletion leaves the loop through ErrFile2.
        For Each tFile In Directory.GetFiles(xPath)
            On Error GoTo ErrFile2
            If InStr(tFile, TN & cDoc) > 0 AndAlso InStr(tFile, "512" & YR & cDPI & ".") > 0 Then Kill(tFile)
        Next
' Reached both when the loop finishes and when a deletion fails.
ErrFile2:
        ' Clears any pending error state so the ErrWrite handler can take over for the writing
        ' phase.
        On Error GoTo -1
        On Error GoTo ErrWrite
        For i = 1 To 12
            If Pole(1, i).Text <> "" Then j = 1
        Next i
        e = FileN & ".xml"
        ' ffNames gathers each written file name, one per line, for the closing message.
        ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & e
        ' Append is False, so an existing file of the same name is overwritten. The encoding
        ' matches the XML declaration written next.
        FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
        FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & cDocVer & ".xsd"">")
        FF.WriteLine(" <DECLARHEAD>")
        FF.WriteLine("  <TIN>" & TN & "</TIN>")
        FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        FF.WriteLine("  <C_DOC_SUB>" & cDocSub & "</C_DOC_SUB>")
        ' CDec drops leading zeros, so "12" is written as 12.
        FF.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
        FF.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
        FF.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
        FF.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        FF.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        FF.WriteLine("  <PERIOD_MONTH>12</PERIOD_MONTH>")
        FF.WriteLine("  <PERIOD_TYPE>5</PERIOD_TYPE>")
        FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        FF.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
        FF.WriteLine("  <C_DOC_STAN>" & 1 & "</C_DOC_STAN>")
        FF.WriteLine("  <LINKED_DOCS>")

        ' The FILENAME here is FileN with the subtype swapped, which is the same name the second
        ' file is created under below.
        FF.WriteLine("    <DOC TYPE=""1"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & _
                     IIf(cOPF = 910 Or cOPF = 81, "501", "511") & "</C_DOC_SUB><C_DOC_VER>" & _
                     CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & _
                     "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & _
                     Replace(FileN, cDoc & cDocSub, cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "511"), 1, -1) & ".XML</FILENAME></DOC>")

        FF.WriteLine("  </LINKED_DOCS>")
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")

        FF.WriteLine(to_nil("HZY", YR, 0, 2))

        FF.WriteLine(to_nil("HTIN", TN, 0, 4))
        FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
        FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
        FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
        FF.WriteLine(to_nil("HKVED", cKVED, 0, 4))
        ' R05G1D gets a ddMMyyyy date only when ch05 is checked and the text parses as a date;
        ' otherwise the tag is written with an empty value.
        If ch05.Checked AndAlso IsDate(Pole(6, 9).Text) Then
            FF.WriteLine(to_nil("R05G1D", CDate(Pole(6, 9).Text).ToString("ddMMyyyy"), 0, 4))
        Else
            FF.WriteLine(to_nil("R05G1D", "", 0, 4))
        End If

        ' The cOPF test picks which checkbox pair applies: ch01 and ch02 (M061 and M062), or ch03
        ' and ch04 (M063 and M064). An unchecked box leaves out its marker and its date rows.
        If cOPF = 910 Or cOPF = 81 Then
            If ch01.Checked Then
                FF.WriteLine(to_nil("M061", "1", 0, 4))
                If IsDate(Pole(6, 1).Text) Then
                    FF.WriteLine(to_nil("R061G1D", CDate(Pole(6, 1).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R061G1D", "", 0, 4))
                End If

                If IsDate(Pole(6, 2).Text) Then
                    FF.WriteLine(to_nil("R061G2D", CDate(Pole(6, 2).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R061G2D", "", 0, 4))
                End If

                ' For the M061 block, rows 17 and 18 of column 6 supply the third and fourth
                ' dates.
                If IsDate(Pole(6, 17).Text) Then
                    FF.WriteLine(to_nil("R061G3D", CDate(Pole(6, 17).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R061G3D", "", 0, 4))
                End If

                If IsDate(Pole(6, 18).Text) Then
                    FF.WriteLine(to_nil("R061G4D", CDate(Pole(6, 18).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R061G4D", "", 0, 4))
                End If
            End If

            If ch02.Checked Then
                FF.WriteLine(to_nil("M062", "1", 0, 4))
                If IsDate(Pole(6, 3).Text) Then
                    FF.WriteLine(to_nil("R062G1D", CDate(Pole(6, 3).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R062G1D", "", 0, 4))
                End If

                If IsDate(Pole(6, 4).Text) Then
                    FF.WriteLine(to_nil("R062G2D", CDate(Pole(6, 4).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R062G2D", "", 0, 4))
                End If
            End If


        Else

            If ch03.Checked Then
                FF.WriteLine(to_nil("M063", "1", 0, 4))
                If IsDate(Pole(6, 5).Text) Then
                    FF.WriteLine(to_nil("R063G1D", CDate(Pole(6, 5).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R063G1D", "", 0, 4))
                End If

                If IsDate(Pole(6, 6).Text) Then
                    FF.WriteLine(to_nil("R063G2D", CDate(Pole(6, 6).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R063G2D", "", 0, 4))
                End If
            End If

            If ch04.Checked Then
                FF.WriteLine(to_nil("M064", "1", 0, 4))
                If IsDate(Pole(6, 7).Text) Then
                    FF.WriteLine(to_nil("R064G1D", CDate(Pole(6, 7).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R064G1D", "", 0, 4))
                End If

                If IsDate(Pole(6, 8).Text) Then
                    FF.WriteLine(to_nil("R064G2D", CDate(Pole(6, 8).Text).ToString("ddMMyyyy"), 0, 4))
                Else
                    FF.WriteLine(to_nil("R064G2D", "", 0, 4))
                End If
            End If

        End If

        ' TP picks the tag letter: 1 gives HZB, 6 gives HZE, and any other value gives HZG.
        FF.WriteLine(to_nil("HZ" & IIf(TP = 1, "B", IIf(TP = 6, "E", "G")), 1, 0, 2))
        FF.WriteLine(to_nil("R001G3", "1", 0, 4))
        FF.WriteLine(to_nil("R002G3", "", 0, 4))
        FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
        FF.WriteLine(" </DECLARBODY>")
        FF.WriteLine("</DECLAR>")
        FF.Close()


        ' Replace with count -1 swaps every occurrence of the document code and subtype, which
        ' produces the name announced in the first file's LINKED_DOCS.
        e = Replace(FileN, cDoc & cDocSub, cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "511"), 1, -1) & ".xml"
        ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & e
        FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
        FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        ' The schema name uses the linked subtype, not cDocSub.
        FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & IIf(cOPF = 910 Or cOPF = 81, "501", "511") & cDocVer & ".xsd"">")
        FF.WriteLine(" <DECLARHEAD>")
        FF.WriteLine("  <TIN>" & TN & "</TIN>")
        FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        FF.WriteLine("  <C_DOC_SUB>" & IIf(cOPF = 910 Or cOPF = 81, "501", "511") & "</C_DOC_SUB>")
        FF.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
        FF.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
        FF.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
        FF.WriteLine("  <C_REG>" & cREG & "</C_REG>")
        FF.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
        FF.WriteLine("  <PERIOD_MONTH>12</PERIOD_MONTH>")
        FF.WriteLine("  <PERIOD_TYPE>5</PERIOD_TYPE>")
        FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        FF.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
        FF.WriteLine("  <C_DOC_STAN>" & 1 & "</C_DOC_STAN>")
        FF.WriteLine("  <LINKED_DOCS>")
        ' TYPE "2" points back to the first file by its FileN name.
        FF.WriteLine("    <DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSub & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & 1 & "</C_DOC_STAN><FILENAME>" & FileN & ".XML</FILENAME></DOC>")
        FF.WriteLine("  </LINKED_DOCS>")
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")

        FF.WriteLine(to_nil("HZY", YR, 0, 2))

        ' TN gets a prefix by length: 8 characters take "БК", 9 take "П", and any other length
        ' takes none.
        FF.WriteLine(to_nil("HTINPF", IIf(TN.Length = 8, "БК", IIf(TN.Length = 9, "П", "")) & TN, 0, 4))
        FF.WriteLine(to_nil("HLNAME", nameParts(0), 0, 4))
        FF.WriteLine(to_nil("HPNAME", nameParts(1), 0, 4))
        FF.WriteLine(to_nil("HFNAME", nameParts(2), 0, 4))

        ' Grid columns 1 to 5 map to tags G2 to G6 on three-digit rows, so Pole(4, 3) is written
        ' as R003G5.
        For i = 1 To 12
            FF.WriteLine(to_nil("R" & i.ToString("000") & "G2", Pole(1, i).Text, 0, 5))
            FF.WriteLine(to_nil("R" & i.ToString("000") & "G3", Pole(2, i).Text, 0, 5))
            FF.WriteLine(to_nil("R" & i.ToString("000") & "G4", Pole(3, i).Text, 0, 5))
            FF.WriteLine(to_nil("R" & i.ToString("000") & "G5", Pole(4, i).Text, 0, 5))
            FF.WriteLine(to_nil("R" & i.ToString("000") & "G6", Pole(5, i).Text, 0, 5))
        Next i

        ' Row 13 holds the totals; only columns 2, 3 and 5 are written, each passed through to_num
        ' with 2.
        FF.WriteLine(to_nil("R01G3", to_num(Pole(2, 13).Text, 2), 0, 5))
        FF.WriteLine(to_nil("R01G4", to_num(Pole(3, 13).Text, 2), 0, 5))
        FF.WriteLine(to_nil("R01G6", to_num(Pole(5, 13).Text, 2), 0, 5))

        FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
        FF.WriteLine(" </DECLARBODY>")
        FF.WriteLine("</DECLAR>")
        FF.Close()
        ' In "output" mode no database row is touched and no dialog is shown.
        If NoPrn = False Then Exit Sub

        FieldSave(True)
        dbCommand = New OleDbCommand
        dbCommand.Connection = dbZvit
        ' OleDb binds "?" placeholders by position, so the parameters must be added in this order,
        ' FN first and then GUIDzv. If() sends an empty string in place of Nothing.
        dbCommand.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
        dbCommand.Parameters.AddWithValue("@FN", If(FileN, ""))
        dbCommand.Parameters.AddWithValue("@GUIDzv", If(GUIDzv, ""))
        dbCommand.ExecuteNonQuery()
        ' The ZvitOK button caption is passed only when ZvitOK is set. A result of 1 copies the
        ' files to the flash drive. The folder's last "\" is doubled so the closing quote stays a
        ' quote (a lone \" escapes it, and Mono then refuses to start the program).
        If mBox("Файли сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
            mnuExp2Flash_Click(5)
        Else
            ' A result of 2 starts the program at ZvitOKpath with TN and the quoted folder as
            ' arguments.
            If mRes = 2 Then Process.Start(ZvitOKpath, TN & " """ & xPath & "\\""")
        End If
        Exit Sub
ErrWrite:
        ' FF is still Nothing if the error came before the first writer was opened. Closing it
        ' otherwise flushes whatever was already written.
        If FF IsNot Nothing Then FF.Close()
        ' The error text is shown, and the method ends without the database update or the dialog.
        mBox(Err.Description, 1, 0, "ОК", "", "", "", 2)
    End Sub

End Class
