Imports System.IO
Imports Microsoft.Office.Interop

Partial Public Class frmPrincipale

    ''' <summary>
    ''' Writes the Word report of the project as it stands: materials, section type and dimensions,
    ''' bars, decay and repair, loads and, for the original, degraded and repaired sections, the
    ''' resisting moments, Alfa and check of every load case, with the section pictures that
    ''' frmGeometriaSezione saves in PercorsoDirectory. The report goes to PercorsoFileWord.docx.
    ''' </summary>
    Private Sub SalvaWord()
        ' The wait cursor stays until the report is saved, then goes back to the default at the
        ' end. SalvaWord is called from the report menu handler, which first sets
        ' PercorsoFileWord, PercorsoDirectory and SoloNomeFile; the pictures and the output file
        ' are built from those values.
        Cursor.Current = Cursors.WaitCursor

        ' Immagini: SalvaImmagine disegna solo la prima casella spuntata, quindi una figura per volta.
        ' Le caselle 1..5 di ogni gruppo seguono l'ordine dei tipi di sezione.
        Dim Tipi() As String = {"RettangolarePiena", "RettangolareCava", "CircolarePiena", "CircolareCava", "T"}
        ' k is the position of the section type in Tipi, so Tipo must be one of these five names.
        ' For example, "CircolarePiena" gives 2.
        Dim k As Integer = Array.IndexOf(Tipi, SezioneBaseInput.Tipo)
        With frmGeometriaSezione
            Dim Caselle() As CheckBox = {.chkRettangolarePiena, .chkRettangolareCava, .chkCircolarePiena, .chkCircolareCava, .chkT,
                                         .chkDegrado1, .chkDegrado2, .chkDegrado3, .chkDegrado4, .chkDegrado5,
                                         .chkIntervento1, .chkIntervento2, .chkIntervento3, .chkIntervento4, .chkIntervento5}
            ' Every box is cleared first, so SalvaImmagine finds only the box checked for the
            ' current figure.
            For Each Casella As CheckBox In Caselle
                Casella.Checked = False
            Next
            For Fase As Integer = 0 To 2
                ' The boxes come in groups of five (type, decay, repair), so 5 * Fase + k picks
                ' the same type in each group. With k = 2 that is index 2 (chkCircolarePiena),
                ' then 7 (chkDegrado3), then 12 (chkIntervento3). Each box is unchecked after its
                ' picture, so only one is ever checked.
                Caselle(5 * Fase + k).Checked = True
                .SalvaImmagine()
                Caselle(5 * Fase + k).Checked = False
            Next
        End With

        ' Word is started through late-bound COM. programma, report and paragrafo are form fields
        ' shared with Scrivi, ScriviTabella and ScriviImmagine, so report must exist before any of
        ' them runs.
        programma = CreateObject("Word.Application")
        report = programma.Documents.Add()

        Scrivi("STRUCTURE.4R - Relazione di calcolo", True, 16)
        Scrivi("Progetto: " & PercorsoFile)
        Scrivi("Data: " & Format(Now, "dd/MM/yyyy"))

        Scrivi("1. Materiali", True, 13)
        With SezioneBaseInput.Calcestruzzo
            Scrivi("Calcestruzzo esistente: fck = " & Valore(.fck) & " MPa; fcd = " & Valore(.fcd) & " MPa; E = " & Valore(.E) & " MPa; εc2 = " & Valore(.ec2) & "; εcu = " & Valore(.ecU))
        End With
        With SezioneBaseInput.AcciaioEsistente
            Scrivi("Acciaio esistente " & .Sigla & ": fyk = " & Valore(.fyk) & " MPa; fyd = " & Valore(.fyd) & " MPa; E = " & Valore(.E) & " MPa; εu = " & Valore(.eu))
        End With
        With SezioneInterventoInput.AcciaioIntegrativo
            Scrivi("Acciaio integrativo " & .Sigla & ": fyk = " & Valore(.fyk) & " MPa; fyd = " & Valore(.fyd) & " MPa; E = " & Valore(.E) & " MPa; εu = " & Valore(.eu))
        End With
        With SezioneInterventoInput.ProdottoRipristino
            Scrivi("Prodotto di ripristino " & .Nome & ": fck = " & Valore(.fck) & " MPa; fcd = " & Valore(.fcd) & " MPa; ftk = " & Valore(.ftk) & " MPa; E = " & Valore(.E) & " MPa; εc2 = " & Valore(.ec2) & "; εcu = " & Valore(.ecU))
        End With

        Scrivi("2. Geometria della sezione", True, 13)
        With SezioneBaseInput
            ' A type not listed here writes only the heading and no dimension line.
            Select Case .Tipo
                Case "RettangolarePiena"
                    Scrivi("Sezione rettangolare piena: B1 = " & Valore(.B1) & " mm; H1 = " & Valore(.H1) & " mm")
                Case "RettangolareCava"
                    Scrivi("Sezione rettangolare cava: B1 = " & Valore(.B1) & " mm; B2 = " & Valore(.B2) & " mm; B3 = " & Valore(.B3) & " mm; H1 = " & Valore(.H1) & " mm; H2 = " & Valore(.H2) & " mm; H3 = " & Valore(.H3) & " mm")
                Case "CircolarePiena"
                    Scrivi("Sezione circolare piena: diametro = " & Valore(.Diametro1) & " mm")
                Case "CircolareCava"
                    Scrivi("Sezione circolare cava: diametro esterno = " & Valore(.Diametro1) & " mm; diametro interno = " & Valore(.Diametro2) & " mm")
                Case "T"
                    Scrivi("Sezione a T: B1 = " & Valore(.B1) & " mm; B2 = " & Valore(.B2) & " mm; B3 = " & Valore(.B3) & " mm; H1 = " & Valore(.H1) & " mm; H2 = " & Valore(.H2) & " mm")
            End Select
        End With
        ScriviImmagine("_GeometriaSezione")

        Scrivi("3. Armature esistenti", True, 13)
        Dim Righe As New List(Of String())
        With SezioneBaseInput
            For i As Integer = 1 To .NumeroArmatureEsistenti
                Righe.Add({CStr(i), Valore(.X_ArmatureEsistenti(i)), Valore(.Y_ArmatureEsistenti(i)), Valore(.Diametro_ArmatureEsistenti(i)), Valore(.DiametroDegradato_ArmatureEsistenti(i))})
            Next
        End With
        ' With no bars a sentence replaces the table. Otherwise ScriviTabella would still build a
        ' table holding only the header row.
        If Righe.Count = 0 Then
            Scrivi("Nessuna armatura esistente")
        Else
            ScriviTabella({"POS", "X [mm]", "Y [mm]", "Diametro [mm]", "Diametro degradato [mm]"}, Righe)
        End If

        ' Facce: 4 per i rettangoli, 8 per la T, una sola (lo spessore) per i cerchi
        Dim Facce As Integer = If(SezioneBaseInput.Tipo = "T", 8, If(SezioneBaseInput.Tipo.StartsWith("Circolare"), 1, 4))
        ' Both arrays always hold eight thicknesses, so Degrado(f - 1) stays in range for any face
        ' count up to 8. A rectangle (Facce = 4) lists T1 to T4 from Degrado1 to Degrado4. A
        ' circle lists only T1.
        Dim Degrado() As Double = {SezioneBaseInput.Degrado1, SezioneBaseInput.Degrado2, SezioneBaseInput.Degrado3, SezioneBaseInput.Degrado4,
                                   SezioneBaseInput.Degrado5, SezioneBaseInput.Degrado6, SezioneBaseInput.Degrado7, SezioneBaseInput.Degrado8}
        Dim Ripristino() As Double = {SezioneInterventoInput.Ripristino1, SezioneInterventoInput.Ripristino2, SezioneInterventoInput.Ripristino3, SezioneInterventoInput.Ripristino4,
                                      SezioneInterventoInput.Ripristino5, SezioneInterventoInput.Ripristino6, SezioneInterventoInput.Ripristino7, SezioneInterventoInput.Ripristino8}
        Scrivi("4. Degrado", True, 13)
        Scrivi("Spessori di calcestruzzo degradato: " & String.Join("; ", Enumerable.Range(1, Facce).Select(Function(f) "T" & f & " = " & Valore(Degrado(f - 1)) & " mm")))
        ScriviImmagine("_DegradoSezione")

        Scrivi("5. Intervento", True, 13)
        Scrivi("Spessori di ripristino: " & String.Join("; ", Enumerable.Range(1, Facce).Select(Function(f) "R" & f & " = " & Valore(Ripristino(f - 1)) & " mm")))
        Righe = New List(Of String())
        ' As the user entered them, in the frame of the existing bars
        With SezioneBaseInput
            For i As Integer = 1 To .NumeroArmatureIntegrative
                Righe.Add({CStr(i), Valore(.X_ArmatureIntegrative(i)), Valore(.Y_ArmatureIntegrative(i)), Valore(.Diametro_ArmatureIntegrative(i))})
            Next
        End With
        If Righe.Count = 0 Then
            Scrivi("Nessuna armatura integrativa")
        Else
            Scrivi("Armature integrative:")
            ScriviTabella({"POS", "X [mm]", "Y [mm]", "Diametro [mm]"}, Righe)
        End If
        ScriviImmagine("_InterventoSezione")

        Scrivi("6. Sollecitazioni di progetto", True, 13)
        Righe = New List(Of String())
        ' The design loads are read from index 1 to NumeroSollecitazioni, like the per-load arrays
        ' in ScriviVerifiche. If there are none, the table has just its header.
        For i As Integer = 1 To NumeroSollecitazioni
            Righe.Add({CStr(i), Valore(SollecitazioniProgetto(i).N), Valore(SollecitazioniProgetto(i).MX), Valore(SollecitazioniProgetto(i).MY)})
        Next
        ScriviTabella({"N.", "Nsd [kN]", "MXsd [kNm]", "MYsd [kNm]"}, Righe)

        Scrivi("7. Verifiche", True, 13)
        ' Each call passes the matching set of section results. Every array is read at the same
        ' load indices, so each must cover 1 to NumeroSollecitazioni.
        ScriviVerifiche("Sezione originaria", Nrd_ORI, ORI_MXrdS, ORI_MXrdI, ORI_MYrdS, ORI_MYrdI, Alfa_ORI, ORI_Verifica)
        ScriviVerifiche("Sezione degradata", Nrd_DEG, DEG_MXrdS, DEG_MXrdI, DEG_MYrdS, DEG_MYrdI, Alfa_DEG, DEG_Verifica)
        ScriviVerifiche("Sezione d'intervento", Nrd_INT, INT_MXrdS, INT_MXrdI, INT_MYrdS, INT_MYrdI, Alfa_INT, INT_Verifica)

        ' ".docx" is appended to the path built by the menu handler, for example
        ' "D:\Rel\Trave.docx". The document is closed before Word quits, and the message is shown
        ' only after both steps finish.
        report.SaveAs2(PercorsoFileWord & ".docx")
        report.Close()
        programma.Quit()
        Cursor.Current = Cursors.Default
        MsgBox("Relazione salvata in " & PercorsoFileWord & ".docx", MsgBoxStyle.Information, "STRUCTURE.4R")
    End Sub

    ' I momenti resistenti, la Alfa e la verifica di ogni sollecitazione per una sezione
    Private Sub ScriviVerifiche(ByVal Titolo As String, ByVal Nrd As Double, ByVal MXrdS() As Double, ByVal MXrdI() As Double, ByVal MYrdS() As Double, ByVal MYrdI() As Double, ByVal Alfa() As Double, ByVal Verifica() As Double)
        Scrivi(Titolo & " (Nrd = " & Valore(Nrd) & " kN)", True)
        Dim Righe As New List(Of String())
        ' One row per design load. The last column is the only place where the check value is
        ' judged: 0.95 reads "Verificata" and 1.02 reads "Non verificata".
        For i As Integer = 1 To NumeroSollecitazioni
            ' Verificata con un valore fino a 1 compreso
            Righe.Add({CStr(i), Valore(MXrdS(i)), Valore(MXrdI(i)), Valore(MYrdS(i)), Valore(MYrdI(i)), Valore(Alfa(i)), Valore(Verifica(i)),
                       If(Verifica(i) <= 1, "Verificata", "Non verificata")})
        Next
        ScriviTabella({"N.", "MXrd,S [kNm]", "MXrd,I [kNm]", "MYrd,S [kNm]", "MYrd,I [kNm]", "Alfa", "Verifica", "Esito"}, Righe)
    End Sub

    ' Un paragrafo in fondo alla relazione
    Private Sub Scrivi(ByVal Testo As String, Optional ByVal Grassetto As Boolean = False, Optional ByVal Dimensione As Single = 11)
        ' Each call appends a new paragraph at the end of the report. The text is set first, then
        ' bold and size are applied to that paragraph's range, so earlier paragraphs keep their
        ' own formatting.
        paragrafo = report.Paragraphs.Add()
        paragrafo.Range.Text = Testo
        paragrafo.Range.Font.Bold = Grassetto
        paragrafo.Range.Font.Size = Dimensione
    End Sub

    ' Una tabella in fondo alla relazione, con l'intestazione in grassetto
    Private Sub ScriviTabella(ByVal Intestazione() As String, ByVal Righe As List(Of String()))
        paragrafo = report.Paragraphs.Add()
        ' The table is anchored on a fresh final paragraph. It has one extra row for the header,
        ' and Word cell indices start at 1, hence the c - 1 and r - 1 offsets into the arrays.
        Dim Tabella As Word.Table = report.Tables.Add(paragrafo.Range, Righe.Count + 1, Intestazione.Length)
        For c As Integer = 1 To Intestazione.Length
            Tabella.Cell(1, c).Range.Text = Intestazione(c - 1)
            Tabella.Cell(1, c).Range.Font.Bold = True
            For r As Integer = 1 To Righe.Count
                ' Columns are filled in the outer loop and rows in the inner one. Every row array
                ' must have at least as many entries as the header, or the index goes out of
                ' range.
                Tabella.Cell(r + 1, c).Range.Text = Righe(r - 1)(c - 1)
            Next
        Next
    End Sub

    ' Una figura che frmGeometriaSezione.SalvaImmagine ha salvato nella cartella della relazione
    Private Sub ScriviImmagine(ByVal Suffisso As String)
        paragrafo = report.Paragraphs.Add()
        ' The file name is the report folder plus the bare project name and the suffix, for
        ' example "D:\Rel\Trave_DegradoSezione.jpg". The picture must already exist there when
        ' this runs.
        paragrafo.Range.InlineShapes.AddPicture(PercorsoDirectory & Path.DirectorySeparatorChar & SoloNomeFile & Suffisso & ".jpg")
    End Sub

    Private Function Valore(ByVal Numero As Double) As String
        ' Values are rounded to four decimals with Math.Round's default midpoint rule, then
        ' converted with the current culture. For example, 12.345678 becomes "12.3457", and an
        ' Italian culture writes a comma instead of the dot.
        Return CStr(Math.Round(Numero, 4))
    End Function

End Class
