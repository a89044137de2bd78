' Draws a one-page substitute declaration of notoriety onto a print page, taking each filled-in
' value from controls on iscrGUIACC. The declarant's name, birthplace and birth date come from
' nomgen, loceT/locnT, staestT, provnT and Tnatoil. Next a parent or legal-representative box is
' marked. The subject's name, birthplace, birth date and residence then follow from cog, Nom,
' STAEST, Loce, Locn, PROVN, datn and the residence fields. Values are drawn at the coordinates of
' pre-printed underscore lines so they sit on top of them, and a blank input leaves the
' underscores showing.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json


Partial Module Mostampe


    ''' <summary>
    ''' Draws straight onto e.Graphics in page units and returns the same event args, so the caller
    ''' sees HasMorePages set.
    ''' </summary>
    Public Function notorioguiacc(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs
        ' While this is in force, a failing statement, such as a missing selection or a failed
        ' cast, is skipped and drawing goes on with the next line. The page then prints with that
        ' field blank instead of stopping.
        On Error Resume Next
        Dim Font As New Font("Times New Roman", 7)
        Dim Font8 As New Font("Times New Roman", 8)
        Dim Font9 As New Font("Times New Roman", 9)
        Dim Font11 As New Font("Times New Roman", 11)
        Dim Font9b As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim Font10b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim Font11b As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim Font16b As New Font("Times New Roman", 16, FontStyle.Bold)
        Dim Font10 As New Font("Times New Roman", 10)
        Dim Font13b As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim Font13bu As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim pen As New Pen(Color.Black, 0.5F)
        e.Graphics.DrawString("DICHIARAZIONE SOSTITUTIVA DELL'ATTO DI NOTORIETA'", Font13b, Brushes.Black, 135, 50)
        e.Graphics.DrawString("(Art. 47 del D.P.R. 28 dicembre 2000, n.445)", Font10b, Brushes.Black, 245, 70)
        e.Graphics.DrawString("(resa ai fini dell' art. 5 co. 2 lett. d, DM 213 del 11/11/2011)", Font9, Brushes.Black, 235, 90)
        e.Graphics.DrawString("Il/La sottoscritto/a ", Font10, Brushes.Black, 35, 170)
        ' A SelectedIndex above zero is treated as a foreign state being chosen, which uses the
        ' template without a Prov. slot. Index 0 uses the Italian layout. The same test on STAEST
        ' drives the subject's block further down.
        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            e.Graphics.DrawString("nato/a a ____________________________________________________________________________________ il ____________", Font10, Brushes.Black, 35, 210)
        Else
            e.Graphics.DrawString("nato/a a _______________________________________________________________________ Prov. ( _____ ) il ____________", Font10, Brushes.Black, 35, 210)
        End If
        If iscrGUIACC.staestT.SelectedIndex > 0 Then
            If Trim(DirectCast(iscrGUIACC.loceT, TextBox).Text) <> "" Then
                ' The locality is printed with the state in brackets starting at x 91, just past
                ' "nato/a a". For example, "Paris" with "FRANCE" gives "Paris (FRANCE)". If the
                ' locality is blank after trimming, only the state is printed.
                e.Graphics.DrawString(DirectCast(iscrGUIACC.loceT, TextBox).Text & " (" & iscrGUIACC.staestT.SelectedItem & ")", Font10b, Brushes.Black, 91, 210)
            Else
                e.Graphics.DrawString(iscrGUIACC.staestT.SelectedItem, Font10b, Brushes.Black, 91, 210)
            End If
        Else
            If DirectCast(iscrGUIACC.locnT, TextBox).Text <> "" Then e.Graphics.DrawString(DirectCast(iscrGUIACC.locnT, TextBox).Text, Font10b, Brushes.Black, 91, 210)
            ' The province is printed at x 625, where the "Prov. ( _____ )" gap falls in the
            ' Italian template. Index 0 is taken as no province chosen.
            If iscrGUIACC.provnT.SelectedIndex > 0 Then e.Graphics.DrawString(iscrGUIACC.provnT.SelectedItem, Font10b, Brushes.Black, 625, 210)
        End If

        ' Underline for the declarant's name, drawn just below the y 170 text row.
        e.Graphics.DrawLine(pen, 150, 184, 760, 184)

        Dim rect As Rectangle
        Dim sf As New StringFormat

        ' Moves the origin to the bottom-left margin and turns it 270 degrees, so the credit line
        ' reads upward along the left edge.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by Northwind Software", Font, Brushes.Black, 7, 7)
        ' The reset must come before any further drawing, or every later coordinate would be read
        ' in the rotated frame.
        e.Graphics.ResetTransform()
        e.Graphics.DrawString(DirectCast(iscrGUIACC.nomgen, TextBox).Text, Font10b, Brushes.Black, 145, 170)
        ' "  /  /    " is the masked box's empty text, so an unset date leaves the blank at x 695
        ' untouched.
        If iscrGUIACC.Tnatoil.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(iscrGUIACC.Tnatoil.MyDate.Text, Font10b, Brushes.Black, 695, 210)

        rect = New Rectangle(30, 240, 740, 20)
        ' sf centres text both ways inside rect and is reused for the "DICHIARA DI ESSERE"
        ' heading.
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString("CONSAPEVOLE", Font11b, Brushes.Black, rect, sf)

        e.Graphics.DrawString("delle sanzioni penali richiamate dall'art 76 del DPR 28 dicembre 2000 n. 445 in caso di dichiarazioni mendaci ", Font11, Brushes.Black, 35, 270)
        e.Graphics.DrawString("e di formazione ed uso di atti falsi", Font11, Brushes.Black, 35, 290)

        rect = New Rectangle(30, 320, 740, 20)
        e.Graphics.DrawString("DICHIARA DI ESSERE", Font11b, Brushes.Black, rect, sf)
        ' These 15-pixel boxes line up with the GENITORE and LEGALE RAPPRESENTANTE rows. The X is
        ' drawn 3 px left and 5 px above each box so the bold 16 pt glyph lands inside it.
        rect = New Rectangle(35, 360, 15, 15)
        e.Graphics.DrawRectangle(Pens.Black, rect)
        rect = New Rectangle(35, 410, 15, 15)
        e.Graphics.DrawRectangle(Pens.Black, rect)
        ' At most one mark is drawn: gentut1 takes precedence, and with neither checked both boxes
        ' stay empty.
        If iscrGUIACC.gentut1.Checked Then
            e.Graphics.DrawString("X", Font16b, Brushes.Black, 32, 355)
        ElseIf iscrGUIACC.gentut2.Checked Then
            e.Graphics.DrawString("X", Font16b, Brushes.Black, 32, 405)
        End If
        e.Graphics.DrawString("GENITORE", Font10, Brushes.Black, 60, 360)
        e.Graphics.DrawString("LEGALE RAPPRESENTANTE giusto provvedimento emesso da :", Font10, Brushes.Black, 60, 410)
        e.Graphics.DrawString(" ______________________________________________________________________ il ____________", Font10, Brushes.Black, 60, 430)

        ' Only the exact item "DONNA" selects the feminine "nata"; any other selection, or none,
        ' prints "nato".
        If iscrGUIACC.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("di ", Font10, Brushes.Black, 35, 480)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", Font10, Brushes.Black, 35, 510)
            Else
                e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", Font10, Brushes.Black, 35, 510)

            End If
        Else
            e.Graphics.DrawString("di ", Font10, Brushes.Black, 35, 480)
            If iscrGUIACC.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", Font10, Brushes.Black, 35, 510)
            Else
                e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", Font10, Brushes.Black, 35, 510)

            End If
        End If
        ' Uses the same foreign/Italian choice as the declarant block, shifted 300 px down to y
        ' 510 and read from the subject's controls.
        If iscrGUIACC.STAEST.SelectedIndex > 0 Then
            If Trim(DirectCast(iscrGUIACC.Loce, TextBox).Text) <> "" Then
                e.Graphics.DrawString(DirectCast(iscrGUIACC.Loce, TextBox).Text & " (" & iscrGUIACC.STAEST.SelectedItem & ")", Font10b, Brushes.Black, 91, 510)
            Else
                e.Graphics.DrawString(iscrGUIACC.STAEST.SelectedItem, Font10b, Brushes.Black, 91, 510)
            End If
        Else
            If DirectCast(iscrGUIACC.Locn, TextBox).Text <> "" Then e.Graphics.DrawString(DirectCast(iscrGUIACC.Locn, TextBox).Text, Font10b, Brushes.Black, 91, 510)
            If iscrGUIACC.PROVN.SelectedIndex > 0 Then e.Graphics.DrawString(iscrGUIACC.PROVN.SelectedItem, Font10b, Brushes.Black, 625, 510)
        End If
        e.Graphics.DrawLine(pen, 70, 494, 760, 494)
        e.Graphics.DrawString("residente in _______________________________________________________________________________  prov. ( ______ )", Font10, Brushes.Black, 35, 540)
        e.Graphics.DrawString("indirizzo ", Font10, Brushes.Black, 35, 570)
        e.Graphics.DrawLine(pen, 91, 584, 760, 584)

        ' Surname and first name are joined by two spaces, starting at x 123 just after "di".
        e.Graphics.DrawString(DirectCast(iscrGUIACC.cog, TextBox).Text & "  " & DirectCast(iscrGUIACC.Nom, TextBox).Text, Font10b, Brushes.Black, 123, 480)
        If iscrGUIACC.datn.MyDate.Text <> "  /  /    " Then e.Graphics.DrawString(iscrGUIACC.datn.MyDate.Text, Font10b, Brushes.Black, 695, 510)
        If Trim(DirectCast(iscrGUIACC.Locr, TextBox).Text) <> "" Then e.Graphics.DrawString(Trim(DirectCast(iscrGUIACC.Locr, TextBox).Text), Font10b, Brushes.Black, 110, 540)
        If iscrGUIACC.PROVR.SelectedIndex > 0 Then e.Graphics.DrawString(iscrGUIACC.PROVR.SelectedItem, Font10b, Brushes.Black, 720, 540)

        ' Street type, street name and house number are each trimmed and joined by two spaces, so
        ' the separators remain even when parts are empty.
        e.Graphics.DrawString(Trim(DirectCast(iscrGUIACC.Topr, TextBox).Text) & "  " & Trim(DirectCast(iscrGUIACC.Indr, TextBox).Text) & "  " & Trim(DirectCast(iscrGUIACC.NCIVR, TextBox).Text), Font10b, Brushes.Black, 100, 570)
        e.Graphics.DrawString("Si allega fotocopia del documento di identità del richiedente", Font11, Brushes.Black, 100, 620)

        e.Graphics.DrawString("DATA _________________ ", Font10, Brushes.Black, 35, 800)
        e.Graphics.DrawString("firma del dichiarante (leggibile)", Font10, Brushes.Black, 465, 815)
        e.Graphics.DrawString("________________________________ ", Font10, Brushes.Black, 450, 800)
        ' Setting this to False ends the print job after this single page.
        e.HasMorePages = False
        ' Fonts and pens hold GDI resources, so they are released as soon as drawing is finished.
        Font.Dispose()
        Font8.Dispose()
        Font9.Dispose()
        Font9b.Dispose()
        Font10.Dispose()
        Font10b.Dispose()
        Font13b.Dispose()
        Font13bu.Dispose()
        Font11.Dispose()
        Font11b.Dispose()
        Font16b.Dispose()
        pen.Dispose()
        sf.Dispose()
        Font = Nothing
        Font8 = Nothing
        Font9 = Nothing
        Font9b = Nothing
        Font10 = Nothing
        Font10b = Nothing
        Font13b = Nothing
        Font13bu = Nothing


        Return e
    End Function



End Module
