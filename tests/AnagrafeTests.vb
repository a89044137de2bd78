Imports System.Reflection

''' <summary>
''' Candidate register: anagrafe opened as the menu opens it, driven through its buttons,
''' and the dialogs it and the enrolment forms share, against db1001 and the cities database.
''' </summary>
Public Class AnagrafeTests

    ' Surnames of this run, so that rows left by an earlier run are never counted.
    Private Shared ReadOnly Giro As String = "Z" & (Now.Ticks \ 10000000 Mod 100000).ToString

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every one of them. The
    ''' Italian culture makes the currency and decimal strings compared below come out in Italian
    ''' form, such as 120,00 and ToString("c"). LoginAsOperator(3) runs before the menu's default
    ''' instance is filled by caricaautoscuole and then by caricadati, in that order.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        ' caricadati is not public, so it is reached through reflection on the same default menu
        ' instance that caricaautoscuole has just filled.
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
    End Sub

    ''' <summary>A candidate as the enrolment forms store it; returns cod_ana.</summary>
    Private Shared Function Candidato(cognome As String, tipo As String, Optional corrente As Boolean = True) As Integer
        ' The run suffix is added here, so callers pass the bare surname. Registro adds it in the
        ' same way, and the two must agree for the surname filter to find the row.
        cognome &= Giro
        Sql("INSERT INTO iscritti (cogn, nom, datan, sess, codfis) VALUES (@p0,'MARIO','1991-03-05','M','XXXMRA91C05L219P')", cognome)
        ' The new candidate's key is read back as the highest cod_ana, and every dependent row
        ' below is tied to it.
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        ' The practice type stored here is what the tests below pair with a form or filter: CM
        ' with iscrCerMed, PN with PATENTE NAUTICA, and IN with the pink-slip and exam cases.
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr, patrich) VALUES (@p0,'TO0001',@p1,CURDATE(),'B')", id, tipo)
        ' This phone number is what the register shows in txtTel for the selected row. Its middle
        ' digits, 98765, are what the phone search in CercaPerTelefonoENote matches.
        Sql("INSERT INTO recapititel (iscritti_cod_ana, tel1, email) VALUES (@p0,'3479876543','mario@prova.it')", id)
        Sql("INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (@p0,'NOTA DI PROVA')", id)
        ' The iscritnew row marks the candidate as current: archiving removes it and restoring
        ' puts it back (see ArchiviaERipristina). With corrente False, the candidate is visible
        ' only in the archive views.
        If corrente Then Sql("INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (@p0,@p1,'MARIO','1991-03-05')", id, cognome)
        Return id
    End Function

    ''' <summary>The register as the menu's Iscrizioni button opens it, filtered on a surname.</summary>
    Private Shared Function Registro(cognome As String) As GarbeTo.anagrafe
        cognome &= Giro
        Dim f As New GarbeTo.anagrafe()
        f.PanIscriz.Visible = True
        f.Show()
        f.cogno.Text = cognome
        ' Setting Text alone leaves the reload to the form's timer (see
        ' DigitazioneCognomeRicaricaElencoConMyTimer). The handler is therefore called directly so
        ' the list loads at once, then the selection handler runs to fill detail fields such as
        ' txtTel.
        Invoca(f, "cogno_TextChanged", f.cogno, EventArgs.Empty)
        Invoca(f, "eleIscritti_SelectionChanged", f.eleIscritti, EventArgs.Empty)
        Return f
    End Function

    Private Shared Sub Invoca(f As Object, metodo As String, ParamArray args As Object())
        ' Handlers are found by name, including non-public ones. A misspelt name makes GetMethod
        ' return Nothing, and the Invoke call then throws NullReferenceException.
        f.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(f, args)
    End Sub

    ''' <summary>Answers Yes to a message box (the confirmation of a delete or a move).</summary>
    Private Shared Function ConfermaSi(f As Form) As Boolean
        For Each b In f.Controls.OfType(Of Button)()
            ' The & mnemonic is stripped, and both the English and Italian captions are accepted,
            ' because message-box buttons follow the system language. A form without such a button
            ' gets False.
            If b.Text.Replace("&", "") = "Yes" OrElse b.Text.Replace("&", "") = "Sì" Then b.PerformClick() : Return True
        Next
        Return False
    End Function

    Private Shared Function Righe(g As DataGridView) As Integer
        ' Rows the grid holds but hides are not counted, unlike Rows.Count.
        Return g.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Function

    <Fact>
    Public Sub CercaPerCognomeTipoEArchivio()
        ' Two candidates share the surname: a current one of type CM, and one of type PN that
        ' exists only outside iscritnew.
        Dim id = Candidato("RICERCAANA", "CM")
        Candidato("RICERCAANA", "PN", corrente:=False)
        Dim f = Registro("RICERCAANA")
        ' The default archive view lists only the current candidate.
        Assert.Equal(1, Righe(f.eleIscritti))
        Assert.Equal(id.ToString, f.eleIscritti("codcand", 0).Value.ToString)
        Assert.Equal("3479876543", f.txtTel.Text)
        ' ENTRAMBI adds the non-current candidate, giving 2 rows. Choosing PATENTE NAUTICA then
        ' leaves only the PN row, giving 1.
        f.tipArch.SelectedItem = "ENTRAMBI"
        Assert.Equal(2, Righe(f.eleIscritti))
        f.cmbTipi.SelectedItem = "PATENTE NAUTICA"
        Assert.Equal(1, Righe(f.eleIscritti))
        Assert.Equal("PN", f.eleIscritti("eleTipoIscrizione", 0).Value.ToString)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DigitazioneCognomeRicaricaElencoConMyTimer()
        Candidato("TIMERANA", "CM")
        ' The list starts empty because nobody has this surname, so the later count of 1 can only
        ' come from the reload that typing triggers.
        Dim f = Registro("NESSUNOCOSI")
        Assert.Equal(0, Righe(f.eleIscritti))
        f.cogno.Text = "TIMERANA" & Giro
        ' The handler is not invoked here, so only the form's timer can reload the list. The loop
        ' pumps messages so that its Tick can run, and gives up after five seconds, in which case
        ' the assertion fails with 0.
        Dim fine = Now.AddSeconds(5)
        While Righe(f.eleIscritti) = 0 AndAlso Now < fine
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Assert.Equal(1, Righe(f.eleIscritti))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub FoglioRosaInScadenza()
        Dim id = Candidato("SCADENZAFR", "IN")
        ' The pink slip expires 40 days from today.
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains, scadfrosa) VALUES ('AB123',@p0,CURDATE(),DATE_ADD(CURDATE(), INTERVAL 40 DAY))", id)
        Dim f = Registro("SCADENZAFR")
        f.mesiScad.SelectedItem = "1"
        ' Once the expiry filter is checked, a one-month window leaves out a slip due in 40 days,
        ' so the list is empty. Widening the window to two months brings the row back.
        f.CheckCaptcha.Checked = True
        Assert.Equal(0, Righe(f.eleIscritti))
        f.mesiScad.SelectedItem = "2"
        Assert.Equal(1, Righe(f.eleIscritti))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NuovaIscrizioneApreIlModuloDelTipoVuoto()
        Dim f = Registro("NESSUNOCOSI")
        f.cmbTipi.SelectedItem = "PATENTE NAUTICA"
        Dim aperti As New List(Of String)
        ' The function records the code shown by iscrNaut and disposes that form. It returns True
        ' only for that form and False for any other.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.iscrNaut Then Return False
                                         aperti.Add(CType(d, GarbeTo.iscrNaut).codicecandidato.Text)
                                         d.Dispose()
                                         Return True
                                     End Function)
            f.btmadd.PerformClick()
        End Using
        ' Exactly one nautical form must have opened, and its code "0" is what a new, empty
        ' enrolment carries.
        Assert.Equal({"0"}, aperti)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ModificaApreIlModuloConIlCandidato()
        Dim id = Candidato("MODIFICAANA", "CM")
        Dim f = Registro("MODIFICAANA")
        Dim aperti As New List(Of String)
        ' btmedit on a CM candidate is expected to open iscrCerMed holding the selected
        ' candidate's cod_ana.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.iscrCerMed Then Return False
                                         aperti.Add(CType(d, GarbeTo.iscrCerMed).codicecandidato.Text)
                                         d.Dispose()
                                         Return True
                                     End Function)
            f.btmedit.PerformClick()
        End Using
        Assert.Equal({id.ToString}, aperti)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CancellaIscrizioneRifiutataAllaSolaLettura()
        Dim id = Candidato("CANCELLAANA", "CM")
        Dim f = Registro("CANCELLAANA")
        ' At level 1 the delete must be refused with the "Sicurezza Account" message, and the
        ' iscritti row must stay.
        GarbeTo.modulo.livcooper = 1
        Using w As New DialogWatcher
            f.btmdel.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Sicurezza Account"))
        End Using
        Assert.Equal(1, Sql("SELECT * FROM iscritti WHERE cod_ana = @p0", id).Rows.Count)
        ' At level 3 the confirmation is answered Yes. The candidate, its recapititel row and its
        ' grid row must all be gone.
        GarbeTo.modulo.livcooper = 3
        Using w As New DialogWatcher(AddressOf ConfermaSi)
            f.btmdel.PerformClick()
        End Using
        Assert.Equal(0, Sql("SELECT * FROM iscritti WHERE cod_ana = @p0", id).Rows.Count)
        Assert.Equal(0, Sql("SELECT * FROM recapititel WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        Assert.Equal(0, Righe(f.eleIscritti))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ArchiviaERipristina()
        Dim id = Candidato("STORICOANA", "CM")
        Dim f = Registro("STORICOANA")
        ' The same button archives or restores depending on the view. At level 1 it must be
        ' refused, like the delete above.
        GarbeTo.modulo.livcooper = 1
        Using w As New DialogWatcher
            f.brnArchiviaRipristina.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Sicurezza Account"))
        End Using
        GarbeTo.modulo.livcooper = 3
        Using w As New DialogWatcher(AddressOf ConfermaSi)
            f.brnArchiviaRipristina.PerformClick()
        End Using
        ' Archiving removes the iscritnew row, and the candidate then appears under STORICO.
        ' Pressing the button again in that view restores the row.
        Assert.Equal(0, Sql("SELECT * FROM iscritnew WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        f.tipArch.SelectedItem = "STORICO"
        Assert.Equal(1, Righe(f.eleIscritti))
        Using w As New DialogWatcher(AddressOf ConfermaSi)
            f.brnArchiviaRipristina.PerformClick()
        End Using
        Assert.Equal(1, Sql("SELECT * FROM iscritnew WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CercaPerTelefonoENote()
        Candidato("TELEFONOANA", "CM")
        Dim f = Registro("TELEFONOANA")
        ' The starting values -1 and Nothing make the assertions fail if a window never opened.
        Dim trovati As Integer = -1, nota As String = Nothing
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.frmOmoni Then trovati = CType(d, GarbeTo.frmOmoni).eleRecapiti.RowCount
                                         If TypeOf d Is GarbeTo.VisNote Then nota = CType(d, GarbeTo.VisNote).txtNote.Text
                                         Return False
                                     End Function)
            ' A partial number is expected to open frmOmoni with at least one match. btmNote shows
            ' the candidate's note in VisNote, and a number nobody has gives a "Nessuna
            ' corrispondenza" message.
            f.txtTel.Text = "98765"
            f.BTMRECU.PerformClick()
            f.btmNote.PerformClick()
            f.txtTel.Text = "000000000"
            f.BTMRECU.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Nessuna corrispondenza"))
        End Using
        Assert.True(trovati >= 1)
        Assert.Equal("NOTA DI PROVA", nota)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub RiepilogoCaricaEStampaLaScheda()
        Dim id = Candidato("RIEPILOGOANA", "CM")
        ' A payment of 80 under causale 1, so the summary has accounting rows to load.
        Sql("INSERT INTO contab (data_acconto, acconto, iscritti_cod_ana, idcausale) VALUES (CURDATE(), 80, @p0, '1')", id)
        Dim r As New GarbeTo.frmRiepilogo()
        r.codicecandidato.Text = id.ToString
        ' Showing the form and pumping messages once must raise no message. The texts of any that
        ' did appear are joined into the failure message.
        Using w As New DialogWatcher
            r.Show()
            Application.DoEvents()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Dim pagine As Integer = 0
        AddHandler r.documentodastampare.PrintPage, Sub(s, e) pagine += 1
        ' PreviewPrintController renders the pages in memory instead of sending them to a printer.
        ' Counting PrintPage calls proves the sheet produced at least one page.
        r.documentodastampare.PrintController = New Drawing.Printing.PreviewPrintController()
        r.documentodastampare.Print()
        Assert.True(pagine >= 1)
        r.Dispose()
    End Sub

    <Fact>
    Public Sub RiepilogoAddebitaGliEsamiPraticiOltreGliInclusi()
        ' A statino not yet registered and two driving-test bookings, one of them included by the PP row.
        Dim id = Candidato("ESAMIANA", "IN")
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains) VALUES ('FR779',@p0,CURDATE())", id)
        ' The PP row costs 40, with 1 in escl.
        Sql("INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (@p0,'ESAME PRATICO','PP',40,1)", id)
        For Each giorno In {"2026-01-10", "2026-02-10"}
            Sql("INSERT INTO sedute (desame, tipo) VALUES (@p0,'G')", giorno)
            ' Each booking is tied to the session just inserted by taking MAX(idseduta).
            Sql("INSERT INTO esacand (sedute_idseduta, iscritti_cod_ana) SELECT MAX(idseduta), @p0 FROM sedute", id)
        Next
        Dim r As New GarbeTo.frmRiepilogo()
        r.codicecandidato.Text = id.ToString
        Using w As New DialogWatcher
            r.Show()
            Application.DoEvents()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        ' With this statino, this PP row and two bookings, the total cost shown is expected to
        ' equal the single PP amount, 40, in the it-IT currency format.
        Assert.Equal(40D.ToString("c"), r.TOTCOSTIISCR.Text)
        r.Dispose()
    End Sub

    <Fact>
    Public Sub FogliRosaPatentiEsamiEScelta()
        Dim id = Candidato("SCHERMIANA", "IN")
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains) VALUES ('FR777',@p0,CURDATE())", id)
        Sql("INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat) VALUES (@p0,'TO1234567A','2010-01-01')", id)
        Dim f = Registro("SCHERMIANA")
        ' The selection panel and button are made visible directly, so that their handlers can be
        ' driven on a register opened through Registro.
        f.panFRPAT.Visible = True
        f.BtnSeleziona.Visible = True
        Dim statini As Integer = -1, patenti As Integer = -1
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.frmstatini Then statini = CType(d, GarbeTo.frmstatini).eleStatini.RowCount
                                         If TypeOf d Is GarbeTo.frmpatenti Then patenti = CType(d, GarbeTo.frmpatenti).elePatenti.RowCount
                                         Return False
                                     End Function)
            f.btnFoglirosa.PerformClick()
            f.btnPatenti.PerformClick()
        End Using
        ' The pink slip and the held licence inserted above must each give one row in their own
        ' window.
        Assert.Equal(1, statini)
        Assert.Equal(1, patenti)
        f.BtnSeleziona.Tag = "fattura"
        ' With Tag "fattura", the choice is expected to hand the selected cod_ana over through the
        ' module field codicecandidatoricerca. The field is shared across tests, so it is set back
        ' to 0.
        f.BtnSeleziona.PerformClick()
        Assert.Equal(id, GarbeTo.modulo.codicecandidatoricerca)
        GarbeTo.modulo.codicecandidatoricerca = 0
    End Sub

    <Fact>
    Public Sub AccontoRegistratoESchedaContabile()
        Dim id = Candidato("ACCONTIANA", "CM")
        Sql("INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo) VALUES (@p0,'ISCRIZIONE','TL',300)", id)
        ' The payment form is pointed at the candidate through the shared codicecandidatoricerca,
        ' which is set before the form is created and cleared at the end.
        GarbeTo.modulo.codicecandidatoricerca = id
        Dim a As New GarbeTo.acconti()
        a.lcodaut.Text = "TO0001"
        a.Show()
        ' A firstAcco shown on its own with a non-numeric amount must complain about the importo
        ' and write nothing to contab.
        Dim errato As New GarbeTo.firstAcco()
        errato.Show(a)
        errato.timpo.Text = "abc"
        Using w As New DialogWatcher
            errato.btnConf.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("importo"))
        End Using
        errato.Dispose()
        Assert.Equal(0, Sql("SELECT * FROM contab WHERE iscritti_cod_ana = @p0", id).Rows.Count)
        ' btnAdd opens firstAcco. The function fills in 120 and PRIMA RATA and confirms from
        ' inside, as a user would.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.firstAcco Then Return False
                                         Dim fa = CType(d, GarbeTo.firstAcco)
                                         fa.timpo.Text = "120"
                                         fa.txtCausale.Text = "PRIMA RATA"
                                         fa.btnConf.PerformClick()
                                         Return True
                                     End Function)
            a.btnAdd.PerformClick()
        End Using
        ' The LEFT JOIN keeps the payment row even without a notecontab row. A missing note then
        ' fails the PRIMA RATA check as an empty text, and the row is not lost.
        Dim t = Sql("SELECT acconto, txtnotaC FROM contab LEFT JOIN notecontab ON acc_idacconto = idacconto WHERE iscritti_cod_ana = @p0", id)
        Assert.Equal(120D, CDec(t.Rows(0)("acconto")))
        Assert.Equal("PRIMA RATA", t.Rows(0)("txtnotaC").ToString)
        Assert.Equal(1, a.eleAcconti.RowCount)
        Dim saldo As String = Nothing
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.newschecont Then saldo = CType(d, GarbeTo.newschecont).lsaldo.Text
                                         Return False
                                     End Function)
            a.Button2.PerformClick()
        End Using
        ' The balance is the 300 enrolment fee minus the 120 paid, which gives 180 in the it-IT
        ' currency format.
        Assert.Equal(180D.ToString("C"), saldo)
        Using w As New DialogWatcher
            a.BtnPdf.PerformClick()
            ' Producing the PDF must raise exactly one message.
            Assert.Single(w.Seen)
        End Using
        ' The receipt lines from wb1 are joined. They must show the amount in Italian decimal form
        ' and the document number found in column N of the payment row.
        Dim ricevuta = String.Join(" ", a.wb1.RigheTesto())
        Assert.Contains("120,00", ricevuta)
        Assert.Contains("DOCUMENTO N. " & a.eleAcconti("N", 0).Value.ToString, ricevuta)
        a.Dispose()
        GarbeTo.modulo.codicecandidatoricerca = 0
    End Sub

    <Fact>
    Public Sub LocalitaDalDatabaseCittaScelteInRiccomuni()
        Dim owner As New GarbeTo.iscrNaut()
        owner.Show()
        ' A partial town name that matches several towns.
        owner.Locr.Text = "MONCAL"
        Dim elenco As Integer = 0
        ' validating the partial name is expected to open riccomuni with at least two towns.
        ' Confirming the selected one writes the full name and its postal code back into the owner
        ' form, and no message may appear.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.riccomuni Then Return False
                                         Dim rc = CType(d, GarbeTo.riccomuni)
                                         elenco = rc.eleComuni.RowCount
                                         rc.btmconf.PerformClick()
                                         Return True
                                     End Function)
            Invoca(owner, "LOCN_Validaloca", owner.Locr)
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.True(elenco >= 2)
        Assert.Equal("MONCALIERI", owner.Locr.Text)
        Assert.Equal("10024", owner.Capr.Text)
        owner.Dispose()
    End Sub

    <Fact>
    Public Sub OmonimiRegistroEPrezzi()
        Dim id = Candidato("OMONIMOANA", "CM")
        ' n is 1000 plus the suffix digits Mod 30000, because Mod binds before +. A suffix of
        ' Z54321 gives 1000 + 24321 = 25321, so n changes between runs and stays from 1000 to
        ' 30999.
        Dim n As Integer = 1000 + CInt(Giro.Substring(1)) Mod 30000
        Sql("UPDATE interno SET nreg = @p1, datareg = CURDATE() WHERE iscritti_cod_ana = @p0", id, n)
        ' ricercaOmoni is expected to give "blocca" for a surname nobody has, and "1" for this
        ' run's surname with "MAR".
        Assert.Equal("blocca", GarbeTo.modulo.ricercaOmoni("NESSUNOCOSIXX", ""))
        Assert.Equal("1", GarbeTo.modulo.ricercaOmoni("OMONIMOANA" & Giro, "MAR"))
        Dim owner As New GarbeTo.iscrNaut()
        owner.Show()
        Using w As New DialogWatcher
            ' For INCARICHI, number n must be refused when the caller passes a candidate other
            ' than its holder (0 here), and msgeca must name the holder. It is accepted for the
            ' holder itself and for the ESAME register.
            Assert.False(GarbeTo.modulo.checkregistro("INCARICHI", 0, owner, Year(Now), n))
            Assert.Contains("OMONIMOANA", GarbeTo.My.MyProject.Forms.msgeca.avviso.Text)
        End Using
        Assert.True(GarbeTo.modulo.checkregistro("INCARICHI", id, owner, Year(Now), n))
        Assert.True(GarbeTo.modulo.checkregistro("ESAME", 0, owner, Year(Now), n))
        ' ConfPrezzi is opened over owner with Tag NEW and is expected to append the price row to
        ' the owner's dgPrezzi.
        Dim p = GarbeTo.My.MyProject.Forms.ConfPrezzi
        p.btnConf.Tag = "NEW"
        p.cmbSigla.SelectedItem = "SG"
        p.impo.Text = "35"
        p.txtnEscl.Text = "2"
        p.Show(owner)
        p.btnConf.PerformClick()
        ' When AllowUserToAddRows is on, the last grid row is the empty new-row placeholder, so
        ' the index steps back one more to reach the appended row.
        Dim riga = owner.dgPrezzi.Rows(owner.dgPrezzi.RowCount - 1 - If(owner.dgPrezzi.AllowUserToAddRows, 1, 0))
        Assert.Equal("SG", riga.Cells("dgMulti").Value)
        Assert.Equal(35.0, CDbl(riga.Cells("dgImp").Value))
        Assert.Equal(2, CInt(riga.Cells("dgCompr").Value))
        owner.Dispose()
        ' For a driving licence the place is expected to be MIT-UCO. For this passport case it
        ' equals the fourth argument.
        Assert.Equal("MIT-UCO", GarbeTo.modulo.calcololuogo("PATENTE DI GUIDA", "U1AB12345C", "10/10/2015", ""))
        Assert.Equal("QUESTURA", GarbeTo.modulo.calcololuogo("PASSAPORTO", "YA1234567", "10/10/2015", "QUESTURA"))
    End Sub

    <Fact>
    Public Sub WhatsAppRifiutaUnNumeroNonValido()
        Candidato("WHATSAPPANA", "CM")
        Dim f = Registro("WHATSAPPANA")
        Using w As New DialogWatcher
            f.txtTel.Text = "12AB"
            ' A number containing letters must be refused with a message that mentions WhatsApp.
            f.btnWA.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("WhatsApp"))
        End Using
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SceltaDalRegistroRidaIlCorsoUsabile()
        Dim id = Candidato("CORSOANA", "CM")
        Dim c = GarbeTo.My.MyProject.Forms.GeCorsi
        c.Show()
        c.codautos.SelectedItem = "TO0001"
        ' The function plays the user in the register that btnAddCand opens. Each step is guarded
        ' on the form's state: the surname is typed only if the box is empty, and BtnSeleziona is
        ' clicked only when exactly one row is listed and the button is usable.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.anagrafe Then Return False
                                         Dim a = CType(d, GarbeTo.anagrafe)
                                         ' the user types the surname, waits for the list and chooses
                                         If a.cogno.Text = "" Then a.cogno.Text = "CORSOANA" & Giro
                                         If Righe(a.eleIscritti) = 1 AndAlso a.BtnSeleziona.Visible AndAlso a.BtnSeleziona.Enabled Then a.BtnSeleziona.PerformClick()
                                         Return True
                                     End Function)
            c.btnAddCand.PerformClick()
        End Using
        ' GeCorsi must be enabled again after the choice, and the chosen candidate is expected as
        ' the last row of its list.
        Assert.True(c.Enabled)
        Assert.Equal(id, CInt(c.eleIscritti("iscrcodana", c.eleIscritti.RowCount - 1).Value))
        c.Close()
    End Sub

    <Fact>
    Public Sub GuideCertificateDalRegistroModificaUnaGuida()
        Dim id = Candidato("GUIOBBANA", "IN")
        ' The surname carries the run suffix, like the candidate's own surname.
        Sql("INSERT INTO guiobb (iscritti_cod_ana, progr, tipo, datag, orain, orafi, targa, uffi, cognome, nome) VALUES (@p0,'1','B','2031-05-06','10:00','11:00','AB123CD','011',@p1,'ANNA')", id, "GUIOBBANA" & Giro)
        Dim f = Registro("GUIOBBANA")
        f.BtnSeleziona.Visible = True
        ' With Tag guideobb, BtnSeleziona opens guiobb for the selected candidate.
        f.BtnSeleziona.Tag = "guideobb"
        Dim passi As String = Nothing
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot GarbeTo.guiobb Then Return False
                                         Dim g = CType(d, GarbeTo.guiobb)
                                         ' passi being Nothing marks the first time the form is
                                         ' seen, so the scripted steps are queued only once.
                                         If passi Is Nothing Then
                                             passi = ""
                                             ' BeginInvoke posts the steps to the form's UI
                                             ' thread, so they run after this callback has
                                             ' returned rather than inside it.
                                             g.BeginInvoke(New MethodInvoker(Sub()
                                                                                 g.eleGuide.CurrentCell = g.eleGuide("eledata", 4)
                                                                                 g.btnMod.PerformClick()
                                                                                 ' passi records, in order, two checks after btnMod:
                                                                                 ' the guide group is visible, and the confirm button
                                                                                 ' is usable.
                                                                                 passi = g.GroupGuide.Visible & " " & (g.btnConfOsp.Visible AndAlso g.btnConfOsp.Enabled)
                                                                                 g.targagui.Text = "CD456EF"
                                                                                 g.btnConfOsp.PerformClick()
                                                                                 ' After confirming, the group must be hidden and
                                                                                 ' base enabled. Together with the two earlier checks
                                                                                 ' this gives "True True False True".
                                                                                 passi &= " " & g.GroupGuide.Visible & " " & g.base.Enabled
                                                                                 g.BtnEsci.PerformClick()
                                                                                 ' a form left disabled ends here, for the assertions to say so
                                                                                 If Not g.IsDisposed Then g.Enabled = True : g.Close()
                                                                             End Sub))
                                         End If
                                         Return True
                                     End Function)
            f.BtnSeleziona.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        Assert.Equal("True True False True", passi)
        ' The new plate must have been saved to guiobb.
        Assert.Equal("CD456EF", Sql("SELECT targa FROM guiobb WHERE iscritti_cod_ana = @p0", id).Rows(0)(0))
        ' The register must be usable again after guiobb closes.
        Assert.True(f.Enabled)
        f.Dispose()
    End Sub
End Class
