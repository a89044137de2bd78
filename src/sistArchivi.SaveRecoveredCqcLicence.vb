' Takes the XML text held in RT1, reads values from its pren:-prefixed elements and writes them as
' a new person with one licence request into a MySQL database, all inside one transaction. The
' person is inserted first into iscritti, and the identity value read back from that insert is
' used as the link column (iscritti_cod_ana or idsorgente) in every later insert: iscritnew,
' interno, and where the data is present patentiposs, abilitazioni, cqcestere, patentiCQC, fotodb
' and evidenze. Country and province names are turned into abbreviations by looking them up in the
' frmmenu grids Desteri and Dprovince. The shared fields arresta, commgecax, OleDbTranx and messag
' carry the stop flag, the reused command, the open transaction and the error text between these
' steps. On success the eleRicerca row given by the caller is marked as saved; on failure the
' transaction is rolled back and the collected message is shown in the msgeca dialog.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack
Imports System.Xml
Imports System.Drawing.Printing
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json.Linq
Imports Newtonsoft

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' nrigoele is the index of the eleRicerca row that is updated after a successful save; it is
    ''' used only after Commit, so a wrong index makes the grid write throw after the data is
    ''' already committed.
    ''' </summary>
    Private Sub salvaPATENTECQC(nrigoele As Integer)
        ' When the shared arresta flag is set, the method returns before the XML is parsed or a
        ' connection is opened, so nothing is written and no message is shown.
        If arresta Then
            Exit Sub
        End If
        Dim xmlDoc As New XmlDocument
        ' LoadXml runs outside both Try blocks, so malformed text in RT1 raises an exception that
        ' reaches the caller, and no connection is opened for it.
        xmlDoc.LoadXml(RT1.Text)
        Dim sess As String = ""
        Dim critere As String = ""
        Dim idrestituito As Integer = 0
        Dim sele As String = ""
        Dim cognome As String = ""
        Dim nome As String = ""
        Dim diacri As String = ""
        Dim datanasc As String = ""
        Dim comune As String = ""
        Dim provnasc As String = ""
        Dim sigla As String = ""
        Dim statest As String = ""
        Dim statestsigla As String = ""
        Dim provestim As String = ""
        Dim autoscuola As String = ""
        Dim autoscuolad As String = ""
        Dim sesso As String = ""
        Dim cfiscale As String = ""
        Dim datanascita As String = ""
        Dim luogoestnascita As String = ""
        Dim nuopate As String = ""
        Dim nuocqc As String = ""
        Dim cqcest As String = ""
        Dim scadpest As String = ""
        Dim scadmest As String = ""
        Dim tipocqcest As String = ""

        Dim protocollo As String = ""
        Dim abilitazioni As String = ""
        Dim ufficio As String = ""
        Dim tipocorso As String = ""
        Dim provcorso As String = ""
        Dim expaga As String = ""
        Dim tippaga As String = ""
        Dim descstato As String = ""
        Dim codstato As String = ""
        Dim datares As String = ""
        Dim datadec As String = ""
        Dim dataeff As String = ""
        Dim dataapp As String = ""
        Dim codcodaute As String = ""
        Dim mctc As String = ""
        Dim codoperat As String = ""
        Dim logoperat As String = ""
        Dim dataultvar As String = ""
        Dim datafincorso As String = ""
        Dim codrich As String = ""
        Dim protprec As String = ""
        Dim protpat As String = ""
        Dim noteintext As String = ""
        Dim tipocqc As String = ""

        ' GetElementsByTagName matches the qualified name, so the document must use the pren
        ' prefix literally. For single-valued fields only the first matching element is read, and
        ' a missing element leaves the variable as an empty string.
        If xmlDoc.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then
            protocollo = xmlDoc.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:codiceMotivo").Count > 0 Then
            codrich = xmlDoc.GetElementsByTagName("pren:codiceMotivo").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:cognome").Count > 0 Then
            cognome = xmlDoc.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:nome").Count > 0 Then
            nome = xmlDoc.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If
        ' The mere presence of tipoAnagraficaSpeciale sets critere to "S". A pren:diacri element
        ' read later replaces it, and critere, not diacri, is what goes into the @diacri column.
        If xmlDoc.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            critere = "S"
        End If

        Dim foto As String = ""
        Dim firma As String = ""

        ' foto and firma hold base64 text here; they are decoded to bytes only when fotodb is
        ' written near the end.
        If xmlDoc.GetElementsByTagName("pren:foto").Count > 0 Then
            foto = xmlDoc.GetElementsByTagName("pren:foto").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:firma").Count > 0 Then
            firma = xmlDoc.GetElementsByTagName("pren:firma").Item(0).InnerText
        End If
        ' messag is cleared at the start so that any text found in it at the end comes only from
        ' this call's handlers.
        messag = ""

        ' commgecax is a shared command object reused for every statement below. Each statement
        ' clears its parameters and sets its own CommandText before it runs.
        commgecax = New MySqlCommand
        Try
            Using sqlConn As MySqlConnection = New MySqlConnection(strMySqlConn)
                sqlConn.Open()
                commgecax.Connection = sqlConn
                ' Every insert runs on this one transaction, so the iscritti row and all the rows
                ' linked to it are either committed together or rolled back together.
                OleDbTranx = sqlConn.BeginTransaction
                commgecax.Transaction = OleDbTranx

                Try
                    ' The values are matched to the ? markers in the order in which the parameters
                    ' are added, so the Add calls must follow the column list exactly; the names
                    ' are used only to set the values afterwards.
                    sele = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = sele
                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@diacri", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)
                    commgecax.Parameters.Add("@cittan", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@cittae", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@stat", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@statoesteso", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@sess", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@codfis", MySqlDbType.VarChar)

                    If xmlDoc.GetElementsByTagName("pren:cognome").Count > 0 Then
                        cognome = xmlDoc.GetElementsByTagName("pren:cognome").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:nome").Count > 0 Then
                        nome = xmlDoc.GetElementsByTagName("pren:nome").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:diacri").Count > 0 Then
                        critere = xmlDoc.GetElementsByTagName("pren:diacri").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:dataNascita").Count > 0 Then
                        ' The birth date is stored as dd/MM/yyyy text, and CDate parses it again
                        ' later to produce yyyy-MM-dd for the Date parameters. Both conversions go
                        ' through the current culture's date handling, and text that CDate cannot
                        ' read throws, which rolls back the transaction.
                        datanasc = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If
                    If xmlDoc.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
                        cfiscale = xmlDoc.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:sesso").Count > 0 Then
                        sesso = xmlDoc.GetElementsByTagName("pren:sesso").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
                        provnasc = xmlDoc.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
                        comune = xmlDoc.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
                        luogoestnascita = xmlDoc.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
                        statest = xmlDoc.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
                    End If
                    ' The Desteri grid maps a country name in its statoestero column to its sigla,
                    ' and the loop stops at the first match. With no match, or with no country in
                    ' the XML, statestsigla stays empty and @stat is written as NULL.
                    For i = 0 To frmmenu.Desteri.RowCount - 1
                        If frmmenu.Desteri.Item("statoestero", i).Value.ToString = statest Then
                            statestsigla = frmmenu.Desteri.Item("sigla", i).Value.ToString
                            Exit For
                        End If

                    Next

                    ' Surname and first name are trimmed for iscritti, while iscritnew below
                    ' receives them as read from the XML.
                    commgecax.Parameters("@cogn").Value = Trim(cognome)
                    commgecax.Parameters("@nom").Value = Trim(nome)
                    If critere <> "" Then
                        commgecax.Parameters("@diacri").Value = critere
                    Else
                        commgecax.Parameters("@diacri").Value = DBNull.Value
                    End If
                    If provnasc <> "" Then
                        ' When provnasc matches a provincia cell in the Dprovince grid, the name
                        ' is replaced by that row's sigla. A province with no match is stored as
                        ' the name given in the XML.
                        For i = 0 To frmmenu.Dprovince.RowCount - 1
                            If frmmenu.Dprovince.Item("provincia", i).Value.ToString = provnasc Then
                                provnasc = frmmenu.Dprovince.Item("sigla", i).Value.ToString
                            End If
                        Next
                    End If
                    If datanasc <> "" Then
                        commgecax.Parameters("@datan").Value = Format(CDate(datanasc), "yyyy-MM-dd")
                    Else
                        commgecax.Parameters("@datan").Value = DBNull.Value
                    End If
                    If comune <> "" Then
                        commgecax.Parameters("@cittan").Value = comune
                    Else
                        commgecax.Parameters("@cittan").Value = DBNull.Value
                    End If
                    If provnasc <> "" Then
                        commgecax.Parameters("@provn").Value = provnasc
                    Else
                        commgecax.Parameters("@provn").Value = DBNull.Value
                    End If
                    If luogoestnascita <> "" Then
                        commgecax.Parameters("@cittae").Value = luogoestnascita
                    Else
                        commgecax.Parameters("@cittae").Value = DBNull.Value
                    End If
                    If statestsigla <> "" Then
                        commgecax.Parameters("@stat").Value = statestsigla
                    Else
                        commgecax.Parameters("@stat").Value = DBNull.Value
                    End If
                    If statest <> "" Then
                        commgecax.Parameters("@statoesteso").Value = statest
                    Else
                        commgecax.Parameters("@statoesteso").Value = DBNull.Value
                    End If
                    ' @sess always receives the sesso string, so a missing sesso element is stored
                    ' as an empty string and not as NULL.
                    commgecax.Parameters("@sess").Value = sesso
                    If cfiscale <> "" Then
                        commgecax.Parameters("@codfis").Value = cfiscale
                    Else
                        commgecax.Parameters("@codfis").Value = DBNull.Value
                    End If
                    commgecax.ExecuteNonQuery()

                    ' The identity value is read on the same connection and transaction as the
                    ' insert above. CInt throws if the result is not numeric, and the Catch then
                    ' rolls everything back.
                    commgecax.CommandText = "SELECT @@IDENTITY as IDrestituito"
                    idrestituito = CInt(commgecax.ExecuteScalar.ToString)
                    ' This is a second row for the same person. A missing birth date is stored as
                    ' NULL, as in the first insert.
                    sele = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?)"
                    commgecax.CommandText = sele
                    commgecax.Parameters.Clear()
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)

                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    commgecax.Parameters("@cogn").Value = cognome
                    commgecax.Parameters("@nom").Value = nome
                    If datanasc <> "" Then commgecax.Parameters("@datan").Value = Format(CDate(datanasc), "yyyy-MM-dd") Else commgecax.Parameters("@datan").Value = DBNull.Value
                    commgecax.ExecuteNonQuery()


                    ' The remaining elements describe the request itself: operator, office,
                    ' payment details, state codes and dates, and the previous and linked request
                    ' marks.
                    If xmlDoc.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
                        codoperat = xmlDoc.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
                        ufficio = xmlDoc.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
                        expaga = xmlDoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
                        tippaga = xmlDoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
                        codoperat = xmlDoc.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:descrizioneStato").Count > 0 Then
                        descstato = xmlDoc.GetElementsByTagName("pren:descrizioneStato").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:dataPresentazione").Count > 0 Then
                        ' Like the birth date, these dates are kept as dd/MM/yyyy text and are
                        ' parsed again when they are bound to Date parameters.
                        datares = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If
                    If xmlDoc.GetElementsByTagName("pren:dataDecorrenzaStato").Count > 0 Then
                        datadec = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataDecorrenzaStato").Item(0).InnerText), "dd/MM/yyyy").ToString
                    End If
                    If xmlDoc.GetElementsByTagName("pren:codiceStato").Count > 0 Then
                        codstato = xmlDoc.GetElementsByTagName("pren:codiceStato").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:codiceTipoCqc").Count > 0 Then
                        tipocqc = xmlDoc.GetElementsByTagName("pren:codiceTipoCqc").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:marcaOperativaPrecedente").Count > 0 Then
                        protprec = xmlDoc.GetElementsByTagName("pren:marcaOperativaPrecedente").Item(0).InnerText
                    End If
                    If xmlDoc.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Count > 0 Then
                        protpat = xmlDoc.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Item(0).InnerText
                    End If

                    ' For state code "I" the effective date is the state-decorrenza date; for any
                    ' other code it is the presentation date. If the chosen date is empty, the
                    ' line below falls back to datadec, so for code "R" with no dataPresentazione
                    ' element dataeff becomes datadec.
                    If codstato = "I" Then
                        dataeff = datadec
                    Else
                        dataeff = datares
                    End If
                    If dataeff = "" Then dataeff = datadec

                    ' InStr returns a position, and any non-zero position counts as True. The
                    ' checks run in order and a later match overwrites an earlier one, so a value
                    ' that contains both "BOLLETT" and "PAGO" ends as "P"; a value that matches
                    ' none leaves tpg empty.
                    Dim tpg As String = ""
                    If InStr(expaga, "DECURTA") Then tpg = "D"
                    If InStr(expaga, "NESSUN") Then tpg = "N"
                    If InStr(expaga, "BOLLETT") Then tpg = "B"
                    If InStr(expaga, "PAGO") Then tpg = "P"

                    ' The interno row records the request type as the constant "PC", together with
                    ' the operator code, reason code, effective date and payment fields.
                    sele = "INSERT INTO interno(iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, tippag, espagam) VALUES (?,?,?,?,?,?,?) "

                    commgecax.Parameters.Clear()
                    commgecax.CommandText = sele
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@codautos", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@rich", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datiscr", MySqlDbType.Date)
                    commgecax.Parameters.Add("@tippag", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@espagam", MySqlDbType.VarChar)

                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    commgecax.Parameters("@codautos").Value = codoperat
                    commgecax.Parameters("@tipoiscrn").Value = "PC"
                    commgecax.Parameters("@rich").Value = codrich
                    ' @datiscr is assigned only when dataeff has text.
                    If dataeff <> "" Then commgecax.Parameters("@datiscr").Value = Format(CDate(dataeff), "yyyy-MM-dd")
                    commgecax.Parameters("@tippag").Value = tpg
                    commgecax.Parameters("@espagam").Value = tippaga
                    commgecax.ExecuteNonQuery()

                    Dim npatente As String = ""
                    ' The held licence number is optional; the patentiposs row is written only
                    ' when the element is present and not empty.
                    If xmlDoc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then npatente = xmlDoc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText

                    If npatente <> "" Then
                        sele = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (?,?)"

                        commgecax.Parameters.Clear()
                        commgecax.CommandText = sele
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarChar)

                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                        commgecax.Parameters("@npatposs").Value = npatente
                        commgecax.ExecuteNonQuery()
                    End If

                    Dim abilit As String = ""
                    ' Each AbilitazioniPatente element becomes its own abilitazioni row with
                    ' indicatore "P". Elements with empty text are skipped, and the same category
                    ' appearing twice gives two rows.
                    If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Count > 0 Then
                        For ind = 0 To xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Count - 1
                            abilit = ""
                            abilit = xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(ind).InnerText
                            If abilit <> "" Then
                                sele = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore) VALUES (?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@tipo", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@indicatore", MySqlDbType.VarChar)

                                commgecax.CommandText = sele
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@tipo").Value = abilit
                                commgecax.Parameters("@indicatore").Value = "P"
                                commgecax.ExecuteNonQuery()
                            End If
                        Next
                    End If

                    Dim ncqcest As String = ""
                    Dim ncqcest2 As String = ""
                    Dim npatest As String = ""
                    Dim statocqcest As String = ""
                    Dim dscpest As String = ""
                    Dim dscmest As String = ""

                    ' These six optional elements describe a foreign licence and a foreign CQC;
                    ' the two expiry dates are normalised to dd/MM/yyyy like the other dates.
                    If xmlDoc.GetElementsByTagName("pren:statoEsteroRilascioCqc").Count > 0 Then statocqcest = xmlDoc.GetElementsByTagName("pren:statoEsteroRilascioCqc").Item(0).InnerText
                    If xmlDoc.GetElementsByTagName("pren:cqcEstera").Count > 0 Then ncqcest2 = xmlDoc.GetElementsByTagName("pren:cqcEstera").Item(0).InnerText
                    If xmlDoc.GetElementsByTagName("pren:tipoCqcEstera").Count > 0 Then tipocqcest = xmlDoc.GetElementsByTagName("pren:tipoCqcEstera").Item(0).InnerText
                    If xmlDoc.GetElementsByTagName("pren:dataScadenzaMerci").Count > 0 Then dscmest = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataScadenzaMerci").Item(0).InnerText), "dd/MM/yyyy").ToString
                    If xmlDoc.GetElementsByTagName("pren:dataScadenzaPersone").Count > 0 Then dscpest = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataScadenzaPersone").Item(0).InnerText), "dd/MM/yyyy").ToString
                    If xmlDoc.GetElementsByTagName("pren:patenteEstera").Count > 0 Then npatest = xmlDoc.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText

                    ' The cqcestere row is written only if at least one of the six foreign fields
                    ' has text. Fields without text are stored as NULL, and if the insert hits an
                    ' existing unique key the existing row's columns are overwritten instead.
                    If npatest <> "" Or ncqcest2 <> "" Or dscmest <> "" Or dscpest <> "" Or tipocqcest <> "" Or statocqcest <> "" Then
                        sele = "INSERT INTO cqcestere (iscritti_cod_ana, npatestera,ncqcestera, tipocqcest, scadmest, scadpest, statocqcest) VALUES (?,?,?,?,?,?,?)"
                        sele += " ON DUPLICATE KEY UPDATE npatestera=VALUES(npatestera), ncqcestera=VALUES(ncqcestera),tipocqcest=VALUES(tipocqcest), scadmest=VALUES(scadmest), scadpest=VALUES(scadpest), statocqcest=VALUES(statocqcest)"

                        commgecax.Parameters.Clear()
                        commgecax.CommandText = sele
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatestera", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@ncqcestera", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@tipocqcest", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@scadmest", MySqlDbType.Date)
                        commgecax.Parameters.Add("@scadpest", MySqlDbType.Date)
                        commgecax.Parameters.Add("@statocqcest", MySqlDbType.VarChar)

                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito

                        If npatest <> "" Then
                            commgecax.Parameters("@npatestera").Value = npatest
                        Else
                            commgecax.Parameters("@npatestera").Value = DBNull.Value
                        End If

                        If ncqcest2 <> "" Then
                            commgecax.Parameters("@ncqcestera").Value = ncqcest2
                        Else
                            commgecax.Parameters("@ncqcestera").Value = DBNull.Value
                        End If

                        If tipocqcest <> "" Then
                            commgecax.Parameters("@tipocqcest").Value = tipocqcest
                        Else
                            commgecax.Parameters("@tipocqcest").Value = DBNull.Value
                        End If

                        If dscmest <> "" Then
                            commgecax.Parameters("@scadmest").Value = Format(CDate(dscmest), "yyyy-MM-dd")
                        Else
                            commgecax.Parameters("@scadmest").Value = DBNull.Value
                        End If
                        If dscpest <> "" Then
                            commgecax.Parameters("@scadpest").Value = Format(CDate(dscpest), "yyyy-MM-dd")
                        Else
                            commgecax.Parameters("@scadpest").Value = DBNull.Value
                        End If
                        If statocqcest <> "" Then
                            commgecax.Parameters("@statocqcest").Value = statocqcest
                        Else
                            commgecax.Parameters("@statocqcest").Value = DBNull.Value
                        End If

                        commgecax.ExecuteNonQuery()
                    End If

                    ' The approval date is filled only when descrizioneStato is exactly
                    ' "RILASCIATA"; any other state leaves dataapp empty, so it is written as NULL
                    ' below.
                    If descstato = "RILASCIATA" Then
                        dataapp = datadec
                    End If

                    Dim tpetipo As String = ""
                    Dim tpetipon As String = ""

                    Dim provaautorig As String = ""
                    Dim provdilas As String = ""
                    Dim datafinecorso As String = ""
                    Dim nrilascio As String = ""

                    ' Course province, course end date, course school and course type are read
                    ' here for patentiCQC; only tipoCorso is trimmed.
                    If xmlDoc.GetElementsByTagName("pren:provinciaCorso").Count > 0 Then provdilas = xmlDoc.GetElementsByTagName("pren:provinciaCorso").Item(0).InnerText
                    If xmlDoc.GetElementsByTagName("pren:dataFineCorso").Count > 0 Then datafinecorso = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataFineCorso").Item(0).InnerText), "dd/MM/yyyy").ToString
                    If xmlDoc.GetElementsByTagName("pren:autoscuolaCorso").Count > 0 Then provaautorig = xmlDoc.GetElementsByTagName("pren:autoscuolaCorso").Item(0).InnerText
                    If xmlDoc.GetElementsByTagName("pren:tipoCorso").Count > 0 Then tipocorso = xmlDoc.GetElementsByTagName("pren:tipoCorso").Item(0).InnerText.Trim

                    Dim c1 As Boolean = False
                    Dim c1e As Boolean = False
                    Dim c As Boolean = False
                    Dim ce As Boolean = False
                    Dim d1 As Boolean = False
                    Dim d1e As Boolean = False
                    Dim d As Boolean = False
                    Dim de As Boolean = False
                    ' The eight flags record which categories appear among the AbilitazioniPatente
                    ' elements. Only "C" and "D" are compared after Trim; the others must match
                    ' exactly, so " C " sets c while " CE " does not set ce.
                    If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Count > 0 Then
                        For idx = 0 To xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Count - 1
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "C1" Then c1 = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "C1E" Then c1e = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText.Trim = "C" Then c = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "CE" Then ce = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "D1" Then d1 = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "D1E" Then d1e = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText.Trim = "D" Then d = True
                            If xmlDoc.GetElementsByTagName("pren:AbilitazioniPatente").Item(idx).InnerText = "DE" Then de = True
                        Next
                    End If

                    ' The number of an Italian CQC already held goes into the ncqccard column, or
                    ' NULL when the element is absent.
                    Dim ncqc As String = ""
                    If xmlDoc.GetElementsByTagName("pren:cqcItalianaPosseduta").Count > 0 Then
                        ncqc = xmlDoc.GetElementsByTagName("pren:cqcItalianaPosseduta").Item(0).InnerText
                    End If

                    ' The three pieces of text build one statement with 24 columns and 24 markers;
                    ' the parameters below are added in the same column order.
                    sele = "INSERT INTO patentiCQC (iscritti_cod_ana,protprec, protpat, provcorso, autcorso, tipocorso,tipocqc,ncqccard,"
                    sele += "c1, c1e, d1, d1e, c, ce, d, de, datains, datapre, datavar, dataapp, stato, protocollo, dafincorso,"
                    sele += "mctc) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = sele
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@protprec", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@protpat", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provcorso", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@autcorso", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@tipocorso", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@c1", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@c1e", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@d1", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@d1e", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@c", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@ce", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@d", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@de", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@datains", MySqlDbType.Date)
                    commgecax.Parameters.Add("@datapre", MySqlDbType.Date)
                    commgecax.Parameters.Add("@datavar", MySqlDbType.Date)
                    commgecax.Parameters.Add("@dataapp", MySqlDbType.Date)
                    commgecax.Parameters.Add("@stato", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@dafincorso", MySqlDbType.Date)
                    commgecax.Parameters.Add("@mctc", MySqlDbType.VarChar)

                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    If protprec <> "" Then commgecax.Parameters("@protprec").Value = protprec Else commgecax.Parameters("@protprec").Value = DBNull.Value
                    If protpat <> "" Then commgecax.Parameters("@protpat").Value = protpat Else commgecax.Parameters("@protpat").Value = DBNull.Value
                    If provdilas <> "" Then commgecax.Parameters("@provcorso").Value = provdilas Else commgecax.Parameters("@provcorso").Value = DBNull.Value
                    If provaautorig <> "" Then commgecax.Parameters("@autcorso").Value = provaautorig Else commgecax.Parameters("@autcorso").Value = DBNull.Value
                    If tipocorso = "" Then
                        commgecax.Parameters("@tipocorso").Value = DBNull.Value
                    Else
                        commgecax.Parameters("@tipocorso").Value = tipocorso
                    End If

                    If tipocqc = "" Then
                        commgecax.Parameters("@tipocqc").Value = DBNull.Value
                    Else
                        commgecax.Parameters("@tipocqc").Value = tipocqc
                    End If

                    If ncqc = "" Then
                        commgecax.Parameters("@ncqccard").Value = DBNull.Value
                    Else
                        commgecax.Parameters("@ncqccard").Value = ncqc
                    End If


                    ' The Boolean flags are bound to Int16 parameters, so each category column
                    ' receives a numeric true or false value.
                    If c1 = True Then commgecax.Parameters("@c1").Value = True Else commgecax.Parameters("@c1").Value = False
                    If c1e = True Then commgecax.Parameters("@c1e").Value = True Else commgecax.Parameters("@c1e").Value = False
                    If d1 = True Then commgecax.Parameters("@d1").Value = True Else commgecax.Parameters("@d1").Value = False
                    If d1e = True Then commgecax.Parameters("@d1e").Value = True Else commgecax.Parameters("@d1e").Value = False
                    If c = True Then commgecax.Parameters("@c").Value = True Else commgecax.Parameters("@c").Value = False
                    If ce = True Then commgecax.Parameters("@cE").Value = True Else commgecax.Parameters("@ce").Value = False
                    If d = True Then commgecax.Parameters("@d").Value = True Else commgecax.Parameters("@d").Value = False
                    If de = True Then commgecax.Parameters("@de").Value = True Else commgecax.Parameters("@de").Value = False


                    ' datains uses the same effective date as interno, datapre the presentation
                    ' date, datavar the decorrenza date and dataapp the approval date. An empty
                    ' value in any of them becomes NULL.
                    If dataeff <> "" Then commgecax.Parameters("@datains").Value = Format(CDate(dataeff), "yyyy-MM-dd") Else commgecax.Parameters("@datains").Value = DBNull.Value
                    If datares <> "" Then commgecax.Parameters("@datapre").Value = Format(CDate(datares), "yyyy-MM-dd") Else commgecax.Parameters("@datapre").Value = DBNull.Value
                    If datadec <> "" Then commgecax.Parameters("@datavar").Value = Format(CDate(datadec), "yyyy-MM-dd") Else commgecax.Parameters("@datavar").Value = DBNull.Value
                    If dataapp <> "" Then commgecax.Parameters("@dataapp").Value = Format(CDate(dataapp), "yyyy-MM-dd") Else commgecax.Parameters("@dataapp").Value = DBNull.Value
                    ' @stato always receives codstato, so a missing codiceStato element is stored
                    ' as an empty string.
                    commgecax.Parameters("@stato").Value = codstato
                    If protocollo <> "" Then commgecax.Parameters("@protocollo").Value = protocollo Else commgecax.Parameters("@protocollo").Value = DBNull.Value
                    If datafinecorso <> "" Then commgecax.Parameters("@dafincorso").Value = Format(CDate(datafinecorso), "yyyy-MM-dd") Else commgecax.Parameters("@dafincorso").Value = DBNull.Value
                    ' The ufficioOperativo value is stored in the mctc column, or NULL when it is
                    ' empty.
                    If ufficio <> "" Then commgecax.Parameters("@mctc").Value = ufficio Else commgecax.Parameters("@mctc").Value = DBNull.Value
                    commgecax.ExecuteNonQuery()


                    ' The photo and signature are written only if at least one of them was
                    ' present. Convert.FromBase64String throws on text that is not valid base64,
                    ' and the Catch then rolls back every earlier insert.
                    If firma <> "" Or foto <> "" Then
                        Dim fotovals As Array = Nothing
                        Dim firmavals As Array = Nothing

                        If foto <> "" Then
                            fotovals = Convert.FromBase64String(foto)
                        End If

                        If firma <> "" Then
                            firmavals = Convert.FromBase64String(firma)
                        End If

                        ' The SQL is chosen by which images exist, so a missing image never
                        ' overwrites an existing one. For example, with only a signature the
                        ' update clause touches firma alone and leaves any stored foto as it is.
                        If foto <> "" And firma <> "" Then
                            sele = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto <> "" Then
                                sele = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            End If

                            If firma <> "" Then
                                sele = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If
                        End If

                        commgecax.CommandText = sele
                        commgecax.Parameters.Clear()

                        ' Parameters are added as foto, then firma, then the key, the same order
                        ' as the columns in whichever statement was chosen above.
                        If foto <> "" Then
                            commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        End If

                        If firma <> "" Then
                            commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        End If

                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)

                        If foto <> "" Then
                            commgecax.Parameters("@foto").Value = fotovals
                        End If

                        If firma <> "" Then
                            commgecax.Parameters("@firma").Value = firmavals
                        End If

                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                        commgecax.ExecuteNonQuery()
                    End If

                    ' A reminder row is written only when the reason code is none of Z, N, P or U
                    ' and the state code is A, Q or I. For example, reason "R" with state "Q"
                    ' writes one, while reason "N" never does.
                    If codrich <> "Z" And codrich <> "N" And codrich <> "P" And codrich <> "U" Then
                        If codstato = "A" Or codstato = "Q" Or codstato = "I" Then

                            commgecax.Parameters.Clear()
                            sele = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                            sele += "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                            commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                            commgecax.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                            commgecax.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                            commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)

                            commgecax.CommandText = sele
                            commgecax.Parameters("@idsorgente").Value = idrestituito
                            commgecax.Parameters("@tipologia").Value = "PATENTE"

                            ' The description joins the fixed text with the surname and first name
                            ' as read from the XML, untrimmed.
                            Dim testoossu As String = ""
                            testoossu = "ARCHIVIARE DATI NUOVA PATENTE CQC RILASCIATA DI "
                            testoossu &= cognome & " " & nome
                            commgecax.Parameters("@descrizione").Value = testoossu
                            ' The reminder becomes active 15 days after the effective date, so a
                            ' request effective on the 1st is due on the 16th. An empty effective
                            ' date is stored as NULL, as in the other inserts.
                            commgecax.Parameters("@dataattivazione").Value = If(dataeff <> "", CObj(Format(CDate(dataeff).AddDays(15), "yyyy-MM-dd")), DBNull.Value)
                            commgecax.ExecuteNonQuery()
                        End If
                    End If
                    ' Commit is the last database step, so every insert above, conditional or not,
                    ' becomes permanent only together with the rest.
                    OleDbTranx.Commit()

                    ' These writes to the grid row come after Commit.
                    eleRicerca.Item("elesitorecupero", nrigoele).Value = "Richiesta salvata in archivio Ge.C.A."
                    ' The grid row is marked only when every step before it succeeded, because any
                    ' exception jumps straight to the Catch. elesitorecupero gets the result text
                    ' and elerec is set to 1.
                    eleRicerca.Item("elerec", nrigoele).Value = 1
                Catch ex As Exception
                    ' The rollback has its own Try so that a failure while rolling back cannot
                    ' replace the original error, whose text is kept in messag.
                    Try
                        OleDbTranx.Rollback()
                    Catch ex2 As Exception
                    End Try
                    messag = "Errore durante il salvataggio della richiesta :" & vbLf & ex.Message
                End Try
                ' The transaction is disposed after either Commit or Rollback, before the Using
                ' block closes the connection.
                OleDbTranx.Dispose()
            End Using
        Catch myerror As Exception
            ' This handler catches errors raised while opening the connection or beginning the
            ' transaction, and anything else that escapes the inner block. Its message replaces
            ' any text already in messag.
            messag = "Errore Connessione Archivi :" & vbLf & myerror.Message
        End Try

        ' commgecax is created anew on every call, so it is disposed here on every path that got
        ' past the arresta check and the XML load.
        commgecax.Dispose()

        ' Any error text from either handler is shown in the modal msgeca dialog through its
        ' avviso control; on success messag is still empty and no dialog appears.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If

        ' messag is cleared again so the shared field holds no leftover text for the next
        ' operation that uses it.
        messag = ""
    End Sub

End Class
