Imports System.Globalization
Imports System.IO
Imports DocumentFormat.OpenXml.Packaging
Imports W = DocumentFormat.OpenXml.Wordprocessing
Imports S = DocumentFormat.OpenXml.Spreadsheet

''' <summary>
''' The Esporta menu: Relazione WORD, Dati EXCEL and Voci di Capitolato, each through its own menu
''' item and dialogs, with the written file read back.
''' </summary>
Public Class EsportaTest

    ''' <summary>
    ''' The default 300 x 300 section with 30 mm of decay and a 40 mm repair on the bottom face, an
    ''' added bar in the repair and three loads (one that fails, one with a negative MX), saved as Trave.S4R in a new folder,
    ''' then Elabora and Domini di Resistenza. Returns the folder.
    ''' </summary>
    Private Shared Function ProgettoVerificato() As String
        ' A new folder for each call keeps the project and the exports of one test apart from
        ' those of the others, so the file checks see only this run's files.
        Dim Cartella As String = NuovaCartella()
        Ui.NuovoProgetto()
        Ui.Esegui(Sub()
                      With Finestre.frmPrincipale
                          .SollecitazioniNMToolStripMenuItem.PerformClick()
                          ' The three N, MX, MY loads: the test asserts that the second fails on
                          ' the original section, and the third, with its negative MX, is the row
                          ' "3|300|-20|0" of the report's load table.
                          For Each Carico As String() In {({"500", "20", "10"}), ({"500", "60", "20"}), ({"300", "-20", "0"})}
                              Finestre.frmSollecitazioni.txtNsd.Text = Carico(0)
                              Finestre.frmSollecitazioni.txtMsdX.Text = Carico(1)
                              Finestre.frmSollecitazioni.txtMsdY.Text = Carico(2)
                              Finestre.frmSollecitazioni.btnAggiungi.PerformClick()
                          Next
                          Finestre.frmSollecitazioni.Close()
                          ' The report then shows T1 = 30 mm and R1 = 40 mm with every other
                          ' thickness at 0, so only the first value of each string is set.
                          Ui.DegradoEIntervento("30", "40")
                          ' An added bar in the repair layer, below the original face
                          .ArmatureIntegrativeToolStripMenuItem.PerformClick()
                          ' Y = -5 puts the bar below the original face at y = 0, inside the 40 mm
                          ' repair; the report lists it as "1|60|-5|12".
                          With Finestre.frmInserisciArmatureIntegrative
                              .txtX.Text = "60"
                              .txtY.Text = "-5"
                              .txtDiametro.Text = "12"
                              .btnAggiungi.PerformClick()
                              .Close()
                          End With
                      End With
                  End Sub)
        ' RispostaFile answers the next file dialog; saving gives the project a path, and without
        ' one the Word report refuses to write.
        Ui.RispostaFile = Path.Combine(Cartella, "Trave.S4R")
        Ui.Esegui(Sub() Finestre.frmPrincipale.MnuSalva.PerformClick())
        Ui.ElaboraDomini()
        ' Elabora and Domini each leave one message, in this order.
        Assert.Equal({"Geometria elaborata correttamente", "Elaborazione dei domini completata"}, Ui.Messaggi)
        ' All three loads were accepted by frmSollecitazioni.
        Assert.Equal(3, NumeroSollecitazioni)
        Return Cartella
    End Function

    Private Shared Function NuovaCartella() As String
        ' The "N" format gives 32 hex digits without dashes, a unique name that is also a valid
        ' folder name.
        Dim Cartella As String = Path.Combine(Directory.GetCurrentDirectory(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        Return Cartella
    End Function

    ' Il testo del documento: un paragrafo per riga, le celle di una riga di tabella unite da "|"
    Private Shared Function Righe(ByVal Documento As WordprocessingDocument) As List(Of String)
        Dim Testo As New List(Of String)
        ' Only direct children of the body are read; empty paragraphs are skipped, so blank
        ' separators don't shift the indexes the tests use.
        For Each Blocco In Documento.MainDocumentPart.Document.Body.Elements()
            If TypeOf Blocco Is W.Table Then
                ' Each table row becomes one string, e.g. the cells 3, 300, -20, 0 give
                ' "3|300|-20|0".
                Testo.AddRange(Blocco.Elements(Of W.TableRow)().Select(Function(r) String.Join("|", r.Elements(Of W.TableCell)().Select(Function(c) c.InnerText))))
            ElseIf TypeOf Blocco Is W.Paragraph AndAlso Blocco.InnerText <> "" Then
                Testo.Add(Blocco.InnerText)
            End If
        Next
        Return Testo
    End Function

    <Fact>
    Public Sub RelazioneWordScriveValoriVerificheEFigureNellaCartellaScelta()
        Dim Cartella As String = ProgettoVerificato()
        Dim Relazione As String = NuovaCartella()
        ' Here the answer is a folder: the report is written into it and named after the project,
        ' so Trave.S4R gives Trave.docx.
        Ui.RispostaFile = Relazione
        Ui.Esegui(Sub() Finestre.frmPrincipale.RelazioneWORDToolStripMenuItem.PerformClick())

        Dim Documento As String = Path.Combine(Relazione, "Trave.docx")
        Assert.Equal({"Relazione salvata in " & Documento}, Ui.Messaggi)
        ' The three figures are also kept as JPEG files next to the document, named after the
        ' project plus a suffix.
        For Each Figura As String In {"_GeometriaSezione", "_DegradoSezione", "_InterventoSezione"}
            Assert.True(File.Exists(Path.Combine(Relazione, "Trave" & Figura & ".jpg")), Figura)
        Next
        Using Word As WordprocessingDocument = WordprocessingDocument.Open(Documento, False)
            Assert.Equal(3, Word.MainDocumentPart.ImageParts.Count())
            Dim Testo As List(Of String) = Righe(Word)
            Assert.Contains("Progetto: " & Path.Combine(Cartella, "Trave.S4R"), Testo)
            ' Exact text, so the "." decimal separator and the two-decimal rounding of fcd are
            ' fixed by this check.
            Assert.Contains("Calcestruzzo esistente: fck = 25 MPa; fcd = 14.17 MPa; E = 25000 MPa; εc2 = 0.002; εcu = 0.0035", Testo)
            Assert.Contains("Sezione rettangolare piena: B1 = 300 mm; H1 = 300 mm", Testo)
            Assert.Contains("Spessori di calcestruzzo degradato: T1 = 30 mm; T2 = 0 mm; T3 = 0 mm; T4 = 0 mm", Testo)
            Assert.Contains("Spessori di ripristino: R1 = 40 mm; R2 = 0 mm; R3 = 0 mm; R4 = 0 mm", Testo)
            Assert.Contains("3|300|-20|0", Testo)
            Assert.Contains("1|60|-5|12", Testo)
            ' Ogni sezione: titolo con Nrd, intestazione, una riga per sollecitazione
            Dim Sezioni = {("Sezione originaria", Nrd_ORI, ORI_MXrdS, ORI_MXrdI, ORI_MYrdS, ORI_MYrdI, Alfa_ORI, ORI_Verifica),
                           ("Sezione degradata", Nrd_DEG, DEG_MXrdS, DEG_MXrdI, DEG_MYrdS, DEG_MYrdI, Alfa_DEG, DEG_Verifica),
                           ("Sezione d'intervento", Nrd_INT, INT_MXrdS, INT_MXrdI, INT_MYrdS, INT_MYrdI, Alfa_INT, INT_Verifica)}
            For Each Sezione In Sezioni
                ' Each section's title carries its Nrd rounded to 4 decimals; IndexOf gives -1
                ' when the title is missing, and a title on the first line would also fail the
                ' check.
                Dim Inizio As Integer = Testo.IndexOf(Sezione.Item1 & " (Nrd = " & Math.Round(Sezione.Item2, 4) & " kN)")
                Assert.True(Inizio > 0, Sezione.Item1)
                ' Testo(Inizio + 1) is the header row, so load i is at Inizio + 1 + i; a ratio of
                ' exactly 1 still counts as "Verificata".
                For i As Integer = 1 To 3
                    Assert.Equal(String.Join("|", i, Sezione.Item3(i), Sezione.Item4(i), Sezione.Item5(i), Sezione.Item6(i), Sezione.Item7(i), Sezione.Item8(i),
                                             If(Sezione.Item8(i) <= 1, "Verificata", "Non verificata")), Testo(Inizio + 1 + i))
                Next
            Next
        End Using
        ' The loads make the checks differ: the second one fails on the original section.
        Assert.True(ORI_Verifica(1) <= 1 And ORI_Verifica(2) > 1)
    End Sub

    <Fact>
    Public Sub RelazioneWordSenzaProgettoSalvatoNonScrive()
        Ui.NuovoProgetto()
        Ui.ElaboraDomini()
        Dim Relazione As String = NuovaCartella()
        Ui.RispostaFile = Relazione
        Ui.Esegui(Sub() Finestre.frmPrincipale.RelazioneWORDToolStripMenuItem.PerformClick())
        Assert.Equal({"Prima di produrre la relazione occorre salvare il progetto .S4R"}, Ui.Messaggi)
        ' With the project unsaved, nothing at all is written into the chosen folder.
        Assert.Empty(Directory.GetFileSystemEntries(Relazione))
    End Sub

    <Fact>
    Public Sub DatiExcelScriveLeTreTabelleConIValoriSEI()
        ProgettoVerificato()
        Dim Foglio As String = Path.Combine(NuovaCartella(), "Dati.xlsx")
        Ui.RispostaFile = Foglio
        ' The second delegate acts on the modal window; it closes it only if Esporta left it open.
        Ui.Esegui(Sub() Finestre.frmPrincipale.RelazioneExcelToolStripMenuItem.PerformClick(),
                  Sub(Finestra)
                      Finestre.frmEsportaExcel.btnEsporta.PerformClick()
                      If Finestra.Visible Then Finestra.Close()
                  End Sub)
        Assert.Equal({"Dati salvati in " & Foglio}, Ui.Messaggi)

        Dim Celle As Dictionary(Of String, String)
        Using Excel As SpreadsheetDocument = SpreadsheetDocument.Open(Foglio, False)
            ' Only non-empty cells of the single sheet are kept, keyed by references such as
            ' "B12", so a missing cell makes the lookup throw.
            Celle = Excel.WorkbookPart.WorksheetParts.Single().Worksheet.Descendants(Of S.Cell)().Where(Function(c) c.InnerText <> "").ToDictionary(Function(c) c.CellReference.Value, Function(c) c.InnerText)
        End Using
        ' The labels sit three rows above the first data rows 12, 19 and 26, seven rows apart like
        ' them.
        Assert.Equal("Sezione Originaria:", Celle("B9"))
        Assert.Equal("Sezione Degrado:", Celle("B16"))
        Assert.Equal("Sezione Intervento:", Celle("B23"))
        ' Prima riga di dati delle tre tabelle: 12, 19, 26
        Dim Tabelle = {(12, ORI_MXrdS, ORI_MXrdI, ORI_MYrdS, ORI_MYrdI, Alfa_ORI, ORI_Verifica),
                       (19, DEG_MXrdS, DEG_MXrdI, DEG_MYrdS, DEG_MYrdI, Alfa_DEG, DEG_Verifica),
                       (26, INT_MXrdS, INT_MXrdI, INT_MYrdS, INT_MYrdI, Alfa_INT, INT_Verifica)}
        For Each T In Tabelle
            For i As Integer = 1 To 3
                ' For example, the third load of the degraded table is on row 19 + 3 - 1 = 21.
                Dim Riga As Integer = T.Item1 + i - 1
                Dim Attesi As Double() = {SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, T.Item2(i), T.Item3(i), SollecitazioniProgetto(i).MY, T.Item4(i), T.Item5(i), T.Item6(i)}
                For c As Integer = 0 To 7
                    ' The column letter is "B" shifted by c: c = 0 gives B (N), c = 2 gives D
                    ' (MXrdS), c = 7 gives I (alfa); parsing with the invariant culture requires
                    ' "." as decimal separator.
                    Assert.Equal(Attesi(c), Double.Parse(Celle(ChrW(AscW("B"c) + c) & Riga), CultureInfo.InvariantCulture))
                Next
                ' Column J holds the check ratio, or the text "> 1" when it exceeds 1.
                If T.Item7(i) > 1 Then
                    Assert.Equal("> 1", Celle("J" & Riga))
                Else
                    Assert.Equal(T.Item7(i), Double.Parse(Celle("J" & Riga), CultureInfo.InvariantCulture))
                End If
            Next
        Next
        ' The I values are the lower branch, not the S ones again.
        Assert.NotEqual(ORI_MXrdS(1), ORI_MXrdI(1))
        ' The degraded section gives a different MXrdS, so the three tables are not copies of one
        ' section.
        Assert.NotEqual(DEG_MXrdS(1), ORI_MXrdS(1))
    End Sub

    <Fact>
    Public Sub VociDiCapitolatoScriveLeVociSpuntatePerCategoria()
        Dim Documento As String = Path.Combine(NuovaCartella(), "Voci.docx")
        Dim Voci As New List(Of String)
        Ui.NuovoProgetto()
        Ui.Esegui(Sub() Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick())
        Ui.RispostaFile = Documento
        Ui.Esegui(Sub()
                      ' Disposed first, so that ticks left by an earlier test are not on the
                      ' window used here.
                      Finestre.frmVociCapitolato.Dispose()
                      Finestre.frmPrincipale.VociDiCapitolatoToolStripMenuItem.PerformClick()
                  End Sub,
                  Sub(Finestra)
                      With Finestre.frmVociCapitolato
                          ' Ticked in the order STA, SUP, TIXO, yet the expected document follows
                          ' the categories: support preparation, thixotropic applications, then
                          ' curing.
                          For Each Voce As CheckBox In {.chkSTA_01, .chkSUP_01, .chkTIXO_02}
                              Voce.Checked = True
                          Next
                          ' Expected paragraphs: the title, each category heading followed by its
                          ' ticked item, then Label1 and Label2 together as a single paragraph.
                          Voci.AddRange({.Label61.Text, .btnPreparazioneSupporto.Text, .chkSUP_01.Text, .btnApplicazioniTixotropiche.Text, .chkTIXO_02.Text,
                                         .btnStagionatura.Text, .chkSTA_01.Text, .Label1.Text & .Label2.Text})
                          .Button1.PerformClick()
                      End With
                      Finestra.Close()
                  End Sub)
        Assert.Equal({"Voci di capitolato salvate in " & Documento}, Ui.Messaggi)
        Using Word As WordprocessingDocument = WordprocessingDocument.Open(Documento, False)
            ' Compared through Righe, so empty paragraphs in the document don't count.
            Assert.Equal(Voci, Righe(Word))
        End Using
    End Sub

    <Fact>
    Public Sub VociDiCapitolatoSenzaVociAvvisaENonScrive()
        Dim Documento As String = Path.Combine(NuovaCartella(), "Voci.docx")
        Ui.NuovoProgetto()
        Ui.Esegui(Sub() Finestre.frmPrincipale.AnalizzaSezioneToolStripMenuItem.PerformClick())
        Ui.RispostaFile = Documento
        Ui.Esegui(Sub()
                      Finestre.frmVociCapitolato.Dispose()
                      Finestre.frmPrincipale.VociDiCapitolatoToolStripMenuItem.PerformClick()
                  End Sub,
                  Sub(Finestra)
                      ' With no item ticked, Button1 only warns.
                      Finestre.frmVociCapitolato.Button1.PerformClick()
                      Finestra.Close()
                  End Sub)
        Assert.Equal({"Nessuna voce di capitolato selezionata"}, Ui.Messaggi)
        Assert.False(File.Exists(Documento))
    End Sub

End Class
