Imports System.Net.NetworkInformation

''' <summary>
''' Materiali menu: concrete, existing steel, added steel and repair products, each window opened
''' from its menu item and driven through its own controls.
''' </summary>
Public Class MaterialiTest

    ''' <summary>
    ''' Confirming the concrete window must hide it, re-enable the main window and disable the
    ''' earlier result's menu. It must also write one concrete to both input sections and reach the
    ''' sections Elabora builds.
    ''' </summary>
    <Fact>
    Public Sub CalcestruzzoScriveLeDueSezioniELaFinestraPrincipaleTornaAttiva()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      With Finestre.frmPrincipale
                          ' A result of an earlier Elabora: confirming new input closes it.
                          .DominiMNToolStripMenuItem.Enabled = True
                          .MnuCalcestruzzo.PerformClick()
                          Assert.False(.Enabled)
                      End With
                      With Finestre.frmCalcestruzzo
                          ' Above class 50 the strains follow fck.
                          .txtfck.Text = "70"
                          ' 0.00242 and 0.00266 agree with 0.002 + 0.000085 x (70 - 50)^0.53 and
                          ' 0.0026 + 0.035 x ((90 - 70) / 100)^4; at 30 the strains fall back to
                          ' 0.002 and 0.0035.
                          Assert.Equal({"0.00242", "0.00266"}, {.txtec2.Text, .txtecU.Text})
                          .txtfck.Text = "30"
                          ' fcd 17 equals 0.85 x 30 / 1.5, the same form as the product's 22.67
                          ' below.
                          Assert.Equal({"0.002", "0.0035", "17"}, {.txtec2.Text, .txtecU.Text, .txtfcd.Text})
                          .txtftk.Text = "2.4"
                          .txtetU.Text = "0.0001"
                          ' ftd follows ftk as it is typed: 2.4 / 1.5 = 1.6.
                          Assert.Equal("1.6", .txtftd.Text)
                          .btnConferma.PerformClick()
                          Assert.False(.Visible)
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      Assert.False(Finestre.frmPrincipale.DominiMNToolStripMenuItem.Enabled)
                      For Each Sezione In {SezioneBaseInput, SezioneInterventoInput}
                          With Sezione.Calcestruzzo
                              ' etU typed as 0.0001 is stored as -0.0001, while the reopened
                              ' window shows it positive.
                              Assert.Equal({30, 17, 1.6, -0.0001}, {.fck, .fcd, .ftd, .etU})
                          End With
                      Next
                      ' Opened again, it shows what was stored, etU positive.
                      Finestre.frmPrincipale.MnuCalcestruzzo.PerformClick()
                      Assert.Equal({"30", "0.0001"}, {Finestre.frmCalcestruzzo.txtfck.Text, Finestre.frmCalcestruzzo.txtetU.Text})
                      Finestre.frmCalcestruzzo.Close()
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      ' Elabora builds its sections with it.
                      Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick()
                      ' The same fcd in each built section shows Elabora takes the concrete the
                      ' window wrote.
                      For Each Sezione In {SezioneOriginaria_0, SezioneDegrado_90, SezioneIntervento_0}
                          Assert.Equal(17, Sezione.Calcestruzzo.fcd)
                      Next
                  End Sub)
        Assert.Equal({"Geometria elaborata correttamente"}, Ui.Messaggi)
    End Sub

    ''' <summary>
    ''' fyd and eyd follow fyk as it is typed: 375 / 1.15 = 326.09, and 326.09 / 200000 is about
    ''' 0.00163. With LC2 chosen and FC ticked, fyd is 375 / 1.15 / 1.2 = 271.74 and eyd about
    ''' 0.00136, and both sections store these.
    ''' </summary>
    <Fact>
    Public Sub AcciaioEsistenteMostraFydEdEydEScriveLeDueSezioni()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.MnuAcciaioEsistente.PerformClick()
                      Assert.False(Finestre.frmPrincipale.Enabled)
                      With Finestre.frmAcciaio
                          .txtSigla.Text = "FeB38k"
                          .txtfyk.Text = "375"
                          Assert.Equal({"326.09", "0.00163"}, {.txtfyd.Text, .txteyd.Text})
                          ' The knowledge level gives FC, which counts once it is ticked.
                          .rdbLC2.Checked = True
                          ' The level and the tick are both set before reading, so the expected
                          ' 271.74 includes the 1.2 factor.
                          .ChkFC.Checked = True
                          Assert.Equal({"1.2", "271.74"}, {.txtFC.Text, .txtfyd.Text})
                          .btnConferma.PerformClick()
                          Assert.False(.Visible)
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      For Each Sezione In {SezioneBaseInput, SezioneInterventoInput}
                          With Sezione.AcciaioEsistente
                              Assert.Equal("FeB38k LC2 True", .Sigla & " " & .LivelloConoscenza & " " & .UtilizzoFC)
                              Assert.Equal({375, 271.74, 0.00136}, {.fyk, .fyd, .eyd})
                          End With
                      Next
                  End Sub)
    End Sub

    ''' <summary>
    ''' A pasted value with a letter is refused at Conferma: the box is emptied, the window stays
    ''' open, the stored value is unchanged and closing still re-enables the main window.
    ''' </summary>
    <Fact>
    Public Sub UnaLetteraAlPostoDiUnNumeroVieneRifiutata()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      ' fck is read before the window opens, to show afterwards that the refused
                      ' confirm wrote nothing.
                      Dim fck As Double = SezioneBaseInput.Calcestruzzo.fck
                      Finestre.frmPrincipale.MnuCalcestruzzo.PerformClick()
                      With Finestre.frmCalcestruzzo
                          ' Typed: the letter is dropped, a comma becomes the separator.
                          Assert.Equal({Chr(0), "5"c, "."c}, {Ui.Tasto(.txtfck, "x"c), Ui.Tasto(.txtfck, "5"c), Ui.Tasto(.txtfck, ","c)})
                          ' Pasted: Conferma refuses it, writes nothing and stays open.
                          .txtfck.Text = "3O"
                          .btnConferma.PerformClick()
                          Assert.True(.Visible)
                          Assert.Equal("", .txtfck.Text)
                          .Close()
                      End With
                      Assert.Equal(fck, SezioneBaseInput.Calcestruzzo.fck)
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      Finestre.frmPrincipale.MnuAcciaioEsistente.PerformClick()
                      With Finestre.frmAcciaio
                          Assert.Equal(Chr(0), Ui.Tasto(.txtGammaS, "x"c))
                          ' "1,l5" holds a letter l among the digits, and it is refused like "3O",
                          ' with the γs message.
                          .txtGammaS.Text = "1,l5"
                          .btnConferma.PerformClick()
                          Assert.True(.Visible)
                          .Close()
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                  End Sub)
        Assert.Equal({"Valore di fck non valido", "Valore di γs non valido"}, Ui.Messaggi)
    End Sub

    ''' <summary>
    ''' frmAcciaioIntegrativo arrives as the lambda parameter, where its name is recorded and OK
    ''' clicked; a separate run then checks that it is hidden.
    ''' </summary>
    <Fact>
    Public Sub AcciaioIntegrativoSiApreESiChiude()
        Ui.NuovoProgetto()
        Dim Aperta As String = Nothing
        Ui.Esegui(Sub() Finestre.frmPrincipale.MnuAcciaioIntegrativo.PerformClick(),
                  Sub(Finestra)
                      Aperta = Finestra.Name
                      CType(Finestra, frmAcciaioIntegrativo).btnOK.PerformClick()
                  End Sub)
        Assert.Equal("frmAcciaioIntegrativo", Aperta)
        Ui.Esegui(Sub() Assert.False(Finestre.frmAcciaioIntegrativo.Visible))
    End Sub

    <Fact>
    Public Sub ProdottoConfermatoVaAlleDueSezioniEVienePreselezionato()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      ' A new project carries the composite.
                      Finestre.frmPrincipale.MnuProdotto.PerformClick()
                      Assert.False(Finestre.frmPrincipale.Enabled)
                      With Finestre.frmTecnologieRipristino
                          ' A new project preselects option 1 of panel 6. Option 1 of panel 3 and
                          ' three Avanti clicks then confirm it, writing name and fcd to both
                          ' sections and making panel 3 the one shown next time.
                          Assert.True(.pnl6.Visible And .rdb6_1.Checked)
                          .btn3.PerformClick()
                          .rdb3_1.Checked = True
                          .btnAvanti.PerformClick()
                          .btnAvanti.PerformClick()
                          .btnAvanti.PerformClick()
                          Assert.False(.Visible)
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                      For Each Sezione In {SezioneBaseInput, SezioneInterventoInput}
                          ' 40 x 0.85 / 1.5
                          Assert.Equal("STRUCTURE MT4 22.67", Sezione.ProdottoRipristino.Nome & " " & Sezione.ProdottoRipristino.fcd)
                      Next
                      Finestre.frmPrincipale.MnuProdotto.PerformClick()
                      With Finestre.frmTecnologieRipristino
                          Assert.True(.pnl3.Visible And .rdb3_1.Checked And Not .pnl6.Visible)
                          .Close()
                      End With
                      Assert.True(Finestre.frmPrincipale.Enabled)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Each web button runs in its own pass, so each opened window is recorded alone. The flags are
    ''' false once the click returns, while the browser window sees the site flag, the brochure flag
    ''' or neither set.
    ''' </summary>
    <Fact>
    Public Sub IPulsantiWebApronoIlBrowserEAzzeranoLaRichiesta()
        Dim Viste As New List(Of String)
        Dim Messaggi As New List(Of String)
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.MnuProdotto.PerformClick()
                      ' The product page button sits among the product's characteristics.
                      With Finestre.frmTecnologieRipristino
                          .btn3.PerformClick()
                          .rdb3_1.Checked = True
                          .btnAvanti.PerformClick()
                      End With
                  End Sub)
        ' Site, documentation, product page: one at a time, as a user would.
        For Each Pulsante In {"Button1", "btnBrochure", "btnSchedaTecnica"}
            Ui.Esegui(Sub()
                          CType(Finestre.frmTecnologieRipristino.Controls.Find(Pulsante, True)(0), Button).PerformClick()
                          Assert.False(RichiestaSito Or RichiestaBrochure)
                      End Sub,
                      Sub(Finestra)
                          Viste.Add(Finestra.Name & " " & RichiestaSito & " " & RichiestaBrochure)
                          Finestra.Close()
                      End Sub)
            ' Messages of each pass are kept because the offline branch counts them across all
            ' three buttons.
            Messaggi.AddRange(Ui.Messaggi)
        Next
        Ui.Esegui(Sub()
                      Finestre.frmTecnologieRipristino.Close()
                      Assert.True(Finestre.frmPrincipale.Enabled)
                  End Sub)
        ' Without a network each button says so instead.
        If NetworkInterface.GetIsNetworkAvailable() Then
            ' The expected outcome depends on the machine: with a network, the three windows and
            ' their flags; without one, three unavailability messages.
            Assert.Equal({"frmWebBrowser True False", "frmWebBrowser False True", "frmWebBrowser False False"}, Viste)
        Else
            Assert.Equal(3, Messaggi.Where(Function(m) m.StartsWith("Risorsa non disponibile")).Count())
        End If
    End Sub

End Class
