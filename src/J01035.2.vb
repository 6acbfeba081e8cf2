Partial Public Class J01035
    Private Sub formFile(ByVal NoPrn As Boolean)
        Throw New NotImplementedException("Single tax returns: J01033 (individual entrepreneur) and J01035 (legal entity)")
    End Sub
End Class
