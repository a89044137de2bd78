' Lists the app users of one school from the quizmobile database in the eleIscritti grid, lets the
' operator filter them by surname, send push notifications to their devices, and open a summary of
' their quiz sheets. The grid is filled once on load and then read cell by cell, always through
' CurrentRow or SelectedRows, by every other handler. Button1_Click must run before btnSendNot,
' because it fills the parallel lbtokens and lbusers lists that the send loop reads. While an
' overlay panel is open the base panel is disabled, and the close buttons re-enable it. Errors are
' collected in messag and shown in msgeca's avviso label through a modal ShowDialog.
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports MySql.Data.Types
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Text


Partial Public Class msgapp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared at the start of each database or network operation; a non-empty value at the end
    ''' means the operation failed and its text is shown to the user.
    ''' </summary>
    Private messag As String = ""
    ''' <summary>
    ''' Created fresh in Button5_Click and disposed at its end; both of its queries share it, so
    ''' parameters added for the first are still present for the second.
    ''' </summary>
    Private commgeca As MySqlCommand
    ''' <summary>
    ''' Rebuilt on every quiz load to bind the question table dt2 to gridDomande.
    ''' </summary>
    Private BsDom As BindingSource
    ''' <summary>
    ''' Disposed, when set, each time the notification or quiz panel is opened.
    ''' </summary>
    Private subscription1 As IDisposable
    Private subscription2 As IDisposable
    ''' <summary>
    ''' Set to True, together with stoppachat, when the chat panel is closed with btnBackAutom.
    ''' </summary>
    Private mostrato As Boolean
    Private stoppachat As Boolean
    ''' <summary>
    ''' Set to True when the waiting panel is dismissed with Button8.
    ''' </summary>
    Private arresta As Boolean
    ' Serial of the school: the quizmobile rows of its users carry it in dbautosc / db.
    Private seriale As String = ""

    ''' <summary>
    ''' Loads the school's app users from quizmobile (columns of eleIscritti).
    ''' </summary>
    Private Sub msgapp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The trimmed serial from the menu form becomes the @db filter below and the @dbautosc
        ' filter of the quiz queries.
        seriale = frmmenu.codseri.Text.Trim
        messag = ""
        Dim dt As New DataTable
        ' Built from the shared server, user and password values and always aimed at the
        ' quizmobile database; Button5_Click rebuilds the same string.
        Dim connesduck As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=quizmobile;old guids=True"
        Try
            Using connLb As New MySqlConnection(connesduck)
                connLb.Open()
                ' Ordered by nome, so the grid starts alphabetical; the column order of this
                ' SELECT matters because rows are added by position below.
                Using cmd As New MySqlCommand("Select cod_ana, nome, codaut, pat, idcell, status, nmsg from utenti where db = @db order by nome", connLb)
                    cmd.Parameters.AddWithValue("@db", seriale)
                    Using dr As MySqlDataReader = cmd.ExecuteReader()
                        dt.Load(dr)
                    End Using
                End Using
            End Using
            ' Rows are added unbound, so the surname filter can hide any row, the current one too.
            eleIscritti.Rows.Clear()
            ' Each ItemArray fills the grid cells by position, so the grid's first seven columns
            ' must follow the SELECT order.
            For Each r As DataRow In dt.Rows
                eleIscritti.Rows.Add(r.ItemArray)
            Next
        Catch ex As Exception
            ' A failure before the clear leaves the grid as it was; a failure while rows are being
            ' added leaves it partly filled.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke; blank text restores all rows, anything else filters on the trimmed
    ''' text.
    ''' </summary>
    Private Sub txtcerca_TextChanged(sender As Object, e As EventArgs) Handles txtcerca.TextChanged
        If txtcerca.Text.Trim = "" Then
            SetAllRowsVisible(eleIscritti, True)
        Else
            FilterGridviewByEmpId(txtcerca.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the close buttons of both panels: it hides both and re-enables base, which
    ''' Button1_Click and Button5_Click disable while a panel is open.
    ''' </summary>
    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudiNot.Click, btnChiudiQuiz.Click
        gbNotifiche.Visible = False
        groupQuiz.Visible = False
        base.Enabled = True
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The nmsg and eleonline branches both set the whole row's BackColor, so whichever column is
    ''' formatted last decides the colour; a row with a new message is left to the nmsg branch.
    ''' </summary>
    Private Sub eleIscritti_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles eleIscritti.CellFormatting
        ' TryCast yields Nothing for a non-string value such as DBNull, which falls into Case Else
        ' and paints the row white.
        If eleIscritti.Columns(e.ColumnIndex).Name.Equals("nmsg") Then
            Select Case TryCast(e.Value, String)
                Case "SI"
                    eleIscritti.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Yellow
                Case Else
                    eleIscritti.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
            End Select
        End If
        ' Only the displayed text changes; the cell keeps its raw code, so Button5_Click still
        ' reads, for example, "BI" for its @patente filter. Codes not listed are shown unchanged.
        If eleIscritti.Columns(e.ColumnIndex).Name.Equals("eletipoiscr") Then
            Select Case TryCast(e.Value, String)
                Case "DRB"
                    e.Value = "ADR BASE"
                Case "DRC"
                    e.Value = "ADR CISTERNA"
                Case "DRR"
                    e.Value = "ADR RADIOATTIVI"
                Case "DRE"
                    e.Value = "ADR ESPLOSIVI"
                Case "RDB"
                    e.Value = "ADR BASE"
                Case "RDC"
                    e.Value = "ADR CISTERNA"
                Case "RDR"
                    e.Value = "ADR RADIOATTIVI"
                Case "RDE"
                    e.Value = "ADR ESPLOSIVI"
                Case "AMI"
                    e.Value = "QUIZ AM"
                Case "AMR"
                    e.Value = "QUIZ REV. AM"
                Case "A1I"
                    e.Value = "QUIZ A1"
                Case "A1R"
                    e.Value = "QUIZ REV. A1"
                Case "A2I"
                    e.Value = "QUIZ A2"
                Case "A2R"
                    e.Value = "QUIZ REV. A2"
                Case "AI"
                    e.Value = "QUIZ A"
                Case "AR"
                    e.Value = "QUIZ REV. A"
                Case "B1I"
                    e.Value = "QUIZ B1"
                Case "B1R"
                    e.Value = "QUIZ REV. B1"
                Case "BI"
                    e.Value = "QUIZ B"
                Case "BR"
                    e.Value = "QUIZ REV. B"
                Case "C1I"
                    e.Value = "QUIZ C1"
                Case "CI"
                    e.Value = "QUIZ C"
                Case "D1I"
                    e.Value = "QUIZ D1"
                Case "DI"
                    e.Value = "QUIZ D"
                Case "C97I"
                    e.Value = "QUIZ C1-97"
                Case "ECI"
                    e.Value = "QUIZ C1->C"
                Case "EDI"
                    e.Value = "QUIZ D1->D"
                Case "CR"
                    e.Value = "QUIZ REV. C"
                Case "DR"
                    e.Value = "QUIZ REV. D"
                Case "KBI"
                    e.Value = "QUIZ KB"
                Case "KBR"
                    e.Value = "QUIZ REV. KB"
                Case "IAM"
                    e.Value = "C.Q.C. MERCI"
                Case "IOM"
                    e.Value = "C.Q.C. MERCI"
                Case "IAP"
                    e.Value = "C.Q.C. PERSONE"
                Case "IOP"
                    e.Value = "C.Q.C. PERSONE"
                Case "EAM"
                    e.Value = "ESTENS. MERCI"
                Case "EOM"
                    e.Value = "ESTENS. MERCI"
                Case "EAP"
                    e.Value = "ESTENS. PERSONE"
                Case "EOP"
                    e.Value = "ESTENS. PERSONE"
                Case "CQZ"
                    e.Value = "C.Q.C. COMUNE"


            End Select
        End If
        ' The nmsg cell is read directly rather than through e.Value; a missing value gives
        ' Nothing, and Nothing <> "SI" is True in VB, so such a row is coloured by its online
        ' status.
        If eleIscritti.Columns(e.ColumnIndex).Name.Equals("eleonline") AndAlso TryCast(eleIscritti("nmsg", e.RowIndex).Value, String) <> "SI" Then

            ' Upper-casing makes the test case-insensitive, so "online" and "Online" both give
            ' PaleGreen.
            If eleIscritti("eleonline", e.RowIndex).Value.ToString.ToUpper = "ONLINE" Then
                eleIscritti.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.PaleGreen
            Else
                eleIscritti.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
            End If


        End If

    End Sub

    ''' <summary>
    ''' DoEvents lets pending UI messages run after the flags are set; clearing the current row's
    ''' nmsg removes the "SI" mark, so on the next repaint the row loses its yellow highlight.
    ''' </summary>
    Private Sub btnBackAutom_Click(sender As System.Object, e As System.EventArgs) Handles btnBackAutom.Click
        mostrato = True
        stoppachat = True
        Application.DoEvents()
        eleIscritti("nmsg", eleIscritti.CurrentRow.Index).Value = ""
        groupchat.Visible = False
        base.Enabled = True

    End Sub

    Private Sub eleIscritti_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub eleIscritti_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)

    End Sub


    ''' <summary>
    ''' Keeps visible only the rows whose eleCognome contains the text. String.Contains is
    ''' case-sensitive, so "ROS" keeps "ROSSI" and "GROSSO" but hides "Rossi".
    ''' </summary>
    Private Sub FilterGridviewByEmpId(sCog As String)

        ' Resetting first makes each keystroke filter the whole list rather than the rows left by
        ' the previous text; it also makes the row.Visible test below always true.
        SetAllRowsVisible(eleIscritti, True)

        If sCog <> "" Then

            For Each row As DataGridViewRow In eleIscritti.Rows

                If sCog <> "" Then
                        ' The length test and the Contains test must both hold for the row to stay
                        ' visible.
                        If Not (sCog.Length <= row.Cells("eleCognome").Value.ToString().Length AndAlso
                            row.Cells("eleCognome").Value.ToString().Contains(sCog) And row.Visible ) Then
                            row.Visible = False
                        End If
                    End If

            Next

            ' When rows remain, the current cell moves to the first row shown in the viewport, so
            ' the CurrentRow that the buttons read is one the user can see.
            If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) > 0 Then
                eleIscritti.ClearSelection()
                eleIscritti.CurrentCell = eleIscritti("elecodaut", eleIscritti.FirstDisplayedScrollingRowIndex)
                eleIscritti.CurrentRow.Selected = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Hidden state lives on the rows themselves, since the grid is filled unbound.
    ''' </summary>
    Private Sub SetAllRowsVisible(gv As DataGridView, visibility As Boolean)
        For Each row As DataGridViewRow In gv.Rows
            row.Visible = visibility
        Next
    End Sub

    ''' <summary>
    ''' Collects the device ids (eleidcell) and surnames of the chosen users into lbtokens and
    ''' lbusers at matching indexes, then opens the notification panel.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Nothing can be sent when every row is hidden or the grid is empty.
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
            Exit Sub

        End If

        If eleIscritti.RowCount = 0 Then
            Exit Sub

        End If

        lbEsiti.Items.Clear()
        If Not IsNothing(subscription1) Then
            subscription1.Dispose()

        End If
        If Not IsNothing(subscription2) Then
            subscription2.Dispose()
        End If
        lbusers.Items.Clear()
        lbtokens.Items.Clear()
        Dim almnotoking As Boolean = False
        ' With more than one selected row each selected row is taken; with zero or one, the
        ' current row is used even if it isn't selected.
        If eleIscritti.SelectedRows.Count > 1 Then

            For d As Integer = 0 To eleIscritti.SelectedRows.Count - 1

                ' Rows with an empty eleidcell are dropped and remembered in almnotoking.
                If eleIscritti.SelectedRows(d).Cells("eleidcell").Value.ToString <> "" Then

                    lbtokens.Items.Add(eleIscritti.SelectedRows(d).Cells("eleidcell").Value.ToString)
                    lbusers.Items.Add(eleIscritti.SelectedRows(d).Cells("eleCognome").Value.ToString)
                Else
                    almnotoking = True
                End If
            Next

            ' A warning is shown when users are dropped; if none are left, the panel is not
            ' opened.
            If almnotoking Then
                If lbusers.Items.Count > 0 Then
                    MsgBox("Attenzione, uno o più utenti selezionati non hanno ancora utilizzato l'App Mobile. Non è possibile inviare loro notifiche e per tanto verranno scartati.")

                Else
                    MsgBox("Attenzione, tutti gli utenti selezionati non hanno ancora utilizzato l'App Mobile. Non è possibile inviare loro notifiche.")

                    Exit Sub

                End If

            End If

        Else
            If eleIscritti("eleidcell", eleIscritti.CurrentRow.Index).Value.ToString = "" Then

                MsgBox("Attenzione, l'utente selezionato non ha ancora utilizzato l'App Mobile. Non è possibile inviargli notifiche.")
                Exit Sub

            Else
                lbtokens.Items.Add(eleIscritti("eleidcell", eleIscritti.CurrentRow.Index).Value.ToString)
                lbusers.Items.Add(eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString)

            End If

        End If
        ' Disabling base keeps the grid from changing while the panel is open, and AcceptButton
        ' makes Enter send the message.
        base.Enabled = False
        txtnotifica.Text = ""
        gbNotifiche.BringToFront()
        gbNotifiche.Visible = True
        Me.AcceptButton = btnSendNot


    End Sub

    ''' <summary>
    ''' Sends one HTTP GET per entry in lbtokens to notifica.php under the urlnotifiche setting,
    ''' passing the title, the message and the device id. Only the message is percent-encoded. The
    ''' results in lbEsiti line up by index with lbtokens and lbusers.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles btnSendNot.Click
        lbEsiti.Items.Clear()

        ' With blank text nothing is sent and the panel stays open.
        If txtnotifica.Text.Trim <> "" Then


            messag = ""

            Dim testo As String = txtnotifica.Text.Trim
            Dim titolo As String = "Messaggio dalla tua autoscuola"
            Dim respStream As Stream
            Try

                ' Requests run one after another on the UI thread; each GetResponse blocks until
                ' the server answers.
                For y As Integer = 0 To lbtokens.Items.Count - 1


                    Dim swebResponse As System.Net.WebResponse
                    Dim swebRequest = System.Net.WebRequest.Create(My.Settings.urlnotifiche & "notifica.php?titolo=" + titolo + "&messaggio=" + Uri.EscapeDataString(testo) + "&regapp=" + lbtokens.Items(y).ToString)


                    swebResponse = swebRequest.GetResponse
                    respStream = swebResponse.GetResponseStream

                    Dim sr = New StreamReader(respStream)
                    ' InStr returns the 1-based position of the match, or 0; any non-zero position
                    ' converts to True and counts as "OK".
                    If InStr(sr.ReadToEnd, "notifica inviata") Then
                        lbEsiti.Items.Add("OK")
                    Else
                        lbEsiti.Items.Add("NO")

                    End If
                    ' Closing the reader and the response frees the connection before the next
                    ' request.
                    sr.Close()


                    swebResponse.Close()
                Next

                ' Reached only when every token was processed. On an exception, including the
                ' WebException that GetResponse raises for an HTTP error status, the loop stops at
                ' that token, earlier results stay in lbEsiti, and the text is kept.
                txtnotifica.Text = ""


            Catch ex As Exception
                messag = "Errore nell'elaborazione della richiesta :" & vbLf & ex.Message

            End Try
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()

            End If
        End If

    End Sub



    ''' <summary>
    ''' Dismisses the waiting panel, re-enables base and restores the default cursor.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        attesa.Visible = False
        base.Enabled = True
        arresta = True
        Cursor = Cursors.Default
    End Sub

    Private Sub eleIscritti_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Loads every question of the current user for the user's licence type into dt2, and every
    ''' sheet of the user into elequiz. It then counts correct ('R'), wrong ('W') and unanswered
    ''' ('N') answers per sheet, in total and over the five newest sheets.
    ''' </summary>
    Private Sub Button5_Click_1(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If eleIscritti.RowCount = 0 Then
            Exit Sub

        End If

        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
            Exit Sub

        End If
        ' DoEvents lets the waiting panel paint before the blocking queries run.
        msgattesa.Text = "Recupero Dati in corso ......."
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        If Not IsNothing(subscription1) Then
            subscription1.Dispose()

        End If
        If Not IsNothing(subscription2) Then
            subscription2.Dispose()
        End If

        ' The raw cell values are read: eletipoiscr gives the stored code, not the label set in
        ' CellFormatting.
        Dim codanag As String = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
        Dim speatente As String = eleIscritti("eletipoiscr", eleIscritti.CurrentRow.Index).Value.ToString

        labNominativo.Text = eleIscritti("eleCognome", eleIscritti.CurrentRow.Index).Value.ToString

        ' Reset so that no figures from the previously opened user remain.
        labtotschede.Text = "0"
        labtotquiz.Text = "0"
        labcorrette.Text = "0"
        laberrate.Text = "0"
        labnondate.Text = "0"
        labIdoneo.Text = "0"
        labRespinto.Text = "0"
        labpererrori.Text = "0 %"
        labpererrori5.Text = "0 %"
        labtexterr5.Text = "Ultime 5 Schede"



        elequiz.AutoGenerateColumns = False

        ' The grid is unbound before the new source is attached.
        BsDom = New BindingSource
        gridDomande.DataSource = Nothing

        messag = ""


        Dim dt2 As New DataTable
        Dim dt As New DataTable

        Dim connesduck As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=quizmobile;old guids=True"

        ' Unlike the sheet query below, this one also filters by licence type; ordine fixes the
        ' question order.
        Dim ricquest As String = "Select domande.schede_idschede, domande.idquesito, domande.risp, domande.answer, domande.ordine, domande.argomento, domande.selez from domande inner join schede on schede.idschede = domande.schede_idschede where dbautosc = @dbautosc and cod_ana = @codana and patente = @patente order by domande.ordine ASC"
        commgeca = New MySqlCommand
        Try
            Using connLb As New MySqlConnection(connesduck)


                connLb.Open()

                Try
                    commgeca.Connection = connLb

                    commgeca.CommandText = ricquest
                    ' The second query reuses these parameters without adding them again.
                    commgeca.Parameters.AddWithValue("@dbautosc", seriale)
                    commgeca.Parameters.AddWithValue("@codana", codanag)
                    commgeca.Parameters.AddWithValue("@patente", speatente)


                    Using dr As MySqlDataReader = commgeca.ExecuteReader()

                        dt2.Load(dr)

                        ' Extra empty columns are added after Load, so they hold no data from the
                        ' query.
                        dt2.Columns.Add("quesito")
                        dt2.Columns.Add("vf")
                        dt2.Columns.Add("img")
                        dt2.Columns.Add("risp1")
                        dt2.Columns.Add("risp2")
                        dt2.Columns.Add("risp3")
                        dt2.Columns.Add("mostra")

                        BsDom.DataSource = dt2
                        gridDomande.DataSource = BsDom

                    End Using

                    ' Newest first, so the first five rows are the five most recent sheets used
                    ' for the last-five figure.
                    commgeca.CommandText = "Select idschede, dataora, timer, tipo, patente, esito From schede where dbautosc = @dbautosc and cod_ana = @codana order by dataora DESC"

                    Using drs As MySqlDataReader = commgeca.ExecuteReader()

                        dt.Load(drs)
                        dt.Columns.Add("corrette")
                        dt.Columns.Add("errate")
                        dt.Columns.Add("nondate")


                    End Using
                    Dim numschede As Object

                    elequiz.DataSource = dt

                    ' Counts each sheet's questions in dt2 by answer code. An esito of "I" adds to
                    ' Idoneo and "R" to Respinto; any other value adds to neither.
                    For iq As Integer = 0 To elequiz.Rows.Count - 1

                        elequiz("quizcorrette", iq).Value = dt2.Compute("count(answer)", "answer = 'R' and schede_idschede ='" & elequiz("quizCodice", iq).Value.ToString & "'")
                        elequiz("quizerrate", iq).Value = dt2.Compute("count(answer)", "answer = 'W' and schede_idschede ='" & elequiz("quizCodice", iq).Value.ToString & "'")
                        elequiz("quizNondate", iq).Value = dt2.Compute("count(answer)", "answer = 'N' and schede_idschede ='" & elequiz("quizCodice", iq).Value.ToString & "'")

                        If elequiz("quizEsito", iq).Value.ToString = "I" Then
                            labIdoneo.Text = CInt(labIdoneo.Text) + 1

                        End If
                        If elequiz("quizEsito", iq).Value.ToString = "R" Then
                            labRespinto.Text = CInt(labRespinto.Text) + 1

                        End If


                    Next


                    labtotschede.Text = dt.Rows.Count.ToString
                    labtotquiz.Text = dt2.Rows.Count.ToString()


                    ' schede utente 

                    numschede = dt2.Compute("count(answer)", "answer = 'R'")
                    labcorrette.Text = numschede.ToString
                    numschede = dt2.Compute("count(answer)", "answer = 'W'")
                    laberrate.Text = numschede.ToString
                    numschede = dt2.Compute("count(answer)", "answer = 'N'")
                    labnondate.Text = numschede.ToString

                    ' CInt rounds half to even: 3 wrong plus 2 unanswered out of 40 gives 12.5,
                    ' shown as "12 %".
                    Dim perce As Integer = 0
                    If labtotquiz.Text <> 0 Then
                        perce = CInt(((CInt(laberrate.Text) + CInt(labnondate.Text)) / CInt(labtotquiz.Text)) * 100)

                    End If
                    labpererrori.Text = perce.ToString & " %"
                    perce = 0

                    Dim prima As String = " (answer ='N' or answer='W') and ("
                    Dim seconda As String = ""
                    ' imposto criteri per schede

                    If CInt(labtotschede.Text) > 5 Then

                        For Each row As DataRow In dt.AsEnumerable().Take(5)
                            prima = prima & " schede_idschede ='" & row("idschede").ToString & "' or"
                            seconda = seconda & " schede_idschede ='" & row("idschede").ToString & "' or"

                        Next
                        ' Substring removes the trailing "or" left by the loop; prima closes its
                        ' parenthesis so that the answer condition applies to every listed sheet.
                        prima = prima.Substring(0, prima.Length - 2) & ")"
                        seconda = seconda.Substring(0, seconda.Length - 2)

                        ' Wrong plus unanswered, divided by all questions of those five sheets,
                        ' times 100, without rounding: 15 of 150 gives "10 %".
                        labpererrori5.Text = (dt2.Compute("count(answer)", prima) / dt2.Compute("count(answer)", seconda) * 100).ToString + " %"

                    Else
                        labtexterr5.Text = "Ultime " & labtotschede.Text & " Schede"
                        labpererrori5.Text = labpererrori.Text

                    End If


                Catch ex As Exception
                    ' The inner handler catches query and counting errors after the connection is
                    ' open; the outer one catches failures to connect.
                    messag = "Errore caricamento dati Quiz Utente :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        ' Disposed on every path, whether or not an error occurred.
        dt2.Dispose()
        dt.Dispose()
        commgeca.Dispose()

        attesa.Visible = False
        ' On error base is re-enabled and the quiz panel is not opened.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            base.Enabled = True

            Exit Sub

        End If

        ' The quiz panel stays open with base disabled until btnChiudiQuiz is pressed.
        groupQuiz.BringToFront()
        groupQuiz.Visible = True
        base.Enabled = False


    End Sub


End Class
