Imports System.Reflection

''' <summary>
''' Payment buttons of the licence-practice and enrolment forms (issues 4 and 5): retry payment,
''' credit search and pagoPA IUV, through their handlers against db1001 and the local stand-ins.
''' </summary>
Public Class Pratiche2Tests
    Implements IDisposable

    Public Sub New()
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not TypeOf f Is GarbeTo.frmmenu Then f.Dispose()
        Next
    End Sub

    Private Shared Sub Clic(f As Form, handler As String)
        f.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>Sends a request to the ministry stand-in with the school's portal credentials; returns its protocol.</summary>
    Private Shared Function Invia(servizio As String, corpo As String) As String
        Dim s = Sql("SELECT usport, pasportdec FROM autoscuole WHERE codaut = 'TO0001'").Rows(0)
        Dim risposta = GarbeTo.modulo.inviows("/services/" & servizio, GarbeTo.modulo.wsRichiesta(servizio & "Request", corpo), s("usport").ToString, s("pasportdec").ToString)
        Return GarbeTo.modulo.wsValore(risposta, "pren:protocollo")
    End Function

    <Fact>
    Public Sub EsameRitentaPagamento()
        Dim prot = Invia("inserimentoRichiestaEsame", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>RITENTA</dtt:cognome><dtt:nome>ANNA</dtt:nome>" &
                         "<dtt:codiceFiscale>RTNNNA90A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>")
        Dim f = GarbeTo.My.MyProject.Forms.iscrEsame
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.TIPPAG.SelectedItem = "PAGOPA"
        f.PROTOCO.Text = prot
        Using w As New DialogWatcher
            f.statorichiesta.SelectedIndex = 1
            Clic(f, "RitPag_Click")
            Assert.Contains("PAGAMENTO DA RIPETERE", w.Seen.Single())
            f.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE"
            Clic(f, "RitPag_Click")
            Assert.Contains("rigenerata", w.Seen(1))
        End Using
    End Sub

    <Fact>
    Public Sub RinnovoRicercaCrediti()
        Dim prot = Invia("inserimentoRinnovoPatente", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>CREDITO</dtt:cognome><dtt:nome>PIA</dtt:nome>" &
                         "<dtt:codiceFiscale>CRDPIA60A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>")
        Invia("cancellazioneRinnovoPatente", "<dtt:protocollo>" & prot & "</dtt:protocollo>")
        Dim r As New GarbeTo.iscrRinnovo()
        r.Show()
        r.codautos.SelectedIndex = 0
        Dim protocolli As New List(Of String)
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.dettcrediti Then protocolli.AddRange(DirectCast(d, GarbeTo.dettcrediti).eleCrediti.Rows.Cast(Of DataGridViewRow)().Select(Function(x) CStr(x.Cells("crprotocollo").Value)))
                                         Return False
                                     End Function)
            Clic(r, "BtnRicCre_Click")
            Assert.Contains("CODICE AUTOSCUOLA", w.Seen.Single())
            r.codautos.SelectedItem = "TO0001"
            Clic(r, "BtnRicCre_Click")
        End Using
        Assert.Contains(prot, protocolli)
        Assert.True(r.BASE.Enabled)
    End Sub

    <Fact>
    Public Sub DuplicatoGeneraIuvApreSatispay()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.codicecandidato.Text = "77"
        Using w As New DialogWatcher
            Clic(f, "btnGenIUV_Click")
            Dim limite = Now.AddSeconds(10)
            While w.Seen.Count = 0 AndAlso Now < limite
                Application.DoEvents()
            End While
            Assert.True(w.Seen.Count = 1, String.Join(" // ", w.Seen))
        End Using
        Dim s = GarbeTo.My.MyProject.Forms.satispay
        Assert.Equal("77", s.codautos.Tag)
        Assert.Equal(f.codautos.SelectedIndex.ToString, s.txtAutoscuola.Text)
        Assert.False(s.codautos.Enabled)
    End Sub
    <Fact>
    Public Sub CorsoRifiutaAnnotazioneRipetuta()
        Dim f As New GarbeTo.iscrCorso()
        f.Show()
        f.ann1AM.SelectedIndex = 1
        f.ann2AM.SelectedIndex = 2
        Dim e As New System.ComponentModel.CancelEventArgs
        f.GetType().GetMethod("ann1AM_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.ann2AM, e})
        Assert.False(e.Cancel)
        f.ann2AM.SelectedIndex = 1
        f.GetType().GetMethod("ann1AM_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.ann2AM, e})
        Assert.True(e.Cancel)
    End Sub

    <Fact>
    Public Sub CorsoStatoEsteroConLuogoItaliano()
        Dim f As New GarbeTo.iscrCorso()
        f.Show()
        f.Locn.Text = "TORINO"
        f.STAEST.SelectedIndex = 1
        Using w As New DialogWatcher
            f.GetType().GetMethod("STAEST_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.STAEST, New System.ComponentModel.CancelEventArgs})
            Assert.Contains("Località' Nascita Italiana", w.Seen.Single())
        End Using
        Assert.Equal(0, f.STAEST.SelectedIndex)
        Assert.Equal("TORINO", f.Locn.Text)
    End Sub
    <Fact>
    Public Sub DuplicatoPannelliPagamentoEStato()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        Dim scheda = f.panPagopa.Parent
        While Not TypeOf scheda Is TabPage
            scheda = scheda.Parent
        End While
        f.schede.SelectedTab = DirectCast(scheda, TabPage)
        f.TIPPAG.SelectedItem = "PAGOPA"
        Assert.True(f.panPagopa.Visible)
        Assert.False(f.Panrecucre.Visible)
        f.TIPPAG.SelectedItem = "RECUPERO CREDITO"
        Assert.False(f.panPagopa.Visible)
        Assert.True(f.Panrecucre.Visible)
        f.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE"
        Assert.Equal(f.statorichiesta.SelectedIndex, f.statorichiestacod.SelectedIndex)
        Assert.True(f.RitPag.Visible)
    End Sub
    <Fact>
    Public Sub RinnovoInformativaERegistro()
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        f.cog.Text = "PRIVACY"
        Dim pagine As New Drawing.Printing.PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        Dim tipo As String = ""
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.VisRegistro Then tipo = DirectCast(d, GarbeTo.VisRegistro).tipo.Text
                                         Return False
                                     End Function)
            Clic(f, "MostraRegistri_Click")
        End Using
        Assert.Equal("Incarichi", tipo)
    End Sub
End Class
