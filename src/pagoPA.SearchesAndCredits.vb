Imports System.Xml
Imports Newtonsoft.Json

Partial Class pagoPA
    Inherits System.Windows.Forms.Form

    ''' <summary>"Ricerche e Crediti": requests of the school with the one filter checked (or a request state), their notices below.</summary>
    Private Sub btnCaricaCarrelli_Click(sender As Object, e As EventArgs) Handles btnCaricaCarrelli.Click
        ' Each checked option overwrites the filter, so when several are checked only the last one
        ' in this order applies. The request state is the one filter that is added on with "and".
        ' The SQL placeholders @p0 (school), @p1 and @p2 (period), @p3 (typed value) and @p4
        ' (state code) follow the order of the values passed to Leggi below.
        Dim filtro As String = ""
        If cbDataRic.Checked Then filtro = "c.cardata between @p1 and @p2"
        ' The exists test keeps one row per request even when it has several payments, and date()
        ' drops the time part, so a payment on the last day of the period still counts.
        If cbDataIuv.Checked Then filtro = "exists (select 1 from iuvpagam x where x.richiesta_idrichiesta = r.idrichiesta and date(x.datapag) between @p1 and @p2)"
        If cbIdCarr.Checked Then filtro = "c.idcarrello = @p3"
        ' The typed text has to match the end of the IUV. For example, "1234" finds every notice
        ' whose number ends in 1234.
        If cbIdIUV.Checked Then filtro = "exists (select 1 from iuvpagam x where x.richiesta_idrichiesta = r.idrichiesta and x.niuv like concat('%', @p3))"
        If cbEsPag.Checked Then filtro = "r.espag = @p3"
        ' Item 0 of the state list means "any state". The state can also be the only filter: with
        ' no option checked, filtro becomes just "r.starich = @p4".
        If cbStatoRich.SelectedIndex > 0 Then filtro = If(filtro = "", "", filtro & " and ") & "r.starich = @p4"
        ' The checks run in order, so the first missing input is the one reported and no query
        ' runs until all of them pass.
        If codautos3.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
        ElseIf filtro = "" Then
            MsgBox("Selezionare un'opzione di ricerca.")
        ElseIf (cbIdCarr.Checked Or cbIdIUV.Checked Or cbEsPag.Checked) And txtCampoRic.Text.Trim = "" Then
            MsgBox("Digitare il valore da ricercare.")
            txtCampoRic.Focus()
        ElseIf (cbDataRic.Checked Or cbDataIuv.Checked) And Not (IsDate(iuvDal.MyDate.Text) And IsDate(iuvAl.MyDate.Text)) Then
            MsgBox("Digitare le date del periodo da ricercare.")
        Else
            ' Invalid dates fall back to Today, so @p1 and @p2 always get a value even when the
            ' chosen filter does not use them.
            Dim dal = If(IsDate(iuvDal.MyDate.Text), CDate(iuvDal.MyDate.Text), Today)
            Dim al = If(IsDate(iuvAl.MyDate.Text), CDate(iuvAl.MyDate.Text), Today)
            ' The first character of the chosen item is the stored state code.
            Dim stato = If(cbStatoRich.SelectedIndex > 0, cbStatoRich.SelectedItem.ToString.Substring(0, 1), "")
            Dim ric = Leggi("select r.carrello_idcarrello as idcarr, cast(r.idrichiesta as char) as idrich, c.cardata as datac, ifnull(r.trib, r.codpra) as trib, r.starich as stato, r.abb, r.urg, r.cum, r.ese, ifnull(r.pagatore, r.descr) as pagatore, ifnull(r.espag, '') as espag " &
                            "from iuvrich r join iuvcarrelli c on c.idcarrello = r.carrello_idcarrello where c.matri = @p0 and " & filtro & " order by r.idrichiesta", codautos3.SelectedItem, dal, al, txtCampoRic.Text.Trim, stato)
            If ric.Rows.Count = 0 Then
                MsgBox("Nessuna richiesta trovata.")
                Exit Sub
            End If
            ' These are all the notices of the school, not only those of the requests found.
            ' idrich is cast to char here, as it is in the request query, so the two tables carry
            ' the key as the same type.
            Dim iuv = Leggi("select p.niuv, p.impo, p.staiuvpa as stato, p.datapag as datapa, cast(p.richiesta_idrichiesta as char) as idrich from iuvpagam p join iuvrich r on r.idrichiesta = p.richiesta_idrichiesta " &
                            "join iuvcarrelli c on c.idcarrello = r.carrello_idcarrello where c.matri = @p0", codautos3.SelectedItem)
            ' States are stored as the one-character code of the menu's state lists and shown by name.
            ric.Columns("stato").ReadOnly = False
            ' The column comes from the query and may be read-only and sized to one character.
            ' Both limits are lifted so the longer state name can be written into it.
            ric.Columns("stato").MaxLength = -1
            For Each r As DataRow In ric.Rows
                r("stato") = NomeStato(frmmenu.codstatrich, r("stato").ToString)
            Next
            iuv.Columns("stato").ReadOnly = False
            iuv.Columns("stato").MaxLength = -1
            For Each r As DataRow In iuv.Rows
                r("stato") = NomeStato(frmmenu.cbstatoiuv, r("stato").ToString)
            Next
            bsrisiuv = New BindingSource With {.DataSource = iuv}
            dgRisulIuv.DataSource = bsrisiuv
            bsrisric = New BindingSource With {.DataSource = ric}
            gbRisult.BringToFront()
            gbRisult.Visible = True
            Panel1.Enabled = False
            dgRisult.DataSource = bsrisric
            ' The handler is called directly so the lower grid is filled for the first selected
            ' request as soon as the results appear.
            dgRisult_SelectionChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Returns the text after the first character of the first item whose first character equals
    ''' the code. If no item matches, the code itself is returned unchanged.
    ''' </summary>
    Private Shared Function NomeStato(elenco As ComboBox, codice As String) As String
        For Each voce In elenco.Items
            If voce.ToString.Substring(0, 1) = codice Then Return voce.ToString.Substring(1)
        Next
        Return codice
    End Function

    ''' <summary>Code of a tariff book as the grids and the portal write it (NAZIONALE 0, TRENTO 1, BOLZANO 4, SICILIA 6).</summary>
    Private Shared Function CodiceTariffario(nome As String) As String
        ' Any other tariff book name gives "".
        Return If(nome = "TRENTO", "1", If(nome = "BOLZANO", "4", If(nome = "SICILIA", "6", If(nome = "NAZIONALE", "0", ""))))
    End Function

    ''' <summary>Credits available for the tribute picked in "Crea Carrelli".</summary>
    Private Async Sub BtnSalCred_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        ' Index 0 of both lists is the empty choice. SelectedIndex - 1 is the school's position
        ' without that item, and cbCodTrib is read at the same index as cbTrib.
        If codautos.SelectedIndex <= 0 Or cbTrib.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola e la tariffa.")
            Exit Sub
        End If
        Dim crediti = Await saldotributo(codautos.SelectedIndex - 1, cbCodTrib.Items(cbTrib.SelectedIndex).ToString, CodiceTariffario(cbTariffari.SelectedItem.ToString))
        ' An empty result shows nothing.
        If crediti <> "" Then
            msgeca.avviso.Text = "Crediti disponibili per il tributo " & cbCodTrib.Items(cbTrib.SelectedIndex).ToString & " : " & crediti
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>"SALDO COMPLETO": every tribute of the price list, paid requests kept here (matched ones apart) and the free credits on the portal.</summary>
    Private Async Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Exit Sub
        End If
        Dim npos = codautos.SelectedIndex - 1
        ' In MySQL, r.abb = 'S' evaluates to 1 or 0, so the sum counts how many paid requests have
        ' abb set to 'S'.
        Dim pagate = Leggi("select r.tariffario, r.codint, count(*) as n, sum(r.abb = 'S') as abb from iuvrich r join iuvcarrelli c on c.idcarrello = r.carrello_idcarrello " &
                           "where c.matri = @p0 and r.starich = 'P' group by r.tariffario, r.codint", codautos.SelectedItem)
        dgsaldo.Rows.Clear()
        ' The portal is asked once per tribute, one call after another.
        For Each t In Tributi()
            Dim chiave = t.Key.Split("|"c)
            Dim liberi = Await saldotributo(npos, chiave(1), chiave(0))
            ' An empty answer stops the whole run: the grid keeps only the rows added so far and
            ' gbsaldo is not shown.
            If liberi = "" Then Exit Sub
            ' Quotes in the procedure code are doubled for DataTable.Select syntax. The tariff
            ' book code from CodiceTariffario is a digit or empty, so it needs no escaping.
            Dim p = pagate.Select("tariffario = '" & chiave(0) & "' and codint = '" & chiave(1).Replace("'", "''") & "'")
            ' When the tribute has no paid requests, both counters show 0.
            dgsaldo.Rows.Add(chiave(0), chiave(1), t.First()("desctipprat"), If(p.Length > 0, p(0)("n"), 0), If(p.Length > 0, p(0)("abb"), 0), liberi)
        Next
        gbsaldo.BringToFront()
        gbsaldo.Visible = True
        Panel1.Enabled = False
    End Sub

    ''' <summary>The tributes of the price list, one group per "tariff book code|procedure code".</summary>
    Private Function Tributi() As IEnumerable(Of IGrouping(Of String, DataRow))
        ' For example, the rows of book "BOLZANO" with procedure code "A1" form the group "4|A1".
        ' An unknown book name gives a key such as "|A1".
        Return CType(tarifBs.DataSource, DataTable).AsEnumerable.GroupBy(Function(r) CodiceTariffario(r("desctariffario").ToString) & "|" & r("codtipprat").ToString)
    End Function

    ''' <summary>"AGGIORNA CREDITI": the free credits on the portal (pPA) of each tribute of the price list, for the school picked.</summary>
    Private Async Sub AggStato_Click(sender As Object, e As EventArgs) Handles AggStato.Click
        If codautos3.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Exit Sub
        End If
        dgTipocrediti.Rows.Clear()
        For Each t In Tributi()
            ' Part 1 of the key is the procedure code and part 0 is the tariff book code.
            Dim liberi = Await saldotributo(codautos3.SelectedIndex - 1, t.Key.Split("|"c)(1), t.Key.Split("|"c)(0))
            If liberi = "" Then Exit Sub
            ' The description comes from the first row of the group, and the middle column is left
            ' empty.
            dgTipocrediti.Rows.Add(t.First()("codtarif").ToString & " - " & t.First()("desctipprat").ToString, "", liberi)
        Next
    End Sub

    ''' <summary>Correspondences of the tribute picked: the same procedure code in every tariff book.</summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If cbTrib.SelectedIndex <= 0 Then
            MsgBox("Selezionare la tariffa.")
            Exit Sub
        End If
        Dim codice = cbCodTrib.Items(cbTrib.SelectedIndex).ToString
        dgCorrisp.Rows.Clear()
        ' A row is added for each tariff book that has the code. txtCodTar and txtImporti are
        ' rewritten on every match, so the last row found is the one they show.
        For Each r In CType(tarifBs.DataSource, DataTable).AsEnumerable.Where(Function(x) x("codtipprat").ToString = codice)
            dgCorrisp.Rows.Add(CodiceTariffario(r("desctariffario").ToString), r("codtarif").ToString & " - " & r("desctipprat").ToString)
            txtCodTar.Text = codice
            txtImporti.Text = r("importi").ToString
        Next
        gbCorrispondenze.BringToFront()
        gbCorrispondenze.Visible = True
        Panel1.Enabled = False
    End Sub

End Class
