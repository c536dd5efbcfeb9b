Partial Public Class frmPrincipale
    Private Sub CalcolaDominioRetto(ByVal Sez As Sezione, ByVal Dom As DominioRetto)
    End Sub
End Class
