''' <summary>
''' Lessons and exams: the theory session's fogli rosa and portal outcomes
''' (preTeoria), the planner's WhatsApp notice (newguide).
''' </summary>
Public Class Guide2Tests

    ''' <summary>The menu started with its schools, which the exam forms list.</summary>
    Private Shared Sub Scuole()
        LoginAsOperator()
        If Not GarbeTo.My.MyProject.Forms.frmmenu.Visible Then GarbeTo.My.MyProject.Forms.frmmenu.Show()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
    End Sub

    ''' <summary>A theory session with one candidate who has a statino; the form is the default instance the portal fills.</summary>
    Private Shared Function Seduta(cognome As String) As GarbeTo.preTeoria
        ' Scuole runs first so that the operator is logged in and the menu's schools are loaded
        ' before the exam form below is created and reads them.
        Scuole()
        ' When GARBETO_URLMINISTERO is set and not empty, it replaces the ministry URL setting for
        ' the whole run, so the form and the outcome stub used in TeoriaEsitiDalPortale share one
        ' base address; when it is unset, the stored setting is kept.
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        ' The insert and last_insert_id run in one batch on one connection, so the id read back is
        ' this candidate's. CInt turns the returned cell into the Integer key that the inserts
        ' below reuse.
        Dim cod As Integer = CInt(Sql("insert into iscritti (cogn, nom, datan, sess) values (@p0, 'MARIO', '1990-05-04', 'M'); select last_insert_id()", cognome).Rows(0)(0))
        Sql("insert into interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) values (@p0, 'TO0001', 'IN', 'B')", cod)
        ' The statino number is the candidate's own id (@p0 is used twice), so every run gets a
        ' protocol different from earlier runs without keeping a counter.
        Sql("insert into statini (statino, iscritti_cod_ana, datains, marchetta) values (@p0, @p0, curdate(), 'M123')", cod)
        Sql("insert into patentiposs (iscritti_cod_ana, npatposs) values (@p0, @p1)", cod, "G2" & cod)
        ' Clearing the default instance throws away any preTeoria left over from an earlier test,
        ' so the next access builds a new form with an empty candidate list.
        GarbeTo.My.MyProject.Forms.preTeoria = Nothing
        Dim f = GarbeTo.My.MyProject.Forms.preTeoria
        ' "T" is the same session type that SedutaRiapertaDopoLaChiusuraConLaX stores for the
        ' theory (ESAMIQUIZ) sessions. It is set before Show so that it is already in place when
        ' the form loads.
        f.lTipo.Text = "T"
        f.Show()
        f.dEsame.MyDate.Text = Today.ToString("dd/MM/yyyy")
        ' No button is pressed after the protocol is typed, yet the callers read row 0 of
        ' eleCandidati straight away. Entering the text is therefore what puts the candidate on
        ' the grid, and he must be its only row.
        f.tprot.Text = "G2" & cod
        Return f
    End Function

    <Fact>
    Public Sub TeoriaFogliRosaDelCandidato()
        Dim f = Seduta("ROSSIFR")
        ' -1 stands for "statini dialog never seen". If the dialog does not open, the count check
        ' below fails instead of passing with a value that merely looks plausible.
        Dim righe As Integer = -1
        ' The callback looks only at frmstatini and returns False for every dialog, so no dialog
        ' is kept open by the test. The row count and the surname are read while the dialog is
        ' still showing.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is GarbeTo.frmstatini Then
                                             ' The grid is found by name with a deep search (True)
                                             ' among the dialog's nested controls. Exactly one
                                             ' statino was inserted for this candidate, so one row
                                             ' is expected.
                                             righe = CType(d.Controls.Find("eleStatini", True)(0), DataGridView).RowCount
                                             Assert.Equal("ROSSIFR", CType(d, GarbeTo.frmstatini).lcognome.Text)
                                         End If
                                         Return False
                                     End Function)
            f.btnFR.PerformClick()
        End Using
        Assert.Equal(1, righe)
        ' Once the dialog has gone, the shared search code must be back at 0; otherwise the
        ' candidate opened here would be preselected in the next form that reads
        ' codicecandidatoricerca.
        Assert.Equal(0, GarbeTo.modulo.codicecandidatoricerca)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TeoriaEsitiDalPortale()
        Dim f = Seduta("BIANCHIESITI")
        ' The examiner's outcome of his statino, as the ministry holds it.
        Using wc As New Net.WebClient()
            ' The stub reads a form-encoded body, so the header declares that. UploadString sends
            ' the body with POST, its default method.
            wc.Headers(Net.HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
            ' marcaOperativa carries the statino shown in row 0, which Seduta set to the
            ' candidate's id. The stub is told to report RESPINTO for that statino, and the last
            ' assert of this test reads the same outcome back from the row.
            wc.UploadString(GarbeTo.My.Settings.urlministero & "_stub/esito", "esito=RESPINTO&marcaOperativa=" & f.eleCandidati("elestatino", 0).Value.ToString)
        End Using
        ' Only connessioneportalenew gets True from the callback. The texts of the other dialogs
        ' are collected in Seen, and any of them containing Errore or Impossibile fails the test.
        Using w As New DialogWatcher(Function(d) TypeOf d Is GarbeTo.connessioneportalenew)
            f.btnEsitiAutomatici.PerformClick()
            Assert.DoesNotContain(w.Seen, Function(s) s.Contains("Errore") Or s.Contains("Impossibile"))
        End Using
        Assert.Equal("RESPINTO", f.eleCandidati("eleesito", 0).Value)
        f.Dispose()
    End Sub

    ''' <summary>The planner on a test instructor's week: one lesson on Monday per candidate (slots 1, 2, ...), each "surname|phone".</summary>
    Private Shared Function Planner(ParamArray candidati As String()) As GarbeTo.newguide
        LoginAsOperator()
        ' The insert-if-absent keeps a single row for the test instructor however many runs there
        ' are, so the lookup below always finds one id.
        Sql("insert into istruttori (cognome, nome) select 'AAWHATSAPP', 'LUCA' from dual where not exists (select 1 from istruttori where cognome = 'AAWHATSAPP')")
        Dim istr = Sql("select idIstruttori from istruttori where cognome = 'AAWHATSAPP'").Rows(0)(0)
        ' The multi-table delete with a left join removes the instructor's day rows together with
        ' any lessons on them. Days that have no lesson still match the left join, so every test
        ' starts from an empty week.
        Sql("delete candguide, dayguide from dayguide left join candguide on dayguide_iddayguide = iddayguide where istruttore_idistruttore = @p0", istr)
        ' Monday of the current week: Weekday counted from Monday gives 1 on Monday, so 1 -
        ' Weekday is the number of days back. For example, on a Thursday Weekday is 4, and the
        ' date moves back 3 days.
        Dim giorno = Sql("insert into dayguide (dataguida, durata, orainizio, istruttore_idistruttore) values (@p0, 60, '08:00', @p1); select last_insert_id()", Today.AddDays(1 - Weekday(Today, FirstDayOfWeek.Monday)), istr).Rows(0)(0)
        For i = 0 To candidati.Length - 1
            ' Each entry must contain a |. In "NAME|" the second part is empty, so no recapititel
            ' row is written and that candidate has no phone at all.
            Dim c = candidati(i).Split("|"c)
            Dim cod = Sql("insert into iscritti (cogn, nom) values (@p0, 'MARIO'); select last_insert_id()", c(0)).Rows(0)(0)
            If c(1) <> "" Then Sql("insert into recapititel (iscritti_cod_ana, tel1) values (@p0, @p1)", cod, c(1))
            ' sequenza numbers the slots in argument order: the first candidate gets 1, the second
            ' 2, and so on. These numbers are the rows double-clicked in the planner tests.
            Sql("insert into candguide (dayguide_iddayguide, iscritti_cod_ana, sequenza) values (@p0, @p1, @p2)", giorno, cod, i + 1)
        Next
        Dim f As New GarbeTo.newguide()
        f.Show()
        ' The combo item is the surname and the first name joined by one space. Selecting it
        ' points the planner at the instructor set up above.
        f.cbIstruttori.SelectedItem = "AAWHATSAPP LUCA"
        Return f
    End Function

    <Fact>
    Public Sub PlannerWhatsAppAlCandidatoDellaGuida()
        ' Two lessons on the same Monday: slot 1 has a phone number, and slot 2 has an empty phone
        ' part, so no contact row exists for it.
        Dim f = Planner("CONTELEFONO|333 123 4567", "SENZATELEFONO|")
        Using w As New DialogWatcher()
            ' The lesson of the candidate with a phone, then the one of the candidate without.
            DoppioClic(f.dgluncand, 0, 1)
            ' For the candidate with a number, the button must raise no dialog at all.
            f.btnWA.PerformClick()
            Assert.Empty(w.Seen)
            ' The second slot's candidate has no phone row, so pressing the same button must
            ' produce a message about a valid number.
            DoppioClic(f.dgluncand, 0, 2)
            f.btnWA.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("numero valido"))
        End Using
        f.Dispose()
    End Sub

    ''' <summary>A new driving-exam session with the given candidates, each with a statino the booking's mask takes.</summary>
    Private Shared Function SedutaGuida(ParamArray cognomi As String()) As GarbeTo.preGuida
        Scuole()
        GarbeTo.My.MyProject.Forms.preGuida = Nothing
        Dim f = GarbeTo.My.MyProject.Forms.preGuida
        f.Show()
        ' Fascia index 1 is the band that EsameGuidaSedutaCandidatiEsiti reads back as AM.
        f.dEsame.MyDate.Text = "12/03/2026"
        f.Fascia.SelectedIndex = 1
        For Each c In cognomi
            Dim cod As Integer = CInt(Sql("insert into iscritti (cogn, nom, datan, sess) values (@p0, 'MARIO', '1990-05-04', 'M'); select last_insert_id()", c).Rows(0)(0))
            Sql("insert into interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) values (@p0, 'TO0001', 'IN', 'B')", cod)
            ' The statino is "26GOX" plus the last five digits of the id, zero-padded; for
            ' example, id 1234567 gives 26GOX34567. This is the form that the booking's tprot
            ' accepts.
            Sql("insert into statini (statino, iscritti_cod_ana, datains, marchetta) values (@p0, @p1, curdate(), 'M123')", "26GOX" & (cod Mod 100000).ToString("00000"), cod)
            ' For each surname: btmadd opens a new entry, tprot receives that candidate's
            ' protocol, and btnConf confirms it. This gives one grid row per surname, in argument
            ' order.
            f.btmadd.PerformClick()
            f.tprot.Text = "26GOX" & (cod Mod 100000).ToString("00000")
            f.btnConf.PerformClick()
        Next
        Return f
    End Function

    <Fact>
    Public Sub EsameGuidaTributoPerCandidato()
        Dim f = SedutaGuida("PRIMOTRIB", "SECONDOTRIB")
        Using w As New DialogWatcher()
            ' Putting the current cell on row 0 makes the first candidate the starting point of
            ' the tribute entry.
            f.eleCandidati.CurrentCell = f.eleCandidati("elecognome", 0)
            f.btntributiItalia.PerformClick()
            Assert.StartsWith("PRIMOTRIB", f.lcognome2.Text)
            ' Choosing PAGOPA must show the panel where the payment code is typed.
            f.modapagamento.SelectedItem = "PAGOPA"
            Assert.True(f.panPagopa.Visible)
            f.pagopaes.Text = "301000000000000001"
            ' Avanti moves to the second candidate, who has no mode chosen yet, so the panel
            ' hides. Indietro must then restore the first candidate's code unchanged, which means
            ' the form keeps each candidate's entry while paging.
            f.btnAvanti.PerformClick()
            Assert.StartsWith("SECONDOTRIB", f.lcognome2.Text)
            Assert.False(f.panPagopa.Visible)
            f.btnIndietro.PerformClick()
            Assert.Equal("301000000000000001", f.pagopaes.Text)
            f.btnsalva.PerformClick()
            Assert.Empty(w.Seen)
        End Using
        ' Rows are ordered by idesacand, which is insertion order, so row 0 is the first surname
        ' passed to SedutaGuida.
        Dim r = Sql("select modpagam, estpag from esacand where sedute_idseduta = @p0 order by idesacand", CInt(f.codidseduta.Text))
        ' All four values are joined with | into one string, so a failure shows every value at
        ' once. The first candidate has PAGOPA with its code, and the second has NESSUNO with an
        ' empty code.
        Assert.Equal("PAGOPA|301000000000000001|NESSUNO|", r.Rows(0)(0) & "|" & r.Rows(0)(1) & "|" & r.Rows(1)(0) & "|" & r.Rows(1)(1))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub EsameGuidaEsitiEPatentiDalPortale()
        Dim f = SedutaGuida("TERZOPORT")
        Using w As New DialogWatcher(Function(d) TypeOf d Is GarbeTo.connessioneportalenew)
            ' Outcomes are inserted first, then outcomes and licences are fetched from the portal.
            ' Only the portal dialog is kept by the callback.
            f.btnInsEsiti.PerformClick()
            f.btnRecEsPat.PerformClick()
            Assert.DoesNotContain(w.Seen, Function(s) s.Contains("Errore") Or s.Contains("Impossibile"))
        End Using
        ' No licence issued on the portal for this statino: nothing is noted on the row.
        Assert.Equal("", f.eleCandidati("elestatino", 0).ToolTipText)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SedutaRiapertaDopoLaChiusuraConLaX()
        Scuole()
        ' The same scenario runs once for a driving session (G) and once for a theory session (T).
        ' Each pass inserts its own session, two candidates and one highlight.
        For Each tipo In {"G", "T"}
            Dim sed = Sql("insert into sedute (desame, fascia, tipo, codautos) values ('2026-03-12', 'AM', @p0, 'TO0001'); select last_insert_id()", tipo).Rows(0)(0)
            For Each c In {"PRIMORIAP", "SECONDORIAP"}
                ' The type letter is appended to the surname, so the candidates of the two passes
                ' stay distinct.
                Dim cod = Sql("insert into iscritti (cogn, nom, datan, sess) values (@p0, 'MARIO', '1990-05-04', 'M'); select last_insert_id()", c & tipo).Rows(0)(0)
                Sql("insert into interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) values (@p0, 'TO0001', 'IN', 'B')", cod)
                ' The statino text is again the candidate id. Its own auto-increment id is the key
                ' that esacand links to.
                Dim st = Sql("insert into statini (statino, iscritti_cod_ana, datains) values (@p0, @p0, curdate()); select last_insert_id()", cod).Rows(0)(0)
                Sql("insert into esacand (sedute_idseduta, iscritti_cod_ana, statini_idstatino) values (@p0, @p1, @p2)", sed, cod, st)
            Next
            ' The session's highlight, opened from the menu's list with APRI SEDUTA.
            Dim tipologia = If(tipo = "G", "ESAMIGUIDA", "ESAMIQUIZ")
            ' tipologia decides which exam form the highlight opens: ESAMIGUIDA leads to preGuida
            ' and ESAMIQUIZ to preTeoria, as the callback below checks.
            Sql("insert into evidenze (idsorgente, tipologia, descrizione, dataattivazione) values (@p0, @p1, 'SEDUTA', curdate())", sed, tipologia)
            ' The menu's highlight grid is reloaded so that the row just inserted can be selected.
            GarbeTo.modulo.caricaevidenze()
            Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
            ' This selects the row whose source id and type both match this session. First throws
            ' if the reload did not bring the row in.
            menu.eleEvidenze.CurrentCell = menu.eleEvidenze.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells("eleidsorgente").Value.ToString = sed.ToString AndAlso r.Cells("eletipologia").Value.ToString = tipologia).Cells(0)
            Dim d As New GarbeTo.dettEvidenza()
            d.Show()
            Dim righe As New List(Of Integer)
            ' Each opening is closed as the window's X closes it.
            Using w As New DialogWatcher(Function(f)
                                             ' The callback records the candidate count of each
                                             ' exam form that opens, then returns False so that
                                             ' the watcher closes it.
                                             If TypeOf f Is GarbeTo.preGuida Then righe.Add(CType(f, GarbeTo.preGuida).eleCandidati.RowCount)
                                             If TypeOf f Is GarbeTo.preTeoria Then righe.Add(CType(f, GarbeTo.preTeoria).eleCandidati.RowCount)
                                             Return False
                                         End Function)
                ' The session is opened twice. The second opening, after the first form was
                ' closed, must still load both candidates, so the list must end up as {2, 2}.
                d.btnApri.PerformClick()
                d.btnApri.PerformClick()
            End Using
            Assert.Equal({2, 2}, righe)
            d.Dispose()
        Next
    End Sub

    ''' <summary>A print that keeps its pages and the orientation of the document when the print ends, where Mono reads it to send the job.</summary>
    Private Class StampaRegistrata
        Inherits Drawing.Printing.PreviewPrintController
        ''' <summary>
        ''' False until a print has finished; after that it holds the landscape flag of that print.
        ''' </summary>
        Public Orizzontale As Boolean
        Public Overrides Sub OnEndPrint(document As Drawing.Printing.PrintDocument, e As Drawing.Printing.PrintEventArgs)
            ' The flag is taken from the document's default page settings as they stand when the
            ' print finishes, not when the test later looks at the document.
            Orizzontale = document.DefaultPageSettings.Landscape
            ' The base call is still made so that the preview controller completes the page list
            ' that GetPreviewPageInfo returns.
            MyBase.OnEndPrint(document, e)
        End Sub
    End Class

    <Fact>
    Public Sub PlannerStampaOrizzontale()
        Dim f = Planner("PIANOORIZZ|")
        Dim stampa As New StampaRegistrata()
        ' The recording controller is installed from the BeginPrint handler, at the moment the
        ' form's own print starts.
        AddHandler f.documentodastampare.BeginPrint, Sub() f.documentodastampare.PrintController = stampa
        Using w As New DialogWatcher(AddressOf ScadenzeTests.Stampa)
            f.stPiano.PerformClick()
        End Using
        ' A week with one lesson must produce exactly one page, and that page must be printed
        ' landscape.
        Assert.Single(stampa.GetPreviewPageInfo())
        Assert.True(stampa.Orizzontale)
        f.Dispose()
    End Sub

    ''' <summary>Answers Yes to guiobb's confirmations (delete a lesson, import the ministry's); the other dialogs are closed by the watcher.</summary>
    Private Shared Function SiAlleConferme(d As Form) As Boolean
        Dim testo = DialogWatcher.MessageOf(d)
        ' Dialogs that contain an "avviso" control are never confirmed. Or evaluates both Contains
        ' calls. A text containing "Si conferma" or "procedere" is answered Yes, and any other
        ' text is left to the watcher.
        If d.Controls.Find("avviso", True).Length = 0 AndAlso (testo.Contains("Si conferma") Or testo.Contains("procedere")) Then d.DialogResult = DialogResult.Yes
        Return False
    End Function

    <Fact>
    Public Sub GuideCertificateDelCedNelleRigheDeiModuli()
        Scuole()
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        ' A single candidate whose certified lessons are sent, deleted and then recovered below;
        ' the shared search code set further down points guiobb at this candidate.
        Dim cod As Integer = CInt(Sql("insert into iscritti (cogn, nom, datan, sess) values ('ZSDGUIC', 'ANNA', '1990-05-04', 'F'); select last_insert_id()").Rows(0)(0))
        Sql("insert into interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) values (@p0, 'TO0001', 'IN', 'B')", cod)
        ' nreg 12 is the number the ministry record must show in lCedNreg.
        Sql("insert into statini (statino, iscritti_cod_ana, datains, nreg, marchetta) values (@p0, @p1, curdate(), 12, 'M123')", "26GOC" & (cod Mod 100000).ToString("00000"), cod)
        ' Two certified lessons of one hour each, of types B and C. The instructor surname is
        ' passed in as a parameter.
        Sql("insert into guiobb (iscritti_cod_ana, progr, tipo, datag, orain, orafi, targa, uffi, cognome, nome) values (@p0,'1','B','2026-03-10','10:00','11:00','AB123CD','TO',@p1,'LUCA'), (@p0,'1','C','2026-03-11','10:00','11:00','AB123CD','TO',@p1,'LUCA')", cod, "BIANCHI")
        ' The form takes its candidate from this shared field. It is reset to 0 at the end so that
        ' later tests do not inherit this candidate.
        GarbeTo.modulo.codicecandidatoricerca = cod
        GarbeTo.My.MyProject.Forms.guiobb = Nothing
        Dim f = GarbeTo.My.MyProject.Forms.guiobb
        f.Show()
        Using w As New DialogWatcher(AddressOf SiAlleConferme)
            ' B 1 and C 1 sent to the ministry; then C 1 deleted here, and the ministry's record shown.
            f.btninviaguide.PerformClick()
            ' Row 8 of eleGuide holds the C lesson, and the same index holds C in eleguideced,
            ' where B is at row 4.
            f.eleGuide.CurrentCell = f.eleGuide("eledata", 8)
            f.btmdel.PerformClick()
            ' After C is deleted locally, the totals are 0 minutes for A, 60 for B and 0 for C.
            Assert.Equal("0|60|0", f.totA.Text & "|" & f.totB.Text & "|" & f.totC.Text)
            f.btnvisguiobb.PerformClick()
            Assert.True(f.GroupCed.Visible AndAlso Not f.base.Enabled)
            Assert.Equal("ZSDGUIC ANNA|" & f.lstatino.Text & "|12", f.lCedNominativo.Text & "|" & f.lCedStatino.Text & "|" & f.lCedNreg.Text)
            ' The ministry's record still holds both lessons, so its minutes read 0, 60 and 60.
            Assert.Equal("B|C|0|60|60", f.eleguideced("eletterac", 4).Value & "|" & f.eleguideced("eletterac", 8).Value & "|" & f.minutiA.Text & "|" & f.minutiB.Text & "|" & f.minutiC.Text)
            ' Recovering brings the ministry's lessons back. Exactly three dialogs are expected
            ' across the whole sequence, and the failure message lists them if the count differs.
            f.btnrecupera.PerformClick()
            Assert.True(w.Seen.Count = 3, String.Join(" / ", w.Seen))
        End Using
        ' With C restored, the totals match the ministry's again and the normal view returns.
        Assert.Equal("0|60|60", f.totA.Text & "|" & f.totB.Text & "|" & f.totC.Text)
        Assert.True(f.base.Enabled AndAlso Not f.GroupCed.Visible)
        ' Two rows remain for the candidate: the recovered C lesson has replaced the one that was
        ' deleted.
        Assert.Equal(2, Sql("select * from guiobb where iscritti_cod_ana = @p0", cod).Rows.Count)
        f.Close()
        GarbeTo.modulo.codicecandidatoricerca = 0
    End Sub

End Class
