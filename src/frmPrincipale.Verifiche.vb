' Checks each design load against the biaxial bending resistance of three versions of a
' cross-section: original, degraded and after intervention. For each load it takes the axial force
' N and linearly interpolates the resisting moment at that N from the stored M–N domains, the _0
' domain for MX and the _90 domain for MY, on both the upper and the lower branch. It then derives
' an axial resistance per section, turns N/Nrd into an exponent alpha, and combines the two moment
' ratios raised to alpha into one check value per load and section. The domains, section data and
' load arrays must be filled before this runs, and every result array is indexed from 1 to
' NumeroSollecitazioni.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs in four passes: resisting moments for every load, then Nrd per section, then alpha per
    ''' load, then the check value. The last pass depends on all three earlier ones and may
    ''' overwrite alpha, so the order must stay as it is.
    ''' </summary>
    Private Sub Verifiche_MN()
        ' With no loads there is nothing to interpolate, and the Nrd values and every result array
        ' are left untouched.
        If NumeroSollecitazioni = 0 Then Exit Sub
        'Sub per il calcolo degli M/N e per la verifica delle sollecitazioni
        Dim A As Single                 'Variabile di appoggio per le forze inferiori
        Dim B As Single                 'Variabile di appoggio per le forze superiori
        Dim C As Single                 'Variabile di appoggio per il momento X
        Dim D As Single                 'Variabile di appoggio per il momento Y 
        Dim i As Integer
        ' The same interpolation runs twelve times per load: three sections, two bending axes and
        ' two domain branches.
        For i = 1 To NumeroSollecitazioni
            'SEZIONE ORIGINARIA
            'Ricerca del momento resistente ULS MX
            ORI_MXrdS(i) = 0
            ' The first half of the domain points is treated as the upper branch, where N rises
            ' from point j to point j+1.
            For j = 1 To DominioOriginaria_X_0.Elementi / 2 - 1
                A = DominioOriginaria_X_0.N(j)
                B = DominioOriginaria_X_0.N(j + 1)
                ' The first segment whose ends bracket N wins, and Exit For stops the search
                ' there.
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    ' Straight-line interpolation of M at the load's N. Example: N(j)=100,
                    ' N(j+1)=300, M(j)=50, M(j+1)=90 and N=200 give 50 + (40/200)*100 = 70.
                    ORI_MXrdS(i) = DominioOriginaria_X_0.M(j) + ((DominioOriginaria_X_0.M(j + 1) - DominioOriginaria_X_0.M(j)) / (DominioOriginaria_X_0.N(j + 1) - DominioOriginaria_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioOriginaria_X_0.N(j))
                    ORI_MXrdS(i) = Math.Round(ORI_MXrdS(i), 2)
                    Exit For
                End If
            Next
            ' The second half of the domain points is the lower branch, which is searched the same
            ' way.
            ORI_MXrdI(i) = 0
            For j = DominioOriginaria_X_0.Elementi / 2 To DominioOriginaria_X_0.Elementi - 1
                B = DominioOriginaria_X_0.N(j)
                A = DominioOriginaria_X_0.N(j + 1)
                ' On this branch N falls from point j to point j+1, so the bounds are swapped (A
                ' is the later point). The interpolation formula itself is unchanged, because it
                ' holds in either direction.
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    ORI_MXrdI(i) = DominioOriginaria_X_0.M(j) + ((DominioOriginaria_X_0.M(j + 1) - DominioOriginaria_X_0.M(j)) / (DominioOriginaria_X_0.N(j + 1) - DominioOriginaria_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioOriginaria_X_0.N(j))
                    ORI_MXrdI(i) = Math.Round(ORI_MXrdI(i), 2)
                    Exit For
                End If
            Next
            'Ricerca del momento resistente ULS MY
            ORI_MYrdS(i) = 0
            ' The same two-branch search on the _90 domain gives the resisting moment for MY.
            For j = 1 To DominioOriginaria_X_90.Elementi / 2 - 1
                A = DominioOriginaria_X_90.N(j)
                B = DominioOriginaria_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    ORI_MYrdS(i) = DominioOriginaria_X_90.M(j) + ((DominioOriginaria_X_90.M(j + 1) - DominioOriginaria_X_90.M(j)) / (DominioOriginaria_X_90.N(j + 1) - DominioOriginaria_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioOriginaria_X_90.N(j))
                    ORI_MYrdS(i) = Math.Round(ORI_MYrdS(i), 2)
                    Exit For
                End If
            Next
            ORI_MYrdI(i) = 0
            For j = DominioOriginaria_X_90.Elementi / 2 To DominioOriginaria_X_90.Elementi - 1
                B = DominioOriginaria_X_90.N(j)
                A = DominioOriginaria_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    ORI_MYrdI(i) = DominioOriginaria_X_90.M(j) + ((DominioOriginaria_X_90.M(j + 1) - DominioOriginaria_X_90.M(j)) / (DominioOriginaria_X_90.N(j + 1) - DominioOriginaria_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioOriginaria_X_90.N(j))
                    ORI_MYrdI(i) = Math.Round(ORI_MYrdI(i), 2)
                    Exit For
                End If
            Next
            'SEZIONE DEGRADO
            'Ricerca del momento resistente ULS MX
            DEG_MXrdS(i) = 0
            ' Repeats the four searches on the degraded section's domains, filling the DEG_
            ' arrays.
            For j = 1 To DominioDegrado_X_0.Elementi / 2 - 1
                A = DominioDegrado_X_0.N(j)
                B = DominioDegrado_X_0.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    DEG_MXrdS(i) = DominioDegrado_X_0.M(j) + ((DominioDegrado_X_0.M(j + 1) - DominioDegrado_X_0.M(j)) / (DominioDegrado_X_0.N(j + 1) - DominioDegrado_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioDegrado_X_0.N(j))
                    DEG_MXrdS(i) = Math.Round(DEG_MXrdS(i), 2)
                    Exit For
                End If
            Next
            DEG_MXrdI(i) = 0
            For j = DominioDegrado_X_0.Elementi / 2 To DominioDegrado_X_0.Elementi - 1
                B = DominioDegrado_X_0.N(j)
                A = DominioDegrado_X_0.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    DEG_MXrdI(i) = DominioDegrado_X_0.M(j) + ((DominioDegrado_X_0.M(j + 1) - DominioDegrado_X_0.M(j)) / (DominioDegrado_X_0.N(j + 1) - DominioDegrado_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioDegrado_X_0.N(j))
                    DEG_MXrdI(i) = Math.Round(DEG_MXrdI(i), 2)
                    Exit For
                End If
            Next
            'Ricerca del momento resistente ULS MY
            DEG_MYrdS(i) = 0
            For j = 1 To DominioDegrado_X_90.Elementi / 2 - 1
                A = DominioDegrado_X_90.N(j)
                B = DominioDegrado_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    DEG_MYrdS(i) = DominioDegrado_X_90.M(j) + ((DominioDegrado_X_90.M(j + 1) - DominioDegrado_X_90.M(j)) / (DominioDegrado_X_90.N(j + 1) - DominioDegrado_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioDegrado_X_90.N(j))
                    DEG_MYrdS(i) = Math.Round(DEG_MYrdS(i), 2)
                    Exit For
                End If
            Next
            DEG_MYrdI(i) = 0
            For j = DominioDegrado_X_90.Elementi / 2 To DominioDegrado_X_90.Elementi - 1
                B = DominioDegrado_X_90.N(j)
                A = DominioDegrado_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    DEG_MYrdI(i) = DominioDegrado_X_90.M(j) + ((DominioDegrado_X_90.M(j + 1) - DominioDegrado_X_90.M(j)) / (DominioDegrado_X_90.N(j + 1) - DominioDegrado_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioDegrado_X_90.N(j))
                    DEG_MYrdI(i) = Math.Round(DEG_MYrdI(i), 2)
                    Exit For
                End If
            Next
            'SEZIONE D'INTERVENTO
            'Ricerca del momento resistente ULS MX
            INT_MXrdS(i) = 0
            ' Repeats the four searches on the intervention section's domains, filling the INT_
            ' arrays.
            For j = 1 To DominioIntervento_X_0.Elementi / 2 - 1
                A = DominioIntervento_X_0.N(j)
                B = DominioIntervento_X_0.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    INT_MXrdS(i) = DominioIntervento_X_0.M(j) + ((DominioIntervento_X_0.M(j + 1) - DominioIntervento_X_0.M(j)) / (DominioIntervento_X_0.N(j + 1) - DominioIntervento_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioIntervento_X_0.N(j))
                    INT_MXrdS(i) = Math.Round(INT_MXrdS(i), 2)
                    Exit For
                End If
            Next
            INT_MXrdI(i) = 0
            For j = DominioIntervento_X_0.Elementi / 2 To DominioIntervento_X_0.Elementi - 1
                B = DominioIntervento_X_0.N(j)
                A = DominioIntervento_X_0.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    INT_MXrdI(i) = DominioIntervento_X_0.M(j) + ((DominioIntervento_X_0.M(j + 1) - DominioIntervento_X_0.M(j)) / (DominioIntervento_X_0.N(j + 1) - DominioIntervento_X_0.N(j))) * (SollecitazioniProgetto(i).N - DominioIntervento_X_0.N(j))
                    INT_MXrdI(i) = Math.Round(INT_MXrdI(i), 2)
                    Exit For
                End If
            Next
            'Ricerca del momento resistente ULS MY
            INT_MYrdS(i) = 0
            For j = 1 To DominioIntervento_X_90.Elementi / 2 - 1
                A = DominioIntervento_X_90.N(j)
                B = DominioIntervento_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    INT_MYrdS(i) = DominioIntervento_X_90.M(j) + ((DominioIntervento_X_90.M(j + 1) - DominioIntervento_X_90.M(j)) / (DominioIntervento_X_90.N(j + 1) - DominioIntervento_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioIntervento_X_90.N(j))
                    INT_MYrdS(i) = Math.Round(INT_MYrdS(i), 2)
                    Exit For
                End If
            Next
            INT_MYrdI(i) = 0
            For j = DominioIntervento_X_90.Elementi / 2 To DominioIntervento_X_90.Elementi - 1
                B = DominioIntervento_X_90.N(j)
                A = DominioIntervento_X_90.N(j + 1)
                If SollecitazioniProgetto(i).N >= A And SollecitazioniProgetto(i).N <= B Then
                    INT_MYrdI(i) = DominioIntervento_X_90.M(j) + ((DominioIntervento_X_90.M(j + 1) - DominioIntervento_X_90.M(j)) / (DominioIntervento_X_90.N(j + 1) - DominioIntervento_X_90.N(j))) * (SollecitazioniProgetto(i).N - DominioIntervento_X_90.N(j))
                    INT_MYrdI(i) = Math.Round(INT_MYrdI(i), 2)
                    Exit For
                End If
            Next
        Next
        'Calcolo del Nrd
        Nrd_ORI = DominioOriginaria_X_0.Nmax
        ' Nrd starts from the domain's Nmax, and the yield force of each existing bar is
        ' subtracted (area times fyd, divided by 1000). The loop is skipped when the section has
        ' no bars.
        If SezioneOriginaria_0.NumeroArmatureEsistenti > 0 Then
            For j = 1 To SezioneOriginaria_0.NumeroArmatureEsistenti
                Nrd_ORI = Nrd_ORI - (SezioneOriginaria_0.Area_ArmatureEsistenti(j) * SezioneOriginaria_0.AcciaioEsistente.fyd) / 1000
            Next
        End If
        ' Same reduction for the degraded section, using its own bar areas and steel.
        Nrd_DEG = DominioDegrado_X_0.Nmax
        If SezioneDegrado_0.NumeroArmatureEsistenti > 0 Then
            For j = 1 To SezioneDegrado_0.NumeroArmatureEsistenti
                Nrd_DEG = Nrd_DEG - (SezioneDegrado_0.Area_ArmatureEsistenti(j) * SezioneDegrado_0.AcciaioEsistente.fyd) / 1000
            Next
        End If
        ' The intervention section subtracts its existing bars here and its added bars in the next
        ' block, each with its own steel fyd.
        Nrd_INT = DominioIntervento_X_0.Nmax
        If SezioneIntervento_0.NumeroArmatureEsistenti > 0 Then
            For j = 1 To SezioneIntervento_0.NumeroArmatureEsistenti
                Nrd_INT = Nrd_INT - (SezioneIntervento_0.Area_ArmatureEsistenti(j) * SezioneIntervento_0.AcciaioEsistente.fyd) / 1000
            Next
        End If
        If SezioneIntervento_0.NumeroArmatureIntegrative > 0 Then
            For j = 1 To SezioneIntervento_0.NumeroArmatureIntegrative
                Nrd_INT = Nrd_INT - (SezioneIntervento_0.Area_ArmatureIntegrative(j) * SezioneIntervento_0.AcciaioIntegrativo.fyd) / 1000
            Next
        End If
        'Calcolo della Alfa 
        For i = 1 To NumeroSollecitazioni
            ' Circular sections always get alpha = 2, whatever N is.
            If SezioneBaseInput.Tipo = "CircolarePiena" Or SezioneBaseInput.Tipo = "CircolareCava" Then
                Alfa_ORI(i) = Math.Round(2, 3)
            Else
                Dim NU As Single
                ' NU is the load's N divided by the Nrd of this section, and it picks one of four
                ' ranges. Zero or negative NU falls in the first range and gives alpha 1.
                NU = SollecitazioniProgetto(i).N / Nrd_ORI
                If NU <= 0.1 Then Alfa_ORI(i) = Math.Round(1, 3)
                ' Alpha rises linearly from 1 at NU = 0.1 to 1.5 at NU = 0.7. For example NU = 0.4
                ' gives 1 + (5/6)*0.3 = 1.25.
                If NU > 0.1 And NU <= 0.7 Then Alfa_ORI(i) = Math.Round(1 + (5 / 6) * (NU - 0.1), 3)
                ' Alpha rises from 1.5 at NU = 0.7 to 2 at NU = 1, so the curve has no jumps at
                ' the boundaries. For example NU = 0.85 gives 1.5 + (5/3)*0.15 = 1.75.
                If NU > 0.7 And NU <= 1 Then Alfa_ORI(i) = Math.Round(1.5 + (5 / 3) * (NU - 0.7), 3)
                If NU > 1 Then Alfa_ORI(i) = Math.Round(2, 3)

            End If
        Next
        ' Same alpha rule, using the degraded section's Nrd.
        For i = 1 To NumeroSollecitazioni
            If SezioneBaseInput.Tipo = "CircolarePiena" Or SezioneBaseInput.Tipo = "CircolareCava" Then
                Alfa_DEG(i) = Math.Round(2, 3)
            Else
                Dim NU As Single
                NU = SollecitazioniProgetto(i).N / Nrd_DEG
                If NU <= 0.1 Then Alfa_DEG(i) = Math.Round(1, 3)
                If NU > 0.1 And NU <= 0.7 Then Alfa_DEG(i) = Math.Round(1 + (5 / 6) * (NU - 0.1), 3)
                If NU > 0.7 And NU <= 1 Then Alfa_DEG(i) = Math.Round(1.5 + (5 / 3) * (NU - 0.7), 3)
                If NU > 1 Then Alfa_DEG(i) = Math.Round(2, 3)
            End If
        Next
        ' Same alpha rule, using the intervention section's Nrd.
        For i = 1 To NumeroSollecitazioni
            If SezioneBaseInput.Tipo = "CircolarePiena" Or SezioneBaseInput.Tipo = "CircolareCava" Then
                Alfa_INT(i) = Math.Round(2, 3)
            Else
                Dim NU As Single
                NU = SollecitazioniProgetto(i).N / Nrd_INT
                If NU <= 0.1 Then Alfa_INT(i) = Math.Round(1, 3)
                If NU > 0.1 And NU <= 0.7 Then Alfa_INT(i) = Math.Round(1 + (5 / 6) * (NU - 0.1), 3)
                If NU > 0.7 And NU <= 1 Then Alfa_INT(i) = Math.Round(1.5 + (5 / 3) * (NU - 0.7), 3)
                If NU > 1 Then Alfa_INT(i) = Math.Round(2, 3)
            End If
        Next
        'Calcolo della verifica delle sollecitazioni di progetto
        For i = 1 To NumeroSollecitazioni
            'SEZIONE ORIGINARIA
            If SollecitazioniProgetto(i).MX >= 0 Then C = ORI_MXrdS(i)
            ' The sign of each design moment picks the branch: a zero or positive moment uses the
            ' upper-branch resistance, and a negative one uses the lower.
            If SollecitazioniProgetto(i).MX < 0 Then C = ORI_MXrdI(i)
            If SollecitazioniProgetto(i).MY >= 0 Then D = ORI_MYrdS(i)
            If SollecitazioniProgetto(i).MY < 0 Then D = ORI_MYrdI(i)
            ' When either moment is zero, alpha is set to 1 and stored back into Alfa_ORI, so that
            ' array then shows 1 for this load rather than the value from N.
            If SollecitazioniProgetto(i).MX = 0 Or SollecitazioniProgetto(i).MY = 0 Then Alfa_ORI(i) = 1
            ' Sum of the two moment ratios, each raised to alpha, rounded to two decimals. For
            ' example MX=60, C=120, MY=30, D=100 and alpha 1.5 give 0.354 + 0.164, which is 0.52.
            ORI_Verifica(i) = Math.Round(((SollecitazioniProgetto(i).MX / (C)) ^ Alfa_ORI(i)) + ((SollecitazioniProgetto(i).MY / (D)) ^ Alfa_ORI(i)), 2)
        Next
        ' Same check for the degraded section, which can overwrite Alfa_DEG in the same way.
        For i = 1 To NumeroSollecitazioni
            'SEZIONE DEGRADATA
            If SollecitazioniProgetto(i).MX >= 0 Then C = DEG_MXrdS(i)
            If SollecitazioniProgetto(i).MX < 0 Then C = DEG_MXrdI(i)
            If SollecitazioniProgetto(i).MY >= 0 Then D = DEG_MYrdS(i)
            If SollecitazioniProgetto(i).MY < 0 Then D = DEG_MYrdI(i)
            If SollecitazioniProgetto(i).MX = 0 Or SollecitazioniProgetto(i).MY = 0 Then Alfa_DEG(i) = 1
            DEG_Verifica(i) = Math.Round(((SollecitazioniProgetto(i).MX / (C)) ^ Alfa_DEG(i)) + ((SollecitazioniProgetto(i).MY / (D)) ^ Alfa_DEG(i)), 2)
        Next
        ' Same check for the intervention section, which can overwrite Alfa_INT in the same way.
        For i = 1 To NumeroSollecitazioni
            'SEZIONE D'INTERVENTO
            If SollecitazioniProgetto(i).MX >= 0 Then C = INT_MXrdS(i)
            If SollecitazioniProgetto(i).MX < 0 Then C = INT_MXrdI(i)
            If SollecitazioniProgetto(i).MY >= 0 Then D = INT_MYrdS(i)
            If SollecitazioniProgetto(i).MY < 0 Then D = INT_MYrdI(i)
            If SollecitazioniProgetto(i).MX = 0 Or SollecitazioniProgetto(i).MY = 0 Then Alfa_INT(i) = 1
            INT_Verifica(i) = Math.Round(((SollecitazioniProgetto(i).MX / (C)) ^ Alfa_INT(i)) + ((SollecitazioniProgetto(i).MY / (D)) ^ Alfa_INT(i)), 2)
        Next

    End Sub

End Class
