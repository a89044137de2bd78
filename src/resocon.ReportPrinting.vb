' Prints the accounting report held on this form. Each PrintPage call either hands the page to
' stampaprospetto or lays out a listing grouped by operator, then by school, then by single
' payment rows. The first page carries a title, the school's totals and the cash/electronic split,
' and later pages carry only a page number. PrintPage runs once per page, so the loop positions
' (totOp, totOpAut, totRisul) and the skip flags live in fields, letting the next call resume
' where the vertical cursor passed 1000. BeginPrint and EndPrint zero that state, and
' CellFormatting turns stored codes into the labels the printout reuses through FormattedValue.
Imports System.Drawing.Printing

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the value "PROSPETTO" is tested; any other value, Nothing included, selects the
    ''' operator listing.
    ''' </summary>
    Private cosastampo As String
    ''' <summary>
    ''' Incremented at the start of every listing page; BeginPrint zeroes it, so the first call sees
    ''' 1 and draws the header block.
    ''' </summary>
    Private numeropagina As Integer
    ''' <summary>
    ''' Index in eleOperatori where the next page resumes; it is saved whenever a page runs out of
    ''' room inside that operator.
    ''' </summary>
    Private totOp As Integer
    Private totAut As Integer
    ''' <summary>
    ''' Resume index into operat0 rows, reset to 0 once an operator's schools are all printed.
    ''' </summary>
    Private totOpAut As Integer
    ''' <summary>
    ''' Resume index into dettaglitotali rows, set to the row after the last one drawn and reset to
    ''' 0 after each finished school block.
    ''' </summary>
    Private totRisul As Integer
    ''' <summary>
    ''' Vertical cursor in page units; each page restarts it, and any step that pushes it past 1000
    ''' ends the page.
    ''' </summary>
    Private startrigo As Integer
    ''' <summary>
    ''' Cleared at the top of each listing page and set by whichever loop runs out of room; it
    ''' drives the early exits from all three loops and e.HasMorePages.
    ''' </summary>
    Private continua As Boolean
    ''' <summary>
    ''' When set, the resumed page skips the operator heading, because the break came after that
    ''' heading was already printed.
    ''' </summary>
    Private saltaop As Boolean
    ''' <summary>
    ''' Same for the school summary line; set only when the break comes after that line was drawn.
    ''' </summary>
    Private saltarigosommaop As Boolean
    ''' <summary>
    ''' Same for the detail column headings.
    ''' </summary>
    Private saltaintestazione As Boolean

    ''' <summary>
    ''' Filter expression applied to Bs, rebuilt for every operator/school pair.
    ''' </summary>
    Private filtrobs As String

    ''' <summary>
    ''' PrintPage and CellFormatting look the grid columns up by their Name strings, so a column's
    ''' Name must match those literals.
    ''' </summary>
    Friend WithEvents dettaglitotali As System.Windows.Forms.DataGridView
    Friend WithEvents PanSingolo As System.Windows.Forms.Panel
    Friend WithEvents panPeriodico As System.Windows.Forms.Panel
    Friend WithEvents labTotali As System.Windows.Forms.Label
    Friend WithEvents labTotGui As System.Windows.Forms.Label
    Friend WithEvents labTotAcc As System.Windows.Forms.Label
    Friend WithEvents elecognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elenome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletipoiscrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleiscrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleimporto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eledatapag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elemotivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elepag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents labTotCassa As System.Windows.Forms.Label
    Friend WithEvents elenomeoperatore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodiceoperatore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleElettronico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotacconti0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotacconties0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotguide0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elesco0 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Called once per page until HasMorePages is left False; all paging state it needs between
    ''' calls is kept in the fields above.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage

        If cosastampo = "PROSPETTO" Then
            ' Reassigning e only rebinds the local parameter; the printing system reads the object
            ' it passed in, so only what stampaprospetto sets on that object reaches it.
            e = stampaprospetto(e)
        Else

            Dim documento As String

            ' Reset per page, so a page on which nothing overflows ends the job.
            continua = False

            Dim fontintestazione As New Font("Times New Roman", 9)

            Dim fontcontenuto As New Font("Times New Roman", 11)
            Dim fontcontenuto2 As New Font("Times New Roman", 10, FontStyle.Bold)
            Dim fontcontenuto2no As New Font("Times New Roman", 10)
            Dim fontcontenuto3 As New Font("Times New Roman", 12, FontStyle.Bold)
            Dim fontcontenuto3sotolineato As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Underline)
            Dim fontcontenuto3piccolo As New Font("Times New Roman", 8, FontStyle.Bold)
            Dim fontcontenuto3sotolineatinclinato As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Underline Or FontStyle.Italic)

            Dim fontintestazioneTot As New Font("Times New Roman", 12, FontStyle.Bold)

            Dim LarghezzaPen As Single = 0.5
            Dim brushPen As New System.Drawing.Pen(Color.Black, LarghezzaPen)

            Dim distanzadaaltoperprima As Integer = 0

            ' Top of the listing on later pages; the first page overrides it after its header
            ' block.
            startrigo = 100

            ' Relies on BeginPrint having zeroed the counter, so the header block appears only on
            ' the first call of a job.
            numeropagina = numeropagina + 1
            If numeropagina = 1 Then

                ' The two panels are tested separately: if neither is visible no title is drawn,
                ' and if both are, the two titles overlap at the same spot.
                If PanSingolo.Visible = True Then
                    ' The tag must convert to a date for CDate; the weekday name follows the
                    ' current culture's "dddd" format and is upper-cased.
                    e.Graphics.DrawString("RESOCONTO CONTABILE DI " & UCase(CDate(eleOperatori.Tag).ToString("dddd")) & " - " & eleOperatori.Tag, fontcontenuto3sotolineatinclinato, Brushes.Black, 195, 40)
                End If
                If panPeriodico.Visible = True Then
                    e.Graphics.DrawString("RESOCONTO CONTABILE " & eleOperatori.Tag, fontcontenuto3sotolineatinclinato, Brushes.Black, 195, 40)
                End If

                ' Column headings for the one-line school summary; its values are drawn 20 units
                ' lower, at y 120.
                e.Graphics.DrawString("AUTOSCUOLA", fontcontenuto, Brushes.Black, 30, 100)
                e.Graphics.DrawString("TOT. ACCONTI ", fontcontenuto, Brushes.Black, 160, 100)
                e.Graphics.DrawString("TOT. GUIDE ", fontcontenuto, Brushes.Black, 325, 100)
                e.Graphics.DrawString("TOT. SCONTRINI ", fontcontenuto, Brushes.Black, 445, 100)
                e.Graphics.DrawString("TOT. AUTOSCUOLA", fontcontenuto, Brushes.Black, 600, 100)

                distanzadaaltoperprima = 0

                ' operat0.Tag must hold a value, since ToString is called on it directly.
                e.Graphics.DrawString("Cod. " & operat0.Tag.ToString, fontcontenuto3, Brushes.Black, 45, 120 + distanzadaaltoperprima)

                ' Blank totals print as dashes. PadLeft gets 27 minus the text length as total
                ' width, e.g. "------" (6 chars) gets width 21, so 15 leading spaces; text of 14
                ' or more characters gets none, and text over 27 characters gives a negative
                ' width, which PadLeft rejects with an exception.
                If labTotAcc.Text.ToString.Trim <> "" Then
                    e.Graphics.DrawString(labTotAcc.Text.PadLeft(27 - Len(labTotAcc.Text)), fontcontenuto3, Brushes.Black, 160, 120 + distanzadaaltoperprima)
                Else
                    e.Graphics.DrawString("------".PadLeft(27 - Len("------")), fontcontenuto3, Brushes.Black, 160, 120 + distanzadaaltoperprima)
                End If
                If labTotGui.Text.ToString.Trim <> "" Then
                    e.Graphics.DrawString(labTotGui.Text.PadLeft(27 - Len(labTotGui.Text)), fontcontenuto3, Brushes.Black, 300, 120 + distanzadaaltoperprima)
                Else
                    e.Graphics.DrawString("------".PadLeft(27 - Len("------")), fontcontenuto3, Brushes.Black, 300, 120 + distanzadaaltoperprima)
                End If
                If labTotCassa.Text.ToString.Trim <> "" Then
                    e.Graphics.DrawString(labTotCassa.Text.PadLeft(27 - Len(labTotCassa.Text)), fontcontenuto3, Brushes.Black, 455, 120 + distanzadaaltoperprima)
                Else
                    e.Graphics.DrawString("------".PadLeft(27 - Len("------")), fontcontenuto3, Brushes.Black, 455, 120 + distanzadaaltoperprima)
                End If
                If labTotali.Text.ToString.Trim <> "" Then
                    e.Graphics.DrawString(labTotali.Text.PadLeft(27 - Len(labTotali.Text)), fontcontenuto3, Brushes.Black, 630, 120 + distanzadaaltoperprima)
                Else
                    e.Graphics.DrawString("------".PadLeft(27 - Len("------")), fontcontenuto3, Brushes.Black, 630, 120 + distanzadaaltoperprima)
                End If

                ' Each summary line moves 22 units down and is drawn at 140 + offset − 10, so TOT.
                ' INCASSO lands at y 152, and the cash and electronic lines, when present, at 174
                ' and then 196.
                distanzadaaltoperprima = distanzadaaltoperprima + 22

                e.Graphics.DrawString("TOT. INCASSO ", fontcontenuto3, Brushes.Black, 460, 140 + distanzadaaltoperprima - 10)
                e.Graphics.DrawString(Ltotincasso.Text.PadLeft(27 - Len(Ltotincasso.Text)), fontcontenuto3sotolineato, Brushes.Black, 630, 140 + distanzadaaltoperprima - 10)

                Dim totelletronico As Double = 0
                Dim totcontanti As Double = 0
                ' Sums over every row of eleOperatori, visible or not. With late binding the cell
                ' text is converted to a number for both the comparison and the addition, so only
                ' positive values are added and non-numeric text raises a conversion error.
                For X As Integer = 0 To eleOperatori.Rows.Count - 1

                    If eleOperatori("eleContanti", X).Value.ToString > 0 Then
                        totcontanti = totcontanti + eleOperatori("eleContanti", X).Value.ToString
                    End If
                    If eleOperatori("eleElettronico", X).Value.ToString > 0 Then
                        totelletronico = totelletronico + eleOperatori("eleElettronico", X).Value.ToString
                    End If

                Next

                ' A split line appears only when its sum is above zero, which also decides how far
                ' down the listing starts.
                If totcontanti > 0 Then
                    distanzadaaltoperprima = distanzadaaltoperprima + 22
                    e.Graphics.DrawString("TOT. CONTANTI ", fontcontenuto3, Brushes.Black, 460, 140 + distanzadaaltoperprima - 10)
                    e.Graphics.DrawString(totcontanti.ToString("C").PadLeft(27 - Len(totcontanti.ToString("C"))), fontcontenuto3, Brushes.Black, 630, 140 + distanzadaaltoperprima - 10)
                End If
                If totelletronico > 0 Then
                    distanzadaaltoperprima = distanzadaaltoperprima + 22
                    e.Graphics.DrawString("TOT. ELETTRONICO ", fontcontenuto3, Brushes.Black, 460, 140 + distanzadaaltoperprima - 10)
                    e.Graphics.DrawString(totelletronico.ToString("C").PadLeft(27 - Len(totelletronico.ToString("C"))), fontcontenuto3, Brushes.Black, 630, 140 + distanzadaaltoperprima - 10)
                End If

                ' Listing start on page 1 is 165 plus the offset: 187 with no split lines, 209
                ' with one, 231 with both.
                startrigo = 165
            Else

                ' Later pages show only the page number at the top right, and the offset stays 0,
                ' so the listing begins at 100.
                e.Graphics.DrawString("PAGINA " & numeropagina, fontcontenuto3, Brushes.Black, 660, 40)

            End If

            startrigo = startrigo + distanzadaaltoperprima

            ' Resumes from the operator where the previous page stopped; hidden rows are skipped
            ' and take no space.
            For pu As Integer = totOp To Me.eleOperatori.RowCount - 1

                If eleOperatori.Rows(pu).Visible = True Then

                    ' Checked before anything of this operator is drawn, so the whole operator
                    ' moves to the next page.
                    If startrigo > 1000 Then
                        totOp = pu
                        continua = True
                        Exit For
                    Else

                        ' The heading is drawn at the current cursor without advancing it; the
                        ' school line's own step of 16 places it below.
                        If Not saltaop Then
                            e.Graphics.DrawString("Operatore " & eleOperatori _
                                                          ("elenomeoperatore", pu).Value.ToString & " - Tot. Incassato " & CDbl(eleOperatori _
                                                          ("eleTotali", pu).Value.ToString).ToString("C") & " (Cont. " & CDbl(eleOperatori _
                                                          ("eleContanti", pu).Value.ToString).ToString("C") & " - Elett. " & CDbl(eleOperatori _
                                                          ("eleElettronico", pu).Value.ToString).ToString("C") & ")", fontcontenuto3, Brushes.Black, 30, startrigo)
                        End If

                        ' documento and the three sums are declared inside the operator loop, so
                        ' they start at zero for each operator but keep adding up across all
                        ' matching operat0 rows of that operator.
                        documento = ""
                        Dim totaccontiaut As Double = 0
                        Dim totGuideaut As Double = 0
                        Dim totscontrinoaut As Double = 0
                        ' Walks operat0 from the saved resume row; a row belongs to the operator
                        ' when its first cell equals the operator code, compared late-bound since
                        ' both are Object.
                        For cu As Integer = totOpAut To Me.operat0.RowCount - 1
                            If operat0.Rows(cu).Visible = True Then
                                If operat0(0, cu).Value = eleOperatori("elecodiceoperatore", pu).Value Then

                                    ' operat0.Tag serves as the school name here and, quoted, in
                                    ' the filter below; the total is padded by the same
                                    ' 27-minus-length rule as the header.
                                    documento = "Autoscuola " & operat0.Tag & " Totale " & CDbl(operat0("eletotale0", cu).Value.ToString).ToString("C").PadLeft(27 - Len(CDbl(operat0("eletotale0", cu).Value.ToString).ToString("C")))

                                    '-----------------Scontrino Normale

                                    If Not IsNothing(operat0("elesco0", cu).Value) Then
                                        ' Three columns feed each of the receipt, deposit and
                                        ' lesson sums; cells holding Nothing are skipped, and the
                                        ' string form of any other value is converted to Double by
                                        ' the addition.
                                        totscontrinoaut = totscontrinoaut + operat0("elesco0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("elescoes0", cu).Value) Then
                                        totscontrinoaut = totscontrinoaut + operat0("elescoes0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("elescoAN0", cu).Value) Then
                                        totscontrinoaut = totscontrinoaut + operat0("elescoAN0", cu).Value.ToString
                                    End If

                                    '----------------Acconto-
                                    If Not IsNothing(operat0("eletotacconti0", cu).Value) Then
                                        totaccontiaut = totaccontiaut + operat0("eletotacconti0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("eletotacconties0", cu).Value) Then
                                        totaccontiaut = totaccontiaut + operat0("eletotacconties0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("eletotaccontiAN0", cu).Value) Then
                                        totaccontiaut = totaccontiaut + operat0("eletotaccontiAN0", cu).Value.ToString
                                    End If

                                    '-----------------Guide

                                    If Not IsNothing(operat0("eletotguide0", cu).Value) Then
                                        totGuideaut = totGuideaut + operat0("eletotguide0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("eletotguidees0", cu).Value) Then
                                        totGuideaut = totGuideaut + operat0("eletotguidees0", cu).Value.ToString
                                    End If
                                    If Not IsNothing(operat0("eletotguideAN0", cu).Value) Then
                                        totGuideaut = totGuideaut + operat0("eletotguideAN0", cu).Value.ToString
                                    End If

                                    '----- continua documento

                                    If totaccontiaut > 0 Then
                                        ' Each kind is appended only when positive; e.g. with
                                        ' deposits 30, lessons 0 and receipts 20, only the ACCONTI
                                        ' and CASSA parts are added.
                                        documento = documento & " (" & totaccontiaut.ToString("C") & " in ACCONTI)"
                                    End If
                                    If totGuideaut > 0 Then
                                        documento = documento & " (" & totGuideaut.ToString("C") & " in GUIDE)"
                                    End If
                                    If totscontrinoaut > 0 Then
                                        documento = documento & " (" & totscontrinoaut.ToString("C") & " in CASSA)"
                                    End If

                                    ' If this step passes 1000 the school line is not drawn, and
                                    ' the next page restarts at this same operat0 row with the
                                    ' operator heading suppressed.
                                    startrigo = startrigo + 16
                                    If startrigo > 1000 Then

                                        totOpAut = cu
                                        totOp = pu
                                        saltaop = True
                                        continua = True
                                        Exit For

                                    Else

                                        ' Once something for this operator is placed on the page,
                                        ' the heading must no longer be suppressed.
                                        saltaop = False

                                        ' Suppressed when the previous page already drew this
                                        ' school line before running out of room further down.
                                        If Not saltarigosommaop Then
                                            e.Graphics.DrawString(documento.ToString, fontcontenuto, Brushes.Black, 30, startrigo)
                                        End If

                                        ' Filters by operator and school. The operator code goes
                                        ' in without quotes and is compared as a number; the school
                                        ' code is quoted, as in operat4_SelectionChanged.
                                        Bs.Filter = ""
                                        filtrobs = "codiceoperatore = " & eleOperatori _
                                                        ("elecodiceoperatore", pu).Value.ToString & " and autoscuola = '" & operat0.Tag & "'"
                                        ' After clearing and resetting the filter, Bs.Count counts
                                        ' only this operator and school; at zero the school gets
                                        ' just its summary line.
                                        Bs.Filter = filtrobs

                                        If Bs.Count > 0 Then

                                            ' 16 for the line plus 4 of extra space before the
                                            ' detail headings.
                                            startrigo = startrigo + 16 + 4

                                            ' The school line is already on the old page here, so
                                            ' saltarigosommaop keeps the resumed page from
                                            ' printing it again.
                                            If startrigo > 1000 Then
                                                totOpAut = cu
                                                totOp = pu
                                                saltaop = True
                                                saltarigosommaop = True
                                                continua = True
                                                Exit For
                                            Else

                                                saltarigosommaop = False
                                                saltaop = False

                                                ' The x positions (57, 115, 155, 490, 610, 696) line
                                                ' up with the detail values below; the date column
                                                ' title depends on which panel is visible.
                                                If Not saltaintestazione Then
                                                    e.Graphics.DrawString("Importo", fontcontenuto2, Brushes.Black, 57, startrigo)
                                                    e.Graphics.DrawString("Pag.", fontcontenuto2, Brushes.Black, 115, startrigo)
                                                    e.Graphics.DrawString("Soggetto", fontcontenuto2, Brushes.Black, 155, startrigo)
                                                    e.Graphics.DrawString("Tipo Iscriz.", fontcontenuto2, Brushes.Black, 490, startrigo)
                                                    If PanSingolo.Visible = True Then
                                                        e.Graphics.DrawString("Data Iscr.", fontcontenuto2, Brushes.Black, 610, startrigo)
                                                    End If
                                                    If panPeriodico.Visible = True Then
                                                        e.Graphics.DrawString("Data Pagam.", fontcontenuto2, Brushes.Black, 610, startrigo)
                                                    End If
                                                    e.Graphics.DrawString("Tipologia", fontcontenuto2, Brushes.Black, 696, startrigo)
                                                End If

                                                startrigo = startrigo + 20

                                                ' All three preceding lines are on the old page, so
                                                ' the resumed page skips operator heading, school
                                                ' line and column headings and goes straight to the
                                                ' details.
                                                If startrigo > 1000 Then
                                                    totOpAut = cu
                                                    totOp = pu
                                                    saltaop = True
                                                    saltarigosommaop = True
                                                    continua = True
                                                    saltaintestazione = True
                                                    Exit For
                                                Else

                                                    saltaintestazione = False
                                                    saltarigosommaop = False

                                                    saltaop = False

                                                    ' Walks every row of dettaglitotali from the saved
                                                    ' detail index; unlike the other two grids, row
                                                    ' visibility is not checked.
                                                    For lettoriguidiscon As Integer = totRisul To Me.dettaglitotali.RowCount - 1 'dettaglitotali
                                                        ' The cell text is parsed to Double, formatted as
                                                        ' currency in the current culture and padded to 22
                                                        ' minus its length, e.g. 10 characters give width 12
                                                        ' and 2 leading spaces.
                                                        e.Graphics.DrawString(CDbl(dettaglitotali("eleimporto", lettoriguidiscon).Value.ToString).ToString("C").PadLeft(22 - Len(CDbl(dettaglitotali("eleimporto", lettoriguidiscon).Value.ToString).ToString("C"))), fontintestazione, Brushes.Black, 40, startrigo)
                                                        e.Graphics.DrawString(dettaglitotali("elemotivo", lettoriguidiscon).Value.ToString, fontintestazione, Brushes.Black, 697, startrigo)

                                                        ' Payment type is read from the raw Value, so it
                                                        ' matches the stored codes "C" and "E", not the
                                                        ' labels CellFormatting shows on screen; any other
                                                        ' code leaves the column blank.
                                                        If Not IsNothing(dettaglitotali("elepag", lettoriguidiscon).Value) Then
                                                            If dettaglitotali("elepag", lettoriguidiscon).Value.ToString = "C" Then
                                                                e.Graphics.DrawString("CONT.", fontintestazione, Brushes.Black, 115, startrigo)
                                                            End If
                                                            If dettaglitotali("elepag", lettoriguidiscon).Value.ToString = "E" Then
                                                                e.Graphics.DrawString("ELET.", fontintestazione, Brushes.Black, 115, startrigo)
                                                            End If
                                                        End If

                                                        If PanSingolo.Visible = True Then
                                                            ' Rows whose motive is "CASSA" print a fixed label
                                                            ' instead of a name. In single-day mode other rows
                                                            ' also print the first 10 characters of
                                                            ' eleiscrizione, which must be at least 10 long or
                                                            ' Substring throws.
                                                            If dettaglitotali("elemotivo", lettoriguidiscon).Value.ToString <> "CASSA" Then
                                                                e.Graphics.DrawString(dettaglitotali("elecognome", lettoriguidiscon).Value.ToString & "  " & _
                                                                                      dettaglitotali("elenome", lettoriguidiscon).Value.ToString, fontintestazione, Brushes.Black, 155, startrigo)
                                                                e.Graphics.DrawString(dettaglitotali("eleiscrizione", lettoriguidiscon).Value.ToString.Substring(0, 10), fontintestazione, Brushes.Black, 610, startrigo)
                                                            Else
                                                                e.Graphics.DrawString("EMISSIONE DOCUMENTO COMMERCIALE", fontintestazione, Brushes.Black, 155, startrigo)
                                                            End If
                                                        End If
                                                        If panPeriodico.Visible = True Then
                                                            If dettaglitotali("elemotivo", lettoriguidiscon).Value.ToString <> "CASSA" Then
                                                                e.Graphics.DrawString(dettaglitotali("elecognome", lettoriguidiscon).Value.ToString & "  " & _
                                                                                      dettaglitotali("elenome", lettoriguidiscon).Value.ToString, fontintestazione, Brushes.Black, 155, startrigo)
                                                            Else
                                                                e.Graphics.DrawString("EMISSIONE DOCUMENTO COMMERCIALE", fontintestazione, Brushes.Black, 155, startrigo)
                                                            End If
                                                            ' In periodic mode the payment date's first 10
                                                            ' characters print for every row, CASSA rows
                                                            ' included, with the same length requirement.
                                                            e.Graphics.DrawString(dettaglitotali("eledatapag", lettoriguidiscon).Value.ToString.Substring(0, 10), fontintestazione, Brushes.Black, 610, startrigo)
                                                        End If

                                                        ' FormattedValue passes through
                                                        ' dettaglitotali_CellFormatting, so the label is
                                                        ' printed; labels over 15 characters after trimming
                                                        ' are cut, e.g. "CERTIFICATO MEDICO" prints as
                                                        ' "CERTIFICATO MED".
                                                        If dettaglitotali("eletipoiscrizione", lettoriguidiscon).FormattedValue.ToString.Trim.Length > 15 Then
                                                            e.Graphics.DrawString(dettaglitotali("eletipoiscrizione", lettoriguidiscon).FormattedValue.ToString.Substring(0, 15), fontintestazione, Brushes.Black, 490, startrigo)
                                                        Else
                                                            e.Graphics.DrawString(dettaglitotali("eletipoiscrizione", lettoriguidiscon).FormattedValue.ToString, fontintestazione, Brushes.Black, 490, startrigo)
                                                        End If


                                                        ' The row is drawn before this check, so a row that
                                                        ' ends past 1000 stays on this page and totRisul
                                                        ' points to the next one, never repeating it.
                                                        startrigo = startrigo + 16

                                                        If startrigo > 1000 Then
                                                            totOpAut = cu
                                                            totOp = pu
                                                            totRisul = lettoriguidiscon + 1
                                                            saltaop = True
                                                            saltarigosommaop = True
                                                            continua = True
                                                            saltaintestazione = True
                                                            Exit For
                                                        Else

                                                            saltaintestazione = False
                                                            saltarigosommaop = False
                                                            saltaop = False

                                                        End If
                                                    Next

                                                    ' The break from the detail loop is passed outward;
                                                    ' otherwise the detail index returns to 0 for the
                                                    ' next school block.
                                                    If continua Then
                                                        Exit For
                                                    Else
                                                        totRisul = 0
                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If
                            End If
                        Next

                        ' Likewise outward; otherwise the next operator scans operat0 from its
                        ' first row.
                        If continua Then
                            Exit For
                        Else
                            totOpAut = 0
                        End If

                        If continua Then
                            Exit For
                        End If

                        ' Gap of 30 between operators.
                        startrigo = startrigo + 30

                    End If
                End If
            Next

            ' Footer with the current date and time on every listing page, below the 1000 content
            ' limit.
            e.Graphics.DrawString("Stampa del " & Now, fontintestazione, Brushes.Black, 500, 1080)

            ' HasMorePages True makes the printing system call PrintPage again, which continues
            ' from the saved indexes.
            If continua Then
                e.Graphics.DrawString("SEGUE A PAGINA  " & numeropagina + 1, fontcontenuto3, Brushes.Black, 600, 1100)
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If

            ' Fonts and pen are created on every listing page and released here; the PROSPETTO
            ' branch creates none of them.
            fontintestazione.Dispose()
            fontcontenuto.Dispose()
            fontcontenuto2.Dispose()
            fontcontenuto2no.Dispose()
            fontcontenuto3.Dispose()
            fontcontenuto3sotolineato.Dispose()
            fontcontenuto3piccolo.Dispose()
            fontcontenuto3sotolineatinclinato.Dispose()
            fontintestazioneTot.Dispose()
            brushPen.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Zeroes all paging state, so the first PrintPage call of a job sees page 1 and starts at the
    ''' first row of every grid even if a previous job stopped midway.
    ''' </summary>
    Private Sub documentodastampare_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.BeginPrint

        totOp = 0
        totAut = 0
        totOpAut = 0
        totRisul = 0
        numeropagina = 0
        continua = False
        saltaop = False
        saltarigosommaop = False
        saltaintestazione = False

    End Sub

    ''' <summary>
    ''' Same reset once the job ends, so state never carries into the next job however this one
    ''' finished.
    ''' </summary>
    Private Sub documentodastampare_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.EndPrint

        totOp = 0
        totAut = 0
        totOpAut = 0
        totRisul = 0
        numeropagina = 0
        continua = False
        saltaop = False
        saltarigosommaop = False
        saltaintestazione = False

    End Sub

    Private Sub dettaglitotali_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dettaglitotali.CellContentClick

    End Sub

    ''' <summary>
    ''' Only changes the displayed value; the cells keep their codes. TryCast yields Nothing for
    ''' non-string values, which matches no case, and unlisted codes are shown unchanged.
    ''' </summary>
    Private Sub dettaglitotali_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dettaglitotali.CellFormatting

        If (Me.dettaglitotali.Columns(e.ColumnIndex).Name.Equals("elepag")) Then
            Select Case TryCast(e.Value, String)
                ' "C".ToUpper is just "C", so these cases match the same text as the plain
                ' literals.
                Case "C".ToUpper
                    e.Value = "CONTANTI"
                Case "E"
                    e.Value = "ELETTRONICO"
            End Select
        End If

        ' Codes ending in "|" are matched literally, the bar being their second character.
        If (Me.dettaglitotali.Columns(e.ColumnIndex).Name.Equals("eletipoiscrizione")) Then
            Select Case TryCast(e.Value, String)
                Case "CM".ToUpper
                    e.Value = "CERTIFICATO MEDICO"
                Case "IN".ToUpper
                    e.Value = "INTERNO"
                Case "PR"
                    e.Value = "PRIVATISTA"
                Case "RE"
                    e.Value = "REVISIONE"
                Case "D|"
                    e.Value = "DUPL. DETERIORAMENTO"
                Case "Y|"
                    e.Value = "RINNOVO PATENTE E CQC"
                Case "L|"
                    e.Value = "DUPL. RICLASSIFICAZIONE"
                Case "S|"
                    e.Value = "DUPL. SMARRIMENTO"
                Case "R|"
                    e.Value = "DUPLICATO PATENTE"
                Case "M|"
                    e.Value = "CONV. MILITARE"
                Case "PC"
                    e.Value = "PATENTE CQC - ITALIANI"
                Case "CC"
                    e.Value = "CQC CARD - STRANIERI"
                Case "E|"
                    e.Value = "CONV. ESTERA"
                Case "CV"
                    e.Value = "CONFERMA VALIDITA'"
                Case "EG"
                    e.Value = "ESERCITAZIONE GUIDA"
                Case "AD"
                    e.Value = "ARCHIVIO DATI"
                Case "RP"
                    e.Value = "RECUPERO PUNTI"
                Case "PI"
                    e.Value = "PERMESSO INTERNAZIONALE"
                Case "CQ"
                    e.Value = "CORSO C.Q.C."
                Case "CK"
                    e.Value = "CORSO C.A.P."
                Case "CA"
                    e.Value = "CORSO A.D.R."
                Case "GA"
                    e.Value = "GUIDA ACCOMPAGNATA"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Whenever this form is activated, every open form of the application is made visible and
    ''' restored to normal size; On Error Resume Next lets execution continue past any error raised
    ''' in the loop.
    ''' </summary>
    Private Sub resocon_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        On Error Resume Next
        For Each form As Form In Application.OpenForms
            form.Visible = True
            form.WindowState = FormWindowState.Normal
        Next
    End Sub

End Class
