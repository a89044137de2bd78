' Draws three kinds of printed lesson attendance registers onto a PrintPage page with GDI+, one
' page per call. Each function receives the PrintPageEventArgs of a PrintDocument PrintPage
' handler and draws a fixed form: titles, blank fields and a ruled table. It then sets
' HasMorePages by comparing the zero-based page index with the page count, and returns the same
' argument object. The functions share no state, since each builds and disposes its own fonts, pen
' and StringFormat on every call. They can therefore be called in any order and mixed within one
' print job. The printed page label is nNumpagina + nNumerazione, so a caller can start numbering
' at an offset.
Imports System.Drawing.Printing

Partial Module Mostampe

    ''' <summary>
    ''' Draws one page holding two identical lesson sheets side by side, each with blanks for date,
    ''' start and end time, teacher and topic, and a 30-row table of row number, entry signature and
    ''' exit signature. Horizontal positions of both copies' underlines and tables come from half
    ''' the usable margin width, so the layout follows MarginBounds.Width, while every vertical
    ''' position is a fixed coordinate in the printer's default 1/100-inch units.
    ''' </summary>
    Public Function staregisPUNTICQC(e As PrintPageEventArgs, sTipoCorso As String, nNumerazione As Integer, nNumpagina As Integer, nNumPagine As Integer, sTipoR As String) As PrintPageEventArgs
        'STAMPA IL REGISTRO LEZIONI
        On Error Resume Next

        ' All fonts are Times New Roman and are created fresh for every page, then disposed before
        ' the function returns.
        Dim font7pt As Font = New Font("Times New Roman", 7)
        Dim font8pt As Font = New Font("Times New Roman", 8)
        Dim font9Corsi As Font = New Font("Times New Roman", 9, FontStyle.Italic)
        Dim font11corsi As Font = New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontc As Font = New Font("Times New Roman", 9)
        Dim fontc2 As Font = New Font("Times New Roman", 12)
        Dim fontBold8 As Font = New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fontBold9 As Font = New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontBold10 As Font = New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontBold28 As Font = New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fontBold30 As Font = New Font("Times New Roman", 30, FontStyle.Bold)
        Dim font11 As Font = New Font("Times New Roman", 11)
        Dim font10 As Font = New Font("Times New Roman", 10)

        Dim fontarialbolditalic12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontArialBold11 As Font = New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontArialBold12 As Font = New Font("Times New Roman", 12, FontStyle.Bold)
        Dim fontArialBIU12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)

        Dim font13 As Font = New Font("Times New Roman", 13)
        Dim fontt1 As Font = New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim PenRect As New Pen(Color.Black, 0.5)
        Dim MiaA4 As New SizeF

        ' The title band spans from PageBounds.Left to a width of PageBounds.Right, 30 units tall
        ' at Top+10, and the centred StringFormat places the title in the middle of the whole
        ' sheet rather than the margins.
        Dim rectTitolo As Rectangle = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 10, e.PageBounds.Right, 30)
        Dim format As StringFormat = New StringFormat
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        Dim nTotlineV As Integer = e.MarginBounds.Right - 10
        Dim nLeftPoint As Integer = e.MarginBounds.Left + 10
        Dim nlarghezzatotale As Integer = (e.MarginBounds.Width - 20)
        ' The / operator yields a Double and the assignment to Integer rounds half to even, e.g. a
        ' MarginBounds.Width of 627 gives nlarghezzatotale 607 and nCorrXdx 304 (303.5 rounded to
        ' the even value).
        Dim nCorrXdx As Integer = nlarghezzatotale / 2
        ' Sets the table height as 25 for the header plus 25 per row; the dividers end at
        ' nLineaOrizzCodice, which equals 170 + 25 + 25 × 30 = 945 only for 30 rows, so changing
        ' this count also means changing that constant and the loop bound.
        Dim nNumerolezioni As Integer = 30

        ' The course-type titles are tested independently, so an unrecognised sTipoCorso prints no
        ' course title.
        If sTipoCorso = "RPM" Then
            e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - C.Q.C. TRASPORTO COSE", font10, Brushes.Black, rectTitolo, format)
        End If

        If sTipoCorso = "RPP" Then
            e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - C.Q.C. TRASPORTO PERSONE", font10, Brushes.Black, rectTitolo, format)
        End If

        If sTipoCorso = "RPK" Then
            e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - CERTIFICATO ABILITAZIONE PROFESSIONALE - 'C.A.P.'", font10, Brushes.Black, rectTitolo, format)
        End If

        ' This check reads sTipoR, not sTipoCorso, and draws into the same title rectangle as the
        ' course titles.
        If sTipoR = "PRATICA" Then
            e.Graphics.DrawString("CORSO DI FORMAZIONE INIZIALE - PRATICA -    LEZIONI COLLETTIVE", font10, Brushes.Black, rectTitolo, format)
        End If

        e.Graphics.DrawLine(PenRect, (e.PageBounds.Left + 10), e.PageBounds.Top + 33, (e.PageBounds.Right - 10), e.PageBounds.Top + 33)
        e.Graphics.DrawString("DATA LEZIONE  ___/___/______", fontc, Brushes.Black, 60, 60)
        ' The right copy starts at 40 + nCorrXdx, e.g. 344 for nCorrXdx 304, against 60 for the
        ' left copy.
        e.Graphics.DrawString("DATA LEZIONE  ___/___/______", fontc, Brushes.Black, 40 + nCorrXdx, 60)
        e.Graphics.DrawString("ORA INIZIO  ____:____".ToUpper, fontc, Brushes.Black, 60, 90)
        e.Graphics.DrawString("ORA INIZIO  ____:____".ToUpper, fontc, Brushes.Black, 40 + nCorrXdx, 90)
        e.Graphics.DrawString("ORA FINE  ____:____", fontc, Brushes.Black, 60 + 150, 90)
        e.Graphics.DrawString("ORA FINE  ____:____", fontc, Brushes.Black, 40 + (150 + nCorrXdx), 90)
        e.Graphics.DrawString("DOCENTE ", fontc, Brushes.Black, 60, 120)
        e.Graphics.DrawString("DOCENTE ", fontc, Brushes.Black, 40 + nCorrXdx, 120)
        ' The label width is measured so the teacher underline starts right after the label text;
        ' the underline sits 12 units below the label's top.
        MiaA4 = e.Graphics.MeasureString("DOCENTE ", fontc)
        Dim nSecondoSpace As Integer = nlarghezzatotale / 2
        ' nSecondoSpace marks where the left copy's underlines end, e.g. 304 − 40 = 264; the right
        ' copy's underlines end at nCorrXdx + nSecondoSpace = 568.
        nSecondoSpace = nSecondoSpace - 40
        Dim nLineaOrizzCodice As Integer = 945
        Dim nLineaOrizzIntestaz As Integer = 170

        e.Graphics.DrawLine(PenRect, 60 + MiaA4.Width, 132, nSecondoSpace, 132)
        e.Graphics.DrawLine(PenRect, 40 + MiaA4.Width + nCorrXdx, 132, nCorrXdx + nSecondoSpace, 132)

        e.Graphics.DrawString("ARGOMENTO ", fontc, Brushes.Black, 60, 150)
        e.Graphics.DrawString("ARGOMENTO ", fontc, Brushes.Black, 40 + nCorrXdx, 150)
        MiaA4 = e.Graphics.MeasureString("ARGOMENTO ", fontc)
        e.Graphics.DrawLine(PenRect, 60 + MiaA4.Width, 162, nSecondoSpace, 162)
        e.Graphics.DrawLine(PenRect, 40 + MiaA4.Width + nCorrXdx, 162, nCorrXdx + nSecondoSpace, 162)

        Dim NLarghezzaDataOraCognomeNome As Integer = nSecondoSpace - 20
        ' The table width nSecondoSpace − 20 makes the left table run from 60 to nSecondoSpace +
        ' 40, e.g. 60 to 304, the same end point as the header line drawn next.
        Dim r8552 As Rectangle = New Rectangle(60, nLineaOrizzIntestaz, NLarghezzaDataOraCognomeNome, 25 + (25 * nNumerolezioni))  'stampa rettangolo 
        e.Graphics.DrawRectangle(PenRect, r8552)
        e.Graphics.DrawLine(PenRect, 60, (nLineaOrizzIntestaz + 25), nSecondoSpace + 40, (nLineaOrizzIntestaz + 25))

        ' nVertiLine splits each table between the entry and exit signature columns; with
        ' nSecondoSpace 264 it is 152, putting the left divider at 192.
        Dim nVertiLine As Integer = ((nSecondoSpace / 2) + 20)

        e.Graphics.DrawLine(PenRect, (nVertiLine + 40), nLineaOrizzIntestaz, (nVertiLine + 40), nLineaOrizzCodice)
        ' The fixed line at 80 closes the 20-unit-wide row-number column that starts at the table
        ' edge 60.
        e.Graphics.DrawLine(PenRect, (80), nLineaOrizzIntestaz, (80), nLineaOrizzCodice)

        e.Graphics.DrawString("N°", font8pt, Brushes.Black, 60 + 3, nLineaOrizzIntestaz + 10)
        e.Graphics.DrawString("FIRMA INGRESSO ", font8pt, Brushes.Black, (110), nLineaOrizzIntestaz + 10)
        e.Graphics.DrawString("FIRMA USCITA ", font8pt, Brushes.Black, (nVertiLine + 78), nLineaOrizzIntestaz + 10)

        ' The right table starts at 40 + nCorrXdx and has the same width, so it ends at nCorrXdx +
        ' nSecondoSpace + 20, e.g. 344 + 244 = 588.
        r8552 = New Rectangle(40 + nCorrXdx, nLineaOrizzIntestaz, NLarghezzaDataOraCognomeNome, 25 + (25 * nNumerolezioni))  'stampa rettangolo 
        e.Graphics.DrawRectangle(PenRect, r8552)
        e.Graphics.DrawLine(PenRect, (40 + nCorrXdx), (nLineaOrizzIntestaz + 25), (nCorrXdx + nSecondoSpace + 20), (nLineaOrizzIntestaz + 25))

        ' The right copy's dividers are the left ones shifted by nCorrXdx − 20: the signature
        ' divider lands at 476 and the number column closes at 364 when nCorrXdx is 304.
        e.Graphics.DrawLine(PenRect, (nVertiLine + nCorrXdx + 20), nLineaOrizzIntestaz, (nVertiLine + nCorrXdx + 20), nLineaOrizzCodice)
        e.Graphics.DrawLine(PenRect, (60 + nCorrXdx), nLineaOrizzIntestaz, (60 + nCorrXdx), nLineaOrizzCodice)

        e.Graphics.DrawString("N°", font8pt, Brushes.Black, 40 + 3 + nCorrXdx, nLineaOrizzIntestaz + 10)
        e.Graphics.DrawString("FIRMA INGRESSO ", font8pt, Brushes.Black, (90 + nCorrXdx), nLineaOrizzIntestaz + 10)
        e.Graphics.DrawString("FIRMA USCITA ", font8pt, Brushes.Black, (nVertiLine + 58 + nCorrXdx), nLineaOrizzIntestaz + 10)

        Dim nIncremRigaMedia As Integer = 25
        ' Row n's bottom line is drawn at 195 + 25n and its number 12 units below the row top,
        ' e.g. row 1 is numbered at 207 and closed at 220, and row 30's line at 945 coincides with
        ' the rectangle's bottom edge.
        For nNum As Integer = 1 To 30

            e.Graphics.DrawString(nNum.ToString.Trim, font8pt, Brushes.Black, 60 + 3, nLineaOrizzIntestaz + 12 + nIncremRigaMedia)
            e.Graphics.DrawString(nNum.ToString.Trim, font8pt, Brushes.Black, 40 + 3 + nCorrXdx, nLineaOrizzIntestaz + 12 + nIncremRigaMedia)

            e.Graphics.DrawLine(PenRect, 60, (nLineaOrizzIntestaz + 25) + nIncremRigaMedia, nSecondoSpace + 40, (nLineaOrizzIntestaz + 25) + nIncremRigaMedia)
            e.Graphics.DrawLine(PenRect, (40 + nCorrXdx), (nLineaOrizzIntestaz + 25) + nIncremRigaMedia, (nCorrXdx + nSecondoSpace + 20), (nLineaOrizzIntestaz + 25) + nIncremRigaMedia)
            nIncremRigaMedia = nIncremRigaMedia + 25
        Next
        ' The signature blocks and page label use fixed coordinates below the table bottom at 945;
        ' only their horizontal position in the right copy follows nCorrXdx.
        e.Graphics.DrawString("Il responsabile del corso", fontc, Brushes.Black, 240, 970)
        e.Graphics.DrawString("(o docente da lui delegato)", fontc, Brushes.Black, 230, 990)
        e.Graphics.DrawString(" ____________________________", fontc, Brushes.Black, 210, 1050)

        e.Graphics.DrawString("Il responsabile del corso", fontc, Brushes.Black, 225 + nCorrXdx, 970)
        e.Graphics.DrawString("(o docente da lui delegato)", fontc, Brushes.Black, 215 + nCorrXdx, 990)
        e.Graphics.DrawString(" ____________________________", fontc, Brushes.Black, 195 + nCorrXdx, 1050)

        ' With nNumerazione = 1 and the first page index 0, the label reads "Pagina  1".
        e.Graphics.DrawString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim, fontc, Brushes.Black, 90, 1090)

        ' After translating to (5, 945) and rotating by 270 degrees, a local point (x, y) lands at
        ' page (5 + y, 945 − x), so text reads bottom to top. For example, the first absence
        ' notice line at local (0, 403) starts at page (408, 945).
        e.Graphics.TranslateTransform(5, 945)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font7pt, Brushes.Black, 7, 30)
        e.Graphics.DrawString("L'eventuale assenza deve essere annotata entro 15 minuti dall'inizio della prima ora di lezione giornaliera. Qualora la stessa sia di più di due ore,", fontc, Brushes.Black, 0, 403)
        e.Graphics.DrawString("l'assenza deve essere riannotata entro i primi 15 minuti della ripresa di ciascun blocco di ore non inferiore a due e non superiore a tre.", fontc, Brushes.Black, 0, 419)
        e.Graphics.ResetTransform()
        ' The footnote and the 8-point credit line share the lower-right corner, so only one is
        ' drawn: every course type other than "RPK" gets the footnote.
        If sTipoCorso <> "RPK" Then
            e.Graphics.DrawString("(*) barrare con una X la casella corrispondente alla situazione che ricorre", font8pt, Brushes.Black, 450, 1110)
        Else
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font8pt, Brushes.Black, 600, 1120)
        End If

        e.Graphics.ResetTransform()

        ' nNumpagina is a zero-based index, so with nNumPagine = 3 the call for index 2 ends the
        ' job and indexes 0 and 1 ask for another page; this function does not advance the index
        ' itself.
        If nNumpagina = nNumPagine - 1 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        '----------------------------------------------------------------------
        font7pt.Dispose()
        ' The GDI+ objects built at the top are released here because a new set is created on
        ' every page.
        font8pt.Dispose()
        fontc.Dispose()
        font10.Dispose()
        fontBold10.Dispose()
        fontarialbolditalic12.Dispose()
        fontArialBIU12.Dispose()
        fontt1.Dispose()
        font9Corsi.Dispose()
        font11corsi.Dispose()
        fontc2.Dispose()
        fontBold8.Dispose()
        fontBold9.Dispose()
        fontBold28.Dispose()
        fontBold30.Dispose()
        font11.Dispose()
        fontArialBold11.Dispose()
        fontArialBold12.Dispose()
        font13.Dispose()
        PenRect.Dispose()
        format.Dispose()

        font7pt = Nothing
        font8pt = Nothing
        fontc = Nothing
        font10 = Nothing
        fontBold10 = Nothing
        fontarialbolditalic12 = Nothing
        fontArialBIU12 = Nothing
        fontt1 = Nothing

        ' The same argument object is returned, so the caller sees the HasMorePages value set
        ' above.
        Return e
    End Function

    ''' <summary>
    ''' Draws one page of a single-lesson register for a licence point-recovery course. It has a
    ''' blank for the licence category, check boxes for regular or recovery lesson, date, time,
    ''' teacher and topic blanks, and a 25-row table of number, candidate name, entry signature and
    ''' exit signature. All table coordinates are fixed, and only the signature block shifts with
    ''' half the usable margin width.
    ''' </summary>
    Public Function staregistriP(e As PrintPageEventArgs, sTipoCorso As String, nNumerazione As Integer, nNumpagina As Integer, nNumPagine As Integer, sTipoR As String) As PrintPageEventArgs
        'STAMPA IL REGISTRO LEZIONI
        On Error Resume Next

        Dim font7pt As Font = New Font("Times New Roman", 7)
        Dim font8pt As Font = New Font("Times New Roman", 8)
        Dim font9Corsi As Font = New Font("Times New Roman", 9, FontStyle.Italic)
        Dim font11corsi As Font = New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontc As Font = New Font("Times New Roman", 9)
        Dim fontc2 As Font = New Font("Times New Roman", 12)
        Dim fontBold8 As Font = New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fontBold9 As Font = New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontBold10 As Font = New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontBold28 As Font = New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fontBold30 As Font = New Font("Times New Roman", 30, FontStyle.Bold)
        Dim font11 As Font = New Font("Times New Roman", 11)
        Dim font10 As Font = New Font("Times New Roman", 10)

        Dim fontarialbolditalic12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontArialBold11 As Font = New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontArialBold12 As Font = New Font("Times New Roman", 12, FontStyle.Bold)
        Dim fontArialBIU12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)

        Dim font13 As Font = New Font("Times New Roman", 13)
        Dim fontt1 As Font = New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim PenRect As New Pen(Color.Black, 0.5)

        ' The title band here starts 20 units below the page top, lower than in the other two
        ' registers.
        Dim rectTitolo As Rectangle = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 20, e.PageBounds.Right, 30)
        Dim format As StringFormat = New StringFormat
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        Dim nTotlineV As Integer = e.MarginBounds.Right - 10
        Dim nLeftPoint As Integer = e.MarginBounds.Left + 10
        Dim nlarghezzatotale As Integer = (e.MarginBounds.Width - 20)
        ' Same rounding as elsewhere: a usable width of 607 gives nLarghezzaSinistra 304, which
        ' moves the signature block to x = 504.
        Dim nLarghezzaSinistra As Integer = nlarghezzatotale / 2
        Dim nNumerolezioni As Integer = 25

        e.Graphics.DrawString("CORSO PER IL RECUPERO PUNTI PER LA PATENTE DI GUIDA DELLA CATEGORIA ___________________", font10, Brushes.Black, rectTitolo, format)

        ' Each check box is a 20×20 square at y 75 with its label 30 units to the right and 5
        ' units lower, so the text sits inside the box height; r1052 is reused for the second box.
        Dim r1052 As Rectangle = New Rectangle(420, 75, 20, 20)
        e.Graphics.DrawRectangle(PenRect, r1052)
        r1052 = New Rectangle(600, 75, 20, 20)
        e.Graphics.DrawString("LEZIONE REGOLARE", fontc, Brushes.Black, (420 + 30), 80)
        e.Graphics.DrawRectangle(PenRect, r1052)
        e.Graphics.DrawString("LEZIONE DI RECUPERO", fontc, Brushes.Black, (600 + 30), 80)
        e.Graphics.DrawString("DATA LEZIONE   ____/____/_______", fontc, Brushes.Black, 60, 80)
        e.Graphics.DrawString("ORA INIZIO   _____:_____".ToUpper, fontc, Brushes.Black, 60, 110)
        e.Graphics.DrawString("ORA FINE   _____:_____".ToUpper, fontc, Brushes.Black, 230, 110)

        e.Graphics.DrawString("DOCENTE __________________________________________________", fontc, Brushes.Black, 60, 140)
        e.Graphics.DrawString("ARGOMENTO _________________________________________________________________________________________", fontc, Brushes.Black, 60, 170)

        Dim nLineaiz As Integer = 210
        ' The rectangle is 35 + 25 × 25 = 660 tall, so it spans 210 to 870, matching the fixed
        ' column dividers that stop at 870; the header row is 35 tall and closed by the line at
        ' 245.
        Dim r8552 As Rectangle = New Rectangle(60, nLineaiz, 700, 35 + (25 * nNumerolezioni))  'stampa rettangolo 
        e.Graphics.DrawRectangle(PenRect, r8552)
        e.Graphics.DrawLine(PenRect, 60, 245, 750, 245)

        ' The dividers split the table into number (60–90), candidate name (90–440), entry
        ' signature (440–600) and exit signature (600 to the right edge at 760).
        e.Graphics.DrawLine(PenRect, 90, 210, 90, 870)

        e.Graphics.DrawLine(PenRect, 440, 210, 440, 870)

        e.Graphics.DrawLine(PenRect, 600, 210, 600, 870)

        e.Graphics.DrawString("N°", fontc, Brushes.Black, 60 + 3, 210 + 10)
        e.Graphics.DrawString("COGNOME E NOME CANDIDATO", fontc, Brushes.Black, 90 + 5, 210 + 10)
        e.Graphics.DrawString("FIRMA INGRESSO", fontc, Brushes.Black, 440 + 25, 210 + 10)
        e.Graphics.DrawString("FIRMA USCITA", fontc, Brushes.Black, 600 + 30, 210 + 10)

        Dim nIncremRigaMedia As Integer = 25
        ' Row n is numbered at 232 + 25n and closed by a line at 245 + 25n, e.g. row 1 at 257 and
        ' 270. Row 25 exits before drawing its line because the rectangle's bottom edge at 870
        ' already closes it.
        For nNum As Integer = 1 To 25

            e.Graphics.DrawString(nNum.ToString.Trim, fontc, Brushes.Black, 60 + 5, 225 + 7 + nIncremRigaMedia)
            If nNum = 25 Then
                Exit For
            Else
                e.Graphics.DrawLine(PenRect, 60, 235 + nIncremRigaMedia + 10, 750 + 10, 235 + nIncremRigaMedia + 10)

            End If

            nIncremRigaMedia = nIncremRigaMedia + 25
        Next

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font8pt, Brushes.Black, 600, 1120)
        ' The absence note sits just below the table bottom at 870.
        e.Graphics.DrawString("L'eventuale assenza deve essere annotata sulla casella relativa alla firma in entrata.", fontc, Brushes.Black, 60, 880)

        e.Graphics.DrawString("Il responsabile del corso", fontc, Brushes.Black, 200 + nLarghezzaSinistra, 910)
        e.Graphics.DrawString("(o docente da lui delegato)", fontc, Brushes.Black, 192 + nLarghezzaSinistra, 930)
        e.Graphics.DrawString("____________________________", fontc, Brushes.Black, 170 + nLarghezzaSinistra, 990)
        e.Graphics.DrawString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim, fontc, Brushes.Black, 60, 1100)


        ' Same zero-based last-page rule as the collective register.
        If nNumpagina = nNumPagine - 1 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        '----------------------------------------------------------------------
        font7pt.Dispose()
        font8pt.Dispose()
        fontc.Dispose()
        font10.Dispose()
        fontBold10.Dispose()
        fontarialbolditalic12.Dispose()
        fontArialBIU12.Dispose()
        fontt1.Dispose()
        font9Corsi.Dispose()
        font11corsi.Dispose()
        fontc2.Dispose()
        fontBold8.Dispose()
        fontBold9.Dispose()
        fontBold28.Dispose()
        fontBold30.Dispose()
        font11.Dispose()
        fontArialBold11.Dispose()
        fontArialBold12.Dispose()
        font13.Dispose()
        PenRect.Dispose()
        format.Dispose()

        font7pt = Nothing
        font8pt = Nothing
        fontc = Nothing
        font10 = Nothing
        fontBold10 = Nothing
        fontarialbolditalic12 = Nothing
        fontArialBIU12 = Nothing
        fontt1 = Nothing

        Return e
    End Function

    ''' <summary>
    ''' Draws one page of an individual practical-lesson register for a single trainee. It has a
    ''' header for register number, surname and name, a column heading band, then 15 two-part
    ''' entries. Each entry has a data strip for duration, date, start, end, teacher and signatures,
    ''' and a topic strip below it. Positions are fixed except the right table edge, taken from
    ''' PageBounds.Right, and the signature block, shifted by half the usable margin width.
    ''' </summary>
    Public Function staregistroI(e As PrintPageEventArgs, sTipoCorso As String, nNumerazione As Integer,
                                 nNumpagina As Integer, nNumPagine As Integer) As PrintPageEventArgs
        'STAMPA IL REGISTRO LEZIONI INDIVIDUALI
        On Error Resume Next

        Dim font7pt As Font = New Font("Times New Roman", 7)
        Dim font8pt As Font = New Font("Times New Roman", 8)
        Dim font9Corsi As Font = New Font("Times New Roman", 9, FontStyle.Italic)
        Dim font11corsi As Font = New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontc As Font = New Font("Times New Roman", 9)
        Dim fontc2 As Font = New Font("Times New Roman", 12)
        Dim fontBold8 As Font = New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fontBold9 As Font = New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontBold10 As Font = New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontBold28 As Font = New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fontBold30 As Font = New Font("Times New Roman", 30, FontStyle.Bold)
        Dim font11 As Font = New Font("Times New Roman", 11)
        Dim font10 As Font = New Font("Times New Roman", 10)

        Dim fontarialbolditalic12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontArialBold11 As Font = New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontArialBold12 As Font = New Font("Times New Roman", 12, FontStyle.Bold)
        Dim fontArialBIU12 As Font = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)

        Dim font13 As Font = New Font("Times New Roman", 13)
        Dim fontt1 As Font = New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim PenRect As New Pen(Color.Black, 0.5)
        Dim MiaA4 As New SizeF

        Dim rectTitolo As Rectangle = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 10, e.PageBounds.Right, 30)
        Dim format As StringFormat = New StringFormat
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        Dim nTotlineV As Integer = e.MarginBounds.Right - 10
        Dim nLeftPoint As Integer = e.MarginBounds.Left + 10
        Dim nlarghezzatotale As Integer = (e.MarginBounds.Width - 20)
        Dim nCorrXdx As Integer = nlarghezzatotale / 2

        e.Graphics.DrawString("CORSO DI FORMAZIONE INIZIALE - PRATICA -    LEZIONI INDIVIDUALI", font10, Brushes.Black, rectTitolo, format)


        e.Graphics.DrawLine(PenRect, (e.PageBounds.Left + 20), e.PageBounds.Top + 33, (e.PageBounds.Right - 40), e.PageBounds.Top + 32)
        e.Graphics.DrawString("N° REGISTRO ________   COGNOME  _____________________________________     NOME ____________________________________  ", fontc, Brushes.Black, 40, 60)
        e.Graphics.DrawLine(PenRect, (e.PageBounds.Left + 40), 100, (e.PageBounds.Right - 30), 100)
        e.Graphics.DrawLine(PenRect, (e.PageBounds.Left + 40), 145, (e.PageBounds.Right - 30), 145)
        e.Graphics.DrawString("DURATA", fontc, Brushes.Black, 40 + 2, 115)
        e.Graphics.DrawString("ORE", fontc, Brushes.Black, 40 + 13, 115 + 17)
        e.Graphics.DrawString("DATA", fontc, Brushes.Black, 120, 115)
        e.Graphics.DrawString("LEZIONE", fontc, Brushes.Black, 110, 115 + 17)
        e.Graphics.DrawString("ORA", fontc, Brushes.Black, 158 + 40, 115)
        e.Graphics.DrawString("INIZIO", fontc, Brushes.Black, 152 + 40, 115 + 17)
        e.Graphics.DrawString("ORA", fontc, Brushes.Black, 222 + 40, 115)
        e.Graphics.DrawString("FINE", fontc, Brushes.Black, 222 + 40, 115 + 17)
        e.Graphics.DrawString("DOCENTE", fontc, Brushes.Black, 273 + 40, 115)
        ' The left edge at 40, the duration column divider at 99 and the right edge run the full
        ' table height to 900, while the inner dividers are drawn only inside each entry's data
        ' strip, leaving the topic strip open.
        e.Graphics.DrawLine(PenRect, 40, 100, 40, 900)
        e.Graphics.DrawLine(PenRect, 99, 100, 99, 900)
        e.Graphics.DrawLine(PenRect, 185, 100, 185, 174)
        e.Graphics.DrawLine(PenRect, 245, 100, 245, 174)
        e.Graphics.DrawLine(PenRect, 290 + 20, 100, 290 + 20, 174)
        e.Graphics.DrawLine(PenRect, 500, 100, 500, 174)
        ' The 645 divider is split into two pieces so that the gap from 120 to 150 leaves room for
        ' the 8-point note at y 132, which starts at 520 and runs past 645.
        e.Graphics.DrawLine(PenRect, 645, 100, 645, 120)
        e.Graphics.DrawLine(PenRect, 645, 150, 645, 174)
        e.Graphics.DrawLine(PenRect, (e.PageBounds.Right - 40), 100, (e.PageBounds.Right - 40), 900)
        e.Graphics.DrawString("FIRMA INGRESSO", fontc, Brushes.Black, 520, 115)
        e.Graphics.DrawString("o n°. attestazione libretto lezioni pratiche 'fuori sede' ", font8pt, Brushes.Black, 520, 132)
        e.Graphics.DrawString("FIRMA USCITA", fontc, Brushes.Black, 670, 115)
        ' The first entry is drawn outside the loop: its data strip runs from 145 to 174 and its
        ' topic strip from 174 to 197, and the duration blank sits in the topic strip.
        e.Graphics.DrawString("_______", fontc, Brushes.Black, 40 + 3, 175)
        e.Graphics.DrawString("___/___/______", fontc, Brushes.Black, 99 + 1, 158)
        e.Graphics.DrawString("____:____", fontc, Brushes.Black, 185, 158)
        e.Graphics.DrawString("____:____", fontc, Brushes.Black, 250, 158)

        e.Graphics.DrawString("Argomento :", fontc, Brushes.Black, 105, 183)
        e.Graphics.DrawLine(PenRect, 100, 174, (e.PageBounds.Right - 40), 174)
        e.Graphics.DrawLine(PenRect, 40, 197, (e.PageBounds.Right - 40), 197)

        ' Entry k of the loop has its data strip from 197 + 50k to 224 + 50k and its topic strip
        ' down to 247 + 50k. The last entry, k = 13, therefore closes at 897, just inside the
        ' outer lines that end at 900, giving 15 entries per page with the first one.
        Dim nIncremRiga As Integer = 0
        For nNumriga As Integer = 0 To 13
            e.Graphics.DrawString("___/___/______", fontc, Brushes.Black, 99 + 1, 208 + nIncremRiga)
            e.Graphics.DrawString("____:____", fontc, Brushes.Black, 185, 208 + nIncremRiga)
            e.Graphics.DrawString("____:____", fontc, Brushes.Black, 250, 208 + nIncremRiga)
            e.Graphics.DrawString("_______", fontc, Brushes.Black, 40 + 3, 225 + nIncremRiga)
            e.Graphics.DrawString("Argomento :", fontc, Brushes.Black, 105, 233 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 100, 224 + nIncremRiga, (e.PageBounds.Right - 40), 224 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 40, 247 + nIncremRiga, (e.PageBounds.Right - 40), 247 + nIncremRiga)
            ' Each pass repeats the five inner dividers for its own data strip only, so the topic
            ' line stays a single open field from x 100 to the right edge.
            e.Graphics.DrawLine(PenRect, 185, 197 + nIncremRiga, 185, 224 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 245, 197 + nIncremRiga, 245, 224 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 290 + 20, 197 + nIncremRiga, 290 + 20, 224 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 500, 197 + nIncremRiga, 500, 224 + nIncremRiga)
            e.Graphics.DrawLine(PenRect, 645, 197 + nIncremRiga, 645, 224 + nIncremRiga)

            nIncremRiga = nIncremRiga + 50
        Next

        e.Graphics.DrawString("Il responsabile del corso", fontc, Brushes.Black, (200 + nCorrXdx), 1000)
        e.Graphics.DrawString("(o docente da lui delegato)", fontc, Brushes.Black, (192 + nCorrXdx), 1020)
        e.Graphics.DrawString("____________________________", fontc, Brushes.Black, (170 + nCorrXdx), 1080)
        e.Graphics.DrawString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim, fontc, Brushes.Black, 50, 1100)
        ' The page label is measured so the bold " - P -" marker follows it directly; a label 50
        ' units wide would place the marker at x 100.
        MiaA4 = e.Graphics.MeasureString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim, fontc)
        e.Graphics.DrawString(" - P -", fontBold9, Brushes.Black, 50 + MiaA4.Width, 1100)
        ' The rotation maps local (x, y) to page (5 + y, 1050 − x), so the 7-point line drawn at
        ' local (7, 7) starts at page (12, 1043) and reads upward along the left edge.
        e.Graphics.TranslateTransform(5, 1050)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font7pt, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()


        ' Same zero-based last-page rule as the other two registers.
        If nNumpagina = nNumPagine - 1 Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        '----------------------------------------------------------------------
        font7pt.Dispose()
        font8pt.Dispose()
        fontc.Dispose()
        font10.Dispose()
        fontBold10.Dispose()
        fontarialbolditalic12.Dispose()
        fontArialBIU12.Dispose()
        fontt1.Dispose()
        font9Corsi.Dispose()
        font11corsi.Dispose()
        fontc2.Dispose()
        fontBold8.Dispose()
        fontBold9.Dispose()
        fontBold28.Dispose()
        fontBold30.Dispose()
        font11.Dispose()
        fontArialBold11.Dispose()
        fontArialBold12.Dispose()
        font13.Dispose()
        PenRect.Dispose()
        format.Dispose()

        font7pt = Nothing
        font8pt = Nothing
        fontc = Nothing
        font10 = Nothing
        fontBold10 = Nothing
        fontarialbolditalic12 = Nothing
        fontArialBIU12 = Nothing
        fontt1 = Nothing

        ' Returns the argument object it received, now carrying the HasMorePages decision for the
        ' caller.
        Return e
    End Function


End Module
