Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form


    Private Function caricaspedizioni()

        ' Cleared first so that any failure below leaves the flag False, and the click handler
        ' then keeps the mailing panel hidden.
        btnPanSP.Tag = False

        corpo1.Clear()
        corpo3.Clear()

        ' Each font must be set before the text it styles. Text is inserted at the caret, which
        ' moves past each insertion, so the assignments build the preview in order. Bold marks the
        ' name and the dates.
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
        corpo1.SelectionAlignment = HorizontalAlignment.Left
        corpo1.SelectedText = "Gentile "
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
        corpo1.SelectedText = "MARIO ROSSI"
        corpo1.SelectedText = Environment.NewLine
        corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Italic)
        ' At most one of the four types matches. Any other value leaves just the greeting line in
        ' the preview.
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            corpo1.SelectedText = "sulla base dei dati nei nostri archivi, rileviamo che la Vostra patente risulti in scadenza il "
            corpo1.SelectionFont = New Drawing.Font("Times New Roman", 13, FontStyle.Bold Or FontStyle.Italic)
            corpo1.SelectedText = "25/01/2021"
            ' Licence and birthday letters show the corpo2 template. The C.Q.C. letter shows
            ' corpoCQC in its place.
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

        ' The closing and privacy note are written only for licence letters. Birthday letters
        ' leave corpo3 empty, since it was cleared above.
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

        [cstr] = "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=lettere;old guids=True"

        Dim query As String = ""

        Dim tabp As New DataTable
        Dim tabe As New DataTable
        Dim nscad As Integer
        Dim c As Integer
        Dim indice As String
        messag = ""
        ' A new command is made on every call and disposed after the Try, whether or not the load
        ' succeeded.
        commgeca = New MySqlCommand
        Try
            Using myConn4 As New MySqlConnection([cstr])


                myConn4.Open()

                ' Any exception raised after the connection opens lands in the inner Catch,
                ' including MySqlException. The outer Catch therefore sees only errors from
                ' opening or closing the connection.
                Try
                    commgeca.Connection = myConn4


                    messag = ""

                    ' Templates, logo and mailing credentials are loaded only while the mailing
                    ' panel is hidden. Once it is shown, a new call refreshes only the batch
                    ' columns.
                    If gbSpedizioni.Visible = False Then
                        query = "select accesso.usersped, accesso.passw, autoscu.lettera, autoscu.letteraCQC, autoscu.lettera16, autoscu.lettera18, autoscu.logo from accesso inner join autoscu on autoscu.idaccesso = accesso.idaccesso where autos = @autos"
                        commgeca.CommandText = query
                        commgeca.Parameters.Clear()
                        commgeca.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)

                        Using mgreader0 As MySqlDataReader = commgeca.ExecuteReader()
                            tabe.Load(mgreader0)
                        End Using
                        ' No matching account leaves the message set. The batch columns are then
                        ' not shown and the flag stays False.
                        If tabe.Rows.Count = 0 Then

                            messag = "L'utente non risulta abilitato ad accedere a questo servizio."

                        Else
                            ' The logo is cleared so that a null logo column leaves no picture
                            ' from an earlier school.
                            pict1.Image = Nothing

                            ' Templates are stored as bytes and decoded as UTF-8 RTF. A null
                            ' column keeps the box's current content. Text that is not valid RTF
                            ' makes the Rtf setter throw, which the inner Catch reports.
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
                            ' Null credentials keep whatever values the fields already hold.
                            If IsDBNull(tabe.Rows(0).Item("passw")) = False Then
                                passsped = tabe.Rows(0).Item("passw")
                            End If
                            If IsDBNull(tabe.Rows(0).Item("usersped")) = False Then
                                ussped = tabe.Rows(0).Item("usersped")
                            End If


                            ' Batches are matched on the school code and on the year of the expiry
                            ' date, which must equal the selected year.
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
                                ' The loop runs over every grid row, from 0 to RowCount - 1
                                ' inclusive.
                                nscad = eleIscritti.RowCount - 1

                                For c = 0 To nscad

                                    ' The filter expression is built by concatenation. codcand is
                                    ' compared as a number and the licence number as a quoted
                                    ' string. For codcand 42 and licence AB123 it reads:
                                    ' dbpatenti_idDbPatenti = 42 and npatente = 'AB123'.
                                    indice = "dbpatenti_idDbPatenti = " & eleIscritti("codcand", c).Value.ToString & " and npatente = '" & eleIscritti("elenpatente", c).Value.ToString & "'"

                                    Dim ricercaG() As DataRow = tabp.Select(indice)
                                    ' Only the first matching batch is used. Rows with no match
                                    ' keep whatever their batch cells already held.
                                    If ricercaG.Length > 0 Then
                                        eleIscritti("spnflusso", c).Value = ricercaG(0).Item("nflusso")
                                        ' For example, a send time of 5 March 2021 at 14:07 is
                                        ' shown as 05/03/2021 14:07:00.
                                        eleIscritti("spdata", c).Value = Format(CDate(ricercaG(0).Item("datainvio")), "dd/MM/yyyy HH:mm:ss")
                                        eleIscritti("spnspedizione", c).Value = ricercaG(0).Item("nlotto")
                                    End If


                                Next
                            End If
                        End If
                    Else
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
                    messag = "Errore durante il caricamento dei dati spedizione :" & Chr(10) & ex.Message & Chr(10) & "Impossibile utilizzare il servizio."

                End Try


            End Using
        Catch myerror As Global.MySql.Data.MySqlClient.MySqlException
            ' The inner exception usually carries the more specific connection error, so it is
            ' shown when present.
            messag = "Errore Connessione Archivi :" & Chr(10) & If(myerror.InnerException IsNot Nothing, myerror.InnerException.Message, myerror.Message) & Chr(10) & "Impossibile utilizzare il servizio."

        End Try

        commgeca.Dispose()
        tabp.Dispose()
        ' An empty message is the only success signal. Only then are the batch columns made
        ' visible and the flag set True.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            eleIscritti.Columns("spnflusso").Visible = True
            eleIscritti.Columns("spnspedizione").Visible = True
            eleIscritti.Columns("spdata").Visible = True
            btnPanSP.Tag = True
        End If
    End Function

    Private Sub btnPanSP_Click(sender As Object, e As EventArgs) Handles btnPanSP.Click
        caricaspedizioni()
        ' The panel is swapped in only when the load ended with the flag set True.
        If Not btnPanSP.Tag = False Then
            gbSpedizioni.Visible = True
            panBase.Visible = False
        End If
    End Sub

    Private Sub btmAnnPdf_Click(sender As Object, e As EventArgs) Handles btmAnnPdf.Click
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            ' An empty saved copy means there is nothing to restore, so no confirmation is asked.
            ' Both No and Cancel keep the editor open.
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

        base.Enabled = True
        gblettera.Visible = False
        ' Only licence and C.Q.C. templates are restored from the saved copy. Birthday templates
        ' keep their edits when the editor closes.
        If cmbTipodoc.SelectedItem = "PATENTE" Then
            corpo2.Rtf = testoprecrtf
        End If
        If cmbTipodoc.SelectedItem = "PATENTE C.Q.C." Then
            corpoCQC.Rtf = testoprecrtf
        End If


    End Sub

    Private Sub btnAntPDF_Click(sender As Object, e As EventArgs) Handles btnAntPDF.Click
        creamodello(True)
    End Sub

    ''' <summary>Closes the mailing panel and shows the list again (btnPanSP opens it).</summary>
    Private Sub btnCloseSp_Click(sender As Object, e As EventArgs) Handles btnCloseSp.Click
        gbSpedizioni.Visible = False
        panBase.Visible = True
    End Sub

    ''' <summary>The letter body of the chosen document type (cmbTipodoc order).</summary>
    Private Function corpoLettera() As RichTextBox
        Return {corpo2, corpoCQC, corpo16, corpo18}(Math.Max(0, cmbTipodoc.SelectedIndex))
    End Function

    ''' <summary>Opens the letter editor; the text is kept for Ripristina and for Annulla (btmAnnPdf).</summary>
    Private Sub btnCreaLettera_Click(sender As Object, e As EventArgs) Handles btnCreaLettera.Click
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
        If Not salvalettere({"lettera", "letteraCQC", "lettera16", "lettera18"}(Math.Max(0, cmbTipodoc.SelectedIndex)), System.Text.Encoding.UTF8.GetBytes(corpoLettera().Rtf)) Then Exit Sub
        testoprecrtf = corpoLettera().Rtf
        base.Enabled = True
        gblettera.Visible = False
    End Sub

    ''' <summary>Picks the school's logo from an image file and shows it for confirmation.</summary>
    Private Sub btnLogo_Click(sender As Object, e As EventArgs) Handles btnLogo.Click
        Using apri As New OpenFileDialog With {.Title = "Seleziona il logo dell'autoscuola", .Filter = "Immagini|*.jpg;*.jpeg;*.png;*.bmp;*.gif"}
            If apri.ShowDialog() <> DialogResult.OK Then Exit Sub
            pictLogo.Image = CaricaImmagine(apri.FileName, True)
        End Using
        gbLogo.Visible = True
        gbLogo.BringToFront()
    End Sub

    Private Sub btnConfLogo_Click(sender As Object, e As EventArgs) Handles btnConfLogo.Click
        If salvalettere("logo", CopyImageToByteArray(pictLogo.Image)) Then pict1.Image = pictLogo.Image
        gbLogo.Visible = False
    End Sub

    Private Sub btnAnnLogo_Click(sender As Object, e As EventArgs) Handles btnAnnLogo.Click
        gbLogo.Visible = False
    End Sub

    ''' <summary>The letters already sent to the person of the detail panel (flussi and spediz of the service).</summary>
    Private Sub btnStorico_Click(sender As Object, e As EventArgs) Handles btnStorico.Click
        Dim dt As New DataTable
        Try
            Using cn As New MySqlConnection(connLettere()), cmd As New MySqlCommand("SELECT nflusso, nlotto, datainvio, npatente, scadpat FROM flussi JOIN spediz ON flussi.idflussi = spediz.flussi_idflussi WHERE flussi.autos = @autos AND spediz.dbpatenti_idDbPatenti = @id ORDER BY datainvio", cn)
                cmd.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                cmd.Parameters.AddWithValue("@id", CInt(eleIscritti.Item("codcand", eleIscritti.CurrentRow.Index).Value))
                cn.Open()
                Using r = cmd.ExecuteReader()
                    dt.Load(r)
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Exit Sub
        End Try
        dgStorico.Rows.Clear()
        For i = 0 To dt.Rows.Count - 1
            dgStorico.Rows.Add(i + 1, dt.Rows(i)("nflusso"), dt.Rows(i)("nlotto"), dt.Rows(i)("datainvio"), dt.Rows(i)("npatente"), dt.Rows(i)("scadpat"))
        Next
        stNominativo.Text = cog.Text.Trim & " " & Nom.Text.Trim
        gbStorico.Visible = True
        gbStorico.BringToFront()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        gbStorico.Visible = False
    End Sub

    ''' <summary>The central letter-service database (the one caricaspedizioni opens).</summary>
    Private Function connLettere() As String
        Return "allowuservariables=True;server=" & codserver & ";userid=" & usserver & ";password=" & paserver & ";database=lettere;old guids=True"
    End Function

    ''' <summary>Writes one column of the school's row (autos = codseri) in autoscu; False after showing the error.</summary>
    Private Function salvalettere(colonna As String, valore As Byte()) As Boolean
        Try
            Using cn As New MySqlConnection(connLettere()), cmd As New MySqlCommand("UPDATE autoscu SET " & colonna & " = @valore WHERE autos = @autos", cn)
                cmd.Parameters.AddWithValue("@valore", valore)
                cmd.Parameters.AddWithValue("@autos", frmmenu.codseri.Text.Trim)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il salvataggio nel servizio lettere :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Return False
        End Try
    End Function
End Class
