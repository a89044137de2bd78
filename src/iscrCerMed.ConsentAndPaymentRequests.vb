' Handles the events of a candidate enrolment form for a medical certificate. It validates the
' identity document and copies a driving licence number into the licence field. It keeps paired
' consent checkboxes mutually exclusive, toggles the special-character and AIRE options, and
' prints an information notice. It also drives pagoPA operations: balance check, IUV detail,
' deleting a request and opening the payment dialog. Every remote action first requires a
' driving-school choice in codautos, whose index minus one selects the per-school token. While a
' call runs, BASE is disabled and the attesa overlay is shown.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports Newtonsoft.Json
Imports iTextSharp.text.pdf


Partial Public Class iscrCerMed
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Request identifier used, once trimmed, by the IUV detail, deletion and payment handlers;
    ''' when it is blank the detail and deletion buttons do nothing.
    ''' </summary>
    Public WithEvents cmIdRich As MyTextBox
    ''' <summary>
    ''' When checked, Nom and cog accept mixed case, picDiacri is shown, and the diacritici dialog
    ''' may be opened.
    ''' </summary>
    Public WithEvents diacritico As CheckBox
    Public WithEvents aire As CheckBox

    ''' <summary>
    ''' Recomputes luogodoc only when a document number exists, passing the current place so
    ''' calcololuogo can use it.
    ''' </summary>
    Private Sub rildoc_Validated(sender As Object, e As EventArgs) Handles rildoc.Validated

        If Trim(Ndoc.Text) <> "" Then
            luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
        End If

        ' Copies the document number into npatposs only for a driving licence, and only when
        ' npatposs is blank or already holds the same number, so a different licence number typed
        ' by the user is kept.
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
            npatposs.Text = Ndoc.Text
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when called. It returns True for a blank field or one
    ''' with at least 9 trimmed characters; for example "AB12345" has 7, which shows the warning and
    ''' returns False.
    ''' </summary>
    Private Function Npatposs_Validated(sender As Object) As Boolean
        ' validazione
        Npatposs_Validated = True
        If npatposs.Text.Trim <> "" Then
            If Len(Trim(npatposs.Text)) < 9 Then
                MsgBox("Attenzione. Il numero Patente digitato non è valido.")
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Applies the same copy rule as rildoc_Validated, so leaving either date field syncs the
    ''' licence number.
    ''' </summary>
    Private Sub scaddoc_Validated(sender As Object, e As EventArgs) Handles scaddoc.Validated
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
            npatposs.Text = Ndoc.Text
        End If
    End Sub

    ''' <summary>
    ''' Late-bound through sender: highlights the field and selects its text from the start.
    ''' </summary>
    Private Sub propat_GotFocus(sender As Object, e As EventArgs) Handles propat.GotFocus
        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0

        sender.SelectionLength = sender.MaxLength

    End Sub

    ''' <summary>
    ''' On an empty field the caret is placed at position 0, with no selection.
    ''' </summary>
    Private Sub CodCan_MouseClick(sender As Object, e As MouseEventArgs) Handles propat.MouseClick
        If sender.text.trim = "" Then
            sender.Select(0, 0)

        End If
    End Sub



    ''' <summary>
    ''' With On Error Resume Next, a failure on one form is skipped and the loop moves on, so every
    ''' open form still gets restored to visible, normal size when this form activates.
    ''' </summary>
    Private Sub iscrRinnovo_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' sistema le finestre aperte nella giusta dimensione
        On Error Resume Next
        For Each f As Form In Application.OpenForms
            f.Visible = True
            f.WindowState = FormWindowState.Normal
        Next
    End Sub

    ''' <summary>
    ''' Serves both "ok" boxes and re-evaluates both pairs whatever the sender. Checking an "ok" box
    ''' unchecks its "no" partner, which fires privCb1no_CheckedChanged. That handler only recolours
    ''' unchecked boxes, so the two handlers do not loop. Colours: green yes, red no, yellow unset.
    ''' </summary>
    Private Sub privCb1ok_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1ok.CheckedChanged, privCb2ok.CheckedChanged
        If privCb1ok.Checked = True Then
            privCb1ok.ForeColor = Color.LawnGreen
            privCb1no.Checked = False
        Else
            privCb1ok.ForeColor = Color.Yellow
        End If

        If privCb2ok.Checked = True Then
            privCb2ok.ForeColor = Color.LawnGreen
            privCb2no.Checked = False
        Else
            privCb2ok.ForeColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the "ok" handler: a checked "no" box turns red and unchecks its "ok" partner.
    ''' </summary>
    Private Sub privCb1no_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged, privCb2no.CheckedChanged
        If privCb1no.Checked = True Then
            privCb1no.ForeColor = Color.Red
            privCb1ok.Checked = False
        Else
            privCb1no.ForeColor = Color.Yellow
        End If

        If privCb2no.Checked = True Then
            privCb2no.ForeColor = Color.Red
            privCb2ok.Checked = False
        Else
            privCb2no.ForeColor = Color.Yellow
        End If
    End Sub


    ''' <summary>
    ''' The chosen printer settings are copied to the document before Print, which raises PrintPage
    ''' for each page.
    ''' </summary>
    Private Sub BtnNotaInf_Click(sender As Object, e As EventArgs) Handles BtnNotaInf.Click
        ' procedura di stampa

        If finestrastampa.ShowDialog() = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare

            finestrastampa.Document.Print()

        End If

    End Sub

    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        ' Page drawing is delegated to informativa, which receives the page arguments and this
        ' form.
        e = informativa(e, Me)

    End Sub

    Private Sub cbElimAM_CheckedChanged(sender As Object, e As EventArgs) Handles cbElimA.CheckedChanged, cbElimAM.CheckedChanged
        ' Any change, checking or unchecking, sets the domanda flag.
        domanda = True
        If sender.Checked = True Then
            sender.ForeColor = Color.Red
        Else
            sender.ForeColor = Color.White
        End If

    End Sub


    Private Sub btnVediAnnot_Click(sender As Object, e As EventArgs) Handles btnVediAnnot.Click

        Annoteadatt.ShowDialog()


    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub btnDettIUV_Click(sender As Object, e As EventArgs) Handles btnDettIUV.Click
        If cmIdRich.Text.Trim <> "" Then
            ' Index 0 of codautos is the placeholder entry, so the school index is SelectedIndex -
            ' 1; for example entry 3 maps to school 2.
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If

            attesa.BringToFront()
            attesa.Visible = True
            ' DoEvents lets the overlay paint before the synchronous call blocks the UI thread.
            Application.DoEvents()
            BASE.Enabled = False
            showdettIUV(cmIdRich.Text.Trim, codautos.SelectedIndex - 1)
            BASE.Enabled = True
            attesa.Visible = False
        End If
    End Sub

    Private Sub btnStampaAvv_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If cmIdRich.Text.Trim <> "" Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
                Exit Sub
            End If

            Dim risposta = MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", MsgBoxStyle.YesNoCancel)

            ' Only Yes proceeds; No and Cancel leave the request untouched.
            If risposta = MsgBoxResult.Yes Then

                BASE.Enabled = False
                attesa.BringToFront()
                attesa.Visible = True
                Application.DoEvents()

                ' The form is passed along so the deletion routine can act on it.
                eliminapagopaCM(cmIdRich.Text.Trim, codautos.SelectedIndex - 1, Me)
                attesa.Visible = False
                BASE.Enabled = True
            End If
        End If

    End Sub

    Private Sub Locv_TextChanged(sender As Object, e As EventArgs) Handles Locv.TextChanged

    End Sub

    Private Sub btnTS_Click(sender As Object, e As EventArgs) Handles btnTS.Click
        ' Opens the scanner reader dialog modally, owned by this form.
        ScanReadervb.ShowDialog(Me)
    End Sub


    Private Sub diaCri_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked = True Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Flipping the checkbox fires diaCri_CheckedChanged, which keeps the picture's visibility in
    ''' step.
    ''' </summary>
    Private Sub picDiacri_Click(sender As Object, e As EventArgs) Handles picDiacri.Click

        If diacritico.Checked = True Then
            diacritico.Checked = False
        Else
            diacritico.Checked = True

        End If

    End Sub

    Private Sub cDia_Click(sender As Object, e As EventArgs) Handles cDia.Click, nDia.Click

        ' Special characters are only offered while diacritico is checked.
        If diacritico.Checked <> True Then
            MsgBox("Per inserire caratteri speciali selezionare l'apposita casella.")
            Exit Sub

        End If

        BASE.Enabled = False
        ' The clicked button's name goes into Tag so the dialog can tell which field (cDia or
        ' nDia) asked for it.
        diacritici.Tag = sender.name
        diacritici.ShowDialog(Me)
        BASE.Enabled = True

    End Sub

    ''' <summary>
    ''' Checked shows picAire and a green caption; unchecked hides the picture and restores white.
    ''' </summary>
    Private Sub aire_CheckedChanged(sender As Object, e As EventArgs) Handles aire.CheckedChanged
        If aire.Checked = True Then
            picAire.Visible = True
            aire.ForeColor = Color.LightGreen
        Else
            picAire.Visible = False
            aire.ForeColor = Color.White

        End If

    End Sub

    Private Sub picAire_Click(sender As Object, e As EventArgs) Handles picAire.Click

        If aire.Checked = True Then
            aire.Checked = False
        Else
            aire.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Casing is reset on every key press from diacritico: normal case when checked, otherwise
    ''' upper case.
    ''' </summary>
    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Nom.KeyPress, cog.KeyPress
        If diacritico.Checked = True Then
            sender.CharacterCasing = CharacterCasing.Normal
        Else
            sender.CharacterCasing = CharacterCasing.Upper

        End If
    End Sub


    Private Async Sub Button4_Click(sender As Object, e As EventArgs) Handles BtnSalCred.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Exit Sub
        End If


        BASE.Enabled = False
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        ' controllo scadenza del token
        If scadtoken(codautos.SelectedIndex - 1) < Now Then
            Dim risgen = Await generatokenpagopa(codautos.SelectedIndex - 1)
            If risgen = "KO" Then
                attesa.Visible = False
                BASE.Enabled = True

                Exit Sub
            End If
        End If

        Dim risk As New JsonPost
        Dim rispostaJson As String = ""
        Dim contR As String = ""
        Dim cosaprendere As String = ""

        ' The MCTC practice code is DX18 for TRENTO and CX22 for every other tipTap value.
        If tipTap = "TRENTO" Then
            cosaprendere = "DX18"

        Else
            cosaprendere = "CX22"

        End If

        Try
            risk = New JsonPost(My.Settings.urlpagopa)

            ' The balance query combines the practice code with codTap and uses the selected
            ' school's token.
            rispostaJson = risk.getDatapago("pagamenti/sh/v1/cassetto/saldo?codiceTipoPraticaMctc=" & cosaprendere & "&codiceTipoTariffario=" & codTap, pagoToken(codautos.SelectedIndex - 1))

        Catch ex As Exception
            contR = "Errore durante l'invio della richiesta :" & ex.Message
        End Try
        ' Runs whether or not the request threw, since it sits after the Try block.
        risk.Dispose()
        attesa.Visible = False
        If contR = "" Then
            ' An empty reply with no exception ends silently, with no message.
            If rispostaJson = "" Then
                BASE.Enabled = True
                Exit Sub
            End If

            ' InStr returns a position, so any non-zero match counts as True; replies without
            ' "ESITO" (any case) are shown raw as unexpected.
            If InStr(rispostaJson.ToUpper, "ESITO") Then

                ' The JSON is turned into XML under a "root" element so the first codice,
                ' descrizione and risultato nodes can be read by tag name. If codice is neither KO
                ' nor OK, contR stays empty and nothing is shown.
                Dim xmlDoc As Xml.XmlDocument = JsonConvert.DeserializeXmlNode(rispostaJson, "root")
                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "KO" Then
                    contR = "La richiesta non è andata a buon fine." & vbLf & "'" & xmlDoc.GetElementsByTagName("descrizione").Item(0).InnerText & "'"

                End If
                If xmlDoc.GetElementsByTagName("codice").Item(0).InnerText = "OK" Then
                    If xmlDoc.GetElementsByTagName("risultato").Count > 0 Then
                        ' SICILIA uses the S019 tribute label; every other tipTap uses N019.
                        If tipTap = "SICILIA" Then
                            contR = "I crediti pagoPA disponibile per :" & vbLf & "S019 - IMPOSTA DI BOLLO" & vbLf & "ammontano a " & xmlDoc.GetElementsByTagName("risultato").Item(0).InnerText & " ."

                        Else
                            contR = "I crediti pagoPA disponibile per :" & vbLf & "N019 - IMPOSTA DI BOLLO" & vbLf & "ammontano a " & xmlDoc.GetElementsByTagName("risultato").Item(0).InnerText & " ."

                        End If

                    End If
                End If

            Else
                contR = "Il sistema di pagamento ha restituito un messaggio inaspettato." & vbLf & rispostaJson

            End If
        End If

        ' Only a non-empty message opens msgeca.
        If contR <> "" Then
            msgeca.avviso.Text = contR
            msgeca.ShowDialog()
        End If

        BASE.Enabled = True


    End Sub

    Private Async Sub btnGenIUVmedico_Click(sender As Object, e As EventArgs) Handles btnGenIUVmedico.Click

        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
            Exit Sub
        End If

        ' richiedi pagamento  (CM)

        If cmIdRich.Text.Trim <> "" Then 'inserisci per recuperare i dati da pagamento pagoPA
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            BASE.Enabled = False
            Dim risp As String = Await recxpagare(cmIdRich.Text.Trim, "", codautos.SelectedIndex - 1, "S")

            BASE.Enabled = True
            attesa.Visible = False


            satispay.cbEleTrib.Items.Add(cmIdRich.Text & "- (" & satispay.txtTrib.Text & ")")

        End If

        If codicecandidato.Text <> "" Then
            satispay.codautos.Tag = codicecandidato.Text

        Else
            satispay.codautos.Tag = 0
        End If

        ' Each known tipTap adds one tribute label and one practice code; TRENTO gets DX18 and the
        ' other three get CX22. Any other value adds nothing.
        If tipTap = "NAZIONALE" Then
            satispay.cbTrib.Items.Add("N019 - IMPOSTA DI BOLLO")
            satispay.cbCodTribSING.Items.Add("CX22")

        End If
        If tipTap = "TRENTO" Then
            satispay.cbTrib.Items.Add("N019 - IMPOSTA DI BOLLO")
            satispay.cbCodTribSING.Items.Add("DX18")

        End If
        If tipTap = "BOLZANO" Then
            satispay.cbTrib.Items.Add("N019 - IMPOSTA DI BOLLO")
            satispay.cbCodTribSING.Items.Add("CX22")

        End If
        If tipTap = "SICILIA" Then
            satispay.cbTrib.Items.Add("S019 - IMPOSTA DI BOLLO")
            satispay.cbCodTribSING.Items.Add("CX22")

        End If

        ' The Tag ends up holding the candidate code, or the string "0" when there is none.
        If codicecandidato.Text <> "" Then
            satispay.codautos.Tag = codicecandidato.Text

        Else
            satispay.codautos.Tag = "0"
        End If

        ' The school is fixed in the dialog. txtAutoscuola gets the raw SelectedIndex, not minus
        ' one as in the other calls; for example entry 2 gives "2".
        satispay.codautos.Enabled = False
        satispay.txtAutoscuola.Text = codautos.SelectedIndex
        satispay.ShowDialog(Me)

    End Sub
    Structure abilitPat
        Dim codab As Integer
    End Structure

End Class
