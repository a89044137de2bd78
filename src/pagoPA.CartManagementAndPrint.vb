Imports MySql.Data.MySqlClient

Partial Class pagoPA
    Inherits System.Windows.Forms.Form

    ''' <summary>"Gestione Carrelli": the carts of the school picked (salvacarrello stores the school code as matri).</summary>
    Private Sub codautos2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos2.SelectedIndexChanged
        ' The request grid is cleared first, so it never keeps the requests of a cart from the
        ' previously selected school.
        dgRich.DataSource = Nothing
        ' Index 0 is the placeholder item, so carts load only for a real school.
        If codautos2.SelectedIndex <= 0 Then
            dgCarr.DataSource = Nothing
        Else
            labMatr2.Text = codautos2.SelectedItem.ToString
            ' This passes -1 as the last argument, while the refresh button passes the index of
            ' the cart row being refreshed.
            caricasaldopt(labMatr2.Text, "1", -1)
        End If
    End Sub

    ''' <summary>Requests of the cart selected, as AggiornaCarrello stored them.</summary>
    Private Sub dgCarr_SelectionChanged(sender As Object, e As EventArgs) Handles dgCarr.SelectionChanged
        If dgCarr.CurrentRow Is Nothing Then
            dgRich.DataSource = Nothing
        Else
            ' ifnull shows codpra when trib is null. The cart id from column dgCarrN binds to @p0.
            dgRich.DataSource = Leggi("select idrichiesta, tariffario, ifnull(trib, codpra) as trib, starich, abb, strimpo, espag, descr from iuvrich where carrello_idcarrello = @p0 order by idrichiesta",
                                      dgCarr("dgCarrN", dgCarr.CurrentRow.Index).Value)
        End If
    End Sub

    ''' <summary>LeggiTabella, showing the error and returning an empty table when the query fails.</summary>
    Private Function Leggi(sql As String, ParamArray valori() As Object) As DataTable
        Try
            Return LeggiTabella(sql, valori)
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante la lettura dei dati :" & vbLf & ex.Message
            msgeca.ShowDialog()
            ' An empty table lets callers bind or print without checking for Nothing.
            Return New DataTable
        End Try
    End Function

    ''' <summary>Refreshes the selected cart's requests and notices from the portal (renewing the token first).</summary>
    Private Async Sub btnAggRich_Click(sender As Object, e As EventArgs) Handles btnAggRich.Click
        If dgCarr.CurrentRow Is Nothing Then Exit Sub
        ' The row index is captured before the awaits, so the same cart is refreshed and then
        ' handed back to caricasaldopt.
        Dim nrigo = dgCarr.CurrentRow.Index
        ' The combo index minus one skips the placeholder and gives the school's zero-based
        ' position. For example, the school at combo index 2 is position 1. A KO from the token
        ' check stops the refresh.
        If Await verificatoken(codautos2.SelectedIndex - 1) = "KO" Then Exit Sub
        AggiornaCarrello(dgCarr("dgCarrN", nrigo).Value.ToString, codautos2.SelectedIndex - 1)
        caricasaldopt(labMatr2.Text, "1", nrigo)
        ' The selection handler is called directly to reload the request grid for the cart after
        ' the refresh.
        dgCarr_SelectionChanged(Nothing, Nothing)
    End Sub

    Private Function RichiestaScelta() As String
        ' An empty string tells every caller that no request is selected.
        If dgRich.CurrentRow Is Nothing Then Return ""
        Return dgRich("dgRichIdR", dgRich.CurrentRow.Index).Value.ToString
    End Function

    ''' <summary>Cancels the selected request on the portal (a paid one is refused there), then refreshes the cart.</summary>
    Private Async Sub btnDelIUV_Click(sender As Object, e As EventArgs) Handles btnDelIUV.Click
        Dim idrich = RichiestaScelta()
        If idrich = "" Then Exit Sub
        If MsgBox("Si conferma la cancellazione della richiesta " & idrich & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' eliminapagopaCM clears its caller's request fields once the portal cancels the request.
        Dim chiamante = New With {.cmIdRich = New TextBox With {.Text = idrich}, .cmpagopa = New TextBox}
        Await eliminapagopaCM(idrich, codautos2.SelectedIndex - 1, chiamante)
        ' An emptied cmIdRich is the only sign of a successful cancellation, so the cart is
        ' refreshed only in that case.
        If chiamante.cmIdRich.Text = "" Then btnAggRich_Click(Nothing, Nothing)
    End Sub

    Private Async Sub btnStampaAvv_Click(sender As Object, e As EventArgs) Handles btnStampaAvv.Click
        Dim idrich = RichiestaScelta()
        ' The notice is printed for the school currently chosen in codautos2.
        If idrich <> "" Then Await stampaavvisopag(codautos2.SelectedIndex - 1, idrich)
    End Sub

    ''' <summary>Receipt of the selected request: only a paid (P) or burnt (B) one, with its notices.</summary>
    Private Sub btnStampaRic_Click(sender As Object, e As EventArgs) Handles btnStampaRic.Click
        Dim idrich = RichiestaScelta()
        If idrich = "" Then Exit Sub
        ' The state code comes from column dgrichStato of the current request row.
        Dim stato = dgRich("dgrichStato", dgRich.CurrentRow.Index).Value.ToString
        If stato <> "P" AndAlso stato <> "B" Then
            MsgBox("La ricevuta è disponibile solo per le richieste 'PAGATA' o 'BRUCIATA'.")
            Exit Sub
        End If
        ' Column dgRichEP supplies the payment details that go into the printout title.
        Ricevuta(idrich, dgRich("dgRichEP", dgRich.CurrentRow.Index).Value.ToString)
    End Sub

    Private Sub Ricevuta(idrich As String, estremi As String)
        ' The inner join means a request without notices yields no rows, so only the title and a
        ' total of zero print.
        Stampa("RICEVUTA DI PAGAMENTO pagoPA - RICHIESTA " & idrich & " - " & estremi,
               Leggi("select r.idrichiesta, r.descr, p.niuv, p.dominio, p.impo, p.staiuvpa from iuvrich r join iuvpagam p on p.richiesta_idrichiesta = r.idrichiesta where r.idrichiesta = @p0", idrich))
    End Sub

    ''' <summary>Notice and receipt of the request picked in the search results (the buttons show only for its state).</summary>
    Private Async Sub btnStAvviso_Click(sender As Object, e As EventArgs) Handles btnStAvviso.Click
        ' The school position is taken from codautos3, the school combo of the search panel, not
        ' from codautos2.
        If dgRisult.CurrentRow IsNot Nothing Then Await stampaavvisopag(codautos3.SelectedIndex - 1, dgRisult("dgrIdrich", dgRisult.CurrentRow.Index).Value.ToString)
    End Sub

    Private Sub btnStRicev_Click(sender As Object, e As EventArgs) Handles btnStRicev.Click
        ' The payment details come from txtEstrPagam, which dgRisult_SelectionChanged fills for
        ' the selected result.
        If dgRisult.CurrentRow IsNot Nothing Then Ricevuta(dgRisult("dgrIdrich", dgRisult.CurrentRow.Index).Value.ToString, txtEstrPagam.Text)
    End Sub

    Private Sub btnStampaIUV_Click(sender As Object, e As EventArgs) Handles btnStampaIUV.Click
        If dgCarr.CurrentRow Is Nothing Then Exit Sub
        Dim idcarr = dgCarr("dgCarrN", dgCarr.CurrentRow.Index).Value
        ' The left join keeps requests that have no notice yet. Their amount is null, so it prints
        ' as 0.
        Stampa("RICHIESTE DEL CARRELLO N° " & idcarr.ToString,
               Leggi("select r.idrichiesta, r.descr, p.niuv, p.dominio, p.impo, p.staiuvpa from iuvrich r left join iuvpagam p on p.richiesta_idrichiesta = r.idrichiesta where r.carrello_idcarrello = @p0 order by r.idrichiesta", idcarr))
    End Sub

    Private Sub Stampa(titolo As String, righe As DataTable)
        ' The rows and the title are kept in form fields because the PrintPage event reads them
        ' across several page calls.
        dtiuvstampa = righe
        documentodastampare.DocumentName = titolo
        Using pd As New PrintDialog With {.Document = documentodastampare, .UseEXDialog = True}
            ' Printing starts only when the user confirms the dialog with OK.
            If pd.ShowDialog(Me) = DialogResult.OK Then documentodastampare.Print()
        End Using
    End Sub

    Private Sub documentodastampare_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles documentodastampare.BeginPrint
        ' The row cursor and total are reset for each print job, so a new job neither resumes at
        ' the old row nor adds to the old total.
        startrigo = 0
        sommaiuv = 0
    End Sub

    ''' <summary>Title, one line per notice (request, reason, IUV, creditor, amount, state), the total on the last page.</summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Using f As New Font("Times New Roman", 10), ft As New Font("Times New Roman", 12, FontStyle.Bold)
            Dim y As Single = e.MarginBounds.Top
            e.Graphics.DrawString(documentodastampare.DocumentName, ft, Brushes.Black, e.MarginBounds.Left, y)
            y += 30
            ' Rows stop 40 units above the bottom margin to leave room for the total. Each line
            ' advances 18 units.
            While startrigo < dtiuvstampa.Rows.Count AndAlso y < e.MarginBounds.Bottom - 40
                Dim r = dtiuvstampa.Rows(startrigo)
                ' A null amount counts as 0, both on its line and in the running total.
                Dim impo = If(IsDBNull(r("impo")), 0, CDbl(r("impo")))
                sommaiuv += impo
                e.Graphics.DrawString(r("idrichiesta").ToString & "  " & r("descr").ToString & "  " & r("niuv").ToString & "  " & r("dominio").ToString &
                                      "  " & impo.ToString("C") & "  " & r("staiuvpa").ToString, f, Brushes.Black, e.MarginBounds.Left, y)
                y += 18
                startrigo += 1
            End While
            ' startrigo survives between calls, so the next page resumes at the first unprinted
            ' row.
            e.HasMorePages = startrigo < dtiuvstampa.Rows.Count
            ' The total is drawn only on the last page, 10 units below the last line.
            If Not e.HasMorePages Then e.Graphics.DrawString("TOTALE " & sommaiuv.ToString("C"), ft, Brushes.Black, e.MarginBounds.Left, y + 10)
        End Using
    End Sub

End Class
