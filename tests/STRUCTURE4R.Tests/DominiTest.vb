''' <summary>
''' Analisi > Domini di Resistenza (CalcolaDominioRetto, then Verifiche_MN) and Visualizza >
''' Domini M - N with its companion windows.
''' </summary>
Public Class DominiTest

    'Quattro barre da 16 mm FeB44k a 40 mm dai lembi della sezione 300 x 300 di partenza
    Private Shared Sub QuattroBarre()
        ' Each triple is x, y and diameter in mm: four 16 mm bars at 40 and 260 = 300 - 40, one
        ' per corner of the 300 x 300 section. The intervention section is built from the base one
        ' only after the base's coordinates are set.
        Ui.Esegui(Sub()
                      Ui.BarreEsistenti({{40, 40, 16}, {260, 40, 16}, {260, 260, 16}, {40, 260, 16}})
                      With SezioneBaseInput
                          .DefinisciCoordinate()
                      End With
                      SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
                      SezioneInterventoInput.DefinisciCoordinate()
                      SezioneInterventoInput.ModificaRiferimento()
                      AttivaMenuStepIniziale()
                  End Sub)
    End Sub

    'Le sollecitazioni entrano dalla loro finestra (Input > Sollecitazioni)
    Private Shared Sub Sollecitazioni(ParamArray Carichi As Double()())
        ' Each load is {N, MsdX, MsdY}, added as one row by btnAggiungi. The argument order is
        ' therefore the row order, and the result arrays index those rows from 1.
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.SollecitazioniNMToolStripMenuItem.PerformClick()
                      With Finestre.frmSollecitazioni
                          For Each Carico As Double() In Carichi
                              .txtNsd.Text = CStr(Carico(0)) : .txtMsdX.Text = CStr(Carico(1)) : .txtMsdY.Text = CStr(Carico(2))
                              .btnAggiungi.PerformClick()
                          Next
                          .Close()
                      End With
                  End Sub)
    End Sub

    ''' <summary>
    ''' These are the six domains every test checks alike: the original, degraded and intervention
    ''' sections, each at 0 and at 90.
    ''' </summary>
    Private Shared ReadOnly Property Domini As DominioRetto()
        Get
            Return {DominioOriginaria_X_0, DominioOriginaria_X_90, DominioDegrado_X_0, DominioDegrado_X_90, DominioIntervento_X_0, DominioIntervento_X_90}
        End Get
    End Property

    'Le regole che Verifiche_MN e il momento-curvatura leggono nel dominio
    Private Shared Sub RegoleDelDominio(ByVal Dom As DominioRetto)
        ' For example, with Elementi = 200, Meta = 100. N rises from Nmin at point 1 to Nmax at
        ' point 100, then falls back to Nmin at point 200. Points 1-100 form the upper branch and
        ' points 101-200 the lower one.
        Dim Meta As Integer = Dom.Elementi \ 2
        Assert.True(Dom.Elementi > 2 And Dom.Elementi Mod 2 = 0, "Elementi pari")
        Assert.Equal(Dom.Nmin, Dom.N(1))
        Assert.Equal(Dom.Nmin, Dom.N(Dom.Elementi))
        Assert.Equal(Dom.Nmax, Dom.N(Meta))
        ' At j = Meta a fall is already expected, so point Meta is the single peak.
        For j As Integer = 1 To Dom.Elementi - 1
            ' N cresce fino a Elementi/2 e poi cala, mai due punti di fila con lo stesso N
            Assert.True(If(j < Meta, Dom.N(j + 1) > Dom.N(j), Dom.N(j + 1) < Dom.N(j)), "N al punto " & j)
        Next
        For j As Integer = 1 To Dom.Elementi
            ' Ramo superiore: M e curvatura >= 0; ramo inferiore: <= 0
            If j <= Meta Then Assert.True(Dom.M(j) >= 0 And Dom.Curvatura(j) >= 0, "ramo superiore " & j)
            If j > Meta Then Assert.True(Dom.M(j) <= 0 And Dom.Curvatura(j) <= 0, "ramo inferiore " & j)
            Assert.InRange(Dom.M(j), Dom.Mmin, Dom.Mmax)
        Next
    End Sub

    <Fact>
    Public Sub DominiDiResistenzaDannoIValoriCalcolatiAMano()
        Ui.NuovoProgetto()
        Ui.ElaboraDomini()
        ' The completion message must be the last one shown, and it enables Visualizza > Domini M
        ' - N, which is off after a new project.
        Assert.Equal("Elaborazione dei domini completata", Ui.Messaggi.Last())
        Assert.True(Finestre.frmPrincipale.DominiMNToolStripMenuItem.Enabled)
        ' 300 x 300 senza barre, trazione esclusa: fcd 14.17 su tutta l'area a ec2, nulla a trazione
        For Each Dom As DominioRetto In Domini
            ' 300 x 300 = 90000 mm2, and 90000 x 14.17 / 1000 = 1275.3 kN, compared to one decimal
            ' place.
            Assert.Equal(1275.3, Dom.Nmax, 1)
            Assert.Equal(0.0, Dom.Nmin, 2)
            RegoleDelDominio(Dom)
        Next

        ' Quattro barre da 16 FeB44k (fyd 382.61): -4 x 201.06 x 382.61 / 1000 a trazione pura
        QuattroBarre()
        Ui.ElaboraDomini()
        For Each Dom As DominioRetto In Domini
            ' Each bar is 201.06 mm2 = pi x 8 x 8, so 4 x 201.06 x 382.61 / 1000 = 307.71 kN. The
            ' bars add the same amount to Nmax: 1275.3 + 307.7 = 1583.0.
            Assert.Equal(-307.7, Dom.Nmin, 1)
            Assert.Equal(1275.3 + 307.7, Dom.Nmax, 1)
            Assert.True(Dom.Mmax > 0 And Dom.Mmin < 0)
            RegoleDelDominio(Dom)
        Next
    End Sub

    <Fact>
    Public Sub VerificheMNLeggonoIlRamoDelSegnoDelMomento()
        Ui.NuovoProgetto()
        QuattroBarre()
        ' All three loads are at N = 300 kN. Mx 30 passes and Mx 100 fails, which brackets MXrd,S
        ' between them; Mx -30 tests the lower branch.
        Sollecitazioni({300.0, 30.0, 0.0}, {300.0, 100.0, 0.0}, {300.0, -30.0, 0.0})
        Ui.ElaboraDomini()
        ' The ORI, DEG and INT results share one layout, one entry per load from index 1, so a
        ' single loop checks all three.
        For Each Risultato As Double()() In {
                New Double()() {ORI_Verifica, ORI_MXrdS, ORI_MXrdI}, New Double()() {DEG_Verifica, DEG_MXrdS, DEG_MXrdI}, New Double()() {INT_Verifica, INT_MXrdS, INT_MXrdI}}
            Dim Verifica = Risultato(0), MXrdS = Risultato(1), MXrdI = Risultato(2)
            Assert.True(MXrdS(1) > 30 And MXrdS(1) < 100, "MXrd,S a N = 300")
            Assert.True(Verifica(1) <= 1)
            Assert.True(Verifica(2) > 1)
            ' Il momento negativo si confronta con il ramo inferiore: rapporto positivo
            Assert.True(MXrdI(3) < 0)
            Assert.Equal(Math.Round(-30 / MXrdI(3), 2), Verifica(3))
            Assert.True(Verifica(3) > 0 And Verifica(3) <= 1)
        Next
    End Sub

    ''' <summary>
    ''' Renders picDisegno into a new bitmap of the box's size so its pixels can be examined. The
    ''' caller disposes the bitmap.
    ''' </summary>
    Private Shared Function Disegno() As Bitmap
        Dim Riquadro As PictureBox = Finestre.frmDominiMN.picDisegno
        Dim Immagine As New Bitmap(Riquadro.Width, Riquadro.Height)
        Riquadro.DrawToBitmap(Immagine, New Rectangle(Point.Empty, Immagine.Size))
        Return Immagine
    End Function

    <Fact>
    Public Sub DominiMNDisegnaIDominiEApreLeFinestreCompagne()
        Ui.NuovoProgetto()
        QuattroBarre()
        Sollecitazioni({300.0, 30.0, 10.0})
        ' Degrado di 40 mm sul lato inferiore e ripristino di 60 mm: tre domini diversi
        Ui.Esegui(Sub() Ui.DegradoEIntervento("40", "60"))
        Ui.ElaboraDomini()
        Dim Aperte As New List(Of String)
        ' Prima and Dopo get one value from Ui.Pixel per entry of Colori: Prima before the axis
        ' limits change, Dopo after.
        Dim Colori As Integer() = {0, 1, 2}
        Dim Prima, Dopo As Integer()
        ' Starts True, so the later False can only come from reading the check box after the
        ' limits dialog.
        Dim Automatiche As Boolean = True
        Dim Estremi As String = Nothing
        Dim RigheVerifiche As Integer
        Ui.Esegui(Sub() Finestre.frmPrincipale.DominiMNToolStripMenuItem.PerformClick(),
                  Sub(Finestra)
                      Aperte.Add(Finestra.Name)
                      Select Case Finestra.Name
                          Case "frmDominiMN"
                              ' Checking the box first means the later reading shows what the
                              ' limits dialog's OK did to it.
                              Finestre.frmDominiMN.chkDimensioniAutomatiche.Checked = True
                              Using Immagine As Bitmap = Disegno()
                                  Prima = Colori.Select(Function(c) Ui.Pixel(Immagine, c)).ToArray()
                              End Using
                              ' The limits dialog's own branch below fills it with 0 - 1000 kN.
                              ' Its OK must turn automatic dimensions off and change the drawing,
                              ' so Dopo differs from Prima.
                              Finestre.frmDominiMN.btnLimitiAssi.PerformClick()
                              Automatiche = Finestre.frmDominiMN.chkDimensioniAutomatiche.Checked
                              Using Immagine As Bitmap = Disegno()
                                  Dopo = Colori.Select(Function(c) Ui.Pixel(Immagine, c)).ToArray()
                              End Using
                              Finestre.frmDominiMN.btnGriglia.PerformClick()
                              Finestre.frmDominiMN.btnEstremi.PerformClick()
                              Finestre.frmDominiMN.btnVerifiche.PerformClick()
                              Finestra.Close()
                          Case "frmDominiMNLimitiAssi"
                              ' Solo il tratto 0 - 1000 kN: la parte tesa dei domini esce dal disegno
                              Finestre.frmDominiMNLimitiAssi.txtXminimo.Text = "0"
                              Finestre.frmDominiMNLimitiAssi.txtXmassimo.Text = "1000"
                              Finestre.frmDominiMNLimitiAssi.btnOK.PerformClick()
                          Case "frmDominiMNEstremi"
                              ' The first row's three cells are joined with spaces. Its numbers,
                              ' -307.71 and 1583.01, are the original domain's tension and
                              ' compression limits worked out in the first test.
                              With Finestre.frmDominiMNEstremi.dgvEstremi.Rows(0)
                                  Estremi = String.Join(" ", .Cells(0).Value, .Cells(1).Value, .Cells(2).Value)
                              End With
                              Finestra.Close()
                          Case "frmVerificheMN"
                              ' There is one row because a single load was entered.
                              RigheVerifiche = Finestre.frmVerificheMN.dgvVerifiche.Rows.Count
                              Finestra.Close()
                          Case Else
                              Finestra.Close()
                      End Select
                  End Sub)
        Assert.Equal({"frmDominiMN", "frmDominiMNLimitiAssi", "frmDominiMNGriglia", "frmDominiMNEstremi", "frmVerificheMN"}, Aperte)
        ' Le tre curve dei due grafici
        Assert.All(Prima, Sub(Conta) Assert.True(Conta > 1000))
        Assert.False(Automatiche)
        Assert.NotEqual(Prima, Dopo)
        Assert.Equal("Originaria - Mx -307.71 1583.01", Estremi)
        Assert.Equal(1, RigheVerifiche)
    End Sub

    <Fact>
    Public Sub LimitiEGrigliaRifiutanoValoriNonValidi()
        Ui.NuovoProgetto()
        Ui.ElaboraDomini()
        Dim Aperte As New List(Of String)
        Ui.Esegui(Sub() Finestre.frmPrincipale.DominiMNToolStripMenuItem.PerformClick(),
                  Sub(Finestra)
                      Select Case Finestra.Name
                          Case "frmDominiMN"
                              Finestre.frmDominiMN.chkDimensioniAutomatiche.Checked = True
                              Finestre.frmDominiMN.btnLimitiAssi.PerformClick()
                              Finestre.frmDominiMN.btnGriglia.PerformClick()
                              ' Read after both dialogs have been handled, so "True" shows that
                              ' the rejected values did not switch automatic dimensions off.
                              Aperte.Add(CStr(Finestre.frmDominiMN.chkDimensioniAutomatiche.Checked))
                          Case "frmDominiMNLimitiAssi"
                              With Finestre.frmDominiMNLimitiAssi
                                  ' A non-number brings the first message and empties the box,
                                  ' which is recorded as "[]".
                                  .txtXminimo.Text = "abc"
                                  .btnOK.PerformClick()
                                  Aperte.Add("[" & .txtXminimo.Text & "]")
                                  ' A numeric minimum that is not below the maximum brings the
                                  ' second message.
                                  .txtXminimo.Text = "2000"
                                  .btnOK.PerformClick()
                                  ' Typed but never confirmed with OK, so this value must not
                                  ' reach the drawing.
                                  .txtXminimo.Text = "-500"
                              End With
                          Case "frmDominiMNGriglia"
                              ' A zero interval brings the third message; 250 is then typed but
                              ' not confirmed.
                              Finestre.frmDominiMNGriglia.txtXgrid.Text = "0"
                              Finestre.frmDominiMNGriglia.btnOK.PerformClick()
                              Finestre.frmDominiMNGriglia.txtXgrid.Text = "250"
                      End Select
                      ' Le finestre restano aperte finché i valori non vanno
                      If Finestra.Visible Then Aperte.Add(Finestra.Name)
                      Finestra.Close()
                  End Sub)
        ' The messages must be exactly these three, in this order.
        Assert.Equal({"Valore di Sforzo normale minimo non valido", "Il valore minimo di un asse deve essere minore del massimo", "Valore di Intervallo Sforzo Normale non valido"}, Ui.Messaggi)
        ' Nessun valore rifiutato tocca il disegno, che resta a dimensioni automatiche
        Assert.Equal({"[]", "frmDominiMNLimitiAssi", "frmDominiMNGriglia", "True", "frmDominiMN"}, Aperte)
    End Sub

End Class
