' Moves members between the current archive (rows in the iscritnew table) and the historic
' archive, and handles the filter controls, a phone search, a WhatsApp launch and a read-only
' notes viewer for the eleIscritti grid. Archiving deletes a member's iscritnew row and restoring
' upserts it, with all selected rows handled in one MySQL transaction. Filter handlers either
' reload the grid with CaricaDatiGriglia or re-filter through cogno_TextChanged, then call
' eleIscritti_SelectionChanged so that state depending on the selection follows the new rows. The
' FATTO flag gates several combo handlers: while it is False they return at once, and every reload
' path here clears it first.
Imports MySql.Data.MySqlClient
Imports iTextSharp.text.pdf
Imports System.Data.Common

Partial Public Class anagrafe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guard flag: tipArch, cmbTipi, cmbpat and cbAutosc changes are ignored while False; cleared
    ''' before each CaricaDatiGriglia call in this file.
    ''' </summary>
    Private FATTO As Boolean
    ''' <summary>
    ''' Shared command object, created anew by each database operation here and disposed when it
    ''' ends.
    ''' </summary>
    Private commgeca As MySqlCommand
    ''' <summary>
    ''' Transaction that wraps the archive/restore batch so it is committed or rolled back as a
    ''' whole.
    ''' </summary>
    Private OleDbTran As MySqlTransaction
    Private web As WebBrowser

    Friend WithEvents tipArch As System.Windows.Forms.ComboBox
    Friend WithEvents mesiScad As System.Windows.Forms.ComboBox
    Friend WithEvents picCheckCaptcha As System.Windows.Forms.PictureBox
    Friend WithEvents picunCheckCaptcha As System.Windows.Forms.PictureBox
    Friend WithEvents CheckCaptcha As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTipi As System.Windows.Forms.ComboBox


    Private Sub brnArchiviaRipristina_Click(sender As Object, e As EventArgs) Handles brnArchiviaRipristina.Click

        ' With no visible rows there is nothing to archive or restore.
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
            Exit Sub
        End If

        Dim sApp As String = ""
        Dim msgBoxs As String
        Dim msgIcons As MessageBoxIcon
        Dim msgButtons As MessageBoxButtons


        ' Users with livcooper equal to 1 are refused before any confirmation or database work.
        If livcooper = 1 Then
            msgBoxs = "Non si dispone dell'autorizzazione per effettuare cancellazioni."
            sApp = "Ge.C.A. Future - Sicurezza Account"
            msgIcons = MessageBoxIcon.Exclamation
            msgButtons = MessageBoxButtons.OK
            MessageBox.Show(msgBoxs, sApp, msgButtons, msgIcons)
            Exit Sub
        End If

        ' With one row selected, the direction is taken from the row itself: a null idiscritnew
        ' means the member is only in the historic archive and will be restored, otherwise it will
        ' be archived.
        If eleIscritti.SelectedRows.Count = 1 Then
            If IsDBNull(eleIscritti.Item("idiscritnew", eleIscritti.CurrentRow.Index).Value) Then
                msgBoxs = "Si conferma di voler 'RIPRISTINARE' " &
                           "l'iscritto " & vbLf &
                           eleIscritti.Item("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString & " " &
                           eleIscritti.Item("eleNome", eleIscritti.CurrentRow.Index).Value.ToString & vbLf &
                           " nell'archivio corrente ?"
                sApp = "Ge.C.A. Future - Conferma Ripristino Iscrizione "
                msgIcons = MessageBoxIcon.Exclamation
                msgButtons = MessageBoxButtons.YesNoCancel

                If MessageBox.Show(msgBoxs, sApp, msgButtons, msgIcons) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            If Not IsDBNull(eleIscritti.Item("idiscritnew", eleIscritti.CurrentRow.Index).Value) Then
                msgBoxs = "Si conferma di voler 'ARCHIVIARE' " &
                           "l'iscritto " & vbLf &
                           eleIscritti.Item("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString & " " &
                           eleIscritti.Item("eleNome", eleIscritti.CurrentRow.Index).Value.ToString & vbLf &
                           " nell'archivio storico ?"
                sApp = "Ge.C.A. Future - Conferma Archiviazione Iscrizione "
                msgIcons = MessageBoxIcon.Exclamation
                msgButtons = MessageBoxButtons.YesNoCancel
                If MessageBox.Show(msgBoxs, sApp, msgButtons, msgIcons) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If

        End If

        ''There are multiple rows selected.
        If eleIscritti.SelectedRows.Count > 1 Then
            ' With several rows, the confirmation text depends on the archive shown in tipArch,
            ' but the loop below still decides per row from idiscritnew.
            If tipArch.SelectedItem = "STORICO" Then

                msgBoxs = "Si conferma di voler 'RIPRISTINARE' " &
                           "gli iscritti selezionati nell'archivio corrente ?"
                sApp = "Ge.C.A. Future - Conferma Ripristino Iscrizioni "
                msgIcons = MessageBoxIcon.Exclamation
                msgButtons = MessageBoxButtons.YesNoCancel
                If MessageBox.Show(msgBoxs, sApp, msgButtons, msgIcons) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            If tipArch.SelectedItem = "ATTUALE" Then
                msgBoxs = "Si conferma di voler 'ARCHIVIARE' " &
                           "gli iscritti selezionati nell'archivio storico ?"
                sApp = "Ge.C.A. Future - Conferma Archiviazione Iscrizione "
                msgIcons = MessageBoxIcon.Exclamation
                msgButtons = MessageBoxButtons.YesNoCancel
                If MessageBox.Show(msgBoxs, sApp, msgButtons, msgIcons) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
        End If

        commgeca = New MySqlCommand
        Dim sql As String = ""
        Dim msgerroreaggiorna As String = ""

        Try
            ' Opening failures land in the outer Catch, while SQL failures inside the loop land in
            ' the inner one, so the two errors get different messages.
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                commgeca.Connection = conn
                commgeca = conn.CreateCommand()
                OleDbTran = conn.BeginTransaction()
                commgeca.Transaction = OleDbTran
                Try
                    ' Every selected row runs in the same transaction, so one failure undoes the
                    ' moves already made for earlier rows.
                    For i As Integer = 0 To eleIscritti.SelectedRows.Count - 1
                        If IsDBNull(eleIscritti.SelectedRows(i).Cells.Item("idiscritnew").Value) Then
                            ''ripristinare iscrizione nell'archivio corrente

                            sql = ("INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (?,?,?,?) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)")
                            commgeca.CommandText = sql
                            ' The command is reused across loop iterations, so parameters are
                            ' cleared before they are added again for each row.
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datan", MySqlDbType.Date)

                            commgeca.Parameters("@iscritti_cod_ana").Value = eleIscritti.SelectedRows(i).Cells.Item("codcand").Value.ToString
                            commgeca.Parameters("@cogn").Value = eleIscritti.SelectedRows(i).Cells.Item("eleCognome").Value.ToString
                            commgeca.Parameters("@nom").Value = eleIscritti.SelectedRows(i).Cells.Item("eleNome").Value.ToString
                            ' The grid cell is parsed as text with CDate under the current culture
                            ' and rewritten as ISO, e.g. "05/03/1990" in an Italian locale becomes
                            ' "1990-03-05"; an unparsable date throws and rolls back the batch.
                            commgeca.Parameters("@datan").Value = Format(CDate(eleIscritti.SelectedRows(i).Cells.Item("eleDataNascita").Value.ToString), "yyyy-MM-dd")

                            commgeca.ExecuteNonQuery()
                        Else
                            ''archiviare nell'archivio storico
                            sql = "delete from iscritnew where iscritti_cod_ana =" & CInt(eleIscritti.SelectedRows(i).Cells.Item("codcand").Value.ToString)
                            commgeca.CommandText = sql
                            commgeca.ExecuteNonQuery()
                        End If
                    Next
                    Me.OleDbTran.Commit()
                Catch ex As Exception
                    Try
                        ' The rollback has its own Try so a failed rollback, for example on a
                        ' dropped connection, does not replace the original error message.
                        OleDbTran.Rollback()
                    Catch
                    End Try
                    msgerroreaggiorna = "Errore durante lo spostamento dell'iscrizione :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            msgerroreaggiorna = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        commgeca.Dispose()


        ' The error is shown, but the grid is still reloaded below so it reflects whatever the
        ' database now holds.
        If msgerroreaggiorna <> "" Then
            msgeca.avviso.Text = msgerroreaggiorna
            msgeca.ShowDialog()
        End If

        FATTO = False
        CaricaDatiGriglia()
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' Switching between the current and historic archive reloads the grid from the database.
    ''' </summary>
    Private Sub tipArch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipArch.SelectedIndexChanged
        If FATTO = False Then
            Exit Sub
        End If
        FATTO = False
        CaricaDatiGriglia()
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' The two picture boxes act as the checked and unchecked images of CheckCaptcha; each click
    ''' swaps them and sets Checked, which fires CheckedChanged and reloads the grid.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles picunCheckCaptcha.Click
        CheckCaptcha.Checked = True
        picCheckCaptcha.Visible = True
        picCheckCaptcha.BringToFront()
        picunCheckCaptcha.Visible = False
        ' mesiScad is enabled only while the box is checked, matching the guard in its own change
        ' handler.
        mesiScad.Enabled = True
    End Sub

    Private Sub picCheckCaptcha_Click(sender As Object, e As EventArgs) Handles picCheckCaptcha.Click
        CheckCaptcha.Checked = False
        picunCheckCaptcha.Visible = True
        picunCheckCaptcha.BringToFront()
        picCheckCaptcha.Visible = False
        mesiScad.Enabled = False
    End Sub

    Private Sub CheckCaptcha_CheckedChanged(sender As Object, e As EventArgs) Handles CheckCaptcha.CheckedChanged
        FATTO = False
        CaricaDatiGriglia()
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub
    Private Sub mesiScad_SelectedIndexChanged(sender As Object, e As EventArgs) Handles mesiScad.SelectedIndexChanged
        ' A mesiScad change does not reload the grid while CheckCaptcha is unchecked.
        If CheckCaptcha.Checked = False Then
            Exit Sub
        End If
        FATTO = False
        CaricaDatiGriglia()
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub
    Private Sub eleIscritti_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles eleIscritti.CellContentClick
    End Sub

    Private Sub cmbTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTipi.SelectedIndexChanged
        If FATTO = False Then
            Exit Sub
        End If
        ' cmbpat only matters for the type at index 1; for any other type it is reset to its first
        ' entry and locked. The reset fires cmbpat_SelectedIndexChanged, which returns because the
        ' type check there fails.
        If cmbTipi.SelectedIndex <> 1 Then
            cmbpat.SelectedIndex = 0
            cmbpat.Enabled = False
        Else
            cmbpat.Enabled = True
        End If
        ' Re-filtering goes through cogno_TextChanged rather than a database reload.
        cogno_TextChanged(cogno, New System.EventArgs)
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub

    Private Sub cmbpat_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbpat.SelectedIndexChanged
        If FATTO = False OrElse cmbTipi.SelectedItem <> "RILASCI PER ESAME" Then
            '' ignora i cambiamenti di tipo patente perche non valevoli per le ricerche
            Exit Sub
        End If
        cogno_TextChanged(cogno, New System.EventArgs)
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub

    Private Sub anagrafe_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click
        If txtTel.Text.Trim = "" Then
            MsgBox("Per effettuare la ricerca, digitare anche una parte del numero di telefono.")
            Exit Sub
        End If


        ' Only tel1 is matched; tel2 is returned for display only. Because the WHERE clause
        ' filters on recapititel.tel1, members with no contact row never appear.
        Dim sql As String = "select " +
                                "cogn, nom, datan, tel1, tel2 " +
                            "from iscritti " +
                                "left join recapititel on " +
                                    "iscritti.cod_ana = recapititel.iscritti_cod_ana " +
                                "where " +
                                    "recapititel.tel1 LIKE @tel"
        Dim msgErrore As String = ""
        Dim dtCercaIscritti As New DataTable

        commgeca = New MySqlCommand
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Try
                    commgeca.Connection = conn
                    commgeca.CommandText = sql
                    ' Wildcards on both sides match the digits anywhere, e.g. "3331" finds
                    ' "0393331234".
                    commgeca.Parameters.AddWithValue("@tel", "%" & txtTel.Text.Trim & "%")
                    Using rdrElenco2 As MySqlDataReader = commgeca.ExecuteReader

                        dtCercaIscritti.Load(rdrElenco2)
                    End Using
                Catch ex As Exception
                    msgErrore = "Errore caricamento elenco iscrizioni :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            ' For connection errors the inner exception's message is preferred because it usually
            ' names the actual cause.
            msgErrore = "Errore Connessione Archivi :" & vbLf & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message)
        End Try
        commgeca.Dispose()

        If msgErrore <> "" Then
            msgeca.avviso.Text = msgErrore
            msgeca.ShowDialog()
        ElseIf dtCercaIscritti.Rows.Count = 0 Then
            MsgBox("Nessuna corrispondenza in archivio per i numeri digitati.")
        Else
            ' frmOmoni is reused as a read-only result list: its member grid and confirm button
            ' are hidden and only the contacts grid is shown.
            frmOmoni.eleIscritti.Visible = False
            frmOmoni.eleRecapiti.Visible = True
            frmOmoni.btmconf.Visible = False

            frmOmoni.eleRecapiti.DataSource = dtCercaIscritti
            frmOmoni.ShowDialog(Me)
        End If
        dtCercaIscritti.Dispose()
    End Sub

    Private Sub cbAutosc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutosc.SelectedIndexChanged
        If FATTO = False Then
            Exit Sub
        End If
        cogno_TextChanged(cogno, New System.EventArgs)
        eleIscritti_SelectionChanged(eleIscritti, New System.EventArgs)
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btnWA.Click
        ' Spaces are removed before validation, so "333 123 4567" becomes "3331234567", passes the
        ' numeric and seven-character checks, and becomes "+393331234567" below.
        Dim tel = txtTel.Text.Replace(" ", "")
        If tel = "" Or Not IsNumeric(tel) Or tel.Length < 7 Then
            MsgBox("Per avviare WhatsApp è necessario che l'utente abbia registrato un numero valido.")
            Exit Sub
        End If
        ' Numbers without a leading plus get the +39 country prefix; numbers already starting with
        ' plus are passed unchanged.
        If tel.Substring(0, 1) <> "+" Then
            tel = "+39" & tel
        End If
        Try
            ' Exceptions are swallowed, so if no handler for the whatsapp scheme is registered,
            ' the click does nothing visible.
            web.Navigate("whatsapp://send?phone=" & tel & "&text= ")
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btmNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmNote.Click

        ' Members with a null note open nothing; the note comes from the grid's current row, not
        ' from the selection set.
        If IsDBNull(eleIscritti.Item("elenote", eleIscritti.CurrentRow.Index).Value) Then
            Exit Sub
        End If
        VisNote.Text = "Note su " & eleIscritti.Item("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString & " " & eleIscritti.Item("eleNome", eleIscritti.CurrentRow.Index).Value.ToString
        VisNote.txtNote.Text = eleIscritti.Item("elenote", eleIscritti.CurrentRow.Index).Value.ToString
        ' The notes form is opened read-only, with its confirm button hidden so nothing can be
        ' saved from this path.
        VisNote.txtNote.ReadOnly = True
        VisNote.btmConf.Visible = False
        VisNote.ShowDialog(Me)

    End Sub

End Class
