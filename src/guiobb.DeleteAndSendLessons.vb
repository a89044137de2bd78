' Deletes, reloads, totals, sends and queries the certified driving lessons of one enrolled
' candidate, shown in the eleGuide grid. The delete handler removes one row from the guiobb MySQL
' table inside a transaction. It then refills the grid from the same table, putting each lesson in
' a fixed block of four rows by its type, and calls ricontaore to total the durations of each
' block. The send and view handlers check the header fields and the credentials stored in
' frmmenu.dAutoscuole at row autoscuolaindex, build an XML request as a string and pass it to
' inviows. An envelope reply goes to LeggiWsGO, and any other reply is shown in msgeca. The fields
' commgeca, OleDbTran and messag carry the command, the transaction and the error text across the
' steps of a call.
Imports MySql.Data.MySqlClient


Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key value 32 is the space bar; suppressing the key press stops a space from being typed into
    ''' oraigui.
    ''' </summary>
    Private Sub oraigui_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles oraigui.KeyDown
        'soppressione del key press sulla barra spaziatrice
        If e.KeyValue = 32 Then
            e.SuppressKeyPress = True
        End If
        If Not IsNumeric(e.KeyValue) And e.KeyValue <> 8 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The date cell of the current row decides whether the row holds a lesson; an empty date ends
    ''' the handler before any check or dialog.
    ''' </summary>
    Private Sub btmdel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btmdel.Click
        'se non selezionato nulla esci
        If IsNothing(eleGuide.Item("eledata", eleGuide.CurrentRow.Index).Value) = True Then
            Exit Sub
        End If

        Dim str1 As String = ""
        ' A user with livcooper equal to 1 is refused here, before the confirmation dialog and
        ' before any database access.
        If livcooper = 1 Then
            Dim titolo1 As String = "Ge.C.A. Future - Sicurezza Account"
            Dim messaggio1 As String = "Non si dispone dell'autorizzazione per cancellare guide."
            Dim b1 As MessageBoxButtons = MessageBoxButtons.OK
            Dim icona1 As MessageBoxIcon = MessageBoxIcon.Exclamation
            MessageBox.Show(messaggio1, titolo1, b1, icona1)
            Exit Sub
        End If

        'definisci il messaggio per la conferma di cancellazione
        Dim stringocan As String = ""
        ' Both time cells must be filled for the detailed question, for example a lesson on 12/03
        ' from 09:00 to 09:45; if either is empty, the generic question is used instead.
        If IsNothing(eleGuide.Item("eleoraini", eleGuide.CurrentRow.Index).Value) = False And IsNothing(eleGuide.Item("eleorafine", eleGuide.CurrentRow.Index).Value) = False Then
            stringocan = "Si conferma di voler eliminare la guida del " & eleGuide.Item("eledata", eleGuide.CurrentRow.Index).Value & Chr(10) & " effettuata dalle " & eleGuide.Item("eleoraini", eleGuide.CurrentRow.Index).Value & " alle " & eleGuide.Item("eleorafine", eleGuide.CurrentRow.Index).Value & " ?"
        Else
            stringocan = "Si conferma di voler eliminare la guida selezionata ? "
        End If
        Dim messaggio As String = stringocan
        Dim titolo As String = "Ge.C.A. Future - Conferma Eliminazione"
        Dim b As MessageBoxButtons = MessageBoxButtons.YesNoCancel
        Dim icona As MessageBoxIcon = MessageBoxIcon.Exclamation
        ' Only Yes goes on to the delete; No and Cancel both leave the handler.
        If MessageBox.Show(messaggio, titolo, b, icona) = Windows.Forms.DialogResult.Yes Then

        Else
            'o cancellazione annullata
            Exit Sub
        End If

        'questa parte cancella le guide dall'archivio guiobb
        str1 = "delete from guiobb where idguiobb =" & CInt(eleGuide.Item("idguida", eleGuide.CurrentRow.Index).Value.ToString)

        ' The outer Try catches connection failures, and the inner Try covers the delete and the
        ' reload. Each failure writes its text into messag, which decides what is shown at the
        ' end.
        Try
            Using connectionC As New MySqlConnection(strMySqlConn)
                connectionC.Open()
                commgeca = connectionC.CreateCommand
                ' The transaction wraps only the delete and is committed at once, so a later
                ' failure while reloading the grid does not undo the deletion.
                OleDbTran = connectionC.BeginTransaction
                commgeca.Transaction = OleDbTran

                Try
                    commgeca.CommandText = str1
                    commgeca.ExecuteNonQuery()
                    OleDbTran.Commit()
                    'cancellati
                    Try
                        ' azzerariche runs before the grid is refilled from the table.
                        azzerariche()
                        Dim tguidetab As New DataTable
                        ' The reload reuses the command after the commit and reads every lesson of
                        ' candidate codicecandidatoricerca, ordered by type descending and then by
                        ' date.
                        str1 = "select * from guiobb WHERE iscritti_cod_ana = " & codicecandidatoricerca & " order by TIPO DESC, datag asc "

                        commgeca.CommandText = str1
                        Using Dr As MySqlDataReader = commgeca.ExecuteReader
                            tguidetab.Load(Dr)
                        End Using

                        Dim riga As Integer = 0
                        Dim reco As Integer = 0
                        If tguidetab.Rows.Count > 0 Then
                            For k As Integer = 0 To tguidetab.Rows.Count - 1

                                ' A record with no date, type or progressive number is skipped and
                                ' not counted toward the limit of twelve.
                                If tguidetab.Rows(k).IsNull("datag") = False And tguidetab.Rows(k).IsNull("tipo") = False And tguidetab.Rows(k).IsNull("progr") = False Then
                                    reco += 1
                                    ' The grid row comes from the type and the progressive number:
                                    ' type A uses progr minus 1 (rows 0 to 3), B uses progr plus 3
                                    ' (rows 4 to 7), and C uses progr plus 7 (rows 8 to 11). For
                                    ' example, type B with progr 2 lands on row 5, and type C with
                                    ' progr 4 on row 11.
                                    If tguidetab.Rows(k).Item("tipo") = "A" Then
                                        'notturna
                                        riga = CDbl(tguidetab.Rows(k).Item("progr").ToString) - 1
                                        eleGuide.Item("elemodulo", riga).Value = New Bitmap(My.Resources.notturna)
                                        eleGuide.Item("elelettera", riga).Value = "A"
                                    End If
                                    If tguidetab.Rows(k).Item("tipo") = "B" Then
                                        'extraurbana
                                        riga = CDbl(tguidetab.Rows(k).Item("progr").ToString) + 3
                                        eleGuide.Item("elemodulo", riga).Value = New Bitmap(My.Resources.extraurbana)
                                        eleGuide.Item("elelettera", riga).Value = "B"
                                    End If
                                    If tguidetab.Rows(k).Item("tipo") = "C" Then
                                        'AUTOSTRADA
                                        riga = CDbl(tguidetab.Rows(k).Item("progr").ToString) + 7
                                        eleGuide.Item("elemodulo", riga).Value = New Bitmap(My.Resources.AUTOSTRADA)
                                        eleGuide.Item("elelettera", riga).Value = "C"
                                    End If
                                    eleGuide.Item("eledata", riga).Value = Format(tguidetab.Rows(k).Item("datag"), "dd/MM/yyyy")
                                    eleGuide.Item("idguida", riga).Value = tguidetab.Rows(k).Item("idguiobb")
                                    eleGuide.Item("eleprogr", riga).Value = tguidetab.Rows(k).Item("progr").ToString
                                    If tguidetab.Rows(k).IsNull("uffi") = False Then eleGuide.Item("eleup", riga).Value = tguidetab.Rows(k).Item("uffi").ToString
                                    ' The school code is taken from the form's lcodaut label
                                    ' rather than from the record. The send handler later includes
                                    ' only rows whose elecodaut matches lcodaut.
                                    eleGuide.Item("elecodaut", riga).Value = lcodaut.Text
                                    If tguidetab.Rows(k).IsNull("cognome") = False Then eleGuide.Item("elecognome", riga).Value = tguidetab.Rows(k).Item("cognome").ToString
                                    If tguidetab.Rows(k).IsNull("nome") = False Then eleGuide.Item("elenome", riga).Value = tguidetab.Rows(k).Item("nome").ToString
                                    If tguidetab.Rows(k).IsNull("targa") = False Then eleGuide.Item("eletarga", riga).Value = tguidetab.Rows(k).Item("targa").ToString
                                    ' The start and end times are shown as HH:mm; a null time
                                    ' leaves the cell unchanged.
                                    If tguidetab.Rows(k).IsNull("orain") = False Then eleGuide.Item("eleoraini", riga).Value = Format(CDate(tguidetab.Rows(k).Item("orain").ToString), "HH:mm")
                                    If tguidetab.Rows(k).IsNull("orafi") = False Then eleGuide.Item("eleorafine", riga).Value = Format(CDate(tguidetab.Rows(k).Item("orafi").ToString), "HH:mm")
                                    'calcola la durata della guida se è stata compilata l'ora inizio e fine
                                    If tguidetab.Rows(k).IsNull("orain") = False And tguidetab.Rows(k).IsNull("orafi") = False Then
                                        ' Both times are reduced to HH:mm before the difference is
                                        ' taken, so seconds and any date part are dropped.
                                        ' DateDiff in minutes then gives 45 for 09:00 to 09:45,
                                        ' and a negative value if the end is earlier than the
                                        ' start.
                                        Dim dataI As Date = CDate(Format(CDate(tguidetab.Rows(k).Item("orain").ToString), "HH:mm"))
                                        Dim dataF As Date = CDate(Format(CDate(tguidetab.Rows(k).Item("orafi").ToString), "HH:mm"))
                                        Dim diff As Integer = 0
                                        diff = DateDiff("n", dataI, dataF)
                                        eleGuide.Item("eledurata", riga).Value = diff
                                    End If

                                    ' Loading stops after twelve valid records, one for each grid
                                    ' row in the three blocks.
                                    If reco = 12 Then Exit For
                                End If
                            Next k
                        End If

                        '****************************************************************
                    Catch ex As Exception
                        ' A reload failure is recorded here, but the delete has already been
                        ' committed.
                        messag = "Errore durante il caricamento delle guide dopo aver effettuato il salvataggio :" & Chr(10) & ex.Message
                    End Try
                    '***************************************************************
                Catch ex As Exception
                    ' If the delete fails, a rollback is attempted and any error from the rollback
                    ' itself is ignored, so the delete message stays in messag.
                    messag = "Errore durante la cancellazione :" & Chr(10) & ex.Message
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & Chr(10) & ex.Message
        End Try
        ' The command and the transaction are shared fields, so they are disposed here, after the
        ' connection's Using block has closed the connection.
        commgeca.Dispose()
        OleDbTran.Dispose()

        'visualizzazione messaggi a video
        If messag <> "" Then
            ' Any collected error text is shown in the msgeca dialog; the totals are recounted
            ' only when messag is empty.
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            ricontaore()
        End If
    End Sub
    ''' <summary>
    ''' Sums eledurata over rows 0 to 3 into totA, rows 4 to 7 into totB and rows 8 to 11 into totC,
    ''' matching the type blocks filled by the reload. Empty cells are skipped, and Val turns text
    ''' into a number, so durations of 45 and 60 in rows 0 and 1 give totA 105. The grid must have
    ''' at least twelve rows.
    ''' </summary>
    Private Sub ricontaore()
        totA.Text = 0
        totB.Text = 0
        totC.Text = 0
        Dim head As Integer = 0
        'totale a
        Do Until head > 3
            If IsNothing(eleGuide.Item("eledurata", head).Value) = True Then
            Else
                totA.Text = Val(totA.Text) + Val(eleGuide.Item("eledurata", head).Value)
            End If
            head = head + 1
        Loop
        head = 4
        'totale b
        Do Until head > 7
            If IsNothing(eleGuide.Item("eledurata", head).Value) = True Then
            Else
                totB.Text = Val(totB.Text) + Val(eleGuide.Item("eledurata", head).Value)
            End If
            head = head + 1
        Loop
        'totale c
        head = 8
        Do Until head > 11
            If IsNothing(eleGuide.Item("eledurata", head).Value) = True Then
            Else
                totC.Text = Val(totC.Text) + Val(eleGuide.Item("eledurata", head).Value)
            End If
            head = head + 1
        Loop

    End Sub

    ''' <summary>
    ''' Sends the grid's lessons to the remote service. The school code, the permit number
    ''' (lstatino) and the surname are checked in that order, and each missing value stops the send
    ''' with its own message.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btninviaguide.Click
        'se mancano dati bloccare l'invio
        If Trim(lcodaut.Text) = "" Then
            MsgBox("'Codice Autoscuola' mancante. Impossibile inviare le 'Guide Certificate' al C.E.D.")
            Exit Sub
        End If
        If Trim(lstatino.Text) = "" Then
            MsgBox("'Numero Foglio Rosa' mancante. Impossibile inviare le 'Guide Certificate' al C.E.D.")
            Exit Sub
        End If
        If Trim(lcognome.Text) = "" Then
            MsgBox("'Cognome' mancante. Impossibile inviare le 'Guide Certificate' al C.E.D.")
            Exit Sub
        End If

        ' An autoscuolaindex of 99 means the candidate's school code has no row in the schools
        ' grid, as the message says; any other value is used as a row index into
        ' frmmenu.dAutoscuole.
        If autoscuolaindex = 99 Then
            MsgBox("Il 'Codice Autoscuola' associato a questo iscritto non è presente nell'archivio di Ge.C.A.")
            Exit Sub
        End If
        ' The username (usport) and password (pasportdec) from that row are both needed, because
        ' they are passed to inviows.
        If IsNothing(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value) = True Or IsNothing(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value) = True Then
            MsgBox("Impossibile procedere con l'invio. Al 'Codice Autoscuola' di questo iscritto non risulta associato il 'Nome Utente' o la 'Password' per accedere ai servizi del C.E.D.")
            Exit Sub
        End If


        ' The permission check comes after the data checks here, so a user without rights still
        ' sees any missing-data messages first.
        If livcooper = 1 Then
            Dim titolo As String = "Ge.C.A. Future - Sicurezza Account"
            Dim messaggio As String = "Non si dispone dell'autorizzazione per inviare le guide al C.E.D."
            Dim b1 As MessageBoxButtons = MessageBoxButtons.OK
            Dim icona1 As MessageBoxIcon = MessageBoxIcon.Exclamation
            MessageBox.Show(messaggio, titolo, b1, icona1)
            Exit Sub
        End If

        Dim codice As String = ""
        Dim soapout As String = ""
        Dim sitows As String = ""
        ' The waiting panel is raised and DoEvents lets it paint before the blocking call to
        ' inviows.
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        sitows = "/services/inserimentoEsercitazioniGuida"
        ' The request body is built by concatenation, with a line feed between elements. Field
        ' values are inserted with Trim only.
        soapout = "<dtt:inserimentoEsercitazioniGuidaRequest "
        soapout = soapout + Chr(10) + "xmlns:dtt=" + Chr(34) + "http://www.dtt.it/xsd/PrenotaPatenteWS" + Chr(34)
        soapout = soapout + Chr(10) + "xmlns:xsi=" + Chr(34) + "http://www.w3.org/2001/XMLSchema-instance" + Chr(34)
        soapout = soapout + Chr(10) + "xsi:schemaLocation=" + Chr(34) + "http://www.dtt.it/xsd/PrenotaPatenteWS" + Chr(34) + ">"

        soapout = soapout + Chr(10) + "<dtt:login>"
        ' The codicePin element is sent empty; the credentials travel as separate arguments to
        ' inviows.
        soapout = soapout + Chr(10) + "<dtt:codicePin></dtt:codicePin>"
        soapout = soapout + Chr(10) + "</dtt:login>"
        soapout = soapout + Chr(10) + "<dtt:datiEsercitazioniGuidaInserimentoType>"

        soapout = soapout + Chr(10) + "<dtt:marcaOperativa>" & Trim(lstatino.Text) & "</dtt:marcaOperativa>"
        soapout = soapout + Chr(10) + "<dtt:elencoEsercitazioniGuida>"

        ' Every grid row is visited. A lesson is included only if it has a date and its elecodaut,
        ' trimmed, equals lcodaut.
        For k As Integer = 0 To eleGuide.RowCount - 1
            If IsNothing(eleGuide.Item("eledata", k).Value) = False Then
                If IsNothing(eleGuide.Item("elecodaut", k).Value) = False And Trim(eleGuide.Item("elecodaut", k).Value) = lcodaut.Text Then
                    soapout = soapout + Chr(10) + "<dtt:Esercitazioni>"
                    soapout = soapout + Chr(10) + "<dtt:tipoEsercitazione>" & Trim(eleGuide.Item("elelettera", k).Value) & "</dtt:tipoEsercitazione>"
                    soapout = soapout + Chr(10) + "<dtt:progressivoOra>" & Trim(eleGuide.Item("eleprogr", k).Value) & "</dtt:progressivoOra>"
                    soapout = soapout + Chr(10) + "<dtt:codUffAutoscuola>" & Trim(eleGuide.Item("eleup", k).Value) & "</dtt:codUffAutoscuola>"
                    soapout = soapout + Chr(10) + "<dtt:codAutoscuolaAgenzia>" & Trim(lcodaut.Text) & "</dtt:codAutoscuolaAgenzia>"
                    soapout = soapout + Chr(10) + "<dtt:targaVeicolo>" & Trim(eleGuide.Item("eletarga", k).Value) & "</dtt:targaVeicolo>"
                    ' The grid holds the date as dd/MM/yyyy, and it is converted to yyyy-MM-dd for
                    ' the request. The start time goes out as stored (HH:mm), and the duration as
                    ' the minutes in eledurata.
                    soapout = soapout + Chr(10) + "<dtt:dataEsercitazione>" & Format(CDate(eleGuide.Item("eledata", k).Value), "yyyy-MM-dd") & "</dtt:dataEsercitazione>"
                    soapout = soapout + Chr(10) + "<dtt:oraInizioEsercitazione>" & eleGuide.Item("eleoraini", k).Value & "</dtt:oraInizioEsercitazione>"
                    soapout = soapout + Chr(10) + "<dtt:durataEsercitazione>" & Trim(eleGuide.Item("eledurata", k).Value) & "</dtt:durataEsercitazione>"
                    soapout = soapout + Chr(10) + "<dtt:nomeIstruttore>" & Trim(eleGuide.Item("elenome", k).Value) & "</dtt:nomeIstruttore>"
                    soapout = soapout + Chr(10) + "<dtt:cognomeIstruttore>" & Trim(eleGuide.Item("elecognome", k).Value) & "</dtt:cognomeIstruttore>"
                    soapout = soapout + Chr(10) + "</dtt:Esercitazioni>"
                End If
            End If
        Next
        soapout = soapout + Chr(10) + "</dtt:elencoEsercitazioniGuida>"
        ' The register number from lnreg follows the lesson list, inside the same data element.
        soapout = soapout + Chr(10) + "<dtt:numeroIscrizioneRegistoEsercitazioniGuida>" & Trim(lnreg.Text) & "</dtt:numeroIscrizioneRegistoEsercitazioniGuida>"
        soapout = soapout + Chr(10) + "</dtt:datiEsercitazioniGuidaInserimentoType>"
        soapout = soapout + Chr(10) + "</dtt:inserimentoEsercitazioniGuidaRequest>"
        ' inviows receives the service path, the XML body, the username and the password, and
        ' returns a string that is either the reply or a message.
        codice = inviows(sitows, soapout, frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value, frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value)
        attesa.Visible = False

        ' InStr returns a position, and any nonzero position counts as True. So a nonempty reply
        ' that contains the SOAP envelope tag is parsed by LeggiWsGO in INSERISCI mode, with the
        ' response and detail element names. Any other reply is shown as text.
        If codice <> "" And InStr(codice, "<SOAP-ENV:Envelope") Then
            LeggiWsGO(codice, "INSERISCI", "inserimentoEsercitazioniGuidaResponse", "pren:dettaglioEsercitazioniGuida")
        Else
            'in caso di annullamento da parte dell'utente oppure di errore restituito dal sito gestisce l'uscita del messaggio
            msgeca.avviso.Text = codice
            msgeca.ShowDialog()
        End If

    End Sub


    ''' <summary>
    ''' Opens the GroupStaatt panel with optAttGarbeto preselected and disables base, so only the
    ''' panel can be used until it re-enables it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStaAtt.Click
        GroupStaatt.BringToFront()
        optAttGarbeto.Checked = True
        GroupStaatt.Visible = True
        base.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks the service for the lessons it has recorded for this permit. The checks match the send
    ''' handler except that there is no livcooper check, so any user level can view.
    ''' </summary>
    Private Sub btnvisguiobb_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnvisguiobb.Click
        'visualizzazione delle guide effettuate
        'se mancano dati bloccare l'invio
        If Trim(lcodaut.Text) = "" Then
            MsgBox("'Codice Autoscuola' mancante.  Impossibile inviare una richiesta di visualizzazione al C.E.D.")
            Exit Sub
        End If
        If Trim(lstatino.Text) = "" Then
            MsgBox("'Numero Foglio Rosa' mancante. Impossibile inviare una richiesta di visualizzazione al C.E.D.")
            Exit Sub
        End If
        If Trim(lcognome.Text) = "" Then
            MsgBox("'Cognome' candidato mancante. Impossibile inviare una richiesta di visualizzazione al C.E.D.")
            Exit Sub
        End If

        If autoscuolaindex = 99 Then
            MsgBox("Il 'Codice Autoscuola' associato a questo iscritto non è presente nell'archivio di Ge.C.A.")
            Exit Sub
        End If
        If IsNothing(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value) = True Or IsNothing(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value) = True Then
            MsgBox("Impossibile procedere con l'invio. Al 'Codice Autoscuola' di questo iscritto non risulta associato il 'Nome Utente' o la 'Password' per accedere ai servizi del C.E.D.")
            Exit Sub
        End If

        Dim codice As String = ""
        Dim soapout As String = ""
        Dim sitows As String = ""
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        ' The request carries only the permit number and the candidate's surname, not the grid
        ' rows.
        sitows = "/services/dettaglioEsercitazioniGuida"
        soapout = "<dtt:dettaglioEsercitazioneGuidaRequest "
        soapout = soapout + Chr(10) + "xmlns:dtt=" + Chr(34) + "http://www.dtt.it/xsd/PrenotaPatenteWS" + Chr(34)
        soapout = soapout + Chr(10) + "xmlns:xsi=" + Chr(34) + "http://www.w3.org/2001/XMLSchema-instance" + Chr(34)
        soapout = soapout + Chr(10) + "xsi:schemaLocation=" + Chr(34) + "http://www.dtt.it/xsd/PrenotaPatenteWS" + Chr(34) + ">"
        soapout = soapout + Chr(10) + "<dtt:login>"
        soapout = soapout + Chr(10) + "<dtt:codicePin></dtt:codicePin>"
        soapout = soapout + Chr(10) + "</dtt:login>"
        soapout = soapout + Chr(10) + "<dtt:marcaOperativa>" & Trim(lstatino.Text) & "</dtt:marcaOperativa>"
        soapout = soapout + Chr(10) + "<dtt:cognome>" & Trim(lcognome.Text) & "</dtt:cognome>"
        soapout = soapout + Chr(10) + "</dtt:dettaglioEsercitazioneGuidaRequest>"
        codice = inviows(sitows, soapout, frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value, frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value)
        attesa.Visible = False

        ' An envelope reply is parsed by LeggiWsGO in VISUALIZZA mode, with the
        ' dettaglioEsercitazioneGuidaResponse element name; anything else is shown in msgeca.
        If codice <> "" And InStr(codice, "<SOAP-ENV:Envelope") Then
            LeggiWsGO(codice, "VISUALIZZA", "dettaglioEsercitazioneGuidaResponse", "pren:dettaglioEsercitazioniGuida")
        Else
            'in caso di annullamento da parte dell'utente oppure di errore restituito dal sito gestisce l'uscita del messaggio
            msgeca.avviso.Text = codice
            msgeca.ShowDialog()
        End If
    End Sub
End Class
