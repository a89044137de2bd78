' Loads the distinct examiner names of sessions of type 'G' into cbNominativi, and runs two
' date-range searches with print and preview of the visit grid. Each search builds a new shared
' commgeca command, opens its own MySQL connection and loads a reader into a DataTable. Errors are
' gathered in the shared messag field and shown in msgeca once the connection is closed. The visit
' search fills gridVisite and opens GroupVisite. The examiner summary adds one dgEsaminat row per
' examiner and opens gbEsaminat, which Button15 closes. Both searches disable groupStampe.
Imports MySql.Data.MySqlClient
Partial Public Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The two star-prefixed rows are added after loading. btnEsamin_Click reads position 0 as no
    ''' choice, position 1 as all examiners and positions 2 onwards as real names, so those
    ''' positions depend on where the sort puts these two rows.
    ''' </summary>
    Private Sub caricaesaminatori()

        Dim bindingSource1 As BindingSource = New BindingSource()
        Dim elencoProgrammati As New DataTable()
        Dim elencoProgrammatiQ As String = ""
        ' An empty messag after both Try blocks means success. Any text is shown in msgeca at the
        ' end.
        messag = ""
        ' A new command is built on every call, so parameters left by an earlier search never
        ' reach this query.
        commgeca = New MySqlCommand()

        Try

            Using connessione As New MySqlConnection(strMySqlConn)

                connessione.Open()
                ' Empty examiner names are excluded and each name appears once, so every combo
                ' entry after the two placeholders is a real name.
                elencoProgrammatiQ = "Select distinct esaminat from sedute where esaminat <> '' and tipo='G' order by esaminat asc "
                commgeca.Connection = connessione
                commgeca.CommandText = elencoProgrammatiQ


                Try
                    Using reader As MySqlDataReader = commgeca.ExecuteReader
                        elencoProgrammati.Load(reader)
                    End Using

                    ' The result has the single column esaminat, so each one-value Rows.Add fills
                    ' that column with the placeholder text.
                    elencoProgrammati.Rows.Add("** SELEZIONARE **")
                    elencoProgrammati.Rows.Add("*** TUTTI GLI ESAMINATORI ***")
                    bindingSource1.DataSource = elencoProgrammati
                    bindingSource1.Sort = "esaminat"
                    cbNominativi.DataSource = bindingSource1

                    ' Columns(...).ToString returns the column name, so the combo both shows and
                    ' returns the esaminat text.
                    cbNominativi.DisplayMember = elencoProgrammati.Columns("esaminat").ToString
                    cbNominativi.ValueMember = elencoProgrammati.Columns("esaminat").ToString
                    cbNominativi.SelectedIndex = 0

                Catch ex As Exception
                    messag = "Errore durante la ricerca :" & vbLf & ex.Message

                End Try
            End Using

        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        elencoProgrammati.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' This is the masked date box's text when no digit has been typed. Without this check, the
        ' IsDate and CDate calls below would get only separators.
        If visdatini.MyDate.Text = "  /  /    " Then
            'senno andiamo in errore!
            MsgBox("Digitare la 'DATA' da cui si desidera iniziare la ricerca.")

            visdatini.Focus()

            Exit Sub
        End If

        If visdatfin.MyDate.Text = "  /  /    " Then
            'senno andiamo in errore!
            MsgBox("Digitare la 'DATA' fino alla quale si desidera effettuare la ricerca.")

            visdatfin.Focus()

            Exit Sub
        End If

        ' A date that cannot be converted, or a start date after the end date, is rejected. The
        ' same day for both bounds is a one-day search.
        If Not IsDate(visdatini.MyDate.Text) OrElse Not IsDate(visdatfin.MyDate.Text) OrElse CDate(visdatini.MyDate.Text).ToOADate > CDate(visdatfin.MyDate.Text).ToOADate Then
            MsgBox("Le date digitate non sono valide.")
            visdatini.Focus()
            Exit Sub
        End If

        ' The same pattern as caricaesaminatori: load the rows inside the connection's Using, then
        ' report any messag after it is closed.
        Dim elencoProgrammati As New DataTable()
        Dim elencoProgrammatiQ As String = ""
        messag = ""
        commgeca = New MySqlCommand()

        Try

            Using connessione As New MySqlConnection(strMySqlConn)

                connessione.Open()
                ' Registrants join their interno record and, through a left join, their visits. A
                ' registrant with no visit has a null datvis, so the date filter below drops that
                ' row.
                elencoProgrammatiQ = "Select datvis, visite.codmed, tipoiscrn, concat(cogn,' ', nom) as iscritto, codfis from iscritti inner join interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                elencoProgrammatiQ = elencoProgrammatiQ + " left join visite on iscritti.cod_ana = visite.iscritti_cod_ana "
                ' Both bounds are inclusive and sent in yyyy-MM-dd text form. When start and end
                ' are the same day, only visits on that day are returned.
                elencoProgrammatiQ = elencoProgrammatiQ + " where datvis >= '" + Format(CDate(Me.visdatini.MyDate.Text), "yyyy-MM-dd") + "' and datvis <= '" + Format(CDate(Me.visdatfin.MyDate.Text), "yyyy-MM-dd") + "' "
                ' The doctor filter is added as a parameter only when codmed holds non-blank text.
                ' A blank field searches every doctor.
                If codmed.Text.Trim <> "" Then
                    elencoProgrammatiQ = elencoProgrammatiQ + " and visite.codmed = @codmed "
                    commgeca.Parameters.AddWithValue("@codmed", codmed.Text.Trim)

                End If

                ' Index 0 applies no registration filter. Index 1 keeps types IN, PR or RE, index
                ' 2 keeps interno.rich 'DP', and index 3 keeps tipoiscrn 'CV'.
                If cmbIscrizione.SelectedIndex > 0 Then
                    If cmbIscrizione.SelectedIndex = 1 Then
                        elencoProgrammatiQ = elencoProgrammatiQ + " and (tipoiscrn ='" & "IN".ToUpper & "' or tipoiscrn ='PR' or tipoiscrn ='RE') "
                    End If

                    If cmbIscrizione.SelectedIndex = 2 Then 'disoccupati primo rilascio
                        elencoProgrammatiQ = elencoProgrammatiQ + " and interno.rich ='DP'"
                    End If
                    If cmbIscrizione.SelectedIndex = 3 Then 'difficoltà visiva
                        elencoProgrammatiQ = elencoProgrammatiQ + " and interno.tipoiscrn ='CV'"
                    End If
                End If


                elencoProgrammatiQ = elencoProgrammatiQ + " order by datvis ASC"

                commgeca.Connection = connessione
                commgeca.CommandText = elencoProgrammatiQ


                Try
                    Using reader As MySqlDataReader = commgeca.ExecuteReader
                        elencoProgrammati.Load(reader)
                    End Using

                    gridVisite.DataSource = elencoProgrammati

                    ' The row count is converted to text implicitly and shown as the visit total.
                    TOTVISITE.Text = elencoProgrammati.Rows.Count


                Catch ex As Exception
                    messag = "Errore durante la ricerca :" & vbLf & ex.Message

                End Try
            End Using

        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        elencoProgrammati.Dispose()

        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            ' The results panel opens only when the search found rows. groupStampe stays disabled
            ' while the panel is shown.
            If gridVisite.RowCount > 0 Then

                groupStampe.Enabled = False

                GroupVisite.BringToFront()
                GroupVisite.Visible = True

            Else
                MsgBox("Nessuna corrispondenza in archivio.")

            End If
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The page count is recomputed from the current grid at 50 rows each, for example 120 rows
        ' gives Ceiling(2.4) = 3.
        numeropagine = CInt(Math.Ceiling(gridVisite.RowCount / 50))

        Me.finestraanteprima.Document = Me.documentodastampare 'MODIFICA 2.2

        Me.finestraanteprima.WindowState = FormWindowState.Maximized
        Me.finestraanteprima.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The same page count as the preview is computed before printing, so both show the same
        ' number of pages.
        numeropagine = CInt(Math.Ceiling(gridVisite.RowCount / 50))
        If Me.finestrastampa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The printer chosen in the dialog is copied to the document. Printing starts only
            ' when the user confirms with OK.
            Me.documentodastampare.PrinterSettings = Me.finestrastampa.PrinterSettings
            Me.finestrastampa.Document = Me.documentodastampare  'MODIFICA 2.2

            ' StandardPrintController prints without the page-progress dialog that WinForms shows
            ' by default.
            Me.documentodastampare.PrintController = New Printing.StandardPrintController
            Me.finestrastampa.Document.Print()
        End If
    End Sub

    Private Sub BtnEmail_Click(sender As Object, e As EventArgs) Handles BtnEmail.Click

    End Sub
    Private Sub eleCandidati_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' After a header click, the elenumero column is rewritten as 1..n in the current row order, so
    ''' the numbering follows the visible order rather than the rows.
    ''' </summary>
    Private Sub eleCandidati_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles eleCandidati.ColumnHeaderMouseClick
        If eleCandidati.Rows.Count > 0 Then
            Dim Riga As Integer
            For Riga = 0 To (eleCandidati.RowCount - 1)
                eleCandidati("elenumero", Riga).Value = Riga + 1
            Next
        End If
    End Sub

    Private Sub eleCandidati_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles eleCandidati.SortCompare

        ' These four columns hold dates, so they are compared as DateTime values. Compared as
        ' text, day-first values would order by the day digits instead of by date.
        If ((e.Column.Name = "elescadenza") Or (e.Column.Name = "eledatino") Or (e.Column.Name = "elescadm") Or (e.Column.Name = "elescadp")) Then
            e.SortResult = System.DateTime.Compare(CDate(e.CellValue1), CDate(e.CellValue2))
        Else
            e.SortResult = System.String.Compare(CStr(e.CellValue1), CStr(e.CellValue2))
        End If
        ' Setting Handled makes the grid use this SortResult instead of its default comparison.
        e.Handled = True

    End Sub

    Private Sub btnEsamin_Click(sender As Object, e As EventArgs) Handles btnEsamin.Click

        If dalEsamin.MyDate.Text = "  /  /    " Then
            'senno andiamo in errore!
            MsgBox("Digitare la 'DATA' da cui si desidera iniziare la ricerca.")

            dalEsamin.Focus()

            Exit Sub
        End If

        If alEsamin.MyDate.Text = "  /  /    " Then
            'senno andiamo in errore!
            MsgBox("Digitare la 'DATA' fino alla quale si desidera effettuare la ricerca.")

            alEsamin.Focus()

            Exit Sub
        End If

        If Not IsDate(dalEsamin.MyDate.Text) OrElse Not IsDate(alEsamin.MyDate.Text) OrElse CDate(dalEsamin.MyDate.Text).ToOADate > CDate(alEsamin.MyDate.Text).ToOADate Then
            MsgBox("Le date digitate non sono valide.")
            dalEsamin.Focus()
            Exit Sub
        End If

        ' Position 0 is the SELEZIONARE placeholder, so a real choice or the all-examiners entry
        ' is required.
        If cbNominativi.SelectedIndex = 0 Then
            'senno andiamo in errore!
            MsgBox("Selezionare il 'Nominativo Esaminatore'")

            cbNominativi.Focus()

            Exit Sub
        End If


        Dim bindingSource1 As BindingSource = New BindingSource()
        Dim elencoProgrammati As New DataTable()
        Dim elencoProgrammatiQ As String = ""

        groupStampe.Enabled = False
        ' dgEsaminat is filled row by row, so it is emptied before each run to avoid mixing
        ' results with the previous search.
        dgEsaminat.RowCount = 0

        messag = ""
        commgeca = New MySqlCommand()

        Try

            Using connessione As New MySqlConnection(strMySqlConn)

                connessione.Open()

                commgeca.Connection = connessione

                ' Index 1 is the all-examiners entry, which goes to the loop below. Any index
                ' above 1 is a single examiner.
                If cbNominativi.SelectedIndex > 1 Then
                    ' In MySQL a comparison gives 1 or 0, so each SUM counts matching candidate
                    ' rows: registered candidates, and outcomes I, R and A. With no GROUP BY, the
                    ' query always returns exactly one row, even when nothing matches.
                    elencoProgrammatiQ = "Select esaminat, COUNT(DISTINCT idseduta) As totsed, sum(esacand.iscritti_cod_ana > 0 ) As totcand,SUM(esacand.esito ='I') as idonei, SUM(esacand.esito ='R') as respinti, SUM(esacand.esito ='A') as assenti  from sedute inner join esacand on esacand.sedute_idseduta = sedute.idseduta "
                    elencoProgrammatiQ = elencoProgrammatiQ + " where (desame >= '" + Format(CDate(Me.dalEsamin.MyDate.Text), "yyyy-MM-dd") + "' and desame <= '" + Format(CDate(Me.alEsamin.MyDate.Text), "yyyy-MM-dd") + "') "
                    elencoProgrammatiQ = elencoProgrammatiQ + " and esaminat = @esaminat and tipo = 'G'"
                    commgeca.Parameters.Clear()
                    ' The selected item is a row of the bound table, and (0) is its esaminat
                    ' value.
                    commgeca.Parameters.AddWithValue("@esaminat", cbNominativi.SelectedItem(0).ToString.Trim)
                    commgeca.CommandText = elencoProgrammatiQ
                    Try
                        elencoProgrammati = New DataTable
                        Using reader As MySqlDataReader = commgeca.ExecuteReader
                            elencoProgrammati.Load(reader)
                        End Using

                        ' When no session matches, that single row has totsed 0 and a null
                        ' esaminat. The name is therefore taken from the combo and shown with 0
                        ' sessions.
                        If elencoProgrammati.Rows(0)("totsed").ToString = "0" Then
                            dgEsaminat.Rows.Add(cbNominativi.SelectedItem(0).ToString, "0")

                        Else
                            ' ItemArray fills dgEsaminat's columns in the order of the SELECT
                            ' list, so the grid's columns must follow that order.
                            dgEsaminat.Rows.Add(elencoProgrammati.Rows(0).ItemArray)
                        End If

                        elencoProgrammati.Dispose()

                    Catch ex As Exception
                        messag = "Errore durante la ricerca 1:" & vbLf & ex.Message

                    End Try


                Else
                    ' The loop starts at 2 to skip the two placeholder rows. Parameters are
                    ' cleared on each pass because the same command is reused.
                    For ip = 2 To cbNominativi.Items.Count - 1

                        elencoProgrammatiQ = "Select esaminat, COUNT(DISTINCT idseduta) As totsed, sum(esacand.iscritti_cod_ana > 0 ) As totcand,SUM(esacand.esito ='I') as idonei, SUM(esacand.esito ='R') as respinti, SUM(esacand.esito ='A') as assenti  from sedute inner join esacand on esacand.sedute_idseduta = sedute.idseduta "
                        elencoProgrammatiQ = elencoProgrammatiQ + " where (desame >= '" + Format(CDate(Me.dalEsamin.MyDate.Text), "yyyy-MM-dd") + "' and desame <= '" + Format(CDate(Me.alEsamin.MyDate.Text), "yyyy-MM-dd") + "') "
                        elencoProgrammatiQ = elencoProgrammatiQ + " and esaminat = @esaminat and tipo = 'G'"
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.AddWithValue("@esaminat", cbNominativi.Items(ip).Item(0).ToString.Trim)
                        commgeca.CommandText = elencoProgrammatiQ
                        Try
                            elencoProgrammati = New DataTable
                            Using reader As MySqlDataReader = commgeca.ExecuteReader
                                elencoProgrammati.Load(reader)
                            End Using

                            If elencoProgrammati.Rows(0)("totsed").ToString = "0" Then
                                dgEsaminat.Rows.Add(cbNominativi.Items(ip).Item(0).ToString, "0")

                            Else
                                dgEsaminat.Rows.Add(elencoProgrammati.Rows(0).ItemArray)
                            End If

                            elencoProgrammati.Dispose()


                        Catch ex As Exception
                            ' A failure for one examiner does not stop the loop. Only the message
                            ' from the last failure is kept and shown.
                            messag = "Errore durante la ricerca :" & vbLf & ex.Message

                        End Try


                    Next
                End If

            End Using

        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        ' A connection or query error is shown in msgeca, as the other searches do, and the results
        ' panel stays closed with the print group given back.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            groupStampe.Enabled = True
            Exit Sub
        End If
        ' The summary panel opens only when no error occurred. Button15 closes it.
        gbEsaminat.BringToFront()
        gbEsaminat.Visible = True
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Closing the summary panel gives the print group back, which the search had disabled.
        gbEsaminat.Visible = False
        groupStampe.Enabled = True

    End Sub

End Class
