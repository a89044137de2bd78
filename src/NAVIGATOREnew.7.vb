Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    Private Async Sub btnBackNew_Click(sender As Object, e As EventArgs)
        ' Disabled so a second click cannot start another return while the await is pending.
        gbNewAutom.Enabled = False

        msgattesa.Text = "Ritorno Elenco Sedute Attendere"
        attesa.BringToFront()
        attesa.Visible = True
        continuaprocedura = False
        ' Lets the wait panel paint before the blocking candidate cleanup runs.
        Application.DoEvents()
        CANCELLACANDIDATI()

        If TipoEsame.SelectedItem = "QUIZ" Then
            Await caricadettagliosessioneAUTAsync()
        End If

        btnStop.Enabled = False

        tablevuota.Rows.Clear()
        Bs.DataSource = tablevuota
        GrouElencoSedute.Text = " Elenco Sessioni Esami "
        BtnAggiorna_Click(BtnAggiorna, New EventArgs)

        gbNewAutom.Visible = False
        gbNewAutom.Enabled = True
        base.Enabled = True
    End Sub


End Class
