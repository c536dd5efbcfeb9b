' Sets up the main window when it loads. It hides the intro form, then enables or blocks the menu
' according to SoftwareAttivo. It records each form's starting size in DimensioniOriginarieForm,
' reads the culture's decimal separator, and fills SezioneBaseInput with default materials, a 300
' by 300 solid rectangular geometry and empty bar lists. SezioneInterventoInput is then built from
' that base section, so every default must be set before InizializzaCome runs. The menu handlers
' open the input forms: geometry, damage and repair disable the main form first, the two bar forms
' leave it usable, and the section drawing opens modally.
Option Strict Off
Option Explicit On

Imports System.Globalization
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, when the main form first loads and before it is shown, so all shared input starts
    ''' from the same known defaults.
    ''' </summary>
    Private Sub frmPrincipale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Controllo che la versione del software sia attiva
        ' ------------------------------------------------
        frmIntro.Visible = False

        ' Puts back the normal cursor once the intro is hidden and loading is under way.
        Cursor.Current = Cursors.Default
        ' Only the activation flag decides which menu set is offered; no other setup below depends
        ' on this branch.
        If SoftwareAttivo = True Then
            AttivaMenuStepIniziale()
        Else
            BloccaMenu()
        End If

        ' Assegno l'identificativo Dimensione Iniziale Form
        ' -------------------------------------------------
        DimensioniOriginarieForm(1) = DimensioneInizialeForm(frmAcciaio)
        ' Each slot is numbered by hand, one per form. Referring to a form by its class name uses
        ' its VB default instance, creating it if needed, so the sizes are read before the user
        ' can resize anything.
        DimensioniOriginarieForm(2) = DimensioneInizialeForm(frmAcciaioIntegrativo)
        DimensioniOriginarieForm(4) = DimensioneInizialeForm(frmAttivazione)
        DimensioniOriginarieForm(5) = DimensioneInizialeForm(frmCalcestruzzo)
        DimensioniOriginarieForm(6) = DimensioneInizialeForm(frmCalcolaMomentoCurvatura)
        DimensioniOriginarieForm(7) = DimensioneInizialeForm(frmDegrado)
        DimensioniOriginarieForm(8) = DimensioneInizialeForm(frmDegradoArmature)
        DimensioniOriginarieForm(9) = DimensioneInizialeForm(frmDiscretizzazione)
        DimensioniOriginarieForm(10) = DimensioneInizialeForm(frmDisegnoSezione)
        DimensioniOriginarieForm(11) = DimensioneInizialeForm(frmDominiMN)
        DimensioniOriginarieForm(12) = DimensioneInizialeForm(frmEsportaExcel)
        DimensioniOriginarieForm(13) = DimensioneInizialeForm(frmInserisciArmatureEsistenti)
        DimensioniOriginarieForm(14) = DimensioneInizialeForm(frmInserisciArmatureIntegrative)
        DimensioniOriginarieForm(15) = DimensioneInizialeForm(frmIntervento)
        DimensioniOriginarieForm(16) = DimensioneInizialeForm(frmIntro)
        DimensioniOriginarieForm(17) = DimensioneInizialeForm(frmMomentoCurvatura)
        ' Slot 18 holds the size of this main form itself.
        DimensioniOriginarieForm(18) = DimensioneInizialeForm(Me)
        DimensioniOriginarieForm(20) = DimensioneInizialeForm(frmRidimensionaFinestre)
        DimensioniOriginarieForm(21) = DimensioneInizialeForm(frmRuotaSezione)
        DimensioniOriginarieForm(22) = DimensioneInizialeForm(frmSezione)
        DimensioniOriginarieForm(23) = DimensioneInizialeForm(frmSollecitazioni)
        DimensioniOriginarieForm(24) = DimensioneInizialeForm(frmVerificheMN)
        DimensioniOriginarieForm(25) = DimensioneInizialeForm(frmVociCapitolato)
        DimensioniOriginarieForm(26) = DimensioneInizialeForm(frmTecnologieRipristino)
        DimensioniOriginarieForm(27) = DimensioneInizialeForm(frmWebBrowser)

        DimensioniOriginarieForm(28) = DimensioneInizialeForm(frmDominiMNEstremi)
        DimensioniOriginarieForm(29) = DimensioneInizialeForm(frmDominiMNLimitiAssi)
        DimensioniOriginarieForm(30) = DimensioneInizialeForm(frmDominiMNGriglia)
        DimensioniOriginarieForm(31) = DimensioneInizialeForm(frmMomentoCurvaturaValoriLimite)
        DimensioniOriginarieForm(32) = DimensioneInizialeForm(frmCalcolaMomentoCurvatura)
        DimensioniOriginarieForm(33) = DimensioneInizialeForm(frmMomentoCurvaturaLimitiAssi)
        DimensioniOriginarieForm(34) = DimensioneInizialeForm(frmMomentoCurvaturaGriglia)

        DimensioniOriginarieForm(35) = DimensioneInizialeForm(frmRichiediCodiceAttivazione)
        DimensioniOriginarieForm(36) = DimensioneInizialeForm(frmRiepilogoAttivazione)

        DimensioniOriginarieForm(37) = DimensioneInizialeForm(frmInfo)
        DimensioniOriginarieForm(38) = DimensioneInizialeForm(frmGeometriaSezione)

        ' Inizializzo le variabili
        ' ------------------------
        FattoreScalaPercentuale = 100
        ' The placeholder path is set before the title is refreshed, so a title built from
        ' PercorsoFile shows it for a new, unsaved section.
        PercorsoFile = "File senza nome"
        AggiornaTitoloPrincipale()

        ' Acquisizione Raprpesentazione Numeri
        ' ------------------------------------
        Sep = CShort(Asc(NumberFormatInfo.CurrentInfo.NumberDecimalSeparator))
        ' Asc gives the code of the separator's first character. With a culture using '.', Sep is
        ' 46 and SepC becomes 44 (','); with ',' the two are swapped. For any other separator SepC
        ' keeps whatever value it already had.
        If Sep = 46 Then ' Indica il punto (.)
            SepC = 44
        ElseIf Sep = 44 Then ' Indica la virgola (,)
            SepC = 46
        End If

        ' Inizializzo le variabili private
        ' --------------------------------
        SezioneBaseInput.Nx = 30
        SezioneBaseInput.Ny = 30
        SezioneInterventoInput.Nx = 30
        SezioneInterventoInput.Ny = 30

        ' -----------------
        ' Materiali
        ' -----------------
        SezioneBaseInput.Calcestruzzo.fck = 25
        SezioneBaseInput.Calcestruzzo.E = 25000
        SezioneBaseInput.Calcestruzzo.fcm = 0
        SezioneBaseInput.Calcestruzzo.Alfa = 0.85
        SezioneBaseInput.Calcestruzzo.GammaC = 1.5
        SezioneBaseInput.Calcestruzzo.GammaT = 1.5

        SezioneBaseInput.Calcestruzzo.LivelloConoscenza = ""
        SezioneBaseInput.Calcestruzzo.FC = 1
        SezioneBaseInput.Calcestruzzo.ec2 = 0.002
        SezioneBaseInput.Calcestruzzo.ecU = 0.0035
        SezioneBaseInput.Calcestruzzo.etU = 0
        SezioneBaseInput.Calcestruzzo.ftk = 0
        SezioneBaseInput.Calcestruzzo.ftd = 0
        SezioneBaseInput.Calcestruzzo.Utilizzo_Alfa = True
        SezioneBaseInput.Calcestruzzo.Utilizzo_GammaC = True
        SezioneBaseInput.Calcestruzzo.Utilizzo_GammaT = True
        SezioneBaseInput.Calcestruzzo.EscludiTrazione = True
        SezioneBaseInput.Calcestruzzo.Utilizzo_FC = False
        ' The derived design values are computed only after every factor and flag above is
        ' assigned, so any of those values they read is the final one.
        SezioneBaseInput.Calcestruzzo.Calcola_fcd()
        SezioneBaseInput.Calcestruzzo.Calcola_ftd()

        SezioneBaseInput.AcciaioEsistente.Sigla = "FeB44k"
        SezioneBaseInput.AcciaioEsistente.fym = 0
        SezioneBaseInput.AcciaioEsistente.UtilizzoGammaS = True
        SezioneBaseInput.AcciaioEsistente.UtilizzoFC = False
        SezioneBaseInput.AcciaioEsistente.LivelloConoscenza = "LC1"
        SezioneBaseInput.AcciaioEsistente.FC = 1.35
        SezioneBaseInput.AcciaioEsistente.fyk = 440
        SezioneBaseInput.AcciaioEsistente.GammaS = 1.15
        SezioneBaseInput.AcciaioEsistente.E = 200000
        ' Calcola_fyd runs before Calcola_eyd, after fyk, GammaS, FC and E are set; eu is then
        ' assigned on its own and is not produced by either call.
        SezioneBaseInput.AcciaioEsistente.Calcola_fyd()
        SezioneBaseInput.AcciaioEsistente.Calcola_eyd()
        SezioneBaseInput.AcciaioEsistente.eu = 0.0456

        SezioneBaseInput.AcciaioIntegrativo.Sigla = "B450C"
        SezioneBaseInput.AcciaioIntegrativo.fym = 0
        SezioneBaseInput.AcciaioIntegrativo.UtilizzoGammaS = True
        SezioneBaseInput.AcciaioIntegrativo.UtilizzoFC = False
        SezioneBaseInput.AcciaioIntegrativo.LivelloConoscenza = "LC1"
        SezioneBaseInput.AcciaioIntegrativo.FC = 1.35
        SezioneBaseInput.AcciaioIntegrativo.fyk = 450
        SezioneBaseInput.AcciaioIntegrativo.GammaS = 1.15
        SezioneBaseInput.AcciaioIntegrativo.E = 200000
        SezioneBaseInput.AcciaioIntegrativo.Calcola_fyd()
        SezioneBaseInput.AcciaioIntegrativo.Calcola_eyd()
        SezioneBaseInput.AcciaioIntegrativo.eu = 0.0862

        SezioneBaseInput.ProdottoRipristino.Nome = "COMPOSITE M130"

        SezioneBaseInput.ProdottoRipristino.fck = 90
        SezioneBaseInput.ProdottoRipristino.fcm = 0
        SezioneBaseInput.ProdottoRipristino.E = 38000
        SezioneBaseInput.ProdottoRipristino.Alfa = 0.85
        SezioneBaseInput.ProdottoRipristino.GammaC = 1.5
        SezioneBaseInput.ProdottoRipristino.GammaT = 1.5

        SezioneBaseInput.ProdottoRipristino.LivelloConoscenza = ""
        SezioneBaseInput.ProdottoRipristino.FC = 1
        SezioneBaseInput.ProdottoRipristino.ec2 = 0.0026
        SezioneBaseInput.ProdottoRipristino.ecU = 0.0026
        SezioneBaseInput.ProdottoRipristino.etU = -0.02
        SezioneBaseInput.ProdottoRipristino.ftk = 2.67
        SezioneBaseInput.ProdottoRipristino.Utilizzo_Alfa = True
        SezioneBaseInput.ProdottoRipristino.Utilizzo_GammaC = True
        SezioneBaseInput.ProdottoRipristino.Utilizzo_GammaT = True
        ' Unlike the base concrete, tension is not excluded here and ftk and etU are non-zero, so
        ' the repair product starts with tensile behaviour enabled.
        SezioneBaseInput.ProdottoRipristino.EscludiTrazione = False
        SezioneBaseInput.ProdottoRipristino.Utilizzo_FC = False
        ' Called after all the repair product's fields are set, in the same order as for the base
        ' concrete.
        SezioneBaseInput.ProdottoRipristino.Calcola_fcd()
        SezioneBaseInput.ProdottoRipristino.Calcola_ftd()

        ' ------------
        ' Geometria
        ' ------------
        SezioneBaseInput.Tipo = "RettangolarePiena"
        ' Default section is a 300 by 300 solid rectangle; the other widths, heights and diameters
        ' stay zero because this type does not use them.
        SezioneBaseInput.B1 = 300
        SezioneBaseInput.B2 = 0
        SezioneBaseInput.B3 = 0
        SezioneBaseInput.H1 = 300
        SezioneBaseInput.H2 = 0
        SezioneBaseInput.H3 = 0
        SezioneBaseInput.Diametro1 = 0
        SezioneBaseInput.Diametro2 = 0
        ' Kept at 32 even for a rectangle, so a switch to a circular type starts with a usable
        ' vertex count.
        SezioneBaseInput.NumeroVerticiCirconferenza = 32
        SezioneBaseInput.Degrado1 = 0
        SezioneBaseInput.Degrado2 = 0
        SezioneBaseInput.Degrado3 = 0
        SezioneBaseInput.Degrado4 = 0
        SezioneBaseInput.Degrado5 = 0
        SezioneBaseInput.Degrado6 = 0
        SezioneBaseInput.Degrado7 = 0
        SezioneBaseInput.Degrado8 = 0
        SezioneBaseInput.Ripristino1 = 0
        SezioneBaseInput.Ripristino2 = 0
        SezioneBaseInput.Ripristino3 = 0
        SezioneBaseInput.Ripristino4 = 0
        SezioneBaseInput.Ripristino5 = 0
        SezioneBaseInput.Ripristino6 = 0
        SezioneBaseInput.Ripristino7 = 0
        SezioneBaseInput.Ripristino8 = 0
        ' All eight damage and repair values start at zero and the section is marked not repaired,
        ' so a new section starts with no damage or repair applied.
        SezioneBaseInput.Ripristinata = False


        ' Bar arrays are filled from index 1 up to the maximum; index 0 is left untouched by this
        ' loop.
        For n As Integer = 1 To NumeroMassimoArmatureEsistenti
            SezioneBaseInput.X_ArmatureEsistenti(n) = 0
            SezioneBaseInput.Y_ArmatureEsistenti(n) = 0
            SezioneBaseInput.Diametro_ArmatureEsistenti(n) = 0
            SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(n) = 0
            SezioneBaseInput.Area_ArmatureEsistenti(n) = 0
        Next

        ' The count is reset after clearing the slots, so no stale bar is counted.
        SezioneBaseInput.NumeroArmatureEsistenti = 0



        For n As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneBaseInput.X_ArmatureIntegrative(n) = 0
            SezioneBaseInput.Y_ArmatureIntegrative(n) = 0
            SezioneBaseInput.Diametro_ArmatureIntegrative(n) = 0
            SezioneBaseInput.Area_ArmatureIntegrative(n) = 0
        Next
        SezioneBaseInput.NumeroArmatureIntegrative = 0
        ' Coordinates are built only after the geometry and both bar lists are set, because they
        ' come from those fields.
        SezioneBaseInput.DefinisciCoordinate()
        ' The intervention section is built from the finished base section and then gets its own
        ' coordinates; moving this earlier would copy incomplete defaults.
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
        SezioneInterventoInput.DefinisciCoordinate()

        ' ReDim with upper bound MaxSollecitazioni allocates MaxSollecitazioni + 1 empty entries,
        ' discarding any earlier ones, while the count of used entries restarts at zero.
        ReDim SollecitazioniProgetto(MaxSollecitazioni)
        NumeroSollecitazioni = 0

        ' The domain form's width and height are captured at load as reference values, before the
        ' user can resize that form.
        Dominio_Baseiniziale = frmDominiMN.Width
        Dominio_Altezzainiziale = frmDominiMN.Height

    End Sub

    Private Sub GeometriaSezioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeometriaSezioneToolStripMenuItem.Click
        ' The main form stays disabled while the modeless editor is open, until code elsewhere
        ' sets Enabled back to True.
        Me.Enabled = False
        frmSezione.Show()
    End Sub

    Private Sub DegradoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DegradoToolStripMenuItem.Click
        ' Same pattern as the geometry entry: the main form is disabled while the damage form is
        ' open.
        Me.Enabled = False
        frmDegrado.Show()
    End Sub

    Private Sub RipristinoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RipristinoToolStripMenuItem.Click
        ' Same pattern for the repair form.
        Me.Enabled = False
        frmIntervento.Show()
    End Sub

    Private Sub ArmatureEsistentiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArmatureEsistentiToolStripMenuItem.Click
        ' Unlike the entries above, the main form stays enabled while the existing-bar form is
        ' open.
        frmInserisciArmatureEsistenti.Show()
    End Sub

    Private Sub ArmatureIntegrativeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArmatureIntegrativeToolStripMenuItem.Click
        ' Also leaves the main form enabled while the additional-bar form is open.
        frmInserisciArmatureIntegrative.Show()
    End Sub

    Private Sub SezioneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SezioneToolStripMenuItem.Click
        ' ShowDialog blocks here until the drawing form closes, so the main form cannot be used
        ' meanwhile without being disabled.
        frmDisegnoSezione.ShowDialog()
    End Sub

End Class
