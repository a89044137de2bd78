' Draws one page of an Italian end-of-course notice to the motor vehicle office onto the Graphics
' of a PrintPageEventArgs. It covers point-recovery, initial, supplementary and periodic training
' courses. The single function reads the driving school's row from frmmenu.dAutoscuole, chosen by
' the selected index of codautos, and reads the course's fields from controls on GarbeTo.GeCorsi.
' The course-type code it is given picks the wording. Text sits at fixed page coordinates, and
' filled-in values are overlaid on underscore blanks drawn separately, so those form controls must
' already hold the course before printing.
Partial Module Mostampe
    ''' <summary>
    ''' sTipoCorso selects the wording: exact codes RPM, RPP, RPK, RPA and RPB are point-recovery
    ''' courses, and RRM, RRP, RMI, RMF, RPI and RPF are periodic ones; any code containing IO or IA
    ''' is treated as initial and any containing E as supplementary, with M or P in the code picking
    ''' goods or passengers.
    ''' </summary>
    Function finecorsoRP(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sTipoCorso As String) As System.Drawing.Printing.PrintPageEventArgs
        'Comunicazione Fine Corso per RECUPERO PUNTI
        On Error Resume Next
        Dim fe As New System.Drawing.Font("Times New Roman", 7)
        Dim f As New System.Drawing.Font("Times New Roman", 8)
        Dim f4i As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim f5i As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim f5 As New System.Drawing.Font("Times New Roman", 9)
        Dim f5b As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim f2b As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim f0b As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim f0 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim f3 As New System.Drawing.Font("Times New Roman", 11)
        Dim f5r As New System.Drawing.Font("Times New Roman", 10)
        Dim f7 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim f4b As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim f8 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim f9 As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold)
        Dim f7b As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim nPen As New System.Drawing.Pen(Drawing.Color.Black, 0.5)

        ' The codautos list is one entry ahead of the grid rows: SelectedIndex 3 reads row 2, and
        ' SelectedIndex 0 gives -1, which the addressee logic below treats as no school selected.
        Dim N As Integer = GarbeTo.GeCorsi.codautos.SelectedIndex - 1

        ' School letterhead, five lines at 15-unit steps from y 20 to y 80 at the left margin.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", N).Value.ToString, f4b, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", N).Value.ToString, f4b, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", N).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", N).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", N).Value.ToString, f4b, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", N).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", N).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", N).Value.ToString + ")", f4b, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", N).Value.ToString, f4b, Brushes.Black, 25, 80)

        Dim rect1 As New Rectangle(30, 10, 740, 20)
        Dim format1 As New StringFormat()

        ' The addressee block is right-aligned (Far) inside a 740-wide box starting at x 30, so
        ' every line ends at the same right edge; lines go at y 90, 108 and 126.
        rect1 = New Rectangle(30, 90, 740, 20)
        format1.Alignment = StringAlignment.Far
        format1.LineAlignment = StringAlignment.Near
        ' With no school selected, only the generic two-line heading is printed, with no office
        ' name.
        If GarbeTo.GeCorsi.codautos.SelectedIndex > 0 Then
            ' A school whose pref is "GO" gets a three-line regional addressee instead of the
            ' provincial office heading.
            If frmmenu.dAutoscuole.Item("pref", GarbeTo.GeCorsi.codautos.SelectedIndex - 1).Value.ToString = "GO" Then

                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", f7, Brushes.Black, rect1, format1)
                rect1 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", f7, Brushes.Black, rect1, format1)
                rect1 = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", f7, Brushes.Black, rect1, format1)

            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", f7, Brushes.Black, rect1, format1)
                rect1 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", f7, Brushes.Black, rect1, format1)
                rect1 = New Rectangle(30, 126, 740, 20)
                ' For pref "FG" the office is fixed to BARI and a second addressee is added lower
                ' down at y 160 and 178; otherwise the office name comes from the school's uffcomp
                ' column.
                If frmmenu.dAutoscuole.Item("pref", N).Value.ToString = "FG" Then
                    e.Graphics.DrawString("BARI", f8, Brushes.Black, rect1, format1)
                    rect1 = New Rectangle(30, 160, 740, 20)
                    e.Graphics.DrawString("ALLA DIREZ. GENERALE TERRIT. SUD DI", f7, Brushes.Black, rect1, format1)
                    rect1 = New Rectangle(30, 178, 740, 20)
                    e.Graphics.DrawString("BARI", f8, Brushes.Black, rect1, format1)
                Else
                    e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", GarbeTo.GeCorsi.codautos.SelectedIndex - 1).Value.ToString, f8, Brushes.Black, rect1, format1)
                End If
            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", f7, Brushes.Black, rect1, format1)
            rect1 = New Rectangle(30, 108, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", f7, Brushes.Black, rect1, format1)
        End If

        e.Graphics.DrawString("Oggetto :", f9, Brushes.Black, 30, 280)
        ' The subject is drawn as two lines at y 282 and 302. For codes outside the point-recovery
        ' set nrigo stays empty, so both draws print nothing and the blocks below supply the
        ' subject at y 282.
        Dim nrigo As String = ""
        If sTipoCorso = "RPM" Then nrigo = "Comunicazione di FINE CORSO per il RECUPERO dei PUNTI della C.Q.C. 'Trasporto di Cose' "
        If sTipoCorso = "RPP" Then nrigo = "Comunicazione di FINE CORSO per il RECUPERO dei PUNTI della C.Q.C. 'Trasporto Persone' "
        If sTipoCorso = "RPK" Then nrigo = "Comunicazione di FINE CORSO per il RECUPERO dei PUNTI del C.A.P.  "
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then nrigo = "Comunicazione di FINE CORSO per il RECUPERO dei PUNTI"

        e.Graphics.DrawString(nrigo, f3, Brushes.Black, 105, 282)
        If sTipoCorso = "RPM" Then nrigo = "(" & GarbeTo.GeCorsi.tPunti.Text.Trim & " PUNTI/" & GarbeTo.GeCorsi.tOre.Text & " ORE)"
        If sTipoCorso = "RPP" Then nrigo = "(" & GarbeTo.GeCorsi.tPunti.Text.Trim & " PUNTI/" & GarbeTo.GeCorsi.tOre.Text & " ORE)"
        If sTipoCorso = "RPK" Then nrigo = "(" & GarbeTo.GeCorsi.tPunti.Text.Trim & " PUNTI/" & GarbeTo.GeCorsi.tOre.Text & " ORE)"
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then nrigo = "della PATENTE DI GUIDA  (" & GarbeTo.GeCorsi.tPunti.Text.Trim & " PUNTI/" & GarbeTo.GeCorsi.tOre.Text & " ORE)"

        e.Graphics.DrawString(nrigo, f3, Brushes.Black, 105, 302)
        ' InStr returns a position, or 0 when the text is absent; Or on the two integers is
        ' non-zero if either is found, which the If then reads as True.
        If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE INIZIALE C.Q.C. - 'Trasporto di Cose'", f3, Brushes.Black, 105, 282)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE INIZIALE C.Q.C. - 'Trasporto di Persone'", f3, Brushes.Black, 105, 282)
            End If
        End If
        If InStr(sTipoCorso, "E") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE INTEGRATIVA  C.Q.C. - 'Trasporto di Cose'", f3, Brushes.Black, 105, 282)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE INTEGRATIVA  C.Q.C. - 'Trasporto di Persone'", f3, Brushes.Black, 105, 282)
            End If
        End If
        ' Periodic courses take goods or passengers from the text of the cmbTipocorso item, not
        ' from the code as the COMUNICA sentence further down does.
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
            If InStr(GarbeTo.GeCorsi.cmbTipocorso.SelectedItem, "MERCI") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE PERIODICA C.Q.C. - 'Trasporto di Cose'", f3, Brushes.Black, 105, 282)

            End If
            If InStr(GarbeTo.GeCorsi.cmbTipocorso.SelectedItem, "PERSONE") Then
                e.Graphics.DrawString("Comunicazione FINE CORSO - FORMAZIONE PERIODICA C.Q.C. - 'Trasporto di Persone'", f3, Brushes.Black, 105, 282)

            End If
        End If

        ' Declaration lines are drawn as blanks first; the school's values are overlaid on them
        ' afterwards at the same y positions 400, 430 and 460.
        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", f3, Brushes.Black, 30, 400)
        e.Graphics.DrawString("di ____________________________________________________________________________________________ ", f3, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", f3, Brushes.Black, 30, 460)
        ' Point-recovery licence courses fill the line at y 490 with the selected codautos entry;
        ' the other types use the authorisation line below at the same y.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("codice meccanografico autoscuola  __________", f3, Brushes.Black, 30, 490)
            e.Graphics.DrawString(GarbeTo.GeCorsi.codautos.SelectedItem, f4b, Brushes.Black, 260, 490)
        End If
        If InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "E") Or sTipoCorso = "RPP" Or sTipoCorso = "RPM" Or sTipoCorso = "RPK" Or sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then


            e.Graphics.DrawString("cod. autoscuola ______, autorizzazione protocollo N° ___" + "__________ rilasciata in data ________________ ", f3, Brushes.Black, 30, 490)
            e.Graphics.DrawString("da _______________________________________________________________________________________ ", f3, Brushes.Black, 30, 520)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("codaut", N).Value.ToString, f4b, Brushes.Black, 135, 490)

            ' The authorisation data is read from dgdaticqc at the same row N as the school grid,
            ' so the two grids' rows are taken to line up.
            e.Graphics.DrawString(GarbeTo.GeCorsi.dgdaticqc.Item("protcqc", N).Value.ToString, f4b, Brushes.Black, 370, 490)
            ' CDate parses the stored text and ToShortDateString formats it in the current
            ' culture.
            e.Graphics.DrawString(CDate(GarbeTo.GeCorsi.dgdaticqc.Item("datacqc", N).Value.ToString).ToShortDateString, f4b, Brushes.Black, 590, 490)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dgdaticqc.Item("ente", N).Value.ToString, f4b, Brushes.Black, 65, 520)
        End If
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("rappresentante", N).Value.ToString, f2b, Brushes.Black, 148, 400)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", N).Value.ToString & " " & frmmenu.dAutoscuole.Item("denom2", N).Value.ToString, f2b, Brushes.Black, 55, 430)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", N).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", N).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", N).Value.ToString & " -  " & frmmenu.dAutoscuole.Item("citta", N).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", N).Value.ToString + ")", f2b, Brushes.Black, 115, 460)

        ' Moving the origin to (5, 650) and rotating 270 degrees makes the next string run upwards
        ' along the left margin; ResetTransform afterwards keeps later text horizontal.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fe, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        format1.Alignment = StringAlignment.Center
        format1.LineAlignment = StringAlignment.Center
        rect1 = New Rectangle(30, 560, 740, 20)
        e.Graphics.DrawString("COMUNICA", f9, Brushes.Black, rect1, format1)
        ' ct holds the opening of the COMUNICA sentence; it is measured below so the course number
        ' can be drawn right after it on the same line at y 600.
        Dim ct As String = ""
        If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Then
            If InStr(sTipoCorso, "M") Then
                ct = "che il CORSO per la Formazione INIZIALE 'C.Q.C. - COSE' N° "
            End If
            If InStr(sTipoCorso, "P") Then
                ct = "che il CORSO per la Formazione INIZIALE 'C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(ct, f3, Brushes.Black, 30, 600)
        End If
        If InStr(sTipoCorso, "E") Then
            If InStr(sTipoCorso, "M") Then
                ct = "che il CORSO per la Formazione INTEGRATIVA 'C.Q.C. - COSE' N° "
            End If
            If InStr(sTipoCorso, "P") Then
                ct = "che il CORSO per la Formazione INTEGRATIVA 'C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(ct, f3, Brushes.Black, 30, 600)

        End If
        If sTipoCorso = "RRP" Or sTipoCorso = "RRM" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
            If sTipoCorso = "RRM" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Then
                ct = "che il CORSO per la Formazione PERIODICA 'C.Q.C. - COSE' N° "
            End If
            If sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
                ct = "che il CORSO per la Formazione PERIODICA 'C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(ct, f3, Brushes.Black, 30, 600)
        End If

        If sTipoCorso = "RPM" Then
            ct = "che il CORSO per il RECUPERO PUNTI della C.Q.C. Merci, N° "
            e.Graphics.DrawString("che il CORSO per il RECUPERO PUNTI della C.Q.C. Merci, N° ", f3, Brushes.Black, 30, 600)
        End If
        If sTipoCorso = "RPP" Then
            ct = "che il CORSO per il RECUPERO PUNTI della C.Q.C. Persone, N° "
            e.Graphics.DrawString("che il CORSO per il RECUPERO PUNTI della C.Q.C. Persone, N° ", f3, Brushes.Black, 30, 600)
        End If
        If sTipoCorso = "RPK" Then
            ct = "che il CORSO per il RECUPERO PUNTI del C.A.P., N° "
            e.Graphics.DrawString("che il CORSO per il RECUPERO PUNTI del C.A.P., N° ", f3, Brushes.Black, 30, 600)
        End If
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            ct = "che il CORSO per il RECUPERO PUNTI della PAT. DI GUIDA, N° "
            e.Graphics.DrawString("che il CORSO per il RECUPERO PUNTI della PAT. DI GUIDA, N° ", f3, Brushes.Black, 30, 600)
        End If


        ' If no branch set ct, it stays empty and measures about zero width, so the course number
        ' starts near the margin.
        Dim sizmm As New SizeF
        sizmm = e.Graphics.MeasureString(ct, f3)
        Dim siz1 As New SizeF
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Or sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            ' The point-recovery layout chains three pieces on y 600 by measured widths. For
            ' example, if ct is 400 wide, the number text 80 and " iniziato in data " 90, the
            ' number goes at 420, the phrase at 500 and the start date at 600, over the
            ' underscores.
            siz1 = e.Graphics.MeasureString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem & ",", f4b)  'siz is this label's size
            e.Graphics.DrawString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem & ",", f4b, Brushes.Black, sizmm.Width + 20, 600)
            Dim siz2 As New SizeF
            siz2 = e.Graphics.MeasureString(" iniziato in data ", f3)
            e.Graphics.DrawString(" iniziato in data ______________", f3, Brushes.Black, sizmm.Width + 20 + siz1.Width, 600)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataIni.MyDate.Text, f4b, Brushes.Black, sizmm.Width + 30 + siz1.Width + siz2.Width, 600)

            If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
                e.Graphics.DrawString("in conformità di quanto disposto dal D.D. del 22/10/2010, della durata di ____ ore,  per il recupero di ______ punti", f3, Brushes.Black, 30, 630)


                e.Graphics.DrawString(GarbeTo.GeCorsi.tOre.Text, f4b, Brushes.Black, 485, 630)


                ' tPunti is converted with CInt and passed to modulo.NumToLet, whose result fills
                ' the points blank; a non-numeric value stops only this line.
                e.Graphics.DrawString(modulo.NumToLet(CInt(GarbeTo.GeCorsi.tPunti.Text)), f4b, Brushes.Black, 660, 630)

            End If
            If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
                e.Graphics.DrawString("in conformità di quanto disposto dal D.M. del 29/07/2003, della durata di ____ ore,  per il recupero di ______ punti", f3, Brushes.Black, 30, 630)
                e.Graphics.DrawString(GarbeTo.GeCorsi.tOre.Text, f4b, Brushes.Black, 485, 630)

                e.Graphics.DrawString(modulo.NumToLet(CInt(GarbeTo.GeCorsi.tPunti.Text)), f4b, Brushes.Black, 670, 630)
            End If
            ' The end-date line at y 690 sits below the venue line at y 660.
            e.Graphics.DrawString("si è concluso in data ___________.", f3, Brushes.Black, 30, 690)

            e.Graphics.DrawString("che si è tenuto in _____________________________________________________________________________", f3, Brushes.Black, 30, 660)
            e.Graphics.DrawString(GarbeTo.GeCorsi.txtLuogoT.Text, f4b, Brushes.Black, 155, 660)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataFine.MyDate.Text, f4b, Brushes.Black, 168, 690)

        End If
        ' The other course types use a gap of 30 instead of 20 and leave the school code out of
        ' the course number. They then put the venue at y 630, and the end date with the total
        ' hours on one line at y 660.
        If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "E") Or sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then


            siz1 = e.Graphics.MeasureString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text, f4b)  'siz is this label's size
            e.Graphics.DrawString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & ",", f4b, Brushes.Black, sizmm.Width + 30, 600)
            Dim siz2 As New SizeF
            siz2 = e.Graphics.MeasureString(" iniziato in data _", f3)
            e.Graphics.DrawString(" iniziato in data ______________", f3, Brushes.Black, sizmm.Width + 30 + siz1.Width, 600)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataIni.MyDate.Text, f4b, Brushes.Black, sizmm.Width + 30 + siz1.Width + siz2.Width, 600)

            e.Graphics.DrawString("che si è tenuto in _____________________________________________________________________________", f3, Brushes.Black, 30, 630)

            e.Graphics.DrawString(GarbeTo.GeCorsi.txtLuogoT.Text, f4b, Brushes.Black, 155, 630)
            e.Graphics.DrawString("si è concluso in data ___________, per una durata complessiva di _______ ore.", f3, Brushes.Black, 30, 660)
            e.Graphics.DrawString(GarbeTo.GeCorsi.tOre.Text, f4b, Brushes.Black, 444, 660)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataFine.MyDate.Text, f4b, Brushes.Black, 168, 660)


        End If


        e.Graphics.DrawString("Si allegano alla presente comunicazione: ", f3, Brushes.Black, 30, 730)
        e.Graphics.DrawString("'ELENCO PARTECIPANTI' CON ESITO POSITIVO", f3, Brushes.Black, 30, 765)

        ' Periodic courses list only the participants; every other type also lists attendance
        ' certificates.
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
        Else
            e.Graphics.DrawString("'ATTESTATI DI FREQUENZA'", f3, Brushes.Black, 30, 795)
        End If

        ' Signature area: the caption at y 920 sits above the date and signature lines at y 1000.
        e.Graphics.DrawString("Data ___________________________", f3, Brushes.Black, 35, 1000)
        e.Graphics.DrawString("___________________________________", f3, Brushes.Black, 490, 1000)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", f3, Brushes.Black, 520, 920)


        ' Fonts, pen and StringFormat are created for each page and released here; the Graphics
        ' belongs to the print event and is not disposed.
        fe.Dispose()
        f.Dispose()
        f5.Dispose()
        f5b.Dispose()
        f5r.Dispose()
        f2b.Dispose()
        f7.Dispose()
        f8.Dispose()
        f9.Dispose()
        f7b.Dispose()
        f4i.Dispose()
        f5i.Dispose()
        f0b.Dispose()
        f0.Dispose()
        f3.Dispose()
        f4b.Dispose()
        nPen.Dispose()
        format1.Dispose()
        fe = Nothing
        f = Nothing
        f5 = Nothing
        f5b = Nothing
        f5r = Nothing
        f2b = Nothing
        f7 = Nothing
        f8 = Nothing
        f9 = Nothing
        f7b = Nothing
        ' The same event-args object is returned, with its Graphics now holding the drawn page.
        Return e

    End Function


End Module
