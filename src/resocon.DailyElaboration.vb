Imports MySql.Data.MySqlClient

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Daily elaboration: for the date and school chosen (all with "****") collects the paid
    ''' lessons and exams of each operator (trovaguide), the receipts of the cash desk
    ''' (scontrini, voids subtracted) and the payments on account (contab) into dtRisultato, then
    ''' the totals per operator (cash and electronic), the school's totals and the overall total.
    ''' </summary>
    Private Sub btmElabora_Click(sender As Object, e As EventArgs) Handles btmElabora.Click
        If Not IsDate(dataelabora.MyDate.Text) Then
            MsgBox("Indicare la data da elaborare.")
            Exit Sub
        End If
        ' "****" selects every school, both in the operators' rows below and in the two queries.
        Dim scuola As String = codautos.SelectedItem.ToString
        Dim giorno As Date = CDate(dataelabora.MyDate.Text)
        ' The result table is emptied first, so elaborating again does not duplicate rows.
        dtRisultato.Rows.Clear()
        eleOperatori.Tag = giorno.ToShortDateString
        operat0.Tag = scuola
        For i As Integer = 0 To eleOperatori.RowCount - 1
            ' Column 0 of eleOperatori holds the operator code. The same code is matched against
            ' codiceoperatore when the totals are computed.
            For Each g As DataRow In trovaguide(0, i).Rows
                If scuola <> "****" AndAlso g("autoscuola").ToString <> scuola Then Continue For
                ' Lesson and exam rows get tippag "C", so they count as cash. A non-date
                ' enrollment date is stored as DBNull.
                dtRisultato.Rows.Add(g("autoscuola"), g("cognome"), g("nome"), If(IsDate(g("dataiscrizione")), g("dataiscrizione"), DBNull.Value), g("tipoiscrizione"),
                                     g("importo"), giorno, "GUIDE", eleOperatori(0, i).Value.ToString, "", "C")
            Next
        Next
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySqlCommand("select s.codaut, s.operatore, s.tiposco, s.tippag, d.iva, sum(d.importo) as importo from scontrini.scontrino s " &
                        "inner join scontrini.dettscontrino d on d.scontrino_idscontrino = s.idscontrino where s.cassa = 1 and date(s.dataoraade) = @giorno " &
                        "and (@scuola = '****' or s.codaut = @scuola) group by s.idscontrino, d.iva", cn)
                    ' The day goes in as yyyy-MM-dd text and is compared with the date part of
                    ' dataoraade.
                    cmd.Parameters.AddWithValue("@giorno", giorno.ToString("yyyy-MM-dd"))
                    cmd.Parameters.AddWithValue("@scuola", scuola)
                    Using rdr = cmd.ExecuteReader
                        While rdr.Read
                            ' Voids (tiposco "A") are made negative, so a sale of 50 and its void
                            ' of 50 add up to 0. The query groups by receipt and VAT rate, so each
                            ' receipt gives one row per rate.
                            Dim importo As Double = CDbl(rdr("importo")) * If(rdr("tiposco").ToString = "A", -1, 1)
                            dtRisultato.Rows.Add(rdr("codaut"), "", "", DBNull.Value, If(rdr("tiposco").ToString = "A", "ANNULLO", "VENDITA"), importo.ToString, giorno, "CASSA",
                                                 rdr("operatore").ToString, rdr("iva").ToString, rdr("tippag").ToString)
                        End While
                    End Using
                    ' The day's deposits of the school's candidates (contab), with the same parameters.
                    cmd.CommandText = "select interno.codautos, interno.datiscr, interno.tipoiscrn, iscritti.cogn, iscritti.nom, contab.operatori_idoperatori, contab.acconto from contab " &
                        "inner join iscritti on iscritti.cod_ana = contab.iscritti_cod_ana inner join interno on interno.iscritti_cod_ana = contab.iscritti_cod_ana " &
                        "where contab.data_acconto = @giorno and (@scuola = '****' or interno.codautos = @scuola)"
                    Using rdr = cmd.ExecuteReader
                        While rdr.Read
                            dtRisultato.Rows.Add(rdr("codautos"), rdr("cogn"), rdr("nom"), rdr("datiscr"), rdr("tipoiscrn"), rdr("acconto").ToString, giorno, "ACCONTI", rdr("operatori_idoperatori").ToString, "", "C")
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' When this part fails, the lesson rows already added stay, and the totals below are
            ' computed from them alone.
            msgeca.avviso.Text = "Errore durante l'elaborazione degli incassi di cassa e degli acconti :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        Bs.DataSource = dtRisultato
        dettaglitotali.DataSource = Bs
        Dim totale As Double = 0
        For i As Integer = 0 To eleOperatori.RowCount - 1
            Dim cod As String = eleOperatori(0, i).Value.ToString
            Dim righe = dtRisultato.AsEnumerable.Where(Function(r) r("codiceoperatore").ToString = cod).ToList
            ' somma adds the importo of this operator's rows that pass the filter. Each importo,
            ' stored as text, is converted with CDbl.
            Dim somma = Function(filtro As Func(Of DataRow, Boolean)) righe.Where(filtro).Sum(Function(r) CDbl(r("importo")))
            ' Any tippag other than "E" counts as cash, so cash plus electronic covers every row
            ' of the operator.
            Dim contanti = somma(Function(r) r("tippag").ToString <> "E")
            Dim elettronico = somma(Function(r) r("tippag").ToString = "E")
            eleOperatori("eleContanti", i).Value = contanti
            eleOperatori("eleElettronico", i).Value = elettronico
            eleOperatori("eleTotali", i).Value = contanti + elettronico
            ' operat0 is indexed by the same i as eleOperatori, so both grids must list the
            ' operators in the same order.
            operat0("eletotacconti0", i).Value = somma(Function(r) r("tipologia").ToString = "ACCONTI")
            operat0("eletotguide0", i).Value = somma(Function(r) r("tipologia").ToString = "GUIDE")
            operat0("elesco0", i).Value = somma(Function(r) r("tipologia").ToString = "CASSA" AndAlso r("tipoiscrizione").ToString = "VENDITA")
            ' Voids are summed as negative values, whatever their tipologia.
            operat0("elescoAN0", i).Value = somma(Function(r) r("tipoiscrizione").ToString = "ANNULLO")
            operat0("eletotaleC0", i).Value = contanti
            operat0("eletotaleE0", i).Value = elettronico
            operat0("eletotale0", i).Value = contanti + elettronico
            ' Rows whose operator code is not in eleOperatori appear in the detail but are left
            ' out of this total.
            totale += contanti + elettronico
        Next
        Ltotincasso.Text = totale.ToString("C")
        ' The school's row of the print: the operators' deposits, lessons and receipts, and their total.
        Dim totcol = Function(col As String) operat0.Rows.Cast(Of DataGridViewRow).Sum(Function(r) CDbl(r.Cells(col).Value))
        labTotAcc.Text = totcol("eletotacconti0").ToString("C")
        labTotGui.Text = totcol("eletotguide0").ToString("C")
        ' Sales plus negative voids give the net cash: 120 sold with 20 voided shows 100.
        labTotCassa.Text = (totcol("elesco0") + totcol("elescoAN0")).ToString("C")
        labTotali.Text = Ltotincasso.Text
        ' The detail of the operator already selected in operat0 (its selection does not change).
        operat4_SelectionChanged(operat0, EventArgs.Empty)
    End Sub

End Class
