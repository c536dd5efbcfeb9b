Partial Public Class frmVociCapitolato
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load fires once before the form is first shown, so initial setup belongs here.
    ''' </summary>
    Private Sub frmVociCapitolato_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InizializzaForm()
    End Sub
End Class
