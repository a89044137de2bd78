' Saves the candidate shown on this exam-enrolment form to the MySQL database when the confirm
' button is clicked. First it checks permission, validation, the registry number, the email and
' the price variation. Then one transaction writes the person row and a chain of dependent tables,
' all keyed by the person's id. Form-level ids loaded before the save (nIddocum, nIdnota,
' nIdPatenti, nIdvisita, oldcodprot, matridpt, tuttelepat) decide whether an emptied section
' deletes its existing row. The shared command commgeca and the error text messag carry state
' across the whole method. On success the saved id goes into codicecandidatoricerca and the form
' is disposed; on failure the error text is shown in msgeca.
Imports Ionic.Zip
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports System.IO.Ports
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports HtmlAgilityPack
Imports System.Web
Imports System.Drawing.Imaging
Imports System.Drawing
Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the whole save in a fixed order: summary status code, permission check, validation,
    ''' then the transactional writes. Each exit before the transaction leaves the database
    ''' untouched. Any exception inside the transaction rolls back every statement already run by
    ''' this click.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click

        ' Stays empty when patapp has no text, and in that case the interno row gets NULL for
        ' patapp.
        Dim statosintesi As String = ""

        If patapp.Text.Trim <> "" Then
            ' Internal and private enrolments keep the code as typed plus "I". For example, "B"
            ' becomes "BI".
            If TIPOISCR.SelectedItem = "INTERNO".ToUpper Or TIPOISCR.SelectedItem = "PRIVATISTA".ToUpper Then
                statosintesi = patapp.Text & "I"
            Else
                ' The normalized code is written back into the patapp box, so the form shows it
                ' too. For example, "EC" with any other enrolment type becomes "C", and the stored
                ' status is "CR".
                If patapp.Text = "C1" Or patapp.Text = "EC" Or patapp.Text = "C" Then
                    patapp.Text = "C"
                End If

                If patapp.Text = "D1" Or patapp.Text = "ED" Or patapp.Text = "D" Then
                    patapp.Text = "D"
                End If


                ' Every enrolment type other than INTERNO and PRIVATISTA gets the "R" suffix. For
                ' example, "D1" becomes "D" and is stored as "DR".
                statosintesi = patapp.Text & "R"
            End If
        End If

        ' Level 1 accounts are refused here, before any validation or database work. The status
        ' code above has already been computed by this point.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Filled with the activity-log text just before the logope insert at the end of the
        ' transaction.
        Dim sms As String = ""
        Dim idsogtro As Integer
        ' Nothing is saved when controlli returns False. This method shows no message of its own
        ' in that case.
        If controlli() Then
            idsogtro = 0
            ' Cleared so that, after the transaction, any non-empty text means failure and keeps
            ' the form open.
            messag = ""
            ' The text "0" marks a candidate not yet in the database, so idsogtro stays 0 and a
            ' new person row is created.
            If codicecandidato.Text <> "0" Then idsogtro = CInt(codicecandidato.Text)
            ' The registry check runs only when the number is positive and the date mask is
            ' filled. "  /  /    " is the text of an empty date box throughout this method. Val
            ' turns non-numeric text into 0, which skips the check.
            If Val(nreg.Text) > 0 And datreg.MyDate.Text <> "  /  /    " Then
                ' checkregistro receives the candidate id, the year taken from the registry date
                ' and the registry number. A False result stops the save before any write.
                If Not checkregistro("ESAME", CInt(codicecandidato.Text), Me, CStr(Year(CDate(datreg.MyDate.Text))), (CInt(nreg.Text))) Then
                    Exit Sub
                End If
            End If


            ' An empty email is allowed. Only filled addresses must pass ValidaEmail.
            If INDIEMAIL.Text.Trim <> "" Then
                If Not ValidaEmail(INDIEMAIL.Text.Trim) Then
                    MsgBox("L'indirizzo email digitato non è valido.")
                    INDIEMAIL.Focus()
                    Exit Sub
                End If
            End If

            If cost11.Text.Trim <> "" Then
                ' VB converts the text to a number for this comparison. A positive amount with no
                ' reason switches to the tab holding the reason box and focuses it.
                If cost11.Text > 0 And moti11.Text.Trim = "" Then
                    MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                    schede.SelectedTab = TabPage3
                    moti11.Focus()
                    Exit Sub
                End If
            End If

            Dim Query1 As String = ""
            ' commgeca is a class-level command shared by every statement below and disposed after
            ' the transaction ends.
            commgeca = New MySqlCommand
            Try
                Using connection As New MySqlConnection(strMySqlConn)
                    connection.Open()
                    commgeca.Connection = connection
                    ' From here on, one command object runs every statement. Each block resets its
                    ' CommandText and Parameters before executing.
                    commgeca = connection.CreateCommand
                    Dim MyTrans As MySqlTransaction

                    ' Every write below belongs to this one transaction, which is committed only
                    ' after the final log insert.
                    MyTrans = connection.BeginTransaction()
                    commgeca.Transaction = MyTrans
                    Try
                        ' An Integer used as a condition is True for any non-zero value, so this
                        ' branch means the candidate already exists.
                        If idsogtro Then
                            ' For an existing candidate the key is sent explicitly, and ON
                            ' DUPLICATE KEY UPDATE overwrites the stored fields with the form
                            ' values.
                            Query1 = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                            Query1 = Query1 & "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                            Query1 = Query1 & "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                        Else
                            ' A new candidate omits cod_ana, so the database generates the key.
                            ' That key is read back after the insert.
                            Query1 = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        End If

                        ' The placeholders are positional "?" marks, so parameters are added in
                        ' the same order as the column list. Adding @cod_ana only when the query
                        ' names cod_ana keeps the two in step.
                        commgeca.CommandText = Query1
                        If idsogtro Then commgeca.Parameters.Add("@cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@diacri", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                        commgeca.Parameters.Add("@cittan", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittae", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stat", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@statoesteso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@sess", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@codfis", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@indi", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittar", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@capr", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provr", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittadinanza", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@topo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nciv", MySqlDbType.VarChar)

                        If idsogtro Then commgeca.Parameters("@cod_ana").Value = idsogtro
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        ' The diacritic flag is stored as "S" when checked, and as NULL rather
                        ' than a negative value when not.
                        If diacritico.Checked = True Then
                            commgeca.Parameters("@diacri").Value = "S"
                        Else
                            commgeca.Parameters("@diacri").Value = DBNull.Value
                        End If
                        ' The birth date is parsed from the masked text and sent as a yyyy-MM-dd
                        ' string. An unparsable date throws, and that rolls back the transaction.
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        If Trim(Locn.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                        Else
                            commgeca.Parameters("@cittan").Value = DBNull.Value
                        End If
                        ' Index 0 of these combo boxes counts as "no choice". Only later entries
                        ' are stored, otherwise NULL. The same rule applies to every SelectedIndex
                        ' > 0 test below.
                        If PROVN.SelectedIndex > 0 Then
                            commgeca.Parameters("@provn").Value = PROVN.SelectedItem
                        Else
                            commgeca.Parameters("@provn").Value = DBNull.Value
                        End If
                        If Trim(Loce.Text) <> "" Then
                            commgeca.Parameters("@cittae").Value = Loce.Text.Trim
                        Else
                            commgeca.Parameters("@cittae").Value = DBNull.Value
                        End If
                        If Trim(SiglaEst.Text) <> "" Then
                            commgeca.Parameters("@stat").Value = SiglaEst.Text.Trim
                        Else
                            commgeca.Parameters("@stat").Value = DBNull.Value
                        End If
                        If STAEST.SelectedIndex > 0 Then
                            commgeca.Parameters("@statoesteso").Value = STAEST.SelectedItem
                        Else
                            commgeca.Parameters("@statoesteso").Value = DBNull.Value
                        End If
                        ' SEX is a class member set outside this method and stored as is, with no
                        ' empty check.
                        commgeca.Parameters("@sess").Value = SEX
                        If Trim(Codf.Text) <> "" Then
                            commgeca.Parameters("@codfis").Value = Codf.Text.Trim
                        Else
                            commgeca.Parameters("@codfis").Value = DBNull.Value
                        End If

                        If Trim(Indr.Text) <> "" Then
                            commgeca.Parameters("@indi").Value = Indr.Text.Trim
                        Else
                            commgeca.Parameters("@indi").Value = DBNull.Value
                        End If
                        If Trim(Locr.Text) <> "" Then
                            commgeca.Parameters("@cittar").Value = Locr.Text.Trim
                        Else
                            commgeca.Parameters("@cittar").Value = DBNull.Value
                        End If
                        If Trim(Capr.Text) <> "" Then
                            commgeca.Parameters("@capr").Value = Capr.Text.Trim
                        Else
                            commgeca.Parameters("@capr").Value = DBNull.Value
                        End If
                        If PROVR.SelectedIndex > 0 Then
                            commgeca.Parameters("@provr").Value = PROVR.SelectedItem
                        Else
                            commgeca.Parameters("@provr").Value = DBNull.Value
                        End If
                        If Trim(Cittadi.Text) <> "" Then
                            commgeca.Parameters("@cittadinanza").Value = Cittadi.Text.Trim
                        Else
                            commgeca.Parameters("@cittadinanza").Value = DBNull.Value
                        End If
                        If Trim(Topr.Text) <> "" Then
                            commgeca.Parameters("@topo").Value = Topr.Text.Trim
                        Else
                            commgeca.Parameters("@topo").Value = DBNull.Value
                        End If
                        If Trim(NCIVR.Text) <> "" Then
                            commgeca.Parameters("@nciv").Value = NCIVR.Text.Trim
                        Else
                            commgeca.Parameters("@nciv").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()
                        If (idsogtro = 0) Then
                            commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            idsogtro = CInt(commgeca.ExecuteScalar().ToString)
                        End If
                        ' teoEseg defaults to "TG". The tests below overwrite it in sequence, so
                        ' the last matching rule wins.
                        Dim teoEseg As String = "TG"
                        Dim Ti As String = abiPoss.Text

                        ' Removing "AM" keeps its letter A from counting as a held category in the
                        ' InStr tests. For example, "AM B" becomes " B", so only B is found.
                        Ti = Ti.Replace("AM", "")

                        ' The enrolment type is identified by its first two characters. The
                        ' selected item must be at least two characters long, or Substring throws
                        ' and the save rolls back.
                        If TIPOISCR.SelectedItem.ToString.Substring(0, 2) = "RE".ToUpper Then teoEseg = "TG"
                        If TIPOISCR.SelectedItem.ToString.Substring(0, 2) = "PR".ToUpper Then teoEseg = "G"

                        If TIPOISCR.SelectedItem.ToString.Substring(0, 2) = "IN".ToUpper Then
                            ' For an internal enrolment requesting A1, A2, "A ", B1 or "B " while
                            ' already holding A, B, C or D, the result is "G". The padded items "A
                            ' " and "B " are compared with their trailing space.
                            If (patrich.SelectedItem = "A1" Or patrich.SelectedItem = "A2" Or patrich.SelectedItem = "A " Or patrich.SelectedItem = "B1" Or patrich.SelectedItem = "B ") And (InStr(Ti, "A") <> 0 Or InStr(Ti, "B") <> 0 Or InStr(Ti, "C") <> 0 Or InStr(Ti, "D") <> 0) Then teoEseg = "G"


                            ' Any requested code containing "E" gives "G", whatever categories are
                            ' held.
                            If InStr(patrich.SelectedItem, "E") <> 0 Then teoEseg = "G"


                            ' Requesting A2 or "A " with cbEsaA set to "NO" gives "N". This
                            ' overrides the "G" set just above.
                            If cbEsaA.SelectedItem = "NO" And (patrich.SelectedItem = "A2" Or patrich.SelectedItem = "A ") Then teoEseg = "N"

                            ' With no requested category but some held category left after
                            ' removing "AM", the value goes back to "TG".
                            If patrich.SelectedIndex = 0 And Ti <> "" Then teoEseg = "TG"
                        End If

                        ' A requested code containing "K" forces "T" for every enrolment type,
                        ' overriding all the rules above.
                        If InStr(patrich.SelectedItem, "K") <> 0 Then teoEseg = "T"


                        ' Upserts the enrolment row for this person. Parameters are added in the
                        ' same order as the twenty columns.
                        Query1 = "INSERT INTO interno(patrich,iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, datareg, nreg, priv1, priv2, cambio, patapp,tippag,espagam,datpagopa,protrecu,codrecu,anoes,datappr,teogui) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) "
                        Query1 = Query1 & "on DUPLICATE KEY UPDATE patrich=VALUES(patrich),iscritti_cod_ana=Values(iscritti_cod_ana),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),rich=VALUES(rich),datiscr=VALUES(datiscr),datareg=VALUES(datareg),nreg=VALUES(nreg)"
                        Query1 = Query1 & ",priv1=VALUES(priv1),priv2=VALUES(priv2), cambio=VALUES(cambio), patapp=VALUES(patapp),tippag=VALUES(tippag),espagam=VALUES(espagam),datpagopa=VALUES(datpagopa),protrecu=VALUES(protrecu),codrecu=VALUES(codrecu),anoes=VALUES(anoes),datappr=VALUES(datappr),teogui=VALUES(teogui)"
                        ' Clearing removes the person-table parameters so that the positional list
                        ' matches this statement only.
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = Query1
                        commgeca.Parameters.Add("@patrich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@codautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datiscr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@datareg", MySqlDbType.Date)
                        commgeca.Parameters.Add("@nreg", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@priv1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@priv2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cambio", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@patapp", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tippag", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@espagam", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datpagopa", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@protrecu", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@codrecu", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@anoes", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datappr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@teogui", MySqlDbType.VarChar)

                        If patrich.SelectedIndex > 0 Then
                            commgeca.Parameters("@patrich").Value = patrich.SelectedItem
                        Else
                            commgeca.Parameters("@patrich").Value = DBNull.Value
                        End If
                        commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                        commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                        ' Only the two-letter prefix of the type is stored. For example, "INTERNO"
                        ' becomes "IN".
                        commgeca.Parameters("@tipoiscrn").Value = TIPOISCR.SelectedItem.ToString.Substring(0, 2)
                        ' rich and datareg are always written as NULL and nreg as 0 in this table.
                        ' The registry number and date entered on the form go to statini further
                        ' down.
                        commgeca.Parameters("@rich").Value = DBNull.Value
                        If datiscr.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datiscr").Value = DBNull.Value
                        End If
                        commgeca.Parameters("@datareg").Value = DBNull.Value
                        commgeca.Parameters("@nreg").Value = 0
                        Dim Sipatente1 As String = ""
                        ' Each pair of checkboxes becomes "SI", "NO" or NULL. If both boxes of a
                        ' pair are checked, "NO" wins because it is tested last.
                        If privCb1ok.Checked Then
                            Sipatente1 = "SI"
                        End If
                        If privCb1no.Checked Then
                            Sipatente1 = "NO"
                        End If
                        Dim Sipatente2 As String = ""
                        If privCb2ok.Checked Then
                            Sipatente2 = "SI"
                        End If
                        If privCb2no.Checked Then
                            Sipatente2 = "NO"
                        End If
                        If Sipatente1 <> "" Then
                            commgeca.Parameters("@priv1").Value = Sipatente1
                        Else
                            commgeca.Parameters("@priv1").Value = DBNull.Value
                        End If

                        If Sipatente2 <> "" Then
                            commgeca.Parameters("@priv2").Value = Sipatente2
                        Else
                            commgeca.Parameters("@priv2").Value = DBNull.Value
                        End If

                        If cambio.SelectedIndex > 0 Then
                            ' Only the first character of the chosen item is stored as its code.
                            ' The same applies to the payment type below.
                            commgeca.Parameters("@cambio").Value = cambio.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@cambio").Value = DBNull.Value
                        End If

                        If statosintesi <> "" Then
                            commgeca.Parameters("@patapp").Value = statosintesi
                        Else
                            commgeca.Parameters("@patapp").Value = DBNull.Value
                        End If
                        If TIPPAG.SelectedIndex > 0 Then
                            commgeca.Parameters("@tippag").Value = TIPPAG.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@tippag").Value = DBNull.Value
                        End If

                        ' The request id and the payment code are always joined with "|", even
                        ' when both are empty. In that case the value is just "|".
                        commgeca.Parameters("@datpagopa").Value = idRichPA.Text.Trim & "|" & pagopa.Text.Trim

                        If Trim(idpagass.Text) <> "" Then
                            commgeca.Parameters("@espagam").Value = idpagass.Text.Trim
                        Else
                            commgeca.Parameters("@espagam").Value = DBNull.Value
                        End If

                        If Trim(protrecucre.Text) <> "" Then
                            commgeca.Parameters("@protrecu").Value = Trim(protrecucre.Text)
                        Else
                            commgeca.Parameters("@protrecu").Value = DBNull.Value
                        End If
                        If Trim(idpagrecu.Text) <> "" Then
                            commgeca.Parameters("@codrecu").Value = Trim(idpagrecu.Text)
                        Else
                            commgeca.Parameters("@codrecu").Value = DBNull.Value
                        End If
                        If cbEsaA.SelectedIndex > 0 Then
                            commgeca.Parameters("@anoes").Value = cbEsaA.SelectedItem
                        Else
                            commgeca.Parameters("@anoes").Value = DBNull.Value
                        End If

                        If dApproA.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datappr").Value = Format(CDate(dApproA.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datappr").Value = DBNull.Value
                        End If

                        If teoEseg <> "" Then
                            commgeca.Parameters("@teogui").Value = teoEseg
                        Else
                            commgeca.Parameters("@teogui").Value = DBNull.Value
                        End If

                        commgeca.ExecuteNonQuery()

                        ' The document row is upserted when any document field is filled. Its type
                        ' is stored as the combo's SelectedIndex, so the order of the list items
                        ' is the stored code.
                        If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                            Query1 = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                            Query1 = Query1 & "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = Query1
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                            commgeca.Parameters("@tipdoc").Value = tipdoc.SelectedIndex
                            If Trim(Ndoc.Text) <> "" Then
                                commgeca.Parameters("@ndocum").Value = Trim(Ndoc.Text)
                            Else
                                commgeca.Parameters("@ndocum").Value = DBNull.Value
                            End If

                            If rildoc.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@emiss").Value = Format(CDate(rildoc.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@emiss").Value = DBNull.Value
                            End If

                            If scaddoc.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadenza").Value = Format(CDate(scaddoc.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadenza").Value = DBNull.Value
                            End If

                            If Trim(luogodoc.Text) <> "" Then
                                commgeca.Parameters("@luogo").Value = Trim(luogodoc.Text)
                            Else
                                commgeca.Parameters("@luogo").Value = DBNull.Value
                            End If

                            commgeca.ExecuteNonQuery()
                        Else
                            ' When every document field is empty, an existing row is deleted only
                            ' if one was loaded, that is, when nIddocum is positive. The delete is
                            ' keyed by the person id.
                            If nIddocum > 0 Then
                                If tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    " Then
                                    Query1 = "DELETE from documenti where iscritti_cod_ana = " & idsogtro
                                    commgeca.CommandText = Query1
                                    commgeca.ExecuteNonQuery()

                                End If
                            End If
                        End If

                        ' Non-empty notes are upserted. Empty notes delete the stored note only
                        ' when one was loaded, that is, when nIdnota is positive.
                        If txtNote.Text.Trim <> "" Then
                            Query1 = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                            Query1 = Query1 & "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = Query1
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                            commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                            commgeca.ExecuteNonQuery()
                        Else
                            If nIdnota > 0 Then
                                Query1 = "DELETE from note where iscritti_cod_ana = " & idsogtro
                                commgeca.CommandText = Query1
                                commgeca.ExecuteNonQuery()

                            End If
                        End If

                        ' The contact row is upserted on every save, even when every contact field
                        ' is empty, in which case all its columns become NULL.
                        Query1 = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                        Query1 = Query1 & "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = Query1
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro


                        If Trim(Ntel1.Text) <> "" Then
                            commgeca.Parameters("@tel1").Value = Ntel1.Text.Trim
                        Else
                            commgeca.Parameters("@tel1").Value = DBNull.Value
                        End If

                        If Trim(Ntel2.Text) <> "" Then
                            commgeca.Parameters("@tel2").Value = Ntel2.Text.Trim
                        Else
                            commgeca.Parameters("@tel2").Value = DBNull.Value
                        End If

                        If Trim(Dtel1.Text) <> "" Then
                            commgeca.Parameters("@ubi1").Value = Dtel1.Text.Trim
                        Else
                            commgeca.Parameters("@ubi1").Value = DBNull.Value
                        End If

                        If Trim(Dtel2.Text) <> "" Then
                            commgeca.Parameters("@ubi2").Value = Dtel2.Text.Trim
                        Else
                            commgeca.Parameters("@ubi2").Value = DBNull.Value
                        End If

                        If Trim(INDIEMAIL.Text) <> "" Then
                            commgeca.Parameters("@email").Value = INDIEMAIL.Text.Trim
                        Else
                            commgeca.Parameters("@email").Value = DBNull.Value
                        End If

                        commgeca.ExecuteNonQuery()

                        ' The held-licence row follows the document pattern. It is upserted when
                        ' any field is filled, and otherwise deleted only when nIdPatenti shows a
                        ' row was loaded.
                        If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Then
                            Query1 = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                            Query1 = Query1 & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = Query1
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                            If npatposs.Text <> "" Then
                                commgeca.Parameters("@npatposs").Value = npatposs.Text.Trim
                            Else
                                commgeca.Parameters("@npatposs").Value = DBNull.Value
                            End If

                            If emiss.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@emisspat").Value = Format(CDate(emiss.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@emisspat").Value = DBNull.Value
                            End If

                            If scad.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadpat").Value = Format(CDate(scad.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadpat").Value = DBNull.Value
                            End If

                            If luogo.Text.Trim <> "" Then
                                commgeca.Parameters("@luogopat").Value = luogo.Text
                            Else
                                commgeca.Parameters("@luogopat").Value = DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()
                        Else
                            If nIdPatenti > 0 Then
                                If npatposs.Text.Trim = "" And emiss.MyDate.Text = "  /  /    " And luogo.Text.Trim = "" And scad.MyDate.Text = "  /  /    " Then
                                    Query1 = "DELETE from patentiposs where iscritti_cod_ana = " & idsogtro
                                    commgeca.CommandText = Query1
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If


                        ' Price rows are touched only when savevariaz is set. First, every id
                        ' queued in cmbcostrem is deleted. Then the grid rows marked as modified
                        ' are written, and finally the "EV" variation row is handled.
                        If savevariaz Then
                            'for delete record marked how delete
                            For cc1 As Integer = 0 To cmbcostrem.Items.Count - 1

                                ' Each item of cmbcostrem is a newprezzi id held as text. A
                                ' non-numeric item makes CInt throw and rolls back the save.
                                Query1 = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(cc1).ToString)
                                commgeca.CommandText = Query1
                                commgeca.ExecuteNonQuery()

                            Next

                            ' These five parameters are added once and reused by every grid
                            ' statement and by the "EV" statements below. The collection must not
                            ' be cleared anywhere in between.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                            commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                            For i As Integer = 0 To dgPrezzi.Rows.Count - 1
                                ' Only rows whose dgModi cell has a value are written. A row with
                                ' a dgIdDett id is updated in place, and one without an id is
                                ' inserted.
                                If Not IsNothing(dgPrezzi("dgModi", i).Value) Then
                                    If Not IsNothing(dgPrezzi("dgIdDett", i).Value) Then
                                        Query1 = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi("dgIdDett", i).Value.ToString)
                                    Else
                                        ' On a duplicate key, "importo=importo, escl=escl" assigns
                                        ' each column to itself. The existing row therefore stays
                                        ' unchanged instead of raising an error.
                                        Query1 = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    End If

                                    commgeca.CommandText = Query1
                                    commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                                    commgeca.Parameters("@descr").Value = dgPrezzi("dgDescr", i).Value.ToString
                                    commgeca.Parameters("@coddett").Value = dgPrezzi("dgMulti", i).Value.ToString
                                    ' The amount cell is parsed with CDbl. A non-numeric cell
                                    ' throws and rolls back the transaction.
                                    commgeca.Parameters("@importo").Value = CDbl(dgPrezzi("dgImp", i).Value.ToString)
                                    If Not IsNothing(dgPrezzi("dgCompr", i).Value) Then
                                        commgeca.Parameters("@escl").Value = dgPrezzi("dgCompr", i).Value.ToString
                                    Else
                                        commgeca.Parameters("@escl").Value = DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()
                                End If
                            Next

                            ' txtidvariaz holds the id of an existing "EV" row. Clearing the
                            ' amount deletes that row, and a filled amount updates it with the
                            ' reason from moti11.
                            If txtidvariaz.Text.Trim <> "" Then
                                If cost11.Text.Trim = "" Then
                                    Query1 = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                    commgeca.CommandText = Query1
                                    commgeca.ExecuteNonQuery()
                                Else
                                    Query1 = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                    commgeca.CommandText = Query1
                                    commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()
                                End If
                            Else
                                ' With no existing "EV" row, one is inserted only when an amount
                                ' was entered. The escl column is always NULL for it.
                                If cost11.Text.Trim <> "" Then


                                    Query1 = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    commgeca.CommandText = Query1

                                    commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)

                                    commgeca.Parameters("@escl").Value = DBNull.Value

                                    commgeca.ExecuteNonQuery()
                                End If
                            End If

                        End If
                        ' A payment entry is inserted only for a positive amount. Empty text skips
                        ' the block, and 0 or a negative amount writes nothing.
                        If impoold.Text <> "" Then
                            Dim idconta As Integer = 0
                            If CDbl(impoold.Text) > 0 Then
                                Query1 = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"


                                commgeca.CommandText = Query1
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                                commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                                commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)

                                ' The payment date box must then hold a parsable date, or CDate
                                ' throws and the save rolls back.
                                commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                                commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                                commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                                commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                                ' The cause is stored as the SelectedIndex of cmbCausaliCod, so
                                ' the position in the list is the code.
                                commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex

                                commgeca.ExecuteNonQuery()

                                ' A cause note needs the id of the payment row just inserted. It
                                ' is read with @@IDENTITY before the parameters are replaced for
                                ' the note insert.
                                If txtCausale.Text.Trim <> "" Then
                                    'retrieve last idacconto
                                    commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                    idconta = CInt(commgeca.ExecuteScalar().ToString)


                                    Query1 = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"

                                    commgeca.CommandText = Query1
                                    commgeca.Parameters.Clear()

                                    commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                    commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)

                                    commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                    commgeca.Parameters("@acc_idacconto").Value = idconta
                                    commgeca.ExecuteNonQuery()

                                End If

                            End If
                        End If

                        ' These ten parameters are added once and their values overwritten in each
                        ' pass of the loop below. Every pass that executes assigns all ten values
                        ' first.
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@annotaz1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@annotaz2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@annotaz3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@annotaz4", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@annotaz5", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dataabilita", MySqlDbType.Date)
                        commgeca.Parameters.Add("@indicatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@teoriaE", MySqlDbType.VarChar)

                        ' matrPatR, matrPatP, matrPatE, matrPatPData, matrANN and tuttelepat are
                        ' parallel arrays indexed by t. A category is written when either its R or
                        ' its P box is checked.
                        For t As Integer = 0 To matrPatR.Count - 1
                            If matrPatR(t).Checked = True Or matrPatP(t).Checked = True Then

                                Query1 = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore, teoriaE) VALUES (?,?,?,?,?,?,?,?,?,?)"
                                Query1 = Query1 & " on DUPLICATE KEY UPDATE annotaz1=VALUES(annotaz1), annotaz2=VALUES(annotaz2),annotaz3=VALUES(annotaz3),annotaz4=VALUES(annotaz4),annotaz5=VALUES(annotaz5),dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore),teoriaE=VALUES(teoriaE)"

                                commgeca.CommandText = Query1
                                commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                                ' The category stored is the control name without its first three
                                ' characters. For example, a control named "chkB1" would give
                                ' "B1".
                                commgeca.Parameters("@tipo").Value = matrPatR(t).Name.Substring(3)

                                ' matrANN(t) holds five annotation combo boxes for this category.
                                ' Each one stores its chosen item, or NULL when left on the first
                                ' entry.
                                If matrANN(t)(0).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz1").Value = matrANN(t)(0).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz1").Value = DBNull.Value
                                End If

                                If matrANN(t)(1).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz2").Value = matrANN(t)(1).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz2").Value = DBNull.Value
                                End If

                                If matrANN(t)(2).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz3").Value = matrANN(t)(2).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz3").Value = DBNull.Value
                                End If

                                If matrANN(t)(3).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz4").Value = matrANN(t)(3).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz4").Value = DBNull.Value
                                End If

                                If matrANN(t)(4).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz5").Value = matrANN(t)(4).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz5").Value = DBNull.Value
                                End If

                                If matrPatPData(t).MyDate.Text <> "  /  /    " Then
                                    commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(t).MyDate.Text), "yyyy-MM-dd")
                                Else
                                    commgeca.Parameters("@dataabilita").Value = DBNull.Value
                                End If

                                ' Checking P gives "P", or "E" when the matching E box is also
                                ' checked. A checked R box then overwrites either value with "R".
                                If matrPatP(t).Checked = True Then
                                    If matrPatE(t).Checked = True Then
                                        commgeca.Parameters("@indicatore").Value = "E"
                                    Else
                                        commgeca.Parameters("@indicatore").Value = "P"
                                    End If

                                End If

                                If matrPatR(t).Checked = True Then
                                    commgeca.Parameters("@indicatore").Value = "R"
                                    ' matrIndT starts at category 10. For example, t = 12 reads
                                    ' matrIndT(2). The theory flag "S" is stored only for an R
                                    ' category whose box is both checked and visible, otherwise
                                    ' NULL.
                                    If t > 9 Then
                                        If matrIndT(t - 10).Checked = True And matrIndT(t - 10).Visible = True Then
                                            commgeca.Parameters("@teoriaE").Value = "S"
                                        Else
                                            commgeca.Parameters("@teoriaE").Value = DBNull.Value
                                        End If

                                    Else
                                        commgeca.Parameters("@teoriaE").Value = DBNull.Value
                                    End If

                                Else
                                    commgeca.Parameters("@teoriaE").Value = DBNull.Value
                                End If

                                commgeca.ExecuteNonQuery()

                            End If
                            ' A category that already had a row, shown by a positive codab, is
                            ' deleted by that id when both its R and P boxes are now unchecked.
                            If tuttelepat(t).codab > 0 Then
                                If matrPatR(t).Checked = False And matrPatP(t).Checked = False Then
                                    'delete
                                    commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(t).codab
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        Next

                        ' The statini row is written when there is a protocol or a positive
                        ' registry number. oldcodprot non-zero means an existing row, which is
                        ' updated by its id; zero means a new row is inserted.
                        If PROTOCO.Text <> "" Or Val(nreg.Text) > 0 Then
                            If oldcodprot <> 0 Then
                                Query1 = "UPDATE statini Set statino = ?, iscritti_cod_ana =?, datains =?, nreg=?, datareg=?, marchetta=?, datscad=?, datafrosa= ?, scadfrosa= ?, stato = ?, mctc = ?  WHERE idstatino = " & oldcodprot
                            Else
                                Query1 = "INSERT INTO statini (statino, iscritti_cod_ana, datains, nreg, datareg, marchetta, datscad, datafrosa,scadfrosa, stato, mctc) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                            End If

                            commgeca.Parameters.Clear()

                            commgeca.CommandText = Query1

                            commgeca.Parameters.Add("@statino", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@datains", MySqlDbType.Date)
                            ' Here the registry number is sent as text. A blank box stores 0.
                            commgeca.Parameters.Add("@nreg", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datareg", MySqlDbType.Date)
                            commgeca.Parameters.Add("@marchetta", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datscad", MySqlDbType.Date)
                            commgeca.Parameters.Add("@datafrosa", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadfrosa", MySqlDbType.Date)
                            commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@mctc", MySqlDbType.VarChar)

                            commgeca.CommandText = Query1

                            If Trim(PROTOCO.Text) <> "" Then
                                commgeca.Parameters("@statino").Value = PROTOCO.Text
                            Else
                                commgeca.Parameters("@statino").Value = DBNull.Value
                            End If

                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                            If datemi.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datains").Value = Format(CDate(datemi.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datains").Value = DBNull.Value
                            End If

                            If Trim(nreg.Text) <> "" Then
                                commgeca.Parameters("@nreg").Value = Trim(nreg.Text)
                            Else
                                commgeca.Parameters("@nreg").Value = 0
                            End If

                            If datreg.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datareg").Value = Format(CDate(datreg.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datareg").Value = DBNull.Value
                            End If

                            If Trim(CodCan.Text) <> "" Then
                                commgeca.Parameters("@marchetta").Value = Trim(CodCan.Text)
                            Else
                                commgeca.Parameters("@marchetta").Value = DBNull.Value
                            End If

                            If scadins.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datscad").Value = Format(CDate(scadins.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datscad").Value = DBNull.Value
                            End If

                            If emifr.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datafrosa").Value = Format(CDate(emifr.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datafrosa").Value = DBNull.Value
                            End If

                            If scadfr.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadfrosa").Value = Format(CDate(scadfr.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadfrosa").Value = DBNull.Value
                            End If

                            If statorichiesta.SelectedIndex > 0 Then
                                ' The stored status is the item at the same index in the hidden
                                ' list statorichiestacod, which runs parallel to the visible
                                ' statorichiesta.
                                commgeca.Parameters("@stato").Value = statorichiestacod.Items(statorichiesta.SelectedIndex)
                            Else
                                commgeca.Parameters("@stato").Value = DBNull.Value
                            End If

                            ' The prefix is stored only when its trimmed length is exactly two
                            ' characters, otherwise NULL.
                            If prefprot.Text.Trim.Length = 2 Then
                                commgeca.Parameters("@mctc").Value = prefprot.Text
                            Else
                                commgeca.Parameters("@mctc").Value = DBNull.Value
                            End If

                            commgeca.ExecuteNonQuery()
                        Else
                            ' When neither a protocol nor a registry number is left, an existing
                            ' statini row is deleted by its id.
                            If oldcodprot Then
                                If PROTOCO.Text.Trim = "" Or Val(nreg.Text) = 0 Then
                                    commgeca.Parameters.Clear()
                                    Query1 = "delete from statini WHERE idstatino = " & oldcodprot
                                    commgeca.CommandText = Query1
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If

                        ' The medical-visit row is upserted when any visit field or flag is set.
                        ' Otherwise an existing visit, when nIdvisita is positive, is deleted by
                        ' its id.
                        If datvis.MyDate.Text <> "  /  /    " Or cbReazione.SelectedIndex > 0 Or cbExtraTime.SelectedIndex > 0 Or newscad.MyDate.Text <> "  /  /    " Or protmedico.Text.Trim <> "" Or cbElimA.Checked Or cbElimAM.Checked Or cbObbEG.Checked Then
                            Query1 = "INSERT INTO visite (iscritti_cod_ana, datvis, codmed, protmed,newscad,note,extratime,reaz,eliam,elia,espgui) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                            Query1 = Query1 & " ON DUPLICATE KEY UPDATE datvis=VALUES(datvis), codmed=VALUES(codmed), protmed=VALUES(protmed),newscad=VALUES(newscad),note=VALUES(note), extratime=VALUES(extratime), reaz=VALUES(reaz), eliam=values(eliam),elia=VALUES(elia),espgui=VALUES(espgui)"

                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@datvis", MySqlDbType.Date)
                            commgeca.Parameters.Add("@codmed", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@protmed", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@newscad", MySqlDbType.Date)
                            commgeca.Parameters.Add("@note", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@extratime", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@reaz", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@eliam", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@elia", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@espgui", MySqlDbType.Int16)

                            commgeca.CommandText = Query1
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                            If datvis.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datvis").Value = Format(CDate(datvis.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datvis").Value = DBNull.Value
                            End If

                            If Trim(codmed.Text) <> "" Then
                                commgeca.Parameters("@codmed").Value = Trim(codmed.Text)
                            Else
                                commgeca.Parameters("@codmed").Value = DBNull.Value
                            End If

                            If Trim(protmedico.Text) <> "" Then
                                commgeca.Parameters("@protmed").Value = Trim(protmedico.Text)
                            Else
                                commgeca.Parameters("@protmed").Value = DBNull.Value
                            End If

                            If newscad.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@newscad").Value = Format(CDate(newscad.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@newscad").Value = DBNull.Value
                            End If

                            If noteSani.Text.Trim <> "" Then
                                commgeca.Parameters("@note").Value = noteSani.Text.Trim
                            Else
                                commgeca.Parameters("@note").Value = DBNull.Value
                            End If

                            ' The combo choices and checkboxes are stored as 1 or 0. Only an exact
                            ' "SI" selection counts as 1.
                            If cbExtraTime.SelectedItem = "SI" Then
                                commgeca.Parameters("@extratime").Value = 1
                            Else
                                commgeca.Parameters("@extratime").Value = 0
                            End If

                            If cbReazione.SelectedItem = "SI" Then
                                commgeca.Parameters("@reaz").Value = 1
                            Else
                                commgeca.Parameters("@reaz").Value = 0
                            End If
                            If cbElimAM.Checked Then
                                commgeca.Parameters("@eliam").Value = 1
                            Else
                                commgeca.Parameters("@eliam").Value = 0
                            End If

                            If cbElimA.Checked Then
                                commgeca.Parameters("@elia").Value = 1
                            Else
                                commgeca.Parameters("@elia").Value = 0
                            End If

                            If cbObbEG.Checked Then
                                commgeca.Parameters("@espgui").Value = 1
                            Else
                                commgeca.Parameters("@espgui").Value = 0
                            End If
                            commgeca.ExecuteNonQuery()
                        Else
                            If nIdvisita > 0 Then
                                commgeca.CommandText = "DELETE FROM visite WHERE idvisite = " & nIdvisita
                                commgeca.ExecuteNonQuery()
                            End If
                        End If

                        ' The medical-certificate row is upserted on every save, whether or not
                        ' any of its fields are filled.
                        Query1 = "INSERT INTO certmedico (iscritti_cod_ana, idrichiesta, data, protocollo,stato,ricvol,cmboll,cmcodpagam,cmpagamento,cmautos, noterich,patm,cml,ann1,ann2,ann3,ann4,ann5) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        Query1 = Query1 & " ON DUPLICATE KEY UPDATE idrichiesta=VALUES(idrichiesta), data=VALUES(data), protocollo=VALUES(protocollo),stato=VALUES(stato),ricvol=VALUES(ricvol),cmboll=VALUES(cmboll),cmcodpagam=VALUES(cmcodpagam),cmpagamento=VALUES(cmpagamento),cmautos=VALUES(cmautos),noterich=VALUES(noterich),patm=VALUES(patm),"
                        Query1 = Query1 & " cml=VALUES(cml),ann1=VALUES(ann1),ann2=VALUES(ann2),ann3=VALUES(ann3),ann4=VALUES(ann4),ann5=VALUES(ann5)"

                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idrichiesta", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@data", MySqlDbType.Date)
                        commgeca.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ricvol", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmboll", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmcodpagam", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmpagamento", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@noterich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@patm", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cml", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ann1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ann2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ann3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ann4", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ann5", MySqlDbType.VarChar)

                        commgeca.CommandText = Query1
                        commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                        If idRichiesta.Text.Trim <> "" Then
                            commgeca.Parameters("@idrichiesta").Value = idRichiesta.Text.Trim
                        Else
                            commgeca.Parameters("@idrichiesta").Value = DBNull.Value
                        End If

                        If cmdatid.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@data").Value = Format(CDate(cmdatid.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@data").Value = DBNull.Value
                        End If

                        If protmedico.Text.Trim <> "" Then
                            commgeca.Parameters("@protocollo").Value = protmedico.Text.Trim
                        Else
                            commgeca.Parameters("@protocollo").Value = DBNull.Value
                        End If
                        ' The status code comes from cmStatorichCod at the index selected in
                        ' cmStatorich. With no selection the index is -1, the lookup throws, and
                        ' the save rolls back.
                        commgeca.Parameters("@stato").Value = cmStatorichCod.Items(cmStatorich.SelectedIndex)
                        commgeca.Parameters("@ricvol").Value = cmbRiclass.SelectedItem

                        ' The request id and the payment code are joined with "|", as in the
                        ' enrolment row.
                        commgeca.Parameters("@cmboll").Value = cmIdRich.Text.Trim & "|" & cmpagopa.Text.Trim

                        If cmIdPagam.Text.Trim <> "" Then
                            commgeca.Parameters("@cmcodpagam").Value = cmIdPagam.Text.Trim
                        Else
                            commgeca.Parameters("@cmcodpagam").Value = DBNull.Value
                        End If
                        If cmPagam.SelectedIndex > 0 Then
                            commgeca.Parameters("@cmpagamento").Value = cmPagam.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@cmpagamento").Value = DBNull.Value
                        End If

                        If cmCodautos.SelectedIndex > 0 Then
                            commgeca.Parameters("@cmautos").Value = cmCodautos.SelectedItem
                        Else
                            commgeca.Parameters("@cmautos").Value = DBNull.Value
                        End If
                        If noteRich.Text.Trim <> "" Then
                            commgeca.Parameters("@noterich").Value = noteRich.Text.Trim
                        Else
                            commgeca.Parameters("@noterich").Value = DBNull.Value
                        End If

                        If patCerMed.SelectedIndex > 0 Then
                            commgeca.Parameters("@patm").Value = patCerMed.SelectedItem
                        Else
                            commgeca.Parameters("@patm").Value = DBNull.Value
                        End If

                        If oCml.Text <> "" Then
                            commgeca.Parameters("@cml").Value = oCml.Text
                        Else
                            commgeca.Parameters("@cml").Value = DBNull.Value
                        End If

                        If cmAnn1.SelectedIndex > 0 Then
                            commgeca.Parameters("@ann1").Value = cmAnn1.SelectedItem
                        Else
                            commgeca.Parameters("@ann1").Value = DBNull.Value
                        End If

                        If cmAnn2.SelectedIndex > 0 Then
                            commgeca.Parameters("@ann2").Value = cmAnn2.SelectedItem
                        Else
                            commgeca.Parameters("@ann2").Value = DBNull.Value
                        End If

                        If cmAnn3.SelectedIndex > 0 Then
                            commgeca.Parameters("@ann3").Value = cmAnn3.SelectedItem
                        Else
                            commgeca.Parameters("@ann3").Value = DBNull.Value

                        End If

                        If cmAnn4.SelectedIndex > 0 Then
                            commgeca.Parameters("@ann4").Value = cmAnn4.SelectedItem
                        Else
                            commgeca.Parameters("@ann4").Value = DBNull.Value
                        End If

                        If cmAnn5.SelectedIndex > 0 Then
                            commgeca.Parameters("@ann5").Value = cmAnn5.SelectedItem
                        Else
                            commgeca.Parameters("@ann5").Value = DBNull.Value
                        End If

                        commgeca.ExecuteNonQuery()

                        ' matrprestecn and matridpt are parallel: a combo box per prescription
                        ' slot and the id of that slot's stored row, 0 when none. A chosen slot is
                        ' written, and a cleared slot with an id is deleted.
                        For t As Integer = 0 To matrprestecn.Count - 1
                            If matrprestecn(t).SelectedIndex > 0 Then
                                ' Existing prescriptions are upserted with their own id. New ones
                                ' are inserted without an id, so the database assigns it.
                                If matridpt(t) > 0 Then
                                    Query1 = "INSERT INTO presctecn (idprescrizione,iscritti_cod_ana,prescrizione,velocita,distanza) VALUES (?,?,?,?,?) ON DUPLICATE KEY UPDATE iscritti_cod_ana=VALUES(iscritti_cod_ana),prescrizione = VALUES(prescrizione), velocita=VALUES(velocita), distanza=VALUES(distanza)"

                                Else
                                    Query1 = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,velocita,distanza) VALUES (?,?,?,?)"
                                End If

                                ' Parameters are rebuilt on every pass because the parameter list
                                ' changes with whether an id is present.
                                commgeca.Parameters.Clear()
                                commgeca.CommandText = Query1

                                If matridpt(t) > 0 Then commgeca.Parameters.Add("@idprescrizione", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@velocita", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@distanza", MySqlDbType.VarChar)

                                If matridpt(t) > 0 Then commgeca.Parameters("@idprescrizione").Value = matridpt(t)

                                commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                                ' The stored prescription is the code at the same index in
                                ' presteccod1, not the visible combo text.
                                commgeca.Parameters("@prescrizione").Value = presteccod1.Items(matrprestecn(t).SelectedIndex)

                                ' The distance text is kept only for this one prescription code,
                                ' and the speed text only for the code tested below. Every other
                                ' code stores NULL for both.
                                If presteccod1.Items(matrprestecn(t).SelectedIndex) = "00|62|" Then
                                    If txtdistanza.Text.Trim <> "" Then
                                        commgeca.Parameters("@distanza").Value = txtdistanza.Text.Trim
                                    Else
                                        commgeca.Parameters("@distanza").Value = DBNull.Value
                                    End If
                                Else
                                    commgeca.Parameters("@distanza").Value = DBNull.Value
                                End If

                                If presteccod1.Items(matrprestecn(t).SelectedIndex) = "00|64|" Then
                                    If txtvelocita.Text.Trim <> "" Then
                                        commgeca.Parameters("@velocita").Value = txtvelocita.Text.Trim
                                    Else
                                        commgeca.Parameters("@velocita").Value = DBNull.Value
                                    End If
                                Else
                                    commgeca.Parameters("@velocita").Value = DBNull.Value
                                End If
                                commgeca.ExecuteNonQuery()

                            Else
                                If matridpt(t) > 0 Then
                                    Query1 = "delete from presctecn WHERE idprescrizione = " & matridpt(t)
                                    commgeca.CommandText = Query1
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        Next

                        ' The exam-request row is upserted on every save. Empty fields become
                        ' NULL.
                        Query1 = "INSERT INTO richesami (iscritti_cod_ana, datinicorscqc, protprec, ncqccard,provcia,siglacia) VALUES (?,?,?,?,?,?) ON DUPLICATE KEY UPDATE datinicorscqc =VALUES(datinicorscqc),"
                        Query1 = Query1 & "  protprec=VALUES(protprec), ncqccard=VALUES(ncqccard),provcia=VALUES(provcia),siglacia=VALUES(siglacia)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = Query1
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@datinicorscqc", MySqlDbType.Date)
                        commgeca.Parameters.Add("@protprec", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provcia", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglacia", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                        If datcorcqc.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datinicorscqc").Value = Format(CDate(datcorcqc.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datinicorscqc").Value = DBNull.Value
                        End If

                        If Trim(Protprec.Text) <> "" Then
                            commgeca.Parameters("@protprec").Value = Trim(Protprec.Text)
                        Else
                            commgeca.Parameters("@protprec").Value = DBNull.Value
                        End If

                        If Trim(ncqccard.Text) <> "" Then
                            commgeca.Parameters("@ncqccard").Value = Trim(ncqccard.Text)
                        Else
                            commgeca.Parameters("@ncqccard").Value = DBNull.Value
                        End If

                        If provCia.SelectedIndex > 0 Then
                            commgeca.Parameters("@provcia").Value = provCia.SelectedItem
                        Else
                            commgeca.Parameters("@provcia").Value = DBNull.Value
                        End If

                        If Trim(siglaCia.Text) <> "" Then
                            commgeca.Parameters("@siglacia").Value = Trim(siglaCia.Text)
                        Else
                            commgeca.Parameters("@siglacia").Value = DBNull.Value
                        End If

                        commgeca.ExecuteNonQuery()

                        ' The exam payment row is written when one was loaded (nidpagesa non-zero)
                        ' or a request id is present. The stored value joins the request id and
                        ' the payment code with "|".
                        If nidpagesa <> 0 Or IdRichpaes.Text.Trim <> "" Then
                            Query1 = "INSERT INTO pagamesami (iscritti_cod_ana, allpagopa) VALUES (?,?) on duplicate key update "
                            Query1 = Query1 & " iscritti_cod_ana=VALUES(iscritti_cod_ana), allpagopa=VALUES(allpagopa)"
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@allpagopa", MySqlDbType.VarChar)
                            commgeca.CommandText = Query1
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                            commgeca.Parameters("@allpagopa").Value = IdRichpaes.Text.Trim & "|" & pagopaes.Text.Trim
                            commgeca.ExecuteNonQuery()
                        End If


                        Dim datifirma As Boolean = False
                        Dim datifoto As Boolean = False
                        'salvataggio firma foto
                        Dim datiimmage1 As Array = Nothing
                        Dim datiimmage2 As Array = Nothing

                        ' The Tag of delfoto and delfirma marks the change to save. "S" means the
                        ' image in the box is stored as a blob, and "E" means the stored image is
                        ' cleared to NULL. Any other tag leaves that column untouched.
                        If foto.Image IsNot Nothing Then

                            If delfoto.Tag = "S" Then
                                datifoto = True


                                datiimmage1 = CopyImageToByteArray(foto.Image)
                            End If

                        Else
                            If delfoto.Tag = "E" Then
                                datifoto = True
                            End If

                        End If

                        If firma.Image IsNot Nothing Then

                            If delfirma.Tag = "S" Then
                                datiimmage2 = CopyImageToByteArray(firma.Image)
                                datifirma = True
                            End If

                        Else
                            If delfirma.Tag = "E" Then
                                datifirma = True
                            End If

                        End If

                        ' The statement chosen names only the changed columns. For example, a new
                        ' photo with an erased signature sets both flags, so both columns are
                        ' upserted: the photo bytes and a NULL signature.
                        If datifoto Or datifirma Then
                            commgeca.Parameters.Clear()

                            If datifirma And datifoto Then
                                Query1 = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                            Else
                                If datifoto And datifirma = False Then
                                    Query1 = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                                End If

                                If datifoto = False And datifirma = True Then
                                    Query1 = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                                End If
                            End If

                            commgeca.CommandText = Query1

                            ' Blob parameters are added only for columns present in the chosen
                            ' statement, keeping the positional list aligned with it.
                            If datifoto Then commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                            If datifirma Then commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)

                            If delfoto.Tag = "E" Then
                                commgeca.Parameters("@foto").Value = DBNull.Value
                            End If


                            If delfoto.Tag = "S" Then
                                commgeca.Parameters("@foto").Value = datiimmage1
                            End If


                            If delfirma.Tag = "E" Then
                                commgeca.Parameters("@firma").Value = DBNull.Value
                            End If

                            If delfirma.Tag = "S" Then
                                commgeca.Parameters("@firma").Value = datiimmage2
                            End If


                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro

                            commgeca.ExecuteNonQuery()
                        End If

                        ' Defaults to removing the STATINO reminder. Only the case tested below
                        ' switches it to "FALLO".
                        Dim flagevid As String = "CANCELLA"
                        ' A candidate not flagged as archived also gets surname, name and birth
                        ' date upserted into iscritnew.
                        If iscrarchiviato = False Then
                            Query1 = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                            commgeca.CommandText = Query1
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                            commgeca.Parameters("@iscritti_cod_ana").Value = idsogtro
                            commgeca.Parameters("@cogn").Value = cog.Text.Trim
                            commgeca.Parameters("@nom").Value = Nom.Text.Trim
                            commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                            commgeca.ExecuteNonQuery()
                        End If

                        ' A reminder is kept only for a protocol with a future expiry date and no
                        ' candidate code, on a request whose status item is exactly "ATTIVO". Any
                        ' other status resets the flag to "CANCELLA".
                        If PROTOCO.Text.Trim <> "" And scadins.MyDate.Text <> "  /  /    " And CodCan.Text.Trim = "" Then
                            If Date.Compare(CDate(scadins.MyDate.Text), Now) > 0 Then flagevid = "FALLO"
                            If statorichiesta.SelectedItem <> "ATTIVO" Then flagevid = "CANCELLA"
                        End If

                        commgeca.Parameters.Clear()
                        If flagevid = "CANCELLA" Then
                            ' The doubled quotes inside the VB string put "STATINO" in double
                            ' quotes in the SQL, which MySQL reads as a string literal by default.
                            Query1 = "DELETE from evidenze WHERE idsorgente = " & idsogtro & " and tipologia = ""STATINO"""
                            commgeca.CommandText = Query1
                        Else
                            Query1 = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                            Query1 = Query1 & "idsorgente =VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"

                            commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)


                            commgeca.CommandText = Query1
                            commgeca.Parameters("@idsorgente").Value = idsogtro
                            commgeca.Parameters("@tipologia").Value = "STATINO"
                            ' In this branch the candidate code is always empty, so the
                            ' description always names the person whose code is missing.
                            Dim descevid As String = ""
                            If CodCan.Text.Trim = "" Then
                                descevid = "'CODICE CANDIDATO' MANCANTE PER " & cog.Text.Trim & " " & Nom.Text.Trim
                            End If
                            commgeca.Parameters("@descrizione").Value = descevid
                            ' The reminder's activation date is the issue date when one is
                            ' entered. Otherwise it is today's date without the time.
                            Dim adt As Date
                            If datemi.MyDate.Text <> "  /  /    " Then
                                adt = CDate(datemi.MyDate.Text)
                            Else
                                adt = CDate(Now.ToShortDateString)
                            End If

                            commgeca.Parameters("@dataattivazione").Value = Format(adt, "yyyy-MM-dd")
                        End If
                        commgeca.ExecuteNonQuery()
                        ' The log text tells a new enrolment, where the code is "0", from an edit
                        ' of an existing one.
                        If codicecandidato.Text = "0" Then sms = "ARCHIVIATO NUOVO ISCRITTO PER " & TIPOISCR.SelectedItem & " " & cog.Text & " " & Nom.Text
                        If codicecandidato.Text <> "0" Then sms = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " ISCRITTO PER " & TIPOISCR.SelectedItem

                        ' Every successful save ends with a logope row holding the operator name
                        ' from the main menu, CoOper, the person id and the operation code "GA".
                        Query1 = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                        commgeca.CommandText = Query1
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)


                        commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                        commgeca.Parameters("@azione").Value = sms
                        commgeca.Parameters("@idoperatore").Value = CoOper
                        commgeca.Parameters("@idsoggetto").Value = idsogtro
                        commgeca.Parameters("@operazione").Value = "GA"
                        commgeca.ExecuteNonQuery()

                        ' Committing only here means that either every table above is saved or,
                        ' after an exception, none is.
                        MyTrans.Commit()
                    Catch ex As Exception
                        ' The message keeps the form open, and the rollback undoes every statement
                        ' run by this click. An exception raised by Rollback itself is ignored.
                        messag = "Errore durante il salvataggio :" + Chr(10) + ex.Message
                        'Attempts to undo the component
                        Try
                            MyTrans.Rollback()
                        Catch
                            ' An exception has occurred during the Rollback process.
                        End Try
                    End Try
                    ' Runs after both commit and rollback, before the connection is closed when
                    ' the Using block ends.
                    MyTrans.Dispose()
                End Using

            Catch ex As Exception
                ' Catches failures to open the connection and anything else raised outside the
                ' inner handler.
                messag = "Errore Connessione Archivi :" + vbLf + ex.Message
            End Try
            ' The shared command is disposed on both success and failure.
            commgeca.Dispose()

            ' A non-empty messag shows the error in msgeca and keeps this form open with its data.
            ' Otherwise the saved id is placed in codicecandidatoricerca and the form is disposed.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
            Else
                'usci da modifica iscritto
                codicecandidatoricerca = idsogtro
                Me.Dispose()
            End If

        End If



    End Sub
End Class
