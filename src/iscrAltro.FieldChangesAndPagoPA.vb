' Event handlers for a registration form: a currency entry box, place-name lookup on Enter, change
' tracking, foreign-state code filling, PagoPA payment-request view and delete, diacritic input,
' and the button layout for the provisional-permit request. Most handlers set the shared domanda
' flag whenever a field, date or combo changes. Lookup tables and PagoPA calls take the combo
' index minus one, because entry 0 of each combo means "none selected". The long-running PagoPA
' calls disable BASE and show the attesa panel for their duration.
Imports System.Data.OleDb
Imports System.Drawing.Text
Imports System.Security.Permissions
Imports Newtonsoft.Json
Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to these controls.
    ''' </summary>
    Public WithEvents idRichPA As MyTextBox
    Public WithEvents diacritico As System.Windows.Forms.CheckBox
    Public WithEvents ppProt As System.Windows.Forms.MaskedTextBox
    Public WithEvents ppStato As System.Windows.Forms.ComboBox


    ''' <summary>
    ''' Filters keys for a signed amount with at most two decimals. A rejected key is expressed by
    ''' setting KeyAscii to 0, which is written back into e.KeyChar at the end. Digits, '-', ',',
    ''' '.', backspace (8) and code 24 pass the first checks, and anything above '9' is rejected.
    ''' </summary>
    Private Sub cost1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cost11.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If e.KeyChar <> "-" And KeyAscii < 48 And KeyAscii <> 24 And KeyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
            KeyAscii = 0
        Else
            If KeyAscii > 57 Then
                KeyAscii = 0
            End If
        End If
        ' A typed point is turned into a comma, so both keys enter the decimal separator.
        If e.KeyChar = "." Then
            KeyAscii = Asc(",")
        End If
        '(carattere='-') no primo('-') non zero o più volte
        If (sender.TextLength = 0 And KeyAscii = 44) Or (sender.SelectionStart = 0 And KeyAscii = 44) Then KeyAscii = 0
        ' A minus is accepted only as the first character of an empty box.
        If (sender.TextLength > 0 And e.KeyChar = "-") Or (sender.SelectionStart > 0 And e.KeyChar = "-") Then KeyAscii = 0
        If e.KeyChar = "-" And sender.Text.IndexOf("-") > 0 Then KeyAscii = 0
        'SE ci sono piu di 2 numeri dopo la virgola (carattere=è un numero() solo se non ci sono numeri dopo la virgola quindi del cursore.
        If sender.Text.Length > 3 And sender.Text.IndexOf(",") > 0 Then
            ' Caps decimals at two. With "12,34" and the caret at the end, the part from the comma
            ' is ",34", which has length 3, so typing '5' is refused. "1,2" has length 3, is not
            ' longer than 3, and still takes a digit. Backspace, code 24 and typing over a
            ' selection are not blocked.
            If sender.Text.Substring(sender.Text.IndexOf(",")).Length > 2 And sender.SelectionLength = 0 And sender.SelectionStart > sender.Text.IndexOf(",") And KeyAscii <> 24 And KeyAscii <> 8 Then KeyAscii = 0
        End If
        ' A second comma is refused. A comma at position 0 cannot exist because of the earlier
        ' rule.
        If KeyAscii = 44 And sender.Text.IndexOf(",") > 0 Then KeyAscii = 0


        e.KeyChar = Chr(KeyAscii)
    End Sub

    ''' <summary>
    ''' On leaving the box, the white background is restored and the text is shown as currency in
    ''' the current culture. For example, 1234,5 becomes the culture's currency form, and a zero
    ''' value empties the box.
    ''' </summary>
    Private Sub timpo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cost11.LostFocus
        sender.backcolor = Color.White
        If sender.text.trim <> "" Then
            If CDbl(sender.text) = 0 Then sender.text = "" Else sender.text = CDbl(sender.text).ToString("C")
        End If
    End Sub
    ''' <summary>
    ''' Enter runs the place validation for whichever of Locn or Locr raised the event.
    ''' SuppressKeyPress stops the key from reaching the text box.
    ''' </summary>
    Private Sub Locn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown
        If e.KeyCode = 13 Then
            e.SuppressKeyPress = True
            LOCN_Validaloca(sender)
        End If
    End Sub
    ''' <summary>
    ''' Any edit to these personal-data boxes sets domanda.
    ''' </summary>
    Private Sub Nom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nom.TextChanged, cog.TextChanged, luogo.TextChanged, Topr.TextChanged,
            Indr.TextChanged, Capr.TextChanged, Locr.TextChanged, NCIVR.TextChanged, Dtel1.TextChanged, Ntel1.TextChanged, Dtel2.TextChanged, Ntel2.TextChanged, npatposs.TextChanged, Locn.TextChanged,
                                                 SiglaEst.TextChanged, Codf.TextChanged, Cittadi.TextChanged, Loce.TextChanged
        domanda = True
        If sender.name = "cost11" Or sender.name = "moti11" Then
            savevariaz = True
        End If
    End Sub
    ''' <summary>
    ''' SESSO maps "UOMO" to M and "DONNA" to F, and the placeholder at index 0 clears SEX. The
    ''' other combos in the Handles list only set domanda.
    ''' </summary>
    Private Sub codautos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SESSO.SelectedIndexChanged, PROVR.SelectedIndexChanged, PROVN.SelectedIndexChanged, codautos.SelectedIndexChanged, tipCQC.SelectedIndexChanged
        domanda = True
        If sender.name = "SESSO" Then
            If SESSO.SelectedItem = "UOMO" Then SEX = "M"
            If SESSO.SelectedItem = "DONNA" Then SEX = "F"
            If SESSO.SelectedIndex = 0 Then SEX = ""
        End If

        If sender.name = "STAEST" Then
            If STAEST.SelectedIndex > 0 Then
                If Locn.Text.Trim = "" Then PROVN.SelectedIndex = 0
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            Else
                SiglaEst.Text = "" : CODCODF.Text = ""
            End If
        End If
    End Sub
    Private Sub datiscr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emiss.TextChanged, scad.TextChanged, datiscr.TextChanged, datn.TextChanged,
            dataB.TextChanged, dataC.TextChanged,
                dataD.TextChanged, dataB1.TextChanged, dataC1.TextChanged, dataD1.TextChanged, dataBE.TextChanged, dataCE.TextChanged, dataDE.TextChanged, dataD1E.TextChanged, dataA.TextChanged, dataA2.TextChanged,
                dataA1.TextChanged, dataAM.TextChanged, emissP.TextChanged, scadP.TextChanged, emissM.TextChanged, scadM.TextChanged, dataC1E.TextChanged
        domanda = True
    End Sub

    ''' <summary>
    ''' The foreign-state abbreviation and code are filled only while the birth place Locn is blank.
    ''' In that case the birth province is reset to the placeholder. If STAEST is at index 3, row 2
    ''' of frmmenu.Desteri supplies both values.
    ''' </summary>
    Private Sub STAEST_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True

        If Trim(Locn.Text) = "" Then
            PROVN.SelectedIndex = 0
            If STAEST.SelectedIndex = 0 Then
                SiglaEst.Text = ""
                CODCODF.Text = ""
            Else
                SiglaEst.Text = frmmenu.Desteri("sigla", STAEST.SelectedIndex - 1).Value.ToString
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shows the details of the payment request whose id is in idRichPA. The driving-school code
    ''' must be chosen first. DoEvents lets attesa paint before BASE is disabled for the call.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles btnShowPa.Click
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
            Else
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()
                BASE.Enabled = False
                showdettIUV(idRichPA.Text.Trim, (codautos.SelectedIndex - 1))
                BASE.Enabled = True
                attesa.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the linked payment request only on an explicit Yes; No and Cancel both do nothing.
    ''' The form itself and "0" are passed along with the request id and school index.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If idRichPA.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
            Else
                If MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                    BASE.Enabled = False
                    attesa.BringToFront()
                    attesa.Visible = True
                    Application.DoEvents()
                    eliminapagopaPRA(idRichPA.Text.Trim, (codautos.SelectedIndex - 1), Me, "0")
                    attesa.Visible = False
                    BASE.Enabled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the title label from the registration type. Only "PERMESSO INTERNAZIONALE" also shows
    ''' the PagoPA panel and the BtnSalCred button.
    ''' </summary>
    Private Sub TIPOISCR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TIPOISCR.SelectedIndexChanged

        If TIPOISCR.SelectedIndex = 0 Or TIPOISCR.SelectedItem = "ARCHIVIO DATI" Then labTitolo.Text = ""
        If TIPOISCR.SelectedItem = "PERMESSO INTERNAZIONALE" Then
            panPagopa.Visible = True
            BtnSalCred.Visible = True
            labTitolo.Text = "PERMESSO INTERNAZIONE DI GUIDA"
        End If
        If TIPOISCR.SelectedItem = "PERMESSO PROVV. DI GUIDA" Then labTitolo.Text = "PERMESSO PROVVISORIO DI GUIDA"
        If TIPOISCR.SelectedItem = "ESERCITAZIONE GUIDA" Then labTitolo.Text = "ESERCITAZIONI DI GUIDA"

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles btnTS.Click
        ScanReadervb.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The picture next to the checkbox is visible exactly while diacritic input is enabled.
    ''' </summary>
    Private Sub diaCri_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked Then picDiacri.Visible = True Else picDiacri.Visible = False
    End Sub


    Private Sub picDiacri_Click(sender As System.Object, e As System.EventArgs) Handles picDiacri.Click
        ' Clicking the picture flips the checkbox, which in turn hides or shows the picture.
        If diacritico.Checked Then diacritico.Checked = False Else diacritico.Checked = True
    End Sub

    Private Sub cDia_Click(sender As System.Object, e As System.EventArgs) Handles cDia.Click, nDia.Click
        If diacritico.Checked Then
            BASE.Enabled = False
            ' The dialog receives the name of the clicked button through its Tag, so it can tell
            ' cDia and nDia apart.
            diacritici.Tag = sender.name
            diacritici.ShowDialog(Me)
            BASE.Enabled = True
        Else
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.")
        End If

    End Sub

    ''' <summary>
    ''' Register-number boxes accept only digits and backspace. Every other key is marked handled
    ''' and discarded.
    ''' </summary>
    Private Sub nreg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nreg.KeyPress, nregpp.KeyPress

        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If

    End Sub

    Private Sub MostraRegistri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostraRegistri.Click, Button8.Click
        ' The register viewer's tipo box is set before the modal opens, so it shows the
        ' "Incarichi" register.
        VisRegistro.tipo.Text = "Incarichi"
        VisRegistro.ShowDialog(Me)
    End Sub

    Private Sub CodCan_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = Color.White
    End Sub


    ''' <summary>
    ''' Highlights the focused box and selects its whole text, since MaxLength is at least the text
    ''' length. CodCan_LostFocus restores the white background.
    ''' </summary>
    Private Sub propat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        sender.SelectionLength = sender.MaxLength
    End Sub

    Private Sub CodCan_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Clicking into an empty box puts the caret at the start.
        If sender.text.trim = "" Then sender.Select(0, 0)
    End Sub

    Private Sub ppStato_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ppStato.SelectedIndexChanged
        ' The buttons are rebuilt only once caricato is True. Changes made to ppStato while it is
        ' False leave the layout alone.
        If caricato Then checkpulsantiPP()
    End Sub

    ''' <summary>
    ''' Hides every provisional-permit action first and then shows the ones that fit the protocol
    ''' and state. A blank protocol allows only sending, with its check picture and print option. A
    ''' protocol of 1 to 8 characters shows nothing. Longer protocols depend on ppStato. For
    ''' example, "123456789" with state "INSERITA" shows modify, cancel, reprint and view.
    ''' </summary>
    Private Sub checkpulsantiPP()
        domanda = True
        btnRiPagPP.Visible = False : btnInviappg.Visible = False : btnModppg.Visible = False : btnVisPPG.Visible = False : btnCancPPG.Visible = False : btnRistampaPPG.Visible = False : picunCheckppg.Visible = False
        picCheckppg.Visible = False : cbStampaPM.Visible = False
        If ppProt.Text.Trim = "" Then btnInviappg.Visible = True : picCheckppg.Visible = True : cbStampaPM.Visible = True
        If ppProt.Text.Trim.Length > 8 Then
            If ppStato.SelectedItem = "PAGAMENTO DA RIPETERE" Then
                btnRiPagPP.Visible = True
                btnCancPPG.Visible = True : btnVisPPG.Visible = True
            End If
            ' A cancelled request can be sent again and also viewed.
            If ppStato.SelectedItem = "ANNULLATA" Or ppStato.SelectedItem = "ANNULLATO DA UP" Then
                btnInviappg.Visible = True : picCheckppg.Visible = True : cbStampaPM.Visible = True : btnVisPPG.Visible = True
            End If
            If ppStato.SelectedItem = "INSERITA" Then
                btnModppg.Visible = True
                btnCancPPG.Visible = True : btnRistampaPPG.Visible = True : btnVisPPG.Visible = True
            End If
        End If
    End Sub

End Class
