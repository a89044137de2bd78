Imports System.ComponentModel
Imports System.Text
Imports Newtonsoft.Json
Imports System.Text.Json
Imports System.Text.Json.Serialization

Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Private Sub tipoiscr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tipoiscr.SelectedIndexChanged
        statorichiesta.Items.Clear()
        statorichiestacod.Items.Clear()
        motirich.Items.Clear()
        motirichcod.Items.Clear()
        If InStr(tipoiscr.SelectedItem, "CARD") <> 0 Then
            ' The display and code combos are parallel lists, so item i of one matches item i of
            ' the other. The loop bound comes from the code list, so the display list must have at
            ' least as many items.
            For i = 0 To STATOPATCQCARDCOD.Items.Count - 1
                statorichiesta.Items.Add(statpatcqcCARD.Items(i))
                statorichiestacod.Items.Add(STATOPATCQCARDCOD.Items(i))
            Next
            For i = 0 To motrichCQCCARD.Items.Count - 1
                motirich.Items.Add(motrichCQCCARD.Items(i))
                motirichcod.Items.Add(motrichCQCCARDcod.Items(i))
            Next
            azione.Text = "CQCCARD"
        End If
        ' This test is independent of the CARD test. A type containing both words gets both sets
        ' appended, and azione ends as "PATENTECQC".
        If InStr(tipoiscr.SelectedItem, "PATENTE") <> 0 Then
            For i = 0 To statpatcqccod.Items.Count - 1
                statorichiesta.Items.Add(statpatcqc.Items(i))
                statorichiestacod.Items.Add(statpatcqccod.Items(i))
            Next
            For i = 0 To motrichCQC.Items.Count - 1
                motirich.Items.Add(motrichCQC.Items(i))
                motirichcod.Items.Add(motrichCQCcod.Items(i))
            Next
            azione.Text = "PATENTECQC"
        End If
        ' At least one reason list must have been loaded here, because index 0 is selected next. A
        ' type containing neither "CARD" nor "PATENTE" leaves the lists empty.
        motirich.SelectedIndex = 0
        motirichcod.SelectedIndex = 0
        labTitolo.Text = tipoiscr.SelectedItem
    End Sub

    Private Sub CodCan_LostFocus(sender As Object, e As System.EventArgs) Handles propat.LostFocus
        sender.backcolor = Color.White
    End Sub
    Private Sub propat_GotFocus(sender As Object, e As System.EventArgs) Handles propat.GotFocus
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub propat_TextChanged(sender As Object, e As System.EventArgs) Handles propat.TextChanged
        ' Any change sets domanda, including the restore assigned in btnAnnulla.
        domanda = True
    End Sub

    Private Sub btmModProt_Click(sender As System.Object, e As System.EventArgs) Handles btmModProt.Click
        ' Edit mode locks the other tabs, groups and every button in BASE, so the protocol data
        ' can only be confirmed or cancelled. The khaki colours mark this mode. btnAnnulla and
        ' BtmConfProt must undo the same list.
        datreg.Visible = True
        nreg.Visible = True
        btnAnnulla.Visible = True
        AggStato.Visible = False
        propat.Visible = True
        statorichiesta.Visible = True
        datpatApp.Visible = True
        datpatins.Visible = True
        datpatvar.Visible = True
        DatPatpre.Visible = True
        autoscuola.Enabled = False
        AnaRes.Enabled = False
        Groupdocum.Enabled = False
        Dim c As Button
        For Each c In BASE.Controls.OfType(Of Button)()
            c.Enabled = False
        Next
        TabPage4.Enabled = False
        TabPage2.Enabled = False
        TabPage3.Enabled = False
        tabPrivacy.Enabled = False
        GroupProint.ForeColor = Color.Black
        GroupProint.BackColor = Color.DarkKhaki
        Label136.ForeColor = Color.Black
        Label141.ForeColor = Color.Black
        Label142.ForeColor = Color.Black
        Label143.ForeColor = Color.Black
        Label137.ForeColor = Color.Black
        Label140.ForeColor = Color.Black
        Label39.ForeColor = Color.Black
        Label41.ForeColor = Color.Black
        btmModProt.Visible = False
        BtmConfProt.Visible = True
        propat.Focus()
    End Sub

    Private Sub btnAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles btnAnnulla.Click
        ' Each field is restored from its matching l-prefixed label.
        propat.Text = lpropat.Text
        If ldatpatins.Text <> "" Then
            datpatins.MyDate.Text = ldatpatins.Text
        Else
            ' "  /  /    " is the empty text of the date mask, and it is used as the "no date"
            ' value throughout.
            datpatins.MyDate.Text = "  /  /    "
        End If
        If ldatpatpre.Text <> "" Then
            DatPatpre.MyDate.Text = ldatpatpre.Text
        Else
            DatPatpre.MyDate.Text = "  /  /    "
        End If
        If lDatpatvar.Text <> "" Then
            datpatvar.MyDate.Text = lDatpatvar.Text
        Else
            datpatvar.MyDate.Text = "  /  /    "
        End If
        If ldatpatapp.Text <> "" Then
            datpatApp.MyDate.Text = ldatpatapp.Text
        Else
            datpatApp.MyDate.Text = "  /  /    "
        End If
        If lnreg.Text.Trim <> "" Then
            nreg.Text = lnreg.Text
        Else
            nreg.Text = ""
        End If
        If ldatreg.Text.Trim <> "" Then
            datreg.MyDate.Text = ldatreg.Text
        Else
            datreg.MyDate.Text = "  /  /    "
        End If
        If lStatorichiesta.Text <> "" Then
            statorichiesta.SelectedItem = lStatorichiesta.Text
        Else
            statorichiesta.SelectedIndex = 0
        End If
        btnAnnulla.Visible = False
        propat.Visible = False
        datpatins.Visible = False
        DatPatpre.Visible = False
        datpatvar.Visible = False
        datpatApp.Visible = False
        datreg.Visible = False
        nreg.Visible = False
        statorichiesta.Visible = False
        autoscuola.Enabled = True
        AnaRes.Enabled = True
        Groupdocum.Enabled = True
        TabPage4.Enabled = True
        TabPage2.Enabled = True
        TabPage3.Enabled = True
        tabPrivacy.Enabled = True
        AggStato.Visible = True
        Dim c As Button
        For Each c In BASE.Controls.OfType(Of Button)()
            c.Enabled = True
        Next
        GroupProint.ForeColor = Color.Yellow
        GroupProint.BackColor = Color.Navy
        Label136.ForeColor = Color.White
        Label141.ForeColor = Color.White
        Label142.ForeColor = Color.White
        Label143.ForeColor = Color.White
        Label137.ForeColor = Color.White
        Label140.ForeColor = Color.White
        Label39.ForeColor = Color.White
        Label41.ForeColor = Color.White
        btmModProt.Visible = True
        BtmConfProt.Visible = False
    End Sub

    Private Sub BtmConfProt_Click(sender As System.Object, e As System.EventArgs) Handles BtmConfProt.Click
        If Trim(propat.Text) <> "" Then
            Dim Rgx As New System.Text.RegularExpressions.Regex("74[A-Z]{2}[0-9]{6}")
            Dim Rgx1 As New System.Text.RegularExpressions.Regex("[0-9]{2}[A-Z]{2}[0-9]{6}") 'solo per patente
            If Rgx.IsMatch(propat.Text) AndAlso Not Rgx1.IsMatch(propat.Text) Then
                'solo maschera CQC e non maschera patente
                MsgBox("Il protocollo digitato non è valido. Il formato accettato è di tipo '99AA999999'.")
                propat.Focus()
                Exit Sub
            End If
        End If
        'controllo coerenza registro e data registro
        If nreg.Text.Trim() <> "" And Val(nreg.Text) > 0 Then
            If datreg.MyDate.Text = "  /  /    " Then
                MsgBox("Se digitato il 'Numero Registro', digitare la 'Data Iscrizione Registro'.")
                datreg.Focus()
                Exit Sub
            End If
        End If
        If (nreg.Text.Trim() = "" Or Val(nreg.Text) = 0) Then
            If datreg.MyDate.Text <> "  /  /    " Then
                MsgBox("Se il 'Numero Registro' non viene digitato, la 'Data Iscrizione Registro' deve restare vuota.")
                datreg.Focus()
                Exit Sub
            Else
                ' A zero or blank number is normalised to empty so it is stored as no register
                ' entry.
                nreg.Text = ""
            End If
        End If

        'Controllo coerenza anno e numero iscrizione nel registro
        If Not (Val(nreg.Text) > 0) OrElse checkregistro("INCARICHI", codicecandidato.Text, Me, Year(datreg.MyDate.Text), nreg.Text) Then
            ' The school code is unlocked while there is no protocol. It is locked once a protocol
            ' exists and a real school is selected.
            If Trim(propat.Text) = "" Then
                codautos.Enabled = True
            Else
                If codautos.SelectedIndex > 0 Then
                    codautos.Enabled = False
                End If
            End If
            If Val(nreg.Text) = 0 Then nreg.Text = ""
            etichette("PC")

            AggStato.Visible = True
            propat.Visible = False
            datpatvar.Visible = False
            statorichiesta.Visible = False
            datpatApp.Visible = False
            datpatins.Visible = False
            DatPatpre.Visible = False
            autoscuola.Enabled = True
            AnaRes.Enabled = True
            Groupdocum.Enabled = True
            btnAnnulla.Visible = False
            TabPage4.Enabled = True
            TabPage2.Enabled = True
            TabPage3.Enabled = True
            tabPrivacy.Enabled = True
            Dim c As Button
            For Each c In BASE.Controls.OfType(Of Button)()
                c.Enabled = True
            Next

            GroupProint.ForeColor = Color.Yellow
            GroupProint.BackColor = Color.Navy
            Label136.ForeColor = Color.White
            Label141.ForeColor = Color.White
            Label142.ForeColor = Color.White
            Label143.ForeColor = Color.White
            Label137.ForeColor = Color.White
            Label140.ForeColor = Color.White
            Label39.ForeColor = Color.White
            Label41.ForeColor = Color.White
            btmModProt.Visible = True
            BtmConfProt.Visible = False
        End If
    End Sub

    Private Sub motirich_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles motirich.SelectedIndexChanged
        motirichcod.SelectedIndex = motirich.SelectedIndex
        If motirich.SelectedIndex > 0 Then
            labTitolo.Text = tipoiscr.SelectedItem & " - " & motirich.SelectedItem
        Else
            labTitolo.Text = tipoiscr.SelectedItem
        End If
    End Sub

    Private Sub motirichcod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles motirichcod.SelectedIndexChanged
        ' This keeps the description combo on the same index as the code combo.
        motirich.SelectedIndex = motirichcod.SelectedIndex
    End Sub

    Private Sub AbiC_CheckedChanged(sender As Object, e As System.EventArgs) Handles AbiD.CheckedChanged, AbiDE.CheckedChanged, AbiC.CheckedChanged, AbiCE.CheckedChanged, AbiD1.CheckedChanged, AbiD1E.CheckedChanged, AbiC1.CheckedChanged, AbiC1E.CheckedChanged
        ' Substring(3) drops the three-character "Abi" prefix, so AbiC1E yields "C1E" and sets
        ' CBpC1E. The comparisons are exact, so "C" never matches AbiC1 or AbiCE.
        If sender.name.ToString.Substring(3) = "C1" Then CBpC1.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "C" Then CBpC.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "C1E" Then CBpC1E.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "CE" Then CBpCE.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "D1" Then CBpD1.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "D" Then CBpD.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "D1E" Then CBpD1E.CheckState = CInt(sender.CHECKSTATE)
        If sender.name.ToString.Substring(3) = "DE" Then CBpDE.CheckState = CInt(sender.CHECKSTATE)
    End Sub

    Private Sub AggStato_Click(sender As System.Object, e As System.EventArgs) Handles AggStato.Click
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Exit Sub
        End If
        ' A protocol must be exactly 10 characters, which is the length of the '99AA999999'
        ' format.
        If Trim(propat.Text) = "" Or propat.TextLength <> 10 Then
            MsgBox("L'iscritto risulta privo di 'PROTOCOLLO' valido." & vbLf & "Impossibile aggiornarne lo 'STATO RICHIESTA'.")
        Else
            attesa.BringToFront()
            attesa.Visible = True
            ' This lets the wait panel paint before the blocking status update.
            Application.DoEvents()
            Dim tip As String = ""
            If InStr(tipoiscr.SelectedItem, "PATENTE") <> 0 Then tip = "PC"
            ' CARD is tested last, so it wins over PATENTE. If neither word matches, tip stays "".
            If InStr(tipoiscr.SelectedItem, "CARD") <> 0 Then tip = "CC"
            ' Index 0 of codautos is the placeholder, so the dAutoscuole row is SelectedIndex - 1.
            aggiornarichiesta(tip, propat.Text, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString(), frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString())
            attesa.Visible = False
        End If
    End Sub

    Private Sub tipdoc_Validated(sender As Object, e As System.EventArgs) Handles tipdoc.Validated
        ' Itipdoc holds the previous index, so the place is recalculated only when the document
        ' type actually changes.
        If Itipdoc <> tipdoc.SelectedIndex Then
            domanda = True
            If Trim(Ndoc.Text) <> "" Then
                luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
            End If
        End If
        Itipdoc = tipdoc.SelectedIndex
        ' Identity-document data is copied to the licence fields only if npatposs is empty or
        ' holds the same number, so a different licence already entered is never overwritten. The
        ' same copy is repeated in Ndoc, rildoc and scaddoc, so whichever field is left last
        ' propagates.
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso
           ((npatposs.Text.Trim() = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text))) Then
            npatposs.Text = Ndoc.Text
            If rildoc.MyDate.Text <> "  /  /    " Then emiss.MyDate.Text = rildoc.MyDate.Text
            If luogodoc.Text.Trim <> "" Then luogo.Text = luogodoc.Text
            If scaddoc.MyDate.Text <> "" Then scad.MyDate.Text = scaddoc.MyDate.Text
        End If
    End Sub

    Private Sub Ndoc_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Ndoc.Validating
        If Not Ndoc_Validated(sender) Then
            ' Cancelling keeps focus in the field until the licence number has at least 9
            ' characters.
            e.Cancel = True
        End If
    End Sub

    Private Function Ndoc_Validated(sender As Object) As Boolean
        Ndoc_Validated = True
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            If Len(Trim(Ndoc.Text)) < 9 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.")
                Ndoc_Validated = False
            ElseIf tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" Then
                If ((npatposs.Text.Trim() = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text))) Then
                    npatposs.Text = Ndoc.Text
                    If rildoc.MyDate.Text <> "  /  /    " Then emiss.MyDate.Text = rildoc.MyDate.Text
                    If luogodoc.Text.Trim <> "" Then luogo.Text = luogodoc.Text
                    If scaddoc.MyDate.Text <> "" Then scad.MyDate.Text = scaddoc.MyDate.Text
                End If
            End If
        End If
        ' DATI NEL BOX LUONGO SET IN AUTOMATICO
        luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
    End Function

    Private Sub rildoc_Validated(sender As Object, e As System.EventArgs) Handles rildoc.Validated
        If Trim(Ndoc.Text) <> "" Then
            luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
        End If
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" Then
            If ((npatposs.Text.Trim() = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text))) Then
                npatposs.Text = Ndoc.Text
                If rildoc.MyDate.Text <> "  /  /    " Then emiss.MyDate.Text = rildoc.MyDate.Text
                If luogodoc.Text.Trim <> "" Then luogo.Text = luogodoc.Text
                If scaddoc.MyDate.Text <> "" Then scad.MyDate.Text = scaddoc.MyDate.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' This also handles luogo.Validated. Leaving luogo recomputes it and overwrites a manual entry
    ''' whenever npatposs is filled.
    ''' </summary>
    Private Sub emiss_Validated(sender As Object, e As System.EventArgs) Handles luogo.Validated, emiss.Validated
        If Trim(npatposs.Text) <> "" Then
            luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
        End If
    End Sub

    Private Sub Npatposs_Validating(sender As Object, e As CancelEventArgs) Handles npatposs.Validating
        If Not Npatposs_Validated(sender) Then
            e.Cancel = True
        End If
    End Sub

    Private Function Npatposs_Validated(sender As Object) As Boolean
        Npatposs_Validated = True
        If npatposs.Text.Trim() <> "" Then
            If Len(Trim(npatposs.Text)) < 9 Then
                MsgBox("Attenzione. Il numero Patente digitato non è valido.")
                Npatposs_Validated = False
            End If
            ' The place is recomputed even when the number is rejected for being too short.
            luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
        End If
    End Function

    Private Sub scaddoc_Validated(sender As Object, e As System.EventArgs) Handles scaddoc.Validated
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso
           ((npatposs.Text.Trim() = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text))) Then
            npatposs.Text = Ndoc.Text
            If rildoc.MyDate.Text <> "  /  /    " Then emiss.MyDate.Text = rildoc.MyDate.Text
            If luogodoc.Text.Trim <> "" Then luogo.Text = luogodoc.Text
            If scaddoc.MyDate.Text <> "" Then scad.MyDate.Text = scaddoc.MyDate.Text
        End If
    End Sub

    Private Sub costo1_NullableValueChanged(sender As Object, e As EventArgs)

    End Sub
End Class
