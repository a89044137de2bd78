''' <summary>Accounting menu: a candidate's deposits and account sheet, the cash and enrolments summaries, invoicing and the school's fiscal data.</summary>
Public Class menucontab

    ''' <summary>
    ''' ScegliCandidato opens the candidate selection with this title; its second argument picks
    ''' what opens once a candidate is chosen, here the deposits.
    ''' </summary>
    Private Sub btnAcconti_Click(sender As Object, e As EventArgs) Handles btnAcconti.Click
        ScegliCandidato("Acconti - Selezione Candidato", "acconti")
    End Sub

    ''' <summary>
    ''' Same selection flow as the deposits, with "schedacontabile" choosing the candidate's account
    ''' sheet instead.
    ''' </summary>
    Private Sub btnSchecont_Click(sender As Object, e As EventArgs) Handles btnSchecont.Click
        ScegliCandidato("Scheda Contabile - Selezione Candidato", "schedacontabile")
    End Sub

    ''' <summary>
    ''' resocon, conteggi, newfatturaz and datifisc are shown with ShowDialog, so this menu stays
    ''' blocked until each one is closed.
    ''' </summary>
    Private Sub btnResocon_Click(sender As Object, e As EventArgs) Handles btnResocon.Click
        resocon.ShowDialog()
    End Sub

    Private Sub btnConteggi_Click(sender As Object, e As EventArgs) Handles btnConteggi.Click
        conteggi.ShowDialog()
    End Sub

    Private Sub btnFatturaz_Click(sender As Object, e As EventArgs) Handles btnFatturaz.Click
        newfatturaz.ShowDialog()
    End Sub

    Private Sub btnDatifisc_Click(sender As Object, e As EventArgs) Handles btnDatifisc.Click
        datifisc.ShowDialog()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
