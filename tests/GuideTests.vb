Imports System.Reflection

''' <summary>
''' Lessons, exams and courses: the lesson planner (newguide), the certified lessons
''' (guiobb), the driving and theory exam sessions (preGuida, preTeoria), the quiz sheet
''' (schedaquiz), the courses (GeCorsi) and their attendance (PRESENZECORSI).
''' </summary>
Public Class GuideTests

    ''' <summary>A candidate of the archive with his statino; returns cod_ana.</summary>
    Private Shared Function Candidato(cognome As String, Optional npatposs As String = Nothing) As Integer
        Dim cod As Integer = CInt(Sql("insert into iscritti (cogn, nom, datan, sess) values (@p0, 'MARIO', '1990-05-04', 'M'); select last_insert_id()", cognome).Rows(0)(0))
        ' nreg 12 and today's registration date go on the internal record; preGuida's outcomes and
        ' the courses read this candidate from it.
        Sql("insert into interno (iscritti_cod_ana, codautos, tipoiscrn, patrich, nreg, datareg) values (@p0, 'TO0001', 'IN', 'B', 12, curdate())", cod)
        ' The statino follows the Statino mask so that preGuida's tprot accepts it.
        Sql("insert into statini (statino, iscritti_cod_ana, datains, marchetta) values (@p0, @p1, curdate(), 'M123')", Statino(cod), cod)
        ' The owned-licence row is added only when a number is given.
        ' EsameTeoriaSedutaEsitiECancellazione types that number into tprot to load the candidate.
        If npatposs IsNot Nothing Then Sql("insert into patentiposs (iscritti_cod_ana, npatposs) values (@p0, @p1)", cod, npatposs)
        Return cod
    End Function

    ''' <summary>The candidate's protocol (statino), in the form the booking's mask takes: 26GOX00012.</summary>
    Private Shared Function Statino(cod As Integer) As String
        ' Keeps the last five digits of the id, zero-padded. For example, id 12 gives 26GOX00012
        ' and id 1234567 gives 26GOX34567, so two ids that differ by 100000 produce the same
        ' protocol.
        Return "26GOX" & (cod Mod 100000).ToString("00000")
    End Function

    ''' <summary>Calls a handler of the form that its control's event would call.</summary>
    Private Shared Sub Evento(f As Object, nome As String, ParamArray args As Object())
        ' The handler is looked up by name among instance methods of any visibility and invoked
        ' with args in the order given. A name that does not exist makes GetMethod return Nothing,
        ' and the Invoke call then fails.
        f.GetType().GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(f, args)
    End Sub

    ''' <summary>Answers Yes to the confirmations; the other dialogs are closed by the watcher.</summary>
    Private Shared Function Conferma(f As Form) As Boolean
        ' Contains is case-sensitive, so only texts with a lower-case "conferma" are answered Yes.
        ' Dialogs holding an "avviso" control are never confirmed.
        If f.Controls.Find("avviso", True).Length = 0 AndAlso DialogWatcher.MessageOf(f).Contains("conferma") Then
            f.DialogResult = DialogResult.Yes
        End If
        Return False
    End Function

    ''' <summary>The menu started: its grid of schools is what the forms list.</summary>
    Private Shared Sub Scuole()
        ' Unlike Guide2Tests.Scuole, the menu is shown and its queued window messages are
        ' processed with DoEvents before the operator logs in.
        If Not GarbeTo.My.MyProject.Forms.frmmenu.Visible Then GarbeTo.My.MyProject.Forms.frmmenu.Show()
        Application.DoEvents()
        LoginAsOperator()
    End Sub

    ''' <summary>The planner's test instructor, with an empty agenda.</summary>
    Private Shared Sub Istruttore()
        ' The instructor is inserted only once across runs, with a plate, a 60-minute duration and
        ' an 08:00 start.
        Sql("insert into istruttori (cognome, nome, targa, durata, orainizio) select 'AAPLANNER', 'LUCA', 'AB123CD', 60, '08:00' from dual where not exists (select 1 from istruttori where cognome = 'AAPLANNER')")
        ' Only the instructor's lessons (candguide) are deleted; the day rows stay. The week
        ' therefore shows free slots, and sequenza numbers restart from an empty agenda.
        Sql("delete candguide from candguide join dayguide on iddayguide = dayguide_iddayguide join istruttori on idIstruttori = istruttore_idistruttore where cognome = 'AAPLANNER'")
    End Sub

    <Fact>
    Public Sub PlannerPrenotaModificaECancellaUnaGuida()
        LoginAsOperator()
        Istruttore()
        Dim cod = Candidato("VERDIPLAN")
        Dim f As New GarbeTo.newguide()
        f.Show()
        f.cbIstruttori.SelectedItem = "AAPLANNER LUCA"
        Using w As New DialogWatcher(AddressOf Conferma)
            ' A slot with no candidate is refused.
            Evento(f, "dg_CellDoubleClick", f.dgmarcand, New DataGridViewCellEventArgs(0, 2))
            f.gConfbtn.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Selezionare il candidato"))
            f.txtidcandidato.Text = cod.ToString
            f.txtSoldi.Text = "25"
            ' Once a candidate id and an amount of 25 are given, the lesson is saved and the box
            ' must close.
            f.gConfbtn.PerformClick()
            Assert.False(f.gbGuida.Visible)
            Dim r = Sql("select candguide.*, dayguide.orainizio from candguide join dayguide on iddayguide = dayguide_iddayguide where iscritti_cod_ana = @p0", cod)
            Assert.Equal(1, r.Rows.Count)
            ' Row index 2 of the grid is stored as sequenza 2, which is how a slot maps to
            ' candguide.
            Assert.Equal(2, CInt(r.Rows(0)("sequenza")))
            Assert.StartsWith("VERDIPLAN", f.dgmarcand.Rows(2).Cells(0).Value.ToString)
            ' Edit: the same slot opens the lesson, the amount changes.
            Evento(f, "dg_CellDoubleClick", f.dgmarcand, New DataGridViewCellEventArgs(0, 2))
            f.txtSoldi.Text = "30"
            f.gConfbtn.PerformClick()
            ' The edited amount must be stored as 30 on the same candguide row, not on a second
            ' one.
            Assert.Equal(30D, CDec(Sql("select soldi from candguide where iscritti_cod_ana = @p0", cod).Rows(0)(0)))
            ' Next week is empty, the week after back shows it again.
            f.ToolStripLabel3.PerformClick()
            ' The empty slot must read Nothing rather than an empty string.
            Assert.Null(f.dgmarcand.Rows(2).Cells(0).Value)
            f.ToolStripButton2.PerformClick()
            Evento(f, "dg_CellDoubleClick", f.dgmarcand, New DataGridViewCellEventArgs(0, 2))
            ' Deletion asks for a confirmation, which Conferma answers Yes.
            f.gDelBtn.PerformClick()
        End Using
        Assert.Equal(0, Sql("select * from candguide where iscritti_cod_ana = @p0", cod).Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub PlannerGuideDelGiornoDEsame()
        LoginAsOperator()
        Istruttore()
        Dim cod = Candidato("VIOLAESAME")
        Dim f As New GarbeTo.newguide()
        f.Show()
        f.cbIstruttori.SelectedItem = "AAPLANNER LUCA"
        ' A double-click on dgvencand row 1 fills txtdayguida with that slot's day. The next line
        ' clears any exam lessons already stored for that date.
        Evento(f, "dg_CellDoubleClick", f.dgvencand, New DataGridViewCellEventArgs(0, 1))
        Sql("delete from canguiesa where dataesame = @p0", CDate(f.txtdayguida.Text))
        ' Mode ESAME must bring up the group for exam lessons.
        f.cbModGui.SelectedItem = "ESAME"
        Assert.True(f.GroupGuideEsami.Visible)
        f.btmadd.PerformClick()
        Using w As New DialogWatcher()
            ' Confirming without a candidate must be refused with a message.
            f.esConbtn.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Selezionare il candidato"))
        End Using
        f.txtesacand.Text = cod.ToString
        f.txtsoldies.Text = "50"
        f.esConbtn.PerformClick()
        ' One row, whose name shows the surname and the first name joined by a space.
        Assert.Equal(1, f.eleGuideEsame.RowCount)
        Assert.Equal("VIOLAESAME MARIO", f.eleGuideEsame("esNominativo", 0).Value)
        f.Close()
    End Sub

    ''' <summary>The jobs CUPS has completed, once its queue is empty (at most 30 seconds).</summary>
    Private Shared Function LavoriStampati() As Integer
        ' Runs lpstat with the given options and counts its non-empty output lines, one line per
        ' job.
        Dim lpstat = Function(opzioni As String)
                         Using p = Process.Start(New ProcessStartInfo("lpstat", opzioni) With {.RedirectStandardOutput = True, .UseShellExecute = False})
                             ' Standard output is read to the end inside the Using block, before
                             ' the process object is disposed.
                             Return p.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
                         End Using
                     End Function
        ' Waits up to 30 seconds until lpstat -o lists no pending job. Only then are the completed
        ' jobs counted with -W completed.
        Attendi(Function() lpstat("-o") = 0, 30)
        Return lpstat("-W completed -o")
    End Function

    <Fact>
    Public Sub PlannerAnteprimaStampaEAnteprima()
        LoginAsOperator()
        Istruttore()
        Dim f As New GarbeTo.newguide()
        f.Show()
        f.cbIstruttori.SelectedItem = "AAPLANNER LUCA"
        Dim pagine As Integer
        ' Every PrintPage call adds one, whether it comes from the preview or from the real print.
        AddHandler f.documentodastampare.PrintPage, Sub() pagine += 1
        ' The count of completed jobs before the test, compared with the counts taken after the
        ' print and after the preview.
        Dim prima = LavoriStampati()
        ' The preview is closed once it has drawn its page; the print dialog answers OK.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is PrintPreviewDialog Then
                                             ' The preview is kept open (True) until it has drawn
                                             ' at least one page, and only then closed.
                                             If pagine > 0 Then d.Close()
                                             Return True
                                         End If
                                         Dim ok = d.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = "OK")
                                         ' Any other dialog is handled only if it is titled Print
                                         ' and has an OK button; otherwise False leaves it to the
                                         ' watcher.
                                         If d.Text <> "Print" OrElse ok Is Nothing Then Return False
                                         ok.PerformClick()
                                         Return True
                                     End Function)
            ' ANTEPRIMA PIANO GUIDE, then STAMPA PIANO GUIDE: the print reaches the printer.
            f.antStPiano.PerformClick()
            f.stPiano.PerformClick()
            ' Exactly one new completed job must appear after the print.
            Assert.Equal(prima + 1, LavoriStampati())
            ' A preview after the print draws its page and sends nothing to the printer.
            pagine = 0
            f.antStPiano.PerformClick()
            Assert.True(pagine > 0)
            ' The job count must be unchanged, which shows that the preview sent nothing to the
            ' printer.
            Assert.Equal(prima + 1, LavoriStampati())
            Assert.True(w.Seen.Count = 0, String.Join(" / ", w.Seen))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub GuideCertificateAggiuntaConLimiteGiornaliero()
        Scuole()
        Dim cod = Candidato("NERIOBB")
        ' Every lesson on the test date is deleted, for any candidate, so the day's total starts
        ' at zero.
        Sql("delete from guiobb where datag = '2026-03-10'")
        GarbeTo.modulo.codicecandidatoricerca = cod
        Dim f As New GarbeTo.guiobb()
        f.Show()
        Using w As New DialogWatcher()
            For Each ora In {"10:00", "14:00"}
                f.btmadd.PerformClick()
                ' Modgui index 2 is the mode that is stored as tipo B, as the final assert reads.
                f.Modgui.SelectedIndex = 2
                f.datagui.MyDate.Text = "10/03/2026"
                ' duratagui index 4 is used for the 10:00 lesson and index 2 for the 14:00 one.
                f.duratagui.SelectedIndex = If(ora = "10:00", 4, 2)
                f.oraigui.Text = ora
                f.targagui.Text = "AB123CD"
                f.cogistrgui.Text = "BIANCHI"
                f.nomistrgui.Text = "LUCA"
                f.btnConfOsp.PerformClick()
            Next
            ' 120 minutes at 10:00 are saved; 60 more the same day go past the 2 hours.
            Assert.Contains(w.Seen, Function(s) s.Contains("più di 2 ore"))
        End Using
        Dim r = Sql("select tipo, orain, orafi from guiobb where iscritti_cod_ana = @p0", cod)
        ' Only the first addition is stored.
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal("B", r.Rows(0)("tipo").ToString)
        f.Close()
        GarbeTo.modulo.codicecandidatoricerca = 0
    End Sub

    <Fact>
    Public Sub EsameGuidaSedutaCandidatiEsiti()
        Scuole()
        Dim cod = Candidato("ROSSIGUIDA")
        Dim f As New GarbeTo.preGuida()
        f.Show()
        Using w As New DialogWatcher()
            ' Saving before any date is entered must be refused with a message about the session
            ' date.
            f.btnsalva.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("data della seduta"))
            f.dEsame.MyDate.Text = "12/03/2026"
            ' Fascia index 1 is stored as AM, and the session's type G is read back as well.
            f.Fascia.SelectedIndex = 1
            f.sedeesame.Text = "GORIZIA"
            f.btmadd.PerformClick()
            f.tprot.Text = Statino(cod)
            ' Confirming the protocol adds the candidate, so the grid holds one row.
            f.btnConf.PerformClick()
            Assert.Equal(1, f.eleCandidati.RowCount)
            ' The session is saved before the outcome is entered, so esacand exists for the
            ' outcome to update.
            f.btnsalva.PerformClick()
            ' Outcome and licence of the candidate.
            f.btnInsEsiti.PerformClick()
            f.selEsito.SelectedItem = "IDONEO"
            f.npatRil.Text = "GO1234567A"
            ' Button9 confirms outcome IDONEO together with the licence number. The outcome is
            ' stored as the letter I, and one rilasci row is dated on the exam day.
            f.Button9.PerformClick()
        End Using
        Dim r = Sql("select sedute.tipo, sedute.fascia, esacand.esito from sedute join esacand on sedute_idseduta = idseduta where iscritti_cod_ana = @p0", cod)
        Assert.Equal("G|AM|I", r.Rows(0)("tipo") & "|" & r.Rows(0)("fascia") & "|" & r.Rows(0)("esito"))
        Assert.Equal(1, Sql("select * from rilasci where iscritti_cod_ana = @p0 and datarilas = '2026-03-12'", cod).Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub EsameTeoriaSedutaEsitiECancellazione()
        Scuole()
        ' The owned-licence number is "GO" plus TickCount Mod 100000, so it differs between runs.
        Dim cod = Candidato("GIALLITEO", "GO" & Environment.TickCount Mod 100000)
        Dim npat = Sql("select npatposs from patentiposs where iscritti_cod_ana = @p0", cod).Rows(0)(0).ToString
        Dim f As New GarbeTo.preTeoria()
        f.Show()
        f.dEsame.MyDate.Text = "02/02/2026"
        f.tprot.Text = npat
        ' The licence typed in tprot puts the candidate on row 0. The outcome, language and audio
        ' cells are then filled in directly.
        f.eleCandidati("eleesito", 0).Value = "IDONEO"
        f.eleCandidati("elelingua", 0).Value = "IT"
        f.eleCandidati("eleaudio", 0).Value = "NO"
        f.btnSalva.PerformClick()
        ' The saved session's id is read from codidseduta and used later to reload and delete it.
        Dim idsed = CInt(f.codidseduta.Text)
        ' A theory pass dates the foglio rosa: twelve months from the exam.
        Assert.Equal("2027-02-02", CDate(Sql("select scadfrosa from statini where iscritti_cod_ana = @p0", cod).Rows(0)(0)).ToString("yyyy-MM-dd"))
        f.Close()

        ' The saved session loads again (its candidates' exam office file: StampeTests.FileTeorieDalModelloDelProgramma).
        Dim g As New GarbeTo.preTeoria()
        ' codidseduta is set before Show so that the new form loads that session instead of an
        ' empty one.
        g.codidseduta.Text = idsed.ToString
        g.Show()
        Assert.Equal("GIALLITEO", g.eleCandidati("elecognome", 0).Value)
        Assert.Equal("IDONEO", g.eleCandidati("eleesito", 0).Value)
        ' Deleting the session: no other passed session is left, the foglio-rosa dates are cleared.
        GarbeTo.modulo.livcooper = 1
        Using w As New DialogWatcher()
            g.Button5.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("autorizzazione"))
        End Using
        GarbeTo.modulo.livcooper = 3
        Using w As New DialogWatcher(AddressOf Conferma)
            g.Button5.PerformClick()
        End Using
        Assert.Equal(0, Sql("select * from sedute where idseduta = @p0", idsed).Rows.Count)
        Assert.Equal(0, Sql("select * from esacand where sedute_idseduta = @p0", idsed).Rows.Count)
        ' The session and its candidate rows are gone, and scadfrosa is back to NULL.
        Assert.True(IsDBNull(Sql("select scadfrosa from statini where iscritti_cod_ana = @p0", cod).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub SchedaQuizMostraEsitoEdErrori()
        LoginAsOperator()
        ' A quiz sheet with esacand id 0, not linked to any exam candidate.
        Dim ids = CInt(Sql("insert into schedees (esacand_idesacand) values (0); select last_insert_id()").Rows(0)(0))
        For i = 1 To 30
            ' 30 questions, all with correct answer V. Questions 1 to 4 are answered F, which
            ' gives 4 wrong and 26 right, so the sheet shows RESPINTO.
            Sql("insert into domandescheda (schedees_idscheda, numero, quesito, risposta, esatta) values (@p0, @p1, 'Domanda', @p2, 'V')", ids, i, If(i <= 4, "F", "V"))
        Next
        Dim f As New GarbeTo.schedaquiz()
        f.idscheda = ids
        f.Show()
        Assert.Equal("30|26|4|RESPINTO", f.labtotdom.Text & "|" & f.labrispok.Text & "|" & f.labrispnook.Text & "|" & f.labesito.Text)
        ' The box of the first wrong answer is coloured LightCoral.
        Assert.Equal(Color.LightCoral, f.falso1.BackColor)
        ' Order index 1 leaves a single page and hides lab5.
        f.cmbOrdine.SelectedIndex = 1
        Assert.Equal("PAGINA 1/1", f.LABPAGINA.Text)
        Assert.False(f.lab5.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub CorsoConCandidatoLezionePresenzeEStampa()
        Scuole()
        Dim cod = Candidato("BLUCORSO")
        Dim f As New GarbeTo.GeCorsi()
        f.Show()
        Using w As New DialogWatcher()
            f.btnSalva.PerformClick()
            ' Saving without a school must be refused with a message about the school.
            Assert.Contains(w.Seen, Function(s) s.Contains("Indicare autoscuola"))
        End Using
        f.codautos.SelectedIndex = 1
        f.cmbTipocorso.SelectedIndex = 2
        f.ncorso.Text = "7"
        f.dataIni.MyDate.Text = "01/04/2026"
        ' aggiungiiscritto is called with a DataRow shaped like its query: the iscritti columns
        ' plus idcandidato 0, the internal nreg and datareg, an empty npatposs and category B.
        Evento(f, "aggiungiiscritto", Sql("select iscritti.*, 0 as idcandidato, interno.nreg, interno.datareg, '' as npatposs, 'B' as catpat from iscritti join interno on iscritti_cod_ana = cod_ana where cod_ana = @p0", cod).Rows(0))
        f.eleIscritti("iscrIdcand", 0).Value = Nothing
        f.btnAddLez.PerformClick()
        ' The save creates the course with one lesson, and the course id in txtidcorso identifies
        ' its rows.
        f.btnSalva.PerformClick()
        Dim idcorso = CInt(f.txtidcorso.Text)
        Assert.Equal(1, Sql("select * from candidati where corsi_idcorso = @p0 and iscritti_cod_ana = @p1", idcorso, cod).Rows.Count)
        ' cmbTipocorso index 2 is stored as RPB.
        Assert.Equal("RPB", Sql("select tipocorso from corsi where idcorso = @p0", idcorso).Rows(0)(0))

        ' The lesson's attendance: the student marked present, the register printed from STAMPA's
        ' preview by its toolbar's print button (a click on it), the preview shut by its Close.
        f.eleCalendario.CurrentCell = f.eleCalendario(1, 0)
        ' Three flags steer the callback. avviato makes sure the attendance buttons are queued
        ' only once, stampato makes sure the preview is printed only once, and finito releases the
        ' attendance dialog after its buttons have run.
        Dim avviato As Boolean = False, finito As Boolean = False, stampato As Boolean = False
        Dim prima = LavoriStampati()
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d Is PrintPreviewDialog AndAlso Not stampato Then
                                             stampato = True
                                             ' BeginInvoke queues the clicks to run after the
                                             ' preview is showing, rather than inside the
                                             ' callback.
                                             d.BeginInvoke(New MethodInvoker(Sub()
                                                                                 Dim barra = d.Controls.OfType(Of ToolBar)().First()
                                                                                 ' The click lands five pixels inside the first
                                                                                 ' toolbar button, which is the print button. Those
                                                                                 ' buttons are not controls, so the mouse events are
                                                                                 ' raised on the bar itself by calling Control's
                                                                                 ' protected OnMouseDown and OnMouseUp through
                                                                                 ' reflection.
                                                                                 Dim clic As New MouseEventArgs(MouseButtons.Left, 1, barra.Buttons(0).Rectangle.X + 5, barra.Buttons(0).Rectangle.Y + 5, 0)
                                                                                 For Each m In {"OnMouseDown", "OnMouseUp"}
                                                                                     GetType(Control).GetMethod(m, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(barra, {clic})
                                                                                 Next
                                                                                 ' The preview's Close is found among the bar's
                                                                                 ' controls by its text.
                                                                                 barra.Controls.OfType(Of Button)().First(Function(b) b.Text = "Close").PerformClick()
                                                                             End Sub))
                                         End If
                                         ' The callback always keeps the preview; it closes only
                                         ' through the queued Close click.
                                         If TypeOf d Is PrintPreviewDialog Then Return True
                                         If Not TypeOf d Is GarbeTo.PRESENZECORSI Then Return False
                                         Dim p = CType(d, GarbeTo.PRESENZECORSI)
                                         If Not avviato Then
                                             avviato = True
                                             ' The queued calls mark the student present, print,
                                             ' then press Button2. finito is set only after that,
                                             ' so until then the callback returns True.
                                             p.BeginInvoke(New MethodInvoker(Sub()
                                                                                 p.btnPres.PerformClick()
                                                                                 p.BtnStampa.PerformClick()
                                                                                 p.Button2.PerformClick()
                                                                                 finito = True
                                                                             End Sub))
                                         End If
                                         Return Not finito
                                     End Function)
            f.btnPresenze.PerformClick()
        End Using
        Assert.True(CBool(Sql("select presente from presenze where corsi_idcorso = @p0", idcorso).Rows(0)(0)))
        ' One new completed job for the printed register.
        Assert.Equal(prima + 1, LavoriStampati())

        ' One candidate's attendance: a read-only list of the course's lessons, the one above ticked present.
        Dim singolo As Object = Nothing
        Using w As New DialogWatcher(Function(d)
                                         ' Reads the present cell of the first lesson from the
                                         ' dialog for a single candidate.
                                         If TypeOf d Is GarbeTo.PRESENZECORSI Then singolo = CType(d, GarbeTo.PRESENZECORSI).PresenzeSingolo("prePres", 0).Value
                                         Return False
                                     End Function)
            f.eleIscritti.CurrentCell = f.eleIscritti("iscrCognome", 0)
            f.btnPresSingolo.PerformClick()
        End Using
        Assert.Equal(True, singolo)

        ' The list of participants drawn by Mostampe from this form.
        f.cmbStampe.SelectedItem = "ELENCO PARTECIPANTI"
        ' A preview controller collects the pages instead of sending them to a printer. One
        ' participant fits on one page.
        Dim pagine As New Printing.PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        f.Close()
    End Sub

End Class
