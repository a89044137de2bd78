Imports System.Data.Common
Imports MySql.Data.MySqlClient
Imports System.Net.Http
Imports System.Text.Json.JsonException
Imports System.Text.Json
Imports System.Security.Cryptography
Imports Newtonsoft
Imports System.Xml

Partial Public Class sistArchivi

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Saves one renewal request, read as XML from RT1, into the archive under one transaction,
    ''' then marks row nrigoele of eleRicerca as saved. Every table written after iscritti is keyed
    ''' by the new iscritti id, so any failure rolls back all of them together. Errors go to the
    ''' shared messag field and are shown in a single modal dialog at the end.
    ''' </summary>
    Private Sub salvaRINNO(ByVal nrigoele As Integer)
        ' The shared stop flag ends the run before any XML is parsed or any connection is opened.
        If arresta = True Then
            ' Returning here does nothing else: messag is not reset, no command is created, no
            ' dialog appears and row nrigoele of eleRicerca keeps whatever it showed before.
            Exit Sub
        End If

        ' This is the parsed request that every later lookup reads. Nothing here writes back to
        ' it, so repeated lookups of the same tag always return the same node.
        Dim docxml2 As New XmlDocument
        ' This runs outside both Try blocks. Malformed XML in RT1 throws to the caller and never
        ' reaches the error dialog.
        docxml2.LoadXml(RT1.Text)
        ' Holds "S" when the special-registry element is present and stays empty otherwise. The
        ' iscritti insert turns the empty value into NULL.
        Dim diacri As String = ""
        ' Receives the auto-increment id of the new iscritti row. It stays 0 until that insert
        ' runs and is then the key written into iscritnew, interno, fotodb, recapitipat,
        ' patentiposs, abilitazioni, visite, presctecn, rinnovi and evidenze.
        Dim idrestituito As Integer = 0
        ' Reused for the SQL text of each statement in turn. Each block sets it just before
        ' assigning it to CommandText.
        Dim quername As String = ""
        ' Surname and name are kept untrimmed here. iscritti and the reminder text trim them,
        ' while iscritnew stores them exactly as read.
        Dim coggen As String = ""
        Dim nomgen As String = ""
        ' Holds the birth date as dd/MM/yyyy text once read, or stays empty when dataNascita is
        ' absent.
        Dim databgen As String = ""
        ' Starts as the birth province name from provinciaNascita and is replaced by its Dprovince
        ' code when one matches. It ends up in @provn.
        Dim luogorigeneric As String = ""
        ' Holds comuneNascita, which goes to @cittan without any lookup.
        Dim luogorgenericest As String = ""

        ' stats receives the code looked up in Desteri and goes to @stat. stattest keeps the
        ' foreign state name read from the XML and goes to @statoesteso.
        Dim stats As String = ""
        Dim stattest As String = ""
        ' Holds the sesso text exactly as read. It is the one person field that is never turned
        ' into NULL.
        Dim sessox As String = ""

        ' Residence fields. provr is replaced by its province code when Dprovince has a match, and
        ' toponim is cut to five characters before it is stored.
        Dim capr As String = ""
        Dim indir As String = ""
        Dim toponim As String = ""
        Dim nciv As String = ""
        Dim cittar As String = ""
        Dim provr As String = ""
        ' Tax code from codiceFiscale, stored in iscritti.codfis, or NULL when absent.
        Dim cf As String = ""

        ' Protocol number of the request. It is written only to rinnovi.marcaoperativa and stays
        ' empty when the element is missing.
        Dim protocollo As String = ""

        ' Payment reference for interno.espagam. Unlike most fields, it is stored as an empty
        ' string rather than NULL when absent.
        Dim estremopagamento As String = ""
        ' Operation date as dd/MM/yyyy text, taken from dataInserimento. It is used for
        ' interno.datiscr, rinnovi.datamarca and the reminder's activation date.
        Dim dataoperazione As String = ""
        ' Operator code from codiceOperatore, written to interno.codautos.
        Dim codoperaz As String = ""
        ' Holds localitaEsteraNascita, the foreign birth locality, which goes to @cittae.
        Dim datagenericag As String = ""
        ' Holds the request state text from StatoRichiestaRinnovo. It is replaced by the code at
        ' the same index in rstatorichiestacod when the text matches an entry.
        Dim statograduatoria As String = ""

        ' GetElementsByTagName matches the qualified name, so every lookup depends on the "pren"
        ' prefix used in the document. Only the first match of each tag is used.
        If docxml2.GetElementsByTagName("pren:protocollo").Count > 0 Then
            ' Item(0) takes the first protocollo in document order, wherever it sits in the tree.
            protocollo = docxml2.GetElementsByTagName("pren:protocollo").Item(0).InnerText
        End If


        ' Only the first cognome and nome elements are read. A second one anywhere in the tree,
        ' for example inside a nested section, is ignored.
        If docxml2.GetElementsByTagName("pren:cognome").Count > 0 Then
            coggen = docxml2.GetElementsByTagName("pren:cognome").Item(0).InnerText
        End If
        If docxml2.GetElementsByTagName("pren:nome").Count > 0 Then
            nomgen = docxml2.GetElementsByTagName("pren:nome").Item(0).InnerText
        End If


        ' Only the presence of this element counts; its text is never read. When it is absent,
        ' diacri stays empty and is stored as NULL.
        If docxml2.GetElementsByTagName("pren:tipoAnagraficaSpeciale").Count > 0 Then
            ' Any pren:tipoAnagraficaSpeciale element sets the flag, even an empty one.
            diacri = "S"
        End If

        ' Base64 text of the photo and signature. An empty value means the image is absent, and a
        ' request with neither image writes no fotodb row.
        Dim foto2 As String = ""
        Dim firme2 As String = ""

        If docxml2.GetElementsByTagName("pren:foto").Count > 0 Then
            foto2 = docxml2.GetElementsByTagName("pren:foto").Item(0).InnerText
        End If

        ' As with the photo, only the first firma element is taken.
        If docxml2.GetElementsByTagName("pren:firma").Count > 0 Then
            firme2 = docxml2.GetElementsByTagName("pren:firma").Item(0).InnerText
        End If

        ' commgecax is a form-level field that is replaced on every call and disposed at the end.
        ' Two saves must not run at the same time.
        commgecax = New MySqlCommand
        ' Cleared before the database work so that only failures from this call decide whether the
        ' dialog appears at the end.
        messag = ""
        ' This outer Try covers opening the connection and starting the transaction, which the
        ' inner Try does not reach.
        Try
            ' The Using block closes the connection on every exit, after the transaction has been
            ' disposed inside it.
            Using connection As New MySqlConnection(strMySqlConn)
                ' If this throws, no transaction exists yet, so there is nothing to roll back and
                ' the failure is reported as a connection error.
                connection.Open()
                ' The command is bound to this connection only for this call, since the command
                ' itself is replaced on every call and disposed at the end.
                commgecax.Connection = connection
                ' OleDbTranx is not declared in this method. It receives the transaction that
                ' every statement below joins, so one Commit or one Rollback covers all the
                ' tables.
                OleDbTranx = connection.BeginTransaction()
                ' Without this assignment the inserts would run outside the transaction, and a
                ' later failure could not undo them.
                commgecax.Transaction = OleDbTranx
                ' Anything thrown from here up to the commit lands in the rollback handler below,
                ' including CDate parsing, base64 decoding and grid lookups.
                Try
                    ' The placeholders are unnamed, so the parameters below are added in the same
                    ' order as the column list. Keep the two in step when adding or removing a
                    ' column.
                    quername = "INSERT INTO iscritti (cogn, nom,diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    ' Starts the parameter list empty, so its order is exactly the order of the
                    ' Add calls below: seventeen entries for seventeen placeholders.
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = quername
                    ' The names are used only to set values further down. With unnamed
                    ' placeholders, binding follows position.
                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)

                    commgecax.Parameters.Add("@diacri", MySqlDbType.VarChar)

                    ' Declared as Date but given text in yyyy-MM-dd form, so the value must
                    ' already be normalised before execution.
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)
                    commgecax.Parameters.Add("@cittan", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@cittae", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@stat", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@statoesteso", MySqlDbType.VarChar)

                    commgecax.Parameters.Add("@sess", MySqlDbType.VarChar)

                    ' sess sits between statoesteso and codfis in the column list. Its position,
                    ' not its name, decides which column it fills.
                    commgecax.Parameters.Add("@codfis", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@indi", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@cittar", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@capr", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provr", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@topo", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nciv", MySqlDbType.VarChar)

                    If docxml2.GetElementsByTagName("pren:cognome").Count > 0 Then
                        coggen = docxml2.GetElementsByTagName("pren:cognome").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:nome").Count > 0 Then
                        nomgen = docxml2.GetElementsByTagName("pren:nome").Item(0).InnerText
                    End If
                    ' CDate reads the XML text under the current culture. Text it cannot read
                    ' throws and rolls back the request.
                    If docxml2.GetElementsByTagName("pren:dataNascita").Count > 0 Then
                        ' The date is stored as dd/MM/yyyy text and parsed again later with CDate.
                        ' The round trip depends on the current culture reading dates day first.
                        ' Under a month-first culture, 03/04/1980 would come back as 4 March.
                        databgen = Format(CDate(docxml2.GetElementsByTagName("pren:dataNascita").Item(0).InnerText), "dd/MM/yyyy").ToString()
                    End If
                    If docxml2.GetElementsByTagName("pren:codiceFiscale").Count > 0 Then
                        cf = docxml2.GetElementsByTagName("pren:codiceFiscale").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:sesso").Count > 0 Then
                        sessox = docxml2.GetElementsByTagName("pren:sesso").Item(0).InnerText
                    End If
                    ' Holds the province name at this point. The Dprovince lookup further down
                    ' swaps it for a code.
                    If docxml2.GetElementsByTagName("pren:provinciaNascita").Count > 0 Then
                        luogorigeneric = docxml2.GetElementsByTagName("pren:provinciaNascita").Item(0).InnerText
                    End If
                    ' Stored in cittan as read, with no lookup or trimming.
                    If docxml2.GetElementsByTagName("pren:comuneNascita").Count > 0 Then
                        luogorgenericest = docxml2.GetElementsByTagName("pren:comuneNascita").Item(0).InnerText
                    End If

                    ' When this element is absent, datagenericag stays empty and cittae is stored
                    ' as NULL.
                    If docxml2.GetElementsByTagName("pren:localitaEsteraNascita").Count > 0 Then
                        datagenericag = docxml2.GetElementsByTagName("pren:localitaEsteraNascita").Item(0).InnerText
                    End If

                    ' Used both as the stored full name and as the key for the Desteri lookup
                    ' below.
                    If docxml2.GetElementsByTagName("pren:statoEsteroNascita").Count > 0 Then
                        stattest = docxml2.GetElementsByTagName("pren:statoEsteroNascita").Item(0).InnerText
                    End If
                    ' Maps the foreign birth state name to its code through the Desteri grid. The
                    ' first match wins. With no match, stats stays empty and @stat is stored as
                    ' NULL while the full name still goes to statoesteso.
                    For i52 = 0 To frmmenu.Desteri.RowCount - 1
                        ' The comparison is on the exact text, so a state name spelled differently
                        ' from the grid finds no code.
                        If (frmmenu.Desteri.Item("statoestero", i52).Value.ToString() = stattest) Then
                            ' The code comes from the sigla column of the same row that matched.
                            stats = frmmenu.Desteri.Item("sigla", i52).Value.ToString()
                            ' This lookup stops at the first match, unlike the province lookups,
                            ' which keep scanning the whole grid.
                            Exit For
                        End If
                    Next

                    If docxml2.GetElementsByTagName("pren:provinciaResidenza").Count > 0 Then
                        provr = docxml2.GetElementsByTagName("pren:provinciaResidenza").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:comuneResidenza").Count > 0 Then
                        cittar = docxml2.GetElementsByTagName("pren:comuneResidenza").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:toponimoResidenza").Count > 0 Then
                        toponim = docxml2.GetElementsByTagName("pren:toponimoResidenza").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:indirizzoResidenza").Count > 0 Then
                        indir = docxml2.GetElementsByTagName("pren:indirizzoResidenza").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:civicoResidenza").Count > 0 Then
                        nciv = docxml2.GetElementsByTagName("pren:civicoResidenza").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:capResidenza").Count > 0 Then
                        capr = docxml2.GetElementsByTagName("pren:capResidenza").Item(0).InnerText
                    End If

                    ' Trim applies only here. Surrounding spaces from the XML are removed for
                    ' iscritti but kept for iscritnew.
                    commgecax.Parameters("@cogn").Value = Trim(coggen)
                    commgecax.Parameters("@nom").Value = Trim(nomgen)

                    ' Most fields follow the same pattern: a non-empty value is stored as read,
                    ' and an empty one becomes DBNull, so the column is NULL rather than an empty
                    ' string.
                    If diacri <> "" Then
                        commgecax.Parameters("@diacri").Value = diacri
                    Else
                        commgecax.Parameters("@diacri").Value = DBNull.Value
                    End If

                    ' Turns the province name into its code through the Dprovince grid. The loop
                    ' does not stop at a match. A name not found in the grid is stored exactly as
                    ' received.
                    If luogorigeneric <> "" Then
                        ' Because the loop keeps going after a match, later rows are compared
                        ' against the code just assigned rather than against the original name.
                        For i63 = 0 To frmmenu.Dprovince.RowCount - 1
                            If (frmmenu.Dprovince.Item("provincia", i63).Value.ToString() = luogorigeneric) Then
                                ' The sigla of the matching row replaces the name held in
                                ' luogorigeneric.
                                luogorigeneric = frmmenu.Dprovince.Item("sigla", i63).Value.ToString()
                            End If
                        Next
                    End If

                    ' Same lookup for the residence province. provr ends up as a code when
                    ' Dprovince knows the name, and as the raw name otherwise.
                    If provr <> "" Then
                        For i64 = 0 To frmmenu.Dprovince.RowCount - 1
                            If (frmmenu.Dprovince.Item("provincia", i64).Value.ToString() = provr) Then
                                provr = frmmenu.Dprovince.Item("sigla", i64).Value.ToString()
                            End If
                        Next
                    End If

                    If databgen <> "" Then
                        ' Example: XML 1980-04-03 becomes "03/04/1980" above and, read day first,
                        ' turns back into "1980-04-03" here. That is the form passed for the Date
                        ' parameter.
                        commgecax.Parameters("@datan").Value = Format(CDate(databgen), "yyyy-MM-dd")
                    Else
                        commgecax.Parameters("@datan").Value = DBNull.Value
                    End If
                    If luogorgenericest <> "" Then
                        commgecax.Parameters("@cittan").Value = luogorgenericest
                    Else
                        commgecax.Parameters("@cittan").Value = DBNull.Value
                    End If
                    ' By now luogorigeneric holds either the province code or the unmatched name.
                    If luogorigeneric <> "" Then
                        commgecax.Parameters("@provn").Value = luogorigeneric
                    Else
                        commgecax.Parameters("@provn").Value = DBNull.Value
                    End If
                    If datagenericag <> "" Then
                        commgecax.Parameters("@cittae").Value = datagenericag
                    Else
                        commgecax.Parameters("@cittae").Value = DBNull.Value
                    End If
                    ' stats is empty when no Desteri row matched. In that case @stat is NULL, even
                    ' though statoesteso may hold a name.
                    If stats <> "" Then
                        commgecax.Parameters("@stat").Value = stats
                    Else
                        commgecax.Parameters("@stat").Value = DBNull.Value
                    End If

                    ' statoesteso keeps the full XML name even when a code was found for stat.
                    If stattest <> "" Then
                        commgecax.Parameters("@statoesteso").Value = stattest
                    Else
                        commgecax.Parameters("@statoesteso").Value = DBNull.Value
                    End If
                    ' Always set, so a missing sesso element is stored as an empty string, not
                    ' NULL.
                    commgecax.Parameters("@sess").Value = sessox

                    ' A request without codiceFiscale still creates the iscritti row, with NULL in
                    ' codfis.
                    If cf <> "" Then
                        commgecax.Parameters("@codfis").Value = cf
                    Else
                        commgecax.Parameters("@codfis").Value = DBNull.Value
                    End If

                    If indir <> "" Then
                        commgecax.Parameters("@indi").Value = indir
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

                    If toponim <> "" Then
                        ' Only the first five characters of the street type are kept: "PIAZZA" is
                        ' stored as "PIAZZ".
                        If toponim.Length > 5 Then
                            toponim = toponim.Substring(0, 5)
                        End If
                        ' Values of five characters or fewer are stored unchanged.
                        commgecax.Parameters("@topo").Value = toponim
                    Else
                        commgecax.Parameters("@topo").Value = DBNull.Value
                    End If
                    If nciv <> "" Then
                        commgecax.Parameters("@nciv").Value = nciv
                    Else
                        commgecax.Parameters("@nciv").Value = DBNull.Value
                    End If

                    ' This is the first write. If it fails, nothing else runs and the rollback
                    ' leaves the database as it was before.
                    commgecax.ExecuteNonQuery()

                    ' Must run straight after the iscritti insert and before any other insert on
                    ' this connection, because @@IDENTITY returns the id of the session's latest
                    ' auto-increment insert. Every later row is keyed by this id.
                    commgecax.CommandText = "SELECT @@IDENTITY as IDrestituito"
                    ' ExecuteScalar's result is turned into text and then into an Integer. That
                    ' number becomes the key for every following table.
                    idrestituito = CInt(commgecax.ExecuteScalar().ToString())

                    ' iscritnew receives a second copy of the person's identity, linked by the new
                    ' id.
                    quername = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?)"
                    commgecax.CommandText = quername
                    ' Clearing after setting CommandText makes no difference, because nothing is
                    ' bound until ExecuteNonQuery.
                    commgecax.Parameters.Clear()

                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datan", MySqlDbType.Date)

                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    ' These are the raw XML values, not the trimmed ones stored in iscritti.
                    commgecax.Parameters("@cogn").Value = coggen
                    commgecax.Parameters("@nom").Value = nomgen
                    ' Unlike the iscritti insert, this one has no empty check. A request without
                    ' dataNascita makes CDate("") throw, and the whole import rolls back.
                    commgecax.Parameters("@datan").Value = Format(CDate(databgen), "yyyy-MM-dd")

                    ' Writes one iscritnew row for the new id.
                    commgecax.ExecuteNonQuery()

                    ' These three values come only from the XML. Reading them cannot change the
                    ' database, even though it happens inside the transaction.
                    If docxml2.GetElementsByTagName("pren:estremoDiPagamento").Count > 0 Then
                        estremopagamento = docxml2.GetElementsByTagName("pren:estremoDiPagamento").Item(0).InnerText
                    End If

                    ' The date is parsed now. A malformed dataInserimento throws here and rolls
                    ' back the iscritti and iscritnew rows already written.
                    If docxml2.GetElementsByTagName("pren:dataInserimento").Count > 0 Then
                        dataoperazione = Format(CDate(docxml2.GetElementsByTagName("pren:dataInserimento").Item(0).InnerText), "dd/MM/yyyy").ToString()
                    End If

                    ' When codiceOperatore is absent, codoperaz stays empty and is stored as an
                    ' empty string.
                    If docxml2.GetElementsByTagName("pren:codiceOperatore").Count > 0 Then
                        codoperaz = docxml2.GetElementsByTagName("pren:codiceOperatore").Item(0).InnerText
                    End If

                    ' Five placeholders, bound below in the same order: id, operator code, type,
                    ' date, payment reference.
                    quername = "INSERT INTO interno(iscritti_cod_ana, codautos, tipoiscrn, datiscr,espagam) VALUES (?,?,?,?,?) "
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = quername
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgecax.Parameters.Add("@codautos", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                    ' Like the other Date parameters, datiscr receives yyyy-MM-dd text, not a date
                    ' value.
                    commgecax.Parameters.Add("@datiscr", MySqlDbType.Date)
                    commgecax.Parameters.Add("@espagam", MySqlDbType.VarChar)

                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    commgecax.Parameters("@codautos").Value = codoperaz
                    ' Every row imported here is stored with enrolment type "CV".
                    commgecax.Parameters("@tipoiscrn").Value = "CV"
                    ' dataInserimento is required here and again for the renewal row and the
                    ' reminder. If it is missing, CDate("") throws and nothing is saved.
                    commgecax.Parameters("@datiscr").Value = Format(CDate(dataoperazione), "yyyy-MM-dd")
                    commgecax.Parameters("@espagam").Value = estremopagamento
                    ' After this insert, the person row, the duplicate identity row and the
                    ' interno row all exist within the open transaction.
                    commgecax.ExecuteNonQuery()

                    ' Photo and signature are base64 in the XML. Invalid base64 makes
                    ' FromBase64String throw, which rolls back the whole request.
                    If firme2 <> "" Or foto2 <> "" Then
                        ' Declared as Array so they can hold the byte arrays returned by
                        ' FromBase64String. Each stays Nothing when its image is absent and is
                        ' then never bound.
                        Dim bsarray As Array = Nothing
                        Dim sigarray As Array = Nothing
                        If foto2 <> "" Then
                            ' FromBase64String yields the decoded bytes, which go into the Blob
                            ' parameter unchanged.
                            bsarray = Convert.FromBase64String(foto2)
                        End If
                        If firme2 <> "" Then
                            sigarray = Convert.FromBase64String(firme2)
                        End If
                        ' The statement is chosen by which images are present. ON DUPLICATE KEY
                        ' UPDATE overwrites only the columns being supplied, so an existing photo
                        ' survives an import that carries only a signature, and the reverse.
                        If foto2 <> "" And firme2 <> "" Then
                            ' Both images present: three placeholders, for foto, firma and the id.
                            quername = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto2 <> "" Then
                                ' Only the photo: the id takes the second placeholder.
                                quername = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            End If
                            If firme2 <> "" Then
                                ' Only the signature: firma first, then the id. At most one of
                                ' these two inner branches can apply, because the case with both
                                ' images was handled above.
                                quername = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If
                        End If
                        ' quername always holds a fotodb statement here, because this block runs
                        ' only when at least one image is present.
                        commgecax.CommandText = quername
                        commgecax.Parameters.Clear()
                        ' Parameters are added in column order: foto, then firma, then the id,
                        ' matching whichever statement was chosen above.
                        If foto2 <> "" Then
                            ' The Blob parameters carry the raw decoded bytes.
                            commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        End If
                        If firme2 <> "" Then
                            commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        End If

                        ' The id is added last in every case, matching its last position in each
                        ' of the three statements.
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If foto2 <> "" Then
                            commgecax.Parameters("@foto").Value = bsarray
                        End If
                        If firme2 <> "" Then
                            commgecax.Parameters("@firma").Value = sigarray
                        End If

                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                        ' Writes a single fotodb row for the new id.
                        commgecax.ExecuteNonQuery()
                    End If

                    ' Mailing address parts. Each stays empty unless a matching child of
                    ' datiRecapito is found.
                    Dim indiriz2 As String = ""
                    Dim civico2 As String = ""
                    Dim comune2 As String = ""
                    Dim prov2 As String = ""
                    Dim cap2 As String = ""
                    Dim topon2 As String = ""

                    ' Only the direct children of the first datiRecapito element are read. If a
                    ' child name repeats, the last one wins.
                    If docxml2.GetElementsByTagName("pren:datiRecapito").Count > 0 Then
                        ' Name is the qualified name, so only children written with the pren
                        ' prefix match. Text and whitespace nodes never match any of the six
                        ' names.
                        For i4 As Integer = 0 To docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Count - 1
                            ' All six tests compare the same child, so at most one of them matches
                            ' on each pass.
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:provincia" Then
                                prov2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:comune" Then
                                comune2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:toponimo" Then
                                topon2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:indirizzo" Then
                                indiriz2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:civico" Then
                                civico2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).Name = "pren:cap" Then
                                cap2 = docxml2.GetElementsByTagName("pren:datiRecapito").Item(0).ChildNodes.Item(i4).InnerText
                            End If
                        Next
                    End If
                    ' Same province-to-code lookup as for birth and residence, including
                    ' comparison against the code after a match.
                    If prov2 <> "" Then
                        For i91 = 0 To frmmenu.Dprovince.RowCount - 1
                            If (frmmenu.Dprovince.Item("provincia", i91).Value.ToString() = prov2) Then
                                prov2 = frmmenu.Dprovince.Item("sigla", i91).Value.ToString()
                            End If
                        Next
                    End If

                    ' The mailing address row is written only when a province is present. Fields
                    ' absent from the XML are left without an assigned value.
                    If prov2 <> "" Then
                        ' Seven placeholders, bound in the order the parameters are added below.
                        quername = "INSERT INTO recapitipat (iscritti_cod_ana, rtopo, rindi, rnciv, rlocalita, rprov, rcap) VALUES (?,?,?,?,?,?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@rtopo", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rindi", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rnciv", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rlocalita", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rprov", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@rcap", MySqlDbType.VarChar)

                        commgecax.CommandText = quername
                        ' The id is set unconditionally. Each address field is set only when it is
                        ' non-empty.
                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                        If topon2 <> "" Then
                            commgecax.Parameters("@rtopo").Value = Trim(topon2)
                        End If
                        If indiriz2 <> "" Then
                            commgecax.Parameters("@rindi").Value = Trim(indiriz2)
                        End If
                        If civico2 <> "" Then
                            commgecax.Parameters("@rnciv").Value = Trim(civico2)
                        End If
                        If comune2 <> "" Then
                            commgecax.Parameters("@rlocalita").Value = Trim(comune2)
                        End If
                        If prov2 <> "" Then
                            ' prov2 is always non-empty inside this block, so @rprov always
                            ' receives a value.
                            commgecax.Parameters("@rprov").Value = prov2.Trim()
                        End If
                        If cap2 <> "" Then
                            commgecax.Parameters("@rcap").Value = Trim(cap2)
                        End If

                        ' At most one recapitipat row is written per request.
                        commgecax.ExecuteNonQuery()

                    End If

                    Dim npatposs As String = ""
                    Dim emisspat As String = ""

                    ' Licence number text. When the element is absent, npatposs stays empty and no
                    ' patentiposs row is written.
                    If docxml2.GetElementsByTagName("pren:patente").Count > 0 Then
                        npatposs = docxml2.GetElementsByTagName("pren:patente").Item(0).InnerText
                    End If
                    If docxml2.GetElementsByTagName("pren:dataRilascio").Count > 0 Then
                        ' An empty dataRilascio is tolerated here and becomes a NULL issue date
                        ' below.
                        If docxml2.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText <> "" Then
                            ' Stored as dd/MM/yyyy and parsed again at the insert, with the same
                            ' day-first round trip as the birth date.
                            emisspat = Format(CDate(docxml2.GetElementsByTagName("pren:dataRilascio").Item(0).InnerText), "dd/MM/yyyy").ToString()
                        End If
                    End If

                    ' No licence row is written without a licence number, even if an issue date is
                    ' present.
                    If npatposs <> "" Then
                        ' Three placeholders: id, licence number, issue date.
                        quername = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat) VALUES (?,?,?)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = quername
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@emisspat", MySqlDbType.Date)

                        commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                        ' The licence number is stored as read, without trimming.
                        commgecax.Parameters("@npatposs").Value = npatposs
                        If emisspat <> "" Then
                            ' Example: dataRilascio 2015-06-10 becomes "10/06/2015" above and
                            ' "2015-06-10" here when the culture reads day first.
                            commgecax.Parameters("@emisspat").Value = Format(CDate(emisspat), "yyyy-MM-dd")
                        Else
                            commgecax.Parameters("@emisspat").Value = DBNull.Value
                        End If
                        ' At most one patentiposs row is written per request.
                        commgecax.ExecuteNonQuery()
                    End If

                    ' Categories are recorded in one of two ways: from the detailed
                    ' datiAbilitazione elements when any exist, otherwise from the plain
                    ' abilitazioniPossedute list.
                    If docxml2.GetElementsByTagName("pren:datiAbilitazione").Count > 0 Then
                        Dim tpcat As String = ""
                        Dim indicator As String = ""
                        Dim dataabilita As String = ""
                        Dim tannot1 As String = ""
                        Dim tannot2 As String = ""
                        Dim tannot3 As String = ""
                        Dim tannot4 As String = ""
                        Dim tannot5 As String = ""
                        ' The parameters are created once and only their values are replaced for
                        ' each category. The loop depends on every value being reassigned before
                        ' each execute.
                        commgecax.Parameters.Clear()
                        ' Ten parameters, added in the same order as the ten placeholders of the
                        ' abilitazioni insert below.
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipo", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@annotaz1", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@annotaz2", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@annotaz3", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@annotaz4", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@annotaz5", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@dataabilita", MySqlDbType.Date)
                        commgecax.Parameters.Add("@indicatore", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@teoriaE", MySqlDbType.VarChar)
                        ' Unlike most lookups here, every datiAbilitazione element is visited, not
                        ' only the first, so categories from all of them are inserted.
                        For Each dabil As XmlNode In docxml2.GetElementsByTagName("pren:datiAbilitazione")
                            ' Each child of the element is checked in turn, and at most one row is
                            ' written per child.
                            For i6 = 0 To dabil.ChildNodes.Count - 1
                                ' Reset for every child so that values from the previous category
                                ' never carry over into the next row.
                                tpcat = ""
                                indicator = ""
                                dataabilita = ""
                                tannot1 = ""
                                tannot2 = ""
                                tannot3 = ""
                                tannot4 = ""
                                tannot5 = ""
                                ' Only children named pren:categoria... produce a row.
                                If dabil.ChildNodes.Item(i6).Name.StartsWith("pren:categoria") Then
                                    ' The category is whatever follows the prefix:
                                    ' "pren:categoriaB" gives "B", and "pren:categoriaC1E" gives
                                    ' "C1E".
                                    tpcat = dabil.ChildNodes.Item(i6).Name.Substring(14)
                                    ' tpcat now holds the category. A child named exactly
                                    ' pren:categoria gives an empty value, and the check at the
                                    ' end then writes no row for it.
                                    For i7 = 0 To dabil.ChildNodes.Item(i6).ChildNodes.Count - 1
                                        ' Three grandchildren are recognised: the annotation list,
                                        ' the indicator and the date. Any other child is ignored.
                                        If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).Name = "pren:elencoAnnotazioni" Then
                                            If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes.Count > 0 Then
                                                ' Only the first five annotations are kept, in
                                                ' document order, and any further annotations are
                                                ' dropped. Missing ones are stored as NULL.
                                                For ia = 0 To dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes.Count - 1
                                                    ' Example: with seven annotation children, ia 0 to 4
                                                    ' fill tannot1 to tannot5, and ia 5 and 6 match no
                                                    ' branch.
                                                    If ia = 0 Then
                                                        tannot1 = dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes(ia).InnerText
                                                    End If
                                                    If ia = 1 Then
                                                        tannot2 = dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes(ia).InnerText
                                                    End If
                                                    If ia = 2 Then
                                                        tannot3 = dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes(ia).InnerText
                                                    End If
                                                    If ia = 3 Then
                                                        tannot4 = dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes(ia).InnerText
                                                    End If
                                                    If ia = 4 Then
                                                        tannot5 = dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).ChildNodes(ia).InnerText
                                                    End If
                                                Next

                                            End If

                                        Else
                                            ' The comparison is on the whole InnerText, so any
                                            ' difference in spacing or case leaves the indicator
                                            ' empty.
                                            If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).Name = "pren:indicatoreAbilitazione" Then
                                                ' Only these two texts are mapped, to "P" and "E".
                                                ' Any other value leaves the indicator as an empty
                                                ' string, which is stored as is rather than as NULL.
                                                If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).InnerText = "POSSEDUTA" Then
                                                    indicator = "P"
                                                End If
                                                If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).InnerText = "DA ELIMINARE" Then
                                                    indicator = "E"
                                                End If

                                            End If

                                            ' Stored as dd/MM/yyyy text and parsed back at the
                                            ' insert. An unreadable date throws and rolls back the
                                            ' request.
                                            If dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).Name = "pren:dataAbilitazione" Then
                                                dataabilita = Format(CDate(dabil.ChildNodes.Item(i6).ChildNodes.Item(i7).InnerText), "dd/MM/yyyy").ToString()
                                            End If
                                        End If
                                    Next

                                End If

                                ' Children that are not categories leave tpcat empty after the
                                ' reset, so they write nothing.
                                If tpcat.Trim() <> "" Then
                                    quername = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore, teoriaE) VALUES (?,?,?,?,?,?,?,?,?,?)"
                                    ' The statement text is the same on every pass. Only the
                                    ' parameter values change between executions.
                                    commgecax.CommandText = quername
                                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                    ' tpcat is the suffix after the prefix, for example "B".
                                    commgecax.Parameters("@tipo").Value = tpcat

                                    If tannot1 <> "" Then
                                        commgecax.Parameters("@annotaz1").Value = tannot1
                                    Else
                                        commgecax.Parameters("@annotaz1").Value = DBNull.Value
                                    End If
                                    If tannot2 <> "" Then
                                        commgecax.Parameters("@annotaz2").Value = tannot2
                                    Else
                                        commgecax.Parameters("@annotaz2").Value = DBNull.Value
                                    End If
                                    If tannot3 <> "" Then
                                        commgecax.Parameters("@annotaz3").Value = tannot3
                                    Else
                                        commgecax.Parameters("@annotaz3").Value = DBNull.Value
                                    End If
                                    If tannot4 <> "" Then
                                        commgecax.Parameters("@annotaz4").Value = tannot4
                                    Else
                                        commgecax.Parameters("@annotaz4").Value = DBNull.Value
                                    End If
                                    If tannot5 <> "" Then
                                        commgecax.Parameters("@annotaz5").Value = tannot5
                                    Else
                                        commgecax.Parameters("@annotaz5").Value = DBNull.Value
                                    End If
                                    If dataabilita <> "" Then
                                        commgecax.Parameters("@dataabilita").Value = Format(CDate(dataabilita), "yyyy-MM-dd")
                                    Else
                                        commgecax.Parameters("@dataabilita").Value = DBNull.Value
                                    End If

                                    ' Holds "P", "E" or an empty string.
                                    commgecax.Parameters("@indicatore").Value = indicator
                                    ' Imported categories never carry a theory value.
                                    commgecax.Parameters("@teoriaE").Value = DBNull.Value
                                    ' Writes one abilitazioni row for this category, keyed by the
                                    ' new id.
                                    commgecax.ExecuteNonQuery()
                                End If
                            Next
                        Next
                    Else
                        ' This fallback is used only when datiAbilitazione is absent. It expects a
                        ' space-separated list: "A B C1" gives three rows, all marked "P". Empty
                        ' pieces from repeated spaces are skipped.
                        If docxml2.GetElementsByTagName("pren:abilitazioniPossedute").Count > 0 Then
                            ' Drops the parameters of the previous statement, so only the three
                            ' below are bound, in placeholder order.
                            commgecax.Parameters.Clear()

                            commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgecax.Parameters.Add("@tipo", MySqlDbType.VarChar)
                            commgecax.Parameters.Add("@indicatore", MySqlDbType.VarChar)
                            ' Only the first abilitazioniPossedute element is split. Split on a
                            ' single space keeps empty pieces, and the check below skips them.
                            Dim ab1 = Split(docxml2.GetElementsByTagName("pren:abilitazioniPossedute").Item(0).InnerText, " ")
                            For i50 = 0 To ab1.Count - 1
                                ' A piece made only of whitespace is skipped as well.
                                If ab1(i50).ToString().Trim() <> "" Then
                                    quername = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore) VALUES (?,?,?)"
                                    commgecax.CommandText = quername
                                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                    ' The piece is stored as split, without the Trim used in the
                                    ' check above.
                                    commgecax.Parameters("@tipo").Value = ab1(i50).ToString()
                                    commgecax.Parameters("@indicatore").Value = "P"
                                    commgecax.ExecuteNonQuery()
                                End If
                            Next
                        End If
                    End If
                    Dim nuovascaden As String = ""
                    Dim datavisitam As String = ""
                    Dim trattamap As String = ""
                    Dim mezzspost1 As String = ""
                    Dim incdur1 As String = ""
                    Dim visocculti As String = ""
                    Dim spectinvert As String = ""
                    Dim daltoni As String = ""
                    Dim arrest1 As String = ""
                    Dim strada1 As String = ""
                    Dim scort1 As String = ""
                    Dim velocitave As String = ""
                    Dim distribsp As String = ""
                    Dim noteprescriz As String = ""

                    ' Like the other dates, nuovaDataScadenza is held as dd/MM/yyyy text. An
                    ' unreadable value throws and rolls back everything.
                    If docxml2.GetElementsByTagName("pren:nuovaDataScadenza").Count > 0 Then
                        ' A missing new expiry date is stored as NULL on the visit row.
                        nuovascaden = Format(CDate(docxml2.GetElementsByTagName("pren:nuovaDataScadenza").Item(0).InnerText), "dd/MM/yyyy")
                    End If

                    ' Raw text of the maximum speed. It is stored only on prescription rows whose
                    ' code is one of the two speed codes below.
                    If docxml2.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Count > 0 Then
                        velocitave = docxml2.GetElementsByTagName("pren:numeroKmhVelocitaMassimaPrescrizione").Item(0).InnerText
                    End If
                    ' Raw text of the travel radius. It is stored only on prescription rows with
                    ' one of the two distance codes below.
                    If docxml2.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Count > 0 Then
                        distribsp = docxml2.GetElementsByTagName("pren:numeroKmRaggioSpostamentoPrescrizione").Item(0).InnerText
                    End If
                    ' Notes go to visite.note, trimmed. They are stored only when the visit row
                    ' itself is written.
                    If docxml2.GetElementsByTagName("pren:notePrescrizioni").Count > 0 Then
                        noteprescriz = docxml2.GetElementsByTagName("pren:notePrescrizioni").Item(0).InnerText
                    End If
                    ' Without a dataVisitaMedica element the whole block is skipped. No visite and
                    ' no presctecn rows are written, whatever prescriptions the XML holds.
                    If docxml2.GetElementsByTagName("pren:dataVisitaMedica").Count > 0 Then
                        datavisitam = Format(CDate(docxml2.GetElementsByTagName("pren:dataVisitaMedica").Item(0).InnerText), "dd/MM/yyyy")
                        ' Doctor registration code for visite.codmed. It is trimmed there and
                        ' stored as NULL when absent.
                        If docxml2.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Count > 0 Then
                            trattamap = docxml2.GetElementsByTagName("pren:codiceIscrizioneAlboMedici").Item(0).InnerText
                        End If
                        ' The visit row and the prescription rows are written only when at least
                        ' one PrescrizioniTecniche element exists. A medical visit date on its own
                        ' therefore stores nothing.
                        If docxml2.GetElementsByTagName("pren:PrescrizioniTecniche").Count > 0 Then
                            ' The position of each PrescrizioniTecniche element picks its slot,
                            ' from 0 to 7. A ninth or later element is ignored. An element whose
                            ' text has no match leaves its slot empty, so no row is written for
                            ' it.
                            For i2 As Integer = 0 To docxml2.GetElementsByTagName("pren:PrescrizioniTecniche").Count - 1
                                ' Each prescription's text is searched for in PRESTEC1. The first
                                ' index whose description matches supplies the code.
                                For i51 As Integer = 0 To presteccod1.Items.Count - 1
                                    ' PRESTEC1 holds descriptions and presteccod1 holds codes at
                                    ' the same index. The loop bound comes from presteccod1, so
                                    ' both lists must stay the same length and in the same order.
                                    If (PRESTEC1.Items.Item(i51).ToString() = docxml2.GetElementsByTagName("pren:PrescrizioniTecniche").Item(i2).InnerText) Then
                                        ' Exit For leaves only the inner search. The outer loop
                                        ' then moves on to the next PrescrizioniTecniche element.
                                        If i2 = 0 Then
                                            mezzspost1 = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 1 Then
                                            incdur1 = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 2 Then
                                            visocculti = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 3 Then
                                            spectinvert = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 4 Then
                                            daltoni = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 5 Then
                                            arrest1 = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 6 Then
                                            strada1 = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                        If i2 = 7 Then
                                            scort1 = presteccod1.Items.Item(i51).ToString()
                                            Exit For
                                        End If
                                    End If
                                Next
                            Next

                            ' Inside this block datavisitam already holds a parsed date, so the
                            ' visite row is written whenever at least one prescription element
                            ' exists.
                            If datavisitam <> "" Then
                                ' Five placeholders: id, visit date, doctor code, new expiry date,
                                ' notes.
                                quername = "INSERT INTO visite (iscritti_cod_ana, datvis, codmed, newscad, note) VALUES (?,?,?,?,?)"
                                commgecax.Parameters.Clear()

                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@datvis", MySqlDbType.Date)
                                commgecax.Parameters.Add("@codmed", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@newscad", MySqlDbType.Date)
                                commgecax.Parameters.Add("@note", MySqlDbType.VarChar)
                                commgecax.CommandText = quername
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                ' Same round trip as the other dates: dataVisitaMedica became
                                ' dd/MM/yyyy above and goes back to yyyy-MM-dd here.
                                commgecax.Parameters("@datvis").Value = Format(CDate(datavisitam), "yyyy-MM-dd")
                                If trattamap <> "" Then
                                    commgecax.Parameters("@codmed").Value = Trim(trattamap)
                                Else
                                    commgecax.Parameters("@codmed").Value = DBNull.Value
                                End If
                                ' A missing nuovaDataScadenza leaves nuovascaden empty and the
                                ' column NULL.
                                If nuovascaden <> "" Then
                                    commgecax.Parameters("@newscad").Value = Format(CDate(nuovascaden), "yyyy-MM-dd")
                                Else
                                    commgecax.Parameters("@newscad").Value = DBNull.Value
                                End If

                                ' Surrounding spaces are removed from the notes before they are
                                ' stored.
                                If noteprescriz <> "" Then
                                    commgecax.Parameters("@note").Value = noteprescriz.Trim()
                                Else
                                    commgecax.Parameters("@note").Value = DBNull.Value
                                End If
                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 0 comes from the first prescription element. Each filled slot
                            ' produces its own presctecn row, so up to eight rows can be written,
                            ' in slot order.
                            If mezzspost1 <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito

                                ' The stored prescription is the code from presteccod1, not the
                                ' XML description.
                                commgecax.Parameters("@prescrizione").Value = mezzspost1

                                ' Only these exact code strings, including any trailing pipe,
                                ' receive the XML radius value. Every other code stores NULL
                                ' distance.
                                If mezzspost1 = "02|P5" Or mezzspost1 = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                ' Only these exact code strings receive the XML speed value. Every
                                ' other code stores NULL speed.
                                If mezzspost1 = "04|P5|" Or mezzspost1 = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If

                                ' Writes one presctecn row for this slot.
                                commgecax.ExecuteNonQuery()
                            End If
                            ' Slot 1 comes from the second prescription element and follows the
                            ' same distance and speed rules as slot 0.
                            If incdur1 <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito

                                commgecax.Parameters("@prescrizione").Value = incdur1

                                ' Compared exactly against the same distance codes as slot 0.
                                If incdur1 = "02|P5" Or incdur1 = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If incdur1 = "04|P5|" Or incdur1 = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If
                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 2 comes from the third element, with the same rules.
                            If visocculti <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito

                                commgecax.Parameters("@prescrizione").Value = visocculti

                                ' Same exact distance-code comparison as the earlier slots.
                                If visocculti = "02|P5" Or visocculti = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If visocculti = "04|P5|" Or visocculti = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If
                                commgecax.ExecuteNonQuery()
                            End If
                            ' Slot 3 comes from the fourth element, with the same rules.
                            If spectinvert <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@prescrizione").Value = spectinvert
                                If spectinvert = "02|P5" Or spectinvert = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If spectinvert = "04|P5|" Or spectinvert = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If
                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 4 comes from the fifth element, with the same rules.
                            If daltoni <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@prescrizione").Value = daltoni
                                If daltoni = "02|P5" Or daltoni = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If daltoni = "04|P5|" Or daltoni = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If
                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 5 comes from the sixth element, with the same rules.
                            If arrest1 <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@prescrizione").Value = arrest1
                                If arrest1 = "02|P5" Or arrest1 = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If arrest1 = "04|P5|" Or arrest1 = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If

                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 6 comes from the seventh element, with the same rules.
                            If strada1 <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@prescrizione").Value = strada1
                                If strada1 = "02|P5" Or strada1 = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If
                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If strada1 = "04|P5|" Or strada1 = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If

                                commgecax.ExecuteNonQuery()
                            End If

                            ' Slot 7 comes from the eighth element, the last one that is read.
                            If scort1 <> "" Then
                                quername = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                commgecax.Parameters.Clear()
                                commgecax.CommandText = quername
                                commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgecax.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgecax.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                                commgecax.Parameters("@prescrizione").Value = scort1
                                If scort1 = "02|P5" Or scort1 = "00|62|" Then
                                    If distribsp <> "" Then
                                        commgecax.Parameters("@distanza").Value = distribsp
                                    Else
                                        commgecax.Parameters("@distanza").Value = DBNull.Value
                                    End If
                                Else
                                    commgecax.Parameters("@distanza").Value = DBNull.Value

                                End If

                                If scort1 = "04|P5|" Or scort1 = "00|64|" Then
                                    If velocitave <> "" Then
                                        commgecax.Parameters("@velocita").Value = velocitave
                                    Else
                                        commgecax.Parameters("@velocita").Value = DBNull.Value
                                    End If

                                Else
                                    commgecax.Parameters("@velocita").Value = DBNull.Value

                                End If

                                commgecax.ExecuteNonQuery()
                            End If

                        End If
                    End If
                    ' Receives the pref value from the dAutoscuole grid, which is stored in
                    ' rinnovi.mctc.
                    Dim studioans As String = ""
                    ' Row i of dAutoscuole corresponds to item i+1 of codautos, so the combo's
                    ' first item has no row. If that first item, or nothing, is selected, the
                    ' index is negative, the lookup throws and the whole import rolls back.
                    studioans = frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString()
                    ' Only the first StatoRichiestaRinnovo element is read. Its text is mapped to
                    ' a code below.
                    If docxml2.GetElementsByTagName("pren:StatoRichiestaRinnovo").Count > 0 Then
                        statograduatoria = docxml2.GetElementsByTagName("pren:StatoRichiestaRinnovo").Item(0).InnerText
                    End If

                    ' Place of the medical visit. Both stay empty when luogoVisita is absent and
                    ' are then stored as empty strings, not NULL.
                    Dim provisiteD As String = ""
                    Dim cittavisited As String = ""

                    ' LocalName ignores the prefix, so children match whether or not they are
                    ' written with pren, unlike in the datiRecapito loop above.
                    If docxml2.GetElementsByTagName("pren:luogoVisita").Count > 0 Then
                        For j4 = 0 To docxml2.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Count - 1
                            If docxml2.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(j4).LocalName = "provincia" Then
                                provisiteD = docxml2.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(j4).InnerText
                            End If
                            If docxml2.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(j4).LocalName = "comune" Then
                                cittavisited = docxml2.GetElementsByTagName("pren:luogoVisita").Item(0).ChildNodes.Item(j4).InnerText
                            End If
                        Next
                    End If
                    If provisiteD <> "" Then
                        ' Same name-to-code lookup through Dprovince, continuing after a match.
                        For kt5 = 0 To frmmenu.Dprovince.RowCount - 1
                            If (frmmenu.Dprovince.Item("provincia", kt5).Value.ToString() = provisiteD) Then
                                provisiteD = frmmenu.Dprovince.Item("sigla", kt5).Value.ToString()
                            End If
                        Next
                    End If
                    If statograduatoria <> "" Then
                        ' The search starts at 1, so item 0 of rstatorichiesta is never matched.
                        ' rstatorichiesta and rstatorichiestacod are parallel by index. A status
                        ' with no match is stored as the raw XML text, and then neither reminder
                        ' branch below applies.
                        For io1 = 1 To rstatorichiesta.Items.Count - 1
                            If (rstatorichiesta.Items.Item(io1).ToString() = statograduatoria) Then
                                statograduatoria = rstatorichiestacod.Items.Item(io1).ToString()
                                Exit For
                            End If
                        Next
                    End If


                    ' Eight placeholders, bound in the order the parameters are added below.
                    quername = "INSERT INTO rinnovi (iscritti_cod_ana, dichiarazione, stato, marcaoperativa, datamarca, cittavisita, provisita, mctc) VALUES (?,?,?,?,?,?,?,?)"
                    commgecax.Parameters.Clear()
                    commgecax.CommandText = quername
                    commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    ' Int16 parameter that takes the constant set below.
                    commgecax.Parameters.Add("@dichiarazione", MySqlDbType.Int16)
                    commgecax.Parameters.Add("@stato", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@marcaoperativa", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@datamarca", MySqlDbType.Date)
                    commgecax.Parameters.Add("@cittavisita", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@provisita", MySqlDbType.VarChar)
                    commgecax.Parameters.Add("@mctc", MySqlDbType.VarChar)
                    commgecax.Parameters("@iscritti_cod_ana").Value = idrestituito
                    ' Every imported renewal is stored with dichiarazione set to 1.
                    commgecax.Parameters("@dichiarazione").Value = 1
                    ' Holds the mapped code, the raw XML text when no entry matched, or an empty
                    ' string when the element is absent.
                    commgecax.Parameters("@stato").Value = statograduatoria
                    ' The request protocol number is stored as marcaoperativa, and its date is the
                    ' operation date.
                    commgecax.Parameters("@marcaoperativa").Value = protocollo
                    ' dataoperazione was already parsed for the interno insert, so by this point
                    ' it is known to be readable.
                    commgecax.Parameters("@datamarca").Value = Format(CDate(dataoperazione), "yyyy-MM-dd")
                    ' The visit town is stored as read, with no lookup; the province above may
                    ' have become a code.
                    commgecax.Parameters("@cittavisita").Value = cittavisited
                    commgecax.Parameters("@provisita").Value = provisiteD
                    ' studioans is whatever the grid lookup returned. Had that lookup failed,
                    ' execution would not have reached this line.
                    commgecax.Parameters("@mctc").Value = studioans
                    ' Writes one rinnovi row per request.
                    commgecax.ExecuteNonQuery()

                    ' A reminder is added only for states PF and AT. Any other state saves the
                    ' renewal with no reminder.
                    If statograduatoria = "PF" Or statograduatoria = "AT" Then
                        ' Drops the eight rinnovi parameters, so only the four below are bound.
                        commgecax.Parameters.Clear()
                        ' evidenze links to the person through idsorgente rather than
                        ' iscritti_cod_ana.
                        quername = "INSERT INTO evidenze (idsorgente, tipologia,descrizione, dataattivazione) VALUES (?,?,?,?)"
                        commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)

                        commgecax.CommandText = quername
                        commgecax.Parameters("@idsorgente").Value = idrestituito
                        Dim messevid As String = ""
                        ' Every reminder written by this import has type RINNOVO.
                        commgecax.Parameters("@tipologia").Value = "RINNOVO"

                        ' Exactly one of these two branches applies, because the outer condition
                        ' lets through only AT and PF.
                        If statograduatoria = "AT" Then
                            messevid = "ARCHIVIARE DATI NUOVA PATENTE RILASCIATA DI "
                        End If
                        If statograduatoria = "PF" Then
                            messevid = "COMPLETARE PROCEDURA RINNOVO (SECONDA FASE) DI "
                        End If
                        ' The reminder text ends with the trimmed surname and name taken from the
                        ' XML.
                        messevid &= coggen.Trim() & " " & nomgen.Trim()
                        ' The description is the state's fixed text, then the trimmed surname, one
                        ' space and the trimmed name.
                        commgecax.Parameters("@descrizione").Value = messevid
                        If statograduatoria = "AT" Then
                            ' For AT the reminder becomes active three days after the operation
                            ' date. AddDays rolls over month ends, so the 30th of a 30-day month
                            ' becomes the 3rd of the next month. For PF it is active on the
                            ' operation date itself.
                            commgecax.Parameters("@dataattivazione").Value = Format(CDate(dataoperazione).AddDays(3), "yyyy-MM-dd")
                        End If
                        ' For PF, the reminder becomes active on the operation date itself.
                        If statograduatoria = "PF" Then
                            commgecax.Parameters("@dataattivazione").Value = Format(CDate(dataoperazione), "yyyy-MM-dd")
                        End If

                        ' At most one evidenze row is written per request.
                        commgecax.ExecuteNonQuery()

                    End If

                    ' Commit only after every insert has succeeded. Nothing written above is
                    ' visible until this point.
                    OleDbTranx.Commit()

                    ' Reached only after a successful commit, so the grid never shows "saved" for
                    ' a request that was rolled back.
                    eleRicerca.Item("elesitorecupero", nrigoele).Value = "Richiesta salvata in archivio Ge.C.A."
                    ' Setting elerec to 1 flags the row as saved. On any failure both cells keep
                    ' their previous values.
                    eleRicerca.Item("elerec", nrigoele).Value = 1

                Catch myerror As Exception
                    ' Nested so that an exception from Rollback cannot escape and replace myerror.
                    Try
                        ' A failure during rollback is swallowed so that the original error
                        ' message is the one reported.
                        OleDbTranx.Rollback()
                    Catch

                    End Try
                    ' vbLf puts the database's own message on a line of its own under the prefix.
                    messag = "Errore durante il salvataggio della richiesta :" & vbLf & myerror.Message
                End Try
                ' The transaction is disposed while the connection is still open, on both the
                ' success and the failure path.
                OleDbTranx.Dispose()
            End Using
        Catch myerror2 As Exception
            ' Reached when the connection cannot be opened, and for anything thrown outside the
            ' inner Try. The message prefix tells the two kinds of failure apart.
            messag = "Errore Connessione Archivi :" & vbLf & myerror2.Message
        End Try

        ' Runs after both success and failure. It does not run after the early return at the top
        ' or when LoadXml throws, because both leave before the command is created.
        commgecax.Dispose()

        ' On success nothing is shown here. The only visible sign is the two updated grid cells.
        If messag <> "" Then
            ' avviso receives the message text before the dialog opens.
            msgeca.avviso.Text = messag
            ' ShowDialog is modal, so the caller does not continue until the user closes the
            ' message.
            msgeca.ShowDialog()
        End If

        ' messag is shared, so it is cleared to keep the next request from showing this one's
        ' error.
        messag = ""
    End Sub


End Class
