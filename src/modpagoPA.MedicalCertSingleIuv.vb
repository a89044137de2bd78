' Requests a single spontaneous payment position from the pagoPA service and records the resulting
' request id on the calling forms. A cached bearer token is refreshed when expired. One tariff
' item is built, plus a payer built from the caller's form fields and a birth-place lookup when
' abbman is "S". The JSON is posted, the returned idCarrello is searched for its idRichiesta, and
' that id is written into the satispay form and the caller. scadtoken and pagoToken are shared
' per-slot arrays, both indexed by nposAut.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data
Imports System.Xml

Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Text
Imports System.Net
Imports System.Web
Imports Newtonsoft.Json.Linq

Partial Module modpagoPA

  ''' <summary>
  ''' Returns "KO" only when the token refresh fails, "OK" only when the success message is shown,
  ''' and "" in every other case. fmChiam is late-bound, so it must expose the named controls, such
  ''' as SESSO, PROVN and datn.
  ''' </summary>
  Public Async Function genereIUVSingoloAsyncCM(causalePagamento As String, codiceTipoPratica As String, fmChiam As Object, nposAut As Integer, abbman As String, strTariffario As String) As Task(Of String)
    Dim xMsg As String = ""
    Dim xret As String = ""
    Dim pagatore As Object = Nothing

    ' The token is refreshed only when its expiry time has passed; the same nposAut slot of
    ' pagoToken is later sent as the Bearer header.
    If scadtoken(nposAut) < Now() Then
      xret = Await generatokenpagopa(nposAut)
      If xret = "KO" Then
        Return "KO"
      End If
    End If

    Dim JsonPost As JsonPost = New JsonPost()

    ' The item always describes one practice that is not aggregated, cumulative, urgent or exempt;
    ' abbman is passed through unchanged as the automatic-matching flag.
    Dim listaitem = New classIUV.ListaItem With {.causalePagamento = causalePagamento, .codiceTipoPraticaMctc = codiceTipoPratica, .flagAggregato = "N", .codiceTipoTariffario = strTariffario, .flagCumulativo = "N", .flagEsenzione = "N",
                                                      .flagUrgenza = "N", .numeroPratiche = "1", .flagAbbinamentoAutomatico = abbman}
    Dim sesso As String = ""
    Dim stato As String = ""
    Dim codcom As String = ""
    Dim codprov As String = ""
    Dim locest As String = ""

    ' A payer is built only for "S"; for any other value root.pagatore is never set.
    If abbman = "S" Then
      ' If the selection is neither "UOMO" nor "DONNA", flagSesso is sent as an empty string.
      If fmChiam.SESSO.SelectedItem = "UOMO" Then
        sesso = "M"
      End If
      If fmChiam.SESSO.SelectedItem = "DONNA" Then
        sesso = "F"
      End If
      ' Combo index 0 is a placeholder, so index n reads grid row n-1; for example, SelectedIndex
      ' 3 reads row 2 of Dprovince. The same offset is used for Desteri.
      If fmChiam.PROVN.SelectedIndex > 0 Then
        codprov = frmmenu.Dprovince.Item("codprov", fmChiam.PROVN.SelectedIndex - 1).Value.ToString
      End If
      If fmChiam.Loce.Text.Trim <> "" Then
        locest = fmChiam.Loce.Text.Trim
      End If
      If fmChiam.STAEST.SelectedIndex > 0 Then
        stato = frmmenu.Desteri.Item("sigla", fmChiam.STAEST.SelectedIndex - 1).Value.ToString
      Else
        ' "III" is sent when no foreign state is selected.
        stato = "III"
      End If

      Dim strsql1 As String
      strsql1 = "Select codced from cittaecod where codprov = "
      Dim cmdocum2 = New OleDbCommand

      Using conn As New OleDbConnection(strconncitta)
        Try
          conn.Open()
          cmdocum2 = New OleDbCommand
          cmdocum2.Connection = conn
          ' The lookup runs only when a province is chosen; otherwise codcom stays empty and the
          ' foreign-birth payer form is used.
          If codprov <> "" Then

            cmdocum2.CommandText = strsql1 & "? and comune = ?"
            cmdocum2.Parameters.AddWithValue("@codprov", codprov)
            cmdocum2.Parameters.AddWithValue("@comune", fmChiam.Locn.Text.Trim)

            Using reader As OleDbDataReader = cmdocum2.ExecuteReader()
              If reader.HasRows() Then
                ' If several rows match, codcom keeps the value of the last row read.
                While reader.Read()
                  codcom = reader(0).ToString
                End While
                reader.Close()
              Else
                xMsg = "Attenzione il 'Comune Nascita' non è presente in archivio con la provincia selezionata."
              End If
            End Using
          End If

        Catch ex As Exception
          ' Despite its wording, this message covers any failure during the connection or the
          ' lookup.
          xMsg = "Errore Caricamento Province : " & Chr(10) & ex.Message
        End Try
        cmdocum2.Dispose()
      End Using

      ' A lookup error shows the dialog and returns "" before any request is sent.
      If xMsg <> "" Then
        msgeca.avviso.Text = xMsg
        msgeca.ShowDialog()
        Return ""
      End If

      If codprov <> "" Then

        ' codcom.Substring(4, 3) keeps characters 5 to 7 of codced, so "ABCD123X" gives "123". A
        ' codced shorter than 7 characters throws here. CDate also throws if the birth-date text
        ' is not a valid date.
        pagatore = New classIUV.Pagatore With {.cognome = fmChiam.cog.Text.Trim, .nome = fmChiam.Nom.Text.Trim, .flagSesso = sesso, .dataNascita = Format(CDate(fmChiam.datn.MyDate.Text), "yyyy-MM-dd"),
                                                    .codiceComuneNascita = codcom.Substring(4, 3), .codiceProvinciaNascita = codprov, .codiceStatoNascita = stato, .codiceFiscale = fmChiam.Codf.Text.Trim, .tipoPagatore = "F", .flagPagatoreOpEsterno = "S"}

      Else

        ' For a foreign birth, the free-text locality replaces the municipality and province
        ' codes.
        pagatore = New classIUV.Pagatore With {.cognome = fmChiam.cog.Text.Trim, .nome = fmChiam.Nom.Text.Trim, .flagSesso = sesso, .dataNascita = Format(CDate(fmChiam.datn.MyDate.Text), "yyyy-MM-dd"),
                                                        .localitaEsteraNascita = locest, .codiceStatoNascita = stato, .codiceFiscale = fmChiam.Codf.Text.Trim, .tipoPagatore = "F", .flagPagatoreOpEsterno = "S"}

      End If

    End If

    Dim root = New classIUV.Root
    Dim list = New List(Of classIUV.ListaItem)
    list.Add(listaitem)
    root.listaItem = list
    If abbman = "S" Then
      root.pagatore = pagatore
    End If
    Dim objWebClient As New WebClient
    Dim result() As Byte
    Dim strrestituito As String = ""
    Dim resultID As String = ""
    Dim strIdcarrello As String = ""
    Try
      objWebClient.Headers("content-type") = "application/json"
      objWebClient.Headers(HttpRequestHeader.Authorization) = "Bearer " & pagoToken(nposAut)
      Dim js As String = JsonConvert.SerializeObject(root, Newtonsoft.Json.Formatting.None)
      ' UTF-8 is used both to encode the body and to decode the reply.
      Dim data() As Byte = Encoding.UTF8.GetBytes(js)
      strrestituito = Encoding.UTF8.GetString(data)
      ' WebClient throws on a non-success HTTP status, so server errors land in the Catch as a
      ' message rather than as a reply body.
      result = objWebClient.UploadData(My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync", "post", data)
      strrestituito = Encoding.UTF8.GetString(result)
    Catch ex As Exception
      xMsg = "Errore durante l'invio della richiesta :" & Chr(10) & ex.Message
    End Try
    objWebClient.Dispose()

    If xMsg = "" Then

      ' An empty reply returns "" without showing any dialog.
      If strrestituito = "" Then
        Return ""
      Else

        ' InStr gives a position, so any non-zero value counts as True; a reply without "ESITO" is
        ' reported as unexpected.
        If InStr(strrestituito.ToUpper, "ESITO") Then
          ' The JSON is wrapped under a "root" element so that GetElementsByTagName finds the
          ' first "codice" at any depth; a reply missing that tag makes Item(0) Nothing and
          ' throws.
          Dim xmlDoc As XmlDocument = JsonConvert.DeserializeXmlNode(strrestituito, "root")
          If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
            xMsg = "La richiesta di creazione IUV non è andata a buon fine :" & Chr(10) & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText
          End If
          ' Codes other than "OK" or "KO" leave xMsg empty, so the function ends returning ""
          ' silently.
          If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
            strIdcarrello = xmlDoc.GetElementsByTagName("idCarrello").Item(0).InnerText
            satispay.lidcarrello.Text = strIdcarrello
            Try
              JsonPost = New JsonPost(My.Settings.urlpagopa)
              ' The cart id is then used to look up the request that was created, reusing the same
              ' token.
              resultID = JsonPost.getDatapago("pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & strIdcarrello, pagoToken(nposAut))
            Catch ex As Exception
              xMsg = "Errore durante l'invio della richiesta :" & ex.Message
            End Try
            JsonPost.Dispose()

            If xMsg = "" Then
              ' If the search reply lacks "ESITO", xMsg stays empty and the function returns ""
              ' without a dialog.
              If InStr(resultID.ToUpper, "ESITO") Then
                xmlDoc = JsonConvert.DeserializeXmlNode(resultID, "root")
                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                  xMsg = "Si è verificato un errore durante la creazione della richiesta :" & Chr(10) & "'" & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"
                End If
                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                  satispay.lIdRich.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                  satispay.cbEleTrib.Items.Add(xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText & "- (" & causalePagamento & ")")
                  xMsg = "Creazione della Richiesta effettuata correttamente." & Chr(10)
                  If abbman = "S" Then
                    satispay.listPagati.Items.Add(codiceTipoPratica)
                    ' The target control depends on the caller's form name and, for ISCRALTRO, on
                    ' the Tag of btnGenIUV.
                    If fmChiam.name.ToString.ToUpper = "ISCRALTRO" Then
                      If satispay.btnGenIUV.Tag = "PP" Then
                        fmChiam.IdRichpaPP.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                      Else
                        fmChiam.IdRichpa.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                      End If
                    ElseIf fmChiam.name.ToString.ToUpper = "ISCRPATCQC" Then
                      iscrPATCQC.IdRichpaes.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                    Else
                      fmChiam.cmIdRich.Text = xmlDoc.GetElementsByTagName("idRichiesta").Item(0).InnerText
                    End If
                    xMsg += "E' possibile effettuare la 'STAMPA AVVISO PAGAMENTO' da consegnare all'utente, oppure procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                  Else
                    xMsg += "E' possibile procedere al pagamento tramite il pulsante 'Paga con Satispay'."
                  End If

                End If
              End If
            End If
          End If
        Else
          xMsg = "Il sistema di pagamento ha restituito un messaggio inaspettato." & Chr(10) & strrestituito
        End If
      End If

    End If
    ' Only the paths that set no message return "" here.
    If xMsg = "" Then
      Return ""
    Else

      ' The bottom button is hidden only for this final dialog; the lookup-error dialog above
      ' leaves it unchanged.
      msgeca.BtmMsg.Visible = False
      msgeca.avviso.Text = xMsg
      msgeca.ShowDialog()
      ' Both success messages end with the Satispay prompt, so any full success returns "OK" and
      ' any error message returns "".
      If InStr(xMsg, "Paga con Satispay") Then
        Return "OK"
      Else
        Return ""
      End If
    End If
  End Function
End Module
