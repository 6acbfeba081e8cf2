' The frame's jobs: start, profiles, backups, Form2 and the report forms it opens, the registry mode.
Public Class FrameTests
    ''' <summary>
    ''' Expects report 3 of the J profile 34567890 (type 1, March 2026) to open as a visible J01035.
    ''' The first 19 characters of GUIDzv break down as "0034567890", which is the eight-digit TIN
    ''' padded to ten, then "3" for the report, "1" for the type, "2026", "03" for the period, and
    ''' the first digit of the number.
    ''' </summary>
    <Fact>
    Public Sub CreateOpensTheReportForm()
        TestDb.Reset()
        TestDb.AddProfile("34567890")
        Dim frm As Form = TestDb.OpenReport("34567890", 3, 1, 2026, 3, Today)
        Assert.IsType(Of FreeZvit.J01035)(frm)
        Assert.True(frm.Visible)
        Assert.Equal("0034567890312026030", Left(GUIDzv, 19))
    End Sub

    ''' <summary>
    ''' Before PckDB runs, the folder holds 31 .fzz files: 30 dated 100 days back, plus kept.fzz
    ''' dated now. It also holds an x.tmp. Afterwards only PckDB's own new archive and kept.fzz may
    ''' remain. The old ones go because there are more than 30 and they are past the age limit,
    ''' kept.fzz stays because it is new, and x.tmp must be gone as well.
    ''' </summary>
    <Fact>
    Public Sub StartBacksUpPrunesCompactsAndFindsZvitOK()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        Dim bk As String = Application.StartupPath & "/fop/backup/"
        IO.Directory.CreateDirectory(bk)
        ' The backup folder is emptied first, so the count asserted later covers only the files
        ' made here.
        For Each old As String In IO.Directory.GetFiles(bk) : IO.File.Delete(old) : Next
        For i As Integer = 1 To 30
            IO.File.WriteAllText(bk & "202001" & i & ".fzz", "")
            ' Backdating each file by 100 days puts it past the 90 days the later comment names.
            ' The names 2020011 … 20200130 only need to differ.
            IO.File.SetLastWriteTime(bk & "202001" & i & ".fzz", Now.AddDays(-100))
        Next
        IO.File.WriteAllText(bk & "kept.fzz", "")
        IO.File.WriteAllText(bk & "x.tmp", "")
        ' The shared dbZvit connection is closed around PckDB and opened again after it, so the Db
        ' queries and the following tests find it as before.
        dbZvit.Close()
        f.Splash.PckDB()
        dbZvit.Open()
        ' More than 30 backups: those older than 90 days go; the new one is the database zipped.
        Dim left() As String = IO.Directory.GetFiles(bk).Select(Function(x) IO.Path.GetFileName(x)).OrderBy(Function(x) x).ToArray()
        Assert.Equal(2, left.Length)
        Assert.Matches("^\d{8}_\d{4}\.fzz$", left(0))
        Assert.True(New IO.FileInfo(bk & left(0)).Length > 0)
        Assert.Equal("kept.fzz", left(1))
        Assert.False(IO.File.Exists(Application.StartupPath & "/Zvit_pck.mdb"))
        Assert.Equal(1L, Db("SELECT count(*) FROM REG"))
        ' "Вказати каталог ZvitOK" stores the path in Info, where the next start finds it.
        Dim exe As String = IO.Path.Combine(IO.Path.GetTempPath(), "ZvitOK.exe")
        ' The file only needs to exist so the open dialog accepts the path that Answer types. Its
        ' empty content is never run here.
        IO.File.WriteAllText(exe, "")
        Answer(exe)
        f.Form1.mnuZvitOKpath.PerformClick()
        Assert.Equal(exe, Db("SELECT Zvitok FROM Info"))
        ' Clearing both globals means the asserts after Splash.Show can only pass if the start-up
        ' read them back from Info.
        ZvitOK = False : ZvitOKpath = ""
        ' Zvit.ldb (the database in use) skips the packing this time.
        IO.File.WriteAllText(Application.StartupPath & "/Zvit.ldb", "")
        ' Splash.Show must finish the start-up, dispose the splash and show Form1 before it
        ' returns here. The .ldb marker is deleted straight after, so later packing is not
        ' skipped.
        Dim s As FreeZvit.Splash = f.Splash
        s.Show()
        IO.File.Delete(Application.StartupPath & "/Zvit.ldb")
        Assert.True(ZvitOK)
        Assert.Equal(exe, ZvitOKpath)
        Assert.True(s.IsDisposed)
        Assert.True(f.Form1.Visible)
    End Sub

    ''' <summary>
    ''' Typing into txtPoisk refilters lstRee at once. "олена" finding the upper-case name shows the
    ''' match ignores case. A J entry carries two leading spaces so its eight digits line up with
    ''' the ten of an F entry, while Form2's lblTin gets the same text without them.
    ''' </summary>
    <Fact>
    Public Sub SearchFindsProfilesByNameAndByTinAndOpensTheirReports()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        TestDb.AddProfile("34567890")
        With FreeZvit.My.MyProject.Forms.Form1
            .txtPoisk.Text = "олена"
            Assert.Equal({"3012345670  КОВАЛЕНКО ОЛЕНА ПЕТРІВНА"}, .lstRee.Items.Cast(Of String))
            .txtPoisk.Text = "3456789"
            Assert.Equal({"  34567890  ТОВ ""ПОЛТАВА-ТОРГ"""}, .lstRee.Items.Cast(Of String))
            .txtPoisk.Text = ""
            Assert.Equal(2, .lstRee.Items.Count)
            ' Enter on a single match opens its reports.
            .txtPoisk.Text = "ПОЛТАВА"
            ' The handler is called directly with a Nothing sender, so it has to work without one.
            .Txtpoisk_KeyDown(Nothing, New KeyEventArgs(Keys.Enter))
        End With
        Assert.True(FreeZvit.My.MyProject.Forms.Form2.Visible)
        Assert.Equal("34567890  ТОВ ""ПОЛТАВА-ТОРГ""", FreeZvit.My.MyProject.Forms.Form2.lblTin.Text)
    End Sub

    ''' <summary>
    ''' With AED = 1 and an empty REG, Form4 starts on the Poltava region defaults. Picking the
    ''' second district changes the settlement and the postcode to 38762, and typing the MFO 300465
    ''' fills in the bank's name. The saved REG row must hold all of these, with PFU 16101 taken
    ''' from ComboBox5's first item.
    ''' </summary>
    <Fact>
    Public Sub NewProfileOffersCascadedListsAndTheBank()
        TestDb.Reset()
        AED = 1
        With FreeZvit.My.MyProject.Forms.Form4
            .Show()
            Assert.Equal("16  ПОЛТАВСЬКА ОБЛАСТЬ| 1  М.ПОЛТАВА|36000|1601", .cmbReg.Text & "|" & .cmbRaj.Text & "|" & .TextBox14.Text & "|" & .ComboBox3.Text)
            Assert.Equal({"16101", "1601", "16001"}, .ComboBox5.Items.Cast(Of String))
            Assert.Equal("47.11|1|36,76", .ComboBox4.Text & "|" & .ComboBox6.Text & "|" & .TextBox10.Text)
            .cmbRaj.SelectedIndex = 1
            Assert.StartsWith("ТЕРЕШКИ", .ComboBox9.Text)
            Assert.Equal("38762", .TextBox14.Text)
            .TextBox16.Text = "300465"
            Assert.Equal("АТ ""ОЩАДБАНК""", .TextBox17.Text)
            .txtKod.Text = "3012345670"
            .txtName.Text = "КОВАЛЕНКО ОЛЕНА ПЕТРІВНА"
            .txtINNdir.Text = "3012345670"
            .ComboBox5.SelectedIndex = 0
            .Button1.PerformClick()
        End With
        Assert.Equal("16003|38762|16101|300465|АТ ""ОЩАДБАНК""", Db("SELECT C_CITY || '|' || ZIP || '|' || PFU || '|' || BNKMFO || '|' || BNKNAM FROM REG"))
    End Sub

    ''' <summary>
    ''' AED = 2 together with crTIN loads that profile into Form4. After a new phone number is
    ''' saved, REG must still have exactly one row, so the row is rewritten rather than a second one
    ''' added.
    ''' </summary>
    <Fact>
    Public Sub EditProfileRewritesItsRow()
        TestDb.Reset()
        TestDb.AddProfile("34567890")
        AED = 2 : crTIN = "34567890"
        With FreeZvit.My.MyProject.Forms.Form4
            .Show()
            Assert.Equal("ТОВ ""ПОЛТАВА-ТОРГ""|16101|ШЕВЧЕНКО ІВАН МИКОЛАЙОВИЧ", .txtName.Text & "|" & .ComboBox5.Text & "|" & .txtPIBdir.Text)
            Assert.StartsWith("240", .ComboBox1.Text)
            .TextBox9.Text = "0532507788"
            .Button1.PerformClick()
        End With
        Assert.Equal("1|0532507788", Db("SELECT count(*) || '|' || max(N_TEL) FROM REG"))
    End Sub

    ''' <summary>
    ''' Filings gives both profiles a ZVREG row and a Zv row. Deleting the J profile must leave only
    ''' 3012345670 in REG, in ZVREG, and in Zv, where rows are matched by the first ten characters
    ''' of GUIDzv.
    ''' </summary>
    <Fact>
    Public Sub DeleteProfileRemovesItsRowsOnly()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        TestDb.AddProfile("34567890")
        Filings()
        With FreeZvit.My.MyProject.Forms.Form1
            .txtPoisk.Text = ""
            ' FindString matches by prefix, so the two leading spaces pick the J entry. Answer(1)
            ' presses bt1 of the question the delete asks.
            .lstRee.SelectedIndex = .lstRee.FindString("  34567890")
            Answer(1)
            .ВидалитиToolStripMenuItem.PerformClick()
        End With
        Assert.Equal("3012345670|3012345670|3012345670", Db("SELECT (SELECT group_concat(TIN) FROM REG) || '|' || (SELECT group_concat(TIN) FROM ZVREG) || '|' || (SELECT group_concat(substr(GUIDzv, 1, 10)) FROM Zv)"))
    End Sub

    ''' <summary>
    ''' Reports are counted by RIK. The two 2025 rows of one profile and the 2026 row of another
    ''' give "2025 - 2; 2026 - 1", read back from the last mBox text.
    ''' </summary>
    <Fact>
    Public Sub OldReportsAreCountedPerYear()
        TestDb.Reset()
        Db("INSERT INTO ZVREG (TIN, ZV, RIK) VALUES ('3012345670', 5, 2025), ('3012345670', 3, 2025), ('34567890', 3, 2026)")
        FreeZvit.My.MyProject.Forms.Form1.mnuClearBase.PerformClick()
        Assert.Equal("Знайдено звітів по роках:" & vbNewLine & "2025 - 2; 2026 - 1", Told())
    End Sub

    ''' <summary>
    ''' Each first click is confirmed with bt1 and must create its marker file in the program
    ''' folder. The second clicks must remove both files, and no answer is queued for them.
    ''' </summary>
    <Fact>
    Public Sub UpdateCheckAndSendCleaningToggleTheirMarkerFiles()
        TestDb.Reset()
        Dim noUpd As String = Application.StartupPath & "/NoUpdate", clr As String = Application.StartupPath & "/ClrSend"
        With FreeZvit.My.MyProject.Forms.Form1
            ' As Form1_Load sets them when neither file is there.
            .chkUpd.Checked = True
            .mnuClearSend.Checked = False
            Answer(1)
            .chkUpd.PerformClick()
            Answer(1)
            .mnuClearSend.PerformClick()
            Assert.True(IO.File.Exists(noUpd) And IO.File.Exists(clr))
            .chkUpd.PerformClick()
            .mnuClearSend.PerformClick()
            Assert.False(IO.File.Exists(noUpd) Or IO.File.Exists(clr))
        End With
    End Sub

    ''' <summary>
    ''' The archive goes to a fresh temp path typed into the save dialog. A profile added after the
    ''' archive was made must be gone after the restore (bt1, then the same path), so the restore
    ''' replaces the data instead of merging it.
    ''' </summary>
    <Fact>
    Public Sub FullCopyIsRestored()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        Dim arc As String = Archive("full")
        Answer(arc)
        FreeZvit.My.MyProject.Forms.Form1.СтворитиToolStripMenuItem.PerformClick()
        Assert.Equal("Архів створено!" & vbNewLine & arc, Told())
        TestDb.AddProfile("34567890")
        Answer(1, arc)
        FreeZvit.My.MyProject.Forms.Form1.ВідновитиToolStripMenuItem.PerformClick()
        Assert.Equal("3012345670", Db("SELECT group_concat(TIN) FROM REG"))
        Assert.Equal("Дані відновлено успішно!", Told())
    End Sub

    ''' <summary>
    ''' Answer(1) picks the copy that fills CheckedListBox1. With the J profile unticked, the
    ''' archive must restore only the F profile's REG, ZVREG and Zv rows, with DREG unchanged. It
    ''' must also leave no Zvit.mdb behind in fop/backup.
    ''' </summary>
    <Fact>
    Public Sub SelectiveCopyHoldsTheTickedProfilesOnly()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        TestDb.AddProfile("34567890")
        Filings()
        Dim arc As String = Archive("part")
        Answer(1)
        With FreeZvit.My.MyProject.Forms.Form1
            .СтворитиToolStripMenuItem.PerformClick()
            .CheckedListBox1.SetItemChecked(.CheckedListBox1.FindString("  34567890"), False)
            Answer(arc)
            .btnCopy.PerformClick()
            Assert.False(IO.File.Exists(Application.StartupPath & "/fop/backup/Zvit.mdb"))
            Answer(1, arc)
            .ВідновитиToolStripMenuItem.PerformClick()
        End With
        Assert.Equal("3012345670|3012345670|30123456705120250101|2025-02-20 00:00:00", Db("SELECT (SELECT group_concat(TIN) FROM REG) || '|' || (SELECT group_concat(TIN) FROM ZVREG) || '|' || (SELECT group_concat(GUIDzv) FROM Zv) || '|' || (SELECT DREG FROM ZVREG)"))
    End Sub

    ''' <summary>
    ''' Form2's treeZvit puts filings under a year node and keys each filing node by its GUIDzv,
    ''' which is how Nodes("30123456705620250101") finds it. A double click must open the filing's
    ''' form with that row's GUIDzv and DReg. Delete, confirmed with bt1, must ask using the node
    ''' text up to " - ", then remove both the row and the node.
    ''' </summary>
    <Fact>
    Public Sub EarlierFilingsAreListedOpenedAndDeleted()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        Filings()
        ' This row shares the year 2025 with the Filings row, so both land under one year node.
        ' Its NULL file name is shown as "Файл не сформовано".
        Db("INSERT INTO ZVREG VALUES ('3012345670', 5, 6, 1, 2025, 1, NULL, '30123456705620250101', NULL, '2025-03-03 00:00:00')")
        Dim tree As TreeView = Reports("3012345670", 5).treeZvit
        Assert.Equal("2025", tree.Nodes(0).Text)
        Assert.Equal({"Рік 2025, Початкова [1] - F.xml - {20.02.2025}", "Рік 2025, Ліквідаційна [1] - Файл не сформовано - {03.03.2025}"}, tree.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        tree.SelectedNode = tree.Nodes(0).Nodes(0)
        ' Raise calls the protected OnNodeMouseDoubleClick, because TreeView has no public method
        ' that fires this event.
        Raise(tree, "OnNodeMouseDoubleClick", New TreeNodeMouseClickEventArgs(tree.SelectedNode, MouseButtons.Left, 2, 0, 0))
        Dim opened As FreeZvit.J30005 = Application.OpenForms.OfType(Of FreeZvit.J30005).Single()
        Assert.True(opened.Visible)
        Assert.Equal("30123456705120250101|20.02.2025", GUIDzv & "|" & DReg.ToString("dd.MM.yyyy"))
        opened.Dispose()
        tree.SelectedNode = tree.Nodes(0).Nodes("30123456705620250101")
        Answer(1)
        Raise(tree, "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal("Видалити звіт?" & vbCrLf & "Рік 2025, Ліквідаційна [1]", Said(0))
        Assert.Equal("30123456705120250101", Db("SELECT group_concat(GUIDzv) FROM ZVREG WHERE ZV = 5"))
        Assert.Equal(1, tree.Nodes(0).Nodes.Count)
    End Sub

    ''' <summary>
    ''' A working date of yesterday brings a question first. bt0 must leave GUIDzv empty and Form2
    ''' enabled, while bt1 goes on. The earlier "Звітна" row for March 2026 then brings a warning,
    ''' and a third message says report 6 has no form. GUIDzv still ends in "01", so here the
    ''' earlier NDOC 1 does not raise the number the way it does for report 7.
    ''' </summary>
    <Fact>
    Public Sub CreateAsksForTheWorkingDateAndWarnsOfAFilingMadeBefore()
        TestDb.Reset()
        TestDb.AddProfile("34567890")
        Db("INSERT INTO ZVREG (TIN, ZV, TYP, PERIOD, RIK, NDOC) VALUES ('34567890', 6, 1, 3, 2026, 1)")
        With Reports("34567890", 6)
            .cmbYR.SelectedItem = 2026
            ' Index 2 of cmbMN is March for this report, as both the warning text and the "03" in
            ' GUIDzv show.
            .cmbMN.SelectedIndex = 2
            .DTPicker.Value = Today.AddDays(-1)
            GUIDzv = ""
            Answer(0)
            .Button1.PerformClick()
            Assert.Equal("", GUIDzv)
            Assert.True(.Enabled)
            Assert.StartsWith("Робоча дата не дорівнює системній даті." & vbNewLine & "Створити звіт з датою ", Said(0))
            Answer(1, 0, 0)
            .Button1.PerformClick()
        End With
        Assert.Equal("00345678906120260301", GUIDzv)
        Assert.Equal("Ви вже створили документ з типом ’Звітна’ в періоді Березень 2026 року." & vbCrLf & "Для повторної подачі звіту вкажіть тип ’Звітна нова’", Said(1))
        Assert.Equal("J02095 - форма звіту відсутня у цій версії програми", Said(2))
    End Sub

    ''' <summary>
    ''' frmArr(n, 0) is used with the F profile and frmArr(n, 1) with the J profile, each as the
    ''' cmbZV index of report n. For the F profile, report 8 must offer "Рік" plus the twelve months
    ''' (13 items) with cmbTP disabled, and report 5 must offer three types.
    ''' </summary>
    <Fact>
    Public Sub Form2OffersThePeriodsAndTypesOfEachReport()
        TestDb.Reset()
        TestDb.AddProfile("3012345670")
        TestDb.AddProfile("34567890")
        With Reports("3012345670", 3)
            Assert.Equal(12, .cmbZV.Items.Count)
            Assert.Equal({"I квартал", "6 місяців", "9 місяців", "Рік", "Місяць (довідкова)"}, .cmbMN.Items.Cast(Of String))
            .cmbZV.SelectedIndex = frmArr(8, 0)
            Assert.Equal("Рік|Січень|13|False", .cmbMN.Items(0) & "|" & .cmbMN.Items(1) & "|" & .cmbMN.Items.Count & "|" & .cmbTP.Enabled)
            .cmbZV.SelectedIndex = frmArr(5, 0)
            Assert.Equal({"Початкова", "Ліквідаційна", "Призначення пенсії"}, .cmbTP.Items.Cast(Of String))
        End With
        ' The J profile's list is longer, 16 items against 12, and ends with the statistical group
        ' at index 15.
        With Reports("34567890", 3)
            Assert.Equal("S01xxx - Фінансова (статистична) звітність", .cmbZV.Items(15))
            Assert.Equal(16, .cmbZV.Items.Count)
            Assert.Equal(4, .cmbMN.Items.Count)
            ' J06020 has a single type; J01081 after it offers its three again.
            .cmbZV.SelectedIndex = frmArr(8, 1)
            .cmbZV.SelectedIndex = frmArr(18, 1)
            Assert.True(.cmbTP.Enabled)
        End With
    End Sub

    ''' <summary>
    ''' Reestr(True) builds reestr.mdb, and FZVIT = False is how the test enters the registry mode.
    ''' Double-clicking a taxpayer must open Form2 with FJ, cNum, cPodat and cZIP taken from the
    ''' registry. The Finally block restores FZVIT, disposes Form2 and removes reestr.mdb, so later
    ''' tests run without the registry even if an assert here fails.
    ''' </summary>
    <Fact>
    Public Sub RegistryModeFindsTaxpayersAndOpensTheirReportsWithRegistryData()
        TestDb.Reset()
        Reestr(True)
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        Try
            FZVIT = False
            f.Form3.txtPoisk.Text = "полтава-торг"
            Assert.Equal({"  34567890  ТОВ ""ПОЛТАВА-ТОРГ"""}, f.Form3.List1.Items.Cast(Of String))
            f.Form3.txtPoisk.Text = "3012345670"
            f.Form3.List1.SelectedIndex = 0
            Raise(f.Form3.List1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.True(f.Form2.Visible)
            Assert.Equal("F|1601123456|2|36000", FJ & "|" & cNum & "|" & cPodat & "|" & cZIP)
            ' The certificate's end date from r21acsk, shown as an icon with the date as its tip.
            Assert.True(f.Form2.pbCrt.Visible)
            Assert.Equal(#3/1/2027#, f.Form2.pbCrt.Tag)
        Finally
            FZVIT = True
            f.Form2.Dispose()
            Reestr(False)
        End Try
    End Sub

    ''' <summary>
    ''' With AED = 1, Form4.Show first asks whether to load from the registry and then brings up
    ''' Form3 as a picker. The pick is made from a 100 ms timer tick, which runs while Form4.Show is
    ''' still under way. The tick records whether Form3 was enabled and double-clicks the J
    ''' taxpayer, whose registry data must then fill Form4's fields.
    ''' </summary>
    <Fact>
    Public Sub NewProfileLoadsFromTheRegistryPicker()
        TestDb.Reset()
        Reestr(True)
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        Dim pick As New Timer With {.Interval = 100, .Enabled = True}
        Dim usable As Boolean
        AddHandler pick.Tick, Sub()
                                  If Not f.Form3.Visible Then Return
                                  ' Disposing the timer on its first tick that finds Form3 keeps
                                  ' the pick from being made twice.
                                  pick.Dispose()
                                  usable = f.Form3.Enabled
                                  ' A disabled picker never closes: the fault fails the test instead of hanging it.
                                  f.Form3.Enabled = True
                                  f.Form3.List1.SelectedIndex = f.Form3.List1.FindString("  34567890")
                                  Raise(f.Form3.List1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                              End Sub
        Try
            ' The registry mode first, left as "Клієнтський режим" leaves it: the picker only hidden.
            FZVIT = False
            f.Form3.Show()
            f.Form3.Hide()
            FZVIT = True
            AED = 1
            Answer(1)
            f.Form4.Show()
            Assert.Equal("Завантажити дані з Реєстру ПП?", Said(0))
            Assert.True(usable)
            With f.Form4
                Assert.Equal("34567890|ТОВ ""ПОЛТАВА-ТОРГ""|1601654321|2876543211|3123456789|ЄВРОПЕЙСЬКА|40|А", .txtKod.Text & "|" & .txtName.Text & "|" & .TextBox5.Text & "|" & .txtINNdir.Text & "|" & .txtINNbuh.Text & "|" & .TextBox13.Text & "|" & .TextBox3.Text & "|" & .TextBox12.Text)
                Assert.StartsWith("240", .ComboBox1.Text)
            End With
        Finally
            ' Disposing the timer again here stops it if Form3 never came up.
            pick.Dispose()
            f.Form4.Dispose()
            Reestr(False)
        End Try
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Public Sub Form2TellsFFromJAndNumbersGuidZv()
        TestDb.Reset()
        For Each tin As String In {"3012345670", "КН123456", "34567890"}
            TestDb.AddProfile(tin)
        Next
        ' F: ten digits, or a passport (letters first); J: eight digits. A company form other
        ' than 910/81 makes the F declaration F01002.
        Assert.StartsWith("F01001", Reports("3012345670", 4).cmbZV.Text)
        Assert.Equal("F", FJ)
        Assert.StartsWith("F01002", Reports("КН123456", 4).cmbZV.Text)
        Assert.Equal("F", FJ)
        Assert.StartsWith("J30004", Reports("34567890", 1).cmbZV.Text)
        Assert.Equal("J", FJ)
        ' GUIDzv: TIN in 10, Hex36(Frm), type, year, period, number: the next one for numbered
        ' reports (NDOC over 100 counts in hundreds), "Додаткова" of JE04 is type 5.
        Db("INSERT INTO ZVREG (TIN, ZV, TYP, PERIOD, RIK, NDOC) VALUES ('34567890', 7, 1, 3, 2026, 1), ('34567890', 1, 2, 3, 2026, 305)")
        TestDb.OpenReport("34567890", 7, 1, 2026, 3, Today)
        ' Report 7 already has NDOC 1 for March 2026, so the number becomes 02: "0034567890" + "7"
        ' + "1" + "2026" + "03" + "02".
        Assert.Equal("00345678907120260302", GUIDzv)
        TestDb.OpenReport("34567890", 1, 3, 2026, 3, Today)
        ' The earlier report 1 row has NDOC 305, which counts as 3, so the next number is 04. Type
        ' 3, chosen here, is written as 5.
        Assert.Equal("00345678901520260304", GUIDzv)
        TestDb.OpenReport("34567890", 20, 1, 2026, 3, Today)
        ' Report 20 becomes "K" (Hex36 runs 0–9, then A for 10, up to K for 20). With no earlier
        ' row, the number is 01.
        Assert.Equal("0034567890K120260301", GUIDzv)
    End Sub

    ''' <summary>
    ''' Each click stops at the first missing or wrong field, in this order: the director's id, the
    ''' PFU code, the code length (seven digits fail because 8 or 10 are needed), then the name. A
    ''' passport-style id passes the director check. REG stays empty, so a failed save writes
    ''' nothing, and the test disposes Form4 itself.
    ''' </summary>
    <Fact>
    Public Sub SaveProfileChecksDirectorPfuCodeAndName()
        TestDb.Reset()
        AED = 1
        With FreeZvit.My.MyProject.Forms.Form4
            .Show()
            .txtKod.Text = "3012345670"
            .txtName.Text = "КОВАЛЕНКО ОЛЕНА ПЕТРІВНА"
            .Button1.PerformClick()
            Assert.Equal("Вкажіть ід.номер керівника", Told())
            .txtINNdir.Text = "КН123456"
            .Button1.PerformClick()
            Assert.Equal("Вкажіть код органу ПФУ", Told())
            .ComboBox5.SelectedIndex = 0
            .txtKod.Text = "1234567"
            .Button1.PerformClick()
            Assert.Equal("Код повинен містити 8 або 10 цифр", Told())
            .txtKod.Text = "3012345670"
            .txtName.Text = ""
            .Button1.PerformClick()
            Assert.Equal("Вкажіть назву підприємства або прізвище, ім'я та по батькові ФОП", Told())
            Assert.Equal(0L, Db("SELECT count(*) FROM REG"))
            .Dispose()
        End With
    End Sub

    <Fact>
    Public Sub MergeCountsEachAnswerAndChecksTheVersion()
        TestDb.Reset()
        For Each tin As String In {"3012345670", "34567890", "КН123456"}
            TestDb.AddProfile(tin)
        Next
        ' Archives of this version only: under the test runner Application.ProductVersion is the runner's.
        Db("UPDATE Info SET Vers = '" & Application.ProductVersion & "'")
        Dim arc As String = Archive("merge")
        Answer(arc)
        FreeZvit.My.MyProject.Forms.Form1.СтворитиToolStripMenuItem.PerformClick()
        ' The archive's first two profiles are here already, the third is new: skip and replace,
        ' then "Додати всі", then "Відміна" (it stops there, with no summary).
        For Each c As Object() In {New Object() {"1/1/1", arc, 1, 2}, New Object() {"1/2/0", arc, 3}, New Object() {"", arc, 0}}
            ' Resetting inside the loop gives every case the same two profiles, so the archive's
            ' third profile is the only new one.
            TestDb.Reset()
            TestDb.AddProfile("3012345670")
            TestDb.AddProfile("34567890")
            Answer(c.Skip(1).ToArray())
            FreeZvit.My.MyProject.Forms.Form1.ОбєднатиToolStripMenuItem.PerformClick()
            ' Appending "//" guarantees at least three parts. "1/2/0//" splits into "1", "2", "0",
            ' "", "", and "//" into three empty strings, so n(2) always exists.
            Dim n() As String = Split(c(0) & "//", "/")
            ' When no summary comes, Told gives "Label1", the text of the fresh Dialog1 left by
            ' Answer's Dispose. REG then keeps 2 rows, against 3 after a merge.
            Assert.Equal(If(c(0) = "", "Label1", "Об’єднання баз виконано успішно!" & vbNewLine & "Додано: " & n(0) & vbNewLine & "Оновлено: " & n(1) & vbNewLine & "Пропущено: " & n(2)), Told())
            Assert.Equal(If(c(0) = "", 2L, 3L), Db("SELECT count(*) FROM REG"))
        Next
        ' Another version's archive is refused, and its extracted copy removed.
        Db("UPDATE Info SET Vers = '5.1.20.0'")
        arc = Archive("old")
        Answer(arc)
        FreeZvit.My.MyProject.Forms.Form1.СтворитиToolStripMenuItem.PerformClick()
        Answer(arc)
        FreeZvit.My.MyProject.Forms.Form1.ОбєднатиToolStripMenuItem.PerformClick()
        Assert.Equal("Помилка об’єднання баз!" & vbNewLine & "Версія програми: " & Application.ProductVersion & vbNewLine & "Версія бази даних: 5.1.20.0", Told())
        Assert.False(IO.File.Exists(Application.StartupPath & "/fop/backup/Zvit.mdb"))
    End Sub

    <Fact>
    Public Sub UpVersionLeavesACurrentDatabaseAndRaisesAnOlderOne()
        TestDb.Reset()
        UpVersion()
        Assert.Equal({"5", "1", "22", "3"}, InfoVers)
        Assert.Equal(5012203D, VerProg)
        Db("UPDATE Info SET Vers = '4.11.30.0'")
        UpVersion()
        Assert.Equal("5.1.22.3", Db("SELECT group_concat(Vers) FROM Info"))
    End Sub

    ' ---- helpers ----

    ''' <summary>Messages of the dialogs Answer pressed, in turn.</summary>
    Private Shared ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' Answers the dialogs the next step shows, in turn: a number presses that button of mBox's
    ''' Dialog1 (bt0 … bt3), a path is typed into the open or save dialog and accepted. mBox
    ''' messages after the last number are skipped (mBox gives 0).
    ''' </summary>
    Private Shared Sub Answer(ByVal ParamArray answers() As Object)
        ' After Dialog1 is disposed, My.Forms hands out a new one, so Told reads "Label1" until an
        ' mBox sets the text. Said is emptied so that Said(0) is this step's first message.
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        Dim q As New Queue(Of Object)(answers)
        Said.Clear()
        f.Dialog1.Dispose()
        ' mBoxShow is False while a number is still queued, so Dialog1 comes up to be pressed. It
        ' turns True once none is left, the state in which later mBox calls are skipped.
        mBoxShow = Not q.OfType(Of Integer).Any()
        ' A Windows Forms timer ticks on the UI thread, inside the nested message loop of whatever
        ' modal dialog the calling line is waiting on.
        Dim t As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler t.Tick, Sub()
                               ' The last visible modal form is taken as the open dialog. If there
                               ' is none, the step has not shown its dialog yet and the tick
                               ' waits.
                               Dim d As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
                               If d Is Nothing Then Return
                               ' A path goes only to a form named DialogForm: it is typed into its
                               ' editable combo box and the accept button is pressed. A number
                               ' goes only to Dialog1: its message is saved, then bt0 … bt3 is
                               ' pressed.
                               If TypeOf q.Peek() Is String AndAlso d.GetType().Name = "DialogForm" Then
                                   d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = q.Dequeue()
                                   d.AcceptButton.PerformClick()
                               ElseIf TypeOf q.Peek() Is Integer AndAlso TypeOf d Is FreeZvit.Dialog1 Then
                                   Said.Add(CType(d, FreeZvit.Dialog1).Label1.Text)
                                   CType(d.Controls("bt" & q.Dequeue()), Button).PerformClick()
                               Else
                                   ' A modal form that does not fit the next answer is left alone,
                                   ' and the answer is kept for a later tick.
                                   Return
                               End If
                               mBoxShow = Not q.OfType(Of Integer).Any()
                               ' The timer stops only once every answer is used, so an answer that
                               ' never fits keeps it ticking.
                               If q.Count = 0 Then t.Dispose()
                           End Sub
    End Sub

    ''' <summary>The text of the last mBox, shown or skipped.</summary>
    Private Shared Function Told() As String
        Return FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text
    End Function

    ''' <summary>Runs SQL on a database of the program folder; a SELECT gives its first value.</summary>
    Private Shared Function Db(ByVal sql As String, Optional ByVal file As String = "Zvit.mdb") As Object
        ' Each call opens its own connection to the file, separate from the program's dbZvit. Only
        ' text starting with upper-case "SELECT" goes to ExecuteScalar, which returns the first
        ' column of the first row (count(*) comes back as Long, hence 0L and 1L in the asserts).
        ' Anything else returns ExecuteNonQuery's row count.
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Application.StartupPath & "/" & file)
            c.Open()
            Dim cmd As New Mono.Data.Sqlite.SqliteCommand(sql, c)
            Return If(sql.StartsWith("SELECT"), cmd.ExecuteScalar(), cmd.ExecuteNonQuery())
        End Using
    End Function

    ''' <summary>Earlier filings: an F30005 of the F profile and a J01035 of the J profile, each with a Zv row.</summary>
    Private Shared Sub Filings()
        ' ZVREG values are positional: TIN, ZV, TYP, PERIOD, RIK and NDOC first, GUIDzv eighth,
        ' the file name ninth and DREG last. The F profile's GUIDzv starts with its own TIN, while
        ' the J profile's starts with its TIN padded to "0034567890".
        Db("INSERT INTO ZVREG VALUES ('3012345670', 5, 1, 1, 2025, 1, NULL, '30123456705120250101', 'F.xml', '2025-02-20 00:00:00'), " &
           "('34567890', 3, 1, 1, 2026, 0, NULL, '0034567890312026010', NULL, '2026-04-20 00:00:00'); " &
           "INSERT INTO Zv (GUIDzv, ROW, p1) VALUES ('30123456705120250101', 1, '5'), ('0034567890312026010', 1, '7')")
    End Sub

    ''' <summary>A new archive path outside the program folder.</summary>
    Private Shared Function Archive(ByVal name As String) As String
        ' Deleting any file left from an earlier run means the archive is always created afresh.
        ' File.Delete does nothing when no file is there.
        Archive = IO.Path.Combine(IO.Path.GetTempPath(), "frame-" & name & ".fzz")
        IO.File.Delete(Archive)
    End Function

    ''' <summary>
    ''' Opens Form2 afresh for a profile the way Form1's "Створити звітність" does, with frmNo as
    ''' the report chosen last.
    ''' </summary>
    Friend Shared Function Reports(ByVal tin As String, ByVal frmNo As Integer) As FreeZvit.Form2
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        ' Disposing Form2 makes the menu click load a new one for this TN and Frm. Running
        ' Poisk(tin) on a cleared search puts the profile in lstRee before the menu item is
        ' clicked.
        f.Form2.Dispose()
        TN = tin : Frm = frmNo
        f.Form1.txtPoisk.Text = ""
        f.Form1.Poisk(tin)
        f.Form1.СтворитиЗвітністьToolStripMenuItem.PerformClick()
        Return f.Form2
    End Function

    ''' <summary>Makes reestr.mdb in the program folder from src/db (the registry mode), or removes it.</summary>
    Private Shared Sub Reestr(ByVal present As Boolean)
        Dim file As String = Application.StartupPath & "/reestr.mdb"
        ' dbRee is closed before its file is deleted, and opened again only after sqlite3 has
        ' finished building the file from reestr.sql three folders above the program folder. This
        ' needs the sqlite3 command on the PATH.
        dbRee.Close()
        IO.File.Delete(file)
        If Not present Then Return
        Process.Start("sqlite3", String.Format("""{0}"" "".read '{1}/../../../db/reestr.sql'""", file, Application.StartupPath)).WaitForExit()
        dbRee.Open()
    End Sub

    ''' <summary>Raises a control's event as the mouse or keyboard does, through its protected On… method.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' Invoking the protected On… method by reflection raises the event itself, so the
        ' control's handlers run as they would for real input.
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub
End Class
