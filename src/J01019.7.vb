Partial Public Class J01019
    Private Sub formFile(ByVal NoPrn As Boolean)
        Throw New NotImplementedException("Non-profit organisation report: J01019")
    End Sub
End Class
