Imports MySql.Data.MySqlClient

''' <summary>
''' Driving-exam booking: a session (sedute, tipo 'G') with its candidates (esacand), the
''' printed request, the outcomes and the licences issued (rilasci).
''' The caller sets codidseduta (0 = new session) before ShowDialog.
''' </summary>
Partial Public Class preGuida

    ''' <summary>
    ''' School codes are added after the items already in codautos. When there is at least one
    ''' school, the first one is selected.
    ''' </summary>
    Private Sub preGuida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole("codaut", i).Value IsNot Nothing Then codautos.Items.Add(frmmenu.dAutoscuole("codaut", i).Value.ToString)
        Next
        codautos.SelectedIndex = If(codautos.Items.Count > 1, 1, 0)
        Fascia.SelectedIndex = 0
        ' The caller writes the session id into codidseduta. A blank or non-numeric value gives 0,
        ' which opens a new, empty session.
        idsed = CInt(Val(codidseduta.Text))
        ' A load error is only stored here; preGuida_Shown displays it once the window is visible.
        messagArch = ""
        If idsed = 0 Then Exit Sub
        Me.Text = "Modifica Prenotazione Esame Guida"
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' Because of the left joins, a session without candidates still returns one row,
                ' with nulls in the candidate columns. The loop below stops at the first such row.
                commgeca = New MySqlCommand("select sedute.desame, sedute.fascia, sedute.sede, sedute.codautos as autsed, esacand.*, iscritti.cogn, iscritti.nom, iscritti.datan, interno.codautos, interno.patrich, " &
                    "statini.statino, statini.marchetta, statini.scadfrosa, rilasci.npatente, rilasci.datarilas, rilasci.datascad " &
                    "from sedute left join esacand on esacand.sedute_idseduta = sedute.idseduta " &
                    "left join iscritti on iscritti.cod_ana = esacand.iscritti_cod_ana left join interno on interno.iscritti_cod_ana = esacand.iscritti_cod_ana " &
                    "left join statini on statini.idstatino = esacand.statini_idstatino left join rilasci on rilasci.iscritti_cod_ana = esacand.iscritti_cod_ana " &
                    "where sedute.idseduta = @id order by esacand.idesacand", conn)
                commgeca.Parameters.AddWithValue("@id", idsed)
                Dim rst As New DataTable
                Using reader = commgeca.ExecuteReader()
                    rst.Load(reader)
                End Using
                ' If no row is found, the fields stay at their defaults.
                If rst.Rows.Count = 0 Then Exit Sub
                dEsame.MyDate.Text = Format(rst.Rows(0)("desame"), "dd/MM/yyyy")
                sedeesame.Text = rst.Rows(0)("sede").ToString
                ' "" maps to 0, "AM" to 1 and "PM" to 2. Any other value gives IndexOf -1, which
                ' is raised to 0.
                Fascia.SelectedIndex = Math.Max(0, Array.IndexOf({"", "AM", "PM"}, rst.Rows(0)("fascia").ToString))
                ' The school is selected only if its code is in the list; otherwise the default
                ' choice from above stays.
                If codautos.Items.Contains(rst.Rows(0)("autsed").ToString) Then codautos.SelectedItem = rst.Rows(0)("autsed").ToString
                For Each r As DataRow In rst.Rows
                    If IsDBNull(r("iscritti_cod_ana")) Then Exit For
                    ' The row has esacand.* but no cod_ana or idstatino, so aggiungicandidato
                    ' falls back to iscritti_cod_ana and statini_idstatino.
                    Dim n As Integer = aggiungicandidato(r)
                    ' A value in codinesacand marks the candidate as already saved. The save uses
                    ' it to choose update over insert, and removal uses it to queue a delete.
                    eleCandidati("codinesacand", n).Value = r("idesacand")
                    ' The outcome is stored as one letter and shown as a word; the save keeps only
                    ' the first letter again.
                    eleCandidati("eleesito", n).Value = esitoesteso(r("esito").ToString)
                    eleCandidati("elepagam", n).Value = r("modpagam").ToString
                    eleCandidati("eleidrichiesta", n).Value = r("idrichiesta").ToString
                    eleCandidati("eleestpag", n).Value = r("estpag").ToString
                    eleCandidati("elenpatente", n).Value = r("npatente").ToString
                    If Not IsDBNull(r("datarilas")) Then eleCandidati("eleemisspat", n).Value = Format(r("datarilas"), "dd/MM/yyyy")
                    If Not IsDBNull(r("datascad")) Then eleCandidati("elescadpat", n).Value = Format(r("datascad"), "dd/MM/yyyy")
                Next
            End Using
        Catch ex As Exception
            messagArch = "Errore durante il caricamento della seduta :" & vbLf & ex.Message
        End Try
        ' The day name uses the current culture and is upper-cased, as in dEsame_Validated.
        If IsDate(dEsame.MyDate.Text) Then lDay.Text = "(" & UCase(CDate(dEsame.MyDate.Text).ToString("dddd")) & ")"
    End Sub

    Private Sub preGuida_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        End If
        ' domanda marks unsaved changes. It is cleared here so that loading an existing session
        ' does not count as a change.
        domanda = False
    End Sub

    ''' <summary>
    ''' A blank code or any letter other than I, R or A gives "".
    ''' </summary>
    Private Function esitoesteso(c As String) As String
        Select Case c
            Case "I" : Return "IDONEO"
            Case "R" : Return "RESPINTO"
            Case "A" : Return "ASSENTE"
        End Select
        Return ""
    End Function

    ''' <summary>Adds a candidate row from a row with cod_ana/iscritti_cod_ana, cogn, nom, datan, codautos, patrich, statini data.</summary>
    Private Function aggiungicandidato(r As DataRow) As Integer
        ' n is the new grid row, and elenumero is its 1-based position.
        Dim n As Integer = eleCandidati.Rows.Add()
        ' Two row shapes are accepted: the archive query in btnConf_Click returns cod_ana and
        ' idstatino, while the session load returns the esacand columns.
        eleCandidati("codcand", n).Value = If(r.Table.Columns.Contains("cod_ana"), r("cod_ana"), r("iscritti_cod_ana"))
        eleCandidati("eleidstatino", n).Value = If(r.Table.Columns.Contains("idstatino"), r("idstatino"), r("statini_idstatino"))
        eleCandidati("elenumero", n).Value = n + 1
        eleCandidati("elecodaut", n).Value = r("codautos").ToString
        eleCandidati("elecognome", n).Value = r("cogn").ToString
        eleCandidati("elenome", n).Value = r("nom").ToString
        eleCandidati("elepat", n).Value = r("patrich").ToString
        eleCandidati("elecodcand", n).Value = r("marchetta").ToString
        eleCandidati("elestatino", n).Value = r("statino").ToString
        If Not IsDBNull(r("scadfrosa")) Then eleCandidati("elescad", n).Value = Format(r("scadfrosa"), "dd/MM/yyyy")
        If Not IsDBNull(r("datan")) Then eleCandidati("eledatana", n).Value = Format(r("datan"), "dd/MM/yyyy")
        GroupElenco.Text = " Elenco Candidati (" & eleCandidati.RowCount & ")"
        Return n
    End Function

    Private Sub dEsame_Validated(sender As Object, e As EventArgs) Handles dEsame.Validated
        lDay.Text = If(IsDate(dEsame.MyDate.Text), "(" & UCase(CDate(dEsame.MyDate.Text).ToString("dddd")) & ")", "")
    End Sub

    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        ' codric is reset to 0 so that btnConf_Click searches by the typed protocol unless the
        ' archive writes a code.
        codric.Text = "0"
        tprot.Text = ""
        GroupCandidato.Visible = True
        GroupCandidato.BringToFront()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        GroupCandidato.Visible = False
    End Sub

    ''' <summary>Candidate from the archive (anagrafe, Tag "esamiguida"): anagrafe writes codric.</summary>
    Private Sub CercaCand_Click(sender As Object, e As EventArgs) Handles CercaCand.Click
        codric.Text = "0"
        anagrafe.BtnSeleziona.Visible = True
        ' The exam date text in dd/MM/yyyy form is appended directly after the marker, with no
        ' separator.
        anagrafe.BtnSeleziona.Tag = "esamiguida" & dEsame.MyDate.Text
        anagrafe.PanIscriz.Visible = False
        anagrafe.ShowDialog()
        ' The candidate is added only when a code was written, through the same path as the
        ' confirm button.
        If Val(codric.Text) <> 0 Then btnConf_Click(btnConf, EventArgs.Empty)
    End Sub

    ''' <summary>Adds the candidate chosen in the archive (codric) or given by his protocol (statino).</summary>
    Private Sub btnConf_Click(sender As Object, e As EventArgs) Handles btnConf.Click
        Dim prot As String = tprot.Text.Trim
        ' Val of a blank or non-numeric text is 0, so one of the two inputs has to be given.
        If Val(codric.Text) = 0 And prot = "" Then
            MsgBox("Indicare il protocollo del candidato oppure sceglierlo dall'archivio.")
            Exit Sub
        End If
        Dim rst As New DataTable
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                commgeca = New MySqlCommand("select iscritti.cod_ana, iscritti.cogn, iscritti.nom, iscritti.datan, interno.codautos, interno.patrich, " &
                    "statini.idstatino, statini.statino, statini.marchetta, statini.scadfrosa from iscritti " &
                    "left join interno on interno.iscritti_cod_ana = iscritti.cod_ana left join statini on statini.iscritti_cod_ana = iscritti.cod_ana " &
                    "where " & If(Val(codric.Text) <> 0, "iscritti.cod_ana = @cod", "statini.statino = @prot") & " order by statini.datains desc limit 1", conn)
                commgeca.Parameters.AddWithValue("@cod", CInt(Val(codric.Text)))
                commgeca.Parameters.AddWithValue("@prot", prot)
                Using reader = commgeca.ExecuteReader()
                    rst.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
            Exit Sub
        End Try
        If rst.Rows.Count = 0 Then
            MsgBox("Nessun candidato trovato in archivio con il protocollo indicato.")
            Exit Sub
        End If
        ' A candidate whose cod_ana is already in the grid is refused.
        For i As Integer = 0 To eleCandidati.RowCount - 1
            If eleCandidati("codcand", i).Value.ToString = rst.Rows(0)("cod_ana").ToString Then
                MsgBox("Il candidato è già presente nella seduta.")
                Exit Sub
            End If
        Next
        aggiungicandidato(rst.Rows(0))
        ' Setting domanda makes BtnEsci ask for confirmation before the change is discarded.
        domanda = True
        GroupCandidato.Visible = False
    End Sub

    ''' <summary>Removes the selected candidate; a saved one is deleted from esacand at the next save.</summary>
    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If eleCandidati.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = eleCandidati.CurrentRow.Index
        If MsgBox("Si conferma l'eliminazione del candidato " & eleCandidati("elecognome", i).Value & " " & eleCandidati("elenome", i).Value & " dalla seduta ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' Only a saved candidate, one with an esacand key, is queued in eleeliminati. An unsaved
        ' one just leaves the grid.
        If Not IsDBNullOrEmpty(If(eleCandidati("codinesacand", i).Value, "").ToString) Then eleeliminati.Items.Add(eleCandidati("codinesacand", i).Value.ToString)
        eleCandidati.Rows.RemoveAt(i)
        ' The remaining rows are renumbered from 1, so the list has no gaps.
        For j As Integer = 0 To eleCandidati.RowCount - 1
            eleCandidati("elenumero", j).Value = j + 1
        Next
        GroupElenco.Text = " Elenco Candidati (" & eleCandidati.RowCount & ")"
        domanda = True
    End Sub

    ''' <summary>Saves the session, its candidates and their outcomes; a licence issued goes to rilasci.</summary>
    Private Sub btnsalva_Click(sender As Object, e As EventArgs) Handles btnsalva.Click, Button9.Click
        ' Edits still open in the outcome or fee panel are first copied into the grid, so the save
        ' includes them.
        If groupEsito.Visible Then salvaesitorigo()
        If groupBollettino.Visible Then salvapagamento()
        If Not IsDate(dEsame.MyDate.Text) Then
            MsgBox("Indicare la data della seduta d'esame.")
            Exit Sub
        End If
        If Fascia.SelectedIndex <= 0 Then
            MsgBox("Indicare la fascia oraria della seduta.")
            Exit Sub
        End If
        messagArch = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' The session, the deletions, the candidates and the licences are written in one
                ' transaction, so any failure undoes all of them.
                OleDbTran = conn.BeginTransaction
                commgeca = New MySqlCommand With {.Connection = conn, .Transaction = OleDbTran}
                Try
                    ' A new session is always inserted with tipo 'G'. An update leaves tipo
                    ' unchanged.
                    commgeca.CommandText = If(idsed = 0, "insert into sedute (desame, fascia, sede, tipo, codautos) values (@d, @f, @s, 'G', @a)",
                                                         "update sedute set desame=@d, fascia=@f, sede=@s, codautos=@a where idseduta=@id")
                    ' @id is added on insert too; the insert statement does not use it.
                    commgeca.Parameters.AddWithValue("@id", idsed)
                    commgeca.Parameters.AddWithValue("@d", CDate(dEsame.MyDate.Text))
                    ' The first two characters of the time slot ("AM" or "PM") are saved, which
                    ' are the values the load maps back to the list.
                    commgeca.Parameters.AddWithValue("@f", Fascia.Text.Substring(0, 2))
                    commgeca.Parameters.AddWithValue("@s", sedeesame.Text.Trim)
                    commgeca.Parameters.AddWithValue("@a", codautos.Text)
                    commgeca.ExecuteNonQuery()
                    ' For a new session, the id is the auto-increment value of the sedute insert
                    ' just run.
                    Dim id As Integer = If(idsed = 0, CInt(commgeca.LastInsertedId), idsed)
                    ' Queued deletions run before the candidates are inserted or updated.
                    For Each x As Object In eleeliminati.Items
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = "delete from esacand where idesacand=@id"
                        commgeca.Parameters.AddWithValue("@id", CInt(x))
                        commgeca.ExecuteNonQuery()
                    Next
                    For i As Integer = 0 To eleCandidati.RowCount - 1
                        ' The command is reused for every row, so the previous row's parameters
                        ' are cleared first.
                        commgeca.Parameters.Clear()
                        ' A blank or missing esacand key gives 0, meaning a new candidate.
                        Dim idesa As Integer = CInt(Val(If(eleCandidati("codinesacand", i).Value, "").ToString))
                        commgeca.CommandText = If(idesa = 0, "insert into esacand (sedute_idseduta, iscritti_cod_ana, statini_idstatino, esito, modpagam, idrichiesta, estpag) values (@sed, @cod, @stat, @esito, @mp, @rich, @est)",
                                                             "update esacand set esito=@esito, modpagam=@mp, idrichiesta=@rich, estpag=@est where idesacand=@idesa")
                        ' Every parameter is added for both forms of the statement; each statement
                        ' uses only its own subset.
                        commgeca.Parameters.AddWithValue("@idesa", idesa)
                        commgeca.Parameters.AddWithValue("@sed", id)
                        commgeca.Parameters.AddWithValue("@cod", CInt(eleCandidati("codcand", i).Value))
                        ' A blank statino id is stored as NULL.
                        commgeca.Parameters.AddWithValue("@stat", If(IsDBNullOrEmpty(If(eleCandidati("eleidstatino", i).Value, "").ToString), CObj(DBNull.Value), eleCandidati("eleidstatino", i).Value))
                        Dim esito As String = If(eleCandidati("eleesito", i).Value, "").ToString
                        ' Only the first letter is stored. For example, "IDONEO" becomes "I",
                        ' which esitoesteso turns back into "IDONEO". No outcome is stored as
                        ' NULL.
                        commgeca.Parameters.AddWithValue("@esito", If(esito = "", CObj(DBNull.Value), esito.Substring(0, 1)))
                        commgeca.Parameters.AddWithValue("@mp", If(eleCandidati("elepagam", i).Value, "").ToString)
                        commgeca.Parameters.AddWithValue("@rich", If(eleCandidati("eleidrichiesta", i).Value, "").ToString)
                        commgeca.Parameters.AddWithValue("@est", If(eleCandidati("eleestpag", i).Value, "").ToString)
                        commgeca.ExecuteNonQuery()
                        ' The new key is written back to the row, so saving again updates that row
                        ' instead of inserting it a second time.
                        If idesa = 0 Then eleCandidati("codinesacand", i).Value = CInt(commgeca.LastInsertedId)
                        ' A licence is written only for a candidate marked IDONEO with a licence
                        ' number. Deleting the same person and number first means repeated saves
                        ' replace the record instead of adding another.
                        If esito = "IDONEO" AndAlso If(eleCandidati("elenpatente", i).Value, "").ToString.Trim <> "" Then
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = "delete from rilasci where iscritti_cod_ana=@cod and npatente=@np"
                            commgeca.Parameters.AddWithValue("@cod", CInt(eleCandidati("codcand", i).Value))
                            commgeca.Parameters.AddWithValue("@np", eleCandidati("elenpatente", i).Value.ToString.Trim)
                            commgeca.ExecuteNonQuery()
                            ' @cod and @np are kept from the delete; only the two dates are added.
                            ' An invalid date is stored as NULL.
                            commgeca.CommandText = "insert into rilasci (iscritti_cod_ana, npatente, datarilas, datascad) values (@cod, @np, @ril, @scad)"
                            commgeca.Parameters.AddWithValue("@ril", If(IsDate(eleCandidati("eleemisspat", i).Value), CObj(CDate(eleCandidati("eleemisspat", i).Value)), DBNull.Value))
                            commgeca.Parameters.AddWithValue("@scad", If(IsDate(eleCandidati("elescadpat", i).Value), CObj(CDate(eleCandidati("elescadpat", i).Value)), DBNull.Value))
                            commgeca.ExecuteNonQuery()
                        End If
                    Next
                    ' idsed, codidseduta and the delete queue change only after the commit. After
                    ' a failure, the next save retries with the same state.
                    OleDbTran.Commit()
                    idsed = id
                    codidseduta.Text = id.ToString
                    eleeliminati.Items.Clear()
                Catch ex As Exception
                    messagArch = "Errore durante il salvataggio della seduta :" & vbLf & ex.Message
                    ' A failed rollback is ignored, so the message about the save error is the one
                    ' shown.
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch ex As Exception
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' On success, the change flag and the outcome panel are cleared and the save is logged. On
        ' failure, only the message is shown.
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        Else
            domanda = False
            groupEsito.Visible = False
            SALVALOG(CoOper, "SALVATA PRENOTAZIONE SESSIONE GUIDA DEL " & dEsame.MyDate.Text, 0, "GE")
        End If
    End Sub

    ''' <summary>Deletes the whole session and its candidates.</summary>
    Private Sub btndeltutto_Click(sender As Object, e As EventArgs) Handles btndeltutto.Click
        ' An operator at level 1 cannot delete a whole session.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per eliminare l'intera sessione esami.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If MsgBox("Si conferma l'eliminazione dell'intera seduta con tutti i suoi candidati ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' A session that was never saved (idsed 0) is only closed.
        If idsed <> 0 Then
            Try
                Using conn As New MySqlConnection(strMySqlConn)
                    conn.Open()
                    ' Both deletes run in one command, candidates first, without a transaction.
                    ' Rows in rilasci are not touched.
                    commgeca = New MySqlCommand("delete from esacand where sedute_idseduta=@id; delete from sedute where idseduta=@id", conn)
                    commgeca.Parameters.AddWithValue("@id", idsed)
                    commgeca.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                MsgBox("Errore durante la cancellazione della seduta :" & vbLf & ex.Message)
                Exit Sub
            End Try
            SALVALOG(CoOper, "CANCELLATA PRENOTAZIONE SESSIONE GUIDA DEL " & dEsame.MyDate.Text, 0, "GE")
        End If
        MyBase.Dispose()
    End Sub

    Private Sub BtnEsci_Click(sender As Object, e As EventArgs) Handles BtnEsci.Click
        ' The question is asked only when there are unsaved changes; otherwise the window closes
        ' at once.
        If domanda AndAlso MsgBox("Si conferma di 'ANNULLARE' le modifiche apportate ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        MyBase.Dispose()
    End Sub

    ' Closed with the window's X it ends as its buttons end it, so the next opening starts from a new form.
    Private Sub preGuida_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    ' ---- outcomes and licences issued (groupEsito): one candidate at a time ----
    Private rigoEsito As Integer

    Private Sub btnInsEsiti_Click(sender As Object, e As EventArgs) Handles btnInsEsiti.Click
        If eleCandidati.RowCount = 0 Then Exit Sub
        ' The panel opens on the selected candidate, or on the first one if none is selected.
        rigoEsito = If(eleCandidati.CurrentRow Is Nothing, 0, eleCandidati.CurrentRow.Index)
        mostraesito()
        groupEsito.Visible = True
        groupEsito.BringToFront()
    End Sub

    Private Sub mostraesito()
        lCognoEsito.Text = eleCandidati("elecognome", rigoEsito).Value & " " & eleCandidati("elenome", rigoEsito).Value
        ' The stored outcome word is looked up in the list. A blank or unknown word gives -1,
        ' which is raised to item 0.
        selEsito.SelectedIndex = Math.Max(0, selEsito.Items.IndexOf(If(eleCandidati("eleesito", rigoEsito).Value, "").ToString))
        npatRil.Text = If(eleCandidati("elenpatente", rigoEsito).Value, "").ToString
        emissRil.MyDate.Text = If(eleCandidati("eleemisspat", rigoEsito).Value, "").ToString
        scadRil.MyDate.Text = If(eleCandidati("elescadpat", rigoEsito).Value, "").ToString
    End Sub

    Private Sub salvaesitorigo()
        ' Item 0 means no outcome and is stored as "".
        eleCandidati("eleesito", rigoEsito).Value = If(selEsito.SelectedIndex > 0, selEsito.Text, "")
        eleCandidati("elenpatente", rigoEsito).Value = npatRil.Text.Trim
        ' A date that is not valid is stored as "".
        eleCandidati("eleemisspat", rigoEsito).Value = If(IsDate(emissRil.MyDate.Text), emissRil.MyDate.Text, "")
        eleCandidati("elescadpat", rigoEsito).Value = If(IsDate(scadRil.MyDate.Text), scadRil.MyDate.Text, "")
        domanda = True
    End Sub

    Private Sub btnesitoavanti_Click(sender As Object, e As EventArgs) Handles btnesitoavanti.Click, btnesitoindietro.Click
        salvaesitorigo()
        ' The step is clamped to the list. For example, with 3 rows, going forward from row 2
        ' stays at 2, and going back from row 0 stays at 0.
        rigoEsito = Math.Min(eleCandidati.RowCount - 1, Math.Max(0, rigoEsito + If(sender Is btnesitoavanti, 1, -1)))
        mostraesito()
    End Sub

    ''' <summary>Only a passed candidate gets a licence number; issue date defaults to the exam day, expiry ten years on.</summary>
    Private Sub selEsito_SelectedIndexChanged(sender As Object, e As EventArgs) Handles selEsito.SelectedIndexChanged
        Dim idoneo As Boolean = (selEsito.Text = "IDONEO")
        npatRil.Enabled = idoneo
        emissRil.Enabled = idoneo
        scadRil.Enabled = idoneo
        ' The defaults are filled only when no issue date is set yet. For example, the expiry is
        ' the exam date plus ten years by AddYears, on the same day and month.
        If idoneo AndAlso Not IsDate(emissRil.MyDate.Text) AndAlso IsDate(dEsame.MyDate.Text) Then
            emissRil.MyDate.Text = dEsame.MyDate.Text
            scadRil.MyDate.Text = Format(CDate(dEsame.MyDate.Text).AddYears(10), "dd/MM/yyyy")
        End If
        If Not idoneo Then npatRil.Text = ""
    End Sub

    Private Sub npatRil_Enter(sender As Object, e As EventArgs) Handles npatRil.Enter, npatRil.GotFocus
        npatRil.BackColor = Color.Yellow
    End Sub

    Private Sub npatRil_LostFocus(sender As Object, e As EventArgs) Handles npatRil.LostFocus
        npatRil.BackColor = Color.White
        ' Leaving the number field copies the panel into the grid row at once.
        salvaesitorigo()
    End Sub

    Private Sub npatRil_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles npatRil.MaskInputRejected
        ' The tip appears just below the field and lasts 1500 ms.
        ToolTip1.Show("Carattere non valido per il numero di patente", npatRil, 0, npatRil.Height, 1500)
    End Sub

    Private Sub npatRil_MouseClick(sender As Object, e As MouseEventArgs) Handles npatRil.MouseClick
        npatRil.SelectAll()
    End Sub

    ' ---- printed request ----
    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click, btnAnteprima.Click
        If eleCandidati.RowCount = 0 Then
            MsgBox("Nessun candidato nella seduta.")
            Exit Sub
        End If
        ' Preview opens the dialog with the same document; printing first asks for the printer.
        If sender Is btnAnteprima Then
            anteprima.Document = documentodastampare
            anteprima.ShowDialog()
        ElseIf finestrastampa.ShowDialog() = DialogResult.OK Then
            ' StandardPrintController prints without the progress window.
            documentodastampare.PrintController = New Printing.StandardPrintController
            documentodastampare.Print()
        End If
    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Dim f As New Font("Times New Roman", 10), fb As New Font("Times New Roman", 12, FontStyle.Bold)
        ' The school's row in the menu grid is SelectedIndex - 1. The header is skipped when the
        ' first combo item is selected.
        Dim rigaScuola As Integer = codautos.SelectedIndex - 1
        If rigaScuola >= 0 Then
            e.Graphics.DrawString(frmmenu.dAutoscuole("denom", rigaScuola).Value.ToString, fb, Brushes.Black, 40, 30)
            e.Graphics.DrawString(frmmenu.dAutoscuole("citta", rigaScuola).Value.ToString, f, Brushes.Black, 40, 50)
        End If
        ' With CheckVerbale checked, the title changes and the outcome column is drawn.
        e.Graphics.DrawString(If(CheckVerbale.Checked, "VERBALE ESAME DI GUIDA", "RICHIESTA ESAME DI GUIDA") & " DEL " & dEsame.MyDate.Text & " " & Fascia.Text & " - " & sedeesame.Text, fb, Brushes.Black, 40, 90)
        Dim y As Integer = 130
        ' Each candidate is drawn 22 pixels below the previous one, starting at y 130, all on the
        ' one page.
        For i As Integer = 0 To eleCandidati.RowCount - 1
            e.Graphics.DrawString((i + 1).ToString & ".  " & eleCandidati("elecognome", i).Value & " " & eleCandidati("elenome", i).Value, f, Brushes.Black, 40, y)
            e.Graphics.DrawString(If(eleCandidati("elepat", i).Value, "").ToString, f, Brushes.Black, 330, y)
            e.Graphics.DrawString(If(eleCandidati("elestatino", i).Value, "").ToString, f, Brushes.Black, 400, y)
            If CheckVerbale.Checked Then e.Graphics.DrawString(If(eleCandidati("eleesito", i).Value, "").ToString, f, Brushes.Black, 560, y)
            y += 22
        Next
        e.HasMorePages = False
    End Sub

    ''' <summary>The certified lessons of the selected candidate (guiobb).</summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If eleCandidati.CurrentRow Is Nothing Then
            MsgBox("Selezionare un candidato dall'elenco.")
            Exit Sub
        End If
        ' codicecandidatoricerca holds the candidate's code while guiobb is open and is reset to 0
        ' after it closes.
        codicecandidatoricerca = CInt(eleCandidati("codcand", eleCandidati.CurrentRow.Index).Value)
        guiobb.ShowDialog()
        codicecandidatoricerca = 0
    End Sub

    ''' <summary>Outcomes and licences issued, fetched from the portal (action ESITIEPATENTI) with the school's credentials.</summary>
    Private Sub btnRecEsPat_Click(sender As Object, e As EventArgs) Handles btnRecEsPat.Click
        If eleCandidati.RowCount = 0 OrElse codautos.SelectedIndex < 1 Then Exit Sub
        Dim portale As New connessioneportalenew
        ' The credentials are read from the school's row in the menu grid, at SelectedIndex - 1.
        portale.userp.Text = frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString
        portale.passp.Text = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        portale.pinp.Text = frmmenu.dAutoscuole("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        ' The page name is appended directly to the URL from the settings.
        portale.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
        portale.azione.Text = "ESITIEPATENTI"
        portale.ShowDialog(Me)
    End Sub

    ' ---- exam fee (groupBollettino): payment mode, pagoPA request and IUV, one candidate at a time ----
    Private rigoBoll As Integer

    Private Sub btntributiItalia_Click(sender As Object, e As EventArgs) Handles btntributiItalia.Click
        If eleCandidati.RowCount = 0 Then Exit Sub
        ' The panel opens on the selected candidate, or on the first one if none is selected.
        rigoBoll = If(eleCandidati.CurrentRow Is Nothing, 0, eleCandidati.CurrentRow.Index)
        mostrapagamento()
        groupBollettino.Visible = True
        groupBollettino.BringToFront()
    End Sub

    Private Sub mostrapagamento()
        lcognome2.Text = eleCandidati("elecognome", rigoBoll).Value & " " & eleCandidati("elenome", rigoBoll).Value
        idRichPAES.Text = If(eleCandidati("eleidrichiesta", rigoBoll).Value, "").ToString
        pagopaes.Text = If(eleCandidati("eleestpag", rigoBoll).Value, "").ToString
        ' A blank or unknown payment mode selects item 0.
        modapagamento.SelectedIndex = Math.Max(0, modapagamento.Items.IndexOf(If(eleCandidati("elepagam", rigoBoll).Value, "").ToString))
        ' The handler is called directly so the panels match the mode even when the index does not
        ' change.
        modapagamento_SelectedIndexChanged(modapagamento, EventArgs.Empty)
    End Sub

    Private Sub salvapagamento()
        eleCandidati("elepagam", rigoBoll).Value = modapagamento.Text
        eleCandidati("eleidrichiesta", rigoBoll).Value = idRichPAES.Text.Trim
        eleCandidati("eleestpag", rigoBoll).Value = pagopaes.Text.Trim
        domanda = True
    End Sub

    Private Sub modapagamento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles modapagamento.SelectedIndexChanged
        ' Any mode other than PAGOPA shows PANNOPAGAM instead.
        panPagopa.Visible = (modapagamento.Text = "PAGOPA")
        PANNOPAGAM.Visible = Not panPagopa.Visible
    End Sub

    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click, btnIndietro.Click
        salvapagamento()
        ' Clamped the same way as the outcome panel: it cannot move before the first row or past
        ' the last.
        rigoBoll = Math.Max(0, Math.Min(eleCandidati.RowCount - 1, rigoBoll + If(sender Is btnAvanti, 1, -1)))
        mostrapagamento()
    End Sub

    Private Sub backBoll_Click(sender As Object, e As EventArgs) Handles backBoll.Click
        groupBollettino.Visible = False
    End Sub

    ''' <summary>
    ''' "GENERAZIONE E PAGAMENTO IUV": the payment window for the candidate, with the request
    ''' already linked to him (idRichPAES) read first; the request it creates comes back in idRichPAES.
    ''' </summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        If codautos.SelectedIndex < 1 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ' A request already linked to the candidate is read first and added to the dialog's list
        ' as "id- (tribute)".
        If idRichPAES.Text.Trim <> "" Then
            Await modpagoPA.recxpagare(idRichPAES.Text.Trim, "", codautos.SelectedIndex - 1, "S")
            satispay.cbEleTrib.Items.Add(idRichPAES.Text & "- (" & satispay.txtTrib.Text & ")")
        End If
        ' The candidate's code travels in the Tag of the dialog's school field, and that field is
        ' locked. txtAutoscuola receives the combo index itself, not SelectedIndex - 1.
        satispay.codautos.Tag = eleCandidati("codcand", rigoBoll).Value.ToString
        satispay.txtAutoscuola.Text = codautos.SelectedIndex.ToString
        satispay.codautos.Enabled = False
        satispay.ShowDialog(Me)
        ' Whatever the dialog left in idRichPAES is copied into the candidate's row and is saved
        ' at the next save.
        salvapagamento()
    End Sub

    ''' <summary>The detail of the candidate's pagoPA request.</summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If idRichPAES.Text.Trim = "" OrElse codautos.SelectedIndex < 1 Then Exit Sub
        modpagoPA.showdettIUV(idRichPAES.Text.Trim, codautos.SelectedIndex - 1)
    End Sub

    ''' <summary>Cancels the candidate's pagoPA request, when its state allows it (type "21" clears idRichPAES).</summary>
    Private Async Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If idRichPAES.Text.Trim = "" OrElse codautos.SelectedIndex < 1 Then Exit Sub
        ' Only Yes goes on; No and Cancel both stop.
        If MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo candidato ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        Await modpagoPA.eliminapagopaPRA(idRichPAES.Text.Trim, codautos.SelectedIndex - 1, Me, "21")
        ' The fields, possibly cleared by the cancellation, are copied into the row and reach
        ' esacand at the next save.
        salvapagamento()
    End Sub

End Class
