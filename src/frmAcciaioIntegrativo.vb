''' <summary>
''' Form that closes itself when its OK button is clicked.
''' </summary>
Public Class frmAcciaioIntegrativo
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmAcciaioIntegrativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
