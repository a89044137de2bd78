' Logs into the tax agency's web portal and loads either a list of commercial documents or one
' day's receipt summary into the form's grids and text boxes. One click can run two independent
' flows, chosen by whether panParamRic or panResocon is visible. Each flow checks the form and
' finds the row of gridAutos that matches the current selection, to get the stored credentials. It
' then drives a single HttpClient through fixed steps: public page test, form login, session call,
' work-profile choice, service check and final query. Later steps depend on cookies and tokens
' from earlier ones, so the order matters; errors collect in the form-level messag field and are
' shown in the msgeca dialog at the end.
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports HtmlAgilityPack
Imports Newtonsoft.Json

Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the document search when panParamRic is visible and the daily summary when panResocon
    ''' is visible. The two checks are separate If blocks, so with both panels visible both flows
    ''' would run in turn, unless the first one leaves through Exit Sub on a validation or
    ''' connection error.
    ''' </summary>
    Private Async Sub BtnSendRic_Click(sender As Object, e As EventArgs) Handles BtnSendRic.Click
        '*******************************************
        Dim logsuccess As String = ""
        ' Set only in the summary flow, from the x-token response header, and sent back as X-Token
        ' on the daily report request.
        Dim xToken As String = ""
        ' Set only in the summary flow, from the x-b2bcookie response header, and sent back as
        ' X-B2bcookie alongside xToken.
        Dim xBCookie As String = ""
        '*******************************************
        Label16.Visible = False
        ' Clears the output of any previous run before validation starts, so a failed or empty run
        ' shows no stale figures; the three amount boxes get zero formatted as currency in the
        ' current culture.
        txtpiva.Text = ""
        txtContanti.Text = CInt(0).ToString("C")
        txtelettr.Text = CInt(0).ToString("C")
        txtTotaPag.Text = CInt(0).ToString("C")
        ' An empty masked date control reads as two spaces, slash, two spaces, slash, four spaces.
        ' That exact text is the blank marker compared against throughout the method.
        dataResocon.MyDate.Text = "  /  /    "
        dgRic.DataSource = Nothing
        ' Setting RowCount to zero lets the result loop below write each new row by its loop index
        ' right after Rows.Add.
        dgRic.RowCount = 0
        panArch.Visible = False
        labRicCass.Visible = True
        ' Document search flow. The criteria are a receipt number, a single date or a start/end
        ' range, and the checks below let exactly one of these three kinds through.
        If panParamRic.Visible = True Then
            ' ric starts as an empty Documresult and is replaced only when the final query returns
            ' OK and deserializes.
            Dim ric As Esiti.Documresult
            ric = New Esiti.Documresult
            ' Index 0 of autosR counts as no selection, so the user must pick a later entry.
            If autosR.SelectedIndex = 0 Then
                MsgBox("Selezionare l'autoscuola con cui operare.")
                autosR.Focus()
                Exit Sub
            End If
            ' All three criteria are blank, so there is nothing to search on.
            If txtnscontrino.Text.Trim = "" And ricSing.MyDate.Text = "  /  /    " And ricDal.MyDate.Text = "  /  /    " And ricAl.MyDate.Text = "  /  /    " Then
                MsgBox("Valorizzare un criterio di ricerca.")
                txtnscontrino.Focus()
                Exit Sub
            End If
            ' A receipt number cannot be combined with any date. The range is tested before the
            ' single date, so when both are also filled the range message is the one shown.
            If txtnscontrino.Text.Trim <> "" Then
                If ricDal.MyDate.Text <> "  /  /    " Or ricAl.MyDate.Text <> "  /  /    " Then
                    MsgBox("Per effettuare la ricerca, valorizzare alternativamente il 'Numero Scontrino' o il periodo da ricercare.")
                    txtnscontrino.Focus()
                    Exit Sub
                ElseIf ricSing.MyDate.Text <> "  /  /    " Then
                    MsgBox("Per effettuare la ricerca, valorizzare alternativamente il 'Numero Scontrino' o la 'Data Specifica'.")
                    txtnscontrino.Focus()
                    Exit Sub
                End If
            End If
            ' Single date and range exclude each other; one filled range end is enough to trigger
            ' this message.
            If ((ricDal.MyDate.Text <> "  /  /    " Or ricAl.MyDate.Text <> "  /  /    ") AndAlso ricSing.MyDate.Text <> "  /  /    ") Then
                MsgBox("Per effettuare la ricerca, valorizzare alternativamente la 'Data Specifica' o il periodo da ricercare.")
                ricSing.Focus()
                Exit Sub
            ElseIf ((ricDal.MyDate.Text = "  /  /    " And ricAl.MyDate.Text <> "  /  /    ") Or (ricDal.MyDate.Text <> "  /  /    " And ricAl.MyDate.Text = "  /  /    ")) Then
                MsgBox("Valorizzare sia la 'Data Inizio' ricerca che la 'Data Fine'.")
                If ricDal.MyDate.Text = "  /  /    " Then
                    ricDal.Focus()
                End If
                If ricAl.MyDate.Text = "  /  /    " Then
                    ricAl.Focus()
                End If
                Exit Sub
            ElseIf (ricDal.MyDate.Text <> "  /  /    " And ricAl.MyDate.Text <> "  /  /    ") Then
                If CDate(ricDal.MyDate.Text) > CDate(ricAl.MyDate.Text) Then
                    MsgBox("La 'Data Inizio' ricerca è successiva alla 'Data Fine'. Correggere.")
                    ricDal.Focus()
                    Exit Sub
                End If
                ' Now includes the current time, while the parsed end date is at midnight. So an
                ' end date of today passes and only later days are refused.
                If CDate(ricAl.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca non può essere superiore alla data odierna.")
                    ricAl.Focus()
                    Exit Sub
                End If
                ' Worked example: a start on day 1 sets a limit of day 32. An end on day 32 is not
                ' less than that limit and passes, while an end on day 33 is rejected, so the
                ' inclusive span can cover 32 calendar days.
                If CDate(ricDal.MyDate.Text).AddDays(31) < CDate(ricAl.MyDate.Text) Then
                    MsgBox("L'intervallo di ricerca non può essere superiore ai 31 giorni.")
                    ricDal.Focus()
                    Exit Sub
                End If
            End If
            ' Query window bounds. They come from the range, or from the single date for both
            ' ends; with a receipt number neither is set, and the URL builder below then takes the
            ' numeroProgressivo branch and does not use them.
            Dim datainizioric As Date
            Dim datainter1 As String = ""
            Dim datafinericA As Date
            If txtnscontrino.Text <> "" Then
                datainter1 = txtnscontrino.Text.Trim
            End If
            ' Testing only ricAl is enough, because the validation above ensures that both range
            ' ends are either filled or blank.
            If ricAl.MyDate.Text <> "  /  /    " Then
                datainizioric = CDate(ricDal.MyDate.Text)
                datafinericA = CDate(ricAl.MyDate.Text)
            End If
            ' A single date sets start and end to the same day, which turns the range query into a
            ' one-day query.
            If ricSing.MyDate.Text <> "  /  /    " Then
                datainizioric = CDate(ricSing.MyDate.Text)
                datafinericA = CDate(ricSing.MyDate.Text)
            End If
            Dim i As Integer
            Try
                ' Both addresses are built on the base in My.Settings.urlade. test_url is a public
                ' page whose status is the only thing checked; WEB_URL gets the unixTime value
                ' appended as its v parameter.
                Dim test_url As String = My.Settings.urlade & "portale/web/guest"
                Dim WEB_URL As String = My.Settings.urlade & "dp/api?v="
                Dim LOGIN_URL As String = ""
                ' Every step reuses response; each step reads its status and body before the next
                ' SendAsync replaces it.
                Dim response As HttpResponseMessage
                Dim done As Boolean = False
                Dim logauth As String = ""
                ' 99 is only a placeholder. It is read only after done is True, which means the
                ' loop has stored a real row index.
                Dim indaut As Integer = 99
                ' messag is a form-level field shared by both flows and every step. It is cleared
                ' here because an earlier click may have left text in it.
                messag = ""
                ' Scans every gridAutos row for the one whose codautos equals the selected autosR
                ' item. If several rows match, the last one wins, unless an earlier match fails a
                ' check and leaves the loop with a message.
                For i = 0 To (gridAutos.RowCount - 1)
                    ' cerco dati autoscuola
                    If gridAutos("codautos", i).Value.ToString = autosR.SelectedItem Then
                        done = True
                        indaut = i
                        ' An empty statodc blocks the service for that row. It is checked before
                        ' the credential fields, so its message takes precedence.
                        If gridAutos("statodc", i).Value.ToString = "" Then
                            messag = "Utente non abilitato ad utilizzare questo servizio. Rivolgersi al servizio assistenza WelteVo."
                            Exit For
                        ElseIf gridAutos("tipazdc", i).Value.ToString = "" Or gridAutos("cfazdc", i).Value.ToString = "" Or gridAutos("cfdc", i).Value.ToString = "" Or gridAutos("passdc", i).Value.ToString = "" Or gridAutos("pindc", i).Value.ToString = "" Or gridAutos("tiputdc", i).Value.ToString = "" Then
                            messag = "Alcuni dati necessari alla connessione con il 'Cassetto Fiscale' risultano mancanti. Se autorizzati ad utilizzare il servizio è possibile impostarli cliccando sul pulsante 'Impostazioni AdE' in basso o da 'Dati Autoscuola' in 'Impostazioni Ge.C.A."
                            Exit For
                        End If
                    End If
                Next
                ' A selection with no matching row gets its own message; done also stays False
                ' when gridAutos has no rows at all.
                If done = False Then
                    messag = "Impossibile connettersi con il 'Cassetto Fiscale'. Per l'autoscuola selezionata, non risultano impostati alcuni 'Dati Fiscali'."
                End If
                '******************************************************
                If messag <> "" Then
                    msgeca.avviso.Text = messag
                    msgeca.ShowDialog()
                    Exit Sub
                End If
                '******************************************************
                messag = ""

                ' Shows the wait overlay and disables the options group; DoEvents lets the overlay
                ' paint before the first await hands control back.
                msgattesa.Text = "Scambio dati in corso ..."
                gbOpzioni.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                '***************************
                messag = ""
                '**************************************
                '********** Test rete di connessione
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                ' Both ServicePointManager settings apply to the whole process: TLS 1.2 is forced
                ' just above, and POST bodies are sent without waiting for a 100-Continue reply.
                ServicePointManager.Expect100Continue = False
                Dim UrlLavoro As String
                ' One handler and one client serve every step of this flow. The handler's default
                ' cookie store keeps the session cookies set at login, which is why the later
                ' calls only work in this order on this same client.
                Dim br As HttpClientHandler = New HttpClientHandler()
                Using httpClient As HttpClient = New HttpClient(br)
                    '****************************************************
                    '*** chiamata al sito dell'AdE
                    Dim rq As HttpRequestMessage = New HttpRequestMessage(HttpMethod.[Get], test_url)
                    Using rq
                        ' Only the status of this public page is used. A non-OK status sets messag
                        ' but does not stop the login attempt that follows.
                        response = Await httpClient.SendAsync(rq)
                    End Using
                    Dim content As String = response.Content.ReadAsStringAsync().Result
                    If response.StatusCode = HttpStatusCode.OK Then
                    Else
                        messag = "Errore durante la connessione ai servizi del 'Cassetto Fiscale' : " & vbLf & response.ReasonPhrase
                    End If

                    '**********************************************************
                    '************************ login **************************
                    LOGIN_URL = My.Settings.urlade & "portale/home?p_p_id=58&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_pos=3&p_p_col_count=4&_58_struts_action=%2Flogin%2Flogin"
                    ' Login is a form POST with three fields. cfdc is sent as stored, while passdc
                    ' and pindc each go through DecryptData and then WebUtility.UrlEncode.
                    Dim request As HttpRequestMessage = New HttpRequestMessage(HttpMethod.Post, LOGIN_URL)
                    Using request
                        Dim loginCredentials = New List(Of String)()
                        loginCredentials.Add("_58_login=" & gridAutos("cfdc", indaut).Value.ToString.Trim)
                        loginCredentials.Add("_58_password=" & WebUtility.UrlEncode(DecryptData(gridAutos("passdc", indaut).Value.ToString.Trim)))
                        loginCredentials.Add("_58_pin=" & WebUtility.UrlEncode(DecryptData(gridAutos("pindc", indaut).Value.ToString.Trim)))
                        ' The pairs are joined with '&' into a body like
                        ' _58_login=…&_58_password=…&_58_pin=…, and the content type is then set
                        ' to form-urlencoded.
                        request.Content = New StringContent(String.Join("&", loginCredentials))
                        request.Content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                        response = Await httpClient.SendAsync(request)
                    End Using
                    content = response.Content.ReadAsStringAsync().Result
                    ' An OK status alone does not prove the login worked; the returned page is
                    ' parsed to decide.
                    If response.StatusCode = HttpStatusCode.OK Then
                        Dim parsedHtml As New HtmlDocument()
                        ' Clearing messag here drops any failure recorded by the public page test
                        ' above, so a working login overrides it.
                        messag = ""
                        Try
                            parsedHtml.LoadHtml(content)
                            ' Login counts as successful when an element with id utente exists and
                            ' its text contains the trimmed cfdc value.
                            If IsNothing(parsedHtml.GetElementbyId("utente")) = False Then
                                If InStr(parsedHtml.GetElementbyId("utente").InnerText, gridAutos("cfdc", indaut).Value.ToString.Trim) <> 0 Then
                                    logsuccess = "LOGGATO"
                                End If
                            End If
                            ' Without that confirmation, a reason is looked for in three places in
                            ' turn, with a generic 'unexpected response' text as the last resort.
                            If logsuccess = "" Then
                                ' messaggi di errore
                                If IsNothing(parsedHtml.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']")) = False Then
                                    messag = parsedHtml.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']").InnerText.Trim
                                    ' An expired-password alert is replaced by an instruction to
                                    ' change the password and sets logsuccess to PASSWORD. An
                                    ' alert containing 'authentication failed', matched
                                    ' case-insensitively, gets its own invalid-credentials text.
                                    If InStr(messag, "tua password è scaduta") <> 0 Then
                                        messag = "La password di accesso ai servizi AdE per l'autoscuola selezionata è scaduta. Effettuare il 'Cambio Password' e riprovare."
                                        logsuccess = "PASSWORD"
                                    End If
                                    If InStr(messag.ToUpper, "AUTENTICAZIONE FALLITA") <> 0 Then
                                        messag = "Impossibile procedere con l'operazione di invio." & vbLf & "I dati di accesso ai servizi dell'AdE per l'autoscuola selezionata non sono validi. Verificare e riprovare."
                                    End If
                                End If
                                ' This scan runs whenever login is unconfirmed. On the first node
                                ' with errore_txt or the alert classes, it overwrites messag with
                                ' that node's raw text, replacing any translated message set just
                                ' above.
                                For Each n As HtmlNode In parsedHtml.DocumentNode.Descendants()
                                    If n.HasClass("errore_txt") Or n.HasClass("alert alert-error") Then
                                        messag = n.InnerText.Trim()
                                        Exit For
                                    End If
                                Next
                                ' Last resort before the generic text: once an element with id
                                ' main exists, the first text node matched by the //p/text() XPath
                                ' becomes the message.
                                If messag = "" Then
                                    If IsNothing(parsedHtml.GetElementbyId("main")) = False Then
                                        Dim mainerr As HtmlNode = parsedHtml.GetElementbyId("main")
                                        If IsNothing(mainerr.SelectNodes("//p/text()")) = False Then
                                            messag = mainerr.SelectNodes("//p/text()")(0).InnerText.Trim()
                                        End If
                                    End If
                                End If

                                If messag = "" Then
                                    messag = "E' stata ricevuta una risposta inaspettata, se il problema persiste riprovare tra qualche minuto."
                                End If
                            End If
                            ' The auth token is taken from the page between the two markers. It is
                            ' extracted even after a failed login, but it is used only as p_auth
                            ' in the profile POST, which needs LOGGATO.
                            logauth = getBetween(content, "Liferay.authToken = '", "';")
                        Catch ex As Exception
                            messag = "Errore durante il test di accesso ai servizi dell'AdE :" & vbLf & ex.Message
                        End Try
                    Else
                        messag = "Errore durante l'operazione di login ai servizi AdE :" & vbLf & response.ReasonPhrase
                    End If
                    '*****************************************************
                    '************** accesso utente ***********************
                    If messag <> "" Then
                        GoTo insleggi
                    End If
                    ' A GET on the api address with a fresh unixTime value as v; only its status
                    ' code is checked.
                    request = New HttpRequestMessage(HttpMethod.[Get], WEB_URL & unixTime())
                    Using request
                        response = Await httpClient.SendAsync(request)
                    End Using
                    content = response.Content.ReadAsStringAsync().Result
                    If response.StatusCode = HttpStatusCode.OK Then
                    Else
                        messag = "Errore durante l'operazione di accesso ai servizi AdE :" & vbLf & response.ReasonPhrase
                    End If
insleggi:
                    ' piurib records whether the portal offers more than one valued sceltapiva
                    ' option. It matters only for tiputdc 1.
                    Dim piurib As Boolean = False
                    ' The probe runs only for tiputdc 1 and only when no error is pending.
                    If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                        If messag = "" Then
                            messag = ""
                            request = New HttpRequestMessage(HttpMethod.[Get], My.Settings.urlade & "portale/scelta-utenza-lavoro")
                            Using request
                                response = Await httpClient.SendAsync(request)
                            End Using
                            content = response.Content.ReadAsStringAsync().Result
                            If response.StatusCode = HttpStatusCode.OK Then
                                Try
                                    Dim parsedHtml As New HtmlDocument()
                                    parsedHtml.LoadHtml(content)
                                    If IsNothing(parsedHtml.DocumentNode.SelectSingleNode("//select[@id='sceltapiva']")) = False Then
                                        ' ChildNodes also returns whitespace text nodes. These
                                        ' have no value attribute, so GetAttributeValue returns
                                        ' the empty default and they are not counted. Example: a
                                        ' blank placeholder option plus two valued options gives
                                        ' numpiva 2.
                                        Dim piN As HtmlNodeCollection = parsedHtml.DocumentNode.SelectSingleNode("//select[@id='sceltapiva']").ChildNodes
                                        Dim numpiva As Integer = 0
                                        For Each f As HtmlNode In piN
                                            If f.GetAttributeValue("value", "") <> "" Then
                                                numpiva = numpiva + 1
                                            End If
                                        Next
                                        ' With one valued option or none, piurib stays False and
                                        ' sceltapiva is not posted. Parsing errors in this probe
                                        ' are swallowed and also leave piurib False.
                                        If numpiva > 1 Then
                                            piurib = True
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try
                            Else
                            End If
                        End If
                    End If
                    '******************************************************************
                    '********* ricerca utente

                    If logsuccess = "LOGGATO" Then
                        '****************scelta utente su piva ********************
                        UrlLavoro = ""
                        ' tiputdc selects the portlet action: 1 posts meStessoAction and 2 posts
                        ' incarichiAction. Both URLs carry the extracted token as p_auth.
                        If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                            UrlLavoro = My.Settings.urlade & "portale/scelta-utenza-lavoro?p_auth=" & logauth & "&p_p_id=SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_count=1&_SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet_javax.portlet.action=meStessoAction"
                        End If
                        If gridAutos("tiputdc", indaut).Value.ToString.Trim = "2" Then
                            UrlLavoro = My.Settings.urlade & "portale/scelta-utenza-lavoro?p_auth=" & logauth & "&p_p_id=SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_count=1&_SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet_javax.portlet.action=incarichiAction"
                        End If
                        ' The choice goes as a POST whose query names the action and whose
                        ' form-urlencoded body holds the choice fields built below.
                        Dim request2 As HttpRequestMessage = New HttpRequestMessage(HttpMethod.Post, UrlLavoro)
                        Using request2
                            Dim dataCredentiaCC = New List(Of String)()
                            If gridAutos("tiputdc", indaut).Value.ToString.Trim = "2" Then
                                ' For tiputdc 2, the form names the incarico as the row's trimmed
                                ' piva with a -FOL suffix and incDiretto as the incaricante type.
                                dataCredentiaCC.Add("sceltaincarico=" & gridAutos("piva", indaut).Value.ToString.Trim & "-FOL")
                                dataCredentiaCC.Add("tipoincaricante=incDiretto")
                            End If
                            If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                                ' For tiputdc 1, the form sends tipoutenza 'Me stesso' and adds
                                ' sceltapiva with the row's piva only when the probe above found
                                ' more than one option.
                                dataCredentiaCC.Add("tipoutenza=Me stesso")
                                If piurib = True Then
                                    dataCredentiaCC.Add("sceltapiva=" & gridAutos("piva", indaut).Value.ToString.Trim)
                                End If
                            End If
                            request2.Content = New StringContent(String.Join("&", dataCredentiaCC))
                            request2.Content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                            response = Await httpClient.SendAsync(request2)
                        End Using
                        ' rispSC is the page returned after the choice; the checks below read from
                        ' it which subject the session now acts for.
                        Dim rispSC As String = response.Content.ReadAsStringAsync().Result
                        Dim parsedHtml1 As New HtmlDocument()
                        ' The reply page is checked for three markers in order. If none is
                        ' present, messag keeps what it already held and the flow goes on.
                        If response.StatusCode = HttpStatusCode.OK Then
                            '************************************** recupero dati utente scelto *************************
                            'recupero dati utente scelto
                            Try
                                parsedHtml1.LoadHtml(rispSC)
                                ' When both the piva and cf paragraphs appear, the choice is
                                ' accepted only if the piva paragraph contains the row's trimmed
                                ' piva. Otherwise the user is told that the cfdc subject is not
                                ' authorised for the selection.
                                If IsNothing(parsedHtml1.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']")) = False AndAlso IsNothing(parsedHtml1.DocumentNode.SelectSingleNode("//p[@class='cf_utenza_lavoro']")) = False Then
                                    messag = parsedHtml1.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']").InnerText.Trim
                                    If InStr(messag, gridAutos("piva", indaut).Value.ToString.Trim) <> 0 Then
                                        messag = ""
                                    Else
                                        messag = parsedHtml1.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']").InnerText.Trim
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    End If
                                ElseIf IsNothing(parsedHtml1.GetElementbyId("per-conto")) = False Then
                                    messag = parsedHtml1.GetElementbyId("per-conto").InnerText.Trim
                                    If InStr(messag, gridAutos("piva", indaut).Value.ToString.Trim) <> 0 Then
                                        messag = ""
                                    Else
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    End If
                                ElseIf IsNothing(parsedHtml1.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']")) = False Then
                                    messag = parsedHtml1.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']").InnerText.Trim
                                    If InStr(messag.ToUpper, "SELEZIONARE UN INCARICANTE VALIDO") <> 0 Or InStr(messag.ToUpper, "SCEGLIERE UN INCARICANTE") <> 0 Then
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    Else
                                        messag = "Impossibile procedere con la ricerca." & vbLf & messag
                                    End If
                                End If
                            Catch ex As Exception
                                messag = "Errore durante il test di accesso ai servizi dell'AdE :" & vbLf & ex.Message
                            End Try
                        Else
                            messag = "Errore durante l'operazione di 'scelta utenza' per i servizi AdE :" & vbLf & response.ReasonPhrase
                        End If
                    End If
                    '***********************************************************
                    ' ricerca del 'Documento Commerciale'
                    If messag = "" Then
                        '***********************************************************
                        ' controllo l'adesione al servizio fatture in cloud
                        request = New HttpRequestMessage(HttpMethod.[Get], My.Settings.urlade & "ser/api/fatture/v1/ul/me/adesione/stato/")
                        Using request
                            response = Await httpClient.SendAsync(request)
                        End Using
                        content = response.Content.ReadAsStringAsync().Result
                        ' Both 200 and 404 from the membership status address are accepted; any
                        ' other status sets messag and stops the search.
                        Select Case response.StatusCode
                            Case HttpStatusCode.OK, HttpStatusCode.NotFound
                                'servizio adeso
                            Case Else
                                messag = "Errore durante l'accesso al servizio 'Fatture e Corrispettivi' : " & vbLf & response.ReasonPhrase
                        End Select
                        '***********************************************************
                    End If
                    '*******************************************************
                    ' Interrogazione Documento commerciale
                    If messag = "" Then
                        ' A date query sends dataDal and dataInvioAl formatted as MM/dd/yyyy,
                        ' month first. A receipt number queries numeroProgressivo instead. Both
                        ' request page 1 with perPage 100.
                        If txtnscontrino.Text.Trim = "" Then
                            UrlLavoro = My.Settings.urlade & "ser/api/documenti/v1/doc/documenti/?" & "dataDal=" & Format(datainizioric, "MM/dd/yyyy") & "&" & "dataInvioAl=" & Format(datafinericA, "MM/dd/yyyy") & "&page=1&pages=0&perPage=100&start=1&v="
                        ElseIf txtnscontrino.Text.Trim <> "" Then
                            UrlLavoro = My.Settings.urlade & "ser/api/documenti/v1/doc/documenti/?" & "numeroProgressivo=" & txtnscontrino.Text.Trim & "&page=1&pages=0&perPage=100&start=1&v="
                        End If
                        ' UrlLavoro ends in 'v=', so the unixTime value completes that parameter.
                        request = New HttpRequestMessage(HttpMethod.[Get], UrlLavoro & unixTime())
                        Using request
                            response = Await httpClient.SendAsync(request)
                        End Using
                        content = response.Content.ReadAsStringAsync().Result
                        If response.StatusCode = HttpStatusCode.OK Then
                            ' The JSON body replaces the empty Documresult. On a non-OK status
                            ' messag is set, and the check after the Try exits before ric is read.
                            ric = JsonConvert.DeserializeObject(Of Esiti.Documresult)(content)
                        Else
                            messag = "Errore durante la ricerca del 'Documento Commerciale' : " & vbLf & response.ReasonPhrase
                        End If
                    End If
                End Using
            Catch ex As Exception
                ' Any exception in the sequence, from the network, from parsing or from
                ' deserializing, lands here and is shown in the same dialog as step errors.
                messag = "Errore durante la connessione al 'Cassetto Fiscale' :" & vbLf & ex.Message
            End Try
            '****************************************************
            attesa.Visible = False
            ' Hides the overlay first. On an error or an empty result the options group is
            ' re-enabled before leaving; the success path below does not re-enable it.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                gbOpzioni.Enabled = True
                Exit Sub
            End If
            ' A result list with no entries produces the 'no document found' dialog instead of an
            ' empty grid.
            If ric.elencoRisultati.Count = 0 Then
                msgeca.avviso.Text = "Nessun 'Documento Commerciale' è stato trovato per il criterio di ricerca selezionato."
                msgeca.ShowDialog()
                gbOpzioni.Enabled = True
                Exit Sub
            End If
            ' totannulli and totvendita are form-level totals, reset before this result set is
            ' summed.
            totannulli = 0
            totvendita = 0
            ' One grid row is added per result and written by index; the indexes line up because
            ' RowCount was reset to zero at the start.
            For index As Integer = 0 To ric.elencoRisultati.Count - 1
                dgRic.Rows.Add()
                dgRic.Item("ricScData", index).Value = ric.elencoRisultati.Item(index).data
                dgRic.Item("ricsconsco", index).Value = ric.elencoRisultati.Item(index).numeroProgressivo
                dgRic.Item("RicScoTipo", index).Value = ric.elencoRisultati.Item(index).tipoOperazione
                ' ammontareComplessivo is converted with CDbl and shown as currency in the current
                ' culture.
                dgRic.Item("RicScoTotale", index).Value = CDbl(ric.elencoRisultati.Item(index).ammontareComplessivo).ToString("C")
                ' recupero totale documenti e calcolo incasso
                If ric.elencoRisultati.Item(index).tipoOperazione = "V" Then
                    totvendita = totvendita + CDbl(CDbl(ric.elencoRisultati.Item(index).ammontareComplessivo).ToString)
                    If ric.elencoRisultati.Item(index).annulli = "A" Then
                        dgRic.Item("ricscostato", index).Value = "A"
                    Else
                        dgRic.Item("ricscostato", index).Value = "I"
                    End If
                End If
                If ric.elencoRisultati.Item(index).tipoOperazione = "A" Then
                    totannulli = totannulli + CDbl(CDbl(ric.elencoRisultati.Item(index).ammontareComplessivo).ToString)
                    dgRic.Item("ricscostato", index).Value = "I"
                    dgRic.Item("ricscoRifermento", index).Value = ric.elencoRisultati.Item(index).annulli
                End If
            Next
            ' The result group is relabelled, and four columns that this loop does not fill are
            ' hidden before the group is shown.
            gbRicerca.Text = " Risultati Ricerca 'Cassetto Fiscale' "
            dgRic.Columns("ricscotp").Visible = False
            dgRic.Columns("ricscoop").Visible = False
            dgRic.Columns("ricScAut").Visible = False
            dgRic.Columns("ricScDatarif").Visible = False
            gbRicerca.BringToFront()
            gbRicerca.Visible = True
        End If
        '**************************
        If panResocon.Visible = True Then
            If autresocon.SelectedIndex = 0 Then
                MsgBox("Selezionare l'autoscuola con cui operare.")
                autresocon.Focus()
                Exit Sub
            End If
            If ricsing2.MyDate.Text = "  /  /    " Then
                MsgBox("Selezionare dal calendario o digitare la 'Data' di cui effettuare la ricerca.")
                ricsing2.Focus()
                Exit Sub
            End If
            Try
                Dim done As Boolean = False
                Dim indaut As Integer = 99
                messag = ""
                ' Same row lookup as in the search flow, keyed on autresocon; the last matching
                ' row wins unless a failed check leaves the loop first.
                For ir As Integer = 0 To (gridAutos.RowCount - 1)
                    ' cerco dati autoscuola
                    If gridAutos("codautos", ir).Value.ToString = autresocon.SelectedItem Then
                        done = True
                        indaut = ir
                        If gridAutos("statodc", ir).Value.ToString = "" Then
                            messag = "Utente non abilitato ad utilizzare questo servizio. Rivolgersi al servizio assistenza WelteVo."
                            Exit For
                        ElseIf gridAutos("tipazdc", ir).Value.ToString = "" Or gridAutos("cfazdc", ir).Value.ToString = "" Or gridAutos("cfdc", ir).Value.ToString = "" Or gridAutos("passdc", ir).Value.ToString = "" Or gridAutos("pindc", ir).Value.ToString = "" Or gridAutos("tiputdc", ir).Value.ToString = "" Then
                            messag = "Alcuni dati necessari alla connessione con il 'Cassetto Fiscale' risultano mancanti. Se autorizzati ad utilizzare il servizio è possibile impostarli cliccando sul pulsante 'Impostazioni AdE' in basso o da 'Dati Autoscuola' in 'Impostazioni Ge.C.A."
                            Exit For
                        End If
                    End If
                Next
                If done = False Then
                    messag = "Impossibile connettersi con il 'Cassetto Fiscale'. Per l'autoscuola selezionata, non risultano impostati alcuni 'Dati Fiscali'."
                End If
                '******************************************************
                If messag <> "" Then
                    msgeca.avviso.Text = messag
                    msgeca.ShowDialog()
                    Exit Sub
                End If
                '******************************************************
                messag = ""
                '*******************************************
                msgattesa.Text = "Scambio dati in corso ..."
                gbOpzioni.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                '***************************
                messag = ""
                '**************************************
                '********** Test rete di connessione
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                ' Same process-wide settings as in the search flow: TLS 1.2 and no 100-Continue
                ' wait on POST bodies.
                ServicePointManager.Expect100Continue = False
                Dim logauth As String = ""
                '*******************************************************
                Dim responseString As String
                ' A new handler and client are created for this flow, so its session cookies start
                ' empty even when the search flow ran just before.
                Dim br1 As HttpClientHandler = New HttpClientHandler()
                Using httpClient As HttpClient = New HttpClient(br1)
                    Dim test_url As String = My.Settings.urlade & "portale/web/guest"
                    Dim WEB_URL As String = My.Settings.urlade & "dp/api?v="
                    Dim LOGIN_URL As String = ""
                    Dim response As HttpResponseMessage
                    Dim content As String
                    ' d is the row index used to fill dgResAde from listaAliquota.
                    Dim d As Integer
                    '******************************************
                    '*** chiamata al sito dell'AdE
                    Dim rq As HttpRequestMessage = New HttpRequestMessage(HttpMethod.[Get], test_url)
                    Using rq
                        response = Await httpClient.SendAsync(rq)
                    End Using
                    content = response.Content.ReadAsStringAsync().Result
                    ' As in the search flow, a failed public test only sets messag; the login
                    ' status and the page parse decide whether that message survives.
                    If response.StatusCode = HttpStatusCode.OK Then
                    Else
                        messag = "Errore durante la connessione ai servizi del 'Cassetto Fiscale' : " & vbLf & response.ReasonPhrase
                    End If
                    '**********************************************************
                    '************************ login **************************
                    LOGIN_URL = My.Settings.urlade & "portale/home?p_p_id=58&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_pos=3&p_p_col_count=4&_58_struts_action=%2Flogin%2Flogin"
                    ' Same three-field login POST as the search flow, with passdc and pindc
                    ' decrypted and URL-encoded.
                    Dim request As HttpRequestMessage = New HttpRequestMessage(HttpMethod.Post, LOGIN_URL)
                    Using request
                        Dim loginCredentials = New List(Of String)()
                        loginCredentials.Add("_58_login=" & gridAutos("cfdc", indaut).Value.ToString.Trim)
                        loginCredentials.Add("_58_password=" & WebUtility.UrlEncode(DecryptData(gridAutos("passdc", indaut).Value.ToString.Trim)))
                        loginCredentials.Add("_58_pin=" & WebUtility.UrlEncode(DecryptData(gridAutos("pindc", indaut).Value.ToString.Trim)))
                        request.Content = New StringContent(String.Join("&", loginCredentials))
                        request.Content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                        response = Await httpClient.SendAsync(request)
                    End Using
                    content = response.Content.ReadAsStringAsync().Result
                    If response.StatusCode = HttpStatusCode.OK Then
                        Dim parsedHtml1 As New HtmlDocument()
                        messag = ""
                        Try
                            parsedHtml1.LoadHtml(content)
                            ' Same success test as the search flow: the utente element's text must
                            ' contain the trimmed cfdc.
                            If IsNothing(parsedHtml1.GetElementbyId("utente")) = False Then
                                If InStr(parsedHtml1.GetElementbyId("utente").InnerText, gridAutos("cfdc", indaut).Value.ToString.Trim) <> 0 Then
                                    logsuccess = "LOGGATO"
                                End If
                            End If
                            If logsuccess = "" Then
                                ' messaggi di errore
                                If IsNothing(parsedHtml1.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']")) = False Then
                                    messag = parsedHtml1.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']").InnerText.Trim
                                    If InStr(messag, "tua password è scaduta") <> 0 Then
                                        messag = "La password di accesso ai servizi AdE per l'autoscuola selezionata è scaduta. Effettuare il 'Cambio Password' e riprovare."
                                        logsuccess = "PASSWORD"
                                    End If
                                    If InStr(messag.ToUpper, "AUTENTICAZIONE FALLITA") <> 0 Then
                                        messag = "Impossibile procedere con l'operazione di invio." & vbLf & "I dati di accesso ai servizi dell'AdE per l'autoscuola selezionata non sono validi. Verificare e riprovare."
                                    End If
                                End If
                                ' As above, the first errore_txt or alert node replaces any
                                ' translated message with its raw text.
                                For Each n As HtmlNode In parsedHtml1.DocumentNode.Descendants()
                                    If n.HasClass("errore_txt") Or n.HasClass("alert alert-error") Then
                                        messag = n.InnerText.Trim()
                                        Exit For
                                    End If
                                Next
                                If messag = "" Then
                                    If IsNothing(parsedHtml1.GetElementbyId("main")) = False Then
                                        Dim mainerr As HtmlNode = parsedHtml1.GetElementbyId("main")
                                        If IsNothing(mainerr.SelectNodes("//p/text()")) = False Then
                                            messag = mainerr.SelectNodes("//p/text()")(0).InnerText.Trim()
                                        End If
                                    End If
                                End If

                                If messag = "" Then
                                    messag = "E' stata ricevuta una risposta inaspettata, se il problema persiste riprovare tra qualche minuto."
                                End If
                            End If
                            ' Token extracted for use as p_auth in the profile POST below.
                            logauth = getBetween(content, "Liferay.authToken = '", "';")
                        Catch ex As Exception
                            messag = "Errore durante il test di accesso ai servizi dell'AdE :" & vbLf & ex.Message
                        End Try
                    Else
                        messag = "Errore durante l'operazione di login ai servizi AdE :" & vbLf & response.ReasonPhrase
                    End If
                    '*****************************************************
                    '************** accesso utente ***********************
                    If messag <> "" Then
                        ' A login error jumps straight to insResoconto. With messag set the
                        ' profile probe is skipped, and the later steps are gated by LOGGATO and
                        ' by messag.
                        GoTo insResoconto
                    End If
                    request = New HttpRequestMessage(HttpMethod.[Get], WEB_URL & unixTime())
                    Using request
                        response = Await httpClient.SendAsync(request)
                    End Using
                    content = response.Content.ReadAsStringAsync().Result
                    If response.StatusCode = HttpStatusCode.OK Then
                    Else
                        messag = "Errore durante l'operazione di accesso ai servizi AdE :" & vbLf & response.ReasonPhrase
                    End If
insResoconto:
                    ' Counts the valued sceltapiva options for tiputdc 1, exactly as in the search
                    ' flow.
                    Dim piurib As Boolean = False
                    If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                        If messag = "" Then
                            messag = ""
                            request = New HttpRequestMessage(HttpMethod.[Get], My.Settings.urlade & "portale/scelta-utenza-lavoro")
                            Using request
                                response = Await httpClient.SendAsync(request)
                            End Using
                            content = response.Content.ReadAsStringAsync().Result
                            If response.StatusCode = HttpStatusCode.OK Then
                                Try
                                    Dim parsedHtml1 As New HtmlDocument()
                                    parsedHtml1.LoadHtml(content)
                                    If IsNothing(parsedHtml1.DocumentNode.SelectSingleNode("//select[@id='sceltapiva']")) = False Then
                                        Dim piN As HtmlNodeCollection = parsedHtml1.DocumentNode.SelectSingleNode("//select[@id='sceltapiva']").ChildNodes
                                        Dim numpiva As Integer = 0
                                        For Each f As HtmlNode In piN
                                            If f.GetAttributeValue("value", "") <> "" Then
                                                numpiva = numpiva + 1
                                            End If
                                        Next
                                        If numpiva > 1 Then
                                            piurib = True
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try
                            Else
                            End If
                        End If
                    End If
                    '******************************************************************
                    '********* ricerca utente

                    If logsuccess = "LOGGATO" Then
                        'InterOperabilità servizio scelta utente
                        Dim UrlLavoro As String = ""
                        ' tiputdc 1 selects meStessoAction and tiputdc 2 selects incarichiAction,
                        ' each carrying logauth as p_auth.
                        If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                            UrlLavoro = My.Settings.urlade & "portale/scelta-utenza-lavoro?p_auth=" & logauth & "&p_p_id=SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_count=1&_SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet_javax.portlet.action=meStessoAction"
                        End If
                        If gridAutos("tiputdc", indaut).Value.ToString.Trim = "2" Then
                            UrlLavoro = My.Settings.urlade & "portale/scelta-utenza-lavoro?p_auth=" & logauth & "&p_p_id=SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_count=1&_SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet_javax.portlet.action=incarichiAction"
                        End If
                        Dim request1 As HttpRequestMessage = New HttpRequestMessage(HttpMethod.Post, UrlLavoro)
                        Using request1
                            ' Form fields match the search flow: incarico and incaricante type for
                            ' 2, tipoutenza and an optional sceltapiva for 1.
                            Dim dataCredentiaCC = New List(Of String)()
                            If gridAutos("tiputdc", indaut).Value.ToString.Trim = "2" Then
                                dataCredentiaCC.Add("sceltaincarico=" & gridAutos("piva", indaut).Value.ToString.Trim & "-FOL")
                                dataCredentiaCC.Add("tipoincaricante=incDiretto")
                            End If
                            If gridAutos("tiputdc", indaut).Value.ToString.Trim = "1" Then
                                dataCredentiaCC.Add("tipoutenza=Me stesso")
                                If piurib = True Then
                                    dataCredentiaCC.Add("sceltapiva=" & gridAutos("piva", indaut).Value.ToString.Trim)
                                End If
                            End If

                            request1.Content = New StringContent(String.Join("&", dataCredentiaCC))
                            request1.Content.Headers.ContentType = MediaTypeHeaderValue.Parse("application/x-www-form-urlencoded")
                            response = Await httpClient.SendAsync(request1)
                        End Using
                        Dim rispSC As String = response.Content.ReadAsStringAsync().Result
                        Dim parsedHtml2 As New HtmlDocument()
                        ' The choice reply goes through the same three-marker check as in the
                        ' search flow.
                        If response.StatusCode = HttpStatusCode.OK Then
                            '************************************** recupero dati utente scelto *************************
                            'recupero dati utente scelto
                            Try
                                parsedHtml2.LoadHtml(rispSC)
                                If IsNothing(parsedHtml2.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']")) = False AndAlso IsNothing(parsedHtml2.DocumentNode.SelectSingleNode("//p[@class='cf_utenza_lavoro']")) = False Then
                                    messag = parsedHtml2.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']").InnerText.Trim
                                    If InStr(messag, gridAutos("piva", indaut).Value.ToString.Trim) <> 0 Then
                                        messag = ""
                                    Else
                                        messag = parsedHtml2.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']").InnerText.Trim
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    End If
                                ElseIf IsNothing(parsedHtml2.GetElementbyId("per-conto")) = False Then
                                    messag = parsedHtml2.GetElementbyId("per-conto").InnerText.Trim
                                    If InStr(messag, gridAutos("piva", indaut).Value.ToString.Trim) <> 0 Then
                                        messag = ""
                                    Else
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    End If
                                ElseIf IsNothing(parsedHtml2.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']")) = False Then
                                    messag = parsedHtml2.DocumentNode.SelectSingleNode("//div[@class='alert alert-error']").InnerText.Trim
                                    If InStr(messag.ToUpper, "SELEZIONARE UN INCARICANTE VALIDO") <> 0 Or InStr(messag.ToUpper, "SCEGLIERE UN INCARICANTE") <> 0 Then
                                        messag = "Impossibile procedere con la ricerca." & vbLf & "Il soggetto incaricato impostato (" & gridAutos("cfdc", indaut).Value.ToString.Trim & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                                    Else
                                        messag = "Impossibile procedere con la ricerca." & vbLf & messag
                                    End If
                                End If
                            Catch ex As Exception
                                messag = "Errore durante il test di accesso ai servizi dell'AdE :" & vbLf & ex.Message
                            End Try
                        Else
                            messag = "Errore durante l'operazione di 'scelta utenza' per i servizi AdE :" & vbLf & response.ReasonPhrase
                            ' On a failed profile choice, this skips the service, token and
                            ' daily report steps.
                            GoTo errogiornaliera
                        End If
                        '******************************************
                        ' controllo l'adesione al servizio fatture in cloud
                        If messag = "" Then
                            ' Membership check that again accepts 200 or 404 and rejects any other
                            ' status.
                            request = New HttpRequestMessage(HttpMethod.[Get], My.Settings.urlade & "ser/api/fatture/v1/ul/me/adesione/stato/")
                            Using request
                                response = Await httpClient.SendAsync(request)
                            End Using
                            content = response.Content.ReadAsStringAsync().Result
                            Select Case response.StatusCode
                                Case HttpStatusCode.OK, HttpStatusCode.NotFound
                                Case Else
                                    messag = "Errore durante l'accesso al servizio 'Fatture e Corrispettivi' : " & vbLf & response.ReasonPhrase
                            End Select
                        End If
                        '*******************************************
                        ' recupero token e cookie B2B
                        If messag = "" Then
                            ' Fetches the token pair needed by the report address. Both values
                            ' arrive as response headers; Single() throws if a header is missing
                            ' or repeated, and the outer Catch turns that into a message.
                            request = New HttpRequestMessage(HttpMethod.[Get], My.Settings.urlade & "cons/cons-services/sc/tokenB2BCookie/get?v=" & unixTime())
                            Using request
                                response = Await httpClient.SendAsync(request)
                            End Using
                            content = response.Content.ReadAsStringAsync().Result
                            If response.StatusCode = HttpStatusCode.OK Then
                                xToken = response.Headers.GetValues("x-token").Single()
                                xBCookie = response.Headers.GetValues("x-b2bcookie").Single()
                            Else
                                messag = "Errore durante l'accesso al servizio 'Fatture e Corrispettivi' : " & vbLf & response.ReasonPhrase
                            End If
                        End If
                        '*******************************************
                        If messag = "" Then
                            ' Once the token pair is in hand, logsuccess is reset to empty; the
                            ' report block below checks only messag.
                            logsuccess = ""
                        End If
                        ' imposto data di ricerca e effettuo richiesta
errogiornaliera:
                        '*******************************************
                        If messag = "" Then
                        ' The report key is the masked date with its slashes removed (eight
                        ' digits), then 'IT', then the row's piva as stored. Example: a piva of 11
                        ' characters gives a 21-character key before the v parameter.
                        Dim REPORT_URL As String = My.Settings.urlade & "cons/cons-services/rs/corrispettivi/dc/dettaglio/" & ricsing2.MyDate.Text.Replace("/", "") & "IT" & gridAutos("piva", indaut).Value.ToString & "?v=" & unixTime()
                        Dim request3 As HttpRequestMessage = New HttpRequestMessage(HttpMethod.[Get], REPORT_URL)
                        Using request3
                            ' Sends the token pair from the previous step back as request headers.
                            ' When the profile choice fails, the GoTo lands above with messag set,
                            ' so this block is skipped.
                            request3.Headers.Add("X-Token", xToken)
                            request3.Headers.Add("X-B2bcookie", xBCookie)
                            response = Await httpClient.SendAsync(request3)
                        End Using
                        responseString = response.Content.ReadAsStringAsync().Result
                        If response.StatusCode = HttpStatusCode.OK Then
                            ' A 200 body can still say no documents were found. The text is
                            ' matched case-insensitively and replaced by a notice that today's
                            ' data may only appear the next day.
                            If InStr(responseString.ToLower, "documenti non trovati") <> 0 Then
                                messag = "Nessun documento trovato nel 'Cassetto Fiscale' per la data selezionata. Se si tratta della data odierna questi potrebbero essere disponibili il giorno dopo."
                            Else
                                Dim DetResoAde As Esiti.DocumDettaglio
                                ' Newtonsoft throws on a body that does not fit DocumDettaglio,
                                ' and the outer Catch reports it.
                                DetResoAde = JsonConvert.DeserializeObject(Of Esiti.DocumDettaglio)(responseString)
                                ' Cash and electronic amounts are shown as currency. The total is
                                ' then computed by parsing those two formatted boxes back with
                                ' CDbl and adding them, not from the deserialized fields directly.
                                txtContanti.Text = CDbl(DetResoAde.pagatoContanti).ToString("C")
                                txtelettr.Text = CDbl(DetResoAde.pagatoElettronico).ToString("C")
                                txtTotaPag.Text = (CDbl(txtContanti.Text) + CDbl(txtelettr.Text)).ToString("C")
                                txtndoc.Text = DetResoAde.numeroDocCommerciali
                                txtpiva.Text = DetResoAde.piva
                                ' Adds one dgResAde row per listaAliquota entry and writes its
                                ' cells at index d.
                                For d = 0 To DetResoAde.listaAliquota.Count - 1
                                    dgResAde.Rows.Add()
                                    ' When natura is present, it fills both the rate cell and the
                                    ' description cell. Otherwise the rate cell gets aliquotaIva
                                    ' through CInt, which rounds half to even, so 10.5 shows as 10
                                    ' and 22 as 22.
                                    If IsNothing(DetResoAde.listaAliquota(d).natura) = False Then
                                        dgResAde("dgResAdeIva", d).Value = DetResoAde.listaAliquota(d).natura
                                        dgResAde("dgResAdeDescr", d).Value = DetResoAde.listaAliquota(d).natura
                                    Else
                                        dgResAde("dgResAdeIva", d).Value = CInt(DetResoAde.listaAliquota(d).aliquotaIva)
                                    End If
                                    ' imponibile, imposta, resi and annulli are each converted
                                    ' with CDbl into numeric cells.
                                    dgResAde("dgResAdeImp", d).Value = CDbl(DetResoAde.listaAliquota(d).imponibile)
                                    dgResAde("dgResAdeImpIVA", d).Value = CDbl(DetResoAde.listaAliquota(d).imposta)
                                    dgResAde("dgResAdeResi", d).Value = CDbl(DetResoAde.listaAliquota(d).resi)
                                    dgResAde("dgResAdeAnnulli", d).Value = CDbl(DetResoAde.listaAliquota(d).annulli)
                                Next
                                ' The summary's il field goes into dataResocon, which was blanked
                                ' at the start of the click.
                                dataResocon.MyDate.Text = DetResoAde.il
                                gbResoconAdE.BringToFront()
                                gbResoconAdE.Visible = True
                            End If
                        Else
                            messag = "Errore durante la ricerca dei dettagli del giorno : " & vbLf & response.ReasonPhrase
                        End If
                        End If
                    End If
                End Using
            Catch ex As Exception
                ' Any exception in this flow, including header lookup and JSON errors, ends up as
                ' the dialog message.
                messag = "Errore durante la connessione al 'Cassetto Fiscale' :" & vbLf & ex.Message
            End Try
            '****************************************************
            attesa.Visible = False
            ' Unlike the search flow there is no Exit Sub here; after the dialog the options group
            ' is re-enabled and the handler ends.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                gbOpzioni.Enabled = True
            End If
        End If
    End Sub

End Class
