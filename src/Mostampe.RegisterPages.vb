' Draws the pages of a course attendance register onto the Graphics of a PrintPageEventArgs: a
' cover page, a page listing enrolled candidates with the course dates, a closing certification
' page, and a theory-lesson calendar. Each function draws at fixed page coordinates and returns
' the same event-args object, so the print handler decides which function runs for which page. The
' data comes from state held on other forms. The selected index of GeCorsi.codautos picks a row of
' frmmenu.dAutoscuole, and the grids eleIscritti and eleCalendario supply the candidates and the
' lessons. Every function runs under On Error Resume Next, so a statement that throws is skipped
' and drawing continues with the next one.
Imports System.Drawing.Printing

Partial Module Mostampe
    ''' <summary>
    ''' Draws the cover page: centred title lines, then the school's two name fields, then a
    ''' labelled line for the course manager's name. It then sets HasMorePages to False before
    ''' returning e.
    ''' </summary>
    Function DescrCorsoPat(ByVal e As PrintPageEventArgs, ByVal sTipoCorso As String) As PrintPageEventArgs
        ' Any failure, such as a row index that does not exist in dAutoscuole, skips only the
        ' failing statement, and the rest of the page is still drawn.
        On Error Resume Next

        ' carattere

        Dim nomefont As New System.Drawing.Font("Times New Roman", 7)
        Dim nomefont2 As New System.Drawing.Font("Times New Roman", 8)
        Dim nomefont3 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim nomefont3i As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim nomefont4 As New System.Drawing.Font("Times New Roman", 9)
        Dim nomefont28 As New System.Drawing.Font("Times New Roman", 12)
        Dim nomefont3b As New System.Drawing.Font("Times New Roman", 8, FontStyle.Bold)
        Dim nomefont4b As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim nomefont4b2 As New System.Drawing.Font("Times New Roman", 38, FontStyle.Bold)
        Dim nomefont3b2 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim nomefont4b2_1 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim nomefont5 As New System.Drawing.Font("Times New Roman", 18)
        Dim nomefont9 As New System.Drawing.Font("Times New Roman", 14)
        Dim nomefont2grassb As New System.Drawing.Font("Times New Roman", 22, FontStyle.Bold)
        Dim nomefont5b As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim nomefont6 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim nomefont3b2_1 As New System.Drawing.Font("Times New Roman", 18, FontStyle.Bold)
        Dim nomefont23 As New System.Drawing.Font("Times New Roman", 13)
        Dim nomefont5b2 As New System.Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        Dim nomefont6b As New System.Drawing.Font("Times New Roman", 26, FontStyle.Bold)


        ' colore	
        Dim CellSelPen2 As Pen = New Pen(Color.Black, 0.5)

        ' The combo position minus one is used as the row index into dAutoscuole, so combo item 0
        ' maps to -1 and item 3 maps to row 2.
        Dim pos_Cmbcorso As Integer = GeCorsi.codautos.SelectedIndex - 1
        Dim rect As Rectangle
        ' The width is PageBounds.Right, which equals the page width when Left is 0, so centred
        ' text is centred across the whole page.
        rect = New Rectangle(e.PageBounds.Left, 120, e.PageBounds.Right, 100)

        Dim Write As New StringFormat()
        Write.Alignment = StringAlignment.Center
        Write.LineAlignment = StringAlignment.Far
        e.Graphics.DrawString("REGISTRO DI FREQUENZA", nomefont2grassb, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 200, e.PageBounds.Right, 100)
        e.Graphics.DrawString("AL CORSO PER IL RECUPERO DEI PUNTI", nomefont5, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 225, e.PageBounds.Right, 100)
        e.Graphics.DrawString("DELLA PATENTE DI GUIDA", nomefont5, Brushes.Black, CType(rect, RectangleF), Write)

        rect = New Rectangle(e.PageBounds.Left, 250, e.PageBounds.Right, 100)
        e.Graphics.DrawString("(Art. 7 del D.Lgs. 15 gennaio 2002, n. 9)", nomefont28, Brushes.Black, CType(rect, RectangleF), Write)

        rect = New Rectangle(e.PageBounds.Left, 400, e.PageBounds.Right, 100)
        e.Graphics.DrawString("Autoscuola :", nomefont28, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 430, e.PageBounds.Right, 100)
        ' The school name fields come from the dAutoscuole row chosen by pos_Cmbcorso and are
        ' drawn in a 14 pt font.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", pos_Cmbcorso).Value.ToString(), nomefont9, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 460, e.PageBounds.Right, 100)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", pos_Cmbcorso).Value.ToString(), nomefont9, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 550, e.PageBounds.Right, 100)

        rect = New Rectangle(e.PageBounds.Left, 650, e.PageBounds.Right, 100)
        e.Graphics.DrawString("Responsabile del Corso :", nomefont28, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 740, e.PageBounds.Right, 100)
        e.Graphics.DrawString("__________________________________________________", nomefont4, Brushes.Black, CType(rect, RectangleF), Write)
        rect = New Rectangle(e.PageBounds.Left, 760, e.PageBounds.Right, 100)
        e.Graphics.DrawString("Cognome e Nome", nomefont4, Brushes.Black, CType(rect, RectangleF), Write)

        ' The origin moves to (5,1050) and the drawing is rotated 270 degrees, so this small text
        ' runs upward along the left margin. ResetTransform must follow, or any later drawing on
        ' this Graphics would stay rotated.
        e.Graphics.TranslateTransform(5, 1050)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", nomefont, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' This marks the cover as the last page, unless the caller sets HasMorePages back to True
        ' after this returns.
        e.HasMorePages = False

        ' The fonts hold GDI resources, so they are disposed here rather than left to the garbage
        ' collector.
        nomefont.Dispose() : nomefont2.Dispose() : nomefont4.Dispose() : nomefont9.Dispose() : nomefont4b2.Dispose()
        nomefont2grassb.Dispose() : nomefont6b.Dispose() : nomefont5b2.Dispose()
        nomefont = Nothing : nomefont2 = Nothing : nomefont4 = Nothing : nomefont9 = Nothing : nomefont4b2 = Nothing
        nomefont2grassb = Nothing : nomefont6b = Nothing : nomefont5b2 = Nothing
        nomefont3.Dispose() : nomefont3i.Dispose() : nomefont28.Dispose() : nomefont3b.Dispose() : nomefont4b.Dispose() : nomefont3b2.Dispose()
        nomefont4b2_1.Dispose() : nomefont5.Dispose() : nomefont5b.Dispose() : nomefont6.Dispose() : nomefont3b2_1.Dispose() : nomefont23.Dispose()
        CellSelPen2.Dispose() : Write.Dispose()

        ' The returned object is the same one that was passed in, carrying the drawing and the
        ' updated HasMorePages.
        Return e
    End Function
    ''' <summary>
    ''' Draws the course start and end dates and a candidate table with limite numbered rows. The
    ''' table is then filled with the register number, surname and name of each visible row of
    ''' eleIscritti. HasMorePages is left as the caller set it.
    ''' </summary>
    Function elencocandidatiedate(ByVal e As PrintPageEventArgs, ByVal sTipocorso As String, ByVal limite As Integer) As PrintPageEventArgs
        On Error Resume Next

        Dim nomefont As New System.Drawing.Font("Times New Roman", 7)
        Dim nomefont2 As New System.Drawing.Font("Times New Roman", 8)
        Dim nomefont3 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim nomefont3i As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim nomefont4 As New System.Drawing.Font("Times New Roman", 9)
        Dim nomefont28 As New System.Drawing.Font("Times New Roman", 12)
        Dim nomefont3b As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim nomefont4b As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim nomefont4b2 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim nomefont3b2 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim nomefont4b2_1 As New System.Drawing.Font("Times New Roman", 11)
        Dim nomefont5 As New System.Drawing.Font("Times New Roman", 10)
        Dim nomefont9 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim nomefont2grassb As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim nomefont5b As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim nomefont6 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim nomefont3b2_1 As New System.Drawing.Font("Times New Roman", 13)
        Dim nomefont23 As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        Dim CellSelPen2 As Pen = New Pen(Color.Black, 0.5)

        ' Both dates are read as text from the MyDate part of the GeCorsi date controls, trimmed,
        ' and appended after a fixed label.
        e.Graphics.DrawString("DATA INIZIO CORSO    " & GeCorsi.dataIni.MyDate.Text.Trim, nomefont3b2_1, Brushes.Black, 100, 80)
        e.Graphics.DrawString("DATA FINE CORSO       " & GeCorsi.dataFine.MyDate.Text.Trim, nomefont3b2_1, Brushes.Black, 100, 115)


        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", nomefont, Brushes.Black, 600, 1120)
        e.Graphics.DrawString("Elenco candidati iscritti al corso :", nomefont4b2_1, Brushes.Black, 100, 180)

        ' disegno la prima tabella
        Dim cellRect As Rectangle
        cellRect = New Rectangle()

        ' The height is one 25-unit header row plus 25 units per slot. For limite = 10 the box
        ' spans y 200 to 475, which is where the vertical dividers also end.
        cellRect = New Rectangle(100, 200, 580, 25 + (limite * 25))
        e.Graphics.DrawRectangle(CellSelPen2, cellRect)

        ' This separator at y = 225 closes the header row, whose labels are drawn at y = 208.
        e.Graphics.DrawLine(CellSelPen2, 100, 225, 680, 225) ' primaorizzontale
        e.Graphics.DrawLine(CellSelPen2, 130, 200, 130, 225 + (limite * 25)) '  1 vert
        e.Graphics.DrawString("N° REG.", nomefont3b, Brushes.Black, 132, 208)

        e.Graphics.DrawLine(CellSelPen2, 200, 200, 200, 225 + (limite * 25)) '  2 vert
        e.Graphics.DrawString("COGNOME", nomefont3b, Brushes.Black, 202, 208)

        e.Graphics.DrawLine(CellSelPen2, 440, 200, 440, 225 + (limite * 25)) '  3 vert
        e.Graphics.DrawString("NOME", nomefont3b, Brushes.Black, 442, 208)


        ' Slot numbers start 10 units below the header line and step by 25. Each row separator is
        ' drawn 15 units below its number, at 250, 275 and so on.
        Dim scoordy As Integer = 235
        For i = 1 To limite
            e.Graphics.DrawString(i.ToString.Trim, nomefont4, Brushes.Black, 102, scoordy)
            ' The last slot gets no separator, because the outer rectangle's bottom edge at 225 +
            ' limite*25 closes it. For limite = 3 the numbers sit at 235, 260 and 285, the lines
            ' at 250 and 275, and the border at 300.
            If i = limite Then Exit For
            e.Graphics.DrawLine(CellSelPen2, 100, scoordy + 15, 680, scoordy + 15)

            scoordy = scoordy + 25
        Next


        ' Candidate text starts 2 units lower than the slot numbers. Only visible grid rows
        ' advance the position, so filtered-out rows take no slot.
        scoordy = 237
        For i = 0 To GeCorsi.eleIscritti.RowCount - 1
            If GeCorsi.eleIscritti.Rows(i).Visible Then
                ' The register number is optional: a Nothing value leaves that cell blank. Surname
                ' and name are converted to text directly.
                If Not IsNothing(GeCorsi.eleIscritti.Item("iscrnreg", i).Value) Then
                    e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrnreg", i).Value.ToString.Trim, nomefont4, Brushes.Black, 140, scoordy)
                End If
                e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrCognome", i).Value.ToString.Trim, nomefont4, Brushes.Black, 202, scoordy)
                e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrNome", i).Value.ToString.Trim, nomefont4, Brushes.Black, 442, scoordy)
                scoordy = scoordy + 25

            End If
        Next


        nomefont.Dispose() : nomefont2.Dispose() : nomefont4.Dispose() : nomefont3b.Dispose() : nomefont5.Dispose()
        nomefont4b.Dispose() : nomefont9.Dispose() : nomefont6.Dispose() : nomefont23.Dispose()
        nomefont = Nothing : nomefont2 = Nothing : nomefont4 = Nothing : nomefont3b = Nothing : nomefont5 = Nothing
        nomefont4b = Nothing : nomefont9 = Nothing : nomefont6 = Nothing : nomefont23 = Nothing

        ' HasMorePages is not touched here, so the caller controls pagination for this page.
        Return e
    End Function

    ''' <summary>
    ''' Draws the closing page: a declaration of who holds the register, with blank lines for the
    ''' holder and address, the total page count, and signature and stamp areas. It sets
    ''' HasMorePages to False.
    ''' </summary>
    Function finaleRegistro(ByVal e As PrintPageEventArgs, ByVal sTipoCorso As String, ByVal sTotpagine As String) As PrintPageEventArgs
        On Error Resume Next

        ' carattere

        Dim nomefont As New System.Drawing.Font("Times New Roman", 7)
        Dim nomefont2 As New System.Drawing.Font("Times New Roman", 8)
        Dim nomefont3 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim nomefont3i As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim nomefont4 As New System.Drawing.Font("Times New Roman", 9)
        Dim nomefont28 As New System.Drawing.Font("Times New Roman", 12)
        Dim nomefont3b As New System.Drawing.Font("Times New Roman", 8, FontStyle.Bold)
        Dim nomefont4b As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim nomefont4b2 As New System.Drawing.Font("Times New Roman", 38, FontStyle.Bold)
        Dim nomefont3b2 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim nomefont4b2_1 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim nomefont5 As New System.Drawing.Font("Times New Roman", 18)
        Dim nomefont9 As New System.Drawing.Font("Times New Roman", 14)
        Dim nomefont2grassb As New System.Drawing.Font("Times New Roman", 22, FontStyle.Bold)
        Dim nomefont5b As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim nomefont6 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim nomefont3b2_1 As New System.Drawing.Font("Times New Roman", 18, FontStyle.Bold)
        Dim nomefont23 As New System.Drawing.Font("Times New Roman", 13)
        Dim nomefont5b2 As New System.Drawing.Font("Times New Roman", 14, FontStyle.Bold)
        Dim nomefont6b As New System.Drawing.Font("Times New Roman", 26, FontStyle.Bold)


        ' colore	
        Dim CellSelPen As Pen = New Pen(Color.Black, 0.5)

        Dim pos_Cmbcorso As Integer = GeCorsi.codautos.SelectedIndex - 1

        ' The blank underlined lines are drawn first, so the school name and address drawn later
        ' at the same y positions (270 and 310) appear written on those lines.
        e.Graphics.DrawString("Il presente registro in dotazione a : ", nomefont28, Brushes.Black, 50, 220)



        e.Graphics.DrawString(" __________________________________________________________________________________ ,", nomefont28, Brushes.Black, 50, 270)

        e.Graphics.DrawString("con sede in _________________________________________________________________________", nomefont28, Brushes.Black, 50, 310)

        ' School details are filled in only when the computed index differs from 99. Otherwise the
        ' underlined blanks are left empty.
        If pos_Cmbcorso <> 99 Then
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", pos_Cmbcorso).Value.ToString & " " & frmmenu.dAutoscuole.Item("denom2", pos_Cmbcorso).Value.ToString, nomefont5b, Brushes.Black, 50, 270)
            ' The address is built as toponimo, indi and ncivico, then " -  ", then citta with
            ' prov in brackets. It starts at x = 135 so it follows the "con sede in" label.
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", pos_Cmbcorso).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", pos_Cmbcorso).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", pos_Cmbcorso).Value.ToString & " -  " & frmmenu.dAutoscuole.Item("citta", pos_Cmbcorso).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", pos_Cmbcorso).Value.ToString & ")", nomefont5b, Brushes.Black, 135, 310)

        End If

        e.Graphics.DrawString("si compone di n° _____ pagine progressivamente numerate.", nomefont28, Brushes.Black, 50, 350)
        ' The page total passed by the caller is trimmed and drawn on the same line at x = 180,
        ' over the blank after "n°".
        e.Graphics.DrawString(sTotpagine.Trim, nomefont5b, Brushes.Black, 180, 350)

        ' firme
        e.Graphics.DrawString("______________________, il ___ / ___/ ______", nomefont28, Brushes.Black, 30, 600)
        e.Graphics.DrawString("Il Funzionario", nomefont28, Brushes.Black, 510, 550)
        e.Graphics.DrawString("________________________", nomefont28, Brushes.Black, 480, 600)

        ' An 80-unit circle at (390,425) marks the stamp area, with three short words centred
        ' inside it at y 440, 455 and 470.
        e.Graphics.DrawEllipse(CellSelPen, 390, 425, 80, 80)
        e.Graphics.DrawString("timbro", nomefont4, Brushes.Black, 412, 440)
        e.Graphics.DrawString("ufficio", nomefont4, Brushes.Black, 413, 455)
        e.Graphics.DrawString("competente", nomefont4, Brushes.Black, 400, 470)
        ' The same rotate-and-reset sequence as on the cover puts the small margin text vertically
        ' on the left edge.
        e.Graphics.TranslateTransform(5, 1050)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", nomefont, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        e.HasMorePages = False

        nomefont.Dispose() : nomefont2.Dispose() : nomefont4.Dispose() : nomefont9.Dispose() : nomefont4b2.Dispose()
        nomefont2grassb.Dispose() : nomefont6b.Dispose() : nomefont5b2.Dispose()
        nomefont = Nothing : nomefont2 = Nothing : nomefont4 = Nothing : nomefont9 = Nothing : nomefont4b2 = Nothing
        nomefont2grassb = Nothing : nomefont6b = Nothing : nomefont5b2 = Nothing
        nomefont3.Dispose() : nomefont3i.Dispose() : nomefont28.Dispose() : nomefont3b.Dispose() : nomefont4b.Dispose() : nomefont3b2.Dispose()
        nomefont4b2_1.Dispose() : nomefont5.Dispose() : nomefont5b.Dispose() : nomefont6.Dispose() : nomefont3b2_1.Dispose() : nomefont23.Dispose()
        CellSelPen.Dispose()

        Return e
    End Function
    ''' <summary>
    ''' Draws the theory-lesson calendar: a school header, a title with course number, year and type
    ''' label, then a table of valid lessons. The lessons are read from eleCalendario starting at
    ''' row index elementi. HasMorePages is left unchanged.
    ''' </summary>
    Function calendTeoria(ByVal e As PrintPageEventArgs, ByVal elementi As Integer, ByVal sTipoCorso As String) As PrintPageEventArgs
        On Error Resume Next

        ' carattere

        Dim nomefont As New System.Drawing.Font("Times New Roman", 7)
        Dim nomefont2 As New System.Drawing.Font("Times New Roman", 8)
        Dim nomefont3 As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim nomefont3i As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim nomefont4 As New System.Drawing.Font("Times New Roman", 9)
        Dim nomefont28 As New System.Drawing.Font("Times New Roman", 12)
        Dim nomefont3b As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim nomefont4b As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim nomefont4b2 As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim nomefont3b2 As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim nomefont4b2_1 As New System.Drawing.Font("Times New Roman", 11)
        Dim nomefont5 As New System.Drawing.Font("Times New Roman", 10)
        Dim nomefont9 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim nomefont2grassb As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim nomefont5b As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim nomefont6 As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim nomefont3b2_1 As New System.Drawing.Font("Times New Roman", 13)
        Dim nomefont23 As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        ' colore	
        Dim CellSelPen2 As Pen = New Pen(Color.Black, 0.5)


        ' This index is computed the same way as on the other pages and selects the dAutoscuole
        ' row for the header block at the top left.
        Dim pos_Cmbcorso As Integer = GeCorsi.codautos.SelectedIndex - 1

        If pos_Cmbcorso <> 99 Then
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", pos_Cmbcorso).Value.ToString, nomefont2grassb, Brushes.Black, 25, 20)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", pos_Cmbcorso).Value.ToString, nomefont2grassb, Brushes.Black, 25, 35)
            ' The street line joins toponimo, indi and ncivico with spaces. The next line adds
            ' cap, citta and prov.
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", pos_Cmbcorso).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", pos_Cmbcorso).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", pos_Cmbcorso).Value.ToString, nomefont2grassb, Brushes.Black, 25, 50)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", pos_Cmbcorso).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", pos_Cmbcorso).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", pos_Cmbcorso).Value.ToString & ")", nomefont2grassb, Brushes.Black, 25, 65)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", pos_Cmbcorso).Value.ToString, nomefont2grassb, Brushes.Black, 25, 80)

        End If

        Dim rect As Rectangle
        rect = New Rectangle(30, 10, 740, 20)


        Dim Write As New StringFormat()
        rect = New Rectangle(30, 200, 750, 20)
        Write.Alignment = StringAlignment.Center
        Write.LineAlignment = StringAlignment.Center
        ' ncorso and AnnCorso are cast to TextBox so their Text can be read. The title reads as
        ' number/year, centred in a 750-unit box at y = 200.
        e.Graphics.DrawString("CALENDARIO LEZIONI TEORICHE DEL CORSO N° " & CType(GeCorsi.ncorso, TextBox).Text.Trim & "/" & CType(GeCorsi.AnnCorso, TextBox).Text, nomefont3b2_1, Brushes.Black, CType(rect, RectangleF), Write)

        rect = New Rectangle(30, 220, 750, 20)
        ' This takes the CMBsiglestampe item at the same index as the cmbTipocorso selection and
        ' keeps the text before its first "X". InStr is 1-based, so subtracting 1 gives the
        ' length. For "P valida per il BX", InStr gives 18, Substring(0,17) gives "P valida per il
        ' B", and the Replace below turns that into "P - B". An item with no "X" makes Substring
        ' throw, and the statement is skipped.
        Dim sSiglaPrevteoriche As String = GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString.Substring(0, InStr(GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString, "X") - 1)
        sSiglaPrevteoriche = Replace(sSiglaPrevteoriche, "valida per il", "-")

        e.Graphics.DrawString(sSiglaPrevteoriche, nomefont3b2_1, Brushes.Black, CType(rect, RectangleF), Write)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", nomefont, Brushes.Black, 600, 1100)


        ' disegna tabella
        Dim cellRect As Rectangle
        ' The table runs from y 350 to 905, which matches the end points of the vertical dividers.
        ' The header band is 350 to 400, above the first horizontal line.
        cellRect = New Rectangle(20, 350, 750, 555)
        e.Graphics.DrawRectangle(CellSelPen2, cellRect)
        e.Graphics.DrawLine(CellSelPen2, 20, 400, 770, 400) '  1 oriz
        e.Graphics.DrawString("DATA", nomefont3b, Brushes.Black, 25, 360)


        e.Graphics.DrawLine(CellSelPen2, 180, 350, 180, 905) '  1 vert
        e.Graphics.DrawString("  ORA", nomefont3b, Brushes.Black, 184, 360)
        e.Graphics.DrawString("INIZIO", nomefont3b, Brushes.Black, 184, 380)

        e.Graphics.DrawLine(CellSelPen2, 236, 350, 236, 905) '  2 vert
        e.Graphics.DrawString("DURATA", nomefont3b, Brushes.Black, 238, 360)

        e.Graphics.DrawLine(CellSelPen2, 297, 350, 297, 905) '  3 vert
        e.Graphics.DrawString("  ORA", nomefont3b, Brushes.Black, 300, 360)
        e.Graphics.DrawString("FINE", nomefont3b, Brushes.Black, 306, 380)

        e.Graphics.DrawLine(CellSelPen2, 349, 350, 349, 905) '  4 vert
        e.Graphics.DrawString("MODULO", nomefont3b, Brushes.Black, 358, 360)

        e.Graphics.DrawLine(CellSelPen2, 447, 350, 447, 905) '  5 vert
        e.Graphics.DrawString("DOCENTE", nomefont3b, Brushes.Black, 451, 360)

        ' inserire data ora duarta durata orario  ore
        Dim scoordy As Integer = 410
        ' sDataTest is set only once, to the date of the first lesson printed. Every later
        ' comparison is made against that first date.
        Dim sDataTest As String = ""
        ' Starting at elementi lets the caller begin the calendar at any grid row. Earlier rows
        ' are ignored.
        Dim g As Integer = elementi

        For i = g To GeCorsi.eleCalendario.RowCount - 1
            ' Only visible rows whose lezstato text is exactly "VALIDO" produce a table row.
            If GeCorsi.eleCalendario.Rows(i).Visible And GeCorsi.eleCalendario.Item("lezstato", i).Value.ToString = "VALIDO" Then
                ' The first printed lesson always shows its date. A later lesson shows its date
                ' only if that date differs from the first one, and then a short line across the
                ' date column (x 20 to 179) is drawn 5 units above it.
                If sDataTest = "" Then
                    sDataTest = GeCorsi.eleCalendario.Item("lezdatalezione", i).Value.ToString
                    e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezdatalezione", i).Value.ToString, nomefont2, Brushes.Black, 25, scoordy)
                ElseIf sDataTest <> GeCorsi.eleCalendario.Item("lezdatalezione", i).Value.ToString Then
                    e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezdatalezione", i).Value.ToString, nomefont2, Brushes.Black, 25, scoordy)
                    e.Graphics.DrawLine(CellSelPen2, 20, scoordy - 5, 179, scoordy - 5) '  5 oriz
                End If
                e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezorainizio", i).Value.ToString, nomefont4, Brushes.Black, 189, scoordy)
                e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezdurata", i).Value.ToString, nomefont4, Brushes.Black, 244, scoordy)

                ' The end time is the start time parsed with CDate plus the duration in hours read
                ' with Val. For example, 09:00 with duration "2" gives 11:00, and "1.5" gives
                ' 10:30. ToShortTimeString formats the result with the current culture.
                e.Graphics.DrawString(CDate(GeCorsi.eleCalendario.Item("lezorainizio", i).Value).AddHours(Val(GeCorsi.eleCalendario.Item("lezdurata", i).Value)).ToShortTimeString, nomefont4, Brushes.Black, 305, scoordy)
                e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezArgomento", i).Value.ToString, nomefont4, Brushes.Black, 354, scoordy)
                e.Graphics.DrawString(GeCorsi.eleCalendario.Item("lezdocente", i).Value.ToString, nomefont4, Brushes.Black, 451, scoordy)

                ' Rows are 20 units apart. Starting at 410, about 25 rows fit before the table's
                ' bottom edge at 905.
                scoordy = scoordy + 20

                ' The separator below a row spans the full width when that row's date differs from
                ' the first date. For rows sharing the first date, the separator starts at x =
                ' 180, so their date cells look merged.
                If sDataTest <> GeCorsi.eleCalendario.Item("lezdatalezione", i).Value.ToString Then
                    e.Graphics.DrawLine(CellSelPen2, 20, scoordy - 5, 770, scoordy - 5) '  5 oriz
                Else
                    e.Graphics.DrawLine(CellSelPen2, 180, scoordy - 5, 770, scoordy - 5) '  5 oriz
                End If

                ' On the grid's final row, a line under the date column closes that column. This
                ' happens only if the final row passed the visibility and status check.
                If i = GeCorsi.eleCalendario.RowCount - 1 Then e.Graphics.DrawLine(CellSelPen2, 20, scoordy - 5, 179, scoordy - 5) '  5 oriz
            End If

        Next



        nomefont.Dispose() : nomefont2.Dispose() : nomefont4.Dispose() : nomefont3b.Dispose() : nomefont5.Dispose()
        nomefont4b.Dispose() : nomefont9.Dispose() : nomefont6.Dispose() : nomefont23.Dispose()
        nomefont = Nothing : nomefont2 = Nothing : nomefont4 = Nothing : nomefont3b = Nothing : nomefont5 = Nothing
        nomefont4b = Nothing : nomefont9 = Nothing : nomefont6 = Nothing : nomefont23 = Nothing


        ' e is returned with HasMorePages unchanged, so the caller decides whether the calendar
        ' continues on another page.
        Return e
    End Function

End Module
