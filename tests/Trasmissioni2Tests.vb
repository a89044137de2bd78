''' <summary>
''' Trasmiss on a request already sent: modify, view, cancel, photo and signature,
''' C.I.A. data, against db1001 and the ministry stand-in (setting urlministero).
''' </summary>
Public Class Trasmissioni2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so this set-up runs before every
    ''' test: the globals of a level-3 login, then the driving schools loaded onto the menu's
    ''' default instance.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        ' The variable replaces urlministero only when it is set and non-empty; otherwise the
        ' setting keeps its own value.
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after every Fact. The practice forms are shared default instances, so one left open
        ' would carry its fields into the next test.
        TrasmissioniTests.ChiudiPratiche()
    End Sub

    ''' <summary>The exam practice form (default instance, as Trasmiss reads it) with a request sent to the stand-in.</summary>
    Private Shared Function EsameInviato(cognome As String, codf As String) As GarbeTo.iscrEsame
        Dim f = TrasmissioniTests.Esame(cognome, codf)
        ' The object Invia returns is disposed at once. If the request got no protocol beginning
        ' with "98", the test stops here, so the later steps never run on an unsent request.
        TrasmissioniTests.Invia(f, "operaz1").Dispose()
        Assert.StartsWith("98", f.PROTOCO.Text)
        Return f
    End Function

    Private Shared Function UltimoLog() As String
        ' The newest logope row is taken as the one written by the step just run. This holds only
        ' because the tests run one at a time. Rows(0) throws if logope is empty.
        Return Sql("SELECT azione FROM logope ORDER BY idlogope DESC LIMIT 1").Rows(0)(0).ToString
    End Function

    <Fact>
    Public Sub ModificaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("MODIFICATO", "MDFLCU90E12L219K")
            f.Nom.Text = "MARCO"
            TrasmissioniTests.Invia(f, "operaz2").Dispose()
            ' StartsWith is used because the log text goes on after the protocol number.
            Assert.StartsWith("MODIFICATA RICHIESTA PER ESAME PROTOCOLLO N° " & f.PROTOCO.Text, UltimoLog())
            Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
            ' The detail is asked for by protocol (marcaOperativa), using the portal credentials
            ' of driving school 1. Reading the name back shows the change reached the service and
            ' not only the form.
            Dim det = GarbeTo.modulo.inviows("/services/dettaglioRichiestaEsame", GarbeTo.modulo.wsRichiesta("dettaglioRichiestaEsameRequest", "<dtt:marcaOperativa>" & f.PROTOCO.Text & "</dtt:marcaOperativa>"), u(0).ToString, u(1).ToString)
            Assert.Equal("MARCO", GarbeTo.modulo.wsValore(det, "pren:nome"))
        End Using
    End Sub

    <Fact>
    Public Sub VisualizzaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("VISTO", "VSTLCU90E12L219K")
            f.prefprot.Text = "TO"
            TrasmissioniTests.Invia(f, "operaz4").Dispose()
            ' The view fills the dettaglio default instance, so the test reads the same object
            ' through My.Forms.
            Dim d = GarbeTo.My.MyProject.Forms.dettaglio
            Assert.Equal(f.PROTOCO.Text, d.protoco.Text)
            Assert.Equal("VISTO", d.cog.Text)
            ' the date, state, category and gearbox of the request as the C.E.D. gives them
            Assert.Equal(Today.ToString("dd/MM/yyyy"), d.emissione.Text)
            Assert.Equal("INSERITA", d.statorichiesta.Text)
            Assert.True(d.CBrB.Checked)
            Assert.Equal("MECCANICO", d.cambio.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancellaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("CANCELLATO", "CNCLCU90E12L219K")
            ' The protocol is saved before the send because the cancel empties PROTOCO (checked
            ' below).
            Dim prot = f.PROTOCO.Text
            ' A candidate and a statini row keyed on the protocol are created so the test can
            ' check that the cancel deletes that row too.
            Sql("INSERT INTO iscritti (cogn, nom) VALUES ('CANCELLATO','LUCA')")
            ' MAX(cod_ana) right after the insert is the new candidate only because no other test
            ' writes in between.
            Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
            Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains) VALUES (@p0, @p1, CURDATE())", prot, id)
            f.codicecandidato.Text = id.ToString
            TrasmissioniTests.Invia(f, "operaz3").Dispose()
            Assert.StartsWith("CANCELLATA RICHIESTA PER ESAME PROTOCOLLO N° " & prot, UltimoLog())
            Assert.Equal("", f.PROTOCO.Text)
            Assert.Equal(0, Sql("SELECT 1 FROM statini WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CambioFotoEFirma()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("FOTOGRAFATO", "FTGLCU90E12L219K")
            ' Blank bitmaps of these sizes take the place of the captured photo and signature.
            f.foto.Image = New Bitmap(260, 315)
            f.firma.Image = New Bitmap(360, 72)
            TrasmissioniTests.Invia(f, "operaz5").Dispose()
            Assert.StartsWith("MODIFICA FOTO E FIRMA RICHIESTA PER ESAME PROTOCOLLO N° " & f.PROTOCO.Text, UltimoLog())
            ' without a signature nothing is sent
            f.firma.Image = Nothing
            TrasmissioniTests.Invia(f, "operaz5").Dispose()
            ' Seen first waits for any dialog still shown, so the warning about the missing
            ' signature is recorded before the check.
            Assert.Contains(w.Seen, Function(x) x.Contains("Firma non acquisita"))
        End Using
    End Sub

    <Fact>
    Public Sub DatiCiaDellaRichiestaEsame()
        ' Forms of type connessioneportalenew are left open and unrecorded. Every other dialog is
        ' closed and kept in Seen.
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            Dim f = EsameInviato("CIA", "CIALCU90E12L219K")
            f.TIPOISCR.SelectedItem = "INTERNO"
            ' SelectedIndex 1 needs at least two items, so "TO" is added when the list is shorter.
            If f.provCia.Items.Count < 2 Then f.provCia.Items.Add("TO")
            f.provCia.SelectedIndex = 1
            f.siglaCia.Text = "12345"
            f.scad.MyDate.Text = "31/12/2030"
            Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
            ' the C.E.D. keeps the province and the code, whichever way they were sent
            Dim tenuti = Sub(codice As String)
                             Dim det = GarbeTo.modulo.inviows("/services/dettaglioRichiestaEsame", GarbeTo.modulo.wsRichiesta("dettaglioRichiestaEsameRequest", "<dtt:marcaOperativa>" & f.PROTOCO.Text & "</dtt:marcaOperativa>"), u(0).ToString, u(1).ToString)
                             Assert.Equal(f.provCia.SelectedItem.ToString, GarbeTo.modulo.wsValore(det, "pren:provinciaCIA"))
                             Assert.Equal(codice, GarbeTo.modulo.wsValore(det, "pren:codiceCIA"))
                         End Sub
            TrasmissioniTests.Invia(f, "operaz8").Dispose()
            Assert.StartsWith("INVIATI DATI C.I.A. RICHIESTA N° " & f.PROTOCO.Text, UltimoLog())
            tenuti("12345")
            ' a privatista's C.I.A. data go with the modification of the request
            f.TIPOISCR.SelectedItem = "PRIVATISTA"
            f.siglaCia.Text = "67890"
            TrasmissioniTests.Invia(f, "operaz8").Dispose()
            tenuti("67890")
        End Using
    End Sub

    <Fact>
    Public Sub StampaFoglioRosa()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("ROSATO", "RSTLCU90E12L219K")
            f.prefprot.Text = "TO"
            ' Taken before the send, so PdfDa only sees documents made by this click.
            Dim inizio = Now
            TrasmissioniTests.Invia(f, "stam3").Dispose()
            ' one click, one document: the pink sheet, not its reprint
            Dim stampati = TrasmissioniTests.PdfDa(inizio)
            Assert.Contains("STAMPAFOGLIOROSA", stampati)
            Assert.DoesNotContain("RISTAMPAFOGLIOROSA", stampati)
            Assert.StartsWith("STAMPATO FOGLIO ROSA PROTOCOLLO N° " & f.PROTOCO.Text, UltimoLog())
        End Using
    End Sub

    <Fact>
    Public Sub RicevutaSostitutivaDuplicato()
        ' The duplicate booking is created straight on the service. Its protocol, read from the
        ' reply, becomes the form's propat.
        Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoPrenotazioneDuplicato", GarbeTo.modulo.wsRichiesta("inserimentoPrenotazioneDuplicatoRequest",
            "<dtt:cognome>SOSTITUTA</dtt:cognome><dtt:nome>LUCA</dtt:nome><dtt:codiceFiscale>SSTLCU90E12L219K</dtt:codiceFiscale><dtt:numeroPatente>TO1112223S</dtt:numeroPatente>"), u(0).ToString, u(1).ToString)
        Dim f = GarbeTo.My.MyProject.Forms.iscrdup
        ' The default instance may already be shown from an earlier test, so Show is called only
        ' when it is hidden.
        If Not f.Visible Then f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.propat.Text = GarbeTo.modulo.wsValore(risp, "pren:protocollo")
        f.cog.Text = "SOSTITUTA"
        f.datn.MyDate.Text = "12/05/1990"
        f.npatposs.Text = "TO1112223S"
        ' Starting one second early keeps a document stamped in the same second as the click
        ' within range.
        Dim inizio = Now.AddSeconds(-1)
        Using w As New DialogWatcher()
            f.tipoiscr.SelectedItem = "DUPL. DETERIORAMENTO"
            TrasmissioniTests.Invia(f, "operaz7").Dispose()
        End Using
        Assert.Contains("Protocollo " & f.propat.Text, TrasmissioniTests.PdfDa(inizio))
    End Sub

    <Fact>
    Public Sub RinnovoDatiMediciConLoginMedico()
        Dim r = TrasmissioniTests.Rinnovo("MEDICATO", "MDCLNE60D43L219W", "TO7654321M")
        GarbeTo.modulo.userMedico = ""
        ' the doctor types his credentials in the dialog the renewal opens
        Dim medico = Function(x As Form)
                         Dim l = TryCast(x, GarbeTo.LoginMedico)
                         If l Is Nothing Then Return False
                         l.txtUtente.Text = "medico02"
                         l.txtPassword.Text = "pwmedico"
                         l.btnConferma.PerformClick()
                         Return True
                     End Function
        Using w As New DialogWatcher(medico)
            TrasmissioniTests.Invia(r, "Oprinn1").Dispose()
            ' A renewal protocol is two letters, "U1", then six digits, e.g. "TOU1234567".
            Assert.Matches("^[A-Z]{2}U1[0-9]{6}$", r.propat.Text)
            r.datvis.MyDate.Text = Now.ToShortDateString
            TrasmissioniTests.Invia(r, "Oprinn6").Dispose()
        End Using
        ' The credentials typed in the dialog end up in the global, proving the login went through
        ' it.
        Assert.Equal("medico02", GarbeTo.modulo.userMedico)
        Assert.StartsWith("MODIFICATI DATI MEDICI RINNOVO - PROTOCOLLO N° " & r.propat.Text, UltimoLog())
        ' These globals are shared by all tests, so they are cleared for the next one.
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    <Fact>
    Public Sub ElencoPrenotazioneAutomatica()
        Dim c = GarbeTo.My.MyProject.Forms.creaelenchi
        c.Show()
        c.cAutosc.SelectedItem = "TO0001"
        ' A date 20 days ahead keeps the new exam date in the future.
        c.dData.Value = Today.AddDays(20)
        c.tAula.Text = "2"
        c.tFo.Text = "M"
        c.btnAddData.PerformClick()
        ' Last finds the newest row with that date, which is the one just added, and throws if
        ' there is none. Putting the current cell on it makes CurrentRow that row.
        c.EleDateAut.CurrentCell = c.EleDateAut.Rows.Cast(Of DataGridViewRow).Last(Function(r) CDate(r.Cells("data").Value) = Today.AddDays(20)).Cells("aula")
        Dim iddata = c.EleDateAut.CurrentRow.Cells("iddateesame").Value
        Using w As New DialogWatcher()
            ' With no candidate picked, the add is refused with a dialog.
            c.btnAddCand.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Selezionare l'elenco e il candidato"))
        End Using
        ' what the register's picker hands back for the chosen candidate
        c.codric.Text = "PZZZ1X"
        c.tIniCogn.Text = "ELENCATO PIA"
        c.tTurno.Text = "2"
        c.btnAddCand.PerformClick()
        ' iddata is the new date's id, so its only precandidati row is the one just added.
        Dim p = Sql("SELECT cognome, codice, turno FROM precandidati WHERE dateesame_iddateesame = @p0", iddata).Rows(0)
        Assert.Equal("ELENCATO PIA", p("cognome"))
        Assert.Equal(2, CInt(p("turno")))
        c.Close()
    End Sub

    ''' <summary>The medical-certificate form (default instance) with a first phase sent, no payment.</summary>
    Private Shared Function CertificatoInviato(cognome As String, codf As String) As GarbeTo.iscrCerMed
        Dim c = TrasmissioniTests.Certificato(cognome, codf)
        ' "NESSUNO" sends the first phase without a payment.
        c.cmPagam.SelectedItem = "NESSUNO"
        TrasmissioniTests.Invia(c, "opmed1").Dispose()
        Assert.Equal("PRIMA FASE", c.statorichiesta.Text)
        Return c
    End Function

    <Fact>
    Public Sub CertificatoMedicoSecondaFaseFotoECancellazione()
        Using w As New DialogWatcher()
            Dim c = CertificatoInviato("SECONDO", "SCNPLA85B01L219T")
            ' the second phase is the doctor's: with no visit date nothing is sent
            GarbeTo.modulo.userMedico = "medico03"
            GarbeTo.modulo.passMedico = "pwmedico"
            ' The masked box with no digits reads as a missing visit date.
            c.datvis.MyDate.Text = "  /  /    "
            TrasmissioniTests.Invia(c, "opmed5").Dispose()
            Assert.Contains(w.Seen, Function(x) x.Contains("data della visita"))
            c.datvis.MyDate.Text = Now.ToShortDateString
            TrasmissioniTests.Invia(c, "opmed5").Dispose()
            Assert.StartsWith("INVIATA SECONDA FASE CERTIFICATO MEDICO PER L'ISCRITTO SECONDO", UltimoLog())
            Assert.StartsWith("CMA", c.propat.Text)
            Assert.Equal("INSERITA", c.statorichiesta.Text)
            ' One second back, for the same reason as in the duplicate receipt test.
            Dim inizio = Now.AddSeconds(-1)
            TrasmissioniTests.Invia(c, "stamcermed2").Dispose()
            Assert.Contains("Protocollo " & c.propat.Text, TrasmissioniTests.PdfDa(inizio))
            c.foto.Image = New Bitmap(260, 315)
            c.firma.Image = New Bitmap(360, 72)
            TrasmissioniTests.Invia(c, "opmed9").Dispose()
            Assert.StartsWith("MODIFICATI FOTO E FIRMA CERTIFICATO MEDICO PER L'ISCRITTO SECONDO", UltimoLog())
            ' The cancel clears idRichiesta, checked below.
            TrasmissioniTests.Invia(c, "opmed10").Dispose()
            Assert.StartsWith("CANCELLATO CERTIFICATO MEDICO PER L'ISCRITTO SECONDO", UltimoLog())
            Assert.Equal("", c.idRichiesta.Text)
        End Using
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    <Fact>
    Public Sub CertificatoMedicoStampe()
        Using w As New DialogWatcher()
            Dim c = CertificatoInviato("STAMPATO", "STMPLA85B01L219T")
            ' Every PdfDa call below uses this same start, so each check sees all documents
            ' printed since the first click.
            Dim inizio = Now.AddSeconds(-1)
            TrasmissioniTests.Invia(c, "stamcermed1").Dispose()
            Assert.Contains("STAMPARICEVUTAPRIMAFASECERTIFICATOMEDICO", TrasmissioniTests.PdfDa(inizio))
            Assert.Contains("idRichiesta: " & c.idRichiesta.Text, TrasmissioniTests.PdfDa(inizio))
            ' the receipt needs the certificate's protocol
            TrasmissioniTests.Invia(c, "stamcermed2").Dispose()
            Assert.Contains(w.Seen, Function(x) x.Contains("Protocollo Certificato"))
            TrasmissioniTests.Invia(c, "stamcermed3").Dispose()
            ' By now the range holds the documents of all three clicks.
            Assert.Contains("STAMPATT2112", TrasmissioniTests.PdfDa(inizio))
        End Using
    End Sub

    <Fact>
    Public Sub RinnovoECertificatoMostranoLeLoroOperazioni()
        Dim r = TrasmissioniTests.Rinnovo("GRUPPI", "GRPLNE60D43L219W", "TO7777777G")
        ' A new Trasmiss instance, not the default one. Show(r) picks which groups are shown from
        ' the type of practice passed in.
        Dim t As New GarbeTo.Trasmiss()
        t.Show(r)
        Assert.True(t.GroupRinnovo.Visible AndAlso t.StampRinnovi.Visible)
        Assert.False(t.GroupInterno.Visible OrElse t.stampe.Visible OrElse t.GroupCertMed.Visible)
        Using w As New DialogWatcher()
            ' nothing ticked: nothing is sent
            t.invio.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Non è stata selezionata nessuna"))
            ' The renewal send must be offered before it is ticked.
            Assert.True(t.Oprinn1.Visible AndAlso t.Oprinn1.Enabled)
            t.Oprinn1.Checked = True
            t.invio.PerformClick()
        End Using
        ' Only this instance is disposed; the renewal form keeps its protocol for the check below.
        t.Dispose()
        Assert.Matches("^[A-Z]{2}U1[0-9]{6}$", r.propat.Text)
        Dim c = TrasmissioniTests.Certificato("GRUPPI", "GRPPLA85B01L219T")
        t = New GarbeTo.Trasmiss()
        ' The same check with a certificate: only its own groups are shown.
        t.Show(c)
        Assert.True(t.GroupCertMed.Visible AndAlso t.GroupStampCerMed.Visible AndAlso t.opmed1.Enabled)
        Assert.False(t.GroupInterno.Visible OrElse t.GroupRinnovo.Visible)
        t.Dispose()
    End Sub

    <Fact>
    Public Sub VisCedCercaPerStatoECodiceFiscale()
        ' A request with payment type PA is put straight on the service so the search by state
        ' finds a "DA PAGARE" row.
        PraticheTests.Inserisci("inserimentoRichiestaEsame", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>DAPAGARE</dtt:cognome><dtt:nome>ANNA</dtt:nome>" &
            "<dtt:codiceFiscale>DPGNNA90A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>")
        ' the menu's own instance, that the search fills
        Dim v = GarbeTo.My.MyProject.Forms.visced
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        v.TIPOISCR.SelectedIndex = 1
        v.prefprot.Text = "TO"
        v.ESAM1.Checked = False
        v.ESAM2.Checked = False
        v.ESAM3.Checked = True
        v.riccodfisc.Text = "DPGNNA90A41L219X"
        v.ESAM4.Checked = True
        ' Index 0 leaves the state unchosen, so the first search is refused with one dialog asking
        ' for it.
        v.ricstatorich.SelectedIndex = 0
        v.dalesami.MyDate.Text = Today.AddDays(-3).ToString("dd/MM/yyyy")
        v.alesami.MyDate.Text = Today.ToString("dd/MM/yyyy")
        ' Rebuilt on each call from the grid as "surname|state", so it shows the rows after the
        ' latest search.
        Dim righe = Function() v.eleRicerca.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("elecognome").Value & "|" & r.Cells("elestato").Value).ToList()
        Using w As New DialogWatcher()
            v.btmTrasm.PerformClick()
            Assert.Contains("Stato della Richiesta", w.Seen.Single())
            v.ricstatorich.SelectedItem = "DA PAGARE"
            v.btmTrasm.PerformClick()
            ' Seen keeps every message since the watcher started, so a count still at 1 means this
            ' search opened no dialog.
            Assert.True(w.Seen.Count = 1, String.Join(" // ", w.Seen))
            Assert.NotEmpty(righe())
            Assert.All(righe(), Sub(r) Assert.Equal("DAPAGARE|DA PAGARE", r))
            ' by fiscal code alone: that candidate's requests only
            v.ESAM4.Checked = False
            v.btmTrasm.PerformClick()
            Assert.True(w.Seen.Count = 1, String.Join(" // ", w.Seen))
            Assert.NotEmpty(righe())
            Assert.All(righe(), Sub(r) Assert.StartsWith("DAPAGARE|", r))
        End Using
        v.Close()
    End Sub

    <Fact>
    Public Sub PrenotazioneRifiutataLasciaApertoIlPannello()
        ' A new instance, disposed at the end, so the default one is not touched.
        Dim n As New GarbeTo.NAVIGATOREnew
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            n.Show()
            n.BtnConnect.PerformClick()
            ' The sessions come from an async handler, so the test pumps messages until the grid
            ' has rows.
            Attendi(Function() n.EleSedute.RowCount > 0)
            DoppioClic(n.EleSedute, 1, 0)
            Attendi(Function() n.Dettaglio.Visible)
            n.btmadd.PerformClick()
            n.CodCand.Text = "ZZZ9"
            n.inicog.Text = "ZZ"
            ' A code of this form is refused with a dialog naming the candidate code.
            n.btmconf.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("CODICE CANDIDATO"))
            ' a code the portal does not know is refused: the booking panel stays open
            n.CodCand.Text = "ZZZZ9X"
            n.btmconf.PerformClick()
            ' The portal's refusal arrives asynchronously, so the test pumps until its dialog is
            ' recorded.
            Attendi(Function() w.Seen.Any(Function(s) s.Contains("non risulta presente")))
            ' One more second lets the form finish handling the refusal after the dialog closes,
            ' before the panel is checked.
            Dim fine = Now.AddSeconds(1)
            Attendi(Function() Now > fine)
            Assert.Contains(w.Seen, Function(s) s.Contains("non risulta presente"))
            Assert.True(n.GroupCandidato.Visible AndAlso n.btmconf.Enabled)
        End Using
        n.Dispose()
    End Sub

    <Fact>
    Public Sub ServiziOnLineSaldoPuntiPatente()
        Dim m As New GarbeTo.menuonline()
        m.Show()
        ' Button8 shows the licence-points search; the search button must be usable at once.
        m.Button8.PerformClick()
        Assert.True(m.btnCercaPatente.Visible AndAlso m.btnCercaPatente.Enabled)
        m.codautos.SelectedItem = "TO0001"
        m.txtnpatente.Text = "TO2223334P"
        Using w As New DialogWatcher()
            m.btnCercaPatente.PerformClick()
            ' Single asserts that exactly one dialog, the one asking for the fiscal code, came
            ' from the first search.
            Assert.Contains("Codice Fiscale", w.Seen.Single())
            m.TXTCODFISC.Text = "PNTLCU80A01L219X"
            m.btnCercaPatente.PerformClick()
            ' The balance comes back asynchronously, so the test waits for a second dialog;
            ' Seen(1) is that one.
            Attendi(Function() w.Seen.Count > 1)
            Assert.Contains("Saldo Punti Patente: 20", w.Seen(1))
        End Using
        Assert.True(m.GroupRIcercaPatente.Visible)
        m.Dispose()
    End Sub

    <Fact>
    Public Sub ServiziOnLineTrovaPatentePerCodiceFiscale()
        PraticheTests.Inserisci("inserimentoPrenotazioneDuplicato", "<dtt:cognome>TROVATA</dtt:cognome><dtt:nome>SARA</dtt:nome><dtt:codiceFiscale>TRVSRA80A41L219B</dtt:codiceFiscale><dtt:numeroPatente>TO5556667T</dtt:numeroPatente>")
        Dim m As New GarbeTo.menuonline()
        m.Show()
        m.Button6.PerformClick()
        m.codautos.SelectedItem = "TO0001"
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            m.btnCercaPatente.PerformClick()
            Assert.Contains("codice fiscale", w.Seen.Single())
            m.TXTCODFISC.Text = "TRVSRA80A41L219B"
            m.btnCercaPatente.PerformClick()
            Attendi(Function() w.Seen.Count > 1)
            ' Split keeps the text after the last "|", dropping the dialog's title.
            Assert.Equal("La patente del codice fiscale TRVSRA80A41L219B risulta presente nell'archivio del C.E.D.", w.Seen(1).Split("|"c).Last())
        End Using
        m.Dispose()
    End Sub

    <Fact>
    Public Sub VisCedCercaDuplicatoPerProtocollo()
        ' Inserisci returns the new duplicate's protocol, which the search below uses.
        Dim prot = PraticheTests.Inserisci("inserimentoPrenotazioneDuplicato", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>PROTODUP</dtt:cognome><dtt:nome>ANNA</dtt:nome>" &
            "<dtt:codiceFiscale>PRTNNA90A41L219X</dtt:codiceFiscale><dtt:motivoRichiesta>SMARRIMENTO</dtt:motivoRichiesta>")
        Dim v = GarbeTo.My.MyProject.Forms.visced
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        v.TIPOISCR.SelectedIndex = 2
        v.prefprot.Text = "TO"
        v.ricprotpat.Text = prot
        Using w As New DialogWatcher()
            v.btmTrasm.PerformClick()
            ' A search by protocol that finds its request shows no dialog.
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' Single asserts that exactly one row, the inserted duplicate, came back.
        Assert.Equal(prot, v.eleRicerca.Rows.Cast(Of DataGridViewRow)().Single().Cells("eleprotocollo").Value)
        v.Close()
    End Sub
End Class
