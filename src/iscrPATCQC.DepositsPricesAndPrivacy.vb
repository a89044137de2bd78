' Event handlers for a Windows Forms registration screen, with sections for personal records,
' deposits, price lists, privacy consent and amount entry. Deposits open one of two dialogs:
' acconti for a candidate with a positive code, which it finds through
' modulo.codicecandidatoricerca, or firstAcco, pre-filled from this form's earlier deposit fields.
' The price list is read through modulo.impostaprezzi and replaces the rows of dgPrezzi. The
' consent check boxes work in ok/no pairs. Amounts typed into cost11 are filtered key by key and
' then formatted as currency when the box loses focus.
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
        ' omonimipratica returns Nothing when there is nothing to apply, and SEX then keeps its
        ' current value.
        Dim sess As String = omonimipratica(Me)
        If sess IsNot Nothing Then SEX = sess
    End Sub
    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click
        Annoteadatt.ShowDialog()
    End Sub
#End Region

#Region "iscrPATC"
    ''' <summary>
    ''' Button4.Click is also handled by Button4_Click_2, so one click runs both handlers.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        VisRegistro.tipo.Text = "Incarichi"
        VisRegistro.ShowDialog(Me)
    End Sub
    Private Sub propat_MouseClick(sender As Object, e As MouseEventArgs) Handles propat.MouseClick
        ' If the box holds only blanks, the caret is moved to the start.
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub
    Private Sub iscrPATCQC_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'gestione finestre
        On Error Resume Next
        ' Each time this form is activated, every open form is made visible and restored; On Error
        ' Resume Next skips any form that fails.
        Dim frm As Form
        For Each frm In Application.OpenForms
            frm.Visible = True
            frm.WindowState = FormWindowState.Normal
        Next
    End Sub
    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles Button4.Click
        ' A positive candidate code means an existing record, so its deposits are shown in
        ' acconti; otherwise firstAcco is used for a first deposit.
        If CInt(codicecandidato.Text) > 0 Then
            'recupero l'importo dell'acconto 'PRECEDENTE'
            'prima lo recupero dalla tabella costi dallo iscritto precedente
            modulo.codicecandidatoricerca = codicecandidato.Text
            acconti.lcognome.Text = cog.Text
            acconti.lnome.Text = Nom.Text
            If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
            ' "  /  /    " is the text of the empty date mask, so the date is copied only once one
            ' has been typed.
            If datiscr.MyDate.Text <> "  /  /    " Then acconti.ldatareg.Text = datiscr.MyDate.Text
            acconti.ltipoiscr.Text = tipoiscr.SelectedItem
            acconti.ShowDialog()
            ' Reset once the dialog closes, so later lookups do not still point to this candidate.
            modulo.codicecandidatoricerca = 0
        Else
            ' An amount of zero or less is not carried over, and firstAcco keeps its own amount.
            If impoold.Text.Trim <> "" Then
                If impoold.Text > 0 Then
                    firstAcco.timpo.Text = CDbl(impoold.Text).ToString("C")
                End If
            End If
            firstAcco.dataacc.MyDate.Text = dataaccold.MyDate.Text

            'imposto anche la causale
            firstAcco.cmbCausali.SelectedIndex = cmbCausaliCod.SelectedIndex
            ' The causale is copied both as a list index and as free text, so the two lists must
            ' hold their items in the same order.
            firstAcco.txtCausale.Text = txtCausale.Text
            firstAcco.ShowDialog(Me)
        End If
    End Sub
    Private Sub btnImpPrezzi_Click(sender As Object, e As EventArgs) Handles btnImpPrezzi.Click
        ' Index 0 of both combo boxes is the placeholder for no selection.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezione il 'Codice Autoscuola.'")
            schede.SelectedTab = TabPage1
            codautos.Focus()
            Exit Sub
        End If
        If motirich.SelectedIndex = 0 Then
            MsgBox("Selezione il 'Motivo Della Richiesta'.")
            schede.SelectedTab = TabPage2
            motirich.Focus()
            Exit Sub
        End If
        'selezione dal listino
        'recupero il motivo della richiesta corretto e lo inserisco in ritorno
        Dim ritorno As String = ""
        ' motrichCQCcod is read by the same index as motirich and holds the one-letter code for
        ' each reason.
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
        ' Only Yes applies the list; No and Cancel leave the grid as it was.
        If MsgBox("Si conferma di voler impostare i prezzi del listino per :" & vbLf & "'" & tipoiscr.SelectedItem & vbLf & motirich.SelectedItem, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            ' The dgIdDett values of the current rows are collected in cmbcostrem before the grid
            ' is cleared, so the rows being replaced can still be found later.
            For i = 0 To dgPrezzi.RowCount - 1
                If Not IsNothing(dgPrezzi.Item("dgIdDett", i).Value) Then cmbcostrem.Items.Add(dgPrezzi.Item("dgIdDett", i).Value.ToString)
            Next
            dgPrezzi.RowCount = 0
            ' Marks the form as changed after the grid has been rebuilt.
            savevariaz = True
            For i = 0 To dt.Rows.Count - 1
                dgPrezzi.Rows.Add()
                ' Every imported row is marked "S"; DBNull columns stay empty.
                dgPrezzi.Item("dgModi", dgPrezzi.RowCount - 1).Value = "S"
                If Not IsDBNull(dt.Rows(i).Item("descr")) Then dgPrezzi.Item("dgDescr", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("descr").ToString
                If Not IsDBNull(dt.Rows(i).Item("importo")) Then dgPrezzi.Item("dgImp", dgPrezzi.RowCount - 1).Value = CDbl(dt.Rows(i).Item("importo").ToString).ToString("C")
                If Not IsDBNull(dt.Rows(i).Item("coddett")) Then dgPrezzi.Item("dgMulti", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("coddett").ToString
                If Not IsDBNull(dt.Rows(i).Item("escl")) Then dgPrezzi.Item("dgCompr", dgPrezzi.RowCount - 1).Value = dt.Rows(i).Item("escl").ToString
            Next
        End If
    End Sub
#End Region

#Region "FIRME"
    ''' <summary>
    ''' Both consent pairs are re-checked here. Ticking an ok box clears its matching no box, which
    ''' raises that box's own CheckedChanged and turns it yellow. Green means yes, red means no, and
    ''' yellow means not set.
    ''' </summary>
    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1ok.CheckedChanged
        'firme
        If privCb1ok.Checked Then
            privCb1ok.ForeColor = Color.LawnGreen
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
        ' The printer chosen in the dialog is copied to the document before printing.
        If finestrastampa.ShowDialog() = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub
    Private Sub documentodastampare_PrintPage(sender As Object, e As PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' Mostampe.informativa draws the notice page from this form's data.
        e = Mostampe.informativa(e, Me)
    End Sub
#End Region

    Private Sub tipdoc_Validating(sender As Object, e As CancelEventArgs) Handles tipdoc.Validating
        ' Only driving licences are checked. A trimmed number of 9 or 10 characters is copied to
        ' npatposs. Any other length shows a warning and moves focus to Ndoc, but validation is
        ' not cancelled.
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            If Len(Trim(Ndoc.Text)) < 9 Or Len(Trim(Ndoc.Text)) > 10 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.", MsgBoxStyle.OkOnly)
                Ndoc.Focus()
            Else
                npatposs.Text = Ndoc.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' A blocked key becomes Chr(0) in place of the typed character. Digits, backspace (8), Ctrl+X
    ''' (24), '.' and ',' are allowed, and cost11 also allows '-'.
    ''' </summary>
    Private Sub cost1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cost11.KeyPress
        Dim myKeyCode As Short
        myKeyCode = Asc(e.KeyChar)
        If sender.name = "cost11" Then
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

        ' '.' is turned into ',', so "12.5" is typed as "12,5".
        If e.KeyChar = "." Then myKeyCode = 44
        ' A decimal comma cannot be the first character.
        If (sender.TextLength = 0 And myKeyCode = Asc(",")) Or (sender.SelectionStart = 0 And myKeyCode = Asc(",")) Then myKeyCode = 0
        If sender.name = "cost11" Then
            'nel caso di cost11
            If (sender.TextLength > 0 And e.KeyChar = "-") Or (sender.SelectionStart > 0 And e.KeyChar = "-") Then myKeyCode = 0
            If e.KeyChar = "-" And sender.Text.IndexOf("-") > 0 Then myKeyCode = 0
        End If
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            ' Allows at most two decimals. In "12,50" the text from the comma on is ",50", three
            ' characters, so another digit after the comma is blocked; backspace, Ctrl+X or a
            ' selection still get through.
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionLength = 0 And sender.SelectionStart > sender.Text.IndexOf(",") And Not myKeyCode = 24 And Not myKeyCode = 8 Then
                myKeyCode = 0
            End If
        End If
        ' A second comma is blocked.
        If myKeyCode = 44 And sender.Text.IndexOf(",") > 0 Then myKeyCode = 0
        e.KeyChar = Chr(myKeyCode)
    End Sub
    Private Sub timpo_LostFocus(sender As Object, e As EventArgs) Handles cost11.LostFocus
        ' The background is set back to white when the box is left, and a blank box is not
        ' changed.
        sender.backcolor = Color.White
        If sender.text.trim <> "" Then
            ' A zero amount or text that is not a number empties the box; any other value is
            ' rewritten as currency, so "12,5" shows as 12.50 in the current culture's format.
            If Not IsNumeric(sender.text) OrElse CDbl(sender.text) = 0 Then
                sender.text = ""
            Else
                sender.text = CDbl(sender.text).ToString("C")
            End If
        End If
    End Sub
End Class
