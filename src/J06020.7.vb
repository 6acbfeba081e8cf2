' Handles three form events. The button asks for the supplement text, showing the current
' Dopovnenna as the default, and keeps the old value when the StrPtr of the reply equals the
' StrPtr of an empty string. The other two handlers pass their events to methods of the same name
' that take no arguments.
Partial Public Class J06020
    Inherits System.Windows.Forms.Form

    Private Sub btnDopovn_ButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnDopovn.ButtonClick
        Dim tmpStr As String

        intInputBoxCancel = StrPtr("")
        tmpStr = InputBox("Зміст доповнення:", , Dopovnenna)
        If StrPtr(tmpStr) = intInputBoxCancel Then Exit Sub
        Dopovnenna = tmpStr

    End Sub

    Private Sub cmbType_SelectedIndexChangedHandler(ByVal sender As Object, ByVal e As EventArgs) Handles cmbType.SelectedIndexChanged
        cmbType_SelectedIndexChanged()
    End Sub

    Private Sub mnuExp2Flash_ClickHandler(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExp2Flash.Click
        mnuExp2Flash_Click()
    End Sub

End Class
