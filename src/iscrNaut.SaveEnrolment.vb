Imports MySql.Data.MySqlClient

Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the whole enrolment form in one MySQL transaction. It first runs the permission check,
    ''' then controlli, the email check and the variation check. It then derives categ and the key
    ''' c, opens a connection and writes these tables in order, each where its condition holds:
    ''' iscritti, iscritnew, interno, patentiposs, documenti, note, recapititel, newprezzi, contab
    ''' with notecontab, fotodb and logope. Commit comes only after all of them. Any exception sets
    ''' messag and leaves the data uncommitted. Afterwards messag decides between showing the error
    ''' dialog and disposing the form with the key in codicecandidatoricerca.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' Operators with livcooper equal to 1 are refused before any check runs or any connection
        ' opens.
        If livcooper = 1 Then
            ' The warning has only an OK button and the handler returns straight after it, so no
            ' field is read, changed or focused for these operators.
            Dim messaggio = "Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati."
            Dim title = "Ge.C.A. Future - Sicurezza Account"
            Dim style = MessageBoxIcon.Warning
            Dim buttons = MessageBoxButtons.OK
            MessageBox.Show(messaggio, title, buttons, style)
            Exit Sub
        End If
        ' azione stays empty until just before the logope insert, where its text is chosen by
        ' whether codicecandidato was "0".
        Dim azione As String
        Dim categ As String
        ' c is the iscritti key. Every statement after the first one writes it into
        ' iscritti_cod_ana, and it is also the subject recorded in the log row.
        Dim c As Integer
        Dim strsql As String
        azione = ""
        ' When controlli returns False nothing is saved and nothing further is shown from here.
        If controlli() Then
            'controllo validita email
            If INDIEMAIL.Text.Trim <> "" AndAlso ValidaEmail(INDIEMAIL.Text.Trim) = False Then
                ' The format is checked only when the trimmed field is not empty, so an empty
                ' email passes and is later stored as NULL in recapititel. On a bad address the
                ' focus goes back to the field and nothing is written.
                MsgBox("L'indirizzo email digitato non è valido.")
                INDIEMAIL.Focus()
                Exit Sub
            End If
            ' A reason is required only for an amount above zero. Zero or a negative amount can be
            ' saved without one.
            If cost11.Text.Trim <> "" AndAlso CDbl(cost11.Text) > 0 And moti11.Text.Trim = "" Then
                ' cost11 and moti11 are the same values that may later be written as the "EV" row
                ' of newprezzi. Checking here keeps that row from being stored with an amount
                ' above zero and no reason.
                MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                schede.SelectedTab = TabPage3
                ' The tab is selected before Focus is called, because a control on a tab page that
                ' is not shown cannot take the focus.
                moti11.Focus()
                Exit Sub
            End If
            ' categ is the licence category without its "CATEGORIA " prefix, or a single space
            ' when none is chosen, followed by the first letter of tipP and of tipUP. For example,
            ' "CATEGORIA A" with items starting "X" and "Y" gives "AXY", and no category gives "
            ' XY".
            categ = ""
            ' Index 0 of catp counts as no category, which is why the test is greater than zero
            ' rather than not negative.
            If catp.SelectedIndex > 0 Then
                ' Replace removes every occurrence of "CATEGORIA ", not only a leading one, and
                ' the rest of the item text is kept whole, so its length decides how long categ
                ' becomes.
                categ = catp.SelectedItem.ToString.Replace("CATEGORIA ", "")
            Else
                ' The single space keeps the two letters added next at the second and third
                ' positions, the same places they take when a one-character category is chosen.
                categ = " "
            End If
            ' tipP and tipUP must have a selected item here, otherwise SelectedItem is Nothing and
            ' the save stops before the connection opens.
            categ = categ & tipP.SelectedItem.ToString.Substring(0, 1)
            categ = categ & tipUP.SelectedItem.ToString.Substring(0, 1)
            ' c is reset to 0 on every click, so a key from an earlier attempt is never carried
            ' into this save.
            c = 0
            ' codicecandidato "0" marks a new candidate. c stays 0 until the insert returns its
            ' key.
            If codicecandidato.Text <> "0" Then
                ' Any text other than "0" goes through CInt and becomes the key for the update
                ' path of every table written below.
                c = CInt(codicecandidato.Text)
            End If
            strsql = ""
            ' messag is the outcome flag: it stays empty only when the commit is reached.
            messag = ""
            ' Salvataggio scheda
            '
            commgeca = New MySqlCommand
            Try

                ' The Using block closes the connection on every way out, including when an
                ' exception leaves it, after the inner Try has committed or left the work
                ' uncommitted.
                Using conn As New MySqlConnection(strMySqlConn)

                    ' If Open fails, control goes straight to the outer Catch and messag reports a
                    ' connection error. No statement has run at that point.
                    conn.Open()
                    ' 
                    commgeca.Connection = conn

                    ' Start a local transaction
                    commgeca.Transaction = OleDbTran
                    ' From here on commgeca is a command created by conn, so every statement below
                    ' runs on this one connection. The @@IDENTITY reads depend on that.
                    commgeca = conn.CreateCommand

                    ' OleDbTran holds the transaction that the Commit and Rollback below act on.
                    ' Every write after this line belongs to it until one of them runs.
                    OleDbTran = conn.BeginTransaction
                    ' The inner Try covers every statement, so a failure in any table leaves none
                    ' of the writes to the other tables committed.
                    Try
                        '
                        ' tabella iscritti
                        '
                        If c <> 0 Then
                            ' For an existing candidate the key is sent explicitly and the
                            ' duplicate-key clause rewrites every other listed column, so the row
                            ' is overwritten in place. cod_ana itself is not in the update list.
                            strsql = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                            strsql = strsql & "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                            strsql = strsql & "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                        Else
                            ' For a new candidate cod_ana is left out of the column list. The
                            ' value the database gives the row is read back right after this
                            ' statement.
                            strsql = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        End If
                        ' The text and the parameters must agree in count: 19 placeholders for an
                        ' existing candidate and 18 for a new one.
                        commgeca.CommandText = strsql

                        ' @cod_ana is added first, and only for an existing candidate, so the
                        ' parameters keep the same order as the column list.
                        If c <> 0 Then
                            commgeca.Parameters.Add("@cod_ana", MySqlDbType.Int32)
                        End If
                        ' Each parameter is bound by its position, not its name. A column added to
                        ' the SQL therefore needs its parameter added at the same point in this
                        ' list.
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

                        If c <> 0 Then
                            commgeca.Parameters("@cod_ana").Value = c
                        End If
                        ' cog and Nom are stored trimmed and without an empty check, so empty text
                        ' is saved as an empty string rather than NULL.
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        ' Only "S" or NULL is ever stored for diacri, never a negative letter.
                        If diacritico.Checked = True Then
                            commgeca.Parameters("@diacri").Value = "S"
                        Else
                            commgeca.Parameters("@diacri").Value = DBNull.Value
                        End If
                        ' The birth date is required. CDate parses it with the current culture,
                        ' and it is sent as "yyyy-MM-dd" whatever the culture.
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        ' Most text fields follow one rule. The trimmed text is stored when
                        ' anything is left after Trim, otherwise NULL, so input made only of
                        ' spaces becomes NULL.
                        If Trim(Locn.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                        Else
                            commgeca.Parameters("@cittan").Value = DBNull.Value
                        End If
                        ' Index 0 of these combos is the empty choice and is stored as NULL.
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
                        ' SEX is sent without any empty check, so its current value is stored as
                        ' it stands.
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
                        ' For a new candidate this insert must run before any table keyed on c,
                        ' because c is still 0 until the read that follows.
                        commgeca.ExecuteNonQuery()
                        '
                        ' reperisce il nuovo codice se inserimento
                        ' 18/01/2016 modificata la query e la lettura
                        If c = 0 Then
                            ' In MySQL, @@IDENTITY returns the last id generated on this
                            ' connection, so this read must stay directly after the iscritti
                            ' insert and before any other insert. Every later table is keyed on
                            ' the c it yields.
                            commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            ' ExecuteScalar returns an object that is turned into text and then
                            ' into an Integer. For example, a returned 1234 gives c = 1234,
                            ' replacing the 0 used so far.
                            c = CInt(commgeca.ExecuteScalar().ToString())
                        End If
                        '
                        ' eventuali modifica tabella iscritnew
                        If iscrarchiviato = False Then
                            ' iscritnew gets cog, Nom and the birth date for c only while
                            ' iscrarchiviato is False. On a key clash its update brings those
                            ' three columns in line with the iscritti values just written.
                            strsql = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                            commgeca.CommandText = strsql
                            ' The command is reused, so the previous statement's parameters must
                            ' be cleared before new ones are added.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                            commgeca.Parameters("@iscritti_cod_ana").Value = c
                            commgeca.Parameters("@cogn").Value = cog.Text.Trim
                            commgeca.Parameters("@nom").Value = Nom.Text.Trim
                            ' The date is parsed from the same datn text as for iscritti, so both
                            ' tables receive the same value.
                            commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                            commgeca.ExecuteNonQuery()
                        End If
                        '
                        ' INSERISCE O MODIFICA
                        '
                        strsql = "INSERT INTO interno(patrich,iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, priv1, priv2,teogui,categpat,cambio,anoes,patapp) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?) "
                        strsql = strsql & "on DUPLICATE KEY UPDATE patrich=VALUES(patrich),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),rich=VALUES(rich),datiscr=VALUES(datiscr)"
                        strsql = strsql & ",priv1=VALUES(priv1),priv2=VALUES(priv2),teogui=VALUES(teogui),categpat=VALUES(categpat),cambio=VALUES(cambio),anoes=VALUES(anoes),patapp=VALUES(patapp)"
                        ' The parameters are cleared again here because the iscritnew block may
                        ' have been skipped, and the iscritti parameters would otherwise still be
                        ' attached to the command.
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = strsql
                        commgeca.Parameters.Add("@patrich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@codautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rich", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datiscr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@priv1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@priv2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@teogui", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@categpat", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cambio", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@anoes", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@patapp", MySqlDbType.VarChar)
                        If catr.SelectedIndex > 0 Then
                            ' catr goes through the same prefix stripping as catp, but only the
                            ' remaining text is stored, without the letters that categ adds.
                            commgeca.Parameters("@patrich").Value = catr.SelectedItem.ToString.Replace("CATEGORIA ", "")
                        Else
                            commgeca.Parameters("@patrich").Value = DBNull.Value
                        End If
                        commgeca.Parameters("@iscritti_cod_ana").Value = c
                        commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                        ' This form always saves a "PN" enrolment with teogui "N".
                        commgeca.Parameters("@tipoiscrn").Value = "PN"
                        If motRich.SelectedIndex > 0 Then
                            ' Only the first character of the motRich item is stored. Index 0
                            ' again means none and is stored as NULL.
                            commgeca.Parameters("@rich").Value = motRich.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@rich").Value = DBNull.Value
                        End If
                        ' The literal is the text of an unfilled date mask. Any other text,
                        ' including a partly typed date, goes to CDate, and an invalid date aborts
                        ' and rolls back the whole save.
                        If datiscr.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datiscr").Value = DBNull.Value
                        End If
                        ' If both radio buttons report checked, "NO" wins because it is tested
                        ' last. With neither checked the column is stored as NULL.
                        Dim privcb1 As String = ""
                        If privCb1ok.Checked = True Then
                            privcb1 = "SI"
                        End If
                        If privCb1no.Checked = True Then
                            privcb1 = "NO"
                        End If
                        Dim privcb2 As String = ""
                        If privCb2ok.Checked = True Then
                            privcb2 = "SI"
                        End If
                        If privCb2no.Checked = True Then
                            privcb2 = "NO"
                        End If
                        If privcb1 <> "" Then
                            commgeca.Parameters("@priv1").Value = privcb1
                        Else
                            commgeca.Parameters("@priv1").Value = DBNull.Value
                        End If
                        If privcb2 <> "" Then
                            commgeca.Parameters("@priv2").Value = privcb2
                        Else
                            commgeca.Parameters("@priv2").Value = DBNull.Value
                        End If
                        commgeca.Parameters("@teogui").Value = "N"
                        ' categpat is never NULL, since categ always holds at least the two
                        ' letters taken from tipP and tipUP.
                        commgeca.Parameters("@categpat").Value = categ
                        ' tipR and tipUR must have a selected item. Only their first letter is
                        ' stored.
                        commgeca.Parameters("@cambio").Value = tipR.SelectedItem.ToString.Substring(0, 1)
                        commgeca.Parameters("@anoes").Value = tipUR.SelectedItem.ToString.Substring(0, 1)
                        ' patApp is stored as typed and not trimmed. Only completely empty text
                        ' becomes NULL.
                        If patApp.Text <> "" Then
                            commgeca.Parameters("@patapp").Value = patApp.Text
                        Else
                            commgeca.Parameters("@patapp").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()
                        '
                        ' tabella patentiposs
                        ' inserimento se ci sono dati
                        If npatpossn.Text.Trim <> "" Or emissn.MyDate.Text <> "  /  /    " Or luogon.Text.Trim <> "" Or scadn.MyDate.Text <> "  /  /    " Then
                            ' patentiposs is written when at least one of its four fields has
                            ' content, and an unfilled date mask counts as empty. For example, a
                            ' form with only luogon filled gives a row with NULL number and NULL
                            ' dates.
                            strsql = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                            strsql = strsql & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strsql
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = c
                            If npatpossn.Text <> "" Then
                                commgeca.Parameters("@npatposs").Value = npatpossn.Text.Trim
                            Else
                                commgeca.Parameters("@npatposs").Value = DBNull.Value
                            End If
                            If emissn.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@emisspat").Value = Format(CDate(emissn.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@emisspat").Value = DBNull.Value
                            End If
                            If scadn.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadpat").Value = Format(CDate(scadn.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadpat").Value = DBNull.Value
                            End If
                            If luogon.Text.Trim <> "" Then
                                commgeca.Parameters("@luogopat").Value = luogon.Text
                            Else
                                commgeca.Parameters("@luogopat").Value = DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()
                        ElseIf nIdPatenti > 0 Then
                            If npatpossn.Text.Trim = "" And emissn.MyDate.Text = "  /  /    " And luogon.Text.Trim = "" And scadn.MyDate.Text = "  /  /    " Then
                                ' This runs only when nIdPatenti is above zero and all four fields
                                ' are empty, so clearing them on the form removes the stored row
                                ' for c. c is an Integer, so the text joined to the SQL is a plain
                                ' number.
                                strsql = "DELETE from patentiposs where iscritti_cod_ana = " & c
                                commgeca.CommandText = strsql
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                        '
                        ' Inserisce in documenti
                        'modificato il 02/01/2016
                        If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                            ' documenti follows the same pattern as patentiposs, except that a
                            ' tipdoc choice above index 0 also counts as content.
                            strsql = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                            strsql = strsql & "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strsql
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = c
                            ' The document type is stored as the combo index, so the order of
                            ' tipdoc items defines the stored codes. Index 0 means no type.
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
                        ElseIf nIddocum > 0 Then
                            If tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    " Then
                                ' When nIddocum is above zero and every document field is empty,
                                ' including the tipdoc choice, the row for c is deleted instead of
                                ' written.
                                strsql = "DELETE from documenti where iscritti_cod_ana = " & c
                                commgeca.CommandText = strsql
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                        '
                        ' Note scheda
                        '
                        If txtNote.Text.Trim <> "" Then
                            ' A note is upserted whenever its trimmed text is not empty. Emptying
                            ' it on the form deletes the row, but only when nIdnota is above zero.
                            strsql = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                            strsql = strsql & "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strsql
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = c
                            commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                            commgeca.ExecuteNonQuery()

                        Else
                            If nIdnota > 0 Then
                                strsql = "DELETE from note where iscritti_cod_ana = " & c
                                commgeca.CommandText = strsql
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                        '
                        ' tabella telefoni recalpitel
                        strsql = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                        ' recapititel is written on every save, even when all five values are
                        ' NULL, so c always has a contact row after a successful commit.
                        strsql = strsql & "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = strsql
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = c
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
                        ' The email stored here has already passed ValidaEmail before the
                        ' connection opened, or is empty and becomes NULL.
                        If Trim(INDIEMAIL.Text) <> "" Then
                            commgeca.Parameters("@email").Value = INDIEMAIL.Text.Trim
                        Else
                            commgeca.Parameters("@email").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()
                        '
                        If savevariaz = True Then
                            ' Ids queued in cmbcostrem are deleted first, then only grid rows with
                            ' a dgModi value are written. Rows with a dgIdDett are updated in
                            ' place and rows without one are inserted.
                            For n As Integer = 0 To cmbcostrem.Items.Count - 1
                                ' CInt turns each queued item into the id joined to the SQL. An
                                ' item that is not a whole number throws, and then nothing from
                                ' the save is committed.
                                strsql = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(n).ToString)
                                commgeca.CommandText = strsql
                                commgeca.ExecuteNonQuery()
                            Next
                            commgeca.Parameters.Clear()
                            ' These five parameters are added once and reused by every newprezzi
                            ' statement below, including the "EV" row. Any new statement in this
                            ' block must use the same five placeholders in this order.
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                            commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                            ' Rows whose dgModi cell is Nothing are skipped, so a grid row that
                            ' was not marked produces no statement.
                            For R As Integer = 0 To dgPrezzi.Rows.Count - 1
                                If Not IsNothing(dgPrezzi.Item("dgModi", R).Value) Then
                                    If Not IsNothing(dgPrezzi.Item("dgIdDett", R).Value) Then
                                        ' The id in the WHERE clause comes from dgIdDett. The five
                                        ' question marks are filled from the shared parameters set
                                        ' just below.
                                        strsql = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi.Item("dgIdDett", R).Value.ToString())
                                    Else
                                        ' "importo=importo, escl=escl" assigns each column to
                                        ' itself, so on a key clash the existing row is left
                                        ' unchanged and only genuinely new rows are added.
                                        strsql = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    End If
                                    commgeca.CommandText = strsql
                                    commgeca.Parameters("@iscritti_cod_ana").Value = c
                                    ' dgDescr, dgMulti and dgImp must hold values on every row
                                    ' written, since ToString is called on them directly. dgImp
                                    ' must also convert with CDbl.
                                    commgeca.Parameters("@descr").Value = dgPrezzi.Item("dgDescr", R).Value.ToString
                                    commgeca.Parameters("@coddett").Value = dgPrezzi.Item("dgMulti", R).Value.ToString
                                    commgeca.Parameters("@importo").Value = CDbl(dgPrezzi.Item("dgImp", R).Value.ToString)
                                    If Not IsNothing(dgPrezzi.Item("dgCompr", R).Value) Then
                                        ' escl takes the dgCompr value as text. A cell holding
                                        ' Nothing gives NULL.
                                        commgeca.Parameters("@escl").Value = dgPrezzi.Item("dgCompr", R).Value.ToString
                                    Else
                                        commgeca.Parameters("@escl").Value = DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()
                                End If
                            Next
                            ' txtidvariaz holds the id of an existing "EV" row. With an id, an
                            ' empty cost11 deletes that row and a filled one updates it. With no
                            ' id, a filled cost11 inserts a new row.
                            If txtidvariaz.Text.Trim <> "" Then
                                If cost11.Text.Trim = "" Then
                                    ' With an id and an empty cost11, the saved variation row is
                                    ' removed.
                                    strsql = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                    commgeca.CommandText = strsql
                                    commgeca.ExecuteNonQuery()
                                Else
                                    strsql = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                    commgeca.CommandText = strsql
                                    commgeca.Parameters("@iscritti_cod_ana").Value = c
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()
                                End If
                            ElseIf cost11.Text <> "" Then
                                ' With no id yet and some text in cost11, the variation is added
                                ' as a new "EV" row for c. Its escl is always NULL.
                                strsql = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                commgeca.CommandText = strsql
                                commgeca.Parameters("@iscritti_cod_ana").Value = c
                                commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                commgeca.Parameters("@coddett").Value = "EV"
                                commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                commgeca.Parameters("@escl").Value = DBNull.Value
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                        '
                        ' tabella contab e notecontab
                        ' informazioni di acconto
                        If impoold.Text <> "" Then
                            ' idacconto stays 0 unless the contab insert runs and txtCausale has
                            ' text.
                            Dim idacconto As Integer = 0
                            ' This is a plain insert with no key clause, so every save with an
                            ' amount above zero adds a new contab row.
                            If CDbl(impoold.Text) > 0 Then
                                strsql = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"
                                commgeca.CommandText = strsql
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                                commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                                commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)
                                ' A deposit requires a date in dataaccold. CDate throws on an
                                ' unfilled mask, and then nothing from the save is committed.
                                commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                                ' The amount is tested with CDbl but stored with CDec, so the
                                ' Decimal column receives the value without passing through a
                                ' Double.
                                commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                                ' CoOper is recorded as the operator of the deposit and again as
                                ' idoperatore in logope.
                                commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                                commgeca.Parameters("@iscritti_cod_ana").Value = c
                                ' The position of the selected causale in cmbCausaliCod is what
                                ' gets stored, so reordering the combo items changes the meaning
                                ' of saved rows. With no selection the value is -1.
                                commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                                commgeca.ExecuteNonQuery()
                                ' A notecontab row is added only when txtCausale has text, and
                                ' only for a deposit inserted in this same save.
                                If txtCausale.Text.Trim <> "" Then
                                    ' Same rule as for the candidate key: this returns the contab
                                    ' id only because it runs right after the contab insert and
                                    ' before notecontab.
                                    commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                    idacconto = CInt(commgeca.ExecuteScalar().ToString())
                                    strsql = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                    commgeca.CommandText = strsql
                                    commgeca.Parameters.Clear()
                                    commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                    commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                    commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                    commgeca.Parameters("@acc_idacconto").Value = idacconto
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If
                        '
                        ' TABELLA FOTODB
                        '
                        Dim salvafoto As Boolean = False
                        Dim salvafirma As Boolean = False
                        ' foto1 and firma1 stay Nothing unless an image is shown and its tag is
                        ' "S".
                        Dim foto1 As Byte()
                        Dim firma1 As Byte()
                        foto1 = Nothing
                        firma1 = Nothing
                        ' delfoto.Tag "S" stores the shown image and "E" stores NULL when no image
                        ' is shown. Any other tag leaves foto out of the statement, so an existing
                        ' row keeps its stored photo. The same rules apply to delfirma and firma.
                        If Not foto.Image Is Nothing Then
                            If delfoto.Tag = "S" Then
                                salvafoto = True
                                ' CopyImageToByteArray turns the shown image into the bytes
                                ' written to the Blob column.
                                foto1 = CopyImageToByteArray(foto.Image)
                            End If
                        ElseIf delfoto.Tag = "E" Then
                            salvafoto = True
                        End If
                        '
                        If Not firma.Image Is Nothing Then
                            If delfirma.Tag = "S" Then
                                firma1 = CopyImageToByteArray(firma.Image)
                                salvafirma = True
                            End If
                        ElseIf delfirma.Tag = "E" Then
                            salvafirma = True
                        End If
                        ' Only the columns being saved appear in the statement, so the ON
                        ' DUPLICATE KEY UPDATE never overwrites the other picture.
                        If salvafirma = True Or salvafoto = True Then
                            ' Reaching this point means at least one picture changes. When neither
                            ' flag is set, the fotodb row is not touched at all.
                            commgeca.Parameters.Clear()
                            If salvafirma = True And salvafoto = True Then
                                strsql = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                            Else
                                If salvafoto = True And salvafirma = False Then strsql = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                                If salvafoto = False And salvafirma = True Then strsql = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If
                            commgeca.CommandText = strsql

                            ' Parameters are added in the order of the chosen column list: foto,
                            ' then firma, then the candidate code.
                            If salvafoto = True Then commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                            If salvafirma = True Then commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            ' Only the tags "S" and "E" assign a value here, matching the rules
                            ' that set the two flags above.
                            If delfoto.Tag = "E" Then
                                commgeca.Parameters("@foto").Value = DBNull.Value
                            End If
                            If delfoto.Tag = "S" Then
                                commgeca.Parameters("@foto").Value = foto1
                            End If
                            If delfirma.Tag = "E" Then
                                commgeca.Parameters("@firma").Value = DBNull.Value
                            End If
                            If delfirma.Tag = "S" Then
                                commgeca.Parameters("@firma").Value = firma1
                            End If
                            commgeca.Parameters("@iscritti_cod_ana").Value = c
                            commgeca.ExecuteNonQuery()
                        End If
                        '
                        ' LOG operatore
                        '
                        If codicecandidato.Text = "0" Then
                            ' The log text is chosen from codicecandidato, not from c, because for
                            ' a new candidate c is no longer 0 at this point.
                            azione = "ARCHIVIATO NUOVO ISCRITTO PER " & TIPOISCR.SelectedItem & " " & cog.Text & " " & Nom.Text
                        End If
                        If codicecandidato.Text <> "0" Then
                            azione = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " " & "ISCRITTO PER " & TIPOISCR.SelectedItem
                        End If
                        '
                        ' LOG operatore
                        strsql = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                        commgeca.CommandText = strsql
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)
                        ' The operator name is read from frmmenu.Lutente and idoperatore repeats
                        ' CoOper. idsoggetto is the final c, which for a new candidate is the
                        ' value read after the insert.
                        commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                        commgeca.Parameters("@azione").Value = azione
                        commgeca.Parameters("@idoperatore").Value = CoOper
                        commgeca.Parameters("@idsoggetto").Value = c
                        ' operazione is always "GA" for this save.
                        commgeca.Parameters("@operazione").Value = "GA"
                        commgeca.ExecuteNonQuery()
                        '
                        '
                        ' commit
                        OleDbTran.Commit()
                        '
                        ' fine commit
                        '
                    Catch ion As Exception
                        ' A failure in any statement above lands here. The message keeps the
                        ' exception text after a line feed, and messag is left empty only when
                        ' Commit has run.
                        messag = "Errore durante il salvataggio :" & Chr(10) & ion.Message
                        ' Attempt to roll back the transaction.
                        Try
                            ' An exception from Rollback is swallowed, so messag still carries the
                            ' original save error rather than the rollback one.
                            OleDbTran.Rollback()
                        Catch ex3 As Exception
                        End Try
                    End Try
                    ' The transaction is disposed after either outcome, still inside the Using
                    ' block and before the connection closes.
                    OleDbTran.Dispose()
                End Using
            Catch ie As Exception
                ' This outer Catch gets errors that escape the inner one, such as a failed Open.
                ' Its message replaces any earlier one.
                messag = "Errore Connessione Archivi :" & Chr(10) & ie.Message
            End Try
            ' commgeca is disposed whether or not the save worked, before the outcome is shown.
            commgeca.Dispose()

            ' On failure the form stays open with the message. On success the saved code is left
            ' in codicecandidatoricerca and the form is disposed.
            If messag <> "" Then
                ' msgeca shows the message as a modal dialog. The form stays open with every field
                ' as typed, so the user can correct it and press the button again.
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
            Else
                ' For a new candidate c holds the value read back after the insert. For an
                ' existing one it holds the code parsed from codicecandidato.
                codicecandidatoricerca = c
                ' The key is assigned before Dispose, so codicecandidatoricerca is already set
                ' when the form closes.
                Me.Dispose()
            End If
        End If
    End Sub


End Class
