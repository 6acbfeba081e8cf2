' Holds the designer-managed half of a Windows Forms window. It declares the form's controls,
' releases its component container on disposal, and builds the controls in its constructor. It
' also exposes public fields that any code holding the form can read and write: three Point
' values, a movement flag, integer arrays, two Panel slots, a large string grid and a decimal
' table.
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if releasing the components throws, so
        ' the form's own resources are still freed.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not during
            ' finalization. The Nothing check covers a form whose container was never created.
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
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new control to one of
    ''' these fields moves the attached handlers to that control.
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

    ''' <summary>
    ''' Point is a value type, so assigning one of these fields stores a copy. Changing the copied
    ''' Point later does not affect the field.
    ''' </summary>
    Public LocationCursorStart As System.Drawing.Point
    Public LocationPanelStart As System.Drawing.Point
    Public LocationCursorOffset As System.Drawing.Point
    '-------TAB
    Public MovePanel As Boolean
    ''' <summary>
    ''' Visual Basic array bounds are upper indices, not lengths. inTab therefore has 3 elements (0
    ''' to 2) and ErrRed has 101 (0 to 100), all starting at 0.
    ''' </summary>
    Public inTab(2), ErrRed(100) As Integer
    ''' <summary>
    ''' pans and vPanel each have two slots, indices 0 and 1. The vPanel slots stay Nothing until a
    ''' Panel is assigned.
    ''' </summary>
    Private pans(1) As Integer
    Public vPanel(1) As Panel
    Public Zem As Integer
    ''' <summary>
    ''' Pole spans 3511 rows by 21 columns, which is 3511 × 21 = 73,731 String elements. Every
    ''' element starts as Nothing rather than an empty string.
    ''' </summary>
    Public Pole(3510, 20) As String  '- Поля пом-е для даних
    ''' <summary>
    ''' sUt is 13 by 8, giving 104 Decimal cells that start at 0.
    ''' </summary>
    Public sUt(12, 7) As Decimal
    Private Dopovnenna As String

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above is Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
