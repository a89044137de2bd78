Imports System.Reflection

''' <summary>
''' Payment buttons of the licence-practice and enrolment forms: retry payment,
''' credit search and pagoPA IUV, through their handlers against db1001 and the local stand-ins.
''' </summary>
Public Class Pratiche2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this constructor runs before
    ''' every test. It logs in as operator 3 and loads the driving schools into the shared default
    ''' frmmenu. It then calls frmmenu's non-public caricadati through reflection, so every test
    ''' starts from a loaded menu.
    ''' </summary>
    Public Sub New()
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
    End Sub

    ''' <summary>
    ''' Runs after each test and disposes every open form except the menu, so the default instances
    ''' used by the next test are created fresh. ToList takes a snapshot first because disposing a
    ''' form removes it from Application.OpenForms, which would break a live enumeration.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not TypeOf f Is GarbeTo.frmmenu Then f.Dispose()
        Next
    End Sub

    ''' <summary>Brings forward the tab that holds c, as the user does before using it.</summary>
    Private Shared Sub MostraScheda(c As Control)
        ' Climbs the parent chain until it reaches a TabPage. If c is not inside a TabPage, scheda
        ' becomes Nothing, TypeOf Nothing Is TabPage is False, and the next .Parent throws
        ' NullReferenceException. The tab has to be selected because a WinForms control reports
        ' Visible as False while its tab page is hidden.
        Dim scheda = c.Parent
        While Not TypeOf scheda Is TabPage
            scheda = scheda.Parent
        End While
        DirectCast(scheda.Parent, TabControl).SelectedTab = DirectCast(scheda, TabPage)
    End Sub

    <Fact>
    Public Sub EsameRitentaPagamento()
        ' Inserisci registers an exam request with payment type PA and returns its protocol
        ' number, which is then typed into PROTOCO.
        Dim prot = PraticheTests.Inserisci("inserimentoRichiestaEsame", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>RITENTA</dtt:cognome><dtt:nome>ANNA</dtt:nome>" &
                         "<dtt:codiceFiscale>RTNNNA90A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>")
        ' My.Forms gives the default instance. After Dispose disposes it, the next access builds a
        ' new one.
        Dim f = GarbeTo.My.MyProject.Forms.iscrEsame
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.TIPPAG.SelectedItem = "PAGOPA"
        f.PROTOCO.Text = prot
        Using w As New DialogWatcher
            ' At state index 1 the retry is refused, with a message that names PAGAMENTO DA
            ' RIPETERE. Single also checks that no other dialog has appeared yet.
            f.statorichiesta.SelectedIndex = 1
            PraticheTests.Clic(f, "RitPag_Click")
            Assert.Contains("PAGAMENTO DA RIPETERE", w.Seen.Single())
            ' Only with the state set to PAGAMENTO DA RIPETERE does the same handler go ahead, and
            ' its second message (Seen(1)) reports the payment as rigenerata.
            f.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE"
            PraticheTests.Clic(f, "RitPag_Click")
            Assert.Contains("rigenerata", w.Seen(1))
        End Using
    End Sub

    <Fact>
    Public Sub RinnovoRicercaCrediti()
        ' A renewal is inserted and then cancelled by its protocol. The test expects the cancelled
        ' practice's protocol to appear among the credits listed for TO0001.
        Dim prot = PraticheTests.Inserisci("inserimentoRinnovoPatente", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>CREDITO</dtt:cognome><dtt:nome>PIA</dtt:nome>" &
                         "<dtt:codiceFiscale>CRDPIA60A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>PA</dtt:tipologiaPagamento>")
        PraticheTests.Inserisci("cancellazioneRinnovoPatente", "<dtt:protocollo>" & prot & "</dtt:protocollo>")
        Dim r As New GarbeTo.iscrRinnovo()
        r.Show()
        r.codautos.SelectedIndex = 0
        Dim protocolli As New List(Of String)
        ' For every dettcrediti dialog it sees, the callback copies the crprotocollo cell of each
        ' grid row. It returns False for every dialog.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.dettcrediti Then protocolli.AddRange(DirectCast(d, GarbeTo.dettcrediti).eleCrediti.Rows.Cast(Of DataGridViewRow)().Select(Function(x) CStr(x.Cells("crprotocollo").Value)))
                                         Return False
                                     End Function)
            ' The first search runs with codautos at index 0 and is refused, with one message
            ' naming CODICE AUTOSCUOLA. Only the second search, after TO0001 is selected, reaches
            ' dettcrediti.
            PraticheTests.Clic(r, "BtnRicCre_Click")
            Assert.Contains("CODICE AUTOSCUOLA", w.Seen.Single())
            r.codautos.SelectedItem = "TO0001"
            PraticheTests.Clic(r, "BtnRicCre_Click")
        End Using
        Assert.Contains(prot, protocolli)
        ' BASE must still be enabled after the credit dialog has been shown.
        Assert.True(r.BASE.Enabled)
    End Sub

    <Fact>
    Public Sub DuplicatoGeneraIuvApreSatispay()
        ' A candidate code of 77 is enough input for btnGenIUV; no protocol is needed.
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.codicecandidato.Text = "77"
        Using w As New DialogWatcher
            PraticheTests.Clic(f, "btnGenIUV_Click")
            ' The handler's dialog may arrive later, so pending messages are pumped with DoEvents
            ' until a dialog is seen or 10 seconds pass.
            Dim limite = Now.AddSeconds(10)
            While w.Seen.Count = 0 AndAlso Now < limite
                Application.DoEvents()
            End While
            ' Exactly one dialog is expected. On failure, the message lists every text seen,
            ' joined by " // ".
            Assert.True(w.Seen.Count = 1, String.Join(" // ", w.Seen))
        End Using
        ' The IUV step opens the default satispay form and passes it the candidate code in
        ' codautos.Tag. It passes the school's combo index, as text, in txtAutoscuola, and locks
        ' the school combo.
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
        ' The same CancelEventArgs is reused. It starts with Cancel False, so the second assertion
        ' shows that the second call set it.
        Dim e As New System.ComponentModel.CancelEventArgs
        ' The validator is invoked through reflection with ann2AM as sender. Indices 1 and 2 are
        ' different annotations and are accepted.
        f.GetType().GetMethod("ann1AM_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.ann2AM, e})
        Assert.False(e.Cancel)
        ' Both combos now hold index 1, a repeated annotation, which the validator rejects by
        ' cancelling.
        f.ann2AM.SelectedIndex = 1
        f.GetType().GetMethod("ann1AM_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.ann2AM, e})
        Assert.True(e.Cancel)
    End Sub

    <Fact>
    Public Sub CorsoStatoEsteroConLuogoItaliano()
        Dim f As New GarbeTo.iscrCorso()
        f.Show()
        ' An Italian place of birth is typed first, and then a foreign state (index 1) is picked.
        f.Locn.Text = "TORINO"
        f.STAEST.SelectedIndex = 1
        Using w As New DialogWatcher
            ' STAEST_Validating is not public, hence reflection. It shows one message about the
            ' Italian place of birth, resets STAEST to index 0 and leaves Locn untouched.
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
        ' The payment tab is selected first, so the Visible checks reflect what the TIPPAG handler
        ' sets rather than the hidden tab.
        MostraScheda(f.panPagopa)
        ' PAGOPA shows panPagopa and hides Panrecucre. RECUPERO CREDITO does the opposite.
        f.TIPPAG.SelectedItem = "PAGOPA"
        Assert.True(f.panPagopa.Visible)
        Assert.False(f.Panrecucre.Visible)
        f.TIPPAG.SelectedItem = "RECUPERO CREDITO"
        Assert.False(f.panPagopa.Visible)
        Assert.True(f.Panrecucre.Visible)
        ' Choosing a state keeps the hidden code combo on the same index and shows the RitPag
        ' button for PAGAMENTO DA RIPETERE.
        f.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE"
        Assert.Equal(f.statorichiesta.SelectedIndex, f.statorichiestacod.SelectedIndex)
        Assert.True(f.RitPag.Visible)
    End Sub
    <Fact>
    Public Sub RinnovoInformativaERegistro()
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        f.cog.Text = "PRIVACY"
        ' PreviewPrintController renders pages in memory instead of sending them to a printer.
        ' GetPreviewPageInfo then returns one entry per page, so a length of 1 means the document
        ' printed exactly one page.
        Dim pagine As New Drawing.Printing.PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        Dim tipo As String = ""
        ' The callback reads the tipo label of the VisRegistro dialog; from the renewal form it is
        ' expected to read Incarichi.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.VisRegistro Then tipo = DirectCast(d, GarbeTo.VisRegistro).tipo.Text
                                         Return False
                                     End Function)
            PraticheTests.Clic(f, "MostraRegistri_Click")
        End Using
        Assert.Equal("Incarichi", tipo)
    End Sub

    <Fact>
    Public Sub EsameERinnovoSaldoPuntiDalPortale()
        ' The same check runs on two form types. Controls are looked up by name with
        ' Controls.Find(..., True), which searches nested containers; (0) throws
        ' IndexOutOfRangeException if a form lacks that control.
        For Each f As Form In {New GarbeTo.iscrEsame(), New GarbeTo.iscrRinnovo()}
            f.Show()
            CType(f.Controls.Find("codautos", True)(0), ComboBox).SelectedItem = "TO0001"
            f.Controls.Find("Codf", True)(0).Text = "RSSMRA80A01L219X"
            f.Controls.Find("npatposs", True)(0).Text = "TO1234567A"
            ' Button14 shows "?" until the point balance arrives, so its text doubles as the
            ' completion signal.
            Dim saldo = f.Controls.Find("Button14", True)(0)
            Using w As New DialogWatcher
                PraticheTests.Clic(f, "Button14_Click")
                ' Messages are pumped for up to 20 seconds while the text is still "?". A result
                ' of "20" with no dialog counts as a pass for both forms.
                Dim limite = Now.AddSeconds(20)
                While saldo.Text = "?" AndAlso Now < limite
                    Application.DoEvents()
                End While
                Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
            End Using
            Assert.Equal("20", saldo.Text)
        Next
    End Sub

    <Fact>
    Public Sub RinnovoAccontiDelCandidato()
        ' btnAcc opens acconti with the candidate's surname in lcognome and the school code in
        ' lcodaut. They are captured joined by "|", giving "ACCONTO|TO0001".
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        f.cog.Text = "ACCONTO"
        f.codautos.SelectedItem = "TO0001"
        Dim intestazione As String = ""
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.acconti Then intestazione = DirectCast(d, GarbeTo.acconti).lcognome.Text & "|" & DirectCast(d, GarbeTo.acconti).lcodaut.Text
                                         Return False
                                     End Function)
            f.btnAcc.PerformClick()
        End Using
        Assert.Equal("ACCONTO|TO0001", intestazione)
    End Sub

    <Fact>
    Public Sub DuplicatoCertificatoStatoERitentaPagamento()
        ' A medical-certificate request with payment type NP is inserted, and its protocol is
        ' loaded into the certificate fields.
        Dim prot = PraticheTests.Inserisci("inserimentoPrimaFaseCertificatoMedico", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:cognome>CERTO</dtt:cognome><dtt:nome>LIA</dtt:nome><dtt:codiceFiscale>CRTLIA80A41L219X</dtt:codiceFiscale><dtt:tipologiaPagamento>NP</dtt:tipologiaPagamento>")
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.cmCodautos.SelectedItem = "TO0001"
        f.protmedico.Text = prot
        MostraScheda(f.cmPagam)
        Using w As New DialogWatcher
            ' cmAggStato_Click serves more than one button and is passed different senders here.
            ' With cmAggStato it fetches the state, PRIMA FASE with code PF, and shows one dialog,
            ' so later messages are Seen(1) and Seen(2).
            PraticheTests.Clic(f, "cmAggStato_Click", f.cmAggStato)
            Assert.True(f.cmStatorich.Text = "PRIMA FASE", String.Join(" // ", w.Seen))
            Assert.Equal("PF", f.cmStatorichCod.Text)
            ' Sent from cmRitPag while the state is still PRIMA FASE, the handler refuses, with a
            ' message naming PAGAMENTO DA RIPETERE.
            PraticheTests.Clic(f, "cmAggStato_Click", f.cmRitPag)
            Assert.Contains("PAGAMENTO DA RIPETERE", w.Seen(1))
            ' Selecting the state moves the code combo to RP. Choosing PAGOPA then shows the
            ' certificate pagoPA panel together with cmRitPag.
            f.cmStatorich.SelectedItem = "PAGAMENTO DA RIPETERE"
            Assert.Equal("RP", f.cmStatorichCod.Text)
            f.cmPagam.SelectedItem = "PAGOPA"
            Assert.True(f.panCertpagoPA.Visible AndAlso f.cmRitPag.Visible)
            ' Now in RP and PAGOPA, the cmRitPag path regenerates the payment, reported in the
            ' third message.
            PraticheTests.Clic(f, "cmAggStato_Click", f.cmRitPag)
            Assert.Contains("rigenerata", w.Seen(2))
        End Using
    End Sub

    <Fact>
    Public Sub RinnovoListinoAggiungeVoce()
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        ' The row count before the click marks the index of the row the confirmation should
        ' append.
        Dim righe = f.dgPrezzi.Rows.Count
        ' The callback fills the ConfPrezzi dialog with BOLLO for 16 and confirms it. For example,
        ' 3 rows before the click means 4 after, with BOLLO in dgDescr of row 3.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.ConfPrezzi Then Return False
                                         Dim c = DirectCast(d, GarbeTo.ConfPrezzi)
                                         c.txtFree.Text = "BOLLO"
                                         c.impo.Text = "16"
                                         c.btnConf.PerformClick()
                                         Return True
                                     End Function)
            PraticheTests.Clic(f, "btnAddPr_Click", f.btnAddPr)
        End Using
        Assert.Equal(righe + 1, f.dgPrezzi.Rows.Count)
        Assert.Equal("BOLLO", f.dgPrezzi.Item("dgDescr", righe).Value)
    End Sub

    <Fact>
    Public Sub DuplicatoApreAnnotazioniEPortale()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        Dim aperti As New List(Of String)
        ' Every dialog's type name is recorded. Distinct drops repeat sightings, and Assert.Equal
        ' compares the sequences in order: Annoteadatt from the first click, then Portale from the
        ' second.
        Using w As New DialogWatcher(Function(d)
                                         aperti.Add(d.GetType.Name)
                                         Return False
                                     End Function)
            PraticheTests.Clic(f, "btnVediAnnot_Click")
            PraticheTests.Clic(f, "Button3_Click")
        End Using
        Assert.Equal({"Annoteadatt", "Portale"}, aperti.Distinct())
    End Sub

    <Fact>
    Public Sub EsameCategoriaPossedutaMostraAnnotazioni()
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        MostraScheda(f.CBpB)
        ' Checking the held category B shows its annotation and date fields, paints the box
        ' DarkOliveGreen and adds B to tPatPoss. Unchecking hides them again and leaves tPatPoss
        ' empty.
        f.CBpB.Checked = True
        Assert.True(f.ann1B.Visible AndAlso f.dataB.Visible)
        Assert.Equal(Color.DarkOliveGreen, f.CBpB.BackColor)
        Assert.Contains("B", f.tPatPoss.Text)
        f.CBpB.Checked = False
        Assert.False(f.ann1B.Visible)
        Assert.Equal("", f.tPatPoss.Text)
    End Sub

    <Fact>
    Public Sub DuplicatoNoteDelCandidato()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        ' The callback writes the note into VisNote and confirms it. The form is expected to copy
        ' the note into txtNote and mark btmNote Chartreuse.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.VisNote Then Return False
                                         DirectCast(d, GarbeTo.VisNote).txtNote.Text = "PORTARE FOTO"
                                         DirectCast(d, GarbeTo.VisNote).btmConf.PerformClick()
                                         Return True
                                     End Function)
            PraticheTests.Clic(f, "btmNote_Click")
        End Using
        Assert.Equal("PORTARE FOTO", f.txtNote.Text)
        Assert.Equal(Color.Chartreuse, f.btmNote.BackColor)
    End Sub

    <Fact>
    Public Sub RinnovoFotoDaScansione()
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        ' The callback gives scansione a 400x480 picture, marks fotopresa as "si" and confirms.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.scansione Then Return False
                                         Dim s = DirectCast(d, GarbeTo.scansione)
                                         s.foto2.Image = New Bitmap(400, 480) : s.fotopresa.Text = "si"
                                         s.btnconf.PerformClick()
                                         Return True
                                     End Function)
            PraticheTests.Clic(f, "foto_DoubleClick")
        End Using
        ' The acquired photo is resized to 260x315, and delfoto.Tag becomes "S".
        Assert.Equal(New Size(260, 315), f.foto.Image.Size)
        Assert.Equal("S", f.delfoto.Tag)
    End Sub

    <Fact>
    Public Sub DuplicatoStampaDaStampe()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.cog.Text = "STAMPATO"
        Dim pagine As New Drawing.Printing.PreviewPrintController()
        Dim elenco As New List(Of String)
        ' From the Stampe dialog the callback keeps the full list of printable documents, selects
        ' the birth-data document and prints it to the preview controller.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.Stampe Then Return False
                                         Dim s = DirectCast(d, GarbeTo.Stampe)
                                         elenco.AddRange(s.EleDocumenti.Items.Cast(Of Object).Select(Function(x) x.ToString))
                                         s.EleDocumenti.SelectedItem = "DATA E LUOGO DI NASCITA"
                                         s.documentodastampare.PrintController = pagine
                                         s.documentodastampare.Print()
                                         s.Close()
                                         Return True
                                     End Function)
            PraticheTests.Clic(f, "btmStampe_Click")
        End Using
        ' One preview page is expected. The duplicate's list must offer the CQC provisional permit
        ' but not the FAC-SIMILE FOGLIO ROSA.
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        Assert.Contains("PERMESSO PROVVISORIO QUALIFICAZIONE CQC", elenco)
        Assert.DoesNotContain("FAC-SIMILE FOGLIO ROSA", elenco)
    End Sub

    <Fact>
    Public Sub DuplicatoCalcolaCodiceFiscale()
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.cog.Text = "ROSSI"
        f.Nom.Text = "MARIO"
        f.datn.MyDate.Text = "01/01/1980"
        f.Locn.Text = "TORINO"
        f.PROVN.SelectedItem = "TO"
        Using w As New DialogWatcher
            ' With SESSO still empty the calculation is refused with "Alcuni dati". The second
            ' click, after UOMO is chosen, fills the code.
            PraticheTests.Clic(f, "btnCF_Click")
            Assert.Contains("Alcuni dati", w.Seen.Single())
            f.SESSO.SelectedItem = "UOMO"
            PraticheTests.Clic(f, "btnCF_Click")
        End Using
        ' For TORINO the place code is expected to be L219. Only the first 15 characters of Codf
        ' are compared, leaving its final character out.
        Assert.Equal("L219", f.CODCODF.Text)
        Assert.StartsWith("RSSMRA80A01L219", f.Codf.Text)
    End Sub

    <Fact>
    Public Sub ModificaProtocolloEAnnulla()
        ' The same edit, refuse, cancel and confirm cycle runs on four enrolment forms. iscrEsame
        ' calls its protocol field PROTOCO while the others use propat, and iscrRinnovo takes a
        ' differently shaped number.
        For Each f As Form In {New GarbeTo.iscrdup(), New GarbeTo.iscrEsame(), New GarbeTo.iscrRinnovo(), New GarbeTo.iscrPATCQC()}
            f.Show()
            Dim c = Function(nome As String) f.Controls.Find(nome, True)(0)
            Dim prot = c(If(TypeOf f Is GarbeTo.iscrEsame, "PROTOCO", "propat"))
            Dim numero = If(TypeOf f Is GarbeTo.iscrRinnovo, "TOU1123450", "75TO123450")
            ' The label named "l" plus the field name gets the same number as the field, so both
            ' agree before editing starts.
            c("l" & prot.Name).Text = numero
            prot.Text = numero
            ' Entering edit mode disables TabPage2 and paints the protocol's container DarkKhaki.
            PraticheTests.Clic(f, "btmModProt_Click")
            Assert.False(c("TabPage2").Enabled)
            Assert.Equal(Color.DarkKhaki, prot.Parent.BackColor)
            prot.Text = "75TO999999"
            c("nreg").Text = "5"
            Using w As New DialogWatcher
                ' A registry number without a registry date is refused, with one message naming
                ' Data Iscrizione Registro.
                PraticheTests.Clic(f, "BtmConfProt_Click")
                Assert.Contains("Data Iscrizione Registro", w.Seen.Single())
            End Using
            ' Annulla puts back the starting number, clears nreg, re-enables TabPage2 and btmback,
            ' and restores Navy.
            PraticheTests.Clic(f, "btnAnnulla_Click")
            Assert.Equal(numero, prot.Text)
            Assert.Equal("", c("nreg").Text)
            Assert.True(c("TabPage2").Enabled AndAlso c("btmback").Enabled)
            Assert.Equal(Color.Navy, prot.Parent.BackColor)
            PraticheTests.Clic(f, "btmModProt_Click")
            ' The second edit changes only the number. For example, "75TO123450" becomes
            ' "75TO987650" and "TOU1123450" becomes "TOU1987650", and it is accepted.
            prot.Text = numero.Replace("1234", "9876")
            PraticheTests.Clic(f, "BtmConfProt_Click")
            Assert.True(c("TabPage2").Enabled)
            Assert.Equal(numero.Replace("1234", "9876"), prot.Text)
        Next
    End Sub

    <Fact>
    Public Sub RinnovoRecuperaOmonimoDallAnagrafe()
        ' The surname takes the last eight digits of the current ticks, so the inserted person
        ' does not collide with rows left by earlier runs.
        Dim cogn = "OMONIMO" & Now.Ticks Mod 100000000
        Sql("INSERT INTO iscritti (cogn, nom, datan, codfis, sess, cittar) VALUES (@p0, 'IRMA', '1970-05-06', 'MNMRMI70E46L219X', 'F', 'TORINO')", cogn)
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        f.cog.Text = cogn
        ' Only the first letters of the name are typed. BTMRECU finds the namesake, and confirming
        ' frmOmoni copies the stored data into the form.
        f.Nom.Text = "IR"
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.frmOmoni Then Return False
                                         DirectCast(d, GarbeTo.frmOmoni).btmconf.PerformClick()
                                         Return True
                                     End Function)
            PraticheTests.Clic(f, "BTMRECU_Click")
        End Using
        Assert.Equal("IRMA", f.Nom.Text)
        Assert.Equal("MNMRMI70E46L219X", f.Codf.Text)
        ' The date stored as year-month-day is shown as day/month/year, and sess 'F' is shown as
        ' DONNA.
        Assert.Equal("06/05/1970", f.datn.MyDate.Text)
        Assert.Equal("DONNA", f.SESSO.Text)
    End Sub

    <Fact>
    Public Sub RinnovoLuogoRilascioPatente()
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        f.npatposs.Text = "TO1234567A"
        f.emiss.MyDate.Text = "01/02/2010"
        ' Once the issue date is validated, the licence number's prefix is expected to yield
        ' MCTC-TO as the place of issue.
        PraticheTests.Clic(f, "emiss_Validated")
        Assert.Equal("MCTC-TO", f.luogo.Text)
        f.npatposs.Text = "TO12"
        Dim e As New System.ComponentModel.CancelEventArgs
        Using w As New DialogWatcher
            ' A truncated number is refused by the validator with a "non è valido" message, and
            ' e.Cancel is set so focus would stay on the field.
            f.GetType().GetMethod("npatposs_Validating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.npatposs, e})
            Assert.Contains("non è valido", w.Seen.Single())
        End Using
        Assert.True(e.Cancel)
    End Sub

    ''' <summary>A new exam enrolment typed on iscrEsame, the fields its save requires filled.</summary>
    Private Shared Sub CompilaEsame(f As GarbeTo.iscrEsame, cognome As String)
        f.codautos.SelectedItem = "TO0001"
        ' TIPOISCR is set only when nothing past index 0 is chosen, so a type picked by the
        ' caller, such as PRIVATISTA, survives.
        If f.TIPOISCR.SelectedIndex < 1 Then f.TIPOISCR.SelectedItem = "INTERNO"
        f.SESSO.SelectedItem = "DONNA"
        f.cog.Text = cognome
        f.Nom.Text = "GIULIA"
        f.datn.MyDate.Text = "03/02/2005"
        f.patrich.SelectedItem = "B "
        f.privCb1ok.Checked = True
        f.privCb2no.Checked = True
    End Sub

    <Fact>
    Public Sub EsameRiapertoMantieneTipoIscrizione()
        ' Any earlier PRIVATISTARIAPERTO row is renamed, so the saved enrolment is the only one
        ' with that surname.
        Sql("UPDATE iscritti SET cogn = 'PRIVATISTAPRIMA' WHERE cogn = 'PRIVATISTARIAPERTO'")
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        f.TIPOISCR.SelectedItem = "PRIVATISTA"
        CompilaEsame(f, "PRIVATISTARIAPERTO")
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' After the save, modulo.codicecandidatoricerca holds the candidate id, which the query
        ' below uses as iscritti_cod_ana.
        Dim id = GarbeTo.modulo.codicecandidatoricerca
        ' opened again from the archive and saved again
        Dim g As New GarbeTo.iscrEsame()
        ' The id is set before Show, so it is already in place when the form loads and opens the
        ' stored enrolment.
        g.codicecandidato.Text = id.ToString
        Using w As New DialogWatcher
            g.Show()
            Assert.Equal("PRIVATISTA", g.TIPOISCR.SelectedItem)
            g.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' Saving the reopened record must keep the private-candidate type, stored as PR.
        Assert.Equal("PR", Sql("SELECT tipoiscrn FROM interno WHERE iscritti_cod_ana = @p0", id).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ConteggiDettaglioRiconseguimenti()
        ' Earlier interno rows for RICONSEGUE are deleted, so the inserted row is the only one
        ' counted.
        Sql("DELETE interno FROM interno JOIN iscritti ON iscritti.cod_ana = interno.iscritti_cod_ana WHERE cogn = 'RICONSEGUE'")
        Sql("INSERT INTO iscritti (cogn, nom) VALUES ('RICONSEGUE','PIA')")
        ' MAX(cod_ana) picks the row just inserted only if no other insert happens in between.
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr) VALUES (@p0,'TO0001','IN','2033-07-10')", id)
        Dim f As New GarbeTo.conteggi()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.dataini.MyDate.Text = "01/07/2033"
        f.datafin.MyDate.Text = "31/07/2033"
        PraticheTests.Clic(f, "Button1_Click")
        Assert.StartsWith("1", f.lTR.Text)
        ' the user double-clicks the re-licensing count
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lTR, {EventArgs.Empty})
        Assert.True(f.GroupDettaglio.Visible)
        ' The detail grid must list exactly the inserted re-licensing candidate.
        Assert.Equal(1, f.eleIscritti.Rows.Count)
        Assert.Equal("RICONSEGUE", f.eleIscritti.Rows(0).Cells("eleCognome").Value)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RegistroEsamiElencaENonRipeteIlNumero()
        ' Any earlier holder of number 9871 is reset to '0', so the first save may take that
        ' number.
        Sql("UPDATE statini SET nreg = '0' WHERE nreg = '9871'")
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        CompilaEsame(f, "REGISTRATO")
        f.nreg.Text = "9871"
        f.datreg.MyDate.Text = Today.ToString("dd/MM/yyyy")
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim g As New GarbeTo.iscrEsame()
        g.Show()
        MostraScheda(g.MostraRegistri)
        Assert.True(g.MostraRegistri.Visible AndAlso g.MostraRegistri.Enabled)
        Dim righe As New List(Of String)
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is GarbeTo.VisRegistro Then Return False
                                         ' Rows are collected only on the first sighting. The
                                         ' close is posted with BeginInvoke, so it runs once the
                                         ' dialog is fully shown.
                                         If righe.Count = 0 Then righe.AddRange(DirectCast(d, GarbeTo.VisRegistro).eleRegistro.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("N_REG").Value.ToString & " " & r.Cells("COGNOME").Value.ToString))
                                         d.BeginInvoke(New Action(AddressOf d.Close))
                                         Return True
                                     End Function)
            g.MostraRegistri.PerformClick()
        End Using
        Assert.Contains("9871 REGISTRATO", righe)
        ' the same number in the same year is refused to another candidate
        CompilaEsame(g, "REGISTRATODUE")
        g.nreg.Text = "9871"
        g.datreg.MyDate.Text = Today.ToString("dd/MM/yyyy")
        Using w As New DialogWatcher
            g.btmconf.PerformClick()
            Assert.Contains("risulta già assegnato a REGISTRATO GIULIA", w.Seen.Single())
        End Using
        Assert.Equal(0, Sql("SELECT 1 FROM iscritti WHERE cogn = 'REGISTRATODUE'").Rows.Count)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub AcquisizioneDaVisCedSalvaEChiude()
        ' Any older ACQUISITO row is renamed, so the final query matches only the enrolment
        ' created here.
        Sql("UPDATE iscritti SET cogn = 'ACQUISITOPRIMA' WHERE cogn = 'ACQUISITO'")
        Dim prot = PraticheTests.Inserisci("inserimentoRichiestaEsame", "<dtt:codOperatore>TO0001</dtt:codOperatore><dtt:uffOperativo>TO</dtt:uffOperativo><dtt:cognome>ACQUISITO</dtt:cognome><dtt:nome>GIULIA</dtt:nome>" &
            "<dtt:codiceFiscale>CQSGLI05B43L219C</dtt:codiceFiscale><dtt:categoriaRichiesta>B</dtt:categoriaRichiesta><dtt:tipologiaPagamento>NP</dtt:tipologiaPagamento>")
        Dim v = GarbeTo.My.MyProject.Forms.visced
        v.Show()
        v.codautos.SelectedItem = "TO0001"
        v.TIPOISCR.SelectedIndex = 1
        v.prefprot.Text = "TO"
        v.ESAM1.Checked = True
        v.ricprot.Text = prot
        ' The search by school, type, prefix and protocol must return the inserted request as its
        ' single row.
        v.btmTrasm.PerformClick()
        Assert.Equal(1, v.eleRicerca.RowCount)
        ' in the detail the user acquires the request, completes the enrolment and saves it
        Dim passi As New HashSet(Of Form), acquisisci As Boolean = False
        Using w As New DialogWatcher(Function(d)
                                         Dim det = TryCast(d, GarbeTo.dettaglio), esa = TryCast(d, GarbeTo.iscrEsame)
                                         If det Is Nothing AndAlso esa Is Nothing Then Return False
                                         If Not passi.Add(d) Then Return True
                                         If det IsNot Nothing Then
                                             ' The test records whether the acquire button is
                                             ' usable, then posts the click so it runs after the
                                             ' dialog has opened.
                                             acquisisci = det.BtnAcquisisci.Visible AndAlso det.BtnAcquisisci.Enabled
                                             det.BeginInvoke(New Action(AddressOf det.BtnAcquisisci.PerformClick))
                                         Else
                                             ' The exam form opened by the acquisition is
                                             ' completed and saved through a posted action, with
                                             ' the surname that came from the request kept.
                                             esa.BeginInvoke(New Action(Sub()
                                                                            CompilaEsame(esa, esa.cog.Text)
                                                                            esa.btmconf.PerformClick()
                                                                        End Sub))
                                         End If
                                         Return True
                                     End Function)
            DoppioClic(v.eleRicerca, 2, 0)
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        ' Both forms must have been reached, visced re-enabled and neither form left open. Exactly
        ' one statini row must link the surname to the protocol.
        Assert.True(acquisisci)
        Assert.Equal(2, passi.Count)
        Assert.True(v.Enabled)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is GarbeTo.dettaglio OrElse TypeOf x Is GarbeTo.iscrEsame)
        Assert.Equal(1, Sql("SELECT 1 FROM iscritti JOIN statini ON statini.iscritti_cod_ana = cod_ana WHERE cogn = 'ACQUISITO' AND statino = @p0", prot).Rows.Count)
        v.Dispose()
    End Sub
    <Fact>
    Public Sub RinnovoECqcRiapertiCambianoEToglionoIPrezzi()
        For Each f As Form In {New GarbeTo.iscrRinnovo(), New GarbeTo.iscrPATCQC()}
            Dim c = Function(nome As String) f.Controls.Find(nome, True)(0)
            ' The type code, CV for renewal and PC for CQC, is stored both as the first name and
            ' as tipoiscrn. last_insert_id returns the id of the row just inserted into iscritti.
            Dim tipo = If(TypeOf f Is GarbeTo.iscrRinnovo, "CV", "PC")
            Dim id = CInt(Sql("INSERT INTO iscritti (cogn, nom, datan, sess, codfis) VALUES ('PREZZIRIAPERTI', @p0, '1970-05-12', 'M', 'XXXLCU70E12L219X'); SELECT last_insert_id()", tipo).Rows(0)(0))
            Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr, priv1, priv2) VALUES (@p0, 'TO0001', @p1, curdate(), 'SI', 'NO')", id, tipo)
            Sql("INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo) VALUES (@p0, 'ISCRIZIONE', 'TL', 200), (@p0, 'BOLLO', 'TL', 16)", id)
            ' The candidate id is set before Show, so loading finds the two stored prices.
            c("codicecandidato").Text = id.ToString
            f.Show()
            Dim dg = CType(c("dgPrezzi"), DataGridView)
            Assert.Equal(2, dg.Rows.Count)
            MostraScheda(dg)
            ' the first price changed to 111, the second deleted, then saved
            dg.CurrentCell = dg.Item("dgDescr", 0)
            ' Editing the current first row through ConfPrezzi changes its amount to 111.
            Using w As New DialogWatcher(Function(d)
                                             If Not TypeOf d Is GarbeTo.ConfPrezzi Then Return False
                                             Dim p = DirectCast(d, GarbeTo.ConfPrezzi)
                                             p.impo.Text = "111"
                                             p.btnConf.PerformClick()
                                             Return True
                                         End Function)
                CType(c("btnModPr"), Button).PerformClick()
            End Using
            dg.CurrentCell = dg.Item("dgDescr", 1)
            Using w As New DialogWatcher(Function(d)
                                             ' Every dialog without a control named avviso gets
                                             ' DialogResult Yes, which answers the delete
                                             ' confirmation. A single message mentioning eliminare
                                             ' is expected across the delete and the save.
                                             If d.Controls.Find("avviso", True).Length = 0 Then d.DialogResult = DialogResult.Yes
                                             Return False
                                         End Function)
                CType(c("btnDelPr"), Button).PerformClick()
                CType(c("btmconf"), Button).PerformClick()
                Assert.Contains("eliminare", w.Seen.Single())
            End Using
            ' Only the edited price may remain in the database. CInt drops the decimal part of the
            ' stored amount, giving "ISCRIZIONE 111".
            Assert.Equal("ISCRIZIONE 111", String.Join(",", Sql("SELECT descr, importo FROM newprezzi WHERE iscritti_cod_ana = @p0", id).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & CInt(r(1)))))
        Next
    End Sub
End Class
