Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.Net.Http
Imports HtmlAgilityPack
Imports Newtonsoft.Json

Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the receipt form: connection to the scontrini database, the binding sources, the
    ''' VAT and payment lists, the schools (datifatt), the saved lists and the free items. A load
    ''' error is left in messag, and cassa_Shown shows it and closes the form.
    ''' </summary>
    Private Sub cassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        messag = ""
        strMySqlConnS = New MySqlConnectionStringBuilder(strMySqlConn) With {.Database = "scontrini"}.ConnectionString
        bs = New BindingSource
        bsall = New BindingSource
        ' cmbIva/elIva show the rate; cmbIvacod/elIvacod hold, at the same index, the code
        ' printed on the receipt (a rate, or the exemption code and its description). Item 0 is
        ' the blank choice, two characters long: the lists' loops read the first two of each item.
        Dim aliquote() As String = {"  ", "22 %", "10 %", "5 %", "4 %", "N1 Escluse ex art. 15", "N2 Non soggette", "N3 Non imponibili", "N4 Esenti"}
        Dim codici() As String = {"", "22", "10", "5", "4", "N1 Escluse ex art. 15", "N2 Non soggette", "N3 Non imponibili", "N4 Esenti"}
        cmbIva.Items.Clear() : elIva.Items.Clear() : cmbIvacod.Items.Clear() : elIvacod.Items.Clear()
        cmbIva.Items.AddRange(aliquote) : elIva.Items.AddRange(aliquote)
        cmbIvacod.Items.AddRange(codici) : elIvacod.Items.AddRange(codici)
        cmbPagam.Items.Clear()
        cmbPagam.Items.AddRange(New Object() {"", "CONTANTI", "ELETTRONICO"})
        cmbPagam.SelectedIndex = 0
        cmbIva.SelectedIndex = 0
        elIva.SelectedIndex = 0
        ' Only the designer's columns are shown, in rows high enough for their font (Mono draws
        ' no text in a cell lower than its line; the first row, under hidden headers, has a top border).
        For Each g In {dgSelEle, dgSelDett, eleModelli, eledettagli, eledettfree, dgRic}
            g.AutoGenerateColumns = False
        Next
        dgSelEle.RowTemplate.Height = 23 : dgSelDett.RowTemplate.Height = 23
        caricadatifatt()
        cbAutArc.Items.Clear()
        cbAutArc.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        cbAutArc.SelectedIndex = 0
        autosR.Items.Clear()
        autosR.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        autresocon.Items.Clear()
        autresocon.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        If codautos.Items.Count = 2 Then codautos.SelectedIndex = 1
        If messag = "" Then caricaprecomp()
        ' Bound once bsall holds the lines: Mono's grid makes no columns for a source filled later.
        dgAllelenchi.DataSource = bsall
        If messag = "" Then caricadettfree()
        txtQta.Text = "1"
        timpo.Text = CDbl("0").ToString("C")
        labTotale.Text = CDbl("0").ToString("C")
    End Sub

    ''' <summary>
    ''' Loads the saved lists of this database into dgSelEle and all their lines into bsall
    ''' (shown by dgAllelenchi, filtered by list when one is picked).
    ''' </summary>
    Private Sub caricaprecomp()
        Dim elenchi As New DataTable
        Dim righe As New DataTable
        Try
            Using conn As New MySqlConnection(strMySqlConnS)
                conn.Open()
                Using cmd As New MySqlCommand("select * from precomp where dbname = @dbname order by nome asc", conn)
                    cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                    Using rdr = cmd.ExecuteReader
                        elenchi.Load(rdr)
                    End Using
                End Using
                Using cmd As New MySqlCommand("select dettprecom.* from dettprecom inner join precomp on precomp.idprecomp = dettprecom.precomp_idprecomp where precomp.dbname = @dbname order by descr asc", conn)
                    cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                    Using rdr = cmd.ExecuteReader
                        righe.Load(rdr)
                    End Using
                End Using
            End Using
            dgSelEle.DataSource = elenchi
            bsall.DataSource = righe
        Catch ex As Exception
            messag = "Errore durante il caricamento degli elenchi precompilati :" & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>Sums the line totals of the receipt into labTotale.</summary>
    Private Sub ricalcola()
        Dim totale As Double = 0
        For i As Integer = 0 To dgDett.Rows.Count - 1
            totale += CDbl(dgDett("dgTotDett", i).Value.ToString)
        Next
        labTotale.Text = totale.ToString("C")
    End Sub

    ''' <summary>A zero amount is cleared on entry so the user types the price directly.</summary>
    Private Sub timpo_GotFocus(sender As Object, e As EventArgs) Handles timpo.GotFocus
        If timpo.Text.Trim = "" OrElse CDbl(timpo.Text) = 0 Then timpo.Text = ""
    End Sub

    Private Sub elimp_GotFocus(sender As Object, e As EventArgs) Handles elImp.GotFocus
        If elImp.Text.Trim = "" OrElse CDbl(elImp.Text) = 0 Then elImp.Text = ""
    End Sub

    ''' <summary>Adds the line typed in txtDescr/txtQta/timpo/cmbIva to the receipt.</summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        If txtIdade.Text <> "" Then
            MsgBox("Il documento risulta già emesso, cliccare su 'CREA UN NUOVO DOCUMENTO'.")
            Exit Sub
        End If
        If txtDescr.Text.Trim = "" OrElse Val(txtQta.Text) <= 0 OrElse timpo.Text.Trim = "" OrElse Not IsNumeric(timpo.Text) OrElse cmbIva.SelectedIndex <= 0 Then
            MsgBox("Inserire descrizione, quantità, importo e aliquota IVA del dettaglio.")
            Exit Sub
        End If
        If CDbl(timpo.Text) <= 0 Then
            MsgBox("L'importo deve essere maggiore di zero.")
            Exit Sub
        End If
        dgDett.Rows.Add()
        Dim r As Integer = dgDett.RowCount - 1
        dgDett("dgDescrDett", r).Value = txtDescr.Text.Trim
        dgDett("dgqtaDett", r).Value = CInt(txtQta.Text)
        dgDett("dgImpDett", r).Value = CDbl(timpo.Text).ToString("C")
        dgDett("dgIvaDett", r).Value = cmbIva.SelectedItem.ToString.Substring(0, 2).Trim
        dgDett("dgIvaScoDett", r).Value = cmbIvacod.Items(cmbIva.SelectedIndex)
        dgDett("dgTotDett", r).Value = (CInt(txtQta.Text) * CDbl(timpo.Text)).ToString("C")
        ricalcola()
        txtDescr.Text = ""
        txtQta.Text = "1"
        timpo.Text = CDbl("0").ToString("C")
    End Sub

    ''' <summary>Puts the selected line back into the input fields and takes it off the receipt.</summary>
    Private Sub btnModDett_Click(sender As Object, e As EventArgs) Handles btnModDett.Click
        If dgDett.CurrentRow Is Nothing OrElse txtIdade.Text <> "" Then Exit Sub
        Dim r As Integer = dgDett.CurrentRow.Index
        txtDescr.Text = dgDett("dgDescrDett", r).Value.ToString
        txtQta.Text = dgDett("dgqtaDett", r).Value.ToString
        timpo.Text = dgDett("dgImpDett", r).Value.ToString
        For i As Integer = 1 To cmbIva.Items.Count - 1
            If cmbIva.Items(i).ToString.Substring(0, 2).Trim = dgDett("dgIvaDett", r).Value.ToString Then cmbIva.SelectedIndex = i : Exit For
        Next
        dgDett.Rows.RemoveAt(r)
        ricalcola()
    End Sub

    Private Sub btnDelDett_Click(sender As Object, e As EventArgs) Handles btnDelDett.Click
        If dgDett.CurrentRow Is Nothing OrElse txtIdade.Text <> "" Then Exit Sub
        If MsgBox("Si conferma di voler eliminare il dettaglio selezionato ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            dgDett.Rows.RemoveAt(dgDett.CurrentRow.Index)
            ricalcola()
        End If
    End Sub

    ''' <summary>Issues the sale document: checks school, payment and lines, then sends it (inviaade).</summary>
    Private Async Sub btnSendAdE_Click(sender As Object, e As EventArgs) Handles btnSendAdE.Click
        If txtIdade.Text <> "" Then
            MsgBox("Il documento risulta già emesso.")
            Exit Sub
        End If
        If codautos.SelectedIndex <= 0 OrElse cmbPagam.SelectedIndex <= 0 OrElse dgDett.Rows.Count = 0 Then
            MsgBox("Selezionare autoscuola, modalità di pagamento e inserire almeno un dettaglio.")
            Exit Sub
        End If
        Await inviaade("V", "")
    End Sub

    ''' <summary>
    ''' Voids the issued sale on screen: a document of the same lines, "ANNULLO", that refers to it
    ''' (riferimento/datariferim) is sent, and saving it marks the sale as voided (status A).
    ''' </summary>
    Private Async Sub btnAnnullo_Click(sender As Object, e As EventArgs) Handles btnAnnullo.Click
        If txtIdade.Text = "" OrElse txttiposco.Text = "ANNULLO" OrElse txtstatus.Text = "ANNULLATO" Then
            MsgBox("Richiamare dall'archivio un documento di vendita emesso.")
            Exit Sub
        End If
        If MsgBox("Si conferma l'annullamento del documento N° " & txtIdade.Text & " ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        Await inviaade("A", txtIdade.Text)
    End Sub

    ''' <summary>
    ''' Sends the document on screen to the tax agency: a sale (tipo "V") or the void ("A") of the
    ''' sale riferimento. On the agency's Esito its transaction id and progressive number are shown
    ''' and the document is saved as sent (salvadati); a refusal shows the agency's errors and
    ''' saves nothing.
    ''' </summary>
    Private Async Function inviaade(tipo As String, riferimento As String) As Task
        Dim documento As New Esiti.Documento With {.tipoOperazione = tipo, .progressivoCollegato = riferimento,
            .pagamento = If(cmbPagam.SelectedItem.ToString = "CONTANTI", "PC", "PE"), .ammontareComplessivo = CDec(labTotale.Text)}
        For i As Integer = 0 To dgDett.Rows.Count - 1
            documento.elementiContabili.Add(New Esiti.ElementoContabile With {.quantita = CDec(dgDett("dgqtaDett", i).Value), .descrizioneProdotto = dgDett("dgDescrDett", i).Value.ToString,
                .prezzoUnitario = CDec(dgDett("dgImpDett", i).Value), .aliquotaIVA = dgDett("dgIvaDett", i).Value.ToString.Trim, .totale = CDec(dgDett("dgTotDett", i).Value)})
        Next
        Dim risposta = Await chiamaade(Function(cli) cli.PostAsync(My.Settings.urlade & "ser/api/documenti/v1/doc/documenti/?v=" & unixTime(),
            New StringContent(JsonConvert.SerializeObject(documento), System.Text.Encoding.UTF8, "application/json")))
        Dim esito As Esiti.Esito = Nothing
        If risposta IsNot Nothing Then esito = JsonConvert.DeserializeObject(Of Esiti.Esito)(risposta)
        If esito IsNot Nothing AndAlso Not esito.esito Then
            messag = "Il 'Documento Commerciale' non è stato accettato dall'AdE :" & String.Concat(esito.errori.Select(Function(x) vbLf & x.codice & " - " & x.descrizione))
        End If
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Function
        End If
        If tipo = "A" Then
            txtriferim.Text = riferimento
            txtdatarif.Text = txtDataade.Text
            txttiposco.Text = "ANNULLO"
            txtidscontrino.Text = ""
        End If
        If txttiposco.Text = "" Then txttiposco.Text = "VENDITA"
        txtmodpagam.Text = cmbPagam.SelectedItem.ToString
        txtIdgeca.Text = esito.idtrx
        txtIdade.Text = esito.progressivo
        txtDataade.Text = Now.ToString("dd/MM/yyyy HH:mm:ss")
        txtImpo.Text = labTotale.Text
        txtstatus.Text = "INVIATO"
        salvadati("AGGIUNGI")
        rbContanti.Enabled = False
        rbElettronico.Enabled = False
        codautos.Enabled = False
    End Function

    ''' <summary>Asks the tax agency the state of the sent document on screen and saves it.</summary>
    Private Async Sub AggStato_Click(sender As Object, e As EventArgs) Handles AggStato.Click
        If txtIdade.Text = "" Then
            MsgBox("Il documento non risulta ancora emesso.")
            Exit Sub
        End If
        Dim risposta = Await chiamaade(Function(cli) cli.GetAsync(My.Settings.urlade & "ser/api/documenti/v1/doc/documenti/?numeroProgressivo=" &
            Uri.EscapeDataString(txtIdade.Text) & "&page=1&pages=0&perPage=100&start=1&v=" & unixTime()))
        If risposta IsNot Nothing Then
            Dim documento = JsonConvert.DeserializeObject(Of Esiti.Documresult)(risposta).elencoRisultati.FirstOrDefault
            If documento Is Nothing Then
                messag = "Il documento N° " & txtIdade.Text & " non risulta nel 'Cassetto Fiscale'."
            Else
                txtstatus.Text = If(documento.annulli = "A", "ANNULLATO", "INVIATO")
                salvadati("AGGIORNA")
                messag = "Stato del documento N° " & txtIdade.Text & " : " & txtstatus.Text
            End If
        End If
        msgeca.avviso.Text = messag
        msgeca.ShowDialog()
    End Sub

    ''' <summary>
    ''' Behind the wait panel, signs in to the tax agency's portal for the school on screen (its
    ''' data in gridAutos, as for the searches of BtnSendRic_Click), chooses its VAT number and
    ''' makes the request given. Returns the answer's text, or Nothing with the reason in messag.
    ''' </summary>
    Private Async Function chiamaade(richiesta As Func(Of HttpClient, Task(Of HttpResponseMessage))) As Task(Of String)
        messag = ""
        Dim a As Integer = -1
        For i As Integer = 0 To gridAutos.RowCount - 1
            If gridAutos("codautos", i).Value.ToString = codautos.SelectedItem.ToString Then a = i
        Next
        Dim dato = Function(c As String) gridAutos(c, a).Value.ToString.Trim
        If a < 0 OrElse dato("statodc") = "" Then
            messag = "Utente non abilitato ad utilizzare questo servizio. Rivolgersi al servizio assistenza WelteVo."
        ElseIf {"tipazdc", "cfazdc", "cfdc", "passdc", "pindc", "tiputdc"}.Any(Function(c) dato(c) = "") Then
            messag = "Alcuni dati necessari alla connessione con il 'Cassetto Fiscale' risultano mancanti. Se autorizzati ad utilizzare il servizio è possibile impostarli cliccando sul pulsante 'Impostazioni AdE' in basso o da 'Dati Autoscuola' in 'Impostazioni Ge.C.A."
        End If
        If messag <> "" Then Return Nothing
        Dim testo As String = Nothing
        Dim modulo = Function(corpo As String) New StringContent(corpo, System.Text.Encoding.UTF8, "application/x-www-form-urlencoded")
        msgattesa.Text = "Scambio dati in corso ..."
        attesa.BringToFront()
        attesa.Visible = True
        base.Enabled = False
        Try
            Using cli As New HttpClient(New HttpClientHandler())
                Dim url As String = My.Settings.urlade
                Await cli.GetAsync(url & "portale/web/guest")
                Dim pagina As New HtmlDocument
                pagina.LoadHtml(Await (Await cli.PostAsync(url & "portale/home?p_p_id=58&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_pos=3&p_p_col_count=4&_58_struts_action=%2Flogin%2Flogin",
                    modulo("_58_login=" & dato("cfdc") & "&_58_password=" & WebUtility.UrlEncode(DecryptData(dato("passdc"))) & "&_58_pin=" & WebUtility.UrlEncode(DecryptData(dato("pindc")))))).Content.ReadAsStringAsync())
                If pagina.GetElementbyId("utente") Is Nothing OrElse Not pagina.GetElementbyId("utente").InnerText.Contains(dato("cfdc")) Then
                    messag = "Impossibile procedere con l'operazione di invio." & vbLf & "I dati di accesso ai servizi dell'AdE per l'autoscuola selezionata non sono validi. Verificare e riprovare."
                    Return Nothing
                End If
                Dim auth = getBetween(pagina.DocumentNode.OuterHtml, "Liferay.authToken = '", "';")
                Await cli.GetAsync(url & "dp/api?v=" & unixTime())
                ' "Me stesso" (tiputdc 1) names the VAT number when the user has more than one; a
                ' delegate (2) acts for the school's.
                Dim scelta = "incarichiAction", corpo = "sceltaincarico=" & dato("piva") & "-FOL&tipoincaricante=incDiretto"
                If dato("tiputdc") = "1" Then
                    pagina.LoadHtml(Await cli.GetStringAsync(url & "portale/scelta-utenza-lavoro"))
                    Dim opzioni = pagina.DocumentNode.SelectNodes("//select[@id='sceltapiva']/option[@value!='']")
                    scelta = "meStessoAction"
                    corpo = "tipoutenza=Me stesso" & If(opzioni IsNot Nothing AndAlso opzioni.Count > 1, "&sceltapiva=" & dato("piva"), "")
                End If
                pagina.LoadHtml(Await (Await cli.PostAsync(url & "portale/scelta-utenza-lavoro?p_auth=" & auth & "&p_p_id=SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet&p_p_lifecycle=1&p_p_state=normal&p_p_mode=view&p_p_col_id=column-1&p_p_col_count=1&_SceltaUtenzaLavoro_WAR_SceltaUtenzaLavoroportlet_javax.portlet.action=" & scelta,
                    modulo(corpo))).Content.ReadAsStringAsync())
                Dim utenza = If(pagina.DocumentNode.SelectSingleNode("//p[@class='piva_utenza_lavoro']"), pagina.GetElementbyId("per-conto"))
                If utenza Is Nothing OrElse Not utenza.InnerText.Contains(dato("piva")) Then
                    messag = "Impossibile procedere con l'operazione di invio." & vbLf & "Il soggetto incaricato impostato (" & dato("cfdc") & "), non è autorizzato ad operare sul sito dell'AdE per l'autoscuola selezionata."
                    Return Nothing
                End If
                Dim adesione = Await cli.GetAsync(url & "ser/api/fatture/v1/ul/me/adesione/stato/")
                If adesione.StatusCode <> HttpStatusCode.OK AndAlso adesione.StatusCode <> HttpStatusCode.NotFound Then
                    messag = "Errore durante l'accesso al servizio 'Fatture e Corrispettivi' : " & vbLf & adesione.ReasonPhrase
                    Return Nothing
                End If
                Dim risposta = Await richiesta(cli)
                testo = Await risposta.Content.ReadAsStringAsync()
                If Not risposta.IsSuccessStatusCode Then
                    messag = "Errore durante lo scambio dati con il 'Cassetto Fiscale' : " & vbLf & risposta.ReasonPhrase
                    testo = Nothing
                End If
            End Using
        Catch ex As Exception
            messag = "Errore durante la connessione al 'Cassetto Fiscale' :" & vbLf & ex.Message
        Finally
            attesa.Visible = False
            base.Enabled = True
        End Try
        Return testo
    End Function

    ''' <summary>The issued document's reference by WhatsApp to the number in txttel.</summary>
    Private Sub btnWA_Click(sender As Object, e As EventArgs) Handles btnWA.Click
        apriwhatsapp(txttel.Text, "Scontrino Elettronico N° " & txtIdade.Text & " del " & txtDataade.Text & " - importo " & txtImpo.Text)
    End Sub

    ''' <summary>Receipt options (print, e-mail, WhatsApp) of the document on screen.</summary>
    Private Sub btnScontrino_Click(sender As Object, e As EventArgs) Handles btnScontrino.Click
        If txtIdade.Text = "" Then
            MsgBox("Il documento non risulta ancora emesso.")
            Exit Sub
        End If
        gbStaScon.BringToFront()
        gbStaScon.Visible = True
        base.Enabled = False
    End Sub

End Class
