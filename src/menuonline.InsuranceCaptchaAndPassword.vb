Imports MySql.Data.MySqlClient

Partial Public Class menuonline
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The portal password panel: codautos2 lists the schools' codes, lUsername and oldpassw show
    ''' the user name and stored password of the chosen school, and newpassw and confNewPassw take
    ''' the new password typed twice.
    ''' </summary>
    Friend WithEvents GroupPassPortale As System.Windows.Forms.GroupBox
    Friend WithEvents codautos2 As System.Windows.Forms.ComboBox
    Friend WithEvents lUsername As System.Windows.Forms.Label
    Friend WithEvents newpassw As GarbeTo.MyTextBox
    Friend WithEvents oldpassw As GarbeTo.MyTextBox
    Friend WithEvents invio As System.Windows.Forms.Button
    Friend WithEvents confNewPassw As GarbeTo.MyTextBox

    ''' <summary>
    ''' Both are assigned afresh inside invio_Click's database update on each call; nothing else in
    ''' this file reads them.
    ''' </summary>
    Private commgeca As MySqlCommand
    Private OleDbTran As MySqlTransaction

    ''' <summary>
    ''' Sends the typed captcha to the page loaded in webvis, clicks the search button that matches
    ''' the vehicle type, waits for the page, then scans it for either the result table or an error;
    ''' only the first data row of the table is read.
    ''' </summary>
    Private Sub btnOKcap_Click(sender As Object, e As EventArgs) Handles btnOKcap.Click
        msgattesa.Text = "Conferma Codice Captcha in corso ...."
        ' An empty captcha stops here before anything on the page is touched, so the panel stays
        ' usable.
        If TextCaptcha.Text.Trim = "" Then
            MsgBox("Digitare i quattro numeri visibile nell'immagine.")
            TextCaptcha.Focus()
            Exit Sub
        End If
        attesa.BringToFront()
        attesa.Visible = True
        groupCodice.Visible = False
        webvis.Document.All("captcha").SetAttribute("value", TextCaptcha.Text.Trim)
        If ListaVeicoli.SelectedItem = "Ciclomotore" Then
            webvis.Document.All("ricercaCoperturaCiclomotore").InvokeMember("click")
        Else
            webvis.Document.All("ricercaCoperturaVeicolo").InvokeMember("click")
        End If
        ' blnbusy is set True here and the loop only pumps messages with DoEvents until it turns
        ' False; if arresta is raised the method jumps to its end, leaving the panels as they are
        ' now.
        blnbusy = True
        While blnbusy = True
            If arresta = True Then
                GoTo fineattesa2
            End If
            Application.DoEvents()
            If arresta = True Then
                GoTo fineattesa2
            End If
        End While
        ' messag and cosa are reset before the scan because the checks below and the other
        ' handlers read them.
        messag = ""
        cosa = ""
        htmlDoc = webvis.Document
        ' The first element that matches decides: id "listMovimenti" means the result table
        ' arrived, while a class name containing "errore-desc", "errori" or "messaggio" means an
        ' error whose text goes to messag; InStr returns a position, so any nonzero result counts
        ' as true.
        For Each htmlEle In htmlDoc.All
            If arresta Then Exit Sub
            If htmlEle.GetAttribute("id").ToString = "listMovimenti" Then
                cosa = "OK"
                GoTo fineattesa
            End If
            If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                cosa = "errore"
                messag = htmlEle.OuterText
                GoTo fineattesa
            End If
            If InStr(htmlEle.GetAttribute("classname").ToString, "messaggio") Then
                cosa = "errore"
                messag = htmlEle.OuterText
                GoTo fineattesa
            End If
        Next
fineattesa:

        ' Neither the table nor an error message was found, so the form is reset and the user
        ' starts over.
        If cosa = "" Then
            MsgBox("Si è verificato un errore inaspettato. Riprovare")
            resetta()
            Exit Sub
        End If

        If cosa = "errore" Then
            ' A captcha error keeps the search open: webvis is scrolled and resized to the captcha
            ' element's width and height, redrawn through GetFormImage into pictAttessa, and the
            ' code panel is shown again empty.
            If InStr(messag.ToString.ToUpper, "CAPTCHA") Then
                MsgBox("Codice digitato errato, riprovare.")
                If arresta Then Exit Sub
                htmlDoc = webvis.Document
                For Each htmlEle In htmlDoc.All
                    If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                        htmlEle.ScrollIntoView(True)
                        webvis.Width = htmlEle.GetAttribute("width")
                        webvis.Height = htmlEle.GetAttribute("height")
                        pictAttessa.Image = Nothing
                        pictAttessa.Image = GetFormImage()
                        Exit For
                    End If
                Next
                TextCaptcha.Text = ""
                groupCodice.BringToFront()
                groupCodice.Visible = True
                TextCaptcha.Focus()
                Exit Sub
            Else
                ' Any other error text from the page is shown as it stands, then the form is
                ' reset.
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                resetta()
                Exit Sub
            End If
        End If

        ' The table's first row holds the headers and the second the data; each column is matched
        ' by its upper-cased, trimmed header text, so the column order on the page does not
        ' matter. If headers 0 and 1 read "Targa" and "Copertura RCA", targa takes cell 0 and
        ' esito cell 1.
        htmlDoc = webvis.Document
        htmlEle = htmlDoc.GetElementById("listMovimenti")
        msgattesa.Text = "Lettura Esito in corso ...."
        Dim colonne As Integer
        colonne = htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Count
        Dim veicolo As String : veicolo = ""
        Dim targa As String : targa = ""
        Dim esito As String : esito = ""
        Dim comp As String : comp = ""
        Dim scad As String : scad = ""
        Dim el As HtmlElement
        el = htmlEle.GetElementsByTagName("tr")(1)
        For i = 0 To colonne - 1
            If arresta Then GoTo fineattesa2
            If UCase(Trim(htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Item(i).OuterText)) = "TIPO VEICOLO" Then
                veicolo = el.GetElementsByTagName("TD").Item(i).OuterText
            End If
            If UCase(Trim(htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Item(i).OuterText)) = "TARGA" Then
                targa = el.GetElementsByTagName("TD").Item(i).OuterText
            End If
            If UCase(Trim(htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Item(i).OuterText)) = "COMPAGNIA ASSICURATRICE" Then
                comp = el.GetElementsByTagName("TD").Item(i).OuterText
            End If
            If UCase(Trim(htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Item(i).OuterText)) = "DATA SCADENZA COPERTURA" Then
                scad = el.GetElementsByTagName("TD").Item(i).OuterText
            End If
            If UCase(Trim(htmlEle.GetElementsByTagName("tr")(0).GetElementsByTagName("th").Item(i).OuterText)) = "COPERTURA RCA" Then
                esito = el.GetElementsByTagName("TD").Item(i).OuterText
            End If
        Next i
        ' An outcome containing "non risulta" gets the short message without the company and the
        ' expiry date.
        If InStr(esito, "non risulta") Then
            msgeca.avviso.Text = "Per il veicolo " & veicolo & ", targato " & targa & ", il Portale ha risposto che : " & esito
        Else
            msgeca.avviso.Text = "Per il veicolo  " & veicolo & ", targato " & targa & ", il Portale ha risposto che : " & esito & ". La compagnia assicuratrice è :" & comp & " e la scadenza della polizza è il " & scad
        End If
        resetta()
        msgeca.ShowDialog()
        ' Enter is bound again to verificaAssi, so the next check can be started from the
        ' keyboard.
        Me.AcceptButton = Me.verificaAssi
fineattesa2:
    End Sub

    ''' <summary>
    ''' Resubmits the search with whatever is in TextCaptcha to get a fresh captcha image; under On
    ''' Error Resume Next a failing step is skipped and the following ones still run.
    ''' </summary>
    Private Sub btnricalcola_Click(sender As Object, e As EventArgs) Handles btnricalcola.Click
        On Error Resume Next
        pictAttessa.BringToFront()
        groupCodice.Enabled = False
        attesa.BringToFront()
        msgattesa.Text = "Rigenerazione Nuovo Codice Capthca"
        attesa.Visible = True
        webvis.Document.All("captcha").SetAttribute("value", TextCaptcha.Text.Trim)
        If ListaVeicoli.SelectedItem = "Ciclomotore" Then
            webvis.Document.All("ricercaCoperturaCiclomotore").InvokeMember("click")
        Else
            webvis.Document.All("ricercaCoperturaVeicolo").InvokeMember("click")
        End If
        blnbusy = True
        While blnbusy = True
            If arresta = True Then
                Exit Sub
            End If
            Application.DoEvents()
            If arresta = True Then
                Exit Sub
            End If
        End While
        ' Same capture as after a wrong captcha: webvis takes the captcha element's size so the
        ' bitmap shows just that image.
        htmlDoc = webvis.Document
        For Each htmlEle In htmlDoc.All
            If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                htmlEle.ScrollIntoView(True)
                webvis.Width = htmlEle.GetAttribute("width")
                webvis.Height = htmlEle.GetAttribute("height")
                pictAttessa.Image = Nothing
                pictAttessa.Image = GetFormImage()
                Exit For
            End If
        Next
        attesa.Visible = False
        groupCodice.Enabled = True
        TextCaptcha.Text = ""
        TextCaptcha.Focus()
    End Sub

    ''' <summary>
    ''' Leaves the captcha step and gives control back to the insurance search group.
    ''' </summary>
    Private Sub btnBackCap_Click(sender As Object, e As EventArgs) Handles btnBackCap.Click
        GroupAssicurazione.Enabled = True
        GroupAssicurazione.BringToFront()
        groupCodice.Visible = False
        Me.AcceptButton = Me.verificaAssi
    End Sub

    Private Sub groupCodice_Enter(sender As Object, e As EventArgs) Handles groupCodice.Enter

    End Sub

    ''' <summary>
    ''' Fills codautos2 with a "****" placeholder at index 0 and then each non-empty codaut of
    ''' frmmenu.dAutoscuole; the other handlers read row SelectedIndex - 1. With exactly two items,
    ''' meaning one school, that school is selected straight away.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        codautos2.Items.Clear()
        codautos2.Items.Add("****")
        lUsername.Text = ""
        oldpassw.Text = ""
        newpassw.Text = ""
        confNewPassw.Text = ""
        ' carico lista codici autoscuole
        Dim k As Integer
        For k = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not frmmenu.dAutoscuole.Item("codaut", k).Value Is Nothing Then
                codautos2.Items.Add(frmmenu.dAutoscuole.Item("codaut", k).Value.ToString)
            End If
        Next
        If codautos2.Items.Count <> 2 Then
            codautos2.SelectedIndex = 0
        Else
            codautos2.SelectedIndex = 1
        End If
        GroupPassPortale.BringToFront()
        GroupPassPortale.Visible = True
        ' base stays disabled while the panel is open; invio_Click enables it again only at its
        ' end.
        Me.base.Enabled = False

    End Sub

    ''' <summary>
    ''' Draws webvis at its current size into a new bitmap; callers resize webvis first, so the
    ''' image matches the captcha element.
    ''' </summary>
    Private Function GetFormImage() As Bitmap
        Dim Wid As Integer = webvis.Width
        Dim Hgt As Integer = webvis.Height
        Dim bm As Bitmap = New Bitmap(Wid, Hgt)
        webvis.DrawToBitmap(bm, New Rectangle(0, 0, Wid, Hgt))
        Return bm
    End Function

    ''' <summary>
    ''' Index 0 is the placeholder and clears all four fields; any other index shows the user name
    ''' (usport) and stored password (pasportdec) of row SelectedIndex - 1.
    ''' </summary>
    Private Sub codautos2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos2.SelectedIndexChanged
        If codautos2.SelectedIndex > 0 Then
            lUsername.Text = frmmenu.dAutoscuole.Item("usport", codautos2.SelectedIndex - 1).Value.ToString
            oldpassw.Text = frmmenu.dAutoscuole.Item("pasportdec", codautos2.SelectedIndex - 1).Value.ToString
        Else
            lUsername.Text = ""
            oldpassw.Text = ""
            newpassw.Text = ""
            confNewPassw.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checks the school and the new password, posts a SOAP password-change request, reads the
    ''' reply, and only on a "dtt:messaggio" reply stores the new password in the autoscuole table.
    ''' </summary>
    Private Sub invio_Click(sender As Object, e As EventArgs) Handles invio.Click
        If codautos2.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'")
            codautos2.Focus()
            codautos2.DroppedDown = True
            Exit Sub
        End If
        ' verifico che sia inserito
        If lUsername.Text.Trim = "" Then
            MsgBox("Il 'NOME UTENTE' per accedere al Portale non risulta impostato. Impossibile effettuare il cambio password.")
            Exit Sub
        End If
        If oldpassw.Text.Trim = "" Then
            MsgBox("La 'VECCHIA PASSWORD' per accedere al Portale non risulta impostata. Impossibile effettuare il cambio password.")
            Exit Sub
        End If
        If newpassw.Text.Trim = "" Then
            MsgBox("Digitare la 'NUOVA PASSWORD'.")
            newpassw.Focus()
            Exit Sub
        End If

        ' Only lengths under 8 are refused; longer passwords pass this check.
        If newpassw.Text.Length < 8 Then
            MsgBox("La 'NUOVA PASSWORD' deve essere di 8 caratteri. Deve contenere almeno una 'LETTERA', un 'NUMERO' ed un 'CARATTERE SPECIALE' (ad. es. '?^.!;+-/*£$%<>) ")
            newpassw.Focus()
            Exit Sub
        End If
        Dim lettera As Boolean : lettera = False
        Dim numero As Boolean : numero = False
        Dim carattere As Boolean : carattere = False
        Dim k As Integer
        ' Each character is checked: a space or code 38 ("&") stops at once; 65–90 and 97–122
        ' count as letters, 48–57 as digits, and the rest of 33–126 as special characters. For
        ' "Abc12345!", "A" sets lettera, "1" numero and "!" (33) carattere; characters outside
        ' ASCII set none of them.
        For k = 0 To newpassw.Text.Length - 1
            If newpassw.Text.Substring(k, 1) = " " Then
                MsgBox("La 'NUOVA PASSWORD' non può contenere spazi vuoti.")
                Exit Sub
            End If
            If AscW(newpassw.Text.Substring(k, 1)) = 38 Then
                MsgBox("L'utilizzo del carattere '&' non è consentito.")
                Exit Sub
            End If
            If (AscW(newpassw.Text.Substring(k, 1)) > 64 And AscW(newpassw.Text.Substring(k, 1)) < 91) Or (AscW(newpassw.Text.Substring(k, 1)) > 96 And AscW(newpassw.Text.Substring(k, 1)) < 123) Then lettera = True
            If AscW(newpassw.Text.Substring(k, 1)) > 47 And AscW(newpassw.Text.Substring(k, 1)) < 58 Then numero = True
            If AscW(newpassw.Text.Substring(k, 1)) > 32 And AscW(newpassw.Text.Substring(k, 1)) < 48 Or
               AscW(newpassw.Text.Substring(k, 1)) > 57 And AscW(newpassw.Text.Substring(k, 1)) < 65 Or
               AscW(newpassw.Text.Substring(k, 1)) > 90 And AscW(newpassw.Text.Substring(k, 1)) < 97 Or
               AscW(newpassw.Text.Substring(k, 1)) > 122 And AscW(newpassw.Text.Substring(k, 1)) < 127 Then
                carattere = True
            End If
        Next k
        If lettera = False Then
            MsgBox("La 'NUOVA PASSWORD' deve  contenere almeno una 'LETTERA'.")
            Exit Sub
        End If
        If numero = False Then
            MsgBox("La 'NUOVA PASSWORD' deve  contenere almeno una 'NUMERO'.")
            Exit Sub
        End If
        If carattere = False Then
            MsgBox("La 'NUOVA PASSWORD' deve  contenere almeno un 'CARATTERE SPECIALE' (ad es. '?^-/*£$%<>.")
            Exit Sub
        End If
        If oldpassw.Text = newpassw.Text Then
            MsgBox("La 'NUOVA PASSWORD' deve essere diversa dalla 'VECCHIA'.")
            Exit Sub
        End If

        If confNewPassw.Text = "" Then
            MsgBox("Confermare la 'NUOVA PASSWORD'")
            confNewPassw.Focus()
            Exit Sub
        End If

        ' confNewPassw must equal newpassw exactly; after this, the envelope sends newpassw for
        ' both the new and the confirmed password.
        If confNewPassw.Text <> newpassw.Text Then
            MsgBox("La 'NUOVA PASSWORD' e la 'CONFERMA PASSW' non coincidono.")
            newpassw.Focus()
            Exit Sub
        End If

        ' qua invio idutente vecchia password, nuova password e conferma nuova password
        msgattesa.Text = "Attendere, Invio Richiesta in corso ......."
        attesa.BringToFront()
        attesa.Visible = True
        GroupPassPortale.Enabled = False
        Dim risu As Object
        ' The request goes through the WinHttp COM object, late-bound; open with False makes send
        ' synchronous, so the form waits here for the reply.
        risu = CreateObject("WinHttp.WinHttpRequest.5.1")
        '                                                       https://www.ilportaledellautomobilista.it/eai/sicurezza-ws-pass/services/<servizio>
        risu.open("POST", My.Settings.urlministero & "eai/sicurezza-ws-pass/services/cambioPassword", False)
        risu.setRequestHeader("Host", New Uri(My.Settings.urlministero).Authority)
        Dim dati As String
        ' The SOAP envelope is built by hand; each value passes through SecurityElement.Escape so
        ' characters such as "<", ">" or quotes cannot break the XML.
        dati = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
        dati = dati & vbLf & "<SOAP-ENV:Envelope"
        dati = dati & vbLf & "xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"">"
        dati = dati & vbLf & "<SOAP-ENV:Header>"
        dati = dati & vbLf & "</SOAP-ENV:Header>"
        dati = dati & vbLf & "<SOAP-ENV:Body>"
        dati = dati & vbLf & "<sic:richiestaCambioPassword"
        dati = dati & vbLf & "xmlns:sic=""http://www.dtt.it/xsd/Sicurezza"""
        dati = dati & vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        dati = dati & vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/Sicurezza"">"
        dati = dati & vbLf & "<sic:idUtente>" & System.Security.SecurityElement.Escape(lUsername.Text) & "</sic:idUtente>"
        dati = dati & vbLf & "<sic:vecchiaPassword>" & System.Security.SecurityElement.Escape(oldpassw.Text) & "</sic:vecchiaPassword>"
        dati = dati & vbLf & "<sic:nuovaPassword>" & System.Security.SecurityElement.Escape(newpassw.Text) & "</sic:nuovaPassword>"
        dati = dati & vbLf & "<sic:confermaNuovaPassword>" & System.Security.SecurityElement.Escape(newpassw.Text) & "</sic:confermaNuovaPassword>"
        dati = dati & vbLf & "</sic:richiestaCambioPassword>"
        dati = dati & vbLf & "</SOAP-ENV:Body>"
        dati = dati & vbLf & "</SOAP-ENV:Envelope>"

        risu.setRequestHeader("Content-Type", "text/xml; charset=UTF-8")
        risu.setRequestHeader("Content-Length", Len(dati))
        risu.setRequestHeader("Pragma", "no-cache")
        risu.setRequestHeader("Cache-Control", "no-cache")
        Dim risuHTML As String : risuHTML = ""
        ' A failed send gives the panel back and stops, so nothing is saved locally.
        Try
            risu.send(dati)
            risuHTML = risu.responseText
        Catch ex As Exception
            attesa.Visible = False
            risuHTML = "Errore durante l'invio dei dati al C.E.D.  :" & vbLf & ex.Message
            msgeca.avviso.Text = risuHTML
            msgeca.ShowDialog()
            GroupPassPortale.Enabled = True
            Exit Sub
        End Try
        attesa.Visible = False
        GroupPassPortale.Enabled = True

        ' Plain text checks on the raw reply come before any parsing: a not-authorised notice, a
        ' reply that mentions the portal's own pages, and a reply without a SOAP envelope each end
        ' the request with a message.
        If InStr(1, risuHTML, "autorizzato ad accedere al servizio selezionato") Then
            risuHTML = "Utente non autorizzato ad accedere al servizio selezionato."
            msgeca.avviso.Text = risuHTML
            msgeca.ShowDialog()
            Exit Sub
        End If
        If InStr(1, risuHTML, "ilportaledellautomobilista") Then
            risuHTML = "I Server del C.E.D. hanno risposto in maniera inaspettata."
            msgeca.avviso.Text = risuHTML
            msgeca.ShowDialog()
            Exit Sub
        End If
        If InStr(1, risuHTML, "<SOAP-ENV:Envelope") = 0 Then
            risuHTML = "Impossibile collegarsi ai Web Sevice."
            msgeca.avviso.Text = risuHTML
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim messa As String : messa = ""
        If risuHTML = "" Then
            messa = "I Web Service hanno risposto con un messaggio vuoto."
            msgeca.avviso.Text = messa
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim p1, p2 As Integer
        ' For a SOAP fault, p1 moves past the ">" of the opening faultstring tag and p2 finds the
        ' closing tag; for '<faultstring xml:lang="it">X</faultstring>', Mid returns "X".
        If InStr(1, risuHTML, "<faultstring xml:lang=") Then
            p1 = InStr(1, risuHTML, "<faultstring xml:lang=")
            p1 = InStr(p1, risuHTML, ">")
            p1 = p1 + 1
            p2 = InStr(p1, risuHTML, "</faultstring>")
            messa = Mid(risuHTML, p1, p2 - p1)
            msgeca.avviso.Text = messa
            msgeca.ShowDialog()
            Exit Sub
        End If
        Dim xmlDoc As New Xml.XmlDocument
        xmlDoc.LoadXml(risuHTML)
        messa = ""

        ' Without "dtt:messaggio" the reply is taken as an error: the text of each child of every
        ' "dtt:descrizioneErrore" is joined line by line, a generic text fills an empty result,
        ' and messa is never empty here, so this branch always exits before saving.
        If xmlDoc.GetElementsByTagName("dtt:messaggio").Count = 0 Then
            If xmlDoc.GetElementsByTagName("dtt:errore").Count > 0 Then
                For Each nodo As Xml.XmlNode In xmlDoc.GetElementsByTagName("dtt:descrizioneErrore")
                    For k = 0 To nodo.ChildNodes.Count - 1
                        messa = messa & nodo.ChildNodes.Item(k).InnerText & vbLf
                    Next
                Next
            End If
            If messa = "" Then
                messa = "I Web Service del CED hanno risposto che si è verificato un errore senza specificarne il tipo."
            End If
            If InStr(1, messa, "Errore di validazione") > 0 And InStr(1, messa, "string value") > 0 Then
                messa = "Uno o più dati inviati al C.E.D. non sono stati ritenuti validi."
            End If
            If messa <> "" Then
                msgeca.avviso.Text = messa
                msgeca.ShowDialog()
                Exit Sub
            End If
        Else
            ' The first "dtt:messaggio" is shown and the new password is then saved locally.
            messa = xmlDoc.GetElementsByTagName("dtt:messaggio").Item(0).InnerText
            msgeca.avviso.Text = messa
            msgeca.ShowDialog()
        End If

        ' aggiorno il db e salvo la password
        messag = ""
        ' The new password goes into pasportdec of the school row picked in codautos2, inside a
        ' transaction; a failed update rolls back and a failed connection is caught outside, and
        ' in both cases messag tells the user to enter the password by hand.
        Try
            Using conngeca As New MySqlConnection(strMySqlConn)
                conngeca.Open()
                Try
                    commgeca = New MySqlCommand
                    commgeca = conngeca.CreateCommand()
                    OleDbTran = conngeca.BeginTransaction

                    Dim msql As String = "Update autoscuole Set pasportdec = ? WHERE idautoscuole= " & CInt(frmmenu.dAutoscuole.Item("idautoscuole", codautos2.SelectedIndex - 1).Value.ToString)
                    commgeca.CommandText = msql
                    commgeca.Transaction = OleDbTran
                    commgeca.Parameters.Add("@pasportdec", MySqlDbType.VarChar)
                    commgeca.Parameters("@pasportdec").Value = newpassw.Text
                    commgeca.ExecuteNonQuery()
                    OleDbTran.Commit()
                Catch ex As Exception
                    messag = "Errore durante il salvataggio in archivio della 'NUOVA PASSWORD' :" & vbLf & ex.Message & vbLf & "Inserire manualmente la nuova password, da 'IMPOSTAZIONI GE.C.A.'- 'DATI AUTOSCUOLA'"
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch exc As Exception
            messag = "La password è stata modificata ma non è stato possibile salvarla in archivio per problemi di connessione :" & vbLf & exc.Message & vbLf & "Inserire manualmente la nuova password, da 'IMPOSTAZIONI GE.C.A.'- 'DATI AUTOSCUOLA'"
        End Try
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If

        ' Resets and hides the panel, enables base again and reloads the schools through
        ' caricaautoscuole so the stored password is read afresh.
        GroupPassPortale.Enabled = True
        GroupPassPortale.Visible = False
        lUsername.Text = ""
        oldpassw.Text = ""
        newpassw.Text = ""
        confNewPassw.Text = ""
        Me.base.Enabled = True
        caricaautoscuole(Me)
    End Sub

End Class
