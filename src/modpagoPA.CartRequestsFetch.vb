' Downloads the payment requests of one cart from the portal and upserts them into MySQL, in two
' variants that share the same fetch steps. Each function first compares the token expiry in
' scadtoken for slot nposAut with the current time and refreshes it through generatokenpagopa if
' needed. It then calls getDatapago with pagoToken of that slot and turns the JSON reply into an
' XmlDocument whose elements are read by tag name. recRichieste writes cart totals, requests and
' each notice through strMySqlConn, taking the school code from the caller's form;
' recRichiestesati writes only per-request rows with summed amounts into the satispay database.
' Both turn portal state texts into one-letter codes through the combo items on frmmenu, so the
' codes stored depend on what those lists hold.
Imports System.Threading.Tasks
Imports MySql.Data.MySqlClient
Imports Firebase.Database
Imports Newtonsoft.Json
Imports System.Math
Imports Newtonsoft.Json.Linq
Imports System.Xml
Imports CIE.MRTD.SDK
Imports Org.BouncyCastle.Bcpg.OpenPgp
Imports GarbeTo.JsonPost
Imports System.Net.Http
Imports System.Runtime.Remoting
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports System.Reactive
Imports System.Security
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Reflection
Imports System.Net.Sockets
Imports System.Net.Mime.MediaTypeNames
Imports System.Net.Http.Json
Partial Module modpagoPA
    ''' <summary>
    ''' Reads the payment requests of cart stridCarrello from the portal and saves them to MySQL:
    ''' one iuvcarrelli row for the cart, one iuvrich row per result and one iuvpagam row per
    ''' payment notice. It returns "KO" when the token refresh, the request or a database write
    ''' fails, and "" for an empty reply or an esito code of KO. Everything else returns "OK",
    ''' including replies with no esito.
    ''' </summary>
    Public Async Function recRichieste(ByVal stridCarrello As String, ByVal nposAut As Integer, formch As Object) As Task(Of String)

        ' The token of slot nposAut is refreshed only once its stored expiry is earlier than Now.
        ' A refresh answering "KO" ends the call before any request is sent.
        If scadtoken(nposAut) < Now Then
            Dim str As String = Await generatokenpagopa(nposAut)
            If str = "KO" Then
                Return "KO"
            End If
        End If

        ' Json is created empty here and again inside the Try with the portal base URL. The
        ' Dispose that follows the Try runs whether or not building or sending the request threw.
        Dim Json As New JsonPost
        Dim strJson As String = ""
        Dim strTest As String = ""
        ' Two cart totals, filled by the loop below: costototaleRichiesta sums every notice that
        ' is not ANNULLATO, and costototaleIuv only the notices still DA PAGARE.
        Dim costototaleRichiesta As Double = 0
        Dim costototaleIuv As Double = 0


        Try
            Json = New JsonPost(My.Settings.urlpagopa)
            ' The cart id is appended to the query string exactly as passed. The reply is the raw
            ' JSON text, or "" when the portal returns nothing.
            strJson = Json.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & stridCarrello, pagoToken(nposAut))
        Catch ex As Exception
            ' An exception from the request is kept as text instead of propagating. A non-empty
            ' strTest skips all parsing and saving, so the function ends with "KO".
            strTest = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        Json.Dispose()
        If strTest = "" Then
            ' An empty reply ends the call with "" before any database work.
            If strJson = "" Then
                Return ""
            Else
                ' The test looks for ESITO anywhere in the upper-cased text, so the word appearing
                ' in any key or value is enough to pass it.
                If InStr(strJson.ToUpper, "ESITO") <> 0 Then
                    ' DeserializeXmlNode wraps the JSON under an element named root. Each JSON
                    ' array becomes repeated elements named after the property, which is why
                    ' results, notices and amounts below can be counted and indexed by tag name.
                    Dim xmlDocument As XmlDocument = Newtonsoft.Json.JsonConvert.DeserializeXmlNode(strJson, "root")
                    ' Only the first codice element in the document is checked. If there is none,
                    ' Item(0) is Nothing and reading InnerText throws outside any Try, so the
                    ' returned task faults.
                    If xmlDocument.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                        Return ""
                    Else
                        ' A codice that is neither KO nor OK writes nothing and still reaches the
                        ' final "OK".
                        If xmlDocument.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                            ' Amounts and states are paired by position across the whole document:
                            ' the i-th importo goes with the i-th statoIuv, so every notice needs
                            ' both tags. Example: 10.00 DA PAGARE, 5.50 PAGATO and 3.00 ANNULLATO
                            ' give costototaleRichiesta 15.5 and costototaleIuv 10.
                            For i = 0 To xmlDocument.GetElementsByTagName("importo").Count - 1

                                If xmlDocument.GetElementsByTagName("statoIuv").Item(i).InnerText <> "ANNULLATO" Then
                                    ' The reply uses a dot as decimal separator. Swapping it for a
                                    ' comma lets CDbl read "5.50" as 5.5 under a current culture
                                    ' whose decimal separator is the comma.
                                    costototaleRichiesta = costototaleRichiesta + CDbl(xmlDocument.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                                End If

                                If xmlDocument.GetElementsByTagName("statoIuv").Item(i).InnerText = "DA PAGARE" Then
                                    costototaleIuv = costototaleIuv + CDbl(xmlDocument.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                                End If
                            Next

                            ' Rounding to cents removes the binary residue of repeated additions.
                            ' With AwayFromZero, 0.125 becomes 0.13, where the default to-even
                            ' rounding would give 0.12.
                            costototaleRichiesta = Math.Round(costototaleRichiesta, 2, System.MidpointRounding.AwayFromZero)
                            costototaleIuv = Math.Round(costototaleIuv, 2, System.MidpointRounding.AwayFromZero)


                            Dim cmd As New MySqlCommand
                            Dim sql As String
                            Try
                                ' The outer Try catches a failed Open and the inner one any
                                ' failing statement; both only set strTest. No transaction is
                                ' opened here, so rows already written stay when a later statement
                                ' fails, and the function still returns "KO".
                                Using myconnection = New MySqlConnection(strMySqlConn)
                                    myconnection.Open()
                                    Try
                                        cmd = myconnection.CreateCommand
                                        cmd.Connection = myconnection
                                        ' Like the inserts for requests and notices, this one
                                        ' has an ON DUPLICATE KEY clause. A cart already stored
                                        ' keeps its date and school; only its totals change.
                                        sql = "INSERT INTO iuvcarrelli (idcarrello, costotot, costosati, cardata, matri) VALUES (?,?,?,?,?) on duplicate key UPDATE "
                                        sql = sql & "costotot=VALUES(costotot),costosati=VALUES(costosati)"
                                        cmd.CommandText = sql
                                        cmd.Parameters.Clear()
                                        cmd.Parameters.Add("@idcarrello", MySqlDbType.Int32)
                                        cmd.Parameters.Add("@costotot", MySqlDbType.Double)
                                        cmd.Parameters.Add("@costosati", MySqlDbType.Double)
                                        cmd.Parameters.Add("@cardata", MySqlDbType.Date)
                                        cmd.Parameters.Add("@matri", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@stacarr", MySqlDbType.VarChar)

                                        ' CInt throws on a non-numeric cart id, which the inner
                                        ' Try turns into "KO". Note the crossing: costotot
                                        ' receives the DA PAGARE total and costosati the total of
                                        ' all notices that are not ANNULLATO.
                                        cmd.Parameters("@idcarrello").Value = CInt(stridCarrello)
                                        cmd.Parameters("@costotot").Value = costototaleIuv
                                        cmd.Parameters("@costosati").Value = costototaleRichiesta
                                        ' Today's date without its time part, passed as a
                                        ' yyyy-MM-dd string into a Date parameter.
                                        cmd.Parameters("@cardata").Value = Format(CDate(Now.ToShortDateString), "yyyy-MM-dd")
                                        ' formch is typed Object, so labMatr is resolved by late
                                        ' binding at run time. A form without that label throws
                                        ' here, and the save ends as "KO".
                                        cmd.Parameters("@matri").Value = formch.labMatr.Text
                                        cmd.ExecuteNonQuery()

                                        ' Each risultato is one request. The index i selects it as
                                        ' a node and also, for causale, statoRichiesta and the
                                        ' notices' idRichiesta, as a position among same-named
                                        ' tags in the whole document.
                                        For i = 0 To xmlDocument.GetElementsByTagName("risultato").Count - 1
                                            Dim stacarr As String = ""


                                            ' Each codstatrich item is its stored code in the
                                            ' first character followed by the text the portal
                                            ' sends. For example, an item "Xabc" yields "X" when
                                            ' statoRichiesta is "abc". If no item matches, stacarr
                                            ' stays empty and is stored as NULL.
                                            For ik = 0 To frmmenu.codstatrich.Items.Count - 1
                                                If frmmenu.codstatrich.Items(ik).ToString.Substring(1) = xmlDocument.GetElementsByTagName("statoRichiesta").Item(i).InnerText Then
                                                    stacarr = frmmenu.codstatrich.Items(ik).ToString.Substring(0, 1)
                                                    Exit For
                                                End If
                                            Next
                                            Dim listarisultato As XmlNode = xmlDocument.GetElementsByTagName("risultato").Item(i)
                                            Dim stringacausali As String = ""
                                            ' The first pass over this result's listaIuv children
                                            ' builds the readable amount text stored in strimpo.
                                            For k = 0 To listarisultato.ChildNodes.Count - 1
                                                If listarisultato.ChildNodes.Item(k).Name = "listaIuv" Then
                                                    Dim listairisultato As XmlNode = listarisultato.ChildNodes.Item(k)

                                                    Dim importo As Double = 0

                                                    ' importo is overwritten for each child, but
                                                    ' stringacausali grows across every listaIuv of the
                                                    ' result. Amounts 10 and 5.5 become two
                                                    ' ToString("C") values in the current culture,
                                                    ' joined by " + ", with a trailing separator that is
                                                    ' cut below.
                                                    For ik = 0 To listairisultato.ChildNodes.Count - 1
                                                        If listairisultato.ChildNodes.Item(ik).Name = "importo" Then
                                                            importo = CDbl(listairisultato.ChildNodes.Item(ik).InnerText.Replace(".", ","))
                                                            stringacausali = stringacausali & importo.ToString("C") & " + "
                                                        End If
                                                    Next

                                                End If
                                            Next
                                            ' Removes the trailing " + ". A result with no importo
                                            ' under listaIuv leaves an empty string, which is kept
                                            ' as it is.
                                            If stringacausali <> "" Then
                                                stringacausali = stringacausali.Substring(0, stringacausali.Length - 3)
                                            End If

                                            ' The upsert rewrites every column on a duplicate key,
                                            ' so re-reading a cart replaces the request data
                                            ' stored earlier.
                                            sql = "INSERT iuvrich (idrichiesta,carrello_idcarrello,starich,ese,urg,cum,abb,codpra,descr,espag,strimpo,tariffario,codint) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?) on duplicate key UPDATE "
                                            sql = sql & "idrichiesta= VALUES(idrichiesta),carrello_idcarrello=VALUES(carrello_idcarrello),starich=VALUES(starich),ese=VALUES(ese),urg=VALUES(urg),cum=VALUES(cum),abb=VALUES(abb),codpra=VALUES(codpra),descr=VALUES(descr),espag=VALUES(espag),strimpo=VALUES(strimpo), tariffario=VALUES(tariffario),codint=VALUES(codint)"

                                            cmd.CommandText = sql
                                            cmd.Parameters.Clear()
                                            cmd.Parameters.Add("@idrichiesta", MySqlDbType.Int32)
                                            cmd.Parameters.Add("@carrello_idcarrello", MySqlDbType.Int32)
                                            cmd.Parameters.Add("@starich", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@ese", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@urg", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@cum", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@abb", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@codpra", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@descr", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@espag", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@strimpo", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@tariffario", MySqlDbType.VarChar)
                                            cmd.Parameters.Add("@codint", MySqlDbType.VarChar)

                                            ' SelectSingleNode with a bare name matches only a
                                            ' direct child of this result. The required children
                                            ' used here and below (idRichiesta, the three flags,
                                            ' codiceTipoTariffario, codiceTipoPraticaMctc) return
                                            ' Nothing when missing, and reading InnerText then
                                            ' throws, ending the save as "KO".
                                            cmd.Parameters("@idrichiesta").Value = listarisultato.SelectSingleNode("idRichiesta").InnerText
                                            cmd.Parameters("@carrello_idcarrello").Value = stridCarrello
                                            If stacarr <> "" Then
                                                cmd.Parameters("@starich").Value = stacarr
                                            Else
                                                cmd.Parameters("@starich").Value = DBNull.Value
                                            End If
                                            cmd.Parameters("@ese").Value = listarisultato.SelectSingleNode("flagEsenzione").InnerText
                                            cmd.Parameters("@urg").Value = listarisultato.SelectSingleNode("flagUrgenza").InnerText
                                            cmd.Parameters("@cum").Value = listarisultato.SelectSingleNode("flagCumulativo").InnerText
                                            ' Optional children get defaults: the automatic-match
                                            ' flag falls back to "N", while the practice code and
                                            ' estremoPagamento fall back to NULL.
                                            If Not IsNothing(listarisultato.SelectSingleNode("flagAbbinamentoAutomatico")) Then
                                                cmd.Parameters("@abb").Value = listarisultato.SelectSingleNode("flagAbbinamentoAutomatico").InnerText
                                            Else
                                                cmd.Parameters("@abb").Value = "N"
                                            End If

                                            If Not IsNothing(listarisultato.SelectSingleNode("codiceTipoPratica")) Then
                                                cmd.Parameters("@codpra").Value = listarisultato.SelectSingleNode("codiceTipoPratica").InnerText
                                            Else
                                                cmd.Parameters("@codpra").Value = DBNull.Value
                                            End If
                                            ' Unlike its neighbours, causale is taken by position
                                            ' across the whole document. Each result must carry
                                            ' exactly one causale, in the same order as the
                                            ' results.
                                            cmd.Parameters("@descr").Value = xmlDocument.GetElementsByTagName("causale").Item(i).InnerText
                                            If Not IsNothing(listarisultato.SelectSingleNode("estremoPagamento")) Then
                                                cmd.Parameters("@espag").Value = listarisultato.SelectSingleNode("estremoPagamento").InnerText
                                            Else
                                                cmd.Parameters("@espag").Value = DBNull.Value
                                            End If
                                            cmd.Parameters("@strimpo").Value = stringacausali

                                            cmd.Parameters("@tariffario").Value = listarisultato.SelectSingleNode("codiceTipoTariffario").InnerText
                                            cmd.Parameters("@codint").Value = listarisultato.SelectSingleNode("codiceTipoPraticaMctc").InnerText

                                            cmd.ExecuteNonQuery()

                                            ' The second pass over the same listaIuv children
                                            ' writes one iuvpagam row per notice, after the
                                            ' request row it refers to.
                                            For k = 0 To listarisultato.ChildNodes.Count - 1

                                                If listarisultato.ChildNodes.Item(k).Name = "listaIuv" Then
                                                    Dim listairisultato As XmlNode = listarisultato.ChildNodes.Item(k)
                                                    Dim codiceIuv As String = ""
                                                    Dim importo As Double = 0
                                                    Dim statoiuv As String = ""
                                                    Dim codiceentecreditore As String = ""

                                                    Dim auxdigit As String = ""
                                                    'ogni iuv
                                                    For ik = 0 To listairisultato.ChildNodes.Count - 1
                                                        If listairisultato.ChildNodes.Item(ik).Name = "codiceIUV" Then
                                                            codiceIuv = listairisultato.ChildNodes.Item(ik).InnerText
                                                        End If
                                                        If listairisultato.ChildNodes.Item(ik).Name = "auxDigit" Then
                                                            auxdigit = listairisultato.ChildNodes.Item(ik).InnerText
                                                        End If

                                                        If listairisultato.ChildNodes.Item(ik).Name = "codiceEnteCreditore" Then
                                                            codiceentecreditore = listairisultato.ChildNodes.Item(ik).InnerText
                                                        End If

                                                        If listairisultato.ChildNodes.Item(ik).Name = "importo" Then
                                                            importo = CDbl(listairisultato.ChildNodes.Item(ik).InnerText.Replace(".", ","))
                                                        End If

                                                        If listairisultato.ChildNodes.Item(ik).Name = "statoIuv" Then
                                                            ' This is the same one-letter lookup as for
                                                            ' requests, over cbstatoiuv. If no item matches,
                                                            ' staiuvpa is stored as an empty string, not NULL.
                                                            For ip = 0 To frmmenu.cbstatoiuv.Items.Count - 1
                                                                If frmmenu.cbstatoiuv.Items(ip).ToString.Substring(1) = listairisultato.ChildNodes.Item(ik).InnerText Then
                                                                    statoiuv = frmmenu.cbstatoiuv.Items(ip).ToString.Substring(0, 1)
                                                                    Exit For
                                                                End If
                                                            Next
                                                        End If
                                                    Next

                                                    ' A notice without codiceIUV is skipped entirely, so
                                                    ' it gets no iuvpagam row.
                                                    If codiceIuv <> "" Then
                                                        sql = "INSERT iuvpagam (niuv, richiesta_idrichiesta, staiuvpa, impo, dominio) VALUES (?,?,?,?,?) On duplicate key update "
                                                        sql = sql & "niuv= VALUES(nIuv),richiesta_idrichiesta=values(richiesta_idrichiesta),staiuvpa=VALUES(staiuvpa),impo=VALUES(impo), dominio=VALUES(dominio)"


                                                        cmd.CommandText = sql
                                                        cmd.Parameters.Clear()
                                                        cmd.Parameters.Add("@niuv", MySqlDbType.VarChar)
                                                        cmd.Parameters.Add("@richiesta_idrichiesta", MySqlDbType.Int32)
                                                        cmd.Parameters.Add("@staiuvpa", MySqlDbType.VarChar)
                                                        cmd.Parameters.Add("@impo", MySqlDbType.Double)
                                                        cmd.Parameters.Add("@dominio", MySqlDbType.VarChar)
                                                        If codiceIuv <> "" Then
                                                            ' niuv is auxDigit followed by codiceIUV: auxDigit
                                                            ' "A" and code "BC" give "ABC". A missing auxDigit
                                                            ' leaves the code on its own.
                                                            cmd.Parameters("@niuv").Value = auxdigit + codiceIuv
                                                        Else
                                                            cmd.Parameters("@niuv").Value = DBNull.Value
                                                        End If
                                                        ' The request id here is taken by position among all
                                                        ' idRichiesta tags, not from listarisultato. It
                                                        ' matches the request row only while each result
                                                        ' holds exactly one idRichiesta and no earlier
                                                        ' element has that name.
                                                        cmd.Parameters("@richiesta_idrichiesta").Value = CInt(xmlDocument.GetElementsByTagName("idRichiesta").Item(i).InnerText)
                                                        cmd.Parameters("@staiuvpa").Value = statoiuv
                                                        cmd.Parameters("@impo").Value = importo
                                                        cmd.Parameters("@dominio").Value = codiceentecreditore
                                                        cmd.ExecuteNonQuery()
                                                    End If

                                                End If
                                            Next
                                        Next
                                    Catch ex As Exception
                                        strTest = "Errore durante il salvataggio :" & ex.Message
                                    End Try
                                End Using
                            Catch ex As Exception
                                strTest = "Errore durante il salvataggio :" & ex.Message
                            End Try
                            ' cmd is disposed after the Using block has already closed the
                            ' connection. The command created at its declaration was replaced by
                            ' CreateCommand.
                            cmd.Dispose()

                        End If
                    End If
                End If
            End If
        End If
        ' Any stored error text, from the request or from the save, turns the result into "KO".
        If strTest <> "" Then
            Return "KO"
        End If
        Return "OK"
    End Function
    ''' <summary>
    ''' Fetches the same cart but writes only request summaries, into the satispay database. It
    ''' returns "KO" on a failed token refresh and "" in every other case; a failed write is shown,
    ''' as AggiornaCarrelloSati shows its own.
    ''' </summary>
    Public Async Function recRichiestesati(ByVal stridCarrello As String, ByVal nposAut As Integer) As Task(Of String)
        ' Same token check as recRichieste. Only a failed refresh makes this function return "KO".
        If scadtoken(nposAut) < Now Then
            Dim str As String = Await generatokenpagopa(nposAut)
            If str = "KO" Then
                Return "KO"
            End If
        End If
        Dim Json As New JsonPost
        Dim strJson As String = ""
        Dim strTest As String = ""

        Try
            Json = New JsonPost(My.Settings.urlpagopa)
            ' Same endpoint and cart query as recRichieste, so both functions read identical
            ' replies for one cart.
            strJson = Json.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & stridCarrello, pagoToken(nposAut))
        Catch ex As Exception
            ' Here a request failure only skips parsing; the function still ends with "", as it
            ' does on success.
            strTest = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        Json.Dispose()
        If strTest = "" Then
            If strJson = "" Then
                ' An empty reply returns "", the same value as every other outcome after a valid
                ' token.
                Return ""
            Else
                If InStr(strJson.ToUpper, "ESITO") <> 0 Then
                    Dim xmlDocument As XmlDocument = Newtonsoft.Json.JsonConvert.DeserializeXmlNode(strJson, "root")
                    ' Only an OK codice writes anything. KO, any other code, or a reply without
                    ' ESITO falls through to the final "".
                    If xmlDocument.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then

                        Dim cmd As New MySqlCommand
                        Dim sql As String
                        Try
                            ' The connection string is built from codserver, usserver and
                            ' paserver, which are concatenated as they are, and targets the
                            ' satispay database instead of strMySqlConn.
                            Dim stringaconnessione As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=satispay;old guids=True"
                            Using myconnection As New MySqlConnection(stringaconnessione)
                                myconnection.Open()
                                Try
                                    cmd = myconnection.CreateCommand
                                    cmd.Connection = myconnection

                                    sql = ""
                                    ' One iuvrich row is written per risultato, with no rows for
                                    ' the cart or for single notices.
                                    For i = 0 To xmlDocument.GetElementsByTagName("risultato").Count - 1
                                        Dim stacarr As String = ""
                                        For ij = 0 To pagoPA.codstatrich.Items.Count - 1
                                            ' Same one-letter state lookup as in recRichieste. If
                                            ' no item matches, starich is stored as NULL.
                                            If frmmenu.codstatrich.Items(ij).ToString.Substring(1) = xmlDocument.GetElementsByTagName("statoRichiesta").Item(i).InnerText Then
                                                stacarr = frmmenu.codstatrich.Items(ij).ToString.Substring(0, 1)
                                                Exit For
                                            End If
                                        Next
                                        Dim listarisultato As XmlNode = xmlDocument.GetElementsByTagName("risultato").Item(i)
                                        ' imp adds every importo in this result's listaIuv
                                        ' whatever its state, and is not rounded. Notices of 10,
                                        ' 5.5 and 3 ANNULLATO give 18.5, while recRichieste leaves
                                        ' the cancelled 3 out of costosati.
                                        Dim imp As Double = 0
                                        For k = 0 To listarisultato.ChildNodes.Count - 1

                                            If listarisultato.ChildNodes.Item(k).Name = "listaIuv" Then
                                                Dim listairisultato As XmlNode = listarisultato.ChildNodes.Item(k)
                                                Dim importo As Double = 0
                                                For jk = 0 To listairisultato.ChildNodes.Count - 1
                                                    If listairisultato.ChildNodes.Item(jk).Name = "importo" Then
                                                        ' Same dot-to-comma swap as in recRichieste, so
                                                        ' parsing depends on the current culture in the same
                                                        ' way.
                                                        importo = CDbl(listairisultato.ChildNodes.Item(jk).InnerText.Replace(".", ","))
                                                        imp = imp + importo
                                                    End If

                                                Next
                                            End If

                                        Next

                                        ' As in recRichieste, the upsert means refreshing the same
                                        ' cart overwrites the requests already stored.
                                        sql = "INSERT iuvrich (idrichiesta,carrello_idcarrello,starich,ese,urg,cum,abb,codpra,descr, imprich) VALUES (?,?,?,?,?,?,?,?,?,?) on duplicate key UPDATE "
                                        sql = sql & "carrello_idcarrello=VALUES(carrello_idcarrello),starich=VALUES(starich),ese=VALUES(ese),urg=VALUES(urg),cum=VALUES(cum),abb=VALUES(abb),codpra=VALUES(codpra),descr=VALUES(descr),imprich=VALUES(imprich)"

                                        cmd.CommandText = sql
                                        cmd.Parameters.Clear()
                                        cmd.Parameters.Add("@idrichiesta", MySqlDbType.Int32)
                                        cmd.Parameters.Add("@carrello_idcarrello", MySqlDbType.Int32)
                                        cmd.Parameters.Add("@starich", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@ese", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@urg", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@cum", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@abb", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@codpra", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@descr", MySqlDbType.VarChar)
                                        cmd.Parameters.Add("@imprich", MySqlDbType.Double)

                                        ' The request id is read by position i across the whole
                                        ' document, not from listarisultato as recRichieste does.
                                        cmd.Parameters("@idrichiesta").Value = xmlDocument.GetElementsByTagName("idRichiesta").Item(i).InnerText
                                        cmd.Parameters("@carrello_idcarrello").Value = stridCarrello
                                        If stacarr <> "" Then
                                            cmd.Parameters("@starich").Value = stacarr
                                        Else
                                            cmd.Parameters("@starich").Value = DBNull.Value
                                        End If

                                        ' Except for the automatic-match flag and the practice
                                        ' code, which are read from this result, each field is
                                        ' taken by position across the whole document. Every
                                        ' result must carry those tags, or later results read
                                        ' another result's values or throw.
                                        cmd.Parameters("@ese").Value = xmlDocument.GetElementsByTagName("flagEsenzione").Item(i).InnerText
                                        cmd.Parameters("@urg").Value = xmlDocument.GetElementsByTagName("flagUrgenza").Item(i).InnerText
                                        cmd.Parameters("@cum").Value = xmlDocument.GetElementsByTagName("flagCumulativo").Item(i).InnerText
                                        If Not IsNothing(listarisultato.SelectSingleNode("flagAbbinamentoAutomatico")) Then
                                            cmd.Parameters("@abb").Value = listarisultato.SelectSingleNode("flagAbbinamentoAutomatico").InnerText
                                        Else
                                            cmd.Parameters("@abb").Value = "N"
                                        End If
                                        If Not IsNothing(listarisultato.SelectSingleNode("codiceTipoPratica")) Then
                                            cmd.Parameters("@codpra").Value = listarisultato.SelectSingleNode("codiceTipoPratica").InnerText
                                        Else
                                            cmd.Parameters("@codpra").Value = DBNull.Value
                                        End If
                                        ' The description comes from descrizioneTipoPratica here,
                                        ' while recRichieste stores causale in its descr column.
                                        cmd.Parameters("@descr").Value = xmlDocument.GetElementsByTagName("descrizioneTipoPratica").Item(i).InnerText
                                        cmd.Parameters("@imprich").Value = imp

                                        cmd.ExecuteNonQuery()
                                    Next
                                Catch ex As Exception
                                    ' The first failing row stops the loop and its message is
                                    ' shown in a dialog. Rows written before it stay, and the
                                    ' caller still receives "".
                                    MsgBox(ex.Message)
                                End Try
                            End Using
                        Catch ex As Exception
                            ' A failed Open or connection-string error is shown in the same way
                            ' and returns "".
                            MsgBox(ex.Message)
                        End Try
                        cmd.Dispose()
                    End If
                End If
            End If
        End If
        ' Once the token is valid, the function returns "" whatever happened, so a caller cannot
        ' tell success from failure by the return value.
        Return ""
    End Function

End Module
