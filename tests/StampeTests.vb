Imports System.Drawing.Printing
Imports System.IO

''' <summary>
''' Documents and prints (issue 7): Stampe opened by an enrolment form, its painters (Mostampe),
''' the PDF forms (stampepdf) and the payment-slip margins. Needs a printer queue (.ci/run makes
''' one in CUPS) and MONO_IOMAP=all for the program's "\pdf\" paths.
''' </summary>
Public Class StampeTests

    Private Shared ReadOnly Cartella As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>The guided-driving enrolment with a candidate typed in.</summary>
    Private Shared Function Iscrizione() As GarbeTo.iscrGUIACC
        Dim f As New GarbeTo.iscrGUIACC()
        f.cog.Text = "ROSSI"
        f.Nom.Text = "MARIA"
        f.Codf.Text = "RSSMRA80A41E098X"
        f.Locn.Text = "GORIZIA"
        Return f
    End Function

    ''' <summary>Stampe opened over the caller, as its Stampe button does, on the given document.</summary>
    Private Shared Function Apri(chiamante As Form, documento As String, Optional cartellaModelli As String = Nothing) As GarbeTo.Stampe
        GarbeTo.modulo.posizione2 = If(cartellaModelli, Cartella)
        Dim s As New GarbeTo.Stampe()
        s.Show(chiamante)
        s.EleDocumenti.SelectedItem = documento
        Return s
    End Function

    ''' <summary>Answers OK in the print dialog; other dialogs are closed by the watcher.</summary>
    Private Shared Function Conferma(f As Form) As Boolean
        If TypeOf f Is GarbeTo.Stampe Then Return True
        If f.Text.StartsWith("Print") Then
            f.DialogResult = DialogResult.OK
            Return True
        End If
        Return False
    End Function

    ''' <summary>The PDF the routine made: the newest gec*.pdf of the temporary folder since inizio.</summary>
    Private Shared Function UltimoPdf(inizio As Date) As String
        Return New DirectoryInfo(Path.GetTempPath()).GetFiles("gec*.pdf").Where(Function(f) f.LastWriteTime >= inizio).OrderBy(Function(f) f.LastWriteTime).Select(Function(f) f.FullName).LastOrDefault()
    End Function

    Private Shared Function TestoPdf(file As String) As String
        Dim r As New iTextSharp.text.pdf.PdfReader(file)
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
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        s.Close()
    End Sub

    <Fact>
    Public Sub DocumentoNonCongruenteNonSiStampa()
        Dim s = Apri(New GarbeTo.iscrCorso(), "ATTESTATO CORSO GUIDA ACCOMPAGNATA")
        Dim pagine = 0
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
        AddHandler s.documentodastampare.PrintPage, Sub(o, e) carta = e.PageSettings.PaperSize
        Dim orizzontale = s.documentodastampare.DefaultPageSettings.Landscape
        Dim fine = Now.AddSeconds(10)
        ' The preview stays open until it has drawn its page.
        Using w As New DialogWatcher(Function(f) carta Is Nothing AndAlso Now < fine)
            s.BtnAnteprima.PerformClick()
        End Using
        Assert.Equal(1300, carta.Height)
        Assert.Equal(orizzontale, s.documentodastampare.DefaultPageSettings.Landscape)
        s.Close()
    End Sub

    <Fact>
    Public Sub CompilaIlModuloPdfConIDati()
        Dim inizio = Now.AddSeconds(-1)
        Dim s = Apri(Iscrizione(), "DATA E LUOGO DI NASCITA")
        Using w As New DialogWatcher()
            s.StaDocPdf.PerformClick()
        End Using
        Dim testo = TestoPdf(UltimoPdf(inizio))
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
        Assert.DoesNotContain("ROSSI", testo)
        s.Close()
    End Sub

    <Fact>
    Public Sub ModelloMancanteAvvisa()
        Dim s = Apri(Iscrizione(), "INFORMATIVA PRIVACY", Path.GetTempPath())
        Using w As New DialogWatcher()
            s.StaDocPdf.PerformClick()
            Assert.Contains(w.Seen, Function(x) x.Contains("Modello di stampa non trovato"))
        End Using
        s.Close()
    End Sub

    <Fact>
    Public Sub MarginiBollettinoSalvatiERiletti()
        Dim cartellaIni = Path.Combine(Path.GetTempPath(), "stampe" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartellaIni)
        Dim s = Apri(Iscrizione(), "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", cartellaIni)
        s.mSup.Value = 12
        s.mSin.Value = 7
        s.btnSalvaMarg.PerformClick()
        s.Close()
        s = Apri(Iscrizione(), "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)", cartellaIni)
        s.tipBollettino.SelectedIndex = 1
        s.mSup.Value = 30
        s.btnSalvaMarg.PerformClick()
        s.Close()
        s = Apri(Iscrizione(), "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)", cartellaIni)
        Assert.Equal(12D, s.mSup.Value)
        Assert.Equal(7D, s.mSin.Value)
        Assert.Equal("30", GarbeTo.stampepdf.IniRead(Path.Combine(cartellaIni, "configST.ini"), "ccp3", "nValSup", "", False))
        s.Close()
    End Sub

    <Fact>
    Public Sub InformativaPrivacyDallIscrizione()
        Dim f = Iscrizione()
        Dim pagine As New PreviewPrintController()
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
        For i = 0 To b.Width - 1 Step 2
            For j = 0 To b.Height - 1 Step 2
                If b.GetPixel(i, j).GetBrightness() < 0.5 Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub StrumentiRichiestaModuliEVidimazioneLibretti()
        LoginAsOperator()
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        For Each voce In {0, 1}
            f.listStampe.SelectedIndex = voce
            f.codautos.SelectedIndex = 1
            Using w As New DialogWatcher()
                f.BtnAnteprima.PerformClick()
                Assert.Contains(w.Seen, Function(s) s.Contains("Indicare la quantità"))
            End Using
            If voce = 0 Then f.nMod1561.Text = "25" Else f.Nlibretti.Text = "4"
            Dim pagine As New PreviewPrintController()
            AddHandler f.documentodastampare.BeginPrint, Sub() f.documentodastampare.PrintController = pagine
            Using w As New DialogWatcher(AddressOf Conferma)
                f.btnStampa.PerformClick()
            End Using
            Assert.True(Inchiostro(pagine.GetPreviewPageInfo()(0).Image) > 100)
        Next
        f.Close()
    End Sub

End Class
