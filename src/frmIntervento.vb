' Lets the user edit up to eight integer repair thicknesses for the section held in
' SezioneInterventoInput, enabling only the boxes its Tipo uses: four for the two rectangular
' types, one for the two circular types and eight for "T". The per-key handlers restrict typing to
' digits. The confirm handler converts and range-checks the boxes, then writes the accepted values
' into both SezioneBaseInput and SezioneInterventoInput. On that path it also clears the
' integrative reinforcement in both sections, recomputes coordinates, sets the Ripristinata flag
' and closes the form, and any close re-enables frmPrincipale.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmIntervento

    ''' <summary>
    ''' Form-level holders for the parsed thicknesses, filled by btnConferma_Click. They keep their
    ''' values between clicks, and each type branch zeroes the ones it does not read, so values left
    ''' from an earlier attempt are not written out; if Tipo matches no branch they keep what they
    ''' held, which is zero on a fresh form.
    ''' </summary>
    Dim R1_temp As Integer
    Dim R2_temp As Integer
    Dim R3_temp As Integer
    Dim R4_temp As Integer
    Dim R5_temp As Integer
    Dim R6_temp As Integer
    Dim R7_temp As Integer
    Dim R8_temp As Integer


    ''' <summary>
    ''' Sets the caption from the same five Tipo strings that VisualizzaDati and btnConferma_Click
    ''' test. A Tipo matching none of them leaves the label as designed and, in VisualizzaDati,
    ''' leaves every box untouched.
    ''' </summary>
    Private Sub frmIntervento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If SezioneInterventoInput.Tipo = "RettangolarePiena" Then lblTipoSezione.Text = "Sezione Rettangolare Piena"
        If SezioneInterventoInput.Tipo = "RettangolareCava" Then lblTipoSezione.Text = "Sezione Rettangolare Cava"
        If SezioneInterventoInput.Tipo = "CircolarePiena" Then lblTipoSezione.Text = "Sezione Circolare Piena"
        If SezioneInterventoInput.Tipo = "CircolareCava" Then lblTipoSezione.Text = "Sezione Circolare Cava"
        If SezioneInterventoInput.Tipo = "T" Then lblTipoSezione.Text = "Sezione a T"

        Call VisualizzaDati()

    End Sub

    ''' <summary>
    ''' Loads the stored thicknesses into the boxes and disables the ones a section type does not
    ''' use, blanking their text so a disabled box never shows an old value. It runs on load and
    ''' again after confirmation, so the boxes then show the values just stored. Ripristino values
    ''' are converted to text implicitly, so a stored 0 appears as "0".
    ''' </summary>
    Private Sub VisualizzaDati()

        If SezioneInterventoInput.Tipo = "RettangolarePiena" Or SezioneInterventoInput.Tipo = "RettangolareCava" Then
            txtR1.Text = SezioneInterventoInput.Ripristino1
            txtR1.Enabled = True
            txtR2.Text = SezioneInterventoInput.Ripristino2
            txtR2.Enabled = True
            txtR3.Text = SezioneInterventoInput.Ripristino3
            txtR3.Enabled = True
            txtR4.Text = SezioneInterventoInput.Ripristino4
            txtR4.Enabled = True
            txtR5.Text = ""
            txtR5.Enabled = False
            txtR6.Text = ""
            txtR6.Enabled = False
            txtR7.Text = ""
            txtR7.Enabled = False
            txtR8.Text = ""
            txtR8.Enabled = False
        End If

        If SezioneInterventoInput.Tipo = "CircolarePiena" Or SezioneInterventoInput.Tipo = "CircolareCava" Then
            txtR1.Text = SezioneInterventoInput.Ripristino1
            txtR1.Enabled = True
            txtR2.Text = ""
            txtR2.Enabled = False
            txtR3.Text = ""
            txtR3.Enabled = False
            txtR4.Text = ""
            txtR4.Enabled = False
            txtR5.Text = ""
            txtR5.Enabled = False
            txtR6.Text = ""
            txtR6.Enabled = False
            txtR7.Text = ""
            txtR7.Enabled = False
            txtR8.Text = ""
            txtR8.Enabled = False
        End If

        If SezioneInterventoInput.Tipo = "T" Then
            txtR1.Text = SezioneInterventoInput.Ripristino1
            txtR1.Enabled = True
            txtR2.Text = SezioneInterventoInput.Ripristino2
            txtR2.Enabled = True
            txtR3.Text = SezioneInterventoInput.Ripristino3
            txtR3.Enabled = True
            txtR4.Text = SezioneInterventoInput.Ripristino4
            txtR4.Enabled = True
            txtR5.Text = SezioneInterventoInput.Ripristino5
            txtR5.Enabled = True
            txtR6.Text = SezioneInterventoInput.Ripristino6
            txtR6.Enabled = True
            txtR7.Text = SezioneInterventoInput.Ripristino7
            txtR7.Enabled = True
            txtR8.Text = SezioneInterventoInput.Ripristino8
            txtR8.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Filters keystrokes to digits. Codes below 48 are blanked except 8 (Backspace) and 24, and
    ''' codes above 57 are blanked, so only 48..57 ('0'..'9') and those two control codes pass. A
    ''' minus sign (45) or decimal point (46) is blanked, so no negative or fractional value can be
    ''' typed. Example: 'a' (97) takes the ElseIf branch and becomes Chr(0).
    ''' </summary>
    Private Sub txtR1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR1.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR1.TextLength = 0 Then Ky = 0

        ' Writing the code back into e.KeyChar is what applies the filter, because a blanked key
        ' reaches the box as the null character instead of the typed one. The leading-zero test
        ' above reads the original KeyChar, so with the box empty '0' is blanked: "05" cannot be
        ' typed, but "50" can.
        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter as txtR1_KeyPress; the leading-zero rule here tests txtR2's own length.
    ''' </summary>
    Private Sub txtR2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR2.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR2.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter as txtR1_KeyPress, with the leading-zero rule checked against txtR3.
    ''' </summary>
    Private Sub txtR3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR3.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR3.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter as txtR1_KeyPress, with the leading-zero rule checked against txtR4.
    ''' </summary>
    Private Sub txtR4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR4.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR4.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter, for a box that is enabled only for the "T" section.
    ''' </summary>
    Private Sub txtR5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR5.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR5.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter, for a box that is enabled only for the "T" section.
    ''' </summary>
    Private Sub txtR6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR6.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR6.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter, for a box that is enabled only for the "T" section.
    ''' </summary>
    Private Sub txtR7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR7.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR7.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Same digit filter, for a box that is enabled only for the "T" section.
    ''' </summary>
    Private Sub txtR8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR8.KeyPress
        Dim Ky As Short

        Ky = Asc(e.KeyChar)
        If Ky < 48 And Ky <> 24 And Ky <> 8 Then
            Ky = 0
        ElseIf Ky > 57 Then
            Ky = 0
        End If

        ' Impedisce l'immissione di uno zero come primo carattere.
        If e.KeyChar = "0" And txtR8.TextLength = 0 Then Ky = 0

        e.KeyChar = Chr(Ky)
    End Sub

    ''' <summary>
    ''' Validates only the boxes the current Tipo uses and stops at the first failure, showing a
    ''' message and clearing only the offending box so the user can retype it. Nothing is written to
    ''' either section until every check for that type has passed. Within a branch all conversions
    ''' run before any range check, so with R1 = 150 and R3 empty the R3 message appears first.
    ''' </summary>
    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click

        '-------------------------------------------------------------------------------
        ' controllo - tipo sezione
        '-------------------------------------------------------------------------------

        If SezioneInterventoInput.Tipo = "RettangolarePiena" Then

            ' CType to Integer throws on an empty box or on a digit string beyond the Integer
            ' range, such as "99999999999", and the catch reports either case the same way.
            Try
                R1_temp = CType(txtR1.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R1 non valido")
                txtR1.Text = ""
                Exit Sub
            End Try

            Try
                R2_temp = CType(txtR2.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R2 non valido")
                txtR2.Text = ""
                Exit Sub
            End Try

            Try
                R3_temp = CType(txtR3.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R3 non valido")
                txtR3.Text = ""
                Exit Sub
            End Try

            Try
                R4_temp = CType(txtR4.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R4 non valido")
                txtR4.Text = ""
                Exit Sub
            End Try

            ' Only an upper bound is checked: 100 passes and 101 is rejected. No lower check is
            ' made, so 0 is accepted.
            If R1_temp > 100 Then
                MsgBox("Valore di T1 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR1.Text = ""
                Exit Sub
            End If

            If R2_temp > 100 Then
                MsgBox("Valore di T2 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR2.Text = ""
                Exit Sub
            End If

            If R3_temp > 100 Then
                MsgBox("Valore di T3 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR3.Text = ""
                Exit Sub
            End If

            If R4_temp > 100 Then
                MsgBox("Valore di T4 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR4.Text = ""
                Exit Sub
            End If

            ' Rectangular sections use only four thicknesses. The other four are forced to zero so
            ' they are stored as zero and do not affect the Ripristinata test further down.
            R5_temp = 0
            R6_temp = 0
            R7_temp = 0
            R8_temp = 0

        End If

        ' Same four-value conversion and 100 mm limit as the solid rectangular branch.
        If SezioneInterventoInput.Tipo = "RettangolareCava" Then

            Try
                R1_temp = CType(txtR1.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R1 non valido")
                txtR1.Text = ""
                Exit Sub
            End Try

            Try
                R2_temp = CType(txtR2.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R2 non valido")
                txtR2.Text = ""
                Exit Sub
            End Try

            Try
                R3_temp = CType(txtR3.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R3 non valido")
                txtR3.Text = ""
                Exit Sub
            End Try

            Try
                R4_temp = CType(txtR4.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R4 non valido")
                txtR4.Text = ""
                Exit Sub
            End Try

            If R1_temp > 100 Then
                MsgBox("Valore di T1 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR1.Text = ""
                Exit Sub
            End If

            If R2_temp > 100 Then
                MsgBox("Valore di T2 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR2.Text = ""
                Exit Sub
            End If

            If R3_temp > 100 Then
                MsgBox("Valore di T3 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR3.Text = ""
                Exit Sub
            End If

            If R4_temp > 100 Then
                MsgBox("Valore di T4 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR4.Text = ""
                Exit Sub
            End If

            R5_temp = 0
            R6_temp = 0
            R7_temp = 0
            R8_temp = 0

        End If

        ' Circular sections use a single thickness, so R2..R8 are zeroed for the same reason as in
        ' the rectangular branches.
        If SezioneInterventoInput.Tipo = "CircolarePiena" Then

            Try
                R1_temp = CType(txtR1.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R1 non valido")
                txtR1.Text = ""
                Exit Sub
            End Try

            If R1_temp > 100 Then
                MsgBox("Valore di T1 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR1.Text = ""
                Exit Sub
            End If

            R2_temp = 0
            R3_temp = 0
            R4_temp = 0
            R5_temp = 0
            R6_temp = 0
            R7_temp = 0
            R8_temp = 0

        End If

        If SezioneBaseInput.Tipo = "CircolareCava" Then

            ' Single-value branch with the same conversion and 100 mm limit as the branch above,
            ' after which the other seven values are zeroed.
            Try
                R1_temp = CType(txtR1.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R1 non valido")
                txtR1.Text = ""
                Exit Sub
            End Try

            If R1_temp > 100 Then
                MsgBox("Valore di T1 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR1.Text = ""
                Exit Sub
            End If


            R2_temp = 0
            R3_temp = 0
            R4_temp = 0
            R5_temp = 0
            R6_temp = 0
            R7_temp = 0
            R8_temp = 0

        End If



        ' The "T" section is the only type that reads all eight boxes, so no value is zeroed here.
        ' All eight conversions run before the eight range checks.
        If SezioneInterventoInput.Tipo = "T" Then

            Try
                R1_temp = CType(txtR1.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R1 non valido")
                txtR1.Text = ""
                Exit Sub
            End Try

            Try
                R2_temp = CType(txtR2.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R2 non valido")
                txtR2.Text = ""
                Exit Sub
            End Try

            Try
                R3_temp = CType(txtR3.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R3 non valido")
                txtR3.Text = ""
                Exit Sub
            End Try

            Try
                R4_temp = CType(txtR4.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R4 non valido")
                txtR4.Text = ""
                Exit Sub
            End Try

            Try
                R5_temp = CType(txtR5.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R5 non valido")
                txtR5.Text = ""
                Exit Sub
            End Try

            Try
                R6_temp = CType(txtR6.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R6 non valido")
                txtR6.Text = ""
                Exit Sub
            End Try

            Try
                R7_temp = CType(txtR7.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R7 non valido")
                txtR7.Text = ""
                Exit Sub
            End Try

            Try
                R8_temp = CType(txtR8.Text, Integer)
            Catch ex As Exception
                MsgBox("Valore di R8 non valido")
                txtR8.Text = ""
                Exit Sub
            End Try

            ' Range checks run in box order, so with R2 = 120 and R5 = 130 only the R2 message
            ' shows, and R5 is reported on the next confirm.
            If R1_temp > 100 Then
                MsgBox("Valore di T1 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR1.Text = ""
                Exit Sub
            End If

            If R2_temp > 100 Then
                MsgBox("Valore di T2 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR2.Text = ""
                Exit Sub
            End If

            If R3_temp > 100 Then
                MsgBox("Valore di T3 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR3.Text = ""
                Exit Sub
            End If

            If R4_temp > 100 Then
                MsgBox("Valore di T4 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR4.Text = ""
                Exit Sub
            End If

            If R5_temp > 100 Then
                MsgBox("Valore di T5 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR5.Text = ""
                Exit Sub
            End If

            If R6_temp > 100 Then
                MsgBox("Valore di T6 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR6.Text = ""
                Exit Sub
            End If

            If R7_temp > 100 Then
                MsgBox("Valore di T7 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR7.Text = ""
                Exit Sub
            End If

            If R8_temp > 100 Then
                MsgBox("Valore di T8 non valido. Spessore massimo ripristino pari a 100 mm.")
                txtR8.Text = ""
                Exit Sub
            End If

        End If

        '-------------------------------------------------------------------------------

        ' Cancellazione armatura integrativa
        Dim J As Integer
        ' Every slot from 1 to NumeroMassimoArmatureIntegrative is zeroed in both sections and
        ' both counts are set to 0. Any integrative bars entered earlier are therefore discarded
        ' whenever the thicknesses are confirmed, even if the values did not change.
        For J = 1 To NumeroMassimoArmatureIntegrative
            SezioneBaseInput.X_ArmatureIntegrative(J) = 0
            SezioneBaseInput.Y_ArmatureIntegrative(J) = 0
            SezioneBaseInput.Diametro_ArmatureIntegrative(J) = 0
            SezioneBaseInput.Area_ArmatureIntegrative(J) = 0
        Next
        SezioneBaseInput.NumeroArmatureIntegrative = 0

        For J = 1 To NumeroMassimoArmatureIntegrative
            SezioneInterventoInput.X_ArmatureIntegrative(J) = 0
            SezioneInterventoInput.Y_ArmatureIntegrative(J) = 0
            SezioneInterventoInput.Diametro_ArmatureIntegrative(J) = 0
            SezioneInterventoInput.Area_ArmatureIntegrative(J) = 0
        Next
        SezioneInterventoInput.NumeroArmatureIntegrative = 0

        ' Scrittura dimensioni delle riparazioni in SezioneBase e SezioneIntervento

        SezioneBaseInput.Ripristino1 = R1_temp
        ' The thicknesses go into the base section first, and DefinisciCoordinate runs only after
        ' all eight are set, so the coordinates come from the complete new set.
        SezioneBaseInput.Ripristino2 = R2_temp
        SezioneBaseInput.Ripristino3 = R3_temp
        SezioneBaseInput.Ripristino4 = R4_temp
        SezioneBaseInput.Ripristino5 = R5_temp
        SezioneBaseInput.Ripristino6 = R6_temp
        SezioneBaseInput.Ripristino7 = R7_temp
        SezioneBaseInput.Ripristino8 = R8_temp
        SezioneBaseInput.DefinisciCoordinate()

        ' InizializzaCome receives the already updated base section. The intervention's own
        ' thicknesses are assigned after it, so they are the values in place when the
        ' intervention's DefinisciCoordinate runs, whatever that call set.
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)

        SezioneInterventoInput.Ripristino1 = R1_temp
        SezioneInterventoInput.Ripristino2 = R2_temp
        SezioneInterventoInput.Ripristino3 = R3_temp
        SezioneInterventoInput.Ripristino4 = R4_temp
        SezioneInterventoInput.Ripristino5 = R5_temp
        SezioneInterventoInput.Ripristino6 = R6_temp
        SezioneInterventoInput.Ripristino7 = R7_temp
        SezioneInterventoInput.Ripristino8 = R8_temp
        SezioneInterventoInput.DefinisciCoordinate()

        ' Reloads the boxes from SezioneInterventoInput's newly stored thicknesses before the flag
        ' is set and the form closes.
        Call VisualizzaDati()

        ' Ripristinata is False only when all eight values are zero. Example: a rectangular
        ' section with R1..R4 = 0 has R5..R8 forced to 0 above, so the flag is False; entering R3
        ' = 20 makes it True.
        If R1_temp = 0 And R2_temp = 0 And R3_temp = 0 And R4_temp = 0 And
            R5_temp = 0 And R6_temp = 0 And R7_temp = 0 And R8_temp = 0 Then
            SezioneInterventoInput.Ripristinata = False
        Else
            SezioneInterventoInput.Ripristinata = True
        End If

        ' Called after the flag is set, so it sees the final thicknesses, the coordinates and the
        ' Ripristinata value together.
        SezioneInterventoInput.ModificaRiferimento()

        '------------------------------------------------------------------

        Call AttivaMenuStepIniziale()
        ' AttivaMenuStepIniziale runs before Close, and Close then raises FormClosing, which
        ' re-enables the main form. A failed validation exits earlier and leaves this form open.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every close, whether it comes from btnConferma_Click or from the window's own close
    ''' button, so the main form is re-enabled even when nothing was confirmed.
    ''' </summary>
    Private Sub frmIntervento_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        frmPrincipale.Enabled = True
    End Sub

End Class
