Public Class Dialog1

    Private Sub btX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click, bt2.Click, bt3.Click, bt0.Click
        ' Third character of the button name, so "bt3" gives "3".
        mRes = Mid(sender.name, 3, 1)
        mBoxShow = False
        ' Closed before it is disposed, so the modal loop ends and re-enables the other forms.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
