<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class J01001
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor only calls InitializeComponent, so the control fields declared below stay
    ''' Nothing until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is True only on an explicit Dispose call, so the owned components
            ' are released only then, and only when a container was actually created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Form disposal run even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and assigning a new
    ''' control to a field moves its handlers to that control.
    ''' </summary>
    Friend WithEvents txt904 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt903 As System.Windows.Forms.TextBox
    Friend WithEvents txt902 As System.Windows.Forms.TextBox
    Friend WithEvents txt901 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalcAvans As System.Windows.Forms.Button
    Friend WithEvents Gr5 As System.Windows.Forms.GroupBox
    Friend WithEvents txt212 As System.Windows.Forms.TextBox
    Friend WithEvents txt213 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt211 As System.Windows.Forms.TextBox
    Friend WithEvents txt214 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt215 As System.Windows.Forms.TextBox
    Friend WithEvents txt216 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    Dim FileND As String
    ''' <summary>
    ''' cEN starts at zero, and Decimal keeps base-10 amounts exact.
    ''' </summary>
    Dim cEN As Decimal = 0
End Class
