' Validates and saves one driving lesson for the candidate in codicecandidatoricerca when the
' confirm button is pressed, then rebuilds the lesson grid from the database. The handler checks
' the form fields against the twelve-row grid eleGuide (rows 0-3 for module A, 4-7 for B, 8-11 for
' C) for the daily and per-module 120-minute limits and for overlaps. It then queries the guiobb
' table for other candidates' lessons that clash on instructor or vehicle. rigoattuale is 99 for a
' new lesson and otherwise the grid row being edited, which each grid-based total and overlap
' check skips. The write is an upsert inside a transaction on one MySQL connection, followed by a
' grid reload and ricontaore, while any error collected in messag is shown in the msgeca dialog
' instead.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports HtmlAgilityPack
Imports System.Text.Json

Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

#Region "Metodi"


    ''' <summary>
    ''' Each check stops at the first failure with a message and focus on the offending control, so
    ''' nothing reaches the database until all input checks pass.
    ''' </summary>
    Private Sub btnConfOsp_Click(sender As System.Object, e As System.EventArgs) Handles btnConfOsp.Click
        ' The module must be chosen only when adding (rigoattuale 99); index 0 of Modgui counts as
        ' no choice.
        If rigoattuale = 99 Then
            If Modgui.SelectedIndex = 0 Then
                MsgBox("Selezionare il tipo guida ('Modulo').")
                Modgui.Focus()
                Exit Sub
            End If
        End If
        ' The masked date control shows this literal pattern when nothing has been typed.
        If datagui.MyDate.Text = "  /  /    " Then
            MsgBox("Digitare la 'Data Guida'.")
            datagui.Focus()
            Exit Sub
        End If

        ' Index 0 is the placeholder entry; durations are read throughout as the first three
        ' characters of the selected item, taken as minutes.
        If duratagui.SelectedIndex = 0 Then
            MsgBox("Selezionare la 'Durata Guida'")
            duratagui.Focus()
            Exit Sub
        End If

        If IsDate(oraigui.Text) = False Then
            MsgBox("L'ora digitata non è valida.")
            oraigui.Focus()
            Exit Sub
        End If

        Try
            ' IsDate has already accepted the text; a dot separator is turned into a colon, so
            ' 14.30 parses as 14:30:00.
            Dim inizioGuida As TimeSpan = TimeSpan.Parse(oraigui.Text.Replace("."c, ":"c))
            Dim durata As TimeSpan = TimeSpan.FromMinutes(CDbl(duratagui.SelectedItem.ToString.Substring(0, 3)))

            ' Calcola la fine della guida includendo la durata
            Dim fineGuida As TimeSpan = inizioGuida.Add(durata)

            ' Per le guide che iniziano dopo le 21:30 verifica che la fine non passi la mezzanotte
            If inizioGuida > TimeSpan.Parse("21:30:00") Then
                ' The hh format prints only the hour within the day and drops any day count. A
                ' lesson starting at 23:00 for 90 minutes ends at 1.00:30 and prints 00:30, and
                ' 00:30 < 23:00 rejects it. Starts at or before 21:30 are not checked here.
                If TimeSpan.Parse(fineGuida.ToString("hh\:mm")) < inizioGuida Then
                    MessageBox.Show("La guida deve concludersi nella stessa giornata di inizio.")
                    oraigui.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any parse or conversion failure in the block above ends here, including a duration
            ' item whose first three characters are not a number.
            MessageBox.Show("L'ora inserita non è valida.")
            oraigui.Focus()
            Exit Sub
        End Try

        If Trim(targagui.Text) = "" Then
            MsgBox("Digitare il 'Numero Targa'.")
            targagui.Focus()
            Exit Sub
        End If

        ' Plates shorter than six characters after trimming are rejected; the same trimmed text is
        ' what gets saved and compared with other lessons.
        If Len(Trim(targagui.Text)) < 6 Then
            MsgBox("Il 'Numero Targa' digitato non è valido.")
            targagui.Focus()
            Exit Sub
        End If

        If Trim(cogistrgui.Text) = "" Then
            MsgBox("Digitare il 'Cognome Istruttore'.")
            cogistrgui.Focus()
            Exit Sub
        End If

        If Trim(nomistrgui.Text) = "" Then
            MsgBox("Digitare il 'Nome Istruttore'.")
            nomistrgui.Focus()
            Exit Sub
        End If

        ' conto i minuti di guida già registrati in quella data 
        Dim tottempgui As Double
        'per le guide che non si sovrappongono covolgo 
        'tutta la matrice per valutare le ore giornaliere stabilite in 120 minuti totali
        tottempgui = CDbl(duratagui.SelectedItem.ToString.Substring(0, 3).ToString.Trim)
        ' The daily total starts with the new lesson's minutes and adds each other grid row on the
        ' same date, stopping as soon as it passes 120. With a new 60-minute lesson and existing
        ' rows of 45 and 30 minutes that day, the sum reaches 135 at the second row, which is then
        ' selected.
        For t As Integer = 0 To eleGuide.RowCount - 1
            If Not IsNothing(eleGuide("eledata", t).Value) Then
                ' Both sides go through CDate, so dates are compared as dates; the edited row is
                ' left out so its old duration is not counted twice.
                If CDate(eleGuide("eledata", t).Value.ToString) = CDate(datagui.MyDate.Text) _
                    And Not rigoattuale = t Then
                    tottempgui += eleGuide("eledurata", t).Value

                    If tottempgui > 120 Then
                        eleGuide.ClearSelection()
                        eleGuide.CurrentCell = eleGuide.Item(0, t)
                        eleGuide.CurrentRow.Selected = True
                        MsgBox("Attenzione non è possibile registrare più di 2 ore di guida al giorno.")
                        Exit Sub
                    End If
                End If
            End If
        Next
        ' Verifico per modulo che le guide non covolgano piuù di 120 minuti
        ' controllo che la guida digitata non sia nella stessa fascia oraria di guide già digitate
        ' e in caso rifiuto il dato
        Dim limprog As Integer = 0

        ' Only the four rows of the chosen module are summed, leaving out the edited row, and each
        ' partial sum plus the new duration must stay within 120 minutes. With rows of 60 and 30
        ' and a new 45, the second step gives 135 and the save stops. The same loops record in
        ' limprog the first empty row of the block as a 1-based progressive.
        Dim temguida As Double = 0 'controllo per modulo se la durata complessiva supera i centoventi minuti 
        ' The first three characters of the module item, quotes included, identify the module;
        ' rows 0-3 belong to 'A', so an empty row 2 gives progressive 3. If all four rows are
        ' filled, limprog stays 0.
        If Modgui.SelectedItem.ToString.Substring(0, 3) = "'A'" Then
            For j As Integer = 0 To 3
                If IsNothing(eleGuide("eledata", j).Value) Then
                    If limprog = 0 Then limprog = j + 1
                Else
                    If Not rigoattuale = j Then
                        temguida += CDbl(eleGuide("eledurata", j).Value)
                        If temguida + duratagui.SelectedItem.ToString.Substring(0, 3).ToString.Trim > 120 Then
                            MsgBox("La durata complessiva del Modulo 'A' (Guida Notturna), supera i 120 minuti previsti (2 ore).")
                            duratagui.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If

        If Modgui.SelectedItem.ToString.Substring(0, 3) = "'B'" Then
            ' Rows 4-7 hold module 'B'; subtracting 3 maps row 4 to progressive 1 and row 7 to 4.
            For j As Integer = 4 To 7
                If IsNothing(eleGuide("eledata", j).Value) Then
                    If limprog = 0 Then limprog = j - 3
                Else
                    If Not rigoattuale = j Then
                        temguida += CDbl(eleGuide("eledurata", j).Value)
                        If temguida + duratagui.SelectedItem.ToString.Substring(0, 3).ToString.Trim > 120 Then
                            MsgBox("La durata complessiva del Modulo 'B' (Guida Extraurbana), supera i 120 minuti previsti (2 ore).")
                            duratagui.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If

        If Modgui.SelectedItem.ToString.Substring(0, 3) = "'C'" Then
            ' Rows 8-11 hold module 'C'; subtracting 7 maps row 8 to progressive 1.
            For j As Integer = 8 To 11
                If IsNothing(eleGuide("eledata", j).Value) Then
                    If limprog = 0 Then limprog = j - 7
                Else
                    If Not rigoattuale = j Then
                        temguida += CDbl(eleGuide("eledurata", j).Value)
                        If temguida + duratagui.SelectedItem.ToString.Substring(0, 3).ToString.Trim > 120 Then
                            MsgBox("La durata complessiva del Modulo 'C' (Guida Autostrada), supera i 120 minuti previsti (2 ore).")
                            duratagui.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If

        ' Formatting to HH:mm:ss and converting back drops any date, so co and cof, and ro and rof
        ' below, compare as times of day only. An end past midnight would wrap to an early hour;
        ' the check near the top rejects such ends for starts after 21:30.
        Dim co As DateTime = CDate(Format(CDate(oraigui.Text), "HH:mm:ss"))
        Dim cof As DateTime = CDate(Format(co.AddMinutes(CDbl(duratagui.SelectedItem.ToString.Substring(0, 3))), "HH:mm:ss"))
        For t As Integer = 0 To eleGuide.RowCount - 1
            If Not IsNothing(eleGuide("eledata", t).Value) Then
                If Not rigoattuale = t Then
                    ' Only rows on the same date with both times filled take part; the date cell
                    ' is compared with the typed date text.
                    If eleGuide("eledata", t).Value = datagui.MyDate.Text And Not IsNothing(eleGuide("eleoraini", t).Value) And Not IsNothing(eleGuide("eleorafine", t).Value) Then
                        Dim ro As DateTime = CDate(Format(CDate(eleGuide("eleoraini", t).Value), "HH:mm:ss"))
                        Dim rof As DateTime = CDate(Format(CDate(eleGuide("eleorafine", t).Value), "HH:mm:ss"))

                        ' A lesson counts as overlapping if it starts inside the existing one,
                        ' ends inside it, or covers it. With an existing lesson from 10:00 to
                        ' 11:00, a new one from 11:00 to 12:00 is not flagged because co < rof fails.
                        ' A new one from 09:00 to 10:00 is not flagged because cof > ro fails.
                        If (co >= ro And co < rof) _
                        Or (co <= ro And cof > ro And cof <= rof) _
                        Or (co < ro And cof > rof) Then
                            ' Any answer other than Yes, including Cancel, abandons the save and
                            ' selects the conflicting row; Yes moves on to the next row, so each
                            ' overlap asks separately.
                            If MsgBox("Attenzione la guida digitata si sovrappone alla guida del 'Modulo " & eleGuide("elemodulo", t).Tag & ", progressivo ' " & eleGuide("eleprogr", t).Value & "'. Si vuole comunque aggiungerla ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                eleGuide.ClearSelection()
                                eleGuide.CurrentCell = eleGuide.Item(0, t)
                                eleGuide.CurrentRow.Selected = True
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' Receives the other candidates' lessons that overlap the new time on the same date.
        Dim dttguida As New DataTable
        ' ricerco se il veicolo è in uso ad un istruttore

        Dim vcogistruttore, vnomeistruttore, vpLaPer, vavviso As String
        vcogistruttore = ""
        vnomeistruttore = ""
        vpLaPer = "."
        vavviso = ""

        ' A non-empty messag blocks the save and is shown in msgeca at the end.
        messag = ""
        commgeca = New MySqlCommand

        Try
            Using cngeca As New MySqlConnection(strMySqlConn)
                cngeca.Open()

                Dim dataGuida As Date = CDate(datagui.MyDate.Text)
                Dim querySelectCoincidenze As String = "select " _
                                  & "iscritti_cod_ana, cognome, nome, orain, orafi, targa" _
                      & " from guiobb WHERE " _
                      & " orain is not null and orafi is not null and cognome is not null and nome is not null and datag Is Not null And datag = @datag" _
                                  & " and iscritti_cod_ana <> @codcand"
                ' This finds other candidates' lessons that start within [co, cof), or that start
                ' before co and end after co.
                querySelectCoincidenze &= " and (orain >= @co and orain < @cof or orain < @co and orafi > @co) order by iscritti_cod_ana"

                commgeca.Connection = cngeca
                commgeca.CommandText = querySelectCoincidenze
                ' The date goes in as yyyy-MM-dd text and the times as the string form of co and
                ' cof. The candidate's own lessons are excluded by code, since the grid checks
                ' above already covered them.
                commgeca.Parameters.AddWithValue("@datag", Format(dataGuida, "yyyy-MM-dd"))
                commgeca.Parameters.AddWithValue("@codcand", codicecandidatoricerca)
                commgeca.Parameters.AddWithValue("@co", CStr(co))
                commgeca.Parameters.AddWithValue("@cof", CStr(cof))
                Try
                    ' The reader is consumed into a DataTable and closed before the same command
                    ' and connection run the name lookup.
                    Using myReader As MySqlDataReader = commgeca.ExecuteReader
                        dttguida.Load(myReader)
                    End Using
                    ' stessoist, vitrov and trovato record which of the three kinds of clash was
                    ' found.
                    Dim trovato, vitrov, stessoist As Boolean
                    Dim vProgrdatLaInse As Integer
                    'Prima di tutto verifico  se c'è uno stesso  istruttore che è impegnato con altro candidato nella stessa data nello stesso
                    'periodo in cui inserirei la lezione
                    trovato = False
                    vitrov = False
                    stessoist = False
                    vProgrdatLaInse = 0
                    If dttguida.Rows.Count > 0 Then
                        ' Each row is classed in order of precedence: same instructor with the
                        ' same plate, else same plate with any instructor, else same instructor
                        ' with another plate. The loop stops at the first row matching any of
                        ' them, so the first such row in candidate-code order decides the message.
                        ' Rows matching none are passed over.
                        For k As Integer = 0 To dttguida.Rows.Count - 1
                            If dttguida.Rows(k)("cognome").ToString = Trim(cogistrgui.Text) And _
                                dttguida.Rows(k)("nome").ToString = Trim(nomistrgui.Text) _
                                And dttguida.Rows(k)("targa").ToString = Trim(targagui.Text) Then
                                vavviso = "L'istruttore " & dttguida.Rows(k)("cognome").ToString & " " & dttguida.Rows(k)("nome").ToString _
                                                    & ", il " & datagui.MyDate.Text _
                                           & " dalle " & Format(CDate(dttguida.Rows(k)("orain").ToString), "HH:mm") & " alle " & Format(CDate(dttguida.Rows(k)("orafi").ToString), "HH:mm") _
                                           & " con il veicolo targato " & dttguida.Rows(k)("targa").ToString _
                                                    & " era impegnato con un altro candidato "
                                stessoist = True
                                ' The conflicting candidate's code is kept to look up the name
                                ' shown in the warning.
                                vProgrdatLaInse = CInt(dttguida.Rows(k)("iscritti_cod_ana"))
                                Exit For
                            Else
                                'quando non individuo una stessa coincidenza di istruttore cerco 
                                'coincidenza di veicolo assegnato ad altro istruttore sempre nello stesso periodo
                                If dttguida.Rows(k)("targa").ToString = Trim(targagui.Text) Then
                                    vitrov = True
                                    vavviso = "Il veicolo targato " & dttguida.Rows(k)("targa").ToString _
                                            & ", il " & datagui.MyDate.Text _
                                           & " dalle " & Format(CDate(dttguida.Rows(k)("orain").ToString), "HH:mm") & " alle " & Format(CDate(dttguida.Rows(k)("orafi").ToString), "HH:mm") _
                                                    & ",  era " & "in".ToLower & " uso all'istruttore " _
                                                    & dttguida.Rows(k)("cognome").ToString & " " _
                                           & dttguida.Rows(k)("nome").ToString & " con un altro candidato "
                                    vProgrdatLaInse = CInt(dttguida.Rows(k)("iscritti_cod_ana"))
                                    Exit For
                                Else
                                    ' Se trovo lo stesso ma che non è mio allora appartiene ad altro candidato
                                    ' nello stesso giorno in quel periodo
                                    If dttguida.Rows(k)("cognome").ToString = Trim(cogistrgui.Text) And _
                                         dttguida.Rows(k)("nome").ToString = Trim(nomistrgui.Text) Then
                                        trovato = True
                                        vavviso = "L'istruttore " & dttguida.Rows(k)("cognome").ToString & " " & dttguida.Rows(k)("nome").ToString _
                                                            & ", il " & datagui.MyDate.Text _
                                           & " dalle " & Format(CDate(dttguida.Rows(k)("orain").ToString), "HH:mm") & " alle " & Format(CDate(dttguida.Rows(k)("orafi").ToString), "HH:mm") _
                                                            & " era impegnato con un altro candidato "
                                        vProgrdatLaInse = CInt(dttguida.Rows(k)("iscritti_cod_ana"))
                                        Exit For
                                    End If
                                End If

                            End If
                        Next

                        If (stessoist Or vitrov Or trovato) Then
                            Dim dttcand As New DataTable

                            ' The command still carries the earlier parameters; @codana is added
                            ' alongside them before the lookup runs.
                            Dim querySelectCognome As String = "select cogn, nom from iscritti WHERE cod_ana = @codana"
                            commgeca.CommandText = querySelectCognome
                            commgeca.Parameters.AddWithValue("@codana", vProgrdatLaInse)
                            Using myReader As MySqlDataReader = commgeca.ExecuteReader
                                dttcand.Load(myReader)
                            End Using
                            If dttcand.Rows.Count > 0 Then
                                vcogistruttore = dttcand.Rows(0).Item("cogn").ToString
                                vnomeistruttore = dttcand.Rows(0).Item("nom").ToString
                            End If
                            ' Only when both parts of the name are present does the warning end
                            ' with the surname and name in brackets.
                            If Not Trim(vcogistruttore) = "" And Not Trim(vnomeistruttore) = "" Then
                                vpLaPer = "(" & Trim(vcogistruttore) & " " & Trim(vnomeistruttore) & ")."
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' A failure while checking sets messag, which skips the save below even though
                    ' the connection is still open.
                    messag = "Errore durante la verifica di sovrapposizione delle guide :" & ControlChars.Lf + ex.Message
                End Try

                ' Answering Yes clears vavviso and lets the save go ahead. No or Cancel keep it,
                ' so nothing is written and the edit group stays open at the end.
                If Not vavviso = "" Then
                    If MsgBox("Attenzione." & vavviso & vpLaPer & " Si desidera confermare comunuque ? ", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                        vavviso = ""
                    End If
                End If

                If messag = "" And vavviso = "" Then
                    Try
                        ' The insert runs in a transaction so a failed write can be rolled back
                        ' before anything is kept.
                        OleDbTran = cngeca.BeginTransaction
                        commgeca.Transaction = OleDbTran

                        ' With on duplicate key update, a row that clashes with an existing unique
                        ' key overwrites that row's columns with the new values instead of failing
                        ' with a duplicate-key error.
                        querySelectCoincidenze = "INSERT INTO guiobb (iscritti_cod_ana, progr, tipo, datag, orain, orafi, targa, uffi, cognome, nome) VALUES (?,?,?,?,?,?,?,?,?,?)  on duplicate key update "
                        querySelectCoincidenze += "iscritti_cod_ana=VALUES(iscritti_cod_ana),progr=VALUES(progr), tipo=VALUES(tipo),datag=VALUES(datag), orain=VALUES(orain), orafi=VALUES(orafi), targa=VALUES(targa), uffi=VALUES(uffi), cognome=VALUES(cognome), nome=VALUES(nome)"

                        commgeca.CommandText = querySelectCoincidenze
                        ' The ? markers are filled by position, so these Add calls must stay in
                        ' the column order of the VALUES list; the order in which values are
                        ' assigned afterwards does not matter.
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                        commgeca.Parameters.Add("@progr", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@tipo", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@datag", MySqlDbType.Date)
                        commgeca.Parameters.Add("@orain", MySqlDbType.Time)
                        commgeca.Parameters.Add("@orafi", MySqlDbType.Time)
                        commgeca.Parameters.Add("@targa", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@uffi", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@cognome", MySqlDbType.VarChar)
                        commgeca.Parameters.Add("@nome", MySqlDbType.VarChar)

                        commgeca.Parameters("@iscritti_cod_ana").Value = codicecandidatoricerca
                        ' A new lesson takes the first free progressive of its module found above;
                        ' an edit keeps the progressive of the grid's current row.
                        If rigoattuale = 99 Then ' È un inserimento
                            commgeca.Parameters("@progr").Value = limprog
                        Else
                            commgeca.Parameters("@progr").Value = eleGuide.Item("eleprogr", eleGuide.CurrentRow.Index).Value.ToString
                        End If

                        commgeca.Parameters("@datag").Value = Format(CDate(datagui.MyDate.Text), "yyyy-MM-dd")
                        ' The short time text of co and cof is parsed back into a TimeSpan for the
                        ' time columns.
                        commgeca.Parameters("@orain").Value = TimeSpan.Parse(co.ToShortTimeString)
                        commgeca.Parameters("@orafi").Value = TimeSpan.Parse(cof.ToShortTimeString)
                        ' The module letter is stored without quotes, so 'A' becomes A, matching
                        ' the tipo values the reload below tests.
                        commgeca.Parameters("@tipo").Value = Modgui.SelectedItem.ToString.Substring(0, 3).Replace("'", "")
                        commgeca.Parameters("@targa").Value = targagui.Text.Trim
                        ' The office value comes from the pref column of the menu form's
                        ' driving-school grid at autoscuolaindex.
                        commgeca.Parameters("@uffi").Value = frmmenu.dAutoscuole("pref", autoscuolaindex).Value
                        commgeca.Parameters("@cognome").Value = cogistrgui.Text.Trim
                        commgeca.Parameters("@nome").Value = nomistrgui.Text.Trim
                        commgeca.ExecuteNonQuery()


                        ' The commit comes before the reload, so a later reload error leaves the
                        ' lesson saved but still reports messag and keeps the group open.
                        OleDbTran.Commit()
                        ' The reload needs a command of its own: the insert's positional (?) parameters
                        ' leave this one refusing the named @codcand, and its transaction is closed.
                        commgeca = New MySqlCommand With {.Connection = cngeca}
                        '
                        ' Ricarico la griglia nel caso di deinserimento di una occupazione e successiva conferma prima di aver effettuato un nuovo inserimento


                        Dim dttguida2 As New DataTable
                        Try
                            Call azzerariche()
                            dttguida2 = New DataTable
                            ' All of the candidate's lessons are read back, ordered by tipo
                            ' descending then by date, and each is placed in its grid slot.
                            querySelectCoincidenze = "select * from guiobb WHERE iscritti_cod_ana = @codcand" _
                                  & " order by TIPO DESC, datag asc "
                            commgeca.CommandText = querySelectCoincidenze
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.AddWithValue("@codcand", codicecandidatoricerca)

                            Using myReader As MySqlDataReader = commgeca.ExecuteReader
                                dttguida2.Load(myReader)
                            End Using

                            Dim trigo As Integer = 0
                            Dim conta As Integer = 0
                            If dttguida2.Rows.Count > 0 Then
                                For j As Integer = 0 To dttguida2.Rows.Count - 1
                                    ' Rows missing a date, type or progressive are skipped and not
                                    ' counted; conta stops the loop after twelve placed rows, the
                                    ' size of the grid.
                                    If Not dttguida2.Rows(j).IsNull("datag") And Not dttguida2.Rows(j).IsNull("tipo") _
                                    And Not dttguida2.Rows(j).IsNull("progr") Then
                                        conta += 1
                                        If dttguida2.Rows(j)("tipo") = "A" Then
                                            ' The slot is the progressive minus 1 for A, plus 3
                                            ' for B and plus 7 for C, reversing the mapping used
                                            ' for limprog; tipo B with progressive 2 lands in row
                                            ' 5.
                                            trigo = CDbl(dttguida2.Rows(j)("progr").ToString) - 1
                                            eleGuide("elemodulo", trigo).Value = New Bitmap(My.Resources.notturna)
                                            eleGuide("elelettera", trigo).Value = "A"
                                        End If
                                        If dttguida2.Rows(j)("tipo") = "B" Then
                                            trigo = CDbl(dttguida2.Rows(j)("progr").ToString) + 3
                                            eleGuide("elemodulo", trigo).Value = New Bitmap(My.Resources.extraurbana)
                                            eleGuide("elelettera", trigo).Value = "B"
                                        End If
                                        If dttguida2.Rows(j)("tipo") = "C" Then
                                            trigo = CDbl(dttguida2.Rows(j)("progr").ToString) + 7
                                            eleGuide("elemodulo", trigo).Value = New Bitmap(My.Resources.AUTOSTRADA)
                                            eleGuide("elelettera", trigo).Value = "C"
                                        End If
                                        eleGuide("eledata", trigo).Value = Format(dttguida2.Rows(j)("datag"), "dd/MM/yyyy")
                                        eleGuide("idguida", trigo).Value = dttguida2.Rows(j)("idguiobb")
                                        eleGuide("eleprogr", trigo).Value = dttguida2.Rows(j)("progr").ToString

                                        If Not dttguida2.Rows(j).IsNull("uffi") Then
                                            eleGuide("eleup", trigo).Value = dttguida2.Rows(j)("uffi").ToString ' riguarda la sede di esame
                                        End If
                                        ' Every placed row gets the code currently shown in
                                        ' lcodaut, not a value read from the table.
                                        eleGuide("elecodaut", trigo).Value = lcodaut.Text

                                        If Not dttguida2.Rows(j).IsNull("cognome") Then
                                            eleGuide("elecognome", trigo).Value = dttguida2.Rows(j)("cognome").ToString
                                        End If
                                        If Not dttguida2.Rows(j).IsNull("nome") Then
                                            eleGuide("elenome", trigo).Value = dttguida2.Rows(j)("nome").ToString
                                        End If

                                        If Not dttguida2.Rows(j).IsNull("targa") Then
                                            eleGuide("eletarga", trigo).Value = dttguida2.Rows(j)("targa").ToString
                                        End If

                                        If Not dttguida2.Rows(j).IsNull("orain") Then
                                            eleGuide("eleoraini", trigo).Value = Format(CDate(dttguida2.Rows(j)("orain").ToString), "HH:mm")
                                        End If
                                        If Not dttguida2.Rows(j).IsNull("orafi") Then
                                            eleGuide("eleorafine", trigo).Value = Format(CDate(dttguida2.Rows(j)("orafi").ToString), "HH:mm")
                                        End If

                                        'eledurata
                                        If Not dttguida2.Rows(j).IsNull("orain") And Not dttguida2.Rows(j).IsNull("orafi") Then
                                            ' Duration in minutes is recomputed from the stored
                                            ' times; 09:15 to 10:45 gives 90, the value the limit
                                            ' checks above sum.
                                            Dim datainizioguida As Date = Format(CDate(dttguida2.Rows(j)("orain").ToString), "HH:mm")
                                            Dim datafineguida As Date = Format(CDate(dttguida2.Rows(j)("orafi").ToString), "HH:mm")
                                            Dim duration As Integer = 0
                                            duration = DateDiff("n", datainizioguida, datafineguida)
                                            eleGuide("eledurata", trigo).Value = duration
                                        End If

                                        If conta = 12 Then Exit For
                                    End If
                                Next
                            End If
                        Catch exp As Exception
                            messag = "Errore durante il caricamento delle guide dopo aver effettuato il salvataggio :" & ControlChars.Lf + exp.Message
                        End Try
                    Catch exp As Exception
                        messag = "Errore durante il salvataggio della guida :" & ControlChars.Lf + exp.Message
                        Try
                            ' A rollback failure is ignored so the save error in messag is the one
                            ' reported.
                            OleDbTran.Rollback()
                        Catch
                        End Try
                    End Try
                    ' Runs after both the success and the failure path of the save.
                    OleDbTran.Dispose()
                End If
            End Using
        Catch exp As Exception
            ' Reached when the connection cannot be opened or something outside the inner handlers
            ' fails.
            messag = "Errore Connessione Archivi :" & ControlChars.Lf + exp.Message
        End Try
        ' Disposes whichever command is current, which after a successful save is the one created
        ' for the reload.
        commgeca.Dispose()

        ' Any error keeps the edit group open and skips the recount.
        If Not messag = "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If

        ' The dialog closes only when no warning is pending: hours are recounted, the main area is
        ' enabled again and the edit group is hidden.
        If vavviso = "" Then
            Call ricontaore()
            base.Enabled = True
            GroupGuide.Visible = False
        End If

    End Sub

#End Region

End Class
