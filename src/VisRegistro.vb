''' <summary>
''' Registry of the enrolments that share one numbering (see condizioneregistro): tipo
''' "Incarichi" or "Conseguimenti Patente", or, for the points-recovery courses, the kind the
''' caller writes in lTitolo. One year at a time, by registry number.
''' </summary>
Public Class VisRegistro

    Private Sub VisRegistro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If tipo.Text <> "" Then lTitolo.Text = "Registro " & tipo.Text
        For a As Integer = Year(Now) To Year(Now) - 10 Step -1
            anno.Items.Add(a.ToString)
        Next
        anno.SelectedIndex = 0
    End Sub

    ''' <summary>The registry kind of checkregistro that this window shows.</summary>
    Private Function registro() As String
        If tipo.Text = "Conseguimenti Patente" Then Return "ESAME"
        If lTitolo.Text.Contains("C.Q.C./C.A.P.") Then Return "PUNTICQC"
        If lTitolo.Text.Contains("Recupero Punti Patente") Then Return "PUNTIPATENTE"
        Return "INCARICHI"
    End Function

    Private Sub anno_SelectedIndexChanged(sender As Object, e As EventArgs) Handles anno.SelectedIndexChanged
        Try
            eleRegistro.DataSource = tabellacandidato("select reg.nreg as N_REG, reg.datareg as DATA_REG, iscritti.cogn as COGNOME, iscritti.nom as NOME, " &
                "interno.tipoiscrn as TIPO, interno.codautos as AUTOSC from " & tabelleregistro(registro) & " " &
                "where " & condizioneregistro(registro) & " and reg.nreg > 0 and year(reg.datareg) = @cod order by reg.nreg + 0", CInt(anno.SelectedItem))
        Catch ex As Exception
            msgeca.avviso.Text = "Errore caricamento registro :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub VisRegistro_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
