Imports System.Net

''' <summary>
''' Payments: satispay's cart to pay and pagoPA's credits, driven through their own
''' buttons against db1001, the satispay database and the pagoPA stand-ins.
''' </summary>
Public Class PagamentiTests

    ''' <summary>
    ''' Each test starts from the same state: operator login, portal credentials on the first
    ''' school, the menu's data reloaded, and the pagoPA URLs redirected when STUB_BASE is set.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        ' The school with the lowest idautoscuole gets the portal user and password; wrapping the
        ' inner SELECT in a derived table lets MySQL read autoscuole in a subquery of an UPDATE on
        ' the same table, which it otherwise refuses.
        Sql("UPDATE autoscuole SET usport = 'utente.portale', pasportdec = 'password' WHERE idautoscuole = (SELECT MIN(idautoscuole) FROM (SELECT idautoscuole FROM autoscuole) x)")
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        ' caricadati is non-public, so it is called through reflection on the menu's default
        ' instance.
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(GarbeTo.My.MyProject.Forms.frmmenu, Nothing)
        Dim base = Environment.GetEnvironmentVariable("STUB_BASE")
        ' An unset variable returns Nothing, which VB compares equal to "", so unset and empty
        ' both leave the configured URLs as they are.
        If base <> "" Then
            GarbeTo.My.Settings.urlpagopasso = base & "pagopasso/"
            GarbeTo.My.Settings.urlpagopa = base & "pagopa/"
        End If
    End Sub

    ''' <summary>
    ''' Paga posts an empty JSON object to urlpagopa plus _stub/paga/ and the request id; WebClient
    ''' throws WebException on an error status, which fails the calling test.
    ''' </summary>
    Private Shared Sub Paga(idrich As String)
        Using c As New WebClient()
            c.Headers("Content-Type") = "application/json"
            c.UploadString(GarbeTo.My.Settings.urlpagopa & "_stub/paga/" & idrich, "{}")
        End Using
    End Sub

    ''' <summary>The customer pays in the Satispay app the payment pending for a notice (stand-in's test call).</summary>
    Private Shared Sub PagaSatispay(niuv As String)
        ' The same call for satispay, addressed by notice number; the cancellation test expects it
        ' to throw WebException when nothing is pending.
        Using c As New WebClient()
            c.UploadString(GarbeTo.My.Settings.urlsatispay & "_stub/paga/" & niuv, "{}")
        End Using
    End Sub

    ''' <summary>CONFERMA PAGAMENTO of the notice recovered, its QR shown, then paid in the app.</summary>
    Private Shared Sub PagaConQr(s As GarbeTo.satispay)
        s.btnPagfree.PerformClick()
        ' Attendi waits for the QR group; the image and the waiting text must be there before the
        ' customer pays.
        Attendi(Function() s.gbcode.Visible)
        Assert.NotNull(s.PictureBox1.Image)
        Assert.Equal("IN ATTESA DEL PAGAMENTO SATISPAY", s.txtesitopagam.Text)
        PagaSatispay(s.txtniuv.Text)
        ' The outcome arrives asynchronously, so the text is polled until it reads PAGAMENTO
        ' ESEGUITO; then the QR group must be hidden and the state PAGATO.
        Attendi(Function() s.txtesitopagam.Text = "PAGAMENTO ESEGUITO")
        Assert.False(s.gbcode.Visible)
        Assert.Equal("PAGATO", s.txtstato.Text)
    End Sub

    ''' <summary>satispay with the IUV of "PB" generated and its cart (notice number and creditor) brought up to date.</summary>
    Private Shared Function CarrelloAggiornato() As GarbeTo.satispay
        ' The watcher lives only while the IUV is generated and the cart refreshed; the form
        ' returned stays open after the Using block disposes the watcher.
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            s.btnAggRich.PerformClick()
            Attendi(Function() s.dgRich.Rows.Count > 0)
            Return s
        End Using
    End Function

    ''' <summary>Lines of the receipt or list last printed by satispay.</summary>
    Private Shared Function Stampato(s As GarbeTo.satispay) As String
        ' righestampa is a non-public List(Of String) read by reflection; its lines are joined
        ' with " / " for Contains checks.
        Return String.Join(" / ", CType(GetType(GarbeTo.satispay).GetField("righestampa", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(s), List(Of String)))
    End Function

    ''' <summary>satispay opened as the enrolment forms open it (school 1, candidate codcand of the form chiamante), with the IUV of "PB" generated.</summary>
    Private Shared Function IuvGenerato(w As DialogWatcher, Optional chiamante As Form = Nothing, Optional codcand As String = "0") As GarbeTo.satispay
        ' Disposing the default instance makes My.Forms build a fresh satispay on the next access,
        ' so nothing from an earlier test remains in it.
        GarbeTo.My.MyProject.Forms.satispay.Dispose()
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        ' The tribute lists are filled by hand; index 1 of cbTrib is the N001 entry selected below
        ' before the IUV is generated.
        s.cbTrib.Items.AddRange({"*** TARIFFARIO NAZIONALE ***", "N001 - DIRITTI MOTORIZZAZIONE PATENTE"})
        s.cbCodTribSING.Items.AddRange({"****", "PB"})
        ' codautos.Tag carries the candidate and "0" means none: rbIUVabb must be checked exactly
        ' when one is given, so "77" checks it and "0" leaves it unchecked.
        s.codautos.Tag = codcand
        s.txtAutoscuola.Text = "1"
        ' Show(chiamante) makes the calling form the owner; with Nothing the window has no owner.
        s.Show(chiamante)
        Assert.Equal(codcand <> "0", s.rbIUVabb.Checked)
        s.cbTrib.SelectedIndex = 1
        s.btnGenIUV.PerformClick()
        ' Generation ends with a message containing Paga con Satispay; Seen is then cleared so the
        ' caller's watcher starts empty.
        Attendi(Function() w.Seen.Count > 0)
        Assert.Contains("Paga con Satispay", String.Join(" / ", w.Seen))
        w.Seen.Clear()
        Return s
    End Function

    <Fact>
    Public Sub Satispay_PaysTheCartWithTheQrAndRefreshesItOncePaid()
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            ' The cart id is kept to query satispay.iuvrich directly.
            Dim carrello = s.idcarrello.Text
            s.btnPaga.PerformClick()
            ' An error message also ends the wait, and the next assertion then fails with the
            ' recorded text.
            Attendi(Function() s.txtstato.Text <> "" OrElse w.Seen.Count > 0)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            ' dgRich(column, row) reads request state D in row 0; residuo is parsed as currency in
            ' the current culture and must be 16.
            Assert.Equal("D", s.dgRich("dgrichstarich", 0).Value)
            Assert.Equal(16D, Decimal.Parse(s.residuo.Text, Globalization.NumberStyles.Currency))
            ' The request reaches satispay.iuvrich asynchronously, so its row is polled for before
            ' state and practice code are read.
            Attendi(Function() Sql("SELECT * FROM satispay.iuvrich WHERE carrello_idcarrello = @p0", carrello).Rows.Count > 0)
            Assert.Equal("D|PB", String.Join("|", Sql("SELECT starich, codpra FROM satispay.iuvrich WHERE carrello_idcarrello = @p0", carrello).Rows(0).ItemArray))
            ' the cart's notice to pay is recovered in the free payment panel
            Assert.True(s.basefree.Visible)
            Assert.Equal(s.dgRich("dgRichniuv", 0).Value, s.txtniuv.Text)
            ' Worked amounts: 16,00 of tariff plus a 0,50 fee gives 16,50, written with the
            ' current culture's decimal comma.
            Assert.Equal("DA PAGARE|16,00|0,50|16,50", String.Join("|", s.txtstato.Text, s.txtimpo.Text, s.txtfee.Text, s.txtimptot.Text))
            PagaConQr(s)
            ' The stored row must give imptot 16,5 and fee 0,5 once String.Join formats them in
            ' the current culture, followed by the operation id shown in the form.
            Assert.Equal("16,5|0,5|" & s.txtIdoperazione.Text, String.Join("|", Sql("SELECT imptot, fee, operid FROM satispay.pagamenti WHERE niuv = @p0", s.txtniuv.Text).Rows(0).ItemArray))
            ' Going back from the free payment refreshes the cart, whose residual must fall to 0
            ' formatted as currency.
            s.btnbackfree.PerformClick()
            Attendi(Function() s.residuo.Text = 0D.ToString("C"))
            ' the request already in the satispay archive takes its new state
            Dim stato As Func(Of Object) = Function() Sql("SELECT starich FROM satispay.iuvrich WHERE carrello_idcarrello = @p0", carrello).Rows(0)(0)
            ' stato re-queries the request on every poll, so the wait ends as soon as the archive
            ' shows P.
            Attendi(Function() "P".Equals(stato()))
            Assert.Equal("P", stato())
            Assert.True(s.base.Visible)
            ' The cart's cost stays 16 even though nothing remains to pay.
            Assert.Equal(16D, Decimal.Parse(s.costo.Text, Globalization.NumberStyles.Currency))
            s.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub Satispay_FreePaymentFromTheReaderIsReceiptedAndFound()
        Dim s = CarrelloAggiornato()
        ' Notice number and creditor are taken from row 0 of the refreshed cart to build a reader
        ' line.
        Dim niuv = s.dgRich("dgRichniuv", 0).Value.ToString, ente = s.dgRich("dgrichEC", 0).Value.ToString
        s.btnFree.PerformClick()
        s.Button4.PerformClick()
        ' The reader line joins its fields with bars: PAGOPA, 002, the notice, the creditor and
        ' 1600.
        s.txtbarcode.Text = "PAGOPA|002|" & niuv & "|" & ente & "|1600"
        s.btnRecupera.PerformClick()
        ' Recupera fills the state asynchronously, so the wait ends once it is written.
        Attendi(Function() s.txtstato.Text <> "")
        Assert.Equal(niuv & "|" & ente & "|DA PAGARE", String.Join("|", s.txtniuv.Text, s.txtcodEC.Text, s.txtstato.Text))
        PagaConQr(s)
        Dim pagine = 0
        ' The handler counts PrintPage events, so the wait below ends once the receipt starts
        ' printing.
        AddHandler s.documentodastampare.PrintPage, Sub(o, e) pagine += 1
        Using w As New DialogWatcher
            ' The watcher wraps printing so any dialog it raises is caught there.
            s.btnSRfree.PerformClick()
            Attendi(Function() pagine > 0)
        End Using
        Assert.Contains("Numero avviso: " & niuv & " / ", Stampato(s))
        ' The total is 16.5 formatted as currency: the 16,00 tariff plus the 0,50 fee.
        Assert.Contains("Totale pagato: " & 16.5D.ToString("C"), Stampato(s))
        ' the payment is found by its notice number (the search filters exclude each other)
        s.btnCercaPag.PerformClick()
        Assert.True(s.gbRicerca.Visible)
        s.cbCausale.Checked = True
        s.cbNiuv.Checked = True
        Assert.False(s.cbCausale.Checked)
        s.txtCampoRic.Text = niuv
        ' Button5 runs the search; one row must come back, with count 1, amount 16 and fee 0,5 in
        ' the totals.
        s.Button5.PerformClick()
        Assert.Equal(1, s.dgRisul.Rows.Count)
        Assert.Equal("1|" & 16D.ToString("C") & "|" & 0.5D.ToString("C"), String.Join("|", s.risCount.Text, s.risImpo.Text, s.risFee.Text))
        s.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_RecoverRefusesWrongNoticesAndAnnullaCancelsThePayment()
        Dim s = CarrelloAggiornato()
        Using w As New DialogWatcher
            s.btnFree.PerformClick()
            ' A three-digit notice must be refused with a message about 18 digits.
            s.txtniuv.Text = "123"
            s.txtcodEC.Text = "80008310229"
            s.btnRecupera.PerformClick()
            Assert.Contains("18 cifre", String.Join(" / ", w.Seen))
            ' An 18-digit notice that no request carries is refused asynchronously: the second
            ' message is awaited and the pay button must stay disabled.
            s.txtniuv.Text = "399999999999999999"
            s.btnRecupera.PerformClick()
            Attendi(Function() w.Seen.Count > 1)
            Assert.Contains("Avviso di pagamento non trovato", w.Seen(1))
            Assert.False(s.btnPagfree.Enabled)
        End Using
        ' The cart's own notice is recovered and its QR shown, then btnBackQR cancels before the
        ' customer pays.
        s.txtniuv.Text = s.dgRich("dgRichniuv", 0).Value.ToString
        s.btnRecupera.PerformClick()
        Attendi(Function() s.txtstato.Text = "DA PAGARE")
        s.btnPagfree.PerformClick()
        Attendi(Function() s.gbcode.Visible)
        s.btnBackQR.PerformClick()
        Assert.False(s.gbcode.Visible)
        Assert.Equal("PAGAMENTO ANNULLATO", s.txtesitopagam.Text)
        ' the customer can no longer pay it: nothing is pending for the notice
        Attendi(Function() False, 1)
        ' The customer's payment must now throw WebException, and no row may reach
        ' satispay.pagamenti.
        Assert.Throws(Of WebException)(Sub() PagaSatispay(s.txtniuv.Text))
        Assert.Equal(0, Sql("SELECT * FROM satispay.pagamenti WHERE niuv = @p0", s.txtniuv.Text).Rows.Count)
        s.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_LinkedIuvTakesThePayerOfTheEnrolmentForm()
        ' The enrolment form is filled with a payer's data before satispay opens with it as owner.
        Dim o As New GarbeTo.iscrGUIACC()
        o.Show()
        o.cog.Text = "ROSSI" : o.Nom.Text = "ANNA" : o.SESSO.SelectedItem = "DONNA"
        o.datn.MyDate.Text = "01/02/2000" : o.Codf.Text = "RSSNNA00B41Z110X" : o.Loce.Text = "PARIGI"
        Dim s As GarbeTo.satispay
        Using w As New DialogWatcher
            ' Candidate 77 makes the IUV linked, so its request id is written back to the
            ' enrolment form.
            s = IuvGenerato(w, o, "77")
        End Using
        ' The id must be non-empty, so the equality below can't pass on two empty fields.
        Assert.NotEqual("", s.lIdRich.Text)
        Assert.Equal(s.lIdRich.Text, o.IdRichpa.Text)
        s.Dispose()
        o.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_RequestDetailPrintsTheNoticeOfAnUnpaidRequest()
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            s.btnAggRich.PerformClick()
            Attendi(Function() s.dgRich.Rows.Count > 0)
            ' Selecting the cell and invoking the protected OnCellClick through reflection raises
            ' CellClick at column 2 of row 0 without a mouse.
            s.dgRich.CurrentCell = s.dgRich("dgRichIdR", 0)
            GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.dgRich, {New DataGridViewCellEventArgs(2, 0)})
            Attendi(Function() s.gbSing.Visible)
            Assert.Equal("DA PAGARE", s.lStatoRich.Text)
            Assert.Equal(1, s.dgDettIUV.Rows.Count)
            Assert.Equal("AVVISO", s.btnStaAvv.Text)
            ' inizio marks the start; avviso looks in the temp folder for a gec*.pdf written from
            ' one second before it, allowing for coarse file time stamps.
            Dim inizio = Now
            Dim avviso As Func(Of IO.FileInfo) = Function() New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles("gec*.pdf").FirstOrDefault(Function(x) x.LastWriteTime >= inizio.AddSeconds(-1))
            s.btnStaAvv.PerformClick()
            Attendi(Function() avviso() IsNot Nothing)
            ' The file must begin with the PDF header %PDF.
            Assert.StartsWith("%PDF", IO.File.ReadAllText(avviso().FullName))
            s.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub Satispay_ContoTerziFromThePriceListGeneratesTheNotice()
        Dim s = PagamentoLibero()
        s.btnTerzi.PerformClick()
        s.cog.Text = "NERI" : s.Nom.Text = "PAOLA" : s.SESSO.SelectedItem = "DONNA"
        s.datn.MyDate.Text = "12/07/1990" : s.Loce.Text = "PARIGI"
        Using w As New DialogWatcher
            ' Without a foreign state the code can't be computed and the birth place is asked for;
            ' after FRANCIA is chosen the code is computed and must pass ValidCF.
            s.btnCF.PerformClick()
            Assert.Contains("luogo di nascita", String.Join(" / ", w.Seen))
        End Using
        s.STAEST.SelectedItem = "FRANCIA"
        s.btnCF.PerformClick()
        ' Only the first 15 characters are fixed by the data typed; ValidCF covers the check
        ' character.
        Assert.StartsWith("NREPLA90L52Z110", s.Codf.Text)
        Assert.True(GarbeTo.modulo.ValidCF(s.Codf.Text))
        GeneraIuvTerzi(s)
        Assert.Equal(1, s.dgCT.Rows.Count)
        ' The notice generated is for 16, parsed as currency from the grid cell.
        Assert.Equal(16D, Decimal.Parse(s.dgCT("dgCTImpIUV", 0).Value.ToString, Globalization.NumberStyles.Currency))
        ' CONFERMA PAGAMENTO pays it with Satispay in the payer's name, found then by the payer's fiscal code
        s.Button3.PerformClick()
        Attendi(Function() s.txtstato.Text <> "")
        ' The notice recovered must be the one generated in dgCT, which is then paid by QR.
        Assert.Equal(s.dgCT("dgCTniuv", 0).Value, s.txtniuv.Text)
        PagaConQr(s)
        s.btnTerzi.PerformClick()
        ' Searching the third-party panel by the payer's fiscal code must find the paid notice,
        ' and every row found must carry that code.
        s.btnCercaTerzi.PerformClick()
        Assert.True(s.gbCercaTerzi.Visible)
        s.codfiscerca.Text = s.Codf.Text
        s.btnCerca.PerformClick()
        Assert.Contains(s.txtniuv.Text, s.dgTer.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("dgTerIUV").Value.ToString))
        Assert.All(s.dgTer.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.Equal(s.Codf.Text, r.Cells("dgTerCF").Value))
        s.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_RefreshWithoutAGeneratedIuvIsRefused()
        ' A fresh window with no IUV generated.
        GarbeTo.My.MyProject.Forms.satispay.Dispose()
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        s.Show()
        Using w As New DialogWatcher
            ' Refreshing is refused with a message and the cart group stays hidden.
            s.btnPaga.PerformClick()
            Assert.Contains("Generare prima lo IUV", String.Join(" / ", w.Seen))
        End Using
        Assert.False(s.gbCarrello.Visible)
        s.Dispose()
    End Sub

    ''' <summary>A request generated by satispay and paid on the portal, then pagoPA opened anew.</summary>
    Private Shared Function PagoPAConUnaRichiestaPagata() As GarbeTo.pagoPA
        ' The request id is read before the satispay window is disposed, then paid through Paga.
        Dim richiesta As String
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            richiesta = s.lIdRich.Text
            s.Dispose()
        End Using
        Paga(richiesta)
        ' pagoPA is rebuilt after the payment so its lists load the new state.
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose()
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub PagoPA_AggiornaCreditiShowsThePortalCreditsOfEachTribute()
        Dim f = PagoPAConUnaRichiestaPagata()
        Using w As New DialogWatcher
            f.tabPag.SelectedTab = f.TabPage3
            ' Index 0 is not a school, so AggStato asks for CODICE AUTOSCUOLA.
            f.codautos3.SelectedIndex = 0
            f.AggStato.PerformClick()
            Assert.Contains("CODICE AUTOSCUOLA", String.Join(" / ", w.Seen))
            w.Seen.Clear()
            f.codautos3.SelectedItem = "TO0001"
            f.AggStato.PerformClick()
            ' One credit row is expected per distinct pair of tariff description and practice code
            ' in tariffepagopa; the grid fills asynchronously, so its count is polled.
            Dim tributi = Sql("SELECT DISTINCT desctariffario, codtipprat FROM tariffepagopa").Rows.Count
            Attendi(Function() f.dgTipocrediti.Rows.Count = tributi)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Dim patente = f.dgTipocrediti.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("creTipo").Value.ToString.StartsWith("N001"))
        ' The N001 row must show at least one credit from the request just paid; earlier runs may
        ' add more.
        Assert.True(CInt(patente.Cells("crePA").Value) >= 1)
        f.Dispose()
    End Sub

    ''' <summary>The correspondences of a tribute (refused with none picked) and "SALDO COMPLETO", each closed by its own button.</summary>
    <Fact>
    Public Sub PagoPA_CorrespondencesAndFullBalanceOfTheTributes()
        Dim f = PagoPAConUnaRichiestaPagata()
        Using w As New DialogWatcher
            ' With no tariff picked, Button3 asks for one.
            f.Button3.PerformClick()
            Assert.Contains("Selezionare la tariffa.", String.Join(" / ", w.Seen))
            w.Seen.Clear()
            CassaTests.TributoPatente(f)
            f.Button3.PerformClick()
            Assert.True(f.gbCorrispondenze.Visible)
            ' The correspondences grid holds one row per tariffepagopa row with the practice code
            ' shown in txtCodTar.
            Assert.Equal(Sql("SELECT * FROM tariffepagopa WHERE codtipprat = @p0", f.txtCodTar.Text).Rows.Count, f.dgCorrisp.Rows.Count)
            ' Button7 then Button8 pass from the correspondences to the full balance, which is
            ' shown asynchronously.
            f.Button7.PerformClick()
            f.Button8.PerformClick()
            Attendi(Function() f.gbsaldo.Visible)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' The balance lists each distinct tariff pair once, and at least one row must have
        ' dgSalLib of 1 or more.
        Assert.Equal(Sql("SELECT DISTINCT desctariffario, codtipprat FROM tariffepagopa").Rows.Count, f.dgsaldo.Rows.Count)
        Assert.Contains(f.dgsaldo.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells("dgSalLib").Value) >= 1)
        ' Button9 closes the balance and Panel1 must be usable again.
        f.Button9.PerformClick()
        Assert.True(f.Panel1.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PagoPA_ExitButtonsOfTheTabsCloseTheFormUnlessWaiting()
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose()
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        f.Show()
        ' While attesa is visible, leaving is refused with a message asking to wait.
        f.attesa.Visible = True
        Using w As New DialogWatcher
            f.btnBack.PerformClick()
            Assert.Contains("Attendere", String.Join(" / ", w.Seen))
        End Using
        f.attesa.Visible = False
        ' With attesa hidden, the second tab's exit button disposes the form.
        f.tabPag.SelectedTab = f.TabPage2
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>satispay as the menu opens it for a free payment (its cart panel hidden).</summary>
    Private Shared Function PagamentoLibero() As GarbeTo.satispay
        GarbeTo.My.MyProject.Forms.satispay.Dispose()
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        ' The panels are set before Show so the form opens on the free payment panel.
        s.base.Visible = False
        s.basefree.Visible = True
        s.Show()
        Return s
    End Function

    ''' <summary>The third-party panel's IUV of the national licence tariff generated, with no message.</summary>
    Private Shared Sub GeneraIuvTerzi(s As GarbeTo.satispay)
        ' The four choices run from tariff list through category and catalogue to the tribute; a
        ' SelectedItem not among a list's items leaves that list unselected.
        s.cbTariffari.SelectedItem = "NAZIONALE"
        s.cbCategoria.SelectedItem = "PATENTI"
        s.cbCatal0.SelectedItem = "CONSEGUIMENTO"
        s.cbTribTerzi.SelectedItem = "N001 - DIRITTI MOTORIZZAZIONE PATENTE"
        ' The grid is emptied so that a row appearing means this click generated the IUV.
        s.dgCT.Rows.Clear()
        Using w As New DialogWatcher
            s.btnConCarr.PerformClick()
            ' The wait ends on a row or on a message, and any message fails the test with its
            ' text.
            Attendi(Function() s.dgCT.Rows.Count > 0 OrElse w.Seen.Count > 0)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
    End Sub

    ''' <summary>Answers Yes to a confirmation (the other dialogs are closed and recorded).</summary>
    Private Shared Function Conferma(d As Form) As Boolean
        ' The button's text with the mnemonic & removed must be Yes, Sì or Si; without such a
        ' button nothing is clicked and False is returned.
        Dim si = d.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sì", "Si"}.Contains(b.Text.Replace("&", "")))
        If si IsNot Nothing Then si.PerformClick()
        Return si IsNot Nothing
    End Function

    ''' <summary>The id of a request generated for school 1 by satispay (its window closed), paid on the portal when asked.</summary>
    Private Shared Function Richiesta(Optional pagata As Boolean = False) As String
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            s.Dispose()
            ' Paid through Paga only when pagata is True.
            If pagata Then Paga(s.lIdRich.Text)
            Return s.lIdRich.Text
        End Using
    End Function

    ''' <summary>True when the control and all its parents are shown and enabled, so that a user can click it.</summary>
    Private Shared Function Cliccabile(c As Control) As Boolean
        ' Walks up from the control through each parent: one hidden or disabled level makes it
        ' unclickable, and the loop ends past the top-level form, whose Parent is Nothing.
        While c IsNot Nothing
            If Not c.Visible OrElse Not c.Enabled Then Return False
            c = c.Parent
        End While
        Return True
    End Function

    <Fact>
    Public Sub Satispay_ThirdPartyBornInItalyGetsItsNoticeFromTheFreePayment()
        Dim s = PagamentoLibero()
        s.btnTerzi.PerformClick()
        s.cog.Text = "VERDI" : s.Nom.Text = "MARCO" : s.SESSO.SelectedItem = "UOMO"
        s.datn.MyDate.Text = "03/04/1985" : s.PROVN.SelectedItem = "MI" : s.Locn.Text = "TORINO"
        Using w As New DialogWatcher
            s.btnCF.PerformClick()
            Assert.Contains("luogo di nascita", String.Join(" / ", w.Seen))
        End Using
        s.PROVN.SelectedItem = "TO"
        s.btnCF.PerformClick()
        Assert.Equal("VRDMRC85D03L219", s.Codf.Text.Substring(0, 15))
        Assert.False(s.btnAvviso.Visible)
        GeneraIuvTerzi(s)
        Assert.Equal(18, s.dgCT("dgCTniuv", 0).Value.ToString.Length)
        ' the notice written is opened from the panel the user is on
        Assert.True(Cliccabile(s.btnAvviso))
        Assert.StartsWith("%PDF", IO.File.ReadAllText(s.btnAvviso.Tag.ToString))
        s.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_ThirdPartyBornInATownMissingFromItsProvinceIsToldSo()
        Dim s = PagamentoLibero()
        s.btnTerzi.PerformClick()
        s.cog.Text = "VERDI" : s.Nom.Text = "MARCO" : s.SESSO.SelectedItem = "UOMO"
        s.datn.MyDate.Text = "03/04/1985" : s.PROVN.SelectedItem = "TO" : s.Locn.Text = "TORINO NORD"
        s.Codf.Text = "VRDMRC85D03L219X"
        s.cbTariffari.SelectedItem = "NAZIONALE"
        s.cbCategoria.SelectedItem = "PATENTI"
        s.cbCatal0.SelectedItem = "CONSEGUIMENTO"
        s.cbTribTerzi.SelectedItem = "N001 - DIRITTI MOTORIZZAZIONE PATENTE"
        s.dgCT.Rows.Clear()
        Using w As New DialogWatcher
            s.btnConCarr.PerformClick()
            Attendi(Function() s.btnConCarr.Enabled)
            Assert.Contains("'Comune Nascita' non è presente", String.Join(" / ", w.Seen))
        End Using
        Assert.Equal(0, s.dgCT.Rows.Count)
        s.Dispose()
    End Sub

    ''' <summary>
    ''' Where a control draws: a caption, the line of its text, its font's height from its top (the box Windows
    ''' gives an AutoSize label, where Mono draws the letters too in a box 3 px taller); another control, its box.
    ''' </summary>
    Private Shared Function Disegno(c As Control) As Rectangle
        Dim l = TryCast(c, Label)
        If l Is Nothing OrElse Not l.AutoSize Then Return c.Bounds
        ' Example: an AutoSize label 16 px high with a 13 px font gives a 13 px box; any other
        ' control, or a label without AutoSize, keeps its Bounds.
        Return New Rectangle(l.Location, New Size(l.Width, Math.Min(l.Height, l.Font.Height)))
    End Function

    ''' <summary>The shown controls of a panel, each inside it and none over another, its words readable on their ground; each box of the list has its caption just above it.</summary>
    Private Shared Function AlloroPosto(pannello As Control, ParamArray caselle As Control()) As List(Of Control)
        ' Only the visible direct children of the panel take part.
        Dim campi = pannello.Controls.Cast(Of Control).Where(Function(c) c.Visible).ToList
        ' luce weighs red, green and blue by 0.299, 0.587 and 0.114, the Rec. 601 luma; black on
        ' white differ by 255, and more than 100 counts as readable.
        Dim luce = Function(k As Color) 0.299 * k.R + 0.587 * k.G + 0.114 * k.B
        For Each c In campi
            Assert.True(pannello.ClientRectangle.Contains(Disegno(c)), c.Name & " " & Disegno(c).ToString & " esce dal pannello")
            ' For a MiaData the inner MyDate control gives the colours, as that is where its text
            ' is drawn.
            Dim scritta = If(TryCast(c, GarbeTo.MiaData)?.MyDate, c)
            ' Text is checked once trimmed of spaces and slashes, so a date mask holding only
            ' slashes is skipped, while a text box is checked even when empty.
            If c.Text.Trim(" "c, "/"c) <> "" OrElse TypeOf scritta Is TextBoxBase Then Assert.True(Math.Abs(luce(scritta.ForeColor) - luce(scritta.BackColor)) > 100, c.Name & " non si legge")
            ' Any other visible control whose box intersects this one fails the check; each pair
            ' is met twice, once from each side.
            Dim sopra = campi.Find(Function(x) x IsNot c AndAlso Disegno(x).IntersectsWith(Disegno(c)))
            Assert.True(sopra Is Nothing, c.Name & " " & Disegno(c).ToString & " incontra " & If(sopra Is Nothing, "", sopra.Name & " " & Disegno(sopra).ToString))
        Next
        For Each casella In caselle
            ' A caption is a Label with text at most 8 px left or right of the box, whose drawn
            ' bottom lies from 10 px above the box's top down to that top: for a box at top 100,
            ' bottom 90 to 100.
            Assert.True(campi.Exists(Function(x) TypeOf x Is Label AndAlso x.Text <> "" AndAlso Math.Abs(x.Left - casella.Left) <= 8 AndAlso Disegno(x).Bottom <= casella.Top AndAlso Disegno(x).Bottom >= casella.Top - 10), casella.Name & " senza didascalia")
        Next
        ' The list is returned so callers can look for a control among it, as for CHIUDI below.
        Return campi
    End Function

    <Fact>
    Public Sub Satispay_FreePaymentThirdPartyAndSearchFieldsSitInTheirPlacesWithTheirCaptions()
        Dim s = PagamentoLibero()
        AlloroPosto(s.gbPagofree, s.txtniuv, s.txtcodEC)
        ' The tab order must go notice, then creditor, then amount.
        Assert.True(s.txtniuv.TabIndex < s.txtcodEC.TabIndex AndAlso s.txtcodEC.TabIndex < s.txtimpo.TabIndex)
        ' CONTO TERZI: the payer's data and the tariff lists by their captions, one CHIUDI, which closes the panel
        s.btnTerzi.PerformClick()
        Dim terzi = AlloroPosto(s.gbTerzi, s.cog, s.Loce, s.Codf, s.cbTariffari, s.cbCategoria, s.cbCatal0, s.cbTribTerzi)
        For Each griglia In {s.dgCT, s.dgDettIUV, s.dgRisul}
            ' No column header may still equal the column's Name.
            Assert.DoesNotContain(griglia.Columns.Cast(Of DataGridViewColumn), Function(c) c.HeaderText = c.Name)
        Next
        ' Assert.Single fails unless exactly one visible control of the panel reads CHIUDI.
        CType(Assert.Single(terzi, Function(c) c.Text = "CHIUDI"), Button).PerformClick()
        Assert.False(s.gbTerzi.Visible)
        ' the payments' search: the school, the filters and the dates by their captions, the grid, the totals under theirs, CERCA and the exit
        Assert.True(Cliccabile(s.btnCercaPag))
        s.btnCercaPag.PerformClick()
        AlloroPosto(s.gbRicerca, s.risCount, s.risImpo, s.risFee, s.risUtile)
        AlloroPosto(s.Panel6, s.codautos3, s.txtCampoRic, s.iuvDal, s.iuvAl)
        ' Panel4 is checked for placement and legibility only, with no captions required.
        AlloroPosto(s.Panel4)
        ' Each filter, CERCA and the exit must be clickable.
        Assert.True({s.cbCausale, s.cbIdPagam, s.cbNiuv, s.cbDataPag, s.Button5, s.Button12}.All(AddressOf Cliccabile))
        s.Button12.PerformClick()
        Assert.False(s.gbRicerca.Visible)
        s.Dispose()
    End Sub

    <Fact>
    Public Sub IscrEsame_DeletesItsUnpaidRequestAndKeepsAPaidOne()
        ' libera stays unpaid, while pagata is paid on the portal.
        Dim libera = Richiesta(), pagata = Richiesta(True)
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        ' Control.Contains is true for a child at any depth, so this picks the tab holding
        ' panPagopa.
        f.schede.SelectedTab = f.schede.TabPages.Cast(Of TabPage).First(Function(t) t.Contains(f.panPagopa))
        f.TIPPAG.SelectedItem = "PAGOPA"
        Assert.True(Cliccabile(f.Button11) AndAlso Cliccabile(f.Button9))
        f.idRichPA.Text = libera
        f.IdRichpaes.Text = pagata
        ' Conferma answers Yes to the delete confirmation.
        Using w As New DialogWatcher(AddressOf Conferma)
            f.Button11.PerformClick()
            ' The unpaid request is deleted without any message recorded, which clears idRichPA.
            Attendi(Function() f.idRichPA.Text = "" OrElse w.Seen.Count > 0)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
            ' The paid one must be refused with a message naming its PAGATA state, so IdRichpaes
            ' keeps its id.
            f.Button9.PerformClick()
            Attendi(Function() w.Seen.Count > 0)
            Assert.Contains("risulta con stato 'PAGATA'", String.Join(" / ", w.Seen))
        End Using
        Assert.Equal("", f.idRichPA.Text)
        Assert.Equal(pagata, f.IdRichpaes.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PagoPA_PaidRequestIsFoundByItsPaymentDate()
        Dim carrello As String, richiesta As String
        Using w As New DialogWatcher
            Dim s = IuvGenerato(w)
            ' Cart and request ids are read before the window is disposed.
            carrello = s.idcarrello.Text
            richiesta = s.lIdRich.Text
            s.Dispose()
        End Using
        GarbeTo.modpagoPA.salvacarrello(Today, "TO0001", carrello) ' kept as pagoPA's Crea Carrelli keeps its carts
        Paga(richiesta)
        GarbeTo.My.MyProject.Forms.pagoPA.Dispose()
        Dim f = GarbeTo.My.MyProject.Forms.pagoPA
        f.Show()
        f.tabPag.SelectedTab = f.TabPage2
        f.codautos2.SelectedItem = "TO0001"
        ' The saved cart's row is found by its number and made current, so btnAggRich refreshes
        ' that cart.
        f.dgCarr.CurrentCell = f.dgCarr.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("dgCarrN").Value.ToString = carrello).Cells("dgCarrN")
        f.btnAggRich.PerformClick()
        ' Polls until the refreshed request shows state P.
        Attendi(Function() f.dgRich.Rows.Count > 0 AndAlso f.dgRich.Rows(0).Cells("dgrichStato").Value.ToString = "P")
        f.tabPag.SelectedTab = f.TabPage3
        f.codautos3.SelectedItem = "TO0001"
        ' With the date filter on and no dates, loading asks for them; today's date as both bounds
        ' then finds the request paid today.
        f.cbDataIuv.Checked = True
        Using w As New DialogWatcher
            f.btnCaricaCarrelli.PerformClick()
            Assert.Contains("Digitare le date", String.Join(" / ", w.Seen))
            f.iuvDal.MyDate.Text = Today.ToString("dd/MM/yyyy")
            f.iuvAl.MyDate.Text = Today.ToString("dd/MM/yyyy")
            w.Seen.Clear()
            f.btnCaricaCarrelli.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.Contains(f.dgRisult.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("dgrIdrich").Value.ToString = richiesta)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Satispay_AbbinaSwitchesTheIuvBetweenLinkedAndFree()
        GarbeTo.My.MyProject.Forms.satispay.Dispose()
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        ' The Tag is set before Show so the form opens with the linked IUV checked.
        s.codautos.Tag = "77"
        s.Show()
        Assert.True(s.rbIUVabb.Checked)
        ' Each click on btnAbb switches between linked and free; iuvAbb shows only while linked.
        s.btnAbb.PerformClick()
        Assert.True(s.rbIUVfree.Checked)
        Assert.False(s.iuvAbb.Visible)
        Assert.StartsWith("Imposta l'abbinamento", s.ToolTip1.GetToolTip(s.btnAbb))
        s.btnAbb.PerformClick()
        Assert.True(s.rbIUVabb.Checked)
        Assert.True(s.iuvAbb.Visible)
        ' with no candidate the IUV stays free
        s.codautos.Tag = "0"
        ' With candidate "0", two clicks still leave the IUV free.
        s.btnAbb.PerformClick()
        s.btnAbb.PerformClick()
        Assert.True(s.rbIUVfree.Checked)
        s.Dispose()
    End Sub

    <Fact>
    Public Sub IscrGUIACC_PaymentWindowClosedWithChiudiOpensAnewNextTime()
        Dim f As New GarbeTo.iscrGUIACC()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.schede.SelectedTab = f.schede.TabPages.Cast(Of TabPage).First(Function(t) t.Contains(f.panPagopa))
        Assert.True(Cliccabile(f.btnGenIUV))
        ' aperte keeps each satispay window seen, tributi the item count of its cbTrib when it
        ' opened.
        Dim aperte As New List(Of GarbeTo.satispay), tributi As New List(Of Integer)
        Using w As New DialogWatcher(Function(d)
                                         ' A window already in aperte gets False, so only new
                                         ' windows are handled.
                                         If TypeOf d IsNot GarbeTo.satispay OrElse aperte.Contains(d) Then Return False
                                         Dim s = CType(d, GarbeTo.satispay)
                                         aperte.Add(s)
                                         tributi.Add(s.cbTrib.Items.Count)
                                         Assert.True(Cliccabile(s.Button1))
                                         ' Button1 must be clickable and is clicked as soon as the
                                         ' window is seen.
                                         s.Button1.PerformClick()
                                         Return True
                                     End Function)
            f.btnGenIUV.PerformClick()
            Attendi(Function() aperte.Count = 1 OrElse w.Seen.Count > 0)
            Assert.True(aperte.Count = 1, String.Join(" / ", w.Seen))
            ' Waits for the first window to disappear before the enrolment form is checked and the
            ' IUV asked for again.
            Attendi(Function() Not aperte(0).Visible)
            Assert.True(Cliccabile(f.btnGenIUV), "the enrolment form is left disabled")
            f.btnGenIUV.PerformClick()
            Attendi(Function() aperte.Count = 2 OrElse w.Seen.Count > 0)
            Assert.True(aperte.Count = 2, String.Join(" / ", w.Seen))
        End Using
        ' The first window must be disposed, the second a new instance, and each must have opened
        ' with exactly one tribute item.
        Assert.True(aperte(0).IsDisposed)
        Assert.NotSame(aperte(0), aperte(1))
        Assert.Equal({1, 1}, tributi)
        f.Dispose()
    End Sub

End Class
