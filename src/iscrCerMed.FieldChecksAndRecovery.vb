' Checks and fills the fields of a form that records a medical certificate request. It covers
' saving rules, the tax-code calculation, reloading a person already in the archive, and pairs of
' linked controls kept in step. controlli validates the form and returns False at the first
' blocking problem, so callers must test its result before saving. Most edit handlers set the
' shared domanda flag, which iscrizione_Shown clears once the form is displayed. The handlers that
' contact the external portal (status update, retry payment) read the selected school's
' credentials from frmmenu.dAutoscuole by mapping the combo index to a grid row.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Partial Public Class iscrCerMed
    Inherits System.Windows.Forms.Form

''' <summary>
''' Checks in a fixed order and stops at the first group that fails: the school and the sex combos,
''' then the four required fields, then consent. Index 0 of each combo is the "nothing selected"
''' entry. The required fields are all checked before the single message, so every empty one turns
''' red at once; for example an empty surname and an empty birth date both turn red. The value "  /
''' /    " is an unfilled date mask. With no As clause the result is an Object holding True or
''' False.
''' </summary>
Public Function controlli()
        If codautos.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            codautos.Focus()
            codautos.DroppedDown = True
            Return False
        ElseIf SESSO.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Sesso'.")
            SESSO.Focus()
            SESSO.DroppedDown = True
            Return False
        Else
            Dim conterr As Integer = 0
            If datiscr.MyDate.Text = "  /  /    " Then
                datiscr.MyDate.BackColor = Color.Red
                conterr = 1
            End If
            If Trim(cog.Text) = "" Then
                cog.BackColor = Color.Red
                conterr = 1
            End If
            If Trim(Nom.Text) = "" Then
                Nom.BackColor = Color.Red
                conterr = 1
            End If
            If datn.MyDate.Text = "  /  /    " Then
                datn.MyDate.BackColor = Color.Red
                conterr = 1
            End If

            If conterr = 1 Then
                MsgBox("I campi evidenziati in rosso non possono essere lasciati vuoti o non selezionati.")
                Return False
            End If

            ' Each consent question has a yes box and a no box; it counts as answered if either
            ' box is checked. The check fails when either of the two questions has neither box
            ' checked.
            If (Not privCb1no.Checked And Not privCb1ok.Checked) Or (Not privCb2no.Checked And Not privCb2ok.Checked) Then
                schede.SelectedTab = TabPage3
                MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
                Return False
            End If

        End If
        Return True
    End Function

    ''' <summary>
    ''' Shared by every licence-category checkbox, using late binding on sender. A checked box is
    ''' highlighted, and abiPoss is rebuilt on every change so the summary always matches the boxes.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(sender As Object, e As System.EventArgs) Handles CBpAM.CheckedChanged, CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpA.CheckedChanged, CBpB1.CheckedChanged, CBpB.CheckedChanged, CBpC1.CheckedChanged, CBpC.CheckedChanged, CBpD1.CheckedChanged, CBpD.CheckedChanged, CBpBE.CheckedChanged, CBpC1E.CheckedChanged, CBpCE.CheckedChanged, CBpD1E.CheckedChanged, CBpDE.CheckedChanged
        If sender.checked = True Then
            sender.backcolor = Color.DarkOliveGreen
        Else
            sender.backcolor = Color.Transparent
        End If
        RIEMPICAMPI()
    End Sub

    ''' <summary>
    ''' Only the birth-date control does anything here. It recalculates eta from that date and
    ''' today, and only when the mask is filled and parses as a date; for any other sender, or a
    ''' blank or invalid date, eta is left unchanged.
    ''' </summary>
    Private Sub cog_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SESSO.Validating, datn.Validating, Nom.Validating, cog.Validating
        Dim data2 As Date
        If sender.Equals(datn) And Not datn.MyDate.Text = "  /  /    " AndAlso IsDate(datn.MyDate.Text) Then
            data2 = datn.MyDate.Text
            data2 = DateAdd("d", 1, data2)
            eta = CalcolaEtascad(datn.MyDate.Text, Now.ToShortDateString)
        End If
    End Sub
    ''' <summary>
    ''' The grid rows are offset by one from the combo because index 0 is the placeholder; selecting
    ''' index 3 reads dAutoscuole row 2. The school's pagonline value drives the payment mode. With
    ''' "A", PAGOPA is preselected only if no mode was chosen yet. Any other non-empty value forces
    ''' NESSUNO. An empty value leaves the payment mode unchanged. The school's city and province
    ''' are then copied into the visit place.
    ''' </summary>
    Private Sub codautos_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles codautos.SelectedIndexChanged
        domanda = True
        If codautos.SelectedIndex > 0 Then
            If frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("pagonline").Value.ToString() <> "" Then
                If frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("pagonline").Value.ToString() = "A" Then
                    If cmPagam.SelectedIndex = 0 Then
                        cmPagam.SelectedItem = ("PAGOPA")
                    End If
                Else
                    cmPagam.SelectedItem = ("NESSUNO")
                End If
            End If
            Locv.Text = frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("citta").Value.ToString()
            provv.SelectedItem = frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("prov").Value.ToString()
        Else
            Locv.Text = ""
            provv.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Builds a comma-separated list from the names of the checked items in matrPatP, dropping each
    ''' name's first three characters. For example, items named CBpA1 and CBpB that are both checked
    ''' give "A1,B". The list follows matrPatP order, not the order the boxes were clicked.
    ''' </summary>
    Private Sub RIEMPICAMPI()
        Dim ind As Integer
        abiPoss.Text = ""
        For ind = 0 To matrPatP.Count - 1
            If matrPatP.Item(ind).Checked = True Then
                If abiPoss.Text.Trim = "" Then
                    abiPoss.Text = matrPatP.Item(ind).Name.Substring(3)
                Else
                    abiPoss.Text = abiPoss.Text & "," & matrPatP.Item(ind).Name.Substring(3)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' A document number counts here only for a driving licence that has a number; its trimmed
    ''' length must be 9 or 10. A valid number is copied into npatposs only when that field is empty
    ''' or already holds the same value, so a different licence number typed there is kept.
    ''' </summary>
    Private Sub tipdoc_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tipdoc.Validating
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            If Len(Trim(Ndoc.Text)) < 9 Or Len(Trim(Ndoc.Text)) > 10 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.")
                Ndoc.Focus()
                Exit Sub
            End If
            If npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text) Then
                npatposs.Text = Ndoc.Text
            End If
        End If
    End Sub
    ''' <summary>
    ''' statorichiesta and statorichiestacod list the same states at the same positions, so each
    ''' handler copies the index into the other. Setting a ComboBox to its current index raises no
    ''' new SelectedIndexChanged, so the two handlers stop after one echo.
    ''' </summary>
    Private Sub statopatCod_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles statorichiestacod.SelectedIndexChanged
        statorichiesta.SelectedIndex = statorichiestacod.SelectedIndex
        ' The retry-payment button is shown only in the "PAGAMENTO DA RIPETERE" state, matching
        ' the check in RitPagRinn_Click.
        If statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then
            RitPag.Visible = True
        Else
            RitPag.Visible = False
        End If
    End Sub

    Private Sub statopat_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles statorichiesta.SelectedIndexChanged
        statorichiestacod.SelectedIndex = statorichiesta.SelectedIndex
        If statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then
            RitPag.Visible = True
        Else
            RitPag.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Asks the portal for the request's current status, identified by an XML element built from
    ''' the request id or the protocol number; it refuses when both are empty.
    ''' </summary>
    Private Sub btmAggiorna_Click(sender As Object, e As System.EventArgs) Handles AggStato.Click

        Dim parametro As String = ""
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Exit Sub
        Else
            If idRichiesta.Text = "" And propat.Text.Trim = "" Then
                MsgBox("Impossibile effettuare l'AGGIORNAMENTO' della richiesta, 'Identificativo Richiesta' e 'Protocollo' mancanti.")
                Exit Sub
            Else
                If idRichiesta.Text <> "" Then
                    parametro = "<dtt:idRichiesta>" & idRichiesta.Text & "</dtt:idRichiesta>"
                End If
                If propat.Text <> "" Then
                    parametro = "<dtt:protocollo>" & propat.Text & "</dtt:protocollo>"
                End If
            End If
        End If

        ' The wait panel is brought to the front and DoEvents lets it paint before the blocking
        ' portal call; it is hidden again once aggiornarichiesta returns.
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        aggiornarichiesta("CM", parametro, frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("usport").Value.ToString, frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("pasportdec").Value.ToString)
        attesa.Visible = False
    End Sub
    Private Sub btmStampe_Click(sender As Object, e As System.EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' Finds the birth-place cadastral code, then computes the tax code. For an Italian birth
    ''' (province selected) the code comes from the city database. Otherwise it is read from the
    ''' foreign-state grid row matching STAEST, again with the one-row offset for the placeholder.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles btnCF.Click
        Dim xComando As String
        If PROVN.SelectedIndex > 0 Then

            If Not Trim(Locn.Text) = "" Then
                ' OleDb parameters are positional and bound to the ? marks in the order they are
                ' added, so the comune value must be added before the sigla value.
                xComando = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov" &
                    " where cittaecod.comune = ? and province.sigla = ?"

                Try
                    Using conn As OleDbConnection = New OleDbConnection(strconncitta)
                        conn.Open()
                        Dim table As New DataTable
                        Dim cmd As OleDbCommand = New OleDbCommand(xComando, conn)
                        cmd.Parameters.AddWithValue("@comune", Trim(Locn.Text))
                        cmd.Parameters.AddWithValue("@sigla", CStr(PROVN.SelectedItem))
                        Using Reader As OleDbDataReader = cmd.ExecuteReader()
                            table.Load(Reader)
                        End Using
                        ' Only the first matching row is used. With no match, CODCODF is cleared.
                        CODCODF.Text = ""
                        If table.Rows.Count > 0 Then
                            If Not IsDBNull(table.Rows(0)("codf")) Then
                                CODCODF.Text = table.Rows(0)("codf").ToString
                            End If
                        End If
                        ' dispose command
                        cmd.Dispose()
                        table.Dispose()
                    End Using
                Catch ex As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)
                End Try
            End If
        Else
            If STAEST.SelectedIndex > 0 Then
                CODCODF.Text = frmmenu.Desteri.Rows(STAEST.SelectedIndex - 1).Cells("codf").Value.ToString
            End If
        End If

        ' The tax code needs surname, name, birth date, SEX and the place code all present. If any
        ' is missing, the message names the place code only when that code itself is empty.
        If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And SEX <> "" And Trim(CODCODF.Text) <> "" Then
            Codf.Text = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)
            Codf.BackColor = Color.White
        Else
            If Trim(CODCODF.Text) <> "" Then
                MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
            Else
                MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offers to refill the form from an earlier registration of a person with the same surname and
    ''' name. Tag is reset to 0 first, so only a positive value left in BTMRECU.Tag once the omonyms
    ''' dialog closes starts the load. When ricercaOmoni answers "blocca", the dialog is skipped and
    ''' nothing is loaded.
    ''' </summary>
    Private Sub BTMRECU_Click(sender As Object, e As System.EventArgs) Handles BTMRECU.Click
        Dim xcomando As String

        BTMRECU.Tag = 0
        If ricercaOmoni(cog.Text.Trim, Nom.Text.Trim) = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(Me)
        End If

        If BTMRECU.Tag > 0 Then
            Dim dtb114 As New DataTable
            Try
                Using connmysql As MySqlConnection = New MySqlConnection(strMySqlConn)
                    connmysql.Open()
                    ' The registrant row is LEFT JOINed with its contact, photo and phone tables,
                    ' so a person without photo or phone still returns one row with NULLs in those
                    ' columns. The Tag is converted to Integer before it is put into the query.
                    xcomando = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    xcomando = xcomando & "topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti "
                    xcomando = xcomando & "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    xcomando = xcomando & "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    xcomando = xcomando & "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana "
                    xcomando = xcomando & "WHERE iscritti.cod_ana = " & CInt(BTMRECU.Tag)

                    dtb114 = New DataTable
                    Dim cmd As MySqlCommand = New MySqlCommand(xcomando, connmysql)
                    Using Reader As MySqlDataReader = cmd.ExecuteReader()
                        dtb114.Load(Reader)
                    End Using

                    If dtb114.Rows.Count > 0 Then
                        If Not dtb114.Rows(0)("cogn") Is Nothing Then
                            cog.Text = dtb114.Rows(0)("cogn").ToString
                        End If
                        If Not dtb114.Rows(0)("nom") Is Nothing Then
                            Nom.Text = dtb114.Rows(0)("nom").ToString
                        End If
                        ' A NULL column arrives as DBNull, whose ToString is empty, so the birth
                        ' date is formatted only when a value exists. The text columns copied
                        ' below with ToString become empty strings when NULL.
                        If Not dtb114.Rows(0)("datan").ToString = "" Then
                            datn.MyDate.Text = Format(dtb114.Rows(0)("datan"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNullOrEmpty(dtb114.Rows(0)("provn").ToString) Then
                            PROVN.Text = dtb114.Rows(0)("provn").ToString
                        End If
                        If Not IsDBNullOrEmpty(dtb114.Rows(0)("cittan").ToString) Then
                            Locn.Text = dtb114.Rows(0)("cittan").ToString
                        End If
                        If Not IsDBNullOrEmpty(dtb114.Rows(0)("statoesteso").ToString) Then
                            STAEST.Text = dtb114.Rows(0)("statoesteso").ToString
                        End If
                        If Not IsDBNullOrEmpty(dtb114.Rows(0)("cittae").ToString) Then
                            Loce.Text = dtb114.Rows(0)("cittae").ToString
                        End If
                        If Not IsDBNullOrEmpty(dtb114.Rows(0)("stat").ToString) Then
                            SiglaEst.Text = dtb114.Rows(0)("stat").ToString
                        End If
                        If Not dtb114.Rows(0)("sess") Is Nothing Then
                            SEX = dtb114.Rows(0)("sess").ToString
                        End If
                        ' The stored sex letter is turned into the combo entry; any value other
                        ' than M or F leaves the combo as it was.
                        If SEX = "M" Then
                            SESSO.SelectedItem = ("UOMO")
                        End If
                        If SEX = "F" Then
                            SESSO.SelectedItem = ("DONNA")
                        End If
                        If Not dtb114.Rows(0)("codfis") Is Nothing Then
                            Codf.Text = dtb114.Rows(0)("codfis").ToString
                        End If
                        If Not dtb114.Rows(0)("indi") Is Nothing Then
                            Indr.Text = dtb114.Rows(0)("indi").ToString
                        End If
                        If Not dtb114.Rows(0)("cittar") Is Nothing Then
                            Locr.Text = dtb114.Rows(0)("cittar").ToString
                        End If
                        If Not dtb114.Rows(0)("capr") Is Nothing Then
                            Capr.Text = dtb114.Rows(0)("capr").ToString
                        End If
                        If Not dtb114.Rows(0)("provr") Is Nothing Then
                            PROVR.Text = dtb114.Rows(0)("provr").ToString
                        End If
                        If Not dtb114.Rows(0)("tel1") Is Nothing Then
                            Ntel1.Text = dtb114.Rows(0)("tel1").ToString
                        End If
                        If Not dtb114.Rows(0)("topo") Is Nothing Then
                            Topr.Text = dtb114.Rows(0)("topo").ToString
                        End If
                        If Not dtb114.Rows(0)("nciv") Is Nothing Then
                            NCIVR.Text = dtb114.Rows(0)("nciv").ToString
                        End If
                        ' A stored photo or signature is reused only if the user confirms.
                        ' Choosing No keeps the current image.
                        If Not IsDBNull(dtb114.Rows(0)("foto")) Then
                            Label49.Visible = False
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FOTO' della precedente iscrizione ?", "Ge.C.A. Future",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                Label49.Visible = False
                                foto.Image = GetImageFromByteArray(dtb114.Rows(0)("foto"))
                                delfoto.Tag = "S"
                            End If
                        End If
                        If Not IsDBNull(dtb114.Rows(0)("firma")) Then
                            If MessageBox.Show("Si vuole utilizzare la stessa 'FIRMA' della precedente iscrizione ?", "Ge.C.A. Future",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                firma.Image = GetImageFromByteArray(dtb114.Rows(0)("firma"))
                                Label50.Visible = False
                                delfirma.Tag = "S"
                            End If
                        End If
                    End If
                    cmd.Dispose()
                End Using
            Catch ex As Exception
                MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)
            End Try
            dtb114.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Shows the payment panel that matches the chosen mode. Index 0 hides both panels and shows
    ''' the label. The three tests are separate Ifs, and an unknown item changes nothing.
    ''' </summary>
    Private Sub TIPPAG_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmPagam.SelectedIndexChanged
        domanda = True
        If cmPagam.SelectedIndex = 0 Then
            Pannopag.Visible = False
            panCertpagoPA.Visible = False
            labpagpat.Visible = True
        End If
        If cmPagam.SelectedItem = "NESSUNO" Then
            panCertpagoPA.Visible = False
            Pannopag.Visible = True
            labpagpat.Visible = False
        End If
        If cmPagam.SelectedItem = "PAGOPA" Then
            panCertpagoPA.Visible = True
            Pannopag.Visible = False
            labpagpat.Visible = False
        End If
    End Sub

    Private Sub Locn_TextChanged(sender As Object, e As System.EventArgs) Handles Locn.TextChanged
        domanda = True
    End Sub

    ''' <summary>
    ''' Enter in the birth-place or residence-place box validates the typed place through
    ''' LOCN_Validaloca with that box as sender.
    ''' </summary>
    Private Sub Locn_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Locn.KeyDown, Locr.KeyDown
        If e.KeyCode = Keys.Enter Then  'con invio si convalida la località digitata
            e.SuppressKeyPress = True  ' impedisce il suono "TING" tipico quando si preme "invio" e mantiene il focus sul campo corrente
            LOCN_Validaloca(sender)
        End If
    End Sub
    ''' <summary>
    ''' Retries a failed payment through the portal. It requires a selected school, the "PAGAMENTO
    ''' DA RIPETERE" state and the PAGOPA mode, in that order, and then the form's own payment
    ''' checks through controllapagamRP. The call uses the school's portal credentials and the
    ''' "CERTIFICATO" service type.
    ''' </summary>
    Private Sub RitPagRinn_Click(sender As Object, e As System.EventArgs) Handles RitPag.Click
        Dim spar As String
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Exit Sub
        End If
        If statorichiesta.SelectedItem <> "PAGAMENTO DA RIPETERE" Then
            MsgBox("Il servizio di 'RITENTA PAGAMENTO' è accessibile solo se lo stato della richiesta è 'PAGAMENTO DA RIPETERE'.")
            Exit Sub
        End If
        If cmPagam.SelectedItem <> "PAGOPA" Then
            MsgBox("E' possibile ritentare il pagamento solo con la modalità di pagamento 'PAGOPA'.")
            Exit Sub
        End If
        If controllapagamRP(Me) = True Then
            attesa.Visible = True
            attesa.BringToFront()
            Application.DoEvents()
            spar = ritentapag(frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("usport").Value.ToString, frmmenu.dAutoscuole.Rows(codautos.SelectedIndex - 1).Cells("pasportdec").Value.ToString, "CERTIFICATO")
            attesa.Visible = False
            If spar <> "NO" Then
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves focus on once a field is full. With MaxLength 5, typing the fifth character moves to
    ''' the next control in tab order. Any edit also sets domanda.
    ''' </summary>
    Private Sub Bol118_TextChanged(sender As Object, e As System.EventArgs)
        domanda = True
        If sender.TEXT.ToString.Length = sender.maxLENGTh Then
            SelectNextControl(CType(sender, Control), True, True, True, False)
        End If
    End Sub
    Private Sub Button3_Click_1(sender As Object, e As System.EventArgs) Handles BtnRecuperadati.Click
        Portale.ShowDialog(Me)
    End Sub
    Private Sub CodCan_LostFocus(sender As Object, e As System.EventArgs) Handles propat.LostFocus
        sender.backcolor = Color.White
    End Sub
    Private Sub propat_TextChanged(sender As Object, e As System.EventArgs) Handles propat.TextChanged
        domanda = True
    End Sub
    ''' <summary>
    ''' One handler for the text fields: any edit sets domanda, so the flag records that the data
    ''' changed after the form was shown.
    ''' </summary>
    Private Sub Nom_TextChanged(sender As Object, e As System.EventArgs) Handles luogodoc.TextChanged, Ndoc.TextChanged, Codf.TextChanged, Loce.TextChanged, SiglaEst.TextChanged, Locn.TextChanged, Nom.TextChanged, cog.TextChanged, idpagass.TextChanged, propat.TextChanged, NCIVR.TextChanged, Indr.TextChanged, Topr.TextChanged, Capr.TextChanged, Locr.TextChanged, idRichiesta.TextChanged, Ntel1.TextChanged, Locv.TextChanged
        domanda = True
    End Sub

    Private Sub PROVN_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles PROVN.SelectedIndexChanged, PROVR.SelectedIndexChanged, provv.SelectedIndexChanged
        domanda = True
    End Sub
    Private Sub prestsn_selectedIndexChanged(sender As Object, e As System.EventArgs) Handles PRESTEC1.SelectedIndexChanged, PRESTEC2.SelectedIndexChanged, PRESTEC3.SelectedIndexChanged, PRESTEC4.SelectedIndexChanged, PRESTEC5.SelectedIndexChanged, PRESTEC6.SelectedIndexChanged, PRESTEC7.SelectedIndexChanged, PRESTEC8.SelectedIndexChanged
        domanda = True
    End Sub

    ''' <summary>
    ''' When messag is set, the form is not used: the message is shown, then the form disposes
    ''' itself and stops. Otherwise domanda is cleared so that values loaded before display do not
    ''' count as edits. A non-Nothing Tag on BtnRecuperadati opens the portal data-recovery dialog
    ''' at once.
    ''' </summary>
    Private Sub iscrizione_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
            Exit Sub
        End If
        domanda = False
        If Not IsNothing(BtnRecuperadati.Tag) Then
            Button3_Click_1(BtnRecuperadati, New System.EventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Itipdoc holds the document type seen at the last validation. The issuing place is
    ''' recalculated only when the type has changed and a number is present, and it is then passed
    ''' its current text.
    ''' </summary>
    Private Sub tipdoc_Validated(sender As Object, e As System.EventArgs) Handles tipdoc.Validated
        If Itipdoc <> tipdoc.SelectedIndex Then   '  se è cambiata prendo il testo.
            domanda = True
            If Trim(Ndoc.Text) <> "" Then                'SE ANCHE IL CAMPO NUMERO è diverso da vuoto CHIAMO LA FUNZIONE PER COMPLETARE LA LOCALITA'
                luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)
            End If
        End If
        Itipdoc = tipdoc.SelectedIndex
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
            npatposs.Text = Ndoc.Text
        End If

    End Sub

    ''' <summary>
    ''' Cancelling the Validating event keeps focus on the document number while the check fails.
    ''' </summary>
    Private Sub Ndoc_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Ndoc.Validating
        If Ndoc_Validated(sender) = False Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' For a driving licence only the minimum length of 9 is checked here; other document types
    ''' always pass. The issuing place is recalculated through calcololuogo on every call, whether
    ''' the check passed or not.
    ''' </summary>
    Private Function Ndoc_Validated(sender As Object) As Boolean
        Ndoc_Validated = True
        If tipdoc.SelectedItem = "PATENTE DI GUIDA" And Trim(Ndoc.Text) <> "" Then
            If Len(Trim(Ndoc.Text)) < 9 Then
                MsgBox("Attenzione. Il Numero Patente digitato non è valido.")
                Ndoc_Validated = False
            Else
                If tipdoc.SelectedItem = "PATENTE DI GUIDA" AndAlso Trim(Ndoc.Text) <> "" AndAlso (npatposs.Text.Trim = "" Or Trim(Ndoc.Text) = Trim(npatposs.Text)) Then
                    npatposs.Text = Ndoc.Text
                End If
            End If
        End If

        luogodoc.Text = calcololuogo(tipdoc.SelectedItem, Ndoc.Text, rildoc.MyDate.Text, luogodoc.Text)

    End Function

End Class
