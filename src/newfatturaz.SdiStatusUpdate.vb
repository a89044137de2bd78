' Refreshes and shows the delivery status of the electronic invoices listed in the elefatture
' grid, and opens the shared panel used for the received, sent and balance listings. A click on
' the elecheck or elemostra column picks the school's row in gridAutos. Rows flagged newf = "S"
' then post the invoice keys to the urlfatturapertutti service through aggiornaFxT; other rows
' fetch the invoice, and its notification when an id comes back, from the urlfreeinvoice API. Each
' reply is converted from JSON to XML and read by leggiFattxml or leggiFattxmlN. When eleStato and
' elestatoN then differ, SALVADATI writes the new status in one transaction and reloads the grid.
Imports System.Data.OleDb
Imports System.Security.Cryptography.X509Certificates
Imports Firebase
Imports iTextSharp.text.pdf
Imports MiaProj
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports GarbeTo.modulo
Imports System.Drawing.Printing
Imports GarbeTo.ClsDatiPost
Imports System.Text.Json

Partial Public Class newfatturaz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the school codes, which may include "TUTTE". Its item index is used directly as the
    ''' row index into gridAutos, so both lists must stay in the same order.
    ''' </summary>
    Public WithEvents codautos As ComboBox
    Public WithEvents codautosRic As ComboBox


    ''' <summary>
    ''' One handler serves two clickable columns. elecheck refreshes the status and may save it;
    ''' elemostra only refreshes and shows the notification. Clicks on any other column only resolve
    ''' the school index and do nothing else.
    ''' </summary>
    Private Sub elefatture_CellClickfreeinvoice(sender As Object, e As DataGridViewCellEventArgs) Handles elefatture.CellClick

        ' Header clicks give RowIndex -1, and an empty visible list has nothing to read.
        If elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Or e.RowIndex < 0 Then Exit Sub
        ' Fallback row used when "TUTTE" is selected but no item matches the row's elecodaut.
        ' gridAutos must then have at least ten rows, or the token lookup fails.
        Dim iAutoscuola As Integer = 9
        ' With "TUTTE" the school comes from the clicked row's code. The loop finds that code's
        ' position in codautos, which is also its gridAutos row.
        If codautos.SelectedItem = "TUTTE" Then
            For i As Integer = 0 To codautos.Items.Count() - 1
                If elefatture("elecodaut", elefatture.CurrentRow.Index).Value.ToString = codautos.Items(i) Then
                    iAutoscuola = i
                    Exit For
                End If
            Next
        Else
            iAutoscuola = codautos.SelectedIndex
        End If
        Dim elencofatture As New Dictionary(Of String, String)


        If elefatture.Columns(e.ColumnIndex).Name = "elecheck" Then
            ' An empty state or "N" means the document was never sent, so there is nothing to
            ' query.
            If elefatture("eleStato", e.RowIndex).Value.ToString = "" Or elefatture("eleStato", e.RowIndex).Value.ToString = "N" Then
                MsgBox("Il documento risulta 'NON INVIATO'.", vbOKOnly)
                Exit Sub
            End If

            attesa.BringToFront()
            attesa.Visible = True
            ' Lets the waiting panel paint before the blocking HTTP call freezes the UI thread.
            Application.DoEvents()
            ' Rows marked newf = "S" go to the other service and skip the invoice-id lookup below.
            If elefatture("newf", elefatture.CurrentRow.Index).Value.ToString() = "S" Then
                aggiornaFxT("DOCUMENTO", iAutoscuola)
                attesa.Visible = False
                Exit Sub
            End If
            ' eleprogr is the remote invoice id used in the URL. Without it the API cannot be
            ' queried.
            If elefatture("eleprogr", e.RowIndex).Value.ToString = "" Then
                attesa.Visible = False
                Exit Sub
            End If

            ' Per-school API key read from the gridAutos row chosen above and passed to every
            ' request in this branch.
            Dim token As String = gridAutos("autChiave", iAutoscuola).Value.ToString
            Dim jm As New JsonPost
            Dim stato As String = ""
            ' Example: with eleprogr " 123 ", the URL ends in "api/v1/invoices/123"; Trim removes
            ' the padding.
            Dim jp As New JsonPost(My.Settings.urlfreeinvoice & "api/v1/invoices/" & elefatture("eleprogr", e.RowIndex).Value.ToString.Trim)
            ' An empty reply is treated as a failed call, and the handler quits quietly.
            stato = jp.getDatanew("", token)
            jp.Dispose()
            If stato = "" Then
                attesa.Visible = False
                Exit Sub
            End If

            ' The JSON is wrapped under a "root" element so that a top-level array or several
            ' properties still form valid XML. A reply of "KO" aborts; otherwise a leading "OK"
            ' may be followed by a notification id.
            Dim sRis As String = leggiFattxml(JsonConvert.DeserializeXmlNode(stato, "root"), "AGGIORNA2", "")
            If sRis = "KO" Then
                attesa.Visible = False
                Exit Sub
            End If

            If InStr(sRis, "OK") And Not IsNothing(elefatture("elestatoN", elefatture.CurrentRow.Index).Value) Then
                ' Text after the "OK" prefix is read as the notification id. Example: "OK4567"
                ' gives 4567, while a bare "OK" gives 0, and that skips the notification fetch.
                Dim nomina As Double = Val(sRis.Substring(2))
                ' The notification is fetched only when elestatoN is "D" after parsing the invoice
                ' reply.
                If nomina > 0 AndAlso elefatture("elestatoN", elefatture.CurrentRow.Index).Value.ToString = "D" Then

                    stato = ""
                    jp = New JsonPost(My.Settings.urlfreeinvoice & "api/v1/notifications/" & sRis.Substring(2))
                    stato = jp.getDatanew("", token)
                    jp.Dispose()

                    If stato = "" Then
                        attesa.Visible = False
                        Exit Sub
                    End If

                    Dim jstato As New System.Xml.XmlDocument
                    ' Unlike the invoice reply, this one is converted without a root name, so it
                    ' must be a single JSON object.
                    jstato = JsonConvert.DeserializeXmlNode(stato)
                    sRis = ""
                    sRis = leggiFattxml(jstato, "NOTIFICA2", "")
                End If

                If Not IsNothing(elefatture("elestatoN", elefatture.CurrentRow.Index).Value) Then
                    If Not IsNothing(elefatture("eleStato", elefatture.CurrentRow.Index).Value) Then

                        ' Saving happens only when the state read from the server (elestatoN)
                        ' differs from the stored one (eleStato). This avoids a database write and
                        ' a grid reload on every click.
                        If elefatture("eleStato", elefatture.CurrentRow.Index).Value.ToString <> elefatture("elestatoN", elefatture.CurrentRow.Index).Value.ToString Then
                            Dim sStatoN As String = ""
                            ' 01/01/1900 is the "no date" marker. SALVADATI leaves a column out of
                            ' the UPDATE when it still holds this value. Empty cells keep the
                            ' marker too.
                            Dim edataCons As Date = "01/01/1900"
                            Dim sNomeF As String = ""
                            Dim edataInvio As Date = "01/01/1900"
                            If Not IsNothing(elefatture("elestatoN", elefatture.CurrentRow.Index).Value) Then sStatoN = elefatture("elestatoN", elefatture.CurrentRow.Index).Value.ToString
                            If Not IsNothing(elefatture("eledatainvio", elefatture.CurrentRow.Index).Value) Then edataInvio = elefatture("eledatainvio", elefatture.CurrentRow.Index).Value.ToString
                            If Not IsNothing(elefatture("eledatacons", elefatture.CurrentRow.Index).Value) Then edataCons = elefatture("eledatacons", elefatture.CurrentRow.Index).Value.ToString
                            If Not IsNothing(elefatture("elenomefile", elefatture.CurrentRow.Index).Value) Then sNomeF = elefatture("elenomefile", elefatture.CurrentRow.Index).Value.ToString

                            ' "N" tells SALVADATI to create or remove the evidenze reminder as
                            ' well.
                            SALVADATI(elefatture("codfatt", elefatture.CurrentRow.Index).Value.ToString, sStatoN, edataInvio, edataCons, sNomeF, "N")

                        End If
                    End If
                End If
            End If


            attesa.Visible = False

            Exit Sub

        End If

        ' Show-notification column. It runs the same lookups as elecheck but never calls
        ' SALVADATI, so the database is not changed here.
        If elefatture.Columns(e.ColumnIndex).Name = "elemostra" Then
            If elefatture("eleStato", e.RowIndex).Value.ToString = "" Or elefatture("eleStato", e.RowIndex).Value.ToString = "N" Then
                MsgBox("Il documento risulta 'NON INVIATO'.", vbOKOnly)
                Exit Sub
            End If
            If elefatture("eleStato", e.RowIndex).Value.ToString = "" Then Exit Sub
            ' Only these state codes have something to show. Any other non-empty state silently
            ' does nothing.
            If Not (elefatture("eleStato", e.RowIndex).Value.ToString = "S" Or elefatture("eleStato", e.RowIndex).Value.ToString = "I" Or elefatture("eleStato", e.RowIndex).Value.ToString = "D" Or elefatture("eleStato", e.RowIndex).Value.ToString = "R" Or elefatture("eleStato", e.RowIndex).Value.ToString = "C" Or elefatture("eleStato", e.RowIndex).Value.ToString = "X" Or elefatture("eleStato", e.RowIndex).Value.ToString = "Y" Or elefatture("eleStato", e.RowIndex).Value.ToString = "R") Then Exit Sub

            If elefatture("newf", elefatture.CurrentRow.Index).Value.ToString() = "S" Then
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                ' "NOTE" makes aggiornaFxT display the text returned after the two-character
                ' prefix.
                aggiornaFxT("NOTE", iAutoscuola)
                attesa.Visible = False
                Exit Sub
            End If

            If elefatture("eleprogr", e.RowIndex).Value.ToString = "" Then Exit Sub

            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()

            Dim token As String = gridAutos("autChiave", iAutoscuola).Value.ToString
            Dim jm As New JsonPost
            Dim stato As String = ""
            Dim jp As New JsonPost(My.Settings.urlfreeinvoice & "api/v1/invoices/" & elefatture("eleprogr", e.RowIndex).Value.ToString.Trim)
            stato = jp.getDatanew("", token)
            jp.Dispose()
            If stato = "" Then
                attesa.Visible = False
                Exit Sub
            End If

            Dim sRis As String = leggiFattxml(JsonConvert.DeserializeXmlNode(stato, "root"), "AGGIORNA2", "")
            If sRis = "KO" Then
                attesa.Visible = False
                Exit Sub
            End If

            If InStr(sRis, "OK") Then
                Dim nomina As Double = Val(sRis.Substring(2))
                ' Unlike elecheck, any positive notification id is fetched, whatever elestatoN
                ' holds.
                If nomina > 0 Then
                    stato = ""
                    jp = New JsonPost(My.Settings.urlfreeinvoice & "api/v1/notifications/" & sRis.Substring(2))
                    stato = jp.getDatanew("", token)
                    jp.Dispose()
                    If stato = "" Then
                        attesa.Visible = False
                        Exit Sub
                    End If
                    Dim jstato As New System.Xml.XmlDocument
                    jstato = JsonConvert.DeserializeXmlNode(stato)
                    sRis = ""
                    ' The "MOSTRANOTIFICA" mode handles the display inside leggiFattxml. Nothing
                    ' here uses the result.
                    sRis = leggiFattxml(jstato, "MOSTRANOTIFICA", "")
                End If
            End If

            attesa.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Queries the urlfatturapertutti document list for the current grid row. sCosa selects how
    ''' leggiFattxmlN reads the reply, and nCodaut is the gridAutos row holding the school's account
    ''' code. A state change is saved with sNew "S", so evidenze is left alone.
    ''' </summary>
    Private Sub aggiornaFxT(sCosa As String, nCodaut As Integer)

        ' Clears the shared message field before the reply is parsed.
        messag = ""
        Dim stato As String = ""
        Dim elencofatture As New Dictionary(Of String, String)

        elencofatture.Add("ciclo", "V")
        ' Example: an invoice dated in 2024 gives esercizio "2024". Year() parses the cell text,
        ' so that text must be a valid date.
        elencofatture.Add("esercizio", Year(elefatture("eledatafatt", elefatture.CurrentRow.Index).Value.ToString))
        ' The first two characters of eletipo are replaced with "TD". Example: "XX01" becomes
        ' "TD01". Values shorter than two characters make Substring throw.
        elencofatture.Add("tipo", "TD" & elefatture("eletipo", elefatture.CurrentRow.Index).Value.ToString.Substring(2))
        ' Uses the displayed number with spaces removed, so it follows the cell's format and not
        ' its raw value.
        elencofatture.Add("numero", elefatture("elenfb", elefatture.CurrentRow.Index).FormattedValue.ToString.Replace(" ", ""))

        ' The school's autFaptu value forms part of the URL path. The same request serves both
        ' "DOCUMENTO" and "NOTE".
        Dim jp As New JsonPost(My.Settings.urlfatturapertutti & "listadocumenti/" & gridAutos("autFaptu", nCodaut).Value.ToString & "/WelteVo1")
        stato = jp.postDatanew(elencofatture, "post", "")
        jp.Dispose()
        attesa.Visible = False
        If stato = "" Then
            attesa.Visible = False
            Exit Sub
        End If

        ' As above, "KO" stops processing; on success the remote state is expected to be reflected
        ' in elestatoN before the comparison below.
        Dim sRis As String = leggiFattxmlN(JsonConvert.DeserializeXmlNode(stato, "root"), sCosa, "")
        If sRis = "KO" Then
            attesa.Visible = False
            Exit Sub
        End If

        If Not IsNothing(elefatture("elestatoN", elefatture.CurrentRow.Index).Value) AndAlso Not IsNothing(elefatture("eleStato", elefatture.CurrentRow.Index).Value) Then
            If elefatture("eleStato", elefatture.CurrentRow.Index).Value.ToString <> elefatture("elestatoN", elefatture.CurrentRow.Index).Value.ToString Then
                Dim sStatoN As String = ""
                Dim edataCons As Date = "01/01/1900"
                Dim sNomeF As String = ""
                Dim edataInvio As Date = "01/01/1900"
                If Not IsNothing(elefatture("elestatoN", elefatture.CurrentRow.Index).Value) Then sStatoN = elefatture("elestatoN", elefatture.CurrentRow.Index).Value.ToString
                If Not IsNothing(elefatture("eledatainvio", elefatture.CurrentRow.Index).Value) Then edataInvio = elefatture("eledatainvio", elefatture.CurrentRow.Index).Value.ToString
                If Not IsNothing(elefatture("eledatacons", elefatture.CurrentRow.Index).Value) Then edataCons = elefatture("eledatacons", elefatture.CurrentRow.Index).Value.ToString
                If Not IsNothing(elefatture("elenomefile", elefatture.CurrentRow.Index).Value) Then sNomeF = elefatture("elenomefile", elefatture.CurrentRow.Index).Value.ToString

                SALVADATI(elefatture("codfatt", elefatture.CurrentRow.Index).Value.ToString, sStatoN, edataInvio, edataCons, sNomeF, "S")

            End If
        End If

        If sCosa = "NOTE" Then
            ' Replies longer than two characters carry a text after the status prefix, and only
            ' that text is shown.
            If sRis.Length > 2 Then
                msgeca.avviso.Text = sRis.Substring(2)
                msgeca.ShowDialog()
            End If
        End If

    End Sub

    Private Sub aggiornafree()

    End Sub

    ''' <summary>
    ''' Saves an SDI status change for one invoice. Both statements share one transaction, so the
    ''' evidenze change is committed only together with the datisdi update. A 01/01/1900 date or an
    ''' empty file name leaves that column unchanged. Any error is shown in msgeca. Only on success
    ''' is the evidenze list and grid reloaded. No value is returned.
    ''' </summary>
    Private Function SALVADATI(iIdFatt As Integer, sStat As String, dInvio As Date, dCons As Date, sNFile As String, sNew As String)

        Dim sMsg As String = ""
        sMsg = ""
        Try

            Using connA = New MySqlConnection(strMySqlConn)
                connA.Open()

                ' commgeca and OleDbTran are fields shared beyond this method, so they are
                ' replaced here and disposed at the end.
                commgeca = New MySqlCommand
                commgeca = connA.CreateCommand
                OleDbTran = connA.BeginTransaction
                commgeca.Connection = connA
                commgeca.Transaction = OleDbTran
                Dim sSql As String = "UPDATE datisdi Set "
                Try

                    ' Example: dInvio set, dCons at the marker and sNFile "f.xml" give "UPDATE
                    ' datisdi Set  datainvio=?, nomfilesdi=?, stato=? WHERE efatt_idfatt = 42".
                    If dInvio <> "01/01/1900" Then sSql = sSql & " datainvio=?,"
                    If dCons <> "01/01/1900" Then sSql = sSql & " dataconsegna=?,"
                    If sNFile <> "" Then sSql = sSql & " nomfilesdi=?,"
                    sSql = sSql & " stato=?"

                    sSql = sSql & " WHERE efatt_idfatt = " & iIdFatt

                    commgeca.CommandText = sSql
                    ' Parameters are added in the same order as the placeholders above. A new
                    ' optional column must be added at the same position in both lists.
                    If dInvio <> "01/01/1900" Then commgeca.Parameters.Add("@datainvio", MySqlDbType.DateTime)
                    If dCons <> "01/01/1900" Then commgeca.Parameters.Add("@dataconsegna", MySqlDbType.DateTime)
                    If sNFile <> "" Then commgeca.Parameters.Add("@nomfilesdi", MySqlDbType.VarChar)
                    commgeca.Parameters.Add("@stato", MySqlDbType.VarChar)
                    If dInvio <> "01/01/1900" Then commgeca.Parameters("@datainvio").Value = dInvio
                    If dCons <> "01/01/1900" Then commgeca.Parameters("@dataconsegna").Value = dCons
                    If sNFile <> "" Then commgeca.Parameters("@nomfilesdi").Value = sNFile
                    ' Only the first character of the state is stored. An empty sStat throws here,
                    ' and that rolls the transaction back.
                    commgeca.Parameters("@stato").Value = sStat.Substring(0, 1)

                    commgeca.ExecuteNonQuery()

                    If sNew = "N" Then
                        ' These final states remove the invoice's reminder. Any other state
                        ' creates or refreshes it. The test uses the full sStat, while the UPDATE
                        ' above keeps only its first character.
                        If sStat = "S" Or sStat = "C" Or sStat = "D" Or sStat = "X" Or sStat = "Y" Or sStat = "T" Then
                            sSql = "DELETE from evidenze WHERE idsorgente = " & iIdFatt & " and tipologia = " & Chr(34) & "FATTURA" & Chr(34)
                            commgeca.CommandText = sSql
                        Else
                            commgeca.Parameters.Clear()

                            ' The upsert relies on a unique key over the evidenze row, so repeated
                            ' non-final states update one reminder and do not add copies.
                            sSql = "INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (?,?,?,?) " &
                                        "on duplicate key update "
                            sSql = sSql & "descrizione = VALUES(descrizione),dataattivazione=values(dataattivazione)"
                            commgeca.Parameters.Add("@idsorgente", MySqlDbType.Int32)
                            commgeca.Parameters.Add("@tipologia", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@descrizione", MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@dataattivazione", MySqlDbType.Date)
                            commgeca.CommandText = sSql
                            commgeca.Parameters("@idsorgente").Value = iIdFatt
                            commgeca.Parameters("@tipologia").Value = "FATTURA"
                            ' Text such as "VERIFICARE ESITO CONSEGNA FATTURA N° 15/A DEL
                            ' dd/MM/yyyy". The "/bis" part is added only when elebis holds a
                            ' value.
                            Dim sFatura As String = "VERIFICARE ESITO CONSEGNA FATTURA N° " & elefatture("elenfattura", elefatture.CurrentRow.Index).Value.ToString
                            If Not IsNothing(elefatture("elebis", elefatture.CurrentRow.Index).Value) Then
                                sFatura &= "/" & elefatture("elebis", elefatture.CurrentRow.Index).Value.ToString
                            End If

                            sFatura &= " DEL " & Format(CDate(elefatture("eledatafatt", elefatture.CurrentRow.Index).Value.ToString), "dd/MM/yyyy")
                            commgeca.Parameters("@descrizione").Value = sFatura
                            ' The reminder becomes active on the invoice date, read from the
                            ' current grid row and not from iIdFatt. The current row must
                            ' therefore be the invoice being saved.
                            commgeca.Parameters("@dataattivazione").Value = CDate(elefatture("eledatafatt", elefatture.CurrentRow.Index).Value.ToString)

                        End If
                        commgeca.ExecuteNonQuery()
                    End If

                    OleDbTran.Commit()

                Catch ex As Exception
                    sMsg = "Errore durante l'aggiornamento dei dati :" & vbLf & ex.Message
                    Try
                        ' Rollback can itself fail, for example on a broken connection. Its error
                        ' is ignored so that the first message is kept.
                        OleDbTran.Rollback()

                    Catch ex2 As Exception
                    End Try
                End Try

                OleDbTran.Dispose()
                commgeca.Dispose()

            End Using

        Catch ex As Exception
            ' Reached when the connection cannot be opened. No transaction exists at this point.
            sMsg = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        If sMsg <> "" Then
            msgeca.avviso.Text = sMsg
            msgeca.ShowDialog()
        Else
            ' Reloads the reminders and the grid only when both writes were committed.
            caricaevidenze()
            CaricaDatiGriglia(elefatture, iIdFatt, 0)

        End If


    End Function


    ''' <summary>
    ''' Opens the shared listing panel for received invoices over the last 30 days. The panel
    ''' disables the main area (base) until Button4 closes it.
    ''' </summary>
    Private Sub btnFattRicev_Click(sender As Object, e As EventArgs) Handles btnFattRicev.Click

        ' blocca stops e-invoicing until every school's data has been checked.
        If blocca = True Then
            msgeca.avviso.Text = "Attenzione, non è possibile gestire la 'Fatturazione Elettronica' prima di aver verificato i dati necessari per ogni autoscuola presente in archivio."
            msgeca.ShowDialog()
            Exit Sub
        End If

        codautosRic.SelectedIndex = 0

        groupFattRicev.Text = " Elenco Fatture Ricevute "
        ' The Tag records which listing the panel was opened for. btnFattInv and btnExport reuse
        ' the same panel with "INVIATE" and "CONTEGGIO".
        btmTrasm.Tag = "RICEVUTE"

        DATAINIZIO.MyDate.Text = Now.AddDays(-30).ToShortDateString
        DATAFINE.MyDate.Text = Now.ToShortDateString

        groupFattRicev.BringToFront()
        base.Enabled = False
        groupFattRicev.Visible = True
        DATAINIZIO.Focus()


    End Sub

    ''' <summary>
    ''' Closes the listing panel and gives control back to the main area disabled when it was
    ''' opened.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        groupFattRicev.Visible = False
        base.Enabled = True

    End Sub


    ''' <summary>
    ''' Same panel as btnFattRicev_Click, opened for the sent-invoice listing.
    ''' </summary>
    Private Sub btnFattInv_Click(sender As Object, e As EventArgs) Handles btnFattInv.Click

        If blocca = True Then
            msgeca.avviso.Text = "Attenzione, non è possibile gestire la 'Fatturazione Elettronica' prima di aver verificato i dati necessari per ogni autoscuola presente in archivio."
            msgeca.ShowDialog()
            Exit Sub
        End If

        groupFattRicev.Text = " Elenco Fatture Inviate "
        codautosRic.SelectedIndex = 0
        btmTrasm.Tag = "INVIATE"

        DATAINIZIO.MyDate.Text = Now.AddDays(-30).ToShortDateString
        DATAFINE.MyDate.Text = Now.ToShortDateString

        groupFattRicev.BringToFront()
        base.Enabled = False
        groupFattRicev.Visible = True
        DATAINIZIO.Focus()

    End Sub

    Private Sub fatCap_KeyPress(sender As Object, e As KeyPressEventArgs) Handles fatCap.KeyPress

        ' Accepts only digits and backspace (character code 8). Setting Handled drops any other
        ' key.
        If Not IsNumeric(e.KeyChar) And Not Asc(e.KeyChar) = 8 Then e.Handled = True

    End Sub

    Private Sub elefatture_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles elefatture.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the shared panel for the sent-invoice balance listing. Unlike the other two openers it
    ''' does not check blocca.
    ''' </summary>
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click

        groupFattRicev.Text = " Saldi Fatture Inviate "
        codautosRic.SelectedIndex = 0
        DATAINIZIO.MyDate.Text = Now.AddDays(-30).ToShortDateString
        DATAFINE.MyDate.Text = Now.ToShortDateString

        groupFattRicev.BringToFront()
        base.Enabled = False
        groupFattRicev.Visible = True
        DATAINIZIO.Focus()
        btmTrasm.Tag = "CONTEGGIO"

    End Sub

    ''' <summary>
    ''' Closes the detail panel and re-enables the listing panel behind it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        PanDett.Visible = False
        Application.DoEvents()

        groupFattRicev.Enabled = True

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' There is nothing to print when the summary grid is empty.
        If dgProspetto.Rows.Count = 0 Then Exit Sub
        If finestrastampa.ShowDialog = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.AllowSelection = True
            finestrastampa.AllowSomePages = True
            finestrastampa.Document = documentodastampare
            ' StandardPrintController prints without the page-progress dialog.
            documentodastampare.PrintController = New StandardPrintController
            finestrastampa.Document.Print()
        End If

    End Sub

    ''' <summary>
    ''' Shows a maximized preview of the same print document that Button1 prints.
    ''' </summary>
    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click
        anteprima.Document = documentodastampare
        anteprima.WindowState = FormWindowState.Maximized
        anteprima.ShowDialog()
    End Sub

End Class
