Partial Public Class J0602006
    Private Sub formFile(ByVal NoPrn As Boolean)
        Throw New NotImplementedException("Land payment declaration: J06020 and J0602006")
    End Sub
    Private Sub InitializeComponent()
        Throw New NotImplementedException("Land payment declaration: J06020 and J0602006")
    End Sub
End Class
