Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>Opens the detail panel empty for a new line (codricdettaglio 0 = new).</summary>
    Private Sub btnAddDEtt_Click(sender As Object, e As EventArgs) Handles btnAddDEtt.Click
        GroupDettFattura.BringToFront()
        GroupDettaglio.Text = " Nuovo Dettaglio Fattura"
        panFE.Visible = False
        groupIntesta.Visible = False
        panButton.Visible = False
        Panel2.Enabled = False
        GroupDatiDoc.Visible = False
        GroupDettaglio.Visible = True
        codricdettaglio.Text = "0"
        descr.Text = ""
        qta.Text = "1"
        SCONTO.Text = ""
        costo1.Text = ""
        txtTipo.Text = ""
        txtValore.Text = ""
        cmbRitenuta.SelectedIndex = 0
        AliIva.SelectedIndex = 0
        modIva.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Writes the panel's fields into the edited line (or a new one) and recomputes the totals.
    ''' With "GIA' COMPRESA" the price typed includes the VAT, which is taken out of it.
    ''' </summary>
    Private Sub btmconfdett_Click(sender As Object, e As EventArgs) Handles btmconfdett.Click
        If descr.Text.Trim = "" Then
            MsgBox("Inserire la descrizione del dettaglio.")
            Exit Sub
        End If
        If Not IsNumeric(costo1.Text) OrElse Not IsNumeric(qta.Text) Then
            MsgBox("Indicare quantità e prezzo del dettaglio.")
            Exit Sub
        End If
        If AliIva.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'aliquota IVA.")
            Exit Sub
        End If
        Dim r As Integer
        If GroupDettaglio.Text.Contains("Modifica") Then
            r = elefatture.CurrentRow.Index
        Else
            r = elefatture.Rows.Add()
            elefatture.Item("eleiddett", r).Value = "0"
            elefatture.Item("elenumero", r).Value = elefatture.RowCount
        End If
        Dim aliquota As Double = CDbl(gridIVA.Item("ivapercentuale", AliIva.SelectedIndex - 1).Value)
        Dim prezzo As Double = CDbl(costo1.Text)
        If modIva.SelectedItem = "GIA' COMPRESA" Then prezzo = prezzo / (1 + aliquota / 100)
        elefatture.Item("eledescrizione", r).Value = descr.Text.Trim
        elefatture.Item("eleqta", r).Value = CDbl(qta.Text).ToString("0.00")
        elefatture.Item("eleprezzo", r).Value = Math.Round(prezzo, 2, MidpointRounding.AwayFromZero).ToString("0.00")
        elefatture.Item("elesconto", r).Value = If(IsNumeric(SCONTO.Text) AndAlso CDbl(SCONTO.Text) > 0, CDbl(SCONTO.Text).ToString("0.00"), Nothing)
        elefatture.Item("ELEIVACOD", r).Value = gridIVA.Item("ivaSigla", AliIva.SelectedIndex - 1).Value.ToString
        elefatture.Item("eleiva", r).Value = aliquota.ToString("0.00")
        elefatture.Item("ELESIGLAAE", r).Value = If(aliquota = 0, gridIVA.Item("ivacodae", AliIva.SelectedIndex - 1).Value, Nothing)
        elefatture.Item("eleritenuta", r).Value = cmbRitenuta.SelectedItem
        elefatture.Item("eleCodTipo", r).Value = If(txtTipo.Text.Trim = "", Nothing, txtTipo.Text.Trim)
        elefatture.Item("eleCodVal", r).Value = If(txtValore.Text.Trim = "", Nothing, txtValore.Text.Trim)
        contaecalcola()
        btnAnnDett_Click(sender, e)
    End Sub

    Private Sub btnAnnDett_Click(sender As Object, e As EventArgs) Handles btnAnnDett.Click
        GroupDettaglio.Visible = False
        panFE.Visible = True
        groupIntesta.Visible = True
        panButton.Visible = True
        Panel2.Enabled = True
        GroupDatiDoc.Visible = True
    End Sub

    ''' <summary>
    ''' Hides the selected line: every reader of elefatture (totals, XML, print) skips hidden rows,
    ''' and the row keeps its eleiddett for the archive.
    ''' </summary>
    Private Sub btndelDett_Click(sender As Object, e As EventArgs) Handles btndelDett.Click
        If elefatture.CurrentRow Is Nothing OrElse elefatture.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then Exit Sub
        If MsgBox("Eliminare il dettaglio selezionato?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim r As Integer = elefatture.CurrentRow.Index
        elefatture.CurrentCell = Nothing
        elefatture.Rows(r).Visible = False
        contaecalcola()
    End Sub

End Class
