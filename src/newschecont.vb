''' <summary>
''' Accounting card of the candidate codicecandidatoricerca: the price items of the enrolment
''' (newprezzi), the deposits paid (contab), their totals and the balance still due. The caller
''' fills the header labels.
''' </summary>
Public Class newschecont

    Private Sub newschecont_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim costi As DataTable = tabellacandidato("select descr as DESCRIZIONE, coddett as TIPO, importo as IMPORTO from newprezzi where iscritti_cod_ana = @cod order by idnewprezzi", codicecandidatoricerca)
            ' The left join keeps a deposit that has no note, leaving NOTA empty. A deposit with
            ' several notes appears once per note, and each copy adds to the deposit total.
            Dim versati As DataTable = tabellacandidato("select contab.data_acconto as DATA, contab.acconto as IMPORTO, notecontab.txtnotaC as NOTA from contab " &
                "left join notecontab on notecontab.acc_idacconto = contab.idacconto where contab.iscritti_cod_ana = @cod order by contab.data_acconto", codicecandidatoricerca)
            eleCosti.DataSource = costi
            eleAcconti.DataSource = versati
            ' Compute returns DBNull for an empty table or when every IMPORTO is null, so the
            ' guard falls back to 0. For example, items of 100 and 50.5 give 150.5.
            Dim totcosti As Double = If(costi.Rows.Count > 0 AndAlso Not IsDBNull(costi.Compute("Sum(IMPORTO)", "")), CDbl(costi.Compute("Sum(IMPORTO)", "")), 0)
            Dim totacc As Double = If(versati.Rows.Count > 0 AndAlso Not IsDBNull(versati.Compute("Sum(IMPORTO)", "")), CDbl(versati.Compute("Sum(IMPORTO)", "")), 0)
            ltotcosti.Text = totcosti.ToString("C")
            ltotacc.Text = totacc.ToString("C")
            ' The balance is items minus deposits, so an overpayment shows as a negative amount.
            ' For example, 150.5 − 200 gives −49.5.
            lsaldo.Text = (totcosti - totacc).ToString("C")
        Catch ex As Exception
            msgeca.avviso.Text = "Errore caricamento scheda contabile :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub newschecont_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
