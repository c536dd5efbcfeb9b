''' <summary>
''' Added bars of the repair, numbered from 1; grid row i always shows bar i+1. They are written to
''' SezioneBaseInput, and InizializzaCome copies them to the intervention section. A bar is entered
''' in the input frame of the section and must lie inside its repaired outline.
''' </summary>
Public Class frmInserisciArmatureIntegrative

    Private Sub frmInserisciArmatureIntegrative_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Aggiorna()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from bars 1..NumeroArmatureIntegrative and shows the free slots.
    ''' </summary>
    Private Sub Aggiorna()
        dgvArmature.Rows.Clear()
        For i As Integer = 1 To SezioneBaseInput.NumeroArmatureIntegrative
            dgvArmature.Rows.Add(i, SezioneBaseInput.X_ArmatureIntegrative(i), SezioneBaseInput.Y_ArmatureIntegrative(i), SezioneBaseInput.Diametro_ArmatureIntegrative(i), SezioneBaseInput.Area_ArmatureIntegrative(i))
        Next
        lblDisponibili.Text = NumeroMassimoArmatureIntegrative - SezioneBaseInput.NumeroArmatureIntegrative
    End Sub

    ''' <summary>
    ''' The intervention section takes the changed bars from the base section, the results of the
    ''' analysis are out of date, and the grid shows the new list.
    ''' </summary>
    Private Sub AggiornaSezioni()
        RicostruisciSezioniInput()
        AttivaMenuStepIniziale()
        Aggiorna()
    End Sub

    Private Sub btnAggiungi_Click(sender As Object, e As EventArgs) Handles btnAggiungi.Click

        ' Capacity is checked before any parsing, so a full array never reaches the conversion.
        If SezioneBaseInput.NumeroArmatureIntegrative = NumeroMassimoArmatureIntegrative Then
            MsgBox("Il vettore delle Armature Integrative è pieno", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            Exit Sub
        End If

        Dim X, Y, Diametro As Double

        If Not ConvertiValore(txtX, "X", X, True) Then Exit Sub
        If Not ConvertiValore(txtY, "Y", Y, True) Then Exit Sub

        If Not ConvertiPositivo(txtDiametro, "Ø", Diametro) Then Exit Sub

        ' InPoly tests the rotated copy of the outer outline, the degraded one with the repair layer
        ' applied: a rotation by 0 makes it the outline as entered, in the frame of the bars.
        SezioneBaseInput.RuotaSezione(0.0)
        If SezioneBaseInput.InPoly(X, Y) = 0 Then
            MsgBox("L'armatura è esterna alla sezione", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            Exit Sub
        End If

        Dim n As Integer = SezioneBaseInput.NumeroArmatureIntegrative + 1
        SezioneBaseInput.NumeroArmatureIntegrative = n
        SezioneBaseInput.X_ArmatureIntegrative(n) = X
        SezioneBaseInput.Y_ArmatureIntegrative(n) = Y
        SezioneBaseInput.Diametro_ArmatureIntegrative(n) = Diametro
        ' Area is π·d²/4 rounded to 2 decimals, as for the existing bars.
        SezioneBaseInput.Area_ArmatureIntegrative(n) = Math.Round(Diametro * Diametro / 4 * Math.PI, 2)

        txtX.Text = ""
        txtY.Text = ""
        txtDiametro.Text = ""
        AggiornaSezioni()

    End Sub

    Private Sub btnElimina_Click(sender As Object, e As EventArgs) Handles btnElimina.Click

        If SezioneBaseInput.NumeroArmatureIntegrative = 0 Or dgvArmature.SelectedRows.Count = 0 Then
            MsgBox("Nessuna armatura selezionata", MsgBoxStyle.Information, "STRUCTURE.4R")
            Exit Sub
        End If

        If MsgBox("Sei sicuro di voler eliminare l'armatura selezionata?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Elimina armatura integrativa") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Grid row r is bar r+1. The bars after it move down one slot and the last slot is zeroed.
        Dim n As Integer = SezioneBaseInput.NumeroArmatureIntegrative
        For i As Integer = dgvArmature.SelectedRows(0).Index + 1 To n - 1
            SezioneBaseInput.X_ArmatureIntegrative(i) = SezioneBaseInput.X_ArmatureIntegrative(i + 1)
            SezioneBaseInput.Y_ArmatureIntegrative(i) = SezioneBaseInput.Y_ArmatureIntegrative(i + 1)
            SezioneBaseInput.Diametro_ArmatureIntegrative(i) = SezioneBaseInput.Diametro_ArmatureIntegrative(i + 1)
            SezioneBaseInput.Area_ArmatureIntegrative(i) = SezioneBaseInput.Area_ArmatureIntegrative(i + 1)
        Next
        SezioneBaseInput.X_ArmatureIntegrative(n) = 0
        SezioneBaseInput.Y_ArmatureIntegrative(n) = 0
        SezioneBaseInput.Diametro_ArmatureIntegrative(n) = 0
        SezioneBaseInput.Area_ArmatureIntegrative(n) = 0
        SezioneBaseInput.NumeroArmatureIntegrative = n - 1

        AggiornaSezioni()

    End Sub

    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Digits, backspace (8) and code 24 pass; '.' and ',' both become Chr(Sep), once and not as
    ''' the first character. A minus may start a coordinate, since circles are centred on the
    ''' origin, but not a diameter. Any other key is replaced by Chr(0).
    ''' </summary>
    Private Sub txtValore_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtX.KeyPress, txtY.KeyPress, txtDiametro.KeyPress

        Dim Casella As TextBox = sender
        Dim c As Short = Asc(e.KeyChar)

        If e.KeyChar = "." Or e.KeyChar = "," Then
            c = Sep
            If Casella.TextLength = 0 Or Casella.Text.Contains(Chr(Sep)) Then c = 0
        ElseIf e.KeyChar = "-" Then
            If Casella Is txtDiametro Or Casella.TextLength > 0 Then c = 0
        ElseIf c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

End Class
