''' <summary>
''' Form for the moment–curvature plot's axis limits: key filters limit what can be typed in the X
''' maximum and Y minimum and maximum boxes, and OK unticks automatic sizing on frmMomentoCurvatura,
''' asks it to redraw its curvatures, then closes.
''' </summary>
Public Class frmMomentoCurvaturaLimitiAssi

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '-REDISEGNO DIAGRAMMA CURVATURA'-
        Try

            frmMomentoCurvatura.chkDimensioniAutomatiche.Checked = False
            Call frmMomentoCurvatura.DisegnaCurvature()
            ' If the redraw throws, the error is swallowed and Close is skipped, so the form stays
            ' open.
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub txtXmassimo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtXmassimo.KeyPress
        Dim c As Integer = Asc(e.KeyChar)

        ' Keys below '0' are dropped except 24, backspace (8), dot and comma.
        If c < 48 And c <> 24 And c <> 8 Then
            If e.KeyChar <> "." And e.KeyChar <> "," Then
                c = 0
            End If
        ElseIf c > 57 Then
            c = 0
        End If
        If e.KeyChar = "," Or e.KeyChar = "." Then
            ' Either separator key types the character held in Sep.
            c = Asc(ChrW(Sep))
        End If
        If txtXmassimo.TextLength = 0 And (c = 46 Or c = 44) Then c = 0
        If txtXmassimo.TextLength = 1 Then
            If c = 48 Then
                ' With "0" already typed, a second 0 is refused.
                If (txtXmassimo.Text.Substring(0, 1) = "0") Then c = 0
            End If
        End If

        ' Only one separator is allowed, whichever of dot or comma it is.
        If (c = 46 Or c = 44) And txtXmassimo.Text.IndexOf(".") > 0 Then c = 0
        If (c = 46 Or c = 44) And txtXmassimo.Text.IndexOf(",") > 0 Then c = 0
        e.KeyChar = Chr(c)
    End Sub
    Private Sub txtYminimo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYminimo.KeyPress
        Dim c As Integer = Asc(e.KeyChar)

        If c < 48 And c <> 24 And c <> 8 Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If
        ' Moment boxes accept digits only, with no leading zero; the minimum also takes a minus
        ' sign in front, as in its default.
        If e.KeyChar = "0" And txtYminimo.TextLength = 0 Then c = 0
        ' The minus refused above is let back through only with the caret at the start.
        If e.KeyChar = "-" And txtYminimo.SelectionStart = 0 Then c = 45
        e.KeyChar = Chr(c)


    End Sub
    Private Sub txtYmassimo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYmassimo.KeyPress
        Dim c As Integer = Asc(e.KeyChar)

        If c < 48 And c <> 24 And c <> 8 Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If
        If e.KeyChar = "0" And txtYmassimo.TextLength = 0 Then c = 0
        e.KeyChar = Chr(c)

    End Sub
End Class
