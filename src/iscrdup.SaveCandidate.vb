' Saves everything entered on the iscrdup form for one candidate into the MySQL archive when the
' confirm button is clicked. btmconf_Click first runs a permission check, form validation and a
' register check. It then opens a connection, starts a transaction and writes the master row in
' iscritti. That row's key, codansrad, feeds every later insert, upsert or delete across the
' dependent tables. Most writes are INSERT ... ON DUPLICATE KEY UPDATE, so the same statements
' serve new and existing candidates, and blank sections delete their rows only when an id loaded
' on the form shows one exists. An exception rolls everything back and shows its message through
' msgeca; on success the key goes to modulo.codicecandidatoricerca and the form disposes itself.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Newtonsoft.Json
Imports System.Linq
Imports System.Runtime.Serialization.Formatters.Binary
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp.Fonts
Imports System.Net.Http
Imports System.Net.Sockets
Imports System.Net.Http.Json

Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the checks first and the writes second; the writes always follow the same order,
    ''' starting with iscritti, because a new candidate's key is only known after that insert.
    ''' Shared state lives in form-level fields: messag carries the error text, commgeca is the
    ''' command reused for every statement, and OleDbTran holds the transaction. Ids loaded
    ''' elsewhere on the form (nIddocum, nIdnota, nIdPatenti, nIdPatEst, nIdvisita, matridpt,
    ''' tuttelepat, txtidvariaz) decide whether a section left blank has a stored row to delete.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click

        ' A user level of 1 is refused before any validation or database work, so nothing is
        ' written and the form stays as it is.
        If modulo.livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' azione is filled just before the logope insert with either the new-candidate or the
        ' modified-candidate wording.
        Dim azione As String
        azione = ""
        ' controlli delegates to controllipratica; a False result stops the save before any
        ' connection is opened.
        If Not CBool(controlli()) Then Exit Sub
        ' The register check runs only when the register number is positive and the registration
        ' date is not blank. The mask text "  /  /    " is what an empty date box shows, and the
        ' same comparison marks a blank date throughout this method. Val gives 0 for empty or
        ' non-numeric text, so such text skips the check; Val("12") gives 12 and runs it.
        If Val(nreg.Text) > 0 And datreg.MyDate.Text <> "  /  /    " Then
            ' checkregistro receives the INCARICHI label, the candidate code, this form, the year
            ' taken from the registration date and the number; a False result abandons the save
            ' before anything is written.
            If checkregistro("INCARICHI", codicecandidato.Text, Me, Year(CDate(datreg.MyDate.Text)), nreg.Text) = False Then
                Exit Sub
            End If
        End If

        ' codansrad is the iscritti key used by every later statement; 0 means no row exists yet,
        ' and the first insert then generates the key.
        Dim codansrad As Integer = 0

        ' An amount in the variation box cost11 requires a reason in moti11. AndAlso keeps the
        ' numeric comparison from running on blank text. The comparison converts the text, so "15"
        ' with a blank reason shows the warning, while "0" or a negative amount passes. On failure
        ' the user is sent to the tab holding the reason box.
        If (cost11.Text.Trim <> "" AndAlso cost11.Text > 0) And moti11.Text.Trim = "" Then
            MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
            schede.SelectedTab = TabPage3
            moti11.Focus()
            Exit Sub
        End If

        ' Any code other than "0" is an existing record; the text is converted implicitly to the
        ' Integer key, so the upserts below target that row. Text that is not a number would raise
        ' here, outside any Try.
        If codicecandidato.Text <> "0" Then
            codansrad = codicecandidato.Text
        End If
        Dim sqlscr As String = ""
        ' messag is the shared error slot checked after the connection block; clearing it here
        ' keeps an earlier failure from blocking this save.
        messag = ""
        commgeca = New MySql.Data.MySqlClient.MySqlCommand

        Try
            ' The Using closes the connection on every path. The outer Try mainly catches failures
            ' to open the connection or begin the transaction, because the inner Catch absorbs
            ' errors raised by the statements.
            Using Connection = New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                Connection.Open()
                commgeca.Connection = Connection
                commgeca.Transaction = OleDbTran
                ' From here on commgeca is bound to the open connection and reused for every
                ' statement. Each section that binds values clears and re-adds its parameters
                ' before setting them.
                commgeca = Connection.CreateCommand()
                ' All statements below run on this connection after the transaction has begun, so
                ' the Commit at the end or the Rollback in the Catch covers the whole save.
                OleDbTran = Connection.BeginTransaction()
                Try
                    ' An existing candidate gets an upsert that supplies the key explicitly (19
                    ' columns). A new one gets a plain 18-column insert, and the generated key is
                    ' read back afterwards.
                    If codansrad <> 0 Then
                        sqlscr = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                        sqlscr &= "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                        sqlscr &= "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                    Else
                        sqlscr = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    End If
                    commgeca.CommandText = sqlscr
                    ' Parameters are added in the same order as the column list, so each ? marker
                    ' lines up with its value. @cod_ana is added only in the 19-column case, which
                    ' keeps that alignment when the key column is absent.
                    If codansrad <> 0 Then commgeca.Parameters.Add("@cod_ana", MySqlDbType.Int32)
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

                    If codansrad <> 0 Then commgeca.Parameters("@cod_ana").Value = codansrad
                    ' Surname and name are always stored trimmed, even when blank, unlike the
                    ' optional fields below that turn blanks into NULL.
                    commgeca.Parameters("@cogn").Value = cog.Text.Trim
                    commgeca.Parameters("@nom").Value = Nom.Text.Trim
                    ' The diacritic flag is stored as "S" when checked and NULL otherwise; no
                    ' negative marker is ever written.
                    If diacritico.Checked = True Then
                        commgeca.Parameters("@diacri").Value = "S"
                    Else
                        commgeca.Parameters("@diacri").Value = DBNull.Value
                    End If
                    ' The birth date has no blank check here. A text CDate can't parse throws, and
                    ' the inner Catch turns that into a rollback of the whole save. The date is
                    ' passed as a yyyy-MM-dd string.
                    commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                    ' Text fields follow one rule throughout: the trimmed text when it is
                    ' non-blank, DBNull when it is blank, so empty boxes store NULL rather than
                    ' empty strings.
                    If Trim(Locn.Text) <> "" Then
                        commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                    Else
                        commgeca.Parameters("@cittan").Value = DBNull.Value
                    End If
                    ' Combo boxes treat index 0 as the empty choice: only SelectedIndex > 0 stores
                    ' the selected item, and index 0 or no selection stores NULL.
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
                    ' The SiglaEst text goes to stat and the STAEST combo goes to statoesteso;
                    ' they are set independently of each other.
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
                    ' SEX is stored as it stands, with no blank-to-NULL mapping.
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
                    ' For a new candidate the generated key is fetched right after the insert, on
                    ' the same connection and command. Every later table uses codansrad, so this
                    ' step must come before all of them. The scalar comes back as text and is
                    ' converted implicitly to Integer.
                    If codansrad = 0 Then
                        commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                        codansrad = commgeca.ExecuteScalar().ToString
                    End If
                    ' interno is upserted on iscritti_cod_ana with 16 values. patrich and cambio
                    ' are always sent as NULL and rich always as "DP", so a save overwrites
                    ' whatever those columns held for an existing candidate.
                    sqlscr = "INSERT INTO interno(patrich,iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, datareg, nreg, priv1, priv2, cambio,tippag,espagam,datpagopa,protrecu,codrecu) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) "
                    sqlscr &= "on DUPLICATE KEY UPDATE patrich=VALUES(patrich),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),rich=VALUES(rich),datiscr=VALUES(datiscr),datareg=VALUES(datareg),nreg= VALUES(nreg)"
                    sqlscr &= ",priv1=VALUES(priv1),priv2=VALUES(priv2), cambio=VALUES(cambio),tippag=VALUES(tippag),espagam=VALUES(espagam),datpagopa=VALUES(datpagopa),protrecu=VALUES(protrecu),codrecu=VALUES(codrecu)"

                    commgeca.Parameters.Clear()
                    commgeca.CommandText = sqlscr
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
                    commgeca.Parameters.Add("@tippag", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@espagam", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@datpagopa", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@protrecu", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@codrecu", MySqlDbType.VarChar)

                    commgeca.Parameters("@patrich").Value = DBNull.Value
                    commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                    commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                    ' The request type is the first two characters of the TIPOISCRSIGLE item at
                    ' the same index as tipoiscr, so the two lists must keep matching positions.
                    ' For example, an item "ABxyz" stores "AB"; an item shorter than two
                    ' characters would throw and roll the save back.
                    commgeca.Parameters("@tipoiscrn").Value = TIPOISCRSIGLE.Items(tipoiscr.SelectedIndex).ToString.Substring(0, 2)
                    commgeca.Parameters("@rich").Value = "DP"
                    ' Registration and insertion dates are optional here, unlike the birth date:
                    ' the blank mask maps to NULL.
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

                    ' A blank register number is stored as 0, not NULL. CInt raises on non-numeric
                    ' text, which rolls the save back.
                    If nreg.Text.Trim <> "" Then
                        commgeca.Parameters("@nreg").Value = CInt(nreg.Text)
                    Else
                        commgeca.Parameters("@nreg").Value = 0
                    End If

                    ' Each consent pair becomes "SI", "NO", or NULL when neither box is ticked. If
                    ' both boxes were ticked, the NO assignment runs second and wins.
                    Dim priv1miei As String = ""
                    If privCb1ok.Checked Then priv1miei = "SI"
                    If privCb1no.Checked Then priv1miei = "NO"
                    Dim priv2miei As String = ""
                    If privCb2ok.Checked Then priv2miei = "SI"
                    If privCb2no.Checked Then priv2miei = "NO"
                    If priv1miei <> "" Then
                        commgeca.Parameters("@priv1").Value = priv1miei
                    Else
                        commgeca.Parameters("@priv1").Value = DBNull.Value
                    End If
                    If priv2miei <> "" Then
                        commgeca.Parameters("@priv2").Value = priv2miei
                    Else
                        commgeca.Parameters("@priv2").Value = DBNull.Value
                    End If
                    commgeca.Parameters("@cambio").Value = DBNull.Value
                    ' The payment type stores only the first character of the chosen item, e.g. an
                    ' item "Xyz" stores "X".
                    If TIPPAG.SelectedIndex > 0 Then
                        commgeca.Parameters("@tippag").Value = TIPPAG.SelectedItem.ToString.Substring(0, 1)
                    Else
                        commgeca.Parameters("@tippag").Value = DBNull.Value
                    End If
                    ' The two payment references are joined with "|" and always stored, so two
                    ' blank boxes store "|" rather than NULL. For example, "A1" and "B2" give
                    ' "A1|B2".
                    commgeca.Parameters("@datpagopa").Value = idRichPA.Text.Trim + "|" + pagopa.Text.Trim
                    If Trim(idpagass.Text) <> "" Then
                        commgeca.Parameters("@espagam").Value = idpagass.Text.Trim
                    Else
                        commgeca.Parameters("@espagam").Value = DBNull.Value
                    End If

                    ' The recovery protocol and its payment code each map blank text to NULL.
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
                    commgeca.ExecuteNonQuery()

                    ' The identity document row is upserted when any one of its five fields is
                    ' filled. Otherwise a stored row, shown by a positive nIddocum, is removed.
                    If tipdoc.SelectedIndex > 0 Or Ndoc.Text.Trim <> "" Or rildoc.MyDate.Text <> "  /  /    " Or luogodoc.Text.Trim <> "" Or scaddoc.MyDate.Text <> "  /  /    " Then
                        sqlscr = "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (?,?,?,?,?,?) "
                        sqlscr &= "on DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipdoc", MySqlDbType.Int16)
                        commgeca.Parameters.Add("@ndocum", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@emiss", MySqlDbType.Date)
                        commgeca.Parameters.Add("@scadenza", MySqlDbType.Date)
                        commgeca.Parameters.Add("@luogo", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                        ' The document type is stored as the combo index itself, so the order of
                        ' tipdoc's items defines the stored codes; inserting an item in the middle
                        ' would shift every later code.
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
                        If nIddocum > 0 Then
                            If tipdoc.SelectedIndex = 0 And Ndoc.Text.Trim = "" And rildoc.MyDate.Text = "  /  /    " And luogodoc.Text.Trim = "" And scaddoc.MyDate.Text = "  /  /    " Then
                                ' The delete removes the candidate's rows by iscritti_cod_ana, not
                                ' by the loaded document id.
                                sqlscr = "DELETE from documenti where iscritti_cod_ana = " & codansrad
                                commgeca.CommandText = sqlscr
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If
                    ' The note is upserted when non-blank; clearing the box deletes the stored
                    ' note only when nIdnota shows one was loaded.
                    If txtNote.Text.Trim <> "" Then
                        sqlscr = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                        sqlscr &= "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                        commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                        commgeca.ExecuteNonQuery()
                    Else
                        If nIdnota > 0 Then
                            sqlscr = "DELETE from note where iscritti_cod_ana = " & codansrad
                            commgeca.CommandText = sqlscr
                            commgeca.ExecuteNonQuery()
                        End If
                    End If
                    ' Phone and email contacts are always upserted, even when all are blank, so
                    ' clearing them leaves an existing row holding NULLs instead of deleting it.
                    sqlscr = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                    sqlscr &= "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                    commgeca.Parameters.Clear()
                    commgeca.CommandText = sqlscr
                    commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                    commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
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
                    ' Licence-held data follows the document pattern: an upsert when any field is
                    ' filled, and a delete when all are blank and nIdPatenti shows a stored row.
                    If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Then
                        sqlscr = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                        sqlscr &= " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                        commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                        commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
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
                                sqlscr = "DELETE from patentiposs where iscritti_cod_ana = " & codansrad
                                commgeca.CommandText = sqlscr
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If

                    ' Foreign licence data is handled only when the registration type text
                    ' contains "CONV". For other types the patentiest table is not touched at all,
                    ' even if a row exists for this candidate.
                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") <> 0 Then
                        ' Within that branch the row is upserted when a number, an expiry date or
                        ' a state is given. Otherwise a stored row, shown by a positive nIdPatEst,
                        ' is deleted.
                        If NpatEst.Text.Trim <> "" Or scadPatEst.MyDate.Text <> "  /  /    " Or StaestC.SelectedIndex > 0 Then
                            sqlscr = "INSERT INTO patentiest (iscritti_cod_ana, npateste, scadeste, statopatest) VALUES (?,?,?,?)"
                            sqlscr &= " ON DUPLICATE KEY UPDATE npateste=VALUES(npateste), scadeste=VALUES(scadeste), statopatest=VALUES(statopatest)"
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = sqlscr
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@npateste", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@scadeste", MySqlDbType.Date)
                            commgeca.Parameters.Add("@statopatest", MySqlDbType.VarChar)
                            commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                            If NpatEst.Text.Trim <> "" Then
                                commgeca.Parameters("@npateste").Value = NpatEst.Text.Trim
                            Else
                                commgeca.Parameters("@npateste").Value = DBNull.Value
                            End If
                            If scadPatEst.MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@scadeste").Value = Format(CDate(scadPatEst.MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@scadeste").Value = DBNull.Value
                            End If
                            If StaestC.SelectedIndex > 0 Then
                                commgeca.Parameters("@statopatest").Value = StaestC.SelectedItem
                            Else
                                commgeca.Parameters("@statopatest").Value = DBNull.Value
                            End If
                            commgeca.ExecuteNonQuery()
                        Else
                            If nIdPatEst > 0 Then
                                If NpatEst.Text.Trim = "" And scadPatEst.MyDate.Text = "  /  /    " And StaestC.SelectedIndex = 0 Then
                                    sqlscr = "DELETE from patentiest where iscritti_cod_ana = " & codansrad
                                    commgeca.CommandText = sqlscr
                                    commgeca.ExecuteNonQuery()
                                End If
                            End If
                        End If
                    End If

                    ' Price changes are written only when savevariaz is set. Every id listed in
                    ' cmbcostrem is first deleted from newprezzi; CInt on each item means a
                    ' non-numeric entry raises and rolls back the save.
                    If savevariaz = True Then
                        Dim uu As Integer
                        For uu = 0 To cmbcostrem.Items.Count - 1
                            sqlscr = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(uu).ToString)
                            commgeca.CommandText = sqlscr
                            commgeca.ExecuteNonQuery()
                        Next
                        ' The five parameters are created once, and their values are overwritten
                        ' for each row. The update and insert texts below must therefore list the
                        ' columns in the same order: iscritti_cod_ana, descr, coddett, importo,
                        ' escl.
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                        commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                        commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                        ' Only grid rows with a value in dgModi are written. A row with a dgIdDett
                        ' id is updated by that id; any other row is inserted. The insert's ON
                        ' DUPLICATE KEY clause assigns importo and escl to themselves, so a key
                        ' clash leaves the stored row unchanged.
                        For uu = 0 To dgPrezzi.Rows.Count - 1
                            If Not IsNothing(dgPrezzi.Rows(uu).Cells("dgModi").Value) Then
                                If Not IsNothing(dgPrezzi.Rows(uu).Cells("dgIdDett").Value) Then
                                    ' The row id goes through CInt before it is concatenated, so
                                    ' only an integer reaches the WHERE clause, and non-numeric
                                    ' text raises instead.
                                    sqlscr = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi.Rows(uu).Cells("dgIdDett").Value.ToString)
                                Else
                                    sqlscr = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                End If
                                commgeca.CommandText = sqlscr
                                commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                                ' Description, code and amount are read without checks for empty
                                ' cells, and the amount passes through CDbl; an empty cell here
                                ' raises and rolls the save back.
                                commgeca.Parameters("@descr").Value = dgPrezzi.Rows(uu).Cells("dgDescr").Value.ToString
                                commgeca.Parameters("@coddett").Value = dgPrezzi.Rows(uu).Cells("dgMulti").Value.ToString
                                commgeca.Parameters("@importo").Value = CDbl(dgPrezzi.Rows(uu).Cells("dgImp").Value.ToString)
                                ' An empty dgCompr cell stores NULL in escl; otherwise the cell's
                                ' text is stored.
                                If Not IsNothing(dgPrezzi.Rows(uu).Cells("dgCompr").Value) Then
                                    commgeca.Parameters("@escl").Value = dgPrezzi.Rows(uu).Cells("dgCompr").Value.ToString
                                Else
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                End If
                                commgeca.ExecuteNonQuery()
                            End If

                        Next
                        ' txtidvariaz holds the id of a stored variation row, whose coddett is
                        ' "EV". When an id is present, a blank amount deletes that row, and any
                        ' other amount updates it with the current reason and amount.
                        If txtidvariaz.Text.Trim <> "" Then 'c'era una variazione
                            If cost11.Text.Trim = "" Then ' era una variazione ora chiaramente e' stata cancellata la riga
                                sqlscr = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                commgeca.CommandText = sqlscr
                                commgeca.ExecuteNonQuery()
                            Else
                                sqlscr = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                commgeca.CommandText = sqlscr
                                commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                                commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                commgeca.Parameters("@coddett").Value = "EV"
                                commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                commgeca.Parameters("@escl").Value = DBNull.Value
                                commgeca.ExecuteNonQuery()
                            End If
                        Else
                            ' With no stored variation, a non-blank amount inserts a new "EV" row
                            ' with the reason from moti11; a blank amount writes nothing.
                            If cost11.Text <> "" Then
                                sqlscr = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                commgeca.CommandText = sqlscr
                                commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                                commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                commgeca.Parameters("@coddett").Value = "EV"
                                commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                commgeca.Parameters("@escl").Value = DBNull.Value
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If

                    ' A payment is recorded in contab only when impoold is non-blank and greater
                    ' than zero. Its date comes from dataaccold with no blank check, and the
                    ' operator id is CoOper.
                    If impoold.Text <> "" Then
                        Dim indid As Integer = 0
                        If CDbl(impoold.Text) > 0 Then
                            sqlscr = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"
                            commgeca.CommandText = sqlscr
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                            commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)
                            commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                            commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                            commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                            commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                            ' idcausale stores the combo index of cmbCausaliCod, not its text, so
                            ' the combo's order defines the stored codes.
                            commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                            commgeca.ExecuteNonQuery()
                            ' When a causal note is typed, the id of the contab row just inserted
                            ' is read back and used as acc_idacconto for the notecontab row. That
                            ' read must follow the contab insert directly on the same connection.
                            If txtCausale.Text.Trim <> "" Then
                                commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                indid = commgeca.ExecuteScalar().ToString
                                sqlscr = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                commgeca.CommandText = sqlscr
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                commgeca.Parameters("@acc_idacconto").Value = indid
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If


                    ' The nine abilitazioni parameters are created once before the loop. A row
                    ' enters the write branch only when one of its three boxes is ticked, so every
                    ' parameter, including @indicatore, is reassigned for each row written.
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

                    ' matrPatR, matrPatP, matrPatE, matrANN, matrPatPData and tuttelepat are
                    ' parallel collections: position indice refers to the same category in each,
                    ' and the loop length is taken from matrPatR alone.
                    For indice As Integer = 0 To matrPatR.Count - 1
                        If matrPatR(indice).Checked = True Or matrPatP(indice).Checked = True Or matrPatE(indice).Checked = True Then
                            sqlscr = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore) VALUES (?,?,?,?,?,?,?,?,?)"
                            sqlscr += " on DUPLICATE KEY UPDATE annotaz1=VALUES(annotaz1), annotaz2=VALUES(annotaz2),annotaz3=VALUES(annotaz3),annotaz4=VALUES(annotaz4),annotaz5=VALUES(annotaz5),dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore)"
                            commgeca.CommandText = sqlscr
                            commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                            ' The category code is the checkbox name without its first three
                            ' characters, e.g. a box named "abcXY" stores "XY", so renaming these
                            ' controls changes the stored data.
                            commgeca.Parameters("@tipo").Value = matrPatR(indice).Name.Substring(3)
                            ' Each of the five annotation combos for the category stores its
                            ' selected item, or NULL when its index is 0.
                            If matrANN(indice)(0).SelectedIndex > 0 Then
                                commgeca.Parameters("@annotaz1").Value = matrANN(indice)(0).SelectedItem
                            Else
                                commgeca.Parameters("@annotaz1").Value = DBNull.Value
                            End If
                            If matrANN(indice)(1).SelectedIndex > 0 Then
                                commgeca.Parameters("@annotaz2").Value = matrANN(indice)(1).SelectedItem
                            Else
                                commgeca.Parameters("@annotaz2").Value = DBNull.Value
                            End If
                            If matrANN(indice)(2).SelectedIndex > 0 Then
                                commgeca.Parameters("@annotaz3").Value = matrANN(indice)(2).SelectedItem
                            Else
                                commgeca.Parameters("@annotaz3").Value = DBNull.Value
                            End If
                            If matrANN(indice)(3).SelectedIndex > 0 Then
                                commgeca.Parameters("@annotaz4").Value = matrANN(indice)(3).SelectedItem
                            Else
                                commgeca.Parameters("@annotaz4").Value = DBNull.Value
                            End If
                            If matrANN(indice)(4).SelectedIndex > 0 Then
                                commgeca.Parameters("@annotaz5").Value = matrANN(indice)(4).SelectedItem
                            Else
                                commgeca.Parameters("@annotaz5").Value = DBNull.Value
                            End If
                            ' The enablement date comes from matrPatPData at the same position;
                            ' the blank mask gives NULL.
                            If matrPatPData(indice).MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(indice).MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@dataabilita").Value = DBNull.Value
                            End If
                            ' Indicator priority follows assignment order P, then R, then E. With
                            ' P and E both ticked, the stored value is "E".
                            If matrPatP(indice).Checked = True Then
                                commgeca.Parameters("@indicatore").Value = "P"
                            End If
                            If matrPatR(indice).Checked = True Then
                                commgeca.Parameters("@indicatore").Value = "R"
                            End If
                            If matrPatE(indice).Checked = True Then
                                commgeca.Parameters("@indicatore").Value = "E"
                            End If
                            commgeca.ExecuteNonQuery()
                        End If
                        ' When all three boxes are clear, the stored row is deleted by its own
                        ' idabili taken from tuttelepat; a codab of 0 means no row was stored, so
                        ' nothing is deleted.
                        If matrPatE(indice).Checked = False And matrPatR(indice).Checked = False And matrPatP(indice).Checked = False Then
                            'il checkbox e' stato deselezionato
                            If tuttelepat(indice).codab > 0 Then
                                commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(indice).codab
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    Next
                    ' The medical visit row is upserted when any of eight inputs is set. Otherwise
                    ' a stored visit, shown by a positive nIdvisita, is deleted by its visit id.
                    If datvis.MyDate.Text <> "  /  /    " Or cbReazione.SelectedIndex > 0 Or cbExtraTime.SelectedIndex > 0 Or newscad.MyDate.Text <> "  /  /    " Or protmedico.Text.Trim <> "" Or cbElimA.Checked = True Or cbElimAM.Checked = True Or cbObbEG.Checked = True Then
                        sqlscr = "INSERT INTO visite (iscritti_cod_ana, datvis, codmed, protmed,newscad,note,extratime,reaz,eliam,elia,espgui) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
                        sqlscr += " ON DUPLICATE KEY UPDATE datvis=VALUES(datvis), codmed=VALUES(codmed), protmed=VALUES(protmed),newscad=VALUES(newscad),note=VALUES(note), extratime=VALUES(extratime), reaz=VALUES(reaz), eliam=values(eliam),elia=VALUES(elia),espgui=VALUES(espgui)"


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
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad

                        ' The visit date and the new expiry date each map the blank mask to NULL.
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


                        ' Yes/no combos store 1 only when the selected item is exactly "SI"; any
                        ' other choice, including no selection, stores 0.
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
                        ' The three checkboxes map to 1 or 0, never NULL, so an unchecked box
                        ' overwrites a stored 1 on update.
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


                    ' The medical certificate row is always upserted, even when every field is
                    ' blank. Its protocol reuses protmedico, the same box that fills
                    ' visite.protmed.
                    sqlscr = "INSERT INTO certmedico (iscritti_cod_ana, idrichiesta, data, protocollo,stato,ricvol,cmboll,cmcodpagam,cmpagamento,cmautos, noterich,patm,cml,ann1,ann2,ann3,ann4,ann5) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    sqlscr += " ON DUPLICATE KEY UPDATE idrichiesta=VALUES(idrichiesta), data=VALUES(data), protocollo=VALUES(protocollo),stato=VALUES(stato),ricvol=VALUES(ricvol),cmboll=VALUES(cmboll),cmcodpagam=VALUES(cmcodpagam),cmpagamento=VALUES(cmpagamento),cmautos=VALUES(cmautos),noterich=VALUES(noterich), patm=VALUES(patm),"
                    sqlscr += " cml=VALUES(cml),ann1=VALUES(ann1),ann2=VALUES(ann2),ann3=VALUES(ann3),ann4=VALUES(ann4),ann5=VALUES(ann5)"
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

                    commgeca.CommandText = sqlscr
                    commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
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

                    ' The status is the code at the same position in cmStatorichCod, so that list
                    ' must keep positions matching cmStatorich. A combo with no selection gives
                    ' index -1, which raises and rolls back the save.
                    commgeca.Parameters("@stato").Value = cmStatorichCod.Items(cmStatorich.SelectedIndex)
                    commgeca.Parameters("@ricvol").Value = cmbRiclass.SelectedItem
                    ' As with the registration payment, the two references are joined with "|" and
                    ' always stored, so blanks give "|".
                    commgeca.Parameters("@cmboll").Value = cmIdRich.Text.Trim + "|" + cmpagopa.Text.Trim
                    If cmIdPagam.Text.Trim <> "" Then
                        commgeca.Parameters("@cmcodpagam").Value = cmIdPagam.Text.Trim
                    Else
                        commgeca.Parameters("@cmcodpagam").Value = DBNull.Value
                    End If
                    ' Only the first character of the payment method item is stored.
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


                    ' oCml is compared without trimming, so text made of spaces alone is stored as
                    ' it stands.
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
                    ' Each prescription combo in matrprestecn pairs with the stored id in matridpt
                    ' at the same position. A selection with an id upserts that row by
                    ' idprescrizione, and a selection without one inserts a new row. No selection
                    ' with an id deletes the stored row.
                    For ic As Integer = 0 To matrprestecn.Count - 1
                        If matrprestecn(ic).SelectedIndex > 0 Then
                            If matridpt(ic) > 0 Then 'c'era gia
                                sqlscr = "INSERT INTO presctecn (idprescrizione,iscritti_cod_ana,prescrizione,velocita,distanza) VALUES (?,?,?,?,?) ON DUPLICATE KEY UPDATE iscritti_cod_ana=VALUES(iscritti_cod_ana),prescrizione = VALUES(prescrizione), velocita=VALUES(velocita), distanza=VALUES(distanza)"
                            Else 'e' un inserimento
                                sqlscr = "INSERT INTO presctecn (iscritti_cod_ana,prescrizione,velocita,distanza) VALUES (?,?,?,?)"
                            End If
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = sqlscr
                            ' @idprescrizione is added first, and only in the upsert case,
                            ' matching its place as the first column so that the markers stay
                            ' aligned.
                            If matridpt(ic) > 0 Then
                                commgeca.Parameters.Add("@idprescrizione", MySqlDbType.Int32)
                            End If
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@prescrizione", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@velocita", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@distanza", MySqlDbType.VarChar)
                            If matridpt(ic) > 0 Then
                                commgeca.Parameters("@idprescrizione").Value = matridpt(ic)
                            End If
                            commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                            ' The stored prescription is the code at the same index in
                            ' presteccod1, not the visible combo text.
                            commgeca.Parameters("@prescrizione").Value = presteccod1.Items(matrprestecn(ic).SelectedIndex)
                            ' Distance is kept only for the code "00|62|" and speed only for
                            ' "00|64|". Any other code stores NULL in both, even when the text
                            ' boxes hold values. Both boxes are shared by every row in the loop.
                            If presteccod1.Items(matrprestecn(ic).SelectedIndex) = "00|62|" Then
                                If txtdistanza.Text.Trim <> "" Then
                                    commgeca.Parameters("@distanza").Value = txtdistanza.Text.Trim
                                Else
                                    commgeca.Parameters("@distanza").Value = DBNull.Value
                                End If
                            Else
                                commgeca.Parameters("@distanza").Value = DBNull.Value
                            End If
                            If presteccod1.Items(matrprestecn(ic).SelectedIndex) = "00|64|" Then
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
                            If matridpt(ic) > 0 Then
                                sqlscr = "delete from presctecn WHERE idprescrizione = " & matridpt(ic)
                                commgeca.CommandText = sqlscr
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    Next
                    'recapiti patenti
                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") = 0 Then
                        ' The licence shipping address is saved only for registration types whose
                        ' text lacks "CONV"; for those types the recapitipat row is always
                        ' upserted.
                        sqlscr = "INSERT INTO recapitipat (iscritti_cod_ana, rtopo, rindi, rnciv, rlocalita, rprov, rcap, rscelta) VALUES (?,?,?,?,?,?,?,?)"
                        sqlscr += " ON DUPLICATE KEY UPDATE rtopo =VALUES(rtopo),rindi=VALUES(rindi),rnciv=VALUES(rnciv),rlocalita =VALUES(rlocalita),rprov=VALUES(rprov),rcap=VALUES(rcap),rscelta =VALUES(rscelta)"
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@rtopo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rindi", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rnciv", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rlocalita", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rprov", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rcap", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@rscelta", MySqlDbType.Int32)
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad

                        If Trim(toposped.Text) <> "" Then
                            commgeca.Parameters("@rtopo").Value = Trim(toposped.Text)
                        Else
                            commgeca.Parameters("@rtopo").Value = DBNull.Value
                        End If
                        If Trim(indisped.Text) <> "" Then
                            commgeca.Parameters("@rindi").Value = Trim(indisped.Text)
                        Else
                            commgeca.Parameters("@rindi").Value = DBNull.Value
                        End If
                        If Trim(ncivsped.Text) <> "" Then
                            commgeca.Parameters("@rnciv").Value = Trim(ncivsped.Text)
                        Else
                            commgeca.Parameters("@rnciv").Value = DBNull.Value
                        End If
                        If Trim(LocSped.Text) <> "" Then
                            commgeca.Parameters("@rlocalita").Value = Trim(LocSped.Text)
                        Else
                            commgeca.Parameters("@rlocalita").Value = DBNull.Value
                        End If
                        If ProvSped.SelectedIndex > 0 Then
                            commgeca.Parameters("@rprov").Value = ProvSped.SelectedItem.ToString.Trim
                        Else
                            commgeca.Parameters("@rprov").Value = DBNull.Value
                        End If
                        If Trim(capsped.Text) <> "" Then
                            commgeca.Parameters("@rcap").Value = Trim(capsped.Text)
                        Else
                            commgeca.Parameters("@rcap").Value = DBNull.Value
                        End If
                        ' spedpat1, spedpat2 and spedpat3 map to rscelta values 0, 1 and 2.
                        If spedpat1.Checked = True Then
                            commgeca.Parameters("@rscelta").Value = 0
                        End If
                        If spedpat2.Checked = True Then
                            commgeca.Parameters("@rscelta").Value = 1
                        End If
                        If spedpat3.Checked = True Then
                            commgeca.Parameters("@rscelta").Value = 2
                        End If
                        commgeca.ExecuteNonQuery()
                    End If
                    ' The duplicati statement is built in pieces. When the type text lacks "CONV",
                    ' the column list, the markers and the update list all gain the same nine
                    ' extra columns, tipocqc through diniz. That gives 19 markers, against 10
                    ' otherwise.
                    sqlscr = "INSERT INTO duplicati (iscritti_cod_ana, protocollo, stato, datains, datapre, datavar, dataapp,mctc,ncqccard,aire"
                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") = 0 Then
                        sqlscr &= ",tipocqc,dafincorso,autcorso,provcorso,tipocorso,cmodulo,cdecreto,dcomun,diniz) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    Else
                        sqlscr &= ") VALUES (?,?,?,?,?,?,?,?,?,?)"
                    End If

                    sqlscr += " ON DUPLICATE KEY UPDATE protocollo =VALUES(protocollo), stato=VALUES(stato), datains=VALUES(datains),datapre=VALUES(datapre),datavar=VALUES(datavar),dataapp=VALUES(dataapp),mctc=VALUES(mctc), ncqccard=VALUES(ncqccard),aire=VALUES(aire)"

                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") = 0 Then
                        sqlscr &= ",tipocqc=VALUES(tipocqc),dafincorso=VALUES(dafincorso),autcorso=VALUES(autcorso),provcorso=VALUES(provcorso),tipocorso=VALUES(tipocorso),cmodulo=VALUES(cmodulo),cdecreto=VALUES(cdecreto),dcomun=VALUES(dcomun),diniz=VALUES(diniz)"
                    End If

                    commgeca.Parameters.Clear()
                    commgeca.CommandText = sqlscr
                    commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@protocollo", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@datains", MySqlDbType.Date)
                    commgeca.Parameters.Add("@datapre", MySqlDbType.Date)
                    commgeca.Parameters.Add("@datavar", MySqlDbType.Date)
                    commgeca.Parameters.Add("@dataapp", MySqlDbType.Date)
                    commgeca.Parameters.Add("@mctc", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@aire", MySqlDbType.VarChar)

                    ' The extra parameters are added after the ten common ones, in the same order
                    ' as the extra columns in the statement.
                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") = 0 Then
                        commgeca.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dafincorso", MySqlDbType.Date)
                        commgeca.Parameters.Add("@autcorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@provcorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipocorso", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cmodulo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cdecreto", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dcomun", MySqlDbType.Date)
                        commgeca.Parameters.Add("@diniz", MySqlDbType.Date)
                    End If


                    commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                    If propat.Text.Trim <> "" Then
                        commgeca.Parameters("@protocollo").Value = propat.Text.Trim
                    Else
                        commgeca.Parameters("@protocollo").Value = DBNull.Value
                    End If
                    If statorichiesta.SelectedIndex > 0 Then
                        ' The request status code comes from statorichiestacod at the same
                        ' position as statorichiesta, so the two lists must stay aligned; index 0
                        ' stores NULL.
                        commgeca.Parameters("@stato").Value = statorichiestacod.Items(statorichiesta.SelectedIndex)
                    Else
                        commgeca.Parameters("@stato").Value = DBNull.Value
                    End If
                    ' The four licence dates each map the blank mask to NULL.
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

                    ' The mctc prefix is stored only when it is exactly two characters after
                    ' trimming: "AB" is kept, while "A" or "ABC" become NULL.
                    If prefprot.Text.Trim.Length = 2 Then
                        commgeca.Parameters("@mctc").Value = prefprot.Text.Trim
                    Else
                        commgeca.Parameters("@mctc").Value = DBNull.Value
                    End If

                    If ncqccard.Text.Trim <> "" Then
                        commgeca.Parameters("@ncqccard").Value = ncqccard.Text.Trim
                    Else
                        commgeca.Parameters("@ncqccard").Value = DBNull.Value
                    End If
                    If aire.Checked = True Then
                        commgeca.Parameters("@aire").Value = "S"
                    Else
                        commgeca.Parameters("@aire").Value = DBNull.Value
                    End If
                    If InStr(CStr(tipoiscr.SelectedItem), "CONV") = 0 Then
                        ' tipcqcrich indexes 1, 2 and 3 map to "M", "P" and "MP"; index 0 or no
                        ' selection stores NULL.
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
                        If datfincorso.MyDate.Text <> "  /  /    " Then
                            commgeca.Parameters("@dafincorso").Value = Format(CDate(datfincorso.MyDate.Text), "yyyy-MM-dd")
                        Else
                            commgeca.Parameters("@dafincorso").Value = DBNull.Value
                        End If

                        If autcorso.Text.Trim <> "" Then
                            commgeca.Parameters("@autcorso").Value = autcorso.Text.Trim
                        Else
                            commgeca.Parameters("@autcorso").Value = DBNull.Value
                        End If
                        If provcorso.SelectedIndex > 0 Then
                            commgeca.Parameters("@provcorso").Value = provcorso.SelectedItem
                        Else
                            commgeca.Parameters("@provcorso").Value = DBNull.Value
                        End If
                        ' Testing <= 0 also covers no selection (-1). Otherwise the first
                        ' character of the course type item is stored.
                        If tipcorso.SelectedIndex <= 0 Then
                            commgeca.Parameters("@tipocorso").Value = DBNull.Value
                        Else
                            commgeca.Parameters("@tipocorso").Value = tipcorso.SelectedItem.ToString.Substring(0, 1)
                        End If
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

                        ' Both course-related dates map the blank mask to NULL.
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
                    End If
                    commgeca.ExecuteNonQuery()
                    ' foto2 tracks the photo and foto1 the signature. Each is set when its image
                    ' changed (Tag "S") or was removed (Tag "E"), and fotodb is written only when
                    ' at least one is set.
                    Dim foto1 As Boolean = False
                    Dim foto2 As Boolean = False
                    Dim piFoto As Array = Nothing
                    Dim piFirma As Array = Nothing
                    ' A changed photo is converted to bytes by CopyImageToByteArray for the blob
                    ' parameter. An image whose Tag is not "S" leaves the stored photo untouched.
                    If Not foto.Image Is Nothing Then
                        If delfoto.Tag = "S" Then
                            foto2 = True    'la foto e' cambiata : delfoto.tag = "S"cancellata : delfoto.tage= "E"
                            piFoto = CopyImageToByteArray(foto.Image)
                        End If
                    Else
                        If delfoto.Tag = "E" Then foto2 = True
                    End If
                    If Not firma.Image Is Nothing Then
                        If delfirma.Tag = "S" Then
                            piFirma = CopyImageToByteArray(firma.Image)
                            foto1 = True
                        End If
                    Else
                        If delfirma.Tag = "E" Then foto1 = True
                    End If
                    ' The statement lists only the flagged columns, so an upsert of the signature
                    ' alone leaves the stored photo as it is, and the reverse. Blob parameters are
                    ' added in the same order as those columns, with the key last.
                    If foto2 = True Or foto1 = True Then
                        commgeca.Parameters.Clear()

                        If foto1 = True And foto2 = True Then
                            sqlscr = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If foto2 = True And foto1 = False Then
                                sqlscr = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            End If
                            If foto2 = False And foto1 = True Then
                                sqlscr = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                            End If
                        End If
                        commgeca.CommandText = sqlscr
                        If foto2 Then
                            commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                        End If
                        If foto1 Then
                            commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                        End If
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)

                        ' Tag "E" writes NULL and Tag "S" writes the new bytes, for the photo and
                        ' the signature alike.
                        If delfoto.Tag = "E" Then commgeca.Parameters("@foto").Value = DBNull.Value
                        If delfoto.Tag = "S" Then commgeca.Parameters("@foto").Value = piFoto

                        If delfirma.Tag = "E" Then commgeca.Parameters("@firma").Value = DBNull.Value
                        If delfirma.Tag = "S" Then commgeca.Parameters("@firma").Value = piFirma

                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                        commgeca.ExecuteNonQuery()
                    End If
                    ' The PATENTE reminder in evidenze is created by default; each check below can
                    ' switch it to removal.
                    Dim azioneeve = "INSERISCI"
                    Dim datarit As New DataTable
                    ' A licence number already present in rilasci for this candidate cancels the
                    ' reminder. The rows are loaded into a DataTable through a separate command on
                    ' the same connection, and only the first row is examined.
                    sqlscr = "select npatente from rilasci WHERE iscritti_cod_ana = " & codansrad
                    Dim xcm = New MySqlCommand(sqlscr, Connection)
                    Using reader = xcm.ExecuteReader()
                        datarit.Load(reader)
                    End Using
                    If datarit.Rows.Count > 0 Then
                        If Not IsDBNullOrEmpty(datarit.Rows(0)("npatente").ToString) Then
                            azioneeve = "CANCELLA"
                        End If
                    End If

                    xcm.Dispose()
                    ' A blank protocol or no request status also cancels it.
                    If propat.Text.Trim = "" Or statorichiesta.SelectedIndex = 0 Then
                        azioneeve = "CANCELLA"
                    End If
                    ' So does any status code other than IN, AP or RI. For example, code "AP"
                    ' keeps the reminder, and any other code removes it.
                    If statorichiesta.SelectedIndex > 0 And statorichiestacod.Items(statorichiesta.SelectedIndex) <> "IN".ToUpper And statorichiestacod.Items(statorichiesta.SelectedIndex) <> "AP" And statorichiestacod.Items(statorichiesta.SelectedIndex) <> "RI" Then
                        azioneeve = "CANCELLA"
                    End If
                    commgeca.Parameters.Clear()
                    If azioneeve = "CANCELLA" Then
                        ' Removal is keyed by the source id and the literal type PATENTE, written
                        ' in double quotes inside the SQL text.
                        sqlscr = "DELETE from evidenze WHERE idsorgente = " & codansrad & " and tipologia = " & Chr(34) & "PATENTE" & Chr(34)
                        commgeca.CommandText = sqlscr
                    Else
                        ' The upsert keys on the unique columns of evidenze, so saving again
                        ' refreshes the description and the activation date instead of adding a
                        ' second reminder.
                        sqlscr = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE "
                        sqlscr += "idsorgente=VALUES(idsorgente), tipologia=VALUES(tipologia), descrizione=VALUES(descrizione), dataattivazione=VALUES(dataattivazione)"
                        commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters("@idsorgente").Value = codansrad
                        commgeca.Parameters("@tipologia").Value = "PATENTE"
                        Dim xx As String = ""
                        ' The description uses a fixed wording when the type text contains "CQC",
                        ' and otherwise names the type from tipoiscr. Surname and name follow in
                        ' both cases.
                        If InStr(CStr(tipoiscr.SelectedItem), "CQC") <> 0 Then
                            xx = "ARCHIVIARE PATENTE CQC RILASCIATA PER RINNOVO DI "
                        Else
                            xx = "ARCHIVIARE PATENTE RILASCIATA PER " & tipoiscr.SelectedItem & " DI "
                        End If
                        xx = xx & cog.Text & " " & Nom.Text
                        commgeca.Parameters("@descrizione").Value = xx
                        Dim data As Date
                        ' The activation date is the licence insertion date, or today when that
                        ' date is blank, plus six days. An insertion on the 10th of a month
                        ' therefore activates on the 16th.
                        If datpatins.MyDate.Text <> "  /  /    " Then
                            data = CDate(datpatins.MyDate.Text)
                        Else
                            data = CDate(Now.ToShortDateString())
                        End If
                        data = data.AddDays(6)
                        commgeca.Parameters("@dataattivazione").Value = Format(data, "yyyy-MM-dd")
                    End If
                    commgeca.ExecuteNonQuery()

                    ' The iscritnew list row is refreshed with surname, name and birth date unless
                    ' iscrarchiviato is set.
                    If iscrarchiviato = False Then
                        'aggiornamento elenco iscritti
                        sqlscr = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                        commgeca.CommandText = sqlscr
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                        commgeca.Parameters("@iscritti_cod_ana").Value = codansrad
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        commgeca.ExecuteNonQuery()
                    End If
                    ' The log text depends on whether the candidate was new ("0") or existing, and
                    ' it reads the values as they stand on the form.
                    If codicecandidato.Text = "0" Then
                        azione = "ARCHIVIATO NUOVO ISCRITTO PER " & tipoiscr.SelectedItem & " " & cog.Text & " " & Nom.Text
                    End If
                    If codicecandidato.Text <> "0" Then
                        azione = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " ISCRITTO PER " & tipoiscr.SelectedItem
                    End If

                    ' Every successful save is logged in logope under operation "GA" with the
                    ' operator name, CoOper and the candidate key. This is the last statement
                    ' before the commit, so it is rolled back along with the rest.
                    sqlscr = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                    commgeca.CommandText = sqlscr
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)
                    ' The operator's display name is read from frmmenu.Lutente, on another form.
                    commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text
                    commgeca.Parameters("@azione").Value = azione
                    commgeca.Parameters("@idoperatore").Value = CoOper
                    commgeca.Parameters("@idsoggetto").Value = codansrad
                    commgeca.Parameters("@operazione").Value = "GA"
                    commgeca.ExecuteNonQuery()

                    ' Commit is the last step inside the Try, so an exception anywhere above skips
                    ' it and goes to the rollback.
                    OleDbTran.Commit()

                Catch ex As Exception
                    ' The error text goes to messag. A failing Rollback is swallowed so that the
                    ' original message is the one shown.
                    messag = "Errore durante il salvataggio :" & Chr(10) & ex.Message
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try

                End Try
                ' The transaction is disposed whether it was committed or rolled back, before the
                ' Using closes the connection.
                OleDbTran.Dispose()
            End Using
        Catch ex2 As Exception
            ' Reached for errors outside the inner Try, such as failing to open the connection or
            ' to begin the transaction.
            messag = "Errore Connessione Archivi :" & Chr(10) & ex2.Message
        End Try
        commgeca.Dispose()
        ' On any error the message is shown and the form stays open with its data, so the user can
        ' correct it and confirm again.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' On success the saved key, which is the generated one for a new candidate, is left in
        ' modulo.codicecandidatoricerca, and the form disposes itself.
        modulo.codicecandidatoricerca = codansrad
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' All form-level validation is in controllipratica, which receives this form and the
    ''' registration type combo; btmconf_Click stops when it returns False.
    ''' </summary>
    Function controlli() As Boolean
        Return controllipratica(Me, tipoiscr)
    End Function
End Class
