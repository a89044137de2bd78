Imports MySql.Data.MySqlClient

''' <summary>
''' Registers or updates a candidate as a user of the quiz app (quizmobile.utenti), opened by the
''' enrolment forms (iscrNaut, iscrPATCQC) with txtcodana, txtcodautos, txtcog, txtemail, txtTipoiscr
''' filled and the course combo of their kind (cmbPat, cmbCqc, cmbAdr or cmbNautica) shown.
''' The chosen course code goes back to the caller's patApp.
''' </summary>
Public Class userMobile

    ' Course codes of the app, in the order of the items of each combo (the codes msgapp shows).
    Private ReadOnly codiciPat() As String = {"AMI", "A1I", "A2I", "AI", "B1I", "BI", "C1I", "CI", "D1I", "DI", "C97I", "ECI", "EDI", "KBI", "AMR", "A1R", "A2R", "AR", "B1R", "BR", "CR", "DR", "KBR"}
    Private ReadOnly codiciCqc() As String = {"IAM", "IAP", "EAP", "EAM", "CQZ"}
    Private ReadOnly codiciAdr() As String = {"DRB", "DRC", "DRR", "DRE"}
    Private ReadOnly codiciNautica() As String = {"PNB", "PND"}

    ''' <summary>The app code of the course chosen in the visible combo ("" when none).</summary>
    Public Function codiceCorso() As String
        For Each c In {Tuple.Create(cmbCqc, codiciCqc), Tuple.Create(cmbAdr, codiciAdr), Tuple.Create(cmbNautica, codiciNautica), Tuple.Create(cmbPat, codiciPat)}
            If c.Item1.Visible AndAlso c.Item1.SelectedIndex >= 0 Then Return c.Item2(c.Item1.SelectedIndex)
        Next
        Return ""
    End Function

    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        Dim pat As String = codiceCorso()
        If txtcodana.Text.Trim = "" Or pat = "" Then
            MsgBox("Selezionare il corso dell'App per il candidato.")
            Exit Sub
        End If
        Dim connesduck As String = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=quizmobile;old guids=True"
        Try
            Using cn As New MySqlConnection(connesduck)
                cn.Open()
                Using cmd As New MySqlCommand("INSERT INTO utenti (db, cod_ana, codaut, nome, email, pat) VALUES (@db, @cod_ana, @codaut, @nome, @email, @pat) " &
                                              "ON DUPLICATE KEY UPDATE codaut = VALUES(codaut), nome = VALUES(nome), email = VALUES(email), pat = VALUES(pat)", cn)
                    cmd.Parameters.AddWithValue("@db", frmmenu.codseri.Text.Trim)
                    cmd.Parameters.AddWithValue("@cod_ana", txtcodana.Text.Trim)
                    cmd.Parameters.AddWithValue("@codaut", txtcodautos.Text.Trim)
                    cmd.Parameters.AddWithValue("@nome", txtcog.Text.Trim)
                    cmd.Parameters.AddWithValue("@email", txtemail.Text.Trim)
                    cmd.Parameters.AddWithValue("@pat", pat)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Exit Sub
        End Try
        If Me.Owner IsNot Nothing Then CObj(Me.Owner).patApp.Text = pat
        Me.Dispose()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Dispose()
    End Sub

End Class
