''' <summary>
''' Discretisation of the analysis: the fibre grid Nx by Ny of both input sections (InizializzaCome
''' does not copy it, and the project file saves the four values) and the counts N1, N2 and N_Chi
''' that are saved with the project. Nothing is written until every value has passed its check.
''' </summary>
Public Class frmDiscretizzazione

    Private Sub frmDiscretizzazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtNx.Text = SezioneBaseInput.Nx
        txtNy.Text = SezioneBaseInput.Ny
        txtN1.Text = N1
        txtN2.Text = N2
        txtN_Chi.Text = N_Chi

    End Sub

    ''' <summary>
    ''' Digits only, with no leading zero, as frmDegrado's boxes; backspace (8) and code 24 pass.
    ''' </summary>
    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNx.KeyPress, txtNy.KeyPress, txtN1.KeyPress,
        txtN2.KeyPress, txtN_Chi.KeyPress
        FiltraTastoIntero(sender, e)
    End Sub

    ''' <summary>
    ''' Converts a box to a whole number between Minimo and Massimo. An empty, non-numeric or out of
    ''' range value shows "Valore di Nome non valido" with the range, clears the box and returns
    ''' False.
    ''' </summary>
    Private Function Converti(ByVal Casella As TextBox, ByVal Nome As String, ByVal Minimo As Integer, ByVal Massimo As Integer, ByRef Valore As Integer) As Boolean

        Try
            Valore = CType(Casella.Text, Integer)
        Catch ex As Exception
            Valore = Minimo - 1
        End Try

        If Valore >= Minimo And Valore <= Massimo Then Return True
        MsgBox("Valore di " & Nome & " non valido (da " & Minimo & " a " & Massimo & ")")
        Casella.Text = ""
        Return False

    End Function

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click

        Dim Nx, Ny, Passi1, Passi2, PassiChi As Integer

        ' The fibre arrays of every Sezione are sized by NumeroMassimoFibreX/Y, and a diagram holds
        ' at most NumeroMassimoPuntiMomentoCurvatura points. N_Chi = 1 would leave only the
        ' ultimate point; N1 and N2 divide the domain's ranges of strain.
        If Not Converti(txtNx, "Nx", 1, NumeroMassimoFibreX, Nx) Then Exit Sub
        If Not Converti(txtNy, "Ny", 1, NumeroMassimoFibreY, Ny) Then Exit Sub
        If Not Converti(txtN1, "N1", 1, NumeroMassimoPuntiDominio \ 2 - 1, Passi1) Then Exit Sub
        If Not Converti(txtN2, "N2", 1, NumeroMassimoPuntiDominio \ 2 - 1, Passi2) Then Exit Sub
        If Not Converti(txtN_Chi, "N_Chi", 2, NumeroMassimoPuntiMomentoCurvatura, PassiChi) Then Exit Sub

        ' Each branch of a domain takes up to N1 + 2 * N2 + 1 planes (CalcolaDominioRetto) and the
        ' domain twice that, within the NumeroMassimoPuntiDominio points of a DominioRetto.
        If 2 * (Passi1 + 2 * Passi2 + 1) > NumeroMassimoPuntiDominio Then
            MsgBox("Valori di N1 e N2 non validi: N1 + 2 x N2 deve essere al massimo " & (NumeroMassimoPuntiDominio \ 2 - 1))
            txtN2.Text = ""
            Exit Sub
        End If

        SezioneBaseInput.Nx = Nx
        SezioneBaseInput.Ny = Ny
        SezioneInterventoInput.Nx = Nx
        SezioneInterventoInput.Ny = Ny
        N1 = Passi1
        N2 = Passi2
        N_Chi = PassiChi

        RicostruisciSezioniInput()

        ' Sections, domains and diagrams computed on the old grid are out of date.
        AttivaMenuStepIniziale()
        Me.Close()

    End Sub

End Class
