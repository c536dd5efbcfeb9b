' Handles the main form's menu commands and its closing. Most menu items open another form as a
' modal dialog, and the Close item goes through the FormClosing handler, which offers to save
' first. The Word report item asks for an output folder and requires a saved project. It then
' fills PercorsoFileWord with that folder plus the project's base name and calls SalvaWord.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

    Private Sub frmPrincipale_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The values add to 1+2+16+32 = 51. The button bits 1+2 give 3, the Yes/No/Cancel set, and
        ' the icon bits 16+32 give 48, the exclamation icon, so Yes, No and Cancel are the results
        ' handled below.
        Dim Stile As MsgBoxStyle = MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical + MsgBoxStyle.Question
        Dim risposta As MsgBoxResult = MsgBox("Vuoi salvare il progetto prima di uscire?", Stile, "Esci da STRUCTURE.4R")
        If risposta = MsgBoxResult.Cancel Then
            ' Cancel leaves the form open and skips closing frmIntro.
            e.Cancel = True
        Else
            ' No closes without saving; Yes saves first and then closes.
            If risposta = MsgBoxResult.Yes Then SalvaProgetto()
            frmIntro.Close()
        End If


    End Sub

    Private Sub MnuAcciaioIntegrativo_Click(sender As System.Object, e As System.EventArgs) Handles MnuAcciaioIntegrativo.Click
        frmAcciaioIntegrativo.ShowDialog()
    End Sub

    Private Sub LicenzaToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles LicenzaToolStripMenuItem.Click

        frmAttivazione.ShowDialog()
    End Sub
    Private Sub RidimensionaFinestreToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles RidimensionaFinestreToolStripMenuItem.Click
        frmRidimensionaFinestre.ShowDialog()
    End Sub

    Private Sub DiscretizzazioneToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DiscretizzazioneToolStripMenuItem.Click
        frmDiscretizzazione.ShowDialog()
    End Sub

    Private Sub ChiudiToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles ChiudiToolStripMenuItem1.Click

        ' Closing this way runs frmPrincipale_FormClosing, so the save prompt still appears.
        Me.Close()

    End Sub

    Private Sub STRUCTURE4RToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles STRUCTURE4RToolStripMenuItem.Click
        frmInfo.ShowDialog()
    End Sub

    Private Sub DiagrammiMomentoCurvaturaToolStripMenuItem1_Click(sender As Object, e As System.EventArgs) Handles DiagrammiMomentoCurvaturaToolStripMenuItem1.Click
        frmCalcolaMomentoCurvatura.ShowDialog()

    End Sub

    Private Sub RelazioneWORDToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles RelazioneWORDToolStripMenuItem.Click
        Try
            With FolderBrowserDialog1
                .Description = "Selezionare o Creare la cartella destinazione in cui salvare i file grafici associati alla relazione"
                If .ShowDialog() = DialogResult.OK Then
                    ' This holds only the folder for now; the base file name is appended further
                    ' down.
                    PercorsoFileWord = .SelectedPath
                Else
                    Exit Sub
                End If

                ' This is set before the saved-project check, so it changes even when the command
                ' stops there.
                PercorsoDirectory = PercorsoFileWord
                ' This literal marks a project never saved to a .S4R file, which would leave no
                ' name to derive from.
                If PercorsoFile = "File senza nome" Then
                    MsgBox("Prima di produrre la relazione occorre salvare il progetto .S4R", MsgBoxStyle.Information, "STRUCTURE.4R")
                    Exit Sub
                Else
                    Try
                        Dim Posizione As Integer
                        ' With "C:\Lavori\Trave.v2.S4R" this keeps "Trave": the text after the
                        ' last path separator, cut at its first dot. A name without a dot makes
                        ' Substring throw, so the fallback name is used.
                        Posizione = PercorsoFile.LastIndexOf(Path.DirectorySeparatorChar)
                        SoloNomeFile = PercorsoFile.Substring(Posizione + 1)
                        Posizione = SoloNomeFile.IndexOf(".")
                        SoloNomeFile = SoloNomeFile.Substring(0, Posizione)
                    Catch ex As Exception
                        SoloNomeFile = "Progetto4R"
                    End Try
                    ' With folder "D:\Rel" and name "Trave" this gives "D:\Rel\Trave", with no
                    ' extension, and it is set before SalvaWord runs.
                    PercorsoFileWord = PercorsoFileWord & Path.DirectorySeparatorChar & SoloNomeFile

                    Try
                        SalvaWord()
                    Catch ex As Exception
                        MsgBox("Errore in SalvaWord", MsgBoxStyle.Critical, "STRUCTURE.4R")
                    End Try


                End If
            End With


        Catch ex As Exception
            MsgBox("Errore nella procedura", MsgBoxStyle.Critical, "STRUCTURE.4R")
        End Try

    End Sub

End Class
