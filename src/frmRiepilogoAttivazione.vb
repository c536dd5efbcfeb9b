''' <summary>
''' Outcome of an accepted activation, opened from frmAttivazione once c4R.S4R is written: the
''' machine code the copy is activated for and where the licence file lies.
''' </summary>
Public Class frmRiepilogoAttivazione

    Private Sub frmRiepilogoAttivazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCodiceMacchina.Text = frmAttivazione.txtCodiceMacchina.Text
        txtFileAttivazione.Text = IO.Path.GetFullPath("c4R.S4R")
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
