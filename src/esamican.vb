''' <summary>
''' Exams of the candidate codicecandidatoricerca (sessions of sedute the candidate is booked in,
''' with protocol and result); the caller fills the header labels. The portal reads the current
''' row's eleprotocollo and eledata.
''' </summary>
Public Class esamican

    Private Sub esamican_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        eleAcconti.AutoGenerateColumns = False
        eleAcconti.Columns.Clear()
        For Each c As String() In {New String() {"eledata", "desame", "DATA ESAME"}, New String() {"eletipo", "tipo", "TIPO"},
                                   New String() {"eleprotocollo", "statino", "PROTOCOLLO"}, New String() {"eleesito", "esito", "ESITO"}}
            eleAcconti.Columns.Add(New DataGridViewTextBoxColumn With {.Name = c(0), .DataPropertyName = c(1), .HeaderText = c(2)})
        Next
        Try
            eleAcconti.DataSource = tabellacandidato("select sedute.desame, sedute.tipo, statini.statino, esacand.esito from esacand " &
                "inner join sedute on sedute.idseduta = esacand.sedute_idseduta left join statini on statini.idstatino = esacand.statini_idstatino " &
                "where esacand.iscritti_cod_ana = @cod order by sedute.desame desc", codicecandidatoricerca)
        Catch ex As Exception
            msgeca.avviso.Text = "Errore caricamento esami :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub esamican_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
