' Sets up the invoice document form when it loads: it fills the VAT-rate lists and the code list
' from other grids, then either prepares a blank new document or reloads an existing one from
' MySQL. For an existing document, one joined query returns the header, recipient, SdI data,
' causale and detail lines together, and a second query on the same connection reads the linked
' reference documents from riferfatt. The shared fields messag and mostrato carry the outcome: a
' non-empty messag stops the new-document setup, and it also skips the recalculation and the
' locking after a reload. When the reloaded state text is in one of the listed states, blocca
' disables editing. sblocca undoes blocca, except for BTMRECU and tipoDocumento, which it leaves
' as they are.
Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: caricaiva and loaddatifatt run before gridIVA is read, and every combo
    ''' gets its default index before a stored document overwrites the selections.
    ''' </summary>
    Private Sub fattura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sql As String
        Dim dt As DataTable
        caricaiva()
        loaddatifatt()
        tipdocrif.SelectedIndex = 0
        causRitenuta.SelectedIndex = 0

        ' The three combos are filled from the same gridIVA row on each pass, so index i in
        ' AliIva, siglaAliquote and ALIQUOTE always points to the same rate (description, code,
        ' percentage). The SelectedIndex = 0 calls below need at least one row here.
        For i = 0 To gridIVA.RowCount - 1
            AliIva.Items.Add(gridIVA.Item("ivaDescrizione", i).Value.ToString)
            siglaAliquote.Items.Add(gridIVA.Item("ivaSigla", i).Value.ToString)
            ALIQUOTE.Items.Add(gridIVA.Item("ivapercentuale", i).Value.ToString)
        Next
        cmbTipoRitenuta.SelectedIndex = 0
        cmbCausaleRitenuta.SelectedIndex = 0
        AliIva.SelectedIndex = 0
        siglaAliquote.SelectedIndex = 0
        ALIQUOTE.SelectedIndex = 0

        tipoCliente.SelectedIndex = 0
        cmbTipoIntes.SelectedIndex = 0
        tipoCliente.SelectedIndex = 0
        tipoDocumento.SelectedIndex = 0
        tipoDocumento.SelectedItem = "FATTURA"
        tipodocSigle.SelectedIndex = 0

        ' Each code in dAutoscuole becomes an item in codautos. trovaultimo and trovaultimonota
        ' then run once per item, so a code listed twice is processed twice.
        For i = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
        Next
        For a = 0 To codautos.Items.Count - 1
            trovaultimo(codautos.Items(a).ToString)
            trovaultimonota(codautos.Items(a).ToString)
        Next
        elefatture.Columns("eledescrizione").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        modPagam.SelectedIndex = 0
        elefatture.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        ' mostrato starts as True and becomes False only on the new-document path, when messag
        ' already holds text left by an earlier step.
        mostrato = True
        ' A search code of "0" means a new document. Any other value is the idfatt of a stored
        ' document to reload.
        If codricercafattura.Text = "0" Then
            datafattura.MyDate.Text = Now.ToShortDateString
            If messag <> "" Then
                mostrato = False
                Exit Sub
            End If
            ' When the caller is newfatturaz, its selection is copied by index, which assumes both
            ' codautos lists hold the same codes in the same order. "TUTTE" is not a single code,
            ' so it falls back to the first item.
            If labchiamante.Text = "newfatturaz" Then
                If newfatturaz.codautos.SelectedItem <> "TUTTE" Then
                    codautos.SelectedIndex = newfatturaz.codautos.SelectedIndex
                Else
                    codautos.SelectedIndex = 0
                End If
                coddest.Text = "0000000"
            Else
                codautos.SelectedIndex = 0
                coddest.Text = "0000000"
            End If
        Else
            ' Edit path: the codautos default is set first and replaced below if the record stores
            ' a code.
            Me.Text = "Modifica Documento"
            codautos.SelectedIndex = 0

            sql = ""
            ' The LEFT JOINs return one row per edettaglifatt line, with the header columns
            ' repeated on each row. That is why header fields are read from row 0 only and detail
            ' fields from every row. A document with no detail lines still yields one row, with
            ' null detail columns.
            sql = "select efatture.*, destinatari.*, datisdi.*, causali.causale, causali.idcausale, edettaglifatt.* from efatture LEFT join destinatari on destinatari.efatt_idfatt = efatture.idfatt "
            sql &= " LEFT JOIN datisdi on datisdi.efatt_idfatt = efatture.idfatt "
            sql &= " LEFT JOIN causali on causali.efatt_idfatt = efatture.idfatt "
            sql &= " LEFT JOIN edettaglifatt on edettaglifatt.efatt_idfatt = efatture.idfatt "
            ' CInt runs before the Try, so a non-numeric search code raises an exception here
            ' rather than setting messag.
            sql &= " where efatture.idfatt = " & CInt(codricercafattura.Text)
            messag = ""
            dt = New DataTable
            ' commgeca is a shared field that serves both queries on cn1. It is disposed after the
            ' Try blocks, whatever their outcome.
            commgeca = New MySqlCommand
            ' The outer Catch reports a failure to open the connection, and the inner one any
            ' failure while reading or filling the form. Either one leaves messag non-empty, and
            ' that skips contaecalcola and the lock checks at the end.
            Try ' cerca su archivio
                Using cn1 = New MySqlConnection(strMySqlConn)
                    cn1.Open()
                    Try
                        commgeca.Connection = cn1
                        commgeca.CommandText = sql
                        Using drP = commgeca.ExecuteReader
                            dt.Load(drP)
                        End Using
                        ' If no row matches the id, the form keeps the defaults set above and no
                        ' reference rows are read.
                        If dt.Rows.Count > 0 Then


                            If Not IsDBNull(dt.Rows(0)("newf")) Then fatxtut.Text = dt.Rows(0)("newf").ToString
                            If Not IsDBNull(dt.Rows(0)("datainvio")) Then txtDataInvio.Text = dt.Rows(0)("datainvio").ToString
                            If Not IsDBNull(dt.Rows(0)("progrinvio")) Then txtProgr.Text = dt.Rows(0)("progrinvio").ToString
                            If Not IsDBNull(dt.Rows(0)("idcausale")) Then
                                If Not IsDBNull(dt.Rows(0)("causale")) Then
                                    txtCausale.Text = dt.Rows(0)("causale").ToString
                                    idcausale = dt.Rows(0)("idcausale")
                                End If
                            End If
                            If Not IsDBNull(dt.Rows(0)("bollo")) Then
                                ' The stamp duty appears only when greater than zero, formatted as
                                ' currency in the current culture.
                                If CDbl(dt.Rows(0)("bollo")) > 0 Then impoBolloT.Text = CDbl(dt.Rows(0)("bollo")).ToString("C")
                            End If
                            If Not IsDBNull(dt.Rows(0)("percRitenuta")) Then
                                If CDbl(dt.Rows(0)("percRitenuta")) > 0 Then txtRitenuta.Text = dt.Rows(0)("percRitenuta").ToString
                            End If
                            If Not IsDBNull(dt.Rows(0)("tipoRit")) Then
                                ' RT01 maps to index 1 and RT02 to index 2. Any other value keeps
                                ' index 0, set earlier.
                                If dt.Rows(0)("tipoRit").ToString = "RT01" Then cmbTipoRitenuta.SelectedIndex = 1
                                If dt.Rows(0)("tipoRit").ToString = "RT02" Then cmbTipoRitenuta.SelectedIndex = 2
                            End If

                            If Not IsDBNull(dt.Rows(0)("causaleRitenuta")) Then
                                    ' cmbCausaleRitenuta holds the stored codes and causRitenuta
                                    ' the matching entries at the same index, so the code is
                                    ' selected by text and the visible combo follows by index.
                                    cmbCausaleRitenuta.SelectedItem = dt.Rows(0)("causaleRitenuta").ToString
                                    causRitenuta.SelectedIndex = cmbCausaleRitenuta.SelectedIndex
                            End If


                            If Not IsDBNull(dt.Rows(0)("dataconsegna")) Then txtEsito.Text = dt.Rows(0)("dataconsegna").ToString
                            If Not IsDBNull(dt.Rows(0)("nomfilesdi")) Then txtNomeSdI.Text = dt.Rows(0)("nomfilesdi").ToString
                            ' stato is compared with the first character of each status item, and
                            ' the rest of the item becomes txtStato. For example, stato "2"
                            ' matches an item "2INVIATA" and shows "INVIATA". cmbstatoN is used
                            ' when newf has a value, cmbstato otherwise. Without a match, txtStato
                            ' stays unchanged.
                            If Not IsDBNull(dt.Rows(0)("stato")) Then
                                If Not IsDBNull(dt.Rows(0)("newf")) Then
                                    For y = 0 To cmbstatoN.Items.Count - 1
                                        If dt.Rows(0)("stato").ToString = cmbstatoN.Items(y).ToString.Substring(0, 1) Then
                                            txtStato.Text = cmbstatoN.Items(y).ToString.Substring(1)
                                            Exit For
                                        End If
                                    Next
                                Else
                                    If Not IsDBNull(dt.Rows(0)("stato")) Then
                                        For y = 0 To cmbstato.Items.Count - 1
                                            If dt.Rows(0)("stato").ToString = cmbstato.Items(y).ToString.Substring(0, 1) Then
                                                txtStato.Text = cmbstato.Items(y).ToString.Substring(1)
                                                Exit For
                                            End If
                                        Next
                                    End If
                                End If
                            End If

                            ' tipodocSigle holds the stored codes and tipoDocumento the labels at
                            ' the same index. With a null tipodoc, both follow index 0, set
                            ' earlier.
                            If Not IsDBNull(dt.Rows(0)("tipodoc")) Then tipodocSigle.SelectedItem = dt.Rows(0)("tipodoc").ToString
                            tipoDocumento.SelectedIndex = tipodocSigle.SelectedIndex
                            If Not IsDBNull(dt.Rows(0)("codautos")) Then codautos.SelectedItem = dt.Rows(0)("codautos").ToString

                            ' Same code-to-label pairing as the document type: modPagamSigle is
                            ' matched by the stored code, and modPagam follows its index.
                            If Not IsDBNull(dt.Rows(0)("pagamento")) Then
                                modPagamSigle.SelectedItem = dt.Rows(0)("pagamento").ToString

                            Else
                                modPagamSigle.SelectedIndex = 0
                            End If

                            modPagam.SelectedIndex = modPagamSigle.SelectedIndex

                            ' DBNull.ToString gives an empty string, so on these lines the check
                            ' catches null and empty values alike.
                            If Not IsDBNullOrEmpty(dt.Rows(0)("data").ToString) Then datafattura.MyDate.Text = dt.Rows(0)("data").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0)("numero").ToString) Then nfattura.Text = dt.Rows(0)("numero").ToString
                            If Not IsDBNullOrEmpty(dt.Rows(0)("bis").ToString) Then bis.Text = dt.Rows(0)("bis").ToString

                            ' Only "P" selects index 1. Any other value, null included, keeps
                            ' index 0.
                            If dt.Rows(0)("tipocli").ToString = "P" Then tipoCliente.SelectedIndex = 1

                            ' A non-empty nome selects the surname-and-name layout. Otherwise the
                            ' record is shown as a company name taken from intestatario.
                            If Not IsDBNullOrEmpty(dt.Rows(0)("nome").ToString) Then
                                cmbTipoIntes.SelectedItem = "COGNOME E NOME"
                                If Not IsDBNullOrEmpty(dt.Rows(0)("cognome").ToString) Then cognome.Text = dt.Rows(0)("cognome").ToString
                                nome.Text = dt.Rows(0)("nome").ToString
                            Else
                                cmbTipoIntes.SelectedItem = "DENOMINAZIONE"
                                denom.Text = dt.Rows(0)("intestatario").ToString
                            End If
                            If Not IsDBNull(dt.Rows(0)("piva")) Then piva.Text = dt.Rows(0)("piva").ToString
                            If Not IsDBNull(dt.Rows(0)("codfisc")) Then codfisc.Text = dt.Rows(0)("codfisc").ToString
                            If Not IsDBNull(dt.Rows(0)("coddest")) Then coddest.Text = dt.Rows(0)("coddest").ToString
                            If Not IsDBNull(dt.Rows(0)("indirizzo")) Then indicompleto.Text = dt.Rows(0)("indirizzo").ToString
                            If Not IsDBNull(dt.Rows(0)("citta")) Then citta.Text = dt.Rows(0)("citta").ToString
                            If Not IsDBNull(dt.Rows(0)("prov")) Then prov.Text = dt.Rows(0)("prov").ToString
                            If Not IsDBNull(dt.Rows(0)("cap")) Then cap.Text = dt.Rows(0)("cap").ToString
                            If Not IsDBNull(dt.Rows(0)("pec")) Then pec.Text = dt.Rows(0)("pec").ToString

                            ' Rows without an idefatt come from a document with no detail lines
                            ' and are skipped. Each added grid row gets its 1-based position as
                            ' elenumero.
                            For i = 0 To dt.Rows.Count - 1
                                If Not IsDBNullOrEmpty(dt.Rows(i)("idefatt").ToString) Then
                                    elefatture.Rows.Add()
                                    elefatture.Item("eleiddett", elefatture.RowCount - 1).Value = dt.Rows(i)("idefatt").ToString

                                    elefatture.Item("elenumero", elefatture.RowCount - 1).Value = elefatture.RowCount

                                    If Not IsDBNull(dt.Rows(i)("ritenuta")) Then
                                        ' Only a stored value of 1 shows "SI". Zero, any other
                                        ' number, or null shows "NO".
                                        If dt.Rows(i)("ritenuta") = 1 Then
                                            elefatture.Item("eleritenuta", elefatture.RowCount - 1).Value = "SI"
                                        Else
                                            elefatture.Item("eleritenuta", elefatture.RowCount - 1).Value = "NO"
                                        End If
                                    Else
                                        elefatture.Item("eleritenuta", elefatture.RowCount - 1).Value = "NO"
                                    End If

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("codtipo").ToString) Then elefatture.Item("eleCodTipo", elefatture.RowCount - 1).Value = dt.Rows(i)("codtipo").ToString

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("codval").ToString) Then elefatture.Item("eleCodVal", elefatture.RowCount - 1).Value = dt.Rows(i)("codval").ToString

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("sconto").ToString) Then
                                        If CDbl(dt.Rows(i)("sconto").ToString) > 0 Then elefatture.Item("elesconto", elefatture.RowCount - 1).Value = CDbl(dt.Rows(i)("sconto").ToString).ToString("0.00")
                                    End If

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("siglaae").ToString) Then elefatture.Item("ELESIGLAAE", elefatture.RowCount - 1).Value = dt.Rows(i)("siglaae").ToString

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("descrizione").ToString) Then elefatture.Item("eledescrizione", elefatture.RowCount - 1).Value = dt.Rows(i)("descrizione").ToString

                                    If Not IsDBNullOrEmpty(dt.Rows(i)("unitario").ToString) Then
                                        elefatture.Item("eleprezzo", elefatture.RowCount - 1).Value = Math.Round(CDbl(dt.Rows(i)("unitario")), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                    Else
                                        elefatture.Item("eleprezzo", elefatture.RowCount - 1).Value = "0.00"
                                    End If

                                    Dim unit As Double = CDbl(elefatture.Item("eleprezzo", elefatture.RowCount - 1).Value.ToString)
                                    Dim totunit As Double = unit
                                    If Not IsDBNullOrEmpty(dt.Rows(i)("sconto").ToString) Then
                                        ' The discount is a percentage of the unit price. For
                                        ' example, a price of 100.00 with sconto 10 gives totunit
                                        ' 90. With qta 3 the line total is 270.00.
                                        totunit = unit - (unit * CDbl(dt.Rows(i)("sconto").ToString)) / 100
                                    End If

                                    ' A null, zero or negative quantity leaves the quantity cell
                                    ' empty and counts the line once, so the total equals the
                                    ' discounted unit price.
                                    If Not IsDBNull(dt.Rows(i)("qta")) AndAlso CDbl(dt.Rows(i)("qta")) > 0 Then
                                        elefatture.Item("eleqta", elefatture.RowCount - 1).Value = Math.Round(CDbl(dt.Rows(i)("qta").ToString), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                        elefatture.Item("eleimpotot", elefatture.RowCount - 1).Value = Math.Round(CDbl(dt.Rows(i)("qta")) * totunit, 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                    Else
                                        elefatture.Item("eleqta", elefatture.RowCount - 1).Value = Nothing
                                        elefatture.Item("eleimpotot", elefatture.RowCount - 1).Value = Math.Round(totunit, 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                    End If
                                    ' A missing VAT code becomes an empty string and a missing
                                    ' percentage becomes 0.00. The grid therefore never holds
                                    ' Nothing in these two columns.
                                    If Not IsDBNullOrEmpty(dt.Rows(i)("iva").ToString) Then
                                        elefatture.Item("ELEIVACOD", elefatture.RowCount - 1).Value = dt.Rows(i)("iva").ToString

                                    Else
                                        elefatture.Item("ELEIVACOD", elefatture.RowCount - 1).Value = ""
                                    End If
                                    If Not IsDBNullOrEmpty(dt.Rows(i)("ivaperc").ToString) Then
                                        elefatture.Item("eleiva", elefatture.RowCount - 1).Value = Math.Round(CDbl(dt.Rows(i)("ivaperc")), 2, MidpointRounding.AwayFromZero).ToString("0.00")
                                    Else
                                        elefatture.Item("eleiva", elefatture.RowCount - 1).Value = CDbl(0).ToString("0.00")
                                    End If
                                End If
                            Next
                            ' The second query reuses the same open connection. It can do so
                            ' because the first reader was closed by its Using block, and a
                            ' MySqlConnection allows one open reader at a time.
                            dt.Dispose()
                            dt = New DataTable
                            sql = "select * from riferfatt where efatture_idfatt = " & CInt(codricercafattura.Text)
                            commgeca.CommandText = sql
                            Using drP = commgeca.ExecuteReader
                                dt.Load(drP)
                            End Using
                            If dt.Rows.Count > 0 Then
                                For w = 0 To dt.Rows.Count - 1
                                    dgFattColl.Rows.Add()
                                    dgFattColl.Item("dgfattcollid", dgFattColl.RowCount - 1).Value = dt.Rows(w)("idriferfatt").ToString
                                    ' The stored date is parsed with CDate in the current culture
                                    ' and shown as dd/MM/yyyy. Empty fields leave their cells
                                    ' blank.
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("rifdatadoc").ToString) Then dgFattColl.Item("dgfattcolldata", dgFattColl.RowCount - 1).Value = Format(CDate(dt.Rows(w)("rifdatadoc").ToString), "dd/MM/yyyy")
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("rifndoc").ToString) Then dgFattColl.Item("dgfattcollnumero", dgFattColl.RowCount - 1).Value = dt.Rows(w)("rifndoc").ToString
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("riftipodoc").ToString) Then dgFattColl.Item("dgfattcolltipo", dgFattColl.RowCount - 1).Value = dt.Rows(w)("riftipodoc").ToString
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("cig").ToString) Then dgFattColl.Item("dgfattcollcig", dgFattColl.RowCount - 1).Value = dt.Rows(w)("cig").ToString
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("cup").ToString) Then dgFattColl.Item("dgfattcollcup", dgFattColl.RowCount - 1).Value = dt.Rows(w)("cup").ToString
                                    If Not IsDBNullOrEmpty(dt.Rows(w)("codcomm").ToString) Then dgFattColl.Item("dgfattcollcom", dgFattColl.RowCount - 1).Value = dt.Rows(w)("codcomm").ToString

                                Next
                            End If

                        End If
                    Catch ex As Exception
                        messag = "Errore durante il caricamento dei dati fattura :" & vbLf & ex.Message
                    End Try
                End Using
            Catch ex As Exception
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            ' These run after both Try blocks, on success and on failure alike.
            commgeca.Dispose()
            dt.Dispose()
            ' Totals are recalculated and locking is decided only when both queries succeeded.
            If messag = "" Then
                contaecalcola()
                ' txtStato holds text taken from either cmbstato or cmbstatoN, so the two lines
                ' check the labels of both lists. A match on either line calls blocca. An unknown
                ' or empty state leaves the form editable.
                If txtStato.Text = "ELABORAZIONE" Or txtStato.Text = "MANCATA CONSEGNA" Or txtStato.Text = "CONSEGNATA" Or txtStato.Text = "NON CONSEGNATA" Or txtStato.Text = "INVIATA" Or txtStato.Text = "ESITO SI" Or txtStato.Text = "NON CONSEGNATA" Or txtStato.Text = "DECORRENZA TERMINI" Then blocca()
                If txtStato.Text = "CONVALIDATO" Or txtStato.Text = "GENERATO" Or txtStato.Text = "FIRMATO" Or txtStato.Text = "INVIATO" Or txtStato.Text = "CONSEGNATO" Or txtStato.Text = "ACCETTATA" Or txtStato.Text = "DECORRENZA TERMINI" Or txtStato.Text = "MANCATA CONSEGNATA" Then blocca()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes the loaded document read-only: text boxes become ReadOnly, and combos and buttons are
    ''' disabled. The fields stay visible and keep their values.
    ''' </summary>
    Private Sub blocca()
        BTMRECU.Enabled = False
        codautos.Enabled = False
        tipoDocumento.Enabled = False
        nfattura.ReadOnly = True
        datafattura.MyDate.ReadOnly = True
        impoBolloT.ReadOnly = True
        tipoCliente.Enabled = False
        denom.ReadOnly = True
        piva.ReadOnly = True
        coddest.ReadOnly = True
        pec.ReadOnly = True
        cognome.ReadOnly = True
        nome.ReadOnly = True
        codfisc.ReadOnly = True
        indicompleto.ReadOnly = True
        citta.ReadOnly = True
        cap.ReadOnly = True
        prov.ReadOnly = True
        btnAddDEtt.Enabled = False
        btnModdett.Enabled = False
        btndelDett.Enabled = False

        btmadd.Enabled = False
        btnmod.Enabled = False
        btmdel.Enabled = False
        modPagam.Enabled = False
        txtCausale.ReadOnly = True
        cmbTipoIntes.Enabled = False
        txtRitenuta.ReadOnly = True
        cmbTipoRitenuta.Enabled = False
        causRitenuta.Enabled = False
        btnAddMod.Enabled = False
    End Sub

    ''' <summary>
    ''' Reverses blocca for every control except BTMRECU and tipoDocumento, which keep whatever
    ''' state they already have.
    ''' </summary>
    Private Sub sblocca()
        codautos.Enabled = True
        nfattura.ReadOnly = False
        datafattura.MyDate.ReadOnly = False
        impoBolloT.ReadOnly = False
        tipoCliente.Enabled = True
        denom.ReadOnly = False
        piva.ReadOnly = False
        coddest.ReadOnly = False
        pec.ReadOnly = False
        cognome.ReadOnly = False
        nome.ReadOnly = False
        codfisc.ReadOnly = False
        indicompleto.ReadOnly = False
        citta.ReadOnly = False
        cap.ReadOnly = False
        prov.ReadOnly = False
        btnAddDEtt.Enabled = True
        btnModdett.Enabled = True
        btndelDett.Enabled = True
        btmadd.Enabled = True
        btnmod.Enabled = True
        btmdel.Enabled = True
        modPagam.Enabled = True
        txtCausale.ReadOnly = False
        cmbTipoIntes.Enabled = True
        txtRitenuta.ReadOnly = False
        cmbTipoRitenuta.Enabled = True
        causRitenuta.Enabled = True
        btnAddMod.Enabled = True
    End Sub

End Class
