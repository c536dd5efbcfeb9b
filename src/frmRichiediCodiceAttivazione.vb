''' <summary>
''' Request for an activation code, opened from frmAttivazione: gathers the user's details and this
''' machine's code, and shows the request or saves it as a text file to send to the maker.
''' </summary>
Public Class frmRichiediCodiceAttivazione

    Private Sub frmRichiediCodiceAttivazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCodiceMacchina.Text = frmIntro.SystemSerialNumber()
        txtRichiesta.Text = ""
    End Sub

    ''' <summary>
    ''' The text of the request, or Nothing after a message while the name or the e-mail address
    ''' that the code is to be sent to is missing.
    ''' </summary>
    Private Function ComponiRichiesta() As String
        If txtNominativo.Text.Trim() = "" Or txtEmail.Text.Trim() = "" Then
            MsgBox("Inserire il Nominativo e l'indirizzo E-mail a cui inviare il CODICE DI ATTIVAZIONE", MsgBoxStyle.Exclamation, "Registrazione STRUCTURE.4R")
            Return Nothing
        End If
        Return "Richiesta CODICE DI ATTIVAZIONE - STRUCTURE.4R Ver. 1.00" & vbCrLf &
               "A: Esempio Materiali S.r.l. - info@esempio.example" & vbCrLf & vbCrLf &
               "Nominativo: " & txtNominativo.Text & vbCrLf &
               "Società / Studio: " & txtSocieta.Text & vbCrLf &
               "Telefono: " & txtTelefono.Text & vbCrLf &
               "E-mail: " & txtEmail.Text & vbCrLf &
               "Codice Macchina: " & txtCodiceMacchina.Text & vbCrLf
    End Function

    Private Sub btnGenera_Click(sender As Object, e As EventArgs) Handles btnGenera.Click
        Dim Richiesta As String = ComponiRichiesta()
        If Richiesta IsNot Nothing Then txtRichiesta.Text = Richiesta
    End Sub

    Private Sub btnSalva_Click(sender As Object, e As EventArgs) Handles btnSalva.Click
        Dim Richiesta As String = ComponiRichiesta()
        If Richiesta Is Nothing Then Exit Sub
        txtRichiesta.Text = Richiesta
        SaveFileDialog1.Filter = "File di testo|*.txt"
        SaveFileDialog1.Title = "Salva Richiesta Codice di Attivazione"
        SaveFileDialog1.FileName = "RichiestaAttivazione.txt"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            IO.File.WriteAllText(SaveFileDialog1.FileName, Richiesta)
        Catch ex As Exception
            MsgBox("Impossibile scrivere il file indicato", MsgBoxStyle.Critical, "STRUCTURE.4R")
        End Try
    End Sub

    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub

End Class
