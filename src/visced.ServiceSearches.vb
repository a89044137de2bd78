Imports System.Drawing.Printing

Partial Public Class visced
    Inherits System.Windows.Forms.Form

    ' The dtt: criterion element "tag" with its value, or nothing when its option is not ticked.
    Private Shared Function crit(scelto As Boolean, tag As String, valore As String) As String
        If Not scelto Then Return ""
        Return vbLf & "<dtt:" & tag & ">" & System.Security.SecurityElement.Escape(Trim(valore)) & "</dtt:" & tag & ">"
    End Function

    ' State code of the ticked state search plus the date range, as the services take them.
    Private Shared Function critdate(scelto As Boolean, stato As String, dal As MiaData, al As MiaData) As String
        If Not scelto Then Return ""
        Return crit(True, "stato", stato) & crit(True, "dataInserimentoDa", Format(CDate(dal.MyDate.Text), "yyyy-MM-dd")) &
            crit(True, "dataInserimentoA", Format(CDate(al.MyDate.Text), "yyyy-MM-dd"))
    End Function

    ''' <summary>
    ''' Runs one search on the C.E.D. web service "servizio" with the school, the office (MCTC) and
    ''' the criteria given, then lists the requests found (elements sElenco) in eleRicerca: type
    ''' of the search, school credentials and office on each row.
    ''' </summary>
    Private Sub cerca(servizio As String, criteri As String, sElenco As String)
        eleRicerca.Rows.Clear()
        Application.DoEvents()
        Dim utente As String = frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString
        Dim password As String = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        Dim corpo As String = "<dtt:codOperatore>" & Trim(codautos.SelectedItem) & "</dtt:codOperatore>" & vbLf &
            "<dtt:uffOperativo>" & prefprot.Text & "</dtt:uffOperativo>" & criteri & vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"
        Dim risposta As String = modulo.inviows("/services/" & servizio, modulo.wsRichiesta(servizio & "Request", corpo), utente, password)
        Dim esito As String = modulo.LeggiWsEsami(risposta, TIPOISCR.SelectedItem, "CONTARECORD", servizio & "Response", sElenco)
        If InStr(esito, "OK") = 0 Then Exit Sub
        lRisultatiTOT.Text = "RISULTATI DELLA RICERCA   (" & esito.Substring(0, InStr(esito, "OK") - 1) & "  CORRISPONDENZA TROVATA)"
        If modulo.LeggiWsEsami(risposta, TIPOISCR.SelectedItem, "ELENCO", servizio & "Response", sElenco) <> "OK" Then Exit Sub
        Dim doc As New Xml.XmlDocument
        doc.LoadXml(risposta)
        Dim nodi = doc.GetElementsByTagName(sElenco)
        For r As Integer = 0 To Math.Min(nodi.Count, eleRicerca.RowCount) - 1
            ' Renewals and certificates carry the protocol as pren:protocollo.
            If Convert.ToString(eleRicerca("eleprotocollo", r).Value) = "" Then eleRicerca("eleprotocollo", r).Value = modulo.wsValore(nodi(r).OuterXml, "pren:protocollo")
            eleRicerca("elemotivo", r).Value = modulo.wsValore(nodi(r).OuterXml, "pren:motivazione")
            eleRicerca("eletipcqc", r).Value = modulo.wsValore(nodi(r).OuterXml, "pren:tipoCqc")
            eleRicerca("ELETIPOISCR", r).Value = TIPOISCR.SelectedItem
            eleRicerca("eleutente", r).Value = utente
            eleRicerca("elepassword", r).Value = password
            eleRicerca("elemctc", r).Value = prefprot.Text
        Next
    End Sub

    Private Sub ricEsame()
        cerca("ricercaRichiestaEsame", crit(ESAM1.Checked, "marcaOperativaProtocolloRichiesta", ricprot.Text) &
              crit(ESAM2.Checked, "numeroPatente", ricpatente.Text) & crit(ESAM3.Checked, "codiceFiscale", riccodfisc.Text) &
              critdate(ESAM4.Checked, ricstatorichcod.Items(ricstatorich.SelectedIndex), dalesami, alesami), "pren:elencoRichiesteEsame")
    End Sub

    Private Sub ricDupl()
        cerca("ricercaPrenotazione", crit(CHECKPAT1.Checked, "marcaOperativa", ricprotpat.Text) & crit(CHECKPAT2.Checked, "cognome", cognoPat.Text) &
              critdate(CHECKPAT3.Checked, ricstatorichpatcod.Items(ricstatorichpat.SelectedIndex), dalPat, AlPat), "pren:dettaglioPrenotazione")
    End Sub

    Private Sub ricRinn()
        cerca("ricercaGestioneRinnovo", crit(RIN1.Checked, "protocollo", ricprotrinn.Text) & crit(RIN2.Checked, "numeroPatente", ricpatenterinn.Text) &
              crit(RIN2.Checked, "cognome", cognoRinn.Text) & critdate(RIN3.Checked, ricstatorichrinncod.Items(ricstatorichrinn.SelectedIndex), DalRinn, AlRinn),
              "pren:elencoRichiesteRinnovoPatente")
    End Sub

    Private Sub ricPatcqc()
        cerca("ricercaPrenotazionePatentiCqc", crit(CQCPAT1.Checked, "marcaOperativa", ricprotpatcqc.Text) & crit(CQCPAT2.Checked, "numeroPatente", ricpatentepatcqc.Text) &
              crit(CQCPAT3.Checked, "cognome", cognocqc.Text) & critdate(CQCPAT4.Checked, ricstatorichpatcqccod.Items(ricstatorichpatcqc.SelectedIndex), dalpatcqc, alpatcqc),
              "pren:prenotazionePatentiCqc")
    End Sub

    Private Sub ricPatcqcCARD()
        cerca("ricercaPrenotazioneCQC", crit(CQCCARD1.Checked, "marcaOperativa", ricprotcqccard.Text) & crit(CQCCARD2.Checked, "numeroPatente", ricpatentecqccard.Text) &
              crit(CQCCARD3.Checked, "cognome", cognocqccard.Text) & critdate(CQCCARD4.Checked, ricstatorichcqccardcod.Items(ricstatorichcqccard.SelectedIndex), dalpatcqccard, alpatcqccard),
              "pren:prenotazioneCQC")
    End Sub

    Private Sub ricCM()
        Dim stato As String = ""
        If cm2.Checked Then stato = ricstatorichCMcod.Items(ricstatorichCM.SelectedIndex)
        cerca("ricercaRichiestaCertificatoMedico", crit(CM1.Checked, "idRichiesta", ricidrichiesta.Text) & crit(cm2.Checked, "stato", stato) &
              If(cm3.Checked, crit(True, "dataInserimentoDa", Format(CDate(dalCM.MyDate.Text), "yyyy-MM-dd")) & crit(True, "dataInserimentoA", Format(CDate(alCM.MyDate.Text), "yyyy-MM-dd")), ""),
              "pren:richiestaCertificatoMedico")
    End Sub

    ''' <summary>
    ''' Opens the request of the row in dettaglio: its detail is asked to the C.E.D. by protocol
    ''' (by request id for medical certificates) with the credentials kept on the row.
    ''' </summary>
    Private Sub eleRicerca_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleRicerca.CellDoubleClick
        Dim r As Integer = e.RowIndex
        If r < 0 OrElse r >= eleRicerca.RowCount OrElse eleRicerca.Rows(r).IsNewRow Then r = 0
        If eleRicerca.RowCount = 0 OrElse eleRicerca.Rows(r).IsNewRow Then Exit Sub
        eleRicerca.CurrentCell = eleRicerca("elecognome", r)
        Dim prot As String = Convert.ToString(eleRicerca("eleprotocollo", r).Value).Trim
        Dim tipo As String = Convert.ToString(eleRicerca("ELETIPOISCR", r).Value)
        Dim servizio As String = "ricercaRichiestaEsame", corpo As String = crit(True, "marcaOperativaProtocolloRichiesta", prot), azione As String = "ESAME"
        If InStr(tipo, "DUPLICATO") Then
            azione = "PATENTE"
            servizio = If(InStr(Convert.ToString(eleRicerca("elemotivo", r).Value), "CONV") > 0, "dettaglioPrenotazioneConversione", "dettaglioPrenotazioneDuplicato")
            corpo = crit(True, "marcaOperativa", prot)
        ElseIf InStr(tipo, "RINNOVI") Then
            azione = "RINNOVO" : servizio = "dettaglioRinnovoPatente" : corpo = crit(True, "protocollo", prot)
        ElseIf InStr(tipo, "PATENTI CQC") Then
            azione = "PATENTECQC" : servizio = "dettaglioPrenotazionePatentiCqc" : corpo = crit(True, "marcaOperativa", prot)
        ElseIf InStr(tipo, "CQC CARD") Then
            azione = "CQCCARD" : servizio = "dettaglioPrenotazioneCQC" : corpo = crit(True, "marcaOperativa", prot)
        ElseIf InStr(tipo, "CERTIFICATI") Then
            azione = "CERTIFICATO" : servizio = "dettaglioRichiestaCertificatoMedico" : corpo = crit(True, "idRichiesta", eleRicerca("eleidrichiesta", r).Value)
        End If
        If azione = "ESAME" Then corpo = "<dtt:codOperatore>" & Trim(eleRicerca("eleautosc", r).Value) & "</dtt:codOperatore>" & vbLf &
            "<dtt:uffOperativo>" & eleRicerca("elemctc", r).Value & "</dtt:uffOperativo>" & corpo & vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"
        Dim risposta As String = modulo.inviows("/services/" & servizio, modulo.wsRichiesta(servizio & "Request", corpo), eleRicerca("eleutente", r).Value, eleRicerca("elepassword", r).Value)
        Dim errore As String = modulo.wsErrore(risposta)
        If errore <> "" Then
            msgeca.avviso.Text = errore
            msgeca.ShowDialog()
            Exit Sub
        End If
        dettaglio.vAzione.Text = azione
        dettaglio.RichTextBox1.Text = risposta
        dettaglio.autosc.Text = Convert.ToString(eleRicerca("eleautosc", r).Value)
        dettaglio.mctc.Text = Convert.ToString(eleRicerca("elemctc", r).Value)
        ' Opened from the menu the request is acquired into the archive; opened from a practice
        ' form (its "ricerca protocollo") its protocol and dates go back to that form.
        dettaglio.BtnAcquisisci.Visible = Owner Is Nothing
        dettaglio.btnProt.Visible = Owner IsNot Nothing
        dettaglio.ShowDialog(Me)
    End Sub

    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click
        If eleRicerca.RowCount = 0 Then Exit Sub
        finestrastampa.Document = documentodastampare
        If finestrastampa.ShowDialog() = DialogResult.OK Then documentodastampare.PrintController = New StandardPrintController : documentodastampare.Print()
    End Sub

    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click
        If eleRicerca.RowCount = 0 Then Exit Sub
        anteprima.Document = documentodastampare
        anteprima.ShowDialog()
    End Sub

    Private Sub documentodastampare_BeginPrint(sender As Object, e As PrintEventArgs) Handles documentodastampare.BeginPrint
        elementi = 0
        numeropagina = 0
        numeropagine = Math.Ceiling(eleRicerca.RowCount / 36)
    End Sub

    Private Sub backCand_Click(sender As Object, e As EventArgs) Handles backCand.Click
        Me.Close()
    End Sub

    Private Sub ricerca_GotFocus(sender As Object, e As EventArgs) Handles TIPOISCR.GotFocus, codautos.GotFocus, cognoPat.GotFocus, cognoRinn.GotFocus, cognocqc.GotFocus, cognocqccard.GotFocus, riccodfisc.GotFocus, ricpatente.GotFocus, ricpatentecqccard.GotFocus, ricpatentepatcqc.GotFocus, ricpatenterinn.GotFocus, ricprot.GotFocus, ricprotcqccard.GotFocus, ricprotpat.GotFocus, ricprotpatcqc.GotFocus, ricprotrinn.GotFocus, ricstatorich.GotFocus, ricstatorichpat.GotFocus, ricstatorichpatcqc.GotFocus, ricstatorichrinn.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub ricerca_LostFocus(sender As Object, e As EventArgs) Handles TIPOISCR.LostFocus, codautos.LostFocus, cognoPat.LostFocus, cognoRinn.LostFocus, cognocqc.LostFocus, cognocqccard.LostFocus, riccodfisc.LostFocus, ricpatente.LostFocus, ricpatentecqccard.LostFocus, ricpatentepatcqc.LostFocus, ricpatenterinn.LostFocus, ricprot.LostFocus, ricprotcqccard.LostFocus, ricprotpat.LostFocus, ricprotpatcqc.LostFocus, ricprotrinn.LostFocus, ricstatorich.LostFocus, ricstatorichpat.LostFocus, ricstatorichpatcqc.LostFocus, ricstatorichrinn.LostFocus
        sender.BackColor = Color.White
    End Sub

    ' A protocol field is entered from its first position.
    Private Sub ricprot_MouseClick(sender As Object, e As MouseEventArgs) Handles ricprot.MouseClick, ricprotcqccard.MouseClick, ricprotpat.MouseClick, ricprotpatcqc.MouseClick, ricprotrinn.MouseClick
        If sender.Text.Trim = "" Then sender.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' The search panel of the chosen request type is shown and the others hidden (index 1..6 of
    ''' TIPOISCR: exam, duplicate/conversion, renewal, CQC licence, CQC card, medical certificate).
    ''' </summary>
    Private Sub TIPOISCR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPOISCR.SelectedIndexChanged
        Dim pannelli() As Control = {GroupEsame, GroupPatente, GroupRinnovo, GroupCQCPAT, GroupCQCCARD, groupCM}
        For i As Integer = 0 To pannelli.Length - 1
            pannelli(i).Visible = (TIPOISCR.SelectedIndex = i + 1)
        Next
        eleRicerca.Rows.Clear()
        esitooperazione.Visible = False
    End Sub

    ' The state and date criteria go together: ticking the state search empties the other
    ' criteria of the same panel.
    Private Sub criterio_CheckedChanged(sender As Object, e As EventArgs) Handles RIN3.CheckedChanged, CQCPAT1.CheckedChanged, CQCPAT2.CheckedChanged, CQCPAT3.CheckedChanged, CQCPAT4.CheckedChanged, CQCCARD1.CheckedChanged, CQCCARD2.CheckedChanged, CQCCARD3.CheckedChanged, CQCCARD4.CheckedChanged
        If Not sender.Checked Then Exit Sub
        Dim gruppo() As CheckBox = If(sender.Name.StartsWith("CQCPAT"), {CQCPAT1, CQCPAT2, CQCPAT3, CQCPAT4}, If(sender.Name.StartsWith("CQCCARD"), {CQCCARD1, CQCCARD2, CQCCARD3, CQCCARD4}, {RIN1, RIN2, RIN3}))
        For Each c As CheckBox In gruppo
            If c IsNot sender Then c.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' The school's office (pref) is the MCTC of the search, as sistArchivi sets it: only RM lets the user
    ''' type its office (R and a digit); with no school chosen it is empty and locked.
    ''' </summary>
    Private Sub codautos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos.SelectedIndexChanged
        Dim pref As String = If(codautos.SelectedIndex > 0, frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString, "")
        prefprot.Mask = If(pref = "RM", "\R#", "")
        If pref <> "RM" Then prefprot.Text = pref
        prefprot.Enabled = (pref = "RM")
    End Sub

    ''' <summary>
    ''' The state of a request, as the C.E.D. gives it (the hidden list of the search panel's states), is
    ''' shown in the words of the visible list at the same place, as sistArchivi shows its states.
    ''' </summary>
    Private Sub eleRicerca_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles eleRicerca.CellFormatting
        If e.RowIndex < 0 OrElse eleRicerca.Columns(e.ColumnIndex).Name <> "elestato" OrElse TIPOISCR.SelectedIndex < 1 Then Exit Sub
        Dim codici() As ComboBox = {ricstatorichcod, ricstatorichpatcod, ricstatorichrinncod, ricstatorichpatcqccod, ricstatorichcqccardcod, ricstatorichCMcod}
        Dim parole() As ComboBox = {ricstatorich, ricstatorichpat, ricstatorichrinn, ricstatorichpatcqc, ricstatorichcqccard, ricstatorichCM}
        Dim i As Integer = codici(TIPOISCR.SelectedIndex - 1).Items.IndexOf(e.Value)
        If i > 0 Then e.Value = parole(TIPOISCR.SelectedIndex - 1).Items(i)
    End Sub

    Private Sub eleRicerca_CellContentClick(sender As Object, e As EventArgs) Handles eleRicerca.CellContentClick, ricpatentecqccard.TextChanged
    End Sub

End Class
