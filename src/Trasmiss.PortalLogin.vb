' Logs the selected driving school into the ministry portal by driving the embedded browser WEBVIS
' through four stages: it loads the login page, fills in and submits the user name and password,
' opens the RichiestaPatenti page, and submits the PIN when that page asks for it. Each stage
' starts a navigation or click, then loops, pumping DoEvents and scanning every element of
' WEBVIS.Document until it finds a known marker, an error box or the outage text, and jumps to
' that stage's label. The fields cosa, messag and TROVX1 carry each stage's result to the check
' that follows it. The method returns "loggato" on success, "no login" after showing msgeca with
' the reason, and an empty string as soon as arresta is seen True.
Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Credentials and PIN are read from row SelectedIndex - 1 of frmmenu.dAutoscuole, indexed by
    ''' formchiamante.codautos, so a school must be selected there before this is called.
    ''' </summary>
    Public Function connettiti() As String
        ' With On Error Resume Next a failing statement is skipped, so a missing element or an
        ' empty document does not stop the scans, and the loops keep polling instead.
        On Error Resume Next
        cosa = ""
        messag = ""
        ' The waiting panel attesa2 is brought to the front, and msgattesa is updated at each
        ' stage below.
        attesa2.BringToFront()
        msgattesa.Text = "Apertura Home Page di Login In corso ....."
        attesa2.Visible = True
        blnbusy = True
        ' Loading a blank page first and waiting for it means the login-page scan below starts
        ' from an empty document instead of matching elements left from whatever page was open
        ' before.
        WEBVIS.Navigate("about:blank")
        ' The loop spins only while blnbusy stays True; DoEvents lets the browser events and the
        ' stop flag arresta change between passes.
        Do While blnbusy
            If arresta Then
                Return ""
            End If
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' arresta is rechecked after every wait and navigation because DoEvents lets other
        ' handlers set it; each check returns an empty string rather than a status.
        If arresta Then
            Return ""
        End If
        blnbusy = True
        WEBVIS.Navigate(My.Settings.urlministero & "SSO/SSOLogin/Login_initAction.action")
        If arresta Then
            Return ""
        End If
        TROVX1 = False
        ' The scan runs on every pass even while the page is loading, so a match ends the wait
        ' early through GoTo ESCI; if blnbusy clears with no match, TROVX1 stays False and the
        ' failure branch runs.
        Do While blnbusy
            If arresta Then
                Return ""
            End If
            System.Windows.Forms.Application.DoEvents()
            ' The document is fetched anew on each pass so the scan sees the page currently
            ' loaded, not one held from an earlier pass.
            htmlDoc = WEBVIS.Document
            For Each htmlEle In htmlDoc.All
                If arresta Then
                    Return ""
                End If
                ' An error in the test below still enters the Then block, so TROVX1 is set only
                ' when the name reads back as the login button. Otherwise it stays False and the scan goes on.
                If htmlEle.Name = "action:Login_executeLogin" Then
                    TROVX1 = (htmlEle.Name = "action:Login_executeLogin")
                    If TROVX1 Then
                        cosa = "login"
                        GoTo ESCI
                    End If
                ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or
                    InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                    messag = htmlEle.OuterText
                    cosa = "errore"
                    GoTo ESCI
                ElseIf InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                    messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                    cosa = "errore"
                    GoTo ESCI
                End If
            Next
            If arresta Then
                Return ""
            End If
        Loop
ESCI:
        If arresta Then
            Return ""
        End If
        ' messag holds the text of the error element found, if there was one; otherwise a generic
        ' message about the login page is shown.
        If TROVX1 = False Then
            If Not messag = "" Then
                msgeca.avviso.Text = messag
            Else
                msgeca.avviso.Text = "Impossibile aprire la pagina di Accesso al Portale dell'Automobilista. Riprovare"
            End If
            If arresta Then
                Return ""
            End If
            msgeca.ShowDialog()
            Return "no login"
        End If
        If arresta Then
            Return ""
        End If
        msgattesa.Text = "Inserimento Nome Utente e Password in corso ......"
        ' Columns usport and pasportdec of row SelectedIndex - 1 are used; with codautos at index
        ' 3, both values come from row 2.
        WEBVIS.Document.GetElementById("LoginFom_loginView_beanUtente_userName").SetAttribute("value", frmmenu.dAutoscuole.Item("usport", formchiamante.codautos.SelectedIndex - 1).Value.ToString)
        WEBVIS.Document.GetElementById("LoginFom_loginView_beanUtente_password").SetAttribute("value", frmmenu.dAutoscuole.Item("pasportdec", formchiamante.codautos.SelectedIndex - 1).Value.ToString)
        ' blnbusy is raised and the result fields are cleared before the click, so any outcome
        ' found below comes from the page loaded after the submit.
        blnbusy = True
        TROVX1 = False
        cosa = ""
        messag = ""
        WEBVIS.Document.GetElementById("LoginFom_button_value_login").InvokeMember("click")
        Do While blnbusy
            If arresta Then
                Return ""
            End If
            htmlDoc = WEBVIS.Document
            For Each htmlEle In htmlDoc.All
                If arresta Then
                    Return ""
                End If
                ' And does not short-circuit, so both tests run on every element; success needs a
                ' login-user element with non-blank text whose inner HTML links to urlministero
                ' plus the professional home page path.
                If htmlEle.Id = "login-user" And Not Trim(htmlEle.OuterText) = "" Then
                    If InStr(htmlEle.InnerHtml.ToString, My.Settings.urlministero & "web/portale-automobilista/homepage-professionista") Then
                        TROVX1 = InStr(htmlEle.InnerHtml.ToString, My.Settings.urlministero & "web/portale-automobilista/homepage-professionista") > 0
                        If TROVX1 Then
                            cosa = "loggato"
                            GoTo ESCI1
                        End If
                    End If
                End If
                If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or
                   InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                    messag = htmlEle.OuterText
                    cosa = "errore"
                    GoTo ESCI1
                ElseIf htmlEle.GetAttribute("classname").ToString = "messaggi" Then
                    messag = htmlEle.OuterText
                    cosa = "messaggio"
                    GoTo ESCI1
                ElseIf InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                    cosa = "errore"
                    messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                    GoTo ESCI1
                End If
            Next
            ' Here DoEvents comes after the scan, so the first pass looks at the document as it
            ' was right after the click.
            System.Windows.Forms.Application.DoEvents()
            If arresta Then
                Return ""
            End If
        Loop
ESCI1:
        ' One more pass over the document runs however the loop ended, so a page that finished
        ' loading without a match during the loop is still classified; Exit For keeps the first
        ' element that matches.
        htmlDoc = WEBVIS.Document
        For Each htmlEle In htmlDoc.All
            If arresta Then
                Return ""
            End If
            If htmlEle.Id = "login-user" And Not Trim(htmlEle.OuterText) = "" Then
                If InStr(htmlEle.InnerHtml.ToString, My.Settings.urlministero & "web/portale-automobilista/homepage-professionista") Then
                    TROVX1 = InStr(htmlEle.InnerHtml.ToString, My.Settings.urlministero & "web/portale-automobilista/homepage-professionista") > 0
                    If TROVX1 Then
                        cosa = "loggato"
                        Exit For
                    End If
                End If
            End If
            If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or
                   InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                messag = htmlEle.OuterText
                cosa = "errore"
                Exit For
            ElseIf htmlEle.GetAttribute("classname").ToString = "messaggi" Then
                messag = htmlEle.OuterText
                cosa = "messaggio"
                Exit For
            ElseIf InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                cosa = "errore"
                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                Exit For
            End If
        Next
        If arresta Then
            Return ""
        End If
        If TROVX1 = False Then
            If Not messag = "" Then
                msgeca.avviso.Text = messag
            Else
                msgeca.avviso.Text = "Non è stato possibile effettuare l'accesso al Portale dell'Automobilista. Riprovare."
            End If
            If arresta Then
                Return ""
            End If
            msgeca.ShowDialog()
            Return "no login"
        End If
        ' cosa is cleared so the next stage's checks do not reuse "loggato".
        cosa = ""
        If arresta Then
            Return ""
        End If
        msgattesa.Text = "Navigazione Verso Home Page Patenti"

        TROVX1 = False
        messag = ""
        ' tabcqc is never set False, and blnbusy is not raised for this navigation, so the loop
        ' ends only through GoTo ESCI3 or a return when arresta is True.
        Dim tabcqc As Boolean
        tabcqc = True
        If arresta Then
            Return ""
        End If
        ' This opens the license requests area; the page that appears decides whether a PIN is
        ' needed.
        WEBVIS.Navigate(My.Settings.urlministero & "RichiestaPatenti")
        If arresta Then
            Return ""
        End If
        Do While tabcqc
            If arresta Then
                Return ""
            End If
            System.Windows.Forms.Application.DoEvents()
            htmlDoc = WEBVIS.Document
            For Each htmlEle In htmlDoc.All
                If arresta Then
                    Return ""
                End If
                ' The PIN confirm button is checked before the menu entry, so a page asking for
                ' the PIN sets cosa to "pin" and the PIN stage below runs.
                If htmlEle.Id = "LoginForm_button_value_confirm" Then
                    cosa = "pin"
                    GoTo ESCI3
                ElseIf htmlEle.Id = "label.menu.cqc.pat.ita.pren" Then
                    cosa = "aule"
                    TROVX1 = True
                    GoTo ESCI3
                ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or
                       InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                    messag = htmlEle.OuterText
                    cosa = "errore"
                    GoTo ESCI3
                ElseIf htmlEle.GetAttribute("classname").ToString = "messaggi" Then
                    cosa = "messaggio"
                    messag = htmlEle.OuterText
                    GoTo ESCI3
                ElseIf InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                    cosa = "errore"
                    messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                    GoTo ESCI3
                End If
            Next
        Loop
ESCI3:
        If arresta Then
            Return ""
        End If
        ' Only "errore" and "messaggio" fail here; cosa "pin" with TROVX1 False falls through to
        ' the PIN stage.
        If TROVX1 = False Then
            If cosa = "errore" Or cosa = "messaggio" Then
                If Not messag = "" Then
                    msgeca.avviso.Text = messag
                Else
                    msgeca.avviso.Text = "Dopo l'accesso non è stato possibile caricare il sistema di 'Gestione Richiesta Patenti' del Portale dell'Automobilista."
                End If
                msgeca.ShowDialog()
                Return "no login"
            End If
        End If
        If arresta Then
            Return ""
        End If
        If cosa = "pin" Then
            cosa = ""
            blnbusy = True
            msgattesa.Text = "Inserimento PIN in corso ......"
            ' The PIN comes from column pinportdec of the same row as the user name and password.
            WEBVIS.Document.GetElementById("loginView.pin").SetAttribute("value", frmmenu.dAutoscuole.Item("pinportdec", formchiamante.codautos.SelectedIndex - 1).Value.ToString)
            If arresta Then
                Return ""
            End If
            ' The submit control is found by name through Document.All rather than by id.
            WEBVIS.Document.All.Item("action:Pin_executePinValidation").InvokeMember("click")
            If arresta Then
                Return ""
            End If
            'verifica se si trova nella pagina giusta
            messag = ""
            TROVX1 = False
            ' blnbusy was raised before the PIN click, so this loop waits on the page that the PIN
            ' submit loads.
            Do While blnbusy
                If arresta Then
                    Return ""
                End If
                System.Windows.Forms.Application.DoEvents()
                If arresta Then
                    Return ""
                End If
                htmlDoc = WEBVIS.Document
                For Each htmlEle In htmlDoc.All
                    If arresta Then
                        Return ""
                    End If
                    If htmlEle.Id = "label.menu.cqc.pat.ita.pren" Then
                        TROVX1 = (htmlEle.Id = "label.menu.cqc.pat.ita.pren")
                        If TROVX1 Then
                            cosa = "aule"
                            GoTo ESCI4
                        End If
                    ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or
                       InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                        messag = htmlEle.OuterText
                        cosa = "errore"
                        GoTo ESCI4
                    ElseIf htmlEle.GetAttribute("classname").ToString = "messaggi" Then
                        messag = htmlEle.OuterText
                        cosa = "messaggio"
                        GoTo ESCI4
                    ElseIf InStr(htmlEle.GetAttribute("outertext").ToString, "non è momentaneamente disponibile") Then
                        messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                        cosa = "errore"
                        GoTo ESCI4
                    ElseIf htmlEle.Id = "login-user" Then
                        If Trim(htmlEle.OuterText) = "Benvenuto" Then
                            cosa = "home"
                            TROVX1 = True
                            GoTo ESCI4
                        End If
                    End If
                Next
                If arresta Then
                    Return ""
                End If
            Loop
ESCI4:
            If arresta Then
                Return ""
            End If
            ' "aule" returns success at once; "home", and the empty cosa left when blnbusy clears
            ' without any match, fall through to the final Return "loggato".
            If cosa = "errore" Or cosa = "messaggio" Then

                If Not messag = "" Then
                    msgeca.avviso.Text = messag
                Else
                    msgeca.avviso.Text = "Dopo l'accesso non è stato possibile caricare il sistema di 'Gestione Richiesta Patenti' del Portale dell'Automobilista."
                End If
                msgeca.ShowDialog()
                Return "no login"
            ElseIf cosa = "aule" Then
                Return "loggato"
            ElseIf TROVX1 = False Then
                If cosa = "errore" Or cosa = "messaggio" Then
                    If Not messag = "" Then
                        msgeca.avviso.Text = messag
                    Else
                        msgeca.avviso.Text = "Dopo l'accesso non è stato possibile caricare il sistema di 'Gestione Richiesta Patenti' del Portale dell'Automobilista."
                    End If
                    msgeca.ShowDialog()
                    Return "no login"
                End If
            End If
        ElseIf cosa = "aule" Then
            Return "loggato"
        End If
        Return "loggato"
    End Function

End Class
