Imports MySql.Data.MySqlClient

''' <summary>
''' Fogli rosa (exam protocols, table statini) of the candidate codicecandidatoricerca; the caller
''' fills the header labels.
''' </summary>
Public Class frmstatini

    Private Sub frmstatini_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Protocols are listed newest first by insertion date, and the aliases name the grid
            ' columns; the candidate comes from codicecandidatoricerca, which the caller sets
            ' along with the header labels.
            eleStatini.DataSource = tabellacandidato("select statino as PROTOCOLLO, datains as INSERIMENTO, nreg as REGISTRO, datareg as DATA_REG, " &
                "datscad as SCAD_PROTOCOLLO, datafrosa as EMISSIONE_FR, scadfrosa as SCADENZA_FR from statini " &
                "where iscritti_cod_ana = @cod order by datains desc", codicecandidatoricerca)
        Catch ex As Exception
            ' A failed query leaves the grid without new data and reports the error in the shared
            ' message dialog.
            msgeca.avviso.Text = "Errore caricamento fogli rosa :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub frmstatini_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close makes the next opening rebuild the form and run Load again.
        Dispose()
    End Sub
End Class
