Partial Public Class frmPrincipale
    Private Sub CalcolaDominioRetto(ByVal Sez As Sezione, ByVal Dom As DominioRetto)
    End Sub
    Private Sub SalvaWord()
    End Sub
End Class
