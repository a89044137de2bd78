' Runs an automatic booking pass over the rows of newDg, from the selected row to the last, trying
' to place each candidate into a turn of the session selected in EleSedute. For each row it may
' first wait on the timeresami timer, started according to caricaorario's answer, and then calls
' inseriscigeAsync repeatedly, stepping through the turns in a circle until a result string says
' to go on, retry or stop. Control runs through the labels utente (decide whether to move to the
' next candidate), fine (handle the final result) and fine1 (leave without restoring the panel).
' The shared fields arresta and continuaprocedura are checked again between steps, because
' Application.DoEvents and the Await let other handlers run in the meantime.
Imports System.Data.OleDb
Imports System.Web.HttpUtility
Imports GarbeTo.modulo
Imports HtmlAgilityPack
Imports System.Threading
Imports System.Windows
Imports System.Drawing.Printing
Imports System.Text.Encoding
Imports System.Net.Http
Imports System.Math
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports System.Media

Partial Public Class NAVIGATOREnew
    Inherits Form

    ''' <summary>
    ''' As an Async Sub it cannot be awaited by its caller, but an exception thrown by the awaited
    ''' call is rethrown at the Await and so is caught by the Try below.
    ''' </summary>
    Private Async Sub avviaautomaticoillimitato()
        cosa = ""
        btnStop.Enabled = False
        Dim esito As String = ""
        Dim tentativi As Integer = 0
        gbNewAutom.BringToFront()
        gbNewAutom.Visible = True
        ' Number of turns in the selected session; used both as the point where the turn number
        ' wraps and as the cap on failed attempts per candidate.
        Dim ultimoturno As Integer = CInt(EleSedute("turni", EleSedute.CurrentCell.RowIndex).Value.ToString)
        Try


            ' Starting from the current row means that a restart resumes from whatever candidate
            ' is selected at that moment.
            Dim posca As Integer = Me.newDg.CurrentRow.Index
            Dim ultimarigaNew As Integer = Me.newDg.RowCount - 1
            For i = posca To ultimarigaNew
                Me.newDg.ClearSelection()
                Me.newDg.CurrentCell = Me.newDg("newDgNom", i)
                Me.newDg.CurrentRow.Selected = 1
                Me.newDg("newDgEsito", i).Value = ""
                newDg.Rows(i).DefaultCellStyle.BackColor = Color.White
                Application.DoEvents()
                Dim usciamentre = ""
                If arresta Then GoTo fine Else

                ' caricaorario's answer picks the wait: an empty string starts the timer from now,
                ' "OK" means no wait, and any other value is passed to StartTimer as the start
                ' time.
                If tempattesa > 0 Then
                    'controlliamo se c'è qualche timer attivo 
                    usciamentre = caricaorario(CStr(TipoEsame.SelectedItem.ToString.Substring(0, 1)), codautos.SelectedItem)
                    If arresta Then GoTo fine Else
                    If usciamentre = "" Then
                        StartTimer(Now)

                    ElseIf usciamentre = "OK" Then
                        'no attendo
                    Else
                        StartTimer(usciamentre)
                    End If

                    If timeresami.Enabled = False Then
                        Me.labTimer2.ForeColor = Color.Lime
                        Me.labTimer2.Text = "SEI ABILITATO A PRENOTARE !!"
                        Me.labSecondi2.Visible = False
                    Else
                        Me.labSecondi2.Visible = True
                    End If


                End If

                attesa.BringToFront()
                attesa.Visible = True
                If timeresami.Enabled Then
                    If arresta Then GoTo fine
                    btnStop.Enabled = False
                    Me.msgattesa.Text = "ATTENDO IL MINUTO PREVISTO"
                    Me.labOpincorso.Text = "ATTENDO CHE TRASCORRA IL MINUTO DI ATTESA"
                    ' Keeps the UI responsive while polling until timeresami becomes disabled, and
                    ' leaves the whole run if continuaprocedura turns False in the meantime.
                    While timeresami.Enabled = True
                        Application.DoEvents()

                        If continuaprocedura = False Then GoTo fine Else

                        If continuaprocedura = False Then
                            Exit While

                        End If

                    End While
                End If

                Me.labNominativo.Text = Me.newDg("newDgNom", i).Value.ToString

                Me.labOpincorso.ForeColor = Color.White
                Me.pictOp.Image = CaricaImmagine(posizione2 & "\img\caricamento.gif", False)
                labOpincorso.Text = "TENTATIVO DI INSERIMENTO, TURNO SCELTO "

                Me.msgattesa.Text = "Tentativo Inserimento Candidato Numero " & i + 1

                If continuaprocedura = False Then GoTo fine Else

                btnBackNew.Enabled = False
                btnStop.Enabled = False
                btnStop.Text = "INTERROMPI PRENOTAZIONE"
                btnStop.Enabled = True
                labOpincorso.ForeColor = Color.White

                turnoiniziale = CInt(newDg("newDgturno", i).Value.ToString)
                ' Clamps the requested turn to the session's last turn; for example, a row asking
                ' for turn 6 in a session with 4 turns starts at turn 4.
                If turnoiniziale > CInt(EleSedute("turni", EleSedute.CurrentRow.Index).Value.ToString) Then
                    turnoiniziale = CInt(EleSedute("turni", EleSedute.CurrentRow.Index).Value.ToString)
                    labOpincorso.Text = "TURNO SCELTO NON PRESENTE IMPOSTO ULTIMO TURNO"
                End If
                If arresta Then GoTo fine Else
                turnodaprovare = turnoiniziale

                tentativi = 1

                If continuaprocedura = False Then GoTo fine Else
                Dim ultimoritornoAut = CInt(EleSedute("turni", EleSedute.CurrentRow.Index).Value.ToString)
                Dim k As Integer = 1
                ' k counts attempts for this candidate; lowering k before reaching Next makes the
                ' same iteration run again.
                For k = 1 To ultimoritornoAut


                    If arresta Then GoTo fine Else

                    esito = Await inseriscigeAsync(i, turnodaprovare, tentativi)
                    If arresta Then GoTo fine Else
                    If esito = "errore2" Or esito = "login" Then GoTo utente
                    If continuaprocedura = False Then GoTo utente

                    ' A page error retries the same turn without advancing k or tentativi, so
                    ' these repeats do not count toward the cap.
                    If esito = "errorepagina" Then
                        k = k - 1

                        GoTo successivo
                    End If

                    ' Ends this candidate's attempts; while y is at most 5 the failure image is
                    ' shown, and the first y above 5 leaves early. Either way control reaches
                    ' utente, where these results end the run.
                    If esito = "stoppa" Or esito = "impossibile" Then

                        btnStop.Text = "RIAVVIA"

                        For y As Integer = i To Me.EleNominativi.RowCount - 1

                            If y > 5 Then
                                GoTo utente 'skippa tutte le sedute tanto c'è il problema tecnico
                            Else
                                Me.pictOp.Image = CaricaImmagine(posizione2 & "\img\nook.jpg", True)
                            End If

                        Next
                        'ESCI E STOPPA TUTTO
                        GoTo utente
                    End If


                    ' "avanti" is the success result: the remaining turns are skipped and the run
                    ' moves on to the next candidate.
                    If esito = "avanti" Then GoTo utente 'It's ok esce fuori

                    If esito = "ripeti" Then
                        'salto turno non accettato
                        k = k - 1 'ripeti lo stesso turno
                        ' è raro ma accade che succede
                        GoTo successivo
                    End If


                    'se non è disponibile prova ad incrementare di 1 il turno e prova se disponibile altrimenti successivo ancora.... fino a che non si raggiunge il numero dell'ultimo turno.
                    'altrimenti scrivi non è stato possibile prenotare dopo aver visto tutti i turni e i refresh delle sedute
                    tentativi = tentativi + 1
                    ' Any other result means the turn was not taken, so the next turn is tried,
                    ' wrapping to 1; with 4 turns and a start of 3 the order is 3, 4, 1, 2.
                    turnodaprovare = turnodaprovare + 1
                    If turnodaprovare > ultimoturno Then

                        turnodaprovare = 1

                    End If


                    ' Once every turn has failed (with 4 turns, tentativi reaches 5), the
                    ' candidate is marked as not booked in both grids and esito becomes "stoppa",
                    ' which ends the run at utente.
                    If tentativi > ultimoturno Then
                        esito = "stoppa"

                        btnStop.Text = "RIAVVIA"

                        Me.pictOp.Image = CaricaImmagine(posizione2 & "\img\nook.jpg", True)


                        ' Adds a row and then fills the last row, so each exhausted candidate gets
                        ' its own entry.
                        Me.esiticandidati.RowCount = Me.esiticandidati.RowCount + 1

                        Me.esiticandidati.Item("esitoautosucola", Me.esiticandidati.RowCount - 1).Value = Me.EleDateAut("autautoscuola", Me.EleDateAut.CurrentRow.Index).Value
                        Me.esiticandidati.Item("esitocognome", Me.esiticandidati.RowCount - 1).Value = Me.EleNominativi("cognAutom", i).Value

                        Me.esiticandidati.Item("codcanesito", Me.esiticandidati.RowCount - 1).Value = Me.EleNominativi("CodCan", i).Value
                        Me.esiticandidati.Item("esito", Me.esiticandidati.RowCount - 1).Value = messag
                        Me.esiticandidati.Item("esito", Me.esiticandidati.RowCount - 1).Value = "POSTI LIBERI PRESENTI, MA RISERVATI ALL'UFFICIO"
                        Me.labOpincorso.ForeColor = Color.LightCoral
                        Me.labOpincorso.Text = "Candidato non prenotato. I restanti posti sono riservati all'ufficio."
                        Me.newDg("newDgEsito", i).Value = Me.labOpincorso.Text
                        Me.newDg.Rows(i).DefaultCellStyle.BackColor = Color.LightCoral
                        Me.esiticandidati.Rows(Me.esiticandidati.RowCount - 1).DefaultCellStyle.BackColor = Color.LightCoral

                        GoTo utente
                    End If
successivo:
                Next
utente:
                If arresta Then GoTo fine Else

                If continuaprocedura = False Then GoTo fine Else

                ' Lowering i makes the outer Next return to the same candidate.
                If esito = "ripeti" Then i = i - 1 Else btnStop.Text = "RIAVVIA" 'procedi 

                ' These results stop the whole run; only others, such as "avanti", let the loop
                ' continue to the next row.
                If esito = "stoppa" Or esito = "impossibile" Or esito = "errorepagina" Or esito = "nonesiste" Or esito = "errore2" Or esito = "errore" Or esito = "login" Then GoTo fine Else

                If continuaprocedura = False Then GoTo fine Else

            Next

fine:
            ' Jumping to fine1 skips the final restore of gbNewAutom, btnBackNew and attesa.
            If arresta Then GoTo fine1 Else
            ' Results about a missing page store the result in cosa and call sistemaperaggiornare,
            ' which also bypasses the final UI restore.
            If esito = "errorepagina" Or esito = "nonesiste" Then
                cosa = esito
                sistemaperaggiornare()
                GoTo fine1
            End If
            If esito = "login" Then
                Dim aaa = MsgBox("E' necessario effettuare nuovamente la connessione")
                resetta()
            End If
            ' Shows the text held in messag in the msgeca dialog and then resets, just as the
            ' login case does.
            If esito = "errore2" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                resetta()
            End If
            If continuaprocedura = False Then GoTo fine1
            btnStop.Enabled = True
            btnStop.Text = "RIAVVIA"
        Catch ex As Exception
            ' The message includes the name of the candidate being processed, and execution then
            ' falls through to restore the UI.
            MsgBox(Me.labNominativo.Text & vbCrLf & ex.Message)
        End Try

        ' Reached after a normal finish, after the login or errore2 handling, or after an
        ' exception.
        gbNewAutom.Enabled = True
        btnBackNew.Enabled = True

        attesa.Visible = False
fine1:

    End Sub
End Class
