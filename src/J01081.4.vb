Imports System.IO
Imports System.Text
Partial Public Class J01081
    ''' <summary>
    ''' Writes the declaration and one file for each appendix page that Addons shows (РІ, ПЗ, ЗП,
    ''' АМ), into send when NoPrn is True and into output for printing when it is False. The pages
    ''' the form flags as not implemented (АВ, ПН, ТЦ, ЦП) are not written.
    ''' </summary>
    Private Sub formFile(ByVal NoPrn As Boolean)
        On Error Resume Next
        Dim e, lnk, xPath As String
        Dim i, j, k As Integer
        Dim FF As StreamWriter
        ' Declaration first, then the appendices: their page, C_DOC_SUB (appendix number & "81")
        ' and the first and last field they hold.
        Dim dod() As TabPage = {TabPage1, TabPage2, TabPage3, TabPage4, TabPage7}
        Dim dSub() As String = {"081", "181", "281", "381", "681"}
        Dim dFrom() As Integer = {1, 28, 96, 124, 133}
        Dim dTo() As Integer = {27, 95, 123, 132, 211}
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        cDoc = "J01"
        cDocSub = "081"
        ' The class name carries no version: this is the one before J0108104's 04.
        cDocVer = "03"
        ffNames = ""
        ' cDPI, TN padded to 10, J01 081 03, C_DOC_STAN = TP, C_DOC_TYPE 00 and CN padded to 7,
        ' PERIOD_TYPE (2 quarter, 3 half-year, 4 nine months, 5 year), PERIOD_MONTH, YR, cDPI.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & Strings.Right("000000000" & CN, 9) & (MN + 1) & (MN * 3).ToString("00") & YR & cDPI

        ' Older files of this declaration and its appendices for the same period go, whatever
        ' their CN or TP.
        For Each tFile As String In Directory.GetFiles(xPath)
            If Path.GetFileName(tFile) Like "*" & TN & cDoc & "?81" & cDocVer & "*" & Strings.Right(FileN, 11) & ".xml" Then Kill(tFile)
        Next
        On Error GoTo ErrWrite

        lnk = ""
        For k = 1 To 4
            If TabControl1.TabPages.Contains(dod(k)) Then
                j += 1
                lnk &= "    <DOC TYPE=""1"" NUM=""" & j & """><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & dSub(k) & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & _
                    "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & TP & "</C_DOC_STAN><FILENAME>" & _
                    Replace(FileN, cDoc & cDocSub, cDoc & dSub(k)) & ".XML</FILENAME></DOC>" & vbCrLf
            End If
        Next

        For k = 0 To 4
            If k > 0 AndAlso Not TabControl1.TabPages.Contains(dod(k)) Then Continue For
            e = Replace(FileN, cDoc & cDocSub, cDoc & dSub(k)) & ".xml"
            ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & e
            FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
            FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & dSub(k) & cDocVer & ".xsd"">")
            FF.WriteLine(" <DECLARHEAD>")
            FF.WriteLine("  <TIN>" & TN & "</TIN>")
            FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            FF.WriteLine("  <C_DOC_SUB>" & dSub(k) & "</C_DOC_SUB>")
            FF.WriteLine("  <C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER>")
            FF.WriteLine("  <C_DOC_TYPE>0</C_DOC_TYPE>")
            FF.WriteLine("  <C_DOC_CNT>" & CN & "</C_DOC_CNT>")
            FF.WriteLine("  <C_REG>" & cREG & "</C_REG>")
            FF.WriteLine("  <C_RAJ>" & cRAJ & "</C_RAJ>")
            FF.WriteLine("  <PERIOD_MONTH>" & MN * 3 & "</PERIOD_MONTH>")
            FF.WriteLine("  <PERIOD_TYPE>" & MN + 1 & "</PERIOD_TYPE>")
            FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
            FF.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
            FF.WriteLine("  <C_DOC_STAN>" & TP & "</C_DOC_STAN>")
            ' The declaration links every appendix written (TYPE 1), each appendix links back to
            ' the declaration (TYPE 2).
            If k > 0 Then lnk = "    <DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSub & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & _
                "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & TP & "</C_DOC_STAN><FILENAME>" & FileN & ".XML</FILENAME></DOC>" & vbCrLf
            If lnk <> "" Then FF.Write("  <LINKED_DOCS>" & vbCrLf & lnk & "  </LINKED_DOCS>" & vbCrLf)
            FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            FF.WriteLine(" </DECLARHEAD>")
            FF.WriteLine(" <DECLARBODY>")
            If k = 0 Then
                ' TP 1 gives HZ, 2 HZN (new), 3 HZU (correcting).
                FF.WriteLine(to_nil("HZ" & IIf(TP = 1, "", IIf(TP = 2, "N", "U")), 1, 0, 4))
                FF.WriteLine(to_nil("HZY", YR, 0, 4))
                FF.WriteLine(to_nil("HZKV", MN, 0, 4))
                FF.WriteLine(to_nil("HTIN", TN, 0, 4))
                FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
                FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
                FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
                FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
                FF.WriteLine(to_nil("HKVED", cKVED, 0, 4))
                ' The financial statements attached, chk1 to chk5.
                For i = 1 To 5
                    FF.WriteLine(to_nil("HFZ" & i, IIf(CType(Me.Controls("chk" & i), CheckBox).Checked, 1, ""), 0, 4))
                Next
                FF.WriteLine(to_nil("HLIQ", IIf(chkLIQ.Checked, 1, ""), 0, 4))
                FF.WriteLine(to_nil("HTYP", IIf(cmbTYP.SelectedIndex > 0, cmbTYP.SelectedIndex, ""), 0, 4))
            End If
            ' The tag is the field's name without its "_dN" ending; in a "XXXX" table name the part
            ' after "_" is the ROWNUM.
            For i = dFrom(k) To dTo(k)
                j = InStr(pole(i).Name, "_")
                FF.WriteLine(to_nil(If(j > 0, Strings.Left(pole(i).Name, j - 1), pole(i).Name), pole(i).Text, IIf(Mid(pole(i).Name, 4, 4) = "XXXX", Mid(pole(i).Name, j + 1), 0), 4))
            Next
            FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
            FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
            FF.WriteLine(" </DECLARBODY>")
            FF.WriteLine("</DECLAR>")
            FF.Close()
        Next
        If NoPrn = False Then Exit Sub

        FieldSave(True)
        cmd = New OleDb.OleDbCommand
        cmd.Connection = dbZvit
        cmd.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
        cmd.Parameters.AddWithValue("@FN", FileN)
        cmd.Parameters.AddWithValue("@GUIDzv", GUIDzv)
        cmd.ExecuteNonQuery()
        ' "На флешку" (1) copies the files out; ZvitOK (2) is offered only when ZvitOK is set.
        If mBox("Файл(и) сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
            mnuExp2Flash_Click()
        Else
            If mRes = 2 Then Process.Start(ZvitOKpath, TN & " """ & xPath & "\\""")
        End If
        Exit Sub
ErrWrite:
        If FF IsNot Nothing Then FF.Close()
        mBox(Err.Description, 1, 0, "ОК", "", "", "", 2)
    End Sub
End Class
