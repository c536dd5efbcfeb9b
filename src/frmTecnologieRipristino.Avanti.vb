' Drives a multi-step product wizard for a repair material, where one button click handler
' advances the form according to which panel is currently visible. From a family panel (pnl1 to
' pnl6), the checked radio button fills the datasheet labels and shows the characteristics panel.
' From there the parameters panel is filled, either from the product already stored in
' SezioneInterventoInput.ProdottoRipristino or from built-in defaults, and the button becomes
' CONFERMA. The final click writes the chosen product's constants into
' SezioneInterventoInput.ProdottoRipristino, assigns it to SezioneBaseInput.ProdottoRipristino,
' applies the checked coefficients, runs Calcola_fcd and Calcola_ftd, calls AttivaMenuStepIniziale
' and closes the form. lblNomeProdotto2 carries the chosen product name between steps, and the
' later branches are chosen by comparing it with literal names.
Imports STRUCTURE4R.ModuloPrincipale

Partial Public Class frmTecnologieRipristino
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click performs at most one step. The ElseIf chain tests the panels in a fixed order and
    ''' acts on the first visible one, so the wizard relies on only one step panel being visible at
    ''' a time. Each successful transition below hides the panel it came from as it shows the next,
    ''' which keeps that true. A missing selection leaves every panel as it was.
    ''' </summary>
    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click

        '*******************************************
        'Visualizzazione caratteristiche del prodotto
        '*******************************************

        If pnl1.Visible = True Then

            ' fatto records whether any radio button of this family is checked. It stays False
            ' when none is, and then the user is told to choose a product instead of moving on.
            Dim fatto As Boolean = False

            ' pnl1 offers a single product, so that one radio button alone decides whether the
            ' step may proceed.
            If rdb1_1.Checked = True Then fatto = True

            If fatto = True Then

                ' The residual tension panel is shown only for the pnl6 product. Setting it hidden
                ' here keeps it hidden for this product even if an earlier pnl6 choice made it
                ' visible.
                pnlTrazioneResidua.Visible = False

                ' This repeats the test that set fatto; with a single product it is always true at
                ' this point.
                If rdb1_1.Checked = True Then

                    ' The datasheet values are fixed display strings with a comparison sign and an
                    ' Italian decimal comma. This handler never parses them back; the confirm step
                    ' takes its numbers from its own constants.
                    lblRC1.Text = "> 30"
                    lblRC7.Text = "> 50"
                    lblRC28.Text = "> 70"
                    lblRF1.Text = "> 5"
                    lblRF7.Text = "> 7"
                    lblRF28.Text = "> 8"
                    lblE.Text = "~ 35"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    ' lblNomeProdotto is only written here, while lblNomeProdotto2 is what the
                    ' later steps compare against product names. Its text must match the literals
                    ' in the parameter and confirm branches exactly, character for character.
                    lblNomeProdotto.Text = "STRUCTURE BF4-B"
                    lblNomeProdotto2.Text = "STRUCTURE BF4-B"

                    ' After these two lines pnl1 is hidden and the characteristics panel is
                    ' visible. The next click therefore skips the family tests and lands in the
                    ' pnlCaratteristicheProdotto branch.
                    pnlCaratteristicheProdotto.Visible = True
                    pnl1.Visible = False
                End If

            Else
                ' Without a checked product nothing changes, and the user stays on the same family
                ' panel with a message asking to pick a product.
                MsgBox("Scegliere un prodotto")
            End If
        ElseIf pnl2.Visible = True Then
            ' pnl2 holds two products, and either radio button sets fatto.
            Dim fatto As Boolean = False

            If rdb2_1.Checked = True Then fatto = True
            If rdb2_2.Checked = True Then fatto = True

            If fatto = True Then
                pnlTrazioneResidua.Visible = False

                ' The If/ElseIf takes the first checked radio button in order, so rdb2_1 is tested
                ' before rdb2_2.
                If rdb2_1.Checked = True Then

                    ' For MF4, lblE shows "~ 30", which matches the E of 30000 that the confirm
                    ' step stores for the same name.
                    lblRC1.Text = "> 45"
                    lblRC7.Text = "> 55"
                    lblRC28.Text = "> 70"
                    lblRF1.Text = "> 6"
                    lblRF7.Text = "> 8"
                    lblRF28.Text = "> 10"
                    lblE.Text = "~ 30"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 5"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MF4"
                    lblNomeProdotto2.Text = "STRUCTURE MF4"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl2.Visible = False
                ElseIf rdb2_2.Checked = True Then
                    ' MF4-N differs from MF4 in the early strength strings and in lblE ("~ 33",
                    ' matching the 33000 stored on confirm). The water string "< 5" is the same.
                    lblRC1.Text = "> 30"
                    lblRC7.Text = "> 55"
                    lblRC28.Text = "> 65"
                    lblRF1.Text = "> 5"
                    lblRF7.Text = "> 7"
                    lblRF28.Text = "> 8"
                    lblE.Text = "~ 33"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 5"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MF4-N"
                    lblNomeProdotto2.Text = "STRUCTURE MF4-N"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl2.Visible = False
                End If

            Else
                ' This is the same guard as the other families: the panel stays visible and the
                ' labels keep their previous text.
                MsgBox("Scegliere un prodotto")
            End If

        ElseIf pnl3.Visible = True Then
            ' pnl3 is the largest family, with seven radio buttons, each contributing to fatto
            ' independently.
            Dim fatto As Boolean = False

            If rdb3_1.Checked = True Then fatto = True
            If rdb3_2.Checked = True Then fatto = True
            If rdb3_3.Checked = True Then fatto = True
            If rdb3_4.Checked = True Then fatto = True
            If rdb3_5.Checked = True Then fatto = True
            If rdb3_6.Checked = True Then fatto = True
            If rdb3_7.Checked = True Then fatto = True


            ' The ElseIf chain below follows the radio order rdb3_1 to rdb3_7. Each branch ends by
            ' hiding pnl3 so the next click moves on.
            If fatto = True Then
                pnlTrazioneResidua.Visible = False

                If rdb3_1.Checked = True Then
                    ' MT4 shows lblRC28 "> 60", while the confirm step stores fck 40 for this
                    ' name. The label strings and the design fck are separate values, and changing
                    ' one does not change the other.
                    lblRC1.Text = "> 20"
                    lblRC7.Text = "> 50"
                    lblRC28.Text = "> 60"
                    lblRF1.Text = "> 4"
                    ' Decimals in these labels use a comma, for example "> 5,5", because they are
                    ' literal text rather than formatted numbers.
                    lblRF7.Text = "> 5,5"
                    lblRF28.Text = "> 6,5"
                    lblE.Text = "~ 30"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MT4"
                    lblNomeProdotto2.Text = "STRUCTURE MT4"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_2.Checked = True Then
                    lblRC1.Text = "> 20"
                    lblRC7.Text = "> 40"
                    lblRC28.Text = "> 60"
                    lblRF1.Text = "> 4"
                    lblRF7.Text = "> 5"
                    lblRF28.Text = "> 6,5"
                    lblE.Text = "~ 26"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MT4-ARS"
                    lblNomeProdotto2.Text = "STRUCTURE MT4-ARS"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_3.Checked = True Then
                    ' MT4-N: lblE "~ 28" pairs with E = 28000 written on confirm.
                    lblRC1.Text = "> 20"
                    lblRC7.Text = "> 35"
                    lblRC28.Text = "> 55"
                    lblRF1.Text = "> 3"
                    lblRF7.Text = "> 5"
                    lblRF28.Text = "> 6,5"
                    lblE.Text = "~ 28"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MT4-N"
                    lblNomeProdotto2.Text = "STRUCTURE MT4-N"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_4.Checked = True Then
                    ' MT3 is the first pnl3 product with the lower adhesion string "> 1,5", which
                    ' MT3-N below shares.
                    lblRC1.Text = "> 15"
                    lblRC7.Text = "> 25"
                    lblRC28.Text = "> 35"
                    lblRF1.Text = "> 3"
                    lblRF7.Text = "> 4"
                    lblRF28.Text = "> 5"
                    lblE.Text = "~ 22"
                    lblAdesione.Text = "> 1,5"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MT3"
                    lblNomeProdotto2.Text = "STRUCTURE MT3"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_5.Checked = True Then
                    ' MT3-N: lblE "~ 18" pairs with E = 18000 on confirm. Its lblRF1 of "> 1,5" is
                    ' the lowest one-day flexural string in pnl3.
                    lblRC1.Text = "> 10"
                    lblRC7.Text = "> 25"
                    lblRC28.Text = "> 35"
                    lblRF1.Text = "> 1,5"
                    lblRF7.Text = "> 4"
                    lblRF28.Text = "> 5"
                    lblE.Text = "~ 18"
                    lblAdesione.Text = "> 1,5"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE MT3-N"
                    lblNomeProdotto2.Text = "STRUCTURE MT3-N"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_6.Checked = True Then
                    ' PLAN MT4: lblE "~ 26" pairs with E = 26000 on confirm, the same modulus as
                    ' MT4-ARS.
                    lblRC1.Text = "> 25"
                    lblRC7.Text = "> 40"
                    lblRC28.Text = "> 50"
                    lblRF1.Text = "> 3,5"
                    lblRF7.Text = "> 5"
                    lblRF28.Text = "> 7"
                    lblE.Text = "~ 26"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE PLAN MT4"
                    lblNomeProdotto2.Text = "STRUCTURE PLAN MT4"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                ElseIf rdb3_7.Checked = True Then
                    ' PLAN MT3-P is the only pnl3 product whose fire and absorption strings differ
                    ' from the rest: fire shows " - " and absorption "< 0,5".
                    lblRC1.Text = "> 12"
                    lblRC7.Text = "> 25"
                    lblRC28.Text = "> 30"
                    lblRF1.Text = "> 3"
                    lblRF7.Text = "> 4"
                    lblRF28.Text = "> 6"
                    lblE.Text = "~ 17"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = " - "
                    lblAssorbimento.Text = "< 0,5"
                    lblNomeProdotto.Text = "STRUCTURE PLAN MT3-P"
                    lblNomeProdotto2.Text = "STRUCTURE PLAN MT3-P"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl3.Visible = False
                End If

            Else
                ' The family panel stays on screen until one of its seven radio buttons is
                ' checked.
                MsgBox("Scegliere un prodotto")
            End If
        ElseIf pnl4.Visible = True Then
            ' In pnl4, the flag comes from rdb4_2 and rdb4_3, and the branches below test the same
            ' two buttons.
            Dim fatto As Boolean = False

            If rdb4_2.Checked = True Then fatto = True
            If rdb4_3.Checked = True Then fatto = True

            If fatto = True Then
                pnlTrazioneResidua.Visible = False

                ' MT2-P carries the lowest strings in the form, for example lblRC1 "> 3" and lblE
                ' "~ 12" (E = 12000 on confirm). Its water label shows " - ".
                If rdb4_2.Checked = True Then
                    lblRC1.Text = "> 3"
                    lblRC7.Text = "> 7"
                    lblRC28.Text = "> 15"
                    lblRF1.Text = "> 1"
                    lblRF7.Text = "> 2,5"
                    lblRF28.Text = "> 4"
                    lblE.Text = "~ 12"
                    lblAdesione.Text = "> 0,8"
                    lblAcqua.Text = " - "
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,5"
                    lblNomeProdotto.Text = "STRUCTURE MT2-P"
                    lblNomeProdotto2.Text = "STRUCTURE MT2-P"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl4.Visible = False
                ElseIf rdb4_3.Checked = True Then
                    ' PLAN MT2-PB: lblE "~ 15" pairs with E = 15000 on confirm, and the fire label
                    ' shows the literal "NPD".
                    lblRC1.Text = "> 20"
                    lblRC7.Text = "> 25"
                    lblRC28.Text = "> 35"
                    lblRF1.Text = "> 2"
                    lblRF7.Text = "> 5"
                    lblRF28.Text = "> 7"
                    lblE.Text = "~ 15"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 15"
                    lblFuoco.Text = "NPD"
                    lblAssorbimento.Text = "< 0,5"
                    lblNomeProdotto.Text = "STRUCTURE PLAN MT2-PB"
                    lblNomeProdotto2.Text = "STRUCTURE PLAN MT2-PB"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl4.Visible = False
                End If

            Else
                MsgBox("Scegliere un prodotto")
            End If
        ElseIf pnl5.Visible = True Then
            Dim fatto As Boolean = False

            ' pnl5 has three products, each able to set fatto.
            If rdb5_1.Checked = True Then fatto = True
            If rdb5_2.Checked = True Then fatto = True
            If rdb5_3.Checked = True Then fatto = True


            If fatto = True Then
                pnlTrazioneResidua.Visible = False

                ' PAV MF4: lblE "~ 30" pairs with E = 30000 on confirm.
                If rdb5_1.Checked = True Then
                    lblRC1.Text = "> 35"
                    lblRC7.Text = "> 45"
                    lblRC28.Text = "> 60"
                    lblRF1.Text = "> 5"
                    lblRF7.Text = "> 6,5"
                    lblRF28.Text = "> 8"
                    lblE.Text = "~ 30"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 5"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE PAV MF4"
                    lblNomeProdotto2.Text = "STRUCTURE PAV MF4"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl5.Visible = False
                ElseIf rdb5_2.Checked = True Then
                    lblRC1.Text = "> 35"
                    lblRC7.Text = "> 50"
                    lblRC28.Text = "> 65"
                    lblRF1.Text = "> 5"
                    lblRF7.Text = "> 6,5"
                    lblRF28.Text = "> 7,5"
                    lblE.Text = "~ 30"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 5"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,1"
                    lblNomeProdotto.Text = "STRUCTURE PAV MF4-S"
                    lblNomeProdotto2.Text = "STRUCTURE PAV MF4-S"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl5.Visible = False
                ElseIf rdb5_3.Checked = True Then
                    ' PAV BF413: lblE "~ 15" pairs with E = 15000 on confirm. Its water string "<
                    ' 10" is higher than the "< 5" of the other two in this family.
                    lblRC1.Text = "> 25"
                    lblRC7.Text = "> 40"
                    lblRC28.Text = "> 50"
                    lblRF1.Text = "> 4"
                    lblRF7.Text = "> 7"
                    lblRF28.Text = "> 10"
                    lblE.Text = "~ 15"
                    lblAdesione.Text = "> 2"
                    lblAcqua.Text = "< 10"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = "< 0,2"
                    lblNomeProdotto.Text = "STRUCTURE PAV BF413"
                    lblNomeProdotto2.Text = "STRUCTURE PAV BF413"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl5.Visible = False
                End If

            Else
                MsgBox("Scegliere un prodotto")
            End If

        ElseIf pnl6.Visible = True Then
            ' pnl6 holds only the composite product.
            Dim fatto As Boolean = False

            If rdb6_1.Checked = True Then fatto = True

            If fatto = True Then
                ' Unlike every other family, pnl6 sets the residual tension panel visible, so it
                ' is on screen together with the characteristics panel for COMPOSITE M130.
                pnlTrazioneResidua.Visible = True

                If rdb6_1.Checked = True Then
                    ' Several strength labels show " - " here. lblRC28 "> 130" and lblE "~ 37" (E
                    ' = 37000 on confirm) are the highest values this form offers.
                    lblRC1.Text = "> 25"
                    lblRC7.Text = " - "
                    lblRC28.Text = "> 130"
                    lblRF1.Text = " - "
                    lblRF7.Text = " - "
                    lblRF28.Text = " - "
                    lblE.Text = "~ 37"
                    ' The adhesion string "> 2,7" is the only one above "> 2" in the form.
                    lblAdesione.Text = "> 2,7"
                    lblAcqua.Text = "< 3"
                    lblFuoco.Text = "Classe A1"
                    lblAssorbimento.Text = " - "
                    lblNomeProdotto.Text = "COMPOSITE M130"
                    lblNomeProdotto2.Text = "COMPOSITE M130"

                    pnlCaratteristicheProdotto.Visible = True
                    pnl6.Visible = False
                End If

            Else
                ' With nothing checked, the composite panel stays visible and the residual tension
                ' panel keeps its previous visibility.
                MsgBox("Scegliere un prodotto")
            End If

        ElseIf pnlCaratteristicheProdotto.Visible = True Then

            ' If the stored product's name equals the chosen one, the textboxes are refilled from
            ' the stored numbers, so values saved by an earlier confirm come back. Otherwise, the
            ' defaults for the chosen name are loaded in the Else part.
            If SezioneInterventoInput.ProdottoRipristino.Nome = lblNomeProdotto2.Text Then

                ' Each stored Double is turned into text by Replace through the current culture.
                ' The textbox keeps the result of the second line of each pair, which swaps a
                ' comma for Chr(Sep), the character whose code is held in Sep.
                txtec2.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ec2, ".", CStr(Chr(Sep)))
                txtec2.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ec2, ",", CStr(Chr(Sep)))
                txtecU.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ecU, ".", CStr(Chr(Sep)))
                txtecU.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ecU, ",", CStr(Chr(Sep)))
                ' etU is negated before display. The composite stores etU = -0.02 on confirm, so
                ' the textbox shows 0.02, the same positive form its default branch writes.
                txtetU.Text = Replace(-SezioneInterventoInput.ProdottoRipristino.etU, ".", CStr(Chr(Sep)))
                txtetU.Text = Replace(-SezioneInterventoInput.ProdottoRipristino.etU, ",", CStr(Chr(Sep)))
                txtfck.Text = Replace(SezioneInterventoInput.ProdottoRipristino.fck, ".", CStr(Chr(Sep)))
                txtfck.Text = Replace(SezioneInterventoInput.ProdottoRipristino.fck, ",", CStr(Chr(Sep)))
                txtftk.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ftk, ".", CStr(Chr(Sep)))
                txtftk.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ftk, ",", CStr(Chr(Sep)))
                ' fcd and ftd are shown as the last confirm left them: computed by Calcola_fcd and
                ' Calcola_ftd, or ftd = 0 when the composite's tension exclusion was checked.
                txtfcd.Text = Replace(SezioneInterventoInput.ProdottoRipristino.fcd, ".", CStr(Chr(Sep)))
                txtfcd.Text = Replace(SezioneInterventoInput.ProdottoRipristino.fcd, ",", CStr(Chr(Sep)))
                txtftd.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ftd, ".", CStr(Chr(Sep)))
                txtftd.Text = Replace(SezioneInterventoInput.ProdottoRipristino.ftd, ",", CStr(Chr(Sep)))


                ' Only the composite uses the strength class group. Its radio buttons and the
                ' exclusion checkbox are restored from the stored product.
                If SezioneInterventoInput.ProdottoRipristino.Nome = "COMPOSITE M130" Then
                    GrpClasseResistenzaComposite.Visible = True

                    ' fck selects the class: 70 checks Rdb1, 80 checks Rdb2 and 90 checks Rdb3,
                    ' matching what the confirm step writes for each. Any other fck leaves the
                    ' three radio buttons as they are.
                    If SezioneInterventoInput.ProdottoRipristino.fck = 70 Then Rdb1.Checked = True
                    If SezioneInterventoInput.ProdottoRipristino.fck = 80 Then Rdb2.Checked = True
                    If SezioneInterventoInput.ProdottoRipristino.fck = 90 Then Rdb3.Checked = True

                    ' Together these two lines copy EscludiTrazione onto chkEscludiTrazione, which
                    ' the confirm step reads again to decide whether ftd is zeroed.
                    If SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True Then chkEscludiTrazione.Checked = True
                    If SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = False Then chkEscludiTrazione.Checked = False

                Else
                    ' For a stored STRUCTURE product, the class group is hidden but its radio
                    ' buttons and checkbox are not reset on this path.
                    GrpClasseResistenzaComposite.Visible = False
                End If

                ' The three Utilizzo flags restore Chk1, Chk2 and Chk3. The confirm step reads
                ' these to decide whether Alfa, GammaC and GammaT come from their textboxes.
                If SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True Then
                    Chk1.Checked = True
                Else
                    Chk1.Checked = False
                End If
                If SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True Then
                    Chk2.Checked = True
                Else
                    Chk2.Checked = False
                End If
                If SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True Then
                    Chk3.Checked = True
                Else
                    Chk3.Checked = False
                End If

            Else

                ' In the default branch each product name has its own If. Because the literals are
                ' distinct, at most one of them matches lblNomeProdotto2.
                If lblNomeProdotto2.Text = "STRUCTURE BF4-B" Then
                    ' Replace receives a Double, so the number is first converted to text with the
                    ' current culture, and then any "." is swapped for Chr(Sep). The next line
                    ' writes 0.0035 for ecU the same way.
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    ' Tensile strain and tensile strength start at "0" for every STRUCTURE
                    ' product, matching the etU = 0.0 and ftk = 0.0 written on confirm.
                    txtetU.Text = "0"
                    ' This is the default fck text. The confirm step writes the same 50 from its
                    ' own constant and does not read this textbox.
                    txtfck.Text = "50"
                    txtftk.Text = "0"

                    ' The Alfa and GammaC coefficients start enabled and GammaT starts disabled
                    ' for every STRUCTURE product; only the composite enables Chk3.
                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    ' AggiornaResistenze runs after the textboxes and checkboxes are set, so it
                    ' sees the new defaults. The class radios and the exclusion checkbox are
                    ' cleared only after it returns.
                    AggiornaResistenze()

                    ' Clearing all three class radios and the exclusion checkbox removes any
                    ' composite state left from an earlier selection on this form.
                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    ' The strength class group is hidden because only COMPOSITE M130 uses it.
                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' MF4 loads exactly the same defaults as BF4-B, including fck 50.
                If lblNomeProdotto2.Text = "STRUCTURE MF4" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "50"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If
                ' MF4-N differs from MF4 here only in its fck of 45.
                If lblNomeProdotto2.Text = "STRUCTURE MF4-N" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "45"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' MT4 and MT4-ARS below load identical defaults with fck 40.
                If lblNomeProdotto2.Text = "STRUCTURE MT4" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "40"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                If lblNomeProdotto2.Text = "STRUCTURE MT4-ARS" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "40"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' MT4-N defaults to fck 35, matching the 35.0 written on confirm.
                If lblNomeProdotto2.Text = "STRUCTURE MT4-N" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "35"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If
                ' MT3 and MT3-N below both default to fck 20.
                If lblNomeProdotto2.Text = "STRUCTURE MT3" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "20"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                If lblNomeProdotto2.Text = "STRUCTURE MT3-N" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "20"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' PLAN MT4 defaults to fck 30, the same as PAV BF413 further down.
                If lblNomeProdotto2.Text = "STRUCTURE PLAN MT4" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "30"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' PLAN MT3-P and PLAN MT2-PB both default to fck 16.
                If lblNomeProdotto2.Text = "STRUCTURE PLAN MT3-P" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "16"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' MT2-P has the lowest default fck in this form, 5.
                If lblNomeProdotto2.Text = "STRUCTURE MT2-P" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "5"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                If lblNomeProdotto2.Text = "STRUCTURE PLAN MT2-PB" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "16"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' PAV MF4 defaults to fck 40, like MT4.
                If lblNomeProdotto2.Text = "STRUCTURE PAV MF4" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "40"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' PAV MF4-S defaults to fck 45, like MF4-N.
                If lblNomeProdotto2.Text = "STRUCTURE PAV MF4-S" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "45"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' PAV BF413 defaults to fck 30, matching the 30.0 written on confirm.
                If lblNomeProdotto2.Text = "STRUCTURE PAV BF413" Then
                    txtec2.Text = Replace(0.002, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.0035, ".", CStr(Chr(Sep)))
                    txtetU.Text = "0"
                    txtfck.Text = "30"
                    txtftk.Text = "0"

                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = False
                    AggiornaResistenze()

                    Rdb1.Checked = False
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    GrpClasseResistenzaComposite.Visible = False

                End If

                ' The composite defaults to the first class: fck 70 with ec2 0.00242 and ecU
                ' 0.00266, the same triple the confirm step writes when Rdb1 is checked.
                If lblNomeProdotto2.Text = "COMPOSITE M130" Then
                    txtec2.Text = Replace(0.00242, ".", CStr(Chr(Sep)))
                    txtecU.Text = Replace(0.00266, ".", CStr(Chr(Sep)))
                    ' etU and ftk get non-zero defaults only for the composite: 0.02 here (stored
                    ' as -0.02 on confirm) and 2.5.
                    txtetU.Text = Replace(0.02, ".", CStr(Chr(Sep)))
                    txtfck.Text = "70"
                    txtftk.Text = Replace(2.5, ".", CStr(Chr(Sep)))

                    ' Rdb1 is checked to agree with the fck 70 just written. The exclusion
                    ' checkbox starts unchecked, so tension is included by default.
                    Rdb1.Checked = True
                    Rdb2.Checked = False
                    Rdb3.Checked = False
                    chkEscludiTrazione.Checked = False

                    ' All three coefficients start enabled here, Chk3 included, unlike the
                    ' STRUCTURE products.
                    Chk1.Checked = True
                    Chk2.Checked = True
                    Chk3.Checked = True

                    ' Here AggiornaResistenze runs after the class radios and all checkboxes are
                    ' set, so it sees the composite's full default state.
                    AggiornaResistenze()

                    ' The class group is shown so the user can choose 70, 80 or 90 before
                    ' confirming.
                    GrpClasseResistenzaComposite.Visible = True
                End If
            End If

            ' These lines run whichever branch above was taken, even if no name matched. A click
            ' on the characteristics panel therefore always leads to the parameters panel.
            pnlCaratteristicheProdotto.Visible = False
            pnlParametriProgetto.Visible = True

            ' The same button now acts as confirmation, and its next click reaches the
            ' pnlParametriProgetto branch.
            btnAvanti.Text = "CONFERMA"
        ElseIf pnlParametriProgetto.Visible = True Then
            ' In the confirm step, each product name has its own If that writes constants into
            ' SezioneInterventoInput.ProdottoRipristino. Each block runs in the same order:
            ' defaults, hand-over to SezioneBaseInput, checkbox overrides, then the design
            ' strengths.
            If lblNomeProdotto2.Text = "STRUCTURE BF4-B" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE BF4-B"
                ' fck is a constant per product. Of the textboxes, only txtAlfaCC, txtGammaC and
                ' txtGammaT are read in this step; txtfck and the strain boxes are not.
                SezioneInterventoInput.ProdottoRipristino.fck = 50.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                ' E = 35000 corresponds to the "~ 35" shown in lblE, which is this value divided
                ' by 1000.
                SezioneInterventoInput.ProdottoRipristino.E = 35000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                ' Every product block in this step writes FC 1.0 with Utilizzo_FC False.
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                ' etU and ftk both end at 0.0 for each STRUCTURE product; only the composite gets
                ' non-zero values.
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                ' Utilizzo_GammaT starts True here even though the parameters panel leaves Chk3
                ' unchecked for this product. The Chk3 test below overwrites it, so with Chk3
                ' unchecked it ends False.
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                ' Each STRUCTURE product gets EscludiTrazione True. Only the composite starts with
                ' False and lets chkEscludiTrazione decide.
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                ' The base section's product is assigned from the intervention section's product
                ' after the catalogue defaults and before the checkbox overrides and
                ' Calcola_fcd/Calcola_ftd. Keep it in this position when adding a product block.
                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                ' With Chk1 checked, Alfa comes from txtAlfaCC and replaces the 0.85 default. When
                ' unchecked, 0.85 stays but Utilizzo_Alfa becomes False.
                If Chk1.Checked = True Then
                    ' CDbl parses with the current culture and throws an InvalidCastException on
                    ' text it cannot read. A bad entry therefore stops the handler before
                    ' Calcola_fcd runs and before the form closes.
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                ' GammaC follows the same rule: it stays 1.5 unless Chk2 is checked, in which case
                ' txtGammaC supplies the value.
                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                ' GammaT has no default in these blocks. It changes only when Chk3 is checked;
                ' otherwise it keeps whatever value the product already held.
                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                ' Calcola_fcd and Calcola_ftd run after every field above is set, so they work
                ' from the product's final state for this confirm.
                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If
            ' Product blocks are separate Ifs rather than ElseIfs. Because the names differ, one
            ' label value runs at most one block.
            If lblNomeProdotto2.Text = "STRUCTURE MF4" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4"
                SezioneInterventoInput.ProdottoRipristino.fck = 50.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                ' E = 30000 matches the "~ 30" that lblE showed for MF4.
                SezioneInterventoInput.ProdottoRipristino.E = 30000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MF4-N stores fck 45 and E 33000, the latter matching lblE "~ 33".
            If lblNomeProdotto2.Text = "STRUCTURE MF4-N" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MF4-N"
                SezioneInterventoInput.ProdottoRipristino.fck = 45.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 33000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT4 stores fck 40 and E 30000, the same pair as PAV MF4 further down.
            If lblNomeProdotto2.Text = "STRUCTURE MT4" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4"
                SezioneInterventoInput.ProdottoRipristino.fck = 40.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 30000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT4-ARS shares fck 40 with MT4 but stores E 26000 (lblE "~ 26").
            If lblNomeProdotto2.Text = "STRUCTURE MT4-ARS" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-ARS"
                SezioneInterventoInput.ProdottoRipristino.fck = 40.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 26000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True
                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT4-N stores fck 35 and E 28000, matching lblE "~ 28".
            If lblNomeProdotto2.Text = "STRUCTURE MT4-N" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT4-N"
                SezioneInterventoInput.ProdottoRipristino.fck = 35.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 28000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True
                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT3 stores fck 20 and E 22000, matching lblE "~ 22".
            If lblNomeProdotto2.Text = "STRUCTURE MT3" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3"
                SezioneInterventoInput.ProdottoRipristino.fck = 20.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 22000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT3-N shares fck 20 with MT3 but stores the lower E of 18000.
            If lblNomeProdotto2.Text = "STRUCTURE MT3-N" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT3-N"
                SezioneInterventoInput.ProdottoRipristino.fck = 20.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 18000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PLAN MT4 stores fck 30 and E 26000, matching lblE "~ 26".
            If lblNomeProdotto2.Text = "STRUCTURE PLAN MT4" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT4"
                SezioneInterventoInput.ProdottoRipristino.fck = 30.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 26000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PLAN MT3-P stores fck 16 and E 17000, matching lblE "~ 17".
            If lblNomeProdotto2.Text = "STRUCTURE PLAN MT3-P" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT3-P"
                SezioneInterventoInput.ProdottoRipristino.fck = 16.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 17000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' MT2-P stores the smallest pair in this step: fck 5 and E 12000.
            If lblNomeProdotto2.Text = "STRUCTURE MT2-P" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE MT2-P"
                SezioneInterventoInput.ProdottoRipristino.fck = 5.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 12000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PLAN MT2-PB shares fck 16 with PLAN MT3-P but stores E 15000.
            If lblNomeProdotto2.Text = "STRUCTURE PLAN MT2-PB" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PLAN MT2-PB"
                SezioneInterventoInput.ProdottoRipristino.fck = 16.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 15000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PAV MF4 stores fck 40 and E 30000, matching lblE "~ 30".
            If lblNomeProdotto2.Text = "STRUCTURE PAV MF4" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4"
                SezioneInterventoInput.ProdottoRipristino.fck = 40.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0
                SezioneInterventoInput.ProdottoRipristino.E = 30000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PAV MF4-S stores fck 45 with the same E of 30000 as PAV MF4.
            If lblNomeProdotto2.Text = "STRUCTURE PAV MF4-S" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV MF4-S"
                SezioneInterventoInput.ProdottoRipristino.fck = 45.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.E = 30000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' PAV BF413 stores fck 30 and E 15000, matching lblE "~ 15".
            If lblNomeProdotto2.Text = "STRUCTURE PAV BF413" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "STRUCTURE PAV BF413"
                SezioneInterventoInput.ProdottoRipristino.fck = 30.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0
                SezioneInterventoInput.ProdottoRipristino.E = 15000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                SezioneInterventoInput.ProdottoRipristino.ec2 = 0.002
                SezioneInterventoInput.ProdottoRipristino.ecU = 0.0035
                SezioneInterventoInput.ProdottoRipristino.etU = 0.0
                SezioneInterventoInput.ProdottoRipristino.ftk = 0.0

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True

                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()
            End If

            ' The composite is the only block that reads the class radios and the exclusion
            ' checkbox, and the only one with tensile values.
            If lblNomeProdotto2.Text = "COMPOSITE M130" Then
                SezioneInterventoInput.ProdottoRipristino.Nome = "COMPOSITE M130"

                ' Class mapping: Rdb1 gives fck 70 with ec2 0.00242 and ecU 0.00266; Rdb2 gives
                ' fck 80 with 0.00252 and 0.0026.
                If Rdb1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.fck = 70.0
                    SezioneInterventoInput.ProdottoRipristino.ec2 = 0.00242
                    SezioneInterventoInput.ProdottoRipristino.ecU = 0.00266
                ElseIf Rdb2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.fck = 80.0
                    SezioneInterventoInput.ProdottoRipristino.ec2 = 0.00252
                    SezioneInterventoInput.ProdottoRipristino.ecU = 0.0026
                Else
                    SezioneInterventoInput.ProdottoRipristino.fck = 90.0
                    SezioneInterventoInput.ProdottoRipristino.ec2 = 0.0026
                    SezioneInterventoInput.ProdottoRipristino.ecU = 0.0026
                End If
                ' E 37000 matches lblE "~ 37" and is the same for all three classes.
                SezioneInterventoInput.ProdottoRipristino.E = 37000
                SezioneInterventoInput.ProdottoRipristino.Alfa = 0.85
                SezioneInterventoInput.ProdottoRipristino.GammaC = 1.5
                SezioneInterventoInput.ProdottoRipristino.LivelloConoscenza = ""
                SezioneInterventoInput.ProdottoRipristino.FC = 1.0
                ' etU is stored negative, -0.02, and the parameters panel negates it back to 0.02
                ' for display.
                SezioneInterventoInput.ProdottoRipristino.etU = -0.02
                SezioneInterventoInput.ProdottoRipristino.ftk = 2.5

                SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                SezioneInterventoInput.ProdottoRipristino.Utilizzo_FC = False
                ' Tension is included by default here; chkEscludiTrazione can still turn it off
                ' after ftd is computed.
                SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = False

                ' This is the same hand-over point as in the other blocks, after the class values
                ' and defaults and before the overrides and calculations.
                SezioneBaseInput.ProdottoRipristino = SezioneInterventoInput.ProdottoRipristino

                If Chk1.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.Alfa = CDbl(txtAlfaCC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_Alfa = False
                End If

                If Chk2.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaC = CDbl(txtGammaC.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaC = False
                End If

                If Chk3.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.GammaT = CDbl(txtGammaT.Text)
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = True
                Else
                    SezioneInterventoInput.ProdottoRipristino.Utilizzo_GammaT = False
                End If

                SezioneInterventoInput.ProdottoRipristino.Calcola_fcd()
                SezioneInterventoInput.ProdottoRipristino.Calcola_ftd()

                ' This runs after Calcola_ftd, so the zero it writes is the final ftd for this
                ' confirm. EscludiTrazione then restores the checkbox when the parameters panel is
                ' reopened for this product.
                If chkEscludiTrazione.Checked = True Then
                    SezioneInterventoInput.ProdottoRipristino.ftd = 0
                    SezioneInterventoInput.ProdottoRipristino.EscludiTrazione = True
                End If
            End If
            ' Reached for any label value, matched or not. AttivaMenuStepIniziale is called before
            ' the form closes.
            AttivaMenuStepIniziale()
            Me.Close()
        End If
    End Sub

End Class
