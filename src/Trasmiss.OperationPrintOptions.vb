' Handles the option toggles and action buttons of the Trasmiss form. Each option checkbox is
' paired with a picture box whose name is the checkbox name plus a three-character prefix:
' clicking the picture flips the checkbox, and the checkbox's CheckedChanged handler then
' recolours its text and shows or hides the picture. In GroupInterno and GroupRinnovo, checking
' one option unchecks every other checkbox in that group. Some print options exclude each other in
' pairs. Other handlers clear the stored doctor credentials, stop or leave the embedded browser,
' print a page or open a receipt, and check the candidate's age against the requested licence
' categories.
Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupInterno As System.Windows.Forms.GroupBox
    Friend WithEvents stampe As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Hidden by the CancCredMedico handler once the doctor's username and password have been
    ''' cleared.
    ''' </summary>
    Friend WithEvents PanCredMedico As System.Windows.Forms.Panel
    Friend WithEvents StampRinnovi As System.Windows.Forms.GroupBox
    Friend WithEvents stamrinn2 As System.Windows.Forms.CheckBox
    Friend WithEvents stamrinn3 As System.Windows.Forms.CheckBox
    Friend WithEvents stamrinn1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnStampa As System.Windows.Forms.Button

    ''' <summary>
    ''' Empties passMedico and userMedico and hides their panel; when livcooper is 1 it only shows a
    ''' warning, leaving the credentials and panel untouched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancCredMedico.Click
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per cancellare i dati del medico.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        passMedico = ""
        userMedico = ""
        Me.PanCredMedico.Visible = False
    End Sub


    Private Sub picoperaz1_Click(sender As Object, e As EventArgs) Handles _
        picoperaz1.Click, Picoperaz2.Click, Picoperaz3.Click, Picoperaz4.Click, Picoperaz5.Click, Picoperaz6.Click, Picoperaz7.Click, Picoperaz8.Click, Picoperaz9.Click
        ' Finds the checkbox whose name is the sender's name without its first three characters
        ' (Picoperaz3 gives operaz3) and flips it. The flip raises operaz1_CheckedChanged, which
        ' updates the picture and colour. Only the first match is toggled; with no match nothing
        ' changes.
        For Each ctr As CheckBox In GroupInterno.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
            If ctr.Name = sender.name.ToString.Substring(3) Then
                If ctr.Checked = False Then
                    ctr.Checked = True
                Else
                    ctr.Checked = False
                End If
                Exit For
            End If
        Next
    End Sub

  
    ''' <summary>
    ''' Makes the operaz checkboxes single-choice: checking one turns it lime, unchecks and whitens
    ''' the others, and shows only its own picture.
    ''' </summary>
    Private Sub operaz1_CheckedChanged(sender As Object, e As System.EventArgs) Handles operaz1.CheckedChanged, operaz2.CheckedChanged, operaz3.CheckedChanged, operaz4.CheckedChanged, operaz5.CheckedChanged, operaz6.CheckedChanged, operaz7.CheckedChanged, operaz8.CheckedChanged, operaz9.CheckedChanged

        If sender.checked = True Then
            sender.forecolor = Color.Lime
            ' Unchecking a checkbox that was checked re-enters this handler for it, so its else
            ' branch also hides its picture; the ForeColor assignment is part of the single-line
            ' If and so only touches the other boxes.
            For Each ctr As CheckBox In GroupInterno.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
                If ctr.Name <> sender.name Then ctr.Checked = False : ctr.ForeColor = Color.White
            Next

            ' Every PictureBox in the group must have a name of at least three characters, since
            ' Substring(3) throws on shorter names.
            For Each ctr As PictureBox In GroupInterno.Controls.OfType(Of PictureBox).OrderBy(Function(b As PictureBox) b.TabIndex)
                If ctr.Name.ToString.Substring(3) = sender.name Then
                    ctr.Visible = True
                Else
                    ctr.Visible = False
                End If
            Next
        Else
            sender.forecolor = Color.White
            ' Unchecking hides only the sender's own picture and returns at the first match.
            For Each ctr As PictureBox In GroupInterno.Controls.OfType(Of PictureBox).OrderBy(Function(b As PictureBox) b.TabIndex)
                If ctr.Name.ToString.Substring(3) = sender.name Then ctr.Visible = False : Exit Sub
            Next
        End If
    End Sub
    ''' <summary>
    ''' Same single-choice logic as the operaz handler, applied to the twelve Oprinn checkboxes and
    ''' the pictures in GroupRinnovo.
    ''' </summary>
    Private Sub Oprinn1_CheckedChanged(sender As Object, e As EventArgs) Handles Oprinn1.CheckedChanged, Oprinn2.CheckedChanged, Oprinn3.CheckedChanged, Oprinn4.CheckedChanged, Oprinn5.CheckedChanged, Oprinn6.CheckedChanged, Oprinn7.CheckedChanged, Oprinn8.CheckedChanged, Oprinn9.CheckedChanged, Oprinn10.CheckedChanged, Oprinn11.CheckedChanged, Oprinn12.CheckedChanged
        If sender.checked = True Then
            sender.forecolor = Color.Lime
            For Each ctr As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
                If ctr.Name <> sender.name Then ctr.Checked = False : ctr.ForeColor = Color.White
            Next

            For Each ctr As PictureBox In GroupRinnovo.Controls.OfType(Of PictureBox).OrderBy(Function(b As PictureBox) b.TabIndex)
                If ctr.Name.ToString.Substring(3) = sender.name Then
                    ctr.Visible = True
                Else
                    ctr.Visible = False
                End If
            Next
        Else
            sender.forecolor = Color.White
            For Each ctr As PictureBox In GroupRinnovo.Controls.OfType(Of PictureBox).OrderBy(Function(b As PictureBox) b.TabIndex)
                If ctr.Name.ToString.Substring(3) = sender.name Then ctr.Visible = False : Exit Sub
            Next
        End If
    End Sub

    ''' <summary>
    ''' stam3 is independent: it only drives its own picture and colour.
    ''' </summary>
    Private Sub stam3_CheckedChanged(sender As Object, e As EventArgs) Handles stam3.CheckedChanged
        If stam3.Checked = True Then picstam3.Visible = True : stam3.ForeColor = Color.Lime Else picstam3.Visible = False : stam3.ForeColor = Color.White
    End Sub
   
    ''' <summary>
    ''' stam1 and stam4 exclude each other. Setting stam4.Checked to False raises stam4's handler,
    ''' whose else branch whitens stam4 and hides picstam4 as well.
    ''' </summary>
    Private Sub stam1_CheckedChanged(sender As Object, e As EventArgs) Handles stam1.CheckedChanged
        If stam1.Checked = True Then
            picstam1.Visible = True
            stam1.ForeColor = Color.Lime
            picstam4.Visible = False
            stam4.Checked = False
        Else
            picstam1.Visible = False
            stam1.ForeColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Mirror of stam1: checking stam4 clears stam1 through stam1's own handler.
    ''' </summary>
    Private Sub stam4_CheckedChanged(sender As Object, e As EventArgs) Handles stam4.CheckedChanged
        If stam4.Checked = True Then
            picstam4.Visible = True
            picstam1.Visible = False
            stam1.Checked = False
            stam4.ForeColor = Color.Lime
        Else
            picstam4.Visible = False
            stam4.ForeColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' stamcermed1 and stamcermed2 are independent toggles.
    ''' </summary>
    Private Sub stamcermed1_CheckedChanged(sender As Object, e As EventArgs) Handles stamcermed1.CheckedChanged
        If stamcermed1.Checked = True Then
            picstamcermed1.Visible = True
            stamcermed1.ForeColor = Color.Lime
        Else
            picstamcermed1.Visible = False
            stamcermed1.ForeColor = Color.White
        End If
    End Sub
    Private Sub stamcermed2_CheckedChanged(sender As Object, e As EventArgs) Handles stamcermed2.CheckedChanged
        If stamcermed2.Checked = True Then
            picstamcermed2.Visible = True
            stamcermed2.ForeColor = Color.Lime
        Else
            picstamcermed2.Visible = False
            stamcermed2.ForeColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' stamcermed3 and stamcermed4 exclude each other, in the same way as stam1 and stam4.
    ''' </summary>
    Private Sub stamcermed3_CheckedChanged(sender As Object, e As EventArgs) Handles stamcermed3.CheckedChanged
        If stamcermed3.Checked = True Then
            picstamcermed3.Visible = True
            stamcermed3.ForeColor = Color.Lime
            picstamcermed4.Visible = False
            stamcermed4.Checked = False
        Else
            picstamcermed3.Visible = False
            stamcermed3.ForeColor = Color.White
        End If
    End Sub
    Private Sub stamcermed4_CheckedChanged(sender As Object, e As EventArgs) Handles stamcermed4.CheckedChanged
        If stamcermed4.Checked = True Then
            picstamcermed4.Visible = True
            picstamcermed3.Visible = False
            stamcermed3.Checked = False
            stamcermed4.ForeColor = Color.Lime
        Else
            picstamcermed4.Visible = False
            stamcermed4.ForeColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Not wired to any control through Handles. The indicator is shown and DoEvents lets it paint
    ''' before the blocking modpatenteCQC call.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)

        attesa.Visible = True
        Application.DoEvents()
        ' The row index is the combo's SelectedIndex minus one: selected index 3 reads row 2 of
        ' the usport and pasportdec columns.
        modpatenteCQC(frmmenu.dAutoscuole("usport", formchiamante.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", formchiamante.codautos.SelectedIndex - 1).Value.ToString)
        attesa.Visible = False

    End Sub

    Private Sub optinvio3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

  
    ''' <summary>
    ''' Every time this form is activated, it makes all forms in Application.OpenForms visible
    ''' again.
    ''' </summary>
    Private Sub Trasmiss_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        For Each x As Form In Application.OpenForms

            x.Visible = True
        Next

    End Sub
    ''' <summary>
    ''' Chooses the action by the button caption: "STAMPA PAGINA" prints the page currently in
    ''' WEBVIS, and "STAMPA RICEVUTA" opens the receipt.
    ''' </summary>
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles btnStampa.Click
        If btnStampa.Text = "STAMPA PAGINA" Then WEBVIS.Print()

        If btnStampa.Text = "STAMPA RICEVUTA" Then
            ' The loaded page must contain the request-status element. Only the status "PRIMA
            ' FASE" leads to the receipt URL, which is built from urlministero and the trimmed
            ' request id in iscrCerMed.
            If WEBVIS.Document.GetElementById("noTastoInvio_richiestaCertificatoMedicoView_richiestaCertificatoMedicoFrom_theTipoStatoRichiestaCertMedico_desStaRicCerMed").GetAttribute("value") = "PRIMA FASE" Then
                WEBVIS.Navigate(My.Settings.urlministero & "RichiestaPatenti/richiestaCertificatoMedico/SelectFunctionDetail_printRicevutaPrimaFaseRichCertMed.action?richiestaCertificatoMedicoView.richiestaCertificatoMedicoFrom.prgRicCerMed=" & iscrCerMed.idRichiesta.Text.Trim)

            Else
                ' Any other status is shown to the user in the msgeca dialog and nothing is
                ' printed.
                msgeca.avviso.Text = "Attenzione, lo stato della richiesta risulta essere " & WEBVIS.Document.GetElementById("noTastoInvio_richiestaCertificatoMedicoView_richiestaCertificatoMedicoFrom_theTipoStatoRichiestaCertMedico_desStaRicCerMed").GetAttribute("value") & " per cui non è possibile stampare per il completamenteo della 'SECONDA FASE'."
                msgeca.ShowDialog()
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' On Error Resume Next lets the flags, the indicator and resetta still run even if
        ' WEBVIS.Stop fails.
        On Error Resume Next
        WEBVIS.Stop()
        blnbusy = False
        arresta = True
        attesa2.Visible = False
        base.Enabled = True
        resetta()

    End Sub

    ''' <summary>
    ''' Returns from the browser view by re-enabling base and hiding groupWebbrowser, without
    ''' stopping any navigation.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles btnBackWebbrowser.Click

        base.Enabled = True

        groupWebbrowser.Visible = False
    End Sub

    Private Sub stam2_CheckedChanged(sender As Object, e As EventArgs) Handles stam2.CheckedChanged
        If stam2.Checked = True Then picstam2.Visible = True : stam2.ForeColor = Color.Lime Else picstam2.Visible = False : stam2.ForeColor = Color.White
    End Sub
    ''' <summary>
    ''' Same name-stripping toggle as the operaz pictures, over the checkboxes in stampe; picstam2
    ''' flips stam2.
    ''' </summary>
    Private Sub picstam1_Click(sender As Object, e As EventArgs) Handles _
        picstam1.Click, picstam2.Click, picstam3.Click, picstam4.Click
        For Each ctr As CheckBox In stampe.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
            If ctr.Name = sender.name.ToString.Substring(3) Then
                If ctr.Checked = False Then
                    ctr.Checked = True
                Else
                    ctr.Checked = False
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Toggles the StampRinnovi checkbox named after the clicked picture; picstamrinn3 flips
    ''' stamrinn3.
    ''' </summary>
    Private Sub picstamrinn1_Click(sender As Object, e As EventArgs) Handles _
         picstamrinn1.Click, picstamrinn2.Click, picstamrinn3.Click
        For Each ctr As CheckBox In StampRinnovi.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
            If ctr.Name = sender.name.ToString.Substring(3) Then
                If ctr.Checked = False Then
                    ctr.Checked = True
                Else
                    ctr.Checked = False
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' stamrinn1 to stamrinn3 are independent toggles; none of them clears another.
    ''' </summary>
    Private Sub stamrinn1_CheckedChanged(sender As Object, e As EventArgs) Handles stamrinn1.CheckedChanged
        If stamrinn1.Checked = True Then
            stamrinn1.ForeColor = Color.Lime
            picstamrinn1.Visible = True
        Else
            stamrinn1.ForeColor = Color.White
            picstamrinn1.Visible = False
        End If
    End Sub
    Private Sub stamrinn2_CheckedChanged(sender As Object, e As EventArgs) Handles stamrinn2.CheckedChanged
        If stamrinn2.Checked = True Then
            stamrinn2.ForeColor = Color.Lime
            picstamrinn2.Visible = True
        Else
            stamrinn2.ForeColor = Color.White
            picstamrinn2.Visible = False
        End If
    End Sub
    Private Sub stamrinn3_CheckedChanged(sender As Object, e As EventArgs) Handles stamrinn3.CheckedChanged
        If stamrinn3.Checked = True Then
            stamrinn3.ForeColor = Color.Lime
            picstamrinn3.Visible = True
        Else
            stamrinn3.ForeColor = Color.White
            picstamrinn3.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Flips the matching Oprinn checkbox in GroupRinnovo (picOprinn10 gives Oprinn10); the flip
    ''' then runs the single-choice logic of Oprinn1_CheckedChanged.
    ''' </summary>
    Private Sub picOprinn5_Click(sender As Object, e As EventArgs) Handles _
        picOprinn1.Click, picOprinn2.Click, picOprinn3.Click, picOprinn4.Click, picOprinn5.Click, _
        picOprinn6.Click, picOprinn7.Click, picOprinn8.Click, picOprinn9.Click, picOprinn10.Click, picOprinn11.Click, picOprinn12.Click
        For Each ctr As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox).OrderBy(Function(b As CheckBox) b.TabIndex)
            If ctr.Name = sender.name.ToString.Substring(3) Then
                If ctr.Checked = False Then
                    ctr.Checked = True
                Else
                    ctr.Checked = False
                End If
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns 1 after warning when the candidate is over 68 and category D or C appears in the
    ''' requested or held licences; otherwise it returns 0.
    ''' </summary>
    Private Function calcValPattrasmiss() As Integer
        ' InStr yields the 1-based position or 0, so any "K" in the selected licence ends the
        ' check early with 0, before the age is computed.
        If (InStr(1, iscrEsame.patrich.SelectedItem, "K")) Then Return 0
        ' Age comes from CalcolaEtascad applied to the birth date and today's date; 68 still
        ' passes, 69 fails.
        Dim eta As Integer = CalcolaEtascad(iscrEsame.datn.MyDate.Text, Now.ToShortDateString)

        Dim AbiRich As String = ""
        Dim abiposs As String = ""
        ' Text that is empty or only whitespace is left as ""; any other text is copied untrimmed.
        If Not Trim(iscrEsame.AbiRich.Text) = "" Then
            AbiRich = iscrEsame.AbiRich.Text
        End If

        If Not Trim(iscrEsame.abiPoss.Text) = "" Then
            abiposs = iscrEsame.abiPoss.Text
        End If

        ' Both positions are 0 or at least 1, so their bitwise Or is nonzero whenever either
        ' string contains the letter. For AbiRich "CE", D gives 0 Or 0 = 0 and C gives 1 Or 0 = 1,
        ' so the C branch runs.
        If Not ((InStr(1, AbiRich, "D")) Or (InStr(1, abiposs, "D"))) = 0 Then
            If eta > 68 Then
                MsgBox("Attenzione, il candidato ha più di 68 anni non può possedere questa patente.")
                Return 1
            End If

        ElseIf Not ((InStr(1, AbiRich, "C")) Or (InStr(1, abiposs, "C"))) = 0 Then
            If eta > 68 Then
                MsgBox("Attenzione, il candidato ha più di 68 anni non può possedere questa patente.")
                Return 1
            End If

        End If
        ' Reached when neither D nor C is present, or when the candidate is 68 or younger.
        Return 0
    End Function

End Class
