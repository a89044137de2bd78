' Draws two kinds of printed page through the PrintPageEventArgs a PrintPage handler passes in: a
' paginated list of the candidates enrolled in a course, and an attendance register sheet that
' lists the same candidates next to blank signature columns. Both functions read their data
' straight from shared form controls: the enrolled-students grid eleIscritti and the course fields
' on GeCorsi, and the driving-school grid dAutoscuole on frmmenu. They draw at fixed coordinates
' and set HasMorePages by comparing a zero-based page index with a total page count. The caller is
' expected to call one of them once per page, starting from index 0 and adding one each time,
' until HasMorePages comes back False. Each call creates and disposes its own fonts, pen and
' StringFormat and returns the same event object it received.
Imports System.Drawing.Printing
Imports System.Drawing
Partial Module Mostampe
    ''' <summary>
    ''' Prints one page of the course participant list, 25 candidates per page, under a sender
    ''' block, an addressee block and a centred course title; numeropagina is the zero-based index
    ''' of the page and numeropagine the total number of pages.
    ''' </summary>
    Public Function elencoCandcqc(ByVal e As PrintPageEventArgs, ByVal numeropagina As Integer, ByVal numeropagine As Integer) As PrintPageEventArgs
        ' With On Error Resume Next, a statement that throws (for example a missing grid column,
        ' or a row index out of range) is skipped and drawing carries on with the next line, so
        ' the page still prints with that element left out.
        On Error Resume Next
        ' Number of visible candidates printed on the earlier pages, e.g. page index 2 skips 50.
        Dim numrec As Integer = 25 * numeropagina
        Dim font1 As New Font("Times New Roman", 7)
        Dim fontcopia As New Font("Times New Roman", 8)
        Dim fontcorpo0 As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim fontcorpo1 As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontcorpo As New Font("Times New Roman", 9)
        Dim fontcorpo3 As New Font("Times New Roman", 12)
        Dim fontcorpo2 As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim see As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim titolo As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim titolo1 As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim cor11 As New Font("Times New Roman", 11)
        Dim cor10 As New Font("Times New Roman", 10)
        Dim cor12 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim cor11g As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim cor12g As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim cor12gis As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim cor13 As New Font("Times New Roman", 13)
        Dim cor13gis As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        ' Half-unit-wide black pen shared by every box, rule and column line on the page.
        Dim mypen As New Pen(Color.Black, 1 / 2)

        Dim rectangle As Rectangle
        Dim nRecDettaglio As Integer = 1
        ' The selected school is found by subtracting one from the combo's SelectedIndex; the
        ' result is used as the row index into dAutoscuole for the sender and addressee blocks.
        Dim nRecord As Integer = GeCorsi.codautos.SelectedIndex - 1
        If nRecord <> 99 Then
            ' Sender block: five left-aligned lines at x=25, starting at y=20 and stepping 15
            ' units (name, second name line, street, postcode/city/province, phone).
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", nRecord).Value.ToString(), cor11g, Brushes.Black, 25, 20)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", nRecord).Value.ToString(), cor11g, Brushes.Black, 25, 35)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", nRecord).Value.ToString() & " " &
                                    frmmenu.dAutoscuole.Item("indi", nRecord).Value.ToString() & " " &
                                    frmmenu.dAutoscuole.Item("ncivico", nRecord).Value.ToString(), cor11g, Brushes.Black, 25, 50)

            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", nRecord).Value.ToString() & " - " & frmmenu.dAutoscuole.Item("citta", nRecord).Value.ToString() _
                                            & " (" & frmmenu.dAutoscuole.Item("prov", nRecord).Value.ToString() & ")", cor11g, Brushes.Black, 25, 65)

            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", nRecord).Value.ToString(), cor11g, Brushes.Black, 25, 80)
        End If
        Dim newRectangleAllaR As New Rectangle(30, 10, 740, 20)


        Dim stringFormat As New StringFormat()
        newRectangleAllaR = New Rectangle(30, 10, 740, 20)
        ' Only this last assignment takes effect; the addressee block starts at y=80 and each
        ' further line moves down 18 units (98, 116).
        newRectangleAllaR = New Rectangle(30, 80, 740, 20)

        ' Far alignment right-aligns each addressee line inside the 30..770 band, so it ends at
        ' the right margin.
        stringFormat.Alignment = StringAlignment.Far
        stringFormat.LineAlignment = StringAlignment.Near
        ' For a negative value (no school chosen), only the two generic office lines are printed,
        ' without the uffcomp name.
        If nRecord >= 0 Then
            ' A "pref" value of exactly "GO" selects a fixed three-line regional addressee; any
            ' other value prints the generic provincial office heading followed by that school's
            ' "uffcomp" text in bold, italic and underlined.
            If frmmenu.dAutoscuole.Item("pref", nRecord).Value.ToString() = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
                newRectangleAllaR = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
                newRectangleAllaR = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
                newRectangleAllaR = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
                newRectangleAllaR = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", nRecord).Value.ToString(), cor12gis, Brushes.Black, newRectangleAllaR, stringFormat)

            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", cor12, Brushes.Black, newRectangleAllaR, stringFormat)
            newRectangleAllaR = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", cor12, Brushes.Black, newRectangleAllaR, stringFormat)

        End If


        ' Title band 750 units wide starting at y=200; from here on the StringFormat centres text
        ' both ways within each band.
        Dim rettitolocorso As New Rectangle(30, 200, 750, 20)
        Dim trattino As String
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center
        ' Course number (trimmed) and year are read from the GeCorsi text boxes and joined as
        ' "number/year".
        e.Graphics.DrawString("ELENCO PARTECIPANTI AL CORSO N° " & CType(GeCorsi.ncorso, TextBox).Text.Trim & "/" & CType(GeCorsi.AnnCorso, TextBox).Text, cor13, Brushes.Black, rettitolocorso, stringFormat)


        rettitolocorso = New Rectangle(30, 220, 750, 20)
        ' The subtitle is the CMBsiglestampe item at the same index as the selected course type,
        ' cut just before its first "X": InStr is 1-based, so Substring(0, pos - 1) keeps exactly
        ' the characters in front of it.
        trattino = GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString.Substring(0, InStr(GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString, "X") - 1)

        ' Example: "AAA valida per il BBB X1" is cut to "AAA valida per il BBB " and then becomes
        ' "AAA - BBB ".
        trattino = Replace(trattino, "valida per il", "-")
        e.Graphics.DrawString(trattino, cor13, Brushes.Black, rettitolocorso, stringFormat)

        ' Moving the origin to (5,1050) and rotating by 270 degrees makes the next string run
        ' upward along the left edge; ResetTransform follows so the table is drawn unrotated.
        e.Graphics.TranslateTransform(5, 1050)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font1, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()


        e.Graphics.DrawString("Elenco candidati partecipanti al corso :", cor11, Brushes.Black, 30, 350)
        ' Table frame from (20,370) to (770,905); the line at y=400 closes the header row.
        Dim rscorso As New Rectangle(20, 370, 750, 535)
        e.Graphics.DrawRectangle(mypen, rscorso)
        e.Graphics.DrawLine(mypen, 20, 400, 770, 400)
        e.Graphics.DrawString("N°", fontcorpo2, Brushes.Black, 25, 380)
        ' Vertical rules at x=46, 236, 421 and 674 divide the five columns, and each heading
        ' starts one unit to the right of its rule.
        e.Graphics.DrawLine(mypen, 46, 370, 46, 905)
        e.Graphics.DrawString("COGNOME", fontcorpo2, Brushes.Black, 47, 380)
        e.Graphics.DrawLine(mypen, 236, 370, 236, 905)
        e.Graphics.DrawString("NOME", fontcorpo2, Brushes.Black, 237, 380)
        e.Graphics.DrawLine(mypen, 421, 370, 421, 905)
        e.Graphics.DrawString("DATA E LUOGO DI NASCITA", fontcorpo2, Brushes.Black, 422, 380)
        e.Graphics.DrawLine(mypen, 674, 370, 674, 905)
        e.Graphics.DrawString("N° PATENTE", fontcorpo2, Brushes.Black, 675, 380)

        ' Baseline of the first data row; each printed row moves it down 20, so 25 rows fill the
        ' space down to the frame bottom at 905.
        Dim nRiga As Integer = 410
        ' Row numbering starts at 25 times the page index and is increased before each row is
        ' printed, so page index 0 numbers its rows from 1 and page index 1 from 26.
        Dim nRiga1 As Integer = numeropagina * 25
        ' Grid index of the first visible row not yet printed; when fewer visible rows remain than
        ' numrec, DefaultIfEmpty yields RowCount and the loop below does not run.
        Dim nRecord1 As Integer = GeCorsi.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) r.Index).Skip(numrec).DefaultIfEmpty(GeCorsi.eleIscritti.RowCount).First()

        ' Page N starts at the grid row after the first 25*N visible rows, so hidden rows are not
        ' counted, and the printed numbers continue from 25*N.
        For i As Integer = nRecord1 To GeCorsi.eleIscritti.RowCount - 1
            ' Hidden grid rows are passed over without using up a table line or a row number.
            If GeCorsi.eleIscritti.Rows(i).Visible Then
                nRiga1 += 1
                e.Graphics.DrawString(nRiga1.ToString.Trim, fontcorpo, Brushes.Black, 24, nRiga)
                e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrCognome", i).Value.ToString(), fontcorpo, Brushes.Black, 47, nRiga)
                e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrNome", i).Value.ToString(), fontcorpo, Brushes.Black, 237, nRiga)
                ' A non-empty foreign-state value is printed after the birth date in place of the
                ' birth place.
                If GeCorsi.eleIscritti.Item("iscrStaest", i).Value.ToString <> "" Then
                    e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrdatn", i).Value.ToString() & "," & GeCorsi.eleIscritti.Item("iscrStaest", i).Value.ToString(), fontcorpo, Brushes.Black, 427, nRiga)
                Else
                    e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrdatn", i).Value.ToString() & "," & GeCorsi.eleIscritti.Item("iscrlocn", i).Value.ToString(), fontcorpo, Brushes.Black, 427, nRiga)
                End If
                e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrDocumento", i).Value.ToString(), fontcorpo, Brushes.Black, 675, nRiga)
                ' nRecDettaglio starts at 1 and goes up once per printed row, so it reaches 26
                ' exactly when this page's 25 rows are used.
                nRiga += 20
                nRecDettaglio += 1

            End If
            ' The separator goes 5 units above the next baseline; it is left out after the 25th
            ' row because the frame bottom closes the table there.
            If nRecDettaglio <> 26 Then
                e.Graphics.DrawLine(mypen, 20, nRiga - 5, 770, nRiga - 5)
            End If
            ' When the grid runs out before 25 rows, a diagonal from the right end of the last
            ' used line down to the frame's bottom-left corner marks the rest of the table as
            ' unused.
            If i = GeCorsi.eleIscritti.RowCount - 1 And nRecDettaglio < 26 Then
                e.Graphics.DrawLine(mypen, 770, nRiga, 30, 905)
            End If
            If nRecDettaglio = 26 Then
                Exit For
            End If
        Next
        ' Footer with the current date and time and a one-based page number, e.g. index 0 of 3
        ' prints "Pagina 1 di 3".
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina + 1 & " di " & numeropagine, fontcorpo, Brushes.Black, 530, 1090)

        ' The page whose zero-based index equals numeropagine - 1 ends the print job; every
        ' earlier page asks the print system for another PrintPage call.
        If numeropagina = (numeropagine - 1) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        ' Every font, the pen and the StringFormat are created again on each call, so they are
        ' disposed before returning.
        font1.Dispose()
        fontcopia.Dispose()
        fontcorpo.Dispose()
        fontcorpo2.Dispose()
        cor10.Dispose()
        see.Dispose()
        cor12.Dispose()
        cor12gis.Dispose()
        cor13gis.Dispose()
        fontcorpo0.Dispose()
        fontcorpo1.Dispose()
        fontcorpo3.Dispose()
        titolo.Dispose()
        titolo1.Dispose()
        cor11.Dispose()
        cor11g.Dispose()
        cor12g.Dispose()
        cor13.Dispose()
        mypen.Dispose()
        stringFormat.Dispose()
        font1 = Nothing
        fontcopia = Nothing
        fontcorpo = Nothing
        fontcorpo2 = Nothing
        cor10 = Nothing
        see = Nothing
        cor12 = Nothing
        cor12gis = Nothing
        cor13gis = Nothing
        Return e
    End Function
    ''' <summary>
    ''' Prints one attendance register page; sTipoR picks the "TEORIA" or "PRATICA" heading,
    ''' sTipoCorso the heading variant and footer layout, nNumerazione is added to the zero-based
    ''' page index nNumpagina to get the printed page number, and nNumPagine is the total page
    ''' count.
    ''' </summary>
    Public Function staregistriT(ByVal e As PrintPageEventArgs, ByVal sTipoCorso As String, ByVal nNumerazione As Integer, ByVal nNumpagina As Integer, ByVal nNumPagine As Integer,
                               ByVal sTipoR As String) As PrintPageEventArgs
        ' A statement that throws is skipped and the page goes on printing without that element.
        On Error Resume Next
        Dim w As Double
        Dim h As Double
        Dim font1 As New Font("Times New Roman", 7)
        Dim fontcopia As New Font("Times New Roman", 8)

        Dim fontcorpo0 As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim fontcorpo1 As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontcorpo As New Font("Times New Roman", 9)
        Dim fontcorpo3 As New Font("Times New Roman", 12)

        Dim fontcorpo2 As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fontcorpo412 As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim see As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim titolo As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim titolo1 As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim cor11 As New Font("Times New Roman", 11)

        Dim cor10 As New Font("Times New Roman", 10)
        Dim cor12 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim cor11g As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim cor12g As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim cor12gis As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)

        Dim cor13 As New Font("Times New Roman", 13)
        Dim cor13gis As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim mypen As New Pen(Color.Black, 1 / 2)
        Dim gr As System.Drawing.Graphics
        Dim myWeight0 As System.Drawing.SizeF
        gr = e.Graphics
        myWeight0 = New System.Drawing.SizeF

        ' The heading band runs from the left of the page to PageBounds.Right, 13 units below the
        ' top; with StringAlignment.Center each heading line is centred across the page.
        Dim rettitolocorso As New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 13, e.PageBounds.Right, 30)
        Dim stringFormat As New StringFormat()
        Dim w1, w2, wrect1 As Integer
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center

        'marg mesaggio
        w1 = e.MarginBounds.Right - 10
        w2 = e.MarginBounds.Left + 10
        ' The table width and the footer's signature position come from this reduced margin width.
        wrect1 = e.MarginBounds.Width - 20
        Dim xMedio As Integer = wrect1 / 2

        If sTipoR = "TEORIA" Then
            ' InStr returns a position, or 0 if the text is absent, and Or on those integers is
            ' non-zero whenever at least one of "IA", "IO" or "E" occurs in sTipoCorso, which
            ' selects the initial-training heading with its check boxes and a rule at Top+110.
            If InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "E") Then

                e.Graphics.DrawString("CORSO DI FORMAZIONE INIZIALE - TEORIA - ", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
                rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 37, e.PageBounds.Right, 30)
                e.Graphics.DrawString("[ ] PARTE COMUNE :  [ ] Area Circolazione Stradale       [ ] Area Autotrasporto       [ ] Area Medica", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
                rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 65, e.PageBounds.Right, 30)
                e.Graphics.DrawString("[ ] PARTE SPECIALISTICA", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)

                rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 85, e.PageBounds.Right, 30)
                e.Graphics.DrawString("Punto dell'allegato 1, sez. 1, del decreto legislativo n. 286 del 2005 n. ____________", cor11g, Brushes.Black, rettitolocorso, stringFormat)
                e.Graphics.DrawLine(mypen, e.PageBounds.Left + 10, e.PageBounds.Top + 110, e.PageBounds.Right - 10, e.PageBounds.Top + 110)
            End If


            ' These six codes must match exactly; they get the periodic-training heading with a
            ' rule at Top+65 and two module lines at Top+80.
            If sTipoCorso = "RRP" Or sTipoCorso = "RRM" Or sTipoCorso = "RPI" _
                Or sTipoCorso = "RPF" Or sTipoCorso = "RMI" _
                Or sTipoCorso = "RMF" Then
                e.Graphics.DrawString("CORSO DI FORMAZIONE PERIODICA", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
                rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 37, e.PageBounds.Right, 30)
                e.Graphics.DrawString("[ ] PARTE COMUNE          [ ] PARTE SPECIALISTICA PERSONE          [ ] PARTE SPECIALISTICA COSE", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
                e.Graphics.DrawLine(mypen, e.PageBounds.Left + 10, e.PageBounds.Top + 65, e.PageBounds.Right - 10, e.PageBounds.Top + 65)
                rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 80, e.PageBounds.Right, 30)
                e.Graphics.DrawString("1° MODULO ______________________________                  2° MODULO ______________________________", cor11g, Brushes.Black, rettitolocorso, stringFormat)
            End If
            ' For these three codes the band has not been moved yet, so their single-line title
            ' prints in the first band at Top+13.
            If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
                If sTipoCorso = "RPM" Then
                    e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - C.Q.C. TRASPORTO COSE", cor10, Brushes.Black, rettitolocorso, stringFormat)

                End If
                If sTipoCorso = "RPP" Then
                    e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - C.Q.C. TRASPORTO PERSONE", cor10, Brushes.Black, rettitolocorso, stringFormat)
                End If
                If sTipoCorso = "RPK" Then
                    e.Graphics.DrawString("CORSO PER IL RECUPERO DEI PUNTI - CERTIFICATO ABILITAZIONE PROFESSIONALE - 'C.A.P.'", cor10, Brushes.Black, rettitolocorso, stringFormat)
                End If
            End If


        End If
        ' The practical heading is drawn in the first band at Top+13, then the part check boxes at
        ' Top+57, a rule at Top+90 and the module lines at Top+100.
        If sTipoR = "PRATICA" Then
            e.Graphics.DrawString("CORSO DI FORMAZIONE INIZIALE - PRATICA LEZIONI COLLETTIVE -", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
            rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 57, e.PageBounds.Right, 30)
            e.Graphics.DrawString("[ ] PARTE COMUNE                           [ ] PARTE SPECIALISTICA", fontcorpo3, Brushes.Black, rettitolocorso, stringFormat)
            e.Graphics.DrawLine(mypen, e.PageBounds.Left + 10, e.PageBounds.Top + 90, e.PageBounds.Right - 10, e.PageBounds.Top + 90)
            rettitolocorso = New Rectangle(e.PageBounds.Left, e.PageBounds.Top + 100, e.PageBounds.Right, 30)
            e.Graphics.DrawString("1° MODULO ______________________________                  2° MODULO ______________________________", cor11g, Brushes.Black, rettitolocorso, stringFormat)
        End If


        ' Fixed form fields for two sessions side by side (date and time, teacher, teacher
        ' signature, lesson topic) at y=120 to 195, whatever heading was printed above.
        e.Graphics.DrawString("Giorno  ____/____/______                Orario ____:____                       Giorno  ____/____/______                Orario ____:____", cor10, Brushes.Black, 60, 120)
        e.Graphics.DrawString("Docente ____________________________________                          Docente ____________________________________", cor10, Brushes.Black, 60, 145)
        e.Graphics.DrawString("Firma del Docente ____________________________                         Firma del Docente ____________________________", cor10, Brushes.Black, 60, 170)

        e.Graphics.DrawString("Argomento della lezione ________________________________________________________________________________", cor10, Brushes.Black, 60, 195)

        Dim allra As Integer = 833
        ' The table starts at x=60 and is 80 units narrower than wrect1; its height of 833 puts
        ' the bottom at y=1053.
        Dim largra As Integer = wrect1 - 80
        Dim rectangle1 As New Rectangle(60, 220, largra, allra)
        e.Graphics.DrawRectangle(mypen, rectangle1)
        e.Graphics.DrawLine(mypen, 60, 248, largra + 60, 248)
        ' The rules at x=240, 375, 510 and 645 split off the name column and four signature
        ' columns (entry, exit, entry, exit).
        e.Graphics.DrawLine(mypen, 240, 220, 240, 1053)
        e.Graphics.DrawLine(mypen, 375, 220, 375, 1053)
        e.Graphics.DrawLine(mypen, 510, 220, 510, 1053)
        e.Graphics.DrawLine(mypen, 645, 220, 645, 1053)

        e.Graphics.DrawString("Nominativo", cor11, Brushes.Black, 100, 230)
        e.Graphics.DrawString("Firma dell'allievo           Firma dell'allievo           Firma dell'allievo           Firma dell'allievo", cor10, Brushes.Black, 255, 220)
        e.Graphics.DrawString("entrata                         uscita                            entrata                          uscita", see, Brushes.Black, 285, 232)
        ' Row cursor: each listed student advances it by 23, e.g. the first row's text box starts
        ' at 226+25=251 and its lower rule is drawn at 249+23=272.
        Dim nrlra As Integer = 226
        ' Every page lists all visible, named students, so pages differ only in page number.
        For nr5 As Integer = 0 To GeCorsi.eleIscritti.RowCount - 1
            ' Rows that are hidden or have an empty surname are left out and take no table space.
            If GeCorsi.eleIscritti.Rows(nr5).Visible AndAlso GeCorsi.eleIscritti.Item("iscrCognome", nr5).Value.ToString() <> "" Then
                stringFormat.Alignment = StringAlignment.Near
                stringFormat.LineAlignment = StringAlignment.Near
                ' The name cell is 180 units wide, the width of the name column between x=60 and
                ' x=240.
                rettitolocorso = New Rectangle(61, nrlra + 23 + 2, 180, 23)
                myWeight0 = gr.MeasureString(GeCorsi.eleIscritti.Item("iscrCognome", nr5).Value.ToString() & " " & GeCorsi.eleIscritti.Item("iscrNome", nr5).Value.ToString(), font1)
                ' A name wider than 180 units in the 7-point font is drawn inside the cell so it
                ' wraps; a shorter one is drawn from a point 35 units below the cursor and gets
                ' two spaces between surname and given name.
                If myWeight0.Width > 180 Then
                    e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrCognome", nr5).Value.ToString() & " " & GeCorsi.eleIscritti.Item("iscrNome", nr5).Value.ToString(), font1, Brushes.Black, rettitolocorso, stringFormat)
                Else
                    e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrCognome", nr5).Value.ToString() & "  " & GeCorsi.eleIscritti.Item("iscrNome", nr5).Value.ToString(), font1, Brushes.Black, 61, nrlra + 24 + 11)
                End If

                nrlra += 23
                ' The row rule depends on the grid index, not on the count of printed rows, so
                ' only indices 0 to 33 get one; 35 rows of 23 units end near the frame bottom.
                If nr5 < 34 Then
                    e.Graphics.DrawLine(mypen, 60, nrlra + 23, largra + 60, nrlra + 23)
                End If
            End If

        Next
        ' Uses the same substring test as the heading to choose the footer layout: signature block
        ' offset from the table's half-width, page number at y=1100.
        If InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "E") Then
            e.Graphics.DrawString("Il responsabile del corso", fontcorpo, Brushes.Black, 220 + CInt(wrect1 / 2), 1060)
            e.Graphics.DrawString("(o docente da lui delegato)", fontcorpo, Brushes.Black, 212 + CInt(wrect1 / 2), 1070)
            e.Graphics.DrawString("____________________________", fontcorpo, Brushes.Black, 190 + CInt(wrect1 / 2), 1110)

            ' Printed page number is the zero-based index plus nNumerazione, e.g. index 0 with
            ' nNumerazione 5 prints "Pagina 5".
            e.Graphics.DrawString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim(), fontcorpo, Brushes.Black, 90, 1100)
            ' The measured width of the page text places the " - T -" or " - P -" mark right after
            ' it on the same line.
            myWeight0 = gr.MeasureString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim(), fontcorpo)
            If sTipoR = "TEORIA" Then
                e.Graphics.DrawString(" - T -", fontcorpo412, Brushes.Black, 90 + myWeight0.Width, 1100)
            End If
            If sTipoR = "PRATICA" Then
                e.Graphics.DrawString(" - P -", fontcorpo412, Brushes.Black, 90 + myWeight0.Width, 1100)
                e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontcopia, Brushes.Black, 600, 1120)
            End If
        Else
            e.Graphics.DrawString("Il responsabile del corso", fontcorpo, Brushes.Black, 225 + CInt(wrect1 / 2), 1060)
            e.Graphics.DrawString("(o docente da lui delegato)", fontcorpo, Brushes.Black, 215 + CInt(wrect1 / 2), 1070)
            e.Graphics.DrawString(" ____________________________", fontcorpo, Brushes.Black, 195 + CInt(wrect1 / 2), 1110)

            ' The other course types get a signature block shifted a few units to the right and a
            ' page number at y=1090 with no T/P mark.
            e.Graphics.DrawString("Pagina  " & (nNumpagina + nNumerazione).ToString.Trim(), fontcorpo, Brushes.Black, 90, 1090)

        End If

        ' Same rotated edge text as on the participant list, but with its origin at (5,945) and an
        ' offset of 30; ResetTransform clears the rotation again.
        e.Graphics.TranslateTransform(5, 945)

        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", font1, Brushes.Black, 7, 30)
        e.Graphics.ResetTransform()

        ' The last page is the one whose zero-based index equals nNumPagine - 1; any earlier page
        ' sets HasMorePages so the print system calls again.
        If nNumpagina = (nNumPagine - 1) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True

        End If

        font1.Dispose()
        fontcopia.Dispose()
        fontcorpo.Dispose()
        cor10.Dispose()
        see.Dispose()
        cor12.Dispose()
        cor12gis.Dispose()
        cor13gis.Dispose()
        fontcorpo0.Dispose()
        fontcorpo1.Dispose()
        fontcorpo3.Dispose()
        fontcorpo2.Dispose()
        fontcorpo412.Dispose()
        titolo.Dispose()
        titolo1.Dispose()
        cor11.Dispose()
        cor11g.Dispose()
        cor12g.Dispose()
        cor13.Dispose()
        mypen.Dispose()
        stringFormat.Dispose()
        font1 = Nothing
        fontcopia = Nothing
        fontcorpo = Nothing
        cor10 = Nothing
        see = Nothing
        cor12 = Nothing
        cor12gis = Nothing
        cor13gis = Nothing
        Return e
    End Function

End Module
