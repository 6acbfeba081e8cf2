Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Partial Public Class J01035

    ''' <summary>
    ''' Writes the J01035 declaration: into send\ with NoPrn True (then saves, records FN and
    ''' offers the flash drive and ZvitOK), into output\ for printing with NoPrn False. Nothing is
    ''' written while tHNY is empty.
    ''' </summary>
    Private Sub formFile(ByVal NoPrn As Boolean)
        Dim e, xPath As String
        Dim i, j As Integer
        If tHNY.Text = "" Then
            mBox("Вкажіть порядковий № за рік перед формуванням файлу та друком", 1, 0, "ОК", "", "", "", 2)
            Exit Sub
        End If
        On Error Resume Next
        xPath = Application.StartupPath & IIf(NoPrn, "\send", "\output")

        Dim FF As StreamWriter
        cDoc = FJ & "01"
        cDocSub = "035"
        ' The class name carries no version; version 05 is taken, as for F01033.
        cDocVer = "05"
        ' MN 1 to 4 are the cumulative quarter, half year, 9 months and year: period types 2 to 5,
        ' months MN * 3.
        FileN = cDPI & Strings.Right("0000000000" & TN, 10) & cDoc & cDocSub & cDocVer & TP & Strings.Right("000000000" & CN, 9) & (MN + 1) & (MN * 3).ToString("00") & YR & cDPI

        Dim dbCommand As OleDbCommand
        Dim tFile As String
        For Each tFile In Directory.GetFiles(xPath)
            On Error GoTo ErrFile2
            ' Every earlier file of this report and period goes, whatever its type and number.
            If InStr(tFile, TN & cDoc & cDocSub) > 0 AndAlso InStr(tFile, (MN + 1) & (MN * 3).ToString("00") & YR & cDPI & ".") > 0 Then Kill(tFile)
        Next
ErrFile2:
        On Error GoTo -1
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
        FF.WriteLine("  <D_FILL>" & FDate & "</D_FILL>")
        FF.WriteLine("  <SOFTWARE>" & frmName & "</SOFTWARE>")
        FF.WriteLine(" </DECLARHEAD>")
        FF.WriteLine(" <DECLARBODY>")
        ' TP 1 gives HZ, TP 2 HZN and TP 3 HZU.
        FF.WriteLine(to_nil("HZ" & IIf(TP = 1, "", IIf(TP = 2, "N", "U")), 1, 0, 4))
        FF.WriteLine(to_nil("HZY", YR, 0, 4))
        FF.WriteLine(to_nil("HZKV", MN, 0, 4))
        FF.WriteLine(to_nil("HNY", tHNY.Text, 0, 4))
        FF.WriteLine(to_nil("HTIN", TN, 0, 4))
        FF.WriteLine(to_nil("HNAME", cNAME, 0, 4))
        FF.WriteLine(to_nil("HLOC", cZIP & ", " & nOBL & cAdr, 0, 4))
        FF.WriteLine(to_nil("HTEL", cTel, 0, 4))
        FF.WriteLine(to_nil("HKSTI", num(cDPI, 0), 0, 4))
        FF.WriteLine(to_nil("HKOPFG", cOPF, 0, 4))

        ' Pole(i, j) is written as RiiGj, so Pole(3, 4) is R03G4; row 4 only in a TP 3 filing.
        For i = 1 To IIf(TP = 3, 4, 3)
            For j = 1 To 4
                FF.WriteLine(to_nil("R" & i.ToString("00") & "G" & j, Pole(i, j).Text, 0, 4))
            Next j
        Next i
        ' The quarter's dues at the two rates.
        FF.WriteLine(to_nil("R03G5", txN2.Text, 0, 4))
        FF.WriteLine(to_nil("R03G6", txN4.Text, 0, 4))
        FF.WriteLine(to_nil("HKBOS", cDir(1, 1), 0, 4))
        FF.WriteLine(to_nil("HBOS", sDir(1), 0, 4))
        FF.WriteLine(to_nil("HKBUH", cDir(2, 1), 0, 4))
        FF.WriteLine(to_nil("HBUH", sDir(2), 0, 4))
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
