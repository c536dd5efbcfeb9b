Public Class MomentoCurvaturaTest

    ''' <summary>
    ''' A square section of side Lato (300 is the default one) with four bars Ø16 at 40 from the
    ''' faces, decay of 20 on the top entered in frmDegrado and a repair layer of 30 on the top
    ''' entered in frmIntervento,
    ''' then Analisi > Elabora and Analisi > Domini di Resistenza, with the starting discretisation
    ''' (20 + 20 domain planes, 50 curvature steps). No diagram is left from other tests.
    ''' </summary>
    Private Sub SezioneConDomini(Optional ByVal Lato As Integer = 300)
        Ui.NuovoProgetto()
        N1 = 20 : N2 = 20 : N_Chi = 50
        For Each D As MomentoCurvatura In {MomentoCurvaturaOriginaria_X_0, MomentoCurvaturaDegrado_X_0, MomentoCurvaturaIntervento_X_0,
                                           MomentoCurvaturaOriginaria_X_90, MomentoCurvaturaDegrado_X_90, MomentoCurvaturaIntervento_X_90}
            D.Elementi = 0
        Next
        Ui.Esegui(Sub()
                      SezioneBaseInput.B1 = Lato : SezioneBaseInput.H1 = Lato
                      Ui.BarreEsistenti({{40, 40, 16}, {Lato - 40, 40, 16}, {40, Lato - 40, 16}, {Lato - 40, Lato - 40, 16}})
                      Ui.DegradoEIntervento("0,0,20", "0,0,30")
                      With Finestre.frmPrincipale
                          .AnalizzaSezioneToolStripMenuItem.PerformClick()
                          .DominiDiResistenzaToolStripMenuItem.PerformClick()
                      End With
                  End Sub)
    End Sub

    'Analisi > Diagrammi Momento-Curvatura: Nsd, asse e sezioni spuntate, poi Calcola
    Private Sub Calcola(ByVal Testo As String, ByVal Mx As Boolean)
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem1.PerformClick(),
                  Sub(Finestra)
                      Dim Calcolo = CType(Finestra, frmCalcolaMomentoCurvatura)
                      Calcolo.txtNSD.Text = Testo
                      If Mx Then Calcolo.rdb1.Checked = True Else Calcolo.rdb2.Checked = True
                      Calcolo.chkOriginaria.Checked = True
                      Calcolo.ChkDegrado.Checked = True
                      Calcolo.chkIntervento.Checked = True
                      Calcolo.btnCalcola.PerformClick()
                      If Calcolo.Visible Then Calcolo.Close()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Nsd 300 kN with Mx on the three sections: each diagram ends at the ultimate point that the
    ''' domain gives at Nsd, its moment rises with curvature, the steps are ChiUlt / N_Chi with
    ''' none of the first 20 lost, and the intact section's moment at one curvature matches a hand
    ''' calculation.
    ''' </summary>
    <Fact>
    Public Sub DiagrammiFinoAlPuntoUltimoDelDominio()
        SezioneConDomini()
        Calcola("300", True)
        Assert.Equal({"Elaborazione dei diagrammi completata"}, Ui.Messaggi)
        Assert.True(Finestre.frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem.Enabled)
        Assert.Equal(300, Nsd)

        Dim Diagrammi() As MomentoCurvatura = {MomentoCurvaturaOriginaria_X_0, MomentoCurvaturaDegrado_X_0, MomentoCurvaturaIntervento_X_0}
        Dim Domini() As DominioRetto = {DominioOriginaria_X_0, DominioDegrado_X_0, DominioIntervento_X_0}
        Dim ChiUlt() As Double = {ORI_X0_ChiUlt, DEG_X0_ChiUlt, INT_X0_ChiUlt}
        Dim MUlt() As Double = {ORI_X0_M_Ult, DEG_X0_M_Ult, INT_X0_M_Ult}
        For k As Integer = 0 To 2
            Dim D = Diagrammi(k)
            Dim Dom = Domini(k)
            ' Punto ultimo: interpolazione lineare del ramo superiore del dominio su N = 300
            Dim j As Integer = 1
            Do While Dom.N(j + 1) < 300
                j += 1
            Loop
            Dim t As Double = (300 - Dom.N(j)) / (Dom.N(j + 1) - Dom.N(j))
            Assert.Equal(Dom.Curvatura(j) + t * (Dom.Curvatura(j + 1) - Dom.Curvatura(j)), ChiUlt(k), 9)
            Assert.Equal(Dom.M(j) + t * (Dom.M(j + 1) - Dom.M(j)), MUlt(k), 2)
            Assert.Equal(ChiUlt(k), D.Curvatura(D.Elementi))
            Assert.Equal(MUlt(k), D.M(D.Elementi))

            Dim Passo As Double = Math.Round(ChiUlt(k) / N_Chi, 8)
            Assert.InRange(D.Elementi, 21, N_Chi)
            For i As Integer = 1 To D.Elementi - 1
                Assert.True(D.M(i + 1) > D.M(i) - 0.5, "M scende al punto " & (i + 1))
                If i <= 20 Then Assert.Equal(i * Passo, D.Curvatura(i), 12)
            Next
            Assert.True(D.M(D.Elementi) > D.M(1) + 20)
        Next
        Assert.Equal(MomentoAMano(MomentoCurvaturaOriginaria_X_0.Curvatura(10), 300), MomentoCurvaturaOriginaria_X_0.M(10), 0.5)

        ' 500 x 500 at 1000 kN: at the 15th curvature the first strain step already passes Nsd.
        SezioneConDomini(500)
        Calcola("1000", True)
        For i As Integer = 1 To 20
            Assert.Equal(i * Math.Round(ORI_X0_ChiUlt / N_Chi, 8), MomentoCurvaturaOriginaria_X_0.Curvatura(i), 12)
        Next
    End Sub

    ''' <summary>
    ''' Nsd between the Nmax of the degraded domain (1498 kN) and that of the original one (1583
    ''' kN): the degraded diagram is emptied with its ultimate values, the others are computed, and
    ''' the view draws without it. An empty Nsd (the box takes digits only and opens empty) gets its
    ''' message, leaves the diagrams alone and keeps the window open.
    ''' </summary>
    <Fact>
    Public Sub NsdOltreNmaxSvuotaIlDiagrammaENsdNonValidoVieneRifiutato()
        SezioneConDomini()
        Calcola("1550", True)
        Assert.Equal({"Elaborazione dei diagrammi completata"}, Ui.Messaggi)
        Assert.Equal(0, MomentoCurvaturaDegrado_X_0.Elementi)
        Assert.Equal({0.0, 0.0}, {DEG_X0_ChiUlt, DEG_X0_M_Ult})
        Assert.True(MomentoCurvaturaOriginaria_X_0.Elementi > 1 And MomentoCurvaturaIntervento_X_0.Elementi > 1)
        Dim Righe As New List(Of String)
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem.PerformClick(),
                  Sub(Finestra)
                      If TypeOf Finestra Is frmMomentoCurvatura Then
                          Finestre.frmMomentoCurvatura.btnValoriLimite.PerformClick()
                      Else
                          For Each Riga As DataGridViewRow In Finestre.frmMomentoCurvaturaValoriLimite.dgvValoriLimite.Rows
                              Righe.Add(Riga.Cells(0).Value & " " & Riga.Cells(1).Value)
                          Next
                      End If
                      Finestra.Close()
                  End Sub)
        Assert.Empty(Ui.Messaggi)
        Assert.Equal({"Originaria Mx", "Intervento Mx"}, Righe)

        Dim Elementi As Integer = MomentoCurvaturaOriginaria_X_0.Elementi
        Dim Aperta As Boolean
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem1.PerformClick(),
                  Sub(Finestra)
                      With Finestre.frmCalcolaMomentoCurvatura
                          .rdb1.Checked = True
                          .chkOriginaria.Checked = True
                          .btnCalcola.PerformClick()
                          Aperta = .Visible
                      End With
                      Finestra.Close()
                  End Sub)
        Assert.Equal({"Sforzo normale di progetto non valido"}, Ui.Messaggi)
        Assert.True(Aperta)
        Assert.Equal(1550, Nsd)
        Assert.Equal(Elementi, MomentoCurvaturaOriginaria_X_0.Elementi)
    End Sub

    ''' <summary>
    ''' Visualizza > Diagrammi Momento - Curvatura draws the three Mx curves scaled to the data;
    ''' Limiti Assi (curvature up to 2000 x 10^-7 1/mm) puts the original section's ultimate point
    ''' where that scale says; a grid step that is not a number is refused and its dialog stays
    ''' open, a finer grid changes the drawing; Valori Limite lists ChiUlt, M_Ult and Nsd.
    ''' </summary>
    <Fact>
    Public Sub VisualizzaDisegnaIDiagrammiEApreLeFinestreCompagne()
        SezioneConDomini()
        Calcola("300", True)
        Dim Aperte As New List(Of String)
        Dim Automatico, Limiti, Griglia As Bitmap
        Dim Valori As String = Nothing
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiagrammiMomentoCurvaturaToolStripMenuItem.PerformClick(),
                  Sub(Finestra)
                      Aperte.Add(Finestra.Name)
                      Select Case Finestra.Name
                          Case "frmMomentoCurvatura"
                              With Finestre.frmMomentoCurvatura
                                  Automatico = New Bitmap(.picDiagramma.Image)
                                  .btnLimitiAssi.PerformClick()
                                  Limiti = New Bitmap(.picDiagramma.Image)
                                  .btnGriglia.PerformClick()
                                  Griglia = New Bitmap(.picDiagramma.Image)
                                  Aperte.Add(CStr(.chkDimensioniAutomatiche.Checked))
                                  .btnValoriLimite.PerformClick()
                              End With
                          Case "frmMomentoCurvaturaLimitiAssi"
                              Finestre.frmMomentoCurvaturaLimitiAssi.txtYminimo.Text = ""
                              Aperte.Add(Ui.Tasto(Finestre.frmMomentoCurvaturaLimitiAssi.txtYminimo, "-"c))
                              Finestre.frmMomentoCurvaturaLimitiAssi.txtYminimo.Text = "-100"
                              Finestre.frmMomentoCurvaturaLimitiAssi.txtXmassimo.Text = "2000"
                              Finestre.frmMomentoCurvaturaLimitiAssi.btnOK.PerformClick()
                          Case "frmMomentoCurvaturaGriglia"
                              Finestre.frmMomentoCurvaturaGriglia.txtXgrid.Text = ""
                              Finestre.frmMomentoCurvaturaGriglia.btnOK.PerformClick()
                              Aperte.Add(CStr(Finestra.Visible))
                              Finestre.frmMomentoCurvaturaGriglia.txtXgrid.Text = "1"
                              Aperte.Add(Ui.Tasto(Finestre.frmMomentoCurvaturaGriglia.txtXgrid, "."c))
                              Finestre.frmMomentoCurvaturaGriglia.txtXgrid.Text = "100"
                              Finestre.frmMomentoCurvaturaGriglia.btnOK.PerformClick()
                          Case "frmMomentoCurvaturaValoriLimite"
                              With Finestre.frmMomentoCurvaturaValoriLimite
                                  Valori = .lblNsd.Text & " " & .dgvValoriLimite.Rows.Count & " " & .dgvValoriLimite.Rows(0).Cells(2).Value & " " & .dgvValoriLimite.Rows(0).Cells(3).Value
                              End With
                      End Select
                      If Finestra.Visible Then Finestra.Close()
                  End Sub)
        Assert.Equal({"frmMomentoCurvatura", "frmMomentoCurvaturaLimitiAssi", "-", "frmMomentoCurvaturaGriglia", "True", ChrW(Sep), "False", "frmMomentoCurvaturaValoriLimite"}, Aperte)
        Assert.Equal({"Limiti degli assi o intervalli della griglia non validi"}, Ui.Messaggi)
        ' Le tre curve: blu l'originaria, rossa la degradata, verde quella di intervento
        Assert.All({0, 1, 2}, Sub(Canale) Assert.True(Ui.Pixel(Automatico, Canale) > 300))
        ' Curvatura x 10^7 su un asse di 2000 che parte a 75 px e lascia 25 px a destra
        Dim Atteso As Double = 75 + ORI_X0_ChiUlt * 10000000.0 / 2000 * (Limiti.Width - 100)
        Assert.InRange(UltimoBlu(Limiti), Atteso - 6, Atteso + 6)
        Assert.True(Math.Abs(UltimoBlu(Automatico) - Atteso) > 50)
        ' La griglia piu' fitta aggiunge linee grigie
        Assert.True(Grigi(Griglia) > Grigi(Limiti) + 1000)
        Assert.Equal("Nsd = 300 kN 3 " & ORI_X0_ChiUlt.ToString("0.000000000") & " " & ORI_X0_M_Ult.ToString("0.00"), Valori)
    End Sub

    'Ascissa del pixel blu piu' a destra nella meta' alta del disegno (sopra la legenda)
    Private Shared Function UltimoBlu(ByVal Immagine As Bitmap) As Integer
        For x As Integer = Immagine.Width - 1 To 0 Step -1
            For y As Integer = 0 To Immagine.Height \ 2
                Dim c As Color = Immagine.GetPixel(x, y)
                If c.B > 200 And c.R < 60 And c.G < 60 Then Return x
            Next
        Next
        Return -1
    End Function

    Private Shared Function Grigi(ByVal Immagine As Bitmap) As Integer
        Dim Conta As Integer = 0
        For x As Integer = 0 To Immagine.Width - 1
            For y As Integer = 0 To Immagine.Height - 1
                Dim c As Color = Immagine.GetPixel(x, y)
                If c.R = c.G And c.G = c.B And c.R > 180 And c.R < 250 Then Conta += 1
            Next
        Next
        Return Conta
    End Function

    ''' <summary>
    ''' M (kNm) of the intact section at curvature Chi (1/mm) and N = Nsd (kN), about mid-height:
    ''' 3000 strips of concrete with the parabola-rectangle law and no tension (fcd = 0.85 * 25 / 1.5,
    ''' 0.002, 0.0035), two layers of 2 Ø16 at 40 from the faces, elastic-plastic (fyd = 440 / 1.15,
    ''' E = 200000; strains stay below eu here). The centroid strain is found by halving on N.
    ''' </summary>
    Private Function MomentoAMano(ByVal Chi As Double, ByVal Nsd As Double) As Double
        Dim fcd As Double = 0.85 * 25 / 1.5
        Dim fyd As Double = 440 / 1.15
        Dim Sforzi = Function(EpsG As Double) As Double()
                         Dim N As Double = 0, M As Double = 0
                         For k As Integer = 0 To 2999
                             Dim y As Double = (k + 0.5) * 0.1 - 150
                             Dim e As Double = EpsG + Chi * y
                             Dim s As Double = 0
                             If e > 0 And e < 0.002 Then s = fcd * e / 0.002 * (2 - e / 0.002)
                             If e >= 0.002 And e <= 0.0035 Then s = fcd
                             N += s * 300 * 0.1
                             M += s * 300 * 0.1 * y
                         Next
                         For Each y As Double In {-110.0, 110.0}
                             Dim s As Double = Math.Max(-fyd, Math.Min(fyd, 200000 * (EpsG + Chi * y)))
                             N += s * 402.12
                             M += s * 402.12 * y
                         Next
                         Return {N / 1000, M / 1000 ^ 2}
                     End Function
        Dim Basso As Double = -0.01, Alto As Double = 0.0035
        For Passo As Integer = 1 To 60
            Dim Medio As Double = (Basso + Alto) / 2
            If Sforzi(Medio)(0) < Nsd Then Basso = Medio Else Alto = Medio
        Next
        Return Sforzi(Basso)(1)
    End Function

End Class
