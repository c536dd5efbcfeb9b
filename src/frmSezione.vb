''' <summary>
''' Section geometry: the type and the dimensions it uses, in mm, in the input frame (origin at the
''' bottom-left corner for rectangles and the T, at the centre for circles). Nothing is written to
''' SezioneBaseInput until every value has passed its check. A changed geometry discards the bars,
''' the decay and the repair placed on the old one, as frmDegrado discards the repair.
''' </summary>
Public Class frmSezione

    Private Sub frmSezione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtB1.Text = SezioneBaseInput.B1
        txtB2.Text = SezioneBaseInput.B2
        txtB3.Text = SezioneBaseInput.B3
        txtH1.Text = SezioneBaseInput.H1
        txtH2.Text = SezioneBaseInput.H2
        txtH3.Text = SezioneBaseInput.H3
        txtDiametro1.Text = SezioneBaseInput.Diametro1
        txtDiametro2.Text = SezioneBaseInput.Diametro2
        txtNumeroVertici.Text = SezioneBaseInput.NumeroVerticiCirconferenza

        ' Tipo must match one of these strings exactly. Any other value shows the solid rectangle.
        If SezioneBaseInput.Tipo = "RettangolareCava" Then
            rdbRettangolareCava.Checked = True
        ElseIf SezioneBaseInput.Tipo = "CircolarePiena" Then
            rdbCircolarePiena.Checked = True
        ElseIf SezioneBaseInput.Tipo = "CircolareCava" Then
            rdbCircolareCava.Checked = True
        ElseIf SezioneBaseInput.Tipo = "T" Then
            rdbT.Checked = True
        Else
            rdbRettangolarePiena.Checked = True
        End If

        VisualizzaDati()

    End Sub

    ''' <summary>
    ''' The type string that SezioneBaseInput.Tipo takes for the chosen button.
    ''' </summary>
    Private Function TipoScelto() As String
        If rdbRettangolareCava.Checked Then Return "RettangolareCava"
        If rdbCircolarePiena.Checked Then Return "CircolarePiena"
        If rdbCircolareCava.Checked Then Return "CircolareCava"
        If rdbT.Checked Then Return "T"
        Return "RettangolarePiena"
    End Function

    ''' <summary>
    ''' Enables the boxes the chosen type uses and tells what they mean. Unused boxes are blanked
    ''' and disabled, so the confirm step reads only the enabled ones.
    ''' </summary>
    Private Sub VisualizzaDati()

        Dim Usate() As String

        Select Case TipoScelto()
            Case "RettangolareCava"
                Usate = {"B1", "B2", "B3", "H1", "H2", "H3"}
                lblDescrizione.Text = "B1 x H1: ingombro della sezione." & vbCrLf & "B3 x H3: foro." & vbCrLf &
                    "B2, H2: spessori delle pareti sinistra e inferiore." & vbCrLf & vbCrLf & "Origine degli assi nello spigolo in basso a sinistra."
            Case "CircolarePiena"
                Usate = {"Diametro1", "NumeroVertici"}
                lblDescrizione.Text = "D1: diametro." & vbCrLf & "N° vertici: lati del poligono che descrive la circonferenza." & vbCrLf & vbCrLf &
                    "Origine degli assi nel centro."
            Case "CircolareCava"
                Usate = {"Diametro1", "Diametro2", "NumeroVertici"}
                lblDescrizione.Text = "D1: diametro esterno." & vbCrLf & "D2: diametro del foro." & vbCrLf &
                    "N° vertici: lati del poligono che descrive la circonferenza." & vbCrLf & vbCrLf & "Origine degli assi nel centro."
            Case "T"
                Usate = {"B1", "B2", "B3", "H1", "H2"}
                lblDescrizione.Text = "B1, B3: sbalzi sinistro e destro dell'ala." & vbCrLf & "B2: larghezza dell'anima." & vbCrLf &
                    "H1: altezza dell'anima sotto l'ala." & vbCrLf & "H2: spessore dell'ala." & vbCrLf & vbCrLf & "Origine degli assi nello spigolo in basso a sinistra."
            Case Else
                Usate = {"B1", "H1"}
                lblDescrizione.Text = "B1: base." & vbCrLf & "H1: altezza." & vbCrLf & vbCrLf & "Origine degli assi nello spigolo in basso a sinistra."
        End Select

        ' The box name without its "txt" prefix is the dimension it holds.
        For Each Casella As TextBox In {txtB1, txtB2, txtB3, txtH1, txtH2, txtH3, txtDiametro1, txtDiametro2, txtNumeroVertici}
            Casella.Enabled = Array.IndexOf(Usate, Casella.Name.Substring(3)) >= 0
            If Not Casella.Enabled Then Casella.Text = ""
        Next

    End Sub

    Private Sub rdbTipo_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRettangolarePiena.CheckedChanged, rdbRettangolareCava.CheckedChanged,
        rdbCircolarePiena.CheckedChanged, rdbCircolareCava.CheckedChanged, rdbT.CheckedChanged

        ' The button that is switched off raises the event too; only the new choice redraws.
        If CType(sender, RadioButton).Checked Then VisualizzaDati()

    End Sub

    ''' <summary>
    ''' Dimensions in mm take decimal numbers.
    ''' </summary>
    Private Sub txtDimensione_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtB1.KeyPress, txtB2.KeyPress, txtB3.KeyPress,
        txtH1.KeyPress, txtH2.KeyPress, txtH3.KeyPress, txtDiametro1.KeyPress, txtDiametro2.KeyPress
        FiltraTastoDecimale(sender, e)
    End Sub

    ''' <summary>
    ''' The vertex count takes digits only, with no leading zero, as frmDegrado's boxes.
    ''' </summary>
    Private Sub txtNumeroVertici_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumeroVertici.KeyPress
        FiltraTastoIntero(txtNumeroVertici, e)
    End Sub

    ''' <summary>
    ''' Converts an enabled box to a length in mm, which must be positive. A disabled box leaves
    ''' Valore at 0.
    ''' </summary>
    Private Function Converti(ByVal Casella As TextBox, ByVal Nome As String, ByRef Valore As Double) As Boolean
        If Not Casella.Enabled Then Return True
        Return ConvertiPositivo(Casella, Nome, Valore)
    End Function

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click

        Dim Tipo As String = TipoScelto()
        ' Dimensions the type does not use are stored as 0, so earlier values do not carry into
        ' later calculations.
        Dim B1, B2, B3, H1, H2, H3, Diametro1, Diametro2 As Double
        Dim NumeroVertici As Integer = SezioneBaseInput.NumeroVerticiCirconferenza

        If Not Converti(txtB1, "B1", B1) Then Exit Sub
        If Not Converti(txtB2, "B2", B2) Then Exit Sub
        If Not Converti(txtB3, "B3", B3) Then Exit Sub
        If Not Converti(txtH1, "H1", H1) Then Exit Sub
        If Not Converti(txtH2, "H2", H2) Then Exit Sub
        If Not Converti(txtH3, "H3", H3) Then Exit Sub
        If Not Converti(txtDiametro1, "D1", Diametro1) Then Exit Sub
        If Not Converti(txtDiametro2, "D2", Diametro2) Then Exit Sub

        If txtNumeroVertici.Enabled Then
            Try
                NumeroVertici = CType(txtNumeroVertici.Text, Integer)
            Catch ex As Exception
                NumeroVertici = 0
            End Try
            ' A hollow circle holds the outer ring and the hole, each closed by a repeated vertex,
            ' in the one vertex list, so 2 * N + 2 vertices must fit NumeroMassimoVertici.
            If NumeroVertici < 3 Or 2 * NumeroVertici + 2 > NumeroMassimoVertici Then
                MsgBox("Valore di N° vertici non valido")
                txtNumeroVertici.Text = ""
                Exit Sub
            End If
        End If

        ' The hole must leave a wall on every side of the section.
        If Tipo = "RettangolareCava" Then
            If B2 + B3 >= B1 Then
                MsgBox("B2 e B3 incompatibili con B1. Il foro deve essere interno alla sezione.")
                txtB3.Text = ""
                Exit Sub
            End If
            If H2 + H3 >= H1 Then
                MsgBox("H2 e H3 incompatibili con H1. Il foro deve essere interno alla sezione.")
                txtH3.Text = ""
                Exit Sub
            End If
        End If

        If Tipo = "CircolareCava" And Diametro2 >= Diametro1 Then
            MsgBox("D2 incompatibile con D1. Il diametro del foro deve essere minore del diametro esterno.")
            txtDiametro2.Text = ""
            Exit Sub
        End If

        Dim Cambiata As Boolean
        With SezioneBaseInput
            Cambiata = Tipo <> .Tipo Or B1 <> .B1 Or B2 <> .B2 Or B3 <> .B3 Or H1 <> .H1 Or H2 <> .H2 Or H3 <> .H3 Or
                Diametro1 <> .Diametro1 Or Diametro2 <> .Diametro2 Or NumeroVertici <> .NumeroVerticiCirconferenza

            .Tipo = Tipo
            .B1 = B1
            .B2 = B2
            .B3 = B3
            .H1 = H1
            .H2 = H2
            .H3 = H3
            .Diametro1 = Diametro1
            .Diametro2 = Diametro2
            .NumeroVerticiCirconferenza = NumeroVertici
        End With

        ' Confirming an unchanged geometry keeps everything entered on it.
        If Cambiata Then CancellaDatiSezione()

        RicostruisciSezioniInput()

        AttivaMenuStepIniziale()

        ' Closing raises FormClosing, which re-enables frmPrincipale.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Existing bars, decay depths, repair thicknesses and added bars of the base section go back
    ''' to none. InizializzaCome then copies them to the intervention section, all but Ripristinata.
    ''' </summary>
    Private Sub CancellaDatiSezione()

        With SezioneBaseInput
            .Degrado1 = 0
            .Degrado2 = 0
            .Degrado3 = 0
            .Degrado4 = 0
            .Degrado5 = 0
            .Degrado6 = 0
            .Degrado7 = 0
            .Degrado8 = 0
            .Ripristino1 = 0
            .Ripristino2 = 0
            .Ripristino3 = 0
            .Ripristino4 = 0
            .Ripristino5 = 0
            .Ripristino6 = 0
            .Ripristino7 = 0
            .Ripristino8 = 0

            For i As Integer = 1 To NumeroMassimoArmatureEsistenti
                .X_ArmatureEsistenti(i) = 0
                .Y_ArmatureEsistenti(i) = 0
                .Diametro_ArmatureEsistenti(i) = 0
                .DiametroDegradato_ArmatureEsistenti(i) = 0
                .Area_ArmatureEsistenti(i) = 0
            Next
            .NumeroArmatureEsistenti = 0

            For i As Integer = 1 To NumeroMassimoArmatureIntegrative
                .X_ArmatureIntegrative(i) = 0
                .Y_ArmatureIntegrative(i) = 0
                .Diametro_ArmatureIntegrative(i) = 0
                .Area_ArmatureIntegrative(i) = 0
            Next
            .NumeroArmatureIntegrative = 0
        End With

        SezioneInterventoInput.Ripristinata = False

    End Sub

    ''' <summary>
    ''' Runs on every close, including the title-bar button: the main window was disabled when
    ''' this one opened.
    ''' </summary>
    Private Sub frmSezione_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        frmPrincipale.Enabled = True

    End Sub

End Class
