Imports System.Drawing.Drawing2D

''' <summary>
''' Moment-curvature view: draws with GDI+ the diagrams that frmCalcolaMomentoCurvatura filled, one
''' curve per section and axis that holds points, M (kNm) against curvature, with grid and legend,
''' and opens the dialogs for the axis limits, the grid and the ultimate values.
''' </summary>
Public Class frmMomentoCurvatura

    ' The curvatures are of order 1e-5 to 1e-4 1/mm: they are drawn times 10^7, the scale in which
    ' the defaults of Limiti Assi (2000) and Griglia (500) read as curvatures.
    Private Const ScalaCurvatura As Double = 10000000.0

    ''' <summary>
    ''' Redraws the diagrams into picDiagramma at its current size. With chkDimensioniAutomatiche
    ''' ticked the axes come from the data; otherwise from frmMomentoCurvaturaLimitiAssi (curvature
    ''' max, moment min and max) and frmMomentoCurvaturaGriglia (steps). Values that are not numbers,
    ''' or limits and steps that give no drawing, are reported and thrown back to the caller, so a
    ''' dialog whose OK called this stays open.
    ''' </summary>
    Public Sub DisegnaCurvature()

        Dim Diagrammi() As MomentoCurvatura = {MomentoCurvaturaOriginaria_X_0, MomentoCurvaturaDegrado_X_0, MomentoCurvaturaIntervento_X_0,
                                                MomentoCurvaturaOriginaria_X_90, MomentoCurvaturaDegrado_X_90, MomentoCurvaturaIntervento_X_90}
        Dim Nomi() As String = {"Originaria Mx", "Degrado Mx", "Intervento Mx", "Originaria My", "Degrado My", "Intervento My"}
        Dim Colori() As Color = {Color.Blue, Color.Red, Color.Green, Color.Blue, Color.Red, Color.Green}
        Dim Xmax, Ymin, Ymax, PassoX, PassoY As Double
        Dim Presenti As Integer = 0

        If chkDimensioniAutomatiche.Checked = True Then
            'Assi dai dati: la curvatura parte da 0, il momento comprende lo 0
            For k = 0 To 5
                For i = 1 To Diagrammi(k).Elementi
                    Xmax = Math.Max(Xmax, Diagrammi(k).Curvatura(i) * ScalaCurvatura)
                    Ymin = Math.Min(Ymin, Diagrammi(k).M(i))
                    Ymax = Math.Max(Ymax, Diagrammi(k).M(i))
                Next
            Next
            PassoX = PassoTondo(Xmax)
            PassoY = PassoTondo(Ymax - Ymin)
            Xmax = Math.Max(Math.Ceiling(Xmax / PassoX), 1) * PassoX
            Ymin = Math.Floor(Ymin / PassoY) * PassoY
            Ymax = Math.Max(Math.Ceiling(Ymax / PassoY) * PassoY, Ymin + PassoY)
        Else
            Try
                Xmax = CDbl(frmMomentoCurvaturaLimitiAssi.txtXmassimo.Text)
                Ymin = CDbl(frmMomentoCurvaturaLimitiAssi.txtYminimo.Text)
                Ymax = CDbl(frmMomentoCurvaturaLimitiAssi.txtYmassimo.Text)
                PassoX = CDbl(frmMomentoCurvaturaGriglia.txtXgrid.Text)
                PassoY = CDbl(frmMomentoCurvaturaGriglia.txtYgrid.Text)
                If Xmax <= 0 Or Ymax <= Ymin Or PassoX <= 0 Or PassoY <= 0 Then Throw New ArgumentException("Limiti degli assi o griglia non validi")
            Catch ex As Exception
                MsgBox("Limiti degli assi o intervalli della griglia non validi")
                Throw
            End Try
        End If

        Dim Larghezza As Integer = Math.Max(picDiagramma.ClientSize.Width, 300)
        Dim Altezza As Integer = Math.Max(picDiagramma.ClientSize.Height, 200)
        Dim Immagine As New Bitmap(Larghezza, Altezza)

        'Area del grafico, con i margini per le scritte degli assi
        Dim Area As New Rectangle(75, 25, Larghezza - 100, Altezza - 75)
        Dim PX = Function(x As Double) CSng(Area.Left + x / Xmax * Area.Width)
        Dim PY = Function(y As Double) CSng(Area.Bottom - (y - Ymin) / (Ymax - Ymin) * Area.Height)

        Using g As Graphics = Graphics.FromImage(Immagine), Carattere As New Font("Microsoft Sans Serif", 8.25!),
              PennaGriglia As New Pen(Color.Gainsboro), PennaAssi As New Pen(Color.Black, 1.5!)

            g.Clear(Color.White)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim Centrato As New StringFormat With {.Alignment = StringAlignment.Center}
            Dim ADestra As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}

            'Griglia e valori sugli assi (al più 200 linee per asse)
            Dim Linee As Integer = Math.Min(CInt(Math.Floor(Xmax / PassoX + 0.000001)), 200)
            For i = 0 To Linee
                g.DrawLine(PennaGriglia, PX(i * PassoX), Area.Top, PX(i * PassoX), Area.Bottom)
                g.DrawString(Math.Round(i * PassoX, 6).ToString(), Carattere, Brushes.Black, PX(i * PassoX), Area.Bottom + 4, Centrato)
            Next
            Dim Primo As Double = Math.Ceiling(Ymin / PassoY - 0.000001)
            Linee = Math.Min(CInt(Math.Floor(Ymax / PassoY + 0.000001) - Primo), 200)
            For i = 0 To Linee
                Dim Y As Double = (Primo + i) * PassoY
                g.DrawLine(PennaGriglia, Area.Left, PY(Y), Area.Right, PY(Y))
                g.DrawString(Math.Round(Y, 6).ToString(), Carattere, Brushes.Black, Area.Left - 4, PY(Y), ADestra)
            Next

            'Assi: bordo dell'area e retta M = 0
            g.DrawRectangle(PennaGriglia, Area)
            g.DrawLine(PennaAssi, Area.Left, Area.Top, Area.Left, Area.Bottom)
            If Ymin <= 0 And Ymax >= 0 Then g.DrawLine(PennaAssi, Area.Left, PY(0), Area.Right, PY(0))
            g.DrawString("Curvatura χ ( 1/mm × 10^-7 )", Carattere, Brushes.Black, Area.Left + Area.Width / 2.0!, Area.Bottom + 22, Centrato)
            g.DrawString("M ( kNm )", Carattere, Brushes.Black, 4, 4)

            'Curve: i punti 1..Elementi, l'ultimo (punto ultimo) segnato con un cerchio
            g.SetClip(Area)
            For k = 0 To 5
                If Diagrammi(k).Elementi > 0 Then
                    Presenti += 1
                    Dim Punti(Diagrammi(k).Elementi - 1) As PointF
                    For i = 1 To Diagrammi(k).Elementi
                        Punti(i - 1) = New PointF(PX(Diagrammi(k).Curvatura(i) * ScalaCurvatura), PY(Diagrammi(k).M(i)))
                    Next
                    Using Penna As New Pen(Colori(k), 2.0!), Pennello As New SolidBrush(Colori(k))
                        If k >= 3 Then Penna.DashStyle = DashStyle.Dash
                        If Punti.Length > 1 Then g.DrawLines(Penna, Punti)
                        g.FillEllipse(Pennello, Punti(Punti.Length - 1).X - 4, Punti(Punti.Length - 1).Y - 4, 8, 8)
                    End Using
                End If
            Next
            g.ResetClip()

            'Legenda in basso a destra dell'area
            If Presenti = 0 Then
                g.DrawString("Nessun diagramma calcolato", Carattere, Brushes.Gray, Area.Left + Area.Width / 2.0!, Area.Top + Area.Height / 2.0!, Centrato)
            Else
                Dim Riquadro As New Rectangle(Area.Right - 150, Area.Bottom - 10 - 18 * Presenti, 140, 18 * Presenti + 4)
                g.FillRectangle(Brushes.White, Riquadro)
                g.DrawRectangle(Pens.Gray, Riquadro)
                Dim Riga As Integer = 0
                For k = 0 To 5
                    If Diagrammi(k).Elementi > 0 Then
                        Dim Yr As Single = Riquadro.Top + 11 + 18 * Riga
                        Using Penna As New Pen(Colori(k), 2.0!)
                            If k >= 3 Then Penna.DashStyle = DashStyle.Dash
                            g.DrawLine(Penna, Riquadro.Left + 6, Yr, Riquadro.Left + 36, Yr)
                        End Using
                        g.DrawString(Nomi(k), Carattere, Brushes.Black, Riquadro.Left + 42, Yr - 7)
                        Riga += 1
                    End If
                Next
            End If
        End Using

        Dim Precedente As Image = picDiagramma.Image
        picDiagramma.Image = Immagine
        If Precedente IsNot Nothing Then Precedente.Dispose()

    End Sub

    'Passo "tondo" (1, 2 o 5 per una potenza di 10) che divide l'intervallo in circa 5 parti
    Private Function PassoTondo(ByVal Intervallo As Double) As Double
        If Intervallo <= 0 Then Return 1
        Dim Potenza As Double = 10 ^ Math.Floor(Math.Log10(Intervallo / 5))
        Dim Fattore As Double = Intervallo / 5 / Potenza
        If Fattore <= 1 Then Return Potenza
        If Fattore <= 2 Then Return 2 * Potenza
        If Fattore <= 5 Then Return 5 * Potenza
        Return 10 * Potenza
    End Function

    'Ogni apertura mostra i diagrammi calcolati per ultimi
    Private Sub frmMomentoCurvatura_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then DisegnaCurvature()
    End Sub

    Private Sub picDiagramma_SizeChanged(sender As Object, e As EventArgs) Handles picDiagramma.SizeChanged
        If Visible Then DisegnaCurvature()
    End Sub

    Private Sub chkDimensioniAutomatiche_CheckedChanged(sender As Object, e As EventArgs) Handles chkDimensioniAutomatiche.CheckedChanged
        If Visible Then DisegnaCurvature()
    End Sub

    Private Sub btnLimitiAssi_Click(sender As Object, e As EventArgs) Handles btnLimitiAssi.Click
        frmMomentoCurvaturaLimitiAssi.ShowDialog()
    End Sub

    Private Sub btnGriglia_Click(sender As Object, e As EventArgs) Handles btnGriglia.Click
        frmMomentoCurvaturaGriglia.ShowDialog()
    End Sub

    Private Sub btnValoriLimite_Click(sender As Object, e As EventArgs) Handles btnValoriLimite.Click
        frmMomentoCurvaturaValoriLimite.ShowDialog()
    End Sub

End Class
