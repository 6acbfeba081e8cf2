' Shared test helper: a fresh program database, a profile saved through Form4, and a report form opened
' the way a user opens it through Form1 and Form2.
Public Module TestDb
    ''' <summary>
    ''' Closes the last test's forms the way a user goes back (report form → Form2 → Form1), remakes
    ''' Zvit.mdb and Spr.mdb in the program folder from src/db and opens them as Form1_Load does. mBox
    ''' dialogs are skipped (they return 0); no reestr.mdb, so Form1's mode (FZVIT) as Splash sets it.
    ''' </summary>
    Sub Reset()
        mBoxShow = True
        FZVIT = True
        ' A test class whose constructor remakes the globals (StartupTests) leaves new, closed
        ' connections behind while the last test's forms are open; their Disposed handlers query them.
        If dbZvit IsNot Nothing AndAlso dbZvit.State = ConnectionState.Closed Then dbZvit.Open() : dbSpr.Open()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            If Not TypeOf f Is FreeZvit.Form1 Then f.Dispose()
        Next
        If dbZvit IsNot Nothing Then dbZvit.Close() : dbSpr.Close()
        For Each db As String In {"Zvit", "Spr"}
            IO.File.Delete(Application.StartupPath & "/" & db & ".mdb")
            Process.Start("sqlite3", String.Format("""{0}/{1}.mdb"" "".read '{0}/../../../db/{1}.sql'""", Application.StartupPath, db)).WaitForExit()
        Next
        FreeZvit.My.MyApplication.Globals()
        dbZvit.Open()
        dbSpr.Open()
    End Sub

    ''' <summary>
    ''' Saves a new profile through Form4 with the region, tax office and KVED it offers: F for a
    ''' 10-digit TIN (its own director), J for an 8-digit code (company form, a director).
    ''' </summary>
    Sub AddProfile(ByVal tin As String)
        AED = 1
        With FreeZvit.My.MyProject.Forms.Form4
            .Show()
            .txtKod.Text = tin
            .txtName.Text = If(tin.Length = 10, "КОВАЛЕНКО ОЛЕНА ПЕТРІВНА", "ТОВ ""ПОЛТАВА-ТОРГ""")
            .txtINNdir.Text = If(tin.Length = 10, tin, "2876543211")
            .txtPIBdir.Text = If(tin.Length = 10, .txtName.Text, "ШЕВЧЕНКО ІВАН МИКОЛАЙОВИЧ")
            If tin.Length = 8 Then .ComboBox1.SelectedIndex = 0
            .ComboBox5.SelectedIndex = 0
            .Button1.PerformClick()
        End With
    End Sub

    ''' <summary>
    ''' Picks the profile in Form1 ("Створити звітність"), then in Form2 the report (Frm through
    ''' frmArr), year, period (as stored: cmbMN position + 1), type (cmbTP position + 1) and working
    ''' date, and presses "Створити"; a working date other than today is confirmed with "Так".
    ''' Returns the form that opened last.
    ''' </summary>
    Function OpenReport(ByVal tin As String, ByVal frm As Integer, ByVal typ As Integer, ByVal yr As Integer, ByVal mn As Integer, ByVal workDate As Date) As Form
        Dim f As FreeZvit.My.MyProject.MyForms = FreeZvit.My.MyProject.Forms
        f.Form1.txtPoisk.Text = ""
        f.Form1.Poisk(tin)
        f.Form1.СтворитиЗвітністьToolStripMenuItem.PerformClick()
        f.Form2.cmbZV.SelectedIndex = frmArr(frm, If(FJ = "F", 0, 1))
        f.Form2.cmbYR.SelectedItem = yr
        f.Form2.cmbMN.SelectedIndex = mn - 1
        f.Form2.cmbTP.SelectedIndex = typ - 1
        f.Form2.DTPicker.Value = workDate
        Dim yes As New Timer With {.Interval = 100, .Enabled = workDate.Date <> Today}
        AddHandler yes.Tick, Sub() If f.Dialog1.Visible Then f.Dialog1.bt1.PerformClick() : mBoxShow = True : yes.Stop()
        ' A fresh Dialog1: one whose showing was skipped keeps the buttons it hid.
        f.Dialog1.Dispose()
        mBoxShow = Not yes.Enabled
        f.Form2.Button1.PerformClick()
        yes.Dispose()
        mBoxShow = True
        Return Application.OpenForms(Application.OpenForms.Count - 1)
    End Function

    ''' <summary>
    ''' Presses the file button with a folder standing at the path of the file xml, so that file can't
    ''' be written, and returns what the program then says.
    ''' </summary>
    Function Blocked(ByVal xml As String, ByVal button As Button) As String
        IO.File.Delete(xml)
        IO.Directory.CreateDirectory(xml)
        Try
            button.PerformClick()
        Finally
            IO.Directory.Delete(xml)
        End Try
        Return FreeZvit.My.MyProject.Forms.Dialog1.Label1.Text
    End Function

    ''' <summary>A private routine or event raiser of a form or control (Filler after typing, OnClick …).</summary>
    Sub Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args() As Object)
        o.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(o, args)
    End Sub
End Module
