' Keeps local cart records in step with a pagoPA payment portal. Carts are inserted into the
' iuvcarrelli table, refreshed from the portal's cart search, and shown in the pagoPA.dgCarr grid.
' AggiornaCarrello fetches a cart's payment requests through JsonPost, converts the JSON to XML
' and totals the notices. It then writes the totals back to iuvcarrelli and upserts each request
' into iuvrich and each notice into iuvpagam. AggiornaCarrelloSati does the same fetch and totals,
' but it only updates the cart row and fills the satispay form. caricasaldopt reads the stored
' totals back into the grid, so it shows fresh figures only after one of the update functions has
' run for that cart.
Imports System.Drawing.Drawing2D
Imports MySql.Data.MySqlClient
Imports System.Web
Imports System.Xml
Imports Newtonsoft.Json
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports System.Windows
Partial Module modpagoPA
    ''' <summary>
    ''' Acts only when ntipo converts to 1. When nrigo is -1, it fills pagoPA.dgCarr with every cart
    ''' of the given matri, newest idcarrello first. Any other nrigo is taken as a grid row index:
    ''' that row's dgCarrN cell gives the cart id, and the cart's stored totals are copied into the
    ''' same row. Any exception, such as a failed CDbl on ntipo or a bad row index, is caught, and
    ''' the sub ends without a message.
    ''' </summary>
    Public Sub caricasaldopt(strMatri As String, ntipo As String, nrigo As Integer)
        Dim sqlstr As String
        sqlstr = ""
        Dim cmdcarr As New MySqlCommand
        Try
            Using mcSati As New MySqlConnection(strMySqlConn)
                mcSati.Open()
                cmdcarr.Connection = mcSati
                If CDbl(ntipo) = 1 Then
                    Dim datacars As New DataTable
                    If nrigo = -1 Then
                        sqlstr = "select * from iuvcarrelli where matri = @matri"
                        sqlstr = sqlstr + " order by idcarrello desc"
                        cmdcarr.CommandText = sqlstr
                        cmdcarr.Parameters.AddWithValue("@matri", strMatri)
                        ' The reader is loaded into a DataTable and bound through a BindingSource,
                        ' so the grid keeps its rows after the reader and connection close at the
                        ' end of the Using blocks.
                        Dim carrbind As New BindingSource
                        Using myRead As MySqlDataReader = cmdcarr.ExecuteReader()
                            datacars.Load(myRead)
                            carrbind.DataSource = datacars
                            pagoPA.dgCarr.DataSource = carrbind
                        End Using
                    Else
                        ' The cart id is read from the grid cell and passed through CInt before it
                        ' is joined into the SQL text, so a non-numeric cell throws here and is
                        ' caught below.
                        sqlstr = "Select costotot, costosati from iuvcarrelli where idcarrello = " & CInt(pagoPA.dgCarr("dgCarrN", nrigo).Value.ToString())
                        cmdcarr.CommandText = sqlstr
                        Using myRead As MySqlDataReader = cmdcarr.ExecuteReader()
                            datacars.Load(myRead)
                            ' A cart id with no matching row leaves the grid cells unchanged. Note
                            ' the crossing: costosati goes to dgCarrSati and costotot goes to
                            ' dgCarrImp.
                            If datacars.Rows.Count > 0 Then
                                pagoPA.dgCarr("dgCarrSati", nrigo).Value = datacars.Rows(0).Item("costosati")
                                pagoPA.dgCarr("dgCarrImp", nrigo).Value = datacars.Rows(0).Item("costotot")
                            End If
                        End Using
                    End If
                    datacars.Dispose()
                End If
            End Using
        Catch ex As Exception
        End Try
        cmdcarr.Dispose()
    End Sub
    ''' <summary>
    ''' Inserts one new cart row with its id, date and matri. The parameters are untyped, so iIdcarr
    ''' must convert with CInt and cardata with CDate. The totals columns are not set here; the
    ''' update functions fill them later. Any failure, such as an unparsable date or an insert the
    ''' database rejects, is caught, and the sub returns with no message.
    ''' </summary>
    Public Sub salvacarrello(cardata, strMatr, iIdcarr)
        Dim cmdInsert As New MySqlCommand
        Try
            Using mcSati As New MySqlConnection(strMySqlConn)
                mcSati.Open()
                Try
                    cmdInsert = mcSati.CreateCommand()
                    cmdInsert.Connection = mcSati
                    Dim sqlstr As String
                    sqlstr = "INSERT INTO iuvcarrelli (idcarrello, cardata, matri) VALUES (?,?,?)"
                    cmdInsert.CommandText = sqlstr
                    cmdInsert.Parameters.Add("@idcarrello", MySqlDbType.Int32)
                    cmdInsert.Parameters.Add("@cardata", MySqlDbType.Date)
                    cmdInsert.Parameters.Add("@matri", MySqlDbType.VarString)
                    cmdInsert.Parameters.Add("@stacarr", MySqlDbType.VarString)
                    cmdInsert.Parameters("@idcarrello").Value = CInt(iIdcarr)
                    ' CDate parses cardata by the current culture. The value is then passed as
                    ' text in yyyy-MM-dd form, the order MySQL reads for DATE values.
                    cmdInsert.Parameters("@cardata").Value = Format(CDate(cardata), "yyyy-MM-dd")
                    cmdInsert.Parameters("@matri").Value = strMatr
                    cmdInsert.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            End Using
        Catch ex As Exception
        End Try
        cmdInsert.Dispose()
    End Sub
    ''' <summary>
    ''' Refreshes one cart from the portal and returns the sum of its non-cancelled notice amounts.
    ''' It returns -1 when the request succeeds but the body is empty. It returns 0, and writes
    ''' nothing, when the request throws, the body has no ESITO, or the portal's codice is not OK.
    ''' nposAut selects which pagoToken entry is sent with the call.
    ''' </summary>
    Public Function AggiornaCarrello(stridCarrello As String, nposAut As Integer) As Double
        Dim poster As New JsonPost
        Dim x As String = ""
        Dim chi As String = ""
        Dim nTotPagato As Double = 0.0
        Dim nTotDapagare As Double = 0.0
        Try
            ' The path is appended to the base address in My.Settings.urlpagopa, with the cart id
            ' as the idCarrello query value. A failure here is kept in chi, which stops all later
            ' processing.
            poster = New JsonPost(My.Settings.urlpagopa)
            x = poster.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & stridCarrello, pagoToken(nposAut))
        Catch ex As Exception
            chi = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        ' Dispose runs whether or not the request threw, because the exception was already caught
        ' above.
        poster.Dispose()
        If chi = "" Then
            If x = "" Then
                Return (-1)
            End If
            ' InStr returns a 1-based position or 0, so any body containing ESITO in any letter
            ' case passes. Any other body falls through, and the function returns 0.
            If InStr(x.ToUpper, "ESITO") Then
                ' DeserializeXmlNode wraps the JSON under a root element and turns each array into
                ' repeated elements of the same name. That is why GetElementsByTagName finds every
                ' importo, statoIuv and risultato at any depth, in document order.
                Dim xmlrisul As XmlDocument = JsonConvert.DeserializeXmlNode(x, "root")
                If xmlrisul.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    ' importo and statoIuv are paired by position i, which relies on each notice
                    ' carrying both tags in the same order. Every notice except ANNULLATO adds to
                    ' nTotPagato, and DA PAGARE notices also add to nTotDapagare. For example,
                    ' 10.00 (DA PAGARE), 5.50 (another status) and 3.00 (ANNULLATO) give
                    ' nTotPagato 15.50 and nTotDapagare 10.00.
                    For i As Integer = 0 To xmlrisul.GetElementsByTagName("importo").Count - 1
                        If xmlrisul.GetElementsByTagName("statoIuv").Item(i).InnerText <> "ANNULLATO" Then
                            ' The dot is swapped for a comma before CDbl, which reads by the
                            ' current culture. So "12.50" parses as 12.5 where the comma is the
                            ' decimal separator.
                            nTotPagato = nTotPagato + CDbl(xmlrisul.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                        End If
                        If xmlrisul.GetElementsByTagName("statoIuv").Item(i).InnerText = "DA PAGARE" Then
                            nTotDapagare = nTotDapagare + CDbl(xmlrisul.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                        End If
                    Next
                    ' Rounding to two places, away from zero, removes floating-point residue left
                    ' by the summing. For example, 0.1 + 0.2 held as 0.30000000000000004 becomes
                    ' 0.3.
                    nTotPagato = Math.Round(nTotPagato, 2, MidpointRounding.AwayFromZero)
                    nTotDapagare = Math.Round(nTotDapagare, 2, MidpointRounding.AwayFromZero)
                    Dim cmdUpdate As New MySqlCommand
                    Try
                        Using mcSati As New MySqlConnection(strMySqlConn)
                            mcSati.Open()
                            Try
                                cmdUpdate = mcSati.CreateCommand()
                                cmdUpdate.Connection = mcSati
                                Dim sqlstr As String
                                sqlstr = ""
                                ' costotot receives the amount still to pay and costosati the
                                ' non-cancelled total. caricasaldopt later shows these values in
                                ' the grid.
                                sqlstr = "UPDATE iuvcarrelli set costotot=?, costosati=? where idcarrello =?"
                                cmdUpdate.CommandText = sqlstr
                                cmdUpdate.Parameters.Clear()
                                cmdUpdate.Parameters.Add("@costotot", MySqlDbType.Double)
                                cmdUpdate.Parameters.Add("@costosati", MySqlDbType.Double)
                                cmdUpdate.Parameters.Add("@idcarrello", MySqlDbType.VarString)
                                cmdUpdate.Parameters("@costotot").Value = nTotDapagare
                                cmdUpdate.Parameters("@costosati").Value = nTotPagato
                                cmdUpdate.Parameters("@idcarrello").Value = stridCarrello
                                cmdUpdate.ExecuteNonQuery()
                                ' Each risultato element is one payment request of the cart. For
                                ' each one, its listaIuv amounts are first joined into a display
                                ' string, then the request is upserted into iuvrich and each of
                                ' its notices into iuvpagam. A single command object is reused, so
                                ' every statement clears and rebuilds its parameters.
                                For index = 0 To xmlrisul.GetElementsByTagName("risultato").Count - 1
                                    Dim nrichiesta As XmlNode = xmlrisul.GetElementsByTagName("risultato").Item(index)
                                    Dim nliste As XmlNode
                                    Dim ccliste As String = ""
                                    For i3 = 0 To nrichiesta.ChildNodes.Count - 1
                                        If nrichiesta.ChildNodes.Item(i3).Name = "listaIuv" Then
                                            nliste = nrichiesta.ChildNodes.Item(i3)
                                            Dim imporlista As Double = 0.0
                                            For j = 0 To nliste.ChildNodes.Count - 1
                                                If nliste.ChildNodes.Item(j).Name = "importo" Then
                                                    imporlista = CDbl(nliste.ChildNodes.Item(j).InnerText.Replace(".", ","))
                                                    ' ToString("C") uses the current culture's currency
                                                    ' symbol and separators, so notices of 10 and 5.5
                                                    ' become two currency strings joined by " + ".
                                                    ccliste = ccliste & imporlista.ToString("C") & " + "
                                                End If
                                            Next
                                        End If
                                    Next
                                    ' This strips the final " + ". If a request has no listaIuv
                                    ' importo, ccliste stays empty.
                                    If ccliste <> "" Then ccliste = ccliste.Substring(0, ccliste.Length - 3)
                                    ' ON DUPLICATE KEY UPDATE turns the insert into an upsert.
                                    ' When the request already has a row under a unique key, that
                                    ' row takes the new values, so refreshing a cart twice does
                                    ' not duplicate requests.
                                    sqlstr = "INSERT iuvrich (idrichiesta,carrello_idcarrello,starich,ese,urg,cum,abb,codpra,descr,espag,strimpo,tariffario,codint) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?) on duplicate key UPDATE "
                                    sqlstr = sqlstr & "idrichiesta= VALUES(idrichiesta),carrello_idcarrello=VALUES(carrello_idcarrello),starich=VALUES(starich),ese=VALUES(ese),urg=VALUES(urg),cum=VALUES(cum),abb=VALUES(abb),codpra=VALUES(codpra),descr=VALUES(descr),espag=VALUES(espag),strimpo=VALUES(strimpo),tariffario=VALUES(tariffario), codint=VALUES(codint)"
                                    cmdUpdate.CommandText = sqlstr
                                    cmdUpdate.Parameters.Clear()
                                    cmdUpdate.Parameters.Add("@idrichiesta", MySqlDbType.Int32)
                                    cmdUpdate.Parameters.Add("@carrello_idcarrello", MySqlDbType.Int32)
                                    cmdUpdate.Parameters.Add("@starich", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@ese", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@urg", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@cum", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@abb", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@codpra", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@descr", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@espag", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@strimpo", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@tariffario", MySqlDbType.VarString)
                                    cmdUpdate.Parameters.Add("@codint", MySqlDbType.VarString)
                                    cmdUpdate.Parameters("@idrichiesta").Value = nrichiesta.SelectSingleNode("idRichiesta").InnerText
                                    cmdUpdate.Parameters("@carrello_idcarrello").Value = stridCarrello
                                    Dim codstato As String = ""
                                    ' Each item of frmmenu.codstatrich holds a one-character code
                                    ' followed by the status text. The item whose text after the
                                    ' first character equals statoRichiesta supplies its first
                                    ' character as the stored code. With no match, starich is
                                    ' stored as NULL.
                                    For cstati = 0 To frmmenu.codstatrich.Items.Count - 1
                                        If frmmenu.codstatrich.Items.Item(cstati).ToString.Substring(1) = nrichiesta.SelectSingleNode("statoRichiesta").InnerText Then
                                            codstato = frmmenu.codstatrich.Items.Item(cstati).ToString.Substring(0, 1)
                                            Exit For
                                        End If
                                    Next
                                    If codstato <> "" Then
                                        cmdUpdate.Parameters("@starich").Value = codstato
                                    Else
                                        cmdUpdate.Parameters("@starich").Value = DBNull.Value
                                    End If
                                    ' flagEsenzione, flagUrgenza, flagCumulativo, causale and
                                    ' codiceTipoTariffario are read with no null check, so every
                                    ' request must carry them. A request missing any of them
                                    ' throws, and the MsgBox handler below ends the loop for the
                                    ' remaining requests.
                                    cmdUpdate.Parameters("@ese").Value = nrichiesta.SelectSingleNode("flagEsenzione").InnerText
                                    cmdUpdate.Parameters("@urg").Value = nrichiesta.SelectSingleNode("flagUrgenza").InnerText
                                    cmdUpdate.Parameters("@cum").Value = nrichiesta.SelectSingleNode("flagCumulativo").InnerText
                                    ' A missing flagAbbinamentoAutomatico is stored as "N". A
                                    ' missing codiceTipoPratica, estremoPagamento or
                                    ' codiceTipoPraticaMctc is stored as NULL.
                                    If Not IsNothing(nrichiesta.SelectSingleNode("flagAbbinamentoAutomatico")) Then
                                        cmdUpdate.Parameters("@abb").Value = nrichiesta.SelectSingleNode("flagAbbinamentoAutomatico").InnerText
                                    Else
                                        cmdUpdate.Parameters("@abb").Value = "N"
                                    End If
                                    If Not IsNothing(nrichiesta.SelectSingleNode("codiceTipoPratica")) Then
                                        cmdUpdate.Parameters("@codpra").Value = nrichiesta.SelectSingleNode("codiceTipoPratica").InnerText
                                    Else
                                        cmdUpdate.Parameters("@codpra").Value = DBNull.Value
                                    End If
                                    cmdUpdate.Parameters("@descr").Value = nrichiesta.SelectSingleNode("causale").InnerText
                                    If Not IsNothing(nrichiesta.SelectSingleNode("estremoPagamento")) Then
                                        cmdUpdate.Parameters("@espag").Value = nrichiesta.SelectSingleNode("estremoPagamento").InnerText
                                    Else
                                        cmdUpdate.Parameters("@espag").Value = DBNull.Value
                                    End If
                                    cmdUpdate.Parameters("@strimpo").Value = ccliste
                                    cmdUpdate.Parameters("@tariffario").Value = nrichiesta.SelectSingleNode("codiceTipoTariffario").InnerText
                                    If Not IsNothing(nrichiesta.SelectSingleNode("codiceTipoPraticaMctc")) Then
                                        cmdUpdate.Parameters("@codint").Value = nrichiesta.SelectSingleNode("codiceTipoPraticaMctc").InnerText
                                    Else
                                        cmdUpdate.Parameters("@codint").Value = DBNull.Value
                                    End If
                                    cmdUpdate.ExecuteNonQuery()
                                    ' This is a second pass over the same request's listaIuv
                                    ' children, this time collecting each notice's fields for
                                    ' iuvpagam. A notice without a codiceIUV is skipped.
                                    For i2 As Integer = 0 To nrichiesta.ChildNodes.Count - 1
                                        If nrichiesta.ChildNodes.Item(i2).Name = "listaIuv" Then
                                            Dim nIuv As XmlNode = nrichiesta.ChildNodes.Item(i2)
                                            Dim cIuv As String = ""
                                            Dim cdom As String = ""
                                            Dim cstato As String = ""
                                            Dim codenti As String = ""
                                            Dim caux As String = ""
                                            Dim cdatapag As String = ""
                                            Dim nimporto As Double = 0.0
                                            For j = 0 To nIuv.ChildNodes.Count - 1
                                                If nIuv.ChildNodes.Item(j).Name = "codiceIUV" Then
                                                    cIuv = nIuv.ChildNodes.Item(j).InnerText
                                                End If
                                                If nIuv.ChildNodes.Item(j).Name = "auxDigit" Then
                                                    caux = nIuv.ChildNodes.Item(j).InnerText
                                                End If
                                                If nIuv.ChildNodes.Item(j).Name = "codiceEnteCreditore" Then
                                                    codenti = nIuv.ChildNodes.Item(j).InnerText
                                                End If
                                                If nIuv.ChildNodes.Item(j).Name = "importo" Then
                                                    nimporto = CDbl(nIuv.ChildNodes.Item(j).InnerText.Replace(".", ","))
                                                End If
                                                If nIuv.ChildNodes.Item(j).Name = "dataPagamento" Then cdatapag = nIuv.ChildNodes.Item(j).InnerText
                                                If nIuv.ChildNodes.Item(j).Name = "statoIuv" Then
                                                    ' Uses the same first-character code lookup as for
                                                    ' the request status, this time against
                                                    ' frmmenu.cbstatoiuv. An unmatched statoIuv leaves
                                                    ' cstato empty, and it is stored as an empty string,
                                                    ' not NULL.
                                                    For i As Integer = 0 To frmmenu.cbstatoiuv.Items.Count - 1
                                                        If frmmenu.cbstatoiuv.Items.Item(i).ToString.Substring(1) = nIuv.ChildNodes.Item(j).InnerText Then
                                                            cstato = frmmenu.cbstatoiuv.Items.Item(i).ToString.Substring(0, 1)
                                                            Exit For
                                                        End If
                                                    Next
                                                End If
                                            Next
                                            If cIuv <> "" Then
                                                sqlstr = "INSERT iuvpagam (niuv, richiesta_idrichiesta, staiuvpa, impo, dominio) VALUES (?,?,?,?,?) On duplicate key update "
                                                sqlstr = sqlstr & "niuv= VALUES(nIuv),richiesta_idrichiesta=values(richiesta_idrichiesta),staiuvpa=VALUES(staiuvpa),impo=VALUES(impo), dominio=VALUES(dominio)"
                                                cmdUpdate.CommandText = sqlstr
                                                cmdUpdate.Parameters.Clear()
                                                cmdUpdate.Parameters.Add("@niuv", MySqlDbType.VarString)
                                                cmdUpdate.Parameters.Add("@richiesta_idrichiesta", MySqlDbType.Int32)
                                                cmdUpdate.Parameters.Add("@staiuvpa", MySqlDbType.VarString)
                                                cmdUpdate.Parameters.Add("@impo", MySqlDbType.Double)
                                                cmdUpdate.Parameters.Add("@dominio", MySqlDbType.VarString)
                                                ' The stored notice number is auxDigit followed by
                                                ' codiceIUV. The same concatenation serves as the
                                                ' key for the payment-date update below.
                                                cmdUpdate.Parameters("@niuv").Value = caux & cIuv
                                                ' The request id comes from the index-th idRichiesta
                                                ' in the whole document. This relies on idRichiesta
                                                ' appearing once per risultato, in the same order.
                                                cmdUpdate.Parameters("@richiesta_idrichiesta").Value = CInt(xmlrisul.GetElementsByTagName("idRichiesta").Item(index).InnerText)
                                                cmdUpdate.Parameters("@staiuvpa").Value = cstato
                                                cmdUpdate.Parameters("@impo").Value = nimporto
                                                cmdUpdate.Parameters("@dominio").Value = codenti
                                                cmdUpdate.ExecuteNonQuery()
                                                ' A paid notice keeps the payment date the portal gives (the search by payment date reads it).
                                                If cdatapag <> "" Then
                                                    cmdUpdate.CommandText = "UPDATE iuvpagam SET datapag = ? WHERE niuv = ?"
                                                    cmdUpdate.Parameters.Clear()
                                                    ' CDate parses the portal's date text by the current
                                                    ' culture. Text it cannot read throws and ends
                                                    ' processing through the MsgBox handler.
                                                    cmdUpdate.Parameters.AddWithValue("@datapag", CDate(cdatapag))
                                                    cmdUpdate.Parameters.AddWithValue("@niuv", caux & cIuv)
                                                    cmdUpdate.ExecuteNonQuery()
                                                End If
                                            End If
                                        End If
                                    Next
                                Next
                            Catch ex As Exception
                                ' Database errors are shown to the user, but the function still
                                ' returns the total already computed, even if the cart row was not
                                ' updated.
                                MsgBox(ex.Message)
                            End Try
                        End Using
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    cmdUpdate.Dispose()
                End If
            End If
        End If
        Return nTotPagato
    End Function
    ''' <summary>
    ''' Runs the same portal query and totals as AggiornaCarrello, but fills the satispay form and
    ''' updates only the cart's totals in iuvcarrelli; iuvrich and iuvpagam are left untouched. It
    ''' returns the non-cancelled total as text, "-1" for an empty body, and "0" when the request
    ''' fails, the body lacks ESITO, or codice is not OK.
    ''' </summary>
    Public Function AggiornaCarrelloSati(stridCarrello As String, nposAut As Integer) As String
        Dim poster As New JsonPost
        Dim x As String = ""
        Dim chi As String = ""
        Dim nTotPagato As Double = 0.0
        Dim nTotDapagare As Double = 0.0
        chi = ""
        Try
            poster = New JsonPost(My.Settings.urlpagopa)
            x = poster.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & stridCarrello, pagoToken(nposAut))
        Catch ex As Exception
            chi = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        poster.Dispose()
        If chi = "" Then
            If x = "" Then
                Return CStr(-1)
            End If
            If InStr(x.ToUpper, "ESITO") Then
                Dim xmlrisul As XmlDocument = JsonConvert.DeserializeXmlNode(x, "root")
                If xmlrisul.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    For i As Integer = 0 To xmlrisul.GetElementsByTagName("importo").Count - 1
                        If xmlrisul.GetElementsByTagName("statoIuv").Item(i).InnerText <> "ANNULLATO" Then
                            nTotPagato = nTotPagato + CDbl(xmlrisul.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                        End If
                        If xmlrisul.GetElementsByTagName("statoIuv").Item(i).InnerText = "DA PAGARE" Then
                            nTotDapagare = nTotDapagare + CDbl(xmlrisul.GetElementsByTagName("importo").Item(i).InnerText.Replace(".", ","))
                        End If
                    Next
                    nTotPagato = Math.Round(nTotPagato, 2, MidpointRounding.AwayFromZero)
                    nTotDapagare = Math.Round(nTotDapagare, 2, MidpointRounding.AwayFromZero)
                    ' The form is filled before the database write, so it shows the portal's
                    ' figures even if the update below fails. residuo shows the amount still to
                    ' pay and costo the non-cancelled total, both in currency format.
                    satispay.idcarrello.Text = stridCarrello
                    satispay.residuo.Text = nTotDapagare.ToString("C")
                    satispay.costo.Text = nTotPagato.ToString("C")
                    Dim cmdUpdate As New MySqlCommand
                    Try
                        Using mcSati As New MySqlConnection(strMySqlConn)
                            mcSati.Open()
                            Try
                                cmdUpdate = mcSati.CreateCommand()
                                cmdUpdate.Connection = mcSati
                                Dim sqlstr As String
                                sqlstr = ""
                                sqlstr = "UPDATE iuvcarrelli set costotot=?, costosati=? where idcarrello =?"
                                cmdUpdate.CommandText = sqlstr
                                cmdUpdate.Parameters.Clear()
                                cmdUpdate.Parameters.Add("@costotot", MySqlDbType.Double)
                                cmdUpdate.Parameters.Add("@costosati", MySqlDbType.Double)
                                cmdUpdate.Parameters.Add("@idcarrello", MySqlDbType.VarString)
                                cmdUpdate.Parameters("@costotot").Value = nTotDapagare
                                cmdUpdate.Parameters("@costosati").Value = nTotPagato
                                cmdUpdate.Parameters("@idcarrello").Value = stridCarrello
                                cmdUpdate.ExecuteNonQuery()
                            Catch ex As Exception
                                MsgBox(ex.Message)
                            End Try
                        End Using
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    cmdUpdate.Dispose()
                End If
            End If
        End If
        ' CStr formats by the current culture, so a caller parsing the result must use the same
        ' culture. For example, 15.5 may come back as "15,5".
        Return CStr(nTotPagato)
    End Function


End Module
