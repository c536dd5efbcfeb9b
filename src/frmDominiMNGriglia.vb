''' <summary>
''' Grid steps of frmDominiMN: axial force (kN) and moment (kNm). OK unticks the domain window's
''' automatic sizing and redraws it with these steps.
''' </summary>
Public Class frmDominiMNGriglia

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim Caselle As TextBox() = {txtXgrid, txtYgrid}
        Dim Nomi As String() = {"Intervallo Sforzo Normale", "Intervallo Momento"}
        For k As Integer = 0 To 1
            Dim Passo As Double
            Try
                Passo = CDbl(Caselle(k).Text)
            Catch ex As Exception
                Passo = 0
            End Try
            ' Un passo nullo non farebbe avanzare la griglia
            If Passo <= 0 Then
                MsgBox("Valore di " & Nomi(k) & " non valido")
                Caselle(k).Text = ""
                Exit Sub
            End If
        Next

        'Dimensioni manuali prima del ridisegno, così il grafico usa questi passi
        frmDominiMN.chkDimensioniAutomatiche.Checked = False
        frmDominiMN.DisegnaDomini()
        Close()
    End Sub

    'Cifre e un solo separatore decimale (virgola e punto diventano Sep)
    Private Sub txtGrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtXgrid.KeyPress, txtYgrid.KeyPress
        Dim Casella As TextBox = CType(sender, TextBox)
        Dim Tasto As Integer = Asc(e.KeyChar)
        If e.KeyChar = "," Or e.KeyChar = "." Then Tasto = Asc(ChrW(Sep))
        If (Tasto < 48 Or Tasto > 57) And Tasto <> 8 And Tasto <> 24 And Tasto <> Asc(ChrW(Sep)) Then Tasto = 0
        If Tasto = Asc(ChrW(Sep)) And (Casella.TextLength = 0 Or Casella.Text.IndexOf(ChrW(Sep)) >= 0) Then Tasto = 0
        e.KeyChar = Chr(Tasto)
    End Sub

End Class
