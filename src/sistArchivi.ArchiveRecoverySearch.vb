' Searches remote records of three kinds over a date range: renewals, duplicates or conversions,
' and CQC licences. It then recovers the records that the local MySQL archive does not yet hold.
' The Recover handler validates the school and the dates, then runs each request status through
' ricRINN, ricDUPL or ricPatcqc, after which matching rows appear in the eleRicerca grid. One
' connection then removes grid rows whose protocol already exists in the matching table, sorts and
' numbers the rest, and calls visualizzarich for each. The form-level flag arresta is checked
' between steps, and Application.DoEvents keeps the stop button responsive during the long loops.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item 0 of codautos means no school is chosen, so item N reads row N-1 of
    ''' frmmenu.dAutoscuole. For example, picking item 3 reads the "pref" cell of row 2. An "RM"
    ''' prefix leaves the field editable so a provincial code can be typed. Any other prefix is
    ''' shown as fixed, read-only text.
    ''' </summary>
    Private Sub codautos_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles codautos.SelectedIndexChanged
        If codautos.SelectedIndex > 0 Then
            If frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString = "RM" Then
                ' The escaped \R is a literal R and # takes one digit, so a complete entry looks
                ' like "R" followed by a single digit.
                prefprot.Mask = "\R#"
                prefprot.Enabled = True
            Else
                ' The mask is cleared before Text is set, so the old "\R#" mask cannot reject or
                ' reshape the copied prefix.
                prefprot.Mask = ""
                prefprot.Text = frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString
                prefprot.Enabled = False
            End If
        Else
            ' With no school chosen, the prefix is emptied and locked, so the length check in
            ' avviaric lets an empty prefix through.
            prefprot.Mask = ""
            prefprot.Text = ""
            prefprot.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' Runs the whole search-then-recover sequence for the kind chosen in ListTipi. Any validation
    ''' failure shows a message, focuses the offending control and returns before the grid is
    ''' touched.
    ''' </summary>
    Private Sub avviaric(sender As System.Object, e As System.EventArgs) Handles btnRecupera.Click

        ' Both flags are reset first so that a stop requested in an earlier run does not abort
        ' this one at its first check.
        stoppaws = False
        arresta = False
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'")
            codautos.DroppedDown = True
            codautos.Focus()
            Exit Sub
        End If
        ' This is the text an unfilled date field shows: only the mask's slashes and blanks.
        ' Matching it means no date was typed.
        If dalpatcqc.MyDate.Text = "  /  /    " Then
            MsgBox("Digitare la 'Data' da cui iniziare la ricerca.")
            dalpatcqc.Focus()
            Exit Sub
        End If
        If alpatcqc.MyDate.Text = "  /  /    " Then
            MsgBox("Digitare la 'Data' di fine ricerca.")
            alpatcqc.Focus()
            Exit Sub
        End If
        ' By this point both dates are filled in, so CDate can parse them. A start date later than
        ' the end date is rejected.
        If dalpatcqc.MyDate.Text <> "  /  /    " And alpatcqc.MyDate.Text <> "  /  /    " Then
            If CDate(dalpatcqc.MyDate.Text) > CDate(alpatcqc.MyDate.Text) Then
                MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.")
                dalpatcqc.Focus()
                Exit Sub
            End If
        End If
        If alpatcqc.MyDate.Text > Now() Then
            MsgBox("La 'Data' di fine ricerca, non deve essere superiore alla data odierna.")
            alpatcqc.Focus()
            Exit Sub
        End If
        ' With the "\R#" mask, typing nothing after the literal R leaves a text of length 1, which
        ' is rejected. A full "R" plus digit has length 2 and passes, and so does an empty or
        ' fixed prefix.
        If prefprot.Text.Trim.Length = 1 Then
            MsgBox("Digitare correttamente la sigla dell'Ufficio Provinciale.")
            prefprot.Focus()
            Exit Sub
        End If
        ' Results from any previous search are discarded and the counter is reset before the new
        ' search fills the grid.
        eleRicerca.Rows.Clear()
        lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE 0"
        ' Each kind sets its own grid layout. For renewals the date and state columns are shown,
        ' along with payment, while the photo, signature and anomaly columns are hidden.
        If ListTipi.SelectedIndex = 4 Then ' RINNOVI
            Base.Enabled = False
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 190
            eleRicerca.Columns("elenome").Width = 180
            eleRicerca.Columns("eledatarec").Visible = True
            eleRicerca.Columns("elestato").Visible = True
            eleRicerca.Columns("elefoto").Visible = False
            eleRicerca.Columns("elefirma").Visible = False
            eleRicerca.Columns("elemotivo").Visible = False
            eleRicerca.Columns("elestatodata").Visible = False
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = True

            ' The range is split into calendar-month windows. DateDiff("m") counts month
            ' boundaries, not whole months. From the 15th of one month to the 20th two months
            ' later it gives 2, so the loop runs three windows.
            Dim dataricdal As Date = CDate(dalpatcqc.MyDate.Text)
            Dim datarical As Date = CDate(alpatcqc.MyDate.Text)
            Dim difdate As Long = DateDiff("m", dataricdal, datarical)
            ' Only a range that reaches past one month after the start is split. A shorter range
            ' is searched in a single pass with the dates exactly as typed.
            If DateAdd("m", 1, CDate(dalpatcqc.MyDate.Text)) < CDate(alpatcqc.MyDate.Text) Then
                ' One month is added and then the first day of that month minus one day is taken,
                ' so the first window ends on the last day of the start month. In the example
                ' above that is the 15th through the end of the first month.
                datarical = DateAdd("m", 1, dataricdal)
                Dim firstDayNextMonth As Date = New Date(datarical.Year, datarical.Month, 1)
                datarical = firstDayNextMonth.AddDays(-1)
                For index As Long = 0 To difdate
                    If arresta = True Then Exit For

                    ' The last window is capped at the typed end date, so in the example the third
                    ' window runs from the 1st to the 20th. The window end is assigned from the
                    ' field text, which VB converts to a Date.
                    If datarical > alpatcqc.MyDate.Text Then datarical = alpatcqc.MyDate.Text
                    ' Status item 0 is never searched. Each later status item gets its own call
                    ' for the current window.
                    For s As Integer = 1 To rstatorichiesta.Items.Count - 1

                        If arresta = True Then Exit For
                        msgattesa.Text = "Ricerca CONFERME di VALIDITA' dal " + dataricdal.ToShortDateString + " al " + datarical.ToShortDateString
                        msgattesa2.Text = "Stato Richiesta : " + rstatorichiesta.Items(s).ToString
                        attesa.BringToFront()
                        attesa.Visible = True
                        Application.DoEvents()
                        ' The helper searches one status over one window. A result of "FINE" runs
                        ' the stop handler, and arresta is checked straight after to leave both
                        ' loops.
                        Dim esitoric As String = ricRINN(rstatorichiesta.Items(s).ToString, dataricdal, datarical)
                        If eleRicerca.RowCount > 0 Then lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE " + eleRicerca.Rows.Count.ToString

                        If esitoric = "FINE" Then
                            btnStoppa_Click(btnStoppa, New System.EventArgs)
                        End If
                        If arresta = True Then Exit For

                    Next
                    If arresta = True Then Exit For
                    ' The next window starts the day after the previous end, which is the 1st of
                    ' the next month. It ends on the last day of that month by the same month-add
                    ' and day-subtract steps.
                    dataricdal = DateAdd("d", 1, datarical)
                    datarical = DateAdd("m", 1, dataricdal)
                    firstDayNextMonth = New Date(datarical.Year, datarical.Month, 1)
                    datarical = firstDayNextMonth.AddDays(-1)
                Next
            Else
                ' This single-window path searches each status once over the full typed range.
                ' Item 0 is skipped here as well.
                For s As Integer = 1 To rstatorichiesta.Items.Count - 1
                    If arresta = True Then Exit For
                    msgattesa.Text = "Ricerca CONFERME di VALIDITA' dal " + dataricdal.ToShortDateString + " al " + datarical.ToShortDateString
                    msgattesa2.Text = "Stato Richiesta : " + rstatorichiesta.Items(s).ToString
                    attesa.BringToFront()
                    attesa.Visible = True
                    Application.DoEvents()
                    Dim esitoric As String = ricRINN(rstatorichiesta.Items(s).ToString, dataricdal, datarical)
                    If eleRicerca.RowCount > 0 Then lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE " + eleRicerca.Rows.Count.ToString
                    ' After each status the grid scrolls back to its first row, so the start of
                    ' the list stays visible while it grows.
                    If eleRicerca.RowCount > 0 Then eleRicerca.FirstDisplayedCell = eleRicerca.Item("elesitorecupero", 0)
                    If esitoric = "FINE" Then
                        btnStoppa_Click(btnStoppa, New System.EventArgs)
                    End If
                    If arresta = True Then Exit For
                Next
            End If
            ' The archive comparison and recovery run only if the search was not stopped. A
            ' stopped search leaves the found rows in the grid untouched.
            If arresta = False Then
                commgecax = New MySqlCommand
                Dim qry As String = ""
                Dim dt As New DataTable
                messag = ""
                Try
                    Using conngeca As New MySqlConnection(strMySqlConn)
                        conngeca.Open()
                        commgecax.Connection = conngeca
                        ' The loop walks backwards so that RemoveAt never shifts rows that are
                        ' still waiting to be checked.
                        For ricrow As Integer = eleRicerca.RowCount - 1 To 0 Step -1
                            ' For renewals the grid protocol is matched against the marcaoperativa
                            ' column of rinnovi.
                            qry = "select marcaoperativa from rinnovi where marcaoperativa = @protocollo"
                            commgecax.CommandText = qry
                            commgecax.Parameters.Clear()
                            commgecax.Parameters.AddWithValue("@protocollo", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString)
                            dt = New DataTable
                            Using reader As MySqlDataReader = commgecax.ExecuteReader
                                dt.Load(reader)
                            End Using
                            ' A protocol already stored locally needs no recovery, so its row is
                            ' dropped. What remains is the list of records to fetch.
                            If dt.Rows.Count > 0 Then eleRicerca.Rows.RemoveAt(ricrow)
                            dt.Dispose()
                        Next
                        ' The remaining rows are sorted with the ConfrontaDataRec comparer before
                        ' numbering, so the numbers follow the sorted order.
                        eleRicerca.Sort(New ConfrontaDataRec())
                        For i As Integer = 0 To eleRicerca.RowCount - 1
                            ' Every row gets the usport and pasportdec values of the chosen
                            ' school's dAutoscuole row, which visualizzarich later receives. Rows
                            ' are numbered from 1.
                            eleRicerca.Item("eleutente", i).Value = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elepassword", i).Value = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elenumero", i).Value = i + 1
                        Next
                        ' The count of rows left after removal is appended to the found total, so
                        ' the label shows both the found count and the count still to recover.
                        lRisultatiTOT.Text = lRisultatiTOT.Text + " - DA RECUPERARE PERCHE' NON PRESENTI IN GARBETO " + eleRicerca.Rows.Count.ToString
                        ' Leaving here from inside the Using block still closes the connection.
                        ' The disposal, message and re-enable steps after the Try are skipped.
                        If arresta = True Then Exit Sub
                        For ricrow As Integer = 0 To eleRicerca.RowCount - 1
                            If arresta = True Then Exit For
                            msgattesa.Text = "Recupero RINNOVO " + CStr(ricrow + 1) + " di " + CStr(eleRicerca.RowCount) + " Protocollo " + eleRicerca.Item("eleprotocollo", ricrow).Value.ToString + " del " + eleRicerca.Item("eledatarec", ricrow).Value.ToString

                            msgattesa2.Text = "di  : " + eleRicerca.Item("elecognome", ricrow).Value.ToString + " " + eleRicerca.Item("elenome", ricrow).Value.ToString
                            attesa.BringToFront()
                            attesa.Visible = True
                            Application.DoEvents()
                            ' Each remaining row is recovered in grid order. The call receives the
                            ' kind "RINNOVO", the protocol, the row's credentials, "AGENZIA", the
                            ' school's table row index, the selected school item and the grid row
                            ' index.
                            Dim esitoric As String = visualizzarich("RINNOVO", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString, eleRicerca.Item("eleutente", ricrow).Value.ToString, eleRicerca.Item("elepassword", ricrow).Value.ToString, "AGENZIA", codautos.SelectedIndex - 1, codautos.SelectedItem, ricrow)
                            If esitoric = "FINE" Then
                                btnStoppa_Click(btnStoppa, New System.EventArgs)
                            End If
                            If arresta = True Then Exit For
                        Next
                    End Using
                Catch ex As Exception
                    ' Any failure in the connection, the queries or the recovery loop ends up
                    ' here. Its message is kept and shown after the Try, so the rest of the
                    ' recovery is abandoned.
                    messag = "Errore Connessione Archivi :" & vbLf & ex.Message
                End Try
                ' In the renewal branch the command is disposed and any error is shown even when
                ' the run was stopped. Only the re-enabling of the form depends on arresta.
                commgecax.Dispose()
                If messag <> "" Then
                    msgeca.avviso.Text = messag
                    msgeca.ShowDialog()
                End If
                ' Base and the wait panel are restored only when the run finished without a stop.
                ' After a stop they are left as they are here.
                If arresta = False Then
                    Base.Enabled = True
                    attesa.Visible = False
                End If
            End If
        ElseIf ListTipi.SelectedIndex = 5 Then
            ' Duplicates and conversions use the narrower name columns and show the photo,
            ' signature, reason, state date and anomaly columns. The renewal-specific columns are
            ' hidden.
            Base.Enabled = False
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 130
            eleRicerca.Columns("elenome").Width = 130
            eleRicerca.Columns("eledatarec").Visible = False
            eleRicerca.Columns("elestato").Visible = False
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = True
            eleRicerca.Columns("elestatodata").Visible = True
            eleRicerca.Columns("eleanomalia").Visible = True
            eleRicerca.Columns("elepagam").Visible = False

            ' The monthly windowing here works exactly as in the renewal branch: the first window
            ' runs to the end of the start month, each later window covers a whole month, and the
            ' last is capped at the end date.
            Dim dataricdal As Date = CDate(dalpatcqc.MyDate.Text)
            Dim datarical As Date = CDate(alpatcqc.MyDate.Text)
            Dim difdate As Long = DateDiff("m", dataricdal, datarical)
            If DateAdd("m", 1, CDate(dalpatcqc.MyDate.Text)) < CDate(alpatcqc.MyDate.Text) Then
                datarical = DateAdd("m", 1, dataricdal)
                Dim firstDayNextMonth As Date = New Date(datarical.Year, datarical.Month, 1)
                datarical = firstDayNextMonth.AddDays(-1)
                For index As Long = 0 To difdate
                    If arresta = True Then Exit For

                    If datarical > alpatcqc.MyDate.Text Then datarical = alpatcqc.MyDate.Text
                    For s As Integer = 1 To dstatorichiesta.Items.Count - 1

                        If arresta = True Then Exit For
                        msgattesa.Text = "Ricerca DUPLICATI e CONVERSIONI dal " + dataricdal.ToShortDateString + " al " + datarical.ToShortDateString
                        msgattesa2.Text = "Stato Richiesta : " + dstatorichiesta.Items(s).ToString
                        attesa.BringToFront()
                        attesa.Visible = True
                        Application.DoEvents()
                        ' ricDUPL is called once per status from item 1 onward for the current
                        ' window. A "FINE" result triggers the stop handler.
                        Dim esitoric As String = ricDUPL(dstatorichiesta.Items(s).ToString, dataricdal, datarical)
                        If eleRicerca.RowCount > 0 Then lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE " + eleRicerca.Rows.Count.ToString
                        If eleRicerca.RowCount > 0 Then eleRicerca.FirstDisplayedCell = eleRicerca.Item("elesitorecupero", 0)
                        If esitoric = "FINE" Then
                            btnStoppa_Click(btnStoppa, New System.EventArgs)
                        End If
                        If arresta = True Then Exit For

                    Next
                    If arresta = True Then Exit For
                    dataricdal = DateAdd("d", 1, datarical)
                    datarical = DateAdd("m", 1, dataricdal)
                    firstDayNextMonth = New Date(datarical.Year, datarical.Month, 1)
                    datarical = firstDayNextMonth.AddDays(-1)

                Next
            Else
                ' This single-window path searches the whole typed range once per status.
                For s As Integer = 1 To dstatorichiesta.Items.Count - 1
                    If arresta = True Then Exit For
                    attesa.BringToFront()
                    msgattesa.Text = "Ricerca DUPLICATI e CONVERSIONI dal " + dataricdal.ToShortDateString + " al " + datarical.ToShortDateString
                    msgattesa2.Text = "Stato Richiesta : " + dstatorichiesta.Items(s).ToString
                    attesa.BringToFront()
                    attesa.Visible = True
                    Application.DoEvents()
                    Dim esitoric As String = ricDUPL(dstatorichiesta.Items(s).ToString, dataricdal, datarical)
                    If eleRicerca.RowCount > 0 Then lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE " + eleRicerca.Rows.Count.ToString
                    If eleRicerca.RowCount > 0 Then eleRicerca.FirstDisplayedCell = eleRicerca.Item("elesitorecupero", 0)
                    If esitoric = "FINE" Then
                        btnStoppa_Click(btnStoppa, New System.EventArgs)
                    End If
                    If arresta = True Then Exit For
                Next
            End If
            If arresta = False Then
                commgecax = New MySqlCommand
                Dim qry As String = ""
                Dim dt As New DataTable
                messag = ""
                Try
                    Using conngeca As New MySqlConnection(strMySqlConn)
                        conngeca.Open()
                        commgecax.Connection = conngeca
                        ' Backward removal again keeps the remaining indices valid. Here the
                        ' protocol is looked up in the duplicati table.
                        For ricrow As Integer = eleRicerca.RowCount - 1 To 0 Step -1
                            qry = "select protocollo from duplicati where protocollo = @protocollo"
                            dt = New DataTable
                            commgecax.CommandText = qry
                            commgecax.Parameters.Clear()
                            commgecax.Parameters.AddWithValue("@protocollo", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString)
                            Using reader As MySqlDataReader = commgecax.ExecuteReader
                                dt.Load(reader)
                            End Using
                            If dt.Rows.Count > 0 Then eleRicerca.Rows.RemoveAt(ricrow)
                            dt.Dispose()
                        Next
                        ' The sort, credential copy and 1-based numbering follow the same steps as
                        ' for renewals.
                        eleRicerca.Sort(New ConfrontaDataRec())
                        For i As Integer = 0 To eleRicerca.RowCount - 1
                            eleRicerca.Item("eleutente", i).Value = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elepassword", i).Value = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elenumero", i).Value = i + 1
                        Next
                        lRisultatiTOT.Text = lRisultatiTOT.Text + " - DA RECUPERARE PERCHE' NON PRESENTI IN GARBETO " + eleRicerca.Rows.Count.ToString
                        If arresta = True Then Exit Sub
                        For ricrow As Integer = 0 To eleRicerca.RowCount - 1
                            If arresta = True Then Exit For

                            Dim msot As String
                            ' A reason of "MILITARE" or "ESTERA" marks the row as a conversion,
                            ' and any other reason as a duplicate. The resulting code drives both
                            ' the wait text and the mode passed to visualizzarich.
                            If eleRicerca.Item("elemotivo", ricrow).Value.ToString = "MILITARE" Or eleRicerca.Item("elemotivo", ricrow).Value.ToString = "ESTERA" Then
                                msot = "CONV"
                            Else
                                msot = "DUPL"
                            End If
                            If arresta = True Then Exit For
                            If msot = "CONV" Then msgattesa.Text = "Recupero CONVERSIONE Protocollo " + eleRicerca.Item("eleprotocollo", ricrow).Value.ToString + " del " + eleRicerca.Item("eledatarec", ricrow).Value.ToString
                            If msot = "DUPL" Then msgattesa.Text = "Recupero DUPLICATO Protocollo " + eleRicerca.Item("eleprotocollo", ricrow).Value.ToString + " del " + eleRicerca.Item("eledatarec", ricrow).Value.ToString
                            msgattesa2.Text = "di  : " + eleRicerca.Item("elecognome", ricrow).Value.ToString + " " + eleRicerca.Item("elenome", ricrow).Value.ToString
                            attesa.BringToFront()
                            attesa.Visible = True
                            Application.DoEvents()
                            ' Recovery is requested with the kind "PATENTE" and the per-row "CONV"
                            ' or "DUPL" code in place of the fixed mode used for renewals.
                            Dim esitoric As String = visualizzarich("PATENTE", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString, eleRicerca.Item("eleutente", ricrow).Value.ToString, eleRicerca.Item("elepassword", ricrow).Value.ToString, msot, codautos.SelectedIndex - 1, codautos.SelectedItem, ricrow)

                            If esitoric = "FINE" Then
                                btnStoppa_Click(btnStoppa, New System.EventArgs)
                            End If
                            If arresta = True Then Exit For
                        Next
                    End Using
                Catch ex As Exception
                    ' Errors from any step inside the Try are kept and reported only after the
                    ' connection has been closed.
                    messag = "Errore Connessione Archivi :" & vbLf & ex.Message
                End Try
                ' In this branch the command disposal, the error dialog and the form re-enable all
                ' happen only when the run was not stopped.
                If arresta = False Then
                    commgecax.Dispose()
                    If messag <> "" Then
                        msgeca.avviso.Text = messag
                        msgeca.ShowDialog()
                    End If
                    attesa.Visible = False
                    Base.Enabled = True

                End If
            End If
        ElseIf ListTipi.SelectedIndex = 6 Then ' CQC
            ' The wait panel is shown before the columns are rearranged, so the form is covered
            ' from the start of the CQC search.
            Base.Enabled = False
            attesa.BringToFront()
            attesa.Visible = True

            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 130
            eleRicerca.Columns("elenome").Width = 130
            eleRicerca.Columns("eledatarec").Visible = False
            eleRicerca.Columns("elestato").Visible = False
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = True
            eleRicerca.Columns("elestatodata").Visible = True
            eleRicerca.Columns("eleanomalia").Visible = True
            eleRicerca.Columns("elepagam").Visible = False
            ' CQC searches are not split into months. Each selected status is searched once over
            ' the whole typed range.
            Dim dataricdal As Date = CDate(dalpatcqc.MyDate.Text)
            Dim datarical As Date = CDate(alpatcqc.MyDate.Text)
            ' Only status positions 1, 7 and 10 are searched. qstatorichiestacod and
            ' qstatorichiesta are read at the same index, so the two lists must stay in the same
            ' order. The first supplies the code and the second the label shown.
            For s As Integer = 1 To qstatorichiestacod.Items.Count - 1
                If s = 1 Or s = 7 Or s = 10 Then
                    If arresta = True Then Exit For
                    attesa.BringToFront()
                    msgattesa.Text = "Ricerca PATENTI CQC dal " + dataricdal.ToShortDateString + " al " + datarical.ToShortDateString
                    msgattesa2.Text = "Stato Richiesta : " + qstatorichiesta.Items(s).ToString
                    attesa.BringToFront()
                    attesa.Visible = True
                    Application.DoEvents()
                    ' Only the first character of the status code item is passed to ricPatcqc.
                    Dim esitoric As String = ricPatcqc(qstatorichiestacod.Items(s).ToString.Substring(0, 1), dataricdal, datarical)
                    If eleRicerca.RowCount > 0 Then lRisultatiTOT.Text = "TOTALE CORRISPONDENZE TROVATE " + eleRicerca.Rows.Count.ToString
                    If eleRicerca.RowCount > 0 Then eleRicerca.FirstDisplayedCell = eleRicerca.Item("elesitorecupero", 0)
                    If esitoric = "FINE" Then
                        btnStoppa_Click(btnStoppa, New System.EventArgs)
                    End If
                    If arresta = True Then Exit For

                End If
            Next
            If arresta = False Then
                commgecax = New MySqlCommand
                Dim qry As String = ""
                Dim dt As New DataTable
                messag = ""
                Try
                    Using conngeca As New MySqlConnection(strMySqlConn)
                        conngeca.Open()
                        commgecax.Connection = conngeca
                        ' Rows whose protocol is already in patenticqc are removed, walking
                        ' backwards so that removals do not skip any rows.
                        For ricrow As Integer = eleRicerca.RowCount - 1 To 0 Step -1
                            qry = "select protocollo from patenticqc where protocollo = @protocollo"
                            dt = New DataTable
                            commgecax.CommandText = qry
                            commgecax.Parameters.Clear()
                            commgecax.Parameters.AddWithValue("@protocollo", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString)
                            Using reader As MySqlDataReader = commgecax.ExecuteReader
                                dt.Load(reader)
                            End Using
                            If dt.Rows.Count > 0 Then eleRicerca.Rows.RemoveAt(ricrow)
                            dt.Dispose()
                        Next
                        eleRicerca.Sort(New ConfrontaDataRec())
                        For i As Integer = 0 To eleRicerca.RowCount - 1
                            eleRicerca.Item("eleutente", i).Value = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elepassword", i).Value = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
                            eleRicerca.Item("elenumero", i).Value = i + 1
                        Next
                        lRisultatiTOT.Text = lRisultatiTOT.Text + " - DA RECUPERARE PERCHE' NON PRESENTI IN GARBETO " + eleRicerca.Rows.Count.ToString
                        If arresta = True Then Exit Sub
                        For ricrow As Integer = 0 To eleRicerca.RowCount - 1
                            If arresta = True Then Exit For
                            ' The record date shown in the wait text comes from the grid's
                            ' eledatarec column, even though that column is hidden in this layout.
                            msgattesa.Text = "Recupero PATENTE CQC Protocollo " + eleRicerca.Item("eleprotocollo", ricrow).Value.ToString + " del " + eleRicerca.Item("eledatarec", ricrow).Value.ToString
                            msgattesa2.Text = "di  : " + eleRicerca.Item("elecognome", ricrow).Value.ToString + " " + eleRicerca.Item("elenome", ricrow).Value.ToString
                            attesa.BringToFront()
                            attesa.Visible = True
                            Application.DoEvents()
                            ' The CQC recovery passes "PATENTECQC" both as the kind and as the
                            ' mode, together with the row's protocol and credentials and the
                            ' school and row indices.
                            Dim esitoric As String = visualizzarich("PATENTECQC", eleRicerca.Item("eleprotocollo", ricrow).Value.ToString, eleRicerca.Item("eleutente", ricrow).Value.ToString, eleRicerca.Item("elepassword", ricrow).Value.ToString, "PATENTECQC", codautos.SelectedIndex - 1, codautos.SelectedItem, ricrow)

                            If esitoric = "FINE" Then
                                btnStoppa_Click(btnStoppa, New System.EventArgs)
                            End If
                            If arresta = True Then Exit For
                        Next
                    End Using
                Catch ex As Exception
                    messag = "Errore Connessione Archivi :" & vbLf & ex.Message
                End Try
                ' As in the duplicates branch, cleanup and re-enabling run only after a run that
                ' finished without a stop.
                If arresta = False Then
                    commgecax.Dispose()
                    If messag <> "" Then
                        msgeca.avviso.Text = messag
                        msgeca.ShowDialog()
                    End If
                    attesa.Visible = False
                    Base.Enabled = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A change of school in autEsami reloads through caricarinnovi("RE"), but only while the
    ''' PANESAMI panel is visible. Otherwise the selection change has no effect.
    ''' </summary>
    Private Sub autEsami_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles autEsami.SelectedIndexChanged
        If PANESAMI.Visible = True Then caricarinnovi("RE")

    End Sub
    Private Sub eleIscritti_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eleIscritti.CellContentClick


    End Sub
    Private Sub base_Paint(sender As Object, e As PaintEventArgs) Handles Base.Paint


    End Sub

End Class
