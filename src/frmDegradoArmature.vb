''' <summary>
''' Lists each existing bar of SezioneBaseInput in a grid with its original and residual diameter,
''' and lets the user set the residual diameter of one selected bar at a time. Aggiorna rebuilds the
''' grid on load and after every accepted edit. Closing the form, including through btnOK, passes
''' SezioneBaseInput to SezioneInterventoInput.InizializzaCome and then calls DefinisciCoordinate
''' and ModificaRiferimento in that order.
''' </summary>
Public Class frmDegradoArmature
    Private Sub frmDegradoArmature_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Aggiorna()

    End Sub

    Private Sub btnInserisci_Click(sender As Object, e As EventArgs) Handles btnInserisci.Click
        If SezioneBaseInput.NumeroArmatureEsistenti = 0 Then Exit Sub
        Dim Selezionate As Integer = 0
        Try
            Dim I As Integer
            For I = 0 To SezioneBaseInput.NumeroArmatureEsistenti - 1
                If DGVArmatureDegradate.Rows(I).Selected = True Then Selezionate += 1
            Next
            If Selezionate > 1 Then
                MsgBox("Selezionare una armatura per volta")
                Exit Sub
            End If
            If Selezionate = 0 Then
                MsgBox("Nessuna riga selezionata")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nessuna riga selezionata")
            Exit Sub
        End Try
        Dim J As Integer
        Dim Riga As Integer
        For J = 0 To SezioneBaseInput.NumeroArmatureEsistenti - 1
            If DGVArmatureDegradate.Rows(J).Selected = True Then Riga = J

        Next
        Dim Testo As String = InputBox("Diametro residuo dell'armatura n° " & Riga + 1, "STRUCTURE.4R")
        If Testo = "" Then
            Exit Sub
        End If
        Dim Numero As Single
        Try
            ' Both "." and "," become Chr(Sep) before CSng, so "1.5" and "1,5" parse to the same
            ' value.
            Testo = Replace(Testo, ".", Chr(Sep))
            Testo = Replace(Testo, ",", Chr(Sep))
            Numero = Math.Round(CSng(Testo), 2)
        Catch ex As Exception
            MessageBox.Show("Valore non valido")
            Exit Sub
        End Try
        ' Accepts 0 up to the original diameter inclusive: with an original of 16, an input of 16
        ' is kept and 16.5 is rejected.
        If Numero < 0 Or Numero > SezioneBaseInput.Diametro_ArmatureEsistenti(Riga + 1) Then
            MsgBox("Valore non valido")
            Exit Sub
        Else
            SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(Riga + 1) = Math.Round(Numero, 2)


            Call Aggiorna()
            Call AttivaMenuStepIniziale()
        End If
    End Sub
    Private Sub Aggiorna()
        DGVArmatureDegradate.Rows.Clear()
        Dim I As Integer
        Dim Area As Double
        For I = 1 To SezioneBaseInput.NumeroArmatureEsistenti
            ' Area uses the residual diameter, π·d²/4 rounded to 2 places: d = 10 gives 78.54.
            Area = Math.Round(SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(I) * SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(I) / 4 * Math.PI, 2)
            DGVArmatureDegradate.Rows.Add(I, SezioneBaseInput.X_ArmatureEsistenti(I), SezioneBaseInput.Y_ArmatureEsistenti(I), SezioneBaseInput.Diametro_ArmatureEsistenti(I), SezioneBaseInput.Area_ArmatureEsistenti(I), SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(I), Area)
            ' Cells 5 and 6 hold the residual diameter and area. They turn red only when the bar
            ' is actually reduced.
            If SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(I) < SezioneBaseInput.Diametro_ArmatureEsistenti(I) Then
                DGVArmatureDegradate.Rows(I - 1).Cells(5).Style.BackColor = Color.Red
                DGVArmatureDegradate.Rows(I - 1).Cells(6).Style.BackColor = Color.Red
            Else
                DGVArmatureDegradate.Rows(I - 1).Cells(5).Style.BackColor = Color.LightGreen
                DGVArmatureDegradate.Rows(I - 1).Cells(6).Style.BackColor = Color.LightGreen
            End If
        Next I
        ' Preselecting the first row lets btnInserisci work before any click.
        If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then DGVArmatureDegradate.Rows(0).Selected = True


    End Sub

    Private Sub frmDegradoArmature_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
        SezioneInterventoInput.DefinisciCoordinate()
        SezioneInterventoInput.ModificaRiferimento()
    End Sub

    Private Sub DGVArmatureDegradate_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArmatureDegradate.CellClick

        ' Selects the whole row of the clicked cell, matching the row test in btnInserisci_Click.
        If DGVArmatureDegradate.CurrentCell IsNot Nothing Then DGVArmatureDegradate.Rows(DGVArmatureDegradate.CurrentCell.RowIndex).Selected = True

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
