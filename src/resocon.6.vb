Imports MySql.Data.MySqlClient

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Daily elaboration: for the date and school chosen (all with "****") collects the paid
    ''' lessons and exams of each operator (trovaguide) and the receipts of the cash desk
    ''' (scontrini, voids subtracted) into dtRisultato, then the totals per operator (cash and
    ''' electronic) and the overall total. Payments on account have no table in the program's SQL
    ''' and stay at zero.
    ''' </summary>
    Private Sub btmElabora_Click(sender As Object, e As EventArgs) Handles btmElabora.Click
        If Not IsDate(dataelabora.MyDate.Text) Then
            MsgBox("Indicare la data da elaborare.")
            Exit Sub
        End If
        Dim scuola As String = codautos.SelectedItem.ToString
        Dim giorno As Date = CDate(dataelabora.MyDate.Text)
        dtRisultato.Rows.Clear()
        eleOperatori.Tag = giorno.ToShortDateString
        operat0.Tag = scuola
        For i As Integer = 0 To eleOperatori.RowCount - 1
            For Each g As DataRow In trovaguide(0, i).Rows
                If scuola <> "****" AndAlso g("autoscuola").ToString <> scuola Then Continue For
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
                    cmd.Parameters.AddWithValue("@giorno", giorno.ToString("yyyy-MM-dd"))
                    cmd.Parameters.AddWithValue("@scuola", scuola)
                    Using rdr = cmd.ExecuteReader
                        While rdr.Read
                            Dim importo As Double = CDbl(rdr("importo")) * If(rdr("tiposco").ToString = "A", -1, 1)
                            dtRisultato.Rows.Add(rdr("codaut"), "", "", DBNull.Value, If(rdr("tiposco").ToString = "A", "ANNULLO", "VENDITA"), importo.ToString, giorno, "CASSA",
                                                 rdr("operatore").ToString, rdr("iva").ToString, rdr("tippag").ToString)
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante l'elaborazione degli incassi di cassa :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        Bs.DataSource = dtRisultato
        dettaglitotali.DataSource = Bs
        Dim totale As Double = 0
        For i As Integer = 0 To eleOperatori.RowCount - 1
            Dim cod As String = eleOperatori(0, i).Value.ToString
            Dim righe = dtRisultato.AsEnumerable.Where(Function(r) r("codiceoperatore").ToString = cod).ToList
            Dim somma = Function(filtro As Func(Of DataRow, Boolean)) righe.Where(filtro).Sum(Function(r) CDbl(r("importo")))
            Dim contanti = somma(Function(r) r("tippag").ToString <> "E")
            Dim elettronico = somma(Function(r) r("tippag").ToString = "E")
            eleOperatori("eleContanti", i).Value = contanti
            eleOperatori("eleElettronico", i).Value = elettronico
            eleOperatori("eleTotali", i).Value = contanti + elettronico
            operat0("eletotguide0", i).Value = somma(Function(r) r("tipologia").ToString = "GUIDE")
            operat0("elesco0", i).Value = somma(Function(r) r("tipologia").ToString = "CASSA" AndAlso r("tipoiscrizione").ToString = "VENDITA")
            operat0("elescoAN0", i).Value = somma(Function(r) r("tipoiscrizione").ToString = "ANNULLO")
            operat0("eletotaleC0", i).Value = contanti
            operat0("eletotaleE0", i).Value = elettronico
            operat0("eletotale0", i).Value = contanti + elettronico
            totale += contanti + elettronico
        Next
        Ltotincasso.Text = totale.ToString("C")
        ' The detail of the operator already selected in operat0 (its selection does not change).
        operat4_SelectionChanged(operat0, EventArgs.Empty)
    End Sub

End Class
