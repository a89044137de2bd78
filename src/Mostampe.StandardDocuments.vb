Imports System.Drawing.Printing

Partial Module Mostampe

    ''' <summary>
    ''' Draws a one-page document: the school, the title, the caller's identity, the document's rows
    ''' (label, value) and paragraphs from stampepdf.testodoc, then date and signature. formcall is
    ''' late-bound like in the other painters; a control it lacks leaves its value blank.
    ''' </summary>
    Friend Function stampadoc(e As PrintPageEventArgs, formcall As Object, doc As List(Of String())) As PrintPageEventArgs
        On Error Resume Next
        Dim f7 As New Font("Times New Roman", 7)
        Dim f10 As New Font("Times New Roman", 10)
        Dim f10b As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim f14b As New Font("Times New Roman", 14, FontStyle.Bold)
        ' The page width drives the centred title boxes, the paragraph width and the x of the
        ' signature line.
        Dim larghezza As Single = e.PageBounds.Width
        Dim centro As New StringFormat With {.Alignment = StringAlignment.Center}
        ' Only a title starting with "ATTESTATO" counts as a certificate. It drops the "Il
        ' sottoscritto" opening and swaps "Firma" for the course manager's signature label.
        Dim attestato As Boolean = doc(0)(0).StartsWith("ATTESTATO")
        e.Graphics.DrawString(nomescuola(formcall), f10b, Brushes.Black, New RectangleF(0, 30, larghezza, 20), centro)
        ' The 40-unit inset on each side leaves a box of larghezza - 80 for the title, which is
        ' centred and wraps inside its 50-unit height.
        e.Graphics.DrawString(doc(0)(0), f14b, Brushes.Black, New RectangleF(40, 70, larghezza - 80, 50), centro)
        Dim y As Single = 140
        If Not attestato Then
            ' Only the exact value "DONNA" gives the feminine form. A blank value, or a missing
            ' SESSO control, prints "Il sottoscritto".
            e.Graphics.DrawString(If(campo(formcall, "SESSO") = "DONNA", "La sottoscritta", "Il sottoscritto"), f10, Brushes.Black, 60, y)
            y += 25
        End If
        ' The identity rows come first, then every row of doc after its title, all on one running
        ' y.
        For Each r In datianagrafici(formcall).Concat(doc.Skip(1))
            ' A two-element row is a label and value pair, with the value in bold at the fixed
            ' x=220. Any other length is drawn as a wrapped paragraph from its first element.
            If r.Length = 2 Then
                e.Graphics.DrawString(r(0) & ":", f10, Brushes.Black, 60, y)
                e.Graphics.DrawString(r(1), f10b, Brushes.Black, 220, y)
                y += 22
            Else
                y += 10
                ' The 400-unit height clips a single paragraph longer than that. The next y still
                ' comes from the measured height.
                Dim area As New RectangleF(60, y, larghezza - 120, 400)
                e.Graphics.DrawString(r(0), f10, Brushes.Black, area)
                ' MeasureString uses the same font and width as the DrawString above, so it wraps
                ' the same way. A paragraph measuring 48 high moves y by 10 + 48 + 4 = 62.
                y += e.Graphics.MeasureString(r(0), f10, CInt(area.Width)).Height + 4
            End If
        Next
        y += 50
        e.Graphics.DrawString("Data  " & Now.ToShortDateString, f10, Brushes.Black, 60, y)
        ' The signature starts 400 units from the right edge of the page. A width of 850 puts it
        ' at x=450, on the same line as the date.
        e.Graphics.DrawString(If(attestato, "Il Responsabile del corso", "Firma") & "  ______________________________", f10, Brushes.Black, larghezza - 400, y)
        ' The credit runs bottom to top along the left edge, as on the other documents.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", f7, Brushes.Black, 7, 7)
        ' The transform is reset so the Graphics goes back to the caller unrotated.
        e.Graphics.ResetTransform()
        ' Every document from this painter is a single page unless the caller overrides this flag
        ' afterwards.
        e.HasMorePages = False
        ' The fonts and format were created here and are disposed before returning.
        f7.Dispose() : f10.Dispose() : f10b.Dispose() : f14b.Dispose() : centro.Dispose()
        Return e
    End Function

    Function responsabilitaesame(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        ' Each wrapper below passes a document key, and sometimes a variant, to testodoc and lets
        ' stampadoc lay out the page.
        Return stampadoc(e, formcall, testodoc("LIBERATORIA", formcall))
    End Function

    Function provvcqc(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("PROVVCQC", formcall))
    End Function

    ''' <summary>tipo "SANITA" adds the health declaration to the generic one.</summary>
    Function covid(e As PrintPageEventArgs, formcall As Object, tipo As String) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("COVID", formcall, tipo))
    End Function

    Function provvrinnovo(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("PROVVRINNOVO", formcall))
    End Function

    ''' <summary>Self-certification; tipo: nascita, residenza, cittadinanza, residenzaecittadinanza,
    ''' residenzaecittadinanzaminore, codfisc. genere is the kind of declaration ("dich").</summary>
    Function DICHIARAZIONE(e As PrintPageEventArgs, genere As String, tipo As String, formcall As Object) As PrintPageEventArgs
        ' Only tipo reaches testodoc as the variant.
        Return stampadoc(e, formcall, testodoc("DICH", formcall, tipo))
    End Function

    Function DICHFUORIPROV(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("FUORIPROV", formcall))
    End Function

    Function DICHFOTOCQC(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("FOTOCQC", formcall))
    End Function

    Function DICHCORRDATIRINNOVO(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("CORRDATIRINNOVO", formcall))
    End Function

    Function DICHsoggiorno(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("SOGGIORNO", formcall))
    End Function

    Function DICHlibera(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("LIBERA", formcall))
    End Function

    Function DICHCONVESTERA(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("CONVESTERA", formcall))
    End Function

    Function SCELTAPATA(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("SCELTAPATA", formcall))
    End Function

    ''' <summary>Page 1 of the language/audio request; istalingua is page 2.</summary>
    Function audiolingua(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        ' stampadoc always sets HasMorePages to False. The flag is set to True only after that
        ' call, so the print loop asks for a second page.
        stampadoc(e, formcall, testodoc("AUDIOLINGUA", formcall))
        e.HasMorePages = True
        Return e
    End Function

    Function istalingua(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ISTALINGUA", formcall))
    End Function

    Function permguicomm(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("PERMGUICOMM", formcall))
    End Function

    Function istarevisione(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("REVISIONE", formcall))
    End Function

    Function richvariazioni(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("VARIAZIONI", formcall))
    End Function

    Function permessointernazionale(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("PERMINT", formcall))
    End Function

    Function attestaguide(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ATTGUIDE", formcall))
    End Function

    Function attestaaccompagnata(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ATTACC", formcall))
    End Function

    Function attestarecpunti(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ATTRECPUNTI", formcall))
    End Function

    ''' <summary>staregcqc ("Non stampare sezione N° Registro") ticked leaves out the register line.</summary>
    Function attestaCQCNEW(e As PrintPageEventArgs, formcall As Object, staregcqc As CheckBox) As PrintPageEventArgs
        ' The variant is "NOREG" when the box is ticked and an empty string otherwise.
        Return stampadoc(e, formcall, testodoc("ATTCQC", formcall, If(staregcqc.Checked, "NOREG", "")))
    End Function

    Function attestaprimosoccorso(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ATTPRIMOSOCC", formcall))
    End Function

    Function stampadesione(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("ADESIONE", formcall))
    End Function

    Function contrattoeprivacyesame(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        ' The "ES" variant is passed here. contrattoeprivacyaltro calls testodoc for the same key
        ' with no variant.
        Return stampadoc(e, formcall, testodoc("CONTRATTO", formcall, "ES"))
    End Function

    Function contrattoeprivacyaltro(e As PrintPageEventArgs, formcall As Object) As PrintPageEventArgs
        Return stampadoc(e, formcall, testodoc("CONTRATTO", formcall))
    End Function

    ''' <summary>
    ''' Data only, onto the preprinted 9001/4028 slip (402 x 1300, landscape): payer, residence and
    ''' tax code on the receipt (left) and on the slip (right), shifted by the saved top (sup) and
    ''' left (sin) margins.
    ''' </summary>
    Function stampa90014028(e As PrintPageEventArgs, formcall As Object, sup As Decimal, sin As Decimal) As PrintPageEventArgs
        ' As in stampadoc, a failing field read or draw is skipped and the other fields still
        ' print.
        On Error Resume Next
        Dim f10b As New Font("Courier New", 10, FontStyle.Bold)
        Dim nome As String = campo(formcall, "cog") & " " & campo(formcall, "Nom")
        ' The parts are always joined with single spaces, so blank parts leave only extra spaces.
        Dim indirizzo As String = campo(formcall, "Topr") & " " & campo(formcall, "Indr") & " " & campo(formcall, "NCIVR")
        ' The province is wrapped in brackets even when it is blank, which prints " ()".
        Dim localita As String = campo(formcall, "Capr") & " " & campo(formcall, "Locr") & " (" & campo(formcall, "PROVR") & ")"
        ' The same three lines are drawn twice: at x=30 for the left part and at x=480 for the
        ' right part. With sin = 5, they land at 35 and 485.
        For Each x As Single In {30, 480}
            e.Graphics.DrawString(nome, f10b, Brushes.Black, sin + x, sup + 230)
            e.Graphics.DrawString(indirizzo, f10b, Brushes.Black, sin + x, sup + 260)
            e.Graphics.DrawString(localita, f10b, Brushes.Black, sin + x, sup + 290)
        Next
        ' The tax code is drawn once, in the right column only, 30 units below the locality line.
        e.Graphics.DrawString(campo(formcall, "Codf"), f10b, Brushes.Black, sin + 480, sup + 320)
        ' The slip fills one page.
        e.HasMorePages = False
        Return e
    End Function

End Module
