''' <summary>Driving lessons recorded for the candidate codicecandidatoricerca (guiobb) and their total hours.</summary>
Public Class newcontguiall

    Private Sub newcontguiall_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The candidate's name comes from iscritti. If no row matches, lcandidato keeps the
            ' text it already had.
            Dim nome As DataTable = tabellacandidato("select cogn, nom from iscritti where cod_ana = @cod", codicecandidatoricerca)
            If nome.Rows.Count > 0 Then lcandidato.Text = nome.Rows(0)("cogn").ToString & " " & nome.Rows(0)("nom").ToString
            ' timestampdiff counts whole minutes between orain and orafi, and MINUTI is summed
            ' into the total below.
            Dim dt As DataTable = tabellacandidato("select datag as DATA, time_format(orain, '%H:%i') as DALLE, time_format(orafi, '%H:%i') as ALLE, " &
                "timestampdiff(MINUTE, orain, orafi) as MINUTI, tipo as TIPO, targa as TARGA, concat(cognome, ' ', nome) as ISTRUTTORE " &
                "from guiobb where iscritti_cod_ana = @cod order by datag, orain", codicecandidatoricerca)
            eleGuide.DataSource = dt
            Dim minuti As Double = 0
            For Each r As DataRow In dt.Rows
                ' A null MINUTI is skipped instead of reaching CDbl.
                If Not IsDBNull(r("MINUTI")) Then minuti += CDbl(r("MINUTI"))
            Next
            ' Minutes become hours with up to two decimals: 90 + 45 = 135 minutes shows 2.25.
            ltotale.Text = (minuti / 60).ToString("0.##")
        Catch ex As Exception
            ' A failure of either query is shown in the shared msgeca dialog.
            msgeca.avviso.Text = "Errore caricamento guide :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub newcontguiall_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
