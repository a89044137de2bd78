Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' Documents and prints: Stampe opened by an enrolment form, its painters (Mostampe),
''' the PDF forms (stampepdf) and the payment-slip margins. Needs a printer queue (.ci/run makes
''' one in CUPS) and MONO_IOMAP=all for the program's "\pdf\" paths.
''' </summary>
Public Class StampeTests

    ''' <summary>
    ''' The test's base folder is where posizione2 points unless a test gives another template
    ''' folder.
    ''' </summary>
    Private Shared ReadOnly Cartella As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>The guided-driving enrolment with a candidate typed in.</summary>
    Private Shared Function Iscrizione() As GarbeTo.iscrGUIACC
        ' Each call builds a new form, so values typed in one test don't carry over.
        Dim f As New GarbeTo.iscrGUIACC()
        f.cog.Text = "ROSSI"
        f.Nom.Text = "MARIA"
        f.Codf.Text = "RSSMRA80A41E098X"
        f.Locn.Text = "GORIZIA"
        Return f
    End Function

    ''' <summary>Stampe opened over the caller, as its Stampe button does, on the given document.</summary>
    Private Shared Function Apri(chiamante As Form, documento As String, Optional cartellaModelli As String = Nothing) As GarbeTo.Stampe
        ' posizione2 is global, so it is reset on every call. A folder given by one test doesn't
        ' stay for the next.
        GarbeTo.modulo.posizione2 = If(cartellaModelli, Cartella)
        Dim s As New GarbeTo.Stampe()
        s.Show(chiamante)
        ' The document is chosen by its exact text in the list.
        s.EleDocumenti.SelectedItem = documento
        Return s
    End Function

    ''' <summary>Answers OK in the print dialog; other dialogs are closed by the watcher.</summary>
    Private Shared Function Conferma(f As Form) As Boolean
        ' The Stampe form itself is claimed, so the watcher doesn't close it while it is being
        ' tested.
        If TypeOf f Is GarbeTo.Stampe Then Return True
        If f.Text.StartsWith("Print") Then
            f.DialogResult = DialogResult.OK
            Return True
        End If
        Return False
    End Function

    ''' <summary>The PDF the routine made: the newest gec*.pdf of the temporary folder since inizio.</summary>
    Private Shared Function UltimoPdf(inizio As Date) As String
        ' Only gec*.pdf files written since inizio count, and the newest comes last. If there are
        ' none, Nothing is returned and reading it fails the test.
        Return New DirectoryInfo(Path.GetTempPath()).GetFiles("gec*.pdf").Where(Function(f) f.LastWriteTime >= inizio).OrderBy(Function(f) f.LastWriteTime).Select(Function(f) f.FullName).LastOrDefault()
    End Function

    Private Shared Function TestoPdf(file As String) As String
        Dim r As New iTextSharp.text.pdf.PdfReader(file)
        ' Page 1's content stream is read as code-page-1252 text, so strings the form wrote there
        ' can be searched.
        Return Text.Encoding.GetEncoding(1252).GetString(r.GetPageContent(1))
    End Function

    <Fact>
    Public Sub StampaDichiarazioneDellIscritto()
        Dim s = Apri(Iscrizione(), "DATA E LUOGO DI NASCITA")
        Dim pagine As New PreviewPrintController()
        ' The form gives the document a printer's controller before Print: the pages are kept by one set as the print begins.
        AddHandler s.documentodastampare.BeginPrint, Sub() s.documentodastampare.PrintController = pagine
        Using w As New DialogWatcher(AddressOf Conferma)
            s.BtnStampanti.PerformClick()
        End Using
        ' The declaration must print as exactly one page.
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        s.Close()
    End Sub

    <Fact>
    Public Sub DocumentoNonCongruenteNonSiStampa()
        ' A course form opens the guided-driving certificate, a document that doesn't belong to
        ' it.
        Dim s = Apri(New GarbeTo.iscrCorso(), "ATTESTATO CORSO GUIDA ACCOMPAGNATA")
        Dim pagine = 0
        ' Each drawn page increments the counter, so 0 proves nothing was drawn.
        AddHandler s.documentodastampare.PrintPage, Sub(o, e) pagine += 1
        Using w As New DialogWatcher()
            s.BtnAnteprima.PerformClick()
            ' Only the refusal is shown (a message box, whose text Mono paints), no preview.
            Assert.Single(w.Seen)
        End Using
        Assert.Equal(0, pagine)
        s.Close()
    End Sub

    <Fact>
    Public Sub AnteprimaBollettinoRipristinaLaPagina()
        Dim s = Apri(Iscrizione(), "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)")
        Dim carta As PaperSize = Nothing
        ' The paper size the page was drawn on is captured for the check below.
        AddHandler s.documentodastampare.PrintPage, Sub(o, e) carta = e.PageSettings.PaperSize
        ' The orientation is remembered before the preview, because the preview must leave it as
        ' it was.
        Dim orizzontale = s.documentodastampare.DefaultPageSettings.Landscape
        ' The deadline keeps the preview from staying open forever if the page never draws.
        Dim fine = Now.AddSeconds(10)
        ' The preview stays open until it has drawn its page.
        Using w As New DialogWatcher(Function(f) carta Is Nothing AndAlso Now < fine)
            s.BtnAnteprima.PerformClick()
        End Using
        ' The slip is drawn on paper 1300 hundredths of an inch, that is 13 inches, high.
        Assert.Equal(1300, carta.Height)
        Assert.Equal(orizzontale, s.documentodastampare.DefaultPageSettings.Landscape)
        s.Close()
    End Sub

    <Fact>
    Public Sub CompilaIlModuloPdfConIDati()
        ' Starting one second early still counts a PDF written within the same second.
        Dim inizio = Now.AddSeconds(-1)
        Dim s = Apri(Iscrizione(), "DATA E LUOGO DI NASCITA")
        Using w As New DialogWatcher()
            s.StaDocPdf.PerformClick()
        End Using
        Dim testo = TestoPdf(UltimoPdf(inizio))
        ' The surname and name are written with two spaces between them.
        Assert.Contains("ROSSI  MARIA", testo)
        Assert.Contains("DICHIARAZIONE SOSTITUTIVA DI CERTIFICAZIONE", testo)
        Assert.Contains("di essere nato nel luogo", testo)
        s.Close()
    End Sub

    <Fact>
    Public Sub ModuloVuotoSenzaDati()
        Dim inizio = Now.AddSeconds(-1)
        Dim s = Apri(Iscrizione(), "CONTRATTO")
        Using w As New DialogWatcher()
            s.StaDocPdfvuoti.PerformClick()
        End Using
        Dim testo = TestoPdf(UltimoPdf(inizio))
        Assert.Contains("CONTRATTO DI PRESTAZIONE", testo)
        ' The empty form keeps the template's text without the candidate's surname.
        Assert.DoesNotContain("ROSSI", testo)
        s.Close()
    End Sub

    <Fact>
    Public Sub ModelloMancanteAvvisa()
        ' The temporary folder holds no templates, so the form must report that the template is
        ' missing.
        Dim s = Apri(Iscrizione(), "INFORMATIVA PRIVACY", Path.GetTempPath())
        Using w As New DialogWatcher()
            s.StaDocPdf.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Modello di stampa non trovato"))
        End Using
        s.Close()
    End Sub

    <Fact>
    Public Sub MarginiBollettinoSalvatiERiletti()
        ' A new GUID-named folder starts without configST.ini, so only this test's saves are read
        ' back.
        Dim cartellaIni = Path.Combine(Path.GetTempPath(), "stampe" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartellaIni)
        Dim s = Apri(Iscrizione(), "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", cartellaIni)
        ' The margins 12 and 7 are saved for the first slip type.
        s.mSup.Value = 12
        s.mSin.Value = 7
        s.btnSalvaMarg.PerformClick()
        s.Close()
        s = Apri(Iscrizione(), "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)", cartellaIni)
        ' The second slip at index 1 saves only its top margin, 30.
        s.tipBollettino.SelectedIndex = 1
        s.mSup.Value = 30
        s.btnSalvaMarg.PerformClick()
        s.Close()
        s = Apri(Iscrizione(), "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", cartellaIni)
        ' Reopening the first slip shows 12 and 7 again: the second save didn't overwrite them.
        ' The ini holds 30 under section ccp3.
        Assert.Equal(12D, s.mSup.Value)
        Assert.Equal(7D, s.mSin.Value)
        Assert.Equal("30", GarbeTo.stampepdf.IniRead(Path.Combine(cartellaIni, "configST.ini"), "ccp3", "nValSup", "", False))
        s.Close()
    End Sub

    <Fact>
    Public Sub InformativaPrivacyDallIscrizione()
        Dim f = Iscrizione()
        Dim pagine As New PreviewPrintController()
        ' The controller is set straight on the enrolment form's document before the click. Only
        ' one page must come through it.
        f.documentodastampare.PrintController = pagine
        Using w As New DialogWatcher(AddressOf Conferma)
            ' The privacy tab's print button, whose handler prints Mostampe.informativa.
            f.GetType().GetMethod("BtnNotaInf_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.BtnNotaInf, EventArgs.Empty})
        End Using
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        f.Dispose()
    End Sub

    ''' <summary>Dark pixels of a page the print drew.</summary>
    Private Shared Function Inchiostro(pagina As Image) As Integer
        Dim b As New Bitmap(pagina)
        Dim n = 0
        ' Every second pixel is sampled in both directions, so the count is about a quarter of the
        ' dark pixels. For example, a 190×12 strip gives 95×6 = 570 samples.
        For i = 0 To b.Width - 1 Step 2
            For j = 0 To b.Height - 1 Step 2
                If b.GetPixel(i, j).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>The course form that Mostampe draws from (its default instance), with a school, a type and the given students; the first nascosti are filtered out of the grid.</summary>
    Private Shared Function Corso(studenti As Integer, Optional nascosti As Integer = 0) As GarbeTo.GeCorsi
        ' The schools are reloaded into the menu after login, so codautos has entries to choose.
        LoginAsOperator()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        ' The default instance is used because Mostampe reads the course from it.
        Dim c = GarbeTo.My.MyProject.Forms.GeCorsi
        c.Show()
        c.codautos.SelectedIndex = 1
        c.cmbTipocorso.SelectedIndex = 2
        c.tPunti.Text = "6"
        ' Rows left from an earlier test are removed before the given students are added.
        c.eleIscritti.Rows.Clear()
        For i = 1 To studenti
            Dim n = c.eleIscritti.Rows.Add()
            For Each col In {"iscrNum", "iscrCognome", "iscrNome", "iscrDocumento", "iscrCatPat", "iscrnreg", "iscrdatn", "iscrlocn"}
                ' The number column gets i. Every other column gets ZSE, the three letters after
                ' "iscr" in capitals, and i. For example, iscrCognome for student 3 gives ZSECOG3,
                ' and iscrnreg gives ZSENRE3.
                c.eleIscritti(col, n).Value = If(col = "iscrNum", i.ToString, "ZSE" & col.Substring(4, 3).ToUpper & i)
            Next
            ' Rows 1 to nascosti are hidden, and only those after them stay visible.
            c.eleIscritti.Rows(n).Visible = i > nascosti
        Next
        Return c
    End Function

    <Fact>
    Public Sub ElenchiDelCorsoOltreLaTabellaContinuanoSullaPaginaSeguente()
        For Each documento In {"ELENCO COMPLETATI", "ELENCO PARTECIPANTI"}
            ' A fresh course is filled for each document, since the form is closed at the end of
            ' each pass.
            Dim c = Corso(40)
            c.cmbStampe.SelectedItem = documento
            Dim pagine As New PreviewPrintController()
            AddHandler c.documentodastampare.BeginPrint, Sub() c.documentodastampare.PrintController = pagine
            c.btnStampa.PerformClick()
            ' The table ends at y 970: the students after it go on a second page, none below the table.
            Assert.Equal(2, pagine.GetPreviewPageInfo().Length)
            ' The strip 190×12 from y 973, just under the table, must have no dark sample.
            Using sotto = New Bitmap(pagine.GetPreviewPageInfo()(0).Image).Clone(New Rectangle(272, 973, 190, 12), Imaging.PixelFormat.Format32bppArgb)
                Assert.Equal(0, Inchiostro(sotto))
            End Using
            c.Close()
        Next
    End Sub

    <Fact>
    Public Sub ElencoCandidatiSecondaPaginaDopoIlVenticinquesimoVisibile()
        ' 27 students shown, 5 filtered out before them: page 2 holds the last two only.
        Dim c = Corso(32, 5)
        Using b As New Bitmap(850, 1169), g = Graphics.FromImage(b)
            g.Clear(Color.White)
            ' The painter is called directly on a white 850×1169 bitmap. HasMorePages False means
            ' this page ends the list.
            Dim e = GarbeTo.Mostampe.elencoCandcqc(New PrintPageEventArgs(g, New Rectangle(0, 0, 850, 1169), New Rectangle(0, 0, 850, 1169), New PageSettings()), 1, 2)
            Assert.False(e.HasMorePages)
            ' Rows at y 410, 430, 450: the surname column of the second row written, of the third empty.
            Using riga = b.Clone(New Rectangle(47, 430, 180, 14), Imaging.PixelFormat.Format32bppArgb)
                Assert.True(Inchiostro(riga) > 5)
            End Using
            Using riga = b.Clone(New Rectangle(47, 450, 180, 14), Imaging.PixelFormat.Format32bppArgb)
                Assert.Equal(0, Inchiostro(riga))
            End Using
        End Using
        c.Close()
    End Sub

    <Fact>
    Public Sub StrumentiRichiestaModuliEVidimazioneLibretti()
        LoginAsOperator()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        ' Both entries of the list are tried, each with the first school after index 0.
        For Each voce In {0, 1}
            f.listStampe.SelectedIndex = voce
            f.codautos.SelectedIndex = 1
            Using w As New DialogWatcher()
                ' A preview without a quantity is refused with a message asking for one.
                f.BtnAnteprima.PerformClick()
                Assert.Contains(w.Seen, Function(s) s.Contains("Indicare la quantità"))
            End Using
            ' Entry 0 takes its quantity in nMod1561, and entry 1 in Nlibretti.
            If voce = 0 Then f.nMod1561.Text = "25" Else f.Nlibretti.Text = "4"
            Dim pagine As New PreviewPrintController()
            AddHandler f.documentodastampare.BeginPrint, Sub() f.documentodastampare.PrintController = pagine
            Using w As New DialogWatcher(AddressOf Conferma)
                f.btnStampa.PerformClick()
            End Using
            ' More than 100 dark samples show that the first page was drawn.
            Assert.True(Inchiostro(pagine.GetPreviewPageInfo()(0).Image) > 100)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub RichiestaModuliConLUfficioDellaPrimaScuola()
        LoginAsOperator()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 0
        f.codautos.SelectedIndex = 1
        f.nMod1561.Text = "25"
        Dim pagine As New PreviewPrintController()
        AddHandler f.documentodastampare.BeginPrint, Sub() f.documentodastampare.PrintController = pagine
        Using w As New DialogWatcher(AddressOf Conferma)
            f.btnStampa.PerformClick()
        End Using
        ' The school of row 0 is a real one: its office (uffcomp) is the third heading line, right-aligned at y 116.
        Dim pagina = pagine.GetPreviewPageInfo()(0).Image
        ' The office line is read from a 380×18 strip starting at y 118.
        Using ufficio = New Bitmap(pagina).Clone(New Rectangle(400, 118, 380, 18), Imaging.PixelFormat.Format32bppArgb)
            Assert.True(Inchiostro(ufficio) > 10)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CertificatoMedicoConLeRigheDiTitolo()
        ' The medical-certificate form is the caller, with only surname and name typed in.
        Dim c As New GarbeTo.iscrCerMed()
        c.cog.Text = "ZCMROSSI"
        c.Nom.Text = "ANNA"
        Dim s = Apri(c, "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE")
        Dim pagine As New PreviewPrintController()
        AddHandler s.documentodastampare.BeginPrint, Sub() s.documentodastampare.PrintController = pagine
        Using w As New DialogWatcher(AddressOf Conferma)
            s.BtnStampanti.PerformClick()
        End Using
        Dim pagina = pagine.GetPreviewPageInfo()(0).Image
        ' The heading row (CERTIFICATO MEDICO per ...) lies above the photo box, which starts at y 100.
        Using testata = New Bitmap(pagina).Clone(New Rectangle(0, 0, pagina.Width, pagina.Height * 90 \ 1169), Imaging.PixelFormat.Format32bppArgb)
            Assert.True(Inchiostro(testata) > 100)
        End Using
        s.Close()
        c.Dispose()
    End Sub

    <Fact>
    Public Sub AttestatoEsercitazioniGuidaConLaScuola()
        LoginAsOperator()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        ' LAST_INSERT_ID in the same batch returns the new candidate's id.
        Dim id = CInt(Sql("INSERT INTO iscritti (cogn, nom, datan, sess, cittan, provn) VALUES ('ZSEATT','MARIO','1990-05-10','M','TORINO','TO'); SELECT LAST_INSERT_ID()").Rows(0)(0))
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, nreg, datareg) VALUES (@p0,'TO0001','IN',1,CURDATE())", id)
        ' This global carries the candidate to guiobb. It is reset to 0 afterwards so later tests
        ' don't inherit it.
        GarbeTo.modulo.codicecandidatoricerca = id
        ' guiobb opened from the register as its guide button does (modal): the certificate chosen and printed.
        Dim g As New GarbeTo.guiobb()
        Dim pagine As New PreviewPrintController()
        AddHandler g.documentodastampare.BeginPrint, Sub() g.documentodastampare.PrintController = pagine
        Dim avviato = False
        ' ShowDialog blocks this thread, so the clicks are queued with BeginInvoke and run inside
        ' the modal loop the first time the watcher sees g. The Finally block closes g, ending
        ' ShowDialog even if a click throws. True keeps the watcher from closing g. Other dialogs
        ' go to Conferma.
        Using w As New DialogWatcher(Function(d)
                                         If d IsNot g Then Return Conferma(d)
                                         If Not avviato Then
                                             avviato = True
                                             g.BeginInvoke(New MethodInvoker(Sub()
                                                                                 Try
                                                                                     g.btnStaAtt.PerformClick()
                                                                                     g.btnStamAtt.PerformClick()
                                                                                 Finally
                                                                                     g.Close()
                                                                                 End Try
                                                                             End Sub))
                                         End If
                                         Return True
                                     End Function)
            g.ShowDialog()
            ' No unexpected message was raised while the certificate was made.
            Assert.Empty(w.Seen)
        End Using
        GarbeTo.modulo.codicecandidatoricerca = 0
        ' The certificate must be a single page with more than 100 dark samples.
        Assert.True(Inchiostro(Assert.Single(pagine.GetPreviewPageInfo()).Image) > 100)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub FileTeorieDalModelloDelProgramma()
        LoginAsOperator()
        Dim id = CInt(Sql("INSERT INTO iscritti (cogn, nom, datan, sess) VALUES ('ZSETEORIA','ANNA','1990-05-10','F'); SELECT LAST_INSERT_ID()").Rows(0)(0))
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) VALUES (@p0,'TO0001','IN','B')", id)
        ' The statino row gives the candidate the marchetta ZSEM plus id, which the file's first
        ' cell must hold.
        Sql("INSERT INTO statini (statino, iscritti_cod_ana, datains, marchetta) VALUES (@p0,@p1,CURDATE(),@p2)", "26ZSE" & id, id, "ZSEM" & id)
        ' The licence number ZT plus id is the protocol typed later in tprot.
        Sql("INSERT INTO patentiposs (iscritti_cod_ana, npatposs) VALUES (@p0,@p1)", id, "ZT" & id)
        ' The school's prefix CT shows FILE TEORIE; the program's folder holds the template.
        Sql("UPDATE autoscuole SET pref = 'CT' WHERE codaut = 'TO0001'")
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        ' The database prefix is restored at once. The menu's loaded list keeps CT until the
        ' reload after Show, so preTeoria opens while CT is still loaded.
        Sql("UPDATE autoscuole SET pref = '011' WHERE codaut = 'TO0001'")
        GarbeTo.modulo.posizione2 = Cartella
        Dim f As New GarbeTo.preTeoria()
        f.Show()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        ' The exam date and the protocol fill the candidate grid, whose first row is then given
        ' language and audio.
        f.dEsame.MyDate.Text = "02/02/2026"
        f.tprot.Text = "ZT" & id
        f.eleCandidati("elelingua", 0).Value = "EN"
        f.eleCandidati("eleaudio", 0).Value = "SI"
        Dim destinazione = Path.Combine(Path.GetTempPath(), "teorie" & id & ".xlsx")
        ' The old file is deleted, so File.Exists turns true only by this run's save.
        File.Delete(destinazione)
        ' The first save dialog is cancelled, the next one saved (clicked again while it is still shown).
        Dim dialoghi As New List(Of Form)
        Using w As New DialogWatcher(Function(d)
                                         If Not d.Text.StartsWith("Salva File Teorie") Then Return False
                                         ' The name box is found by its default Salva_File_ text,
                                         ' or by the destination already typed when the dialog is
                                         ' clicked again. Until the box exists, True leaves the
                                         ' dialog open.
                                         Dim nome = d.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Text.StartsWith("Salva_File_") OrElse c.Text = destinazione)
                                         If nome Is Nothing Then Return True
                                         If Not dialoghi.Contains(d) Then dialoghi.Add(d)
                                         nome.Text = destinazione
                                         ' The first dialog recorded is cancelled, and any later
                                         ' one is saved.
                                         d.Controls.OfType(Of Button)().First(Function(b) b.Text = If(dialoghi.IndexOf(d) = 0, "Cancel", "Save")).PerformClick()
                                         Return True
                                     End Function)
            f.BtnSiracusa.PerformClick()
            ' Cancel ends the export: no dialog again, no file.
            Attendi(Function() dialoghi.Count = 1)
            ' The short wait proves that no second dialog follows the cancel.
            Attendi(Function() dialoghi.Count > 1, 2)
            Assert.Single(dialoghi)
            Assert.False(File.Exists(destinazione))
            f.BtnSiracusa.PerformClick()
            Attendi(Function() File.Exists(destinazione))
            Assert.Empty(w.Seen)
        End Using
        Using p As New OfficeOpenXml.ExcelPackage(New FileInfo(destinazione))
            Dim ws = p.Workbook.Worksheets("Sheet1")
            ' Row 1 holds the marchetta, ZSET, and the language and audio values in lower case: en
            ' and si.
            Assert.Equal("ZSEM" & id & "|ZSET|en|si", ws.Cells(1, 1).Text & "|" & ws.Cells(1, 2).Text & "|" & ws.Cells(1, 3).Text & "|" & ws.Cells(1, 4).Text)
        End Using
        f.Close()
    End Sub

End Class
