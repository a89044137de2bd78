Option Explicit On
Option Strict On
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Brushes
Imports System.Drawing.Printing
''' <summary>
''' Printing runs in two passes. While MioTotalePagineDaStampare is 0, SbrEsecuzioneStampa is called
''' with e = Nothing. In that pass it draws nothing and only walks the rows to count pages. After
''' that, PrintDocument raises BeginPrint and PrintPage, and the same method draws for real with the
''' page total already known. A page ends only when some column still has text in
''' VarContenutoNonEntratoNellaPagina, and the next page starts by printing that text as row -1.
''' </summary>
Public Class ClasseGestioneStampa

    '*****************************************************************
    '
    ' Classe che gestisce la stampa dei report 
    ' Possibile dimensionare le colonne definendo per ogni colonna quanto percento
    ' della larghezza totale deve occupare
    ' Le colonne sono trattate come delle tab
    '****************************************************************
    ' dove le prt rappresentano le variabili pubbliche gli altri sono nomi di variabili privati
    Const MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati As Integer = 20
    Const MioSpessoreBordoDellaIntestazione As Integer = 4
    Const MioSpessoreBordoDelFondoPagina As Integer = 4
    Const MioSpessoreBordiDelleRigheODelleColonne As Integer = 1
    ''' <summary>
    ''' I valori della massima risultante dalla somma dei numeri di righe in ognuna delle colonne
    ''' </summary>
    ''' <remarks></remarks>
    Private VarRigheDelDocumento As Integer = 0


    Private WithEvents PrintPreviewDialog As New System.Windows.Forms.PrintPreviewDialog
    Private WithEvents PrintDialogue As New PrintDialog

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses attach PDocument_PrintPage and
    ''' PDocument_BeginPrint.
    ''' </summary>
    Private WithEvents PrintDocument As New System.Drawing.Printing.PrintDocument

    Private WithEvents PageSetup As New PageSetupDialog

    Public Colonne As New List(Of ClasseColonna)

    Private MioFlagColoriAlterni As Boolean = False
    Private MioColore1 As Brush = LightGray
    ''' <summary>
    ''' Nothing leaves even rows unfilled when alternate colours are on.
    ''' </summary>
    Private MioColore2 As Brush = Nothing
    Private MiaPaginaAttuale As Integer = 1

    Private MioFlagVisualizzaTitolo As Boolean = True
    ''' <summary>
    ''' The column-title row starts at the same 20 as the gap constant.
    ''' </summary>
    Private MiaAltezzaTPerIntestazioniColonne As Integer = MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati

    Private MiaAltezzaPerIntestazionePagina As Integer = 35
    Private MioTestoPerIntestazionePagina As String = " Intestazione per Pagina di Prova"
    Private MioFontPerIntestazionePagina As New Font(FontFamily.GenericSansSerif, 18, FontStyle.Bold)

    Private MiaAltezzaPerFondoPagina As Integer = 25
    Private MioFontPerFondoPagina As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold)
    Private MioTestoPerFondoPagina As String = String.Empty

    ''' <summary>
    ''' Field initialisers run in declaration order, so PrintDocument must be declared above this
    ''' line. The rectangles below are derived from this one.
    ''' </summary>
    Private MioRettangoloDiPagina As Rectangle = PrintDocument.DefaultPageSettings.Bounds
    Private MioRettangoloDiStampaDati As New Rectangle With
        {
            .X = MioRettangoloDiPagina.X,
            .Y = MioRettangoloDiPagina.Y,
            .Width = MioRettangoloDiPagina.Width,
            .Height = MioRettangoloDiPagina.Height - MiaAltezzaPerFondoPagina - MiaAltezzaPerIntestazionePagina
        }
    Private MioRettangoloPerIntestazione As New Rectangle With
        {
            .X = MioRettangoloDiPagina.X,
            .Y = MioRettangoloDiPagina.Y,
            .Width = MioRettangoloDiPagina.Width,
            .Height = MiaAltezzaPerIntestazionePagina
        }

    Private MioColoreSfondoPerIntestazione As Brush = LightCoral
    ''' <summary>
    ''' Provisional: the constructor's SbrRicalcolaRettangoli moves the footer under the data area.
    ''' </summary>
    Private MiorettangoloPerFondoPagina As New Rectangle(MioRettangoloDiPagina.X, MioRettangoloDiPagina.Y + MioRettangoloPerIntestazione.Height + 40, MioRettangoloDiPagina.Width, MiaAltezzaPerFondoPagina)
    Private MioColoreSfondoPerFondoPagina As Brush = LightGray

    Private MiaInterlineaTraRigheSuccessive As Integer = 10

    Private MioColoreBordiRigheOColonne As Pen = Pens.Black
    Private MioColoreBordoDellaIntestazione As Color = Color.DarkOrange
    Private MioColoreBordoDelFondoPagina As Color = Color.DarkOrange
    Private MiaBordaturaCella As EnuBordiRigheOColonne = EnuBordiRigheOColonne.GrigliaCompleta

    Private MiaImmaginePerIntestazione As Image = Nothing
    Private MioRettangoloPerImmagineIntestazione As New Rectangle(10, 10, 50, 50)
    Private MioFormatoFondoPagina As New StringFormat
    Private MioFormatoIntestazione As New StringFormat()

    ' Varaibili di appoggio per la stampa
    Private VarContarighe As Integer = 0
    Private VarAltezzaRaggiunta As Integer = 0
    Private MioTotalePagineDaStampare As Integer = 0

    ''' <summary>
    ''' Raised at the start of each page, in the drawing pass only.
    ''' </summary>
    Public Event InizioStampaPagina(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Costruisce la classe e predispone le tre colonne di default.
    ''' 
    ''' </summary>
    ''' <param name="ColonneVolute">Numero delle colonne</param>
    ''' <remarks></remarks>
    Public Sub New(ColonneVolute As Integer)
        Try

            ' Only zero is raised to one; a negative count leaves the table with no columns.
            If ColonneVolute = 0 Then
                ColonneVolute += 1
            End If

            Dim i As Integer

            ' Genero le colonne delal tabella che consento di stampare
            '
            For i = 1 To ColonneVolute
                Dim C As New ClasseColonna(Me)
                C.PrtTestoDelTitolo = "Colonna" & i.ToString
                Me.Colonne.Add(C)
            Next 'colonna

            ' Calcolo gli rettangoli utili 


            SbrRicalcolaRettangoli()

            MioFormatoFondoPagina.Alignment = StringAlignment.Far
            MioFormatoIntestazione.Alignment = StringAlignment.Center

            ' Dialog boxess
            '
            PrintDialogue.AllowSelection = True
            PrintDialogue.AllowSomePages = True
            PrintDialogue.Document = Me.PrintDocument
            PrintPreviewDialog.Document = Me.PrintDocument
            PageSetup.Document = Me.PrintDocument

            ' Impostazione margini pagina
            '
            With PageSetup.PageSettings.Margins
                ' Margins are in hundredths of an inch, so 40 is 0.4 inch.
                .Bottom = 40
                .Left = 40
                .Right = 40
                .Top = 40
            End With

            ' The dialog may show millimetres, but stored margins stay in hundredths of an inch.
            PageSetup.EnableMetric = True


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Questa sub serve per calcolare rettangoli utili dopo aver inseriot una modifica 
    ''' sulle proprietà
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SbrRicalcolaRettangoli()
        Dim XIniziale As Integer
        Dim YIniziale As Integer

        YIniziale = MioRettangoloDiPagina.Y + MiaAltezzaPerIntestazionePagina  'il   MiaAltezzaPerIntestazionePagina serve come offset  

        XIniziale = MioRettangoloDiPagina.X

        MioRettangoloPerImmagineIntestazione.X = MioRettangoloDiPagina.X
        MioRettangoloPerImmagineIntestazione.Y = MioRettangoloDiPagina.Y

        MioRettangoloPerIntestazione.Y = MioRettangoloDiPagina.Y
        MioRettangoloPerIntestazione.Width = MioRettangoloDiPagina.Width

        If Not IsNothing(MiaImmaginePerIntestazione) Then
            ' The image bottom is compared with YIniziale, so an image reaching below the header
            ' moves the data area down.
            YIniziale = Math.Max(MioRettangoloPerImmagineIntestazione.Bottom, YIniziale)
            ' With an image, the header starts to its right and narrows by the image width.
            XIniziale += MioRettangoloPerImmagineIntestazione.Width

            MioRettangoloPerIntestazione.Width = (MioRettangoloDiPagina.Right - XIniziale)

        End If

        MioRettangoloPerIntestazione.X = XIniziale

        ' Worked example with page (40, 40, 720, 1000): YIniziale = 75, data top 95, data height
        ' 1040 - 75 - 40 - 25 = 900, data bottom 995, footer Y 1015, and footer bottom 1040, which
        ' is the page bottom. The 40 is the two 20-high gaps above and below the data area.
        Dim Y As Integer = MioRettangoloDiPagina.Bottom - YIniziale - 40 - MiorettangoloPerFondoPagina.Height
        Dim Width As Integer = PrtRettangoloDiPagina.Width
        Dim H As Integer = YIniziale + MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati
        Dim X As Integer = PrtRettangoloDiPagina.X

        ' Here H is the top edge and Y is the height.
        MioRettangoloDiStampaDati = New Rectangle(X, H, Width, Y)
        MiorettangoloPerFondoPagina.Width = PrtRettangoloDiPagina.Width
        MiorettangoloPerFondoPagina.X = PrtRettangoloDiPagina.X
        ' Reads the data rectangle rebuilt just above, so this line must stay after it.
        MiorettangoloPerFondoPagina.Y = PrtRettangoloDiStampaDati.Bottom + MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati

    End Sub

    Public Sub SbrStampa()
        ' Setting the total to 0 is what makes the next SbrEsecuzioneStampa call a counting pass.
        ' With an old total left in place, it would draw on a Nothing e.
        MioTotalePagineDaStampare = 0
        SbrPreparaNuovaStampa()
        SbrEsecuzioneStampa(Nothing, Nothing)
        ' Print raises BeginPrint, which runs SbrPreparaNuovaStampa again. The drawing pass
        ' therefore restarts at row 0 and page 1, keeping the total set by the counting pass
        ' above.
        PrintDocument.PrintController = New StandardPrintController
        PrintDocument.Print()
    End Sub
    ''' <summary>
    ''' Chiama l'anteprima di stampa
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SbrAnteprima()

        ' The preview opens only if the print dialog is confirmed.
        If PrintDialogue.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MioTotalePagineDaStampare = 0
            SbrPreparaNuovaStampa()
            SbrEsecuzioneStampa(Nothing, Nothing)
            PrintDocument.PrintController = New StandardPrintController
            PrintPreviewDialog.ShowDialog()
        End If

    End Sub

    Public Sub SbrImpostaPagina()
        Try
            ' The dialog edits the document's own settings, so changes reach the next
            ' SbrPreparaNuovaStampa.
            PageSetup.PageSettings = PrintDocument.DefaultPageSettings
            PageSetup.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SbrPreparaNuovaStampa()
        Dim PrtLarghezza As Integer
        Dim PrtAltezza As Integer
        Dim PrtX As Integer
        Dim PrtY As Integer


        ' Only the row counter and page number are reset here.
        VarContarighe = 0
        PrtPvtPaginaInStampa = 1

        With PrintDocument.DefaultPageSettings
            ' PrintableArea and Margins are both in hundredths of an inch, so the factor stays 1.
            ' For example, an 800 x 1080 printable area with margins of 40 gives a 720 x 1000
            ' rectangle at (40, 40). PrintableArea's own offset is not added.
            Dim ScalingFactor As Single = 1.0!
            PrtAltezza = CInt(.PrintableArea.Height) - CInt(.Margins.Top * ScalingFactor) -
                CInt(.Margins.Bottom * ScalingFactor)
            PrtLarghezza = CInt(.PrintableArea.Width) - CInt(.Margins.Left * ScalingFactor) -
                CInt(.Margins.Right * ScalingFactor)
            PrtX = CInt(.Margins.Left * ScalingFactor)
            PrtY = CInt(.Margins.Top * ScalingFactor)

        End With

        ' With Landscape set, the two sizes are swapped.
        If PrintDocument.DefaultPageSettings.Landscape Then
            Dim A As Integer
            A = PrtAltezza
            PrtAltezza = PrtLarghezza
            PrtLarghezza = A
        End If
        ' Goes through the property setter, which rebuilds the header, data and footer rectangles.
        ' Column sizing comes after so it uses the new width.
        PrtRettangoloDiPagina = New Rectangle(PrtX, PrtY, PrtLarghezza, PrtAltezza)

        SbrDimensionaColonne()

        For Each col As ClasseColonna In Colonne
            ' The row count is that of the longest column. For the missing rows of shorter
            ' columns, FnzRigaValida skips them.
            VarRigheDelDocumento = Math.Max(VarRigheDelDocumento, col.PrtNumeroRighe)
        Next 'col

    End Sub


    ''' <summary>
    ''' 
    ''' Stampo e vado a capo 
    ''' 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SbrEsecuzioneStampa(sender As Object, e As PrintPageEventArgs)

        Dim AntiprimaDiStampa As Boolean

        ' DrawString si utilizza per stampare.
        AntiprimaDiStampa = (MioTotalePagineDaStampare = 0)

        ' Rebuilt on every page, so a footer text set through PrtTestoPerFondoDiPagina before
        ' printing is replaced. InizioStampaPagina is raised after this line, so its handlers can
        ' still change it.
        MioTestoPerFondoPagina = "Pagina " & PrtPvtPaginaInStampa.ToString

        If Not (AntiprimaDiStampa) Then
            ' Raised only in the drawing pass, where the page total is known and PrtUltimaPagina
            ' can be True.
            RaiseEvent InizioStampaPagina(Me, EventArgs.Empty)
        End If

        VarAltezzaRaggiunta = PrtRettangoloDiPagina.Y

        ' Qui si Stampa l'immagine 
        If Not IsNothing(PrtImmaginePerIntestazione) Then
            If Not AntiprimaDiStampa Then
                Dim i As Image = PrtImmaginePerIntestazione
                e.Graphics.DrawImage(i, MioRettangoloPerImmagineIntestazione)
            End If
        End If

        ' Qui si stampa L'intestazione
        If MiaAltezzaPerIntestazionePagina > 0 Then
            If Not AntiprimaDiStampa Then
                If Not IsNothing(MioColoreSfondoPerIntestazione) Then
                    e.Graphics.FillRectangle(MioColoreSfondoPerIntestazione, MioRettangoloPerIntestazione)
                End If
                e.Graphics.DrawString(PrtTestoPerIntestazioneDiPagina, PrtFontPerIntestazioneDiPagina,
                                  Black,
                                  MioRettangoloPerIntestazione,
                                  MioFormatoIntestazione)
            End If
        End If


        VarAltezzaRaggiunta = MioRettangoloDiStampaDati.Y - MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati

        ''' Stampo la linea orizzontale del RettangoloPerIntestazione
        ''' 
        If Not (IsNothing(PrtColoreLineaSottoLaIntestazione)) Then
            If Not AntiprimaDiStampa Then
                Dim PennaPerLineaDiSeparazioneTraIntestazioneEStampaColonne As New Pen(PrtColoreLineaSottoLaIntestazione, MioSpessoreBordoDellaIntestazione)
                Dim Y As Integer
                ' Places the line inside the gap above the data area. For example, with the data
                ' top at 95, Y = 95 - 10 + 4 = 89.
                Y = MioRettangoloDiStampaDati.Top - 10 + CInt(MioSpessoreBordoDellaIntestazione)

                If Not AntiprimaDiStampa Then e.Graphics.DrawLine(PennaPerLineaDiSeparazioneTraIntestazioneEStampaColonne, PrtRettangoloDiPagina.X, Y, PrtRettangoloDiPagina.Right, Y)
                PennaPerLineaDiSeparazioneTraIntestazioneEStampaColonne.Dispose()

            End If
        End If
        VarAltezzaRaggiunta = PrtRettangoloDiStampaDati.Y

        ' Text left over from the previous page is printed first, as row -1, before the loop moves
        ' on to VarContarighe.
        If FnzBisognaCambiarePagina() Then
            'Stampo i titoli delle colonne

            VarAltezzaRaggiunta = FnzStampaRigaDiReportETornaAltezzaRaggiunta(e, -1, AntiprimaDiStampa)

        End If

        ' VarContarighe advances even for a row that overflowed. The rest of that row comes back
        ' only through row -1 on the next page.
        While (VarContarighe <= VarRigheDelDocumento - 1) And (Not FnzBisognaCambiarePagina())

            VarAltezzaRaggiunta = FnzStampaRigaDiReportETornaAltezzaRaggiunta(e, VarContarighe, AntiprimaDiStampa)

            VarContarighe += 1
        End While
        ' qui disegno la linea sopra il fondo pagina
        If Not (IsNothing(PrtColoreLineaSopraIlFondoPagina)) Then
            If Not AntiprimaDiStampa Then
                Dim PennaPerLineaSopraIlFondoPagina As New Pen(PrtColoreLineaSopraIlFondoPagina, MioSpessoreBordoDelFondoPagina)

                ' Drawn 6 above the footer box, inside the gap below the data area. For example, a
                ' footer at 1015 puts the line at 1009.
                If Not AntiprimaDiStampa Then e.Graphics.DrawLine(PennaPerLineaSopraIlFondoPagina, MioRettangoloDiPagina.X, MiorettangoloPerFondoPagina.Y - 6, PrtRettangoloDiPagina.Right, MiorettangoloPerFondoPagina.Y - 6)
                PennaPerLineaSopraIlFondoPagina.Dispose()
                VarAltezzaRaggiunta += MiaSeparazioneTraIntestazioneOFondoPaginaEAreaDati
            End If
        End If

        ' Stampo il fondo  della pagina 
        If MiaAltezzaPerFondoPagina > 0 Then
            If Not (AntiprimaDiStampa) Then
                If Not IsNothing(PrtColoreDiSfondoDelFondoPagina) Then
                    e.Graphics.FillRectangle(PrtColoreDiSfondoDelFondoPagina, MiorettangoloPerFondoPagina)
                End If

                e.Graphics.DrawString(PrtTestoPerFondoDiPagina, PrtFontPerFondoPagina,
                                     Black,
                                     MiorettangoloPerFondoPagina,
                                     MioFormatoFondoPagina)
                VarAltezzaRaggiunta += PrtAltezzaPerFondoPagina
            End If
        End If

        If Not AntiprimaDiStampa Then
            ' Another page is requested only while some column still holds left-over text. Running
            ' out of rows ends the document.
            If (FnzBisognaCambiarePagina()) Then
                e.HasMorePages = True
                MiaPaginaAttuale += 1

                Exit Sub
            End If
            e.HasMorePages = False

            Exit Sub
        End If


        ' In the counting pass each further page is one more recursive call, so the call depth
        ' grows with the page count.
        If (FnzBisognaCambiarePagina()) Then
            MiaPaginaAttuale += 1
            SbrEsecuzioneStampa(Nothing, Nothing)
            Exit Sub

        End If
        ' Reached only on the last page of the counting pass. PrtPagineTotaliDelDocumento and
        ' PrtUltimaPagina read this value during the drawing pass.
        MioTotalePagineDaStampare = MiaPaginaAttuale
    End Sub

    ''' <summary>
    ''' La procedure valida un numero di riga ? 
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzRigaValida(ByVal Colonna As Integer, ByVal riga As Integer) As Boolean
        ' Row -1 stands for the column's carried-over text and is valid only once a last printed
        ' cell exists. Rows at or past Righe.Count are invalid, which is how shorter columns are
        ' skipped. The valid range is -1 (when allowed) to Righe.Count - 1.
        If ((riga < -1) Or ((riga = -1) And IsNothing(Colonne(Colonna).VarUltimaCellaStampata)) Or (riga >= Colonne(Colonna).Righe.Count)) Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' La funzione verifica se una riga è valida 
    ''' la riga è valida se non è un'ultima riga stampata (vedi commento stesso nome funzione 2 parametri)
    ''' o se è previsto stampare una nuova riga nella colonna C
    ''' </summary>
    ''' <param name="C"></param>
    ''' <param name="riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzRigaValida(ByVal C As ClasseColonna, ByVal riga As Integer) As Boolean
        ' Same rule as the overload that takes a column index.
        If ((riga < -1) Or
            ((riga = -1) And IsNothing(C.VarUltimaCellaStampata)) Or
            (riga >= C.Righe.Count)) Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Function FnzAmpiezzaStringa(StringaDaMisurare As String, FName As String, FSize As Single, FStyle As FontStyle) As Integer


        Dim f As Font = New Font(FName, FSize, FStyle)

        ' A throwaway bitmap provides a Graphics to measure with while e is Nothing, as in the
        ' counting pass.
        Dim bmp As New Bitmap(1, 1, Imaging.PixelFormat.Format32bppArgb)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim s As SizeF = g.MeasureString(StringaDaMisurare, f)
        Dim w As Integer = CInt(Math.Ceiling(s.Width))
        f.Dispose()
        g.Dispose()
        bmp.Dispose()

        Return w
    End Function
    Private Function FnzAltezzaStringa(StringaDaMisurare As String, FName As String, FSize As Single, FStyle As FontStyle) As Integer


        Dim f As Font = New Font(FName, FSize, FStyle)

        Dim bmp As New Bitmap(1, 1, Imaging.PixelFormat.Format32bppArgb)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim s As SizeF = g.MeasureString(StringaDaMisurare, f)
        Dim w As Integer = CInt(Math.Ceiling(s.Height))
        f.Dispose()
        g.Dispose()
        bmp.Dispose()

        Return w
    End Function

    ''' <summary>
    ''' Ritorna l'allineamento da usarsi per stampare la cella
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzAllineamentoDellaCella(ByVal Colonna As Integer, ByVal Riga As Integer) As StringAlignment
        If Not FnzRigaValida(Colonna, Riga) Then Return StringAlignment.Near
        ' With the column-wide flag on, the column's PrtAllineamento is used instead of the cell's.
        If Colonne(Colonna).PrtUsaAllineamentoDellaColonnaPerTutteLeCelle Then
            Return Colonne(Colonna).PrtAllineamento
        End If
        Return FnzCellaDaUsare(Colonna, Riga).PrtAllineamento
    End Function

    ''' <summary>
    ''' eVENTO CHE GESTISCE L'INIZIO DELLA STAMPA DI UNA PAGINA DA PARTE DEL CONTROLLO STAMPANTE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PDocument_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument.PrintPage

        SbrEsecuzioneStampa(sender, e)

    End Sub
    ''' <summary>
    ''' Evento lanciato all'inizio della stampa
    ''' comandato da PrintDiaLogue
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PDocument_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.BeginPrint
        SbrPreparaNuovaStampa()
    End Sub

    ''' <summary>
    ''' imposta l'amplezza delle colonne nel caso di valori percentuali
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SbrDimensionaColonne()
        Dim i As Integer

        For Each C As ClasseColonna In Colonne
            i += C.PrtAmpiezzaPercentuale
        Next

        ' Widths are set only when the percentages add up to exactly 100. Otherwise every column
        ' keeps its PrtAmpiezza, which is 100 by default. While percentages are being set one by
        ' one, partial totals leave the widths unchanged.
        If i = 100 Then
            Dim rimanente As Integer = 0

            For X As Integer = 0 To Colonne.Count - 2
                Colonne.Item(X).PrtAmpiezza =
                    CInt(PrtRettangoloDiPagina.Width / 100 * Colonne.Item(X).PrtAmpiezzaPercentuale)
                rimanente += Colonne.Item(X).PrtAmpiezza
            Next

            ' The last column takes what rounding left over, so the columns always fill the width
            ' exactly. For example, with a width of 720 and 33/33/34, the first two get
            ' CInt(237.6) = 238 each and the last gets 720 - 476 = 244.
            Colonne.Item(Colonne.Count - 1).PrtAmpiezza =
                PrtRettangoloDiPagina.Width - rimanente
        End If

    End Sub

    ''' <summary>
    ''' La Funzione verifica  se bisogna cambiare la pagina ! 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzBisognaCambiarePagina() As Boolean
        Dim C As ClasseColonna
        For Each C In Colonne
            ' Any single column with left-over text forces a new page, even if the others have
            ' finished.
            If (C.VarContenutoNonEntratoNellaPagina <> String.Empty) Then
                Return True
            End If 'c contenutononentrato...
        Next 'C
        Return False
    End Function

    ''' <summary>
    ''' Stampa Una riga di dati ( corrispondente alla stessa riga )
    ''' restituisce l'altezza che ha raggiunto la stampa
    ''' la funzine deve anche gestire la pagina e il fondo pagina  
    ''' </summary>
    ''' <param name="e">Per poter utilizzare e.graphics</param>
    ''' <param name="Riga">La riga da stampare</param>
    ''' <param name="Finta">Se True serve solo il calcolo nil ritorno non stampo !</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzStampaRigaDiReportETornaAltezzaRaggiunta(ByVal e As PrintPageEventArgs, ByVal Riga As Integer, Finta As Boolean) As Integer

        Dim AltezzaCella As Integer

        Dim X As Integer = PrtRettangoloDiStampaDati.X
        ' I titoli delle colonne devo scriverli solo se sono nella riga dei dati
        If Riga <= 0 AndAlso PrtStampaTitolo Then
            If Not Finta Then SbrStampaTitoliColonne(X, e)
            VarAltezzaRaggiunta += PrtAltezzaPerIntestazioneColonne
        End If

        'Determino la Y di uscita
        '

        Dim Y As Integer = VarAltezzaRaggiunta
        ' Must be measured before the column loop. FnzSottostringheStampabiliInQuestaPagina
        ' empties and refills VarContenutoNonEntratoNellaPagina, and for row -1 this height is
        ' read from that text.
        Dim AltezzaNecessaria As Integer = FnzAltezzaNecessariaPerLaRiga(Riga)

        ' Ciclo per stampare tutta la riga
        For Colonna As Integer = 0 To Colonne.Count - 1

            'Stampo la colonna
            Dim F As New StringFormat
            Dim PrtFontdaUsare As Font = FnzFontDellaCella(Colonna, Riga)
            Dim PrtColoreDeltestoDaUsare As Brush = FnzColoreDelTestoDellaCella(Colonna, Riga)
            Dim PrtAllineamento As StringAlignment = FnzAllineamentoDellaCella(Colonna, Riga)
            F.Alignment = PrtAllineamento
            Dim PrtAmpiezzaColonna As Integer = Colonne(Colonna).PrtAmpiezza


            ' Calcolo Rettangolo Esterno ( con i Bordi )
            '

            Dim RettangoloEsterno As New Rectangle(X, Y, PrtAmpiezzaColonna, AltezzaNecessaria)

            ' Calcolo Rettangolo interno ( rispetto al bordo esterno ) Il rettangolo interno 
            '
            Dim OffsetDaSinistra As Integer = Colonne(Colonna).PrtOffsetDelTestoDaBordoSinistro
            Dim OffsetDaDestra As Integer = Colonne(Colonna).PrtOffsetDelTestoDaBordoDestro
            Dim RettangoloInterno As New Rectangle(X + OffsetDaSinistra, Y,
                                                   PrtAmpiezzaColonna - OffsetDaSinistra - OffsetDaDestra, AltezzaNecessaria)


            ' A column with no cell at this row gets no background, but SbrApplicaBordi still
            ' draws its borders.
            If Not Finta Then
                SbrApplicaColoriDiSfondo(Colonna, Riga, RettangoloEsterno, e)
                SbrApplicaBordi(RettangoloEsterno, e)
            End If

            'finta lo uso solo per idividuare l'aultezza rquindi la nomina 
            ' che mi serve per centrare in verticale la cella

            ' Scompongo la cella in stringhe stampabili sulla pagina

            Dim Sottostringhe As List(Of String) = FnzSottostringheStampabiliInQuestaPagina(Colonne(Colonna), Riga)

            ' quindi l'altezza andrà divisa per il numero delle righe 
            ' da stampare e centrare
            Dim AltezzaTotaleDelleSoristringhePerQuestaCella As Integer = FnzAltezzaDelleSottoStringheDiQuestaCellaInQuestaPagina(Colonna, Riga, Sottostringhe)

            'Identificata l Y iniziale della Y dello sfondo


            ' Il Della cella sarà 
            Dim H As Integer = CInt((AltezzaNecessaria - AltezzaTotaleDelleSoristringhePerQuestaCella) / 2) ' X le altezze combacino

            ' H centres the text in the row. For example, a 42-high row holding one 16-high piece
            ' gives H = 13.
            Dim YCella As Integer = VarAltezzaRaggiunta + H

            ' Doppio ciclo solo per stampare le varie sottostringhe che compongono la riga che compongono la cella e la colonna
            If Not IsNothing(Sottostringhe) Then
                For Each NUOVASTRINGA As String In Sottostringhe
                    ' Stampo le colonne solo se sono nella pagina
                    If Not Finta Then e.Graphics.DrawString(NUOVASTRINGA, PrtFontdaUsare, PrtColoreDeltestoDaUsare,
                                                            New RectangleF(RettangoloInterno.X, YCella,
                                                                           RettangoloInterno.Width, RettangoloInterno.Height), F)
                    ' Each piece moves down by its own measured height, the same figure used to
                    ' build the row height, so pieces and row stay in step.
                    YCella += FnzAltezzaStringa(NUOVASTRINGA, PrtFontdaUsare.Name, PrtFontdaUsare.Size, PrtFontdaUsare.Style)

                Next 'nuova stringa
            End If
            ' X moves on for every column, even one with no cell at this row, so later columns
            ' keep their place.
            X += Colonne(Colonna).PrtAmpiezza

        Next 'Colonna

        ' VarAltezzaRaggiunta is the row top, after any titles. The caller stores the returned
        ' bottom back into it.
        Return VarAltezzaRaggiunta + AltezzaNecessaria

    End Function
    ''' <summary>
    ''' Disegna il bordo della cella 
    ''' a seconda della variabile BordoSulleColonne
    ''' </summary>
    ''' <param name="Rect"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SbrApplicaBordi(ByVal Rect As Rectangle, ByVal e As PrintPageEventArgs)
        Select Case PrtBordiDelleCelle
            Case EnuBordiRigheOColonne.GrigliaCompleta
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, Rect.Location,
                                    New Point(Rect.Right, Rect.Top))
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, New Point(Rect.Left, Rect.Bottom),
                                    New Point(Rect.Right, Rect.Bottom))
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, New Point(Rect.Left, Rect.Top),
                                    New Point(Rect.Left, Rect.Bottom))
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, New Point(Rect.Right, Rect.Top),
                                    New Point(Rect.Right, Rect.Bottom))
            Case EnuBordiRigheOColonne.VerticaliAiLatiDiOgniColonna
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, New Point(Rect.Left, Rect.Top),
                                    New Point(Rect.Left, Rect.Bottom))
                e.Graphics.DrawLine(MioColoreBordiRigheOColonne, New Point(Rect.Right, Rect.Top),
                                    New Point(Rect.Right, Rect.Bottom))
            Case EnuBordiRigheOColonne.NessunBordo
        End Select
    End Sub

    ''' <summary>
    ''' ritorna il colore da utilizzare per lo sfondo della cella della riga riga di indice riga.
    '''  Cerca di individuare da quale cella prendere il colore verificando se si è in presenza
    ''' delle variabili:
    '''    Usa colore di sfondo della colonna per tutte le celle 
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzColoreDiSfondoDellaCella(ByVal Colonna As Integer, ByVal Riga As Integer) As Brush
        ' With the column-wide flag on, the column colour wins over the cell's own.
        If Not FnzRigaValida(Colonna, Riga) Then Return Nothing
        ' ritorno il colore della cella. ma 
        ' se non usa lo sfondo della cella ritorno lo sfondo della colonna 
        If Colonne(Colonna).PrtUsaSfondoDellaColonnaPerTutteLeSueRighe Then
            Return Colonne(Colonna).PrtColoreDiSfondo
        End If

        ' se invece non si ha una cella si esce con col tORE DI SFONDO DELLA cella
        ' 
        Return FnzCellaDaUsare(Colonna, Riga).PrtColoreSfondo
    End Function

    ''' <summary>
    ''' ritorna il colore da utilizzare per il testo della cella della riga indice riga
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzColoreDelTestoDellaCella(ByVal Colonna As Integer, ByVal Riga As Integer) As Brush
        If Not FnzRigaValida(Colonna, Riga) Then Return Nothing
        If Colonne(Colonna).PrtUsaColoreDelTestoDellaColonnaPerTutteLeSueRighe Then
            Return Colonne(Colonna).PrtColoreDelTesto
        End If

        Return FnzCellaDaUsare(Colonna, Riga).PrtColoreTesto
    End Function

    ''' <summary>
    ''' Ritorna il Font da usarsi per stampare la  cella
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzFontDellaCella(ByVal Colonna As Integer, ByVal Riga As Integer) As Font
        If Not FnzRigaValida(Colonna, Riga) Then Return Nothing
        ' With the column-wide flag on, which is the default, the column font is read at print
        ' time instead of the cell's.
        If Colonne(Colonna).PrtUsaFontDellaColonnaPerTutteLeSueRighe Then
            Return Colonne(Colonna).PrtFont
        End If

        Return FnzCellaDaUsare(Colonna, Riga).PrtFont
    End Function
    ''' <summary>
    ''' Data una colonna e una riga ritorna la cella da utilizzare per stampare
    ''' 
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzCellaDaUsare(ByVal Colonna As Integer, ByVal Riga As Integer) As ClasseCella
        If Not FnzRigaValida(Colonna, Riga) Then Return Nothing
        ' Row -1 resolves to the column's last printed cell.
        If Riga < 0 Then
            Return Colonne(Colonna).VarUltimaCellaStampata
        End If

        Return Colonne(Colonna).Righe(Riga)

    End Function

    ''' <summary>
    ''' Applica colori di sfondo alle cella
    ''' NB Utilizza l'ultima cella stampata come cella
    ''' di riferimento dalla quale prendere il colore di sfondo
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <param name="Rect"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SbrApplicaColoriDiSfondo(ByVal Colonna As Integer, ByVal Riga As Integer, ByVal Rect As Rectangle, ByVal e As PrintPageEventArgs)
        If Not FnzRigaValida(Colonna, Riga) Then Exit Sub
        ' Riga negativa è l'ultima cella stampata altrimenti sta nella riga 
        If Riga < 0 Then
            If Not IsNothing(Colonne(Colonna).VarUltimaCellaStampata.VarColoreSfondoApplicatoInStampa) Then
                e.Graphics.FillRectangle(Colonne(Colonna).VarUltimaCellaStampata.VarColoreSfondoApplicatoInStampa, Rect)
            End If
            ' si vede se va dato il colore d sfondo della Colonna
            ' Predendo per buono quello della colonna se non ci sonomodiche Colori alterni 
        Else
            ' With alternate colours on, column and cell backgrounds are ignored. With them off,
            ' the column-wide flag on and no column colour, nothing is filled and the cell colour
            ' is not used.
            If (PrtUsaColoriAlterni = False) AndAlso Not IsNothing(Colonne(Colonna).PrtColoreDiSfondo) AndAlso
            Colonne(Colonna).PrtUsaSfondoDellaColonnaPerTutteLeSueRighe Then
                e.Graphics.FillRectangle(Colonne(Colonna).PrtColoreDiSfondo, Rect)
                Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = Colonne(Colonna).PrtColoreDiSfondo

            ElseIf (PrtUsaColoriAlterni = False) AndAlso Colonne(Colonna).PrtUsaSfondoDellaColonnaPerTutteLeSueRighe = False AndAlso
                Not IsNothing(Colonne(Colonna).Righe(Riga).PrtColoreSfondo) Then
                e.Graphics.FillRectangle(Colonne(Colonna).Righe(Riga).PrtColoreSfondo, Rect)
                Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = Colonne(Colonna).Righe(Riga).PrtColoreSfondo
            ElseIf PrtUsaColoriAlterni Then
                SbrApplicaColoriAlterni(Rect, e, Colonna, Riga)
            End If
        End If

    End Sub

    ''' <summary>
    ''' la Funzione si utilizza se metto le stringhe su più pagine 
    ''' Analizza ed indentifica le sottostringhe della cella Colonna riga 
    ''' NB Quelle che possono essere stampate nel Rettangolo della pagina
    ''' Vale la cifra delle stringhe che possono essere scritte nell'area
    ''' di stampa
    ''' NB IL Rettangolo dell'area di stampa resta sempre uno, è l'altezza che varia ! 
    ''' </summary>
    ''' <param name="Colonna"></param>
    ''' <param name="Riga"></param>
    ''' <param name="Sottostringhe"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzAltezzaDelleSottoStringheDiQuestaCellaInQuestaPagina(ByVal Colonna As Integer, ByVal Riga As Integer, Sottostringhe As List(Of String)) As Integer
            ' Return Nothing from an Integer function yields 0.
            If Not FnzRigaValida(Colonna, Riga) Then Return Nothing
            Dim PrtAltezzaStringheTotaliStampateInQuestaPagina As Integer = 0
            'Identifico il font da utilizzaresulla cella cosi definisco l'interlinea fra le cellec
            ' a me interessa l'altezza delle stringhe e quindi non dell riferimento

            Dim PrtFontdaUsare As Font = FnzFontDellaCella(Colonna, Riga)
            For Each s As String In Sottostringhe
            PrtAltezzaStringheTotaliStampateInQuestaPagina += FnzAltezzaStringa(s, PrtFontdaUsare.Name, PrtFontdaUsare.Size, PrtFontdaUsare.Style)

            Next 's 

            Return PrtAltezzaStringheTotaliStampateInQuestaPagina

    End Function
    ''' <summary>
    ''' modifica il colore di sfondo dell'ultima cella stampata nella colonna inserita come parametro
    ''' la colonna
    ''' </summary>
    ''' <param name="R">Il Rettangolo da stampare nella Colonna</param>
    ''' <param name="e">e necessario a sapere il nome della pagina che io sto trattando</param>
    ''' <param name="Colonna">Il parametro colonna serve ad individuare quale colonna trattare</param>
    ''' 
    Private Sub SbrApplicaColoriAlterni(ByVal R As Rectangle, ByVal e As PrintPageEventArgs, ByVal Colonna As Integer, ByVal Riga As Integer)
        If Not FnzRigaValida(Colonna, Riga) Then Exit Sub
        'Prima verifico che ci sia davvero ultima cella
        '

        If Riga < 0 Then
            If Not IsNothing(Colonne(Colonna).VarUltimaCellaStampata.VarColoreSfondoApplicatoInStampa) Then
                e.Graphics.FillRectangle(Colonne(Colonna).VarUltimaCellaStampata.VarColoreSfondoApplicatoInStampa, R)
            End If
        Else
            ' idendificata quale riga Stampare vado a stamparla

            If (VarContarighe Mod 2 = 0) Then

                If Not IsNothing(PrtColore2) Then
                    e.Graphics.FillRectangle(PrtColore2, R)
                    Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = PrtColore2
                End If
                Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = PrtColore2

            Else
                If Not IsNothing(PrtColore1) Then
                    e.Graphics.FillRectangle(PrtColore1, R)
                    Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = PrtColore1
                End If
                Colonne(Colonna).Righe(Riga).VarColoreSfondoApplicatoInStampa = PrtColore1
            End If


        End If

    End Sub

    Private Sub SbrStampaTitoliColonne(XPos As Integer, e As PrintPageEventArgs)

        For I As Integer = 0 To Colonne.Count - 1
            Dim Col As ClasseColonna = Colonne(I)
            Dim RettangoloEsternoDellaCella As Rectangle = New Rectangle(XPos, VarAltezzaRaggiunta, Col.PrtAmpiezza, PrtAltezzaPerIntestazioneColonne)
            ' NB L'offset si applica con la X del Rettangolo e non sulla W 
            ' l'offset va usato solo sul titolo della colonna testo della colonna
            Dim RettangoloInternoDellaCella As Rectangle = New Rectangle(XPos + Colonne(I).PrtOffsetDelTestoDaBordoSinistro, VarAltezzaRaggiunta, Col.PrtAmpiezza, PrtAltezzaPerIntestazioneColonne)
            ' HO COLORE DI SFONDO OK PROCEDO AD IMPOSTARLO 
            If Not IsNothing(Col.PrtSfondoDelTitolo) Then
                e.Graphics.FillRectangle(Col.PrtSfondoDelTitolo, RettangoloEsternoDellaCella)
            End If
            SbrApplicaBordi(RettangoloEsternoDellaCella, e)
            ' DrawString clips to its layout rectangle by default, so a title taller than
            ' PrtAltezzaPerIntestazioneColonne is cut.
            e.Graphics.DrawString(Col.PrtTestoDelTitolo, Col.PrtFontDelTitolo,
                                  Col.PrtColoreDelTestoDelTitolo,
                                  RettangoloInternoDellaCella)
            XPos += Col.PrtAmpiezza

            ' Ho concluso stampo e mi preparo per la prossima colonna 
        Next

    End Sub

    Enum EnuBordiRigheOColonne
        VerticaliAiLatiDiOgniColonna = 1
        GrigliaCompleta = 2
        NessunBordo = 3
    End Enum

    Private Function FnzSottostringheStampabiliInQuestaPagina(ByVal C As ClasseColonna, ByVal riga As Integer) As List(Of String)

        If Not FnzRigaValida(C, riga) Then Return Nothing

        Dim ListaDiTutteLeStringheStampabili As New List(Of String)
        '
        ' Ho una nuova cella, verifico che stia nella pagina

        Dim PrtAltezzaPerStampareLaColonnaFinoAlFondoPagina As Integer = MioRettangoloDiStampaDati.Bottom - VarAltezzaRaggiunta

        Dim PrtFontdaUsare As Font = C.PrtFont
        If Not C.PrtUsaFontDellaColonnaPerTutteLeSueRighe Then
            ' FnzRigaValida has already rejected -1 when there is no last printed cell, so the
            ' Else branch only sees rows 0 and up.
            If riga < 0 And Not IsNothing(C.VarUltimaCellaStampata) Then
                PrtFontdaUsare = C.VarUltimaCellaStampata.PrtFont
            Else
                PrtFontdaUsare = C.Righe(riga).PrtFont
            End If
        End If

        If riga >= 0 Then  'Stampare le righe
            'Se Qui c'è stringa vuota vuoL DIRE CHE IN PRECEDENTE FASE DI ESECUZIONE IL VALORE
            ' NELLA RIGA STAMPATO SU PIù PAGINE FINIVA SU QUELLA PRECEDENTE
            '
            C.VarContenutoNonEntratoNellaPagina = String.Empty

            ' Room only shrinks, so once one piece does not fit, every later piece fails too and
            ' the left-over text keeps its order.
            For Each S As String In FnzSottostringhe(riga, C)
                If S <> String.Empty Then
                    PrtAltezzaPerStampareLaColonnaFinoAlFondoPagina -= FnzAltezzaStringa(S, PrtFontdaUsare.Name,
                                                                                         PrtFontdaUsare.Size, PrtFontdaUsare.Style)

                    If PrtAltezzaPerStampareLaColonnaFinoAlFondoPagina >= 0 Then ' o intestazione della colonna
                        ListaDiTutteLeStringheStampabili.Add(S)

                    Else
                        C.VarContenutoNonEntratoNellaPagina &= S
                        For Col As Integer = 0 To Colonne.Count - 1
                            ' Every column holding this row records its cell, even columns whose
                            ' text fit. The row -1 on the next page then repeats their background
                            ' and borders, with empty text where nothing was left.
                            If FnzRigaValida(Col, riga) Then Colonne(Col).VarUltimaCellaStampata = Colonne(Col).Righe(riga)
                        Next 'col
                    End If
                End If
            Next

        Else
            ' The list is built from VarContenutoNonEntratoNellaPagina before the loop empties it,
            ' so clearing it inside the loop does not cut the text being split.
            Dim TestoRimasto As String = String.Empty
            For Each S As String In FnzSottostringhe(riga, C)
                If S <> String.Empty Then
                    C.VarContenutoNonEntratoNellaPagina = String.Empty
                    PrtAltezzaPerStampareLaColonnaFinoAlFondoPagina -= FnzAltezzaStringa(S, PrtFontdaUsare.Name,
                                                                                         PrtFontdaUsare.Size, PrtFontdaUsare.Style)

                    If PrtAltezzaPerStampareLaColonnaFinoAlFondoPagina >= 0 Then ' o intestazione della colonna
                        ListaDiTutteLeStringheStampabili.Add(S)
                    Else
                        TestoRimasto &= S
                    End If
                End If
            Next
            ' Pieces that still do not fit are kept for the next page.
            C.VarContenutoNonEntratoNellaPagina &= TestoRimasto
        End If ' Riga >0

        '
        Return ListaDiTutteLeStringheStampabili
    End Function

    ''' <summary>
    ''' Ritorna la Lista delle sottestringhe presenti in una cella 
    ''' D 'ogni cella iniziammo a gestire il carattere accapo 
    ''' </summary>
    ''' <param name="C">Colonna da esaminare</param>
    ''' <param name="Riga">Riga della colonna C da Esaminare</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzSottostringhe(ByVal Riga As Integer, ByVal C As ClasseColonna) As List(Of String)
        If Not FnzRigaValida(C, Riga) Then Return Nothing

        Dim Lista1 As New List(Of String)
        Dim TestoDellaCella As String
        Dim AppoggioPerLaTrattazione As String

        Dim PrtFontDaUsare As Font = C.PrtFont

        If Not C.PrtUsaFontDellaColonnaPerTutteLeSueRighe Then
            If Riga < 0 And Not IsNothing(C.VarUltimaCellaStampata) Then
                PrtFontDaUsare = C.VarUltimaCellaStampata.PrtFont
            Else
                PrtFontDaUsare = C.Righe(Riga).PrtFont
            End If
        End If


        '
        If Riga < 0 Then
            TestoDellaCella = C.VarContenutoNonEntratoNellaPagina
        Else
            TestoDellaCella = C.Righe(Riga).PrtTesto
        End If

        AppoggioPerLaTrattazione = TestoDellaCella

        ' Pieces may use 95% of the inner width. For example, a 238-wide column with 5 + 5 offsets
        ' allows CInt(228 * 0.95) = CInt(216.6) = 217.
        Dim PercentualeUsatadiSpazio As Single = 0.95 ' come fattore di correzione per non andare a fine riga 

        While FnzAmpiezzaStringa(AppoggioPerLaTrattazione, PrtFontDaUsare.Name, PrtFontDaUsare.Size,
                                 PrtFontDaUsare.Style) > CInt(Convert.ToSingle(
                                     Math.Floor(
                                         C.PrtAmpiezza - C.PrtOffsetDelTestoDaBordoSinistro -
                                         C.PrtOffsetDelTestoDaBordoDestro)) * PercentualeUsatadiSpazio)
            ' Splits by characters, not by words, trimming one character at a time from the end
            ' until the piece fits.
            While FnzAmpiezzaStringa(TestoDellaCella, PrtFontDaUsare.Name, PrtFontDaUsare.Size,
                                     PrtFontDaUsare.Style) > CInt(Convert.ToSingle(
                                         Math.Floor(
                                             C.PrtAmpiezza - C.PrtOffsetDelTestoDaBordoSinistro -
                                             C.PrtOffsetDelTestoDaBordoDestro)) * PercentualeUsatadiSpazio)
                TestoDellaCella = TestoDellaCella.Substring(0, TestoDellaCella.Length - 1)
                ' If not even one character fits, only the pieces already found are returned and
                ' the remaining text is not added.
                If TestoDellaCella.Length = 0 Then Return Lista1
            End While
            Lista1.Add(TestoDellaCella)
            ' Removes the piece just taken from the front; the remainder goes round again.
            AppoggioPerLaTrattazione = AppoggioPerLaTrattazione.Substring(TestoDellaCella.Length)
            TestoDellaCella = AppoggioPerLaTrattazione
        End While


        ' Whatever is left fits in one piece. For empty text this is a single empty string, which
        ' callers skip, so an empty cell adds no height.
        Lista1.Add(AppoggioPerLaTrattazione)

        Return Lista1
    End Function

    ''' <summary>
    ''' Ritorna l'altezza che dovrà avere la riga indicata come parametro
    ''' 
    ''' 
    ''' </summary>
    ''' <param name="Riga"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FnzAltezzaNecessariaPerLaRiga(ByVal Riga As Integer) As Integer
        Dim AltezzaMassima As Integer = 0
        Dim Altezza As Integer = 0
        Dim AltezzaNonStampata As Integer = 0

        For Each C As ClasseColonna In Colonne

            If Not (FnzRigaValida(C, Riga)) Then Continue For

            Dim PrtFontDaUsare As Font = C.PrtFont ' Default

            If Not C.PrtUsaFontDellaColonnaPerTutteLeSueRighe Then
                If Riga < 0 And Not IsNothing(C.VarUltimaCellaStampata) Then
                    PrtFontDaUsare = C.VarUltimaCellaStampata.PrtFont
                ElseIf Riga >= 0 Then
                    PrtFontDaUsare = C.Righe(Riga).PrtFont
                Else ' Caso 
                    PrtFontDaUsare = C.PrtFont

                End If
            End If
            '  Vedo se le due aree si accavallano 
            AltezzaNonStampata = MioRettangoloDiStampaDati.Bottom - VarAltezzaRaggiunta

            ' Stampo il testo della riga per questa cella
            ' SOLO SE this_riga>=0 MA Se riga=-1 Vuol dire Stampiamo l'ultima cella 

            If Riga >= 0 Then
                For Each S As String In FnzSottostringhe(Riga, C)
                    If S <> String.Empty Then
                        AltezzaNonStampata -= FnzAltezzaStringa(S, PrtFontDaUsare.Name, PrtFontDaUsare.Size,
                                                                PrtFontDaUsare.Style)

                        If AltezzaNonStampata >= 0 Then ' o intestazione della colonna
                            Altezza += FnzAltezzaStringa(S, PrtFontDaUsare.Name, PrtFontDaUsare.Size, PrtFontDaUsare.Style)
                        End If
                    End If
                Next

            Else ' Riga<0
                For Each S As String In FnzSottostringhe(Riga, C)
                    If S <> String.Empty Then
                        AltezzaNonStampata -= FnzAltezzaStringa(S, PrtFontDaUsare.Name, PrtFontDaUsare.Size,
                                                                PrtFontDaUsare.Style)

                        If AltezzaNonStampata >= 0 Then ' o intestazione della colonna
                            Altezza += FnzAltezzaStringa(S, PrtFontDaUsare.Name, PrtFontDaUsare.Size, PrtFontDaUsare.Style)
                        End If
                    End If
                Next
            End If ' Riga>=0


            ' calcolo l'interlinea
            If AltezzaNonStampata > PrtInterlineaTraRighe Then
                Altezza += PrtInterlineaTraRighe
                AltezzaNonStampata -= PrtInterlineaTraRighe
            Else
                If AltezzaNonStampata > 0 Then
                    Altezza += AltezzaNonStampata
                    AltezzaNonStampata = 0
                End If
            End If

            ' verifico che l'altezza ottenuta sia la maPiù alta

            AltezzaMassima = Math.Max(Altezza, AltezzaMassima)

            ' Reset so each column is measured on its own; only the tallest is kept.
            Altezza = 0

        Next ' Colonna

        ' 0 when no column has a valid cell at this row.
        Return AltezzaMassima
    End Function


    Public Property PrtColoreDiSfondoIntestazione() As Brush
        Set(value As Brush)
            MioColoreSfondoPerIntestazione = value
        End Set
        Get
            Return MioColoreSfondoPerIntestazione
        End Get
    End Property

    Public Property PrtColoreDiSfondoDelFondoPagina() As Brush
        Set(value As Brush)
            MioColoreSfondoPerFondoPagina = value
        End Set
        Get
            Return MioColoreSfondoPerFondoPagina
        End Get
    End Property

    Public Property PrtAmpiezzaRettangoloPerImmagineIntestazione() As Integer
        Set(Value As Integer)
            ' Values outside 10 to 100 are ignored and the old width stays.
            If 10 <= Value And Value <= 100 Then
                MioRettangoloPerImmagineIntestazione.Width = Value
                SbrRicalcolaRettangoli()
            End If
        End Set
        Get
            Return MioRettangoloPerImmagineIntestazione.Width
        End Get
    End Property


    Public Property PrtAltezzaRettangoloPerImmagineIntestazione() As Integer
        Set(Value As Integer)
            ' Values outside 10 to 100 are ignored and the old height stays.
            If 10 <= Value And Value <= 100 Then
                MioRettangoloPerImmagineIntestazione.Height = Value
                SbrRicalcolaRettangoli()
            End If
        End Set
        Get
            Return MioRettangoloPerImmagineIntestazione.Height
        End Get
    End Property
    Public Property PrtImmaginePerIntestazione() As Image
        Set(value As Image)
            MiaImmaginePerIntestazione = value
            ' Setting or clearing the image shifts the header and may move the data area.
            SbrRicalcolaRettangoli()
        End Set
        Get
            Return MiaImmaginePerIntestazione
        End Get
    End Property

    Public Property PrtColoreLineaSottoLaIntestazione() As Color
        Set(value As Color)
            MioColoreBordoDellaIntestazione = value
        End Set
        Get
            Return MioColoreBordoDellaIntestazione
        End Get
    End Property

    Public Property PrtColoreLineaSopraIlFondoPagina() As Color
        Set(value As Color)
            MioColoreBordoDelFondoPagina = value
        End Set
        Get
            Return MioColoreBordoDelFondoPagina
        End Get
    End Property

    Public Property PrtBordiDelleCelle() As EnuBordiRigheOColonne
        Set(value As EnuBordiRigheOColonne)
            MiaBordaturaCella = value
        End Set
        Get
            Return MiaBordaturaCella
        End Get
    End Property

    Public Property PrtAllineamentoIntestazione() As StringAlignment
        Set(value As StringAlignment)
            MioFormatoIntestazione.Alignment = value
        End Set
        Get
            Return MioFormatoIntestazione.Alignment
        End Get
    End Property

    Public Property PrtAllineamentoIFondoPagina() As StringAlignment
        Set(value As StringAlignment)
            MioFormatoFondoPagina.Alignment = value
        End Set
        Get
            Return MioFormatoFondoPagina.Alignment
        End Get
    End Property

    Private Property PrtRettangoloDiStampaDati() As Rectangle
        Set(value As Rectangle)
            ' The assigned value is replaced at once, because SbrRicalcolaRettangoli rebuilds the
            ' data rectangle from the page rectangle.
            MioRettangoloDiStampaDati = value
            SbrRicalcolaRettangoli()
        End Set
        Get
            Return MioRettangoloDiStampaDati
        End Get

    End Property
    Public Property PrtRettangoloDiPagina() As Rectangle

        Set(value As Rectangle)
            MioRettangoloDiPagina = value
            ' Every change to the page rectangle rebuilds the header, data and footer rectangles.
            SbrRicalcolaRettangoli()
        End Set

        Get
            Return MioRettangoloDiPagina

        End Get
    End Property
    Public Property PrtFontPerIntestazioneDiPagina() As Font
        Set(value As Font)

            MioFontPerIntestazionePagina = value

        End Set
        Get
            Return MioFontPerIntestazionePagina

        End Get

    End Property
    Public Property PrtFontPerFondoPagina() As Font
        Set(value As Font)
            MioFontPerFondoPagina = value
        End Set
        Get
            Return MioFontPerFondoPagina
        End Get

    End Property
    Public Property PrtAltezzaPerFondoPagina() As Integer

        Set(value As Integer)
            MiaAltezzaPerFondoPagina = value
            ' The footer height must be stored before SbrRicalcolaRettangoli runs, since that
            ' reads MiorettangoloPerFondoPagina.Height and resets X, Y and width.
            MiorettangoloPerFondoPagina = New Rectangle(PrtRettangoloDiPagina.Left, PrtRettangoloDiPagina.Bottom - MiaAltezzaPerFondoPagina,
                                                     PrtRettangoloDiPagina.Width, MiaAltezzaPerFondoPagina)
            SbrRicalcolaRettangoli()
        End Set

        Get
            Return MiaAltezzaPerFondoPagina

        End Get

    End Property
    Public Property PrtAltezzaPerIntestazionePagina() As Integer
        Set(value As Integer)
            MiaAltezzaPerIntestazionePagina = value
            ' SbrRicalcolaRettangoli keeps this height and redoes X, Y and width, and the data
            ' area moves down by the new header height.
            MioRettangoloPerIntestazione = New Rectangle(PrtRettangoloDiPagina.Left,
                                                    PrtRettangoloDiPagina.Top,
                                                    PrtRettangoloDiPagina.Width,
                                                    PrtAltezzaPerIntestazionePagina)
            SbrRicalcolaRettangoli()

        End Set
        Get
            Return MiaAltezzaPerIntestazionePagina

        End Get
    End Property
    Public Property PrtTestoPerFondoDiPagina() As String

        Set(value As String)
            MioTestoPerFondoPagina = value
        End Set

        Get
            Return MioTestoPerFondoPagina
        End Get
    End Property
    Public Property PrtTestoPerIntestazioneDiPagina() As String

        Set(value As String)
            MioTestoPerIntestazionePagina = value

        End Set
        Get
            Return MioTestoPerIntestazionePagina

        End Get
    End Property
    Public Property PrtStampaTitolo() As Boolean

        Set(value As Boolean)
            MioFlagVisualizzaTitolo = value
        End Set

        Get
            Return MioFlagVisualizzaTitolo

        End Get
    End Property

    Public Property PrtAltezzaPerIntestazioneColonne() As Integer
        Set(value As Integer)
            MiaAltezzaTPerIntestazioniColonne = value
        End Set

        Get
            Return MiaAltezzaTPerIntestazioniColonne
        End Get
    End Property

    Public Property PrtColore1() As Brush
        Set(value As Brush)
            MioColore1 = value
        End Set

        Get
            Return MioColore1
        End Get
    End Property
    Public Property PrtColore2() As Brush

        Set(value As Brush)
            MioColore2 = value
        End Set
        Get
            Return MioColore2
        End Get

    End Property

    Public Property PrtUsaColoriAlterni() As Boolean
        Set(value As Boolean)
            MioFlagColoriAlterni = value

        End Set
        Get
            Return MioFlagColoriAlterni
        End Get


    End Property

    Public ReadOnly Property PrtPaginaInStampa() As Integer
        Get
            Return MiaPaginaAttuale
        End Get
    End Property

    Private Property PrtPvtPaginaInStampa() As Integer
        Set(value As Integer)
            MiaPaginaAttuale = value
        End Set
        Get
            Return MiaPaginaAttuale
        End Get
    End Property

    Public Property PrtInterlineaTraRighe() As Integer
        Set(value As Integer)
            MiaInterlineaTraRigheSuccessive = value
        End Set
        Get
            Return MiaInterlineaTraRigheSuccessive
        End Get

    End Property

    Public ReadOnly Property PrtPagineTotaliDelDocumento() As Integer
        Get
            Return MioTotalePagineDaStampare
        End Get
    End Property

    Public ReadOnly Property PrtUltimaPagina() As Boolean
        Get
            ' False during the counting pass, while the total is still 0.
            If MioTotalePagineDaStampare > 0 AndAlso MiaPaginaAttuale = MioTotalePagineDaStampare Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property
    ''' <summary>
    ''' definisce un elenco di celle 
    ''' Gestisce le varie colonne
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ClasseColonna

        ''' <summary>
        ''' A column of cells. Righe is indexed from 0, and columns may hold different numbers of
        ''' rows.
        ''' </summary>
        Private MiaClasseGestioneStampa As ClasseGestioneStampa
        Private MioUsaFontDellaColonnaPerTutteLeSueCelle As Boolean = True
        Private MioUsaSfondoDellaColonnaPerTutteLeSueCelle As Boolean = True
        Private MioUsaColoriDellaColonnaPerTutteLeSueCelle As Boolean = True
        ''' <summary>
        ''' With 5 on each side, the text width is the column width minus 10.
        ''' </summary>
        Private MioOffsetOffsetDaSinistra As Integer = 5
        ''' <summary>
        ''' Used as the width whenever the percentages do not add up to 100.
        ''' </summary>
        Private MiaAmpiezza As Integer = 100
        Private MioTestoDelTitolo As String = String.Empty
        Private MioFontDelTitolo As New Font(FontFamily.GenericSansSerif, 12, FontStyle.Bold)
        Private MioColoreDelTestoDelTitolo As Brush = DarkBlue
        Private MioColoreDiSfondoDelTitolo As Brush = LightGreen

        ''' <summary>
        ''' Nothing means no fill while the column-wide background flag is on, which it is by
        ''' default.
        ''' </summary>
        Private MioColoreDiSfondo As Brush = Nothing ' Possibilità di non utilizzare il campo colore di sfondo 
        Private MioColoreDelTesto As Brush = Black
        Private MioFont As Font = New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)
        Private MioAllineamento As StringAlignment = StringAlignment.Near
        Private MiaAmpiezzaPercentuale As Integer = 0
        Public Righe As New List(Of ClasseCella)
        ''' <summary>
        ''' Reference cell for row -1, set for every column when a row overflows the page.
        ''' </summary>
        Public VarUltimaCellaStampata As ClasseCella = Nothing
        ''' <summary>
        ''' The part of this column's cell that did not fit on the current page. Non-empty means
        ''' another page is needed.
        ''' </summary>
        Public VarContenutoNonEntratoNellaPagina As String = String.Empty

        Private MioUsaAllineamentoDellaColonnaPerTutteLeCelle As Boolean = True
        Private MioOffsetOffsetDaDestra As Integer = 5

        Public Sub New(ClassePadre As ClasseGestioneStampa)

            MiaClasseGestioneStampa = ClassePadre
            MioTestoDelTitolo = "?"
        End Sub


        Public Property PrtAmpiezzaPercentuale() As Integer
            Set(value As Integer)
                MiaAmpiezzaPercentuale = value
                ' SbrDimensionaColonne is private to the outer class, but this nested class can
                ' call it. Widths change only once the percentages add to 100.
                MiaClasseGestioneStampa.SbrDimensionaColonne()
            End Set
            Get
                Return MiaAmpiezzaPercentuale
            End Get

        End Property

        Public Property PrtFontDelTitolo() As Font
            Set(value As Font)
                MioFontDelTitolo = value
            End Set
            Get
                Return MioFontDelTitolo
            End Get
        End Property

        Public Property PrtColoreDelTestoDelTitolo() As Brush
            Set(value As Brush)
                MioColoreDelTestoDelTitolo = value
            End Set
            Get
                Return MioColoreDelTestoDelTitolo
            End Get
        End Property


        Public Property PrtSfondoDelTitolo() As Brush
            Set(value As Brush)
                MioColoreDiSfondoDelTitolo = value
            End Set
            Get
                Return MioColoreDiSfondoDelTitolo
            End Get
        End Property


        Public Property PrtTestoDelTitolo() As String
            Set(value As String)
                MioTestoDelTitolo = value

            End Set
            Get
                Return MioTestoDelTitolo
            End Get

        End Property


        Public Property PrtFont() As Font
            Set(value As Font)
                MioFont = value
            End Set

            Get
                Return MioFont

            End Get
        End Property

        Public Property PrtOffsetDelTestoDaBordoSinistro() As Integer

            Set(value As Integer)
                MioOffsetOffsetDaSinistra = value
            End Set
            Get
                Return MioOffsetOffsetDaSinistra
            End Get

        End Property

        Public Property PrtAmpiezza() As Integer
            Set(Value As Integer)
                MiaAmpiezza = Value
            End Set
            Get
                Return MiaAmpiezza

            End Get
        End Property
        Public Property PrtColoreDelTesto() As Brush
            Set(value As Brush)
                MioColoreDelTesto = value
            End Set
            Get
                Return MioColoreDelTesto

            End Get
        End Property


        'NBB Credo si non sia BEne 
        '
        Public Property PrtColoreDiSfondo() As Brush

            Set(value As Brush)
                MioColoreDiSfondo = value
            End Set

            Get
                Return MioColoreDiSfondo
            End Get

        End Property

        Public Property PrtAllineamento() As StringAlignment
            Set(value As StringAlignment)
                MioAllineamento = value
            End Set
            Get
                Return MioAllineamento
            End Get


        End Property
        Public ReadOnly Property PrtNumeroRighe() As Integer
            Get
                Return Righe.Count
            End Get

        End Property

        Public Property PrtUsaColoreDelTestoDellaColonnaPerTutteLeSueRighe() As Boolean
            Set(value As Boolean)
                MioUsaColoriDellaColonnaPerTutteLeSueCelle = value
            End Set

            Get
                Return MioUsaColoriDellaColonnaPerTutteLeSueCelle
            End Get
        End Property
        Public Property PrtUsaFontDellaColonnaPerTutteLeSueRighe() As Boolean

            Set(value As Boolean)
                MioUsaFontDellaColonnaPerTutteLeSueCelle = value
            End Set

            Get
                Return MioUsaFontDellaColonnaPerTutteLeSueCelle
            End Get

        End Property

        Public Property PrtUsaSfondoDellaColonnaPerTutteLeSueRighe() As Boolean

            Set(value As Boolean)
                MioUsaSfondoDellaColonnaPerTutteLeSueCelle = value
            End Set
            Get
                Return MioUsaSfondoDellaColonnaPerTutteLeSueCelle
            End Get

        End Property

        Public Property PrtUsaAllineamentoDellaColonnaPerTutteLeCelle() As Boolean
            Set(value As Boolean)
                MioUsaAllineamentoDellaColonnaPerTutteLeCelle = value
            End Set
            Get
                Return MioUsaAllineamentoDellaColonnaPerTutteLeCelle
            End Get

        End Property
        Public Property PrtOffsetDelTestoDaBordoDestro() As Integer

            Set(value As Integer)
                MioOffsetOffsetDaDestra = value
            End Set
            Get
                Return MioOffsetOffsetDaDestra
            End Get

        End Property

        Public Function FnzTestoDellaRiga(ByVal riga As Integer) As String
            Dim a As String = String.Empty
            ' Rows past the end give an empty string.
            If riga <= Righe.Count - 1 Then
                a = Righe(riga).PrtTesto
            End If
            Return a
        End Function

        Public Sub SbrScriviNellaRiga(ByVal Testo As String,
                                      ByVal NumeroDellaRiga As Integer)

            ' Pads with empty cells up to the given row. For example, writing row 3 into an empty
            ' column adds four cells, leaving rows 0 to 2 empty. A negative row adds nothing, and
            ' Righe(-1) then throws ArgumentOutOfRangeException.
            While Righe.Count < (NumeroDellaRiga + 1)
                Righe.Add(New ClasseCella(Me, String.Empty))
            End While
            Righe(NumeroDellaRiga).PrtTesto = Testo

        End Sub


        Public Sub SbrCancellaTestoDiTuttaLaColonna()
            Righe.Clear()
        End Sub
    End Class
    ''' <summary>
    ''' rappresenta la generica cella e le proprieta legate alla cella 
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ClasseCella

        ''' <summary>
        ''' A single cell. Its font and colours are snapshots unless the column-wide flags override
        ''' them at print time.
        ''' </summary>
        Private MioTesto As String
        Private MioFont As Font

        Private MiaColonna As ClasseColonna
        Private MioColoreSfondo As Brush
        Private MioColoreTesto As Brush
        Private MioAllineamento As StringAlignment = StringAlignment.Near
        ''' <summary>
        ''' Set while drawing, so a carried-over row can repeat the same fill.
        ''' </summary>
        Public VarColoreSfondoApplicatoInStampa As Brush = Nothing

        Public Sub New(Colonna As ClasseColonna, Testo As String)
            MiaColonna = Colonna
            ' The font and colours are copied from the column when the cell is made. Later column
            ' changes reach the cell only through the column-wide flags.
            MioFont = MiaColonna.PrtFont
            MioTesto = Testo
            MioColoreSfondo = MiaColonna.PrtColoreDiSfondo
            MioColoreTesto = MiaColonna.PrtColoreDelTesto
        End Sub

        Public Sub New(Colonna As ClasseColonna, Testo As String, Font As Font)
            MiaColonna = Colonna
            MioFont = Font
            MioTesto = Testo
            MioColoreSfondo = MiaColonna.PrtColoreDiSfondo
            MioColoreTesto = MiaColonna.PrtColoreDelTesto
        End Sub

        Public Sub New(Colonna As ClasseColonna, Testo As String, Font As Font, Allineamento As StringAlignment)
            MiaColonna = Colonna
            MioAllineamento = Allineamento
            MioFont = Font
            MioTesto = Testo
            MioColoreSfondo = MiaColonna.PrtColoreDiSfondo
            MioColoreTesto = MiaColonna.PrtColoreDelTesto
        End Sub

        ''' <summary>
        ''' The text colour comes before the background colour in this signature.
        ''' </summary>
        Public Sub New(Colonna As ClasseColonna, Testo As String, Font As Font, Allineamento As StringAlignment,
                       ColoreTesto As Brush, Coloresfondo As Brush)
            MiaColonna = Colonna
            MioAllineamento = Allineamento
            MioFont = Font
            MioColoreSfondo = Coloresfondo
            MioColoreTesto = ColoreTesto
            MioTesto = Testo
        End Sub
        Public Property PrtTesto() As String
            Set(value As String)
                MioTesto = value

            End Set
            Get
                Return MioTesto
            End Get

        End Property
        Public Property PrtAllineamento() As StringAlignment

            Set(value As StringAlignment)
                MioAllineamento = value
            End Set

            Get
                Return MioAllineamento
            End Get
        End Property

        Public Property PrtFont() As Font
            Set(value As Font)
                MioFont = value
            End Set
            Get
                Return MioFont
            End Get
        End Property

        Public Property PrtColoreTesto() As Brush
            Set(value As Brush)
                MioColoreTesto = value
            End Set
            Get
                Return MioColoreTesto
            End Get
        End Property


        Public Property PrtColoreSfondo() As Brush

            Set(value As Brush)
                MioColoreSfondo = value
            End Set

            Get
                Return MioColoreSfondo
            End Get

        End Property
    End Class

End Class
