' Loads one dbpatenti record into the panDettaglio panel and writes it back to the database.
' Double-clicking a row in eleIscritti reads the record, joined with recdbpat and abidbpat, into
' the controls and disables base; salvadati then saves the controls in one transaction that
' updates dbpatenti, rebuilds the record's abidbpat rows from the ticked category boxes and stamps
' rilasci. The category boxes in matrPatP pair by index with the date fields in matrPatPData, and
' the CheckedChanged handler uses each box's Tag as that index. Both paths report errors through
' the shared messag field; Button1 closes the panel, and Button3 and Button4 preview and print
' documentodastampare.
Imports GarbeTo.modulo
Imports Newtonsoft.Json
Imports MySql.Data.MySqlClient
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports System.Web.HttpUtility
Imports Newtonsoft.Json.Linq
Imports GarbeTo.security


Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the panel for record nCodIscritto and returns "OK" on success or the error text held
    ''' in messag; on success it also adds the fiscal code to codicifiscali and clears the form with
    ''' svuotatutto, so a caller should read the return value before touching the controls.
    ''' </summary>
    Public Function salvadati(ByVal nCodIscritto As Integer, nchenonserve As Integer) As String


        Dim stringa As String = ""
        ' Reset first, because the final check treats any non-empty messag as failure, so a
        ' message left from an earlier call would otherwise block a good save.
        messag = ""

        ' The command is created outside the Using block so it can still be disposed after the
        ' connection has closed.
        Dim commgeca As New MySqlCommand

        Try

            Using conngeca As New MySqlConnection(strMySqlConn)
                conngeca.Open()
                commgeca.Connection = conngeca

                ' The dbpatenti update, the abidbpat delete and inserts, and the rilasci update
                ' share this transaction, so they are committed together or all rolled back.
                Dim transaction = conngeca.BeginTransaction()
                commgeca.Transaction = transaction
                Try

                    ' The ? placeholders are positional and are bound in the order the parameters
                    ' are added below; the "@" names only serve as keys for setting values, so a
                    ' new column needs its placeholder and its Add call in the same position.
                    stringa = "UPDATE DBPATENTI SET cogn=?,nom=?,datan=?,cittan=?,provn=?,cittae=?,stat=?,statoesteso=?,sess=?,codfis=?,indi=?,cittar=?,capr=?,provr=?,"
                    ' COALESCE keeps the stored cittadinanza whenever the bound parameter is NULL.
                    stringa &= "cittadinanza=COALESCE(?,cittadinanza),topo=?, nciv=?, npatposs=?,emisspat=?,scadpat=?,tipocqc=?,scadm=?, scadp=?,lastUpdate=?   where idDbpatenti =" & nCodIscritto

                    commgeca.CommandText = stringa

                    ' This Add order must match the placeholder order in the SQL text exactly:
                    ' cogn first, lastupdate last.
                    commgeca.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@nom", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@datan", MySqlDbType.Date)
                    commgeca.Parameters.Add("@cittan", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@provn", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@cittae", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@stat", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@statoesteso", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@sess", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@codfis", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@indi", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@cittar", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@capr", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@provr", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@cittadinanza", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@topo", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@nciv", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@emisspat", MySqlDbType.Date)
                    commgeca.Parameters.Add("@scadpat", MySqlDbType.Date)
                    commgeca.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@scadm", MySqlDbType.Date)
                    commgeca.Parameters.Add("@scadp", MySqlDbType.Date)
                    commgeca.Parameters.Add("@lastupdate", MySqlDbType.Date)

                    commgeca.Parameters("@cogn").Value = Trim(cog.Text)
                    commgeca.Parameters("@nom").Value = Trim(Nom.Text)

                    ' The birth date is converted without any empty-mask check, so an empty or
                    ' invalid datn makes CDate throw, which sends the save to the rollback and the
                    ' error text.
                    commgeca.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")

                    ' Each text field follows the same rule: trimmed text is stored, and blank or
                    ' whitespace-only input becomes NULL rather than an empty string.
                    If Trim(Locn.Text) <> "" Then
                        commgeca.Parameters("@cittan").Value = Trim(Locn.Text)
                    Else
                        commgeca.Parameters("@cittan").Value = DBNull.Value
                    End If

                    ' Index 0 is treated like no selection, so both -1 and the first item store
                    ' NULL.
                    If PROVN.SelectedIndex > 0 Then
                        commgeca.Parameters("@provn").Value = PROVN.Text
                    Else
                        commgeca.Parameters("@provn").Value = DBNull.Value
                    End If

                    If Trim(Loce.Text) <> "" Then
                        commgeca.Parameters("@cittae").Value = Trim(Loce.Text)
                    Else
                        commgeca.Parameters("@cittae").Value = DBNull.Value
                    End If

                    ' Unlike the neighbouring fields, SiglaEst is compared and stored without
                    ' Trim.
                    If SiglaEst.Text <> "" Then
                        commgeca.Parameters("@stat").Value = SiglaEst.Text
                    Else
                        commgeca.Parameters("@stat").Value = DBNull.Value
                    End If

                    If STAEST.SelectedIndex > 0 Then
                        commgeca.Parameters("@statoesteso").Value = STAEST.Text
                    Else
                        commgeca.Parameters("@statoesteso").Value = DBNull.Value
                    End If

                    ' The selected item object is stored, not the Text, and this parameter has no
                    ' Else branch.
                    If SESSO.SelectedIndex > 0 Then
                        commgeca.Parameters("@sess").Value = SESSO.SelectedItem
                    End If

                    If Trim(Codf.Text) <> "" Then
                        commgeca.Parameters("@codfis").Value = Trim(Codf.Text)
                    Else
                        commgeca.Parameters("@codfis").Value = DBNull.Value
                    End If

                    If Trim(Indr.Text) <> "" Then
                        commgeca.Parameters("@indi").Value = Trim(Indr.Text)
                    Else
                        commgeca.Parameters("@indi").Value = DBNull.Value
                    End If

                    If Trim(Locr.Text) <> "" Then
                        commgeca.Parameters("@cittar").Value = Trim(Locr.Text)
                    Else
                        commgeca.Parameters("@cittar").Value = DBNull.Value
                    End If

                    If Trim(Capr.Text) <> "" Then
                        commgeca.Parameters("@capr").Value = Trim(Capr.Text)
                    Else
                        commgeca.Parameters("@capr").Value = DBNull.Value
                    End If

                    If PROVR.SelectedIndex > 0 Then
                        commgeca.Parameters("@provr").Value = PROVR.Text
                    Else
                        commgeca.Parameters("@provr").Value = DBNull.Value
                    End If


                    If Trim(Topr.Text) <> "" Then
                        commgeca.Parameters("@topo").Value = Trim(Topr.Text)
                    Else
                        commgeca.Parameters("@topo").Value = DBNull.Value
                    End If

                    If Trim(NCIVR.Text) <> "" Then
                        commgeca.Parameters("@nciv").Value = Trim(NCIVR.Text)
                    Else
                        commgeca.Parameters("@nciv").Value = DBNull.Value
                    End If
                    If Trim(npatposs.Text) <> "" Then
                        commgeca.Parameters("@npatposs").Value = Trim(npatposs.Text)
                    Else
                        commgeca.Parameters("@npatposs").Value = DBNull.Value
                    End If


                    ' "  /  /    " is the text of an unfilled date mask; only that exact text
                    ' counts as empty, so any other text, including a half-filled date, goes to
                    ' CDate.
                    If emiss.MyDate.Text <> "  /  /    " Then
                        commgeca.Parameters("@emisspat").Value = Format(CDate(emiss.MyDate.Text), "yyyy-MM-dd")
                    Else
                        commgeca.Parameters("@emisspat").Value = DBNull.Value
                    End If

                    If scad.MyDate.Text <> "  /  /    " Then
                        commgeca.Parameters("@scadpat").Value = Format(CDate(scad.MyDate.Text), "yyyy-MM-dd")
                    Else
                        commgeca.Parameters("@scadpat").Value = DBNull.Value
                    End If

                    If Trim(tipocqc.Text) <> "" Then
                        commgeca.Parameters("@tipocqc").Value = Trim(tipocqc.Text)
                    Else
                        commgeca.Parameters("@tipocqc").Value = DBNull.Value
                    End If

                    If scadm.MyDate.Text <> "  /  /    " Then
                        commgeca.Parameters("@scadm").Value = Format(CDate(scadm.MyDate.Text), "yyyy-MM-dd")
                    Else
                        commgeca.Parameters("@scadm").Value = DBNull.Value
                    End If

                    If scadP.MyDate.Text <> "  /  /    " Then
                        commgeca.Parameters("@scadp").Value = Format(CDate(scadP.MyDate.Text), "yyyy-MM-dd")
                    Else
                        commgeca.Parameters("@scadp").Value = DBNull.Value
                    End If

                    ' Round-tripping through ToShortDateString drops the time of day, so a save at
                    ' 14:30 stores only the current date as yyyy-MM-dd.
                    commgeca.Parameters("@lastupdate").Value = Format(CDate(Now.ToShortDateString), "yyyy-MM-dd")


                    ' Runs the dbpatenti update; zero matching rows raises no error here.
                    commgeca.ExecuteNonQuery()

                    ' Every existing category row for the record is deleted before the ticked ones
                    ' are re-inserted, so unticking a box removes that category on save.
                    commgeca.CommandText = "DELETE FROM abidbpat WHERE dbpatenti_id = " & nCodIscritto
                    commgeca.ExecuteNonQuery()

                    ' The update's parameters are cleared, so the INSERT binds only its own three
                    ' placeholders.
                    commgeca.Parameters.Clear()

                    commgeca.Parameters.Add("@dbpatenti_id", MySqlDbType.Int32)
                    commgeca.Parameters.Add("@tipo", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@dataabi", MySqlDbType.Date)

                    ' matrPatP(i) and matrPatPData(i) must describe the same category; unticked
                    ' boxes are skipped and their dates ignored.
                    For i = 0 To matrPatP.Count - 1
                        If matrPatP(i).Checked Then
                            stringa = "INSERT INTO abidbpat (dbpatenti_id, tipo, dataabi) VALUES (?,?,?)"

                            commgeca.CommandText = stringa

                            commgeca.Parameters("@dbpatenti_id").Value = nCodIscritto
                            ' The category code is the control name without its first three
                            ' characters: CBpC1E gives "C1E" and CBpAM gives "AM", the same codes
                            ' the load loop maps back to indices.
                            commgeca.Parameters("@tipo").Value = matrPatP(i).Name.Substring(3)

                            ' An unfilled date mask stores NULL, so a category can be saved
                            ' without a date.
                            If matrPatPData(i).MyDate.Text <> "  /  /    " Then
                                commgeca.Parameters("@dataabi").Value = Format(CDate(matrPatPData(i).MyDate.Text), "yyyy-MM-dd")
                            Else
                                commgeca.Parameters("@dataabi").Value = DBNull.Value
                            End If

                            commgeca.ExecuteNonQuery()

                        End If
                    Next


                    ' The insert parameters are removed so the single placeholder of the rilasci
                    ' update binds to @elaborato.
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.Add("@elaborato", MySqlDbType.Date)


                    'updatiamo il rilascio

                    stringa = "Update rilasci set elaborato=? where iscritti_cod_ana =" & nCodIscritto
                    ' Every rilasci row whose iscritti_cod_ana equals the record id is stamped
                    ' with today's date; if none match, nothing changes and the save still
                    ' succeeds.
                    commgeca.CommandText = stringa
                    commgeca.Parameters("@elaborato").Value = Format(Now(), "yyyy-MM-dd")
                    commgeca.ExecuteNonQuery()


                    ' Reached only when all statements above ran without an exception.
                    transaction.Commit()

                Catch ex As Exception

                    ' The rollback is wrapped so that a failure while rolling back cannot replace
                    ' the original error message below.
                    Try
                        transaction.Rollback()
                    Catch ex1 As Exception

                    End Try


                    ' The message is only stored; the caller receives it as the return value.
                    messag = "Errore durante il salvataggio dei dati :" + vbLf + ex.Message
                End Try

                ' Disposed inside the Using block, while the connection it belongs to is still
                ' open.
                transaction.Dispose()

            End Using
        Catch ex As Exception
            ' Catches failures to open the connection and anything thrown outside the inner Try.
            messag = "Errore Connessione Archivi :" + vbLf + ex.Message
        End Try

        commgeca.Dispose()

        ' Success is judged only by messag being empty after both Try blocks.
        If messag <> "" Then
            Return messag

        Else
            ' The untrimmed Codf text is added, and it must be read before svuotatutto clears the
            ' controls.
            codicifiscali.Items.Add(Codf.Text)
            svuotatutto()

            Return "OK"

        End If

    End Function

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes the detail panel, re-enables the list disabled by the double-click handler and
        ' clears the controls for the next record.
        panDettaglio.Visible = False
        base.Enabled = True
        svuotatutto()
    End Sub

    ''' <summary>
    ''' These change handlers have no body; salvadati reads the controls directly when saving.
    ''' </summary>
    Private Sub Topr_TextChanged(sender As Object, e As EventArgs) Handles Topr.TextChanged

    End Sub

    Private Sub Indr_TextChanged(sender As Object, e As EventArgs) Handles Indr.TextChanged

    End Sub

    Private Sub NCIVR_TextChanged(sender As Object, e As EventArgs) Handles NCIVR.TextChanged

    End Sub

    Private Sub Capr_TextChanged(sender As Object, e As EventArgs) Handles Capr.TextChanged

    End Sub

    Private Sub Codf_TextChanged(sender As Object, e As EventArgs) Handles Codf.TextChanged

    End Sub

    Private Sub Locr_TextChanged(sender As Object, e As EventArgs) Handles Locr.TextChanged

    End Sub

    Private Sub Locn_TextChanged(sender As Object, e As EventArgs) Handles Locn.TextChanged

    End Sub

    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged, SESSO.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Opens the detail panel for the double-clicked row, loading the record whose id is in the
    ''' codcand column.
    ''' </summary>
    Private Sub eleIscritti_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleIscritti.CellDoubleClick

        ' Cleared so that only errors from this load are shown in the dialog at the end.
        messag = ""

        ' With no visible rows the handler exits before opening the panel.
        If eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
            Exit Sub
        End If

        Dim nCodisc As Integer

        ' An empty codcand skips the database read, but the panel is still opened with whatever
        ' the controls already hold.
        If IsDBNullOrEmpty(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value.ToString) Then

        Else

            ' The string is converted implicitly to Integer; a non-numeric value throws here,
            ' outside the Try blocks.
            nCodisc = eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value.ToString

            Dim tabIscritti As DataTable = New DataTable

            Try
                Using connMarca As New MySqlConnection(strMySqlConn)
                    connMarca.Open()
                    ' commgeca is the form-level command; it is replaced on the next line by a new
                    ' command that CreateCommand already binds to connMarca.
                    commgeca.Connection = connMarca
                    commgeca = connMarca.CreateCommand()

                    Try

                        Dim stringa As String
                        ' The left joins yield one row per joined abidbpat row (multiplied by
                        ' recdbpat rows); a record with categories B and C and one recdbpat row
                        ' gives two rows, and a record with none gives one row with an empty tipo.
                        stringa = "select dbpatenti.*,recdbpat.*, abidbpat.* from dbpatenti "
                        stringa &= "left join recdbpat on recdbpat.dbpatenti_id = dbpatenti.iddbpatenti "
                        stringa &= "left join abidbpat on abidbpat.dbpatenti_id = dbpatenti.iddbpatenti "

                        stringa &= " WHERE dbpatenti.iddbpatenti = " & nCodisc

                        tabIscritti = New DataTable
                        commgeca.CommandText = stringa

                        Using dbReader As MySqlDataReader = commgeca.ExecuteReader
                            tabIscritti.Load(dbReader)
                        End Using

                        ' With no rows every control keeps its current content.
                        If tabIscritti.Rows.Count > 0 Then

                            ' Columns are copied from row 0 only, and a null or empty column
                            ' leaves whatever the control already held.
                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("cogn").ToString) Then
                                cog.Text = tabIscritti.Rows(0).Item("cogn").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("nom").ToString) Then
                                Nom.Text = tabIscritti.Rows(0).Item("nom").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("datan").ToString) Then
                                ' Dates are written as dd/MM/yyyy to fit the date mask, the same
                                ' text that salvadati later parses with CDate.
                                datn.MyDate.Text = Format(tabIscritti.Rows(0).Item("datan"), "dd/MM/yyyy")
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("cittan").ToString) Then
                                Locn.Text = tabIscritti.Rows(0).Item("cittan").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("provn").ToString) Then
                                PROVN.Text = tabIscritti.Rows(0).Item("provn").ToString
                            End If
                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("statoesteso").ToString) Then
                                STAEST.Text = tabIscritti.Rows(0).Item("statoesteso").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("cittae").ToString) Then
                                Loce.Text = tabIscritti.Rows(0).Item("cittae").ToString
                            End If


                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("stat").ToString) Then
                                SiglaEst.Text = tabIscritti.Rows(0).Item("stat").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("sess").ToString) Then
                                ' Setting SelectedItem to a string selects only an item that
                                ' matches it.
                                SESSO.SelectedItem = tabIscritti.Rows(0).Item("sess").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("codfis").ToString) Then
                                Codf.Text = tabIscritti.Rows(0).Item("codfis").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("indi").ToString) Then
                                Indr.Text = tabIscritti.Rows(0).Item("indi").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("cittar").ToString) Then
                                Locr.Text = tabIscritti.Rows(0).Item("cittar").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("capr").ToString) Then
                                Capr.Text = tabIscritti.Rows(0).Item("capr").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("provr").ToString) Then
                                PROVR.Text = tabIscritti.Rows(0).Item("provr").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("topo").ToString) Then
                                Topr.Text = tabIscritti.Rows(0).Item("topo").ToString
                            End If
                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("nciv").ToString) Then
                                NCIVR.Text = tabIscritti.Rows(0).Item("nciv").ToString
                            End If

                            ' Ntel1, Dtel1 and INDIEMAIL are filled here, but salvadati does not
                            ' write them back.
                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("tel1").ToString) Then
                                Ntel1.Text = tabIscritti.Rows(0).Item("tel1").ToString
                            End If
                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("ubi1").ToString) Then
                                Dtel1.Text = tabIscritti.Rows(0).Item("ubi1").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("indirizzo").ToString) Then
                                INDIEMAIL.Text = tabIscritti.Rows(0).Item("indirizzo").ToString
                            End If


                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("npatposs").ToString) Then
                                npatposs.Text = tabIscritti.Rows(0).Item("npatposs").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("emisspat").ToString) Then
                                emiss.MyDate.Text = Format(tabIscritti.Rows(0).Item("emisspat"), "dd/MM/yyyy")
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("scadpat").ToString) Then
                                scad.MyDate.Text = Format(tabIscritti.Rows(0).Item("scadpat"), "dd/MM/yyyy")
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("tipocqc").ToString) Then
                                tipocqc.Text = tabIscritti.Rows(0).Item("tipocqc").ToString
                            End If

                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("scadm").ToString) Then
                                ' scadm and scadp go through CDate on their string form, while the
                                ' other dates are formatted directly from the column value.
                                scadm.MyDate.Text = Format(CDate(tabIscritti.Rows(0).Item("scadm").ToString), "dd/MM/yyyy")
                            End If


                            If Not IsDBNullOrEmpty(tabIscritti.Rows(0).Item("scadp").ToString) Then
                                scadP.MyDate.Text = Format(CDate(tabIscritti.Rows(0).Item("scadp").ToString), "dd/MM/yyyy")
                            End If


                            Dim i As Integer

                            i = 0

                            ' Every joined row is visited to tick its category; rows with an empty
                            ' tipo come from records without categories and are skipped.
                            For n = 0 To tabIscritti.Rows.Count - 1
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "" Then
                                    Continue For
                                End If
                                ' The codes map in order AM=0 through DE=14, matching the order of
                                ' matrPatP and matrPatPData; "C1E" gives 11, and since each test
                                ' is an exact match, "C" does not match "C1". A code outside this
                                ' list leaves i at its previous value.
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "AM" Then
                                    i = 0
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "A1" Then
                                    i = 1
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "A2" Then
                                    i = 2
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "A" Then
                                    i = 3
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "B1" Then
                                    i = 4
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "B" Then
                                    i = 5
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "C1" Then
                                    i = 6
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "C" Then
                                    i = 7
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "D1" Then
                                    i = 8
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "D" Then
                                    i = 9
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "BE" Then
                                    i = 10
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "C1E" Then
                                    i = 11
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "CE" Then
                                    i = 12
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "D1E" Then
                                    i = 13
                                End If
                                If Trim(tabIscritti.Rows(n).Item("tipo").ToString) = "DE" Then
                                    i = 14
                                End If

                                ' Ticking the box fires the shared CheckedChanged handler, which
                                ' shows the matching date field.
                                matrPatP(i).Checked = True

                                ' A null dataabi resets the field to the unfilled mask, which
                                ' salvadati saves back as NULL.
                                If tabIscritti.Rows(n).Item("dataabi").ToString <> "" Then
                                    matrPatPData(i).MyDate.Text = Format(tabIscritti.Rows(n).Item("dataabi"), "dd/MM/yyyy")

                                Else
                                    matrPatPData(i).MyDate.Text = "  /  /    "

                                End If


                            Next


                        End If
                    Catch ex As Exception
                        messag = "Errore durante il caricamento dei dati :" + vbLf + ex.Message
                    End Try

                    ' The table is released whether or not the load succeeded.
                    tabIscritti.Dispose()

                End Using

            Catch ex As Exception
                messag = "Errore Connessione Archivi :" + vbLf + ex.Message
            End Try

            commgeca.Dispose()

        End If

        ' Errors are shown in the msgeca dialog, and the panel is opened afterwards anyway.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If

        panDettaglio.BringToFront()
        panDettaglio.Visible = True
        ' Focus goes to Dtel1.
        Dtel1.Focus()

        ' The list stays disabled until Button1_Click_1 closes the panel.
        base.Enabled = False

    End Sub

    ''' <summary>
    ''' Shared by all fifteen category boxes; sender is late-bound, and each click inverts Checked,
    ''' which raises the CheckedChanged handler below.
    ''' </summary>
    Private Sub CBpAM_click(sender As Object, e As EventArgs) Handles CBpAM.Click, CBpA1.Click, CBpA2.Click, CBpA.Click, CBpB1.Click, CBpB.Click, CBpC1.Click, CBpC.Click, CBpD1.Click, CBpDE.Click, CBpD1E.Click, CBpCE.Click, CBpBE.Click, CBpD.Click, CBpC1E.Click
        If sender.checked = True Then
            sender.checked = False
        Else
            If sender.checked = False Then
                sender.checked = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' A ticked box turns yellow and shows its date field, and an unticked one turns dim grey and
    ''' hides it; the box's Tag is the index into matrPatPData, so each Tag must equal the box's
    ''' position in matrPatP.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(sender As Object, e As EventArgs) Handles CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, CBpDE.CheckedChanged, CBpD1E.CheckedChanged, CBpCE.CheckedChanged, CBpBE.CheckedChanged, CBpD.CheckedChanged, CBpC1E.CheckedChanged
        If sender.Checked Then
            sender.ForeColor = Color.Yellow
            matrPatPData(sender.TAG).Visible = True
        Else
            sender.forecolor = Color.DimGray
            matrPatPData(sender.tag).Visible = False
        End If
    End Sub

    Private Sub CBpC_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub eleIscritti_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleIscritti.CellContentClick
    End Sub

    Private Sub btnSoglia_Click(sender As Object, e As EventArgs) Handles btnSoglia.Click
    End Sub

    ''' <summary>
    ''' Shows documentodastampare in the preview window, maximized and modal.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        finestraanteprima.Document = documentodastampare
        finestraanteprima.WindowState = System.Windows.Forms.FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints only when the dialog returns OK; the chosen printer settings are copied onto the
    ''' document first, and StandardPrintController prints without the page-progress dialog.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            documentodastampare.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()
        End If
    End Sub


End Class
