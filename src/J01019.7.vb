Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the report and, when the ГД lines 9, 22 or 27 of the newer layout are not zero, its ГД
    ''' appendix. NoPrn picks the folder (\send when True, \output for printing when False), and only
    ''' a NoPrn run saves, updates the register and shows the prompt.
    ''' </summary>
    Private Sub formFile(ByVal NoPrn As Boolean)
        On Error Resume Next
        Dim xFile, e, xPath As String
        Dim i As Integer
        Dim GD As Boolean
        Dim FF As StreamWriter
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")
        ' The newer layout is the one Loading put the fields of Panel2 into.
        Dim NewF As Boolean = pole(1).Parent Is Panel2
        GD = NewF AndAlso (num(pole(9).Text, 2) <> 0 OrElse num(pole(22).Text, 2) <> 0 OrElse num(pole(27).Text, 2) <> 0)
        cDoc = "J01"
        cDocSub = "019"
        ' The form's name carries no version: the designer slice J0101903 names 03 for the newer
        ' layout, and the older layout takes the version before it. The ГД appendix is 119 and keeps
        ' the report's version, as Button3 builds its name by changing the subtype alone.
        cDocVer = IIf(NewF, "03", "02")
        cDocSubD = "119"
        ffNames = ""
        ' Name layout is cDPI, TN padded to 10, cDoc, cDocSub, cDocVer, TP, CN padded to 9, the
        ' period type (2 quarter, 3 half-year, 4 nine months, 5 year), the last month of the
        ' period, YR, cDPI.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & Strings.Right("000000000" & CN, 9) & (MN + 1) & (MN * 3).ToString("00") & YR & cDPI

        Dim dbCommand As OleDbCommand
        For Each xFile In Directory.GetFiles(xPath)
            On Error GoTo ErrFile
            ' Older files of this report and its appendix for the same period are deleted.
            If (InStr(xFile, TN & cDoc & cDocSub) > 0 Or InStr(xFile, TN & cDoc & cDocSubD) > 0) AndAlso InStr(xFile, (MN + 1) & (MN * 3).ToString("00") & YR & cDPI & ".") > 0 Then Kill(xFile)
        Next
ErrFile:
        On Error GoTo -1
        On Error GoTo ErrWrite
        e = FileN & ".xml"
        ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & e
        FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
        FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSub & cDocVer & ".xsd"">")
        FF.WriteLine(" <DECLARHEAD>")
        FF.WriteLine("  <TIN>" & TN & "</TIN>")
        FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
        FF.WriteLine("  <C_DOC_SUB>" & cDocSub & "</C_DOC_SUB>")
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
        If GD Then
            FF.WriteLine("  <LINKED_DOCS>")
            FF.WriteLine("    <DOC TYPE=""1"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSubD & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & TP & "</C_DOC_STAN><FILENAME>" & Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD) & ".XML</FILENAME></DOC>")
            FF.WriteLine("  </LINKED_DOCS>")
        End If
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")
        ' TP 1 gives HZ, TP 2 HZN and TP 3 HZU; MN 1..4 gives the quarter, half-year, nine months
        ' or year.
        FF.WriteLine(to_nil("HZ" & Choose(TP, "", "N", "U"), 1, 0, 2))
        FF.WriteLine(to_nil("HZY", YR, 0, 2))
        FF.WriteLine(to_nil(Choose(MN, "H1KV", "HHY", "H3KV", "HY"), 1, 0, 2))
        FF.WriteLine(to_nil("HTIN", TN, 0, 4))
        FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
        FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
        FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
        FF.WriteLine(to_nil("HSTI", nDPI, 0, 4))
        FF.WriteLine(to_nil("HNONPR", txtON.Text, 0, 4))
        If IsDate(txtRD.Text) Then
            FF.WriteLine(to_nil("HDRISH", CDate(txtRD.Text).ToString("ddMMyyyy"), 0, 4))
        Else
            FF.WriteLine(to_nil("HDRISH", "", 0, 4))
        End If
        FF.WriteLine(to_nil("HNRISH", txtRN.Text, 0, 4))
        For i = 1 To 12
            FF.WriteLine(to_nil("HCHK" & i, IIf(CType(Me.Controls("chk" & i), CheckBox).Checked, 1, ""), 0, 4))
        Next
        ' Fields 1..40 carry the official field names Loading gave them; the correction group
        ' (gbVP or gbVP2) is written only for TP 3. A "-" typed in the penalty is written empty.
        For i = 1 To 40
            If Not IsNothing(pole(i)) AndAlso (TP = 3 OrElse Strings.Left(pole(i).Parent.Name, 4) <> "gbVP") Then
                FF.WriteLine(to_nil(pole(i).Name, IIf(pole(i).Text = "-", "", pole(i).Text), 0, 4))
            End If
        Next
        FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
        FF.WriteLine(" </DECLARBODY>")
        FF.WriteLine("</DECLAR>")
        FF.Close()

        If GD Then
            e = Replace(FileN, cDoc & cDocSub, cDoc & cDocSubD) & ".xml"
            ffNames = ffNames & IIf(ffNames = "", "", vbCrLf) & e
            FF = New StreamWriter(xPath & "\" & e, False, Encoding.GetEncoding(1251))
            FF.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
            FF.WriteLine("<DECLAR xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:noNamespaceSchemaLocation=""" & cDoc & cDocSubD & cDocVer & ".xsd"">")
            FF.WriteLine(" <DECLARHEAD>")
            FF.WriteLine("  <TIN>" & TN & "</TIN>")
            FF.WriteLine("  <C_DOC>" & cDoc & "</C_DOC>")
            FF.WriteLine("  <C_DOC_SUB>" & cDocSubD & "</C_DOC_SUB>")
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
            FF.WriteLine("  <LINKED_DOCS>")
            FF.WriteLine("    <DOC TYPE=""2"" NUM=""1""><C_DOC>" & cDoc & "</C_DOC><C_DOC_SUB>" & cDocSub & "</C_DOC_SUB><C_DOC_VER>" & CDec(cDocVer) & "</C_DOC_VER><C_DOC_TYPE>0</C_DOC_TYPE><C_DOC_CNT>" & CN & "</C_DOC_CNT><C_DOC_STAN>" & TP & "</C_DOC_STAN><FILENAME>" & FileN & ".XML</FILENAME></DOC>")
            FF.WriteLine("  </LINKED_DOCS>")
            FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
            FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
            FF.WriteLine(" </DECLARHEAD>")
            FF.WriteLine(" <DECLARBODY>")
            FF.WriteLine(to_nil("HZY", YR, 0, 2))
            FF.WriteLine(to_nil("HTIN", TN, 0, 4))
            FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
            ' Slots 101..805 hold the gd cells row by row. The tag is the name from its 5th
            ' character (gd01T1RXXXXG21S gives T1RXXXXG21S), the row its 3rd and 4th; empty cells
            ' are left out and dates (names ending in D) are written as ddMMyyyy.
            For i = 101 To 805
                If Not IsNothing(pole(i)) AndAlso pole(i).Text <> "" Then
                    If Strings.Right(pole(i).Name, 1) = "D" AndAlso IsDate(pole(i).Text) Then
                        FF.WriteLine(to_nil(Mid(pole(i).Name, 5), CDate(pole(i).Text).ToString("ddMMyyyy"), CInt(Mid(pole(i).Name, 3, 2)), 4))
                    Else
                        FF.WriteLine(to_nil(Mid(pole(i).Name, 5), pole(i).Text, CInt(Mid(pole(i).Name, 3, 2)), 4))
                    End If
                End If
            Next
            FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
            FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
            FF.WriteLine(" </DECLARBODY>")
            FF.WriteLine("</DECLAR>")
            FF.Close()
        End If
        If NoPrn = False Then Exit Sub

        FieldSave(True)
        dbCommand = New OleDbCommand
        dbCommand.Connection = dbZvit
        dbCommand.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
        dbCommand.Parameters.AddWithValue("@FN", If(FileN, ""))
        dbCommand.Parameters.AddWithValue("@GUIDzv", If(GUIDzv, ""))
        dbCommand.ExecuteNonQuery()
        ' A result of 1 copies the files to the flash drive; the ZvitOK button is shown only when
        ' ZvitOK is set.
        If mBox("Файли сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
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
