''' <summary>
''' Archive synchronisation (sistArchivi) against db1001 and the ministry stand-in
''' (stubs/services/MinisteroStub.vb, setting urlministero).
''' </summary>
Public Class Archivi2Tests

    ''' <summary>
    ''' When GARBETO_URLMINISTERO is set and not empty, its value replaces urlministero for this
    ''' process; otherwise the saved setting stays.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
    End Sub

    ''' <summary>A request sent to the stand-in with the school's credentials; returns its protocol.</summary>
    Private Shared Function Inserisci(servizio As String, cognome As String, codf As String, Optional altro As String = "") As String
        ' The portal user and password of school row 1 are sent with each request.
        Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
        ' The body is built by wsRichiesta under the element name inserimento<servizio>Request and
        ' posted to /services/inserimento<servizio>. altro appends extra fields to the fixed
        ' applicant fields.
        Dim risp = GarbeTo.modulo.inviows("/services/inserimento" & servizio, GarbeTo.modulo.wsRichiesta("inserimento" & servizio & "Request",
            "<dtt:cognome>" & cognome & "</dtt:cognome><dtt:nome>LUCA</dtt:nome><dtt:codiceFiscale>" & codf & "</dtt:codiceFiscale><dtt:dataNascita>12/05/1970</dtt:dataNascita><dtt:motivoRichiesta>DETERIORAMENTO</dtt:motivoRichiesta>" & altro), u(0).ToString, u(1).ToString)
        ' The protocol from the reply is what links the booking to the archive rows that the tests
        ' insert.
        Return GarbeTo.modulo.wsValore(risp, "pren:protocollo")
    End Function

    ''' <summary>A candidate of the school TO0001 in progress (iscritnew) with the given practice type.</summary>
    Private Shared Function Candidato(cognome As String, tipo As String) As Integer
        ' No run suffix is added here. The tests match rows by the new id or by protocol, not by
        ' surname.
        Sql("INSERT INTO iscritti (cogn, nom, datan, codfis) VALUES (@p0,'LUCA','1970-05-12','XXXLCU70E12L219X')", cognome)
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        Sql("INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom) VALUES (@p0,@p1,'LUCA')", id, cognome)
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr) VALUES (@p0,'TO0001',@p1,CURDATE())", id, tipo)
        Return id
    End Function

    Private Shared Function Sincronizza(scelta As Integer) As GarbeTo.sistArchivi
        Dim f As New GarbeTo.sistArchivi()
        f.Show()
        ' The index chooses the archive: these tests use 0 for renewals, 1 for duplicates and 3
        ' for CQC licences.
        f.ListTipi.SelectedIndex = scelta
        f.BtnAggiorna.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub AggiornaDuplicatiDalCed()
        Dim prot = Inserisci("PrenotazioneDuplicato", "SINCRODUP", "SNCLCU70E12L219X")
        ' The booking is made first, and its protocol is stored with a candidate of type D|.
        Dim id = Candidato("SINCRODUP", "D|")
        Sql("INSERT INTO duplicati (iscritti_cod_ana, protocollo) VALUES (@p0,@p1)", id, prot)
        Using w As New DialogWatcher()
            Sincronizza(1).Dispose()
        End Using
        Dim r = Sql("SELECT stato, datains FROM duplicati WHERE iscritti_cod_ana = @p0", id).Rows(0)
        ' After the update, the duplicate must be in state IN and dated today.
        Assert.Equal("IN", r("stato"))
        Assert.Equal(Today, CDate(r("datains")))
    End Sub

    <Fact>
    Public Sub AggiornaPatentiCqcDalCed()
        Dim prot = Inserisci("PrenotazionePatentiCqc", "SINCROCQC", "SNCCQC70E12L219X")
        Dim id = Candidato("SINCROCQC", "PC")
        Sql("INSERT INTO patenticqc (iscritti_cod_ana, protocollo) VALUES (@p0,@p1)", id, prot)
        Using w As New DialogWatcher()
            Sincronizza(3).Dispose()
        End Using
        ' The CQC row is expected to move to state I.
        Assert.Equal("I", Sql("SELECT stato FROM patenticqc WHERE iscritti_cod_ana = @p0", id).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AggiornaRinnoviDalCed()
        Dim prot = Inserisci("RinnovoPatente", "SINCRORIN", "SNCRIN70E12L219X")
        Dim id = Candidato("SINCRORIN", "CV")
        ' Renewals keep the protocol in marcaoperativa and start with an empty state. The update
        ' is expected to set PF and today's datamarca.
        Sql("INSERT INTO rinnovi (iscritti_cod_ana, marcaoperativa, stato) VALUES (@p0,@p1,'')", id, prot)
        Using w As New DialogWatcher()
            Sincronizza(0).Dispose()
        End Using
        Dim r = Sql("SELECT stato, datamarca FROM rinnovi WHERE iscritti_cod_ana = @p0", id).Rows(0)
        Assert.Equal("PF", r("stato"))
        Assert.Equal(Today, CDate(r("datamarca")))
    End Sub

    <Fact>
    Public Sub RecuperaDuplicatiMancantiInArchivio()
        Dim prot = Inserisci("PrenotazioneDuplicato", "RECUPERATO", "RCPLCU70E12L219X")
        Sql("DELETE FROM duplicati WHERE protocollo = @p0", prot)   ' a protocol left by an earlier run of the stand-in
        ' Recovery must list the protocol in eleRicerca and recreate the missing duplicati row,
        ' with its candidate, in state IN.
        Dim f = Recupera(5)
        Assert.Contains(f.eleRicerca.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("eleprotocollo").Value) = prot)
        Dim d = Sql("SELECT i.cogn, d.stato FROM duplicati d JOIN iscritti i ON i.cod_ana = d.iscritti_cod_ana WHERE d.protocollo = @p0", prot).Rows(0)
        Assert.Equal("RECUPERATO", d("cogn"))
        Assert.Equal("IN", d("stato"))
        f.Dispose()
    End Sub

    ''' <summary>Recovery of the requests of one kind (ListTipi 4 renewals, 5 duplicates, 6 CQC) sent today by TO0001.</summary>
    Friend Shared Function Recupera(scelta As Integer) As GarbeTo.sistArchivi
        Dim f As New GarbeTo.sistArchivi()
        f.Show()
        f.ListTipi.SelectedIndex = scelta
        f.codautos.SelectedItem = "TO0001"
        ' Both ends of the range are today, in dd/MM/yyyy, so only requests made today are
        ' fetched.
        f.dalpatcqc.MyDate.Text = Today.ToString("dd/MM/yyyy")
        f.alpatcqc.MyDate.Text = Today.ToString("dd/MM/yyyy")
        Using w As New DialogWatcher()
            f.btnRecupera.PerformClick()
        End Using
        Return f
    End Function

    <Fact>
    Public Sub RecuperaRinnoviMancantiInArchivio()
        ' Only the renewal request adds codOperatore, with the same school code that Recupera
        ' selects.
        Dim prot = Inserisci("RinnovoPatente", "RECRINNOVO", "RCPRIN70E12L219X", "<dtt:codOperatore>TO0001</dtt:codOperatore>")
        Sql("DELETE FROM rinnovi WHERE marcaoperativa = @p0", prot)   ' a protocol left by an earlier run of the stand-in
        Recupera(4).Dispose()
        Dim d = Sql("SELECT i.cogn, r.stato FROM rinnovi r JOIN iscritti i ON i.cod_ana = r.iscritti_cod_ana WHERE r.marcaoperativa = @p0", prot).Rows(0)
        Assert.Equal("RECRINNOVO", d("cogn"))
        Assert.Equal("PF", d("stato"))
    End Sub

    <Fact>
    Public Sub RecuperaPatentiCqcMancantiInArchivio()
        Dim prot = Inserisci("PrenotazionePatentiCqc", "RECCQC", "RCPCQC70E12L219X")
        ' Deleting first means the CQC row found afterwards can only come from the recovery.
        Sql("DELETE FROM patenticqc WHERE protocollo = @p0", prot)
        Recupera(6).Dispose()
        Dim d = Sql("SELECT i.cogn FROM patenticqc p JOIN iscritti i ON i.cod_ana = p.iscritti_cod_ana WHERE p.protocollo = @p0", prot).Rows(0)
        Assert.Equal("RECCQC", d("cogn"))
    End Sub

    <Fact>
    Public Sub RecuperaDateEdEsitiEsami()
        Dim id = Candidato("ESAMINATO", "IN")
        ' A statino with no exam result yet.
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains) VALUES ('PZZZ9X', @p0, CURDATE())", id)
        ' the program opens the archive window as its default instance, which the portal session fills
        Dim f = GarbeTo.My.MyProject.Forms.sistArchivi
        f.Show()
        f.autEsami.SelectedItem = "TO0001"
        f.ListTipi.SelectedIndex = 7
        ' The function returns True only for the portal connection form.
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            f.BtnAggiorna.PerformClick()
        End Using
        ' Single throws if the candidate is missing from the list or listed twice.
        Dim riga = f.eleIscritti.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("codcand").Value) = id)
        Assert.Equal("ESAME NON ANCORA SVOLTO", riga.Cells("eleesito").Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ArchivioPatentiDalPortale()
        ' anno is nine years back, so a licence issued in that year with a ten-year term has not
        ' yet expired.
        Dim anno = Year(Now) - 9
        Inserisci("PrenotazioneDuplicato", "PORTALE", "TSTPRT80A01L219C", "<dtt:numeroPatente>TO7654321P</dtt:numeroPatente><dtt:categoria>B</dtt:categoria><dtt:dataRilascio>02/05/" & anno & "</dtt:dataRilascio><dtt:dataScadenza>02/05/" & (anno + 10) & "</dtt:dataScadenza>")
        Sql("DELETE FROM dbpatenti WHERE codfis = 'TSTPRT80A01L219C'")
        ' This multi-table DELETE, in MySQL syntax, removes the earlier rilasci rows together with
        ' their candidates, so the run can be repeated.
        Sql("DELETE rilasci, iscritti FROM iscritti JOIN rilasci ON iscritti_cod_ana = cod_ana WHERE codfis = 'TSTPRT80A01L219C'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('PORTALE','LUCA','TSTPRT80A01L219C')")
        Sql("INSERT INTO rilasci (iscritti_cod_ana, npatente, datarilas, datascad) SELECT cod_ana, 'TO7654321P', @p0, @p1 FROM iscritti WHERE codfis = 'TSTPRT80A01L219C'", New Date(anno, 5, 2), New Date(anno + 10, 5, 2))
        Dim f As New GarbeTo.creaarchivio()
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            f.Show()
            Application.DoEvents()
            f.cmbAnno.SelectedItem = CStr(anno)
            f.codautos.SelectedItem = "TO0001"
            f.BtnAvvia.PerformClick()
        End Using
        ' creaarchivio is expected to create the dbpatenti row with the number, issue date and
        ' category B, plus an abidbpat row dated on the issue day.
        Dim d = Sql("SELECT npatposs, emisspat, tipo, dataabi FROM dbpatenti JOIN abidbpat ON dbpatenti_id = iddbpatenti WHERE codfis = 'TSTPRT80A01L219C'").Rows(0)
        Assert.Equal("TO7654321P", d("npatposs"))
        Assert.Equal(New Date(anno, 5, 2), CDate(d("emisspat")))
        Assert.Equal("B", d("tipo"))
        Assert.Equal(New Date(anno, 5, 2), CDate(d("dataabi")))
        f.Close()
    End Sub
    <Fact>
    Public Sub ScadenzeAggiornateDalPortale()
        ' anno is five years ahead, and it is both the licence's expiry year and the year chosen
        ' in creascadenze.
        Dim anno = Year(Now) + 5
        Inserisci("PrenotazioneDuplicato", "SCADPORTALE", "TSTSPR80A01L219D", "<dtt:numeroPatente>TO7654322S</dtt:numeroPatente><dtt:categoria>B</dtt:categoria><dtt:dataRilascio>02/05/" & (anno - 10) & "</dtt:dataRilascio><dtt:dataScadenza>02/05/" & anno & "</dtt:dataScadenza>")
        Sql("DELETE FROM dbpatenti WHERE codfis = 'TSTSPR80A01L219D'")
        Sql("INSERT INTO dbpatenti (cogn, nom, codfis, npatposs, scadpat) VALUES ('SCADPORTALE','LUCA','TSTSPR80A01L219D','TO7654322S',@p0)", New Date(anno, 5, 2))
        If Not GarbeTo.My.MyProject.Forms.frmmenu.Visible Then GarbeTo.My.MyProject.Forms.frmmenu.Show()   ' the provinces its Shown reads
        Dim f As New GarbeTo.creascadenze()
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            f.Show()
            f.cmbTipodoc.SelectedItem = "PATENTE"
            f.cmbAnno.SelectedItem = CStr(anno)
            f.BtnAvvia.PerformClick()
        End Using
        Dim d = Sql("SELECT datan, tipo, dataabi FROM dbpatenti JOIN abidbpat ON dbpatenti_id = iddbpatenti WHERE codfis = 'TSTSPR80A01L219D'").Rows(0)
        ' The birth date comes from the dataNascita that Inserisci always sends, read day first.
        ' The category and the abilitation date come from the portal record, which was issued ten
        ' years before expiry.
        Assert.Equal(New Date(1970, 5, 12), CDate(d("datan")))
        Assert.Equal("B", d("tipo"))
        Assert.Equal(New Date(anno - 10, 5, 2), CDate(d("dataabi")))
        f.Close()
    End Sub

End Class
