' Draws a one-page notice announcing the start of a CQC course onto the page graphics it is given.
' Driving-school details come from a row of frmmenu.dAutoscuole, and course details come from
' controls on GeCorsi. Every element is placed at fixed page coordinates. Where bold and regular
' text share a line, each piece is measured and its width is added to a running offset. The
' two-character-plus code sSottotipo chooses the training wording and whether the
' practical-lessons attachment is listed.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D

Partial Module Mostampe

    ''' <summary>
    ''' Only draws on e.Graphics and returns the same e; it never sets HasMorePages, so the caller
    ''' decides whether more pages follow.
    ''' </summary>
    Public Function COMUNICORSOcqc(ByVal e As PrintPageEventArgs, ByVal sSottotipo As String) As PrintPageEventArgs
        ' stampa lettera di accompagnamento/sollecito al CQC effettuato al Ministero :

        On Error Resume Next

        ' Fonts are created on every call and disposed near the end, so nothing is held between
        ' pages.
        Dim fontX As New Font("Times New Roman", 7)
        Dim fontG As New Font("Times New Roman", 8)
        Dim fontES As New Font("Times New Roman", 9, FontStyle.Italic)
        Dim fontI As New Font("Times New Roman", 11, FontStyle.Italic)

        Dim font4 As New Font("Times New Roman", 9)
        Dim font8 As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontm As New Font("Times New Roman", 10, FontStyle.Bold)
        Dim font28 As New Font("Times New Roman", 28, FontStyle.Bold)
        Dim font30 As New Font("Times New Roman", 30, FontStyle.Bold)

        Dim font11 As New Font("Times New Roman", 11)
        Dim font10 As New Font("Times New Roman", 10)
        Dim font12m As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim font11Bold As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim font12 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Dim font13 As New Font("Times New Roman", 13, FontStyle.Bold)
        Dim font13u As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)
        Dim contornoV As Pen = New Pen(Color.Black, 0.5)

        ' The school combo has one more entry than the grid has rows; SelectedIndex 3 reads grid
        ' row 2, and the first combo entry gives -1.
        Dim nAuto As Integer = GeCorsi.codautos.SelectedIndex - 1
        ' Sender block at the top left, one line every 15 units from y 20 to y 80.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", nAuto).Value.ToString, font11Bold, Brushes.Black, 25, 20)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", nAuto).Value.ToString, font11Bold, Brushes.Black, 25, 35)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", nAuto).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", nAuto).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", nAuto).Value.ToString, font11Bold, Brushes.Black, 25, 50)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", nAuto).Value.ToString & " - " & frmmenu.dAutoscuole.Item("citta", nAuto).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", nAuto).Value.ToString & ")", font11Bold, Brushes.Black, 25, 65)
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", nAuto).Value.ToString, font11Bold, Brushes.Black, 25, 80)

        Dim rett1 As New Rectangle(30, 10, 740, 20)
        Dim sf As New StringFormat()

        ' A 740-wide strip from x 30 combined with far alignment right-aligns each addressee line
        ' against x 770.
        Dim rett0 As New Rectangle(30, 90, 740, 20)

        sf.Alignment = StringAlignment.Far
        sf.LineAlignment = StringAlignment.Near

        ' The addressee depends on the school's "pref" value: "GO" gets a three-line regional
        ' office, "FG" gets two offices, and any other value prints the "uffcomp" cell as the
        ' office name. Each new line moves the strip down 18 units (90, 108, 126).
        If nAuto > -1 Then
            If frmmenu.dAutoscuole.Item("pref", nAuto).Value.ToString = "GO" Then
                e.Graphics.DrawString("Alla Regione Autonoma Friuli Venezia Guilia", font12m, Brushes.Black, rett0, sf)
                rett0 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("Servizio Motorizzazione Civile Regionale", font12m, Brushes.Black, rett0, sf)
                rett0 = New Rectangle(30, 126, 740, 20)
                e.Graphics.DrawString("Ufficio Territoriale di Gorizia", font12m, Brushes.Black, rett0, sf)
            Else
                e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", font12m, Brushes.Black, rett0, sf)
                rett0 = New Rectangle(30, 108, 740, 20)
                e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", font12m, Brushes.Black, rett0, sf)
                rett0 = New Rectangle(30, 126, 740, 20)
                If frmmenu.dAutoscuole.Item("pref", nAuto).Value.ToString = "FG" Then
                    e.Graphics.DrawString("BARI", font12, Brushes.Black, rett0, sf)
                    ' The second office block starts at y 160, leaving a gap below the first block
                    ' at y 126.
                    rett0 = New Rectangle(30, 160, 740, 20)
                    e.Graphics.DrawString("ALLA DIREZ. GENERALE TERRIT. SUD DI", font12m, Brushes.Black, rett0, sf)
                    rett0 = New Rectangle(30, 178, 740, 20)
                    e.Graphics.DrawString("BARI", font12, Brushes.Black, rett0, sf)
                Else
                    e.Graphics.DrawString(frmmenu.dAutoscuole.Item("uffcomp", nAuto).Value.ToString, font12, Brushes.Black, rett0, sf)
                End If
            End If
        Else
            ' With no school selected, only the two generic lines are printed and no office name
            ' follows.
            e.Graphics.DrawString("ALL'UFFICIO PROVINCIALE", font12m, Brushes.Black, rett0, sf)
            rett0 = New Rectangle(30, 108, 740, 20)
            e.Graphics.DrawString("DELLA MOTORIZZAZIONE CIVILE DI", font12m, Brushes.Black, rett0, sf)
        End If

        e.Graphics.DrawString("Oggetto :", font13, Brushes.Black, 30, 280)
        ' A 600 by 65 rectangle lets a long course title wrap onto further lines instead of
        ' running off the page.
        rett0 = New Rectangle(105, 282, 600, 65)
        ' CMBsiglestampe is read at the same index as cmbTipocorso, so the two lists must stay in
        ' the same order. The "XXXXX" placeholder becomes "N° " plus the trimmed ncorso text, a
        ' slash and AnnCorso.
        Dim s As String = "Avvio del " & GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex)
        s = Replace(s, "XXXXX", "N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text)
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Near
        e.Graphics.DrawString(s, font12m, Brushes.Black, rett0, sf)

        ' These underscore lines are a fillable form; for a selected school, the known values are
        ' overprinted on the same baselines (y 400, 430, 460) just after each label.
        e.Graphics.DrawString("Il/la Sottoscritto/a _______________________________________________________Titolare/Legale Rappresentante", font11, Brushes.Black, 30, 400)
        e.Graphics.DrawString("di ____________________________________________________________________________________________ ,", font11, Brushes.Black, 30, 430)
        e.Graphics.DrawString("con sede in _____________________________________________________________________________________", font11, Brushes.Black, 30, 460)

        ' A second character of "R" selects the periodic-training wording; any other character
        ' selects initial training.
        If sSottotipo.Substring(1, 1) = "R" Then
            e.Graphics.DrawString("autorizzata allo svolgimento di corsi per la 'FORMAZIONE PERIODICA' per conducenti professionali, provvedimento", font11, Brushes.Black, 30, 490)
        Else
            e.Graphics.DrawString("autorizzata allo svolgimento di corsi per la 'FORMAZIONE INIZIALE' per conducenti professionali, provvedimento", font11, Brushes.Black, 30, 490)
        End If
        ' dgdaticqc is read with the school row index nAuto, so its rows must line up with
        ' dAutoscuole. The date cell is reparsed and printed in the current culture's short
        ' format.
        e.Graphics.DrawString("N° " & GeCorsi.dgdaticqc.Item("protcqc", nAuto).Value.ToString & " rilasciato il " & CDate(GeCorsi.dgdaticqc.Item("datacqc", nAuto).Value.ToString).ToShortDateString & " da " & GeCorsi.dgdaticqc.Item("ente", nAuto).Value.ToString, font11Bold, Brushes.Black, 30, 520)

        If nAuto > -1 Then
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("rappresentante", nAuto).Value.ToString, fontm, Brushes.Black, 148, 400)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", nAuto).Value.ToString & " " & frmmenu.dAutoscuole.Item("denom2", nAuto).Value.ToString & "  - CODICE AUTOSCUOLA " & GeCorsi.codautos.SelectedItem, fontm, Brushes.Black, 55, 430)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", nAuto).Value.ToString & " " & frmmenu.dAutoscuole.Item("indi", nAuto).Value.ToString & " " & frmmenu.dAutoscuole.Item("ncivico", nAuto).Value.ToString & " -  " & frmmenu.dAutoscuole.Item("citta", nAuto).Value.ToString & " (" & frmmenu.dAutoscuole.Item("prov", nAuto).Value.ToString & ")", fontm, Brushes.Black, 115, 460)
        End If

        ' The origin moves to (5, 650) and is rotated 270 degrees, so the small credit line runs
        ' bottom to top along the left margin. ResetTransform must come before any further
        ' drawing, or the later absolute coordinates would be rotated too.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontX, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        rett0 = New Rectangle(30, 560, 740, 20)
        e.Graphics.DrawString("COMUNICA", font13, Brushes.Black, rett0, sf)

        ' InStr is one-based, so subtracting one gives the length of the text before the first
        ' "X". The placeholder and everything after it are dropped, and "valida per il" is
        ' shortened to "-".
        s = GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString.Substring(0, InStr(GeCorsi.CMBsiglestampe.Items(GeCorsi.cmbTipocorso.SelectedIndex).ToString, "X") - 1)
        s = "l'avvio del " & Replace(s, "valida per il", "-")

        ' j holds the running horizontal offset as an Integer. Each Single width added to it is
        ' rounded, so measured widths of 52.4 and 130.6 give offsets of 52 and then 183.
        Dim j As Integer
        Dim misure As New SizeF
        ' The sentence is measured so that the bold course number starts exactly where the regular
        ' text ends.
        misure = e.Graphics.MeasureString(s, font11)
        e.Graphics.DrawString(s, font11, Brushes.Black, 30, 600)

        e.Graphics.DrawString("N° " & GeCorsi.ncorso.Text.Trim & "/" & GeCorsi.AnnCorso.Text, font11Bold, Brushes.Black, 30 + misure.Width, 599)

        e.Graphics.DrawString("con inizio ", font11, Brushes.Black, 30, 630)
        misure = e.Graphics.MeasureString("con inizio ", font11)
        j = j + misure.Width
        e.Graphics.DrawString(CDate(GeCorsi.dataIni.MyDate.Text).ToLongDateString.ToUpper.Trim, font11Bold, Brushes.Black, 30 + j, 629)
        misure = e.Graphics.MeasureString(CDate(GeCorsi.dataIni.MyDate.Text).ToLongDateString.ToUpper.Trim, font11Bold)
        j = j + misure.Width

        e.Graphics.DrawString("e fine ", font11, Brushes.Black, 30 + j, 630)
        misure = e.Graphics.MeasureString("e fine ", font11)
        j = j + misure.Width
        e.Graphics.DrawString(CDate(GeCorsi.dataFine.MyDate.Text).ToLongDateString.ToUpper & ",", font11Bold, Brushes.Black, 30 + j, 629)
        misure = e.Graphics.MeasureString(CDate(GeCorsi.dataFine.MyDate.Text).ToLongDateString.ToUpper & ",", font11Bold)
        j = j + misure.Width

        e.Graphics.DrawString(" di ", font11, Brushes.Black, 30 + j, 630)
        misure = e.Graphics.MeasureString(" di ", font11)
        j = j + misure.Width

        ' paraCorsi is indexed with SelectedIndex - 1, unlike CMBsiglestampe above, so its rows
        ' are offset by one from the course-type combo.
        e.Graphics.DrawString(GeCorsi.paraCorsi.Item("totlezioni", GeCorsi.cmbTipocorso.SelectedIndex - 1).Value.ToString & " ORE.", font11Bold, Brushes.Black, 30 + j, 630)

        e.Graphics.DrawString("In osservanza delle vigenti disposizioni, si comunica altresì che il Responsabile del Corso designato è :", font11, Brushes.Black, 30, 660)

        e.Graphics.DrawString("il Sig./la S.ra ", font11, Brushes.Black, 30, 690)
        ' The responsible person's name starts at a fixed x of 130, and the phone text follows at
        ' that x plus the name's measured bold width.
        e.Graphics.DrawString(GeCorsi.txtRespCorso.Text.Trim, font11Bold, Brushes.Black, 130, 690)
        misure = e.Graphics.MeasureString(GeCorsi.txtRespCorso.Text.Trim, font11Bold)
        e.Graphics.DrawString(" (recapito telefonico : " & GeCorsi.txtTelef.Text.Trim & " )", font11, Brushes.Black, 130 + misure.Width, 690)

        e.Graphics.DrawString("Si allegano alla presente :", font11, Brushes.Black, 30, 740)

        e.Graphics.DrawString("A) Elenco dei partecipanti al corso. ", font11, Brushes.Black, 30, 770)
        e.Graphics.DrawString("B) Calendario delle lezioni teoriche. ", font11, Brushes.Black, 30, 800)
        ' Attachment C is listed only when the second character is not "R" and the code is none of
        ' the four listed codes. For example, "RPI" passes the first test because its second
        ' character is "P", but the exact match excludes it, so C is omitted.
        If sSottotipo.Substring(1, 1) <> "R" And sSottotipo <> "RPI" And sSottotipo <> "RMI" And sSottotipo <> "RPF" And sSottotipo <> "RMF" Then
            e.Graphics.DrawString("C) Calendario delle lezioni pratiche. ", font11, Brushes.Black, 30, 830)
        End If
        e.Graphics.DrawString("NOTE : ", font11Bold, Brushes.Black, 30, 860)

        ' The note area's top-left corner is (30, 880). Its width is PageBounds.Right - 80 and its
        ' height is 80. Four rules at about 18-unit spacing give handwriting guides, and typed
        ' notes wrap inside the same rectangle.
        Dim incx As Integer = 30
        Dim incy As Integer = 880

        rett0 = New Rectangle(incx, incy, e.PageBounds.Right - 80, 80)
        e.Graphics.DrawLine(contornoV, 30, 896, e.PageBounds.Right - 80, 896)
        e.Graphics.DrawLine(contornoV, 30, 915, e.PageBounds.Right - 80, 915)
        e.Graphics.DrawLine(contornoV, 30, 933, e.PageBounds.Right - 80, 933)
        e.Graphics.DrawLine(contornoV, 30, 951, e.PageBounds.Right - 80, 951)

        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Near
        e.Graphics.DrawString(GeCorsi.txtNote.Text, font11, Brushes.Black, rett0, sf)

        ' Place and today's date go at the bottom left; the signature caption at y 1010 sits above
        ' the signature rule drawn on the right at y 1090.
        e.Graphics.DrawString(frmmenu.dAutoscuole.Item("citta", nAuto).Value.ToString & ", " & Now.ToShortDateString, font11, Brushes.Black, 35, 1090)
        e.Graphics.DrawString("___________________________________", font11, Brushes.Black, 490, 1090)
        e.Graphics.DrawString("Il Titolare o Legale Rappresentante", font11, Brushes.Black, 520, 1010)

        ' The fonts, the pen and the shared StringFormat are released here because they wrap GDI+
        ' resources and a new set is built on each call.
        fontX.Dispose()
        fontG.Dispose()
        font4.Dispose()
        font8.Dispose()
        font10.Dispose()
        fontm.Dispose()
        font12m.Dispose()
        font12.Dispose()
        font13.Dispose()
        font13u.Dispose()
        font11.Dispose()
        font11Bold.Dispose()
        fontES.Dispose()
        fontI.Dispose()
        font28.Dispose()
        font30.Dispose()
        contornoV.Dispose()
        sf.Dispose()

        fontX = Nothing
        fontG = Nothing
        font4 = Nothing
        font8 = Nothing
        font10 = Nothing
        fontm = Nothing
        font12m = Nothing
        font12 = Nothing
        font13 = Nothing
        font13u = Nothing

        ' The same event args come back to the caller, with all drawing already done on their
        ' Graphics.
        Return e

    End Function

End Module
