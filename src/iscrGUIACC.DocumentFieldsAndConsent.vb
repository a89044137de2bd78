' Handles the input events of a candidate registration form. An amount field is filtered per
' keystroke, shown as currency while idle and as a plain number while edited. Edits to personal
' and document fields raise the shared domanda flag, which is reset once the form is shown. When
' the identity document is a driving licence, the validation handlers copy its number, dates and
' place into the held-licence fields and recompute places through calcololuogo and calcololuogo2.
' Other handlers open the payment, portal, annotation and register dialogs, print the information
' notice, and keep each consent yes/no pair exclusive.
Imports System.ComponentModel

Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shapes keystrokes into a signed amount with at most two decimals. A rejected key ends as
    ''' character code 0, and '.' is turned into ','. Example: with "12,5" and the caret at the end,
    ''' a digit is allowed, because the tail ",5" is only 2 long. With "12,57" the tail ",57" is 3
    ''' long, so a further digit is rejected.
    ''' </summary>
    Private Sub cost1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cost11.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        ' ',' (44), '-' (45) and '.' (46) are below '0' and pass only through these explicit
        ' exceptions, as do codes 8 (backspace) and 24. Anything above '9' falls to the ElseIf.
        If e.KeyChar <> "-" And KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
            KeyAscii = 0
        ElseIf KeyAscii > 57 Then
            KeyAscii = 0
        End If
        If e.KeyChar = "." Then KeyAscii = CShort(Asc(","))
        ' A decimal separator may not open the number, whether the field is empty or the caret is
        ' at position 0.
        If (sender.TextLength = 0 And KeyAscii = Asc(",")) Or (sender.SelectionStart = 0 And KeyAscii = Asc(",")) Then
            KeyAscii = 0
        End If
        ' A minus sign is accepted only into an empty field with the caret at the start.
        If (sender.TextLength > 0 And e.KeyChar = "-") Or (sender.SelectionStart > 0 And e.KeyChar = "-") Then
            KeyAscii = 0
        End If
        If e.KeyChar = "-" And sender.Text.IndexOf("-") > 0 Then
            KeyAscii = 0
        End If
        ' Limits decimals to two, but only when typing after the comma with nothing selected.
        ' Backspace and code 24 still pass, so removing digits stays possible.
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionLength = 0 And sender.SelectionStart > sender.Text.IndexOf(",") And KeyAscii <> 24 And KeyAscii <> 8 Then
                KeyAscii = 0
            End If
        End If
        ' Allows only one separator; an existing comma is always past position 0, because of the
        ' rule above.
        If KeyAscii = Asc(",") And sender.Text.IndexOf(",") > 0 Then
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)
    End Sub
    ''' <summary>
    ''' Undoes the yellow highlight set on GotFocus.
    ''' </summary>
    Private Sub timpo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cost11.LostFocus
        sender.backcolor = Color.White
        If sender.text.trim <> "" Then
            ' A zero amount, or text that is not a number, empties the field instead of showing a
            ' zero currency value.
            If Not IsNumeric(sender.text) OrElse CDbl(sender.text) = 0 Then
                sender.text = ""
            Else
                sender.text = CDbl(sender.text).ToString("C")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns the currency text from LostFocus back into a plain number through CDbl, then selects
    ''' everything so typing replaces it.
    ''' </summary>
    Private Sub costo1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cost11.GotFocus
        If sender.text.trim <> "" Then
            sender.text = CDbl(sender.text)
        End If
        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.text.length
    End Sub
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Portale.ShowDialog(Me)
    End Sub
    Private Sub CodCan_LostFocus(sender As Object, e As EventArgs)
        sender.backcolor = Color.White
    End Sub
    ''' <summary>
    ''' domanda records unsaved edits; iscrizione_Shown clears it after loading.
    ''' </summary>
    Private Sub propat_TextChanged(sender As Object, e As EventArgs) Handles propat.TextChanged
        domanda = True
    End Sub
    Private Sub Nom_TextChanged(sender As Object, e As EventArgs) Handles luogodoc.TextChanged, Ndoc.TextChanged, Ntel2.TextChanged, Ntel1.TextChanged, Dtel2.TextChanged, Dtel1.TextChanged, NCIVR.TextChanged, Indr.TextChanged, Topr.TextChanged, Capr.TextChanged, Locr.TextChanged, Codf.TextChanged, Loce.TextChanged, SiglaEst.TextChanged, Locn.TextChanged, Nom.TextChanged, cog.TextChanged, tPatPoss.TextChanged, locna3.TextChanged, locna2.TextChanged, locna1.TextChanged, npatposs.TextChanged
        domanda = True
    End Sub
    ''' <summary>
    ''' Enter in a place field is swallowed, so no beep or newline occurs, and that field goes to
    ''' LOCN_Validaloca.
    ''' </summary>
    Private Sub Locn_KeyDown(sender As Object, e As KeyEventArgs) Handles Locr.KeyDown, Locn.KeyDown, locna3.KeyDown, locna2.KeyDown, locna1.KeyDown

        If e.KeyCode = Keys.Return Then
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)
        End If
    End Sub
    Private Sub PROVN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PROVR.SelectedIndexChanged, PROVN.SelectedIndexChanged
        domanda = True
    End Sub
    ''' <summary>
    ''' A nonempty messag is shown in msgeca, and then the form is disposed. Clearing both flags
    ''' after display means values loaded before showing do not count as user edits.
    ''' </summary>
    Private Sub iscrizione_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        End If
        domanda = False
        savevariaz = False
    End Sub

    ''' <summary>
    ''' Restores the protocol number, dates and register number from their label copies. Blank
    ''' copies are skipped, so existing values stay. It then hides the edit controls and re-enables
    ''' the groups and every button on BASE. Finally it restores the colours and swaps the modify
    ''' and confirm buttons back.
    ''' </summary>
    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        propat.Text = lpropat.Text
        If ldatemi.Text <> "" Then
            datemi.MyDate.Text = ldatemi.Text
        End If
        If lnreg.Text.Trim <> "" Then
            nreg.Text = lnreg.Text
        End If
        If ldatreg.Text.Trim <> "" Then
            datreg.MyDate.Text = ldatreg.Text
        End If
        btnAnnulla.Visible = False
        propat.Visible = False
        datemi.Visible = False
        datreg.Visible = False
        nreg.Visible = False
        autoscuola.Enabled = True
        AnaRes.Enabled = True
        Groupdocum.Enabled = True
        GroupScans.Enabled = True
        GroupGuiAcc.Enabled = True
        For Each c As Button In BASE.Controls.OfType(Of Button)()
            c.Enabled = True
        Next
        GroupGA.ForeColor = Color.Yellow
        GroupGA.BackColor = Color.Navy
        Label216.ForeColor = Color.White
        Label217.ForeColor = Color.White
        Label234.ForeColor = Color.White
        Label233.ForeColor = Color.White
        btmModProt.Visible = True
        BtmConfProt.Visible = False
    End Sub
    ''' <summary>
    ''' Itipdoc holds the last validated index, so a real type change flags an edit and recomputes
    ''' the document place.
    ''' </summary>
    Private Sub tipdoc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tipdoc.Validated
        If Me.Itipdoc <> Me.tipdoc.SelectedIndex Then
            domanda = True
            If Trim(Ndoc.Text) <> "" Then
                Me.luogodoc.Text = calcololuogo(CStr(Me.tipdoc.SelectedItem), Me.Ndoc.Text, Me.rildoc.MyDate.Text, Me.luogodoc.Text)
            End If
        End If
        Itipdoc = tipdoc.SelectedIndex
        If Me.tipdoc.SelectedItem = "PATENTE DI GUIDA" Then
            ' This copy rule also appears in three other handlers. A driving-licence document
            ' fills the held-licence fields only when the licence number is empty or already equal
            ' to the document number. "  /  /    " is the empty date mask, so blank dates are
            ' never copied.
            If Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
                Me.npatposs.Text = Ndoc.Text
                If rildoc.MyDate.Text <> "  /  /    " Then Me.emiss.MyDate.Text = Me.rildoc.MyDate.Text
                If luogodoc.Text.Trim <> "" Then Me.luogo.Text = Me.luogodoc.Text
                If Me.scaddoc.MyDate.Text <> "  /  /    " Then Me.scad.MyDate.Text = Me.scaddoc.MyDate.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' A failed check cancels validation and keeps focus in the number field.
    ''' </summary>
    Private Sub Ndoc_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ndoc.Validating
        If Ndoc_Validated(sender) = False Then e.Cancel = True
    End Sub
    ''' <summary>
    ''' Driving-licence numbers shorter than 9 characters after trimming are rejected; for example,
    ''' "AB12345" has 7. The document place is recomputed whether the check passes or fails.
    ''' </summary>
    Private Function Ndoc_Validated(ByVal sender As Object) As Boolean
        Dim conferma As Boolean = True
        If Me.tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            If Len(Trim(Ndoc.Text)) < 9 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.")
                conferma = False
            ElseIf Me.tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
                Me.npatposs.Text = Ndoc.Text
                If rildoc.MyDate.Text <> "  /  /    " Then Me.emiss.MyDate.Text = Me.rildoc.MyDate.Text
                If luogodoc.Text.Trim <> "" Then Me.luogo.Text = Me.luogodoc.Text
                If Me.scaddoc.MyDate.Text <> "  /  /    " Then Me.scad.MyDate.Text = Me.scaddoc.MyDate.Text
            End If
        End If
        Me.luogodoc.Text = calcololuogo(CStr(Me.tipdoc.SelectedItem), Me.Ndoc.Text, Me.rildoc.MyDate.Text, Me.luogodoc.Text)
        Return conferma
    End Function
    Private Sub rildoc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles rildoc.Validated
        If Trim(Ndoc.Text) <> "" Then
            Me.luogodoc.Text = calcololuogo(CStr(Me.tipdoc.SelectedItem), Me.Ndoc.Text, Me.rildoc.MyDate.Text, Me.luogodoc.Text)
        End If
        If Me.tipdoc.SelectedItem = "PATENTE DI GUIDA" Then
            If Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
                Me.npatposs.Text = Ndoc.Text
                If rildoc.MyDate.Text <> "  /  /    " Then Me.emiss.MyDate.Text = Me.rildoc.MyDate.Text
                If luogodoc.Text.Trim <> "" Then Me.luogo.Text = Me.luogodoc.Text
                If Me.scaddoc.MyDate.Text <> "  /  /    " Then Me.scad.MyDate.Text = Me.scaddoc.MyDate.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' Also runs on luogo's own validation, so a hand-typed licence place is replaced by
    ''' calcololuogo2's result whenever a licence number exists.
    ''' </summary>
    Private Sub emiss_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles emiss.Validated, luogo.Validated
        If Trim(npatposs.Text) <> "" Then
            Me.luogo.Text = calcololuogo2(Me.npatposs.Text, Me.emiss.MyDate.Text)
        End If
    End Sub
    Private Sub Npatposs_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles npatposs.Validating
        If Npatposs_Validated(sender) = False Then e.Cancel = True
    End Sub
    ''' <summary>
    ''' Same 9-character rule as the document number. The place is recomputed even when the number
    ''' is rejected.
    ''' </summary>
    Private Function Npatposs_Validated(ByVal sender As Object) As Boolean
        Dim conferma As Boolean = True
        If npatposs.Text.Trim <> "" Then
            If Len(Trim(npatposs.Text)) < 9 Then
                MsgBox("Attenzione. Il numero Patente digitato non è valido.")
                conferma = False
            End If
            Me.luogo.Text = calcololuogo2(Me.npatposs.Text, Me.emiss.MyDate.Text)
        End If
        Return conferma
    End Function
    Private Sub scaddoc_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles scaddoc.Validated
        If Me.tipdoc.SelectedItem = "PATENTE DI GUIDA" Then
            If Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
                Me.npatposs.Text = Ndoc.Text
                If rildoc.MyDate.Text <> "  /  /    " Then Me.emiss.MyDate.Text = Me.rildoc.MyDate.Text
                If luogodoc.Text.Trim <> "" Then Me.luogo.Text = Me.luogodoc.Text
                If Me.scaddoc.MyDate.Text <> "  /  /    " Then Me.scad.MyDate.Text = Me.scaddoc.MyDate.Text
            End If
        End If
    End Sub
    Private Sub btnVediAnnot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVediAnnot.Click
        Annoteadatt.ShowDialog()
    End Sub
    Private Sub propat_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles propat.MouseClick
        ' Places the caret at the very start when the field is empty.
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub
    Private Sub iscrGUIACC_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Errors are ignored, so one failing form does not stop the others from being shown and
        ' restored.
        On Error Resume Next


        Dim F As Form
        For Each F In Application.OpenForms

            F.Visible = True
            F.WindowState = System.Windows.Forms.FormWindowState.Normal
        Next
    End Sub
    ''' <summary>
    ''' A saved candidate (code above 0) opens the payments list. codicecandidatoricerca is set only
    ''' while that dialog is open and then reset to 0. Otherwise the first-payment dialog is
    ''' prefilled from the *old fields on this form.
    ''' </summary>
    Private Sub Button4_Click_2(sender As Object, e As EventArgs) Handles btnAcc.Click
        If CInt(codicecandidato.Text) > 0 Then
            codicecandidatoricerca = CInt(codicecandidato.Text)
            acconti.lcognome.Text = cog.Text
            acconti.lnome.Text = Nom.Text
            If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
            If datiscr.MyDate.Text <> "  /  /    " Then acconti.ldatareg.Text = datiscr.MyDate.Text
            acconti.ltipoiscr.Text = Me.tipoiscr.SelectedItem
            acconti.ShowDialog()
            codicecandidatoricerca = 0

        Else
            ' Only a positive amount is carried over, formatted as currency.
            If impoold.Text.Trim <> "" AndAlso CDbl(impoold.Text) > 0 Then
                firstAcco.timpo.Text = CDbl(impoold.Text).ToString("C")
            End If
            firstAcco.dataacc.MyDate.Text = dataaccold.MyDate.Text

            firstAcco.cmbCausali.SelectedIndex = cmbCausaliCod.SelectedIndex
            firstAcco.txtCausale.Text = txtCausale.Text

            firstAcco.ShowDialog(Me)
        End If
    End Sub
    ''' <summary>
    ''' Both pairs share this handler, so each call refreshes both. Checking "yes" unchecks "no",
    ''' whose own handler then turns it back to yellow. Green means yes, red means no, and yellow
    ''' means unset.
    ''' </summary>
    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb2ok.CheckedChanged, privCb1ok.CheckedChanged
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
    Private Sub privCb1no_CheckedChanged(sender As Object, e As EventArgs) Handles privCb2no.CheckedChanged, privCb1no.CheckedChanged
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
        ' The printer chosen in the dialog is applied to the document before printing. The pages
        ' are produced by the PrintPage handler below.
        If finestrastampa.ShowDialog = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub
    Private Sub documentodastampare_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' The notice is drawn by informativa, which receives the page arguments and this form.
        e = informativa(e, Me)
    End Sub
    Private Sub MostraRegistri_Click(sender As Object, e As EventArgs) Handles MostraRegistri.Click
        ' tipo is set before showing so the register viewer opens on licence achievements.
        VisRegistro.tipo.Text = "Conseguimenti Patente"
        VisRegistro.ShowDialog(Me)
    End Sub

    Private Sub cost10_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub panel51_Paint(sender As Object, e As PaintEventArgs)

    End Sub
End Class
