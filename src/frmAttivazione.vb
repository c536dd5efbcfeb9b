''' <summary>
''' Info > Attivazione Software: shows this machine's code and takes the activation code that the
''' maker sent for it. The code passes only where frmIntro's check at start would pass it: equal to
''' frmIntro.PW of the machine code. Only then is it written to c4R.S4R.
''' </summary>
Public Class frmAttivazione

    Private Sub frmAttivazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCodiceMacchina.Text = frmIntro.SystemSerialNumber()
        txtCodiceAttivazione.Text = ""
    End Sub

    ''' <summary>
    ''' An empty or wrong code is refused with a message and nothing is written; the right one
    ''' becomes the first line of c4R.S4R, activates the copy and opens the input step.
    ''' </summary>
    Private Sub btnAttiva_Click(sender As Object, e As EventArgs) Handles btnAttiva.Click
        Dim Codice As String = txtCodiceAttivazione.Text
        If Codice = "" Then
            MsgBox("Inserire il CODICE DI ATTIVAZIONE ricevuto dalla Esempio Materiali S.r.l.", MsgBoxStyle.Exclamation, "Registrazione STRUCTURE.4R")
            Exit Sub
        End If
        ' Stesso confronto di frmIntro all'avvio
        If Codice <> frmIntro.PW(frmIntro.SystemSerialNumber()) Then
            MsgBox("CODICE DI ATTIVAZIONE non valido per questa macchina.", MsgBoxStyle.Critical, "Registrazione STRUCTURE.4R")
            Exit Sub
        End If
        Dim FNum As Integer = FreeFile()
        Try
            FileOpen(FNum, "c4R.S4R", OpenMode.Output)
        Catch ex As Exception
            MsgBox("Impossibile scrivere il file c4R.S4R", MsgBoxStyle.Critical, "Registrazione STRUCTURE.4R")
            Exit Sub
        End Try
        PrintLine(FNum, Codice)
        FileClose(FNum)

        SoftwareAttivo = True
        AttivaMenuStepIniziale()
        frmRiepilogoAttivazione.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnRichiediCodice_Click(sender As Object, e As EventArgs) Handles btnRichiediCodice.Click
        frmRichiediCodiceAttivazione.ShowDialog()
    End Sub

    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

End Class
