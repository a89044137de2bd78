' Draws a one-page Italian preliminary medical-history certificate for a driving licence onto a
' print page, for use from a PrintDocument's PrintPage handler. The function reads the patient's
' sex, name, birth place and date, residence, address and tax code from controls on the late-bound
' caller form. It prints them in bold over pre-drawn blank lines. The rest of the page is fixed
' text: a boxed table of condition rows, each with a SI/NO column and a fill-in line that starts
' just after its prompt, then date, stamp and signature areas. It ends the print job after this
' page, disposes the fonts and pen it created, and returns the same event args.
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Data.OleDb
Imports System.Net.Mail
Imports MySql.Data.MySqlClient

Partial Module Mostampe

    ''' <summary>
    ''' formCall is typed Object, so every member access (SESSO, STAEST, Loce, datn.mydate and the
    ''' rest) is late-bound at run time and needs Option Strict Off. The caller must pass a form
    ''' that exposes controls with exactly these names.
    ''' </summary>
    Function anamnesticonuovo(ByVal e As PrintPageEventArgs, ByVal formCall As Object) As PrintPageEventArgs
        ' With On Error Resume Next, any statement that fails is skipped and drawing continues
        ' with the next one. A failure can come from a missing control on formCall or a Nothing
        ' SelectedItem, and the page still prints, just without that piece.
        On Error Resume Next

        'Per stampare bisogna creare degli oggetti FONT
        Dim myfontPic As New Font("Times New Roman", 7)

        ' Sizes are in points, and the numbers in the variable names don't match them: myfont18 is
        ' 15pt and myfont16 is 13pt. Go by the size argument, not the name.
        Dim myfontPic10 As New Font("Times New Roman", 8)
        Dim myfontPic12 As New Font("Times New Roman", 9)
        Dim myfont12B As New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        Dim myfont18 As New System.Drawing.Font("Times New Roman", 15, FontStyle.Bold)
        Dim myfont18SottoL As New System.Drawing.Font("Times New Roman", 15, FontStyle.Bold Or FontStyle.Underline)
        Dim myfont14B As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        Dim myfont14BSottoL As New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim myfont14 As New System.Drawing.Font("Times New Roman", 10)
        Dim myfont16 As New System.Drawing.Font("Times New Roman", 13)

        Dim myfont18B As New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        Dim myfont13 As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)

        ' This half-width pen is used only for the two underlines under the name and the address
        ' values; the table lines use the shared Pens.Black.
        Dim My_Pen As New Pen(Color.Black, 0.5F)

        ' Coordinates are in the Graphics object's default print units, hundredths of an inch,
        ' from the top-left corner. The layout runs from y 25 down to y 1035, all on one page.
        e.Graphics.DrawString("CERTIFICATO ANAMNESTICO PRELIMINARE PER IL SUCCESSIVO ACCERTAMENTO DELLE", myfont13, Brushes.Black, 45, 25)
        e.Graphics.DrawString("CONDIZIONI PSICOFISICHE PER IL CONSEGUIMENTO DELLA PATENTE DI GUIDA, AI SENSI", myfont13, Brushes.Black, 45, 40)
        e.Graphics.DrawString("DELL'ART. 119, COMMA 3, D.Lgs.285/92 COME MODIFICATO DALLA L. 120/2010", myfont13, Brushes.Black, 45, 55)
        e.Graphics.DrawString("DA REDIGERE DA PARTE DEL MEDICO DI FIDUCIA", myfont14, Brushes.Black, 255, 85)
        e.Graphics.DrawString("Sulla scorta dei dati anamnestici e clinici in mio possesso, SI CERTIFICA CHE", myfontPic12, Brushes.Black, 35, 115)

        ' Only the exact item "DONNA" selects the feminine wording; any other value, including no
        ' selection, gets the masculine form.
        If formCall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("La Signora", myfont14, Brushes.Black, 35, 140)
            ' When STAEST has an item above index 0 selected, the birth line has no "Prov." box.
            ' The same test below decides what text fills the blank.
            If formCall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nata a _________________________________________________________________________________ il _______________", myfont14, Brushes.Black, 35, 165)
            Else
                e.Graphics.DrawString("nata a ____________________________________________________________________ Prov. ( _____ ) il _______________", myfont14, Brushes.Black, 35, 165)
            End If
        Else
            e.Graphics.DrawString("Il Signor ", myfont14, Brushes.Black, 35, 140)
            If formCall.STAEST.SelectedIndex > 0 Then
                e.Graphics.DrawString("nato a _________________________________________________________________________________ il _______________", myfont14, Brushes.Black, 35, 165)
            Else
                e.Graphics.DrawString("nato a ____________________________________________________________________ Prov. ( _____ ) il _______________", myfont14, Brushes.Black, 35, 165)
            End If
        End If

        ' Fills the birth-place blank at x 91. With a STAEST item chosen, it prints Loce followed
        ' by the state in brackets (Loce "X" with state "Y" gives "X (Y)"), or just the state when
        ' Loce is blank. Otherwise it prints Locn, and puts PROVN at x 610 inside the Prov.
        ' brackets.
        If formCall.STAEST.SelectedIndex > 0 Then
            If Trim(formCall.Loce.Text) <> "" Then
                e.Graphics.DrawString(formCall.Loce.Text & " (" & formCall.STAEST.SelectedItem & ")", myfont14B, Brushes.Black, 91, 165)
            Else
                e.Graphics.DrawString(formCall.STAEST.SelectedItem, myfont14B, Brushes.Black, 91, 165)
            End If
        Else
            If formCall.Locn.Text <> "" Then
                e.Graphics.DrawString(formCall.Locn.Text, myfont14B, Brushes.Black, 91, 165)
            End If

            If formCall.PROVN.SelectedIndex > 0 Then
                e.Graphics.DrawString(formCall.PROVN.SelectedItem, myfont14B, Brushes.Black, 610, 165)
            End If
        End If
        ' Underline at y 154 for the name value printed on the "Il Signor"/"La Signora" line,
        ' whose text sits at y 140.
        e.Graphics.DrawLine(My_Pen, 100, 154, 770, 154)

        e.Graphics.DrawString("residente in _______________________________________________________________________________  prov. ( ______ )", myfont14, Brushes.Black, 35, 190)
        e.Graphics.DrawString("indirizzo ", myfont14, Brushes.Black, 35, 215)
        e.Graphics.DrawString("Cod. Fisc. __________________________", myfont14, Brushes.Black, 525, 215)
        e.Graphics.DrawLine(My_Pen, 91, 229, 520, 229)

        ' Translates, then rotates by 270 degrees, so this text runs bottom-to-top along the left
        ' margin near y 650. ResetTransform is required afterwards; without it every later
        ' DrawString would also be rotated and shifted.
        e.Graphics.TranslateTransform(3, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", myfontPic12, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        e.Graphics.DrawString(formCall.cog.Text & "  " & formCall.Nom.Text, myfont14B, Brushes.Black, 123, 140)
        ' "  /  /    " is the text of the empty date mask, so only a typed date is printed, at x
        ' 690 over the "il ____" blank.
        If formCall.datn.mydate.Text <> "  /  /    " Then
            e.Graphics.DrawString(formCall.datn.mydate.Text, myfont14B, Brushes.Black, 690, 165)
        End If
        If Trim(formCall.Locr.Text) <> "" Then
            e.Graphics.DrawString(Trim(formCall.Locr.Text), myfont14B, Brushes.Black, 105, 190)
        End If

        If formCall.PROVR.SelectedIndex > 0 Then
            e.Graphics.DrawString(formCall.PROVR.SelectedItem, myfont14B, Brushes.Black, 725, 190)
        End If

        ' Street type, street name and house number are joined with two spaces between each. The
        ' line is drawn even when all three are blank, which prints only spaces.
        e.Graphics.DrawString(Trim(formCall.Topr.Text) & "  " & Trim(formCall.Indr.Text) & "  " & Trim(formCall.NCIVR.Text), myfont14B, Brushes.Black, 100, 215)
        If Trim(formCall.Codf.Text) <> "" Then
            e.Graphics.DrawString(Trim(formCall.Codf.Text), myfont14B, Brushes.Black, 585, 215)
        End If
        ' Both alternatives ("più/da meno" and "presenta/non presenta") are printed; the doctor
        ' strikes out the one that doesn't apply by hand, as the asterisk note explains.
        e.Graphics.DrawString("da me in cura da più/da meno* di un anno", myfont14B, Brushes.Black, 35, 240)

        e.Graphics.DrawString("presenta/non presenta* pregresse condizioni morbose", myfont14B, Brushes.Black, 35, 260)

        e.Graphics.DrawString(" che possono costituire un rischio attuale per la guida, in riferimento a :  ", myfont14B, Brushes.Black, 35, 280)
        e.Graphics.DrawString("* cancellare la voce che non interessa ", myfontPic10, Brushes.Black, 30, 300)

        ' The table frame spans x 30–775 and y 315–797. The vertical lines at x 699 and 736 bound
        ' the SI and NO columns, and each row is 40 units tall with a separator line at its
        ' bottom.
        Dim oRect As New Rectangle(30, 315, 745, 482)

        e.Graphics.DrawLine(Pens.Black, 699, 315, 699, 797)
        e.Graphics.DrawLine(Pens.Black, 736, 315, 736, 797)


        e.Graphics.DrawString("Apparato CARDIO CIRCOLATORIO ", myfontPic12, Brushes.Black, 35, 320)

        ' Each fill-in line starts right after its measured prompt and ends at x 695, before the
        ' SI column, 13 units below the prompt's top. For example, a prompt measuring 140 wide
        ' drawn at x 35 gives a line from x 175 to 695. The measured string carries a trailing
        ' space, so there is a small gap before the line.
        Dim oSize1 As New SizeF
        oSize1 = e.Graphics.MeasureString("Se SI, specificare diagnosi ", myfontPic12)
        e.Graphics.DrawString("Se SI, specificare diagnosi", myfontPic12, Brushes.Black, 35, 335)
        e.Graphics.DrawLine(Pens.Black, oSize1.Width + 35, 348, 695, 348)

        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 325)
        e.Graphics.DrawLine(Pens.Black, 30, 356, 775, 356)

        e.Graphics.DrawString("DIABETE (mellito) ", myfontPic12, Brushes.Black, 35, 360)
        Dim oSize2 As New SizeF
        ' In this row the measured prompt already contains its own inline SI/NO choice, so the
        ' blank starts after that choice.
        oSize2 = e.Graphics.MeasureString("Se SI, indicare se insulino-dipendente    SI     NO ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize2.Width + 35, 388, 695, 388)
        e.Graphics.DrawString("Se SI, indicare se insulino-dipendente    SI     NO ", myfontPic12, Brushes.Black, 35, 375)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 365)
        e.Graphics.DrawLine(Pens.Black, 30, 396, 775, 396)

        e.Graphics.DrawString("Sistema ENDOCRINO", myfontPic12, Brushes.Black, 35, 400)
        Dim oSize3 As New SizeF
        oSize3 = e.Graphics.MeasureString("Se SI, indicare quali ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize3.Width + 35, 428, 695, 428)
        e.Graphics.DrawString("Se SI, indicare quali ", myfontPic12, Brushes.Black, 35, 415)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 405)
        e.Graphics.DrawLine(Pens.Black, 30, 436, 775, 436)

        e.Graphics.DrawString("Patologie PSICHICHE", myfontPic12, Brushes.Black, 35, 440)
        Dim oSize4 As New SizeF
        oSize4 = e.Graphics.MeasureString("Se SI, specificare diagnosi ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize4.Width + 35, 468, 695, 468)
        e.Graphics.DrawString("Se SI, specificare diagnosi ", myfontPic12, Brushes.Black, 35, 455)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 445)
        e.Graphics.DrawLine(Pens.Black, 30, 476, 775, 476)

        e.Graphics.DrawString("Soffre di EPILESSIA o ha in passato manifestato CRISI EPILETTICHE (o convulsioni)", myfontPic12, Brushes.Black, 35, 480)
        Dim oSize5 As New SizeF
        oSize5 = e.Graphics.MeasureString("Se SI, data dell’ultima crisi e indicare la terapia eseguita ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize5.Width + 35, 508, 695, 508)
        e.Graphics.DrawString("Se SI, data dell’ultima crisi e indicare la terapia eseguita ", myfontPic12, Brushes.Black, 35, 495)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 485)
        e.Graphics.DrawLine(Pens.Black, 30, 516, 775, 516)

        e.Graphics.DrawString("Sitema NEUROLOGICO", myfontPic12, Brushes.Black, 35, 520)
        Dim oSize6 As New SizeF
        oSize6 = e.Graphics.MeasureString("Se SI, specificare diagnosi ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize6.Width + 35, 548, 695, 548)
        e.Graphics.DrawString("Se SI, specificare diagnosi ", myfontPic12, Brushes.Black, 35, 535)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 525)
        e.Graphics.DrawLine(Pens.Black, 30, 556, 775, 556)

        ' This row has no blank line; the doctor crosses out the substances that don't apply.
        e.Graphics.DrawString("Condizioni di dipendenza da ALCOL, DROGHE, SOSTANZE PSICOTROPE ", myfontPic12, Brushes.Black, 35, 560)
        e.Graphics.DrawString("Se SI, cancellare la voce che non interessa", myfontPic12, Brushes.Black, 35, 575)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 565)
        e.Graphics.DrawLine(Pens.Black, 30, 596, 775, 596)

        e.Graphics.DrawString("In terapia con PSICOFARMACI", myfontPic12, Brushes.Black, 35, 600)
        Dim oSize7 As New SizeF
        oSize7 = e.Graphics.MeasureString("Se SI, specificare farmaci e dosi ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize7.Width + 35, 628, 695, 628)
        e.Graphics.DrawString("Se SI, specificare farmaci e dosi ", myfontPic12, Brushes.Black, 35, 615)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 605)
        e.Graphics.DrawLine(Pens.Black, 30, 636, 775, 636)

        e.Graphics.DrawString("Sussistono malattie del SANGUE", myfontPic12, Brushes.Black, 35, 640)
        e.Graphics.DrawString("Se SI, specificare diagnosi ", myfontPic12, Brushes.Black, 35, 655)
        Dim oSize8 As New SizeF
        oSize8 = e.Graphics.MeasureString("Se SI, specificare diagnosi ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize8.Width + 35, 668, 695, 668)

        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 645)
        e.Graphics.DrawLine(Pens.Black, 30, 676, 775, 676)

        e.Graphics.DrawString("Sussistono malattie dell’apparato URO-GENITALE", myfontPic12, Brushes.Black, 35, 680)
        e.Graphics.DrawString("Se SI, specificare diagnosi ", myfontPic12, Brushes.Black, 35, 695)
        ' oSize8 is reused because this prompt is the same text as the blood-disease row's, so the
        ' blank starts at the same x.
        e.Graphics.DrawLine(Pens.Black, oSize8.Width + 35, 708, 695, 708)

        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 685)
        e.Graphics.DrawLine(Pens.Black, 30, 716, 775, 716)

        e.Graphics.DrawString("Apparato OSTEO-ARTICOLARE", myfontPic12, Brushes.Black, 35, 720)
        e.Graphics.DrawString("Se SI, indicare quali ", myfontPic12, Brushes.Black, 35, 735)
        Dim oSize9 As New SizeF
        oSize9 = e.Graphics.MeasureString("Se SI, indicare quali ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize9.Width + 35, 748, 695, 748)

        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 725)
        e.Graphics.DrawLine(Pens.Black, 30, 756, 775, 756)

        ' The last row has no separator of its own; the frame rectangle drawn after it supplies
        ' the bottom edge at y 797.
        e.Graphics.DrawString("Organi di SENSO", myfont14, Brushes.Black, 35, 760)
        e.Graphics.DrawString("Gravi patologie VISIVE EVOLUTIVE  ", myfontPic12, Brushes.Black, 35, 775)

        Dim oSize10 As New SizeF
        oSize10 = e.Graphics.MeasureString("Gravi patologie VISIVE EVOLUTIVE ", myfontPic12)
        e.Graphics.DrawLine(Pens.Black, oSize10.Width + 35, 788, 695, 788)
        e.Graphics.DrawString("SI    NO", myfont16, Brushes.Black, 705, 765)
        e.Graphics.DrawRectangle(Pens.Black, oRect)

        ' The date, stamp and signature area sits below the table; the signature line at y 1035
        ' falls under "FIRMA DEL MEDICO".
        e.Graphics.DrawString("Data ____________________ ", myfont14B, Brushes.Black, 35, 895)

        e.Graphics.DrawString("TIMBRO DEL MEDICO", myfont14B, Brushes.Black, 75, 965)
        e.Graphics.DrawString("FIRMA DEL MEDICO", myfont14B, Brushes.Black, 550, 965)
        e.Graphics.DrawLine(Pens.Black, 500, 1035, 730, 1035)

        e.Graphics.DrawString("(con indicazione eventuale specializzazione posseduta", myfontPic, Brushes.Black, 35, 980)
        e.Graphics.DrawString("e numero regionale se medico di assistenza primaria)", myfontPic, Brushes.Black, 35, 990)
        ' Setting HasMorePages to False makes the PrintDocument stop after this page.
        e.HasMorePages = False
        ' The fonts and pen are created on every call, so they are disposed here. Brushes.Black
        ' and Pens.Black are shared system objects and are left alone.
        myfontPic.Dispose() : myfontPic10.Dispose() : myfontPic12.Dispose() : myfont12B.Dispose()
        myfont18.Dispose() : myfont18SottoL.Dispose() : myfont14B.Dispose() : myfont14BSottoL.Dispose()
        myfont14.Dispose() : myfont16.Dispose() : myfont18B.Dispose() : myfont13.Dispose()
        My_Pen.Dispose()
        ' Returns the same PrintPageEventArgs instance that was passed in, now with HasMorePages
        ' set.
        Return e
    End Function

End Module
