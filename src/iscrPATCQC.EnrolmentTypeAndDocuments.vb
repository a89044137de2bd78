' Handles the enrolment-type and identity-document part of the form. Choosing the enrolment type
' refills the request-status and request-reason lists from paired source lists, and each display
' list is kept index-aligned with its code list. Document fields are checked as the user leaves
' them. When the document is a driving licence and the held-licence number is empty or equal to
' it, the number, dates and place are copied into the held-licence fields. Place fields are
' recomputed through calcololuogo and calcololuogo2, and protocol buttons pass the form itself to
' shared routines.
Imports System.ComponentModel
Imports System.Text
Imports Newtonsoft.Json
Imports System.Text.Json
Imports System.Text.Json.Serialization

Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four target lists are cleared first so the blocks below never append to old entries. If
    ''' the selected text contains both "CARD" and "PATENTE", both blocks run and azione ends as
    ''' "PATENTECQC".
    ''' </summary>
    Private Sub tipoiscr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tipoiscr.SelectedIndexChanged
        statorichiesta.Items.Clear()
        statorichiestacod.Items.Clear()
        motirich.Items.Clear()
        motirichcod.Items.Clear()
        If InStr(tipoiscr.SelectedItem, "CARD") <> 0 Then
            ' The bound comes from the code list, and the display list is read at the same index,
            ' so the display list needs at least as many items.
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
        ' Setting index 0 raises motirich_SelectedIndexChanged, which syncs motirichcod. The title
        ' is then reset to the bare type below.
        motirich.SelectedIndex = 0
        motirichcod.SelectedIndex = 0
        labTitolo.Text = tipoiscr.SelectedItem
    End Sub

    Private Sub CodCan_LostFocus(sender As Object, e As System.EventArgs) Handles propat.LostFocus
        ' sender is typed Object, so BackColor is set through late binding.
        sender.backcolor = Color.White
    End Sub
    Private Sub propat_GotFocus(sender As Object, e As System.EventArgs) Handles propat.GotFocus
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub propat_TextChanged(sender As Object, e As System.EventArgs) Handles propat.TextChanged
        ' Any edit to the protocol marks the form as changed through the form-level domanda flag.
        domanda = True
    End Sub

    Private Sub btmModProt_Click(sender As System.Object, e As System.EventArgs) Handles btmModProt.Click
        protocollopratica(Me, True)
    End Sub

    Private Sub btnAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles btnAnnulla.Click
        annullaprotpratica(Me)
    End Sub

    Private Sub BtmConfProt_Click(sender As System.Object, e As System.EventArgs) Handles BtmConfProt.Click
        ' "PC" is the same type code AggStato_Click sends for a PATENTE enrolment.
        confermaprotpratica(Me, "PC")
    End Sub

    Private Sub motirich_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles motirich.SelectedIndexChanged
        ' The code list follows the display list by position. Its own handler then sets this same
        ' index back, which raises no further change, so the two handlers do not loop.
        motirichcod.SelectedIndex = motirich.SelectedIndex
        ' Index 0 shows only the type. A higher index appends the reason, giving a title such as
        ' "PATENTE - reason".
        If motirich.SelectedIndex > 0 Then
            labTitolo.Text = tipoiscr.SelectedItem & " - " & motirich.SelectedItem
        Else
            labTitolo.Text = tipoiscr.SelectedItem
        End If
    End Sub

    Private Sub motirichcod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles motirichcod.SelectedIndexChanged
        motirich.SelectedIndex = motirichcod.SelectedIndex
    End Sub

    Private Sub AbiC_CheckedChanged(sender As Object, e As System.EventArgs) Handles AbiD.CheckedChanged, AbiDE.CheckedChanged, AbiC.CheckedChanged, AbiCE.CheckedChanged, AbiD1.CheckedChanged, AbiD1E.CheckedChanged, AbiC1.CheckedChanged, AbiC1E.CheckedChanged
        ' Substring(3) drops the three-character "Abi" prefix, so AbiC1E yields "C1E" and drives
        ' CBpC1E. Each Abi box mirrors its check state into the CBp box with the same suffix.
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
        ' Index 0 is the placeholder entry, so dAutoscuole rows are offset by one. SelectedIndex 3
        ' reads row 2 at the call below.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Exit Sub
        End If
        ' The protocol must be exactly 10 characters, counted before trimming.
        If Trim(propat.Text) = "" Or propat.TextLength <> 10 Then
            MsgBox("L'iscritto risulta privo di 'PROTOCOLLO' valido." & vbLf & "Impossibile aggiornarne lo 'STATO RICHIESTA'.")
        Else
            attesa.BringToFront()
            attesa.Visible = True
            ' DoEvents lets the wait panel paint before the blocking update runs.
            Application.DoEvents()
            Dim tip As String = ""
            ' If both words match, CARD wins and tip is "CC". If neither matches, an empty type
            ' code is sent.
            If InStr(tipoiscr.SelectedItem, "PATENTE") <> 0 Then tip = "PC"
            If InStr(tipoiscr.SelectedItem, "CARD") <> 0 Then tip = "CC"
            aggiornarichiesta(tip, propat.Text, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString(), frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString())
            attesa.Visible = False
        End If
    End Sub

    Private Sub tipdoc_Validated(sender As Object, e As System.EventArgs) Handles tipdoc.Validated
        ' Itipdoc holds the last validated index, so domanda is set and the place recomputed only
        ' when the type has actually changed.
        If Itipdoc <> tipdoc.SelectedIndex Then
            domanda = True
            If Trim(Ndoc.Text) <> "" Then
                luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
            End If
        End If
        Itipdoc = tipdoc.SelectedIndex
        ' The licence data is copied only when the held-licence number is blank or already equal,
        ' so a different held licence is never overwritten.
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso
           ((npatposs.Text.Trim() = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text))) Then
            npatposs.Text = Ndoc.Text
            ' "  /  /    " is the empty masked date, so a blank issue date is not copied.
            If rildoc.MyDate.Text <> "  /  /    " Then emiss.MyDate.Text = rildoc.MyDate.Text
            If luogodoc.Text.Trim <> "" Then luogo.Text = luogodoc.Text
            If scaddoc.MyDate.Text <> "" Then scad.MyDate.Text = scaddoc.MyDate.Text
        End If
    End Sub

    Private Sub Ndoc_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Ndoc.Validating
        ' Cancelling keeps focus in Ndoc until the number passes.
        If Not Ndoc_Validated(sender) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False only for a licence number shorter than 9 trimmed characters, so "AB123" is
    ''' rejected. The ElseIf repeats the outer test and always holds there. The place is recomputed
    ''' at the end even when the number is rejected.
    ''' </summary>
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

    ''' <summary>
    ''' The issue date feeds calcololuogo, so the place is recomputed whenever a document number
    ''' exists.
    ''' </summary>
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
    ''' Shared by luogo and emiss, so leaving luogo replaces a typed place with the computed one
    ''' whenever a held-licence number is present.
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

    ''' <summary>
    ''' Unlike Ndoc, the place is recomputed even for a rejected number, before the caller cancels
    ''' validation.
    ''' </summary>
    Private Function Npatposs_Validated(sender As Object) As Boolean
        Npatposs_Validated = True
        If npatposs.Text.Trim() <> "" Then
            If Len(Trim(npatposs.Text)) < 9 Then
                MsgBox("Attenzione. Il numero Patente digitato non è valido.")
                Npatposs_Validated = False
            End If
            luogo.Text = calcololuogo2(npatposs.Text, emiss.MyDate.Text)
        End If
    End Function

    Private Sub scaddoc_Validated(sender As Object, e As System.EventArgs) Handles scaddoc.Validated
        ' Leaving the expiry date repeats the licence-copy rule used for the type, number and
        ' issue date.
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
