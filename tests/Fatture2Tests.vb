Imports System.Reflection

''' <summary>
''' The invoice editor's lines (arubafattura), the issued-invoice summary
''' with its print (newfatturaz) and the void of a cash-desk sale (cassa).
''' </summary>
Public Class Fatture2Tests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this setup runs before every test; caricadati
    ''' is non-public and is therefore invoked through reflection.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
        ' The school's invoicing data is replaced by one known row, so the issuer is the same in
        ' every test.
        Sql("DELETE FROM datifatt WHERE codautos = 'TO0001'")
        Sql("INSERT INTO datifatt (codautos, denom, indi, localita, cap, prov, piva, regime, statodc) VALUES ('TO0001','AUTOSCUOLA PROVA','VIA ROMA 1','TORINO','10100','TO','01234567890','RF01','S')")
    End Sub

    ''' <summary>
    ''' Presses a Yes button, in English or as Sì, after stripping the &amp; accelerator; any other
    ''' form is left to the watcher.
    ''' </summary>
    Private Shared Function ConfermaSi(f As Form) As Boolean
        For Each b In f.Controls.OfType(Of Button)()
            ' Returns on the first match, so only one button is pressed.
            If b.Text.Replace("&", "") = "Yes" OrElse b.Text.Replace("&", "") = "Sì" Then b.PerformClick() : Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Inserts a complete invoice the editors can open: a header numbered 11 for TO0001, one
    ''' recipient and one line of quantity 1 at 22% VAT; returns the new idfatt.
    ''' </summary>
    Private Shared Function Fattura(tipodoc As String, data As String, descrizione As String, unitario As Double) As Integer
        ' data must be in yyyy-MM-dd form, as every caller passes it.
        Sql("INSERT INTO efatture (newf, tipodoc, codautos, data, numero) VALUES ('N', @p0, 'TO0001', @p1, 11)", tipodoc, data)
        ' MAX(idfatt) taken right after the insert gives the header's id, which links the
        ' recipient and line rows.
        Dim id = CInt(Sql("SELECT MAX(idfatt) FROM efatture").Rows(0)(0))
        Sql("INSERT INTO destinatari (efatt_idfatt, nome, cognome, intestatario, codfisc, indirizzo, citta, prov, cap) VALUES (@p0, 'MARIO', 'ROSSI', 'ROSSI MARIO', 'RSSMRA80A01L219X', 'VIA PO 3', 'TORINO', 'TO', '10100')", id)
        Sql("INSERT INTO edettaglifatt (efatt_idfatt, ritenuta, descrizione, unitario, qta, iva, ivaperc) VALUES (@p0, 0, @p1, @p2, 1, '22', 22)", id, descrizione, unitario)
        Return id
    End Function

    <Fact>
    Public Sub Arubafattura_AddsAndDeletesInvoiceLines()
        Dim f As New GarbeTo.arubafattura()
        ' Setting codricercafattura before Show makes the editor load that invoice with its single
        ' line of 100.
        f.codricercafattura.Text = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "CORSO TEORICO", 100).ToString
        Using w As New DialogWatcher(AddressOf ConfermaSi)
            ' Show runs inside the watcher, so any message raised while loading is caught too.
            f.Show()
            f.btnAddDEtt.PerformClick()
            ' Confirming an empty line is refused with a message that names the description.
            f.btmconfdett.PerformClick()
            Assert.Contains("descrizione", String.Join(" ", w.Seen))
            f.descr.Text = "ESAME TEORIA"
            f.qta.Text = "2"
            f.costo1.Text = "61"
            f.AliIva.SelectedItem = "IVA 22%"
            ' With VAT already included, the unit price is taken back to net: 61 / 1.22 = 50.00,
            ' at quantity 2.
            f.modIva.SelectedItem = "GIA' COMPRESA"
            f.btmconfdett.PerformClick()
            Assert.Equal("50,00|2,00", f.elefatture.Item("eleprezzo", 1).Value & "|" & f.elefatture.Item("eleqta", 1).Value)
            ' 244 is the loaded line's 100 × 1.22 = 122 plus the new line's 2 × 61 = 122.
            Assert.Equal((244.0).ToString("C"), f.totFatt.Text)
            f.elefatture.CurrentCell = f.elefatture.Item("eledescrizione", 0)
            ' Deleting the first line asks for confirmation, which ConfermaSi answers Yes.
            f.btndelDett.PerformClick()
        End Using
        ' Only the new line's 122 is left; the count takes visible rows only, so a deleted row
        ' that stays hidden is not counted.
        Assert.Equal((122.0).ToString("C"), f.totFatt.Text)
        Assert.Equal(1, f.elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_SavesANewInvoiceAndReopensIt()
        Dim f As New GarbeTo.arubafattura()
        Using w As New DialogWatcher
            f.Show()
            f.codautos.SelectedItem = "TO0001"
            f.nfattura.Text = "77"
            f.cognome.Text = "ROSSI" : f.nome.Text = "MARIO" : f.codfisc.Text = "RSSMRA80A01L219X"
            f.indicompleto.Text = "VIA PO 3" : f.citta.Text = "TORINO" : f.cap.Text = "10100" : f.prov.Text = "TO"
            f.btnAddDEtt.PerformClick()
            f.descr.Text = "LEZIONE DI GUIDA"
            f.costo1.Text = "50"
            f.AliIva.SelectedItem = "IVA 22%"
            ' No VAT mode is chosen, so 50 stays the net unit price.
            f.btmconfdett.PerformClick()
            ' Button1 saves the invoice; its message confirms it, and codricercafattura then holds
            ' the new id.
            f.Button1.PerformClick()
            Assert.Contains("salvato", String.Join(" ", w.Seen))
        End Using
        Dim id = CInt(f.codricercafattura.Text)
        f.Dispose()
        ' Each join must give exactly one row (Single): the header as TD01 number 77, its
        ' recipient, an SDI state N and the one line; values use the invariant culture, so the
        ' price reads 50.00.
        Assert.Equal("TD01|77|ROSSI MARIO|N|LEZIONE DI GUIDA|50.00", String.Join("|", Sql("SELECT e.tipodoc, e.numero, d.intestatario, s.stato, l.descrizione, l.unitario FROM efatture e " &
            "JOIN destinatari d ON d.efatt_idfatt = e.idfatt JOIN datisdi s ON s.efatt_idfatt = e.idfatt JOIN edettaglifatt l ON l.efatt_idfatt = e.idfatt WHERE e.idfatt = @p0", id).Rows.Cast(Of DataRow).Single.ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
        Dim g As New GarbeTo.arubafattura()
        g.codricercafattura.Text = id.ToString
        ' Reopening the saved id reloads its line: 50 plus 22% gives 61.
        g.Show()
        Assert.Equal((61.0).ToString("C"), g.totFatt.Text)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub Newfatturaz_OpensEachInvoiceInAFreshEditor()
        ' Two invoices of 100 and 50, each with one 22% line.
        Dim a = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "CORSO TEORICO", 100)
        Dim b = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "ESAME TEORIA", 50)
        ' The My.Forms default instance is used, so its Dispose at the end lets a later test get a
        ' new one.
        Dim f = GarbeTo.My.MyProject.Forms.newfatturaz
        Dim aperti As New List(Of String)
        ' The watcher records each invoice editor that opens, as its line descriptions and total,
        ' and returns False so the editor is not treated as answered.
        Using w As New DialogWatcher(Function(d)
                                         Dim e = TryCast(d, GarbeTo.arubafattura)
                                         If e IsNot Nothing Then aperti.Add(String.Join("|", e.elefatture.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("eledescrizione").Value)) & "|" & e.totFatt.Text)
                                         Return False
                                     End Function)
            f.Show()
            For Each id In {a, b}
                ' The invoice's row is found by its codfatt and one of its cells made current,
                ' which is the row btmedit opens.
                f.elefatture.CurrentCell = f.elefatture.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("codfatt").Value.ToString = id.ToString).Cells("elenfb")
                f.btmedit.PerformClick()
            Next
            ' btmadd opens an editor with no invoice, recorded as no descriptions and an empty
            ' total.
            f.btmadd.PerformClick()
        End Using
        ' Each editor shows only its own invoice: 100 × 1.22 = 122 and 50 × 1.22 = 61, and the new
        ' one is empty, so nothing carries over from one editor to the next.
        Assert.Equal({"CORSO TEORICO|" & (122.0).ToString("C"), "ESAME TEORIA|" & (61.0).ToString("C"), "|"}, aperti)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_LinksAnEarlierInvoice()
        ' The earlier invoice gets number 4321 and date 2002-05-06, which tells it apart from the
        ' others, all numbered 11.
        Sql("UPDATE efatture SET numero = 4321 WHERE idfatt = @p0", Fattura("TD01", "2002-05-06", "CORSO", 100))
        Dim f As New GarbeTo.arubafattura()
        ' The invoice being edited is a TD04 dated today.
        f.codricercafattura.Text = Fattura("TD04", Now.ToString("yyyy-MM-dd"), "STORNO CORSO", 100).ToString
        Using w As New DialogWatcher
            f.Show()
            f.btmadd.PerformClick()
            ' Confirming the link with no number gives a message asking for the linked document's
            ' number.
            f.BtmConfRif.PerformClick()
            Assert.Contains("numero del documento collegato", String.Join(" ", w.Seen))
            f.ndocrif.Text = "4321"
            f.btncerca.PerformClick()
            ' The search result is chosen by double-clicking row 0 in its elenfattura column.
            DoppioClic(f.fattCollegate, f.fattCollegate.Columns("elenfattura").Index, 0)
            f.BtmConfRif.PerformClick()
        End Using
        Dim r = f.dgFattColl.Rows(0)
        ' The linked row records its kind, the number and the date shown as dd/MM/yyyy.
        Assert.Equal("DatiFattureCollegate|4321|06/05/2002", r.Cells("dgfattcolltipo").Value & "|" & r.Cells("dgfattcollnumero").Value & "|" & r.Cells("dgfattcolldata").Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Newfatturaz_SumsTheIssuedDocumentsPerVatRateAndPrintsThem()
        ' Earlier invoices of that date are removed with their lines, so the summary covers only
        ' the two inserted here; the LEFT JOIN also takes headers that have no line.
        Sql("DELETE d, e FROM efatture e LEFT JOIN edettaglifatt d ON d.efatt_idfatt = e.idfatt WHERE e.data = '2001-02-03'")
        Fattura("TD01", "2001-02-03", "CORSO", 100)
        ' The TD04 counts against the TD01 in the summary.
        Fattura("TD04", "2001-02-03", "STORNO", 20)
        Dim f As New GarbeTo.newfatturaz()
        Using w As New DialogWatcher
            f.Show()
            ' btnExport opens the search panel that btmTrasm runs.
            f.btnExport.PerformClick()
            f.codautosRic.SelectedItem = "TO0001"
            f.DATAINIZIO.MyDate.Text = "04/02/2001"
            ' A start after the end is refused with a message about the interval.
            f.DATAFINE.MyDate.Text = "03/02/2001"
            f.btmTrasm.PerformClick()
            Assert.Contains("intervallo", String.Join(" ", w.Seen))
            f.DATAINIZIO.MyDate.Text = "03/02/2001"
            f.btmTrasm.PerformClick()
        End Using
        Assert.True(f.PanDett.Visible)
        ' Both documents fall under rate 22 in one row: taxable 100 − 20 = 80, VAT 80 × 22% =
        ' 17.6, total 97.6.
        Assert.Equal(1, f.dgProspetto.Rows.Count)
        Assert.Equal("22", f.dgProspetto.Item("dgPCodIVA", 0).Value)
        Assert.Equal((80.0).ToString("C") & "|" & (17.6).ToString("C") & "|" & (97.6).ToString("C"), f.labImponibile.Text & "|" & f.labIva.Text & "|" & f.labTotale.Text)
        ' A PreviewPrintController renders the pages in memory instead of sending them to a
        ' printer; the summary fits one page.
        Dim anteprima As New Printing.PreviewPrintController()
        f.documentodastampare.PrintController = anteprima
        f.documentodastampare.Print()
        Assert.Equal(1, anteprima.GetPreviewPageInfo().Length)
        f.Dispose()
    End Sub

    ''' <summary>The pages printed by the button, its print dialog answered OK (the print runs on a preview controller, set as the print begins).</summary>
    Private Shared Function Pagine(documento As Printing.PrintDocument, pulsante As Button) As Printing.PreviewPageInfo()
        Dim anteprima As New Printing.PreviewPrintController()
        ' The preview controller is assigned when BeginPrint is raised, after the button's code
        ' has set up the document, rather than before the click.
        AddHandler documento.BeginPrint, Sub() documento.PrintController = anteprima
        Using w As New DialogWatcher(Function(d)
                                         ' Only a dialog titled Print that has an OK button is
                                         ' answered; pressing OK lets the printing go on.
                                         Dim ok = d.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
                                         If d.Text <> "Print" OrElse ok Is Nothing Then Return False
                                         ok.PerformClick()
                                         Return True
                                     End Function)
            pulsante.PerformClick()
            ' Any other dialog fails the test, and the failure message lists it.
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' The pages rendered by the preview controller; callers check how many there are.
        Return anteprima.GetPreviewPageInfo()
    End Function

    ''' <summary>newfatturaz's search panel opened by the button and run on TO0001 over the period, with no message.</summary>
    Private Shared Function Ricerca(pulsante As Func(Of GarbeTo.newfatturaz, Button), dal As String, al As String) As GarbeTo.newfatturaz
        ' A new form on each call, unlike the My.Forms instance, so two searches never share
        ' state.
        Dim f As New GarbeTo.newfatturaz()
        Using w As New DialogWatcher
            f.Show()
            ' pulsante picks which list the panel searches, such as sent or received invoices.
            pulsante(f).PerformClick()
            f.codautosRic.SelectedItem = "TO0001"
            f.DATAINIZIO.MyDate.Text = dal
            f.DATAFINE.MyDate.Text = al
            f.btmTrasm.PerformClick()
            ' A search that raises any message fails here, with the messages listed.
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' PanDett being shown means the search produced its detail panel.
        Assert.True(f.PanDett.Visible)
        Return f
    End Function

    <Fact>
    Public Sub Resocon_ShowsTheOperatorsDetailAndPrintsTheReport()
        ' A random suffix makes the surname unique, so the detail row found below belongs to this
        ' test.
        Dim cognome = "RESOCON" & Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
        Sql("INSERT INTO iscritti (cogn, nom) VALUES (@p0, 'ANNA')", cognome)
        Dim ana = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        ' The person is registered with TO0001 and has one driving-lesson record on 2003-04-05 by
        ' operator 1, the day that is processed below.
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr) VALUES (@p0, 'TO0001', 'IN', '2024-01-10')", ana)
        Sql("INSERT INTO guide (iscritti_cod_ana, data_guida, operatori_idoperatori, soldi) VALUES (@p0, '2003-04-05', 1, 35)", ana)
        Dim f As New GarbeTo.resocon()
        Using w As New DialogWatcher
            f.Show()
            f.codautos.SelectedItem = "TO0001"
            ' Processing with no date gives a message asking for it.
            f.btmElabora.PerformClick()
            Assert.Contains("data da elaborare", String.Join(" ", w.Seen))
            f.dataelabora.MyDate.Text = "05/04/2003"
            f.btmElabora.PerformClick()
        End Using
        ' The detail of the operator selected in operat0 (operator 1, the only one).
        Assert.Equal("1", f.operat0.CurrentRow.Cells("elecodiceoperatore0").Value.ToString)
        ' The detail rows show the surname and first name joined by a space.
        Assert.Contains(f.dettaglio.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("eleiscritto4").Value.ToString = cognome & " ANNA")
        ' After processing, printing is available and base is enabled again.
        Assert.True(f.btnStampa.Visible AndAlso f.btnStampa.Enabled AndAlso f.base.Enabled)
        ' The report prints as one page.
        Assert.Equal(1, Pagine(f.documentodastampare, f.btnStampa).Length)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_AddsTheLinesOfATemplateChosenFromTheList()
        ' A uniquely named template with two lines, ISCRIZIONE 100 × 1 and GUIDE 40 × 3, both at
        ' 22%.
        Dim nome = "MODELLO " & Guid.NewGuid.ToString("N").Substring(0, 8).ToUpper
        Sql("INSERT INTO modelli (nome) VALUES (@p0)", nome)
        Dim idm = CInt(Sql("SELECT MAX(idmod) FROM modelli").Rows(0)(0))
        Sql("INSERT INTO dettmod (modelli_idmod, descr, importo, qta, iva, ivaperc) VALUES (@p0, 'ISCRIZIONE', 100, 1, '22', 22), (@p0, 'GUIDE', 40, 3, '22', 22)", idm)
        Dim f As New GarbeTo.arubafattura()
        f.codricercafattura.Text = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "CORSO TEORICO", 100).ToString
        Using w As New DialogWatcher
            f.Show()
            ' btnmodelli shows the template list and disables base while it is open.
            f.btnmodelli.PerformClick()
            Assert.True(f.GroupElenco.Visible AndAlso Not f.base.Enabled, String.Join(" / ", w.Seen))
            ' The template is chosen by making a cell of its row current.
            f.eleModelliFattura.CurrentCell = f.eleModelliFattura.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("elenomemodello").Value.ToString = nome).Cells("elenomemodello")
            Assert.True(f.btnAddMod.Visible AndAlso f.btnAddMod.Enabled AndAlso f.btnAddMod.Parent.Enabled AndAlso f.GroupElenco.Enabled)
            ' Adding it must raise no message.
            f.btnAddMod.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' The list closes and base is enabled again; the total is 122 + 100 × 1.22 + 40 × 3 × 1.22
        ' = 122 + 122 + 146.4 = 390.4.
        Assert.True(Not f.GroupElenco.Visible AndAlso f.base.Enabled)
        Assert.Equal("CORSO TEORICO|GUIDE|ISCRIZIONE", String.Join("|", f.elefatture.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("eledescrizione").Value)))
        Assert.Equal((390.4).ToString("C"), f.totFatt.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_PrintsTheHeaderAndTheLinesOfTheInvoice()
        Dim f As New GarbeTo.arubafattura()
        f.codricercafattura.Text = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "CORSO TEORICO", 100).ToString
        f.Show()
        ' BtnStampanti's print runs through Pagine; Single requires one page, copied into a Bitmap
        ' so its pixels can be read.
        Dim pagina As New Drawing.Bitmap(Pagine(f.documentodastampare, f.BtnStampanti).Single.Image)
        ' Dark pixels in a band: the school's name (y 40) and the first line, drawn below the header's gray band (y 400).
        Dim scuro = Function(y0 As Integer) Enumerable.Range(y0, 12).Any(Function(y) Enumerable.Range(30, 300).Any(Function(x) pagina.GetPixel(x, y).GetBrightness < 0.5))
        ' scuro is True when any pixel in the 12 rows from y0, between x 30 and 329, has
        ' brightness below 0.5; both bands must have one.
        Assert.True(scuro(40) AndAlso scuro(400))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Newfatturaz_ListsTheSentInvoicesOfThePeriod()
        ' Clearing the date first makes the two invoices below the only ones in the period.
        Sql("DELETE d, e FROM efatture e LEFT JOIN edettaglifatt d ON d.efatt_idfatt = e.idfatt WHERE e.data = '2003-04-05'")
        Fattura("TD01", "2003-04-05", "CORSO", 100)
        Fattura("TD04", "2003-04-05", "STORNO", 20)
        ' Sent invoices of the single day 05/04/2003.
        Dim f = Ricerca(Function(x) x.btnFattInv, "05/04/2003", "05/04/2003")
        ' One row per document, with number, date and recipient, taxable amount and total; the
        ' TD04 shows with a minus sign: -20 and -24.4.
        Assert.Equal({"11|05/04/2003  ROSSI MARIO|" & (100.0).ToString("C") & "|" & (122.0).ToString("C"), "11|05/04/2003  ROSSI MARIO|" & (-20.0).ToString("C") & "|" & (-24.4).ToString("C")},
                     f.dgProspetto.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells("dgPCodIVA").Value, r.Cells("dgPdescr").Value, r.Cells("dgPIMP").Value, r.Cells("dgPTotale").Value)))
        ' The total nets them: 122 − 24.4 = 97.6.
        Assert.Equal((97.6).ToString("C"), f.labTotale.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Newfatturaz_ListsTheReceivedInvoicesOfThePeriodFromTheService()
        ' A unique account is stored as the school's faptu, so only documents posted under it come
        ' back.
        Dim conto = "CONTO" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Sql("UPDATE datifatt SET faptu = @p0 WHERE codautos = 'TO0001'", conto)
        Using c As New Net.WebClient()
            ' Two received TD01 documents are posted to the invoicing service as JSON, one
            ' delivered in April and one in May.
            For Each d In {"""numero"":""55"",""dataConsegna"":""2003-04-05"",""nomeFile"":""IT09999999999_00055.xml""", """numero"":""56"",""dataConsegna"":""2003-05-06"",""nomeFile"":""IT09999999999_00056.xml"""}
                c.Headers("Content-Type") = "application/json"
                c.UploadString(GarbeTo.My.Settings.urlfatturapertutti & "_stub/documenti", "{""account"":""" & conto & """,""ciclo"":""A"",""esercizio"":""2003"",""tipo"":""TD01"",""stato"":""RICEVUTA""," & d & "}")
            Next
        End Using
        ' The April search lists only document 55: its number, then the delivery date, type and
        ' file name in the second cell.
        Dim f = Ricerca(Function(x) x.btnFattRicev, "01/04/2003", "30/04/2003")
        Assert.Equal("55|05/04/2003  TD01  IT09999999999_00055.xml", String.Join("|", f.dgProspetto.Rows.Cast(Of DataGridViewRow).Single.Cells.Cast(Of DataGridViewCell).Take(2).Select(Function(c) c.Value)))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_EditedLineWithoutDiscountGetsNoneFromTheLineBefore()
        Dim f As New GarbeTo.arubafattura()
        f.codricercafattura.Text = Fattura("TD01", Now.ToString("yyyy-MM-dd"), "CORSO TEORICO", 100).ToString
        f.Show()
        ' A second line of 50 with a discount of 10 at 22%: 50 × 0.9 × 1.22 = 54.9.
        f.btnAddDEtt.PerformClick()
        f.descr.Text = "ESAME TEORIA"
        f.costo1.Text = "50"
        f.SCONTO.Text = "10"
        f.AliIva.SelectedItem = "IVA 22%"
        f.btmconfdett.PerformClick()
        f.elefatture.CurrentCell = f.elefatture.Item("eledescrizione", 1)
        ' Editing that line loads its discount into SCONTO; cancelling leaves the 10 there.
        f.btnModdett.PerformClick()
        f.btnAnnDett.PerformClick()
        f.elefatture.CurrentCell = f.elefatture.Item("eledescrizione", 0)
        ' Editing the first line, which has no discount, must empty SCONTO rather than keep the 10
        ' from the line before.
        f.btnModdett.PerformClick()
        Assert.Equal("", f.SCONTO.Text)
        f.btmconfdett.PerformClick()
        ' Confirming keeps the first line at 100 × 1.22 = 122, so the total is 122 + 54.9 = 176.9.
        Assert.Equal((122 + 54.9).ToString("C"), f.totFatt.Text)
        f.Dispose()
    End Sub

End Class
