''' <summary>
''' Read-only table of the extremes Nmin, Nmax (kN), Mmin, Mmax (kNm) of the six M-N domains,
''' filled again each time the window is shown.
''' </summary>
Public Class frmDominiMNEstremi

    Private Sub frmDominiMNEstremi_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim Nomi As String() = {"Originaria - Mx", "Originaria - My", "Degrado - Mx", "Degrado - My", "Intervento - Mx", "Intervento - My"}
        Dim Domini As DominioRetto() = {DominioOriginaria_X_0, DominioOriginaria_X_90, DominioDegrado_X_0, DominioDegrado_X_90, DominioIntervento_X_0, DominioIntervento_X_90}
        dgvEstremi.Rows.Clear()
        For k As Integer = 0 To 5
            dgvEstremi.Rows.Add(Nomi(k), Math.Round(Domini(k).Nmin, 2), Math.Round(Domini(k).Nmax, 2), Math.Round(Domini(k).Mmin, 2), Math.Round(Domini(k).Mmax, 2))
        Next
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
