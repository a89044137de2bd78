' Draws one printed page: an Italian self-declaration replacing the anamnestic certificate for a
' driving-licence medical check, with a data-consent section. It is meant to be called from a
' PrintPage handler. The caller's form is passed untyped and read by late binding, so every
' control it names (SESSO, STAEST, cog, datn, rildoc and the rest) must exist on that object at
' run time. Blank templates with underscores are drawn first. Personal values are then drawn in
' bold at the x positions of those blanks, so they sit over the lines. It then draws a fixed grid
' of yes/no health questions and ends the print job.
Imports System.Drawing.Printing
Partial Module Mostampe

    ''' <summary>
    ''' Draws directly on e.Graphics and returns the same event args after setting HasMorePages to
    ''' False, so the form never spans more than one page. Because formcall is Object, a missing or
    ''' misnamed control on it raises a run-time member-lookup error that reaches the caller. No
    ''' handler is active here.
    ''' </summary>
    Function anamnesticoduplicato(ByVal e As PrintPageEventArgs, ByVal formcall As Object) As PrintPageEventArgs
        'On Error Resume Next
        Dim carafr As New Font("Times New Roman", 9)
        Dim car9 As New Font("Times New Roman", 8)
        Dim car8 As New Font("Times New Roman", 7)
        Dim car8bold As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim car17b As New Font("Times New Roman", 15, FontStyle.Bold)
        Dim car17 As New Font("Times New Roman", 15)
        Dim car17bu As New Font("Times New Roman", 15, FontStyle.Bold Or FontStyle.Underline)
        Dim car10bold As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim car10boldun As New Font("Times New Roman", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim car11boldun As New Font("Times New Roman", 11, FontStyle.Bold Or FontStyle.Underline)
        ' Despite its name, car11 is a 10 point font. car8 is 7 points and car9 is 8 points. Check
        ' the sizes here, not the names, when changing text widths.
        Dim car11 As New Font("Times New Roman", 10)
        Dim carsi As New Font("Times New Roman", 13)
        Dim p As New Pen(Color.Black, CSng(0.5))
        Dim rec As New Rectangle()
        rec = New Rectangle(40, 30, 735, 30)
        e.Graphics.DrawString("DICHIARAZIONE SOSTITUTIVA DEL CERTIFICATO ANAMNESTICO", car17b, Brushes.Black, 60, 20)
        e.Graphics.DrawString("AUTOCERTIFICAZIONE DA FIRMARE IN PRESENZA DEL MEDICO ESAMINATORE", carafr, Brushes.Black, 172, 40)
        ' This outer box spans y 370 to 900. It encloses all the question rows and the first
        ' date/signature line at y 880.
        rec = New Rectangle(30, 370, 745, 530)
        e.Graphics.DrawRectangle(p, rec)
        ' Any value other than exactly "DONNA", including no selection, produces the masculine
        ' wording. The same test picks the gendered phrasing further down.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("La sottoscritta ", car11, Brushes.Black, 35, 160)
            ' A STAEST index above 0 is treated as birth abroad, so the template leaves out the
            ' province blank. Index 0 keeps the "Prov. ( _____ )" field for an Italian birthplace.
            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", car11, Brushes.Black, 35, 185)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", car11, Brushes.Black, 35, 185)
            End If
        Else
            e.Graphics.DrawString("Il sottoscritto ", car11, Brushes.Black, 35, 160)
            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ___________________________________________________________________________________ il ____________", car11, Brushes.Black, 35, 185)
            Else
                e.Graphics.DrawString("nato a ______________________________________________________________________ Prov. ( _____ ) il ____________", car11, Brushes.Black, 35, 185)
            End If
        End If
        If formcall.STAEST.SelectedIndex > 0 Then
            ' For a foreign birth the place is printed as "town (state)", or as the state alone
            ' when the town box is blank or only whitespace.
            If Trim(formcall.Loce.Text) <> "" Then
                e.Graphics.DrawString(formcall.Loce.Text & " (" & formcall.STAEST.SelectedItem & ")", car10bold, Brushes.Black, 91, 185)
            Else
                e.Graphics.DrawString(formcall.STAEST.SelectedItem, car10bold, Brushes.Black, 91, 185)
            End If
        Else
            ' For an Italian birth the town and province are drawn independently. The province is
            ' drawn at x 625, over the "Prov." blank, only when an entry past index 0 is chosen.
            If formcall.Locn.Text <> "" Then e.Graphics.DrawString(formcall.Locn.Text, car10bold, Brushes.Black, 91, 185)
            If formcall.PROVN.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.PROVN.SelectedItem, car10bold, Brushes.Black, 625, 185)
        End If
        ' This is the underline for the surname and name, which are drawn later at x 123, y 160 on
        ' the same line.
        e.Graphics.DrawLine(p, 120, 174, 550, 174)
        e.Graphics.DrawString("Cod. Fisc.  ___________________", car11, Brushes.Black, 555, 160)
        e.Graphics.DrawString("indirizzo residenza ", car11, Brushes.Black, 35, 210)
        e.Graphics.DrawLine(p, 145, 224, 750, 224)
        e.Graphics.DrawString("città  __________________________________________________ prov. ( _____ ), tipo documento di riconoscimento utilizzato", car11, Brushes.Black, 35, 235)
        e.Graphics.DrawString("__________________________ n° ________________  rilasciato il ___________  da __________________________________", car11, Brushes.Black, 35, 260)
        ' The document type is written over the start of the blank line at x 35. Number, issue
        ' date and issuing place follow at the x offsets of their own blanks.
        If formcall.tipdoc.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.tipdoc.SelectedItem, car10bold, Brushes.Black, 35, 260)
        e.Graphics.DrawString(formcall.Ndoc.Text, car10bold, Brushes.Black, 245, 260)
        ' The date is printed only when the masked text differs from its unfilled mask, so an
        ' empty date leaves the blank line visible.
        If formcall.rildoc.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.rildoc.MyDate.Text, car10bold, Brushes.Black, 425, 260)
        e.Graphics.DrawString(formcall.luogodoc.Text, car10bold, Brushes.Black, 535, 260)

        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("la quale informata, in relazione agli stati patologici di seguito elencati, che in caso di dichiarazioni mendaci si provvederà, salvo che non si ", carafr, Brushes.Black, 35, 285)
        Else
            e.Graphics.DrawString("il quale informato, in relazione agli stati patologici di seguito elencati, che in caso di dichiarazioni mendaci si provvederà, salvo che non si ", carafr, Brushes.Black, 35, 285)
        End If
        e.Graphics.DrawString("configuri ipotesi di reato, a sottoporre, ai sensi degli art. 128, 129 e 130 del C.d.S. così come modificati dagli art. 9, 10 e 11 del D.P.R. del", carafr, Brushes.Black, 35, 300)
        e.Graphics.DrawString("19 aprile 1994 n° 575, a revisione la patente di guida con conseguente revoca o sospensione della stessa, ", carafr, Brushes.Black, 35, 315)
        e.Graphics.DrawString("DICHIARA", car17bu, Brushes.Black, 360, 340)

        ' Moving the origin to (10, 650) and rotating 270 degrees makes the text run bottom to top
        ' along the left margin.
        e.Graphics.TranslateTransform(10, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", carafr, Brushes.Black, 7, 7)
        ' Without this reset, every later coordinate would be rotated and offset as well.
        e.Graphics.ResetTransform()

        e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, car10bold, Brushes.Black, 123, 160)

        ' The birth date lands at x 695, over the "il ____________" blank at the end of the
        ' birthplace line.
        If formcall.datn.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.datn.MyDate.Text, car10bold, Brushes.Black, 695, 185)
        If Trim(formcall.Locr.Text) <> "" Then e.Graphics.DrawString(Trim(formcall.Locr.Text), car10bold, Brushes.Black, 110, 235)
        If formcall.PROVR.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.PROVR.SelectedItem, car10bold, Brushes.Black, 470, 235)
        ' Street type, street and house number are trimmed and joined with two spaces. If all
        ' three are empty, only the spaces are drawn.
        e.Graphics.DrawString(Trim(formcall.Topr.Text) & "  " & Trim(formcall.Indr.Text) & "  " & Trim(formcall.NCIVR.Text), car10bold, Brushes.Black, 160, 210)
        e.Graphics.DrawString(Trim(formcall.Codf.Text), car10bold, Brushes.Black, 620, 160)
        Dim widthnoval As New SizeF()
        widthnoval = New SizeF()

        ' Each question row is 40 units tall with a base y. The title is at y, the follow-up
        ' prompt at y+15, "SI NO" at y+5, the fill-in line at y+28 and the row separator at y+36.
        ' For the first row, base 380 gives 408 and 416.
        e.Graphics.DrawString("Sussistono malattie dell'apparato CARDIO CIRCOLATORIO ", carafr, Brushes.Black, 35, 380)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 395)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 385)
        e.Graphics.DrawLine(p, 30, 416, 775, 416)
        ' The fill-in line starts right after the prompt text. If the prompt measures 100 units
        ' wide, the line runs from x 135 (35 + 100) to 695, just before the "SI NO" at 710.
        widthnoval = e.Graphics.MeasureString("Se SI, indicare quali ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 408, 695, 408)

        e.Graphics.DrawString("Sussiste DIABETE (mellito) ", carafr, Brushes.Black, 35, 420)
        e.Graphics.DrawString("Se SI, indicare se insulino-dipendente   SI     NO ", carafr, Brushes.Black, 35, 435)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 425)
        e.Graphics.DrawLine(p, 30, 456, 775, 456)
        widthnoval = e.Graphics.MeasureString("Se SI, indicare se insulino-dipendente   SI     NO ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 448, 695, 448)

        e.Graphics.DrawString("Sussistono altre PATOLOGIE ENDOCRINE", carafr, Brushes.Black, 35, 460)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 475)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 465)
        e.Graphics.DrawLine(p, 30, 496, 775, 496)
        widthnoval = e.Graphics.MeasureString("Se SI, indicare quali ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 488, 695, 488)

        e.Graphics.DrawString("Sussitono TURBE PSICHICHE e/o PATOLOGIE PSICHICHE", carafr, Brushes.Black, 35, 500)
        e.Graphics.DrawString("Se SI, indicare quali e in quale periodo ne ha sofferto ", carafr, Brushes.Black, 35, 515)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 505)
        e.Graphics.DrawLine(p, 30, 536, 775, 536)
        widthnoval = e.Graphics.MeasureString("Se SI, indicare quali e in quale periodo ne ha sofferto ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 528, 695, 528)

        e.Graphics.DrawString("Fà uso di SOSTANZE PSICOATTIVE ", carafr, Brushes.Black, 35, 540)
        e.Graphics.DrawString("Se SI, specificare quali ", carafr, Brushes.Black, 35, 555)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 545)
        e.Graphics.DrawLine(p, 30, 576, 775, 576)
        ' Rows with a measured prompt get a separate MeasureString call for that prompt. The
        ' prompts here and at the next row are measured without their trailing space, so their
        ' lines start slightly closer to the text.
        widthnoval = e.Graphics.MeasureString("Se SI, specificare quali", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 568, 695, 568)

        e.Graphics.DrawString("Sussistono patologie del SISTEMA NERVOSO)", carafr, Brushes.Black, 35, 580)
        e.Graphics.DrawString("Se SI, specificare quali ", carafr, Brushes.Black, 35, 595)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 585)
        e.Graphics.DrawLine(p, 30, 616, 775, 616)
        widthnoval = e.Graphics.MeasureString("Se SI, specificare quali", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 608, 695, 608)

        e.Graphics.DrawString("Soffre di EPILESSIA o ha manifestato CRISI EPILETTICHE (o convulsioni)", carafr, Brushes.Black, 35, 620)
        e.Graphics.DrawString("Se SI, la data dell’ultima crisi ", carafr, Brushes.Black, 35, 635)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 625)
        e.Graphics.DrawLine(p, 30, 656, 775, 656)
        widthnoval = e.Graphics.MeasureString("Se SI, la data dell’ultima crisi ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 648, 695, 648)

        e.Graphics.DrawString("Sussistono malattie del SANGUE", carafr, Brushes.Black, 35, 660)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 675)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 665)
        e.Graphics.DrawLine(p, 30, 696, 775, 696)
        widthnoval = e.Graphics.MeasureString("Se SI, indicare quali ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 688, 695, 688)

        e.Graphics.DrawString("Sussistono malattie dell’apparato URO-GENITALE", carafr, Brushes.Black, 35, 700)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 715)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 705)
        e.Graphics.DrawLine(p, 30, 736, 775, 736)
        ' There is no MeasureString call here. The width measured for "Se SI, indicare quali " on
        ' the blood-diseases row is reused. That works because this row has the identical prompt
        ' in the same font.
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 728, 695, 728)

        e.Graphics.DrawString("Sussistono patologie VISIVE", car11, Brushes.Black, 35, 740)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 755)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 745)
        e.Graphics.DrawLine(p, 30, 776, 775, 776)
        ' This also reuses the width measured for "Se SI, indicare quali ", which matches the
        ' prompt drawn just above.
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 768, 695, 768)

        e.Graphics.DrawString("Sussistono patologie UDITIVE", car11, Brushes.Black, 35, 780)
        e.Graphics.DrawString("Se SI, indicare quali ", carafr, Brushes.Black, 35, 795)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 785)
        e.Graphics.DrawLine(p, 30, 816, 775, 816)
        ' This reuse depends on the prompt staying identical to the last measured one. Changing
        ' either text without measuring again would misplace the line.
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 808, 695, 808)

        e.Graphics.DrawString("E' INVALIDO CIVILE o del LAVORO o di GUERRA o per SERVIZIO", car11, Brushes.Black, 35, 820)
        e.Graphics.DrawString("Se SI, specificare per quale malattie e in quale misura (% Tab) ", carafr, Brushes.Black, 35, 835)
        e.Graphics.DrawString("SI   NO", carsi, Brushes.Black, 710, 825)
        e.Graphics.DrawLine(p, 30, 856, 775, 856)
        ' The width is measured again here because this prompt is longer than the reused one.
        widthnoval = e.Graphics.MeasureString("Se SI, specificare per quale malattie e in quale misura (% Tab) ", carafr)
        e.Graphics.DrawLine(Pens.Black, CSng(widthnoval.Width + 35), 848, 695, 848)

        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", carafr, Brushes.Black, 35, 880)

        e.Graphics.DrawRectangle(p, rec)

        ' A second box from y 900 to 1100 frames the data-consent section below the questionnaire.
        rec = New Rectangle(30, 900, 745, 200)
        e.Graphics.DrawRectangle(p, rec)

        e.Graphics.DrawString("DICHIARAZIONE DI CONSENSO AL TRATTAMENTO DEI DATI SENSIBILI", car10bold, Brushes.Black, 180, 910)
        ' This uses the same gender choice as the header, applied to the consent paragraph's
        ' opening words.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("La sottoscritta dichiara altresì di aver ricevuto le informazioni di cui al nuovo Regolamento Europeo in materia di trattamento e conservazione dei dati", car8, Brushes.Black, 35, 925)
        Else
            e.Graphics.DrawString("Il sottoscritto dichiara altresì di aver ricevuto le informazioni di cui al nuovo Regolamento Europeo in materia di trattamento e conservazione dei dati", car8, Brushes.Black, 35, 925)
        End If

        e.Graphics.DrawString("personali 2016/679; di essere consapevole che l'accertamento medico-legale è obbligatorio al fine di accertare l'assenza di condizioni ostative al rilascio", car8, Brushes.Black, 35, 940)
        e.Graphics.DrawString("dell'idoneità per il conseguimento o la conferma di validità della patente di guida e che i propri dati saranno trattati e custoditi del medico responsabile del", car8, Brushes.Black, 35, 955)
        e.Graphics.DrawString("procedimento e titolare del trattamento per le finalità previste e per il periodo di legge.", car8, Brushes.Black, 35, 970)
        ' The consent section has two date/signature lines: one for the data-processing
        ' declaration and one at y 1080 for the opposition or consent to electronic transmission.
        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", carafr, Brushes.Black, 35, 1005)
        e.Graphics.DrawString("Manifesto OPPOSIZIONE/CONSENSO all'invio telematico dei dati relativi alla presente prestazione ai sensi del D.M. 31/07/2015 art.3, cm.2, lett. b.", car8, Brushes.Black, 35, 1035)
        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", carafr, Brushes.Black, 35, 1080)

        ' Only the fonts and pen created in this method are disposed. Brushes.Black and Pens.Black
        ' are shared system objects and are not released here.
        carafr.Dispose() : car9.Dispose() : car8.Dispose() : car8bold.Dispose()
        car17b.Dispose() : car17.Dispose() : car17bu.Dispose() : car10bold.Dispose()
        car10boldun.Dispose() : car11boldun.Dispose() : car11.Dispose() : carsi.Dispose()
        p.Dispose()

        ' Setting this to False tells the PrintDocument that this page is the last one.
        e.HasMorePages = False
        Return e
    End Function

End Module
