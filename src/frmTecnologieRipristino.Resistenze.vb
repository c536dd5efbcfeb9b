' Recomputes the design strengths and concrete strain limits on this form whenever a
' strength-class radio button or a factor checkbox changes, and opens the web browser form from
' three buttons once a network interface is up. Each change handler calls AggiornaResistenze,
' which reads its inputs from the text boxes and writes its results back to them. For the
' COMPOSITE M130 product, CalcolaFcd also writes fck into txtfck, so later steps that read txtfck
' depend on it having run first. Values are shown as text with their decimal separator replaced by
' Chr(Sep).
Partial Public Class frmTecnologieRipristino
    Inherits System.Windows.Forms.Form

    Private Sub Rdb1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rdb1.CheckedChanged
        AggiornaResistenze()
    End Sub
    Private Sub Rdb2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rdb2.CheckedChanged
        AggiornaResistenze()
    End Sub
    Private Sub Rdb3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rdb3.CheckedChanged
        AggiornaResistenze()
    End Sub
    ''' <summary>
    ''' For COMPOSITE M130, fck comes from the checked class (70, 80 or 90); for other products it
    ''' is parsed from txtfck. If none of the three classes is checked, the result stays 0. It is
    ''' then multiplied by alpha and divided by gamma when those boxes are checked: class 80 with
    ''' 0.85 and 1.5 gives 80 × 0.85 / 1.5 = 45.33.
    ''' </summary>
    Private Function CalcolaFcd() As Single
        Dim sngFcd As Single
        If lblNomeProdotto.Text = "COMPOSITE M130" Then
            If Rdb1.Checked Then
                txtfck.Text = "70"
                sngFcd = 70
            End If
            If Rdb2.Checked Then
                txtfck.Text = "80"
                sngFcd = 80
            End If
            If Rdb3.Checked Then
                txtfck.Text = "90"
                sngFcd = 90
            End If
            If Chk1.Checked Then sngFcd *= CSng(txtAlfaCC.Text)
            If Chk2.Checked Then sngFcd /= CSng(txtGammaC.Text)
        Else
            sngFcd = CSng(txtfck.Text)
            If Chk1.Checked Then sngFcd *= CSng(txtAlfaCC.Text)
            If Chk2.Checked Then sngFcd /= CSng(txtGammaC.Text)
        End If
        Return Math.Round(sngFcd, 2)
    End Function

    Private Function CalcolaFtd() As Single
        Dim sngFtd As Single = CSng(txtftk.Text)
        If Chk3.Checked Then sngFtd /= CSng(txtGammaT.Text)
        ' This test comes after the gamma division, so excluded tension always gives 0, whatever
        ' the factors are.
        If GrpClasseResistenzaComposite.Enabled And chkEscludiTrazione.Checked Then sngFtd = 0
        Return Math.Round(sngFtd, 2)
    End Function

    Private Sub AggiornaResistenze()
        ' CalcolaFcd runs here before txtfck is parsed below, so for the composite the strain
        ' limits use the class just selected.
        txtfcd.Text = Replace(CalcolaFcd, ".", Chr(Sep))
        txtfcd.Text = Replace(CalcolaFcd, ",", Chr(Sep))
        txtftd.Text = Replace(CalcolaFtd, ".", Chr(Sep))
        txtftd.Text = Replace(CalcolaFtd, ",", Chr(Sep))
        ' Up to fck 50 the strains are fixed; above it they grow with fck.
        If CSng(txtfck.Text) <= 50 Then
            txtec2.Text = Replace(0.002, ".", Chr(Sep))
            txtecU.Text = Replace(0.0035, ".", Chr(Sep))
        Else
            ' Calcolo della deformazione ultima del calcestruzzo e del suo parametro Ec2 
            Dim sngec2 As Single = (0.2 + 0.0085 * (CSng(txtfck.Text) - 50) ^ 0.53) / 100
            ' Between 50 and 90 the base (fck − 90)/100 is negative, but the fourth power keeps
            ' the term positive. For fck 70, (−0.2)^4 = 0.0016, giving (0.26 + 0.0056)/100 =
            ' 0.002656. At fck 90 both strains are 0.0026.
            Dim sngecU As Single = (0.26 + 3.5 * ((CSng(txtfck.Text) - 90) / 100) ^ 4) / 100
            txtec2.Text = Replace(Math.Round(sngec2, 5), ".", Chr(Sep))
            txtec2.Text = Replace(Math.Round(sngec2, 5), ",", Chr(Sep))
            txtecU.Text = Replace(Math.Round(sngecU, 5), ".", Chr(Sep))
            txtecU.Text = Replace(Math.Round(sngecU, 5), ",", Chr(Sep))
        End If
    End Sub

    Private Sub Chk1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk1.CheckedChanged
        AggiornaResistenze()
    End Sub

    Private Sub Chk2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk2.CheckedChanged
        AggiornaResistenze()
    End Sub

    Private Sub Chk3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk3.CheckedChanged
        AggiornaResistenze()
    End Sub

    Private Sub chkEscludiTrazione_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkEscludiTrazione.CheckedChanged
        AggiornaResistenze()
    End Sub

    Private Sub btnSchedaTecnica_Click(sender As System.Object, e As System.EventArgs) Handles btnSchedaTecnica.Click
        ' The check only tests whether some network interface is up, not whether the site can be
        ' reached.
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
            ' Sets RichiestaBrochure to False before the browser form opens as a modal dialog.
            RichiestaBrochure = False
            frmWebBrowser.ShowDialog()
        Else
            MsgBox("Risorsa non disponibile. Verificare la connessione Internet", vbInformation, "STRUCTURE.4R")
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
            ' Sets RichiestaSito rather than RichiestaBrochure before the browser form opens.
            RichiestaSito = True
            frmWebBrowser.ShowDialog()
        Else
            MsgBox("Risorsa non disponibile. Verificare la connessione Internet", vbInformation, "STRUCTURE.4R")
        End If
    End Sub
    Private Sub btnBrochure_Click(sender As System.Object, e As System.EventArgs) Handles btnBrochure.Click
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() Then
            ' Sets RichiestaBrochure to True before the browser form opens.
            RichiestaBrochure = True
            frmWebBrowser.ShowDialog()
        Else
            MsgBox("Risorsa non disponibile. Verificare la connessione Internet", vbInformation, "STRUCTURE.4R")
        End If
    End Sub
End Class
