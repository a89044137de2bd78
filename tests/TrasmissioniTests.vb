Imports System.Reflection

''' <summary>
''' Ministry transmissions and portal (issue 10): the PrenotaPatenteWS calls of modulo, Trasmiss
''' sending a practice, the portal session (connessioneportalenew), exam booking (NAVIGATOREnew),
''' the online services (menuonline) and the new forms, against db1001 and the ministry stand-in
''' (stubs/services/MinisteroStub.vb, setting urlministero).
''' </summary>
Public Class TrasmissioniTests

    Public Sub New()
        LoginAsOperator(3)
        ' A stand-in host on another port can be chosen for a local run.
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    ''' <summary>The exam practice form (default instance, as Trasmiss reads it) filled for a new request.</summary>
    Private Shared Function Esame(cognome As String, codf As String) As GarbeTo.iscrEsame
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
        Return f
    End Function

    Private Shared Function Invia(f As Form, operazione As String) As GarbeTo.Trasmiss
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
            Dim t = Invia(f, "operaz1")
            t.Dispose()
        End Using
        Assert.StartsWith("98", f.PROTOCO.Text)
        Assert.Equal(1, Sql("SELECT * FROM logope WHERE azione LIKE @p0", "%ESAME N° " & f.PROTOCO.Text & "%").Rows.Count)
    End Sub

    <Fact>
    Public Sub RichiestaConCodiceFiscaleErratoNonParte()
        Dim f = Esame("NERI", "SBAGLIATO")
        Using w As New DialogWatcher()
            Invia(f, "operaz1")
            Assert.Contains(w.Seen, Function(s) s.Contains("Codice Fiscale"))
        End Using
        Assert.Equal("", f.PROTOCO.Text)
    End Sub

    ''' <summary>Pumps the form messages until cond holds (async handlers go on there), at most 20 s.</summary>
    Private Shared Sub Attendi(cond As Func(Of Boolean))
        Dim fine = Now.AddSeconds(20)
        While Not cond() AndAlso Now < fine
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Function Portale(azione As String, valore As String, pin As String) As GarbeTo.connessioneportalenew
        Dim c As New GarbeTo.connessioneportalenew
        c.userp.Text = "utenteportale"
        c.passp.Text = "passportale"
        c.pinp.Text = pin
        c.linkdestinazione.Text = GarbeTo.My.Settings.urlministero & "RichiestaPatenti"
        c.azione.Text = azione
        c.VALORE.Text = valore
        Return c
    End Function

    <Fact>
    Public Sub PortaleVerificaRinnovabilita()
        Dim c = Portale("RINNOVABILITA", "TO9999999Z", "1234")
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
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
        Assert.Equal("", c.DATO)
    End Sub

    <Fact>
    Public Sub PrenotaCandidatoInSedutaQuiz()
        ' an exam request whose candidate code (statino) the portal knows
        Dim risp = GarbeTo.modulo.inviows("/services/inserimentoRichiestaEsame", GarbeTo.modulo.wsRichiesta("inserimentoRichiestaEsameRequest",
            "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>BIANCHI</dtt:cognome><dtt:nome>ANNA</dtt:nome><dtt:codiceFiscale>BNCNNA95A41L219Y</dtt:codiceFiscale>"), "utenteportale", "passportale")
        Dim statino = GarbeTo.modulo.wsValore(risp, "pren:codiceStatino")
        Assert.NotEqual("", statino)
        Dim n As New GarbeTo.NAVIGATOREnew
        Using w As New DialogWatcher(Function(f) TypeOf f Is GarbeTo.connessioneportalenew)
            n.Show()
            n.BtnConnect.PerformClick()
            Attendi(Function() n.EleSedute.RowCount > 0)
            Assert.True(n.EleSedute.RowCount > 0, String.Join(";", w.Seen) & "|" & n.codautos.SelectedIndex & "|" & n.BtnConnect.Available & "|" & n.BtnConnect.Enabled & "|" & n.LAutConn.Text & "|" & GarbeTo.My.MyProject.Forms.frmmenu.dAutoscuole.RowCount)
            DoppioClic(n.EleSedute, 1, 0)
            Attendi(Function() n.Dettaglio.Visible)
            n.btmadd.PerformClick()
            n.CodCand.Text = statino
            n.inicog.Text = "BIA"
            n.btmconf.PerformClick()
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
End Class
