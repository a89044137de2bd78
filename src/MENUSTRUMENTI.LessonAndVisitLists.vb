Imports MySql.Data.MySqlClient

Partial Public Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form

#Region "STAMPA DEI MODULI ED ELENCHI"

#Region "STAMPA DEL CALENDARIO GUIDE"

    ''' <summary>
    ''' Renders one page of the lesson calendar per call and returns the same event args. The page
    ''' is picked by the class field elementi, so calls must come in page order after BeginPrint has
    ''' reset it. Each page holds at most 30 rows.
    ''' </summary>
    Function staguiobb(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs

        ' Any runtime error in a statement is ignored and execution continues with the next one. A
        ' row with a bad value can therefore print partly while the counters still advance.
        On Error Resume Next

        'UTILIZZO VARI TIPI DI CARATTERI PER IL TESTO ODIERNO STANDARD
        Dim carattere1 As New Font("Times New Roman", 7) 'X SCRITTA NOMINATIVO
        Dim carattere2 As New Font("Times New Roman", 8) 'X SCRITTA NOMINATIVO
        Dim carattere2I As New Font("Times New Roman", 9, FontStyle.Italic) 'X SCRITTA NOMINATIVO
        Dim carattere3I As New Font("Times New Roman", 11, FontStyle.Italic) 'X SCRITTA NOMINATIVO
        Dim carattere4 As New Font("Times New Roman", 9) 'X SCRITTA NOMINATIVO 
        Dim carattere5G As New Font("Times New Roman", 9, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere28nr As New Font("Times New Roman", 10, FontStyle.Bold) 'X SCRITTA NOMINATIVO 
        Dim carattere28H As New Font("Times New Roman", 28, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere30H As New Font("Times New Roman", 30, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere11nr As New Font("Times New Roman", 11) ' X STAMPARE DATA EMISSIONE
        Dim carattere10nr As New Font("Times New Roman", 10) ' X STAMPARE DATA EMISSIONE
        Dim carattere12GiU As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic) 'X SCRITTA NOMINATIVO
        Dim carattere11G As New Font("Times New Roman", 11, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere12G As New Font("Times New Roman", 12, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere12GiUS As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline) 'X SCRITTA NOMINATIVO
        Dim carattere13GU As New Font("Times New Roman", 13, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere12nr As New Font("Times New Roman", 12) ' X STAMPARE DATA EMISSIONE
        Dim carattere13GUS As New Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline) 'X SCRITTA NOMINATIVO

        'IMPOSTO UNA PENNA (LINEA) COLORE NERO DA MEZZO PUNTO PER DISEGNARE I BORDI DI UN RETTANGOLO
        Dim penna As New Pen(Color.Black, 0.5F)

        'UTILIZZATO PER MISURARE (X CENTRARE) LE STRINGHE DI TESTO
        Dim LunghezzaetichettaStringa As SizeF
        LunghezzaetichettaStringa = New SizeF

        ' startrigo counts rows on the current page only. It is compared with 30 below to end the
        ' page.
        startrigo = 0

        Dim rett As New Rectangle(30, 30, 740, 20)

        Dim centrega As New StringFormat()

        centrega.Alignment = StringAlignment.Center
        centrega.LineAlignment = StringAlignment.Center
        Dim testoes As String = ""

        e.Graphics.DrawString("CALENDARIO GUIDE CERTIFICATE DAL " & dataguiINI.MyDate.Text & " AL " & dataguiFIN.MyDate.Text, carattere12GiU, Brushes.Black, rett, centrega)
        ' The subtitle reflects which filters were used: both, plate only, or instructor only.
        ' With no filter it stays empty.
        If cogistrgui.Text.Trim <> "" And targagui.Text.Trim <> "" Then
            testoes = "ISTRUTTORE " & cogistrgui.Text.Trim & " " & nomistrgui.Text.Trim & " - VEICOLO TARGATO " & targagui.Text.Trim
        End If
        If cogistrgui.Text.Trim = "" And targagui.Text.Trim <> "" Then
            testoes = "VEICOLO TARGATO " & targagui.Text.Trim
        End If
        If cogistrgui.Text.Trim <> "" And targagui.Text.Trim = "" Then
            testoes = "ISTRUTTORE " & cogistrgui.Text.Trim & " " & nomistrgui.Text.Trim
        End If

        rett = New Rectangle(30, 50, 740, 20)
        e.Graphics.DrawString(testoes, carattere12GiU, Brushes.Black, rett, centrega)

        'SPECIFICO LA GRANDEZZA DEL RETTANGOLO PER IL NUMERO DI RIGHE CHE DEVONO CONTENERCI
        Dim rettang As New Rectangle(25, 100, 770, 920)
        'UTILIZZO IL RETTANGOLO PER DISEIGNARE UN BORDO AL TESTO DIMENSIONANDOLO DI LARGHEZZA 'rettang' E COLORE 'penna' CHE HO IMPOSTATO PRIMA.
        e.Graphics.DrawRectangle(penna, rettang)


        'TESTATE TABELLA-----------------------------------------------------------------------------
        ''SCRIVO LA RIGA DI TITOLO TABELLA
        e.Graphics.DrawLine(penna, 25, 120, 795, 120)
        'PRIMA COLONNA
        e.Graphics.DrawString("Data Guida", carattere5G, Brushes.Black, 25, 103)
        e.Graphics.DrawLine(penna, 92, 100, 92, 1020)
        'SECONDA COLONNA
        e.Graphics.DrawString("Inizio", carattere5G, Brushes.Black, 93, 103)
        e.Graphics.DrawLine(penna, 130, 100, 130, 1020)
        'TERZA COLONNA
        e.Graphics.DrawString("Fine", carattere5G, Brushes.Black, 131, 103)
        e.Graphics.DrawLine(penna, 168, 100, 168, 1020)
        'QUARTA COLONNA
        e.Graphics.DrawString("Min.", carattere5G, Brushes.Black, 169, 103)
        e.Graphics.DrawLine(penna, 208, 100, 206, 1020)
        'QUINTA COLONNA
        e.Graphics.DrawString("Mod.", carattere5G, Brushes.Black, 209, 103)
        e.Graphics.DrawLine(penna, 244, 100, 244, 1020)
        'SESTA COLONNA
        e.Graphics.DrawString("Candidato", carattere5G, Brushes.Black, 245, 103)
        e.Graphics.DrawLine(penna, 500, 100, 500, 1020)
        'SETTIMA COLONNA
        e.Graphics.DrawString("Targa", carattere5G, Brushes.Black, 501, 103)
        e.Graphics.DrawLine(penna, 565, 100, 565, 1020)
        'OTTAVA COLONNA
        e.Graphics.DrawString("Istruttore", carattere5G, Brushes.Black, 566, 103)


        'ELENCO --------------------------------------------------------------------------------
        Dim stampa As Boolean = False
        Dim rigodo As Integer = 135 'CORRISPONDE AL TIPO CARATTERE 'carattere4' RIGA ORIGINALE
        Dim totali, incrementorighe, startcinque As Integer

        startcinque = 0
        incrementorighe = 0
        totali = elementi

        For rig As Integer = totali To gridGuide.RowCount - 1

            incrementorighe = incrementorighe + 1

            'PRIMA COLONNA GUIDE STRING - DA STAMPARE
            e.Graphics.DrawString(Format(CDate(gridGuide.Item("guiData", rig).Value.ToString), "dd/MM/yyyy"), carattere4, Brushes.Black, 26, rigodo)
            'SECONDA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridGuide.Item("guiIni", rig).Value.ToString, carattere4, Brushes.Black, 95, rigodo)
            'TERZA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridGuide.Item("guiFin", rig).Value.ToString, carattere4, Brushes.Black, 132, rigodo)
            'QUARTA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridGuide.Item("guidurata", rig).Value.ToString, carattere4, Brushes.Black, 170, rigodo)
            'QUINTA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridGuide.Item("guiTipo", rig).Value.ToString, carattere4, Brushes.Black, 215, rigodo)

            ' Minutes are summed per module letter across all pages. Rows whose type is not A, B
            ' or C are printed but left out of every total.
            If gridGuide.Item("guiTipo", rig).Value.ToString = "A" Then
                ' The query writes the duration as minutes followed by a space and an apostrophe.
                ' Removing the apostrophe leaves text that is implicitly converted to Double when
                ' added.
                oreguideA = oreguideA + gridGuide.Item("guidurata", rig).Value.ToString.Replace("'", "")
            End If

            If gridGuide.Item("guiTipo", rig).Value.ToString = "B" Then
                oreguideB = oreguideB + gridGuide.Item("guidurata", rig).Value.ToString.Replace("'", "")
            End If

            If gridGuide.Item("guiTipo", rig).Value.ToString = "C" Then
                oreguideC = oreguideC + gridGuide.Item("guidurata", rig).Value.ToString.Replace("'", "")
            End If

            'MISURO L'ESATTA LUNGHEZZA DELLA STRINGA DA SCRIVERE SUL DOCUMENTO
            LunghezzaetichettaStringa = e.Graphics.MeasureString(gridGuide.Item("guicandidato", rig).Value.ToString, carattere4)

            'VERIFICO LE CONDIZIONI DI LUNGHEZZA DEL TESTO DA STAMPARE PER VALUTARE L'OPPORTUNITA' DI RIDURRE IL CARATTERE
            If LunghezzaetichettaStringa.Width > 255 Then 'NE USO UNO PIU' PICCOLO PER EVITARE CHE SPORGA VISTO CHE è LUNGO

                ' Changing centrega to Near here does not affect the centred titles, which are
                ' already drawn.
                centrega.Alignment = StringAlignment.Near
                centrega.LineAlignment = StringAlignment.Near

                rett = New Rectangle(246, rigodo - 10, 256, 30)
                e.Graphics.DrawString(gridGuide.Item("guicandidato", rig).Value.ToString, carattere2, Brushes.Black, rett, centrega)
            Else
                e.Graphics.DrawString(gridGuide.Item("guicandidato", rig).Value.ToString, carattere4, Brushes.Black, 246, rigodo)
            End If

            e.Graphics.DrawString(gridGuide.Item("guiTarga", rig).Value.ToString, carattere4, Brushes.Black, 502, rigodo)

            'MISURO L'ESATTA LUNGHEZZA DELLA STRINGA DA SCRIVERE SUL DOCUMENTO
            LunghezzaetichettaStringa = e.Graphics.MeasureString(gridGuide.Item("guiIstr", rig).Value.ToString, carattere4)

            'VERIFICO LE CONDIZIONI DI LUNGHEZZA DEL TESTO DA STAMPARE PER VALUTARE L'OPPORTUNITA' DI RIDURRE IL CARATTERE
            If LunghezzaetichettaStringa.Width > 224 Then 'NE USO UNO PIU' PICCOLO PER EVITARE CHE SPORGA VISTO CHE è LUNGO

                centrega.Alignment = StringAlignment.Near
                centrega.LineAlignment = StringAlignment.Near

                rett = New Rectangle(566, rigodo - 10, 225, 30)
                e.Graphics.DrawString(gridGuide.Item("guiIstr", rig).Value.ToString, carattere2, Brushes.Black, rett, centrega)

            Else
                e.Graphics.DrawString(gridGuide.Item("guiIstr", rig).Value.ToString, carattere4, Brushes.Black, 566, rigodo)
            End If


            startrigo = startrigo + 1

            'LINEA DIVISORIA TRA LE CELLE
            If startrigo <> 30 Then
                e.Graphics.DrawLine(penna, 25, rigodo + 13, 795, rigodo + 13)
            End If

            ' Rows are 30 points apart starting at 135, so 30 rows reach y 1005, inside the frame
            ' that ends at 1020.
            rigodo = rigodo + 30

            If startrigo = 30 Then
                Exit For
            End If

        Next

        numeropagina += 1
        'NUMERAZIONE PAGINE
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina & " di " & numeropagine, carattere4, Brushes.Black, 500, 1080)

        ' elementi advances by the rows drawn on this page and becomes the first row of the next
        ' page. For example, with 61 rows it goes to 30, then 60, then 61, and the third page ends
        ' the document.
        elementi = elementi + incrementorighe

        If elementi >= gridGuide.RowCount Then


            ' The hour totals appear only on the last page, below the table frame, which ends at y
            ' 1020. Minutes are divided by 60, so 90 + 45 minutes of module A prints as 2.25.
            e.Graphics.DrawString("TOTALE ORE GUIDE : " & (oreguideA + oreguideB + oreguideC) / 60 & " (MODULO 'A' " & oreguideA / 60 & " - MODULO 'B' " & oreguideB / 60 & " - MODULO 'C' " & oreguideC / 60 & ")", carattere28nr, Brushes.Black, 40, 1050)
            e.HasMorePages = False
        Else
            e.HasMorePages = True

        End If

        ' Translating before rotating makes (5, 900) the pivot. The 270-degree turn then runs the
        ' text upward along the left margin.
        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", carattere1, Brushes.Black, 7, 7)
        ' Without the reset, everything drawn afterwards on this Graphics would stay rotated.
        e.Graphics.ResetTransform()

        carattere1.Dispose()
        carattere2.Dispose()
        carattere4.Dispose()
        carattere5G.Dispose()
        carattere10nr.Dispose()
        carattere28nr.Dispose()
        carattere12GiU.Dispose()
        carattere12GiUS.Dispose()
        carattere13GU.Dispose()
        carattere13GUS.Dispose()

        carattere1 = Nothing
        carattere2 = Nothing
        carattere4 = Nothing
        carattere5G = Nothing
        carattere10nr = Nothing
        carattere28nr = Nothing
        carattere12GiU = Nothing
        carattere12GiUS = Nothing
        carattere13GU = Nothing
        carattere13GUS = Nothing

        Return e

        e.HasMorePages = False

    End Function

#End Region

#Region "STAMPA DELL'ELENCO VISITE MEDICHE SVOLTE"

    ''' <summary>
    ''' Renders one page of the medical visit list and works like the calendar. Pages hold up to 50
    ''' rows at 17-point spacing, and position carries across pages in elementi.
    ''' </summary>
    Function staVISITE(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As System.Drawing.Printing.PrintPageEventArgs

        On Error Resume Next

        'UTILIZZO VARI TIPI DI CARATTERI PER IL TESTO ODIERNO STANDARD
        Dim carattere1 As New Font("Times New Roman", 7) 'X SCRITTA NOMINATIVO
        Dim carattere2 As New Font("Times New Roman", 8) 'X SCRITTA NOMINATIVO
        Dim carattere4 As New Font("Times New Roman", 7) 'X SCRITTA NOMINATIVO 
        Dim carattere5G As New Font("Times New Roman", 9, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere28nr As New Font("Times New Roman", 10, FontStyle.Bold) 'X SCRITTA NOMINATIVO 
        Dim carattere28H As New Font("Times New Roman", 28, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere30H As New Font("Times New Roman", 30, FontStyle.Bold) 'X SCRITTA NOMINATIVO
        Dim carattere11nr As New Font("Times New Roman", 11) ' X STAMPARE DATA EMISSIONE
        Dim carattere10nr As New Font("Times New Roman", 10) ' X STAMPARE DATA EMISSIONE
        Dim carattere12GiU As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic) 'X SCRITTA NOMINATIVO
        Dim carattere12nr As New Font("Times New Roman", 12) ' X STAMPARE DATA EMISSIONE

        'IMPOSTO UNA PENNA (LINEA) COLORE NERO DA MEZZO PUNTO PER DISEGNARE I BORDI DI UN RETTANGOLO
        Dim penna As New Pen(Color.Black, 0.5F)

        startrigo = 0

        Dim rett As New Rectangle(30, 30, 740, 20)
        Dim centrega As New StringFormat()
        centrega.Alignment = StringAlignment.Center
        centrega.LineAlignment = StringAlignment.Center
        Dim testoes As String = ""

        e.Graphics.DrawString("VISITE MEDICHE EFFETTUATE DAL " & visdatini.MyDate.Text & " AL " & visdatfin.MyDate.Text, carattere12GiU, Brushes.Black, rett, centrega)

        If codmed.Text.Trim <> "" Then
            testoes = "CODICE ISCRIZIONE ALBO " & codmed.Text.Trim
        End If

        rett = New Rectangle(30, 50, 740, 20)
        e.Graphics.DrawString(testoes, carattere12GiU, Brushes.Black, rett, centrega)

        'SPECIFICO LA GRANDEZZA DEL RETTANGOLO PER IL NUMERO DI RIGHE CHE DEVONO CONTENERCI
        Dim rettang As New Rectangle(25, 100, 770, 880)

        'UTILIZZO IL RETTANGOLO PER DISEIGNARE UN BORDO AL TESTO DIMENSIONANDOLO DI LARGHEZZA 'rettang' E COLORE 'penna' CHE HO IMPOSTATO PRIMA.
        e.Graphics.DrawRectangle(penna, rettang)

        'TESTATE TABELLA-----------------------------------------------------------------------------
        ''SCRIVO LA RIGA DI TITOLO TABELLA
        e.Graphics.DrawLine(penna, 25, 120, 795, 120)
        'PRIMA COLONNA
        e.Graphics.DrawString("Data Visita", carattere5G, Brushes.Black, 25, 103)
        e.Graphics.DrawLine(penna, 92, 100, 92, 980)

        ' With an enrolment code filter, the code column is dropped and the headers move left.
        If codmed.Text.Trim = "" Then
            'SECONDA COLONNA
            e.Graphics.DrawString("Cod. Albo", carattere5G, Brushes.Black, 93, 103)
            e.Graphics.DrawLine(penna, 155, 100, 155, 980)
            'TERZA COLONNA
            e.Graphics.DrawString("Codice Fiscale", carattere5G, Brushes.Black, 156, 103)
            e.Graphics.DrawLine(penna, 290, 100, 290, 980)
            'QUARTA COLONNA
            e.Graphics.DrawString("Tipo Iscrizione", carattere5G, Brushes.Black, 291, 103)
            e.Graphics.DrawLine(penna, 450, 100, 450, 980)
            'QUINTA COLONNA
            e.Graphics.DrawString("Candidato", carattere5G, Brushes.Black, 451, 103)

        Else
            'SECONDA COLONNA
            e.Graphics.DrawString("Tipo Iscrizione", carattere5G, Brushes.Black, 93, 103)
            e.Graphics.DrawLine(penna, 222, 100, 222, 980)
            'TERZA COLONNA
            e.Graphics.DrawString("Codice Fiscale", carattere5G, Brushes.Black, 223, 103)
            e.Graphics.DrawLine(penna, 492, 100, 492, 980)
            'QUARTA COLONNA
            e.Graphics.DrawString("Candidato", carattere5G, Brushes.Black, 493, 103)
        End If

        'ELENCO --------------------------------------------------------------------------------

        Dim stampa As Boolean = False
        Dim rigodo As Integer = 135 'CORRISPONDE AL TIPO CARATTERE 'carattere4' RIGA ORIGINALE
        Dim totali, incrementorighe, startcinque As Integer

        startcinque = 0
        incrementorighe = 0
        totali = elementi

        For rig As Integer = totali To gridVisite.RowCount - 1

            incrementorighe = incrementorighe + 1


            'PRIMA COLONNA GUIDE STRING - DA STAMPARE

            Dim datavis As Date
            datavis = CDate(gridVisite.Item("medData", rig).Value.ToString)
            e.Graphics.DrawString(Format(datavis, "dd/MM/yyyy"), carattere4, Brushes.Black, 26, rigodo)

            ' With an enrolment code filter the code is left out and the values move under the
            ' headers drawn above for that layout.
            'SECONDA COLONNA CONTRATTO STRING - DA STAMPARE
            If codmed.Text.Trim = "" Then e.Graphics.DrawString(gridVisite.Item("MedCod", rig).Value.ToString, carattere4, Brushes.Black, 94, rigodo)

            'TERZA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridVisite.Item("medcf", rig).Value.ToString, carattere4, Brushes.Black, If(codmed.Text.Trim = "", 156, 224), rigodo)

            'QUARTA COLONNA CONTRATTO STRING - DA STAMPARE
            e.Graphics.DrawString(gridVisite.Item("medIscrizione", rig).FormattedValue.ToString, carattere4, Brushes.Black, If(codmed.Text.Trim = "", 292, 94), rigodo)

            e.Graphics.DrawString(gridVisite.Item("mediscritto", rig).Value.ToString, carattere4, Brushes.Black, If(codmed.Text.Trim = "", 452, 494), rigodo)

            startrigo = startrigo + 1

            'LINEA DIVISORIA TRA LE CELLE
            If startrigo <> 50 Then
                e.Graphics.DrawLine(penna, 25, rigodo + 11, 795, rigodo + 11)
            End If

            rigodo = rigodo + 17

            If startrigo = 50 Then
                Exit For
            End If

        Next

        numeropagina += 1

        ' The grand total is the whole grid's row count and is printed on every page, not just the
        ' last.
        e.Graphics.DrawString("Corrispondenze Totali : " & gridVisite.RowCount.ToString, carattere5G, Brushes.Black, 60, 1020)
        'NUMERAZIONE PAGINE
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina & " di " & numeropagine, carattere4, Brushes.Black, 500, 1080)


        elementi = elementi + incrementorighe

        If elementi >= gridVisite.RowCount Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True

        End If

        e.Graphics.TranslateTransform(5, 900)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", carattere1, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()

        carattere1.Dispose()
        carattere2.Dispose()
        carattere4.Dispose()
        carattere5G.Dispose()
        carattere10nr.Dispose()
        carattere28nr.Dispose()
        carattere12GiU.Dispose()

        carattere1 = Nothing
        carattere2 = Nothing
        carattere4 = Nothing
        carattere5G = Nothing
        carattere10nr = Nothing
        carattere28nr = Nothing
        carattere12GiU = Nothing

        Return e

        e.HasMorePages = False

    End Function


#End Region

#Region "PRINTDOC-ANTEPRIMA-STAMPA"

    ''' <summary>
    ''' Resets page position, page counter and module totals at the start of every print or preview
    ''' run. This stops a preview followed by a print from continuing or doubling the previous run's
    ''' numbers.
    ''' </summary>
    Private Sub documentodastampare_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.BeginPrint

        elementi = 0
        numeropagina = 0
        oreguideA = 0
        oreguideB = 0
        oreguideC = 0

    End Sub

    ''' <summary>
    ''' Only the position and page counter are reset here. The module totals are reset in
    ''' BeginPrint.
    ''' </summary>
    Private Sub documentodastampare_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.EndPrint

        elementi = 0
        numeropagina = 0

    End Sub

    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click

        ' Index 0 is the "****" placeholder added on load, so a real school code must be chosen
        ' first.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Cod. Autoscuola'.")
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If

        If listStampe.SelectedIndex = 0 Then
            If Val(nMod1561.Text) = 0 Then
                MsgBox("Indicare la quantità di moduli da richiedere.")
                nMod1561.Focus()
                Exit Sub
            End If
        End If

        If listStampe.SelectedIndex = 1 Then
            If Val(Nlibretti.Text) = 0 Then
                MsgBox("Indicare la quantità di libretti da vidimare.")
                Nlibretti.Focus()
                Exit Sub
            End If
        End If

        ' For these report choices the page count is based on the candidate grid at 30 rows per
        ' page.
        If listStampe.SelectedIndex = 2 Or listStampe.SelectedIndex = 5 Or listStampe.SelectedIndex = 6 Or listStampe.SelectedIndex = 7 Then
            numeropagine = Math.Ceiling(eleCandidati.RowCount / 30)
        End If

        finestraanteprima.Document = documentodastampare

        finestraanteprima.WindowState = FormWindowState.Maximized

        finestraanteprima.ShowDialog()

    End Sub

#End Region

#Region "PULSANTI DI NAVIGAZIONE STRUMENTI VARI"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        creaarchivio.ShowDialog()

    End Sub

    Private Sub btnScadenze_Click(sender As Object, e As EventArgs) Handles btnScadenze.Click

        creascadenze.ShowDialog()

    End Sub


    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        vpnform.ShowDialog()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' Reverses what a successful search does: the results panel is hidden and the print group
        ' enabled again.
        Groupelegui.Visible = False
        groupStampe.Enabled = True

    End Sub

    'GRUPPO CALENDARIO GUIDE
    Private Sub btnguide_Click(sender As Object, e As EventArgs) Handles btnguide.Click


        ' This is the text of an empty date field with its mask, meaning no date was typed.
        If dataguiINI.MyDate.Text = "  /  /    " Then
            MsgBox("Digitare la 'DATA' da cui si desidera iniziare la ricerca.")
            dataguiINI.Focus()
            Exit Sub
        End If

        If dataguiFIN.MyDate.Text = "  /  /    " Then
            MsgBox("Digitare la 'DATA' fino alla quale si desidera effettuare la ricerca.")
            dataguiFIN.Focus()
            Exit Sub
        End If

        ' A date that cannot be converted is rejected. Comparing OADate values checks calendar
        ' order, so a start date after the end date is rejected too.
        If Not IsDate(dataguiINI.MyDate.Text) OrElse Not IsDate(dataguiFIN.MyDate.Text) OrElse CDate(dataguiINI.MyDate.Text).ToOADate > CDate(dataguiFIN.MyDate.Text).ToOADate Then
            MsgBox("Le date digitate non sono valide.")
            dataguiINI.Focus()
            Exit Sub
        End If

        ' The length check uses the untrimmed text. Any non-blank plate shorter than 6 characters
        ' is rejected.
        If targagui.Text.Trim <> "" And targagui.Text.Length < 6 Then
            MsgBox("Il 'Numero Targa' digitato non è valido.")
            targagui.Focus()
            Exit Sub
        End If

        ' The instructor filter matches surname and first name together, so a search with only one
        ' of them is refused.
        If (cogistrgui.Text.Trim = "" And nomistrgui.Text.Trim <> "") Or (cogistrgui.Text.Trim <> "" And nomistrgui.Text.Trim = "") Then
            MsgBox("Se si sceglie di effettuare la ricerca per 'Istruttore' vanno compilati sia il 'Cognome' che il 'Nome'.")
            Exit Sub
        End If

        Dim dataguide As New DataTable
        Dim cercaguide As String = ""
        messag = ""
        ' A new command for each search stops parameters added by a previous search from carrying
        ' over.
        commgeca = New MySqlCommand

        Try
            Using connGarbeto As New MySqlConnection(strMySqlConn)

                connGarbeto.Open()

                ' Duration is the minute difference between start and end time followed by a space
                ' and an apostrophe. The print code depends on this format when it sums the
                ' minutes.
                cercaguide = "Select datag, DATE_FORMAT(orain, '%H:%i') as orain,DATE_FORMAT(orafi, '%H:%i') as orafi, concat(TIMESTAMPDIFF(MINUTE,orain,orafi),' ','''')  as durata, tipo, concat(cogn,' ',nom) as candid, concat(cognome,' ',nome) as istrut, targa from iscritti inner join guiobb on iscritti.cod_ana = guiobb.iscritti_cod_ana "
                ' The dates go into the query as yyyy-MM-dd text taken from CDate. The plate and
                ' instructor names are passed as parameters.
                cercaguide &= " where datag >= '" & Format(CDate(dataguiINI.MyDate.Text), "yyyy-MM-dd") & "' and datag <= '" & Format(CDate(dataguiFIN.MyDate.Text), "yyyy-MM-dd") & "' "
                If targagui.Text.Trim <> "" Then
                    cercaguide &= " And targa = @targa"
                    commgeca.Parameters.AddWithValue("@targa", targagui.Text.Trim)
                End If
                If cogistrgui.Text.Trim <> "" Then
                    cercaguide &= " and cognome = @cognome and nome = @nome"
                    commgeca.Parameters.AddWithValue("@cognome", cogistrgui.Text.Trim)
                    commgeca.Parameters.AddWithValue("@nome", nomistrgui.Text.Trim)
                End If
                ' The sort by date and then end time decides the order of the printed calendar
                ' pages.
                cercaguide += " order by datag ASC, orafi ASC"

                commgeca.Connection = connGarbeto
                commgeca.CommandText = cercaguide

                Try
                    Using datareader As MySqlDataReader = commgeca.ExecuteReader
                        dataguide.Load(datareader)
                    End Using
                    'ALIMENTO IL DATAGRID
                    gridGuide.DataSource = dataguide
                Catch exc As Exception
                    messag = "Errore durante la ricerca :" & vbLf & exc.Message
                End Try

            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        dataguide.Dispose()
        ' Any connection or query error is shown in msgeca and stops here, before the results
        ' panel opens.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If

        ' The results panel opens and the print group is locked only when rows were found.
        If gridGuide.RowCount > 0 Then
            'GRUPPO STAMPE
            groupStampe.Enabled = False
            'GRUPPO GUIDE
            Groupelegui.BringToFront()
            'TOLGO INVISIBILITA
            Groupelegui.Visible = True
        Else
            MsgBox("Nessuna corrispondenza in archivio.")
        End If

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click

        'SETTO IL N° DI PAGINE COME PER LA STAMPA DEL MODELLO 2
        numeropagine = Math.Ceiling(gridGuide.RowCount / 30)

        finestraanteprima.Document = documentodastampare

        finestraanteprima.WindowState = FormWindowState.Maximized

        finestraanteprima.ShowDialog()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        'SETTO IL N° DI PAGINE COME PER LA STAMPA DEL MODELLO 2
        numeropagine = Math.Ceiling(gridGuide.RowCount / 30)

        If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The printer chosen in the dialog is copied to the document before Print, otherwise
            ' the document's own settings would be used.
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            documentodastampare.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()

        End If

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        ' Hides the visit panel and re-enables the print group.
        GroupVisite.Visible = False
        groupStampe.Enabled = True

    End Sub

#End Region

#End Region

    Private Sub MENUSTRUMENTI_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        cmbIscrizione.SelectedIndex = 0

        ' codautos starts with the "****" placeholder and Codautos2 with "TUTTE". Both lists then
        ' receive the same codes, skipping rows whose code is Nothing.
        codautos.Items.Clear()
        codautos.Items.Add("****")
        Codautos2.Items.Clear()
        Codautos2.Items.Add("TUTTE")
        For r As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not (frmmenu.dAutoscuole.Item("codaut", r).Value Is Nothing) Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", r).Value.ToString)
                Codautos2.Items.Add(frmmenu.dAutoscuole.Item("codaut", r).Value.ToString)
            End If
        Next
        ' More than two items means at least two schools, so the placeholder stays selected.
        ' Otherwise "TUTTE" is removed and the single school is preselected in both lists.
        If codautos.Items.Count > 2 Then
            codautos.SelectedIndex = 0
            Codautos2.SelectedIndex = 0
        Else
            Codautos2.Items.Remove("TUTTE")
            Codautos2.SelectedIndex = 0
            codautos.SelectedIndex = 1
        End If

        caricaesaminatori()

    End Sub

End Class
