' The menu form's button bar, operator login and logout, startup checks and the grid of
' highlighted items are handled here. Most Btm buttons first test the shared flag OkNo, which only
' the login handler sets, from faipartire(True). They then open a dialog modally and call
' caricaevidenze to reload the grid. Login builds the MySQL connection string, runs
' caricaautoscuole and faipartire, and then shows the login dialog. CoOper left at the sentinel
' 99999 means no operator, and that value decides which buttons are enabled. At startup the Shown
' handler checks the version and expiry fields and may fetch the published version number over
' HTTP.
Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.IO
Imports System.Text.RegularExpressions
Partial Public Class frmmenu
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmGuide.Click
        ' OkNo is cleared at the start of every login and set only from faipartire(True), so until
        ' a login passes that check each guarded module shows the licence message instead of its
        ' dialog.
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            menuGuide.ShowDialog()
            ' The grid is reloaded after the modal dialog closes so that changes made inside the
            ' dialog appear in it.
            caricaevidenze()
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmUnicredit.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            pagoPA.ShowDialog()
            caricaevidenze()
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmCorsi.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            menuCorsi.ShowDialog()
            caricaevidenze()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmEsami.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            gestesame.ShowDialog()
            caricaevidenze()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmSerOnline.Click
        ' With On Error Resume Next, any run-time error here, including one raised by the dialog
        ' or the reload, is skipped and execution goes on at the next statement.
        On Error Resume Next
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            menuonline.ShowDialog()
            caricaevidenze()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmApp.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            ' Unlike its sibling buttons, this one does not reload the grid after its dialog
            ' closes.
            msgapp.ShowDialog()
        End If
    End Sub

    Private Sub btminglogin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmLogin.Click
        Dim okk As Boolean
        ' The button stays disabled while the connection and licence checks run, so a second click
        ' cannot start another login; every exit path below enables it again.
        btmLogin.Enabled = False
        ' Every token slot of both sets is emptied and its time reset to Now, so nothing cached by
        ' a previous session carries into this one.
        strMySqlConn = ""
        dcToken(0) = ""
        dcToken(1) = ""
        dcToken(2) = ""
        dcToken(3) = ""
        dcToken(4) = ""
        dcToken(5) = ""
        dcscadtoken(0) = Now
        dcscadtoken(1) = Now
        dcscadtoken(2) = Now
        dcscadtoken(3) = Now
        dcscadtoken(4) = Now
        dcscadtoken(5) = Now
        pagoToken(0) = ""
        pagoToken(1) = ""
        pagoToken(2) = ""
        pagoToken(3) = ""
        pagoToken(4) = ""
        pagoToken(5) = ""
        scadtoken(0) = Now
        scadtoken(1) = Now
        scadtoken(2) = Now
        scadtoken(3) = Now
        scadtoken(4) = Now
        scadtoken(5) = Now
        ' OkNo stays False unless faipartire succeeds below, so a failed login leaves every
        ' guarded module blocked.
        OkNo = False
        ' The database name is "db" followed by the trimmed serial code; for example, codseri "
        ' 123 " gives database=db123.
        strMySqlConn = "allowuservariables=True;server=" + codserver + ";userid=" + usserver + ";password=" + paserver + ";database=db" + codseri.Text.Trim + ";old guids=True"
        ' The checks run in order: connection, caricaautoscuole, then faipartire(True). Any one
        ' returning False ends the handler with the login button enabled and the module buttons
        ' unchanged.
        If VerificaConnessioneMySql(strMySqlConn) = True Then
            okk = caricaautoscuole(Me)
            If okk = False Then
                btmLogin.Enabled = True
                Exit Sub
            Else
                OkNo = faipartire(True)
                If OkNo = False Then
                    btmLogin.Enabled = True
                    Exit Sub
                End If
            End If
        Else
            btmLogin.Enabled = True
            Exit Sub
        End If
        btmLogin.Enabled = True
        BtmConfig.Enabled = True
        ' With no rows in doperatori nobody can log in, so the user is warned and sent to CONFIG
        ' instead of the login dialog, and the module buttons keep their current state.
        If doperatori.RowCount = 0 Then
            MsgEca.avviso.Text = "Per poter accedere alle funzioni di Ge.C.A. Future, è necessario registrare gli operatori e le relative password."
            MsgEca.ShowDialog()
            CONFIG.ShowDialog()
            Exit Sub
        End If

        ' 99999 marks "no operator". If the login dialog leaves CoOper at that value, the attempt
        ' counts as failed and every module button is disabled.
        CoOper = 99999
        livcooper = 0
        login.ShowDialog()
        If CoOper <> 99999 Then
            BtmIscrizioni.Enabled = True
            BtmContab.Enabled = True
            BtmCorsi.Enabled = True
            BtmApp.Enabled = True
            BtmEsami.Enabled = True
            BtmGuide.Enabled = True
            BtmSerOnline.Enabled = True
            BtmStrumenti.Enabled = True
            BtmUnicredit.Enabled = True
            BtmStatePat.Enabled = True
            LServizi.ForeColor = Color.Yellow
            btnRinnovab.Enabled = True
            btnNaviga.Enabled = True
            btnPratiche.Enabled = True
            btnSati.Enabled = True
            btnEsami.Enabled = True
            btnAccRinn.Enabled = True
            btmLogin.Visible = False
            btmLogout.Visible = True
        Else
            BtmIscrizioni.Enabled = False
            BtmContab.Enabled = False
            BtmCorsi.Enabled = False
            BtmApp.Enabled = False
            BtmEsami.Enabled = False
            BtmGuide.Enabled = False
            BtmSerOnline.Enabled = False
            BtmStrumenti.Enabled = False
            BtmUnicredit.Enabled = False
            BtmStatePat.Enabled = False
            btnSati.Enabled = False
            LServizi.ForeColor = Color.Black
            btnRinnovab.Enabled = False
            btnNaviga.Enabled = False
            btnPratiche.Enabled = False
            btnEsami.Enabled = False
            btnAccRinn.Enabled = False
            btmLogin.Visible = True
            btmLogout.Visible = False
        End If
    End Sub

    Private Sub BtmContab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmContab.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            menucontab.ShowDialog()
            caricaevidenze()
        End If

    End Sub

    Private Sub BtmStrumenti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtmStrumenti.Click
        If OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
        Else
            MENUSTRUMENTI.ShowDialog()
            caricaevidenze()

        End If

    End Sub

    Private Sub btmLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmLogout.Click
        ' The disconnection is logged with the operator code before CoOper is reset below. The
        ' write is skipped when the connection string holds the marker NONCONNESSO.
        If strMySqlConn <> "NONCONNESSO" Then
            SALVALOG(CoOper, "DISCONNESSIONE DA GE.C.A.", 0, "LG")
        End If
        ' The button state matches a failed login. BtmConfig and OkNo are left as they are, so a
        ' new login can start straight away.
        CoOper = 99999
        livcooper = 0
        BtmIscrizioni.Enabled = False
        BtmContab.Enabled = False
        BtmCorsi.Enabled = False
        BtmApp.Enabled = False
        BtmEsami.Enabled = False
        BtmGuide.Enabled = False
        BtmSerOnline.Enabled = False
        BtmStrumenti.Enabled = False
        BtmUnicredit.Enabled = False
        BtmStatePat.Enabled = False
        btmLogin.Visible = True
        btmLogout.Visible = False
        btnSati.Enabled = False
        LServizi.ForeColor = Color.Black
        btnRinnovab.Enabled = False
        btnNaviga.Enabled = False
        btnPratiche.Enabled = False
        btnEsami.Enabled = False
        btnAccRinn.Enabled = False
        Lutente.Text = "NESSUN UTENTE CONNESSO"
    End Sub

    Private Sub frmmenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the menu for any other reason ends the application. Application.Exit raises
        ' FormClosing again with ApplicationExitCall, and that second call passes this test, so
        ' the handler does not loop.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub frmmenu_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim okk As Boolean = False
        Dim AdviceUpdate As Boolean = False
        ' If faipartire(False) fails, everything is locked below. If it passes but no serial code
        ' is filled in, nothing is loaded and no update check runs.
        If faipartire(False) = False Then
            okk = True
        ElseIf codseri.Text <> "" Then
            strMySqlConn = "allowuservariables=True;server=" + codserver + ";userid=" + usserver + ";password=" + paserver + ";database=db" + codseri.Text.Trim + ";old guids=True"
            If caricaautoscuole(Me) = False Then
                Exit Sub
            End If
            btmLogin.Enabled = True
            BtmConfig.Enabled = True
            ' A null expiry skips the version check and goes straight to the update check.
            If IsDBNull(dAutoscuole.Item("scadenza", 0).Value) = False Then
                If CInt(Replace(Application.ProductVersion.ToString, ".", "")) > CInt(dAutoscuole.Item("vers", 0).Value.ToString.Replace(".", "")) Then
                    MsgEca.avviso.Text = "Attenzione, questa versione di Ge.C.A. Future non risulta autorizzata, l'ultima versione autorizzata risulta essere " + dAutoscuole.Item("vers", 0).Value.ToString
                    MsgEca.ShowDialog()
                    okk = True
                End If
                ' Formatting to dd/MM/yyyy and parsing again drops the time of day. The update
                ' check runs only while that date is still later than Now.
                If CDate(Format(CDate(dAutoscuole.Item("scadenza", 0).Value.ToString), "dd/MM/yyyy")) > Now Then
                    AdviceUpdate = True
                End If
            Else
                AdviceUpdate = True
            End If
        End If
        ' The lock also disables login and configuration, so the only way out of this state is to
        ' restart the program.
        If okk = True Then
            CoOper = 99999
            BtmIscrizioni.Enabled = False
            BtmContab.Enabled = False
            BtmCorsi.Enabled = False
            BtmApp.Enabled = False
            BtmEsami.Enabled = False
            BtmGuide.Enabled = False
            BtmSerOnline.Enabled = False
            BtmStrumenti.Enabled = False
            BtmUnicredit.Enabled = False
            BtmStatePat.Enabled = False
            BtmConfig.Enabled = False
            btmLogin.Enabled = False
            btmLogin.Visible = True
            btmLogout.Visible = False
        End If

        ' The update check runs only when the startup checks did not lock the form.
        If AdviceUpdate = True And okk = False Then
            Dim client As WebClient = New WebClient()
            Try
                ' The address is the urlaggiornamenti setting with "onlineversion.txt" appended,
                ' and the whole reply is read as one string.
                Dim uriString = My.Settings.urlaggiornamenti & "onlineversion.txt"
                Dim uri As Uri = New Uri(uriString)
                client.OpenRead(uri)
                Dim Lines As String = New StreamReader(client.OpenRead(uri)).ReadToEnd
                ' The versions are compared part by part. The dots are stripped only for the
                ' tests on the text: a reply that is not purely numeric fails IsNumeric and is
                ' ignored with no message.
                Dim pubblicata As String = Lines.Trim
                Lines = Replace(Lines, ".", "")
                If IsNumeric(Lines) Then
                    If New Version(pubblicata) > New Version(Application.ProductVersion) Then

                        If Microsoft.VisualBasic.Right(Lines, 1) = "9" Then
                            MsgEca.avviso.Text = "In questo computer risulta installata la versione " + Application.ProductVersion.ToString + " di Ge.C.A. Future ed è disponibile una nuova versione." & vbLf
                            MsgEca.avviso.Text = MsgEca.avviso.Text & "Cliccare sul pulsante 'DOWNLOAD' per procedere con l'aggiornamento, selezionando 'INDIETRO' il programma verrà chiuso."
                            MsgEca.btndownload.Tag = "END"
                        Else
                            MsgEca.avviso.Text = "In questo computer risulta installata la versione " + Application.ProductVersion.ToString + " di Ge.C.A. Future ed è disponibile una nuova versione." & vbLf
                            MsgEca.avviso.Text = MsgEca.avviso.Text & "Cliccare sul pulsante 'DOWNLOAD' per procedere con l'aggiornamento, selezionando 'INDIETRO' sarà possibile installare l'aggiornamento successivamente."
                            MsgEca.btndownload.Tag = ""
                        End If
                        MsgEca.btndownload.Visible = True
                        MsgEca.ShowDialog()
                    End If
                End If

            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Before showing a highlighted item's details, the handler checks that its source record still
    ''' exists. PATENTE, STATINO and RINNOVO look up iscritti by cod_ana; ESAMIQUIZ, ESAMIGUIDA and
    ''' PROMOESAMI look up sedute by idseduta. Both use eleidsorgente, and any other type opens the
    ''' details directly. Nothing happens when the grid is empty or no operator is logged in.
    ''' </summary>
    Private Sub eleEvidenze_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eleEvidenze.CellDoubleClick
        If eleEvidenze.RowCount <> 0 Then
            If CoOper <> 99999 Then
                Dim okseduta As Boolean = True
                Dim snew As String = ""
                Dim dt78 As New DataTable
                If eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "PATENTE" Or eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "STATINO" Or eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "RINNOVO" Then
                    snew = "select cod_ana from iscritti WHERE cod_ana = " & CInt(eleEvidenze.Item("eleidsorgente", eleEvidenze.CurrentRow.Index).Value.ToString)
                End If
                If eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "ESAMIQUIZ" Or eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "ESAMIGUIDA" Or eleEvidenze.Item("eletipologia", eleEvidenze.CurrentRow.Index).Value.ToString = "PROMOESAMI" Then
                    snew = "select idseduta from sedute WHERE idseduta = " & CInt(eleEvidenze.Item("eleidsorgente", eleEvidenze.CurrentRow.Index).Value.ToString)
                End If
                If snew <> "" Then
                    Dim s78 As New MySqlCommand
                    Try
                        Using conn78 As New MySqlConnection(strMySqlConn)
                            conn78.Open()
                            Dim trans78 As MySqlTransaction = conn78.BeginTransaction
                            Try
                                s78.CommandText = snew
                                s78.Connection = conn78
                                Using reader As MySqlDataReader = s78.ExecuteReader
                                    dt78.Load(reader)
                                End Using
                                ' When the source row is gone, the item is deleted from evidenze
                                ' and from the grid, and the details dialog is not opened.
                                If dt78.Rows.Count = 0 Then
                                    okseduta = False
                                    Try
                                        s78.Transaction = trans78
                                        snew = "DELETE from evidenze WHERE idevidenza = " & CInt(eleEvidenze.Item("eleidevidenza", eleEvidenze.CurrentRow.Index).Value.ToString)
                                        s78.CommandText = snew
                                        s78.ExecuteNonQuery()
                                        ' The grid row is removed only after the commit succeeds.
                                        ' If the delete fails, it is rolled back and the row stays
                                        ' until the reload below.
                                        trans78.Commit()
                                        eleEvidenze.Rows.RemoveAt(eleEvidenze.CurrentRow.Index)
                                    Catch ex1 As Exception
                                        Try
                                            trans78.Rollback()
                                        Catch ex2 As Exception
                                        End Try
                                    End Try
                                End If
                            Catch ex As Exception
                                ' Any error in the lookup or delete also skips the details dialog;
                                ' the grid is reloaded either way.
                                okseduta = False
                            End Try
                            trans78.Dispose()
                        End Using
                        dt78.Dispose()
                    Catch ex As Exception
                        okseduta = False
                    End Try
                    s78.Dispose()
                End If
                dt78.Dispose()
                If okseduta = True Then
                    dettEvidenza.ShowDialog()
                    caricaevidenze()
                Else
                    caricaevidenze()
                End If
            End If
        End If
    End Sub

    Private Sub btnSati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSati.Click
        ' The satispay form is switched to its basefree panel before it is shown modally with this
        ' form as owner; no reload follows.
        satispay.base.Visible = False
        satispay.basefree.Visible = True
        satispay.basefree.Tag = True
        satispay.ShowDialog(Me)
    End Sub

    Private Sub btnRinnovab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRinnovab.Click
        rinnovabilita.ShowDialog()
        caricaevidenze()

    End Sub

    Private Sub btnEsami_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsami.Click
        NAVIGATOREnew.ShowDialog()
        caricaevidenze()
    End Sub

    Private Sub btnNaviga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNaviga.Click
        newguide.ShowDialog()

    End Sub

    Private Sub btnAccRinn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccRinn.Click
        ' The protocol panel is placed on top and base is disabled, so only the panel takes input.
        ' AcceptButton makes Enter run btmconf until backCand restores it.
        grouProtocollo.BringToFront()
        ' This handler reloads the grid as soon as the panel opens, not after a dialog closes.
        base.Enabled = False
        propat.Clear()
        grouProtocollo.Visible = True
        propat.Focus()
        Me.AcceptButton = btmconf
        caricaevidenze()
    End Sub

    Private Sub btnPratiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPratiche.Click
        cassa.ShowDialog()
        caricaevidenze()
    End Sub

    ''' <summary>
    ''' Undoes everything btnAccRinn set up: base enabled again, panel hidden, text cleared and the
    ''' Enter key freed.
    ''' </summary>
    Private Sub backCand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backCand.Click
        base.Enabled = True
        grouProtocollo.Visible = False
        propat.Clear()
        Me.AcceptButton = Nothing
    End Sub

    Private Sub btmconf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmconf.Click
        Dim noexec As String = ""
        base.Enabled = False
        ' Blank text skips validation and goes straight to the search. "AAU1123456" passes the
        ' first pattern. "75U1123456" fails it because its first two characters are digits, then
        ' passes the second. Matching is case-sensitive, so "aau1123456" is rejected.
        If Trim(propat.Text) <> "" Then
            Dim pro As New Regex("[A-Z]{2}U1[0-9]{6}")
            If pro.IsMatch(propat.Text) = False Then
                Dim pro1 As New Regex("75U1[0-9]{6}")
                If pro1.IsMatch(propat.Text) = False Then
                    MsgBox("Il protocollo digitato non è valido. I formati accettati sono :" + vbLf + "'75U1999999' per le 'NON RINNOVABILI' e 'AAU1999999' per altro 'STATO PRATICA' .")
                    propat.Focus()
                    Exit Sub
                End If
            End If
        End If
        ' codicecandidatoricerca is reset before and after the search, so a value from an earlier
        ' search cannot open the renewal form.
        codicecandidatoricerca = 0
        Dim dtr As New DataTable
        Dim sr As New MySqlCommand
        Try
            Using connr As New MySqlConnection(strMySqlConn)
                connr.Open()
                Dim snum As String = "select iscritti_cod_ana from rinnovi WHERE marcaoperativa= @marcaoperativa"
                sr.Connection = connr
                sr.CommandText = snum
                ' The protocol is passed as a parameter, and only the first matching row's
                ' iscritti_cod_ana is used.
                sr.Parameters.AddWithValue("@marcaoperativa", propat.Text)
                Try
                    Using reader As MySqlDataReader = sr.ExecuteReader
                        dtr.Load(reader)
                    End Using
                    If dtr.Rows.Count > 0 Then
                        codicecandidatoricerca = CInt(dtr.Rows(0).Item("iscritti_cod_ana"))
                    Else
                        ' A missing protocol, a query error and a connection error each give their
                        ' own message. All three end the handler before the renewal form opens.
                        noexec = "Il 'PROTOCOLLO' digitato non è stato trovato in archivio. Verificarne la correttezza."
                    End If
                Catch ex As Exception
                    noexec = "Errore durante la ricerca :" + vbLf + ex.Message
                End Try
            End Using
        Catch ex As Exception
            noexec = "Errore Connessione Archivi :" + vbLf + ex.Message
        End Try
        sr.Dispose()
        dtr.Dispose()
        If noexec <> "" Then
            msgeca.avviso.Text = noexec
            msgeca.ShowDialog()
            Exit Sub
        End If
        If codicecandidatoricerca > 0 Then
            ' The candidate code is handed to the renewal form through its text box before the
            ' form is shown. The protocol panel stays open for the next entry.
            iscrRinnovo.codicecandidato.Text = CStr(codicecandidatoricerca)
            iscrRinnovo.Text = "Modifica Dati Iscrizione - Conferma di Validità (Rinnovo Patente)"
            iscrRinnovo.ShowDialog()
        End If
        codicecandidatoricerca = 0
        propat.Focus()
    End Sub

    Private Sub propat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles propat.GotFocus
        propat.BackColor = Color.Yellow
        ' Ten characters is the length of a valid protocol, two plus two plus six, so focusing the
        ' box selects a whole previous entry for overwriting.
        propat.Select(0, 10)
    End Sub

    Private Sub propat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles propat.LostFocus
        propat.BackColor = Color.White
    End Sub

    Private Sub propat_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles propat.MouseClick
        If propat.Text.Trim = "" Then
            ' Clicking into an empty box collapses the selection to the start.
            sender.Select(0, 0)
        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each "element" in stati.xml under posizione is paired by index k with the k-th
        ' codiceIstatStato and denominazioneStato. For each pair, codsta in esteri is set for the
        ' row whose statoestero equals that name. The three tag lists must therefore line up one
        ' to one.
        Dim ducodstato As New Xml.XmlDocument
        ducodstato.Load(posizione + "\stati.xml ")
        Dim ss As New OleDb.OleDbCommand
        Using conn18 As New OleDb.OleDbConnection(strconncitta)
            Try
                conn18.Open()
                ss = New OleDb.OleDbCommand
                ss.Connection = conn18
                For k As Integer = 0 To ducodstato.GetElementsByTagName("element").Count - 1
                    ' Non-numeric codes are skipped, and single quotes in the name are doubled so
                    ' the SQL literal stays intact.
                    If IsNumeric(ducodstato.GetElementsByTagName("codiceIstatStato").Item(k).InnerText) Then
                        Dim sn18 As String = "update esteri set codsta = " & Chr(39) & ducodstato.GetElementsByTagName("codiceIstatStato").Item(k).InnerText & Chr(39) & " where statoestero =" & Chr(39) & ducodstato.GetElementsByTagName("denominazioneStato").Item(k).InnerText.Replace("'", "''") & Chr(39)
                        ss.CommandText = sn18
                        ss.ExecuteNonQuery()
                    End If
                Next
            Catch ex As Exception
                ' The first failing update ends the loop; updates already run are not undone.
                MessageBox.Show("Caricamento Province : " & vbLf & ex.Message)
            End Try
        End Using
        ss.Dispose()
    End Sub

    Private Sub eleEvidenze_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleEvidenze.CellContentClick

    End Sub

    Private Sub codattivazione_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmmenu_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        configini.ShowDialog()

    End Sub

    Private Sub CreaNewIscrizione_Click(sender As Object, e As EventArgs)
        ' The licence panel is shown over the form with base disabled until Button5_Click_1 hides
        ' it and enables base again.
        gbLicenza.BringToFront()
        gbLicenza.Visible = True
        base.Enabled = False
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
        gbLicenza.Visible = False
        base.Enabled = True
    End Sub

End Class
