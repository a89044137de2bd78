' Opens one record's detail page on the Portale dell'Automobilista inside the embedded WEBVIS
' browser, steering the browser step by step and polling its DOM after each navigation.
' STAMPAPORTALE shows the waiting box, loads a local start page and, except for the PATENTE
' action, probes whether a portal session is active; if not, it calls connettiti. It then builds
' the detail URL from the calling form's action and the protocol, and passes it to posizionati.
' posizionati waits for the page and records what it found as a state code in cosa, then either
' trims the page to its detail block and shows it, or reports the problem and calls resetta. Every
' wait is a busy loop on blnbusy that pumps Application.DoEvents, and arresta, set by resetta,
' makes each step give up at its next check.
Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents WEBVIS As System.Windows.Forms.WebBrowser
    Friend WithEvents attesa2 As System.Windows.Forms.GroupBox
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents groupWebbrowser As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Text shown in the msgeca dialog when the page holds an error or a message, or when the
    ''' portal reports it is unavailable.
    ''' </summary>
    Private messag As String
    ''' <summary>
    ''' Late-bound reference to the calling form; its azione.text ("PATENTE", "PATENTECQC" or
    ''' "ESAME") decides whether the session probe runs and which detail URL is built.
    ''' </summary>
    Private formchiamante As Object
    ''' <summary>
    ''' Cancel flag, set only by resetta; every loop and step here checks it and leaves the Sub as
    ''' soon as it is True.
    ''' </summary>
    Private arresta As Boolean
    ''' <summary>
    ''' Page state code shared between the steps: "", "aule", "errore", "OK", "logout", "login",
    ''' "nonesiste" or "messaggio".
    ''' </summary>
    Private cosa As String
    ''' <summary>
    ''' Set True before each Navigate; every wait loop spins on it with Application.DoEvents until
    ''' it is cleared, and resetta clears it.
    ''' </summary>
    Private blnbusy As Boolean

    ''' <summary>
    ''' Scan cursors shared by all the methods, reloaded from WEBVIS.Document on each pass.
    ''' </summary>
    Private htmlDoc As HtmlDocument
    Private htmlEle As HtmlElement

    Private TROVX1 As Boolean
    Private FATTO As Boolean

    Private Sub STAMPAPORTALE(sProtocol As String)
        ' Any failing DOM access, late-bound call or Substring just moves on to the next statement
        ' instead of stopping the procedure.
        On Error Resume Next

        Dim linkfinale As String = ""
        FATTO = False

        arresta = False


        attesa2.BringToFront()
        msgattesa.Text = "Inzio Procedura di Connessione"
        attesa2.Visible = True
        base.Enabled = False


        blnbusy = True
        WEBVIS.Navigate(posizione2 + "\" + "inizio.html")
        Do While blnbusy
            If arresta = True Then
                Exit Sub
            End If
            Application.DoEvents()
        Loop


        'vediamo se siamo loggati
        If formchiamante.azione.text <> "PATENTE" Then
            ' Loads the RichiestaPatenti area and polls it while it loads, to tell a login form
            ' (not logged in) from the booking menu (logged in).
            msgattesa.Text = "Verifica Presenza Connessione Attiva"
            blnbusy = True
            cosa = ""
            WEBVIS.Navigate(My.Settings.urlministero & "RichiestaPatenti")

            ' The loop ends when the login form is seen (cosa ""), when the menu element is seen
            ' (cosa "aule"), or when blnbusy is cleared; the unavailable notice only leaves the
            ' For, so a later pass can still overwrite "errore".
            Do While blnbusy = True
                If arresta = True Then
                    Exit Sub
                End If
                Application.DoEvents()
                If arresta = True Then
                    Exit Sub
                End If

                htmlDoc = WEBVIS.Document
                For Each htmlEle In htmlDoc.All
                    If arresta = True Then
                        Exit Sub
                    End If
                    ' The lookup does not depend on htmlEle, so a login form present in the page
                    ' ends the scan at the first element.
                    Dim ricerca As HtmlElement = htmlDoc.GetElementById("login")
                    If Not IsNothing(ricerca) Then
                        If InStr(ricerca.InnerHtml, "login-form") Then
                            cosa = ""
                            Exit Do
                        End If
                    End If
                    'pagina con autenticazione recuperata
                    If htmlEle.Id = "label.menu.cqc.pat.ita.pren" Then
                        cosa = "aule"
                        Exit Do
                    End If

                    If InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                        messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                        cosa = "errore" 'errore rilevante dal portale
                        Exit For
                    End If

                Next
                If arresta = True Then
                    Exit Sub
                End If
            Loop

            ' If loading ended before the menu turned up in a scan, the finished page gets one
            ' last scan for it.
            If cosa = "" Then
                htmlDoc = WEBVIS.Document
                For Each htmlEle In htmlDoc.All
                    If arresta = True Then
                        Exit Sub
                    End If
                    'pagina con autenticazione recuperata
                    If htmlEle.Id = "label.menu.cqc.pat.ita.pren" Then
                        cosa = "aule"
                        Exit For
                    End If
                Next
            End If
            If arresta = True Then
                Exit Sub
            End If

            If cosa = "errore" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                base.Enabled = True
                attesa2.Visible = False
                Exit Sub

            End If
        End If

        'se non siamo loggati
        If cosa <> "aule" Then
            ' connettiti returning "logout" gets exactly one retry; only "loggato" goes on to the
            ' detail page, and any other result, "no login" included, ends the procedure here.
            Dim oRet As String = ""
            arresta = False
            oRet = connettiti()
            If oRet = "logout" Then

                If arresta = True Then
                    Exit Sub
                End If
                If arresta = True Then
                    Exit Sub
                End If

                oRet = connettiti()
                If arresta = True Then
                    Exit Sub
                End If
            End If
            If arresta = True Then
                Exit Sub
            End If
            If oRet = "no login" Then
                If arresta = True Then
                    Exit Sub
                Else
                    Exit Sub
                End If
            End If
            If arresta = True Then
                Exit Sub
            End If
            If oRet = "loggato" Then
                If arresta = True Then
                    Exit Sub
                End If
                cosa = ""

            Else
                Exit Sub

            End If

            If arresta = True Then
                Exit Sub
            End If

            'andare alla pagina di decodifica
        End If

        ' Each action builds its own query string; if the action matches none of the three, the
        ' link stays empty.
        linkfinale = ""
        If formchiamante.azione.text = "PATENTECQC" Then
            linkfinale = My.Settings.urlministero & "RichiestaPatenti/prenotazioneCqc/SelectAgenziaPatItaCqc_viewElementPatItaCqcAg.action?prenotazionePatenteCqcView.prenotazioneCartaQualificazioneConducenteEPFrom.selectRowIdWithStato="
            ' The protocol is split as chars 5–10, 3–4 and 1–2, so "AB12345678" becomes
            ' "345678|12|AB"; it needs at least ten characters.
            linkfinale = linkfinale + sProtocol.ToString.Substring(4, 6) + "|" + sProtocol.ToString.Substring(2, 2) + "|" + sProtocol.ToString.Substring(0, 2)
        End If
        If formchiamante.azione.text = "PATENTE" Then
            linkfinale = My.Settings.urlministero & "RichiestaPatenti/prenotazionePatente/Read_initAction.action?action:Read_paging=Ricerca&prenotazionePatenteView.prenotazionePatenteFrom.marcaOperativa="
            linkfinale = linkfinale + sProtocol
        End If
        If formchiamante.azione.text = "ESAME" Then
            linkfinale = My.Settings.urlministero & "RichiestaPatenti/richiestaEsame/Read_paging.action?richiestaPerEsameView.richiestaFrom.idAutAg="
            ' The ESAME link takes the agency code from the selected codautos item and the office
            ' prefix from prefprot on iscrEsame, with the protocol as marcaOperativa.
            linkfinale = linkfinale & iscrEsame.codautos.SelectedItem & "&richiestaPerEsameView.richiestaFrom.theUfficioMctcOperativo.codiceUffOperativo="
            linkfinale = linkfinale + iscrEsame.prefprot.Text + "&richiestaPerEsameView.richiestaFrom.marcaOperativa=" + sProtocol
        End If

        posizionati(linkfinale)
        ' Runs after posizionati whatever its outcome, so the waiting box is hidden in every case.
        attesa2.Visible = False


    End Sub


    ''' <summary>
    ''' Setting arresta makes every running loop and step stop at its next check, and clearing
    ''' blnbusy ends a pending wait; DoEvents lets the form repaint before the waiting box is
    ''' hidden.
    ''' </summary>
    Private Sub resetta()
        arresta = True
        blnbusy = False
        base.Enabled = True
        Application.DoEvents()
        attesa2.Visible = False
    End Sub

    ''' <summary>
    ''' Logs out of the portal, waits for the page, and calls resetta if the login-user element
    ''' shows no user name; this wait loop does not check arresta.
    ''' </summary>
    Private Sub scollega()
        On Error Resume Next
        blnbusy = True
        WEBVIS.Navigate(My.Settings.urlministero & "c/portal/logout")

        Do While blnbusy = True
            Application.DoEvents()
        Loop

        htmlDoc = WEBVIS.Document
        For Each htmlEle In htmlDoc.All
            If htmlEle.Id = "login-user" Then
                If Trim(htmlEle.OuterText) = "" Then
                    resetta()
                    Exit For
                End If
            End If

        Next

    End Sub

    Private Sub posizionati(sLinkfinale As String)

        On Error Resume Next

        ' Index where the next polling pass resumes, so elements already checked are mostly
        ' skipped.
        Dim xStartIndex As Integer = 0

        blnbusy = True

        If arresta = True Then
            Exit Sub
        End If

        msgattesa.Text = "Tentativo Visualizzazione Dettaglio in corso ..."

        WEBVIS.Navigate(sLinkfinale)



        If arresta = True Then
            Exit Sub
        End If

        TROVX1 = False

        messag = ""
        cosa = ""

        Dim contacicli As Integer = 0


        ' Each pass rescans from the last index reached, e.g. after a pass over elements 0–119 the
        ' next starts at 119; the loop ends when loading finishes or a back or close button of the
        ' detail view appears.
        Do While blnbusy
            If arresta = True Then
                Exit Sub
            End If
            Application.DoEvents()


            htmlDoc = WEBVIS.Document
            For T = xStartIndex To (htmlDoc.All.Count - 1)
                contacicli = contacicli + 1
                htmlEle = htmlDoc.All.Item(T)


                If htmlEle.Id = "noTastoInvio_button_value_backFromNew" Then
                    cosa = "OK"
                    Exit Do
                End If

                If htmlEle.Id = "noTastoInvio_button_value_chiudi" Then
                    cosa = "OK"
                    Exit Do
                End If

                xStartIndex = T

            Next
            If arresta = True Then
                Exit Sub
            End If
        Loop
        ' The finished page is checked element by element in document order; the first element
        ' matching any test sets cosa, and the tests run in the order shown, so "itnull" outranks
        ' a close button in the same element.
        htmlDoc = WEBVIS.Document
        If arresta = True Then
            Exit Sub
        End If

        For Each htmlEle In htmlDoc.All

            If arresta = True Then
                Exit Sub
            End If

            If InStr(htmlEle.InnerHtml, "itnull") Then
                cosa = "logout"
                Exit For
            End If

            If InStr(htmlEle.OuterText, "La pagina cercata non esiste") Then
                cosa = "nonesiste"
                Exit For
            End If

            If htmlEle.Id = "LoginFom_button_value_login" Then
                cosa = "login"
                Exit For
            End If

            'da backfromNEW
            If htmlEle.Id = "noTastoInvio_button_value_backFromNew" Then
                cosa = "OK"
                Exit For
            End If

            If htmlEle.Id = "Read_paging_button_value_chiudi" Or htmlEle.Id = "noTastoInvio_button_value_chiudi" Then
                cosa = "OK"
                Exit For
            End If

            ' InStr gives a position, 0 when the text is absent; Or-ing the two positions is
            ' non-zero when either class fragment appears.
            If (InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori")) Then
                cosa = "errore"
                messag = htmlEle.OuterText
                Exit For
            End If

            'Errore formale | Dettagli..
            If htmlEle.GetAttribute("classname").ToString = "messaggi" Then
                messag = htmlEle.OuterText
                cosa = "messaggio"
                ' A message confirming the delivery address counts as success, not as a message to
                ' show.
                If InStr(messag, "recapitata al seguente indirizzo") Then
                    cosa = "OK"
                    messag = ""
                End If
                Exit For
            End If
            If InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                cosa = "errore" 'errore rilevante dal portale
                Exit For
            End If
        Next
        If arresta = True Then
            Exit Sub
        End If

        ' Success skips all the error handling below and goes straight to showing the detail.
        If cosa = "OK" Then
            If arresta = True Then
                Exit Sub
            End If
            GoTo eseguicarica
        End If

        ' The session has expired: log out cleanly, ask the user to connect again and reset the
        ' form.
        If cosa = "logout" Then
            If arresta = True Then
                Exit Sub
            End If

            scollega()
            MsgBox("E' necessario effettuare nuovamente la connessione")
            resetta()
            Exit Sub
        End If

        If cosa = "login" Then


            If arresta = True Then
                Exit Sub
            End If

            attesa2.Visible = False

            MsgBox("E' necessario effettuare nuovamente la connessione.")

            If arresta = True Then
                Exit Sub
            End If

            resetta()
            Exit Sub

        End If


        ' An empty cosa means no test matched any element, which is handled the same way as a
        ' missing page.
        If cosa = "nonesiste" Or cosa = "" Then
            If arresta = True Then
                Exit Sub
            End If
            msgeca.avviso.Text = "Non è stato possibile accedere alla sezione 'Richiesta Patenti' del Portale. Riprovare."
            msgeca.ShowDialog()
            resetta()
            Exit Sub
        End If

        If arresta = True Then
            Exit Sub
        End If

        ' Only "errore" and "messaggio" reach this point; the text taken from the page is shown,
        ' with a generic notice when it is empty.
        If messag <> "" Then
            msgeca.avviso.Text = messag
        Else
            msgeca.avviso.Text = "Dopo l'accesso non è stato possibile caricare il sistema di 'Gestione Richiesta Patenti' del Portale dell'Automobilista."
        End If
        If arresta = True Then
            Exit Sub
        End If
        msgeca.ShowDialog()
        resetta()
        Exit Sub


eseguicarica:

        ' A script appended to head replaces the whole body with the inner HTML of the
        ' noTastoInvio element, and is then called by name, so only the detail block stays
        ' visible.
        If cosa = "OK" Then
            Dim xDoc As HtmlDocument = WEBVIS.Document
            ' nodo head
            Dim xHead As HtmlElement = xDoc.GetElementsByTagName("head")(0)
            ' script element
            Dim xScript As HtmlElement = xDoc.CreateElement("script")
            ' nomina funzione da chiamare
            xScript.SetAttribute("text", "function newrec() {  var printContents = document.getElementById('noTastoInvio').innerHTML; document.body.innerHTML = printContents; }")
            ' aggiunge script
            xHead.AppendChild(xScript)
            ' chiama funzione
            WEBVIS.Document.InvokeScript("newrec")

        End If


        ' Sizing the panel to the trimmed body's scroll height shows the whole detail without the
        ' browser's own scrolling.
        Panwebvis.Height = WEBVIS.Document.Body.ScrollRectangle.Height
        groupWebbrowser.BringToFront()
        groupWebbrowser.Visible = True


    End Sub


End Class
