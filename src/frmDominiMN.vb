''' <summary>
''' Draws with GDI+ the M-N domains of the original, degraded and repaired sections, Mx (the 0
''' degree domains) on the left and My (the 90 degree domains) on the right, with the design loads
''' as numbered points. The axes come from the data while chkDimensioniAutomatiche is ticked, else
''' from frmDominiMNLimitiAssi and frmDominiMNGriglia. Text and margins follow the window's size
''' against its starting size (Dominio_Baseiniziale, Dominio_Altezzainiziale).
''' </summary>
Public Class frmDominiMN

    'Limiti degli assi (kN, kNm) e passi della griglia del disegno
    Private Nminimo, Nmassimo, Mminimo, Mmassimo, PassoN, PassoM As Double

    ''' <summary>
    ''' Redraws the domains. With chkDimensioniAutomatiche unticked it first reads the axis limits
    ''' and grid steps from the two dialogs' boxes.
    ''' </summary>
    Public Sub DisegnaDomini()
        If chkDimensioniAutomatiche.Checked = False Then
            Nminimo = CDbl(frmDominiMNLimitiAssi.txtXminimo.Text)
            Nmassimo = CDbl(frmDominiMNLimitiAssi.txtXmassimo.Text)
            Mminimo = CDbl(frmDominiMNLimitiAssi.txtYminimo.Text)
            Mmassimo = CDbl(frmDominiMNLimitiAssi.txtYmassimo.Text)
            PassoN = CDbl(frmDominiMNGriglia.txtXgrid.Text)
            PassoM = CDbl(frmDominiMNGriglia.txtYgrid.Text)
        End If
        picDisegno.Invalidate()
    End Sub

    'Limiti che contengono i sei domini e i punti di progetto, arrotondati al passo della griglia
    Private Sub LimitiAutomatici()
        Nminimo = 0 : Nmassimo = 0 : Mminimo = 0 : Mmassimo = 0
        For Each Dom As DominioRetto In {DominioOriginaria_X_0, DominioDegrado_X_0, DominioIntervento_X_0, DominioOriginaria_X_90, DominioDegrado_X_90, DominioIntervento_X_90}
            If Dom.Elementi > 0 Then
                Nminimo = Math.Min(Nminimo, Dom.Nmin) : Nmassimo = Math.Max(Nmassimo, Dom.Nmax)
                Mminimo = Math.Min(Mminimo, Dom.Mmin) : Mmassimo = Math.Max(Mmassimo, Dom.Mmax)
            End If
        Next
        For i As Integer = 1 To NumeroSollecitazioni
            With SollecitazioniProgetto(i)
                Nminimo = Math.Min(Nminimo, .N) : Nmassimo = Math.Max(Nmassimo, .N)
                Mminimo = Math.Min(Mminimo, Math.Min(.MX, .MY)) : Mmassimo = Math.Max(Mmassimo, Math.Max(.MX, .MY))
            End With
        Next
        PassoN = PassoGriglia(Nmassimo - Nminimo)
        PassoM = PassoGriglia(Mmassimo - Mminimo)
        Nminimo = (Math.Floor(Nminimo / PassoN) - 1) * PassoN
        Nmassimo = (Math.Ceiling(Nmassimo / PassoN) + 1) * PassoN
        Mminimo = (Math.Floor(Mminimo / PassoM) - 1) * PassoM
        Mmassimo = (Math.Ceiling(Mmassimo / PassoM) + 1) * PassoM
    End Sub

    'Passo 1, 2 o 5 per una potenza di dieci, per circa otto intervalli
    Private Function PassoGriglia(ByVal Intervallo As Double) As Double
        If Intervallo <= 0 Then Return 1
        Dim Base As Double = 10 ^ Math.Floor(Math.Log10(Intervallo / 8))
        For Each Fattore As Double In {1, 2, 5}
            If Intervallo / (Fattore * Base) <= 10 Then Return Fattore * Base
        Next
        Return 10 * Base
    End Function

    Private Sub picDisegno_Paint(sender As Object, e As PaintEventArgs) Handles picDisegno.Paint
        If chkDimensioniAutomatiche.Checked Then LimitiAutomatici()
        Dim Scala As Single = 1
        If Dominio_Baseiniziale > 0 And Dominio_Altezzainiziale > 0 Then Scala = Math.Max(0.6, Math.Min(Width / Dominio_Baseiniziale, Height / Dominio_Altezzainiziale))
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim Meta As Integer = picDisegno.ClientSize.Width \ 2
        Using Carattere As New Font("Microsoft Sans Serif", 8.25! * Scala)
            DisegnaGrafico(e.Graphics, New Rectangle(0, 0, Meta, picDisegno.ClientSize.Height), "Mx", {DominioOriginaria_X_0, DominioDegrado_X_0, DominioIntervento_X_0}, Scala, Carattere)
            DisegnaGrafico(e.Graphics, New Rectangle(Meta, 0, Meta, picDisegno.ClientSize.Height), "My", {DominioOriginaria_X_90, DominioDegrado_X_90, DominioIntervento_X_90}, Scala, Carattere)
        End Using
    End Sub

    ''' <summary>
    ''' One chart in Area: grid, axes with values, the three domains (original, degraded,
    ''' repaired) and the design points (N, MX) or (N, MY), with title and legend.
    ''' </summary>
    Private Sub DisegnaGrafico(ByVal g As Graphics, ByVal Area As Rectangle, ByVal Momento As String, ByVal Domini As DominioRetto(), ByVal Scala As Single, ByVal Carattere As Font)
        Dim Grafico As New RectangleF(Area.Left + 70 * Scala, Area.Top + 40 * Scala, Area.Width - 90 * Scala, Area.Height - 85 * Scala)
        If Grafico.Width <= 0 Or Grafico.Height <= 0 Or Nmassimo <= Nminimo Or Mmassimo <= Mminimo Then Exit Sub
        Dim Px = Function(N As Double) CSng(Grafico.Left + (N - Nminimo) / (Nmassimo - Nminimo) * Grafico.Width)
        Dim Py = Function(M As Double) CSng(Grafico.Bottom - (M - Mminimo) / (Mmassimo - Mminimo) * Grafico.Height)
        Dim Centrato As New StringFormat With {.Alignment = StringAlignment.Center}
        Dim Destra As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}

        'Griglia con i valori sugli assi
        Dim Valore As Double
        If PassoN > 0 Then
            Valore = Math.Ceiling(Nminimo / PassoN) * PassoN
            Do While Valore <= Nmassimo
                g.DrawLine(Pens.Gainsboro, Px(Valore), Grafico.Top, Px(Valore), Grafico.Bottom)
                g.DrawString(Math.Round(Valore, 2).ToString(), Carattere, Brushes.Black, Px(Valore), Grafico.Bottom + 3 * Scala, Centrato)
                Valore += PassoN
            Loop
        End If
        If PassoM > 0 Then
            Valore = Math.Ceiling(Mminimo / PassoM) * PassoM
            Do While Valore <= Mmassimo
                g.DrawLine(Pens.Gainsboro, Grafico.Left, Py(Valore), Grafico.Right, Py(Valore))
                g.DrawString(Math.Round(Valore, 2).ToString(), Carattere, Brushes.Black, Grafico.Left - 3 * Scala, Py(Valore), Destra)
                Valore += PassoM
            Loop
        End If
        g.DrawRectangle(Pens.Gray, Grafico.X, Grafico.Y, Grafico.Width, Grafico.Height)
        If Nminimo < 0 And Nmassimo > 0 Then g.DrawLine(Pens.Black, Px(0), Grafico.Top, Px(0), Grafico.Bottom)
        If Mminimo < 0 And Mmassimo > 0 Then g.DrawLine(Pens.Black, Grafico.Left, Py(0), Grafico.Right, Py(0))
        g.DrawString("N [kN]", Carattere, Brushes.Black, Grafico.Left + Grafico.Width / 2, Grafico.Bottom + 22 * Scala, Centrato)
        g.DrawString(Momento & " [kNm]", Carattere, Brushes.Black, Grafico.Left, Grafico.Top - 18 * Scala)
        Using Titolo As New Font(Carattere.FontFamily, Carattere.Size * 1.3!, FontStyle.Bold)
            g.DrawString("Dominio M - N  (" & Momento & ")", Titolo, Brushes.Black, Grafico.Left + Grafico.Width / 2, Area.Top + 5 * Scala, Centrato)
        End Using

        'Domini e legenda, poi i punti di progetto numerati
        Dim Nomi As String() = {"Originaria", "Degrado", "Intervento"}
        Dim Colori As Color() = {Color.Blue, Color.Red, Color.Green}
        'Spessori decrescenti, così le curve che coincidono restano visibili tutte e tre
        Dim Spessori As Single() = {4.5!, 3.0!, 1.5!}
        g.SetClip(Grafico)
        For k As Integer = 0 To 2
            Using Penna As New Pen(Colori(k), Spessori(k) * Scala)
                If Domini(k).Elementi > 1 Then
                    Dim Punti(Domini(k).Elementi - 1) As PointF
                    For j As Integer = 1 To Domini(k).Elementi
                        Punti(j - 1) = New PointF(Px(Domini(k).N(j)), Py(Domini(k).M(j)))
                    Next
                    g.DrawLines(Penna, Punti)
                End If
                Dim YLegenda As Single = Grafico.Top + (8 + 16 * k) * Scala
                g.DrawLine(Penna, Grafico.Left + 8 * Scala, YLegenda, Grafico.Left + 30 * Scala, YLegenda)
                g.DrawString(Nomi(k), Carattere, Brushes.Black, Grafico.Left + 34 * Scala, YLegenda, New StringFormat With {.LineAlignment = StringAlignment.Center})
            End Using
        Next
        For i As Integer = 1 To NumeroSollecitazioni
            Dim M As Double = If(Momento = "Mx", SollecitazioniProgetto(i).MX, SollecitazioniProgetto(i).MY)
            Dim R As Single = 4 * Scala
            g.FillEllipse(Brushes.Black, Px(SollecitazioniProgetto(i).N) - R, Py(M) - R, 2 * R, 2 * R)
            g.DrawString(i.ToString(), Carattere, Brushes.Black, Px(SollecitazioniProgetto(i).N) + R, Py(M) - 4 * R)
        Next
        g.ResetClip()
    End Sub

    Private Sub picDisegno_Resize(sender As Object, e As EventArgs) Handles picDisegno.Resize
        picDisegno.Invalidate()
    End Sub

    Private Sub chkDimensioniAutomatiche_CheckedChanged(sender As Object, e As EventArgs) Handles chkDimensioniAutomatiche.CheckedChanged
        DisegnaDomini()
    End Sub

    Private Sub btnLimitiAssi_Click(sender As Object, e As EventArgs) Handles btnLimitiAssi.Click
        frmDominiMNLimitiAssi.ShowDialog()
    End Sub

    Private Sub btnGriglia_Click(sender As Object, e As EventArgs) Handles btnGriglia.Click
        frmDominiMNGriglia.ShowDialog()
    End Sub

    Private Sub btnEstremi_Click(sender As Object, e As EventArgs) Handles btnEstremi.Click
        frmDominiMNEstremi.ShowDialog()
    End Sub

    Private Sub btnVerifiche_Click(sender As Object, e As EventArgs) Handles btnVerifiche.Click
        frmVerificheMN.ShowDialog()
    End Sub

End Class
