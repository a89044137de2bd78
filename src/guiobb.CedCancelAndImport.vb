' Handles the panel that compares a candidate's guides held locally with those stored at the
' C.E.D., plus the related form events. Cancelling builds an XML request listing every CED grid
' row that has a progressive, sends it through modulo.inviows and passes a SOAP reply to
' modulo.LeggiWsGO. Acquiring deletes the candidate's guiobb rows and re-inserts the CED grid rows
' in one MySQL transaction, then copies that grid into eleGuide. Both actions are refused when
' livcooper is 1. Shared state includes codicecandidatoricerca, messag, commgeca and OleDbTran,
' and the double-click handler fills the entry fields from the dgGBpro grid.
Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding the CED panel re-enables the main area that was disabled while the panel was open.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As System.EventArgs) Handles Button3.Click
        GroupCed.Visible = False
        base.Enabled = True
    End Sub

    Private Sub btncancella_Click(sender As System.Object, e As System.EventArgs) Handles btncancella.Click

        ' An access level of 1 may view the CED guides but may not cancel them.
        If livcooper = 1 Then
            Dim aaoo, bbvv, cc As String
            aaoo = "Non si dispone dell'autorizzazione per cancellare le guide inviate al C.E.D."
            bbvv = "Ge.C.A. Future - Sicurezza Account"
            Dim vicon As MessageBoxIcon = MessageBoxIcon.Exclamation
            Dim vibut As MessageBoxButtons = MessageBoxButtons.OK
            MessageBox.Show(aaoo, bbvv, vibut, vicon)
            Exit Sub
        End If

        ' Only Yes continues; both No and Cancel leave everything unchanged.
        If MsgBox("Attenzione, scegliendo 'SI' sarà necessario reinviare nuovamente le guide al C.E.D. per poter inserire il candidato nel verbale d'esame. Si desidera cancellare TUTTE le Guide Certificate di questo candidato, già inviate al C.E.D. ?", MsgBoxStyle.YesNoCancel) = vbYes Then

            Dim datistaw, webser, ws_input As String
            datistaw = "" : webser = "" : ws_input = ""

            attesa.BringToFront()
            attesa.Visible = True
            ' DoEvents lets the wait panel paint before the web call below blocks the UI thread.
            Application.DoEvents()

            ws_input = "/services/cancellazioneEsercitazioniGuida"

            webser = "<dtt:cancellazioneEsercitazioniGuidaRequest "
            webser &= vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
            webser &= vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
            webser &= vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
            webser &= vbLf & "<dtt:login>"
            webser &= vbLf & "<dtt:codicePin></dtt:codicePin>"
            webser &= vbLf & "</dtt:login>"
            webser &= vbLf & "<dtt:datiEsercitazioniGuidaCancellazioneType>"
            webser &= vbLf & "<dtt:marcaOperativa>" & Trim(lstatino.Text) & "</dtt:marcaOperativa>"
            webser &= vbLf & "<dtt:elencoEsercitazioniGuidaCancellazione>"

            ' Rows with no progressive in eleprogrc, such as the grid's empty new row, are left
            ' out; each other row adds one entry with its type letter and progressive.
            For i As Integer = 0 To eleGuideced.RowCount - 1
                If Not IsNothing(eleguideced.Item("eleprogrc", i).Value) Then
                    webser &= vbLf & "<dtt:EsercitazioniCancellazione>"

                    webser = webser & vbLf & "<dtt:tipoEsercitazione>" & eleguideced.Item("eletterac", i).Value & "</dtt:tipoEsercitazione>"
                    webser = webser & vbLf & "<dtt:progressivoOra>" & eleguideced.Item("eleprogrc", i).Value & "</dtt:progressivoOra>"
                    webser &= vbLf & "</dtt:EsercitazioniCancellazione>"

                End If

            Next i

            webser &= vbLf & "</dtt:elencoEsercitazioniGuidaCancellazione>"
            webser &= vbLf & "</dtt:datiEsercitazioniGuidaCancellazioneType>"
            webser &= vbLf & "</dtt:cancellazioneEsercitazioniGuidaRequest>"

            ' The service credentials come from the selected school's row in frmmenu.dAutoscuole,
            ' at index autoscuolaindex.
            datistaw = modulo.inviows(ws_input, webser, Trim(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value), Trim(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value))

            attesa.Visible = False

            ' A reply counts as a service answer only if it is non-empty and contains a SOAP
            ' envelope; any other text is shown to the user as the error message.
            If datistaw <> "" And InStr(datistaw, "<SOAP-ENV:Envelope") <> 0 Then
                modulo.LeggiWsGO(datistaw, "CANCELLA", "cancellazioneEsercitazioniGuidaResponse", "pren:dettaglioEsercitazioniGuida")
            Else
                msgeca.avviso.Text = datistaw
                msgeca.ShowDialog()
            End If

        End If
    End Sub


    Private Sub btnrecupera_Click(sender As System.Object, e As System.EventArgs) Handles btnrecupera.Click

        If livcooper = 1 Then
            Dim aaoo, bbvv, cc As String
            aaoo = "Non si dispone dell'autorizzazione per acquisire le guide dal C.E.D."
            bbvv = "Ge.C.A. Future - Sicurezza Account"
            Dim vicon As MessageBoxIcon = MessageBoxIcon.Exclamation
            Dim vibut As MessageBoxButtons = MessageBoxButtons.OK
            MessageBox.Show(aaoo, bbvv, vibut, vicon)
            Exit Sub
        End If

        Dim trovato As Boolean = False

        ' If no local guide has a date, nothing would be lost, so the import skips the
        ' confirmation.
        For i = 0 To eleGuide.RowCount - 1 Step 1
            If Not IsNothing(eleGuide.Item("eledata", i).Value) Then
                trovato = True
            End If
        Next

        If trovato = False Then GoTo aggiorna


        If MsgBox("Attenzione, se si acquisiscono le 'Guide Certificate' inviate al C.E.D. verranno cancellate le guide registrate in G.E.C.A. Si desidera procedere comunque con l'acqusizione ?", MsgBoxStyle.YesNoCancel) <> vbYes Then Exit Sub

aggiorna:

        Dim strsql As String
        strsql = ""

        ' The candidate's existing local guides are all deleted first, so after the import the
        ' table holds exactly the CED rows.
        strsql = "delete from guiobb where iscritti_cod_ana =" & codicecandidatoricerca

        commgeca = New MySql.Data.MySqlClient.MySqlCommand
        messag = ""

        Try

            Using ConnectionGarbeTo As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)

                ConnectionGarbeTo.Open()

                commgeca = ConnectionGarbeTo.CreateCommand()

                ' The delete and every insert share this transaction, so a failure on any row
                ' leaves the previous guides in place.
                OleDbTran = ConnectionGarbeTo.BeginTransaction

                ' Assegna una transazione attiva al comando.
                commgeca.Transaction = OleDbTran

                Try

                    commgeca.CommandText = strsql
                    commgeca.ExecuteNonQuery()


                    For i As Integer = 0 To eleGuideced.RowCount - 1 Step 1

                        commgeca.Parameters.Clear()
                        If Not IsNothing(eleguideced.Item("eleprogrc", i).Value) Then


                            ' ON DUPLICATE KEY UPDATE turns a key collision into an overwrite of
                            ' the existing row instead of an error.
                            strsql = "INSERT INTO guiobb (iscritti_cod_ana, progr, tipo, datag, orain, orafi, targa, uffi, cognome, nome) VALUES (?,?,?,?,?,?,?,?,?,?) "
                            strsql = strsql & " on duplicate key update "
                            strsql = strsql & "iscritti_cod_ana=VALUES(iscritti_cod_ana),progr=VALUES(progr), tipo=VALUES(tipo),datag=VALUES(datag), orain=VALUES(orain), orafi=VALUES(orafi), targa=VALUES(targa), uffi=VALUES(uffi), cognome=VALUES(cognome), nome=VALUES(nome)"

                            commgeca.CommandText = strsql
                            commgeca.Parameters.Clear()

                            ' Parameters are added in the same order as the column list and the ?
                            ' placeholders of the INSERT.
                            commgeca.Parameters.Add("@iscritti_cod_ana", MySql.Data.MySqlClient.MySqlDbType.Int32)
                            commgeca.Parameters.Add("@progr", MySql.Data.MySqlClient.MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@tipo", MySql.Data.MySqlClient.MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@datag", MySql.Data.MySqlClient.MySqlDbType.Date)
                            commgeca.Parameters.Add("@orain", MySql.Data.MySqlClient.MySqlDbType.Time)
                            commgeca.Parameters.Add("@orafi", MySql.Data.MySqlClient.MySqlDbType.Time)
                            commgeca.Parameters.Add("@targa", MySql.Data.MySqlClient.MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@uffi", MySql.Data.MySqlClient.MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@cognome", MySql.Data.MySqlClient.MySqlDbType.VarChar)
                            commgeca.Parameters.Add("@nome", MySql.Data.MySqlClient.MySqlDbType.VarChar)

                            commgeca.Parameters("@iscritti_cod_ana").Value = codicecandidatoricerca
                            commgeca.Parameters("@progr").Value = eleguideced.Item("eleprogrc", i).Value.ToString
                            ' CDate parses the grid text with the current culture, and the date is
                            ' then sent as a yyyy-MM-dd string.
                            commgeca.Parameters("@datag").Value = Format(CDate(eleguideced.Item("eledatac", i).Value.ToString), "yyyy-MM-dd")
                            ' The time goes through the culture's short time format before
                            ' TimeSpan.Parse, which drops the seconds; this relies on a short time
                            ' form such as 14:30 that TimeSpan can parse.
                            commgeca.Parameters("@orain").Value = TimeSpan.Parse(CDate(eleguideced.Item("eleorainic", i).Value.ToString).ToShortTimeString)
                            commgeca.Parameters("@orafi").Value = TimeSpan.Parse(CDate(eleguideced.Item("eleorafinec", i).Value.ToString).ToShortTimeString)
                            commgeca.Parameters("@tipo").Value = eleguideced.Item("eletterac", i).Value.ToString
                            commgeca.Parameters("@targa").Value = eleguideced.Item("eletargac", i).Value.ToString
                            commgeca.Parameters("@uffi").Value = eleguideced.Item("eleupc", i).Value.ToString
                            commgeca.Parameters("@cognome").Value = eleguideced.Item("elecognomec", i).Value.ToString
                            commgeca.Parameters("@nome").Value = eleguideced.Item("elenomec", i).Value.ToString

                            commgeca.ExecuteNonQuery()

                        End If

                    Next


                    ' Commit runs only after every row has been inserted.
                    OleDbTran.Commit()

                Catch ex As Exception
                    messag = "Errore durante la cancellazione ed il salvataggio :" & ControlChars.Lf & ex.Message
                    ' A failed rollback is ignored so that the message keeps the original error.
                    Try : OleDbTran.Rollback() : Catch : End Try
                End Try


            End Using

        Catch ex As Exception
            ' This outer catch covers failures to open the connection or start the transaction,
            ' and replaces any earlier message.
            messag = "Errore Connessione Archivi :" & ControlChars.Lf & ex.Message
        End Try


        commgeca.Dispose()
        ' OleDbTran is a form-level field, so it is disposed here after the connection has closed.
        If OleDbTran IsNot Nothing Then OleDbTran.Dispose()

        ' Any error stops here, before eleGuide is touched, so the local grid keeps showing the
        ' old guides.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If

        ' Cells are copied by column index and row position, so eleGuide must have the same column
        ' layout and at least as many rows as eleGuideced.
        For i As Integer = 0 To eleGuideced.RowCount - 1 Step 1

            For Each riga As DataGridViewCell In eleGuideced.Rows(i).Cells
                eleGuide.Item(riga.ColumnIndex, i).Value = eleGuideced.Item(riga.ColumnIndex, i).Value
            Next

        Next

        ' ricontaore runs after the copy so it works on the imported rows.
        ricontaore()

        base.Enabled = True
        GroupCed.Visible = False

    End Sub

    Private Sub btnStampa2_Click(sender As System.Object, e As System.EventArgs) Handles btnStampa2.Click

        ' scelta tells the shared print handler which grid to print.
        scelta = "griglia2"

        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then


            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            ' Landscape is set only for this print and reset afterwards because
            ' documentodastampare is shared with other prints.
            finestrastampa.Document.DefaultPageSettings.Landscape = True
            finestrastampa.Document.Print()
            finestrastampa.Document.DefaultPageSettings.Landscape = False

        End If

    End Sub

    Private Sub guiobb_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Every open form is shown and restored; On Error Resume Next keeps one failing form from
        ' stopping the loop.
        On Error Resume Next
        For Each frm As Form In Application.OpenForms
            frm.Visible = True
            frm.WindowState = FormWindowState.Normal
        Next
    End Sub

    Private Sub targagui_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles targagui.MouseClick
        ' On an empty plate field the caret moves to the start, so typing fills the mask from its
        ' first position. The sender is late-bound.
        If sender.text.trim = "" Then
            sender.Select(0, 0)
        End If
    End Sub

    Private Sub guiobb_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' A candidate code of 0 means no candidate was selected, so the form is disposed after the
        ' warning.
        If codicecandidatoricerca = 0 Then
            msgeca.avviso.Text = "Si è verificato un errore durante la selezione di questo candidato."
            msgeca.ShowDialog()
            Me.Dispose()
        End If
        ' A non-empty messag at this point holds an error from loading the form, which also closes
        ' it.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        End If
    End Sub

    Private Sub datagui_Validated(sender As Object, e As System.EventArgs) Handles datagui.Validated
        ' "  /  /    " is the date mask with nothing typed in. Otherwise, for a valid date, the weekday
        ' name is shown in upper case, in the current culture's language.
        If datagui.MyDate.Text = "  /  /    " OrElse Not IsDate(datagui.MyDate.Text) Then
            labgiorno.Text = ""
        Else
            labgiorno.Text = "(" & UCase(CType(datagui.MyDate.Text, Date).ToString("dddd")) & ")"
        End If
    End Sub

    Private Sub dgGBpro_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgGBpro.CellDoubleClick
        If dgGBpro.Rows.Count = 0 Then Exit Sub
        Dim trovato As Boolean = False

        ' While Modgui is disabled, the module being edited is fixed, so the grid row must match
        ' it; the module code is the character at index 1 of the item text.
        If Not Modgui.Enabled Then

            If Modgui.SelectedItem.Substring(1, 1) <> dgGBpro.Item("dgGBproModgui", dgGBpro.CurrentRow.index).Value.ToString Then
                MsgBox("Il modulo selezionato '" & dgGBpro.Item("dgGBproModgui", dgGBpro.CurrentRow.index).Value.ToString & "', è diverso da quello che si sta modificando '" & Modgui.SelectedItem.Substring(1, 1) & "'.")
                Exit Sub
            Else
                trovato = True
            End If


        Else
            ' seleziono il modulo indicato dalla griglia gecapro

            For i As Integer = 0 To Modgui.Items.Count - 1 Step 1
                ' Otherwise the first Modgui item whose character at index 1 matches the row's
                ' module is selected.
                If Modgui.Items(i).ToString.Substring(1, 1) = dgGBpro.Item("dgGBproModgui", dgGBpro.CurrentRow.index).Value.ToString Then
                    Modgui.SelectedIndex = i
                    trovato = True : Exit For
                End If
            Next

        End If

        ' No matching item in the enabled list means the hours for that module are already
        ' entered.
        If Not trovato Then
            'il modulo è già collegato 

            MsgBox("Per il modulo selezionato, '" & dgGBpro.Item("dgGBproModgui", dgGBpro.CurrentRow.index).Value.ToString & "',  le ore previste risultano già inserite.")
            Exit Sub

        End If

        trovato = False

        'durata
        For i As Integer = 0 To duratagui.Items.Count - 1 Step 1

            ' An item's first four characters, trimmed, must equal the row's duration text; for
            ' example, the item "120 min" yields "120". An item shorter than four characters
            ' throws here.
            If duratagui.Items(i).ToString.Substring(0, 4).Trim = dgGBpro.Item("dgGBproDurata", dgGBpro.CurrentRow.index).Value.ToString Then
                trovato = True : duratagui.SelectedIndex = i : Exit For
            End If
        Next

        If Not trovato Then

            'durata non prevista dal CED
            MsgBox("La durata del modulo selezionato, non rispetta i parametri previsti dal C.E.D., ogni modulo deve essere di '30', '60', '90' o '120' minuti.")
            Exit Sub

        End If

        ' The entry fields are filled only after both the module and the duration have matched.
        datagui.MyDate.Text = dgGBpro.Item("dgGBproData", dgGBpro.CurrentRow.index).Value.ToString
        oraigui.Text = dgGBpro.Item("dgGBproOra", dgGBpro.CurrentRow.index).Value.ToString
        targagui.Text = dgGBpro.Item("dgGBproTarga", dgGBpro.CurrentRow.index).Value.ToString
        cogistrgui.Text = dgGBpro.Item("dgGBproCog", dgGBpro.CurrentRow.index).Value.ToString
        nomistrgui.Text = dgGBpro.Item("dgGBproNom", dgGBpro.CurrentRow.index).Value.ToString

    End Sub

    Private Sub oraigui_MaskInputRejected(sender As Object, e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles oraigui.MaskInputRejected

    End Sub

End Class
