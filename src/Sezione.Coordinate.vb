Partial Public Class Sezione
    ''' <summary>
    ''' Where the origin of the current coordinates lies in the input frame: a point at (x, y) here
    ''' was entered at (x + Int_OrigineX, y + Int_OrigineY). ModificaRiferimento moves it,
    ''' DefinisciCoordinate puts it back to (0, 0).
    ''' </summary>
    Private Int_OrigineX, Int_OrigineY As Double

    ''' <summary>
    ''' Builds the three outlines from Tipo and the dimensions, in the input frame (rectangles and T
    ''' from the bottom-left corner, circles from the centre). X0,Y0 is the original outline;
    ''' X_DEG,Y_DEG the original one with each face moved inwards by its Degrado depth; X,Y the
    ''' degraded one with each face moved outwards by its Ripristino thickness. Vertices run from 0
    ''' to NumeroVertici - 1 and index NumeroVertici repeats vertex 0. Hollow types hold the outer
    ''' ring, the repeat of its first vertex and then the hole in the one list, so the parity test
    ''' of InPoly sees the hole; the hole is not touched by decay or repair. The bars are taken to
    ''' be in the input frame, as InizializzaCome and CopiaSezione leave them.
    ''' </summary>
    Public Sub DefinisciCoordinate()
        'Spessori verso l'interno di ogni faccia: nessuno, degrado, degrado meno ripristino
        Dim Nessuno(8) As Double
        Dim Deg() As Double = {0, Degrado1, Degrado2, Degrado3, Degrado4, Degrado5, Degrado6, Degrado7, Degrado8}
        Dim Rip() As Double = {0, Ripristino1, Ripristino2, Ripristino3, Ripristino4, Ripristino5, Ripristino6, Ripristino7, Ripristino8}
        Dim Finale(8) As Double
        For k As Integer = 1 To 8
            Finale(k) = Deg(k) - Rip(k)
        Next
        NumeroVertici = Contorno(Int_X0, Int_Y0, Nessuno)
        NumeroVertici_DEG = Contorno(Int_X_DEG, Int_Y_DEG, Deg)
        Contorno(Int_X, Int_Y, Finale)
        Int_OrigineX = 0
        Int_OrigineY = 0
    End Sub

    ''' <summary>
    ''' Fills Xc,Yc with the outline of Tipo whose faces are moved inwards by s(1) to s(8) and returns
    ''' its vertex count. Faces of rectangles: 1 bottom, 2 right, 3 top, 4 left; of the T: 1 web
    ''' bottom, 2 web right, 3 right flange underside, 4 right flange end, 5 top, 6 left flange end,
    ''' 7 left flange underside, 8 web left; circles use s(1) on the radius.
    ''' </summary>
    Private Function Contorno(ByVal Xc() As Double, ByVal Yc() As Double, ByVal s() As Double) As Integer
        Dim n As Integer = 0
        Select Case Tipo
            Case "RettangolarePiena", "RettangolareCava"
                'B1 x H1 complessivi; il foro B3 x H3 ha le pareti B2 a sinistra e H2 in basso
                n = Anello(Xc, Yc, 0, {s(4), B1 - s(2), B1 - s(2), s(4)}, {s(1), s(1), H1 - s(3), H1 - s(3)})
                If Tipo = "RettangolareCava" Then n = Anello(Xc, Yc, n + 1, {B2, B2 + B3, B2 + B3, B2}, {H2, H2, H2 + H3, H2 + H3}) + 1
            Case "CircolarePiena", "CircolareCava"
                n = AnelloCircolare(Xc, Yc, 0, Diametro1 / 2 - s(1))
                If Tipo = "CircolareCava" Then n = AnelloCircolare(Xc, Yc, n + 1, Diametro2 / 2) + 1
            Case "T"
                'Ali B1 a sinistra e B3 a destra, anima B2 alta H1, ala spessa H2
                Dim Bt As Double = B1 + B2 + B3
                Dim Ht As Double = H1 + H2
                n = Anello(Xc, Yc, 0, {s(6), Bt - s(4), Bt - s(4), B1 + B2 - s(2), B1 + B2 - s(2), B1 + s(8), B1 + s(8), s(6)},
                                      {Ht - s(5), Ht - s(5), H1 + s(3), H1 + s(3), s(1), s(1), H1 + s(7), H1 + s(7)})
        End Select
        'Ripetizione del primo vertice all'ultimo posto
        Xc(n) = Xc(0)
        Yc(n) = Yc(0)
        Return n
    End Function

    ''' <summary>
    ''' Writes the ring Xa,Ya into Xc,Yc from index Inizio, followed by the repeat of its first
    ''' vertex, and returns the index of that repeat.
    ''' </summary>
    Private Function Anello(ByVal Xc() As Double, ByVal Yc() As Double, ByVal Inizio As Integer, ByVal Xa() As Double, ByVal Ya() As Double) As Integer
        For k As Integer = 0 To Xa.Length - 1
            Xc(Inizio + k) = Xa(k)
            Yc(Inizio + k) = Ya(k)
        Next
        Xc(Inizio + Xa.Length) = Xa(0)
        Yc(Inizio + Xa.Length) = Ya(0)
        Return Inizio + Xa.Length
    End Function

    ''' <summary>
    ''' A ring of NumeroVerticiCirconferenza points on the circle of radius Raggio centred on the
    ''' origin, written as Anello does.
    ''' </summary>
    Private Function AnelloCircolare(ByVal Xc() As Double, ByVal Yc() As Double, ByVal Inizio As Integer, ByVal Raggio As Double) As Integer
        Dim m As Integer = NumeroVerticiCirconferenza
        Dim Xa(m - 1), Ya(m - 1) As Double
        For k As Integer = 0 To m - 1
            Xa(k) = Raggio * Math.Cos(2 * Math.PI * k / m)
            Ya(k) = Raggio * Math.Sin(2 * Math.PI * k / m)
        Next
        Return Anello(Xc, Yc, Inizio, Xa, Ya)
    End Function

    ''' <summary>
    ''' Moves the unrotated outlines (X0, X, X_DEG) and both bar sets together so that the bounding
    ''' box of X,Y starts at (0, 0); RuotaSezione(0) and RuotaSezione(90) then put the section's
    ''' bottom at y = 0. The box is computed here, so Calcola_GeometriaSezione need not run first.
    ''' A second call finds the box already at the origin and moves nothing.
    ''' </summary>
    Public Sub ModificaRiferimento()
        Dim i As Integer
        Dim dx, dy As Double
        Calcola_Xmin()
        Calcola_Ymin()
        dx = Xmin
        dy = Ymin
        For i = 0 To NumeroVertici
            Int_X0(i) = Int_X0(i) - dx
            Int_Y0(i) = Int_Y0(i) - dy
            Int_X(i) = Int_X(i) - dx
            Int_Y(i) = Int_Y(i) - dy
        Next
        For i = 0 To NumeroVertici_DEG
            Int_X_DEG(i) = Int_X_DEG(i) - dx
            Int_Y_DEG(i) = Int_Y_DEG(i) - dy
        Next
        For i = 1 To NumeroArmatureEsistenti
            Int_X_ArmatureEsistenti(i) = Int_X_ArmatureEsistenti(i) - dx
            Int_Y_ArmatureEsistenti(i) = Int_Y_ArmatureEsistenti(i) - dy
        Next
        For i = 1 To NumeroArmatureIntegrative
            Int_X_ArmatureIntegrative(i) = Int_X_ArmatureIntegrative(i) - dx
            Int_Y_ArmatureIntegrative(i) = Int_Y_ArmatureIntegrative(i) - dy
        Next
        Int_OrigineX = Int_OrigineX + dx
        Int_OrigineY = Int_OrigineY + dy
        'Estremi del contorno nel nuovo riferimento
        Calcola_Xmin()
        Calcola_Xmax()
        Calcola_Ymin()
        Calcola_Ymax()
    End Sub

    ''' <summary>
    ''' Copies this (intervention input) section into Destinazione: what InizializzaCome copies
    ''' (materials field by field, type, dimensions, bars, Degrado and Ripristino), and also Nx, Ny
    ''' and Ripristinata. The bars go back to the input frame, so the DefinisciCoordinate and
    ''' ModificaRiferimento that the callers run next move them once. Angolo is kept in
    ''' TetaRadianti, rounded as RuotaSezione does.
    ''' </summary>
    Public Sub CopiaSezione(ByVal Destinazione As Sezione, ByVal Angolo As Double)
        Dim i As Integer
        Destinazione.InizializzaCome(Me)
        Destinazione.Nx = Nx
        Destinazione.Ny = Ny
        Destinazione.Ripristinata = Ripristinata
        For i = 1 To NumeroArmatureEsistenti
            Destinazione.X_ArmatureEsistenti(i) = X_ArmatureEsistenti(i) + Int_OrigineX
            Destinazione.Y_ArmatureEsistenti(i) = Y_ArmatureEsistenti(i) + Int_OrigineY
        Next
        For i = 1 To NumeroArmatureIntegrative
            Destinazione.X_ArmatureIntegrative(i) = X_ArmatureIntegrative(i) + Int_OrigineX
            Destinazione.Y_ArmatureIntegrative(i) = Y_ArmatureIntegrative(i) + Int_OrigineY
        Next
        Destinazione.Int_OrigineX = 0
        Destinazione.Int_OrigineY = 0
        Destinazione.TetaRadianti = Math.Round(Math.PI * Angolo / 180, 4)
    End Sub
End Class
