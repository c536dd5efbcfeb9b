''' <summary>
''' The Input menu: each window opened from its menu item, given values as a user types them, and
''' the sections read back; then the values each window refuses.
''' </summary>
Public Class InputTest

    ''' <summary>
    ''' Choosing a new section type and confirming is expected to clear the existing bars and the
    ''' first decay set beforehand, while confirming an unchanged geometry keeps them. The geometry
    ''' must also reach SezioneInterventoInput, and the main window stays disabled for as long as
    ''' frmSezione is open.
    ''' </summary>
    <Fact>
    Public Sub GeometriaSezioneScriveLaSezioneATERiabilitaLaFinestraPrincipale()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      ' A bar and a decay placed on the old geometry.
                      SezioneBaseInput.NumeroArmatureEsistenti = 1
                      ' The bar count and Degrado1 are set before the window opens, so the zeros
                      ' read back after confirming can only come from the change of section type.
                      SezioneBaseInput.Diametro_ArmatureEsistenti(1) = 16
                      SezioneBaseInput.Degrado1 = 20
                      Finestre.frmPrincipale.GeometriaSezioneToolStripMenuItem.PerformClick()
                      Assert.False(Finestre.frmPrincipale.Enabled)
                      With Finestre.frmSezione
                          ' It opens on the values in SezioneBaseInput: the default 300 x 300 rectangle.
                          Assert.True(.rdbRettangolarePiena.Checked)
                          Assert.Equal("300", .txtH1.Text)
                          Assert.False(.txtB2.Enabled)
                          ' Choosing the T enables the boxes that shape uses and leaves txtH3 and
                          ' txtDiametro1 disabled, which is checked before any value is typed.
                          .rdbT.Checked = True
                          Assert.True(.txtB2.Enabled And .txtH2.Enabled And Not .txtH3.Enabled And Not .txtDiametro1.Enabled)
                          .txtB1.Text = "200"
                          .txtB2.Text = "300"
                          .txtB3.Text = "200"
                          .txtH1.Text = "500"
                          ' A decimal value is typed so the read-back shows 150.5 is kept as typed
                          ' in both sections.
                          .txtH2.Text = "150.5"
                          .btnConferma.PerformClick()
                      End With
                      Assert.Empty(Ui.Messaggi)
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      With SezioneBaseInput
                          ' One joined string checks the type, the six dimensions and Diametro1
                          ' together; H3 and Diametro1 read 0, their boxes having stayed disabled
                          ' for a T.
                          Assert.Equal("T,200,300,200,500,150.5,0,0", String.Join(",", .Tipo, .B1, .B2, .B3, .H1, .H2, .H3, .Diametro1))
                          Assert.Equal(0, .NumeroArmatureEsistenti)
                          Assert.Equal(0, .Degrado1)
                      End With
                      Assert.Equal("T", SezioneInterventoInput.Tipo)
                      Assert.Equal(150.5, SezioneInterventoInput.H2)

                      ' Confirming the same geometry keeps what was entered on it.
                      SezioneBaseInput.NumeroArmatureEsistenti = 1
                      ' The bar count was set again just before, so a confirm with the same T and
                      ' the same dimensions can be told apart from one that resets it.
                      Finestre.frmPrincipale.GeometriaSezioneToolStripMenuItem.PerformClick()
                      ' Reopening shows the stored 150.5, so the window fills its boxes from the
                      ' stored section.
                      Assert.Equal("150.5", Finestre.frmSezione.txtH2.Text)
                      Finestre.frmSezione.btnConferma.PerformClick()
                      Assert.Equal(1, SezioneBaseInput.NumeroArmatureEsistenti)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Each confirm below carries one invalid value, and the expected messages, compared in order,
    ''' show one refusal per confirm. Closing from the title bar after the refusals must leave
    ''' SezioneBaseInput at its default 300 x 300 solid rectangle.
    ''' </summary>
    <Fact>
    Public Sub GeometriaSezioneRifiutaValoriVuotiEForiPiuGrandiDellaSezione()
        Ui.NuovoProgetto()
        Dim Esiti As New List(Of String)
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.GeometriaSezioneToolStripMenuItem.PerformClick()
                      With Finestre.frmSezione
                          ' An empty box is refused before any rule between dimensions is checked.
                          .txtB1.Text = ""
                          .btnConferma.PerformClick()
                          .rdbRettangolareCava.Checked = True
                          .txtB1.Text = "400"
                          .txtB2.Text = "100"
                          ' With 400 in txtB1, the 100 and 300 in txtB2 and txtB3 add up to the
                          ' full 400, which the expected message refuses as a hole not inside the
                          ' section.
                          .txtB3.Text = "300"
                          .txtH1.Text = "400"
                          .txtH2.Text = "100"
                          .txtH3.Text = "200"
                          .btnConferma.PerformClick()
                          .rdbCircolareCava.Checked = True
                          .txtDiametro1.Text = "400"
                          ' Equal outer and hole diameters, 400 and 400, are refused; 200 is then
                          ' accepted for the hole, while 600 and then 0 vertices are each refused.
                          .txtDiametro2.Text = "400"
                          .txtNumeroVertici.Text = "32"
                          .btnConferma.PerformClick()
                          .txtDiametro2.Text = "200"
                          .txtNumeroVertici.Text = "600"
                          .btnConferma.PerformClick()
                          .txtNumeroVertici.Text = "0"
                          .btnConferma.PerformClick()
                          ' Read before closing: the expected "|200|" shows the refused vertex box
                          ' emptied, txtDiametro2 keeping its accepted 200 and txtB1 empty.
                          Esiti.Add(.txtB1.Text & "|" & .txtDiametro2.Text & "|" & .txtNumeroVertici.Text)
                          ' The title-bar close gives the main window back as well.
                          .Close()
                      End With
                      ' None of the refused values reaches SezioneBaseInput: its type and the two
                      ' dimensions are still the defaults once the window is gone.
                      Esiti.Add(String.Join(",", Finestre.frmPrincipale.Enabled, SezioneBaseInput.Tipo, SezioneBaseInput.B1, SezioneBaseInput.H1))
                  End Sub)
        ' Two refusals share the vertex message, one for 600 and one for 0.
        Assert.Equal({"Valore di B1 non valido", "B2 e B3 incompatibili con B1. Il foro deve essere interno alla sezione.",
                      "D2 incompatibile con D1. Il diametro del foro deve essere minore del diametro esterno.",
                      "Valore di N° vertici non valido", "Valore di N° vertici non valido"}, Ui.Messaggi)
        Assert.Equal({"|200|", "True,RettangolarePiena,300,300"}, Esiti)
    End Sub

    ''' <summary>
    ''' The discretization window is refused three times before its values are accepted, and the
    ''' accepted grid must be written to both sections together with N1, N2 and N_Chi.
    ''' </summary>
    <Fact>
    Public Sub DiscretizzazioneScriveLaGrigliaDelleDueSezioniEIPassi()
        Ui.NuovoProgetto()
        Dim Letti As String = Nothing
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiscretizzazioneToolStripMenuItem.PerformClick(),
                  Sub(finestra)
                      With CType(finestra, frmDiscretizzazione)
                          ' The values shown on opening, 30 and 30, are read before any box is
                          ' changed.
                          Letti = String.Join(",", .txtNx.Text, .txtNy.Text)
                          ' 101 lies above the 1 to 100 range given in the expected message, so
                          ' this confirm is refused.
                          .txtNx.Text = "101"
                          .btnConferma.PerformClick()
                          .txtNx.Text = "40"
                          .txtNy.Text = "40"
                          .txtN1.Text = "25"
                          .txtN2.Text = "15"
                          ' With the grid boxes now valid, 1 lies below the 2 to 200 range and is
                          ' the only refusal of this confirm.
                          .txtN_Chi.Text = "1"
                          .btnConferma.PerformClick()
                          .txtN_Chi.Text = "60"
                          ' 25 + 2 x 240 = 505 exceeds 499, so this confirm is refused even though
                          ' 60 is in range; with 15 the sum is 25 + 30 = 55 and the last confirm
                          ' is accepted.
                          .txtN2.Text = "240"
                          .btnConferma.PerformClick()
                          .txtN2.Text = "15"
                          .btnConferma.PerformClick()
                      End With
                  End Sub)
        Assert.Equal("30,30", Letti)
        Assert.Equal({"Valore di Nx non valido (da 1 a 100)", "Valore di N_Chi non valido (da 2 a 200)",
                      "Valori di N1 e N2 non validi: N1 + 2 x N2 deve essere al massimo 499"}, Ui.Messaggi)
        ' Both sections read 40 by 40, so one grid is written to each of them.
        Assert.Equal("40,40,40,40,25,15,60", String.Join(",", SezioneBaseInput.Nx, SezioneBaseInput.Ny, SezioneInterventoInput.Nx, SezioneInterventoInput.Ny, N1, N2, N_Chi))
    End Sub

    ''' <summary>A T section of 200 + 300 + 200 by 500 + 150 mm with two bars, as frmSezione and
    ''' frmInserisciArmatureEsistenti leave it.</summary>
    Private Shared Sub SezioneAT()
        ' The T is stored directly, bypassing frmSezione, so a test starts from known dimensions:
        ' 200 + 300 + 200 across and 500 + 150 high.
        With SezioneBaseInput
            .Tipo = "T"
            .B1 = 200
            .B2 = 300
            .B3 = 200
            .H1 = 500
            .H2 = 150
        End With
        ' Each row gives x, y and diameter, as the bar table read back in the existing-bar test
        ' shows: two 16 mm bars at y 40, at x 250 and 450.
        Ui.BarreEsistenti({{250, 40, 16}, {450, 40, 16}})
        ' DefinisciCoordinate runs after the dimensions and bars are set, and InizializzaCome
        ' last, so SezioneInterventoInput is set from the finished base section.
        SezioneBaseInput.DefinisciCoordinate()
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
    End Sub

    ''' <summary>
    ''' The decay window must refuse a web decay that leaves too little web, store the eight
    ''' accepted thicknesses, clear the repair layer and added bars set before it, and pass the
    ''' decay on to SezioneInterventoInput.
    ''' </summary>
    <Fact>
    Public Sub DegradoCalcestruzzoScriveGliSpessoriDellaSezioneAT()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      SezioneAT()
                      ' Set beforehand so the zeros expected afterwards show that confirming a
                      ' decay clears the repair thickness and the added bars.
                      SezioneBaseInput.Ripristino1 = 30
                      SezioneBaseInput.NumeroArmatureIntegrative = 1
                      Finestre.frmPrincipale.DegradoToolStripMenuItem.PerformClick()
                      Assert.False(Finestre.frmPrincipale.Enabled)
                      With Finestre.frmDegrado
                          Assert.Equal("Sezione a T", .lblTipoSezione.Text)
                          ' Only T1 and T5 are left non-zero, so the read-back string holds
                          ' exactly two values out of eight.
                          For Each Casella As TextBox In {.txtT2, .txtT3, .txtT4, .txtT6, .txtT7, .txtT8}
                              Casella.Text = "0"
                          Next
                          ' A web bottom decay that leaves less than 50 mm of web is refused.
                          .txtT1.Text = "460"
                          .txtT5.Text = "30"
                          .btnConferma.PerformClick()
                          ' 40 passes the rule that 460 broke; this confirm is accepted, which the
                          ' re-enabled main window then shows.
                          .txtT1.Text = "40"
                          .btnConferma.PerformClick()
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                  End Sub)
        Assert.Equal({"Il valore di T1 deve essere tale da mantenere una altezza dell'anima di almeno 50 mm"}, Ui.Messaggi)
        With SezioneBaseInput
            Assert.Equal("40,0,0,0,30,0,0,0", String.Join(",", .Degrado1, .Degrado2, .Degrado3, .Degrado4, .Degrado5, .Degrado6, .Degrado7, .Degrado8))
            Assert.Equal("0,0", String.Join(",", .Ripristino1, .NumeroArmatureIntegrative))
        End With
        ' Closing hands the decay on to the intervention section.
        Assert.Equal("40,30,0", String.Join(",", SezioneInterventoInput.Degrado1, SezioneInterventoInput.Degrado5, SezioneInterventoInput.NumeroArmatureIntegrative))
    End Sub

    ''' <summary>
    ''' Two answers are queued for the input box: 20 for the first insert, refused because the bar
    ''' is 16 mm, and 12 for the second, accepted.
    ''' </summary>
    <Fact>
    Public Sub DegradoArmatureScriveIlDiametroResiduoScelto()
        Ui.NuovoProgetto()
        ' The queue order must match the order of the inserts below, since each appearance of the
        ' input box takes the next answer.
        Dim Risposte As New Queue(Of String)({"20", "12"})
        Ui.Esegui(Sub()
                      SezioneAT()
                      Finestre.frmPrincipale.DegradoArmatureToolStripMenuItem.PerformClick()
                  End Sub,
                  Sub(finestra)
                      ' Any window other than frmDegradoArmature is taken to be the input box and
                      ' answered through its single text box and its accept button.
                      If TypeOf finestra Is frmDegradoArmature Then
                          With CType(finestra, frmDegradoArmature)
                              ' The user clicks a cell of the second bar; one larger than the bar is refused.
                              Ui.Clic(.DGVArmatureDegradate, 1, 1)
                              .btnInserisci.PerformClick()
                              Ui.Clic(.DGVArmatureDegradate, 1, 2)
                              .btnInserisci.PerformClick()
                              .btnOK.PerformClick()
                          End With
                      Else
                          ' The InputBox: its text box, then OK.
                          finestra.Controls.OfType(Of TextBox).Single().Text = Risposte.Dequeue()
                          finestra.AcceptButton.PerformClick()
                      End If
                  End Sub)
        Assert.Equal({"Valore non valido"}, Ui.Messaggi)
        ' The first bar, never changed, reads back its full 16 mm as degraded diameter and the
        ' second reads 12; SezioneInterventoInput gets the same 12.
        Assert.Equal("16,12", String.Join(",", SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(1), SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(2)))
        Assert.Equal(12, SezioneInterventoInput.DiametroDegradato_ArmatureEsistenti(2))
    End Sub

    ''' <summary>
    ''' A repair thickness over 100 mm is refused. The accepted thicknesses must reach both
    ''' sections, clear the added-bar count set beforehand in each and mark the intervention section
    ''' as repaired.
    ''' </summary>
    <Fact>
    Public Sub SoluzioneDiInterventoScriveGliSpessoriInEntrambeLeSezioni()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      SezioneAT()
                      SezioneBaseInput.NumeroArmatureIntegrative = 1
                      SezioneInterventoInput.NumeroArmatureIntegrative = 1
                      Finestre.frmPrincipale.RipristinoToolStripMenuItem.PerformClick()
                      With Finestre.frmIntervento
                          For Each Casella As TextBox In {.txtR2, .txtR3, .txtR4, .txtR6, .txtR7, .txtR8}
                              Casella.Text = "0"
                          Next
                          .txtR1.Text = "30"
                          ' 101 breaks the 100 mm limit named in the expected message, so only the
                          ' next confirm is accepted.
                          .txtR5.Text = "101"
                          .btnConferma.PerformClick()
                          .txtR5.Text = "30"
                          .txtR8.Text = "30"
                          .btnConferma.PerformClick()
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                  End Sub)
        Assert.Equal({"Valore di T5 non valido. Spessore massimo ripristino pari a 100 mm."}, Ui.Messaggi)
        ' One loop and one expected string cover both sections: 30 at positions 1, 5 and 8, zeros
        ' elsewhere and no added bars.
        For Each Sezione As Sezione In {SezioneBaseInput, SezioneInterventoInput}
            Assert.Equal("30,0,0,0,30,0,0,30,0", String.Join(",", Sezione.Ripristino1, Sezione.Ripristino2, Sezione.Ripristino3, Sezione.Ripristino4,
                                                             Sezione.Ripristino5, Sezione.Ripristino6, Sezione.Ripristino7, Sezione.Ripristino8, Sezione.NumeroArmatureIntegrative))
        Next
        Assert.True(SezioneInterventoInput.Ripristinata)
    End Sub

    ''' <summary>
    ''' Typing a point or a comma must put the decimal separator in each load box. Three loads are
    ''' added and the second is deleted after confirmation, then Avanti stores the values still in
    ''' the boxes as the last load and disposes the window.
    ''' </summary>
    <Fact>
    Public Sub SollecitazioniAggiungeEliminaTreCasiEIlPuntoScriveIlSeparatoreDecimale()
        Ui.NuovoProgetto()
        ' The delete confirmation is answered Yes, so the second load is really removed.
        Ui.RispostaMessaggi = DialogResult.Yes
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.SollecitazioniNMToolStripMenuItem.PerformClick()
                      With Finestre.frmSollecitazioni
                          .txtNsd.Text = "1"
                          .txtMsdX.Text = "-1"
                          .txtMsdY.Text = "1"
                          Assert.Equal(ChrW(Sep), Tasto(.txtNsd, "."c))
                          Assert.Equal(ChrW(Sep), Tasto(.txtMsdX, ","c))
                          Assert.Equal(ChrW(Sep), Tasto(.txtMsdY, "."c))
                          ' The 999, 0, 0 load is the second one, the one deleted below, so it is
                          ' absent from the expected result.
                          For Each Carico As String() In {({"300", "120", "-40"}), ({"999", "0", "0"}), ({"500", "200", "80.4"})}
                              .txtNsd.Text = Carico(0)
                              .txtMsdX.Text = Carico(1)
                              .txtMsdY.Text = Carico(2)
                              .btnAggiungi.PerformClick()
                          Next
                          ' The user clicks a cell of the second load and deletes it.
                          Ui.Clic(.dgvSollecitazioni, 1, 2)
                          .btnElimina.PerformClick()
                          .txtNsd.Text = "100"
                          .txtMsdX.Text = "-150"
                          .txtMsdY.Text = "0"
                          ' Avanti adds 100, -150, 0 as the third load; the expected string keeps
                          ' the order of entry and reads 80.4 back as 80.
                          .btnAvanti.PerformClick()
                          Assert.True(.IsDisposed)
                      End With
                  End Sub)
        Assert.Equal({"Sei sicuro di voler eliminare la sollecitazione selezionata?"}, Ui.Messaggi)
        ' NumeroSollecitazioni is expected to be 3, and SollecitazioniProgetto is indexed from 1.
        Assert.Equal("300,120,-40|500,200,80|100,-150,0", String.Join("|", Enumerable.Range(1, NumeroSollecitazioni).Select(
                     Function(i) String.Join(",", SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, SollecitazioniProgetto(i).MY))))
    End Sub

    ''' <summary>
    ''' The existing-bar window leaves the main window enabled, refuses a bar outside the T and
    ''' shifts later bars down one slot when one is deleted, and the result must reach
    ''' SezioneInterventoInput.
    ''' </summary>
    <Fact>
    Public Sub ArmatureEsistentiAggiungeEliminaERifiutaUnaBarraFuoriDallaSezione()
        Ui.NuovoProgetto()
        Ui.RispostaMessaggi = DialogResult.Yes
        Ui.Esegui(Sub()
                      SezioneAT()
                      ' A degraded diameter on the second bar shows that it travels with the bar
                      ' when the bar moves to slot 1.
                      SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(2) = 12
                      Finestre.frmPrincipale.ArmatureEsistentiToolStripMenuItem.PerformClick()
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      With Finestre.frmInserisciArmatureEsistenti
                          ' With two bars held the label shows 48; it shows 48 again after one bar
                          ' is added and one deleted.
                          Assert.Equal("48", .lblDisponibili.Text)
                          ' Under the left flange, beside the web: outside the T. Then one in the flange.
                          For Each Barra As String() In {({"100", "100", "20"}), ({"350", "610.5", "20"})}
                              .txtX.Text = Barra(0)
                              .txtY.Text = Barra(1)
                              .txtDiametro.Text = Barra(2)
                              .btnAggiungi.PerformClick()
                          Next
                          ' Two bars plus the accepted one give three rows; the refused bar adds
                          ' none.
                          Assert.Equal(3, .dgvArmature.Rows.Count)
                          ' The user clicks the first bar and deletes it.
                          .dgvArmature.CurrentCell = .dgvArmature.Rows(0).Cells(1)
                          .btnElimina.PerformClick()
                          Assert.Equal("48", .lblDisponibili.Text)
                          .btnAvanti.PerformClick()
                      End With
                  End Sub)
        Assert.Equal({"L'armatura è esterna alla sezione", "Sei sicuro di voler eliminare l'armatura selezionata?"}, Ui.Messaggi)
        With SezioneBaseInput
            Assert.Equal(2, .NumeroArmatureEsistenti)
            ' Slot 1 now holds the old second bar with its 12 mm degraded diameter, yet its area
            ' 201.06 is pi x 16² / 4, from the nominal diameter. The new bar starts with degraded
            ' equal to nominal, 20, and area pi x 20² / 4 = 314.16. Slot 3 reads back as zeros.
            Assert.Equal("450,40,16,12,201.06|350,610.5,20,20,314.16|0,0,0,0,0", String.Join("|", {1, 2, 3}.Select(Function(i) String.Join(",",
                         .X_ArmatureEsistenti(i), .Y_ArmatureEsistenti(i), .Diametro_ArmatureEsistenti(i), .DiametroDegradato_ArmatureEsistenti(i), .Area_ArmatureEsistenti(i)))))
        End With
        ' SezioneInterventoInput holds the same count, the moved 12 mm degraded diameter in slot 1
        ' and the new 20 mm bar in slot 2.
        Assert.Equal("2,12,20", String.Join(",", SezioneInterventoInput.NumeroArmatureEsistenti, SezioneInterventoInput.DiametroDegradato_ArmatureEsistenti(1), SezioneInterventoInput.Diametro_ArmatureEsistenti(2)))
    End Sub

    ''' <summary>
    ''' Added bars must lie in the repair layer: with 30 mm under the web, y -40 is refused and y
    ''' -15 accepted. SezioneInterventoInput must hold the same bars at coordinates moved with its
    ''' outline.
    ''' </summary>
    <Fact>
    Public Sub ArmatureIntegrativeStannoNelloStratoDiRipristinoDiEntrambeLeSezioni()
        Ui.NuovoProgetto()
        Ui.RispostaMessaggi = DialogResult.Yes
        Ui.Esegui(Sub()
                      SezioneAT()
                      ' A 30 mm layer under the web, as frmIntervento leaves it.
                      SezioneBaseInput.Ripristino1 = 30
                      ' DefinisciCoordinate follows Ripristino1 so the layer is part of the
                      ' outline the bars are checked against.
                      SezioneBaseInput.DefinisciCoordinate()
                      Finestre.frmPrincipale.ArmatureIntegrativeToolStripMenuItem.PerformClick()
                      With Finestre.frmInserisciArmatureIntegrative
                          For Each Barra As String() In {({"350", "-40", "12"}), ({"350", "-15", "12"}), ({"300", "-15", "12"}), ({"400", "-15", "12"})}
                              .txtX.Text = Barra(0)
                              .txtY.Text = Barra(1)
                              .txtDiametro.Text = Barra(2)
                              .btnAggiungi.PerformClick()
                          Next
                          ' 47 after three accepted bars, and 0 when the count equals
                          ' NumeroMassimoArmatureIntegrative in the last test, show the label is
                          ' the maximum less the bars held, here 50 - 3.
                          Assert.Equal("47", .lblDisponibili.Text)
                          ' Row 1 is the second accepted bar, at x 300, which is why only 350 and
                          ' 400 remain.
                          .dgvArmature.CurrentCell = .dgvArmature.Rows(1).Cells(0)
                          .btnElimina.PerformClick()
                          .Close()
                      End With
                  End Sub)
        Assert.Equal({"L'armatura è esterna alla sezione", "Sei sicuro di voler eliminare l'armatura selezionata?"}, Ui.Messaggi)
        With SezioneBaseInput
            ' The area 113.1 is pi x 12² / 4 = 113.097 rounded.
            Assert.Equal("2|350,-15,12,113.1|400,-15,12,113.1|0,0,0,0", .NumeroArmatureIntegrative & "|" & String.Join("|", {1, 2, 3}.Select(Function(i) String.Join(",",
                         .X_ArmatureIntegrative(i), .Y_ArmatureIntegrative(i), .Diametro_ArmatureIntegrative(i), .Area_ArmatureIntegrative(i)))))
        End With
        ' The intervention section holds them too, moved with its outline, whose bottom is at -30.
        With SezioneInterventoInput
            ' With the outline's bottom at -30, y -15 becomes -15 + 30 = 15 in
            ' SezioneInterventoInput, while x is unchanged.
            Assert.Equal("2,350,15,400,15", String.Join(",", .NumeroArmatureIntegrative, .X_ArmatureIntegrative(1), .Y_ArmatureIntegrative(1), .X_ArmatureIntegrative(2), .Y_ArmatureIntegrative(2)))
        End With
    End Sub

    ''' <summary>
    ''' Each invalid action here is refused with its own message and writes nothing: deleting with
    ''' no selection, an empty x, a letter for y, a zero diameter, and an add once the added-bar
    ''' array is full.
    ''' </summary>
    <Fact>
    Public Sub ArmatureRifiutanoValoriNonValidiEUnVettorePieno()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.ArmatureEsistentiToolStripMenuItem.PerformClick()
                      With Finestre.frmInserisciArmatureEsistenti
                          .btnElimina.PerformClick()
                          For Each Barra As String() In {({"", "10", "16"}), ({"10", "y", "16"}), ({"10", "10", "0"})}
                              .txtX.Text = Barra(0)
                              .txtY.Text = Barra(1)
                              .txtDiametro.Text = Barra(2)
                              .btnAggiungi.PerformClick()
                          Next
                          .Close()
                      End With
                      ' Setting the count straight to NumeroMassimoArmatureIntegrative is enough
                      ' for the window to show no room and refuse an add, without typing any bar.
                      SezioneBaseInput.NumeroArmatureIntegrative = NumeroMassimoArmatureIntegrative
                      Finestre.frmPrincipale.ArmatureIntegrativeToolStripMenuItem.PerformClick()
                      With Finestre.frmInserisciArmatureIntegrative
                          Assert.Equal("0", .lblDisponibili.Text)
                          .btnAggiungi.PerformClick()
                          .Close()
                      End With
                  End Sub)
        Assert.Equal({"Nessuna armatura selezionata", "Valore di X non valido", "Valore di Y non valido", "Valore di Ø non valido",
                      "Il vettore delle Armature Integrative è pieno"}, Ui.Messaggi)
        Assert.Equal(0, SezioneBaseInput.NumeroArmatureEsistenti)
    End Sub

    ''' <summary>Counts the pixels of each colour in picDisegno as the window paints it.</summary>
    Private Shared Function Pixel(ByVal Finestra As frmDisegnoSezione, ParamArray Colori() As Color) As Integer()
        ' Colours are compared as ARGB integers, so only exact matches count: blended edge pixels
        ' and any colour not in the list are never counted.
        Dim Argb() As Integer = Colori.Select(Function(c) c.ToArgb()).ToArray()
        Dim Conteggi(Colori.Length - 1) As Integer
        Using Immagine As New Bitmap(Finestra.picDisegno.Width, Finestra.picDisegno.Height)
            ' DrawToBitmap has the control paint into the bitmap, so the counts come from the
            ' drawing at the bitmap's size.
            Finestra.picDisegno.DrawToBitmap(Immagine, New Rectangle(Point.Empty, Immagine.Size))
            For x As Integer = 0 To Immagine.Width - 1
                For y As Integer = 0 To Immagine.Height - 1
                    ' Array.IndexOf returns the first match, so a colour passed twice is counted
                    ' only in its first slot.
                    Dim k As Integer = Array.IndexOf(Argb, Immagine.GetPixel(x, y).ToArgb())
                    If k >= 0 Then Conteggi(k) += 1
                Next
            Next
        End Using
        Return Conteggi
    End Function

    ''' <summary>
    ''' The three views of the drawing window are painted one after another and their pixels
    ''' counted. Light gray must appear in all three, and sandy brown and dark green only in the
    ''' repaired view; black in the degraded view must be about half that of the original.
    ''' </summary>
    <Fact>
    Public Sub VisualizzaSezioneDisegnaRipristinoEArmatureRimaste()
        Ui.NuovoProgetto()
        Dim Conteggi As New List(Of Integer())
        Ui.Esegui(Sub()
                      SezioneAT()
                      ' The first bar is lost; a 30 mm layer under the web holds an added bar.
                      SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(1) = 0
                      SezioneBaseInput.Ripristino1 = 30
                      SezioneBaseInput.NumeroArmatureIntegrative = 1
                      SezioneBaseInput.X_ArmatureIntegrative(1) = 350
                      SezioneBaseInput.Y_ArmatureIntegrative(1) = -15
                      SezioneBaseInput.Diametro_ArmatureIntegrative(1) = 12
                      SezioneBaseInput.DefinisciCoordinate()
                      SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
                      SezioneInterventoInput.Ripristinata = True
                      ' Elabora runs before the drawing window opens; MaterialiTest shows it
                      ' building SezioneOriginaria_0, SezioneDegrado_90 and SezioneIntervento_0
                      ' from the input set here.
                      Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick()
                      Finestre.frmPrincipale.SezioneToolStripMenuItem.PerformClick()
                  End Sub,
                  Sub(finestra)
                      With CType(finestra, frmDisegnoSezione)
                          For Each Scelta As RadioButton In {.rdbOriginaria, .rdbDegrado, .rdbIntervento}
                              Scelta.Checked = True
                              ' The colour order, light gray, sandy brown, black, dark green,
                              ' fixes the indexes 0 to 3 read below.
                              Conteggi.Add(Pixel(CType(finestra, frmDisegnoSezione), Color.LightGray, Color.SandyBrown, Color.Black, Color.DarkGreen))
                          Next
                          .btnChiudi.PerformClick()
                      End With
                  End Sub)
        ' One bar of two is left, so black in the degraded view should be near half the black in
        ' the original; the 0.4 to 0.6 range leaves room for uneven drawing.
        Dim Originaria = Conteggi(0), Degradata = Conteggi(1), Intervento = Conteggi(2)
        Assert.True(Originaria(0) > 0 And Degradata(0) > 0 And Intervento(0) > 0)
        ' Repair product and added bars only in the repaired section.
        Assert.Equal({0, 0, 0, 0}, {Originaria(1), Degradata(1), Originaria(3), Degradata(3)})
        Assert.True(Intervento(1) > 0 And Intervento(3) > 0)
        ' The original and degraded drawings share their scale: one bar of two is left.
        Assert.InRange(Degradata(2) / Originaria(2), 0.4, 0.6)
    End Sub

End Class
