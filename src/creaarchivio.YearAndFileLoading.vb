' Lets the user browse the licence archive by year and school, or replace the grid's contents with
' codes read from a text file. Load fills the school and year lists, then loads the current year
' through CaricaDatixxx and IMPOSTAFILTRI, and a year change reloads through the same pair.
' Reading a file fills dtprov and binds the grid to it instead of BsAna, and the two views swap
' the visibility of the elecodf and eleemissione columns. While dtprov holds rows, a year change
' first asks whether to discard them. The ncol column holds a 1-based row number that is rewritten
' after each file load and each header click.
Imports System.IO
Partial Public Class creaarchivio
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbAnno As ComboBox
    Friend WithEvents txtanno As MyTextBox
    Public WithEvents eleIscritti As DataGridView
    Public WithEvents txtSorgente As MyTextBox
    Friend WithEvents ncol As DataGridViewTextBoxColumn
    Friend WithEvents elecodf As DataGridViewTextBoxColumn
    Friend WithEvents eleemissione As DataGridViewTextBoxColumn

    Structure abilitPat
        Dim codab As Integer
    End Structure

    ''' <summary>
    ''' Binding source for the archive rows; the grid is bound back to it when the file rows in
    ''' dtprov are discarded.
    ''' </summary>
    Dim BsAna As New BindingSource

    ''' <summary>
    ''' Fills the school list (item 0 "****", item n = row n-1 of dAutoscuole) and the years of issue
    ''' ("TUTTO" and the last ten), then loads the licences issued in the current year.
    ''' </summary>
    Private Sub creaarchivio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        codautos.Items.Add("****")
        For iny As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not frmmenu.dAutoscuole.Item("codaut", iny).Value Is Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", iny).Value.ToString)
            End If
        Next
        ' With exactly one school the list holds 2 items, so that school is preselected; otherwise
        ' "****" is.
        codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        cmbAnno.Items.Add("TUTTO")
        ' Counts down from the current year to ten years earlier inclusive, so eleven years follow
        ' "TUTTO", newest first.
        For anno As Integer = Year(Now) To Year(Now) - 10 Step -1
            cmbAnno.Items.Add(CStr(anno))
        Next
        cmbAnno.SelectedItem = CStr(Year(Now))
        CaricaDatixxx(cmbAnno.SelectedItem)
        IMPOSTAFILTRI()
    End Sub
    Dim FATTO As Boolean

    ''' <summary>
    ''' Rows parsed from the chosen text file; a non-empty table is what makes a year change ask for
    ''' confirmation.
    ''' </summary>
    Dim dtprov As New DataTable

    Private Sub cmbAnno_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAnno.SelectedIndexChanged
        ' While FATTO is False the handler does nothing, so setting SelectedItem in Load does not
        ' trigger a second load on top of Load's own CaricaDatixxx call.
        If Not FATTO Then
            Exit Sub
        End If
        If dtprov.Rows.Count > 0 Then
            Dim Msg, Trt_Name As String
            Dim Icona As MessageBoxIcon
            Dim Style As MessageBoxButtons
            ' Define message.
            Msg = "Attenzione, risultano caricati i dati di un file. Si desidera caricare i dati in archivio annullando quelli letti dal file ?"
            ' Define Title.
            Trt_Name = "Ge.C.A. Future - Gestione Archivio Patenti"
            ' Define message box style.
            Icona = MessageBoxIcon.Question
            Style = MessageBoxButtons.YesNoCancel
            ' Display message.
            If MessageBox.Show(Msg, Trt_Name, Style, Icona) <> System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
            dtprov.Clear()
            Me.eleIscritti.Columns("elecodf").Visible = False
            Me.eleIscritti.Columns("eleemissione").Visible = True
            eleIscritti.DataSource = BsAna
            ' When the chosen year equals txtanno's trimmed text, the reload below is skipped, so
            ' only the filters are reapplied here.
            If cmbAnno.SelectedItem = txtanno.Text.Trim Then
                IMPOSTAFILTRI()
            End If
        End If
        ' Example: with txtanno "TUTTO" and a year chosen, the texts differ, so that year is
        ' loaded and filtered; choosing the same text again does nothing.
        If cmbAnno.SelectedItem <> txtanno.Text.Trim Then
            CaricaDatixxx(cmbAnno.SelectedItem)
            IMPOSTAFILTRI()
        End If
    End Sub

    Private Sub base_Paint(sender As Object, e As PaintEventArgs) Handles base.Paint

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim OPENfd As New OpenFileDialog
        With OPENfd
            .Title = "Seleziona il file contenente i dati"
            .Filter = "File di Testo|*.txt;|Tutti i files|*.*"

            If OPENfd.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                Dim Dove_Salvo As String = .FileName
                Me.txtSorgente.Text = Dove_Salvo

                Dim reader As StreamReader
                Try
                    reader = New StreamReader(Dove_Salvo)
                Catch ex As Exception
                    msgeca.avviso.Text = "Errore durante il caricamento del file :" & vbLf & ex.Message
                    msgeca.ShowDialog()
                    Exit Sub
                End Try
                Dim stringa As String = ""
                Dim coll As New ArrayList
                Do
                    ' ReadLine returns Nothing at end of file, which ends the loop and is never
                    ' added, so coll holds every line, blank ones included.
                    stringa = reader.ReadLine 'read the entire line of text in one string
                    If Not stringa Is Nothing Then
                        coll.Add(stringa)
                    End If
                Loop While Not stringa Is Nothing
                reader.Close()
                Dim errore As Boolean = False
                ' The previous file rows are dropped before parsing, even when the new file turns
                ' out to have no valid line.
                dtprov.Clear()
                If coll.Count > 0 Then
                    For Each stringa In coll
                        Dim stri As String = stringa.Trim
                        ' Classification is by trimmed length only: 16 characters become a codice
                        ' fiscale, 9 or 10 a licence number; a blank line (length 0) or an
                        ' 11-character one is skipped and flagged.
                        If stri.Length <> 16 And stri.Length <> 9 And stri.Length <> 10 Then
                            errore = True
                        Else
                            ' dtprov must already define cod_ana, cogn, nom, codfis and npatente;
                            ' file rows get cod_ana 0 and placeholder names because only a code is
                            ' known.
                            Dim rowp As DataRow = dtprov.NewRow
                            rowp.Item("cod_ana") = 0
                            rowp("cogn") = "SCONOSCIUTO"
                            rowp("nom") = "SCONOSCIUTO"
                            If stri.Length = 16 Then
                                rowp("codfis") = stri
                            End If
                            If stri.Length = 10 Or stri.Length = 9 Then
                                rowp("npatente") = stri
                            End If
                            dtprov.Rows.Add(rowp)
                        End If
                    Next
                    If dtprov.Rows.Count > 0 Then
                        eleIscritti.DataSource = dtprov
                        Me.eleIscritti.Columns("elecodf").Visible = True
                        Me.eleIscritti.Columns("eleemissione").Visible = False
                        ' Numbers rows 1 to n in file order, so a row's ncol matches its position
                        ' among the valid lines.
                        For i As Integer = 0 To dtprov.Rows.Count - 1
                            Me.eleIscritti("ncol", i).Value = i + 1
                        Next
                    End If
                    ' Invalid lines are reported only after the valid ones are shown, and only
                    ' once however many there are.
                    If errore Then

                        msgeca.avviso.Text = "Nel file selezionato alcuni valori inseriti sono errati, questi verranno ignorati. Verranno elaborati solo le righe contengono 'CODICE FISCALE' (di 16 caratteri)  o 'NUMERO PATENTE' (di 9 o 10 caratteri)."
                        msgeca.ShowDialog()
                    End If
                End If
            End If
        End With

    End Sub


    Private Sub eleIscritti_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles eleIscritti.RowHeaderMouseClick

    End Sub

    Private Sub eleIscritti_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles eleIscritti.ColumnHeaderMouseClick
        ' A header click can reorder the grid, so ncol is rewritten to follow the new display
        ' order instead of staying attached to each row.
        For i As Integer = 0 To eleIscritti.Rows.Count - 1
            Me.eleIscritti("ncol", i).Value = i + 1
        Next
    End Sub


End Class
