''' <summary>
''' Existing reinforcing steel of the section. It edits SezioneBaseInput.AcciaioEsistente, shows fyd
''' and eyd as the material itself computes them, and on confirm writes the same values to the
''' intervention section. The main window is disabled while this one is open.
''' </summary>
Public Class frmAcciaio

    Private Sub frmAcciaio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With SezioneBaseInput.AcciaioEsistente
            txtSigla.Text = .Sigla
            txtfyk.Text = .fyk
            txtfym.Text = .fym
            txtE.Text = .E
            txteu.Text = .eu
            txtGammaS.Text = .GammaS
            ChkGammaS.Checked = .UtilizzoGammaS
            ChkFC.Checked = .UtilizzoFC
            rdbLC1.Checked = (.LivelloConoscenza = "LC1")
            rdbLC2.Checked = (.LivelloConoscenza = "LC2")
            rdbLC3.Checked = (.LivelloConoscenza = "LC3")
            ' The level fills FC when chosen: the stored FC is shown after it.
            txtFC.Text = .FC
        End With
        AggiornaResistenze()
    End Sub

    ''' <summary>
    ''' Reads every box into Materiale and computes fyd, then eyd. With Avvisa set, the first value
    ''' that does not convert is refused with its message, its box is cleared and nothing is
    ''' written; otherwise the reading just stops there.
    ''' </summary>
    Private Function LeggiValori(ByVal Materiale As Acciaio, ByVal Avvisa As Boolean) As Boolean
        Dim fyk, fym, E, eu, GammaS, FC As Double
        If Not (ConvertiValore(txtfyk, "fyk", fyk, Avvisa) AndAlso ConvertiValore(txtfym, "fym", fym, Avvisa) AndAlso
                ConvertiValore(txtE, "E", E, Avvisa) AndAlso ConvertiValore(txteu, "εu", eu, Avvisa) AndAlso
                ConvertiValore(txtGammaS, "γs", GammaS, Avvisa) AndAlso ConvertiValore(txtFC, "FC", FC, Avvisa)) Then Return False
        With Materiale
            .Sigla = txtSigla.Text
            .fyk = fyk
            .fym = fym
            .E = E
            .GammaS = GammaS
            .UtilizzoGammaS = ChkGammaS.Checked
            .FC = FC
            .UtilizzoFC = ChkFC.Checked
            .LivelloConoscenza = ""
            If rdbLC1.Checked Then .LivelloConoscenza = "LC1"
            If rdbLC2.Checked Then .LivelloConoscenza = "LC2"
            If rdbLC3.Checked Then .LivelloConoscenza = "LC3"
            ' eyd needs fyd first.
            .Calcola_fyd()
            .Calcola_eyd()
            .eu = eu
        End With
        Return True
    End Function

    ''' <summary>
    ''' Shows fyd and eyd from the values in the boxes; while a box holds no number both stay
    ''' empty.
    ''' </summary>
    Private Sub AggiornaResistenze()
        Dim Prova As New Acciaio
        If LeggiValori(Prova, False) Then
            txtfyd.Text = Prova.fyd
            txteyd.Text = Prova.eyd
        Else
            txtfyd.Text = ""
            txteyd.Text = ""
        End If
    End Sub

    Private Sub Valori_Changed(sender As Object, e As EventArgs) Handles txtfyk.TextChanged, txtfym.TextChanged, txtE.TextChanged,
            txtGammaS.TextChanged, txtFC.TextChanged, ChkGammaS.CheckedChanged, ChkFC.CheckedChanged
        AggiornaResistenze()
    End Sub

    ''' <summary>
    ''' The knowledge level gives the confidence factor: LC1 1.35, LC2 1.20, LC3 1.00.
    ''' </summary>
    Private Sub rdbLC_CheckedChanged(sender As Object, e As EventArgs) Handles rdbLC1.CheckedChanged, rdbLC2.CheckedChanged, rdbLC3.CheckedChanged
        If rdbLC1.Checked Then txtFC.Text = 1.35
        If rdbLC2.Checked Then txtFC.Text = 1.2
        If rdbLC3.Checked Then txtFC.Text = 1
    End Sub

    ''' <summary>
    ''' Digits, backspace and Ctrl+X pass; point and comma both type the culture's separator, once.
    ''' </summary>
    Private Sub Numero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtfyk.KeyPress, txtfym.KeyPress, txtE.KeyPress, txteu.KeyPress,
            txtGammaS.KeyPress, txtFC.KeyPress
        FiltraTastoDecimale(sender, e)
    End Sub

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click
        ' A value that does not convert leaves both sections as they were.
        If Not LeggiValori(SezioneBaseInput.AcciaioEsistente, True) Then Exit Sub
        ' The intervention section keeps its own copy, which the project file saves as well.
        LeggiValori(SezioneInterventoInput.AcciaioEsistente, False)
        AttivaMenuStepIniziale()
        ' Closing raises FormClosing, which re-enables the main window.
        Me.Close()
    End Sub

    Private Sub frmAcciaio_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every way out, the close box included, gives the main window back.
        frmPrincipale.Enabled = True
    End Sub

End Class
