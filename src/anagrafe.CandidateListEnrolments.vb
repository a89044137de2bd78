Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class anagrafe
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents fraiscr As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents firma As System.Windows.Forms.PictureBox
    Friend WithEvents brnArchiviaRipristina As System.Windows.Forms.Button
    Friend WithEvents btnFoglirosa As System.Windows.Forms.Button
    Friend WithEvents btnPatenti As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents fraric As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nome As System.Windows.Forms.TextBox
    Friend WithEvents ordine As System.Windows.Forms.Label
    Friend WithEvents btnRiepilogo As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents panFRPAT As System.Windows.Forms.Panel
    Friend WithEvents Labcaptcha As System.Windows.Forms.Label
    Friend WithEvents panscad As System.Windows.Forms.Panel
    Friend WithEvents labscad2 As System.Windows.Forms.Label
    Friend WithEvents labscad As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    ' Types offered by btmadd when no type is chosen in the filter (items of cmbTipi).
    Friend WithEvents menuNuova As ContextMenuStrip

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the school filter from the schools loaded by the menu, sets every filter to its first
    ''' item and loads the list. The foglio-rosa expiry filter is offered only in the "Fogli Rosa e
    ''' Patenti" mode.
    ''' </summary>
    Private Sub anagrafe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FATTO = False
        Bs = New BindingSource
        eleIscritti.AutoGenerateColumns = False
        Try
            web = New WebBrowser
        Catch
        End Try
        MyTimer = New System.Timers.Timer(600) With {.AutoReset = False, .SynchronizingObject = Me}
        cbAutosc.Items.Clear()
        cbAutosc.Items.Add("TUTTE")
        For i As Integer = 0 To frmmenu.dAutoscuole.Rows.Count - 1
            If Not IsDBNullOrEmpty(frmmenu.dAutoscuole("codaut", i).Value) Then cbAutosc.Items.Add(frmmenu.dAutoscuole("codaut", i).Value.ToString)
        Next
        cbAutosc.SelectedIndex = 0
        cmbTipi.SelectedIndex = 0
        cmbpat.SelectedIndex = 0
        cmbpat.Enabled = False
        tipArch.SelectedIndex = 0
        mesiScad.SelectedIndex = 0
        menuNuova = New ContextMenuStrip
        For i As Integer = 1 To cmbTipi.Items.Count - 1
            menuNuova.Items.Add(cmbTipi.Items(i).ToString).Tag = i
        Next
        CaricaDatiGriglia()
    End Sub

    ''' <summary>The foglio-rosa expiry filter belongs to the "Fogli Rosa e Patenti" mode (panFRPAT shown).</summary>
    Private Sub anagrafe_Shown_scadenze(sender As Object, e As EventArgs) Handles Me.Shown
        panscad.Visible = panFRPAT.Visible
    End Sub

    ''' <summary>
    ''' Builds the candidate list from the filters: surname and name (leading letters), school, type
    ''' (cmbtipisigle holds the SQL of each cmbTipi item), licence category (only for exam
    ''' enrolments), archive (current = with an iscritnew row, historical = without) and, when
    ''' switched on, the foglio-rosa expiry within mesiScad months. FATTO is True again at the end.
    ''' </summary>
    Friend Sub CaricaDatiGriglia()
        Dim codsel As String = ""
        If eleIscritti.CurrentRow IsNot Nothing Then codsel = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
        Dim sql As String = "select iscritti.cod_ana, interno.anoes, interno.codautos, iscritti.cogn, iscritti.nom, iscritti.datan, " &
            "interno.tipoiscrn, interno.rich, interno.datiscr, daticqc.tipocqc, altro.cqcrich, interno.categpat, interno.patrich, " &
            "patentiposs.npatposs, (select max(scadfrosa) from statini where statini.iscritti_cod_ana = iscritti.cod_ana) as SCADFR, " &
            "iscritti.codfis, fotodb.foto, fotodb.firma, iscritnew.idiscritnew, note.txtnote " &
            "from iscritti inner join interno on interno.iscritti_cod_ana = iscritti.cod_ana " &
            "left join iscritnew on iscritnew.iscritti_cod_ana = iscritti.cod_ana " &
            "left join daticqc on daticqc.iscritti_cod_ana = iscritti.cod_ana " &
            "left join altro on altro.iscritti_cod_ana = iscritti.cod_ana " &
            "left join patentiposs on patentiposs.iscritti_cod_ana = iscritti.cod_ana " &
            "left join fotodb on fotodb.iscritti_cod_ana = iscritti.cod_ana " &
            "left join note on note.iscritti_cod_ana = iscritti.cod_ana " &
            "where iscritti.cogn like @cogn and iscritti.nom like @nom "
        If cbAutosc.SelectedIndex > 0 Then sql &= "and interno.codautos = @codautos "
        If cmbTipi.SelectedIndex > 0 Then
            sql &= "and " & cmbtipisigle.Items(cmbTipi.SelectedIndex).ToString & " "
            If cmbTipi.SelectedIndex = 1 AndAlso cmbpat.SelectedIndex > 0 Then sql &= cmbpatsigle.Items(cmbpat.SelectedIndex).ToString & " "
        End If
        If tipArch.SelectedItem = "ATTUALE" Then sql &= "and iscritnew.idiscritnew is not null "
        If tipArch.SelectedItem = "STORICO" Then sql &= "and iscritnew.idiscritnew is null "
        If CheckCaptcha.Checked Then
            sql &= "and (select max(scadfrosa) from statini where statini.iscritti_cod_ana = iscritti.cod_ana) between curdate() and date_add(curdate(), interval @mesi month) "
        End If
        sql &= "order by iscritti.cogn, iscritti.nom, interno.datiscr desc"

        Dim dt As New DataTable
        Dim msgErrore As String = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Using cmd As New MySqlCommand(sql, conn)
                    cmd.Parameters.AddWithValue("@cogn", cogno.Text.Trim & "%")
                    cmd.Parameters.AddWithValue("@nom", nome.Text.Trim & "%")
                    cmd.Parameters.AddWithValue("@codautos", cbAutosc.SelectedItem)
                    cmd.Parameters.AddWithValue("@mesi", CInt(Val(mesiScad.SelectedItem)))
                    Using rdr As MySqlDataReader = cmd.ExecuteReader
                        dt.Load(rdr)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            msgErrore = "Errore caricamento elenco iscrizioni :" & vbLf & ex.Message
        End Try
        If Bs Is Nothing Then Bs = New BindingSource
        eleIscritti.DataSource = Nothing
        Bs.DataSource = dt
        eleIscritti.DataSource = Bs
        If eleIscritti.RowCount > 0 Then eleIscritti.CurrentCell = eleIscritti("eleCognome", 0)
        If codsel <> "" Then posizionacandidato(codsel)
        FATTO = True
        If msgErrore <> "" Then
            msgeca.avviso.Text = msgErrore
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>Makes the row of the given candidate the current one, if it is in the list.</summary>
    Private Sub posizionacandidato(codice As String)
        For i As Integer = 0 To eleIscritti.RowCount - 1
            If eleIscritti("codcand", i).Value.ToString = codice Then
                eleIscritti.CurrentCell = eleIscritti("eleCognome", i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>The filters that the other handlers reuse: reloads the list at once.</summary>
    Private Sub cogno_TextChanged(sender As Object, e As EventArgs)
        If FATTO = False Then Exit Sub
        FATTO = False
        CaricaDatiGriglia()
    End Sub

    ''' <summary>Typing in surname or name reloads the list once the typing pauses (MyTimer).</summary>
    Private Sub testo_TextChanged(sender As Object, e As EventArgs) Handles cogno.TextChanged, nome.TextChanged
        If FATTO = False OrElse MyTimer Is Nothing Then Exit Sub
        MyTimer.Stop()
        MyTimer.Start()
    End Sub

    Private Sub MyTimer_Elapsed(sender As Object, e As System.Timers.ElapsedEventArgs) Handles MyTimer.Elapsed
        MyTimer.Stop()
        cogno_TextChanged(cogno, New EventArgs)
        eleIscritti_SelectionChanged(eleIscritti, New EventArgs)
    End Sub

    ''' <summary>
    ''' Shows the photo, signature, phone and e-mail of the current candidate and words the archive
    ''' button after where the candidate is (current or historical archive).
    ''' </summary>
    Private Sub eleIscritti_SelectionChanged(sender As Object, e As EventArgs) Handles eleIscritti.SelectionChanged
        If FATTO = False Then Exit Sub
        foto.Image = Nothing
        firma.Image = Nothing
        txtTel.Text = ""
        txtEmail.Text = ""
        If eleIscritti.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = eleIscritti.CurrentRow.Index
        If Not IsDBNullOrEmpty(eleIscritti("elefoto", r).Value) Then foto.Image = GetImageFromByteArray(eleIscritti("elefoto", r).Value)
        If Not IsDBNullOrEmpty(eleIscritti("elefirma", r).Value) Then firma.Image = GetImageFromByteArray(eleIscritti("elefirma", r).Value)
        If IsDBNull(eleIscritti("idiscritnew", r).Value) Then
            brnArchiviaRipristina.Text = "Ripristina in 'Archivio Corrente'"
        Else
            brnArchiviaRipristina.Text = "Sposta in 'Archivio Storico'"
        End If
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Using cmd As New MySqlCommand("select tel1, email from recapititel where iscritti_cod_ana = @cod", conn)
                    cmd.Parameters.AddWithValue("@cod", eleIscritti("codcand", r).Value)
                    Using rdr As MySqlDataReader = cmd.ExecuteReader
                        If rdr.Read Then
                            txtTel.Text = rdr("tel1").ToString
                            txtEmail.Text = rdr("email").ToString
                        End If
                    End Using
                End Using
            End Using
        Catch
        End Try
    End Sub

    ''' <summary>The enrolment form of a type code (tipoiscrn) as stored in interno.</summary>
    Friend Shared Function formiscrizione(sigla As String) As Form
        Select Case sigla.Trim
            Case "IN", "PR", "RE" : Return iscrEsame
            Case "CV" : Return iscrRinnovo
            Case "CM" : Return iscrCerMed
            Case "PC", "CC" : Return iscrPATCQC
            Case "AD", "EG", "PI", "PP" : Return iscrAltro
            Case "RP", "CQ", "CA" : Return iscrCorso
            Case "GA" : Return iscrGUIACC
            Case "PN" : Return iscrNaut
        End Select
        If sigla.Length = 2 AndAlso sigla.EndsWith("|") Then Return iscrdup
        Return Nothing
    End Function

    ''' <summary>Opens the enrolment form of the current candidate with that candidate loaded.</summary>
    Private Sub btmedit_Click(sender As Object, e As EventArgs) Handles btmedit.Click
        If eleIscritti.CurrentRow Is Nothing Then Exit Sub
        Dim codice As String = eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value.ToString
        Dim frm As Form = formiscrizione(eleIscritti("eleTipoIscrizione", eleIscritti.CurrentRow.Index).Value.ToString)
        If frm Is Nothing Then Exit Sub
        apriiscrizione(frm, codice)
    End Sub

    ''' <summary>
    ''' New enrolment: the type chosen in the filter, or else the one picked from the menu of types,
    ''' opens its enrolment form empty (candidate "0").
    ''' </summary>
    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        If cmbTipi.SelectedIndex > 0 Then
            nuovaiscrizione(cmbTipi.SelectedIndex)
        Else
            menuNuova.Show(btmadd, New Point(0, btmadd.Height))
        End If
    End Sub

    Private Sub menuNuova_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles menuNuova.ItemClicked
        menuNuova.Close()
        nuovaiscrizione(CInt(e.ClickedItem.Tag))
    End Sub

    ''' <summary>
    ''' Opens the enrolment form of the cmbTipi item tipo for a new candidate; where one form serves
    ''' several types, its own type list is set to the chosen one.
    ''' </summary>
    Friend Sub nuovaiscrizione(tipo As Integer)
        Dim sigla As String = cmbtipisigle.Items(tipo).ToString
        sigla = sigla.Substring(sigla.IndexOf("'") + 1, 2)
        Dim frm As Form = formiscrizione(sigla)
        If frm Is Nothing Then Exit Sub
        ' The form's own type list (TIPOISCR or tipoiscr) is set to the chosen type once the form's
        ' Load has put its lists on their first item.
        Dim indice As Integer = Array.IndexOf({"EG", "AD", "PI", "PP", "RP", "CQ", "CA", "PC", "CC", "E|"}, sigla)
        Dim scegli As EventHandler = Sub() CType(ctlis(frm, "TIPOISCR"), ComboBox).SelectedIndex = {0, 1, 2, 3, 0, 1, 2, 0, 1, 6}(indice)
        If indice >= 0 Then AddHandler frm.Load, scegli
        apriiscrizione(frm, "0")
        RemoveHandler frm.Load, scegli
    End Sub

    ''' <summary>
    ''' Shows an enrolment form for the candidate codice ("0" = new). The form hands the saved
    ''' candidate back in codicecandidatoricerca; the list is then reloaded on that candidate.
    ''' </summary>
    Private Sub apriiscrizione(frm As Form, codice As String)
        codicecandidatoricerca = 0
        ctlis(frm, "codicecandidato").Text = codice
        frm.ShowDialog(Me)
        Dim salvato As Integer = codicecandidatoricerca
        codicecandidatoricerca = 0
        FATTO = False
        CaricaDatiGriglia()
        If salvato > 0 Then posizionacandidato(salvato.ToString)
        eleIscritti_SelectionChanged(eleIscritti, New EventArgs)
    End Sub

    ''' <summary>
    ''' Deletes the current candidate's enrolment and everything recorded for it, in one
    ''' transaction. Refused for a read-only operator.
    ''' </summary>
    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If eleIscritti.CurrentRow Is Nothing Then Exit Sub
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare cancellazioni.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim r As Integer = eleIscritti.CurrentRow.Index
        Dim codice As Integer = CInt(eleIscritti("codcand", r).Value)
        If MessageBox.Show("Si conferma di voler CANCELLARE l'iscrizione di " & vbLf & eleIscritti("eleCognome", r).Value.ToString & " " & eleIscritti("eleNome", r).Value.ToString & " ?",
                           "Ge.C.A. Future - Conferma Cancellazione Iscrizione", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Dim msgErrore As String = ""
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim tran As MySqlTransaction = conn.BeginTransaction()
                Try
                    Using cmd As MySqlCommand = conn.CreateCommand
                        cmd.Transaction = tran
                        cmd.Parameters.AddWithValue("@cod", codice)
                        cmd.CommandText = "delete from notecontab where acc_idacconto in (select idacconto from contab where iscritti_cod_ana = @cod)"
                        cmd.ExecuteNonQuery()
                        For Each tabella As String In {"contab", "note", "recapititel", "fotodb", "patentiposs", "documenti", "daticqc", "abilitazioni", "altro", "pagamesami", "newprezzi", "iscritnew", "interno"}
                            cmd.CommandText = "delete from " & tabella & " where iscritti_cod_ana = @cod"
                            cmd.ExecuteNonQuery()
                        Next
                        cmd.CommandText = "delete from iscritti where cod_ana = @cod"
                        cmd.ExecuteNonQuery()
                    End Using
                    tran.Commit()
                Catch ex As Exception
                    tran.Rollback()
                    msgErrore = "Errore durante la cancellazione dell'iscrizione :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            msgErrore = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        If msgErrore <> "" Then
            msgeca.avviso.Text = msgErrore
            msgeca.ShowDialog()
        End If
        FATTO = False
        CaricaDatiGriglia()
        eleIscritti_SelectionChanged(eleIscritti, New EventArgs)
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Dispose()
    End Sub

End Class
