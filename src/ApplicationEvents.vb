Imports System.Data.OleDb

Namespace My
    ' Startup: gives the globals of Module1 that the forms read before anything sets them.
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Globals()
        End Sub

        Public Shared Sub Globals()
            Dim pth As String = System.Windows.Forms.Application.StartupPath
            dbZvit = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pth & "\Zvit.mdb")
            dbSpr = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pth & "\Spr.mdb")
            dbRee = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & pth & "\reestr.mdb")
            ' Java arguments that run Debian's FOP 2.8 (PrnZvit starts fop\lib\java.exe, a link to java, with them).
            cmdJ = "-Djava.awt.headless=true -cp /usr/share/java/fop.jar:/usr/share/java/batik-all.jar:/usr/share/java/commons-io.jar:/usr/share/java/commons-logging.jar:/usr/share/java/xmlgraphics-commons.jar:/usr/share/java/fontbox2.jar:/usr/share/java/xml-apis-ext.jar org.apache.fop.cli.Main -c """ & pth & "\fop\conf\fop.xconf"""
            SysSep = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            MonName = New String() {"", "Січень", "Лютий", "Березень", "Квітень", "Травень", "Червень", "Липень", "Серпень", "Вересень", "Жовтень", "Листопад", "Грудень"}
            ' Frm -> index of Form2.cmbZV after Form2_Load: column 0 the F list, column 1 the J list
            ' (0 where a list lacks the report).
            frmArr = New Integer(20, 1) {{0, 0}, {0, 0}, {6, 9}, {3, 2}, {2, 0}, {1, 0}, {4, 6}, {10, 13}, {8, 11}, {9, 12}, {0, 3}, {7, 10}, {5, 7}, {0, 0}, {0, 0}, {0, 15}, {0, 5}, {0, 1}, {0, 4}, {0, 8}, {11, 14}}
            ReDim cDir(10, 2)
            ReDim sDir(10)
            ReDim Pole(0, 0)
            LT = New System.Drawing.Point(50, 50)
        End Sub
    End Class
End Namespace
