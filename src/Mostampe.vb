' Draws one page of a printed list of students who completed a course, for use from a PrintPage
' handler: a school header read from the frmMenu.dAutoscuole grid, a right-aligned recipient
' office block, a course title picked by the course type code, a framed table whose column
' headings depend on that code, then one row per visible row of the GeCorsi.eleIscritti grid.
' Paging state lives in completatiDa. When the table fills, the function sets e.HasMorePages and
' stores the next grid row there. The following PrintPage call resumes from that row, and the last
' page resets it to 0. Every font, the pen and the StringFormat are created and disposed within
' each call.
Option Strict Off
Option Explicit On
Imports System
Imports System.Drawing.Printing

Partial Module Mostampe
    ' The grid row the next page of the completed-students list starts from; 0 once a list ends.
    Private completatiDa As Integer

    ''' <summary>
    ''' Draws one page of the list of students who completed the course named by sTipoCorso onto
    ''' e.Graphics. IO/IA mean initial training and E integrative training, with M (goods) or P
    ''' (persons). RPM, RPP, RPK, RPA and RPB mean points-recovery courses. All data is read from
    ''' the GeCorsi form and the frmMenu.dAutoscuole grid.
    ''' </summary>
    Public Function elencocompletati(ByVal e As PrintPageEventArgs, ByVal sTipoCorso As String) As PrintPageEventArgs
        ' Any statement that raises an error, such as a grid lookup with a bad row index or CInt
        ' on non-numeric points text, is skipped and execution continues with the next statement,
        ' so the page still prints with that item left out.
        On Error Resume Next
        Dim fstampante As New Font("Times New Roman", 7)

        Dim fiscriz As New Font("Times New Roman", 8)
        Dim fnote As New Font("Times New Roman", 9, FontStyle.Italic)

        Dim fMerchi As New Font("Times New Roman", 11, FontStyle.Italic)

        Dim fintest As New Font("Times New Roman", 9)
        Dim fintest12 As New Font("Times New Roman", 12)
        Dim fintestNB As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fintDin As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fintFIR As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fintFIR1 As New Font("Times New Roman", 30, FontStyle.Bold)

        Dim fcarta As New Font("Times New Roman", 11)
        Dim fcarta10 As New Font("Times New Roman", 10)

        Dim fcarta2 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim fbollo As New Font("Times New Roman", 11, FontStyle.Bold)

        Dim futente As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim futente1 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim fintfatt As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim fintfatt0 As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        Dim penna As New Pen(Color.Black, 0.5!)

        Dim rettangolo As Rectangle
        Dim x As Integer
        ' -------------------------------------
        ' dati Testata
        ' -------------------------------------
        x = GeCorsi.codautos.SelectedIndex - 1

        e.Graphics.DrawString(frmMenu.dAutoscuole("denom", x).Value.ToString, fbollo, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmMenu.dAutoscuole("denom2", x).Value.ToString, fbollo, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmMenu.dAutoscuole("toponimo", x).Value.ToString & " " _
                              & frmMenu.dAutoscuole("indi", x).Value.ToString & " " _
                              & frmMenu.dAutoscuole("ncivico", x).Value.ToString, fbollo, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmMenu.dAutoscuole("cap", x).Value.ToString & " - " _
                              & frmMenu.dAutoscuole("citta", x).Value.ToString & " (" _
                              & frmMenu.dAutoscuole("prov", x).Value.ToString & ")", fbollo, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmMenu.dAutoscuole("tel", x).Value.ToString, fbollo, Brushes.Black, 25, 80)

        rettangolo = New Rectangle(30, 10, CInt(750), CInt(20))
        Dim strF As New StringFormat()
        rettangolo = New Rectangle(30, 20, CInt(750), CInt(20))

        ' Far alignment puts each recipient line flush against the rectangle's right edge, x 780
        ' for the first line and x 770 for the later 740-wide rectangles.
        strF.Alignment = StringAlignment.Far
        strF.LineAlignment = StringAlignment.Near

        If GeCorsi.codautos.SelectedIndex > 0 Then

            ' A "pref" value of "GO" selects the three-line regional wording. Any other value
            ' prints the provincial office lines followed by the underlined office name from the
            ' "uffcomp" column.
            If frmMenu.dAutoscuole("pref", GeCorsi.codautos.SelectedIndex - 1).Value.ToString = "GO" Then
                ' cosa particolare per Gorizia
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", fcarta2, Brushes.Black, rettangolo, strF)
                rettangolo = New Rectangle(30, 40, CInt(740), CInt(20))
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", fcarta2, Brushes.Black, rettangolo, strF)
                rettangolo = New Rectangle(30, 60, CInt(740), CInt(20))
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", fcarta2, Brushes.Black, rettangolo, strF)
            Else
                ' Stampa normale
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fcarta2, Brushes.Black, rettangolo, strF)
                rettangolo = New Rectangle(30, 40, CInt(740), CInt(20))
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fcarta2, Brushes.Black, rettangolo, strF)
                rettangolo = New Rectangle(30, 60, CInt(740), CInt(20))
                e.Graphics.DrawString(frmMenu.dAutoscuole("uffcomp", GeCorsi.codautos.SelectedIndex - 1).Value.ToString, futente1, Brushes.Black, rettangolo, strF)

            End If
        Else
            ' With no school selected, only the two generic lines are drawn and the office name is
            ' left off.
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fcarta2, Brushes.Black, rettangolo, strF)
            rettangolo = New Rectangle(30, 40, CInt(740), CInt(20))
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fcarta2, Brushes.Black, rettangolo, strF)
        End If
        rettangolo = New Rectangle(30, 125, CInt(750), CInt(20))
        strF.Alignment = StringAlignment.Center
        strF.LineAlignment = StringAlignment.Center

        e.Graphics.DrawString("ELENCO DEGLI ALLIEVI CHE HANNO CORRETTAMENTE COMPLETATO IL CORSO", futente, Brushes.Black, rettangolo, strF)
        rettangolo = New Rectangle(30, 170, CInt(750), CInt(20))
        ' InStr returns a 1-based position or 0, and with Option Strict Off a nonzero result
        ' counts as True. For "IOM", InStr finds "IO" at 1 and "M" at 3, so the MERCI
        ' initial-training title is drawn. The recovery codes contain neither "IO", "IA" nor "E",
        ' so none of these title blocks fires for them.
        If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Corso FORMAZIONE INIZIALE - C.Q.C. MERCI, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Corso FORMAZIONE INIZIALE - C.Q.C. PERSONE, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
            End If
        End If
        If InStr(sTipoCorso, "E") Then
            If InStr(sTipoCorso, "M") Then
                e.Graphics.DrawString("Corso FORMAZIONE INTEGRATIVA - C.Q.C. MERCI, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
            End If
            If InStr(sTipoCorso, "P") Then
                e.Graphics.DrawString("Corso FORMAZIONE INTEGRATIVA - C.Q.C. PERSONE, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
            End If
        End If
        ' The recovery codes are tested by exact equality, unlike the substring tests above, so
        ' only the five listed codes get a recovery title.
        If sTipoCorso = "RPM" Then

            e.Graphics.DrawString("Corso per il recupero dei punti della C.Q.C. MERCI, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
        End If
        If sTipoCorso = "RPP" Then

            e.Graphics.DrawString("Corso per il recupero dei punti della C.Q.C. PERSONE, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
        End If
        If sTipoCorso = "RPK" Then

            e.Graphics.DrawString("Corso per il recupero dei punti del C.A.P., " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
        End If
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then

            e.Graphics.DrawString("Corso per il recupero dei punti della Patente di Guida, " & " N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, fintest12, Brushes.Black, rettangolo, strF)
        End If
        ' nuovo avvio e scadenza
        e.Graphics.DrawString("DATA INIZIO CORSO ______________", fintest12, Brushes.Black, 30, 205)
        e.Graphics.DrawString("DATA FINE CORSO ______________", fintest12, Brushes.Black, 440, 205)
        ' The course dates are drawn in bold over the blanks of the two labels, at x 203 and x
        ' 601.
        e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, futente, Brushes.Black, 203, 205)
        e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, futente, Brushes.Black, 601, 205)

        ' stampa verticale
        e.Graphics.TranslateTransform(5, 650)
        ' After moving the origin to (5, 650), a 270-degree rotation makes the text run upward
        ' along the left margin. ResetTransform afterwards restores normal coordinates for the
        ' rest of the page.
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fstampante, Brushes.Black, 7, 7)
        ' turn back the world
        e.Graphics.ResetTransform()

        ' The table frame spans x 30 to 770 and y 238 to 970. The line at y 270 closes the heading
        ' band, and the vertical separators at 57, 270, 480, 585, 650 and 715 divide the columns.
        rettangolo = New Rectangle(30, 238, 740, 732)
        e.Graphics.DrawRectangle(penna, rettangolo)

        e.Graphics.DrawLine(penna, 30, 270, 770, 270)

        e.Graphics.DrawString("N°", fintestNB, Brushes.Black, 35, 253)
        e.Graphics.DrawLine(penna, 57, 238, 57, 970)

        e.Graphics.DrawString("Cognome", fintestNB, Brushes.Black, 60, 253)
        e.Graphics.DrawLine(penna, 270, 238, 270, 970)
        e.Graphics.DrawString("Nome", fintestNB, Brushes.Black, 272, 253)
        e.Graphics.DrawLine(penna, 480, 238, 480, 970)
        e.Graphics.DrawString("Numero", fintestNB, Brushes.Black, 510, 240)
        e.Graphics.DrawString("Pat./PatenteCQC", fintestNB, Brushes.Black, 485, 253)

        e.Graphics.DrawLine(penna, 585, 238, 585, 970)
        ' The column from 585 to 650 is headed "Tipo C.Q.C." or "Tipo C.A.P." for recovery
        ' courses. For licence recovery and for initial and integrative courses it is headed as
        ' the licence category.
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Then
            e.Graphics.DrawString("Tipo", fintestNB, Brushes.Black, 600, 240)
            e.Graphics.DrawString("C.Q.C.", fintestNB, Brushes.Black, 595, 253)
        End If

        If sTipoCorso = "RPK" Then
            e.Graphics.DrawString("Tipo", fintestNB, Brushes.Black, 600, 240)
            e.Graphics.DrawString("C.A.P.", fintestNB, Brushes.Black, 595, 253)
        End If

        ' InStr with "I" matches both "IO" and "IA", so any initial or integrative code also gets
        ' the licence-category heading.
        If (sTipoCorso = "RPA" Or sTipoCorso = "RPB" Or InStr(sTipoCorso, "I") Or InStr(sTipoCorso, "E")) Then
            e.Graphics.DrawString("Categ.", fintestNB, Brushes.Black, 600, 240)
            e.Graphics.DrawString("PATENTE", fintestNB, Brushes.Black, 587, 253)
        End If

        If (InStr(sTipoCorso, "I") Or InStr(sTipoCorso, "E")) Then
            e.Graphics.DrawString("C.Q.C.", fintestNB, Brushes.Black, 660, 240)
            e.Graphics.DrawString("Posseduta", fintestNB, Brushes.Black, 652, 253)
        End If

        e.Graphics.DrawLine(penna, 650, 238, 650, 970)
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPA" Or sTipoCorso = "RPB" Or sTipoCorso = "RPK" Then
            e.Graphics.DrawString("Punti da", fintestNB, Brushes.Black, 656, 240)
            e.Graphics.DrawString("recuperare", fintestNB, Brushes.Black, 652, 253)
        End If

        e.Graphics.DrawLine(penna, 715, 238, 715, 970)
        e.Graphics.DrawString("N° Iscr.", fintestNB, Brushes.Black, 717, 240)
        e.Graphics.DrawString("Registro", fintestNB, Brushes.Black, 717, 253)

        ' Rows start at y 275 and step by 20. The 35th row's separator falls on the frame bottom of
        ' 970, so a page holds 35 rows.
        Dim iriga As Integer = 275
        Dim ir As Integer = 0
        Dim iCt As Integer = 0
        Dim iCounter As Integer = 0
        Dim iRet As Integer = 0
        ' The loop starts at completatiDa, which is 0 on the first page and the saved row on later
        ' pages.
        For iCounter = completatiDa To GeCorsi.eleIscritti.RowCount - 1
            ' Only rows visible in the grid are printed, so hidden rows are left out. iCt counts
            ' the rows printed on this page.
            If GeCorsi.eleIscritti.Rows(iCounter).Visible Then
                ' A full table ends the page; the next page goes on from this row.
                If iriga > 955 Then
                    ' Setting HasMorePages makes the print document raise PrintPage again. For
                    ' example, if rows 0 to 34 are all visible, row 35 finds iriga at 975 and
                    ' becomes completatiDa, so it is printed first on the next page.
                    e.HasMorePages = True
                    completatiDa = iCounter
                    Exit For
                End If
                iCt = iCt + 1

                ' PadLeft(2) puts a space before one-digit numbers, for example "7" becomes " 7",
                ' so they line up roughly with two-digit ones.
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrNum", iCounter).Value.ToString.PadLeft(2, " "), fintest, Brushes.Black, 40, iriga)
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrCognome", iCounter).Value.ToString.Trim, fintest, Brushes.Black, 60, iriga)
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrNome", iCounter).Value.ToString.Trim, fintest, Brushes.Black, 272, iriga)
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrDocumento", iCounter).Value.ToString, fintest, Brushes.Black, 495, iriga)

                If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
                    e.Graphics.DrawString(GeCorsi.eleIscritti("iscrCatPat", iCounter).Value.ToString, fintest, Brushes.Black, 600, iriga)
                    ' Every row shows the same points value, read from the form's tPunti box,
                    ' converted by NumToLet and uppercased. It is not read from the student's own
                    ' grid row.
                    e.Graphics.DrawString(NumToLet(CInt(GeCorsi.tPunti.Text)).ToUpper, fintest, Brushes.Black, 657, iriga)
                End If

                ' -------- Corsi per recupero -----------
                If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
                    e.Graphics.DrawString(NumToLet(CInt(GeCorsi.tPunti.Text)).ToUpper, fintest, Brushes.Black, 657, iriga)
                    ' An empty or missing held-CQC code leaves the type column blank. Of the other
                    ' codes, only M, P, MP, A and B print a label, each at its own x so the label
                    ' sits near the column's middle.
                    If Not String.IsNullOrEmpty(GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value) Then
                        If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "M" Then
                            e.Graphics.DrawString("MERCI", fintest, Brushes.Black, 595, iriga)
                        End If
                        If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "P" Then
                            e.Graphics.DrawString("PERSONE", fintest, Brushes.Black, 587, iriga)
                        End If
                        If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "MP" Then
                            e.Graphics.DrawString("M + P", fintest, Brushes.Black, 595, iriga)
                        End If
                        If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "A" Then
                            e.Graphics.DrawString("C.A.P. 'A'", fintest, Brushes.Black, 590, iriga)
                        End If
                        If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "B" Then
                            e.Graphics.DrawString("C.A.P. 'B'", fintest, Brushes.Black, 590, iriga)
                        End If
                    End If
                End If
                ' Initial and integrative courses print the licence category in column 585 and the
                ' held CQC in column 650. Only M, P and MP are recognised there, so A and B print
                ' nothing.
                If (InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "E")) Then
                    e.Graphics.DrawString(GeCorsi.eleIscritti("iscrCatPat", iCounter).Value.ToString, fintest, Brushes.Black, 600, iriga)
                    If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "M" Then
                        e.Graphics.DrawString("MERCI", fintest, Brushes.Black, 659, iriga)
                    End If
                    If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "P" Then
                        e.Graphics.DrawString("PERSONE", fintest, Brushes.Black, 656, iriga)
                    End If
                    If GeCorsi.eleIscritti("iscrCQCposs", iCounter).Value.ToString = "MP" Then
                        e.Graphics.DrawString("M + P", fintest, Brushes.Black, 657, iriga)
                    End If
                End If
                ' The pad width is 8 minus the value's length, so only values shorter than four
                ' characters gain spaces. For example, "12" pads to width 6 with four spaces,
                ' "123" gains two, and "1234" is unchanged.
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrnreg", iCounter).Value.ToString.PadLeft(Math.Max(0, 8 - Len(GeCorsi.eleIscritti("iscrnreg", iCounter).Value.ToString)), " "), fintest, Brushes.Black, 720, iriga)

                iriga = iriga + 20
                ' Each separator lies 5 units above the next row's top, that is, 15 units below
                ' the row just drawn.
                e.Graphics.DrawLine(penna, 30, iriga - 5, 770, iriga - 5)

            End If
        Next

        ' The footer sits at fixed positions below the frame bottom of 970 and is drawn on every
        ' page.
        e.Graphics.DrawString("Allegati N° ____ attestati di frequenza. ", fcarta, Brushes.Black, 30, 990)
        ' The count of the whole list is drawn over the "____" blank. With no printed rows the
        ' blank stays empty for filling in by hand.
        If iCt > 0 Then
            ' The figure is the count of all visible grid rows, the same rows the loop prints, not
            ' just this page's rows. So every page that printed at least one row shows the same
            ' total. With Option Strict Off the integer is converted to text for DrawString.
            e.Graphics.DrawString(GeCorsi.eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible), fintfatt, Brushes.Black, 110, 987)
        End If
        e.Graphics.DrawString("Data ___________________________", fcarta, Brushes.Black, 35, 1100)
        e.Graphics.DrawString("___________________________________", fcarta, Brushes.Black, 490, 1100)
        e.Graphics.DrawString("Il Responsabile del Corso", fcarta, Brushes.Black, 545, 1040)

        ' The last page starts the next print from the first row again.
        If Not e.HasMorePages Then completatiDa = 0

        ' The fonts, pen and StringFormat are created anew on each call, so they are released here
        ' before the next page is requested.
        fstampante.Dispose()
        fiscriz.Dispose()
        fnote.Dispose()
        fMerchi.Dispose()
        fintest.Dispose()
        fintest12.Dispose()
        fintestNB.Dispose()
        fintDin.Dispose()
        fintFIR.Dispose()
        fintFIR1.Dispose()
        fcarta.Dispose()
        fcarta10.Dispose()
        fcarta2.Dispose()
        fbollo.Dispose()
        futente.Dispose()
        futente1.Dispose()
        fintfatt.Dispose()
        fintfatt0.Dispose()
        penna.Dispose()
        strF.Dispose()
    End Function

End Module
