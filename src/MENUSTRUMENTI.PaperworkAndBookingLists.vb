' Draws paginated lists of candidates from the eleCandidati grid, each page headed by the school's
' name, address and phone from one row of frmmenu.dAutoscuole. Each function draws one page from
' the PrintPageEventArgs it receives. It then advances the shared row cursor elementi and the page
' counter numeropagina, and sets HasMorePages so printing continues until every grid row has been
' scanned. The per-page counter startrigo limits a page to 30 printed rows. PRATICHE takes its
' title and columns from listStampe.SelectedIndex, while PRATICHE2 draws a fixed booking layout
' whose title depends on stipo.
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb

Partial Public Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form

    '************************************************
    'AREA STAMPA
    '************************************************
    ''' <summary>
    ''' Draws one page of the delivered-paperwork style list. It starts at grid row elementi and
    ''' draws up to 30 visible rows of eleCandidati. posCodAutos is the row index in
    ''' frmmenu.dAutoscuole that supplies the school and office details. Columns and title depend on
    ''' listStampe.SelectedIndex.
    ''' </summary>
    Function PRATICHE(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal posCodAutos As Integer) As System.Drawing.Printing.PrintPageEventArgs
        ' Any statement that fails is skipped and the next one runs. A missing column, or a cell
        ' whose Value is Nothing and is then used with ToString, leaves only that string undrawn,
        ' and the rest of the page still prints. The fonts and pen at the end are still disposed.
        On Error Resume Next
        Dim fnt7 As New Font("Times New Roman", 7)
        Dim fnt8 As New Font("Times New Roman", 8)
        Dim fnt9i As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim fnt11i As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fnt9 As New Font("Times New Roman", 9)
        Dim fnt9b As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fnt10b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fnt28b As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fnt30b As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim fnt11 As New Font("Times New Roman", 11)
        Dim fnt10 As New Font("Times New Roman", 10)
        Dim fnt12bi As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fnt11b As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fnt12b As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim fnt12bius As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim fnt13b As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim fnt12 As New Font("Times New Roman", 12)
        Dim fnt13bus As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim pen As New Pen(Color.Black, 0.5F)


        '----------------------------------------------
        'DatiAutos sopra
        '----------------------------------------------
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", posCodAutos).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", posCodAutos).Value.ToString & ")", fnt11b, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 80)

        ' startrigo is a form-level field, so it must be cleared at the start of each page.
        ' Otherwise the 30-row cap below would count rows printed on earlier pages.
        startrigo = 0
        '----------------------------------------------
        'FINE SOPRA TABELLA
        '----------------------------------------------
        'Creo il rettangolo che conterrà il quadretto della domanda e. n. aut.
        Dim domanda As New Rectangle(30, 10, 740, 20)
        'Formattazione del rettangolo
        Dim domandaFormat As New StringFormat()
        domanda = New Rectangle(30, 10, 740, 20)
        ' Only this second rectangle is used for drawing. The three office lines are right-aligned
        ' (Far) in 740-wide boxes placed at y = 80, 98 and 116, so each line sits 18 units below
        ' the one before.
        domanda = New Rectangle(30, 80, 740, 20)
        domandaFormat.Alignment = StringAlignment.Far
        domandaFormat.LineAlignment = StringAlignment.Near
        'Se è un sollecito registro non stampo la parte di sopra
        'uguale per tutte le stampe
        If listStampe.SelectedIndex < 7 Then
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fnt12bi, Brushes.Black, domanda, domandaFormat)
            domanda = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fnt12bi, Brushes.Black, domanda, domandaFormat)
            domanda = New Rectangle(30, 116, 740, 20)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", posCodAutos).Value.ToString, fnt12bius, Brushes.Black, domanda, domandaFormat)
        End If
        'TABELLA PRATICHE Scuole Guida Consegnate
        Dim Rectangle2 As New Rectangle(25, 260, 770, 635)
        ' The table frame runs from y=260 to y=895 (260 + 635). The line at y=290 separates the
        ' header row from the body, and every vertical column divider spans the same 260 to 895
        ' range.
        e.Graphics.DrawRectangle(pen, Rectangle2)
        e.Graphics.DrawLine(pen, 25, 290, 795, 290)
        'intestazione tabella
        e.Graphics.DrawString("N°", fnt9b, Brushes.Black, 25, 270)
        e.Graphics.DrawLine(pen, 50, 260, 50, 895)
        e.Graphics.DrawString("AUT.", fnt9b, Brushes.Black, 53, 270)
        e.Graphics.DrawLine(pen, 91, 260, 91, 895)
        e.Graphics.DrawString("COGNOME", fnt9b, Brushes.Black, 94, 270)
        e.Graphics.DrawLine(pen, 291, 260, 291, 895)
        e.Graphics.DrawString("NOME", fnt9b, Brushes.Black, 294, 270)
        e.Graphics.DrawLine(pen, 485, 260, 485, 895)
        ' Index 10 splits the space right of NOME into three columns (reason, goods, person).
        ' Every other index uses two columns: request type and protocol with date.
        If listStampe.SelectedIndex = 10 Then
            e.Graphics.DrawString("MOTIVO RICHIESTA", fnt9b, Brushes.Black, 500, 270)
            e.Graphics.DrawLine(pen, 649, 260, 649, 895)
            e.Graphics.DrawString("MERCI", fnt9b, Brushes.Black, 660, 270)
            e.Graphics.DrawLine(pen, 722, 260, 722, 895)
            e.Graphics.DrawString("PERSONA", fnt9b, Brushes.Black, 725, 270)
        Else
            e.Graphics.DrawString("TIPO RICHIESTA", fnt9b, Brushes.Black, 488, 270)
            e.Graphics.DrawLine(pen, 635, 260, 635, 895)
            e.Graphics.DrawString("PROTOCOLLO E DATA", fnt9b, Brushes.Black, 638, 270)
        End If
        ' Indices below 7 share one title, and 7, 8 and 10 each have their own. Index 9 gets no
        ' title line.
        If listStampe.SelectedIndex < 7 Then
            e.Graphics.DrawString("ELENCO PRATICHE CONSEGNATE", fnt9b, Brushes.Black, 25, 240)
        Else
            If listStampe.SelectedIndex = 7 Then
                e.Graphics.DrawString("ELENCO CANDIDATI ESAMI CON STATINO SENZA REGISTRO", fnt9b, Brushes.Black, 25, 240)
            End If
            If listStampe.SelectedIndex = 8 Then
                e.Graphics.DrawString("ELENCO PRATICHE PROTOCOLLATE SENZA REGISTRO", fnt9b, Brushes.Black, 25, 240)
            End If
            If listStampe.SelectedIndex = 10 Then
                e.Graphics.DrawString("ELENCO SCADENZE C.Q.C. DA PROTOCOLLARE", fnt9b, Brushes.Black, 25, 240)
            End If
        End If


        'riempimento tabella SCUOLE GUIDA
        Dim yPAT As Integer = 300
        ' contaElem counts every grid row the loop examines, hidden ones included. This lets the
        ' cursor move past filtered-out rows and not only past printed ones.
        Dim contaElem As Integer = 0

        ' The loop resumes at elementi, the first row not yet scanned on earlier pages. elementi
        ' is only advanced here, so it has to be set to the first row before the first page
        ' prints.
        For k As Integer = elementi To eleCandidati.RowCount - 1 Step 1
            contaElem += 1

            ' Rows hidden in the grid, for example by a filter, are skipped and take no table
            ' line. They are still counted in contaElem.
            If eleCandidati.Rows(k).Visible = True Then
                e.Graphics.DrawString(eleCandidati.Item("elenumero", k).Value.ToString, fnt9, Brushes.Black, 26, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elecodautos", k).Value.ToString, fnt9, Brushes.Black, 53, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elecognome", k).Value.ToString, fnt9, Brushes.Black, 94, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elenome", k).Value.ToString, fnt9, Brushes.Black, 294, yPAT)
                If listStampe.SelectedIndex = 10 Then
                    ' IsNothing only guards against an unset cell. A DBNull value passes this
                    ' check, and its ToString draws an empty string.
                    If Not IsNothing(eleCandidati.Item("elescadm", k).Value) Then e.Graphics.DrawString(eleCandidati.Item("elescadm", k).Value.ToString, fnt9, Brushes.Black, 652, yPAT)
                    If Not IsNothing(eleCandidati.Item("elescadp", k).Value) Then e.Graphics.DrawString(eleCandidati.Item("elescadp", k).Value.ToString, fnt9, Brushes.Black, 725, yPAT)
                    e.Graphics.DrawString(eleCandidati.Item("elemotivo", k).FormattedValue.ToString, fnt9, Brushes.Black, 488, yPAT)
                Else
                    ' Any "DUPL. " text is removed from the displayed request type, so duplicate
                    ' requests print under the plain request name.
                    e.Graphics.DrawString(Replace(eleCandidati.Item("elerichiesta", k).FormattedValue.ToString, "DUPL. ", ""), fnt9, Brushes.Black, 488, yPAT)
                    If IsDate(eleCandidati.Item("eledatino", k).Value) Then
                        ' Only a date that parses is appended. Otherwise the Else branch prints
                        ' the protocol number alone.
                        e.Graphics.DrawString(eleCandidati.Item("elestatino", k).Value.ToString & " del " & CDate(eleCandidati.Item("eledatino", k).Value.ToString).ToShortDateString, fnt9, Brushes.Black, 638, yPAT)
                    Else
                        e.Graphics.DrawString(eleCandidati.Item("elestatino", k).Value.ToString, fnt9, Brushes.Black, 638, yPAT)
                    End If
                End If

                startrigo += 1

                ' No separator is drawn after the 30th row. That row sits at yPAT = 300 + 29×20 =
                ' 880, so its line would fall at 894, on top of the frame's bottom edge at 895.
                If startrigo <> 30 Then e.Graphics.DrawLine(pen, 25, yPAT + 14, 795, yPAT + 14)
                yPAT += 20
                ' Example: with elementi = 0 and the first 35 rows all visible, the loop stops at
                ' k = 29 with contaElem = 30. If rows 3 and 7 are hidden instead, it stops at k =
                ' 31 with contaElem = 32.
                If startrigo = 30 Then Exit For
            End If
        Next
        numeropagina += 1
        ' numeropagina is a shared field and is incremented once per page. numeropagine is only
        ' read here. Now is concatenated using the current culture's date and time format.
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina & " di " & numeropagine, fnt9, Brushes.Black, 500, 1080)

        elementi = elementi + contaElem
        ' After the example above with RowCount = 40, elementi becomes 30, which is less than 40,
        ' so another page is requested. When the loop runs to the end of the grid, elementi equals
        ' RowCount and printing stops.
        If elementi >= eleCandidati.RowCount Then
            e.HasMorePages = False

        Else
            e.HasMorePages = True

        End If

        ' Moving the origin to (5, 900) and rotating by 270 degrees makes the next string run
        ' upward along the left margin. The ResetTransform that follows returns later drawing to
        ' normal page coordinates.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fnt7, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()
        e.Graphics.DrawString("Luogo e data _________________________________", fnt11, Brushes.Black, 25, 960)
        e.Graphics.DrawString("___________________________________", fnt11, Brushes.Black, 490, 1030)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", fnt11, Brushes.Black, 520, 950)

        ' Every font, the pen and the StringFormat are disposed before returning, because a new
        ' set is created on every page.
        fnt7.Dispose()
        fnt8.Dispose()
        fnt9.Dispose()
        fnt9b.Dispose()
        fnt10.Dispose()
        fnt10b.Dispose()
        fnt12bi.Dispose()
        fnt12bius.Dispose()
        fnt13b.Dispose()
        fnt13bus.Dispose()
        fnt7 = Nothing
        fnt8 = Nothing
        fnt9 = Nothing
        fnt9b = Nothing
        fnt10 = Nothing
        fnt10b = Nothing
        fnt12bi = Nothing
        fnt12bius = Nothing
        fnt13b = Nothing
        fnt13bus = Nothing
        fnt9i.Dispose()
        fnt11i.Dispose()
        fnt28b.Dispose()
        fnt30b.Dispose()
        fnt11.Dispose()
        fnt11b.Dispose()
        fnt12b.Dispose()
        fnt12.Dispose()
        pen.Dispose()
        domandaFormat.Dispose()

        Return e


    End Function
    ''' <summary>
    ''' Draws one page of a booking list using the same cursor, 30-row cap and HasMorePages logic as
    ''' PRATICHE, with fixed columns: number, school, surname, name, PAT, protocol, issue date,
    ''' expiry date and code. stipo "T" or "G" chooses the title, and any other value leaves the
    ''' title line blank. posCodAutos selects the frmmenu.dAutoscuole row for the header and the
    ''' office name.
    ''' </summary>
    Function PRATICHE2(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal posCodAutos As Integer, ByVal stipo As String) As System.Drawing.Printing.PrintPageEventArgs
        ' As in PRATICHE, a failing statement is skipped. For example, a cell holding a date that
        ' does not parse only loses its own text.
        On Error Resume Next
        Dim fnt7 As New Font("Times New Roman", 7)
        Dim fnt8 As New Font("Times New Roman", 8)
        Dim fnt9i As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim fnt11i As New Font("Times New Roman", 11, FontStyle.Italic)
        Dim fnt9 As New Font("Times New Roman", 9)
        ' This font is bold at 8 points and is used for every column heading and the title of this
        ' layout.
        Dim fnt9b As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fnt10b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim fnt28b As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim fnt30b As New Font("Times New Roman", 30, FontStyle.Bold)
        Dim fnt11 As New Font("Times New Roman", 11)
        Dim fnt10 As New Font("Times New Roman", 10)
        Dim fnt12bi As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fnt11b As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fnt12b As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim fnt12bius As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim fnt13b As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim fnt12 As New Font("Times New Roman", 12)
        Dim fnt13bus As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim pen As New Pen(Color.Black, 0.5F)


        '----------------------------------------------
        'DatiAutos sopra
        '----------------------------------------------
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", posCodAutos).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", posCodAutos).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", posCodAutos).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", posCodAutos).Value.ToString & ")", fnt11b, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", posCodAutos).Value.ToString, fnt11b, Brushes.Black, 25, 80)

        ' Resets the shared per-page row counter, for the same reason as in PRATICHE.
        startrigo = 0
        '----------------------------------------------
        'FINE SOPRA TABELLA
        '----------------------------------------------
        'Creo il rettangolo che conterrà il quadretto della domanda e. n. aut.
        Dim domanda As New Rectangle(30, 10, 740, 20)
        'Formattazione del rettangolo
        Dim domandaFormat As New StringFormat()
        domanda = New Rectangle(30, 10, 740, 20)
        domanda = New Rectangle(30, 80, 740, 20)
        domandaFormat.Alignment = StringAlignment.Far
        domandaFormat.LineAlignment = StringAlignment.Near
        ' Unlike PRATICHE, the three-line office heading is always drawn here, whatever the
        ' listStampe selection.
        e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", fnt12bi, Brushes.Black, domanda, domandaFormat)
        domanda = New Rectangle(30, 98, 740, 20)
        e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", fnt12bi, Brushes.Black, domanda, domandaFormat)
        domanda = New Rectangle(30, 116, 740, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", posCodAutos).Value.ToString, fnt12bius, Brushes.Black, domanda, domandaFormat)

        'TABELLA PRATICHE Scuole Guida Consegnate
        Dim Rectangle2 As New Rectangle(25, 260, 770, 635)
        e.Graphics.DrawRectangle(pen, Rectangle2)
        e.Graphics.DrawLine(pen, 25, 290, 795, 290)
        'intestazione tabella
        e.Graphics.DrawString("N°", fnt9b, Brushes.Black, 25, 270)
        e.Graphics.DrawLine(pen, 50, 260, 50, 895)
        e.Graphics.DrawString("AUT.", fnt9b, Brushes.Black, 51, 270)
        e.Graphics.DrawLine(pen, 81, 260, 81, 895)
        e.Graphics.DrawString("COGNOME", fnt9b, Brushes.Black, 84, 270)
        e.Graphics.DrawLine(pen, 281, 260, 281, 895)
        e.Graphics.DrawString("NOME", fnt9b, Brushes.Black, 284, 270)
        ' The columns are narrower than in PRATICHE so that nine fit between x=25 and x=795. Each
        ' text starts 1 to 5 units right of its divider.
        e.Graphics.DrawLine(pen, 483, 260, 483, 895)
        e.Graphics.DrawString("PAT", fnt9b, Brushes.Black, 483, 270)
        e.Graphics.DrawLine(pen, 510, 260, 510, 895)
        e.Graphics.DrawString("PROTOCOLLO", fnt9b, Brushes.Black, 511, 270)
        e.Graphics.DrawLine(pen, 595, 260, 595, 895)
        e.Graphics.DrawString("EMISSIONE", fnt9b, Brushes.Black, 596, 270)
        e.Graphics.DrawLine(pen, 663, 260, 663, 895)
        e.Graphics.DrawString("SCADENZA", fnt9b, Brushes.Black, 664, 270)
        e.Graphics.DrawLine(pen, 730, 260, 730, 895)
        e.Graphics.DrawString("CODICE", fnt9b, Brushes.Black, 731, 270)
        If stipo = "T" Then e.Graphics.DrawString("ELENCO CANDIDATI DA PRENOTARE PER 'TEORIA'", fnt9b, Brushes.Black, 25, 240)
        If stipo = "G" Then e.Graphics.DrawString("ELENCO CANDIDATI DA PRENOTARE PER 'GUIDA'", fnt9b, Brushes.Black, 25, 240)

        'riempimento tabella SCUOLE GUIDA
        Dim yPAT As Integer = 300
        Dim contaElem As Integer = 0

        For k As Integer = elementi To eleCandidati.RowCount - 1 Step 1
            contaElem += 1

            ' Hidden rows are skipped but still counted in contaElem, so the cursor moves past
            ' them.
            If eleCandidati.Rows(k).Visible = True Then
                e.Graphics.DrawString(eleCandidati.Item("elenumero", k).Value.ToString, fnt9, Brushes.Black, 26, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elecodautos", k).Value.ToString, fnt9, Brushes.Black, 51, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elecognome", k).Value.ToString, fnt9, Brushes.Black, 84, yPAT)
                e.Graphics.DrawString(eleCandidati.Item("elenome", k).Value.ToString, fnt9, Brushes.Black, 284, yPAT)
                If Not IsNothing(eleCandidati.Item("elepat", k).Value) Then e.Graphics.DrawString(eleCandidati.Item("elepat", k).Value.ToString, fnt9, Brushes.Black, 484, yPAT)
                If Not IsNothing(eleCandidati.Item("elestatino", k).Value) Then e.Graphics.DrawString(eleCandidati.Item("elestatino", k).Value.ToString, fnt9, Brushes.Black, 515, yPAT)
                ' For the two date columns, a non-Nothing cell whose text cannot be converted,
                ' such as DBNull, whose text is empty, makes CDate fail. The statement is then
                ' skipped and the cell stays blank.
                If Not IsNothing(eleCandidati.Item("eledatino", k).Value) Then e.Graphics.DrawString(CDate(eleCandidati.Item("eledatino", k).Value.ToString).ToShortDateString, fnt9, Brushes.Black, 599, yPAT)
                If Not IsNothing(eleCandidati.Item("elescadenza", k).Value) Then e.Graphics.DrawString(CDate(eleCandidati.Item("elescadenza", k).Value.ToString).ToShortDateString, fnt9, Brushes.Black, 663, yPAT)
                If Not IsNothing(eleCandidati.Item("elecodcand", k).Value) Then e.Graphics.DrawString(eleCandidati.Item("elecodcand", k).Value.ToString, fnt9, Brushes.Black, 731, yPAT)
                startrigo += 1

                ' The 30th row's separator would fall at 894 and overlap the frame's bottom edge
                ' at 895, so it is left out.
                If startrigo <> 30 Then e.Graphics.DrawLine(pen, 25, yPAT + 14, 795, yPAT + 14)
                yPAT += 20
                If startrigo = 30 Then Exit For
            End If
        Next
        numeropagina += 1
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina & " di " & numeropagine, fnt9, Brushes.Black, 500, 1080)

        ' The cursor advances by every row scanned, visible or not. The page break is decided
        ' exactly as in PRATICHE.
        elementi = elementi + contaElem
        If elementi >= eleCandidati.RowCount Then
            e.HasMorePages = False

        Else
            e.HasMorePages = True

        End If

        ' Draws the same vertical margin string as PRATICHE. The transform is reset before the
        ' signature block so that block prints horizontally.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fnt7, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()
        e.Graphics.DrawString("Luogo e data _________________________________", fnt11, Brushes.Black, 25, 960)
        e.Graphics.DrawString("___________________________________", fnt11, Brushes.Black, 490, 1030)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", fnt11, Brushes.Black, 520, 950)

        fnt7.Dispose()
        fnt8.Dispose()
        fnt9.Dispose()
        fnt9b.Dispose()
        fnt10.Dispose()
        fnt10b.Dispose()
        fnt12bi.Dispose()
        fnt12bius.Dispose()
        fnt13b.Dispose()
        fnt13bus.Dispose()
        fnt7 = Nothing
        fnt8 = Nothing
        fnt9 = Nothing
        fnt9b = Nothing
        fnt10 = Nothing
        fnt10b = Nothing
        fnt12bi = Nothing
        fnt12bius = Nothing
        fnt13b = Nothing
        fnt13bus = Nothing
        fnt9i.Dispose()
        fnt11i.Dispose()
        fnt28b.Dispose()
        fnt30b.Dispose()
        fnt11.Dispose()
        fnt11b.Dispose()
        fnt12b.Dispose()
        fnt12.Dispose()
        pen.Dispose()
        domandaFormat.Dispose()

        Return e


    End Function
End Class
