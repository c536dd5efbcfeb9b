Imports System.IO

''' <summary>
''' File menu: Salva and Apri (the project file), Ridimensiona finestre and Chiudi.
''' </summary>
Public Class FileTest

    ' Un progetto con sezione a T, armature, degrado, ripristino, armature integrative, tre
    ' sollecitazioni e materiali diversi da quelli iniziali: geometria, armature e materiali come
    ' li scrivono le loro finestre, il resto dalle finestre del menu Input.
    Private Shared Sub PreparaProgetto()
        ' Bar 2 is a 20 mm bar; its degraded diameter is set to 16 below, and the reopened project
        ' must give that 16 back.
        Ui.BarreEsistenti({{240, 40, 16}, {460, 40, 20}, {40, 560, 14}, {660, 560, 14}})
        With SezioneBaseInput
            .Tipo = "T" : .B1 = 200 : .B2 = 300 : .B3 = 200 : .H1 = 450 : .H2 = 150 : .H3 = 0
            .DiametroDegradato_ArmatureEsistenti(2) = 16
            ' Concrete, steels and repair product differ from the starting ones; each derived
            ' value is recomputed after the inputs it comes from.
            .Calcestruzzo.fck = 20 : .Calcestruzzo.fcm = 18.5 : .Calcestruzzo.Utilizzo_FC = True : .Calcestruzzo.FC = 1.2
            .Calcestruzzo.LivelloConoscenza = "LC2" : .Calcestruzzo.Calcola_fcd()
            .AcciaioEsistente.Sigla = "FeB38k" : .AcciaioEsistente.fyk = 375 : .AcciaioEsistente.Calcola_fyd() : .AcciaioEsistente.Calcola_eyd()
            .AcciaioIntegrativo.E = 210000 : .AcciaioIntegrativo.Calcola_eyd()
            .ProdottoRipristino.Nome = "MALTA R4" : .ProdottoRipristino.fck = 55 : .ProdottoRipristino.Calcola_fcd()
            .DefinisciCoordinate()
        End With
        ' The intervention input is copied only after the base section is complete, so it takes
        ' over the T geometry and the materials set above.
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
        SezioneInterventoInput.DefinisciCoordinate()
        SezioneInterventoInput.ModificaRiferimento()
        ' Set after the copy, so the two input sections have different meshes (40 x 35 and 45 x
        ' 50) that the file must keep apart.
        SezioneBaseInput.Nx = 40 : SezioneBaseInput.Ny = 35 : SezioneInterventoInput.Nx = 45 : SezioneInterventoInput.Ny = 50
        ' The reopen test sets these back to 20, 20 and 50 before Apri, so only the file can give
        ' back 25, 30 and 60.
        N1 = 25 : N2 = 30 : N_Chi = 60
        With Finestre.frmPrincipale
            Ui.DegradoEIntervento("20,15,0,0,10,0,0,15", "30,25,0,0,0,0,0,25")
            .ArmatureIntegrativeToolStripMenuItem.PerformClick()
            With Finestre.frmInserisciArmatureIntegrative
                For Each X As String In {"300", "400"}
                    ' Spessori splits the string over the three boxes: "300,5,12" gives X = 300, Y
                    ' = 5 and a 12 mm diameter.
                    Ui.Spessori({ .txtX, .txtY, .txtDiametro}, X & ",5,12")
                    .btnAggiungi.PerformClick()
                Next
                .Close()
            End With
            .SollecitazioniNMToolStripMenuItem.PerformClick()
            With Finestre.frmSollecitazioni
                ' The second load, N = 1000 and MX = -80, is checked after reopening.
                For Each Carico As String In {"500,120,30", "1000,-80,50", "200,60,-40"}
                    Ui.Spessori({ .txtNsd, .txtMsdX, .txtMsdY}, Carico)
                    .btnAggiungi.PerformClick()
                Next
                .Close()
            End With
        End With
    End Sub

    ' Analisi > Elabora e Domini di Resistenza; le verifiche delle tre sollecitazioni.
    Private Shared Function Verifiche() As String
        Ui.ElaboraDomini()
        Assert.Equal({"Geometria elaborata correttamente", "Elaborazione dei domini completata"}, Ui.Messaggi)
        ' Seven values per load joined by ",", loads by ";", then the three Nrd, so one string
        ' comparison covers every result.
        Return String.Join(";", Enumerable.Range(1, 3).Select(Function(i) String.Join(",", ORI_Verifica(i), DEG_Verifica(i), INT_Verifica(i),
                           ORI_MXrdS(i), DEG_MYrdI(i), INT_MXrdI(i), INT_MYrdS(i)))) & ";" & String.Join(",", Nrd_ORI, Nrd_DEG, Nrd_INT)
    End Function

    ' Ogni proprietà dei materiali delle due sezioni di input.
    Private Shared Function Materiali() As String
        Dim Righe As New List(Of String)
        For Each Sez As Sezione In {SezioneBaseInput, SezioneInterventoInput}
            For Each Materiale As Object In {Sez.Calcestruzzo, Sez.ProdottoRipristino, Sez.AcciaioEsistente, Sez.AcciaioIntegrativo}
                ' Every public property of each material is read by reflection, so a property
                ' added to a material class is covered without changing this code.
                For Each Proprieta In Materiale.GetType().GetProperties()
                    Righe.Add(Proprieta.Name & "=" & CStr(Proprieta.GetValue(Materiale)))
                Next
            Next
        Next
        Return String.Join(";", Righe)
    End Function

    Private Shared Sub Salva(ByVal Percorso As String)
        Ui.RispostaFile = Percorso
        Ui.Esegui(Sub() Finestre.frmPrincipale.MnuSalva.PerformClick())
    End Sub

    Private Shared Function Titolo() As String
        Dim Testo As String = Nothing
        ' The title is read inside Esegui, where the windows are handled.
        Ui.Esegui(Sub() Testo = Finestre.frmPrincipale.Text)
        Return Testo
    End Function

    Private Shared Sub Apri(ByVal Percorso As String)
        Ui.RispostaFile = Percorso
        Ui.Esegui(Sub() Finestre.frmPrincipale.MnuApri.PerformClick())
    End Sub

    <Fact>
    Public Sub SalvaEApriRestituisconoOgniDato()
        Ui.NuovoProgetto()
        ' Full paths, because the window title shows the complete path of the project.
        Dim Primo As String = Path.GetFullPath("Trave.S4R"), Secondo As String = Path.GetFullPath("Trave2.S4R")
        Ui.Esegui(AddressOf PreparaProgetto)
        ' Taken before saving; Verifiche elaborates again, which gives the values that the
        ' reopened project must reproduce.
        Dim MaterialiSalvati As String = Materiali(), VerificheSalvate As String = Verifiche()
        Salva(Primo)
        Assert.Equal("STRUCTURE.4R - " & Primo, Titolo())

        ' Programma riavviato: i valori di partenza, e nessuno di quelli salvati in memoria.
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      ' These differ from the saved values, so only the file can restore them.
                      SezioneInterventoInput.Ripristinata = False
                      N1 = 20 : N2 = 20 : N_Chi = 50
                  End Sub)
        Assert.Equal("STRUCTURE.4R - File senza nome", Titolo())
        Apri(Primo)
        ' No message means the file was read without errors.
        Assert.Empty(Ui.Messaggi)
        Assert.Equal("STRUCTURE.4R - " & Primo, Titolo())
        Assert.Equal("T", SezioneBaseInput.Tipo)
        Assert.Equal(16.0, SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(2))
        Assert.Equal(-80.0, SollecitazioniProgetto(2).MX)
        Assert.Equal(MaterialiSalvati, Materiali())
        ' The results elaborated again from the reopened data must match the saved ones exactly,
        ' since they are compared as text.
        Assert.Equal(VerificheSalvate, Verifiche())

        ' Salvato di nuovo, il progetto aperto dà lo stesso file, riga per riga.
        Salva(Secondo)
        ' Identical lines mean that Apri and Salva handle the same fields in the same order.
        Assert.Equal(File.ReadAllLines(Primo), File.ReadAllLines(Secondo))
    End Sub

    <Fact>
    Public Sub ApriRifiutaUnFileSenzaIntestazioneELasciaIlProgetto()
        Ui.NuovoProgetto()
        Dim Estraneo As String = Path.GetFullPath("Estraneo.S4R")
        ' The first line differs from the header the program writes, so Apri must reject the file
        ' before reading anything else.
        File.WriteAllLines(Estraneo, {"Structure.4R-GA-2019", "T", "100"})
        ' The project is prepared afterwards, so the state that has to survive the rejection is
        ' not the starting one.
        Ui.Esegui(AddressOf PreparaProgetto)
        Dim Prima As String = Materiali()
        Apri(Estraneo)
        Assert.Equal({"File non valido"}, Ui.Messaggi)
        Assert.Equal("STRUCTURE.4R - File senza nome", Titolo())
        Assert.Equal("T", SezioneBaseInput.Tipo)
        ' The rejected file's "T" and "100" have not replaced anything: H1 keeps its 450.
        Assert.Equal(450.0, SezioneBaseInput.H1)
        Assert.Equal(3, NumeroSollecitazioni)
        Assert.Equal(Prima, Materiali())

        ' Intestazione giusta, ma il file finisce a metà: il progetto non porta più il nome del file
        ' di prima, e il file troncato, chiuso, si può salvare di nuovo.
        Dim Intero As String = Path.GetFullPath("Intero.S4R"), Troncato As String = Path.GetFullPath("Troncato.S4R")
        Salva(Intero)
        ' The first 40 lines keep the valid header but cut the project off partway through.
        File.WriteAllLines(Troncato, File.ReadAllLines(Intero).Take(40))
        Apri(Troncato)
        Assert.Equal({"File non valido"}, Ui.Messaggi)
        Assert.Equal("STRUCTURE.4R - File senza nome", Titolo())
        Salva(Troncato)
        Assert.DoesNotContain("Impossibile aprire il file indicato", Ui.Messaggi)
        ' The rewritten file has as many lines as the full one, so the whole current project was
        ' written over the truncated one.
        Assert.Equal(File.ReadAllLines(Intero).Length, File.ReadAllLines(Troncato).Length)
    End Sub

    <Fact>
    Public Sub DopoApriSiAggiungeUnaSollecitazione()
        Ui.NuovoProgetto()
        Dim Progetto As String = Path.GetFullPath("Carichi.S4R")
        Ui.Esegui(AddressOf PreparaProgetto)
        Salva(Progetto)
        Ui.NuovoProgetto()
        Apri(Progetto)
        Ui.Esegui(Sub()
                      Finestre.frmPrincipale.SollecitazioniNMToolStripMenuItem.PerformClick()
                      With Finestre.frmSollecitazioni
                          .txtNsd.Text = "300" : .txtMsdX.Text = "40" : .txtMsdY.Text = "-20"
                          .btnAggiungi.PerformClick()
                          ' The grid's placeholder new row is left out: three reopened loads plus
                          ' the added one make 4.
                          Assert.Equal(4, .dgvSollecitazioni.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                          ' The counter shows the slots still free, MaxSollecitazioni minus the 4
                          ' loads in use.
                          Assert.Equal(CStr(MaxSollecitazioni - 4), .lblDisponibili.Text)
                          .Close()
                      End With
                  End Sub)
        Assert.Empty(Ui.Messaggi)
        Assert.Equal(4, NumeroSollecitazioni)
        Assert.Equal(-20.0, SollecitazioniProgetto(4).MY)
        ' The loads read from the file are kept alongside the new one.
        Assert.Equal(1000.0, SollecitazioniProgetto(2).N)
    End Sub

    ' File > Ridimensiona finestre con il valore scritto; la finestra resta aperta se lo rifiuta.
    Private Shared Sub Ridimensiona(ByVal Valore As String)
        Ui.Esegui(Sub() Finestre.frmPrincipale.RidimensionaFinestreToolStripMenuItem.PerformClick(),
                  Sub(finestra)
                      Finestre.frmRidimensionaFinestre.txtFattoreScala.Text = Valore
                      Finestre.frmRidimensionaFinestre.btnConferma.PerformClick()
                      ' An accepted value closes the window by itself; the Visible check closes
                      ' only a window that is still open.
                      If finestra.Visible Then finestra.Close()
                  End Sub)
    End Sub

    ' Dimensioni, minime e massime della finestra principale e dimensioni di frmDegrado.
    Private Shared Function Dimensioni() As Size()
        Dim Lette As Size() = Nothing
        Ui.Esegui(Sub()
                      With Finestre.frmPrincipale
                          Lette = {.Size, .MinimumSize, .MaximumSize, Finestre.frmDegrado.Size}
                      End With
                  End Sub)
        Return Lette
    End Function

    ' Input > Discretizzazione: il pulsante Conferma come la finestra lo mostra, e se sta nella finestra.
    Private Shared Function Conferma() As Tuple(Of Rectangle, Boolean)
        Dim Letto As Tuple(Of Rectangle, Boolean) = Nothing
        Ui.Esegui(Sub() Finestre.frmPrincipale.DiscretizzazioneToolStripMenuItem.PerformClick(),
                  Sub(finestra)
                      ' True only when the button's whole rectangle lies inside the client area.
                      Letto = Tuple.Create(Finestre.frmDiscretizzazione.btnConferma.Bounds, finestra.ClientRectangle.Contains(Finestre.frmDiscretizzazione.btnConferma.Bounds))
                      finestra.Close()
                  End Sub)
        Return Letto
    End Function

    <Fact>
    Public Sub RidimensionaFinestreScalaEPoiRipristina()
        Ui.NuovoProgetto()
        ' The designer sizes are the reference; each expected size is 80 % of them, rounded by
        ' CInt, e.g. a width of 1000 gives 800.
        Dim Principale As Size = DimensioniOriginarieForm(18), Degrado As Size = DimensioniOriginarieForm(7)
        Dim Ridotta As New Size(CInt(Principale.Width * 0.8), CInt(Principale.Height * 0.8))
        ' Measured at 100 %, before any scaling, for comparison afterwards.
        Dim Disegnato As Tuple(Of Rectangle, Boolean) = Conferma()
        Try
            ' Twice: the second 80 scales from the designer layout again, not from the first.
            Ridimensiona("80")
            Ridimensiona("80")
            Assert.Empty(Ui.Messaggi)
            Assert.Equal(80, FattoreScalaPercentuale)
            ' Size, minimum and maximum all equal the reduced size, so the main window keeps a
            ' fixed size at that scale.
            Assert.Equal({Ridotta, Ridotta, Ridotta, New Size(CInt(Degrado.Width * 0.8), CInt(Degrado.Height * 0.8))}, Dimensioni())
            ' The content scales with its window: Conferma stays inside it, at 80 % of its size.
            Dim Ridotto As Tuple(Of Rectangle, Boolean) = Conferma()
            Assert.True(Ridotto.Item2)
            ' One pixel of tolerance either way covers the rounding of the scaled layout.
            Assert.InRange(Ridotto.Item1.Width, Disegnato.Item1.Width * 0.8 - 1, Disegnato.Item1.Width * 0.8 + 1)
            Assert.InRange(Ridotto.Item1.Height, Disegnato.Item1.Height * 0.8 - 1, Disegnato.Item1.Height * 0.8 + 1)

            ' Vuoto o fuori misura: rifiutato, e le finestre restano come sono.
            For Each Valore As String In {"", "30", "400"}
                Ridimensiona(Valore)
                Assert.Single(Ui.Messaggi)
                Assert.StartsWith("Valore del fattore di scala non valido", Ui.Messaggi(0))
                Assert.Equal(80, FattoreScalaPercentuale)
                Assert.Equal(Ridotta, Dimensioni()(0))
            Next
        Finally
            ' Restored to 100 even when an assertion fails, so later tests find the designer
            ' sizes.
            Ridimensiona("100")
        End Try
        Assert.Equal(100, FattoreScalaPercentuale)
        Assert.Equal({Principale, Principale, Principale, Degrado}, Dimensioni())
        ' Back to exactly its designer bounds: scaling down and back leaves no rounding behind.
        Assert.Equal(Disegnato, Conferma())
    End Sub

    ' File > Chiudi con la risposta data; dice se la finestra principale è rimasta aperta.
    Private Shared Function Chiudi(ByVal Risposta As DialogResult, ByVal Percorso As String) As Boolean
        Dim Aperta As Boolean
        ' RispostaMessaggi answers the save question; RispostaFile answers the save dialog that a
        ' Yes opens.
        Ui.RispostaMessaggi = Risposta
        Ui.RispostaFile = Percorso
        Ui.Esegui(Sub()
                      ' Kept in a local so that the check looks at the window that was clicked,
                      ' even after it closes.
                      Dim Principale As Form = Finestre.frmPrincipale
                      Finestre.frmPrincipale.ChiudiToolStripMenuItem1.PerformClick()
                      Aperta = Principale.Visible And Not Principale.IsDisposed
                  End Sub)
        Assert.Equal({"Vuoi salvare il progetto prima di uscire?"}, Ui.Messaggi)
        Return Aperta
    End Function

    <Fact>
    Public Sub ChiudiChiedeDiSalvare()
        Ui.NuovoProgetto()
        Dim Progetto As String = Path.GetFullPath("Chiuso.S4R")
        ' Annulla: la finestra resta aperta; No: si chiude senza salvare.
        Assert.True(Chiudi(DialogResult.Cancel, Progetto))
        ' No closes the window; together with Cancel it writes no file.
        Assert.False(Chiudi(DialogResult.No, Progetto))
        Assert.False(File.Exists(Progetto))
        ' Sì: salva, poi si chiude.
        Ui.NuovoProgetto()
        Assert.False(Chiudi(DialogResult.Yes, Progetto))
        ' The first line of the saved file is the header that Apri accepts.
        Assert.Equal("Structure.4R-GA-2020", File.ReadLines(Progetto).First())
    End Sub

End Class
