''' <summary>
''' Code of satispay, written from the captions
''' and from what its callers set (cbTrib/cbCodTribSING tribute lists with tariff-book headers,
''' codautos.Tag = candidate, txtAutoscuola = index of the school in the caller's list).
''' </summary>
Partial Public Class satispay

    Private Sub satispay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        codautos.Items.Clear()
        codautos.Items.Add("****")
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
        Next
        If IsNumeric(txtAutoscuola.Text) AndAlso CInt(txtAutoscuola.Text) < codautos.Items.Count Then
            codautos.SelectedIndex = CInt(txtAutoscuola.Text)
        Else
            codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        End If
        ' The free payment (basefree, opened from the menu) picks its school in codautos2.
        codautos2.Items.Clear()
        codautos2.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        codautos2.SelectedIndex = codautos.SelectedIndex
        If cbTrib.Items.Count > 0 AndAlso cbTrib.SelectedIndex < 0 Then cbTrib.SelectedIndex = 0
        rbIUVabb.Checked = Val(If(codautos.Tag, "0").ToString) > 0
        rbIUVfree.Checked = Not rbIUVabb.Checked
        ' Birth province and state of the third-party payer: row i+1 is row i of the menu's lists.
        For i As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            PROVN.Items.Add(Convert.ToString(frmmenu.Dprovince.Item("sigla", i).Value))
        Next
        For i As Integer = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(Convert.ToString(frmmenu.Desteri.Item("statoestero", i).Value))
        Next
        tarifBs = tariffepagopa(cbTariffari)
        cbTariffari.SelectedIndex = 0
    End Sub

    ''' <summary>"CALCOLA C.F.": the payer's fiscal code from the personal data and the cadastral code of the birthplace (foreign state, or town of the province PROVN).</summary>
    Private Sub btnCF_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        Dim codcat As String = ""
        If STAEST.SelectedIndex > 0 Then
            codcat = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
        ElseIf PROVN.SelectedIndex > 0 AndAlso Locn.Text.Trim <> "" Then
            Using conn As New OleDb.OleDbConnection(strconncitta), cmd As New OleDb.OleDbCommand("SELECT cittaecod.codf from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?", conn)
                cmd.Parameters.AddWithValue("?", Locn.Text.Trim)
                cmd.Parameters.AddWithValue("?", PROVN.Text)
                conn.Open()
                codcat = Convert.ToString(cmd.ExecuteScalar)
            End Using
        End If
        If cog.Text.Trim = "" OrElse Nom.Text.Trim = "" OrElse Not IsDate(datn.MyDate.Text) OrElse SESSO.SelectedIndex <= 0 OrElse codcat = "" Then
            MsgBox("Indicare cognome, nome, sesso, data e luogo di nascita del pagatore.")
        Else
            Codf.Text = CalcCF(cog.Text, Nom.Text, CDate(datn.MyDate.Text), If(SESSO.Text = "DONNA", "F", "M"), codcat)
        End If
    End Sub

    ''' <summary>Rows of the price list in the tariff book picked for the third-party payment.</summary>
    Private Function Tariffe() As IEnumerable(Of DataRow)
        Return CType(tarifBs.DataSource, DataTable).AsEnumerable.Where(Function(r) r("desctariffario").ToString = cbTariffari.Text)
    End Function

    Private Shared Sub Riempi(cb As ComboBox, primo As String, voci As IEnumerable(Of String))
        cb.Items.Clear()
        cb.Items.Add(primo)
        cb.Items.AddRange(voci.ToArray)
        cb.SelectedIndex = 0
    End Sub

    ''' <summary>Third-party payment: tariff book → category → catalogue → tribute (cbTribTerzi, its procedure code in cbCodTrib at the same index).</summary>
    Private Sub cbTariffari_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTariffari.SelectedIndexChanged
        Riempi(cbCategoria, "*** SELEZIONA LA CATEGORIA ***", Tariffe().Select(Function(r) r("categoria").ToString).Distinct)
    End Sub

    Private Sub cbCategoria_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCategoria.SelectedIndexChanged
        Riempi(cbCatal0, "*** SELEZIONA IL CATALOGO ***", Tariffe().Where(Function(r) r("categoria").ToString = cbCategoria.Text).Select(Function(r) r("catalogo").ToString).Distinct)
    End Sub

    Private Sub cbCatal0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCatal0.SelectedIndexChanged
        Dim righe = Tariffe().Where(Function(r) r("categoria").ToString = cbCategoria.Text AndAlso r("catalogo").ToString = cbCatal0.Text).GroupBy(Function(r) r("codtipprat").ToString).Select(Function(g) g.First()).ToList
        Riempi(cbCodTrib, "****", righe.Select(Function(r) r("codtipprat").ToString))
        Riempi(cbTribTerzi, "*** SELEZIONA LA TARIFFA ***", righe.Select(Function(r) r("codtarif").ToString & " - " & r("desctipprat").ToString))
    End Sub

    ''' <summary>Tariff-book code of the header row that precedes tribute item n in cbTrib.</summary>
    Private Function tariffario(n As Integer) As String
        For i As Integer = n To 0 Step -1
            Dim voce As String = cbTrib.Items(i).ToString.ToUpper
            If voce.Contains("TARIFFARIO") Then
                If voce.Contains("BOLZANO") Then Return "4"
                If voce.Contains("TRENO") OrElse voce.Contains("TRENTO") Then Return "1"
                If voce.Contains("SICILIA") Then Return "6"
                Return "0"
            End If
        Next
        Return "0"
    End Function

    ''' <summary>
    ''' Generates the IUV of the tribute picked for the candidate of the calling form (linked
    ''' request when a candidate is given, free otherwise).
    ''' </summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Dim n As Integer = cbTrib.SelectedIndex
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola.")
        ElseIf n < 0 OrElse n >= cbCodTribSING.Items.Count OrElse cbCodTribSING.Items(n).ToString.Trim = "****" Then
            MsgBox("Selezionare il tributo da pagare.")
        Else
            btnGenIUV.Enabled = False
            Dim causale = cbTrib.Items(n).ToString.Trim, codice = cbCodTribSING.Items(n).ToString.Trim, npos = codautos.SelectedIndex - 1
            Dim abb = If(rbIUVabb.Checked, "S", "N")
            ' A linked request takes its payer from the form that opened satispay, as each function reads it.
            If abb = "S" AndAlso (TypeOf Owner Is iscrCerMed OrElse TypeOf Owner Is iscrPATCQC) Then
                Await genereIUVSingoloAsyncCM(causale, codice, Owner, npos, abb, tariffario(n))
            ElseIf abb = "S" AndAlso Not TypeOf Owner Is preGuida Then
                Await genereIUVSingoloAsyncPR(causale, codice, Owner, npos, abb, tariffario(n))
            Else
                Dim candidati = If(TypeOf Owner Is preGuida, CType(Owner, preGuida).eleCandidati.Rows.Cast(Of DataGridViewRow).ToList, New List(Of DataGridViewRow))
                Dim riga = candidati.FindIndex(Function(r) Convert.ToString(r.Cells("codcand").Value) = Convert.ToString(codautos.Tag))
                Await genereIUVESAMEAsyncPR(Math.Max(riga, 0), causale, codice, npos, abb, tariffario(n))
            End If
            btnGenIUV.Enabled = True
        End If
    End Sub

    Private Sub rbIUV_CheckedChanged(sender As Object, e As EventArgs) Handles rbIUVabb.CheckedChanged, rbIUVfree.CheckedChanged
        If rbIUVabb.Checked AndAlso Val(If(codautos.Tag, "0").ToString) = 0 Then rbIUVfree.Checked = True
    End Sub

    Private Sub btnTerzi_Click(sender As Object, e As EventArgs) Handles btnTerzi.Click
        gbTerzi.BringToFront()
        gbTerzi.Visible = True
    End Sub

    ''' <summary>
    ''' Third-party payment: checks the payer's data and generates the request with its notice
    ''' (genereIUVSingoloTerzi) for the tribute picked in cbTribTerzi.
    ''' </summary>
    Private Async Sub btnConCarr_Click(sender As Object, e As EventArgs) Handles btnConCarr.Click
        Dim scuola = If(base.Visible, codautos, codautos2)
        If scuola.SelectedIndex <= 0 OrElse cbTribTerzi.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola e il tributo da pagare.")
            Exit Sub
        End If
        If cog.Text.Trim = "" OrElse Nom.Text.Trim = "" OrElse Codf.Text.Trim.Length <> 16 OrElse Not IsDate(datn.MyDate.Text) OrElse SESSO.SelectedIndex <= 0 Then
            MsgBox("Indicare cognome, nome, sesso, data di nascita e codice fiscale del pagatore.")
            Exit Sub
        End If
        Dim voce As String = cbTribTerzi.SelectedItem.ToString
        Dim codice As String = cbCodTrib.Items(cbTribTerzi.SelectedIndex).ToString
        Dim tariffa As String = If(cbTariffari.SelectedItem, "").ToString.ToUpper
        btnConCarr.Enabled = False
        ' genereIUVSingoloTerzi shows the notice's button (btnAvviso) once the notice is written.
        Await genereIUVSingoloTerzi(voce, codice, scuola.SelectedIndex - 1, If(tariffa.Contains("BOLZANO"), "4", If(tariffa.Contains("TRENTO"), "1", If(tariffa.Contains("SICILIA"), "6", "0"))))
        btnConCarr.Enabled = True
    End Sub

    ''' <summary>Opens the payment notice PDF kept in the button's Tag.</summary>
    Private Sub btnAvviso_Click(sender As Object, e As EventArgs) Handles btnAvviso.Click
        If btnAvviso.Tag IsNot Nothing AndAlso IO.File.Exists(btnAvviso.Tag.ToString) Then Process.Start(btnAvviso.Tag.ToString)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        gbTerzi.Visible = False
    End Sub

    Private Sub BtmBackDettaglio_Click(sender As Object, e As EventArgs) Handles BtmBackDettaglio.Click
        gbSing.Visible = False
    End Sub

    ''' <summary>
    ''' "AGGIORNA": the requests of the cart generated (recxpagare fills dgRich), its totals
    ''' (AggiornaCarrelloSati) and their summaries in the satispay archive (recRichiestesati).
    ''' </summary>
    Private Async Sub btnAggRich_Click(sender As Object, e As EventArgs) Handles btnAggRich.Click
        Await AggiornaRichieste()
    End Sub

    Private Async Function AggiornaRichieste() As Task(Of Boolean)
        ' The single-request functions write the cart in lidcarrello, genereIUVESAMEAsyncPR in idcarrello.
        Dim carrello = If(lidcarrello.Text.Trim <> "", lidcarrello.Text, idcarrello.Text).Trim
        If codautos.SelectedIndex <= 0 OrElse carrello = "" Then
            MsgBox("Generare prima lo IUV da pagare.")
            Return False
        End If
        If Await verificatoken(codautos.SelectedIndex - 1) = "KO" Then Return False
        dgRich.Rows.Clear()
        Await recxpagare("", carrello, codautos.SelectedIndex - 1, "N")
        AggiornaCarrelloSati(carrello, codautos.SelectedIndex - 1)
        Await recRichiestesati(carrello, codautos.SelectedIndex - 1)
        Return True
    End Function

    ''' <summary>A request of the cart: its detail and notices (recxpagare) in gbSing; its Satispay receipt from the RICEVUTA column.</summary>
    Private Async Sub dgRich_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRich.CellClick
        If e.RowIndex < 0 OrElse codautos.SelectedIndex <= 0 Then Exit Sub
        If dgRich.Columns(e.ColumnIndex).Name = "dgrichSR" Then Ricevuta(Convert.ToString(dgRich("dgRichniuv", e.RowIndex).Value)) : Exit Sub
        If Await recxpagare(dgRich("dgRichIdR", e.RowIndex).Value.ToString, "", codautos.SelectedIndex - 1, "N") = "OK" Then
            gbSing.BringToFront()
            gbSing.Visible = True
        End If
    End Sub

    ''' <summary>Notice of the request shown (recxpagare captions the button AVVISO for a request still to pay).</summary>
    Private Async Sub btnStaAvv_Click(sender As Object, e As EventArgs) Handles btnStaAvv.Click
        If btnStaAvv.Text = "AVVISO" AndAlso lIdRich.Text.Trim <> "" Then Await stampaavvisopag(codautos.SelectedIndex - 1, lIdRich.Text.Trim)
    End Sub

    ''' <summary>"CHIUDI": the window ends as the program's dialogs end, so the next opening (whose caller fills the lists anew) starts from a new one.</summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' "ABBINA": the IUV to generate switches between linked to the candidate (in the user's name) and
    ''' free (rbIUV_CheckedChanged keeps it free with no candidate), shown as recxpagare shows a request's matching.
    ''' </summary>
    Private Sub btnAbb_Click(sender As Object, e As EventArgs) Handles btnAbb.Click
        If rbIUVabb.Checked Then rbIUVfree.Checked = True Else rbIUVabb.Checked = True
        Dim abbinato = rbIUVabb.Checked
        ToolTip1.SetToolTip(btnAbb, If(abbinato, "Rimuove l'abbinamento manuale per libero utilizzo", "Imposta l'abbinamento manuale per utilizzo a nome dell'utente."))
        btnAbb.BackgroundImage = If(abbinato, My.Resources.iconaconnessioneAS, My.Resources.iconaconnAS)
        iuvAbb.Visible = abbinato
    End Sub

    ''' <summary>The tariff book of a request by name, as pagoPA's grids show it; the other grids of the form have no tariff column.</summary>
    Private Sub dgRich_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgRich.CellFormatting, dgCT.CellFormatting, dgDettIUV.CellFormatting, dgTer.CellFormatting
        Dim n = Array.IndexOf({"0", "1", "4", "6"}, TryCast(e.Value, String))
        If CType(sender, DataGridView).Columns(e.ColumnIndex).Name = "dgRichTar" AndAlso n >= 0 Then e.Value = {"NAZIONALE", "TRENTO", "BOLZANO", "SICILIA"}(n)
    End Sub

    ''' <summary>
    ''' Events the form gives no job, left empty: the panels' Paint and groups' Enter, the label,
    ''' the tribute list's DrawItem (ComboBoxWrap draws its items), the print's start and end (one page, no counters),
    ''' the clicks of the grids whose buttons answer CellContentClick (dgRich's receipt answers its CellClick).
    ''' </summary>
    Private Sub base_Paint(sender As Object, e As EventArgs) Handles base.Paint, attesa.Enter, gbCarrello.Enter, Label51.Click, cbTrib.DrawItem, documentodastampare.BeginPrint, documentodastampare.EndPrint,
            dgRich.CellContentClick, dgCT.CellClick, dgDettIUV.CellClick, dgTer.CellClick
    End Sub

End Class
