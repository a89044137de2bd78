Imports System.Xml.Linq
Imports MySql.Data.MySqlClient

Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>Loads the VAT rates (aliquoteiva) into gridIVA.</summary>
    Private Sub caricaiva()
        ' On a read error this binds an empty table, sets messag and shows nothing.
        gridIVA.DataSource = leggitabella("select idiva, descriz, iva, siglaiva, siglaAE, norma from aliquoteiva order by idiva asc", "Errore Caricamento Aliquote IVA :")
    End Sub

    ''' <summary>Loads the schools' fiscal data (datifatt) into gridAutos.</summary>
    Private Sub loaddatifatt()
        ' creafatturaxmlaruba reads the gridAutos row at codautos.SelectedIndex, so these rows
        ' must come in the same order as the codautos list.
        gridAutos.DataSource = leggitabella("select * from datifatt order by codautos asc", "Errore Caricamento Dati Autoscuole :")
    End Sub

    ''' <summary>
    ''' Never throws. On failure it returns an empty table and puts the error in messag. It never
    ''' clears messag on success, so an earlier error text stays.
    ''' </summary>
    Private Function leggitabella(sql As String, errore As String) As DataTable
        Dim dt As New DataTable
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySqlCommand(sql, cn)
                    Using rdr = cmd.ExecuteReader
                        dt.Load(rdr)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            messag = errore & vbLf & ex.Message
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Adds to numerifatture/datefatture (one item per school, in codautos order) the last number
    ''' and date of the school's invoices of the current year; trovaultimonota does the same for
    ''' credit notes (TD04) into numerinote/datenote.
    ''' </summary>
    Private Sub trovaultimo(codaut As String)
        ' "<>" takes every document type except credit notes.
        ultimodocumento(codaut, "<>", numerifatture, datefatture)
    End Sub

    Private Sub trovaultimonota(codaut As String)
        ultimodocumento(codaut, "=", numerinote, datenote)
    End Sub

    ''' <summary>
    ''' confronto is spliced into the SQL text, and the two callers pass only "=" or "&lt;&gt;".
    ''' Exactly one item is added to each combo per call, even when nothing is found or the query
    ''' fails. This keeps position i in both lists aligned with school i.
    ''' </summary>
    Private Sub ultimodocumento(codaut As String, confronto As String, numeri As ComboBox, dateC As ComboBox)
        Dim numero As String = "0"
        Dim data As String = ""
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                ' Takes the highest number of the school in the current calendar year. If the
                ' numbers this year run from 1 to 12, it returns 12 and that document's date.
                Using cmd As New MySqlCommand("select numero, data from efatture where codautos = @cod and tipodoc " & confronto & " 'TD04' and year(data) = @anno order by numero desc limit 1", cn)
                    cmd.Parameters.AddWithValue("@cod", codaut)
                    cmd.Parameters.AddWithValue("@anno", Now.Year)
                    Using rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            numero = rdr("numero").ToString
                            ' The date is formatted with the current culture's short date pattern.
                            If Not IsDBNull(rdr("data")) Then data = CDate(rdr("data")).ToShortDateString
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            messag = "Errore durante la ricerca dell'ultimo documento :" & vbLf & ex.Message
        End Try
        ' When nothing is found, "0" and an empty date are added.
        numeri.Items.Add(numero)
        dateC.Items.Add(data)
    End Sub

    ''' <summary>
    ''' Recomputes each visible line (quantity × price less the discount percent, its VAT) and
    ''' the document totals: taxable, VAT, non-taxable part and total with the stamp duty.
    ''' </summary>
    Private Sub contaecalcola()
        Dim imponibile As Double = 0, imposta As Double = 0, nonimponibile As Double = 0
        For i As Integer = 0 To elefatture.RowCount - 1
            If Not elefatture.Rows(i).Visible OrElse elefatture.Rows(i).IsNewRow Then Continue For
            Dim riga = elefatture.Rows(i)
            ' Each line is rounded to cents before it is summed, so the totals equal the sum of
            ' the shown line values. For example, quantity 3 at 10.50 gives 31.50, a 10% discount
            ' gives 28.35, and 22% VAT gives 6.237, rounded to 6.24. Empty quantity or price cells
            ' count as 0.
            Dim importo As Double = Math.Round(CDbl(If(riga.Cells("eleqta").Value, 0)) * CDbl(If(riga.Cells("eleprezzo").Value, 0)), 2, MidpointRounding.AwayFromZero)
            If Not IsDBNullOrEmpty(riga.Cells("elesconto").Value) Then importo = Math.Round(importo * (1 - CDbl(riga.Cells("elesconto").Value) / 100), 2, MidpointRounding.AwayFromZero)
            Dim aliquota As Double = CDbl(If(riga.Cells("eleiva").Value, 0))
            Dim iva As Double = Math.Round(importo * aliquota / 100, 2, MidpointRounding.AwayFromZero)
            riga.Cells("eleimpotot").Value = importo.ToString("0.00")
            riga.Cells("eletotiva").Value = iva.ToString("0.00")
            imponibile += importo
            imposta += iva
            ' 0% lines are counted in both the taxable total and the non-taxable part.
            If aliquota = 0 Then nonimponibile += importo
        Next
        Dim bollo As Double = 0
        ' The stamp duty enters only the document total, not the taxable amount or the VAT.
        If impoBolloT.Text.Trim <> "" AndAlso IsNumeric(impoBolloT.Text) Then bollo = CDbl(impoBolloT.Text)
        ' The "C" format uses the current culture's currency symbol. The save strips "€" before
        ' parsing these values.
        txtTotImp.Text = imponibile.ToString("C")
        txtTotIva.Text = imposta.ToString("C")
        txtNonImponibile.Text = nonimponibile.ToString("C")
        totFatt.Text = (imponibile + imposta + bollo).ToString("C")
    End Sub

    ''' <summary>Checks the data an electronic invoice needs; shows the first missing one.</summary>
    Private Function controllafattura() As Boolean
        Dim errore As String = ""
        ' The checks run in order, and only the first failure is reported. codautos has no
        ' placeholder, so any selection passes, while index 0 of tipoDocumento is rejected.
        If codautos.SelectedIndex < 0 Then
            errore = "Selezionare il 'CODICE AUTOSCUOLA'."
        ElseIf tipoDocumento.SelectedIndex <= 0 Then
            errore = "Selezionare il 'TIPO DOCUMENTO'."
        ElseIf nfattura.Text.Trim = "" OrElse Not IsNumeric(nfattura.Text) Then
            errore = "Indicare il 'NUMERO' del documento."
        ElseIf Not IsDate(datafattura.MyDate.Text) Then
            errore = "Indicare la 'DATA' del documento."
        ElseIf denom.Text.Trim = "" AndAlso (cognome.Text.Trim = "" OrElse nome.Text.Trim = "") Then
            errore = "Indicare l'intestatario del documento."
        ElseIf piva.Text.Trim = "" AndAlso codfisc.Text.Trim = "" Then
            errore = "Indicare la partita IVA o il codice fiscale dell'intestatario."
        ElseIf indicompleto.Text.Trim = "" OrElse citta.Text.Trim = "" OrElse cap.Text.Trim = "" Then
            errore = "Indicare l'indirizzo completo dell'intestatario."
        ElseIf elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
            errore = "La fattura non contiene nessun dettaglio."
        End If
        If errore <> "" Then
            MsgBox(errore)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Builds the FatturaPA 1.2 XML (private customers, FPR12) of the document on screen: sender
    ''' from the school's datifatt row, customer, lines, one summary per VAT rate, payment.
    ''' </summary>
    Private Function creafatturaxmlaruba() As String
        ' Only the root element is given this namespace. Children are built without one, so they
        ' serialise unprefixed under the p: root.
        Dim ns As XNamespace = "http://ivaservizi.agenziaentrate.gov.it/docs/xsd/fatture/v1.2"
        Dim a As Integer = codautos.SelectedIndex
        ' Reads the gridAutos row at the same position as the selected school, so both must list
        ' the schools in the same order.
        Dim aut = Function(col As String) gridAutos.Item(col, a).Value.ToString.Trim
        ' Cell text is parsed with the current culture but written with the invariant one, so
        ' "1,50" becomes "1.50" whatever the UI locale. A null value is written as "0.00".
        Dim n2 = Function(v As Object) CDbl(If(v, 0)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Dim committente As New XElement("Anagrafica")
        If denom.Text.Trim <> "" Then
            committente.Add(New XElement("Denominazione", denom.Text.Trim))
        Else
            committente.Add(New XElement("Nome", nome.Text.Trim), New XElement("Cognome", cognome.Text.Trim))
        End If
        Dim datiAnagCommittente As New XElement("DatiAnagrafici")
        If piva.Text.Trim <> "" Then datiAnagCommittente.Add(New XElement("IdFiscaleIVA", New XElement("IdPaese", "IT"), New XElement("IdCodice", piva.Text.Trim)))
        If codfisc.Text.Trim <> "" Then datiAnagCommittente.Add(New XElement("CodiceFiscale", codfisc.Text.Trim))
        datiAnagCommittente.Add(committente)
        Dim linee As New List(Of XElement)
        Dim riepilogo As New Dictionary(Of String, Double())
        ' Line amounts and VAT are refreshed first, because PrezzoTotale and the summaries read
        ' eleimpotot and eletotiva.
        contaecalcola()
        For i As Integer = 0 To elefatture.RowCount - 1
            If Not elefatture.Rows(i).Visible OrElse elefatture.Rows(i).IsNewRow Then Continue For
            Dim r = elefatture.Rows(i)
            Dim aliquota As String = n2(r.Cells("eleiva").Value)
            Dim natura As String = If(r.Cells("ELESIGLAAE").Value, "").ToString
            ' NumeroLinea counts only the lines written, so the XML numbers run 1, 2, 3 even where
            ' hidden rows left gaps in elenumero.
            Dim linea As New XElement("DettaglioLinee", New XElement("NumeroLinea", linee.Count + 1),
                New XElement("Descrizione", Convert.ToString(r.Cells("eledescrizione").Value)), New XElement("Quantita", n2(r.Cells("eleqta").Value)),
                New XElement("PrezzoUnitario", n2(r.Cells("eleprezzo").Value)), New XElement("PrezzoTotale", n2(r.Cells("eleimpotot").Value)),
                New XElement("AliquotaIVA", aliquota))
            If Double.Parse(aliquota, Globalization.CultureInfo.InvariantCulture) = 0 AndAlso natura <> "" Then linea.Add(New XElement("Natura", natura))
            linee.Add(linea)
            ' Lines are grouped by rate and nature. Two 22% lines share the key "22.00|" and one
            ' summary, while 0% lines with different natura codes get separate summaries.
            Dim chiave As String = aliquota & "|" & natura
            If Not riepilogo.ContainsKey(chiave) Then riepilogo(chiave) = {0, 0}
            riepilogo(chiave)(0) += CDbl(r.Cells("eleimpotot").Value)
            riepilogo(chiave)(1) += CDbl(r.Cells("eletotiva").Value)
        Next
        Dim beni As New XElement("DatiBeniServizi", linee)
        For Each k In riepilogo
            Dim parti = k.Key.Split("|"c)
            Dim el As New XElement("DatiRiepilogo", New XElement("AliquotaIVA", parti(0)))
            If parti(1) <> "" AndAlso Double.Parse(parti(0), Globalization.CultureInfo.InvariantCulture) = 0 Then el.Add(New XElement("Natura", parti(1)))
            el.Add(New XElement("ImponibileImporto", n2(k.Value(0))), New XElement("Imposta", n2(k.Value(1))))
            beni.Add(el)
        Next
        ' Numero appends "/bis" only when bis is set, for example "12/A". The document type is the
        ' tag at the same position in tipodocSigle.
        Dim documento As New XElement("DatiGeneraliDocumento", New XElement("TipoDocumento", tipodocSigle.Items(tipoDocumento.SelectedIndex).ToString),
            New XElement("Divisa", "EUR"), New XElement("Data", Format(CDate(datafattura.MyDate.Text), "yyyy-MM-dd")),
            New XElement("Numero", nfattura.Text.Trim & If(bis.Text.Trim <> "", "/" & bis.Text.Trim, "")),
            New XElement("ImportoTotaleDocumento", n2(CDbl(totFatt.Text))))
        If txtCausale.Text.Trim <> "" Then documento.Add(New XElement("Causale", txtCausale.Text.Trim))
        ' ProgressivoInvio is number plus bis, left-padded with zeros to five characters, so 12
        ' gives "00012". With no recipient code "0000000" is sent. When there is no PEC the If
        ' yields Nothing, which XElement ignores as content, so PECDestinatario is left out.
        Dim fattura As New XElement(ns + "FatturaElettronica", New XAttribute(XNamespace.Xmlns + "p", ns), New XAttribute("versione", "FPR12"),
            New XElement("FatturaElettronicaHeader",
                New XElement("DatiTrasmissione", New XElement("IdTrasmittente", New XElement("IdPaese", "IT"), New XElement("IdCodice", aut("autIva"))),
                    New XElement("ProgressivoInvio", (nfattura.Text.Trim & bis.Text.Trim).PadLeft(5, "0"c)), New XElement("FormatoTrasmissione", "FPR12"),
                    New XElement("CodiceDestinatario", If(coddest.Text.Trim = "", "0000000", coddest.Text.Trim)),
                    If(pec.Text.Trim <> "", New XElement("PECDestinatario", pec.Text.Trim), Nothing)),
                New XElement("CedentePrestatore",
                    New XElement("DatiAnagrafici", New XElement("IdFiscaleIVA", New XElement("IdPaese", "IT"), New XElement("IdCodice", aut("autIva"))),
                        New XElement("Anagrafica", New XElement("Denominazione", aut("autDenom"))), New XElement("RegimeFiscale", aut("autReg"))),
                    New XElement("Sede", New XElement("Indirizzo", aut("autIndir")), New XElement("CAP", aut("autCap")), New XElement("Comune", aut("autLoc")),
                        New XElement("Provincia", aut("autProv")), New XElement("Nazione", "IT"))),
                New XElement("CessionarioCommittente", datiAnagCommittente,
                    New XElement("Sede", New XElement("Indirizzo", indicompleto.Text.Trim), New XElement("CAP", cap.Text.Trim), New XElement("Comune", citta.Text.Trim),
                        New XElement("Provincia", prov.Text.Trim), New XElement("Nazione", "IT")))),
            New XElement("FatturaElettronicaBody",
                New XElement("DatiGenerali", documento), beni,
                New XElement("DatiPagamento", New XElement("CondizioniPagamento", "TP02"),
                    New XElement("DettaglioPagamento", New XElement("ModalitaPagamento", If(modPagamSigle.SelectedItem, "MP01").ToString), New XElement("ImportoPagamento", n2(CDbl(totFatt.Text)))))))
        ' The declaration is prefixed as text because XElement.ToString omits it. "UTF-8" only
        ' labels the string, and the actual encoding depends on how the caller writes it out.
        Return New XDocument(New XDeclaration("1.0", "UTF-8", Nothing), fattura).Declaration.ToString & fattura.ToString
    End Function

End Class
