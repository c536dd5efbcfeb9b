''' <summary>
''' Existing bars of SezioneBaseInput, numbered from 1; grid row i always shows bar i+1. A bar is
''' entered in the input frame of the section and must lie inside its original outline. A new bar
''' is undegraded: its residual diameter equals its diameter until Degrado armature lowers it.
''' </summary>
Public Class frmInserisciArmatureEsistenti

    Private Sub frmInserisciArmatureEsistenti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Aggiorna()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from bars 1..NumeroArmatureEsistenti and shows the free slots.
    ''' </summary>
    Private Sub Aggiorna()
        dgvArmature.Rows.Clear()
        For i As Integer = 1 To SezioneBaseInput.NumeroArmatureEsistenti
            dgvArmature.Rows.Add(i, SezioneBaseInput.X_ArmatureEsistenti(i), SezioneBaseInput.Y_ArmatureEsistenti(i), SezioneBaseInput.Diametro_ArmatureEsistenti(i), SezioneBaseInput.Area_ArmatureEsistenti(i))
        Next
        ' Free slots, e.g. a cap of 50 with 3 bars shows 47.
        lblDisponibili.Text = NumeroMassimoArmatureEsistenti - SezioneBaseInput.NumeroArmatureEsistenti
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
        If SezioneBaseInput.NumeroArmatureEsistenti = NumeroMassimoArmatureEsistenti Then
            MsgBox("Il vettore delle Armature Esistenti è pieno", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            Exit Sub
        End If

        Dim X, Y, Diametro As Double

        If Not ConvertiValore(txtX, "X", X, True) Then Exit Sub
        If Not ConvertiValore(txtY, "Y", Y, True) Then Exit Sub

        If Not ConvertiPositivo(txtDiametro, "Ø", Diametro) Then Exit Sub

        ' InPoly_ORIG tests the rotated copy of the original outline: a rotation by 0 makes it the
        ' outline as entered, in the frame of the bar coordinates.
        SezioneBaseInput.RuotaSezione(0.0)
        If SezioneBaseInput.InPoly_ORIG(X, Y) = 0 Then
            MsgBox("L'armatura è esterna alla sezione", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            Exit Sub
        End If

        Dim n As Integer = SezioneBaseInput.NumeroArmatureEsistenti + 1
        SezioneBaseInput.NumeroArmatureEsistenti = n
        SezioneBaseInput.X_ArmatureEsistenti(n) = X
        SezioneBaseInput.Y_ArmatureEsistenti(n) = Y
        SezioneBaseInput.Diametro_ArmatureEsistenti(n) = Diametro
        ' Area is π·d²/4 rounded to 2 decimals, as in frmDegradoArmature: 16 mm gives 201.06 mm².
        SezioneBaseInput.Area_ArmatureEsistenti(n) = Math.Round(Diametro * Diametro / 4 * Math.PI, 2)
        ' Degraded and intervention sections take DiametroDegradato as the bar's diameter.
        SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(n) = Diametro

        txtX.Text = ""
        txtY.Text = ""
        txtDiametro.Text = ""
        AggiornaSezioni()

    End Sub

    Private Sub btnElimina_Click(sender As Object, e As EventArgs) Handles btnElimina.Click

        If SezioneBaseInput.NumeroArmatureEsistenti = 0 Or dgvArmature.SelectedRows.Count = 0 Then
            MsgBox("Nessuna armatura selezionata", MsgBoxStyle.Information, "STRUCTURE.4R")
            Exit Sub
        End If

        If MsgBox("Sei sicuro di voler eliminare l'armatura selezionata?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Elimina armatura esistente") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Grid row r is bar r+1. The bars after it move down one slot, residual diameter included,
        ' and the last slot is zeroed.
        Dim n As Integer = SezioneBaseInput.NumeroArmatureEsistenti
        For i As Integer = dgvArmature.SelectedRows(0).Index + 1 To n - 1
            SezioneBaseInput.X_ArmatureEsistenti(i) = SezioneBaseInput.X_ArmatureEsistenti(i + 1)
            SezioneBaseInput.Y_ArmatureEsistenti(i) = SezioneBaseInput.Y_ArmatureEsistenti(i + 1)
            SezioneBaseInput.Diametro_ArmatureEsistenti(i) = SezioneBaseInput.Diametro_ArmatureEsistenti(i + 1)
            SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(i) = SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(i + 1)
            SezioneBaseInput.Area_ArmatureEsistenti(i) = SezioneBaseInput.Area_ArmatureEsistenti(i + 1)
        Next
        SezioneBaseInput.X_ArmatureEsistenti(n) = 0
        SezioneBaseInput.Y_ArmatureEsistenti(n) = 0
        SezioneBaseInput.Diametro_ArmatureEsistenti(n) = 0
        SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(n) = 0
        SezioneBaseInput.Area_ArmatureEsistenti(n) = 0
        SezioneBaseInput.NumeroArmatureEsistenti = n - 1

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
