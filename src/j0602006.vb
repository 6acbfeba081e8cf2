' Partial Windows Forms class holding designer-declared controls plus form-level state:
' drag-tracking points, integer, panel and decimal arrays, and a large two-dimensional string
' grid. The constructor builds the controls through InitializeComponent, and Dispose releases the
' components container before handing off to the base form. Every field here is only declared, so
' the arrays are allocated at construction and their contents start at type defaults.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J0602006
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields are assigned before any code or
    ''' handler touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components can also be Nothing when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves its
    ''' Handles-clause handlers to the new instance.
    ''' </summary>
    Friend WithEvents cmbDPI As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents МенюToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExp2Flash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gr5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt3115 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt3114 As System.Windows.Forms.TextBox
    Friend WithEvents txt3112 As System.Windows.Forms.TextBox
    Friend WithEvents txt3111 As System.Windows.Forms.TextBox
    Friend WithEvents txt3110 As System.Windows.Forms.TextBox
    Friend WithEvents txt3109 As System.Windows.Forms.TextBox
    Friend WithEvents txt3108 As System.Windows.Forms.TextBox
    Friend WithEvents txt3107 As System.Windows.Forms.TextBox
    Friend WithEvents txt3106 As System.Windows.Forms.TextBox
    Friend WithEvents txt3105 As System.Windows.Forms.TextBox
    Friend WithEvents txt3104 As System.Windows.Forms.TextBox
    Friend WithEvents txt3103 As System.Windows.Forms.TextBox
    Friend WithEvents txt3102 As System.Windows.Forms.TextBox
    Friend WithEvents txt3101 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt3113 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PanelUT As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents mnuImpXml As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnDopovn As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents txt008 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents txt108 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Point is a value type, so these three fields each keep their own copy, and later changes to
    ''' a control's Location do not alter them.
    ''' </summary>
    Public LocationCursorStart As Point          ' Положение курсора мыши в начале
    Public LocationPanelStart As Point           ' Положение панели в начале передвижения
    Public LocationCursorOffset As Point         ' Смещение курсора (на сколько переместили мышь)
    ''' <summary>
    ''' A Boolean field starts False, so no panel is treated as moving until code sets this.
    ''' </summary>
    Public MovePanel As Boolean               ' Нужно ли двигать панель

    ''' <summary>
    ''' VB array bounds are upper indexes, so inTab has 3 elements (0 to 2) and pans has 2 (0 to 1).
    ''' </summary>
    Public inTab(2) As Integer
    Private pans(1) As Integer
    ''' <summary>
    ''' ErrRed has 101 elements, indexes 0 to 100, all starting at 0.
    ''' </summary>
    Public ErrRed(100) As Integer
    ''' <summary>
    ''' vPanel holds 2 Panel references, both Nothing until assigned.
    ''' </summary>
    Public vPanel(1) As Panel
    Public Zem As Integer
    ''' <summary>
    ''' Pole is 3511 by 21, so 73,731 string slots, each Nothing until set.
    ''' </summary>
    Public Pole(3510, 20) As String
    ''' <summary>
    ''' sUt is 13 by 8, so 104 Decimal values starting at 0.
    ''' </summary>
    Public sUt(12, 7) As Decimal
    ''' <summary>
    ''' Dim at class level makes this field Private, and it starts as Nothing.
    ''' </summary>
    Dim Dopovnenna As String

End Class
