' Drives the search, tariff-selection and result-grid behaviour of a pagoPA form. Choosing a
' tariff list, then a category and a catalogue, fills the dependent combo boxes from the rows
' behind tarifBs. btnConfMiss reads those combos by position to add a payment line to
' dgListaPagamenti. The search checkboxes act as one exclusive group, and each check clears the
' others. Selecting a row in dgRisult filters bsrisiuv and decides which action buttons are shown.
' Several grids show tariff-list codes as readable names, using the same code-to-name mapping that
' btnConfMiss writes.
Partial Class pagoPA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the catalogue index differs from pcatag, the last index handled. It then
    ''' resets the tariff, code and total combos to their placeholder item at index 0. It refills
    ''' them only when a real catalogue is chosen, not the placeholder at index 0.
    ''' </summary>
    Private Sub cbCatal0_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCatal0.SelectedIndexChanged
        If cbCatal0.SelectedIndex <> pcatag Then
            cbTrib.Items.Clear()
            cbTrib.Items.Add("*** SELEZIONA LA TARIFFA ***")
            cbCodTrib.Items.Clear()
            cbCodTrib.Items.Add("*** SELEZIONA IL CODICE ***")
            cbTotale.Items.Clear()
            cbTotale.Items.Add("*** SELEZIONA IL TOTALE ***")
            If Not cbCatal0.SelectedIndex = 0 Then
                Application.DoEvents()
                Dim bdtarif As DataTable = New DataTable
                ' The table behind tarifBs supplies the rows for all three queries, filtered on
                ' the current tariff list, category and catalogue selections.
                bdtarif = tarifBs.DataSource
                ' Each group key becomes one tariff entry, built as "codtarif - desctipprat", a
                ' line feed, then " - importi". Duplicate rows therefore collapse into a single
                ' item.
                Dim pricingQuery = From row In bdtarif
                                   Where row.Field(Of String)("desctariffario") = cbTariffari.SelectedItem And row.Field(Of String)("categoria") = cbCategoria.SelectedItem And row.Field(Of String)("catalogo") = cbCatal0.SelectedItem
                                   Select row Group By GroupKey = _
                                       row.Field(Of String)("codtarif") & " - " & row.Field(Of String)("desctipprat") & vbLf & " - " & row.Field(Of String)("importi") Into grp = Group
                ' Groups the same filtered rows by codtipprat alone, giving the code list that
                ' btnConfMiss later reads at the same position as the tariff list.
                Dim pricingQuery1 = From row In bdtarif
                                    Where row.Field(Of String)("desctariffario") = cbTariffari.SelectedItem And row.Field(Of String)("categoria") = cbCategoria.SelectedItem And row.Field(Of String)("catalogo") = cbCatal0.SelectedItem
                                    Select row Group By GroupKey = _
                                row.Field(Of String)("codtipprat") Into grp = Group
                ' Groups with a null key are skipped, so the item positions in cbTrib, cbCodTrib
                ' and cbTotale line up only while each query yields its groups in the same order.
                For Each group In pricingQuery
                    If Not IsNothing(group.GroupKey) Then
                        cbTrib.Items.Add(group.GroupKey.ToString)
                    End If
                Next
                For Each group In pricingQuery1
                    If Not IsNothing(group.GroupKey) Then
                        cbCodTrib.Items.Add(group.GroupKey.ToString)
                    End If
                Next
                '*******************Totale********************
                Dim pricingQuery2 = From row In bdtarif
                                    Where row.Field(Of String)("desctariffario") = cbTariffari.SelectedItem And row.Field(Of String)("categoria") = cbCategoria.SelectedItem And row.Field(Of String)("catalogo") = cbCatal0.SelectedItem
                                    Select row Group By GroupKey = _
                                        row.Field(Of String)("codtipprat").PadLeft(4) & "-" & CStr(row.Field(Of Double)("tariffe")) Into grp = Group
                For Each group In pricingQuery2
                    If Not IsNothing(group.GroupKey) Then
                        cbTotale.Items.Add(group.GroupKey.ToString)
                    End If
                Next
                bdtarif.Dispose()
            End If
            ' Limits the open drop-down to about five items' height.
            cbTrib.DropDownHeight = cbTrib.ItemHeight * 5
            ' Setting index 0 shows the placeholder, or the only item when the catalogue is the
            ' placeholder.
            cbTrib.SelectedIndex = 0
            cbCodTrib.SelectedIndex = 0
            cbTotale.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The five search-mode checkboxes are mutually exclusive. Checking one clears the others,
    ''' which raises their own CheckedChanged with Checked False and turns their colour and image
    ''' back off.
    ''' </summary>
    Private Sub cbDataRic_CheckedChanged(sender As Object, e As EventArgs) Handles cbDataRic.CheckedChanged
        If cbDataRic.Checked = True Then
            cbDataIuv.Checked = False
            cbIdCarr.Checked = False
            cbEsPag.Checked = False
            cbIdIUV.Checked = False
            ' Lime text and a visible image mark the active search mode. Unchecking returns the
            ' text to white and hides the image.
            cbDataRic.ForeColor = Color.Lime
            imgDataRic.Visible = True
        Else
            cbDataRic.ForeColor = Color.White
            imgDataRic.Visible = False
        End If

    End Sub

    Private Sub cbDataIuv_CheckedChanged(sender As Object, e As EventArgs) Handles cbDataIuv.CheckedChanged
        If cbDataIuv.Checked = True Then
            cbDataRic.Checked = False
            cbIdCarr.Checked = False
            cbEsPag.Checked = False
            cbIdIUV.Checked = False
            cbDataIuv.ForeColor = Color.Lime
            imgDataIuv.Visible = True
        Else
            cbDataIuv.ForeColor = Color.White
            imgDataIuv.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Unlike the two date modes, the carrier-id, IUV and payment-outcome modes also reset the
    ''' request-state filter to its first entry.
    ''' </summary>
    Private Sub cbIdCarr_CheckedChanged(sender As Object, e As EventArgs) Handles cbIdCarr.CheckedChanged
        If cbIdCarr.Checked = True Then
            ' Index 0 does not trigger the unchecking in cbStatoRich_SelectedIndexChanged, so this
            ' reset does not undo the check just made.
            cbStatoRich.SelectedIndex = 0
            cbDataRic.Checked = False
            cbDataIuv.Checked = False
            cbIdIUV.Checked = False
            cbEsPag.Checked = False
            cbIdCarr.ForeColor = Color.Lime
            imgIdCarr.Visible = True
        Else
            cbIdCarr.ForeColor = Color.White
            imgIdCarr.Visible = False
        End If

    End Sub

    Private Sub cbIdIUV_CheckedChanged(sender As Object, e As EventArgs) Handles cbIdIUV.CheckedChanged
        If cbIdIUV.Checked = True Then
            cbStatoRich.SelectedIndex = 0
            cbIdCarr.Checked = False
            cbEsPag.Checked = False
            cbDataRic.Checked = False
            cbDataIuv.Checked = False
            cbIdIUV.ForeColor = Color.Lime
            imgIdIUV.Visible = True
        Else
            cbIdIUV.ForeColor = Color.White
            imgIdIUV.Visible = False
        End If


    End Sub

    Private Sub cbEsPag_CheckedChanged(sender As Object, e As EventArgs) Handles cbEsPag.CheckedChanged
        If cbEsPag.Checked = True Then
            cbStatoRich.SelectedIndex = 0
            cbDataRic.Checked = False
            cbDataIuv.Checked = False
            cbIdCarr.Checked = False
            cbIdIUV.Checked = False
            cbEsPag.ForeColor = Color.Lime
            imgEsPag.Visible = True
        Else
            cbEsPag.ForeColor = Color.White
            imgEsPag.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Picking any real state, meaning an index above 0, switches off the three id and outcome
    ''' modes. State filtering can therefore combine only with the date modes.
    ''' </summary>
    Private Sub cbStatoRich_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbStatoRich.SelectedIndexChanged
        If cbStatoRich.SelectedIndex > 0 Then

            cbIdCarr.Checked = False
            cbIdIUV.Checked = False
            cbEsPag.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Closes the results box and clears the payer field. It returns control to the balance box
    ''' when that box is open, and otherwise to the main panel.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If gbsaldo.Visible = True Then
            gbsaldo.Enabled = True
            gbRisult.Visible = False
            txtPagatore.Text = ""
        Else
            gbRisult.Visible = False
            Panel1.Enabled = True
            txtPagatore.Text = ""
        End If

    End Sub

    Private Sub dgRisult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRisult.CellContentClick

    End Sub

    ''' <summary>
    ''' Each row change filters bsrisiuv to the records that share the current row's idrich, copies
    ''' the payer and payment extract into their text boxes, and picks the visible actions from
    ''' dgrStato.
    ''' </summary>
    Private Sub dgRisult_SelectionChanged(sender As Object, e As EventArgs) Handles dgRisult.SelectionChanged
        If dgRisult.RowCount > 0 Then
            bsrisiuv.Filter = "idrich='" & dgRisult("dgrIdrich", dgRisult.CurrentRow.Index).Value.ToString & "'"
            txtPagatore.Text = dgRisult("dgrPagatore", dgRisult.CurrentRow.Index).Value.ToString
            txtEstrPagam.Text = dgRisult("dgrEstPagam", dgRisult.CurrentRow.Index).Value.ToString
            ' A receipt can be printed only for PAGATA or BRUCIATA rows.
            If dgRisult("dgrStato", dgRisult.CurrentRow.Index).Value.ToString = "PAGATA" Or dgRisult("dgrStato", dgRisult.CurrentRow.Index).Value.ToString = "BRUCIATA" Then
                btnStRicev.Visible = True
            Else
                btnStRicev.Visible = False
            End If
            ' A payment notice can be printed only for DA PAGARE rows.
            If dgRisult("dgrStato", dgRisult.CurrentRow.Index).Value.ToString = "DA PAGARE" Then
                btnStAvviso.Visible = True
            Else
                btnStAvviso.Visible = False
            End If
            ' For DA PAGARE or PAGATA rows, dgrAbb = "S" shows the automatic reduction button and
            ' any other value shows the manual one. For every other state both are hidden.
            If dgRisult("dgrStato", dgRisult.CurrentRow.Index).Value.ToString = "DA PAGARE" Or dgRisult("dgrStato", dgRisult.CurrentRow.Index).Value.ToString = "PAGATA" Then
                If dgRisult("dgrAbb", dgRisult.CurrentRow.Index).Value.ToString = "S" Then
                    btnAbbAut.Visible = True
                    btnAbbMan.Visible = False
                Else
                    btnAbbAut.Visible = False
                    btnAbbMan.Visible = True
                End If
            Else
                btnAbbAut.Visible = False
                btnAbbMan.Visible = False
            End If


        Else
            ' With an empty grid, all four action buttons are hidden.
            btnStRicev.Visible = False
            btnStAvviso.Visible = False
            btnAbbAut.Visible = False
            btnAbbMan.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by three close buttons. The form is disposed only while the attesa indicator is
    ''' hidden, so it cannot close in the middle of an operation.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click, btnBack.Click, Button2.Click
        If attesa.Visible = True Then
            MsgBox("Attendere l'esecuzione dell'operazione.")
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' ptarif holds the last handled index, so re-selecting the same tariff list leaves its
    ''' dependent combos alone.
    ''' </summary>
    Private Sub cbTariffari_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTariffari.SelectedIndexChanged
        If ptarif <> cbTariffari.SelectedIndex Then
            cbCategoria.Items.Clear()
            cbCatal0.Items.Clear()
            cbTrib.Items.Clear()
            cbCodTrib.Items.Clear()
            cbCategoria.Items.Add("*** SELEZIONA LA CATEGORIA ***")
            cbCatal0.Items.Add("*** SELEZIONA IL CATALOGO ***")
            cbTrib.Items.Add("*** SELEZIONA LA TARIFFA ***")
            cbCodTrib.Items.Add("*** SELEZIONA IL CODICE ***")
            If Not cbTariffari.SelectedIndex = 0 Then
                Application.DoEvents()
                Dim bdtarif As DataTable = New DataTable
                bdtarif = tarifBs.DataSource
                ' Lists each distinct categoria for the chosen tariff list once.
                Dim pricingQuery = From row In bdtarif
                                   Where row.Field(Of String)("desctariffario") = cbTariffari.SelectedItem
                                   Select row Group By GroupKey = _
                                       row.Field(Of String)("categoria") Into grp = Group
                For Each group In pricingQuery
                    cbCategoria.Items.Add(group.GroupKey.ToString)
                Next
                bdtarif.Dispose()
            End If
            ' Records the index before the resets below, whose SelectedIndex assignments can raise
            ' the dependent combos' own change handlers.
            ptarif = cbTariffari.SelectedIndex
            cbCategoria.SelectedIndex = 0
            cbCatal0.SelectedIndex = 0
            cbTrib.SelectedIndex = 0
            cbCodTrib.SelectedIndex = 0
        End If


    End Sub

    ''' <summary>
    ''' Clicking the image clears the reduction flag checkbox.
    ''' </summary>
    Private Sub imgAbb_Click(sender As Object, e As EventArgs) Handles imgAbb.Click
        checkAbb.Checked = False
    End Sub

    ''' <summary>
    ''' Only the display text changes. Codes 0, 1, 4 and 6 show as their tariff-list names, and any
    ''' other value shows as stored. The same mapping is used in dgListaPagamenti and dgsaldo.
    ''' </summary>
    Private Sub dgCorrisp_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgCorrisp.CellFormatting

        If dgCorrisp.Columns(e.ColumnIndex).Name().Equals("dgCorrispTarif") Then
            Select Case TryCast(e.Value, String)
                Case "0"
                    e.Value = "NAZIONALE"
                Case "1"
                    e.Value = "TRENTO"
                Case "4"
                    e.Value = "BOLZANO"
                Case "6"
                    e.Value = "SICILIA"
            End Select
        End If

    End Sub

    Private Sub dgCorrisp_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCorrisp.CellContentClick

    End Sub

    Private Sub dgListaPagamenti_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgListaPagamenti.CellContentClick

    End Sub

    ''' <summary>
    ''' These are the names that btnConfMiss turns into codes when it adds a row to this grid.
    ''' </summary>
    Private Sub dgListaPagamenti_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgListaPagamenti.CellFormatting
        If dgListaPagamenti.Columns(e.ColumnIndex).Name().Equals("dgListTariffario") Then
            Select Case TryCast(e.Value, String)
                Case "0"
                    e.Value = "NAZIONALE"
                Case "1"
                    e.Value = "TRENTO"
                Case "4"
                    e.Value = "BOLZANO"
                Case "6"
                    e.Value = "SICILIA"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Closes the correspondences box, empties its grid and clears the amount and tariff-code
    ''' filters before the main panel is enabled again.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        gbCorrispondenze.Visible = False
        Panel1.Enabled = True
        dgCorrisp.RowCount = 0
        txtImporti.Text = ""
        txtCodTar.Text = ""
    End Sub

    ''' <summary>
    ''' Closes the balance box and empties its grid.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        gbsaldo.Visible = False
        Panel1.Enabled = True
        dgsaldo.RowCount = 0
    End Sub

    Private Sub dgsaldo_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgsaldo.CellFormatting
        If dgsaldo.Columns(e.ColumnIndex).Name().Equals("dgSalTariffario") Then
            Select Case TryCast(e.Value, String)
                Case "0"
                    e.Value = "NAZIONALE"
                Case "1"
                    e.Value = "TRENTO"
                Case "4"
                    e.Value = "BOLZANO"
                Case "6"
                    e.Value = "SICILIA"
            End Select
        End If
    End Sub

    Private Sub tprot_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs)

    End Sub

    Private Sub txtNmiss_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Accepts only numeric characters and backspace (character code 8), and swallows every other
    ''' key.
    ''' </summary>
    Private Sub txtNmiss_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Requires a reason text and a real tariff, meaning an index above 0, before building the
    ''' payment row. The first missing value is reported and receives focus.
    ''' </summary>
    Private Sub btnConfMiss_Click(sender As Object, e As EventArgs) Handles btnConfMiss.Click

        If txtEsamin.Text.Trim = "" Then
            MsgBox("Digitare la 'CAUSALE' da inserire nel pagamento.")
            txtEsamin.Focus()
        ElseIf cbTrib.SelectedIndex <= 0 Then
            MsgBox("Selezionare la 'TARIFFA' da inserire nel pagamento.")
            cbTrib.Focus()
        Else
            Dim tariffario As String = ""
            Dim commento As String = txtEsamin.Text.Trim
            Dim cumulabile As String = "N"
            Dim esclus As String = "N"
            Dim urgente As String = "N"
            Dim abbattibile As String = "N"
            ' Reads the total at cbTrib's index in cbTotale and drops the padded code and hyphen.
            ' For example, "  12-35.5" becomes 35.5, and a quantity of 3 gives 106.5 below.
            Dim totale As Double = cbTotale.Items(cbTrib.SelectedIndex).ToString.Substring(5)
            totale = totale * CDbl(nUDqta.Value)
            ' Turns the tariff-list name into the code that the grids' CellFormatting turns back
            ' into a name. An unmatched name leaves the code empty.
            If cbTariffari.SelectedItem = "TRENTO" Then
                tariffario = "1"
            End If
            If cbTariffari.SelectedItem = "BOLZANO" Then
                tariffario = "4"
            End If
            If cbTariffari.SelectedItem = "NAZIONALE" Then
                tariffario = "0"
            End If
            If cbTariffari.SelectedItem = "SICILIA" Then
                tariffario = "6"
            End If
            ' Each checked option is stored as "S" and each unchecked one as "N".
            If checkCum.Checked Then
                cumulabile = "S"
            End If
            If checkEse.Checked Then
                esclus = "S"
            End If
            If checkUrg.Checked Then
                urgente = "S"
            End If
            If checkAbb.Checked Then
                abbattibile = "S"
            End If
            ' The code cell is taken from cbCodTrib at cbTrib's index, and the total is formatted
            ' as currency using the current culture.
            dgListaPagamenti.Rows.Add({tariffario, cbCodTrib.Items(cbTrib.SelectedIndex), codautos.SelectedItem, commento, nUDqta.Value, totale.ToString("C"), abbattibile, cumulabile, esclus, urgente})
            ' Resets quantity and flags for the next line. It also disables the authorisation-code
            ' combo and shows the delete button once a row exists.
            nUDqta.Value = 1
            checkCum.Checked = False
            checkAbb.Checked = False
            checkEse.Checked = False
            checkUrg.Checked = False
            codautos.Enabled = False
            btmdel.Visible = True
            Panel1.Enabled = True
            GbMission.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the payment-line box without adding anything.
    ''' </summary>
    Private Sub btnBackMiss_Click(sender As Object, e As EventArgs) Handles btnBackMiss.Click
        GbMission.Visible = False
        Panel1.Enabled = True
    End Sub

    Private Sub panTributi_Paint(sender As Object, e As PaintEventArgs) Handles panTributi.Paint

    End Sub

    ''' <summary>
    ''' Draws the seek column itself. It paints the normal cell first, then overlays an icon chosen
    ''' by whether dgRichEP holds a value, using the coloured icon when it does and the other
    ''' variant when it is DBNull. Errors inside the handler are ignored.
    ''' </summary>
    Private Sub dgRich_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dgRich.CellPainting
        On Error Resume Next
        If Me.dgRich.Columns(e.ColumnIndex).Name = "dgRichSeek" AndAlso e.RowIndex >= 0 Then
            e.Paint(e.CellBounds, DataGridViewPaintParts.All)
            Dim sData = dgRich.Item("dgRichSeek", e.RowIndex)

            Dim e1 As Object
            e1 = dgRich.Item("dgRichEP", e.RowIndex).Value
            If Not IsDBNull(e1) Then
                ' The Using block disposes the bitmap as soon as it has been drawn.
                Using iconaBitmap2 As Drawing.Bitmap = My.Resources.info22
                    e.Graphics.DrawImage(iconaBitmap2, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                End Using
            Else
                Using iconaBitmap2 As Drawing.Bitmap = My.Resources.info22bn
                    e.Graphics.DrawImage(iconaBitmap2, e.CellBounds.Left + 3, e.CellBounds.Top + 3)
                End Using

            End If


            ' Marks the cell as painted so the grid does not draw over the icon.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Closes the payment-outcome box and enables the main panel again.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        gbEsitoEP.Visible = False
        Panel1.Enabled = True
    End Sub

    Private Sub dgEsPa_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgEsPa.CellContentClick

    End Sub

End Class
