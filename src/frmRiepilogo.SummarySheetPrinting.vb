' Prints a one-page summary sheet for a single registration, using the values currently shown in
' the form's controls, as the PrintPage handler of documentodastampare. The page is drawn top to
' bottom at fixed coordinates: a centred title, the personal and residence block, then one or more
' type-specific sections chosen by keywords in tipoiscr.Text, and last a footer of images built by
' Code128 from surname, name, tax code and held licence number. Two locals carry state from
' section to section. somm is a vertical offset that grows when a payment-slip row is added,
' pushing later rows, the ruled lines and the footer down. sz holds a measured text width so that
' labels can follow values of varying length. Each section test is a separate If, so when
' tipoiscr.Text contains more than one keyword, several sections draw at overlapping positions and
' their order decides the final values of somm and sz.
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Partial Public Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called once for each printed page. Because On Error Resume Next is active, a failing
    ''' statement is skipped and drawing goes on with the next one. For example, Substring(0, 1) on
    ''' an empty sesso text, or a failed Code128 call, leaves that item missing from the sheet and
    ''' does not stop the printout.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' -- Set up required objects for GDI drawing.
        ' Create font.
        ' Set all other required variables.
        On Error Resume Next

        ' FontOrig is used only for the rotated margin line, and FontR only for the underscore
        ' line under the signature caption.
        Dim FontOrig As New Font("Times New Roman", 7)
        Dim FontR As New Font("Times New Roman", 8)

        ' Fonta (12 pt regular) is the face for every field label in this method. FontJ (10 pt
        ' bold) is used for every field value, and Fonti (13 pt bold underlined) for every section
        ' heading.
        Dim Fonta As New Font("Times New Roman", 12)
        Dim Fontc As New Font("Times New Roman", 11)
        Dim FontSmall As New Font("Times New Roman", 9)
        Dim FontNotaB As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim FontJ As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim Fontemail As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim FontSmallN As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim Fontg As New Font("Times New Roman", 10)
        ' Fonth is used only for the centred title at the top of the page.
        Dim Fonth As New Font("Times New Roman", 14, FontStyle.Bold)
        Dim Fonti As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim mypn As Pen
        ' This 0.5-width black pen is replaced by an identical new pen just before each section
        ' draws its ruled lines.
        mypn = New Pen(Color.Black, 0.5)
        ' FontOss draws the large "X" placed at the right end of the signature line.
        Dim FontOss As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        ' The band starts at y=20, is 25 units tall and is as wide as the paper, so the centred
        ' title below is centred across the full page width and not just across the printable
        ' margins.
        Dim rect1 As Rectangle = New Rectangle(0, 20, e.PageSettings.PaperSize.Width, 25)
        ' Centring on both axes places the title in the middle of rect1, both horizontally and
        ' vertically.
        Dim strat As New StringFormat
        strat.Alignment = StringAlignment.Center
        strat.LineAlignment = StringAlignment.Center
        ' The sheet type from tipoiscr is upper-cased only for the title. The keyword tests
        ' further down read tipoiscr.Text again, each in its own way.
        e.Graphics.DrawString("SCHEDA RIEPILOGATIVA - " & tipoiscr.Text.ToUpper, Fonth, Brushes.Black, rect1, strat)
        e.Graphics.DrawString("DATI ANAGRAFICI E DI RESIDENZA", Fonti, Brushes.Black, 20, 70)
        ' Labels go at the given y and their values 2 units lower (100 and 102 here). This pairing
        ' of a 12-point label with a 10-point bold value repeats on every row of the sheet.
        e.Graphics.DrawString("Nominativo ", Fonta, Brushes.Black, 20, 100)
        ' Surname and first name are printed together, separated by two spaces.
        e.Graphics.DrawString(cog.Text & "  " & Nom.Text, FontJ, Brushes.Black, 105, 102)

        e.Graphics.DrawString("Data Nasc. ", Fonta, Brushes.Black, 545, 100)
        e.Graphics.DrawString(datn.Text, FontJ, Brushes.Black, 620, 102)
        e.Graphics.DrawString("Sesso", Fonta, Brushes.Black, 700, 100)
        ' Only the first character of sesso is examined: "U" prints M and "D" prints F, and any
        ' other first letter prints nothing after the label.
        If sesso.Text.Substring(0, 1) = "U" Then
            e.Graphics.DrawString("M", FontJ, Brushes.Black, 745, 102)
        End If
        If sesso.Text.Substring(0, 1) = "D" Then
            e.Graphics.DrawString("F", FontJ, Brushes.Black, 745, 102)
        End If

        e.Graphics.DrawString("Luogo Nascita ", Fonta, Brushes.Black, 20, 125)
        ' Nascita is a scratch string reused for the birthplace, the residence place, the street
        ' address and the phone line. It is reset before each reuse so that no text carries over.
        Dim Nascita As String
        Nascita = Locn.Text
        ' The province is added in parentheses and the foreign code after a dash, each only when
        ' it is not blank. For example, "Roma", "RM" and an empty foreign code give "Roma ( RM )".
        If Provn.Text.Trim <> "" Then
            Nascita = Nascita & " ( " & Provn.Text & " )"
        End If
        If SiglaEst.Text.Trim <> "" Then
            Nascita = Nascita & " - " & SiglaEst.Text
        End If
        e.Graphics.DrawString(Nascita, FontJ, Brushes.Black, 125, 127)
        e.Graphics.DrawString("Cod. Fisc. ", Fonta, Brushes.Black, 550, 125)
        e.Graphics.DrawString(Codf.Text, FontJ, Brushes.Black, 620, 127)

        e.Graphics.DrawString("Cittadinanza ", Fonta, Brushes.Black, 20, 150)
        e.Graphics.DrawString(Cittadi.Text, FontJ, Brushes.Black, 115, 152)
        e.Graphics.DrawString("Luogo Residenza ", Fonta, Brushes.Black, 285, 150)

        ' Rebuilt here for the residence line. Capr is wrapped in dashes on both sides, so "Roma",
        ' "00100" and "RM" give "Roma - 00100 -  (RM)". With a blank CAP the result is "Roma
        ' (RM)".
        Nascita = ""
        Nascita = Locr.Text
        If Capr.Text.Trim <> "" Then
            Nascita = Nascita & " - " & Capr.Text & " - "
        End If
        If provr.Text.Trim <> "" Then
            Nascita = Nascita & " (" & provr.Text & ")"
        End If
        e.Graphics.DrawString(Nascita, FontJ, Brushes.Black, 410, 152)
        e.Graphics.DrawString("Indirizzo Residenza ", Fonta, Brushes.Black, 20, 175)
        Nascita = ""
        ' Each address part is appended only when it is not blank. The first two parts get a
        ' trailing space, so a blank house number leaves one trailing space at the end of the
        ' line.
        If Topr.Text.Trim <> "" Then
            Nascita = Topr.Text & " "
        End If
        If Indr.Text.Trim <> "" Then
            Nascita = Nascita & Indr.Text & " "
        End If
        If NCIVR.Text.Trim <> "" Then
            Nascita = Nascita & NCIVR.Text
        End If
        e.Graphics.DrawString(Nascita, FontJ, Brushes.Black, 165, 177)

        e.Graphics.DrawString("Recapiti ", Fonta, Brushes.Black, 20, 200)
        Nascita = ""
        ' The first number's description and number appear only when Ntel1 is filled. If only
        ' Ntel2 is filled, the line begins with " - ", as in " - Cell : 333...".
        If Ntel1.Text.Trim <> "" Then
            Nascita = Dtel1.Text & " : " & Ntel1.Text
        End If
        If Ntel2.Text.Trim <> "" Then
            Nascita = Nascita & " - " & Dtel2.Text & " : " & Ntel2.Text
        End If
        e.Graphics.DrawString(Nascita, FontJ, Brushes.Black, 95, 202)
        ' When both numbers are filled, only the second one becomes an image at x=550 on the phone
        ' row. The first number is used only when the second is blank.
        If Ntel2.Text.Trim <> "" Then
            Dim tb1 As Image = Code128(Ntel2.Text.Trim, "A")
            e.Graphics.DrawImage(tb1, 550, 202)
        Else
            If Ntel1.Text.Trim <> "" Then
                Dim tb As Image = Code128(Ntel1.Text.Trim, "A")
                e.Graphics.DrawImage(tb, 550, 202)
            End If

        End If


        ' sz and somm are shared by every type-specific section below. somm starts at 0 and is the
        ' offset added to later y positions; the footer at the end also depends on it.
        Dim sz As SizeF = Nothing
        Dim somm As Int32 = 0

        ' Only this test upper-cases tipoiscr before searching. The other tests pass the text
        ' unchanged, so their case sensitivity follows the project's Option Compare setting. InStr
        ' returns a position, and any non-zero position counts as True.
        If InStr(tipoiscr.Text.ToUpper, "ARCHIVIO") Then
            ' Translating to (5,650) and then rotating by 270 degrees sends a point (x,y) to (5+y,
            ' 650-x). The text drawn at (7,7) therefore starts near (12,643) and runs upward along
            ' the left margin. ResetTransform restores normal coordinates for everything drawn
            ' after it.
            e.Graphics.TranslateTransform(5, 650)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            ' This section uses fixed y positions from 235 to 317 and leaves somm at 0.
            e.Graphics.DrawString("DATI PATENTE/CQC POSSEDUTA", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 265)
            e.Graphics.DrawString(npatpossA.Text, FontJ, Brushes.Black, 80, 266)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 265)
            e.Graphics.DrawString(emipatA.Text, FontJ, Brushes.Black, 245, 266)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 265)
            e.Graphics.DrawString(scapatA.Text, FontJ, Brushes.Black, 405, 266)
            e.Graphics.DrawString("Da ", Fonta, Brushes.Black, 480, 265)
            e.Graphics.DrawString(luogo.Text, FontJ, Brushes.Black, 510, 266)

            e.Graphics.DrawString("Abilitazioni Possedute ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 184, 290)
            e.Graphics.DrawString("Tipo C.Q.C. posseduta ", Fonta, Brushes.Black, 20, 315)
            e.Graphics.DrawString(tipcqcA.Text, FontJ, Brushes.Black, 184, 317)
            ' Both expiries set prints two label-value pairs side by side, starting at x=320 and
            ' x=480. Only one set prints that one at x=320; the persons value then sits at x=425
            ' because its label is longer. Neither set prints nothing on this part of the row.
            If scamerA.Text <> "" And scaperA.Text <> "" Then
                e.Graphics.DrawString("Scad. Merci ", Fonta, Brushes.Black, 320, 315)
                e.Graphics.DrawString(scamerA.Text, FontJ, Brushes.Black, 410, 317)
                e.Graphics.DrawString("Scad. Persone ", Fonta, Brushes.Black, 480, 315)
                e.Graphics.DrawString(scaperA.Text, FontJ, Brushes.Black, 584, 317)
            Else
                If scamerA.Text <> "" Then
                    e.Graphics.DrawString("Scad. Merci ", Fonta, Brushes.Black, 320, 315)
                    e.Graphics.DrawString(scamerA.Text, FontJ, Brushes.Black, 410, 317)

                Else
                    If scaperA.Text <> "" Then

                        e.Graphics.DrawString("Scad. Persone ", Fonta, Brushes.Black, 320, 315)
                        e.Graphics.DrawString(scaperA.Text, FontJ, Brushes.Black, 425, 317)
                    End If
                End If
            End If

        End If
        ' Or here combines the three InStr positions bitwise. The result is non-zero, and the
        ' block runs, whenever any of the three words is found.
        If InStr(tipoiscr.Text, "INTERNO") Or InStr(tipoiscr.Text, "PRIVATISTA") Or InStr(tipoiscr.Text, "REVISIONE") Then


            ' Same rotated margin line as the other sections, with the same base point of 650.
            e.Graphics.TranslateTransform(5, 650)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 235)

            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 265)

            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 267)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 265)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 267)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 230, 265)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 305, 267)

            ' The image built from the protocol is drawn at y=228, above the protocol number
            ' printed at y=267 on the same x range. It is skipped when the protocol is blank.
            If PROTOCO.Text.Trim <> "" Then
                Dim tb3 As Image = Code128(PROTOCO.Text, "A")
                e.Graphics.DrawImage(tb3, 450, 228)
            End If
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 267)

            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 265)
            e.Graphics.DrawString("del", Fonta, Brushes.Black, 540, 265)
            e.Graphics.DrawString(protemi.Text, FontJ, Brushes.Black, 565, 267)
            e.Graphics.DrawString("Scad. il", Fonta, Brushes.Black, 640, 265)
            e.Graphics.DrawString(protscad.Text, FontJ, Brushes.Black, 700, 267)
            e.Graphics.DrawString("Abilitaz. Rich. ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(AbiRich.Text, FontJ, Brushes.Black, 130, 292)
            ' The requested-abilities value has a variable length, so the change-type pair that
            ' follows it is moved right by its measured width.
            sz = e.Graphics.MeasureString(AbiRich.Text, FontJ)
            e.Graphics.DrawString("Tipo Cambio ", Fonta, Brushes.Black, 140 + sz.Width, 290)
            e.Graphics.DrawString(cambio.Text, FontJ, Brushes.Black, 240 + sz.Width, 292)
            ' sz.Width now holds the sum of three measured widths, so "Validità" starts 150 units
            ' after them. If the widths are 30, 90 and 20, sz.Width becomes 140, the label goes at
            ' x=290 and the AA/MM value at x=375.
            sz.Width = sz.Width + e.Graphics.MeasureString("Tipo Cambio ", Fonta).Width + e.Graphics.MeasureString(cambio.Text, FontJ).Width
            e.Graphics.DrawString("Validità ", Fonta, Brushes.Black, 150 + sz.Width, 290)
            e.Graphics.DrawString("AA " & ValidiAA.Text & "  MM " & ValidiMM.Text, FontJ, Brushes.Black, 235 + sz.Width, 292)

            e.Graphics.DrawString("N° Pat. Poss. ", Fonta, Brushes.Black, 20, 315)
            e.Graphics.DrawString(npatposs.Text, FontJ, Brushes.Black, 120, 317)
            ' sz.Width is restarted from the held licence number's width, then grows by each label
            ' and value on this row. Every step adds 5 more units of fixed gap: 125, 130, 135,
            ' 140.
            sz.Width = e.Graphics.MeasureString(npatposs.Text, FontJ).Width
            e.Graphics.DrawString("Abilitaz. Poss. ", Fonta, Brushes.Black, 125 + sz.Width, 315)
            sz.Width = sz.Width + e.Graphics.MeasureString("Abilitaz. Poss. ", Fonta).Width
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 130 + sz.Width, 317)
            sz.Width = sz.Width + e.Graphics.MeasureString(abiPoss.Text, FontJ).Width
            ' If npatposs measures 60 and "Abilitaz. Poss. " measures 100, the abilities value
            ' goes at x=290. If abiPoss then measures 40, "Prot. Prec. " goes at x=335.
            e.Graphics.DrawString("Prot. Prec. ", Fonta, Brushes.Black, 135 + sz.Width, 315)
            sz.Width = sz.Width + e.Graphics.MeasureString("Prot. Prec. ", Fonta).Width
            e.Graphics.DrawString(protPrec.Text, FontJ, Brushes.Black, 140 + sz.Width, 317)

            e.Graphics.DrawString("Codice Candidato ", Fonta, Brushes.Black, 20, 340)
            e.Graphics.DrawString(codcand.Text, FontJ, Brushes.Black, 150, 342)

            e.Graphics.DrawString("Foglio Rosa Emesso il  ", Fonta, Brushes.Black, 225, 340)
            e.Graphics.DrawString(datfrosa.Text, FontJ, Brushes.Black, 385, 342)

            e.Graphics.DrawString("Scadenza il  ", Fonta, Brushes.Black, 457, 340)
            e.Graphics.DrawString(scadfrosa.Text, FontJ, Brushes.Black, 545, 342)

            ' No statement before this point changes somm, so it is still 0 and these medical rows
            ' stay at their base positions 375 to 407.
            e.Graphics.DrawString("DATI MEDICI", Fonti, Brushes.Black, 20, 375 + somm)
            e.Graphics.DrawString("Cod. Medico ", Fonta, Brushes.Black, 20, 405 + somm)
            e.Graphics.DrawString(codmed.Text, FontJ, Brushes.Black, 115, 407 + somm)
            e.Graphics.DrawString("Data Visita ", Fonta, Brushes.Black, 185, 405 + somm)
            e.Graphics.DrawString(datvis.Text, FontJ, Brushes.Black, 270, 407 + somm)
            e.Graphics.DrawString("Prescr. Tecniche ", Fonta, Brushes.Black, 350, 405 + somm)
            e.Graphics.DrawString(prestecniched.Text, FontJ, Brushes.Black, 470, 407 + somm)

            ' The payment heading and payment row use fixed positions; only the sections after the
            ' optional slip row are shifted by somm.
            e.Graphics.DrawString("DATI PAGAMENTO E RECAPITO", Fonti, Brushes.Black, 20, 440)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 470)
            e.Graphics.DrawString(tippag.Text, FontJ, Brushes.Black, 140, 472)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 470)
            e.Graphics.DrawString(idpagass.Text, FontJ, Brushes.Black, 430, 472)
            ' The credit-recovery protocol pair appears only when protrecucred is not blank, at
            ' y=480 on the right side of the payment area.
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 480)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 482)
            End If
            ' A payment mode containing "BOLLETTINI" adds a row at y=505 listing both postal
            ' accounts. Setting somm to 25 moves the exam, issued-licence, ruled-line and footer
            ' rows 25 units down to make room.
            If InStr(tippag.Text, "BOLLETTINI") <> 0 Then
                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 505)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 507)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 505)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 507)
                somm = 25
            End If

            ' With somm at 25 the exam heading moves from 515 to 540, below the slip row that was
            ' just drawn at 505.
            e.Graphics.DrawString("ULTIMI ESAMI SOSTENUTI", Fonti, Brushes.Black, 20, 515 + somm)

            e.Graphics.DrawString("TEORIA il ", Fonta, Brushes.Black, 20, 545 + somm)
            e.Graphics.DrawString(ulteoria.Text, FontJ, Brushes.Black, 110, 547 + somm)
            e.Graphics.DrawString("ESITO ", Fonta, Brushes.Black, 190, 545 + somm)
            e.Graphics.DrawString(esitoT.Text, FontJ, Brushes.Black, 250, 547 + somm)
            e.Graphics.DrawString("GUIDA il ", Fonta, Brushes.Black, 350, 545 + somm)
            e.Graphics.DrawString(ultguida.Text, FontJ, Brushes.Black, 440, 547 + somm)
            e.Graphics.DrawString("ESITO ", Fonta, Brushes.Black, 520, 545 + somm)
            e.Graphics.DrawString(esitoG.Text, FontJ, Brushes.Black, 580, 547 + somm)

            ' The issued-licence rows follow the same offset. With somm at 25 the heading sits at
            ' y=630 and the abilities value at y=688.
            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 605 + somm)

            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 635 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 638 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 635 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 638 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 635 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 638 + somm)

            e.Graphics.DrawString("Abilitazioni Rilasciate ", Fonta, Brushes.Black, 20, 660 + somm)
            e.Graphics.DrawString(abipossfinali.Text, FontJ, Brushes.Black, 180, 663 + somm)

            ' somm grows by 20 more before the ruled lines. With slips that gives 45, so the four
            ' lines sit at 745, 770, 795 and 820; without slips it gives 20 and lines at 720 to
            ' 795. All four span x=25 to x=776.
            mypn = New Pen(Color.Black, 0.5)
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 700 + somm, 776, 700 + somm)
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
        End If
        ' Measured here, between sections, so that the DUPL/RINNOVO, CONVERSIONE and PATENTE CQC
        ' sections can place "N° CQC Card" after the held abilities. Any of those sections that
        ' remeasures sz changes the value a later matching section will read.
        sz = e.Graphics.MeasureString(abiPoss.Text, FontJ)

        ' The section runs when the text contains "DUPL" anywhere, or equals one of the two
        ' renewal titles exactly. The comparisons with = need the whole text to match.
        If InStr(tipoiscr.Text, "DUPL") Or tipoiscr.Text = "RINNOVO DOCUMENTO" Or tipoiscr.Text = "RINNOVO PATENTE E CQC" Then
            e.Graphics.TranslateTransform(5, 650)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI PATENTE/CQC POSSEDUTA", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 265)
            e.Graphics.DrawString(npatpossd.Text, FontJ, Brushes.Black, 80, 266)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 265)
            e.Graphics.DrawString(emisspatd.Text, FontJ, Brushes.Black, 245, 266)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 265)
            e.Graphics.DrawString(scadpatd.Text, FontJ, Brushes.Black, 405, 266)
            e.Graphics.DrawString("Da ", Fonta, Brushes.Black, 480, 265)
            e.Graphics.DrawString(luogo.Text, FontJ, Brushes.Black, 510, 266)

            e.Graphics.DrawString("Abilitazioni Possedute ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 180, 290)
            ' The CQC card label is placed 190 units after the abilities width measured above. If
            ' abiPoss measures 40, the label goes at x=230 and the card number at x=330.
            e.Graphics.DrawString("N° CQC Card ", Fonta, Brushes.Black, 190 + sz.Width, 290)
            ' The label is always drawn; the card number only when ncqccardd is not blank.
            If ncqccardd.Text.Trim() <> "" Then
                e.Graphics.DrawString(ncqccardd.Text, FontJ, Brushes.Black, 190 + sz.Width + 100, 290)
            End If
            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 325)

            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 355)
            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 357)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 355)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 357)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 225, 355)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 300, 357)

            ' The protocol image sits at y=327 and overlaps the area between the "DATI ISCRIZIONE"
            ' heading and the protocol row at y=355.
            If PROTOCO.Text.Trim <> "" Then
                Dim tb5 As Image = Code128(PROTOCO.Text, "A")
                e.Graphics.DrawImage(tb5, 450, 327)
            End If
            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 355)
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 357)
            e.Graphics.DrawString("Emesso il", Fonta, Brushes.Black, 550, 355)
            e.Graphics.DrawString(datemi.Text, FontJ, Brushes.Black, 625, 357)

            e.Graphics.DrawString("Stato Richiesta ", Fonta, Brushes.Black, 20, 380)
            ' sz is remeasured from the request-state text, so the "Variazione Stato Richiesta"
            ' label follows that value. This also changes the sz that the CONVERSIONE and PATENTE
            ' CQC sections read later.
            sz = e.Graphics.MeasureString(Textstatorichiesta.Text, FontJ)
            e.Graphics.DrawString(Textstatorichiesta.Text, FontJ, Brushes.Black, 130, 382)
            e.Graphics.DrawString("Variazione Stato Richiesta ", Fonta, Brushes.Black, 145 + sz.Width, 380)
            e.Graphics.DrawString(scadins.Text, FontJ, Brushes.Black, 340 + sz.Width, 382)

            ' Unlike its neighbours, this row is offset by somm before this section changes it. It
            ' stays at y=405 only when no earlier section has already moved somm; after the
            ' INTERNO section it would be 20 or 45 units lower.
            e.Graphics.DrawString("Abilitaz. da Eliminare", Fonta, Brushes.Black, 20, 405 + somm)
            e.Graphics.DrawString(abieli.Text, FontJ, Brushes.Black, 385, 407 + somm)
            ' Payment in this section uses tippagr and idpagassd, and its heading is at y=450
            ' rather than 440.
            e.Graphics.DrawString("DATI PAGAMENTO E RECAPITO", Fonti, Brushes.Black, 20, 450)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 480)
            e.Graphics.DrawString(tippagr.Text, FontJ, Brushes.Black, 140, 482)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 480)
            e.Graphics.DrawString(idpagassd.Text, FontJ, Brushes.Black, 430, 482)
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 480)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 482)
            End If
            ' With slips the delivery row moves from 505 to 530, and everything below it moves by
            ' 25 as well.
            If InStr(tippagr.Text, "BOLLETTINI") <> 0 Then
                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 505)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 507)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 505)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 507)
                somm = 25
            End If

            ' The delivery address row comes straight after payment; with no slips it takes the
            ' y=505 slot that the slip row would otherwise fill.
            e.Graphics.DrawString("Recapito Patente ", Fonta, Brushes.Black, 20, 505 + somm)
            e.Graphics.DrawString(recapitod.Text, FontJ, Brushes.Black, 150, 507 + somm)

            e.Graphics.DrawString("DATI MEDICI", Fonti, Brushes.Black, 20, 540 + somm)
            e.Graphics.DrawString("Cod. Medico ", Fonta, Brushes.Black, 20, 570 + somm)
            e.Graphics.DrawString(codmed.Text, FontJ, Brushes.Black, 115, 572 + somm)
            e.Graphics.DrawString("Data Visita ", Fonta, Brushes.Black, 185, 570 + somm)
            e.Graphics.DrawString(datvis.Text, FontJ, Brushes.Black, 270, 572 + somm)
            e.Graphics.DrawString("Prescr. Tecniche ", Fonta, Brushes.Black, 350, 570 + somm)
            e.Graphics.DrawString(prestecniched.Text, FontJ, Brushes.Black, 470, 572 + somm)

            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 605 + somm)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 635 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 638 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 635 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 638 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 635 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 638 + somm)


            e.Graphics.DrawString("Abilitazioni Rilasciate ", Fonta, Brushes.Black, 20, 660 + somm)
            e.Graphics.DrawString(abipossfinali.Text, FontJ, Brushes.Black, 180, 663 + somm)


            mypn = New Pen(Color.Black, 0.5)
            ' After this, somm is 20 or 45 depending on the slip row. The ruled lines and the
            ' footer both use that value.
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 700 + somm, 776, 700 + somm)
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
            ' The signature block is drawn at fixed coordinates, not shifted by somm, so it stays
            ' in the bottom-right area whatever the slip row does.
            e.Graphics.DrawString("Firma Conferma Recapito Patente", Fonta, Brushes.Black, 525, 850)
            ' The underscore line is drawn in the small FontR face at y=910; the "X" at x=730 and
            ' the "firma leggibile" caption sit around it.
            e.Graphics.DrawString("________________________________", FontR, Brushes.Black, 530, 910)
            e.Graphics.DrawString("X", FontOss, Brushes.Black, 730, 900)
            e.Graphics.DrawString("firma leggibile", FontSmall, Brushes.Black, 590, 921)
        End If

        ' This conversion section shows the Italian licence, the foreign or military licence,
        ' payment, medical and issued-licence data, with three ruled lines instead of four.
        If InStr(tipoiscr.Text, "CONVERSIONE") Then

            ' The margin line uses a base of 920 instead of 650, so it starts near y=913 and runs
            ' upward from lower on the page.
            e.Graphics.TranslateTransform(5, 920)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI PATENTE ITALIANA ", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 265)
            ' The number comes from npatposs while the dates come from emisspatd and scadpatd.
            e.Graphics.DrawString(npatposs.Text, FontJ, Brushes.Black, 80, 268)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 265)
            e.Graphics.DrawString(emisspatd.Text, FontJ, Brushes.Black, 245, 268)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 265)
            e.Graphics.DrawString(scadpatd.Text, FontJ, Brushes.Black, 405, 268)
            e.Graphics.DrawString("Da ", Fonta, Brushes.Black, 480, 265)
            e.Graphics.DrawString(luogo.Text, FontJ, Brushes.Black, 510, 268)

            e.Graphics.DrawString("Abilitazioni Possedute ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 180, 293)
            ' sz at this point is the abiPoss width from the measurement above, unless the
            ' DUPL/RINNOVO section also ran and remeasured it. The card number is printed here
            ' even when blank.
            e.Graphics.DrawString("N° CQC Card ", Fonta, Brushes.Black, 190 + sz.Width, 290)
            e.Graphics.DrawString(ncqccardd.Text, FontJ, Brushes.Black, 190 + sz.Width + 100, 293)
            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 325)

            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 355)
            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 357)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 355)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 357)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 225, 355)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 300, 357)

            If PROTOCO.Text.Trim <> "" Then
                Dim tb6 As Image = Code128(PROTOCO.Text, "A")
                e.Graphics.DrawImage(tb6, 450, 327)
            End If
            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 355)
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 357)
            e.Graphics.DrawString("Emesso il", Fonta, Brushes.Black, 550, 355)
            e.Graphics.DrawString(datemi.Text, FontJ, Brushes.Black, 625, 357)
            e.Graphics.DrawString("Stato Richiesta ", Fonta, Brushes.Black, 20, 380)
            ' Remeasured so the state-change label follows the request-state value, the same
            ' pattern as in the renewal section.
            sz = e.Graphics.MeasureString(Textstatorichiesta.Text, FontJ)
            e.Graphics.DrawString(Textstatorichiesta.Text, FontJ, Brushes.Black, 130, 382)
            e.Graphics.DrawString("Variazione Stato Richiesta ", Fonta, Brushes.Black, 145 + sz.Width, 380)
            e.Graphics.DrawString(scadins.Text, FontJ, Brushes.Black, 340 + sz.Width, 382)
            e.Graphics.DrawString("Abilitazioni Richieste ", Fonta, Brushes.Black, 20, 405)
            e.Graphics.DrawString(abirichconv.Text, FontJ, Brushes.Black, 180, 407)
            ' Measured after drawing the requested abilities, so "Da Eliminare" starts 5 units
            ' past them. If the width is 80, the label goes at x=265 and its value at x=365.
            sz = e.Graphics.MeasureString(abirichconv.Text, FontJ)
            e.Graphics.DrawString("Da Eliminare", Fonta, Brushes.Black, 185 + sz.Width, 405)
            e.Graphics.DrawString(abieli.Text, FontJ, Brushes.Black, 285 + sz.Width, 407)


            ' "ESTERA" and "MILITARE" fill the same y=440 to 472 slot from the same three
            ' controls, with different captions. If both words appear, both versions are drawn on
            ' top of each other.
            If InStr(tipoiscr.Text, "ESTERA") Then
                e.Graphics.DrawString("DATI PATENTE ESTERA ", Fonti, Brushes.Black, 20, 440)
                e.Graphics.DrawString("N° Pat. Estera", Fonta, Brushes.Black, 20, 470)
                e.Graphics.DrawString(NPATESTERA.Text, FontJ, Brushes.Black, 120, 472)

                e.Graphics.DrawString("Stato di Rilascio", Fonta, Brushes.Black, 215, 470)
                e.Graphics.DrawString(STATOESTERO.Text, FontJ, Brushes.Black, 335, 472)
                ' The expiry pair is moved right by the width of the country text, so a long
                ' country name pushes "Scadenza" to the right.
                sz = e.Graphics.MeasureString(STATOESTERO.Text, FontJ)
                e.Graphics.DrawString("Scadenza", Fonta, Brushes.Black, 345 + sz.Width, 470)
                e.Graphics.DrawString(SCADESTE.Text, FontJ, Brushes.Black, 415 + sz.Width, 472)

            End If
            If InStr(tipoiscr.Text, "MILITARE") Then
                e.Graphics.DrawString("DATI PATENTE MILITARE ", Fonti, Brushes.Black, 20, 440)
                e.Graphics.DrawString("N° Pat. Militare", Fonta, Brushes.Black, 20, 470)
                e.Graphics.DrawString(NPATESTERA.Text, FontJ, Brushes.Black, 120, 472)

                e.Graphics.DrawString("Ente di Rilascio", Fonta, Brushes.Black, 215, 470)
                ' Here the issuing-body value starts at x=355, 20 units further right than the
                ' country value in the ESTERA case, because "Ente di Rilascio" is a longer label.
                e.Graphics.DrawString(STATOESTERO.Text, FontJ, Brushes.Black, 355, 472)
                sz = e.Graphics.MeasureString(STATOESTERO.Text, FontJ)
                e.Graphics.DrawString("Scadenza", Fonta, Brushes.Black, 345 + sz.Width, 470)
                e.Graphics.DrawString(SCADESTE.Text, FontJ, Brushes.Black, 415 + sz.Width, 472)

            End If

            ' The payment block has fixed positions from 505 to 537. Only the sections after the
            ' optional slip row at 560 are shifted.
            e.Graphics.DrawString("DATI PAGAMENTO", Fonti, Brushes.Black, 20, 505)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 535)
            e.Graphics.DrawString(tippagr.Text, FontJ, Brushes.Black, 140, 537)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 535)
            e.Graphics.DrawString(idpagassd.Text, FontJ, Brushes.Black, 430, 537)
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 535)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 537)
            End If
            ' With slips somm becomes 25, moving the medical heading from 570 to 595.
            If InStr(tippagr.Text, "BOLLETTINI") <> 0 Then
                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 560)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 562)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 560)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 562)
                somm = 25
            End If

            e.Graphics.DrawString("DATI MEDICI", Fonti, Brushes.Black, 20, 570 + somm)
            e.Graphics.DrawString("Cod. Medico ", Fonta, Brushes.Black, 20, 600 + somm)
            e.Graphics.DrawString(codmed.Text, FontJ, Brushes.Black, 115, 602 + somm)
            e.Graphics.DrawString("Data Visita ", Fonta, Brushes.Black, 185, 600 + somm)
            e.Graphics.DrawString(datvis.Text, FontJ, Brushes.Black, 270, 602 + somm)
            e.Graphics.DrawString("Prescr. Tecniche ", Fonta, Brushes.Black, 350, 600 + somm)
            e.Graphics.DrawString(prestecniched.Text, FontJ, Brushes.Black, 470, 602 + somm)
            ' The validity pair follows the technical prescriptions value. If that value measures
            ' 60, "Validità AA/MM " goes at x=545 and the "AA/MM" value at x=670.
            sz = e.Graphics.MeasureString(prestecniched.Text, FontJ)
            e.Graphics.DrawString("Validità AA/MM ", Fonta, Brushes.Black, 485 + sz.Width, 600 + somm)
            ' The two validity parts are joined with a slash, so 5 and 6 print as "5/6".
            e.Graphics.DrawString(validiAAD.Text & "/" & validimmd.Text, FontJ, Brushes.Black, 610 + sz.Width, 602 + somm)

            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 635 + somm)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 665 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 667 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 665 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 667 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 665 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 667 + somm)

            e.Graphics.DrawString("Abilitazioni Rilasciate ", Fonta, Brushes.Black, 20, 690 + somm)
            e.Graphics.DrawString(abipossfinali.Text, FontJ, Brushes.Black, 180, 692 + somm)


            mypn = New Pen(Color.Black, 0.5)
            ' This section draws three lines, starting at 725+somm rather than 700+somm. With somm
            ' at 20 they land at 745, 770 and 795.
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
        End If

        ' The section runs whenever "PATENTE CQC" appears anywhere in the type text. Its margin
        ' line uses a base of 850.
        If InStr(tipoiscr.Text, "PATENTE CQC") Then

            e.Graphics.TranslateTransform(5, 850)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI PATENTE/CQC POSSEDUTA", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 265)
            e.Graphics.DrawString(npatposs.Text, FontJ, Brushes.Black, 80, 266)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 265)
            e.Graphics.DrawString(emisspatd.Text, FontJ, Brushes.Black, 245, 266)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 265)
            e.Graphics.DrawString(scadpatd.Text, FontJ, Brushes.Black, 405, 266)
            e.Graphics.DrawString("Da ", Fonta, Brushes.Black, 480, 265)
            e.Graphics.DrawString(luogo.Text, FontJ, Brushes.Black, 510, 266)
            e.Graphics.DrawString("Abilitazioni Possedute ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 180, 291)
            ' As in the other sections, the card label follows the abiPoss width from the shared
            ' measurement, or from whatever an earlier matching section left in sz.
            e.Graphics.DrawString("N° CQC Card ", Fonta, Brushes.Black, 190 + sz.Width, 290)
            e.Graphics.DrawString(ncqccardcqc.Text, FontJ, Brushes.Black, 190 + sz.Width + 100, 291)
            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 325)
            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 355)
            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 357)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 355)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 357)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 225, 355)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 300, 357)
            ' The protocol image is drawn at y=327, between the enrolment heading and the protocol
            ' row at 355.
            If PROTOCO.Text.Trim <> "" Then
                Dim tb8 As Image = Code128(PROTOCO.Text, "A")
                e.Graphics.DrawImage(tb8, 450, 327)
            End If
            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 355)
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 357)
            e.Graphics.DrawString("Emesso il", Fonta, Brushes.Black, 550, 355)
            e.Graphics.DrawString(datemi.Text, FontJ, Brushes.Black, 625, 357)

            e.Graphics.DrawString("Stato Richiesta ", Fonta, Brushes.Black, 20, 380)
            sz = e.Graphics.MeasureString(Textstatorichiesta.Text, FontJ)
            e.Graphics.DrawString(Textstatorichiesta.Text, FontJ, Brushes.Black, 130, 382)
            e.Graphics.DrawString("Variazione Stato Richiesta ", Fonta, Brushes.Black, 145 + sz.Width, 380)
            e.Graphics.DrawString(scadins.Text, FontJ, Brushes.Black, 340 + sz.Width, 382)
            ' Payment here uses tippagcqc and idpagass, starting at y=415. A slip row, when
            ' present, goes at y=470.
            e.Graphics.DrawString("DATI PAGAMENTO", Fonti, Brushes.Black, 20, 415)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 445)
            e.Graphics.DrawString(tippagcqc.Text, FontJ, Brushes.Black, 140, 447)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 445)
            e.Graphics.DrawString(idpagass.Text, FontJ, Brushes.Black, 430, 447)
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 445)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 447)
            End If
            ' Setting somm to 25 moves the request, course and issued-licence rows, the ruled
            ' lines and the footer 25 units down.
            If InStr(tippagcqc.Text, "BOLLETTINI") <> 0 Then

                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 470)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 472)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 470)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 472)
                somm = 25
            End If

            ' With no slips the request heading is at y=480, and the section continues down to the
            ' CQC expiry row at 628.
            e.Graphics.DrawString("DATI RICHIESTA", Fonti, Brushes.Black, 20, 480 + somm)
            e.Graphics.DrawString("Richiesta ", Fonta, Brushes.Black, 20, 510 + somm)
            e.Graphics.DrawString(motirichiesta.Text, FontJ, Brushes.Black, 92, 512 + somm)

            e.Graphics.DrawString("Tipo CQC", Fonta, Brushes.Black, 270, 510 + somm)
            ' Only the exact text "MERCI E PERSONE" is shortened to "M. + P."; any other value is
            ' printed as it is.
            If tipocqc.Text = "MERCI E PERSONE" Then
                e.Graphics.DrawString("M. + P.", FontJ, Brushes.Black, 350, 512 + somm)
            Else
                e.Graphics.DrawString(tipocqc.Text, FontJ, Brushes.Black, 350, 512 + somm)
            End If

            e.Graphics.DrawString("Prot. Preced.", Fonta, Brushes.Black, 430, 510 + somm)
            e.Graphics.DrawString(protpreccqc.Text, FontJ, Brushes.Black, 525, 512 + somm)
            e.Graphics.DrawString("Prot. Pat.", Fonta, Brushes.Black, 615, 510 + somm)
            e.Graphics.DrawString(protrichpat.Text, FontJ, Brushes.Black, 685, 512 + somm)

            e.Graphics.DrawString("Tipo Corso", Fonta, Brushes.Black, 20, 535 + somm)
            e.Graphics.DrawString(tipocorso.Text, FontJ, Brushes.Black, 110, 537 + somm)
            e.Graphics.DrawString("Data Fine Corso", Fonta, Brushes.Black, 170, 535 + somm)
            e.Graphics.DrawString(finecorso.Text, FontJ, Brushes.Black, 290, 537 + somm)

            e.Graphics.DrawString("Autosc. Corso", Fonta, Brushes.Black, 370, 535 + somm)
            e.Graphics.DrawString(autcorso.Text, FontJ, Brushes.Black, 480, 537 + somm)
            e.Graphics.DrawString("Prov. Corso", Fonta, Brushes.Black, 520, 535 + somm)
            e.Graphics.DrawString(provcorso.Text, FontJ, Brushes.Black, 610, 537 + somm)

            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 570 + somm)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 600 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 602 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 600 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 602 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 600 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 602 + somm)

            e.Graphics.DrawString("Tipo CQC Rilasciata ", Fonta, Brushes.Black, 20, 625 + somm)
            e.Graphics.DrawString(tipocqcril.Text, FontJ, Brushes.Black, 180, 628 + somm)
            ' Both expiry pairs shift right by the width of the issued CQC type. If that width is
            ' 50, "Scadenza Merci " goes at x=230 and "Scadenza Persone " at x=430.
            sz = e.Graphics.MeasureString(tipocqcril.Text, FontJ)
            e.Graphics.DrawString("Scadenza Merci ", Fonta, Brushes.Black, 180 + sz.Width, 625 + somm)
            e.Graphics.DrawString(scadmerccqc.Text, FontJ, Brushes.Black, 300 + sz.Width, 628 + somm)
            e.Graphics.DrawString("Scadenza Persone ", Fonta, Brushes.Black, 380 + sz.Width, 625 + somm)
            e.Graphics.DrawString(scadperscqc.Text, FontJ, Brushes.Black, 520 + sz.Width, 628 + somm)

            mypn = New Pen(Color.Black, 0.5)
            ' After this, somm is 20 without slips or 45 with them, and the four ruled lines
            ' follow at 25-unit steps.
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 700 + somm, 776, 700 + somm)
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
        End If

        ' The section runs whenever "CQC CARD" appears in the type text. It lists the foreign
        ' licence and CQC data, then the same request and issue rows as the PATENTE CQC section.
        If InStr(tipoiscr.Text, "CQC CARD") Then

            e.Graphics.TranslateTransform(5, 850)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI PATENTE E CQC ESTERA", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("N° Patente ", Fonta, Brushes.Black, 20, 265)
            e.Graphics.DrawString(npatestcqc.Text, FontJ, Brushes.Black, 100, 268)
            ' The row is laid out from two running widths. If the licence number measures 70,
            ' "Abil. Poss. " goes at x=170; if the abilities then measure 40, "Stato " goes at
            ' x=290 and the country at x=330.
            sz = e.Graphics.MeasureString(npatestcqc.Text, FontJ)
            ' CInt rounds the measured floating-point width to the nearest whole number before it
            ' is used as an x offset.
            Dim FontSize As Int32 = CInt(sz.Width)
            e.Graphics.DrawString("Abil. Poss. ", Fonta, Brushes.Black, 100 + FontSize, 265)
            e.Graphics.DrawString(abiposscqccard.Text, FontJ, Brushes.Black, 180 + FontSize, 268)
            sz = e.Graphics.MeasureString(abiposscqccard.Text, FontJ)
            e.Graphics.DrawString("Stato ", Fonta, Brushes.Black, 180 + FontSize + sz.Width, 265)
            e.Graphics.DrawString(statoestcqc.Text, FontJ, Brushes.Black, 220 + FontSize + sz.Width, 268)

            ' The foreign CQC type is measured before it is drawn, so the two expiry pairs on this
            ' row can follow it. A width of 60 puts "Scad. Merci " at x=335 and "Scad. Persone "
            ' at x=500.
            sz = e.Graphics.MeasureString(tipocqcest.Text, FontJ)
            e.Graphics.DrawString("N° C.Q.C. ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(ncqccardest.Text, FontJ, Brushes.Black, 100, 293)
            e.Graphics.DrawString("Tipo CQC ", Fonta, Brushes.Black, 190, 290)
            e.Graphics.DrawString(tipocqcest.Text, FontJ, Brushes.Black, 270, 293)
            e.Graphics.DrawString("Scad. Merci ", Fonta, Brushes.Black, 275 + sz.Width, 290)
            e.Graphics.DrawString(scadcqcestm.Text, FontJ, Brushes.Black, 365 + sz.Width, 293)
            e.Graphics.DrawString("Scad. Persone ", Fonta, Brushes.Black, 440 + sz.Width, 290)
            e.Graphics.DrawString(scadcqcestp.Text, FontJ, Brushes.Black, 560 + sz.Width, 293)

            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 325)
            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 355)
            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 357)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 355)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 357)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 225, 355)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 300, 357)

            ' Unlike the other sections, this one prints the protocol number only as text, with no
            ' image.
            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 355)
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 357)
            e.Graphics.DrawString("Emesso il", Fonta, Brushes.Black, 550, 355)
            e.Graphics.DrawString(datemi.Text, FontJ, Brushes.Black, 625, 357)

            e.Graphics.DrawString("Stato Richiesta ", Fonta, Brushes.Black, 20, 380)
            sz = e.Graphics.MeasureString(Textstatorichiesta.Text, FontJ)
            e.Graphics.DrawString(Textstatorichiesta.Text, FontJ, Brushes.Black, 130, 382)
            e.Graphics.DrawString("Variazione Stato Richiesta ", Fonta, Brushes.Black, 145 + sz.Width, 380)
            e.Graphics.DrawString(scadins.Text, FontJ, Brushes.Black, 340 + sz.Width, 382)
            e.Graphics.DrawString("DATI PAGAMENTO", Fonti, Brushes.Black, 20, 415)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 445)
            e.Graphics.DrawString(tippagcqc.Text, FontJ, Brushes.Black, 140, 447)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 445)
            e.Graphics.DrawString(idpagass.Text, FontJ, Brushes.Black, 430, 447)
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 445)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 447)
            End If

            ' Same slip row as the PATENTE CQC section, at y=470, with the same 25-unit shift for
            ' the rows below it.
            If InStr(tippagcqc.Text, "BOLLETTINI") <> 0 Then
                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 470)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 472)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 470)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 472)
                somm = 25
            End If

            e.Graphics.DrawString("DATI RICHIESTA", Fonti, Brushes.Black, 20, 480 + somm)
            e.Graphics.DrawString("Richiesta ", Fonta, Brushes.Black, 20, 510 + somm)
            e.Graphics.DrawString(motirichiesta.Text, FontJ, Brushes.Black, 92, 512 + somm)

            e.Graphics.DrawString("Tipo CQC", Fonta, Brushes.Black, 270, 510 + somm)
            ' The shorthand is chosen by testing tipocqc, but in the other case the value printed
            ' comes from tipocqccard.
            If tipocqc.Text = "MERCI E PERSONE" Then
                e.Graphics.DrawString("M. + P.", FontJ, Brushes.Black, 350, 512 + somm)
            Else
                e.Graphics.DrawString(tipocqccard.Text, FontJ, Brushes.Black, 350, 512 + somm)
            End If

            e.Graphics.DrawString("Prot. Preced.", Fonta, Brushes.Black, 430, 510 + somm)
            e.Graphics.DrawString(protpreccqc.Text, FontJ, Brushes.Black, 525, 512 + somm)
            e.Graphics.DrawString("Prot. Pat.", Fonta, Brushes.Black, 615, 510 + somm)
            e.Graphics.DrawString(protrichpat.Text, FontJ, Brushes.Black, 685, 512 + somm)

            e.Graphics.DrawString("Tipo Corso", Fonta, Brushes.Black, 20, 535 + somm)
            e.Graphics.DrawString(tipocorso.Text, FontJ, Brushes.Black, 110, 537 + somm)
            e.Graphics.DrawString("Data Fine Corso", Fonta, Brushes.Black, 170, 535 + somm)
            e.Graphics.DrawString(finecorso.Text, FontJ, Brushes.Black, 290, 537 + somm)

            e.Graphics.DrawString("Autosc. Corso", Fonta, Brushes.Black, 370, 535 + somm)
            e.Graphics.DrawString(autcorso.Text, FontJ, Brushes.Black, 480, 537 + somm)
            e.Graphics.DrawString("Prov. Corso", Fonta, Brushes.Black, 520, 535 + somm)
            e.Graphics.DrawString(provcorso.Text, FontJ, Brushes.Black, 610, 537 + somm)

            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 570 + somm)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 600 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 602 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 600 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 602 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 600 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 602 + somm)

            e.Graphics.DrawString("Tipo CQC Rilasciata ", Fonta, Brushes.Black, 20, 625 + somm)
            e.Graphics.DrawString(tipocqcril.Text, FontJ, Brushes.Black, 180, 628 + somm)
            sz = e.Graphics.MeasureString(tipocqcril.Text, FontJ)
            ' In this section the persons expiry comes before the goods expiry, the reverse of the
            ' PATENTE CQC section. The x offsets differ to match the label lengths.
            e.Graphics.DrawString("Scadenza Persone ", Fonta, Brushes.Black, 180 + sz.Width, 625 + somm)
            e.Graphics.DrawString(scadperscqc.Text, FontJ, Brushes.Black, 310 + sz.Width, 628 + somm)
            e.Graphics.DrawString("Scadenza Merci ", Fonta, Brushes.Black, 390 + sz.Width, 625 + somm)
            e.Graphics.DrawString(scadmerccqc.Text, FontJ, Brushes.Black, 510 + sz.Width, 628 + somm)
            mypn = New Pen(Color.Black, 0.5)
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 700 + somm, 776, 700 + somm)
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
        End If

        ' The section runs whenever "CONFERMA" appears in the type text. It ends with the same
        ' fixed-position signature block as the renewal section.
        If InStr(tipoiscr.Text, "CONFERMA") Then
            e.Graphics.TranslateTransform(5, 850)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontOrig, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()
            e.Graphics.DrawString("DATI PATENTE POSSEDUTA", Fonti, Brushes.Black, 20, 235)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 265)
            e.Graphics.DrawString(npatposs.Text, FontJ, Brushes.Black, 80, 268)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 265)
            e.Graphics.DrawString(emisspatd.Text, FontJ, Brushes.Black, 245, 268)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 265)
            e.Graphics.DrawString(scadpatd.Text, FontJ, Brushes.Black, 405, 268)
            e.Graphics.DrawString("Da ", Fonta, Brushes.Black, 480, 265)
            e.Graphics.DrawString(luogo.Text, FontJ, Brushes.Black, 510, 268)
            e.Graphics.DrawString("Abilitazioni Possedute ", Fonta, Brushes.Black, 20, 290)
            e.Graphics.DrawString(abiPoss.Text, FontJ, Brushes.Black, 180, 293)

            e.Graphics.DrawString("DATI ISCRIZIONE", Fonti, Brushes.Black, 20, 325)

            e.Graphics.DrawString("Autosc. ", Fonta, Brushes.Black, 20, 355)
            e.Graphics.DrawString(codautos.Text, FontJ, Brushes.Black, 80, 357)

            e.Graphics.DrawString("N° Reg. ", Fonta, Brushes.Black, 120, 355)
            e.Graphics.DrawString(nreg.Text, FontJ, Brushes.Black, 180, 357)

            e.Graphics.DrawString("Data Reg. ", Fonta, Brushes.Black, 225, 355)
            e.Graphics.DrawString(datreg.Text, FontJ, Brushes.Black, 300, 357)

            e.Graphics.DrawString("Protocollo ", Fonta, Brushes.Black, 380, 355)
            e.Graphics.DrawString(PROTOCO.Text, FontJ, Brushes.Black, 455, 357)
            ' Here the protocol image is drawn below the protocol text, at y=387, overlapping the
            ' request-state row area.
            If PROTOCO.Text.Trim <> "" Then
                Dim tb10 As Image = Code128(PROTOCO.Text, "A")
                e.Graphics.DrawImage(tb10, 450, 387)
            End If

            e.Graphics.DrawString("Emesso il", Fonta, Brushes.Black, 550, 355)
            e.Graphics.DrawString(datemi.Text, FontJ, Brushes.Black, 625, 357)

            e.Graphics.DrawString("Stato Richiesta ", Fonta, Brushes.Black, 20, 380)
            e.Graphics.DrawString(Textstatorichiesta.Text, FontJ, Brushes.Black, 130, 382)

            e.Graphics.DrawString("DATI PAGAMENTO E RECAPITO", Fonti, Brushes.Black, 20, 415)
            e.Graphics.DrawString("Mod. Pagamento ", Fonta, Brushes.Black, 20, 445)
            e.Graphics.DrawString(tippagr.Text, FontJ, Brushes.Black, 140, 447)
            e.Graphics.DrawString("Id. Pagamento ", Fonta, Brushes.Black, 330, 445)
            ' Payment here uses tippagr with idpagassr.
            e.Graphics.DrawString(idpagassr.Text, FontJ, Brushes.Black, 430, 447)
            If protrecucred.Text.Trim <> "" Then
                e.Graphics.DrawString("Prot. Rec. Cred. ", Fonta, Brushes.Black, 535, 445)
                e.Graphics.DrawString(protrecucred.Text, FontJ, Brushes.Black, 650, 447)
            End If

            ' The slip row at 470 sets somm to 25, which moves the delivery row from 470 to 495.
            If InStr(tippagr.Text, "BOLLETTINI") <> 0 Then
                e.Graphics.DrawString("C.C.P. 9001 ", Fonta, Brushes.Black, 20, 470)
                e.Graphics.DrawString(ccp9001.Text, FontJ, Brushes.Black, 120, 472)
                e.Graphics.DrawString("C.C.P. 4028 ", Fonta, Brushes.Black, 400, 470)
                e.Graphics.DrawString(ccp4028.Text, FontJ, Brushes.Black, 500, 472)
                somm = 25
            End If

            ' With no slips the delivery row takes the y=470 slot; the slip row, when present,
            ' goes there instead.
            e.Graphics.DrawString("Recapito Patente ", Fonta, Brushes.Black, 20, 470 + somm)
            e.Graphics.DrawString(recapitor.Text, FontJ, Brushes.Black, 150, 472 + somm)

            e.Graphics.DrawString("DATI MEDICI", Fonti, Brushes.Black, 20, 505 + somm)
            e.Graphics.DrawString("Cod. Medico ", Fonta, Brushes.Black, 20, 535 + somm)
            e.Graphics.DrawString(codmed.Text, FontJ, Brushes.Black, 115, 537 + somm)
            e.Graphics.DrawString("Data Visita ", Fonta, Brushes.Black, 185, 535 + somm)
            e.Graphics.DrawString(datvis.Text, FontJ, Brushes.Black, 270, 537 + somm)
            e.Graphics.DrawString("Prescr. Tecniche ", Fonta, Brushes.Black, 350, 535 + somm)
            e.Graphics.DrawString(prestecniched.Text, FontJ, Brushes.Black, 470, 537 + somm)

            e.Graphics.DrawString("DATI PATENTE RILASCIATA", Fonti, Brushes.Black, 20, 570 + somm)
            e.Graphics.DrawString("Numero ", Fonta, Brushes.Black, 20, 600 + somm)
            e.Graphics.DrawString(npatril.Text, FontJ, Brushes.Black, 80, 602 + somm)
            e.Graphics.DrawString("Emessa il ", Fonta, Brushes.Black, 175, 600 + somm)
            e.Graphics.DrawString(emipatril.Text, FontJ, Brushes.Black, 245, 602 + somm)
            e.Graphics.DrawString("Scadenza il ", Fonta, Brushes.Black, 320, 600 + somm)
            e.Graphics.DrawString(scadpatril.Text, FontJ, Brushes.Black, 405, 602 + somm)

            e.Graphics.DrawString("Abilitazioni Rilasciate ", Fonta, Brushes.Black, 20, 625 + somm)
            e.Graphics.DrawString(abipossfinali.Text, FontJ, Brushes.Black, 180, 627 + somm)


            mypn = New Pen(Color.Black, 0.5)
            ' After this, somm is 20 or 45, and the four ruled lines sit at 700+somm to 775+somm.
            somm = somm + 20
            e.Graphics.DrawLine(mypn, 25, 700 + somm, 776, 700 + somm)
            e.Graphics.DrawLine(mypn, 25, 725 + somm, 776, 725 + somm)
            e.Graphics.DrawLine(mypn, 25, 750 + somm, 776, 750 + somm)
            e.Graphics.DrawLine(mypn, 25, 775 + somm, 776, 775 + somm)
            ' Same signature area as the renewal section, at fixed coordinates unaffected by somm.
            e.Graphics.DrawString("Firma Conferma Recapito Patente", Fonta, Brushes.Black, 525, 850)
            e.Graphics.DrawString("________________________________", FontR, Brushes.Black, 530, 910)
            e.Graphics.DrawString("X", FontOss, Brushes.Black, 730, 900)
            e.Graphics.DrawString("firma leggibile", FontSmall, Brushes.Black, 590, 921)
        End If
        ' The footer is drawn for every sheet type, after the last section has set somm. With no
        ' section matched, somm is 0 and the rows are at 780, 820, 860 and 900. After a section
        ' with slips and ruled lines, somm is 45 and they move to 825 through 945.
        Dim tbs As Image = Code128(cog.Text, "A")
        e.Graphics.DrawString("Cognome ", Fonta, Brushes.Black, 25, 780 + somm)
        ' The surname and name images are built and drawn whether or not those fields are filled.
        ' The tax-code and held-licence images below are skipped when their text is blank.
        e.Graphics.DrawImage(tbs, 140, 780 + somm)
        e.Graphics.DrawString("Nome ", Fonta, Brushes.Black, 25, 820 + somm)
        Dim tbsn As Image = Code128(Nom.Text, "A")
        e.Graphics.DrawImage(tbsn, 140, 820 + somm)
        e.Graphics.DrawString("Cod. Fisc. ", Fonta, Brushes.Black, 25, 860 + somm)
        If Codf.Text.Trim <> "" Then
            Dim tbsnn As Image = Code128(Codf.Text, "A")
            e.Graphics.DrawImage(tbsnn, 140, 860 + somm)
        End If
        ' The held licence number is always read from npatposs here, even for the sections that
        ' print npatpossd or npatpossA above.
        If npatposs.Text.Trim <> "" Then
            Dim tbnp As Image = Code128(npatposs.Text, "A")
            e.Graphics.DrawImage(tbnp, 140, 900 + somm)
        End If
        ' The label is always printed, even when the image beside it was skipped because npatposs
        ' is blank.
        e.Graphics.DrawString("N° Pat. Poss. ", Fonta, Brushes.Black, 25, 900 + somm)
        ' Setting HasMorePages to False ends the print job after this page, so the whole summary
        ' always fits on a single sheet.
        e.HasMorePages = False

    End Sub

End Class
