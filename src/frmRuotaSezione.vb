''' <summary>
''' Reads an angle in degrees from txtAngolo and applies it to both SezioneBaseInput and
''' SezioneInterventoInput, setting each one's TetaRadianti before calling RuotaSezione and
''' ModificaRiferimento, then closes the form.
''' </summary>
Public Class frmRuotaSezione

    Private Sub frmRuotaSezione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtAngolo.Text = "0"
    End Sub

    Private Sub btnRuota_Click(sender As Object, e As EventArgs) Handles btnRuota.Click
        Try
            ' Non-numeric text makes CDbl throw, and the value is rounded to whole degrees.
            TetaGradi = Math.Round(CDbl(txtAngolo.Text), 0)
        Catch ex As Exception
            MsgBox("Angono non corretto")
            txtAngolo.Text = ""
            Exit Sub
        End Try
        ' Only values of 360 or more are reduced, so 725 becomes 5; negative angles stay as
        ' entered.
        While TetaGradi >= 360
            TetaGradi = TetaGradi - 360
        End While
        SezioneBaseInput.TetaRadianti = Math.Round(Math.PI * TetaGradi / 180, 12)
        SezioneBaseInput.RuotaSezione(TetaGradi)
        SezioneBaseInput.ModificaRiferimento()
        SezioneInterventoInput.TetaRadianti = Math.Round(Math.PI * TetaGradi / 180, 12)
        SezioneInterventoInput.RuotaSezione(TetaGradi)
        SezioneInterventoInput.ModificaRiferimento()
        Close()
    End Sub
End Class
