Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack

Partial Public Class NAVIGATOREnew
    Inherits System.Windows.Forms.Form

    ' Fields the form's code uses (commands and transaction of the archive, messages, portal page).
    Private commgeca As MySqlCommand
    Private OleDbTran As MySqlTransaction
    Private messag As String = ""
    Private messagArch As String = ""
    Private cosa As String = ""
    Private documHttp As New HtmlDocument
    ' Sessions read from the portal (columns set on load); tablevuotag keeps the unfiltered copy.
    Private tablevuota As DataTable
    Private tablevuotag As DataTable
    ' Automatic booking: mode flag and the turns tried.
    Private automatic As Boolean
    Private turnoiniziale As Integer
    Private turnodaprovare As Integer
    ' Exam type shown before the last change, and whether a change of type reloads the list.
    Private esameprima As String = ""
    Private cambia As Boolean
    Private Const WM_SETTEXT As Integer = &HC
    Private Const WM_SYSCOMMAND As Integer = &H112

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
