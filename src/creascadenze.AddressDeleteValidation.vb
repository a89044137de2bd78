' Handles grid sorting, saving an address, deleting a record and checking rows for the eleIscritti
' grid on this form, all against one MySQL database. Saving and deletion each open their own
' connection and wrap every statement in one transaction, so a failure rolls back all of them and
' shows the text through the msgeca dialog. When a database step succeeds, the grid row is updated
' to match, and then panDettaglio is hidden, base is re-enabled and svuotatutto is called. The XML
' parsers, the hash helper and the two row checks share no state with the rest and are called from
' elsewhere.
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.Serialization

Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form

    Private Sub eleIscritti_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles eleIscritti.ColumnHeaderMouseClick
        ' Sorting reorders the rows, so the ncol progressive number is rewritten from 1 to n in
        ' the new display order.
        For i As Integer = 0 To eleIscritti.Rows.Count - 1
            eleIscritti.Item("ncol", i).Value = i + 1
            If cmbTipodoc.SelectedIndex = 0 Then
                ' The age column etax is filled only for document type 0, and only when both the
                ' birth date and the expiry cell hold a value; otherwise the old etax value stays
                ' as it is.
                If IsDBNull(eleIscritti.Item("datanx", i).Value) = False And IsDBNull(eleIscritti.Item("elescadenza", i).Value) = False Then
                    eleIscritti.Item("etax", i).Value = modulo.CalcolaEtascad(eleIscritti.Item("datanx", i).Value, eleIscritti.Item("elescadenza", i).Value)
                End If
            End If
        Next

        ' The shipments panel is reloaded only while it is shown, so its content follows the new
        ' row order.
        If gbSpedizioni.Visible = True Then
            caricaspedizioni()
        End If
    End Sub

    Private Sub btmconf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmconf.Click

        ' messag is a form-level field, so it is emptied first; a leftover message from an earlier
        ' call would otherwise open the error dialog even after a successful save.
        messag = ""

        Dim mysqlCmd As New MySqlCommand
        Dim mySqlTrans As MySqlTransaction

        Try
            Using myconn As New MySqlConnection(strMySqlConn)
                myconn.Open()
                mysqlCmd.Connection = myconn
                mySqlTrans = myconn.BeginTransaction()
                mysqlCmd.Transaction = mySqlTrans

                Try
                    mysqlCmd.Parameters.Clear()

                    ' The parameters are added below in the same order as the placeholders appear
                    ' in this statement, so a new column must be added to both in the same
                    ' position.
                    mysqlCmd.CommandText = "UPDATE dbpatenti set cittar=?, provr=?, capr=?, topo=?, indi=?, nciv=? where idDbPatenti =?"
                    mysqlCmd.Parameters.Add("@cittar", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@provr", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@capr", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@topo", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@indi", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@nciv", MySqlDbType.String)
                    ' The record key comes from the codcand cell of the current row; CInt throws
                    ' if that cell is empty, and the outer handler then reports it.
                    mysqlCmd.Parameters.Add("@iddbpatenti", MySqlDbType.Int32).Value = CInt(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value.ToString)

                    ' Each field follows the same rule: trimmed text is stored, and an empty or
                    ' blank box is stored as NULL rather than as an empty string.
                    If Locr.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@cittar").Value = Locr.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@cittar").Value = DBNull.Value
                    End If

                    ' Index 0 of PROVR is treated as "no province", so only a real choice from
                    ' index 1 onward is saved; otherwise the column gets NULL.
                    If PROVR.SelectedIndex > 0 Then
                        mysqlCmd.Parameters.Item("@provr").Value = PROVR.SelectedItem
                    Else
                        mysqlCmd.Parameters.Item("@provr").Value = DBNull.Value
                    End If

                    If Capr.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@capr").Value = Capr.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@capr").Value = DBNull.Value
                    End If

                    If Topr.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@topo").Value = Topr.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@topo").Value = DBNull.Value
                    End If

                    If Indr.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@indi").Value = Indr.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@indi").Value = DBNull.Value
                    End If

                    If NCIVR.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@nciv").Value = NCIVR.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@nciv").Value = DBNull.Value
                    End If

                    mysqlCmd.ExecuteNonQuery()

                    mysqlCmd.Parameters.Clear()

                    ' The phone, its location and the email go to recdbpat as an upsert: a new row
                    ' is inserted, and if the insert hits an existing key, only these three
                    ' columns are overwritten.
                    mysqlCmd.CommandText = "INSERT INTO recdbpat (dbpatenti_id, tel1, ubi1, indirizzo) VALUES (?,?,?,?) on duplicate key update tel1=VALUES(tel1), ubi1=VALUES(ubi1), indirizzo =VALUES(indirizzo)"

                    mysqlCmd.Parameters.Add("@dbpatenti_id", MySqlDbType.Int32)
                    mysqlCmd.Parameters.Add("@tel1", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@ubi1", MySqlDbType.String)
                    mysqlCmd.Parameters.Add("@indirizzo", MySqlDbType.String)

                    mysqlCmd.Parameters.Item("@dbpatenti_id").Value = CInt(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value.ToString)
                    If Ntel1.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@tel1").Value = Ntel1.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@tel1").Value = DBNull.Value
                    End If

                    If Dtel1.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@ubi1").Value = Dtel1.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@ubi1").Value = DBNull.Value
                    End If

                    If INDIEMAIL.Text.Trim <> "" Then
                        mysqlCmd.Parameters.Item("@indirizzo").Value = INDIEMAIL.Text.Trim
                    Else
                        mysqlCmd.Parameters.Item("@indirizzo").Value = DBNull.Value
                    End If

                    mysqlCmd.ExecuteNonQuery()

                    ' Commit only after both statements succeed, so the address update and the
                    ' contact upsert are saved together or not at all.
                    mySqlTrans.Commit()

                    ' The grid row is updated from the same trimmed text, so it shows the saved
                    ' values without a reload; a field saved as NULL shows here as an empty
                    ' string.
                    eleIscritti.Item("eletopo", eleIscritti.CurrentRow.Index).Value = Topr.Text.Trim
                    eleIscritti.Item("eleindi", eleIscritti.CurrentRow.Index).Value = Indr.Text.Trim
                    eleIscritti.Item("elenciv", eleIscritti.CurrentRow.Index).Value = NCIVR.Text.Trim
                    eleIscritti.Item("elecittax", eleIscritti.CurrentRow.Index).Value = Locr.Text.Trim
                    ' The province is copied from PROVR.Text, which is the shown text even when
                    ' index 0 was saved as NULL.
                    eleIscritti.Item("eleprovx", eleIscritti.CurrentRow.Index).Value = PROVR.Text.Trim
                    eleIscritti.Item("elecaprX", eleIscritti.CurrentRow.Index).Value = Capr.Text.Trim
                    eleIscritti.Item("eleubi", eleIscritti.CurrentRow.Index).Value = Dtel1.Text.Trim
                    eleIscritti.Item("eletel", eleIscritti.CurrentRow.Index).Value = Ntel1.Text.Trim


                Catch ex As Exception
                    ' Rollback has its own Try so that a failing rollback cannot replace the
                    ' original error text in messag.
                    Try
                        mySqlTrans.Rollback()
                    Catch expr As Exception
                    End Try
                    messag = "Errore durante il salvataggio dei dati :" & vbLf & ex.Message
                End Try
                mySqlTrans.Dispose()
            End Using
        Catch ex2 As Exception
            ' Reached when the connection cannot be opened or disposed; the message names the
            ' archive connection instead of the save.
            messag = "Errore Connessione Archivi :" & vbLf & ex2.Message
        End Try
        mysqlCmd.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            panDettaglio.Visible = False
            base.Enabled = True

            svuotatutto()
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipodoc.SelectedIndexChanged
        ' Nothing happens until fatto is True, so changes made to the combo before that neither
        ' switch columns nor reload data.
        If fatto = True Then
            ' Type 0 shows the licence number and expiry and hides the two elecqcm/elecqcp
            ' columns; type 1 does the reverse.
            If cmbTipodoc.SelectedIndex = 0 Then
                eleIscritti.Columns("elenpatente").Visible = True
                eleIscritti.Columns("elescadenza").Visible = True
                eleIscritti.Columns("elecqcm").Visible = False
                eleIscritti.Columns("elecqcp").Visible = False
            End If
            If cmbTipodoc.SelectedIndex = 1 Then
                eleIscritti.Columns("elenpatente").Visible = False
                eleIscritti.Columns("elescadenza").Visible = False
                eleIscritti.Columns("elecqcm").Visible = True
                eleIscritti.Columns("elecqcp").Visible = True
            End If

            ' Types 2 and 3 get the same layout: licence number and datanx shown, expiry and both
            ' elecqcm/elecqcp columns hidden.
            If cmbTipodoc.SelectedIndex = 2 Then
                eleIscritti.Columns("elenpatente").Visible = True
                eleIscritti.Columns("datanx").Visible = True
                eleIscritti.Columns("elescadenza").Visible = False
                eleIscritti.Columns("elecqcm").Visible = False
                eleIscritti.Columns("elecqcp").Visible = False
            End If

            If cmbTipodoc.SelectedIndex = 3 Then
                eleIscritti.Columns("elenpatente").Visible = True
                eleIscritti.Columns("datanx").Visible = True
                eleIscritti.Columns("elescadenza").Visible = False
                eleIscritti.Columns("elecqcm").Visible = False
                eleIscritti.Columns("elecqcp").Visible = False

            End If
            ' After the layout changes, the data for the chosen year and type is reloaded, and the
            ' filter button's handler is run with btnFiltra as sender so the current filter
            ' applies to the new rows.
            caricaelaborati(cmbAnno.SelectedItem, cmbTipodoc.SelectedItem)
            Button1_Click(btnFiltra, New EventArgs())
        End If
    End Sub

    Private Sub btmdel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmdel.Click
        Dim messaggio As String = ""
        Dim titolo As String = ""
        Dim tipomsg As MessageBoxIcon
        Dim tasti As MessageBoxButtons

        ' Only a user with livcooper equal to 3 may delete; any other level gets a warning and the
        ' method ends before asking for confirmation.
        If modulo.livcooper <> 3 Then
            messaggio = "Non si dispone dell'autorizzazione per effettuare cancellazioni."
            titolo = "Ge.C.A. Future - Sicurezza Account"
            tipomsg = MessageBoxIcon.Exclamation
            tasti = MessageBoxButtons.OK
            MessageBox.Show(messaggio, titolo, tasti, tipomsg)
            Return
        End If

        'chiediamo conferma alla cancellazione
        messaggio = "Si conferma di voler cancellare l'iscritto " & vbLf & cog.Text.Trim & " " & Nom.Text.Trim & " dall'Archivio Patenti ?"

        titolo = "Ge.C.A. Future - Conferma Cancellazione"
        tipomsg = MessageBoxIcon.Question
        tasti = MessageBoxButtons.YesNoCancel

        ' The dialog offers Yes, No and Cancel, and any answer other than Yes stops the deletion.
        If MessageBox.Show(messaggio, titolo, tasti, tipomsg) <> System.Windows.Forms.DialogResult.Yes Then
            Return
        End If

        messaggio = ""

        Dim okok As Boolean = True
        Dim strSQL As String = ""

        Dim cmddel As New MySqlCommand
        Dim sqltr As MySqlTransaction
        ' The key is read before the connection opens, so the deletion targets the row that was
        ' current when the button was pressed.
        Dim candid As Integer = CInt(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value.ToString)

        Try
            Using myconn As New MySqlConnection(strMySqlConn)
                myconn.Open()
                cmddel = myconn.CreateCommand()
                sqltr = myconn.BeginTransaction

                cmddel.Connection = myconn
                cmddel.Transaction = sqltr
                Try
                    ' One @candid parameter serves all three DELETE statements, which reuse the
                    ' same command by changing only its text.
                    cmddel.Parameters.AddWithValue("@candid", candid)

                    strSQL = "delete from dbpatenti where iddbpatenti = @candid"
                    cmddel.CommandText = strSQL
                    cmddel.ExecuteNonQuery()

                    strSQL = "delete from abidbpat where dbpatenti_id = @candid"
                    cmddel.CommandText = strSQL
                    cmddel.ExecuteNonQuery()

                    strSQL = "delete from recdbpat where dbpatenti_id = @candid"
                    cmddel.CommandText = strSQL
                    cmddel.ExecuteNonQuery()

                    ' The main record and its rows in abidbpat and recdbpat are removed in one
                    ' transaction, so a failure on any of them leaves all three tables unchanged.
                    sqltr.Commit()

                Catch ex As Exception
                    ' okok, not messaggio, decides the outcome below, so the grid is touched only
                    ' when both the connection and the transaction succeeded.
                    okok = False
                    Try
                        sqltr.Rollback()
                    Catch
                    End Try
                    messaggio = "Errore durante la cancellazione :" & ex.Message
                End Try

            End Using
        Catch ex2 As Exception
            okok = False
            messaggio = "Errore Connessione Archivi :" & ex2.Message
        End Try

        cmddel.Dispose()

        If okok = False Then
            msgeca.avviso.Text = messaggio
            msgeca.ShowDialog()
            Return
        End If

        'cancelliamo la riga dalla griglia
        ' Removed from the bound data (BsPat), which the grid shows, so the grid and BsPat stay equal.
        BsPat.RemoveAt(eleIscritti.CurrentRow.Index)

        ' After the removal, every following row moves up one place, so ncol is renumbered from 1
        ' and etax is recomputed for type 0, using the same rule as the column-header handler.
        For i As Integer = 0 To BsPat.Count - 1
            eleIscritti.Item("ncol", i).Value = i + 1
            If cmbTipodoc.SelectedIndex = 0 Then
                If IsDBNull(eleIscritti.Item("datanx", i).Value) = False And IsDBNull(eleIscritti.Item("elescadenza", i).Value) = False Then
                    eleIscritti.Item("etax", i).Value = modulo.CalcolaEtascad(eleIscritti.Item("datanx", i).Value, eleIscritti.Item("elescadenza", i).Value)
                End If
            End If
        Next

        panDettaglio.Visible = False
        base.Enabled = True

        svuotatutto()

    End Sub


    ''' <summary>
    ''' Turns an XML stream into a ricsped object; XmlSerializer throws an InvalidOperationException
    ''' on XML that does not match the type, and the stream is left open for the caller.
    ''' </summary>
    Private Function ParseSpedizione(inputStream As System.IO.Stream) As ricsped
        Dim xs As XmlSerializer = New XmlSerializer(GetType(ricsped))
        Dim result As ricsped = CType(xs.Deserialize(inputStream), ricsped)
        Return result
    End Function

    ''' <summary>
    ''' Same pattern as ParseSpedizione, for a lotto document.
    ''' </summary>
    Private Function ParseLotto(inputStream As System.IO.Stream) As lotto
        Dim xs As XmlSerializer = New XmlSerializer(GetType(lotto))
        Dim result As lotto = CType(xs.Deserialize(inputStream), lotto)
        Return result
    End Function

    ''' <summary>
    ''' Same pattern as ParseSpedizione, for a flusso document.
    ''' </summary>
    Private Function ParseFlusso(inputStream As System.IO.Stream) As flusso
        Dim xs As XmlSerializer = New XmlSerializer(GetType(flusso))
        Dim result As flusso = CType(xs.Deserialize(inputStream), flusso)
        Return result
    End Function

    Private Function CreateMD5(ByVal input As String) As String
        Using hasher As MD5 = MD5.Create()
            ' ASCII encoding turns any non-ASCII character into '?', so two inputs that differ
            ' only in such characters give the same hash.
            Dim inputBytes As Byte() = Encoding.ASCII.GetBytes(input)
            Dim hashBytes As Byte() = hasher.ComputeHash(inputBytes)
            Dim sb As New StringBuilder()
            For i As Integer = 0 To hashBytes.Length - 1
                ' Each byte becomes two uppercase hex digits, for example byte 10 gives "0A", so
                ' the result is always 32 characters long.
                sb.Append(hashBytes(i).ToString("X2"))
            Next
            Return sb.ToString()
        End Using
    End Function

    Public Function verificadati() As Boolean
        Dim capGenerico As Boolean = False
        Dim esito As Boolean = True

        ' Each selected row gets the message of only its first failing check, in the order
        ' surname, name, licence number, address, house number, street type and postal code; the
        ' method returns False if any row fails.
        For i As Integer = 0 To eleIscritti.SelectedRows.Count - 1
            ' A row that passes every check keeps whatever elemessagi text it already had, because
            ' nothing clears it here.
            If IsNothing(eleIscritti.SelectedRows(i).Cells("eleCognome").Value) OrElse eleIscritti.SelectedRows(i).Cells("eleCognome").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Il Cognome risulta mancante, correggere."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("eleNome").Value) OrElse eleIscritti.SelectedRows(i).Cells("eleNome").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Il Nome risulta mancante, correggere."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("elenpatente").Value) OrElse eleIscritti.SelectedRows(i).Cells("elenpatente").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Il N° Patente risulta mancante, correggere."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("eleindi").Value) OrElse eleIscritti.SelectedRows(i).Cells("eleindi").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Indirizzo formalmente non valido, correggere."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("elenciv").Value) OrElse eleIscritti.SelectedRows(i).Cells("elenciv").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "'Numero Civico' non indicato, se non presente indicare SNC."
            ElseIf eleIscritti.SelectedRows(i).Cells("elenciv").Value.ToString.Trim.Length > 5 Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Lunghezza campo 'Numero Civico' errata, consentito max 5 caratteri."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("eletopo").Value) OrElse eleIscritti.SelectedRows(i).Cells("eletopo").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Indirizzo formalmente non valido, correggere."
            ElseIf IsNothing(eleIscritti.SelectedRows(i).Cells("elecaprX").Value) OrElse eleIscritti.SelectedRows(i).Cells("elecaprX").Value.ToString.Trim = "" Then
                esito = False
                eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "CAP mancante."
            Else
                capGenerico = True
                ' A postal code that matches any entry of listCap exactly, after trimming, is
                ' rejected; capGenerico ends True only when no entry matches.
                For j As Integer = 0 To listCap.Items.Count - 1
                    If eleIscritti.SelectedRows(i).Cells("elecaprX").Value.ToString.Trim = listCap.Items(j).ToString Then
                        capGenerico = False
                        Exit For
                    End If
                Next
                If capGenerico = False Then
                    esito = False
                    eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "CAP generico non consentito, correggere."
                End If
            End If
        Next

        Return esito
    End Function

    Public Function verificadati2() As Boolean
        Dim esito As Boolean = True

        ' Rows are visited from last to first; each row whose last processing date is older than
        ' one month before now gets a warning.
        For i As Integer = eleIscritti.SelectedRows.Count - 1 To 0 Step -1
            If Not IsNothing(eleIscritti.SelectedRows(i).Cells("eledataelab").Value) AndAlso eleIscritti.SelectedRows(i).Cells("eledataelab").Value.ToString.Trim <> "" Then
                ' The cell text is parsed with CDate under the current culture; for example, a
                ' value 40 days before now is earlier than Now.AddMonths(-1) and fails, while one
                ' 20 days old passes. Text that is not a date throws.
                If CDate(eleIscritti.SelectedRows(i).Cells("eledataelab").Value.ToString) < Now.AddMonths(-1) Then
                    eleIscritti.SelectedRows(i).Cells("elemessagi").Value = "Ultima elaborazione risalente a più di un mese fà."
                    esito = False
                End If
            End If
        Next

        ' False means at least one selected row was flagged; rows with no processing date are
        ' never flagged.
        Return esito
    End Function

End Class
