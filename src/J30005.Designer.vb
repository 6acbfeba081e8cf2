<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class J30005
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblSPR As System.Windows.Forms.Label
    Friend WithEvents sh1 As System.Windows.Forms.TextBox
    Friend WithEvents sh2 As System.Windows.Forms.TextBox
    Friend WithEvents sh3 As System.Windows.Forms.TextBox
    Friend WithEvents sh4 As System.Windows.Forms.TextBox
    Friend WithEvents sh5 As System.Windows.Forms.TextBox
    Friend WithEvents sh6 As System.Windows.Forms.TextBox
    Friend WithEvents txt201 As System.Windows.Forms.TextBox
    Friend WithEvents txt202 As System.Windows.Forms.TextBox
    Friend WithEvents tsKVED As System.Windows.Forms.ToolStripStatusLabel


    Friend WithEvents lblTin As System.Windows.Forms.Label
    Friend WithEvents Gr1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt105 As System.Windows.Forms.TextBox
    Friend WithEvents txt104 As System.Windows.Forms.TextBox
    Friend WithEvents txt103 As System.Windows.Forms.TextBox
    Friend WithEvents txt102 As System.Windows.Forms.TextBox
    Friend WithEvents txt101 As System.Windows.Forms.TextBox
    Friend WithEvents m13 As System.Windows.Forms.TextBox
    Friend WithEvents txt112 As System.Windows.Forms.TextBox
    Friend WithEvents txt111 As System.Windows.Forms.TextBox
    Friend WithEvents txt110 As System.Windows.Forms.TextBox
    Friend WithEvents txt109 As System.Windows.Forms.TextBox
    Friend WithEvents txt108 As System.Windows.Forms.TextBox
    Friend WithEvents txt107 As System.Windows.Forms.TextBox
    Friend WithEvents txt106 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txt113 As System.Windows.Forms.TextBox
    Friend WithEvents m01 As System.Windows.Forms.TextBox
    Friend WithEvents m12 As System.Windows.Forms.TextBox
    Friend WithEvents m02 As System.Windows.Forms.TextBox
    Friend WithEvents m11 As System.Windows.Forms.TextBox
    Friend WithEvents m03 As System.Windows.Forms.TextBox
    Friend WithEvents m10 As System.Windows.Forms.TextBox
    Friend WithEvents m04 As System.Windows.Forms.TextBox
    Friend WithEvents m09 As System.Windows.Forms.TextBox
    Friend WithEvents m05 As System.Windows.Forms.TextBox
    Friend WithEvents m08 As System.Windows.Forms.TextBox
    Friend WithEvents m06 As System.Windows.Forms.TextBox
    Friend WithEvents m07 As System.Windows.Forms.TextBox
    Friend WithEvents txt513 As System.Windows.Forms.TextBox
    Friend WithEvents txt512 As System.Windows.Forms.TextBox
    Friend WithEvents txt511 As System.Windows.Forms.TextBox
    Friend WithEvents txt510 As System.Windows.Forms.TextBox
    Friend WithEvents txt509 As System.Windows.Forms.TextBox
    Friend WithEvents txt508 As System.Windows.Forms.TextBox
    Friend WithEvents txt507 As System.Windows.Forms.TextBox
    Friend WithEvents txt506 As System.Windows.Forms.TextBox
    Friend WithEvents txt505 As System.Windows.Forms.TextBox
    Friend WithEvents txt504 As System.Windows.Forms.TextBox
    Friend WithEvents txt503 As System.Windows.Forms.TextBox
    Friend WithEvents txt502 As System.Windows.Forms.TextBox
    Friend WithEvents txt501 As System.Windows.Forms.TextBox
    Friend WithEvents txt413 As System.Windows.Forms.TextBox
    Friend WithEvents txt412 As System.Windows.Forms.TextBox
    Friend WithEvents txt411 As System.Windows.Forms.TextBox
    Friend WithEvents txt410 As System.Windows.Forms.TextBox
    Friend WithEvents txt409 As System.Windows.Forms.TextBox
    Friend WithEvents txt408 As System.Windows.Forms.TextBox
    Friend WithEvents txt407 As System.Windows.Forms.TextBox
    Friend WithEvents txt406 As System.Windows.Forms.TextBox
    Friend WithEvents txt405 As System.Windows.Forms.TextBox
    Friend WithEvents txt404 As System.Windows.Forms.TextBox
    Friend WithEvents txt403 As System.Windows.Forms.TextBox
    Friend WithEvents txt402 As System.Windows.Forms.TextBox
    Friend WithEvents txt401 As System.Windows.Forms.TextBox
    Friend WithEvents txt313 As System.Windows.Forms.TextBox
    Friend WithEvents txt312 As System.Windows.Forms.TextBox
    Friend WithEvents txt311 As System.Windows.Forms.TextBox
    Friend WithEvents txt310 As System.Windows.Forms.TextBox
    Friend WithEvents txt309 As System.Windows.Forms.TextBox
    Friend WithEvents txt308 As System.Windows.Forms.TextBox
    Friend WithEvents txt307 As System.Windows.Forms.TextBox
    Friend WithEvents txt306 As System.Windows.Forms.TextBox
    Friend WithEvents txt305 As System.Windows.Forms.TextBox
    Friend WithEvents txt304 As System.Windows.Forms.TextBox
    Friend WithEvents txt303 As System.Windows.Forms.TextBox
    Friend WithEvents txt302 As System.Windows.Forms.TextBox
    Friend WithEvents txt301 As System.Windows.Forms.TextBox
    Friend WithEvents txt213 As System.Windows.Forms.TextBox
    Friend WithEvents txt212 As System.Windows.Forms.TextBox
    Friend WithEvents txt211 As System.Windows.Forms.TextBox
    Friend WithEvents txt210 As System.Windows.Forms.TextBox
    Friend WithEvents txt209 As System.Windows.Forms.TextBox
    Friend WithEvents txt208 As System.Windows.Forms.TextBox
    Friend WithEvents txt207 As System.Windows.Forms.TextBox
    Friend WithEvents txt206 As System.Windows.Forms.TextBox
    Friend WithEvents txt205 As System.Windows.Forms.TextBox
    Friend WithEvents txt204 As System.Windows.Forms.TextBox
    Friend WithEvents txt203 As System.Windows.Forms.TextBox
End Class
