Partial Public Class frmVociCapitolato

    ''' <summary>
    ''' Writes the text of every ticked item, grouped under its category, to a Word document saved
    ''' where the user picks. With nothing ticked the user is told and nothing is written.
    ''' </summary>
    Private Sub SalvaWord()
        ' Le categorie nell'ordine dei pulsanti; ogni pannello tiene le voci della sua categoria
        Dim Categorie() As Button = {btnPreparazioneSupporto, btnArmatureEsistenti, btnArmatureIntegrative, btnCasserature, btnBetoncini,
                                     btnApplicazioniTixotropiche, btnApplicazioniFluide, btnHPFRC, btnPavimentazioni, btnRivestimenti, btnStagionatura}
        Dim Pannelli() As Panel = {pnlPreparazioneSupporto, pnlArmatureEsistenti, pnlArmatureIntegrative, pnlCasseratura, pnlBetoncini,
                                   pnlApplicazioniTixotropiche, pnlApplicazioniFluide, pnlHPFRC, pnlPavimentazioni, pnlRivestimenti, pnlStagionatura}
        Dim Scelte As List(Of CheckBox)() = Pannelli.Select(Function(p) p.Controls.OfType(Of CheckBox)().Where(Function(c) c.Checked).OrderBy(Function(c) c.Name).ToList()).ToArray()
        If Scelte.All(Function(s) s.Count = 0) Then
            MsgBox("Nessuna voce di capitolato selezionata", MsgBoxStyle.Information, "Voci di Capitolato")
            Exit Sub
        End If

        Dim Salva As New SaveFileDialog With {.Filter = "Documento WORD (*.docx)|*.docx", .DefaultExt = "docx", .Title = "Salva le Voci di Capitolato"}
        If Salva.ShowDialog() <> DialogResult.OK Then Exit Sub

        programma = CreateObject("Word.Application")
        report = programma.Documents.Add()
        Scrivi(Label61.Text, True, 16)
        For i As Integer = 0 To Pannelli.Length - 1
            If Scelte(i).Count = 0 Then Continue For
            Scrivi(Categorie(i).Text, True, 12)
            For Each Voce As CheckBox In Scelte(i)
                Scrivi(Voce.Text, False, 11)
            Next
        Next
        Scrivi(Label1.Text & Label2.Text, False, 9)
        report.SaveAs2(Salva.FileName)
        report.Close()
        programma.Quit()
        MsgBox("Voci di capitolato salvate in " & Salva.FileName, MsgBoxStyle.Information, "Voci di Capitolato")
    End Sub

    ' Un paragrafo in fondo al documento
    Private Sub Scrivi(ByVal Testo As String, ByVal Grassetto As Boolean, ByVal Dimensione As Single)
        paragrafo = report.Paragraphs.Add()
        paragrafo.Range.Text = Testo
        paragrafo.Range.Font.Bold = Grassetto
        paragrafo.Range.Font.Size = Dimensione
    End Sub

End Class
