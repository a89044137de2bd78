Imports MySql.Data.MySqlClient

Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

    ''' <summary>Numbers the rows the detail grid of duplicates, CQC, courses and points shows (column ordine).</summary>
    Private Sub contaebasta()
        ' Rows are numbered by their current position in the grid, so the numbers match whatever
        ' filter is active. dettagliogruppo and the selection-combo handler call this after each
        ' filter change.
        For i As Integer = 0 To eleiscrittiDup.Rows.Count - 1
            ' The placeholder row for new entries gets no number.
            If Not eleiscrittiDup.Rows(i).IsNewRow Then eleiscrittiDup.Rows(i).Cells("ncoldup").Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Numbers the rows of the enrolment detail grid and marks in yellow the enrolments counted
    ''' with additional exam statini (protoaggiuntivi not empty).
    ''' </summary>
    Private Sub contaconta()
        ' The same position-based numbering as contaebasta, applied to the enrolment grid that
        ' holds the exam group.
        For i As Integer = 0 To eleIscritti.Rows.Count - 1
            Dim riga As DataGridViewRow = eleIscritti.Rows(i)
            If riga.IsNewRow Then Continue For
            riga.Cells("ncol").Value = i + 1
            If Convert.ToString(riga.Cells("protoaggiuntivi").Value).Trim <> "" Then riga.DefaultCellStyle.BackColor = Color.Yellow
        Next
    End Sub


    ' Categories of the exam table and the exam enrolment types (interno.tipoiscrn) of its rows.
    Private Shared ReadOnly catesame() As String = {"AM", "A1", "B1", "A2", "A", "B", "C1", "C", "D1", "D"}
    ''' <summary>
    ''' tipiesame is indexed in step with the letters of "IPR" in the exam loop: 0 is IN and I, 1 is
    ''' PR and P, 2 is RE and R.
    ''' </summary>
    Private Shared ReadOnly tipiesame() As String = {"IN", "PR", "RE"}

    ''' <summary>
    ''' ELABORA: reads the enrolments of the school in the period (cmbCausali: enrolled in the
    ''' period, or with a driving exam in the period, or enrolled before it with a driving exam in
    ''' it) and fills the totals of every practice, with one BindingSource per group for the
    ''' detail grids.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An item whose text begins with an asterisk is refused in the same way as no selection.
        If codautos.SelectedIndex < 0 OrElse Convert.ToString(codautos.SelectedItem).StartsWith("*") Then
            MsgBox("Selezionare il codice autoscuola.")
            codautos.Focus()
            Exit Sub
        End If
        If Not IsDate(dataini.MyDate.Text) Or Not IsDate(datafin.MyDate.Text) Then
            MsgBox("Digitare le date del periodo da elaborare.")
            dataini.Focus()
            Exit Sub
        End If
        ' Equal dates are accepted, which gives a one-day period.
        If CDate(dataini.MyDate.Text) > CDate(datafin.MyDate.Text) Then
            MsgBox("La data di inizio è successiva alla data di fine. Correggere.")
            dataini.Focus()
            Exit Sub
        End If
        ' The labels record the inputs of this run, so changing the inputs afterwards does not
        ' change what the totals were computed with.
        lCodautos.Text = codautos.SelectedItem
        lDataini.Text = dataini.MyDate.Text
        lDatafin.Text = datafin.MyDate.Text
        lcmbCausali.Text = cmbCausali.SelectedItem
        ' A correlated subquery on the outer iscritti row that holds when that person has a
        ' session of type G dated within the period.
        Dim esameguida As String = "exists (select 1 from esacand join sedute on sedute.idseduta = esacand.sedute_idseduta where esacand.iscritti_cod_ana = iscritti.cod_ana and sedute.tipo = 'G' and sedute.desame between @ini and @fin)"
        Dim periodo As String = "interno.datiscr between @ini and @fin"
        ' In SQL, AND binds tighter than OR. A row therefore enters if it is not IN/PR/RE and was
        ' enrolled in the period, or if it has a type G session in the period, whatever its type.
        ' The outer brackets keep this OR from escaping the codautos condition.
        If cmbCausali.SelectedIndex = 1 Then periodo = "(interno.tipoiscrn not in ('IN','PR','RE') and " & periodo & " or " & esameguida & ")"
        ' This is like index 1, but the session branch also requires enrolment before @ini. Index
        ' 0 keeps the plain enrolment-date test.
        If cmbCausali.SelectedIndex = 2 Then periodo = "(interno.tipoiscrn not in ('IN','PR','RE') and " & periodo & " or interno.datiscr < @ini and " & esameguida & ")"
        Dim dt As New DataTable
        Using cn As New MySqlConnection(strMySqlConn)
            cn.Open()
            ' Some source values come back under more than one name: rich three times, and nreg
            ' and tipocqc twice each. statino is the statino with the highest idstatino and
            ' primoprotocollo the one with the lowest. protoaggiuntivi joins all the others with
            ' spaces and is empty with one statino or none. For example, ids 5, 9 and 12 give 12's
            ' value, 5's value, and the values of 9 and 12. possedute counts the abilitazioni with
            ' indicatore P. protocollo takes the first non-null of duplicati, patentiCQC and
            ' rinnovi.
            Using cmd As New MySqlCommand("select iscritti.cod_ana, iscritti.cogn, iscritti.nom, iscritti.datan, interno.codautos, interno.tipoiscrn, trim(ifnull(interno.patrich,'')) as patrich, " &
                "ifnull(interno.rich,'') as rich, ifnull(interno.rich,'') as cqcrich, ifnull(interno.rich,'') as tipocorso, '' as motrich, interno.nreg, interno.nreg as n_registro, interno.datareg, interno.datiscr, interno.categpat, " &
                "trim(ifnull(daticqc.tipocqc,'')) as tipocqc, trim(ifnull(daticqc.tipocqc,'')) as tipcqci, patentiposs.npatposs, " &
                "(select statino from statini where statini.iscritti_cod_ana = iscritti.cod_ana order by idstatino desc limit 1) as statino, " &
                "(select statino from statini where statini.iscritti_cod_ana = iscritti.cod_ana order by idstatino limit 1) as primoprotocollo, " &
                "(select ifnull(group_concat(statino order by idstatino separator ' '),'') from statini where statini.iscritti_cod_ana = iscritti.cod_ana and idstatino > (select min(idstatino) from statini s2 where s2.iscritti_cod_ana = iscritti.cod_ana)) as protoaggiuntivi, " &
                "(select count(*) from abilitazioni where abilitazioni.iscritti_cod_ana = iscritti.cod_ana and abilitazioni.indicatore = 'P') as possedute, " &
                "(select group_concat(tipo separator ',') from abilitazioni where abilitazioni.iscritti_cod_ana = iscritti.cod_ana) as abilitazioni, " &
                "coalesce(duplicati.protocollo, patentiCQC.protocollo, rinnovi.marcaoperativa) as protocollo, rinnovi.stato as statorinnovo, 0 as ordine " &
                "from iscritti join interno on iscritti.cod_ana = interno.iscritti_cod_ana left join daticqc on iscritti.cod_ana = daticqc.iscritti_cod_ana " &
                "left join patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana left join duplicati on iscritti.cod_ana = duplicati.iscritti_cod_ana " &
                "left join patentiCQC on iscritti.cod_ana = patentiCQC.iscritti_cod_ana left join rinnovi on iscritti.cod_ana = rinnovi.iscritti_cod_ana " &
                "where interno.codautos = @codautos and " & periodo & " order by interno.nreg, interno.datareg", cn)
                cmd.Parameters.AddWithValue("@codautos", codautos.SelectedItem.ToString)
                cmd.Parameters.AddWithValue("@ini", CDate(dataini.MyDate.Text))
                ' Both dates are passed as dates, and BETWEEN includes both ends.
                cmd.Parameters.AddWithValue("@fin", CDate(datafin.MyDate.Text))
                Using rd As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rd)
                End Using
            End Using
        End Using
        ' Load can mark columns read-only from the reader's schema. Clearing the flag lets values
        ' be written into the rows afterwards.
        For Each c As DataColumn In dt.Columns
            c.ReadOnly = False
        Next
        ' gruppo copies each group into its own table, so the counts and detail filters below work
        ' on these copies rather than on dt.
        Bs = gruppo(dt, "tipoiscrn in ('IN','PR','RE')")
        ' the exam detail (lTR_DoubleClick) filters Bs in eleIscritti
        eleIscritti.DataSource = Bs
        ' bsDUp holds both duplicates and conversions, which the two drill-downs separate again by
        ' filter.
        bsDUp = gruppo(dt, "tipoiscrn in ('D|','L|','S|','R|','Y|','E|','M|')")
        bsRin = gruppo(dt, "tipoiscrn = 'CV'")
        bsCQC = gruppo(dt, "tipoiscrn in ('PC','CC')")
        bsCors = gruppo(dt, "tipoiscrn = 'CQ'")
        bsPunti = gruppo(dt, "tipoiscrn = 'RP'")
        bsguiacc = gruppo(dt, "tipoiscrn = 'GA'")
        ' Exam enrolments: per category and type, extensions (a category already held) apart.
        Dim esa As DataTable = CType(Bs.DataSource, DataTable)
        For Each cat As String In catesame
            ' For A2, A and B, people who already hold an abilitazione with indicatore P are left
            ' out of the main counts. They are counted separately as extensions below.
            Dim est As String = If(cat = "A2" Or cat = "A" Or cat = "B", " and possedute = 0", "")
            For i As Integer = 0 To 2
                ' Find returns an empty array when no label has that name, so missing combinations
                ' are skipped. For example, cat B with i = 1 looks for lBP and counts patrich B,
                ' type PR, possedute 0.
                Dim lab = base.Controls.Find("l" & cat & "IPR".Substring(i, 1), True)
                If lab.Length > 0 Then lab(0).Text = totale(esa, "patrich = '" & cat & "' and tipoiscrn = '" & tipiesame(i) & "'" & est)
            Next
            ' Unlike the loop above, these lookups index (0) directly, so each of these labels
            ' must exist on the form.
            base.Controls.Find("lT" & cat, True)(0).Text = totale(esa, "patrich = '" & cat & "'" & est)
            If est <> "" Then
                ' Extensions are counted only for type IN and as a total, with no PR or RE split.
                base.Controls.Find("lE" & cat & "I", True)(0).Text = totale(esa, "patrich = '" & cat & "' and tipoiscrn = 'IN' and possedute > 0")
                base.Controls.Find("lTE" & cat, True)(0).Text = totale(esa, "patrich = '" & cat & "' and possedute > 0")
            End If
        Next
        Dim cate As String = "patrich in ('BE','C1E','CE','D1E','DE')"
        ' Trailer categories are summed together, with IN, RE and total but no PR count.
        lEI.Text = totale(esa, cate & " and tipoiscrn = 'IN'") : lER.Text = totale(esa, cate & " and tipoiscrn = 'RE'") : lTE.Text = totale(esa, cate)
        lKI.Text = totale(esa, "patrich in ('KA','KB') and tipoiscrn = 'IN'") : lKR.Text = totale(esa, "patrich in ('KA','KB') and tipoiscrn = 'RE'") : lTK.Text = totale(esa, "patrich in ('KA','KB')")
        ' The query turns a null patrich into an empty string, so these are IN enrolments with no
        ' category requested.
        lTR.Text = totale(esa, "tipoiscrn = 'IN' and patrich = ''")
        ' The other practices.
        lTdupl.Text = totale(dt, "tipoiscrn in ('D|','L|','S|','R|','Y|')")
        lTconv.Text = totale(dt, "tipoiscrn in ('E|','M|')")
        lTRINNOVI.Text = totale(dt, "tipoiscrn = 'CV'")
        lTpatCQC.Text = totale(dt, "tipoiscrn = 'PC'")
        lTCQCCARD.Text = totale(dt, "tipoiscrn = 'CC'")
        lTguiacc.Text = totale(dt, "tipoiscrn = 'GA'")
        Dim cors As DataTable = CType(bsCors.DataSource, DataTable)
        ' The first pass is initial training (IA/IO) and the second is extension (EA/EO). The m
        ' and p labels count tipocqc M or P across both codes. The t label shows the count of the
        ' A code, a dash, then the count of the O code, e.g. "4-2".
        For Each fase In {New With {.m = cqcIm, .p = cqcIp, .t = cqcIt, .a = "IA", .o = "IO"}, New With {.m = cqcEm, .p = cqcEP, .t = cqcEt, .a = "EA", .o = "EO"}}
            Dim r As String = "(rich = '" & fase.a & "' or rich = '" & fase.o & "')"
            fase.m.Text = cors.Select(r & " and tipocqc = 'M'").Length : fase.p.Text = cors.Select(r & " and tipocqc = 'P'").Length
            fase.t.Text = cors.Select("rich = '" & fase.a & "'").Length & "-" & cors.Select("rich = '" & fase.o & "'").Length
        Next
        ' Refresher courses (RR) are also counted with tipocqc MP, which the two phases above do
        ' not count.
        cqcRm.Text = cors.Select("rich = 'RR' and tipocqc = 'M'").Length : cqcRp.Text = cors.Select("rich = 'RR' and tipocqc = 'P'").Length
        cqcRmp.Text = cors.Select("rich = 'RR' and tipocqc = 'MP'").Length : cqcRt.Text = cors.Select("rich = 'RR'").Length
        Dim punti As DataTable = CType(bsPunti.DataSource, DataTable)
        ' tipocorso is the same value as rich, so lPuntiCQCT counts the rows of lPuntiCQCM and
        ' lPuntiCQCP together. lPuntiScon counts rows whose rich was null or empty.
        For Each p In {New With {.l = lPuntiA, .f = "rich = 'A'"}, New With {.l = lPuntiB, .f = "rich = 'B'"}, New With {.l = lPuntiT, .f = "rich = 'A' or rich = 'B'"},
                       New With {.l = lPuntiCQCM, .f = "rich = 'M'"}, New With {.l = lPuntiCQCP, .f = "rich = 'P'"}, New With {.l = lPuntiCQCT, .f = "tipocorso = 'M' or tipocorso = 'P'"},
                       New With {.l = lPuntiK, .f = "rich = 'K'"}, New With {.l = lPuntiScon, .f = "rich = ''"}}
            p.l.Text = punti.Select(p.f).Length
        Next
    End Sub

    ' The rows of one group, in their own table so each detail filter applies to that group only.
    Private Shared Function gruppo(dt As DataTable, filtro As String) As BindingSource
        ' ToTable copies the matching rows into a new table with the same columns. The empty sort
        ' keeps the query order by nreg and datareg.
        Return New BindingSource With {.DataSource = New DataView(dt, filtro, "", DataViewRowState.CurrentRows).ToTable()}
    End Function

    ' Count of the rows that match, with the additional exam statini among them in brackets, e.g. "12(3)".
    Private Shared Function totale(dt As DataTable, filtro As String) As String
        ' Example: 12 matching rows, 3 of them with extra statini, give "12(3)". With no extras
        ' the result is just "12".
        Dim righe() As DataRow = dt.Select(filtro)
        Dim agg As Integer = righe.Where(Function(r) Convert.ToString(r("protoaggiuntivi")) <> "").Count
        Return righe.Length & If(agg > 0, "(" & agg & ")", "")
    End Function

    ''' <summary>Shows one group in the duplicate/CQC detail grid with the given filter and title.</summary>
    Private Sub dettagliogruppo(bs As BindingSource, filtro As String, titolo As String, totali As String, tipo As Boolean)
        ' The filter replaces any earlier one on this BindingSource. Because bsDUp serves both
        ' duplicates and conversions, each drill-down sets its own filter.
        bs.Filter = filtro
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bs
        ' With tipo True the type and protocol columns show. With False the CQC type and course
        ' columns show instead, as the course drill-down uses.
        eleiscrittiDup.Columns("eleduptipo").Visible = tipo
        eleiscrittiDup.Columns("eleprotocollodup").Visible = tipo
        eleiscrittiDup.Columns("eletipcqci").Visible = Not tipo
        eleiscrittiDup.Columns("eletipocorso").Visible = Not tipo
        lTotali.Text = "TOTALE ISCRIZIONI : " & totali
        GroupDettaglio.Text = " Dettaglio Iscrizioni - " & titolo & " "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        ' The totals panel stays disabled until Button2 closes the detail.
        base.Enabled = False
    End Sub

    Private Sub cqcIniziale_DoubleClick(sender As Object, e As EventArgs) Handles cqcIt.DoubleClick, cqcIp.DoubleClick, cqcEP.DoubleClick
        ' Only cqcEP belongs to the extension phase. cqcIt and cqcIp both use the initial codes.
        Dim fase As String = If(sender Is cqcEP, "E", "I")
        ' For cqcIp this gives "(rich = 'IA' or rich = 'IO') and tipocqc = 'P'". cqcIt has no
        ' tipocqc condition.
        Dim filtro As String = "(rich = '" & fase & "A' or rich = '" & fase & "O')" & If(sender Is cqcIt, "", " and tipocqc = 'P'")
        ' The total passed is the label's own text, so for cqcIt it keeps the "A-O" form.
        dettagliogruppo(bsCors, filtro, If(fase = "E", "ESTENSIONE", "FORMAZIONE INIZIALE") & If(sender Is cqcIt, " - TUTTI", " - PERSONE"), sender.Text, False)
    End Sub

    Private Sub lTdupl_DoubleClick(sender As Object, e As EventArgs) Handles lTdupl.DoubleClick
        ' When the detail is closed, the change event this raises stops at its first check.
        ' dettagliogruppo then applies the matching opening filter, which is entry 0 of the
        ' combo's filter list.
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = True
        cmbTipoDup.Visible = True : cmbTipoConv.Visible = False : cmbTipoRinn.Visible = False
        dettagliogruppo(bsDUp, "tipoiscrn in ('D|','L|','S|','R|','Y|')", "DUPLICATI", sender.Text, True)
    End Sub

    Private Sub lTconv_DoubleClick(sender As Object, e As EventArgs) Handles lTconv.DoubleClick
        cmbTipoConv.SelectedIndex = 0
        PanselConv.Visible = True
        cmbTipoDup.Visible = False : cmbTipoConv.Visible = True : cmbTipoRinn.Visible = False
        dettagliogruppo(bsDUp, "tipoiscrn in ('E|','M|')", "CONVERSIONI", sender.Text, True)
    End Sub

    Private Sub lTRINNOVI_DoubleClick(sender As Object, e As EventArgs) Handles lTRINNOVI.DoubleClick
        cmbTipoRinn.SelectedIndex = 0
        PanselRinn.Visible = True
        cmbTipoDup.Visible = False : cmbTipoConv.Visible = False : cmbTipoRinn.Visible = True
        ' An empty filter shows every renewal, since bsRin holds only CV rows.
        dettagliogruppo(bsRin, "", "RINNOVI", sender.Text, True)
    End Sub

    Private Sub lTpatCQC_DoubleClick(sender As Object, e As EventArgs) Handles lTpatCQC.DoubleClick, lTCQCCARD.DoubleClick
        PanSelDup.Visible = False
        dettagliogruppo(bsCQC, If(sender Is lTpatCQC, "tipoiscrn = 'PC'", "tipoiscrn = 'CC'"), If(sender Is lTpatCQC, "PATENTI C.Q.C.", "C.Q.C. CARD"), sender.Text, True)
    End Sub

    ' The selection combos of the duplicate, conversion and renewal details narrow the list.
    Private Sub cmbTipoDup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTipoDup.SelectedIndexChanged, cmbTipoConv.SelectedIndexChanged, cmbTipoRinn.SelectedIndexChanged
        ' sender is late-bound here. The checks ignore changes made while the detail is closed,
        ' while this combo is hidden, or when nothing is selected.
        If Not GroupDettaglio.Visible OrElse sender.SelectedIndex < 0 OrElse Not sender.Visible Then Exit Sub
        Dim filtri() As String
        If sender Is cmbTipoDup Then
            ' Each array must follow the item order of its combo, with entry 0 equal to the
            ' drill-down's opening filter.
            filtri = {"tipoiscrn in ('D|','L|','S|','R|','Y|')", "tipoiscrn = 'L|'", "tipoiscrn = 'D|'", "tipoiscrn = 'S|'", "tipoiscrn in ('D|','S|')"}
        ElseIf sender Is cmbTipoConv Then
            filtri = {"tipoiscrn in ('E|','M|')", "tipoiscrn = 'E|'", "tipoiscrn = 'M|'"}
        Else
            ' Renewal states of rinnovi: PF first phase, AT active (second phase), NR not renewable.
            filtri = {"", "statorinnovo = 'PF'", "statorinnovo = 'AT'", "statorinnovo = 'NR'"}
        End If
        ' The filter goes on whichever BindingSource the grid currently shows, and it replaces the
        ' previous filter rather than narrowing it.
        CType(eleiscrittiDup.DataSource, BindingSource).Filter = filtri(sender.SelectedIndex)
        contaebasta()
    End Sub

    ' Extra statini in yellow, as in the enrolment grid.
    Private Sub eleiscrittiDup_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles eleiscrittiDup.CellFormatting
        ' Formatting can be raised for header cells, which have a negative row index.
        If e.RowIndex < 0 OrElse e.RowIndex >= eleiscrittiDup.Rows.Count Then Exit Sub
        Dim r = TryCast(eleiscrittiDup.Rows(e.RowIndex).DataBoundItem, DataRowView)
        ' The column check lets the handler skip any bound table that has no protoaggiuntivi
        ' column.
        If r IsNot Nothing AndAlso r.Row.Table.Columns.Contains("protoaggiuntivi") AndAlso Convert.ToString(r("protoaggiuntivi")) <> "" Then e.CellStyle.BackColor = Color.Yellow
    End Sub

    ' Closes the detail and gives back the totals panel that the drill-down disabled.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GroupDettaglio.Visible = False
        PanSelDup.Visible = False : PanselConv.Visible = False : PanselRinn.Visible = False
        base.Enabled = True
    End Sub
End Class
