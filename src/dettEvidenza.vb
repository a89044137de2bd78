Imports MySql.Data.MySqlClient

''' <summary>Detail of the highlight selected in frmmenu.eleEvidenze.</summary>
Public Class dettEvidenza

    Private Sub dettEvidenza_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The grid must have a current row; its fields fill the three labels.
        Dim riga = frmmenu.eleEvidenze.CurrentRow.Index
        ldata.Text = frmmenu.eleEvidenze.Item("ncol", riga).Value.ToString
        ltipo.Text = frmmenu.eleEvidenze.Item("eletipologia", riga).Value.ToString
        levento.Text = frmmenu.eleEvidenze.Item("eleEvento", riga).Value.ToString
        ' Only highlights of the two exam kinds can be opened.
        btnApri.Visible = ltipo.Text = "ESAMIQUIZ" OrElse ltipo.Text = "ESAMIGUIDA"
    End Sub

    ''' <summary>A quiz or driving-exam highlight points to its session (sedute.idseduta): it opens for the outcomes to be filed.</summary>
    Private Sub btnApri_Click(sender As Object, e As EventArgs) Handles btnApri.Click
        ' eleidsorgente holds the session's idseduta.
        Dim id = frmmenu.eleEvidenze.Item("eleidsorgente", frmmenu.eleEvidenze.CurrentRow.Index).Value.ToString
        ' A driving exam goes straight to preGuida with the id, while a quiz exam first needs the
        ' session's tipo from sedute.
        If ltipo.Text = "ESAMIGUIDA" Then
            preGuida.codidseduta.Text = id
            preGuida.ShowDialog()
            Exit Sub
        End If
        Using conn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("SELECT tipo FROM sedute WHERE idseduta = @id", conn)
            ' CInt needs id to be numeric text.
            cmd.Parameters.AddWithValue("@id", CInt(id))
            conn.Open()
            ' The session's tipo is put on preTeoria before it opens, together with the id set
            ' below.
            preTeoria.lTipo.Text = cmd.ExecuteScalar().ToString
        End Using
        preTeoria.codidseduta.Text = id
        preTeoria.ShowDialog()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub
End Class
