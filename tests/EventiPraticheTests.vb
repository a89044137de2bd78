Imports System.Reflection

''' <summary>
''' Events of the practice forms that no code handled: the medical-certificate buttons of
''' iscrdup through Trasmiss, the pagoPA credit balance (BtnSalCred), the school's price list
''' (btnImpPrezzi) and the checks joined to the fields' own events, raised as the user raises them.
''' </summary>
Public Class EventiPraticheTests
    Implements IDisposable

    ' The practices' start (operator, schools, lists of the menu) and end (their forms disposed).
    Private ReadOnly pratiche As New PraticheTests()

    ''' <summary>
    ''' Runs the shared practice teardown, then clears the doctor credentials that the second phase
    ''' stores in modulo (see the userMedico check in the certificate test), so they don't carry
    ''' over into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        pratiche.Dispose()
        GarbeTo.modulo.userMedico = ""
        GarbeTo.modulo.passMedico = ""
    End Sub

    ''' <summary>Brings forward the tab that holds c, as the user does before using it.</summary>
    Private Shared Sub MostraScheda(c As Control)
        ' Walks up the parent chain to the first TabPage; c must lie inside a TabPage of a
        ' TabControl, otherwise the walk reaches Nothing and the next Parent access throws.
        Dim scheda = c.Parent
        Do Until TypeOf scheda Is TabPage : scheda = scheda.Parent : Loop
        ' Selecting the page on its owning TabControl shows it, so the Visible checks on its
        ' controls in the tests below can be true.
        CType(scheda.Parent, TabControl).SelectedTab = scheda
    End Sub

    ''' <summary>Leaves a field as the focus moving on does: its Validating, then (not cancelled) its Validated; True when cancelled.</summary>
    Private Shared Function Lascia(c As Control) As Boolean
        Dim e As New System.ComponentModel.CancelEventArgs
        ' OnValidating and OnValidated are protected members of Control, so they are reached
        ' through reflection; invoking them raises the same handlers that a focus change would.
        GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        ' As in WinForms, Validated is raised only when no Validating handler set Cancel.
        If Not e.Cancel Then GetType(Control).GetMethod("OnValidated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Return e.Cancel
    End Function

    ''' <summary>
    ''' The action text of the newest logope row, the one with the highest idlogope; Rows(0) throws
    ''' if the table is empty.
    ''' </summary>
    Private Shared Function UltimoLog() As String
        Return Sql("SELECT azione FROM logope ORDER BY idlogope DESC LIMIT 1").Rows(0)(0).ToString
    End Function

    ''' <summary>A duplicate practice with the person and the certificate section's school filled in.</summary>
    Private Shared Function Duplicato(cognome As String, codf As String) As GarbeTo.iscrdup
        ' The form is shown before its fields are set, so whatever its Load does runs first and
        ' cannot overwrite them.
        Dim f As New GarbeTo.iscrdup()
        f.Show()
        f.codautos.SelectedItem = "TO0001"
        f.cmCodautos.SelectedItem = "TO0001"
        f.cog.Text = cognome
        f.Nom.Text = "PAOLO"
        f.datn.MyDate.Text = "01/02/1985"
        f.Codf.Text = codf
        f.patCerMed.SelectedItem = "B"
        Return f
    End Function

    ''' <summary>The doctor types his credentials in the dialog the second phase opens.</summary>
    Private Shared Function Medico(x As Form) As Boolean
        ' Any other form is left to the watcher; True tells it that this dialog was answered.
        If Not TypeOf x Is GarbeTo.LoginMedico Then Return False
        With CType(x, GarbeTo.LoginMedico)
            .txtUtente.Text = "medico09" : .txtPassword.Text = "pwmedico"
            ' Confirming the login lets the second phase go on; the user name typed here is the
            ' one later found in modulo.userMedico.
            .btnConferma.PerformClick()
        End With
        Return True
    End Function

    <Fact>
    Public Sub DuplicatoCertificatoFasiECancellazione()
        Dim f = Duplicato("CERTODUP", "CRTPLA85B01L219T")
        MostraScheda(f.btnPF)
        ' The watcher answers only the doctor's login; every other message collects in w.Seen.
        Using w As New DialogWatcher(AddressOf Medico)
            ' First attempt with no payment mode chosen: the form refuses with a message naming
            ' the payment field.
            f.btnPF.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Modalità di Pagamento"))
            f.cmPagam.SelectedItem = "NESSUNO"
            ' With NESSUNO as payment mode the first phase goes through: a request id appears, the
            ' state becomes PRIMA FASE and the action is logged.
            f.btnPF.PerformClick()
            ' The assertion's message lists the dialogs seen, so a failure shows what the form
            ' said instead.
            Assert.True(f.idRichiesta.Text <> "", String.Join(" // ", w.Seen))
            Assert.Equal("PRIMA FASE", f.cmStatorich.Text)
            Assert.StartsWith("INVIATA PRIMA FASE CERTIFICATO MEDICO PER L'ISCRITTO CERTODUP", UltimoLog())
            ' the first phase's place now holds its change, the second phase can be sent
            Assert.True(f.btnMPF.Visible AndAlso Not f.btnPF.Visible AndAlso f.btnSF.Visible)
            ' The visit date is set to today before the second phase is sent.
            f.datvis.MyDate.Text = Now.ToShortDateString
            ' Sending the second phase opens LoginMedico, which Medico answers; the protocol then
            ' starts with CMA and the state moves to INSERITA.
            f.btnSF.PerformClick()
            Assert.StartsWith("CMA", f.protmedico.Text)
            Assert.Equal("INSERITA", f.cmStatorich.Text)
            Assert.Equal("medico09", GarbeTo.modulo.userMedico)
            Assert.True(f.btnMSF.Visible AndAlso Not f.btnSF.Visible)
            ' once the doctor has sent it, the first phase is closed
            w.Seen.Clear()
            f.btnMPF.PerformClick()
            Assert.Contains("'PRIMA FASE'", w.Seen.Single())
            ' Cancelling the certificate clears request id and protocol and brings back the
            ' first-phase button, which is checked after the watcher closes.
            f.btnCCM.PerformClick()
        End Using
        Assert.Equal("", f.idRichiesta.Text)
        Assert.Equal("", f.protmedico.Text)
        Assert.True(f.btnPF.Visible)
        Assert.StartsWith("CANCELLATO CERTIFICATO MEDICO PER L'ISCRITTO CERTODUP", UltimoLog())
    End Sub

    <Fact>
    Public Sub DuplicatoCertificatoVisualizzaEStampaRicevuta()
        Dim f = Duplicato("VISTODUP", "VSTPLA85B01L219T")
        MostraScheda(f.btnVCM)
        Using w As New DialogWatcher()
            ' Viewing before any request exists gives the single missing-request-id message.
            f.btnVCM.PerformClick()
            Assert.Contains("'Identificativo Richiesta' mancanti", w.Seen.Single())
            f.cmPagam.SelectedItem = "NESSUNO"
            ' The first phase is sent with no payment, which gives the form a request id to view.
            f.btnPF.PerformClick()
            w.Seen.Clear()
            f.btnVCM.PerformClick()
            ' The view now opens the dettaglio form and raises no message: the only entry seen
            ' starts with that form's title.
            Assert.True(w.Seen.Count = 1 AndAlso w.Seen(0).StartsWith(GarbeTo.My.MyProject.Forms.dettaglio.Text), String.Join(" // ", w.Seen))
            ' The window for the PDFs starts one second before the click, so a file made by it
            ' falls inside.
            Dim inizio = Now.AddSeconds(-1)
            f.btnRCM.PerformClick()
            ' The PDF written since that time must hold the receipt's print name.
            Assert.Contains("STAMPARICEVUTAPRIMAFASECERTIFICATOMEDICO", TrasmissioniTests.PdfDa(inizio))
        End Using
    End Sub

    ''' <summary>A free pagoPA request of the tribute (code) made through satispay and paid on the portal.</summary>
    Private Shared Sub RichiestaPagata(codice As String, voce As String)
        ' Dialogs raised while the request is made are caught here, and the first one marks that
        ' generation has ended.
        Using w As New DialogWatcher
            ' Disposing the default instance makes My.Forms build a new satispay form, so items
            ' added by an earlier call are gone.
            GarbeTo.My.MyProject.Forms.satispay.Dispose()
            Dim s = GarbeTo.My.MyProject.Forms.satispay
            ' Index 0 of each list is a placeholder; the tribute's description and its code sit at
            ' index 1 of their two lists, which is the index selected below.
            s.cbTrib.Items.AddRange({"*** TARIFFARIO NAZIONALE ***", voce})
            s.cbCodTribSING.Items.AddRange({"****", codice})
            s.codautos.Tag = "0"
            s.txtAutoscuola.Text = "1"
            s.Show()
            s.cbTrib.SelectedIndex = 1
            s.btnGenIUV.PerformClick()
            ' The request is not made inline with the click, so the test waits until the first
            ' dialog appears.
            Attendi(Function() w.Seen.Count > 0)
            Using c As New Net.WebClient
                ' Posting to the pagoPA service's pay path with the request id shown in lIdRich
                ' marks the request paid, which gives the school a credit for the tribute.
                c.UploadString(GarbeTo.My.Settings.urlpagopa & "_stub/paga/" & s.lIdRich.Text, "{}")
            End Using
            s.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub PraticheSaldoCreditiDelTributo()
        ' A price-list row for practice type XT and tariff N098, the tribute RichiestaPagata pays;
        ' Finally removes it even when an assertion fails.
        Sql("INSERT INTO tariffepagopa (desctariffario, categoria, catalogo, codtarif, desctipprat, importi, codtipprat, tariffe) VALUES ('NAZIONALE','PATENTI','CONSEGUIMENTO','N098','ESAME TEORIA CONSEGUIMENTO PATENTE','16,00','XT',16)")
        Try
            RichiestaPagata("XT", "N098 - ESAME TEORIA CONSEGUIMENTO PATENTE")
            Dim f As New GarbeTo.iscrEsame()
            f.Show()
            MostraScheda(f.BtnSalCred)
            Using w As New DialogWatcher
                ' With the first entry of codautos selected, the balance is refused with a message
                ' naming the school code.
                f.codautos.SelectedIndex = 0
                f.BtnSalCred.PerformClick()
                Assert.Contains("Codice Autoscuola", w.Seen.Single())
                w.Seen.Clear()
                f.codautos.SelectedItem = "TO0001"
                f.BtnSalCred.PerformClick()
                ' The balance arrives later than the click, so the test waits for its message,
                ' which must show a nonzero amount for N098.
                Attendi(Function() w.Seen.Count > 0)
                Assert.Matches("N098 - ESAME TEORIA CONSEGUIMENTO PATENTE\s+ammontano a [1-9]", w.Seen.Single())
            End Using
            ' a renewal's tribute is not in this price list
            Dim r As New GarbeTo.iscrRinnovo()
            r.Show()
            MostraScheda(r.BtnSalCred)
            ' The school is set as in the exam case, so the only refusal left is the missing
            ' price-list row.
            r.codautos.SelectedItem = "TO0001"
            Using w As New DialogWatcher
                r.BtnSalCred.PerformClick()
                Assert.Contains("non è presente nel listino pagoPA", w.Seen.Single())
            End Using
        Finally
            ' Runs whether or not the test passed, so later tests never see the XT row.
            Sql("DELETE FROM tariffepagopa WHERE codtipprat = 'XT'")
        End Try
    End Sub

    ''' <summary>Answers Yes to the confirmation of the price list.</summary>
    Private Shared Function RispondiSi(f As Form) As Boolean
        ' Matches the Yes button in English or Italian, with the & accelerator stripped from its
        ' text; forms without such a button are left to the watcher.
        Dim si = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sì", "Si"}.Contains(b.Text.Replace("&", "")))
        si?.PerformClick()
        Return si IsNot Nothing
    End Function

    <Fact>
    Public Sub RinnovoImpostaPrezziDalListino()
        ' Removing the school's CV rows first leaves exactly the two inserted below, so the grid's
        ' row count and order are known.
        Sql("DELETE FROM listini WHERE codautos = 'TO0001' AND tipoiscr = 'CV'")
        ' The first row is a plain line of 90 with detail code TL; the second, with escl 1,
        ' carries detail code PA.
        Sql("INSERT INTO listini (codautos, tipoiscr, motivo, descr, importo, coddett, escl) VALUES ('TO0001','CV','','CONFERMA DI VALIDITA',90,'TL',NULL), ('TO0001','CV','','PROTOCOLLO AGGIUNTIVO',10,'PA',1)")
        Dim f As New GarbeTo.iscrRinnovo()
        f.Show()
        MostraScheda(f.btnImpPrezzi)
        Using w As New DialogWatcher(AddressOf RispondiSi)
            f.codautos.SelectedItem = "TO0001"
            ' The price list's confirmation is answered Yes by RispondiSi, which lets the rows
            ' fill dgPrezzi.
            f.btnImpPrezzi.PerformClick()
        End Using
        ' Each price-list row becomes one grid row in insertion order: row 0 has the description
        ' and the amount 90, and row 1 shows its detail code in dgMulti.
        Assert.Equal(2, f.dgPrezzi.Rows.Count)
        Assert.Equal("CONFERMA DI VALIDITA", f.dgPrezzi.Item("dgDescr", 0).Value)
        Assert.Equal(90.0, CDbl(f.dgPrezzi.Item("dgImp", 0).Value))
        Assert.Equal("PA", f.dgPrezzi.Item("dgMulti", 1).Value)
        ' a duplicate's list is asked for its reason
        Dim d As New GarbeTo.iscrdup()
        d.Show()
        MostraScheda(d.btnImpPrezzi)
        Using w As New DialogWatcher
            ' A duplicate with no registration type chosen gets a message naming TIPO ISCRIZIONE.
            d.btnImpPrezzi.PerformClick()
            Assert.Contains("TIPO ISCRIZIONE", w.Seen.Single())
            d.tipoiscr.SelectedItem = "DUPL. SMARRIMENTO"
            ' With the reason chosen, the lookup runs but finds no list, the second message in
            ' Seen; the title still takes the reason's text.
            d.btnImpPrezzi.PerformClick()
            Assert.Contains("nessun 'Listino'", w.Seen(1))
        End Using
        Assert.Equal("DUPL. SMARRIMENTO", d.labTitolo.Text)
    End Sub

    <Fact>
    Public Sub DuplicatoDocumentoEIndirizzoDiSpedizione()
        Dim f = Duplicato("SPEDITO", "SPDPLA85B01L219T")
        MostraScheda(f.Ndoc)
        f.tipdoc.SelectedItem = "PATENTE DI GUIDA"
        f.Ndoc.Text = "TO12"
        ' For PATENTE DI GUIDA the short number fails Validating: Lascia returns True and a single
        ' message says it is not valid.
        Using w As New DialogWatcher
            Assert.True(Lascia(f.Ndoc))
            Assert.Contains("non è valido", w.Seen.Single())
        End Using
        f.Ndoc.Text = "TO1234567A"
        f.rildoc.MyDate.Text = "01/02/2010"
        f.scaddoc.MyDate.Text = "01/02/2030"
        ' npatposs is emptied first, so the assertion below proves that leaving tipdoc copied the
        ' document number into it.
        f.npatposs.Text = ""
        ' Leaving tipdoc with a valid number is not cancelled; it copies the number to npatposs
        ' and the document's expiry to scad.
        Assert.False(Lascia(f.tipdoc))
        Assert.Equal("TO1234567A", f.npatposs.Text)
        Assert.Equal("01/02/2030", f.scad.MyDate.Text)
        ' a foreign state of birth gives its code
        f.STAEST.SelectedIndex = 1
        ' Entry 1 of STAEST matches row 0 of the menu's Desteri grid, whose sigla column gives
        ' SiglaEst.
        Assert.Equal(GarbeTo.My.MyProject.Forms.frmmenu.Desteri.Item("sigla", 0).Value.ToString, f.SiglaEst.Text)
        ' the delivery address: the residence, or a place looked up in the cities' list
        MostraScheda(f.LocSped)
        f.Locr.Text = "TORINO" : f.Capr.Text = "10121" : f.Indr.Text = "ROMA"
        ' spedpat1 copies the residence's street and CAP into the delivery fields.
        f.spedpat1.Checked = True
        Assert.Equal("ROMA", f.indisped.Text)
        Assert.Equal("10121", f.capsped.Text)
        ' spedpat3 empties them for a place typed by hand.
        f.spedpat3.Checked = True
        Assert.Equal("", f.indisped.Text)
        f.LocSped.Text = "TORINO"
        ' Leaving LocSped looks TORINO up in the cities' list and fills the province and the
        ' city's CAP, 10100, not the residence's 10121.
        Assert.False(Lascia(f.LocSped))
        Assert.Equal("TO", f.ProvSped.Text)
        Assert.Equal("10100", f.capsped.Text)
    End Sub

    <Fact>
    Public Sub RinnovoIndirizzoDiSpedizione()
        Sql("INSERT INTO iscritti (cogn, nom, datan, sess, indi, cittar, provr, capr) VALUES ('SPEDRINN','ADA','1960-04-03','F','VIA PO 2','TORINO','TO','10124')")
        ' MAX(cod_ana) taken right after the insert gives the new person's id.
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, priv1, priv2) VALUES (@p0,'TO0001','CV','SI','NO')", id)
        ' rscelta 2 is stored with a typed delivery address, which the form shows by checking
        ' spedpat3.
        Sql("INSERT INTO recapitipat (iscritti_cod_ana, rindi, rlocalita, rcap, rscelta) VALUES (@p0,'VIA NIZZA 5','MONCALIERI','10024',2)", id)
        Dim r As New GarbeTo.iscrRinnovo()
        ' The candidate id is set before Show, so loading the form reads this person.
        r.codicecandidato.Text = id.ToString
        r.Show()
        ' the address typed for the stored choice stays as it was saved
        Assert.True(r.spedpat3.Checked)
        Assert.Equal("VIA NIZZA 5", r.indiSped.Text)
        MostraScheda(r.spedpat1)
        ' Switching to spedpat1 replaces the saved address with the residence from iscritti:
        ' street, province and CAP.
        r.spedpat1.Checked = True
        Assert.Equal("VIA PO 2", r.indiSped.Text)
        Assert.Equal("TO", r.ProvSped.Text)
        Assert.Equal("10124", r.CapSped.Text)
    End Sub

    <Fact>
    Public Sub EsameScadenzeEdEtaDalleDate()
        Dim f As New GarbeTo.iscrEsame()
        f.Show()
        ' Leaving the issue date sets an expiry six months later: 15/01/2027 gives 15/07/2027.
        f.datemi.MyDate.Text = "15/01/2027"
        Lascia(f.datemi)
        Assert.Equal("15/07/2027", f.scadins.MyDate.Text)
        ' Leaving emifr sets scadfr one year later: 20/03/2027 gives 20/03/2028.
        f.emifr.MyDate.Text = "20/03/2027"
        Lascia(f.emifr)
        Assert.Equal("20/03/2028", f.scadfr.MyDate.Text)
        ' A birth date exactly 20 years before today gives an age of 20 once datn is left;
        ' Lascia's result is not used here.
        f.datn.MyDate.Text = Today.AddYears(-20).ToString("dd/MM/yyyy")
        Lascia(f.datn)
        Assert.Equal("20", f.txtEta.Text)
    End Sub
End Class
