''' <summary>
''' Builds moment-curvature diagrams for a section under an axial force Nsd typed by the user, for
''' each chosen pairing of bending direction (rdb1 uses the _X_0 data, rdb2 the _X_90 data) and
''' section state (Originaria, Degrado, Intervento). For each selected case, btnCalcola_Click
''' interpolates the ultimate curvature and moment at Nsd from the matching Dominio table. It then
''' splits that curvature into N_Chi steps and asks Curvatura for the moment at each step, storing
''' converged points in the matching MomentoCurvatura structure with the ultimate point last.
''' Curvatura finds, by stepping and then bisection, the centroid strain that brings the section's
''' axial force to Nsd at a fixed curvature, and accepts it only when both edge strains stay within
''' the section's limits. The Load handler clears the inputs and disables the Degrado and Intervento
''' options when their section data show no change, while the KeyPress handler limits typing in the
''' Nsd box.
''' </summary>
Public Class frmCalcolaMomentoCurvatura


    ''' <summary>
    ''' Runs up to six identical blocks, one per checked radio/checkbox pair, after validating Nsd.
    ''' Each block writes only its own ultimate values and its own MomentoCurvatura arrays, so
    ''' diagrams for unchecked cases keep whatever they held before this click.
    ''' </summary>
    Private Sub btnCalcola_Click(sender As Object, e As EventArgs) Handles btnCalcola.Click

        Cursor.Current = Cursors.WaitCursor

        ' Curvatura fills EpsilonG and both edge strains on every success, but this handler uses
        ' only MomentoCalcolato and Risposta.
        Dim EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, PassoChi As Double
        Dim Risposta As Boolean
        ' These hold the bracketing domain segment and are declared once, so every block below
        ' reuses and overwrites the same variables.
        Dim N1, N2, Chi1, Chi2, M1, M2 As Double

        Try
            ' Nsd is assigned here rather than declared locally, so the rounded value stays
            ' visible beyond this handler. Pasted text bypasses the KeyPress filter, so CDbl can
            ' still throw on empty or non-numeric input, which the Catch turns into a message and
            ' an empty box.
            Nsd = Math.Round(CDbl(txtNSD.Text), 2)
        Catch ex As Exception
            MsgBox("Sforzo normale di progetto non valido")
            txtNSD.Text = ""
            Exit Sub
        End Try

        ' Negative forces are refused and zero passes.
        If Nsd < 0 Then
            MsgBox("Sforzo normale di progetto non valido")
            txtNSD.Text = ""
            Exit Sub
        End If

        ' rdb1 selects the _X_0 domain and section. An Nsd above the domain's Nmax cannot be
        ' bracketed by any domain point, so the diagram count and both ultimate values are zeroed
        ' instead of computed.
        If rdb1.Checked = True And chkOriginaria.Checked = True Then

            If Nsd > DominioOriginaria_X_0.Nmax Then
                MomentoCurvaturaOriginaria_X_0.Elementi = 0
                ORI_X0_ChiUlt = 0
                ORI_X0_M_Ult = 0
            Else

                ' Only the first Elementi/2 - 1 segments are scanned, for example j = 1 to 49 for
                ' 100 points. The loop never stops early, so the segment kept is the one starting
                ' at the last j whose N(j) is below Nsd, paired with point j+1.
                Try
                    For j = 1 To DominioOriginaria_X_0.Elementi / 2 - 1
                        If DominioOriginaria_X_0.N(j) < Nsd Then
                            N1 = DominioOriginaria_X_0.N(j)
                            N2 = DominioOriginaria_X_0.N(j + 1)


                            M1 = DominioOriginaria_X_0.M(j)
                            M2 = DominioOriginaria_X_0.M(j + 1)

                            Chi1 = DominioOriginaria_X_0.Curvatura(j)
                            Chi2 = DominioOriginaria_X_0.Curvatura(j + 1)


                        End If
                    Next

                    ' Linear interpolation on N: with N1=100, N2=200, Chi1=0.00002, Chi2=0.00001
                    ' and Nsd=150, the ultimate curvature is 0.000015. The moment follows the same
                    ' rule, curvature keeps 9 decimals and moment keeps 2.
                    ORI_X0_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    ORI_X0_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    ORI_X0_ChiUlt = 0
                    ORI_X0_M_Ult = 0
                End Try

                ' The count is reset and every slot up to NumeroMassimoPuntiMomentoCurvatura is
                ' cleared, so no point from an earlier run survives beyond the new count.
                MomentoCurvaturaOriginaria_X_0.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaOriginaria_X_0.Curvatura(IPunti) = 0
                    MomentoCurvaturaOriginaria_X_0.M(IPunti) = 0
                Next

                ' Splits the ultimate curvature into N_Chi equal steps rounded to 8 decimals:
                ' ChiUlt=0.00004 with N_Chi=20 gives 0.000002. A step that rounds to zero skips
                ' the whole diagram and leaves Elementi at 0.
                PassoChi = Math.Round(ORI_X0_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    ' Only steps 1 to N_Chi-1 are solved, and the final step is replaced by the
                    ' interpolated ultimate point after the loop. Points are appended only when
                    ' Curvatura converges, so Elementi can fall short of N_Chi and the stored
                    ' curvatures may skip steps.
                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneOriginaria_0, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaOriginaria_X_0.Elementi += 1
                            MomentoCurvaturaOriginaria_X_0.Curvatura(MomentoCurvaturaOriginaria_X_0.Elementi) = PassoChi * IChi
                            MomentoCurvaturaOriginaria_X_0.M(MomentoCurvaturaOriginaria_X_0.Elementi) = MomentoCalcolato
                        End If

                    Next

                    ' The ultimate point is added unconditionally once the step is non-zero, so a
                    ' built diagram always ends at (ChiUlt, M_Ult), even when every intermediate
                    ' call failed.
                    MomentoCurvaturaOriginaria_X_0.Elementi += 1
                    MomentoCurvaturaOriginaria_X_0.Curvatura(MomentoCurvaturaOriginaria_X_0.Elementi) = ORI_X0_ChiUlt
                    MomentoCurvaturaOriginaria_X_0.M(MomentoCurvaturaOriginaria_X_0.Elementi) = ORI_X0_M_Ult

                End If

            End If
        End If

        ' Same steps as the block above, using the Degrado domain, SezioneDegrado_0 and the DEG_X0
        ' results.
        If rdb1.Checked = True And ChkDegrado.Checked = True Then

            If Nsd > DominioDegrado_X_0.Nmax Then
                MomentoCurvaturaDegrado_X_0.Elementi = 0
                DEG_X0_ChiUlt = 0
                DEG_X0_M_Ult = 0
            Else

                Try
                    For j = 1 To DominioDegrado_X_0.Elementi / 2 - 1
                        If DominioDegrado_X_0.N(j) < Nsd Then
                            N1 = DominioDegrado_X_0.N(j)
                            N2 = DominioDegrado_X_0.N(j + 1)

                            M1 = DominioDegrado_X_0.M(j)
                            M2 = DominioDegrado_X_0.M(j + 1)

                            Chi1 = DominioDegrado_X_0.Curvatura(j)
                            Chi2 = DominioDegrado_X_0.Curvatura(j + 1)

                        End If
                    Next


                    DEG_X0_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    DEG_X0_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    DEG_X0_ChiUlt = 0
                    DEG_X0_M_Ult = 0
                End Try

                MomentoCurvaturaDegrado_X_0.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaDegrado_X_0.Curvatura(IPunti) = 0
                    MomentoCurvaturaDegrado_X_0.M(IPunti) = 0
                Next

                PassoChi = Math.Round(DEG_X0_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneDegrado_0, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaDegrado_X_0.Elementi += 1
                            MomentoCurvaturaDegrado_X_0.Curvatura(MomentoCurvaturaDegrado_X_0.Elementi) = PassoChi * IChi
                            MomentoCurvaturaDegrado_X_0.M(MomentoCurvaturaDegrado_X_0.Elementi) = MomentoCalcolato
                        End If

                    Next

                    MomentoCurvaturaDegrado_X_0.Elementi += 1
                    MomentoCurvaturaDegrado_X_0.Curvatura(MomentoCurvaturaDegrado_X_0.Elementi) = DEG_X0_ChiUlt
                    MomentoCurvaturaDegrado_X_0.M(MomentoCurvaturaDegrado_X_0.Elementi) = DEG_X0_M_Ult

                End If

            End If
        End If

        ' Same steps again for the Intervento state, using SezioneIntervento_0 and the INT_X0
        ' results.
        If rdb1.Checked = True And chkIntervento.Checked = True Then

            If Nsd > DominioIntervento_X_0.Nmax Then
                MomentoCurvaturaIntervento_X_0.Elementi = 0
                INT_X0_ChiUlt = 0
                INT_X0_M_Ult = 0
            Else

                Try
                    For j = 1 To DominioIntervento_X_0.Elementi / 2 - 1
                        If DominioIntervento_X_0.N(j) < Nsd Then
                            N1 = DominioIntervento_X_0.N(j)
                            N2 = DominioIntervento_X_0.N(j + 1)

                            M1 = DominioIntervento_X_0.M(j)
                            M2 = DominioIntervento_X_0.M(j + 1)

                            Chi1 = DominioIntervento_X_0.Curvatura(j)
                            Chi2 = DominioIntervento_X_0.Curvatura(j + 1)

                        End If
                    Next


                    INT_X0_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    INT_X0_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    INT_X0_ChiUlt = 0
                    INT_X0_M_Ult = 0
                End Try

                MomentoCurvaturaIntervento_X_0.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaIntervento_X_0.Curvatura(IPunti) = 0
                    MomentoCurvaturaIntervento_X_0.M(IPunti) = 0
                Next

                PassoChi = Math.Round(INT_X0_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneIntervento_0, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaIntervento_X_0.Elementi += 1
                            MomentoCurvaturaIntervento_X_0.Curvatura(MomentoCurvaturaIntervento_X_0.Elementi) = PassoChi * IChi
                            MomentoCurvaturaIntervento_X_0.M(MomentoCurvaturaIntervento_X_0.Elementi) = MomentoCalcolato
                        End If

                    Next

                    MomentoCurvaturaIntervento_X_0.Elementi += 1
                    MomentoCurvaturaIntervento_X_0.Curvatura(MomentoCurvaturaIntervento_X_0.Elementi) = INT_X0_ChiUlt
                    MomentoCurvaturaIntervento_X_0.M(MomentoCurvaturaIntervento_X_0.Elementi) = INT_X0_M_Ult

                End If

            End If
        End If

        ' rdb2 switches this and the two blocks below to the _X_90 domains, sections and result
        ' variables. The interpolation and stepping are unchanged from the first block.
        If rdb2.Checked = True And chkOriginaria.Checked = True Then

            If Nsd > DominioOriginaria_X_90.Nmax Then
                MomentoCurvaturaOriginaria_X_90.Elementi = 0
                ORI_X90_ChiUlt = 0
                ORI_X90_M_Ult = 0
            Else

                Try
                    For j = 1 To DominioOriginaria_X_90.Elementi / 2 - 1
                        If DominioOriginaria_X_90.N(j) < Nsd Then
                            N1 = DominioOriginaria_X_90.N(j)
                            N2 = DominioOriginaria_X_90.N(j + 1)

                            M1 = DominioOriginaria_X_90.M(j)
                            M2 = DominioOriginaria_X_90.M(j + 1)

                            Chi1 = DominioOriginaria_X_90.Curvatura(j)
                            Chi2 = DominioOriginaria_X_90.Curvatura(j + 1)

                        End If
                    Next


                    ORI_X90_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    ORI_X90_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    ORI_X90_ChiUlt = 0
                    ORI_X90_M_Ult = 0
                End Try

                MomentoCurvaturaOriginaria_X_90.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaOriginaria_X_90.Curvatura(IPunti) = 0
                    MomentoCurvaturaOriginaria_X_90.M(IPunti) = 0
                Next

                PassoChi = Math.Round(ORI_X90_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneOriginaria_90, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaOriginaria_X_90.Elementi += 1
                            MomentoCurvaturaOriginaria_X_90.Curvatura(MomentoCurvaturaOriginaria_X_90.Elementi) = PassoChi * IChi
                            MomentoCurvaturaOriginaria_X_90.M(MomentoCurvaturaOriginaria_X_90.Elementi) = MomentoCalcolato
                        End If
                    Next

                    MomentoCurvaturaOriginaria_X_90.Elementi += 1
                    MomentoCurvaturaOriginaria_X_90.Curvatura(MomentoCurvaturaOriginaria_X_90.Elementi) = ORI_X90_ChiUlt
                    MomentoCurvaturaOriginaria_X_90.M(MomentoCurvaturaOriginaria_X_90.Elementi) = ORI_X90_M_Ult

                End If

            End If
        End If

        ' Degrado state with the _X_90 data, filling DEG_X90 results and
        ' MomentoCurvaturaDegrado_X_90.
        If rdb2.Checked = True And ChkDegrado.Checked = True Then

            If Nsd > DominioDegrado_X_90.Nmax Then
                MomentoCurvaturaDegrado_X_90.Elementi = 0
                DEG_X90_ChiUlt = 0
                DEG_X90_M_Ult = 0
            Else

                Try
                    For j = 1 To DominioDegrado_X_90.Elementi / 2 - 1
                        If DominioDegrado_X_90.N(j) < Nsd Then
                            N1 = DominioDegrado_X_90.N(j)
                            N2 = DominioDegrado_X_90.N(j + 1)

                            M1 = DominioDegrado_X_90.M(j)
                            M2 = DominioDegrado_X_90.M(j + 1)

                            Chi1 = DominioDegrado_X_90.Curvatura(j)
                            Chi2 = DominioDegrado_X_90.Curvatura(j + 1)

                        End If
                    Next


                    DEG_X90_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    DEG_X90_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    DEG_X90_ChiUlt = 0
                    DEG_X90_M_Ult = 0
                End Try

                MomentoCurvaturaDegrado_X_90.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaDegrado_X_90.Curvatura(IPunti) = 0
                    MomentoCurvaturaDegrado_X_90.M(IPunti) = 0
                Next

                PassoChi = Math.Round(DEG_X90_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneDegrado_90, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaDegrado_X_90.Elementi += 1
                            MomentoCurvaturaDegrado_X_90.Curvatura(MomentoCurvaturaDegrado_X_90.Elementi) = PassoChi * IChi
                            MomentoCurvaturaDegrado_X_90.M(MomentoCurvaturaDegrado_X_90.Elementi) = MomentoCalcolato
                        End If

                    Next

                    MomentoCurvaturaDegrado_X_90.Elementi += 1
                    MomentoCurvaturaDegrado_X_90.Curvatura(MomentoCurvaturaDegrado_X_90.Elementi) = DEG_X90_ChiUlt
                    MomentoCurvaturaDegrado_X_90.M(MomentoCurvaturaDegrado_X_90.Elementi) = DEG_X90_M_Ult

                End If

            End If
        End If

        ' Intervento state with the _X_90 data, filling INT_X90 results and
        ' MomentoCurvaturaIntervento_X_90.
        If rdb2.Checked = True And chkIntervento.Checked = True Then

            If Nsd > DominioIntervento_X_90.Nmax Then
                MomentoCurvaturaIntervento_X_90.Elementi = 0
                INT_X90_ChiUlt = 0
                INT_X90_M_Ult = 0
            Else

                Try
                    For j = 1 To DominioIntervento_X_90.Elementi / 2 - 1
                        If DominioIntervento_X_90.N(j) < Nsd Then
                            N1 = DominioIntervento_X_90.N(j)
                            N2 = DominioIntervento_X_90.N(j + 1)

                            M1 = DominioIntervento_X_90.M(j)
                            M2 = DominioIntervento_X_90.M(j + 1)

                            Chi1 = DominioIntervento_X_90.Curvatura(j)
                            Chi2 = DominioIntervento_X_90.Curvatura(j + 1)

                        End If
                    Next

                    INT_X90_ChiUlt = Math.Round(Chi1 + (Chi2 - Chi1) / (N2 - N1) * (Nsd - N1), 9)
                    INT_X90_M_Ult = Math.Round(M1 + (M2 - M1) / (N2 - N1) * (Nsd - N1), 2)

                Catch ex As Exception
                    INT_X90_ChiUlt = 0
                    INT_X90_M_Ult = 0
                End Try

                MomentoCurvaturaIntervento_X_90.Elementi = 0

                For IPunti = 1 To NumeroMassimoPuntiMomentoCurvatura
                    MomentoCurvaturaIntervento_X_90.Curvatura(IPunti) = 0
                    MomentoCurvaturaIntervento_X_90.M(IPunti) = 0
                Next

                PassoChi = Math.Round(INT_X90_ChiUlt / N_Chi, 8)

                If PassoChi <> 0 Then

                    For IChi = 1 To N_Chi - 1
                        Call Curvatura(SezioneIntervento_90, Nsd, PassoChi * IChi, EpsilonG, EpsilonInferiore, EpsilonSuperiore, MomentoCalcolato, Risposta)

                        If Risposta = True Then
                            MomentoCurvaturaIntervento_X_90.Elementi += 1
                            MomentoCurvaturaIntervento_X_90.Curvatura(MomentoCurvaturaIntervento_X_90.Elementi) = PassoChi * IChi
                            MomentoCurvaturaIntervento_X_90.M(MomentoCurvaturaIntervento_X_90.Elementi) = MomentoCalcolato
                        End If

                    Next

                    MomentoCurvaturaIntervento_X_90.Elementi += 1
                    MomentoCurvaturaIntervento_X_90.Curvatura(MomentoCurvaturaIntervento_X_90.Elementi) = INT_X90_ChiUlt
                    MomentoCurvaturaIntervento_X_90.M(MomentoCurvaturaIntervento_X_90.Elementi) = INT_X90_M_Ult

                End If

            End If
        End If

        ' Each block traps its own interpolation errors, so this point is reached and the
        ' completion message shown even when some selected diagrams came out empty.
        Cursor.Current = Cursors.Default

        MsgBox("Elaborazione dei diagrammi completata", MsgBoxStyle.Information, "Diagrammi Momento-Curvatura")

        ' The main form's diagram menu is enabled only after a completed run, and this form closes
        ' instead of staying open for another calculation.
        frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem.Enabled = True

        Me.Close()

    End Sub

    ''' <summary>
    ''' Holds curvature Chi about X fixed, with ChiY always 0, and searches for the centroid strain
    ''' whose axial force is within ToleranzaN of Nsd. It starts at strain 0, steps by
    ''' IncrementoEpsilon until the force crosses Nsd, then bisects the bracket. Every return sets
    ''' Risposta: True after writing the strain, both edge strains and the moment, or False when a
    ''' counter passes MAXITERAZIONI, in which case the ByRef outputs are left untouched.
    ''' </summary>
    Private Sub Curvatura(ByVal Sez As Sezione, ByVal Nsd As Double, ByVal Chi As Double, ByRef P_Eps As Double, ByRef P_EpsI As Double, ByRef P_EpsS As Double, ByRef P_M As Double, ByRef Risposta As Boolean)
        '----------------------------------------------------------------------------------------------------------------
        Dim Sollecitazione1 As New Sollecitazione
        Dim Sollecitazione2 As New Sollecitazione
        Dim Sollecitazione3 As New Sollecitazione
        Dim Sollecitazione4 As New Sollecitazione

        Dim ToleranzaN, IncrementoEpsilon, ValoreN1, ValoreM1, ValoreN2, ValoreM2, ValoreN3, ValoreM3 As Double
        Dim Deformata1 As New Deformata


        ' A force is accepted within 3 of Nsd in the scaled units below, and each search step
        ' moves the strain by 0.00001.
        ToleranzaN = 3
        IncrementoEpsilon = 1 / 100000

        Dim Epsilon1, Epsilon2, Epsilon3, EpsilonS, EpsilonI As Double

        Dim Iterazione1 As Integer = 0
        Dim Iterazione2 As Integer = 0
        Dim Iterazione3 As Integer = 0
        ' One cap is shared by three counters. Every check tests all three, though each phase only
        ' advances its own.
        Dim MAXITERAZIONI As Integer = 1000

        Deformata1.ChiY = 0

        Epsilon1 = 0.0#
        Deformata1.EpsilonG = Epsilon1
        Deformata1.ChiX = Chi
        Deformata1.ChiY = 0

        ' Force and moment are always the sums of the four results from Calcola_Sollecitazione,
        ' scaled by 1000 and 1000^2. These scaled values are compared with Nsd and returned as the
        ' diagram moment.
        Sez.Calcola_Sollecitazione(Deformata1, Sollecitazione1, Sollecitazione2, Sollecitazione3, Sollecitazione4)

        ValoreN1 = (Sollecitazione1.N + Sollecitazione2.N + Sollecitazione3.N + Sollecitazione4.N) / 1000
        ValoreM1 = (Sollecitazione1.MX + Sollecitazione2.MX + Sollecitazione3.MX + Sollecitazione4.MX) / 1000 ^ 2


        ' Only the first branch can bring control back here, because the Else branch ends in a
        ' bisection loop that leaves only through Exit Sub.
        Do

            Iterazione1 = Iterazione1 + 1

            If Iterazione1 > MAXITERAZIONI Or Iterazione2 > MAXITERAZIONI Or Iterazione3 > MAXITERAZIONI Then
                Risposta = False
                Exit Sub
            End If

            'SO CHE ESISTE SOLUZIONE

            If Math.Abs(ValoreN1 - Nsd) < ToleranzaN Then

                ' Edge strains follow a linear profile. With EpsilonG=0.0005, Chi=0.00001,
                ' AltezzaR=500 and YGR=250, the top strain is 0.0005+250*0.00001=0.003 and the
                ' bottom strain is 0.0005-0.0025=-0.002.
                EpsilonS = Deformata1.EpsilonG + (Sez.AltezzaR - Sez.YGR) * Deformata1.ChiX
                EpsilonI = Deformata1.EpsilonG - Sez.YGR * Deformata1.ChiX

                ' If the force matches but a strain breaks its limit, nothing changes. The outer
                ' loop then repeats this same test until Iterazione1 passes MAXITERAZIONI and
                ' returns False.
                If EpsilonS <= Sez.ecu_limite_Compressione And EpsilonI >= Sez.etU_Limite Then

                    P_Eps = Epsilon1

                    P_EpsI = EpsilonI
                    P_EpsS = EpsilonS

                    P_M = ValoreM1

                    Risposta = True

                    Exit Sub

                End If

            Else

                '************************************************************************************************************

                'IPOTESI EPSILON2=EPSILON1+INCREMENTO

                If ValoreN1 < Nsd Then Epsilon2 = Epsilon1 + IncrementoEpsilon
                ' The first trial moves one increment up when N1 is below Nsd and down when above,
                ' as if N grows with the strain. Epsilon1 stays as the fixed end of the later
                ' bracket.
                If ValoreN1 > Nsd Then Epsilon2 = Epsilon1 - IncrementoEpsilon

                Deformata1.EpsilonG = Epsilon2
                Deformata1.ChiX = Chi
                Deformata1.ChiY = 0

                Sez.Calcola_Sollecitazione(Deformata1, Sollecitazione1, Sollecitazione2, Sollecitazione3, Sollecitazione4)


                ValoreN2 = (Sollecitazione1.N + Sollecitazione2.N + Sollecitazione3.N + Sollecitazione4.N) / 1000
                ValoreM2 = (Sollecitazione1.MX + Sollecitazione2.MX + Sollecitazione3.MX + Sollecitazione4.MX) / 1000 ^ 2

                ' The single-step trial can already satisfy the tolerance, which ends the search
                ' before any walking or bisection.
                If Math.Abs(ValoreN2 - Nsd) < ToleranzaN Then

                    EpsilonS = Deformata1.EpsilonG + (Sez.AltezzaR - Sez.YGR) * Deformata1.ChiX
                    EpsilonI = Deformata1.EpsilonG - Sez.YGR * Deformata1.ChiX

                    If EpsilonS <= Sez.ecu_limite_Compressione And EpsilonI >= Sez.etU_Limite Then


                        P_Eps = Epsilon2

                        P_EpsI = EpsilonI
                        P_EpsS = EpsilonS

                        P_M = ValoreM2

                        Risposta = True

                        Exit Sub

                    End If
                End If

                ' While both forces sit on the same side of Nsd, the target is not bracketed, so
                ' Epsilon2 keeps walking one increment at a time. With N1=80 and Nsd=150, Epsilon2
                ' goes 0.00001, 0.00002 and so on until N2 reaches or passes 150.
                Do While (ValoreN1 < Nsd And ValoreN2 < Nsd) Or (ValoreN1 > Nsd And ValoreN2 > Nsd)


                    Iterazione2 = Iterazione2 + 1
                    If Iterazione1 > MAXITERAZIONI Or Iterazione2 > MAXITERAZIONI Or Iterazione3 > MAXITERAZIONI Then
                        Risposta = False
                        Exit Sub
                    End If

                    If Math.Abs(ValoreN2 - Nsd) < ToleranzaN Then

                        EpsilonS = Deformata1.EpsilonG + (Sez.AltezzaR - Sez.YGR) * Deformata1.ChiX
                        EpsilonI = Deformata1.EpsilonG - Sez.YGR * Deformata1.ChiX

                        ' When N2 meets the tolerance but breaks a strain limit, Epsilon2 is not
                        ' advanced, so the loop repeats unchanged until Iterazione2 passes
                        ' MAXITERAZIONI.
                        If EpsilonS <= Sez.ecu_limite_Compressione And EpsilonI >= Sez.etU_Limite Then


                            P_Eps = Epsilon2

                            P_EpsI = EpsilonI
                            P_EpsS = EpsilonS

                            P_M = ValoreM2

                            Risposta = True

                            Exit Sub

                        End If

                    Else


                        'IPOTESI n+1

                        If ValoreN1 < Nsd Then Epsilon2 = Epsilon2 + IncrementoEpsilon
                        ' The direction comes from N1's side of Nsd, which never changes during
                        ' the walk, so every step goes the same way.
                        If ValoreN1 > Nsd Then Epsilon2 = Epsilon2 - IncrementoEpsilon

                        Deformata1.EpsilonG = Epsilon2
                        Deformata1.ChiX = Chi
                        Deformata1.ChiY = 0

                        Sez.Calcola_Sollecitazione(Deformata1, Sollecitazione1, Sollecitazione2, Sollecitazione3, Sollecitazione4)

                        ValoreN2 = (Sollecitazione1.N + Sollecitazione2.N + Sollecitazione3.N + Sollecitazione4.N) / 1000
                        ValoreM2 = (Sollecitazione1.MX + Sollecitazione2.MX + Sollecitazione3.MX + Sollecitazione4.MX) / 1000 ^ 2


                        If Math.Abs(ValoreN2 - Nsd) < ToleranzaN Then

                            EpsilonS = Deformata1.EpsilonG + (Sez.AltezzaR - Sez.YGR) * Deformata1.ChiX
                            EpsilonI = Deformata1.EpsilonG - Sez.YGR * Deformata1.ChiX

                            If EpsilonS <= Sez.ecu_limite_Compressione And EpsilonI >= Sez.etU_Limite Then


                                P_Eps = Epsilon2

                                P_EpsI = EpsilonI
                                P_EpsS = EpsilonS

                                P_M = ValoreM2

                                Risposta = True

                                Exit Sub

                            End If

                        End If

                    End If
                Loop


                ' Epsilon1 and Epsilon2 now lie on opposite sides of Nsd, and each pass halves the
                ' bracket: 0 and 0.00003 give a first midpoint of 0.000015. The loop has no exit
                ' condition of its own.
                Do

                    Iterazione3 = Iterazione3 + 1
                    If Iterazione1 > MAXITERAZIONI Or Iterazione2 > MAXITERAZIONI Or Iterazione3 > MAXITERAZIONI Then
                        Risposta = False
                        Exit Sub
                    End If

                    Epsilon3 = (Epsilon1 + Epsilon2) / 2

                    Deformata1.EpsilonG = Epsilon3
                    Deformata1.ChiX = Chi
                    Deformata1.ChiY = 0

                    Sez.Calcola_Sollecitazione(Deformata1, Sollecitazione1, Sollecitazione2, Sollecitazione3, Sollecitazione4)

                    ValoreN3 = (Sollecitazione1.N + Sollecitazione2.N + Sollecitazione3.N + Sollecitazione4.N) / 1000
                    ValoreM3 = (Sollecitazione1.MX + Sollecitazione2.MX + Sollecitazione3.MX + Sollecitazione4.MX) / 1000 ^ 2

                    ' A midpoint that meets the tolerance but breaks a strain limit moves neither
                    ' end. The same midpoint is then recomputed until Iterazione3 passes
                    ' MAXITERAZIONI.
                    If Math.Abs(ValoreN3 - Nsd) < ToleranzaN Then

                        EpsilonS = Deformata1.EpsilonG + (Sez.AltezzaR - Sez.YGR) * Deformata1.ChiX
                        EpsilonI = Deformata1.EpsilonG - Sez.YGR * Deformata1.ChiX

                        If EpsilonS <= Sez.ecu_limite_Compressione And EpsilonI >= Sez.etU_Limite Then


                            P_Eps = Epsilon3

                            P_EpsI = EpsilonI
                            P_EpsS = EpsilonS

                            P_M = ValoreM3

                            Risposta = True

                            Exit Sub

                        End If

                    ElseIf (ValoreN3 < Nsd) = (ValoreN1 < Nsd) Then
                        ' The midpoint replaces the end on its own side of Nsd: Epsilon1 is
                        ' the side of ValoreN1, also when the stepping went down from above.

                        Epsilon1 = Epsilon3

                    Else

                        ' ValoreN1 is never recomputed when Epsilon1 moves. This is enough because
                        ' only its side of Nsd is tested, and the new Epsilon1 lies on that same
                        ' side.
                        Epsilon2 = Epsilon3

                    End If

                Loop

            End If

        Loop


    End Sub


    ''' <summary>
    ''' Clears the direction, the state choices and Nsd, so each run starts from a fresh selection.
    ''' It then disables the state options whose section data match the unchanged case.
    ''' </summary>
    Private Sub frmCalcolaMomentoCurvatura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        rdb1.Checked = False
        rdb2.Checked = False
        chkOriginaria.Checked = False
        ChkDegrado.Checked = False
        chkIntervento.Checked = False

        txtNSD.Text = ""

        'Verifico se intervento = originaria

        Dim ArmatureDegradate As Boolean = False

        ' ArmatureDegradate becomes True when any existing bar has a degraded diameter in
        ' SezioneIntervento that differs from its diameter in SezioneBaseInput.
        If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then
            For i = 1 To SezioneBaseInput.NumeroArmatureEsistenti
                If SezioneIntervento.DiametroDegradato_ArmatureEsistenti(i) <> SezioneBaseInput.Diametro_ArmatureEsistenti(i) Then ArmatureDegradate = True
            Next
        End If


        'DEGRADO
        ChkDegrado.Enabled = True

        ' Degrado stays available if any of the eight Degrado values is non-zero or a bar diameter
        ' changed. It is disabled only when all eight are zero and ArmatureDegradate is False.
        If SezioneDegrado.Degrado1 = 0 And SezioneDegrado.Degrado2 = 0 And SezioneDegrado.Degrado3 = 0 And SezioneDegrado.Degrado4 = 0 And
                SezioneDegrado.Degrado5 = 0 And SezioneDegrado.Degrado6 = 0 And SezioneDegrado.Degrado7 = 0 And SezioneDegrado.Degrado8 = 0 Then
            If ArmatureDegradate = False Then ChkDegrado.Enabled = False
        End If

        'INTERVENTO
        chkIntervento.Enabled = True

        ' Intervento is disabled only when all eight Ripristino values are zero. Unlike Degrado,
        ' changed bar diameters do not keep it enabled.
        If SezioneIntervento.Ripristino1 = 0 And SezioneIntervento.Ripristino2 = 0 And SezioneIntervento.Ripristino3 = 0 And SezioneIntervento.Ripristino4 = 0 And
           SezioneIntervento.Ripristino5 = 0 And SezioneIntervento.Ripristino6 = 0 And SezioneIntervento.Ripristino7 = 0 And SezioneIntervento.Ripristino8 = 0 Then
            chkIntervento.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Filters typed characters: digits 48 to 57 pass, as do backspace (8) and 24, which Ctrl+X
    ''' produces. Anything else becomes Chr(0), which the box does not insert.
    ''' </summary>
    Private Sub txtNSD_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtNSD.KeyPress
        Dim Tasto As Short
        Tasto = Asc(e.KeyChar)
        If Tasto < 48 And Tasto <> 24 And Tasto <> 8 Then Tasto = 0
        If Tasto > 57 Then Tasto = 0
        ' A leading 0 is refused only while the box is empty, so 0 can still follow other digits,
        ' as in 10. No decimal separator or minus sign can be typed, so typed values are whole
        ' numbers.
        If e.KeyChar = "0" And txtNSD.TextLength = 0 Then Tasto = 0
        ' Pasted text skips this handler, which is why the click handler still validates Nsd with
        ' CDbl and rejects negatives.
        e.KeyChar = Chr(Tasto)
    End Sub
End Class
