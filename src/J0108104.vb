' Declares the designer-maintained half of a Windows Forms form as a partial class, with every
' control held in a Friend WithEvents field. Other members of the class can attach handlers with
' Handles clauses, and code elsewhere in the assembly can reach the controls directly. The fields
' are only declared here and stay Nothing until they are assigned, so any code that reads them
' must run after the controls are created. Two private members, a control array and a pair of
' Boolean flags, hold state kept for the class's other members.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J0108104
    Inherits System.Windows.Forms.Form

    'Обязательный элемент управления
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these labels are WithEvents, assigning a new Label to either field detaches any
    ''' Handles-clause handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From here the R0105 to R0101 boxes come in triples with suffixes G4, G3 and G5, and each
    ''' triple is followed by two TextBoxN fields. Any lookup of these controls by name has to match
    ''' these exact spellings.
    ''' </summary>
    Friend WithEvents R0105G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0105G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0105G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents R0104G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0104G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0104G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents R0103G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0103G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0103G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents R0102G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0102G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0102G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents R0101G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0101G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0101G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The second run of triples covers R0115 down to R0106 and keeps the same triple-plus-two
    ''' layout as the first run.
    ''' </summary>
    Friend WithEvents R0115G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0115G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0115G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents R0114G4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In the R0114 to R0111 triples the G3 box carries an extra _d3 suffix, while R0115 and R0110
    ''' down to R0106 do not. Code that builds these names from a row number cannot rely on one
    ''' pattern.
    ''' </summary>
    Friend WithEvents R0114G3_d3 As System.Windows.Forms.TextBox
    Friend WithEvents R0114G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G3_d3 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents R0112G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0112G3_d3 As System.Windows.Forms.TextBox
    Friend WithEvents R0112G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents R0111G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0111G3_d3 As System.Windows.Forms.TextBox
    Friend WithEvents R0111G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents R0110G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0110G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0110G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents R0109G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0109G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0109G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents R0108G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0108G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0108G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents R0107G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0107G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0107G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents R0106G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0106G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0106G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here to Label101, single G3 boxes alternate with labels instead of forming triples, and
    ''' their prefixes have more digits than the R01xx boxes.
    ''' </summary>
    Friend WithEvents R03110G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents R04216G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents R04117G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents R04215G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents R04116G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    ''' <summary>
    ''' R01041 forms one more G4, G3, G5 triple, but its prefix has five digits instead of four, so
    ''' it does not follow the R0101 to R0115 sequence.
    ''' </summary>
    Friend WithEvents R01041G4 As System.Windows.Forms.TextBox
    Friend WithEvents R01041G3 As System.Windows.Forms.TextBox
    Friend WithEvents R01041G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtRish is the only text box whose name fits neither the R prefix nor the TextBoxN pattern.
    ''' </summary>
    Friend WithEvents txtRish As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared with Dim at class level, so it is private to the form. The array has no size here
    ''' and is Nothing until it is assigned, so indexing it earlier throws a NullReferenceException.
    ''' </summary>
    Dim pole() As System.Windows.Forms.Control
    ''' <summary>
    ''' In VB.NET the single As clause applies to both names, so MS and ZVyear are both Boolean and
    ''' both start as False.
    ''' </summary>
    Dim MS, ZVyear As Boolean
End Class
