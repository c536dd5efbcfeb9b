' Saves the open project to a plain-text file with the extension .S4R, writing one value per line.
' SalvaProgetto asks the user for a path and opens the file under a number from FreeFile. It then
' writes a header line, the geometry and bars of the base and intervention sections, the action
' settings and the load cases, and finally the material records of both sections. A reader must
' take the lines back in exactly this order, because nothing in the file names a field. The Salva
' menu item is the only caller shown here.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.IO

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

#Region "Salva"

    ''' <summary>
    ''' Builds the whole file from the form's shared state: SezioneBaseInput,
    ''' SezioneInterventoInput, N1, N2, N_Chi, NumeroSollecitazioni and SollecitazioniProgetto. The
    ''' file has no field names, so the line order written below is the file format itself. Every
    ''' variable-length list is written as a count line first, followed by the items. Numbers go
    ''' through CStr, so decimals use the current regional settings, and a loader must parse them
    ''' with the same culture.
    ''' </summary>
    Private Sub SalvaProgetto()
        ' The filter restricts the dialog to the *.S4R extension, and the dialog adds that
        ' extension to the name the user types.
        SaveFileDialog1.Filter = "STRUCTURE.4R File|*.S4R"
        SaveFileDialog1.Title = "Esporta Progetto STRUCTURE.4R"
        ' Clearing FileName stops the dialog from offering the path of the previous save as the
        ' default.
        SaveFileDialog1.FileName = ""
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' If the dialog returns OK with no file name, the method exits before any file is
            ' opened or changed.
            If SaveFileDialog1.FileName = "" Then Exit Sub
            Try
                NomeFile = SaveFileDialog1.FileName
                ' FreeFile returns the next file number that no open file is using. NumeroFile and
                ' NomeFile are form-level fields, so they stay set after this method returns.
                NumeroFile = FreeFile()
            Catch ex As Exception
                Exit Sub
            End Try
        Else
            Exit Sub
        End If
        Try
            ' OpenMode.Output creates the file, or truncates it if it exists, so an earlier
            ' project at this path is replaced entirely.
            FileOpen(NumeroFile, NomeFile, OpenMode.Output)
        Catch ex As Exception
            ' If the open fails, for example because the path is read-only or locked, the user
            ' sees one message and nothing is written.
            MsgBox("Impossibile aprire il file indicato")
            Exit Sub
        End Try
 
        ' A fixed signature on the first line, which lets a loader recognise the format before it
        ' reads any values.
        PrintLine(NumeroFile, "Structure.4R-GA-2020")

        ' Base-section geometry: the type, three B and three H dimensions, two diameters and the
        ' number of vertices used for a circle, in that order.
        PrintLine(NumeroFile, SezioneBaseInput.Tipo)
        PrintLine(NumeroFile, CStr(SezioneBaseInput.B1))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.B2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.B3))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.H1))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.H2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.H3))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Diametro1))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Diametro2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.NumeroVerticiCirconferenza))
        ' The bar count comes before the bar records because a reader needs it to know how many
        ' records follow.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.NumeroArmatureEsistenti))
        ' Each existing bar takes four lines: X, Y, diameter and area. For example, 3 bars produce
        ' 12 lines after the count line.
        If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneBaseInput.NumeroArmatureEsistenti
                PrintLine(NumeroFile, CStr(SezioneBaseInput.X_ArmatureEsistenti(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Y_ArmatureEsistenti(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Diametro_ArmatureEsistenti(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Area_ArmatureEsistenti(i)))
            Next
        End If
        ' Eight Degrado values, followed by one degraded diameter per existing bar. There is no
        ' second count line, so a reader must reuse the count written earlier.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado1))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado3))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado4))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado5))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado6))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado7))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Degrado8))
        If SezioneBaseInput.NumeroArmatureEsistenti > 0 Then
            For i As Integer = 1 To SezioneBaseInput.NumeroArmatureEsistenti
                ' The list uses the same 1-based index as the bar coordinates, so line k of this
                ' list belongs to bar k above.
                PrintLine(NumeroFile, CStr(SezioneBaseInput.DiametroDegradato_ArmatureEsistenti(i)))
            Next
        End If
        ' Eight Ripristino values for the base section, followed by eight for the intervention
        ' section and its Ripristinata flag.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino1))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino3))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino4))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino5))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino6))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino7))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ripristino8))

        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino1))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino2))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino3))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino4))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino5))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino6))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino7))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristino8))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ripristinata))

        ' Both sections' counts of added bars are written, but only the intervention count
        ' controls how many records follow.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.NumeroArmatureIntegrative))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.NumeroArmatureIntegrative))
        If SezioneInterventoInput.NumeroArmatureIntegrative > 0 Then
            ' Each iteration writes eight lines: first the base section's X, Y, diameter and area
            ' for bar i, then the intervention section's values for the same bar. For example, 2
            ' bars produce 16 lines. The base arrays are read at the same indices, so they must
            ' hold at least as many entries as the intervention count.
            For i As Integer = 1 To SezioneInterventoInput.NumeroArmatureIntegrative
                PrintLine(NumeroFile, CStr(SezioneBaseInput.X_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Y_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Diametro_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneBaseInput.Area_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneInterventoInput.X_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneInterventoInput.Y_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneInterventoInput.Diametro_ArmatureIntegrative(i)))
                PrintLine(NumeroFile, CStr(SezioneInterventoInput.Area_ArmatureIntegrative(i)))
            Next
        End If

        ' Nx and Ny for the base section, then for the intervention section.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Nx))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Ny))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Nx))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Ny))

        ' The three global values N1, N2 and N_Chi, in that fixed order.
        PrintLine(NumeroFile, CStr(N1))
        PrintLine(NumeroFile, CStr(N2))
        PrintLine(NumeroFile, CStr(N_Chi))

        ' The count of load cases, then three lines for each case: N, MX and MY. Zero cases leave
        ' just the count line "0".
        PrintLine(NumeroFile, CStr(NumeroSollecitazioni))
        If NumeroSollecitazioni > 0 Then
            For i As Integer = 1 To NumeroSollecitazioni
                PrintLine(NumeroFile, CStr(SollecitazioniProgetto(i).N))
                PrintLine(NumeroFile, CStr(SollecitazioniProgetto(i).MX))
                PrintLine(NumeroFile, CStr(SollecitazioniProgetto(i).MY))
            Next
        End If
        'sezioni
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.Alfa))
        ' Each concrete-type record takes 20 lines in this order: 13 numeric properties starting
        ' with Alfa, then LivelloConoscenza and Nome, then four Utilizzo_ flags, then
        ' EscludiTrazione. Boolean values are written as the text CStr produces, True or False.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.E))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.ec2))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.ecU))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.etU))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.FC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.fcd))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.fck))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.fcm))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.ftd))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.ftk))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.GammaC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.GammaT))
        PrintLine(NumeroFile, SezioneBaseInput.Calcestruzzo.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneBaseInput.Calcestruzzo.Nome)
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.Utilizzo_Alfa))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.Utilizzo_FC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.Utilizzo_GammaC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.Utilizzo_GammaT))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.Calcestruzzo.EscludiTrazione))
        ' The first material group ends with the intervention section's repair product and added
        ' steel. The group is therefore base concrete, repair product, base existing steel and
        ' added steel.
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ec2))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ecU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.etU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fcd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fck))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fcm))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ftd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ftk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.GammaT))
        PrintLine(NumeroFile, SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.ProdottoRipristino.Nome)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.EscludiTrazione))
        ' Each steel record takes 12 lines: 8 numeric properties starting with E, then
        ' LivelloConoscenza and Sigla, then UtilizzoFC and UtilizzoGammaS.
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.E))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.eu))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.eyd))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.FC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.fyd))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.fyk))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.fym))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.GammaS))
        PrintLine(NumeroFile, SezioneBaseInput.AcciaioEsistente.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneBaseInput.AcciaioEsistente.Sigla)
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.UtilizzoFC))
        PrintLine(NumeroFile, CStr(SezioneBaseInput.AcciaioEsistente.UtilizzoGammaS))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.eu))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.eyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fyk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fym))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.GammaS))
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioIntegrativo.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioIntegrativo.Sigla)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.UtilizzoFC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.UtilizzoGammaS))

        ' The second material group follows the same four-record pattern for the intervention
        ' section: its concrete, repair product, existing steel and added steel. That is 20 + 20 +
        ' 12 + 12 = 64 lines, the same length as the first group.
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.ec2))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.ecU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.etU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.fcd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.fck))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.fcm))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.ftd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.ftk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.GammaT))
        PrintLine(NumeroFile, SezioneInterventoInput.Calcestruzzo.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.Calcestruzzo.Nome)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.Utilizzo_Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.Utilizzo_FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.Utilizzo_GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.Utilizzo_GammaT))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.Calcestruzzo.EscludiTrazione))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ec2))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ecU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.etU))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fcd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fck))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.fcm))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ftd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.ftk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.GammaT))
        PrintLine(NumeroFile, SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.ProdottoRipristino.Nome)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.ProdottoRipristino.EscludiTrazione))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.eu))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.eyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.fyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.fyk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.fym))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.GammaS))
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioEsistente.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioEsistente.Sigla)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.UtilizzoFC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioEsistente.UtilizzoGammaS))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.E))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.eu))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.eyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.FC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fyd))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fyk))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.fym))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.GammaS))
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioIntegrativo.LivelloConoscenza)
        PrintLine(NumeroFile, SezioneInterventoInput.AcciaioIntegrativo.Sigla)
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.UtilizzoFC))
        PrintLine(NumeroFile, CStr(SezioneInterventoInput.AcciaioIntegrativo.UtilizzoGammaS))

        ' The saved path is stored before AggiornaTitoloPrincipale runs, so the title refresh sees
        ' the new path. Both steps happen while the file is still open.
        PercorsoFile = NomeFile
        AggiornaTitoloPrincipale()

        ' Closing the file writes any buffered output to disk and frees the file number so
        ' FreeFile can reuse it. Until this line runs, the file on disk may be incomplete.
        FileClose(NumeroFile)

    End Sub

#End Region

    ''' <summary>
    ''' The menu handler does nothing but call SalvaProgetto, so canceling the dialog leaves the
    ''' project and the window title unchanged.
    ''' </summary>
    Private Sub MnuSalva_Click(sender As Object, e As EventArgs) Handles MnuSalva.Click
        SalvaProgetto()
    End Sub

End Class
