' Manages named preset receipt lists, stored as precomp rows with their detail lines in
' dettprecom, and a separate list of free detail items in dettfree. Both are scoped to the value
' in frmmenu.codseri, and a chosen preset can be copied into the current receipt grid. The
' handlers open overlay panels (gbElenchi, frmNomeModello, gbAddDett, gbdettfree), disable the
' panel behind each one, save through MySQL transactions and then reload the affected grid.
' Several pieces of shared state steer this flow: idModello (0 for a new list, a positive id when
' editing), mostrato (blocks selection-driven reloads while grids are rebound) and messag (error
' text shown through msgeca after each operation). In btnElconf_Click, gbdettfree.Visible picks
' the table and gbAddDett's caption picks insert or update.
Imports System.Data.Common
Imports GarbeTo.clsMefop
Imports Newtonsoft.Json
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Linq
Imports System.Net.Mail
Imports GarbeTo.pdftesta
Imports System.Net.Http
Imports System.Net.Http.Json
Imports System.Text.Json
Imports GarbeTo.clsTessera
Imports GarbeTo.clsTransazione
Imports System.Globalization.CultureInfo
Imports Firebase.Database
Imports Firebase.Database.Query
Imports CIE.MRTD.SDK
Imports Newtonsoft.Json.Linq

Partial Public Class cassa
    Inherits Form

    ''' <summary>
    ''' Saves the list name typed in textNomeModello. It first checks that the name is not blank and
    ''' is not already used by another row of eleModelli, then writes it and reloads the lists.
    ''' </summary>
    Private Sub BtmConfNome_Click(sender As Object, e As EventArgs) Handles BtmConfNome.Click
        'controlli
        If textNomeModello.Text.Trim = "" Then
            MsgBox("Digitare il 'NOME' da assegnare all'elenco.")
            textNomeModello.Focus()
            Exit Sub
        End If
        ' In create mode (idModello 0), any grid row with the same name is a clash. The grid value
        ' is compared with the untrimmed text, so a trailing space makes a different name.
        If idModello = 0 Then
            For b As Integer = 0 To eleModelli.RowCount - 1
                If eleModelli("elenomemodello", b).Value.ToString = textNomeModello.Text Then
                    MsgBox("Attenzione il 'NOME ELENCO' digitato risulta già presente. Sceglierne un altro.")
                    textNomeModello.Focus()
                    Exit Sub
                End If
            Next
        Else
            For b As Integer = 0 To eleModelli.RowCount - 1
                ' In edit mode a matching name only clashes when the row's code differs from
                ' idModello, so saving a list under its own current name passes.
                If eleModelli("elenomemodello", b).Value.ToString = textNomeModello.Text And eleModelli("elecodmodello", b).Value <> idModello Then
                    MsgBox("Attenzione il 'NOME ELENCO' digitato risulta già presente. Sceglierne un altro.")
                    textNomeModello.Focus()
                    Exit Sub
                End If
            Next
        End If
        messag = ""
        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim tran As MySqlTransaction
        Dim query As String = ""
        Try
            Using contesto = New MySqlConnection(strMySqlConnS)
                contesto.Open()
                cmd = New MySqlCommand()
                cmd = contesto.CreateCommand()
                tran = contesto.BeginTransaction()
                ' Assegna l'oggetto Comando alla connessione e alla transazione 
                cmd.Connection = contesto
                cmd.Transaction = tran
                Try
                    ' An existing id is upserted: the row is inserted with its key, and on a
                    ' duplicate key nome and dbname are overwritten. A new list omits the key and
                    ' lets the table generate it.
                    If idModello > 0 Then
                        query = "INSERT INTO precomp (idprecomp,nome,dbname) VALUES (?,?,?) ON DUPLICATE KEY UPDATE "
                        query += "nome=values(nome),dbname=VALUES(dbname)"
                    Else
                        query = "INSERT INTO precomp (nome,dbname) VALUES (?,?)"
                    End If

                    cmd.CommandText = query
                    ' Parameters are added in the same order as the ? placeholders, with the id
                    ' first only when it appears in the query.
                    If idModello > 0 Then
                        cmd.Parameters.Add("@idprecomp", MySqlDbType.Int32)
                    End If
                    cmd.Parameters.Add("@nome", MySqlDbType.VarChar)
                    cmd.Parameters.Add("@dbname", MySqlDbType.VarChar)
                    If idModello > 0 Then
                        cmd.Parameters("@idprecomp").Value = idModello
                    End If

                    cmd.Parameters("@nome").Value = textNomeModello.Text
                    cmd.Parameters("@dbname").Value = frmmenu.codseri.Text
                    cmd.ExecuteNonQuery()
                    ' For a new row, @@IDENTITY is read on the same connection and transaction to
                    ' get the generated key. CaricaDatiDettaglio can then move the selection to it
                    ' before idModello is reset below.
                    If idModello = 0 Then
                        cmd.CommandText = "SELECT @@IDENTITY as IDrestituito"
                        idModello = (cmd.ExecuteScalar).ToString
                    End If
                    ' esecuzione della query 
                    tran.Commit()
                Catch ex As Exception
                    Try
                        tran.Rollback()
                    Catch ex1 As Exception

                    End Try
                    messag = "Errore durante il salvataggio del nome modello precompilato :" & vbLf & ex.Message
                End Try
                tran.Dispose()
                cmd.Dispose()
                ' End Using con del comando 
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' Clears the AcceptButton set in btnModModello_Click so Enter no longer triggers this
        ' save. On error the name panel stays open and idModello keeps its value, so a retry takes
        ' the same path.
        AcceptButton = Nothing
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' Closes the name panel, then reloads with mostrato False so rebinding eleModelli does not
        ' fire caricasingoloscontrino. idModello is reset last so the next save counts as new
        ' unless it is set again.
        btnBackNome_Click(btnBackNome, New System.EventArgs())
        mostrato = False
        CaricaDatiDettaglio()
        mostrato = True
        idModello = 0
    End Sub
    ''' <summary>
    ''' Loads the lists for frmmenu.codseri into eleModelli through bs, selecting the row with id
    ''' idModello when it is positive. It then loads the detail lines of the current row into
    ''' eledettagli on the same connection. Any error is gathered in messag and shown once at the
    ''' end.
    ''' </summary>
    Private Sub CaricaDatiDettaglio()
        Dim Query As String = "Select idprecomp, nome from precomp where dbname = @dbname order by nome asc"
        Dim dt As DataTable = New DataTable()
        messag = ""
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            Using contesto = New MySqlConnection(strMySqlConnS)
                contesto.Open()
                cmd.Connection = contesto
                ' Assegna l'oggetto Comando alla connessione e alla transazione 
                cmd.CommandText = Query
                cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                ' imposta il testo di comando (dichiarazione SQL o stored procedure) 
                Try
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        dt.Load(reader)
                    End Using
                    bs.DataSource = dt
                    eleModelli.DataSource = bs
                    If idModello > 0 Then
                        Dim x As Integer = bs.Find("idprecomp", idModello)
                        bs.Position = x
                    End If
                Catch ex As Exception
                    messag = "Errore durante il caricamento dei modelli precompilati :" & vbLf & ex.Message
                End Try
                dt.Dispose()
                ' The detail grid is unbound first, so it stays empty when there are no lists or
                ' the list query failed.
                eledettagli.DataSource = Nothing
                If messag = "" Then
                    If eleModelli.RowCount > 0 Then
                        dt = New DataTable()
                        ' The current list's id is built into the SQL through CInt, and the
                        ' earlier @dbname parameter is cleared because this query has none. Unlike
                        ' caricasingoloscontrino, this query returns no computed totale column.
                        Query = "select * from dettprecom where precomp_idprecomp = " & CInt(eleModelli("elecodmodello", eleModelli.CurrentRow.Index).Value.ToString) & " order by descr ASC"
                        cmd.Parameters.Clear()
                        cmd.CommandText = Query
                        ' imposta il testo di comando (dichiarazione SQL o stored procedure) 
                        Try
                            Using reader As MySqlDataReader = cmd.ExecuteReader()
                                dt.Load(reader)
                            End Using
                            eledettagli.DataSource = dt
                        Catch ex As Exception
                            messag = "Errore durante il caricamento dei dettagli scontrino precompilato :" & vbLf & ex.Message
                        End Try
                        dt.Dispose()
                    End If
                End If
                ' End Using con del comando 
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        cmd.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Opens the lists panel over a disabled base panel. The reload runs with mostrato False so the
    ''' rebinding does not trigger a second detail load.
    ''' </summary>
    Private Sub btnOrEl_Click(sender As Object, e As EventArgs) Handles btnOrEl.Click
        mostrato = False
        CaricaDatiDettaglio()
        gbElenchi.BringToFront()
        gbElenchi.Visible = True
        base.Enabled = False
        mostrato = True
    End Sub

    ''' <summary>
    ''' Opens the detail editor in insert mode, but only when a list exists to attach it to.
    ''' btnElconf_Click trims and uppercases this caption to choose INSERT. The amount starts as 0
    ''' in the current culture's currency format.
    ''' </summary>
    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        If eleModelli.RowCount = 0 Then
            Exit Sub
        End If
        gbAddDett.Text = " Inserisci Dettaglio "
        elDescr.Text = ""
        elQta.Text = ""
        elImp.Text = CDbl("0").ToString("C")
        btnBackelen.Visible = False
        elIva.SelectedIndex = 0
        gbAddDett.BringToFront()
        gbAddDett.Visible = True
        Panel1.Enabled = False
        elQta.Focus()
    End Sub

    ''' <summary>
    ''' Cancels the editor and re-enables whichever panel was disabled when it opened: Panel1 for
    ''' preset details, Panel5 for free details.
    ''' </summary>
    Private Sub btnElAnn_Click(sender As Object, e As EventArgs) Handles btnElAnn.Click
        gbAddDett.Visible = False
        If gbdettfree.Visible = False Then
            Panel1.Enabled = True
            btnBackelen.Visible = True
        Else
            Panel5.Enabled = True
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles btnBackelen.Click
        caricaprecomp()
        gbElenchi.Visible = False
        ' Re-enables the main panel disabled in btnOrEl_Click.
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the current list's id and name for renaming. Setting idModello makes BtmConfNome_Click
    ''' take the upsert path and leave this row out of the name check. AcceptButton lets Enter
    ''' confirm.
    ''' </summary>
    Private Sub btnModModello_Click(sender As Object, e As EventArgs) Handles btnModModello.Click
        If eleModelli.RowCount = 0 Then
            Exit Sub
        End If
        idModello = eleModelli("elecodmodello", eleModelli.CurrentRow.Index).Value.ToString
        textNomeModello.Text = eleModelli("elenomemodello", eleModelli.CurrentRow.Index).Value.ToString
        frmNomeModello.BringToFront()
        Panel1.Enabled = False
        frmNomeModello.Visible = True
        AcceptButton = BtmConfNome
        textNomeModello.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the selected list after confirmation; only Yes goes ahead, while No and Cancel do
    ''' nothing. idModello is set to 0 so the reload does not try to reselect the deleted row.
    ''' </summary>
    Private Sub btnDelModello_Click(sender As Object, e As EventArgs) Handles btnDelModello.Click
        If eleModelli.RowCount = 0 Then
            Exit Sub
        End If
        Dim messaggio As String = "Si conferma di voler eliminare lo scontrino precompilato selezionato :" & vbLf &
            eleModelli("elenomemodello", eleModelli.CurrentRow.Index).Value.ToString & " ? "
        Dim titolo As String = "Ge.C.A. Future - Elenchi Precompilati"
        Dim tipoAvviso As MessageBoxIcon = MessageBoxIcon.Question
        Dim buttonAvviso As MessageBoxButtons = MessageBoxButtons.YesNoCancel
        If MessageBox.Show(messaggio, titolo, buttonAvviso, tipoAvviso) = Windows.Forms.DialogResult.Yes Then
            messag = ""
            idModello = 0
            Dim query As String = ""
            Dim cmd As MySqlCommand = New MySqlCommand()
            Try
                Dim tran As MySqlTransaction
                Using contesto = New MySqlConnection(strMySqlConnS)
                    contesto.Open()
                    cmd = contesto.CreateCommand()
                    tran = contesto.BeginTransaction()
                    ' Assegna l'oggetto Comando alla connessione e alla transazione 
                    cmd.Connection = contesto
                    cmd.Transaction = tran
                    Try
                        ' The id of the selected row is built into the DELETE through CInt; this
                        ' removes only the precomp row.
                        query = "DELETE from precomp where idprecomp = " & (CInt(eleModelli("elecodmodello", eleModelli.CurrentRow.Index).Value.ToString))

                        cmd.CommandText = query
                        cmd.ExecuteNonQuery()

                        ' esecuzione della query 
                        tran.Commit()
                    Catch ex As Exception
                        Try
                            tran.Rollback()
                        Catch ex1 As Exception

                        End Try
                        messag = "Errore durante la cancellazione dello scontrino precompilato :" & vbLf & ex.Message
                    End Try
                    tran.Dispose()
                    cmd.Dispose()
                    ' End Using con del comando 
                End Using
            Catch ex As Exception
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            If messag <> "" Then
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
            End If
            mostrato = False
            CaricaDatiDettaglio()
            mostrato = True
        End If
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, any failing statement is skipped and the rest still runs. For
    ''' example, an unparsable stored amount leaves elImp unchanged but still opens the editor. The
    ''' caption set here makes btnElconf_Click run an UPDATE on the current eledettagli row.
    ''' </summary>
    Private Sub btnMod_Click(sender As Object, e As EventArgs) Handles btnMod.Click
        On Error Resume Next
        If eledettagli.RowCount = 0 Then
            Exit Sub
        End If

        gbAddDett.Text = " Modifica Dettaglio "
        gbAddDett.BringToFront()
        elQta.Text = eledettagli("eledettqta", eledettagli.CurrentRow.Index).Value.ToString
        elDescr.text = eledettagli("eledettdescr", eledettagli.CurrentRow.Index).Value.ToString
        elImp.Text = CDbl(eledettagli("eledettimpo", eledettagli.CurrentRow.Index).Value.ToString).ToString("C")
        For c As Integer = 0 To elIva.Items.Count - 1
            ' The stored IVA code is matched against the first two characters of each elIva item,
            ' with both sides trimmed, so a one-character code matches an item starting with that
            ' character and a space. If nothing matches, the previous selection remains.
            If eledettagli("eledettiva", eledettagli.CurrentRow.Index).Value.ToString.Trim = elIva.Items(c).ToString.Substring(0, 2).Trim Then
                elIva.SelectedIndex = c
                Exit For
            End If
        Next
        btnBackelen.Visible = False
        gbAddDett.Visible = True
        Panel1.Enabled = False
        elQta.Focus()
    End Sub

    ''' <summary>
    ''' Validates the editor and saves it to dettprecom in preset mode (gbdettfree hidden) or to
    ''' dettfree in free mode. The caption chooses insert or update. On success the grid for that
    ''' mode is reloaded.
    ''' </summary>
    Private Sub btnElconf_Click(sender As Object, e As EventArgs) Handles btnElconf.Click

        If gbdettfree.Visible = False Then
            ' In preset mode a blank or non-numeric quantity becomes 1, because Val returns 0 for
            ' "", "0" and "abc". For "2x", Val gives 2 and passes, but CInt("2x") fails later and
            ' the save is rolled back.
            If Val(elQta.Text) = 0 Then elQta.Text = 1
        End If
        If elDescr.Text.Trim = "" Then
            MsgBox("Digitare la 'Descrizione' del dettaglio da inserire.")
            elDescr.Focus()
            Exit Sub
        End If
        ' The amount must parse as a non-zero number; currency-formatted text such as the editor's
        ' default passes IsNumeric but is rejected as zero.
        If Not IsNumeric(elImp.Text) OrElse CDbl(elImp.Text) = 0 Then
            MsgBox("Digitare l'importo")
            elImp.Focus()
            Exit Sub
        End If
        ' Index 0 of elIva is treated as "nothing chosen" and is refused.
        If elIva.SelectedIndex = 0 Then
            MsgBox("Selezionare l'Aliquota I.V.A. da applicare o la natura dell'esenzione.")
            elIva.Focus()
            elIva.DroppedDown = True
            Exit Sub
        End If
        elQta.Enabled = True
        messag = ""
        Dim query As String = ""
        Try
            Using contesto = New MySqlConnection(strMySqlConnS)
                contesto.Open()
                Dim cmd As MySqlCommand = New MySqlCommand()
                cmd = contesto.CreateCommand()
                Dim tran As MySqlTransaction = contesto.BeginTransaction()
                ' Assegna l'oggetto Comando alla connessione e alla transazione 
                cmd.Connection = contesto
                cmd.Transaction = tran
                Try
                    ' There are four query shapes. A preset insert takes the parent id from the
                    ' current eleModelli row. A preset update targets the current eledettagli row
                    ' by its id. Free inserts and updates write dbname and identify the row from
                    ' eledettfree.
                    If gbdettfree.Visible = False Then
                        If gbAddDett.Text.Trim.ToUpper = "INSERISCI DETTAGLIO" Then
                            query = "INSERT INTO dettprecom (precomp_idprecomp, qta,descr, importo, iva, sconto) VALUES (?,?,?,?,?,?)"
                        Else
                            query = "update dettprecom set qta=?, descr=?, importo=?, iva=?, sconto=? where iddettprecom = " & (CInt(eledettagli("eledettiddett", eledettagli.CurrentRow.Index).Value.ToString))
                        End If
                    Else
                        If gbAddDett.Text.Trim.ToUpper = "INSERISCI DETTAGLIO" Then
                            query = "INSERT INTO dettfree (descr, importo, iva, dbname) VALUES (?,?,?,?)"
                        Else
                            query = "update dettfree set descr=?, importo=?, iva=?, dbname=? where iddettfree = " & (CInt(eledettfree("eledettfreeid", eledettfree.CurrentRow.Index).Value.ToString))
                        End If
                    End If

                    cmd.CommandText = query
                    ' Parameters are added in placeholder order. That gives six for a preset
                    ' insert (parent, qta, descr, importo, iva, sconto), five for a preset update
                    ' (no parent) and four for free modes (descr, importo, iva, dbname).
                    cmd.Parameters.Clear()
                    If gbdettfree.Visible = False Then
                        If gbAddDett.Text.Trim.ToUpper = "INSERISCI DETTAGLIO" Then
                            cmd.Parameters.Add("@precomp_idprecomp", MySqlDbType.Int32)
                        End If
                        cmd.Parameters.Add("@qta", MySqlDbType.Int16)
                    End If
                    cmd.Parameters.Add("@descr", MySqlDbType.VarChar)
                    cmd.Parameters.Add("@importo", MySqlDbType.Decimal)
                    cmd.Parameters.Add("@iva", MySqlDbType.VarChar)
                    If gbdettfree.Visible = False Then
                        cmd.Parameters.Add("@sconto", MySqlDbType.Decimal)
                        If gbAddDett.Text.Trim.ToUpper = "INSERISCI DETTAGLIO" Then
                            cmd.Parameters("@precomp_idprecomp").Value = CInt(eleModelli("elecodmodello", eleModelli.CurrentRow.Index).Value.ToString)
                        End If
                        cmd.Parameters("@qta").Value = CInt(elQta.Text)
                    Else
                        cmd.Parameters.Add("@dbname", MySqlDbType.VarChar)
                    End If
                    cmd.Parameters("@descr").Value = elDescr.Text
                    cmd.Parameters("@importo").Value = CDec(elImp.Text)
                    ' Only the first two characters of the chosen IVA item are stored. This is the
                    ' form that btnMod_Click and dgSelEle_CellDoubleClick compare against after
                    ' trimming.
                    cmd.Parameters("@iva").Value = elIva.SelectedItem.ToString.Substring(0, 2)
                    If gbdettfree.Visible = True Then
                        cmd.Parameters("@dbname").Value = frmmenu.codseri.Text
                    Else
                        ' Preset lines are always saved with a discount of 0.
                        cmd.Parameters("@sconto").Value = 0.0

                    End If
                    cmd.ExecuteNonQuery()

                    ' esecuzione della query 
                    tran.Commit()
                Catch ex As Exception
                    Try
                        tran.Rollback()
                    Catch ex1 As Exception

                    End Try
                    messag = "Archivio Dettagli, operazione di salvataggio annullata." & vbLf & ex.Message

                End Try
                tran.Dispose()
                cmd.Dispose()
                ' End Using con del comando 
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' Reached only on success; on failure the editor stays open with the entered values. The
        ' reset fields and the reload follow the same mode split used for saving.
        elDescr.Text = ""
        elImp.Text = ""
        elIva.SelectedIndex = 0
        elQta.Text = ""
        gbAddDett.Visible = False
        If gbdettfree.Visible = False Then
            Panel1.Enabled = True
            caricasingoloscontrino()
            btnBackelen.Visible = True
        Else
            caricadettfree()
            Panel5.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Reloads the detail lines of the current eleModelli row with a computed totale equal to qta
    ''' times importo; for example, qta 3 and importo 2.50 give 7.50. It runs after saves and on
    ''' selection changes.
    ''' </summary>
    Private Sub caricasingoloscontrino()

        Dim Query As String = ""
        Dim dt As DataTable = New DataTable()
        messag = ""
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            Using contesto = New MySqlConnection(strMySqlConnS)
                contesto.Open()
                cmd.Connection = contesto
                ' Assegna l'oggetto Comando alla connessione e alla transazione 
                dt = New DataTable()
                Query = "select dettprecom.*, (qta * importo) as totale from dettprecom where precomp_idprecomp = " & CInt(eleModelli("elecodmodello", eleModelli.CurrentRow.Index).Value.ToString) & " order by descr ASC"
                cmd.CommandText = Query
                ' imposta il testo di comando (dichiarazione SQL o stored procedure) 
                Try
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        dt.Load(reader)
                    End Using
                    eledettagli.DataSource = dt
                Catch ex As Exception
                    messag = "Errore durante il caricamento dei dettagli scontrino precompilato :" & vbLf & ex.Message
                End Try
                dt.Dispose()
                ' End Using con del comando 
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        cmd.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Loads the free details for frmmenu.codseri and binds the same DataTable to both dgSelDett
    ''' and eledettfree, so both grids show the same rows.
    ''' </summary>
    Private Sub caricadettfree()

        Dim Query As String = ""
        Dim dt As DataTable = New DataTable()
        messag = ""
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            Using contesto = New MySqlConnection(strMySqlConnS)
                contesto.Open()
                cmd.Connection = contesto
                ' Assegna l'oggetto Comando alla connessione e alla transazione 
                dt = New DataTable()
                Query = "select * from dettfree where dbname = @dbname order by descr asc "
                cmd.CommandText = Query
                cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                ' imposta il testo di comando (dichiarazione SQL o stored procedure) 
                Try
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        dt.Load(reader)
                    End Using
                    dgSelDett.DataSource = dt
                    eledettfree.DataSource = dt
                Catch ex As Exception
                    messag = "Errore durante il caricamento dei dettagli scontrino precompilato :" & vbLf & ex.Message
                End Try
                dt.Dispose()
                ' End Using con del comando 
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        cmd.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' mostrato is False while CaricaDatiDettaglio rebinds the grid, so reloads triggered by that
    ''' rebinding are skipped.
    ''' </summary>
    Private Sub eleModelli_SelectionChanged(sender As Object, e As EventArgs) Handles eleModelli.SelectionChanged
        If mostrato = False Then Exit Sub
        caricasingoloscontrino()
    End Sub

    ''' <summary>
    ''' Copies the double-clicked preset into dgDett and recalculates through ricalcola. This is
    ''' refused once txtIdade holds a value, meaning the document has already been issued. Only a
    ''' Yes answer replaces the current lines.
    ''' </summary>
    Private Sub dgSelEle_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSelEle.CellDoubleClick
        If dgSelEle.RowCount = 0 Then Exit Sub
        If txtIdade.Text <> "" Then
            MsgBox("Il documento risulta già emesso, cliccare su 'CREA UN NUOVO DOCUMENTO' prima di impostare uno scontrino precompilato.")
            Exit Sub
        End If
        If MsgBox("Si conferma di voler impostare l'elenco precompilato per " & vbLf & dgSelEle("dgSelElenome", dgSelEle.CurrentRow.Index).Value.ToString & " per lo scontrino corrente ?",
                  MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            dgDett.Rows.Clear()
            ' The id is quoted as a string literal in the filter; for example, id 7 gives
            ' "precomp_idprecomp = '7'".
            bsall.Filter = "precomp_idprecomp = '" & dgSelEle("dgSelEleId", dgSelEle.CurrentRow.Index).Value.ToString() & "'"
            ' Rows are read from dgAllelenchi by index up to bsall.Count, so this relies on
            ' dgAllelenchi showing bsall's filtered rows in the same order.
            For c As Integer = 0 To bsall.Count - 1
                dgDett.Rows.Add()
                dgDett("dgDescrDett", dgDett.RowCount - 1).Value = dgAllelenchi("descr", c).Value.ToString
                dgDett("dgqtaDett", dgDett.RowCount - 1).Value = dgAllelenchi("qta", c).Value.ToString
                dgDett("dgImpDett", dgDett.RowCount - 1).Value = CDbl(dgAllelenchi("importo", c).Value.ToString).ToString("C")
                dgDett("dgIvaDett", dgDett.RowCount - 1).Value = dgAllelenchi("iva", c).Value.ToString
                ' The line total is recomputed here rather than read from the data; for example,
                ' qta 2 and importo 4.50 give 9.00 in currency format.
                dgDett("dgTotDett", dgDett.RowCount - 1).Value = (CDbl(dgAllelenchi("qta", c).Value.ToString) * CDbl(dgAllelenchi("importo", c).Value.ToString)).ToString("C")
                ' The index of the matching cmbIva item is used to pick from elIvacod, so both
                ' lists must hold their IVA entries in the same order. If there is no match,
                ' dgIvaScoDett stays empty.
                For d As Integer = 0 To cmbIva.Items.Count - 1
                    If dgAllelenchi("iva", c).Value.ToString.Trim = cmbIva.Items(d).ToString.Substring(0, 2).Trim Then
                        dgDett("dgIvaScoDett", dgDett.RowCount - 1).Value = elIvacod.Items(d)
                        Exit For
                    End If
                Next
            Next
            ricalcola()
        End If
    End Sub

    ''' <summary>
    ''' Opens the free details panel over a disabled base panel. The quantity field and its label
    ''' are hidden because dettfree lines carry no quantity, and Button12_Click shows them again.
    ''' </summary>
    Private Sub btnOrDe_Click(sender As Object, e As EventArgs) Handles btnOrDe.Click
        elQta.Visible = False
        Label26.Visible = False
        gbdettfree.BringToFront()
        gbdettfree.Visible = True
        base.Enabled = False
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        gbdettfree.Visible = False
        base.Enabled = True
        elQta.Visible = True
        Label26.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the editor in insert mode for a free detail. It disables Panel5, which btnElAnn_Click
    ''' and btnElconf_Click re-enable while gbdettfree is visible. Focus goes to the description
    ''' because the quantity field is hidden here.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        gbAddDett.Text = " Inserisci Dettaglio "
        elDescr.Text = ""
        elQta.Text = ""
        elImp.Text = CDbl("0").ToString("C")
        elIva.SelectedIndex = 0
        gbAddDett.BringToFront()
        gbAddDett.Visible = True
        Panel5.Enabled = False
        elDescr.Focus()

    End Sub
End Class
