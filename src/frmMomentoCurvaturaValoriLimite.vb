''' <summary>
''' Ultimate values of the moment-curvature diagrams: for each diagram that holds points, the
''' ultimate curvature ChiUlt and moment M_Ult read from its domain, with the Nsd of the last
''' calculation. Opened from frmMomentoCurvatura.
''' </summary>
Public Class frmMomentoCurvaturaValoriLimite

    'Ogni apertura rilegge i valori dell'ultimo calcolo
    Private Sub frmMomentoCurvaturaValoriLimite_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        lblNsd.Text = "Nsd = " & Nsd & " kN"
        dgvValoriLimite.Rows.Clear()
        If MomentoCurvaturaOriginaria_X_0.Elementi > 0 Then dgvValoriLimite.Rows.Add("Originaria", "Mx", ORI_X0_ChiUlt.ToString("0.000000000"), ORI_X0_M_Ult.ToString("0.00"))
        If MomentoCurvaturaDegrado_X_0.Elementi > 0 Then dgvValoriLimite.Rows.Add("Degrado", "Mx", DEG_X0_ChiUlt.ToString("0.000000000"), DEG_X0_M_Ult.ToString("0.00"))
        If MomentoCurvaturaIntervento_X_0.Elementi > 0 Then dgvValoriLimite.Rows.Add("Intervento", "Mx", INT_X0_ChiUlt.ToString("0.000000000"), INT_X0_M_Ult.ToString("0.00"))
        If MomentoCurvaturaOriginaria_X_90.Elementi > 0 Then dgvValoriLimite.Rows.Add("Originaria", "My", ORI_X90_ChiUlt.ToString("0.000000000"), ORI_X90_M_Ult.ToString("0.00"))
        If MomentoCurvaturaDegrado_X_90.Elementi > 0 Then dgvValoriLimite.Rows.Add("Degrado", "My", DEG_X90_ChiUlt.ToString("0.000000000"), DEG_X90_M_Ult.ToString("0.00"))
        If MomentoCurvaturaIntervento_X_90.Elementi > 0 Then dgvValoriLimite.Rows.Add("Intervento", "My", INT_X90_ChiUlt.ToString("0.000000000"), INT_X90_M_Ult.ToString("0.00"))
        dgvValoriLimite.ClearSelection()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
