Imports MySql.Data.MySqlClient

''' <summary>
''' Planner: notices to the instructor or the candidate through the app's notification service
''' (gbNotifiche), and the lessons of an exam day (GroupGuideEsami, table canguiesa).
''' </summary>
Partial Class newguide

    ''' <summary>To the selected instructor: his device token is istruttori.idcell.</summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' The combo's index doubles as the row index in eleIstrut, because newguide_Load fills
        ' both from the same rows in the same order. A DBNull idcell also turns into an empty
        ' token, and apri_notifica then refuses it. The text is passed as "", so the instructor's
        ' notice starts blank.
        If cbIstruttori.SelectedIndex < 0 Then Exit Sub
        apri_notifica(If(eleIstrut("istridcell", cbIstruttori.SelectedIndex).Value, "").ToString, "")
    End Sub

    ''' <summary>To the candidate of the lesson: his token is the app user's idcell (quizmobile.utenti).</summary>
    Private Sub btnNotCand_Click(sender As Object, e As EventArgs) Handles btnNotCand.Click
        ' Val of an empty or non-numeric box is 0, so nothing happens until a candidate has been
        ' picked.
        If Val(txtidcandidato.Text) = 0 Then Exit Sub
        Dim token As String = ""
        Try
            ' This connects to the quizmobile database instead of strMySqlConn, using the same
            ' server and credentials.
            Using conn As New MySqlConnection("allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=quizmobile;old guids=True")
                conn.Open()
                ' The app user is matched both by the school code shown in frmmenu.codseri and by
                ' the candidate code. ExecuteScalar returns Nothing when no row matches, and the
                ' If turns that into "".
                Dim cmd As New MySqlCommand("select idcell from utenti where db = @db and cod_ana = @cod", conn)
                cmd.Parameters.AddWithValue("@db", frmmenu.codseri.Text.Trim)
                cmd.Parameters.AddWithValue("@cod", txtidcandidato.Text)
                token = If(cmd.ExecuteScalar(), "").ToString
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
            Exit Sub
        End Try
        ' A default text is built only when the box is empty. Text already prepared by
        ' btnAccetta_Click, for a confirmed or refused lesson, is kept and sent as it is.
        If txtnotifica.Text = "" Then txtnotifica.Text = "Guida del " & txtdayguida.Text & " alle ore " & txtOraI.Text & " con l'istruttore " & cbIstruttori.Text & "."
        apri_notifica(token, txtnotifica.Text)
    End Sub

    ''' <summary>
    ''' This is the single gate into the notice panel for both recipients. It stores the trimmed
    ''' token in gettone, which btnSendNot_Click later reads, and the panel never opens for a blank
    ''' token.
    ''' </summary>
    Private Sub apri_notifica(token As String, testo As String)
        If token.Trim = "" Then
            MsgBox("Il destinatario non risulta registrato nell'app: impossibile inviare la notifica.")
            Exit Sub
        End If
        gettone.Text = token.Trim
        ' This overwrites whatever text was there, so the instructor path, which passes "", clears
        ' the box.
        txtnotifica.Text = testo
        gbNotifiche.Visible = True
        gbNotifiche.BringToFront()
    End Sub

    Private Sub btnSendNot_Click(sender As Object, e As EventArgs) Handles btnSendNot.Click
        If txtnotifica.Text.Trim = "" Then
            MsgBox("Digitare il testo della notifica.")
            Exit Sub
        End If
        Try
            ' The settings URL is joined directly to notifica.php, so it must already end with the
            ' path separator. Title, text and token are each escaped so that spaces, & or accented
            ' letters cannot break the query string.
            Dim req = System.Net.WebRequest.Create(My.Settings.urlnotifiche & "notifica.php?titolo=" & Uri.EscapeDataString("Messaggio dalla tua autoscuola") &
                                                   "&messaggio=" & Uri.EscapeDataString(txtnotifica.Text.Trim) & "&regapp=" & Uri.EscapeDataString(gettone.Text))
            Using r = req.GetResponse(), sr As New IO.StreamReader(r.GetResponseStream())
                ' Success is judged only by the reply body containing "notifica inviata". Any
                ' other reply becomes an exception, so it takes the same error path as a network
                ' failure.
                If InStr(sr.ReadToEnd, "notifica inviata") = 0 Then Throw New Exception("il servizio non ha confermato l'invio")
            End Using
        Catch ex As Exception
            ' On failure the panel stays open with its text, so the send can be retried.
            msgeca.avviso.Text = "Errore durante l'invio della notifica :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Exit Sub
        End Try
        MsgBox("Notifica inviata.")
        ' The panel is hidden only after a confirmed send.
        gbNotifiche.Visible = False
    End Sub

    Private Sub btnBackNot_Click(sender As Object, e As EventArgs) Handles btnBackNot.Click
        gbNotifiche.Visible = False
    End Sub

    ' ---- lessons of an exam day (type ESAME): candidates, amount paid, operator ----

    Private Sub cbModGui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbModGui.SelectedIndexChanged
        ' dg_CellDoubleClick sets cbModGui before it makes gbGuida visible. Opening the lesson
        ' panel therefore loads exam lessons only if the panel was already showing.
        If cbModGui.Text = "ESAME" AndAlso gbGuida.Visible AndAlso IsDate(txtdayguida.Text) Then caricaguideesame()
    End Sub

    ''' <summary>
    ''' The left joins keep exam rows whose candidate or operator is missing; those rows simply have
    ''' null names. Rows are sorted by the joined candidate name.
    ''' </summary>
    Private Sub caricaguideesame()
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand("select canguiesa.*, concat(iscritti.cogn, ' ', iscritti.nom) as nominativo, operatori.nominativo as nome from canguiesa " &
                    "left join iscritti on iscritti.cod_ana = canguiesa.iscritti_cod_ana left join operatori on operatori.idoperatori = canguiesa.operatore_idoperatore " &
                    "where canguiesa.dataesame = @d order by nominativo", conn)
                ' The date text has the dd/MM/yyyy form written by dg_CellDoubleClick. CDate reads
                ' it with the current culture.
                cmd.Parameters.AddWithValue("@d", CDate(txtdayguida.Text))
                Dim dt As New DataTable
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                ' Only the grid's predefined columns are shown; no columns are generated for the
                ' other fields of the result.
                eleGuideEsame.AutoGenerateColumns = False
                eleGuideEsame.DataSource = dt
                ' The progressive number is written after binding and recomputed at every reload,
                ' so three rows get 1, 2 and 3 even after a deletion.
                For i As Integer = 0 To eleGuideEsame.RowCount - 1
                    eleGuideEsame("esNord", i).Value = i + 1
                Next
            End Using
        Catch ex As Exception
            ' On failure the exam panel is not opened.
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
            Exit Sub
        End Try
        GroupGuideEsami.Text = "GUIDE D'ESAME DEL " & txtdayguida.Text
        GroupGuideEsami.Visible = True
        GroupGuideEsami.BringToFront()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        GroupGuideEsami.Visible = False
    End Sub

    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click, btmedit.Click
        ' The add and edit buttons share this handler. Edit needs a current row, and add clears
        ' the fields. An empty txtngrid later makes esConbtn_Click insert instead of update.
        Dim modifica As Boolean = (sender Is btmedit)
        If modifica AndAlso eleGuideEsame.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = If(modifica, eleGuideEsame.CurrentRow.Index, -1)
        txtngrid.Text = If(modifica, eleGuideEsame("esguiesa", r).Value.ToString, "")
        txtesacand.Text = If(modifica, eleGuideEsame("escodana", r).Value.ToString, "")
        EsCogno.Text = If(modifica, eleGuideEsame("esNominativo", r).Value.ToString, "")
        ' The amount is shown with two decimals using the culture's separator; for example 25
        ' becomes 25,00 with a comma separator.
        txtsoldies.Text = If(modifica, Format(eleGuideEsame("essoldi", r).Value, "0.00"), "")
        fotoes.Image = Nothing
        esModifica.Visible = modifica
        GroupCandEsame.Visible = True
        GroupCandEsame.BringToFront()
    End Sub

    Private Sub esBackbtn_Click(sender As Object, e As EventArgs) Handles esBackbtn.Click
        GroupCandEsame.Visible = False
    End Sub

    Private Sub esConbtn_Click(sender As Object, e As EventArgs) Handles esConbtn.Click
        If Val(txtesacand.Text) = 0 Then
            MsgBox("Selezionare il candidato dall'archivio.")
            Exit Sub
        End If
        ' A blank amount is accepted and saved as 0 by eseguiesame.
        If txtsoldies.Text.Trim <> "" AndAlso Not IsNumeric(txtsoldies.Text) Then
            MsgBox("Importo non valido.")
            Exit Sub
        End If
        ' The update keeps the row's original exam date; only the insert uses the current day.
        eseguiesame(If(txtngrid.Text = "", "insert into canguiesa (iscritti_cod_ana, soldi, operatore_idoperatore, dataesame) values (@cod, @soldi, @oper, @d)",
                                           "update canguiesa set iscritti_cod_ana=@cod, soldi=@soldi, operatore_idoperatore=@oper where idcanguiesa=@id"))
        GroupCandEsame.Visible = False
    End Sub

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If eleGuideEsame.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Si conferma l'eliminazione del candidato dalle guide d'esame ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The row's id is copied into txtngrid because eseguiesame reads @id only from that box.
        txtngrid.Text = eleGuideEsame("esguiesa", eleGuideEsame.CurrentRow.Index).Value.ToString
        eseguiesame("delete from canguiesa where idcanguiesa=@id")
    End Sub

    Private Sub eseguiesame(sql As String)
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@id", CInt(Val(txtngrid.Text)))
                cmd.Parameters.AddWithValue("@cod", CInt(Val(txtesacand.Text)))
                cmd.Parameters.AddWithValue("@soldi", If(IsNumeric(txtsoldies.Text), CDec(txtsoldies.Text), 0D))
                cmd.Parameters.AddWithValue("@oper", CoOper)
                cmd.Parameters.AddWithValue("@d", CDate(txtdayguida.Text))
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox("Errore Connessione Archivi :" & vbLf & ex.Message)
            Exit Sub
        End Try
        ' The reload after a successful statement also renumbers the rows.
        caricaguideesame()
    End Sub

    ''' <summary>
    ''' The candidate's WhatsApp notice of the lesson: the number of the lesson's or the picked candidate
    ''' in the button's Tag, checked and prefixed as the archive's own WhatsApp button does.
    ''' </summary>
    Private Sub btnWA_Click(sender As Object, e As EventArgs) Handles btnWA.Click
        ' btnWA.Tag holds the slot's phone, copied from the row Tag in dg_CellDoubleClick; a
        ' missing Tag becomes "". The text matches the default notice of btnNotCand_Click.
        apriwhatsapp(If(btnWA.Tag, "").ToString, "Guida del " & txtdayguida.Text & " alle ore " & txtOraI.Text & " con l'istruttore " & cbIstruttori.Text & ".")
    End Sub

End Class
