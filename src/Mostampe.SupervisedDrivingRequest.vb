' Draws the contents of printed pages onto the Graphics of a PrintPageEventArgs. richguiacc lays
' out an application form for a supervised-driving authorization, filling in the recipient office,
' the tutor's data and the minor's data from the controls of iscrGUIACC and from the
' driving-school grid on frmmenu. stampCFnorm writes the fields of a caller-supplied form onto a
' fiscal-code card image loaded from disk. Both functions draw at fixed coordinates and return the
' same event args they received. Both start with On Error Resume Next, so a failing statement is
' skipped and drawing carries on with the next line.
Option Explicit On

Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Text

Partial Module Mostampe

    ''' <summary>
    ''' Fonts, the pen and the StringFormat are created for this call and disposed before returning.
    ''' The function ends with HasMorePages set to True, so the print loop raises another PrintPage
    ''' event after this page.
    ''' </summary>
    Function richguiacc(e As PrintPageEventArgs) As PrintPageEventArgs
        ' If a control is empty or an index is out of range, only that statement is dropped and
        ' the rest of the page is still drawn.
        On Error Resume Next
        Dim c9 As New Font("Times New Roman", 7)
        Dim cf As New Font("Times New Roman", 8)
        Dim cg As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim ch As New Font("Times New Roman", 11, FontStyle.Italic)

        Dim ci As New Font("Times New Roman", 9)
        Dim cj As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim ck As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim cl As New Font("Times New Roman", 16, FontStyle.Bold)
        Dim cm As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim cn As New Font("Times New Roman", 30, FontStyle.Bold)

        Dim co As New Font("Times New Roman", 11)
        Dim cp As New Font("Times New Roman", 10)
        Dim cq As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim cr As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim cs As New Font("Times New Roman", 13)
        Dim ct As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim cu As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim cv As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)


        Dim cw As Pen = New Pen(Color.Black, 0.5F)

        Dim cx As New Rectangle(30, 10, 740, 20)
        ' The same StringFormat is reused three ways: centred for the titles, then far/near for
        ' the right-aligned address block, then centred again for the CHIEDE heading.
        Dim cy As New StringFormat()
        cy.Alignment = StringAlignment.Center
        cy.LineAlignment = StringAlignment.Center

        cx = New Rectangle(30, 10, 740, 20)
        e.Graphics.DrawString("ISTANZA PER IL RILASCIO DELL'AUTORIZZAZIONE ALLA 'GUIDA ACCOMPAGNATA' ", cr, Brushes.Black, cx, cy)
        cx = New Rectangle(30, 30, 740, 20)
        e.Graphics.DrawString("Art. 115, comma 1-bis del Codice della Strada", cs, Brushes.Black, cx, cy)

        cy.Alignment = StringAlignment.Far
        cy.LineAlignment = StringAlignment.Near
        cx = New Rectangle(30, 90, 740, 20)

        ' Index 0 of codautos counts as no school selected, so the grid row is SelectedIndex - 1;
        ' for example, SelectedIndex 3 reads row 2 of dAutoscuole. With no school, the third
        ' address line is left blank.
        If iscrGUIACC.codautos.SelectedIndex > 0 Then

            ' When the school's pref column holds "GO", a fixed three-line regional office header
            ' is printed instead of the provincial office header and its uffcomp value.
            If frmmenu.dAutoscuole("pref", iscrGUIACC.codautos.SelectedIndex - 1).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Giulia", cq, Brushes.Black, cx, cy)
                cx = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", cq, Brushes.Black, cx, cy)
                cx = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", cq, Brushes.Black, cx, cy)

            Else

                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", cq, Brushes.Black, cx, cy)

                cx = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", cq, Brushes.Black, cx, cy)
                cx = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString(frmmenu.dAutoscuole("uffcomp", iscrGUIACC.codautos.SelectedIndex - 1).Value.ToString, ct, Brushes.Black, cx, cy)

            End If
        Else
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", cq, Brushes.Black, cx, cy)

            cx = New Rectangle(30, 108, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", cq, Brushes.Black, cx, cy)

        End If

        e.Graphics.DrawString("Il/La sottoscritto/a ", cp, Brushes.Black, 35, 300)

        ' A staestT index above 0 means a foreign birth state is selected. In that case the blank
        ' line has no Prov. field, and the place is printed as locality followed by the state in
        ' parentheses.
        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", cp, Brushes.Black, 35, 330)
        Else
            e.Graphics.DrawString("nato/a a _______________________________________________________________________ Prov. ( _____ ) il ____________", cp, Brushes.Black, 35, 330)

        End If

        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            ' If the foreign locality is blank, only the state name is printed.
            If Trim(iscrGUIACC.loceT.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.loceT.Text & " (" & iscrGUIACC.staestT.SelectedItem & ")", ck, Brushes.Black, 91, 330)
            Else

                e.Graphics.DrawString(iscrGUIACC.staestT.SelectedItem, ck, Brushes.Black, 91, 330)

            End If

        Else

            If iscrGUIACC.locnT.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.locnT.Text, ck, Brushes.Black, 91, 330)
            End If

            ' Province index 0 counts as none; a selected province is printed at x=625, over the
            ' Prov. blank.
            If iscrGUIACC.provnT.SelectedIndex > 0 Then
                e.Graphics.DrawString(iscrGUIACC.provnT.SelectedItem, ck, Brushes.Black, 625, 330)
            End If

        End If

        ' This rule is the underline for the name drawn at (145,300), because the "Il/La
        ' sottoscritto/a" text has no underscores of its own.
        e.Graphics.DrawLine(cw, 150, 314, 760, 314)

        e.Graphics.DrawString(iscrGUIACC.nomgen.Text, ck, Brushes.Black, 145, 300)

        ' The comparison is against the text of an empty date mask, so only an entered date is
        ' printed at x=695, over the "il" blank.
        If iscrGUIACC.Tnatoil.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.Tnatoil.MyDate.Text, ck, Brushes.Black, 695, 330)
        End If

        '--------------------------------------------------------------------TUTOR

        Dim sh As New Rectangle(130, 360, 15, 15)

        ' There are two 15x15 boxes, at x=130 and x=300. The X is drawn 3 units left of and 5
        ' units above each box so the 16pt glyph sits inside it.
        e.Graphics.DrawRectangle(Pens.Black, sh)

        sh = New Rectangle(300, 360, 15, 15)
        e.Graphics.DrawRectangle(Pens.Black, sh)

        e.Graphics.DrawString("in qualità di :", cp, Brushes.Black, 35, 360)
        e.Graphics.DrawString("GENITORE", cp, Brushes.Black, 155, 360)
        e.Graphics.DrawString("LEGALE RAPPRESENTANTE", cp, Brushes.Black, 325, 360)

        ' Because of ElseIf, at most one box is marked; gentut1 wins if both are checked.
        If iscrGUIACC.gentut1.Checked Then
            e.Graphics.DrawString("X", cl, Brushes.Black, 127, 355)
        ElseIf iscrGUIACC.gentut2.Checked Then
            e.Graphics.DrawString("X", cl, Brushes.Black, 297, 355)
        End If
        'di
        If iscrGUIACC.SESSO.SelectedItem = "DONNA" Then
            ' Only the value "DONNA" gives the feminine "nata"; any other value, or no selection,
            ' gives "nato".
            e.Graphics.DrawString("di ", cp, Brushes.Black, 35, 390)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", cp, Brushes.Black, 35, 420)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", cp, Brushes.Black, 35, 420)

            End If

        Else

            e.Graphics.DrawString("di ", cp, Brushes.Black, 35, 390)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", cp, Brushes.Black, 35, 420)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", cp, Brushes.Black, 35, 420)
            End If
        End If

        ' This repeats the tutor's birthplace logic for the minor, using the STAEST, Loce, Locn
        ' and PROVN controls, 90 units lower at y=420.
        If iscrGUIACC.STAEST.SelectedIndex > 0 Then
            If Trim(iscrGUIACC.Loce.Text) <> "" Then
                e.Graphics.DrawString(iscrGUIACC.Loce.Text & " (" & iscrGUIACC.STAEST.SelectedItem & ")", ck, Brushes.Black, 91, 420)
            Else

                e.Graphics.DrawString(iscrGUIACC.STAEST.SelectedItem, ck, Brushes.Black, 91, 420)

            End If

        Else

            If iscrGUIACC.Locn.Text <> "" Then
                e.Graphics.DrawString(iscrGUIACC.Locn.Text, ck, Brushes.Black, 91, 420)
            End If

            If iscrGUIACC.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(iscrGUIACC.PROVN.SelectedItem, ck, Brushes.Black, 625, 420)
            End If

        End If

        e.Graphics.DrawLine(cw, 70, 404, 760, 404)

        e.Graphics.DrawString("residente in _______________________________________________________________________________  prov. ( ______ )", cp, Brushes.Black, 35, 450)
        e.Graphics.DrawString("indirizzo ", cp, Brushes.Black, 35, 480)
        e.Graphics.DrawLine(cw, 91, 494, 760, 494)

        ' Translating to (5,650) and rotating by 270 degrees makes the text run bottom-to-top
        ' along the left margin. ResetTransform restores normal coordinates for everything drawn
        ' afterwards.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", c9, Brushes.Black, 7, 7)

        e.Graphics.ResetTransform()

        ' The minor's surname and name go on the "di" line at x=123, above the rule drawn at
        ' y=404.
        e.Graphics.DrawString(iscrGUIACC.cog.Text & "  " & iscrGUIACC.Nom.Text, ck, Brushes.Black, 123, 390)

        If iscrGUIACC.datn.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.datn.MyDate.Text, ck, Brushes.Black, 695, 420)
        End If
        If Trim(iscrGUIACC.Locr.Text) <> "" Then
            e.Graphics.DrawString((Trim(iscrGUIACC.Locr.Text)), ck, Brushes.Black, 110, 450)
        End If
        If iscrGUIACC.PROVR.SelectedIndex > 0 Then
            e.Graphics.DrawString(iscrGUIACC.PROVR.SelectedItem, ck, Brushes.Black, 720, 450)
        End If


        ' The street type, street and house number are joined with two spaces each, so empty parts
        ' still leave gaps in the printed line.
        e.Graphics.DrawString(Trim(iscrGUIACC.Topr.Text) & "  " & Trim(iscrGUIACC.Indr.Text) & "  " & Trim(iscrGUIACC.NCIVR.Text), ck, Brushes.Black, 100, 480)

        e.Graphics.DrawString("titolare della patente di guida n. _______________  rilasciata il ____________ con abilitazioni ________________________________", cp, Brushes.Black, 35, 510)
        e.Graphics.DrawString(iscrGUIACC.npatposs.Text, ck, Brushes.Black, 220, 510)

        If iscrGUIACC.emiss.MyDate.Text <> "  /  /    " Then
            e.Graphics.DrawString(iscrGUIACC.emiss.MyDate.Text, ck, Brushes.Black, 400, 510)
        End If

        e.Graphics.DrawString(iscrGUIACC.abiposs.Text, ck, Brushes.Black, 580, 510)


        ' Alignment goes back to centred for the CHIEDE heading.
        cy.Alignment = StringAlignment.Center
        cy.LineAlignment = StringAlignment.Center
        cx = New Rectangle(30, 540, 740, 20)
        e.Graphics.DrawString("CHIEDE", ck, Brushes.Black, cx, cy)


        e.Graphics.DrawString("il rilascio dell'autorizzazione alla 'GUIDA ACCOMPAGNATA' di cui all'art. 115, comma 1-bis del Codice della Strada", co, Brushes.Black, 35, 570)
        e.Graphics.DrawString("in favore del minore suindicato.", co, Brushes.Black, 35, 590)


        e.Graphics.DrawString("Il/La sottoscritto/a è consapevole delle sanzioni penali previste dall'art. 76 del DPR del 28 dicembre 2000, n. 445", co, Brushes.Black, 35, 630)
        e.Graphics.DrawString("per falsità in atti e dichiarazioni mendaci.", co, Brushes.Black, 35, 650)


        e.Graphics.DrawString("Data ___________________________", co, Brushes.Black, 35, 950)


        e.Graphics.DrawString("FIRMA del TUTORE ________________________________", co, Brushes.Black, 400, 750)
        e.Graphics.DrawString("FIRMA del MINORE ________________________________", co, Brushes.Black, 400, 800)

        ' HasMorePages is set to True regardless of any input.
        e.HasMorePages = True

        ' Disposing releases the GDI handles for the fonts, the pen and the format.
        c9.Dispose()
        cf.Dispose()
        ci.Dispose()
        cj.Dispose()
        cp.Dispose()

        ck.Dispose()
        cq.Dispose()
        ct.Dispose()
        cu.Dispose()
        cv.Dispose()
        cg.Dispose()
        ch.Dispose()
        cl.Dispose()
        cm.Dispose()
        cn.Dispose()
        co.Dispose()
        cr.Dispose()
        cs.Dispose()
        cw.Dispose()
        cy.Dispose()

        c9 = Nothing
        cf = Nothing
        ci = Nothing
        cj = Nothing
        cp = Nothing

        ck = Nothing
        cq = Nothing
        ct = Nothing
        cu = Nothing
        cv = Nothing

        Return e
    End Function
    ''' <summary>
    ''' formcall is typed as Object, so its members are resolved at run time. Any form exposing
    ''' STAEST, Locn, PROVN, Codf, cog, nom, sesso and datn can be passed in. A missing member
    ''' raises an error, which On Error Resume Next skips. This function does not set HasMorePages.
    ''' </summary>
    Function stampCFnorm(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        On Error Resume Next

        Dim CC As New Font("Arial Narrow", 13)
        Dim CU As New Font("Arial Narrow", 11)

        Dim CV As Pen = New Pen(Color.Black, 0.5F)
        ' The card image is loaded from the Img folder under posizione2 and scaled to 350x233 at
        ' (100,150). Every text position below (x 163 to 410, y 257 to 336) falls inside that
        ' area.
        Dim im As Image = Image.FromFile(posizione2 & "\Img\codicefiscale.jpg")
        e.Graphics.DrawImage(im, 100, 150, 350, 233)

        'CODICE FISCALE
        If formcall.STAEST.SelectedIndex > 0 Then
            ' For a foreign birth state, the state name replaces the birthplace and "EE" fills the
            ' province slot.
            e.Graphics.DrawString(formcall.STAEST.SelectedItem, CU, Brushes.Black, 163, 317)

            e.Graphics.DrawString("EE", CU, Brushes.Black, 213, 336)
        Else

            If formcall.Locn.Text <> "" Then
                e.Graphics.DrawString(formcall.Locn.Text, CU, Brushes.Black, 163, 317)
            End If

            If formcall.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(formcall.PROVN.SelectedItem, CU, Brushes.Black, 163, 336)
            End If

        End If

        Dim CodF As String = ""

        ' Each character is followed by a space to widen the spacing, so "AB1" becomes "A B 1 ".
        ' With empty text the loop runs from 0 to -1, so it never executes and an empty string is
        ' drawn.
        For pos As Object = 0 To formcall.Codf.Text.Length - 1
            CodF = CodF & formcall.codf.text.ToString.Substring(pos, 1) & " "
        Next
        e.Graphics.DrawString(CodF, CC, Brushes.Black, 170, 257)

        e.Graphics.DrawString(formcall.cog.Text, CU, Brushes.Black, 163, 280)
        e.Graphics.DrawString(formcall.nom.Text, CU, Brushes.Black, 163, 298)
        ' "UOMO" prints M and "DONNA" prints F; any other value leaves the sex field empty.
        If formcall.sesso.selecteditem = "UOMO" Then
            e.Graphics.DrawString("M", CU, Brushes.Black, 410, 298)
        End If

        If formcall.sesso.selecteditem = "DONNA" Then
            e.Graphics.DrawString("F", CU, Brushes.Black, 410, 298)
        End If

        ' The birth date is skipped while the mask is empty. Otherwise it is spaced out like the
        ' code, with the slashes spaced too.
        If formcall.datn.mydate.text <> "  /  /    " Then


            Dim cocc As String = ""
            For pos As Object = 0 To formcall.datn.mydate.Text.Length - 1
                cocc = cocc & formcall.datn.mydate.text.ToString.Substring(pos, 1) & " "
            Next
            e.Graphics.DrawString(cocc, CU, Brushes.Black, 310, 336)
        End If


        ' Disposing the image also releases the file, which Image.FromFile keeps open while the
        ' image is alive.
        CC.Dispose()
        CU.Dispose()
        CV.Dispose()
        im.Dispose()

        Return e

    End Function

End Module
