''' <summary>
''' Trasmiss on a request already sent (issue 10): modify, view, cancel, photo and signature,
''' C.I.A. data, against db1001 and the ministry stand-in (setting urlministero).
''' </summary>
Public Class Trasmissioni2Tests
    Implements IDisposable

    Public Sub New()
        LoginAsOperator(3)
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    ''' <summary>The duplicate and renewal forms shown here (default instances) are closed, so that others can open them as dialogs.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is GarbeTo.iscrdup OrElse TypeOf x Is GarbeTo.iscrRinnovo).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The exam practice form (default instance, as Trasmiss reads it) with a request sent to the stand-in.</summary>
    Private Shared Function EsameInviato(cognome As String, codf As String) As GarbeTo.iscrEsame
        Dim f = GarbeTo.My.MyProject.Forms.iscrEsame
        If Not f.Visible Then f.Show()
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
        f.PROTOCO.Text = ""
        f.codicecandidato.Text = "0"
        Invia(f, "operaz1").Dispose()
        Assert.StartsWith("98", f.PROTOCO.Text)
        Return f
    End Function

    Private Shared Function Invia(f As Form, operazione As String) As GarbeTo.Trasmiss
        Dim t As New GarbeTo.Trasmiss()
        t.Show(f)
        CType(t.Controls.Find(operazione, True)(0), CheckBox).Checked = True
        t.invio.PerformClick()
        Return t
    End Function

    Private Shared Function UltimoLog() As String
        Return Sql("SELECT azione FROM logope ORDER BY idlogope DESC LIMIT 1").Rows(0)(0).ToString
    End Function

    <Fact>
    Public Sub ModificaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("MODIFICATO", "MDFLCU90E12L219K")
            f.Nom.Text = "MARCO"
            Invia(f, "operaz2").Dispose()
            Assert.StartsWith("MODIFICATA RICHIESTA PER ESAME PROTOCOLLO N° " & f.PROTOCO.Text, UltimoLog())
            Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
            Dim det = GarbeTo.modulo.inviows("/services/dettaglioRichiestaEsame", GarbeTo.modulo.wsRichiesta("dettaglioRichiestaEsameRequest", "<dtt:marcaOperativa>" & f.PROTOCO.Text & "</dtt:marcaOperativa>"), u(0).ToString, u(1).ToString)
            Assert.Equal("MARCO", GarbeTo.modulo.wsValore(det, "pren:nome"))
        End Using
    End Sub

    <Fact>
    Public Sub VisualizzaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("VISTO", "VSTLCU90E12L219K")
            f.prefprot.Text = "TO"
            Invia(f, "operaz4").Dispose()
            Assert.Contains(f.PROTOCO.Text, GarbeTo.My.MyProject.Forms.dettaglio.RichTextBox1.Text)
            Assert.Contains("VISTO", GarbeTo.My.MyProject.Forms.dettaglio.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancellaRichiestaEsame()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("CANCELLATO", "CNCLCU90E12L219K")
            Dim prot = f.PROTOCO.Text
            Sql("INSERT INTO iscritti (cogn, nom) VALUES ('CANCELLATO','LUCA')")
            Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
            Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains) VALUES (@p0, @p1, CURDATE())", prot, id)
            f.codicecandidato.Text = id.ToString
            Invia(f, "operaz3").Dispose()
            Assert.StartsWith("CANCELLATA RICHIESTA PER ESAME PROTOCOLLO N° " & prot, UltimoLog())
            Assert.Equal("", f.PROTOCO.Text)
            Assert.Equal(0, Sql("SELECT 1 FROM statini WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CambioFotoEFirma()
        Using w As New DialogWatcher()
            Dim f = EsameInviato("FOTOGRAFATO", "FTGLCU90E12L219K")
            f.foto.Image = New Bitmap(260, 315)
            f.firma.Image = New Bitmap(360, 72)
            Invia(f, "operaz5").Dispose()
            Assert.StartsWith("MODIFICA FOTO E FIRMA RICHIESTA PER ESAME PROTOCOLLO N° " & f.PROTOCO.Text, UltimoLog())
            ' without a signature nothing is sent
            f.firma.Image = Nothing
            Invia(f, "operaz5").Dispose()
            Assert.Contains(w.Seen, Function(x) x.Contains("Firma non acquisita"))
        End Using
    End Sub

    <Fact>
    Public Sub DatiCiaDellaRichiestaEsame()
        Using w As New DialogWatcher(Function(x) TypeOf x Is GarbeTo.connessioneportalenew)
            Dim f = EsameInviato("CIA", "CIALCU90E12L219K")
            f.TIPOISCR.SelectedItem = "INTERNO"
            If f.provCia.Items.Count < 2 Then f.provCia.Items.Add("TO")
            f.provCia.SelectedIndex = 1
            f.siglaCia.Text = "12345"
            f.scad.MyDate.Text = "31/12/2030"
            Invia(f, "operaz8").Dispose()
            Assert.StartsWith("INVIATI DATI C.I.A. RICHIESTA N° " & f.PROTOCO.Text, UltimoLog())
        End Using
    End Sub

    <Fact>
    Public Sub RicevutaSostitutivaDuplicato()
        Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoPrenotazioneDuplicato", GarbeTo.modulo.wsRichiesta("inserimentoPrenotazioneDuplicatoRequest",
            "<dtt:cognome>SOSTITUTA</dtt:cognome><dtt:nome>LUCA</dtt:nome><dtt:codiceFiscale>SSTLCU90E12L219K</dtt:codiceFiscale><dtt:numeroPatente>TO1112223S</dtt:numeroPatente>"), u(0).ToString, u(1).ToString)
        Dim f = GarbeTo.My.MyProject.Forms.iscrdup
        If Not f.Visible Then f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.propat.Text = GarbeTo.modulo.wsValore(risp, "pren:protocollo")
        f.cog.Text = "SOSTITUTA"
        f.datn.MyDate.Text = "12/05/1990"
        f.npatposs.Text = "TO1112223S"
        Dim prima = IO.Directory.GetFiles(IO.Path.GetTempPath(), "GarbeTo_*.pdf").Length
        Using w As New DialogWatcher()
            f.tipoiscr.SelectedItem = "DUPL. DETERIORAMENTO"
            Invia(f, "operaz7").Dispose()
        End Using
        Dim pdf = IO.Directory.GetFiles(IO.Path.GetTempPath(), "GarbeTo_*.pdf").OrderBy(Function(x) IO.File.GetLastWriteTime(x)).Last()
        Assert.Equal(prima + 1, IO.Directory.GetFiles(IO.Path.GetTempPath(), "GarbeTo_*.pdf").Length)
        Assert.Contains(f.propat.Text, IO.File.ReadAllText(pdf))
    End Sub

    <Fact>
    Public Sub RinnovoDatiMediciConLoginMedico()
        Dim r = GarbeTo.My.MyProject.Forms.iscrRinnovo
        If Not r.Visible Then r.Show()
        If r.codautos.Items.Count = 0 Then r.codautos.Items.AddRange({"****", "TO0001"})
        r.codautos.SelectedIndex = 1
        r.cog.Text = "MEDICATO"
        r.Nom.Text = "ELENA"
        r.datn.MyDate.Text = "03/04/1960"
        r.Codf.Text = "MDCLNE60D43L219W"
        r.npatposs.Text = "TO7654321M"
        r.TIPPAG.SelectedItem = "RECUPERO CREDITO"
        r.propat.Text = ""
        r.codicecandidato.Text = "0"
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
            Invia(r, "Oprinn1").Dispose()
            Assert.StartsWith("CVA", r.propat.Text)
            r.datvis.MyDate.Text = Now.ToShortDateString
            Invia(r, "Oprinn6").Dispose()
        End Using
        Assert.Equal("medico02", GarbeTo.modulo.userMedico)
        Assert.StartsWith("MODIFICATI DATI MEDICI RINNOVO - PROTOCOLLO N° " & r.propat.Text, UltimoLog())
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    <Fact>
    Public Sub ElencoPrenotazioneAutomatica()
        Dim c = GarbeTo.My.MyProject.Forms.creaelenchi
        c.Show()
        c.cAutosc.SelectedItem = "TO0001"
        c.dData.Value = Today.AddDays(20)
        c.tAula.Text = "2"
        c.tFo.Text = "M"
        c.btnAddData.PerformClick()
        c.EleDateAut.CurrentCell = c.EleDateAut.Rows.Cast(Of DataGridViewRow).Last(Function(r) CDate(r.Cells("data").Value) = Today.AddDays(20)).Cells("aula")
        Dim iddata = c.EleDateAut.CurrentRow.Cells("iddateesame").Value
        Using w As New DialogWatcher()
            c.btnAddCand.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Selezionare l'elenco e il candidato"))
        End Using
        ' what the register's picker hands back for the chosen candidate
        c.codric.Text = "PZZZ1X"
        c.tIniCogn.Text = "ELENCATO PIA"
        c.tTurno.Text = "2"
        c.btnAddCand.PerformClick()
        Dim p = Sql("SELECT cognome, codice, turno FROM precandidati WHERE dateesame_iddateesame = @p0", iddata).Rows(0)
        Assert.Equal("ELENCATO PIA", p("cognome"))
        Assert.Equal(2, CInt(p("turno")))
        c.Close()
    End Sub
End Class
