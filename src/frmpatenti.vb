''' <summary>Licences held by the candidate codicecandidatoricerca (table patentiposs).</summary>
Public Class frmpatenti

    Private Sub frmpatenti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both queries pass codicecandidatoricerca for @cod, so the caller must set it before
            ' showing the form; if no candidate matches, the name label keeps its previous text.
            Dim nome As DataTable = tabellacandidato("select cogn, nom from iscritti where cod_ana = @cod", codicecandidatoricerca)
            If nome.Rows.Count > 0 Then lcandidato.Text = nome.Rows(0)("cogn").ToString & " " & nome.Rows(0)("nom").ToString
            ' The column aliases become the grid's column names.
            elePatenti.DataSource = tabellacandidato("select npatposs as NUMERO, emisspat as EMISSIONE, scadpat as SCADENZA, luogopat as RILASCIATA_DA " &
                "from patentiposs where iscritti_cod_ana = @cod", codicecandidatoricerca)
        Catch ex As Exception
            msgeca.avviso.Text = "Errore caricamento patenti :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub frmpatenti_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means a later use of the form builds a new instance, and its Load
        ' runs both queries again for the current candidate.
        Dispose()
    End Sub
End Class
