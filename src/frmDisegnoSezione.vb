Imports System.Drawing.Drawing2D

''' <summary>
''' Draws with GDI+ the sections that Elabora computed, in the frame of the analysis (the 0 degree
''' copies SezioneOriginaria_0, SezioneDegrado_0 and SezioneIntervento_0): the fibres of concrete and
''' of repair product, the original, degraded and repaired outlines and the bars that kept a
''' diameter, scaled to the drawing area.
''' </summary>
Public Class frmDisegnoSezione

    Dim pennelloCalcestruzzo As SolidBrush = New SolidBrush(Color.LightGray)
    Dim pennelloRipristino As SolidBrush = New SolidBrush(Color.SandyBrown)
    Dim PennaFibra As Pen = New Pen(Color.DarkGray, 1)
    Dim PennaOriginaria As Pen = New Pen(Color.DimGray, 2)
    Dim PennaDegrado As Pen = New Pen(Color.Red, 2)
    Dim PennaIntervento As Pen = New Pen(Color.Blue, 2)

    ''' <summary>
    ''' Pixels per mm and the screen position of the origin, set by Disegna for the current area.
    ''' </summary>
    Private Scala, OrigineX, OrigineY As Double
    Private Const Margine As Integer = 20

    ''' <summary>
    ''' The 0 degree copy of the chosen state. Its rotated coordinates are the unrotated ones after
    ''' ModificaRiferimento, and the lost bars have diameter 0 in it.
    ''' </summary>
    Private Function SezioneScelta() As Sezione
        If rdbOriginaria.Checked Then Return SezioneOriginaria_0
        If rdbDegrado.Checked Then Return SezioneDegrado_0
        Return SezioneIntervento_0
    End Function

    Private Sub rdbSezione_CheckedChanged(sender As Object, e As EventArgs) Handles rdbOriginaria.CheckedChanged, rdbDegrado.CheckedChanged, rdbIntervento.CheckedChanged
        picDisegno.Invalidate()
    End Sub

    Private Sub picDisegno_Resize(sender As Object, e As EventArgs) Handles picDisegno.Resize
        picDisegno.Invalidate()
    End Sub

    Private Sub picDisegno_Paint(sender As Object, e As PaintEventArgs) Handles picDisegno.Paint
        Disegna(e.Graphics, picDisegno.ClientSize)
    End Sub

    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Screen point of (x, y) mm: y grows upwards in the section and downwards on the screen.
    ''' </summary>
    Private Function Schermo(ByVal x As Double, ByVal y As Double) As PointF
        Return New PointF(CSng(OrigineX + x * Scala), CSng(OrigineY - y * Scala))
    End Function

    ''' <summary>
    ''' Splits an outline of vertices 0..n into its closed rings. Each ring ends where its first
    ''' vertex comes again; a hollow section holds the outer ring and the hole in the one list, and
    ''' a lone vertex left at the end (the repeat of vertex 0) is no ring.
    ''' </summary>
    Private Function Anelli(ByVal n As Integer, ByVal Xv As Func(Of Integer, Double), ByVal Yv As Func(Of Integer, Double)) As List(Of PointF())
        Dim Risultato As New List(Of PointF())
        Dim Punti As New List(Of PointF)
        Dim Inizio As Integer = 0
        For i As Integer = 0 To n
            If i > Inizio AndAlso Xv(i) = Xv(Inizio) AndAlso Yv(i) = Yv(Inizio) Then
                If Punti.Count > 2 Then Risultato.Add(Punti.ToArray())
                Punti.Clear()
                Inizio = i + 1
            Else
                Punti.Add(Schermo(Xv(i), Yv(i)))
            End If
        Next
        If Punti.Count > 2 Then Risultato.Add(Punti.ToArray())
        Return Risultato
    End Function

    Private Sub DisegnaContorno(ByVal g As Graphics, ByVal Penna As Pen, ByVal Contorno As List(Of PointF()))
        For Each Anello As PointF() In Contorno
            g.DrawPolygon(Penna, Anello)
        Next
    End Sub

    ''' <summary>
    ''' A bar as a filled circle of its diameter, at least 4 pixels across so that it stays visible.
    ''' </summary>
    Private Sub DisegnaBarra(ByVal g As Graphics, ByVal Pennello As Brush, ByVal x As Double, ByVal y As Double, ByVal Diametro As Double)
        Dim Centro As PointF = Schermo(x, y)
        Dim d As Single = CSng(Math.Max(Diametro * Scala, 4))
        g.FillEllipse(Pennello, Centro.X - d / 2, Centro.Y - d / 2, d, d)
    End Sub

    ''' <summary>
    ''' Draws the chosen section in Area: fibres first, then the outlines over them, then the bars.
    ''' The scale fits the three outlines in the area with a margin and keeps mm square.
    ''' </summary>
    Private Sub Disegna(ByVal g As Graphics, ByVal Area As Size)

        Dim S As Sezione = SezioneScelta()
        Dim i, j As Integer

        ' Extents of the original and outer outlines (the degraded one lies inside them).
        Dim Xmin As Double = S.X0R(0)
        Dim Xmax As Double = Xmin
        Dim Ymin As Double = S.Y0R(0)
        Dim Ymax As Double = Ymin
        For i = 0 To S.NumeroVertici
            Xmin = Math.Min(Xmin, Math.Min(S.X0R(i), S.XR(i)))
            Xmax = Math.Max(Xmax, Math.Max(S.X0R(i), S.XR(i)))
            Ymin = Math.Min(Ymin, Math.Min(S.Y0R(i), S.YR(i)))
            Ymax = Math.Max(Ymax, Math.Max(S.Y0R(i), S.YR(i)))
        Next
        ' Nothing to draw before Elabora has built the section.
        If Xmax <= Xmin Or Ymax <= Ymin Then Exit Sub

        Scala = Math.Min((Area.Width - 2 * Margine) / (Xmax - Xmin), (Area.Height - 2 * Margine) / (Ymax - Ymin))
        OrigineX = (Area.Width - (Xmax - Xmin) * Scala) / 2 - Xmin * Scala
        OrigineY = (Area.Height + (Ymax - Ymin) * Scala) / 2 + Ymin * Scala

        g.SmoothingMode = SmoothingMode.AntiAlias

        ' Fibres: concrete inside the degraded outline, repair product between it and the outer
        ' outline. Each is the XelR by YelR rectangle centred on its point.
        Dim Larghezza As Single = CSng(S.XelR * Scala)
        Dim Altezza As Single = CSng(S.YelR * Scala)
        For j = 1 To S.NyR
            For i = 1 To S.NxR
                Dim Pennello As Brush = Nothing
                If S.PienoVuoto_CLS_R(i, j) = 1 Then Pennello = pennelloCalcestruzzo
                If S.PienoVuoto_RINF_R(i, j) = 1 Then Pennello = pennelloRipristino
                If Pennello IsNot Nothing Then
                    Dim Angolo As PointF = Schermo(S.XiR(i, j) - S.XelR / 2, S.YiR(i, j) + S.YelR / 2)
                    g.FillRectangle(Pennello, Angolo.X, Angolo.Y, Larghezza, Altezza)
                    g.DrawRectangle(PennaFibra, Angolo.X, Angolo.Y, Larghezza, Altezza)
                End If
            Next
        Next

        ' The original outline is the section itself in the original state and a dashed trace of
        ' it in the others.
        PennaOriginaria.DashStyle = If(rdbOriginaria.Checked, DashStyle.Solid, DashStyle.Dash)
        DisegnaContorno(g, PennaOriginaria, Anelli(S.NumeroVertici, Function(k) S.X0R(k), Function(k) S.Y0R(k)))
        If Not rdbOriginaria.Checked Then DisegnaContorno(g, PennaDegrado, Anelli(S.NumeroVertici_DEG, Function(k) S.XR_DEG(k), Function(k) S.YR_DEG(k)))
        If rdbIntervento.Checked Then DisegnaContorno(g, PennaIntervento, Anelli(S.NumeroVertici, Function(k) S.XR(k), Function(k) S.YR(k)))

        ' Elabora gives a bar lost by decay diameter 0: it is not drawn.
        For i = 1 To S.NumeroArmatureEsistenti
            If S.Diametro_ArmatureEsistenti(i) > 0 Then DisegnaBarra(g, Brushes.Black, S.XR_ArmatureEsistenti(i), S.YR_ArmatureEsistenti(i), S.Diametro_ArmatureEsistenti(i))
        Next
        For i = 1 To S.NumeroArmatureIntegrative
            If S.Diametro_ArmatureIntegrative(i) > 0 Then DisegnaBarra(g, Brushes.DarkGreen, S.XR_ArmatureIntegrative(i), S.YR_ArmatureIntegrative(i), S.Diametro_ArmatureIntegrative(i))
        Next

    End Sub

End Class
