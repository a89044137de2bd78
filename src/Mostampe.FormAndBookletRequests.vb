' Prints one page of one of two request letters from a driving school to the vehicle licensing
' office. One letter asks for delivery of TT1561NN forms and the other asks for validation of
' booklets of a given type. Each function takes the page's PrintPageEventArgs and reads fields of
' row posCodAutos from frmmenu.dAutoscuole by column name. It then draws a letterhead, an
' addressee block, a subject, a body with underscored blanks, and the school's data and counts in
' bold over those blanks. Both use the same fixed page coordinates and the same "pref" branch for
' the addressee, and both run under On Error Resume Next, so a statement that fails is skipped
' while the rest of the page is still drawn.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Partial Module Mostampe


    ''' <summary>
    ''' Draws the forms request for the school at row posCodAutos, with nModuli written into the
    ''' quantity blank and, when bGiacenza is True, an extra sentence carrying nGiacenza as the
    ''' stock still on hand. It returns the same event args it received, after all drawing has gone
    ''' to e.Graphics.
    ''' </summary>
    Public Function moduli1561(e As System.Drawing.Printing.PrintPageEventArgs, posCodAutos As Integer, nModuli As Integer, bGiacenza As Boolean, nGiacenza As Integer) As PrintPageEventArgs
        ' Any statement that raises an error is skipped and execution goes on with the next one. A
        ' missing column or an invalid row therefore drops just that text, and the font disposal
        ' at the end still runs.
        On Error Resume Next
        Dim fontNumero As New System.Drawing.Font("Times New Roman", 7)
        Dim fontNormal As New System.Drawing.Font("Times New Roman", 8)
        Dim fontNormalItalic As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim fontNormalItalicB As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontPiccolo As New System.Drawing.Font("Times New Roman", 9)
        Dim fontPiccoloB As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontSoggettoB As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontOggettoB As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim fontCarrozzeriaB As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim fontSoggetto As New System.Drawing.Font("Times New Roman", 11)
        Dim fontSoggettoPiccolo As New System.Drawing.Font("Times New Roman", 10)
        Dim fontIntestazione As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontintestaB As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontintesta As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim fontintestaU As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim fontOggetto As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold)
        Dim fontOggettoU As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.5)

        ' Letterhead in the top-left corner at x 25, one line every 15 units from y 20 to y 80:
        ' two name lines, street, postcode with city and province, and phone.
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom2", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole("cap", posCodAutos).Value.ToString & " - " & frmmenu.dAutoscuole("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole("prov", posCodAutos).Value.ToString & ")", fontintestaB, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole("tel", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 80)

        Dim rect As New Rectangle(30, 10, 740, 20)
        Dim sf As New StringFormat()

        rect = New Rectangle(30, 10, 740, 20)

        ' Addressee lines are right-aligned inside a 740-wide box starting at x 30, so each line
        ' ends at x 770. Lines step down by 18, from y 80 to 98 to 116.
        rect = New Rectangle(30, 80, 740, 20)
        sf.Alignment = StringAlignment.Far
        sf.LineAlignment = StringAlignment.Near
        ' A negative row (no school chosen) gets the generic two-line heading with no office name;
        ' the letterhead above is then left blank as well.
        If posCodAutos >= 0 Then
            ' A "pref" value of exactly "GO" selects the three-line regional office heading. Any
            ' other value selects the provincial office heading, whose third line comes from the
            ' "uffcomp" column.
            If frmmenu.dAutoscuole("pref", posCodAutos).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", fontIntestazione, Brushes.Black, rect, sf)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 116, 740, 20)
                ' Only this office name uses the bold, italic, underlined font.
                e.Graphics.DrawString(frmmenu.dAutoscuole("uffcomp", posCodAutos).Value.ToString, fontintestaU, Brushes.Black, rect, sf)

            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fontIntestazione, Brushes.Black, rect, sf)
            rect = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fontIntestazione, Brushes.Black, rect, sf)
        End If

        ' The subject label is at y 280 and its text starts 75 units to the right at x 105, 2
        ' units lower to line up with the larger label font.
        e.Graphics.DrawString("Oggetto :", fontOggetto, Brushes.Black, 30, 280)
        e.Graphics.DrawString("Richiesta consegna moduli TT1561NN (FOGLI ROSA)", fontSoggetto, Brushes.Black, 105, 282)

        ' The body is pre-printed with blanks at y 400, 430 and 460. The three draws below write
        ' the representative, the school name and the full address in bold over those blanks at
        ' the same y values.
        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", fontSoggetto, Brushes.Black, 30, 400)
        e.Graphics.DrawString("di ____________________________________________________________________________________________ ,", fontSoggetto, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", fontSoggetto, Brushes.Black, 30, 460)

        e.Graphics.DrawString(frmmenu.dAutoscuole("rappresentante", posCodAutos).Value.ToString, fontSoggettoB, Brushes.Black, 148, 400)
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("denom2", posCodAutos).Value.ToString, fontSoggettoB, Brushes.Black, 55, 430)
        e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", posCodAutos).Value.ToString & " -  " & frmmenu.dAutoscuole("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole("prov", posCodAutos).Value.ToString & ")", fontSoggettoB, Brushes.Black, 115, 460)

        e.Graphics.DrawString("chiede a Codesto Spettabile ufficio, la consegna di N° _______ moduli TT1561NN per la stampa dei Fogli Rosa", fontSoggetto, Brushes.Black, 30, 490)
        e.Graphics.DrawString("in autoscuola. ", fontSoggetto, Brushes.Black, 30, 520)
        ' nModuli is an Integer passed where a string is expected and is converted implicitly. x
        ' 380 on line y 490 places it on the "N° _______" blank of the sentence above.
        e.Graphics.DrawString(nModuli, fontSoggettoB, Brushes.Black, 380, 490)
        ' When bGiacenza is False, nGiacenza is never drawn and the page ends the body at y 520.
        If bGiacenza Then
            e.Graphics.DrawString("Comunica altresì che il residuo in giacenza alla data odierna, ammonta a ______ moduli.", fontSoggetto, Brushes.Black, 30, 550)
            e.Graphics.DrawString(nGiacenza, fontSoggettoB, Brushes.Black, 490, 550)
        End If

        ' Draws a vertical credit line in the left margin. RotateTransform is applied before the
        ' translation, so the point (7,7) is turned 270° to (7,-7) and then moved to about
        ' (12,893). The text then runs upward from there.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontNumero, Brushes.Black, 7, 7)
        ' The transform is reset so that the footer below is drawn in normal page coordinates.
        e.Graphics.ResetTransform()

        e.Graphics.DrawString("Luogo e data _________________________________", fontSoggetto, Brushes.Black, 35, 1034)
        ' City and today's date overlay the "Luogo e data" blank. The date uses the short format
        ' of the current culture. The value is concatenated without ToString, and & converts it.
        e.Graphics.DrawString(frmmenu.dAutoscuole("citta", posCodAutos).Value & "  " & Now.ToShortDateString, fontintesta, Brushes.Black, 130, 1032)

        ' The signature rule is at y 1000 and its caption is drawn higher, at y 920, so the
        ' caption sits above the line.
        e.Graphics.DrawString("___________________________________", fontSoggetto, Brushes.Black, 490, 1000)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", fontSoggetto, Brushes.Black, 520, 920)

        ' Fonts, the pen and the StringFormat are disposed here, after every draw is done. Moving
        ' any DrawString below this block would use a disposed object.
        fontNormalItalic.Dispose()
        fontNormalItalicB.Dispose()
        fontOggettoB.Dispose()
        fontCarrozzeriaB.Dispose()
        fontSoggetto.Dispose()
        fontintestaB.Dispose()
        fontintesta.Dispose()
        myPen.Dispose()
        sf.Dispose()
        fontNumero.Dispose()
        fontNormal.Dispose()
        fontPiccolo.Dispose()
        fontPiccoloB.Dispose()
        fontSoggettoPiccolo.Dispose()
        fontSoggettoB.Dispose()
        fontIntestazione.Dispose()
        fontintestaU.Dispose()
        fontOggetto.Dispose()
        fontOggettoU.Dispose()
        fontNumero = Nothing
        fontNormal = Nothing
        fontPiccolo = Nothing
        fontPiccoloB = Nothing
        fontSoggettoPiccolo = Nothing
        fontSoggettoB = Nothing
        fontIntestazione = Nothing
        fontintestaU = Nothing
        fontOggetto = Nothing
        fontOggettoU = Nothing

        ' The returned object is the one passed in. The page content lives in the drawing already
        ' done on its Graphics.
        Return e
    End Function


    ''' <summary>
    ''' Draws the booklet validation request for the school at row posCodAutos. sTipolibretti is
    ''' appended both to the subject and to the body sentence, and nModuli goes into the quantity
    ''' blank. There is no stock sentence in this letter.
    ''' </summary>
    Public Function libGuide(e As System.Drawing.Printing.PrintPageEventArgs, posCodAutos As Integer, nModuli As Integer, sTipolibretti As String) As PrintPageEventArgs
        ' Failing statements are skipped here too, so the font disposal at the end still runs
        ' after a bad column or row.
        On Error Resume Next
        Dim fontNumero As New System.Drawing.Font("Times New Roman", 7)
        Dim fontNormal As New System.Drawing.Font("Times New Roman", 8)
        Dim fontNormalItalic As New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        Dim fontNormalItalicB As New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        Dim fontPiccolo As New System.Drawing.Font("Times New Roman", 9)
        Dim fontPiccoloB As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontSoggettoB As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim fontOggettoB As New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        Dim fontCarrozzeriaB As New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        Dim fontSoggetto As New System.Drawing.Font("Times New Roman", 11)
        Dim fontSoggettoPiccolo As New System.Drawing.Font("Times New Roman", 10)
        Dim fontIntestazione As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontintestaB As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontintesta As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim fontintestaU As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim fontOggetto As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold)
        Dim fontOggettoU As New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 0.5)

        ' The letterhead uses the same layout as the forms request, at x 25 with y 20 to 80 in
        ' steps of 15.
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom2", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole("cap", posCodAutos).Value.ToString & " - " & frmmenu.dAutoscuole("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole("prov", posCodAutos).Value.ToString & ")", fontintestaB, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole("tel", posCodAutos).Value.ToString, fontintestaB, Brushes.Black, 25, 80)

        Dim rect As New Rectangle(30, 10, 740, 20)
        Dim sf As New StringFormat()

        ' Right-aligned box from x 30 to 770, with heading lines at y 80, 98 and 116.
        rect = New Rectangle(30, 80, 740, 20)
        sf.Alignment = StringAlignment.Far
        sf.LineAlignment = StringAlignment.Near
        ' A negative row gets the generic heading with no office name.
        If posCodAutos >= 0 Then
            ' Only an exact "GO" value picks the regional heading. Otherwise the third line is the
            ' "uffcomp" value in underlined type.
            If frmmenu.dAutoscuole("pref", posCodAutos).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", fontIntestazione, Brushes.Black, rect, sf)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fontIntestazione, Brushes.Black, rect, sf)
                rect = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString(frmmenu.dAutoscuole("uffcomp", posCodAutos).Value.ToString, fontintestaU, Brushes.Black, rect, sf)
            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fontIntestazione, Brushes.Black, rect, sf)
            rect = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fontIntestazione, Brushes.Black, rect, sf)
        End If

        e.Graphics.DrawString("Oggetto :", fontOggetto, Brushes.Black, 30, 280)
        ' The subject reads the fixed request phrase followed by sTipolibretti. An empty
        ' sTipolibretti leaves only the fixed phrase.
        e.Graphics.DrawString("Richiesta vidimazione libretti " & sTipolibretti, fontSoggetto, Brushes.Black, 105, 282)

        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", fontSoggetto, Brushes.Black, 30, 400)
        e.Graphics.DrawString("di ____________________________________________________________________________________________ ,", fontSoggetto, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", fontSoggetto, Brushes.Black, 30, 460)

        ' The representative, school name and address are written in bold over the blanks at y
        ' 400, 430 and 460, at the same x offsets as the forms request.
        e.Graphics.DrawString(frmmenu.dAutoscuole("rappresentante", posCodAutos).Value.ToString, fontSoggettoB, Brushes.Black, 148, 400)

        e.Graphics.DrawString(frmmenu.dAutoscuole("denom", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("denom2", posCodAutos).Value.ToString, fontSoggettoB, Brushes.Black, 55, 430)
        e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", posCodAutos).Value.ToString & " -  " & frmmenu.dAutoscuole("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole("prov", posCodAutos).Value.ToString & ")", fontSoggettoB, Brushes.Black, 115, 460)

        ' sTipolibretti is also appended at the end of the body sentence, so a long value extends
        ' this line to the right.
        e.Graphics.DrawString("chiede a Codesto Spettabile ufficio, la vidimazione di N° _______ libretti per " & sTipolibretti, fontSoggetto, Brushes.Black, 30, 490)

        ' The count sits at x 405 rather than 380. In this longer sentence the "N° _______" blank
        ' falls further to the right.
        e.Graphics.DrawString(nModuli, fontSoggettoB, Brushes.Black, 405, 490)


        ' Same vertical credit as the forms request: rotated 270° about the translated origin,
        ' starting near (12,893) and reading upward. It must be reset before the footer.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontNumero, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        e.Graphics.DrawString("Luogo e data _________________________________", fontSoggetto, Brushes.Black, 35, 1034)
        ' Place and date overlay the blank at y 1034, written 2 units higher in the larger bold
        ' font and in the short date format of the current culture.
        e.Graphics.DrawString(frmmenu.dAutoscuole("citta", posCodAutos).Value & "  " & Now.ToShortDateString, fontintesta, Brushes.Black, 130, 1032)


        ' The signature caption at y 920 sits above the rule at y 1000.
        e.Graphics.DrawString("___________________________________", fontSoggetto, Brushes.Black, 490, 1000)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", fontSoggetto, Brushes.Black, 520, 920)

        ' Everything created at the start is disposed only after the last draw, so no drawing may
        ' follow this block.
        fontNormalItalic.Dispose()
        fontNormalItalicB.Dispose()
        fontOggettoB.Dispose()
        fontCarrozzeriaB.Dispose()
        fontSoggetto.Dispose()
        fontintestaB.Dispose()
        fontintesta.Dispose()
        myPen.Dispose()
        sf.Dispose()
        fontNumero.Dispose()
        fontNormal.Dispose()
        fontPiccolo.Dispose()
        fontPiccoloB.Dispose()
        fontSoggettoPiccolo.Dispose()
        fontSoggettoB.Dispose()
        fontIntestazione.Dispose()
        fontintestaU.Dispose()
        fontOggetto.Dispose()
        fontOggettoU.Dispose()
        fontNumero = Nothing
        fontNormal = Nothing
        fontPiccolo = Nothing
        fontPiccoloB = Nothing
        fontSoggettoPiccolo = Nothing
        fontSoggettoB = Nothing
        fontIntestazione = Nothing
        fontintestaU = Nothing
        fontOggetto = Nothing
        fontOggettoU = Nothing

        ' Returns the same event args, with the page drawn on its Graphics.
        Return e
    End Function

End Module
