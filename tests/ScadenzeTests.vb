''' <summary>
''' Expiring licences and their reminder letters (creascadenze, with the postal service's stand-in
''' stubs/services/LettereStub.vb, setting urllettere) and the search of the C.E.D.'s requests (visced),
''' against db1001, the letter service's database (lettere) and the stand-ins on 127.0.0.1:8765.
''' </summary>
Public Class ScadenzeTests

    ''' <summary>The program started (menu shown: settings, provinces, schools) and an operator of level 3 logged in.</summary>
    Public Sub New()
        ' The Italian culture makes the tests' own ToString of dates use the same form as the
        ' program's output, which the shipment test compares against.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        ' The menu's default instance is shared by every test. It is shown only when hidden, and
        ' Autos reads the school code from its codseri field.
        If Not GarbeTo.My.MyProject.Forms.frmmenu.Visible Then GarbeTo.My.MyProject.Forms.frmmenu.Show()
        Application.DoEvents()
        ' xUnit builds a new instance of the class for each test, so this login runs again before
        ' each one.
        LoginAsOperator(3)
    End Sub

    ''' <summary>
    ''' This is the school whose letter-service account Elenco recreates and whose flows the tests
    ''' look up in lettere.flussi.
    ''' </summary>
    Private Shared ReadOnly Property Autos As String
        Get
            Return GarbeTo.My.MyProject.Forms.frmmenu.codseri.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' The archive's licences of surname LETTERA expiring on the 10th of the months given, the given
    ''' years ahead, and the school's account of the letter service; then the list of that year's expiring
    ''' licences (the type it opens with), as the user chooses it.
    ''' </summary>
    Private Shared Function Elenco(anni As Integer, ParamArray patenti() As (nome As String, mese As Integer, civico As String)) As GarbeTo.creascadenze
        ' This clears every earlier LETTERA licence, so the list holds only the ones this call
        ' inserts.
        Sql("DELETE FROM dbpatenti WHERE cogn = 'LETTERA'")
        For Each p In patenti
            ' Each tuple becomes one licence. Its licence number is TS0000 plus the name, its
            ' expiry is the 10th of the month, anni years ahead, and the tuple's house number is
            ' stored with it. For example, ("PRIMA", 3, "1") with anni 4 gives TS0000PRIMA,
            ' expiring 10 March four years from now, at house number 1. The tax code ends with the
            ' name's first letter, so two names with the same initial get the same code. An empty
            ' civico leaves the house number blank.
            Sql("INSERT INTO dbpatenti (cogn, nom, datan, codfis, npatposs, scadpat, indi, cittar, capr, provr, topo, nciv) VALUES ('LETTERA', @p0, '1970-04-02', @p1, @p2, @p3, 'GARIBALDI', 'TRIESTE', '34100', 'TS', 'VIA', @p4)",
                p.nome, "TSTLET70D02L424" & p.nome.Substring(0, 1), "TS0000" & p.nome, New Date(Year(Now) + anni, p.mese, 10), p.civico)
        Next
        ' Deleting the school's old account first leaves one autoscu row for Autos after the
        ' insert below.
        Sql("DELETE FROM lettere.autoscu WHERE autos = @p0", Autos)
        Sql("INSERT INTO lettere.accesso (usersped, passw) VALUES ('postino','segreta')")
        ' MAX(idaccesso) ties the account to the access row just inserted. The letter text is
        ' stored as the UTF-8 bytes of a small RTF document.
        Sql("INSERT INTO lettere.autoscu (idaccesso, autos, lettera) SELECT MAX(idaccesso), @p0, @p1 FROM lettere.accesso", Autos, Text.Encoding.UTF8.GetBytes("{\rtf1 Rinnovala con noi.}"))
        Dim f As New GarbeTo.creascadenze()
        ' Dialogs raised while the form loads, or while the year changes, are closed by the
        ' watcher.
        Using New DialogWatcher
            f.Show()
            ' Choosing the year by its text makes the form load that year's expiries, as the
            ' user's choice would.
            f.cmbAnno.SelectedItem = CStr(Year(Now) + anni)
        End Using
        Return f
    End Function

    ''' <summary>Answers OK in the print dialog; other dialogs are closed by the watcher.</summary>
    Friend Shared Function Stampa(d As Form) As Boolean
        ' True tells the watcher this dialog is handled. False leaves it to be closed like any
        ' other dialog.
        If Not d.Text.StartsWith("Print") Then Return False
        ' Setting DialogResult on a modal form closes it, and OK makes the print proceed.
        d.DialogResult = DialogResult.OK
        Return True
    End Function

    Private Shared Function Riga(f As GarbeTo.creascadenze, nome As String) As DataGridViewRow
        ' Rows hidden by the month filter are skipped. First throws when no visible row has that
        ' name, which fails the test.
        Return f.eleIscritti.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Visible AndAlso r.Cells("eleNome").Value.ToString = nome)
    End Function

    ''' <summary>A control the user can reach: shown, enabled and on top at its middle, in each of its containers.</summary>
    Private Shared Sub Raggiungibile(c As Control)
        ' The check climbs from the control to the top form. At each level the control must be
        ' visible and enabled, and its parent's topmost visible child at the control's centre must
        ' be the control itself, so no sibling covers it. For example, a 100×30 control at (10,
        ' 20) is probed at (60, 35). The top form itself is not checked, because the loop stops
        ' once Parent is Nothing.
        While c.Parent IsNot Nothing
            Assert.True(c.Visible AndAlso c.Enabled, c.Name & " non visibile o disabilitato")
            Assert.Same(c, c.Parent.GetChildAtPoint(New Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2), GetChildAtPointSkip.Invisible))
            c = c.Parent
        End While
    End Sub

    ''' <summary>The user picks the rows of the names in the list, opens the letter service and presses Invia; returns what the dialogs said.</summary>
    Private Shared Function Invia(f As GarbeTo.creascadenze, ParamArray nomi() As String) As List(Of String)
        ' The letter-service panel is opened first, since the list and Invia are checked for
        ' reachability after it.
        f.btnPanSP.PerformClick()
        Raggiungibile(f.eleIscritti)
        ' Clearing the selection sends exactly the named rows, whatever was selected before.
        f.eleIscritti.ClearSelection()
        For Each n In nomi
            Riga(f, n).Selected = True
        Next
        Raggiungibile(f.BtnInvia)
        ' Seen is read before the watcher is disposed, so it holds the messages raised by this
        ' click.
        Using w As New DialogWatcher
            f.BtnInvia.PerformClick()
            Return w.Seen
        End Using
    End Function

    <Fact>
    Public Sub LettereInviateAlServizioPostale()
        ' Two licences expire in March four years ahead, one with the house number 2B.
        Dim f = Elenco(4, ("PRIMA", 3, "1"), ("SECONDA", 3, "2B"))
        Dim detto = Invia(f, "PRIMA", "SECONDA")
        ' The newest flow of this school is the one with the highest idflussi.
        Dim fl = Sql("SELECT idflussi, nflusso FROM lettere.flussi WHERE autos = @p0 ORDER BY idflussi DESC LIMIT 1", Autos).Rows(0)
        Assert.Contains("Flusso " & fl("nflusso").ToString & " inviato: lettere accettate 2 su 2.", Assert.Single(detto))
        ' Ordering by nom puts PRIMA in row 0 and SECONDA in row 1.
        Dim sp = Sql("SELECT nom, npatente, spediz.scadpat, nlotto FROM lettere.spediz JOIN dbpatenti ON iddbpatenti = dbpatenti_idDbPatenti WHERE flussi_idflussi = @p0 ORDER BY nom", fl("idflussi"))
        ' Name, licence number and expiry date are joined with "|". The date's text follows the
        ' culture set in the constructor.
        Assert.Equal("PRIMA|TS0000PRIMA|" & New Date(Year(Now) + 4, 3, 10).ToString, String.Join("|", sp.Rows(0).ItemArray.Take(3)))
        Assert.Equal(2, sp.Rows.Count)
        Dim r = Riga(f, "SECONDA")
        ' After sending, the grid row shows the flow number and the shipment's lot number from
        ' lettere.spediz.
        Assert.Equal(fl("nflusso").ToString & "|" & sp.Rows(1)("nlotto").ToString, r.Cells("spnflusso").Value & "|" & r.Cells("spnspedizione").Value)
        Assert.Equal("Lettera accettata, spedizione " & sp.Rows(1)("nlotto").ToString, r.Cells("elemessagi").Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub InvioFermatoDaiDatiMancanti()
        Dim f = Elenco(4, ("TERZA", 5, ""))
        ' All flows are counted, not only this school's, so any flow created by the refused send
        ' would show up.
        Dim prima = Sql("SELECT COUNT(*) FROM lettere.flussi").Rows(0)(0)
        Assert.Contains("Dati mancanti o non validi", Assert.Single(Invia(f, "TERZA")))
        ' The refusal is explained on the row itself, naming the missing house number.
        Assert.Equal("'Numero Civico' non indicato, se non presente indicare SNC.", Riga(f, "TERZA").Cells("elemessagi").Value)
        Assert.Equal(prima, Sql("SELECT COUNT(*) FROM lettere.flussi").Rows(0)(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub DettaglioDelFlussoDellUltimaLettera()
        Dim f = Elenco(4, ("PRIMA", 6, "1"), ("SECONDA", 6, "7"))
        Invia(f, "PRIMA", "SECONDA")
        ' The flow number is read from the grid as the send left it.
        Dim nflusso = Riga(f, "PRIMA").Cells("spnflusso").Value.ToString
        ' Double-clicking PRIMA's name cell selects it, which makes the detail button reachable.
        DoppioClic(f.eleIscritti, f.eleIscritti.Columns("eleNome").Index, Riga(f, "PRIMA").Index)
        Raggiungibile(f.btnDett)
        f.btnDett.PerformClick()
        Raggiungibile(f.dgFlusso)
        Assert.Equal(nflusso & "|ACCETTATO", f.labnflusso.Text & "|" & f.labstatoflusso.Text)
        ' Only the LETTERA PRIMA row is compared. Its address is rebuilt from the topo, indi,
        ' nciv, capr, cittar and provr values that Elenco inserted.
        Assert.Equal("LETTERA PRIMA|VIA GARIBALDI 1 - 34100 TRIESTE (TS)", String.Join("|", f.dgFlusso.Rows.Cast(Of DataGridViewRow)().
            Where(Function(r) r.Cells("fluNominativo").Value = "LETTERA PRIMA").Select(Function(r) r.Cells("fluNominativo").Value & "|" & r.Cells("fluIndirizzo").Value)))
        ' The flow holds both letters sent together.
        Assert.Equal(2, f.dgFlusso.RowCount)
        ' Button2 closes the detail group.
        f.Button2.PerformClick()
        Assert.False(f.gbDettaglio.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub CancellaIlLogoDelleLettere()
        ' With no licences, Elenco only recreates the school's account, which this test needs.
        Dim f = Elenco(0)
        ' A blank 40×20 PNG is stored as the account's logo, so there is something to delete.
        Using b As New Bitmap(40, 20), m As New IO.MemoryStream
            b.Save(m, Imaging.ImageFormat.Png)
            Sql("UPDATE lettere.autoscu SET logo = @p1 WHERE autos = @p0", Autos, m.ToArray)
        End Using
        f.btnPanSP.PerformClick()
        f.btnCreaLettera.PerformClick()
        Raggiungibile(f.delfoto)
        ' Only the question about deleting the logo is answered Yes. Any other dialog is closed by
        ' the watcher.
        Using w As New DialogWatcher(Function(d)
                                         If Not DialogWatcher.MessageOf(d).Contains("cancellare il logo") Then Return False
                                         d.DialogResult = DialogResult.Yes
                                         Return True
                                     End Function)
            f.delfoto.PerformClick()
        End Using
        Assert.Null(f.pict1.Image)
        ' Deleting clears both the picture box and the stored logo, which becomes NULL.
        Assert.True(IsDBNull(Sql("SELECT logo FROM lettere.autoscu WHERE autos = @p0", Autos).Rows(0)(0)))
        f.Close()
    End Sub

    <Fact>
    Public Sub AggiornaDaPortaleTieneIlMeseScelto()
        Dim f = Elenco(3, ("MARZO", 3, "1"), ("AGOSTO", 8, "1"))
        ' The month is chosen before the update, which must keep it.
        f.cmbMesi.SelectedItem = "MARZO"
        ' The predicate is True only for the portal connection window, so that window is not
        ' closed the way other dialogs are.
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            f.BtnAvvia.PerformClick()
        End Using
        ' After the refresh, only March's LETTERA row may stay visible: August's is still filtered
        ' out.
        Dim nomi = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso r.Cells("eleCognome").Value = "LETTERA").Select(Function(r) r.Cells("eleNome").Value)
        Assert.Equal({"MARZO"}, nomi)
        f.Close()
    End Sub

    <Fact>
    Public Sub AggiornaDaPortaleChiedeLAutoscuola()
        Dim f = Elenco(3, ("MARZO", 3, "1"))
        ' At index 0 the update refuses and its only message asks for the 'Codice Autoscuola'.
        f.codautos.SelectedIndex = 0
        Using w As New DialogWatcher
            f.BtnAvvia.PerformClick()
            Assert.Contains("Codice Autoscuola", Assert.Single(w.Seen))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub EtichetteStampateConIlTesto()
        Dim f = Elenco(4, ("ETICHETTA", 9, "3"))
        Dim pagine As New Printing.PreviewPrintController()
        ' The preview controller is set as printing begins, so pages are kept as images instead of
        ' going to the printer.
        AddHandler f.documentodastampare.BeginPrint, Sub() f.documentodastampare.PrintController = pagine
        Raggiungibile(f.Button4)
        Using w As New DialogWatcher(AddressOf Stampa)
            f.Button4.PerformClick()
        End Using
        ' The first label's three lines: 60 mm wide from 8 mm down, in hundredths of an inch.
        Dim pagina As New Bitmap(pagine.GetPreviewPageInfo()(0).Image)
        ' Pixels are hundredths of an inch. 60 mm is 60/25.4×100, about 236 columns, and 8 mm is
        ' about 31. The 118 rows span about 30 mm. One pixel below half brightness is enough.
        Assert.True(Enumerable.Range(0, 236).Any(Function(x) Enumerable.Range(31, 118).Any(Function(y) pagina.GetPixel(x, y).GetBrightness < 0.5)))
        f.Close()
    End Sub

    <Fact>
    Public Sub VisCedUfficioDellAutoscuolaScelta()
        ' A new instance, not the menu's default one, is used, so it can be disposed at the end.
        Dim v As New GarbeTo.visced()
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        ' Choosing TO0001 fills the protocol prefix with 011 and locks the field. Index 0 empties
        ' it again.
        Assert.Equal("011|False", v.prefprot.Text & "|" & v.prefprot.Enabled)
        v.codautos.SelectedIndex = 0
        Assert.Equal("", v.prefprot.Text)
        v.Dispose()
    End Sub

    ''' <summary>visced as the menu opens it, with the school's renewal request of that protocol searched.</summary>
    Private Shared Function RinnovoCercato(prot As String) As GarbeTo.visced
        ' The default instance is shared between tests, so callers hide it instead of disposing
        ' it.
        Dim v = GarbeTo.My.MyProject.Forms.visced
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        ' Index 3 and RIN1 pick the renewal search by protocol that ricprotrinn holds.
        v.TIPOISCR.SelectedIndex = 3
        v.RIN1.Checked = True
        v.ricprotrinn.Text = prot
        Using w As New DialogWatcher
            ' Messages raised by the search are closed by the watcher.
            v.btmTrasm.PerformClick()
        End Using
        Return v
    End Function

    <Fact>
    Public Sub VisCedStatoDellaRichiestaInParole()
        ' Inserisci sends the request and returns its protocol. The second-phase request below
        ' uses it to move the request on.
        Dim prot = PraticheTests.Inserisci("inserimentoRinnovoPatente", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>STATOVIS</dtt:cognome><dtt:nome>ELIO</dtt:nome><dtt:codiceFiscale>STTLEI60A01L219X</dtt:codiceFiscale>")
        PraticheTests.Inserisci("secondaFaseRinnovoPatente", "<dtt:protocollo>" & prot & "</dtt:protocollo>")
        Dim v = RinnovoCercato(prot)
        Dim stato = v.eleRicerca("elestato", 0)
        ' The cell's Value holds the stored state. Its FormattedValue is the sentence the grid
        ' shows.
        Assert.Equal("ATTIVO|STATO ATTIVO (SECONDA FASE MEDICA INVIATA)", stato.Value & "|" & stato.FormattedValue)
        v.Hide()
    End Sub

    <Fact>
    Public Sub VisCedStampaIlNumeroDellePagine()
        ' Only the first request is sent: one result, so the printout must count one page.
        Dim prot = PraticheTests.Inserisci("inserimentoRinnovoPatente", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>PAGINEVIS</dtt:cognome><dtt:nome>ELIO</dtt:nome><dtt:codiceFiscale>PGNLEI60A01L219X</dtt:codiceFiscale>")
        Dim v = RinnovoCercato(prot)
        ' The footer's "Pagina x di y", as the page draws it.
        Dim piede = ""
        ' The page counters are private fields of visced, so they are read by reflection.
        Dim campo = Function(nome As String) GetType(GarbeTo.visced).GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(v)
        ' This handler is added after the form's own PrintPage handler, so it runs after each page
        ' is drawn. piede keeps the counters of the last page.
        Dim leggi As Printing.PrintPageEventHandler = Sub() piede = campo("numeropagina") & " di " & campo("numeropagine")
        AddHandler v.documentodastampare.PrintPage, leggi
        Using w As New DialogWatcher(AddressOf Stampa)
            v.btnStampa.PerformClick()
        End Using
        ' The handler is removed because v is the shared default instance. Otherwise a later print
        ' in another test would run it too.
        RemoveHandler v.documentodastampare.PrintPage, leggi
        Assert.Equal("1 di 1", piede)
        v.Hide()
    End Sub
End Class
