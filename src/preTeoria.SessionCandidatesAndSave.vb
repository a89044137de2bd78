Imports MySql.Data.MySqlClient

Partial Public Class preTeoria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expiry of the foglio rosa issued on the given exam date: it lasts twelve months.
    ''' </summary>
    Private Function calcscadFR(ByVal dataFR As Date) As Date
        ' DateAdd adds calendar months, so the expiry falls on the same day a year later. When
        ' that day does not exist, it moves back to the month's last day: the 29th of February
        ' gives the 28th of February of the next year.
        Return DateAdd(DateInterval.Month, 12, dataFR)
    End Function

    ''' <summary>
    ''' Writes the weekday of the exam date beside it; an empty or wrong date clears it.
    ''' </summary>
    Private Sub dEsame_LostFocus(sender As Object, e As EventArgs) Handles dEsame.Validated
        ' The IsDate check keeps CDate from throwing on a partial or empty entry. The "dddd"
        ' weekday name follows the current culture's language.
        If IsDate(dEsame.MyDate.Text) Then
            lDay.Text = "(" & UCase(CDate(dEsame.MyDate.Text).ToString("dddd")) & ")"
        Else
            lDay.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' "File Teorie MCTC CT": the export runs in Timer1_Tick, started here.
    ''' </summary>
    Private Sub BtnSiracusa_Click(sender As Object, e As EventArgs) Handles BtnSiracusa.Click
        ' The click handler returns at once and the export runs on the next Timer1 tick. Each path
        ' of Timer1_Tick resets this cursor and stops the timer, so one click gives one export.
        Cursor = Cursors.WaitCursor
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The archive picker (CercaCand) writes the licence number of the chosen candidate in tprot:
    ''' the candidate is looked up by it and added with his latest statino (T) or CQC request (C).
    ''' </summary>
    Private Sub tprot_TextChanged(sender As Object, e As EventArgs) Handles tprot.TextChanged
        ' A blank tprot does no lookup, so clearing the box adds nothing.
        If tprot.Text.Trim = "" Then Exit Sub
        Dim rst As New DataTable
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim sql As String = "select iscritti.cod_ana, iscritti.cogn, iscritti.nom, interno.codautos, interno.patrich, "
                ' lTipo "C" reads CQC requests and any other value reads statini. Both queries
                ' alias the same four columns (idstatino, statino, marchetta, tipocqc) and fill
                ' the missing one with '', so the row fill below reads the same names either way.
                If lTipo.Text = "C" Then
                    sql &= "patentiCQC.idpatentiCQC as idstatino, patentiCQC.protocollo as statino, patentiCQC.tipocqc, '' as marchetta from patentiposs " &
                           "inner join iscritti on iscritti.cod_ana = patentiposs.iscritti_cod_ana left join interno on interno.iscritti_cod_ana = iscritti.cod_ana " &
                           "left join patentiCQC on patentiCQC.iscritti_cod_ana = iscritti.cod_ana where patentiposs.npatposs = @np order by patentiCQC.datains desc limit 1"
                Else
                    ' The left join still returns the candidate when he has no statino, with a
                    ' null idstatino. Its ToString gives "", which btnSalva_Click later stores as
                    ' NULL. "order by datains desc limit 1" keeps only the newest statino.
                    sql &= "statini.idstatino, statini.statino, statini.marchetta, '' as tipocqc from patentiposs " &
                           "inner join iscritti on iscritti.cod_ana = patentiposs.iscritti_cod_ana left join interno on interno.iscritti_cod_ana = iscritti.cod_ana " &
                           "left join statini on statini.iscritti_cod_ana = iscritti.cod_ana where patentiposs.npatposs = @np order by statini.datains desc limit 1"
                End If
                ' commgeca is a shared command field. btnSalva_Click replaces it with its own
                ' command, so nothing carries over between the two.
                commgeca = New MySqlCommand(sql, conn)
                commgeca.Parameters.AddWithValue("@np", tprot.Text.Trim)
                Using reader = commgeca.ExecuteReader()
                    rst.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            ' On a connection or query error no row is added.
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
            Exit Sub
        End Try
        If rst.Rows.Count = 0 Then
            MsgBox("Nessun candidato trovato in archivio con la patente " & tprot.Text)
            Exit Sub
        End If
        Dim r As DataRow = rst.Rows(0)
        ' A candidate is a duplicate when his archive code (cod_ana) matches a row's codcand,
        ' compared as text.
        For i As Integer = 0 To eleCandidati.RowCount - 1
            If eleCandidati("codcand", i).Value.ToString = r("cod_ana").ToString Then
                MsgBox("Il candidato è già presente nella seduta.")
                Exit Sub
            End If
        Next
        ' Rows.Add returns the new row's index, and eleNum shows it 1-based: the third row has n =
        ' 2 and eleNum 3.
        Dim n As Integer = eleCandidati.Rows.Add()
        eleCandidati("codcand", n).Value = r("cod_ana")
        eleCandidati("eleNum", n).Value = n + 1
        eleCandidati("elecognome", n).Value = r("cogn").ToString
        eleCandidati("elenome", n).Value = r("nom").ToString
        eleCandidati("elecodaut", n).Value = r("codautos").ToString
        eleCandidati("elepat", n).Value = r("patrich").ToString
        eleCandidati("eleidstatino", n).Value = r("idstatino").ToString
        eleCandidati("elestatino", n).Value = r("statino").ToString
        ' marchetta fills elecodcand, the column the Excel export writes in column A. For a CQC
        ' lookup it is the empty string.
        eleCandidati("elecodcand", n).Value = r("marchetta").ToString
        eleCandidati("eleCQC", n).Value = r("tipocqc").ToString
        ' Room 1, shift 1 and the "*SELEZIONA*" placeholder are the defaults. btnSalva_Click saves
        ' any outcome starting with "*" as NULL.
        eleCandidati("eleaula", n).Value = 1
        eleCandidati("eleturno", n).Value = 1
        eleCandidati("eleesito", n).Value = "*SELEZIONA*"
        GroupBox2.Text = " Elenco Candidati (" & eleCandidati.RowCount & ")"
        codric.Text = r("cod_ana").ToString
        ' Domanda is set True here and by the portal outcomes, and only a successful
        ' btnSalva_Click sets it back to False.
        Domanda = True
    End Sub

    ''' <summary>
    ''' Saves the session (sedute, tipo lTipo) and its candidates with outcome, room, shift,
    ''' language and audio. A theory pass dates the candidate's foglio rosa (statini).
    ''' </summary>
    Private Sub btnSalva_Click(sender As Object, e As EventArgs) Handles btnSalva.Click
        ' The date is checked before connecting, because the session and the statini updates both
        ' use CDate on it.
        If Not IsDate(dEsame.MyDate.Text) Then
            MsgBox("Indicare la data della seduta d'esame.")
            Exit Sub
        End If
        ' EndEdit commits the cell still being edited, so its value is read in the loop below.
        eleCandidati.EndEdit()
        ' An empty messagArch at the end means success. Either Catch fills it, and that choice
        ' decides between the error dialog and the log entry.
        messagArch = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' The session, every candidate row and the statini dates commit together, or the
                ' rollback undoes them all.
                OleDbTran = conn.BeginTransaction
                commgeca = New MySqlCommand With {.Connection = conn, .Transaction = OleDbTran}
                Try
                    ' idsed 0 means a new session. An existing one is updated without changing its
                    ' tipo.
                    commgeca.CommandText = If(idsed = 0, "insert into sedute (desame, fascia, sede, tipo, codautos) values (@d, @f, @s, @t, @a)",
                                                         "update sedute set desame=@d, fascia=@f, sede=@s, codautos=@a where idseduta=@id")
                    ' Every parameter is added for either statement, and each statement refers
                    ' only to the names it contains.
                    commgeca.Parameters.AddWithValue("@id", idsed)
                    commgeca.Parameters.AddWithValue("@d", CDate(dEsame.MyDate.Text))
                    ' Index 1 gives "PM"; any other index, -1 with nothing selected included,
                    ' gives "AM".
                    commgeca.Parameters.AddWithValue("@f", If(Fascia.SelectedIndex = 1, "PM", "AM"))
                    commgeca.Parameters.AddWithValue("@s", sedeesame.Text.Trim)
                    commgeca.Parameters.AddWithValue("@t", lTipo.Text)
                    commgeca.Parameters.AddWithValue("@a", codautos.Text)
                    commgeca.ExecuteNonQuery()
                    ' The session id is the new row's LastInsertedId on insert, or the known idsed
                    ' on update.
                    Dim id As Integer = If(idsed = 0, CInt(commgeca.LastInsertedId), idsed)
                    For i As Integer = 0 To eleCandidati.RowCount - 1
                        Dim esito As String = If(eleCandidati("eleesito", i).Value, "").ToString
                        ' An empty outcome or the "*" placeholder saves as NULL. Any other outcome
                        ' keeps only its first letter, so an outcome text starting with "I" is
                        ' stored as "I".
                        esito = If(esito = "" OrElse esito.StartsWith("*"), "", esito.Substring(0, 1))
                        ' An empty codinesacand gives Val 0, which marks a row never saved and
                        ' leads to an insert.
                        Dim idesa As Integer = CInt(Val(If(eleCandidati("codinesacand", i).Value, "").ToString))
                        ' The command is reused for every row, so the previous row's parameters
                        ' are cleared first.
                        commgeca.Parameters.Clear()
                        commgeca.CommandText = If(idesa = 0, "insert into esacand (sedute_idseduta, iscritti_cod_ana, statini_idstatino, esito, aula, turno, lingua, audio) values (@sed, @cod, @stat, @esito, @aula, @turno, @lingua, @audio)",
                                                             "update esacand set esito=@esito, aula=@aula, turno=@turno, lingua=@lingua, audio=@audio where idesacand=@idesa")
                        commgeca.Parameters.AddWithValue("@idesa", idesa)
                        commgeca.Parameters.AddWithValue("@sed", id)
                        commgeca.Parameters.AddWithValue("@cod", CInt(eleCandidati("codcand", i).Value))
                        ' CObj gives both branches of If the type Object. A statino of 0 or empty
                        ' is stored as NULL.
                        commgeca.Parameters.AddWithValue("@stat", If(Val(If(eleCandidati("eleidstatino", i).Value, "").ToString) = 0, CObj(DBNull.Value), CInt(eleCandidati("eleidstatino", i).Value)))
                        commgeca.Parameters.AddWithValue("@esito", If(esito = "", CObj(DBNull.Value), esito))
                        ' A missing room or shift counts as 1, while non-numeric text gives Val 0.
                        commgeca.Parameters.AddWithValue("@aula", CInt(Val(If(eleCandidati("eleaula", i).Value, 1).ToString)))
                        commgeca.Parameters.AddWithValue("@turno", CInt(Val(If(eleCandidati("eleturno", i).Value, 1).ToString)))
                        commgeca.Parameters.AddWithValue("@lingua", If(eleCandidati("elelingua", i).Value, "").ToString)
                        commgeca.Parameters.AddWithValue("@audio", If(eleCandidati("eleaudio", i).Value, "").ToString)
                        commgeca.ExecuteNonQuery()
                        ' The new esacand id is written back to the row, so the next save of the
                        ' same row updates it.
                        If idesa = 0 Then eleCandidati("codinesacand", i).Value = CInt(commgeca.LastInsertedId)
                        ' Only a theory session ("T"), outcome "I" and a known statino dates the
                        ' foglio rosa: datafrosa becomes the exam date and scadfrosa that date
                        ' plus twelve months.
                        If esito = "I" And lTipo.Text = "T" And Val(If(eleCandidati("eleidstatino", i).Value, "").ToString) > 0 Then
                            commgeca.Parameters.Clear()
                            commgeca.CommandText = "update statini set datafrosa=@df, scadfrosa=@sf where idstatino=@ids"
                            commgeca.Parameters.AddWithValue("@df", CDate(dEsame.MyDate.Text))
                            commgeca.Parameters.AddWithValue("@sf", calcscadFR(CDate(dEsame.MyDate.Text)))
                            commgeca.Parameters.AddWithValue("@ids", CInt(eleCandidati("eleidstatino", i).Value))
                            commgeca.ExecuteNonQuery()
                        End If
                    Next
                    ' idsed and codidseduta change only after the commit. After a failure the next
                    ' save still inserts the session.
                    OleDbTran.Commit()
                    idsed = id
                    codidseduta.Text = id.ToString
                Catch ex As Exception
                    messagArch = "Errore durante il salvataggio della seduta :" & vbLf & ex.Message
                    Try
                        ' A failed rollback is ignored; the message already set is the one shown.
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch ex As Exception
            ' This catches a failure to open the connection or to start the transaction.
            messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messagArch <> "" Then
            msgeca.avviso.Text = messagArch
            msgeca.ShowDialog()
        Else
            Domanda = False
            SALVALOG(CoOper, "SALVATA PRENOTAZIONE SESSIONE TEORIA DEL " & dEsame.MyDate.Text, 0, "GE")
        End If
    End Sub

    ''' <summary>The PDF icon of a row with a quiz sheet opens it (schedaquiz).</summary>
    Private Sub eleCandidati_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleCandidati.CellContentClick
        ' Header clicks (RowIndex -1) and clicks in other columns are ignored.
        If e.RowIndex < 0 OrElse eleCandidati.Columns(e.ColumnIndex).Name <> "elescheda" Then Exit Sub
        ' An empty or 0 elelinkscheda means the row has no quiz sheet.
        If Val(If(eleCandidati("elelinkscheda", e.RowIndex).Value, "").ToString) = 0 Then
            MsgBox("Nessuna scheda d'esame disponibile per il candidato.")
            Exit Sub
        End If
        Dim f As New schedaquiz
        f.idscheda = CInt(eleCandidati("elelinkscheda", e.RowIndex).Value)
        f.labnominativo.Text = eleCandidati("elecognome", e.RowIndex).Value & " " & eleCandidati("elenome", e.RowIndex).Value
        f.ShowDialog()
    End Sub

    ''' <summary>The outcome combo briefly holds the one-letter code: no error dialog for it.</summary>
    Private Sub eleCandidati_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles eleCandidati.DataError
        e.ThrowException = False
    End Sub

    ''' <summary>"FOGLI ROSA": the fogli rosa (statini) of the candidate of the current row, as the archive's button shows them.</summary>
    Private Sub btnFR_Click(sender As Object, e As EventArgs) Handles btnFR.Click
        If eleCandidati.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = eleCandidati.CurrentRow.Index
        frmstatini.lcognome.Text = If(eleCandidati("elecognome", i).Value, "").ToString
        frmstatini.lnome.Text = If(eleCandidati("elenome", i).Value, "").ToString
        frmstatini.lcodaut.Text = If(eleCandidati("elecodaut", i).Value, "").ToString
        frmstatini.lpatente.Text = If(eleCandidati("elepat", i).Value, "").ToString
        ' codicecandidatoricerca holds the candidate's code only while frmstatini is open and is
        ' reset to 0 after it closes.
        codicecandidatoricerca = CInt(eleCandidati("codcand", i).Value)
        frmstatini.ShowDialog()
        codicecandidatoricerca = 0
    End Sub

    ''' <summary>
    ''' "ESITI DAL PORTALE": the portal (action ESITI) writes each candidate's outcome in eleesitoori;
    ''' an outcome the list knows becomes the row's outcome, to be saved.
    ''' </summary>
    Private Sub btnEsitiAutomatici_Click(sender As Object, e As EventArgs) Handles btnEsitiAutomatici.Click
        ' The school's SelectedIndex picks a row of frmmenu.dAutoscuole, so that grid's rows must
        ' follow the order of the codautos list.
        If eleCandidati.RowCount = 0 OrElse codautos.SelectedIndex < 0 Then Exit Sub
        Dim portale As New connessioneportalenew
        portale.userp.Text = frmmenu.dAutoscuole("usport", codautos.SelectedIndex).Value.ToString
        portale.passp.Text = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex).Value.ToString
        portale.pinp.Text = frmmenu.dAutoscuole("pinportdec", codautos.SelectedIndex).Value.ToString
        portale.linkdestinazione.Text = My.Settings.urlministero & "prenotazione"
        portale.azione.Text = "ESITI"
        ' ShowDialog blocks until the portal form closes, so the loop below reads the eleesitoori
        ' values it left.
        portale.ShowDialog(Me)
        For i As Integer = 0 To eleCandidati.RowCount - 1
            Dim esito As String = If(eleCandidati("eleesitoori", i).Value, "").ToString.ToUpper
            ' Only an outcome that matches a combo item exactly after uppercasing, and is not the
            ' "*" placeholder, replaces the row's outcome. Rows with other values are left
            ' unchanged.
            If eleesito.Items.Contains(esito) AndAlso Not esito.StartsWith("*") Then
                eleCandidati("eleesito", i).Value = esito
                Domanda = True
            End If
        Next
    End Sub

    ' Closed with the window's X it ends as its buttons end it, so the next opening starts from a new form.
    Private Sub preTeoria_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on FormClosed releases the form, so the next opening builds a new one.
        Dispose()
    End Sub

End Class
