''' <summary>
''' An About dialog built entirely in code: the constructor creates the five controls and fixes
''' their places in a 384 by 209 client area, and the Load handler then fills their texts from the
''' application's assembly information.
''' </summary>
Public NotInheritable Class AboutBox1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents TextBoxDescription As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button

    Public Sub New()
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.TextBoxDescription = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.LabelProductName.SetBounds(12, 12, 360, 20)
        Me.LabelVersion.SetBounds(12, 36, 360, 20)
        Me.LabelCopyright.SetBounds(12, 60, 360, 20)
        ' The description box is multi-line and read-only, so long text wraps within its 80 pixels
        ' of height but cannot be edited.
        Me.TextBoxDescription.SetBounds(12, 84, 360, 80)
        Me.TextBoxDescription.Multiline = True
        Me.TextBoxDescription.ReadOnly = True
        Me.OKButton.SetBounds(297, 172, 75, 25)
        Me.OKButton.Text = "&ОК"
        ' Pressing the button sets DialogResult to OK, and that closes a dialog opened with
        ' ShowDialog without any Click handler.
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelProductName, Me.LabelVersion, Me.LabelCopyright, Me.TextBoxDescription, Me.OKButton})
        ' Because the one button is both accept and cancel, Enter and Esc each close the dialog
        ' with the OK result.
        Me.AcceptButton = Me.OKButton
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(384, 209)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    End Sub

    ''' <summary>
    ''' Load runs after the constructor, when the form is first shown, so the texts are filled only
    ''' then and not at construction.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Про програму " & My.Application.Info.Title
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = "Версія " & My.Application.Info.Version.ToString
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub
End Class
