''' <summary>
''' Opens a product web page in an embedded browser, choosing the address from two shared flags and
''' from the product name shown on another form. The Load handler checks the site flag first, then
''' the brochure flag, and only when both are False looks at the product label of
''' frmTecnologieRipristino. The FormClosing handler clears both flags, so the caller must set the
''' flag it wants before each opening of this form; otherwise the form falls through to the product
''' lookup. Navigation errors are reported with a message box, and in the product branch the form
''' then closes.
''' </summary>
Public Class frmWebBrowser


    ''' <summary>
    ''' Runs once when the form loads and starts at most one navigation. The nesting fixes the
    ''' precedence: if both flags are True the home page wins and the brochure flag is ignored. When
    ''' no branch matches, no address is loaded and the form still opens with an empty browser.
    ''' </summary>
    Private Sub frmWebBrowser_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' RichiestaSito is not declared in this class; it is read here and reset in FormClosing,
        ' so its value is whatever the calling code set before showing the form.
        If RichiestaSito = True Then
            Try
                ' Navigate starts the page load and returns, so this Catch only sees errors raised
                ' while starting it; a page that later fails to load does not reach it.
                WebBrowser1.Navigate("https://www.maltetecniche.example")
            Catch ex As Exception
                ' Unlike the product branch, a failure here only shows the message and leaves the
                ' form open with nothing loaded.
                MsgBox("Collegamento non disponibile." & _
                       "Visita il sito www.maltetecniche.example oppure contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
            End Try
        Else
            ' Reached only when RichiestaSito is False; a True value here opens the documentation
            ' page instead of the home page.
            If RichiestaBrochure = True Then
                Try
                    WebBrowser1.Navigate("https://www.maltetecniche.example/documentazione/")
                Catch ex As Exception
                    MsgBox("Collegamento non disponibile." & _
                       "Visita il sito www.maltetecniche.example oppure contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                End Try
            Else
                ' From here on, the product name decides the page. The label is read through the
                ' form's default instance, so the name displayed there when this form loads is the
                ' one used. The test uses =, so the text must equal a listed name exactly, spaces
                ' and hyphens included: "STRUCTURE MT4" matches only its own block, not the
                ' "STRUCTURE MT4-N" block, because the whole string is compared.
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE BF4-B" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/betoncini/structure-bf4-b/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        ' Closing here also raises FormClosing, which clears both flags; the user
                        ' must reopen the form to try again.
                        Me.Close()
                    End Try
                End If
                ' Each product test is a separate If rather than an ElseIf, so every test still
                ' runs after a match; since the label holds a single text, at most one of them
                ' navigates.
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MF4" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-fluide/structure-mf4/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MF4-N" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-fluide/structure-mf4-n/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT4" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-tixotropiche/structure-mt4/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT4-N" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-tixotropiche/structure-mt4-n/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT4-ARS" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-tixotropiche/structure-mt4-ars/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT3" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-tixotropiche/structure-mt3/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT3-N" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-tixotropiche/structure-mt3-n/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PLAN MT4" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-rasanti-strutturali/structure-plan-mt4/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PLAN MT3-P" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-rasanti-strutturali/structure-plan-mt3-p/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE MT2-P" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-non-strutturali-tixotropiche-2/structure-mt2-p/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PLAN MT2-PB" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-rasanti-non-strutturali/structure-plan-mt2-pb/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PAV MF4" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-fluide-per-pavimenti/structure-pav-mf4/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PAV MF4-S" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-fluide-per-pavimenti/structure-pav-mf4-s/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                ' The label text "STRUCTURE PAV BF413" and the last segment of its address
                ' (structure-pav-bf-413) differ by a hyphen, so addresses cannot be built from the
                ' names; each product needs its own literal URL.
                If frmTecnologieRipristino.lblNomeProdotto.Text = "STRUCTURE PAV BF413" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-strutturali-fluide-per-pavimenti/structure-pav-bf-413/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If
                ' Last of the product tests; a name not listed in any of these blocks leaves the
                ' browser blank without any message. To add a product, add another block with its
                ' exact label text and its address.
                If frmTecnologieRipristino.lblNomeProdotto.Text = "COMPOSITE M130" Then
                    Try
                        WebBrowser1.Navigate("https://www.maltetecniche.example/prodotti/malte-tecniche-per-ripristini-e-consolidamenti/malte-composite-ad-elevata-duttilita/composite-m130/")
                    Catch ex As Exception
                        MsgBox("Risorsa attualmente non disponibile.Contatta il nostro Servizio Tecnico-Commerciale", vbInformation, "Malte Tecniche S.p.A.")
                        Me.Close()
                    End Try
                End If

            End If

        End If


    End Sub


    ''' <summary>
    ''' Runs on every close, including the closes triggered from the Catch blocks in Load, so the
    ''' next opening starts from cleared flags.
    ''' </summary>
    Private Sub frmWebBrowser_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Setting both flags to False makes the product lookup the default branch for the next
        ' load; a caller that wants the home or documentation page must set its flag again each
        ' time.
        RichiestaSito = False
        RichiestaBrochure = False
    End Sub
End Class
