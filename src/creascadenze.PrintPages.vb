' Prints the rows of the eleIscritti grid in two ways: as a paged table whose heading and middle
' columns depend on the list type chosen in cmbTipodoc, and as a sheet of three-line address
' labels. Each PrintPage handler starts at the form field elementi, draws as many rows as fit on
' the page, and adds the count drawn to elementi. It then asks for another page until every grid
' row has been printed. So elementi, and numeropagina for the table, must hold their starting
' values before a print or preview begins. The button handler opens the preview window on the
' table document.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page of the table: a fixed header, up to 20 grid rows of 35 units each from y 100,
    ''' and a footer, then sets HasMorePages from how many rows remain. Grid row i lands on page i \
    ''' 20 + 1, so zero-based row 45 is the sixth row of page 3.
    ''' </summary>
    Private Sub documentodastampare2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare2.PrintPage
        ' Any statement that throws is skipped and drawing goes on. A cell that can't be
        ' converted, such as a date string that does not parse or a licence number shorter than
        ' the ten characters Substring takes, leaves its box empty instead of stopping the page.
        On Error Resume Next
        Dim fonte11 As New Font("Courier New", 9)
        Dim fonte10 As New Font("Courier New", 8)
        Dim fonte9 As New Font("Times New Roman", 8)
        Dim fonte8 As New Font("Times New Roman", 11)
        Dim fonte9gr As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fonte11grs As New Font("Times New Roman", CSng(12), CType((FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline), FontStyle))
        Dim fonte10gr As New Font("Times New Roman", 12, FontStyle.Bold)

        Dim linea1 As New Pen(Color.Black, 0.5)
        ' startrigo counts the rows drawn on this page; it restarts at zero for each page and is
        ' later added to elementi.
        startrigo = 0
        Dim mystringformat As New StringFormat
        Dim lato As Integer
        ' lato, the paper width minus 30, is the lower end of every vertical column rule, so each
        ' rule runs from y 60 down to that value.
        lato = e.PageSettings.PaperSize.Width - 30
        mystringformat.Alignment = StringAlignment.Center
        mystringformat.LineAlignment = StringAlignment.Center

        ' List type 0 gets licence-expiry headings with age and licence/expiry columns. A cmbMesi
        ' index of 0 names the whole year in the title, and any other index names the selected
        ' month.
        If cmbTipodoc.SelectedIndex = 0 Then
            If cmbMesi.SelectedIndex = 0 Then
                e.Graphics.DrawString("PATENTI IN SCADENZA RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            Else
                e.Graphics.DrawString("PATENTI IN SCADENZA NEL MESE DI " & cmbMesi.SelectedItem & " RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            End If
            e.Graphics.DrawString("ETA'", fonte9gr, Brushes.Black, 340, 60)
            e.Graphics.DrawString("SCAD.", fonte9gr, Brushes.Black, 340, 75)
            e.Graphics.DrawLine(linea1, 385, 60, 385, lato)
                e.Graphics.DrawString("N° PATENTE ", fonte9gr, Brushes.Black, 390, 60)
                e.Graphics.DrawString("SCADENZA", fonte9gr, Brushes.Black, 390, 75)
            e.Graphics.DrawLine(linea1, 460, 60, 460, lato)
            e.Graphics.DrawString("RECAPITO", fonte9gr, Brushes.Black, 465, 60)
            e.Graphics.DrawString("TELEFONICO", fonte9gr, Brushes.Black, 465, 75)
        End If
        ' The C.Q.C. list replaces the age and licence columns with two expiry-date columns and
        ' moves the phone column 15 units right, matching the x positions its row data uses below.
        If cmbTipodoc.SelectedIndex = 1 Then
            If cmbMesi.SelectedIndex = 0 Then
                e.Graphics.DrawString("PATENTI C.Q.C. IN SCADENZA RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            Else
                e.Graphics.DrawString("PATENTI C.Q.C. IN SCADENZA NEL MESE DI " & cmbMesi.SelectedItem & " RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            End If
            e.Graphics.DrawString("SCADENZA", fonte9gr, Brushes.Black, 340, 60)
            e.Graphics.DrawString("MERCI", fonte9gr, Brushes.Black, 340, 75)
            e.Graphics.DrawLine(linea1, 405, 60, 405, lato)
            e.Graphics.DrawString("SCADENZA", fonte9gr, Brushes.Black, 410, 60)
            e.Graphics.DrawString("PERSONE", fonte9gr, Brushes.Black, 410, 75)
            e.Graphics.DrawLine(linea1, 475, 60, 475, lato)
            e.Graphics.DrawString("RECAPITO", fonte9gr, Brushes.Black, 480, 60)
            e.Graphics.DrawString("TELEFONICO", fonte9gr, Brushes.Black, 480, 75)


        End If
        ' Types 2 and 3 share one column layout (birth date, licence, phone) and differ only in
        ' the age, 16 or 18, named in the title.
        If cmbTipodoc.SelectedIndex = 2 Then
            If cmbMesi.SelectedIndex = 0 Then
                e.Graphics.DrawString("ISCRITTI CHE COMPIRANNO 16 ANNI NEL " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            Else
                e.Graphics.DrawString("ISCRITTI CHE COMPIRANNO 16 ANNI NEL MESE DI " & cmbMesi.SelectedItem & " RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            End If
            e.Graphics.DrawString("DATA", fonte9gr, Brushes.Black, 340, 60)
            e.Graphics.DrawString("NASC.", fonte9gr, Brushes.Black, 340, 75)
            e.Graphics.DrawLine(linea1, 385, 60, 385, lato)
            e.Graphics.DrawString("N° PATENTE ", fonte9gr, Brushes.Black, 390, 60)
            e.Graphics.DrawString("SCADENZA", fonte9gr, Brushes.Black, 390, 75)
            e.Graphics.DrawLine(linea1, 460, 60, 460, lato)
            e.Graphics.DrawString("RECAPITO", fonte9gr, Brushes.Black, 465, 60)
            e.Graphics.DrawString("TELEFONICO", fonte9gr, Brushes.Black, 465, 75)
        End If
        If cmbTipodoc.SelectedIndex = 3 Then
            If cmbMesi.SelectedIndex = 0 Then
                e.Graphics.DrawString("ISCRITTI CHE COMPIRANNO 18 ANNI NEL " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            Else
                e.Graphics.DrawString("ISCRITTI CHE COMPIRANNO 18 ANNI NEL MESE DI " & cmbMesi.SelectedItem & " RELATIVE ALL'ANNO " & cmbAnno.SelectedItem, fonte11grs, Brushes.Black, 200, 10)
            End If
            e.Graphics.DrawString("DATA", fonte9gr, Brushes.Black, 340, 60)
            e.Graphics.DrawString("NASC.", fonte9gr, Brushes.Black, 340, 75)
            e.Graphics.DrawLine(linea1, 385, 60, 385, lato)
            e.Graphics.DrawString("N° PATENTE ", fonte9gr, Brushes.Black, 390, 60)
            e.Graphics.DrawString("SCADENZA", fonte9gr, Brushes.Black, 390, 75)
            e.Graphics.DrawLine(linea1, 460, 60, 460, lato)
            e.Graphics.DrawString("RECAPITO", fonte9gr, Brushes.Black, 465, 60)
            e.Graphics.DrawString("TELEFONICO", fonte9gr, Brushes.Black, 465, 75)
        End If
        ' These columns appear for every list type: progressive number, surname and name,
        ' residence and address, separated by rules at x 90, 335, 630 and 830.
        e.Graphics.DrawString("NUMERO", fonte9gr, Brushes.Black, 29, 60)
        e.Graphics.DrawString("PROGR.", fonte9gr, Brushes.Black, 29, 75)
        e.Graphics.DrawLine(linea1, 90, 60, 90, lato)
        e.Graphics.DrawString("COGNOME", fonte9gr, Brushes.Black, 95, 60)
        e.Graphics.DrawString("e NOME", fonte9gr, Brushes.Black, 95, 75)
        e.Graphics.DrawLine(linea1, 335, 60, 335, lato)
        e.Graphics.DrawLine(linea1, 630, 60, 630, lato)
        e.Graphics.DrawString("LOCALITA' ", fonte9gr, Brushes.Black, 635, 60)
        e.Graphics.DrawString("RESIDENZA", fonte9gr, Brushes.Black, 635, 75)
        e.Graphics.DrawLine(linea1, 830, 60, 830, lato)


        e.Graphics.DrawString("INDIRIZZO", fonte9gr, Brushes.Black, 835, 60)

        ' Data rows begin at y 100, below the two header lines at 60 and 75.
        rigo = 100

        Dim mycoord As New Rectangle

        ' The loop starts at elementi, the first row no earlier page has printed, and leaves early
        ' once 20 rows are drawn.
        For i As Integer = elementi To eleIscritti.RowCount - 1
            ' The number is re-centred on every row because later cells switch the shared
            ' StringFormat to Near alignment.
            mystringformat.Alignment = StringAlignment.Center
            mystringformat.LineAlignment = StringAlignment.Center
            mycoord = New Rectangle(20, rigo, 70, 15)
            ' The progressive number is the page's first row index plus the rows already drawn on
            ' this page plus one: with elementi 20 and startrigo 2 it prints 23.
            e.Graphics.DrawString(elementi + startrigo + 1, fonte9, Brushes.Black, mycoord, mystringformat)


            mystringformat.Alignment = StringAlignment.Near
            mystringformat.LineAlignment = StringAlignment.Center
            ' Each row has two 15-unit lines, surname on the first and name on the second.
            mycoord = New Rectangle(95, rigo, 245, 15)
            e.Graphics.DrawString((eleIscritti.Item("eleCognome", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
            mycoord = New Rectangle(95, rigo + 15, 245, 15)
            e.Graphics.DrawString((eleIscritti.Item("eleNome", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)


            ' For the 16 and 18 lists the birth date is split, with day and month on the first
            ' line and the year beneath it.
            If cmbTipodoc.SelectedIndex = 2 Or cmbTipodoc.SelectedIndex = 3 Then
                If Not IsNothing(eleIscritti.Item("datanx", i).Value) Then
                    mycoord = New Rectangle(340, rigo, 245, 15)
                    e.Graphics.DrawString(Format(CType(eleIscritti.Item("datanx", i).Value.ToString, Date), "dd-MM"), fonte9, Brushes.Black, mycoord, mystringformat)
                    mycoord = New Rectangle(340, rigo + 15, 245, 15)
                    e.Graphics.DrawString(Year(CType(eleIscritti.Item("datanx", i).Value.ToString, Date)), fonte9, Brushes.Black, mycoord, mystringformat)

                End If

                mycoord = New Rectangle(390, rigo, 245, 15)
                ' Only the first ten characters of the licence number are printed.
                e.Graphics.DrawString((eleIscritti.Item("elenpatente", i).Value.ToString.Substring(0, 10)), fonte9, Brushes.Black, mycoord, mystringformat)
                mycoord = New Rectangle(390, rigo + 15, 245, 15)
                e.Graphics.DrawString(CType(eleIscritti.Item("elescadenza", i).Value.ToString, Date).ToShortDateString, fonte9, Brushes.Black, mycoord, mystringformat)
                mycoord = New Rectangle(465, rigo, 150, 15)
                ' Place and phone are skipped when their cell holds DBNull, which leaves those
                ' boxes blank.
                If Not IsDBNull(eleIscritti.Item("eleubi", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eleubi", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
                mycoord = New Rectangle(465, rigo + 15, 150, 15)
                If Not IsDBNull(eleIscritti.Item("eletel", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eletel", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
            End If
            ' Type 0 prints the age in the first middle column; the licence, expiry, place and
            ' phone cells use the same positions as the 16/18 layout.
            If cmbTipodoc.SelectedIndex = 0 Then
                mycoord = New Rectangle(340, rigo, 245, 15)
                If Not IsNothing(eleIscritti.Item("etax", i).Value) Then

                    e.Graphics.DrawString((eleIscritti.Item("etax", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
                mycoord = New Rectangle(390, rigo, 245, 15)
                e.Graphics.DrawString((eleIscritti.Item("elenpatente", i).Value.ToString.Substring(0, 10)), fonte9, Brushes.Black, mycoord, mystringformat)
                mycoord = New Rectangle(390, rigo + 15, 245, 15)
                e.Graphics.DrawString(CType(eleIscritti.Item("elescadenza", i).Value.ToString, Date).ToShortDateString, fonte9, Brushes.Black, mycoord, mystringformat)
                mycoord = New Rectangle(465, rigo, 150, 15)
                If Not IsDBNull(eleIscritti.Item("eleubi", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eleubi", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
                mycoord = New Rectangle(465, rigo + 15, 150, 15)
                If Not IsDBNull(eleIscritti.Item("eletel", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eletel", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
            End If
            ' C.Q.C. rows show the two expiry dates as dd/MM/yyyy at x 340 and 410, and place and
            ' phone move to x 480.
            If cmbTipodoc.SelectedIndex = 1 Then
                mycoord = New Rectangle(340, rigo, 150, 15)
                If Not IsDBNull(eleIscritti.Item("elecqcm", i).Value) Then
                    e.Graphics.DrawString(Format(CType(eleIscritti.Item("elecqcm", i).Value.ToString, Date), "dd/MM/yyyy"), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
                mycoord = New Rectangle(410, rigo, 150, 15)
                If Not IsDBNull(eleIscritti.Item("elecqcp", i).Value) Then
                    e.Graphics.DrawString(Format(CType(eleIscritti.Item("elecqcp", i).Value.ToString, Date), "dd/MM/yyyy"), fonte9, Brushes.Black, mycoord, mystringformat)
                End If

                mycoord = New Rectangle(480, rigo, 150, 15)
                If Not IsDBNull(eleIscritti.Item("eleubi", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eleubi", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
                mycoord = New Rectangle(480, rigo + 15, 150, 15)
                If Not IsDBNull(eleIscritti.Item("eletel", i).Value) Then
                    e.Graphics.DrawString((eleIscritti.Item("eletel", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                End If
            End If

            ' When both postcode and city are present and the city is not empty, the residence
            ' line reads like "12345 - Town". Without a postcode, only a non-empty city is drawn.
            mycoord = New Rectangle(635, rigo, 245, 15)
            If Not IsNothing(eleIscritti.Item("elecaprX", i).Value) Then
                If Not IsNothing(eleIscritti.Item("elecittax", i).Value) Then
                    If eleIscritti.Item("elecittax", i).Value.ToString <> "" Then
                        e.Graphics.DrawString((eleIscritti.Item("elecaprX", i).Value.ToString) & " - " & (eleIscritti.Item("elecittax", i).Value.ToString), fonte9, Brushes.Black, mycoord, mystringformat)
                    Else
                        e.Graphics.DrawString(eleIscritti.Item("elecittax", i).Value.ToString, fonte9, Brushes.Black, mycoord, mystringformat)
                    End If
                End If
            Else
                If Not IsNothing(eleIscritti.Item("elecittax", i).Value) Then
                    If eleIscritti.Item("elecittax", i).Value.ToString <> "" Then
                        e.Graphics.DrawString(eleIscritti.Item("elecittax", i).Value.ToString, fonte9, Brushes.Black, mycoord, mystringformat)
                    End If
                End If
            End If
            ' The province goes on the second line in parentheses, and only when it is not empty.
            mycoord = New Rectangle(635, rigo + 15, 245, 15)
            If Not IsNothing(eleIscritti.Item("eleprovx", i).Value) Then
                If eleIscritti.Item("eleprovx", i).Value.ToString <> "" Then
                    e.Graphics.DrawString("(" & eleIscritti.Item("eleprovx", i).Value.ToString & ")", fonte9, Brushes.Black, mycoord, mystringformat)
                End If
            End If

            mycoord = New Rectangle(835, rigo, 245, 15)

            ' The address joins eletopo, eleindi and elenciv, adding each with a trailing space
            ' only when it is non-empty. It is drawn in the smaller Courier font, and a trailing
            ' space is left only when the last part is missing.
            Dim estraente As String = ""

            If Not IsNothing(eleIscritti.Item("eletopo", i).Value) Then
                If eleIscritti.Item("eletopo", i).Value.ToString <> "" Then
                    estraente = eleIscritti.Item("eletopo", i).Value.ToString & " "
                End If
            End If
            If Not IsNothing(eleIscritti.Item("eleindi", i).Value) Then
                If eleIscritti.Item("eleindi", i).Value.ToString <> "" Then
                    estraente = estraente & eleIscritti.Item("eleindi", i).Value.ToString & " "
                End If
            End If
            If Not IsNothing(eleIscritti.Item("elenciv", i).Value) Then
                If eleIscritti.Item("elenciv", i).Value.ToString <> "" Then
                    estraente = estraente & eleIscritti.Item("elenciv", i).Value.ToString
                End If
            End If

            estraente = estraente.TrimStart
            e.Graphics.DrawString(estraente, fonte10, Brushes.Black, mycoord, mystringformat)
            mycoord = New Rectangle(835, rigo + 15, 245, 15)

            ' A rule is drawn 29 units below each row's top, except after the 20th row of a page.
            ' rigo then moves down 35 units, so the 20th row starts at y 765.
            startrigo = startrigo + 1
            If startrigo <> 20 Then
                e.Graphics.DrawLine(linea1, 25, rigo + 29, 1100, rigo + 29)
            End If
            rigo = rigo + 35
            If startrigo = 20 Then
                Exit For
            End If
        Next
        ' numeropagina is a page counter kept across calls; the footer shows it against
        ' numeropagine, which this handler reads but never computes.
        numeropagina = numeropagina + 1

        e.Graphics.DrawString("Stampa del " & Now & "  - Pagina " & numeropagina & " di " & numeropagine, fonte9, Brushes.Black, 850, 750)

        ' Moving elementi forward by the rows drawn lets the next PrintPage call resume there, and
        ' once it equals RowCount no further page is requested. With 45 rows, pages end at 20, 40
        ' and 45, giving three pages.
        elementi = elementi + startrigo
        If elementi = eleIscritti.RowCount Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

    End Sub
    ''' <summary>
    ''' Draws one page of address labels in three columns and eight rows, at most 24 labels. Each
    ''' label has three lines: full name, street address, and postcode, city and province.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        On Error Resume Next
        Dim G4 As Graphics = e.Graphics

        ' Label coordinates are in millimetres. Each label's box is drawn in the page's unit, a
        ' hundredth of an inch (mm / 0.254): Mono's libgdiplus draws no text under PageUnit = Millimeter.
        Dim centesimi = Function(r As Rectangle) New RectangleF(r.X / 0.254, r.Y / 0.254, r.Width / 0.254, r.Height / 0.254)
        Dim fonte16 As New Font("Courier New", 10)
        Dim fonte8 As New Font("Courier New", 10)
        Dim linea1 As New Pen(Color.Black, 0.5)
        startrigo = 0
        Dim mystringformat As New StringFormat
        Dim margini As Double
        ' margini is half the difference between 1169 and the printable area's height, or the page
        ' height when the printable area reports zero, divided by the constant. Subtracting it
        ' from 7.5 moves the first label row up when that difference is positive; a printable
        ' height of exactly 1169 gives margini 0 and a first row at 7.5.
        margini = (1169 - e.PageSettings.PrintableArea.Height) / 2
        If e.PageSettings.PrintableArea.Height = 0 Then margini = (1169 - e.PageBounds.Height) / 2 ' Mono gives no printable area: the page's height
        margini = margini / 3.77957517575025

        ' rigom, a form field, holds the top of the current label row and is reset at the start of
        ' every page.
        rigom = 7.5 - margini
        Dim mycoord As New Rectangle
        Dim nomesospeso As String = ""
        Dim numerosospeso As String = ""
        Dim infoosped As String = ""
        ' lato is the left edge of the current label column; it starts at 0 on each page.
        Dim lato As Integer = 0

        For i As Integer = elementi To eleIscritti.RowCount - 1

            ' The street line joins eletopo, eleindi and elenciv, each trimmed and followed by a
            ' space, adding a part only when modulo.IsDBNullOrEmpty returns False for its text.
            numerosospeso = ""
            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("eletopo", i).Value.ToString) Then
                numerosospeso = eleIscritti.Item("eletopo", i).Value.ToString.Trim & " "
            End If
            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("eleindi", i).Value.ToString) Then
                numerosospeso = numerosospeso & eleIscritti.Item("eleindi", i).Value.ToString.Trim & " "
            End If
            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("elenciv", i).Value.ToString) Then
                numerosospeso = numerosospeso & eleIscritti.Item("elenciv", i).Value.ToString.Trim & " "
            End If

            nomesospeso = ""
            ' The name line is the trimmed surname, a space, then the trimmed given name.
            nomesospeso = eleIscritti.Item("eleCognome", i).Value.ToString.Trim & " " & eleIscritti.Item("eleNome", i).Value.ToString.Trim
            infoosped = ""

            ' Postcode and city are each followed by a space, and the province follows after one
            ' more space in parentheses, so a complete line has two spaces before the bracket, as
            ' in "12345 Town  (AB)".
            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("elecaprX", i).Value.ToString) Then
                infoosped = eleIscritti.Item("elecaprX", i).Value.ToString.Trim & " "
            End If
            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("elecittax", i).Value.ToString) Then
                infoosped = infoosped & eleIscritti.Item("elecittax", i).Value.ToString.Trim & " "
            End If

            If Not modulo.IsDBNullOrEmpty(eleIscritti.Item("eleprovx", i).Value.ToString) Then
                infoosped = infoosped & " (" & eleIscritti.Item("eleprovx", i).Value.ToString.Trim & ")"
            End If
            mystringformat.Alignment = StringAlignment.Near
            mystringformat.LineAlignment = StringAlignment.Near
            ' Each label line is a 60 by 10 box in millimetres, stacked at rigom, rigom + 10 and
            ' rigom + 20. CInt rounds rigom to a whole millimetre, so 7.5 becomes 8.
            mycoord = New Rectangle(lato, CInt(rigom), 60, 10)
            e.Graphics.DrawString(nomesospeso, fonte8, Brushes.Black, centesimi(mycoord), mystringformat)
            mycoord = New Rectangle(lato, CInt(rigom + 10), 60, 10)
            e.Graphics.DrawString(numerosospeso, fonte8, Brushes.Black, centesimi(mycoord), mystringformat)
            mycoord = New Rectangle(lato, CInt(rigom + 20), 60, 10)
            e.Graphics.DrawString(infoosped, fonte8, Brushes.Black, centesimi(mycoord), mystringformat)

            ' The label column's left edge moves from 0 to 70 to 140 mm. After the third label,
            ' lato returns to 0 and rigom moves down 36 mm, so zero-based label n on a page sits
            ' in column n Mod 3 and row n \ 3.
            If lato = 0 Then
                lato = 70
            ElseIf lato = 70 Then
                lato = 140
            ElseIf lato = 140 Then
                lato = 0
                rigom = rigom + 36
            End If
            startrigo = startrigo + 1
            ' Stopping at 24 labels fills eight rows of three.
            If startrigo = 24 Then
                Exit For
            End If

        Next


        ' Same paging rule as the table: elementi moves forward by the labels drawn. Both handlers
        ' share this field, so one job's final value is where the other would start.
        elementi = elementi + startrigo
        If elementi = eleIscritti.RowCount Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the table document in the preview window, maximized. ShowDialog blocks until the
    ''' window closes, and the preview raises documentodastampare2_PrintPage for each page it
    ''' builds.
    ''' </summary>
    Private Sub btnAnteprimaNO_Click(sender As Object, e As EventArgs) Handles btnAnteprimaNO.Click

        finestraanteprima.Document = documentodastampare2

        finestraanteprima.WindowState = FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub


End Class
