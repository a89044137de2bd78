Imports MySql.Data.MySqlClient

''' <summary>
''' Settings of the program kept in the archive: the school's data (autoscuole, with the portal
''' credentials) and the operators with their level and P.I.N. A change to the operators asks for
''' a new login (CoOper = 99999), so that the menu reads them again.
''' </summary>
Public Class CONFIG

    Private adAutoscuole, adOperatori As MySqlDataAdapter
    Private datiAutoscuole, datiOperatori As DataTable

    Private Sub CONFIG_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            adAutoscuole = New MySqlDataAdapter("SELECT * FROM autoscuole ORDER BY idautoscuole", strMySqlConn)
            adOperatori = New MySqlDataAdapter("SELECT idoperatori, nominativo, livello, codpin, scadenza, cancellato FROM operatori ORDER BY idoperatori", strMySqlConn)
            Dim cbA As New MySqlCommandBuilder(adAutoscuole), cbO As New MySqlCommandBuilder(adOperatori)
            datiAutoscuole = New DataTable
            datiOperatori = New DataTable
            adAutoscuole.Fill(datiAutoscuole)
            adOperatori.Fill(datiOperatori)
            ' Mono's grid fails when it commits its own new row of a bound table after two rows: each table gets one
            ' blank row instead, to type a new school or operator into
            datiAutoscuole.Rows.Add()
            datiOperatori.Rows.Add()
            gridAutoscuole.DataSource = datiAutoscuole
            gridOperatori.DataSource = datiOperatori
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il caricamento delle impostazioni :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' Mono doesn't implement Validate: each grid's cell edit, then its current row's edit, is ended here so
        ' that the Update writes it; the blank row left with nothing typed in it is dropped, and so is one whose
        ' cell was opened with nothing typed (the editor gives "").
        For Each g As DataGridView In {gridAutoscuole, gridOperatori}
            g.EndEdit()
            BindingContext(g.DataSource).EndCurrentEdit()
            For Each r As DataRow In CType(g.DataSource, DataTable).Select("", "", DataViewRowState.Added)
                If r.ItemArray.All(Function(v) IsDBNull(v) OrElse v.Equals("")) Then r.Delete()
            Next
        Next
        Try
            Dim operatoriCambiati = datiOperatori.GetChanges() IsNot Nothing
            adAutoscuole.Update(datiAutoscuole)
            adOperatori.Update(datiOperatori)
            If operatoriCambiati Then CoOper = 99999
            caricaautoscuole(frmmenu)
            Me.Close()
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il salvataggio delle impostazioni :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    ' Close only hides the default instance frmmenu opens: under Mono a grid clicked into its empty last row keeps
    ' that state and, bound again at the next opening, shows the last school or operator as its empty row.
    Private Sub CONFIG_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
