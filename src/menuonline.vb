' Runs two tool panels on a form. The first sends a SOAP request for a renewal print list, or runs
' a chain of credit searches over five request kinds. The second drives the embedded webvis
' browser through a vehicle insurance-coverage lookup until a captcha image is shown for the user
' to type. The SOAP and credit paths take their credentials from the row of frmmenu.dAutoscuole
' that matches the selected combo entry, offset by one for the placeholder. Long steps raise the
' attesa overlay and pump Application.DoEvents. The browser path is a chain of navigate-and-poll
' stages that share the blnbusy, arresta, cosa and messag fields, and each stage must find its
' expected page elements before the next one runs.
Imports Newtonsoft.Json
Partial Public Class menuonline
    Inherits System.Windows.Forms.Form

    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents webvis As System.Windows.Forms.WebBrowser
    Friend WithEvents targa As GarbeTo.MyTextBox
    Friend WithEvents GroupStaPrimaFase As System.Windows.Forms.GroupBox
    Friend WithEvents fine As GarbeTo.MiaData
    Friend WithEvents iniz As GarbeTo.MiaData
    Friend WithEvents CodautosStaRin As System.Windows.Forms.ComboBox
    Friend WithEvents esitoverificastarinn As GarbeTo.MyTextBox
    Friend WithEvents groupCodice As System.Windows.Forms.GroupBox
    Friend WithEvents GroupAssicurazione As System.Windows.Forms.GroupBox
    Friend WithEvents ListaVeicoli As System.Windows.Forms.ComboBox
    Friend WithEvents verificaAssi As System.Windows.Forms.Button
    Friend WithEvents targassi As GarbeTo.MyTextBox
    ''' <summary>
    ''' codListaVeicoli holds the type codes written into the page and is matched to ListaVeicoli by
    ''' index.
    ''' </summary>
    Friend WithEvents codListaVeicoli As System.Windows.Forms.ComboBox
    Friend WithEvents btnOKcap As System.Windows.Forms.Button
    ''' <summary>
    ''' pictAttessa receives the captured captcha image at the end of the insurance check.
    ''' </summary>
    Friend WithEvents pictAttessa As System.Windows.Forms.PictureBox
    Friend WithEvents TextCaptcha As GarbeTo.MyTextBox
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' crediti is a label used as a flag: after the credit searches its text is compared with SI.
    ''' </summary>
    Friend WithEvents crediti As System.Windows.Forms.Label
    ''' <summary>
    ''' attesa is the wait overlay raised for every long step, and msgattesa is its status line.
    ''' </summary>
    Public WithEvents attesa As System.Windows.Forms.GroupBox
    Public WithEvents msgattesa As System.Windows.Forms.Label

    ''' <summary>
    ''' htmlDoc and htmlEle are reused by every page scan in the insurance check, and each scan
    ''' reloads htmlDoc from webvis.Document because the page changes between stages.
    ''' </summary>
    Dim htmlDoc As HtmlDocument
    Dim htmlEle As HtmlElement
    ''' <summary>
    ''' blnbusy is set True before each navigation or click, and the wait loops spin while it stays
    ''' True. These loops never clear it themselves: they end when it turns False elsewhere, when
    ''' arresta turns True, or in the later loops when an expected element appears.
    ''' </summary>
    Dim blnbusy As Boolean
    ''' <summary>
    ''' arresta is a stop flag. It is set False at the start of the check and tested after every
    ''' DoEvents and page access, so anything that sets it True while events are pumped ends the
    ''' check at its next test.
    ''' </summary>
    Dim arresta As Boolean
    ''' <summary>
    ''' cosa holds the result tag of the latest page scan: empty when nothing was found, trovato or
    ''' OK for the expected element, errore for an error block. In the errore case messag holds that
    ''' block's text.
    ''' </summary>
    Dim cosa As String
    Dim messag As String
    ''' <summary>
    ''' Runs one of two jobs, chosen by the caption of GroupStaPrimaFase. A caption containing Prime
    ''' sends the renewal list request, and one containing Crediti runs the credit searches. The two
    ''' tests are separate Ifs, so a caption containing both words would run both jobs in turn.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If InStr(GroupStaPrimaFase.Text, "Prime") Then
            esitoverificastarinn.Text = ""
            esitoverificastarinn.BackColor = Color.White
            ' Index 0 of CodautosStaRin is a placeholder. Real entries start at 1 and map to row
            ' SelectedIndex - 1 of frmmenu.dAutoscuole, so index 3 reads row 2.
            If CodautosStaRin.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'Codice Autoscuola.")
                CodautosStaRin.Focus()
                CodautosStaRin.DroppedDown = True
                Exit Sub
            ElseIf Not IsDate(iniz.MyDate.Text) Or Not IsDate(fine.MyDate.Text) Then
                MsgBox("Digitare correttamente la 'Data Inizio' e la 'Data Fine' ricerca.")
                If Not IsDate(iniz.MyDate.Text) Then
                    iniz.Focus()
                End If
                If Not IsDate(fine.MyDate.Text) Then
                    fine.Focus()
                End If
                Exit Sub
            End If
            ' The overlay is raised and DoEvents is called before the blocking web-service call;
            ' without this the message would not be painted until the call returned.
            msgattesa.Text = "Invio Richiesta in corso ..."
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            Dim risp As String
            Dim nomews As String
            nomews = "/services/stampaElencoRinnovo"
            Dim strxml As String
            strxml = "<dtt:stampaElencoRinnovoRequest "
            ' The request body is built by string concatenation, with Chr(34) for the attribute
            ' quotes and vbLf between parts.
            strxml = strxml & vbLf & "xmlns:dtt=" & Chr(34) & "http://www.dtt.it/xsd/PrenotaPatenteWS" & Chr(34)
            strxml = strxml & vbLf & "xmlns:xsi=" & Chr(34) & "http://www.w3.org/2001/XMLSchema-instance" & Chr(34)
            strxml = strxml & vbLf & "xsi:schemaLocation=" & Chr(34) & "http://www.dtt.it/xsd/PrenotaPatenteWS" & Chr(34) & ">"
            strxml = strxml & vbLf & "<dtt:login>"
            strxml = strxml & vbLf & "<dtt:codicePin></dtt:codicePin>"
            strxml = strxml & vbLf & "</dtt:login>"

            ' CDate parses the text with the current culture, and Format rewrites it as
            ' year-month-day, so the service receives the same layout whatever date format the
            ' user typed.
            strxml = strxml & vbLf & "<dtt:dataInserimentoDa>" & Format(CDate(iniz.MyDate.Text), "yyyy-MM-dd") & "</dtt:dataInserimentoDa>"
            strxml = strxml & vbLf & "<dtt:dataInserimentoA>" & Format(CDate(fine.MyDate.Text), "yyyy-MM-dd") & "</dtt:dataInserimentoA>"
            strxml = strxml & vbLf & "</dtt:stampaElencoRinnovoRequest>"
            ' inviows receives the service path, the XML body and two columns of the selected
            ' autoscuola row as its last two arguments, and its return value is treated as the raw
            ' reply text.
            risp = inviows(nomews, strxml, frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString)
            ' And works on numbers here. A non-empty reply reduces the test to InStr(...) = 0, and
            ' an empty reply makes the test true. In both cases the reply is shown as a message
            ' and nothing is parsed.
            If (risp <> "" And InStr(risp, "<SOAP-ENV:Envelope")) = 0 Then
                attesa.Visible = False
                msgeca.avviso.Text = risp
                msgeca.ShowDialog()
                Exit Sub
            End If
            ' Only a reply containing the SOAP envelope reaches leggiWsRinnovo, which is given the
            ' tag names of the response and of its document elements.
            leggiWsRinnovo(risp, "RINNOVO", "STAMPAPRIMEFASI", "pren:stampaElencoRinnovoResponse", "pren:documento")
            attesa.Visible = False
        End If
        If InStr(GroupStaPrimaFase.Text, "Crediti") Then
            ' crediti is cleared here and read only at the end of this branch. This method never
            ' sets it, so the detail dialog opens only if the text has become SI by then.
            crediti.Text = ""
            esitoverificastarinn.Text = ""
            esitoverificastarinn.BackColor = Color.White
            If CodautosStaRin.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'Codice Autoscuola.")
                CodautosStaRin.Focus()
                CodautosStaRin.DroppedDown = True
                Exit Sub
            End If
            msgattesa.Text = "Ricerca Crediti Richieste Esame in corso ..."
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            ' esitofin collects the summary lines for every request kind and finally goes into
            ' esitoverificastarinn.
            Dim esito As String = ""
            Dim esitofin As String = ""


            ' A reply of KO, NO or TERMINA aborts the chain. Any other reply is read as a
            ' two-character prefix followed by a count, which Val turns into the bound of the loop
            ' below.
            esito = ricercacredititutti("ESAME", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, "", "", CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
            ' Any of these three replies also skips every remaining kind, and the summary built so
            ' far is never shown.
            If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
                attesa.Visible = False
                Exit Sub
            ElseIf esito = "OK0" Then
                ' This first kind assigns esitofin with = while later kinds append with +=, so the
                ' exam line always starts the summary.
                esitofin = "RICHIESTA ESAMI - NESSUNA RICHIESTA" & System.Environment.NewLine

            End If

            ' Val of the text after the second character sets how many times mostracredititutti is
            ' called. OK3 gives calls with i = 1, 2 and 3, while OK0 gives none and leaves the
            ' NESSUNA line.
            For i = 1 To Val(esito.ToString.Substring(2))
                esito = mostracredititutti("ESAME", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, i, "", "", CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
                ' A NO from any call writes the partial line and stops this kind only; the next
                ' kind still runs. Each pass overwrites the exam line with =, so only the last
                ' outcome remains.
                If esito = "NO" Then
                    esitofin = "RICHIESTA ESAMI - NON TUTTE ELABORATE" & System.Environment.NewLine
                    Exit For
                Else
                    esitofin = "RICHIESTA ESAMI - CORRETTAMENTE ELABORATE" & System.Environment.NewLine
                End If
            Next

            ' The same search-then-fetch pattern repeats for each kind, with its own status text
            ' pumped through DoEvents before the call.
            msgattesa.Text = "Ricerca Crediti Richieste Patenti in corso ..."
            Application.DoEvents()
            esito = ""
            esito = ricercacredititutti("PATENTE", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, "", "", CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
            If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
                attesa.Visible = False
                Exit Sub
            ElseIf esito = "OK0" Then
                esitofin += "RICHIESTA PATENTI - NESSUNA RICHIESTA" & System.Environment.NewLine
            End If

            For i = 1 To Val(esito.ToString.Substring(2))
                esito = mostracredititutti("PATENTE", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, i, "", "", CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
                ' Unlike the exam loop, this loop appends on every pass. OK3 with three successful
                ' calls leaves three CORRETTAMENTE lines, and a NO on the second call leaves one
                ' CORRETTAMENTE line followed by NON TUTTE.
                If esito = "NO" Then
                    esitofin += "RICHIESTA PATENTI - NON TUTTE ELABORATE" & System.Environment.NewLine
                    Exit For
                Else
                    esitofin += "RICHIESTA PATENTI - CORRETTAMENTE ELABORATE" & System.Environment.NewLine
                End If
            Next
            esito = ""
            msgattesa.Text = "Ricerca Crediti Rinnovo Patente in corso ..."
            Application.DoEvents()
            ' The last three kinds pass a fixed start literal and today's date formatted as
            ' year-month-day as the range, while the exam and licence searches pass blank range
            ' arguments.
            esito = ricercacredititutti("RINNOVO", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
            If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
                attesa.Visible = False
                Exit Sub
            ElseIf esito = "OK0" Then
                esitofin += "CONFERMA VALIDITA' - NESSUNA RICHIESTA" & System.Environment.NewLine
            End If
            For i = 1 To Val(esito.ToString.Substring(2))
                esito = mostracredititutti("RINNOVO", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, i, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
                If esito = "NO" Then
                    esitofin += "CONFERMA VALIDITA' - NON TUTTE ELABORATE" & System.Environment.NewLine
                    Exit For
                Else
                    esitofin += "CONFERMA VALIDITA' - CORRETTAMENTE ELABORATE" & System.Environment.NewLine

                End If
            Next

            esito = ""
            msgattesa.Text = "Ricerca Crediti PatenteCQC in corso ..."
            Application.DoEvents()
            esito = ricercacredititutti("PATENTECQC", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
            If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
                attesa.Visible = False
                Exit Sub
            ElseIf esito = "OK0" Then
                esitofin += "PATENTI CQC - NESSUNA RICHIESTA" & System.Environment.NewLine
            End If

            For i = 1 To Val(esito.ToString.Substring(2))
                esito = mostracredititutti("PATENTECQC", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, i, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
                If esito = "NO" Then
                    esitofin += "PATENTE CQC - NON TUTTE ELABORATE" & System.Environment.NewLine
                    Exit For
                Else
                    esitofin += "PATENTE CQC - CORRETTAMENTE ELABORATE" & System.Environment.NewLine

                End If
            Next
            esito = ""
            msgattesa.Text = "Ricerca Crediti CQC Card in corso ..."
            Application.DoEvents()
            esito = ricercacredititutti("CQCCARD", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
            If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
                attesa.Visible = False
                Exit Sub
            ElseIf esito = "OK0" Then
                esitofin += "CQC CARD - NESSUNA RICHIESTA" & System.Environment.NewLine
            End If
            For i = 1 To Val(esito.ToString.Substring(2))
                esito = mostracredititutti("CQCCARD", frmmenu.dAutoscuole("usport", CodautosStaRin.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", CodautosStaRin.SelectedIndex - 1).Value.ToString, i, "2015-01-01", Format(Now, "yyyy-MM-dd").ToString, CodautosStaRin.SelectedItem, CodautosStaRin.SelectedIndex)
                If esito = "NO" Then
                    esitofin += "CQC CARD - NON TUTTE ELABORATE" & System.Environment.NewLine
                    Exit For
                Else
                    esitofin += "CQC CARD - CORRETTAMENTE ELABORATE" & System.Environment.NewLine
                End If
            Next
            ' The overlay is hidden here only after all five kinds finish, and each early exit
            ' above hides it itself.
            attesa.Visible = False
            esitoverificastarinn.Text = esitofin
            ' The operator code shown in the detail dialog comes from the codautos combo.
            If crediti.Text = "SI" Then
                dettcrediti.impProtRC.Visible = False
                dettcrediti.codpoeratore.Text = codautos.SelectedItem
                dettcrediti.ShowDialog(Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Hides the panel and re-enables base so the main controls respond again.
    ''' </summary>
    Private Sub BtnBackStaRinn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackStaRinn.Click
        GroupStaPrimaFase.Visible = False
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Checks insurance coverage by driving webvis through a web page. It loads a local start page,
    ''' opens the coverage page, clicks the vehicle or moped option, fills in the plate and vehicle
    ''' type, then captures the captcha area as an image and shows groupCodice for typing it. Each
    ''' stage waits in a DoEvents loop and rechecks arresta.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verificaAssi.Click
        ' Index 0 and any entry containing a hyphen are rejected, so those rows of ListaVeicoli
        ' cannot start a check.
        If ListaVeicoli.SelectedIndex = 0 OrElse InStr(ListaVeicoli.SelectedItem.ToString, "-") <> 0 Then
            MsgBox("Selezionare il 'Tipo Veicolo'.")
            ListaVeicoli.DroppedDown = True
            ListaVeicoli.Focus()
            Exit Sub

        ElseIf targassi.Text.Trim = "" Or targassi.Text.Trim.Length < 7 Then
            MsgBox("Digitare correttamente la 'Targa Veicolo'.")
            targassi.Focus()
            Exit Sub
        End If
        ' cosa and arresta are reset, and GroupAssicurazione stays disabled while the run is in
        ' progress.
        cosa = ""
        arresta = False
        attesa.BringToFront()
        msgattesa.Text = "Inizio Procedura Verifica RCA"
        attesa.Visible = True
        GroupAssicurazione.Enabled = False
        blnbusy = True
        If arresta = False Then
            ' The local page is loaded first, and the loop below ends only when blnbusy turns
            ' False outside this method or arresta is set.
            webvis.Navigate(posizione2 & "\inizio.html")
            If arresta = True Then
                Exit Sub
            End If
            Do While (blnbusy = True)
                If arresta = True Then
                    Exit Sub
                End If
                ' DoEvents lets queued events, browser events included, run inside the loop, which
                ' is why arresta is tested again right after it.
                Application.DoEvents()
                If arresta = True Then
                    Exit Sub
                End If
            Loop
            ' blnbusy is set True again before each new navigation so the next wait does not end
            ' on the previous page's state.
            blnbusy = True
            msgattesa.Text = "Caricamento RCA Portale in corso ....."
            If arresta = False Then
                webvis.Navigate(My.Settings.urlministero & "web/portale-automobilista/ext/verifica-copertura-rc")
                If arresta = True Then
                    Exit Sub
                End If
                Do While (blnbusy = True)
                    If arresta = True Then
                        Exit Sub
                    End If
                    Application.DoEvents()
                    If arresta = True Then
                        Exit Sub
                    End If
                    htmlDoc = webvis.Document
                    If arresta = True Then
                        Exit Sub
                    End If
                    ' Besides blnbusy, this wait ends as soon as the vehicle or moped controls or
                    ' an error block appear in the current document.
                    For Each htmlEle In htmlDoc.All
                        If arresta = True Then
                            Exit Sub
                        End If
                        If htmlEle.GetAttribute("name") = "veicolo" Or htmlEle.GetAttribute("name") = "ciclomotore" Then
                            Exit Do
                        End If
                        ' InStr returns the match position, so any nonzero value counts as true,
                        ' and errore-desc or errori matches anywhere in the class text.
                        If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                            Exit Do
                        End If

                    Next
                Loop
            End If
            If arresta = False Then
                htmlDoc = webvis.Document
                If arresta = True Then
                    Exit Sub
                End If
                ' The page is scanned again to record which case ended the wait; whichever
                ' matching element comes first in document order decides cosa.
                For Each htmlEle In htmlDoc.All
                    If arresta = True Then
                        Exit Sub
                    End If
                    If htmlEle.GetAttribute("name") = "veicolo" Or htmlEle.GetAttribute("name") = "ciclomotore" Then
                        cosa = "trovato"
                        Exit For
                    End If
                    If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                        messag = htmlEle.OuterText
                        cosa = "errore"
                        Exit For
                    End If

                Next
            End If
            If arresta = False Then
                ' If cosa is still empty, neither the options nor an error appeared, so the run is
                ' abandoned through resetta.
                If cosa = "" Then
                    If arresta = False Then
                        MsgBox("Si è verificato un errore inaspettato. Riprovare.")
                        resetta()
                        Exit Sub
                    End If
                ElseIf arresta = False Then
                    If cosa = "errore" Then
                        If arresta = False Then
                            msgeca.avviso.Text = messag
                            msgeca.ShowDialog()
                            If arresta = False Then
                                resetta()
                                Exit Sub
                            End If
                        End If
                    Else
                        msgattesa.Text = "Selezione Veicolo, Inserimento Targa in corso ...."
                        blnbusy = True
                        If arresta = False Then
                            ' The option is clicked by element name, chosen by whether the vehicle
                            ' list reads Ciclomotore.
                            If ListaVeicoli.SelectedItem = "Ciclomotore" Then
                                If arresta = True Then
                                    Exit Sub
                                End If
                                webvis.Document.All("ciclomotore").InvokeMember("click")
                            Else
                                If arresta = True Then
                                    Exit Sub
                                End If
                                webvis.Document.All("veicolo").InvokeMember("click")
                            End If
                            If arresta = True Then
                                Exit Sub
                            End If
                            ' This wait has no success exit: it ends when blnbusy clears, when
                            ' arresta is set, or when an error block appears.
                            Do While (blnbusy = True)
                                If arresta = True Then
                                    Exit Sub
                                End If
                                Application.DoEvents()
                                If arresta = True Then
                                    Exit Sub
                                End If
                                htmlDoc = webvis.Document
                                For Each htmlEle In htmlDoc.All
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                                        Exit Do

                                    End If
                                Next

                            Loop
                            ' cosa and messag are cleared so that the next scan reports only the
                            ' page reached after the click.
                            cosa = ""
                            messag = ""
                            If arresta = False Then
                                htmlDoc = webvis.Document
                                If arresta = True Then
                                    Exit Sub
                                End If
                                For Each htmlEle In htmlDoc.All
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    ' The search form, named for vehicle or moped, marks success,
                                    ' while an error block met first marks failure.
                                    If htmlEle.GetAttribute("name").ToString = "ricercaCoperturaVeicolo" Or htmlEle.GetAttribute("name").ToString = "ricercaCoperturaCiclomotore" Then
                                        cosa = "OK"
                                        Exit For
                                    End If
                                    If InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                                        cosa = "errore"
                                        messag = htmlEle.OuterText
                                        Exit For
                                    End If

                                Next
                                If cosa = "" Then
                                    MsgBox("Si è verificato un errore inaspettato. Riprovare.")
                                    resetta()
                                    Exit Sub
                                ElseIf cosa = "errore" Then
                                    msgeca.avviso.Text = messag
                                    msgeca.ShowDialog()
                                    resetta()
                                    Exit Sub
                                Else
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    ' The plate goes in trimmed but otherwise exactly as typed.
                                    webvis.Document.All("targa").SetAttribute("value", targassi.Text.Trim)
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    ' Mopeds skip the vehicle-type field. For other vehicles the
                                    ' code comes from codListaVeicoli at the same index as
                                    ' ListaVeicoli, so picking item 2 sends codListaVeicoli item 2
                                    ' and the two lists must stay aligned.
                                    If ListaVeicoli.SelectedItem <> "Ciclomotore" Then
                                        webvis.Document.All("tipoVeicolo").SetAttribute("value", codListaVeicoli.Items.Item(ListaVeicoli.SelectedIndex).ToString)
                                    End If
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    htmlDoc = webvis.Document
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    For Each htmlEle In htmlDoc.All

                                        If arresta = True Then
                                            Exit Sub
                                        End If
                                        ' Only an element whose class is exactly captcha matches.
                                        ' The browser is resized to that element's width and
                                        ' height attributes and scrolled to it before GetFormImage
                                        ' fills pictAttessa. If no such element exists, the
                                        ' picture is left untouched and the panel still opens.
                                        If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                                            If arresta = True Then
                                                Exit Sub
                                            End If
                                            webvis.Width = htmlEle.GetAttribute("width")

                                            webvis.Height = htmlEle.GetAttribute("height")
                                            htmlEle.ScrollIntoView(True)
                                            pictAttessa.Image = Nothing
                                            pictAttessa.Image = GetFormImage()
                                            Exit For
                                        End If

                                    Next
                                    ' The overlay is dropped and groupCodice is shown with an
                                    ' empty answer box. AcceptButton switches to btnOKcap so Enter
                                    ' submits the typed code, and GroupAssicurazione remains
                                    ' disabled.
                                    attesa.Visible = False
                                    If arresta = True Then
                                        Exit Sub
                                    End If
                                    groupCodice.BringToFront()
                                    TextCaptcha.Text = ""
                                    groupCodice.Visible = True
                                    If arresta = True Then
                                        Exit Sub
                                    End If

                                    TextCaptcha.Focus()
                                    Me.AcceptButton = btnOKcap

                                End If


                            End If
                        End If


                    End If
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Closing the insurance panel clears AcceptButton, which was verificaAssi or btnOKcap while
    ''' the panel was open, and re-enables base.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GroupAssicurazione.Visible = False
        Me.AcceptButton = Nothing
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the insurance panel with both vehicle lists on placeholder index 0, so a type must be
    ''' picked before verificaAssi accepts the input. base is disabled so only this panel takes
    ''' input, and Enter maps to verificaAssi.
    ''' </summary>
    Private Sub Button2_Click_2(sender As Object, e As EventArgs) Handles Button2.Click
        GroupAssicurazione.BringToFront()

        ListaVeicoli.SelectedIndex = 0
        codListaVeicoli.SelectedIndex = 0
        targassi.Text = ""
        GroupAssicurazione.Visible = True
        base.Enabled = False
        Me.AcceptButton = verificaAssi
        ListaVeicoli.Focus()
    End Sub


End Class
