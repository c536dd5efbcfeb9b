Public Class frmMomentoCurvatura
    Friend chkDimensioniAutomatiche As New CheckBox

    Public Sub DisegnaCurvature()
    End Sub
End Class
