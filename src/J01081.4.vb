Partial Public Class J01081
    Private Sub formFile(ByVal NoPrn As Boolean)
        Throw New NotImplementedException("Profit tax declaration: J01081 and J0108104")
    End Sub
End Class
