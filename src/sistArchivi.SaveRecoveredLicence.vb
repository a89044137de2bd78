' Reads one licence request held as XML text in RT1 and stores it in the MySQL archive as a single
' transaction spread over many tables. The XML is parsed once, and each value is taken from the
' first element with a given pren: tag. Descriptive values are turned into short codes using
' lookup grids on frmmenu and list controls on the form. An iscritti row is inserted first, and
' its generated key, codana, links every later insert. On success the transaction commits and row
' nrigoele of eleRicerca is marked as saved; on any failure the transaction rolls back and the
' text in messag is shown through msgeca.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the request whose XML is currently in RT1.Text. nrigoele is the row of eleRicerca that
    ''' receives the outcome, so it must be a valid row index of that grid. When the arresta flag is
    ''' set, the method returns at once and writes nothing.
    ''' </summary>
    Private Sub salvaPATENTE(nrigoele As Integer)
        If arresta Then
            Exit Sub
        End If
        ' Every later lookup uses GetElementsByTagName with the full prefixed name, such as
        ' pren:cognome, so matching depends on the literal qualified names in the text.
        Dim productsDoc As New System.Xml.XmlDocument
        ' LoadXml runs before any Try block. Malformed text in RT1 therefore throws out of the
        ' method before a connection is opened, and nothing is written or shown in msgeca.
        productsDoc.LoadXml(RT1.Text)

        ' codana holds the key generated by the iscritti insert. It is 0 until that insert runs,
        ' and afterwards it is the foreign key for every other table written below.
        Dim codana As Integer = 0
        ' strSQL is reused for each statement; it is always reassigned before being put into
        ' CommandText.
        Dim strSQL As String = ""
        Dim cogn As String = ""
        Dim nom As String = ""
        Dim datan As String = ""
        Dim cittan As String = ""
        Dim provn As String = ""
        ' cittae and statoes describe a birth abroad; stat receives the sigla that the country
        ' name maps to in frmmenu.Desteri.
        Dim cittae As String = ""
        Dim stat As String = ""
        Dim statoes As String = ""
        Dim sess As String = ""
        ' Variables declared with an empty default are tested against an empty string further
        ' down, and that test decides whether a column gets a value or DBNull.
        Dim codfis As String = ""
        Dim indi As String = ""
        Dim topo As String = ""
        Dim nciv As String = ""
        Dim cittar As String = ""
        Dim provr As String = ""
        Dim capr As String = ""
        ' motivric is later replaced by a one-letter code plus a bar for interno. motiv keeps the
        ' raw reason text for the evidenze description.
        Dim motivric As String = ""
        Dim motiv As String = ""
        Dim protoc As String = ""
        Dim codaute As String = ""
        Dim mctc As String = ""
        Dim datainse As String = ""
        ' tipologiaPagamento is free text that is only searched for keywords. espagam, the payment
        ' code, is stored as read.
        Dim tipologiaPagamento As String = ""
        Dim espagam As String = ""
        ' statorich starts as the text of statoPrenotazione and is later replaced by its code from
        ' dstatorichiestacod.
        Dim statorich As String = ""
        Dim datapre As String = ""
        Dim datavar As String = ""
        Dim dataapp As String = ""
        ' foto1 and firma1 hold base64 text. They are decoded only near the end, after the
        ' duplicati insert.
        Dim foto1 As String = ""
        Dim firma1 As String = ""
        Dim diacri As String = ""

        ' The variables from here on have no initial value, and the code assigns each one before
        ' reading it.
        Dim tippag As String
        Dim nppos As String
        Dim ncqccard As String
        Dim dapest As String
        Dim rist As String
        Dim scapest As String
        Dim sx As String
        Dim sy As String
        Dim sz As String
        Dim annotaz1 As String
        Dim annotaz2 As String
        Dim annotaz3 As String
        Dim annotaz4 As String
        Dim annotaz5 As String
        ' datavisi doubles as the switch for the whole medical section: visite and presctecn rows
        ' depend on it being non-empty.
        Dim datavisi As String
        Dim codmed As String
        Dim prestec1b As String
        Dim prestec1ns As String
        Dim prestec2b As String
        Dim prestec2c As String
        Dim prestec3b As String
        Dim prestec4b As String
        Dim prestec5b As String
        Dim prestec8a As String
        ' The r-prefixed variables hold the delivery address from datiRecapito, which is kept
        ' separate from the residence address in iscritti.
        Dim rtopo As String
        Dim rindi As String
        Dim rnciv As String
        Dim rcomres As String
        Dim rprov As String
        Dim rcap As String
        ' dataabily and dataabilm are the requested validity in years and months, kept as
        ' two-character text.
        Dim dataabily As String
        Dim dataabilm As String

        ' Each optional value is taken from the first matching element only. When the tag is
        ' absent, the variable keeps its empty default, which later code treats as missing.
        If productsDoc.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
            protoc = productsDoc.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        End If

        If productsDoc.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
            ' dataInserimento is read with CDate and kept as dd/MM/yyyy text. This runs outside
            ' the Try blocks, so an unreadable value aborts the method without a message. The text
            ' is later turned back into a date for the interno, duplicati and evidenze rows.
            datainse = Format(CDate(productsDoc.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy").ToString
        End If

        If productsDoc.GetElementsByTagName("pren:motivoRichiesta").Count > 0 Then
            motivric = productsDoc.GetElementsByTagName("pren:motivoRichiesta").Item(0).InnerText
        End If

        ' The same element fills motiv. motiv is never recoded, so it keeps the original reason
        ' text for the evidenze description at the end.
        If productsDoc.GetElementsByTagName("pren:motivoRichiesta").Count > 0 Then
            motiv = productsDoc.GetElementsByTagName("pren:motivoRichiesta").Item(0).InnerText
        End If

        ' Surname and name are read here so that the evidenze text can use them. The same values
        ' are read again inside the transaction.
        If productsDoc.GetElementsByTagName("pren:cognome").Count > 0 Then
            cogn = productsDoc.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If

        If productsDoc.GetElementsByTagName("pren:nome").Count > 0 Then
            nom = productsDoc.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If

        ' The photo and signature payloads can be large base64 strings. They are kept as text
        ' until the final fotodb step.
        If productsDoc.GetElementsByTagName("pren:foto").Count > 0 Then
            foto1 = productsDoc.GetElementsByTagName("pren:foto").Item(0).InnerText
        End If

        If productsDoc.GetElementsByTagName("pren:firma").Count > 0 Then
            firma1 = productsDoc.GetElementsByTagName("pren:firma").Item(0).InnerText
        End If

        ' commgecax is a form-level command reused for every statement. Each step clears its
        ' parameters, sets CommandText and re-adds its own parameters, so a statement never picks
        ' up the values of the previous one.
        commgecax = New MySqlCommand
        ' messag holds at most one error text. It stays empty on success, and the closing block
        ' shows it only when it is non-empty.
        messag = ""
        Try
            ' The Using block closes the connection even when an insert fails. The outer Try
            ' catches failures to open it.
            Using cogecax As New MySqlConnection(strMySqlConn)
                cogecax.Open()
                ' The command is bound to this connection before the transaction begins, and it is
                ' then attached to the transaction so that every statement runs inside it.
                commgecax.Connection = cogecax
                ' All inserts below share this transaction, so the whole request is stored or none
                ' of it is. The transaction is kept in the form field OleDbTranx so the inner
                ' Catch can roll it back.
                OleDbTranx = cogecax.BeginTransaction
                commgecax.Transaction = OleDbTranx


                ' Any exception from here to the commit rolls back every insert already made,
                ' including the iscritti row and its key.
                Try
                    ' The parameters below are added in the same order as the columns in this
                    ' list. Keep the two in step when adding or moving a column.
                    strSQL = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = strSQL

                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@diacri", MySqlDbType.VarChar)
                    ' datan is declared as a Date parameter, but it receives text in yyyy-MM-dd
                    ' form when its value is set.
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)
                    commgecax.Parameters.Add("@cittan", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@cittae", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@stat", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@statoesteso", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@sess", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@codfis", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@indi", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@cittar", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@capr", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provr", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@topo", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nciv", MySqlDbType.VarChar)

                    If productsDoc.GetElementsByTagName("pren:cognome").Count > 0 Then
                        cogn = productsDoc.GetElementsByTagName("pren:cognome").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:nome").Count > 0 Then
                        nom = productsDoc.GetElementsByTagName("pren:nome").Item(0).InnerText
                    End If

                    ' The birth date is normalised to dd/MM/yyyy text so that it can be checked
                    ' for emptiness and reformatted later.
                    If productsDoc.GetElementsByTagName("pren:dataNascita").Count > 0 Then
                        datan = Format(CDate(productsDoc.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If

                    If productsDoc.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
                        codfis = productsDoc.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:sesso").Count > 0 Then
                        sess = productsDoc.GetElementsByTagName("pren:sesso").Item(0).InnerText
                    End If

                    ' Province and municipality of birth arrive as full names. The province is
                    ' turned into its sigla before binding.
                    If productsDoc.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
                        provn = productsDoc.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
                        cittan = productsDoc.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
                    End If

                    ' A foreign birthplace and a foreign birth country are read independently, and
                    ' each is stored only when present.
                    If productsDoc.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
                        cittae = productsDoc.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
                        statoes = productsDoc.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
                    End If
                    ' Converts the foreign birth country name into its sigla from frmmenu.Desteri.
                    ' The comparison is an exact match on the full cell text, and the first
                    ' matching row wins. With no match, stat stays empty and is stored as DBNull.
                    For ii As Integer = 0 To frmmenu.Desteri.RowCount - 1
                        If frmmenu.Desteri.Item("statoestero", ii).Value.ToString = statoes Then
                            stat = frmmenu.Desteri.Item("sigla", ii).Value.ToString
                            Exit For
                        End If
                    Next

                    ' Only the presence of tipoAnagraficaSpeciale matters: whatever it contains,
                    ' diacri becomes S. Without the element it is stored as NULL.
                    If productsDoc.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
                        diacri = "S"
                    End If

                    ' The residence fields go into iscritti itself. The separate delivery address
                    ' is handled later through recapitipat.
                    If productsDoc.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then
                        provr = productsDoc.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then
                        cittar = productsDoc.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
                        topo = productsDoc.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then
                        indi = productsDoc.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
                        nciv = productsDoc.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:capResidenza").Count > 0 Then
                        capr = productsDoc.GetElementsByTagName("pren:capResidenza").Item(0).InnerText
                    End If

                    ' Surname and name are trimmed for this insert only. iscritnew receives them
                    ' untrimmed, and the evidenze text trims them again.
                    commgecax.Parameters("@cogn").Value = Trim(cogn)
                    commgecax.Parameters("@nom").Value = Trim(nom)
                    ' From here on, empty strings are written as DBNull, so absent XML values
                    ' become NULL columns rather than empty text.
                    If diacri <> "" Then
                        commgecax.Parameters("@diacri").Value = diacri
                    Else
                        commgecax.Parameters("@diacri").Value = DBNull.Value
                    End If

                    ' Replaces the full birth province name with its sigla from frmmenu.Dprovince.
                    ' The loop does not stop at a match. A name with no matching row is stored as
                    ' read.
                    If provn <> "" Then
                        For ii As Integer = 0 To frmmenu.Dprovince.RowCount - 1
                            If frmmenu.Dprovince.Item("provincia", ii).Value.ToString = provn Then
                                provn = frmmenu.Dprovince.Item("sigla", ii).Value.ToString
                            End If
                        Next
                    End If

                    ' Same lookup for the residence province. It runs before binding, so @provr
                    ' receives the sigla whenever the grid has a match.
                    If provr <> "" Then
                        For ii As Integer = 0 To frmmenu.Dprovince.RowCount - 1
                            If frmmenu.Dprovince.Item("provincia", ii).Value.ToString = provr Then
                                provr = frmmenu.Dprovince.Item("sigla", ii).Value.ToString
                            End If
                        Next
                    End If

                    ' datan is dd/MM/yyyy text at this point. CDate reads it back, and the Date
                    ' parameter receives yyyy-MM-dd text.
                    If datan <> "" Then
                        commgecax.Parameters("@datan").Value = Format(CDate(datan), "yyyy-MM-dd")
                    Else
                        commgecax.Parameters("@datan").Value = DBNull.Value
                    End If

                    If cittan <> "" Then
                        commgecax.Parameters("@cittan").Value = cittan
                    Else
                        commgecax.Parameters("@cittan").Value = DBNull.Value
                    End If

                    If provn <> "" Then
                        commgecax.Parameters("@provn").Value = provn
                    Else
                        commgecax.Parameters("@provn").Value = DBNull.Value
                    End If

                    If cittae <> "" Then
                        commgecax.Parameters("@cittae").Value = cittae
                    Else
                        commgecax.Parameters("@cittae").Value = DBNull.Value
                    End If

                    ' stat is empty both when no foreign country was given and when the Desteri
                    ' lookup found no row; both cases store NULL.
                    If stat <> "" Then
                        commgecax.Parameters("@stat").Value = stat
                    Else
                        commgecax.Parameters("@stat").Value = DBNull.Value
                    End If

                    If statoes <> "" Then
                        commgecax.Parameters("@statoesteso").Value = statoes
                    Else
                        commgecax.Parameters("@statoesteso").Value = DBNull.Value
                    End If

                    ' Unlike the neighbouring fields, sesso is passed as read, so a missing
                    ' element stores an empty string rather than NULL.
                    commgecax.Parameters("@sess").Value = sess

                    If codfis <> "" Then
                        commgecax.Parameters("@codfis").Value = codfis
                    Else
                        commgecax.Parameters("@codfis").Value = DBNull.Value
                    End If

                    If indi <> "" Then
                        commgecax.Parameters("@indi").Value = indi
                    Else
                        commgecax.Parameters("@indi").Value = DBNull.Value
                    End If

                    If cittar <> "" Then
                        commgecax.Parameters("@cittar").Value = cittar
                    Else
                        commgecax.Parameters("@cittar").Value = DBNull.Value
                    End If

                    If capr <> "" Then
                        commgecax.Parameters("@capr").Value = capr
                    Else
                        commgecax.Parameters("@capr").Value = DBNull.Value
                    End If

                    If provr <> "" Then
                        commgecax.Parameters("@provr").Value = provr
                    Else
                        commgecax.Parameters("@provr").Value = DBNull.Value
                    End If

                    If topo <> "" Then
                        commgecax.Parameters("@topo").Value = topo
                    Else
                        commgecax.Parameters("@topo").Value = DBNull.Value
                    End If

                    If nciv <> "" Then
                        commgecax.Parameters("@nciv").Value = nciv
                    Else
                        commgecax.Parameters("@nciv").Value = DBNull.Value
                    End If

                    ' Inserts the person row. Its auto-increment key is required by every
                    ' following table, so this insert must stay first.
                    commgecax.ExecuteNonQuery()
                    commgecax.CommandText = "SELECT @@IDENTITY as IDrestituito"
                    codana = CInt(commgecax.ExecuteScalar.ToString)


                    ' iscritnew receives a companion row keyed by codana that repeats the name and
                    ' birth date.
                    strSQL = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?)"
                    commgecax.CommandText = strSQL
                    commgecax.Parameters.Clear()

                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)

                    commgecax.Parameters("@iscritti_cod_ana").Value = codana
                    commgecax.Parameters("@cogn").Value = cogn
                    commgecax.Parameters("@nom").Value = nom
                    ' Unlike the first insert, this step has no empty check. datan must therefore
                    ' hold a readable date, otherwise this step throws and the whole request rolls
                    ' back.
                    commgecax.Parameters("@datan").Value = Format(CDate(datan), "yyyy-MM-dd")

                    commgecax.ExecuteNonQuery()

                    ' Maps the request reason to the code stored in interno.tipoiscrn; for
                    ' example, RINNOVO becomes R|. Every code ends in a bar, so no code matches a
                    ' later test. Any other value, including an empty one, is stored unchanged.
                    If motivric = "RINNOVO_PATENTE_CQC" Then
                        motivric = "Y|"
                    End If

                    If motivric = "RINNOVO" Then
                        motivric = "R|"
                    End If
                    If motivric = "DETERIORAMENTO" Then
                        motivric = "D|"
                    End If
                    If motivric = "RICLASSIFICAZIONE" Then
                        motivric = "L|"
                    End If
                    If motivric = "SMARRIMENTO" Then
                        motivric = "S|"
                    End If
                    If motivric = "ESTERA" Then
                        motivric = "E|"
                    End If
                    If motivric = "MILITARE" Then
                        motivric = "M|"
                    End If

                    ' The operator code goes to codautos as read, empty string included.
                    If productsDoc.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
                        codaute = productsDoc.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
                        tipologiaPagamento = productsDoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
                    End If
                    If productsDoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
                        espagam = productsDoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
                    End If

                    ' The payment type is found by substring, and each later test overwrites the
                    ' earlier ones. The priority is therefore PAGO, then BOLLETT, then RECUPERO,
                    ' then DECURTA; text containing both BOLLETT and PAGO gives P. InStr returns a
                    ' position, and any non-zero position counts as True.
                    tippag = ""
                    If InStr(tipologiaPagamento, "DECURTA") Then
                        tippag = "D"
                    End If

                    If InStr(tipologiaPagamento, "RECUPERO") Then
                        tippag = "R"
                    End If

                    If InStr(tipologiaPagamento, "BOLLETT") Then
                        tippag = "B"
                    End If

                    If InStr(tipologiaPagamento, "PAGO") Then
                        tippag = "P"
                    End If

                    ' The interno row links the operator, the recoded reason and the payment data
                    ' to codana. rich is always the literal DP.
                    strSQL = "INSERT INTO interno(iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, tippag, espagam) VALUES (?,?,?,?,?,?,?) "

                    commgecax.Parameters.Clear()
                    commgecax.CommandText = strSQL
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@codautos", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@rich", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datiscr", MySqlDbType.Date)
                    commgecax.Parameters.Add("@tippag", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@espagam", MySqlDbType.VarChar)

                    ' codana ties this row to the iscritti row inserted above within the same
                    ' transaction.
                    commgecax.Parameters("@iscritti_cod_ana").Value = codana
                    commgecax.Parameters("@codautos").Value = codaute
                    commgecax.Parameters("@tipoiscrn").Value = motivric
                    commgecax.Parameters("@rich").Value = "DP"
                    ' datainse has no empty check here. A request without dataInserimento fails at
                    ' this step and is rolled back.
                    commgecax.Parameters("@datiscr").Value = Format(CDate(datainse), "yyyy-MM-dd")
                    ' tippag is NULL when none of the four keywords was found in the payment text.
                    If tippag <> "" Then
                        commgecax.Parameters("@tippag").Value = tippag
                    Else
                        commgecax.Parameters("@tippag").Value = DBNull.Value
                    End If
                    ' espagam is passed as read, so a missing payment code stores an empty string.
                    commgecax.Parameters("@espagam").Value = espagam
                    commgecax.ExecuteNonQuery()

                    nppos = ""
                    ncqccard = ""

                    If productsDoc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then
                        nppos = productsDoc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
                    End If

                    ' An owned-licence row is written only when numeroPatente is present and
                    ' non-empty.
                    If nppos <> "" Then
                        strSQL = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL


                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@npatposs").Value = nppos

                        commgecax.ExecuteNonQuery()

                    End If

                    dapest = ""
                    rist = ""
                    scapest = ""

                    ' The foreign licence number, issuing country and expiry date are read
                    ' independently.
                    If productsDoc.GetElementsByTagName("pren:patenteEstera").Count > 0 Then
                        dapest = productsDoc.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:statoEsteroRilascio").Count > 0 Then
                        rist = productsDoc.GetElementsByTagName("pren:statoEsteroRilascio").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Count > 0 Then
                        scapest = Format(CDate(productsDoc.GetElementsByTagName("pren:dataScadenzaPatDaConvertire").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If

                    ' A foreign licence row is written when any one of number, issuing country or
                    ' expiry is present. Fields that are empty are left without an assigned value
                    ' rather than set to DBNull.
                    If dapest <> "" Or rist <> "" Or scapest <> "" Then
                        strSQL = "INSERT INTO patentiest (iscritti_cod_ana, npateste, scadeste, statopatest) VALUES (?,?,?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npateste", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@scadeste", MySqlDbType.Date)
                        commgecax.Parameters.Add("@statopatest", MySqlDbType.VarChar)

                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        If dapest <> "" Then
                            commgecax.Parameters("@npateste").Value = dapest.Trim
                        End If
                        If scapest <> "" Then
                            ' scapest is dd/MM/yyyy text and is converted back into yyyy-MM-dd for
                            ' the Date parameter.
                            commgecax.Parameters("@scadeste").Value = Format(CDate(scapest), "yyyy-MM-dd")
                        End If
                        If rist <> "" Then
                            commgecax.Parameters("@statopatest").Value = rist
                        End If
                        commgecax.ExecuteNonQuery()
                    End If
                    sx = ""
                    sy = ""
                    sz = ""
                    annotaz1 = ""
                    annotaz2 = ""
                    annotaz3 = ""
                    annotaz4 = ""
                    annotaz5 = ""

                    ' Every datiAbilitazione element is walked. Within each, every child whose
                    ' name starts with pren:categoria yields one abilitazioni row; other children
                    ' leave sx empty and are skipped.
                    If productsDoc.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then
                        For Each r As System.Xml.XmlNode In productsDoc.GetElementsByTagName("pren:datiAbilitazione")
                            For riig As Integer = 0 To r.ChildNodes.Count - 1
                                ' These are reset for each child, so a category never inherits
                                ' annotations, the indicator or the date from the category before
                                ' it.
                                sx = ""
                                sy = ""
                                sz = ""
                                annotaz1 = ""
                                annotaz2 = ""
                                annotaz3 = ""
                                annotaz4 = ""
                                annotaz5 = ""
                                If r.ChildNodes.Item(riig).Name.StartsWith("pren:categoria") Then
                                    ' The category is whatever follows the 14 characters of
                                    ' pren:categoria. For example, pren:categoriaB gives sx equal
                                    ' to B.
                                    sx = r.ChildNodes.Item(riig).Name.Substring(14)
                                    For rr As Integer = 0 To r.ChildNodes.Item(riig).ChildNodes.Count - 1
                                        ' Inside a category, the children of elencoAnnotazioni
                                        ' fill annotaz1 to annotaz5 by position. A sixth or later
                                        ' annotation is ignored.
                                        If r.ChildNodes.Item(riig).ChildNodes.Item(rr).Name = "pren:elencoAnnotazioni" Then
                                            If r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Count > 0 Then
                                                For mmm As Integer = 0 To r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Count - 1
                                                    If mmm = 0 Then
                                                        annotaz1 = r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Item(mmm).InnerText
                                                    End If
                                                    If mmm = 1 Then
                                                        annotaz2 = r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Item(mmm).InnerText
                                                    End If
                                                    If mmm = 2 Then
                                                        annotaz3 = r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Item(mmm).InnerText
                                                    End If
                                                    If mmm = 3 Then
                                                        annotaz4 = r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Item(mmm).InnerText
                                                    End If
                                                    If mmm = 4 Then
                                                        annotaz5 = r.ChildNodes.Item(riig).ChildNodes.Item(rr).ChildNodes.Item(mmm).InnerText
                                                    End If

                                                Next
                                            End If
                                        Else

                                            ' The indicatoreAbilitazione text maps RICHIESTA to R,
                                            ' POSSEDUTA to P and DA ELIMINARE to E. Any other
                                            ' text, or a missing indicator, leaves sy empty, and
                                            ' it is then stored as an empty string rather than
                                            ' NULL.
                                            If r.ChildNodes.Item(riig).ChildNodes.Item(rr).Name = "pren:indicatoreAbilitazione" Then
                                                If r.ChildNodes.Item(riig).ChildNodes.Item(rr).InnerText = "RICHIESTA" Then
                                                    sy = "R"
                                                End If
                                                If r.ChildNodes.Item(riig).ChildNodes.Item(rr).InnerText = "POSSEDUTA" Then
                                                    sy = "P"
                                                End If
                                                If r.ChildNodes.Item(riig).ChildNodes.Item(rr).InnerText = "DA ELIMINARE" Then
                                                    sy = "E"
                                                End If
                                            End If
                                            If r.ChildNodes.Item(riig).ChildNodes.Item(rr).Name = "pren:dataAbilitazione" Then
                                                ' The date of the ability is kept as dd/MM/yyyy text
                                                ' and becomes a Date value through CDate when the
                                                ' row is inserted.
                                                sz = Format(CDate(r.ChildNodes.Item(riig).ChildNodes.Item(rr).InnerText), "dd/MM/yyyy").ToString
                                            End If
                                        End If
                                    Next
                                End If
                                ' One row per category. The parameters are rebuilt each time
                                ' because the command was last used by a different statement.
                                If sx <> "" Then
                                    commgecax.Parameters.Clear()
                                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                    commgecax.Parameters.Add("@tipo", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@annotaz1", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@annotaz2", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@annotaz3", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@annotaz4", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@annotaz5", MySqlDbType.VarChar)
                                    commgecax.Parameters.Add("@dataabilita", MySqlDbType.Date)
                                    commgecax.Parameters.Add("@indicatore", MySqlDbType.VarChar)

                                    strSQL = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore) VALUES (?,?,?,?,?,?,?,?,?)"
                                    commgecax.CommandText = strSQL
                                    commgecax.Parameters("@iscritti_cod_ana").Value = codana
                                    commgecax.Parameters("@tipo").Value = sx
                                    ' Annotations that were not present become NULL, so a category
                                    ' with two annotations fills annotaz1 and annotaz2 and nulls
                                    ' the other three.
                                    If annotaz1 <> "" Then
                                        commgecax.Parameters("@annotaz1").Value = annotaz1
                                    Else
                                        commgecax.Parameters("@annotaz1").Value = DBNull.Value
                                    End If
                                    If annotaz2 <> "" Then
                                        commgecax.Parameters("@annotaz2").Value = annotaz2
                                    Else
                                        commgecax.Parameters("@annotaz2").Value = DBNull.Value
                                    End If
                                    If annotaz3 <> "" Then
                                        commgecax.Parameters("@annotaz3").Value = annotaz3
                                    Else
                                        commgecax.Parameters("@annotaz3").Value = DBNull.Value
                                    End If
                                    If annotaz4 <> "" Then
                                        commgecax.Parameters("@annotaz4").Value = annotaz4
                                    Else
                                        commgecax.Parameters("@annotaz4").Value = DBNull.Value
                                    End If
                                    If annotaz5 <> "" Then
                                        commgecax.Parameters("@annotaz5").Value = annotaz5
                                    Else
                                        commgecax.Parameters("@annotaz5").Value = DBNull.Value
                                    End If

                                    If sz <> "" Then
                                        ' Here the parameter receives a Date value directly, not
                                        ' formatted text as in the other inserts.
                                        commgecax.Parameters("@dataabilita").Value = CDate(sz)
                                    Else
                                        commgecax.Parameters("@dataabilita").Value = DBNull.Value
                                    End If

                                    commgecax.Parameters("@indicatore").Value = sy
                                    commgecax.ExecuteNonQuery()
                                End If

                            Next
                        Next
                    End If

                    datavisi = ""
                    codmed = ""
                    prestec1b = ""
                    prestec1ns = ""
                    prestec2b = ""
                    prestec2c = ""
                    prestec3b = ""
                    prestec4b = ""
                    prestec5b = ""
                    prestec8a = ""


                    ' Medical data are read only when dataVisitaMedica exists. Without it, codmed
                    ' and the prescriptions stay empty, so no visite or presctecn rows are
                    ' written.
                    If productsDoc.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
                        datavisi = Format(CDate(productsDoc.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")

                        If productsDoc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
                            codmed = productsDoc.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
                        End If

                        If productsDoc.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then
                            ' Each PrescrizioniTecniche element is matched by position: element 0
                            ' fills prestec1b, element 1 fills prestec1ns, and so on up to element
                            ' 7 in prestec8a; later elements are ignored. The text is looked up in
                            ' PRESTEC1, and the item at the same index in presteccod1 is stored,
                            ' so the two lists must stay parallel. Exit For only ends the inner
                            ' search.
                            For riigg As Integer = 0 To productsDoc.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1
                                For kkk As Integer = 0 To presteccod1.Items.Count - 1
                                    If PRESTEC1.Items(kkk).ToString = productsDoc.GetElementsByTagName("pren:PrescrizioniTecniche").Item(riigg).InnerText Then
                                        If riigg = 0 Then
                                            prestec1b = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 1 Then
                                            prestec1ns = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 2 Then
                                            prestec2b = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 3 Then
                                            prestec2c = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 4 Then
                                            prestec3b = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 5 Then
                                            prestec4b = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 6 Then
                                            prestec5b = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                        If riigg = 7 Then
                                            prestec8a = presteccod1.Items(kkk).ToString
                                            Exit For
                                        End If
                                    End If
                                Next
                            Next
                        End If
                    End If

                    ' The visite row is written when a visit date was found. A non-empty doctor
                    ' code is trimmed; an empty one is left unassigned.
                    If datavisi <> "" Then

                        strSQL = "INSERT INTO visite (iscritti_cod_ana, datvis, codmed) VALUES (?,?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@datvis", MySqlDbType.Date)
                        commgecax.Parameters.Add("@codmed", MySqlDbType.VarChar)
                        commgecax.CommandText = strSQL
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@datvis").Value = Format(CDate(datavisi), "yyyy-MM-dd")
                        If codmed <> "" Then
                            commgecax.Parameters("@codmed").Value = Trim(codmed)
                        End If

                        commgecax.ExecuteNonQuery()
                    End If


                    ' Each non-empty prescription code becomes its own presctecn row, in element
                    ' order. The eight blocks differ only in the variable they bind.
                    If prestec1b <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec1b
                        commgecax.ExecuteNonQuery()
                    End If
                    If prestec1ns <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec1ns
                        commgecax.ExecuteNonQuery()
                    End If

                    If prestec2b <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec2b
                        commgecax.ExecuteNonQuery()
                    End If

                    If prestec2c <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec2c
                        commgecax.ExecuteNonQuery()
                    End If

                    If prestec3b <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec3b
                        commgecax.ExecuteNonQuery()
                    End If

                    If prestec4b <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec4b
                        commgecax.ExecuteNonQuery()
                    End If

                    If prestec5b <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec5b
                        commgecax.ExecuteNonQuery()
                    End If
                    If prestec8a <> "" Then
                        strSQL = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione) VALUES (?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.Parameters("@prescrizione").Value = prestec8a
                        commgecax.ExecuteNonQuery()
                    End If

                    rtopo = ""
                    rindi = ""
                    rnciv = ""
                    rcomres = ""
                    rprov = ""
                    rcap = ""


                    ' Only the first datiRecapito element is read. Its children are matched by
                    ' exact name, and a name that appears twice keeps its last value.
                    If productsDoc.GetElementsByTagName("pren:datiRecapito").Count > 0 Then
                        For riigg As Integer = 0 To productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Count - 1
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:provincia" Then
                                rprov = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:comune" Then
                                rcomres = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:toponimo" Then
                                rtopo = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:indirizzo" Then
                                rindi = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:civico" Then
                                rnciv = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                            If productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).Name = "pren:cap" Then
                                rcap = productsDoc.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(riigg).InnerText
                            End If
                        Next

                    End If
                    ' Turns the delivery province name into its sigla with the same
                    ' frmmenu.Dprovince lookup used for the birth and residence provinces.
                    If rprov <> "" Then
                        For kkk As Integer = 0 To frmmenu.Dprovince.RowCount - 1
                            If frmmenu.Dprovince.Item("provincia", kkk).Value.ToString = rprov Then
                                rprov = frmmenu.Dprovince.Item("sigla", kkk).Value.ToString
                            End If
                        Next
                    End If


                    ' The delivery address row depends only on the province. Without
                    ' pren:provincia nothing is stored, even if other address parts exist.
                    ' Non-empty parts are trimmed, and empty parts are left unassigned.
                    If rprov <> "" Then
                        strSQL = "INSERT INTO recapitipat (iscritti_cod_ana, rtopo, rindi, rnciv, rlocalita, rprov, rcap) VALUES (?,?,?,?,?,?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@rtopo", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rindi", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rnciv", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rlocalita", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rprov", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rcap", MySqlDbType.VarChar)

                        commgecax.CommandText = strSQL
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        If rtopo <> "" Then
                            commgecax.Parameters("@rtopo").Value = Trim(rtopo)
                        End If
                        If rindi <> "" Then
                            commgecax.Parameters("@rindi").Value = Trim(rindi)
                        End If
                        If rnciv <> "" Then
                            commgecax.Parameters("@rnciv").Value = Trim(rnciv)
                        End If
                        If rcomres <> "" Then
                            commgecax.Parameters("@rlocalita").Value = Trim(rcomres)
                        End If
                        If rprov <> "" Then
                            commgecax.Parameters("@rprov").Value = rprov.Trim
                        End If

                        If rcap <> "" Then
                            commgecax.Parameters("@rcap").Value = Trim(rcap)
                        End If

                        commgecax.ExecuteNonQuery()
                    End If

                    ' The CQC card number is read here but stored only in the duplicati row.
                    If productsDoc.GetElementsByTagName("pren:cqcPosseduta").Count > 0 Then
                        ncqccard = productsDoc.GetElementsByTagName("pren:cqcPosseduta").Item(0).InnerText
                    End If

                    dataabily = ""
                    dataabilm = ""
                    ' Validity months and years are padded to two characters when they are one
                    ' digit long, so 5 becomes 05. Longer values are kept as they are.
                    If productsDoc.GetElementsByTagName("pren:validitaPatenteRichiestaMM").Count > 0 Then
                        dataabilm = productsDoc.GetElementsByTagName("pren:validitaPatenteRichiestaMM").Item(0).InnerText
                        If dataabilm.Length = 1 Then dataabilm = "0" & dataabilm
                    End If
                    If productsDoc.GetElementsByTagName("pren:validitaPatenteRichiestaAA").Count > 0 Then
                        dataabily = productsDoc.GetElementsByTagName("pren:validitaPatenteRichiestaAA").Item(0).InnerText
                        If dataabily.Length = 1 Then dataabily = "0" & dataabily
                    End If
                    ' ufficioOperativo is stored as duplicati.mctc.
                    If productsDoc.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
                        mctc = productsDoc.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
                    End If
                    If productsDoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
                        tipologiaPagamento = productsDoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
                    End If
                    If productsDoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
                        espagam = productsDoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
                    End If

                    ' The state text read here is recoded below. The resulting code decides
                    ' whether an evidenze reminder is written.
                    If productsDoc.GetElementsByTagName("pren:statoPrenotazione").Count > 0 Then
                        statorich = productsDoc.GetElementsByTagName("pren:statoPrenotazione").Item(0).InnerText
                    End If

                    If productsDoc.GetElementsByTagName("pren:motivoRichiesta").Count > 0 Then
                        motivric = productsDoc.GetElementsByTagName("pren:motivoRichiesta").Item(0).InnerText
                    End If

                    ' Presentation, status-change and approval dates are each optional and kept as
                    ' dd/MM/yyyy text until binding.
                    If productsDoc.GetElementsByTagName("pren:dataPresentazione").Count > 0 Then
                        datapre = Format(CDate(productsDoc.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If
                    If productsDoc.GetElementsByTagName("pren:dataVariazioneStato").Count > 0 Then
                        datavar = Format(CDate(productsDoc.GetElementsByTagName("pren:dataVariazioneStato").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If
                    If productsDoc.GetElementsByTagName("pren:dataApprovazione").Count > 0 Then
                        dataapp = Format(CDate(productsDoc.GetElementsByTagName("pren:dataApprovazione").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If

                    ' Converts the state text to its code using the parallel lists dstatorichiesta
                    ' and dstatorichiestacod. The search starts at index 1, so item 0 is never
                    ' matched. Text with no match is stored as read.
                    If statorich <> "" Then
                        For riigg As Integer = 1 To dstatorichiesta.Items.Count - 1
                            If dstatorichiesta.Items(riigg).ToString = statorich Then
                                statorich = dstatorichiestacod.Items(riigg).ToString
                                Exit For
                            End If
                        Next
                    End If

                    ' One duplicati row per request, holding the protocol from marcaOperativa, the
                    ' state code, four dates, the validity in years and months, the office and the
                    ' CQC card.
                    strSQL = "INSERT INTO duplicati (iscritti_cod_ana, protocollo, stato, datains, datapre, datavar, dataapp,validiA, validiM,mctc,ncqccard) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = strSQL
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@stato", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datains", MySqlDbType.Date)
                    commgecax.Parameters.Add("@datapre", MySqlDbType.Date)
                    commgecax.Parameters.Add("@datavar", MySqlDbType.Date)
                    commgecax.Parameters.Add("@dataapp", MySqlDbType.Date)
                    commgecax.Parameters.Add("@validiA", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@validiM", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@mctc", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@ncqccard", MySqlDbType.VarChar)


                    commgecax.Parameters("@iscritti_cod_ana").Value = codana
                    ' Empty values in this row are left without an assigned value rather than
                    ' explicitly set to DBNull.
                    If protoc <> "" Then
                        commgecax.Parameters("@protocollo").Value = protoc
                    End If
                    If statorich <> "" Then
                        commgecax.Parameters("@stato").Value = statorich
                    End If
                    If datainse <> "" Then
                        commgecax.Parameters("@datains").Value = Format(CDate(datainse), "yyyy-MM-dd")
                    End If
                    If datapre <> "" Then
                        commgecax.Parameters("@datapre").Value = Format(CDate(datapre), "yyyy-MM-dd")
                    End If
                    If datavar <> "" Then
                        commgecax.Parameters("@datavar").Value = Format(CDate(datavar), "yyyy-MM-dd")
                    End If
                    If dataapp <> "" Then
                        commgecax.Parameters("@dataapp").Value = Format(CDate(dataapp), "yyyy-MM-dd")
                    End If
                    If dataabily <> "" Then
                        commgecax.Parameters("@validiA").Value = dataabily
                    End If
                    If dataabilm <> "" Then
                        commgecax.Parameters("@validiM").Value = dataabilm
                    End If
                    If mctc <> "" Then
                        commgecax.Parameters("@mctc").Value = mctc
                    End If
                    If ncqccard <> "" Then
                        commgecax.Parameters("@ncqccard").Value = ncqccard
                    End If

                    commgecax.ExecuteNonQuery()

                    ' Photo and signature are decoded from base64 only when present. Text that is
                    ' not valid base64 throws and rolls back the whole request.
                    If firma1 <> "" Or foto1 <> "" Then
                        Dim BACH_BLOB1() As Byte = Nothing
                        Dim BACH_BLOB2() As Byte = Nothing
                        If foto1 <> "" Then
                            BACH_BLOB1 = Convert.FromBase64String(foto1)
                        End If
                        If firma1 <> "" Then
                            BACH_BLOB2 = Convert.FromBase64String(firma1)
                        End If

                        ' The statement is chosen by which images exist. ON DUPLICATE KEY UPDATE
                        ' turns a clash with an existing fotodb key into an update of only the
                        ' columns supplied.
                        If foto1 <> "" And firma1 <> "" Then
                            strSQL = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto1 <> "" Then
                                strSQL = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            End If
                            If firma1 <> "" Then
                                strSQL = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If
                        End If
                        commgecax.CommandText = strSQL
                        commgecax.Parameters.Clear()
                        ' Parameters are added in the order foto, firma, key, which matches
                        ' whichever column list was chosen above.
                        If foto1 <> "" Then
                            commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        End If
                        If firma1 <> "" Then
                            commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        End If
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If foto1 <> "" Then
                            commgecax.Parameters("@foto").Value = BACH_BLOB1
                        End If
                        If firma1 <> "" Then
                            commgecax.Parameters("@firma").Value = BACH_BLOB2
                        End If
                        commgecax.Parameters("@iscritti_cod_ana").Value = codana
                        commgecax.ExecuteNonQuery()
                    End If
                    ' An evidenze reminder is written only for the state codes AP, RI and IN
                    ' produced by the recoding above. ON DUPLICATE KEY UPDATE overwrites an
                    ' existing reminder with the same key.
                    If statorich = "AP" Or statorich = "RI" Or statorich = "IN".ToUpper Then


                        commgecax.Parameters.Clear()
                        strSQL = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                        strSQL = strSQL & "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                        commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgecax.CommandText = strSQL
                        commgecax.Parameters("@idsorgente").Value = codana
                        commgecax.Parameters("@tipologia").Value = "PATENTE"

                        Dim stringaevidenze As String = ""
                        ' With motiv equal to RINNOVO, the text reads ARCHIVIARE PATENTE
                        ' RILASCIATA PER RINNOVO DI, followed by the trimmed surname, a space and
                        ' the trimmed name.
                        stringaevidenze = "ARCHIVIARE PATENTE RILASCIATA PER " + motiv + " DI "
                        stringaevidenze = stringaevidenze + cogn.Trim + " " + nom.Trim

                        commgecax.Parameters("@descrizione").Value = stringaevidenze
                        ' The activation date is the insertion date plus six days: an insertion on
                        ' the 10th of a month gives the 16th, and AddDays rolls over month and
                        ' year ends.
                        commgecax.Parameters("@dataattivazione").Value = Format(CDate(datainse).AddDays(6), "yyyy-MM-dd")
                        commgecax.ExecuteNonQuery()

                    End If
                    ' The commit happens only after every insert has succeeded. Only then is the
                    ' eleRicerca row updated.
                    OleDbTranx.Commit()
                    eleRicerca.Item("elesitorecupero", nrigoele).Value = "Richiesta salvata in archivio Ge.C.A."
                    ' elerec set to 1 marks the grid row as recovered. A failed save leaves both
                    ' cells untouched.
                    eleRicerca.Item("elerec", nrigoele).Value = 1
                Catch ex As Exception
                    ' Any failure during the inserts lands here. The exception message is kept for
                    ' the dialog shown at the end.
                    messag = "Errore durante il salvataggio della richiesta :" & vbLf & ex.Message
                    ' Rollback errors are swallowed, so the message shown is the one from the
                    ' original failure.
                    Try
                        OleDbTranx.Rollback()
                    Catch
                    End Try
                End Try
                ' The transaction is disposed after either a commit or a rollback, while the
                ' connection is still open inside the Using block.
                OleDbTranx.Dispose()
            End Using


        Catch ex1 As Exception
            ' Catches failures to open the connection or begin the transaction, as well as
            ' anything that escapes the inner handler.
            messag = "Errore Connessione Archivi :" & vbLf & ex1.Message
        End Try

        ' The shared command is disposed at the end of every call, and a fresh one is created at
        ' the start of the next call.
        commgecax.Dispose()

        ' The dialog appears only when a step failed. messag is then cleared, so the next call
        ' starts with no message.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        messag = ""
    End Sub

End Class
