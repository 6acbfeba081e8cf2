Partial Public Class JE05
    Private Sub FieldSave(Optional ByVal FromForm As Boolean = False)
        Throw New NotImplementedException("Single social contribution annual return: JE05 and J30005")
    End Sub
    Private Function Errors(ByVal n As Integer) As String
        Throw New NotImplementedException("Single social contribution annual return: JE05 and J30005")
    End Function
    Private Sub Filler(ByVal sender As Object)
        Throw New NotImplementedException("Single social contribution annual return: JE05 and J30005")
    End Sub
    Private Sub Itog()
        Throw New NotImplementedException("Single social contribution annual return: JE05 and J30005")
    End Sub
    Private Sub mnuExp2Flash_Click(ByVal Dod As Integer)
        Throw New NotImplementedException("Single social contribution annual return: JE05 and J30005")
    End Sub
End Class
