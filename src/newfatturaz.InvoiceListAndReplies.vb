Imports System.Xml
Imports MySql.Data.MySqlClient

Partial Public Class newfatturaz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the schools' fiscal data (gridAutos), the VAT rates (gridIVA), the school lists
    ''' ("TUTTE" last) and the invoice list. blocca is set when a school lacks the data an
    ''' electronic invoice needs (VAT number, name, tax regime).
    ''' </summary>
    Private Sub newfatturaz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        messag = ""
        gridAutos.DataSource = leggi("select * from datifatt order by codautos asc")
        gridIVA.DataSource = leggi("select idiva, descriz, iva, siglaiva, siglaAE, norma from aliquoteiva order by idiva asc")
        blocca = gridAutos.Rows.Count = 0
        ' Item n of the school lists is gridAutos row n (the handlers rely on it); "TUTTE" is last.
        codautos.Items.Clear()
        codautosRic.Items.Clear()
        For i As Integer = 0 To gridAutos.Rows.Count - 1
            codautos.Items.Add(gridAutos("autcodautos", i).Value.ToString)
            codautosRic.Items.Add(gridAutos("autcodautos", i).Value.ToString)
            If IsDBNullOrEmpty(gridAutos("autIva", i).Value) OrElse IsDBNullOrEmpty(gridAutos("autDenom", i).Value) OrElse IsDBNullOrEmpty(gridAutos("autReg", i).Value) Then blocca = True
        Next
        codautos.Items.Add("TUTTE")
        codautosRic.Items.Add("TUTTE")
        codautos.SelectedItem = "TUTTE"
        codautosRic.SelectedItem = "TUTTE"
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
        mostrato = True
        CaricaDatiGriglia(elefatture, 0, 0)
    End Sub

    Private Sub codautos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos.SelectedIndexChanged
        If mostrato Then CaricaDatiGriglia(elefatture, 0, 0)
    End Sub

    Private Function leggi(sql As String, ParamArray valori() As Object) As DataTable
        Dim dt As New DataTable
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySqlCommand(sql, cn)
                    For i As Integer = 0 To valori.Length - 1
                        cmd.Parameters.AddWithValue("@p" & i, valori(i))
                    Next
                    Using rdr = cmd.ExecuteReader
                        dt.Load(rdr)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Loads the invoices of the selected school (all with "TUTTE"), newest first, with customer
    ''' and SdI data, into the grid, and selects the invoice idFatt when given.
    ''' </summary>
    Private Sub CaricaDatiGriglia(griglia As DataGridView, idFatt As Integer, colonna As Integer)
        Dim sql As String = "select efatture.*, concat(efatture.numero, if(ifnull(efatture.bis,'')='', '', concat(' / ', efatture.bis))) as nbis, destinatari.intestatario, " &
            "datisdi.stato, datisdi.progrinvio, datisdi.nomfilesdi from efatture left join destinatari on destinatari.efatt_idfatt = efatture.idfatt " &
            "left join datisdi on datisdi.efatt_idfatt = efatture.idfatt where (@p0 = 'TUTTE' or efatture.codautos = @p0) order by efatture.data desc, efatture.numero desc"
        messag = ""
        Dim dt = leggi(sql, If(codautos.SelectedItem, "TUTTE").ToString)
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        griglia.DataSource = dt
        For i As Integer = 0 To griglia.Rows.Count - 1
            If idFatt > 0 AndAlso Convert.ToString(griglia("codfatt", i).Value) = idFatt.ToString Then
                griglia.CurrentCell = griglia.Rows(i).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Code of a state text in cmbstato ("CCONSEGNATA" → "C"); "" if unknown.</summary>
    Private Function codicestato(lista As ComboBox, testo As String) As String
        For Each voce In lista.Items
            If voce.ToString.Substring(1) = testo.Trim.ToUpper Then Return voce.ToString.Substring(0, 1)
        Next
        Return ""
    End Function

    Private Shared Function nodo(doc As XmlDocument, nome As String) As String
        Dim n = doc.GetElementsByTagName(nome)
        Return If(n.Count > 0, n(0).InnerText, "")
    End Function

    ''' <summary>
    ''' Reads a freeinvoice reply. "AGGIORNA2": the invoice (status, sent_at, delivered_at,
    ''' file_name, last_notification_id) goes into the current row's new-state cells, returning
    ''' "OK" and the notification id. "NOTIFICA2"/"MOSTRANOTIFICA": the notification message,
    ''' returned after "OK" and, for MOSTRANOTIFICA, shown. "KO" when the reply has an error.
    ''' </summary>
    Private Function leggiFattxml(doc As XmlDocument, sCosa As String, sAltro As String) As String
        Dim errore As String = nodo(doc, "error")
        If errore <> "" Then
            msgeca.avviso.Text = "Il servizio di fatturazione ha restituito un errore :" & vbLf & errore
            msgeca.ShowDialog()
            Return "KO"
        End If
        If sCosa = "AGGIORNA2" Then
            Dim r As Integer = elefatture.CurrentRow.Index
            Dim stato As String = codicestato(cmbstato, nodo(doc, "status"))
            If stato = "" Then Return "KO"
            elefatture("elestatoN", r).Value = stato
            If nodo(doc, "sent_at") <> "" Then elefatture("eledatainvio", r).Value = CDate(nodo(doc, "sent_at"))
            If nodo(doc, "delivered_at") <> "" Then elefatture("eledatacons", r).Value = CDate(nodo(doc, "delivered_at"))
            If nodo(doc, "file_name") <> "" Then elefatture("elenomefile", r).Value = nodo(doc, "file_name")
            Return "OK" & Val(nodo(doc, "last_notification_id"))
        End If
        Dim messaggio As String = nodo(doc, "message")
        If sCosa = "MOSTRANOTIFICA" AndAlso messaggio <> "" Then
            msgeca.avviso.Text = messaggio
            msgeca.ShowDialog()
        End If
        Return "OK" & messaggio
    End Function

    ''' <summary>
    ''' Reads a fatturapertutti document list (first document). "DOCUMENTO": state (text of
    ''' cmbstatoN), send and delivery dates and file name into the current row, "OK". "NOTE":
    ''' "OK" followed by the SdI notes. "KO" when no document is found.
    ''' </summary>
    Private Function leggiFattxmlN(doc As XmlDocument, sCosa As String, sAltro As String) As String
        If doc.GetElementsByTagName("documenti").Count = 0 Then
            msgeca.avviso.Text = "Documento non trovato sul servizio di fatturazione."
            msgeca.ShowDialog()
            Return "KO"
        End If
        If sCosa = "NOTE" Then Return "OK" & nodo(doc, "note")
        Dim r As Integer = elefatture.CurrentRow.Index
        Dim stato As String = codicestato(cmbstatoN, nodo(doc, "stato"))
        If stato = "" Then Return "KO"
        elefatture("elestatoN", r).Value = stato
        If nodo(doc, "dataInvio") <> "" Then elefatture("eledatainvio", r).Value = CDate(nodo(doc, "dataInvio"))
        If nodo(doc, "dataConsegna") <> "" Then elefatture("eledatacons", r).Value = CDate(nodo(doc, "dataConsegna"))
        If nodo(doc, "nomeFile") <> "" Then elefatture("elenomefile", r).Value = nodo(doc, "nomeFile")
        Return "OK"
    End Function

    ''' <summary>New invoice (btmadd) or the selected one (btmedit) in the editor.</summary>
    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click, btmedit.Click
        If blocca Then
            msgeca.avviso.Text = "Attenzione, non è possibile gestire la 'Fatturazione Elettronica' prima di aver verificato i dati necessari per ogni autoscuola presente in archivio."
            msgeca.ShowDialog()
            Exit Sub
        End If
        If sender Is btmedit AndAlso elefatture.CurrentRow Is Nothing Then Exit Sub
        arubafattura.labchiamante.Text = "newfatturaz"
        arubafattura.codricercafattura.Text = If(sender Is btmedit, elefatture("codfatt", elefatture.CurrentRow.Index).Value.ToString, "0")
        arubafattura.ShowDialog()
        arubafattura.Dispose()
        CaricaDatiGriglia(elefatture, 0, 0)
    End Sub

End Class
