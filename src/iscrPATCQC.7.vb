Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports iTextSharp
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports Newtonsoft.Json

Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

#Region "Anagrafe"
    Private Sub BTMRECU_Click(sender As Object, e As EventArgs) Handles BTMRECU.Click
        ' Reset first so a key left over from an earlier recovery cannot reload an old record;
        ' data is loaded only if the Tag is above zero after frmOmoni closes.
        BTMRECU.Tag = 0
        'codice_fiscale
        Dim app As String = modulo.ricercaOmoni(cog.Text.Trim, Nom.Text.Trim)
        ' "blocca" means no namesake was found, so the dialog is skipped and the Tag stays 0.
        If app = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If
        'se clicco su recupera aggiungo in automatico l'annotazione di recupero
        If BTMRECU.Tag > 0 Then
            Dim dtINSERT As New DataTable
            Try
                Using CONNECTION As New MySqlConnection(modulo.strMySqlConn)
                    CONNECTION.Open()
                    'costruisco la query con tutti gli elementi
                    Dim queryString As String
                    queryString = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    queryString = queryString + "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti "
                    ' LEFT JOINs keep the candidate even without photo or phone rows; those
                    ' columns then come back as DBNull.
                    queryString = queryString + "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    queryString = queryString + "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    queryString = queryString + "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana " _
                                    & "WHERE iscritti.cod_ana = " & CInt(BTMRECU.Tag)
                    dtINSERT = New DataTable
                    Dim cmm As New MySqlCommand(queryString, CONNECTION)
                    Using READER As MySqlDataReader = cmm.ExecuteReader
                        dtINSERT.Load(READER)
                    End Using
                    ' The joins can return several rows, for example several phone rows; only the
                    ' first is used.
                    If dtINSERT.Rows.Count > 0 Then
                        ' DBNull is not Nothing, so these fields are always overwritten, with an
                        ' empty string when the column is NULL.
                        If dtINSERT.Rows(0).Item("cogn") IsNot Nothing Then cog.Text = dtINSERT.Rows(0).Item("cogn").ToString
                        If dtINSERT.Rows(0).Item("nom") IsNot Nothing Then Nom.Text = dtINSERT.Rows(0).Item("nom").ToString
                        If dtINSERT.Rows(0)("datan").ToString <> "" Then datn.MyDate.Text = Format(dtINSERT.Rows(0).Item("datan"), "dd/MM/yyyy")
                        ' These fields are overwritten only when modulo.IsDBNullOrEmpty reports a
                        ' value, so empty columns keep what is already typed.
                        If Not modulo.IsDBNullOrEmpty(dtINSERT.Rows(0).Item("provn").ToString) Then PROVN.Text = dtINSERT.Rows(0).Item("provn").ToString
                        If Not modulo.IsDBNullOrEmpty(dtINSERT.Rows(0).Item("cittan").ToString) Then Locn.Text = dtINSERT.Rows(0).Item("cittan").ToString
                        If Not modulo.IsDBNullOrEmpty(dtINSERT.Rows(0).Item("statoesteso").ToString) Then STAEST.Text = dtINSERT.Rows(0).Item("statoesteso").ToString
                        If Not modulo.IsDBNullOrEmpty(dtINSERT.Rows(0).Item("cittae").ToString) Then Loce.Text = dtINSERT.Rows(0).Item("cittae").ToString
                        If Not modulo.IsDBNullOrEmpty(dtINSERT.Rows(0).Item("stat").ToString) Then SiglaEst.Text = dtINSERT.Rows(0).Item("stat").ToString
                        If dtINSERT.Rows(0).Item("sess") IsNot Nothing Then SEX = dtINSERT.Rows(0).Item("sess").ToString
                        ' Values other than "M" and "F" leave SESSO unchanged.
                        If SEX = "M" Then SESSO.SelectedItem = "UOMO"
                        If SEX = "F" Then SESSO.SelectedItem = "DONNA"
                        If dtINSERT.Rows(0).Item("codfis") IsNot Nothing Then Codf.Text = dtINSERT.Rows(0).Item("codfis").ToString
                        If dtINSERT.Rows(0).Item("indi") IsNot Nothing Then Indr.Text = dtINSERT.Rows(0).Item("indi").ToString
                        If dtINSERT.Rows(0).Item("cittar") IsNot Nothing Then Locr.Text = dtINSERT.Rows(0).Item("cittar").ToString
                        If dtINSERT.Rows(0).Item("capr") IsNot Nothing Then Capr.Text = dtINSERT.Rows(0).Item("capr").ToString
                        If dtINSERT.Rows(0).Item("provr") IsNot Nothing Then PROVR.Text = dtINSERT.Rows(0).Item("provr").ToString
                        If dtINSERT.Rows(0).Item("tel1") IsNot Nothing Then Ntel1.Text = dtINSERT.Rows(0).Item("tel1").ToString
                        If dtINSERT.Rows(0).Item("tel2") IsNot Nothing Then Ntel2.Text = dtINSERT.Rows(0).Item("tel2").ToString
                        If dtINSERT.Rows(0).Item("ubi1") IsNot Nothing Then Dtel1.Text = dtINSERT.Rows(0).Item("ubi1").ToString
                        If dtINSERT.Rows(0).Item("ubi2") IsNot Nothing Then Dtel2.Text = dtINSERT.Rows(0).Item("ubi2").ToString
                        If dtINSERT.Rows(0).Item("email") IsNot Nothing Then INDIEMAIL.Text = dtINSERT.Rows(0).Item("email").ToString
                        If dtINSERT.Rows(0).Item("cittadinanza") IsNot Nothing Then Cittadi.Text = dtINSERT.Rows(0).Item("cittadinanza").ToString Else Cittadi.Text = ""
                        If dtINSERT.Rows(0).Item("topo") IsNot Nothing Then Topr.Text = dtINSERT.Rows(0).Item("topo").ToString
                        If dtINSERT.Rows(0).Item("nciv") IsNot Nothing Then NCIVR.Text = dtINSERT.Rows(0).Item("nciv").ToString
                        ' The stored photo and signature replace the current ones only if the user
                        ' confirms.
                        If Not IsDBNull(dtINSERT.Rows(0)("foto")) Then
                            Label49.Visible = False
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                Label49.Visible = False
                                foto.Image = GetImageFromByteArray(dtINSERT.Rows(0).Item("foto"))
                                delfoto.Tag = "S"
                            End If
                        End If
                        If Not IsDBNull(dtINSERT.Rows(0)("firma")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                firma.Image = GetImageFromByteArray(dtINSERT.Rows(0).Item("firma"))
                                Label50.Visible = False
                                delfirma.Tag = "S"
                            End If
                        End If
                    End If
                    cmm.Dispose()
                End Using
            Catch ex As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)
            End Try
            ' Runs after the Try, so the table is disposed even when the query fails.
            dtINSERT.Dispose()
        End If
    End Sub
    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click
        Annoteadatt.ShowDialog()
    End Sub
#End Region

#Region "iscrPATC"
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        VisRegistro.tipo.Text = "Incarichi"
        VisRegistro.ShowDialog(Me)
    End Sub
    Private Sub propat_MouseClick(sender As Object, e As MouseEventArgs) Handles propat.MouseClick
        ' On an empty box the caret is moved to the start so typing begins at the first position.
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub
    Private Sub iscrPATCQC_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'gestione finestre
        On Error Resume Next
        Dim frm As Form
        For Each frm In Application.OpenForms
            frm.Visible = True
            frm.WindowState = FormWindowState.Normal
        Next
    End Sub
    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles Button4.Click
        ' CInt throws if codicecandidato is not numeric. A known candidate opens the deposit list;
        ' otherwise the first deposit dialog is prefilled from the old values.
        If CInt(codicecandidato.Text) > 0 Then
            'recupero l'importo dell'acconto 'PRECEDENTE'
            'prima lo recupero dalla tabella costi dallo iscritto precedente
            modulo.codicecandidatoricerca = codicecandidato.Text
            acconti.lcognome.Text = cog.Text
            acconti.lnome.Text = Nom.Text
            If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
            ' "  /  /    " is the text of an empty date mask, so an unset date is not copied.
            If datiscr.MyDate.Text <> "  /  /    " Then acconti.ldatareg.Text = datiscr.MyDate.Text
            acconti.ltipoiscr.Text = tipoiscr.SelectedItem
            acconti.ShowDialog()
            ' The search code is cleared after the dialog closes so later searches are not
            ' filtered by it.
            modulo.codicecandidatoricerca = 0
        Else
            If impoold.Text.Trim <> "" Then
                If impoold.Text > 0 Then
                    firstAcco.timpo.Text = CDbl(impoold.Text).ToString("C")
                End If
            End If
            firstAcco.dataacc.MyDate.Text = dataaccold.MyDate.Text

            'imposto anche la causale
            firstAcco.cmbCausali.SelectedIndex = cmbCausaliCod.SelectedIndex
            firstAcco.txtCausale.Text = txtCausale.Text
            firstAcco.ShowDialog(Me)
        End If
    End Sub
    Private Sub btnImpPrezzi_Click(sender As Object, e As EventArgs) Handles btnImpPrezzi.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezione il 'Codice Autoscuola.'")
            schede.SelectedTab = TabPage1
            codautos.Focus()
            Exit Sub
        End If
        If motirich.SelectedIndex = 0 Then
            MsgBox("Selezione il 'Motivo Della Richiesta'.")
            schede.SelectedTab = TabPage1
            codautos.Focus()
            Exit Sub
        End If
        'selezione dal listino
        'recupero il motivo della richiesta corretto e lo inserisco in ritorno
        Dim ritorno As String = ""
        ' motrichCQCcod must hold its codes in the same order as motirich, because the code is
        ' read at the same index.
        ritorno = motrichCQCcod.Items(motirich.SelectedIndex).ToString
        'Z = rilascio
        'R = rilascio fuori standard
        ' U = aggiornamento
        'N = rinnovo
        If ritorno <> "Z" And ritorno <> "N" And ritorno <> "R" And ritorno <> "U" Then
            MsgBox("Per il 'Motivo Della Richiesta selezionato, non è presente nessun listino.")
            Exit Sub
        End If
        Dim dt As DataTable = modulo.impostaprezzi(codautos.SelectedItem, "CQ", ritorno)
        If dt.Rows.Count = 0 Then
            MsgBox("Non è stata trovata nessun 'Listino' in archivio per la tipologia di iscrizione richiesta.")
            Exit Sub
        End If
        ' Only Yes applies the list; No and Cancel leave the grid as it is.
        If MsgBox("Si conferma di voler impostare i prezzi del listino per :" & vbLf & "'" & tipoiscr.SelectedItem & vbLf & motirich.SelectedItem, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            ' The ids of the rows about to be removed are collected in cmbcostrem before the grid
            ' is emptied; clearing first would lose them.
            For i = 0 To dgPrezzi.RowCount - 1
                If Not IsNothing(dgPrezzi.Item("dgIdDett", i).Value) Then cmbcostrem.Items.Add(dgPrezzi.Item("dgIdDett", i).Value.ToString)
            Next
            dgPrezzi.RowCount = 0
            savevariaz = True
            For i = 0 To dt.Rows.Count - 1
                dgPrezzi.Rows.Add()
                ' Every row loaded from the price list is marked "S" in dgModi.
                dgPrezzi.Item("dgModi", dgPrezzi.RowCount - 1).Value = "S"
                If Not IsDBNull(dt.Rows(i).Item("descr")) Then dgPrezzi.Item("dgDescr", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("descr").ToString
                ' The amount goes through its string form and is shown as currency in the current
                ' culture.
                If Not IsDBNull(dt.Rows(i).Item("importo")) Then dgPrezzi.Item("dgImp", dgPrezzi.RowCount - 1).Value = CDbl(dt.Rows(i).Item("importo").ToString).ToString("C")
                If Not IsDBNull(dt.Rows(i).Item("coddett")) Then dgPrezzi.Item("dgMulti", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("coddett").ToString
                If Not IsDBNull(dt.Rows(i).Item("escl")) Then dgPrezzi.Item("dgCompr", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("escl").ToString
            Next
        End If
    End Sub
#End Region

#Region "FIRME"
    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1ok.CheckedChanged
        'firme
        If privCb1ok.Checked Then
            privCb1ok.ForeColor = Color.LawnGreen
            ' Checking one box of a pair clears the opposite box, so at most one of each pair
            ' stays checked.
            privCb1no.Checked = False
        Else
            privCb1ok.ForeColor = Color.Yellow
        End If
        If privCb2ok.Checked Then
            privCb2ok.ForeColor = Color.LawnGreen
            privCb2no.Checked = False
        Else
            privCb2ok.ForeColor = Color.Yellow
        End If
    End Sub
    Private Sub privCb1no_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged
        If privCb1no.Checked Then
            privCb1no.ForeColor = Color.Red
            privCb1ok.Checked = False
        Else
            privCb1no.ForeColor = Color.Yellow
        End If
        If privCb2no.Checked Then
            privCb2no.ForeColor = Color.Red
            privCb2ok.Checked = False
        Else
            privCb2no.ForeColor = Color.Yellow
        End If
    End Sub
    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        If finestrastampa.ShowDialog() = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub
    Private Sub documentodastampare_PrintPage(sender As Object, e As PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' e is passed ByVal, so assigning to it does not affect the caller; the page is drawn only
        ' by what Mostampe.informativa does to the arguments.
        e = Mostampe.informativa(e, Me)
    End Sub
#End Region

    Private Sub tipdoc_Validating(sender As Object, e As CancelEventArgs) Handles tipdoc.Validating
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            ' A licence number is accepted with 9 or 10 characters after trimming, and only then
            ' copied to npatposs.
            If Len(Trim(Ndoc.Text)) < 9 Or Len(Trim(Ndoc.Text)) > 10 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.", MsgBoxStyle.OkOnly)
                Ndoc.Focus()
            Else
                npatposs.Text = Ndoc.Text
            End If
        End If
    End Sub

    Private Sub cost1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cost11.KeyPress
        Dim myKeyCode As Short
        myKeyCode = Asc(e.KeyChar)
        If sender.name = "cost11" Then
            ' Allowed keys are digits, backspace (8), code 24, dot and comma, plus minus for
            ' cost11; a code of 0 marks the key as rejected.
            If e.KeyChar <> "-" And myKeyCode < 48 And Not myKeyCode = 24 And Not myKeyCode = 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                myKeyCode = 0
            ElseIf myKeyCode > 57 Then
                myKeyCode = 0
            End If
        Else
            If myKeyCode < 48 And Not myKeyCode = 24 And Not myKeyCode = 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                myKeyCode = 0
            ElseIf myKeyCode > 57 Then
                myKeyCode = 0
            End If
        End If

        ' A dot becomes a comma, so "12.5" is typed as "12,5"; every later check only looks for
        ' commas.
        If e.KeyChar = "." Then myKeyCode = 44
        ' A comma is never accepted as the first character.
        If (sender.TextLength = 0 And myKeyCode = Asc(",")) Or (sender.SelectionStart = 0 And myKeyCode = Asc(",")) Then myKeyCode = 0
        If sender.name = "cost11" Then
            'nel caso di cost11
            If (sender.TextLength > 0 And e.KeyChar = "-") Or (sender.SelectionStart > 0 And e.KeyChar = "-") Then myKeyCode = 0
            If e.KeyChar = "-" And sender.Text.IndexOf("-") > 0 Then myKeyCode = 0
        End If
        ' Allows at most two decimals: with "12,50" and the caret after the comma, another digit
        ' is refused, but backspace and code 24 still pass, and so does typing over a selection.
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionLength = 0 And sender.SelectionStart > sender.Text.IndexOf(",") And Not myKeyCode = 24 And Not myKeyCode = 8 Then
                myKeyCode = 0
            End If
        End If
        ' Only one comma is allowed.
        If myKeyCode = 44 And sender.Text.IndexOf(",") > 0 Then myKeyCode = 0
        e.KeyChar = Chr(myKeyCode)
    End Sub
    Private Sub timpo_LostFocus(sender As Object, e As EventArgs) Handles cost11.LostFocus
        sender.backcolor = Color.White
        If sender.text.trim <> "" Then
            ' A zero amount empties the box; any other value is rewritten as currency, so "12,5"
            ' shows as 12.50 in the current culture's format.
            If CDbl(sender.text) = 0 Then
                sender.text = ""
            Else
                sender.text = CDbl(sender.text).ToString("C")
            End If
        End If
    End Sub
End Class
