' Drives the form's letter-mailing panel for a school, keyed by frmmenu.codseri, against the
' central "lettere" MySQL database. caricaspedizioni builds the greeting preview, loads the stored
' letter bodies, logo and postal-service account, and marks each eleIscritti row with its recorded
' flow and shipment. BtnInvia_Click sends the selected rows through servizioLettere, writes the
' accepted letters to flussi and spediz, then calls caricaspedizioni again, so the list, the
' history panel and the detail panel all read the same tables. The editor handlers share
' testoprecrtf as the text to restore, and salvalettere stores letter bodies and the logo in
' autoscu. The fields messag, ussped and passsped are shared: the loader and btnDett_Click set
' them and servizioLettere uses them.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Callers learn the outcome from btnPanSP.Tag, which is True only when no message was
    ''' produced, not from a return value.
    ''' </summary>
    Private Function caricaspedizioni()

        ' Tag is reset first, so any failure below leaves it False and btnPanSP_Click keeps the
        ' panel closed.
        btnPanSP.Tag = False

        corpo1.Clear()
        corpo3.Clear()

        ' Each SelectedText write inserts at the caret using the SelectionFont set just before it,
        ' so every font change must come before the text it styles; after Clear the caret sits at
        ' the start.
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
        corpo1.SelectionAlignment = HorizontalAlignment.Left
        corpo1.SelectedText = "Gentile "
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
        corpo1.SelectedText = "MARIO ROSSI"
        corpo1.SelectedText = Environment.NewLine
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
        ' These branches pick the type by its item text, while corpoLettera, btnSalvaPdf_Click and
        ' BtnInvia_Click pick it by index in the order licence, C.Q.C., 16, 18, so the combo items
        ' must keep that order.
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            corpo1.SelectedText = "sulla base dei dati nei nostri archivi, rileviamo che la Vostra patente risulti in scadenza il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            ' The example name and dates written into corpo1 are the placeholders that
            ' BtnInvia_Click swaps, through String.Replace, for each row's name and dates;
            ' changing them here needs the same change there.
            corpo1.SelectedText = "25/01/2021"
            ' The licence and both birthday types show corpo2, and only the C.Q.C. type shows
            ' corpoCQC instead.
            corpo2.Visible = True
            corpoCQC.Visible = False
        End If
        If cmbTipodoc.SelectedItem = "PATENTE C.Q.C." Then
            corpo1.SelectedText = "dai nostri archivi, rileviamo che la Vostra C.Q.C. Trasporto Merci risulta con scadenza il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            corpo1.SelectedText = "29/09/2021"
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
            corpo1.SelectedText = " e per il Trasporto Persone la scadenza risulta essere il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            corpo1.SelectedText = "15/08/2021 ."
            corpo2.Visible = False
            corpoCQC.Visible = True
        End If
        If cmbTipodoc.SelectedItem = "COMPIMENTO 16 ANNI" Then
            corpo1.SelectedText = "sulla base dei dati nei nostri archivi, rileviamo che si avvicina il tuo 16° Compleanno, il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            corpo1.SelectedText = "25/01/2021"
            corpo2.Visible = True
            corpoCQC.Visible = False
        End If
        If cmbTipodoc.SelectedItem = "COMPIMENTO 18 ANNI" Then
            corpo1.SelectedText = "sulla base dei dati nei nostri archivi, rileviamo che si avvicina il tuo 18° Compleanno, il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            corpo1.SelectedText = "25/01/2021"
            corpo2.Visible = True
            corpoCQC.Visible = False
        End If

        ' Only the two licence types get the closing paragraph; for the birthday types corpo3
        ' stays empty after the Clear above.
        If cmbTipodoc.SelectedItem = "PATENTE" Or cmbTipodoc.SelectedItem = "PATENTE C.Q.C." Then
            corpo3.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
            corpo3.SelectedText = "Augurandoci di averLe fatto cosa gradita, le porgiamo i nostri più Cordiali Saluti."
            corpo3.SelectedText = Environment.NewLine
            corpo3.SelectedText = Environment.NewLine
            corpo3.SelectedText = Environment.NewLine
            corpo3.SelectedText = Environment.NewLine
            corpo3.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
            corpo3.SelectedText = "Riceve questo ‘promemoria di scadenza’ per aver usufruito in passato dei nostri servizi, qualora non volesse più riceverli ce lo comunichi e la preghiamo di accettare le nostre scuse per il disturbo. La informiamo che in ogni caso i Suoi dati vengono trattati nel rispetto del GDPR 2016/679 e soprattutto che non verranno mai ceduti a terzi per usi diversi dal presente servizio."
        End If

        Dim [cstr] As String

        ' This is the same connection string that connLettere returns.
        [cstr] = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=lettere;old guids=True"

        Dim query As String = ""

        Dim tabp As New DataTable
        Dim tabe As New DataTable
        Dim nscad As Integer
        Dim c As Integer
        Dim indice As String
        ' messag holds the first error met; an empty value at the end is what counts as success.
        messag = ""
        commgeca = New MySqlCommand
        Try
            Using myConn4 As New MySqlConnection([cstr])


                myConn4.Open()

                Try
                    commgeca.Connection = myConn4


                    messag = ""

                    ' When the panel is already open, as on the refresh after a send, only the
                    ' shipment query runs and the account, letters and logo keep their loaded
                    ' values.
                    If gbSpedizioni.Visible = False Then
                        query = "select accesso.usersped, accesso.passw, autoscu.lettera, autoscu.letteraCQC, autoscu.lettera16, autoscu.lettera18, autoscu.logo from accesso inner join autoscu on autoscu.idaccesso = accesso.idaccesso where autos = @autos"
                        commgeca.CommandText = query
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)

                        Using mgreader0 As MySqlDataReader = commgeca.ExecuteReader()
                            tabe.Load(mgreader0)
                        End Using
                        ' No autoscu row for the school means no service account, so the list is
                        ' not marked and the panel stays closed.
                        If tabe.Rows.Count = 0 Then

                            messag = "L'utente non risulta abilitato ad accedere a questo servizio."

                        Else
                            pict1.Image = Nothing

                            ' Bodies are stored as UTF-8 bytes of RTF, the same encoding
                            ' btnSalvaPdf_Click writes; a null column leaves that box's current
                            ' text in place.
                            If IsDBNull(tabe.Rows(0).Item("lettera")) = False Then
                                corpo2.Rtf = System.Text.Encoding.UTF8.GetString(tabe.Rows(0).Item("lettera"))
                            End If
                            If IsDBNull(tabe.Rows(0).Item("letteraCQC")) = False Then
                                corpoCQC.Rtf = System.Text.Encoding.UTF8.GetString(tabe.Rows(0).Item("letteraCQC"))
                            End If
                            If IsDBNull(tabe.Rows(0).Item("lettera16")) = False Then
                                corpo16.Rtf = System.Text.Encoding.UTF8.GetString(tabe.Rows(0).Item("lettera16"))
                            End If
                            If IsDBNull(tabe.Rows(0).Item("lettera18")) = False Then
                                corpo18.Rtf = System.Text.Encoding.UTF8.GetString(tabe.Rows(0).Item("lettera18"))
                            End If
                            If IsDBNull(tabe.Rows(0).Item("logo")) = False Then
                                pict1.Image = GetImageFromByteArray(tabe.Rows(0).Item("logo"))
                            End If
                            If IsDBNull(tabe.Rows(0).Item("passw")) = False Then
                                ' The password and user read here make up the Basic credentials in
                                ' servizioLettere.
                                passsped = tabe.Rows(0).Item("passw")
                            End If
                            If IsDBNull(tabe.Rows(0).Item("usersped")) = False Then
                                ussped = tabe.Rows(0).Item("usersped")
                            End If


                            query = "Select flussi.nflusso, flussi.datainvio, spediz.idspediz, spediz.nlotto, spediz.dbpatenti_idDbPatenti, spediz.npatente, spediz.scadpat from flussi inner join "
                            ' Only shipments whose scadpat falls in the year picked in cmbAnno are
                            ' matched; BtnInvia_Click stores the letter's date in scadpat.
                            query = query & " spediz on flussi.idflussi = spediz.flussi_idflussi where flussi.autos = @autos and year(scadpat) = @anno"

                            commgeca.CommandText = query
                            commgeca.Parameters.Clear()
                            commgeca.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                            commgeca.Parameters.AddWithValue("@anno", cmbAnno.SelectedItem.ToString)

                            Using mgreader0 As MySqlDataReader = commgeca.ExecuteReader()
                                tabp.Load(mgreader0)
                            End Using
                            If tabp.Rows.Count > 0 Then
                                ' RowCount - 1 is the last row index, so an empty grid runs the
                                ' loop zero times.
                                nscad = eleIscritti.RowCount - 1

                                For c = 0 To nscad

                                    ' The filter matches the id as a number and the licence number
                                    ' as quoted text; for codcand 57 and licence AB123 it reads
                                    ' dbpatenti_idDbPatenti = 57 and npatente = 'AB123'.
                                    indice = "dbpatenti_idDbPatenti = " & eleIscritti("codcand", c).Value.ToString & " and npatente = '" & eleIscritti("elenpatente", c).Value.ToString & "'"

                                    Dim ricercaG() As DataRow = tabp.Select(indice)
                                    ' With several matching shipments the first one in tabp is
                                    ' shown; a row without a match keeps whatever its three cells
                                    ' held before.
                                    If ricercaG.Length > 0 Then
                                        eleIscritti("spnflusso", c).Value = ricercaG(0).Item("nflusso")
                                        eleIscritti("spdata", c).Value = Format(CDate(ricercaG(0).Item("datainvio")), "dd/MM/yyyy HH:mm:ss")
                                        eleIscritti("spnspedizione", c).Value = ricercaG(0).Item("nlotto")
                                    End If


                                Next
                            End If
                        End If
                    Else
                        ' This is the refresh path: the same shipment lookup as above, without
                        ' reloading the account.
                        query = "Select flussi.nflusso, flussi.datainvio, spediz.idspediz, spediz.nlotto, spediz.dbpatenti_idDbPatenti, spediz.npatente, spediz.scadpat from flussi inner join "
                        query = query & " spediz on flussi.idflussi = spediz.flussi_idflussi where flussi.autos = @autos and year(scadpat) = @anno"

                        commgeca.CommandText = query
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                        commgeca.Parameters.AddWithValue("@anno", cmbAnno.SelectedItem.ToString)
                        Using mgreader0 As MySqlDataReader = commgeca.ExecuteReader()
                            tabp.Load(mgreader0)
                        End Using
                        If tabp.Rows.Count > 0 Then
                            nscad = eleIscritti.RowCount - 1

                            For c = 0 To nscad

                                indice = "dbpatenti_idDbPatenti = " & eleIscritti("codcand", c).Value.ToString & " and npatente = '" & eleIscritti("elenpatente", c).Value.ToString & "'"

                                Dim ricercaG() As DataRow = tabp.Select(indice)
                                If ricercaG.Length > 0 Then
                                    eleIscritti("spnflusso", c).Value = ricercaG(0).Item("nflusso")
                                    eleIscritti("spdata", c).Value = Format(CDate(ricercaG(0).Item("datainvio")), "dd/MM/yyyy HH:mm:ss")
                                    eleIscritti("spnspedizione", c).Value = ricercaG(0).Item("nlotto")
                                End If


                            Next
                        End If
                    End If


                Catch ex As Exception
                    ' Any failure once the connection is open, whether in a query, RTF parsing or
                    ' the logo image, ends up here.
                    messag = "Errore durante il caricamento dei dati spedizione :" & Chr(10) & ex.Message & Chr(10) & "Impossibile utilizzare il servizio."

                End Try


            End Using
        Catch myerror As Global.MySql.Data.MySqlClient.MySqlException
            ' The inner exception's message is preferred when there is one, since it usually
            ' carries the connection cause.
            messag = "Errore Connessione Archivi :" & Chr(10) & If(myerror.InnerException IsNot Nothing, myerror.InnerException.Message, myerror.Message) & Chr(10) & "Impossibile utilizzare il servizio."

        End Try

        ' commgeca is a form-level command that is recreated on every call and disposed here.
        commgeca.Dispose()
        tabp.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            ' The shipment columns appear only after a load without errors.
            eleIscritti.Columns("spnflusso").Visible = True
            eleIscritti.Columns("spnspedizione").Visible = True
            eleIscritti.Columns("spdata").Visible = True
            btnPanSP.Tag = True
        End If
    End Function

    Private Sub btnPanSP_Click(sender As Object, e As EventArgs) Handles btnPanSP.Click
        caricaspedizioni()
        ' Tag is compared as an Object, so only the True set by a successful load opens the panel.
        If Not btnPanSP.Tag = False Then
            gbSpedizioni.Visible = True
            gbSpedizioni.BringToFront()
            panBase.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' For the two licence types, a body changed since btnCreaLettera_Click took its snapshot asks
    ''' for confirmation, and No or Cancel keep the editor open; the birthday types close without
    ''' this check and without restoring.
    ''' </summary>
    Private Sub btmAnnPdf_Click(sender As Object, e As EventArgs) Handles btmAnnPdf.Click
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            ' An empty snapshot skips the question.
            If testoprecrtf <> "" And testoprecrtf <> corpo2.Rtf Then
                If MsgBox("Si conferma di annullare le modifiche apportate al corpo della lettera ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If
        End If

        If cmbTipodoc.SelectedItem = "PATENTE C.Q.C." Then
            If testoprecrtf <> "" And testoprecrtf <> corpoCQC.Rtf Then
                If MsgBox("Si conferma di annullare le modifiche apportate al corpo della lettera ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
            End If
        End If

        ' base was disabled while the editor was open.
        base.Enabled = True
        gblettera.Visible = False
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            corpo2.Rtf = testoprecrtf
        End If
        If cmbTipodoc.SelectedItem = "PATENTE C.Q.C." Then
            corpoCQC.Rtf = testoprecrtf
        End If


    End Sub

    Private Sub btnAntPDF_Click(sender As Object, e As EventArgs) Handles btnAntPDF.Click
        ' creamodello is the model builder that BtnInvia_Click also calls, there with False and a
        ' personalised greeting.
        creamodello(True)
    End Sub

    ''' <summary>Closes the mailing panel and shows the list again (btnPanSP opens it).</summary>
    Private Sub btnCloseSp_Click(sender As Object, e As EventArgs) Handles btnCloseSp.Click
        gbSpedizioni.Visible = False
        panBase.Visible = True
    End Sub

    ''' <summary>The letter body of the chosen document type (cmbTipodoc order).</summary>
    Private Function corpoLettera() As RichTextBox
        ' The array is indexed by the combo position, and Math.Max turns -1 (nothing selected)
        ' into 0; for example index 1 returns corpoCQC.
        Return {corpo2, corpoCQC, corpo16, corpo18}(Math.Max(0, cmbTipodoc.SelectedIndex))
    End Function

    ''' <summary>Opens the letter editor; the text is kept for Ripristina and for Annulla (btmAnnPdf).</summary>
    Private Sub btnCreaLettera_Click(sender As Object, e As EventArgs) Handles btnCreaLettera.Click
        ' The snapshot is taken before editing; Ripristina and Annulla restore it, and a
        ' successful save replaces it.
        testoprecrtf = corpoLettera().Rtf
        base.Enabled = False
        gblettera.Visible = True
        gblettera.BringToFront()
    End Sub

    Private Sub btnRpristina_Click(sender As Object, e As EventArgs) Handles btnRpristina.Click
        corpoLettera().Rtf = testoprecrtf
    End Sub

    ''' <summary>Saves the letter of the chosen type where caricaspedizioni reads it, and closes the editor.</summary>
    Private Sub btnSalvaPdf_Click(sender As Object, e As EventArgs) Handles btnSalvaPdf.Click
        ' The column names follow the same order as corpoLettera, so index 1 saves corpoCQC into
        ' letteraCQC; if the write fails the editor stays open and the snapshot is unchanged.
        If Not salvalettere({"lettera", "letteraCQC", "lettera16", "lettera18"}(Math.Max(0, cmbTipodoc.SelectedIndex)), System.Text.Encoding.UTF8.GetBytes(corpoLettera().Rtf)) Then Exit Sub
        ' The saved text becomes the new snapshot, so a later Annulla finds nothing changed.
        testoprecrtf = corpoLettera().Rtf
        base.Enabled = True
        gblettera.Visible = False
    End Sub

    ''' <summary>Picks the school's logo from an image file and shows it for confirmation.</summary>
    Private Sub btnLogo_Click(sender As Object, e As EventArgs) Handles btnLogo.Click
        Using apri As New OpenFileDialog With {.Title = "Seleziona il logo dell'autoscuola", .Filter = "Immagini|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
            If apri.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The chosen image is only shown in pictLogo; it is stored only when btnConfLogo_Click
            ' confirms it.
            pictLogo.Image = CaricaImmagine(apri.FileName, True)
        End Using
        gbLogo.Visible = True
        gbLogo.BringToFront()
    End Sub

    Private Sub btnConfLogo_Click(sender As Object, e As EventArgs) Handles btnConfLogo.Click
        ' pict1 takes the new logo only when the database write succeeds, while the panel closes
        ' either way.
        If salvalettere("logo", CopyImageToByteArray(pictLogo.Image)) Then pict1.Image = pictLogo.Image
        gbLogo.Visible = False
    End Sub

    Private Sub btnAnnLogo_Click(sender As Object, e As EventArgs) Handles btnAnnLogo.Click
        gbLogo.Visible = False
    End Sub

    ''' <summary>The letters already sent to the person of the detail panel (flussi and spediz of the service).</summary>
    Private Sub btnStorico_Click(sender As Object, e As EventArgs) Handles btnStorico.Click
        ' Rows are listed oldest first and numbered from 1 in the first column.
        Dim dt = leggiLettere("SELECT nflusso, nlotto, datainvio, npatente, scadpat FROM flussi JOIN spediz ON flussi.idflussi = spediz.flussi_idflussi WHERE flussi.autos = @autos AND spediz.dbpatenti_idDbPatenti = @id ORDER BY datainvio")
        If dt Is Nothing Then Exit Sub
        dgStorico.Rows.Clear()
        For i = 0 To dt.Rows.Count - 1
            dgStorico.Rows.Add(i + 1, dt.Rows(i)("nflusso"), dt.Rows(i)("nlotto"), dt.Rows(i)("datainvio"), dt.Rows(i)("npatente"), dt.Rows(i)("scadpat"))
        Next
        ' The name shown comes from the detail panel's surname and name fields.
        stNominativo.Text = cog.Text.Trim & " " & Nom.Text.Trim
        gbStorico.Visible = True
        gbStorico.BringToFront()
    End Sub

    ''' <summary>Chiudi of the history (Button5) and of the flow's detail (Button2) hides its own panel.</summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button2.Click
        ' sender.Parent hides whatever control directly contains the clicked button, so each
        ' button must sit straight inside its own panel.
        sender.Parent.Visible = False
    End Sub

    ''' <summary>
    ''' Rows of a query on the letter service's database for the school (@autos) and the person of the
    ''' current row (@id); Nothing after showing the error.
    ''' </summary>
    Private Function leggiLettere(query As String) As DataTable
        Dim dt As New DataTable
        Try
            Using cn As New MySqlConnection(connLettere()), cmd As New MySqlCommand(query, cn)
                cmd.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                ' Both parameters are added for every query, and @id is the codcand of the grid's
                ' current row.
                cmd.Parameters.AddWithValue("@id", CInt(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value))
                cn.Open()
                Using r = cmd.ExecuteReader()
                    dt.Load(r)
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.ShowDialog()
            ' Nothing tells a failure apart from an empty result, and callers test for it before
            ' reading rows.
            Return Nothing
        End Try
        Return dt
    End Function

    ''' <summary>Deletes the school's logo from the letters, once confirmed (as the enrolment forms' delfoto does with the photo).</summary>
    Private Sub delfoto_Click(sender As Object, e As EventArgs) Handles delfoto.Click
        ' With no logo shown there is nothing to delete, so no question is asked.
        If pict1.Image Is Nothing OrElse MsgBox("Si conferma di voler cancellare il logo ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        ' pict1 is cleared only after the column write succeeds.
        If salvalettere("logo", Nothing) Then pict1.Image = Nothing
    End Sub

    ''' <summary>
    ''' Calls the postal service (setting urllettere) with the school's account of the service (user, and the
    ''' MD5 of its password, that caricaspedizioni reads): a GET without json, else a POST of it. The service
    ''' answers with a flow.
    ''' </summary>
    Private Function servizioLettere(percorso As String, Optional json As String = Nothing) As flusso
        Using wc As New Net.WebClient
            ' The credential is base64 of user, a colon, and the MD5 of the password, sent in the
            ' Basic scheme.
            wc.Headers(Net.HttpRequestHeader.Authorization) = "Basic " & Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(ussped & ":" & CreateMD5(passsped)))
            ' WebClient raises an exception on an HTTP error status, and the callers catch it and
            ' show the message.
            If json Is Nothing Then Return ParseFlusso(New IO.MemoryStream(wc.DownloadData(My.Settings.urllettere & percorso)))
            wc.Headers(Net.HttpRequestHeader.ContentType) = "application/json"
            ' UploadData sends a POST by default, here with the UTF-8 JSON body.
            Return ParseFlusso(New IO.MemoryStream(wc.UploadData(My.Settings.urllettere & percorso, System.Text.Encoding.UTF8.GetBytes(json))))
        End Using
    End Function

    ''' <summary>
    ''' Sends the letters of the rows selected in the list to the postal service as one flow: each receiver
    ''' with the letter of the chosen kind (creamodello), greeted with its own name and date. The flow and its
    ''' accepted letters are recorded in flussi and spediz, where caricaspedizioni and btnStorico read them;
    ''' each row tells in elemessagi what became of its letter.
    ''' </summary>
    Private Sub BtnInvia_Click(sender As Object, e As EventArgs) Handles BtnInvia.Click
        ' messag is reset so that only this send's check result is shown.
        messag = ""
        ' Both checks run and write the reason on each selected row that fails.
        If eleIscritti.SelectedRows.Count = 0 Then
            messag = "Selezionare nell'elenco i destinatari delle lettere."
        ElseIf Not (verificadati() And verificadati2()) Then
            messag = "Dati mancanti o non validi per alcuni destinatari: vedere la colonna dei messaggi."
        End If
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' All four collections are keyed by import_key, the row's codcand as text, and righe maps
        ' the service's answer back to grid rows.
        Dim righe As New Dictionary(Of String, DataGridViewRow), scadenze As New Dictionary(Of String, Date)
        Dim destinatari As New List(Of receivers), lettere As New Dictionary(Of String, String)
        For Each r As DataGridViewRow In eleIscritti.SelectedRows
            ' Convert.ToString turns an empty cell into "", so Trim never meets a null.
            Dim c = Function(col As String) Convert.ToString(r.Cells(col).Value).Trim
            ' gg gives "" for a cell that holds no date, so its placeholder is replaced by
            ' nothing.
            Dim gg = Function(col As String) If(IsDate(r.Cells(col).Value), Format(CDate(r.Cells(col).Value), "dd/MM/yyyy"), "")
            Dim d As New receivers With {.import_key = c("codcand"), .receiver_surname = c("eleCognome"), .receiver_name = c("eleNome"), .receiver_dug = c("eletopo"),
                .receiver_address1 = c("eleindi"), .receiver_housenumber = c("elenciv"), .receiver_zipcode = c("elecaprX"), .receiver_city = c("elecittax"),
                .receiver_province = c("eleprovx"), .receiver_phone = c("eletel"), .receiver_fiscalcode = c("elecodf")}
            ' The date the letter tells: the expiry of the licence, of the C.Q.C. of the chosen year, or the 16th/18th birthday.
            Select Case cmbTipodoc.SelectedIndex
                Case 0 : scadenze(d.import_key) = CDate(r.Cells("elescadenza").Value)
                Case 1 : scadenze(d.import_key) = CDate(If(IsDate(r.Cells("elecqcm").Value) AndAlso Year(r.Cells("elecqcm").Value) = CInt(cmbAnno.SelectedItem), r.Cells("elecqcm").Value, r.Cells("elecqcp").Value))
                ' Index 2 adds 16 years to the birth date and any other index adds 18, so a birth
                ' date plus 18 years is the date of the 18th birthday.
                Case Else : scadenze(d.import_key) = CDate(r.Cells("datanx").Value).AddYears(If(cmbTipodoc.SelectedIndex = 2, 16, 18))
            End Select
            ' The greeting of the preview (corpo1, caricaspedizioni) with the row's name and dates in place of the example's.
            lettere(d.import_key) = Convert.ToBase64String(IO.File.ReadAllBytes(creamodello(False, corpo1.Text.Replace("MARIO ROSSI", d.receiver_surname & " " & d.receiver_name).
                Replace("25/01/2021", Format(scadenze(d.import_key), "dd/MM/yyyy")).Replace("29/09/2021", gg("elecqcm")).Replace("15/08/2021", gg("elecqcp")))))
            ' Each letter travels as base64 of the file creamodello wrote, under the same key as
            ' its receiver, so receivers and documents pair up by key.
            destinatari.Add(d)
            righe(d.import_key) = r
        Next
        Dim fl As flusso
        Try
            ' Json.NET writes the dictionary as an object, giving a body of a receivers array and
            ' a documents object keyed by import_key.
            fl = servizioLettere("flusso", Newtonsoft.Json.JsonConvert.SerializeObject(New With {.receivers = destinatari, .documents = lettere}))
        Catch ex As Exception
            msgeca.avviso.Text = "Errore di comunicazione con il servizio lettere :" & vbLf & ex.Message
            msgeca.ShowDialog()
            ' After a communication failure nothing is recorded and the row messages stay as the
            ' checks left them.
            Exit Sub
        End Try
        ' A lot with a shipment number counts as accepted; the others carry the service's reason
        ' in messaggio.
        Dim accettati = fl.lotti.Where(Function(l) Not String.IsNullOrEmpty(l.nlotto)).ToList
        For Each l In fl.lotti
            righe(l.import_key).Cells("elemessagi").Value = If(accettati.Contains(l), "Lettera accettata, spedizione " & l.nlotto, l.messaggio)
        Next
        ' The outcome told at the end (caricaspedizioni, below, uses messag for itself).
        Dim risultato As String = fl.messaggio
        ' Only an OK flow is recorded; otherwise the service's own message is shown and the tables
        ' are left untouched.
        If fl.esito = "OK" Then
            risultato = "Flusso " & fl.nflusso & " inviato: lettere accettate " & accettati.Count & " su " & fl.lotti.Count & "."
            Try
                Using cn As New MySqlConnection(connLettere())
                    cn.Open()
                    ' The flow and all its shipments share one transaction, so an error before
                    ' Commit leaves none of them, because disposing an uncommitted transaction
                    ' rolls it back.
                    Using tr = cn.BeginTransaction(), cmd As New MySqlCommand("INSERT INTO flussi (nflusso, datainvio, autos) VALUES (@nflusso, @datainvio, @autos)", cn, tr)
                        cmd.Parameters.AddWithValue("@nflusso", fl.nflusso)
                        cmd.Parameters.AddWithValue("@datainvio", fl.datainvio)
                        cmd.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                        cmd.ExecuteNonQuery()
                        ' LastInsertedId is the new flussi key that every spediz row of this flow
                        ' points to.
                        Dim idflusso = cmd.LastInsertedId
                        ' The same command, and with it the same transaction, is reused for each
                        ' shipment, with its parameters cleared on every pass.
                        cmd.CommandText = "INSERT INTO spediz (flussi_idflussi, nlotto, dbpatenti_idDbPatenti, npatente, scadpat) VALUES (@idflusso, @nlotto, @id, @npatente, @scadpat)"
                        For Each l In accettati
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@idflusso", idflusso)
                            cmd.Parameters.AddWithValue("@nlotto", l.nlotto)
                            ' import_key was built from codcand, so CInt turns it back into the id
                            ' that caricaspedizioni and leggiLettere match.
                            cmd.Parameters.AddWithValue("@id", CInt(l.import_key))
                            cmd.Parameters.AddWithValue("@npatente", Convert.ToString(righe(l.import_key).Cells("elenpatente").Value).Trim)
                            ' scadpat stores the date the letter tells, and its year is what
                            ' caricaspedizioni filters by with cmbAnno.
                            cmd.Parameters.AddWithValue("@scadpat", scadenze(l.import_key))
                            cmd.ExecuteNonQuery()
                        Next
                        tr.Commit()
                    End Using
                End Using
            Catch ex As Exception
                ' Here the letters have gone out even though the archive lacks them, so the list
                ' will not show their flow.
                risultato = "Lettere inviate con il flusso " & fl.nflusso & ", ma non registrate nell'archivio :" & vbLf & ex.Message
            End Try
            ' The flow and shipment numbers in the list.
            caricaspedizioni()
        End If
        ' caricaspedizioni may already have shown its own error before this summary appears.
        msgeca.avviso.Text = risultato
        msgeca.ShowDialog()
    End Sub

    ''' <summary>
    ''' The flow of the last letter sent to the person of the detail panel, as the postal service tells it:
    ''' number, date, state and its letters (gbDettaglio).
    ''' </summary>
    Private Sub btnDett_Click(sender As Object, e As EventArgs) Handles btnDett.Click
        ' DESC with LIMIT 1 takes the latest flow, and the account is read in the same query, so
        ' ussped and passsped are overwritten for later calls.
        Dim dt = leggiLettere("SELECT flussi.nflusso, accesso.usersped, accesso.passw FROM flussi JOIN spediz ON flussi.idflussi = spediz.flussi_idflussi JOIN autoscu ON autoscu.autos = flussi.autos JOIN accesso ON accesso.idaccesso = autoscu.idaccesso WHERE flussi.autos = @autos AND spediz.dbpatenti_idDbPatenti = @id ORDER BY flussi.datainvio DESC LIMIT 1")
        If dt Is Nothing Then Exit Sub
        ' The default flow carries the 'nothing sent' message and no esito, so without a row it
        ' falls through to the message below.
        Dim fl As New flusso With {.messaggio = "Nessuna lettera risulta inviata a " & cog.Text.Trim & " " & Nom.Text.Trim & "."}
        If dt.Rows.Count > 0 Then
            ussped = dt.Rows(0)("usersped").ToString
            passsped = dt.Rows(0)("passw").ToString
            Try
                ' The flow number is escaped before it goes into the URL path.
                fl = servizioLettere("flusso/" & Uri.EscapeDataString(dt.Rows(0)("nflusso").ToString))
            Catch ex As Exception
                ' fl is still the default object here, so only its message is replaced.
                fl.messaggio = "Errore di comunicazione con il servizio lettere :" & vbLf & ex.Message
            End Try
        End If
        If fl.esito <> "OK" Then
            msgeca.avviso.Text = fl.messaggio
            msgeca.ShowDialog()
            Exit Sub
        End If
        labnflusso.Text = fl.nflusso
        ' The detail shows minutes, while the list column also shows seconds.
        labdataflusso.Text = Format(fl.datainvio, "dd/MM/yyyy HH:mm")
        labstatoflusso.Text = fl.stato
        dgFlusso.Rows.Clear()
        For i = 0 To fl.lotti.Count - 1
            dgFlusso.Rows.Add(i + 1, fl.lotti(i).nominativo, fl.lotti(i).indirizzo, fl.lotti(i).nlotto)
        Next
        gbDettaglio.Visible = True
        gbDettaglio.BringToFront()
    End Sub

    ''' <summary>The central letter-service database (the one caricaspedizioni opens).</summary>
    Private Function connLettere() As String
        ' The server and credentials come from form-level fields, and the database is always
        ' lettere.
        Return "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=lettere;old guids=True"
    End Function

    ''' <summary>Writes one column of the school's row (autos = codseri) in autoscu; False after showing the error.</summary>
    Private Function salvalettere(colonna As String, valore As Byte()) As Boolean
        Try
            ' The column name is written into the SQL text and only the value is a parameter; the
            ' callers pass lettera, letteraCQC, lettera16, lettera18 or logo.
            Using cn As New MySqlConnection(connLettere()), cmd As New MySqlCommand("UPDATE autoscu SET " & colonna & " = @valore WHERE autos = @autos", cn)
                cmd.Parameters.AddWithValue("@valore", valore)
                cmd.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
            ' True means the statement ran, whether or not a row matched the school.
            Return True
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il salvataggio nel servizio lettere :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Return False
        End Try
    End Function
End Class
