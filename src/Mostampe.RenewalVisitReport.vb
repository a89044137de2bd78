' Draws one page of a printed medical-visit report for confirming a driving licence, filling its
' blanks with values read from controls on a caller-supplied form object. The function is meant to
' serve as the body of a PrintPage handler. It draws, in order, a header with the protocol number
' and operator code, the person's identity and licence block, a legal declaration paragraph, a
' ten-row table of yes/no health questions, and a data-processing consent box. It then sets
' HasMorePages and returns the same event args. Every value comes from late-bound members of
' formcall. Fonts and the pen are created on each call and disposed before returning.
Imports System.Drawing.Printing
Imports System.Drawing
Partial Module Mostampe
    ''' <summary>
    ''' formcall is typed Object, so each access such as formcall.codautos.SelectedIndex is resolved
    ''' at run time. The passed form must expose controls with exactly these names and members,
    ''' including the MyDate member of the date controls.
    ''' </summary>
    Public Function anamnesticorinnovo(ByVal e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        ' With On Error Resume Next, any statement that fails is skipped and drawing continues
        ' with the next one. This covers a member absent from formcall or a SelectedItem of
        ' Nothing, so the page is still printed with that item blank instead of raising an
        ' exception.
        On Error Resume Next
        ' Twelve Times New Roman fonts differ only in size and style, and all twelve are disposed
        ' at the end. Fixed labels use the regular fonts, while values taken from the form use the
        ' bold fontrid, so entered data stands out over the blank lines.
        Dim FontBase As New Font("Times New Roman", 9)
        Dim FontBase8 As New Font("Times New Roman", 8)
        Dim FontBase7 As New Font("Times New Roman", 7)
        Dim fontb As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fonttitolo As New Font("Times New Roman", 15, FontStyle.Bold)
        Dim fonttitolo2 As New Font("Times New Roman", 15)
        Dim fonttitolo3 As New Font("Times New Roman", 15, FontStyle.Bold Or FontStyle.Underline)
        Dim fontrid As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontunderline As New Font("Times New Roman", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fonttitolo4 As New Font("Times New Roman", 11, FontStyle.Bold Or FontStyle.Underline)
        Dim fontridp As New Font("Times New Roman", 10)
        Dim FontCaratteri As New Font("Times New Roman", 13)
        Dim PenTitolo As Pen
        ' A thin black pen draws the boxes, the frame rules and the row separators of the question
        ' table.
        PenTitolo = New Pen(Color.Black, 0.5)
        ' The header box runs from x 40 to 775 and from y 30 to 60, and holds the protocol and
        ' operator-code labels with their values.
        Dim BoxNumeroProtocollo As New Rectangle(40, 30, 735, 30)
        e.Graphics.DrawRectangle(PenTitolo, BoxNumeroProtocollo)
        e.Graphics.DrawString("Protocollo", fonttitolo2, Brushes.Black, 40, 35)
        e.Graphics.DrawString("Cod. Operatore", fonttitolo2, Brushes.Black, 570, 35)
        ' Index 0 is excluded as well as -1, so the first list entry is never printed. Only a
        ' later selection is written at x 720, next to the operator label.
        If formcall.codautos.SelectedIndex > 0 Then
            e.Graphics.DrawString(formcall.codautos.SelectedItem, fonttitolo, Brushes.Black, 720, 35)
        End If
        ' The barcode image is drawn only when the protocol text is not blank after trimming. It
        ' is needed just for this draw call, so it is disposed straight away.
        If (formcall.propat.text.trim) <> "" Then
            Dim bc As Image = Code128(formcall.propat.Text, "A")
            e.Graphics.DrawImage(bc, 70, 65)
            bc.Dispose()
        End If

        ' The title rectangle spans the full page width and the format centres text on both axes,
        ' so the title sits in the middle whatever the paper width.
        Dim BoxTitolo As New Rectangle(0, 65, e.PageBounds.Width, 20)
        Dim StringaCentrata As StringFormat = New StringFormat()
        StringaCentrata.Alignment = StringAlignment.Center
        StringaCentrata.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("RELAZIONE DI VISITA MEDICA", fonttitolo4, Brushes.Black, BoxTitolo, StringaCentrata)
        ' The same variable is reused for the subtitle box 15 units lower.
        BoxTitolo = New Rectangle(0, 80, e.PageBounds.Width, 20)
        e.Graphics.DrawString("(da conservare agli atti)", FontBase, Brushes.Black, BoxTitolo, StringaCentrata)


        ' This frame encloses the question table and its signature line, from y 370 to 900. It is
        ' drawn again later before the consent frame is added.
        Dim RettTitolo As New Rectangle(30, 370, 745, 530)
        e.Graphics.DrawRectangle(PenTitolo, RettTitolo)


        ' Underscore runs in the labels act as blank fill-in lines. The form's values are later
        ' drawn over them at matching coordinates, for example AbiPoss at (325, 110) on this line.
        e.Graphics.DrawString("Conferma della patente guida con abilitazioni _________________________________________________", fontridp, Brushes.Black, 35, 110)
        e.Graphics.DrawString("Cod. Fisc.  _____________________", fontridp, Brushes.Black, 555, 160)
        e.Graphics.DrawString("VISITA MEDICA iniziata in data _____________  relativa alla persona di :", fontridp, Brushes.Black, 35, 135)
        ' Only the exact item "DONNA" selects the feminine wording. Any other value, including no
        ' selection, prints the masculine form.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("La sottoscritta ", fontridp, Brushes.Black, 35, 160)
            ' An STAEST index above 0 is taken as a foreign birth state, so the birthplace line
            ' leaves out the province slot. Index 0 or no selection prints the version with "Prov.
            ' ( _____ )".
            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", fontridp, Brushes.Black, 35, 185)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", fontridp, Brushes.Black, 35, 185)
            End If
        Else
            e.Graphics.DrawString("Il sottoscritto ", fontridp, Brushes.Black, 35, 160)

            If formcall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", fontridp, Brushes.Black, 35, 185)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", fontridp, Brushes.Black, 35, 185)
            End If
        End If
        ' This follows the same STAEST test as the labels above. For a foreign birth, a Loce value
        ' of X with state Y prints as "X (Y)", or just the state when Loce is blank. Otherwise the
        ' Locn locality prints at x 91 and the province at x 625, over the Prov. slot.
        If formcall.STAEST.SelectedIndex > 0 Then
            If Trim(formcall.Loce.Text) <> "" Then
                e.Graphics.DrawString(formcall.Loce.Text & " (" & formcall.STAEST.SelectedItem & ")", fontrid, Brushes.Black, 91, 185)
            Else
                e.Graphics.DrawString(formcall.STAEST.SelectedItem, fontrid, Brushes.Black, 91, 185)
            End If
        Else
            If formcall.Locn.Text <> "" Then
                e.Graphics.DrawString(formcall.Locn.Text, fontrid, Brushes.Black, 91, 185)
            End If

            If formcall.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(formcall.PROVN.SelectedItem, fontrid, Brushes.Black, 625, 185)
            End If
        End If


        ' The name line has no underscores in its label, so this rule at y 174 supplies the blank
        ' under the text drawn at y 160.
        e.Graphics.DrawLine(PenTitolo, 120, 174, 550, 174)
        e.Graphics.DrawString("indirizzo residenza ", fontridp, Brushes.Black, 35, 210)
        ' The residence-address label is also free of underscores, so its blank is this rule at y
        ' 224.
        e.Graphics.DrawLine(PenTitolo, 145, 224, 770, 224)
        e.Graphics.DrawString("città  __________________________________________________ prov. ( _____ ), nell'ambito dell'accertamento medico legale", fontridp, Brushes.Black, 35, 235)
        e.Graphics.DrawString("per la conferma di validità della patente n° _____________  rilasciata il ___________  da ______________________________", fontridp, Brushes.Black, 35, 260)
        ' The licence number, issue date and issuing place are written over the blanks of the
        ' label at y 260.
        e.Graphics.DrawString(formcall.Npatposs.Text, fontrid, Brushes.Black, 285, 260)
        e.Graphics.DrawString(formcall.AbiPoss.Text, fontrid, Brushes.Black, 325, 110)

        ' The protocol text is printed in bold inside the header box even when empty, because only
        ' the barcode step tests for blank text.
        e.Graphics.DrawString(formcall.propat.Text, fonttitolo, Brushes.Black, 140, 35)
        ' "  /  /    " is the text of an untouched masked date field, so a date is printed only
        ' once something has been entered.
        If formcall.datvis.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.datvis.MyDate.Text, fontrid, Brushes.Black, 235, 135)
        If formcall.emiss.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.emiss.MyDate.Text, fontrid, Brushes.Black, 450, 260)
        e.Graphics.DrawString(formcall.luogo.Text, fontrid, Brushes.Black, 555, 260)

        ' The legal warning is built in three parts and wrapped by DrawString to the width of the
        ' rectangle below.
        Dim stringa As String = "il quale informato, in relazione agli stati patologici di seguito elencati, che in caso di dichiarazioni mendaci si provvederà, salvo che non si "
        stringa += "configuri ipotesi di reato, a sottoporre, ai sensi degli art. 128, 129 e 130 del C.d.S. così come modificati dagli art. 9, 10 e 11 del D.P.R. del "
        stringa += "19 aprile 1994 n° 575, a revisione la patente di guida con conseguente revoca o sospensione della stessa"


        ' risultato receives the measured width of each row's prompt, which sets where that row's
        ' answer line begins.
        Dim risultato As SizeF
        ' A left edge of 35 and a width of PageBounds.Width - 75 leave a 40-unit right margin. The
        ' paragraph has 60 units of height above the DICHIARA heading.
        Dim BoxTitoloinst As New Rectangle(35, 286, e.PageBounds.Width - 75, 60)
        e.Graphics.DrawString(stringa, FontBase, Brushes.Black, BoxTitoloinst)
        ' "DICHIARA" is centred at y 340, between the paragraph and the table frame starting at y
        ' 370.
        BoxTitolo = New Rectangle(0, 340, e.PageBounds.Width, 20)
        e.Graphics.DrawString("DICHIARA", fonttitolo3, Brushes.Black, BoxTitolo, StringaCentrata)

        ' Translating to (5, 650) and rotating 270 degrees makes the small text run upward along
        ' the left edge. ResetTransform is required, or every later string would also be rotated.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", FontBase7, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' Surname and name are joined by two spaces and placed over the rule drawn at y 174.
        e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, fontrid, Brushes.Black, 123, 160)
        If formcall.datn.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(formcall.datn.MyDate.Text, fontrid, Brushes.Black, 695, 185)
        ' The residence town and province fill the "città" line at y 235.
        If Trim(formcall.Locr.Text) <> "" Then e.Graphics.DrawString(Trim(formcall.Locr.Text), fontrid, Brushes.Black, 110, 235)
        If formcall.PROVR.SelectedIndex > 0 Then
            e.Graphics.DrawString(formcall.PROVR.SelectedItem, fontrid, Brushes.Black, 470, 235)
        End If
        ' Street type, street and house number are trimmed and joined by two spaces. The result is
        ' drawn even when all three are empty.
        e.Graphics.DrawString(Trim(formcall.Topr.Text) & "  " & Trim(formcall.Indr.Text) & "  " & Trim(formcall.NCIVR.Text), fontrid, Brushes.Black, 160, 210)
        ' The tax code lands on the Cod. Fisc. blank that starts at x 555 on the y 160 line.
        e.Graphics.DrawString(Trim(formcall.Codf.Text), fontrid, Brushes.Black, 620, 160)

        ' Each question row is 40 units high, starting at y. The question sits at y, the prompt at
        ' y+15, "SI   NO" at x 710 and y+5, the answer rule at y+28 and the separator at y+36. For
        ' the first row, y = 380 gives a rule at 408 and a separator at 416.
        e.Graphics.DrawString("Sussistono malattie dell'apparato CARDIO CIRCOLATORIO ", FontBase, Brushes.Black, 35, 380)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 395)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 385)
        e.Graphics.DrawLine(PenTitolo, 30, 416, 775, 416)
        risultato = New SizeF()
        ' MeasureString returns the prompt's rendered width, so the answer rule starts at 35 +
        ' width, just after the prompt. It stops at 695, before the SI/NO column at 710.
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 408, 695, 408)
        e.Graphics.DrawString("Sussiste DIABETE (mellito) ", FontBase, Brushes.Black, 35, 420)
        e.Graphics.DrawString("Se SI, indicare se insulino-dipendente   SI     NO ", FontBase, Brushes.Black, 35, 435)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 425)
        e.Graphics.DrawLine(PenTitolo, 30, 456, 775, 456)
        ' The measured prompt includes its own inline "SI     NO" options, so the answer rule
        ' starts after them.
        risultato = e.Graphics.MeasureString("Se SI, indicare se insulino-dipendente   SI     NO ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 448, 695, 448)

        ' The same 40-unit pattern continues for each remaining row, down to the last row at y
        ' 820.
        e.Graphics.DrawString("Sussistono altre PATOLOGIE ENDOCRINE", FontBase, Brushes.Black, 35, 460)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 475)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 465)
        e.Graphics.DrawLine(PenTitolo, 30, 496, 775, 496)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 488, 695, 488)

        e.Graphics.DrawString("Sussistono TURBE PSICHICHE e/o PATOLOGIE PSICHICHE", FontBase, Brushes.Black, 35, 500)
        e.Graphics.DrawString("Se SI, indicare quali e in quale periodo ne ha sofferto ", FontBase, Brushes.Black, 35, 515)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 505)
        e.Graphics.DrawLine(PenTitolo, 30, 536, 775, 536)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali e in quale periodo ne ha sofferto ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 528, 695, 528)

        e.Graphics.DrawString("Fà uso di SOSTANZE PSICOATTIVE, ALCOLICI O STUPEFACENTE ", FontBase, Brushes.Black, 35, 540)
        e.Graphics.DrawString("Se SI, specificare quali ", FontBase, Brushes.Black, 35, 555)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 545)
        e.Graphics.DrawLine(PenTitolo, 30, 576, 775, 576)
        risultato = e.Graphics.MeasureString("Se SI, specificare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 568, 695, 568)

        e.Graphics.DrawString("Sussistono patologie del SISTEMA NERVOSO)", FontBase, Brushes.Black, 35, 580)
        e.Graphics.DrawString("Se SI, specificare quali ", FontBase, Brushes.Black, 35, 595)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 585)
        e.Graphics.DrawLine(PenTitolo, 30, 616, 775, 616)
        risultato = e.Graphics.MeasureString("Se SI, specificare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 608, 695, 608)

        e.Graphics.DrawString("Soffre di EPILESSIA o ha manifestato CRISI EPILETTICHE (o convulsioni)", FontBase, Brushes.Black, 35, 620)
        e.Graphics.DrawString("Se SI, la data dell’ultima crisi ", FontBase, Brushes.Black, 35, 635)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 625)
        e.Graphics.DrawLine(PenTitolo, 30, 656, 775, 656)
        risultato = e.Graphics.MeasureString("Se SI, la data dell’ultima crisi ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 648, 695, 648)

        e.Graphics.DrawString("Sussistono malattie del SANGUE", FontBase, Brushes.Black, 35, 660)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 675)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 665)
        e.Graphics.DrawLine(PenTitolo, 30, 696, 775, 696)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 688, 695, 688)

        e.Graphics.DrawString("Sussistono malattie dell’apparato URO-GENITALE", FontBase, Brushes.Black, 35, 700)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 715)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 705)
        e.Graphics.DrawLine(PenTitolo, 30, 736, 775, 736)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 728, 695, 728)

        ' The visual and hearing rows print their question in the 10-point fontridp rather than
        ' the 9-point FontBase used above.
        e.Graphics.DrawString("Sussistono patologie VISIVE", fontridp, Brushes.Black, 35, 740)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 755)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 745)
        e.Graphics.DrawLine(PenTitolo, 30, 776, 775, 776)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 768, 695, 768)

        e.Graphics.DrawString("Sussistono patologie UDITIVE", fontridp, Brushes.Black, 35, 780)
        e.Graphics.DrawString("Se SI, indicare quali ", FontBase, Brushes.Black, 35, 795)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 785)
        e.Graphics.DrawLine(PenTitolo, 30, 816, 775, 816)
        risultato = e.Graphics.MeasureString("Se SI, indicare quali ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 808, 695, 808)

        ' The last row starts at y 820. Its separator at 856 leaves room for the signature line at
        ' 880 inside the frame, which ends at 900.
        e.Graphics.DrawString("E' INVALIDO CIVILE o del LAVORO o di GUERRA o per SERVIZIO", fontridp, Brushes.Black, 35, 820)
        e.Graphics.DrawString("Se SI, specificare per quale malattie e in quale misura (% Tab) ", FontBase, Brushes.Black, 35, 835)
        e.Graphics.DrawString("SI   NO", FontCaratteri, Brushes.Black, 710, 825)
        e.Graphics.DrawLine(PenTitolo, 30, 856, 775, 856)
        risultato = e.Graphics.MeasureString("Se SI, specificare per quale malattie e in quale misura (% Tab) ", FontBase)
        e.Graphics.DrawLine(Pens.Black, risultato.Width + 35, 848, 695, 848)

        ' This date and signature line closes the declaration inside the first frame.
        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", FontBase, Brushes.Black, 35, 880)

        ' The table frame is drawn again, then a second frame from y 900 to 1100 is added for the
        ' consent section.
        e.Graphics.DrawRectangle(PenTitolo, RettTitolo)
        RettTitolo = New Rectangle(30, 900, 745, 200)
        e.Graphics.DrawRectangle(PenTitolo, RettTitolo)
        ' stringa is reused for the data-processing notice, replacing the earlier legal paragraph.
        stringa = "Il sottoscritto dichiara di aver ricevuto informazioni circa le modalità e le finalità del trattamento, i tempi di conservazione e sui propri diritti, come previsto "
        stringa += "dal Regolamento Europeo 2016/679 in materia di dati personali. Di essere consapevole che l'accertamento medico-legale è obbligatorio al fine di accertare l'assenza di "
        stringa += "condizioni ostative al rilascio dell'idoneità per il conseguimento o la conferma di validità della patente di guida e che i propri dati, per cui non occore dare il consenso, saranno "
        stringa += "trattati e custoditi del medico responsabile del procedimento e titolare del trattamento per le finalità previste e per il periodo di legge."

        StringaCentrata.Alignment = StringAlignment.Center
        StringaCentrata.LineAlignment = StringAlignment.Center
        BoxTitolo = New Rectangle(0, 910, e.PageBounds.Width, 20)
        e.Graphics.DrawString("TRATTAMENTO DATI SENSIBILI", fontrid, Brushes.Black, BoxTitolo, StringaCentrata)
        ' The notice wraps within y 925 to 1005, and its signature line is placed at y 1005,
        ' directly below it.
        BoxTitoloinst = New Rectangle(35, 925, e.PageBounds.Width - 75, 80)
        e.Graphics.DrawString(stringa, FontBase, Brushes.Black, BoxTitoloinst)

        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", FontBase, Brushes.Black, 35, 1005)


        ' The telematic-transmission consent line uses the 8-point font, and its signature line at
        ' y 1080 stays inside the frame ending at 1100.
        e.Graphics.DrawString("Manifesto OPPOSIZIONE/CONSENSO all'invio telematico dei dati relativi alla presente prestazione ai sensi del D.M. 31/07/2015 art.3, cm.2, lett. b.", FontBase8, Brushes.Black, 35, 1035)
        e.Graphics.DrawString("Data ____________________                                                   Firma del dichiarante _________________________________________", FontBase, Brushes.Black, 35, 1080)

        ' Setting HasMorePages to True makes the print job raise PrintPage again. This function
        ' draws only this page, so whatever handles the next event must draw the following page.
        e.HasMorePages = True
        ' All fonts and the pen are released here. Because of On Error Resume Next, these lines
        ' still run after an earlier drawing statement fails.
        FontBase.Dispose() : FontBase8.Dispose() : FontBase7.Dispose() : fontb.Dispose()
        fonttitolo.Dispose() : fonttitolo2.Dispose() : fonttitolo3.Dispose() : fontrid.Dispose()
        fontunderline.Dispose() : fonttitolo4.Dispose() : fontridp.Dispose() : FontCaratteri.Dispose()
        PenTitolo.Dispose()
        ' The same args object is returned, so the caller sees the HasMorePages value set above.
        Return e
    End Function


End Module
