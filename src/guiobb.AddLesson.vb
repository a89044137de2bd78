' Prepares and controls a panel for entering a new certified driving lesson of type A, B or C. The
' add handler resets the entry fields, can copy the current vehicle plate and instructor name, and
' offers only the lesson types that still have a free slot and a total below 120. The cancel
' handler hides the panel and re-enables the main area. Shared focus handlers turn the active
' field yellow, restore white on exit and zero-pad the time field.
Partial Public Class guiobb
    Inherits System.Windows.Forms.Form


    Private Sub btmadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmadd.Click

        ' When livcooper is 1, registration is refused before any field or list is changed.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per registrare nuove guide.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim Adt As Boolean
        Dim Bdt As Boolean
        Dim Cdt As Boolean

        labgiorno.Text = ""

        Modgui.Items.Clear()
        rigoattuale = 99


        Modgui.Items.Add("****")
        Modgui.Items.Add("'A'    (GUIDA NOTTURNA)")
        Modgui.Items.Add("'B'    (GUIDA EXTRAURBANA)")
        Modgui.Items.Add("'C'    (GUIDA AUTOSTRADA)")

        Modgui.Enabled = True
        base.Enabled = False

        cogistrgui.Text = ""
        nomistrgui.Text = ""
        targagui.Text = ""

        duratagui.SelectedIndex = 0
        ' Index 0 is the "****" placeholder, so no lesson type starts out selected.
        Modgui.SelectedIndex = 0

        oraigui.Mask = "00:00"
        oraigui.Text = "00:00"
        datagui.MyDate.Text = "  /  /    "

        'traferimento dati veicolo.
        If veicolo.Checked = True Then
            targagui.Text = Targa.Text
        End If

        'trasferimento dati istruttore.
        If istruttore.Checked = True Then
            ' Entry 0 of eleistruttori has no matching grid row, so entry n reads grid row n-1.
            ' For example, index 3 reads row 2.
            If eleistruttori.SelectedIndex > 0 Then
                If IsDBNull(eleIstrut.Item("istrCognome", eleistruttori.SelectedIndex - 1).Value) = False Then
                    cogistrgui.Text = eleIstrut.Item("istrCognome", eleistruttori.SelectedIndex - 1).Value.ToString
                End If
                If IsDBNull(eleIstrut.Item("istrNome", eleistruttori.SelectedIndex - 1).Value) = False Then
                    nomistrgui.Text = eleIstrut.Item("istrNome", eleistruttori.SelectedIndex - 1).Value.ToString
                End If
            End If
        End If

        'pre-verifica-----------------------------------------------------------------------------------------------------
        Adt = False
        Bdt = False
        Cdt = False

        ' Rows 0–3 of eleGuide belong to A, 4–7 to B and 8–11 to C. A type stays available only if
        ' at least one of its four rows has an eledata value of Nothing.
        For i As Integer = 0 To 3
            If IsNothing(eleGuide.Item("eledata", i).Value) Then Adt = True
        Next
        For i As Integer = 4 To 7
            If IsNothing(eleGuide.Item("eledata", i).Value) Then Bdt = True
        Next
        For i As Integer = 8 To 11
            If IsNothing(eleGuide.Item("eledata", i).Value) Then Cdt = True
        Next


        ' Either condition removes the option. For example, a totA of "120" removes A even when a
        ' row is free, and Val turns non-numeric text into 0.
        If Adt = False Or Val(totA.Text) >= 120 Then
            'cancello la A
            Modgui.Items.Remove("'A'    (GUIDA NOTTURNA)")
        End If

        If Bdt = False Or Val(totB.Text) >= 120 Then
            'cancello la B
            Modgui.Items.Remove("'B'    (GUIDA EXTRAURBANA)")
        End If

        If Cdt = False Or Val(totC.Text) >= 120 Then
            'cancello la C
            Modgui.Items.Remove("'C'    (GUIDA AUTOSTRADA)")
        End If


        ' A count of 1 means only the placeholder is left. base is re-enabled because it was
        ' disabled above and the panel is not shown.
        If Modgui.Items.Count = 1 Then
            MsgBox("Impossibile aggiungere altre guide certificate. Il totale previsto è di 2 ore per ogni modulo suddivise in un massimo di 4 guide.")
            base.Enabled = True
            Exit Sub
        End If

        'verifica-----------------------------------------------------------------------------------------------------

        GroupGuide.Text = " Inserimento Nuova Guida "
        GroupGuide.BringToFront()
        GroupGuide.Visible = True

        Modgui.Focus()

    End Sub


    Private Sub btnAnnOsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnOsp.Click

        GroupGuide.Visible = False
        ' The date is cleared so the next opening starts blank, and base is re-enabled to undo the
        ' disabling done by the add handler.
        datagui.MyDate.Text = "  /  /    "
        base.Enabled = True
        btmadd.Focus()

    End Sub

    Private Sub oraigui_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles oraigui.LostFocus, cogistrgui.LostFocus, nomistrgui.LostFocus, targagui.LostFocus, duratagui.LostFocus, Modgui.LostFocus

        ' The sender is accessed late-bound, so one handler serves every control in the Handles
        ' list.
        sender.backcolor = Color.White
        If sender.name = "oraigui" Then
            Dim carattere As Char = Convert.ToChar("0")
            ' When the hour part is blank, the text is padded on the left with zeros, then on the
            ' right, to fill the five positions of the mask.
            If Len(Trim(oraigui.Text.ToString.Substring(0, 2))) = 0 Then oraigui.Text = oraigui.Text.PadLeft(5, carattere)

            oraigui.Text = oraigui.Text.PadRight(5, carattere)
        End If

    End Sub

    Private Sub oraigui_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles oraigui.GotFocus, cogistrgui.GotFocus, nomistrgui.GotFocus, targagui.GotFocus

        sender.backcolor = Color.Yellow
        sender.SelectionStart = 0
        ' The text is selected on entry so that typing replaces it.
        sender.SelectionLength = sender.ToString.Length

    End Sub

    Private Sub oraigui2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles duratagui.GotFocus, Modgui.GotFocus
        ' The dropdowns only get the highlight, with no text selection.
        sender.backcolor = Color.Yellow
    End Sub


End Class
