' A Windows Forms dialog for picking a repair product, grouped into six panels (pnl1 to pnl6) with
' a button and a set of radio buttons for each group. The product already stored in
' ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome is the shared state that every
' handler reads: on load, AggiornaListaProdotti opens the panel holding that product and ticks its
' radio button, and each group button opens its own panel and ticks a radio button there only if
' the stored product belongs to that group. Each of these paths also hides the two detail panels.
' Closing the form hands control back to the main window.
Partial Public Class frmTecnologieRipristino
    Inherits System.Windows.Forms.Form

    Private Sub frmTecnologieRipristino_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This runs before the separator fix below. It only touches panels and radio buttons, so
        ' the order does not affect the three text boxes.
        AggiornaListaProdotti()

        ' The designer writes the factors with a comma; they take the culture's separator, as the
        ' other values on this form do, or CDbl reads "0,85" as 85 where the separator is a point.
        txtAlfaCC.Text = Replace(txtAlfaCC.Text, ",", Chr(Sep))
        txtGammaC.Text = Replace(txtGammaC.Text, ",", Chr(Sep))
        txtGammaT.Text = Replace(txtGammaT.Text, ",", Chr(Sep))

    End Sub

    ''' <summary>
    ''' Compares the stored product name against sixteen fixed names. A match shows that product's
    ''' group panel, hides the other five, and ticks the product's radio button. Each name appears
    ''' in exactly one block, so at most one block runs even though the checks are separate Ifs
    ''' rather than ElseIf. If the name matches none of them, the six group panels keep whatever
    ''' visibility they already had and no radio button is touched.
    ''' </summary>
    Private Sub AggiornaListaProdotti()
        ' Both detail panels are hidden first, whether or not a product matches. The form
        ' therefore opens on the product list, not on characteristics or parameters left over from
        ' an earlier view.
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        ' Example: a stored name of "STRUCTURE MT4-N" skips this block and the others until it
        ' reaches the sixth check, which shows pnl3 and ticks rdb3_3. The comparison is on the
        ' whole string, so a name with extra spaces or different wording matches nothing.
        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE BF4-B" Then
            pnl1.Visible = True
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb1_1.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4" Then
            pnl1.Visible = False
            pnl2.Visible = True
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb2_1.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4-N" Then
            pnl1.Visible = False
            pnl2.Visible = True
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb2_2.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_1.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-ARS" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_2.Checked = True
        End If


        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-N" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_3.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_4.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3-N" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_5.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT4" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_6.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT3-P" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = True
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = False
            rdb3_7.Checked = True
        End If

        ' Group 4 products tick rdb4_2 and rdb4_3 in pnl4.
        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT2-P" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = True
            pnl5.Visible = False
            pnl6.Visible = False
            rdb4_2.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT2-PB" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = True
            pnl5.Visible = False
            pnl6.Visible = False
            rdb4_3.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = True
            pnl6.Visible = False
            rdb5_1.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4-S" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = True
            pnl6.Visible = False
            rdb5_2.Checked = True
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV BF413" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = True
            pnl6.Visible = False
            rdb5_3.Checked = True
        End If

        ' Group 6 has a single product, so pnl6 always ends up with rdb6_1 ticked whenever this
        ' name is stored.
        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "COMPOSITE M130" Then
            pnl1.Visible = False
            pnl2.Visible = False
            pnl3.Visible = False
            pnl4.Visible = False
            pnl5.Visible = False
            pnl6.Visible = True
            rdb6_1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Re-enables the main window, which is expected to be disabled while this one is open. It
    ''' runs on every close, the confirm and the close box alike.
    ''' </summary>
    Private Sub frmTecnologieRipristino_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        frmPrincipale.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows group 1 and hides the other group panels and both detail panels. It then sets each of
    ''' the group's radio buttons from the stored product, so the panel shows a tick only if that
    ''' product is in this group.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        pnl1.Visible = True
        pnl2.Visible = False
        pnl3.Visible = False
        pnl4.Visible = False
        pnl5.Visible = False
        pnl6.Visible = False
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE BF4-B" Then
            rdb1_1.Checked = True
        Else
            ' The button is cleared explicitly when the stored product is elsewhere. A tick left
            ' from an earlier visit would otherwise stay on and point to a product that is not the
            ' stored one.
            rdb1_1.Checked = False
        End If

        ' Every group button puts the caption back to "AVANTI", whatever text it held before the
        ' click.
        btnAvanti.Text = "AVANTI"
    End Sub

    ''' <summary>
    ''' Example: with "STRUCTURE MF4-N" stored, rdb2_1 is cleared and rdb2_2 is ticked. With a group
    ''' 3 product stored, both are cleared and the panel shows no selection.
    ''' </summary>
    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        pnl1.Visible = False
        pnl2.Visible = True
        pnl3.Visible = False
        pnl4.Visible = False
        pnl5.Visible = False
        pnl6.Visible = False
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4" Then
            rdb2_1.Checked = True
        Else
            rdb2_1.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4-N" Then
            rdb2_2.Checked = True
        Else
            rdb2_2.Checked = False
        End If

        btnAvanti.Text = "AVANTI"
    End Sub

    ''' <summary>
    ''' Group 3 holds seven products, rdb3_1 to rdb3_7. At most one name can match, so at most one
    ''' of these buttons ends up ticked and the other six are set to False.
    ''' </summary>
    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        pnl1.Visible = False
        pnl2.Visible = False
        pnl3.Visible = True
        pnl4.Visible = False
        pnl5.Visible = False
        pnl6.Visible = False
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4" Then
            rdb3_1.Checked = True
        Else
            rdb3_1.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-ARS" Then
            rdb3_2.Checked = True
        Else
            rdb3_2.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-N" Then
            rdb3_3.Checked = True
        Else
            rdb3_3.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3" Then
            rdb3_4.Checked = True
        Else
            rdb3_4.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3-N" Then
            rdb3_5.Checked = True
        Else
            rdb3_5.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT4" Then
            rdb3_6.Checked = True
        Else
            rdb3_6.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT3-P" Then
            rdb3_7.Checked = True
        Else
            rdb3_7.Checked = False
        End If

        btnAvanti.Text = "AVANTI"
    End Sub

    ''' <summary>
    ''' Same pattern for group 4. Only rdb4_2 and rdb4_3 are set from the stored product; other
    ''' controls in pnl4 are left as they are.
    ''' </summary>
    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        pnl1.Visible = False
        pnl2.Visible = False
        pnl3.Visible = False
        pnl4.Visible = True
        pnl5.Visible = False
        pnl6.Visible = False
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT2-P" Then
            rdb4_2.Checked = True
        Else
            rdb4_2.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT2-PB" Then
            rdb4_3.Checked = True
        Else
            rdb4_3.Checked = False
        End If

        btnAvanti.Text = "AVANTI"
    End Sub

    ''' <summary>
    ''' Same pattern for group 5's three products, rdb5_1 to rdb5_3. A stored name from another
    ''' group clears all three.
    ''' </summary>
    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        pnl1.Visible = False
        pnl2.Visible = False
        pnl3.Visible = False
        pnl4.Visible = False
        pnl5.Visible = True
        pnl6.Visible = False
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4" Then
            rdb5_1.Checked = True
        Else
            rdb5_1.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4-S" Then
            rdb5_2.Checked = True
        Else
            rdb5_2.Checked = False
        End If

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV BF413" Then
            rdb5_3.Checked = True
        Else
            rdb5_3.Checked = False
        End If

        btnAvanti.Text = "AVANTI"
    End Sub

    ''' <summary>
    ''' Group 6 has one radio button. It is ticked only when "COMPOSITE M130" is the stored product
    ''' and cleared otherwise.
    ''' </summary>
    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        pnl1.Visible = False
        pnl2.Visible = False
        pnl3.Visible = False
        pnl4.Visible = False
        pnl5.Visible = False
        pnl6.Visible = True
        pnlCaratteristicheProdotto.Visible = False
        pnlParametriProgetto.Visible = False

        If ModuloPrincipale.SezioneInterventoInput.ProdottoRipristino.Nome = "COMPOSITE M130" Then
            rdb6_1.Checked = True
        Else
            rdb6_1.Checked = False
        End If

        btnAvanti.Text = "AVANTI"
    End Sub



End Class
