''' <summary>
''' Program-wide state: the input and calculation sections, their domains and moment-curvature
''' diagrams, the design loads with their check results, and the routines that set the main menu
''' and title. Every object is created here once; the forms only fill and read them.
''' </summary>
Public Module ModuloPrincipale

    'Dimensioni massime delle strutture dati
    Public Const NumeroMassimoVertici As Integer = 1000
    Public Const NumeroMassimoArmatureEsistenti As Integer = 50
    Public Const NumeroMassimoArmatureIntegrative As Integer = 50
    Public Const NumeroMassimoFibreX As Integer = 100
    Public Const NumeroMassimoFibreY As Integer = 100
    Public Const MaxSollecitazioni As Integer = 10
    Public Const NumeroMassimoPuntiMomentoCurvatura As Integer = 200
    Public Const NumeroMassimoPuntiDominio As Integer = 1000

    'Sezioni di input
    Public SezioneBaseInput As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneInterventoInput As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    'Sezioni di calcolo
    Public SezioneOriginaria As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneOriginaria_0 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneOriginaria_90 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneDegrado As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneDegrado_0 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneDegrado_90 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneIntervento As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneIntervento_0 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)
    Public SezioneIntervento_90 As New Sezione(NumeroMassimoVertici, NumeroMassimoArmatureEsistenti, NumeroMassimoArmatureIntegrative, NumeroMassimoFibreX, NumeroMassimoFibreY)

    'Domini di resistenza M-N (0 gradi: MX, 90 gradi: MY)
    Public DominioOriginaria_X_0 As New DominioRetto(NumeroMassimoPuntiDominio)
    Public DominioOriginaria_X_90 As New DominioRetto(NumeroMassimoPuntiDominio)
    Public DominioDegrado_X_0 As New DominioRetto(NumeroMassimoPuntiDominio)
    Public DominioDegrado_X_90 As New DominioRetto(NumeroMassimoPuntiDominio)
    Public DominioIntervento_X_0 As New DominioRetto(NumeroMassimoPuntiDominio)
    Public DominioIntervento_X_90 As New DominioRetto(NumeroMassimoPuntiDominio)

    'Diagrammi Momento-Curvatura
    Public MomentoCurvaturaOriginaria_X_0 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)
    Public MomentoCurvaturaOriginaria_X_90 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)
    Public MomentoCurvaturaDegrado_X_0 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)
    Public MomentoCurvaturaDegrado_X_90 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)
    Public MomentoCurvaturaIntervento_X_0 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)
    Public MomentoCurvaturaIntervento_X_90 As New MomentoCurvatura(NumeroMassimoPuntiMomentoCurvatura)

    'Sollecitazioni di progetto (indice da 1)
    Public SollecitazioniProgetto() As Sollecitazione
    Public NumeroSollecitazioni As Integer

    'Risultati delle verifiche per ogni sollecitazione (kNm, S = ramo superiore, I = ramo inferiore)
    Public ORI_MXrdS(MaxSollecitazioni), ORI_MXrdI(MaxSollecitazioni), ORI_MYrdS(MaxSollecitazioni), ORI_MYrdI(MaxSollecitazioni) As Double
    Public DEG_MXrdS(MaxSollecitazioni), DEG_MXrdI(MaxSollecitazioni), DEG_MYrdS(MaxSollecitazioni), DEG_MYrdI(MaxSollecitazioni) As Double
    Public INT_MXrdS(MaxSollecitazioni), INT_MXrdI(MaxSollecitazioni), INT_MYrdS(MaxSollecitazioni), INT_MYrdI(MaxSollecitazioni) As Double
    Public ORI_Verifica(MaxSollecitazioni), DEG_Verifica(MaxSollecitazioni), INT_Verifica(MaxSollecitazioni) As Double
    Public Alfa_ORI(MaxSollecitazioni), Alfa_DEG(MaxSollecitazioni), Alfa_INT(MaxSollecitazioni) As Double
    Public Nrd_ORI, Nrd_DEG, Nrd_INT As Double

    'Momento-Curvatura: sforzo normale di progetto (kN), curvature (1/mm) e momenti (kNm) ultimi
    Public Nsd As Double
    Public ORI_X0_ChiUlt, ORI_X90_ChiUlt, DEG_X0_ChiUlt, DEG_X90_ChiUlt, INT_X0_ChiUlt, INT_X90_ChiUlt As Double
    Public ORI_X0_M_Ult, ORI_X90_M_Ult, DEG_X0_M_Ult, DEG_X90_M_Ult, INT_X0_M_Ult, INT_X90_M_Ult As Double

    ''' <summary>
    ''' Discretisation counts saved with the project: N1 and N2 are the strain planes of the domain
    ''' regions, N_Chi the curvature steps of a moment-curvature diagram.
    ''' </summary>
    Public N1 As Integer = 20
    Public N2 As Integer = 20
    Public N_Chi As Integer = 50

    'Stato dell'applicazione
    Public SoftwareAttivo As Boolean
    Public RichiestaSito, RichiestaBrochure As Boolean
    Public Sep, SepC As Short
    Public PercorsoFile, PercorsoFileWord, PercorsoDirectory, SoloNomeFile As String
    Public TetaGradi As Double
    Public FattoreScalaPercentuale As Integer
    Public DimensioniOriginarieForm(38) As Size
    Public Dominio_Baseiniziale, Dominio_Altezzainiziale As Integer
    Public RigaAttuale As Integer

    ''' <summary>
    ''' Shows the project path in the main window's title.
    ''' </summary>
    Public Sub AggiornaTitoloPrincipale()
        frmPrincipale.Text = "STRUCTURE.4R - " & PercorsoFile
    End Sub

    ''' <summary>
    ''' Input step: every input is open again and every result that a later step enables is
    ''' disabled, since a change of input makes it out of date.
    ''' </summary>
    Public Sub AttivaMenuStepIniziale()
        ImpostaMenu(True)
        With frmPrincipale
            .DominiDiResistenzaToolStripMenuItem.Enabled = False
            .DiagrammiMomentoCurvaturaToolStripMenuItem1.Enabled = False
            .SezioneToolStripMenuItem.Enabled = False
            .DominiMNToolStripMenuItem.Enabled = False
            .DiagrammiMomentoCurvaturaToolStripMenuItem.Enabled = False
            .RelazioneWORDToolStripMenuItem.Enabled = False
            .RelazioneExcelToolStripMenuItem.Enabled = False
            .VociDiCapitolatoToolStripMenuItem.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' After a change of the base input section: its outline is built again, and the intervention
    ''' section is copied from it and gets its own outline and reference.
    ''' </summary>
    Public Sub RicostruisciSezioniInput()
        SezioneBaseInput.DefinisciCoordinate()
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
        SezioneInterventoInput.DefinisciCoordinate()
        SezioneInterventoInput.ModificaRiferimento()
    End Sub

    ''' <summary>
    ''' Copy not activated: only Info > STRUCTURE.4R, Info > Attivazione Software and File > Chiudi
    ''' stay usable.
    ''' </summary>
    Public Sub BloccaMenu()
        ImpostaMenu(False)
        With frmPrincipale
            .FileToolStripMenuItem.Enabled = True
            .ChiudiToolStripMenuItem1.Enabled = True
            .InfoToolStripMenuItem.Enabled = True
            .STRUCTURE4RToolStripMenuItem.Enabled = True
            .LicenzaToolStripMenuItem.Enabled = True
        End With
    End Sub

    'Abilita o disabilita tutte le voci del menu principale
    Private Sub ImpostaMenu(ByVal Abilita As Boolean)
        For Each Voce As ToolStripItem In frmPrincipale.MenuStrip1.Items
            Voce.Enabled = Abilita
            ImpostaSottoVoci(Voce, Abilita)
        Next
    End Sub

    Private Sub ImpostaSottoVoci(ByVal Voce As ToolStripItem, ByVal Abilita As Boolean)
        Dim Menu As ToolStripMenuItem = TryCast(Voce, ToolStripMenuItem)
        If Menu Is Nothing Then Exit Sub
        For Each SottoVoce As ToolStripItem In Menu.DropDownItems
            SottoVoce.Enabled = Abilita
            ImpostaSottoVoci(SottoVoce, Abilita)
        Next
    End Sub

    ''' <summary>
    ''' A form's starting size, kept so that Ridimensiona finestre can scale from it.
    ''' </summary>
    Public Function DimensioneInizialeForm(ByVal Finestra As Form) As Size
        Return Finestra.Size
    End Function

    ''' <summary>
    ''' Key filter of the decimal boxes: digits, backspace (8) and Ctrl+X (24) pass; point and comma
    ''' both type the decimal separator Chr(Sep), once and not as the first character. Any other
    ''' key is replaced by Chr(0).
    ''' </summary>
    Public Sub FiltraTastoDecimale(ByVal Casella As TextBox, ByVal e As KeyPressEventArgs)
        If e.KeyChar = "." Or e.KeyChar = "," Then
            e.KeyChar = Chr(Sep)
            If Casella.TextLength = 0 Or Casella.Text.Contains(Chr(Sep)) Then e.KeyChar = Chr(0)
        ElseIf Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 24) Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Key filter of the whole-number boxes: digits, backspace (8) and Ctrl+X (24) pass, with no
    ''' leading zero. Any other key is replaced by Chr(0).
    ''' </summary>
    Public Sub FiltraTastoIntero(ByVal Casella As TextBox, ByVal e As KeyPressEventArgs)
        Dim c As Short = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If
        If e.KeyChar = "0" And Casella.TextLength = 0 Then c = 0
        e.KeyChar = Chr(c)
    End Sub

    ''' <summary>
    ''' Converts a box to a number. A value that does not convert returns False; with Avvisa it
    ''' also shows "Valore di Nome non valido" and clears the box.
    ''' </summary>
    Public Function ConvertiValore(ByVal Casella As TextBox, ByVal Nome As String, ByRef Valore As Double, ByVal Avvisa As Boolean) As Boolean
        Try
            Valore = CDbl(Casella.Text)
        Catch ex As Exception
            If Avvisa Then
                MsgBox("Valore di " & Nome & " non valido")
                Casella.Text = ""
            End If
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Converts a box to a positive number. An empty, non-numeric or not positive value shows
    ''' "Valore di Nome non valido", clears the box and returns False.
    ''' </summary>
    Public Function ConvertiPositivo(ByVal Casella As TextBox, ByVal Nome As String, ByRef Valore As Double) As Boolean
        Try
            Valore = CDbl(Casella.Text)
        Catch ex As Exception
            Valore = 0
        End Try
        If Valore > 0 Then Return True
        MsgBox("Valore di " & Nome & " non valido")
        Casella.Text = ""
        Return False
    End Function

End Module
