Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Partial Public Class J01033

    ''' <summary>
    ''' Writes the F0103x declaration: into send\ with NoPrn True (then saves, records FN and
    ''' offers the flash drive and ZvitOK), into output\ for printing with NoPrn False.
    ''' </summary>
    Private Sub formFile5(ByVal NoPrn As Boolean)
        On Error Resume Next
        Dim e, xPath, kv() As String
        Dim i, j, pMN, pTP As Integer
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")

        Dim FF As StreamWriter
        cDoc = FJ & "01"
        cDocSub = "033"
        ' The class name carries no version; the 5 of formFile5 gives version 05.
        cDocVer = "05"
        ffNames = ""
        ' MN 1 to 4 are the cumulative quarter, half year, 9 months and year (period types 2 to 5,
        ' months 3 to 12). MN 5, the monthly reference filing, is the month before DReg, as
        ' FieldSave stores it.
        If MN < 5 Then
            pTP = MN + 1
            pMN = MN * 3
        Else
            pTP = 1
            pMN = Month(DateAdd(DateInterval.Month, -1, DReg))
        End If
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & Strings.Right("000000000" & CN, 9) & pTP & pMN.ToString("00") & YR & cDPI

        Dim dbCommand As OleDbCommand
        Dim tFile As String
        For Each tFile In Directory.GetFiles(xPath)
            On Error GoTo ErrFile2
            ' Every earlier file of this report and period goes, whatever its type and number.
            If InStr(tFile, TN & cDoc & cDocSub) > 0 AndAlso InStr(tFile, pTP & pMN.ToString("00") & YR & cDPI & ".") > 0 Then Kill(tFile)
        Next
ErrFile2:
        On Error GoTo -1
        On Error GoTo ErrWrite
        ' The KVED item is "code  name".
        kv = Split(cmbKVED.Text, "  ", 2)
        ReDim Preserve kv(1)
        e = FileN & ".xml"
        ffNames = e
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
        FF.WriteLine("  <PERIOD_MONTH>" & pMN & "</PERIOD_MONTH>")
        FF.WriteLine("  <PERIOD_TYPE>" & pTP & "</PERIOD_TYPE>")
        FF.WriteLine("  <PERIOD_YEAR>" & YR & "</PERIOD_YEAR>")
        FF.WriteLine("  <C_STI_ORIG>" & num(cDPI, 0) & "</C_STI_ORIG>")
        FF.WriteLine("  <C_DOC_STAN>" & TP & "</C_DOC_STAN>")
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")
        ' TP 1 gives HZ, TP 2 HZN and TP 3 HZU.
        FF.WriteLine(to_nil("HZ" & IIf(TP = 1, "", IIf(TP = 2, "N", "U")), 1, 0, 4))
        FF.WriteLine(to_nil("HZY", YR, 0, 4))
        FF.WriteLine(to_nil(IIf(MN < 5, "HZKV", "HZM"), IIf(MN < 5, MN, pMN), 0, 4))
        FF.WriteLine(to_nil("HTIN", TN, 0, 4))
        FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
        FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
        FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
        FF.WriteLine(to_nil("HKVED", kv(0), 0, 4))
        FF.WriteLine(to_nil("HNKVED", kv(1), 0, 4))
        FF.WriteLine(to_nil("HKVP", IIf(chkKV.Checked, 1, ""), 0, 4))
        FF.WriteLine(to_nil("HNP", txt3gr90.Text, 0, 4))

        ' The rows FieldSave keeps: Pole(i, j) is written as RiiGj, so Pole(9, 4) is R09G4.
        For i = 1 To 9
            If i = 1 Or i = 4 Or i = 5 Or i >= 8 Then
                For j = 1 To 4
                    FF.WriteLine(to_nil("R" & i.ToString("00") & "G" & j, Pole(i, j).Text, 0, 4))
                Next j
            End If
        Next i
        FF.WriteLine(to_nil("R09G9", txt4gr99.Text, 0, 4))
        ' Itog's split of the income and the tax: ZvTab(i) is written as R1iiG3.
        For i = 1 To 12
            FF.WriteLine(to_nil("R1" & i.ToString("00") & "G3", to_nul(ZvTab(i)), 0, 4))
        Next i
        FF.WriteLine(to_nil("HBOS", sNAME, 0, 4))
        FF.WriteLine(to_nil("HFILL", FDate, 0, 4))
        FF.WriteLine(" </DECLARBODY>")
        FF.WriteLine("</DECLAR>")
        FF.Close()
        If NoPrn = False Then Exit Sub

        FieldSave(True)
        dbCommand = New OleDbCommand
        dbCommand.Connection = dbZvit
        dbCommand.CommandText = "UPDATE ZVREG SET FN=? WHERE GUIDzv=?"
        dbCommand.Parameters.AddWithValue("@FN", If(FileN, ""))
        dbCommand.Parameters.AddWithValue("@GUIDzv", If(GUIDzv, ""))
        dbCommand.ExecuteNonQuery()
        If mBox("Файл сформовано: " & xPath & "\" & vbCrLf & ffNames, IIf(ZvitOK, 3, 2), 0, "ОК", "На флешку", IIf(ZvitOK, "ZvitOK", ""), "", 0) = 1 Then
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
