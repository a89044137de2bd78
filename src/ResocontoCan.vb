' A Windows form that totals takings by operator for a driving-school code, for either a single
' day or a period, depending on which panel is visible. On load it fills the two school selectors
' from frmmenu.dAutoscuole and loads every operator from MySQL into the eleOperatori grid. It then
' mirrors those operators into operat0 with zeroed totals. Selecting a row in operat0 filters Bs
' and copies the dettaglitotali rows into the dettaglio grid. trovaguide gathers one operator's
' paid lessons and exams for the chosen date, and stampaprospetto draws the dgProspetto summary as
' a single printed page. The database methods share messag and commgeca: each clears messag first,
' and any error ends in the msgeca dialog.
Imports MySql.Data.MySqlClient

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Error text shared by the database methods. Each method empties it before its queries and
    ''' shows it through msgeca if a catch block filled it.
    ''' </summary>
    Dim messag As String
    ''' <summary>
    ''' Command object reused across the query methods. In trovaguide it carries its parameters over
    ''' from the first query to the second.
    ''' </summary>
    Dim commgeca As MySqlCommand

    ''' <summary>
    ''' When True, the operat0 selection handler still clears the detail grid and the Bs filter, but
    ''' does not rebuild the detail.
    ''' </summary>
    Dim nonfarlo As Boolean

    Friend WithEvents labCancellato As Label
    Friend WithEvents btnPeriodico As Button
    ''' <summary>
    ''' School selectors for the daily and the periodic panel. Both hold the same items, with "****"
    ''' always at index 0.
    ''' </summary>
    Public WithEvents codautos As ComboBox
    Public WithEvents codautos2 As ComboBox
    Friend WithEvents eleiscritto4 As DataGridViewTextBoxColumn
    Friend WithEvents eleimporto4 As DataGridViewTextBoxColumn
    Friend WithEvents elemotivo4 As DataGridViewTextBoxColumn
    Friend WithEvents eleOpCancellato As DataGridViewTextBoxColumn
    Friend WithEvents eleContanti As DataGridViewTextBoxColumn
    Friend WithEvents eleTotali As DataGridViewTextBoxColumn
    Friend WithEvents elecodiceoperatore0 As DataGridViewTextBoxColumn
    Friend WithEvents elenomeoperatore0 As DataGridViewTextBoxColumn
    Friend WithEvents eletotaccontiAN0 As DataGridViewTextBoxColumn
    Friend WithEvents eletotguideAN0 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Runs before any totals exist: it fills the selectors, builds the result table and loads the
    ''' operators for whichever panel is showing.
    ''' </summary>
    Private Sub resocon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is reserved for "****", so the school codes start at index 1.
        codautos.Items.Add("****")
        codautos2.Items.Add("****")

        For nRow = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", nRow).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", nRow).Value.ToString)
                codautos2.Items.Add(frmmenu.dAutoscuole.Item("codaut", nRow).Value.ToString)
            End If
        Next

        ' Exactly two items means "****" plus one school, so that school is preselected. With no
        ' schools (1 item) or several (3 or more), "****" stays selected.
        If codautos.Items.Count <> 2 Then

            codautos.SelectedIndex = 0
        Else
            codautos.SelectedIndex = 1
        End If

        If codautos2.Items.Count <> 2 Then

            codautos2.SelectedIndex = 0
        Else
            codautos2.SelectedIndex = 1
        End If



        ' Empty result table with 11 typed columns. The two date columns are DateTime, while
        ' importo is stored as text.
        dtRisultato = New DataTable
        dtRisultato.Columns.Add("autoscuola", Type.GetType("System.String"))
        dtRisultato.Columns.Add("cognome", Type.GetType("System.String"))
        dtRisultato.Columns.Add("nome", Type.GetType("System.String"))
        dtRisultato.Columns.Add("dataiscrizione", Type.GetType("System.DateTime"))
        dtRisultato.Columns.Add("tipoiscrizione", Type.GetType("System.String"))
        dtRisultato.Columns.Add("importo", Type.GetType("System.String"))
        dtRisultato.Columns.Add("datapagamento", Type.GetType("System.DateTime"))
        dtRisultato.Columns.Add("tipologia", Type.GetType("System.String"))
        dtRisultato.Columns.Add("codiceoperatore", Type.GetType("System.String"))
        dtRisultato.Columns.Add("iva", Type.GetType("System.String"))
        dtRisultato.Columns.Add("tippag", Type.GetType("System.String"))

        ' The visible panel decides the mode: which button Enter triggers, the caption, and which
        ' selector supplies the school code.
        If panPeriodico.Visible Then
            Me.AcceptButton = btnPeriodico
            Label1.Text = "Totale Incasso Periodico"
            caricaOperatorieCodici(codautos2.SelectedItem)
        Else
            Me.AcceptButton = btmElabora
            Label1.Text = "Totale Incasso Giornaliero"
            caricaOperatorieCodici(codautos.SelectedItem)
        End If
    End Sub
    Private Sub caricaOperatorieCodici(ByVal scodaut As String)
    'Su selezione di Autoscuola carico tutti gli operatori
        eleOperatori.Rows.Clear()

        ' Hidden on every reload, so a previous state does not carry over.
        labCancellato.Visible = False

        'faccio la ricerca e carico i dati 
        Dim result As DataTable = New DataTable
        Dim query As String = ""
        messag = ""

        ' The outer catch reports connection failures and the inner one reports query failures.
        ' Either way messag is set, and the grids are left as the clear above made them.
        Try
            Using conn As MySqlConnection = New MySqlConnection(strMySqlConn)
                ' All operators are loaded regardless of school, sorted by name.
                query = "SELECT nome, idoperatori, cancella fROM operatori order by nome "
                commgeca = New MySqlCommand(query, conn)
                conn.Open()
                Try
                    Using reader As MySqlDataReader = commgeca.ExecuteReader
                        result.Load(reader)
                    End Using

                    If result.Rows.Count > 0 Then
                        For nRig = 0 To result.Rows.Count - 1
                            eleOperatori.Rows.Add()
                            ' RowCount - 1 addresses the row just added, because every value is
                            ' written into the last row.
                            eleOperatori.Item("elecodiceoperatore", eleOperatori.RowCount - 1).Value = result.Rows(nRig)("idoperatori").ToString
                            ' Operators flagged as cancelled stay in the grid but are hidden and
                            ' shown with a leading "*". Their totals start at 0 like the others.
                            If result.Rows(nRig)("cancella") = True Then
                                eleOperatori.Item("eleOpCancellato", eleOperatori.RowCount - 1).Value = True
                                eleOperatori.Item("elenomeoperatore", eleOperatori.RowCount - 1).Value = "*" & result.Rows(nRig)("nome").ToString
                                eleOperatori.Item("eleContanti", eleOperatori.RowCount - 1).Value = 0
                                eleOperatori.Item("eleElettronico", eleOperatori.RowCount - 1).Value = 0
                                eleOperatori.Item("eleTotali", eleOperatori.RowCount - 1).Value = 0

                                ' The grid was cleared before the loop, so index nRig points at
                                ' the row added in this pass.
                                eleOperatori.Rows(nRig).Visible = False
                            Else
                                eleOperatori.Item("eleOpCancellato", eleOperatori.RowCount - 1).Value = False
                                eleOperatori.Item("elenomeoperatore", eleOperatori.RowCount - 1).Value = result.Rows(nRig)("nome").ToString
                                eleOperatori.Item("eleContanti", eleOperatori.RowCount - 1).Value = 0
                                eleOperatori.Item("eleElettronico", eleOperatori.RowCount - 1).Value = 0
                                eleOperatori.Item("eleTotali", eleOperatori.RowCount - 1).Value = 0
                            End If

                        Next
                    End If

                Catch ex As Exception
                    messag = "Archivi Operatori : " & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & ex.Message
        End Try
        result.Dispose()
        commgeca.Dispose()

        ' On a database error the dialog is shown and operat0 is not rebuilt, so it keeps its
        ' previous rows.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If

        ' operat0 gets one row per eleOperatori row, in the same order. That order lets the hide
        ' step below reuse nRig as the row index in both grids.
        operat0.Rows.Clear()
        For nRig = 0 To eleOperatori.RowCount - 1
            operat0.Rows.Add()
            operat0.Item("elecodiceoperatore0", operat0.RowCount - 1).Value = eleOperatori.Item("elecodiceoperatore", nRig).Value
            operat0.Item("elenomeoperatore0", operat0.RowCount - 1).Value = eleOperatori.Item("elenomeoperatore", nRig).Value
            operat0.Item("elecancellato0", operat0.RowCount - 1).Value = eleOperatori.Item("eleOpCancellato", nRig).Value

            operat0.Item("eletotacconti0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotacconties0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotaccontiAN0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotguide0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotguidees0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotguideAN0", operat0.RowCount - 1).Value = 0
            operat0.Item("elesco0", operat0.RowCount - 1).Value = 0
            operat0.Item("elescoes0", operat0.RowCount - 1).Value = 0
            operat0.Item("elescoAN0", operat0.RowCount - 1).Value = 0

            operat0.Item("eletotaleC0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotaleE0", operat0.RowCount - 1).Value = 0
            operat0.Item("eletotale0", operat0.RowCount - 1).Value = 0

            ' Cancelled operators are hidden in operat0 as well, so only active operators can be
            ' selected.
            If eleOperatori.Item("eleOpCancellato", nRig).Value = True Then
                operat0.Rows(nRig).Visible = False
            End If

        Next

    End Sub
    ''' <summary>
    ''' Rebuilds the detail grid for the operator on the current operat0 row. The sender is
    ''' late-bound, so its members are resolved at run time.
    ''' </summary>
    Private Sub operat4_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles operat0.SelectionChanged
        Bs.Filter = ""
        dettaglio.Rows.Clear()
        ' Stops early when there is no detail data or no visible operator. In that case the filter
        ' and the detail grid are simply left empty.
        If dettaglitotali.Rows.Count = 0 Or sender.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        If sender.rows.COUNT = 0 Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' The wait cursor is set before this test, and the arrow cursor is restored only inside
        ' this branch.
        If Not nonfarlo Then
            ' The filter uses the first cell of the current row and the grid's Tag. For example,
            ' operator "12" with Tag "A1" gives codiceoperatore = '12' and autoscuola = 'A1'.
            Bs.Filter = "codiceoperatore = '" & sender.item(0, sender.currentrow.index).value.ToString & "' and autoscuola = '" & sender.tag & "'"
            For nrow = 0 To dettaglitotali.RowCount - 1
                dettaglio.rows.add()
                ' Surname and first name are joined with a single space into one "iscritto" cell.
                dettaglio.item("eleiscritto4", dettaglio.RowCount - 1).value = dettaglitotali.item("elecognome", nRow).Value.ToString & " " & dettaglitotali.item("elenome", nRow).Value.ToString
                dettaglio.item("eletipoiscr", dettaglio.RowCount - 1).value = dettaglitotali.item("eletipoiscrizione", nRow).Value.ToString
                ' The amount is converted to Double and shown as currency in the current culture,
                ' for example 25 becomes "€ 25,00" under an Italian culture.
                dettaglio.item("eleimporto4", dettaglio.RowCount - 1).value = CDbl(dettaglitotali.item("eleimporto", nRow).Value).ToString("C")
                dettaglio.item("elemotivo4", dettaglio.RowCount - 1).value = dettaglitotali.item("elemotivo", nRow).Value
            Next
            Cursor.Current = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only where it is wired to an event. It redoes the operat0
    ''' selection to refresh the detail.
    ''' </summary>
    Private Sub tabDettagli_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            operat4_SelectionChanged(operat0, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' cosastampo is emptied before printing. Printing goes ahead only if the user confirms the
    ''' dialog with OK.
    ''' </summary>
    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click
        cosastampo = ""
        If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            ' StandardPrintController prints without showing the page-progress window.
            documentodastampare.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()
        End If
    End Sub


    ''' <summary>
    ''' nCodOper is used as a row index into eleOperatori, not as an operator id: the id is read
    ''' from column 0 of that row.
    ''' </summary>
    Private Function trovaguide(nAutosc As Integer, nCodOper As Integer) As DataTable
        'carico le guide riferite a questo operatore e inserite dall'operatore
        Cursor.Current = Cursors.WaitCursor

        Dim comando As String = ""
        Dim risguide As DataTable = New DataTable
        risguide.Columns.Add("dataiscrizione", Type.GetType("System.String"))
        risguide.Columns.Add("importo", Type.GetType("System.String"))
        risguide.Columns.Add("nome", Type.GetType("System.String"))
        risguide.Columns.Add("cognome", Type.GetType("System.String"))
        risguide.Columns.Add("tipoiscrizione", Type.GetType("System.String"))
        risguide.Columns.Add("tipologia", Type.GetType("System.String"))
        risguide.Columns.Add("autoscuola", Type.GetType("System.String"))

        messag = ""
        Try

            Using conn As MySqlConnection = New MySqlConnection(strMySqlConn)
                conn.Open()
                comando = " Select interno.codautos, interno.datiscr, interno.tipoiscrn, iscritti.cogn, iscritti.nom,guide.iscritti_cod_ana, soldi from guide "
                comando &= "INNER JOIN ISCRITTI on iscritti.cod_ana = guide.iscritti_cod_ana "
                comando &= "INNER JOIN INTERNO on interno.iscritti_cod_ana = guide.iscritti_cod_ana "
                ' Concatenating the number 0 makes the SQL end in "soldi > 0", so rows with no
                ' payment are excluded.
                comando &= "where data_guida = @dataelab And operatori_idoperatori = @idoper And soldi > " & 0
                commgeca = New MySqlCommand(comando, conn)
                ' The date typed in dataelabora is reformatted to yyyy-MM-dd for the query. Text
                ' that CDate cannot parse throws and lands in the outer catch.
                commgeca.Parameters.AddWithValue("@dataelab", Format(CDate(dataelabora.MyDate.Text), "yyyy-MM-dd"))
                ' Reads the id from the first cell of row nCodOper. An index outside the grid
                ' throws into the outer catch.
                commgeca.Parameters.AddWithValue("@idoper", eleOperatori.Item(0, nCodOper).Value.ToString)

                Dim tabrepgge As DataTable = New DataTable
                Try
                    Using reader As MySqlDataReader = commgeca.ExecuteReader()
                        tabrepgge.Load(reader)
                    End Using
                    If tabrepgge.Rows.Count > 0 Then
                        For nRig = 0 To tabrepgge.Rows.Count - 1
                            risguide.Rows.Add()
                            risguide.Rows(risguide.Rows.Count - 1)("importo") = tabrepgge.Rows(nRig)("soldi").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("cognome") = tabrepgge.Rows(nRig)("cogn").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("nome") = tabrepgge.Rows(nRig)("nom").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("tipologia") = "GUIDE"
                            risguide.Rows(risguide.Rows.Count - 1)("dataiscrizione") = tabrepgge.Rows(nRig)("datiscr").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("autoscuola") = tabrepgge.Rows(nRig)("codautos").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("tipoiscrizione") = tabrepgge.Rows(nRig)("tipoiscrn").ToString
                        Next
                    End If
                    tabrepgge.Dispose()
                    ' Reuses the same command and its @dataelab and @idoper parameters; only the
                    ' text changes to query guiesa by dataesa.
                    comando = " Select interno.codautos, interno.datiscr, interno.tipoiscrn, iscritti.cogn, iscritti.nom,guiesa.iscritti_cod_ana, soldi from guiesa "
                    comando &= "INNER JOIN ISCRITTI on iscritti.cod_ana = guiesa.iscritti_cod_ana "
                    comando &= "INNER JOIN INTERNO on interno.iscritti_cod_ana = guiesa.iscritti_cod_ana "
                    comando &= "where dataesa = @dataelab And operatori_idoperatori = @idoper And soldi > " & 0
                    tabrepgge = New DataTable
                    commgeca.CommandText = comando
                    Using reader As MySqlDataReader = commgeca.ExecuteReader()
                        tabrepgge.Load(reader)
                    End Using
                    If tabrepgge.Rows.Count > 0 Then
                        For nRig = 0 To tabrepgge.Rows.Count - 1
                            risguide.Rows.Add()
                            risguide.Rows(risguide.Rows.Count - 1)("importo") = tabrepgge.Rows(nRig)("soldi").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("cognome") = tabrepgge.Rows(nRig)("cogn").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("nome") = tabrepgge.Rows(nRig)("nom").ToString
                            ' Exam rows get the same "GUIDE" type as lesson rows, so callers
                            ' cannot tell them apart by tipologia.
                            risguide.Rows(risguide.Rows.Count - 1)("tipologia") = "GUIDE"
                            risguide.Rows(risguide.Rows.Count - 1)("dataiscrizione") = tabrepgge.Rows(nRig)("datiscr").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("autoscuola") = tabrepgge.Rows(nRig)("codautos").ToString
                            risguide.Rows(risguide.Rows.Count - 1)("tipoiscrizione") = tabrepgge.Rows(nRig)("tipoiscrn").ToString
                        Next
                    End If

                Catch ex As Exception
                    messag = "Errore durante l'elaborazione degli incassi per guide :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        ' The error is shown, but risguide is still returned, holding any rows added before the
        ' failure.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        Return risguide


    End Function


    ''' <summary>
    ''' Draws the summary page directly onto e.Graphics: a title, the school code, a framed
    ''' five-column table and one line for each dgProspetto row.
    ''' </summary>
    Public Function stampaprospetto(ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Printing.PrintPageEventArgs

        ' Any failing statement is skipped and drawing continues, for example a cell CDbl cannot
        ' parse simply leaves that amount blank. The disposals at the end therefore still run.
        On Error Resume Next

        Dim remmente, preggiostamp, elencostampato As Integer
        Dim fontdafe, fontdaf8, fontdaf10ITALIC, fontdaf44, fontdaf42, fontdaf32, f2 As System.Drawing.Font
        Dim fontdaf30, fonttit, fontint, FONTSO0, FontAN0 As System.Drawing.Font

        fontdafe = New System.Drawing.Font("Times New Roman", 7)
        fontdaf8 = New System.Drawing.Font("Times New Roman", 8)
        fontdaf10ITALIC = New System.Drawing.Font("Times New Roman", 9, FontStyle.Italic)
        fontdaf44 = New System.Drawing.Font("Times New Roman", 11, FontStyle.Italic)
        fontdaf42 = New System.Drawing.Font("Times New Roman", 9)
        fontdaf32 = New System.Drawing.Font("Times New Roman", 12)
        fontdaf30 = New System.Drawing.Font("Times New Roman", 9, FontStyle.Bold)
        fonttit = New System.Drawing.Font("Times New Roman", 10, FontStyle.Bold)
        fontint = New System.Drawing.Font("Times New Roman", 28, FontStyle.Bold)
        f2 = New System.Drawing.Font("Times New Roman", 30, FontStyle.Bold)
        FONTSO0 = New System.Drawing.Font("Times New Roman", 11)
        FontAN0 = New System.Drawing.Font("Times New Roman", 10)

        Dim fontft, font14, font12, font12b As System.Drawing.Font
        font14 = New System.Drawing.Font("Times New Roman", 14)
        font12 = New System.Drawing.Font("Times New Roman", 12)
        font12b = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)
        fontft = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic)
        Dim fontrag As New System.Drawing.Font("Times New Roman", 11, FontStyle.Bold)
        Dim fonttemp As System.Drawing.Font
        fonttemp = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold)


        Dim fonttitbox, fontin2, fontin3 As System.Drawing.Font
        fonttitbox = New System.Drawing.Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        fontin2 = New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold)
        fontin3 = New System.Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Underline)

        Dim coltit, b, r, black As System.Drawing.Pen
        Dim br, pi As System.Drawing.Rectangle
        Dim wpencil, hpencil, fontright, fontleft, lont As Single

        Dim ottaviopag, altezzariga, stzf, Stax As Integer

        black = New System.Drawing.Pen(Brushes.Black, 0.5)


        ' The daily title turns the date in eleOperatori.Tag into an uppercase weekday name; the
        ' periodic title prints the Tag text as it is.
        If PanSingolo.Visible Then
            e.Graphics.DrawString("PROSPETTO RESOCONTO INCASSO DEL " & UCase(CDate(eleOperatori.Tag).ToString("dddd")) & " - " & eleOperatori.Tag, fonttitbox, Brushes.Black, 160, 50)
        End If
        If panPeriodico.Visible Then
            e.Graphics.DrawString("PROSPETTO RESOCONTO INCASSI DAL " & eleOperatori.Tag, fonttitbox, Brushes.Black, 160, 50)
        End If
        e.Graphics.DrawString("CODICE AUTOSCUOLA " & operat0.Tag, fonttitbox, Brushes.Black, 160, 75)

        elencostampato = 0
        Dim nGuida, nProgressivo As Integer
        nGuida = 1
        nProgressivo = 1
        preggiostamp = 0

        elencostampato = 0


        remmente = 150


        preggiostamp = 0

        ottaviopag = 273

        'stamp doc
        e.Graphics.TranslateTransform(5, 650)
        ' Translating to (5,650) and rotating by 270 degrees draws the credit text vertically up
        ' the left margin. The transform is reset right after, so the table is unaffected.
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontdafe, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()
        b = New System.Drawing.Pen(Brushes.Black, 0.5)
        ' The frame spans x 30 to 770 and y 238 to 970. The header band ends at y 270, and the
        ' column dividers sit at x 300, 410, 520 and 630.
        pi = New System.Drawing.Rectangle(30, 238, 740, 732)
        e.Graphics.DrawRectangle(b, pi)
        e.Graphics.DrawLine(b, 30, 270, 770, 270) 'orizz


        e.Graphics.DrawString("DESCRIZIONE", fontdaf30, Brushes.Black, 35, 253)
        e.Graphics.DrawLine(black, 300, 238, 300, 970)   'vertic centro
        e.Graphics.DrawString("ACCONTI", fontdaf30, Brushes.Black, 305, 253)
        e.Graphics.DrawLine(black, 410, 238, 410, 970)   'vertic centro
        e.Graphics.DrawString("GUIDE", fontdaf30, Brushes.Black, 415, 253)
        e.Graphics.DrawLine(black, 520, 238, 520, 970)   'vertic centro
        e.Graphics.DrawString("CASSA", fontdaf30, Brushes.Black, 525, 253)
        e.Graphics.DrawLine(black, 630, 238, 630, 970)   'vertic centro
        e.Graphics.DrawString("TOTALE", fontdaf30, Brushes.Black, 635, 253)
        Dim rettangolo As Rectangle
        Dim SV As Drawing.StringFormat
        ' Amounts are right-aligned inside fixed boxes (100 wide, 130 for the total), so their
        ' decimal places line up.
        SV = New Drawing.StringFormat
        'add right and top justification
        SV.Alignment = StringAlignment.Far
        SV.LineAlignment = StringAlignment.Near
        ' Rows start at y 273 and are 20 apart. For example, nRig = 2 is drawn at 313 with its
        ' separator at 328, and about 34 rows fit above the frame bottom at 970.
        For nRig = 0 To dgProspetto.Rows.Count - 1
            e.Graphics.DrawString(dgProspetto.Item("dgPdescr", nRig).FormattedValue.ToString, fontdaf42, Brushes.Black, 35, ottaviopag)
            rettangolo = New Rectangle(305, ottaviopag, 100, 20)
            ' Empty cells are skipped, so a column with no amount is left blank instead of showing
            ' zero.
            If Not IsNothing(dgProspetto.Item("dgPacc", nRig).Value) Then
                e.Graphics.DrawString(CDbl(dgProspetto.Item("dgPacc", nRig).Value.ToString).ToString("C"), fontdaf42, Brushes.Black, rettangolo, SV)
            End If
            rettangolo = New Rectangle(415, ottaviopag, 100, 20)
            If Not IsNothing(dgProspetto.Item("dgPgui", nRig).Value) Then
                e.Graphics.DrawString(CDbl(dgProspetto.Item("dgPgui", nRig).Value.ToString).ToString("C"), fontdaf42, Brushes.Black, rettangolo, SV)
            End If
            rettangolo = New Rectangle(525, ottaviopag, 100, 20)
            If Not IsNothing(dgProspetto.Item("dgPCassa", nRig).Value) Then
                e.Graphics.DrawString(CDbl(dgProspetto.Item("dgPCassa", nRig).Value.ToString).ToString("C"), fontdaf42, Brushes.Black, rettangolo, SV)
            End If
            rettangolo = New Rectangle(635, ottaviopag, 130, 20)
            If Not IsNothing(dgProspetto.Item("dgPtot", nRig).Value) Then
                e.Graphics.DrawString(CDbl(dgProspetto.Item("dgPtot", nRig).Value.ToString).ToString("C"), fontdaf42, Brushes.Black, rettangolo, SV)
            End If
            ' The separator is drawn 5 units above the next row's top, just under the text of the
            ' row just printed.
            ottaviopag += 20
            e.Graphics.DrawLine(black, 30, ottaviopag - 5, 770, ottaviopag - 5)
        Next

        ' Everything goes on one page; no continuation page is requested.
        e.HasMorePages = False

        ' Every font and pen created above is released so that repeated printing does not hold on
        ' to GDI resources.
        fontdafe.Dispose() : fontdaf8.Dispose() : fontdaf10ITALIC.Dispose() : fontdaf44.Dispose()
        fontdaf42.Dispose() : fontdaf32.Dispose() : fontdaf30.Dispose() : fonttit.Dispose()
        fontint.Dispose() : f2.Dispose() : FONTSO0.Dispose() : FontAN0.Dispose()
        font14.Dispose() : font12.Dispose() : font12b.Dispose() : fontft.Dispose()
        fontrag.Dispose() : fonttemp.Dispose() : fonttitbox.Dispose() : fontin2.Dispose() : fontin3.Dispose()
        black.Dispose() : b.Dispose() : SV.Dispose()
    End Function

End Class
