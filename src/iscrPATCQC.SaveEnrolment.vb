' Saves every part of a candidate's enrolment form to MySQL when the confirm button is clicked,
' all in one transaction. Permission and input checks come first. The handler then writes the
' personal record to iscritti, and the resulting candidate key gcan ties together every later row:
' request, identity document, notes, contacts, held and foreign licences, price variations, down
' payment, abilities, the main licence request, exam payment, photo and signature, the reminder
' entry and an operator log line. One command object, commgeca, is reused for every write, so each
' block rebuilds its parameter list before it executes. Any exception rolls everything back and
' shows the error in msgeca; on success the key goes to codicecandidatoricerca and the form is
' disposed.
Imports MySql.Data.MySqlClient

Partial Public Class iscrPATCQC
    Inherits Form

    ''' <summary>
    ''' Each guard at the top of this handler returns before a connection is opened. When one fails,
    ''' nothing is written and the form stays open with the user's input intact.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' A livcooper value of 1 blocks the save outright; the warning box is its only effect.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Nothing is written unless controlli returns True. There is no Else branch, so a False
        ' result simply ends the handler here.
        If controlli() = True Then
            ' The email is validated only when something was typed. A blank field is accepted and
            ' later stored as NULL in recapititel.
            If INDIEMAIL.Text.Trim <> "" Then
                If ValidaEmail(INDIEMAIL.Text.Trim) = False Then
                    MsgBox("L'indirizzo email digitato non è valido.")
                    ' Focus goes back to the email field so the user can correct it; the save must
                    ' be confirmed again afterwards.
                    INDIEMAIL.Focus()
                    Exit Sub
                End If
            End If
            ' The register check runs only when there is both a positive register number and a
            ' filled registration date. The mask text "  /  /    " is how every date control in
            ' this handler reads when empty. Val returns 0 for text that does not start with a
            ' number, so a value like "abc" skips the check.
            If ((Val(nreg.Text) > 0 And datreg.MyDate.Text <> "  /  /    ")) Then
                ' checkregistro receives the INCARICHI category, the candidate code, this form,
                ' the year of the registration date and the number. A False result stops the save
                ' before any data is touched.
                If Not (checkregistro("INCARICHI", codicecandidato.Text, Me, Year(datreg.MyDate.Text), nreg.Text)) Then
                    Exit Sub
                End If
            End If

            ' An amount in the 'Eventuale Variazione' field needs a reason. The same amount and
            ' reason are later written as the EV row of newprezzi, so this check keeps that row
            ' from getting an empty description.
            If (cost11.Text.Trim <> "" AndAlso cost11.Text > 0) And moti11.Text.Trim = "" Then
                MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                ' The user is taken to TabPage3, where the reason field lives, before the focus is
                ' set on it.
                schede.SelectedTab = TabPage3
                moti11.Focus()
                Exit Sub
            End If

            ' ric will hold the one-letter request-motive code and terzogui the value for
            ' interno.teogui. Both stay empty when the first entry of motirich (index 0) is
            ' selected, and both are written as NULL in that case.
            Dim ric = ""
            Dim terzogui As String = ""
            If motirich.SelectedIndex > 0 Then
                ' motirichcod is kept parallel to motirich, so the same index picks the matching
                ' code item. Only its first character is kept as the motive code.
                ric = motirichcod.Items(motirich.SelectedIndex).ToString.Substring(0, 1)
                ' Motive codes Z, N and U store T in teogui; every other code leaves teogui NULL.
                If ric = "Z" Or ric = "N" Or ric = "U" Then
                    terzogui = "T"
                End If
            End If
            ' gcan is the candidate key used by every table below. A code of "0" means a new
            ' candidate, so gcan stays 0 until the iscritti insert generates a key.
            Dim gcan = 0
            If codicecandidato.Text <> "0" Then
                ' For an existing candidate the code text is converted implicitly to Integer.
                ' Non-numeric text would raise here, before any connection is opened.
                gcan = codicecandidato.Text
            End If

            ' stringa is reused as the SQL text of each statement in turn. messag collects any
            ' error text, and at the end it decides whether the form closes or stays open.
            Dim stringa As String = ""
            messag = ""
            commgeca = New MySqlCommand
            Try
                ' The Using block closes the connection on every path out of it, including after a
                ' rollback.
                Using MySqlConn = New MySqlConnection(strMySqlConn)
                    MySqlConn.Open()
                    commgeca.Connection = MySqlConn
                    commgeca.Transaction = OleDbTran
                    commgeca = MySqlConn.CreateCommand
                    ' In MySQL a transaction belongs to the connection session, so every statement
                    ' run on MySqlConn until Commit or Rollback is one unit. A failure in any
                    ' later block therefore also undoes the personal data and every side table
                    ' written before it.
                    OleDbTran = MySqlConn.BeginTransaction()
                    Try


                        ' An existing candidate is upserted by cod_ana, so the same code path
                        ' serves edits. A new candidate is inserted without a key and the database
                        ' assigns one.
                        If gcan <> 0 Then
                            stringa = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                            stringa = stringa & "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                            stringa = stringa & "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                        Else
                            stringa = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"

                        End If

                        ' The ? placeholders are filled in the order the parameters are added. The
                        ' Add calls must follow the column list exactly, which is why the optional
                        ' @cod_ana is added first: it matches the first column of the upsert.
                        commgeca.CommandText = stringa
                        If gcan <> 0 Then
                            ' @cod_ana exists only in the upsert variant. Adding it for a new
                            ' candidate would bind 19 values to 18 placeholders.
                            commgeca.Parameters.Add("@cod_ana", MySqlDbType.Int32)
                        End If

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

                        If gcan <> 0 Then
                            commgeca.Parameters("@cod_ana").Value = gcan
                        End If
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        ' The diacritic flag is stored as "S" when checked and as NULL otherwise;
                        ' no negative marker is ever written.
                        If diacritico.Checked Then
                            commgeca.Parameters("@diacri").Value = "S"
                        Else
                            commgeca.Parameters("@diacri").Value = DBNull.Value
                        End If
                        ' The birth date is written without a blank check. CDate raises on an
                        ' empty or invalid mask, which lands in the inner Catch and rolls the
                        ' whole save back. The yyyy-MM-dd format matches the DATE column
                        ' regardless of the display format.
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        ' Pattern used for most text fields from here on: trimmed text is stored,
                        ' and blank input becomes DBNull, so the column holds NULL rather than an
                        ' empty string.
                        If Trim(Locn.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                        Else
                            commgeca.Parameters("@cittan").Value = DBNull.Value
                        End If
                        ' For combo boxes, index 0 counts as "no choice" and is stored as NULL.
                        ' Any other selection stores the selected item itself.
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
                        ' SEX is written as it stands, without the blank-to-NULL rule applied to
                        ' the neighbouring fields.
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

                        ' The personal record must exist before anything below runs, because every
                        ' later table references it through gcan.
                        commgeca.ExecuteNonQuery()

                        ' For a new candidate the generated key is read back before any dependent
                        ' row is written. @@IDENTITY returns the last auto-increment value
                        ' produced on this connection, which here is the iscritti row just
                        ' inserted. The result goes through ToString and is converted implicitly
                        ' to Integer.
                        If gcan = 0 Then
                            commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            gcan = commgeca.ExecuteScalar.ToString
                        End If

                        ' The request row is upserted per candidate, so edits rewrite it.
                        ' iscritti_cod_ana is left out of the UPDATE list and never changes on a
                        ' duplicate.
                        stringa = "INSERT INTO interno(patrich,iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, datareg, nreg, priv1, priv2, cambio,patapp,tippag,espagam,datpagopa,protrecu,codrecu,teogui) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) "
                        stringa = stringa & "on DUPLICATE KEY UPDATE patrich=VALUES(patrich),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),rich=VALUES(rich),datiscr=VALUES(datiscr),datareg=VALUES(datareg),nreg= VALUES(nreg)"
                        stringa = stringa & ",priv1=VALUES(priv1),priv2=VALUES(priv2), cambio=VALUES(cambio),patapp=VALUES(patapp),tippag=VALUES(tippag),espagam=VALUES(espagam),datpagopa=VALUES(datpagopa),protrecu=VALUES(protrecu),codrecu=VALUES(codrecu), teogui=VALUES(teogui)"


                        ' The parameters must be cleared before each new statement; otherwise
                        ' those left over from the previous one would be bound to the new
                        ' placeholders.
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = stringa

                        commgeca.Parameters.Add("@patrich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@codautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datiscr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@datareg", MySqlDbType.Date)
                        ' The register number is stored as a 16-bit integer, so values beyond that
                        ' range raise and roll the save back.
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
                        commgeca.Parameters.Add("@teogui", MySqlDbType.VarChar)


                        ' patrich, and further down cambio, are always written as NULL by this
                        ' save.
                        commgeca.Parameters("@patrich").Value = DBNull.Value
                        commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                        commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                        ' InStr returns a 1-based position, so any nonzero result counts as True.
                        ' "PATENTE CQC - ITALIANI" yields PC and "CQC CARD - STRANIERI" yields CC.
                        ' If an item contained both words, the later CARD test would win.
                        If InStr(tipoiscr.SelectedItem, "PATENTE") Then
                            commgeca.Parameters("@tipoiscrn").Value = "PC"
                        End If
                        If InStr(tipoiscr.SelectedItem, "CARD") Then
                            commgeca.Parameters("@tipoiscrn").Value = "CC"
                        End If
                        If ric <> "" Then
                            commgeca.Parameters("@rich").Value = ric
                        Else
                            commgeca.Parameters("@rich").Value = DBNull.Value
                        End If
                        ' The enrolment and registration dates are optional, unlike the birth
                        ' date; a blank mask becomes NULL.
                        If datiscr.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datiscr").Value = DBNull.Value
                        End If
                        If datreg.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datareg").Value = Format(CDate(datreg.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datareg").Value = DBNull.Value
                        End If
                        ' A blank register number is stored as 0 rather than NULL. CInt raises on
                        ' non-numeric text, which rolls the save back.
                        If nreg.Text.Trim <> "" Then
                            commgeca.Parameters("@nreg").Value = CInt(nreg.Text)
                        Else
                            commgeca.Parameters("@nreg").Value = 0
                        End If
                        ' Each consent is a pair of checkboxes. cok and cno become SI or NO from
                        ' whichever box is ticked, NO wins if both are ticked, and the value stays
                        ' empty (written as NULL) if neither is.
                        Dim cok As String = ""
                        If privCb1ok.Checked Then
                            cok = "SI"
                        End If
                        If privCb1no.Checked Then
                            cok = "NO"
                        End If
                        Dim cno As String = ""
                        If privCb2ok.Checked Then
                            cno = "SI"
                        End If
                        If privCb2no.Checked = True Then
                            cno = "NO"
                        End If
                        If cok <> "" Then
                            commgeca.Parameters("@priv1").Value = cok
                        Else
                            commgeca.Parameters("@priv1").Value = DBNull.Value
                        End If
                        If cno <> "" Then
                            commgeca.Parameters("@priv2").Value = cno
                        Else
                            commgeca.Parameters("@priv2").Value = DBNull.Value
                        End If

                        commgeca.Parameters("@cambio").Value = DBNull.Value
                        If patApp.Text.Trim <> "" Then
                            commgeca.Parameters("@patapp").Value = patApp.Text.Trim
                        Else
                            commgeca.Parameters("@patapp").Value = DBNull.Value
                        End If
                        If TIPPAG.SelectedIndex > 0 Then
                            ' For the payment type only the first character of the chosen item is
                            ' stored.
                            commgeca.Parameters("@tippag").Value = TIPPAG.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@tippag").Value = DBNull.Value
                        End If
                        ' PagoPA data are packed as request id, a vertical bar, then the notice
                        ' text. With both fields blank the stored value is just "|", never NULL,
                        ' so readers must split on the bar.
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
                        If terzogui <> "" Then
                            commgeca.Parameters("@teogui").Value = terzogui
                        Else
                            commgeca.Parameters("@teogui").Value = DBNull.Value
                        End If

                        commgeca.ExecuteNonQuery()

                        ' The identity-document row is upserted when at least one of its five
                        ' fields has content. tipdoc is stored as the combo's index, not its text,
                        ' so the item order in tipdoc must not change.
                        If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                            stringa = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                            stringa = stringa & "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = stringa
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)

                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            commgeca.Parameters("@tipdoc").Value = tipdoc.SelectedIndex
                            If Trim(Ndoc.Text) <> "" Then
                                commgeca.Parameters("@ndocum").Value = Trim(Ndoc.Text)
                            Else
                                commgeca.Parameters("@ndocum").Value = DBNull.Value
                            End If
                            ' Each document date is optional on its own; only filled masks are
                            ' parsed, so a blank issue date with a filled expiry is accepted.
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
                            ' When all document fields are blank and a stored row exists (nIddocum
                            ' positive), that row is deleted, so clearing the fields also clears
                            ' the database. With no stored row nothing happens.
                            If nIddocum > 0 Then
                                If tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    " Then
                                    stringa = "DELETE from documenti where iscritti_cod_ana = " & gcan
                                    commgeca.CommandText = stringa
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If

                        ' Notes follow the same rule. Non-empty text upserts the candidate's
                        ' single note row; empty text deletes it only when nIdnota shows one
                        ' exists.
                        If txtNote.Text.Trim <> "" Then
                            stringa = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                            stringa = stringa & "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = stringa
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                            commgeca.ExecuteNonQuery()
                        Else
                            If nIdnota > 0 Then
                                stringa = "DELETE from note where iscritti_cod_ana = " & gcan
                                commgeca.CommandText = stringa
                                commgeca.ExecuteNonQuery()
                            End If
                        End If

                        ' Contacts are upserted unconditionally, even when every field is blank.
                        ' Each saved candidate therefore has a recapititel row, possibly holding
                        ' only NULLs.
                        stringa = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                        stringa = stringa & "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = stringa
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@email", MySqlDbType.VarChar)

                        commgeca.Parameters("@iscritti_cod_ana").Value = gcan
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
                        ' Held-licence data are upserted when any of the six fields is filled,
                        ' including either of the two extra expiry dates scadM and scadP.
                        If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Or scadM.MyDate.Text <> "  /  /    " Or scadP.MyDate.Text <> "  /  /    " Then
                            stringa = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat, pscadm, pscadp) VALUES (?,?,?,?,?,?,?)"
                            stringa = stringa & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat), pscadm=VALUES(pscadm), pscadp=VALUES(pscadp)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = stringa
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@pscadm", MySqlDbType.Date)
                            commgeca.Parameters.Add("@pscadp", MySqlDbType.Date)

                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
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
                            If scadM.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@pscadm").Value = Format(CDate(scadM.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@pscadm").Value = DBNull.Value
                            End If
                            If scadP.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@pscadp").Value = Format(CDate(scadP.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@pscadp").Value = DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()
                        Else
                            ' Deletion needs a stored row (nIdPatenti positive) and the four main
                            ' fields blank. Reaching this Else already means all six fields tested
                            ' above are blank.
                            If nIdPatenti > 0 Then
                                If npatposs.Text.Trim = "" And emiss.MyDate.Text = "  /  /    " And luogo.Text.Trim = "" And scad.MyDate.Text = "  /  /    " Then
                                    stringa = "DELETE from patentiposs where iscritti_cod_ana = " & gcan
                                    commgeca.CommandText = stringa
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If

                        End If

                        ' Foreign licence and qualification data use the same upsert-or-delete
                        ' scheme. For this table, idcqcest indicates whether a stored row exists
                        ' to delete.
                        If npatest.Text.Trim <> "" Or cqcEstera.Text.Trim <> "" Or scadEstCQCM.MyDate.Text <> "  /  /    " Or scadEstCQCP.MyDate.Text <> "  /  /    " Or tipCQCestera.SelectedIndex > 0 Or staestCQC.SelectedIndex > 0 Then
                            stringa = "INSERT INTO cqcestere (iscritti_cod_ana, npatestera,ncqcestera, tipocqcest, scadmest, scadpest, statocqcest) VALUES (?,?,?,?,?,?,?)"
                            stringa = stringa & " ON DUPLICATE KEY UPDATE npatestera=VALUES(npatestera), ncqcestera=VALUES(ncqcestera),tipocqcest=VALUES(tipocqcest), scadmest=VALUES(scadmest), scadpest=VALUES(scadpest), statocqcest=VALUES(statocqcest)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = stringa
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatestera", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@ncqcestera", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@tipocqcest", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@scadmest", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpest", MySqlDbType.Date)
                            commgeca.Parameters.Add("@statocqcest", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            If npatest.Text.Trim <> "" Then
                                commgeca.Parameters("@npatestera").Value = npatest.Text.Trim
                            Else
                                commgeca.Parameters("@npatestera").Value = DBNull.Value
                            End If
                            If cqcEstera.Text.Trim <> "" Then
                                commgeca.Parameters("@ncqcestera").Value = cqcEstera.Text.Trim
                            Else
                                commgeca.Parameters("@ncqcestera").Value = DBNull.Value
                            End If
                            ' List positions 1, 2 and 3 of the qualification type map to M, P and
                            ' MP; position 0 is stored as NULL.
                            If tipCQCestera.SelectedIndex > 0 Then
                                If tipCQCestera.SelectedIndex = 1 Then commgeca.Parameters("@tipocqcest").Value = "M"
                                If tipCQCestera.SelectedIndex = 2 Then commgeca.Parameters("@tipocqcest").Value = "P"
                                If tipCQCestera.SelectedIndex = 3 Then commgeca.Parameters("@tipocqcest").Value = "MP"
                            Else
                                commgeca.Parameters("@tipocqcest").Value = DBNull.Value
                            End If
                            If scadEstCQCM.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadmest").Value = Format(CDate(scadEstCQCM.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadmest").Value = DBNull.Value
                            End If
                            If scadEstCQCP.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadpest").Value = Format(CDate(scadEstCQCP.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadpest").Value = DBNull.Value
                            End If
                            If staestCQC.SelectedIndex > 0 Then
                                commgeca.Parameters("@statocqcest").Value = staestCQC.SelectedItem
                            Else
                                commgeca.Parameters("@statocqcest").Value = DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()

                        Else
                            If idcqcest > 0 Then
                                If npatest.Text.Trim = "" And cqcEstera.Text.Trim = "" And scadEstCQCM.MyDate.Text = "  /  /    " And scadEstCQCP.MyDate.Text = "  /  /    " And tipCQCestera.SelectedIndex = 0 And staestCQC.SelectedIndex = 0 Then
                                    stringa = "DELETE from cqcestere where iscritti_cod_ana = " & gcan
                                    commgeca.CommandText = stringa
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If

                        End If
                        ' Price rows are rewritten only when savevariaz is True. Rows the user
                        ' removed, whose ids are queued in cmbcostrem, are deleted first; the grid
                        ' is then replayed.
                        If savevariaz = True Then
                            Dim h As Integer
                            For h = 0 To cmbcostrem.Items.Count - 1
                                ' Each item of cmbcostrem is an id of newprezzi; CInt raises on an
                                ' item that is not numeric, rolling the save back.
                                stringa = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(h).ToString)
                                commgeca.CommandText = stringa
                                commgeca.ExecuteNonQuery()
                            Next
                            ' The five parameters are created once and reused. Each grid row only
                            ' overwrites their values, while the statement text switches between
                            ' UPDATE and INSERT.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                            commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                            For h = 0 To dgPrezzi.Rows.Count - 1
                                ' Only grid rows with a value in dgModi are written; rows left
                                ' untouched keep what the database already holds.
                                If Not IsNothing(dgPrezzi.Item("dgModi", h).Value) Then

                                    ' A row with dgIdDett carries an existing newprezzi id and is
                                    ' updated in place; otherwise a new row is inserted.
                                    If Not IsNothing(dgPrezzi.Item("dgIdDett", h).Value) Then
                                        stringa = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi.Item("dgIdDett", h).Value.ToString)

                                    Else
                                        ' The ON DUPLICATE clause assigns importo and escl to
                                        ' themselves, so a key clash leaves the stored row as it
                                        ' was instead of raising an error.
                                        stringa = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    End If

                                    commgeca.CommandText = stringa
                                    commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                                    commgeca.Parameters("@descr").Value = dgPrezzi.Item("dgDescr", h).Value.ToString
                                    commgeca.Parameters("@coddett").Value = dgPrezzi.Item("dgMulti", h).Value.ToString
                                    ' CDbl parses the amount with the current culture; an amount
                                    ' that cannot be parsed raises and undoes the whole save.
                                    commgeca.Parameters("@importo").Value = CDbl(dgPrezzi.Item("dgImp", h).Value.ToString)
                                    If Not IsNothing(dgPrezzi.Item("dgCompr", h).Value) Then
                                        commgeca.Parameters("@escl").Value = dgPrezzi.Item("dgCompr", h).Value.ToString
                                    Else
                                        commgeca.Parameters("@escl").Value = DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()

                                End If
                            Next
                            ' The 'Eventuale Variazione' amount is its own newprezzi row with
                            ' coddett EV. With a known id in txtidvariaz, a blank amount deletes
                            ' that row and a filled one updates it. Without an id, a row is
                            ' inserted only if an amount was typed.
                            If txtidvariaz.Text.Trim <> "" Then
                                If cost11.Text.Trim = "" Then
                                    stringa = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                    commgeca.CommandText = stringa
                                    commgeca.ExecuteNonQuery()
                                Else
                                    stringa = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                    commgeca.CommandText = stringa
                                    commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                                    ' The reason text required by the check at the top becomes the
                                    ' row description.
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()

                                End If

                            Else
                                If cost11.Text <> "" Then
                                    stringa = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    commgeca.CommandText = stringa
                                    commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()

                                End If

                            End If
                        End If

                        ' A new down payment typed in impoold is booked in contab only when the
                        ' amount is positive. The date comes from dataaccold, and CDate raises if
                        ' that field is blank; the operator id comes from CoOper.
                        If impoold.Text <> "" Then
                            Dim newid As Integer = 0
                            If impoold.Text > 0 Then
                                stringa = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"
                                commgeca.CommandText = stringa
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                                commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                                commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)
                                commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                                commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                                commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                                commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                                ' idcausale receives the index of the selected item in
                                ' cmbCausaliCod, not its text.
                                commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                                commgeca.ExecuteNonQuery()
                                ' When a reason is typed, the contab id just generated is read
                                ' with @@IDENTITY and used to link the notecontab row. The read
                                ' must come straight after the contab insert, before another
                                ' insert on this connection replaces that value.
                                If txtCausale.Text.Trim <> "" Then
                                    commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                    newid = commgeca.ExecuteScalar.ToString
                                    stringa = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                    commgeca.CommandText = stringa
                                    commgeca.Parameters.Clear()
                                    commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                    commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                    commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                    commgeca.Parameters("@acc_idacconto").Value = newid
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If

                        ' The abilities loop reuses one parameter set for every ability and only
                        ' reassigns values per pass.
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
                        ' matrPatP, matrANN, matrPatPData and tuttelepat are indexed in parallel:
                        ' entry i of each describes the same ability, so they must stay the same
                        ' length and order.
                        For i As Integer = 0 To matrPatP.Count - 1
                            If matrPatP.Item(i).Checked = True Then
                                stringa = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore ) VALUES (?,?,?,?,?,?,?,?,?)"
                                stringa = stringa & " On DUPLICATE KEY UPDATE annotaz1= VALUES(annotaz1), annotaz2=VALUES(annotaz2),annotaz3=VALUES(annotaz3),annotaz4=VALUES(annotaz4),annotaz5=VALUES(annotaz5),dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore)"

                                commgeca.CommandText = stringa
                                commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                                ' The ability code is the checkbox name without its first three
                                ' characters; a checkbox named abcCE, for example, would give CE.
                                commgeca.Parameters("@tipo").Value = matrPatP.Item(i).Name.Substring(3)
                                ' Each ability has five annotation combos. Index 0 means no
                                ' annotation and is stored as NULL.
                                If matrANN(i)(0).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz1").Value = matrANN(i)(0).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz1").Value = DBNull.Value
                                End If
                                If matrANN(i)(1).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz2").Value = matrANN(i)(1).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz2").Value = DBNull.Value
                                End If
                                If matrANN(i)(2).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz3").Value = matrANN(i)(2).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz3").Value = DBNull.Value
                                End If
                                If matrANN(i)(3).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz4").Value = matrANN(i)(3).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz4").Value = DBNull.Value
                                End If
                                If matrANN(i)(4).SelectedIndex > 0 Then
                                    commgeca.Parameters("@annotaz5").Value = matrANN(i)(4).SelectedItem
                                Else
                                    commgeca.Parameters("@annotaz5").Value = DBNull.Value
                                End If
                                ' The ability date is optional; a blank mask stores NULL.
                                If matrPatPData(i).MyDate.Text <> "  /  /    " Then
                                    commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(i).MyDate.Text), "yyyy-MM-dd")
                                Else
                                    commgeca.Parameters("@dataabilita").Value = DBNull.Value
                                End If

                                If matrPatP.Item(i).Checked = True Then
                                    ' Every row written by this loop carries the indicator P.
                                    commgeca.Parameters("@indicatore").Value = "P"
                                End If
                                commgeca.ExecuteNonQuery()
                            End If

                            ' Unticking an ability that already has a stored row (codab positive)
                            ' deletes that row by its idabili. Unticked abilities with no stored
                            ' row are skipped.
                            If matrPatP.Item(i).Checked = False And tuttelepat(i).codab > 0 Then
                                commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(i).codab
                                commgeca.ExecuteNonQuery()
                            End If
                        Next
                        ' The main request row has 30 columns, 30 placeholders and 30 parameters
                        ' added in the same order. A new column needs matching changes in the
                        ' column list, the placeholder count, the UPDATE list and the Add calls.
                        stringa = "INSERT INTO patentiCQC (iscritti_cod_ana,protprec, protpat, provcorso, autcorso, tipocorso,tipocqc,ncqccard,"
                        stringa = stringa & "c1, c1e, d1, d1e, c, ce, d, de, datains, datapre, datavar, dataapp, stato, protocollo, dafincorso,"
                        stringa = stringa & "mctc,provcia,siglacia,cmodulo,cdecreto,dcomun,diniz) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) On DUPLICATE KEY UPDATE "
                        stringa = stringa & "protprec=VALUES(protprec), protpat=VALUES(protpat), provcorso=VALUES(provcorso), autcorso= VALUES(autcorso), tipocorso= VALUES(tipocorso),tipocqc=VALUES(tipocqc),ncqccard=VALUES(ncqccard),"
                        stringa = stringa & "c1=VALUES(c1), c1e=VALUES(c1e), d1=VALUES(d1), d1e=VALUES(d1e), c=VALUES(c), ce=VALUES(CE), d=VALUES(d), de=VALUES(de), datains=VALUES(datains),"
                        stringa = stringa & "datapre=VALUES(datapre), datavar=VALUES(datavar), dataapp=VALUES(dataapp), stato=VALUES(stato), protocollo=VALUES(protocollo), dafincorso=VALUES(dafincorso),mctc=VALUES(mctc),provcia=values(PROVCIA),siglacia=values(SIGLACIA),cmodulo=values(cmodulo),cdecreto=values(cdecreto),dcomun=values(dcomun),diniz=values(diniz)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = stringa
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@protprec", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@protpat", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provcorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@autcorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipocorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@c1", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@c1e", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@d1", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@d1e", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@c", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@ce", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@d", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@de", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@datains", MySqlDbType.Date)
                        commgeca.Parameters.Add("@datapre", MySqlDbType.Date)
                        commgeca.Parameters.Add("@datavar", MySqlDbType.Date)
                        commgeca.Parameters.Add("@dataapp", MySqlDbType.Date)
                        commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dafincorso", MySqlDbType.Date)
                        commgeca.Parameters.Add("@mctc", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provcia", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglacia", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmodulo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cdecreto", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dcomun", MySqlDbType.Date)
                        commgeca.Parameters.Add("@diniz", MySqlDbType.Date)

                        commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                        If Trim(protprec.Text) <> "" Then
                            commgeca.Parameters("@protprec").Value = protprec.Text.Trim
                        Else
                            commgeca.Parameters("@protprec").Value = DBNull.Value
                        End If
                        If Trim(protrichpat.Text) <> "" Then
                            commgeca.Parameters("@protpat").Value = protrichpat.Text.Trim
                        Else
                            commgeca.Parameters("@protpat").Value = DBNull.Value
                        End If
                        If provcorso.SelectedIndex > 0 Then
                            commgeca.Parameters("@provcorso").Value = provcorso.SelectedItem
                        Else
                            commgeca.Parameters("@provcorso").Value = DBNull.Value
                        End If
                        If Trim(autcorso.Text) <> "" Then
                            commgeca.Parameters("@autcorso").Value = autcorso.Text.Trim
                        Else
                            commgeca.Parameters("@autcorso").Value = DBNull.Value
                        End If
                        ' For the course type only the first character of the chosen item is
                        ' stored; index 0 gives NULL.
                        If tipcorso.SelectedIndex = 0 Then
                            commgeca.Parameters("@tipocorso").Value = DBNull.Value
                        Else
                            commgeca.Parameters("@tipocorso").Value = tipcorso.SelectedItem.ToString.Substring(0, 1)
                        End If

                        ' Positions 1, 2 and 3 of the requested qualification type map to M, P and
                        ' MP, as for the foreign one.
                        If tipcqcrich.SelectedIndex > 0 Then
                            If tipcqcrich.SelectedIndex = 1 Then
                                commgeca.Parameters("@tipocqc").Value = "M"
                            End If
                            If tipcqcrich.SelectedIndex = 2 Then
                                commgeca.Parameters("@tipocqc").Value = "P"
                            End If
                            If tipcqcrich.SelectedIndex = 3 Then
                                commgeca.Parameters("@tipocqc").Value = "MP"
                            End If
                        Else
                            commgeca.Parameters("@tipocqc").Value = DBNull.Value
                        End If

                        If Trim(ncqccard.Text) <> "" Then
                            commgeca.Parameters("@ncqccard").Value = ncqccard.Text.Trim
                        Else
                            commgeca.Parameters("@ncqccard").Value = DBNull.Value
                        End If

                        ' Each category checkbox is stored as a true/false flag in a 16-bit
                        ' column, so unchecked categories are written explicitly rather than left
                        ' NULL.
                        If AbiC1.Checked Then
                            commgeca.Parameters("@c1").Value = True
                        Else
                            commgeca.Parameters("@c1").Value = False
                        End If
                        If AbiC1E.Checked Then
                            commgeca.Parameters("@c1e").Value = True
                        Else
                            commgeca.Parameters("@c1e").Value = False
                        End If
                        If AbiD1.Checked Then
                            commgeca.Parameters("@d1").Value = True
                        Else
                            commgeca.Parameters("@d1").Value = False
                        End If
                        If AbiD1E.Checked Then
                            commgeca.Parameters("@d1e").Value = True
                        Else
                            commgeca.Parameters("@d1e").Value = False
                        End If
                        If AbiC.Checked Then
                            commgeca.Parameters("@c").Value = True
                        Else
                            commgeca.Parameters("@c").Value = False
                        End If
                        If AbiCE.Checked Then
                            commgeca.Parameters("@cE").Value = True
                        Else
                            commgeca.Parameters("@ce").Value = False
                        End If
                        If AbiD.Checked Then
                            commgeca.Parameters("@d").Value = True
                        Else
                            commgeca.Parameters("@d").Value = False
                        End If
                        If AbiDE.Checked Then
                            commgeca.Parameters("@de").Value = True
                        Else
                            commgeca.Parameters("@de").Value = False
                        End If
                        If datpatins.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datains").Value = Format(CDate(datpatins.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datains").Value = DBNull.Value
                        End If
                        If DatPatpre.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datapre").Value = Format(CDate(DatPatpre.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datapre").Value = DBNull.Value
                        End If
                        If datpatvar.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datavar").Value = Format(CDate(datpatvar.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datavar").Value = DBNull.Value
                        End If
                        If datpatApp.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@dataapp").Value = Format(CDate(datpatApp.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@dataapp").Value = DBNull.Value
                        End If
                        ' The request state is the first character of the item at the same index
                        ' in statorichiestacod, a list kept parallel to statorichiesta.
                        If statorichiesta.SelectedIndex > 0 Then
                            commgeca.Parameters("@stato").Value = Mid(statorichiestacod.Items(statorichiesta.SelectedIndex), 1, 1)
                        Else
                            commgeca.Parameters("@stato").Value = DBNull.Value
                        End If
                        If Trim(propat.Text) <> "" Then
                            commgeca.Parameters("@protocollo").Value = propat.Text
                        Else
                            commgeca.Parameters("@protocollo").Value = DBNull.Value
                        End If
                        If datfincorso.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@dafincorso").Value = Format(CDate(datfincorso.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@dafincorso").Value = DBNull.Value
                        End If

                        ' mctc is stored only when the prefix has exactly two characters after
                        ' trimming; any other length becomes NULL.
                        If prefprot.Text.Trim.Length = 2 Then
                            commgeca.Parameters("@mctc").Value = prefprot.Text
                        Else
                            commgeca.Parameters("@mctc").Value = DBNull.Value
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
                        ' The module and decree combos follow the index-0-is-NULL rule like the
                        ' other lists.
                        If cbModulo.SelectedIndex > 0 Then
                            commgeca.Parameters("@cmodulo").Value = cbModulo.SelectedItem.ToString
                        Else
                            commgeca.Parameters("@cmodulo").Value = DBNull.Value
                        End If
                        If cbdecreto.SelectedIndex > 0 Then
                            commgeca.Parameters("@cdecreto").Value = cbdecreto.SelectedItem
                        Else
                            commgeca.Parameters("@cdecreto").Value = DBNull.Value
                        End If
                        If dComun.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@dcomun").Value = Format(CDate(dComun.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@dcomun").Value = DBNull.Value
                        End If
                        If dInizio.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@diniz").Value = Format(CDate(dInizio.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@diniz").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()

                        ' The exam payment row is written unless there is neither a stored row
                        ' (nidpagesa zero) nor a request id. Clearing the id on a stored row
                        ' therefore rewrites it as "|" plus the notice text instead of deleting
                        ' it.
                        If Not (nidpagesa = 0 And IdRichpaes.Text.Trim = "") Then
                            stringa = "INSERT INTO pagamesami (iscritti_cod_ana, allpagopa) VALUES (?,?) on duplicate key update "
                            stringa = stringa & " iscritti_cod_ana=VALUES(iscritti_cod_ana), allpagopa=VALUES(allpagopa)"
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@allpagopa", MySqlDbType.VarChar)
                            commgeca.CommandText = stringa
                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            commgeca.Parameters("@allpagopa").Value = IdRichpaes.Text.Trim & "|" & pagopaes.Text.Trim
                            commgeca.ExecuteNonQuery()
                        End If

                        ' The photo and signature are written only when they changed. The Tag of
                        ' each delete button marks the change: "S" with an image present means a
                        ' new image to store as bytes, and "E" with no image means the stored one
                        ' is to be cleared.
                        Dim cambiasign As Boolean = False
                        Dim cambiafoto As Boolean = False
                        Dim vetfoto() As Byte = Nothing
                        Dim vetf() As Byte = Nothing

                        If foto.Image IsNot Nothing Then
                            If delfoto.Tag = "S" Then
                                cambiafoto = True
                                vetfoto = CopyImageToByteArray(foto.Image)
                            End If
                        Else
                            If delfoto.Tag = "E" Then
                                cambiafoto = True
                            End If
                        End If
                        If firma.Image IsNot Nothing Then
                            If delfirma.Tag = "S" Then
                                vetf = CopyImageToByteArray(firma.Image)
                                cambiasign = True
                            End If
                        Else
                            If delfirma.Tag = "E" Then
                                cambiasign = True
                            End If
                        End If
                        ' The statement names only the changed columns, so an unchanged photo or
                        ' signature keeps its stored value when the row already exists.
                        If cambiafoto = True Or cambiasign = True Then
                            commgeca.Parameters.Clear()
                            If cambiasign = True And cambiafoto = True Then

                                stringa = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) On DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                            Else
                                If cambiafoto = True And cambiasign = False Then
                                    stringa = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) On DUPLICATE KEY UPDATE foto= VALUES(foto)"
                                End If
                                If cambiafoto = False And cambiasign = True Then
                                    stringa = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) On DUPLICATE KEY UPDATE firma= VALUES(firma)"
                                End If
                            End If
                            commgeca.CommandText = stringa
                            ' Parameters are added in the column order of whichever statement was
                            ' chosen: photo, then signature, then the key.
                            If cambiafoto = True Then
                                commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                            End If
                            If cambiasign = True Then
                                commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                            End If
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            ' "E" writes NULL to clear the stored image, and "S" writes the bytes
                            ' copied from the picture box above.
                            If delfoto.Tag = "E" Then
                                commgeca.Parameters("@foto").Value = DBNull.Value
                            End If
                            If delfoto.Tag = "S" Then
                                commgeca.Parameters("@foto").Value = vetfoto
                            End If

                            If delfirma.Tag = "E" Then
                                commgeca.Parameters("@firma").Value = DBNull.Value
                            End If
                            If delfirma.Tag = "S" Then
                                commgeca.Parameters("@firma").Value = vetf
                            End If
                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            commgeca.ExecuteNonQuery()
                        End If

                        ' evidenz decides whether this candidate's PATENTE reminder is created or
                        ' kept (INSERISCI) or removed (CANCELLA). It starts as INSERISCI, and each
                        ' rule below can only switch it to CANCELLA.
                        Dim evidenz As String = "INSERISCI"
                        Dim dtb = New DataTable
                        stringa = "Select npatente from rilasci WHERE iscritti_cod_ana = " & gcan
                        ' A separate command is used for the read. The reader is closed by its
                        ' Using block before commgeca runs again, because a MySQL connection
                        ' allows only one open reader at a time.
                        Dim comman2 = New MySqlCommand(stringa, MySqlConn)
                        Using reader As MySqlDataReader = comman2.ExecuteReader()
                            dtb.Load(reader)
                        End Using
                        If dtb.Rows.Count > 0 Then
                            ' Only the first rilasci row is looked at: a non-null licence number
                            ' there means the licence is already recorded, so no reminder is
                            ' needed.
                            If Not IsDBNull(dtb.Rows(0).Item("npatente")) Then
                                evidenz = "CANCELLA"
                            End If
                        End If
                        dtb.Dispose()
                        comman2.Dispose()

                        ' Unless the candidate is archived, the surname, name and birth date are
                        ' mirrored into iscritnew, keyed by the same candidate key.
                        If iscrarchiviato = False Then
                            stringa = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                            commgeca.CommandText = stringa
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                            commgeca.Parameters("@iscritti_cod_ana").Value = gcan
                            commgeca.Parameters("@cogn").Value = cog.Text.Trim
                            commgeca.Parameters("@nom").Value = Nom.Text.Trim
                            commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                            commgeca.ExecuteNonQuery()
                        End If

                        ' Request motives whose text contains ESAM or REVISIONE never get a
                        ' reminder.
                        If InStr(motirich.SelectedItem.ToString, "ESAM") Or InStr(motirich.SelectedItem.ToString, "REVISIONE") Then
                            evidenz = "CANCELLA"
                        End If
                        ' The reminder is also dropped when there is no protocol or no state, or
                        ' when the state is anything other than INSERITA, APPROVATA or RILASCIATA.
                        If propat.Text.Trim = "" Or statorichiesta.SelectedIndex = 0 Then
                            evidenz = "CANCELLA"
                        Else
                            If propat.Text.Trim <> "" And statorichiesta.SelectedIndex > 0 Then
                                If statorichiesta.SelectedItem <> "INSERITA".ToUpper And statorichiesta.SelectedItem <> "APPROVATA" And statorichiesta.SelectedItem <> "RILASCIATA" Then
                                    evidenz = "CANCELLA"
                                End If
                            End If
                        End If
                        commgeca.Parameters.Clear()
                        If evidenz = "CANCELLA" Then
                            ' Chr(34) wraps PATENTE in double quotes, which MySQL reads as a
                            ' string literal in its default SQL mode.
                            stringa = "DELETE from evidenze WHERE idsorgente = " & gcan & " And tipologia = " & Chr(34) & "PATENTE" & Chr(34)
                            commgeca.CommandText = stringa
                            commgeca.ExecuteNonQuery()

                        Else
                            If InStr(motirich.SelectedItem.ToString, "ESAM") = 0 And InStr(motirich.SelectedItem.ToString, "REVISIONE") = 0 Then
                                stringa = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) On DUPLICATE KEY UPDATE "
                                stringa = stringa & "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                                commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                                commgeca.CommandText = stringa
                                commgeca.Parameters("@idsorgente").Value = gcan
                                commgeca.Parameters("@tipologia").Value = "PATENTE"
                                Dim descrev As String = ""
                                ' The description depends on the exact enrolment-type text. For
                                ' any other type only the surname and name are stored.
                                If tipoiscr.SelectedItem = "PATENTE CQC - ITALIANI" Then
                                    descrev = "ARCHIVIARE DATI NUOVA PATENTE CQC RILASCIATA DI "
                                End If
                                If tipoiscr.SelectedItem = "CQC CARD - STRANIERI" Then
                                    descrev = "ARCHIVIARE DATI NUOVA CQC CARD RILASCIATA DI "
                                End If
                                descrev = descrev & cog.Text & " " & Nom.Text
                                commgeca.Parameters("@descrizione").Value = descrev
                                ' The reminder activates 15 days after the insertion date, or
                                ' after today when that date is blank. Day 20 of a 30-day month,
                                ' for example, moves to day 5 of the next month.
                                Dim datprog As Date
                                If datpatins.MyDate.Text <> "  /  /    " Then
                                    datprog = CDate(datpatins.MyDate.Text)
                                Else
                                    datprog = CDate(Now.ToShortDateString)
                                End If
                                datprog = datprog.AddDays(15)
                                commgeca.Parameters("@dataattivazione").Value = Format(datprog, "yyyy-MM-dd")
                                commgeca.ExecuteNonQuery()
                            End If

                        End If


                        ' qui lo storico 
                        Dim dellog As String = ""
                        ' The log text tells a new candidate from an edit by the original code
                        ' text. That text is still "0" for a new candidate even though gcan now
                        ' holds the generated key.
                        If codicecandidato.Text = "0" Then
                            dellog = "ARCHIVIATO NUOVO ISCRITTO PER " & tipoiscr.SelectedItem &
                                     " " & cog.Text & " " & Nom.Text
                        End If
                        If codicecandidato.Text <> "0" Then
                            dellog = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text &
                                     " ISCRITTO PER " & tipoiscr.SelectedItem
                        End If
                        stringa = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                        commgeca.CommandText = stringa
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)
                        ' Each log row records the operator name shown in frmmenu, the operator id
                        ' CoOper, the candidate key and the fixed operation code GA.
                        commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                        commgeca.Parameters("@azione").Value = dellog
                        commgeca.Parameters("@idoperatore").Value = CoOper
                        commgeca.Parameters("@idsoggetto").Value = gcan
                        commgeca.Parameters("@operazione").Value = "GA"
                        commgeca.ExecuteNonQuery()

                        ' The commit is reached only after every statement above has run; none of
                        ' the changes are visible to other sessions before this point.
                        OleDbTran.Commit()
                    Catch ex As Exception
                        ' Any failure inside the transaction ends here. The message is kept for
                        ' display and a rollback is attempted; an error from the rollback itself
                        ' is ignored so that the original message is the one shown.
                        messag = "Errore durante il salvataggio :" & Chr(10) & ex.Message
                        Try
                            OleDbTran.Rollback()
                        Catch ext As Exception
                        End Try
                    End Try
                    OleDbTran.Dispose()

                End Using
            Catch ex As Exception
                ' Reached when the connection cannot be opened or the transaction cannot be
                ' started, before anything has been written.
                messag = "Errore Connessione Archivi :" & Chr(10) & ex.Message
            End Try
            commgeca.Dispose()
            ' With an error the form stays open with all its input, so the user can correct it and
            ' save again.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()

            Else
                ' On success the candidate key, generated or existing, is placed in
                ' codicecandidatoricerca before the form is disposed, which also closes it.
                codicecandidatoricerca = gcan
                Me.Dispose()
            End If
        End If

    End Sub


End Class
