' Handles the confirm button for booking a candidate on the ministry portal. It first checks the
' code length for the chosen exam type, the surname initial and, for CQC, the exam sub-type. The
' group caption then selects one of three paths: new booking, edit or substitution. Each path
' calls prenotacandidato with a portal action URL and a mode string. When arresta is True the
' handler exits at once, leaving the group disabled and the wait panel showing. When a call
' succeeds it sets cosa to "ok", which makes the last step hide the group and reload the session
' details.
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports Newtonsoft.Json
Imports System.Net.Http
Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack
Imports CIE.MRTD.SDK
Imports System.Globalization.CultureInfo
Imports iTextSharp.text.pdf
Imports iTextSharp.text

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler is Async Sub, so the UI stays responsive during each Await, and the button can
    ''' be clicked again before a call returns.
    ''' </summary>
    Private Async Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' CQC takes a 10-character protocol and every other type a 6-character candidate code.
        ' Trim means surrounding spaces do not count, so " 123456 " passes as 6.
        If TipoEsame.SelectedItem = "CQC" Then
            If Len(Trim(CodCand.Text)) <> 10 Then
                MsgBox("Il 'PROTOCOLLO' digitato non è valido.")
                CodCand.Focus()
                Exit Sub
            End If
        Else
            If Len(Trim(CodCand.Text)) <> 6 Then
                MsgBox("Il 'CODICE CANDIDATO' digitato non è valido.")
                CodCand.Focus()
                Exit Sub
            End If
        End If
        ' Any single non-blank character is enough to pass this check.
        If Len(Trim(inicog.Text)) < 1 Then
            MsgBox("Digitare almeno la prima lettera del 'COGNOME' del candidato.")
            inicog.Focus()
            Exit Sub
        End If
        If TipoEsame.SelectedItem = "CQC" Then
            ' Index 0 is treated as the unselected entry, so a real CQC sub-type must be chosen.
            If cbTipoEsameCQC.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'Tipo Esame' da prenotare.")
                cbTipoEsameCQC.Focus()
                Exit Sub
            End If
        End If
        ' This check runs before any control is changed, so an early exit leaves the form
        ' untouched.
        If arresta = True Then Exit Sub
        ' result1 stays False unless a branch below matches both the caption and the exam type.
        Dim result1 As Boolean = False
        ' modifica ed inserisci dati candidato
        If GroupCandidato.Text = " Prenota Nuovo Candidato " Then
            ' A new booking is blocked only when tempattesa is above zero and timeresami is still
            ' running. A tempattesa of 0 skips the wait entirely.
            If tempattesa > 0 Then
                If timeresami.Enabled = True Then
                    MsgBox("E' necessario attendere che trascorra il minuto di attesa previsto dal CED per effettuare una nuova prenotazione.")
                    Exit Sub
                End If
            End If
            ' The group is disabled and the wait panel shown before the first Await. This stops
            ' the fields from being edited while the request is in flight.
            GroupCandidato.Enabled = False
            msgattesa.Text = "Inserimento Dati Candidato in corso ...."
            attesa.BringToFront()
            attesa.Visible = True
            If TipoEsame.SelectedItem = "QUIZ" Then
                If arresta = True Then Exit Sub
                'esegui inserimento candidato QUIZ
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/Select_listCandidati.action", "NEW")
                If arresta = True Then Exit Sub
                If result1 = True Then
                    cosa = "ok"
                    ' salvaesame receives the first letter of the exam type, for example "Q" for
                    ' QUIZ, together with the current timestamp and the selected codautos. It is
                    ' called only when a wait time is configured.
                    If tempattesa > 0 Then salvaesame(TipoEsame.SelectedItem.ToString.Substring(0, 1), Format(Now, "yyyy-MM-dd HH:mm:ss"), codautos.SelectedItem)
                End If
            End If
            If TipoEsame.SelectedItem = "CQC" Then
                If arresta = True Then Exit Sub
                ' CQC and GUIDA post to the same new-candidate action. QUIZ uses the
                ' candidate-list action instead.
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_viewNewCandidato.action", "NEW")
                If arresta = True Then Exit Sub
                If result1 = True Then
                    cosa = "ok"
                    If tempattesa > 0 Then salvaesame(TipoEsame.SelectedItem.ToString.Substring(0, 1), Format(Now, "yyyy-MM-dd HH:mm:ss"), codautos.SelectedItem)
                End If
            End If
            If TipoEsame.SelectedItem = "GUIDA" Then
                If arresta = True Then Exit Sub
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_viewNewCandidato.action", "NEW")
                If arresta = True Then Exit Sub
                If result1 = True Then
                    cosa = "ok"
                    If tempattesa > 0 Then salvaesame(TipoEsame.SelectedItem.ToString.Substring(0, 1), Format(Now, "yyyy-MM-dd HH:mm:ss"), codautos.SelectedItem)
                End If
            End If
            ' Exiting here skips the restore of the group and the wait panel below.
            If arresta = True Then Exit Sub
            GroupCandidato.Enabled = True
            attesa.Visible = False
        End If

        ' Edits post to the same edit action for all three types. They skip the wait-timer check
        ' and never call salvaesame.
        If GroupCandidato.Text = " Modifica Prenotazione Candidato " Then
            GroupCandidato.Enabled = False
            msgattesa.Text = "Modifica Dati Candidato in corso ...."
            attesa.BringToFront()
            attesa.Visible = True
            If TipoEsame.SelectedItem = "QUIZ" Then
                If arresta = True Then Exit Sub
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_editElementCandidato.action", "EDIT")
                If arresta = True Then Exit Sub
                If result1 = True Then cosa = "ok"
            End If
            If TipoEsame.SelectedItem = "CQC" Then
                If arresta = True Then Exit Sub
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_editElementCandidato.action", "EDIT")
                If arresta = True Then Exit Sub
                If result1 = True Then cosa = "ok"
            End If
            If TipoEsame.SelectedItem = "GUIDA" Then
                If arresta = True Then Exit Sub
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_editElementCandidato.action", "EDIT")
                If arresta = True Then Exit Sub
                If result1 = True Then cosa = "ok"
            End If
            GroupCandidato.Enabled = True
            attesa.Visible = False
        End If
        ' sostituisci candidato
        If GroupCandidato.Text = " Sostituzione Candidato Prenotato " Then
            ' Unlike the other two paths, this one does not disable the group first, but it still
            ' re-enables it at the end.
            msgattesa.Text = "Sostituzione Candidato in corso ...."
            attesa.BringToFront()
            attesa.Visible = True
            ' Only QUIZ has a substitution branch. For any other type result1 stays False and cosa
            ' is left as it was.
            If TipoEsame.SelectedItem = "QUIZ" Then
                If arresta = True Then Exit Sub
                result1 = Await prenotacandidato(My.Settings.urlministero & "prenotazione/disponibilitaSessioneEsameEP/SelectCandidato_viewSostituisciCandidato.action", "SOSTITUISCI")
                If arresta = True Then Exit Sub
                If result1 = True Then
                    cosa = "ok"
                    ' The current grid row must hold an integer in codicecandidatogeca, because
                    ' CInt throws on other text. Local rows are removed only when that value is
                    ' above 0.
                    If CInt(EleCandidati.Item("codicecandidatogeca", EleCandidati.CurrentRow.Index).Value.ToString) > 0 Then
                        messagArch = ""
                        Dim sqlupdate As String = ""
                        Try
                            Using connections As New MySqlConnection(strMySqlConn)
                                connections.Open()
                                commgeca = New MySqlCommand
                                ' Both ids pass through CInt and then CStr, so only integer text
                                ' is joined into this statement.
                                sqlupdate = "DELETE from esacand WHERE iscritti_cod_ana = " & CStr(CInt(EleCandidati.Item("codicecandidatogeca", EleCandidati.CurrentRow.Index).Value.ToString)) & " and sedute_idseduta = " & CStr(CInt(lCodseduta.Text))
                                commgeca = connections.CreateCommand
                                ' The two deletes share one transaction, so a failure in either
                                ' one rolls both back.
                                OleDbTran = connections.BeginTransaction
                                commgeca.Transaction = OleDbTran
                                Try
                                    commgeca.CommandText = sqlupdate
                                    commgeca.ExecuteNonQuery()
                                    ' The same command object is reused. Its parameters are added
                                    ' only after the first delete has run, because that delete
                                    ' needs none.
                                    commgeca.CommandText = "DELETE from lastpren where tipo = @tipo and codautos = @codautos"
                                    commgeca.Parameters.AddWithValue("@tipo", TipoEsame.SelectedItem.ToString.Substring(0, 1))
                                    commgeca.Parameters.AddWithValue("@codautos", CStr(codautos.SelectedItem) & "")
                                    commgeca.ExecuteNonQuery()
                                    OleDbTran.Commit()
                                Catch ex As Exception
                                    ' A failed rollback is ignored. The user is told the local data
                                    ' was not updated, while the portal replacement still counts as
                                    ' done.
                                    Try
                                        OleDbTran.Rollback()
                                    Catch
                                    End Try
                                    MsgBox("Sostituzione eseguita sul portale, ma i dati locali non sono stati aggiornati: " & ex.Message)
                                End Try
                                ' The command and the transaction are disposed after the inner
                                ' Try. The Using block then closes the connection.
                                commgeca.Dispose()
                                OleDbTran.Dispose()
                            End Using
                        Catch ex As Exception
                            ' This outer handler catches failures that happen before the
                            ' transaction exists, such as opening the connection.
                            MsgBox("Sostituzione eseguita sul portale, ma i dati locali non sono stati aggiornati: " & ex.Message)
                        End Try
                    End If
                End If
            End If
            GroupCandidato.Enabled = True
            attesa.Visible = False
        End If
        ' This is the last stop check. Exiting here leaves cosa set but does not reload the
        ' session.
        If arresta = True Then Exit Sub
        ' A successful branch above set cosa to "ok". The group is re-enabled and hidden, then the
        ' session details are reloaded asynchronously.
        If cosa = "ok" Then
            GroupCandidato.Enabled = True
            GroupCandidato.Visible = False
            Await caricadettagliosessioneAsync()
        End If
    End Sub
End Class
