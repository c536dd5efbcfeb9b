''' <summary>
''' Keeps the list of load combinations (each an axial force N and two moments MX and MY) in the
''' shared array SollecitazioniProgetto, with its count NumeroSollecitazioni and limit
''' MaxSollecitazioni. The array is filled from index 1, while grid rows start at 0, so after each
''' rebuild grid row k shows array slot k+1. Adding, deleting and confirming all update the array
''' and count first, then refresh the grid and the free-slot label, and then call
''' AttivaMenuStepIniziale. The KeyPress handlers filter typing so CDbl mostly receives plain
''' decimal text.
''' </summary>
Public Class frmSollecitazioni
    Private Sub frmSollecitazioni_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Rebuilt from the array on every load so the grid never keeps rows from an earlier
        ' opening.
        dgvSollecitazioni.Rows.Clear()

        If NumeroSollecitazioni > 0 Then
            For i = 1 To NumeroSollecitazioni
                dgvSollecitazioni.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, SollecitazioniProgetto(i).MY)
            Next
            ' Preselects the first row so Elimina has a target without a click; this is skipped on
            ' an empty list, where Rows(0) does not exist.
            dgvSollecitazioni.Rows(0).Selected = True
        End If
        txtNsd.Text = ""
        txtMsdX.Text = ""
        txtMsdY.Text = ""
        ' Shows the free slots, e.g. a limit of 10 with 3 stored gives 7.
        lblDisponibili.Text = MaxSollecitazioni - NumeroSollecitazioni
    End Sub
    Private Sub btnAggiungi_Click(sender As Object, e As EventArgs) Handles btnAggiungi.Click
        ' The capacity check comes before parsing, so a full list rejects input even when it is
        ' valid.
        If NumeroSollecitazioni = MaxSollecitazioni Then
            MsgBox("Il vettore delle Sollecitazioni da verificare è pieno", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            txtNsd.Text = ""
            txtMsdX.Text = ""
            txtMsdY.Text = ""
            Exit Sub
        End If
        'Prelevo dati di imput che si suppongono sempre nelle UM del programma ----------------------------
        Dim Nsd, MsdX, MsdY As Double
        ' Only all-blank input gets this message; if just one box is blank, CDbl("") throws and
        ' the input is reported as invalid instead.
        If txtNsd.Text = "" And txtMsdX.Text = "" And txtMsdY.Text = "" Then
            MsgBox("Inserire sollecitazioni", MsgBoxStyle.Information, "STRUCTURE.4R")
            Exit Sub
        End If
        Try
            ' Values are rounded to whole numbers with .NET's default to-even rounding, so 12.6
            ' becomes 13 and 12.5 becomes 12.
            Nsd = Math.Round(CDbl(txtNsd.Text), 0)
            MsdX = Math.Round(CDbl(txtMsdX.Text), 0)
            MsdY = Math.Round(CDbl(txtMsdY.Text), 0)
        Catch ex As Exception
            MsgBox("Sollecitazioni non valide", MsgBoxStyle.Information, "STRUCTURE.4R")
            txtNsd.Text = ""
            txtMsdX.Text = ""
            txtMsdY.Text = ""
            Exit Sub
        End Try
        If Nsd < 0 Then
            MsgBox("Sforzo normale negativo non consentito", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            txtNsd.Text = ""
            txtMsdX.Text = ""
            txtMsdY.Text = ""
            Exit Sub
        End If
        ' The check runs after rounding, so 0.4, 0.3, 0 rounds to all zeros and is rejected.
        If Nsd = 0 And MsdX = 0 And MsdY = 0 Then
            MsgBox("Sollecitazione nulla non consentita", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
            txtNsd.Text = ""
            txtMsdX.Text = ""
            txtMsdY.Text = ""
            Exit Sub
        End If
        txtNsd.Text = ""
        txtMsdX.Text = ""
        txtMsdY.Text = ""

        ' The count is raised before the write because slot 0 is not used and the new entry goes
        ' to index NumeroSollecitazioni.
        NumeroSollecitazioni = NumeroSollecitazioni + 1
        SollecitazioniProgetto(NumeroSollecitazioni) = New Sollecitazione
        SollecitazioniProgetto(NumeroSollecitazioni).N = Nsd
        SollecitazioniProgetto(NumeroSollecitazioni).MX = MsdX
        SollecitazioniProgetto(NumeroSollecitazioni).MY = MsdY
        ' Appends one row instead of rebuilding, because the new slot maps to the next grid row.
        dgvSollecitazioni.Rows.Add(SollecitazioniProgetto(NumeroSollecitazioni).N, SollecitazioniProgetto(NumeroSollecitazioni).MX, SollecitazioniProgetto(NumeroSollecitazioni).MY)
        lblDisponibili.Text = MaxSollecitazioni - NumeroSollecitazioni
        Call AttivaMenuStepIniziale()
    End Sub
    Private Sub btnElimina_Click(sender As Object, e As EventArgs) Handles btnElimina.Click
        If NumeroSollecitazioni = 0 Then
            MsgBox("Nessuna sollecitazione presente", MsgBoxStyle.Information, "STRUCTURE.4R")
            Exit Sub
        End If
        Dim i, c As Integer
        Dim Risp As Integer
        Try
            c = 0 : i = 0
            ' Only the first NumeroSollecitazioni grid rows are scanned; if the grid has fewer
            ' rows, the exception leads to the message in the Catch.
            For i = 0 To NumeroSollecitazioni - 1
                If dgvSollecitazioni.Rows(i).Selected = True Then
                    c = c + 1
                End If
            Next
            ' Deletion handles exactly one row, so selecting several is refused before any
            ' confirmation.
            If c > 1 Then
                MsgBox("Selezionare una sollecitazione per volta", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Nessuna riga selezionata", MsgBoxStyle.Information, "STRUCTURE.4R")
            Exit Sub
        End Try
        ' DefaultButton2 makes No the default answer, so pressing Enter cancels the deletion.
        Risp = MsgBox("Sei sicuro di voler eliminare la sollecitazione selezionata?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Elimina sollecitazione esistente")
        If Risp = vbYes Then
            Try
                For i = 0 To NumeroSollecitazioni - 1
                    If dgvSollecitazioni.Rows(i).Selected = True Then
                        ' Passes the zero-based grid index of the selected row.
                        Call CancellaSollecitazioneEsistente(i)
                    End If
                Next
            Catch
                MsgBox("Nessuna riga selezionata", MsgBoxStyle.Information, "STRUCTURE.4R")
                Exit Sub
            End Try
        Else
            Exit Sub
        End If
        ' The grid is rebuilt from the array because deletion shifts every later entry.
        dgvSollecitazioni.Rows.Clear()
        If NumeroSollecitazioni > 0 Then
            For i = 1 To NumeroSollecitazioni
                dgvSollecitazioni.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, SollecitazioniProgetto(i).MY)
            Next
        End If
        lblDisponibili.Text = MaxSollecitazioni - NumeroSollecitazioni
        Call AttivaMenuStepIniziale()
    End Sub
    ''' <summary>
    ''' Copies each entry from Indice+2 onward one slot down, then zeroes the last slot and lowers
    ''' the count by one. Indice is not changed despite ByRef.
    ''' </summary>
    Private Sub CancellaSollecitazioneEsistente(ByRef Indice As Integer)
        ' For example, with 4 entries and Indice 1, slots 2 and 3 take the values of slots 3 and
        ' 4, and slot 4 is cleared.
        If Indice < NumeroSollecitazioni - 1 Then
            For i = Indice + 1 To NumeroSollecitazioni - 1
                SollecitazioniProgetto(i).N = SollecitazioniProgetto(i + 1).N
                SollecitazioniProgetto(i).MX = SollecitazioniProgetto(i + 1).MX
                SollecitazioniProgetto(i).MY = SollecitazioniProgetto(i + 1).MY
            Next
            SollecitazioniProgetto(NumeroSollecitazioni).N = 0
            SollecitazioniProgetto(NumeroSollecitazioni).MX = 0
            SollecitazioniProgetto(NumeroSollecitazioni).MY = 0
        Else
            ' When Indice is at or past NumeroSollecitazioni-1, only the last slot is cleared.
            SollecitazioniProgetto(NumeroSollecitazioni).N = 0
            SollecitazioniProgetto(NumeroSollecitazioni).MX = 0
            SollecitazioniProgetto(NumeroSollecitazioni).MY = 0
        End If
        NumeroSollecitazioni = NumeroSollecitazioni - 1
    End Sub
    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click
        ' Blank boxes close the form without adding anything; the next If is then false, so
        ' nothing more runs.
        If txtMsdX.Text = "" And txtMsdY.Text = "" And txtNsd.Text = "" Then Me.Close()
        ' Any non-empty box is validated and stored like in btnAggiungi, and the form closes only
        ' after a successful add.
        If txtMsdX.Text <> "" Or txtMsdY.Text <> "" Or txtNsd.Text <> "" Then
            If NumeroSollecitazioni = MaxSollecitazioni Then
                MsgBox("Il vettore delle Sollecitazioni da verificare è pieno", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
                txtNsd.Text = ""
                txtMsdX.Text = ""
                txtMsdY.Text = ""
                Exit Sub
            End If
            'Prelevo dati di imput che si suppongono sempre nelle UM del programma ----------------------------
            Dim Nsd, MsdX, MsdY As Double
            Try
                Nsd = Math.Round(CDbl(txtNsd.Text), 0)
                MsdX = Math.Round(CDbl(txtMsdX.Text), 0)
                MsdY = Math.Round(CDbl(txtMsdY.Text), 0)
            Catch ex As Exception
                MsgBox("Sollecitazioni non valide", MsgBoxStyle.Information, "STRUCTURE.4R")
                txtNsd.Text = ""
                txtMsdX.Text = ""
                txtMsdY.Text = ""
                Exit Sub
            End Try
            If Nsd < 0 Then
                MsgBox("Sforzo normale negativo non consentito", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
                txtNsd.Text = ""
                txtMsdX.Text = ""
                txtMsdY.Text = ""
                Exit Sub
            End If

            If Nsd = 0 And MsdX = 0 And MsdY = 0 Then
                MsgBox("Sollecitazione nulla non consentita", MsgBoxStyle.Exclamation, "STRUCTURE.4R")
                txtNsd.Text = ""
                txtMsdX.Text = ""
                txtMsdY.Text = ""
                Exit Sub
            End If
            txtNsd.Text = ""
            txtMsdX.Text = ""
            txtMsdY.Text = ""
            'carico valori nella struttura dati -----------------------------------------------------------
            NumeroSollecitazioni = NumeroSollecitazioni + 1
            SollecitazioniProgetto(NumeroSollecitazioni) = New Sollecitazione
            SollecitazioniProgetto(NumeroSollecitazioni).N = Nsd
            SollecitazioniProgetto(NumeroSollecitazioni).MX = MsdX
            SollecitazioniProgetto(NumeroSollecitazioni).MY = MsdY
            dgvSollecitazioni.Rows.Add(SollecitazioniProgetto(NumeroSollecitazioni).N, SollecitazioniProgetto(NumeroSollecitazioni).MX, SollecitazioniProgetto(NumeroSollecitazioni).MY)
            lblDisponibili.Text = MaxSollecitazioni - NumeroSollecitazioni
            Call AttivaMenuStepIniziale()
            ' Each validation failure exits earlier, so the form stays open for correction.
            Me.Close()
        End If
    End Sub
    Private Sub txtNsd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNsd.KeyPress
        Dim Code As Short
        Code = Asc(e.KeyChar)
        ' Keeps digits, backspace (8), code 24, '.' and ','. The minus sign is left out here, so N
        ' cannot be typed as negative.
        If Code < 48 And Code <> 24 And Code <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
            Code = 0
        ElseIf Code > 57 Then
            Code = 0
        End If
        If e.KeyChar = "," Or e.KeyChar = "." Then
            ' Both separator keys become Sep, so either key enters the same separator.
            Code = Sep
        End If
        ' A separator cannot be the first character.
        If txtNsd.TextLength = 0 And (Code = 46 Or Code = 44) Then Code = 0
        If txtNsd.TextLength = 1 Then
            If Code = 48 Then              '0
                ' Blocks a second leading zero: with text "0", typing 0 is dropped, but 5 gives
                ' "05".
                If txtNsd.Text.Substring(0, 1) = "0" Then Code = 0
            End If
        End If
        ' Rejects a second separator when one is already present. A separator at position 0 is not
        ' seen by IndexOf > 0, but the first-character rule already prevents one there.
        If (Code = 46 Or Code = 44) And txtNsd.Text.IndexOf(".") > 0 Then Code = 0
        If (Code = 46 Or Code = 44) And txtNsd.Text.IndexOf(",") > 0 Then Code = 0
        ' A rejected key is replaced by character code 0 instead of the typed character.
        e.KeyChar = Chr(Code)

    End Sub
    Private Sub txtMsdX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMsdX.KeyPress
        Dim Code As Short
        Code = Asc(e.KeyChar)
        ' Same filter as txtNsd, except that '-' (45) is also allowed, because moments may be
        ' negative.
        If Code < 48 And Code <> 24 And Code <> 45 And Code <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
            Code = 0
        ElseIf Code > 57 Then
            Code = 0
        End If
        If e.KeyChar = "," Or e.KeyChar = "." Then
            Code = Sep
        End If
        If txtMsdX.TextLength = 0 And (Code = 46 Or Code = 44) Then Code = 0
        If txtMsdX.TextLength = 1 Then
            If Code = 48 Then              '0
                If txtMsdX.Text.Substring(0, 1) = "0" Then Code = 0
            End If
        End If
        If (Code = 46 Or Code = 44) And txtMsdX.Text.IndexOf(".") > 0 Then Code = 0
        If (Code = 46 Or Code = 44) And txtMsdX.Text.IndexOf(",") > 0 Then Code = 0
        e.KeyChar = Chr(Code)

    End Sub
    Private Sub txtMsdY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMsdY.KeyPress
        Dim Code As Short
        Code = Asc(e.KeyChar)
        ' Same filter as txtMsdX, with '-' allowed for negative moments.
        If Code < 48 And Code <> 24 And Code <> 45 And Code <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
            Code = 0
        ElseIf Code > 57 Then
            Code = 0
        End If
        If e.KeyChar = "," Or e.KeyChar = "." Then
            Code = Sep
        End If
        If txtMsdY.TextLength = 0 And (Code = 46 Or Code = 44) Then Code = 0
        If txtMsdY.TextLength = 1 Then
            If Code = 48 Then              '0
                If txtMsdY.Text.Substring(0, 1) = "0" Then Code = 0
            End If
        End If
        If (Code = 46 Or Code = 44) And txtMsdY.Text.IndexOf(".") > 0 Then Code = 0
        If (Code = 46 Or Code = 44) And txtMsdY.Text.IndexOf(",") > 0 Then Code = 0
        e.KeyChar = Chr(Code)

    End Sub

    Private Sub dgvSollecitazioni_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSollecitazioni.CellClick
        ' Selects the whole row of the clicked cell, because btnElimina checks Rows(i).Selected
        ' and not the current cell.
        If dgvSollecitazioni.CurrentCell IsNot Nothing Then dgvSollecitazioni.Rows(dgvSollecitazioni.CurrentCell.RowIndex).Selected = True
    End Sub
End Class
