' A Windows Forms form whose constructor builds its controls through InitializeComponent, and
' whose Dispose releases the components container before the base form disposes itself. Controls
' are held as Friend WithEvents fields, so event handlers can attach to them with Handles clauses.
' The form also keeps per-instance state: two 13-element Decimal arrays, two Integer bounds, and a
' Decimal total with a Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class JE05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because each WithEvents field
    ''' stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форм переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when no container-owned components were created; when
            ' disposing is False, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Putting this in Finally makes the base form dispose even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a different control to one of these fields moves its
    ''' Handles-bound handlers to the new control.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt605 As System.Windows.Forms.TextBox
    Friend WithEvents txt604 As System.Windows.Forms.TextBox
    Friend WithEvents txt603 As System.Windows.Forms.TextBox
    Friend WithEvents txt602 As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt713 As System.Windows.Forms.TextBox
    Friend WithEvents txt701 As System.Windows.Forms.TextBox
    Friend WithEvents txt712 As System.Windows.Forms.TextBox
    Friend WithEvents txt702 As System.Windows.Forms.TextBox
    Friend WithEvents txt711 As System.Windows.Forms.TextBox
    Friend WithEvents txt703 As System.Windows.Forms.TextBox
    Friend WithEvents txt710 As System.Windows.Forms.TextBox
    Friend WithEvents txt704 As System.Windows.Forms.TextBox
    Friend WithEvents txt709 As System.Windows.Forms.TextBox
    Friend WithEvents txt705 As System.Windows.Forms.TextBox
    Friend WithEvents txt708 As System.Windows.Forms.TextBox
    Friend WithEvents txt706 As System.Windows.Forms.TextBox
    Friend WithEvents txt707 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents chkBase As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' An upper bound of 12 gives indexes 0 through 12, which is 13 elements, all starting at zero.
    ''' </summary>
    Dim mzpM(12) As Decimal
    Dim mpmM(12) As Decimal
    ''' <summary>
    ''' DogS starts at 1 and DogF at 12, and both values fall inside the arrays' 0 to 12 index
    ''' range.
    ''' </summary>
    Dim DogS As Integer = 1
    Dim DogF As Integer = 12


    ''' <summary>
    ''' Each new form instance starts with a total of 0 and the flag False.
    ''' </summary>
    Private tmpSumDekl As Decimal = 0
    Private tmpIsDekl As Boolean = False


End Class
