''' <summary>
''' Axis limits of frmDominiMN: axial force (kN) on the horizontal axis, moment (kNm) on the
''' vertical one. OK unticks the domain window's automatic sizing and redraws it with these limits.
''' </summary>
Public Class frmDominiMNLimitiAssi

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Caselle As TextBox() = {txtXminimo, txtXmassimo, txtYminimo, txtYmassimo}
        Dim Nomi As String() = {"Sforzo normale minimo", "Sforzo normale massimo", "Momento flettente minimo", "Momento flettente massimo"}
        Dim Valori(3) As Double
        For k As Integer = 0 To 3
            Try
                Valori(k) = CDbl(Caselle(k).Text)
            Catch ex As Exception
                MsgBox("Valore di " & Nomi(k) & " non valido")
                Caselle(k).Text = ""
                Exit Sub
            End Try
        Next
        ' Ogni minimo deve restare sotto il suo massimo, altrimenti l'asse non ha lunghezza
        If Valori(0) >= Valori(1) Or Valori(2) >= Valori(3) Then
            MsgBox("Il valore minimo di un asse deve essere minore del massimo")
            Exit Sub
        End If

        '-REDISEGNO DOMINI-
        frmDominiMN.chkDimensioniAutomatiche.Checked = False
        Call frmDominiMN.DisegnaDomini()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Digits, one separator (comma and dot both become Sep) and a leading minus, since tension
    ''' and negative moments lie below zero.
    ''' </summary>
    Private Sub txtLimite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXminimo.KeyPress, txtXmassimo.KeyPress, txtYminimo.KeyPress, txtYmassimo.KeyPress
        Dim Casella As TextBox = CType(sender, TextBox)
        Dim c As Integer = Asc(e.KeyChar)
        If e.KeyChar = "," Or e.KeyChar = "." Then c = Asc(ChrW(Sep))
        If (c < 48 Or c > 57) And c <> 8 And c <> 24 And c <> 45 And c <> Asc(ChrW(Sep)) Then c = 0
        If c = 45 And Casella.SelectionStart <> 0 Then c = 0
        If c = Asc(ChrW(Sep)) And (Casella.Text.Replace("-", "").Length = 0 Or Casella.Text.IndexOf(ChrW(Sep)) >= 0) Then c = 0
        e.KeyChar = Chr(c)
    End Sub

End Class
