''' <summary>
''' Edits up to eight integer thickness values (T1-T8) for the section held in the shared
''' SezioneBaseInput, showing only the boxes that the section's Tipo uses. Load sets the type label
''' and calls VisualizzaDati to copy the stored values into the boxes. The KeyPress handlers keep
''' typed input to digits. btnConferma_Click parses the boxes, checks them against the section
''' dimensions, writes them back, clears repairs and added bars, and closes the form. FormClosing
''' then re-enables frmPrincipale and rebuilds SezioneInterventoInput from the base section, so both
''' shared objects are changed by the time this form is gone.
''' </summary>
Public Class frmDegrado

    ''' <summary>
    ''' Scratch values from the last conversion. T5-T8 are filled only for a T section. Other types
    ''' write 0 straight to SezioneBaseInput.
    ''' </summary>
    Private T1_temp As Integer
    Private T2_temp As Integer
    Private T3_temp As Integer
    Private T4_temp As Integer
    ''' <summary>
    ''' T5_temp to T8_temp are read and written only in the T branch of btnConferma_Click.
    ''' </summary>
    Private T5_temp As Integer
    Private T6_temp As Integer
    Private T7_temp As Integer
    Private T8_temp As Integer

    ''' <summary>
    ''' Load only reads SezioneBaseInput. Nothing is stored until a confirm, so closing without one
    ''' leaves the Degrado values as they were.
    ''' </summary>
    Private Sub frmDegrado_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Tipo must match one of these strings exactly. Any other value leaves the label at its
        ' designer text.
        If SezioneBaseInput.Tipo = "RettangolarePiena" Then
            lblTipoSezione.Text = "Sezione Rettangolare Piena"
        End If
        If SezioneBaseInput.Tipo = "RettangolareCava" Then
            lblTipoSezione.Text = "Sezione Rettangolare Cava"
        End If
        If SezioneBaseInput.Tipo = "CircolarePiena" Then
            lblTipoSezione.Text = "Sezione Circolare Piena"
        End If
        If SezioneBaseInput.Tipo = "CircolareCava" Then
            lblTipoSezione.Text = "Sezione Circolare Cava"
        End If
        If SezioneBaseInput.Tipo = "T" Then
            lblTipoSezione.Text = "Sezione a T"
        End If

        ' VisualizzaDati tests the same Tipo strings, so an unmatched Tipo leaves the boxes
        ' untouched as well as the label.
        VisualizzaDati()

    End Sub

    ''' <summary>
    ''' The filter acts only on keystrokes. Text set from code, such as VisualizzaDati, never passes
    ''' through it, which is one reason btnConferma_Click still wraps every conversion in Try.
    ''' </summary>
    Private Sub txtT1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT1.KeyPress
        Dim c As Short
        ' Asc gives the character code. Typing "5" gives 53, which is inside 48-57 and is kept.
        ' Typing "a" gives 97, which is above 57 and is blanked.
        c = Asc(e.KeyChar)
        ' Only digits (48-57), backspace (8) and Ctrl+X (24) pass. Any other key is replaced by
        ' Chr(0).
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        ' A leading zero is refused, so a typed value never starts with 0.
        If e.KeyChar = "0" And txtT1.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Same digit and leading-zero filter as txtT1_KeyPress, applied to txtT2.
    ''' </summary>
    Private Sub txtT2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT2.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT2.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)


    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT3.
    ''' </summary>
    Private Sub txtT3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT3.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT3.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)


    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT4.
    ''' </summary>
    Private Sub txtT4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT4.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT4.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT5. The box is enabled only for a T section.
    ''' </summary>
    Private Sub txtT5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT5.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT5.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT6.
    ''' </summary>
    Private Sub txtT6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT6.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT6.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT7.
    ''' </summary>
    Private Sub txtT7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT7.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT7.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Same filter as txtT1_KeyPress, applied to txtT8.
    ''' </summary>
    Private Sub txtT8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtT8.KeyPress

        Dim c As Short
        c = Asc(e.KeyChar)
        If c < 48 And Not (c = 24 Or c = 8) Then
            c = 0
        ElseIf c > 57 Then
            c = 0
        End If

        If e.KeyChar = "0" And txtT8.TextLength = 0 Then
            c = 0
        End If

        e.KeyChar = Chr(c)

    End Sub

    ''' <summary>
    ''' Fills and enables the boxes the section type uses. Unused boxes are blanked and disabled.
    ''' </summary>
    Private Sub VisualizzaDati()

        ' The three blocks test distinct Tipo values, so at most one of them runs. For any other
        ' Tipo, every box keeps its current text and enabled state.
        If SezioneBaseInput.Tipo = "RettangolarePiena" _
            Or SezioneBaseInput.Tipo = "RettangolareCava" Then

            ' Boxes show whatever SezioneBaseInput holds now, so after a confirm they show the
            ' values just stored.
            txtT1.Text = SezioneBaseInput.Degrado1
            txtT1.Enabled = True

            txtT2.Text = SezioneBaseInput.Degrado2
            txtT2.Enabled = True

            txtT3.Text = SezioneBaseInput.Degrado3
            txtT3.Enabled = True

            txtT4.Text = SezioneBaseInput.Degrado4
            txtT4.Enabled = True

            ' A rectangular section uses T1-T4 only.
            txtT5.Text = ""
            txtT5.Enabled = False
            txtT6.Text = ""
            txtT6.Enabled = False
            txtT7.Text = ""
            txtT7.Enabled = False
            txtT8.Text = ""
            txtT8.Enabled = False

        End If

        If SezioneBaseInput.Tipo = "CircolarePiena" _
            Or SezioneBaseInput.Tipo = "CircolareCava" Then

            txtT1.Text = SezioneBaseInput.Degrado1
            txtT1.Enabled = True
            ' The blanked boxes are never read by btnConferma_Click for circular types, so their
            ' empty text cannot fail a conversion.
            txtT2.Text = ""
            txtT2.Enabled = False
            txtT3.Text = ""
            txtT3.Enabled = False
            txtT4.Text = ""
            txtT4.Enabled = False
            txtT5.Text = ""
            txtT5.Enabled = False
            txtT6.Text = ""
            txtT6.Enabled = False
            txtT7.Text = ""
            txtT7.Enabled = False
            txtT8.Text = ""
            txtT8.Enabled = False

        End If

        ' A T section uses all eight thicknesses.
        If SezioneBaseInput.Tipo = "T" Then

            txtT1.Text = SezioneBaseInput.Degrado1
            txtT1.Enabled = True
            txtT2.Text = SezioneBaseInput.Degrado2
            txtT2.Enabled = True
            txtT3.Text = SezioneBaseInput.Degrado3
            txtT3.Enabled = True
            txtT4.Text = SezioneBaseInput.Degrado4
            txtT4.Enabled = True
            txtT5.Text = SezioneBaseInput.Degrado5
            txtT5.Enabled = True
            txtT6.Text = SezioneBaseInput.Degrado6
            txtT6.Enabled = True
            txtT7.Text = SezioneBaseInput.Degrado7
            txtT7.Enabled = True
            txtT8.Text = SezioneBaseInput.Degrado8
            txtT8.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Each Tipo branch parses, checks and then stores. Any failure leaves through Exit Sub, which
    ''' skips the shared tail below: coordinates, clearing repairs and bars, and Close. The form
    ''' therefore stays open for a correction. If Tipo matches no branch, nothing is parsed, but the
    ''' tail still runs and the form closes.
    ''' </summary>
    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click


        ' Every branch either exits or stores its values, then falls through past the later Ifs to
        ' the shared tail.
        If SezioneBaseInput.Tipo = "RettangolarePiena" Then

            Try

                ' The Text-to-Integer conversion throws on an empty box or a number too large for
                ' Integer. The catch turns that into the message.
                T1_temp = txtT1.Text

            Catch ex As Exception

                MsgBox("Valore di T1 non valido")
                txtT1.Text = ""
                Exit Sub

            End Try

            Try

                ' Boxes are parsed in order T1 to T4. Only the first box that fails is reported
                ' and cleared, and later boxes are not examined.
                T2_temp = txtT2.Text

            Catch ex As Exception

                MsgBox("Valore di T2 non valido")
                txtT2.Text = ""
                Exit Sub

            End Try

            Try

                T3_temp = txtT3.Text

            Catch ex As Exception

                MsgBox("Valore di T3 non valido")
                txtT3.Text = ""
                Exit Sub

            End Try

            Try

                T4_temp = txtT4.Text

            Catch ex As Exception

                MsgBox("Valore di T4 non valido")
                txtT4.Text = ""
                Exit Sub

            End Try

            ' The check needs more than 100 mm left. B1 = 300 with T2 = 90 and T4 = 100 leaves 110
            ' and passes. T2 = T4 = 100 leaves exactly 100 and is refused.
            If SezioneBaseInput.B1 - (T2_temp + T4_temp) <= 100 Then

                MsgBox("T2 e T4 incompatibili con B1. La base rimanente deve essere di almeno 100 mm.")
                txtT2.Text = ""
                txtT4.Text = ""
                Exit Sub

            End If

            ' Heights follow the same rule as the base. With H1 = 500, T1 = 200 and T3 = 200 leave
            ' 100 and are refused, while T3 = 199 would pass. Only txtT1 is cleared, and txtT3
            ' keeps its text.
            If SezioneBaseInput.H1 - (T1_temp + T3_temp) <= 100 Then

                MsgBox("T1 e T3 incompatibili con H1. L'altezza rimanente deve essere di almeno 100 mm.")
                txtT1.Text = ""
                Exit Sub

            End If

            ' Reached only when both the base check and the height check pass. The width check
            ' runs first, so a case that fails both reports only the width.
            SezioneBaseInput.Degrado1 = T1_temp
            SezioneBaseInput.Degrado2 = T2_temp
            SezioneBaseInput.Degrado3 = T3_temp
            SezioneBaseInput.Degrado4 = T4_temp
            ' Slots not used by this section type are set to 0, so earlier values do not carry
            ' into later calculations.
            SezioneBaseInput.Degrado5 = 0
            SezioneBaseInput.Degrado6 = 0
            SezioneBaseInput.Degrado7 = 0
            SezioneBaseInput.Degrado8 = 0

        End If
        If SezioneBaseInput.Tipo = "RettangolareCava" Then

            ' The parsing here matches the solid rectangle branch. Only the checks that follow
            ' differ.
            Try

                T1_temp = txtT1.Text

            Catch ex As Exception

                MsgBox("Valore di T1 non valido")
                txtT1.Text = ""
                Exit Sub

            End Try

            Try

                T2_temp = txtT2.Text

            Catch ex As Exception

                MsgBox("Valore di T2 non valido")
                txtT2.Text = ""
                Exit Sub

            End Try

            Try

                T3_temp = txtT3.Text

            Catch ex As Exception

                MsgBox("Valore di T3 non valido")
                txtT3.Text = ""
                Exit Sub

            End Try

            Try

                T4_temp = txtT4.Text

            Catch ex As Exception

                MsgBox("Valore di T4 non valido")
                txtT4.Text = ""
                Exit Sub

            End Try

            ' Each thickness is checked on its own against one dimension. No sum of opposite sides
            ' is checked here.
            If T1_temp > SezioneBaseInput.H1 Then

                MsgBox("Valore T1 incompatibile")
                txtT1.Text = ""
                Exit Sub


            End If

            ' T2 is compared with B3 and T3 with H3, while T1 and T4 use H1 and B1. The test is
            ' strict, so with B3 = 200 a T2 of 200 passes and 201 is refused.
            If T2_temp > SezioneBaseInput.B3 Then

                MsgBox("Valore T2 incompatibile")
                txtT2.Text = ""
                Exit Sub


            End If

            If T3_temp > SezioneBaseInput.H3 Then

                MsgBox("Valore T3 incompatibile")
                txtT3.Text = ""
                Exit Sub

            End If

            If T4_temp > SezioneBaseInput.B1 Then

                MsgBox("Valore T4 incompatibile")
                txtT4.Text = ""
                Exit Sub

            End If

            ' As in the solid rectangle, slots 5-8 are zeroed so that values left from a T section
            ' do not remain.
            SezioneBaseInput.Degrado1 = T1_temp
            SezioneBaseInput.Degrado2 = T2_temp
            SezioneBaseInput.Degrado3 = T3_temp
            SezioneBaseInput.Degrado4 = T4_temp
            SezioneBaseInput.Degrado5 = 0
            SezioneBaseInput.Degrado6 = 0
            SezioneBaseInput.Degrado7 = 0
            SezioneBaseInput.Degrado8 = 0

        End If
        If SezioneBaseInput.Tipo = "CircolarePiena" Then

            Try

                T1_temp = txtT1.Text

            Catch ex As Exception

                MsgBox("Valore di T1 non valido")
                txtT1.Text = ""
                Exit Sub

            End Try

            ' Spalling T1 acts on the radius. D = 400 allows T1 up to 150, leaving 400 - 2*150 =
            ' 100 mm.
            If T1_temp > SezioneBaseInput.Diametro1 / 2 - 50 Then

                MsgBox("Valore T1 incompatibile. Il Diametro residuo deve essere di almeno 100 mm")
                txtT1.Text = ""
                Exit Sub

            End If

            SezioneBaseInput.Degrado1 = T1_temp
            ' A circular section uses T1 only. Slots 2-8 are zeroed.
            SezioneBaseInput.Degrado2 = 0
            SezioneBaseInput.Degrado3 = 0
            SezioneBaseInput.Degrado4 = 0
            SezioneBaseInput.Degrado5 = 0
            SezioneBaseInput.Degrado6 = 0
            SezioneBaseInput.Degrado7 = 0
            SezioneBaseInput.Degrado8 = 0
        End If
        If SezioneBaseInput.Tipo = "CircolareCava" Then

            ' A hollow circle also reads only txtT1. Its limit depends on both diameters rather
            ' than on the radius alone.
            Try

                T1_temp = txtT1.Text

            Catch ex As Exception

                MsgBox("Valore di T1 non valido")
                txtT1.Text = ""
                Exit Sub

            End Try


            ' Wall = (D1 - D2) / 2. D1 = 500 and D2 = 300 give a 100 mm wall, so T1 may be at most
            ' 70.
            If T1_temp > (SezioneBaseInput.Diametro1 - SezioneBaseInput.Diametro2) / 2 - 30 Then

                MsgBox("Valore T1 incompatibile. Lo spessore residuo della corona circolare deve essere di almeno 30 mm")
                txtT1.Text = ""
                Exit Sub

            End If

            ' Stored only after the wall check passes. Slots 2-8 are zeroed exactly as for a solid
            ' circle.
            SezioneBaseInput.Degrado1 = T1_temp
            SezioneBaseInput.Degrado2 = 0
            SezioneBaseInput.Degrado3 = 0
            SezioneBaseInput.Degrado4 = 0
            SezioneBaseInput.Degrado5 = 0
            SezioneBaseInput.Degrado6 = 0
            SezioneBaseInput.Degrado7 = 0
            SezioneBaseInput.Degrado8 = 0

        End If
        If SezioneBaseInput.Tipo = "T" Then


            ' All eight boxes are parsed before any geometric check runs. A bad T8 is therefore
            ' reported even when T1 would later fail its own check.
            Try
                T1_temp = txtT1.Text
            Catch ex As Exception
                MsgBox("Valore di T1 non valido")
                txtT1.Text = ""
                Exit Sub
            End Try

            Try
                T2_temp = txtT2.Text
            Catch ex As Exception
                MsgBox("Valore di T2 non valido")
                txtT2.Text = ""
                Exit Sub
            End Try

            Try
                T3_temp = txtT3.Text
            Catch ex As Exception
                MsgBox("Valore di T3 non valido")
                txtT3.Text = ""
                Exit Sub
            End Try

            Try
                T4_temp = txtT4.Text
            Catch ex As Exception
                MsgBox("Valore di T4 non valido")
                txtT4.Text = ""
                Exit Sub
            End Try

            Try
                T5_temp = txtT5.Text
            Catch ex As Exception
                MsgBox("Valore di T5 non valido")
                txtT5.Text = ""
                Exit Sub
            End Try

            Try
                T6_temp = txtT6.Text
            Catch ex As Exception
                MsgBox("Valore di T6 non valido")
                txtT6.Text = ""
                Exit Sub
            End Try

            Try
                T7_temp = txtT7.Text
            Catch ex As Exception
                MsgBox("Valore di T7 non valido")
                txtT7.Text = ""
                Exit Sub
            End Try

            Try
                T8_temp = txtT8.Text
            Catch ex As Exception
                MsgBox("Valore di T8 non valido")
                txtT8.Text = ""
                Exit Sub
            End Try


            ' Checks run in a fixed order. The first rule that fails clears only its own boxes and
            ' exits. Nothing is stored unless every rule passes.
            If T1_temp > SezioneBaseInput.H1 - 50 Then
                MsgBox("Il valore di T1 deve essere tale da mantenere una altezza dell'anima di almeno 50 mm")
                txtT1.Text = ""
                Exit Sub
            Else
                ' T2 and T8 together must leave at least 50 mm of B2. With B2 = 300, a sum of 250
                ' passes and 251 is refused. Both boxes are cleared because the pair failed
                ' together.
                If (T2_temp + T8_temp) > SezioneBaseInput.B2 - 50 Then
                    MsgBox("La base minore della sezione deve essere di almeno 50 mm")
                    txtT2.Text = ""
                    txtT8.Text = ""
                    Exit Sub
                ElseIf (T3_temp + T5_temp) > SezioneBaseInput.H2 - 20 Then
                    MsgBox("Lo spessore dell'ala deve essere almeno di 20 mm")
                    txtT3.Text = ""
                    txtT5.Text = ""
                    Exit Sub
                ElseIf (T7_temp + T5_temp) > SezioneBaseInput.H2 - 20 Then
                    MsgBox("Lo spessore dell'ala deve essere almeno di 20 mm")
                    txtT7.Text = ""
                    txtT5.Text = ""
                    Exit Sub
                ElseIf T4_temp > SezioneBaseInput.B3 Then
                    MsgBox("Il valore di T4 è incompatibile")
                    txtT4.Text = ""
                    Exit Sub
                ElseIf T6_temp > SezioneBaseInput.B1 Then
                    MsgBox("Il valore di T6 è incompatibile")
                    txtT6.Text = ""
                    Exit Sub
                Else


                    ' All eight values are written together, only after every T-section check has
                    ' passed.
                    SezioneBaseInput.Degrado1 = T1_temp
                    SezioneBaseInput.Degrado2 = T2_temp
                    SezioneBaseInput.Degrado3 = T3_temp
                    SezioneBaseInput.Degrado4 = T4_temp
                    SezioneBaseInput.Degrado5 = T5_temp
                    SezioneBaseInput.Degrado6 = T6_temp
                    SezioneBaseInput.Degrado7 = T7_temp
                    SezioneBaseInput.Degrado8 = T8_temp

                End If
            End If

        End If

        ' Coordinates are rebuilt right after the new Degrado values are stored and before repairs
        ' and added bars are cleared.
        SezioneBaseInput.DefinisciCoordinate()

        ' Confirming the damage always discards repair thicknesses and added reinforcement, even
        ' if the values did not change.
        SezioneBaseInput.Ripristino1 = 0
        SezioneBaseInput.Ripristino2 = 0
        SezioneBaseInput.Ripristino3 = 0
        SezioneBaseInput.Ripristino4 = 0
        SezioneBaseInput.Ripristino5 = 0
        SezioneBaseInput.Ripristino6 = 0
        SezioneBaseInput.Ripristino7 = 0
        SezioneBaseInput.Ripristino8 = 0

        ' Slots run from 1 to NumeroMassimoArmatureIntegrative. Slot 0 is not touched.
        For icont As Integer = 1 To NumeroMassimoArmatureIntegrative

            SezioneBaseInput.X_ArmatureIntegrative(icont) = 0
            SezioneBaseInput.Y_ArmatureIntegrative(icont) = 0
            SezioneBaseInput.Diametro_ArmatureIntegrative(icont) = 0
            SezioneBaseInput.Area_ArmatureIntegrative(icont) = 0

        Next

        ' The count is reset after the arrays, leaving no added bar counted.
        SezioneBaseInput.NumeroArmatureIntegrative = 0

        ' The boxes are refreshed from the values just stored, although the form closes right
        ' after.
        VisualizzaDati()

        ' Called only on a successful confirm. A plain close reaches FormClosing without this
        ' call.
        AttivaMenuStepIniziale()

        ' Closing raises FormClosing, which re-enables frmPrincipale and rebuilds
        ' SezioneInterventoInput.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs on every close, including the title-bar button. Without a confirm, the intervention
    ''' section is still rebuilt from the unchanged base section.
    ''' </summary>
    Private Sub frmDegrado_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' This runs on both the confirm path and any other close, so the main form is re-enabled
        ' however this form is dismissed.
        frmPrincipale.Enabled = True

        ' After a confirm, this is the second coordinate rebuild on unchanged data. After a plain
        ' close, it is the only one.
        SezioneBaseInput.DefinisciCoordinate()

        ' Copy the base section first, then recompute coordinates on the copy. Reversing these
        ' steps would work on stale geometry.
        SezioneInterventoInput.InizializzaCome(SezioneBaseInput)

        SezioneInterventoInput.DefinisciCoordinate()
        ' Called on the copy only, after its coordinates have been rebuilt. SezioneBaseInput does
        ' not go through this step here.
        SezioneInterventoInput.ModificaRiferimento()

    End Sub
End Class
