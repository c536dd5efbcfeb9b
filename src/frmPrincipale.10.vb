Partial Public Class frmPrincipale
    Private Sub SalvaWord()
    End Sub
End Class
