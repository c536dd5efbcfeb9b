''' <summary>
''' Existing concrete of the section. It edits SezioneBaseInput.Calcestruzzo, shows fcd and ftd as
''' the material itself computes them, and on confirm writes the same values to the intervention
''' section. The main window is disabled while this one is open.
''' </summary>
Public Class frmCalcestruzzo

    Private Sub frmCalcestruzzo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With SezioneBaseInput.Calcestruzzo
            ' fck first: its change resets ec2 and ecU, which are then shown as stored.
            txtfck.Text = .fck
            txtfcm.Text = .fcm
            txtftk.Text = .ftk
            txtE.Text = .E
            txtAlfaCC.Text = .Alfa
            txtGammaC.Text = .GammaC
            txtGammaT.Text = .GammaT
            txtec2.Text = .ec2
            txtecU.Text = .ecU
            ' etU is stored negative and shown positive, as in frmTecnologieRipristino.
            txtetU.Text = Math.Abs(.etU)
            Chk1.Checked = .Utilizzo_Alfa
            Chk2.Checked = .Utilizzo_GammaC
            Chk3.Checked = .Utilizzo_GammaT
            ChkFC.Checked = .Utilizzo_FC
            rdbLC1.Checked = (.LivelloConoscenza = "LC1")
            rdbLC2.Checked = (.LivelloConoscenza = "LC2")
            rdbLC3.Checked = (.LivelloConoscenza = "LC3")
            ' The level fills FC when chosen: the stored FC is shown again after it.
            txtFC.Text = .FC
            chkEscludiTrazione.Checked = .EscludiTrazione
        End With
        AggiornaResistenze()
    End Sub

    ''' <summary>
    ''' Reads every box into Materiale and computes fcd and ftd. With Avvisa set, the first value
    ''' that does not convert is refused with its message, its box is cleared and nothing is
    ''' written; otherwise the reading just stops there.
    ''' </summary>
    Private Function LeggiValori(ByVal Materiale As Calcestruzzo, ByVal Avvisa As Boolean) As Boolean
        Dim fck, fcm, ftk, E, Alfa, GammaC, GammaT, FC, ec2, ecU, etU As Double
        If Not (ConvertiValore(txtfck, "fck", fck, Avvisa) AndAlso ConvertiValore(txtfcm, "fcm", fcm, Avvisa) AndAlso
                ConvertiValore(txtftk, "ftk", ftk, Avvisa) AndAlso ConvertiValore(txtE, "E", E, Avvisa) AndAlso
                ConvertiValore(txtAlfaCC, "αcc", Alfa, Avvisa) AndAlso ConvertiValore(txtGammaC, "γc", GammaC, Avvisa) AndAlso
                ConvertiValore(txtGammaT, "γt", GammaT, Avvisa) AndAlso ConvertiValore(txtFC, "FC", FC, Avvisa) AndAlso
                ConvertiValore(txtec2, "εc2", ec2, Avvisa) AndAlso ConvertiValore(txtecU, "εcU", ecU, Avvisa) AndAlso
                ConvertiValore(txtetU, "εtU", etU, Avvisa)) Then Return False
        With Materiale
            .fck = fck
            .fcm = fcm
            .ftk = ftk
            .E = E
            .Alfa = Alfa
            .GammaC = GammaC
            .GammaT = GammaT
            .FC = FC
            .ec2 = ec2
            .ecU = ecU
            ' Calcola_Tensione compares etU with negative strains, so it is stored negative.
            .etU = -etU
            .Utilizzo_Alfa = Chk1.Checked
            .Utilizzo_GammaC = Chk2.Checked
            .Utilizzo_GammaT = Chk3.Checked
            .Utilizzo_FC = ChkFC.Checked
            .LivelloConoscenza = ""
            If rdbLC1.Checked Then .LivelloConoscenza = "LC1"
            If rdbLC2.Checked Then .LivelloConoscenza = "LC2"
            If rdbLC3.Checked Then .LivelloConoscenza = "LC3"
            .EscludiTrazione = chkEscludiTrazione.Checked
            .Calcola_fcd()
            .Calcola_ftd()
        End With
        Return True
    End Function

    ''' <summary>
    ''' Shows fcd and ftd from the values in the boxes; while a box holds no number both stay
    ''' empty.
    ''' </summary>
    Private Sub AggiornaResistenze()
        Dim Prova As New Calcestruzzo
        If LeggiValori(Prova, False) Then
            txtfcd.Text = Prova.fcd
            txtftd.Text = Prova.ftd
        Else
            txtfcd.Text = ""
            txtftd.Text = ""
        End If
    End Sub

    Private Sub Valori_Changed(sender As Object, e As EventArgs) Handles txtfcm.TextChanged, txtftk.TextChanged, txtAlfaCC.TextChanged,
            txtGammaC.TextChanged, txtGammaT.TextChanged, txtFC.TextChanged, Chk1.CheckedChanged, Chk2.CheckedChanged, Chk3.CheckedChanged, ChkFC.CheckedChanged
        AggiornaResistenze()
    End Sub

    ''' <summary>
    ''' ec2 and ecU follow the class, as AggiornaResistenze in frmTecnologieRipristino sets them:
    ''' 0.002 and 0.0035 up to fck 50, the formulas of the higher classes beyond.
    ''' </summary>
    Private Sub txtfck_TextChanged(sender As Object, e As EventArgs) Handles txtfck.TextChanged
        Dim fck As Double
        If ConvertiValore(txtfck, "fck", fck, False) Then
            If fck <= 50 Then
                txtec2.Text = 0.002
                txtecU.Text = 0.0035
            Else
                txtec2.Text = Math.Round((0.2 + 0.0085 * (fck - 50) ^ 0.53) / 100, 5)
                txtecU.Text = Math.Round((0.26 + 3.5 * ((fck - 90) / 100) ^ 4) / 100, 5)
            End If
        End If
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
    Private Sub Numero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtfck.KeyPress, txtfcm.KeyPress, txtftk.KeyPress, txtE.KeyPress,
            txtAlfaCC.KeyPress, txtGammaC.KeyPress, txtGammaT.KeyPress, txtFC.KeyPress, txtec2.KeyPress, txtecU.KeyPress, txtetU.KeyPress
        FiltraTastoDecimale(sender, e)
    End Sub

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click
        ' A value that does not convert leaves both sections as they were.
        If Not LeggiValori(SezioneBaseInput.Calcestruzzo, True) Then Exit Sub
        ' The intervention section keeps its own copy, which the project file saves as well.
        LeggiValori(SezioneInterventoInput.Calcestruzzo, False)
        AttivaMenuStepIniziale()
        ' Closing raises FormClosing, which re-enables the main window.
        Me.Close()
    End Sub

    Private Sub frmCalcestruzzo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every way out, the close box included, gives the main window back.
        frmPrincipale.Enabled = True
    End Sub

End Class
