' Draws one printed page of a form that designates the companions for supervised driving of a
' minor. Every value comes from controls on the iscrGUIACC form, and the addressee comes from the
' frmmenu.dAutoscuole grid. It is meant to be called with the PrintPageEventArgs of a print event:
' it draws on e.Graphics at fixed coordinates and returns the same object with HasMorePages set.
' Each section first prints a label or an underscore template, then overlays the entered values at
' hard-coded x,y positions on the same text line, so moving a template means moving its overlays
' too. On Error Resume Next makes a failing statement simply skip its drawing.
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Drawing
Partial Module Mostampe

    Public Function designaguiacc(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs

        ' Any runtime error, such as an index outside dAutoscuole or an unset control, is ignored
        ' and execution continues with the next statement. A bad field therefore leaves a blank on
        ' the page instead of aborting the print, and the disposal block at the end still runs.
        On Error Resume Next

        ' Font names do not follow their sizes. For example printFont12gra is 10pt regular and
        ' carries the printed labels and templates, while printFont11gra is 10pt bold and carries
        ' the values filled in over those templates.
        Dim printFont9su As New Font("Times New Roman", 7)
        Dim printFont10su As New Font("Times New Roman", 8)
        Dim printFont10 As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim printFont11 As New Font("Times New Roman", 11, FontStyle.Italic)

        Dim printFont10nor As New Font("Times New Roman", 9)
        Dim printFont10nos As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim printFont11gra As New Font("Times New Roman", 10, FontStyle.Bold)

        Dim printFont18 As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim printFont22 As New Font("Times New Roman", 30, FontStyle.Bold)

        Dim printFont12 As New Font("Times New Roman", 11)
        Dim printFont12gra As New Font("Times New Roman", 10)
        Dim printFont13 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim printFont13bold As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim printFontcross As New Font("Times New Roman", 16, FontStyle.Bold)

        Dim printFont13under As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)

        Dim printFontTit As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim printFontTit2 As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        ' This thin 0.5 pen draws the standalone rules under the name fields, which have no
        ' underscore template of their own.
        Dim pens As New Pen(Color.Black, 0.5)
        Dim rectF1 As New Rectangle(30, 10, 740, 20)
        ' This single StringFormat is reused throughout. It is centred for the titles, switched to
        ' right/top alignment for the addressee block, then set back to centred for the DESIGNA
        ' heading.
        Dim strFormat As New StringFormat

        strFormat.Alignment = StringAlignment.Center
        strFormat.LineAlignment = StringAlignment.Center

        rectF1 = New Rectangle(30, 10, 740, 20)
        e.Graphics.DrawString("DESIGNAZIONE DEGLI ACCOMPAGNATORI PER LA GUIDA ACCOMPAGNATA", printFont13bold, Brushes.Black, rectF1, strFormat)
        rectF1 = New Rectangle(30, 30, 740, 20)
        e.Graphics.DrawString("Art. 5 co. 1, DM 213 del 11/11/2011", printFont13bold, Brushes.Black, rectF1, strFormat)
        ' Far alignment pushes the addressee lines against the right edge of the 740-wide
        ' rectangle, which ends at x 770. Near puts them at the top of each 20-high box.
        strFormat.Alignment = StringAlignment.Far
        strFormat.LineAlignment = StringAlignment.Near

        rectF1 = New Rectangle(30, 90, 740, 20)
        ' SelectedIndex 0 counts as no school chosen. Index i reads row i-1 of dAutoscuole, so the
        ' combo carries one extra leading item; SelectedIndex 3, for example, reads row 2.
        If iscrGUIACC.codautos.SelectedIndex > 0 Then
            ' A school whose "pref" cell is "GO" gets the regional-office addressee on three
            ' lines. Any other school gets the provincial-office wording, with its "uffcomp" value
            ' underlined on the third line at y 126.
            If frmmenu.dAutoscuole("pref", iscrGUIACC.codautos.SelectedIndex - 1).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", printFont13, Brushes.Black, rectF1, strFormat)
                rectF1 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", printFont13, Brushes.Black, rectF1, strFormat)
                rectF1 = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", printFont13, Brushes.Black, rectF1, strFormat)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", printFont13, Brushes.Black, rectF1, strFormat)
                rectF1 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", printFont13, Brushes.Black, rectF1, strFormat)
                rectF1 = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString(CStr(frmmenu.dAutoscuole("uffcomp", iscrGUIACC.codautos.SelectedIndex - 1).Value.ToString), printFont13under, Brushes.Black, rectF1, strFormat)

            End If
        Else
            ' With no school chosen, the third addressee line is left empty, so the office name
            ' must be written by hand.
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", printFont13, Brushes.Black, rectF1, strFormat)
            rectF1 = New Rectangle(30, 108, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", printFont13, Brushes.Black, rectF1, strFormat)
        End If
        ' The X is drawn 3 units left and 5 units above the 15x15 boxes drawn later at (130,360)
        ' and (300,360). This puts the 16pt bold glyph inside the GENITORE or the LEGALE
        ' RAPPRESENTANTE box. If neither option is checked, both boxes stay empty.
        If iscrGUIACC.gentut1.Checked Then
            e.Graphics.DrawString("X", printFontcross, Brushes.Black, 127, 355)
        ElseIf iscrGUIACC.gentut2.Checked Then
            e.Graphics.DrawString("X", printFontcross, Brushes.Black, 297, 355)
        End If

        e.Graphics.DrawString("Il/La sottoscritto/a ", printFont12gra, Brushes.Black, 35, 300)
        ' A foreign birth (staestT above 0) uses the underline template without the "Prov. ( )"
        ' slot. An Italian birth keeps the slot.
        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 330)
        Else
            e.Graphics.DrawString("nato/a a _______________________________________________________________________ Prov. ( _____ ) il ____________", printFont12gra, Brushes.Black, 35, 330)
        End If
        ' For a foreign birth, the locality and the country in parentheses go at x 91; if the
        ' locality is blank, only the country is printed. For example "Lyon" with country
        ' "FRANCIA" gives "Lyon (FRANCIA)". For an Italian birth, the city goes at x 91 and the
        ' province at x 625, inside the "Prov. ( )" slot of the template.
        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.loceT.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.loceT.Text & " (" & iscrGUIACC.staestT.SelectedItem & ")", printFont11gra, Brushes.Black, 91, 330)
            Else
                e.Graphics.DrawString(iscrGUIACC.staestT.SelectedItem, printFont11gra, Brushes.Black, 91, 330)
            End If
        Else
            If iscrGUIACC.locnT.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locnT.Text, printFont11gra, Brushes.Black, 91, 330)

            End If
            If iscrGUIACC.provnT.SelectedIndex > 0 Then
                e.Graphics.DrawString(iscrGUIACC.provnT.SelectedItem, printFont11gra, Brushes.Black, 625, 330)
            End If
        End If
        ' The rule sits 14 units below the name line at y 300, starting at x 150, just past the
        ' "Il/La sottoscritto/a" label.
        e.Graphics.DrawLine(pens, 150, 314, 760, 314)
        e.Graphics.DrawString(iscrGUIACC.nomgen.Text, printFont11gra, Brushes.Black, 145, 300)
        ' The literal "  /  /    " is the date box's text when nothing was typed. Comparing
        ' against it prints a date only when one was entered.
        If iscrGUIACC.Tnatoil.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.Tnatoil.MyDate.Text, printFont11gra, Brushes.Black, 695, 330)
        End If
        Dim boxRect As New Rectangle(130, 360, 15, 15)

        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, boxRect)

        boxRect = New Rectangle(300, 360, 15, 15)

        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, boxRect)


        e.Graphics.DrawString("in qualità di :", printFont12gra, Brushes.Black, 35, 360)
        e.Graphics.DrawString("GENITORE", printFont12gra, Brushes.Black, 155, 360)
        e.Graphics.DrawString("LEGALE RAPPRESENTANTE", printFont12gra, Brushes.Black, 325, 360)

        ' The minor's sex only changes "nata" or "nato" in the template. Anything other than
        ' "DONNA", including no selection, gets the masculine form.
        If iscrGUIACC.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("di ", printFont12gra, Brushes.Black, 35, 390)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 420)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", printFont12gra, Brushes.Black, 35, 420)
            End If
        Else
            e.Graphics.DrawString("di ", printFont12gra, Brushes.Black, 35, 390)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 420)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", printFont12gra, Brushes.Black, 35, 420)
            End If
        End If
        ' Same birthplace logic as for the tutor above, here using the minor's STAEST, Loce, Locn
        ' and PROVN controls on the line at y 420.
        If iscrGUIACC.STAEST.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.Loce.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.Loce.Text & " (" & iscrGUIACC.STAEST.SelectedItem & ")", printFont11gra, Brushes.Black, 91, 420)
            Else
                e.Graphics.DrawString(iscrGUIACC.STAEST.SelectedItem, printFont11gra, Brushes.Black, 91, 420)
            End If
        Else
            If iscrGUIACC.Locn.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.Locn.Text, printFont11gra, Brushes.Black, 91, 420)

            End If
            If iscrGUIACC.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(iscrGUIACC.PROVN.SelectedItem, printFont11gra, Brushes.Black, 625, 420)
            End If
        End If
        e.Graphics.DrawLine(pens, 70, 404, 760, 404)
        e.Graphics.DrawString("residente in _______________________________________________________________________________  prov. ( ______ )", printFont12gra, Brushes.Black, 35, 450)
        e.Graphics.DrawString("indirizzo ", printFont12gra, Brushes.Black, 35, 480)
        e.Graphics.DrawLine(pens, 91, 494, 760, 494)

        ' Translating before rotating makes the 270-degree turn pivot at (5,650). The credit line
        ' then runs bottom-to-top along the left margin, starting about 7 units from that origin.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270) ' ruota la stringa

        e.Graphics.DrawString("Ge.C.A. Future by Example Studio", printFont9su, Brushes.Black, 7, 7)
        ' The reset must come right after the rotated text. Without it, every later DrawString,
        ' such as the minor's name at y 390, would also be rotated and shifted.
        e.Graphics.ResetTransform()


        ' Surname and first name are joined with two spaces onto the "di" line at y 390, starting
        ' just after the label.
        e.Graphics.DrawString(iscrGUIACC.cog.Text & "  " & iscrGUIACC.Nom.Text, printFont11gra, Brushes.Black, 123, 390)
        If iscrGUIACC.datn.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.datn.MyDate.Text, printFont11gra, Brushes.Black, 695, 420)
        End If
        If Trim(iscrGUIACC.Locr.Text) <> "" Then
            e.Graphics.DrawString(Trim(iscrGUIACC.Locr.Text), printFont11gra, Brushes.Black, 110, 450)

        End If
        If iscrGUIACC.PROVR.SelectedIndex > 0 Then
            e.Graphics.DrawString(iscrGUIACC.PROVR.SelectedItem, printFont11gra, Brushes.Black, 720, 450)
        End If
        ' Toponym, street and house number are each trimmed and joined with two spaces. Blank
        ' parts still leave their separators, so an empty street gives four spaces between toponym
        ' and number.
        e.Graphics.DrawString(Trim(iscrGUIACC.Topr.Text) & "  " & Trim(iscrGUIACC.Indr.Text) & "  " & Trim(iscrGUIACC.NCIVR.Text), printFont11gra, Brushes.Black, 100, 480)

        ' The licence line is drawn at y 510. Its number, issue date and class are overlaid at x
        ' 220, 367 and 515 to land on the three underscore runs.
        e.Graphics.DrawString("titolare della patente di guida n. ______________ rilasc. il __________ con abilitaz. _______________________ e della ricevuta", printFont12gra, Brushes.Black, 35, 510)
        e.Graphics.DrawString(iscrGUIACC.npatposs.Text, printFont11gra, Brushes.Black, 220, 510)
        If iscrGUIACC.emiss.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.emiss.MyDate.Text, printFont11gra, Brushes.Black, 367, 510)
        End If

        e.Graphics.DrawString(iscrGUIACC.abiposs.Text, printFont11gra, Brushes.Black, 515, 510)
        e.Graphics.DrawString("dell'istanza di autorizzazione alla guida accompagnata rilasciata da codesto Ufficio il ___________, protocollo ______________", printFont12gra, Brushes.Black, 35, 540)
        If iscrGUIACC.datemi.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.datemi.MyDate.Text, printFont11gra, Brushes.Black, 520, 540)
        End If
        e.Graphics.DrawString(iscrGUIACC.propat.Text, printFont11gra, Brushes.Black, 667, 540)
        ' Back to centred alignment so DESIGNA sits in the middle of the 740-wide band at y 570.
        strFormat.Alignment = StringAlignment.Center
        strFormat.LineAlignment = StringAlignment.Center

        rectF1 = New Rectangle(30, 570, 740, 20)
        e.Graphics.DrawString("DESIGNA", printFont11gra, Brushes.Black, rectF1, strFormat)
        e.Graphics.DrawString("quali accompagnatori del predetto minore ai fini della guida accompagnata di cui all'art. 115 comma 1-bis del Codice della Strada", printFont12gra, Brushes.Black, 35, 600)
        e.Graphics.DrawString("le seguenti persone :", printFont12gra, Brushes.Black, 35, 620)

        e.Graphics.DrawString("Sig./S.ra  ", printFont12gra, Brushes.Black, 35, 650)
        e.Graphics.DrawLine(pens, 90, 664, 760, 664)
        e.Graphics.DrawString(iscrGUIACC.noma1.Text, printFont11gra, Brushes.Black, 91, 650)
        If iscrGUIACC.natoila1.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.natoila1.MyDate.Text, printFont11gra, Brushes.Black, 695, 675)
        End If
        ' Templates and values draw with transparent backgrounds onto the same Graphics. Drawing
        ' this template after the date still shows both, because later text simply prints over
        ' earlier text.
        e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 675)
        If iscrGUIACC.staesta1.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.locea1.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locea1.Text & " (" & iscrGUIACC.staesta1.SelectedItem & ")", printFont11gra, Brushes.Black, 91, 675)
            Else
                e.Graphics.DrawString(iscrGUIACC.staesta1.SelectedItem, printFont11gra, Brushes.Black, 91, 675)
            End If
        Else
            If iscrGUIACC.locna1.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locna1.Text, printFont11gra, Brushes.Black, 91, 675)
            End If
            If iscrGUIACC.provna1.SelectedIndex > 0 Then
                e.Graphics.DrawString("( " & iscrGUIACC.provna1.SelectedItem & ")", printFont11gra, Brushes.Black, 625, 675)
            End If
        End If
        ' The licence number at x 190 and its issue date at x 390 fall on the two underscore runs
        ' of the template drawn just after.
        e.Graphics.DrawString(iscrGUIACC.NPATPOSSA1.Text, printFont11gra, Brushes.Black, 190, 700)
        If iscrGUIACC.EMISSA1.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.EMISSA1.MyDate.Text, printFont11gra, Brushes.Black, 390, 700)
        End If
        e.Graphics.DrawString("titolare della patente n°. ___________________ rilasciata il ____________", printFont12gra, Brushes.Black, 35, 700)

        e.Graphics.DrawString("Sig./S.ra  ", printFont12gra, Brushes.Black, 35, 730)
        e.Graphics.DrawLine(pens, 90, 744, 760, 744)
        e.Graphics.DrawString(iscrGUIACC.noma2.Text, printFont11gra, Brushes.Black, 91, 730)
        If iscrGUIACC.natoila2.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.natoila2.MyDate.Text, printFont11gra, Brushes.Black, 695, 755)
        End If
        ' The second companion repeats the birthplace logic of the first, using the staesta2,
        ' locea2, locna2 and provna2 controls on the line at y 755.
        If iscrGUIACC.staesta2.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.locea2.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locea2.Text & " (" & iscrGUIACC.staesta2.SelectedItem & ")", printFont11gra, Brushes.Black, 91, 755)
            Else
                e.Graphics.DrawString(iscrGUIACC.staesta2.SelectedItem, printFont11gra, Brushes.Black, 91, 755)
            End If
        Else
            If iscrGUIACC.locna2.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locna2.Text, printFont11gra, Brushes.Black, 91, 755)
            End If
            If iscrGUIACC.provna2.SelectedIndex > 0 Then
                e.Graphics.DrawString("( " & iscrGUIACC.provna2.SelectedItem & ")", printFont11gra, Brushes.Black, 625, 755)
            End If
        End If
        e.Graphics.DrawString(iscrGUIACC.NPATPOSSA2.Text, printFont11gra, Brushes.Black, 190, 780)
        If iscrGUIACC.EMISSA2.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.EMISSA2.MyDate.Text, printFont11gra, Brushes.Black, 390, 780)
        End If
        e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 755)

        e.Graphics.DrawString("titolare della patente n°. ___________________ rilasciata il ____________", printFont12gra, Brushes.Black, 35, 780)

        e.Graphics.DrawString("Sig./S.ra  ", printFont12gra, Brushes.Black, 35, 810)
        e.Graphics.DrawLine(pens, 90, 824, 760, 824)
        e.Graphics.DrawString(iscrGUIACC.noma3.Text, printFont11gra, Brushes.Black, 91, 810)
        If iscrGUIACC.natoila3.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.natoila3.MyDate.Text, printFont11gra, Brushes.Black, 695, 835)
        End If
        e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", printFont12gra, Brushes.Black, 35, 835)
        ' The third companion block is the same as the first two, shifted to y 835 for the birth
        ' line and y 860 for the licence line.
        If iscrGUIACC.staesta3.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.locea3.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locea3.Text & " (" & iscrGUIACC.staesta3.SelectedItem & ")", printFont11gra, Brushes.Black, 91, 835)
            Else
                e.Graphics.DrawString(iscrGUIACC.staesta3.SelectedItem, printFont11gra, Brushes.Black, 91, 835)
            End If
        Else
            If iscrGUIACC.locna3.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locna3.Text, printFont11gra, Brushes.Black, 91, 835)
            End If
            If iscrGUIACC.provna3.SelectedIndex > 0 Then
                e.Graphics.DrawString("( " & iscrGUIACC.provna3.SelectedItem & ")", printFont11gra, Brushes.Black, 625, 835)
            End If
        End If
        e.Graphics.DrawString(iscrGUIACC.NPATPOSSA3.Text, printFont11gra, Brushes.Black, 190, 860)
        If iscrGUIACC.EMISSA3.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.EMISSA3.MyDate.Text, printFont11gra, Brushes.Black, 390, 860)
        End If
        e.Graphics.DrawString("titolare della patente n°. ___________________ rilasciata il ____________", printFont12gra, Brushes.Black, 35, 860)

        ' The date line sits at the left at y 1000, below both signature lines at y 910 and 960 on
        ' the right half.
        e.Graphics.DrawString("Data ________________________", printFont12, Brushes.Black, 35, 1000)
        e.Graphics.DrawString("FIRMA del TUTORE _________________________________", printFont12, Brushes.Black, 410, 910)
        e.Graphics.DrawString("FIRMA del MINORE _________________________________", printFont12, Brushes.Black, 410, 960)

        ' Each of the 17 fonts, the pen and the StringFormat created above is disposed here to
        ' release its GDI resources. Brushes.Black and Pens.Black are shared system objects, so
        ' they are not disposed.
        printFont9su.Dispose()
        printFont10su.Dispose()
        printFont10nor.Dispose()
        printFont10nos.Dispose()
        printFont12gra.Dispose()
        printFont11gra.Dispose()
        printFont13.Dispose()
        printFont13under.Dispose()
        printFontTit.Dispose()
        printFontTit2.Dispose()
        printFont10.Dispose()
        printFont11.Dispose()
        printFont18.Dispose()
        printFont22.Dispose()
        printFont12.Dispose()
        printFont13bold.Dispose()
        printFontcross.Dispose()
        pens.Dispose()
        strFormat.Dispose()

        printFont9su = Nothing
        printFont10su = Nothing
        printFont10nor = Nothing
        printFont10nos = Nothing
        printFont12gra = Nothing
        printFont11gra = Nothing
        printFont13 = Nothing
        printFont13under = Nothing
        printFontTit = Nothing
        printFontTit2 = Nothing

        ' HasMorePages is set to True and never to False in this function. Whether printing stops
        ' after this page depends on whoever handles the returned args.
        e.HasMorePages = True
        ' The same event-args object that was passed in is returned, after drawing on it and
        ' setting HasMorePages.
        Return (e)
    End Function

End Module
