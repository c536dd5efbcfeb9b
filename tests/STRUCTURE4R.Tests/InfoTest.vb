Imports System.IO

''' <summary>
''' Info menu: the about window and the software activation, which never passes a wrong or empty
''' code.
''' </summary>
Public Class InfoTest
    Implements IDisposable

    <Fact>
    Public Sub InfoMostraNomeVersioneEProduttoreDiFrmIntro()
        Dim Testi As String = Nothing
        Dim Attesi As String = Nothing
        Dim Aperta As Boolean = True
        Ui.NuovoProgetto()
        Ui.Esegui(Sub() Finestre.frmPrincipale.STRUCTURE4RToolStripMenuItem.PerformClick(),
                  Sub(finestra)
                      With DirectCast(finestra, frmInfo)
                          Testi = String.Join("|", .Label40.Text, .Label1.Text, .Label2.Text, .Label3.Text)
                          .btnOK.PerformClick()
                          Aperta = .Visible
                      End With
                      With Finestre.frmIntro
                          Attesi = String.Join("|", "STRUCTURE.4R", .Label1.Text, .Label2.Text, .Label3.Text)
                      End With
                  End Sub)
        Assert.Equal(Attesi, Testi)
        Assert.False(Aperta)
    End Sub

    <Fact>
    Public Sub CodiceVuotoOErratoRifiutatoSenzaScrivereNulla()
        Ui.NuovoProgetto()
        ' Copia non attivata, come all'avvio senza c4R.S4R
        Ui.Esegui(Sub()
                      SoftwareAttivo = False
                      BloccaMenu()
                  End Sub)
        ' PW da' solo cifre: un codice con lettere non puo' mai essere quello giusto
        For Each Caso In {({"", "Inserire il CODICE DI ATTIVAZIONE"}), ({"CODICE-ERRATO", "CODICE DI ATTIVAZIONE non valido"})}
            Dim Mostrato As String = Nothing
            Dim Letto As String = Nothing
            Dim Aperta As Boolean = False
            Ui.Esegui(Sub() Finestre.frmPrincipale.LicenzaToolStripMenuItem.PerformClick(),
                      Sub(finestra)
                          If TypeOf finestra Is frmRiepilogoAttivazione Then finestra.Close() : Exit Sub
                          With DirectCast(finestra, frmAttivazione)
                              Mostrato = .txtCodiceMacchina.Text
                              Letto = Finestre.frmIntro.SystemSerialNumber()
                              .txtCodiceAttivazione.Text = Caso(0)
                              .btnAttiva.PerformClick()
                              Aperta = .Visible
                              .btnChiudi.PerformClick()
                          End With
                      End Sub)
            ' Il codice mostrato e' quello che frmIntro controlla all'avvio
            Assert.Equal(Letto, Mostrato)
            Assert.StartsWith(Caso(1), Assert.Single(Ui.Messaggi))
            Assert.True(Aperta)
            Assert.False(File.Exists("c4R.S4R"))
            Assert.False(SoftwareAttivo)
            Ui.Esegui(Sub() Assert.False(Finestre.frmPrincipale.MnuApri.Enabled Or Finestre.frmPrincipale.GeometriaSezioneToolStripMenuItem.Enabled))
        Next
    End Sub

    <Fact>
    Public Sub RichiestaCodiceMostraESalvaDatiECodiceMacchina()
        Dim Percorso As String = Path.Combine(Directory.GetCurrentDirectory(), "RichiestaAttivazione.txt")
        Dim Mostrata As String = Nothing
        Dim CodiceMacchina As String = Nothing
        Ui.NuovoProgetto()
        Ui.RispostaFile = Percorso
        Ui.Esegui(Sub() Finestre.frmPrincipale.LicenzaToolStripMenuItem.PerformClick(),
                  Sub(finestra)
                      If TypeOf finestra Is frmAttivazione Then
                          Finestre.frmAttivazione.btnRichiediCodice.PerformClick()
                          Finestre.frmAttivazione.btnChiudi.PerformClick()
                          Exit Sub
                      End If
                      With DirectCast(finestra, frmRichiediCodiceAttivazione)
                          ' Senza nominativo la richiesta non si compone
                          .txtEmail.Text = "mario.rossi@studio.example"
                          .btnGenera.PerformClick()
                          .txtNominativo.Text = "Mario Rossi"
                          ' Mono apre il dialogo nell'ultima cartella di ~/.mono/mwf_config, comune a tutte le
                          ' esecuzioni: se non esiste piu' parte dal Desktop virtuale e la risposta non arriva
                          .SaveFileDialog1.InitialDirectory = Directory.GetCurrentDirectory()
                          .btnSalva.PerformClick()
                          Mostrata = .txtRichiesta.Text
                          CodiceMacchina = Finestre.frmIntro.SystemSerialNumber()
                          .btnChiudi.PerformClick()
                      End With
                  End Sub)
        Assert.Equal({"Inserire il Nominativo e l'indirizzo E-mail a cui inviare il CODICE DI ATTIVAZIONE"}, Ui.Messaggi)
        Assert.Contains("Nominativo: Mario Rossi", Mostrata)
        Assert.Contains("E-mail: mario.rossi@studio.example", Mostrata)
        Assert.Contains("Codice Macchina: " & CodiceMacchina & vbCrLf, Mostrata)
        Assert.Equal(Mostrata, File.ReadAllText(Percorso))
        File.Delete(Percorso)
    End Sub

    ''' <summary>
    ''' After each test, disposes the activation windows, so that the message boxes and dialogs they
    ''' own are let go: under Mono a form that the finalizer reaches with an owner lays that owner
    ''' out, and with text boxes whose fonts are already gone this throws at the end of the run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Esegui(Sub()
                      Finestre.frmRichiediCodiceAttivazione.Dispose()
                      Finestre.frmAttivazione.Dispose()
                  End Sub)
    End Sub

End Class
