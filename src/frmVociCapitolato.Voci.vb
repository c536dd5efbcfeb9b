Partial Public Class frmVociCapitolato
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load fires once before the form is first shown, so initial setup belongs here.
    ''' </summary>
    Private Sub frmVociCapitolato_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' After this call every panel is hidden, so the first click on any category button takes
        ' the Not Visible branch of its handler and opens that category. The listed boxes start
        ' unchecked whatever the designer set, so none of them is ticked when the user first sees
        ' the form.
        InizializzaForm()
    End Sub

    ''' <summary>
    ''' Saving is handed to SalvaWord with whatever boxes are checked at that moment.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' SalvaWord gathers ticked boxes from all eleven panels, hidden ones included, so ticks
        ' left in a collapsed category are written too. It reads only boxes that sit directly in a
        ' panel's Controls collection, so a box inside a nested container would be skipped. Ticks
        ' stay in place after saving, so a second click with no changes writes the same items
        ' again.
        Call SalvaWord()

    End Sub
    ''' <summary>
    ''' Returns the form to having no category open and no item chosen. Setting Checked to False
    ''' raises CheckedChanged only for boxes that were checked before. Button colours are not
    ''' assigned here, only panel visibility and check states.
    ''' </summary>
    Private Sub InizializzaForm()
        ' These are the eleven panels that SalvaWord lists and that every Else branch below hides.
        ' After this block the panels are in the same collapsed state that a second click on an
        ' open category produces.
        pnlPreparazioneSupporto.Visible = False
        pnlArmatureEsistenti.Visible = False
        pnlArmatureIntegrative.Visible = False
        pnlCasseratura.Visible = False
        pnlBetoncini.Visible = False
        pnlApplicazioniTixotropiche.Visible = False
        pnlApplicazioniFluide.Visible = False
        pnlHPFRC.Visible = False
        pnlPavimentazioni.Visible = False
        pnlRivestimenti.Visible = False
        pnlStagionatura.Visible = False
        ' Each box is cleared by name, so a box added to any panel also needs a line here.
        ' Otherwise it keeps its designer Checked value when the form opens, and it can be written
        ' to the document without the user ticking it.
        chkSUP_01.Checked = False
        chkSUP_02.Checked = False
        chkSUP_03.Checked = False
        chkSUP_04.Checked = False
        chkSUP_05.Checked = False
        ' The two-digit suffixes matter beyond this list. SalvaWord orders each panel's ticked
        ' boxes by Name before writing them, so the numbering decides the order of the items under
        ' each heading.
        chkARM_ES_01.Checked = False
        chkARM_ES_02.Checked = False
        chkARM_ES_03.Checked = False
        chkARM_IN_01.Checked = False
        chkARM_IN_02.Checked = False
        chkARM_IN_03.Checked = False
        chkARM_IN_04.Checked = False
        chkARM_IN_05.Checked = False
        chkCASS_01.Checked = False
        chkCASS_02.Checked = False
        chkCASS_03.Checked = False
        chkCASS_04.Checked = False
        chkCASS_05.Checked = False
        ' For a panel with one ticked box, SalvaWord writes the paired button's text as a bold
        ' size 12 heading and the box's text as a single size 11 item beneath it.
        chkBET_01.Checked = False
        chkTIXO_01.Checked = False
        chkTIXO_02.Checked = False
        chkTIXO_03.Checked = False
        chkTIXO_04.Checked = False
        chkTIXO_05.Checked = False
        chkTIXO_06.Checked = False
        chkTIXO_07.Checked = False
        chkFLUI_01.Checked = False
        chkFLUI_02.Checked = False
        chkHPFRC_01.Checked = False
        ' Example of the name ordering: chkPAV_09 sorts before chkPAV_10 because the padded digits
        ' compare character by character, and '0' comes before '1'. A name written as chkPAV_9
        ' would sort after chkPAV_10, since '1' comes before '9', and its item would move down in
        ' the document.
        chkPAV_01.Checked = False
        chkPAV_02.Checked = False
        chkPAV_03.Checked = False
        chkPAV_04.Checked = False
        chkPAV_06.Checked = False
        chkPAV_07.Checked = False
        chkPAV_08.Checked = False
        chkPAV_09.Checked = False
        chkPAV_10.Checked = False
        chkRIV_01.Checked = False
        chkRIV_02.Checked = False
        chkRIV_03.Checked = False
        chkRIV_04.Checked = False
        chkRIV_05.Checked = False
        chkRIV_06.Checked = False
        ' Stagionatura is last in SalvaWord's arrays, so its items are written just before the
        ' closing paragraph built from Label1 and Label2.
        chkSTA_01.Checked = False
        chkSTA_02.Checked = False
    End Sub
    ''' <summary>
    ''' First click shows only this category's panel and paints its button red. A second click while
    ''' the panel is shown collapses everything. The other ten handlers have exactly this shape,
    ''' differing only in which button and panel they treat as their own, so any change here must be
    ''' repeated in all of them.
    ''' </summary>
    Private Sub btnPreparazioneSupporto_Click(sender As Object, e As EventArgs) Handles btnPreparazioneSupporto.Click
        ' Visible reads False whenever the panel or any of its parents is hidden. The toggle
        ' therefore follows what is actually on screen, not the last value assigned.
        If Not pnlPreparazioneSupporto.Visible Then
            ' Every other button is set to black so only one is red. The Else branch of every
            ' handler relies on this, because it resets only its own button's colour.
            btnPreparazioneSupporto.ForeColor = Color.Red
            ' The Red line above and these ten Black lines cover all eleven category buttons.
            ' Adding a category takes one more Black line in every handler and one more Visible
            ' line in both branches of every handler. It also needs a new handler of this shape
            ' and a matching entry at the same index in both arrays in SalvaWord, which pairs
            ' buttons and panels by position.
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            ' Hiding a panel does not change the Checked state of the boxes inside it. Choices
            ' made in one category survive switching to another and are still present when saving.
            pnlPreparazioneSupporto.Visible = True
            ' After this branch exactly one panel is visible, and its button is the only red one.
            ' This category heads both arrays in SalvaWord, so its ticked items are written first.
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' Only this button needs turning black, since by the Then branches it is the sole red
            ' one while its panel is shown. All panels are hidden, not just this one, so the
            ' collapse always leaves none visible.
            btnPreparazioneSupporto.ForeColor = Color.Black
            ' Example from the open state: another click here finds Visible True and lands in this
            ' branch, leaving no panel shown and no button red. A click on btnBetoncini instead
            ' runs that handler's Then branch, which turns this button black and hides this panel,
            ' so the switch needs nothing from this handler.
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as btnPreparazioneSupporto_Click, with pnlArmatureEsistenti as the owned panel.
    ''' </summary>
    Private Sub btnArmatureEsistenti_Click(sender As Object, e As EventArgs) Handles btnArmatureEsistenti.Click
        ' The test looks only at this category's own panel. If a different panel is open, the Then
        ' branch closes it, so clicking another category switches between them rather than
        ' collapsing everything.
        If Not pnlArmatureEsistenti.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            ' btnArmatureEsistenti is the second entry of SalvaWord's button array. When any box
            ' in its panel is ticked, its text heads the second group of items in the document.
            btnArmatureEsistenti.ForeColor = Color.Red
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            ' The only panel set visible in this branch. Every other assignment here hides one.
            pnlArmatureEsistenti.Visible = True
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' This branch runs only while pnlArmatureEsistenti is showing. The Then branches keep
            ' its button the only red one in that state, so after this line all eleven buttons are
            ' black.
            btnArmatureEsistenti.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same toggle, with pnlArmatureIntegrative as the owned panel.
    ''' </summary>
    Private Sub btnArmatureIntegrative_Click(sender As Object, e As EventArgs) Handles btnArmatureIntegrative.Click
        ' The heading written for this group is btnArmatureIntegrative.Text, and each item is a
        ' checkbox's Text. Renaming a caption in the designer therefore changes the saved document
        ' without any edit to SalvaWord.
        If Not pnlArmatureIntegrative.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Red
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            ' This category is third in SalvaWord's arrays, so its group is written directly after
            ' the group from pnlArmatureEsistenti when both have ticked items.
            pnlArmatureIntegrative.Visible = True
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' Turning only this button black is enough here. Every panel is hidden regardless of
            ' which one was open.
            btnArmatureIntegrative.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' btnCasserature drives pnlCasseratura. The two names differ in their last letter, so search
    ''' for both when editing this category.
    ''' </summary>
    Private Sub btnCasserature_Click(sender As Object, e As EventArgs) Handles btnCasserature.Click
        ' SalvaWord pairs btnCasserature with pnlCasseratura at the fourth index of its arrays,
        ' the same pairing this handler uses, so this button's text heads the items ticked in this
        ' panel.
        If Not pnlCasseratura.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Red
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            ' The owned panel for btnCasserature is pnlCasseratura.
            pnlCasseratura.Visible = True
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' Two clicks in a row on btnCasserature leave the panels as InizializzaForm does, with
            ' no category open.
            btnCasserature.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlBetoncini as the owned panel.
    ''' </summary>
    Private Sub btnBetoncini_Click(sender As Object, e As EventArgs) Handles btnBetoncini.Click
        ' Trace from the state after loading: the first click finds pnlBetoncini hidden, so this
        ' branch paints btnBetoncini red and shows only its panel. A second click finds the panel
        ' visible, and the Else branch turns the button black and hides all panels, back to where
        ' it began.
        If Not pnlBetoncini.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Red
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            ' This category is fifth in SalvaWord's arrays, so its group is written after the
            ' Casserature group and before the group for btnApplicazioniTixotropiche.
            pnlBetoncini.Visible = True
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' Only after this line is no button red, since the Then branches left btnBetoncini as
            ' the single red one.
            btnBetoncini.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same toggle, with pnlApplicazioniTixotropiche as the owned panel.
    ''' </summary>
    Private Sub btnApplicazioniTixotropiche_Click(sender As Object, e As EventArgs) Handles btnApplicazioniTixotropiche.Click
        ' A click here while pnlHPFRC or any other panel is open takes this branch, because only
        ' pnlApplicazioniTixotropiche is tested. The branch then hides the previously open panel
        ' along with the rest.
        If Not pnlApplicazioniTixotropiche.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Red
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            ' This category is sixth in SalvaWord's arrays, so its ticked items are written right
            ' after those of the Betoncini group.
            pnlApplicazioniTixotropiche.Visible = True
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' This branch is reached only with this panel showing. After it all panels are hidden,
            ' and, given the Then branches, every button is black.
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlApplicazioniFluide as the owned panel.
    ''' </summary>
    Private Sub btnApplicazioniFluide_Click(sender As Object, e As EventArgs) Handles btnApplicazioniFluide.Click
        ' This category is seventh in SalvaWord's arrays, directly before HPFRC there. In the
        ' colour list below, however, btnPavimentazioni follows this button and btnHPFRC comes
        ' last.
        If Not pnlApplicazioniFluide.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Red
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            ' Each branch sets the same eleven panels that InizializzaForm hides, so after any
            ' click at most one panel is visible.
            pnlApplicazioniFluide.Visible = True
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            btnApplicazioniFluide.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlPavimentazioni as the owned panel.
    ''' </summary>
    Private Sub btnPavimentazioni_Click(sender As Object, e As EventArgs) Handles btnPavimentazioni.Click
        ' The visibility list here hides pnlHPFRC just before pnlPavimentazioni is set. This
        ' follows the panel order SalvaWord uses, where Pavimentazioni is ninth.
        If Not pnlPavimentazioni.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Red
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = True
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' Only this button is reset. Another button could stay red only if it had been red
            ' while this panel showed, and no Then branch leaves that state.
            btnPavimentazioni.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlRivestimenti as the owned panel.
    ''' </summary>
    Private Sub btnRivestimenti_Click(sender As Object, e As EventArgs) Handles btnRivestimenti.Click
        ' This category is tenth in SalvaWord's arrays, so its group is written after the
        ' Pavimentazioni group and before the Stagionatura group.
        If Not pnlRivestimenti.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Red
            btnStagionatura.ForeColor = Color.Black
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            ' Example switching from Pavimentazioni: that panel is visible and this one is not, so
            ' this branch runs. It paints btnPavimentazioni black, hides pnlPavimentazioni and
            ' shows only this panel.
            pnlRivestimenti.Visible = True
            pnlStagionatura.Visible = False
        Else
            btnRivestimenti.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlStagionatura as the owned panel.
    ''' </summary>
    Private Sub btnStagionatura_Click(sender As Object, e As EventArgs) Handles btnStagionatura.Click
        ' Its panel is the last Visible line in every handler here, which matches its last place
        ' among SalvaWord's panels.
        If Not pnlStagionatura.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Red
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = True
        Else
            btnStagionatura.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle, with pnlHPFRC as the owned panel. Its button comes last in the colour list,
    ''' while its panel sits between Fluide and Pavimentazioni in the visibility list. All
    ''' assignments run before the form repaints, so this order does not change the result.
    ''' </summary>
    Private Sub btnHPFRC_Click(sender As Object, e As EventArgs) Handles btnHPFRC.Click
        ' The test and both branches name pnlHPFRC, which SalvaWord puts eighth in its arrays,
        ' between the Fluide and Pavimentazioni groups. That is the same place it holds in this
        ' handler's visibility list.
        If Not pnlHPFRC.Visible Then
            btnPreparazioneSupporto.ForeColor = Color.Black
            btnArmatureEsistenti.ForeColor = Color.Black
            btnArmatureIntegrative.ForeColor = Color.Black
            btnCasserature.ForeColor = Color.Black
            btnBetoncini.ForeColor = Color.Black
            btnApplicazioniTixotropiche.ForeColor = Color.Black
            btnApplicazioniFluide.ForeColor = Color.Black
            btnPavimentazioni.ForeColor = Color.Black
            btnRivestimenti.ForeColor = Color.Black
            btnStagionatura.ForeColor = Color.Black
            ' btnHPFRC turns red only here, and every other handler's Then branch paints it black,
            ' so it does not stay red once another category is chosen.
            btnHPFRC.ForeColor = Color.Red
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            ' Showing this panel before hiding the three after it is harmless for the same reason.
            ' The final state is one visible panel either way.
            pnlHPFRC.Visible = True
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        Else
            ' From the open HPFRC state, this line and the hides below return the form to no
            ' visible panel and, by the Then branches, no red button.
            btnHPFRC.ForeColor = Color.Black
            pnlPreparazioneSupporto.Visible = False
            pnlArmatureEsistenti.Visible = False
            pnlArmatureIntegrative.Visible = False
            pnlCasseratura.Visible = False
            pnlBetoncini.Visible = False
            pnlApplicazioniTixotropiche.Visible = False
            pnlApplicazioniFluide.Visible = False
            pnlHPFRC.Visible = False
            pnlPavimentazioni.Visible = False
            pnlRivestimenti.Visible = False
            pnlStagionatura.Visible = False
        End If
    End Sub

End Class
