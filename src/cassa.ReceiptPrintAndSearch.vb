' Builds and prints an HTML receipt, and lets the user search archived receipts in MySQL and
' reload one into the form. btnPrint_Click fills the header, detail, exemption and footer
' templates held in rich-text boxes from the selected entry in frmmenu.dAutoscuole and from the
' dgDett rows, then sends the page to wb1's print dialog. caricascontrini fills dgRic with one row
' per matching receipt and sets the shared totals totvendita and totannulli. Double-clicking a
' result loads that receipt's header fields and detail lines into the form. Printing relies on
' that load, because it reads txttiposco, txtDataade, txtIdade and dgDett.
Imports MySql.Data.MySqlClient

Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Any runtime error in this handler is ignored and execution goes on with the next
        ' statement, so a failing step leaves its placeholders in the page and printing still
        ' runs.
        On Error Resume Next
        ' The browser is cleared first so the previous receipt is not shown while the new page is
        ' built.
        wb1.Navigate("about:blank")
        Application.DoEvents()
        messag = ""
        Dim denom As String = ""
        Dim indir As String = ""
        Dim cittap As String = ""
        Dim tele As String = ""
        Dim imai As String = ""
        Dim pivae As String = ""

        ' Row numbers in dAutoscuole are the combo index minus one, so combo item 1 reads row 0.
        denom = frmmenu.dAutoscuole("denom", codautos.SelectedIndex - 1).Value.ToString()
        indir = frmmenu.dAutoscuole("toponimo", codautos.SelectedIndex - 1).Value.ToString() & "&nbsp;" &
            frmmenu.dAutoscuole("indi", codautos.SelectedIndex - 1).Value.ToString() & "&nbsp;" & frmmenu.dAutoscuole("ncivico", codautos.SelectedIndex - 1).Value.ToString()

        cittap = frmmenu.dAutoscuole("cap", codautos.SelectedIndex - 1).Value.ToString() &
            "&nbsp;" & frmmenu.dAutoscuole("citta", codautos.SelectedIndex - 1).Value.ToString() & "&nbsp;" & "(" & frmmenu.dAutoscuole("prov", codautos.SelectedIndex - 1).Value.ToString() & ")"

        ' With an empty phone number, tele stays empty and the template's "xxtelefonoxx-" is
        ' removed together with its dash (see below).
        If frmmenu.dAutoscuole("tel", codautos.SelectedIndex - 1).Value.ToString <> "" Then
            tele = "tel.&nbsp;" & frmmenu.dAutoscuole("tel", codautos.SelectedIndex - 1).Value.ToString
        End If
        imai = frmmenu.dAutoscuole("email", codautos.SelectedIndex - 1).Value.ToString
        pivae = "P.I.  " & frmmenu.dAutoscuole("iva", codautos.SelectedIndex - 1).Value.ToString

        attesa.BringToFront()
        attesa.Visible = True

        Dim corpoMail As String = rtTesta.Text
        corpoMail = corpoMail.Replace("xxdenominazionexx", denom)
        corpoMail = corpoMail.Replace("xxindirizzoxx", indir)
        corpoMail = corpoMail.Replace("xxcapcittaprovxx", cittap)
        If tele <> "" Then
            corpoMail = corpoMail.Replace("xxtelefonoxx", tele)
        Else
            corpoMail = corpoMail.Replace("xxtelefonoxx-", "")
        End If

        corpoMail = corpoMail.Replace("xxindirizzoemailxx", imai)
        corpoMail = corpoMail.Replace("xxpartitaivaxx", pivae)

        ' txttiposco holds the label set when a receipt is loaded, "VENDITA" or "ANNULLO", and not
        ' the raw code.
        If txttiposco.Text = "ANNULLO" Then
            ' This matches the template text with its &nbsp; entities. A template using ordinary
            ' spaces would keep the sales heading.
            corpoMail = corpoMail.Replace("di&nbsp;vendita&nbsp;o&nbsp;prestazione", "emesso&nbsp;per&nbsp;ANNULLAMENTO")
            ' txtdatarif holds the raw database text, so CDate must be able to parse it for the
            ' reference date to be printed.
            If txtdatarif.Text <> "" Then
                corpoMail = corpoMail.Replace("xxxnumeroedatariferimentoxxx", "N.&nbsp;" & txtriferim.Text & "&nbsp;del&nbsp;" &
                    Format(CDate(txtdatarif.Text), "dd/MM/yyyy HH:mm"))
            Else
                corpoMail = corpoMail.Replace("xxxnumeroedatariferimentoxxx", "N.&nbsp;" & txtriferim.Text & "&nbsp;")
            End If
            ' For a cancellation the block is kept and only its two marker words are deleted.
            corpoMail = corpoMail.Replace("annullamentoscontrino", "")
            corpoMail = corpoMail.Replace("fineannullamento", "")
        Else
            Dim p As Integer
            Dim d As Integer
            ' InStr is 1-based. For "ABCannullamentoscontrino…fineannullamentoEND", p is 4, so
            ' Substring(0, 3) keeps "ABC". Substring(d) starts one character after the "f",
            ' keeping "ineannullamentoEND", and the next line removes "ineannullamento". If a
            ' marker is absent, InStr gives 0 and Substring throws, so the block stays.
            p = InStr(corpoMail, "annullamentoscontrino")
            d = InStr(corpoMail, "fineannullamento")
            corpoMail = corpoMail.Substring(0, p - 1) & corpoMail.Substring(d)
            corpoMail = corpoMail.Replace("ineannullamento", "")
        End If

        Dim newImpor As Double = 0
        Dim newImpost As Double = 0
        Dim newBody As String = ""
        Dim ivaBody As String = ""
        Dim newtes As String = ""
        Dim impBody As String = ""
        Dim totBody As String = ""
        Dim newEsen As String = ""
        Dim esenBody As String = ""
        Dim ivaTot As Double = 0
        ' One copy of the rtBody template per detail row. The copies are joined into newEsen in
        ' grid order.
        For i As Integer = 0 To dgDett.Rows.Count - 1
            newBody = rtBody.Text
            ' Amounts are shown as currency text, so the euro sign and spaces are stripped before
            ' printing.
            impBody = dgDett("dgImpDett", i).Value.ToString.Replace("€", "").Replace(" ", "")
            totBody = dgDett("dgTotDett", i).Value.ToString.Replace("€", "").Replace(" ", "")
            ivaBody = dgDett("dgIvaScoDett", i).Value.ToString
            ' Only the first three characters of a VAT code are printed, for example "ABCxyz"
            ' becomes "ABC".
            If ivaBody.Length > 2 Then
                ivaBody = ivaBody.Substring(0, 3)
            End If
            newtes = dgDett("dgDescrDett", i).Value.ToString
            ' Descriptions are wrapped by WrapTextEmail at a width of 20 before going into the
            ' narrow receipt column.
            newtes = WrapTextEmail(newtes, 20)
            newBody = newBody.Replace("xxdettagliosingoloxx", newtes)
            newBody = newBody.Replace("xxivaxx", ivaBody)
            newBody = newBody.Replace("xxqtaxx-xximportosingoloxx", "qta " & dgDett("dgqtaDett", i).Value.ToString & " - prz " & impBody)
            newBody = newBody.Replace("xximportodettaglioxx", totBody)
            newEsen += newBody
        Next

        Dim newTot As String
        ' Item 0 of cmbIvacod is skipped. For each numeric rate, the VAT contained in a gross line
        ' total is total − total/(1 + rate/100). For example, a total of 122 at 22 gives 122/1.22
        ' = 100, so the VAT is 22. Non-numeric codes add no VAT.
        For j As Integer = 1 To cmbIvacod.Items.Count - 1
            For i As Integer = 0 To dgDett.Rows.Count - 1
                If cmbIvacod.Items.Item(j).ToString = dgDett("dgIvaScoDett", i).Value.ToString Then
                    If IsNumeric(cmbIvacod.Items.Item(j).ToString) Then
                        newImpor = CDbl(cmbIvacod.Items.Item(j).ToString) / 100
                        newImpor += 1
                        newImpost = dgDett("dgTotDett", i).Value.ToString.Replace("€", "").Replace(" ", "") / newImpor
                        newImpost = dgDett("dgTotDett", i).Value.ToString.Replace("€", "").Replace(" ", "") - newImpost
                        ivaTot += newImpost
                    Else
                        newTot = True
                    End If
                End If
            Next
        Next


        ' Each non-numeric code used by at least one row adds one exemption line. Exit For stops
        ' at the first matching row, so a code shared by several rows is printed once.
        For j As Integer = 1 To cmbIvacod.Items.Count - 1
            For i As Integer = 0 To dgDett.Rows.Count - 1
                If Not IsNumeric(dgDett("dgIvaScoDett", i).Value.ToString) Then
                    If dgDett("dgIvaScoDett", i).Value.ToString = cmbIvacod.Items.Item(j) Then
                        esenBody += rtEsenzione.Text
                        ' The code is split after its third character, so "ABCxyz" is printed as
                        ' "ABC = xyz".
                        esenBody = esenBody.Replace("xxesenzionexx", cmbIvacod.Items.Item(j).ToString.Substring(0, 3) & " = " & cmbIvacod.Items.Item(j).ToString.Substring(3))
                        Exit For
                    End If
                End If
            Next
        Next

        ' The summed VAT is rounded only once, after all lines are added, to two decimals.
        ivaTot = Math.Round(ivaTot, 2, MidpointRounding.AwayFromZero)
        ' txtDataade must hold a parseable date, otherwise the date placeholder stays unreplaced.
        Dim dataoggi As String = Format(CDate(txtDataade.Text), "dd/MM/yyyy HH:mm")
        Dim fineBody As String = rtFinale.Text
        ' The total, the payment amount and the paid amount all take the same labTotale value.
        fineBody = fineBody.Replace("xxtotalecomplessivoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))
        fineBody = fineBody.Replace("xximportoivaxx", ivaTot)
        fineBody = fineBody.Replace("xxpagamentoxx", txtmodpagam.Text)
        fineBody = fineBody.Replace("xximportopagamentoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))
        fineBody = fineBody.Replace("xximportopagatoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))


        fineBody = fineBody.Replace("xxdataoraxx", dataoggi)
        fineBody = fineBody.Replace("xxnumerodocumentoxx", txtIdade.Text)
        'FINE BODY

        corpoMail = corpoMail & newEsen & esenBody & fineBody
        Dim p2 As Integer
        Dim d2 As Integer
        ' The lottery block is always cut out, using the same 1-based InStr/Substring method as
        ' the cancellation block, and the leftover "inelotteria" is then removed.
        p2 = InStr(corpoMail, "iniziolotteria")
        d2 = InStr(corpoMail, "finelotteria")
        corpoMail = corpoMail.Substring(0, p2 - 1) & corpoMail.Substring(d2)
        corpoMail = corpoMail.Replace("inelotteria", "")

        ' DoEvents lets the browser load the new DocumentText before the print dialog opens.
        wb1.DocumentText = corpoMail

        Application.DoEvents()

        wb1.ShowPrintDialog()
        attesa.Visible = False

    End Sub

    ''' <summary>
    ''' Closes the search results and re-enables the options panel if it is showing, otherwise the
    ''' main panel.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        txtnscontrino.Text = ""
        dgRic.DataSource = Nothing
        gbRicerca.Visible = False
        If gbOpzioni.Visible Then
            gbOpzioni.Enabled = True
        Else
            base.Enabled = True
        End If

    End Sub

    Private Sub calendario_DateChanged(sender As Object, e As DateRangeEventArgs) Handles calendario.DateChanged

        ' The selected date is copied as text into ricSing's date box.
        ricSing.MyDate.Text = calendario.SelectionStart.ToString

    End Sub

    ''' <summary>
    ''' Queries receipts from register 1 in the current series database and groups the detail lines
    ''' per receipt, so totscon is each receipt's summed importo. The filters are checked in order:
    ''' a date range if dDatafine is set, else a single day if dDataini is set, else the progressive
    ''' number. "****" as sCodaut means no filter on the code.
    ''' </summary>
    Private Sub caricascontrini(dDataini As Date, dDatafine As Date, sNumero As String, sCodaut As String)
        messag = ""
        totannulli = 0
        totvendita = 0

        dgRic.Columns("ricScAut").Visible = True
        dgRic.Columns("ricscotp").Visible = True
        dgRic.Columns("ricscoop").Visible = True
        dgRic.Columns("ricScDatarif").Visible = True

        dgRic.DataSource = Nothing
        Dim dt As New DataTable

        Dim qry As String = "Select scontrini.scontrino.tiposco, scontrini.scontrino.codaut, scontrini.scontrino.riferimento, scontrini.scontrino.datariferim, " &
        "scontrini.scontrino.idscontrino, scontrini.scontrino.prograde, scontrini.scontrino.dataoraade, scontrini.scontrino.status, " &
        "scontrini.scontrino.nlotteria, scontrini.scontrino.tippag, operatori.nome, sum(scontrini.dettscontrino.importo) as totscon from scontrini.scontrino "

        qry += "inner join scontrini.dettscontrino on scontrini.scontrino.idscontrino = scontrini.dettscontrino.scontrino_idscontrino and " &
            "scontrini.scontrino.dbname =@dbname "

        qry += "LEFT JOIN operatori on operatori.idoperatori = scontrini.scontrino.operatore where "
        ' The code filter ends with "and" because a date or number condition is expected after it.
        If sCodaut <> "****" Then
            qry += "scontrini.scontrino.codaut =@codaut and "
        End If


        ' CDate("00:00:00") is the default date with a zero time, so an unset Date argument skips
        ' that filter. ToShortDateString drops the time, and only the day is compared through
        ' DATE().
        If dDatafine <> CDate("00:00:00") Then
            qry += " DATE(scontrini.scontrino.dataoraade) between '" & Format(CDate(dDataini.ToShortDateString), "yyyy-MM-dd") &
                "' and '" & Format(CDate(dDatafine.ToShortDateString), "yyyy-MM-dd") & "'"

        ElseIf dDataini <> CDate("00:00:00") Then
            qry += " DATE(scontrini.scontrino.dataoraade) = '" & Format(CDate(dDataini.ToShortDateString), "yyyy-MM-dd") & "'"

        ElseIf sNumero <> "" Then
            qry += " scontrini.scontrino.prograde =@prograde"
        End If

        qry += " and scontrini.scontrino.cassa =1 "
        qry += " group by scontrini.scontrino.idscontrino order by scontrini.scontrino.dataoraade ASC "
        Dim cmdMain As New MySqlCommand
        Try

            Using connMain As New MySqlConnection(strMySqlConn)
                connMain.Open()
                cmdMain.Connection = connMain

                cmdMain.CommandText = qry
                cmdMain.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                If sCodaut <> "****" Then
                    cmdMain.Parameters.AddWithValue("@codaut", sCodaut)
                End If
                ' @prograde is always bound, even when the query does not use it.
                cmdMain.Parameters.AddWithValue("@prograde", sNumero)
                Using rdr = cmdMain.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        Catch ex As Exception
            messag = "Errore durante il caricamento dei dati : " & vbLf & ex.Message
        End Try
        ' On failure the error is shown, and the grid is then bound to the empty table.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        dgRic.DataSource = dt
        ' Sales ("V") and cancellations ("A") are totalled separately from each receipt's summed
        ' amount.
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i)("tiposco").ToString = "V" Then
                totvendita += CDbl(dt.Rows(i)("totscon").ToString)
            End If
            If dt.Rows(i)("tiposco").ToString = "A" Then
                totannulli += CDbl(dt.Rows(i)("totscon").ToString)
            End If
        Next
        cmdMain.Dispose()
        dt.Dispose()
        Label16.Visible = True
        labRicerca.Text = "DOCUMENTI EMESSI E SALVATI IN ARCHIVIO GE.C.A."
        gbRicerca.BringToFront()
        gbRicerca.Visible = True
        base.Enabled = False
    End Sub

    ''' <summary>
    ''' Turns the one-letter status, type and payment codes into labels at display time only.
    ''' Unmatched values show unchanged and the bound data keeps the codes.
    ''' </summary>
    Private Sub dgRic_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgRic.CellFormatting
        If Me.dgRic.Columns(e.ColumnIndex).Name.Equals("ricscostato") Then
            Dim sValue As String = TryCast(e.Value, String)
            If sValue IsNot Nothing Then
                Select Case sValue
                    Case "I"
                        e.Value = "INVIATO"
                    Case "A"
                        e.Value = "ANNULLATO"
                    Case "D"
                        e.Value = "DA VERIFICARE"
                End Select
            End If
        End If

        If Me.dgRic.Columns(e.ColumnIndex).Name.Equals("RicScoTipo") Then
            Dim sValue As String = TryCast(e.Value, String)
            If sValue IsNot Nothing Then
                Select Case sValue
                    Case "V"
                        e.Value = "VENDITA"
                    Case "A"
                        e.Value = "ANNULLO"
                End Select
            End If
        End If

        If Me.dgRic.Columns(e.ColumnIndex).Name.Equals("ricscotp") Then
            Dim sValue As String = TryCast(e.Value, String)
            If sValue IsNot Nothing Then
                Select Case sValue
                    Case "C".ToUpper
                        e.Value = "CONTANTI"
                    Case "E"
                        e.Value = "ELETTRONICO"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the receipt in the current row into the form's header fields and dgDett. It does
    ''' nothing while the options panel is visible.
    ''' </summary>
    Private Sub dgRic_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRic.CellDoubleClick
        If dgRic.Rows.Count = 0 Then
            Exit Sub
        End If
        If gbOpzioni.Visible Then
            Exit Sub
        End If
        messag = ""
        Dim dt As New DataTable

        Dim qry As String = "Select scontrino.*, dettscontrino.* from scontrino inner join dettscontrino on scontrino.idscontrino = " &
            "dettscontrino.scontrino_idscontrino "

        ' The id comes from the grid and goes through CInt before it is put into the query text.
        qry += " where idscontrino = " & CInt(dgRic("ricScIdscontrino", dgRic.CurrentRow.Index).Value.ToString)

        Dim cmdMain As New MySqlCommand
        Try
            ' This query uses its own connection string to the scontrini database, built from the
            ' codserver, usserver and paserver fields, not strMySqlConn.
            Dim mstrMySqlConn = "allowuservariables=True;" & "server=" & codserver & ";userid=" & usserver & ";password=" &
                                paserver & ";database=scontrini;old guids=True"
            Using connMain As New MySqlConnection(mstrMySqlConn)
                connMain.Open()
                cmdMain.Connection = connMain

                cmdMain.CommandText = qry
                Using rdr = cmdMain.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        Catch ex As Exception
            messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
        End Try
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        ' Every joined row repeats the receipt header, so the header fields are read from row 0
        ' and each row adds one detail line.
        dgDett.RowCount = 0
        If dt.Rows.Count > 0 Then
            txtidscontrino.Text = dt.Rows(0).Item("idscontrino").ToString
            If Not IsDBNull(dt.Rows(0).Item("codaut")) Then
                codautos.SelectedItem = dt.Rows(0).Item("codaut").ToString
            End If
            If Not IsDBNull(dt.Rows(0).Item("prograde")) Then
                txtIdade.Text = dt.Rows(0).Item("prograde").ToString
            Else
                txtIdade.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("idtrx")) Then
                txtIdgeca.Text = dt.Rows(0).Item("idtrx").ToString
            Else
                txtIdgeca.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("dataoraade")) Then
                txtDataade.Text = Format(CDate(dt.Rows(0).Item("dataoraade").ToString), "dd/MM/yyyy HH:mm:ss")
            Else
                txtDataade.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("status")) Then
                ' Only "I", "A" and "D" set a label. Any other status leaves the previous text in
                ' place, and the same holds for tiposco and tippag below.
                If dt.Rows(0).Item("status").ToString = "I" Then
                    txtstatus.Text = "INVIATO"
                End If
                If dt.Rows(0).Item("status").ToString = "A" Then
                    txtstatus.Text = "ANNULLATO"
                End If
                If dt.Rows(0).Item("status").ToString = "D" Then
                    txtstatus.Text = "DA VERIFICARE"
                End If
            Else
                txtstatus.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("tiposco")) Then
                If dt.Rows(0).Item("tiposco").ToString = "V" Then
                    txttiposco.Text = "VENDITA"
                End If
                If dt.Rows(0).Item("tiposco").ToString = "A" Then
                    txttiposco.Text = "ANNULLO"
                End If
            Else
                txttiposco.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("riferimento")) Then
                txtriferim.Text = dt.Rows(0).Item("riferimento").ToString
            Else
                txtriferim.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("datariferim")) Then
                txtdatarif.Text = dt.Rows(0).Item("datariferim").ToString
            Else
                txtdatarif.Text = ""
            End If
            If Not IsDBNull(dt.Rows(0).Item("tippag")) Then
                If dt.Rows(0).Item("tippag").ToString = "E" Then
                    txtmodpagam.Text = "ELETTRONICO"
                    rbContanti.Checked = False
                    rbElettronico.Checked = True
                End If
                If dt.Rows(0).Item("tippag").ToString = "C" Then
                    txtmodpagam.Text = "CONTANTI"
                    rbContanti.Checked = True
                    rbElettronico.Checked = False
                End If
            Else
                txtmodpagam.Text = ""
                rbContanti.Checked = False
                rbElettronico.Checked = False
            End If
            ' A reloaded receipt's payment type and code are locked against editing.
            rbElettronico.Enabled = False
            rbContanti.Enabled = False
            codautos.Enabled = False
            For i = 0 To dt.Rows.Count - 1

                dgDett.Rows.Add()
                If Not IsDBNull(dt.Rows(i).Item("descr")) Then
                    dgDett("dgDescrDett", dgDett.RowCount - 1).Value = dt.Rows(i).Item("descr").ToString
                End If
                If Not IsDBNull(dt.Rows(i).Item("qta")) Then
                    dgDett("dgqtaDett", dgDett.RowCount - 1).Value = dt.Rows(i).Item("qta").ToString
                End If
                ' The division also reads qta, which is not checked for null here.
                If Not IsDBNull(dt.Rows(i).Item("importo")) Then
                    ' importo is the line's amount: the price is that over the quantity.
                    dgDett("dgImpDett", dgDett.RowCount - 1).Value = (CDbl(dt.Rows(i).Item("importo").ToString) / CDbl(dt.Rows(i).Item("qta").ToString)).ToString("C")
                End If
                If Not IsDBNull(dt.Rows(i).Item("iva")) Then
                    dgDett("dgIvaDett", dgDett.RowCount - 1).Value = dt.Rows(i).Item("iva").ToString
                    ' The cmbIva and cmbIvacod items are matched by index. A rate found in
                    ' cmbIva's first two characters takes the cmbIvacod item at the same position
                    ' as the code printed later.
                    For j As Integer = 0 To cmbIva.Items.Count - 1
                        If cmbIva.Items.Item(j).ToString.Substring(0, 2).Trim = dgDett("dgIvaDett", dgDett.RowCount - 1).Value.ToString Then
                            dgDett("dgIvaScoDett", dgDett.RowCount - 1).Value = cmbIvacod.Items.Item(j)
                            Exit For
                        End If
                    Next

                End If


                ' The line total is rebuilt as quantity times the unit price read back from its
                ' currency text. For example, importo 30 with qta 3 gives a price of 10 and a
                ' total of 30.
                dgDett("dgTotDett", dgDett.RowCount - 1).Value = (CDbl(dgDett("dgqtaDett", dgDett.RowCount - 1).Value) *
                    CDbl(dgDett("dgImpDett", dgDett.RowCount - 1).Value.ToString)).ToString("C")

            Next
        End If
        cmdMain.Dispose()
        dt.Dispose()
        ' ricalcola runs after the grid is filled, and its labTotale result is copied into
        ' txtImpo.
        ricalcola()
        txtImpo.Text = labTotale.Text
        txtnscontrino.Text = ""
        gbRicerca.Visible = False
        base.Enabled = True
    End Sub

    Private Sub txtnscontrino_GotFocus(sender As Object, e As EventArgs) Handles txtnscontrino.GotFocus

        ' The search box is highlighted while it has focus.
        sender.backcolor = Color.Yellow

    End Sub

    Private Sub txtcodfis2_GotFocus(sender As Object, e As EventArgs)

        sender.backcolor = Color.White

    End Sub


    ''' <summary>
    ''' idModello is reset to 0 before the name panel opens. Panel1 stays disabled until the panel
    ''' is closed, and Enter triggers BtmConfNome.
    ''' </summary>
    Private Sub btnAddModello_Click(sender As Object, e As EventArgs) Handles btnAddModello.Click
        idModello = 0
        textNomeModello.Text = ""
        frmNomeModello.BringToFront()
        Panel1.Enabled = False
        frmNomeModello.Visible = True
        AcceptButton = BtmConfNome
        textNomeModello.Focus()
    End Sub


    ''' <summary>
    ''' Closes the name panel without saving and re-enables Panel1.
    ''' </summary>
    Private Sub btnBackNome_Click(sender As Object, e As EventArgs) Handles btnBackNome.Click
        frmNomeModello.Visible = False
        Panel1.Enabled = True
    End Sub


End Class
