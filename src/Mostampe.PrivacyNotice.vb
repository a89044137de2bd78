' Draws a one-page Italian GDPR privacy notice, followed by a signable consent form, onto a print
' page using fixed coordinates in the printer's default units of hundredths of an inch. The caller
' passes its PrintPageEventArgs together with the calling form as an untyped object. The form's
' codautos selection picks a row of frmmenu.dAutoscuole, which supplies the data controller block.
' Its SESSO, cog, Nom and Codf controls fill the consent section. Fonts and a pen are created at
' the start and disposed at the end, and the page is marked as the last one.
Imports System.Drawing.Printing

Partial Module Mostampe
    ''' <summary>
    ''' formcall is typed Object, so every member used on it (codautos, SESSO, cog, Nom, Codf) is
    ''' resolved at run time, and any form passed in must expose controls with those names.
    ''' </summary>
    Public Function informativa(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        ' Any statement that throws, such as a member missing on formcall or a row index out of
        ' range, is skipped and drawing resumes at the next statement, so the page can come out
        ' partly filled instead of aborting the print.
        On Error Resume Next
        ' The number in each variable name does not match its point size; go by the constructor
        ' arguments. For example, courier12 is 7 pt, and courier8b, used for all body text, is 9
        ' pt.
        Dim courier12 As New Drawing.Font("Times New Roman", 7)
        Dim courier6 As New Drawing.Font("Times New Roman", 8)
        Dim courier14 As New Drawing.Font("Times New Roman", 12)
        Dim courier8 As New Drawing.Font("Times New Roman", 11)
        Dim courier8b As New Drawing.Font("Times New Roman", 9)
        Dim bold10p5 As New Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim courier11b As New Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim courier11bu As New Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim courier13b As New Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim courier10 As New Drawing.Font("Times New Roman", 10)
        Dim courier8i As New Drawing.Font("Times New Roman", 8, FontStyle.Italic)
        Dim courier16 As New Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        Dim courier14bui As New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        ' Half-unit black pen, used only for the underline beneath the signer's name.
        Dim Penna As New Drawing.Pen(Color.Black, 0.5)
        Dim courier12bi As New Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        ' The band spans the full paper width from y 15 to y 40, and format1 centres text in it
        ' both ways, so the title is centred horizontally whatever the paper size.
        Dim rec As Rectangle = New Rectangle(0, 15, e.PageSettings.PaperSize.Width, 25)
        Dim format1 As StringFormat = New StringFormat
        format1.Alignment = StringAlignment.Center
        format1.LineAlignment = StringAlignment.Center


        e.Graphics.DrawString("Informativa Privacy - Regolamento EU 2016/679 - 'GDPR' ", courier16, Brushes.Black, rec, format1)
        ' Body lines are spaced 15 units apart at x 35. Continuation and list lines use x 40 or
        ' 45.
        e.Graphics.DrawString("Gentile Cliente, con la presente ai sensi delle norme di legge in vigore in materia di protezione dei dati personali questa Agenzia/Autoscuola,", courier8b, Brushes.Black, 35, 50)
        e.Graphics.DrawString("'Titolare' del trattamento, la informa circa le finalità, modalità e altro riguardo il trattamento dei vostri dati personali raccolti :", courier8b, Brushes.Black, 35, 65)
        e.Graphics.DrawString("generici e identificativi (dati anagrafici e di residenza, telefono, email, documenti identificativi, foto), se necessari anche giudiziari e/o di salute.", courier8b, Brushes.Black, 35, 80)
        e.Graphics.DrawString("Titolare del trattamento", courier11b, Brushes.Black, 35, 109)
        ' Item 0 of codautos does not map to a controller row, so row SelectedIndex - 1 is read.
        ' For example, selected index 3 reads row 2. At index 0 or with no selection (-1), blank
        ' lines are drawn instead for filling in by hand.
        If formcall.codautos.SelectedIndex > 0 Then
            Dim denom2 = ""
            ' denom2 is appended only when IsDBNullOrEmpty returns False for its text. Otherwise
            ' the empty default leaves just a trailing space after denom.
            If Not IsDBNullOrEmpty(frmmenu.dAutoscuole("denom2", formcall.codautos.SelectedIndex - 1).Value.ToString) Then
                denom2 = frmmenu.dAutoscuole("denom2", formcall.codautos.SelectedIndex - 1).Value.ToString
            End If
            e.Graphics.DrawString(frmmenu.dAutoscuole("denom", formcall.codautos.SelectedIndex - 1).Value.ToString & " " & denom2, courier8i, Brushes.Black, 35, 124)
            ' Street line: toponimo, indi and ncivico joined by single spaces. The next line
            ' builds "cap - citta (prov)".
            e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", formcall.codautos.SelectedIndex - 1).Value.ToString & " " & frmmenu.dAutoscuole("indi", formcall.codautos.SelectedIndex - 1).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", formcall.codautos.SelectedIndex - 1).Value.ToString, courier8i, Brushes.Black, 35, 137)
            e.Graphics.DrawString(frmmenu.dAutoscuole("cap", formcall.codautos.SelectedIndex - 1).Value.ToString & " - " & frmmenu.dAutoscuole("citta", formcall.codautos.SelectedIndex - 1).Value.ToString & " (" & frmmenu.dAutoscuole("prov", formcall.codautos.SelectedIndex - 1).Value.ToString & ")", courier8i, Brushes.Black, 35, 150)
            e.Graphics.DrawString("Indirizzo email di contatto : " & frmmenu.dAutoscuole("email", formcall.codautos.SelectedIndex - 1).Value.ToString, courier8i, Brushes.Black, 35, 163)
        Else
            ' The four blank rules sit at the same y values (124, 137, 150, 163) as the four
            ' controller lines, so the rest of the layout is identical in both branches.
            e.Graphics.DrawString("_____________________________________________________________________________________________________", courier11b, Brushes.Black, 35, 124)
            e.Graphics.DrawString("_____________________________________________________________________________________________________", courier11b, Brushes.Black, 35, 137)
            e.Graphics.DrawString("_____________________________________________________________________________________________________", courier11b, Brushes.Black, 35, 150)
            e.Graphics.DrawString("_____________________________________________________________________________________________________", courier11b, Brushes.Black, 35, 163)
        End If
        ' Section headings use the 10 pt bold font, with a gap of 25 to 30 units above them.
        e.Graphics.DrawString("Finalità del trattamento", courier11b, Brushes.Black, 35, 190)
        e.Graphics.DrawString("I vostri dati personali saranno trattati dal 'Titolare' per le finalità di seguito elencate che non necessitano del vostro consenso :", courier8b, Brushes.Black, 35, 205)
        e.Graphics.DrawString("finalità contrattuali, contabili, amministrative o altro connesso al fine istituzionale dell'Agenzia/Autoscuola e ai servizi da voi richiesti.", courier8b, Brushes.Black, 45, 220)
        ' The purposes numbered 1) and 2) here are cited again at the legal-basis note and by the
        ' two consent rows near the bottom, so their numbering must stay in step.
        e.Graphics.DrawString("Inoltre i dati potrebbero essere trattati PREVIO VOSTRO INDISPENSABILE, ESPLICITO E FACOLTATIVO CONSENSO per ", courier8b, Brushes.Black, 35, 240)
        e.Graphics.DrawString("1) essere contattato tramite sms, email, o altri canali di comunicazione per comunicazioni di 'cortesia' (ad es. avviso prossima scadenza patente,", courier8b, Brushes.Black, 45, 255)
        e.Graphics.DrawString("    comunicazioni inerenti i servizi richiesti e/o offerti dall'Autoscuola/Agenzia)                                                           ", courier8b, Brushes.Black, 45, 270)
        e.Graphics.DrawString("2) pubblicare immagini e/o video contenenti la vostra figura su pagine internet dell'autoscuola, su social network e simili, solo ai fini di ", courier8b, Brushes.Black, 45, 285)
        e.Graphics.DrawString("    promozione pubblicitaria delle attività inerenti l'Agenzia/Autoscuola, sempre preservando la vostra dignità e decoro.", courier8b, Brushes.Black, 45, 300)
        e.Graphics.DrawString("Modalità del trattamento", courier11b, Brushes.Black, 35, 325)
        e.Graphics.DrawString("Il trattamento viene effettuato mediante strumenti manuali, informatici e/o telematici, con modalità organizzative e con logiche strettamente", courier8b, Brushes.Black, 35, 340)
        e.Graphics.DrawString("correlate alle finalità indicate.", courier8b, Brushes.Black, 35, 355)
        e.Graphics.DrawString("Oltre al Titolare potrebbero avere accesso ai dati altri soggetti coinvolti nella sua organizzazione, ovvero personale amministrativo e docente,", courier8b, Brushes.Black, 35, 370)
        e.Graphics.DrawString("legali, amministratori di sistema e soggetti esterni come fornitori di servizi tecnici terzi, corrieri postali, hosting provider e società informatiche.", courier8b, Brushes.Black, 35, 385)
        e.Graphics.DrawString("Quando previsto dal servizio richiesto i dati acquisiti vengono trasferiti al CED della DGMOT.", courier8b, Brushes.Black, 35, 400)


        e.Graphics.DrawString("Tali soggetti daranno garanzie di competenza e conoscenza della normativa sulla tutela dei dati personali ed ove necessario, saranno nominati", courier8b, Brushes.Black, 35, 415)
        e.Graphics.DrawString("Responsabili del trattamento il cui elenco aggiornato può essere sempre richiesto al Titolare del trattamento. Il Titolare adotta opportune misure", courier8b, Brushes.Black, 35, 430)
        e.Graphics.DrawString("di sicurezza tali ad impedire l’accesso, la divulgazione, la modifica o la distruzione non autorizzate dei vostri dati. ", courier8b, Brushes.Black, 35, 445)

        e.Graphics.DrawString("Base giuridica del trattamento", courier11b, Brushes.Black, 35, 475)
        e.Graphics.DrawString("Il Titolare tratta i vostri dati personali in quanto sussiste almeno una delle seguenti condizioni:", courier8b, Brushes.Black, 35, 490)
        e.Graphics.DrawString("• il cliente ha prestato il consenso per una o più finalità specifiche;", courier8b, Brushes.Black, 40, 510)
        e.Graphics.DrawString("• il trattamento è necessario all'esecuzione di un contratto con il cliente e/o all'esecuzione di misure precontrattuali;", courier8b, Brushes.Black, 40, 525)
        e.Graphics.DrawString("• il trattamento è necessario per adempiere un obbligo legale al quale è soggetto il Titolare;", courier8b, Brushes.Black, 40, 540)
        e.Graphics.DrawString("Ai fini, invece, delle finalità di cui al punto 1) e 2) il conferimento dei dati è sempre facoltativo, e senza conseguenze in caso di rifiuto.", courier8b, Brushes.Black, 35, 560)
        ' With the default prepend order, text is rotated first and then translated. The origin
        ' (7,7) maps to (7,-7) under the 270 degree rotation and then to (12,643), and the text
        ' runs upward along the left margin.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", courier12, Brushes.Black, 7, 7)
        ' Restores the identity transform. Without it, every later string would be rotated and
        ' shifted as well.
        e.Graphics.ResetTransform()
        e.Graphics.DrawString("Luogo", courier11b, Brushes.Black, 35, 590)
        e.Graphics.DrawString("I dati sono trattati presso le sedi operative del Titolare ed in ogni altro luogo in cui le parti coinvolte nel trattamento siano localizzate. ", courier8b, Brushes.Black, 35, 605)
        e.Graphics.DrawString("Il Titolare del trattamento non trasferirà mai i vostri dati personali a nessun soggetto al di fuori dell'Unione Europea.", courier8b, Brushes.Black, 35, 620)

        e.Graphics.DrawString("I vostri diritti previsti dal nuovo Regolamento Europeo", courier11b, Brushes.Black, 35, 650)
        e.Graphics.DrawString("La legge vi garantisce una serie di diritti, tra cui :", courier8b, Brushes.Black, 35, 665)
        e.Graphics.DrawString("• revocare o limitare il consenso al trattamento dei propri dati personali precedentemente espresso", courier8b, Brushes.Black, 40, 685)
        e.Graphics.DrawString("• opporsi al trattamento dei propri dati quando esso avviene su una base giuridica diversa dal consenso", courier8b, Brushes.Black, 40, 700)
        e.Graphics.DrawString("• ottenere informazioni sui dati trattati dal Titolare, su determinati aspetti del trattamento ed a ricevere una copia dei dati trattati", courier8b, Brushes.Black, 40, 715)
        e.Graphics.DrawString("• verificare la correttezza dei propri dati e richiederne l'aggiornamento o la correzione", courier8b, Brushes.Black, 40, 730)
        e.Graphics.DrawString("• se sussistono gli estremi può richiedere la cancellazione dei propri dati da parte del Titolare. Il c.d. diritto all'oblio.", courier8b, Brushes.Black, 40, 745)
        e.Graphics.DrawString("• proporre un reclamo all'autorità di controllo della protezione dei dati personali competente o agire in sede giudiziale", courier8b, Brushes.Black, 40, 760)

        e.Graphics.DrawString("Periodo di conservazione dei dati", courier11b, Brushes.Black, 35, 790)
        e.Graphics.DrawString("I dati raccolti per scopi collegati all'esecuzione di un contratto tra il Titolare e voi saranno tenuti sino a completata esecuzione di tale contratto.", courier8b, Brushes.Black, 35, 805)
        e.Graphics.DrawString("Quando il trattamento è basato sul vostro consenso, il Titolare può conservare i dati personali sino a quando detto consenso non venga revocato.", courier8b, Brushes.Black, 35, 820)
        e.Graphics.DrawString("Il Titolare potrebbe essere obbligato a conservare i vostri dati per periodi più lunghi in ottemperanza ad obblighi di legge o per ordini di autorità.", courier8b, Brushes.Black, 35, 835)

        e.Graphics.DrawString("Data ", courier8b, Brushes.Black, 35, 861)
        ' The current date is printed in the long date format of the current culture. It sits one
        ' unit above the label so the bold text lines up with it.
        e.Graphics.DrawString(Now.ToLongDateString, bold10p5, Brushes.Black, 65, 860)

        ' rec is reused as a full-width band at y 890 to centre the consent heading.
        rec = New Rectangle(0, 890, e.PageSettings.PaperSize.Width, 25)
        e.Graphics.DrawString("CONSENSO DELL'INTERESSATO", courier11bu, Brushes.Black, rec, format1)
        ' The underscores are a placeholder. The fiscal code itself is drawn over them at x 620.
        e.Graphics.DrawString("Cod. Fisc.  _____________________", courier10, Brushes.Black, 555, 930)
        ' Only the item "DONNA" selects the feminine wording. Any other selected item prints the
        ' masculine form.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("La sottoscritta ", courier10, Brushes.Black, 25, 930)
        Else
            e.Graphics.DrawString("Il sottoscritto ", courier10, Brushes.Black, 25, 930)
        End If

        ' Underline from x 130 to 540 at y 944, just below the name text that starts at x 133, y
        ' 930.
        e.Graphics.DrawLine(Penna, 130, 944, 540, 944)
        e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, courier11b, Brushes.Black, 133, 930)
        ' Trim drops leading and trailing spaces, so the code starts exactly at x 620.
        e.Graphics.DrawString(Trim(formcall.Codf.Text), courier11b, Brushes.Black, 620, 930)
        e.Graphics.DrawString("avendo ricevuto, letto e compreso l'informativa privacy sopra descritta, ", courier8b, Brushes.Black, 25, 950)
        e.Graphics.DrawString("per quanto riguarda il punto 1) descritto nelle finalità del trattamento (comunicazioni di cortesia)", courier8b, Brushes.Black, 25, 970)
        ' Each consent row pairs a grant label at x 115 and a deny label at x 480 with a 15x20
        ' tick box at x 290 and x 610. Each box starts 5 units above the row's text.
        e.Graphics.DrawString("CONFERISCO IL CONSENSO", courier8b, Brushes.Black, 115, 990)
        e.Graphics.DrawString("NEGO IL CONSENSO", courier8b, Brushes.Black, 480, 990)
        Dim rectangleToDraw As New Rectangle(290, 985, 15, 20)
        e.Graphics.DrawRectangle(Pens.Black, rectangleToDraw)
        rectangleToDraw = New Rectangle(610, 985, 15, 20)
        e.Graphics.DrawRectangle(Pens.Black, rectangleToDraw)
        ' The second consent row repeats the first row's layout 50 units lower, with text at y
        ' 1040 and boxes at y 1035.
        e.Graphics.DrawString("per quanto riguarda il punto 2) descritto nelle finalità del trattamento (utilizzo immagine in siti internet e social)", courier8b, Brushes.Black, 25, 1020)
        e.Graphics.DrawString("CONFERISCO IL CONSENSO", courier8b, Brushes.Black, 115, 1040)
        e.Graphics.DrawString("NEGO IL CONSENSO", courier8b, Brushes.Black, 480, 1040)
        rectangleToDraw = New Rectangle(290, 1035, 15, 20)
        e.Graphics.DrawRectangle(Pens.Black, rectangleToDraw)
        rectangleToDraw = New Rectangle(610, 1035, 15, 20)
        e.Graphics.DrawRectangle(Pens.Black, rectangleToDraw)
        e.Graphics.DrawString("Data ", courier10, Brushes.Black, 25, 1090)
        e.Graphics.DrawString(Now.ToLongDateString, bold10p5, Brushes.Black, 65, 1091)
        ' The guardian note underneath is for signers under 16, and it shares x 330 with the
        ' signature line so the two stay aligned.
        e.Graphics.DrawString("FIRMA DELL'INTERESSATO _____________________________________", courier10, Brushes.Black, 330, 1100)
        e.Graphics.DrawString("(se minore di 16 anni il tutore) ", courier10, Brushes.Black, 330, 1115)

        ' Disposes the fonts and pen created above. Brushes.Black and Pens.Black are shared stock
        ' objects and are left alone. A font or pen added to this function needs adding to this
        ' array too.
        For Each d As IDisposable In New IDisposable() {courier12, courier6, courier14, courier8, courier8b, bold10p5, courier11b, courier11bu, courier13b, courier10, courier8i, courier16, courier14bui, Penna, courier12bi}
            d.Dispose()
        Next
        ' This ends the print job after this page, so everything must fit on one sheet. The lowest
        ' text starts at y 1115, about 11.3 inches down, within the 1169 units of an A4 page
        ' height.
        e.HasMorePages = False
        ' Returns the same event args object, with HasMorePages now set to False.
        Return e
    End Function
End Module
