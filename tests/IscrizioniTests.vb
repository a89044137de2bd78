Imports System.IO
Imports System.Reflection

''' <summary>
''' Enrolment forms: iscrCorso, iscrAltro, iscrCerMed, iscrNaut, iscrGUIACC opened as the
''' candidate register opens them (codicecandidato "0" = new), driven through their buttons,
''' against db1001 and the cities database.
''' </summary>
Public Class IscrizioniTests

    ''' <summary>The menu's state after start and login: schools, provinces and foreign states loaded.</summary>
    Public Sub New()
        ' Italian culture makes day-first dates such as 03/02/1985 and 01/01/1970 read as 3
        ' February and 1 January, which the fiscal-code and card-reader checks depend on.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        ' Operator 3 is the one every save here succeeds with; SalvataggiRifiutati switches to
        ' operator 1 to get the read-only refusal, and because xUnit builds a fresh instance for
        ' each test, this constructor logs operator 3 back in before the next one.
        LoginAsOperator(3)
        ' The forms and the tests share the default instance of frmmenu, so the lists loaded into
        ' it here are the ones the enrolment forms and later tests read, for example Dprovince in
        ' CorsoSalvaNuovaIscrizione.
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        ' Fills the school list that holds "TO0001", which DatiMinimi and CreditiPagoPA select by
        ' value.
        GarbeTo.modulo.caricaautoscuole(menu)
        ' caricadati is not public, so it is found and invoked by reflection with no arguments; it
        ' loads the provinces and foreign states that PROVN and STAEST are filled from.
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    ''' <summary>A candidate stored as the enrolment forms store it; returns cod_ana.</summary>
    Private Shared Function Candidato(cognome As String, tipo As String, Optional rich As String = Nothing) As Integer
        ' Only the surname varies, so tests tell their candidates apart by surname, and Ultimo
        ' finds them the same way.
        Sql("INSERT INTO iscritti (cogn, nom, datan, sess, cittan, provn, codfis) VALUES (@p0,'LUCA','1990-05-12','M','TORINO','TO','XXXLCU90E12L219X')", cognome)
        ' The new key is read back as the largest cod_ana, which holds only while nothing else
        ' inserts into iscritti between these two statements.
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        ' When rich is omitted, the two-argument If turns Nothing into DBNull, so the column is
        ' stored as NULL; CorsoCaricaIscrizioneEsistente passes "B" and ListinoTogliVoce passes
        ' nothing.
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, rich, datiscr, priv1, priv2) VALUES (@p0,'TO0001',@p1,@p2,CURDATE(),'SI','NO')", id, tipo, If(rich, CObj(DBNull.Value)))
        ' The e-mail stored here is what CorsoCaricaIscrizioneEsistente expects to find in
        ' INDIEMAIL after loading.
        Sql("INSERT INTO recapititel (iscritti_cod_ana, tel1, email) VALUES (@p0,'3331234567','luca@prova.it')", id)
        Sql("INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom) VALUES (@p0,@p1,'LUCA')", id, cognome)
        Return id
    End Function

    ''' <summary>Fills what controlli asks of every enrolment: school, sex, names, dates, consent.</summary>
    Private Shared Sub DatiMinimi(f As Form, cognome As String)
        ' Controls are looked up by name through ctlis, so the same helper fills iscrCorso,
        ' iscrAltro, iscrCerMed, iscrNaut and iscrGUIACC, as long as they share these control
        ' names.
        Dim c = Function(n As String) GarbeTo.modulo.ctlis(f, n)
        ' The item must match one loaded into the school list by caricaautoscuole in the
        ' constructor.
        CType(c("codautos"), ComboBox).SelectedItem = "TO0001"
        ' Index 2 saves sess as "F" (CorsoSalvaNuovaIscrizione); index 1 is the male choice that
        ' LuoghiECodiceFiscale and the card reader's "UOMO" use.
        CType(c("SESSO"), ComboBox).SelectedIndex = 2
        c("cog").Text = cognome
        c("Nom").Text = "ANNA"
        ' datn is a MiaData control, so the date goes into its inner MyDate box; 03/02/1985
        ' becomes 85B03 in the fiscal code when the sex is male.
        CType(c("datn"), GarbeTo.MiaData).MyDate.Text = "03/02/1985"
        ' Both consent answers are given; SalvataggiRifiutati shows that unchecking privCb1ok is
        ' enough to make the save refuse.
        CType(c("privCb1ok"), CheckBox).Checked = True
        CType(c("privCb2no"), CheckBox).Checked = True
    End Sub

    ''' <summary>Opens the form as the register does (Load, then Shown); the load must raise no message.</summary>
    Private Shared Function Apri(Of T As Form)(f As T, Optional codice As Integer = 0) As T
        ' The code must be set before Show, because Load reads it; the default 0 gives "0", which
        ' opens the form on a new enrolment.
        GarbeTo.modulo.ctlis(f, "codicecandidato").Text = codice.ToString
        ' While the watcher lives it records the text of each message shown in Seen, so a load
        ' that reports any message fails here.
        Using w As New DialogWatcher
            f.Show()
            ' Pumping messages once lets the Shown handlers run after Load, as they do when the
            ' register opens the form.
            Application.DoEvents()
            ' On failure the recorded messages are joined with " // ", so the assert text shows
            ' what the load complained about.
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Return f
    End Function

    ''' <summary>
    ''' Returns the latest enrolment with that surname joined to its interno row, or Nothing if none
    ''' was written; tests use it to confirm that a save did or did not write.
    ''' </summary>
    Private Shared Function Ultimo(cognome As String) As DataRow
        ' Sorting by descending cod_ana picks the newest row when earlier runs left candidates
        ' with the same surname.
        Dim t = Sql("SELECT * FROM iscritti JOIN interno ON iscritti.cod_ana = interno.iscritti_cod_ana WHERE cogn = @p0 ORDER BY iscritti.cod_ana DESC", cognome)
        Return If(t.Rows.Count > 0, t.Rows(0), Nothing)
    End Function

    <Fact>
    Public Sub CorsoCaricaIscrizioneEsistente()
        ' tipoiscrn "RP" and rich "B" are expected to load as "RECUPERO PUNTI" and "PATENTE
        ' SUPERIORE".
        Dim id = Candidato("CARICACORSO", "RP", "B")
        ' An abilitazioni row of type B is expected to load as the checked CBpB box and the text
        ' "B" in tPatPoss.
        Sql("INSERT INTO abilitazioni (iscritti_cod_ana, tipo, indicatore) VALUES (@p0,'B','P')", id)
        ' Of the two price rows, only the TL one is expected in dgPrezzi; the EV row's description
        ' "SCONTO" is expected in moti11 instead.
        Sql("INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo) VALUES (@p0,'CORSO',  'TL', 150), (@p0,'SCONTO','EV', 10)", id)
        Dim f = Apri(New GarbeTo.iscrCorso(), id)
        Assert.Equal("CARICACORSO", f.cog.Text)
        Assert.Equal("RECUPERO PUNTI", f.TIPOISCR.SelectedItem)
        Assert.Equal("PATENTE SUPERIORE", f.TIPCORSO.SelectedItem)
        Assert.True(f.CBpB.Checked)
        Assert.Equal("B", f.tPatPoss.Text)
        Assert.Equal("luca@prova.it", f.INDIEMAIL.Text)
        ' The count leaves out the empty new-row line the grid shows when users may add rows, so
        ' only stored prices are counted.
        Assert.Equal(1, f.dgPrezzi.RowCount - If(f.dgPrezzi.AllowUserToAddRows, 1, 0))
        Assert.Equal("SCONTO", f.moti11.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CorsoSalvaNuovaIscrizione()
        Dim f = Apri(New GarbeTo.iscrCorso())
        DatiMinimi(f, "NUOVOCORSO")
        ' These choices are expected to save as tipoiscrn "CQ" and rich "RR", and the checked CBpC
        ' as categpat "C" with one abilitazioni row of type C.
        f.TIPOISCR.SelectedIndex = 1
        f.cmbCorsi.SelectedIndex = 5
        f.tipcqc.SelectedIndex = 1
        f.CBpC.Checked = True
        f.INDIEMAIL.Text = "anna@prova.it"
        ' The province list starts with the blank "***": the first province of the menu's list is a choice like the others.
        Dim prima = GarbeTo.My.MyProject.Forms.frmmenu.Dprovince("sigla", 0).Value.ToString
        ' The province is taken from the menu's own list, so the assertion on provn does not
        ' depend on which provinces the database holds.
        f.PROVN.SelectedItem = prima
        Using w As New DialogWatcher
            ' Inside the watcher a successful save must show no message at all.
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim r = Ultimo("NUOVOCORSO")
        Assert.NotNull(r)
        Assert.Equal("CQ", r("tipoiscrn"))
        Assert.Equal("RR", r("rich"))
        Assert.Equal("F", r("sess"))
        Assert.Equal("C", r("categpat"))
        Assert.Equal(prima, r("provn"))
        ' After the save the new candidate's key is left in modulo.codicecandidatoricerca.
        Assert.Equal(CInt(r("cod_ana")), GarbeTo.modulo.codicecandidatoricerca)
        Assert.Equal(1, Sql("SELECT * FROM abilitazioni WHERE iscritti_cod_ana=@p0 AND tipo='C'", r("cod_ana")).Rows.Count)
        ' A save of a new enrolment writes exactly one logope row with operation "GA" for the new
        ' candidate.
        Assert.Equal(1, Sql("SELECT * FROM logope WHERE idsoggetto=@p0 AND operazione='GA'", r("cod_ana")).Rows.Count)
        ' The form disposes itself after a successful save, so this test does not call Dispose.
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Saves that the code refuses, each with one message and nothing written: a bad e-mail, a missing consent, a read-only operator.</summary>
    <Fact>
    Public Sub SalvataggiRifiutati()
        Dim f = Apri(New GarbeTo.iscrCorso())
        DatiMinimi(f, "RIFIUTATO")
        ' The steps run in order on the same form, and each one repairs the previous fault while
        ' adding the next: first a bad e-mail, then an empty e-mail with consent withdrawn, then
        ' consent given back with read-only operator 1, so each click is refused for a single
        ' reason.
        Dim errori As Action() = {Sub() f.INDIEMAIL.Text = "non-una-mail",
                                  Sub()
                                      f.INDIEMAIL.Text = ""
                                      f.privCb1ok.Checked = False
                                  End Sub,
                                  Sub()
                                      f.privCb1ok.Checked = True
                                      LoginAsOperator(1)
                                  End Sub}
        For Each errore In errori
            errore()
            Using w As New DialogWatcher
                f.btmconf.PerformClick()
                ' Each refused save shows exactly one message.
                Assert.Equal(1, w.Seen.Count)
            End Using
        Next
        ' None of the three attempts may have written the enrolment.
        Assert.Null(Ultimo("RIFIUTATO"))
        f.Dispose()
    End Sub

    ''' <summary>Birth and residence places from the cities database, then the fiscal code from the data.</summary>
    <Fact>
    Public Sub LuoghiECodiceFiscale()
        Dim f = Apri(New GarbeTo.iscrCorso())
        DatiMinimi(f, "ROSSI")
        ' A male candidate keeps the birth day as 03 in the fiscal code.
        f.SESSO.SelectedIndex = 1
        f.Locn.Text = "TORINO"
        f.Locr.Text = "TORINO"
        Using w As New DialogWatcher
            ' validaloca returns True when the town is found in the cities database and fills the
            ' linked fields: the birth town sets PROVN to "TO", and the residence town sets Capr
            ' to "10100".
            Assert.True(GarbeTo.modulo.validaloca(f, f.Locn))
            Assert.True(GarbeTo.modulo.validaloca(f, f.Locr))
            Assert.Equal("TO", f.PROVN.Text)
            Assert.Equal("10100", f.Capr.Text)
            f.btnCF.PerformClick()
            ' RSS comes from ROSSI, NNA from ANNA and 85B03 from a man born on 03/02/1985,
            ' followed by the birthplace code; the sixteenth character is the check letter, so it
            ' is left out of the comparison.
            Assert.Equal("RSSNNA85B03L219", f.Codf.Text.Substring(0, 15))
            f.Locr.Text = "XYZNONESISTE"
            ' An unknown town returns False and shows the "Nessuna corrispondenza" message.
            Assert.False(GarbeTo.modulo.validaloca(f, f.Locr))
            Assert.Contains(w.Seen, Function(m) m.Contains("Nessuna corrispondenza"))
        End Using
        f.Dispose()
    End Sub

    ''' <summary>Answers Yes to a question box; other dialogs are closed by the watcher.</summary>
    Private Shared Function RispondiSi(d As Form) As Boolean
        ' The & mnemonic is removed, and both "Yes" and "Sì" are accepted, so the match works in
        ' whichever language the message box is shown.
        Dim b = d.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = "Yes" OrElse x.Text.Replace("&", "") = "Sì")
        ' Returning False leaves dialogs that have no Yes button to the watcher's own handling.
        If b Is Nothing Then Return False
        b.PerformClick()
        Return True
    End Function

    ''' <summary>A stored price removed from the list (answering Yes to the question) is deleted by the save.</summary>
    <Fact>
    Public Sub ListinoTogliVoce()
        Dim id = Candidato("LISTINO", "EG")
        Sql("INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo) VALUES (@p0,'GUIDA','SG', 40)", id)
        Dim f = Apri(New GarbeTo.iscrAltro(), id)
        ' The price grid's tab is selected and a current cell is set, because btnEliPr removes the
        ' current row.
        f.schede.SelectedTab = f.TabPage3
        f.dgPrezzi.CurrentCell = f.dgPrezzi(0, 0)
        Using w As New DialogWatcher(AddressOf RispondiSi)
            ' Removing the row asks a question, which RispondiSi answers with Yes; the stored
            ' price is deleted only when btmconf saves.
            f.btnEliPr.PerformClick()
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Assert.Equal(0, Sql("SELECT * FROM newprezzi WHERE iscritti_cod_ana=@p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub AltroSalvaPermessoProvvisorio()
        Dim f = Apri(New GarbeTo.iscrAltro())
        DatiMinimi(f, "PERMESSO")
        ' Index 3 is saved as tipoiscrn "PP" and loads back as "PERMESSO PROVV. DI GUIDA".
        f.TIPOISCR.SelectedIndex = 3
        f.npatposs.Text = "TO1234567A"
        f.CBpB.Checked = True
        ' The amount typed here is saved as the deposit (acconto) in contab, so "50" becomes 50D.
        f.impoold.Text = "50"
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim r = Ultimo("PERMESSO")
        Assert.Equal("PP", r("tipoiscrn"))
        Assert.Equal("TO1234567A", Sql("SELECT npatposs FROM patentiposs WHERE iscritti_cod_ana=@p0", r("cod_ana")).Rows(0)(0))
        Assert.Equal(50D, CDec(Sql("SELECT acconto FROM contab WHERE iscritti_cod_ana=@p0", r("cod_ana")).Rows(0)(0)))
        ' The form is reopened on the saved candidate to check that the type and the B category
        ' load back.
        Dim g = Apri(New GarbeTo.iscrAltro(), r("cod_ana"))
        Assert.Equal("PERMESSO PROVV. DI GUIDA", g.TIPOISCR.SelectedItem)
        Assert.True(g.CBpB.Checked)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub CertificatoMedicoSalvaERicarica()
        Dim f = Apri(New GarbeTo.iscrCerMed())
        DatiMinimi(f, "CERTIFICATO")
        ' The request number, its state and the PRESTEC1 index must survive a save and a reload on
        ' a new form.
        f.idRichiesta.Text = "12345"
        f.statorichiesta.SelectedItem = "PRIMA FASE"
        f.PRESTEC1.SelectedIndex = 4
        f.CBpB.Checked = True
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim r = Ultimo("CERTIFICATO")
        Assert.Equal("CM", r("tipoiscrn"))
        Dim g = Apri(New GarbeTo.iscrCerMed(), r("cod_ana"))
        Assert.Equal("12345", g.idRichiesta.Text)
        Assert.Equal("PRIMA FASE", g.statorichiesta.SelectedItem)
        Assert.Equal(4, g.PRESTEC1.SelectedIndex)
        Assert.True(g.CBpB.Checked)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub NauticaCaricaIscrizione()
        ' tipoiscrn "PN" with rich "C" is expected to load into motRich as "CONSEGUIMENTO".
        Dim id = Candidato("NAUTICA", "PN", "C")
        Dim f = Apri(New GarbeTo.iscrNaut(), id)
        Assert.Equal("NAUTICA", f.cog.Text)
        Assert.Equal("CONSEGUIMENTO", f.motRich.SelectedItem)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub GuidaAccompagnataCaricaAccompagnatori()
        Dim id = Candidato("ACCOMPAGNATA", "GA")
        ' The statino row is stored together with the companions row.
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains, nreg) VALUES ('TOGA123456',@p0,CURDATE(),'0')", id)
        ' nominativo loads into nomgen, nominativoa1 into noma1, and genitore 1 into the checked
        ' gentut1 box.
        Sql("INSERT INTO guiaccomp (iscritti_cod_ana, nominativo, nominativoa1, cittana1, genitore) VALUES (@p0,'PADRE','ZIO','TORINO',1)", id)
        Dim f = Apri(New GarbeTo.iscrGUIACC(), id)
        Assert.Equal("ACCOMPAGNATA", f.cog.Text)
        Assert.Equal("PADRE", f.nomgen.Text)
        Assert.Equal("ZIO", f.noma1.Text)
        Assert.True(f.gentut1.Checked)
        f.Dispose()
    End Sub

    ''' <summary>The supervised-driving save writes the statino and the companions (guiaccomp) with the enrolment.</summary>
    <Fact>
    Public Sub GuidaAccompagnataSalva()
        Dim f = Apri(New GarbeTo.iscrGUIACC())
        DatiMinimi(f, "GUIDAACC")
        f.nomgen.Text = "GENITORE"
        f.noma1.Text = "ACCOMPAGNATORE"
        f.gentut1.Checked = True
        Using w As New DialogWatcher
            f.btmconf.PerformClick()
            Assert.True(w.Seen.Count = 0, String.Join(" // ", w.Seen))
        End Using
        Dim r = Ultimo("GUIDAACC")
        Assert.Equal("GA", r("tipoiscrn"))
        Dim g = Sql("SELECT nominativo, nominativoa1, genitore FROM guiaccomp WHERE iscritti_cod_ana=@p0", r("cod_ana")).Rows(0)
        ' The checked gentut1 box is stored as genitore 1, so the joined row reads
        ' "GENITORE|ACCOMPAGNATORE|1".
        Assert.Equal("GENITORE|ACCOMPAGNATORE|1", String.Join("|", g.ItemArray))
        Assert.Equal(1, Sql("SELECT * FROM statini WHERE iscritti_cod_ana=@p0", r("cod_ana")).Rows.Count)
    End Sub

    ''' <summary>The card reader, pressed twice on one form: with no card it says so and closes; then it fills the personal data from the card.</summary>
    <Fact>
    Public Sub LetturaCartaSanitaria()
        ' GetTempFileName creates the file, so it is deleted at once; the missing file is the "no
        ' card" case that the first press expects.
        Dim carta = Path.GetTempFileName()
        File.Delete(carta)
        ' The reader takes the card from the file named by this variable, which the test clears at
        ' the end.
        Environment.SetEnvironmentVariable("GARBETO_CARDFILE", carta)
        Dim f = Apri(New GarbeTo.iscrCorso())
        ' The predicate marks ScanReadervb windows as handled, so the test depends on the reader
        ' closing by itself each time.
        Using w As New DialogWatcher(Function(d) TypeOf d Is GarbeTo.ScanReadervb)
            Dim inizio = Now
            ' The reader the button shows (the default instance).
            Dim lettore = GarbeTo.My.MyProject.Forms.ScanReadervb
            f.btnTS.PerformClick()
            Assert.Equal("Nessuna carta inserita nel lettore.", lettore.lblStato.Text)
            Assert.Equal("", f.cog.Text)
            ' Lower-case and mixed-case values are expected to arrive upper-cased, and SESSO=M is
            ' expected to select "UOMO".
            File.WriteAllLines(carta, {"COGNOME=Verdi", "NOME=Paolo", "CODICEFISCALE=vrdpla70a01l219x", "DATANASCITA=01/01/1970", "SESSO=M", "LUOGONASCITA=Torino", "PROVINCIA=TO"})
            f.btnTS.PerformClick()
            ' The reader closed itself both times.
            Assert.True((Now - inizio).TotalSeconds < 10)
        End Using
        Assert.Equal("VERDI", f.cog.Text)
        Assert.Equal("VRDPLA70A01L219X", f.Codf.Text)
        Assert.Equal("01/01/1970", f.datn.MyDate.Text)
        Assert.Equal("UOMO", f.SESSO.SelectedItem)
        File.Delete(carta)
        ' The variable is cleared so later tests do not read this card file.
        Environment.SetEnvironmentVariable("GARBETO_CARDFILE", Nothing)
        f.Dispose()
    End Sub

    ''' <summary>Stampe over an enrolment form, as its Stampe button opens it, on the given document.</summary>
    Private Shared Function Documenti(f As Form, documento As String) As GarbeTo.Stampe
        ' posizione2 is pointed at the test output folder before Stampe is created.
        GarbeTo.modulo.posizione2 = AppDomain.CurrentDomain.BaseDirectory
        Dim s As New GarbeTo.Stampe()
        ' Showing Stampe with f as owner places it over the enrolment form whose fields the
        ' documents read.
        s.Show(f)
        s.EleDocumenti.SelectedItem = documento
        Return s
    End Function

    ''' <summary>
    ''' The PDF documents read the form's fields late-bound under the names of the other practices: the held
    ''' categories as abiposs (tPatPoss of iscrAltro, abiPoss of iscrCerMed), the requested one as patrich (catr of iscrNaut).
    ''' </summary>
    <Fact>
    Public Sub DocumentiConIDatiDellIscrizione()
        ' Each case holds the form, the document to pick, and a pattern that the first page's
        ' content stream must match.
        Dim casi = {(Apri(New GarbeTo.iscrAltro()), "RICHIESTA PERMESSO INTERNAZIONE DI GUIDA", "\(Abilitazioni:\)[^(]*\(B\)"),
                    (Apri(New GarbeTo.iscrCerMed()), "RICHIESTA PERMESSO INTERNAZIONE DI GUIDA", "\(Abilitazioni:\)[^(]*\(B\)"),
                    (Apri(New GarbeTo.iscrNaut()), "DOMANDA X CAPITANERIA - 'MODULO UNICO'", "\(Patente:\)[^(]*\(CATEGORIA B\)")}
        For Each c In casi
            Dim f As Form = c.Item1
            ' iscrNaut gives its category through catr; the other forms do it with the CBpB box.
            If TypeOf f Is GarbeTo.iscrNaut Then CType(f, GarbeTo.iscrNaut).catr.SelectedItem = "CATEGORIA B" Else CType(GarbeTo.modulo.ctlis(f, "CBpB"), CheckBox).Checked = True
            ' The start time is moved one second back so that coarse file timestamps do not hide
            ' the PDF just written.
            Dim inizio = Now.AddSeconds(-1)
            Dim s = Documenti(f, c.Item2)
            Using w As New DialogWatcher()
                s.StaDocPdf.PerformClick()
            End Using
            ' The newest gec*.pdf written in the temp folder since the start is taken as the one
            ' this click produced.
            Dim pdf = New DirectoryInfo(Path.GetTempPath()).GetFiles("gec*.pdf").Where(Function(x) x.LastWriteTime >= inizio).OrderBy(Function(x) x.LastWriteTime).Last()
            ' The page content is decoded as Windows-1252, and the pattern matches the literal PDF
            ' strings in parentheses, such as the label followed by the category.
            Assert.Matches(c.Item3, Text.Encoding.GetEncoding(1252).GetString(New iTextSharp.text.pdf.PdfReader(pdf.FullName).GetPageContent(1)))
            s.Close()
            f.Dispose()
        Next
    End Sub

    ''' <summary>The C.Q.C. certificate from a course asks for the course type (cmbCorsi, read late-bound) before printing.</summary>
    <Fact>
    Public Sub AttestatoCQCChiedeIlTipoCorso()
        Dim f = Apri(New GarbeTo.iscrCorso())
        ' CORSI C.Q.C. is chosen without a course in cmbCorsi, so printing must stop and ask for
        ' the 'TIPO CORSO'.
        f.TIPOISCR.SelectedItem = "CORSI C.Q.C."
        Dim s = Documenti(f, "ATTESTATO CORSO C.Q.C.")
        Using w As New DialogWatcher()
            s.BtnStampanti.PerformClick()
            Assert.Contains(w.Seen, Function(m) m.Contains("'TIPO CORSO'"))
        End Using
        s.Close()
        f.Dispose()
    End Sub

    ''' <summary>pagoPA credit balance of the medical certificate (BOLLO) and of the supervised driving (7O), read from the portal's cassetto.</summary>
    <Fact>
    Public Sub CreditiPagoPA()
        Dim c = Apri(New GarbeTo.iscrCerMed()), g = Apri(New GarbeTo.iscrGUIACC())
        ' The same check runs for the medical-certificate form's button and for the
        ' supervised-driving form's button.
        For Each b In {c.BtnSalCred, g.Button8}
            Using w As New DialogWatcher()
                ' The school is set on the button's own form before asking for the credit.
                CType(GarbeTo.modulo.ctlis(b.FindForm(), "codautos"), ComboBox).SelectedItem = "TO0001"
                Dim t = b.Parent
                ' The loop walks up the parents to the enclosing tab and selects it, because
                ' PerformClick does nothing on a button that is not visible.
                While Not TypeOf t Is TabPage
                    t = t.Parent
                End While
                CType(t.Parent, TabControl).SelectedTab = t
                b.PerformClick()
                ' It waits up to 20 seconds, pumping messages, for the portal's answer to appear
                ' as a message.
                Dim fine = Now.AddSeconds(20)
                While w.Seen.Count = 0 AndAlso Now < fine
                    Application.DoEvents()
                End While
                ' Line feeds are turned into spaces so the pattern's .* can span the whole
                ' multi-line message.
                Assert.Matches("I crediti pagoPA disponibile per :.*(N019 - IMPOSTA DI BOLLO|N003 - AUTORIZZAZIONE GUIDA ACCOMPAGNATA).*ammontano a \d+", w.Seen(0).Replace(vbLf, " "))
            End Using
        Next
        c.Dispose()
        g.Dispose()
    End Sub

    ''' <summary>A foreign state of birth on the medical certificate clears the Italian place of birth once the user agrees.</summary>
    <Fact>
    Public Sub StatoEsteroTogliePaeseItaliano()
        Dim f = Apri(New GarbeTo.iscrCerMed())
        f.Locn.Text = "TORINO"
        f.STAEST.SelectedIndex = 1
        Using w As New DialogWatcher(AddressOf RispondiSi)
            ' The Validating handler is invoked by reflection, since it would only run on a real
            ' focus change; the Yes answer lets it clear the birth town.
            f.GetType().GetMethod("STAEST_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.STAEST, New ComponentModel.CancelEventArgs()})
        End Using
        Assert.Equal("", f.Locn.Text)
        ' The foreign state stays selected while the Italian town is emptied.
        Assert.Equal(1, f.STAEST.SelectedIndex)
        f.Dispose()
    End Sub

    ''' <summary>A new enrolment from the register's list of types opens its form on the type chosen.</summary>
    <Fact>
    Public Sub NuovaIscrizioneSulTipoScelto()
        Dim a As New GarbeTo.anagrafe()
        a.PanIscriz.Visible = True
        a.Show()
        Dim tipi As New List(Of String)
        ' Only dialogs owned by the register are handled: the TIPOISCR text of each opened form is
        ' recorded, and the form is closed and disposed.
        Using w As New DialogWatcher(Function(d)
                                         If d.Owner IsNot a Then Return False
                                         tipi.Add(GarbeTo.modulo.ctlis(d, "TIPOISCR").Text)
                                         d.Close()
                                         d.Dispose()
                                         Return True
                                     End Function)
            For Each tipo In {"C.Q.C. CARD", "CONVERSIONI PATENTE"}
                a.cmbTipi.SelectedItem = tipo
                a.btmadd.PerformClick()
            Next
        End Using
        ' "C.Q.C. CARD" is expected to open on "CQC CARD - STRANIERI", and "CONVERSIONI PATENTE"
        ' on "CONVERSIONE ESTERA".
        Assert.Equal({"CQC CARD - STRANIERI", "CONVERSIONE ESTERA"}, tipi)
        a.Dispose()
    End Sub

    ''' <summary>The receipt of a deposit, printed from the deposits the enrolment form opens.</summary>
    <Fact>
    Public Sub RicevutaDellAcconto()
        Dim id = Candidato("RICEVUTAACC", "AD")
        ' The deposit of 75 dated today is the one whose receipt is printed.
        Sql("INSERT INTO contab (iscritti_cod_ana, data_acconto, acconto) VALUES (@p0, CURDATE(), 75)", id)
        Dim f = Apri(New GarbeTo.iscrAltro(), id)
        Dim ricevuta As List(Of String) = Nothing, premuto = False
        Using w As New DialogWatcher(Function(d)
                                         ' Only the acconti window is handled, and only until the
                                         ' receipt text has been captured.
                                         If TypeOf d IsNot GarbeTo.acconti OrElse ricevuta IsNot Nothing Then Return False
                                         Dim a = CType(d, GarbeTo.acconti)
                                         ' The print button is pressed from the deposits' own window; its print dialog is closed by the watcher.
                                         If Not premuto Then a.BeginInvoke(New MethodInvoker(Sub()
                                                                                                 a.BtnPdf.PerformClick()
                                                                                                 ' The receipt's text lines are read from wb1 right
                                                                                                 ' after printing.
                                                                                                 ricevuta = a.wb1.RigheTesto()
                                                                                             End Sub))
                                         premuto = True
                                         Return True
                                     End Function)
            f.btnAcc.PerformClick()
        End Using
        ' The line after "DOCUMENTO COMMERCIALE" must be "di vendita o prestazione".
        Assert.Equal("di vendita o prestazione", ricevuta(ricevuta.IndexOf("DOCUMENTO COMMERCIALE") + 1))
        Assert.DoesNotContain(ricevuta, Function(r) r.Contains("center") Or r.Contains("annullamento"))
        f.Dispose()
    End Sub
End Class
