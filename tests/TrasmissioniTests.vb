Imports System.Reflection

''' <summary>
''' Ministry transmissions and portal: the PrenotaPatenteWS calls of modulo, Trasmiss
''' sending a practice, the portal session (connessioneportalenew), exam booking (NAVIGATOREnew),
''' the online services (menuonline) and the new forms, against db1001 and the ministry stand-in
''' (stubs/services/MinisteroStub.vb, setting urlministero).
''' </summary>
Public Class TrasmissioniTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so this runs before every test. It
    ''' logs in as operator 3, lets an environment variable redirect the ministry address, and loads
    ''' the schools onto the menu's default instance.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        ' A stand-in host on another port can be chosen for a local run.
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        ' Only a non-empty value replaces the setting. The setting is global, so the override
        ' holds for every later test in the run. Portale and the direct posts append paths
        ' straight after it, so the value must end with its own separator.
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        ' The default instance of frmmenu is the form that the booking tests later read. Their
        ' failure message reports its dAutoscuole row count.
        GarbeTo.modulo.caricaautoscuole(menu)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test, so the next test's default practice forms start from new
        ' instances. My.Forms builds a fresh one when the stored instance has been disposed.
        ChiudiPratiche()
    End Sub

    ''' <summary>
    ''' The practice forms shown by a test (default instances) are disposed (closing would validate a fiscal code left
    ''' wrong and ask about it), so that others can open them as dialogs; the messages of the closing are handled at once (left for later, they end the next dialog as soon as it opens).
    ''' </summary>
    Friend Shared Sub ChiudiPratiche()
        ' ToList takes a copy first, because disposing a form removes it from
        ' Application.OpenForms. Enumerating that collection directly while it changes would
        ' throw.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is GarbeTo.iscrdup OrElse TypeOf x Is GarbeTo.iscrRinnovo OrElse TypeOf x Is GarbeTo.iscrCerMed OrElse TypeOf x Is GarbeTo.iscrEsame).ToList()
            f.Dispose()
        Next
        Dim fine = Now.AddMilliseconds(300)
        ' Attendi is given a condition that only the clock can satisfy, so the full 300 ms go by
        ' while the closing messages are processed.
        Attendi(Function() Now > fine)
    End Sub

    ''' <summary>The school's portal user and password as the archive holds them now.</summary>
    Private Shared Function Utente() As String
        ' Reads the current value on every call and never caches it, so the password test's change
        ' and restore are seen. Rows(0) fails if there is no school with id 1.
        Return Sql("SELECT usport FROM autoscuole WHERE idautoscuole = 1").Rows(0)(0).ToString
    End Function

    Private Shared Function Password() As String
        Return Sql("SELECT pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)(0).ToString
    End Function

    ''' <summary>The exam practice form (default instance, as Trasmiss reads it) filled for a new request.</summary>
    Friend Shared Function Esame(cognome As String, codf As String) As GarbeTo.iscrEsame
        ' The default instance is the one Trasmiss reads. It is shown only if hidden, so a form
        ' left open by an earlier call is reused and refilled.
        Dim f = GarbeTo.My.MyProject.Forms.iscrEsame
        If Not f.Visible Then f.Show()
        ' The two items are added only to an empty list, so repeated calls do not duplicate them.
        ' Index 1 then selects TO0001, and "****" stays at index 0.
        If f.codautos.Items.Count = 0 Then f.codautos.Items.AddRange({"****", "TO0001"})
        f.codautos.SelectedIndex = 1
        f.cog.Text = cognome
        f.Nom.Text = "LUCA"
        f.datn.MyDate.Text = "12/05/1990"
        f.Codf.Text = codf
        f.patrich.SelectedItem = "B "
        f.TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
        f.cbEsaA.SelectedIndex = 0
        f.cambio.SelectedIndex = 1
        f.protmedico.Text = "CM123"
        ' An empty protocol makes the send a new request. The tests then read the protocol that
        ' the send writes back into this box.
        f.PROTOCO.Text = ""
        f.codicecandidato.Text = "0"
        Return f
    End Function

    ''' <summary>
    ''' Opens Trasmiss owned by the practice form, ticks the named operation and presses invio.
    ''' Controls.Find searches nested containers. Indexing (0) throws when no control has that name,
    ''' and CType fails if the control is not a CheckBox. The caller disposes the returned form.
    ''' </summary>
    Friend Shared Function Invia(f As Form, operazione As String) As GarbeTo.Trasmiss
        Dim t As New GarbeTo.Trasmiss()
        t.Show(f)
        CType(t.Controls.Find(operazione, True)(0), CheckBox).Checked = True
        t.invio.PerformClick()
        Return t
    End Function

    <Fact>
    Public Sub InviaNuovaRichiestaEsame()
        Dim f = Esame("VERDI", "VRDLCU90E12L219K")
        Using w As New DialogWatcher()
            ' Message boxes raised during the send are collected by the watcher, so the test never
            ' blocks on a dialog.
            Invia(f, "operaz1").Dispose()
        End Using
        Assert.StartsWith("98", f.PROTOCO.Text)
        ' The highest idlogope is the latest entry in the operator log, so this row must come from
        ' the send just made.
        Dim log = Sql("SELECT azione, operazione FROM logope ORDER BY idlogope DESC LIMIT 1")
        Assert.Contains("ESAME N° " & f.PROTOCO.Text, log.Rows(0)("azione").ToString)
        Assert.Equal("WE", log.Rows(0)("operazione"))
    End Sub

    <Fact>
    Public Sub RichiestaConCodiceFiscaleErratoNonParte()
        Dim f = Esame("NERI", "SBAGLIATO")
        ' TIPOISCR index 1 is set in addition to the bad fiscal code. The send is expected to stop
        ' on the code check alone.
        f.TIPOISCR.SelectedIndex = 1
        ' Trasmiss opened by the form's button, as the user does: its refusal ends it inside its ShowDialog.
        Dim aperto = False
        ' The watcher's predicate reacts only to Trasmiss. The aperto flag makes only the first
        ' sighting tick operaz1 and send. BeginInvoke posts the click to the message queue, so it
        ' runs inside the dialog's own modal loop after ShowDialog has started, not before the
        ' dialog exists.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.Trasmiss Then Return False
                                         If Not aperto Then
                                             aperto = True
                                             CType(d.Controls.Find("operaz1", True)(0), CheckBox).Checked = True
                                             d.BeginInvoke(New MethodInvoker(AddressOf CType(d, GarbeTo.Trasmiss).invio.PerformClick))
                                         End If
                                         Return True
                                     End Function)
            f.btmTrasm.PerformClick()
            ' The refusal must mention the fiscal code. The assert is inside the Using so it reads
            ' w.Seen while the watcher is still alive.
            Assert.Contains(w.Seen, Function(s) s.Contains("Codice Fiscale"))
        End Using
        Assert.True(aperto)
        ' The protocol staying empty, with the form enabled and focusable, shows the refused send
        ' changed nothing and released the form that opened it.
        Assert.Equal("", f.PROTOCO.Text)
        Assert.True(f.Enabled AndAlso f.CanFocus, "the practice form is left disabled")
    End Sub

    ''' <summary>
    ''' Builds a portal session with the school's archived credentials and the given PIN. The action
    ''' and value tell the session what to ask, and the result is read afterwards from DATO.
    ''' </summary>
    Private Shared Function Portale(azione As String, valore As String, pin As String) As GarbeTo.connessioneportalenew
        Dim c As New GarbeTo.connessioneportalenew
        c.userp.Text = Utente()
        c.passp.Text = Password()
        c.pinp.Text = pin
        c.linkdestinazione.Text = GarbeTo.My.Settings.urlministero & "RichiestaPatenti"
        c.azione.Text = azione
        c.VALORE.Text = valore
        Return c
    End Function

    <Fact>
    Public Sub PortaleVerificaRinnovabilita()
        ' With PIN "1234" the session goes through. With "12" it is refused, so the two tests
        ' differ only in the PIN.
        Dim c = Portale("RINNOVABILITA", "TO9999999Z", "1234")
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            ' ShowDialog blocks until the session form closes itself. DATO is therefore read only
            ' once the exchange is over.
            c.ShowDialog()
        End Using
        Assert.Contains("rinnovabile", c.DATO)
    End Sub

    <Fact>
    Public Sub PortalePinErratoNonEntra()
        Dim c = Portale("RINNOVABILITA", "TO9999999Z", "12")
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            c.ShowDialog()
            Assert.Contains(w.Seen, Function(s) s.Contains("PIN"))
        End Using
        ' A refused PIN leaves DATO empty, so nothing is returned to the caller.
        Assert.Equal("", c.DATO)
    End Sub

    <Fact>
    Public Sub PrenotaCandidatoInSedutaQuiz()
        ' an exam request whose candidate code (statino) the portal knows
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>BIANCHI</dtt:cognome><dtt:nome>ANNA</dtt:nome><dtt:codiceFiscale>BNCNNA95A41L219Y</dtt:codiceFiscale>"), Utente(), Password())
        ' The request is made straight through modulo.inviows, not through a form. Only its
        ' candidate code (codiceStatino) is kept for the booking, and an empty value means the
        ' request failed.
        Dim statino = GarbeTo.modulo.wsValore(risp, "pren:codiceStatino")
        Assert.NotEqual("", statino)
        Dim n As New GarbeTo.NAVIGATOREnew
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            n.Show()
            n.BtnConnect.PerformClick()
            Attendi(Function() n.EleSedute.RowCount > 0)
            ' The same condition as the wait is asserted because Attendi returns even when it
            ' gives up. The message lists the watcher's texts, school selection, connect button
            ' state, connection label and menu school count, so a missing session list can be
            ' diagnosed.
            Assert.True(n.EleSedute.RowCount > 0, String.Join(";", w.Seen) & "|" & n.codautos.SelectedIndex & "|" & n.BtnConnect.Available & "|" & n.BtnConnect.Enabled & "|" & n.LAutConn.Text & "|" & GarbeTo.My.MyProject.Forms.frmmenu.dAutoscuole.RowCount)
            ' Opens the first listed session's detail by double-click. The wait that follows needs
            ' the Dettaglio panel before candidates are added.
            DoppioClic(n.EleSedute, 1, 0)
            Attendi(Function() n.Dettaglio.Visible)
            n.btmadd.PerformClick()
            n.CodCand.Text = statino
            n.inicog.Text = "BIA"
            n.btmconf.PerformClick()
            ' Kept as a function so the same grid check serves both the wait and the assert. The
            ' booking counts as done when a candidate row's protocollo equals the candidate code.
            Dim prenotato = Function() n.EleCandidati.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells("protocollo").Value) = statino)
            Attendi(prenotato)
            Assert.True(prenotato())
            ' the same candidate again is refused by the portal
            n.btmadd.PerformClick()
            n.CodCand.Text = statino
            n.inicog.Text = "BIA"
            n.btmconf.PerformClick()
            Attendi(Function() w.Seen.Any(Function(s) s.Contains("già prenotato")))
            Assert.Contains(w.Seen, Function(s) s.Contains("già prenotato"))
        End Using
        n.Dispose()
    End Sub

    <Fact>
    Public Sub StampaFacsimileRichiestaEsame()
        Dim f = Esame("GIALLI", "GLLLCU90E12L219Q")
        Using w As New DialogWatcher()
            Invia(f, "operaz1").Dispose()
            ' Taken after the send and one second back. PdfDa then reads only PDFs written from
            ' that moment on, which includes the facsimile printed next.
            Dim inizio = Now.AddSeconds(-1)
            Invia(f, "stam2").Dispose()
            Assert.Contains("Protocollo " & f.PROTOCO.Text, PdfDa(inizio))
        End Using
    End Sub

    ''' <summary>The renewal form (default instance, as Trasmiss reads it) filled for a first phase.</summary>
    Friend Shared Function Rinnovo(cognome As String, codf As String, npat As String) As GarbeTo.iscrRinnovo
        ' Same pattern as Esame: default instance, shown if hidden, TO0001 selected. An empty
        ' propat makes the send a new first phase, and its protocol is written back there.
        Dim r = GarbeTo.My.MyProject.Forms.iscrRinnovo
        If Not r.Visible Then r.Show()
        If r.codautos.Items.Count = 0 Then r.codautos.Items.AddRange({"****", "TO0001"})
        r.codautos.SelectedIndex = 1
        r.cog.Text = cognome
        r.Nom.Text = "ELENA"
        r.datn.MyDate.Text = "03/04/1960"
        r.Codf.Text = codf
        r.npatposs.Text = npat
        r.TIPPAG.SelectedItem = "RECUPERO CREDITO"
        r.propat.Text = ""
        r.codicecandidato.Text = "0"
        Return r
    End Function

    <Fact>
    Public Sub RinnovoPrimaESecondaFase()
        Dim r = Rinnovo("ROSA", "RSOLNE60D43L219W", "TO1234567A")
        ' pagoPA replaces Rinnovo's default payment type. The test checks that a first phase paid
        ' this way still ends up completed.
        r.TIPPAG.SelectedItem = "PAGOPA"
        Using w As New DialogWatcher()
            Invia(r, "Oprinn1").Dispose()
            ' The returned protocol must be two letters, then "U1", then six digits, for example
            ' "TOU1000123".
            Assert.Matches("^[A-Z]{2}U1[0-9]{6}$", r.propat.Text)
            ' paid with pagoPA too, the first phase is done: Trasmiss offers its cancellation, not a second one
            Using t As New GarbeTo.Trasmiss()
                t.Show(r)
                ' The three values are joined into one string, so a single assert reports all of
                ' them. After a completed first phase, Oprinn1 must be disabled and the
                ' cancellation Oprinn9 enabled.
                Assert.Equal("PRIMA FASE RINNOVO COMPLETATA|False|True", r.statorichiesta.Text & "|" & t.Oprinn1.Enabled & "|" & t.Oprinn9.Enabled)
            End Using
            ' the second phase is the doctor's: with his credentials given, the CED activates the renewal
            GarbeTo.modulo.userMedico = "medico01"
            GarbeTo.modulo.passMedico = "pwmedico"
            r.datvis.MyDate.Text = Now.ToShortDateString
            Invia(r, "Oprinn5").Dispose()
        End Using
        ' The renewal's state is asked of the ministry service directly by its protocol. "ATTIVO"
        ' shows the second phase took effect there, not only on the form.
        Dim stato = GarbeTo.modulo.wsValore(GarbeTo.modulo.inviows("/services/dettaglioRinnovoPatente", GarbeTo.modulo.wsRichiesta("dettaglioRinnovoPatenteRequest", "<dtt:protocollo>" & r.propat.Text & "</dtt:protocollo>"), Utente(), Password()), "pren:stato")
        Assert.Equal("ATTIVO", stato)
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    ''' <summary>The medical-certificate form (default instance) filled for a first phase.</summary>
    Friend Shared Function Certificato(cognome As String, codf As String) As GarbeTo.iscrCerMed
        Dim c = GarbeTo.My.MyProject.Forms.iscrCerMed
        If Not c.Visible Then c.Show()
        If c.codautos.Items.Count = 0 Then c.codautos.Items.AddRange({"****", "TO0001"})
        c.codautos.SelectedIndex = 1
        c.cog.Text = cognome
        c.Nom.Text = "PAOLO"
        c.datn.MyDate.Text = "01/02/1985"
        c.Codf.Text = codf
        ' Both request ids are emptied so the send starts a new first phase. The test then expects
        ' idRichiesta to be filled by it.
        c.idRichiesta.Text = ""
        c.propat.Text = ""
        c.codicecandidato.Text = "0"
        Return c
    End Function

    <Fact>
    Public Sub CertificatoMedicoPrimaFaseESenzaPagamento()
        Dim c = Certificato("NERO", "NREPLA85B01L219T")
        Using w As New DialogWatcher()
            ' Payment index 0 must be refused with a message about the payment method. The same
            ' form is then sent again with "NESSUNO".
            c.cmPagam.SelectedIndex = 0
            Invia(c, "opmed1")
            Assert.Contains(w.Seen, Function(x) x.Contains("Modalità di Pagamento"))
            c.cmPagam.SelectedItem = "NESSUNO"
            Invia(c, "opmed1").Dispose()
        End Using
        Assert.NotEqual("", c.idRichiesta.Text)
        Assert.Equal("PRIMA FASE", c.statorichiesta.Text)
    End Sub

    <Fact>
    Public Sub PortaleRecuperaDatiRichiesta()
        ' A duplicate booking is made directly on the service. Its protocol is what the Portale
        ' form will look up.
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoPrenotazioneDuplicato", GarbeTo.modulo.wsRichiesta("inserimentoPrenotazioneDuplicatoRequest",
            "<dtt:cognome>AZZURRI</dtt:cognome><dtt:nome>GINO</dtt:nome><dtt:codiceFiscale>ZZRGNI70A01L219U</dtt:codiceFiscale><dtt:comuneResidenza>TORINO</dtt:comuneResidenza>"), Utente(), Password())
        Dim prot = GarbeTo.modulo.wsValore(risp, "pren:protocollo")
        ' Empty surname, fiscal code and name on the exam form mean the values asserted at the end
        ' can only come from the portal lookup.
        Dim f = Esame("", "")
        f.Nom.Text = ""
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.Portale OrElse TypeOf x Is GarbeTo.connessioneportalenew)
            Dim p = GarbeTo.My.MyProject.Forms.Portale
            ' The lookup is queued on the owner's message queue. It runs once p.ShowDialog has
            ' started its modal loop; a direct call before ShowDialog would act on a form not yet
            ' shown.
            f.BeginInvoke(Sub()
                              p.txtProtocollo.Text = prot
                              p.btnCerca.PerformClick()
                          End Sub)
            p.ShowDialog(f)
        End Using
        Assert.Equal("AZZURRI", f.cog.Text)
        Assert.Equal("ZZRGNI70A01L219U", f.Codf.Text)
        Assert.Equal("TORINO", f.Locr.Text)
    End Sub

    <Fact>
    Public Sub RicercaCreditiRichiesteCancellate()
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:cognome>CELESTI</dtt:cognome><dtt:nome>ADA</dtt:nome><dtt:codiceFiscale>CLSDAA80A41L219S</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>"), Utente(), Password())
        ' The marcaOperativa of a request paid with type PA is kept. After the cancellation it is
        ' expected among the school's credits.
        Dim prot = GarbeTo.modulo.wsValore(risp, "pren:marcaOperativa")
        GarbeTo.modulo.inviows("/services/cancellazioneRichiestaEsame", GarbeTo.modulo.wsRichiesta("cancellazioneRichiestaEsameRequest", "<dtt:marcaOperativa>" & prot & "</dtt:marcaOperativa>"), Utente(), Password())
        Dim m = GarbeTo.My.MyProject.Forms.menuonline
        Dim righe As New List(Of String)
        Using w As New DialogWatcher(Function(x)
                                         ' Each dettcrediti dialog's crprotocollo column is copied
                                         ' out before the predicate returns False for it. The rows
                                         ' are kept even after that dialog is gone.
                                         If TypeOf x Is GarbeTo.dettcrediti Then righe.AddRange(DirectCast(x, GarbeTo.dettcrediti).eleCrediti.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("crprotocollo").Value)))
                                         Return False
                                     End Function)
            m.Show()
            m.btnRicCrediti.PerformClick()
            ' School index 1 is chosen after opening the credit search, and Button4 starts the
            ' search that produces the dettcrediti list.
            m.CodautosStaRin.SelectedIndex = 1
            m.Button4.PerformClick()
        End Using
        Assert.Contains(prot, righe)
        m.Close()
    End Sub

    <Fact>
    Public Sub CambioPasswordPortaleSalvataPerLAutoscuola()
        Dim m As New GarbeTo.menuonline
        ' Read before any change, so prima holds the password to put back in the Finally.
        Dim prima = Password()
        ' The change panel is driven the same way for both attempts: open it, pick the school,
        ' type the password twice, send.
        Dim cambia = Sub(nuova As String)
                         m.Button3.PerformClick()
                         m.codautos2.SelectedIndex = 1
                         m.newpassw.Text = nuova
                         m.confNewPassw.Text = nuova
                         m.invio.PerformClick()
                     End Sub
        Try
            Using w As New DialogWatcher()
                m.Show()
                cambia("corta")
                ' "corta" is refused for its length. The second, eight-character password is
                ' accepted, and the archive must then hold it.
                Assert.Contains(w.Seen, Function(x) x.Contains("8 caratteri"))
                cambia("Nuov!202")
            End Using
            Assert.Equal("Nuov!202", Password())
        Finally
            ' the school's password as it was, on the portal and in the archive, for the other tests
            Using wc As New Net.WebClient()
                ' The portal password is put back by posting straight to the cambioPassword
                ' service, with the new password as the old one. The UPDATE below does the same in
                ' the archive, so later tests log in with the original credentials.
                wc.UploadString(GarbeTo.My.Settings.urlministero & "eai/sicurezza-ws-pass/services/cambioPassword", "<Envelope><idUtente>" & Utente() & "</idUtente><vecchiaPassword>Nuov!202</vecchiaPassword>" &
                                "<nuovaPassword>" & prima & "</nuovaPassword><confermaNuovaPassword>" & prima & "</confermaNuovaPassword></Envelope>")
            End Using
            Sql("UPDATE autoscuole SET pasportdec = @p0 WHERE idautoscuole = 1", prima)
            m.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PrenotazioneAutomaticaDaElenco()
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>VIOLA</dtt:cognome><dtt:nome>RITA</dtt:nome><dtt:codiceFiscale>VLIRTI92A41L219P</dtt:codiceFiscale>"), Utente(), Password())
        Dim statino = GarbeTo.modulo.wsValore(risp, "pren:codiceStatino")
        ' Both tables are emptied entirely. MAX(iddateesame) below can then only pick the date
        ' inserted next, and EleDateAut shows exactly one row.
        Sql("DELETE FROM precandidati")
        Sql("DELETE FROM dateesame")
        Sql("INSERT INTO dateesame (autosc, tipo, data, aula, fo) VALUES ('TO0001', 'QUIZ', CURDATE() + INTERVAL 3 DAY, '1', 'M')")
        ' The candidate is placed on the new date in turn 2, not yet booked. The automatic booking
        ' must flip prenotato and report "PRENOTATO NEL TURNO 2".
        Sql("INSERT INTO precandidati (dateesame_iddateesame, cognome, codice, lingua, audio, turno, prenotato) SELECT MAX(iddateesame), 'VIOLA', @p0, 'ITALIANO', 'NO', 2, 0 FROM dateesame", statino)
        ' tempattesa is saved, then set to 0 for the automatic run, and restored in the Finally
        ' for the other tests.
        Dim attesa = GarbeTo.modulo.tempattesa
        GarbeTo.modulo.tempattesa = 0
        GarbeTo.modulo.posizione2 = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        Dim n As New GarbeTo.NAVIGATOREnew
        Try
            Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
                n.Show()
                n.BtnConnect.PerformClick()
                Attendi(Function() n.EleSedute.RowCount > 0)
                n.btnAutomatico.PerformClick()
                Assert.Equal(1, n.EleDateAut.RowCount)
                DoppioClic(n.EleSedute, 1, 0)
                ' The wait and the assert read the esito column of the result grid's first row. It
                ' must name the turn taken from precandidati.
                Attendi(Function() n.newDg.RowCount > 0 AndAlso CStr(n.newDg("newDgEsito", 0).Value).StartsWith("PRENOTATO"))
                Assert.True(n.newDg.RowCount > 0, String.Join(";", w.Seen))
                Assert.Equal("PRENOTATO NEL TURNO 2", n.newDg("newDgEsito", 0).Value)
            End Using
            ' The archive row is checked too, so the booking is recorded locally as well as on the
            ' portal.
            Assert.True(CBool(Sql("SELECT prenotato FROM precandidati WHERE codice = @p0", statino).Rows(0)(0)))
        Finally
            GarbeTo.modulo.tempattesa = attesa
            n.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RecuperaProtocolliVecchiDalPortale()
        ' an exam request sent earlier, whose driving test was held in March 2019 (outcome registered)
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>ANTICHI</dtt:cognome><dtt:nome>UGO</dtt:nome><dtt:codiceFiscale>NTCGUO70A01L219X</dtt:codiceFiscale><dtt:categoriaRichiesta>B</dtt:categoriaRichiesta>"), Utente(), Password())
        Dim prot = GarbeTo.modulo.wsValore(risp, "pren:marcaOperativa")
        Using wc As New Net.WebClient()
            ' Registers an outcome for the request on the ministry service, so the portal's
            ' history holds an exam to recover for it.
            wc.UploadString(GarbeTo.My.Settings.urlministero & "_stub/esito", "marcaOperativa=" & prot & "&esito=IDONEO&dataEsame=15/03/2019")
        End Using
        Sql("DELETE FROM aprotocolli.recuperivecchi WHERE protocollo = @p0", prot)   ' a protocol left by an earlier run of the stand-in
        ' Kept as a function so it can be polled. It joins the recovered protocol to its exam
        ' through idsed, giving licence category, outcome, date and type in one row.
        Dim recuperato = Function() Sql("SELECT r.patente, r.esito, e.dataes, e.tipo FROM aprotocolli.recuperivecchi r JOIN aprotocolli.esamivecchi e ON e.idsed = r.esamivecchi_idsed WHERE r.protocollo = @p0", prot)
        Dim n As New GarbeTo.NAVIGATOREnew
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            n.Show()
            n.BtnConnect.PerformClick()
            Attendi(Function() n.EleSedute.RowCount > 0)
            ' the button is hidden on the form (a maintenance tool): its handler is called as its click would
            GetType(GarbeTo.NAVIGATOREnew).GetMethod("Button1_Click_4", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(n, {n.Button1, EventArgs.Empty})
            Attendi(Function() recuperato().Rows.Count > 0)
            ' Attendi gives up without failing, so repeating it lengthens the wait for a slow
            ' scan. The final Count assert still decides.
            Attendi(Function() recuperato().Rows.Count > 0)
            ' the scan of the later weeks is stopped with the wait panel's stop button
            n.attesa.Visible = True
            n.attesa.BringToFront()
            n.Button2.PerformClick()
            Dim fine = Now.AddSeconds(1)
            Attendi(Function() Now > fine)
        End Using
        n.Dispose()
        Dim r = recuperato()
        ' Exactly one row means the scan did not store the same protocol twice. The fields must
        ' match the posted category B and IDONEO outcome, stored as "B" and "I".
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal("B", r.Rows(0)("patente"))
        Assert.Equal("I", r.Rows(0)("esito"))
        Assert.Equal(New Date(2019, 3, 15), CDate(r.Rows(0)("dataes")))
        Assert.Equal("G", r.Rows(0)("tipo"))
    End Sub

    <Fact>
    Public Sub CambioCodiceCandidatoDalPortale()
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>CAMBIATI</dtt:cognome><dtt:nome>EVA</dtt:nome><dtt:codiceFiscale>CMBVEA90A41L219C</dtt:codiceFiscale>"), Utente(), Password())
        Dim prot = GarbeTo.modulo.wsValore(risp, "pren:marcaOperativa")
        ' the menu's own instance, that the portal session reads
        Dim m = GarbeTo.My.MyProject.Forms.menuonline
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            m.Show()
            m.btnCambio.PerformClick()
            m.codautosCamb.SelectedIndex = 1
            m.txtmarca.Text = prot
            ' a fiscal code not of that request is refused by the portal
            m.txtcodf.Text = "ALTRCF90A41L219C"
            ' A fiscal code not belonging to the request must be refused with "non corrisponde".
            ' The correct one then goes through on the same fields.
            m.btnConfCambio.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("non corrisponde"))
            m.txtcodf.Text = "CMBVEA90A41L219C"
            m.btnConfCambio.PerformClick()
        End Using
        m.Close()
        Dim nuovo = GarbeTo.modulo.wsValore(GarbeTo.modulo.inviows("/services/dettaglioRichiestaEsame", GarbeTo.modulo.wsRichiesta("dettaglioRichiestaEsameRequest", "<dtt:marcaOperativa>" & prot & "</dtt:marcaOperativa>"), Utente(), Password()), "pren:codiceStatino")
        ' The candidate code asked of the service after the change must differ from the one
        ' returned when the request was made.
        Assert.NotEqual(GarbeTo.modulo.wsValore(risp, "pren:codiceStatino"), nuovo)
    End Sub

    ''' <summary>Text of the PDFs (name pattern) saved in the temporary folder since inizio.</summary>
    Friend Shared Function PdfDa(inizio As Date, Optional modello As String = "GarbeTo_*.pdf") As String
        ' Reads only the first page's content stream of each matching file, decoded as
        ' Windows-1252. A text is found only where it appears as a literal string in that stream.
        ' Files older than inizio are skipped by their LastWriteTime.
        Return String.Concat(New IO.DirectoryInfo(IO.Path.GetTempPath()).GetFiles(modello).Where(Function(x) x.LastWriteTime >= inizio).
            Select(Function(x) Text.Encoding.GetEncoding(1252).GetString(New iTextSharp.text.pdf.PdfReader(x.FullName).GetPageContent(1))))
    End Function

    <Fact>
    Public Sub RinnovoStampaRicevutaEAllegato()
        Dim r = Rinnovo("RICEVUTO", "RCVLNE60D43L219W", "TO1231231R")
        ' The print path and the doctor's credentials are set before the first send. They are
        ' cleared at the end so other tests do not inherit them.
        GarbeTo.modulo.posizione2 = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
        GarbeTo.modulo.userMedico = "medico01"
        GarbeTo.modulo.passMedico = "pwmedico"
        Using w As New DialogWatcher()
            Invia(r, "Oprinn1").Dispose()
            Dim inizio = Now.AddSeconds(-1)
            ' Both prints are compared against the same inizio. The receipt is looked for in
            ' GarbeTo_*.pdf files and the attachment in gec*.pdf files.
            Invia(r, "stamrinn1").Dispose()
            Assert.Contains("Protocollo " & r.propat.Text, PdfDa(inizio))
            Invia(r, "stamrinn2").Dispose()
            Assert.Contains("ALLEGATO 1 - RINNOVO", PdfDa(inizio, "gec*.pdf"))
        End Using
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    ''' <summary>The sex of the candidate that sistArchivi's recovery (ListTipi scelta) saves for the request prot, in one row; the request's grid row reads as saved, its box ticked.</summary>
    Private Shared Function SessoRecuperato(scelta As Integer, tabella As String, campo As String, prot As String) As String
        ' Runs the archive recovery of kind scelta and requires exactly one grid row for prot.
        ' That row's outcome text and ticked box are checked together.
        Using f = Archivi2Tests.Recupera(scelta)
            Dim riga = f.eleRicerca.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("eleprotocollo").Value) = prot)
            Assert.Equal("Richiesta salvata in archivio Ge.C.A.|1", riga.Cells("elesitorecupero").Value & "|" & riga.Cells("elerec").Value)
        End Using
        ' Table and field names are concatenated into the query, so only the constants passed by
        ' these tests are used. Single fails unless the protocol joins to exactly one candidate.
        Return Sql("SELECT i.sess FROM " & tabella & " r JOIN iscritti i ON i.cod_ana = r.iscritti_cod_ana WHERE r." & campo & " = @p0", prot).Rows.Cast(Of DataRow)().Single()(0).ToString
    End Function

    <Fact>
    Public Sub RinnovoInviatoRecuperatoInArchivio()
        Dim r = Rinnovo("RECUPUOMO", "RCPGLI60D03L219W", "TO4445556U")
        r.SESSO.SelectedItem = "UOMO"
        Using w As New DialogWatcher()
            Invia(r, "Oprinn1").Dispose()
        End Using
        ' Recovery kind 4 reads renewals by marcaoperativa. "UOMO" on the form must come back as
        ' "M".
        Assert.Equal("M", SessoRecuperato(4, "rinnovi", "marcaoperativa", r.propat.Text))
    End Sub

    <Fact>
    Public Sub DuplicatoInviatoRecuperatoInArchivio()
        Dim d = GarbeTo.My.MyProject.Forms.iscrdup
        If Not d.Visible Then d.Show()
        d.codautos.SelectedItem = "TO0001"
        d.cog.Text = "RECUPDONNA" : d.Nom.Text = "ADELE" : d.datn.MyDate.Text = "03/04/1970" : d.Codf.Text = "RCPDLA70D43L219W"
        d.SESSO.SelectedItem = "DONNA"
        d.tipoiscr.SelectedItem = "DUPL. SMARRIMENTO"
        d.TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
        d.protmedico.Text = "CM1"
        d.propat.Text = ""
        Using w As New DialogWatcher()
            Invia(d, "operaz1").Dispose()
        End Using
        ' Recovery kind 5 reads duplicates by protocollo. "DONNA" must come back as "F", and the
        ' registration type stored in interno must read "S|".
        Assert.Equal("F", SessoRecuperato(5, "duplicati", "protocollo", d.propat.Text))
        Assert.Equal("S|", Sql("SELECT tipoiscrn FROM interno JOIN duplicati USING (iscritti_cod_ana) WHERE protocollo = @p0", d.propat.Text).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub PatenteCqcInviataRecuperataInArchivio()
        Dim q = GarbeTo.My.MyProject.Forms.iscrPATCQC
        Using w As New DialogWatcher()
            ' The first show is wrapped in a watcher, so any dialog the form raises while opening
            ' is handled and the test does not block.
            If Not q.Visible Then q.Show()
        End Using
        q.codautos.SelectedItem = "TO0001"
        q.cog.Text = "RECUPCQC" : q.Nom.Text = "DARIO" : q.datn.MyDate.Text = "03/02/1980" : q.Codf.Text = "RCPDRA80B03L219W"
        q.SESSO.SelectedItem = "UOMO"
        q.npatposs.Text = "TO4445558C"
        q.AbiC.Checked = True
        q.TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
        q.propat.Text = ""
        Using w As New DialogWatcher()
            Invia(q, "operaz1").Dispose()
        End Using
        q.Dispose()
        ' The form is disposed before the check, so the recovery reads only what the send saved.
        ' Recovery kind 6 reads CQC licences by protocollo.
        Assert.Equal("M", SessoRecuperato(6, "patenticqc", "protocollo", q.propat.Text))
    End Sub
End Class
