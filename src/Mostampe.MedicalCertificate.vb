' Draws a one-page Italian medical certificate for driving fitness onto the page passed in by a
' PrintDocument PrintPage event. The single function first lays out a header from its string
' arguments, then fixed form text, ruled separators and boxes, and then overprints personal and
' identity-document values read late-bound from controls on formcall. The checkbox
' Stampe.staautentica decides whether a photo-authentication block is added. Fonts and pens are
' created on every call and disposed before returning, and HasMorePages is cleared so the print
' job ends after this page.
Imports iTextSharp.text.pdf

Partial Module Mostampe

    ''' <summary>
    ''' Returns the same event-args object it drew on. sRich is printed after each "per" line.
    ''' sPatRich, or spatdup when spatdup is not blank, is printed with sPatRichlettera beside it.
    ''' formcall is late-bound and must expose the controls named below (cog, Nom, tipdoc, Ndoc,
    ''' rildoc, luogodoc, SESSO, STAEST, Loce, Locn, PROVN, datn, codmed).
    ''' </summary>
    Public Function certmedico(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sRich As String, ByVal sDictMedico As String, ByVal sPatRich As String, ByVal sPatRichlettera As String, ByVal spatdup As String, ByVal formcall As Object) As System.Drawing.Printing.PrintPageEventArgs
        ' Any failing statement, for example a member missing from formcall, is skipped and
        ' drawing continues, so a page can print partly filled without the caller seeing an error.
        On Error Resume Next
        ' The font names do not match their sizes: oFontNormal11 is 9 pt, oFont9c is 16 pt bold,
        ' and ofontdic is the 10 pt bold used for every filled-in value.
        Dim oFontSmall As New Font("Times New Roman", 7, FontStyle.Regular)
        Dim oFontSmallBold As New Font("Times New Roman", 7, FontStyle.Bold)
        Dim oFontNormal11 As New Font("Times New Roman", 9, FontStyle.Regular)
        Dim oFont11 As New Font("Times New Roman", 11, FontStyle.Regular)
        Dim oFont9bi As New Font("Times New Roman", 9, FontStyle.Italic Or FontStyle.Bold)
        Dim oFont9c As New Font("Times New Roman", 16, FontStyle.Bold)
        Dim ofontdic As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim oFonttito2 As New Font("Times New Roman", 15, FontStyle.Underline Or FontStyle.Bold)
        Dim oFonttito4 As New Font("Times New Roman", 12, FontStyle.Underline Or FontStyle.Bold)
        Dim oFonttito3 As New Font("Times New Roman", 26, FontStyle.Underline Or FontStyle.Bold)
        Dim oFont10 As New Font("Times New Roman", 10, FontStyle.Regular)
        Dim oFont13ns As New Font("Times New Roman", 13, FontStyle.Regular)
        Dim oFont13 As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim oFont12b As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim oFont12 As New Font("Times New Roman", 12, FontStyle.Regular)
        Dim oFont11b As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim urect As Rectangle

        ' The left box holds the "FOTO" label drawn at (70,180). The right box holds "MARCA DA
        ' BOLLO" at (600,200). Coordinates are in the Graphics' default page units.
        urect = New Rectangle(25, 100, 140, 180)
        e.Graphics.DrawRectangle(Pens.Black, urect)
        urect = New Rectangle(570, 140, 190, 140)
        e.Graphics.DrawRectangle(Pens.Black, urect)

        '------------------------------------------------------------------------------------------
        Dim mypen As New Pen(Color.Black, 0.5)
        Dim spaziorid = 25
        Dim spaziofor = 25
        Dim spaziosuper = 25
        ' The usable width is the printable width less the left and right margins. For a printable
        ' width of 800 this gives 750. The Single width is converted to Integer.
        Dim mywidth As Integer = e.PageSettings.PrintableArea.Width - (spaziofor + spaziorid)
        If e.PageSettings.PrintableArea.Width = 0 Then mywidth = e.PageBounds.Width - (spaziofor + spaziorid) ' Mono gives no printable area: the page's width
        ' This is a header band 30 high at the top-left margin. strpnt centers text vertically
        ' inside the band.
        Dim urettangolo As New Rectangle(spaziorid, spaziosuper, mywidth, 30)
        Dim strpnt As New StringFormat With {
            .Alignment = StringAlignment.Near,
            .LineAlignment = StringAlignment.Center
        }
        Dim mydim As New SizeF
        ' The title is measured so that the following "per" text starts exactly where the title
        ' ends.
        mydim = e.Graphics.MeasureString("CERTIFICATO MEDICO", oFont9c)
        e.Graphics.DrawString("CERTIFICATO MEDICO", oFont9c, Brushes.Black, urettangolo, strpnt)
        Dim mydim2 As New SizeF
        ' The height of mydim2 pushes the second header line down by one line of 12 pt text. Its
        ' width is used below to place the letter.
        mydim2 = e.Graphics.MeasureString("per _________________________", oFont12)
        urettangolo = New Rectangle(spaziorid + mydim.Width, spaziosuper, mywidth, 30)
        e.Graphics.DrawString("per _________________________", oFont12, Brushes.Black, urettangolo, strpnt)
        ' The value is placed 35 units after the start of "per" so that it sits on the underline.
        ' The Single sums are converted to Integer by the Rectangle constructor.
        urettangolo = New Rectangle(spaziorid + mydim.Width + 35, spaziosuper, mywidth, 30)
        e.Graphics.DrawString(sRich, oFont12b, Brushes.Black, urettangolo, strpnt)
        ' When spatdup is blank, sPatRich is printed. Otherwise spatdup is printed in its place,
        ' with a wider, wrapping box for the letter.
        If spatdup.Trim = "" Then
            urettangolo = New Rectangle(spaziorid + mydim.Width, spaziosuper + mydim2.Height, mywidth, 30)
            e.Graphics.DrawString(sPatRich, oFont12, Brushes.Black, urettangolo, strpnt)
            Dim mydim3 As New SizeF
            mydim3 = e.Graphics.MeasureString(sPatRich, oFont12)
            ' The letter's x-position adds the two measured widths plus a 15 gap. For example, if
            ' "per ___" measures 200 and sPatRich measures 60, the letter starts at x=300.
            urettangolo = New Rectangle(spaziorid + mydim2.Width + mydim3.Width + 15, spaziosuper + mydim2.Height, mywidth, 30)
            e.Graphics.DrawString(sPatRichlettera, oFont9c, Brushes.Black, urettangolo, strpnt)
            ' A second, smaller copy of the same values goes beside the judgement line at y 790,
            ' to the right of "IDONEO/NON IDONEO".
            e.Graphics.DrawString("per _________________________", oFontNormal11, Brushes.Black, 310, 790)
            e.Graphics.DrawString(sPatRich, oFontNormal11, Brushes.Black, 485, 790)
            mydim3 = e.Graphics.MeasureString(sPatRich, oFontNormal11)
            e.Graphics.DrawString(sRich, ofontdic, Brushes.Black, 335, 788)

            ' strpnt is shared, so switching to top-left alignment here anchors the letter at the
            ' top of its 60-high box instead of centering it.
            strpnt.Alignment = StringAlignment.Near
            strpnt.LineAlignment = StringAlignment.Near
            urettangolo = New Rectangle(480 + mydim3.Width, 785, 100, 60)
            e.Graphics.DrawString(sPatRichlettera, oFonttito4, Brushes.Black, urettangolo, strpnt)
        Else
            urettangolo = New Rectangle(spaziorid + mydim.Width, spaziosuper + mydim2.Height, mywidth, 30)
            e.Graphics.DrawString(spatdup, oFont12, Brushes.Black, urettangolo, strpnt)
            Dim mydim3 As New SizeF
            mydim3 = e.Graphics.MeasureString(spatdup, oFont12)
            strpnt.LineAlignment = StringAlignment.Near
            ' The box width is cut by the space already used, so a long sPatRichlettera wraps
            ' within the page. The height of 90 leaves room for several lines, and top alignment
            ' makes the wrapping start at the header line.
            urettangolo = New Rectangle(spaziorid + mydim2.Width + mydim3.Width + 15, spaziosuper + mydim2.Height + 1, mywidth - (mydim2.Width + mydim3.Width + 15), 90)
            e.Graphics.DrawString(sPatRichlettera, oFont9c, Brushes.Black, urettangolo, strpnt)
            e.Graphics.DrawString("per __________________________", oFontNormal11, Brushes.Black, 312, 790)
            e.Graphics.DrawString(sRich, ofontdic, Brushes.Black, 335, 788)
            e.Graphics.DrawString(spatdup, oFontNormal11, Brushes.Black, 312, 808)
            ' The box runs from x=510 to the usable width. For example, a usable width of 750
            ' gives a box 240 wide.
            urettangolo = New Rectangle(510, 804, mywidth - 510, 90)
            e.Graphics.DrawString(sPatRichlettera, oFont13, Brushes.Black, urettangolo, strpnt)
        End If

        ' sDictMedico is drawn unwrapped, just below the photo and stamp boxes.
        e.Graphics.DrawString(sDictMedico, oFontNormal11, Brushes.Black, 25, 320)

        ' The origin moves to (3,650) and is rotated 270 degrees, so the credit line runs
        ' bottom-to-top up the left edge. ResetTransform must follow, or every later coordinate
        ' would be rotated.
        e.Graphics.TranslateTransform(3, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", oFontNormal11, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()
        e.Graphics.DrawString("FOTO", oFont10, Brushes.Black, 70, 180)
        e.Graphics.DrawString("MARCA DA BOLLO", oFont10, Brushes.Black, 600, 200)
        ' This block is drawn only when the checkbox on the Stampe form is ticked. The values
        ' below are overprinted onto its underscores at fixed x-positions.
        If Stampe.staautentica.Checked = True Then
            e.Graphics.DrawString("--- AUTENTICAZIONE FOTO ---", oFontSmallBold, Brushes.Black, 175, 205)
            e.Graphics.DrawString("Ai sensi dell'art. 34 del D.P.R. n. 445/2000, si autentica la foto, apposta sul presente certificato,", oFontSmall, Brushes.Black, 175, 220)
            e.Graphics.DrawString("di ___________________________________________________________________________", oFontSmall, Brushes.Black, 175, 235)
            e.Graphics.DrawString("identificato tramite _________________________________ N° _________________________ ", oFontSmall, Brushes.Black, 175, 250)
            e.Graphics.DrawString("emesso/a il ___________ da ______________________________________________________", oFontSmall, Brushes.Black, 175, 265)
            e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, oFontSmallBold, Brushes.Black, 195, 235)
            ' An index of 0 is treated like no selection, so the first list entry never prints.
            ' The same rule applies to STAEST and PROVN.
            If formcall.tipdoc.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.tipdoc.SelectedItem, oFontSmallBold, Brushes.Black, 280, 250)
            e.Graphics.DrawString(formcall.Ndoc.Text, oFontSmallBold, Brushes.Black, 435, 250)
            ' The date is printed only when the control does not show its blank mask pattern.
            If formcall.rildoc.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.rildoc.MyDate.Text, oFontSmallBold, Brushes.Black, 225, 265)
            e.Graphics.DrawString(formcall.luogodoc.Text, oFontSmallBold, Brushes.Black, 292, 265)
        End If
        ' Only the exact item "DONNA" selects the feminine wording. Any other value, or no
        ' selection, prints the masculine wording.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("Si certifica che la S.ra ", oFont10, Brushes.Black, 25, 370)
            ' When an STAEST entry is chosen, the birth line omits the "Prov." slot, because the
            ' province combo is not printed in that case.
            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", oFont10, Brushes.Black, 25, 395)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ )  il _____________", oFont10, Brushes.Black, 25, 395)
            End If
        Else
            e.Graphics.DrawString("Si certifica che il Sig. ", oFont10, Brushes.Black, 25, 370)
            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", oFont10, Brushes.Black, 25, 395)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ )  il _____________", oFont10, Brushes.Black, 25, 395)
            End If
        End If

        ' This thin rule underlines the name written at y 370.
        e.Graphics.DrawLine(mypen, 155, 384, 776, 384)

        e.Graphics.DrawString("documento di riconoscimento __________________________________ N° _______________________ rilasciato il  __________", oFont10, Brushes.Black, 25, 420)
        e.Graphics.DrawString("rilasciato da  ______________________________________________________    ha statura di MT _______ e peso di KG _____", oFont10, Brushes.Black, 25, 445)
        ' The thin pen is replaced by a 2-wide pen for the section separators. That last pen is
        ' disposed after drawing.
        mypen.Dispose()
        mypen = New Pen(Color.Black, 2)
        e.Graphics.DrawLine(mypen, 25, 463, 776, 463)
        ' These are fixed declaration lines spaced 15 units apart between the two thick rules at
        ' 463 and 525.
        e.Graphics.DrawString("Non presenta sintomi che la rilevino fare abuso di bevande alcoliche od essere in stato di dipendenza da sostanze psicotrope o che comunque", oFontNormal11, Brushes.Black, 25, 465)
        e.Graphics.DrawString("alterino lo stato psico-fisico della persona. E' esente da malattie della conformazione e dello sviluppo, e da malattie fisiche o psichiche", oFontNormal11, Brushes.Black, 25, 480)
        e.Graphics.DrawString("clinicamente rilevabili, deficienze organiche o minorazioni anatomiche e/o funzionali che possano comunque pregiudicare la sicurezza della", oFontNormal11, Brushes.Black, 25, 495)
        e.Graphics.DrawString("guida di quei tipi di veicoli ai quali la patente abilita.", oFontNormal11, Brushes.Black, 25, 510)
        e.Graphics.DrawLine(mypen, 25, 525, 776, 525)
        e.Graphics.DrawString("Possiede :", oFont10, Brushes.Black, 25, 530)
        e.Graphics.DrawString("acuità visiva NATURALE / CORRETTA  in visione ", oFontNormal11, Brushes.Black, 25, 555)
        e.Graphics.DrawString(" occhio destro _________/10", oFontNormal11, Brushes.Black, 330, 555)
        e.Graphics.DrawString(" occhio sinistro ________/10", oFontNormal11, Brushes.Black, 550, 555)
        e.Graphics.DrawString("sensibilità al contrasto :", oFont10, Brushes.Black, 25, 585)
        e.Graphics.DrawString("visione crepuscolare :", oFont10, Brushes.Black, 260, 585)
        e.Graphics.DrawString("sensibilità all'abbagliamento :", oFont10, Brushes.Black, 495, 585)

        ' The results are preset: fixed bold words printed beside their labels, not values taken
        ' from formcall.
        e.Graphics.DrawString("idoneo", ofontdic, Brushes.Black, 165, 585)
        e.Graphics.DrawString("sufficiente", ofontdic, Brushes.Black, 390, 585)
        e.Graphics.DrawString("idonea", ofontdic, Brushes.Black, 665, 585)

        e.Graphics.DrawString("tempo di recupero all'abbagliamento :", oFont10, Brushes.Black, 25, 613)
        e.Graphics.DrawString("sufficiente", ofontdic, Brushes.Black, 240, 613)
        e.Graphics.DrawString("campo visivo :", oFont10, Brushes.Black, 365, 613)
        e.Graphics.DrawString("sufficiente", ofontdic, Brushes.Black, 453, 613)
        e.Graphics.DrawString("visione monoculare/binoculare ", oFont10, Brushes.Black, 550, 613)

        e.Graphics.DrawLine(mypen, 25, 637, 776, 637)
        e.Graphics.DrawString("Percepisce la voce di conversazione   con / senza protesi acustica   monoaurale / biaurale", oFont10, Brushes.Black, 25, 642)
        e.Graphics.DrawString("a destra  _________________  metri; a sinistra   _________________  metri", oFont10, Brushes.Black, 25, 667)
        e.Graphics.DrawLine(mypen, 25, 690, 776, 690)
        e.Graphics.DrawString("Possiede tempi di reazione a stimoli semplici / complessi (misure in decili) :", oFontNormal11, Brushes.Black, 25, 695)
        ' There are two rapidity/regularity column pairs per stimulus row, matching the "semplici
        ' / complessi" heading.
        e.Graphics.DrawString("Stimoli luminosi            rapidità  _________      regolarità __________            rapidità _________     regolarità _________", oFontNormal11, Brushes.Black, 55, 720)
        e.Graphics.DrawString("Stimoli acustici            rapidità  _________      regolarità __________            rapidità _________     regolarità _________", oFontNormal11, Brushes.Black, 60, 745)
        e.Graphics.DrawLine(mypen, 25, 765, 776, 765)
        e.Graphics.DrawString("In coseguenza si giudica ", oFontNormal11, Brushes.Black, 24, 790)
        e.Graphics.DrawString("IDONEO/NON IDONEO ", ofontdic, Brushes.Black, 155, 790)
        ' These 35x20 squares are tick boxes for the two driving obligations.
        urect = New Rectangle(30, 835, 35, 20)
        e.Graphics.DrawRectangle(Pens.Black, urect)
        e.Graphics.DrawString("Obbligo di occhiali/lenti a contatto durante la guida ", oFont10, Brushes.Black, 70, 840)
        urect = New Rectangle(30, 880, 35, 20)
        e.Graphics.DrawRectangle(Pens.Black, urect)
        e.Graphics.DrawString("Obbligo di apparecchio acustico durante la guida ", oFont10, Brushes.Black, 70, 885)
        e.Graphics.DrawString("Osservazioni : ________________________________________________________________________________________ ", ofontdic, Brushes.Black, 25, 925)
        e.Graphics.DrawString("_____________________________________________________________________________________________________ ", ofontdic, Brushes.Black, 25, 955)

        ' The birth place is written over the underscores on the y 395 line. With STAEST chosen,
        ' it shows Loce followed by the STAEST item in parentheses, or only the item if Loce is
        ' blank.
        If formcall.STAEST.SelectedIndex > 0 Then
            If Trim(formcall.Loce.Text) <> "" Then
                e.Graphics.DrawString(formcall.Loce.Text & " (" & formcall.STAEST.SelectedItem & ")", ofontdic, Brushes.Black, 91, 395)
            Else
                e.Graphics.DrawString(formcall.STAEST.SelectedItem, ofontdic, Brushes.Black, 91, 395)
            End If
        Else
            If formcall.Locn.Text <> "" Then
                e.Graphics.DrawString(formcall.Locn.Text, ofontdic, Brushes.Black, 91, 395)
            End If
            ' The province goes into the "Prov. ( _____ )" slot at x 615, which exists only in the
            ' non-STAEST wording.
            If formcall.PROVN.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.PROVN.SelectedItem, ofontdic, Brushes.Black, 615, 395)
        End If
        ' Surname and name are separated by two spaces and follow the "Si certifica che" prefix at
        ' x 165.
        e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, ofontdic, Brushes.Black, 165, 370)
        If formcall.datn.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.datn.MyDate.Text, ofontdic, Brushes.Black, 690, 395)

        ' These are the same document fields as the authentication block, printed larger on the y
        ' 420 and y 445 lines.
        If formcall.tipdoc.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.tipdoc.SelectedItem, ofontdic, Brushes.Black, 208, 420)
        e.Graphics.DrawString(formcall.Ndoc.Text, ofontdic, Brushes.Black, 460, 420)
        If formcall.rildoc.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.rildoc.MyDate.Text, ofontdic, Brushes.Black, 690, 420)
        e.Graphics.DrawString(formcall.luogodoc.Text, ofontdic, Brushes.Black, 100, 445)

        ' The issue date, signature caption and signature rule are placed near the foot of the
        ' page.
        e.Graphics.DrawString("Rilasciato il ____________________ ", oFont10, Brushes.Black, 25, 1070)
        e.Graphics.DrawString("TIMBRO E FIRMA DEL MEDICO", oFont10, Brushes.Black, 500, 1000)
        e.Graphics.DrawLine(Pens.Black, 450, 1090, 740, 1090)

        ' The register-code caption and value appear only when codmed has non-blank text.
        If Trim(formcall.codmed.Text) <> "" Then
            e.Graphics.DrawString("Cod. Iscriz. Albo :", oFont10, Brushes.Black, 270, 1110)
            e.Graphics.DrawString(formcall.codmed.Text, ofontdic, Brushes.Black, 375, 1110)
        End If

        ' Clearing this tells the PrintDocument that the certificate is complete on this single
        ' page.
        e.HasMorePages = False

        ' Every font created at the top is disposed here, because new ones are built on each call.
        For Each oFnt As Font In New Font() {oFontSmall, oFontSmallBold, oFontNormal11, oFont11, oFont9bi, oFont9c, ofontdic, oFonttito2, oFonttito4, oFonttito3, oFont10, oFont13ns, oFont13, oFont12b, oFont12, oFont11b}
            oFnt.Dispose()
        Next
        mypen.Dispose()

        ' The caller receives the same object it passed in, with HasMorePages now False.
        Return e
    End Function

End Module
