Partial Public Class frmPrincipale

    ''' <summary>
    ''' Uniaxial M-N resistance domain about the rotated X axis of a section that RuotaSezione has
    ''' set up (so DefinisciDeformazioniLimite has run). Each point is one ultimate strain plane
    ''' passed to the section's own Calcola_Sollecitazione, with N in kN and M in kNm. Points 1 to
    ''' Elementi/2 run from pure tension to pure compression with N rising and M >= 0 (compressed
    ''' at the top, curvature >= 0); points Elementi/2 to Elementi go back to pure tension with N
    ''' falling and M &lt;= 0 (compressed at the bottom). The planes turn about the tension limit
    ''' (N1 planes), then about the ultimate compression strain (N2 planes) and last about the ec2
    ''' point (N2 planes). Planes that would repeat or reverse N are dropped, so no two successive
    ''' points share the same N.
    ''' </summary>
    Private Sub CalcolaDominioRetto(ByVal Sez As Sezione, ByVal Dom As DominioRetto)
        Dim Superiore As List(Of Double()) = RamoDominio(Sez, Sez.YmaxR, Sez.YminR, Sez.Ymin_limite)
        Dim Inferiore As List(Of Double()) = RamoDominio(Sez, Sez.YminR, Sez.YmaxR, Sez.Ymax_limite)
        Inferiore.Reverse()
        ' Il ramo inferiore parte dal punto di compressione pura, comune ai due rami
        ' (Elementi/2), e ha quindi un punto in più del ramo superiore
        Do While Superiore.Count > Inferiore.Count - 1 And Superiore.Count > 2
            TogliPuntoPiuVicino(Superiore)
        Loop
        Do While Inferiore.Count - 1 > Superiore.Count And Inferiore.Count > 2
            TogliPuntoPiuVicino(Inferiore)
        Loop

        Dom.Elementi = 2 * Superiore.Count
        Dom.Mmin = 0
        Dom.Mmax = 0
        For j As Integer = 1 To Dom.Elementi
            Dim Punto As Double()
            If j <= Superiore.Count Then
                Punto = Superiore(j - 1)
                Dom.M(j) = Math.Max(Punto(1), 0)
            Else
                Punto = Inferiore(j - Superiore.Count)
                Dom.M(j) = Math.Min(Punto(1), 0)
            End If
            Dom.N(j) = Punto(0)
            Dom.Curvatura(j) = Punto(2)
            Dom.EpsilonG(j) = Punto(3)
            If Dom.M(j) < Dom.Mmin Then Dom.Mmin = Dom.M(j)
            If Dom.M(j) > Dom.Mmax Then Dom.Mmax = Dom.M(j)
        Next
        Dom.Nmin = Dom.N(1)
        Dom.Nmax = Dom.N(Dom.Elementi \ 2)
    End Sub

    ''' <summary>
    ''' One branch from pure tension to pure compression, compressed at YCompresso with the
    ''' opposite edge at YOpposto and the tensile limit checked at YTrazione. Each item is
    ''' {N, M, curvature, centroid strain}; N rises strictly from the first to the last item.
    ''' </summary>
    Private Function RamoDominio(ByVal Sez As Sezione, ByVal YCompresso As Double, ByVal YOpposto As Double, ByVal YTrazione As Double) As List(Of Double())
        Dim ecu As Double = Sez.ecu_limite_Compressione
        Dim ec2 As Double = Sez.ec2_limite_Compressione
        Dim etu As Double = Sez.etU_Limite
        Dim h As Double = YCompresso - YOpposto         'Altezza con segno: negativa per il ramo inferiore
        Dim Piani As New List(Of Double())
        Dim k As Integer

        'Rotazione attorno al limite di trazione: da trazione uniforme a ecu sul lembo compresso
        For k = 0 To N1
            Piani.Add(PuntoDominio(Sez, YCompresso, etu + (ecu - etu) * k / N1, YTrazione, etu))
        Next
        'Rotazione attorno a ecu: l'asse neutro scende fino al lembo opposto
        Dim x0 As Double = ecu * (YCompresso - YTrazione) / (ecu - etu)
        For k = 1 To N2
            Piani.Add(PuntoDominio(Sez, YCompresso, ecu, YCompresso - (x0 + (h - x0) * k / N2), 0.0))
        Next
        'Rotazione attorno al punto a ec2 fino alla compressione uniforme
        Dim YC As Double = YCompresso - (1 - ec2 / ecu) * h
        For k = 1 To N2
            Piani.Add(PuntoDominio(Sez, YC, ec2, YOpposto, ec2 * k / N2))
        Next

        ' Si tengono solo i piani con N strettamente compreso tra quello del piano precedente e
        ' quello della compressione uniforme, che chiude sempre il ramo
        Dim Ramo As New List(Of Double())
        Ramo.Add(Piani(0))
        Dim Ultimo As Double() = Piani(Piani.Count - 1)
        For k = 1 To Piani.Count - 2
            If Piani(k)(0) > Ramo(Ramo.Count - 1)(0) And Piani(k)(0) < Ultimo(0) Then Ramo.Add(Piani(k))
        Next
        Ramo.Add(Ultimo)
        Return Ramo
    End Function

    ''' <summary>
    ''' N (kN), MX (kNm), curvature and centroid strain of the plane with strain EpsA at height YA
    ''' and EpsB at height YB, in the rotated frame.
    ''' </summary>
    Private Function PuntoDominio(ByVal Sez As Sezione, ByVal YA As Double, ByVal EpsA As Double, ByVal YB As Double, ByVal EpsB As Double) As Double()
        DeformataProva.ChiX = (EpsA - EpsB) / (YA - YB)
        DeformataProva.ChiY = 0
        DeformataProva.EpsilonG = EpsB + DeformataProva.ChiX * (Sez.YGR - YB)
        Sez.Calcola_Sollecitazione(DeformataProva, Soll_CLS, Soll_ACCES, Soll_ACCIN, Soll_RINF)
        Return New Double() {Math.Round((Soll_CLS.N + Soll_ACCES.N + Soll_ACCIN.N + Soll_RINF.N) / 1000, 2),
                             Math.Round((Soll_CLS.MX + Soll_ACCES.MX + Soll_ACCIN.MX + Soll_RINF.MX) / 1000 ^ 2, 2),
                             DeformataProva.ChiX, DeformataProva.EpsilonG}
    End Function

    'Toglie il punto interno del ramo i cui vicini sono più vicini in N: quello che conta meno
    Private Sub TogliPuntoPiuVicino(ByVal Ramo As List(Of Double()))
        Dim Indice As Integer = 1
        For k As Integer = 2 To Ramo.Count - 2
            If Math.Abs(Ramo(k + 1)(0) - Ramo(k - 1)(0)) < Math.Abs(Ramo(Indice + 1)(0) - Ramo(Indice - 1)(0)) Then Indice = k
        Next
        Ramo.RemoveAt(Indice)
    End Sub

End Class
