' These handlers belong to the cash-register form: they keep the payment choice in step with its
' radio buttons, save or remove a receipt in MySQL, reset the form for a new receipt, and email a
' receipt as HTML. salvadati writes the header row and, for a new receipt, one detail row per grid
' line, all inside a single transaction. btnEmail_Click fills placeholders in the template text
' held in rtTesta, rtBody, rtEsenzione and rtFinale, then sends the result over SMTP. Both
' routines clear the form-level messag, fill it with a result or error, and show it in the msgeca
' dialog.
Imports MySql.Data.MySqlClient
Imports RawPrint
Imports RDLCPrintClient
Imports System.Drawing.Printing

Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking this option selects the "ELETTRONICO" entry in cmbPagam by its exact text. Only the
    ''' first letter of that entry is stored later by salvadati.
    ''' </summary>
    Private Sub rbElettronico_CheckedChanged(sender As Object, e As EventArgs) Handles rbElettronico.CheckedChanged

        If rbElettronico.Checked = True Then
            rbElettronico.BackColor = Color.LimeGreen
            rbElettronico.ForeColor = Color.White
            cmbPagam.SelectedItem = "ELETTRONICO"
        Else

            ' When the option is cleared, cmbPagam returns to its first entry instead of keeping
            ' the previous payment type.
            cmbPagam.SelectedIndex = 0
            rbElettronico.BackColor = Color.Transparent
            rbElettronico.ForeColor = Color.Black
        End If

    End Sub


    Private Sub rbContanti_CheckedChanged(sender As Object, e As EventArgs) Handles rbContanti.CheckedChanged
        If rbContanti.Checked = True Then
            cmbPagam.SelectedItem = "CONTANTI"
            rbContanti.BackColor = Color.LimeGreen
            rbContanti.ForeColor = Color.White
        Else
            cmbPagam.SelectedIndex = 0
            rbContanti.BackColor = Color.Transparent
            rbContanti.ForeColor = Color.Black
        End If

    End Sub


    ''' <summary>
    ''' Dispose closes the form, so any receipt still in the grid and not yet saved is discarded.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Dispose()
    End Sub


    Private Sub txtQta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQta.KeyPress
        ' Only digits and backspace (character code 8) get through. IsNumeric on a single
        ' character accepts just 0 to 9.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtQta_TextChanged(sender As Object, e As EventArgs) Handles txtQta.TextChanged

    End Sub

    Private Sub cmbIva_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbIva.SelectedIndexChanged

    End Sub

    Private Sub timpo_TextChanged(sender As Object, e As EventArgs) Handles timpo.TextChanged

    End Sub

    ''' <summary>
    ''' sAzio picks the operation. "AGGIUNGI" inserts a header and its detail rows, "AGGIORNA"
    ''' rewrites the transmission fields of the header whose id is in txtidscontrino, and "ELIMINA"
    ''' deletes that header. The function returns True when messag is still empty at the end;
    ''' otherwise it shows the message and returns False.
    ''' </summary>
    Private Function salvadati(ByVal sAzio As String) As Boolean
        messag = ""
        Dim sqlCmd As New MySqlCommand
        Try
            ' The connection sits in a Using block, so it is closed even when the inner Catch
            ' absorbs an exception.
            Using conn As New MySqlConnection(strMySqlConnS)

                conn.Open()
                sqlCmd = conn.CreateCommand

                Dim tran As MySqlTransaction
                ' Every statement below runs in this transaction, including the detail rows and
                ' the cancellation update. A failure on any detail row therefore also undoes the
                ' header insert.
                tran = conn.BeginTransaction()

                sqlCmd.Connection = conn
                sqlCmd.Transaction = tran

                Try

                    Dim sSql As String = ""
                    ' The "?" markers are bound by position, so parameters must be added in the
                    ' same order as the column list. Their names are never matched against the
                    ' SQL.
                    sSql = "INSERT INTO scontrino (dbname,tiposco, operatore, tippag, cassa,codaut,idtrx,prograde, dataoraade, status, riferimento,datariferim) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)"
                    If sAzio = "AGGIORNA" Then
                        ' CInt throws on an empty or non-numeric id. That exception is caught by
                        ' the inner Catch, which rolls the transaction back.
                        sSql = "UPDATE scontrino set idtrx=?, prograde=?,dataoraade=?, status=?, riferimento=?,datariferim=? where idscontrino = " & CInt(txtidscontrino.Text)
                    End If
                    If sAzio = "ELIMINA" Then
                        sSql = "delete from scontrino where idscontrino = " & CInt(txtidscontrino.Text)
                    End If
                    sqlCmd.CommandText = sSql
                    sqlCmd.Parameters.Clear()
                    If sAzio = "ELIMINA" Then
                        sqlCmd.ExecuteNonQuery()
                    Else
                        ' The six header-only parameters are added first and only for an insert,
                        ' giving the INSERT its twelve values in order. The UPDATE uses only the
                        ' six parameters that follow.
                        If sAzio = "AGGIUNGI" Then
                            sqlCmd.Parameters.Add("@dbname", MySqlDbType.VarChar)
                            sqlCmd.Parameters.Add("@tiposco", MySqlDbType.VarChar)
                            sqlCmd.Parameters.Add("@operatore", MySqlDbType.Int32)
                            sqlCmd.Parameters.Add("@tippag", MySqlDbType.VarChar)
                            sqlCmd.Parameters.Add("@cassa", MySqlDbType.Int16)
                            sqlCmd.Parameters.Add("@codaut", MySqlDbType.VarChar)
                        End If
                        sqlCmd.Parameters.Add("@idtrx", MySqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@prograde", MySqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@dataoraade", MySqlDbType.DateTime)
                        sqlCmd.Parameters.Add("@status", MySqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@riferimento", MySqlDbType.VarChar)
                        sqlCmd.Parameters.Add("@datariferim", MySqlDbType.DateTime)
                        If sAzio = "AGGIUNGI" Then

                            sqlCmd.Parameters("@dbname").Value = frmmenu.codseri.Text
                            ' Receipt type and payment type are stored as their first character,
                            ' so "ANNULLO" becomes "A". Substring throws on empty text, which ends
                            ' in a rollback.
                            sqlCmd.Parameters("@tiposco").Value = txttiposco.Text.Substring(0, 1)
                            sqlCmd.Parameters("@operatore").Value = CoOper
                            sqlCmd.Parameters("@tippag").Value = cmbPagam.SelectedItem.ToString.Substring(0, 1)
                            ' The register number is fixed at 1.
                            sqlCmd.Parameters("@cassa").Value = 1
                            sqlCmd.Parameters("@codaut").Value = codautos.SelectedItem
                        End If

                        If txtIdgeca.Text.Trim <> "" Then
                            sqlCmd.Parameters("@idtrx").Value = txtIdgeca.Text.Trim
                        Else
                            sqlCmd.Parameters("@idtrx").Value = System.DBNull.Value
                        End If
                        If txtIdade.Text.Trim <> "" Then
                            sqlCmd.Parameters("@prograde").Value = txtIdade.Text.Trim
                        End If
                        If txtDataade.Text.Trim <> "" Then
                            ' The text is parsed as a date in the current culture and rewritten in
                            ' yyyy-MM-dd HH:mm:ss form for the DATETIME column. Text that cannot
                            ' be parsed throws and rolls back the save.
                            sqlCmd.Parameters("@dataoraade").Value = Format(CDate(txtDataade.Text), "yyyy-MM-dd HH:mm:ss")
                        Else
                            sqlCmd.Parameters("@dataoraade").Value = System.DBNull.Value
                        End If
                        If txtstatus.Text.Trim <> "" Then
                            ' Only the first letter of the status is kept; "INVIATO" is stored as
                            ' "I".
                            sqlCmd.Parameters("@status").Value = txtstatus.Text.Substring(0, 1)
                        Else
                            sqlCmd.Parameters("@status").Value = System.DBNull.Value
                        End If
                        If txtriferim.Text.Trim <> "" Then
                            sqlCmd.Parameters("@riferimento").Value = txtriferim.Text
                        Else
                            sqlCmd.Parameters("@riferimento").Value = System.DBNull.Value
                        End If
                        If txtdatarif.Text.Trim <> "" Then
                            sqlCmd.Parameters("@datariferim").Value = Format(CDate(txtdatarif.Text), "yyyy-MM-dd HH:mm:ss")
                        Else
                            sqlCmd.Parameters("@datariferim").Value = System.DBNull.Value
                        End If

                        sqlCmd.ExecuteNonQuery()

                        If sAzio = "AGGIUNGI" Then
                            ' Because this runs on the same connection right after the insert,
                            ' @@IDENTITY returns the id that insert generated. That id is written
                            ' back to txtidscontrino and becomes the foreign key of every detail
                            ' row.
                            sqlCmd.CommandText = "SELECT @@IDENTITY as IDrestituito"
                            txtidscontrino.Text = sqlCmd.ExecuteScalar.ToString
                            sSql = "INSERT INTO dettscontrino (scontrino_idscontrino,qta,descr,importo, iva, sconto) VALUES (?,?,?,?,?,?)"
                            sqlCmd.CommandText = sSql
                            sqlCmd.Parameters.Clear()
                            sqlCmd.Parameters.Add("@scontrino_idscontrino", MySqlDbType.Int32)
                            sqlCmd.Parameters.Add("@qta", MySqlDbType.Int16)
                            sqlCmd.Parameters.Add("@descr", MySqlDbType.VarChar)
                            sqlCmd.Parameters.Add("@importo", MySqlDbType.Decimal)
                            sqlCmd.Parameters.Add("@iva", MySqlDbType.VarChar)
                            sqlCmd.Parameters.Add("@sconto", MySqlDbType.Decimal)

                            ' One INSERT is executed per grid row, reusing the same parameter set.
                            ' Quantity is converted with CInt, the amount with CDec, and the
                            ' discount is always stored as 0.
                            For iriga = 0 To dgDett.Rows.Count - 1
                                sqlCmd.Parameters("@scontrino_idscontrino").Value = CInt(txtidscontrino.Text)
                                sqlCmd.Parameters("@qta").Value = CInt(dgDett.Item("dgqtaDett", iriga).Value.ToString())
                                sqlCmd.Parameters("@descr").Value = (dgDett.Item("dgDescrDett", iriga).Value.ToString())
                                ' The line's amount (quantity × price), as the archive's totals sum it.
                                sqlCmd.Parameters("@importo").Value = CDec(dgDett.Item("dgTotDett", iriga).Value.ToString())
                                sqlCmd.Parameters("@iva").Value = dgDett.Item("dgIvaDett", iriga).Value.ToString()
                                sqlCmd.Parameters("@sconto").Value = 0.0
                                sqlCmd.ExecuteNonQuery()
                            Next
                        End If


                        ' A cancellation receipt that refers to an earlier document and has
                        ' already been sent marks the referenced receipt, matched on its prograde,
                        ' with status 'A'. LIMIT 1 caps the change at one row.
                        If txttiposco.Text = "ANNULLO" And txtriferim.Text <> "" Then
                            If txtstatus.Text = "INVIATO" Then
                                sSql = "update scontrino set status = 'A' where prograde = @rifprograde limit 1"
                                ' A command of its own: sqlCmd has bound "?" markers, and the
                                ' connector then refuses a named parameter on it.
                                Using cmdAnn As New MySqlCommand(sSql, conn, tran)
                                    cmdAnn.Parameters.AddWithValue("@rifprograde", txtriferim.Text.Trim)
                                    cmdAnn.ExecuteNonQuery()
                                End Using
                            End If
                        End If


                    End If
                    tran.Commit()
                    tran.Dispose()

                Catch ex As Exception
                    ' The rollback has its own Try so that a second failure, such as a dropped
                    ' connection, does not replace the original error text in messag.
                    Try
                        tran.Rollback()
                    Catch
                    End Try
                    messag = "Archivio Documenti, operazione di salvataggio annullata." & vbLf & ex.Message
                End Try

            End Using

        Catch ex As Exception
            ' This outer Catch covers failures to open the connection or begin the transaction.
            ' Its message is worded differently from a failed save so the two cases can be told
            ' apart.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        sqlCmd.Dispose()
        ' A non-empty messag is the only failure signal; the caller just sees False.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Return False
        End If
        Return True

    End Function


    Private Sub txtIdade_GotFocus(sender As Object, e As EventArgs) Handles txtIdade.GotFocus
        PanAde.BackColor = Color.Moccasin
    End Sub

    Private Sub txtIdade_LostFocus(sender As Object, e As EventArgs) Handles txtIdade.LostFocus
        PanAde.BackColor = Color.Silver
    End Sub

    ''' <summary>
    ''' Hides the gbStaScon panel and gives input back to the base panel.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        gbStaScon.Visible = False
        Me.base.Enabled = True
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' The form is reset without asking when txtIdade already holds a number (the receipt was
        ' transmitted) or the grid is empty. OrElse short-circuits, so the confirmation box
        ' appears only otherwise, and only Yes continues; No and Cancel leave everything
        ' unchanged.
        If txtIdade.Text <> "" OrElse dgDett.Rows.Count <= 0 OrElse MsgBox("Attenzione, il 'Documento Commerciale' in corso di creazione non è stato inviato, si desidera annullare l'operazione e crearne uno nuovo ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then

            ' "SCONOSCIUTO" in txtIdade marks a receipt that was sent without confirmation, so a
            ' second confirmation is required before clearing it.
            If txtIdade.Text <> "SCONOSCIUTO" OrElse MsgBox("Attenzione per questo 'Scontrino Telematico', non è stata ricevuta conferma. Si desidera comunque emetterne un nuovo ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                txttiposco.Text = ""
                txtQta.Text = "1"
                ' Zero is formatted as currency in the current culture.
                timpo.Text = CDbl("0").ToString("C")
                txtDescr.Text = ""
                txtIdgeca.Text = ""
                txtidscontrino.Text = ""
                dgDett.RowCount = 0
                txtIdade.Text = ""
                txtstatus.Text = ""
                labTotale.Text = "0,00 €"
                txtDataade.Text = ""
                txtriferim.Text = ""
                txtdatarif.Text = ""
                txtmodpagam.Text = ""
                txtImpo.Text = ""
                txtemail.Text = ""
                txttel.Text = ""
                cmbIva.SelectedIndex = 0
                cmbIva.Enabled = True
                rbElettronico.Checked = False
                rbContanti.Checked = False
                rbElettronico.Enabled = True
                rbContanti.Enabled = True
                ' The email handler reads firm data from dAutoscuole at row SelectedIndex - 1, so
                ' entry n in codautos corresponds to row n - 1 of that grid.
                If codautos.Items.Count > 2 Then
                    codautos.SelectedIndex = 0
                Else
                    codautos.SelectedIndex = 1
                End If
                codautos.Enabled = True
            End If
        End If
    End Sub

    Private Sub timpo_MouseClick(sender As Object, e As MouseEventArgs) Handles timpo.MouseClick
        ' Clicking a field that shows zero calls the GotFocus handler again, so a click behaves
        ' like entering the field.
        If CDbl(timpo.Text) = 0 Then
            timpo_GotFocus(timpo, New EventArgs)

        End If
    End Sub

    Private Sub elimp_MouseClick(sender As Object, e As MouseEventArgs) Handles elImp.MouseClick
        If CDbl(elImp.Text) = 0 Then
            elimp_GotFocus(timpo, New EventArgs)
        End If
    End Sub


    ''' <summary>
    ''' The address is checked first; the handler exits before any template work if it is empty or
    ''' rejected by ValidaEmail.
    ''' </summary>
    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click

        If txtemail.Text.Trim <> "" Then
            If ValidaEmail(txtemail.Text.Trim) = False Then
                MsgBox("L'indirizzo email digitato non è valido.")
                txtemail.Focus()
                Exit Sub
            End If
        Else
            MsgBox("Digitare un indirizzo email valido.")
            txtemail.Focus()
            Exit Sub
        End If

        messag = ""

        Dim sDenom As String = ""
        Dim sIndirizzo As String = ""
        Dim sLocalita As String = ""
        Dim sTel As String = ""
        Dim sEmai As String = ""
        Dim sPiva As String = ""

        ' Each part of the address is joined with &nbsp; so the HTML keeps the parts together on
        ' one line.
        sDenom = frmmenu.dAutoscuole.Item("denom", codautos.SelectedIndex - 1).Value.ToString
        sIndirizzo = frmmenu.dAutoscuole.Item("toponimo", codautos.SelectedIndex - 1).Value.ToString & "&nbsp;" & frmmenu.dAutoscuole.Item("indi", codautos.SelectedIndex - 1).Value.ToString & "&nbsp;" & frmmenu.dAutoscuole.Item("ncivico", codautos.SelectedIndex - 1).Value.ToString
        sLocalita = frmmenu.dAutoscuole.Item("cap", codautos.SelectedIndex - 1).Value.ToString & "&nbsp;" & frmmenu.dAutoscuole.Item("citta", codautos.SelectedIndex - 1).Value.ToString & "&nbsp;(" & frmmenu.dAutoscuole.Item("prov", codautos.SelectedIndex - 1).Value.ToString & ")"
        ' The "tel." prefix is added only when a number exists, so an empty phone leaves sTel
        ' empty.
        If frmmenu.dAutoscuole.Item("tel", codautos.SelectedIndex - 1).Value.ToString <> "" Then
            sTel = "tel.&nbsp;" & frmmenu.dAutoscuole.Item("tel", codautos.SelectedIndex - 1).Value.ToString
        End If
        sEmai = frmmenu.dAutoscuole.Item("email", codautos.SelectedIndex - 1).Value.ToString
        sPiva = "P.I.  " & frmmenu.dAutoscuole.Item("iva", codautos.SelectedIndex - 1).Value.ToString
        Dim msgTesta As String = ""

        ' The waiting panel stays up while the body is built and sent. DoEvents further down lets
        ' it paint before the blocking Send call.
        Me.attesa.BringToFront()
        Me.attesa.Visible = True

        msgTesta = Me.rtTesta.Text

        msgTesta = msgTesta.Replace("xxdenominazionexx", sDenom)
        msgTesta = msgTesta.Replace("xxindirizzoxx", sIndirizzo)
        msgTesta = msgTesta.Replace("xxcapcittaprovxx", sLocalita)
        If sTel <> "" Then
            msgTesta = msgTesta.Replace("xxtelefonoxx", sTel)
        Else
            ' With no phone, the placeholder is removed together with its trailing hyphen so no
            ' stray separator remains.
            msgTesta = msgTesta.Replace("xxtelefonoxx-", "")
        End If
        msgTesta = msgTesta.Replace("xxindirizzoemailxx", sEmai)
        msgTesta = msgTesta.Replace("xxpartitaivaxx", sPiva)

        ' For a cancellation, the header wording is swapped, the reference number and date are
        ' filled in, and only the two marker words are deleted, keeping the block between them.
        If txttiposco.Text = "ANNULLO" Then
            ' This replacement matches the template text exactly, including the &nbsp; entities.
            msgTesta = msgTesta.Replace("di&nbsp;vendita&nbsp;o&nbsp;prestazione", "emesso&nbsp;per&nbsp;ANNULLAMENTO")
            msgTesta = msgTesta.Replace("xxxnumeroedatariferimentoxxx", "N.&nbsp;" & txtriferim.Text & "&nbsp;del&nbsp;" & Format(CDate(txtdatarif.Text), "dd/MM/yyyy HH:mm"))
            msgTesta = msgTesta.Replace("annullamentoscontrino", "")
            msgTesta = msgTesta.Replace("fineannullamento", "")
        Else
            ' InStr is 1-based and Substring is 0-based. If the opening marker is at position 11
            ' and "fineannullamento" at 50, Substring(0, 10) keeps the text before the marker and
            ' Substring(50) resumes at its "i". The leftover "ineannullamento" is removed on the
            ' next line.
            Dim posizione As Integer = InStr(msgTesta, "annullamentoscontrino")
            Dim posizione2 As Integer = InStr(msgTesta, "fineannullamento")
            msgTesta = msgTesta.Substring(0, posizione - 1) & msgTesta.Substring(posizione2)
            msgTesta = msgTesta.Replace("ineannullamento", "")
        End If


        Dim coefficiente As Double = 0.0
        Dim imposta As Double = 0.0

        Dim DescrRiga As String = ""
        Dim aliquota As String = ""
        Dim impobruttoriga As String = ""
        Dim impototriga As String = ""
        Dim moduloriga As String = ""
        Dim modulo As String = ""
        Dim impototarray As Double = 0


        ' rtBody is copied once per grid row and filled in. The euro sign and spaces are stripped
        ' from the unit price and line total, and any VAT code longer than two characters is cut
        ' to three, so "22" stays "22" while a longer exemption code keeps only its first three
        ' characters.
        For rigadettor As Integer = 0 To dgDett.Rows.Count - 1
            moduloriga = rtBody.Text
            impobruttoriga = dgDett.Item("dgImpDett", rigadettor).Value.ToString.Replace("€", "").Replace(" ", "")
            impototriga = dgDett.Item("dgTotDett", rigadettor).Value.ToString.Replace("€", "").Replace(" ", "")
            aliquota = dgDett.Item("dgIvaScoDett", rigadettor).Value.ToString
            If aliquota.Length > 2 Then
                aliquota = aliquota.Substring(0, 3)
            End If
            DescrRiga = dgDett.Item("dgDescrDett", rigadettor).Value.ToString
            ' Descriptions are wrapped at 20 characters using HTML line breaks.
            DescrRiga = WrapTextEmail(DescrRiga, 20)
            moduloriga = moduloriga.Replace("xxdettagliosingoloxx", DescrRiga)
            moduloriga = moduloriga.Replace("xxivaxx", aliquota)
            moduloriga = moduloriga.Replace("xxqtaxx-xximportosingoloxx", "qta " & dgDett.Item("dgqtaDett", rigadettor).Value.ToString() & " - prz " & impobruttoriga)
            moduloriga = moduloriga.Replace("xximportodettaglioxx", impototriga)
            modulo = modulo & moduloriga
        Next

        ' Entry 0 of cmbIvacod is skipped. For each numeric rate that matches a row's code, the
        ' tax contained in that row's gross total is total - total/(1 + rate/100). A total of 122
        ' at rate "22" gives 122 / 1.22 = 100, so the tax is 22. The text-to-number conversions
        ' follow the current culture.
        For i As Integer = 1 To cmbIvacod.Items.Count - 1
            For k As Integer = 0 To dgDett.Rows.Count - 1
                If cmbIvacod.Items.Item(i).ToString = dgDett.Item("dgIvaScoDett", k).Value.ToString Then
                    If IsNumeric(cmbIvacod.Items.Item(i).ToString) = True Then
                        coefficiente = cmbIvacod.Items.Item(i).ToString / 100
                        coefficiente = coefficiente + 1
                        imposta = dgDett.Item("dgTotDett", k).Value.ToString.Replace("€", "").Replace(" ", "") / coefficiente
                        imposta = dgDett.Item("dgTotDett", k).Value.ToString.Replace("€", "").Replace(" ", "") - imposta
                        impototarray = impototarray + imposta
                    End If
                End If
            Next
        Next

        Dim modesenz As String = ""
        ' Each non-numeric code in cmbIvacod that appears on at least one row adds one copy of
        ' rtEsenzione. Exit For stops after the first matching row, and the code is split into its
        ' first three characters and the rest. Earlier copies no longer contain the placeholder,
        ' so Replace fills only the newest one.
        For i As Integer = 1 To cmbIvacod.Items.Count - 1
            For k As Integer = 0 To dgDett.Rows.Count - 1
                If IsNumeric(dgDett.Item("dgIvaScoDett", k).Value.ToString()) = False Then
                    If (dgDett.Item("dgIvaScoDett", k).Value.ToString() = cmbIvacod.Items.Item(i)) Then
                        modesenz = modesenz & rtEsenzione.Text
                        modesenz = modesenz.Replace("xxesenzionexx", cmbIvacod.Items.Item(i).ToString.Substring(0, 3) & " = " & cmbIvacod.Items.Item(i).ToString.Substring(3))
                        Exit For
                    End If
                End If
            Next
        Next

        ' The tax is rounded to two decimals with halves going away from zero (0.125 becomes
        ' 0.13), then converted to text in the current culture.
        Dim valimp As String = Math.Round(impototarray, 2, MidpointRounding.AwayFromZero)

        ' txtDataade has to hold a parsable date. It becomes the document time shown in the
        ' footer.
        Dim CoDat As String = Format(CDate(txtDataade.Text), "dd/MM/yyyy HH:mm")

        Dim msgfine As String = ""
        msgfine = rtFinale.Text
        ' The grand total, the amount due and the amount paid all come from labTotale, so the
        ' receipt never shows change.
        msgfine = msgfine.Replace("xxtotalecomplessivoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))
        msgfine = msgfine.Replace("xximportoivaxx", valimp)

        msgfine = msgfine.Replace("xxpagamentoxx", txtmodpagam.Text)
        msgfine = msgfine.Replace("xximportopagamentoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))
        msgfine = msgfine.Replace("xximportopagatoxx", labTotale.Text.Replace("€", "").Replace(" ", ""))


        msgfine = msgfine.Replace("xxdataoraxx", CoDat)
        msgfine = msgfine.Replace("xxnumerodocumentoxx", txtIdade.Text)

        msgTesta = msgTesta & modulo & modesenz & msgfine
        ' The lottery block is always removed with the same marker arithmetic used for the
        ' cancellation block, and the leftover "inelotteria" is then deleted.
        Dim iniziolotteria As Integer = InStr(msgTesta, "iniziolotteria")
        Dim finelotteria As Integer = InStr(msgTesta, "finelotteria")
        msgTesta = msgTesta.Substring(0, iniziolotteria - 1) & msgTesta.Substring(finelotteria)
        msgTesta = msgTesta.Replace("inelotteria", "")


        System.Windows.Forms.Application.DoEvents()

        Try
            ' The configured SMTP user is both the sender address and the login. The recipient is
            ' the address typed into txtemail.
            Dim message As New System.Net.Mail.MailMessage(My.Settings.smtpcassautente, txtemail.Text.Trim)
            message.Subject = sDenom & " - " & "Scontrino Elettronico N° " & txtIdade.Text
            message.IsBodyHtml = True
            message.Body = msgTesta

            Dim SmtpMail As New System.Net.Mail.SmtpClient()
            Dim basicAuthenticationInfo As New System.Net.NetworkCredential(My.Settings.smtpcassautente, My.Settings.smtpcassapassword)
            SmtpMail.Host = My.Settings.smtpcassa
            SmtpMail.Port = CInt(My.Settings.smtpcassaporta)
            ' The explicit login below is what is sent (Mono does not implement default
            ' credentials, so they are switched off rather than on).
            SmtpMail.UseDefaultCredentials = False
            SmtpMail.Credentials = basicAuthenticationInfo
            ' Send is synchronous, so the form does not respond until the server accepts the
            ' message or the call throws.
            SmtpMail.Send(message)

            ' Success also sets messag, so the dialog below appears in both outcomes.
            messag = "Email contenente il 'Documento Commerciale' inviata correttamente."
        Catch ex As Exception
            messag = "Errore durante l'invio della ricevuta al cliente :" & ControlChars.Lf & ex.Message
        End Try
        Me.attesa.Visible = False

        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Each pass takes MaxChars + 1 characters. If the last one is a space, the break goes there;
    ''' otherwise it goes at the last space in that window; with no space, the text is cut hard at
    ''' MaxChars. With MaxChars 5, "ab cdefgh" becomes "ab", "cdefg", "h", joined by line feeds.
    ''' </summary>
    Public Function WrapText(CellWithText As String, MaxChars As Integer) As String

        WrapText = ""
        Dim Whitespace As Long
        Dim WorkingStr As String

        WorkingStr = CellWithText

        Do Until Len(WorkingStr) <= MaxChars
            Dim oneLine As String
            oneLine = Strings.Left(WorkingStr, MaxChars + 1)
            If Strings.Right(oneLine, 1) = " " Then
                WrapText = WrapText & RTrim(oneLine) & vbLf
                ' Skips the MaxChars characters just emitted plus the space that follows them.
                WorkingStr = Mid(WorkingStr, (MaxChars + 2))
            Else
                Whitespace = InStrRev(oneLine, " ")
                If Whitespace = 0 Then
                    WrapText = WrapText & Strings.Left(WorkingStr, MaxChars) & vbLf
                    WorkingStr = Mid(WorkingStr, (MaxChars + 1))
                Else
                    WrapText = WrapText & Strings.Left(oneLine, Whitespace - 1) & vbLf
                    ' Resumes after the space used as the break point, so that space is dropped
                    ' and not carried into the next line.
                    WorkingStr = Mid(WorkingStr, (Whitespace + 1))
                End If
            End If
        Loop

        WrapText = WrapText & WorkingStr

    End Function ' WrapText

    ''' <summary>
    ''' Same wrapping rules as WrapText, but lines are joined with "&lt;br /&gt;" so the result can
    ''' go straight into the HTML email body.
    ''' </summary>
    Public Function WrapTextEmail(CellWithText As String, MaxChars As Integer) As String

        WrapTextEmail = ""
        Dim Whitespace As Long
        Dim WorkingStr As String

        WorkingStr = CellWithText

        Do Until Len(WorkingStr) <= MaxChars
            Dim oneLine As String
            oneLine = Strings.Left(WorkingStr, MaxChars + 1)
            If Strings.Right(oneLine, 1) = " " Then
                WrapTextEmail = WrapTextEmail & RTrim(oneLine) & "<br />"
                WorkingStr = Mid(WorkingStr, (MaxChars + 2))
            Else
                Whitespace = InStrRev(oneLine, " ")
                If Whitespace = 0 Then
                    WrapTextEmail = WrapTextEmail & Strings.Left(WorkingStr, MaxChars) & "<br />"
                    WorkingStr = Mid(WorkingStr, (MaxChars + 1))
                Else
                    WrapTextEmail = WrapTextEmail & Strings.Left(oneLine, Whitespace - 1) & "<br />"
                    WorkingStr = Mid(WorkingStr, (Whitespace + 1))
                End If
            End If
        Loop

        WrapTextEmail = WrapTextEmail & WorkingStr

    End Function


    ''' <summary>
    ''' The base panel is disabled so only the options panel accepts input while it is shown.
    ''' </summary>
    Private Sub btnRicerca_Click(sender As Object, e As EventArgs) Handles btnPanDc.Click

        gbOpzioni.BringToFront()
        gbOpzioni.Visible = True
        Me.base.Enabled = False

    End Sub

    ''' <summary>
    ''' Uses the same highlight scheme as the txtIdade panel: Moccasin while the control has focus,
    ''' Silver after it leaves.
    ''' </summary>
    Private Sub btnd_GotFocus(sender As Object, e As EventArgs)
        panDesc.BackColor = Color.Moccasin
    End Sub

    Private Sub btnd_LostFocus(sender As Object, e As EventArgs)
        panDesc.BackColor = Color.Silver
    End Sub

    Private Sub btne1_GotFocus(sender As Object, e As EventArgs)
        panElenchi.BackColor = Color.Moccasin
    End Sub
    Private Sub btne1_LostFocus(sender As Object, e As EventArgs)
        panElenchi.BackColor = Color.Silver
    End Sub

End Class
