' Loads a saved project into the shared input state when the open command is chosen, reading a
' line-oriented text file strictly in sequence, one value per line. The values go into
' SezioneBaseInput, SezioneInterventoInput, a few shared counts and the load array
' SollecitazioniProgetto. After each geometry block the intervention section is reinitialised from
' the base section and its coordinates rebuilt, so it follows the latest base geometry before its
' own values are applied. Lines carry no field names, so the read order must match the order the
' file was written in; one missing or extra line shifts every later value.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.VisualBasic.PowerPacks

Imports STRUCTURE4R.ModuloPrincipale


Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each LineInput returns one text line, and every assignment relies on implicit conversion to
    ''' the type of the receiving field or property. Apart from the header string, nothing here
    ''' validates or range-checks a value; a conversion failure only surfaces as an exception in the
    ''' big Try block.
    ''' </summary>
    Private Sub MnuApri_Click(sender As Object, e As EventArgs) Handles MnuApri.Click
        Dim Riga As String
        ' The filter lists only files with the S4R extension, though the header check below is
        ' what actually accepts or rejects a file.
        OpenFileDialog1.Filter = "STRUCTURE.4R File|*.S4R"
        OpenFileDialog1.Title = "Importa Progetto STRUCTURE.4R"
        ' Clearing FileName stops the dialog from proposing the file chosen the last time it was
        ' shown.
        OpenFileDialog1.FileName = ""
        ' Any result other than OK, such as Cancel, leaves the method before any project state is
        ' touched.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                NomeFile = OpenFileDialog1.FileName
                ' FreeFile supplies an unused file number for the FileOpen, LineInput and
                ' FileClose calls that follow. NomeFile and NumeroFile are not locals, so they
                ' hold the chosen file for the rest of the load.
                NumeroFile = FreeFile()
            Catch ex As Exception
                ' Leaves silently, with no message and no file opened.
                Exit Sub
            End Try
        Else
            ' The dialog was cancelled; the current project stays loaded unchanged.
            Exit Sub
        End If


        Try
            ' OpenMode.Input opens the file for sequential reading only, which is what the
            ' LineInput calls below expect.
            FileOpen(NumeroFile, NomeFile, OpenMode.Input)
        Catch ex As Exception
            ' Nothing has been read and no file handle is held, so there is nothing to close
            ' before leaving.
            MsgBox("Impossibile aprire il file indicato")
            Exit Sub
        End Try

        'READ HEADER
        Riga = LineInput(NumeroFile)
        ' The first line must equal this exact string; any other first line rejects the file
        ' before a single project value is overwritten.
        If Riga <> "Structure.4R-GA-2020" Then
            MsgBox("File non valido")
            ' The file was opened above, so it is closed here before the early exit.
            FileClose(NumeroFile)
            Exit Sub
        End If

        ' A file that ends early, or a line that will not convert to the target type, stops the
        ' reads in the Catch below.
        Try
            'read_SezioneBaseInput
            SezioneBaseInput.Tipo = LineInput(NumeroFile)
            ' The three B and three H values and the two diameters are read in the fixed order the
            ' file stores them, after the section type.
            SezioneBaseInput.B1 = LineInput(NumeroFile)
            SezioneBaseInput.B2 = LineInput(NumeroFile)
            SezioneBaseInput.B3 = LineInput(NumeroFile)
            SezioneBaseInput.H1 = LineInput(NumeroFile)
            SezioneBaseInput.H2 = LineInput(NumeroFile)
            SezioneBaseInput.H3 = LineInput(NumeroFile)
            SezioneBaseInput.Diametro1 = LineInput(NumeroFile)
            SezioneBaseInput.Diametro2 = LineInput(NumeroFile)
            SezioneBaseInput.NumeroVerticiCirconferenza = LineInput(NumeroFile)

            ' The point grid is built only after every shape value above has been read.
            SezioneBaseInput.DefinisciCoordinate() 'crea griglia dei punti
            'inizializza sezione intervento
            SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
            ' The intervention section is derived from the base one and its coordinates are built
            ' straight away; this first pass does not call ModificaRiferimento, unlike the later
            ' ones.
            SezioneInterventoInput.DefinisciCoordinate()

            'read_GeometriaArmatureEsistenti
            SezioneBaseInput.NumeroArmatureEsistenti = LineInput(NumeroFile)
            ' Bars are stored from index 1, four lines per bar: X, Y, diameter and area. For
            ' example, 3 bars consume 12 lines. With a count of zero no bar lines are read.
            If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then
                For i As Integer = 1 To SezioneBaseInput.NumeroArmatureEsistenti
                    SezioneBaseInput.X_ArmatureEsistenti(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Y_ArmatureEsistenti(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Diametro_ArmatureEsistenti(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Area_ArmatureEsistenti(i) = LineInput(NumeroFile)
                Next
            End If
            'NOTE: la geometria degrata deve essere dichiarata prima della geometria ripristinata
            'ridefinisce sezione intervento
            SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
            SezioneInterventoInput.DefinisciCoordinate()
            ' From here on, each rebuild of the intervention section runs InizializzaCome, then
            ' DefinisciCoordinate, then ModificaRiferimento, always in that order.
            SezioneInterventoInput.ModificaRiferimento()

            'read_GeometriaDegradataEsistente
            SezioneBaseInput.Degrado1 = LineInput(NumeroFile)
            ' Eight degradation values follow the bar list, and the grid of the base section is
            ' rebuilt from them below.
            SezioneBaseInput.Degrado2 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado3 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado4 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado5 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado6 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado7 = LineInput(NumeroFile)
            SezioneBaseInput.Degrado8 = LineInput(NumeroFile)

            SezioneBaseInput.DefinisciCoordinate() 'crea griglia dei punti

            'ridefinisce sezione intervento
            SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
            SezioneInterventoInput.DefinisciCoordinate()
            ' The intervention section is rebuilt again so that it picks up the degraded base
            ' geometry just defined.
            SezioneInterventoInput.ModificaRiferimento()

            'read_GeometriaArmatureDegradataEsistente
            If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then
                ' A second pass over the same bar indices: the file holds all bar geometry first
                ' and the degraded diameters afterwards, one line per bar, in the same order.
                For i As Integer = 1 To SezioneBaseInput.NumeroArmatureEsistenti
                    SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(i) = LineInput(NumeroFile)
                Next
            End If

            'read_CoordinateRipristinoBase
            SezioneBaseInput.Ripristino1 = LineInput(NumeroFile)
            ' Eight restoration values of the base section, used by the DefinisciCoordinate call
            ' that follows them.
            SezioneBaseInput.Ripristino2 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino3 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino4 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino5 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino6 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino7 = LineInput(NumeroFile)
            SezioneBaseInput.Ripristino8 = LineInput(NumeroFile)
            'ridefinisce punti su rifinitura
            SezioneBaseInput.DefinisciCoordinate()

            'ridefinisce sezione intervento
            SezioneInterventoInput.InizializzaCome(SezioneBaseInput)
            'read_CoordinateRipristinoIntervento
            SezioneInterventoInput.Ripristino1 = LineInput(NumeroFile)
            ' These values are read after InizializzaCome and before the next DefinisciCoordinate,
            ' so the intervention coordinates built next use the intervention section's own
            ' restoration values.
            SezioneInterventoInput.Ripristino2 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino3 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino4 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino5 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino6 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino7 = LineInput(NumeroFile)
            SezioneInterventoInput.Ripristino8 = LineInput(NumeroFile)
            'ridefinisce punti su rifinitura e ripristino
            SezioneInterventoInput.DefinisciCoordinate()
            ' Last rebuild of the intervention section; the remaining reads set values that do not
            ' trigger another coordinate rebuild in this method.
            SezioneInterventoInput.ModificaRiferimento()

            'read_StatoRipristinato
            SezioneInterventoInput.Ripristinata = LineInput(NumeroFile)

            'read_ArmatureIntegrative
            SezioneBaseInput.NumeroArmatureIntegrative = LineInput(NumeroFile)
            ' Two counts are stored, one per section, but the loop below is bounded by the
            ' intervention section's count.
            SezioneInterventoInput.NumeroArmatureIntegrative = LineInput(NumeroFile)
            ' Each supplementary bar takes eight lines, four for the base section and then four
            ' for the intervention section. For example, 2 bars consume 16 lines, in the order
            ' base X, Y, diameter, area, then intervention X, Y, diameter, area.
            If SezioneInterventoInput.NumeroArmatureIntegrative > 0 Then
                For i As Integer = 1 To SezioneInterventoInput.NumeroArmatureIntegrative
                    SezioneBaseInput.X_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Y_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Diametro_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneBaseInput.Area_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneInterventoInput.X_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneInterventoInput.Y_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneInterventoInput.Diametro_ArmatureIntegrative(i) = LineInput(NumeroFile)
                    SezioneInterventoInput.Area_ArmatureIntegrative(i) = LineInput(NumeroFile)
                Next
            End If

            ' Nx and Ny are stored separately for each section, base first and intervention
            ' second.
            SezioneBaseInput.Nx = LineInput(NumeroFile)
            SezioneBaseInput.Ny = LineInput(NumeroFile)
            SezioneInterventoInput.Nx = LineInput(NumeroFile)
            SezioneInterventoInput.Ny = LineInput(NumeroFile)
            ' N1, N2, N_Chi and NumeroSollecitazioni are shared values, not members of either
            ' section.
            N1 = LineInput(NumeroFile)
            N2 = LineInput(NumeroFile)
            N_Chi = LineInput(NumeroFile)
            ' A load count of zero skips the whole block, so no load lines are read.
            NumeroSollecitazioni = LineInput(NumeroFile)
            'dimensiona vettore sollecitazioni
            If NumeroSollecitazioni > 0 Then
                ' ReDim to MaxSollecitazioni leaves the free slots that Input > Sollecitazioni adds
                ' to, and loads are stored from index 1. ReDim without Preserve also drops the loads
                ' of the previously open project.
                ReDim SollecitazioniProgetto(MaxSollecitazioni)

                'read_Sollecitazione
                For i As Integer = 1 To NumeroSollecitazioni
                    ' Each slot gets a new Sollecitazione before its fields are set. It takes
                    ' three lines, N, MX and MY; for example, 4 loads consume 12 lines. A count
                    ' above MaxSollecitazioni makes the index go out of range, which the Catch
                    ' below handles.
                    SollecitazioniProgetto(i) = New Sollecitazione
                    SollecitazioniProgetto(i).N = LineInput(NumeroFile)
                    SollecitazioniProgetto(i).MX = LineInput(NumeroFile)
                    SollecitazioniProgetto(i).MY = LineInput(NumeroFile)
                Next
            End If

            'read_Materiali:

            'read_CalcestruzzoBase
            SezioneBaseInput.Calcestruzzo.Alfa = LineInput(NumeroFile)
            ' Each concrete-type block has 20 lines, from Alfa through EscludiTrazione. Values
            ' such as fcd and ftd are read as stored, next to fck and the gamma factors, and are
            ' not recomputed here.
            SezioneBaseInput.Calcestruzzo.E = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.ec2 = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.ecU = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.etU = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.FC = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.fcd = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.fck = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.fcm = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.ftd = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.ftk = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.GammaC = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.GammaT = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.LivelloConoscenza = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.Nome = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.Utilizzo_Alfa = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.Utilizzo_FC = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.Utilizzo_GammaC = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.Utilizzo_GammaT = LineInput(NumeroFile)
            SezioneBaseInput.Calcestruzzo.EscludiTrazione = LineInput(NumeroFile)
            'read_ProdottoRipristinoBase
            SezioneBaseInput.ProdottoRipristino.Alfa = LineInput(NumeroFile)
            ' The restoration product uses the same 20-line layout and field order as the concrete
            ' block above.
            SezioneBaseInput.ProdottoRipristino.E = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.ec2 = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.ecU = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.etU = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.FC = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.fcd = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.fck = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.fcm = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.ftd = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.ftk = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.GammaC = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.GammaT = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.LivelloConoscenza = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.Nome = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.Utilizzo_Alfa = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.Utilizzo_FC = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.Utilizzo_GammaC = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.Utilizzo_GammaT = LineInput(NumeroFile)
            SezioneBaseInput.ProdottoRipristino.EscludiTrazione = LineInput(NumeroFile)
            'read_AcciaioEsistenteBase
            SezioneBaseInput.AcciaioEsistente.E = LineInput(NumeroFile)
            ' Each steel block has 12 lines, from E through UtilizzoGammaS. Design values such as
            ' fyd and eyd are taken from the file as they are.
            SezioneBaseInput.AcciaioEsistente.eu = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.eyd = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.FC = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.fyd = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.fyk = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.fym = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.GammaS = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.LivelloConoscenza = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.Sigla = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.UtilizzoFC = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioEsistente.UtilizzoGammaS = LineInput(NumeroFile)

            'read_AcciaioIntegrativoBase
            SezioneBaseInput.AcciaioIntegrativo.E = LineInput(NumeroFile)
            ' Same 12-line layout as the existing steel block, applied to the supplementary steel.
            SezioneBaseInput.AcciaioIntegrativo.eu = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.eyd = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.FC = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.fyd = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.fyk = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.fym = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.GammaS = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.LivelloConoscenza = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.Sigla = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.UtilizzoFC = LineInput(NumeroFile)
            SezioneBaseInput.AcciaioIntegrativo.UtilizzoGammaS = LineInput(NumeroFile)
            'read_CalcestruzzoIntervento
            SezioneInterventoInput.Calcestruzzo.Alfa = LineInput(NumeroFile)
            ' The four material blocks are now read again in the same order for the intervention
            ' section. Together the two sets take 128 lines: 2 × (20 + 20 + 12 + 12).
            SezioneInterventoInput.Calcestruzzo.E = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.ec2 = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.ecU = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.etU = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.FC = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.fcd = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.fck = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.fcm = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.ftd = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.ftk = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.GammaC = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.GammaT = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.LivelloConoscenza = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.Nome = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.Utilizzo_Alfa = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.Utilizzo_FC = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.Utilizzo_GammaC = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.Utilizzo_GammaT = LineInput(NumeroFile)
            SezioneInterventoInput.Calcestruzzo.EscludiTrazione = LineInput(NumeroFile)
            'read_ProdottoRipristinoIntervento
            SezioneInterventoInput.ProdottoRipristino.Alfa = LineInput(NumeroFile)
            ' Restoration product of the intervention section, 20 lines in the concrete layout.
            SezioneInterventoInput.ProdottoRipristino.E = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.ec2 = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.ecU = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.etU = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.FC = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.fcd = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.fck = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.fcm = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.ftd = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.ftk = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.GammaC = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.GammaT = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.Nome = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = LineInput(NumeroFile)
            SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = LineInput(NumeroFile)
            'read_AcciaioEsistenteIntervento
            SezioneInterventoInput.AcciaioEsistente.E = LineInput(NumeroFile)
            ' Existing steel of the intervention section, 12 lines.
            SezioneInterventoInput.AcciaioEsistente.eu = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.eyd = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.FC = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.fyd = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.fyk = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.fym = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.GammaS = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.LivelloConoscenza = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.Sigla = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.UtilizzoFC = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioEsistente.UtilizzoGammaS = LineInput(NumeroFile)
            'read_AcciaioIntegrativoIntervento
            SezioneInterventoInput.AcciaioIntegrativo.E = LineInput(NumeroFile)
            ' Supplementary steel of the intervention section, 12 lines; it is the last block of
            ' the file.
            SezioneInterventoInput.AcciaioIntegrativo.eu = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.eyd = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.FC = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.fyd = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.fyk = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.fym = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.GammaS = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.LivelloConoscenza = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.Sigla = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.UtilizzoFC = LineInput(NumeroFile)
            SezioneInterventoInput.AcciaioIntegrativo.UtilizzoGammaS = LineInput(NumeroFile)
        Catch ex As Exception
            ' The project is then partly read: the file is closed, the project no longer bears the
            ' name of the old file, and its analysis starts again.
            FileClose(NumeroFile)
            ' Values read before the failure stay in the sections and shared counts; nothing is
            ' rolled back to the project that was open before.
            MsgBox("File non valido")
            ' The project title no longer points at the rejected file.
            PercorsoFile = "File senza nome"
            AggiornaTitoloPrincipale()
            ' This is the same menu reset as on the success path, so both outcomes leave the
            ' interface at its initial step.
            AttivaMenuStepIniziale()
            Exit Sub
        End Try

        ' PercorsoFile changes only after the whole file has been read; a header that does not
        ' match keeps the previous path and title.
        PercorsoFile = NomeFile
        ' The title is refreshed only after PercorsoFile has been given the new path.
        AggiornaTitoloPrincipale()
        ' The file is closed on this path, on the rejected-header path and in the Catch above.
        FileClose(NumeroFile)
        'abilita finestra iniziale
        AttivaMenuStepIniziale()

    End Sub


End Class
