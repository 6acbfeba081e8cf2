Partial Public Class J01001
    Private Sub formFile(ByVal NoPrn As Boolean)
        Throw New NotImplementedException("Income and property declaration: J01001 and J0100104")
    End Sub
End Class
