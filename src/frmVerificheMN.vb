''' <summary>
''' Shows one grid row per design load case: the axial force N, the acting moments MX and MY, the
''' lower and upper resisting moments for each axis, the Alfa value and a check ratio. Three radio
''' buttons choose which result set (ORI, DEG or INT) fills the grid. The data comes from shared
''' 1-based arrays indexed by load case, with NumeroSollecitazioni giving the count. The ratio cell
''' is shaded green when the check passes and red when it fails.
''' </summary>
Public Class frmVerificheMN
    Private Sub frmVerificheMN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Checking this button may fire its CheckedChanged handler, which already fills the grid.
        ' The explicit Aggiorna call at the end fills it in any case.
        rdbORI.Checked = True
        ' Column colours mark groups: N, then the MX columns, then the MY columns, then Alfa.
        ' Column 8, the ratio, is coloured per cell in Aggiorna instead.
        dgvVerifiche.Columns(0).DefaultCellStyle.BackColor = Color.LightSteelBlue
        dgvVerifiche.Columns(1).DefaultCellStyle.BackColor = Color.LightCyan
        dgvVerifiche.Columns(2).DefaultCellStyle.BackColor = Color.LightCyan
        dgvVerifiche.Columns(3).DefaultCellStyle.BackColor = Color.LightCyan
        dgvVerifiche.Columns(4).DefaultCellStyle.BackColor = Color.LightSkyBlue
        dgvVerifiche.Columns(5).DefaultCellStyle.BackColor = Color.LightSkyBlue
        dgvVerifiche.Columns(6).DefaultCellStyle.BackColor = Color.LightSkyBlue
        dgvVerifiche.Columns(7).DefaultCellStyle.BackColor = Color.LightGoldenrodYellow
        Aggiorna()
    End Sub
    Private Sub Aggiorna()
        ' Resets the ratio cells before the rows are cleared. When the grid holds fewer rows than
        ' NumeroSollecitazioni, for example on the first fill, the index error is swallowed here.
        Try
            For i = 0 To NumeroSollecitazioni - 1
                dgvVerifiche.Rows(i).Cells(8).Style.BackColor = Color.White
            Next
        Catch ex As Exception
        End Try
        ' Rows are rebuilt from scratch, so the row added for load case i always sits at index i -
        ' 1.
        dgvVerifiche.Rows.Clear()
        If rdbORI.Checked = True Then
            For i = 1 To NumeroSollecitazioni
                ' A ratio up to 1 passes: 0.85 turns green and 1.02 turns red. Both branches add
                ' the same row and differ only in colour.
                If ORI_Verifica(i) <= 1 Then
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, ORI_MXrdS(i), ORI_MXrdI(i), SollecitazioniProgetto(i).MY, ORI_MYrdS(i), ORI_MYrdI(i), Alfa_ORI(i), ORI_Verifica(i))
                    ' The arrays start at 1 and grid rows start at 0, hence i - 1.
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.LightGreen
                Else
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, ORI_MXrdS(i), ORI_MXrdI(i), SollecitazioniProgetto(i).MY, ORI_MYrdS(i), ORI_MYrdI(i), Alfa_ORI(i), ORI_Verifica(i))
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.Red
                End If
            Next
        End If
        ' Same layout, filled from the DEG arrays.
        If rdbDEG.Checked = True Then
            For i = 1 To NumeroSollecitazioni
                If DEG_Verifica(i) <= 1 Then
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, DEG_MXrdS(i), DEG_MXrdI(i), SollecitazioniProgetto(i).MY, DEG_MYrdS(i), DEG_MYrdI(i), Alfa_DEG(i), DEG_Verifica(i))
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.LightGreen
                Else
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, DEG_MXrdS(i), DEG_MXrdI(i), SollecitazioniProgetto(i).MY, DEG_MYrdS(i), DEG_MYrdI(i), Alfa_DEG(i), DEG_Verifica(i))
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.Red
                End If
            Next
        End If
        ' Same layout, filled from the INT arrays.
        If rdbINT.Checked = True Then
            For i = 1 To NumeroSollecitazioni
                If INT_Verifica(i) <= 1 Then
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, INT_MXrdS(i), INT_MXrdI(i), SollecitazioniProgetto(i).MY, INT_MYrdS(i), INT_MYrdI(i), Alfa_INT(i), INT_Verifica(i))
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.LightGreen
                Else
                    dgvVerifiche.Rows.Add(SollecitazioniProgetto(i).N, SollecitazioniProgetto(i).MX, INT_MXrdS(i), INT_MXrdI(i), SollecitazioniProgetto(i).MY, INT_MYrdS(i), INT_MYrdI(i), Alfa_INT(i), INT_Verifica(i))
                    dgvVerifiche.Rows(i - 1).Cells(8).Style.BackColor = Color.Red
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Changing the selection fires this event on both the old and the new button, so Aggiorna can
    ''' run twice. Only the checked button's branch adds rows.
    ''' </summary>
    Private Sub rdbORI_CheckedChanged(sender As Object, e As EventArgs) Handles rdbORI.CheckedChanged
        Aggiorna()
    End Sub

    Private Sub rdbDEG_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDEG.CheckedChanged
        Aggiorna()
    End Sub

    Private Sub rdbINT_CheckedChanged(sender As Object, e As EventArgs) Handles rdbINT.CheckedChanged
        Aggiorna()
    End Sub
End Class
