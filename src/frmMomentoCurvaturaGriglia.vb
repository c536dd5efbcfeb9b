''' <summary>
''' A grid-settings dialog for the moment-curvature plot: OK turns off automatic sizing on the
''' curvature form and redraws it, while the two text boxes filter keystrokes.
''' </summary>
Public Class frmMomentoCurvaturaGriglia
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' Any exception here or in the redraw is swallowed and skips Close, so the dialog
            ' stays open.
            frmMomentoCurvatura.chkDimensioniAutomatiche.Checked = False
            frmMomentoCurvatura.DisegnaCurvature()
            Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtXgrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtXgrid.KeyPress
        Dim Tasto As Short
        Tasto = Asc(e.KeyChar)
        ' Rejected keys become code 0, and a null KeyChar is not inserted.
        If Tasto < 48 And Tasto <> 24 And Tasto <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then Tasto = 0
        If Tasto > 57 Then Tasto = 0
        ' Comma and period are both replaced by the decimal separator Sep, so whichever key is
        ' pressed, the curvature step keeps one separator style.
        If e.KeyChar = "," Or e.KeyChar = "." Then Tasto = Sep
        ' A separator cannot be typed first.
        If Me.txtXgrid.TextLength = 0 And (Tasto = 46 Or Tasto = 44) Then Tasto = 0
        ' A "0" after a lone "0" is dropped.
        If Me.txtXgrid.TextLength = 1 Then If Tasto = 48 Then If Me.txtXgrid.Text.Substring(0, 1) = "0" Then Tasto = 0
        ' Because of the rule above, a separator is never at index 0, so IndexOf > 0 means one is
        ' already there; "1.5" then "," is dropped.
        If (Tasto = 46 Or Tasto = 44) And Me.txtXgrid.Text.IndexOf(".") > 0 Then Tasto = 0
        If (Tasto = 46 Or Tasto = 44) And Me.txtXgrid.Text.IndexOf(",") > 0 Then Tasto = 0
        e.KeyChar = Chr(Tasto)

    End Sub
    Private Sub txtYgrid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtYgrid.KeyPress
        Dim Tasto As Short
        Tasto = Asc(e.KeyChar)
        ' Only digits, backspace and code 24 pass here, with no separator, so this value is an
        ' integer.
        If Tasto < 48 And Tasto <> 24 And Tasto <> 8 Then Tasto = 0
        If Tasto > 57 Then Tasto = 0
        If e.KeyChar = "0" And Me.txtYgrid.TextLength = 0 Then Tasto = 0
        e.KeyChar = Chr(Tasto)
    End Sub

End Class
