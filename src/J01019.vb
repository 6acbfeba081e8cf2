<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J01019
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inheriting Form means disposing the form also disposes every control in its Controls tree.
    ''' The fields below keep their references afterwards, so they must not be used once the form is
    ''' disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents turns each of these TextBox fields into a hidden property, so any Handles clause
    ''' naming the field is hooked to whatever control is assigned and unhooked from the one it
    ''' replaces; reassigning a field therefore moves its event handlers with it. Friend makes the
    ''' fields reachable from anywhere in the assembly, not only from this form. Like any reference
    ''' field, each is Nothing until assigned, so reading one earlier throws NullReferenceException.
    ''' The gd09 prefix has just this one field.
    ''' </summary>
    Friend WithEvents gd09T5RXXXXG21S As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From gd08 down to gd01, each prefix repeats the same eight suffixes in the same order: G7,
    ''' G6, G5S, G4S, G3S, G3D, G22S, G21S. That gives 64 boxes here plus the single gd09 box, 65
    ''' TextBox fields in all. Combinations such as gd09 with G7 are not declared, so any code that
    ''' picks a box by prefix and suffix must allow for that gap.
    ''' </summary>
    Friend WithEvents gd08T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd08T5RXXXXG21S As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The declaration order, highest prefix first, has no effect on the screen. In Windows Forms,
    ''' tab order comes from each control's TabIndex, and stacking order comes from the order
    ''' controls are added to a Controls collection.
    ''' </summary>
    Friend WithEvents gd07T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd07T5RXXXXG21S As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd06T5RXXXXG21S As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd05T5RXXXXG21S As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd04T5RXXXXG21S As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd03T5RXXXXG21S As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd02T5RXXXXG21S As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The gd01 group is declared last, but it has the same eight suffixes as every group from gd02
    ''' to gd08. Adding or renaming a suffix in one group without the others breaks the pattern
    ''' shown above.
    ''' </summary>
    Friend WithEvents gd01T5RXXXXG7 As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG6 As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG5S As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG4S As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG3S As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG3D As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG22S As System.Windows.Forms.TextBox
    Friend WithEvents gd01T5RXXXXG21S As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like the TextBoxes, these four Label fields are Friend and WithEvents. A Handles clause can
    ''' respond to their events, and other code in the assembly can change their Text. Their numbers
    ''' run from 81 down to 78.
    ''' </summary>
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Dim at class level declares a Private field. The array is Nothing until it is assigned, so
    ''' indexing it or reading its Length before then throws NullReferenceException.
    ''' </summary>
    Dim pole() As Control
    ''' <summary>
    ''' This is a Private field that starts as False for each new instance of the form and is not
    ''' shared between open forms.
    ''' </summary>
    Dim MS As Boolean
End Class
