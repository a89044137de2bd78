Imports System.Reflection

''' <summary>
''' Licence practices: requests of the ministry portal (visced, dettaglio), the practice
''' forms iscrEsame, iscrRinnovo, iscrdup, iscrPATCQC, and the enrolment counts (conteggi), driven
''' through their own handlers against db1001 and the local stand-ins.
''' </summary>
Public Class PraticheTests
    Implements IDisposable

    Private Const XmlEsame As String = "<pren:richiesta xmlns:pren=""http://www.dtt.it/xsd/PrenotaPatenteWS""><pren:marcaOperativa>75TO123456</pren:marcaOperativa>" &
        "<pren:cognome>ROSSI</pren:cognome><pren:nome>MARIA</pren:nome><pren:sesso>F</pren:sesso><pren:dataNascita>1999-04-03</pren:dataNascita>" &
        "<pren:codiceFiscale>RSSMRA99D43L219O</pren:codiceFiscale><pren:categoria>B</pren:categoria><pren:statoRichiesta>DA_PAGARE</pren:statoRichiesta>" &
        "<pren:codiceOperatore>TO0001</pren:codiceOperatore><pren:ufficioOperativo>TO</pren:ufficioOperativo></pren:richiesta>"

    ''' <summary>
    ''' Runs before every test, since xUnit creates a new instance for each one. It logs in at
    ''' operator level 3, then fills the default frmmenu: first the schools, then its private
    ''' caricadati through reflection. Forms that read the menu then find it loaded.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        ' caricadati is non-public, so it is found with Instance Or NonPublic and invoked with no
        ' arguments. A renamed method makes GetMethod return Nothing and the constructor fail.
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
        ' Set after caricadati, so the label holds this text whatever that call wrote into it.
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    ''' <summary>Each test ends with its forms closed, so the next one gets fresh default instances.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because disposing a form removes it from
        ' Application.OpenForms, and the live collection cannot be enumerated while it changes.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The menu stays open, so its default instance is kept and only refilled by the next
            ' constructor. Every other form, default instances included, is disposed.
            If Not TypeOf f Is GarbeTo.frmmenu Then f.Dispose()
        Next
    End Sub

    ''' <summary>Runs a form's handler as its control's event does (the control may sit on a hidden tab).</summary>
    Friend Shared Sub Clic(f As Form, handler As String, Optional sender As Object = Nothing, Optional args As EventArgs = Nothing)
        ' Finds the private handler by name and calls it with (sender, args), using
        ' EventArgs.Empty when args is omitted. A wrong name leaves GetMethod returning Nothing,
        ' so Invoke fails. Exceptions from the handler arrive wrapped in
        ' TargetInvocationException.
        f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {sender, If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Sends a request to the ministry stand-in with the school's portal credentials, as Trasmiss does; returns its protocol.</summary>
    Friend Shared Function Inserisci(servizio As String, corpo As String) As String
        ' Reads the portal user and password of school TO0001. Rows(0) requires that school to
        ' exist in autoscuole.
        Dim s = Sql("SELECT usport, pasportdec FROM autoscuole WHERE codaut = 'TO0001'").Rows(0)
        ' The request element is the service name plus Request. Of the answer, only
        ' pren:protocollo is read; the search test asserts that this value is not empty.
        Dim risposta = GarbeTo.modulo.inviows("/services/" & servizio, GarbeTo.modulo.wsRichiesta(servizio & "Request", corpo), s("usport").ToString, s("pasportdec").ToString)
        Return GarbeTo.modulo.wsValore(risposta, "pren:protocollo")
    End Function

    ''' <summary>A request as visced hands it to dettaglio.</summary>
    Private Shared Function Dettaglio(azione As String, xml As String) As GarbeTo.dettaglio
        ' Builds an unshown dettaglio with action, raw XML and emission date filled in. The caller
        ' shows it, and the assertions show that showing is what parses the XML into the fields.
        Dim d As New GarbeTo.dettaglio()
        d.vAzione.Text = azione
        d.RichTextBox1.Text = xml
        d.emissione.Text = "10/12/2026"
        Return d
    End Function

    ''' <summary>
    ''' After Show, protoco holds marcaOperativa, cog the surname and autosc codiceOperatore from
    ''' XmlEsame, and GroupInt is visible for an ESAME action.
    ''' </summary>
    <Fact>
    Public Sub DettaglioMostraRichiestaEsame()
        Dim d = Dettaglio("ESAME", XmlEsame)
        d.Show()
        Assert.True(d.GroupInt.Visible)
        Assert.Equal("75TO123456", d.protoco.Text)
        Assert.Equal("ROSSI", d.cog.Text)
        Assert.Equal("TO0001", d.autosc.Text)
        d.Dispose()
    End Sub

    ''' <summary>
    ''' Only opening is checked. Each form is created with New and must get through its load with no
    ''' candidate chosen.
    ''' </summary>
    <Fact>
    Public Sub FormePraticaSiAprono()
        For Each f As Form In {New GarbeTo.iscrEsame(), New GarbeTo.iscrRinnovo(), New GarbeTo.iscrdup(), New GarbeTo.iscrPATCQC(), New GarbeTo.visced(), New GarbeTo.conteggi()}
            f.Show()
            ' f.Name is the failure message, so a failing assertion tells which form did not show.
            Assert.True(f.Visible, f.Name)
            f.Dispose()
        Next
    End Sub


    ''' <summary>A candidate with enrolment and contacts, as the practice forms store it; returns cod_ana.</summary>
    Private Shared Function Candidato(cognome As String, tipo As String, Optional patrich As String = Nothing, Optional iscritto As String = "2026-11-20") As Integer
        ' The person is inserted first. MAX(cod_ana) is then taken as its id, which holds only
        ' while nothing else inserts into iscritti between the two statements.
        Sql("INSERT INTO iscritti (cogn, nom, datan, sess, cittan, provn, codfis) VALUES (@p0,'LUCA','1970-05-12','M','TORINO','TO','XXXLCU70E12L219X')", cognome)
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        ' A missing patrich becomes DBNull, so the column is NULL and not an empty string. datiscr
        ' takes the enrolment date, which places the candidate inside or outside the conteggi
        ' periods.
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, patrich, datiscr, priv1, priv2) VALUES (@p0,'TO0001',@p1,@p2,@p3,'SI','NO')", id, tipo, If(patrich, CObj(DBNull.Value)), iscritto)
        ' The contacts row supplies the email that the renewal load test expects in INDIEMAIL.
        Sql("INSERT INTO recapititel (iscritti_cod_ana, tel1, email) VALUES (@p0,'3331234567','luca@prova.it')", id)
        Return id
    End Function

    <Fact>
    Public Sub AcquisizioneRifiutaProtocolloGiaPresente()
        ' The candidate already owns statino 75TO999001. Acquiring a request with that same
        ' protocol must raise exactly one message and must not open iscrEsame.
        Dim id = Candidato("DOPPIONE", "IN", "B")
        Sql("INSERT INTO statini (statino, iscritti_cod_ana) VALUES ('75TO999001', @p0)", id)
        Dim d = GarbeTo.My.MyProject.Forms.dettaglio
        d.vAzione.Text = "ESAME"
        d.RichTextBox1.Text = XmlEsame.Replace("75TO123456", "75TO999001")
        d.emissione.Text = "10/12/2026"
        d.Show()
        ' PerformClick does nothing on a button that cannot be selected, so the button is made
        ' visible before the click.
        d.BtnAcquisisci.Visible = True
        Using w As New DialogWatcher
            d.BtnAcquisisci.PerformClick()
            Assert.Single(w.Seen)
            Assert.Contains("già presente in archivio", w.Seen(0))
        End Using
        ' Read through the default instance, which is the one the button would show. Reading it
        ' creates a hidden instance if none existed.
        Assert.False(GarbeTo.My.MyProject.Forms.iscrEsame.Visible)
        d.Dispose()
    End Sub

    ''' <summary>The detail's Acquisisci button clicked: the iscrEsame it opens, closed again.</summary>
    Private Shared Function Acquisisci(d As GarbeTo.dettaglio) As GarbeTo.iscrEsame
        ' The button is made visible for the same reason: PerformClick ignores a hidden button.
        d.BtnAcquisisci.Visible = True
        Dim visto As GarbeTo.iscrEsame = Nothing
        ' The callback sees each window that appears. When it is iscrEsame, it keeps the form,
        ' posts Close with BeginInvoke and returns True to mark the form handled. Any other window
        ' returns False.
        Using w As New DialogWatcher(Function(f)
                                         If TypeOf f Is GarbeTo.iscrEsame Then visto = f : f.BeginInvoke(New Action(AddressOf f.Close)) : Return True
                                         Return False
                                     End Function)
            d.BtnAcquisisci.PerformClick()
        End Using
        ' Nothing here means the click never opened iscrEsame, as when the protocol is refused in
        ' AcquisizioneRifiutaProtocolloGiaPresente.
        Assert.NotNull(visto)
        Return visto
    End Function

    <Fact>
    Public Sub AcquisizioneApreIscrEsameCompilato()
        Dim d = GarbeTo.My.MyProject.Forms.dettaglio
        d.vAzione.Text = "ESAME"
        d.RichTextBox1.Text = XmlEsame
        d.emissione.Text = "10/12/2026"
        ' dettaglio is opened from the row chosen in visced's list.
        Dim v = GarbeTo.My.MyProject.Forms.visced
        ' One row with only eledata filled is enough. CurrentCell makes it current, so dettaglio
        ' can read the date from the selected row.
        v.eleRicerca.Rows.Add()
        v.eleRicerca("eledata", 0).Value = "10/12/2026"
        v.eleRicerca.CurrentCell = v.eleRicerca("eledata", 0)
        d.Show()
        Dim visto = Acquisisci(d)
        Assert.Equal("ROSSI", visto.cog.Text)
        Assert.Equal("MARIA", visto.Nom.Text)
        Assert.Equal("75TO123456", visto.PROTOCO.Text)
        ' Trim allows for padding around the prefix in prefprot.
        Assert.Equal("TO", visto.prefprot.Text.Trim)
        ' The expiry is derived, not typed: it is six months after the date placed in visced's
        ' row.
        Assert.Equal("10/06/2027", visto.scadins.MyDate.Text)
        ' Transmission stays disabled on a form filled in by acquisition.
        Assert.False(visto.btmTrasm.Enabled)
        visto.Dispose()
    End Sub

    <Fact>
    Public Sub AcquisizioneDaTrasmissDataDellEsameDalDettaglio()
        ' Opened from Trasmiss: visced's list has no current row, the date is the detail's own.
        GarbeTo.My.MyProject.Forms.visced.Dispose()
        Dim d = GarbeTo.My.MyProject.Forms.dettaglio
        d.vAzione.Text = "ESAME"
        d.RichTextBox1.Text = XmlEsame
        d.emissione.Text = "10/12/2026"
        d.Show()
        Dim visto = Acquisisci(d)
        ' With no current row in visced, the emission date of the detail itself becomes datemi,
        ' and scadins is again six months later.
        Assert.Equal("10/12/2026", visto.datemi.MyDate.Text)
        Assert.Equal("10/06/2027", visto.scadins.MyDate.Text)
        visto.Dispose()
    End Sub

    <Fact>
    Public Sub PrelevaProtocolloNelRinnovoAperto()
        Dim d = GarbeTo.My.MyProject.Forms.dettaglio
        d.vAzione.Text = "RINNOVO"
        d.protoco.Text = "XXU1234567"
        d.emissione.Text = "01/12/2026"
        d.idpagamento.Text = "PAG001"
        d.Show()
        ' Made visible so PerformClick is not ignored.
        d.btnProt.Visible = True
        ' The watcher absorbs any message the click raises. The assertions that follow check the
        ' default iscrRinnovo for the copied protocol, date and payment id.
        Using w As New DialogWatcher
            d.btnProt.PerformClick()
        End Using
        Dim r = GarbeTo.My.MyProject.Forms.iscrRinnovo
        Assert.Equal("XXU1234567", r.propat.Text)
        Assert.Equal("01/12/2026", r.datpatins.MyDate.Text)
        Assert.Equal("PAG001", r.idpagass.Text)
        r.Dispose()
    End Sub

    <Fact>
    Public Sub PrelevaProtocolloNegatoAlSoloLettura()
        ' Level 1 replaces the level 3 set by the constructor, for this test only; the next test's
        ' constructor logs in again.
        LoginAsOperator(1)
        Dim d = GarbeTo.My.MyProject.Forms.dettaglio
        d.vAzione.Text = "RINNOVO"
        d.protoco.Text = "XXU7654321"
        d.Show()
        d.btnProt.Visible = True
        Using w As New DialogWatcher
            d.btnProt.PerformClick()
            Assert.Contains("autorizzazione", w.Seen.Single())
        End Using
        ' Only checks that this protocol did not reach the renewal form, whatever text the field
        ' may hold otherwise.
        Assert.NotEqual("XXU7654321", GarbeTo.My.MyProject.Forms.iscrRinnovo.propat.Text)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub EsameSalvaNuovaIscrizione()
        ' Reruns on one database must start clean. The protocol row is deleted, and any earlier
        ' ESAMENUOVO is renamed so the query below finds exactly one.
        Sql("DELETE FROM statini WHERE statino = '75TO555001'")
        Sql("UPDATE iscritti SET cogn = 'ESAMEPRECEDENTE' WHERE cogn = 'ESAMENUOVO'")
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.TIPOISCR.SelectedItem = "INTERNO"
        f.SESSO.SelectedItem = "DONNA"
        f.cog.Text = "ESAMENUOVO"
        f.Nom.Text = "GIULIA"
        f.datn.MyDate.Text = "03/02/2005"
        ' The item carries its trailing space, because SelectedItem must equal a list item
        ' exactly.
        f.patrich.SelectedItem = "B "
        f.privCb1ok.Checked = True
        f.privCb2no.Checked = True
        f.PROTOCO.Text = "75TO555001"
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            ' Assert.True with the messages joined by " // " is used so a failure prints whatever
            ' the form said.
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim t = Sql("SELECT iscritti.cod_ana, tipoiscrn, patrich FROM iscritti JOIN interno ON iscritti.cod_ana = interno.iscritti_cod_ana WHERE cogn = 'ESAMENUOVO'")
        Assert.Equal(1, t.Rows.Count)
        ' The combo text INTERNO is stored as the code IN.
        Assert.Equal("IN", t.Rows(0)("tipoiscrn"))
        ' After saving, the form publishes the new candidate's id in
        ' modulo.codicecandidatoricerca.
        Assert.Equal(CInt(t.Rows(0)("cod_ana")), GarbeTo.modulo.codicecandidatoricerca)
        ' Saving also writes the typed protocol as one statini row.
        Assert.Equal(1, Sql("SELECT * FROM statini WHERE statino = '75TO555001'").Rows.Count)
    End Sub

    <Fact>
    Public Sub EsameNonSalvaSenzaTipoIscrizione()
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.cog.Text = "SENZATIPO"
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.Contains("Tipo Iscrizione", w.Seen.Single())
        End Using
        Assert.Equal(0, Sql("SELECT * FROM iscritti WHERE cogn = 'SENZATIPO'").Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RinnovoApertoPerCandidatoCaricaDati()
        ' Each seeded table drives one field. rinnovi gives the protocol and state PF, shown as
        ' PRIMA FASE RINNOVO COMPLETATA. abilitazioni type B ticks CBpB and fills AbiPoss.
        ' recapitipat rscelta 2 selects spedpat3.
        Dim id = Candidato("RINNOVATO", "CV")
        Sql("INSERT INTO rinnovi (iscritti_cod_ana, stato, marcaoperativa, datamarca) VALUES (@p0,'PF','XXU1000001','2026-11-25')", id)
        Sql("INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore, dataabilita) VALUES (@p0,'B','P','1990-06-01')", id)
        Sql("INSERT INTO recapitipat (iscritti_cod_ana, rindi, rlocalita, rscelta) VALUES (@p0,'VIA PO 1','TORINO',2)", id)
        Dim r As New GarbeTo.iscrRinnovo()
        ' The id is set before Show, so the load reads this candidate.
        r.codicecandidato.Text = id.ToString
        r.Show()
        Assert.Equal("RINNOVATO", r.cog.Text)
        Assert.Equal("XXU1000001", r.propat.Text)
        Assert.Equal("PRIMA FASE RINNOVO COMPLETATA", r.statorichiesta.SelectedItem)
        Assert.True(r.CBpB.Checked)
        Assert.Equal("B", r.AbiPoss.Text)
        Assert.True(r.spedpat3.Checked)
        Assert.Equal("luca@prova.it", r.INDIEMAIL.Text)
        r.Dispose()
    End Sub

    <Fact>
    Public Sub RinnovoLuogoDellaVisitaNonRiempieAltriIndirizzi()
        ' The visit's place comes from the request (dettaglio) and matches several towns.
        Dim r As New GarbeTo.iscrRinnovo()
        r.Show()
        ' A partial town name typed into the visit's place.
        r.Locv.Text = "SAN MAU"
        Dim aperto As Boolean = False
        ' If validation opened the town chooser riccomuni, the callback would confirm it and
        ' record that it opened. The test expects it never opens.
        Using w As New DialogWatcher(Function(f)
                                         If TypeOf f IsNot GarbeTo.riccomuni Then Return False
                                         aperto = True
                                         CType(f, GarbeTo.riccomuni).btmconf.PerformClick()
                                         Return True
                                     End Function)
            Dim e As New System.ComponentModel.CancelEventArgs
            ' OnValidating is protected, so it is called through reflection on Control, with a
            ' CancelEventArgs whose Cancel flag shows whether validation was refused.
            GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(r.Locv, {e})
            Assert.False(e.Cancel)
        End Using
        Assert.False(aperto)
        ' The typed text stays as it is, and the other three place fields stay empty.
        Assert.Equal("SAN MAU", r.Locv.Text)
        Assert.Equal("", r.Locn.Text)
        Assert.Equal("", r.Locr.Text)
        Assert.Equal("", r.LocSped.Text)
        r.Dispose()
    End Sub

    <Fact>
    Public Sub RinnovoSalvaStatoEProtocollo()
        Dim id = Candidato("RINNOVOSALVA", "CV")
        Dim r As New GarbeTo.iscrRinnovo()
        r.codicecandidato.Text = id.ToString
        r.Show()
        r.propat.Text = "XXU1000002"
        ' ATTIVO must be saved as the state code AT, with the typed protocol in marcaoperativa.
        r.statorichiesta.SelectedItem = "ATTIVO"
        Using w As New DialogWatcher
            r.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim t = Sql("SELECT stato, marcaoperativa FROM rinnovi WHERE iscritti_cod_ana = @p0", id)
        Assert.Equal("AT", t.Rows(0)("stato"))
        Assert.Equal("XXU1000002", t.Rows(0)("marcaoperativa"))
    End Sub

    <Fact>
    Public Sub DuplicatoSaldoPuntiDalPortale()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.Codf.Text = "RSSMRA80A01L219X"
        f.npatposs.Text = "TO1234567A"
        Using w As New DialogWatcher
            ' Button14's handler asks the portal for the points balance. Its caption is ? until an
            ' answer arrives.
            Clic(f, "Button14_Click")
            ' The answer comes back later, so the loop pumps messages with DoEvents until the
            ' caption changes or 20 seconds pass. On timeout, the Equal below fails showing ?.
            Dim limite = Now.AddSeconds(20)
            While f.Button14.Text = "?" AndAlso Now < limite
                Application.DoEvents()
            End While
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Assert.Equal("20", f.Button14.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DuplicatoSaldoPuntiRifiutaPatenteCorta()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.Codf.Text = "RSSMRA80A01L219X"
        ' A licence number this short is refused with one message, and the caption keeps ?.
        f.npatposs.Text = "TO12"
        Using w As New DialogWatcher
            Clic(f, "Button14_Click")
            Assert.Contains("non è corretto", w.Seen.Single())
        End Using
        Assert.Equal("?", f.Button14.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PatenteCqcApertaPerCandidato()
        Dim id = Candidato("CQCCARICA", "PC")
        ' The row sets c and ce and leaves the other flags unset, so AbiC is ticked and AbiD is
        ' not.
        Sql("INSERT INTO patentiCQC (iscritti_cod_ana, protocollo, ncqccard, c, ce) VALUES (@p0,'74TO000123','CQ1',1,1)", id)
        Dim f As New GarbeTo.iscrPATCQC()
        f.codicecandidato.Text = id.ToString
        f.Show()
        Assert.Equal("CQCCARICA", f.cog.Text)
        Assert.Equal("74TO000123", f.propat.Text)
        Assert.True(f.AbiC.Checked)
        Assert.False(f.AbiD.Checked)
        f.Dispose()
    End Sub

    ''' <summary>conteggi of school TO0001 elaborated (ELABORA) for a period, as the user does.</summary>
    Private Shared Function Conteggi(dal As String, al As String) As GarbeTo.conteggi
        ' Button1_Click is run through Clic, and the form is returned still shown so the caller
        ' can read its labels and then dispose it.
        Dim f As New GarbeTo.conteggi()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.dataini.MyDate.Text = dal
        f.datafin.MyDate.Text = al
        Clic(f, "Button1_Click")
        Return f
    End Function

    <Fact>
    Public Sub ConteggiElaboraEDettaglio()
        ' Only the interno rows of earlier CONTA candidates are deleted, which keeps them out of
        ' the totals asserted below.
        Sql("DELETE interno FROM interno JOIN iscritti ON iscritti.cod_ana = interno.iscritti_cod_ana WHERE cogn LIKE 'CONTA%'")
        ' CONTA1 (IN) and CONTA2 (PR) share one enrolment day, and CONTA1 owns two statini. CONTA3
        ' (CV, no category) enrols the next day; all three fall inside the period.
        Dim a = Candidato("CONTA1", "IN", "B", "2031-03-10")
        Dim b = Candidato("CONTA2", "PR", "B", "2031-03-10")
        Sql("INSERT INTO statini (statino, iscritti_cod_ana) VALUES ('75TO700001',@p0),('75TO700002',@p0)", a)
        Dim c = Candidato("CONTA3", "CV", , "2031-03-11")
        Dim f = Conteggi("01/03/2031", "31/03/2031")
        ' One IN and one PR in category B give lBI 1(1) and lBP 1, and lTB starts with their total
        ' 2. Only the leading digit of lTB is fixed.
        Assert.Equal("1(1)", f.lBI.Text)
        Assert.Equal("1", f.lBP.Text)
        Assert.StartsWith("2", f.lTB.Text)
        ' CONTA3 is the single renewal in the period.
        Assert.Equal("1", f.lTRINNOVI.Text)
        ' The double-click handler is private, so it is invoked by name with the label as sender.
        ' It opens GroupDettaglio listing the matching candidates.
        GetType(GarbeTo.conteggi).GetMethod("lTRINNOVI_DoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.lTRINNOVI, EventArgs.Empty})
        Assert.True(f.GroupDettaglio.Visible)
        Assert.Equal(1, f.eleiscrittiDup.Rows(0).Cells("ncoldup").Value)
        ' Button2 hides the detail and leaves base enabled again.
        f.Button2.PerformClick()
        Assert.False(f.GroupDettaglio.Visible)
        Assert.True(f.base.Enabled)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ConteggiRifiutaPeriodoRovesciato()
        Dim f As New GarbeTo.conteggi()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.dataini.MyDate.Text = "25/11/2026"
        ' The start date is after the end date, so ELABORA must stop with one message mentioning
        ' successiva.
        f.datafin.MyDate.Text = "15/11/2026"
        Using w As New DialogWatcher
            Clic(f, "Button1_Click")
            Assert.Contains("successiva", w.Seen.Single())
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub VisCedRifiutaProtocolloIncompleto()
        Dim v As New GarbeTo.visced()
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        v.TIPOISCR.SelectedIndex = 1
        v.prefprot.Text = "TO"
        v.ESAM1.Checked = True
        ' A six-character protocol is refused before any search, so the list stays empty.
        v.ricprot.Text = "75TO12"
        Using w As New DialogWatcher
            Clic(v, "btmTrasm_Click")
            Assert.Contains("Protocollo", w.Seen.Single())
        End Using
        Assert.Equal(0, v.eleRicerca.RowCount)
        v.Dispose()
    End Sub

    <Fact>
    Public Sub VisCedCercaRichiestaEsameEApreDettaglio()
        ' The request is created on the portal first so the search has something to find. The
        ' returned protocol is then typed into ricprot.
        Dim prot = Inserisci("inserimentoRichiestaEsame", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>VISCED</dtt:cognome><dtt:nome>ANNA</dtt:nome>" &
            "<dtt:codiceFiscale>VSCNNA90A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>NP</dtt:tipologiaPagamento>")
        Assert.NotEqual("", prot)
        Dim v = GarbeTo.My.MyProject.Forms.visced
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        v.TIPOISCR.SelectedIndex = 1
        v.prefprot.Text = "TO"
        v.ESAM1.Checked = True
        v.ricprot.Text = prot
        Using w As New DialogWatcher
            Clic(v, "btmTrasm_Click")
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' The search must find exactly this one request.
        Assert.Equal(1, v.eleRicerca.RowCount)
        Assert.Equal("VISCED", v.eleRicerca("elecognome", 0).Value)
        Dim aperto As GarbeTo.dettaglio = Nothing, acquisisci As Boolean = False
        Using w As New DialogWatcher(Function(f)
                                         ' BtnAcquisisci's visibility is read in the callback,
                                         ' while the form is still open, before Close is posted.
                                         If TypeOf f Is GarbeTo.dettaglio Then aperto = f : acquisisci = aperto.BtnAcquisisci.Visible : f.BeginInvoke(New Action(AddressOf f.Close)) : Return True
                                         Return False
                                     End Function)
            ' The grid is passed as sender, with column 2 of row 0, as the real double-click event
            ' would do.
            Clic(v, "eleRicerca_CellDoubleClick", v.eleRicerca, New DataGridViewCellEventArgs(2, 0))
        End Using
        Assert.NotNull(aperto)
        Assert.Equal("ESAME", aperto.vAzione.Text)
        Assert.Equal(prot, aperto.protoco.Text)
        Assert.Equal("VISCED", aperto.cog.Text)
        Assert.True(acquisisci)
    End Sub

    <Fact>
    Public Sub RinnovoAggiornaStatoDalCed()
        Dim prot = Inserisci("inserimentoRinnovoPatente", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>STATORIN</dtt:cognome><dtt:nome>PIO</dtt:nome><dtt:codiceFiscale>STTPIO60A01L219X</dtt:codiceFiscale>")
        Dim r As New GarbeTo.iscrRinnovo()
        r.Show()
        r.codautos.SelectedItem = "TO0001"
        Using w As New DialogWatcher
            ' Without a protocol, the state update is refused with one message.
            Clic(r, "AggStato_Click")
            Assert.Contains("privo di 'PROTOCOLLO' valido", w.Seen.Single())
            r.propat.Text = prot
            ' The same watcher also records this second call's message, so it is read as Seen(1).
            Clic(r, "AggStato_Click")
            Assert.Contains("PRIMA FASE RINNOVO COMPLETATA", w.Seen(1))
        End Using
        Assert.Equal("PRIMA FASE RINNOVO COMPLETATA", r.statorichiesta.SelectedItem)
    End Sub

    <Fact>
    Public Sub EsameApertoPerCandidatoCaricaDati()
        Dim id = Candidato("ESAMECARICA", "IN", "B ")
        ' A statino and an AM abilitazione are seeded. Loading must raise no message, fill PROTOCO
        ' and tick CBpAM.
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains, datscad) VALUES ('75TO800001', @p0, '2026-11-20', '2027-05-20')", id)
        Sql("INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore) VALUES (@p0,'AM','P')", id)
        Dim f As New GarbeTo.iscrEsame()
        f.codicecandidato.Text = id.ToString
        ' Show runs inside the watcher because loading a candidate could raise messages. The
        ' assertion requires none.
        Using w As New DialogWatcher
            f.Show()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Assert.Equal("ESAMECARICA", f.cog.Text)
        Assert.Equal("75TO800001", f.PROTOCO.Text)
        Assert.True(f.CBpAM.Checked)
        ' codautos is disabled once an existing candidate is loaded.
        Assert.False(f.codautos.Enabled)
    End Sub

    <Fact>
    Public Sub DuplicatoApertoPerCandidatoCaricaDati()
        Dim id = Candidato("DUPCARICA", "D|")
        ' The duplicati row gives propat, and patentiposs gives npatposs.
        Sql("INSERT INTO duplicati (iscritti_cod_ana, protocollo, stato) VALUES (@p0,'75TO900001','INSERITA')", id)
        Sql("INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (@p0,'TO7654321B')", id)
        Dim f As New GarbeTo.iscrdup()
        f.codicecandidato.Text = id.ToString
        Using w As New DialogWatcher
            f.Show()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Assert.Equal("DUPCARICA", f.cog.Text)
        Assert.Equal("TO7654321B", f.npatposs.Text)
        Assert.Equal("75TO900001", f.propat.Text)
    End Sub

    <Fact>
    Public Sub DuplicatoSalvaNuovaRichiesta()
        Sql("UPDATE iscritti SET cogn = 'DUPPRECEDENTE' WHERE cogn = 'DUPNUOVO'")
        Dim f As New GarbeTo.iscrdup()
        ' Show runs inside a watcher so any message raised on load is absorbed without being
        ' checked.
        Using w As New DialogWatcher
            f.Show()
        End Using
        f.codautos.SelectedItem = "TO0001"
        f.tipoiscr.SelectedItem = "DUPL. SMARRIMENTO"
        f.SESSO.SelectedItem = "UOMO"
        f.cog.Text = "DUPNUOVO"
        f.Nom.Text = "PAOLO"
        f.datn.MyDate.Text = "03/02/1975"
        f.npatposs.Text = "TO5550001C"
        f.propat.Text = "75TO555002"
        f.privCb1ok.Checked = True
        f.privCb2ok.Checked = True
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' The LEFT JOIN keeps the candidate's row even if no duplicati row was written, so
        ' Rows.Count checks interno alone and the protocol check catches the missing row.
        Dim t = Sql("SELECT interno.tipoiscrn, duplicati.protocollo FROM iscritti JOIN interno ON iscritti.cod_ana = interno.iscritti_cod_ana LEFT JOIN duplicati ON duplicati.iscritti_cod_ana = iscritti.cod_ana WHERE cogn = 'DUPNUOVO'")
        Assert.Equal(1, t.Rows.Count)
        ' DUPL. SMARRIMENTO is stored as the code S|.
        Assert.Equal("S|", t.Rows(0)("tipoiscrn"))
        Assert.Equal("75TO555002", t.Rows(0)("protocollo"))
    End Sub

    <Fact>
    Public Sub PatenteCqcSalvaNuovaRichiesta()
        Sql("UPDATE iscritti SET cogn = 'CQCPRECEDENTE' WHERE cogn = 'CQCNUOVO'")
        Dim f As New GarbeTo.iscrPATCQC()
        Using w As New DialogWatcher
            f.Show()
        End Using
        f.codautos.SelectedItem = "TO0001"
        f.SESSO.SelectedItem = "UOMO"
        f.cog.Text = "CQCNUOVO"
        f.Nom.Text = "DARIO"
        f.datn.MyDate.Text = "03/02/1980"
        f.AbiC.Checked = True
        f.privCb1ok.Checked = True
        f.privCb2no.Checked = True
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' The LEFT JOIN here too makes a missing patentiCQC row show up as a null c, not as a
        ' missing row.
        Dim t = Sql("SELECT interno.tipoiscrn, patentiCQC.c FROM iscritti JOIN interno ON iscritti.cod_ana = interno.iscritti_cod_ana LEFT JOIN patentiCQC ON patentiCQC.iscritti_cod_ana = iscritti.cod_ana WHERE cogn = 'CQCNUOVO'")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("PC", t.Rows(0)("tipoiscrn"))
        ' c is converted with CBool, since the column holds a flag and not text.
        Assert.True(CBool(t.Rows(0)("c")))
    End Sub

    <Fact>
    Public Sub ConteggiRestringeConversioniERinnovi()
        ' Earlier RESTRINGE enrolments are removed from interno so each detail list holds only
        ' this test's candidates.
        Sql("DELETE interno FROM interno JOIN iscritti ON iscritti.cod_ana = interno.iscritti_cod_ana WHERE cogn LIKE 'RESTRINGE%'")
        ' Two conversions of different types (E| and M|) on one day, then two CV renewals the next
        ' day, one with rinnovi state PF and one with NR.
        Candidato("RESTRINGE1", "E|", , "2034-04-10")
        Candidato("RESTRINGE2", "M|", , "2034-04-10")
        Sql("INSERT INTO rinnovi (iscritti_cod_ana, stato) VALUES (@p0,'PF')", Candidato("RESTRINGE3", "CV", , "2034-04-11"))
        Sql("INSERT INTO rinnovi (iscritti_cod_ana, stato) VALUES (@p0,'NR')", Candidato("RESTRINGE4", "CV", , "2034-04-11"))
        Dim f = Conteggi("01/04/2034", "30/04/2034")
        ' the user double-clicks each total and picks the last choice of its combo
        For Each l In {New With {.totale = f.lTconv, .scelta = f.cmbTipoConv, .atteso = "RESTRINGE2"}, New With {.totale = f.lTRINNOVI, .scelta = f.cmbTipoRinn, .atteso = "RESTRINGE4"}}
            ' OnDoubleClick is protected, so it is raised on the label through reflection, which
            ' runs the form's handler as a real double-click would.
            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l.totale, {EventArgs.Empty})
            Assert.True(l.scelta.Visible AndAlso l.scelta.Enabled)
            ' Choosing the combo's last item must narrow the list to the second candidate of each
            ' pair.
            l.scelta.SelectedIndex = l.scelta.Items.Count - 1
            ' The surnames are joined with commas, so any extra row shows up as an extra name in
            ' the failure.
            Assert.Equal(l.atteso, String.Join(",", f.eleiscrittiDup.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("elecognomedup").Value)))
            ' Button2 closes the detail before the next total is opened.
            f.Button2.PerformClick()
        Next
        f.Dispose()
    End Sub

End Class
