' Draws one page of the notice a driving school sends to the provincial or regional civil
' motor-vehicle office to announce the start of a points-recovery course. The page is filled from
' the selected school's row in frmmenu.dAutoscuole and from the course fields on the GeCorsi form.
' newcorsoRP is called with the PrintPage event arguments and a course code: RPA and RPB select
' the driving-licence wording, RPM and RPP the C.Q.C. wording, and RPK the C.A.P. wording. The
' school row comes from the position selected in GeCorsi.codautos, so that list and the grid must
' list schools in the same order. All text sits at fixed page coordinates, with values laid over
' the underscores of the printed labels.
Imports System.Drawing.Printing

Partial Module Mostampe
    ''' <summary>
    ''' Draws the whole notice onto e.Graphics and returns the same e it was given. Any sTipoCorso
    ''' outside the five codes still prints the common parts, but leaves out the subject lines, the
    ''' course line and the attachment list line.
    ''' </summary>
    Public Function newcorsoRP(e As PrintPageEventArgs, sTipoCorso As String) As PrintPageEventArgs
        ' Any statement that raises an error is skipped and drawing goes on with the next one. A
        ' missing grid row, an empty date or a bad field therefore leaves that piece blank instead
        ' of stopping the page, and the disposals at the end are still reached.
        On Error Resume Next
        ' Every font and the pen are created on each call and disposed before returning, so
        ' nothing is held between pages.
        Dim myf4 As New Font("Times New Roman", 7)
        Dim myf3 As New Font("Times New Roman", 8)
        Dim myf2I As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim myf3I As New Font("Times New Roman", 11, FontStyle.Italic)

        Dim myf As New Font("Times New Roman", 9)
        Dim myf1 As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim myf3B As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim myfBar As New Font("Times New Roman", 28, FontStyle.Bold)

        Dim myf2B As New Font("Times New Roman", 30, FontStyle.Bold)

        Dim myf2 As New Font("Times New Roman", 11)
        Dim myf5 As New Font("Times New Roman", 10)
        Dim myf6 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim myf7 As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim myf8 As New Font("Times New Roman", 12, FontStyle.Bold)

        Dim myf9 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Underline Or FontStyle.Italic)
        Dim myf10 As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim myf11 As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        Dim myp As New Pen(Drawing.Color.Black, 0.5)


        ' The list position is shifted down by one to get the grid row: list position 3 reads grid
        ' row 2. Position 0 gives -1 and no selection gives -2, and every later grid read with
        ' that index fails and is skipped.
        Dim i As Integer = GeCorsi.codautos.SelectedIndex - 1



        ' The sender block sits top-left at x 25, one line every 15 units from y 20 to y 80:
        ' names, street address, postcode/city/province, then phone.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", i).Value.ToString, myf7, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", i).Value.ToString, myf7, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", i).Value.ToString + " " + frmmenu.dAutoscuole.Item("indi", i).Value.ToString + " " + frmmenu.dAutoscuole.Item("ncivico", i).Value.ToString, myf7, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", i).Value.ToString + " - " + frmmenu.dAutoscuole.Item("citta", i).Value.ToString + " (" + frmmenu.dAutoscuole.Item("prov", i).Value.ToString + ")", myf7, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", i).Value.ToString, myf7, Brushes.Black, 25, 80)

        Dim rf6 As New Rectangle(30, 10, 740, 20)


        Dim srf As New StringFormat

        rf6 = New Rectangle(30, 80, 740, 20)
        ' Far alignment right-justifies the addressee lines inside the 30 to 770 wide rectangles,
        ' so they stand at the right margin. Each following line moves the rectangle down 18
        ' units.
        srf.Alignment = StringAlignment.Far
        srf.LineAlignment = StringAlignment.Near
        ' Only real rows (0 and above) get the named office line; with no row the two generic
        ' heading lines print with no office name.
        If i >= 0 Then
            ' A "pref" value of GO selects a fixed three-line regional address. Any other value
            ' prints the provincial office wording with the office name taken from the row's
            ' "uffcomp" column.
            If frmmenu.dAutoscuole.Item("pref", i).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", myf6, Brushes.Black, rf6, srf)
                rf6 = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", myf6, Brushes.Black, rf6, srf)

                rf6 = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", myf6, Brushes.Black, rf6, srf)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", myf6, Brushes.Black, rf6, srf)

                rf6 = New Rectangle(30, 98, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", myf6, Brushes.Black, rf6, srf)
                rf6 = New Rectangle(30, 116, 740, 20)
                e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", i).Value.ToString, myf9, Brushes.Black, rf6, srf)
            End If
        Else

            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", myf6, Brushes.Black, rf6, srf)

            rf6 = New Rectangle(30, 98, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", myf6, Brushes.Black, rf6, srf)
        End If

        e.Graphics.DrawString("Oggetto :", myf10, Brushes.Black, 30, 280)
        ' RPA and RPB share one subject line, and RPM, RPP and RPK share another. Both are placed
        ' at the same spot, so only one ever shows.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("Comunicazione di INIZIO CORSO ai sensi dell'art. 5, Decreto Ministero dei Trasporti del 29/07/2003," _
                                  , myf2, Brushes.Black, 105, 282)
        End If
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
            e.Graphics.DrawString("Comunicazione di INIZIO CORSO ai sensi dell'art. 5, Decreto Dirigenziale del 22/10/2010," _
                                  , myf2, Brushes.Black, 105, 282)
        End If

        ' sTesto stays empty for an unknown code, so nothing visible is drawn on the second
        ' subject line. Example: RPM with tPunti "6" and tOre "10" gives the C.Q.C. goods text
        ' ending "(6 PUNTI/10 ORE)".
        Dim sTesto As String = ""
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            sTesto = "per il RECUPERO dei PUNTI della PATENTE DI GUIDA (" + GeCorsi.tPunti.Text + " PUNTI/" + GeCorsi.tOre.Text + " ORE)"
        End If
        If sTipoCorso = "RPM" Then
            sTesto = "per il RECUPERO dei PUNTI della 'C.Q.C. - Trasporto COSE' (" + GeCorsi.tPunti.Text + " PUNTI/" + GeCorsi.tOre.Text + " ORE)"
        End If
        If sTipoCorso = "RPP" Then
            sTesto = "per il RECUPERO dei PUNTI della 'C.Q.C. - Trasporto PERSONE' (" + GeCorsi.tPunti.Text + " PUNTI/" + GeCorsi.tOre.Text + " ORE)"
        End If
        If sTipoCorso = "RPK" Then
            sTesto = "per il RECUPERO dei PUNTI del 'Certificato Abilitazione Professionale - C.A.P.' (" + GeCorsi.tPunti.Text + " PUNTI/" + GeCorsi.tOre.Text + " ORE)"
        End If
        e.Graphics.DrawString(sTesto, myf2, Brushes.Black, 105, 302)

        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", myf2, Brushes.Black, 30, 400)

        e.Graphics.DrawString("di ____________________________________________________________________________________________ ,", myf2, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", myf2, Brushes.Black, 30, 460)
        ' Licence courses show only the school code, laid over the blank at x 275. The C.Q.C. and
        ' C.A.P. courses print a two-line authorisation block instead.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("codice meccanografico autoscuola  __________", myf2, Brushes.Black, 30, 490)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString, myf7, Brushes.Black, 275, 490)
        End If
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
            e.Graphics.DrawString("cod. autoscuola ______, autorizzazione protocollo N° _____________ rilasciata in data ________________ ", myf2, Brushes.Black, 30, 490)
            e.Graphics.DrawString("da _______________________________________________________________________________________ ", myf2, Brushes.Black, 30, 520)

            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString, myf7, Brushes.Black, 135, 490)
            ' The authorisation data is read from GeCorsi.dgdaticqc using the same row index i as
            ' the school grid, so both grids are expected to keep matching row order.
            e.Graphics.DrawString(GeCorsi.dgdaticqc.Item("protcqc", i).Value.ToString, myf7, Brushes.Black, 370, 490)
            ' The stored value is parsed as a date using the current culture and reprinted as a
            ' short date. If it is empty or not a date, the error is skipped and the field stays
            ' blank.
            e.Graphics.DrawString(CDate(GeCorsi.dgdaticqc.Item("datacqc", i).Value.ToString).ToShortDateString, myf7, Brushes.Black, 590, 490)

            e.Graphics.DrawString(GeCorsi.dgdaticqc.Item("ente", i).Value.ToString, myf7, Brushes.Black, 65, 520)
        End If

        ' The representative, school name and address are drawn in bold over the blanks of the
        ' three label lines printed above at y 400, 430 and 460.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("rappresentante", i).Value.ToString, myf3B, Brushes.Black, 148, 400)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", i).Value.ToString + " " + frmmenu.dAutoscuole.Item("denom2", i).Value.ToString, myf3B, Brushes.Black, 55, 430)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", i).Value.ToString + " " + frmmenu.dAutoscuole.Item("indi", i).Value.ToString + " " + frmmenu.dAutoscuole.Item("ncivico", i).Value.ToString + " -  " + frmmenu.dAutoscuole.Item("citta", i).Value.ToString + " (" + frmmenu.dAutoscuole.Item("prov", i).Value.ToString + ")", myf3B, Brushes.Black, 115, 460)


        ' Moving the origin to (5, 900) and rotating by 270 degrees makes this credit line run
        ' upward along the left edge. ResetTransform must follow, or every later coordinate would
        ' be rotated too.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", myf4, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        ' Centering both ways places "COMUNICA" in the middle of the 740-wide band at y 560.
        srf.Alignment = StringAlignment.Center
        srf.LineAlignment = StringAlignment.Center


        rf6 = New Rectangle(30, 560, 740, 20)
        e.Graphics.DrawString("COMUNICA", myf10, Brushes.Black, rf6, srf)
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            ' The selected list item is appended after the course number and year, for example
            ' "12/2024 - " followed by the item. RPK uses the list's Text instead.
            e.Graphics.DrawString("che verrà avviato il CORSO per il RECUPERO PUNTI della PATENTE  N° " + GeCorsi.ncorso.Text + "/" + GeCorsi.AnnCorso.Text + " - " & GeCorsi.codautos.SelectedItem & ".", myf2, Brushes.Black, 30, 600)
        End If
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Then
            e.Graphics.DrawString("che verrà avviato il CORSO per il RECUPERO PUNTI della C.Q.C., N° " + GeCorsi.ncorso.Text + "/" + GeCorsi.AnnCorso.Text + " - " & GeCorsi.codautos.SelectedItem & ".", myf2, Brushes.Black, 30, 600)
        End If
        If sTipoCorso = "RPK" Then
            e.Graphics.DrawString("che verrà avviato il CORSO per il RECUPERO PUNTI del C.A.P., N° " + GeCorsi.ncorso.Text + "/" + GeCorsi.AnnCorso.Text + " - " + GeCorsi.codautos.Text + ".", myf2, Brushes.Black, 30, 600)
        End If
        e.Graphics.DrawString("Il corso inizierà il _________ e terminerà il _________ ed avrà una durata complessiva di ______  ore.", myf2, Brushes.Black, 30, 630)
        ' The hours, start date and end date are laid over the three blanks of the line above at x
        ' 600, 147 and 307.
        e.Graphics.DrawString(GeCorsi.tOre.Text, myf3B, Brushes.Black, 600, 630)   'ore complessive del corso
        e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, myf3B, Brushes.Black, 147, 630)
        e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, myf3B, Brushes.Black, 307, 630)

        e.Graphics.DrawString(GeCorsi.txtLuogoT.Text, myf3B, Brushes.Black, 160, 660)
        e.Graphics.DrawString("Il corso si terrà in  _____________________________________________________________________________", myf2, Brushes.Black, 30, 660)

        e.Graphics.DrawString("ed il Responsabile è __________________________________________________________________________.", myf2, Brushes.Black, 30, 690)
        e.Graphics.DrawString(GeCorsi.txtRespCorso.Text, myf3B, Brushes.Black, 170, 690)


        ' The teacher text is split on commas to decide between the singular and plural layouts.
        ' "A, B" gives a second entry "B", so the plural layout is used. A single name, an empty
        ' box or "A," (second entry empty) gives the singular layout.
        Dim aInsegn() As String = GeCorsi.txtDocenti.Text.Split(",")
        Dim docs2We As String = ""
        If aInsegn.Count = 1 Then
            Dim d0 As String = aInsegn(0).TrimEnd()
            docs2We = ""
        Else
            Dim d0 As String = aInsegn(0).TrimEnd()
            docs2We = aInsegn(1).TrimStart()
        End If


        ' Switching back to near alignment makes the teacher text start at the rectangle's
        ' top-left corner.
        srf.Alignment = StringAlignment.Near
        srf.LineAlignment = StringAlignment.Near
        ' In the plural layout the full comma list wraps inside a 60-high rectangle that starts at
        ' x 155. That is enough room for the three underscore rows at y 720, 738 and 756.
        If docs2We.Trim <> "" Then
            e.Graphics.DrawString("I docenti saranno ______________________________________________________________________________", myf2, Brushes.Black, 30, 720)
            e.Graphics.DrawString("______________________________________________________________________________", myf2, Brushes.Black, 140, 738)
            e.Graphics.DrawString("______________________________________________________________________________", myf2, Brushes.Black, 140, 756)
            rf6 = New Rectangle(155, 720, e.PageBounds.Width - 160, 60)
            e.Graphics.DrawString(GeCorsi.txtDocenti.Text, myf7, Brushes.Black, rf6, srf)

        Else
            ' In the singular layout the text gets a single 20-high line starting at x 140 over
            ' the one blank.
            rf6 = New Rectangle(140, 720, e.PageBounds.Width - 70, 20)
            e.Graphics.DrawString(GeCorsi.txtDocenti.Text, myf7, Brushes.Black, rf6, srf)
            e.Graphics.DrawString("Il docente sarà ______________________________________________________________________________", myf2, Brushes.Black, 30, 720)
        End If


        e.Graphics.DrawString("Si allegano alla presente comunicazione: ", myf2, Brushes.Black, 30, 805)
        e.Graphics.DrawString("'CALENDARIO CORSO'  riportante date e orari delle lezioni. ", myf2, Brushes.Black, 30, 835)
        ' The attachment list line changes with the course code; an unknown code prints only the
        ' calendar line.
        If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
            e.Graphics.DrawString("'ELENCO PARTECIPANTI'  riportante n° registro, categoria e numero patente posseduti.", myf2, Brushes.Black, 30, 865)
        End If
        If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Then
            e.Graphics.DrawString("'ELENCO PARTECIPANTI'  riportante n° registro, tipo e numero C.Q.C. posseduti.", myf2, Brushes.Black, 30, 865)
        End If
        If sTipoCorso = "RPK" Then
            e.Graphics.DrawString("'ELENCO PARTECIPANTI'  riportante n° registro, tipo e numero C.A.P. posseduti.", myf2, Brushes.Black, 30, 865)
        End If

        e.Graphics.DrawString("Luogo e data _________________________________", myf2, Brushes.Black, 35, 1034)
        ' The place is the school's city, read with the same shifted list index, followed by
        ' today's date in the current culture's short format.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("citta", GeCorsi.codautos.SelectedIndex - 1).Value & "  " & Now.ToShortDateString, myf8, Brushes.Black, 130, 1032)

        e.Graphics.DrawString("___________________________________", myf2, Brushes.Black, 490, 1030)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", myf2, Brushes.Black, 520, 950)

        ' All seventeen fonts and the pen are disposed here. Only some of the variables are set to
        ' Nothing afterwards, which changes nothing since they go out of scope when the function
        ' returns.
        myf4.Dispose()
        myf3.Dispose()
        myf.Dispose()
        myf1.Dispose()
        myf5.Dispose()
        myf3B.Dispose()
        myf6.Dispose()
        myf9.Dispose()
        myf10.Dispose()
        myf11.Dispose()
        myf2I.Dispose()
        myf3I.Dispose()
        myfBar.Dispose()
        myf2B.Dispose()
        myf2.Dispose()
        myf7.Dispose()
        myf8.Dispose()
        myp.Dispose()



        myf4 = Nothing
        myf3 = Nothing
        myf = Nothing
        myf1 = Nothing
        myf5 = Nothing
        myf3B = Nothing
        myf6 = Nothing
        myf9 = Nothing
        myf10 = Nothing
        myf11 = Nothing
        Return e

    End Function

End Module
