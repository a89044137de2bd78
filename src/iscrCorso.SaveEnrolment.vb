' Saves everything entered on the enrolment form for one candidate inside a single MySQL
' transaction. The confirm click first checks permission and validates the form, including
' register number and date consistency and external register checks. It then writes the personal
' record in iscritti, which for a new candidate also produces the key, and uses that key to
' insert, update or delete rows in the dependent tables: mirror record, enrolment data, notes,
' contacts, licence, C.Q.C., price variations, deposit, licence categories, extra data, exam
' payment, photo and signature, and the operator log. Visible combo boxes are translated into
' stored codes through parallel code lists read at the same index. On success the transaction
' commits, the saved id is left in codicecandidatoricerca and the form is disposed; on any error
' the transaction is rolled back, the message is shown in msgeca and the form stays open.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports System.Math

Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All validation runs before any connection is opened, so every early Exit Sub or Return in
    ''' the first part leaves the database untouched; the writes that follow are all-or-nothing
    ''' because they share one transaction.
    ''' </summary>
    Private Sub btmconf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btmconf.Click
        ' A livcooper value of 1 blocks saving outright, before any field is checked.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' consq becomes "N" only for a CQ enrolment and ends up in the teogui column; for every
        ' other type teogui is stored as NULL.
        Dim consq As String = ""
        ' logazione is filled inside the transaction with the text written to the operator log.
        Dim logazione As String = ""
        ' controlli() performs the general form checks; a False result stops the save with nothing
        ' written.
        If Not controlli() Then
            Exit Sub
        End If
        ' tipocorsosigle is a code list kept in step with the TIPCORSO combo, so reading it at
        ' TIPCORSO.SelectedIndex gives the short code of the chosen course; courses coded M or P
        ' require a C.Q.C. type, and index 0 of tipcqc means nothing chosen.
        If (tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "M") Or (tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "P") Then
            If tipcqc.SelectedIndex = 0 Then
                MsgBox("Selezionare il Tipo di 'C.Q.C.' posseduta.")
                tipcqc.DroppedDown = True
                tipcqc.Focus()
                Exit Sub
            End If
        End If
        ' The email is optional, but when something is typed it must pass ValidaEmail; blanks only
        ' are treated as empty.
        If Not INDIEMAIL.Text.Trim = "" Then
            If ValidaEmail(INDIEMAIL.Text.Trim) = False Then
                MsgBox("L'indirizzo email digitato non è valido.")
                INDIEMAIL.Focus()
                Exit Sub
            End If
        End If
        ' nreist and daterreg carry the register number and date for RP and CQ enrolments;
        ' 01/01/1890 is the "no date" marker checked later and turned into NULL when stored.
        Dim nreist As Integer = 0
        Dim daterreg As Date = CDate("01/01/1890")
        Dim tescq As String = ""
        Dim tesap As String = ""
        ' TIPOISCRSIGLE holds the code of each TIPOISCR entry at the same index: RP, CQ and CA
        ' select which register fields and which checkbox sets are read.
        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then
            ' Val returns 0 for empty or non-numeric text, and 0 is treated as "no register
            ' number" by the consistency check below.
            nreist = Val(nreg.Text)
            ' "  /  /    " is the text of an empty masked date box, so the date is parsed only
            ' when the user typed something into it.
            If Not datreg.MyDate.Text = "  /  /    " Then daterreg = CDate(datreg.MyDate.Text)
        End If
        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then
            consq = "N"
            nreist = Val(nregCQC.Text)
            If Not dataregCQC.MyDate.Text = "  /  /    " Then daterreg = CDate(dataregCQC.MyDate.Text)
        End If
        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CA" Then
            ' For a CA enrolment the checked boxes are collected into letter strings, for example
            ' abipB and abipR checked give tesap "BR"; tesap is stored as statoestero and tescq as
            ' protrichpat when no request protocol is typed.
            If abipB.Checked Then tesap = "B"
            If abipC.Checked Then tesap = tesap & "C"
            If abipR.Checked Then tesap = tesap & "R"
            If abipE.Checked Then tesap = tesap & "E"
            If abiRb.Checked Then tescq = "B"
            If abiRC.Checked Then tescq = tescq & "C"
            If abiRR.Checked Then tescq = tescq & "R"
            If abiRE.Checked Then tescq = tescq & "E"
        End If
        Dim categ As String = ""
        ' calcolacategoria's result is stored as categpat, with an empty string saved as NULL.
        categ = calcolacategoria()
        ' Register number and date must be both given or both empty: number 12 with an empty date
        ' stops at the first message, number 0 with a typed date stops at the second, and focus
        ' goes to the date box of the current enrolment type.
        If nreist > 0 And daterreg = CDate("01/01/1890") Then
            MsgBox("Se digitato il 'Numero Registro', digitare la 'Data Iscrizione Registro'.")
            If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then datreg.Focus()
            If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then dataregCQC.Focus()
            Exit Sub
        ElseIf nreist = 0 And daterreg <> CDate("01/01/1890") Then
            MsgBox("Se il 'Numero Registro' non viene digitato, la 'Data Iscrizione Registro' deve restare vuota.")
            If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then datreg.Focus()
            If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then dataregCQC.Focus()
            Exit Sub
        Else
            ' External register checks run only when a register number exists; a False from
            ' checkregistro stops the save before any write.
            If nreist > 0 Then
                If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then
                    ' For RP a course type is required; index 0 of TIPCORSO is the empty choice.
                    If TIPCORSO.SelectedIndex = 0 Then
                        MsgBox("Selezionare il 'Tipo Corso Richiesto'.")
                        TIPCORSO.Focus()
                        TIPCORSO.DroppedDown = True
                        Exit Sub
                    Else
                        ' Course codes A and B are checked against the PUNTIPATENTE register,
                        ' using the year of the register date and the register number.
                        If tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "A" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "B" Then
                            If Not checkregistro("PUNTIPATENTE", codicecandidato.Text, Me, Year(daterreg), nreist) Then
                                Exit Sub
                            End If
                        End If
                    End If
                    ' Course codes M, P and K are checked against the PUNTICQC register instead.
                    If tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "M" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "P" Or tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "K" Then
                        If Not checkregistro("PUNTICQC", codicecandidato.Text, Me, Year(daterreg), nreist) Then
                            Exit Sub
                        End If
                    End If
                End If
                ' For CQ the register is chosen from the visible text of the selected course:
                ' items containing INIZIALE or ESTENSIONE use NEWCQC and items containing RINNOVO
                ' use RINNCQC.
                If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then
                    ' InStr returns the 1-based position or 0, so any nonzero result counts as a
                    ' match.
                    If InStr(cmbCorsi.SelectedItem, "INIZIALE") Or InStr(cmbCorsi.SelectedItem, "ESTENSIONE") Then
                        If Not checkregistro("NEWCQC", codicecandidato.Text, Me, Year(daterreg), nreist) Then
                            Exit Sub
                        End If
                    End If
                    If InStr(cmbCorsi.SelectedItem, "RINNOVO") Then
                        If Not checkregistro("RINNCQC", codicecandidato.Text, Me, Year(daterreg), nreist) Then
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End If
        ' The patApp text is copied here and stored as patapp, empty meaning NULL.
        Dim patappval As String = ""
        patappval = patApp.Text
        ' A positive variation amount in cost11 requires a reason in moti11, because the amount is
        ' saved together with that text as the EV price row further down.
        If cost11.Text.Trim <> "" Then
            If CDbl(cost11.Text) > 0 And moti11.Text.Trim = "" Then
                MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
                schede.SelectedTab = TabPage3
                moti11.Focus()
                Exit Sub
            End If
        End If
        ' codicecandidato "0" marks a new candidate; any other value is the existing key, used as
        ' cod_ana so the insert below turns into an update of that row.
        Dim idquell As Integer = 0
        If codicecandidato.Text <> "0" Then idquell = CInt(codicecandidato.Text)
        Dim fondale As String = ""
        ' messag is cleared here; after the database work a non-empty messag is the only sign that
        ' something failed.
        messag = ""
        'siginizia con la creazione dei commands con la connessione al database ubicato in modulo.vb in strMySqlconn:
        commgeca = New MySqlCommand
        ' The outer Try covers opening the connection; the inner Try covers the writes and owns
        ' the rollback.
        Try
            Using conGARBETO As New MySqlConnection(strMySqlConn)
                conGARBETO.Open()              ' va aperta la connessione
                commgeca.Connection = conGARBETO  ' e con command.connection il command può dialogare con lo stesso
                commgeca.Transaction = OleDbTran
                ' From here on commgeca is the command created by this connection, and every
                ' statement below runs on it with the transaction opened next, which the final
                ' Commit or Rollback settles.
                commgeca = conGARBETO.CreateCommand
                OleDbTran = conGARBETO.BeginTransaction()
                ' Any exception raised by a statement or a conversion inside this block lands in
                ' the Catch below, which rolls back everything written so far.
                Try
                    ' Two shapes of the same statement: with a known key cod_ana is supplied and,
                    ' when that row exists, every other column is overwritten from the form;
                    ' without a key the row is inserted and the database assigns cod_ana.
                    If idquell <> 0 Then
                        fondale = "INSERT INTO iscritti (cod_ana, cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) ON DUPLICATE KEY UPDATE "
                        fondale = fondale & "cogn=VALUES(cogn), nom=VALUES(nom),diacri=VALUES(diacri),datan=VALUES(datan), cittan=VALUES(cittan), provn=VALUES(provn), cittae=VALUES(cittae), stat=VALUES(stat), statoesteso=VALUES(statoesteso),"
                        fondale = fondale & "sess=VALUES(sess), codfis=VALUES(codfis), indi=VALUES(indi), cittar=VALUES(cittar), capr=VALUES(capr), provr=VALUES(provr),cittadinanza=VALUES(cittadinanza), topo=VALUES(topo), nciv=VALUES(nciv)"
                    Else
                        fondale = "INSERT INTO iscritti (cogn, nom, diacri, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,cittadinanza, topo, nciv) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    End If
                    ' The statements use unnamed ? markers, so the order in which parameters are
                    ' added has to follow the column list, and each new statement starts from a
                    ' cleared collection.
                    commgeca.CommandText = fondale
                    ' @cod_ana is added only when a key exists, which keeps the 19 parameters
                    ' aligned with the 19 markers of the update form and the 18 of the insert
                    ' form.
                    If idquell <> 0 Then commgeca.Parameters.Add("@cod_ana", MySqlDbType.Int32)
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
                    If idquell <> 0 Then
                        commgeca.Parameters("@cod_ana").Value = idquell
                    End If
                    commgeca.Parameters("@cogn").Value = cog.Text.Trim
                    commgeca.Parameters("@nom").Value = Nom.Text.Trim
                    ' The diacritic flag is stored as "S" when checked and NULL otherwise.
                    If diacritico.Checked Then
                        commgeca.Parameters("@diacri").Value = "S"
                    Else
                        commgeca.Parameters("@diacri").Value = DBNull.Value
                    End If
                    ' The birth date is parsed without an empty check; a blank or invalid date
                    ' throws here and the whole save is rolled back through the Catch.
                    commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                    ' Each optional text field follows the same rule: trimmed text when something
                    ' is typed, NULL when it is blank; combos use index 0 as no choice and store
                    ' NULL for it.
                    If Trim(Locn.Text) <> "" Then commgeca.Parameters("@cittan").Value = Trim(Locn.Text) Else commgeca.Parameters("@cittan").Value = DBNull.Value
                    If PROVN.SelectedIndex > 0 Then commgeca.Parameters("@provn").Value = PROVN.SelectedItem Else commgeca.Parameters("@provn").Value = DBNull.Value
                    If Trim(Loce.Text) <> "" Then commgeca.Parameters("@cittae").Value = Loce.Text.Trim Else commgeca.Parameters("@cittae").Value = DBNull.Value
                    If Trim(SiglaEst.Text) <> "" Then commgeca.Parameters("@stat").Value = SiglaEst.Text.Trim Else commgeca.Parameters("@stat").Value = DBNull.Value
                    If STAEST.SelectedIndex > 0 Then commgeca.Parameters("@statoesteso").Value = STAEST.SelectedItem Else commgeca.Parameters("@statoesteso").Value = DBNull.Value
                    commgeca.Parameters("@sess").Value = SEX
                    If Trim(Codf.Text) <> "" Then commgeca.Parameters("@codfis").Value = Codf.Text.Trim Else commgeca.Parameters("@codfis").Value = DBNull.Value
                    If Trim(Indr.Text) <> "" Then commgeca.Parameters("@indi").Value = Indr.Text.Trim Else commgeca.Parameters("@indi").Value = DBNull.Value
                    If Trim(Locr.Text) <> "" Then commgeca.Parameters("@cittar").Value = Locr.Text.Trim Else commgeca.Parameters("@cittar").Value = DBNull.Value
                    If Trim(Capr.Text) <> "" Then commgeca.Parameters("@capr").Value = Capr.Text.Trim Else commgeca.Parameters("@capr").Value = DBNull.Value
                    If PROVR.SelectedIndex > 0 Then commgeca.Parameters("@provr").Value = PROVR.SelectedItem Else commgeca.Parameters("@provr").Value = DBNull.Value
                    If Trim(Cittadi.Text) <> "" Then commgeca.Parameters("@cittadinanza").Value = Cittadi.Text.Trim Else commgeca.Parameters("@cittadinanza").Value = DBNull.Value
                    If Trim(Topr.Text) <> "" Then commgeca.Parameters("@topo").Value = Topr.Text.Trim Else commgeca.Parameters("@topo").Value = DBNull.Value
                    If Trim(NCIVR.Text) <> "" Then commgeca.Parameters("@nciv").Value = NCIVR.Text.Trim Else commgeca.Parameters("@nciv").Value = DBNull.Value
                    ' After this statement the candidate row exists, either freshly inserted or
                    ' updated.
                    commgeca.ExecuteNonQuery()
                    ' For a new candidate SELECT @@IDENTITY returns the key generated by the
                    ' insert just run on this connection; every later table is linked through this
                    ' idquell.
                    If idquell = 0 Then
                        commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                        idquell = CInt(commgeca.ExecuteScalar.ToString)
                    End If
                    ' When iscrarchiviato is False the candidate also gets or refreshes a row in
                    ' iscritnew carrying the key, surname, name and birth date.
                    If iscrarchiviato = False Then
                        fondale = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
                        commgeca.CommandText = fondale
                        ' Clearing is needed because the previous statement's parameters would
                        ' otherwise fill the ? markers of this one in the wrong order.
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        commgeca.Parameters("@cogn").Value = cog.Text.Trim
                        commgeca.Parameters("@nom").Value = Nom.Text.Trim
                        commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                        commgeca.ExecuteNonQuery()
                    End If
                    ' The enrolment data in interno holds 15 values keyed by the candidate; an
                    ' existing row has every column replaced, so fields left blank on the form
                    ' become NULL or 0.
                    fondale = "INSERT INTO interno(categpat,patrich,iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, datareg, nreg, priv1, priv2, cambio,patapp,teogui,datpagopa) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) "
                    fondale = fondale & "on DUPLICATE KEY UPDATE categpat=VALUES(categpat),patrich=VALUES(patrich),codautos=VALUES(codautos),tipoiscrn=VALUES(tipoiscrn),rich=VALUES(rich),datiscr=VALUES(datiscr),datareg=VALUES(datareg),nreg= VALUES(nreg)"
                    fondale = fondale & ",priv1=VALUES(priv1),priv2=VALUES(priv2), cambio=VALUES(cambio),patapp=VALUES(patapp),teogui=VALUES(teogui),datpagopa=VALUES(datpagopa)"
                    commgeca.Parameters.Clear()
                    commgeca.CommandText = fondale
                    commgeca.Parameters.Add("@categpat", MySqlDbType.VarChar)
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
                    commgeca.Parameters.Add("@teogui", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@datpagopa", MySqlDbType.VarChar)
                    ' An empty category from calcolacategoria is stored as NULL.
                    If categ <> "" Then
                        commgeca.Parameters("@categpat").Value = categ
                    Else
                        commgeca.Parameters("@categpat").Value = DBNull.Value
                    End If
                    ' patrich is written as NULL on every save, which also clears it on an
                    ' existing row.
                    commgeca.Parameters("@patrich").Value = DBNull.Value
                    commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                    commgeca.Parameters("@codautos").Value = codautos.SelectedItem
                    ' tipoiscrn stores the enrolment code, RP, CQ or CA, read from the hidden list
                    ' at the index of the visible combo.
                    commgeca.Parameters("@tipoiscrn").Value = TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex)
                    ' The requested course in rich depends on the enrolment type: RP uses the
                    ' course code, CQ the first two characters of the matching entry in
                    ' cbmTipicorsosigle, CA the first two characters of the selected ADR course
                    ' text; index 0 gives NULL.
                    If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then
                        If TIPCORSO.SelectedIndex > 0 Then commgeca.Parameters("@rich").Value = tipocorsosigle.Items(TIPCORSO.SelectedIndex)
                        If TIPCORSO.SelectedIndex = 0 Then commgeca.Parameters("@rich").Value = DBNull.Value
                    End If
                    If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then
                        If cmbCorsi.SelectedIndex > 0 Then
                            commgeca.Parameters("@rich").Value = (cbmTipicorsosigle.Items(cmbCorsi.SelectedIndex)).ToString.Substring(0, 2)
                        Else
                            commgeca.Parameters("@rich").Value = DBNull.Value
                        End If
                    End If
                    If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CA" Then
                        If cbAdrcorso.SelectedIndex > 0 Then
                            commgeca.Parameters("@rich").Value = (cbAdrcorso.SelectedItem).ToString.Substring(0, 2)
                        Else
                            commgeca.Parameters("@rich").Value = DBNull.Value
                        End If
                    End If
                    ' The enrolment date is stored as yyyy-MM-dd text when typed and as NULL when
                    ' the mask is empty.
                    If Not datiscr.MyDate.Text = "  /  /    " Then
                        commgeca.Parameters("@datiscr").Value = Format(CDate(datiscr.MyDate.Text), "yyyy-MM-dd")
                    Else
                        commgeca.Parameters("@datiscr").Value = DBNull.Value
                    End If
                    ' With no register number nreg is stored as 0 rather than NULL, and the 1890
                    ' marker date becomes NULL.
                    If nreist > 0 Then commgeca.Parameters("@nreg").Value = nreist Else commgeca.Parameters("@nreg").Value = 0
                    If daterreg <> CDate("01/01/1890") Then commgeca.Parameters("@datareg").Value = daterreg Else commgeca.Parameters("@datareg").Value = DBNull.Value
                    Dim priv1 As String = ""
                    Dim priv2 As String = ""
                    ' Each consent has a yes and a no box; when both are checked the later test
                    ' wins and "NO" is stored, when neither is checked the value is NULL.
                    If privCb1ok.Checked Then priv1 = "SI"
                    If privCb1no.Checked Then priv1 = "NO"
                    If privCb2ok.Checked Then priv2 = "SI"
                    If privCb2no.Checked Then priv2 = "NO"
                    If Not priv1 = "" Then commgeca.Parameters("@priv1").Value = priv1 Else commgeca.Parameters("@priv1").Value = DBNull.Value
                    If Not priv2 = "" Then commgeca.Parameters("@priv2").Value = priv2 Else commgeca.Parameters("@priv2").Value = DBNull.Value
                    commgeca.Parameters("@cambio").Value = DBNull.Value
                    ' patapp and teogui follow the empty-means-NULL rule using the values gathered
                    ' before the transaction.
                    If Not patappval = "" Then commgeca.Parameters("@patapp").Value = patappval Else commgeca.Parameters("@patapp").Value = DBNull.Value
                    If consq <> "" Then commgeca.Parameters("@teogui").Value = consq Else commgeca.Parameters("@teogui").Value = DBNull.Value
                    ' The PagoPA request id and payment text are joined with a pipe, for example
                    ' id "123" and empty payment give "123|"; only both blank gives NULL.
                    If idRichPA.Text.Trim <> "" Or pagopa.Text.Trim <> "" Then commgeca.Parameters("@datpagopa").Value = idRichPA.Text.Trim & "|" & pagopa.Text.Trim Else commgeca.Parameters("@datpagopa").Value = DBNull.Value
                    commgeca.ExecuteNonQuery()
                    ' A non-empty note is inserted or replaces the candidate's existing note,
                    ' keyed by the candidate.
                    If txtNote.Text.Trim <> "" Then ' inserisco o aggiorno nota
                        fondale = "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (?,?) "
                        fondale = fondale & "on DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = fondale
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@txtnote", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        commgeca.Parameters("@txtnote").Value = txtNote.Text.Trim
                        commgeca.ExecuteNonQuery()
                    Else
                        ' nIdnota above zero means a note existed when the form was loaded, so an
                        ' emptied note box deletes it; idquell is an Integer, so the concatenated
                        ' SQL contains only a number.
                        If nIdnota > 0 Then 'in tal caso la nota era presente e deve essere cancellata
                            fondale = "DELETE from note where iscritti_cod_ana = " & idquell
                            commgeca.CommandText = fondale
                            commgeca.ExecuteNonQuery()
                        End If
                    End If
                    ' Phone numbers, their descriptions and the email are upserted as one row per
                    ' candidate, with blank fields stored as NULL.
                    fondale = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (?,?,?,?,?,?) "
                    fondale = fondale & "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
                    commgeca.Parameters.Clear()
                    commgeca.CommandText = fondale
                    commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@tel1", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@tel2", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@ubi2", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@email", MySqlDbType.VarChar)
                    commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                    If Trim(Ntel1.Text) <> "" Then commgeca.Parameters("@tel1").Value = Ntel1.Text.Trim Else commgeca.Parameters("@tel1").Value = DBNull.Value
                    If Trim(Ntel2.Text) <> "" Then commgeca.Parameters("@tel2").Value = Ntel2.Text.Trim Else commgeca.Parameters("@tel2").Value = DBNull.Value
                    If Trim(Dtel1.Text) <> "" Then commgeca.Parameters("@ubi1").Value = Dtel1.Text.Trim Else commgeca.Parameters("@ubi1").Value = DBNull.Value
                    If Trim(Dtel2.Text) <> "" Then commgeca.Parameters("@ubi2").Value = Dtel2.Text.Trim Else commgeca.Parameters("@ubi2").Value = DBNull.Value
                    If Trim(INDIEMAIL.Text) <> "" Then commgeca.Parameters("@email").Value = INDIEMAIL.Text.Trim Else commgeca.Parameters("@email").Value = DBNull.Value
                    commgeca.ExecuteNonQuery()

                    ' The licence row is written when at least one of number, issue date, place or
                    ' expiry is filled; all four empty instead removes a row loaded earlier.
                    If npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> "" Or scad.MyDate.Text <> "  /  /    " Then
                        fondale = "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (?,?,?,?,?)"
                        fondale = fondale & " ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = fondale
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                        commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                        commgeca.Parameters.Add("@luogopat", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        If npatposs.Text <> "" Then commgeca.Parameters("@npatposs").Value = npatposs.Text.Trim Else commgeca.Parameters("@npatposs").Value = DBNull.Value
                        ' Issue and expiry dates are stored as yyyy-MM-dd text or NULL when their
                        ' masks are empty.
                        If emiss.MyDate.Text <> "  /  /    " Then commgeca.Parameters("@emisspat").Value = Format(CDate(emiss.MyDate.Text), "yyyy-MM-dd") Else commgeca.Parameters("@emisspat").Value = DBNull.Value
                        If scad.MyDate.Text <> "  /  /    " Then commgeca.Parameters("@scadpat").Value = Format(CDate(scad.MyDate.Text), "yyyy-MM-dd") Else commgeca.Parameters("@scadpat").Value = DBNull.Value
                        If luogo.Text.Trim <> "" Then commgeca.Parameters("@luogopat").Value = luogo.Text Else commgeca.Parameters("@luogopat").Value = DBNull.Value
                        commgeca.ExecuteNonQuery()
                    Else ' se appunto tutti i campi della patente sono vuoti e un record negli archivi già esiste, va cancellato
                        ' nIdPatenti above zero means a licence row existed when the form was
                        ' loaded; only then is there anything to delete.
                        If nIdPatenti > 0 Then
                            If npatposs.Text.Trim = "" And emiss.MyDate.Text = "  /  /    " And luogo.Text.Trim = "" And scad.MyDate.Text = "  /  /    " Then
                                fondale = "DELETE from patentiposs where iscritti_cod_ana = " & idquell
                                commgeca.CommandText = fondale
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If
                    ' The C.Q.C. row is written when a card number is typed or a C.Q.C. or CAP
                    ' type is chosen.
                    If ncqcposs.Text.Trim <> "" Or tipcap.SelectedIndex > 0 Or tipcqc.SelectedIndex > 0 Then

                        fondale = "INSERT INTO daticqc (iscritti_cod_ana, tipocqc, emissm, emissp, scadm, scadp, ncqccard,luogocqc) VALUES (?,?,?,?,?,?,?,?)"
                        fondale = fondale & " ON DUPLICATE KEY UPDATE tipocqc=VALUES(tipocqc), emissm=VALUES(emissm), emissp=VALUES(emissp),scadm=VALUES(scadm), scadp=VALUES(scadp), ncqccard=VALUES(ncqccard), luogocqc=VALUES(luogocqc)"
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = fondale
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@emissm", MySqlDbType.Date)
                        commgeca.Parameters.Add("@emissp", MySqlDbType.Date)
                        commgeca.Parameters.Add("@scadm", MySqlDbType.Date)
                        commgeca.Parameters.Add("@scadp", MySqlDbType.Date)
                        commgeca.Parameters.Add("@ncqccard", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@luogocqc", MySqlDbType.VarChar)
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        ' For RP with course K the stored type comes from tipcap, index 0 giving
                        ' "A" and 1 giving "B"; otherwise tipcqc index 1, 2 and 3 give "M ", "P "
                        ' and "MP", padded to two characters, and index 0 gives NULL.
                        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then
                            If tipocorsosigle.Items(TIPCORSO.SelectedIndex) = "K" Then
                                If tipcap.SelectedIndex = 0 Then commgeca.Parameters("@tipocqc").Value = "A"
                                If tipcap.SelectedIndex = 1 Then commgeca.Parameters("@tipocqc").Value = "B"
                            Else
                                If tipcqc.SelectedIndex > 0 Then
                                    If tipcqc.SelectedIndex = 1 Then commgeca.Parameters("@tipocqc").Value = "M "
                                    If tipcqc.SelectedIndex = 2 Then commgeca.Parameters("@tipocqc").Value = "P "
                                    If tipcqc.SelectedIndex = 3 Then commgeca.Parameters("@tipocqc").Value = "MP"
                                Else
                                    commgeca.Parameters("@tipocqc").Value = DBNull.Value
                                End If
                            End If
                        End If
                        ' For CQ only tipcqc is used, with the same index-to-code mapping as
                        ' above.
                        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" Then
                            If tipcqc.SelectedIndex > 0 Then
                                If tipcqc.SelectedIndex = 1 Then commgeca.Parameters("@tipocqc").Value = "M "
                                If tipcqc.SelectedIndex = 2 Then commgeca.Parameters("@tipocqc").Value = "P "
                                If tipcqc.SelectedIndex = 3 Then commgeca.Parameters("@tipocqc").Value = "MP"
                            Else
                                commgeca.Parameters("@tipocqc").Value = DBNull.Value
                            End If
                        End If
                        ' Issue and expiry dates and place are written as NULL here, and the
                        ' update clause also sets them to NULL on an existing row.
                        commgeca.Parameters("@emissm").Value = DBNull.Value
                        commgeca.Parameters("@emissp").Value = DBNull.Value
                        commgeca.Parameters("@scadm").Value = DBNull.Value
                        commgeca.Parameters("@scadp").Value = DBNull.Value
                        If ncqcposs.Text.Trim <> "" Then commgeca.Parameters("@ncqccard").Value = ncqcposs.Text.Trim Else commgeca.Parameters("@ncqccard").Value = DBNull.Value
                        commgeca.Parameters("@luogocqc").Value = DBNull.Value
                        commgeca.ExecuteNonQuery()
                    Else ' se tutti i campi della C.Q.C. sono vuoti e un record negli archivi già esiste, va cancellato
                        ' The delete runs only for RP with no card number and no CAP choice, or CQ
                        ' with no card number and no C.Q.C. choice; for CA an existing row is left
                        ' untouched.
                        If (TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" And ncqcposs.Text.Trim = "" And tipcap.SelectedIndex = 0) Or (TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CQ" And ncqcposs.Text.Trim = "" And tipcqc.SelectedIndex = 0) Then
                            fondale = "DELETE from daticqc where iscritti_cod_ana = " & idquell
                            commgeca.CommandText = fondale
                            commgeca.ExecuteNonQuery()
                        End If
                    End If
                    ' savevariaz gates every write to newprezzi; when it is False the price rows
                    ' and the EV variation are left as they are in the database.
                    If savevariaz = True Then
                        ' cmbcostrem holds the ids of price rows removed on the form; each is
                        ' deleted by id.
                        For za As Integer = 0 To cmbcostrem.Items.Count - 1
                            fondale = "Delete from newprezzi where idnewprezzi =" & CInt(cmbcostrem.Items(za).ToString)
                            commgeca.CommandText = fondale
                            commgeca.ExecuteNonQuery()
                        Next
                        ' These five parameters are added once and reused for every price
                        ' statement below, since each of them has the same five markers in the
                        ' same order.
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@descr", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@coddett", MySqlDbType.String)
                        commgeca.Parameters.Add("@importo", MySqlDbType.Decimal)
                        commgeca.Parameters.Add("@escl", MySqlDbType.Int32)
                        For za As Integer = 0 To dgPrezzi.Rows.Count - 1
                            ' Only grid rows with a dgModi value are written; a row with a
                            ' dgIdDett id updates that row, a row without one is inserted.
                            If Not IsNothing(dgPrezzi("dgModi", za).Value) Then
                                If Not IsNothing(dgPrezzi("dgIdDett", za).Value) Then
                                    fondale = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi =" & CInt(dgPrezzi("dgIdDett", za).Value.ToString)
                                Else
                                    ' The clause importo=importo, escl=escl assigns each column
                                    ' its current value, so a duplicate-key collision leaves the
                                    ' existing row unchanged.
                                    fondale = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                End If
                                commgeca.CommandText = fondale
                                commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                                commgeca.Parameters("@descr").Value = dgPrezzi("dgDescr", za).Value.ToString
                                commgeca.Parameters("@coddett").Value = dgPrezzi("dgMulti", za).Value.ToString
                                ' The amount is taken from the cell text through CDbl; a cell that
                                ' cannot be converted throws and rolls back the save.
                                commgeca.Parameters("@importo").Value = CDbl(dgPrezzi("dgImp", za).Value.ToString)
                                If Not IsNothing(dgPrezzi("dgCompr", za).Value) Then
                                    commgeca.Parameters("@escl").Value = dgPrezzi("dgCompr", za).Value.ToString
                                Else
                                    commgeca.Parameters("@escl").Value = DBNull.Value
                                End If
                                commgeca.ExecuteNonQuery()
                            End If
                        Next
                        ' txtidvariaz holds the id of an EV variation row already stored: an
                        ' emptied cost11 deletes it, otherwise the row is updated with the new
                        ' amount and reason.
                        If txtidvariaz.Text.Trim <> "" Then
                            If cost11.Text.Trim = "" Then ' Se costo "11" viene svuotato: cancello la riga
                                fondale = "Delete from newprezzi where idnewprezzi =" & CInt(txtidvariaz.Text.Trim)
                                commgeca.CommandText = fondale
                                commgeca.ExecuteNonQuery()
                            Else ' si sta modificando un importo già inserito
                                fondale = "update newprezzi set iscritti_cod_ana=?, descr=?, coddett=?, importo=?, escl=? where idnewprezzi = " & CInt(txtidvariaz.Text)
                                commgeca.CommandText = fondale
                                commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                                commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                commgeca.Parameters("@coddett").Value = "EV"
                                commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                commgeca.Parameters("@escl").Value = DBNull.Value
                                commgeca.ExecuteNonQuery()
                            End If
                        Else ' appunto non era ancora stato inserito e viene inserito
                            ' With no stored variation a new EV row is inserted only when cost11
                            ' has text.
                            If cost11.Text <> "" Then
                                fondale = "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (?,?,?,?,?) on duplicate key update importo=importo, escl=escl "
                                commgeca.CommandText = fondale
                                commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                                commgeca.Parameters("@descr").Value = moti11.Text.Trim
                                commgeca.Parameters("@coddett").Value = "EV"
                                commgeca.Parameters("@importo").Value = CDbl(cost11.Text)
                                commgeca.Parameters("@escl").Value = DBNull.Value
                                commgeca.ExecuteNonQuery()
                            End If
                        End If
                    End If
                    ' se è stato caricato un eventuale importo di acconto (per il momento solo in frmAcc) lo inserisco nella contabilità
                    If impoold.Text <> "" Then
                        ' activac receives the key of the new contab row, needed to link the
                        ' optional note to that deposit.
                        Dim activac As Integer = 0
                        ' Only a positive deposit amount creates a contab row, dated from
                        ' dataaccold and tied to the current operator CoOper and the candidate.
                        If CDbl(impoold.Text) > 0 Then
                            fondale = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (?,?,?,?,?)"
                            commgeca.CommandText = fondale
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@data_acconto", MySqlDbType.Date)
                            commgeca.Parameters.Add("@acconto", MySqlDbType.Decimal)
                            commgeca.Parameters.Add("@operatori_idoperatori", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@idcausale", MySqlDbType.VarChar)
                            commgeca.Parameters("@data_acconto").Value = Format(CDate(dataaccold.MyDate.Text), "yyyy-MM-dd")
                            commgeca.Parameters("@acconto").Value = CDec(impoold.Text)
                            commgeca.Parameters("@operatori_idoperatori").Value = CoOper
                            commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                            ' idcausale is stored as the selected index of cmbCausaliCod, not as
                            ' the item text.
                            commgeca.Parameters("@idcausale").Value = cmbCausaliCod.SelectedIndex
                            commgeca.ExecuteNonQuery() ' Inserimento contab table
                            If txtCausale.Text.Trim <> "" Then
                                ' SELECT @@IDENTITY returns the contab key just generated, which
                                ' becomes acc_idacconto of the note row.
                                commgeca.CommandText = "SELECT @@IDENTITY as IDrestituito"
                                activac = CInt(commgeca.ExecuteScalar.ToString)
                                fondale = "INSERT INTO notecontab (txtnotaC,acc_idacconto) VALUES (?,?)"
                                commgeca.CommandText = fondale
                                commgeca.Parameters.Clear()
                                commgeca.Parameters.Add("@txtnotaC", MySqlDbType.VarChar)
                                commgeca.Parameters.Add("@acc_idacconto", MySqlDbType.Int32)
                                commgeca.Parameters("@txtnotaC").Value = txtCausale.Text.Trim
                                commgeca.Parameters("@acc_idacconto").Value = activac
                                commgeca.ExecuteNonQuery() ' Inserimento notecontab table
                            End If
                        End If
                    End If

                    ' The nine parameters for the licence categories are added once and reused on
                    ' each pass of the loop.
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
                    ' matrPatP, matrANN, matrPatPData and tuttelepat are walked with the same
                    ' index, so entry za of each refers to the same licence category.
                    For za As Integer = 0 To matrPatP.Count - 1
                        If matrPatP(za).Checked Then
                            fondale = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore) VALUES (?,?,?,?,?,?,?,?,?)"
                            fondale = fondale & " on DUPLICATE KEY UPDATE annotaz1=VALUES(annotaz1), annotaz2=VALUES(annotaz2),annotaz3=VALUES(annotaz3),annotaz4=VALUES(annotaz4),annotaz5=VALUES(annotaz5),dataabilita=VALUES(dataabilita),indicatore=VALUES(indicatore)"
                            commgeca.CommandText = fondale
                            commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                            ' The category code is the checkbox name from its fourth character on.
                            commgeca.Parameters("@tipo").Value = matrPatP(za).Name.Substring(3)
                            ' Each category has five annotation combos; index 0 means none and is
                            ' stored as NULL.
                            If matrANN(za)(0).SelectedIndex > 0 Then commgeca.Parameters("@annotaz1").Value = matrANN(za)(0).SelectedItem Else commgeca.Parameters("@annotaz1").Value = DBNull.Value
                            If matrANN(za)(1).SelectedIndex > 0 Then commgeca.Parameters("@annotaz2").Value = matrANN(za)(1).SelectedItem Else commgeca.Parameters("@annotaz2").Value = DBNull.Value
                            If matrANN(za)(2).SelectedIndex > 0 Then commgeca.Parameters("@annotaz3").Value = matrANN(za)(2).SelectedItem Else commgeca.Parameters("@annotaz3").Value = DBNull.Value
                            If matrANN(za)(3).SelectedIndex > 0 Then commgeca.Parameters("@annotaz4").Value = matrANN(za)(3).SelectedItem Else commgeca.Parameters("@annotaz4").Value = DBNull.Value
                            If matrANN(za)(4).SelectedIndex > 0 Then commgeca.Parameters("@annotaz5").Value = matrANN(za)(4).SelectedItem Else commgeca.Parameters("@annotaz5").Value = DBNull.Value
                            If matrPatPData(za).MyDate.Text <> "  /  /    " Then commgeca.Parameters("@dataabilita").Value = Format(CDate(matrPatPData(za).MyDate.Text), "yyyy-MM-dd") Else commgeca.Parameters("@dataabilita").Value = DBNull.Value
                            commgeca.Parameters("@indicatore").Value = "P" ' Indica che la patente è assegnata in questa schermata di iscrizione
                            commgeca.ExecuteNonQuery()
                        ElseIf matrPatP(za).Checked = False And tuttelepat(za).codab > 0 Then
                            commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(za).codab
                            commgeca.ExecuteNonQuery()
                        End If
                    Next
                    ' altro holds one row per candidate with points, CQC request, request protocol
                    ' and foreign-state data, all replaced on every save.
                    fondale = "INSERT INTO altro (iscritti_cod_ana, punti,  mctc, cqcrich, protrichpat,statoestero) VALUES (?,?,?,?,?,?)"
                    fondale = fondale & " ON DUPLICATE KEY UPDATE punti =VALUES(punti), mctc=VALUES(mctc), cqcrich=VALUES(cqcrich), protrichpat=VALUES(protrichpat),statoestero=VALUES(statoestero)"
                    commgeca.Parameters.Clear()
                    commgeca.CommandText = fondale
                    commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@punti", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@mctc", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@cqcrich", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@protrichpat", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@statoestero", MySqlDbType.VarChar)
                    commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                    ' Points are stored only for RP enrolments; an empty box or any other type
                    ' gives 0.
                    If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "RP" Then
                        If PUNTI.Text.Trim <> "" Then commgeca.Parameters("@punti").Value = CInt(PUNTI.Text) Else commgeca.Parameters("@punti").Value = 0
                    Else
                        commgeca.Parameters("@punti").Value = 0
                    End If
                    commgeca.Parameters("@mctc").Value = DBNull.Value
                    ' cmbCQCrich index 1 stores "M" and 2 stores "P"; index 0 stores NULL.
                    If cmbCQCrich.SelectedIndex > 0 Then
                        If cmbCQCrich.SelectedIndex = 1 Then commgeca.Parameters("@cqcrich").Value = "M"
                        If cmbCQCrich.SelectedIndex = 2 Then commgeca.Parameters("@cqcrich").Value = "P"
                    Else
                        commgeca.Parameters("@cqcrich").Value = DBNull.Value
                    End If
                    ' A typed request protocol is stored as is, and in that branch statoestero
                    ' receives no value; with an empty protocol, CA stores the tescq and tesap
                    ' letter strings and other types store NULL in both.
                    If protRichPat.Text.Trim <> "" Then
                        commgeca.Parameters("@protrichpat").Value = protRichPat.Text.Trim
                    Else ' Se non è un C.A. inserisce il protocollo richiesta, altrimenti inserisce lo stato estero e barra codice
                        If TIPOISCRSIGLE.Items(TIPOISCR.SelectedIndex) = "CA" Then
                            If tescq <> "" Then commgeca.Parameters("@protrichpat").Value = tescq Else commgeca.Parameters("@protrichpat").Value = DBNull.Value
                            If tesap <> "" Then commgeca.Parameters("@statoestero").Value = tesap Else commgeca.Parameters("@statoestero").Value = DBNull.Value
                        Else
                            commgeca.Parameters("@protrichpat").Value = DBNull.Value
                            commgeca.Parameters("@statoestero").Value = DBNull.Value
                        End If
                    End If
                    commgeca.ExecuteNonQuery()
                    ' gestione Pago PA Esame
                    If Not ((nidpagesa = 0) And (IdRichpaes.Text.Trim = "")) Then
                        fondale = "INSERT INTO pagamesami (iscritti_cod_ana, allpagopa) VALUES (?,?) on duplicate key update "
                        fondale = fondale & " iscritti_cod_ana=VALUES(iscritti_cod_ana), allpagopa=VALUES(allpagopa)"
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@allpagopa", MySqlDbType.VarChar)
                        commgeca.CommandText = fondale
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        ' The stored value joins request id and payment text with a pipe, the same
                        ' form used for datpagopa.
                        commgeca.Parameters("@allpagopa").Value = IdRichpaes.Text.Trim & "|" & pagopaes.Text.Trim
                        commgeca.ExecuteNonQuery()
                    End If

                    ' indica se foto o firma sono nuove o modificate e da aggiornare. Alla partenza sono ipotizzate, non modificate e quindi rimpiazzate in dase aggiornamento
                    Dim insferma As Boolean = False
                    ' delfoto.Tag and delfirma.Tag tell what to do with each image: "S" with an
                    ' image present stores its bytes, "E" with no image stores NULL, and anything
                    ' else leaves that column unchanged.
                    Dim inspfoto As Boolean = False
                    Dim bytfoto As Array = Nothing
                    Dim bytfirma As Array = Nothing
                    If foto.Image IsNot Nothing Then
                        If delfoto.Tag = "S" Then
                            inspfoto = True
                            bytfoto = CopyImageToByteArray(foto.Image)
                        End If
                    Else
                        If delfoto.Tag = "E" Then inspfoto = True
                    End If
                    If firma.Image IsNot Nothing Then
                        If delfirma.Tag = "S" Then
                            bytfirma = CopyImageToByteArray(firma.Image)
                            insferma = True
                        End If
                    Else
                        If delfirma.Tag = "E" Then insferma = True
                    End If
                    If inspfoto = True Or insferma = True Then
                        commgeca.Parameters.Clear()
                        ' Three variants of the statement ensure that a column left unchanged is
                        ' not mentioned and so keeps its stored value.
                        If insferma = True And inspfoto = True Then
                            fondale = "INSERT INTO fotodb (foto,firma,iscritti_cod_ana) VALUES(?,?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto), firma= VALUES(firma)"
                        Else
                            If inspfoto = True And insferma = False Then fondale = "INSERT INTO fotodb (foto,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE foto= VALUES(foto)"
                            If inspfoto = False And insferma = True Then fondale = "INSERT INTO fotodb (firma,iscritti_cod_ana) VALUES(?,?) ON DUPLICATE KEY UPDATE firma= VALUES(firma)"
                        End If
                        commgeca.CommandText = fondale
                        ' Parameters are added as foto, firma, key, which matches the column order
                        ' in each of the three statements.
                        If inspfoto = True Then commgeca.Parameters.Add("@foto", MySqlDbType.Blob)
                        If insferma = True Then commgeca.Parameters.Add("@firma", MySqlDbType.Blob)
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        If delfoto.Tag = "E" Then commgeca.Parameters("@foto").Value = DBNull.Value
                        If delfoto.Tag = "S" Then commgeca.Parameters("@foto").Value = bytfoto
                        If delfirma.Tag = "E" Then commgeca.Parameters("@firma").Value = DBNull.Value
                        If delfirma.Tag = "S" Then commgeca.Parameters("@firma").Value = bytfirma
                        commgeca.Parameters("@iscritti_cod_ana").Value = idquell
                        commgeca.ExecuteNonQuery()
                    End If
                    ' The log text differs for a new candidate and for changes to one already
                    ' archived; both include the enrolment type text and the name.
                    If codicecandidato.Text = "0" Then ' appunto trattasi di nuovo iscritto
                        logazione = "ARCHIVIATO NUOVO ISCRITTO PER " & TIPOISCR.SelectedItem & " " & cog.Text & " " & Nom.Text
                    End If
                    If codicecandidato.Text <> "0" Then  ' quindi il candidato era già iscritto in archivio in tempo successivo
                        logazione = "MODIFICATI DATI ISCRITTO " & cog.Text & " " & Nom.Text & " ISCRITTO PER " & TIPOISCR.SelectedItem
                    End If
                    ' The log row is inserted inside the same transaction, so it is committed only
                    ' together with the data it describes.
                    fondale = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione ) VALUES (?,?,?,?,?)"
                    commgeca.CommandText = fondale
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.Add("@operatore", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@azione", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@idoperatore", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@idsoggetto", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@operazione", MySqlDbType.VarChar)
                    commgeca.Parameters("@operatore").Value = frmmenu.Lutente.Text ' definito come variabile pubblica in frmmenu
                    commgeca.Parameters("@azione").Value = logazione
                    commgeca.Parameters("@idoperatore").Value = CoOper  'CoOper è numerico ed è stato immediatamente ricontrollato in controlli() di frmmenu. Se non valido frmlogin()
                    commgeca.Parameters("@idsoggetto").Value = idquell
                    ' "GA" is the fixed operation code written for this save.
                    commgeca.Parameters("@operazione").Value = "GA"
                    commgeca.ExecuteNonQuery()
                    ' Commit makes every write above permanent at once; nothing before this point
                    ' is visible as saved.
                    OleDbTran.Commit()
                Catch ex As Exception
                    ' The message is kept for the dialog below, and a failure of the rollback
                    ' itself is ignored so that the original error is the one shown.
                    messag = "Errore durante il salvataggio :" & vbLf & ex.Message
                    Try
                        OleDbTran.Rollback()
                    Catch ex2 As Exception
                    End Try
                End Try
                ' The transaction is disposed whether it was committed or rolled back, before the
                ' Using block closes the connection.
                OleDbTran.Dispose()
            End Using
        Catch ex As Exception
            ' This Catch handles failures to open the connection or any error escaping the inner
            ' block, reporting them as archive connection errors.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        commgeca.Dispose()
        ' On any error the message is shown in msgeca and the form stays open with its data, so
        ' the user can correct it and save again.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' On success the saved key, new or existing, is left in codicecandidatoricerca before the
        ' form is disposed.
        codicecandidatoricerca = idquell
        Me.Dispose()
    End Sub


End Class
