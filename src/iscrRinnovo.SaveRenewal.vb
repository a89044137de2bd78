' Saves the renewal form's full record for one registrant to MySQL when the confirm button is
' clicked. After a permission check and validation, it upserts the person's master row first,
' reading back a generated key when the person is new. It then writes or deletes each dependent
' table keyed by that id, in a fixed sequence ending with reminders and the operator log. One
' shared command object runs nearly every statement, with its text and parameters swapped between
' steps. Errors roll the transaction back and are shown in a dialog; success closes the form.
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient
Partial Public Class iscrRinnovo
    Inherits Form

    ''' <summary>
    ''' Handles the confirm click. Any failed check before the connection opens returns early and
    ''' writes nothing. Past that point all writes share one connection and one transaction, and the
    ''' outcome is reported either by an error dialog or by closing the form.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' Holds the text written to the operator log at the end. It is set to a new-registrant or
        ' a modified-registrant description, depending on codicecandidato.
        Dim descrlog As String
        ' Used as the error-message holder rather than a counter. It stays empty on success, and
        ' any non-empty value at the end makes the form show it instead of closing.
        Dim nprogr As String
        ' Reused buffer for the text of each SQL statement built below.
        Dim wherec As String
        ' An operator level of 1 may not save. The warning is shown, and no connection is opened
        ' and nothing is written.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.",
                       "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        descrlog = ""

        ' controlli performs the form-level validation. When it returns False the handler ends
        ' here without any message of its own.
        If controlli() Then

            ' Key of the registrant in iscritti. A value of 0 means a new person, whose key is
            ' generated by the first insert and read back before any child table is written.
            Dim nsoggetto As Integer = 0

            ' The masked date box shows "  /  /    " when empty, and that exact string is compared
            ' everywhere as the blank sentinel. The register check runs only when a positive
            ' number and a date are both present; for example, number 15 with a filled date checks
            ' entry 15 in that date's year.
            If Val(nreg.Text) > 0 And datreg.MyDate.Text <> "  /  /    " Then
                ' checkregistro receives the register name, the current code, this form, the year
                ' of the registration date and the number. A False result aborts the save before
                ' anything is written.
                If Not checkregistro("INCARICHI", codicecandidato.Text, Me, Year(CDate(datreg.MyDate.Text)), CInt(nreg.Text)) Then
                    Exit Sub
                End If
            End If

            ' A price-variation amount above zero requires a reason. Without one, the user is sent
            ' to the third tab with focus on the reason box, and the save stops.
            If cost11.Text.Trim <> "" AndAlso cost11.Text > 0 And moti11.Text.Trim = "" Then
                MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                schede.SelectedTab = TabPage3
                moti11.Focus()
                Exit Sub
            End If

            ' codicecandidato holds "0" for a new registrant; any other value is taken as the
            ' existing key. The assignment relies on implicit string-to-integer conversion.
            If codicecandidato.Text <> "0" Then
                nsoggetto = codicecandidato.Text
            End If

            wherec = ""
            nprogr = ""
            ' Creates a fresh command object. It is replaced a few lines below by one created from
            ' the open connection.
            commgeca = New MySqlCommand

            Try
                ' The connection is closed and disposed at the end of the Using block, including
                ' when an exception escapes the inner Try.
                Using OleDbConn As New MySqlConnection(strMySqlConn)
                    OleDbConn.Open()

                    commgeca.Connection = OleDbConn
                    commgeca.Transaction = OleDbTran

                    ' From here on, commgeca is the command created by the open connection. The
                    ' same object runs nearly every statement below, with its CommandText reset
                    ' and Parameters cleared between steps.
                    commgeca = OleDbConn.CreateCommand
                    ' The transaction begun here ends either in Commit after the log insert or in
                    ' the Rollback attempted in the catch block.
                    OleDbTran = OleDbConn.BeginTransaction

                    Try


                        ' ISCRITTI
                        If nsoggetto <> 0 Then
                            wherec = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                            wherec &= "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                            wherec &= "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                        Else
                            wherec = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        End If
                        commgeca.CommandText = wherec

                        ' The unnamed ? placeholders are filled in the order the parameters are
                        ' added. So cod_ana, when present, must come first, and the remaining Add
                        ' calls must follow the column order of the INSERT list.
                        If nsoggetto <> 0 Then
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

                        If nsoggetto <> 0 Then
                            commgeca.Parameters("@cod_ana").Value = nsoggetto
                        End If
                        ' Surname and name are always written, trimmed, with no blank-to-NULL
                        ' mapping, unlike most other fields.
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        ' The diacritic flag is stored as "S" when checked and as NULL otherwise;
                        ' no negative value is ever written.
                        If diacritico.Checked Then
                            commgeca.Parameters("@diacri").Value = "S"
                        Else
                            commgeca.Parameters("@diacri").Value = DBNull.Value
                        End If
                        ' The birth date is parsed and sent as yyyy-MM-dd with no blank check. A
                        ' blank mask would make CDate throw and send the save to the rollback
                        ' path.
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        ' Free-text fields follow one rule throughout: trimmed text when
                        ' non-blank, otherwise DBNull. Empty boxes therefore become NULL columns
                        ' rather than empty strings.
                        If Trim(Locn.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                        Else
                            commgeca.Parameters("@cittan").Value = System.DBNull.Value
                        End If
                        ' For province combos, index 0 counts as no selection and is stored as
                        ' NULL. Any other index stores the selected item itself.
                        If PROVN.SelectedIndex > 0 Then
                            commgeca.Parameters("@provn").Value = PROVN.SelectedItem
                        Else
                            commgeca.Parameters("@provn").Value = DBNull.Value
                        End If
                        If Trim(Loce.Text) <> "" Then
                            commgeca.Parameters("@cittae").Value = Loce.Text.Trim
                        Else
                            commgeca.Parameters("@cittae").Value = System.DBNull.Value
                        End If
                        If Trim(SiglaEst.Text) <> "" Then
                            commgeca.Parameters("@stat").Value = SiglaEst.Text.Trim
                        Else
                            commgeca.Parameters("@stat").Value = DBNull.Value
                        End If

                        ' The foreign-state combo uses the same rule: index 0 is NULL, otherwise
                        ' the selected item.
                        If STAEST.SelectedIndex > 0 Then
                            commgeca.Parameters("@statoesteso").Value = STAEST.SelectedItem
                        Else
                            commgeca.Parameters("@statoesteso").Value = DBNull.Value
                        End If

                        ' SEX is a form-level value assigned elsewhere in the class. It is sent as
                        ' is, with no NULL mapping.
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

                        ' Executes the master-row write. If it fails, control jumps to the catch
                        ' block and nothing after this runs.
                        commgeca.ExecuteNonQuery()

                        ' For a new registrant, the generated key of the row just inserted is read
                        ' on the same connection. It becomes nsoggetto, which every later table
                        ' uses as iscritti_cod_ana.
                        If nsoggetto = 0 Then
                            commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            nsoggetto = ((commgeca.ExecuteScalar())).ToString()
                        End If


                        'interno
                        wherec = "INSERT INTO interno(iscritti_cod_ana, codautos, tipoiscrn, datiscr, datareg, nreg, priv1, priv2, tippag,espagam,datpagopa,protrecu) VALUES (?,?,?,?,?,?,?,?,?,?,?,?) "
                        ' On a duplicate key, every listed column is overwritten with the new
                        ' values. Saving again therefore replaces the registration row's contents
                        ' rather than adding a row.
                        wherec &= "on DUPLICATE KEY UPDATE iscritti_cod_ana=VALUES(iscritti_cod_ana),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),datiscr=VALUES(datiscr),datareg=VALUES(datareg),nreg= VALUES(nreg),tippag=VALUES(tippag),espagam=VALUES(espagam),datpagopa=VALUES(datpagopa),protrecu=VALUES(protrecu)"
                        wherec &= ",priv1=VALUES(priv1),priv2=VALUES(priv2)"
                        ' The master-insert parameters are removed before the new set is added;
                        ' otherwise they would still be attached to the command for these
                        ' placeholders.
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = wherec

                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@codautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datiscr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@datareg", MySqlDbType.Date)
                        commgeca.Parameters.Add("@nreg", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@priv1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@priv2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tippag", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@espagam", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datpagopa", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@protrecu", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                        ' The selected item of codautos is stored directly. tipoiscrn is fixed to
                        ' "CV" for every save from this form.
                        commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                        commgeca.Parameters("@tipoiscrn").Value = "CV"

                        If datiscr.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datiscr").Value = System.DBNull.Value
                        End If
                        ' Registration date and number are optional. A blank date becomes NULL,
                        ' while a blank number is stored as 0 rather than NULL.
                        If datreg.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datareg").Value = Format(CDate(datreg.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datareg").Value = System.DBNull.Value
                        End If
                        If nreg.Text.Trim <> "" Then
                            commgeca.Parameters("@nreg").Value = CInt(nreg.Text)
                        Else
                            commgeca.Parameters("@nreg").Value = 0
                        End If


                        ' Each consent pair is reduced to "SI", "NO" or empty. The NO check runs
                        ' second, so if both boxes were checked NO would win. An empty result is
                        ' stored as NULL.
                        Dim privcb1 As String = ""
                        If privCb1ok.Checked Then
                            privcb1 = "SI"
                        End If
                        If privCb1no.Checked Then
                            privcb1 = "NO"
                        End If
                        Dim privcb2 As String = ""
                        If privCb2ok.Checked Then
                            privcb2 = "SI"
                        End If
                        If privCb2no.Checked Then
                            privcb2 = "NO"
                        End If

                        If privcb1 <> "" Then
                            commgeca.Parameters("@priv1").Value = privcb1
                        Else
                            commgeca.Parameters("@priv1").Value = System.DBNull.Value
                        End If
                        If privcb2 <> "" Then
                            commgeca.Parameters("@priv2").Value = privcb2
                        Else
                            commgeca.Parameters("@priv2").Value = System.DBNull.Value
                        End If
                        ' Only the first character of the selected payment-type text is stored; an
                        ' item whose text begins with B stores "B". Index 0 means no choice and
                        ' stores NULL.
                        If TIPPAG.SelectedIndex > 0 Then
                            commgeca.Parameters("@tippag").Value = TIPPAG.SelectedItem.ToString.Substring(0, 1)
                        Else
                            commgeca.Parameters("@tippag").Value = DBNull.Value
                        End If
                        ' Two payment identifiers are packed into one column, separated by a pipe.
                        ' Both are always written, so two blank boxes still store the single
                        ' character "|", and a request id R1 with notice N2 stores "R1|N2".
                        commgeca.Parameters("@datpagopa").Value = idRichPA.Text.Trim & "|" & pagopa.Text.Trim

                        If Trim(idpagass.Text) <> "" Then
                            commgeca.Parameters("@espagam").Value = idpagass.Text.Trim
                        Else
                            commgeca.Parameters("@espagam").Value = DBNull.Value
                        End If

                        If Trim(protrecucre.Text) <> "" Then
                            commgeca.Parameters("@protrecu").Value = protrecucre.Text.Trim
                        Else
                            commgeca.Parameters("@protrecu").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()


                        ' documenti
                        If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                            wherec = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                            wherec &= "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = wherec

                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            ' The document type is stored as the combo's index, not its text, so
                            ' the order of items in tipdoc must stay aligned with the stored
                            ' codes.
                            commgeca.Parameters("@tipdoc").Value = tipdoc.SelectedIndex
                            If Trim(Ndoc.Text) <> "" Then
                                commgeca.Parameters("@ndocum").Value = Trim(Ndoc.Text)
                            Else
                                commgeca.Parameters("@ndocum").Value = System.DBNull.Value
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
                                commgeca.Parameters("@luogo").Value = System.DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()
                        ElseIf nIddocum > 0 AndAlso tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    " Then
                            ' The registrant key is concatenated directly into the statement text.
                            wherec = "DELETE from documenti where iscritti_cod_ana = " & nsoggetto
                            commgeca.CommandText = wherec
                            commgeca.ExecuteNonQuery()
                        End If

                        'note
                        If txtNote.Text.Trim <> "" Then
                            wherec = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                            wherec &= "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = wherec

                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim()
                            commgeca.ExecuteNonQuery()
                        ElseIf nIdnota > 0 Then
                            wherec = "DELETE from note where iscritti_cod_ana = " & nsoggetto
                            commgeca.CommandText = wherec
                            commgeca.ExecuteNonQuery()
                        End If

                        'recapitel
                        wherec = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                        wherec &= "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = wherec

                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto

                        If Trim(Ntel1.Text) <> "" Then
                            commgeca.Parameters("@tel1").Value = Ntel1.Text.Trim
                        Else
                            commgeca.Parameters("@tel1").Value = System.DBNull.Value
                        End If
                        If Trim(Ntel2.Text) <> "" Then
                            commgeca.Parameters("@tel2").Value = Ntel2.Text.Trim
                        Else
                            commgeca.Parameters("@tel2").Value = System.DBNull.Value
                        End If

                        If Trim(Dtel1.Text) <> "" Then
                            commgeca.Parameters("@ubi1").Value = Dtel1.Text.Trim
                        Else
                            commgeca.Parameters("@ubi1").Value = System.DBNull.Value
                        End If
                        If Trim(Dtel2.Text) <> "" Then
                            commgeca.Parameters("@ubi2").Value = Dtel2.Text.Trim
                        Else
                            commgeca.Parameters("@ubi2").Value = System.DBNull.Value
                        End If

                        If Trim(INDIEMAIL.Text) <> "" Then
                            commgeca.Parameters("@email").Value = INDIEMAIL.Text.Trim
                        Else
                            commgeca.Parameters("@email").Value = System.DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()

                        'PATENTI
                        If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Then
                            wherec = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                            wherec &= " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = wherec
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            If npatposs.Text <> "" Then
                                commgeca.Parameters("@npatposs").Value = npatposs.Text.Trim
                            Else
                                commgeca.Parameters("@npatposs").Value = System.DBNull.Value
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
                        ElseIf nIdPatenti > 0 AndAlso npatposs.Text.Trim = "" And emiss.MyDate.Text = "  /  /    " And luogo.Text.Trim = "" And scad.MyDate.Text = "  /  /    " Then
                            wherec = "DELETE from patentiposs where iscritti_cod_ana = " & nsoggetto
                            commgeca.CommandText = wherec
                            commgeca.ExecuteNonQuery()
                        End If

                        'variazione importo 

                        If savevariaz Then
                            ' cmbcostrem lists ids of price rows removed in the grid. Each is
                            ' deleted first, by concatenated integer id, before the remaining grid
                            ' rows are written. A non-numeric item would make CInt throw and roll
                            ' everything back.
                            For i As Integer = 0 To cmbcostrem.Items.Count - 1
                                wherec = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(i).ToString)
                                commgeca.CommandText = wherec
                                commgeca.ExecuteNonQuery()
                            Next
                            ' These five parameters are created once, and only their values change
                            ' per row. This works because the UPDATE and the INSERT below use the
                            ' same five placeholders in the same order.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                            commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                            For i As Integer = 0 To dgPrezzi.Rows.Count - 1
                                ' Only rows with a value in dgModi are saved. A row with a
                                ' dgIdDett value updates that existing record; otherwise a new
                                ' record is inserted.
                                If Not IsNothing(dgPrezzi.Item("dgModi", i).Value) Then
                                    If Not IsNothing(dgPrezzi.Item("dgIdDett", i).Value) Then
                                        wherec = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi.Item("dgIdDett", i).Value.ToString)
                                    Else
                                        ' On a key clash, the existing importo and escl are kept,
                                        ' because each column is assigned its own current value.
                                        wherec = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    End If
                                    commgeca.CommandText = wherec

                                    commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                    commgeca.Parameters("@descr").Value = dgPrezzi.Item("dgDescr", i).Value.ToString
                                    commgeca.Parameters("@coddett").Value = dgPrezzi.Item("dgMulti", i).Value.ToString
                                    ' The amount is parsed with CDbl from the cell's text, so it
                                    ' follows the current culture's decimal separator.
                                    commgeca.Parameters("@importo").Value = CDbl(dgPrezzi.Item("dgImp", i).Value.ToString)

                                    ' escl takes the dgCompr cell text when that cell has a value,
                                    ' and NULL otherwise.
                                    If Not IsNothing(dgPrezzi.Item("dgCompr", i).Value) Then
                                        commgeca.Parameters("@escl").Value = dgPrezzi.Item("dgCompr", i).Value.ToString
                                    Else
                                        commgeca.Parameters("@escl").Value = System.DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()
                                End If
                            Next
                            ' The separate variation amount is kept as a newprezzi row coded "EV".
                            ' With a known id in txtidvariaz, a blank amount deletes the row and a
                            ' filled amount updates it. With no id, a filled amount inserts a new
                            ' row; no id and no amount does nothing.
                            If Trim(txtidvariaz.Text) <> "" Then
                                If Trim(cost11.Text) = "" Then
                                    wherec = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                    commgeca.CommandText = wherec
                                    commgeca.ExecuteNonQuery()
                                Else
                                    wherec = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                    commgeca.CommandText = wherec

                                    commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                    ' descr carries the reason that was required at the top of the
                                    ' handler whenever the amount is above zero.
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()
                                End If
                            Else
                                If cost11.Text <> "" Then
                                    wherec = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    commgeca.CommandText = wherec

                                    commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()

                                End If
                            End If
                        End If


                        ' A deposit is recorded only when impoold has text and its value is above
                        ' zero. Zero or negative amounts write nothing.
                        If impoold.Text <> "" Then
                            Dim iddsacconto As Integer = 0

                            If CDbl(impoold.Text) > 0 Then
                                wherec = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"

                                commgeca.CommandText = wherec
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                                commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                                commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)

                                ' The deposit date is parsed without a blank check. If dataaccold
                                ' is empty while an amount is entered, CDate throws and the save
                                ' rolls back.
                                commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                                commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                                ' CoOper is the operator id, also written to the log entry at the
                                ' end.
                                commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                                commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                ' idcausale stores the index selected in cmbCausaliCod, not its
                                ' text.
                                commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                                commgeca.ExecuteNonQuery()

                                'note causale contabilita
                                If txtCausale.Text.Trim <> "" Then
                                    commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                    iddsacconto = ((commgeca.ExecuteScalar())).ToString()
                                    wherec = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                    commgeca.CommandText = wherec
                                    commgeca.Parameters.Clear()
                                    commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                    commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                    commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                    commgeca.Parameters("@acc_idacconto").Value = iddsacconto
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If

                        'abilitazioni patenti
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dataabilita", MySqlDbType.Date)
                        commgeca.Parameters.Add("@indicatore", MySqlDbType.VarChar)


                        ' matrPatP, matrPatPData and tuttelepat are parallel lists: entry i of
                        ' each refers to the same licence category, so their order must match.
                        For i As Integer = 0 To matrPatP.Count - 1

                            If matrPatP(i).Checked Then
                                wherec = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, dataabilita, indicatore) VALUES (?,?,?,?)"
                                wherec &= " on DUPLICATE KEY UPDATE dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore)"

                                commgeca.CommandText = wherec
                                commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                ' The category code is the checkbox name without its first three
                                ' characters; a box named abcB stores "B". Renaming a control
                                ' changes the stored code.
                                commgeca.Parameters("@tipo").Value = matrPatP(i).Name.Substring(3)
                                If matrPatPData(i).MyDate.Text <> "  /  /    " Then
                                    commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(i).MyDate.Text), "yyyy-MM-dd")
                                Else
                                    commgeca.Parameters("@dataabilita").Value = System.DBNull.Value
                                End If
                                commgeca.Parameters("@indicatore").Value = "P"
                                commgeca.ExecuteNonQuery()
                            End If
                            ' An unchecked category that had a stored record (codab above zero) is
                            ' removed by its own id, so unticking a box deletes that category's
                            ' row.
                            If matrPatP(i).Checked = False And tuttelepat(i).codab > 0 Then
                                commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(i).codab
                                commgeca.ExecuteNonQuery()
                            End If
                        Next
                        'visite mediche
                        If datvis.MyDate.Text <> "  /  /    " Or newscad.MyDate.Text <> "  /  /    " Or noteSani.Text.Trim <> "" Then
                            wherec = "INSERT INTO visite (iscritti_cod_ana, datvis, codmed, newscad,note) VALUES (?,?,?,?,?)"
                            wherec &= " ON DUPLICATE KEY UPDATE datvis=VALUES(datvis), codmed=VALUES(codmed), newscad=VALUES(newscad), note=VALUES(note)"

                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@datvis", MySqlDbType.Date)
                            commgeca.Parameters.Add("@codmed", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@newscad", MySqlDbType.Date)
                            commgeca.Parameters.Add("@note", MySqlDbType.VarChar)

                            commgeca.CommandText = wherec
                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            If datvis.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@datvis").Value = Format(CDate(datvis.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@datvis").Value = DBNull.Value
                            End If
                            If Trim(codmed.Text) <> "" Then
                                commgeca.Parameters("@codmed").Value = Trim(codmed.Text)
                            Else
                                commgeca.Parameters("@codmed").Value = System.DBNull.Value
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
                            commgeca.ExecuteNonQuery()
                        ElseIf nIdvisita > 0 Then
                            wherec = "delete from visite WHERE idvisite = " & nIdvisita
                            commgeca.CommandText = wherec
                            commgeca.ExecuteNonQuery()
                        End If


                        'prescrizioni tecniche
                        For i As Integer = 0 To matrprestecn.Count - 1
                            If matrprestecn(i).SelectedIndex > 0 Then
                                ' With a known id, the id itself is part of the insert, so the
                                ' upsert rewrites that exact row. Without one, a plain insert
                                ' creates a new row with a generated id.
                                If matridpt(i) > 0 Then
                                    wherec = "INSERT INTO presctecn (idprescrizione,iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?,?) ON DUPLICATE KEY UPDATE iscritti_cod_ana=VALUES(iscritti_cod_ana),prescrizione = VALUES(prescrizione), distanza=VALUES(distanza), velocita=VALUES(velocita)"

                                Else
                                    wherec = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,distanza,velocita) VALUES (?,?,?,?)"
                                End If

                                commgeca.Parameters.Clear()
                                commgeca.CommandText = wherec

                                ' The id parameter is added first only when present, matching the
                                ' column order of whichever statement was chosen.
                                If matridpt(i) > 0 Then
                                    commgeca.Parameters.Add("@idprescrizione", MySqlDbType.Int32)
                                End If

                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@distanza", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@velocita", MySqlDbType.VarChar)

                                If matridpt(i) > 0 Then
                                    commgeca.Parameters("@idprescrizione").Value = matridpt(i)
                                End If

                                commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                                ' The stored code comes from presteccod1 at the same index as the
                                ' visible combo's selection, so the two item lists must stay
                                ' aligned.
                                commgeca.Parameters("@prescrizione").Value = presteccod1.Items(matrprestecn(i).SelectedIndex)

                                ' Distance is stored only for the code "00|62|" and speed only for
                                ' "00|64|". For any other code both columns are NULL, and a blank
                                ' text box also gives NULL.
                                If presteccod1.Items(matrprestecn(i).SelectedIndex) = "00|62|" Then
                                    If Trim(txtdistanza.Text) <> "" Then
                                        commgeca.Parameters("@distanza").Value = txtdistanza.Text.Trim()
                                    Else
                                        commgeca.Parameters("@distanza").Value = System.DBNull.Value
                                    End If
                                Else
                                    commgeca.Parameters("@distanza").Value = System.DBNull.Value
                                End If

                                If presteccod1.Items(matrprestecn(i).SelectedIndex) = "00|64|" Then
                                    If Trim(txtvelocita.Text) <> "" Then
                                        commgeca.Parameters("@velocita").Value = txtvelocita.Text.Trim()
                                    Else
                                        commgeca.Parameters("@velocita").Value = System.DBNull.Value
                                    End If
                                Else
                                    commgeca.Parameters("@velocita").Value = System.DBNull.Value
                                End If
                                commgeca.ExecuteNonQuery()
                            Else
                                ' A combo reset to index 0 that had a stored id deletes that
                                ' prescription row.
                                If matridpt(i) > 0 Then
                                    wherec = "delete from presctecn WHERE idprescrizione = " & matridpt(i)
                                    commgeca.CommandText = wherec
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If

                        Next

                        ' spedizione patente 
                        wherec = "INSERT INTO recapitipat (iscritti_cod_ana, rtopo, rindi, rnciv, rlocalita, rprov, rcap, rscelta) VALUES (?,?,?,?,?,?,?,?)"
                        wherec &= " ON DUPLICATE KEY UPDATE rtopo =VALUES(rtopo),rindi=VALUES(rindi),rnciv=VALUES(rnciv),rlocalita =VALUES(rlocalita),rprov=VALUES(rprov),rcap=VALUES(rcap),rscelta =VALUES(rscelta)"

                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@rtopo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rindi", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rnciv", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rlocalita", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rprov", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rcap", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rscelta", MySqlDbType.Int32)
                        commgeca.CommandText = wherec
                        commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                        If Trim(topoSped.Text) <> "" Then
                            commgeca.Parameters("@rtopo").Value = Trim(topoSped.Text)
                        Else
                            commgeca.Parameters("@rtopo").Value = System.DBNull.Value
                        End If
                        If Trim(indiSped.Text) <> "" Then
                            commgeca.Parameters("@rindi").Value = Trim(indiSped.Text)
                        Else
                            commgeca.Parameters("@rindi").Value = System.DBNull.Value
                        End If
                        If Trim(ncivSped.Text) <> "" Then
                            commgeca.Parameters("@rnciv").Value = Trim(ncivSped.Text)
                        Else
                            commgeca.Parameters("@rnciv").Value = System.DBNull.Value
                        End If
                        If Trim(LocSped.Text) <> "" Then
                            commgeca.Parameters("@rlocalita").Value = Trim(LocSped.Text)
                        Else
                            commgeca.Parameters("@rlocalita").Value = System.DBNull.Value
                        End If
                        ' Province index 0 means no selection; otherwise the selected item's text,
                        ' trimmed, is stored.
                        If ProvSped.SelectedIndex > 0 Then
                            commgeca.Parameters("@rprov").Value = ProvSped.SelectedItem.ToString.Trim
                        Else
                            commgeca.Parameters("@rprov").Value = System.DBNull.Value
                        End If
                        If Trim(CapSped.Text) <> "" Then
                            commgeca.Parameters("@rcap").Value = Trim(CapSped.Text)
                        Else
                            commgeca.Parameters("@rcap").Value = System.DBNull.Value
                        End If
                        ' rscelta records which of the three shipping radio buttons is checked, as
                        ' 0, 1 or 2 respectively.
                        If spedpat1.Checked Then commgeca.Parameters("@rscelta").Value = 0
                        If spedpat2.Checked Then commgeca.Parameters("@rscelta").Value = 1
                        If spedpat3.Checked Then commgeca.Parameters("@rscelta").Value = 2
                        commgeca.ExecuteNonQuery()


                        'RINNOVI
                        wherec = "INSERT INTO rinnovi (iscritti_cod_ana, stato, marcaoperativa, datamarca) VALUES (?,?,?,?)"
                        wherec &= " ON DUPLICATE KEY UPDATE stato=VALUES(stato), marcaoperativa=VALUES(marcaoperativa),datamarca=VALUES(datamarca)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = wherec
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@marcaoperativa", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datamarca", MySqlDbType.Date)
                        commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                        ' The renewal row is always upserted. stato is taken from
                        ' statorichiestacod at the index selected in statorichiesta, so both lists
                        ' must keep the same order.
                        commgeca.Parameters("@stato").Value = statorichiestacod.Items(statorichiesta.SelectedIndex)
                        If propat.Text.Trim <> "" Then
                            commgeca.Parameters("@marcaoperativa").Value = propat.Text.Trim
                        Else
                            commgeca.Parameters("@marcaoperativa").Value = System.DBNull.Value
                        End If
                        If datpatins.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datamarca").Value = Format(CDate(datpatins.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datamarca").Value = System.DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()

                        'FOTO

                        Dim savefirma = False
                        ' Flags and byte arrays for the photo and signature blobs, filled below
                        ' only for images that need writing.
                        Dim savefoto = False
                        Dim image_firma() As Byte = Nothing
                        Dim image_foto() As Byte = Nothing

                        ' delfoto.Tag drives the photo write. "S" with an image present saves the
                        ' image's bytes; "E" with no image clears the column to NULL. Any other
                        ' combination leaves the stored photo unchanged.
                        If foto.Image IsNot Nothing Then
                            If delfoto.Tag = "S" Then
                                savefoto = True
                                image_foto = CopyImageToByteArray(foto.Image)
                            End If
                        Else
                            If delfoto.Tag = "E" Then savefoto = True
                        End If

                        ' The signature follows the same tag rules as the photo, using
                        ' delfirma.Tag.
                        If firma.Image IsNot Nothing Then
                            If delfirma.Tag = "S" Then
                                image_firma = CopyImageToByteArray(firma.Image)
                                savefirma = True
                            End If
                        Else
                            If delfirma.Tag = "E" Then savefirma = True
                        End If

                        ' The statement lists only the columns being written, so on the upsert an
                        ' unchanged photo or signature keeps its stored value.
                        If savefoto Or savefirma Then
                            commgeca.Parameters.Clear()
                            If savefirma And savefoto Then
                                wherec = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                            Else
                                If savefoto And Not savefirma Then
                                    wherec = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                                End If
                                If Not savefoto And savefirma Then
                                    wherec = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                                End If
                            End If
                            commgeca.CommandText = wherec

                            ' Parameters are added in the same order as the columns in the chosen
                            ' statement: foto, then firma, then the registrant key.
                            If savefoto Then commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                            If savefirma Then commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)

                            If delfoto.Tag = "E" Then
                                commgeca.Parameters("@foto").Value = System.DBNull.Value
                            End If
                            If delfoto.Tag = "S" Then
                                commgeca.Parameters("@foto").Value = image_foto
                            End If

                            If delfirma.Tag = "E" Then
                                commgeca.Parameters("@firma").Value = System.DBNull.Value
                            End If
                            If delfirma.Tag = "S" Then
                                commgeca.Parameters("@firma").Value = image_firma
                            End If

                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            commgeca.ExecuteNonQuery()
                        End If

                        ' evident decides the reminder action below. It is INSERISCI by default
                        ' and becomes CANCELLA when any of the following conditions applies.
                        Dim evident As String = "INSERISCI"

                        Dim rs1 = New DataTable
                        ' A separate command on the same connection checks whether a release row
                        ' with a non-null npatente already exists; if so, the renewal reminder is
                        ' removed.
                        wherec = "select npatente from rilasci WHERE iscritti_cod_ana = " & nsoggetto

                        Dim comma As New MySqlCommand(wherec, OleDbConn)
                        Using readera As MySqlDataReader = comma.ExecuteReader()
                            rs1.Load(readera)
                        End Using

                        If rs1.Rows.Count > 0 AndAlso Not IsDBNull(rs1.Rows(0)("npatente")) Then
                            evident = "CANCELLA"
                        End If
                        rs1.Dispose()
                        comma.Dispose()

                        ' Unless the registrant is archived, a summary row with name, surname and
                        ' birth date is upserted into iscritnew.
                        If Not iscrarchiviato Then
                            wherec = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"

                            commgeca.CommandText = wherec
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                            commgeca.Parameters("@iscritti_cod_ana").Value = nsoggetto
                            commgeca.Parameters("@cogn").Value = cog.Text.Trim
                            commgeca.Parameters("@nom").Value = Nom.Text.Trim
                            commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                            commgeca.ExecuteNonQuery()
                        End If

                        ' The reminder is also dropped when no marca is entered, when no state is
                        ' chosen (index 0), or when the state code is "AN".
                        If propat.Text.Trim = "" Or statorichiesta.SelectedIndex = 0 Or statorichiestacod.Items(statorichiesta.SelectedIndex) = "AN" Then
                            evident = "CANCELLA"
                        End If
                        ' With a marca entered, the codes "AN", "DI" and "RP" also drop the
                        ' reminder.
                        If propat.Text.Trim <> "" AndAlso (statorichiestacod.Items(statorichiesta.SelectedIndex) = "AN" Or statorichiestacod.Items(statorichiesta.SelectedIndex) = "DI" Or statorichiestacod.Items(statorichiesta.SelectedIndex) = "RP") Then
                            evident = "CANCELLA"
                        End If

                        commgeca.Parameters.Clear()

                        ' evidenze 
                        If evident = "CANCELLA" Then
                            wherec = "DELETE from evidenze WHERE idsorgente = " & nsoggetto & " and tipologia = ""RINNOVO"""
                            commgeca.CommandText = wherec
                            commgeca.ExecuteNonQuery()
                        ElseIf statorichiestacod.Items(statorichiesta.SelectedIndex) = "AT" Or
                        statorichiestacod.Items(statorichiesta.SelectedIndex) = "NR" Or
                        statorichiestacod.Items(statorichiesta.SelectedIndex) = "PF" Then
                            wherec = "INSERT INTO evidenze (idsorgente, tipologia,descrizione, dataattivazione) VALUES (?,?,?,?) On DUPLICATE KEY UPDATE "
                            wherec &= "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"

                            commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                            commgeca.CommandText = wherec

                            Dim wdesc As String = ""
                            commgeca.Parameters("@idsorgente").Value = nsoggetto
                            commgeca.Parameters("@tipologia").Value = "RINNOVO"
                            ' The description prefix depends on the state and is followed by the
                            ' surname and name, untrimmed.
                            If statorichiestacod.Items(statorichiesta.SelectedIndex) = "AT" Or statorichiestacod.Items(statorichiesta.SelectedIndex) = "NR" Then
                                wdesc = "ARCHIVIARE DATI NUOVA PATENTE RILASCIATA DI "
                            End If

                            If statorichiestacod.Items(statorichiesta.SelectedIndex) = "PF" Then
                                wdesc = "COMPLETARE PROCEDURA RINNOVO (SECONDA FASE) DI "
                            End If

                            wdesc &= cog.Text & " " & Nom.Text

                            commgeca.Parameters("@descrizione").Value = wdesc
                            Dim dataattiv As Date
                            ' The activation base is the marca date when filled. Otherwise it is
                            ' today, with the time removed by the round trip through a short date
                            ' string.
                            If datpatins.MyDate.Text = "  /  /    " Then
                                dataattiv = CDate(Now.ToShortDateString)
                            Else
                                dataattiv = datpatins.MyDate.Text
                            End If

                            ' For "AT" and "NR" the reminder activates three days after the base
                            ' date; for "PF" it activates on the base date itself.
                            If statorichiestacod.Items(statorichiesta.SelectedIndex) = "AT" Or statorichiestacod.Items(statorichiesta.SelectedIndex) = "NR" Then
                                dataattiv = dataattiv.AddDays(3)
                                commgeca.Parameters("@dataattivazione").Value = Format(dataattiv, "yyyy-MM-dd")
                            End If
                            If statorichiestacod.Items(statorichiesta.SelectedIndex) = "PF" Then
                                commgeca.Parameters("@dataattivazione").Value = Format(dataattiv, "yyyy-MM-dd")
                            End If

                            commgeca.ExecuteNonQuery()
                        End If

                        ' operazioni logope
                        If codicecandidato.Text = "0" Then
                            descrlog = "ARCHIVIATO NUOVO ISCRITTO PER " & tipoiscr.SelectedItem & " " & cog.Text & " " & Nom.Text
                        End If

                        If codicecandidato.Text <> "0" Then
                            descrlog = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " ISCRITTO PER " & tipoiscr.SelectedItem
                        End If


                        ' Each save that reaches this point writes one logope entry. It holds
                        ' operation code "GA", the operator name from the main menu, the operator
                        ' id and the registrant key.
                        wherec = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                        commgeca.CommandText = wherec

                        commgeca.Parameters.Clear()

                        commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)

                        commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                        commgeca.Parameters("@azione").Value = descrlog
                        commgeca.Parameters("@idoperatore").Value = CoOper
                        commgeca.Parameters("@idsoggetto").Value = nsoggetto
                        commgeca.Parameters("@operazione").Value = "GA"
                        commgeca.ExecuteNonQuery()


                        ' Commit is the last statement of the try block, so it runs only after
                        ' every step above has succeeded.
                        OleDbTran.Commit()

                    Catch myerror2 As Exception
                        ' Any failure inside the transaction is turned into a message. A rollback
                        ' is then attempted, and its own errors are ignored, so the message shown
                        ' is the original failure.
                        nprogr = "Errore durante il salvataggio :" & ControlChars.Lf & myerror2.Message
                        Try
                            OleDbTran.Rollback()
                        Catch errorroll As Exception

                        End Try
                    End Try
                    OleDbTran.Dispose()
                End Using

            Catch MyError2 As Exception
                ' Failures while opening the connection or beginning the transaction land here,
                ' with a different message prefix.
                nprogr = "Errore Connessione Archivi :" & ControlChars.Lf & MyError2.Message
            End Try
            ' The shared command is disposed whatever the outcome.
            commgeca.Dispose()
            ' A non-empty message means failure: it is shown in the msgeca dialog and the form
            ' stays open with its data. On success, the saved key is handed back through
            ' codicecandidatoricerca and the form is disposed.
            If nprogr <> "" Then
                msgeca.avviso.Text = nprogr
                msgeca.ShowDialog()
            Else
                codicecandidatoricerca = nsoggetto
                Dispose()
            End If
        End If

    End Sub


End Class
