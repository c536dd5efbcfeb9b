Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Save menu handler; SalvaProgetto does the saving, with no arguments passed.
    ''' </summary>
    Private Sub MnuSalva_Click(sender As Object, e As EventArgs) Handles MnuSalva.Click
        SalvaProgetto()
    End Sub

End Class
