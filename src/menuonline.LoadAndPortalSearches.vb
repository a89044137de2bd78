' Loading, reset and the handlers of menuonline: the opening of the renewal-list
' and neopatentati panels, the licence/points/anomaly search, the browser's page-loaded event.
Partial Public Class menuonline
    Inherits System.Windows.Forms.Form

    Private Sub menuonline_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The school lists hold the "****" placeholder first: item n is row n-1 of dAutoscuole.
        For Each cb In {codautos, codautosCamb}
            cb.Items.Clear()
            cb.Items.Add("****")
            For y As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
                If Not IsNothing(frmmenu.dAutoscuole.Item("codaut", y).Value) Then cb.Items.Add(frmmenu.dAutoscuole.Item("codaut", y).Value.ToString)
            Next
            cb.SelectedIndex = If(cb.Items.Count = 2, 1, 0)
        Next
        ListaVeicoli.SelectedIndex = 0
        codListaVeicoli.SelectedIndex = 0
    End Sub

    ''' <summary>Stops the browser steps in progress and gives the main panel back.</summary>
    Private Sub resetta()
        arresta = True
        blnbusy = False
        attesa.Visible = False
        For Each g In {GroupAssicurazione, groupCodice, GroupTarga, GroupCodice2}
            g.Enabled = True
            g.Visible = False
        Next
        AcceptButton = Nothing
        base.Enabled = True
    End Sub

    Private Sub webvis_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles webvis.DocumentCompleted
        ' The wait loops spin on blnbusy until the page has loaded.
        blnbusy = False
    End Sub

    Private Sub btnPrimeFasi_Click(sender As Object, e As EventArgs) Handles btnPrimeFasi.Click
        btnRicCrediti_Click(sender, e)
        GroupStaPrimaFase.Text = " Stampa Prime Fasi Rinnovi "
        labIni.Visible = True
        labFine.Visible = True
        iniz.Visible = True
        fine.Visible = True
        iniz.MyDate.Text = Now.AddMonths(-1).ToShortDateString
        fine.MyDate.Text = Now.ToShortDateString
    End Sub

    Private Sub btnTarga_Click(sender As Object, e As EventArgs) Handles btnTarga.Click
        targa.Text = ""
        GroupTarga.BringToFront()
        GroupTarga.Visible = True
        base.Enabled = False
        AcceptButton = BtmRecupera
        targa.Focus()
    End Sub

    Private Sub btnChiudiTarga_Click(sender As Object, e As EventArgs) Handles btnChiudiTarga.Click
        GroupTarga.Visible = False
        AcceptButton = Nothing
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the portal's last-revision page for the plate in targa and shows its captcha in
    ''' GroupCodice2 (confirmed by Button3_Click_2).
    ''' </summary>
    Private Sub BtmRecupera_Click(sender As Object, e As EventArgs) Handles BtmRecupera.Click
        If targa.Text.Trim.Length < 5 Then
            MsgBox("Digitare correttamente la 'Targa Veicolo'.")
            targa.Focus()
            Exit Sub
        End If
        arresta = False
        cosa = ""
        attesa.BringToFront()
        msgattesa.Text = "Caricamento Verifica Revisione Portale in corso ....."
        attesa.Visible = True
        GroupTarga.Enabled = False
        blnbusy = True
        webvis.Navigate(My.Settings.urlministero & "web/portale-automobilista/ext/verifica-revisione?targa=" & Uri.EscapeDataString(targa.Text.Trim))
        While blnbusy
            If arresta Then Exit Sub
            Application.DoEvents()
        End While
        htmlDoc = webvis.Document
        For Each htmlEle In htmlDoc.All
            If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                webvis.Width = htmlEle.GetAttribute("width")
                webvis.Height = htmlEle.GetAttribute("height")
                PictAttesa2.Image = GetFormImage()
                cosa = "trovato"
                Exit For
            ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Then
                messag = htmlEle.OuterText
                cosa = "errore"
                Exit For
            End If
        Next
        attesa.Visible = False
        If cosa <> "trovato" Then
            msgeca.avviso.Text = If(cosa = "errore", messag, "Impossibile aprire la pagina di verifica del Portale. Riprovare.")
            msgeca.ShowDialog()
            resetta()
            Exit Sub
        End If
        GroupCodice2.BringToFront()
        GroupCodice2.Visible = True
        AcceptButton = btnOKcap2
        TextCaptcha2.Text = ""
        TextCaptcha2.Focus()
    End Sub

    ''' <summary>
    ''' The search of GroupRIcercaPatente (its caption says which): licence check by licence number or holder's fiscal code, or
    ''' the anomalies of a request by protocol, through the portal, or the points balance (saldopuntipratica).
    ''' </summary>
    Private Async Sub btnCercaPatente_Click(sender As Object, e As EventArgs) Handles btnCercaPatente.Click
        If codautos.SelectedIndex < 1 Then
            MsgBox("Selezionare il 'Codice Autoscuola' con cui effettuare la connessione.")
            codautos.Focus()
            Exit Sub
        End If
        If InStr(GroupRIcercaPatente.Text, "Saldo") > 0 Then
            Await saldopuntipratica(Me, Nothing)
            ' the panel stays open over the disabled base
            base.Enabled = False
            Exit Sub
        End If
        Dim anomalia As Boolean = InStr(GroupRIcercaPatente.Text, "Anomalia") > 0
        Dim chiave As String = If(anomalia, txtProtocollo.Text, txtnpatente.Text).Trim
        If chiave = "" AndAlso Not anomalia Then chiave = TXTCODFISC.Text.Trim
        If chiave = "" Then
            MsgBox(If(anomalia, "Digitare il 'Protocollo' della richiesta.", "Digitare il numero della patente o il codice fiscale."))
            Exit Sub
        End If
        Dim conn As New connessioneportalenew
        conn.userp.Text = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
        conn.passp.Text = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        conn.pinp.Text = frmmenu.dAutoscuole.Item("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        conn.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
        conn.azione.Text = If(anomalia, "ANOMALIA", "VERIFICA")
        conn.VALORE.Text = chiave
        conn.ShowDialog(Me)
        If Not anomalia AndAlso conn.DATO <> "" Then
            ' a fiscal code (16 characters) is sent as such: the licence is its holder's
            If chiave.Length = 16 Then chiave = "del codice fiscale " & chiave
            msgeca.avviso.Text = If(conn.DATO = "ESISTE", "La patente " & chiave & " risulta presente nell'archivio del C.E.D.", "La patente " & chiave & " non risulta presente nell'archivio del C.E.D.")
            msgeca.ShowDialog()
        End If
    End Sub

    Private Sub btnEsci_Click(sender As Object, e As EventArgs) Handles btnEsci.Click
        Close()
    End Sub

    ''' <summary>The search of the requests on the ministry's service (visced), from which a request is acquired.</summary>
    Private Sub btnRicRichieste_Click(sender As Object, e As EventArgs) Handles btnRicRichieste.Click
        visced.ShowDialog()
    End Sub

    Private Sub btnSistArchivi_Click(sender As Object, e As EventArgs) Handles btnSistArchivi.Click
        sistArchivi.ShowDialog()
    End Sub
End Class
