Partial Public Class frmVociCapitolato
    Private Sub SalvaWord()
    End Sub
End Class
