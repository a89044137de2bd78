Imports MySql.Data.MySqlClient

Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    ''' <summary>The enrolment-type codes of TIPOISCR's items (guide practice, data archive, international, provisional permit).</summary>
    Private ReadOnly tipisigle As String() = {"EG", "AD", "PI", "PP"}

    ''' <summary>
    ''' Fills the lists, then, for an existing candidate, shows the enrolment: personal data, type,
    ''' registry, licence held with categories, C.Q.C. of the data archive, payments and price list.
    ''' An error is kept in messag, which iscrizione_Shown shows.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        iniziata = Now
        ' The control lists are rebuilt on every load and filled by matriciiscr; tuttelepat is
        ' then sized to one slot per category checkbox, so its indices follow matrPatP (12
        ' checkboxes give slots 0 to 11, none gives an empty array).
        matrPatP = New List(Of CheckBox) : matrPatPData = New List(Of MiaData) : matrANN = New List(Of List(Of ComboBox))
        matriciiscr(Me, matrPatP, matrPatPData, matrANN)
        ReDim tuttelepat(matrPatP.Count - 1)
        listeiscr(Me)
        ' Each combo that has items but no selection gets its first item, so later reads of
        ' SelectedIndex see at least 0; a choice already made by listeiscr is kept.
        For Each cb In {TIPOISCR, tipCQC, ppStato, cmbCausaliCod}
            If cb.Items.Count > 0 AndAlso cb.SelectedIndex < 0 Then cb.SelectedIndex = 0
        Next
        dataaccold.MyDate.Text = Today.ToShortDateString
        SEX = ""
        ' Val returns 0 for blank or non-numeric text, so a new candidate skips loading; text such
        ' as "12x" passes here because Val reads 12, but CLng then throws and the Catch records
        ' it.
        If Val(codicecandidato.Text) <> 0 Then
            Try
                Dim coda = CLng(codicecandidato.Text)
                Dim d = caricaiscr(Me, coda, iscrarchiviato)
                Dim cods = abilitaiscr(Me, coda)
                ' The codes are written by position into tuttelepat, so cods must not hold more
                ' entries than there are category checkboxes, or the index error ends the load in
                ' the Catch.
                For i = 0 To cods.Length - 1 : tuttelepat(i).codab = cods(i) : Next
                SEX = d("sess").ToString
                If Not IsDBNull(d("idnota")) Then nIdnota = CInt(d("idnota"))
                If Not IsDBNull(d("idpatposs")) Then nIdPatenti = CInt(d("idpatposs"))
                ' An unknown code leaves TIPOISCR on its first item; a known one selects the item
                ' at its position in tipisigle, e.g. "PI" gives index 2.
                If Array.IndexOf(tipisigle, d("tipoiscrn").ToString) >= 0 Then TIPOISCR.SelectedIndex = Array.IndexOf(tipisigle, d("tipoiscrn").ToString)
                ' Single-letter C.Q.C. codes are stored padded with a space; index 0 stands for no
                ' C.Q.C. and matches the array used when saving.
                Select Case d("tipocqc").ToString
                    Case "M " : tipCQC.SelectedIndex = 1
                    Case "P " : tipCQC.SelectedIndex = 2
                    Case "MP" : tipCQC.SelectedIndex = 3
                End Select
                ' A missing daticqc row leaves the four date fields as they were.
                If Not IsDBNullOrEmpty(d("tipocqc")) Then
                    nIdcqc = 1
                    Using cn As New MySqlConnection(strMySqlConn)
                        cn.Open()
                        Using cmd As New MySqlCommand("select emissm, emissp, scadm, scadp from daticqc where iscritti_cod_ana = @coda", cn)
                            cmd.Parameters.AddWithValue("@coda", coda)
                            Using r = cmd.ExecuteReader
                                If r.Read Then
                                    ' Each pair is "control|column": mostrais gets the control
                                    ' name before the bar and the reader value of the column after
                                    ' it, e.g. column scadp goes to control scadP.
                                    For Each c In {"emissM|emissm", "emissP|emissp", "scadM|scadm", "scadP|scadp"}
                                        mostrais(Me, c.Split("|"c)(0), r(c.Split("|"c)(1)))
                                    Next
                                End If
                            End Using
                        End Using
                    End Using
                End If
                ' The fields are refreshed only when every read above succeeded; any exception
                ' skips this step.
                RIEMPICAMPI()
            Catch ex As Exception
                messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the enrolment: refused to read-only operators; the checks of controlli, a valid e-mail
    ''' and the registry number and date (checkregistro, "INCARICHI"); then, in one transaction, the
    ''' personal data, interno, patentiposs, daticqc, the categories, the price list with the first
    ''' deposit, and the log. On success the form closes and codicecandidatoricerca holds the
    ''' candidate.
    ''' </summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per effettuare il salvataggio dei dati.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Not controlli() Then Exit Sub
        If INDIEMAIL.Text.Trim <> "" AndAlso Not ValidaEmail(INDIEMAIL.Text.Trim) Then
            MsgBox("L'indirizzo email digitato non è valido.")
            INDIEMAIL.Focus()
            Exit Sub
        End If
        ' The comparison is True only when exactly one of the two is filled; "  /  /    " is the
        ' blank text of the date mask. Number 15 with a blank date gives True <> False and stops
        ' here.
        If (Val(nreg.Text) > 0) <> (datreg.MyDate.Text <> "  /  /    ") Then
            MsgBox("Il 'Numero Registro' e la 'Data Iscrizione Registro' vanno digitati insieme.")
            nreg.Focus()
            Exit Sub
        End If
        ' The date cannot be blank at this point, because the check above rejects a number without
        ' a date.
        If Val(nreg.Text) > 0 AndAlso Not checkregistro("INCARICHI", codicecandidato.Text, Me, Year(CDate(datreg.MyDate.Text)), CInt(nreg.Text)) Then Exit Sub
        ' A positive change amount needs a reason; the tab is switched first so moti11 can take
        ' focus.
        If cost11.Text.Trim <> "" AndAlso Val(cost11.Text) > 0 And moti11.Text.Trim = "" Then
            MsgBox("Attenzione se impostato un importo per 'Eventuale Variazione', specificarne il motivo.")
            schede.SelectedTab = TabPage3
            moti11.Focus()
            Exit Sub
        End If
        ' A new candidate gives 0 here; salvaiscr returns the id that every later statement and
        ' the caller use.
        Dim idquell As Integer = CInt(Val(codicecandidato.Text))
        messag = ""
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                ' commgeca and OleDbTran are shared fields, so the helper routines below run their
                ' statements on this same transaction.
                commgeca = cn.CreateCommand
                OleDbTran = cn.BeginTransaction
                commgeca.Transaction = OleDbTran
                Try
                    idquell = salvaiscr(commgeca, Me, idquell, SEX, iscrarchiviato)
                    ' The list is cleared so the names bound below cannot clash with parameters
                    ' left by salvaiscr.
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.AddWithValue("@id", idquell)
                    ' Each pair is "parameter|control"; valis reads the control's value, e.g.
                    ' @datareg is bound from control datreg.
                    For Each c In {"codautos|codautos", "datiscr|datiscr", "datareg|datreg", "categpat|tPatPoss", "npatposs|npatposs", "emisspat|emiss", "scadpat|scad", "luogopat|luogo",
                                   "emissm|emissM", "emissp|emissP", "scadm|scadM", "scadp|scadP"}
                        commgeca.Parameters.AddWithValue("@" & c.Split("|"c)(0), valis(Me, c.Split("|"c)(1)))
                    Next
                    ' Math.Max turns a missing selection (-1) into 0, which saves "EG".
                    commgeca.Parameters.AddWithValue("@tipo", tipisigle(Math.Max(0, TIPOISCR.SelectedIndex)))
                    commgeca.Parameters.AddWithValue("@nreg", CInt(Val(nreg.Text)))
                    commgeca.Parameters.AddWithValue("@priv1", If(privCb1ok.Checked, "SI", If(privCb1no.Checked, "NO", CObj(DBNull.Value))))
                    commgeca.Parameters.AddWithValue("@priv2", If(privCb2ok.Checked, "SI", If(privCb2no.Checked, "NO", CObj(DBNull.Value))))
                    ' The request id and the pagoPA text are joined by a bar; both blank gives
                    ' NULL, while only one filled still saves, e.g. "123|".
                    commgeca.Parameters.AddWithValue("@datpagopa", If(idRichPA.Text.Trim & pagopa.Text.Trim <> "", idRichPA.Text.Trim & "|" & pagopa.Text.Trim, CObj(DBNull.Value)))
                    ' Index 0 saves NULL, and the daticqc row is then deleted by the statement
                    ' chosen below.
                    commgeca.Parameters.AddWithValue("@tipocqc", If(tipCQC.SelectedIndex > 0, {"", "M ", "P ", "MP"}(tipCQC.SelectedIndex), CObj(DBNull.Value)))
                    ' Any licence field filled keeps a patentiposs row; all blank deletes it.
                    Dim patente = npatposs.Text.Trim <> "" Or emiss.MyDate.Text <> "  /  /    " Or scad.MyDate.Text <> "  /  /    " Or luogo.Text.Trim <> ""
                    ' Each statement either upserts on the candidate key or deletes its row, so
                    ' saving the same form twice leaves the same rows.
                    For Each q In {
                        "INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr, datareg, nreg, priv1, priv2, categpat, datpagopa) VALUES (@id,@codautos,@tipo,@datiscr,@datareg,@nreg,@priv1,@priv2,@categpat,@datpagopa) " &
                        "ON DUPLICATE KEY UPDATE codautos=VALUES(codautos), tipoiscrn=VALUES(tipoiscrn), datiscr=VALUES(datiscr), datareg=VALUES(datareg), nreg=VALUES(nreg), priv1=VALUES(priv1), priv2=VALUES(priv2), categpat=VALUES(categpat), datpagopa=VALUES(datpagopa)",
                        If(patente, "INSERT INTO patentiposs (iscritti_cod_ana, npatposs, emisspat, scadpat, luogopat) VALUES (@id,@npatposs,@emisspat,@scadpat,@luogopat) " &
                        "ON DUPLICATE KEY UPDATE npatposs=VALUES(npatposs), emisspat=VALUES(emisspat), scadpat=VALUES(scadpat), luogopat=VALUES(luogopat)", "DELETE FROM patentiposs WHERE iscritti_cod_ana=@id"),
                        If(tipCQC.SelectedIndex > 0, "INSERT INTO daticqc (iscritti_cod_ana, tipocqc, emissm, emissp, scadm, scadp) VALUES (@id,@tipocqc,@emissm,@emissp,@scadm,@scadp) " &
                        "ON DUPLICATE KEY UPDATE tipocqc=VALUES(tipocqc), emissm=VALUES(emissm), emissp=VALUES(emissp), scadm=VALUES(scadm), scadp=VALUES(scadp)", "DELETE FROM daticqc WHERE iscritti_cod_ana=@id")}
                        commgeca.CommandText = q
                        commgeca.ExecuteNonQuery()
                    Next
                    ' The codes go out in tuttelepat order, the same positional order the load
                    ' used to fill them.
                    salvaabilitaiscr(commgeca, Me, idquell, tuttelepat.Select(Function(t) t.codab).ToArray)
                    salvaprezziiscr(commgeca, Me, idquell)
                    logiscr(commgeca, If(codicecandidato.Text = "0", "ARCHIVIATO NUOVO ISCRITTO PER ", "MODIFICATI DATI ISCRITTO ISCRITTO PER ") & TIPOISCR.SelectedItem & " " & cog.Text & " " & Nom.Text, idquell)
                    ' Commit comes only after every step; any exception above reaches the Catch,
                    ' which rolls everything back.
                    OleDbTran.Commit()
                Catch ex As Exception
                    messag = "Errore durante il salvataggio :" & vbLf & ex.Message
                    ' A failing rollback is ignored so that messag keeps the original save error.
                    Try
                        OleDbTran.Rollback()
                    Catch
                    End Try
                End Try
            End Using
        Catch ex As Exception
            ' This catches a failed connection open; errors inside the transaction were already
            ' caught above.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' On any error the form stays open with the user's data intact.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' The caller reads codicecandidatoricerca to find the saved candidate, including a newly
        ' created id.
        codicecandidatoricerca = idquell
        Me.Dispose()
    End Sub

    Private Sub cog_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cog.KeyPress, Nom.KeyPress
        ' The casing is reset before each key is handled, so toggling diacritico takes effect on
        ' the next key press.
        sender.CharacterCasing = If(diacritico.Checked, CharacterCasing.Normal, CharacterCasing.Upper)
    End Sub

    Private Sub dgPrezzi_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgPrezzi.CellFormatting
        formattaprezzi(dgPrezzi, e)
    End Sub

    Private Sub btnAddPr_Click(sender As Object, e As EventArgs) Handles btnAddPr.Click, btnModPr.Click
        ' The flag is raised only when the helper reports a change; the Boolean tells it whether
        ' to add a new price or modify the selected one.
        If prezzoiscr(Me, sender Is btnAddPr) Then savevariaz = True
    End Sub

    Private Sub btnEliPr_Click(sender As Object, e As EventArgs) Handles btnEliPr.Click
        If togliprezzoiscr(Me) Then savevariaz = True
    End Sub

    Private Sub cost11_TextChanged(sender As Object, e As EventArgs) Handles cost11.TextChanged, moti11.TextChanged
        ' Any edit of the change amount or its reason marks the form as changed.
        domanda = True : savevariaz = True
    End Sub
End Class
