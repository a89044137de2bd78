Imports MySql.Data.MySqlClient

Partial Public Class iscrCerMed
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the lists, then, for an existing candidate, shows the request: personal data, licence
    ''' held (categories), the certificate request (certmedico), the medical visit (visite) and the
    ''' technical prescriptions (presctecn). An error is kept in messag, which iscrizione_Shown shows.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start time is set before the early exit below, so it is recorded for a new candidate
        ' as well as for an existing one.
        iniziata = Now
        matrPatP = New List(Of CheckBox)
        ' matrPatP starts empty, so its count on the next line comes from what matriciiscr adds;
        ' the other three lists are created only for this call and are not kept.
        matriciiscr(Me, matrPatP, New List(Of MiaData), New List(Of List(Of ComboBox)))
        ' tuttelepat holds one slot per category checkbox, in matrPatP order; the save uses the
        ' same index to pair each checkbox with the codab loaded for it.
        ReDim tuttelepat(matrPatP.Count - 1)
        ' The order of the eight combos matters: on load, presctecn row i is shown in combo i.
        matrprestecn = New List(Of ComboBox) From {PRESTEC1, PRESTEC2, PRESTEC3, PRESTEC4, PRESTEC5, PRESTEC6, PRESTEC7, PRESTEC8}
        listeiscr(Me)
        provv.Items.Clear()
        ' provv gets a copy of the PROVN items, so listeiscr must have filled PROVN before this
        ' line.
        For Each p In PROVN.Items : provv.Items.Add(p) : Next
        ' A listed combo that has items but no selection is set to its first entry, so its
        ' SelectedIndex is not -1 when later code tests SelectedIndex > 0.
        For Each cb In matrprestecn.Concat({TIPOISCR, statorichiesta, tipdoc, cmPagam, patrich, cbReazione, cbExtraTime, provv})
            If cb.Items.Count > 0 AndAlso cb.SelectedIndex < 0 Then cb.SelectedIndex = 0
        Next
        ' SEX is cleared before the exit so a new candidate starts with no sex; the loaded record
        ' or SESSO sets it later.
        SEX = ""
        ' Val gives 0 for blank or non-numeric text, so a new candidate stops here with only the
        ' lists filled.
        If Val(codicecandidato.Text) = 0 Then Exit Sub
        Try
            Dim coda = CLng(codicecandidato.Text)
            ' caricaiscr returns the row d; its sess, idnota, patrich and datpagopa columns are
            ' read below.
            Dim d = caricaiscr(Me, coda, iscrarchiviato)
            Dim cods = abilitaiscr(Me, coda)
            ' The codes are copied by position, so cods(i) must belong to the checkbox at
            ' matrPatP(i), and cods must not have more entries than matrPatP.
            For i = 0 To cods.Length - 1 : tuttelepat(i).codab = cods(i) : Next
            SEX = d("sess").ToString
            ' When idnota is NULL, nIdnota keeps the value it already had.
            If Not IsDBNull(d("idnota")) Then nIdnota = CInt(d("idnota"))
            mostrais(Me, "patrich", d("patrich"))
            ' datpagopa holds two values joined by "|", as the save writes them; for example
            ' "R1|55" gives cmIdRich "R1" and cmpagopa "55", while "R1" alone leaves cmpagopa
            ' untouched.
            If Not IsDBNullOrEmpty(d("datpagopa")) Then
                cmIdRich.Text = d("datpagopa").ToString.Split("|"c)(0)
                If d("datpagopa").ToString.Contains("|") Then cmpagopa.Text = d("datpagopa").ToString.Split("|"c)(1)
            End If
            Dim cm As New DataTable, vi As New DataTable, pr As New DataTable
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                ' One command and one @coda parameter serve all three queries, and only
                ' CommandText changes; each reader is closed by its Using before the next query
                ' runs, because the connection allows one open reader at a time.
                Using cmd As New MySqlCommand("select * from certmedico where iscritti_cod_ana = @coda", cn)
                    cmd.Parameters.AddWithValue("@coda", coda)
                    Using r = cmd.ExecuteReader : cm.Load(r) : End Using
                    ' The newest visit comes first, so row 0 below is the latest one.
                    cmd.CommandText = "select * from visite where iscritti_cod_ana = @coda order by datvis desc"
                    Using r = cmd.ExecuteReader : vi.Load(r) : End Using
                    cmd.CommandText = "select * from presctecn where iscritti_cod_ana = @coda"
                    Using r = cmd.ExecuteReader : pr.Load(r) : End Using
                End Using
            End Using
            If cm.Rows.Count > 0 Then
                ' Each entry is "control|column": mostrais fills the control named before the bar
                ' with the certmedico column named after it. Only the first row is shown.
                For Each c In {"idRichiesta|idrichiesta", "datpatins|data", "propat|protocollo", "statorichiesta|stato", "idpagass|cmcodpagam", "cmPagam|cmpagamento", "noteRich|noterich"}
                    mostrais(Me, c.Split("|"c)(0), cm.Rows(0)(c.Split("|"c)(1)))
                Next
            End If
            If vi.Rows.Count > 0 Then
                ' The same pairing is used for visite, from the most recent visit.
                For Each c In {"datvis|datvis", "codmed|codmed", "newscad|newscad", "noteSani|note", "cbExtraTime|extratime", "cbReazione|reaz"}
                    mostrais(Me, c.Split("|"c)(0), vi.Rows(0)(c.Split("|"c)(1)))
                Next
                ' These flags are stored as "S" or "N"; any other value, NULL included, leaves the
                ' box unticked.
                cbElimAM.Checked = vi.Rows(0)("eliam").ToString = "S"
                cbElimA.Checked = vi.Rows(0)("elia").ToString = "S"
            End If
            ' Prescription rows are paired with the combos in the order the query returns them, up
            ' to eight; any further rows are not shown.
            For i = 0 To Math.Min(pr.Rows.Count, matrprestecn.Count) - 1
                ' Item 0 is skipped. An item matches when its text starts with the stored code
                ' plus a space, because the save keeps only the text before the first space. If no
                ' item matches, the combo keeps its first entry.
                For n = 1 To matrprestecn(i).Items.Count - 1
                    If matrprestecn(i).Items(n).ToString.StartsWith(pr.Rows(i)("prescrizione").ToString & " ") Then matrprestecn(i).SelectedIndex = n
                Next
                ' Both boxes are overwritten for every row, so the last prescription row read
                ' decides what they show.
                mostrais(Me, "txtvelocita", pr.Rows(i)("velocita"))
                mostrais(Me, "txtdistanza", pr.Rows(i)("distanza"))
            Next
        Catch ex As Exception
            ' Nothing is shown here, and controls filled before the failure keep their values.
            messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Saves the request: refused to read-only operators; the checks of controlli and a valid
    ''' e-mail; then, in one transaction, the personal data, interno (type CM), documenti,
    ''' patentiposs, categories, certmedico, visite, presctecn and the log. On success the form
    ''' closes and codicecandidatoricerca holds the candidate.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' This test comes before controlli, so a refused operator sees no field coloured or
        ' focused.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Not controlli() Then Exit Sub
        ' A blank e-mail is accepted; only a non-empty one has to pass ValidaEmail.
        If indiemail.Text.Trim <> "" AndAlso Not ValidaEmail(indiemail.Text.Trim) Then
            MsgBox("L'indirizzo email digitato non è valido.")
            indiemail.Focus()
            Exit Sub
        End If
        ' For a new candidate this is 0; salvaiscr returns the id actually saved, and every later
        ' statement uses that id.
        Dim idquell As Integer = CInt(Val(codicecandidato.Text))
        messag = ""
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                ' commgeca and OleDbTran are form-level fields also passed to salvaiscr and
                ' logiscr, so everything up to the commit runs in the one transaction.
                commgeca = cn.CreateCommand
                OleDbTran = cn.BeginTransaction
                commgeca.Transaction = OleDbTran
                Try
                    idquell = salvaiscr(commgeca, Me, idquell, SEX, iscrarchiviato)
                    ' Any parameters salvaiscr left on the command are cleared, so each name below
                    ' is added exactly once.
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.AddWithValue("@id", idquell)
                    ' Each entry is "parameter|control": valis reads the control named after the
                    ' bar into the parameter named before it. All these parameters stay on the
                    ' command for every statement that follows.
                    For Each c In {"codautos|codautos", "datiscr|datiscr", "patrich|patrich", "tipdoc|tipdoc", "ndocum|Ndoc", "emiss|rildoc", "scadenza|scaddoc", "luogo|luogodoc",
                                   "npatposs|npatposs", "idrichiesta|idRichiesta", "data|datpatins", "protocollo|propat", "stato|statorichiesta", "cmcodpagam|idpagass",
                                   "cmpagamento|cmPagam", "noterich|noteRich", "datvis|datvis", "codmed|codmed", "newscad|newscad", "note|noteSani",
                                   "extratime|cbExtraTime", "reaz|cbReazione", "velocita|txtvelocita", "distanza|txtdistanza"}
                        commgeca.Parameters.AddWithValue("@" & c.Split("|"c)(0), valis(Me, c.Split("|"c)(1)))
                    Next
                    ' These override the values from valis: stato, extratime and reaz take the
                    ' visible text, and tipdoc takes the index, with the placeholder 0 stored as
                    ' NULL (index 3 stores 3).
                    commgeca.Parameters("@stato").Value = statorichiesta.Text.Trim
                    commgeca.Parameters("@extratime").Value = cbExtraTime.Text
                    commgeca.Parameters("@reaz").Value = cbReazione.Text
                    commgeca.Parameters("@tipdoc").Value = If(tipdoc.SelectedIndex > 0, CObj(tipdoc.SelectedIndex), DBNull.Value)
                    ' A consent is stored as "SI", "NO", or NULL when neither box is ticked; if
                    ' both are ticked, "SI" is stored.
                    commgeca.Parameters.AddWithValue("@priv1", If(privCb1ok.Checked, "SI", If(privCb1no.Checked, "NO", CObj(DBNull.Value))))
                    commgeca.Parameters.AddWithValue("@priv2", If(privCb2ok.Checked, "SI", If(privCb2no.Checked, "NO", CObj(DBNull.Value))))
                    ' NULL is stored only when both fields are blank; an id "R1" with no pagoPA
                    ' value is stored as "R1|", which loads back as "R1" and "".
                    commgeca.Parameters.AddWithValue("@datpagopa", If(cmIdRich.Text.Trim & cmpagopa.Text.Trim <> "", cmIdRich.Text.Trim & "|" & cmpagopa.Text.Trim, CObj(DBNull.Value)))
                    commgeca.Parameters.AddWithValue("@eliam", If(cbElimAM.Checked, "S", "N"))
                    commgeca.Parameters.AddWithValue("@elia", If(cbElimA.Checked, "S", "N"))
                    ' interno, documenti and patentiposs are upserted on their key. certmedico,
                    ' visite and presctecn are deleted and rewritten, so each save leaves one
                    ' certificate row and one visit row. The presctecn delete must run before the
                    ' inserts that follow this loop.
                    For Each q In {
                        "INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr, priv1, priv2, patrich, datpagopa) VALUES (@id,@codautos,'CM',@datiscr,@priv1,@priv2,@patrich,@datpagopa) " &
                        "ON DUPLICATE KEY UPDATE codautos=VALUES(codautos), tipoiscrn='CM', datiscr=VALUES(datiscr), priv1=VALUES(priv1), priv2=VALUES(priv2), patrich=VALUES(patrich), datpagopa=VALUES(datpagopa)",
                        "INSERT INTO documenti (iscritti_cod_ana, tipdoc, ndocum, emiss, scadenza, luogo) VALUES (@id,@tipdoc,@ndocum,@emiss,@scadenza,@luogo) " &
                        "ON DUPLICATE KEY UPDATE tipdoc=VALUES(tipdoc), ndocum=VALUES(ndocum), emiss=VALUES(emiss), scadenza=VALUES(scadenza), luogo=VALUES(luogo)",
                        "INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (@id,@npatposs) ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs)",
                        "DELETE FROM certmedico WHERE iscritti_cod_ana=@id",
                        "INSERT INTO certmedico (iscritti_cod_ana, idrichiesta, data, protocollo, stato, cmcodpagam, cmpagamento, cmautos, noterich, patm) " &
                        "VALUES (@id,@idrichiesta,@data,@protocollo,@stato,@cmcodpagam,@cmpagamento,@codautos,@noterich,@patrich)",
                        "DELETE FROM visite WHERE iscritti_cod_ana=@id",
                        "INSERT INTO visite (iscritti_cod_ana, datvis, codmed, newscad, note, extratime, reaz, eliam, elia) VALUES (@id,@datvis,@codmed,@newscad,@note,@extratime,@reaz,@eliam,@elia)",
                        "DELETE FROM presctecn WHERE iscritti_cod_ana=@id"}
                        commgeca.CommandText = q
                        commgeca.ExecuteNonQuery()
                    Next
                    commgeca.CommandText = "INSERT INTO presctecn (iscritti_cod_ana, prescrizione, velocita, distanza) VALUES (@id,@prescrizione,@velocita,@distanza)"
                    ' @prescrizione is added once; the loop then changes only its value. Every row
                    ' gets the same velocita and distanza.
                    commgeca.Parameters.AddWithValue("@prescrizione", "")
                    For Each p In matrprestecn.Where(Function(c) c.SelectedIndex > 0)
                        ' Only combos past their first entry are written, and only the text before
                        ' the first space is stored.
                        commgeca.Parameters("@prescrizione").Value = p.SelectedItem.ToString.Split(" "c)(0)
                        commgeca.ExecuteNonQuery()
                    Next
                    commgeca.Parameters.AddWithValue("@tipo", "")
                    For i = 0 To matrPatP.Count - 1
                        ' The category is the checkbox name without its first three characters;
                        ' for example, "CBpB" gives "B".
                        commgeca.Parameters("@tipo").Value = matrPatP(i).Name.Substring(3)
                        ' A ticked box is upserted with indicatore 'P'. An unticked box that had a
                        ' stored code at load time has that row deleted. An unticked box with code
                        ' 0 needs no statement.
                        If matrPatP(i).Checked Then
                            commgeca.CommandText = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore) VALUES (@id,@tipo,'P') ON DUPLICATE KEY UPDATE indicatore='P'"
                            commgeca.ExecuteNonQuery()
                        ElseIf tuttelepat(i).codab > 0 Then
                            commgeca.CommandText = "DELETE FROM abilitazioni WHERE idabili = " & tuttelepat(i).codab
                            commgeca.ExecuteNonQuery()
                        End If
                    Next
                    ' Only the exact text "0" selects the new-candidate wording for the log.
                    logiscr(commgeca, If(codicecandidato.Text = "0", "ARCHIVIATO NUOVO ISCRITTO PER CERTIFICATO MEDICO ", "MODIFICATI DATI ISCRITTO ") & cog.Text & " " & Nom.Text, idquell)
                    ' The commit comes after the log, so a failure in any step, salvaiscr
                    ' included, undoes the whole save.
                    OleDbTran.Commit()
                Catch ex As Exception
                    messag = "Errore durante il salvataggio :" & vbLf & ex.Message
                    ' A failing rollback is ignored, so the message reports the save error.
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch ex As Exception
            ' This catches failures to open the connection; errors during the save are already
            ' caught by the inner Catch.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' On any error the form stays open with its data, so the user can try again.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' The saved id is handed back before the form is disposed.
        codicecandidatoricerca = idquell
        Me.Dispose()
    End Sub

    ''' <summary>Opens the transmissions to the Motorizzazione portal (first phase, changes, cancellation) for this request.</summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        ' Index 0 is the placeholder, so a school must be chosen before Trasmiss opens.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            codautos.Focus()
            Exit Sub
        End If
        Trasmiss.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' validaloca receives the form and whichever box raised the event, Locn or Locr.
    ''' </summary>
    Private Function LOCN_Validaloca(sender As Object) As Boolean
        Return validaloca(Me, sender)
    End Function

    ''' <summary>
    ''' sender is Object, so Text and Name are resolved late-bound. A blank box resets its province,
    ''' and for residence also clears the CAP; a non-blank box that fails validaloca cancels
    ''' leaving, so focus stays on it.
    ''' </summary>
    Private Sub locn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locr.Validating
        If sender.Text.Trim = "" Then
            If sender.Name = "Locn" Then PROVN.SelectedIndex = 0
            If sender.Name = "Locr" Then PROVR.SelectedIndex = 0 : Capr.Text = ""
        ElseIf Not LOCN_Validaloca(sender) Then
            e.Cancel = True
        End If
    End Sub

    Private Sub SESSO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SESSO.SelectedIndexChanged
        domanda = True
        ' Index 1 gives "M", index 2 gives "F", and any other index gives an empty string; Codf
        ' validation reads SEX.
        SEX = If(SESSO.SelectedIndex = 1, "M", If(SESSO.SelectedIndex = 2, "F", ""))
    End Sub

    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        ' domanda is set before statoesteroiscr runs.
        statoesteroiscr(Me)
    End Sub

    Private Sub STAEST_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles STAEST.Validating
        validastaest(Me)
    End Sub

    Private Sub foto_DoubleClick(sender As Object, e As EventArgs) Handles foto.DoubleClick, firma.DoubleClick, Label49.DoubleClick, Label50.DoubleClick
        ' Double-clicking the photo, the signature or either of their labels starts the same scan.
        scansioneiscr(Me)
    End Sub

    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click, delfirma.Click
        ' Removing the "del" prefix from the button name gives "foto" or "firma", the image that
        ' cancellaimg clears.
        cancellaimg(Me, sender.Name.Substring(3))
    End Sub

    Private Sub btmNote_Click(sender As Object, e As EventArgs) Handles btmNote.Click
        noteiscr(Me)
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' The form is disposed only when chiudiiscr returns True; it is given domanda, which the
        ' change handlers set.
        If chiudiiscr(Me, domanda) Then Me.Dispose()
    End Sub

    Private Sub Ntel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ntel1.KeyPress, Capr.KeyPress, idRichiesta.KeyPress, txtdistanza.KeyPress, txtvelocita.KeyPress
        ' Only digits and backspace (character code 8) reach these boxes; any other key is marked
        ' handled and dropped.
        If Not Char.IsDigit(e.KeyChar) And Asc(e.KeyChar) <> 8 Then e.Handled = True
    End Sub

    Private Sub Codf_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Codf.Validating
        ' The check uses SEX, so the sex should be chosen before the tax code is entered.
        If Not validacf(Me, SEX) Then e.Cancel = True
    End Sub

    Private Sub PROVN_GotFocus(sender As Object, e As EventArgs) Handles PROVN.GotFocus, PROVR.GotFocus, SESSO.GotFocus, STAEST.GotFocus, codautos.GotFocus, cmPagam.GotFocus, statorichiesta.GotFocus, tipdoc.GotFocus,
            PRESTEC1.GotFocus, PRESTEC2.GotFocus, PRESTEC3.GotFocus, PRESTEC4.GotFocus, PRESTEC5.GotFocus, PRESTEC6.GotFocus, PRESTEC7.GotFocus, PRESTEC8.GotFocus
        ' The control turns yellow while it has focus; the LostFocus handler turns it back to
        ' white.
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub PROVN_LostFocus(sender As Object, e As EventArgs) Handles PROVN.LostFocus, PROVR.LostFocus, SESSO.LostFocus, STAEST.LostFocus, codautos.LostFocus, cmPagam.LostFocus, statorichiesta.LostFocus, tipdoc.LostFocus,
            PRESTEC1.LostFocus, PRESTEC2.LostFocus, PRESTEC3.LostFocus, PRESTEC4.LostFocus, PRESTEC5.LostFocus, PRESTEC6.LostFocus, PRESTEC7.LostFocus, PRESTEC8.LostFocus
        sender.BackColor = Color.White
    End Sub
End Class
