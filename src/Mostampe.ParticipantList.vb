' Prints one page of a course participant list and is meant to be called once per page from a
' print handler. The page has a header with the driving school's details from a grid on frmmenu,
' and an addressee block chosen by the school's "pref" value. Below these come a course title
' chosen by STIPOCORSO and a ruled table of the visible rows of GeCorsi.eleIscritti. A footer
' holds the course manager's name and phone. The module field partecipantiDa carries the next row
' index from one call to the next. Setting e.HasMorePages tells the print engine to call again for
' the rest of the list.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports Newtonsoft.Json.Linq

Partial Module Mostampe
    ' The grid row the next page of the participant list starts from; 0 once a list ends.
    Private partecipantiDa As Integer

    ''' <summary>
    ''' Draws everything onto e.Graphics and hands back the same e it received. The caller must keep
    ''' printing while e.HasMorePages is true, because partecipantiDa returns to 0 only after a page
    ''' that finishes the list.
    ''' </summary>
    Public Function elencopartecipanti(ByVal e As PrintPageEventArgs, ByVal numeropagina As Integer, ByVal numeropagine As Integer, ByVal STIPOCORSO As String) As System.Drawing.Printing.PrintPageEventArgs
        ' Any statement that throws is skipped and the next one runs, so a missing column or a bad
        ' cell leaves a blank spot instead of stopping the page.
        On Error Resume Next
        Dim f As New Font("Times New Roman", 7)
        Dim g As New Font("Times New Roman", 8)
        Dim h2 As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim i As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim h As New Font("Times New Roman", 9)
        Dim i2 As New Font("Times New Roman", 12)
        Dim m As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim n As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim l As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim o As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim p As New Font("Times New Roman", 11)
        Dim q As New Font("Times New Roman", 10)
        Dim m2 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim r As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim n2 As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim o2 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim p2 As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim q2 As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim s As New Pen(Color.Black, 0.5)
        ' The combo item at index k matches school grid row k-1, for example SelectedIndex 3 reads
        ' row 2. The first combo item gives -1, which the branch below treats as having no school.
        Dim idauto As Integer = GeCorsi.codautos.SelectedIndex - 1
        ' The school's name, second name, street, postcode line and phone are stacked every 15
        ' units from y 20 at the left margin.
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom", idauto).Value.ToString, r, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole("denom2", idauto).Value.ToString, r, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole("toponimo", idauto).Value.ToString & " " & frmmenu.dAutoscuole("indi", idauto).Value.ToString & " " & frmmenu.dAutoscuole("ncivico", idauto).Value.ToString, r, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole("cap", idauto).Value.ToString & " - " & frmmenu.dAutoscuole("citta", idauto).Value.ToString & " (" & frmmenu.dAutoscuole("prov", idauto).Value.ToString & ")", r, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole("tel", idauto).Value.ToString, r, Brushes.Black, 25, 80)

        Dim Pagine2 As New Rectangle(30, 10, 750, 20)
        Dim format As New StringFormat
        ' Far alignment in a box starting at x 30 right-aligns the addressee lines against the
        ' box's right edge, opposite the school header. The boxes that follow are 740 wide, so
        ' those lines end at x 770.
        Pagine2 = New Rectangle(30, 20, 750, 20)
        format.Alignment = StringAlignment.Far
        format.LineAlignment = StringAlignment.Near

        If idauto > -1 Then
            ' A "GO" school is addressed to the regional office. Any other school is addressed to
            ' the provincial office, whose city line is filled in below.
            If frmmenu.dAutoscuole("pref", idauto).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", m2, Brushes.Black, Pagine2, format)
                Pagine2 = New Rectangle(30, 40, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", m2, Brushes.Black, Pagine2, format)
                Pagine2 = New Rectangle(30, 60, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", m2, Brushes.Black, Pagine2, format)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", m2, Brushes.Black, Pagine2, format)
                Pagine2 = New Rectangle(30, 40, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", m2, Brushes.Black, Pagine2, format)
                Pagine2 = New Rectangle(30, 60, 740, 20)
                ' For "FG" four lines are drawn, down to y 98, naming BARI for both offices. Every
                ' other code prints the school's "uffcomp" value as the city in the bold, italic,
                ' underlined font.
                If frmmenu.dAutoscuole("pref", idauto).Value.ToString = "FG" Then
                    e.Graphics.DrawString("BARI", o2, Brushes.Black, Pagine2, format)

                    Pagine2 = New Rectangle(30, 80, 740, 20)
                    e.Graphics.DrawString("ALLA DIREZ. GENERALE TERRIT. SUD DI", m2, Brushes.Black, Pagine2, format)

                    Pagine2 = New Rectangle(30, 98, 740, 20)
                    e.Graphics.DrawString("BARI", o2, Brushes.Black, Pagine2, format)
                Else
                    e.Graphics.DrawString(frmmenu.dAutoscuole("uffcomp", idauto).Value.ToString, o2, Brushes.Black, Pagine2, format)
                End If
            End If
        Else
            ' With no school row, only the two generic addressee lines are drawn and the city line
            ' stays empty.
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", m2, Brushes.Black, Pagine2, format)
            Pagine2 = New Rectangle(30, 40, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", m2, Brushes.Black, Pagine2, format)
        End If

        Pagine2 = New Rectangle(30, 125, 750, 20)
        ' The title and subtitle are centred both ways inside their 750-wide boxes.
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("ELENCO PARTECIPANTI AL CORSO", p2, Brushes.Black, Pagine2, format)

        Pagine2 = New Rectangle(30, 150, 750, 20)
        ' A subtitle is drawn only for the codes RPM, RPP, RPK, RPA and RPB; any other value
        ' leaves y 150 blank. Each subtitle ends with the course number, its year and the selected
        ' combo item.
        If STIPOCORSO = "RPM" Then e.Graphics.DrawString("Corso per il recupero dei punti della C.Q.C. MERCI N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, i2, Brushes.Black, Pagine2, format)
        If STIPOCORSO = "RPP" Then e.Graphics.DrawString("Corso per il recupero dei punti della C.Q.C. PERSONE  N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, i2, Brushes.Black, Pagine2, format)
        If STIPOCORSO = "RPK" Then e.Graphics.DrawString("Corso per il recupero dei punti del C.A.P. N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, i2, Brushes.Black, Pagine2, format)
        If STIPOCORSO = "RPA" Or STIPOCORSO = "RPB" Then e.Graphics.DrawString("Corso per il recupero dei punti della PATENTE, N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text.Trim & " - " & GeCorsi.codautos.SelectedItem, i2, Brushes.Black, Pagine2, format)

        e.Graphics.DrawString("DATA INIZIO CORSO ______________", i2, Brushes.Black, 30, 205)
        e.Graphics.DrawString("DATA FINE CORSO ______________", i2, Brushes.Black, 440, 205)

        ' The dates are drawn in bold over the underscore blanks, at x positions placed just after
        ' the label texts drawn at x 30 and 440.
        e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, n2, Brushes.Black, 203, 205)
        e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, n2, Brushes.Black, 601, 205)

        ' Moving the origin to (5, 650) and rotating 270 degrees makes the text run bottom-to-top
        ' along the left margin. ResetTransform then restores normal coordinates for the table.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", f, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' The table frame spans x 30 to 770 and y 238 to 970. The header row closes at y 270, and
        ' each column line below runs the full height.
        Dim tbl As New Rectangle(30, 238, 740, 732)
        e.Graphics.DrawRectangle(s, tbl)

        e.Graphics.DrawLine(s, 30, 270, 770, 270)
        e.Graphics.DrawString("N°", m, Brushes.Black, 35, 253)
        e.Graphics.DrawLine(s, 57, 238, 57, 970)
        e.Graphics.DrawString("Cognome", m, Brushes.Black, 60, 253)
        e.Graphics.DrawLine(s, 270, 238, 270, 970)
        e.Graphics.DrawString("Nome", m, Brushes.Black, 272, 253)
        e.Graphics.DrawLine(s, 480, 238, 480, 970)
        e.Graphics.DrawString("Numero", m, Brushes.Black, 510, 240)
        e.Graphics.DrawString("Pat./PatenteCQC", m, Brushes.Black, 485, 253)
        e.Graphics.DrawLine(s, 585, 238, 585, 970)
        ' The header of the 585 to 650 column depends on the course type; any other code leaves it
        ' empty.
        If STIPOCORSO = "RPM" Or STIPOCORSO = "RPP" Then
            e.Graphics.DrawString("Tipo", m, Brushes.Black, 600, 240)
            e.Graphics.DrawString("C.Q.C.", m, Brushes.Black, 595, 253)
        End If
        If STIPOCORSO = "RPK" Then
            e.Graphics.DrawString("Tipo", m, Brushes.Black, 600, 240)
            e.Graphics.DrawString("C.A.P.", m, Brushes.Black, 595, 253)
        End If
        If STIPOCORSO = "RPA" Or STIPOCORSO = "RPB" Then
            e.Graphics.DrawString("Categ.", m, Brushes.Black, 600, 240)
            e.Graphics.DrawString("Patente", m, Brushes.Black, 596, 253)
        End If
        e.Graphics.DrawLine(s, 650, 238, 650, 970)
        e.Graphics.DrawString("Punti da", m, Brushes.Black, 656, 240)
        e.Graphics.DrawString("recuperare", m, Brushes.Black, 652, 253)
        e.Graphics.DrawLine(s, 715, 238, 715, 970)
        e.Graphics.DrawString("N° Iscr.", m, Brushes.Black, 717, 240)
        e.Graphics.DrawString("Registro", m, Brushes.Black, 717, 253)

        ' Rows start at y 275 and take 20 each. The table ends at 970, so it holds 35 rows; the
        ' rows after them go on the next page.
        Dim dimensione As Integer = 275

        ' Each page resumes at the row where the previous page stopped.
        For c As Integer = partecipantiDa To GeCorsi.eleIscritti.RowCount - 1

            If GeCorsi.eleIscritti.Rows(c).Visible = True Then
                ' Hidden rows are skipped and take no space. Trace: after 34 drawn rows dimensione
                ' is 275 + 34*20 = 955, which passes, so the 35th row is drawn at 955. The next
                ' visible row sees 975 and becomes the first row of the following page.
                If dimensione > 955 Then
                    e.HasMorePages = True
                    partecipantiDa = c
                    Exit For
                End If

                ' Padding to two characters puts a space before one-digit numbers, for example "7"
                ' becomes " 7".
                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrNum", c).Value.ToString.PadLeft(2, " "c), h, Brushes.Black, 40, dimensione)

                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrCognome", c).Value.ToString.Trim, h, Brushes.Black, 60, dimensione)

                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrNome", c).Value.ToString.Trim, h, Brushes.Black, 272, dimensione)

                e.Graphics.DrawString(GeCorsi.eleIscritti("iscrDocumento", c).Value.ToString, h, Brushes.Black, 495, dimensione)

                If STIPOCORSO = "RPM" Or STIPOCORSO = "RPP" Or STIPOCORSO = "RPK" Then
                    ' The type codes M, P, MP, A and B each get their own label. An empty value,
                    ' or any other code, draws nothing in this column.
                    If Not String.IsNullOrEmpty(GeCorsi.eleIscritti("iscrCQCposs", c).Value) Then
                        If GeCorsi.eleIscritti("iscrCQCposs", c).Value.ToString = "M" Then
                            e.Graphics.DrawString("MERCI", h, Brushes.Black, 595, dimensione)
                        End If

                        If GeCorsi.eleIscritti("iscrCQCposs", c).Value.ToString = "P" Then
                            e.Graphics.DrawString("PERSONE", h, Brushes.Black, 587, dimensione)
                        End If

                        If GeCorsi.eleIscritti("iscrCQCposs", c).Value.ToString = "MP" Then
                            e.Graphics.DrawString("M + P", h, Brushes.Black, 595, dimensione)
                        End If

                        If GeCorsi.eleIscritti("iscrCQCposs", c).Value.ToString = "A" Then
                            e.Graphics.DrawString("C.A.P. 'A'", h, Brushes.Black, 590, dimensione)
                        End If

                        If GeCorsi.eleIscritti("iscrCQCposs", c).Value.ToString = "B" Then
                            e.Graphics.DrawString("C.A.P. 'B'", h, Brushes.Black, 590, dimensione)
                        End If
                    End If
                End If

                If STIPOCORSO = "RPA" Or STIPOCORSO = "RPB" Then
                    If Not String.IsNullOrEmpty(GeCorsi.eleIscritti("iscrCatPat", c).Value) Then
                        e.Graphics.DrawString(GeCorsi.eleIscritti("iscrCatPat", c).Value.ToString, h, Brushes.Black, 598, dimensione)
                    End If

                End If

                ' The text comes from the single tPunti box, so every row shows the same value,
                ' upper-cased after NumToLet.
                e.Graphics.DrawString(NumToLet(GeCorsi.tPunti.Text).ToUpper, h, Brushes.Black, 657, dimensione)


                If Not IsNothing(GeCorsi.eleIscritti("iscrnreg", c).Value) Then
                    ' The pad width is 8 minus the text length. For example, "12" has length 2, so
                    ' the width is 6 and four spaces are added in front. Values of four or more
                    ' characters are drawn unchanged.
                    e.Graphics.DrawString(GeCorsi.eleIscritti("iscrnreg", c).Value.ToString.PadLeft(Math.Max(0, 8 - Len(GeCorsi.eleIscritti("iscrnreg", c).Value.ToString)), " "c), h, Brushes.Black, 720, dimensione)
                End If

                ' The row advances by 20, and the rule is then drawn 5 above the next row's top,
                ' under the row just written. For example, a row at 275 is ruled at 290.
                dimensione = dimensione + 20

                e.Graphics.DrawLine(s, 30, (dimensione - 5), 770, (dimensione - 5))
            End If

        Next

        ' The footer box sits at y 1030 to 1080, below the table, and is drawn on every page.
        tbl = New Rectangle(30, 1030, 740, 50)
        e.Graphics.DrawRectangle(s, tbl)

        e.Graphics.DrawString("Responsabile del Corso :", r, Brushes.Black, 30, 980)
        e.Graphics.DrawString("Cognome e Nome ________________________________________________________________  Telefono _____________", q, Brushes.Black, 35, 1045)
        ' The manager's name and phone are drawn in bold over the blanks of the line above, at x
        ' 160 and 665.
        e.Graphics.DrawString(GeCorsi.txtRespCorso.Text, m, Brushes.Black, 160, 1045)
        e.Graphics.DrawString(GeCorsi.txtTelef.Text, m, Brushes.Black, 665, 1045)

        ' The last page starts the next print from the first row again.
        If Not e.HasMorePages Then partecipantiDa = 0

        ' The fonts and the pen are created anew on each call, so each is disposed before
        ' returning.
        f.Dispose()
        g.Dispose()
        h.Dispose()
        m.Dispose()
        q.Dispose()
        n.Dispose()
        m2.Dispose()
        o2.Dispose()
        p2.Dispose()
        q2.Dispose()
        h2.Dispose()
        i.Dispose()
        i2.Dispose()
        l.Dispose()
        o.Dispose()
        p.Dispose()
        r.Dispose()
        n2.Dispose()
        s.Dispose()
        f = Nothing
        g = Nothing
        h = Nothing
        m = Nothing
        q = Nothing
        n = Nothing
        m2 = Nothing
        o2 = Nothing
        p2 = Nothing
        q2 = Nothing

        ' The caller receives the same event object, with HasMorePages set if rows remain.
        Return e

    End Function


End Module
