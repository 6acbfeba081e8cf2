' Holds the application-wide state and shared helpers for a Windows Forms program that keeps
' report data in OLE DB databases and turns it into XML and PDF files. The formatting helpers
' (num, to_num, to_nul, to_nil, Quot) turn form text into SQL literals, decimals and XML element
' lines. to_nul's "[x]" result is the marker that to_nil writes as an xsi:nil element. The public
' comZvit and readZvit pair is reused by stav_NBU, InfoVer and UpVersion, so each of them replaces
' whatever command or reader a caller had left there. UpVersion needs dbZvit and dbSpr open and
' re-reads the stored version through InfoVer before every migration step. The file helpers move
' generated files from the send folder to removable media, zip them, and print them by running
' Java over an extracted .fo template.
Option Explicit On

Imports System.IO
Imports System.Data.OleDb
Imports System.Text
Imports System.Math
Imports System.Threading
Imports System.Diagnostics
Imports System.ComponentModel
Imports Microsoft.Win32
Imports Ionic.Zip

Module Module1
    ''' <summary>
    ''' dbZvit is the connection holding Info, REG, ZVREG and the Zv tables used below; dbSpr holds
    ''' STAVKA_NBU and ORGS. Both must be open before stav_NBU, InfoVer or UpVersion run.
    ''' </summary>
    Public dbZvit, dbRee, dbSpr As OleDbConnection
    Public FZVIT As Boolean
    Public frmName As String
    ''' <summary>
    ''' comZvit and readZvit are shared scratch objects: stav_NBU, InfoVer and UpVersion each assign
    ''' a new command and reader to them, so any reader a caller holds in readZvit must be finished
    ''' before calling them.
    ''' </summary>
    Public comRee, comZvit, comSpr As OleDbCommand
    Public readRee, readZvit, readSpr As OleDbDataReader
    Public Criter, crTIN As String
    Public Frm As Integer
    Public FJ, GUIDzv, TN, ZV As String
    Public TP, YR, MN, CN As Integer
    Public Pole(,) As Control
    Public p() As Decimal
    Public ZO(,) As Decimal
    Public FileN As String
    Public mzp As Decimal
    'Док э з препдом+
    Public cDoc, cDocSub, cDocVer, cDocSubD, cDocVerD As String
    Public cDPI, nDPI As String
    Public cSTI As Integer
    Public aSTI As String
    Public cPFU, cBnkMFO, cBnkNAM, cBnkCHT As String
    Public nREG, nRAJ, cREG, cRAJ, nOBL, cNAME, sNAME As String
    Public cTel, cTelP, cTelB, cEmail, cKVED As String
    Public sKVED(,) As String
    Public cDir(,) As String
    Public sDir() As String
    Public cAdr, nCity, cCity, cStreet, cBuild, cApt, cZIP, cTerrit, cNum As String
    Public cRISK As Integer
    Public nOPF As String
    Public cOPF, cPodat As Integer
    Public cMIN As String
    Public cBudj, cUTOG, cInva As Boolean
    Public cmdJ As String
    Public AED As Byte
    Public SQL As String
    Public cmd, cmdCat As OleDbCommand
    Public rdrCat As OleDbDataReader
    Public MonName() As String
    'Кінец допов
    Public poleChange, FieldChanged As Boolean
    Public NewVers As String
    ''' <summary>
    ''' InfoVers holds Info.Vers split on dots into at most four parts by InfoVer; UpVersion packs
    ''' them as parts(0)*1000000 + parts(1)*10000 + parts(2)*100 + parts(3).
    ''' </summary>
    Public InfoVers() As String
    ''' <summary>
    ''' VerProg receives that packed database version at the end of UpVersion.
    ''' </summary>
    Public VerSite, VerProg As Decimal
    ''' <summary>
    ''' SysSep is untyped; num and to_num compare it with "." and "," to decide which decimal
    ''' separator the input is rewritten to.
    ''' </summary>
    Public SysSep
    Public LT As Point
    Public FDate, ClrPrfl As String
    Public tmpFDate, DReg As Date
    ''' <summary>
    ''' Siz scales the button positions, button widths and dialog height that mBox sets.
    ''' </summary>
    Public Siz As Decimal
    Public tmp As Integer
    ''' <summary>
    ''' StavNBU keeps the last rate Penia fetched.
    ''' </summary>
    Public StavNBU As Decimal
    ''' <summary>
    ''' mRes is the value mBox returns; ExpFlash also reads it after mBox to tell the third button
    ''' (2) from the others.
    ''' </summary>
    Public mRes As Integer
    Public ZvitOK As Boolean
    Public ZvitOKpath As String
    Public ffNames As String
    Public frmArr(,) As Integer
    Public frmElse() As String
    Public intInputBoxCancel As Integer
    ''' <summary>
    ''' mBoxShow gates mBox: the dialog is shown only while it is False.
    ''' </summary>
    Public isOpening, mBoxShow As Boolean

    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Long, _
     ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As _
     String, ByVal nShowCmd As Long) As Long

    'Функция переключения текущего языка
    ' -----------------------------------------------------------------------------
    'Функция переключения текущего языка ввода
    ' -----------------------------------------------------------------------------
    Public Declare Function ActivateKeyboardLayout Lib "user32" _
    (ByVal HKL As Long, ByVal flags As Long) As Long

    ' -----------------------------------------------------------------------------
    'Функция для получения кода текущей клавиатуры
    ' -----------------------------------------------------------------------------
    Public Declare Function GetKeyboardLayout Lib "user32" _
    (ByVal dwLayout As Long) As Long

    ' -----------------------------------------------------------------------------
    'Функция для получения имени  текущей клавиатуры (HKL)
    ' -----------------------------------------------------------------------------
    Public Declare Function GetKeyboardLayoutName Lib "user32" Alias _
   "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Long


    ''' <summary>
    ''' Pins obj, reads its address as a 32-bit integer and frees the pin before returning, so the
    ''' number is the address at the moment of the call only.
    ''' </summary>
    Public Function StrPtr(ByVal obj As Object) As Integer
        Dim hnd As System.Runtime.InteropServices.GCHandle = _
        System.Runtime.InteropServices.GCHandle.Alloc(obj, _
        System.Runtime.InteropServices.GCHandleType.Pinned)
        StrPtr = hnd.AddrOfPinnedObject().ToInt32
        hnd.Free()
    End Function

    ''' <summary>
    ''' mTXT is the message, mKOL the number of visible buttons (bt0 to bt3 get captions m0 to m3 in
    ''' that order), mDEF the index of the button Enter presses, and mTYP picks the picture (1, 2,
    ''' or anything else for the default). The result is mRes as it stands after the dialog closes,
    ''' having been reset to 0 here first.
    ''' </summary>
    Function mBox(ByVal mTXT As String, ByVal mKOL As Integer, ByVal mDEF As Integer, Optional ByVal m0 As String = "Відміна", Optional ByVal m1 As String = "ОК", Optional ByVal m2 As String = "", Optional ByVal m3 As String = "", Optional ByVal mTYP As Integer = 0) As Integer
        mRes = 0
        Dim mMSG() As Object = New Object() {m0, m1, m2, m3}
        ' One button is placed wide and centred; two buttons sit side by side with bt1 to the left
        ' of bt0. With three or four buttons the positions are left as they are.
        If mKOL = 1 Then
            Dialog1.bt0.Left = 250 * Siz
            Dialog1.bt0.Width = 185 * Siz
        End If
        If mKOL = 2 Then
            Dialog1.bt0.Left = 298 * Siz
            Dialog1.bt1.Left = 155 * Siz
            Dialog1.bt0.Width = 137 * Siz
            Dialog1.bt1.Width = 137 * Siz
        End If
        Dialog1.Label1.Text = mTXT
        Dim i As Integer
        ' Buttons from index mKOL up to 3 are hidden, so mKOL = 2 hides bt2 and bt3.
        For i = 0 To 3
            If i < mKOL Then
                Dialog1.Controls("bt" & i).Text = mMSG(i)
            Else
                Dialog1.Controls("bt" & i).Visible = False
            End If
        Next
        Select Case mTYP
            Case 1
                Dialog1.PictureBox1.Image = My.Resources.fzd1
            Case 2
                Dialog1.PictureBox1.Image = My.Resources.fzd2
            Case Else
                Dialog1.PictureBox1.Image = My.Resources.fzd0
        End Select
        ' mDEF must be between 0 and 3, since it names the control "bt" & mDEF.
        Dialog1.AcceptButton = Dialog1.Controls("bt" & mDEF)
        Dialog1.Height *= Siz
        ' The flag is set before ShowDialog, so a later mBox call made while it is still True only
        ' fills the dialog and returns mRes without showing anything.
        If (mBoxShow = False) Then
            mBoxShow = True
            Dialog1.ShowDialog()
        End If
        Return mRes
    End Function

    'Записати XML на флеш
    Sub ExpFlash(ByVal FileN As String)
        ' Any runtime error jumps to L2, which offers to start the whole export again from L1.
        On Error GoTo L2
L1:
        Dim Cnt, DirPath, FoundFile As String
        Dim oneDrive, DirOnFlash() As IO.DriveInfo
        Dim flash As String
        Dim CntF As Integer
        Dim DirTemp As String
        Cnt = ""
        FoundFile = ""
        'Знаходим флешку
        DirOnFlash = System.IO.DriveInfo.GetDrives()
        CntF = 0
        flash = Application.StartupPath
        For Each oneDrive In DirOnFlash
            If oneDrive.DriveType = System.IO.DriveType.Removable Then
                flash = oneDrive.Name
                CntF = CntF + 1
            End If
        Next
        '-----знайшли---
        mRes = 0
        ' With no removable drive the user picks Exit (0), To folder (2) or Retry, and any other
        ' answer rescans from L1. Choice 2 skips to the picker with mRes at 2, which later lets a
        ' non-removable target through and stops the TN and period subfolders from being appended.
        If CntF = 0 Then
            If mBox("Встановіть флеш-носій та повторіть спробу", 3, 1, "Вийти", "Повторити", "В папку...", , 2) = 0 Then Exit Sub
            If mRes = 2 Then GoTo L1_1
            GoTo L1
        End If
L1_1:
        Form2.FolderBrowserDialog1.SelectedPath = flash
        If Form2.FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
        DirPath = Form2.FolderBrowserDialog1.SelectedPath
        'Ипем какую паку 
        If Not Right(DirPath, 1) = "\" And Not Right(DirPath, 1) = "/" Then DirPath = DirPath & "\"
        ' TN is added only when the chosen path does not already contain it, so picking an
        ' existing TN folder does not nest a second one.
        If InStr(DirPath, TN) = 0 And Not mRes = 2 Then DirPath = DirPath & TN
        If Not Right(DirPath, 1) = "\" And Not Right(DirPath, 1) = "/" Then DirPath = DirPath & "\"
        ' DirTemp is the first file in send matching FileN, which can be a wildcard pattern; its
        ' name supplies the subfolder below.
        DirTemp = Dir(Application.StartupPath + "\send\" & FileN)

        ' For non-.pfz files the subfolder is two characters from position 34 and four from
        ' position 36 of that file name, joined by a hyphen, e.g. "AB-CDEF". It is skipped when
        ' the path already contains it.
        If (DirTemp <> "" And Not mRes = 2 And InStr(FileN, ".pfz") = 0) AndAlso InStr(DirPath, Mid(DirTemp, 34, 2) & "-" & Mid(DirTemp, 36, 4)) = 0 Then
            DirPath = DirPath & Mid(DirTemp, 34, 2) & "-" & Mid(DirTemp, 36, 4)
        End If
        ' A bare drive root such as "E:\" is cut to "E:" because the copy adds its own "\" before
        ' each file name.
        If Len(DirPath) = 3 Then
            DirPath = Mid(DirPath, 1, 2)
        End If
        ' Left(DirPath, 3) is the drive root, so the target must be on removable media unless the
        ' user chose the folder option.
        If My.Computer.FileSystem.GetDriveInfo(Left(DirPath, 3)).DriveType = System.IO.DriveType.Removable Or mRes = 2 Then
            If (Dir(Application.StartupPath + "\send\" & FileN)) <> "" Then
                CntF = 0
                ' Dir is called with the same pattern on each pass and returns the first remaining
                ' match. Deleting each file after copying it is what lets the loop advance and
                ' end, and it leaves no matches in send afterwards. Copies overwrite files of the
                ' same name.
                Do While (Dir(Application.StartupPath + "\send\" & FileN)) <> ""
                    FoundFile = Dir(Application.StartupPath + "\send\" & FileN)
                    My.Computer.FileSystem.CopyFile(Application.StartupPath & "\send\" & FoundFile, DirPath & "\" & FoundFile, True)
                    CntF = CntF + 1
                    Cnt = Cnt & vbCrLf & FoundFile
                    ' The one-argument form (error dialogs only, deleted permanently): Mono's three-argument
                    ' form deletes a directory of that name instead and fails.
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\send\" & FoundFile)
                Loop
                ' The wording depends on the count: 1 gives "Файл", 2 to 4 give "файли", and 5 or
                ' more give "файлів". Cnt lists each copied name on its own line.
                mBox(IIf(CntF > 1, IIf(CntF > 4, CStr(CntF) & " файлів", CStr(CntF) & " файли"), "Файл") & " успішно перенесено до каталогу: " & vbCrLf & DirPath & "\" & Cnt, 1, 0, "ОК", "", "", "", 0)
            Else
                mBox("Спочатку збережіть звіт та сформуйте файл", 1, 0, "ОК", "", "", "", 2)
            End If
        Else
            ' A non-removable target without the folder option is refused; Retry restarts from
            ' drive detection.
            If mBox("Файл НЕ скопійовано," & vbCrLf & _
            " вкажіть З’ЄМНИЙ носій", 2, 1, "Вийти", "Повторити", "", "", 2) = 0 Then Exit Sub
            GoTo L1
        End If
        Exit Sub
L2:
        ' Only Retry (1) restarts; any other answer ends the export.
        If mBox("Файл НЕ скопійовано," & vbCrLf & "НЕВІДОМА ПОМИЛКА", 2, 1, "Вийти", "Повторити", "", "", 2) = 1 Then GoTo L1
    End Sub

    'Створює конф файл userconfig.xml для проги fop у папці fop\conf
    Sub PrnConf()
        ' The file is deleted and rewritten on every call, so its contents always come from the
        ' lines below.
        If Dir(Application.StartupPath & "\fop\conf\userconfig.xml") <> "" Then Kill(Application.StartupPath & "\fop\conf\userconfig.xml")
        ' It is written in code page 1251 to match the encoding named in its XML declaration.
        Dim sw As New StreamWriter(Application.StartupPath & "\fop\conf\userconfig.xml", False, System.Text.Encoding.GetEncoding(1251))
        sw.WriteLine("<?xml version=""1.0"" encoding=""windows-1251""?>")
        sw.WriteLine("<configuration>")
        sw.WriteLine("  <entry>")
        sw.WriteLine("    <key>fontBaseDir</key>")
        ' fontBaseDir points at fop\conf\fonts under the program folder. The eight font entries
        ' that follow give bare metric and font file names for normal, bold, italic and bold
        ' italic Arial and Times New Roman, each under two family names.
        sw.WriteLine("    <value>" & Application.StartupPath & "\fop\conf\fonts\</value>")
        sw.WriteLine("  </entry>")
        sw.WriteLine("	<fonts>")
        sw.WriteLine("		<font metrics-file=""arial.xml"" kerning=""yes"" embed-file=""arial.ttf"">")
        sw.WriteLine("			<font-triplet name=""Arial"" style=""normal"" weight=""normal""/>")
        sw.WriteLine("			<font-triplet name=""ArialMT"" style=""normal"" weight=""normal""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""arialbd.xml"" kerning=""yes"" embed-file=""arialbd.ttf"">")
        sw.WriteLine("			<font-triplet name=""Arial"" style=""normal"" weight=""bold""/>")
        sw.WriteLine("			<font-triplet name=""ArialMT"" style=""normal"" weight=""bold""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""ariali.xml"" kerning=""yes"" embed-file=""ariali.ttf"">")
        sw.WriteLine("			<font-triplet name=""Arial"" style=""italic"" weight=""normal""/>")
        sw.WriteLine("			<font-triplet name=""ArialMT"" style=""italic"" weight=""normal""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""arialbi.xml"" kerning=""yes"" embed-file=""arialbi.ttf"">")
        sw.WriteLine("			<font-triplet name=""Arial"" style=""italic"" weight=""bold""/>")
        sw.WriteLine("			<font-triplet name=""ArialMT"" style=""italic"" weight=""bold""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""times.xml"" kerning=""yes"" embed-file=""times.ttf"">")
        sw.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""normal"" weight=""normal""/>")
        sw.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""normal"" weight=""normal""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""timesbd.xml"" kerning=""yes"" embed-file=""timesbd.ttf"">")
        sw.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""normal"" weight=""bold""/>")
        sw.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""normal"" weight=""bold""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""timesi.xml"" kerning=""yes"" embed-file=""timesi.ttf"">")
        sw.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""italic"" weight=""normal""/>")
        sw.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""italic"" weight=""normal""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("		<font metrics-file=""timesbi.xml"" kerning=""yes"" embed-file=""timesbi.ttf"">")
        sw.WriteLine("			<font-triplet name=""TimesNewRoman"" style=""italic"" weight=""bold""/>")
        sw.WriteLine("			<font-triplet name=""TimesNewRomanMT"" style=""italic"" weight=""bold""/>")
        sw.WriteLine("		</font>")
        sw.WriteLine("	</fonts>")
        sw.WriteLine("</configuration>")
        sw.Close()
    End Sub

    Function Quot(ByVal t As String) As String
        Dim u As String
        ' Doubles each single quote so the text can sit inside a '...' SQL literal, e.g. it's
        ' becomes it''s.
        u = Replace(t, "'", "''")
        ' Replace yields Nothing for an empty or Nothing input, so this turns that back into "".
        u = IIf(IsNothing(u), "", u)
        Return u
    End Function

    'ф-ция очистки строки числа для эл-ции в SQL-строку из формы
    Function num(ByVal str As String, Optional ByVal dc As Integer = 2) As Decimal
        ' Empty text counts as zero. The separator is then rewritten to SysSep, so with SysSep ","
        ' the input "1.5" becomes "1,5". With SysSep ".", text such as "1,234.5" becomes
        ' "1.234.5", fails IsNumeric and is treated as 0.
        If str = "" Then str = 0
        If SysSep = "." Then
            str = Replace(str, ",", ".")
        End If
        If SysSep = "," Then
            str = Replace(str, ".", ",")
        End If
        If Not IsNumeric(str) Then str = 0
        ' FormatNumber rounds to dc decimals without digit grouping, so CDec reads back a plain
        ' number, e.g. "1,5" with dc 2 formats as "1,50" and returns 1.5.
        Return CDec(FormatNumber(str, dc, TriState.UseDefault, TriState.False, TriState.False))
    End Function

    ''' <summary>
    ''' Uses the same normalisation as num but returns the formatted text and has no IsNumeric
    ''' check. A formatting error jumps back to L0, which sets str to "0", so bad input yields zero
    ''' with dc decimals in the system format.
    ''' </summary>
    Function to_num(ByVal str As String, Optional ByVal dc As Integer = 2) As String
        On Error GoTo L0
        Err.Clear()
L0:
        If Err.Number <> 0 Then str = 0
        If str = "" Then str = 0
        If SysSep = "." Then
            str = Replace(str, ",", ".")
        End If
        If SysSep = "," Then
            str = Replace(str, ".", ",")
        End If
        Return Convert.ToString(FormatNumber(str, dc, TriState.UseDefault, TriState.False, TriState.False))
    End Function

    'ф-ция очистки строки числа - декларации
    Function to_nil(ByRef str As String, ByRef zn As String, Optional ByRef rn As Integer = 0, Optional ByRef ots As Integer = 2) As String
        ' Builds one indented XML element line: ots spaces, the tag str, an optional ROWNUM
        ' attribute when rn > 0, and then the value. For example, to_nil("A", "12,5", 3, 2) gives
        ' two spaces followed by <A ROWNUM="3">12.5</A>.
        Dim nil As String = "" : Dim st() As String
        If rn > 0 Then nil = " ROWNUM=" & Chr(34) & CStr(rn) & Chr(34)
        ' Empty text and the "[x]" marker from to_nul both produce an empty element with
        ' xsi:nil="true", e.g. <A xsi:nil="true"></A>.
        If zn = "" Or zn = "[x]" Then
            ReDim st(6)
            st(0) = Space(ots) : st(1) = "<" : st(2) = str : st(3) = nil : st(4) = " xsi:nil=" & Chr(34) & "true" & Chr(34) & "></" : st(5) = str : st(6) = ">"
            to_nil = String.Concat(st)
        Else
            ' Numbers only have a comma turned into a dot; they are neither trimmed nor escaped.
            If IsNumeric(zn) Then
                ReDim st(8)
                st(0) = Space(ots) : st(1) = "<" : st(2) = str : st(3) = nil : st(4) = ">" : st(5) = Replace(zn, ",", ".") : st(6) = "</" : st(7) = str : st(8) = ">"
                to_nil = String.Concat(st)
            Else
                ReDim st(8)
                ' Text is trimmed, and & is escaped before < and >, so the &lt; and &gt; just
                ' produced are not escaped a second time. Quotes are left as they are.
                st(0) = Space(ots) : st(1) = "<" : st(2) = str : st(3) = nil : st(4) = ">" : st(5) = Replace(Replace(Replace(Trim(zn), "&", "&amp;"), "<", "&lt;"), ">", "&gt;") : st(6) = "</" : st(7) = str : st(8) = ">"
                to_nil = String.Concat(st)
            End If
        End If

    End Function

    'ф-ция очистки строки числа, как " , 0000;[x]______" и проверки на пусто " , 0000;;__________"
    Function to_nul(ByVal zn As String, Optional ByRef dc As Integer = 2, Optional ByRef noPrn As Boolean = True) As String
        ' zn must be empty or convertible by CDec, and empty becomes 0. The value is rounded to dc
        ' decimals without grouping and any comma becomes a dot, so 1234.5 with dc 2 gives
        ' "1234.50".
        If zn = "" Then zn = 0
        to_nul = Replace(Convert.ToString(FormatNumber(CDec(zn), dc, TriState.UseDefault, TriState.UseDefault, TriState.False)), ",", ".")
        ' When noPrn is False, a zero result ("0.00" for dc 2, "0" for dc 0) becomes "[x]", which
        ' to_nil then writes as a nil element. With the default noPrn True, zero stays as digits.
        If to_nul = "0" & IIf(dc > 0, ".", "") & StrDup(dc, "0") And Not noPrn Then to_nul = "[x]"
    End Function

    'Проверяет ИНН
    Function CheckINN(ByVal INN As String) As Boolean
        ' The first nine characters must be digits; they are weighted -1, 5, 7, 9, 4, 6, 10, 5, 7
        ' and summed. The tenth must equal the sum modulo 11, with 10 counted as 0. For
        ' "1234567890" the sum is 295, and 295 - 26*11 = 9; the tenth digit 0 differs, so the
        ' result is False. Int rounds down, so a negative sum still gives a remainder from 0 to
        ' 10.
        Dim kn As Integer = ((Mid(INN, 1, 1) * -1) + (Mid(INN, 2, 1) * 5) + (Mid(INN, 3, 1) * 7) + (Mid(INN, 4, 1) * 9) + (Mid(INN, 5, 1) * 4) + (Mid(INN, 6, 1) * 6) + (Mid(INN, 7, 1) * 10) + (Mid(INN, 8, 1) * 5) + (Mid(INN, 9, 1) * 7))
        Dim kon As Integer = kn - (Int(kn / 11) * 11)
        If kon = 10 Then kon = 0
        If num(Mid(INN, 10, 1), 2) = kon Then Return True
        Return False
    End Function

    ''' <summary>
    ''' yMd is a yyyyMMdd number, as Penia passes it, compared with the dat column. The Jet LAST
    ''' aggregate returns one STAVKA from the rows dated before that day. When the reader has no
    ''' rows, the result stays at its default of 0. The query runs on dbSpr through the shared
    ''' comZvit and readZvit.
    ''' </summary>
    Function stav_NBU(ByVal yMd As Long) As Decimal
        comZvit = New OleDbCommand("SELECT last(STAVKA) FROM STAVKA_NBU where dat<" & yMd & ";", dbSpr)
        readZvit = comZvit.ExecuteReader
        If readZvit.HasRows Then
            Dim rowZ As System.Data.Common.DbDataRecord
            For Each rowZ In readZvit
                stav_NBU = num(rowZ.Item(0), 2)
            Next
        End If
        readZvit.Close()
    End Function

    ''' <summary>
    ''' Penalty on amount S for due date yMdT, counted up to the date in Form2.DTPicker. Nothing is
    ''' charged within 90 days. Beyond that, each pass moves one day forward and adds S * rate / 100
    ''' / days in that year, using the rate for that day. With the picker 92 days after yMdT, the
    ''' passes use days 91, 92 and 93. With S = 1000 and a 10 percent rate in a 365-day year, each
    ''' day adds about 0.274, and the total of 0.8219 is rounded by num to 0.82.
    ''' </summary>
    Function Penia(ByVal yMdT As Date, ByVal S As Decimal) As Decimal
        ' Formatting to a short date and back drops the time of day, so whole days are compared.
        Dim movD As Date = CDate(FormatDateTime(Form2.DTPicker.Value, DateFormat.ShortDate))
        Dim cD As Date
        If DateDiff(DateInterval.Day, yMdT, movD) > 90 Then
            cD = DateAdd(DateInterval.Day, 90, yMdT)
            While cD <= movD
                cD = DateAdd(DateInterval.Day, 1, cD)
                ' One database query runs per day charged, and each result is also left in the
                ' global StavNBU.
                StavNBU = stav_NBU(CLng(cD.ToString("yyyyMMdd")))
                Penia += (S * StavNBU / 100) / IIf(DateTime.IsLeapYear(Year(cD)), 366, 365)
            End While
        Else
            Penia = 0
        End If
        Penia = num(Penia)
    End Function

    ''' <summary>
    ''' Gives one digit of a base-36 style numbering: 0 to 9 stay as digits and 10 to 35 become
    ''' letters, since Chr(10 + 55) is "A" and Chr(35 + 55) is "Z".
    ''' </summary>
    Function Hex36(int As Integer) As String

        If int < 10 Then

            Hex36 = int
        Else
            Hex36 = Chr(int + 55)
        End If
        Hex36 = Hex36
    End Function

    Function Hex_to_Dec(heximal As String) As Integer
        ' This is the inverse of Hex36 for one character. After upper-casing, a first character
        ' whose code is above 64 maps to that code minus 55, so "a" and "A" give 10 and "Z" gives
        ' 35. Anything else is converted as a number, so "7" gives 7.
        If Asc(heximal.ToUpper) > 64 Then
            Hex_to_Dec = Asc(heximal.ToUpper) - 55
        Else
            Hex_to_Dec = heximal
        End If
        Hex_to_Dec = Hex_to_Dec
    End Function

    'Перекодирует стейтмент из DOS в Windows. Проверяет на заглавные буквы, которые имеют в DOS и WIN одинаковый номер в чм ASCII
    Function DOS_WIN(ByVal DosStr As String, Optional ByVal UC As Boolean = True, Optional ByRef Enc As Integer = 0) As String
        '0 - код перекод не знайдено
        '1 - ВІН сконвертовано
        '2 - чм не потребує перекодування
        Dim B1, B2, B3 As Byte()
        'конвертируем стейтмент в массив баит с кодировкой DOS
        B1 = System.Text.Encoding.GetEncoding(866).GetBytes(DosStr)
        ' DosStr must be non-empty, since its first encoded byte is read. Enc is both input and
        ' output: 0 or 1 runs the first-byte check, while 2 or more skips it and keeps the bytes
        ' as they are. Passing the same variable on every call means that once a string is judged
        ' not to need conversion (Enc = 2), later strings are not converted either.
        If Enc < 2 Then
            'Проверка, если перед к1 байтом символ больше 159, но меньше 176 - т.е. английские каракули в DOS - конвертировать не нужно
            If B1(0) <= 159 Or B1(0) = 242 Or B1(0) = 244 Or B1(0) = 246 Then
                B3 = System.Text.Encoding.Convert(System.Text.Encoding.GetEncoding(866), System.Text.Encoding.GetEncoding(1251), B1)
                Enc = 1
            Else
                B2 = System.Text.Encoding.GetEncoding(866).GetBytes(UCase(DosStr))
                If B2(0) <= 159 Or B2(0) = 242 Or B2(0) = 244 Or B2(0) = 246 Then
                    B3 = System.Text.Encoding.Convert(System.Text.Encoding.GetEncoding(866), System.Text.Encoding.GetEncoding(1251), B1)
                    Enc = 1
                Else
                    B3 = B1
                    Enc = 2
                End If
            End If
        Else
            B3 = B1
        End If


        ' The bytes are always decoded as 1251, whether or not they were converted. With UC the
        ' result is upper-cased, and every Latin "I" is then replaced by Chr(178).
        DOS_WIN = System.Text.Encoding.GetEncoding(1251).GetString(B3)
        If UC = True Then DOS_WIN = UCase(DOS_WIN)
        DOS_WIN = Replace(DOS_WIN, "I", Chr(178))
    End Function

    Sub waiter(ByVal frm As Form, ByVal SH As Boolean)
        ' With SH True, this adds a 360 by 180 panel named lblWait at the top left of frm with the
        ' Splash2 image, disables the form and pumps messages once so the panel paints before the
        ' caller's work starts. With SH False, it re-enables the form and disposes lblWait. Each
        ' hide must therefore follow a show on the same form, or the lookup finds no control.
        If SH Then
            Dim tmpLBL As New Panel
            tmpLBL.Visible = True

            tmpLBL.Top = 0
            tmpLBL.Left = 0
            tmpLBL.Width = 360
            tmpLBL.Height = 180
            tmpLBL.BackColor = Color.Transparent
            tmpLBL.Name = "lblWait"
            tmpLBL.BackgroundImage = My.Resources.Splash2
            frm.Controls.Add(tmpLBL)
            frm.Controls("lblWait").BringToFront()
            frm.Enabled = False
            Application.DoEvents()
        Else
            frm.Enabled = True
            frm.Controls("lblWait").Dispose()
        End If

    End Sub

    Sub Compress(ByVal FilePath As String, ByVal AddFile As String, ByVal ZipFile As String)
        ' Adds FilePath\AddFile at the root of FilePath\ZipFile.zip, which is opened if it already
        ' exists, saves the archive and deletes the source file. On any error, the message depends
        ' on whether the source still exists. If it does, the table is named by the sixth
        ' character of AddFile; otherwise a general archiving error is reported.
        On Error GoTo L0
        Using zip As Ionic.Zip.ZipFile = New Ionic.Zip.ZipFile(FilePath & "\" & ZipFile & ".zip")
            zip.AddFile(FilePath & "\" & AddFile, "")
            zip.Save(FilePath & "\" & ZipFile & ".zip")
            System.Threading.Thread.Sleep(300)
            Kill(FilePath & "\" & AddFile)
            System.Threading.Thread.Sleep(100)
        End Using
        Exit Sub
L0:
        If Dir(FilePath & "\" & AddFile) <> "" Then
            mBox("Табл." & Mid(AddFile, 6, 1) & " не упакована", 1, 0, "OK", "", "", "", 2)
        Else
            mBox("Помилка архівації", 1, 0, "OK", "", "", "", 2)
        End If

    End Sub

    Sub PrnZvit(ByVal cmdL As String, ByVal FileN As String, ByVal fo As String)
        Dim outputP As String
        Dim j As Process

        ' Extracts template fo.fo from fop\fo.zip into fop, runs the bundled java.exe hidden with
        ' cmdL as its arguments and waits up to 1,200,000 ms (20 minutes). It then deletes the
        ' input XML from output and the extracted .fo, and opens output\FileN.pdf with its
        ' associated program. Under On Error Resume Next a failing step is skipped, and only the
        ' final PDF check reports.
        outputP = Application.StartupPath & "\output"
        On Error Resume Next
        'Раассрохиросываем fo-шник
        Using zip As ZipFile = New ZipFile(Application.StartupPath & "\fop\fo.zip")
            zip.ExtractSelectedEntries(fo & ".fo", "", Application.StartupPath & "\fop\", ExtractExistingFileAction.OverwriteSilently)
        End Using

        j = New Process()
        Err.Clear()
        j.StartInfo.UseShellExecute = True
        j.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        j.StartInfo.FileName = Application.StartupPath & "\fop\lib\java.exe"
        ' java takes the paths with "/" (it reads no "\" as a separator off Windows; Windows' java takes "/").
        j.StartInfo.Arguments = Replace(cmdL, "\", "/")
        j.Start()
        j.WaitForExit(1200000)
        ' When FileN contains "_", the XML is named by the seven characters after the first
        ' underscore, so "AB_1234567X" deletes 1234567.xml; otherwise FileN.xml is deleted.
        If InStr(FileN, "_") > 0 Then
            Kill(outputP & "\" & Mid(FileN, InStr(FileN, "_") + 1, 7) & ".xml")
        Else
            Kill(outputP & "\" & FileN & ".xml")
        End If

        ' A present .fo means extraction worked, so a missing PDF is blamed on the XML; a missing
        ' .fo is blamed on the template.
        If (Dir(Application.StartupPath & "\fop\" & fo & ".fo")) <> "" Then
            Kill(Application.StartupPath & "\fop\" & fo & ".fo")
            If (Dir(outputP & "\" & FileN & ".pdf")) <> "" Then
                Process.Start(outputP & "\" & FileN & ".pdf")
            Else
                mBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .xml", 1, 0, "OK", "", "", "", 2)
            End If
        Else
            If (Dir(outputP & "\" & FileN & ".pdf")) <> "" Then
                Process.Start(outputP & "\" & FileN & ".pdf")
            Else
                mBox("Файл pdf (" & fo & ") для друку не сформовано. Помилка .fo", 1, 0, "OK", "", "", "", 2)
            End If
        End If
        Exit Sub

    End Sub

    Sub InfoVer()
        ' Reads the first Info row from dbZvit, through the shared comZvit and readZvit, and
        ' splits its Vers string into up to four parts in InfoVers.
        comZvit = New OleDbCommand("SELECT * FROM Info;", dbZvit)
        readZvit = comZvit.ExecuteReader
        readZvit.Read()
        InfoVers = Split(readZvit("Vers"), ".", 4)
        readZvit.Close()
    End Sub

    Function InfoVersion() As Decimal
        Dim tmpvv As String
        ' Returns 0 without any request when a NoUpdate.* file sits in the program folder or when
        ' the executable path contains "Debug" in any case. Otherwise it reads the first line of
        ' the update server's reply in code page 1251 and takes its first seven characters as a
        ' packed version. Request errors are skipped by Resume Next, which leaves 0 if the value
        ' was never set.
        InfoVersion = 0
        If Dir(Application.StartupPath & "\NoUpdate.*") = "" Then
            If InStr(Application.ExecutablePath, "Debug", CompareMethod.Text) = 0 Then
                '------Здесь перевіряємо с інета версію
                On Error Resume Next
                Dim lRequest As Net.HttpWebRequest = Nothing
                Dim lResponse As Net.HttpWebResponse = Nothing
                lRequest = System.Net.WebRequest.Create("http://update.example/freezvit/ver.php")
                lResponse = lRequest.GetResponse()
                Dim treader As System.IO.StreamReader
                treader = New IO.StreamReader(lResponse.GetResponseStream(), System.Text.Encoding.GetEncoding(1251))
                InfoVersion = CDec(Mid(treader.ReadLine(), 1, 7))
                treader.Close()
                lResponse.Close()
                tmpvv = CInt(InfoVersion \ 1000000) & "." & CInt((InfoVersion Mod 1000000) \ 10000) & "." & CInt(((InfoVersion Mod 10000) \ 100)) & "." & CInt((InfoVersion Mod 100))
                NewVers = tmpvv
            End If
        End If

        Return InfoVersion
    End Function

    Function CHPU(ByVal str As String) As String
        ' Transliterates Ukrainian Cyrillic letters to Latin through two parallel 64-entry tables,
        ' where from(i) becomes to(i). Soft signs map to an empty string and so are dropped.
        ' Characters not in the table, such as digits, Latin letters, spaces and other Cyrillic
        ' letters, are copied unchanged. For example, "Київ" becomes "Kyyiv".
        Dim sb As StringBuilder = New StringBuilder

        Dim from As String() = New String(63) {"а", "б", "в", "г", "д", "е", "є", "ж", "з", _
                                               "и", "і", "ї", "й", "к", "л", "м", "н", "о", _
                                               "п", "р", "с", "т", "у", "ф", "х", "ц", "ч", _
                                               "ш", "щ", "ь", "ю", "я", "А", "Б", "В", "Г", _
                                               "Д", "Е", "Є", "Ж", "З", "И", "І", "Ї", "Й", _
                                               "К", "Л", "М", "Н", "О", "П", "Р", "С", "Т", _
                                               "У", "Ф", "Х", "Ц", "Ч", "Ш", "Щ", "Ь", "Ю", "Я"}

        Dim [to] As String() = New String(63) {"a", "b", "v", "g", "d", "e", "je", "zh", "z", _
                                               "y", "i", "yi", "j", "k", "l", "m", "n", "o", _
                                               "p", "r", "s", "t", "u", "f", "kh", "ts", "ch", _
                                               "sh", "sch", "", "yu", "ya", "A", "B", "V", "G", _
                                               "D", "E", "JE", "ZH", "Z", "Y", "I", "YI", "J", _
                                               "K", "L", "M", "N", "O", "P", "R", "S", "T", _
                                               "U", "F", "KH", "TS", "CH", "SH", "SCH", "", "YU", "YA"}

        For Each ch As Char In str
            Dim idx As Integer = Array.IndexOf(from, ch.ToString())
            ' Every table entry passes both the letter test and the code-point bound, so a
            ' character is replaced exactly when IndexOf finds it.
            If Char.IsLetter(ch) AndAlso ch > ChrW(192) AndAlso idx >= 0 Then
                sb.Append([to](idx))
            Else
                sb.Append(ch)
            End If
        Next

        Return sb.ToString()
    End Function

    'Обновление БД
    'ОБЬЯВЛЯТЬ ТОЛЬКО ПОСЛЕ ИЗМЕНЕНИЯ НОМЕРА ВЕРСИИ СТРКОЙ
    Sub UpVersion()
        On Error Resume Next
        Err.Clear()
        comZvit = New OleDbCommand("SELECT * FROM Info", dbZvit)
        readZvit = comZvit.ExecuteReader
        readZvit.Close()
        'Проверяем версию базы данных
        InfoVer()
        ' A database older than 1072208 ends the program with End after the message.
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 1072208 Then
            Err.Clear()
            mBox("Оновлення з версій 1.0.0 - 1.7.22 не підтримується через значні зміни у функціонуванні програми!" & vbCrLf & "Видаліть каталог із встановленою раніше програмою та встановіть її повторно.", 1, 0, "OK", "", "", "", 2)
            End
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 1.8.16.10
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 1081610 Then
            Err.Clear()
            ' Adds p29 and p30 to Zv1_1, then rebuilds ROW through ROW2 so that ROW becomes the
            ' last column, after the new fields, with its values kept. The same ROW2 sequence is
            ' used later for Zv4 and Zv6.
            comZvit.CommandText = "ALTER TABLE Zv1_1 ADD p29 VARCHAR(50) default '';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv1_1 ADD p30 VARCHAR(50) default '';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv1_1 ADD ROW2 integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV1_1 SET ROW2=ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv1_1 DROP COLUMN ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv1_1 ADD ROW integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV1_1 SET ROW=ROW2;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv1_1 DROP COLUMN ROW2;"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                ' Until ZVITOK is added, the version is stored by emptying Info and inserting a
                ' single row holding only Vers.
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('1.8.16.10')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 1.08.18.1
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 1081801 Then
            Err.Clear()
            'Создаём таблицу Zv_sort
            comZvit.CommandText = "CREATE TABLE Zv_sort (GUIDzv VARCHAR(50))"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Or Err.Number = 5 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('1.8.18.1')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 1.10.31.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 1103100 Then
            Err.Clear()
            comZvit.CommandText = "ALTER TABLE REG ADD N_TELB VARCHAR(20) default ''"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE REG ADD EMAIL VARCHAR(50) default ''"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('1.10.31.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 1.12.27.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 1122700 Then
            Err.Clear()
            'Изменяем табл.4
            comZvit.CommandText = "ALTER TABLE Zv4 ALTER COLUMN p2 VARCHAR(250);"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 ADD p6 VARCHAR(50) default '';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 ADD p7 VARCHAR(50) default '';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 ADD ROW2 integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV4 SET ROW2=ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 DROP COLUMN ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 ADD ROW integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV4 SET ROW=ROW2;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv4 DROP COLUMN ROW2;"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('1.12.27.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.1.24.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2012400 Then
            Err.Clear()
            ' Zv8, and Zv9 in the next step, are created with GUIDzv, p1 to p15 and ROW, all of
            ' them text except ROW.
            comZvit.CommandText = "CREATE TABLE Zv8 (GUIDzv VARCHAR(20), "
            For i As Integer = 1 To 15
                comZvit.CommandText = comZvit.CommandText & "p" & i & " VARCHAR(50), "
            Next
            comZvit.CommandText = comZvit.CommandText & "ROW INTEGER)"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.1.24.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.1.31.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2013100 Then
            Err.Clear()
            comZvit.CommandText = "CREATE TABLE Zv9 (GUIDzv VARCHAR(20), "
            For i As Integer = 1 To 15
                comZvit.CommandText = comZvit.CommandText & "p" & i & " VARCHAR(50), "
            Next
            comZvit.CommandText = comZvit.CommandText & "ROW INTEGER)"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.1.31.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.2.2.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2020200 Then
            Err.Clear()
            'Раздвигаем таблицу
            For i As Integer = 14 To 3 Step -1
                comZvit.CommandText = "UPDATE ZV9 SET p" & i & "=p" & i - 1 & ";"
                comZvit.ExecuteNonQuery()

            Next
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.2.2.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.2.12.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2021200 Then
            Err.Clear()
            'Раздвигаем таблицу
            comZvit.CommandText = "ALTER TABLE Zv6 ADD p11 VARCHAR(50) default '';"
            comZvit.ExecuteNonQuery()


            comZvit.CommandText = "ALTER TABLE Zv6 ADD ROW2 integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV6 SET ROW2=ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv6 DROP COLUMN ROW;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv6 ADD ROW integer;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV6 SET ROW=ROW2;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "ALTER TABLE Zv6 DROP COLUMN ROW2;"
            comZvit.ExecuteNonQuery()
            ' Applies the same shift to Zv6 up to p11, then clears p2.
            For i As Integer = 11 To 3 Step -1
                comZvit.CommandText = "UPDATE ZV6 SET p" & i & "=p" & i - 1 & ";"
                comZvit.ExecuteNonQuery()
            Next
            comZvit.CommandText = "UPDATE ZV6 SET p2='';"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.2.12.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 2.2.27.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2022700 Then
            Err.Clear()
            'Увеличиваем размер guidzv в звітах та реєстрах
            comZvit.CommandText = "ALTER TABLE ZVREG ADD GUIDzv VARCHAR(30);"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZVREG SET GUIDzv=GUID;"
            comZvit.ExecuteNonQuery()
            'Изменяем таблицу REG
            'Переименовываем колонку БД на новую, с расширением до 50 символов
            comZvit.CommandText = "ALTER TABLE ZVREG ADD FNzv VARCHAR(50);"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZVREG SET FNzv=FN;"
            comZvit.ExecuteNonQuery()
            'Уничтожаем старую колонку
            comZvit.CommandText = "ALTER TABLE ZVREG DROP COLUMN FN;"
            comZvit.ExecuteNonQuery()
            'Создаём колонку разширением 50 символов
            comZvit.CommandText = "ALTER TABLE ZVREG ADD FN VARCHAR(50);"
            comZvit.ExecuteNonQuery()

            'Переименовываем колонку БД на новую
            comZvit.CommandText = "UPDATE ZVREG SET FN=FNzv;"
            comZvit.ExecuteNonQuery()
            'Уничтожаем старую колонку
            comZvit.CommandText = "ALTER TABLE ZVREG DROP COLUMN FNzv;"
            comZvit.ExecuteNonQuery()

            For i As Integer = 1 To 9
                comZvit.CommandText = "ALTER TABLE ZV" & i & " ALTER COLUMN GUIDZV VARCHAR(30)"
                comZvit.ExecuteNonQuery()
            Next
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.2.27.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.5.6.1
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2050601 Then
            Dim rowZ, rowS As System.Data.Common.DbDataRecord
            Err.Clear()
            'Обновляем коды ПФУ в REG
            Dim cmdReg As New OleDbCommand("SELECT * FROM REG", dbZvit)
            Dim rdrReg As OleDbDataReader
            rdrReg = cmdReg.ExecuteReader
            For Each rowZ In rdrReg
                Dim cmdSpr As New OleDbCommand("SELECT PFU_2 FROM ORGS WHERE PFU=?", dbSpr)
                cmdSpr.Parameters.AddWithValue("PFU", rowZ("PFU"))
                Dim rdrSpr As OleDbDataReader
                rdrSpr = cmdSpr.ExecuteReader
                For Each rowS In rdrSpr
                    comZvit.CommandText = "UPDATE REG SET PFU=? WHERE TIN=?;"
                    ' OleDb matches "?" placeholders by position, so the values must be added in
                    ' PFU, TIN order. Clearing them after each update keeps the next pass at
                    ' exactly two.
                    comZvit.Parameters.AddWithValue("PFU", rowS("PFU_2"))
                    comZvit.Parameters.AddWithValue("TIN", rowZ("TIN"))
                    comZvit.ExecuteNonQuery()
                    comZvit.Parameters.Clear()
                Next
                rdrSpr.Close()
            Next
            rdrReg.Close()

            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.5.6.1')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Еслии версия старая до 2.7.0.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2070000 Then
            Err.Clear()
            comZvit.CommandText = "ALTER TABLE REG ADD ADRNS VARCHAR(255)"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.7.0.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 2.7.24.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2072400 Then
            Err.Clear()
            'Обрезаем поле р2
            comZvit.CommandText = "UPDATE Zv4 SET p2=left(p2,50);"
            comZvit.ExecuteNonQuery()
            'Создаём таблицу ZV
            comZvit.CommandText = "CREATE TABLE Zv (GUIDzv VARCHAR(30), ROW INTEGER"
            For i As Integer = 1 To 30
                comZvit.CommandText = comZvit.CommandText & ", p" & i & " VARCHAR(50)"
            Next
            comZvit.CommandText = comZvit.CommandText & ")"
            comZvit.ExecuteNonQuery()
            'Объединяем таблицы до
            comZvit.CommandText = "CREATE INDEX Gzv ON Zv (GUIDzv)"
            comZvit.ExecuteNonQuery()
            ' With l = 3, for example, cols is "GUIDzv, ROW, p1, p2, p3, p4", and Zv3 is copied
            ' and then dropped.
            Dim tbll() As Object = New Object() {30, 21, 11, 4, 7, 12, 11, 8, 15, 15}
            For l As Integer = 0 To 9
                Dim cols As String = "GUIDzv, ROW"
                For i As Object = 1 To tbll(l)
                    cols = cols & ", p" & i
                Next
                ' The source columns are named in the SELECT, so each value lands in the column of
                ' the same name whatever the column order of each source table. tbll(l) gives how
                ' many p columns are listed; l = 0 reads Zv1_1, and l = 1 to 9 read Zv1 to Zv9.
                comZvit.CommandText = "INSERT INTO Zv (" & cols & ") SELECT " & cols & " FROM Zv" & IIf(l = 0, "1_1", l)
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "DROP TABLE Zv" & IIf(l = 0, "1_1", l)
                comZvit.ExecuteNonQuery()
            Next
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.7.24.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 2.7.24.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2072400 Then
            Err.Clear()

            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.7.24.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 2.8.5.3
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2080503 Then
            Err.Clear()
            'Устанавливаем +4500 для табл.1
            comZvit.CommandText = "UPDATE ZV SET ROW=ROW+4500 WHERE ROW>4500 AND ROW<6000 AND mid(GUIDzv,11,1)='1';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV SET ROW=9000 WHERE ROW=4500 AND mid(GUIDzv,11,1)='1';"
            comZvit.ExecuteNonQuery()
            'Устанавливаем +3000 для табл.2
            comZvit.CommandText = "UPDATE ZV SET ROW=ROW+3000 WHERE ROW>3000 AND ROW<4500 AND mid(GUIDzv,11,1)='1';"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZV SET ROW=6000 WHERE ROW=3000 AND mid(GUIDzv,11,1)='1';"
            comZvit.ExecuteNonQuery()
            'Устанавливаем +1500 для табл.3
            comZvit.CommandText = "UPDATE ZV SET ROW=ROW+1500 WHERE ROW>1500 AND ROW<3000 AND mid(GUIDzv,11,1)='1';"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.8.5.3')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 2.11.26.1
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 2112601 Then
            Err.Clear()
            ' SYS values above 2 are capped at 2.
            comZvit.CommandText = "UPDATE REG SET SYS=2 WHERE SYS>2;"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('2.11.26.1')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 3.1.25.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 3012500 Then
            Err.Clear()
            'Устанавливаем индекса p1
            comZvit.CommandText = "CREATE INDEX Gp1 ON Zv (p1)"
            comZvit.ExecuteNonQuery()
            'Уст. индекс по ROW
            comZvit.CommandText = "CREATE INDEX Gro ON Zv (ROW)"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('3.1.25.0')"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
            End If
        End If

        '----------------------------Обновление на Freezvit Vе3.----------------------------
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 3.5.4.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 3050400 Then
            Dim rowZ, rowS As System.Data.Common.DbDataRecord
            Err.Clear()
            'Обновляем коды ПФУ в REG
            Dim cmdReg As New OleDbCommand("SELECT * FROM REG", dbZvit)
            Dim rdrReg As OleDbDataReader
            rdrReg = cmdReg.ExecuteReader
            For Each rowZ In rdrReg
                ' Reverses the earlier mapping: a REG.PFU holding an ORGS PFU_2 code is replaced
                ' by that row's PFUO.
                Dim cmdSpr As New OleDbCommand("SELECT PFUO FROM ORGS WHERE PFU_2=?", dbSpr)
                cmdSpr.Parameters.AddWithValue("PFU_2", rowZ("PFU"))
                Dim rdrSpr As OleDbDataReader
                rdrSpr = cmdSpr.ExecuteReader
                For Each rowS In rdrSpr
                    comZvit.CommandText = "UPDATE REG SET PFU=? WHERE TIN=?;"
                    comZvit.Parameters.AddWithValue("PFU", rowS("PFUO"))
                    comZvit.Parameters.AddWithValue("TIN", rowZ("TIN"))
                    comZvit.ExecuteNonQuery()
                    comZvit.Parameters.Clear()
                Next
                rdrSpr.Close()
            Next
            rdrReg.Close()

            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "DELETE FROM Info"
                comZvit.ExecuteNonQuery()
                comZvit.CommandText = "INSERT INTO Info (Vers) VALUES ('3.5.4.0')"
                comZvit.ExecuteNonQuery()
                mBox("УВАГА! У профілях оновлено коди органів ПФУ згідно Постанови КМУ №988 від 21.12.2016!" & vbCrLf & "Перевірте правильність заповнення профілів", 1, 0, "ОК", "", "", "", 2)
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If
        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 3.9.1.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 3090100 Then
            Err.Clear()
            ' From here on, Info has extra columns such as ZVITOK, so the version is changed with
            ' UPDATE, which keeps the rest of the row, instead of the delete and insert used
            ' earlier.
            comZvit.CommandText = "ALTER TABLE INFO ADD ZVITOK VARCHAR(255)"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "UPDATE Info SET Vers='3.9.1.0';"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 4.1.2.3
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 4010203 Then
            Err.Clear()
            comZvit.CommandText = "ALTER TABLE INFO ADD ISKVEN INTEGER DEFAULT 0"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "UPDATE Info SET Vers='4.1.2.3';"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 4.2.30.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 4023000 Then
            Err.Clear()
            'Устанавливаем индекса для pn
            For i As Integer = 2 To 30
                comZvit.CommandText = "CREATE INDEX Gp" & i & " ON Zv (p" & i & ")"
                comZvit.ExecuteNonQuery()
            Next
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "UPDATE Info SET Vers='4.2.30.0';"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 4.5.13.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 4051300 Then
            Err.Clear()
            ' Registry entries with ZV 18 move to PERIOD 4, and their GUIDzv is rebuilt from its
            ' first 17 characters, then "4", then the five characters from position 19. The result
            ' therefore has at most 23 characters.
            comZvit.CommandText = "UPDATE ZVREG SET PERIOD=4 WHERE ZV=18;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZVREG SET GUIDzv=left(GUIDzv,17) & '4' & mid(GUIDzv,19,5) WHERE ZV=18;"
            comZvit.ExecuteNonQuery()
            ' The same GUIDzv rewrite is applied to Zv rows whose GUIDzv contains "I".
            comZvit.CommandText = "UPDATE ZV SET GUIDzv=left(GUIDzv,17) & '4' & mid(GUIDzv,19,5) WHERE instr(GUIDzv,'I')>0;"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "UPDATE Info SET Vers='4.5.13.0';"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 4.11.30.0
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 4113000 Then
            Err.Clear()
            ' DREG is derived from rik and period for each group of ZV codes using DateSerial,
            ' which carries overflow forward: month 13 becomes month 1 of rik + 1, and day 40 runs
            ' into the following month. The first group uses day 20 of month period + 1, and the
            ' second uses day 40 of month period * 3 + 1. The last two use day 40 of month 1 in
            ' rik + 1 and in rik.
            comZvit.CommandText = "ALTER TABLE ZVREG ADD DREG DATETIME"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "UPDATE ZVREG SET DREG=DateSerial(rik,period+1,20) WHERE ZV in (1,6,7,11);"
            comZvit.ExecuteNonQuery()
            'кварт
            comZvit.CommandText = "UPDATE ZVREG SET DREG=DateSerial(rik,period*3+1,40) WHERE ZV in (2,3,4,9,12,15,16,17,18,20);"
            comZvit.ExecuteNonQuery()
            'рік
            comZvit.CommandText = "UPDATE ZVREG SET DREG=DateSerial(rik+1,1,40) WHERE ZV in (5);"
            comZvit.ExecuteNonQuery()
            'рік
            comZvit.CommandText = "UPDATE ZVREG SET DREG=DateSerial(rik,1,40) WHERE ZV in (8,10,19);"
            comZvit.ExecuteNonQuery()

            ' Entries with ZV 13 are removed from ZVREG, and Zv rows whose GUIDzv contains "D" are
            ' deleted.
            comZvit.CommandText = "DELETE * FROM ZVREG WHERE ZV=13;"
            comZvit.ExecuteNonQuery()
            comZvit.CommandText = "DELETE * FROM ZV WHERE instr(GUIDzv,'D')>0;"
            comZvit.ExecuteNonQuery()
            'Обновляем версию в инфо
            If Err.Number = 0 Then
                comZvit.CommandText = "UPDATE Info SET Vers='4.11.30.0';"
                comZvit.ExecuteNonQuery()
                'Иначе выводим предупреждение
            Else
                mBox(Err.Description, 1, 0, "OK", "", "", "", 2)
                GoTo L0
            End If
        End If

        'Проверяем версию базы данных
        InfoVer()
        'Проверяем версию базы данных
        'Если версия старая до 5.1.22.3
        If CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3)) < 5012203 Then
            Err.Clear()
            ' This step only stamps the version and has no error check.
            comZvit.CommandText = "UPDATE Info SET Vers='5.1.22.3';"
            comZvit.ExecuteNonQuery()
        End If

' Always reached last. It re-reads Info and warns when the stored version text differs from
' ProductVersion, which is an exact string comparison. It then stores the packed number in
' VerProg.
L0:
        comZvit = New OleDbCommand("SELECT * FROM Info;", dbZvit)
        readZvit = comZvit.ExecuteReader
        readZvit.Read()
        InfoVers = Split(readZvit("Vers"), ".", 4)
        If readZvit("Vers") <> Application.ProductVersion Then mBox("Помилка оновлення!" & vbCrLf & "Версія програми: " & Application.ProductVersion & vbCrLf & "Версія бази даних: " & readZvit("Vers"), 1, 0, "OK", "", "", "", 2)
        readZvit.Close()
        VerProg = CDbl(InfoVers(0)) * 1000000 + CDbl(InfoVers(1)) * 10000 + CDbl(InfoVers(2)) * 100 + CDbl(InfoVers(3))
    End Sub

End Module
