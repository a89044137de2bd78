''' <summary>
''' Trasmiss on a request already sent (issue 10): modify, view, cancel, photo and signature,
''' C.I.A. data, against db1001 and the ministry stand-in (setting urlministero).
''' </summary>
Public Class Trasmissioni2Tests

    Public Sub New()
        LoginAsOperator(3)
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        menu.Lutente.Text = "OPERATORE TEST"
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
End Class
