' Draws one printed page of a notice to the motor vehicle office reporting that a course lesson
' has been moved to a new date or time. It reads the driving-school details from a row of
' frmmenu.dAutoscuole and the course number, year and code from GarbeTo.GeCorsi. It reads the old
' and new lesson data and the reason from GeCorsi. The sTipoCorso code decides which subject line,
' authorization block and course reference get printed. Fonts and the StringFormat are created and
' disposed within each call, and the same PrintPageEventArgs is returned.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Partial Module Mostampe
    Public Function cambiolezione(ByVal e As PrintPageEventArgs, ByVal sTipoCorso As String) As PrintPageEventArgs
        ' Any runtime error, such as a missing grid row or an unparsable date, resumes at the next
        ' statement, so that element is simply left off the page.
        On Error Resume Next

        'Estetica-carattere e dimensione
        Dim CarPiccolo As New Font("Times New Roman", 7)
        Dim CarMedio As New Font("Times New Roman", 8)
        Dim Car9I As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim Car11I As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim CarTesto As New Font("Times New Roman", 9)
        Dim CarTestoaC As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim CarTestoM As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim CarTestoA3 As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim CarTestoA4 As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim CarTestoN As New Font("Times New Roman", 11)
        Dim CarTestoP As New Font("Times New Roman", 10)
        Dim CarTestoA As New Font("Times New Roman", 12, FontStyle.Italic Or FontStyle.Bold)
        Dim CarTestoB As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim CarTestoC As New Font("Times New Roman", 12, FontStyle.Underline Or FontStyle.Italic Or FontStyle.Bold)
        Dim CarTestoF As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim CarTestoE As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        'Penna
        Dim Pen As New Pen(Color.Black, 0.5F)

        ' The combo index is shifted down by one to get the grid row, so selecting item 3 reads
        ' row 2 of dAutoscuole and of dgdaticqc below.
        Dim ncaut As Integer = GarbeTo.GeCorsi.codautos.SelectedIndex - 1

        'intestazione autoscuola
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", ncaut).Value.ToString, CarTestoB, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", ncaut).Value.ToString, CarTestoB, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", ncaut).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", ncaut).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", ncaut).Value.ToString, CarTestoB, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", ncaut).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", ncaut).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", ncaut).Value.ToString & ")", CarTestoB, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", ncaut).Value.ToString, CarTestoB, Brushes.Black, 25, 80)

        'dati committente
        Dim re2 As New Rectangle(30, 10, 740, 20)
        Dim sf As New StringFormat()
        ' A 740-wide box starting at x 30 with Far alignment right-aligns the recipient block
        ' against x 770.
        re2 = New Rectangle(30, 80, 740, 20)


        sf.Alignment = StringAlignment.Far
        sf.LineAlignment = StringAlignment.Near

        ' When ncaut is 99, only the two generic heading lines are printed, with no office name
        ' underneath.
        If ncaut <> 99 Then
            ' A school whose pref is GO gets the three-line regional office heading. Any other
            ' school gets the provincial heading followed by its uffcomp value in the underlined
            ' font.
            If frmmenu.dAutoscuole.Item("pref", ncaut).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Giulia", CarTestoA, Brushes.Black, re2, sf)
                re2 = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", CarTestoA, Brushes.Black, re2, sf)
                re2 = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", CarTestoA, Brushes.Black, re2, sf)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", CarTestoA, Brushes.Black, re2, sf)
                re2 = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", CarTestoA, Brushes.Black, re2, sf)
                re2 = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", ncaut).Value.ToString, CarTestoC, Brushes.Black, re2, sf)
            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", CarTestoA, Brushes.Black, re2, sf)
            re2 = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", CarTestoA, Brushes.Black, re2, sf)
        End If


        e.Graphics.DrawString("Oggetto :", CarTestoF, Brushes.Black, 30, 280)

        ' For the RP codes the subject is built here and drawn at the shared spot 105,282. For
        ' other codes sOgg stays empty, and drawing an empty string there adds nothing.
        Dim sOgg As String = ""
        If sTipoCorso = "RPM" Then
            sOgg = "Comunicazione di VARIAZIONE DATI LEZIONE - CORSO RECUPERO PUNTI " & "'Trasporto Cose' " & GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem
        End If

        If sTipoCorso = "RPP" Then
            sOgg = "Comunicazione di VARIAZIONE DATI LEZIONE - CORSO RECUPERO PUNTI " & "'Trasporto Persone' " & GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem
        End If

        If sTipoCorso = "RPK" Then
            sOgg = "Comunicazione di VARIAZIONE DATI LEZIONE - CORSO RECUPERO PUNTI " & "'C.A.P.' " & GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem
        End If

        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            ' The vbLf splits the RPA/RPB subject over two lines, with the course reference on the
            ' second.
            sOgg = "Comunicazione di VARIAZIONE DATI LEZIONE - CORSO RECUPERO PUNTI" & vbLf & " PATENTE DI GUIDA " & GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem
        End If

        ' InStr returns the match position, so any code containing the letter I (or E below) takes
        ' this branch. M or P in the code then picks the goods or passenger wording.
        If InStr(sTipoCorso, "I") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE INIZIALE C.Q.C. - 'Trasporto di Cose'", CarTestoN, Brushes.Black, 105, 282)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE INIZIALE C.Q.C. - 'Trasporto di Persone'", CarTestoN, Brushes.Black, 105, 282)
            End If
        End If

        If InStr(sTipoCorso, "E") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE INTEGRATIVA  C.Q.C. - 'Trasporto di Cose'", CarTestoN, Brushes.Black, 105, 282)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE INTEGRATIVA  C.Q.C. - 'Trasporto di Persone'", CarTestoN, Brushes.Black, 105, 282)
            End If
        End If

        ' For RRM/RRP the wording is chosen from the course-type combo text (MERCI or PERSONE),
        ' not from the code's last letter.
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Then
            If InStr(GarbeTo.GeCorsi.cmbTipocorso.SelectedItem, "MERCI") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE PERIODICA C.Q.C. - 'Trasporto di Cose'", CarTestoN, Brushes.Black, 105, 282)
            End If
            If InStr(GarbeTo.GeCorsi.cmbTipocorso.SelectedItem, "PERSONE") Then
                e.Graphics.DrawString("Comunicazione VARIAZIONE DATI LEZIONE - FORMAZIONE PERIODICA C.Q.C. - 'Trasporto di Persone'", CarTestoN, Brushes.Black, 105, 282)
            End If
        End If

        e.Graphics.DrawString(sOgg, CarTestoN, Brushes.Black, 105, 282)

        ' The underscore lines are blanks; the school's own values are drawn over them at fixed x
        ' positions further down.
        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", CarTestoN, Brushes.Black, 30, 400)
        e.Graphics.DrawString("di ____________________________________________________________________________________________ ", CarTestoN, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", CarTestoN, Brushes.Black, 30, 460)

        ' RPA and RPB print only the school code taken from the combo. The CQC and RP
        ' goods/passenger/CAP codes print the authorization line at the same y 490 instead.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("codice meccanografico autoscuola  __________", CarTestoN, Brushes.Black, 30, 490)
            e.Graphics.DrawString(GarbeTo.GeCorsi.codautos.SelectedItem, CarTestoB, Brushes.Black, 260, 490)
        End If

        ' The InStr results are integers combined bitwise with the comparisons. Any nonzero result
        ' makes the condition true.
        If InStr(sTipoCorso, "I") Or InStr(sTipoCorso, "E") Or sTipoCorso = "RPP" Or sTipoCorso = "RPM" Or sTipoCorso = "RPK" Or sTipoCorso = "RRM" Or sTipoCorso = "RRP" Then
            e.Graphics.DrawString("cod. autoscuola ______, autorizzazione protocollo N° _____________ rilasciata in data ________________ ", CarTestoN, Brushes.Black, 30, 490)
            e.Graphics.DrawString("da _______________________________________________________________________________________ ", CarTestoN, Brushes.Black, 30, 520)

            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("codaut", ncaut).Value.ToString, CarTestoB, Brushes.Black, 135, 490)
            ' dgdaticqc is read with the same row index as dAutoscuole, so its rows must line up
            ' with the schools' rows.
            e.Graphics.DrawString(GeCorsi.dgdaticqc.Item("protcqc", ncaut).Value.ToString, CarTestoB, Brushes.Black, 370, 490)
            ' The stored authorization date is converted with CDate and printed in the short date
            ' format of the current culture.
            e.Graphics.DrawString(CDate(GeCorsi.dgdaticqc.Item("datacqc", ncaut).Value.ToString).ToShortDateString, CarTestoB, Brushes.Black, 590, 490)
            e.Graphics.DrawString(GeCorsi.dgdaticqc.Item("ente", ncaut).Value.ToString, CarTestoB, Brushes.Black, 65, 520)
        End If

        ' These values fill the three blanks at y 400, 430 and 460: representative, full name, and
        ' address with city and province.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("rappresentante", ncaut).Value.ToString, CarTestoM, Brushes.Black, 148, 400)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", ncaut).Value.ToString & " " & frmmenu.dAutoscuole.Item("denom2", ncaut).Value.ToString, CarTestoM, Brushes.Black, 55, 430)

        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", ncaut).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", ncaut).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", ncaut).Value.ToString & " -  " & frmmenu.dAutoscuole.Item("citta", ncaut).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", ncaut).Value.ToString & ")", CarTestoM, Brushes.Black, 115, 460)


        ' The origin moves to 5,650 and is rotated 270 degrees, so the caption runs bottom-to-top
        ' along the left margin. ResetTransform makes the coordinates that follow absolute again.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by Northwind Studio", CarPiccolo, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' The same StringFormat is switched to centered so COMUNICA sits mid-page within the
        ' 30–770 box.
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        re2 = New Rectangle(30, 560, 740, 20)
        e.Graphics.DrawString("COMUNICA", CarTestoF, Brushes.Black, re2, sf)

        ' sTestoMerci holds the reference prefix both for drawing at x 30 and for measuring, so
        ' the course number can be placed right after it.
        Dim sTestoMerci As String = ""

        ' The I, E and RR branches draw whatever prefix was chosen. If neither M nor P is in the
        ' code, the prefix stays empty.
        If InStr(sTipoCorso, "I") Then
            If InStr(sTipoCorso, "M") Then
                sTestoMerci = "con riferimento al CORSO INIZIALE 'C.Q.C. - COSE' N° "
            End If
            If InStr(sTipoCorso, "P") Then
                sTestoMerci = "con riferimento al CORSO INIZIALE 'C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(sTestoMerci, CarTestoN, Brushes.Black, 30, 600)
        End If

        If InStr(sTipoCorso, "E") Then
            If InStr(sTipoCorso, "M") Then
                sTestoMerci = "con riferimento al CORSO INTEGRATIVO 'C.Q.C. - COSE' N° "
            End If
            If InStr(sTipoCorso, "P") Then
                sTestoMerci = "con riferimento al CORSO INTEGRATIVO 'C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(sTestoMerci, CarTestoN, Brushes.Black, 30, 600)
        End If


        If sTipoCorso = "RRP" Or sTipoCorso = "RRM" Then
            If sTipoCorso = "RRM" Then
                sTestoMerci = "con riferimento al CORSO 'PERIODICO C.Q.C. - COSE' N° "
            End If
            If sTipoCorso = "RRP" Then
                sTestoMerci = "con riferimento al CORSO 'PERIODICO C.Q.C. - PERSONE' N° "
            End If
            e.Graphics.DrawString(sTestoMerci, CarTestoN, Brushes.Black, 30, 600)
        End If


        ' For the RP codes the prefix is both stored for measuring and drawn directly.
        If sTipoCorso = "RPM" Then
            sTestoMerci = "con riferimento al CORSO 'RECUPERO PUNTI C.Q.C. Merci', N° "
            e.Graphics.DrawString("con riferimento al CORSO 'RECUPERO PUNTI C.Q.C. Merci', N° ", CarTestoN, Brushes.Black, 30, 600)
        End If

        If sTipoCorso = "RPP" Then
            sTestoMerci = "con riferimento al CORSO 'RECUPERO PUNTI C.Q.C. Persone', N° "
            e.Graphics.DrawString("con riferimento al CORSO 'RECUPERO PUNTI C.Q.C. Persone', N° ", CarTestoN, Brushes.Black, 30, 600)
        End If

        If sTipoCorso = "RPK" Then
            sTestoMerci = "con riferimento al CORSO 'RECUPERO PUNTI C.A.P.', N° "
            e.Graphics.DrawString("con riferimento al CORSO 'RECUPERO PUNTI C.A.P.', N° ", CarTestoN, Brushes.Black, 30, 600)
        End If

        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            sTestoMerci = "con riferimento al CORSO 'RECUPERO PUNTI PAT. DI GUIDA', N° "
            e.Graphics.DrawString("con riferimento al CORSO 'RECUPERO PUNTI PAT. DI GUIDA', N°", CarTestoN, Brushes.Black, 30, 600)
        End If

        ' The course number's x is the prefix width plus 20. For example, a prefix measuring 330
        ' puts the number at x 350.
        Dim size As New SizeF
        size = e.Graphics.MeasureString(sTestoMerci, CarTestoN)
        size.Width += 20

        Dim ncorso As New SizeF

        ' RP codes print number/year-code followed by a comma. The width of that text (measured
        ' with spaces around the dash) pushes the start-date label further right.
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Or sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            ncorso = e.Graphics.MeasureString((GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & " - " & GarbeTo.GeCorsi.codautos.SelectedItem & ","), CarTestoB)
            e.Graphics.DrawString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & "-" & GarbeTo.GeCorsi.codautos.SelectedItem & ",", CarTestoB, Brushes.Black, size.Width, 600)

            Dim sizein As New SizeF
            sizein = e.Graphics.MeasureString("iniziato in data", CarTestoN)
            ' The date x is label width + prefix width + number width. With widths 70, 350 and 80,
            ' the label starts at 420 (shifted 10 left) and the date lands at 500 over the
            ' underscores.
            sizein.Width = sizein.Width + size.Width + ncorso.Width
            e.Graphics.DrawString("iniziato in data ______________", CarTestoN, Brushes.Black, size.Width + ncorso.Width - 10, 600)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataIni.MyDate.Text, CarTestoB, Brushes.Black, sizein.Width, 600)
        End If

        ' CQC codes print only number/year. Here the label is not shifted left, and the date is
        ' placed the same way as above.
        If InStr(sTipoCorso, "I") Or InStr(sTipoCorso, "E") Or sTipoCorso = "RRM" Or sTipoCorso = "RRP" Then
            ncorso = e.Graphics.MeasureString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & ", ", CarTestoB)
            e.Graphics.DrawString(GarbeTo.GeCorsi.ncorso.Text & "/" & GarbeTo.GeCorsi.AnnCorso.Text & ", ", CarTestoB, Brushes.Black, size.Width, 600)

            Dim sizein As New SizeF
            sizein = e.Graphics.MeasureString("iniziato in data", CarTestoN)
            sizein.Width = sizein.Width + size.Width + ncorso.Width
            e.Graphics.DrawString("iniziato in data ______________", CarTestoN, Brushes.Black, size.Width + ncorso.Width, 600)
            e.Graphics.DrawString(GarbeTo.GeCorsi.dataIni.MyDate.Text, CarTestoB, Brushes.Black, sizein.Width, 600)

        End If

        ' Old lesson line: the date blank starts near x 220 and the two time blanks near x 400 and
        ' 500, where the values are drawn.
        e.Graphics.DrawString("che la lezione prevista per il _______________ dalle ore ________ alle ore ________ ", CarTestoN, Brushes.Black, 30, 630)

        Dim sa As New SizeF
        Dim sb As New SizeF
        Dim sg As New SizeF


        ' A masked date showing only its separators, or a time of 00:00, counts as not filled in.
        ' The printed blank is left empty for handwriting.
        If GeCorsi.dataVecchia.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(GeCorsi.dataVecchia.MyDate.Text, CarTestoB, Brushes.Black, 220, 630)
        End If
        If GeCorsi.oraivecchia.Text <> "00:00" Then
            e.Graphics.DrawString(GeCorsi.oraivecchia.Text, CarTestoB, Brushes.Black, 400, 630)
        End If
        If GeCorsi.orafvecchia.Text <> "00:00" Then
            e.Graphics.DrawString(GeCorsi.orafvecchia.Text, CarTestoB, Brushes.Black, 500, 630)
        End If

        ' New lesson line, with blanks at x 150, 320 and 440.
        e.Graphics.DrawString("verrà effettuata il _______________ dalle ore ________ alle ore ________ ", CarTestoN, Brushes.Black, 30, 660)

        If GeCorsi.datanuova.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(GeCorsi.datanuova.MyDate.Text, CarTestoB, Brushes.Black, 150, 660)
        End If
        If GeCorsi.orainuova.Text <> "00:00" Then
            e.Graphics.DrawString(GeCorsi.orainuova.Text, CarTestoB, Brushes.Black, 320, 660)
        End If
        If GeCorsi.orafnuova.Text <> "00:00" Then
            e.Graphics.DrawString(GeCorsi.orafnuova.Text, CarTestoB, Brushes.Black, 440, 660)
        End If

        ' The reason is printed only when it is non-blank after trimming. Its label follows the
        ' new-time blank at x 495 on the same line.
        If GeCorsi.MotivoCambio.Text.Trim <> "" Then

            e.Graphics.DrawString(" per il seguente motivo : ", CarTestoN, Brushes.Black, 495, 660)

            ' The text is left/top aligned inside a 750 by 60 box, so long reasons wrap within
            ' that area. Whatever does not fit is clipped.
            re2 = New Rectangle(30, 690, 750, 60)
            sf.Alignment = StringAlignment.Near
            sf.LineAlignment = StringAlignment.Near
            e.Graphics.DrawString(GeCorsi.MotivoCambio.Text, CarTestoB, Brushes.Black, re2, sf)
        End If

        ' Signature block: the caption sits at y 920 above the date line and the signature line,
        ' both at y 1000.
        e.Graphics.DrawString("Data ___________________________", CarTestoN, Brushes.Black, 35, 1000)
        e.Graphics.DrawString("___________________________________", CarTestoN, Brushes.Black, 490, 1000)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", CarTestoN, Brushes.Black, 520, 920)

        ' The fonts, pen and StringFormat are GDI+ objects created by this call, so they are
        ' released before returning.
        CarPiccolo.Dispose()
        CarMedio.Dispose()
        CarTesto.Dispose()
        CarTestoaC.Dispose()
        CarTestoP.Dispose()
        CarTestoM.Dispose()
        CarTestoA.Dispose()
        CarTestoC.Dispose()
        CarTestoF.Dispose()
        CarTestoE.Dispose()
        CarTestoN.Dispose()
        CarTestoB.Dispose()
        Car9I.Dispose()
        Car11I.Dispose()
        CarTestoA3.Dispose()
        CarTestoA4.Dispose()
        Pen.Dispose()
        sf.Dispose()

        CarPiccolo = Nothing
        CarMedio = Nothing
        CarTesto = Nothing
        CarTestoaC = Nothing
        CarTestoP = Nothing
        CarTestoM = Nothing
        CarTestoA = Nothing
        CarTestoC = Nothing
        CarTestoF = Nothing
        CarTestoE = Nothing

        ' The same event args are returned, so the caller keeps its Graphics and page settings.
        Return e
    End Function

End Module
