' Runs one portal operation chosen by the text of azione. For some actions it first fetches the
' portal home page and reads the returned HTML to see whether a session is already active. When
' that check is skipped or does not end in "ok", it calls connettitiAsync and only then dispatches
' to the routine for the action. Batch actions walk the rows of grids on other forms, awaiting a
' per-row routine whose string result means stop, retry the same row, carry on, or write a message
' into the row. The shared fields arresta, cosa, messag, token and documHttp carry state between
' steps; arresta is polled throughout so a stop request ends the run early, and the final cosa is
' copied to DATO.
Imports System
Imports System.Data.OleDb.OleDbConnection
Imports System.Windows.Forms
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports HtmlAgilityPack
Imports System.Web.HttpUtility

Partial Public Class connessioneportalenew
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Async entry point for the whole operation; every early Exit Function skips the final
    ''' bsloc.Dispose and the DATO assignment, so DATO keeps its previous value on those paths.
    ''' </summary>
    Private Async Function Button1_Click(ByVal sender As Object, ByVal e As EventArgs) As Task
        ' Clears any earlier stop request; arresta is checked before and after each await so that
        ' setting it elsewhere ends this run at the next check.
        arresta = False
        attesa.BringToFront()
        attesa.Visible = True

        ' Emptying cosa means any action outside the probe list below always goes through
        ' connettitiAsync, because "" is not "ok".
        cosa = ""
        ' Only these actions probe for an existing session first; all other actions connect
        ' unconditionally.
        If azione.Text = "ADDCIA" Or azione.Text = "PATENTEAUPLOAD" Or azione.Text = "PATENTEAMOD" Or azione.Text = "CAMBIOCODICE2" Or azione.Text = "STAMPAFRPATA" Or azione.Text = "PATENTEANEW" Or azione.Text = "RITENTAPATA" Then
            msgattesa.Text = "Verifica Presenza Connessione Attiva"
            ' An empty response ends the run below without connecting, so InviaGetRequest
            ' returning "" acts as a failure signal here.
            Dim docrisp As String = Await InviaGetRequest(linkdestinazione.Text, "Home Page Portale")
            If arresta = False Then
                If docrisp <> "" Then
                    Try
                        cosa = ""
                        messag = ""
                        documHttp.LoadHtml(docrisp)
                        Dim attr As HtmlNode
                        ' Descendants yields elements in document order, outer before inner, and
                        ' an outer element's InnerHtml and InnerText include everything inside it.
                        ' The text-search branches can therefore match an enclosing element, even
                        ' the root, before the id and class branches reach the inner element, so
                        ' the order of the ElseIf branches decides the outcome. The first match
                        ' sets cosa and stops the scan.
                        For Each attr In documHttp.DocumentNode.Descendants
                            If arresta Then Exit Function
                            If attr.HasClass("errore-desc") Or attr.HasClass("errori") Then
                                messag = attr.InnerText.Trim
                                cosa = "login"
                                Exit For
                            ElseIf attr.Id = "login-user" And InStr(attr.InnerHtml, "itnull") Then
                                cosa = "login"
                                Exit For
                            ElseIf InStr(attr.InnerHtml.Trim, "a pagina cercata non esiste") Then
                                cosa = "nonesiste"
                                Exit For
                            ElseIf attr.Id = "LoginFom_button_value_login" Or attr.HasClass("img_accedi") Then
                                cosa = "login"
                                Exit For
                            ElseIf attr.Id = "label.menu.cqc.pat.ita.pren" Or attr.Id = "Sessioni Approvate - Cons." Then
                                cosa = "ok"
                                Exit For
                            ElseIf InStr(attr.InnerHtml, "/SSO/SSOLogin/DispatcherEntry_executeDispatch.action?") Then
                                cosa = "pin"
                                Exit For
                            ElseIf InStr(attr.InnerText, "dalle 08:00 alle 21:00") Then
                                cosa = "errore"
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, sono disponibili dalle 08:00 alle 21:00."
                                Exit For
                            ElseIf InStr(attr.InnerText, "non è momentaneamente disponibile") Then
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, non sono al momento disponibili."
                                cosa = "errore"
                                Exit For
                            End If
                        Next
                    Catch ex As Exception

                    End Try
                    ' Only "errore" is shown and ends the run; every other non-"ok" value falls
                    ' through to the connection step.
                    If cosa = "errore" Then
                        msgeca.avviso.Text = messag.ToString.Trim
                        msgeca.ShowDialog()
                        Exit Function
                    End If
                Else
                    Exit Function
                End If
            Else
                Exit Function
            End If
        End If
        ' Defaults to "ok" so that when the probe found an active session the dispatch below runs
        ' without calling connettitiAsync.
        Dim esitoconnessione As String = "ok"
        If cosa <> "ok" Then
            ' Reset again so a stop requested during the probe does not abort the fresh connection
            ' attempt.
            arresta = False
            msgattesa.Text = "Inizio Procedura di Connessione"
            esitoconnessione = Await connettitiAsync()
        End If

        ' Each action has its own If; the literals are all different, so for a given azione.Text
        ' only one of these blocks matches.
        If esitoconnessione = "ok" Then
            If azione.Text = "ADDCIA" Then
                Await addcia()
            End If
            If azione.Text = "CAMBIOCODICE1" Then
                Await CAMBIOCODICE1()
            End If
            If azione.Text = "CAMBIOCODICE2" Then
                Await cambiocodice2()
            End If

            If azione.Text = "ATTESTATOPATA" Then
                Await ATTESTATOPATA()
            End If
            If azione.Text = "PATENTEAUPLOAD" Then
                Await PATENTEAUPLOAD()
            End If
            If azione.Text = "RITENTAPATA" Then
                Await RITENTAPATA()
            End If
            If azione.Text = "STAMPAFRPATA" Then
                Await STAMPAFRPATA()
            End If
            If azione.Text = "AGGIORNAPATA" Then
                Await AGGIORNAPATA(True)
            End If

            If azione.Text = "AGGIORNA2PATA" Then
                Await AGGIORNAPATA(False)
            End If

            If azione.Text = "LEZIONEPATA" Then
                Await LEZIONEPATA()
            End If

            If azione.Text = "PATENTEANEW" Then
                ' Lower-casing the literal changes nothing; the routine receives "new", "mod" or
                ' "del" to pick the operation.
                Await PATENTEANOESAMI("new".ToLower)
            End If

            If azione.Text = "PATENTEAMOD" Then
                Await PATENTEANOESAMI("mod".ToLower)
            End If

            If azione.Text = "PATENTEADEL" Then
                Await PATENTEANOESAMI("del".ToLower)
            End If

            If azione.Text = "ANOMALIA" Then
                Await cercaanomalia()
            End If

            If azione.Text = "RECUPERADAMARCA" Then
                Await recuperadamarca(Portale.txtProtocollo.Text)
            End If

            If azione.Text = "RECUPERA" Then
                Await recupera()
            End If

            If azione.Text = "CV" Then
                Await verificarinnovoemissionerinnovo()
            End If
            If azione.Text = "NR" Then
                Await verificaemissionenuova(VALORE.Text)
            End If

            If azione.Text = "DP" Then
                Await verificaemissionedupl()
            End If
            If azione.Text = "PC" Then
                Await verificaemissionecqc()
            End If
            If azione.Text = "RECUPERAVECCHI" Then
                Await visualizzadaprotocollo()
            End If
            If azione.Text = "VERIFICA" Then
                Await verificaesistenzapatente()
            End If
            If azione.Text = "RINNOVABILITA" Then
                Await verrinnovab()
            End If
            If azione.Text = "VERIFICAFOTO" Then
                ' No portal call is made for this action; it only needs the connection, and
                ' "FATTO" reaches the caller through DATO at the end.
                cosa = "FATTO"

            End If
            If azione.Text = "SCHEDACANDIDATOESAMICAN" Then
                attesa.BringToFront()
                If arresta Then Exit Function
                Dim esitoscarica As String = ""
                ' Downloads the exam form for the protocol in the current row of
                ' esamican.eleAcconti, passing the row index along.
                esitoscarica = Await scaricaschedaesame(esamican.eleAcconti.Item("eleprotocollo", esamican.eleAcconti.CurrentRow.Index).Value.ToString, esamican.eleAcconti.CurrentRow.Index)
                ' A result of "fine" always ends the run; any other result ends it only if a stop
                ' was requested.
                If esitoscarica <> "fine" Then
                    If arresta Then Exit Function
                Else
                    Exit Function
                End If
                If esitoscarica = "cancella" Then
                    ' "cancella" is reported as an error only once more than a day has passed
                    ' since the session date in the row. For example, with a session date of 10/03
                    ' the message appears from 11/03 at the same time onwards. CDate parses the
                    ' cell text with the current culture.
                    If Now > CDate(esamican.eleAcconti.Item("eledata", esamican.eleAcconti.CurrentRow.Index).Value.ToString).AddDays(1) Then
                        MessageBox.Show("Il candidato " & esamican.lcognome.Text & " non risulta nella sessione del " & esamican.eleAcconti.Item("eledata", esamican.eleAcconti.CurrentRow.Index).Value.ToString & " o la sessione non risulta 'CHIUSA'.", "Errore Sessione Esami", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Function
                    End If
                End If
            End If
            If azione.Text = "DATEEDESAMI" Then
                If arresta Then Exit Function
                Dim documento As String = ""
                ' Loads the search page of completed exam sessions to obtain the form token that
                ' must be present before any row is processed.
                documento = Await InviaGetRequest(My.Settings.urlministero & "prenotazione/sessioneEsameAbilitazioneEP/Read_initActionVerbaliSvoltiConseguimento.action?pageStatus=SEARCH", "Home Page Esami")
                If arresta = False Then
                    If documento <> "" Then
                        documHttp.LoadHtml(documento)
                        For Each node As HtmlAgilityPack.HtmlNode In documHttp.DocumentNode.Descendants
                            If arresta Then Exit Function
                            ' Either of the two hidden inputs supplies the token; its value is
                            ' kept in the shared token field and cosa becomes "ok".
                            If node.GetAttributeValue("name", "") = "tokenSearchDisponibilitaSessioneEsameEP" Or node.GetAttributeValue("name", "") = "tokenSearchSessioneEsameAbilitazioneEP" Then
                                token = node.GetAttributeValue("value", "")
                                cosa = "ok"
                                Exit For
                            ElseIf node.HasClass("errore-desc") Or node.HasClass("errori") Then
                                messag = node.InnerText.Trim
                                cosa = "errore"
                                Exit For
                            ElseIf node.HasClass("messaggio") Then
                                messag = node.InnerText.Trim
                                cosa = "messaggio"
                                Exit For
                            ElseIf InStr(node.InnerText, "dalle 08:00 alle 21:00") Then
                                cosa = "errore"
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, sono disponibili dalle 08:00 alle 21:00."
                                Exit For
                            ElseIf InStr(node.InnerText, "non è momentaneamente disponibile") Then
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere non sono al momento disponibili."
                                cosa = "errore"
                                Exit For

                            End If
                        Next
                        If arresta Then Exit Function
                        ' Anything other than "ok" stops the batch, including a plain "messaggio"
                        ' notice; when no text was captured a generic retry message is shown.
                        If cosa <> "ok" Then
                            If messag <> "" Then
                                msgeca.avviso.Text = messag
                            Else
                                msgeca.avviso.Text = "Errore durante la procedura di 'Ricerca Codici Località', riprovare."
                            End If
                            msgeca.ShowDialog()
                            Exit Function
                        End If
                        If arresta Then Exit Function
                        attesa.BringToFront()
                        If arresta Then Exit Function
                        Dim esito As String = ""
                        Dim i As Integer = 0
                        Dim tot As Integer = 0
                        ' The upper bound is fixed once here, so rows added to the grid during the
                        ' loop are not visited.
                        tot = sistArchivi.eleIscritti.RowCount - 1
                        For i = 0 To tot
                            If arresta Then Exit Function
                            sistArchivi.eleIscritti.ClearSelection()
                            ' Moving the current cell and selecting the row keeps the grid showing
                            ' which candidate is being processed.
                            sistArchivi.eleIscritti.CurrentCell = sistArchivi.eleIscritti.Item("eleesito", i)
                            sistArchivi.eleIscritti.CurrentRow.Selected = True
                            ' Shows a 1-based counter: row index 0 in a 5-row grid reads "N ° 1 DI
                            ' 5".
                            sistArchivi.esitooperazione.Text = "ELABORAZIONE IN CORSO DELLA RICHIESTA N ° " & i + 1 & " DI " & sistArchivi.eleIscritti.RowCount.ToString
                            ' Only rows that have an elestatino value and no esito yet are sent;
                            ' rows already given an esito are skipped, so a second run resumes
                            ' where the first stopped.
                            If Not IsDBNull(sistArchivi.eleIscritti.Item("elestatino", i).Value) And IsNothing(sistArchivi.eleIscritti.Item("eleesito", i).Value) Then
                                msgattesa.Text = "Recupero Date Esami di '" & sistArchivi.eleIscritti.Item("elecogn", i).Value.ToString & " " & sistArchivi.eleIscritti.Item("elenom", i).Value.ToString & "'"
                                attesa.Visible = True
                                ' prelevaesame returns a status string: "fine" ends the batch and
                                ' "rifallo" asks for the same row again.
                                esito = Await prelevaesame(sistArchivi.eleIscritti.Item("elestatino", i).Value.ToString, i)
                                If esito = "fine" Then
                                    Exit For
                                ElseIf esito = "rifallo" Then
                                    ' Decrementing i makes Next land on the same row again: i = 3
                                    ' becomes 2, then Next brings it back to 3.
                                    i = i - 1
                                End If
                            End If
                        Next
                    Else
                        Exit Function
                    End If
                Else
                    Exit Function
                End If
            End If

            ' ESITI walks every candidate row of preTeoria.eleCandidati, while SCHEDA handles only
            ' the row that is currently selected.
            If azione.Text = "ESITI" Or azione.Text = "SCHEDA" Then
                Dim documento As String = ""
                Dim esito As String = ""
                Dim i As Integer = 0
                Dim tot As Integer = 0
                Dim partenza As Integer
                partenza = 0
                tot = 0
                documento = Await InviaGetRequest(My.Settings.urlministero & "prenotazione/sessioneEsameAbilitazioneEP/Read_initActionVerbaliSvoltiConseguimento.action?pageStatus=SEARCH", "Home Page Esami")
                If arresta = False Then
                    If documento <> "" Then
                        documHttp.LoadHtml(documento)
                        For Each node As HtmlAgilityPack.HtmlNode In documHttp.DocumentNode.Descendants
                            If arresta Then Exit Function
                            ' Unlike DATEEDESAMI, only the tokenSearchDisponibilitaSessioneEsameEP
                            ' input is accepted as the token source here.
                            If node.GetAttributeValue("name", "") = "tokenSearchDisponibilitaSessioneEsameEP" Then
                                token = node.GetAttributeValue("value", "")
                                cosa = "ok"
                                Exit For
                            ElseIf node.HasClass("errore-desc") Or node.HasClass("errori") Then
                                messag = node.InnerText.Trim
                                cosa = "errore"
                                Exit For
                            ElseIf node.HasClass("messaggio") Then
                                messag = node.InnerText.Trim
                                cosa = "messaggio"
                                Exit For
                            ElseIf InStr(node.InnerText, "dalle 08:00 alle 21:00") Then
                                cosa = "errore"
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere, sono disponibili dalle 08:00 alle 21:00."
                                Exit For
                            ElseIf InStr(node.InnerText, "non è momentaneamente disponibile") Then
                                messag = "I servizi de 'Il Portale dell'Automobilista' a cui si tenta di accedere non sono al momento disponibili."
                                cosa = "errore"
                                Exit For
                            End If
                        Next
                        If arresta Then Exit Function
                        If cosa <> "ok" Then
                            If messag <> "" Then
                                msgeca.avviso.Text = messag
                            Else
                                msgeca.avviso.Text = "Errore durante la procedura di 'Ricerca Codici Località', riprovare."
                            End If
                            msgeca.ShowDialog()
                            Exit Function
                        End If
                        Dim esitobus As String = ""
                        tot = 0
                        i = 0
                        ' For ESITI the range is 0 to the last row; partenza stays 0.
                        If azione.Text = "ESITI" Then tot = preTeoria.eleCandidati.RowCount - 1
                        If azione.Text = "SCHEDA" Then
                            ' For SCHEDA start and end are the same index, so the loop body runs
                            ' exactly once, for the selected row.
                            partenza = preTeoria.eleCandidati.CurrentRow.Index
                            tot = partenza
                        End If
                        For i = partenza To tot
                            ' Rows with no surname are skipped without calling the portal.
                            If Not IsNothing(preTeoria.eleCandidati.Item("elecognome", i).Value) Then
                                If arresta Then Exit Function
                                msgattesa.Text = "Recupero Esito '" & preTeoria.eleCandidati.Item("elecognome", i).Value.ToString & "'"
                                esitobus = Await prelevaesame(preTeoria.eleCandidati.Item("elestatino", i).Value.ToString, i)
                                If esitobus = "fine" Then Exit For
                                ' Assigning i to itself leaves the index unchanged, so after
                                ' "rifallo" or "cancella" the loop simply moves on to the next
                                ' row.
                                If esitobus = "rifallo" Then
                                    i = i
                                ElseIf esitobus = "cancella" Then
                                End If
                                If arresta Then Exit Function
                            End If
                        Next
                    Else
                        Exit Function
                    End If
                Else
                    Exit Function
                End If
            End If
            ' Goes through preGuida.eleCandidati and calls verificaemissionenuovaperguida for each
            ' row that has an elestatino value.
            If azione.Text = "ESITIEPATENTI" Then
                If arresta Then Exit Function
                Dim risultato As String = "continua"
                Dim tot As Integer = preGuida.eleCandidati.RowCount - 1
                Dim i As Integer = 0
                For i = 0 To tot
                    If Not IsNothing(preGuida.eleCandidati.Item("elestatino", i).Value) Then
                        ' Once a call returns anything other than "continua", later rows are still
                        ' visited by the loop but no further calls are made; "fine" leaves the
                        ' loop at once.
                        If risultato = "continua" Then
                            msgattesa.Text = "Recupero Esito '" & preGuida.eleCandidati.Item("elecognome", i).Value.ToString & "'"
                            If risultato = "fine" Then Exit For
                            risultato = Await verificaemissionenuovaperguida(i)
                            If risultato = "fine" Then Exit For
                        End If

                    End If
                Next
            End If

            ' Fetches licence data for each row of formdariempirePORT.eleIscritti and then its
            ' archive data, saving complete records through salvadati.
            If azione.Text = "RECUPERAARCHIVIO" Then
                If arresta Then Exit Function
                attesa.BringToFront()
                If arresta Then Exit Function
                Dim esito As String = ""
                Dim i As Integer = 0
                Dim tot As Integer = 0
                tot = formdariempirePORT.eleIscritti.RowCount - 1
                Dim codf As String = ""
                Dim primacf As String = ""
                ' prendo marks a row whose elecodf is already in the codicifiscali list, meaning
                ' it was handled earlier in this session; such rows only get a message.
                Dim prendo As Boolean = False
                ' Scrolls the grid back to its first row before processing starts.
                formdariempirePORT.eleIscritti.FirstDisplayedCell = formdariempirePORT.eleIscritti.Item("elemessagi", 0)
                For i = 0 To tot
                    prendo = False
                    If arresta Then Exit Function
                    esito = ""
                    ' Clears the target form's fields before each row, so values from the previous
                    ' candidate cannot leak into the next save.
                    formdariempirePORT.svuotatutto()
                    ' primacf = "XX" is the retry marker. When set, the row's values are not read
                    ' again, so codf keeps the licence number taken from the previous result, and
                    ' primacf is cleared at 398 so the next lookup uses codf only.
                    If primacf <> "XX" Then
                        formdariempirePORT.eleIscritti.ClearSelection()
                        formdariempirePORT.eleIscritti.CurrentCell = formdariempirePORT.eleIscritti.Item("elemessagi", i)
                        formdariempirePORT.eleIscritti.CurrentRow.Selected = True
                        If formdariempirePORT.eleIscritti.Item("elecodf", i).Value.ToString <> "" Then
                            For x = 0 To formdariempirePORT.codicifiscali.Items.Count - 1
                                If formdariempirePORT.codicifiscali.Items.Item(x) = formdariempirePORT.eleIscritti.Item("elecodf", i).Value.ToString Then
                                    formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = "Elaborazione già effettuata in questa sessione."
                                    prendo = True
                                    Exit For
                                End If
                            Next
                        End If
                        primacf = ""
                        codf = ""
                        If arresta Then Exit Function
                        ' primacf takes the upper-cased elecodf and codf the upper-cased
                        ' elenpatente; either stays "" when its cell is DBNull or empty.
                        If Not IsDBNull(formdariempirePORT.eleIscritti.Item("elecodf", i).Value) Then
                            If formdariempirePORT.eleIscritti.Item("elecodf", i).Value.ToString <> "" Then
                                primacf = formdariempirePORT.eleIscritti.Item("elecodf", i).Value.ToString.ToUpper
                            End If
                        End If
                        If Not IsDBNull(formdariempirePORT.eleIscritti.Item("elenpatente", i).Value) Then
                            If formdariempirePORT.eleIscritti.Item("elenpatente", i).Value.ToString <> "" Then
                                codf = formdariempirePORT.eleIscritti.Item("elenpatente", i).Value.ToString.ToUpper
                            End If
                        End If
                    Else
                        primacf = ""
                    End If
                    If prendo = False Then
                        If arresta Then Exit Function
                        ' The status text shows the name when it is known, otherwise the elecodf
                        ' value, otherwise the licence number, matching which key the lookup will
                        ' rely on.
                        If formdariempirePORT.eleIscritti.Item("eleCognome", i).Value.ToString <> "SCONOSCIUTO" Then
                            msgattesa.Text = "Recupero Dati Patente di '" & formdariempirePORT.eleIscritti.Item("eleCognome", i).Value.ToString & " " & formdariempirePORT.eleIscritti.Item("eleNome", i).Value.ToString & "'"
                        ElseIf primacf <> "" And primacf <> "XX" Then
                            msgattesa.Text = "Recupero Dati dal Codice Fiscale '" & primacf & "'"

                        Else
                            msgattesa.Text = "Recupero Dati dalla Patente N° '" & codf & "'"

                        End If
                        attesa.Visible = True
                        ' recuperanpatente receives the licence number and the elecodf value and
                        ' answers with a status string that the branches below interpret.
                        esito = Await recuperanpatente(codf, primacf)
                        If arresta Then Exit Function
                        ' "FINE" ends the whole batch; rows after it are left untouched.
                        If esito = "FINE" Then Exit For
                        ' A "RIFALLO" result carries a licence number after its first seven
                        ' characters. For example, "RIFALLOAB123" gives codf = "AB123", and with i
                        ' decremented and primacf set to "XX" the same row is looked up again by
                        ' that number alone.
                        If InStr(esito, "RIFALLO") Then
                            i = i - 1
                            codf = esito.Substring(7)
                            primacf = "XX"
                        ElseIf esito = "NONESISTE" Then
                            i = i - 1
                        ElseIf esito = "CERCAPATENTE" Then
                            If codf <> "" Then
                                i = i - 1
                                primacf = "XX"
                            Else
                                formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = "Codice Fiscale non presente nell'archivio del CED."
                            End If
                        ElseIf esito = "MANCACF" Then
                            If formdariempirePORT.eleIscritti.Item("eleCognome", i).Value.ToString <> "SCONOSCIUTO" And codf <> "" Then
                                formdariempirePORT.npatposs.text = codf
                                formdariempirePORT.cog.Text = formdariempirePORT.eleIscritti.Item("eleCognome", i).Value.ToString
                                esito = "FATTO"
                            Else
                                formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = "Patente mancante di Codice Fiscale nell'archivio del CED."
                            End If
                        Else
                            If arresta Then Exit Function
                            ' Error results have the form "ERRORE" plus text. The length check
                            ' keeps Substring valid and skips a bare "ERRORE", so "ERRORECF
                            ' errato" writes "CF errato" into the row.
                            If esito.Length > 6 Then
                                If esito.Substring(0, 6) = "ERRORE" Then
                                    formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = esito.Substring(6)
                                End If
                            End If
                        End If
                    End If

                    ' Reached only after a successful lookup or after the MANCACF case above; the
                    ' archive step returns status codes with the same meaning as the lookup's.
                    If esito = "FATTO" Then
                        If arresta Then Exit Function
                        esito = Await recuperaarchivioAsync()
                        If arresta Then Exit Function
                        ' The text after the first seven characters becomes the licence number for
                        ' the retry, as in the lookup step, and the row is repeated in "XX" mode.
                        If InStr(esito, "RIFALLO") Then
                            i = i - 1
                            codf = esito.Substring(7)
                            primacf = "XX"
                        End If
                        If esito = "FINE" Then Exit For
                        If esito = "NONESISTE" Then i = i - 1
                        If esito.Length > 6 Then
                            If esito.Substring(0, 6) = "ERRORE" Then
                                formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = esito.Substring(6)
                            End If
                        End If
                        ' Only "COMPLETO" saves. codcand must hold an integer for CInt to succeed,
                        ' and the row message reports either success or the text returned by
                        ' salvadati.
                        If esito = "COMPLETO" Then
                            Dim risultaggiorna As String = ""
                            risultaggiorna = formdariempirePORT.salvadati(CInt(formdariempirePORT.eleIscritti.Item("codcand", i).Value.ToString), i)
                            If risultaggiorna = "OK" Then
                                formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = "Aggiornamento ed inserimento in archivio patenti effettuato correttamente."
                            Else
                                formdariempirePORT.eleIscritti.Item("elemessagi", i).Value = "Errore :" & risultaggiorna
                            End If
                        End If
                    End If
                Next
            End If
        End If
        ' Reached only when no Exit Function was taken; DATO receives the last value of cosa, such
        ' as "ok" from the probe or "FATTO" for VERIFICAFOTO.
        bsloc.Dispose()
        DATO = cosa
    End Function

End Class
