' Reads the XML text returned by the booking web services, turns it into a status string for the
' caller, and writes messages and records into the form's grids. leggiWsRisposta first screens the
' raw text for an empty reply, a SOAP faultstring and pren:errore sections. It then looks for
' success markers chosen by ListTipi.SelectedIndex and the operation name sOperaz, and for list
' operations copies each returned record into eleRicerca. Any message containing PASSWORD opens
' the msgeca dialog and yields "password", as does the form-level flag arresta, which is re-read
' between steps. List results are ordered with ConfrontaDataRec, which compares grid rows by the
' dd/MM/yyyy date in their eledatarec cell, and are then renumbered.
Imports System.ComponentModel
Imports System.Xml
Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "password", "ERRORE", "KO", "OK", "OK" followed by a total count, or for CONTARECORD
    ''' the total records, then "OK", then the page count. posingriglia is the row index into
    ''' eleIscritti for STATO and into eleRicerca for VISUALIZZA; CONTARECORD and ELENCO read
    ''' codautos instead. The checks run in a fixed order, so an error or password message found
    ''' early returns before any success marker is looked at.
    ''' </summary>
    Public Function leggiWsRisposta(responso As String, sTipws As String, sOperaz As String, posingriglia As Integer) As String
        ' With this in force a failing statement is skipped and execution carries on at the next
        ' one. For example, a CDate that cannot parse a date leaves that cell as it was and the
        ' row loop keeps going.
        On Error Resume Next
        ' The raw reply is shown in RT1 before any check, so it stays visible even when the
        ' function returns early.
        RT1.Text = responso
        ' arresta is tested here and again between later steps; whenever it is True the function
        ' stops and returns "password" without writing anything more to the grids.
        If arresta Then
            Return "password"
        End If
        Dim messaggio As String = ""
        'carichiamo la risposta in xml vedendo il tipo di indice web service 
        'verifichiamo che il server abbia risposto
        If responso = "" Then
            messaggio = "I Web Service hanno risposto con un messaggio vuoto."
            If arresta Then
                Return "password"
            End If
            ' An empty reply is reported in the row's result cell only for STATO (eleIscritti
            ' eleesito) and VISUALIZZA (eleRicerca elesitorecupero); CONTARECORD and ELENCO just
            ' get "ERRORE".
            If sOperaz = "STATO" Then eleIscritti.Item("eleesito", posingriglia).Value = messaggio
            If sOperaz = "VISUALIZZA" Then eleRicerca.Item("elesitorecupero", posingriglia).Value = messaggio
            Return "ERRORE"
        End If
        'Se e presente errore tra :   <faultstring xml:lang="it">
        If InStr(1, responso, "<faultstring xml:lang=") <> 0 Then
            Dim lstato As Integer, lchiusura As Integer, lstatof As Integer
            ' Take a reply containing <faultstring xml:lang="it">Password scaduta</faultstring>.
            ' lstato is the 1-based position of the opening tag and lstatof the position just
            ' after its first '>'. lchiusura is where the closing tag starts, so Mid takes
            ' lchiusura - lstatof characters, exactly the text between the tags.
            lstato = InStr(1, responso, "<faultstring xml:lang=")
            lstatof = InStr(lstato, responso, ">")
            lstatof = lstatof + 1
            lchiusura = InStr(lstatof, responso, "</faultstring>")
            messaggio = Mid(responso, lstatof, (lchiusura - lstatof))

            'server della regione Toscana ci manda questo messaggio di errore quando la password
            'e stata modificata da sito web e deve essere sempre comunicata al proprio ced di fiducia
            '<faultstring xml:lang="it">Il sistema riscontra Password scaduta. Effettuare il cambio della Password.</faultstring>
            'quindi alert agli utenti 
            If arresta Then
                Return "password"
            End If
            ' The match is on the upper-cased text, so password in any letter case triggers the
            ' dialog. The autoscuola code in the alert comes from the grid row for STATO and
            ' VISUALIZZA and from the codautos list for CONTARECORD and ELENCO.
            If InStr(messaggio.ToUpper, "PASSWORD") <> 0 Then
                If sOperaz = "STATO" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleIscritti.Item("eleCodaut", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                If sOperaz = "VISUALIZZA" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleRicerca.Item("eleautosc", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                If sOperaz = "CONTARECORD" Or sOperaz = "ELENCO" Then msgeca.avviso.Text = "Per il codice autoscuola " & codautos.SelectedItem & " è stato ricevuto il messaggio : " & vbLf & messaggio
                ' ShowDialog is modal, so "password" is returned only after the user closes
                ' msgeca.
                msgeca.ShowDialog()
                Return "password"
            Else
                ' Any other fault text is written to the row's result cell and reported as
                ' "ERRORE".
                If sOperaz = "STATO" Then eleIscritti.Item("eleesito", posingriglia).Value = messaggio
                If sOperaz = "VISUALIZZA" Then eleRicerca.Item("elesitorecupero", posingriglia).Value = messaggio
                Return "ERRORE"
            End If
        End If
        'caricare responso in xml
        Dim radice As XmlDocument = New XmlDocument
        ' If the text is not well-formed XML, LoadXml raises an error that On Error Resume Next
        ' skips, leaving radice empty, so every tag lookup below finds no nodes.
        radice.LoadXml(responso)
        'carica elementi
        Dim lista As XmlNodeList
        Dim maxlista As Integer
        messaggio = ""
        ' The error section is skipped only when pren:messaggio is present and no pren:errore
        ' appears.
        lista = radice.GetElementsByTagName("pren:messaggio")
        ' When neither pren:messaggio nor pren:errore is present the block is still entered, but
        ' maxlista is 0 and control falls through to the success checks.
        If lista.Count = 0 OrElse radice.GetElementsByTagName("pren:errore").Count > 0 Then
            ' la partizione <pren:messaggio> se presente include l'elemento <pren:errore> che a sua volta può contenere più partizioni <pren:descrizioneErrore> 
            lista = radice.GetElementsByTagName("pren:errore")

            maxlista = lista.Count
            If maxlista > 0 Then
                ' Every pren:descrizioneErrore in the whole document is read, not only those under
                ' the first pren:errore. Each of its child nodes adds one line: two descriptions
                ' with two children each give four lines joined by vbLf.
                For Each nodoErrore As XmlNode In radice.GetElementsByTagName("pren:descrizioneErrore")
                    For d = 0 To nodoErrore.ChildNodes.Count - 1
                        messaggio = messaggio & nodoErrore.ChildNodes.Item(d).InnerText & vbLf
                    Next
                Next
                ' Fallback text when pren:errore exists but no description produced any text.
                If messaggio = "" Then
                    messaggio = "I Web Service del CED hanno risposto che si è verificato un errore senza specificarne il tipo."
                End If
                ' Same password handling as for faultstring, applied to the joined error
                ' descriptions.
                If InStr(messaggio.ToUpper, "PASSWORD") <> 0 Then
                    If sOperaz = "STATO" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleIscritti.Item("eleCodaut", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                    If sOperaz = "VISUALIZZA" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleRicerca.Item("eleautosc", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                    If sOperaz = "CONTARECORD" Or sOperaz = "ELENCO" Then msgeca.avviso.Text = "Per il codice autoscuola " & codautos.SelectedItem & " è stato ricevuto il messaggio : " & vbLf & messaggio
                    msgeca.ShowDialog()
                    Return "password"
                Else
                    ' arresta is checked only on the non-password path here, because the password
                    ' path already returns "password".
                    If arresta Then
                        Return "password"
                    End If
                    If sOperaz = "STATO" Then eleIscritti.Item("eleesito", posingriglia).Value = messaggio
                    If sOperaz = "VISUALIZZA" Then eleRicerca.Item("elesitorecupero", posingriglia).Value = messaggio
                    Return "ERRORE"
                End If
            End If
        End If
        ' Cleared so the success checks start from an empty message.
        messaggio = ""

        ' For index 3 the function returns "OK" here when pren:marcaOperativa is present, before
        ' pren:descrizioneMessaggio is read, so nothing is written to the grid in that case.
        If ListTipi.SelectedIndex = 3 Then
            'In base alle indicazioni CED la prenotazione della carta cqc richiede solo la valorizzazione di un tag senza controllo della marcaoperativa
            '<!-- il tag pren:statoCarta è valorizzato con la descrizione dello stato carta. Se è stata già inviata -->
            '<!-- in precedenza una carta cqc, il pren:deleAbilitata è valorizzato a true ed è abilitata la  -->
            '<!-- prenotazione della carta cqc --> Quindi non ci sono error
            '            <soapenv:Body>
            '<web:"pren:ottieniMessaggioResponse  xmlns:pren="it.ccn.rinnovoPatente.prenotazione.v1">
            '            <pren:messaggioOutput>
            '                <pren:numeroProgressivo>20253906</pren:numeroProgressivo>
            '                <pren:codiceMessaggio>ATTIVAZIONE CARTA CQC</pren:codiceMessaggio>
            '                <pren:descrizioneMessaggio>Il servizio ha eseguito l'invio della comunicazione di abilitazione a effettuare la prenotazione della carta cqc.</pren: descrizioneMessaggio >
            '            </pren:messaggioOutput>
            '       </soapenv:Body>
            '   </soapenv:Envelope>
            If radice.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
                Return "OK"
            End If
        End If
        If arresta Then
            Return "password"
        End If
        ' Only the first pren:descrizioneMessaggio is used. Its text goes to the row's result cell
        ' even when it reports success. The success tag depends on the index: pren:protocollo for
        ' 0, pren:marcaOperativa for 1 and 2. If that tag is missing, or the index is another one,
        ' control continues to the operation-specific sections below.
        If radice.GetElementsByTagName("pren:descrizioneMessaggio").Count > 0 Then
            If arresta Then
                Return "password"
            End If
            messaggio = radice.GetElementsByTagName("pren:descrizioneMessaggio").Item(0).InnerText

            'server della regione Toscana ci manda questi messaggiche devono essere sempre comunicati 
            'al proprio ced di fiducia quindi alert agli utenti 
            If InStr(messaggio.ToUpper, "PASSWORD") <> 0 Then
                If sOperaz = "STATO" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleIscritti.Item("eleCodaut", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                If sOperaz = "VISUALIZZA" Then msgeca.avviso.Text = "Per il codice autoscuola " & eleRicerca.Item("eleautosc", posingriglia).Value.ToString & " è stato ricevuto il messaggio : " & vbLf & messaggio
                If sOperaz = "CONTARECORD" Or sOperaz = "ELENCO" Then msgeca.avviso.Text = "Per il codice autoscuola " & codautos.SelectedItem & " è stato ricevuto il messaggio : " & vbLf & messaggio
                msgeca.ShowDialog()
                Return "password"
            End If

            If sOperaz = "STATO" Then eleIscritti.Item("eleesito", posingriglia).Value = messaggio
            If sOperaz = "VISUALIZZA" Then eleRicerca.Item("elesitorecupero", posingriglia).Value = messaggio
            If ListTipi.SelectedIndex = 0 Then
                If radice.GetElementsByTagName("pren:protocollo").Count > 0 Then
                    If arresta Then
                        Return "password"
                    End If
                    Return "OK"
                End If
            End If
            If ListTipi.SelectedIndex = 1 Or ListTipi.SelectedIndex = 2 Then
                If radice.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
                    If arresta Then
                        Return "password"
                    End If
                    Return "OK"
                End If
            End If
        End If
        ' CONTARECORD returns here only when pren:numeroRecordTotali and at least one
        ' pren:dettaglioPrenotazione are both present. Without the totals it returns "KO"; with
        ' totals but no details it falls through to the later checks.
        If sOperaz = "CONTARECORD" Then
            If radice.GetElementsByTagName("pren:numeroRecordTotali").Count > 0 Then
                ' The page count is the ceiling of total over page size: 45 records at 20 per page
                ' give 45/20 = 2.25, rounded up to 3, so the return value is "45OK3". If
                ' pren:numeroRecordPagina is missing the expression fails and, under On Error
                ' Resume Next, record_paginati stays 0.
                Dim record_paginati As Integer = CInt(Math.Ceiling(CDbl(radice.GetElementsByTagName("pren:numeroRecordTotali").Item(0).InnerText) / CDbl(radice.GetElementsByTagName("pren:numeroRecordPagina").Item(0).InnerText)))
                If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Count > 0 Then
                    If arresta Then
                        Return "password"
                    End If
                    Return radice.GetElementsByTagName("pren:numeroRecordTotali").Item(0).InnerText & "OK" & CStr(record_paginati)
                End If
            Else
                If arresta Then
                    Return "password"
                End If
                Return "KO"
            End If
        End If
        ' For VISUALIZZA the index picks which save routine receives posingriglia. The result is
        ' "OK" once it returns, and any other index falls through.
        If sOperaz = "VISUALIZZA" Then
            If ListTipi.SelectedIndex = 6 Then
                If arresta Then
                    Return "password"
                End If
                salvaPATENTECQC(posingriglia)
                If arresta Then
                    Return "password"
                End If
                Return "OK"
            ElseIf ListTipi.SelectedIndex = 5 Then
                If arresta Then
                    Return "password"
                End If
                salvaPATENTE(posingriglia)
                If arresta Then
                    Return "password"
                End If
                Return "OK"
            ElseIf ListTipi.SelectedIndex = 4 Then
                If arresta Then
                    Return "password"
                End If
                salvaRINNO(posingriglia)
                If arresta Then
                    Return "password"
                End If
                Return "OK"
            End If
        End If
        If sOperaz = "ELENCO" Then
            ' Index 5 for ELENCO returns "OK" only when at least one pren:dettaglioPrenotazione is
            ' present; otherwise control moves on to the index 4 check and later ones.
            If ListTipi.SelectedIndex = 5 Then
                If arresta Then
                    Return "password"
                End If
                If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Count > 0 Then
                    ' One new eleRicerca row is appended per pren:dettaglioPrenotazione, and its
                    ' child elements are matched by qualified name to columns. Children with other
                    ' names are ignored, and a missing child leaves its cell empty.
                    For cr = 0 To radice.GetElementsByTagName("pren:dettaglioPrenotazione").Count - 1
                        ' Rows are always appended at the end, so RowCount - 1 addresses the row
                        ' being filled throughout the inner loop.
                        eleRicerca.Rows.Add()
                        ' ELETIPOISCR receives the currently selected ListTipi item for every
                        ' added row.
                        eleRicerca.Item("ELETIPOISCR", eleRicerca.RowCount - 1).Value = ListTipi.Items(ListTipi.SelectedIndex)
                        For st = 0 To radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Count - 1
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:cognome" Then
                                eleRicerca.Item("elecognome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:motivoRichiesta" Then
                                eleRicerca.Item("elemotivo", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:nome" Then
                                eleRicerca.Item("elenome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:marcaOperativa" Then
                                eleRicerca.Item("eleprotocollo", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:statoPrenotazione" Then
                                eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            ' elestatodata is built in two steps: the status text is stored first,
                            ' then " IL " and the date in dd/MM/yyyy are appended. This relies on
                            ' pren:statoPrenotazione coming before pren:dataVariazioneStato among
                            ' the children; in the other order the later status would overwrite
                            ' the date.
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:dataVariazioneStato" Then
                                eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value = eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value & " IL " & Format(CDate(radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText), "dd/MM/yyyy")
                            End If
                            ' The same date also fills eledatarec, which ConfrontaDataRec reads
                            ' when sorting.
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:dataVariazioneStato" Then
                                eleRicerca.Item("eledatarec", eleRicerca.RowCount - 1).Value = Format(CDate(radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText), "dd/MM/yyyy")
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:codiceOperatore" Then
                                eleRicerca.Item("eleautosc", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:presenzaFoto" Then
                                eleRicerca.Item("elefoto", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:presenzaFirma" Then
                                eleRicerca.Item("elefirma", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).Name = "pren:presenzaAn" Then
                                eleRicerca.Item("eleanomalia", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:dettaglioPrenotazione").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                        Next
                    Next
                    ' The sort applies to every row of eleRicerca, including rows present before
                    ' this call, earliest eledatarec first. Renumbering then sets elenumero from 1
                    ' to RowCount in the sorted order.
                    eleRicerca.Sort(New ConfrontaDataRec())
                    For br = 0 To eleRicerca.RowCount - 1
                        eleRicerca.Item("elenumero", br).Value = br + 1
                    Next
                    If arresta Then
                        Return "password"
                    End If
                    Return "OK"
                End If
            End If
            If ListTipi.SelectedIndex = 4 Then
                ' Index 4 needs both the container pren:elencoRichiesteRinnovo and at least one
                ' pren:elencoRichiesteRinnovoPatente entry. Tag lookup is by exact qualified name,
                ' so the first tag does not match the second.
                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovo").Count > 0 Then
                    If arresta Then
                        Return "password"
                    End If
                    If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Count > 0 Then
                        If arresta Then
                            Return "password"
                        End If
                        ' Unlike the index 5 list, these rows are neither sorted nor renumbered
                        ' after being added.
                        For cr = 0 To radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Count - 1
                            eleRicerca.Rows.Add()
                            eleRicerca.Item("ELETIPOISCR", eleRicerca.RowCount - 1).Value = ListTipi.Items(ListTipi.SelectedIndex)
                            For st = 0 To radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Count - 1
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:cognome" Then
                                    eleRicerca.Item("elecognome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:nome" Then
                                    eleRicerca.Item("elenome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:protocollo" Then
                                    eleRicerca.Item("eleprotocollo", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:statoRichiestaRinnovo" Then
                                    eleRicerca.Item("elestato", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                    ' Only a state of exactly NON RINNOVABILE also writes a note
                                    ' to elesitorecupero saying the request will not be acquired.
                                    If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText = "NON RINNOVABILE" Then
                                        eleRicerca.Item("elesitorecupero", eleRicerca.RowCount - 1).Value = "Questa richiesta non sarà acquisita."
                                    End If
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:dataInserimento" Then
                                    'data inserimento richiesta
                                    eleRicerca.Item("eledatarec", eleRicerca.RowCount - 1).Value = Format(CDate(radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText), "dd/MM/yyyy")
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:codiceOperatore" Then
                                    eleRicerca.Item("eleautosc", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                End If
                                If radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).Name = "pren:codicePagamento" Then
                                    eleRicerca.Item("elepagam", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:elencoRichiesteRinnovoPatente").Item(cr).ChildNodes.Item(st).InnerText
                                End If
                            Next
                        Next
                        If arresta Then
                            Return "password"
                        End If
                        Return "OK"
                    End If
                End If
            End If
        End If
        ' This block is not tied to sOperaz, so any operation that reaches here with index 6 and a
        ' pren:elencoPrenotazionePatentiCqc list fills the grid.
        If ListTipi.SelectedIndex = 6 Then
            If radice.GetElementsByTagName("pren:elencoPrenotazionePatentiCqc").Count > 0 Then
                If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Count > 0 Then
                    Dim tot As Integer = 0
                    If radice.GetElementsByTagName("pren:numeroTotaleRecord").Count > 0 Then
                        ' tot stays 0 when pren:numeroTotaleRecord is absent, giving "OK0"; a
                        ' total of 12 gives "OK12".
                        tot = CInt(radice.GetElementsByTagName("pren:numeroTotaleRecord").Item(0).InnerText)
                    End If
                    For cr = 0 To radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Count - 1
                        ' arresta is checked once per record, so a stop returns "password" and the
                        ' rows already added stay in the grid unsorted.
                        If arresta Then
                            Return "password"
                        End If
                        eleRicerca.Rows.Add()
                        eleRicerca.Item("ELETIPOISCR", eleRicerca.RowCount - 1).Value = ListTipi.Items(ListTipi.SelectedIndex)
                        For st = 0 To radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Count - 1
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:cognome" Then
                                eleRicerca.Item("elecognome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:nome" Then
                                eleRicerca.Item("elenome", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:marcaOperativa" Then
                                eleRicerca.Item("eleprotocollo", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:codiceStato" Then
                                eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            ' As in the index 5 list, elestatodata becomes the state code plus "
                            ' IL " and the date. This depends on pren:codiceStato coming before
                            ' pren:dataDecorrenzaStato.
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:dataDecorrenzaStato" Then
                                eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value = eleRicerca.Item("elestatodata", eleRicerca.RowCount - 1).Value.ToString & " IL " & Format(CDate(radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText), "dd/MM/yyyy")
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:dataDecorrenzaStato" Then
                                eleRicerca.Item("eledatarec", eleRicerca.RowCount - 1).Value = Format(CDate(radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText), "dd/MM/yyyy")
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:tipoCqc" Then
                                eleRicerca.Item("eletipcqc", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:motivoRichiesta" Then
                                eleRicerca.Item("elemotivo", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:indicatorePresenzaFoto" Then
                                eleRicerca.Item("elefoto", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                            If radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).Name = "pren:indicatorePresenzaFirma" Then
                                eleRicerca.Item("elefirma", eleRicerca.RowCount - 1).Value = radice.GetElementsByTagName("pren:prenotazionePatentiCqc").Item(cr).ChildNodes.Item(st).InnerText
                            End If
                        Next
                    Next
                    eleRicerca.Sort(New ConfrontaDataRec())
                    For br = 0 To eleRicerca.RowCount - 1
                        eleRicerca.Item("elenumero", br).Value = br + 1
                    Next
                    If arresta Then
                        Return "password"
                    End If
                    Return "OK" & CStr(tot)
                End If
            End If
        End If
        ' Reached when no branch above recognised a success or error marker for the current index
        ' and operation.
        Return "ERRORE"
    End Function

    ''' <summary>
    ''' Row comparer passed to DataGridView.Sort, which hands it two DataGridViewRow objects; rows
    ''' are ordered by the eledatarec cell, earliest first.
    ''' </summary>
    Private Class ConfrontaDataRec
        Implements System.Collections.IComparer
        Public Function Compare(x As Object, y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return Date.Compare(leggiData(x), leggiData(y))
        End Function
        Private Shared Function leggiData(riga As Object) As Date
            Dim d As Date
            ' The cell text is parsed strictly as dd/MM/yyyy. An empty cell or text in another
            ' layout leaves d at Date.MinValue, so such rows sort before every dated row.
            Date.TryParseExact(CStr(CType(riga, System.Windows.Forms.DataGridViewRow).Cells("eledatarec").Value), "dd/MM/yyyy", Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d)
            Return d
        End Function
    End Class

End Class
