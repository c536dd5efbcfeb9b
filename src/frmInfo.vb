''' <summary>
''' About window of Info > STRUCTURE.4R: the program's name, version and maker as frmIntro shows
''' them.
''' </summary>
Public Class frmInfo
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
