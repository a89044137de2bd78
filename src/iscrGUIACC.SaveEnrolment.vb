' Saves the whole enrolment form to a MySQL database when the confirm button is clicked, inside a
' single transaction. After a permission check and the form validations, it opens a connection,
' begins a transaction and reuses one command object for every statement, clearing and re-adding
' parameters before each one. The person row in iscritti is written first. Its key, codanasoggdb,
' whether existing or newly generated, is then passed into every later upsert, update or delete on
' the related tables, and an entry in logope comes last. Any exception rolls back and shows the
' message through msgeca; on success the key goes to codicecandidatoricerca and the form is
' disposed.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Besides the controls, the handler reads form-level state: livcooper, iscrarchiviato,
    ''' savevariaz, nIddocum, nIdnota, nIdPatenti, oldcodprot, and the parallel arrays matrPatP,
    ''' matrANN, matrPatPData and tuttelepat. These values decide which tables are touched and
    ''' whether an existing row is updated, deleted or left alone. Keep them consistent with the
    ''' records loaded into the form, or the wrong rows can be overwritten or removed.
    ''' </summary>
    Private Sub btmconf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmconf.Click
        ' When livcooper equals 1 the save is refused with a warning box and nothing is written.
        ' Any other value lets the save proceed to the validations below.
        If livcooper = 1 Then
            Dim mess As String = "Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati."
            Dim capmess As String = "Ge.C.A. Future - Sicurezza Account"
            Dim msgstyle As MessageBoxIcon = MessageBoxIcon.Exclamation
            Dim buttonstyle As MessageBoxButtons = MessageBoxButtons.OK
            MessageBox.Show(mess, capmess, buttonstyle, msgstyle)
            Exit Sub
        End If
        ' tipope collects the description written to logope at the end. strcha holds each SQL text
        ' in turn, so it is overwritten before every statement.
        Dim tipope As String = ""
        Dim strcha As String
        ' controlli() gates the whole save. When it returns False this method writes nothing,
        ' shows no message of its own and leaves the form open.
        If controlli() = True Then
            ' codanasoggdb is the person key used by every statement below. Zero means a new
            ' person: the iscritti insert then leaves out cod_ana and the key is read back after
            ' the insert. For example, codicecandidato text "125" gives 125 and the upsert path,
            ' while text "0" keeps 0 and the plain insert path.
            Dim codanasoggdb As Integer = 0
            If codicecandidato.Text <> "0" Then
                codanasoggdb = codicecandidato.Text
            End If
            ' The register check runs only when nreg holds a positive number. Val returns 0 for
            ' blank or non-numeric text, so "" or "abc" skip it, while "12abc" gives 12 and runs
            ' it. checkregistro receives "ESAME", the candidate code, this form, the year of
            ' datreg as text and the register number, and a False result stops the save before
            ' anything is written.
            If Val(nreg.Text) > 0 Then
                If checkregistro("ESAME", CInt(codicecandidato.Text), Me, CStr(Year(CDate(datreg.MyDate.Text))), CInt(nreg.Text)) = False Then Exit Sub
            End If
            ' A non-blank cost11 greater than zero needs a reason in moti11. If the reason is
            ' missing, the user is taken to TabPage3 with focus on moti11 and nothing is saved.
            ' For example, cost11 "50" with a blank moti11 is blocked, while "0" or "-10" passes.
            ' AndAlso skips the numeric comparison when cost11 is blank.
            If (cost11.Text.Trim <> "" AndAlso cost11.Text > 0) And moti11.Text.Trim = "" Then
                MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                schede.SelectedTab = TabPage3
                moti11.Focus()
                Exit Sub
            End If
            ' messag is cleared here so that only errors from this run trigger the dialog at the
            ' end. Both Catch blocks below fill it.
            messag = ""
            strcha = ""
            ' This command object is replaced inside the Using block by OleDbConn.CreateCommand.
            ' Every statement therefore runs on the command bound to the open connection, and that
            ' command is the one disposed after the outer Try.
            commgeca = New MySqlCommand
            Try
                ' OleDbConn is a MySqlConnection built from strMySqlConn. The Using block closes
                ' it on every exit path, including exceptions that reach the outer Catch.
                Using OleDbConn As New MySqlConnection(strMySqlConn)
                    OleDbConn.Open()
                    commgeca.Connection = OleDbConn
                    commgeca.Transaction = OleDbTran
                    commgeca = OleDbConn.CreateCommand
                    ' The transaction begun here is committed only after the final logope insert.
                    ' If any statement before that throws, the Catch rolls the transaction back,
                    ' so the tables are not left half-written by this save.
                    OleDbTran = OleDbConn.BeginTransaction()
                    Try
                        ' For an existing person the insert carries cod_ana, and ON DUPLICATE KEY
                        ' UPDATE overwrites every other column. Re-saving a person therefore
                        ' replaces the stored row in place instead of adding a second one.
                        If codanasoggdb <> 0 Then
                            strcha = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                            strcha = strcha & "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                            strcha = strcha & "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                        Else
                            ' For a new person cod_ana is left out of the column list, so the
                            ' database generates the key. That key is read back right after this
                            ' statement.
                            strcha = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        End If
                        commgeca.CommandText = strcha
                        ' Parameters are added in the same order as the column list and its
                        ' placeholders. @cod_ana comes first only in the existing-person text,
                        ' where it matches the first placeholder. A new column needs its
                        ' placeholder and its parameter added at matching positions in both texts.
                        If codanasoggdb <> 0 Then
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
                        If codanasoggdb <> 0 Then
                            commgeca.Parameters("@cod_ana").Value = codanasoggdb
                        End If
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        ' The diacritic flag is stored as "S" when checked and as NULL otherwise,
                        ' never as a negative letter.
                        If diacritico.Checked = True Then
                            commgeca.Parameters("@diacri").Value = "S"
                        Else
                            commgeca.Parameters("@diacri").Value = DBNull.Value
                        End If
                        ' Unlike the optional dates further down, the birth date is not compared
                        ' with the empty mask text. It is always passed through CDate and
                        ' formatted as yyyy-MM-dd.
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        ' Each optional text field follows the same rule: trim it, and send NULL
                        ' when it is blank. Empty strings are therefore not stored for these
                        ' iscritti columns.
                        If Trim(Locn.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                        Else
                            commgeca.Parameters("@cittan").Value = DBNull.Value
                        End If
                        ' Index 0 of these combo boxes counts as no choice. Only SelectedIndex
                        ' greater than 0 stores the item, so both index 0 and -1 (nothing
                        ' selected) store NULL.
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
                        ' SEX is a form-level value sent as it stands, with no blank-to-NULL
                        ' conversion.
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
                        ' This execution writes the person row. Every later statement depends on
                        ' codanasoggdb, which for a new person is only known after this insert.
                        commgeca.ExecuteNonQuery()
                        ' For a new person, SELECT @@IDENTITY on the same connection returns the
                        ' key generated by the iscritti insert. The result goes through ToString
                        ' into the Integer; for example, a generated 842 becomes "842" and then
                        ' 842. The query must run right after the insert and before any other
                        ' insert on this connection, or it would return that later row's key.
                        If codanasoggdb = 0 Then
                            Dim lastID As Object
                            commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            lastID = commgeca.ExecuteScalar()
                            codanasoggdb = lastID.ToString
                        End If
                        ' The iscritnew row, holding the key, surname, name and birth date, is
                        ' written only when iscrarchiviato is False. The upsert keeps those three
                        ' columns in step with iscritti. Parameters.Clear is required because the
                        ' iscritti parameters are still attached to the command.
                        If iscrarchiviato = False Then
                            strcha = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                            commgeca.CommandText = strcha
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                            commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                            commgeca.Parameters("@cogn").Value = cog.Text.Trim
                            commgeca.Parameters("@nom").Value = Nom.Text.Trim
                            commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                            commgeca.ExecuteNonQuery()
                        End If
                        ' The interno row is always upserted. On every save, tipoiscrn is set to
                        ' "GA" and teogui to "N", overwriting any earlier values for this person.
                        strcha = "INSERT INTO interno(iscritti_cod_ana, codautos, tipoiscrn, datiscr, priv1, priv2,datpagopa,teogui) VALUES (?,?,?,?,?,?,?,?) "
                        strcha = strcha & "on DUPLICATE KEY UPDATE codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),datiscr=VALUES(datiscr),priv1=VALUES(priv1),priv2=VALUES(priv2),datpagopa=VALUES(datpagopa), teogui=VALUES(teogui)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = strcha
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@codautos", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipoiscrn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datiscr", MySqlDbType.Date)
                        commgeca.Parameters.Add("@priv1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@priv2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datpagopa", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@teogui", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                        ' codautos.SelectedItem is stored exactly as selected, with no index check
                        ' like the one used for the other combo boxes.
                        commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                        commgeca.Parameters("@tipoiscrn").Value = "GA"
                        ' "  /  /    " is the text of an empty date mask, and comparing with it is
                        ' how every optional date in this method detects a blank. A match stores
                        ' NULL; otherwise the text goes through CDate and is formatted as
                        ' yyyy-MM-dd, so a date of 5 March 2020 is sent as "2020-03-05".
                        If datiscr.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datiscr").Value = DBNull.Value
                        End If
                        ' Each privacy answer comes from a pair of check boxes: the ok box gives
                        ' "SI", the no box gives "NO", and neither gives NULL. If both boxes of a
                        ' pair are checked, "NO" is stored because it is assigned second.
                        Dim stpriv1, stpriv2 As String
                        stpriv1 = ""
                        If privCb1ok.Checked = True Then stpriv1 = "SI"
                        If privCb1no.Checked = True Then stpriv1 = "NO"
                        stpriv2 = ""
                        If privCb2ok.Checked = True Then stpriv2 = "SI"
                        If privCb2no.Checked = True Then stpriv2 = "NO"
                        If stpriv1 <> "" Then
                            commgeca.Parameters("@priv1").Value = stpriv1
                        Else
                            commgeca.Parameters("@priv1").Value = DBNull.Value
                        End If
                        If stpriv2 <> "" Then
                            commgeca.Parameters("@priv2").Value = stpriv2
                        Else
                            commgeca.Parameters("@priv2").Value = DBNull.Value
                        End If
                        ' datpagopa joins idRichPA and pagopa, both trimmed, with a "|" separator,
                        ' and is never NULL. For example, "A1" and "B2" give "A1|B2", and two
                        ' blank fields give "|".
                        commgeca.Parameters("@datpagopa").Value = idRichPA.Text.Trim & "|" & pagopa.Text.Trim
                        commgeca.Parameters("@teogui").Value = "N"
                        commgeca.ExecuteNonQuery()
                        ' The documenti row is upserted when any of five fields has content: a
                        ' document type index above 0, a number, an issue date, a place or an
                        ' expiry date. When all five are empty, the Else branch deletes an
                        ' existing row, but only if nIddocum is greater than 0.
                        If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                            strcha = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                            strcha = strcha & "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strcha
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                            commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                            ' The document type is stored as the combo box's SelectedIndex, not
                            ' its text. The stored codes therefore depend on the order of the
                            ' items in tipdoc, and reordering that list changes what existing
                            ' numbers mean.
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
                            If nIddocum > 0 AndAlso (tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    ") Then
                                ' The person key is concatenated into the DELETE text. This
                                ' removes every documenti row for the person, not only the row
                                ' identified by nIddocum.
                                strcha = "DELETE from documenti where iscritti_cod_ana = " & codanasoggdb
                                commgeca.CommandText = strcha
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                        ' The note follows three cases. Non-blank text is upserted; blank text
                        ' with nIdnota greater than 0 deletes the stored note; blank text with no
                        ' stored note writes nothing.
                        If txtNote.Text.Trim <> "" Then
                            strcha = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                            strcha = strcha & "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strcha
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                            commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                            commgeca.ExecuteNonQuery()
                        ElseIf nIdnota > 0 Then
                            strcha = "DELETE from note where iscritti_cod_ana = " & codanasoggdb
                            commgeca.CommandText = strcha
                            commgeca.ExecuteNonQuery()
                        End If
                        ' The contact row in recapititel is upserted on every save, even when all
                        ' five fields are blank. In that case the row holds only NULLs next to the
                        ' key.
                        strcha = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                        strcha = strcha & "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = strcha
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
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
                        ' The held-licence row follows the same pattern as the documents. It is
                        ' upserted when any of number, issue date, place or expiry has content.
                        ' When all four are empty, the Else branch deletes the row, but only if
                        ' nIdPatenti is greater than 0.
                        If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Then
                            strcha = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                            strcha = strcha & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = strcha
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                            commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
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
                                    strcha = "DELETE from patentiposs where iscritti_cod_ana = " & codanasoggdb
                                    commgeca.CommandText = strcha
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If
                        ' The price block runs only when savevariaz is True. It first deletes the
                        ' newprezzi rows whose ids are listed in cmbcostrem, then writes the
                        ' changed grid rows, and finally handles the separate "EV" variation held
                        ' in cost11 and moti11.
                        If savevariaz = True Then
                            ' Each item of cmbcostrem is read as a newprezzi id through CInt of
                            ' its text. An item that is not numeric throws, which makes the whole
                            ' save roll back.
                            For i As Integer = 0 To cmbcostrem.Items.Count - 1
                                strcha = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(i).ToString)
                                commgeca.CommandText = strcha
                                commgeca.ExecuteNonQuery()
                            Next
                            ' These five parameters are added once and reused for every statement
                            ' in this block. Each statement overwrites all five values before it
                            ' runs. The update and insert texts both list their placeholders in
                            ' the same order: iscritti_cod_ana, descr, coddett, importo, escl.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                            commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                            For i As Integer = 0 To Me.dgPrezzi.Rows.Count - 1
                                ' Only grid rows whose dgModi cell holds a value are written; rows
                                ' where it is Nothing are skipped. A row with a dgIdDett value
                                ' updates that newprezzi row by id, and a row without one is
                                ' inserted.
                                If Not IsNothing(Me.dgPrezzi.Item("dgModi", i).Value) Then
                                    If Not IsNothing(Me.dgPrezzi.Item("dgIdDett", i).Value) Then
                                        ' valcod takes the dgIdDett cell through its text and is
                                        ' concatenated into the WHERE clause, so the update
                                        ' touches only that one id.
                                        Dim valcod As Integer = Me.dgPrezzi.Item("dgIdDett", i).Value.ToString
                                        strcha = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & valcod
                                    Else
                                        ' If this insert hits an existing key, the UPDATE part
                                        ' assigns importo and escl to themselves, so the stored
                                        ' row stays unchanged and no second row is created.
                                        strcha = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    End If
                                    commgeca.CommandText = strcha
                                    commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                                    commgeca.Parameters("@descr").Value = Me.dgPrezzi.Item("dgDescr", i).Value.ToString
                                    commgeca.Parameters("@coddett").Value = Me.dgPrezzi.Item("dgMulti", i).Value.ToString
                                    ' The amount is converted from the cell text with CDbl and
                                    ' passed to a parameter declared as Decimal.
                                    commgeca.Parameters("@importo").Value = CDbl(Me.dgPrezzi.Item("dgImp", i).Value.ToString)
                                    ' An empty dgCompr cell stores NULL in escl; otherwise the
                                    ' cell's text is stored.
                                    If Not IsNothing(Me.dgPrezzi.Item("dgCompr", i).Value) Then
                                        commgeca.Parameters("@escl").Value = Me.dgPrezzi.Item("dgCompr", i).Value.ToString
                                    Else
                                        commgeca.Parameters("@escl").Value = DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()
                                End If
                            Next
                            ' txtidvariaz holds the id of an existing "EV" row. There are four
                            ' cases. With an id and a blank cost11, the row is deleted. With an id
                            ' and an amount, the row is updated. With no id and an amount, a new
                            ' row is inserted. With neither, nothing is written.
                            If txtidvariaz.Text.Trim <> "" Then
                                If cost11.Text.Trim = "" Then
                                    strcha = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                    commgeca.CommandText = strcha
                                    commgeca.ExecuteNonQuery()
                                Else
                                    strcha = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                    commgeca.CommandText = strcha
                                    commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    ' The variation is marked with coddett "EV" and takes moti11
                                    ' as its description. escl is always NULL for this row.
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()
                                End If
                            Else
                                If cost11.Text <> "" Then
                                    strcha = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                    commgeca.CommandText = strcha
                                    commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                                    commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                    commgeca.Parameters("@coddett").Value = "EV"
                                    commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If
                        ' A payment row is written only when impoold is non-blank and greater than
                        ' zero, so "0" or a negative amount writes nothing. The date comes from
                        ' dataaccold without a blank-mask check, the operator from modulo.CoOper,
                        ' and idcausale stores cmbCausaliCod's SelectedIndex, so it depends on the
                        ' order of that list.
                        If impoold.Text <> "" Then
                            Dim lastid As Integer = 0
                            If CDbl(impoold.Text) > 0 Then
                                strcha = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"
                                commgeca.CommandText = strcha
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                                commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                                commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                                commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)
                                commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                                commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                                commgeca.Parameters("@operatori_idoperatori").Value = modulo.CoOper
                                commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                                commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                                commgeca.ExecuteNonQuery()
                                ' When a reason text is given, the new contab key is read with
                                ' @@IDENTITY immediately after the contab insert, and the note in
                                ' notecontab is linked to it. For example, if contab generates 57,
                                ' the note is stored with acc_idacconto 57.
                                If txtCausale.Text.Trim <> "" Then
                                    Dim lastIDobj As Object
                                    commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                    lastIDobj = commgeca.ExecuteScalar()
                                    lastid = lastIDobj.ToString
                                    strcha = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                    commgeca.CommandText = strcha
                                    commgeca.Parameters.Clear()
                                    commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                    commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                    commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                    commgeca.Parameters("@acc_idacconto").Value = lastid
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If
                        ' The licence-entitlement block walks the parallel arrays by index i.
                        ' matrPatP(i) is the check box, matrANN(i) holds five annotation combo
                        ' boxes, matrPatPData(i) is the date control, and tuttelepat(i).codab is
                        ' the id of the stored row. The nine parameters are added once and
                        ' refilled for each checked entry.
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
                        For i As Integer = 0 To matrPatP.Count - 1
                            If matrPatP(i).Checked = True Then
                                strcha = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore) VALUES (?,?,?,?,?,?,?,?,?)"
                                strcha = strcha & " on DUPLICATE KEY UPDATE annotaz1=VALUES(annotaz1), annotaz2=VALUES(annotaz2),annotaz3=VALUES(annotaz3),annotaz4=VALUES(annotaz4),annotaz5=VALUES(annotaz5),dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore)"
                                commgeca.CommandText = strcha
                                commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                                ' tipo is the check box's Name without its first three characters.
                                ' A control named "xxxA1", for example, stores "A1", so renaming
                                ' these controls changes the stored value.
                                commgeca.Parameters("@tipo").Value = matrPatP(i).Name.Substring(3)
                                ' Each of the five annotation combo boxes follows the rule that
                                ' index 0 counts as no choice: only SelectedIndex greater than 0
                                ' stores the item, otherwise the annotation is NULL.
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
                                If matrPatPData(i).MyDate.Text <> "  /  /    " Then
                                    commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(i).MyDate.Text), "yyyy-MM-dd")
                                Else
                                    commgeca.Parameters("@dataabilita").Value = DBNull.Value
                                End If
                                ' indicatore is set to "P" for every checked entry written here.
                                If matrPatP(i).Checked = True Then
                                    commgeca.Parameters("@indicatore").Value = "P"
                                End If
                                commgeca.ExecuteNonQuery()
                            End If
                            ' An unchecked entry with a stored id (codab greater than 0) has its
                            ' row deleted by idabili. An unchecked entry with codab 0 is ignored.
                            ' Checking and unchecking entries are therefore both applied in the
                            ' same pass.
                            If matrPatP(i).Checked = False And tuttelepat(i).codab > 0 Then
                                commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(i).codab
                                commgeca.ExecuteNonQuery()
                            End If


                        Next
                        ' When oldcodprot is nonzero, the statini row with that idstatino is
                        ' updated; when it is zero, a new row is inserted. Both texts list the
                        ' five placeholders in the same order, so the single parameter list below
                        ' serves either case.
                        If oldcodprot <> 0 Then ' = idstatino
                            strcha = "UPDATE statini Set statino = ?, iscritti_cod_ana =?, datains =?, nreg=?, datareg=?  WHERE idstatino = " & oldcodprot
                        Else
                            strcha = "INSERT INTO statini (statino, iscritti_cod_ana, datains, nreg, datareg) VALUES (?,?,?,?,?)"
                        End If
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = strcha
                        commgeca.Parameters.Add("@statino", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@datains", MySqlDbType.Date)
                        commgeca.Parameters.Add("@nreg", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datareg", MySqlDbType.Date)
                        commgeca.CommandText = strcha
                        If Trim(propat.Text) <> "" Then
                            commgeca.Parameters("@statino").Value = propat.Text
                        Else
                            commgeca.Parameters("@statino").Value = DBNull.Value
                        End If
                        commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                        If datemi.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datains").Value = Format(CDate(datemi.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datains").Value = DBNull.Value
                        End If
                        If Trim(nreg.Text) <> "" Then
                            commgeca.Parameters("@nreg").Value = Trim(nreg.Text)
                        Else
                            ' A blank register number is stored as 0, not NULL, unlike the other
                            ' optional fields.
                            commgeca.Parameters("@nreg").Value = 0
                        End If
                        If datreg.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datareg").Value = Format(CDate(datreg.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datareg").Value = DBNull.Value
                        End If
                        commgeca.ExecuteNonQuery()
                        commgeca.Parameters.Clear()
                        ' guiaccomp is upserted on every save as one row of 36 columns. They are
                        ' the key, a first block from nominativo to cittae, three numbered blocks
                        ' a1, a2 and a3 of nine fields each, and genitore. The 36 parameters below
                        ' follow the same order as the column list.
                        strcha = "INSERT INTO guiaccomp (iscritti_cod_ana, nominativo, datan, cittan, provn, stat, siglas, cittae, nominativoa1, datemissa1, npatpossa1, datana1,"
                        strcha = strcha & "cittana1, provna1, stata1, siglaa1, cittaea1,nominativoa2, datemissa2, npatpossa2, datana2, cittana2, provna2, stata2, siglaa2, cittaea2,"
                        strcha = strcha & "nominativoa3, datemissa3, npatpossa3, datana3, cittana3, provna3, stata3, siglaa3, cittaea3, genitore) "
                        strcha = strcha & "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                        strcha = strcha & "nominativo=VALUES(nominativo), datan =VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), stat=VALUES(stat), siglas=VALUES(siglas), cittae=VALUES(cittae), "
                        strcha = strcha & "nominativoa1=VALUES(nominativoa1), datemissa1=VALUES(datemissa1),npatpossa1=VALUES(npatpossa1), datana1=VALUES(datana1), cittana1=VALUES(cittana1), provna1=VALUES(provna1), stata1=VALUES(stata1), siglaa1=VALUES(siglaa1), cittaea1 =VALUES(cittaea1), "
                        strcha = strcha & "nominativoa2=VALUES(nominativoa2), datemissa2=VALUES(datemissa2),npatpossa2=VALUES(npatpossa2), datana2=VALUES(datana2), cittana2=VALUES(cittana2), provna2=VALUES(provna2), stata2=VALUES(stata2), siglaa2=VALUES(siglaa2), cittaea2 =VALUES(cittaea2), "
                        strcha = strcha & "nominativoa3=VALUES(nominativoa3), datemissa3=VALUES(datemissa3), npatpossa3=VALUES(npatpossa3), datana3=VALUES(datana3), cittana3=VALUES(cittana3), provna3=VALUES(provna3), stata3=VALUES(stata3), siglaa3=VALUES(siglaa3), cittaea3 = VALUES(cittaea3), genitore=VALUES(genitore)"
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@nominativo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                        commgeca.Parameters.Add("@cittan", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stat", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglas", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittae", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nominativoa1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datemissa1", MySqlDbType.Date)
                        commgeca.Parameters.Add("@npatpossa1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datana1", MySqlDbType.Date)
                        commgeca.Parameters.Add("@cittana1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provna1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stata1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglaa1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittaea1", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nominativoa2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datemissa2", MySqlDbType.Date)
                        commgeca.Parameters.Add("@npatpossa2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datana2", MySqlDbType.Date)
                        commgeca.Parameters.Add("@cittana2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provna2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stata2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglaa2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittaea2", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nominativoa3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datemissa3", MySqlDbType.Date)
                        commgeca.Parameters.Add("@npatpossa3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datana3", MySqlDbType.Date)
                        commgeca.Parameters.Add("@cittana3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provna3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@stata3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@siglaa3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cittaea3", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@genitore", MySqlDbType.Int16)
                        commgeca.CommandText = strcha
                        commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                        ' In this block, names and licence numbers are trimmed only for the blank
                        ' check and are stored with their original spacing. City and sign fields
                        ' are stored trimmed.
                        If nomgen.Text.Trim <> "" Then
                            commgeca.Parameters("@nominativo").Value = nomgen.Text
                        Else
                            commgeca.Parameters("@nominativo").Value = DBNull.Value
                        End If
                        If Tnatoil.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datan").Value = Format(CDate(Tnatoil.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datan").Value = DBNull.Value
                        End If
                        If Trim(locnT.Text) <> "" Then
                            commgeca.Parameters("@cittan").Value = locnT.Text.Trim
                        Else
                            commgeca.Parameters("@cittan").Value = DBNull.Value
                        End If
                        ' As elsewhere, index 0 of these province and state combo boxes stores
                        ' NULL.
                        If provnT.SelectedIndex > 0 Then
                            commgeca.Parameters("@provn").Value = provnT.SelectedItem
                        Else
                            commgeca.Parameters("@provn").Value = DBNull.Value
                        End If
                        If staestT.SelectedIndex > 0 Then
                            commgeca.Parameters("@stat").Value = staestT.SelectedItem
                        Else
                            commgeca.Parameters("@stat").Value = DBNull.Value
                        End If
                        If Trim(siglaestT.Text) <> "" Then
                            commgeca.Parameters("@siglas").Value = Trim(siglaestT.Text)
                        Else
                            commgeca.Parameters("@siglas").Value = DBNull.Value
                        End If
                        If Trim(loceT.Text) <> "" Then
                            commgeca.Parameters("@cittae").Value = Trim(loceT.Text)
                        Else
                            commgeca.Parameters("@cittae").Value = DBNull.Value
                        End If
                        If noma1.Text.Trim <> "" Then
                            commgeca.Parameters("@nominativoa1").Value = noma1.Text
                        Else
                            commgeca.Parameters("@nominativoa1").Value = DBNull.Value
                        End If
                        If EMISSA1.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datemissa1").Value = Format(CDate(EMISSA1.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datemissa1").Value = DBNull.Value
                        End If
                        If NPATPOSSA1.Text.Trim <> "" Then
                            commgeca.Parameters("@npatpossa1").Value = NPATPOSSA1.Text
                        Else
                            commgeca.Parameters("@npatpossa1").Value = DBNull.Value
                        End If
                        If natoila1.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datana1").Value = Format(CDate(natoila1.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datana1").Value = DBNull.Value
                        End If
                        If Trim(locna1.Text) <> "" Then
                            commgeca.Parameters("@cittana1").Value = locna1.Text.Trim
                        Else
                            commgeca.Parameters("@cittana1").Value = DBNull.Value
                        End If
                        If provna1.SelectedIndex > 0 Then
                            commgeca.Parameters("@provna1").Value = provna1.SelectedItem
                        Else
                            commgeca.Parameters("@provna1").Value = DBNull.Value
                        End If
                        If staesta1.SelectedIndex > 0 Then
                            commgeca.Parameters("@stata1").Value = staesta1.SelectedItem
                        Else
                            commgeca.Parameters("@stata1").Value = DBNull.Value
                        End If
                        If Trim(siglaesta1.Text) <> "" Then
                            commgeca.Parameters("@siglaa1").Value = Trim(siglaesta1.Text)
                        Else
                            commgeca.Parameters("@siglaa1").Value = DBNull.Value
                        End If
                        If Trim(locea1.Text) <> "" Then
                            commgeca.Parameters("@cittaea1").Value = Trim(locea1.Text)
                        Else
                            commgeca.Parameters("@cittaea1").Value = DBNull.Value
                        End If
                        If noma2.Text.Trim <> "" Then
                            commgeca.Parameters("@nominativoa2").Value = noma2.Text
                        Else
                            commgeca.Parameters("@nominativoa2").Value = DBNull.Value
                        End If
                        If EMISSA2.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datemissa2").Value = Format(CDate(EMISSA2.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datemissa2").Value = DBNull.Value
                        End If
                        If NPATPOSSA2.Text.Trim <> "" Then
                            commgeca.Parameters("@npatpossa2").Value = NPATPOSSA2.Text
                        Else
                            commgeca.Parameters("@npatpossa2").Value = DBNull.Value
                        End If
                        If natoila2.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datana2").Value = Format(CDate(natoila2.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datana2").Value = DBNull.Value
                        End If
                        If Trim(locna2.Text) <> "" Then
                            commgeca.Parameters("@cittana2").Value = locna2.Text.Trim
                        Else
                            commgeca.Parameters("@cittana2").Value = DBNull.Value
                        End If
                        If provna2.SelectedIndex > 0 Then
                            commgeca.Parameters("@provna2").Value = provna2.SelectedItem
                        Else
                            commgeca.Parameters("@provna2").Value = DBNull.Value
                        End If
                        If staesta2.SelectedIndex > 0 Then
                            commgeca.Parameters("@stata2").Value = staesta2.SelectedItem
                        Else
                            commgeca.Parameters("@stata2").Value = DBNull.Value
                        End If
                        If Trim(siglaesta2.Text) <> "" Then
                            commgeca.Parameters("@siglaa2").Value = Trim(siglaesta2.Text)
                        Else
                            commgeca.Parameters("@siglaa2").Value = DBNull.Value
                        End If
                        If Trim(locea2.Text) <> "" Then
                            commgeca.Parameters("@cittaea2").Value = Trim(locea2.Text)
                        Else
                            commgeca.Parameters("@cittaea2").Value = DBNull.Value
                        End If
                        If noma3.Text.Trim <> "" Then
                            commgeca.Parameters("@nominativoa3").Value = noma3.Text
                        Else
                            commgeca.Parameters("@nominativoa3").Value = DBNull.Value
                        End If
                        If EMISSA3.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datemissa3").Value = Format(CDate(EMISSA3.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datemissa3").Value = DBNull.Value
                        End If
                        If NPATPOSSA3.Text.Trim <> "" Then
                            commgeca.Parameters("@npatpossa3").Value = NPATPOSSA3.Text
                        Else
                            commgeca.Parameters("@npatpossa3").Value = DBNull.Value
                        End If
                        If natoila3.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@datana3").Value = Format(CDate(natoila3.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@datana3").Value = DBNull.Value
                        End If
                        If Trim(locna3.Text) <> "" Then
                            commgeca.Parameters("@cittana3").Value = locna3.Text.Trim
                        Else
                            commgeca.Parameters("@cittana3").Value = DBNull.Value
                        End If
                        If provna3.SelectedIndex > 0 Then
                            commgeca.Parameters("@provna3").Value = provna3.SelectedItem
                        Else
                            commgeca.Parameters("@provna3").Value = DBNull.Value
                        End If
                        If staesta3.SelectedIndex > 0 Then
                            commgeca.Parameters("@stata3").Value = staesta3.SelectedItem
                        Else
                            commgeca.Parameters("@stata3").Value = DBNull.Value
                        End If
                        If Trim(siglaesta3.Text) <> "" Then
                            commgeca.Parameters("@siglaa3").Value = Trim(siglaesta3.Text)
                        Else
                            commgeca.Parameters("@siglaa3").Value = DBNull.Value
                        End If
                        If Trim(locea3.Text) <> "" Then
                            commgeca.Parameters("@cittaea3").Value = Trim(locea3.Text)
                        Else
                            commgeca.Parameters("@cittaea3").Value = DBNull.Value
                        End If
                        ' genitore is always 1 or 0 and never NULL, taken from the gentut1 check
                        ' box.
                        If gentut1.Checked = True Then
                            commgeca.Parameters("@genitore").Value = 1
                        Else
                            commgeca.Parameters("@genitore").Value = 0
                        End If
                        commgeca.ExecuteNonQuery()
                        ' deletefoto and deletefir mean that the column is to be written, not only
                        ' cleared. A Tag of "S" with an image present saves the image bytes. A Tag
                        ' of "E" with no image clears the column to NULL. Any other combination
                        ' writes nothing for that column.
                        Dim deletefir As Boolean = False
                        Dim deletefoto As Boolean = False
                        Dim memFoto As Array = Nothing, array4 As Array = Nothing
                        If Not foto.Image Is Nothing Then
                            If delfoto.Tag = "S" Then
                                deletefoto = True
                                ' CopyImageToByteArray turns the displayed image into the byte
                                ' array passed to the Blob parameter.
                                memFoto = CopyImageToByteArray(foto.Image)
                            End If
                        Else
                            If delfoto.Tag = "E" Then
                                deletefoto = True
                            End If
                        End If
                        If Not firma.Image Is Nothing Then
                            If delfirma.Tag = "S" Then
                                array4 = CopyImageToByteArray(firma.Image)
                                deletefir = True
                            End If
                        Else
                            If delfirma.Tag = "E" Then
                                deletefir = True
                            End If
                        End If
                        ' The statement is chosen from the two flags and names only the columns to
                        ' be written. A column left out keeps its stored value on update. For
                        ' example, a photo with Tag "S" and an empty signature with Tag "E" write
                        ' both columns in one upsert: the photo bytes and a NULL signature.
                        If deletefoto = True Or deletefir = True Then
                            commgeca.Parameters.Clear()
                            If deletefir = True And deletefoto = True Then
                                strcha = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                            Else
                                If deletefoto = True And deletefir = False Then
                                    strcha = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                                End If
                                If deletefoto = False And deletefir = True Then
                                    strcha = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                                End If
                            End If
                            commgeca.CommandText = strcha
                            If deletefoto = True Then
                                commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                            End If
                            If deletefir = True Then
                                commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                            End If
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            If delfoto.Tag = "E" Then commgeca.Parameters("@foto").Value = DBNull.Value
                            If delfoto.Tag = "S" Then
                                commgeca.Parameters("@foto").Value = memFoto
                            End If
                            If delfirma.Tag = "E" Then commgeca.Parameters("@firma").Value = DBNull.Value
                            If delfirma.Tag = "S" Then
                                commgeca.Parameters("@firma").Value = array4
                            End If
                            ' The key parameter is added last, matching the position of
                            ' iscritti_cod_ana at the end of each fotodb column list.
                            commgeca.Parameters("@iscritti_cod_ana").Value = codanasoggdb
                            commgeca.ExecuteNonQuery()
                        End If
                        ' The log text depends on codicecandidato. "0" produces the new-enrolment
                        ' wording, and any other value produces the modified-data wording. Both
                        ' include the enrolment type from tipoiscr and the surname and name typed
                        ' in the form.
                        If codicecandidato.Text = "0" Then
                            tipope = "ARCHIVIATO NUOVO ISCRITTO PER " & tipoiscr.SelectedItem & " " & cog.Text & " " & Nom.Text
                        End If
                        If codicecandidato.Text <> "0" Then
                            tipope = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " ISCRITTO PER " & tipoiscr.SelectedItem
                        End If
                        ' The logope entry records the user shown in frmmenu.Lutente, the operator
                        ' id CoOper, the person key and the operation "GA". It is inside the same
                        ' transaction, so a rollback also removes the log entry.
                        strcha = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                        commgeca.CommandText = strcha
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)
                        commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                        commgeca.Parameters("@azione").Value = tipope
                        commgeca.Parameters("@idoperatore").Value = CoOper
                        commgeca.Parameters("@idsoggetto").Value = codanasoggdb
                        commgeca.Parameters("@operazione").Value = "GA"
                        commgeca.ExecuteNonQuery()
                        ' Commit is the last step of the inner Try, so a person and all of their
                        ' related rows become visible together.
                        OleDbTran.Commit()
                    Catch ex As Exception
                        ' The error text is kept in messag and not shown here, because the dialog
                        ' is opened only after the connection and the command are released.
                        messag = "Errore durante il salvataggio :" & vbLf & ex.Message
                        ' The rollback has its own Try so that a failure while rolling back does
                        ' not replace the original error message.
                        Try
                            OleDbTran.Rollback()
                        Catch excep As Exception
                        End Try
                    End Try
                    ' The transaction is disposed after either commit or rollback, while still
                    ' inside the Using block that owns the connection.
                    OleDbTran.Dispose()
                End Using
            Catch ex As Exception
                ' This outer Catch covers failures to open the connection, to begin the
                ' transaction or to dispose it. The different message prefix tells the user which
                ' stage failed.
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            ' The command is disposed on both the success and the error path, before any dialog is
            ' shown.
            commgeca.Dispose()
            ' On any error the message is shown through msgeca and the method returns. The form
            ' stays open with its data, so the user can correct the input and save again.
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                Exit Sub
            End If
            ' On success, codicecandidatoricerca receives the person key, which is the generated
            ' one for a new enrolment, and the form is disposed.
            codicecandidatoricerca = codanasoggdb
            Me.Dispose()
        End If
    End Sub
End Class
