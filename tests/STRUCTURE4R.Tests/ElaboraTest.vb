Public Class ElaboraTest

    ''' <summary>
    ''' Analisi > Elabora on the default section, then on a T section (B1 = B2 = B3 = 200,
    ''' H1 = 400, H2 = 200) with four bars, decay on the web bottom (40) and the top (20) entered in
    ''' frmDegrado, and a repair layer (60 under the web, 20 on top) entered in frmIntervento.
    ''' </summary>
    <Fact>
    Public Sub ElaboraCostruisceLeSezioniOriginariaDegradataEDiIntervento()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub() Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick())
        Assert.Equal({"Geometria elaborata correttamente"}, Ui.Messaggi)
        Assert.Equal(90000, SezioneOriginaria.AreaR, 3)
        Assert.True(Finestre.frmPrincipale.DominiDiResistenzaToolStripMenuItem.Enabled)

        Ui.Esegui(Sub()
                      ' Geometry and bars as the section and bar windows store them.
                      With SezioneBaseInput
                          .Tipo = "T"
                          .B1 = 200 : .B2 = 200 : .B3 = 200 : .H1 = 400 : .H2 = 200
                      End With
                      Ui.BarreEsistenti({{230, 30, 16}, {370, 30, 16}, {30, 570, 16}, {570, 570, 16}})
                      Ui.DegradoEIntervento("40,0,0,0,20", "60,0,0,0,20")
                      With Finestre.frmPrincipale
                          .AnalizzaSezioneToolStripMenuItem.PerformClick()
                      End With
                  End Sub)
        Assert.Equal({"Geometria elaborata correttamente"}, Ui.Messaggi)

        ' Fibres of 20 x 20 on the T, and of 20 x 18 on the degraded one (40 <= y <= 580).
        Assert.Equal(200000, SezioneOriginaria_0.AreaR, 3)
        Assert.Equal(180000, SezioneDegrado_0.AreaR, 3)
        Assert.Equal(0, Somma(SezioneDegrado_0, Function(i, j) SezioneDegrado_0.PienoVuoto_RINF_R(i, j)))
        ' The two bars under the web (y = 30) lie in the removed strip; the frame starts at y = 40.
        Assert.Equal({0, 0, 201.06, 201.06}, {1, 2, 3, 4}.Select(Function(i) Math.Round(SezioneDegrado_0.Area_ArmatureEsistenti(i), 2)))
        Assert.Equal(530, SezioneDegrado_0.YR_ArmatureEsistenti(3))

        ' The repaired section starts 20 below the original one: its bars are moved up by 20,
        ' once, all four kept, and the repair product fills the applied layer only.
        With SezioneIntervento_0
            Assert.True(.Ripristinata)
            Assert.Equal({50.0, 50, 590, 590}, {1, 2, 3, 4}.Select(Function(i) .YR_ArmatureEsistenti(i)))
            Assert.All({1, 2, 3, 4}, Sub(i) Assert.Equal(201.06, .Area_ArmatureEsistenti(i), 2))
            Dim Errate As Integer = 0
            For j As Integer = 1 To .NyR
                For i As Integer = 1 To .NxR
                    Dim x As Double = .XiR(i, j)
                    Dim y As Double = .YiR(i, j) - 20
                    Dim Anima As Boolean = x > 200 And x < 400
                    Dim Attesa As Integer = 0
                    If (y > 400 And y < 580) Or (Anima And y > 40 And y < 400) Then Attesa = 1
                    If (y > 580 And y < 600) Or (Anima And y > -20 And y < 40) Then Attesa = 2
                    If .PienoVuoto_CLS_R(i, j) + 2 * .PienoVuoto_RINF_R(i, j) <> Attesa Then Errate += 1
                Next
            Next
            Assert.Equal(0, Errate)
            Assert.True(Somma(SezioneIntervento_0, Function(i, j) .PienoVuoto_RINF_R(i, j)) > 0)
        End With

        ' Every calculation section has its bottom at y = 0; the 90 degree ones are turned.
        For Each Sez In {SezioneOriginaria, SezioneOriginaria_0, SezioneOriginaria_90, SezioneDegrado, SezioneDegrado_0, SezioneDegrado_90, SezioneIntervento, SezioneIntervento_0, SezioneIntervento_90}
            Assert.Equal(0, Sez.YminR)
        Next
        Assert.Equal({600.0, 600, 540, 620}, {SezioneOriginaria_90.BaseR, SezioneOriginaria_90.AltezzaR, SezioneDegrado_90.BaseR, SezioneIntervento_90.BaseR})
        Assert.Equal(600, SezioneIntervento_90.AltezzaR)
    End Sub

    Private Function Somma(ByVal Sez As Sezione, ByVal Valore As Func(Of Integer, Integer, Double)) As Double
        Dim Totale As Double = 0
        For j As Integer = 1 To Sez.NyR
            For i As Integer = 1 To Sez.NxR
                Totale += Valore(i, j)
            Next
        Next
        Return Totale
    End Function

End Class
