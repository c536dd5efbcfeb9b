Partial Public Class Sezione
    Public Sub DefinisciCoordinate()
    End Sub
    Public Sub ModificaRiferimento()
    End Sub
    Public Sub CopiaSezione(ByVal Destinazione As Sezione, ByVal Angolo As Double)
    End Sub
End Class
