Imports MySql.Data.MySqlClient

Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the receipt form: connection to the scontrini database, the binding sources, the
    ''' VAT and payment lists, the schools (datifatt), the saved lists and the free items. A load
    ''' error is left in messag, and cassa_Shown shows it and closes the form.
    ''' </summary>
    Private Sub cassa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        messag = ""
        strMySqlConnS = New MySqlConnectionStringBuilder(strMySqlConn) With {.Database = "scontrini"}.ConnectionString
        bs = New BindingSource
        bsall = New BindingSource
        ' cmbIva/elIva show the rate; cmbIvacod/elIvacod hold, at the same index, the code
        ' printed on the receipt (a rate, or the exemption code and its description).
        Dim aliquote() As String = {"", "22 %", "10 %", "5 %", "4 %", "N1 Escluse ex art. 15", "N2 Non soggette", "N3 Non imponibili", "N4 Esenti"}
        Dim codici() As String = {"", "22", "10", "5", "4", "N1 Escluse ex art. 15", "N2 Non soggette", "N3 Non imponibili", "N4 Esenti"}
        cmbIva.Items.Clear() : elIva.Items.Clear() : cmbIvacod.Items.Clear() : elIvacod.Items.Clear()
        cmbIva.Items.AddRange(aliquote) : elIva.Items.AddRange(aliquote)
        cmbIvacod.Items.AddRange(codici) : elIvacod.Items.AddRange(codici)
        cmbPagam.Items.Clear()
        cmbPagam.Items.AddRange(New Object() {"", "CONTANTI", "ELETTRONICO"})
        cmbPagam.SelectedIndex = 0
        cmbIva.SelectedIndex = 0
        elIva.SelectedIndex = 0
        dgAllelenchi.DataSource = bsall
        caricadatifatt()
        cbAutArc.Items.Clear()
        cbAutArc.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        cbAutArc.SelectedIndex = 0
        autosR.Items.Clear()
        autosR.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        autresocon.Items.Clear()
        autresocon.Items.AddRange(codautos.Items.Cast(Of Object).ToArray)
        If codautos.Items.Count = 2 Then codautos.SelectedIndex = 1
        If messag = "" Then caricaprecomp()
        If messag = "" Then caricadettfree()
        txtQta.Text = "1"
        timpo.Text = CDbl("0").ToString("C")
        labTotale.Text = CDbl("0").ToString("C")
    End Sub

    ''' <summary>
    ''' Loads the saved lists of this database into dgSelEle and all their lines into bsall
    ''' (shown by dgAllelenchi, filtered by list when one is picked).
    ''' </summary>
    Private Sub caricaprecomp()
        Dim elenchi As New DataTable
        Dim righe As New DataTable
        Try
            Using conn As New MySqlConnection(strMySqlConnS)
                conn.Open()
                Using cmd As New MySqlCommand("select * from precomp where dbname = @dbname order by nome asc", conn)
                    cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                    Using rdr = cmd.ExecuteReader
                        elenchi.Load(rdr)
                    End Using
                End Using
                Using cmd As New MySqlCommand("select dettprecom.* from dettprecom inner join precomp on precomp.idprecomp = dettprecom.precomp_idprecomp where precomp.dbname = @dbname order by descr asc", conn)
                    cmd.Parameters.AddWithValue("@dbname", frmmenu.codseri.Text)
                    Using rdr = cmd.ExecuteReader
                        righe.Load(rdr)
                    End Using
                End Using
            End Using
            dgSelEle.DataSource = elenchi
            bsall.DataSource = righe
        Catch ex As Exception
            messag = "Errore durante il caricamento degli elenchi precompilati :" & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>Sums the line totals of the receipt into labTotale.</summary>
    Private Sub ricalcola()
        Dim totale As Double = 0
        For i As Integer = 0 To dgDett.Rows.Count - 1
            totale += CDbl(dgDett("dgTotDett", i).Value.ToString)
        Next
        labTotale.Text = totale.ToString("C")
    End Sub

    ''' <summary>A zero amount is cleared on entry so the user types the price directly.</summary>
    Private Sub timpo_GotFocus(sender As Object, e As EventArgs) Handles timpo.GotFocus
        If timpo.Text.Trim = "" OrElse CDbl(timpo.Text) = 0 Then timpo.Text = ""
    End Sub

    Private Sub elimp_GotFocus(sender As Object, e As EventArgs) Handles elImp.GotFocus
        If elImp.Text.Trim = "" OrElse CDbl(elImp.Text) = 0 Then elImp.Text = ""
    End Sub

    ''' <summary>Adds the line typed in txtDescr/txtQta/timpo/cmbIva to the receipt.</summary>
    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        If txtIdade.Text <> "" Then
            MsgBox("Il documento risulta già emesso, cliccare su 'CREA UN NUOVO DOCUMENTO'.")
            Exit Sub
        End If
        If txtDescr.Text.Trim = "" OrElse Val(txtQta.Text) <= 0 OrElse timpo.Text.Trim = "" OrElse Not IsNumeric(timpo.Text) OrElse cmbIva.SelectedIndex <= 0 Then
            MsgBox("Inserire descrizione, quantità, importo e aliquota IVA del dettaglio.")
            Exit Sub
        End If
        If CDbl(timpo.Text) <= 0 Then
            MsgBox("L'importo deve essere maggiore di zero.")
            Exit Sub
        End If
        dgDett.Rows.Add()
        Dim r As Integer = dgDett.RowCount - 1
        dgDett("dgDescrDett", r).Value = txtDescr.Text.Trim
        dgDett("dgqtaDett", r).Value = CInt(txtQta.Text)
        dgDett("dgImpDett", r).Value = CDbl(timpo.Text).ToString("C")
        dgDett("dgIvaDett", r).Value = cmbIva.SelectedItem.ToString.Substring(0, 2).Trim
        dgDett("dgIvaScoDett", r).Value = cmbIvacod.Items(cmbIva.SelectedIndex)
        dgDett("dgTotDett", r).Value = (CInt(txtQta.Text) * CDbl(timpo.Text)).ToString("C")
        ricalcola()
        txtDescr.Text = ""
        txtQta.Text = "1"
        timpo.Text = CDbl("0").ToString("C")
    End Sub

    ''' <summary>Puts the selected line back into the input fields and takes it off the receipt.</summary>
    Private Sub btnModDett_Click(sender As Object, e As EventArgs) Handles btnModDett.Click
        If dgDett.CurrentRow Is Nothing OrElse txtIdade.Text <> "" Then Exit Sub
        Dim r As Integer = dgDett.CurrentRow.Index
        txtDescr.Text = dgDett("dgDescrDett", r).Value.ToString
        txtQta.Text = dgDett("dgqtaDett", r).Value.ToString
        timpo.Text = dgDett("dgImpDett", r).Value.ToString
        For i As Integer = 1 To cmbIva.Items.Count - 1
            If cmbIva.Items(i).ToString.Substring(0, 2).Trim = dgDett("dgIvaDett", r).Value.ToString Then cmbIva.SelectedIndex = i : Exit For
        Next
        dgDett.Rows.RemoveAt(r)
        ricalcola()
    End Sub

    Private Sub btnDelDett_Click(sender As Object, e As EventArgs) Handles btnDelDett.Click
        If dgDett.CurrentRow Is Nothing OrElse txtIdade.Text <> "" Then Exit Sub
        If MsgBox("Si conferma di voler eliminare il dettaglio selezionato ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            dgDett.Rows.RemoveAt(dgDett.CurrentRow.Index)
            ricalcola()
        End If
    End Sub

    ''' <summary>
    ''' Issues the sale document: checks school, payment and lines, then saves it in the local
    ''' archive (salvadati). The transmission to the tax agency is not in the program's code.
    ''' </summary>
    Private Sub btnSendAdE_Click(sender As Object, e As EventArgs) Handles btnSendAdE.Click
        If txtIdade.Text <> "" Then
            MsgBox("Il documento risulta già emesso.")
            Exit Sub
        End If
        If codautos.SelectedIndex <= 0 OrElse cmbPagam.SelectedIndex <= 0 OrElse dgDett.Rows.Count = 0 Then
            MsgBox("Selezionare autoscuola, modalità di pagamento e inserire almeno un dettaglio.")
            Exit Sub
        End If
        If txttiposco.Text = "" Then txttiposco.Text = "VENDITA"
        txtmodpagam.Text = cmbPagam.SelectedItem.ToString
        txtDataade.Text = Now.ToString("dd/MM/yyyy HH:mm:ss")
        txtImpo.Text = labTotale.Text
        txtstatus.Text = "INVIATO"
        salvadati("AGGIUNGI")
        ' The archive id is the document's progressive number, stored with the second save.
        txtIdade.Text = txtidscontrino.Text
        salvadati("AGGIORNA")
        rbContanti.Enabled = False
        rbElettronico.Enabled = False
        codautos.Enabled = False
    End Sub

    ''' <summary>
    ''' Voids the issued sale on screen: a new "ANNULLO" document with the same lines refers to it
    ''' (riferimento/datariferim), and saving it marks the sale as voided (status A).
    ''' </summary>
    Private Sub btnAnnullo_Click(sender As Object, e As EventArgs) Handles btnAnnullo.Click
        If txtIdade.Text = "" OrElse txttiposco.Text = "ANNULLO" OrElse txtstatus.Text = "ANNULLATO" Then
            MsgBox("Richiamare dall'archivio un documento di vendita emesso.")
            Exit Sub
        End If
        If MsgBox("Si conferma l'annullamento del documento N° " & txtIdade.Text & " ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        txtriferim.Text = txtIdade.Text
        txtdatarif.Text = txtDataade.Text
        txttiposco.Text = "ANNULLO"
        txtIdade.Text = ""
        txtidscontrino.Text = ""
        btnSendAdE_Click(sender, e)
    End Sub

    ''' <summary>The issued document's reference by WhatsApp to the number in txttel.</summary>
    Private Sub btnWA_Click(sender As Object, e As EventArgs) Handles btnWA.Click
        apriwhatsapp(txttel.Text, "Scontrino Elettronico N° " & txtIdade.Text & " del " & txtDataade.Text & " - importo " & txtImpo.Text)
    End Sub

    ''' <summary>Receipt options (print, e-mail, WhatsApp) of the document on screen.</summary>
    Private Sub btnScontrino_Click(sender As Object, e As EventArgs) Handles btnScontrino.Click
        If txtIdade.Text = "" Then
            MsgBox("Il documento non risulta ancora emesso.")
            Exit Sub
        End If
        gbStaScon.BringToFront()
        gbStaScon.Visible = True
        base.Enabled = False
    End Sub

End Class
