' Declares the controls of a Windows Forms window: many text boxes, two labels, a panel, a list
' box and a check box, plus three class-level values: a file-name string, a decimal counter and a
' three-slot integer array. The constructor calls InitializeComponent before anything else, so the
' controls exist before other code touches them. Dispose releases the designer's component
' container and then hands off to the base form.
#Region "Imports"

Imports System.ComponentModel
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Printing

#End Region 'Imports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J0100104
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls with Handles clauses. Friend makes
    ''' each control reachable from any code in the same assembly, not just this form.
    ''' </summary>
    Friend WithEvents txt112 As System.Windows.Forms.TextBox
    Friend WithEvents txt111 As System.Windows.Forms.TextBox
    Friend WithEvents txt156 As System.Windows.Forms.TextBox
    Friend WithEvents txt155 As System.Windows.Forms.TextBox
    Friend WithEvents txt154 As System.Windows.Forms.TextBox
    Friend WithEvents txt153 As System.Windows.Forms.TextBox
    Friend WithEvents txt152 As System.Windows.Forms.TextBox
    Friend WithEvents txt151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents txt214 As System.Windows.Forms.TextBox
    Friend WithEvents txt213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents txt212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents txt211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents s016 As System.Windows.Forms.TextBox
    Friend WithEvents s015 As System.Windows.Forms.TextBox
    Friend WithEvents s014 As System.Windows.Forms.TextBox
    Friend WithEvents s013 As System.Windows.Forms.TextBox
    Friend WithEvents s012 As System.Windows.Forms.TextBox
    Friend WithEvents s011 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents s001 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents txt041 As System.Windows.Forms.TextBox
    Friend WithEvents txt031 As System.Windows.Forms.TextBox
    Friend WithEvents txt021 As System.Windows.Forms.TextBox
    Friend WithEvents txt011 As System.Windows.Forms.TextBox
    Friend WithEvents txt051 As System.Windows.Forms.TextBox
    Friend WithEvents txt057 As System.Windows.Forms.TextBox
    Friend WithEvents txt056 As System.Windows.Forms.TextBox
    Friend WithEvents txt055 As System.Windows.Forms.TextBox
    Friend WithEvents txt054 As System.Windows.Forms.TextBox
    Friend WithEvents txt053 As System.Windows.Forms.TextBox
    Friend WithEvents txt052 As System.Windows.Forms.TextBox
    Friend WithEvents PanelSPR As System.Windows.Forms.Panel
    Friend WithEvents lblSPR As System.Windows.Forms.Label
    Friend WithEvents lstSPR As System.Windows.Forms.ListBox
    Friend WithEvents chkLIQ As System.Windows.Forms.CheckBox
    Friend WithEvents txt005 As System.Windows.Forms.TextBox

#Region "Члени класу"

    ''' <summary>
    ''' Holds Nothing until some code assigns it.
    ''' </summary>
    Dim FileND As String
    Dim cEN As Decimal = 0I

    ''' <summary>
    ''' VB array bounds are upper bounds, so this holds three Integers, indices 0 to 2, all starting
    ''' at 0. Being Public, other code can read and overwrite the slots directly.
    ''' </summary>
    Public inTab(2) As Integer

#End Region 'Члени класу

    ''' <summary>
    ''' InitializeComponent must run first, or the control fields above stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form's cleanup runs even if disposing the container
        ' throws.
        Try
            ' When disposing is False, managed objects must not be touched. The container is also
            ' Nothing if no non-visual component was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on so the base Form releases its own window handle and child
            ' controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
