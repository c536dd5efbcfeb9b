''' <summary>
''' File > Ridimensiona finestre: the user picks a percentage (FattoreScalaPercentuale) and every
''' window registered in DimensioniOriginarieForm by frmPrincipale_Load is resized from its starting
''' size by that factor, with its content; 100 gives the starting sizes back.
''' </summary>
Public Class frmRidimensionaFinestre

    Private Const FattoreMinimo As Integer = 50
    Private Const FattoreMassimo As Integer = 150

    Private Sub frmRidimensionaFinestre_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFattoreScala.Text = FattoreScalaPercentuale
    End Sub

    ' Solo cifre, backspace (8) e Ctrl+X (24); niente zero iniziale
    Private Sub txtFattoreScala_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFattoreScala.KeyPress
        FiltraTastoIntero(txtFattoreScala, e)
    End Sub

    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click
        Dim Fattore As Integer

        Try
            Fattore = txtFattoreScala.Text
        Catch ex As Exception
            MsgBox("Valore del fattore di scala non valido")
            txtFattoreScala.Text = ""
            Exit Sub
        End Try

        If Fattore < FattoreMinimo Or Fattore > FattoreMassimo Then
            MsgBox("Valore del fattore di scala non valido. Valori ammessi da " & FattoreMinimo & " a " & FattoreMassimo & " %.")
            txtFattoreScala.Text = ""
            Exit Sub
        End If

        FattoreScalaPercentuale = Fattore
        For n As Integer = 1 To DimensioniOriginarieForm.GetUpperBound(0)
            Dim Finestra As Form = FinestraRegistrata(n)
            If Finestra IsNot Nothing Then RidimensionaFinestra(Finestra, DimensioniOriginarieForm(n))
        Next

        Me.Close()
    End Sub

    ' The designer layout of each control (bounds and font), read the first time its window is scaled
    Private Shared ReadOnly Disegno As New Runtime.CompilerServices.ConditionalWeakTable(Of Control, Tuple(Of Rectangle, Font))

    Private Shared Function Contenuto(ByVal Contenitore As Control) As IEnumerable(Of Control)
        Return Contenitore.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Contenuto(c)))
    End Function

    ''' <summary>
    ''' Sets a window to its starting size times FattoreScalaPercentuale, and its controls' positions,
    ''' sizes and fonts to their designer ones times the same factor. A window that fixes its
    ''' MinimumSize or MaximumSize gets them at the new size too, or the size would be refused.
    ''' </summary>
    Private Sub RidimensionaFinestra(ByVal Finestra As Form, ByVal DimensioneIniziale As Size)
        Dim Scala As Func(Of Integer, Integer) = Function(v) CInt(v * FattoreScalaPercentuale / 100)
        Dim Dimensione As New Size(Scala(DimensioneIniziale.Width), Scala(DimensioneIniziale.Height))
        ' All read before any changes: a resize moves the anchored controls, a font the inherited ones
        Dim Controlli As List(Of Control) = Contenuto(Finestra).ToList()
        Dim Originali As List(Of Tuple(Of Rectangle, Font)) = Controlli.Select(Function(c) Disegno.GetValue(c, Function(k) Tuple.Create(k.Bounds, k.Font))).ToList()
        Dim Minima As Boolean = Not Finestra.MinimumSize.IsEmpty
        Dim Massima As Boolean = Not Finestra.MaximumSize.IsEmpty
        ' Si liberano i limiti prima di cambiare la dimensione
        Finestra.MinimumSize = Size.Empty
        Finestra.MaximumSize = Size.Empty
        Finestra.Size = Dimensione
        For i As Integer = 0 To Controlli.Count - 1
            Dim Riquadro As Rectangle = Originali(i).Item1, Carattere As Font = Originali(i).Item2
            Controlli(i).Font = New Font(Carattere.FontFamily, Carattere.Size * FattoreScalaPercentuale / 100, Carattere.Style, Carattere.Unit)
            Controlli(i).Bounds = New Rectangle(Scala(Riquadro.X), Scala(Riquadro.Y), Scala(Riquadro.Width), Scala(Riquadro.Height))
        Next
        If Minima Then Finestra.MinimumSize = Dimensione
        If Massima Then Finestra.MaximumSize = Dimensione
    End Sub

    ''' <summary>
    ''' The window held in slot n of DimensioniOriginarieForm, with the slots that frmPrincipale_Load
    ''' fills; Nothing for the unused slots 3 and 19, and for slot 32, which repeats slot 6.
    ''' </summary>
    Private Function FinestraRegistrata(ByVal n As Integer) As Form
        Select Case n
            Case 1 : Return frmAcciaio
            Case 2 : Return frmAcciaioIntegrativo
            Case 4 : Return frmAttivazione
            Case 5 : Return frmCalcestruzzo
            Case 6 : Return frmCalcolaMomentoCurvatura
            Case 7 : Return frmDegrado
            Case 8 : Return frmDegradoArmature
            Case 9 : Return frmDiscretizzazione
            Case 10 : Return frmDisegnoSezione
            Case 11 : Return frmDominiMN
            Case 12 : Return frmEsportaExcel
            Case 13 : Return frmInserisciArmatureEsistenti
            Case 14 : Return frmInserisciArmatureIntegrative
            Case 15 : Return frmIntervento
            Case 16 : Return frmIntro
            Case 17 : Return frmMomentoCurvatura
            Case 18 : Return frmPrincipale
            Case 20 : Return Me
            Case 21 : Return frmRuotaSezione
            Case 22 : Return frmSezione
            Case 23 : Return frmSollecitazioni
            Case 24 : Return frmVerificheMN
            Case 25 : Return frmVociCapitolato
            Case 26 : Return frmTecnologieRipristino
            Case 27 : Return frmWebBrowser
            Case 28 : Return frmDominiMNEstremi
            Case 29 : Return frmDominiMNLimitiAssi
            Case 30 : Return frmDominiMNGriglia
            Case 31 : Return frmMomentoCurvaturaValoriLimite
            Case 33 : Return frmMomentoCurvaturaLimitiAssi
            Case 34 : Return frmMomentoCurvaturaGriglia
            Case 35 : Return frmRichiediCodiceAttivazione
            Case 36 : Return frmRiepilogoAttivazione
            Case 37 : Return frmInfo
            Case 38 : Return frmGeometriaSezione
        End Select
        Return Nothing
    End Function

End Class
