' Edits one profile in the REG table of dbZvit, keyed by the code in crTIN. On load, AED picks the
' source: 2 reads the stored REG row, and 1 starts a new profile from either the most recent REG
' row or the r21* tables of reestr.mdb. Reference combos are filled from dbSpr and cascade through
' their SelectedIndexChanged handlers: cmbReg feeds cmbRaj, which feeds ComboBox9 and ComboBox3,
' and ComboBox3 feeds ComboBox5; separately, ComboBox4 feeds ComboBox6, which feeds TextBox10. The
' fields Reg, Raj, City and tPFU must hold the loaded values before the cascade starts, so that
' the handlers can reselect the stored items. SaveProfile validates the form, deletes and
' re-inserts the REG row for the code, then refreshes Form1 and disposes the form.
Imports System.Data.OleDb
Imports System.Data.Common
Public Class Form4
    'Реєстр приватних підприємців заповнюємо автоматично. Якщо код у реєстрі, заносимо слідуючи дан_
    'РНОК керівника=РНОК підприємця або рнок ведуч.бухг
    Public isSaved As Boolean = False
    ''' <summary>
    ''' Reg and Raj are the two halves of a four-digit C_STI_MAIN value: Reg = code \ 100 and Raj =
    ''' code Mod 100. For example, 1601 gives Reg 16 and Raj 1. They are compared in cmbReg, cmbRaj
    ''' and ComboBox3 handlers to reselect the stored items.
    ''' </summary>
    Public Reg As Integer
    Public Raj As Integer
    ''' <summary>
    ''' Set in cmbReg_SelectedIndexChanged from C_DISTR of the district-level row of City's
    ''' territory. It falls back to Raj when that value is 0 or no row is found.
    ''' cmbRaj_SelectedIndexChanged compares it with the chosen district.
    ''' </summary>
    Public Dist As Integer
    ''' <summary>
    ''' C_CITY of the stored address. It locates the district in cmbReg_SelectedIndexChanged and
    ''' reselects the settlement in ComboBox9.
    ''' </summary>
    Public City As Integer
    ''' <summary>
    ''' Loaded from REG.PFU, or from the last REG row or "0" for a new profile. It must be set
    ''' before cmbReg is selected, because the cascade ends in ComboBox3_SelectedIndexChanged, which
    ''' uses it to choose the ComboBox5 item.
    ''' </summary>
    Public tPFU As String = "" 'використання при зміні фіскального коду (для знаходження в переліку)
    ''' <summary>
    ''' Runs whichever way the form goes away, including the Dispose calls in Button2_Click and
    ''' SaveProfile. Form1 is always shown again, but its list is re-searched only after a save.
    ''' </summary>
    Private Sub Form4_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If isSaved Then Form1.Poisk("")
        Form1.Show()
    End Sub

    ''' <summary>
    ''' The save prompt depends only on txtKod having text, not on any field differing from what was
    ''' loaded. A return of 1 from mBox runs SaveProfile, and the form is disposed either way.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtKod.Text <> "" Then
            If mBox("Профіль було змінено. Зберегти зміни?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then SaveProfile()
        End If
        Dispose()
    End Sub

    ''' <summary>
    ''' Gives the same prompt when the window is closed from its frame. A successful SaveProfile
    ''' disposes the form itself.
    ''' </summary>
    Private Sub FormZv1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If txtKod.Text <> "" Then
            If mBox("Профіль було змінено. Зберегти зміни?", 2, 0, "Ні", "Так", "", "", 1) = 1 Then SaveProfile()
        End If
    End Sub

    ''' <summary>
    ''' First attaches Inf to the GotFocus of the listed boxes, so the status label shows each box's
    ''' Tag. The form is then filled according to AED, and the order of assignments matters because
    ''' selecting combo items fires the cascading handlers.
    ''' </summary>
    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.Icon = Form1.Icon
        AddHandler txtKod.GotFocus, AddressOf Inf
        AddHandler txtName.GotFocus, AddressOf Inf
        AddHandler TextBox5.GotFocus, AddressOf Inf
        AddHandler TextBox13.GotFocus, AddressOf Inf
        AddHandler TextBox3.GotFocus, AddressOf Inf
        AddHandler TextBox12.GotFocus, AddressOf Inf
        AddHandler TextBox11.GotFocus, AddressOf Inf
        AddHandler TextBox14.GotFocus, AddressOf Inf
        AddHandler TextBox9.GotFocus, AddressOf Inf
        AddHandler txtINNdir.GotFocus, AddressOf Inf
        AddHandler txtPIBdir.GotFocus, AddressOf Inf
        AddHandler txtINNbuh.GotFocus, AddressOf Inf
        AddHandler txtPIBbuh.GotFocus, AddressOf Inf
        AddHandler TextBox16.GotFocus, AddressOf Inf
        AddHandler TextBox15.GotFocus, AddressOf Inf
        AddHandler TextBox17.GotFocus, AddressOf Inf
        AddHandler TextBox18.GotFocus, AddressOf Inf
        AddHandler TextBox19.GotFocus, AddressOf Inf
        AddHandler txtMIN.GotFocus, AddressOf Inf
        AddHandler txtNS.GotFocus, AddressOf Inf
        AddHandler txtPKVED.GotFocus, AddressOf Inf
        Dim i, k, l As Integer
        Dim cReg, cKVED As String
        ' String holding "0" (assigned from the integer 0). ComboBox6 is matched against it in the
        ' registry branch when r21esv has no row for the code.
        Dim RCLASS As String = 0
        ' Only read in the registry branch, where C_KIND from r21taxpay overwrites it before use.
        Dim cOPF As Integer = 910
        Dim cmd1, cmd2 As OleDbCommand
        Dim rdr1, rdr2 As OleDbDataReader
        cReg = 0
        cKVED = 0
        ' Edit mode. When REG has no row for crTIN, none of the fields or combos below are filled.
        If AED = 2 Then
            cmd2 = New OleDbCommand("SELECT * FROM REG WHERE TIN=?", dbZvit)
            cmd2.Parameters.AddWithValue("?", crTIN)
            rdr2 = cmd2.ExecuteReader()
            If rdr2.HasRows Then
                rdr2.Read()
                txtKod.Text = crTIN
                txtName.Text = rdr2.Item("NAME")
                TextBox5.Text = IIf(IsDBNull(rdr2.Item("ID_ERS")), "", rdr2.Item("ID_ERS"))
                TextBox9.Text = IIf(IsDBNull(rdr2.Item("N_TEL")), "", rdr2.Item("N_TEL"))
                TextBox18.Text = IIf(IsDBNull(rdr2.Item("N_TELB")), "", rdr2.Item("N_TELB"))
                TextBox19.Text = IIf(IsDBNull(rdr2.Item("EMAIL")), "", rdr2.Item("EMAIL"))
                txtINNdir.Text = IIf(IsDBNull(rdr2.Item("PIND")), "", rdr2.Item("PIND"))
                txtPIBdir.Text = IIf(IsDBNull(rdr2.Item("NAMED")), "", rdr2.Item("NAMED"))
                txtINNbuh.Text = IIf(IsDBNull(rdr2.Item("PINB")), "", rdr2.Item("PINB"))
                txtPIBbuh.Text = IIf(IsDBNull(rdr2.Item("NAMEB")), "", rdr2.Item("NAMEB"))
                TextBox16.Text = IIf(IsDBNull(rdr2.Item("BNKMFO")), "", rdr2.Item("BNKMFO"))
                TextBox17.Text = IIf(IsDBNull(rdr2.Item("BNKNAM")), "", rdr2.Item("BNKNAM"))
                TextBox15.Text = IIf(IsDBNull(rdr2.Item("BNKCHT")), "", rdr2.Item("BNKCHT"))
                ' The stored BUDJ value is used directly as the list index, with 0 for null.
                ComboBox11.SelectedIndex = IIf(IsDBNull(rdr2.Item("BUDJ")), 0, rdr2.Item("BUDJ"))
                tPFU = IIf(IsDBNull(rdr2.Item("PFU")), "", rdr2.Item("PFU"))
                txtPKVED.Text = IIf(IsDBNull(rdr2.Item("PKVED")), "", rdr2.Item("PKVED"))
                txtMIN.Text = IIf(IsDBNull(rdr2.Item("MINSTR")), "", rdr2.Item("MINSTR"))
                txtNS.Text = IIf(IsDBNull(rdr2.Item("ADRNS")), "", rdr2.Item("ADRNS"))
                i = 0
                cmd1 = New OleDbCommand("SELECT * FROM D_opf order by kd", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                ' Each item is the KD code right-aligned to three characters, followed by the
                ' upper-cased NU name. i records the 1-based position of the stored OPF, so
                ' SelectedIndex = i - 1 becomes -1, meaning no selection, when no row matches.
                ' Most lists below use the same count-then-subtract pattern.
                For Each sRow As DbDataRecord In rdr1
                    ComboBox1.Items.Add(Microsoft.VisualBasic.Right("  " & sRow("KD"), 3) & "   " & UCase(sRow("NU")))
                    If rdr2.Item("OPF") = sRow.Item("KD") Then
                        i = ComboBox1.Items.Count
                    End If
                Next
                rdr1.Close()
                ComboBox1.SelectedIndex = i - 1
                ' SYS is stored 1-based, and SaveProfile writes SelectedIndex + 1 back. A stored 2
                ' therefore selects index 1.
                ComboBox2.SelectedIndex = rdr2.Item("SYS") - 1
                k = 0
                cmd1 = New OleDbCommand("SELECT DISTINCT KVED FROM KVED", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    ComboBox4.Items.Add(sRow.Item("KVED"))
                    If rdr2.Item("KVED") = sRow.Item("KVED") Then
                        k = ComboBox4.Items.Count
                    End If
                Next
                rdr1.Close()
                ' This selection fires ComboBox4_SelectedIndexChanged, which refills ComboBox6 and
                ' selects its first item. The loop below must run afterwards to reselect the
                ' stored RCLASS.
                ComboBox4.SelectedIndex = k - 1
                k = 0
                For i = 0 To ComboBox6.Items.Count - 1
                    ' A null RCLASS is compared as 0. Only an exact match changes the selection,
                    ' so otherwise the first class chosen by the ComboBox4 handler stays selected.
                    If ComboBox6.Items(i) = IIf(IsDBNull(rdr2.Item("RCLASS")), 0, rdr2.Item("RCLASS")) Then
                        ComboBox6.SelectedIndex = i
                    End If
                Next

                ' The leading 0 is concatenated before CDec, and integer division splits the
                ' result. For example, a stored 1601 becomes "01601", giving Reg 16 and Raj 1.
                Reg = CDec(0 & rdr2.Item("C_STI_MAIN")) \ 100
                Raj = CDec(0 & rdr2.Item("C_STI_MAIN")) Mod 100
                City = rdr2.Item("C_CITY")
                ' The region list takes rows with an empty T_POINT whose ZIP_CODE ends in 000,
                ' plus every row of C_REGION 26. Each name is cut before its first "/", and l ends
                ' on the last row whose C_REGION equals Reg.
                cmd1 = New OleDbCommand("SELECT * FROM D_11city WHERE T_POINT='' AND (right(ZIP_CODE,3)='000' or C_REGION=26) order by C_REGION", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    If InStr(sRow("NAME"), "/") > 0 Then
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & Mid(sRow("NAME"), 1, InStr(sRow("NAME"), "/") - 1))
                    Else
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & sRow("NAME"))
                    End If
                    If Reg = sRow.Item("C_REGION") Then l = cmbReg.Items.Count
                Next
                rdr1.Close()
                ' Reg, Raj and City must already be set here. This selection triggers cmbReg, then
                ' cmbRaj, then ComboBox9 and ComboBox3, then ComboBox5, and each of those
                ' reselects items from these fields.
                cmbReg.SelectedIndex = l - 1
                l = 0
                cmd1 = New OleDbCommand("SELECT * FROM D_11tstr order by T_STREET", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    ' Each item is SHORT, ten spaces, then T_STREET. SaveProfile recovers the
                    ' T_STREET code by trimming the last ten characters.
                    ComboBox10.Items.Add(sRow("SHORT") & Space(10) & sRow("T_STREET"))
                    If rdr2.Item("T_STREET") = sRow.Item("T_STREET") Then l = ComboBox10.Items.Count
                Next
                rdr1.Close()
                ComboBox10.SelectedIndex = l - 1
                TextBox13.Text = IIf(IsDBNull(rdr2.Item("C_STREET")), "", rdr2.Item("C_STREET"))
                TextBox3.Text = IIf(IsDBNull(rdr2.Item("HOUSE")), "", rdr2.Item("HOUSE"))
                TextBox12.Text = IIf(IsDBNull(rdr2.Item("HOUSE_ADD")), "", rdr2.Item("HOUSE_ADD"))
                TextBox11.Text = IIf(IsDBNull(rdr2.Item("APARTMENT")), "", rdr2.Item("APARTMENT"))
                ' The ZIP is assigned after the cascade, because selecting ComboBox9 overwrote
                ' TextBox14 with the settlement's ZIP_CODE. This line restores the stored value.
                TextBox14.Text = IIf(IsDBNull(rdr2.Item("ZIP")), "", rdr2.Item("ZIP"))

                rdr2.Close()
            End If
        End If
        ' New-profile mode. rdrTIN stays open until the end of this block.
        If AED = 1 Then
            Dim cmdTIN As OleDbCommand
            Dim rdrTIN As OleDbDataReader
            cmdTIN = New OleDbCommand("SELECT * FROM REG WHERE TIN=?", dbZvit)
            cmdTIN.Parameters.AddWithValue("?", crTIN)
            rdrTIN = cmdTIN.ExecuteReader()
            rdrTIN.Read()
            ' Dir returns "" when reestr.mdb is not beside the program. In that case, or when mBox
            ' returns 0, defaults come from the last REG row instead of the registry.
            If Dir(Application.StartupPath() & "\reestr.mdb") <> "" Then
                i = mBox("Завантажити дані з Реєстру ПП?", 2, 1, "Ні", "Так", "", "", 1)
            Else
                i = 0
            End If
            If i = 0 Then
                ' Jet's LAST aggregate takes the values from the last REG row. The defaults 1601,
                ' "47.11" and "0" are used when the table is empty or a column is null.
                cmd2 = New OleDbCommand("SELECT last(C_STI_MAIN),last(kved),last(PFU) FROM REG", dbZvit)
                rdr2 = cmd2.ExecuteReader()
                If rdr2.HasRows Then
                    rdr2.Read()
                    cReg = IIf(IsDBNull(rdr2.Item(0)), 1601, rdr2.Item(0))
                    Reg = cReg \ 100
                    Raj = cReg Mod 100
                    cKVED = IIf(IsDBNull(rdr2.Item(1)), "47.11", rdr2.Item(1))
                    tPFU = IIf(IsDBNull(rdr2.Item(2)), "0", rdr2.Item(2))
                Else
                    cReg = 1601
                    Reg = cReg \ 100
                    Raj = cReg Mod 100
                    cKVED = "47.11"
                    tPFU = "0"
                End If
                rdr2.Close()
                i = 0
                cmd2 = New OleDbCommand("SELECT * FROM D_opf order by kd", dbSpr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    ComboBox1.Items.Add(Microsoft.VisualBasic.Right("  " & sRow("KD"), 3) & "   " & UCase(sRow("NU")))
                    ' KD 910 is the default selection for a new profile, and it is also the code
                    ' that TextBox1_LostFocus forces for some codes.
                    If sRow.Item("KD") = 910 Then i = ComboBox1.Items.Count
                Next
                rdr2.Close()
                ComboBox1.SelectedIndex = i - 1
                ' Index 0 is saved as SYS 1.
                ComboBox2.SelectedIndex = 0
                k = 0
                cmd1 = New OleDbCommand("SELECT DISTINCT KVED FROM KVED", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    ComboBox4.Items.Add(sRow.Item("KVED"))
                    If cKVED = sRow.Item("KVED") Then
                        k = ComboBox4.Items.Count
                    End If
                Next
                rdr1.Close()
                ComboBox4.SelectedIndex = k - 1


                l = 0

                cmd1 = New OleDbCommand("SELECT * FROM D_11city WHERE T_POINT='' AND (right(ZIP_CODE,3)='000' or C_REGION=26) order by C_REGION", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    If InStr(sRow("NAME"), "/") > 0 Then
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & Mid(sRow("NAME"), 1, InStr(sRow("NAME"), "/") - 1))
                    Else
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & sRow("NAME"))
                    End If
                    If Reg = sRow.Item("C_REGION") Then l = cmbReg.Items.Count
                Next
                rdr1.Close()
                cmbReg.SelectedIndex = l - 1
                cmd1 = New OleDbCommand("SELECT * FROM D_11tstr order by T_STREET", dbSpr)
                rdr1 = cmd1.ExecuteReader()
                For Each sRow As DbDataRecord In rdr1
                    ComboBox10.Items.Add(sRow("SHORT") & Space(10) & sRow("T_STREET"))
                Next
                rdr1.Close()
                ' No street type is selected. SaveProfile then writes T_STREET 0, because
                ' ComboBox10.Text is empty.
                ComboBox10.SelectedIndex = -1
                ComboBox11.SelectedIndex = 0
            Else
                ' A separate connection is opened beside the program only for this branch and is
                ' closed at the end of the branch. crTIN is read only after Form3's modal dialog
                ' returns.
                Dim Reestr As New OleDbConnection _
                                ("PROVIDER = Microsoft.Jet.OLEDB.4.0; DATA SOURCE =" & _
                                Application.StartupPath() & "\reestr.mdb")
                Reestr.Open()
                Form3.ShowDialog()
                txtKod.Text = crTIN
                cmd2 = New OleDbCommand("SELECT * FROM r21taxpay WHERE TIN=?", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                rdr2.Read()
                txtName.Text = rdr2.Item("NAME")
                cReg = rdr2.Item("C_STI_MAIN")
                Reg = CInt(cReg \ 100)
                Raj = cReg Mod 100
                ' Only the last five characters of the registry KVED are kept, because ComboBox4
                ' is matched against them.
                cKVED = Microsoft.VisualBasic.Right(rdr2.Item("KVED"), 5)
                cOPF = rdr2.Item("C_KIND")
                rdr2.Close()
                l = 0
                cmd2 = New OleDbCommand("SELECT * FROM r21pkved WHERE TIN=?", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    ' Appends each r21pkved code with underscores removed. The comma is added only
                    ' once the box already has text, so the result has no leading comma.
                    ' txtPKVED_LostFocus adds the "_" back when checking codes against d_kved.
                    txtPKVED.Text = txtPKVED.Text & IIf(txtPKVED.Text = "", "", ",") & Replace(sRow.Item("KVED"), "_", "")
                Next
                rdr2.Close()

                cmd2 = New OleDbCommand("SELECT DISTINCT KVED FROM KVED", dbSpr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    ComboBox4.Items.Add(sRow.Item("KVED"))
                    If cKVED = sRow.Item("KVED") Then
                        l = ComboBox4.Items.Count
                    End If
                Next
                rdr2.Close()
                ComboBox4.SelectedIndex = l - 1


                i = 0
                cmd2 = New OleDbCommand("SELECT * FROM D_OPF order by kd", dbSpr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    ComboBox1.Items.Add(Microsoft.VisualBasic.Right("  " & sRow("KD"), 3) & "  " & UCase(sRow("NU")))
                    If cOPF = sRow.Item("KD") Then i = ComboBox1.Items.Count
                Next
                rdr2.Close()
                ComboBox1.SelectedIndex = i - 1

                cmd2 = New OleDbCommand("SELECT * FROM r21esv WHERE TIN=?", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                If rdr2.HasRows Then
                    rdr2.Read()
                    TextBox5.Text = rdr2.Item("ID_ERS")
                    RCLASS = IIf(IsDBNull(rdr2.Item("RCLASS")), "0", rdr2.Item("RCLASS"))
                    rdr2.Close()
                End If
                ' ComboBox6 was filled when ComboBox4 was selected just above. Here the item equal
                ' to RCLASS is picked, or "0" when r21esv had no row.
                For i = 0 To ComboBox6.Items.Count - 1
                    If RCLASS = ComboBox6.Items(i) Then
                        ComboBox6.SelectedIndex = i
                    End If
                Next
                ' The C_POST=1 row fills the director fields, and a null PIN or NAME becomes "0".
                ' The C_POST=2 accountant row is read only for codes shorter than ten characters.
                ' With no director row, a ten-character code copies the taxpayer's own code and
                ' name into the director fields.
                cmd2 = New OleDbCommand("SELECT * FROM r21manager WHERE TIN=? AND C_POST=1", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                If rdr2.HasRows Then
                    rdr2.Read()
                    txtINNdir.Text = IIf(IsDBNull(rdr2.Item("PIN")), "0", rdr2.Item("PIN"))
                    txtPIBdir.Text = IIf(IsDBNull(rdr2.Item("NAME")), "0", rdr2.Item("NAME"))
                    TextBox9.Text = IIf(IsDBNull(rdr2.Item("N_TEL")), "", rdr2.Item("N_TEL"))
                    rdr2.Close()
                    If Len(crTIN) < 10 Then
                        cmd2 = New OleDbCommand("SELECT * FROM r21manager WHERE TIN=? AND C_POST=2", Reestr)
                        cmd2.Parameters.AddWithValue("?", crTIN)
                        rdr2 = cmd2.ExecuteReader()
                        If rdr2.HasRows Then
                            rdr2.Read()
                            txtINNbuh.Text = rdr2.Item("PIN")
                            txtPIBbuh.Text = rdr2.Item("NAME")
                            TextBox18.Text = IIf(IsDBNull(rdr2.Item("N_TEL")), "", rdr2.Item("N_TEL"))
                            rdr2.Close()
                        End If
                    End If
                Else
                    If Len(crTIN) = 10 Then
                        txtINNdir.Text = txtKod.Text
                        txtPIBdir.Text = txtName.Text
                    End If
                End If
                ' Any row without DAT_ANUL selects index 1, which is saved as SYS 2. Otherwise
                ' index 0 is selected, saved as SYS 1.
                cmd2 = New OleDbCommand("SELECT * FROM r21edpodat WHERE TIN=? AND DAT_ANUL is null", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                If rdr2.HasRows Then
                    ComboBox2.SelectedIndex = 1
                Else
                    ComboBox2.SelectedIndex = 0
                End If
                rdr2.Close()
                cmd2 = New OleDbCommand("SELECT * FROM r21paddr WHERE TIN=?", Reestr)
                cmd2.Parameters.AddWithValue("?", crTIN)
                rdr2 = cmd2.ExecuteReader()
                rdr2.Read()
                Dim iStr As Integer = 0
                Dim iTStr As Integer = 0

                City = rdr2.Item("C_CITY")
                iStr = IIf(IsDBNull(rdr2.Item("C_STREET")), 0, rdr2.Item("C_STREET"))
                iTStr = IIf(IsDBNull(rdr2.Item("T_STREET")), 0, rdr2.Item("T_STREET"))
                TextBox3.Text = IIf(IsDBNull(rdr2.Item("HOUSE")), "", rdr2.Item("HOUSE"))
                TextBox12.Text = IIf(IsDBNull(rdr2.Item("HOUSE_ADD")), "", rdr2.Item("HOUSE_ADD"))
                TextBox11.Text = IIf(IsDBNull(rdr2.Item("APARTMENT")), "", rdr2.Item("APARTMENT"))
                ' The address phone is used only when the director row supplied none.
                If TextBox9.Text = "" Then
                    TextBox9.Text = IIf(IsDBNull(rdr2.Item("N_TEL")), "", rdr2.Item("N_TEL"))
                End If
                rdr2.Close()
                l = 0

                cmd2 = New OleDbCommand("SELECT * FROM D_11city WHERE T_POINT='' AND (right(ZIP_CODE,3)='000' or C_REGION=26) order by C_REGION", dbSpr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    If InStr(sRow("NAME"), "/") > 0 Then
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & Mid(sRow("NAME"), 1, InStr(sRow("NAME"), "/") - 1))
                    Else
                        cmbReg.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_REGION"), 2) & "  " & sRow("NAME"))
                    End If
                    ' And binds tighter than Or, so a row matches when C_REGION equals Reg, or
                    ' when Reg is above 26 and the row belongs to region 26. l keeps the last
                    ' matching row. For example, Reg 30 selects the last region-26 entry.
                    If Reg = sRow("C_REGION") Or Reg > 26 And sRow("C_REGION") = 26 Then l = cmbReg.Items.Count
                Next
                rdr2.Close()
                cmbReg.SelectedIndex = l - 1
                l = 0
                cmd2 = New OleDbCommand("SELECT * FROM D_11tstr order by T_STREET", dbSpr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    ComboBox10.Items.Add(sRow("SHORT") & Space(10) & sRow("T_STREET"))
                    If iTStr = sRow("T_STREET") Then l = ComboBox10.Items.Count
                Next
                rdr2.Close()
                ComboBox10.SelectedIndex = l - 1

                ' The street name comes from the registry's D_s_street table. The last returned
                ' row wins, and no row leaves TextBox13 empty.
                cmd2 = New OleDbCommand("SELECT * FROM D_s_street WHERE C_STREET=" & CStr(iStr), Reestr)
                rdr2 = cmd2.ExecuteReader()
                For Each sRow As DbDataRecord In rdr2
                    TextBox13.Text = sRow("NAME")
                Next
                rdr2.Close()
                ComboBox11.SelectedIndex = 0
                Reestr.Close()
            End If

            ' Builds a default e-mail address from the trimmed code, but only when none was
            ' loaded.
            If TextBox19.TextLength = 0 And txtKod.TextLength > 0 Then TextBox19.Text = Trim(txtKod.Text) & "@ukr.net"

            rdrTIN.Close()
        End If
    End Sub


    ''' <summary>
    ''' Handles Button1 and is also called from the close prompts. The checks run in this order:
    ''' director ID of 8 or 10 characters whose last six are numeric, a chosen ComboBox5 item, a
    ''' code of 8 to 10 characters, and a non-empty name. Each failure shows a message and exits
    ''' before isSaved is set. An empty txtKod skips every check and goes straight to the final
    ''' steps.
    ''' </summary>
    Private Sub SaveProfile() Handles Button1.Click
        If txtKod.Text <> "" Then
            If (Len(txtINNdir.Text) = 10 Or Len(txtINNdir.Text) = 8) And IsNumeric(Microsoft.VisualBasic.Right(txtINNdir.Text, 6)) Then
                If ComboBox5.Text <> "" Then
                    ' cmd and rdrCat are not declared in this method. The positional parameter
                    ' holding txtKod stays attached to cmd and is reused by the DELETE in the
                    ' existing-row branch.
                    cmd = New OleDbCommand("Select TIN,NAME From REG WHERE TIN=?", dbZvit)
                    cmd.Parameters.AddWithValue("?", txtKod.Text)
                    rdrCat = cmd.ExecuteReader()
                    If rdrCat.HasRows = False Then
                        rdrCat.Close()
                        If (Len(txtKod.Text) <= 10 And Len(txtKod.Text) >= 8) Then
                            If (Len(txtName.Text) > 0) Then
                                cmd.Connection = dbZvit
                                cmd.Parameters.Clear()
                                ' Combo values are cut from their text. C_STI_MAIN is the whole
                                ' ComboBox3 text. C_CITY and T_STREET are the trimmed last ten
                                ' characters of ComboBox9 and ComboBox10. OPF, PFU, ZIP and the
                                ' bank code are the first 3, 5, 5 and 6 characters. BUDJ is saved
                                ' only for codes shorter than nine characters and is 0 otherwise.
                                ' Text fields pass through Quot, while the numeric fields are
                                ' inserted unquoted.
                                cmd.CommandText = "INSERT INTO REG (TIN,NAME,C_STI_MAIN,KVED,PKVED,C_CITY,T_STREET,C_STREET,HOUSE,HOUSE_ADD,APARTMENT,N_TEL,PIND,NAMED,PINB,NAMEB,ID_ERS,RCLASS,OPF,SYS,PFU,ZIP,BUDJ,BNKMFO,BNKNAM,BNKCHT,MINSTR,N_TELB,EMAIL,ADRNS) VALUES ('" & Quot(txtKod.Text) & "','" & Quot(Replace(txtName.Text, "  ", " ")) & "','" & ComboBox3.Text & "','" & ComboBox4.Text & "','" & Quot(txtPKVED.Text) & "'," & Trim(Microsoft.VisualBasic.Right(ComboBox9.Text, 10)) & "," & IIf(ComboBox10.Text = "", 0, Trim(Microsoft.VisualBasic.Right(ComboBox10.Text, 10))) & ",'" & Quot(UCase(TextBox13.Text)) & "','" & Quot(TextBox3.Text) & "','" & Quot(TextBox12.Text) & "','" & Quot(TextBox11.Text) & "','" & Quot(TextBox9.Text) & "','" & Quot(txtINNdir.Text) & "','" & Quot(txtPIBdir.Text) & "','" & Quot(txtINNbuh.Text) & "','" & Quot(txtPIBbuh.Text) & "','" & Quot(TextBox5.Text) & "'," & ComboBox6.Text & "," & Trim(Microsoft.VisualBasic.Left(ComboBox1.Text, 3)) & "," & ComboBox2.SelectedIndex + 1 & ",'" & Trim(Microsoft.VisualBasic.Left(ComboBox5.Text, 5)) & "','" & Trim(Microsoft.VisualBasic.Left(Quot(TextBox14.Text), 5)) & "'," & IIf(txtKod.TextLength < 9, ComboBox11.SelectedIndex, 0) & ",'" & Trim(Microsoft.VisualBasic.Left(Quot(TextBox16.Text), 6)) & "','" & Quot(UCase(TextBox17.Text)) & "','" & Quot(TextBox15.Text) & "','" & Quot(UCase(txtMIN.Text)) & "','" & Quot(TextBox18.Text) & "','" & Quot(TextBox19.Text) & "','" & Quot(txtNS.Text) & "')"
                                cmd.ExecuteNonQuery()
                            Else
                                mBox("Вкажіть назву підприємства або прізвище, ім'я та по батькові ФОП", 1, 0, "OK", "", "", "", 2)
                                Exit Sub
                            End If
                        Else
                            mBox("Код повинен містити 8 або 10 цифр", 1, 0, "OK", "", "", "", 2)
                            Exit Sub
                        End If
                    Else
                        rdrCat.Close()
                        If (Len(txtKod.Text) <= 10 And Len(txtKod.Text) >= 8) Then
                            If (Len(txtName.Text) > 0) Then
                                cmd.Connection = dbZvit
                                ' Parameters.Clear must come after this statement, because the
                                ' DELETE still uses the TIN parameter added for the SELECT.
                                cmd.CommandText = "DELETE FROM REG WHERE TIN=?"
                                cmd.ExecuteNonQuery()
                                cmd.Parameters.Clear()
                                ' Same INSERT as in the new-row branch, so a saved profile always
                                ' ends up as one freshly inserted row.
                                cmd.CommandText = "INSERT INTO REG (TIN,NAME,C_STI_MAIN,KVED,PKVED,C_CITY,T_STREET,C_STREET,HOUSE,HOUSE_ADD,APARTMENT,N_TEL,PIND,NAMED,PINB,NAMEB,ID_ERS,RCLASS,OPF,SYS,PFU,ZIP,BUDJ,BNKMFO,BNKNAM,BNKCHT,MINSTR,N_TELB,EMAIL,ADRNS) VALUES ('" & Quot(txtKod.Text) & "','" & Quot(Replace(txtName.Text, "  ", " ")) & "','" & ComboBox3.Text & "','" & ComboBox4.Text & "','" & Quot(txtPKVED.Text) & "'," & Trim(Microsoft.VisualBasic.Right(ComboBox9.Text, 10)) & "," & IIf(ComboBox10.Text = "", 0, Trim(Microsoft.VisualBasic.Right(ComboBox10.Text, 10))) & ",'" & Quot(UCase(TextBox13.Text)) & "','" & Quot(TextBox3.Text) & "','" & Quot(TextBox12.Text) & "','" & Quot(TextBox11.Text) & "','" & Quot(TextBox9.Text) & "','" & Quot(txtINNdir.Text) & "','" & Quot(txtPIBdir.Text) & "','" & Quot(txtINNbuh.Text) & "','" & Quot(txtPIBbuh.Text) & "','" & Quot(TextBox5.Text) & "'," & ComboBox6.Text & "," & Trim(Microsoft.VisualBasic.Left(ComboBox1.Text, 3)) & "," & ComboBox2.SelectedIndex + 1 & ",'" & Trim(Microsoft.VisualBasic.Left(ComboBox5.Text, 5)) & "','" & Trim(Microsoft.VisualBasic.Left(Quot(TextBox14.Text), 5)) & "'," & IIf(txtKod.TextLength < 9, ComboBox11.SelectedIndex, 0) & ",'" & Trim(Microsoft.VisualBasic.Left(Quot(TextBox16.Text), 6)) & "','" & Quot(UCase(TextBox17.Text)) & "','" & Quot(TextBox15.Text) & "','" & Quot(UCase(txtMIN.Text)) & "','" & Quot(TextBox18.Text) & "','" & Quot(TextBox19.Text) & "','" & Quot(txtNS.Text) & "')"
                                cmd.ExecuteNonQuery()
                            Else
                                mBox("Вкажіть назву підприємства або прізвище, ім'я та по батькові ФОП", 1, 0, "OK", "", "", "", 2)
                                Exit Sub
                            End If
                        Else
                            mBox("Код повинен містити 8 або 10 цифр", 1, 0, "OK", "", "", "", 2)
                            Exit Sub
                        End If
                    End If
                Else
                    mBox("Вкажіть код органу ПФУ", 1, 0, "OK", "", "", "", 2)
                    Exit Sub
                End If
            Else
                mBox("Вкажіть ід.номер керівника", 1, 0, "OK", "", "", "", 2)
                Exit Sub
            End If
        End If
        isSaved = True
        ' The search box is cleared before Form1.Poisk runs with the saved code. Dispose then
        ' fires Form4_Disposed, which, with isSaved set, calls Form1.Poisk again with an empty
        ' argument.
        Form1.txtPoisk.Text = ""
        Form1.Poisk(txtKod.Text)
        Dispose()
    End Sub

    ''' <summary>
    ''' Fills ComboBox5 from three ORGS columns: PFU, then PFU_2, then PFUO. Rows are limited to
    ''' those whose DPI starts with the first two characters of ComboBox3. A value is skipped when
    ''' FindString already finds an item starting with it. When ComboBox3 shows the stored Reg and
    ''' Raj, formatted as two plus two digits (16 and 1 give "1601"), and tPFU is set, the item
    ''' equal to tPFU is preferred. Otherwise the item whose DPI equals ComboBox3 is preferred.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim cmd1 As OleDbCommand
        Dim i As Integer = 0
        ComboBox5.Items.Clear()
        cmd1 = New OleDbCommand("SELECT DPI, PFU FROM ORGS WHERE left(DPI,2)='" & Microsoft.VisualBasic.Left(ComboBox3.Text, 2) & "' ORDER BY PFU", dbSpr)
        Dim rdr1 As OleDbDataReader = cmd1.ExecuteReader()
        For Each sRow As DbDataRecord In rdr1
            If ComboBox5.FindString(sRow("PFU")) < 0 Then
                ComboBox5.Items.Add(sRow("PFU"))
                If Microsoft.VisualBasic.Right("0" + CStr(Reg), 2) + Microsoft.VisualBasic.Right("0" + CStr(Raj), 2) = ComboBox3.Text And tPFU <> "" Then
                    If sRow("PFU") = tPFU Then i = ComboBox5.Items.Count
                Else
                    If sRow.Item("DPI") = ComboBox3.Text Then i = ComboBox5.Items.Count
                End If
            End If
        Next
        rdr1.Close()

        cmd1 = New OleDbCommand("SELECT DPI, PFU_2 FROM ORGS WHERE left(DPI,2)='" & Microsoft.VisualBasic.Left(ComboBox3.Text, 2) & "' ORDER BY PFU_2", dbSpr)
        rdr1 = cmd1.ExecuteReader()
        For Each sRow As DbDataRecord In rdr1
            If ComboBox5.FindString(sRow("PFU_2")) < 0 Then
                ComboBox5.Items.Add(sRow("PFU_2"))
                If Microsoft.VisualBasic.Right("0" + CStr(Reg), 2) + Microsoft.VisualBasic.Right("0" + CStr(Raj), 2) = ComboBox3.Text And tPFU <> "" Then
                    If sRow("PFU_2") = tPFU Then i = ComboBox5.Items.Count
                Else
                    If sRow.Item("DPI") = ComboBox3.Text Then i = ComboBox5.Items.Count
                End If
            Else
                ' For a value already in the list, its 1-based position is recovered from
                ' FindString.
                If sRow.Item("DPI") = ComboBox3.Text Then i = ComboBox5.FindString(sRow("PFU_2")) + 1
            End If
        Next
        rdr1.Close()

        cmd1 = New OleDbCommand("SELECT DPI, PFUO FROM ORGS WHERE left(DPI,2)='" & Microsoft.VisualBasic.Left(ComboBox3.Text, 2) & "' ORDER BY PFUO", dbSpr)
        rdr1 = cmd1.ExecuteReader()
        For Each sRow As DbDataRecord In rdr1
            If ComboBox5.FindString(sRow("PFUO")) < 0 Then
                ComboBox5.Items.Add(sRow("PFUO"))
                If Microsoft.VisualBasic.Right("0" + CStr(Reg), 2) + Microsoft.VisualBasic.Right("0" + CStr(Raj), 2) = ComboBox3.Text And tPFU <> "" Then
                    If sRow("PFUO") = tPFU Then i = ComboBox5.Items.Count
                Else
                    If sRow.Item("DPI") = ComboBox3.Text Then
                        i = ComboBox5.Items.Count
                    End If
                End If
            Else
                If sRow.Item("DPI") = ComboBox3.Text Then i = ComboBox5.FindString(sRow("PFUO")) + 1
            End If
        Next
        rdr1.Close()
        ' FindString returns -1 when tPFU is absent, which also passes this test and makes i 0,
        ' clearing the selection. When tPFU is found at position 3, i becomes 4 and item 3 is
        ' selected. A match at position 0 keeps the i chosen by the loops.
        If ComboBox5.FindString(tPFU) <> 0 Then i = ComboBox5.FindString(tPFU) + 1
        ComboBox5.SelectedIndex = i - 1
    End Sub
    ''' <summary>
    ''' Lists the CLASS values for the selected KVED and selects the first one, which fires
    ''' ComboBox6_SelectedIndexChanged.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Dim cmd1 As New OleDbCommand("SELECT CLASS FROM KVED WHERE KVED='" & ComboBox4.SelectedItem & "'", dbSpr)
        Dim rdr1 As OleDbDataReader = cmd1.ExecuteReader()
        ComboBox6.Items.Clear()
        For Each sRow As DbDataRecord In rdr1
            ComboBox6.Items.Add(sRow.Item("CLASS"))
        Next
        rdr1.Close()
        ComboBox6.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Shows PERCENT from the first row for the selected KVED and CLASS pair.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Dim cmd1 As New OleDbCommand("SELECT PERCENT FROM KVED WHERE KVED='" & ComboBox4.SelectedItem & "' AND CLASS=" & ComboBox6.SelectedItem, dbSpr)
        Dim rdr1 As OleDbDataReader = cmd1.ExecuteReader()
        rdr1.Read()
        TextBox10.Text = rdr1(0)
        rdr1.Close()
    End Sub


    ''' <summary>
    ''' C_TERRIT is padded with '00' and cut to ten characters, and its first five characters
    ''' identify the territory. A nine-digit 123456789 becomes 0123456789, giving the prefix 01234.
    ''' The query finds the row with that prefix and five trailing zeros for the stored City, and
    ''' its C_DISTR becomes Dist.
    ''' </summary>
    Private Sub cmbReg_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReg.SelectedIndexChanged
        'READ    CITY
        Dim cmd1 As New OleDbCommand("SELECT * FROM D_11city WHERE left(right('00' & C_TERRIT,10),5)=(select left(right('00' & c_territ,10),5) from d_11city where  C_CITY=" & City & ")  AND right(c_territ,5)='00000'", dbSpr)
        Dim i As Integer
        Dim rdr1 As OleDbDataReader = cmd1.ExecuteReader()
        rdr1.Read()
        If rdr1.HasRows Then
            If rdr1.Item("C_DISTR") = 0 Then Dist = Raj Else Dist = rdr1.Item("C_DISTR")
        Else
            Dist = Raj
        End If
        rdr1.Close()

        i = 1

        cmbRaj.Items.Clear()
        ' Lists the districts of the chosen region, excluding T_POINT 'Р'. Names with an empty
        ' T_POINT are cut before "/", and the others are prefixed with T_POINT and a dot. i starts
        ' at 1, so the first district is selected when nothing matches.
        comZvit = New OleDbCommand("SELECT * FROM D_11city WHERE C_DISTR>0 AND right(C_TERRIT,5)='00000' AND C_REGION=" & Trim(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) & " AND T_POINT<>'Р' order by C_DISTR", dbSpr)
        readZvit = comZvit.ExecuteReader
        For Each sRow As DbDataRecord In readZvit
            If Trim(sRow.Item("T_POINT")) = "" Then
                cmbRaj.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_DISTR"), 2) & "  " & Mid(sRow("NAME"), 1, InStr(sRow("NAME"), "/") - 1))
            Else
                cmbRaj.Items.Add(Microsoft.VisualBasic.Right(" " & sRow("C_DISTR"), 2) & "  " & sRow("T_POINT") & "." & sRow("NAME"))
            End If
            ' In the stored region, Dist is reselected. In any other region, the district whose
            ' number equals the region number is chosen.
            If Reg = CDec(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) Then
                If sRow.Item("C_DISTR") = Dist Then i = cmbRaj.Items.Count
            Else
                If CDec(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) = sRow.Item("C_DISTR") Then i = cmbRaj.Items.Count
            End If
        Next
        readZvit.Close()
        cmbRaj.SelectedIndex = i - 1
    End Sub

   
    ''' <summary>
    ''' Lists the settlements of types С, М, Т and Щ whose territory prefix matches a district-level
    ''' row of the chosen region and district. Each item is NAME, 15 spaces, then C_CITY, and
    ''' ComboBox9_SelectedIndexChanged and SaveProfile read the code back from the right. The
    ''' ComboBox3 selection at the end starts the ComboBox5 refill.
    ''' </summary>
    Private Sub cmbRaj_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRaj.SelectedIndexChanged
        Dim cmd1 As OleDbCommand
        Dim i As Integer
        i = 1
        ComboBox9.Items.Clear()
        Dim rdr1 As OleDbDataReader
        comZvit = New OleDbCommand("SELECT * FROM D_11city WHERE T_POINT in ('С','М','Т','Щ') AND C_REGION=" & Trim(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) & " AND left(right('00' & C_TERRIT,10),5) in (select distinct left(right('00' & C_TERRIT,10),5) from d_11city where C_REGION=" & Trim(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) & " AND C_DISTR=" & Trim(Microsoft.VisualBasic.Left(cmbRaj.Text, 2)) & " AND right(C_TERRIT,5)='00000' ) order by NAME", dbSpr)
        readZvit = comZvit.ExecuteReader()
        For Each srow As DbDataRecord In readZvit
            ComboBox9.Items.Add(srow("NAME") & Space(15) & srow("C_CITY"))
            If City = srow.Item("C_CITY") Then i = ComboBox9.Items.Count
        Next
        readZvit.Close()
        ComboBox9.SelectedIndex = i - 1
        ComboBox3.Items.Clear()
        i = 1
        cmd1 = New OleDbCommand("SELECT c_reg,c_raj FROM d_raj_00 WHERE C_REG=" & CDec(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) & " ORDER BY c_reg,c_raj", dbSpr)
        rdr1 = cmd1.ExecuteReader()
        For Each sRow As DbDataRecord In rdr1
            ' Office codes are zero-padded to two plus two digits. For example, C_REG 5 and C_RAJ
            ' 3 give "0503".
            ComboBox3.Items.Add(Microsoft.VisualBasic.Right("0" & sRow("C_REG"), 2) & Microsoft.VisualBasic.Right("0" & sRow("C_RAJ"), 2))
            ' For the stored region and district, the stored Raj is kept. Otherwise the code whose
            ' C_RAJ equals the district number is chosen.
            If Dist = CDec(Microsoft.VisualBasic.Left(cmbRaj.Text, 2)) And Reg = CDec(Microsoft.VisualBasic.Left(cmbReg.Text, 2)) Then
                If (sRow.Item("C_RAJ") = Raj) Then i = ComboBox3.Items.Count
            Else
                If CDec(Microsoft.VisualBasic.Left(cmbRaj.Text, 2)) = sRow.Item("C_RAJ") Then i = ComboBox3.Items.Count
            End If
        Next
        rdr1.Close()
        ComboBox3.SelectedIndex = i - 1
    End Sub

    ''' <summary>
    ''' A ten-character code, or an eight-character one whose first two characters are not numeric,
    ''' is copied with the name into the director fields and gets a default e-mail address. For such
    ''' a code, ComboBox1 is moved to 910 unless it already shows a code from the colon-delimited
    ''' list. For any other code, a selection from that list is reset to the first item.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKod.LostFocus, txtName.LostFocus
        If txtKod.TextLength = 10 Or (txtKod.TextLength = 8 And Not IsNumeric(Microsoft.VisualBasic.Left(txtKod.Text, 2))) Then
            txtINNdir.Text = txtKod.Text
            txtPIBdir.Text = txtName.Text
            If TextBox19.TextLength = 0 Then TextBox19.Text = Trim(txtKod.Text) & "@ukr.net"
            ' The colons around both the list and the code prevent partial matches. For example,
            ' code 91 becomes ":91:", which is not found inside ":910:".
            If InStr(":81:88:94:95:96:97:910:", ":" & Trim(Microsoft.VisualBasic.Left(ComboBox1.Text, 3)) & ":") = 0 Then ComboBox1.SelectedIndex = ComboBox1.FindString("910")
        Else
            If InStr(":81:88:94:95:96:97:910:", ":" & Trim(Microsoft.VisualBasic.Left(ComboBox1.Text, 3)) & ":") > 0 Then ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub MFO_Change(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        Dim cmd As OleDbCommand
        Dim rdr As OleDbDataReader
        If TextBox16.TextLength > 0 Then
            ' The pattern matches any non-digit character, so the bank lookup runs only for
            ' all-digit input. An unknown bank code leaves the bank name unchanged, and clearing
            ' the box clears the name.
            If Not TextBox16.Text Like "*[!0-9]*" Then
                cmd = New OleDbCommand("SELECT * FROM D_BANK WHERE MFO=" & TextBox16.Text, dbSpr)
                rdr = cmd.ExecuteReader()
                If rdr.HasRows Then
                    rdr.Read()

                    TextBox17.Text = UCase(rdr("SHORTNAME"))
                    rdr.Close()
                End If
            End If
        Else
            TextBox17.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Shows the focused control's Tag in the status bar. Form4_Load attaches it to the GotFocus
    ''' event of the listed boxes.
    ''' </summary>
    Private Sub Inf(ByVal sender As Object, ByVal e As System.EventArgs)
        TSlblInfo.Text = sender.tag
    End Sub

    Private Sub Replace_BK(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKod.LostFocus, txtINNdir.LostFocus, txtINNbuh.LostFocus
        ' Upper-cases the text and removes "БК" before the length check. Because And binds tighter
        ' than Or, the check fails for more than ten characters, or for fewer than eight when the
        ' box is not empty. Focus always returns to txtKod, whichever box was checked.
        sender.text = Replace(UCase(sender.text), "БК", "")
        If Len(sender.Text) > 10 Or Len(sender.Text) < 8 And Len(sender.Text) <> 0 Then
            txtKod.Focus()
            mBox("Ід.номер повинен містити 10 цифр або серію та номер паспорта", 1, 0, "OK", "", "", "", 2)
        End If
    End Sub
    ''' <summary>
    ''' Any dot is rejected as an abbreviation, and focus returns to the same box.
    ''' </summary>
    Private Sub Replace_dot(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPIBdir.LostFocus, txtPIBbuh.LostFocus
        If sender.Text.ToString.Contains(".") Then
            sender.Focus()
            mBox("Вкажіть прізвище, ім’я та по батькові без скорочень", 1, 0, "OK", "", "", "", 2)
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Reads C_CITY from the trimmed last 15 characters of the item and copies that
        ' settlement's ZIP_CODE into TextBox14. The last returned row wins.
        comZvit = New OleDbCommand("SELECT * FROM D_11city WHERE C_CITY=" & Trim(Microsoft.VisualBasic.Right(ComboBox9.Text, 15)) & " order by NAME", dbSpr)
        readZvit = comZvit.ExecuteReader
        For Each sRow As DbDataRecord In readZvit
            TextBox14.Text = sRow("ZIP_CODE")
        Next
        readZvit.Close()
    End Sub

    ''' <summary>
    ''' Spaces are removed, and each comma-separated code is looked up in d_kved with a "_" prefix.
    ''' Checking stops at the first unknown code, so any later codes are checked only on the next
    ''' LostFocus. An empty entry, such as from a trailing comma, stops the check without a message.
    ''' </summary>
    Private Sub txtPKVED_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPKVED.LostFocus
        Dim i As Integer = 0
        Dim sKVED() As String = Split(Replace(txtPKVED.Text, " ", ""), ",")
        While i < sKVED.Length
            comZvit = New OleDbCommand("SELECT * FROM d_kved where KOD=?;", dbSpr)
            comZvit.Parameters.AddWithValue("?", "_" & sKVED(i))
            readZvit = comZvit.ExecuteReader
            If readZvit.HasRows = False Then
                If sKVED(i) <> "" Then
                    ' Removes the code together with its following comma, then its leading comma,
                    ' then the bare text. For example, "a,x,b" becomes "a,b".
                    txtPKVED.Text = Replace(Replace(Replace(txtPKVED.Text, sKVED(i) & ",", ""), "," & sKVED(i), ""), sKVED(i), "")
                    mBox(sKVED(i) & " - КВЕД відсутній у довіднику." & vbCrLf & "КВЕД видалено з переліку. Відкорегуйте профіль!", 1, 0, "OK", "", "", "", 2)
                End If
                Exit Sub
            End If
            i = i + 1
            readZvit.Close()
        End While
    End Sub

    ''' <summary>
    ''' LT is updated only while the left mouse button is held, that is, while the user drags the
    ''' form. ME_Activated moves the form back to LT each time it is activated.
    ''' </summary>
    Private Sub ME_Move(sender As Object, e As System.EventArgs) Handles Me.Move
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            LT = Location
        End If
    End Sub

    Private Sub ME_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Location = LT
    End Sub

    ''' <summary>
    ''' Shows the first 62 characters of the chosen form item in the status label.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TSlblInfo.Text = Microsoft.VisualBasic.Left(ComboBox1.Text, 62)
    End Sub
End Class
