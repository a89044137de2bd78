' Saves one driving-licence renewal from an XML reply into MySQL, switches the form's panels for
' each list choice, and requests one booking's detail from a SOAP service. salvarinnovi reads the
' XML in RT1.Text and maps the renewal state through two parallel lists. It then writes to several
' tables inside one transaction and reports the result in the eleesito cell of the grid row. The
' list handler sets panel and button visibility before calling caricarinnovi with a two-letter
' state code. visualizzarich builds the request, sends it through inviows and hands the reply to
' leggiWsRisposta, checking the shared arresta flag between steps.
Imports MySql.Data.MySqlClient
Imports System.Xml

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RT1.Text must already hold the reply XML. LoadXml and the two date conversions below run
    ''' outside any Try, so malformed XML or an unreadable date throws to the caller before any
    ''' database work starts. ncodiscr is the key used in every WHERE clause and insert, and
    ''' nrigogriglia picks the grid row that supplies the marca and name and receives the outcome
    ''' text.
    ''' </summary>
    Private Sub salvarinnovi(ByVal nrigogriglia As Integer, ByVal ncodiscr As Integer, ByVal sAutos As String)     ' salva in archivio i dati del rinnovo
        Dim sestrpaga As String = ""       ' estremo pagamento (quetanza o bonifico)
        Dim srinnonuovo As String = ""          'flag nuovo patente
        Dim sdatainse As String = ""       'data domanda nei dati aggiuntivi
        Dim spatente As String = ""              ' numero patente
        Dim sdatarila As String = ""        ' data rilascio patente
        Dim sFoto As String = ""                ' eventuali riferimenti doc. digitale foto
        Dim sfirma As String = ""               ' eventuali riferimenti doc digitale firma
        Dim dt As New DataTable : Dim r As Integer         ' per estrazione tabelle documentali

        Dim sSql As String = ""                   ' stringa sql
        ' acquisizione dati iscritto 
        Dim docWs As New XmlDocument
        docWs.LoadXml(RT1.Text)    ' carica documento xml letto
        ' ricerca stato del rinnovo
        If docWs.GetElementsByTagName("pren:StatoRichiestaRinnovo").Count > 0 Then
            ' rstatorichiesta and rstatorichiestacod are parallel lists: the index of the matching
            ' text selects the code. If the text at index 2 matches, the code at index 2 is used.
            ' If nothing matches, srinnonuovo stays empty, so the stato column is left as it is
            ' and the agenda step later takes the insert path.
            For i = 0 To rstatorichiesta.Items.Count - 1
                If rstatorichiesta.Items(i).ToString = docWs.GetElementsByTagName("pren:StatoRichiestaRinnovo").Item(0).InnerText Then
                    srinnonuovo = rstatorichiestacod.Items(i).ToString
                    Exit For
                End If
            Next
        End If
        If docWs.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
            ' The date is stored as dd/MM/yyyy text, and later steps read it back with CDate to
            ' fill datamarca and the agenda activation date.
            sdatainse = Format(CDate(docWs.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If
        If docWs.GetElementsByTagName("pren:estremoDiPagamento").Count > 0 Then
            sestrpaga = docWs.GetElementsByTagName("pren:estremoDiPagamento").Item(0).InnerText
        End If

        ' leggi patente
        If docWs.GetElementsByTagName("pren:patente").Count > 0 Then
            spatente = docWs.GetElementsByTagName("pren:patente").Item(0).InnerText
        End If
        ' leggi data rilascio
        If docWs.GetElementsByTagName("pren:dataRilascio").Count > 0 Then
            ' An empty dataRilascio element leaves sdatarila empty, so the licence upsert below
            ' neither formats nor overwrites the release date.
            If docWs.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText <> "" Then
                sdatarila = Format(CDate(docWs.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText), "dd/MM/yyyy").ToString
            End If
        End If
        ' leggi eventuale archivio docuementale
        ' leggi eventuale documento foto
        If docWs.GetElementsByTagName("pren:foto").Count > 0 Then
            sFoto = docWs.GetElementsByTagName("pren:foto").Item(0).InnerText

        End If
        ' leggi eventuale documento firma
        If docWs.GetElementsByTagName("pren:firma").Count > 0 Then
            sfirma = docWs.GetElementsByTagName("pren:firma").Item(0).InnerText
        End If
        ' ############################ inizio acquisizione in archivio dei dati
        messag = ""
        ' commgecax and OleDbTranx are class-level fields. A new command is created on each call
        ' and both are disposed before the method returns.
        commgecax = New MySqlCommand
        Try
            Using OleDbConnT1 As New MySqlConnection(strMySqlConn)
                OleDbConnT1.Open()
                commgecax.Connection = OleDbConnT1
                ' Every statement below uses this one transaction, so the renewal, payment,
                ' licence, photo and agenda changes are committed together or rolled back
                ' together.
                OleDbTranx = OleDbConnT1.BeginTransaction      ' richiedi inizio transazione
                commgecax.Transaction = OleDbTranx
                Try
                    ' The SET list grows with the values found, and the ? placeholders are
                    ' positional. Parameters must therefore be added in the same order the clauses
                    ' are appended: marcaoperativa, stato, datamarca. With only a date present,
                    ' the SQL becomes marcaoperativa = ?, datamarca = ? and it gets exactly two
                    ' parameters.
                    sSql = "UPDATE rinnovi Set marcaoperativa = ?"
                    ' aggiorna stato del rinnovo
                    If srinnonuovo <> "" Then sSql = sSql & ", stato= ? "
                    If sdatainse <> "" Then sSql = sSql & ", datamarca = ? "
                    sSql = sSql & " WHERE iscritti_cod_ana  = " & ncodiscr
                    commgecax.Parameters.Clear()
                    commgecax.Parameters.Add("@marcaoperativa", MySqlDbType.VarChar)
                    If srinnonuovo <> "" Then
                        commgecax.Parameters.Add("@stato", MySqlDbType.VarChar)
                    End If
                    If sdatainse <> "" Then
                        commgecax.Parameters.Add("@datamarca", MySqlDbType.Date)
                    End If
                    commgecax.CommandText = sSql
                    ' valori
                    commgecax.Parameters("@marcaoperativa").Value = eleIscritti.Item("elestatino", nrigogriglia).Value.ToString
                    If srinnonuovo <> "" Then
                        commgecax.Parameters("@stato").Value = srinnonuovo
                    End If
                    If sdatainse <> "" Then
                        commgecax.Parameters("@datamarca").Value = CDate(sdatainse)
                    End If
                    commgecax.ExecuteNonQuery()
                    If sestrpaga <> "" Then
                        ' The payment reference is written only when the XML carried one, so an
                        ' existing value in interno is kept when the element is missing or empty.
                        sSql = "update interno set espagam=? where iscritti_cod_ana = " & ncodiscr
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@espagam", MySqlDbType.VarChar)
                        commgecax.CommandText = sSql
                        commgecax.Parameters("@espagam").Value = sestrpaga
                        commgecax.ExecuteNonQuery()
                    End If
                    If spatente <> "" Then
                        ' This is an upsert on patentiposs. The release date is overwritten on a
                        ' duplicate only when the XML gave one; otherwise the row keeps its stored
                        ' emisspat.
                        sSql = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat) VALUES (?,?,?)"
                        sSql = sSql & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs)"
                        If sdatarila <> "" Then
                            sSql = sSql & ", emisspat=VALUES(emisspat)"
                        End If
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = sSql
                        ' parametri
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@emisspat", MySqlDbType.Date)

                        ' valori
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.Parameters("@npatposs").Value = spatente
                        If sdatarila <> "" Then
                            ' The date is sent as yyyy-MM-dd text, the form MySQL reads for DATE
                            ' columns.
                            commgecax.Parameters("@emisspat").Value = Format(CDate(sdatarila), "yyyy-MM-dd")
                        End If
                        commgecax.ExecuteNonQuery()
                    End If
                    ' aggiorna foto firma
                    Dim bFoto As Array
                    Dim bfirma As Array
                    ' The photo and signature arrive as base64 text and are decoded to bytes.
                    ' Invalid base64 throws inside the transaction, and the inner catch then rolls
                    ' back everything written so far.
                    If sfirma <> "" Or sFoto <> "" Then
                        If sFoto <> "" Then
                            bFoto = System.Convert.FromBase64String(sFoto)
                        End If
                        If sfirma <> "" Then
                            bfirma = System.Convert.FromBase64String(sfirma)
                        End If
                        ' The column list is chosen from which images are present. Each of the
                        ' three variants lists foto before firma before iscritti_cod_ana, which
                        ' matches the order of the Parameters.Add calls below. With only a
                        ' signature, the SQL is (firma, iscritti_cod_ana) and the parameters are
                        ' @firma then @iscritti_cod_ana.
                        If sFoto <> "" And sfirma <> "" Then    ' ha foto firma
                            sSql = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) " & _
                            "VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If sFoto <> "" Then    ' ha foto
                                sSql = "INSERT INTO fotodb (foto,iscritti_cod_ana) " & _
                                "VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            End If
                            If sfirma <> "" Then    ' ha firma
                                sSql = "INSERT INTO fotodb (firma,iscritti_cod_ana) " & _
                                "VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If

                        End If

                        commgecax.CommandText = sSql
                        ' Clearing the parameters after setting CommandText is fine, because the
                        ' text and the parameter list are independent until ExecuteNonQuery.
                        commgecax.Parameters.Clear()
                        If sFoto <> "" Then
                            commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        End If
                        If sfirma <> "" Then
                            commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        End If
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If sFoto <> "" Then
                            commgecax.Parameters("@foto").Value = bFoto
                        End If
                        If sfirma <> "" Then
                            commgecax.Parameters("@firma").Value = bfirma
                        End If
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.ExecuteNonQuery()
                    End If
                    ' inserimento evidenza in agenda
                    ' valutazione azione da eseguire, se esiste


                    Dim sazionedaesegui As String = "INSERISCI"        'azione prevista
                    ' controlla se dare esito positivo ad una esistente
                    If srinnonuovo = "AN" Or srinnonuovo = "RP" Then       ' quietanze negative - ritorno di competenze alla agenzia
                        sazionedaesegui = "CANCELLA"
                    End If
                    commgecax.Parameters.Clear()
                    If sazionedaesegui = "CANCELLA" Then      ' l'evidenza va cancellata
                        sSql = "DELETE from evidenze WHERE idsorgente = " & ncodiscr & " And tipologia = ""RINNOVO"""
                        commgecax.CommandText = sSql
                        commgecax.ExecuteNonQuery()
                        ' Only AN also deletes the member's iscritnew row. RP keeps it.
                        If srinnonuovo = "AN" Then   ' se annullato occorre cancellare dal rinnovo
                            sSql = "delete from iscritnew where iscritti_cod_ana = " & ncodiscr
                            commgecax.CommandText = sSql
                            commgecax.ExecuteNonQuery()

                        End If
                    Else
                        ' The upsert relies on a unique key in evidenze so that each member has a
                        ' single RINNOVO entry that is refreshed rather than repeated.
                        sSql = "INSERT INTO evidenze (idsorgente, tipologia,descrizione, dataattivazione) VALUES (?,?,?,?) On DUPLICATE KEY UPDATE "
                        sSql = sSql & "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                        ' parametri
                        commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgecax.CommandText = sSql
                        ' valori
                        commgecax.Parameters("@idsorgente").Value = ncodiscr
                        Dim sdescriz As String = ""
                        commgecax.Parameters("@tipologia").Value = "RINNOVO"
                        ' The text starts with a state-specific prefix for AT or PF, and the
                        ' member's surname and first name from the grid row follow it. Other
                        ' states get only the name.
                        If srinnonuovo = "AT" Then      ' patente da archiviare
                            sdescriz = "ARCHIVIARE DATI NUOVA PATENTE RILASCIATA DI "
                        End If
                        If srinnonuovo = "PF" Then      'patente diversa da quelle ammesse
                            sdescriz = "COMPLETARE PROCEDURA RINNOVO (SECONDA FASE) DI "
                        End If
                        sdescriz = sdescriz & eleIscritti.Item("elecogn", nrigogriglia).Value.ToString.Trim & " " & _
                        eleIscritti.Item("elenom", nrigogriglia).Value.ToString.Trim
                        commgecax.Parameters("@descrizione").Value = sdescriz
                        ' For AT the entry activates three days after the application date; for PF
                        ' it activates on that date. CDate of an empty sdatainse throws here, and
                        ' the catch then rolls the whole save back.
                        If srinnonuovo = "AT" Then      ' patente da archiviare
                            commgecax.Parameters("@dataattivazione").Value = Format(CDate(sdatainse).AddDays(3), "yyyy-MM-dd")
                        End If
                        If srinnonuovo = "PF" Then      ' per diversa da trasformare in ordinaria data attivazione oggi
                            commgecax.Parameters("@dataattivazione").Value = Format(CDate(sdatainse), "yyyy-MM-dd")
                        End If

                        commgecax.ExecuteNonQuery()
                    End If
                    ' ################################################ fine inserimento dati iscritto
                    OleDbTranx.Commit()            ' esegue commit
                    eleIscritti.Item("eleesito", nrigogriglia).Value = "AGGIORNAMENTO EFFETTUATO CON SUCCESSO"
                    DOMANDA = True         ' preannuncia estr. nuove imprese se arrenati
                Catch ex As Exception        'chiude transazione
                    ' Any failure inside the transaction is recorded in messag, and a rollback is
                    ' attempted. An error from the rollback itself is swallowed so that the row
                    ' can still be marked as failed.
                    messag = "Errore durante il salvataggio dell'iscritto :" & vbLf &
                ex.Message
                    Try
                        OleDbTranx.Rollback()
                    Catch
                    End Try
                    eleIscritti.Item("eleesito", nrigogriglia).Value = "SALVATAGGIO IN ARCHIVIO NON RIUSCITO"
                End Try
                OleDbTranx.Dispose()
            End Using
        Catch ex As Exception
            messag = "Errore Connessine Archivi :" & vbLf & ex.Message
            eleIscritti.Item("eleesito", nrigogriglia).Value = "SALVATAGGIO NON RIUSCITO " & ex.Message

        End Try
        commgecax.Dispose()
        If OleDbTranx IsNot Nothing Then OleDbTranx.Dispose()
        ' The modal dialog opens only after the connection and command have been released, so
        ' waiting on it holds no database resources.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Each list index sets the visible panels and buttons for one kind of work. Indexes 0 to 3, 7
    ''' and 8 load the grid through caricarinnovi with codes CV, DP, CP, PC, RE and EC. Indexes 4 to
    ''' 6 only show the recovery panel and swap BtnAggiorna for btnRecupera.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListTipi.SelectedIndexChanged
        ' LabCQC is hidden first so that only the PC branch (index 3) shows it.
        LabCQC.Visible = False
        If ListTipi.SelectedIndex = 0 Then     ' tipo patenti in stato CV
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront()
            Panel1.Visible = True
            PanRecupero.Visible = False
            PANESAMI.Visible = False
            Panel3.Visible = False
            ' Visibility is set before loading, so the grid fills inside the panel that is already
            ' in front.
            caricarinnovi("CV")      ' estrae patenti in stato CV
        End If
        If ListTipi.SelectedIndex = 1 Then     ' tipo patenti in stato dupl
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront() : Panel1.Visible = True
            PANESAMI.Visible = False
            PanRecupero.Visible = False
            Panel3.Visible = False
            caricarinnovi("DP")      ' estrae patenti in stato dp
        End If
        If ListTipi.SelectedIndex = 2 Then     ' tipo patenti in stato conv
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront() : Panel1.Visible = True
            PANESAMI.Visible = False
            PanRecupero.Visible = False
            Panel3.Visible = False
            caricarinnovi("CP")      ' estrae patenti in stato conv
        End If
        If ListTipi.SelectedIndex = 3 Then     ' tipo patenti CQC status PC
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront() : Panel1.Visible = True
            PanRecupero.Visible = False
            Panel3.Visible = False
            PANESAMI.Visible = False
            LabCQC.Visible = True
            caricarinnovi("PC")      ' estrae patenti tipo PC
        End If
        ' Index 4 loads no data here. It shows Panel3 and PanRecupero and offers btnRecupera in
        ' place of BtnAggiorna.
        If ListTipi.SelectedIndex = 4 Then   ' tipo pratice oggetto di recupero
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = True : BtnAggiorna.Visible = False
            Panel3.BringToFront()
            Panel1.Visible = False
            Panel3.Visible = True
            PANESAMI.Visible = False
            PanRecupero.BringToFront() : PanRecupero.Visible = True
        End If
        If ListTipi.SelectedIndex = 5 Then   ' elenco iscritti preseti in rinnovo
            eleIscritti.Columns("eleStatoPratica").Visible = True
            eleStatoPratica.Visible = True   ' evidenzia dopppioni
            btnRecupera.Visible = True : BtnAggiorna.Visible = False
            Panel3.BringToFront()
            ' Unlike indexes 4 and 6, index 5 keeps Panel1 visible alongside Panel3.
            Panel1.Visible = True
            Panel3.Visible = True
            PANESAMI.Visible = False
            PanRecupero.BringToFront() : PanRecupero.Visible = True
        End If
        If ListTipi.SelectedIndex = 6 Then   ' elenco rinnovi chiusi manca patenti
            eleIscritti.Columns("eleStatoPratica").Visible = True
            btnRecupera.Visible = True : BtnAggiorna.Visible = False
            Panel3.BringToFront()
            Panel1.Visible = False
            PANESAMI.Visible = False
            Panel3.Visible = True
            PanRecupero.BringToFront() : PanRecupero.Visible = True
        End If
        If ListTipi.SelectedIndex = 7 Then   'elenco iscritti in stato RE
            ' The RE and EC lists hide the state column and bring PANESAMI forward, while still
            ' using BtnAggiorna.
            eleIscritti.Columns("eleStatoPratica").Visible = False
            PANESAMI.BringToFront() : PANESAMI.Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront() : Panel1.Visible = True
            PanRecupero.Visible = False
            Panel3.Visible = False
            caricarinnovi("RE")      ' estrae patenti tipo RE
        End If
        If ListTipi.SelectedIndex = 8 Then    'elenco iscritti in stato EC
            eleIscritti.Columns("eleStatoPratica").Visible = False
            PANESAMI.BringToFront() : PANESAMI.Visible = True
            btnRecupera.Visible = False : BtnAggiorna.Visible = True
            Panel1.BringToFront() : Panel1.Visible = True
            PanRecupero.Visible = False
            Panel3.Visible = False
            caricarinnovi("EC")      ' estrae patenti tipo EC
        End If
    End Sub

    ''' <summary>
    ''' Builds one detail request and returns "FINE" or "NO". It returns "FINE" as soon as arresta
    ''' is set or when the parsed result contains "password". It returns "NO" when the reply is
    ''' empty, is not a SOAP envelope, or the parsed result lacks that word. sTiDup picks the
    ''' variant: DUPL or CONV for PATENTE, MEDICO or AGENZIA for RINNOVO.
    ''' </summary>
    Private Function visualizzarich(ByVal sAzione As String, ByVal sProtoco As String, _
    ByVal sUsern As String, ByVal sPasswo As String, ByVal sTiDup As String, _
    ByVal nPosCod As Integer, ByVal sAutosc As String, ByVal nrigoelenco As Integer) As String
        Dim srisult As String = ""

        Dim sWS As String = ""                    ' web service da contattare
        Dim sMessaggio As String = ""    ' messaggio

        Dim ssoapact As String = ""              ' intestazione messaggio
        'sTiDup: MEDICO per render medico di pat.speciali duplicato o conv.
        If sAzione = "PATENTE" Then
            'duplicato
            If sTiDup = "DUPL" Then
                sWS = "/services/dettaglioPrenotazioneDuplicato"
                ssoapact = "<dtt:dettaglioPrenotazioneDuplicatoRequest "
            End If
            'conversione
            If sTiDup = "CONV" Then
                sWS = "/services/dettaglioPrenotazioneConversione"
                ssoapact = "<dtt:dettaglioPrenotazioneConversioneRequest "
            End If

        End If
        ' CQC PATENTI
        If sAzione = "PATENTECQC" Then
            sWS = "/services/dettaglioPrenotazionePatentiCqc"
            ssoapact = "<dtt:dettaglioPrenotazionePatentiCqcRequest "
        End If
        ' CQC CARD
        If sAzione = "CQCCARD" Then
            sWS = "/services/dettaglioPrenotazioneCQC"
            ssoapact = "<dtt:dettaglioPrenotazioneCQCRequest "
        End If
        ' PRENOTAZIONE RINNOVO
        If sAzione = "RINNOVO" Then
            If sTiDup = "MEDICO" Then
                sWS = "/services/dettaglioRinnovoPatenteMedico"
                ssoapact = "<dtt:dettaglioRinnovoPatenteMedicoRequest "
            End If
            If sTiDup = "AGENZIA" Then
                sWS = "/services/dettaglioRinnovoPatente"
                ssoapact = "<dtt:dettaglioRinnovoPatenteRequest"
            End If
        End If
        ' The namespace attributes go on the already opened start tag. The vbLf line breaks also
        ' act as the whitespace between the tag name and the first attribute, which matters for
        ' the AGENZIA tag written without a trailing space.
        ssoapact = ssoapact & vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        ssoapact = ssoapact & vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        ssoapact = ssoapact & vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
        ' The login block is always sent with an empty codicePin element.
        ssoapact = ssoapact & vbLf & "<dtt:login>"
        ssoapact = ssoapact & vbLf & "<dtt:codicePin></dtt:codicePin>"
        ssoapact = ssoapact & vbLf & "</dtt:login>"

        ' marca operativa solo per le patenti
        If sAzione = "PATENTE" Or sAzione = "PATENTECQC" Or sAzione = "CQCCARD" Then
            ssoapact = ssoapact & vbLf & "<dtt:marcaOperativa>" & sProtoco & "</dtt:marcaOperativa>"
        End If
        ' protocollo pratica rinnovo
        If sAzione = "RINNOVO" Then
            ssoapact = ssoapact & vbLf & "<dtt:protocollo>" & sProtoco & "</dtt:protocollo>"
            If sTiDup = "MEDICO" Then
                ssoapact = ssoapact & vbLf & "<dtt:codiceOperatore>" & sAutosc & "</dtt:codiceOperatore>"
                ssoapact = ssoapact & vbLf & "</dtt:dettaglioRinnovoPatenteMedicoRequest>"
            End If
            If sTiDup = "AGENZIA" Then
                ssoapact = ssoapact & vbLf & "</dtt:dettaglioRinnovoPatenteRequest>"
            End If
        End If
        If sAzione = "ESAME" Then
                ssoapact = ssoapact & vbLf & "</dtt:dettaglioRichiestaEsameRequest>"
            End If
        ' The closing tags mirror the opening ones chosen above, so the same sAzione and sTiDup
        ' pair decides both ends of the element.
        If sAzione = "PATENTE" Then
            If sTiDup = "DUPL" Then
                ssoapact = ssoapact & vbLf & "</dtt:dettaglioPrenotazioneDuplicatoRequest>"
            End If
            If sTiDup = "CONV" Then
                ssoapact = ssoapact & vbLf & "</dtt:dettaglioPrenotazioneConversioneRequest>"
            End If
        End If
        If sAzione = "PATENTECQC" Then
            ssoapact = ssoapact & vbLf & "</dtt:dettaglioPrenotazionePatentiCqcRequest>"
        End If
        ' CQC CARD
        If sAzione = "CQCCARD" Then
            ssoapact = ssoapact & vbLf & "</dtt:dettaglioPrenotazioneCQCRequest>"
        End If
        ' ############## fine impostazione messaggio soap 
        If arresta Then       'arresto procedere
            visualizzarich = "FINE" : Exit Function
        End If
        ' acquisizione risposta web service
        If sTiDup <> "MEDICO" Then
            ' The MEDICO variant authenticates with the class-level userMedico and passMedico
            ' instead of the credentials passed in.
            sMessaggio = inviows(sWS, ssoapact, sUsern, sPasswo)
        Else
            sMessaggio = inviows(sWS, ssoapact, userMedico, passMedico)
        End If

        If arresta Then       'arresto procedere
        visualizzarich = "FINE" : Exit Function
        End If
        ' InStr returns 0 when the text is absent, so a reply without the SOAP envelope start tag
        ' is treated like an empty one and yields "NO".
        If sMessaggio = "" Or InStr(sMessaggio, "<SOAP-ENV:Envelope") = 0 Then
            visualizzarich = "NO" : Exit Function
        End If

        If arresta Then       'arresto procedere
        visualizzarich = "FINE" : Exit Function
        End If
        ' lettura risposta
        If sAzione = "PATENTE" Then
            'duplicato
            If sTiDup = "DUPL" Then
                ' Every branch calls leggiWsRisposta with the same arguments in VISUALIZZA mode,
                ' passing the row index so the parser can tie the reply to that grid row.
                srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
            End If
            'conversione
            If sTiDup = "CONV" Then
                srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
            End If
            If arresta Then       'arresto procedere
        visualizzarich = "FINE" : Exit Function
            End If
        End If
        ' CQC PATENTI
        If sAzione = "PATENTECQC" Then
            srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
        End If
        If sAzione = "CQCCARD" Then
            srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
        End If

        ' PRENOTAZIONE RINNOVO
        If sAzione = "RINNOVO" Then
            If sTiDup = "MEDICO" Then
                srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
            End If
            If sTiDup = "AGENZIA" Then
                srisult = leggiWsRisposta(sMessaggio, sAzione, "VISUALIZZA", nrigoelenco)
            End If
        End If
        ' ritorna messaggio lettura
        If InStr(srisult, "password") = 0 Then
            visualizzarich = "NO" : Exit Function
        Else
            visualizzarich = "FINE" : Exit Function
        End If
    End Function

End Class
