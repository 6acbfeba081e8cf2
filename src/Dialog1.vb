Public Class Dialog1

    Private Sub btX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click, bt2.Click, bt3.Click, bt0.Click
        ' Third character of the button name, so "bt3" gives "3".
        mRes = Mid(sender.name, 3, 1)
        mBoxShow = False
        ' Closed before it is disposed: Mono ends the modal loop of a form disposed while shown
        ' (bt0 has no DialogResult) without enabling the other windows again.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
