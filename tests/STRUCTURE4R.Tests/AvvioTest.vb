Imports System.IO

Public Class AvvioTest

    ''' <summary>
    ''' Runs the program from its entry point with no c4R.S4R present. After frmIntro, only the
    ''' STRUCTURE4R, Licenza and Chiudi menus may be enabled, and SoftwareAttivo must be False.
    ''' </summary>
    <Fact>
    Public Sub AvviaSenzaAttivazioneBloccaIMenu()
        ' These two are filled inside the window handler. The assertions run only after the
        ' program has ended and disposed its windows.
        Dim Stato As String = Nothing
        Dim Principale As Form = Nothing
        ' Answering No declines the save prompt that closing the main window raises (Messaggi(1)),
        ' so c4R.S4R still must not exist at the end.
        Ui.RispostaMessaggi = DialogResult.No
        Ui.Esegui(Sub()
                      Assert.False(File.Exists("c4R.S4R"))
                      ' A real start has no main window yet: drop the one that other tests left.
                      Finestre.frmPrincipale.Dispose()
                      ' Application.Run blocks until the program ends. The click on frmIntro's
                      ' Avanti button is therefore queued on a timer that fires 50 ms later,
                      ' inside that run's message loop. Stopping the timer in its handler makes it
                      ' fire just once.
                      Dim Avvio As New Timer With {.Interval = 50}
                      AddHandler Avvio.Tick, Sub()
                                                 Avvio.Stop()
                                                 Finestre.frmIntro.btnAvanti.PerformClick()
                                             End Sub
                      Avvio.Start()
                      STRUCTURE4R.My.MyProject.Application.Run({})
                  End Sub,
                  Sub(finestra)
                      Principale = Finestre.frmPrincipale
                      With Finestre.frmPrincipale
                          ' All values are joined into one comma-separated string so that one
                          ' assertion compares them all. The order is the activation flag, the
                          ' title, then seven menu Enabled values.
                          Stato = String.Join(",", SoftwareAttivo, .Text, .MnuApri.Enabled, .MnuCalcestruzzo.Enabled, .GeometriaSezioneToolStripMenuItem.Enabled,
                                              .AnalizzaSezioneToolStripMenuItem.Enabled, .STRUCTURE4RToolStripMenuItem.Enabled, .LicenzaToolStripMenuItem.Enabled, .ChiudiToolStripMenuItem1.Enabled)
                      End With
                      finestra.Close()
                  End Sub)
        Assert.Equal("False,STRUCTURE.4R - File senza nome,False,False,False,False,True,True,True", Stato)
        Assert.StartsWith("Copia software non attivata", Ui.Messaggi(0))
        Assert.Equal("Vuoi salvare il progetto prima di uscire?", Ui.Messaggi(1))
        Assert.False(File.Exists("c4R.S4R"))
        ' At its end the program disposes its windows itself, not Mono's finalizer at exit.
        Assert.True(Principale.IsDisposed)
    End Sub

    <Fact>
    Public Sub AttivaMenuStepInizialeApreSoloLInput()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      With Finestre.frmPrincipale
                          ' And and Or evaluate every operand, so each assertion checks a whole
                          ' group: And is True only if all items are enabled, and Or is False only
                          ' if none is.
                          Assert.True(.MnuApri.Enabled And .MnuSalva.Enabled And .MnuCalcestruzzo.Enabled And .MnuProdotto.Enabled)
                          Assert.True(.GeometriaSezioneToolStripMenuItem.Enabled And .SollecitazioniNMToolStripMenuItem.Enabled)
                          Assert.True(.AnalizzaSezioneToolStripMenuItem.Enabled And .LicenzaToolStripMenuItem.Enabled)
                          Assert.False(.DominiDiResistenzaToolStripMenuItem.Enabled Or .DiagrammiMomentoCurvaturaToolStripMenuItem1.Enabled)
                          Assert.False(.SezioneToolStripMenuItem.Enabled Or .DominiMNToolStripMenuItem.Enabled Or .DiagrammiMomentoCurvaturaToolStripMenuItem.Enabled)
                          Assert.False(.RelazioneWORDToolStripMenuItem.Enabled Or .RelazioneExcelToolStripMenuItem.Enabled Or .VociDiCapitolatoToolStripMenuItem.Enabled)
                      End With
                  End Sub)
    End Sub

End Class
