' Draws two pages of a course attendance register with System.Drawing printing: a title page with
' the school header and a framed title (staCopertina), and a course description page with check
' boxes and a course code line (DescrCorso). Each takes the current PrintPageEventArgs, draws on
' its Graphics, sets HasMorePages and returns the same object so the caller can read that flag.
' Both take the school's details from row Idx of frmmenu.dAutoscuole, with Idx one less than the
' selected index of GeCorsi.codautos. Which headings appear depends on the course code sTipoCorso.
Imports System.Drawing.Printing
Partial Module Mostampe

    ''' <summary>
    ''' Draws the school header in the top left, a 400 by 400 frame and the centred title lines
    ''' chosen by sTipoCorso, then ends the print job with HasMorePages set to False. sTeoOPra is
    ''' printed in 38 point bold inside the frame, but only for initial course codes.
    ''' </summary>
    Function staCopertina(e As System.Drawing.Printing.PrintPageEventArgs, sTipoCorso As String,
                          sTeoOPra As String) As System.Drawing.Printing.PrintPageEventArgs

        ' With On Error Resume Next, any statement that raises is skipped and drawing goes on. A
        ' failed grid lookup or DrawString leaves only that text missing, and the Dispose calls at
        ' the end still run.
        On Error Resume Next
        ' grandezze font
        Dim stdNormale As New System.Drawing.Font("Times New Roman", 7)

        Dim myFontStd7 As New System.Drawing.Font("Times New Roman", 8)
        Dim myFontStd7I As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim myFontStd7I1 As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim myFontStd9 As New System.Drawing.Font("Times New Roman", 9)
        Dim myFontStd12 As New System.Drawing.Font("Times New Roman", 12)
        Dim myFontStd12B As New System.Drawing.Font("Times New Roman", 8, FontStyle.Bold)
        Dim myFontStd12B9 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim myFontStd131 As New System.Drawing.Font("Times New Roman", 38, FontStyle.Bold)
        Dim myFontStd132 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim myFontStd133 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim myFontStd18B As New System.Drawing.Font("Times New Roman", 11)
        Dim myFontStd18B10 As New System.Drawing.Font("Times New Roman", 10)
        Dim myFontStd14 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim myFontStd14B As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim myFontStd16 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim myFontStd1412 As New System.Drawing.Font("Times New Roman", 13)
        Dim myFontStd1615B As New System.Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        Dim myFontStd18B15B As New System.Drawing.Font("Times New Roman", 16, FontStyle.Bold)
        Dim myFontStd18B155 As New System.Drawing.Font("Times New Roman", 16)
        Dim myFontStd24 As New System.Drawing.Font("Times New Roman", 24, FontStyle.Bold)
        '''''''''''''''''''''''''''''''''''''''''''
        Dim myPen As New System.Drawing.Pen(Drawing.Color.Black, 0.5)

        ' The grid row is one less than the list position. For example, SelectedIndex 3 reads row
        ' 2 of dAutoscuole for every header field below.
        Dim Idx As Integer = GeCorsi.codautos.SelectedIndex - 1

        ' The five header lines share x = 125 and are spaced 15 units apart, from y 20 to y 80.
        ' The address and city lines are built by joining several grid columns with spaces, a dash
        ' and brackets.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", Idx).Value.ToString, myFontStd14B, Brushes.Black, 125, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", Idx).Value.ToString, myFontStd14B,
                           Brushes.Black, 125, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", Idx).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", Idx).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", Idx).Value.ToString, myFontStd14B,
                           Brushes.Black, 125, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", Idx).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", Idx).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", Idx).Value.ToString & ")", myFontStd14B,
                          Brushes.Black, 125, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", Idx).Value.ToString, myFontStd14B,
                          Brushes.Black, 125, 80)

        Dim rightMarginBounds As Integer = e.MarginBounds.Right - 10
        Dim leftMarginBounds As Integer = e.MarginBounds.Left + 10
        Dim width = e.MarginBounds.Width - 20
        ' The two halvings give a quarter of the usable width, which becomes the absolute x of the
        ' frame and of every text box. Each Double result is rounded back to Integer. For example,
        ' Width 650 gives width 630, z = 315, then 157.5, which rounds to 158.
        Dim z As Integer = width / 2
        z = z / 2

        ' Every later text box uses the same x and width 400 as this frame, so centred text stays
        ' centred inside the frame.
        Dim RectStd As New Rectangle(z, 250, 400, 400)
        e.Graphics.DrawRectangle(myPen, RectStd)

        ' Centring both ways puts each string in the middle of its 400 by 100 box, so a box at y
        ' 270 centres its text near y 320.
        Dim fStr As New StringFormat
        fStr.Alignment = StringAlignment.Center
        fStr.LineAlignment = StringAlignment.Center
        RectStd = New Rectangle(z, 270, 400, 100)
        e.Graphics.DrawString("REGISTRO DI FREQUENZA", myFontStd18B15B,
                                Brushes.Black, RectStd, fStr)
        RectStd = New Rectangle(z, 310, 400, 100)
        ' InStr returns the match position, or 0 when there is no match. The Or of the four
        ' positions is non-zero exactly when at least one substring occurs. For example, "IOM"
        ' gives 1 Or 0 Or 0 Or 0 = 1, which counts as True.
        If (InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "EO")) Then
            e.Graphics.DrawString("AL CORSO DI FORMAZIONE INIZIALE", myFontStd1615B,
                                  Brushes.Black, RectStd, fStr)
            ' The boxes are reassigned out of order (590, 420, then 350), so each DrawString uses
            ' the box set just before it, not the order of the lines on the page.
            RectStd = New Rectangle(z, 590, 400, 100)
            e.Graphics.DrawString("(DM 30 Luglio 2021)", myFontStd12,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 420, 400, 100)
            e.Graphics.DrawString(sTeoOPra, myFontStd131,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 350, 400, 100)
            e.Graphics.DrawString("C.Q.C.", myFontStd132,
                                  Brushes.Black, RectStd, fStr)
        End If
        ' None of the codes tested here contains IO, IA, EA or EO, so the block above has not run
        ' for them. RectStd is therefore still the box at y 310 for the first heading.
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
            e.Graphics.DrawString("AL CORSO DI FORMAZIONE", myFontStd1615B,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 400, 400, 100)
            e.Graphics.DrawString("PERIODICA", myFontStd24,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 480, 400, 100)

            e.Graphics.DrawString("C.Q.C.", myFontStd132,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 590, 400, 100)

            e.Graphics.DrawString("(DM 30 Luglio 2021)", myFontStd12,
                                  Brushes.Black, RectStd, fStr)
        End If
        ' The points-recovery heading also lands in the y 310 box, followed by "per" at 400 and
        ' the licence type at 490.
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
            e.Graphics.DrawString("AL CORSO DI RECUPERO PUNTI", myFontStd1615B,
                                 Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 400, 400, 100)
            e.Graphics.DrawString("per", myFontStd18B155,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 490, 400, 100)

            e.Graphics.DrawString("C.Q.C./C.A.P.", myFontStd132,
                                  Brushes.Black, RectStd, fStr)
        End If
        ' RPA and RPB share the heading with the block above, but they print "della" and "PATENTE
        ' DI GUIDA" instead of the CQC/CAP label.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("AL CORSO DI RECUPERO PUNTI", myFontStd1615B,
                                 Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 400, 400, 100)
            e.Graphics.DrawString("della ", myFontStd18B155,
                                  Brushes.Black, RectStd, fStr)
            RectStd = New Rectangle(z, 490, 400, 100)

            e.Graphics.DrawString("PATENTE DI GUIDA", myFontStd132,
                                  Brushes.Black, RectStd, fStr)
        End If


        ' The origin moves to (5, 1050) and the axes turn 270 degrees, so the footer text runs
        ' upward along the left edge from near the bottom. ResetTransform then restores the
        ' identity transform.
        e.Graphics.TranslateTransform(5, 1050)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", stdNormale, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' False tells the print document that no page follows this one.
        e.HasMorePages = False


        ' Each font, the pen and the string format made above hold GDI resources and are disposed
        ' here.
        stdNormale.Dispose()
        myFontStd7.Dispose()
        myFontStd9.Dispose()
        myFontStd18B10.Dispose()
        myFontStd7I.Dispose()
        myFontStd7I1.Dispose()
        myFontStd12.Dispose()
        myFontStd12B.Dispose()
        myFontStd12B9.Dispose()
        myFontStd132.Dispose()
        myFontStd133.Dispose()
        myFontStd18B.Dispose()
        myFontStd14B.Dispose()
        myFontStd16.Dispose()
        myFontStd1412.Dispose()
        myFontStd18B155.Dispose()
        myFontStd24.Dispose()
        myPen.Dispose()
        fStr.Dispose()
        myFontStd131.Dispose()
        myFontStd14.Dispose()
        myFontStd18B15B.Dispose()
        myFontStd1615B.Dispose()
        stdNormale = Nothing
        myFontStd7 = Nothing
        myFontStd9 = Nothing
        myFontStd18B10 = Nothing
        myFontStd131 = Nothing
        myFontStd14 = Nothing
        myFontStd18B15B = Nothing
        myFontStd1615B = Nothing


        ' The same args object is returned, so the caller sees HasMorePages and any Graphics state
        ' set above.
        Return e
    End Function
    ' descrizione corso
    Function DescrCorso(e As System.Drawing.Printing.PrintPageEventArgs, sTipoCorso As String _
                        ) As System.Drawing.Printing.PrintPageEventArgs

        On Error Resume Next

        ' grandezze font
        Dim stdNormale As New System.Drawing.Font("Times New Roman", 7)

        Dim myFontStd7 As New System.Drawing.Font("Times New Roman", 8)
        Dim myFontStd7I As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim myFontStd7I1 As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim myFontStd9 As New System.Drawing.Font("Times New Roman", 9)
        Dim myFontStd12 As New System.Drawing.Font("Times New Roman", 12)
        Dim myFontStd12B As New System.Drawing.Font("Times New Roman", 8, FontStyle.Bold)
        Dim myFontStd12B9 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim myFontStd131 As New System.Drawing.Font("Times New Roman", 38, FontStyle.Bold)
        Dim myFontStd132 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim myFontStd133 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim myFontStd18 As New System.Drawing.Font("Times New Roman", 18)
        Dim myFontStd14 As New System.Drawing.Font("Times New Roman", 14)
        Dim myFontStd14B17 As New System.Drawing.Font("Times New Roman", 22, FontStyle.Bold)
        Dim myFontStd14B As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim myFontStd16 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim myFontStd18B As New System.Drawing.Font("Times New Roman", 18, FontStyle.Bold)
        Dim myFontStd1412 As New System.Drawing.Font("Times New Roman", 13)
        Dim myFontStd1615B As New System.Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        Dim myFontStd18B15B As New System.Drawing.Font("Times New Roman", 26, FontStyle.Bold)
        '''''''''''''''''''''''''''''''''''''''''''
        Dim myPen As New System.Drawing.Pen(Drawing.Color.Black, 0.5)

        ' The row offset is the same as in staCopertina: list position minus one. It is used only
        ' for the two provider name lines.
        Dim Idx As Integer = GeCorsi.codautos.SelectedIndex - 1

        Dim rect As Rectangle = e.PageBounds
        Dim leftMarginBounds As Integer = rect.Right
        Dim rightMarginBounds As Integer = rect.Left


        Dim recPrint As Rectangle = e.PageBounds
        Dim leftMarginBound As Integer = recPrint.Left
        Dim rightMarginBound As Integer = recPrint.Right
        ' The box width is the page's right coordinate, so when PageBounds starts at 0 the box
        ' spans the whole page width. Every centred line below uses the same full-width pattern.
        Dim renderingMarginBounds1 As New Rectangle(leftMarginBound, 120, rightMarginBound, 100)


        Dim sf As New StringFormat()

        sf.Alignment = StringAlignment.Center ' Orizzontale
        ' Far vertical alignment puts text at the bottom of each 100-high box. The title box at y
        ' 120 therefore prints its text just above y 220.
        sf.LineAlignment = StringAlignment.Far ' Verticale

        e.Graphics.DrawString("REGISTRO DI FREQUENZA", myFontStd14B17, Brushes.Black, renderingMarginBounds1, sf)

        Dim rect2 As Rectangle = e.PageBounds

        Dim renderingMarginBounds2 As New Rectangle(rect2.Left, 160, rect2.Right, 100)

        ' Initial courses are detected by substring, as on the title page, but here the subject
        ' line is always the fixed word TEORIA.
        If (InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "EO")) Then
            e.Graphics.DrawString("AL CORSO DI QUALIFICAZIONE INIZIALE", myFontStd18, Brushes.Black, renderingMarginBounds2, sf)

            e.Graphics.DrawString("(DM 30 Luglio 2021)", myFontStd12, Brushes.Black, New Rectangle(rect2.Left, 210, rect2.Right, 100), sf)
            e.Graphics.DrawString("TEORIA", myFontStd14B17, Brushes.Black, New Rectangle(rect2.Left, 330, rect2.Right, 100), sf)
        End If
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Then
            e.Graphics.DrawString("AL CORSO DI QUALIFICAZIONE PERIODICA", myFontStd18, Brushes.Black, renderingMarginBounds2, sf)
            e.Graphics.DrawString("(DM 30 Luglio 2021)", myFontStd12, Brushes.Black, New Rectangle(rect2.Left, 210, rect2.Right, 100), sf)
        End If
        ' The Else branch runs for every code other than RPM, RPP and RPK. That covers initial and
        ' periodic codes, RPA, RPB and any unlisted code, all of which get the CQC wording line at
        ' y 185.
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
            e.Graphics.DrawString("AL CORSO PER IL RECUPERO DEI PUNTI", myFontStd18, Brushes.Black, New Rectangle(rect2.Left, 200, rect2.Right, 100), sf)
            ' RPM and RPP put the CQC line at y 225. RPK puts the CAP line at y 235 and its
            ' abbreviation at y 260, so the two RPK lines do not overlap.
            If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Then
                e.Graphics.DrawString("DELLA CARTA DI QUALIFICAZIONE DEL CONDUCENTE", myFontStd18, Brushes.Black, New Rectangle(rect2.Left, 225, rect2.Right, 100), sf)
            End If
            If sTipoCorso = "RPK" Then
                e.Graphics.DrawString("DEL CERTIFICATO DI ABILITAZIONE PROFESSIONALE", myFontStd18, Brushes.Black, New Rectangle(rect2.Left, 235, rect2.Right, 100), sf)
                e.Graphics.DrawString("(C.A.P.)", myFontStd18, Brushes.Black, New Rectangle(rect2.Left, 260, rect2.Right, 100), sf)
            End If

        Else
            e.Graphics.DrawString("DELLA CARTA DI QUALIFICAZIONE DEL CONDUCENTE", myFontStd18, Brushes.Black, New Rectangle(rect2.Left, 185, rect2.Right, 100), sf)

        End If


        ' The provider label and the two name columns from the selected grid row are stacked at y
        ' 400, 430 and 460, all centred across the page.
        e.Graphics.DrawString("Soggetto erogatore del corso :", myFontStd12, Brushes.Black, New Rectangle(rect2.Left, 400, rect2.Right, 100), sf)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", Idx).Value.ToString, myFontStd14, Brushes.Black, New Rectangle(rect2.Left, 430, rect2.Right, 100), sf)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", Idx).Value.ToString, myFontStd14, Brushes.Black, New Rectangle(rect2.Left, 460, rect2.Right, 100), sf)

        If (InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "EO")) Then
            e.Graphics.DrawString("Corso di qualificazione iniziale", myFontStd14,
                               Brushes.Black, New Rectangle(rect2.Left, 550, rect2.Right, 100), sf)
            e.Graphics.DrawString("per l'abilitazione dei conducenti professionali", myFontStd14,
                              Brushes.Black, New Rectangle(rect2.Left, 570, rect2.Right, 100), sf)
        End If
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Then
            e.Graphics.DrawString("Corso di qualificazione periodica", myFontStd14,
                               Brushes.Black, New Rectangle(rect2.Left, 550, rect2.Right, 100), sf)
            e.Graphics.DrawString("per l'abilitazione dei conducenti professionali", myFontStd14,
                              Brushes.Black, New Rectangle(rect2.Left, 570, rect2.Right, 100), sf)

        End If
        ' The two 30 by 30 check boxes at (230, 695) and (230, 765) are drawn for every code
        ' except RPK, including RPA and RPB, which get no labels or marks.
        If sTipoCorso <> "RPK" Then
            Dim myRect As New Rectangle(230, 695, 30, 30)
            e.Graphics.DrawRectangle(Pens.Black, myRect)
            myRect = New Rectangle(230, 765, 30, 30)
            e.Graphics.DrawRectangle(Pens.Black, myRect)
        End If
        ' The two labels are shifted right by 17 and 30 units so that, once centred, they sit
        ' beside the check boxes. Their boxes at y 630 and 700 bottom-align the text near the
        ' squares.
        If (InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "EO")) Then
            e.Graphics.DrawString("C.Q.C. per il Trasporto di Cose", myFontStd18,
            Brushes.Black, New Rectangle(rect2.Left + 17, 630, rect2.Right, 100), sf)
            e.Graphics.DrawString("C.Q.C. per il Trasporto di Persone", myFontStd18,
                              Brushes.Black, New Rectangle(rect2.Left + 30, 700, rect2.Right, 100), sf)
            ' The test looks for an M or a P anywhere in the code. A code containing both letters
            ' gets both boxes marked. The 38 point X drawn 15 units above and left of each box's
            ' corner covers that box.
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("X", myFontStd131,
                               Brushes.Black, 215, 680)

            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("X", myFontStd131,
                     Brushes.Black, 215, 750)

            End If

        End If
        ' This exact list leaves out RPK, so RPK gets no transport labels and no marks. RPA and
        ' RPB are also missing from it.
        If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" _
                Or sTipoCorso = "RPM" Or sTipoCorso = "RPP" Then
            e.Graphics.DrawString("C.Q.C. per il Trasporto di Cose", myFontStd18,
            Brushes.Black, New Rectangle(rect2.Left + 17, 630, rect2.Right, 100), sf)
            e.Graphics.DrawString("C.Q.C. per il Trasporto di Persone", myFontStd18,
                              Brushes.Black, New Rectangle(rect2.Left + 30, 700, rect2.Right, 100), sf)

            ' Goods transport is marked for RRM, RPM, RMI and RMF. Passenger transport is marked
            ' for RRP, RPP, RPI and RPF. Each code in the list marks exactly one box.
            If sTipoCorso = "RRM" Or sTipoCorso = "RPM" Or sTipoCorso = "RMI" Or sTipoCorso = "RMF" Then
                e.Graphics.DrawString("X", myFontStd131,
                               Brushes.Black, 215, 680)
            End If
            If sTipoCorso = "RRP" Or sTipoCorso = "RPP" Or sTipoCorso = "RPI" Or sTipoCorso = "RPF" Then
                e.Graphics.DrawString("X", myFontStd131,
                     Brushes.Black, 215, 750)
            End If


        End If

        e.Graphics.DrawString("Data avvio del corso ________________", myFontStd18,
                              Brushes.Black, New Rectangle(rect2.Left, 790, rect2.Right, 100), sf)

        ' Builds "course number / year / " from GeCorsi fields, then appends a two-letter code
        ' followed by "CQC".
        Dim Corso As String = GeCorsi.ncorso.Text.Trim & " / " & GeCorsi.AnnCorso.Text & " / "
        ' Codes containing "RR" drop their first letter; other codes keep their first two letters.
        ' For example, "RRM" gives Substring(1, 2) = "RM" and so "RMCQC", while "IOM" gives
        ' "IOCQC". A code shorter than the needed length raises, so the line is skipped and Corso
        ' keeps only its prefix.
        If InStr(sTipoCorso, "RR") Then
            Corso = Corso & sTipoCorso.Substring(1, 2) & "CQC"
        Else
            Corso = Corso & sTipoCorso.Substring(0, 2) & "CQC"
        End If

        ' The selected list item is added as the last field, which matches the "cod. aut." part of
        ' the caption printed under it.
        Corso = Corso & " / " & GeCorsi.codautos.SelectedItem

        e.Graphics.DrawString(Corso, myFontStd1615B,
                             Brushes.Black, New Rectangle(rect2.Left, 880, rect2.Right, 100), sf)
        ' The rule line shares the course-code box and is also bottom-aligned, so it sits at the
        ' same height as the code. The caption box at y 900 places the field legend just below it.
        e.Graphics.DrawString("______________________________________", myFontStd9,
                              Brushes.Black, New Rectangle(rect2.Left, 880, rect2.Right, 100), sf)
        e.Graphics.DrawString("n° corso / anno / sigla / cod. aut. ", myFontStd12,
                             Brushes.Black, New Rectangle(rect2.Left, 900, rect2.Right, 100), sf)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", myFontStd7, Brushes.Black, 90, 1100)
        ' True makes the print document raise the page event again for another page. What that
        ' page contains is up to the caller.
        e.HasMorePages = True


        ' All fonts, the pen and the string format created in this function are disposed. Under On
        ' Error Resume Next these lines run even if earlier drawing failed.
        stdNormale.Dispose()
        myFontStd7.Dispose()
        myFontStd9.Dispose()
        myFontStd14.Dispose()
        myFontStd131.Dispose()
        myFontStd14B17.Dispose()
        myFontStd7I.Dispose()
        myFontStd7I1.Dispose()
        myFontStd12.Dispose()
        myFontStd12B.Dispose()
        myFontStd12B9.Dispose()
        myFontStd132.Dispose()
        myFontStd133.Dispose()
        myFontStd18.Dispose()
        myFontStd14B.Dispose()
        myFontStd16.Dispose()
        myFontStd18B.Dispose()
        myFontStd1412.Dispose()
        myPen.Dispose()
        sf.Dispose()
        myFontStd18B15B.Dispose()
        myFontStd1615B.Dispose()
        stdNormale = Nothing
        myFontStd7 = Nothing
        myFontStd9 = Nothing
        myFontStd14 = Nothing
        myFontStd131 = Nothing
        myFontStd14B17 = Nothing
        myFontStd18B15B = Nothing
        myFontStd1615B = Nothing


        Return e
    End Function


End Module
