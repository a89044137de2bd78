Imports System.Net
Imports System.Reflection

''' <summary>
''' Cash desk, accounting summary and e-invoicing and payments: the forms driven
''' through their own buttons against db1001, the scontrini database and the stand-in services.
''' </summary>
Public Class CassaTests

    ''' <summary>
    ''' The application's default menu form, loaded once by the constructor; PortaleDellaScuola
    ''' reloads the school list into it after changing a school's portal credentials.
    ''' </summary>
    Private ReadOnly menu As GarbeTo.frmmenu

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this setup runs before every
    ''' test. It also rewrites the TO0001 invoicing row every time, which undoes what an earlier
    ''' test changed there, such as the NULL statodc or the new VAT number.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        ' caricadati is private, so it is reached through reflection with Instance and NonPublic
        ' and invoked with no arguments. If it is renamed, GetMethod returns Nothing and every
        ' test fails here with a NullReferenceException.
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
        ' Local runs may point the stand-ins elsewhere (CI uses the settings as they are).
        Dim base = Environment.GetEnvironmentVariable("STUB_BASE")
        ' In Visual Basic a Nothing string compares equal to "", so an unset STUB_BASE skips the
        ' block and the settings stay as they are.
        If base <> "" Then
            With GarbeTo.My.Settings
                ' Each address is the base followed by a folder with a trailing slash, so
                ' STUB_BASE must end in "/". Base() later recovers the root by removing "pagopa/"
                ' from urlpagopa.
                .urlade = base & "ade/" : .urlfreeinvoice = base & "freeinvoice/" : .urlfatturapertutti = base & "fatturapertutti/"
                .urlpagopasso = base & "pagopasso/" : .urlpagopa = base & "pagopa/"
                ' The mail port is taken from its own variable, and only when STUB_BASE is set.
                .smtpcassaporta = Environment.GetEnvironmentVariable("STUB_SMTP_PORT")
            End With
        End If
        ' The row is deleted and then inserted again, so the insert never meets an existing row
        ' for TO0001. Every test starts from the same denomination, VAT number, regime and statodc
        ' 'S'.
        Sql("DELETE FROM datifatt WHERE codautos = 'TO0001'")
        Sql("INSERT INTO datifatt (codautos, denom, indi, localita, cap, prov, piva, regime, chiavefatt, faptu, cfdc, passdc, pindc, statodc, tipazdc, cfazdc, tiputdc) " &
            "VALUES ('TO0001','AUTOSCUOLA PROVA','VIA ROMA 1','TORINO','10100','TO','01234567890','RF01','chiave-prova','acc-prova','RSSMRA80A01L219X','segreta','12345','S','1','01234567890','1')")
        ' The school's user on the tax agency's portal, who works "Me stesso" on the school's VAT number.
        Posta(GarbeTo.My.Settings.urlade & "_stub/utenti", "{""cf"":""RSSMRA80A01L219X"",""piva"":""01234567890""}")
    End Sub

    ''' <summary>
    ''' Root shared by the services, derived by removing "pagopa/" from urlpagopa. For example,
    ''' "X/pagopa/" gives "X/", to which the mail check appends "smtp/messages". Replace removes
    ''' every occurrence, so the root itself must not contain "pagopa/".
    ''' </summary>
    Private Shared Function Base() As String
        Return GarbeTo.My.Settings.urlpagopa.Replace("pagopa/", "")
    End Function

    Private Shared Sub Invoca(f As Object, metodo As String, ParamArray args As Object())
        f.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(f, args)
    End Sub

    ''' <summary>
    ''' UploadString sends a POST by default and returns the response body. WebClient throws a
    ''' WebException on an error status, so a failed seeding call fails the test at once.
    ''' </summary>
    Private Shared Function Posta(url As String, json As String) As String
        Using c As New WebClient()
            c.Headers("Content-Type") = "application/json"
            Return c.UploadString(url, json)
        End Using
    End Function

    ''' <summary>The cash desk with one line of 2 × 25,00 at 22%, paid in cash, as a user composes it.</summary>
    Private Shared Function Scontrino(descrizione As String, Optional qta As String = "2", Optional prezzo As String = "25") As GarbeTo.cassa
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.txtDescr.Text = descrizione
        f.txtQta.Text = qta
        f.timpo.Text = prezzo
        ' The VAT rate is chosen before btnSend, so the line added by the click carries it. The
        ' quantity and the price go in as typed text, so a decimal price uses a comma, as in
        ' "10,005".
        f.cmbIva.SelectedIndex = 1
        f.btnSend.PerformClick()
        f.rbContanti.Checked = True
        Return f
    End Function

    <Fact>
    Public Sub Cassa_ComposesAndSavesTheReceiptInTheArchive()
        Dim descrizione = "GUIDA " & Guid.NewGuid.ToString("N").Substring(0, 12)
        Dim f = Scontrino(descrizione)
        Assert.Equal(1, f.dgDett.Rows.Count)
        ' 2 × 25 = 50, the whole receipt.
        Assert.Equal(50.0, CDbl(f.labTotale.Text))
        Assert.Equal("CONTANTI", f.cmbPagam.SelectedItem)
        Using w As New DialogWatcher
            Emetti(f, w)
        End Using
        ' Joins each detail line to its receipt header through scontrino_idscontrino and selects
        ' by the unique description passed as @p0.
        Dim r = Sql("SELECT s.codaut, s.tippag, s.tiposco, s.operatore, d.qta, d.importo, d.iva FROM scontrini.scontrino s JOIN scontrini.dettscontrino d ON d.scontrino_idscontrino = s.idscontrino WHERE d.descr = @p0", descrizione)
        Assert.Equal(1, r.Rows.Count)
        ' Expected values: school TO0001, payment C for cash, type V, operator 1, quantity 2,
        ' amount 50.00 (the line total, not the unit price) and VAT 22. InvariantCulture keeps the
        ' decimal point a dot on any machine.
        Assert.Equal("TO0001|C|V|1|2|50.00|22", String.Join("|", r.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_RefusesALineWithoutDescription()
        Dim f As New GarbeTo.cassa()
        f.Show()
        ' A price and a VAT rate are set, so the only thing missing is the description.
        f.timpo.Text = "10"
        f.cmbIva.SelectedIndex = 1
        Using w As New DialogWatcher
            f.btnSend.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            ' Single also requires that exactly one dialog was seen.
            Assert.Contains("Inserire descrizione", w.Seen.Single)
        End Using
        ' The refused line must not reach the grid.
        Assert.Equal(0, f.dgDett.Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_FreeItemIsAddedToTheArchiveAndOffered()
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.btnOrDe.PerformClick()
        ' The two clicks lead to the free item editor, whose fields elDescr, elImp and elIva are
        ' filled next.
        f.Button6.PerformClick()
        f.elDescr.Text = "BOLLO PROVA FREE"
        f.elImp.Text = "16"
        f.elIva.SelectedIndex = 8
        Using w As New DialogWatcher
            f.btnElconf.PerformClick()
        End Using
        ' dbname '1001' ties the free item to the db1001 database this run uses.
        Assert.Equal(1, Sql("SELECT * FROM scontrini.dettfree WHERE descr = 'BOLLO PROVA FREE' AND dbname = '1001'").Rows.Count)
        Assert.Contains(f.dgSelDett.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("dgseldettdescr").Value.ToString = "BOLLO PROVA FREE")
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_EmailsTheReceiptAndFindsItInTheArchive()
        Dim f = Scontrino("GUIDA PRATICA MAIL")
        Using w As New DialogWatcher
            Emetti(f, w)
            ' btnScontrino is clicked after the document has been sent, before the address is
            ' typed and btnEmail is clicked.
            f.btnScontrino.PerformClick()
            f.txtemail.Text = "allievo@prova.it"
            f.btnEmail.PerformClick()
            Attendi(Function() w.Seen.Count > 0)
            Assert.True(String.Join(" ", w.Seen).Contains("inviata correttamente"), String.Join(" / ", w.Seen))
        End Using
        Using c As New WebClient()
            ' Reads the messages recorded by the mail service at the root given by Base().
            Dim posta = c.DownloadString(Base() & "smtp/messages")
            Assert.Contains("allievo@prova.it", posta)
            ' The mail's line of 2 × 25,00 reads its amount, 50,00.
            Dim dati = Newtonsoft.Json.Linq.JArray.Parse(posta).Last()("data").ToString
            ' The body starts at the first blank line, which ends the headers. FromBase64String
            ' ignores white space, so the leading line feeds do no harm. If no blank line exists,
            ' IndexOf returns -1 and Substring throws.
            Dim corpo = Text.Encoding.UTF8.GetString(Convert.FromBase64String(dati.Substring(dati.IndexOf(vbLf & vbLf))))
            ' The HTML line shows the quantity and the price (25,00), VAT 22 and the amount 2 ×
            ' 25,00 = 50,00, all with Italian decimal commas.
            Assert.Contains("qta 2 - prz 25,00</td><td>22</td><td align=""right"">50,00</td>", corpo)
        End Using
        ' Button1 and then Button9 lead to the archive search. Its date range runs from today to
        ' today, and Button4 runs the search.
        f.Button1.PerformClick()
        f.Button9.PerformClick()
        f.dalArc.MyDate.Text = Now.ToString("dd/MM/yyyy")
        f.alArc.MyDate.Text = Now.ToString("dd/MM/yyyy")
        f.cbAutArc.SelectedItem = "TO0001"
        f.Button4.PerformClick()
        Assert.True(f.dgRic.Visible)
        ' The receipt just issued must be among the rows found, matched by its local id.
        Assert.Contains(f.dgRic.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("ricScIdscontrino").Value.ToString = f.txtidscontrino.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_AdeSearchIsRefusedWhenTheSchoolIsNotEnabled()
        ' With statodc cleared, the school is not enabled. The next test's constructor puts back
        ' 'S'.
        Sql("UPDATE datifatt SET statodc = NULL WHERE codautos = 'TO0001'")
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.btnPanDc.PerformClick()
        f.btnRicercadc.PerformClick()
        f.autosR.SelectedItem = "TO0001"
        f.ricSing.MyDate.Text = Now.ToString("dd/MM/yyyy")
        Using w As New DialogWatcher
            f.BtnSendRic.PerformClick()
            Attendi(Function() w.Seen.Count > 0)
            Assert.Contains("Utente non abilitato", String.Join(" ", w.Seen))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_AdeSearchListsTheDocumentsOfThePortal()
        Posta(GarbeTo.My.Settings.urlade & "_stub/documenti", "{""cf"":""RSSMRA80A01L219X"",""piva"":""01234567890"",""numeroProgressivo"":""0001-0042"",""data"":""" & Now.ToString("dd/MM/yyyy") & """,""tipoOperazione"":""V"",""ammontareComplessivo"":61.00,""aliquotaIva"":22}")
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.btnPanDc.PerformClick()
        f.btnRicercadc.PerformClick()
        f.autosR.SelectedItem = "TO0001"
        f.ricSing.MyDate.Text = Now.ToString("dd/MM/yyyy")
        Using w As New DialogWatcher
            f.BtnSendRic.PerformClick()
            Attendi(Function() f.dgRic.Rows.Count > 0 OrElse w.Seen.Count > 0)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.True(f.dgRic.Visible)
        Assert.Contains(f.dgRic.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("ricsconsco").Value.ToString = "0001-0042")
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_StoredPasswordIsShownOnlyAfterALevel3Pin()
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.btnPanDc.PerformClick()
        f.btnCambPassDC.PerformClick()
        f.BtmVedi.PerformClick()
        ' A PIN that cannot be valid; the watcher must then see exactly one message.
        f.pinpin.Text = "0000-non-valido"
        Using w As New DialogWatcher
            f.btnConf.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Contains("non è valido", w.Seen.Single)
        End Using
        ' The stored password stays masked behind '*'.
        Assert.Equal("*"c, f.txtPassCas.PasswordChar)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Datifisc_SavesTheSchoolDataAndRejectsABadVatNumber()
        Dim f As New GarbeTo.datifisc()
        f.Show()
        f.fatCodautos.SelectedItem = "TO0001"
        ' Choosing the school loads its data from the datifatt row the constructor inserted.
        Assert.Equal("AUTOSCUOLA PROVA", f.fatDenom.Text)
        ' Three digits, refused because a VAT number needs 11.
        f.fatPiva.Text = "123"
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Contains("11 cifre", w.Seen.Single)
        End Using
        ' Eleven digits, which are accepted. The regime is not touched, so the row must still read
        ' RF01 afterwards.
        f.fatPiva.Text = "09876543210"
        f.txtIban.Text = "IT60X0542811101000000123456"
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
        End Using
        ' Reads the saved row back. The VAT number and IBAN come from the form, and the regime is
        ' the one the constructor inserted.
        Assert.Equal("09876543210|IT60X0542811101000000123456|RF01", String.Join("|", Sql("SELECT piva, iban, regime FROM datifatt WHERE codautos = 'TO0001'").Rows(0).ItemArray))
    End Sub

    ''' <summary>A cash sale issued today, then today's summary of school TO0001 elaborated with no message.</summary>
    Private Shared Function ResocontoDiOggi(descrizione As String) As GarbeTo.resocon
        ' A cash sale of 50 is issued first, so today's summary has at least that receipt, and the
        ' cash desk is disposed before the summary opens.
        Dim c = Scontrino(descrizione)
        Using w As New DialogWatcher
            Emetti(c, w)
        End Using
        c.Dispose()
        Dim f As New GarbeTo.resocon()
        Using w As New DialogWatcher
            f.Show()
            f.codautos.SelectedItem = "TO0001"
            f.dataelabora.MyDate.Text = Now.ToString("dd/MM/yyyy")
            f.btmElabora.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Return f
    End Function

    ''' <summary>
    ''' A deposit of a candidate of TO0001 taken today through the deposits form, then today's summary: the
    ''' operator's cash is his receipts, deposits (and lessons), and the school's row of the print adds up.
    ''' </summary>
    <Fact>
    Public Sub Resocon_DailyIncomeSumsTheReceiptsAndDepositsOfTheOperator()
        ' A candidate with a recognisable surname. Its id is read back as MAX(cod_ana), which
        ' counts on the newest row having the largest id.
        Sql("INSERT INTO iscritti (cogn, nom) VALUES ('RESOCONACCONTO','MARIO')")
        ' The candidate's id is stored in the module before the deposits form is created and
        ' shown.
        GarbeTo.modulo.codicecandidatoricerca = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        ' The enrolment in TO0001, dated today, makes the deposit count for that school in the
        ' summary's query.
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr) VALUES (@p0,'TO0001','IN',CURDATE())", GarbeTo.modulo.codicecandidatoricerca)
        Dim a As New GarbeTo.acconti()
        a.lcodaut.Text = "TO0001"
        a.Show()
        ' The handler deals only with the firstAcco dialog: it types 95, confirms, and returns
        ' True. For any other form it returns False.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.firstAcco Then Return False
                                         CType(d, GarbeTo.firstAcco).timpo.Text = "95"
                                         CType(d, GarbeTo.firstAcco).btnConf.PerformClick()
                                         Return True
                                     End Function)
            a.btnAdd.PerformClick()
        End Using
        a.Dispose()
        Dim f = ResocontoDiOggi("GUIDA PRATICA RESOCON")
        Dim riga = f.eleOperatori.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("elecodiceoperatore").Value.ToString = "1")
        ' Today's cash receipts of operator 1 at TO0001. Voids (tiposco 'A') count negative, so a
        ' voided sale cancels its own amount.
        Dim atteso = CDbl(Sql("SELECT SUM(d.importo * IF(s.tiposco = 'A', -1, 1)) FROM scontrini.scontrino s JOIN scontrini.dettscontrino d ON d.scontrino_idscontrino = s.idscontrino " &
                              "WHERE DATE(s.dataoraade) = CURDATE() AND s.codaut = 'TO0001' AND s.operatore = 1 AND s.tippag = 'C'").Rows(0)(0))
        Dim acconti = CDbl(Sql("SELECT SUM(c.acconto) FROM contab c JOIN interno i ON i.iscritti_cod_ana = c.iscritti_cod_ana " &
                               "WHERE c.data_acconto = CURDATE() AND i.codautos = 'TO0001' AND c.operatori_idoperatori = 1").Rows(0)(0))
        ' The database keeps earlier runs' rows, so only lower bounds hold: 50 from this test's
        ' sale and 95 from its deposit.
        Assert.True(atteso >= 50 AndAlso acconti >= 95)
        ' The operator's cash is receipts + deposits + lessons, compared to 2 decimals. For
        ' example, with only this test's data: 50 + 95 + 0 = 145.
        Assert.Equal(atteso + acconti + CDbl(f.operat0("eletotguide0", riga.Index).Value), CDbl(riga.Cells("eleContanti").Value), 2)
        Assert.Equal(acconti, CDbl(f.operat0("eletotacconti0", riga.Index).Value), 2)
        ' The school's row: TOT. ACCONTI + TOT. GUIDE + TOT. SCONTRINI = TOT. AUTOSCUOLA = the day's income.
        Dim scuola = {f.labTotAcc, f.labTotGui, f.labTotCassa}.Select(Function(l) CDbl(l.Text.Replace("€", ""))).ToArray
        ' The labels carry a "€" that is removed before parsing. The school total label must match
        ' the day's income label word for word.
        Assert.True(scuola(0) >= acconti AndAlso f.labTotali.Text = f.Ltotincasso.Text, String.Join(" | ", {f.labTotAcc.Text, f.labTotGui.Text, f.labTotCassa.Text, f.labTotali.Text}))
        ' The three totals of the school's row must add up to the day's income, to 2 decimals.
        Assert.Equal(CDbl(f.Ltotincasso.Text.Replace("€", "")), scuola.Sum(), 2)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Resocon_OperatorDetailAndVatSummaryOpenPrintAndClose()
        Dim f = ResocontoDiOggi("GUIDA PRATICA PROSPETTO")
        Using w As New DialogWatcher
            Dim op = f.eleOperatori.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("elecodiceoperatore").Value.ToString = "1")
            ' A double-click on the operator's name opens the detail group and disables the base
            ' panel.
            DoppioClic(f.eleOperatori, f.eleOperatori.Columns("elenomeoperatore").Index, op.Index)
            Assert.True(f.GroupTuttoOp.Visible AndAlso Not f.base.Enabled)
            f.btnChiudiDett.PerformClick()
            ' After the detail closes, Button1 opens the VAT summary panel, with the base still
            ' disabled.
            f.Button1.PerformClick()
            Assert.True(f.PanDett.Visible AndAlso Not f.base.Enabled AndAlso Not f.GroupTuttoOp.Visible)
            Dim riga = f.dgProspetto.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("dgPdescr").Value.ToString = "22")
            ' The 22% row includes at least the 50 of the sale just issued.
            Assert.True(CDbl(riga.Cells("dgPCassa").Value) >= 50)
            f.btnAnteProsp.PerformClick()
            ' The preview step must raise exactly one dialog.
            Assert.True(w.Seen.Count = 1, String.Join(" / ", w.Seen))
        End Using
        ' PreviewPrintController renders the pages in memory instead of sending them to a printer,
        ' so the page count can be checked.
        Dim anteprima As New Printing.PreviewPrintController()
        f.documentodastampare.PrintController = anteprima
        f.documentodastampare.Print()
        Assert.Equal(1, anteprima.GetPreviewPageInfo().Length)
        f.Button3.PerformClick()
        ' Button3 closes the panel, enables the base again and empties the summary grid.
        Assert.True(Not f.PanDett.Visible AndAlso f.base.Enabled AndAlso f.dgProspetto.Rows.Count = 0)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_WhatsAppNeedsAValidNumber()
        Dim f = Scontrino("GUIDA PRATICA WHATSAPP")
        Using w As New DialogWatcher
            Emetti(f, w)
            f.btnScontrino.PerformClick()
            ' Letters and a space, which the WhatsApp check refuses.
            f.txttel.Text = "12 AB"
            f.btnWA.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Contains("numero valido", String.Join(" ", w.Seen))
        End Using
        f.Dispose()
    End Sub

    ''' <summary>The caller of eliminapagopaPRA as the enrolment forms are for it: a request id field.</summary>
    Public Class Iscrizione
        ''' <summary>
        ''' The test fills idRichPA for the call with "0" and IdRichpaes for the call with "21", and
        ''' checks the same field after each call.
        ''' </summary>
        Public idRichPA As New TextBox
        Public IdRichpaes As New TextBox
    End Class

    ''' <summary>
    ''' Waits up to 30 for the task and then reads Result. If the task faulted, Result throws an
    ''' AggregateException that fails the test. If it has not completed, Result blocks.
    ''' </summary>
    Private Shared Function Esegui(Of T)(lavoro As Task(Of T)) As T
        Attendi(Function() lavoro.IsCompleted, 30)
        Return lavoro.Result
    End Function

    ''' <summary>A request created on the payment service for school 0 (the token is renewed first).</summary>
    Private Shared Function Richiesta(causale As String) As String
        ' The token is renewed first, so pagoToken(0) holds a current token for both requests
        ' below.
        Esegui(GarbeTo.modpagoPA.generatokenpagopa(0))
        Using c As New WebClient()
            c.Headers("Content-Type") = "application/json"
            c.Headers("Authorization") = "Bearer " & GarbeTo.modulo.pagoToken(0)
            ' The spontaneous insertion returns a cart id, and the search for that cart returns
            ' the first request's idRichiesta. The cause is placed in the JSON unescaped, so
            ' callers pass plain words.
            Dim carrello = Newtonsoft.Json.Linq.JObject.Parse(c.UploadString(GarbeTo.My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/inserimentospontaneosync",
                "{""listaItem"":[{""causalePagamento"":""" & causale & """,""codiceTipoPraticaMctc"":""PB"",""codiceTipoTariffario"":""0""}]}"))("idCarrello").ToString
            c.Headers("Authorization") = "Bearer " & GarbeTo.modulo.pagoToken(0)
            Return Newtonsoft.Json.Linq.JObject.Parse(c.DownloadString(GarbeTo.My.Settings.urlpagopa & "pagamenti/sh/v1/cassetto/ricerca/richiestaPagamento?idCarrello=" & carrello))("risultato")(0)("idRichiesta").ToString
        End Using
    End Function

    Private Sub PortaleDellaScuola()
        ' MySQL refuses an UPDATE whose subquery reads the same table directly. The derived table
        ' x gets round this, so the school with the lowest id receives the portal user and
        ' password.
        Sql("UPDATE autoscuole SET usport = 'utente.portale', pasportdec = 'password' WHERE idautoscuole = (SELECT MIN(idautoscuole) FROM (SELECT idautoscuole FROM autoscuole) x)")
        ' The schools are reloaded into the menu so the application reads the new credentials.
        GarbeTo.modulo.caricaautoscuole(menu)
    End Sub

    <Fact>
    Public Sub PagoPA_ContoTerziRenewsTheTokenAndReadsTheNotice()
        PortaleDellaScuola()
        GarbeTo.modulo.scadtoken(0) = Now.AddMinutes(-1)
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        s.cog.Text = "BIANCHI" : s.Nom.Text = "LUCA" : s.SESSO.SelectedItem = "UOMO"
        s.datn.MyDate.Text = "05/03/1991" : s.Codf.Text = "BNCLCU91C05Z110X" : s.Loce.Text = "PARIGI"
        s.dgCT.Rows.Clear()
        Dim esito As String
        Using w As New DialogWatcher
            esito = Esegui(GarbeTo.modpagoPA.genereIUVSingoloTerzi("PATENTE B", "PB", 0, "0"))
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.Equal("OK", esito)
        Assert.True(GarbeTo.modulo.scadtoken(0) > Now)
        Dim riga = s.dgCT.Rows(s.dgCT.RowCount - 1)
        ' The notice code read back has 18 characters, and the amount is 16.
        Assert.Equal(18, riga.Cells("dgCTniuv").Value.ToString.Length)
        Assert.Equal(16.0, CDbl(riga.Cells("dgCTImpIUV").Value))
    End Sub

    <Fact>
    Public Sub PagoPA_DeletesAnUnpaidRequestButNotAPaidOne()
        PortaleDellaScuola()
        Dim libera = Richiesta("DA CANCELLARE")
        Dim pagata = Richiesta("PAGATA")
        ' Marks the second request as paid on the payment service, so only the first one can be
        ' deleted.
        Posta(GarbeTo.My.Settings.urlpagopa & "_stub/paga/" & pagata, "{}")
        Dim iscr As New Iscrizione
        iscr.idRichPA.Text = libera
        Using w As New DialogWatcher
            ' Deleting the unpaid request raises no message and empties the id field filled for
            ' it.
            Esegui(GarbeTo.modpagoPA.eliminapagopaPRA(libera, 0, iscr, "0"))
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.Equal("", iscr.idRichPA.Text)
        iscr.IdRichpaes.Text = pagata
        Using w As New DialogWatcher
            Esegui(GarbeTo.modpagoPA.eliminapagopaPRA(pagata, 0, iscr, "21"))
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Contains("PAGATA", String.Join(" ", w.Seen))
        End Using
        Assert.Equal(pagata, iscr.IdRichpaes.Text)
    End Sub

    <Fact>
    Public Sub Newfatturaz_UpdatesTheInvoiceStateFromTheService()
        ' A unique sending number, so the service's record matches only this invoice.
        Dim progr = "FI-" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Sql("INSERT INTO efatture (newf, tipodoc, codautos, data, numero) VALUES ('N', 'TD01', 'TO0001', CURDATE(), 7)")
        Dim id = CInt(Sql("SELECT MAX(idfatt) FROM efatture").Rows(0)(0))
        Sql("INSERT INTO destinatari (efatt_idfatt, intestatario) VALUES (@p0, 'ROSSI MARIO')", id)
        Sql("INSERT INTO datisdi (efatt_idfatt, stato, progrinvio) VALUES (@p0, 'I', @p1)", id, progr)
        Dim oggi = Now.ToString("yyyy-MM-dd")
        ' The service now reports the invoice as CONSEGNATA, with a file name. The local row
        ' starts with state 'I'.
        Posta(GarbeTo.My.Settings.urlfreeinvoice & "_stub/invoices", "{""id"":""" & progr & """,""status"":""CONSEGNATA"",""sent_at"":""" & oggi & """,""delivered_at"":""" & oggi & """,""file_name"":""IT01234567890_00007.xml""}")
        Dim f As New GarbeTo.newfatturaz()
        Using w As New DialogWatcher
            f.Show()
            f.codautos.SelectedItem = "TO0001"
            Dim riga = f.elefatture.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("codfatt").Value.ToString = id.ToString)
            f.elefatture.CurrentCell = riga.Cells("elecheck")
            ' OnCellClick is protected, so it is invoked through reflection with the check
            ' column's cell, as a user's click would raise it.
            Dim m = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            m.Invoke(f.elefatture, {New DataGridViewCellEventArgs(f.elefatture.Columns("elecheck").Index, riga.Index)})
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' The delivery becomes state 'C', and the file name given by the service is saved.
        Assert.Equal("C|IT01234567890_00007.xml", String.Join("|", Sql("SELECT stato, nomfilesdi FROM datisdi WHERE efatt_idfatt = @p0", id).Rows(0).ItemArray))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PagoPA_BuildsACartFromThePriceList()
        Dim f As New GarbeTo.pagoPA()
        Using w As New DialogWatcher
            f.Show()
            TributoPatente(f)
            f.btnAddCarr.PerformClick()
            f.txtEsamin.Text = "ROSSI MARIO"
            f.nUDqta.Value = 2
            f.btnConfMiss.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.Equal(1, f.dgListaPagamenti.Rows.Count)
        Dim riga = f.dgListaPagamenti.Rows(0)
        ' The tariff code 0, the examinee as description, and 2 as the total.
        Assert.Equal("0|ROSSI MARIO|2", riga.Cells("dgListTariffario").Value & "|" & riga.Cells("dgListDescr").Value & "|" & riga.Cells("dgListTot").Value)
        ' Deleting the only row leaves the list empty.
        f.btmdel.PerformClick()
        Assert.Equal(0, f.dgListaPagamenti.Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Arubafattura_ExportsTheInvoiceAsFatturaPA()
        Sql("INSERT INTO efatture (newf, tipodoc, codautos, data, numero, pagamento) VALUES ('N', 'TD01', 'TO0001', CURDATE(), 9, 'MP05')")
        Dim id = CInt(Sql("SELECT MAX(idfatt) FROM efatture").Rows(0)(0))
        Sql("INSERT INTO destinatari (efatt_idfatt, nome, cognome, intestatario, codfisc, indirizzo, citta, prov, cap, coddest) VALUES (@p0, 'MARIO', 'ROSSI', 'ROSSI MARIO', 'RSSMRA80A01L219X', 'VIA PO 3', 'TORINO', 'TO', '10100', '0000000')", id)
        Sql("INSERT INTO edettaglifatt (efatt_idfatt, ritenuta, descrizione, unitario, qta, iva, ivaperc) VALUES (@p0, 0, 'CORSO TEORICO', 100, 2, '22', 22)", id)
        Dim f = GarbeTo.My.MyProject.Forms.arubafattura
        f.codricercafattura.Text = id.ToString
        Using w As New DialogWatcher
            f.Show()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' creafatturaxmlaruba is private and is read through reflection. It returns the XML as a
        ' string.
        Dim xml = CStr(GetType(GarbeTo.arubafattura).GetMethod("creafatturaxmlaruba", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing))
        Dim doc = System.Xml.Linq.XDocument.Parse(xml)
        ' 2 × 100 = 200 taxable, 22% of it = 44 tax, 200 + 44 = 244 in all, written with a decimal
        ' point.
        Assert.Equal("244.00", doc.Descendants("ImportoTotaleDocumento").Single.Value)
        Assert.Equal("44.00", doc.Descendants("Imposta").Single.Value)
        Assert.Equal("RSSMRA80A01L219X", doc.Descendants("CessionarioCommittente").Descendants("CodiceFiscale").Single.Value)
        f.Dispose()
    End Sub

    ''' <summary>Answers Yes to a confirmation message box (the other dialogs are closed and recorded).</summary>
    Private Shared Function RispondiSi(f As Form) As Boolean
        ' Looks for a Yes button, either by its DialogResult or by its text. The "&" mnemonic
        ' marker is removed so "&Sì" also matches.
        Dim si = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse {"Yes", "Sì", "Si"}.Contains(b.Text.Replace("&", "")))
        ' Returning False leaves the dialog to the watcher's own handling.
        If si Is Nothing Then Return False
        si.PerformClick()
        Return True
    End Function

    ''' <summary>On pagoPA "Crea Carrelli": school TO0001 and the first tribute of the national licence price list.</summary>
    Friend Shared Sub TributoPatente(f As GarbeTo.pagoPA)
        ' The combos are set in order, school, price list, category and group, before the tribute
        ' is picked.
        f.codautos.SelectedItem = "TO0001"
        f.cbTariffari.SelectedItem = "NAZIONALE"
        f.cbCategoria.SelectedItem = "PATENTI"
        f.cbCatal0.SelectedItem = "CONSEGUIMENTO"
        ' Index 1 is the list's second entry.
        f.cbTrib.SelectedIndex = 1
    End Sub

    ''' <summary>A cart of one line confirmed on pagoPA "Crea Carrelli"; returns the cart number saved.</summary>
    Private Function CarrelloConfermato(f As GarbeTo.pagoPA, w As DialogWatcher) As String
        ' The school's portal credentials are set before the cart is built.
        PortaleDellaScuola()
        f.Show()
        TributoPatente(f)
        f.btnAddCarr.PerformClick()
        f.txtEsamin.Text = "VERDI ANNA"
        f.btnConfMiss.PerformClick()
        f.btnConCarr.PerformClick()
        ' The cart's confirmation ends with a message; with RispondiSi any confirmation question
        ' is answered Yes.
        Attendi(Function() w.Seen.Count > 0)
        Dim msg = String.Join(" / ", w.Seen)
        ' The message carries the cart number. For example, "Carrello N° 57 creato correttamente"
        ' gives "57".
        Assert.Matches("Carrello N° \d+ creato correttamente", msg)
        ' Clearing the list leaves the caller's later checks only the dialogs raised after the
        ' cart.
        w.Seen.Clear()
        Return Text.RegularExpressions.Regex.Match(msg, "N° (\d+)").Groups(1).Value
    End Function

    <Fact>
    Public Sub PagoPA_ConfirmsTheCartWithARenewedTokenAndSavesItsRequests()
        GarbeTo.modulo.scadtoken(0) = Now.AddMinutes(-1)
        ' Disposing the default instance makes My.Forms give a new form on the next access, so no
        ' state carries over.
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose() ' a form left by an earlier test
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        Dim carrello As String
        Using w As New DialogWatcher(AddressOf RispondiSi)
            carrello = CarrelloConfermato(f, w)
        End Using
        Assert.True(GarbeTo.modulo.scadtoken(0) > Now)
        Assert.Equal(0, f.dgListaPagamenti.Rows.Count)
        Assert.Equal("TO0001", Sql("SELECT matri FROM iuvcarrelli WHERE idcarrello = @p0", carrello).Rows(0)(0))
        ' The request and its payment are both saved with state D, and the examinee is the
        ' request's description.
        Assert.Equal("D|VERDI ANNA|D", String.Join("|", Sql("SELECT r.starich, r.descr, p.staiuvpa FROM iuvrich r JOIN iuvpagam p ON p.richiesta_idrichiesta = r.idrichiesta WHERE r.carrello_idcarrello = @p0", carrello).Rows(0).ItemArray))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PagoPA_ManagesCarts_ListsRefreshesAndCancelsARequest()
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose() ' a form left by an earlier test
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        Using w As New DialogWatcher(AddressOf RispondiSi)
            Dim carrello = CarrelloConfermato(f, w)
            ' On the second tab, selecting the cart's row lists its requests in dgRich.
            f.tabPag.SelectedTab = f.TabPage2
            f.codautos2.SelectedItem = "TO0001"
            Dim riga = f.dgCarr.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("dgCarrN").Value.ToString = carrello)
            f.dgCarr.CurrentCell = riga.Cells("dgCarrN")
            Assert.Equal(1, f.dgRich.Rows.Count)
            f.dgRich.CurrentCell = f.dgRich.Rows(0).Cells("dgRichIdR")
            Dim idrich = f.dgRich.Rows(0).Cells("dgRichIdR").Value.ToString
            ' The request's check must report a state containing PAGATA.
            f.btnStampaRic.PerformClick()
            Assert.Contains("PAGATA", String.Join(" / ", w.Seen))
            w.Seen.Clear()
            Dim inizio = Now
            ' A gec*.pdf in the temp folder written no earlier than a second before the click,
            ' which allows a second of slack on the file time.
            Dim avviso As Func(Of IO.FileInfo) = Function() New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles("gec*.pdf").FirstOrDefault(Function(x) x.LastWriteTime >= inizio.AddSeconds(-1))
            f.btnStampaAvv.PerformClick()
            ' The notice is written in the background, so the test waits for the file before
            ' reading its %PDF header.
            Attendi(Function() avviso() IsNot Nothing)
            Assert.StartsWith("%PDF", IO.File.ReadAllText(avviso().FullName))
            ' Cancelling the request turns its state to L in the grid and in iuvrich, and the
            ' cart's amount drops to 0.
            f.btnDelIUV.PerformClick()
            Attendi(Function() f.dgRich.Rows(0).Cells("dgrichStato").Value.ToString = "L")
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            Assert.Equal("L", Sql("SELECT starich FROM iuvrich WHERE idrichiesta = @p0", idrich).Rows(0)(0))
            Assert.Equal(0.0, CDbl(f.dgCarr("dgCarrImp", riga.Index).Value))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PagoPA_SearchesTheCartAndReadsTheCreditsOfAPaidRequest()
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose() ' a form left by an earlier test
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        Using w As New DialogWatcher(AddressOf RispondiSi)
            Dim carrello = CarrelloConfermato(f, w)
            ' On the third tab, a search with no option ticked must be refused with a message.
            f.tabPag.SelectedTab = f.TabPage3
            f.codautos3.SelectedItem = "TO0001"
            f.btnCaricaCarrelli.PerformClick()
            Assert.Contains("Selezionare un'opzione di ricerca", String.Join(" / ", w.Seen))
            w.Seen.Clear()
            ' Searching by cart id finds one result, DA PAGARE, with one notice code.
            f.cbIdCarr.Checked = True
            f.txtCampoRic.Text = carrello
            f.btnCaricaCarrelli.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            Assert.True(f.gbRisult.Visible)
            Assert.Equal(1, f.dgRisult.Rows.Count)
            Assert.Equal("DA PAGARE", f.dgRisult("dgrStato", 0).Value)
            Assert.Equal(1, f.dgRisulIuv.Rows.Count)
            Dim idrich = f.dgRisult("dgrIdrich", 0).Value.ToString
            f.Button11.PerformClick()
            ' The request is paid on the service after the search, so the credits read next
            ' include it.
            Posta(GarbeTo.My.Settings.urlpagopa & "_stub/paga/" & idrich, "{}")
            f.tabPag.SelectedTab = f.TabPage1
            f.BtnSalCred.PerformClick()
            Attendi(Function() w.Seen.Count > 0)
            ' The first digit after the colon is 1 to 9, so at least one credit is reported.
            Assert.Matches("Crediti disponibili per il tributo \S+ : [1-9]", String.Join(" / ", w.Seen))
        End Using
        f.Dispose()
    End Sub

    ''' <summary>Sends the document on screen to the tax agency as the user does, and waits for its outcome.</summary>
    Private Shared Sub Emetti(f As GarbeTo.cassa, w As DialogWatcher)
        ' PerformClick does nothing on a hidden or disabled button, so without this check the wait
        ' below would only run out.
        Assert.True(f.btnSendAdE.Visible AndAlso f.btnSendAdE.Enabled)
        f.btnSendAdE.PerformClick()
        ' The wait ends when the agency's document id appears or when any dialog is raised.
        Attendi(Function() f.txtIdade.Text <> "" OrElse w.Seen.Count > 0)
    End Sub

    ''' <summary>
    ''' The cash desk with a receipt of three lines at two VAT rates (1 × 120,00 and 2 × 42,25 at
    ''' 22%, 1 × 16,00 at 10%: € 220,50), filled from a saved list by a double-click on it, paid in cash.
    ''' </summary>
    Private Shared Function TreRighe() As GarbeTo.cassa
        Dim nome = "ZCASS PACCHETTO " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Sql("INSERT INTO scontrini.precomp (nome, dbname) VALUES (@p0, '1001')", nome)
        Dim id = Sql("SELECT idprecomp FROM scontrini.precomp WHERE nome = @p0", nome).Rows(0)(0)
        ' 1 × 120 + 2 × 42,25 + 1 × 16 = 120 + 84,50 + 16 = 220,50.
        Sql("INSERT INTO scontrini.dettprecom (precomp_idprecomp, qta, descr, importo, iva, sconto) VALUES (@p0, 1, 'LEZIONE TEORIA', 120, '22', 0), " &
            "(@p0, 2, 'GUIDA PRATICA', 42.25, '22', 0), (@p0, 1, 'VISITA MEDICA', 16, '10', 0)", id)
        Dim f As New GarbeTo.cassa()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        Dim riga = f.dgSelEle.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("dgSelElenome").Value.ToString = nome)
        ' Any confirmation raised by the double-click is answered Yes, and no message may remain
        ' recorded.
        Using w As New DialogWatcher(AddressOf RispondiSi)
            Assert.True(f.dgSelEle.Visible AndAlso f.dgSelEle.Enabled)
            DoppioClic(f.dgSelEle, f.dgSelElenome.Index, riga.Index)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        f.rbContanti.Checked = True
        Return f
    End Function

    ''' <summary>The lines of the receipt on screen: description, quantity, price, VAT code and total.</summary>
    Private Shared Function Righe(f As GarbeTo.cassa) As String
        ' Rows are joined with " / " and cells with "|", in the column order given.
        Return String.Join(" / ", f.dgDett.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", {"dgDescrDett", "dgqtaDett", "dgImpDett", "dgIvaScoDett", "dgTotDett"}.Select(Function(c) r.Cells(c).Value.ToString))))
    End Function

    ''' <summary>
    ''' The grid lists the lines in this order, not in the order they were inserted. Amounts use the
    ''' current culture's currency format, as the grid shows them, and 2 × 42,25 gives 84,50.
    ''' </summary>
    Private Shared ReadOnly TreRigheAttese As String = String.Join(" / ", {"GUIDA PRATICA|2|" & 42.25.ToString("C") & "|22|" & 84.5.ToString("C"),
        "LEZIONE TEORIA|1|" & 120.0.ToString("C") & "|22|" & 120.0.ToString("C"), "VISITA MEDICA|1|" & 16.0.ToString("C") & "|10|" & 16.0.ToString("C")})

    <Fact>
    Public Sub Cassa_SavedListFillsTheReceiptWithAllItsLines()
        Dim f = TreRighe()
        Assert.Equal(TreRigheAttese, Righe(f))
        ' 220,50 written in the current culture's currency format.
        Assert.Equal(220.5.ToString("C"), f.labTotale.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_PickedFreeItemBringsItsVatRate()
        Dim descrizione = "CERTIFICATO " & Guid.NewGuid.ToString("N").Substring(0, 8)
        ' A free item of 35,5 at VAT 10, which the double-click must copy into the line fields.
        Sql("INSERT INTO scontrini.dettfree (descr, importo, iva, dbname) VALUES (@p0, 35.5, '10', '1001')", descrizione)
        Dim f As New GarbeTo.cassa()
        f.Show()
        Dim riga = f.dgSelDett.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("dgseldettdescr").Value.ToString = descrizione)
        DoppioClic(f.dgSelDett, f.dgseldettdescr.Index, riga.Index)
        ' The VAT combo shows the rate as "10 %".
        Assert.Equal(descrizione & "|" & 35.5.ToString("C") & "|10 %", f.txtDescr.Text & "|" & f.timpo.Text & "|" & f.cmbIva.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_SendsTheDocumentToTheAgencyAndKeepsItsAnswer()
        Dim f = TreRighe()
        Using w As New DialogWatcher
            Emetti(f, w)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' The agency's number starts with "DCW", and the state reads INVIATO.
        Assert.StartsWith("DCW", f.txtIdade.Text)
        Assert.Equal("INVIATO", f.txtstatus.Text)
        Dim r = Sql("SELECT idtrx, prograde, status, tiposco FROM scontrini.scontrino WHERE idscontrino = @p0", f.txtidscontrino.Text)
        ' The saved row keeps the transaction id (txtIdgeca), the agency's number, state 'I' and
        ' type 'V'.
        Assert.Equal(f.txtIdgeca.Text & "|" & f.txtIdade.Text & "|I|V", String.Join("|", r.Rows(0).ItemArray))
        ' The transaction id read back is 32 characters long.
        Assert.Equal(32, f.txtIdgeca.Text.Length)
        Using w As New DialogWatcher
            Assert.True(f.AggStato.Visible AndAlso f.AggStato.Enabled)
            ' AggStato asks the agency for the document's state, and the message must name the
            ' number and INVIATO.
            f.AggStato.PerformClick()
            Attendi(Function() w.Seen.Count > 0)
            Assert.Contains("Stato del documento N° " & f.txtIdade.Text & " : INVIATO", String.Join(" / ", w.Seen))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_DocumentRefusedByTheAgencyShowsItsErrorsAndIsNotSaved()
        ' 3 × 10,005: the line's total (30,02) is not its quantity times its price as shown (10,01).
        Dim descrizione = "RIFIUTATO " & Guid.NewGuid.ToString("N").Substring(0, 8)
        ' 3 × 10,01 = 30,03, not 30,02, so the agency refuses with error DC005.
        Dim f = Scontrino(descrizione, "3", "10,005")
        Using w As New DialogWatcher
            Emetti(f, w)
            Assert.Contains("non è stato accettato dall'AdE", String.Join(" / ", w.Seen))
            Assert.Contains("DC005", String.Join(" / ", w.Seen))
        End Using
        ' After the refusal, the agency number, the state and the transaction id all stay empty.
        Assert.Equal("||", f.txtIdade.Text & "|" & f.txtstatus.Text & "|" & f.txtIdgeca.Text)
        ' A refused document leaves no line in the archive.
        Assert.Equal(0, Sql("SELECT * FROM scontrini.dettscontrino WHERE descr = @p0", descrizione).Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_DocumentSentButNotSavedSaysSo()
        Dim descrizione = "NON SALVATO " & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim f = Scontrino(descrizione)
        ' The archive's database cannot be reached when the sent document is saved.
        Dim archivio = GetType(GarbeTo.cassa).GetField("strMySqlConnS", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Only this form's private connection string is changed. It keeps the same server and
        ' credentials, but its database is one that is not there, so saving after the send fails.
        archivio.SetValue(f, New MySqlConnectionStringBuilder(CStr(archivio.GetValue(f))) With {.Database = "scontrini_assente"}.ConnectionString)
        Using w As New DialogWatcher
            Emetti(f, w)
            Attendi(Function() w.Seen.Count > 0, 5)
            ' The send goes through and the save fails, so the message names the archive
            ' connection error.
            Assert.Contains("Errore Connessione Archivi", String.Join(" / ", w.Seen))
        End Using
        ' Nothing of the document reaches the real archive.
        Assert.Equal(0, Sql("SELECT * FROM scontrini.dettscontrino WHERE descr = @p0", descrizione).Rows.Count)
        f.Dispose()
    End Sub

    ''' <summary>Today's receipts of school TO0001 searched in the local archive, as the user does.</summary>
    Private Shared Sub Archivio(f As GarbeTo.cassa)
        ' Button9 opens the search. Both dates are today, and the school is TO0001.
        f.Button9.PerformClick()
        f.dalArc.MyDate.Text = Now.ToString("dd/MM/yyyy")
        f.alArc.MyDate.Text = Now.ToString("dd/MM/yyyy")
        f.cbAutArc.SelectedItem = "TO0001"
        ' Button4 is clicked only after these checks, so a hidden control fails here rather than
        ' silently finding nothing.
        Assert.True(f.Button4.Visible AndAlso f.Button4.Enabled AndAlso f.cbAutArc.Visible)
        f.Button4.PerformClick()
        Assert.True(f.dgRic.Visible)
    End Sub

    <Fact>
    Public Sub Cassa_ArchiveListsTheReceiptAtItsTotalAndPrintsTheList()
        Dim f = TreRighe()
        Using w As New DialogWatcher
            Emetti(f, w)
            Archivio(f)
            Dim riga = f.dgRic.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("ricScIdscontrino").Value.ToString = f.txtidscontrino.Text)
            ' The archive shows the receipt's full total, 220,50.
            Assert.Equal(220.5, CDbl(riga.Cells("RicScoTotale").Value))
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            Assert.True(f.Button8.Visible AndAlso f.Button8.Enabled)
            ' Printing the list raises exactly one dialog.
            f.Button8.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Single(w.Seen)
        End Using
        ' The list that the printer gets: one page.
        f.documentodastampare.PrintController = New Printing.PreviewPrintController()
        ' Print runs through the preview controller set on the line above, which renders into
        ' memory; the list must fit on one page.
        f.documentodastampare.Print()
        Assert.Single(CType(f.documentodastampare.PrintController, Printing.PreviewPrintController).GetPreviewPageInfo())
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_ReloadsAnArchivedReceiptWholeAndVoidsIt()
        Dim f = TreRighe()
        Using w As New DialogWatcher(AddressOf RispondiSi)
            Emetti(f, w)
            Dim vendita = f.txtIdade.Text
            Dim id = f.txtidscontrino.Text
            ' btnNew empties the receipt before the archive search.
            f.btnNew.PerformClick()
            Assert.Equal(0, f.dgDett.Rows.Count)
            Archivio(f)
            Dim riga = f.dgRic.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("ricScIdscontrino").Value.ToString = id)
            ' Double-clicking the number column reloads the whole receipt: its three lines, its
            ' total and its agency number.
            DoppioClic(f.dgRic, f.ricsconsco.Index, riga.Index)
            Assert.Equal(TreRigheAttese, Righe(f))
            Assert.Equal(vendita & "|" & 220.5.ToString("C"), f.txtIdade.Text & "|" & f.labTotale.Text)
            ' A reloaded receipt offers the void, and the search box is hidden.
            Assert.True(f.btnAnnullo.Visible AndAlso f.btnAnnullo.Enabled AndAlso Not f.gbRicerca.Visible)
            f.btnAnnullo.PerformClick()
            ' The void gets a number of its own, so the wait ends when the number shown changes.
            Attendi(Function() f.txtIdade.Text <> vendita)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            ' The screen shows the void (ANNULLO), sent, with the sale's number as its reference.
            Assert.Equal("ANNULLO|INVIATO|" & vendita, f.txttiposco.Text & "|" & f.txtstatus.Text & "|" & f.txtriferim.Text)
            Assert.Equal("A", Sql("SELECT status FROM scontrini.scontrino WHERE idscontrino = @p0", id).Rows(0)(0))
            Assert.Equal("A|" & vendita, String.Join("|", Sql("SELECT tiposco, riferimento FROM scontrini.scontrino WHERE idscontrino = @p0", f.txtidscontrino.Text).Rows(0).ItemArray))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_PrintsTheIssuedReceipt()
        Dim f = TreRighe()
        Using w As New DialogWatcher
            Emetti(f, w)
            f.btnScontrino.PerformClick()
            Assert.True(f.btnPrint.Visible AndAlso f.btnPrint.Enabled)
            f.btnPrint.PerformClick()
            Attendi(Function() w.Seen.Count > 0, 5)
            Assert.Single(w.Seen)
        End Using
        ' The printed receipt's text lines are joined with spaces before the searches below.
        Dim ricevuta = String.Join(" ", f.wb1.RigheTesto())
        ' The expected pieces include the 2 × 42,25 line with its VAT and total, the grand total
        ' 220,50, and the document's agency number.
        For Each atteso In {"LEZIONE TEORIA", "GUIDA PRATICA", "VISITA MEDICA", "qta 2 - prz 42,25  22  84,50", "220,50", "DOCUMENTO N. " & f.txtIdade.Text}
            Assert.Contains(atteso, ricevuta)
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_ShowsTheReceiptAndItsListsReadably()
        Sql("INSERT INTO scontrini.dettfree (descr, importo, iva, dbname) VALUES ('DIRITTI DI SEGRETERIA', 10, '22', '1001')")
        Dim f = TreRighe()
        ' The visible columns are listed by DataPropertyName in column order, to compare with the
        ' expected fields.
        Dim visibili = Function(g As DataGridView) String.Join(",", g.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.DataPropertyName))
        Assert.Equal("nome", visibili(f.dgSelEle))
        ' The free items list shows description, amount and VAT, and no hidden fields.
        Assert.Equal("descr,importo,iva", visibili(f.dgSelDett))
        ' The lines of the receipt are not hidden: no blank box lies over them, nothing covers them.
        Assert.False(f.wb1.Visible)
        ' The centre of the receipt grid, in screen coordinates, is the point that the walk below
        ' follows down.
        Dim centro = f.dgDett.PointToScreen(New Point(f.dgDett.Width \ 2, f.dgDett.Height \ 2))
        Dim sopra As Control = f
        ' Each step takes the visible child under the point, so the walk stops at the deepest
        ' visible control there, which must be the grid itself.
        While sopra.GetChildAtPoint(sopra.PointToClient(centro), GetChildAtPointSkip.Invisible) IsNot Nothing
            sopra = sopra.GetChildAtPoint(sopra.PointToClient(centro), GetChildAtPointSkip.Invisible)
        End While
        Assert.True(sopra Is f.dgDett, sopra.Name & " " & sopra.GetType.Name & " " & If(sopra.Parent Is Nothing, "", sopra.Parent.Name))
        ' The free item the list opens on (its row selected) is drawn on the screen.
        Attendi(Function() False, 1)
        ' The rectangle of the selected row's description cell, clipped to what is displayed.
        Dim cella = f.dgSelDett.GetCellDisplayRectangle(f.dgseldettdescr.Index, f.dgSelDett.CurrentCell.RowIndex, False)
        Assert.True(cella.Width > 10 AndAlso cella.Height > 10, cella.ToString)
        ' CopyFromScreen copies what is actually drawn, so the form must be on top of an
        ' interactive desktop.
        Using b As New Bitmap(cella.Width, cella.Height), g = Graphics.FromImage(b)
            g.CopyFromScreen(f.dgSelDett.PointToScreen(cella.Location), Point.Empty, cella.Size)
            ' Moving the rectangle to 0,0 makes it index the bitmap instead of the grid.
            cella.Location = Point.Empty
            ' The background colour is taken 3 pixels in from the bottom right corner, where no
            ' text is expected.
            Dim fondo = b.GetPixel(cella.Right - 3, cella.Bottom - 3)
            ' Counts the pixels inside a one-pixel border that differ from the background.
            Dim scritti = Enumerable.Range(cella.Left + 1, cella.Width - 2).Sum(Function(x) Enumerable.Range(cella.Top + 1, cella.Height - 2).Count(Function(y) b.GetPixel(x, y) <> fondo))
            ' More than 20 such pixels means text was drawn in the cell.
            Assert.True(scritti > 20, "pixels of text: " & scritti)
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Cassa_ArchiveFindsTheReceiptByItsNumber()
        Dim f = TreRighe()
        Using w As New DialogWatcher
            Emetti(f, w)
            f.Button9.PerformClick()
            ' The search is by the agency number alone, in the archive's number field.
            f.txtndocArc.Text = f.txtIdade.Text
            ' The same number is searched under TO0001 and again under "****".
            For Each scuola In {"TO0001", "****"}
                f.cbAutArc.SelectedItem = scuola
                f.Button4.PerformClick()
                ' Joining the ids must give exactly the issued receipt's id, so a second row would
                ' make this check fail.
                Assert.Equal(f.txtidscontrino.Text, String.Join(",", f.dgRic.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("ricScIdscontrino").Value)))
            Next
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        f.Dispose()
    End Sub

End Class
