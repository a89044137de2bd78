Imports MySql.Data.MySqlClient

Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>Opens the detail panel empty for a new line (codricdettaglio 0 = new).</summary>
    Private Sub btnAddDEtt_Click(sender As Object, e As EventArgs) Handles btnAddDEtt.Click
        GroupDettFattura.BringToFront()
        ' The confirm handler tells a new line from an edited one only by whether this title
        ' contains "Modifica", so this title makes confirming add a row instead of overwriting the
        ' current one.
        GroupDettaglio.Text = " Nuovo Dettaglio Fattura"
        panFE.Visible = False
        groupIntesta.Visible = False
        panButton.Visible = False
        Panel2.Enabled = False
        GroupDatiDoc.Visible = False
        GroupDettaglio.Visible = True
        codricdettaglio.Text = "0"
        descr.Text = ""
        qta.Text = "1"
        SCONTO.Text = ""
        costo1.Text = ""
        txtTipo.Text = ""
        txtValore.Text = ""
        ' Index 0 of AliIva is a placeholder that the confirm step rejects. AliIva item i matches
        ' gridIVA row i - 1, so the placeholder has no rate behind it.
        cmbRitenuta.SelectedIndex = 0
        AliIva.SelectedIndex = 0
        modIva.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes the panel's fields into the edited line (or a new one) and recomputes the totals.
    ''' With "GIA' COMPRESA" the price typed includes the VAT, which is taken out of it.
    ''' </summary>
    Private Sub btmconfdett_Click(sender As Object, e As EventArgs) Handles btmconfdett.Click
        If descr.Text.Trim = "" Then
            MsgBox("Inserire la descrizione del dettaglio.")
            Exit Sub
        End If
        ' The price and quantity must parse as numbers, while the discount, type code and value
        ' may stay blank.
        If Not IsNumeric(costo1.Text) OrElse Not IsNumeric(qta.Text) Then
            MsgBox("Indicare quantità e prezzo del dettaglio.")
            Exit Sub
        End If
        If AliIva.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'aliquota IVA.")
            Exit Sub
        End If
        Dim r As Integer
        ' In edit mode the target is whatever row is current in elefatture, so the current row
        ' must still be the one the panel was opened for.
        If GroupDettaglio.Text.Contains("Modifica") Then
            r = elefatture.CurrentRow.Index
        Else
            r = elefatture.Rows.Add()
            ' eleiddett "0" marks a line that has no archive id yet. RowCount counts every row,
            ' hidden ones included, so a new line's number goes on after the deleted lines.
            elefatture.Item("eleiddett", r).Value = "0"
            elefatture.Item("elenumero", r).Value = elefatture.RowCount
        End If
        ' AliIva items sit one position ahead of the gridIVA rows because of the placeholder.
        ' Selecting item 3 reads gridIVA row 2.
        Dim aliquota As Double = CDbl(gridIVA.Item("ivapercentuale", AliIva.SelectedIndex - 1).Value)
        Dim prezzo As Double = CDbl(costo1.Text)
        ' When the price includes VAT it is scaled back to the net price before storing. For
        ' example, 122 at 22% gives 122 / 1.22 = 100, which is then rounded to cents below.
        If modIva.SelectedItem = "GIA' COMPRESA" Then prezzo = prezzo / (1 + aliquota / 100)
        elefatture.Item("eledescrizione", r).Value = descr.Text.Trim
        elefatture.Item("eleqta", r).Value = CDbl(qta.Text).ToString("0.00")
        elefatture.Item("eleprezzo", r).Value = Math.Round(prezzo, 2, MidpointRounding.AwayFromZero).ToString("0.00")
        ' A discount is stored only when it is numeric and above zero. Otherwise the cell is left
        ' empty, and contaecalcola applies no discount.
        elefatture.Item("elesconto", r).Value = If(IsNumeric(SCONTO.Text) AndAlso CDbl(SCONTO.Text) > 0, CDbl(SCONTO.Text).ToString("0.00"), Nothing)
        elefatture.Item("ELEIVACOD", r).Value = gridIVA.Item("ivaSigla", AliIva.SelectedIndex - 1).Value.ToString
        elefatture.Item("eleiva", r).Value = aliquota.ToString("0.00")
        ' The AE code is kept only for 0% rates. The XML builder emits it as Natura only in that
        ' case.
        elefatture.Item("ELESIGLAAE", r).Value = If(aliquota = 0, gridIVA.Item("ivacodae", AliIva.SelectedIndex - 1).Value, Nothing)
        elefatture.Item("eleritenuta", r).Value = cmbRitenuta.SelectedItem
        elefatture.Item("eleCodTipo", r).Value = If(txtTipo.Text.Trim = "", Nothing, txtTipo.Text.Trim)
        elefatture.Item("eleCodVal", r).Value = If(txtValore.Text.Trim = "", Nothing, txtValore.Text.Trim)
        ' Totals are recomputed before the panel closes. The form is restored through the cancel
        ' handler, so both paths leave the screen in the same state.
        contaecalcola()
        btnAnnDett_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Undoes exactly what btnAddDEtt_Click hid or disabled. Confirming and cancelling both end
    ''' here.
    ''' </summary>
    Private Sub btnAnnDett_Click(sender As Object, e As EventArgs) Handles btnAnnDett.Click
        GroupDettaglio.Visible = False
        panFE.Visible = True
        groupIntesta.Visible = True
        panButton.Visible = True
        Panel2.Enabled = True
        GroupDatiDoc.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the selected line: every reader of elefatture (totals, XML, print) skips hidden rows,
    ''' and the row keeps its eleiddett for the archive.
    ''' </summary>
    Private Sub btndelDett_Click(sender As Object, e As EventArgs) Handles btndelDett.Click
        ' Does nothing when no row is current or every line is already hidden.
        If elefatture.CurrentRow Is Nothing OrElse elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        If MsgBox("Eliminare il dettaglio selezionato?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim r As Integer = elefatture.CurrentRow.Index
        ' The current cell is cleared before the row is hidden, so no cell stays selected in the
        ' row being hidden. Afterwards CurrentRow is Nothing until the user picks another line.
        elefatture.CurrentCell = Nothing
        ' The row stays in the collection. The save loop skips hidden rows, so the line is not
        ' written back on Conferma.
        elefatture.Rows(r).Visible = False
        contaecalcola()
    End Sub

    ''' <summary>Linked documents (riferfatt): GroupAddFatt adds a row to dgFattColl or edits the selected one.</summary>
    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        ' -1 asks apririferimento for a blank form, and the confirm handler later appends a new
        ' row.
        apririferimento(-1)
    End Sub

    Private Sub btnmod_Click(sender As Object, e As EventArgs) Handles btnmod.Click
        If dgFattColl.CurrentRow Is Nothing Then Exit Sub
        apririferimento(dgFattColl.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' riga is parked in GroupAddFatt.Tag for BtmConfRif_Click, with -1 meaning a new reference.
    ''' campi and colonne are parallel: each field at position i is filled from the column at the
    ''' same position, or cleared when riga is -1.
    ''' </summary>
    Private Sub apririferimento(riga As Integer)
        GroupAddFatt.Tag = riga
        tipdocrif.SelectedIndex = 0
        fattcercata.Text = ""
        Dim campi() As Control = {ndocrif, emissrif.MyDate, cigrif, cuprif, txtcodcomm}
        Dim colonne() As String = {"dgfattcollnumero", "dgfattcolldata", "dgfattcollcig", "dgfattcollcup", "dgfattcollcom"}
        For i As Integer = 0 To campi.Length - 1
            campi(i).Text = If(riga >= 0, Convert.ToString(dgFattColl(colonne(i), riga).Value), "")
        Next
        ' The stored value is a tag, so it is looked up in tipdocrifsigle. A tag that is not found
        ' (-1) becomes 0, the placeholder, which the confirm handler rejects until a type is
        ' chosen.
        If riga >= 0 Then tipdocrif.SelectedIndex = Math.Max(0, tipdocrifsigle.Items.IndexOf(Convert.ToString(dgFattColl("dgfattcolltipo", riga).Value)))
        GroupAddFatt.BringToFront()
        ' The rest of the form is disabled while the reference box is open. Button3_Click
        ' re-enables it.
        base.Enabled = False
        GroupAddFatt.Visible = True
    End Sub

    Private Sub BtmConfRif_Click(sender As Object, e As EventArgs) Handles BtmConfRif.Click
        If tipdocrif.SelectedIndex <= 0 OrElse ndocrif.Text.Trim = "" Then
            MsgBox("Indicare il tipo ed il numero del documento collegato.")
            Exit Sub
        End If
        ' Reads back the row index set by apririferimento. A negative value means a new row, which
        ' gets id "0" because it has no archive id yet.
        Dim r As Integer = CInt(GroupAddFatt.Tag)
        If r < 0 Then
            r = dgFattColl.Rows.Add()
            dgFattColl("dgfattcollid", r).Value = "0"
        End If
        ' The tag from the hidden parallel list is stored, not the display text. apririferimento
        ' reverses this lookup when editing.
        dgFattColl("dgfattcolltipo", r).Value = tipdocrifsigle.Items(tipdocrif.SelectedIndex)
        dgFattColl("dgfattcollnumero", r).Value = ndocrif.Text.Trim
        ' The date is normalised to dd/MM/yyyy. An unparseable date is stored as Nothing, and the
        ' save turns that into NULL.
        dgFattColl("dgfattcolldata", r).Value = If(IsDate(emissrif.MyDate.Text), Format(CDate(emissrif.MyDate.Text), "dd/MM/yyyy"), Nothing)
        dgFattColl("dgfattcollcig", r).Value = cigrif.Text.Trim
        dgFattColl("dgfattcollcup", r).Value = cuprif.Text.Trim
        dgFattColl("dgfattcollcom", r).Value = txtcodcomm.Text.Trim
        Button3_Click(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        GroupAddFatt.Visible = False
        base.Enabled = True
    End Sub

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If dgFattColl.CurrentRow Is Nothing Then Exit Sub
        ' The row is removed outright, unlike detail lines. This works because the save deletes
        ' every riferfatt row of the document and re-inserts only what is left in the grid.
        If MsgBox("Eliminare il documento collegato selezionato?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then dgFattColl.Rows.RemoveAt(dgFattColl.CurrentRow.Index)
    End Sub

    ''' <summary>Lists the school's invoices (the number typed filters them) to pick the linked one.</summary>
    Private Sub btncerca_Click(sender As Object, e As EventArgs) Handles btncerca.Click
        ' An empty @num disables the number filter and lists every document of the selected
        ' school, newest first. The left joins keep documents that have no destinatari or datisdi
        ' row, with those columns null. nbis shows the number with " / bis" appended only when bis
        ' is non-empty.
        messag = ""
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("select efatture.*, concat(efatture.numero, if(ifnull(efatture.bis,'')='', '', concat(' / ', efatture.bis))) as nbis, destinatari.intestatario, " &
            "datisdi.stato, datisdi.progrinvio from efatture left join destinatari on destinatari.efatt_idfatt = efatture.idfatt left join datisdi on datisdi.efatt_idfatt = efatture.idfatt " &
            "where efatture.codautos = @cod and (@num = '' or efatture.numero = @num) order by efatture.data desc, efatture.numero desc")
        ' Convert.ToString turns a missing selection into an empty string, which matches no
        ' school.
        cmd.Parameters.AddWithValue("@cod", Convert.ToString(codautos.SelectedItem))
        cmd.Parameters.AddWithValue("@num", ndocrif.Text.Trim)
        Dim dt As New DataTable
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                cn.Open()
                cmd.Connection = cn
                Using rdr = cmd.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        Catch ex As Exception
            ' On a connection or query error the message is shown and the result list is not
            ' opened.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End Try
        fattCollegate.DataSource = dt
        gbFatture.BringToFront()
        gbFatture.Visible = True
    End Sub

    Private Sub fattCollegate_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles fattCollegate.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' Header double-clicks (row -1) are ignored. The number and bis are concatenated with no
        ' separator, so number 12 with bis "A" gives "12A".
        fattcercata.Text = Convert.ToString(fattCollegate("codfatt", e.RowIndex).Value)
        ndocrif.Text = Convert.ToString(fattCollegate("elenfattura", e.RowIndex).Value) & Convert.ToString(fattCollegate("elebis", e.RowIndex).Value)
        emissrif.MyDate.Text = Format(CDate(fattCollegate("eledatafatt", e.RowIndex).Value), "dd/MM/yyyy")
        ' Setting the type by its text fires tipdocrif_SelectedIndexChanged, which moves the
        ' hidden tag list to the same position.
        tipdocrif.SelectedItem = "FATTURE COLLEGATE"
        gbFatture.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        gbFatture.Visible = False
    End Sub

    ''' <summary>
    ''' Each page: the header (stampatestata), then the lines from below its gray band (which ends
    ''' at 395); stampadettagli asks for another page while lines are left.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        stampatestata(e)
        ' rigoY is a form-level cursor and is reset on every page. Each page's lines therefore
        ' start at the same height below the header.
        rigoY = 400
        stampadettagli(e)
    End Sub

    ''' <summary>A changed price marks the form as changed, as the price of the enrolment forms does (cost11).</summary>
    Private Sub costo1_TextChanged(sender As Object, e As EventArgs) Handles costo1.TextChanged
        domanda = True
    End Sub

    Private Sub descr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles descr.KeyPress
    End Sub

    ''' <summary>The hidden list of XML tags follows the type list (as the lists of datifisc do).</summary>
    Private Sub tipdocrif_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tipdocrif.SelectedIndexChanged
        ' Both lists must hold their items in the same order. Position i in tipdocrif names the
        ' tag at position i in tipdocrifsigle.
        tipdocrifsigle.SelectedIndex = tipdocrif.SelectedIndex
    End Sub

    ''' <summary>
    ''' "Conferma": saves the document on screen into the tables the load reads (efatture, destinatari,
    ''' causali, edettaglifatt, riferfatt, datisdi), rewriting its lines and linked documents; a new
    ''' document gets state N (non inviato).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Nothing is written when validation fails.
        If controllafattura() = False Then Exit Sub
        ' codricercafattura holds the document's idfatt. 0 means the document has never been
        ' saved, which selects the insert path below.
        Dim id As Integer = CInt(codricercafattura.Text)
        ' Blank text is stored as NULL, and anything else is stored trimmed.
        Dim valore = Function(t As String) As Object
                         Return If(t.Trim = "", DBNull.Value, CObj(t.Trim))
                     End Function
        ' Strips the euro sign left by currency-formatted text, then parses with the current
        ' culture. Text that is not numeric is stored as NULL.
        Dim numero = Function(t As String) As Object
                         t = t.Replace("€", "").Trim
                         Return If(IsNumeric(t), CObj(CDbl(t)), DBNull.Value)
                     End Function
        messag = ""
        Try
            ' All statements share one connection and one transaction. If any of them throws,
            ' Commit is never reached, and disposing the uncommitted transaction rolls everything
            ' back.
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using tr = cn.BeginTransaction
                    ' Values are bound positionally as @p0, @p1, and so on, so each array must
                    ' follow the placeholder order of its SQL. The returned id is meaningful only
                    ' after an insert.
                    Dim esegui = Function(sql As String, valori() As Object) As Long
                                     Using cmd As New MySqlCommand(sql, cn, tr)
                                         For i As Integer = 0 To valori.Length - 1
                                             cmd.Parameters.AddWithValue("@p" & i, valori(i))
                                         Next
                                         cmd.ExecuteNonQuery()
                                         Return cmd.LastInsertedId
                                     End Using
                                 End Function
                    ' The first twelve values feed @p0 to @p11 of both statements. id at the end
                    ' is @p12, used only by the update's WHERE; the insert simply carries it as an
                    ' extra parameter. Index 0 of the withholding combos means none and yields
                    ' NULL. The withholding type keeps only the first four characters of its item,
                    ' and tipocli is "P" only when the second customer type is chosen.
                    Dim testata() As Object = {valore(fatxtut.Text), numero(impoBolloT.Text), numero(txtRitenuta.Text),
                        If(cmbTipoRitenuta.SelectedIndex > 0, CObj(cmbTipoRitenuta.SelectedItem.ToString.Substring(0, 4)), DBNull.Value),
                        If(cmbCausaleRitenuta.SelectedIndex > 0, cmbCausaleRitenuta.SelectedItem, DBNull.Value),
                        tipodocSigle.Items(tipoDocumento.SelectedIndex), codautos.SelectedItem, If(modPagamSigle.SelectedItem, DBNull.Value),
                        CDate(datafattura.MyDate.Text).Date, CInt(nfattura.Text), valore(bis.Text), If(tipoCliente.SelectedIndex = 1, CObj("P"), DBNull.Value), id}
                    If id = 0 Then
                        id = CInt(esegui("insert into efatture (newf, bollo, percRitenuta, tipoRit, causaleRitenuta, tipodoc, codautos, pagamento, data, numero, bis, tipocli) " &
                                         "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)", testata))
                        ' A new document gets its datisdi row here. The update path leaves datisdi
                        ' untouched, so an existing sending state survives a re-save.
                        esegui("insert into datisdi (efatt_idfatt, stato) values (@p0, 'N')", {id})
                    Else
                        esegui("update efatture set newf = @p0, bollo = @p1, percRitenuta = @p2, tipoRit = @p3, causaleRitenuta = @p4, tipodoc = @p5, codautos = @p6, " &
                               "pagamento = @p7, data = @p8, numero = @p9, bis = @p10, tipocli = @p11 where idfatt = @p12", testata)
                    End If
                    ' Child rows are deleted and then rewritten from the screen. riferfatt is
                    ' handled separately because its key column is efatture_idfatt.
                    For Each t In {"destinatari", "causali", "edettaglifatt"}
                        esegui("delete from " & t & " where efatt_idfatt = @p0", {id})
                    Next
                    esegui("delete from riferfatt where efatture_idfatt = @p0", {id})
                    ' With no company name, the holder is surname and name, for example "ROSSI"
                    ' and "MARIO" give "ROSSI MARIO".
                    Dim intestatario As String = If(denom.Text.Trim <> "", denom.Text.Trim, cognome.Text.Trim & " " & nome.Text.Trim)
                    esegui("insert into destinatari (efatt_idfatt, nome, cognome, intestatario, piva, codfisc, coddest, indirizzo, citta, prov, cap, pec) " &
                           "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)",
                           {id, valore(nome.Text), valore(cognome.Text), intestatario, valore(piva.Text), valore(codfisc.Text), valore(coddest.Text),
                            valore(indicompleto.Text), valore(citta.Text), valore(prov.Text), valore(cap.Text), valore(pec.Text)})
                    If txtCausale.Text.Trim <> "" Then esegui("insert into causali (efatt_idfatt, causale) values (@p0, @p1)", {id, txtCausale.Text.Trim})
                    For Each r As DataGridViewRow In elefatture.Rows
                        ' Hidden (deleted) lines and the grid's new-row placeholder are not
                        ' written, which is how a deleted line leaves the archive.
                        If Not r.Visible OrElse r.IsNewRow Then Continue For
                        Dim c = Function(col As String) valore(Convert.ToString(r.Cells(col).Value))
                        ' A withholding cell of "SI" is stored as 1 and anything else as 0.
                        ' Discount, price, quantity and rate pass through numero, so empty cells
                        ' become NULL.
                        esegui("insert into edettaglifatt (efatt_idfatt, ritenuta, codtipo, codval, sconto, siglaae, descrizione, unitario, qta, iva, ivaperc) " &
                               "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)",
                               {id, If(Convert.ToString(r.Cells("eleritenuta").Value) = "SI", 1, 0), c("eleCodTipo"), c("eleCodVal"),
                                numero(Convert.ToString(r.Cells("elesconto").Value)), c("ELESIGLAAE"), c("eledescrizione"),
                                numero(Convert.ToString(r.Cells("eleprezzo").Value)), numero(Convert.ToString(r.Cells("eleqta").Value)), c("ELEIVACOD"),
                                numero(Convert.ToString(r.Cells("eleiva").Value))})
                    Next
                    For Each r As DataGridViewRow In dgFattColl.Rows
                        Dim c = Function(col As String) valore(Convert.ToString(r.Cells(col).Value))
                        ' The grid holds the date as dd/MM/yyyy text. It is converted back to a
                        ' date here, and an empty or invalid value becomes NULL.
                        esegui("insert into riferfatt (efatture_idfatt, rifdatadoc, rifndoc, riftipodoc, cig, cup, codcomm) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                               {id, If(IsDate(r.Cells("dgfattcolldata").Value), CObj(CDate(r.Cells("dgfattcolldata").Value)), DBNull.Value), c("dgfattcollnumero"),
                                c("dgfattcolltipo"), c("dgfattcollcig"), c("dgfattcollcup"), c("dgfattcollcom")})
                    Next
                    tr.Commit()
                End Using
            End Using
        Catch ex As Exception
            ' A non-empty messag marks the failure, and the id is not copied back to the form.
            messag = "Errore durante il salvataggio del documento :" & vbLf & ex.Message
        End Try
        If messag = "" Then
            ' Writing the new id back makes the next Conferma update this document instead of
            ' inserting a duplicate.
            codricercafattura.Text = id.ToString
            messag = "Documento salvato correttamente."
        End If
        msgeca.avviso.Text = messag
        msgeca.ShowDialog()
    End Sub

End Class
