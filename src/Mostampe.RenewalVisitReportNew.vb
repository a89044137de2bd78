' Prints a one-page medical visit report for a driving-licence renewal by drawing fixed form text,
' boxes, blank lines and check squares straight onto the print page's Graphics at hard-coded
' coordinates. Values read from the calling form (protocol number, operator code, personal data,
' birthplace, residence, licence data and visit date) are overlaid in bold onto the matching
' blanks, so each overlay's X/Y must stay in step with the underscores of the label it fills. Sex
' and foreign-nationality selections pick between alternative label wordings. The rest of the page
' is left blank for the doctor to complete by hand, and the method ends the print job after this
' single page.
Imports System.Security.Cryptography
Imports GarbeTo.ESAMI
Imports GarbeTo.modulo
Imports GarbeTo.CiTO
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports CIE
Imports Newtonsoft.Json.Linq
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports Newtonsoft.Json

Partial Module Mostampe

    ''' <summary>
    ''' The form arrives as Object, so every member access on formcall (propat, codautos, SESSO,
    ''' datvis and the others) is late-bound and resolved at run time; renaming or removing a
    ''' control on the form is not caught at compile time. The caller gets back the same event-args
    ''' object it passed in, after drawing on its Graphics.
    ''' </summary>
    Public Function anamnesticorinnovonew(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal formcall As Object) As System.Drawing.Printing.PrintPageEventArgs

        ' Any run-time error, such as a missing form member or a failed barcode image, skips to
        ' the next statement, so that element is left off the page while the rest still prints and
        ' the fonts at the end are still disposed.
        On Error Resume Next

        ' All fonts are created here and disposed together at the end; sng13 and sng10behu are
        ' built and disposed but no text is drawn with them.
        Dim sng9 As New Font("Times New Roman", 9)
        Dim sng8 As New Font("Times New Roman", 8)
        Dim sng7 As New Font("Times New Roman", 7)
        Dim sng9b As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim protocol As New Font("Times New Roman", 15, FontStyle.Bold)
        Dim prot As New Font("Times New Roman", 15)
        Dim sig12BU As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim sng10b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim sng10behu As New Font("Times New Roman", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim sng11behu As New Font("Times New Roman", 11, FontStyle.Bold Or FontStyle.Underline)
        Dim sng10 As New Font("Times New Roman", 10)
        Dim sng13 As New Font("Times New Roman", 13)
        Dim sng8b As New Font("Times New Roman", 8, FontStyle.Bold)

        ' A half-unit black pen is used for every outline, check square and the two extra
        ' underlines; the question underlines use the stock Pens.Black instead.
        Dim drawpenrett As New Pen(Drawing.Color.Black, 0.5F) 'spessore del pen 

        Dim yvalue As Integer = 25
        Dim xvalue As Integer = 20
        ' The first argument is the X position and the second the Y, despite the variable names:
        ' the protocol box starts at (25, 20), is 30 high and is 75 narrower than the page, so on
        ' an A4 page 827 units wide it spans X 25 to 777.
        Dim secondrect As Rectangle = New Rectangle(yvalue, xvalue, e.PageBounds.Width - 75, 30) 'RIQUADRO ESTERNO DI PROTOCOLLO
        ' The barcode is drawn only when the protocol text is not blank, inside the protocol box
        ' to the right of the protocol number printed further down.
        If formcall.propat.text.trim <> "" Then
            Dim myCode3Of9Extended As Image = Code128(formcall.propat.Text, "A")

            e.Graphics.DrawImage(myCode3Of9Extended, 280, 24)
            ' The barcode image is disposed right after drawing because a new one is created on
            ' every page print.
            myCode3Of9Extended.Dispose()
        End If
        e.Graphics.DrawRectangle(drawpenrett, secondrect)


        e.Graphics.DrawString("Protocollo", prot, Brushes.Black, 27, 25)
        e.Graphics.DrawString("Cod. Operatore", prot, Brushes.Black, 570, 25)
        ' Index 0 of the operator-code list is never printed, so only a real selection from index
        ' 1 on appears next to the label at X 720.
        If formcall.codautos.SelectedIndex > 0 Then e.Graphics.DrawString(formcall.codautos.SelectedItem, protocol, Brushes.Black, 720, 25)


        Dim ZZ As Integer = 0
        Dim XX As Integer = 55 'FINE DEL RIQUADRO PROTOCOLLO
        ' Title rectangles span the full page width from X 0, so together with the centred
        ' StringFormat the text is centred on the page, around X 413 on an 827-wide page, rather
        ' than inside the 25-unit margin.
        Dim ThirdRect = New Rectangle(ZZ, XX, e.PageBounds.Width, 20)
        Dim sfa As New System.Drawing.StringFormat()
        sfa.Alignment = StringAlignment.Center
        sfa.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("RELAZIONE DI VISITA MEDICA", sng11behu, Brushes.Black, ThirdRect, sfa)

        Dim yy As Integer = 0
        Dim xx2 As Integer = 70 'CORREZIONE DEL RIQUADRO PER FARE LO STAMPATO
        Dim FourhRect = New Rectangle(yy, xx2, e.PageBounds.Width, 20)

        e.Graphics.DrawString("(da conservare agli atti)", sng9, Brushes.Black, FourhRect, sfa)

        ' The licence categories of the form are overlaid on this blank later, at (310, 97).
        e.Graphics.DrawString("Conferma della patente guida con abilitazioni _______________________________________________________  ", sng10, Brushes.Black, 25, 95)
        ' Any value other than "DONNA", including no selection, gets the masculine wording; the
        ' same test is repeated for the title and the final judgement.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("Visita medica iniziata in data _____________ relativa alla :  ", sng10, Brushes.Black, 25, 113)
        Else
            e.Graphics.DrawString("Visita medica iniziata in data _____________ relativa al :  ", sng10, Brushes.Black, 25, 113)
        End If

        e.Graphics.DrawString("Cod. Fisc.  _____________________", sng10, Brushes.Black, 555, 131)

        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("Signora", sng10, Brushes.Black, 25, 131)
            ' A selected index above 0 means a foreign country, so the birthplace line is printed
            ' without the province slot, whose blank would have no value to hold.
            If formcall.STAEST.SelectedIndex > 0 Then 'da listare solo se non italiani
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", sng10, Brushes.Black, 25, 149)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", sng10, Brushes.Black, 25, 149)
            End If
        Else
            e.Graphics.DrawString("Signor ", sng10, Brushes.Black, 25, 131)
            If formcall.STAEST.SelectedIndex > 0 Then 'da listare solo se non italiani
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", sng10, Brushes.Black, 25, 149)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", sng10, Brushes.Black, 25, 149)
            End If
        End If

        ' For a foreign birthplace the foreign town is followed by the country in brackets, or
        ' only the country is printed if no town was typed; for an Italian birthplace the town and
        ' province are printed separately, with the province at X 615 inside the "Prov. ( _____ )"
        ' gap.
        If formcall.STAEST.SelectedIndex > 0 Then 'Nazionalità Estera (se solo ITALIANI è 0)
            If Trim(formcall.Loce.Text) <> "" Then
                e.Graphics.DrawString(formcall.Loce.Text & " (" & formcall.STAEST.SelectedItem & ")", sng9b, Brushes.Black, 81, 151)
            Else
                e.Graphics.DrawString(formcall.STAEST.SelectedItem, sng9b, Brushes.Black, 81, 151)
            End If
        Else
            If formcall.Locn.Text <> "" Then
                e.Graphics.DrawString(formcall.Locn.Text, sng9b, Brushes.Black, 81, 151)
            End If
            If formcall.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(formcall.PROVN.SelectedItem, sng9b, Brushes.Black, 615, 151)
            End If
        End If

        ' These two rules underline the name and residence-address areas, whose labels have no
        ' underscores of their own; the name and address values are drawn on them later.
        e.Graphics.DrawLine(drawpenrett, 80, 145, 550, 145)
        e.Graphics.DrawLine(drawpenrett, 145, 182, 770, 182)

        e.Graphics.DrawString("indirizzo residenza ", sng10, Brushes.Black, 25, 167)
        e.Graphics.DrawString("città  __________________________________________________ prov. ( _____ ), nell'ambito dell'accertamento medico legale", sng10, Brushes.Black, 25, 185)
        e.Graphics.DrawString("per la conferma di validità della patente n° _____________  rilasciata il ___________  da _________________________________", sng10, Brushes.Black, 25, 203)
        ' The licence number sits in the "patente n°" blank on the line at Y 203, two units lower
        ' so the bold 9-point text rests on the underscores.
        e.Graphics.DrawString(formcall.Npatposs.Text, sng9b, Brushes.Black, 270, 205)
        e.Graphics.DrawString(formcall.AbiPoss.Text, sng9b, Brushes.Black, 310, 97)

        ' The protocol number is printed in the large bold font just right of the "Protocollo"
        ' label, left of the barcode at X 280.
        e.Graphics.DrawString(formcall.propat.Text, protocol, Brushes.Black, 130, 25)
        ' A date field whose text is only the blank "  /  /    " separators counts as empty and is
        ' skipped, leaving the underscores for handwriting; the same check guards every date
        ' printed below.
        If formcall.datvis.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(formcall.datvis.MyDate.Text, sng9b, Brushes.Black, 200, 115)
        End If

        If formcall.emiss.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(formcall.emiss.MyDate.Text, sng9b, Brushes.Black, 435, 205)
        End If

        ' The issuing place is drawn unconditionally, so an empty field just leaves the "da" blank
        ' empty.
        e.Graphics.DrawString(formcall.luogo.Text, sng9b, Brushes.Black, 538, 205)

        Dim Rect = New Rectangle(25, 221, e.PageBounds.Width - 75, 60)
        Dim testo As String = "il quale informato, in relazione agli stati patologici di seguito elencati, che in caso di dichiarazioni mendaci si provvederà, salvo che non si "
        testo = testo & "configuri ipotesi di reato, a sottoporre, ai sensi degli art. 128, 129 e 130 del C.d.S. così come modificati dagli art. 9, 10 e 11 del D.P.R. del "
        testo = testo & "19/04/1994 n° 575, a revisione la patente di guida con conseguente revoca o sospensione della stessa"
        e.Graphics.DrawString("il quale informato, in relazione agli stati patologici di seguito elencati, che in caso di dichiarazioni mendaci si provvederà, salvo che", sng10, Brushes.Black, 25, 221)
        e.Graphics.DrawString("non si configuri ipotesi di reato, a sottoporre, ai sensi degli art. 128, 129 e 130 del C.d.S. così come modificati dagli art. 9, 10 e 11", sng10, Brushes.Black, 25, 236)
        e.Graphics.DrawString("del D.P.R. del 19/04/1994 n° 575, a revisione la patente di guida con conseguente revoca o sospensione della stessa,", sng10, Brushes.Black, 25, 251)


        Dim ii As Integer = 0 'CORREZIONE DEL RIQUADRO PER FARE LO STAMPATO
        Dim hh As Integer = 268 'CORREZIONE DEL RIQUADRO PER FARE LO STAMPATO
        Dim r3 = New Rectangle(ii, hh, e.PageBounds.Width, 20)
        ' "DICHIARA" is centred across the full page width at Y 268, just below the three
        ' declaration lines.
        e.Graphics.DrawString("DICHIARA", sig12BU, Brushes.Black, r3, sfa)

        ' Translating to (5, 650) and rotating by 270 degrees makes the next string run bottom to
        ' top along the left margin ending near Y 650.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by Softwarehaus Beispiel", sng7, Brushes.Black, 7, 7)

        ' The transform must be reset here, otherwise every later coordinate would be rotated and
        ' shifted and the rest of the page would print off the sheet.
        e.Graphics.ResetTransform()

        ' Surname and first name share the rule drawn at Y 145 after "Signor"/"Signora", separated
        ' by two spaces.
        e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, sng9b, Brushes.Black, 90, 133)
        If formcall.datn.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(formcall.datn.MyDate.Text, sng9b, Brushes.Black, 685, 151)
        End If

        ' Residence town and province go on the "città" line at Y 185, with the province at X 455
        ' inside its "prov. ( _____ )" gap.
        If Trim(formcall.Locr.Text) <> "" Then
            e.Graphics.DrawString(Trim(formcall.Locr.Text), sng9b, Brushes.Black, 90, 187)
        End If
        If formcall.PROVR.SelectedIndex > 0 Then
            e.Graphics.DrawString(formcall.PROVR.SelectedItem, sng9b, Brushes.Black, 455, 187)
        End If

        ' Street type, street name and house number are trimmed and joined with two spaces onto
        ' the rule drawn at Y 182; empty parts still leave their separating spaces.
        e.Graphics.DrawString(Trim(formcall.Topr.Text) & "  " & Trim(formcall.Indr.Text) & "  " & Trim(formcall.NCIVR.Text), sng9b, Brushes.Black, 145, 169)
        e.Graphics.DrawString(Trim(formcall.Codf.Text), sng9b, Brushes.Black, 620, 133)

        ' mySizeF is reused by every question row to find where its label ends, so the answer
        ' underline starts right after the text.
        Dim mySizeF As New SizeF()
        ' The box from Y 290 to 555 frames the thirteen health questions, which are 20 units apart
        ' from Y 297 to 537; adding a row means growing this height and moving every item below
        ' it.
        Dim Rect3 = New Rectangle(25, 290, e.PageBounds.Width - 70, 265)

        e.Graphics.DrawRectangle(drawpenrett, Rect3)
        ' Each row follows the same pattern: label at X 30, its width measured in the same font,
        ' an underline from label end to X 720 drawn 13 units below the text top, and "SI   NO" at
        ' X 730 to be circled by hand; for a label 300 units wide the line runs from X 330 to 720.
        e.Graphics.DrawString("sussistono malattie dell'app. CARDIO CIRCOLATORIO - se SI, quali ", sng9, Brushes.Black, 30, 297)
        mySizeF = e.Graphics.MeasureString("sussistono malattie dell'app. CARDIO CIRCOLATORIO - se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 310, 720, 310)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 297)

        e.Graphics.DrawString("sussiste DIABETE - Se SI, specificare se insulino-trattato ", sng9, Brushes.Black, 30, 317)
        mySizeF = e.Graphics.MeasureString("sussiste DIABETE - Se SI, specificare se insulino-trattato ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 330, 720, 330)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 317)


        e.Graphics.DrawString("sussistono altre PATOLOGIE ENDOCRINE - Se SI, quali ", sng9, Brushes.Black, 30, 337)
        mySizeF = e.Graphics.MeasureString("sussistono altre PATOLOGIE ENDOCRINE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 350, 720, 350)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 337)


        e.Graphics.DrawString("sussistono TURBE e/o PATOLOGIE PSICHICHE - Se SI, quali ", sng9, Brushes.Black, 30, 357)
        mySizeF = e.Graphics.MeasureString("sussistono TURBE e/o PATOLOGIE PSICHICHE - Se SI, quali", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 370, 720, 370)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 357)

        e.Graphics.DrawString("fa uso di SOSTANZE PSICOATTIVE - Se SI, quali ", sng9, Brushes.Black, 30, 377)
        mySizeF = e.Graphics.MeasureString("fa uso di SOSTANZE PSICOATTIVE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 390, 720, 390)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 377)

        e.Graphics.DrawString("sussistono patologie del SISTEMA NERVOSO - Se SI, quali ", sng9, Brushes.Black, 30, 397)
        mySizeF = e.Graphics.MeasureString("sussistono patologie del SISTEMA NERVOSO - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 410, 720, 410)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 397)

        ' This label is among the longest of the rows, so its measured end leaves the shortest
        ' underline before X 720.
        e.Graphics.DrawString("soffre di EPILESSIA o ha manifestato CRISI EPILETTICHE - Se SI, indicare data ultima crisi ", sng9, Brushes.Black, 30, 417)
        mySizeF = e.Graphics.MeasureString("soffre di EPILESSIA o ha manifestato CRISI EPILETTICHE - Se SI, indicare data ultima crisi ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 430, 720, 430)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 417)

        e.Graphics.DrawString("sussistono malattie del SANGUE - Se SI, quali ", sng9, Brushes.Black, 30, 437)
        mySizeF = e.Graphics.MeasureString("sussistono malattie del SANGUE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 450, 720, 450)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 437)

        e.Graphics.DrawString("sussistono malattie dell'apparato URO-GENITALE - Se SI, quali ", sng9, Brushes.Black, 30, 457)
        mySizeF = e.Graphics.MeasureString("sussistono malattie dell'apparato URO-GENITALE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 470, 720, 470)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 457)

        e.Graphics.DrawString("sussistono patologie VISIVE - Se SI, quali ", sng9, Brushes.Black, 30, 477)
        mySizeF = e.Graphics.MeasureString("sussistono patologie VISIVE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 490, 720, 490)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 477)

        e.Graphics.DrawString("sussistono patologie UDITIVE - Se SI, quali ", sng9, Brushes.Black, 30, 497)
        mySizeF = e.Graphics.MeasureString("sussistono patologie UDITIVE - Se SI, quali ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 510, 720, 510)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 497)

        e.Graphics.DrawString("E' INVALIDO CIVILE, del LAVORO o per SERVIZIO - Se SI, indicare malattie e misura (% Tab.) ", sng9, Brushes.Black, 30, 517)
        mySizeF = e.Graphics.MeasureString("E' INVALIDO CIVILE, del LAVORO o per SERVIZIO - Se SI, indicare malattie e misura (% Tab.) ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 530, 720, 530)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 517)

        ' The last question row's underline at Y 550 sits just inside the bottom edge of the box
        ' at 555.
        e.Graphics.DrawString("OSAS - soffre o ha sofferto di sindrome da apnee notturne - Se SI, usa un dispositivo CPAP ", sng9, Brushes.Black, 30, 537)
        mySizeF = e.Graphics.MeasureString("OSAS - soffre o ha sofferto di sindrome da apnee notturne - Se SI, usa un dispositivo CPAP ", sng9)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, mySizeF.Width + 30, 550, 720, 550)
        e.Graphics.DrawString("SI   NO", sng10b, Brushes.Black, 730, 537)

        testo = "TRATTAMENTO DATI SENSIBILI - Il sottoscritto dichiara altresì di aver ricevuto le informazioni di cui al Regolamento Europeo sul "
        testo = testo & "trattamento dei dati personali 2016/679 (GDPR); di essere consapevole che l'accertamento medico-legale è obbligatorio al fine di accertare l'assenza "
        testo = testo & "condizioni ostative al rilascio dell'idoneità per il conseguimento o la conferma di validità della patente di guida e che i propri dati saranno "
        testo = testo & "trattati e custoditi del medico responsabile del procedimento e titolare del trattamento per le finalità previste e per il periodo di legge."
        Dim myRect33 = New Rectangle(25, 570, e.PageBounds.Width - 60, 75)
        ' The privacy statement is drawn as four fixed lines in 8-point bold, 12 units apart from
        ' Y 560, overlapping the gap below the question box.
        e.Graphics.DrawString("TRATTAMENTO DATI SENSIBILI - Il sottoscritto dichiara altresì di aver ricevuto le informazioni di cui al Regolamento Europeo sul trattamento dei dati", sng8b, Brushes.Black, 25, 560)
        e.Graphics.DrawString("personali 2016/679; di essere consapevole che l'accertamento medico-legale è obbligatorio al fine di accertare l'assenza di condizioni ostative al rilascio", sng8b, Brushes.Black, 25, 572)
        e.Graphics.DrawString("dell'idoneità per il conseguimento o la conferma di validità della patente di guida e che i propri dati saranno trattati e custoditi del medico responsabile del", sng8b, Brushes.Black, 25, 584)
        e.Graphics.DrawString("procedimento e titolare del trattamento per le finalità previste e per il periodo di legge.", sng8b, Brushes.Black, 25, 596)

        ' The consent line is printed without a check square, so the patient marks opposition or
        ' consent by hand.
        e.Graphics.DrawString("Manifesto OPPOSIZIONE/CONSENSO all'invio telematico dei dati relativi alla presente prestazione ai sensi del D.M. 31/07/2015 art.3, cm.2, lett. b.", sng8, Brushes.Black, 25, 610)


        ' The visit date is repeated on the patient's signature line when filled in; the signature
        ' blank at Y 645 is set 10 units lower than the date.
        e.Graphics.DrawString("Data ____________________", sng9, Brushes.Black, 25, 635)
        If formcall.datvis.MyDate.Text <> "  /  /    " Then 'Data visita
            e.Graphics.DrawString(formcall.datvis.mydate.text, sng9b, Brushes.Black, 80, 635)
        End If
        e.Graphics.DrawString("Firma del dichiarante _________________________________", sng9, Brushes.Black, 420, 645)

        e.Graphics.DrawString("Vista la documentazione sottoelencata, prodotta e acquisita agli atti", sng9b, Brushes.Black, 25, 654)

        ' Each document entry has an empty 10-by-10 square at X 35 for a handwritten tick, with
        ' its label at X 50 and about one unit above the square's top.
        Dim rectangolino As New Rectangle(35, 672, 10, 10)


        e.Graphics.DrawRectangle(drawpenrett, rectangolino)
        e.Graphics.DrawString("dichiarazione anamnestica sottoscritta dall'interessato/a", sng9, Brushes.Black, 50, 671)

        Dim rectangolino2 As New Rectangle(35, 687, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino2)
        e.Graphics.DrawString("attestazione del medico di fiducia Dr. ____________________________________________________ rilasciata il ______________", sng9, Brushes.Black, 50, 686)

        Dim rectangolino3 As New Rectangle(35, 704, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino3)
        ' This certification spans two lines, so the next square starts at Y 730 instead of the
        ' usual 15-unit step.
        e.Graphics.DrawString("certificazione rilasciata da ____________________________________________________________________ il _______________", sng9, Brushes.Black, 50, 702)
        e.Graphics.DrawString("attestante l'assenza di condizioni di abuso di sostanze alcoliche e il non uso di sostanze stupefacenti o psicotrope", sng9, Brushes.Black, 50, 714)

        Dim rectangolino4 As New Rectangle(35, 730, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino4)
        e.Graphics.DrawString("valutazione specialistica   _________________________________________________________________________________", sng9, Brushes.Black, 50, 729)

        Dim rectangolino5 As New Rectangle(35, 745, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino5)
        e.Graphics.DrawString("certificazione del costruttore attestante le caratteristiche tecniche e l'efficienza delle protesi acustiche utilizzate dall'interessato/a", sng9, Brushes.Black, 50, 744)

        ' The clinical findings section prints only the statements and "SI    NO" choices; nothing
        ' from the form is filled in here.
        e.Graphics.DrawString("Verificato che l'interessato/a :", sng9b, Brushes.Black, 25, 759)
        e.Graphics.DrawString("- Presenta obiettività clinica di malattie fisiche o psichiche in atto, o anomalie della conformazione o dello sviluppo somatico o deficienze organiche", sng9, Brushes.Black, 25, 775)
        e.Graphics.DrawString("o minorazioni anatomatiche o funzionali che possano pregiudicare la sicurezza della guida di veicoli ai quali la patente abilita", sng9, Brushes.Black, 35, 790)

        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 730, 790)


        e.Graphics.DrawString("- Presenta obiettività clinica negativa e precedenti anamnestici che facciano sospettare malattie pregresse degli occhi richiedenti", sng9, Brushes.Black, 25, 807)
        e.Graphics.DrawString("accertamenti strumentali del campo visivo ", sng9, Brushes.Black, 35, 820)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 320, 820)


        e.Graphics.DrawString("- Presenta, ai test clinici di screening, alterazioni richiedenti approfondimenti diagnostici specialistici", sng9, Brushes.Black, 25, 837)
        e.Graphics.DrawString("della sensibilità al contrasto", sng9, Brushes.Black, 35, 852)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 320, 852)
        e.Graphics.DrawString("della sensibilità all'abbagliamento", sng9, Brushes.Black, 480, 852)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 730, 852)
        e.Graphics.DrawString("dei tempi di recupero dopo l'abbagliamento", sng9, Brushes.Black, 35, 869)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 320, 869)
        e.Graphics.DrawString("della visione crepuscolare", sng9, Brushes.Black, 480, 869)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 730, 869)
        ' The wide run of spaces in this label leaves room for "NATURALE / CORRETTA", drawn
        ' separately in bold at X 152 so the examiner can strike one word.
        e.Graphics.DrawString("- Possiede acuità visiva                                                  in visione :", sng9, Brushes.Black, 25, 886)
        e.Graphics.DrawString("NATURALE / CORRETTA", sng8b, Brushes.Black, 152, 887)

        ' Binocular and monocular vision each get a check square, with the alternative wordings in
        ' bold to be struck through by hand.
        Dim rectangolino15 As New Rectangle(35, 904, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino15)
        e.Graphics.DrawString("binoculare di _______/decimi all'occhio destro e di _______/decimi all'occhio sinistro", sng9, Brushes.Black, 50, 903)

        Dim rectangolino16 As New Rectangle(35, 923, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino16)
        e.Graphics.DrawString("monoculare", sng9, Brushes.Black, 50, 920)
        e.Graphics.DrawString("ANATOMICA/FUNZIONALE,", sng8b, Brushes.Black, 125, 921)
        e.Graphics.DrawString("posseduta per un periodo ", sng9, Brushes.Black, 295, 920)
        e.Graphics.DrawString("SUFFICIENTE/NON SUFFICIENTE,", sng8b, Brushes.Black, 430, 921)
        e.Graphics.DrawString("per consentire l'adattamento di _______/decimi dell'occhio", sng9, Brushes.Black, 50, 935)
        e.Graphics.DrawString("DESTRO/SINISTRO", sng8b, Brushes.Black, 350, 936)


        ' Hearing distances are left as blanks, and the with/without and mono/binaural
        ' alternatives are printed in bold for the examiner to choose.
        e.Graphics.DrawString("- Percepisce la voce di conversazione a m _____ a destra e a m _____ a sinistra", sng9, Brushes.Black, 25, 952)
        e.Graphics.DrawString("SENZA/CON ", sng8b, Brushes.Black, 430, 953)
        e.Graphics.DrawString("protesi acustica ", sng9, Brushes.Black, 505, 952)
        e.Graphics.DrawString("MONOAURALE/BIAURALE", sng8b, Brushes.Black, 590, 953)

        e.Graphics.DrawString("- Possiede in relazione alla specifica categoria di patente, tempi di reazione a stimoli semplici e complessi, luminosi e acustici", sng9, Brushes.Black, 25, 969)
        e.Graphics.DrawString("sufficientemente rapidi e regolari", sng9, Brushes.Black, 35, 982)
        e.Graphics.DrawString("SI    NO", sng9b, Brushes.Black, 320, 982)

        ' The fitness verdict is gendered like the header; the licence categories are overlaid
        ' again at X 465 onto the "con abilitaz." blank.
        If formcall.sesso.selecteditem = "DONNA" Then
            e.Graphics.DrawString("Si giudica la stessa : IDONEA per la conferma della patente di guida", sng9b, Brushes.Black, 25, 1005)
        Else
            e.Graphics.DrawString("Si giudica lo stesso : IDONEO per la conferma della patente di guida", sng9b, Brushes.Black, 25, 1005)
        End If
        e.Graphics.DrawString("con abilitaz. ___________________________ con le seguenti prescrizioni :", sng9, Brushes.Black, 395, 1005)
        e.Graphics.DrawString(formcall.AbiPoss.Text, sng9b, Brushes.Black, 465, 1005)

        ' The prescription squares sit in two columns, at X 25 and X 250, with the lens and
        ' hearing-aid code ranges printed beside them as guidance.
        Dim rectangolino17 As New Rectangle(25, 1030, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino17)
        e.Graphics.DrawString("NESSUNA PRESCRIZIONE", sng8b, Brushes.Black, 40, 1030)

        Dim rectangolino18 As New Rectangle(250, 1030, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino18)
        e.Graphics.DrawString("OBBLIGO LENTI", sng8b, Brushes.Black, 270, 1030)
        e.Graphics.DrawString("cod. ______  (da 0101 a 0106)", sng9, Brushes.Black, 380, 1029)

        Dim rectangolino19 As New Rectangle(25, 1045, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino19)
        e.Graphics.DrawString("OBBLIGO PROTESI ACUSTICA    MONOAURALE/BIAURALE", sng8b, Brushes.Black, 40, 1045)
        e.Graphics.DrawString("cod. ______  (0201 monoaurale; 0202 biaurale)", sng9, Brushes.Black, 380, 1044)

        Dim rectangolino20 As New Rectangle(25, 1060, 10, 10)
        e.Graphics.DrawRectangle(drawpenrett, rectangolino20)
        ' The limited-validity option has no code blank, only a handwritten number of years.
        e.Graphics.DrawString("VALIDITA' PATENTE LIMITATA  (su parere del diabetologo) AD ANNI _________", sng8b, Brushes.Black, 40, 1060)

        ' The bottom date and doctor's signature at Y 1100 are the lowest items; on an A4 page
        ' 1169 units high this leaves about 69 units, so nothing more fits below.
        e.Graphics.DrawString("Data ____________________ ", sng10b, Brushes.Black, 25, 1100)
        If formcall.datvis.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(formcall.datvis.mydate.text, sng9b, Brushes.Black, 80, 1100)
        End If

        e.Graphics.DrawString("FIRMA del medico ________________________________", sng10b, Brushes.Black, 380, 1100)

        ' The report is always a single page, so the print job ends after this call.
        e.HasMorePages = False

        ' Disposal follows drawing because these GDI+ objects hold unmanaged handles and are
        ' created anew on every page print.
        sng9.Dispose()
        sng8.Dispose()
        sng7.Dispose()
        sng9b.Dispose()
        protocol.Dispose()
        prot.Dispose()
        sig12BU.Dispose()
        sng10b.Dispose()
        sng10behu.Dispose()
        sng11behu.Dispose()
        sng10.Dispose()
        sng13.Dispose()
        sng8b.Dispose()
        drawpenrett.Dispose()


        ' The same event-args object is returned, now carrying the drawn page and HasMorePages set
        ' to False.
        Return e
    End Function
End Module
