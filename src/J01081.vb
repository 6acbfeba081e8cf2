<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J01081
    Inherits System.Windows.Forms.Form

    'Требуется для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' R0166G3 and R0165G3 are the only R01 lines numbered above R0117, and each has a G3 box
    ''' alone, with no G4 or G5 box beside it.
    ''' </summary>
    Friend WithEvents R0166G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a WithEvents field, assigning another TextBox to R0165G3 moves any Handles-clause
    ''' handlers from the old box to the new one. A box that is never stored in this field gets none
    ''' of those handlers.
    ''' </summary>
    Friend WithEvents R0165G3 As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label157 to Label172 are declared out of numeric order, with Label172 ahead of Label170 and
    ''' Label171. Walking them by number does not follow their declaration order.
    ''' </summary>
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox1 to TextBox6 are declared as 4, 3, 2, 1, 6, 5. Their names hold no line or column,
    ''' so code that finds boxes by the R-and-G name pattern passes over them.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents R0105G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0105G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0105G5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox60 and TextBox61 sit with the R0105 boxes in declaration, but nothing in their names
    ''' ties them to that line, so code that reads a line's boxes by name cannot reach them.
    ''' </summary>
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
    ''' <summary>
    ''' R0101 ends the descending run from R0105. The lines then restart at R0115 and run down to
    ''' R0106, so declaration order is not line order.
    ''' </summary>
    Friend WithEvents R0101G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0101G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0101G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Among the R01 lines, TextBox9 is the only plain-numbered box that is not declared in a pair
    ''' after a G5 box.
    ''' </summary>
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents R0115G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0115G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0115G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents R0114G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0114G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0114G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G3_d3 As System.Windows.Forms.TextBox
    Friend WithEvents R0113G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents R0112G4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The G4 and G5 boxes of this line keep the plain pattern, and only its G3 box carries _d3.
    ''' </summary>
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
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' R00121G3 carries one more digit than the R001G3 to R026G3 series. A name built from a
    ''' three-digit number cannot produce it.
    ''' </summary>
    Friend WithEvents R00121G3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox152 and TextBox153 follow R00121G3 the way each R01 line's pair follows its G5 box,
    ''' though R00121G3 has no G4 or G5 box beside it.
    ''' </summary>
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Line R0207 has G3, G4 and G5 boxes but no G2. Only R0201 to R0206 carry a G2 box. Code that
    ''' walks the R02 lines by column has to allow for the missing R0207G2.
    ''' </summary>
    Friend WithEvents R0207G4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Every control field here derives from Control, so it can be stored in the array pole.
    ''' Because the array holds references, a TextBox reached through pole and through its field is
    ''' one object, and a change made through either is seen by both.
    ''' </summary>
    Friend WithEvents R0207G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0207G5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' R0206 to R0201 are declared in descending order, each as G4, G3, G5 and G2 boxes.
    ''' </summary>
    Friend WithEvents R0206G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0206G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0206G5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' G2 is declared last in each R02 line, so a column order read from declaration would be 4, 3,
    ''' 5, 2 rather than 2 to 5.
    ''' </summary>
    Friend WithEvents R0206G2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox143 is the only plain box after R0206G2. R0202 to R0206 each have one such box, while
    ''' the R01 lines have two.
    ''' </summary>
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents R0205G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0205G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0205G5 As System.Windows.Forms.TextBox
    Friend WithEvents R0205G2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents R0204G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0204G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0204G5 As System.Windows.Forms.TextBox
    Friend WithEvents R0204G2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents R0203G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0203G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0203G5 As System.Windows.Forms.TextBox
    Friend WithEvents R0203G2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents R0202G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0202G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0202G5 As System.Windows.Forms.TextBox
    Friend WithEvents R0202G2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox122 is the plain box declared after R0202G2. Like the others in this grid, its name
    ''' gives no line, so it cannot be found by line number.
    ''' </summary>
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents R0201G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0201G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0201G5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' R0201 and R0207 are the R02 lines followed by two plain boxes, TextBox127 and TextBox128
    ''' here and TextBox157 and TextBox158 for R0207.
    ''' </summary>
    Friend WithEvents R0201G2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' R0116 and R0117 are declared after the R02 grid. Declaration order decides nothing about
    ''' their position or tab order.
    ''' </summary>
    Friend WithEvents R0117G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0117G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0117G5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox11 pairs with TextBox112 after R0117G5. Its number does not mark which line it
    ''' belongs to.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents R0116G4 As System.Windows.Forms.TextBox
    Friend WithEvents R0116G3 As System.Windows.Forms.TextBox
    Friend WithEvents R0116G5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox116 and TextBox117 are the last control fields declared. The class-level fields after
    ''' them are not controls.
    ''' </summary>
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A class-level Dim is Private. An array declared without a size is Nothing until an array is
    ''' assigned, so reading Length or an element before then throws NullReferenceException. Its
    ''' element type is Control, so only Control-derived objects can go in. The ToolStripStatusLabel
    ''' lblError cannot.
    ''' </summary>
    Dim pole() As Control

    ''' <summary>
    ''' A class-level Boolean starts as False, so the form is in the state the comment gives for
    ''' False until something sets this field.
    ''' </summary>
    Dim MS As Boolean ' TRUE коли 1 одиниця виміру тис.грн. а не грн.
    ''' <summary>
    ''' This field also starts as False until something assigns it.
    ''' </summary>
    Dim ZVyear As Boolean ' TRUE коли річний (12)
End Class
