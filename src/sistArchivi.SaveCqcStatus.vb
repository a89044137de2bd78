' Takes an XML reply from a web service, already placed in RT1's text, and saves what it reports
' for one enrolled person in a single database transaction. salvacqc first reads the needed pren:
' elements into local strings and maps the status description to a one-letter code. It then
' updates patenticqc and interno, and upserts rows in patentiposs, cqcestere and fotodb when the
' matching values are present. Finally it either upserts a PATENTE row in evidenze or deletes it.
' The grid row given by nrigogriglia supplies the enrollment type, the existing date and the name,
' and receives the outcome text, while errors also appear in the msgeca dialog.
Imports MySql.Data.MySqlClient

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The one command used for every statement of a save; salvacqc creates it at the start and
    ''' disposes it at the end, and clears its parameter list before each new statement.
    ''' </summary>
    Private commgecax As MySqlCommand
    Private OleDbTranx As MySqlTransaction
    ''' <summary>
    ''' Error text for the current save; a non-empty value makes the method show a dialog at the
    ''' end, after which it is reset to empty.
    ''' </summary>
    Private messag As String
    ''' <summary>
    ''' Set to True after a successful commit; nothing in this method sets it back to False.
    ''' </summary>
    Private DOMANDA As Boolean
    ''' <summary>
    ''' nrigogriglia selects the grid row that supplies enrollment data and receives the result, and
    ''' ncodiscr is the person key written into every statement. XML loading and the date
    ''' conversions before the Try block are not guarded here, so malformed XML or an unparsable
    ''' date throws to the caller with nothing written and no outcome in the grid.
    ''' </summary>
    Private Sub salvacqc(nrigogriglia As Integer, ncodiscr As Integer, sAutos As String)
        Dim mcorso As String = ""
        Dim mpropre As String = ""
        Dim mpro As String = ""
        Dim mdesctippag As String = ""
        Dim mcacqc As String = ""
        Dim mstato As String = ""
        Dim mdatains As String = ""
        Dim mdataecor As String = ""
        Dim mdataappa As String = ""
        Dim mdataappo As String = ""
        Dim mnpat As String = ""
        Dim mufcontr As String = ""
        Dim mcqitbel As String = ""
        Dim foto As String = ""
        Dim firma As String = ""
        Dim meinote As String = ""
        Dim mnpatam As String = ""
        Dim mtipcqc As String = ""
        Dim mrilSta As String = ""
        Dim mNCqcRil As String = ""
        Dim mTCqcRil As String = ""
        Dim mscaden As String = ""
        Dim msci As String = ""
        Dim mprov As String = ""
        Dim mauto As String = ""
        Dim msce As String = ""
        Dim mTipCorso As String = ""
        Dim xmlDoc As New System.Xml.XmlDocument

        'Carica l'xmlmsg impegno che arriva dal web service
        ' --------> E_Serv_IstruzioneIst
        xmlDoc.LoadXml(RT1.Text)

        ' The status description is matched against a description list chosen by the row's
        ' tipoiscrn, PC or CC, and the code list at the same index gives the stored value, cut to
        ' its first character. For example, a match at index 2 takes the first letter of item 2 of
        ' the paired code list. Any other type, or no match, leaves mstato empty, which drops the
        ' stato clause and leads to the evidence delete further down.
        If xmlDoc.GetElementsByTagName("pren:descrizioneStato").Count > 0 Then
            If eleIscritti.Rows(nrigogriglia).Cells("tipoiscrn").Value.ToString = "PC" Then
                For qi = 0 To qstatorichiesta.Items.Count - 1 Step 1
                    If qstatorichiesta.Items(qi).ToString = xmlDoc.GetElementsByTagName("pren:descrizioneStato").Item(0).InnerText Then
                        mstato = qstatorichiestacod.Items(qi).ToString.Substring(0, 1)
                        Exit For
                    End If
                Next
            End If
            If eleIscritti.Rows(nrigogriglia).Cells("tipoiscrn").Value.ToString = "CC" Then
                For qi = 0 To ccstatorichiesta.Items.Count - 1 Step 1
                    If ccstatorichiesta.Items(qi).ToString = xmlDoc.GetElementsByTagName("pren:descrizioneStato").Item(0).InnerText Then
                        mstato = ccstatorichiestacod.Items(qi).ToString.Substring(0, 1)
                        Exit For
                    End If
                Next
            End If
        End If

        If xmlDoc.GetElementsByTagName("pren:foto").Count > 0 Then foto = xmlDoc.GetElementsByTagName("pren:foto").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:firma").Count > 0 Then firma = xmlDoc.GetElementsByTagName("pren:firma").Item(0).InnerText
        ' The decorrenza date is turned into dd/MM/yyyy text; when the status is Q it also becomes
        ' the appointment date, so dataapp is written only for that status.
        If xmlDoc.GetElementsByTagName("pren:dataDecorrenzaStato").Count > 0 Then
            mdataecor = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataDecorrenzaStato").Item(0).InnerText), "dd/MM/yyyy")
            If mstato = "Q" Then
                mdataappo = mdataecor
            End If
        End If
        If xmlDoc.GetElementsByTagName("pren:dataPresentazione").Count > 0 Then
            mdataappa = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataPresentazione").Item(0).InnerText), "dd/MM/yyyy")
        End If
        If xmlDoc.GetElementsByTagName("pren:ufficioOperativo").Count > 0 Then
            mufcontr = xmlDoc.GetElementsByTagName("pren:ufficioOperativo").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:codicePagamento").Count > 0 Then
            mcacqc = xmlDoc.GetElementsByTagName("pren:codicePagamento").Item(0).InnerText
        End If

        If xmlDoc.GetElementsByTagName("pren:tipologiaPagamento").Count > 0 Then
            mdesctippag = xmlDoc.GetElementsByTagName("pren:tipologiaPagamento").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:codiceMotivo").Count > 0 Then
            meinote = xmlDoc.GetElementsByTagName("pren:codiceMotivo").Item(0).InnerText
        End If

        If xmlDoc.GetElementsByTagName("pren:codiceTipoCqc").Count > 0 Then
            mtipcqc = xmlDoc.GetElementsByTagName("pren:codiceTipoCqc").Item(0).InnerText
        End If
        ' A one-character type code is padded to two characters; the value later bound to tipocqc
        ' is trimmed again.
        If mtipcqc.Length = 1 Then
            mtipcqc = mtipcqc & " "
        End If
        If xmlDoc.GetElementsByTagName("pren:cqcItalianaPosseduta").Count > 0 Then
            mcqitbel = xmlDoc.GetElementsByTagName("pren:cqcItalianaPosseduta").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:numeroPatente").Count > 0 Then
            mnpat = xmlDoc.GetElementsByTagName("pren:numeroPatente").Item(0).InnerText
        End If

        If xmlDoc.GetElementsByTagName("pren:patenteEstera").Count > 0 Then mnpatam = xmlDoc.GetElementsByTagName("pren:patenteEstera").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:statoEsteroRilascioCqc").Count > 0 Then mrilSta = xmlDoc.GetElementsByTagName("pren:statoEsteroRilascioCqc").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:cqcEstera").Count > 0 Then mNCqcRil = xmlDoc.GetElementsByTagName("pren:cqcEstera").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:tipoCqcEstera").Count > 0 Then mTCqcRil = xmlDoc.GetElementsByTagName("pren:tipoCqcEstera").Item(0).InnerText
        ' These two deadline values stay as raw text here and are converted only when bound in the
        ' cqcestere statement, inside the transaction.
        If xmlDoc.GetElementsByTagName("pren:dataScadenzaMerci").Count > 0 Then mscaden = xmlDoc.GetElementsByTagName("pren:dataScadenzaMerci").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:dataScadenzaPersone").Count > 0 Then msci = xmlDoc.GetElementsByTagName("pren:dataScadenzaPersone").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:marcaOperativaPrecedente").Count > 0 Then
            mpropre = xmlDoc.GetElementsByTagName("pren:marcaOperativaPrecedente").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Count > 0 Then
            mpro = xmlDoc.GetElementsByTagName("pren:marcaOperativaRichiestaPatente").Item(0).InnerText
        End If
        If xmlDoc.GetElementsByTagName("pren:provinciaCorso").Count > 0 Then mprov = xmlDoc.GetElementsByTagName("pren:provinciaCorso").Item(0).InnerText
        If xmlDoc.GetElementsByTagName("pren:dataFineCorso").Count > 0 Then msce = Format(CDate(xmlDoc.GetElementsByTagName("pren:dataFineCorso").Item(0).InnerText), "dd/MM/yyyy").ToString
        If xmlDoc.GetElementsByTagName("pren:autoscuolaCorso").Count > 0 Then mauto = xmlDoc.GetElementsByTagName("pren:autoscuolaCorso").Item(0).InnerText
        ' Only the course type is trimmed; the other texts are stored as received.
        If xmlDoc.GetElementsByTagName("pren:tipoCorso").Count > 0 Then mTipCorso = xmlDoc.GetElementsByTagName("pren:tipoCorso").Item(0).InnerText.Trim
        If xmlDoc.GetElementsByTagName("pren:marcaOperativa").Count > 0 Then mcorso = xmlDoc.GetElementsByTagName("pren:marcaOperativa").Item(0).InnerText

        If IsDBNull(eleIscritti.Rows(nrigogriglia).Cells("eledata").Value) Then
            If mstato = "I" Then
                mdatains = mdataecor
            Else
                If mdataappa <> "" Then
                    mdatains = mdataappa
                Else
                    mdatains = mdataecor
                End If
            End If
        End If

        messag = ""
        commgecax = New MySqlCommand()
        Try
            ' The Using block closes the connection on every path, including after a failed
            ' statement.
            Using OleDbConnt As New MySqlConnection(strMySqlConn)
                OleDbConnt.Open()
                commgecax.Connection = OleDbConnt
                OleDbTranx = OleDbConnt.BeginTransaction()
                commgecax.Transaction = OleDbTranx
                Try
                    ' The SET list grows only for values that arrived, so fields missing from the
                    ' message keep their stored values. protocollo is always set; it receives the
                    ' marcaOperativa text, or an empty string when that element is missing.
                    Dim comms As String = "UPDATE patenticqc Set protocollo = ?"
                    If mpropre <> "" Then comms &= ", protprec =? "
                    If mpro <> "" Then comms &= ", protpat =? "
                    If mstato <> "" Then comms &= ", stato= ? "
                    ' datains and datavar both depend on the decorrenza date, so without it
                    ' datains is not written even when a presentation date exists.
                    If mdataecor <> "" Then
                        If IsDBNull(eleIscritti.Rows(nrigogriglia).Cells("eledata").Value) Then
                            comms &= ", datains = ? "
                        End If
                        comms &= ", datavar = ? "
                    End If
                    If mdataappa <> "" Then comms &= ", datapre = ? "
                    If mdataappo <> "" Then comms &= ", dataapp = ? "
                    If mufcontr <> "" Then comms &= ", mctc = ? "
                    If mTipCorso <> "" Then comms &= ", tipocorso= ?"
                    If mauto <> "" Then comms &= ", autcorso= ?"
                    If mprov <> "" Then comms &= ", provcorso= ?"
                    If msce <> "" Then comms &= ", dafincorso= ?"
                    If mcqitbel <> "" Then comms &= ", ncqccard =?"
                    If mtipcqc <> "" Then comms &= ", tipocqc = ?"
                    comms &= " WHERE iscritti_cod_ana = " & ncodiscr

                    ' Assegna il testo del comando Sql al comando
                    commgecax.Parameters.Clear()
                    ' Parameters are added in the same order and under the same conditions as the
                    ' placeholders in the SET list, so each ? lines up with its value; changing
                    ' one list without the other shifts every later value.
                    commgecax.CommandText = comms
                    commgecax.Parameters.Add("@protocollo", MySqlDbType.VarString)
                    If mpropre <> "" Then commgecax.Parameters.Add("@protprec", MySqlDbType.VarString)
                    If mpro <> "" Then commgecax.Parameters.Add("@protpat", MySqlDbType.VarString)
                    If mstato <> "" Then commgecax.Parameters.Add("@stato", MySqlDbType.VarString)
                    If mdataecor <> "" Then
                        If IsDBNull(eleIscritti.Rows(nrigogriglia).Cells("eledata").Value) Then
                            commgecax.Parameters.Add("@datains", MySqlDbType.Date)
                        End If
                        commgecax.Parameters.Add("@datavar", MySqlDbType.Date)
                    End If
                    If mdataappa <> "" Then commgecax.Parameters.Add("@datapre", MySqlDbType.Date)
                    If mdataappo <> "" Then commgecax.Parameters.Add("@dataapp", MySqlDbType.Date)
                    If mufcontr <> "" Then commgecax.Parameters.Add("@mctc", MySqlDbType.VarString)
                    If mTipCorso <> "" Then commgecax.Parameters.Add("@tipocorso", MySqlDbType.VarString)
                    If mauto <> "" Then commgecax.Parameters.Add("@autcorso", MySqlDbType.VarString)
                    If mprov <> "" Then commgecax.Parameters.Add("@provCorso", MySqlDbType.VarString)
                    If msce <> "" Then commgecax.Parameters.Add("@dafincorso", MySqlDbType.Date)
                    If mcqitbel <> "" Then commgecax.Parameters.Add("@ncqccard", MySqlDbType.VarString)
                    If mtipcqc <> "" Then commgecax.Parameters.Add("@tipocqc", MySqlDbType.VarString)

                    ' The dd/MM/yyyy strings built earlier are parsed again with CDate and bound
                    ' as yyyy-MM-dd text to the Date parameters.
                    commgecax.Parameters("@protocollo").Value = mcorso
                    If mpropre <> "" Then commgecax.Parameters("@protprec").Value = mpropre
                    If mpro <> "" Then commgecax.Parameters("@protpat").Value = mpro
                    If mstato <> "" Then commgecax.Parameters("@stato").Value = mstato

                    If mdataecor <> "" Then
                        If IsDBNull(eleIscritti.Rows(nrigogriglia).Cells("eledata").Value) Then
                            commgecax.Parameters("@datains").Value = Format(CDate(mdatains), "yyyy-MM-dd")
                        End If
                        commgecax.Parameters("@datavar").Value = Format(CDate(mdataecor), "yyyy-MM-dd")
                    End If
                    If mdataappa <> "" Then commgecax.Parameters("@datapre").Value = Format(CDate(mdataappa), "yyyy-MM-dd")
                    If mdataappo <> "" Then commgecax.Parameters("@dataapp").Value = Format(CDate(mdataappo), "yyyy-MM-dd")
                    If mufcontr <> "" Then commgecax.Parameters("@mctc").Value = mufcontr
                    If mTipCorso <> "" Then commgecax.Parameters("@tipocorso").Value = mTipCorso
                    If mauto <> "" Then commgecax.Parameters("@autcorso").Value = mauto
                    If mprov <> "" Then commgecax.Parameters("@provCorso").Value = mprov
                    If msce <> "" Then commgecax.Parameters("@dafincorso").Value = Format(CDate(msce), "yyyy-MM-dd")
                    If mcqitbel <> "" Then commgecax.Parameters("@ncqccard").Value = mcqitbel
                    If mtipcqc <> "" Then commgecax.Parameters("@tipocqc").Value = mtipcqc.Trim
                    commgecax.ExecuteNonQuery()

                    ' The licence number is upserted by person, replacing any earlier value.
                    If mnpat <> "" Then
                        comms = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (?,?)"
                        comms &= " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = comms
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatposs", MySqlDbType.VarString)
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.Parameters("@npatposs").Value = mnpat
                        commgecax.ExecuteNonQuery()
                    End If
                    ' The payment letter comes from case-sensitive substring tests run in order,
                    ' so a later match overrides an earlier one: a description containing both
                    ' BOLLET and PAGO yields P. With no match, an empty string is stored.
                    Dim mtippag As String = ""
                    If InStr(mdesctippag, "BOLLET", CompareMethod.Binary) <> 0 Then mtippag = "B"
                    If InStr(mdesctippag, "DECURT", CompareMethod.Binary) <> 0 Then mtippag = "D"
                    If InStr(mdesctippag, "NESSUN", CompareMethod.Binary) <> 0 Then mtippag = "N"
                    If InStr(mdesctippag, "PAGO", CompareMethod.Binary) <> 0 Then mtippag = "P"
                    ' interno is updated unconditionally, so a missing motive or payment code
                    ' overwrites the stored value with an empty string.
                    comms = "update interno set rich=?, tippag=?, espagam=? where iscritti_cod_ana =" & ncodiscr
                    commgecax.Parameters.Clear()
                    commgecax.Parameters.Add("@rich", MySqlDbType.VarString)
                    commgecax.Parameters.Add("@tippag", MySqlDbType.VarString)
                    commgecax.Parameters.Add("@espagam", MySqlDbType.VarString)
                    commgecax.CommandText = comms
                    commgecax.Parameters("@rich").Value = meinote
                    commgecax.Parameters("@tippag").Value = mtippag
                    commgecax.Parameters("@espagam").Value = mcacqc
                    commgecax.ExecuteNonQuery()

                    ' The foreign-document row is written when any one of its six values is
                    ' present. The upsert replaces every column, so a value missing from this
                    ' message becomes NULL instead of keeping the earlier one.
                    If mnpatam <> "" Or mNCqcRil <> "" Or mscaden <> "" Or msci <> "" Or mTCqcRil <> "" Or mrilSta <> "" Then
                        comms = "INSERT INTO cqcestere (iscritti_cod_ana, npatestera,ncqcestera, tipocqcest, scadmest, scadpest, statocqcest) VALUES (?,?,?,?,?,?,?)"
                        comms &= " ON DUPLICATE KEY UPDATE npatestera=VALUES(npatestera), ncqcestera=VALUES(ncqcestera),tipocqcest=VALUES(tipocqcest), scadmest=VALUES(scadmest), scadpest=VALUES(scadpest), statocqcest=VALUES(statocqcest)"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = comms
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@npatestera", MySqlDbType.VarString)
                        commgecax.Parameters.Add("@ncqcestera", MySqlDbType.VarString)
                        commgecax.Parameters.Add("@tipocqcest", MySqlDbType.VarString)
                        commgecax.Parameters.Add("@scadmest", MySqlDbType.Date)
                        commgecax.Parameters.Add("@scadpest", MySqlDbType.Date)
                        commgecax.Parameters.Add("@statocqcest", MySqlDbType.VarString)
                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        If mnpatam <> "" Then
                            commgecax.Parameters("@npatestera").Value = mnpatam
                        Else
                            commgecax.Parameters("@npatestera").Value = DBNull.Value
                        End If
                        If mNCqcRil <> "" Then
                            commgecax.Parameters("@ncqcestera").Value = mNCqcRil
                        Else
                            commgecax.Parameters("@ncqcestera").Value = DBNull.Value
                        End If
                        If mTCqcRil <> "" Then
                            commgecax.Parameters("@tipocqcest").Value = mTCqcRil
                        Else
                            commgecax.Parameters("@tipocqcest").Value = DBNull.Value
                        End If
                        If mscaden <> "" Then
                            commgecax.Parameters("@scadmest").Value = Format(CDate(mscaden), "yyyy-MM-dd")
                        Else
                            commgecax.Parameters("@scadmest").Value = DBNull.Value
                        End If
                        If msci <> "" Then
                            commgecax.Parameters("@scadpest").Value = Format(CDate(msci), "yyyy-MM-dd")
                        Else
                            commgecax.Parameters("@scadpest").Value = DBNull.Value
                        End If
                        If mrilSta <> "" Then
                            commgecax.Parameters("@statocqcest").Value = mrilSta
                        Else
                            commgecax.Parameters("@statocqcest").Value = DBNull.Value
                        End If
                        commgecax.ExecuteNonQuery()
                    End If
                    ' Photo and signature arrive as Base64 text; text that is not valid Base64
                    ' throws here and rolls back the whole save.
                    If firma <> "" Or foto <> "" Then
                        Dim imagefoto As Array = Nothing
                        Dim imagefirma As Array = Nothing
                        If foto <> "" Then imagefoto = Convert.FromBase64String(foto)
                        If firma <> "" Then imagefirma = Convert.FromBase64String(firma)

                        ' The statement names only the columns that arrived, so an existing photo
                        ' is kept when only a signature is sent, and vice versa. The parameter
                        ' adds below follow the same order as the column list: foto, then firma,
                        ' then the key.
                        If foto <> "" And firma <> "" Then
                            comms = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto <> "" Then comms = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            If firma <> "" Then comms = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                        End If
                        commgecax.CommandText = comms
                        commgecax.Parameters.Clear()
                        If foto <> "" Then commgecax.Parameters.Add("@foto", MySqlDbType.Blob)
                        If firma <> "" Then commgecax.Parameters.Add("@firma", MySqlDbType.Blob)
                        commgecax.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If foto <> "" Then commgecax.Parameters("@foto").Value = imagefoto
                        If firma <> "" Then commgecax.Parameters("@firma").Value = imagefirma

                        commgecax.Parameters("@iscritti_cod_ana").Value = ncodiscr
                        commgecax.ExecuteNonQuery()
                    End If

                    'inserimento evidenza
                    If mstato = "A" Or mstato = "Q" Or mstato = "I" Then

                        commgecax.Parameters.Clear()

                        comms = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                        comms &= "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                        commgecax.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgecax.Parameters.Add("@tipologia", MySqlDbType.VarString)
                        commgecax.Parameters.Add("@descrizione", MySqlDbType.VarString)
                        commgecax.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgecax.CommandText = comms
                        commgecax.Parameters("@idsorgente").Value = ncodiscr
                        commgecax.Parameters("@tipologia").Value = "PATENTE"
                        Dim mDESCR As String = ""
                        mDESCR = ("ARCHIVIARE DATI NUOVA PATENTE-CQC RILASCIATA DI " & eleIscritti.Rows(nrigogriglia).Cells("elecogn").Value.ToString.Trim & " " & eleIscritti.Rows(nrigogriglia).Cells("elenom").Value.ToString.Trim)
                        commgecax.Parameters("@descrizione").Value = mDESCR
                        ' The activation date is six days after decorrenza, so a decorrenza on the
                        ' 10th gives the 16th; without decorrenza the date is NULL.
                        commgecax.Parameters("@dataattivazione").Value = If(mdataecor <> "", CObj(Format(CDate(mdataecor).AddDays(6), "yyyy-MM-dd")), DBNull.Value)
                        commgecax.ExecuteNonQuery()

                    Else
                        'cancella evidenza
                        comms = "DELETE from evidenze where idsorgente = " & ncodiscr & " and tipologia = 'PATENTE'"
                        commgecax.Parameters.Clear()
                        commgecax.CommandText = comms
                        commgecax.ExecuteNonQuery()
                    End If

                    ' The commit runs only after every earlier statement succeeded, and only then
                    ' does the grid row report success.
                    OleDbTranx.Commit()
                    eleIscritti.Rows(nrigogriglia).Cells("eleesito").Value = "AGGIORNAMENTO EFFETTUATO CON SUCCESSO"
                    DOMANDA = True
                Catch ex As Exception
                    ' A failure in any statement rolls all of them back. A failure of the rollback
                    ' itself is ignored, so the original message is the one kept for the grid and
                    ' the dialog.
                    messag = "Errore durante il salvataggio dell'iscritto :" & vbLf & ex.Message
                    Try
                        OleDbTranx.Rollback()
                    Catch ext As Exception
                    End Try
                    eleIscritti.Rows(nrigogriglia).Cells("eleesito").Value = "SALVATAGGIO NON RIUSCITO " & ex.Message
                End Try
                OleDbTranx.Dispose()
            End Using
        Catch ex As Exception
            ' Reached when opening the connection or starting the transaction fails, among other
            ' cases; the row reports the failure.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            eleIscritti.Rows(nrigogriglia).Cells("eleesito").Value = "SALVATAGGIO NON RIUSCITO " & ex.Message
        End Try
        commgecax.Dispose()

        ' ShowDialog is modal, so the method returns only after the user closes the message;
        ' messag is then emptied for the next call.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()

        End If
        messag = ""

    End Sub

End Class
