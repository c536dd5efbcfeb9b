' Builds nine copies of the input cross-section (original, degraded and intervention variants,
' each also at 0 and 90 degrees), computes M-N resistance domains from six of them, and opens the
' related dialogs. Control is gated by the menu's Enabled flags: the geometry handler must run
' before the domain item becomes available, and the domain handler must run before the report and
' diagram items open. The section and domain objects are not locals, so they persist between
' clicks and the domain handler works on whatever the geometry handler last built. The material
' menu handlers disable this form before showing their editors without a modal wait.
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds each calculation section by the same sequence: initialise from input, clear the
    ''' fields that variant must not carry, adjust bar data, then DefinisciCoordinate,
    ''' Calcola_GeometriaSezione, ModificaRiferimento and RuotaSezione in that order. A new variant
    ''' should follow the same order. The section order also matters, because the degraded sections
    ''' copy vertex coordinates from original sections built earlier.
    ''' </summary>
    Private Sub AnalizzaSezioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalizzaSezioneToolStripMenuItem.Click


        ' The cursor is put back only at the end of the method, so an exception partway through
        ' leaves the later sections unbuilt and the menu items unchanged.
        Cursor.Current = Cursors.WaitCursor

        '-----------------------------------------------------------------------------------------------------
        '   Creazione delle sezioni di calcolo
        '-----------------------------------------------------------------------------------------------------
        '   Sezione Originaria
        SezioneOriginaria.InizializzaCome(SezioneBaseInput)
        ' Nx and Ny are assigned after InizializzaCome, so the input values apply whatever that
        ' call sets.
        SezioneOriginaria.Nx = SezioneBaseInput.Nx
        SezioneOriginaria.Ny = SezioneBaseInput.Ny
        ' All eight degradation and eight restoration values are zeroed, so the original section
        ' carries neither.
        SezioneOriginaria.Degrado1 = 0
        SezioneOriginaria.Degrado2 = 0
        SezioneOriginaria.Degrado3 = 0
        SezioneOriginaria.Degrado4 = 0
        SezioneOriginaria.Degrado5 = 0
        SezioneOriginaria.Degrado6 = 0
        SezioneOriginaria.Degrado7 = 0
        SezioneOriginaria.Degrado8 = 0
        SezioneOriginaria.Ripristino1 = 0
        SezioneOriginaria.Ripristino2 = 0
        SezioneOriginaria.Ripristino3 = 0
        SezioneOriginaria.Ripristino4 = 0
        SezioneOriginaria.Ripristino5 = 0
        SezioneOriginaria.Ripristino6 = 0
        SezioneOriginaria.Ripristino7 = 0
        SezioneOriginaria.Ripristino8 = 0
        SezioneOriginaria.NumeroArmatureIntegrative = 0
        ' The loop runs from 1 up to the maximum slot count, not the used count, so every
        ' integrative bar slot is cleared and none is left over from an earlier run. Index 0 is
        ' not touched.
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneOriginaria.X_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria.Y_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria.Area_ArmatureIntegrative(i) = 0.0
        Next
        ' These calls run in the same order as for every other section, ending with a rotation of
        ' 0 degrees here.
        SezioneOriginaria.DefinisciCoordinate()
        SezioneOriginaria.Calcola_GeometriaSezione()
        SezioneOriginaria.ModificaRiferimento()
        SezioneOriginaria.RuotaSezione(0.0)
        '-----------------------------------------------------------------------------------------------------
        '   Sezione Originaria_0
        SezioneOriginaria_0.InizializzaCome(SezioneBaseInput)
        SezioneOriginaria_0.Nx = SezioneBaseInput.Nx
        SezioneOriginaria_0.Ny = SezioneBaseInput.Ny
        SezioneOriginaria_0.Degrado1 = 0
        SezioneOriginaria_0.Degrado2 = 0
        SezioneOriginaria_0.Degrado3 = 0
        SezioneOriginaria_0.Degrado4 = 0
        SezioneOriginaria_0.Degrado5 = 0
        SezioneOriginaria_0.Degrado6 = 0
        SezioneOriginaria_0.Degrado7 = 0
        SezioneOriginaria_0.Degrado8 = 0
        SezioneOriginaria_0.Ripristino1 = 0
        SezioneOriginaria_0.Ripristino2 = 0
        SezioneOriginaria_0.Ripristino3 = 0
        SezioneOriginaria_0.Ripristino4 = 0
        SezioneOriginaria_0.Ripristino5 = 0
        SezioneOriginaria_0.Ripristino6 = 0
        SezioneOriginaria_0.Ripristino7 = 0
        SezioneOriginaria_0.Ripristino8 = 0
        SezioneOriginaria_0.NumeroArmatureIntegrative = 0
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneOriginaria_0.X_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_0.Y_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_0.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_0.Area_ArmatureIntegrative(i) = 0.0
        Next
        SezioneOriginaria_0.DefinisciCoordinate()
        SezioneOriginaria_0.Calcola_GeometriaSezione()
        SezioneOriginaria_0.ModificaRiferimento()
        SezioneOriginaria_0.RuotaSezione(0.0)

        '-----------------------------------------------------------------------------------------------------
        '   Sezione Originaria_90
        SezioneOriginaria_90.InizializzaCome(SezioneBaseInput)
        SezioneOriginaria_90.Nx = SezioneBaseInput.Nx
        SezioneOriginaria_90.Ny = SezioneBaseInput.Ny
        SezioneOriginaria_90.Degrado1 = 0
        SezioneOriginaria_90.Degrado2 = 0
        SezioneOriginaria_90.Degrado3 = 0
        SezioneOriginaria_90.Degrado4 = 0
        SezioneOriginaria_90.Degrado5 = 0
        SezioneOriginaria_90.Degrado6 = 0
        SezioneOriginaria_90.Degrado7 = 0
        SezioneOriginaria_90.Degrado8 = 0
        SezioneOriginaria_90.Ripristino1 = 0
        SezioneOriginaria_90.Ripristino2 = 0
        SezioneOriginaria_90.Ripristino3 = 0
        SezioneOriginaria_90.Ripristino4 = 0
        SezioneOriginaria_90.Ripristino5 = 0
        SezioneOriginaria_90.Ripristino6 = 0
        SezioneOriginaria_90.Ripristino7 = 0
        SezioneOriginaria_90.Ripristino8 = 0
        SezioneOriginaria_90.NumeroArmatureIntegrative = 0
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneOriginaria_90.X_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_90.Y_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_90.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneOriginaria_90.Area_ArmatureIntegrative(i) = 0.0
        Next
        SezioneOriginaria_90.DefinisciCoordinate()
        SezioneOriginaria_90.Calcola_GeometriaSezione()
        SezioneOriginaria_90.ModificaRiferimento()
        SezioneOriginaria_90.RuotaSezione(90.0)
        '-----------------------------------------------------------------------------------------------------
        '   Sezione Degradata
        SezioneDegrado.InizializzaCome(SezioneBaseInput)
        SezioneDegrado.Nx = SezioneBaseInput.Nx
        SezioneDegrado.Ny = SezioneBaseInput.Ny
        SezioneDegrado.Ripristino1 = 0
        SezioneDegrado.Ripristino2 = 0
        SezioneDegrado.Ripristino3 = 0
        SezioneDegrado.Ripristino4 = 0
        SezioneDegrado.Ripristino5 = 0
        SezioneDegrado.Ripristino6 = 0
        SezioneDegrado.Ripristino7 = 0
        SezioneDegrado.Ripristino8 = 0
        SezioneDegrado.NumeroArmatureIntegrative = 0
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneDegrado.X_ArmatureIntegrative(i) = 0.0
            SezioneDegrado.Y_ArmatureIntegrative(i) = 0.0
            SezioneDegrado.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneDegrado.Area_ArmatureIntegrative(i) = 0.0
        Next

        ' Each existing bar takes its degraded diameter, and the area is recomputed as pi*d*d/4.
        ' For example, a bar whose degraded diameter is 12 gets an area of about 113.10 instead of
        ' about 201.06 for 16.
        For i As Integer = 1 To SezioneDegrado.NumeroArmatureEsistenti
            SezioneDegrado.Diametro_ArmatureEsistenti(i) = SezioneDegrado.DiametroDegradato_ArmatureEsistenti(i)
            SezioneDegrado.Area_ArmatureEsistenti(i) = Math.PI * SezioneDegrado.Diametro_ArmatureEsistenti(i) * SezioneDegrado.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneDegrado.DefinisciCoordinate()
        SezioneDegrado.Calcola_GeometriaSezione()
        SezioneDegrado.ModificaRiferimento()
        SezioneDegrado.RuotaSezione(0.0)
        ' After the build steps, the outline is overwritten with SezioneOriginaria's coordinates,
        ' X from X and Y from Y0. The loop runs from 0 to NumeroVertici inclusive, so
        ' SezioneOriginaria must already be built with at least that many vertices.
        For i As Integer = 0 To SezioneDegrado.NumeroVertici
            SezioneDegrado.X(i) = SezioneOriginaria.X(i)
            SezioneDegrado.Y(i) = SezioneOriginaria.Y0(i)
        Next
        ' Zeroing the restoration product's fcd and ftd keeps any product strength out of the
        ' degraded section.
        SezioneDegrado.ProdottoRipristino.fcd = 0.0
        SezioneDegrado.ProdottoRipristino.ftd = 0.0
        '-----------------------------------------------------------------------------------------------------
        '   Sezione Degradata_0
        SezioneDegrado_0.InizializzaCome(SezioneBaseInput)
        SezioneDegrado_0.Ripristino1 = 0
        SezioneDegrado_0.Ripristino2 = 0
        SezioneDegrado_0.Ripristino3 = 0
        SezioneDegrado_0.Ripristino4 = 0
        SezioneDegrado_0.Ripristino5 = 0
        SezioneDegrado_0.Ripristino6 = 0
        SezioneDegrado_0.Ripristino7 = 0
        SezioneDegrado_0.Ripristino8 = 0
        SezioneDegrado_0.NumeroArmatureIntegrative = 0
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneDegrado_0.X_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_0.Y_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_0.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_0.Area_ArmatureIntegrative(i) = 0.0
        Next

        For i As Integer = 1 To SezioneDegrado_0.NumeroArmatureEsistenti
            SezioneDegrado_0.Diametro_ArmatureEsistenti(i) = SezioneDegrado_0.DiametroDegradato_ArmatureEsistenti(i)
            SezioneDegrado_0.Area_ArmatureEsistenti(i) = Math.PI * SezioneDegrado_0.Diametro_ArmatureEsistenti(i) * SezioneDegrado_0.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneDegrado_0.Nx = SezioneBaseInput.Nx
        SezioneDegrado_0.Ny = SezioneBaseInput.Ny
        SezioneDegrado_0.DefinisciCoordinate()
        SezioneDegrado_0.Calcola_GeometriaSezione()
        SezioneDegrado_0.ModificaRiferimento()
        SezioneDegrado_0.RuotaSezione(0.0)

        ' After rotation, each existing bar is tested at its rotated position XR, YR. When
        ' InPoly_DEG returns 0, the bar's diameter and area are set to 0. The bar stays in the
        ' count but contributes no steel.
        If SezioneDegrado_0.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneDegrado_0.NumeroArmatureEsistenti
                If SezioneDegrado_0.InPoly_DEG(SezioneDegrado_0.XR_ArmatureEsistenti(i), SezioneDegrado_0.YR_ArmatureEsistenti(i)) = 0 Then
                    SezioneDegrado_0.Diametro_ArmatureEsistenti(i) = 0
                    SezioneDegrado_0.Area_ArmatureEsistenti(i) = 0
                End If
            Next
        End If

        ' The outline is replaced by Originaria_0's X and Y0, so Originaria_0 must have been built
        ' before this point.
        For i As Integer = 0 To SezioneDegrado.NumeroVertici
            SezioneDegrado_0.X(i) = SezioneOriginaria_0.X(i)
            SezioneDegrado_0.Y(i) = SezioneOriginaria_0.Y0(i)
        Next
        SezioneDegrado_0.ProdottoRipristino.fcd = 0.0
        SezioneDegrado_0.ProdottoRipristino.ftd = 0.0
        '-----------------------------------------------------------------------------------------------------
        '   Sezione Degradata_90
        SezioneDegrado_90.InizializzaCome(SezioneBaseInput)
        SezioneDegrado_90.Ripristino1 = 0
        SezioneDegrado_90.Ripristino2 = 0
        SezioneDegrado_90.Ripristino3 = 0
        SezioneDegrado_90.Ripristino4 = 0
        SezioneDegrado_90.Ripristino5 = 0
        SezioneDegrado_90.Ripristino6 = 0
        SezioneDegrado_90.Ripristino7 = 0
        SezioneDegrado_90.Ripristino8 = 0
        SezioneDegrado_90.NumeroArmatureIntegrative = 0
        For i As Integer = 1 To NumeroMassimoArmatureIntegrative
            SezioneDegrado_90.X_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_90.Y_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_90.Diametro_ArmatureIntegrative(i) = 0.0
            SezioneDegrado_90.Area_ArmatureIntegrative(i) = 0.0
        Next

        For i As Integer = 1 To SezioneDegrado_90.NumeroArmatureEsistenti
            SezioneDegrado_90.Diametro_ArmatureEsistenti(i) = SezioneDegrado_90.DiametroDegradato_ArmatureEsistenti(i)
            SezioneDegrado_90.Area_ArmatureEsistenti(i) = Math.PI * SezioneDegrado_90.Diametro_ArmatureEsistenti(i) * SezioneDegrado_90.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneDegrado_90.Nx = SezioneBaseInput.Nx
        SezioneDegrado_90.Ny = SezioneBaseInput.Ny
        SezioneDegrado_90.DefinisciCoordinate()
        SezioneDegrado_90.Calcola_GeometriaSezione()
        SezioneDegrado_90.ModificaRiferimento()
        SezioneDegrado_90.RuotaSezione(90.0)

        If SezioneDegrado_90.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneDegrado_90.NumeroArmatureEsistenti
                If SezioneDegrado_90.InPoly_DEG(SezioneDegrado_90.XR_ArmatureEsistenti(i), SezioneDegrado_90.YR_ArmatureEsistenti(i)) = 0 Then
                    SezioneDegrado_90.Diametro_ArmatureEsistenti(i) = 0
                    SezioneDegrado_90.Area_ArmatureEsistenti(i) = 0
                End If
            Next
        End If

        For i As Integer = 0 To SezioneDegrado.NumeroVertici
            SezioneDegrado_90.X(i) = SezioneOriginaria_90.X(i)
            SezioneDegrado_90.Y(i) = SezioneOriginaria_90.Y0(i)
        Next
        SezioneDegrado_90.ProdottoRipristino.fcd = 0.0
        SezioneDegrado_90.ProdottoRipristino.ftd = 0.0
        '-----------------------------------------------------------------------------------------------------
        '   Sezione di Intervento
        SezioneInterventoInput.CopiaSezione(SezioneIntervento, 0.0)

        ' As in the degraded sections, the existing bars use their degraded diameter, with area
        ' pi*d*d/4.
        For i As Integer = 1 To SezioneIntervento.NumeroArmatureEsistenti
            SezioneIntervento.Diametro_ArmatureEsistenti(i) = SezioneIntervento.DiametroDegradato_ArmatureEsistenti(i)
            SezioneIntervento.Area_ArmatureEsistenti(i) = Math.PI * SezioneIntervento.Diametro_ArmatureEsistenti(i) * SezioneIntervento.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneIntervento.DefinisciCoordinate()
        SezioneIntervento.Calcola_GeometriaSezione()
        SezioneIntervento.ModificaRiferimento()
        SezioneIntervento.RuotaSezione(0.0)
        '-----------------------------------------------------------------------------------------------------
        '   Sezione di Intervento_0
        SezioneInterventoInput.CopiaSezione(SezioneIntervento_0, 0.0)

        For i As Integer = 1 To SezioneIntervento_0.NumeroArmatureEsistenti
            SezioneIntervento_0.Diametro_ArmatureEsistenti(i) = SezioneIntervento_0.DiametroDegradato_ArmatureEsistenti(i)
            SezioneIntervento_0.Area_ArmatureEsistenti(i) = Math.PI * SezioneIntervento_0.Diametro_ArmatureEsistenti(i) * SezioneIntervento_0.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneIntervento_0.DefinisciCoordinate()
        SezioneIntervento_0.Calcola_GeometriaSezione()
        SezioneIntervento_0.ModificaRiferimento()
        SezioneIntervento_0.RuotaSezione(0.0)

        ' Bars are tested with InPoly rather than InPoly_DEG. Those it returns 0 for are zeroed in
        ' diameter and area but kept in the count.
        If SezioneIntervento_0.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneIntervento_0.NumeroArmatureEsistenti
                If SezioneIntervento_0.InPoly(SezioneIntervento_0.XR_ArmatureEsistenti(i), SezioneIntervento_0.YR_ArmatureEsistenti(i)) = 0 Then
                    SezioneIntervento_0.Diametro_ArmatureEsistenti(i) = 0
                    SezioneIntervento_0.Area_ArmatureEsistenti(i) = 0
                End If
            Next
        End If
        '-----------------------------------------------------------------------------------------------------
        '   Sezione di Intervento_90
        SezioneInterventoInput.CopiaSezione(SezioneIntervento_90, 90.0)

        For i As Integer = 1 To SezioneIntervento_90.NumeroArmatureEsistenti
            SezioneIntervento_90.Diametro_ArmatureEsistenti(i) = SezioneIntervento_90.DiametroDegradato_ArmatureEsistenti(i)
            SezioneIntervento_90.Area_ArmatureEsistenti(i) = Math.PI * SezioneIntervento_90.Diametro_ArmatureEsistenti(i) * SezioneIntervento_90.Diametro_ArmatureEsistenti(i) / 4.0
        Next

        SezioneIntervento_90.DefinisciCoordinate()
        SezioneIntervento_90.Calcola_GeometriaSezione()
        SezioneIntervento_90.ModificaRiferimento()
        SezioneIntervento_90.RuotaSezione(90.0)

        If SezioneIntervento_90.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneIntervento_90.NumeroArmatureEsistenti
                If SezioneIntervento_90.InPoly(SezioneIntervento_90.XR_ArmatureEsistenti(i), SezioneIntervento_90.YR_ArmatureEsistenti(i)) = 0 Then
                    SezioneIntervento_90.Diametro_ArmatureEsistenti(i) = 0
                    SezioneIntervento_90.Area_ArmatureEsistenti(i) = 0
                End If
            Next
        End If
        ' These lines run only when every section above was built without an exception.
        Cursor.Current = Cursors.Default
        MsgBox("Geometria elaborata correttamente", MsgBoxStyle.Information, "Elaborazione")
        DominiDiResistenzaToolStripMenuItem.Enabled = True
        SezioneToolStripMenuItem.Enabled = True
        ' The report items are disabled until the domains are recomputed, so a report cannot be
        ' produced from domains that belong to the previous geometry.
        RelazioneWORDToolStripMenuItem.Enabled = False
        RelazioneExcelToolStripMenuItem.Enabled = False
        VociDiCapitolatoToolStripMenuItem.Enabled = True

    End Sub

    ''' <summary>
    ''' Uses only the six sections suffixed _0 and _90. SezioneOriginaria, SezioneDegrado and
    ''' SezioneIntervento are not passed to CalcolaDominioRetto here. This item is enabled only
    ''' after the geometry handler has run.
    ''' </summary>
    Private Sub DominiDiResistenzaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DominiDiResistenzaToolStripMenuItem.Click


        Cursor.Current = Cursors.WaitCursor

        ' Each call pairs a section with its own domain object. Keeping the pairing matters,
        ' because the checks and report forms read these domain objects.
        CalcolaDominioRetto(SezioneOriginaria_0, DominioOriginaria_X_0)
        CalcolaDominioRetto(SezioneOriginaria_90, DominioOriginaria_X_90)
        CalcolaDominioRetto(SezioneDegrado_0, DominioDegrado_X_0)
        CalcolaDominioRetto(SezioneDegrado_90, DominioDegrado_X_90)
        CalcolaDominioRetto(SezioneIntervento_0, DominioIntervento_X_0)
        CalcolaDominioRetto(SezioneIntervento_90, DominioIntervento_X_90)

        ' The checks run after all six domains are filled, so they can use any of them.
        Verifiche_MN()

        Cursor.Current = Cursors.Default

        MsgBox("Elaborazione dei domini completata", MsgBoxStyle.Information, "Domini di interazione M-N")

        ' The report and diagram items become available only once both the domains and the checks
        ' are complete.
        RelazioneWORDToolStripMenuItem.Enabled = True
        RelazioneExcelToolStripMenuItem.Enabled = True
        DiagrammiMomentoCurvaturaToolStripMenuItem1.Enabled = True
        DominiMNToolStripMenuItem.Enabled = True


    End Sub

    Private Sub DominiMNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DominiMNToolStripMenuItem.Click

        ' ShowDialog blocks this form until the domain viewer closes.
        frmDominiMN.ShowDialog()

    End Sub

    Private Sub DiagrammiMomentoCurvaturaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiagrammiMomentoCurvaturaToolStripMenuItem.Click

        frmMomentoCurvatura.ShowDialog()

    End Sub

    Private Sub RelazioneExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneExcelToolStripMenuItem.Click

        frmEsportaExcel.ShowDialog()

    End Sub

    Private Sub SollecitazioniNMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SollecitazioniNMToolStripMenuItem.Click

        ' Show is modeless, unlike the other dialogs here, so the main form stays usable while the
        ' load form is open.
        frmSollecitazioni.Show()

    End Sub

    Private Sub VociDiCapitolatoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VociDiCapitolatoToolStripMenuItem.Click

        frmVociCapitolato.ShowDialog()

    End Sub

    Private Sub DegradoArmatureToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DegradoArmatureToolStripMenuItem.Click

        frmDegradoArmature.ShowDialog()

    End Sub

    ''' <summary>
    ''' The main form is disabled before a modeless Show, which blocks input much like a modal
    ''' dialog. Nothing in this handler enables it again.
    ''' </summary>
    Private Sub MnuCalcestruzzo_Click(sender As Object, e As EventArgs) Handles MnuCalcestruzzo.Click
        Me.Enabled = False
        frmCalcestruzzo.Show()
    End Sub

    ''' <summary>
    ''' The same lock-then-show pattern, applied to the existing-steel editor.
    ''' </summary>
    Private Sub MnuAcciaioEsistente_Click(sender As Object, e As EventArgs) Handles MnuAcciaioEsistente.Click
        Me.Enabled = False
        frmAcciaio.Show()
    End Sub

    ''' <summary>
    ''' The same lock-then-show pattern, applied to the restoration-technology editor.
    ''' </summary>
    Private Sub MnuProdotto_Click(sender As Object, e As EventArgs) Handles MnuProdotto.Click
        Me.Enabled = False
        frmTecnologieRipristino.Show()

    End Sub

End Class
