' Loads, shows and deletes one exam session, either theory ("T") or CQC ("C") depending on lTipo.
' When codidseduta holds a nonzero id, Load reads the session and its candidates with a single
' joined query and fills the eleCandidati grid, switching between statino columns and CQC columns.
' Errors from loading or deleting are caught and collected in messagArch instead of being raised.
' Deletion runs inside one transaction: it removes the session and its evidenze rows, then
' recomputes the pink-sheet dates on each candidate's statino from the grid rows. Edits to the
' grid's outcome combo write back only the first letter of the chosen item.
Imports MySql.Data.MySqlClient

Partial Public Class preTeoria
    Inherits System.Windows.Forms.Form

    ' Dichiarazione delle variabili a livello di modulo
    Private commgeca As MySqlCommand
    ''' <summary>
    ''' Opened by Button5_Click on the delete connection. commgeca is bound to it, so every delete
    ''' and update in that handler commits or rolls back together.
    ''' </summary>
    Private OleDbTran As MySqlTransaction
    ''' <summary>
    ''' Empty means success. Load and Button5_Click reset it to "" before they work and fill it from
    ''' their catch blocks. Button5_Click reads it to choose between showing the error and logging
    ''' the deletion then closing.
    ''' </summary>
    Private messagArch As String
    Private Domanda As Boolean
    ''' <summary>
    ''' Zero means the session has not been saved yet. Load copies codidseduta into it, and
    ''' Button5_Click uses zero to decide between only clearing the form and deleting from the
    ''' database.
    ''' </summary>
    Private idsed As Integer

    Friend WithEvents base As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents dEsame As MiaData
    ''' <summary>
    ''' Receives the exam date's weekday name, upper-cased and in parentheses, at the end of Load.
    ''' </summary>
    Friend WithEvents lDay As Label
    Friend WithEvents Fascia As ComboBox
    Friend WithEvents sedeesame As TextBox
    Friend WithEvents eleCandidati As DataGridView
    ''' <summary>
    ''' CercaCand_Click zeroes it before opening anagrafe, so a nonzero value after the dialog
    ''' closes shows that a selection came back.
    ''' </summary>
    Friend WithEvents codric As Label
    Friend WithEvents btnFR As Button
    ''' <summary>
    ''' A nonzero value here switches Load into edit mode for that session id.
    ''' </summary>
    Friend WithEvents codidseduta As Label
    Friend WithEvents btnEsitiAutomatici As Button
    Public WithEvents codautos As ComboBox
    Friend WithEvents cbTipoQuiz As ComboBox
    ''' <summary>
    ''' Holds "T" or "C". It selects the SQL query, the visible columns and the tag prefix given to
    ''' anagrafe.
    ''' </summary>
    Friend WithEvents lTipo As Label
    Friend WithEvents BtnSiracusa As Button
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents elenpatril As DataGridViewTextBoxColumn
    Friend WithEvents eleidstatino As DataGridViewTextBoxColumn
    Friend WithEvents eleNum As DataGridViewTextBoxColumn
    Friend WithEvents codinesacand As DataGridViewTextBoxColumn
    Friend WithEvents eleaula As DataGridViewTextBoxColumn
    Friend WithEvents eleturno As DataGridViewTextBoxColumn
    Friend WithEvents elecodaut As DataGridViewTextBoxColumn
    Friend WithEvents elecognome As DataGridViewTextBoxColumn
    Friend WithEvents elenome As DataGridViewTextBoxColumn
    Friend WithEvents elepat As DataGridViewTextBoxColumn
    Friend WithEvents eleCQC As DataGridViewTextBoxColumn
    Friend WithEvents elestatino As DataGridViewTextBoxColumn
    Friend WithEvents elecodcand As DataGridViewTextBoxColumn
    Friend WithEvents elelingua As DataGridViewTextBoxColumn
    Friend WithEvents eleaudio As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Load fills it with IDONEO, RESPINTO, ASSENTE or *SELEZIONA*. After an edit,
    ''' ComboBox_SelectedIndexChanged replaces the value with the first letter only.
    ''' </summary>
    Friend WithEvents eleesito As DataGridViewComboBoxColumn
    ''' <summary>
    ''' The grid's own painting is replaced by an icon drawn in dataGridView1_CellPainting.
    ''' </summary>
    Friend WithEvents elescheda As DataGridViewButtonColumn
    ''' <summary>
    ''' Holds the idscheda read from schedees. Any non-Nothing value here makes the colour icon
    ''' appear.
    ''' </summary>
    Friend WithEvents elelinkscheda As DataGridViewTextBoxColumn
    Friend WithEvents elemctc As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Keeps the raw esito letter read from the database, or Nothing when the column was null.
    ''' </summary>
    Friend WithEvents eleesitoori As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A value here also selects the colour icon, the same as elelinkscheda.
    ''' </summary>
    Friend WithEvents eledown As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Opens anagrafe modally so a candidate can be picked. Its select button gets a tag made of a
    ''' prefix from lTipo plus the session date text, for example "esamiteoria" followed by the date
    ''' for a theory session. The button is shown and PanIscriz is hidden before the dialog opens.
    ''' </summary>
    Private Sub CercaCand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CercaCand.Click

        codric.Text = 0
        anagrafe.BtnSeleziona.Visible = True
        If lTipo.Text = "T" Then
            anagrafe.BtnSeleziona.Tag = "esamiteoria" & dEsame.MyDate.Text
        End If
        If lTipo.Text = "C" Then
            anagrafe.BtnSeleziona.Tag = "quizesamiCQC" & dEsame.MyDate.Text
        End If
        anagrafe.PanIscriz.Visible = False
        anagrafe.ShowDialog()

        ' A nonzero codric means the dialog returned a candidate, so any earlier error text is
        ' discarded.
        If codric.Text <> 0 Then
            messagArch = ""
        End If

    End Sub

    ''' <summary>
    ''' Custom-draws only elescheda cells in data rows; RowIndex &gt;= 0 excludes the header. The
    ''' default parts are painted first, then a 25px icon is drawn 3px inside the cell's top-left
    ''' corner. It is the colour icon when elelinkscheda or eledown holds a value, and the
    ''' black-and-white one otherwise. Setting Handled stops the grid from painting over the icon.
    ''' On Error Resume Next makes any failing statement be skipped instead of raising from the
    ''' paint event.
    ''' </summary>
    Private Sub dataGridView1_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles eleCandidati.CellPainting
        On Error Resume Next
        If eleCandidati.Columns(e.ColumnIndex).Name = "elescheda" AndAlso e.RowIndex >= 0 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)

            Dim valoreScheda As Object = eleCandidati("elescheda", e.RowIndex)

            If Not IsNothing(eleCandidati("elelinkscheda", e.RowIndex).Value) Or Not IsNothing(eleCandidati("eledown", e.RowIndex).Value) Then
                Dim pdfIcon As Bitmap = My.Resources.pdfIconapiccola_25px
                e.Graphics.DrawImage(pdfIcon, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                ' Each My.Resources access builds a new Bitmap, so the copy is disposed right
                ' after drawing.
                pdfIcon.Dispose()
            Else
                Dim pdfIconNero As Bitmap = My.Resources.pdfIconapiccola_25pxBN
                e.Graphics.DrawImage(pdfIconNero, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                pdfIconNero.Dispose()
            End If
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Lists every non-Nothing codaut from frmmenu.dAutoscuole in codautos, and shows BtnSiracusa
    ''' if any of those rows has pref "CT". It then sets combo defaults. In edit mode it loads the
    ''' session header and candidate rows, numbers the rows and runs the date's lost-focus handler.
    ''' </summary>
    Private Sub preTeoria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rst As DataTable
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole("codaut", i).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole("codaut", i).Value.ToString)
                If frmmenu.dAutoscuole("pref", i).Value.ToString = "CT" Then
                    BtnSiracusa.Visible = True
                End If
            End If
        Next
        ' Needs at least one school code in the list for index 0 to exist.
        codautos.SelectedIndex = 0
        idsed = 0
        ' An unselected (-1) or first-item fascia both end up on item 0.
        If Fascia.SelectedIndex <= 0 Then Fascia.SelectedIndex = 0
        cbTipoQuiz.SelectedIndex = 0
        If codidseduta.Text <> 0 Then
            btnEsitiAutomatici.Enabled = True
            Me.Text = "Modifica Prenotazione Esami Teoria"
            idsed = CInt(codidseduta.Text)
            rst = New DataTable
            messagArch = ""
            Try
                Using conn As New MySqlConnection(strMySqlConn)
                    conn.Open()
                    Dim sql As String = ""
                    If lTipo.Text = "T" Then
                        ' SEDUTE is the left side of every join, so a session with no candidates
                        ' still returns one row: the session fields are filled and the candidate
                        ' columns are null.
                        sql = "select sedute.desame, sedute.fascia, sedute.sede, esacand.*, iscritti.cod_ana, iscritti.cogn, iscritti.nom, interno.patrich, statini.idstatino,statini.statino,statini.mctc, statini.datscad, interno.codautos, statini.marchetta "
                        sql &= ", schedees.idscheda from SEDUTE LEFT JOIN ESACAND on esacand.sedute_idseduta = sedute.idseduta "
                        sql &= " left JOIN iscritti on iscritti.cod_ana = esacand.iscritti_cod_ana "
                        sql &= " left JOIN interno on interno.iscritti_cod_ana = esacand.iscritti_cod_ana "
                        sql &= " left JOIN statini on statini.idstatino = esacand.statini_idstatino "
                        sql &= " left JOIN schedees on schedees.esacand_idesacand = esacand.idesacand "
                    End If
                    If lTipo.Text = "C" Then
                        ' For CQC the esacand.statini_idstatino value is used as the key into
                        ' patentiCQC, and rilasci supplies npatente. A candidate with several
                        ' rilasci rows comes back once per matching row.
                        sql = "select sedute.desame, sedute.fascia, sedute.sede, esacand.*, iscritti.cod_ana, iscritti.cogn, iscritti.nom, patentiCQC.idpatentiCQC,patentiCQC.protocollo, patentiCQC.tipocqc, interno.codautos"
                        sql &= ",npatente, schedees.idscheda from SEDUTE LEFT JOIN ESACAND on esacand.sedute_idseduta = sedute.idseduta "
                        sql &= " left JOIN iscritti on iscritti.cod_ana = esacand.iscritti_cod_ana "
                        sql &= " left JOIN interno on interno.iscritti_cod_ana = esacand.iscritti_cod_ana "
                        sql &= " left JOIN patentiCQC on patentiCQC.idPatentiCQC = esacand.statini_idstatino "
                        sql &= " left JOIN schedees on schedees.esacand_idesacand = esacand.idesacand "
                        sql &= " left JOIN rilasci on rilasci.iscritti_cod_ana = iscritti.cod_ana "
                    End If

                    ' idsed is an Integer, so the concatenation always yields a plain numeric
                    ' literal.
                    sql &= " where idseduta = " & idsed
                    commgeca = New MySqlCommand(sql, conn)

                    Try
                        Using reader = commgeca.ExecuteReader()
                            rst.Load(reader)
                        End Using
                        ' The header fields come from the first row only. They are the same on
                        ' every row because all rows share one idseduta.
                        If rst.Rows.Count > 0 Then
                            dEsame.MyDate.Text = rst.Rows(0)("desame")
                            If rst.Rows(0)("sede") IsNot Nothing Then
                                sedeesame.Text = rst.Rows(0)("sede").ToString
                            End If
                            ' "AM" maps to MATTINA and "PM" maps to POMERIGGIO. Any other value
                            ' keeps the item-0 default set earlier.
                            If Not IsDBNull(rst.Rows(0)("fascia")) Then
                                If rst.Rows(0)("fascia").ToString = "AM" Then
                                    Fascia.SelectedItem = "MATTINA"
                                End If
                                If rst.Rows(0)("fascia").ToString = "PM" Then
                                    Fascia.SelectedItem = "POMERIGGIO"
                                End If
                            End If
                            For i As Integer = 0 To rst.Rows.Count - 1
                                ' A null cod_ana is the single row returned for a session without
                                ' candidates. The loop stops there instead of adding an empty grid
                                ' row.
                                If IsDBNull(rst.Rows(i)("cod_ana")) = True Then Exit For
                                eleCandidati.Rows.Add()
                                eleCandidati("codcand", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("cod_ana")
                                eleCandidati("codinesacand", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("idesacand")
                                ' Starts at *SELEZIONA*, which is then overwritten for I, R or A.
                                ' Any other letter keeps *SELEZIONA*, but eleesitoori still stores
                                ' the raw letter.
                                eleCandidati("eleesito", eleCandidati.Rows.Count - 1).Value = "*SELEZIONA*"
                                If Not IsDBNull(rst.Rows(i)("esito")) Then
                                    If rst.Rows(i)("esito").ToString = "I" Then
                                        eleCandidati("eleesito", eleCandidati.Rows.Count - 1).Value = "IDONEO"
                                    End If
                                    If rst.Rows(i)("esito").ToString = "R" Then
                                        eleCandidati("eleesito", eleCandidati.Rows.Count - 1).Value = "RESPINTO"
                                    End If
                                    If rst.Rows(i)("esito").ToString = "A" Then
                                        eleCandidati("eleesito", eleCandidati.Rows.Count - 1).Value = "ASSENTE"
                                    End If

                                    eleCandidati("eleesitoori", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("esito").ToString
                                Else
                                    eleCandidati("eleesitoori", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If
                                ' Non-positive aula or turno values fall back to 1. For example,
                                ' an aula of 0 is shown as 1.
                                If rst.Rows(i)("aula") > 0 Then eleCandidati("eleaula", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("aula") Else eleCandidati("eleaula", eleCandidati.Rows.Count - 1).Value = 1
                                If rst.Rows(i)("turno") > 0 Then eleCandidati("eleturno", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("turno") Else eleCandidati("eleturno", eleCandidati.Rows.Count - 1).Value = 1
                                If Not IsDBNull(rst.Rows(i)("idscheda")) Then
                                    eleCandidati("elelinkscheda", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("idscheda")
                                Else
                                    eleCandidati("elelinkscheda", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If
                                If Not IsDBNull(rst.Rows(i)("lingua")) Then
                                    eleCandidati("elelingua", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("lingua").ToString
                                Else
                                    eleCandidati("elelingua", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If
                                If Not IsDBNull(rst.Rows(i)("audio")) Then
                                    eleCandidati("eleaudio", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("audio").ToString
                                Else
                                    eleCandidati("eleaudio", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If
                                If Not IsDBNull(rst.Rows(i)("cogn")) Then
                                    eleCandidati("elecognome", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("cogn").ToString
                                End If
                                If Not IsDBNull(rst.Rows(i)("nom")) Then
                                    eleCandidati("elenome", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("nom").ToString
                                Else
                                    eleCandidati("elenome", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If
                                If Not IsDBNull(rst.Rows(i)("codautos")) Then
                                    eleCandidati("elecodaut", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("codautos").ToString
                                Else
                                    eleCandidati("elecodaut", eleCandidati.Rows.Count - 1).Value = Nothing
                                End If

                                ' Visibility and cbTipoQuiz are set again on each row; the result
                                ' is the same as setting them once.
                                If lTipo.Text = "T" Then
                                    If Not IsDBNull(rst.Rows(i)("idstatino")) Then
                                        eleCandidati("eleidstatino", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("idstatino").ToString
                                    Else
                                        eleCandidati("eleidstatino", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If
                                    If Not IsDBNull(rst.Rows(i)("statino")) Then
                                        eleCandidati("elestatino", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("statino").ToString
                                    Else
                                        eleCandidati("elestatino", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If

                                    ' For theory rows, the marchetta value is what fills the
                                    ' elecodcand column.
                                    If Not IsDBNull(rst.Rows(i)("marchetta")) Then
                                        eleCandidati("elecodcand", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("marchetta").ToString
                                    Else
                                        eleCandidati("elecodcand", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If
                                    If Not IsDBNull(rst.Rows(i)("mctc")) Then
                                        eleCandidati("elemctc", i).Value = rst.Rows(i)("mctc").ToString
                                    Else
                                        eleCandidati("elemctc", i).Value = DBNull.Value
                                    End If
                                    If Not IsDBNull(rst.Rows(i)("patrich")) Then
                                        eleCandidati("elepat", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("patrich").ToString
                                    Else
                                        eleCandidati("elepat", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If
                                    cbTipoQuiz.SelectedItem = "PATENTI"
                                    eleCandidati.Columns("elepat").Visible = True
                                    eleCandidati.Columns("elecodcand").Visible = True
                                    eleCandidati.Columns("eleCQC").Visible = False
                                    btnFR.Visible = True
                                End If
                                If lTipo.Text = "C" Then
                                    btnFR.Visible = False
                                    eleCandidati.Columns("elepat").Visible = False
                                    eleCandidati.Columns("elecodcand").Visible = False
                                    eleCandidati.Columns("eleCQC").Visible = True
                                    cbTipoQuiz.SelectedItem = "C.Q.C."

                                    ' CQC rows reuse the statino columns: idpatentiCQC goes into
                                    ' eleidstatino and protocollo into elestatino. This lets the
                                    ' delete loop read the same column names for both kinds of
                                    ' session.
                                    If Not IsDBNull(rst.Rows(i)("idpatentiCQC")) Then
                                        eleCandidati("eleidstatino", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("idpatentiCQC").ToString
                                    Else
                                        eleCandidati("eleidstatino", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If

                                    If Not IsDBNull(rst.Rows(i)("protocollo")) Then
                                        eleCandidati("elestatino", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("protocollo").ToString
                                    Else
                                        eleCandidati("elestatino", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If

                                    If Not IsDBNull(rst.Rows(i)("tipocqc")) Then
                                        eleCandidati("eleCQC", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("tipocqc").ToString
                                    Else
                                        eleCandidati("eleCQC", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If

                                    If Not IsDBNull(rst.Rows(i)("npatente")) Then
                                        eleCandidati("elenpatril", eleCandidati.Rows.Count - 1).Value = rst.Rows(i)("npatente").ToString
                                    Else
                                        eleCandidati("elenpatril", eleCandidati.Rows.Count - 1).Value = Nothing
                                    End If
                                End If
                            Next

                        End If
                        ' "  /  /    " is the empty mask of the date field. Otherwise the "dddd"
                        ' format gives the full weekday name in the current culture.
                        If dEsame.MyDate.Text <> "  /  /    " Then
                            lDay.Text = "(" & UCase(CDate(dEsame.MyDate.Text).ToString("dddd")) & ")"
                        End If
                    Catch ex As Exception
                        messagArch = "Errore durante il caricamento dei dettagli della seduta :" & vbLf & ex.Message
                    End Try

                End Using
            Catch ex As Exception
                messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            ' These run after both Try blocks, so they run whether or not loading failed. commgeca
            ' stays Nothing if the connection never opened.
            rst.Dispose()
            If commgeca IsNot Nothing Then commgeca.Dispose()
            ' Rows are numbered from 1. The group box title is updated only on the last row, so
            ' with zero rows it keeps its previous text.
            For i As Integer = 0 To eleCandidati.RowCount - 1
                eleCandidati("eleNum", i).Value = i + 1
                If i = eleCandidati.RowCount - 1 Then
                    GroupBox2.Text = " Elenco Candidati (" & (i + 1).ToString & ")"
                End If
            Next
            ' Runs the date field's lost-focus handler now that the loaded date is in place.
            dEsame_LostFocus(dEsame, New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Users with livcooper 1 are refused. An unsaved session (idsed 0) is only cleared on screen
    ''' after a Yes. A saved session is deleted in one transaction, and then either logged and
    ''' closed or its error is shown.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per eliminare l'intera sessione esami.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If idsed = 0 Then
            If MsgBox("Nessun dato di questa seduta è stato ancora salvato in archivio. Si desidera annullare l'operazione di creazione seduta ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                dEsame.MyDate.Text = "  /  /    "
                Fascia.SelectedIndex = 0
                sedeesame.Text = ""
                eleCandidati.RowCount = 0
            End If
        Else
            'procedo con la cancellazione della seduta esami.
            If idsed = 0 OrElse MsgBox("Confermando l'eliminazione della seduta verranno cancellati tutti i dati ad essa collegati (candidati, eventuali esiti inseriti e date di emissione dei 'Fogli Rosa' dei candidati idonei). Si conferma l'eliminazione dell'intera seduta ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                messagArch = ""
                Dim rst As New DataTable
                Try
                    Dim sql As String = ""
                    Using conn As New MySqlConnection(strMySqlConn)
                        conn.Open()
                        ' One transaction covers the session delete, the evidenze delete and every
                        ' statino update. A failure at any step therefore leaves the database
                        ' unchanged.
                        OleDbTran = conn.BeginTransaction
                        commgeca = New MySqlCommand With {
                            .Connection = conn,
                            .Transaction = OleDbTran
                        }
                        Try
                            ' The session row is deleted first. Because the later per-candidate
                            ' query runs in the same transaction, it no longer sees this session
                            ' and finds only the other passing sessions.
                            sql = "DELETE from sedute where idseduta = " & idsed
                            commgeca.CommandText = sql
                            commgeca.ExecuteNonQuery()


                            ' Only evidenze rows of type ESAMIQUIZ that point to this session are
                            ' removed. The value is wrapped in double quotes built with Chr(34).
                            sql = "DELETE from evidenze WHERE idsorgente = " & idsed & " And tipologia = " & Chr(34) & "ESAMIQUIZ" & Chr(34)
                            commgeca.CommandText = sql
                            commgeca.ExecuteNonQuery()
                            ' Works from the grid rows, not from the database, so the candidates
                            ' processed are those shown on screen. For each one it looks for other
                            ' theory sessions where the same candidate passed ('I') on the same
                            ' statino, newest first.
                            For i As Integer = 0 To eleCandidati.RowCount - 1
                                rst = New DataTable
                                sql = "select desame from esacand inner join sedute on esacand.sedute_idseduta = sedute.idseduta where sedute.tipo ='T'"
                                ' CInt on an empty or non-numeric cell throws, which sends control
                                ' to the catch block and rolls back the whole deletion.
                                sql &= " and esacand.iscritti_cod_ana = " & CInt(eleCandidati("codcand", i).Value.ToString) & " and esacand.esito = 'I' and esacand.statini_idstatino = " & CInt(eleCandidati("eleidstatino", i).Value.ToString)
                                sql &= " order by sedute.desame DESC"
                                commgeca.CommandText = sql
                                Using reader = commgeca.ExecuteReader()
                                    rst.Load(reader)
                                End Using
                                ' A statino is updated when another passing session remains,
                                ' or when the candidate passed this theory session: then, with
                                ' none remaining, its pink-sheet dates are set to NULL.
                                If rst.Rows.Count > 0 OrElse (lTipo.Text = "T" AndAlso If(eleCandidati("eleesito", i).Value, "").ToString.StartsWith("I")) Then
                                    sql = "UPDATE statini set datafrosa=? , scadfrosa=? where iscritti_cod_ana = " & CInt(eleCandidati("codcand", i).Value.ToString) & " and idstatino = " & CInt(eleCandidati("eleidstatino", i).Value.ToString)
                                    commgeca.CommandText = sql
                                    ' The same command object is reused on every loop iteration,
                                    ' so old parameters are cleared before the two date parameters
                                    ' are added again.
                                    commgeca.Parameters.Clear()
                                    commgeca.Parameters.Add("@datafrosa", MySqlDbType.Date)
                                    commgeca.Parameters.Add("@scadfrosa", MySqlDbType.Date)
                                    ' If another pass remains, the newest desame becomes datafrosa
                                    ' and calcscadFR of that date becomes scadfrosa. If the
                                    ' candidate passed only in this theory session, both columns
                                    ' are set to NULL.
                                    If rst.Rows.Count > 0 Then
                                        commgeca.Parameters("@datafrosa").Value = Format(CDate(rst.Rows(0)("desame").ToString), "yyyy-MM-dd")
                                        ' The date goes through a dd/MM/yyyy string and back to a
                                        ' Date before calcscadFR is called. The result is
                                        ' formatted as yyyy-MM-dd like datafrosa.
                                        commgeca.Parameters("@scadfrosa").Value = Format(calcscadFR(CDate(Format(CDate(rst.Rows(0)("desame").ToString), "dd/MM/yyyy"))), "yyyy-MM-dd")
                                    Else
                                        commgeca.Parameters("@datafrosa").Value = DBNull.Value
                                        commgeca.Parameters("@scadfrosa").Value = DBNull.Value
                                    End If
                                    commgeca.ExecuteNonQuery()
                                End If
                                rst.Dispose()
                            Next
                            ' Commit happens only after every candidate is processed. If Rollback
                            ' itself fails, the empty Catch swallows it so messagArch keeps the
                            ' original error text.
                            OleDbTran.Commit()
                        Catch ex As Exception
                            messagArch = "Errore durante la cancellazione della seduta :" & vbLf & ex.Message
                            Try
                                OleDbTran.Rollback()
                            Catch
                            End Try
                        End Try

                    End Using
                Catch ex As Exception
                    messagArch = "Errore Connessione Archivi :" & vbLf & ex.Message
                End Try

                ' On error the form stays open and the message is shown in msgeca. On success the
                ' deletion is logged with the session date and the form is disposed.
                If messagArch <> "" Then
                    msgeca.avviso.Text = messagArch
                    msgeca.ShowDialog()
                Else
                    Dim txtSaveLog As String = "CANCELLATA DA PRENOTAZIONE MANUALE SESSIONE TEORIA DEL " & dEsame.MyDate.Text
                    SALVALOG(CoOper, txtSaveLog, 0, "GE")
                    MyBase.Dispose()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hooks the outcome column's editing ComboBox. The handler is removed before it is added again
    ''' because the grid can reuse the same editing control; without the removal, the handler would
    ''' be attached once per edit and fire several times.
    ''' </summary>
    Private Sub eleCandidati_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles eleCandidati.EditingControlShowing
        If eleCandidati.CurrentCell.OwningColumn.Name = "eleesito" Then
            Dim cbEsito As ComboBox = CType(e.Control, ComboBox)
            If cbEsito IsNot Nothing Then
                RemoveHandler cbEsito.SelectedIndexChanged, AddressOf ComboBox_SelectedIndexChanged
                AddHandler cbEsito.SelectedIndexChanged, AddressOf ComboBox_SelectedIndexChanged
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the first letter of the chosen item in the current row, for example RESPINTO becomes
    ''' "R", which matches the letters Load translates. It also sets Domanda to True.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim cb As ComboBox = sender
        eleCandidati("eleesito", eleCandidati.CurrentRow.Index).Value = cb.SelectedItem.ToString.Substring(0, 1)
        Domanda = True
    End Sub

End Class
