' Reads one booking-response XML document from the RT1 text box and copies its fields into the
' MySQL archive for the record whose code is passed in. All writes share one connection and one
' transaction: the duplicati update always runs, the payment, foreign-licence, held-licence,
' photo/signature and medical-visit writes run only when the XML supplied their data, and a
' reminder row in evidenze is then either upserted or deleted depending on the mapped status. The
' class-level fields commgecax, OleDbTranx, messag and DOMANDA carry the command, transaction,
' error text and success flag across the steps. The outcome is written to the eleesito cell of
' grid row nrigogriglia, and any error text is shown in the msgeca dialog at the end.
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Xml
Imports System.Xml.Serialization
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' nrigogriglia is the eleIscritti grid row that receives the outcome and supplies surname and
    ''' name; ncodiscr is the iscritti_cod_ana key used by every statement. sAutos is not read here.
    ''' </summary>
    Private Sub salvaduplicati(nrigogriglia As Integer, ncodiscr As Integer, sAutos As String)
        ' Every field starts as an empty string, and an empty string means the tag was missing.
        ' The SQL below checks each one against "" to decide whether a column or statement is
        ' included.
        Dim MCTC As String = ""
        Dim nrichiesta As String = ""
        Dim statornum As String = ""
        Dim datains As String = ""
        Dim datavariazione As String = ""
        Dim datapren As String = ""
        Dim dataappro As String = ""
        Dim spagato As String = ""
        Dim npatente As String = ""
        Dim datavis As String = ""
        Dim codmed As String = ""
        Dim motivo As String = ""
        Dim esterapatente As String = ""
        Dim estero As String = ""
        Dim datascad As String = ""
        Dim foto As String = ""
        Dim firma As String = ""
        Dim staresteriq As String = ""
        Dim tipoversamento As String = ""
        'RICHIESTE DUPLICATI E PERMESSI INTERNAZIONALI
        Dim xmldoc As New XmlDocument()
        ' LoadXml throws on malformed text. This call sits before any Try, so such an error
        ' reaches the caller, and no connection is opened.
        xmldoc.LoadXml(RT1.Text)
        ' Each lookup reads only the first element with the tag, matched by its literal prefixed
        ' name. Dates go through CDate and are stored as dd/MM/yyyy strings, which are parsed
        ' again when bound, so the round trip depends on the current culture reading day-first.
        If xmldoc.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
            datavis = Format(CDate(xmldoc.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If xmldoc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
            codmed = xmldoc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:statoPrenotazione").Count > 0 Then
            ' dstatorichiesta and dstatorichiestacod are used as parallel lists: the index of the
            ' matching description selects the code at the same index. If no description matches,
            ' statornum stays empty, the stato column is left unchanged, and the evidenze branch
            ' goes to the delete.
            For k = 0 To dstatorichiesta.Items.Count - 1
                If dstatorichiesta.Items(k).ToString = xmldoc.GetElementsByTagName("pren:statoPrenotazione").Item(0).InnerText Then
                    statornum = dstatorichiestacod.Items(k).ToString
                    Exit For
                End If
            Next
        End If
        If xmldoc.GetElementsByTagName("pren:motivoRichiesta").Count > 0 Then
            motivo = xmldoc.GetElementsByTagName("pren:motivoRichiesta").Item(0).InnerText
        End If
        ' Normalises the reason text used later in the reminder description. For example, RINNOVO
        ' becomes DUPLICATO, and ESTERA becomes CONVERSIONE ESTERA. Other values pass through
        ' unchanged.
        If motivo = "RINNOVO" Then motivo = "DUPLICATO"
        If motivo = "ESTERA" Or motivo = "MILITARE" Then motivo = "CONVERSIONE " + motivo
        If xmldoc.GetElementsByTagName("pren:patenteEstera").Count > 0 Then
            esterapatente = xmldoc.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:statoEsteroRilascio").Count > 0 Then
            estero = xmldoc.GetElementsByTagName("pren:statoEsteroRilascio").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Count > 0 Then
            datascad = Format(CDate(xmldoc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If
        If xmldoc.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
            datains = Format(CDate(xmldoc.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If
        If xmldoc.GetElementsByTagName("pren:dataVariazioneStato").Count > 0 Then
            datavariazione = Format(CDate(xmldoc.GetElementsByTagName("pren:dataVariazioneStato").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If
        If xmldoc.GetElementsByTagName("pren:dataPresentazione").Count > 0 Then
            datapren = Format(CDate(xmldoc.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If
        If xmldoc.GetElementsByTagName("pren:dataApprovazione").Count > 0 Then
            dataappro = Format(CDate(xmldoc.GetElementsByTagName("pren:dataApprovazione").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If xmldoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
            spagato = xmldoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
            tipoversamento = xmldoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
        End If

        If xmldoc.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
            MCTC = xmldoc.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then
            npatente = xmldoc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
        End If
        If xmldoc.GetElementsByTagName("pren:cqcPosseduta").Count > 0 Then
            ' The cqcPosseduta value is what is later written to the ncqccard column.
            staresteriq = xmldoc.GetElementsByTagName("pren:cqcPosseduta").Item(0).InnerText
        End If
        ' foto and firma hold base64 text, which is decoded to bytes only inside the transaction.
        If xmldoc.GetElementsByTagName("pren:foto").Count > 0 Then
            foto = xmldoc.GetElementsByTagName("pren:foto").Item(0).InnerText
        End If

        If xmldoc.GetElementsByTagName("pren:firma").Count > 0 Then
            firma = xmldoc.GetElementsByTagName("pren:firma").Item(0).InnerText
        End If
        ' The marcaOperativa value becomes the protocollo column, which the duplicati update
        ' writes even when it is empty.
        If xmldoc.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
            nrichiesta = xmldoc.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        End If
        ' messag is shared class state: it is cleared here, filled by either catch, and tested
        ' after the connection is closed to decide whether to show the dialog.
        messag = ""
        commgecax = New MySqlCommand
        Try
            ' The outer Try covers opening the connection and starting the transaction. Failures
            ' inside the transaction are handled by the inner Try, so this catch reports only what
            ' happens outside it.
            Using connessione As New MySqlConnection(strMySqlConn)
                connessione.Open()
                commgecax.Connection = connessione
                OleDbTranx = connessione.BeginTransaction()
                commgecax.Transaction = OleDbTranx
                Try
                    ' Optional SET clauses are appended in a fixed order, and the parameters below
                    ' are added under the same conditions and in the same order. The positional ?
                    ' placeholders depend on the two sequences staying in step when a column is
                    ' added or moved.
                    Dim SQL As String = "UPDATE duplicati Set protocollo = ?"
                    If statornum <> "" Then SQL = SQL + ", stato= ? "
                    If datains <> "" Then SQL = SQL + ", datains = ? "
                    If datavariazione <> "" Then SQL = SQL + ", datavar = ? "
                    If datapren <> "" Then SQL = SQL + ", datapre = ? "
                    If dataappro <> "" Then SQL = SQL + ", dataapp = ? "
                    If MCTC <> "" Then SQL = SQL + ", mctc = ? "
                    If staresteriq <> "" Then SQL = SQL + ", ncqccard = ? "
                    ' ncodiscr is an Integer, so the concatenation inserts a plain number into the
                    ' WHERE clause.
                    SQL = SQL + " WHERE iscritti_cod_ana = " & ncodiscr
                    commgecax.Parameters.Clear()
                    commgecax.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                    If statornum <> "" Then commgecax.Parameters.Add("@stato", MySqlDbType.VarChar)
                    If datains <> "" Then commgecax.Parameters.Add("@datains", MySqlDbType.Date)
                    If datavariazione <> "" Then commgecax.Parameters.Add("@datavar", MySqlDbType.Date)
                    If datapren <> "" Then commgecax.Parameters.Add("@datapre", MySqlDbType.Date)
                    If dataappro <> "" Then commgecax.Parameters.Add("@dataapp", MySqlDbType.Date)
                    If MCTC <> "" Then commgecax.Parameters.Add("@mctc", MySqlDbType.VarChar)
                    If staresteriq <> "" Then commgecax.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                    commgecax.CommandText = SQL
                    commgecax.Parameters("@protocollo").Value = nrichiesta
                    If statornum <> "" Then commgecax.Parameters("@stato").Value = statornum
                    ' The dd/MM/yyyy string is parsed back to a date and rewritten as yyyy-MM-dd
                    ' for the Date parameter.
                    If datains <> "" Then commgecax.Parameters("@datains").Value = Format(CDate(datains), "yyyy-MM-dd")
                    If datavariazione <> "" Then commgecax.Parameters("@datavar").Value = Format(CDate(datavariazione), "yyyy-MM-dd")
                    If datapren <> "" Then commgecax.Parameters("@datapre").Value = Format(CDate(datapren), "yyyy-MM-dd")
                    If dataappro <> "" Then commgecax.Parameters("@dataapp").Value = Format(CDate(dataappro), "yyyy-MM-dd")
                    If MCTC <> "" Then commgecax.Parameters("@mctc").Value = MCTC
                    If staresteriq <> "" Then commgecax.Parameters("@ncqccard").Value = staresteriq
                    commgecax.ExecuteNonQuery()
                    ' Payment data is written only when a payment code exists. The type text is
                    ' reduced to a single letter.
                    If spagato <> "" Then
                        Dim tipoversamentoA As String = ""
                        ' InStr returns a position, and any nonzero position counts as True. The
                        ' checks run in sequence, so a later match overwrites an earlier one: text
                        ' containing both BOLLET and PAGO ends as P. Text matching none of them
                        ' stores an empty string.
                        If InStr(tipoversamento, "BOLLET") Then tipoversamentoA = "B"
                        If InStr(tipoversamento, "DECURT") Then tipoversamentoA = "D"
                        If InStr(tipoversamento, "NESSUN") Then tipoversamentoA = "N"
                        If InStr(tipoversamento, "PAGO") Then tipoversamentoA = "P"
                        SQL = "update interno set tippag=?, espagam=? where iscritti_cod_ana =" & ncodiscr
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@tippag", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@espagam", MySqlDbType.VarChar)
                        commgecax.CommandText = SQL
                        commgecax.Parameters("@tippag").Value = tipoversamentoA
                        commgecax.Parameters("@espagam").Value = spagato
                        commgecax.ExecuteNonQuery()
                    End If
                    If esterapatente <> "" Then
                        ' The upsert inserts the foreign-licence row or, when a row already exists
                        ' for the key, overwrites the number, expiry and issuing state.
                        SQL = "INSERT INTO patentiest (iscritti_cod_ana, npateste, scadeste, statopatest) VALUES (?,?,?,?)"
                        SQL = SQL & " ON DUPLICATE KEY UPDATE npateste=VALUES(npateste), scadeste=VALUES(scadeste), statopatest=VALUES(statopatest)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = SQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npateste", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@scadeste", MySqlDbType.Date)
                        commgecax.Parameters.Add("@statopatest", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        If esterapatente <> "" Then commgecax.Parameters("@npateste").Value = esterapatente
                        If datascad <> "" Then commgecax.Parameters("@scadeste").Value = Format(CDate(datascad), "yyyy-MM-dd")
                        If estero <> "" Then commgecax.Parameters("@statopatest").Value = estero
                        commgecax.ExecuteNonQuery()
                    End If
                    If npatente <> "" Then
                        ' The held licence number is upserted in the same way, keyed by the record
                        ' code.
                        SQL = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (?,?)"
                        SQL = SQL & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = SQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.Parameters("@npatposs").Value = npatente
                        commgecax.ExecuteNonQuery()
                    End If
                    ' FromBase64String throws on invalid text. That exception reaches the inner
                    ' catch, so the whole transaction, including the earlier updates, is rolled
                    ' back.
                    If firma <> "" Or foto <> "" Then
                        Dim blobimmagine As Array = Nothing
                        Dim blobfirma As Array = Nothing
                        If foto <> "" Then blobimmagine = Convert.FromBase64String(foto)
                        If firma <> "" Then blobfirma = Convert.FromBase64String(firma)
                        ' The statement lists only the columns that have data, so an upsert with
                        ' just a photo leaves any stored signature untouched, and the reverse also
                        ' holds. With only one present, exactly one of the two single-column
                        ' statements is chosen.
                        If foto <> "" And firma <> "" Then
                            SQL = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto <> "" Then SQL = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            If firma <> "" Then SQL = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                        End If
                        commgecax.CommandText = SQL
                        commgecax.Parameters.Clear()
                        If foto <> "" Then commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        If firma <> "" Then commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        ' The key parameter is added last because iscritti_cod_ana is the last
                        ' placeholder in each of the three statements.
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If foto <> "" Then commgecax.Parameters("@foto").Value = blobimmagine
                        If firma <> "" Then commgecax.Parameters("@firma").Value = blobfirma
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.ExecuteNonQuery()
                    End If
                    ' The medical visit is upserted only when a visit date was read. codmed is
                    ' bound only if the XML supplied it.
                    If datavis <> "" Then
                        SQL = "INSERT INTO visite (iscritti_cod_ana, datvis,codmed) VALUES (?,?,?)"
                        SQL = SQL & " ON DUPLICATE KEY UPDATE datvis=VALUES(datvis), codmed=VALUES(codmed)"
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@datvis", MySqlDbType.Date)
                        commgecax.Parameters.Add("@codmed", MySqlDbType.VarChar)
                        commgecax.CommandText = SQL
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        If datavis <> "" Then commgecax.Parameters("@datvis").Value = Format(CDate(datavis), "yyyy-MM-dd")
                        If codmed <> "" Then commgecax.Parameters("@codmed").Value = codmed
                        commgecax.ExecuteNonQuery()
                    End If
                    ' For the mapped status codes AP, RI or IN, a PATENTE reminder is upserted.
                    ' For any other code, including an empty one, the existing PATENTE reminder
                    ' for this record is removed.
                    If statornum = "AP" Or statornum = "RI" Or statornum = "IN".ToUpper Then
                        commgecax.Parameters.Clear()
                        SQL = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                        SQL = SQL + "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                        commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgecax.CommandText = SQL
                        commgecax.Parameters("@idsorgente").Value = ncodiscr
                        commgecax.Parameters("@tipologia").Value = "PATENTE"
                        Dim descrizione As String = ""
                        ' The description combines the normalised reason with the surname and name
                        ' trimmed from the grid row, for example ARCHIVIARE PATENTE RILASCIATA PER
                        ' DUPLICATO DI followed by the two names.
                        descrizione = "ARCHIVIARE PATENTE RILASCIATA PER " + motivo + " DI "
                        descrizione = descrizione + eleIscritti("elecogn", nrigogriglia).Value.ToString.Trim + " " + eleIscritti("elenom", nrigogriglia).Value.ToString.Trim
                        commgecax.Parameters("@descrizione").Value = descrizione
                        ' The activation date is the insertion date plus six days, so the 28th of
                        ' a 30-day month becomes the 4th of the next. This relies on
                        ' dataInserimento having been read: CDate of an empty string raises, and
                        ' the catch then rolls back every write.
                        commgecax.Parameters("@dataattivazione").Value = Format(CDate(datains).AddDays(6), "yyyy-MM-dd")
                        commgecax.ExecuteNonQuery()
                    Else
                        SQL = "DELETE from evidenze where idsorgente = " & ncodiscr & " and tipologia = 'PATENTE'"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = SQL
                        commgecax.ExecuteNonQuery()
                    End If
                    ' Commit runs only after every statement above has succeeded, so the grid
                    ' message and DOMANDA = True are set only when all the writes are stored
                    ' together.
                    OleDbTranx.Commit()
                    eleIscritti("eleesito", nrigogriglia).Value = "AGGIORNAMENTO EFFETTUATO CON SUCCESSO"
                    DOMANDA = True
                Catch ex As Exception
                    messag = "Errore durante il salvataggio dell'iscritto :" + Chr(10) + ex.Message
                    Try
                        ' Errors from Rollback are swallowed so that they cannot replace the
                        ' original error already stored in messag.
                        OleDbTranx.Rollback()
                    Catch
                    End Try
                    eleIscritti("eleesito", nrigogriglia).Value = "SALVATAGGIO IN ARCHIVIO NON RIUSCITO"
                End Try
                ' The transaction object is disposed whether the commit succeeded or the rollback
                ' ran, before Using closes the connection.
                OleDbTranx.Dispose()
            End Using
        Catch ex As Exception
            ' This text is reached for failures while opening the connection or starting the
            ' transaction. The exception message is also copied into the grid cell.
            messag = "Errore Connessine Archivi :" + Chr(10) + ex.Message
            eleIscritti("eleesito", nrigogriglia).Value = "SALVATAGGIO NON RIUSCITO " + ex.Message
        End Try
        ' The shared command is disposed on every path. A new one is created on the next call.
        commgecax.Dispose()
        ' The dialog is shown modally after the connection has been released. messag is then
        ' cleared so that the next call starts clean.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        messag = ""
    End Sub

End Class
