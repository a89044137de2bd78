' Shows attendance records from the MySQL presenze table in the elePresenze and PresenzeSingolo
' grids, and colours each row as its present or absent box is ticked. On Load, each of base, base2
' and PresenzeSingolo that is visible decides whether its loader runs. The loaders do not show
' errors themselves: they put the text in messag, and Shown later reports it and closes the form.
' Shown clears domandanew after a clean load, and a later grid edit sets it again. While
' domandanew is set, closing from the title bar or the cancel and back buttons asks for
' confirmation. Minimizing hides the other open forms, and activating the form brings them all
' back.
Partial Public Class PRESENZECORSI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 system-command identifiers that arrive in the WParam of WM_SYSCOMMAND, the message
    ''' sent for window-menu and title-bar button actions such as minimize and close.
    ''' </summary>
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112

    ''' <summary>
    ''' Only minimize and close are handled here. Every other message, and every handled one that is
    ''' not stopped by an early Exit Sub, goes on to the default handling at the end.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The system uses the four low-order bits of WParam internally, so they are masked
                ' off before the value is compared with the SC_ constants.
                Select Case m.WParam.ToInt32() And &HFFF0
                    Case SC_MINIMIZE
                        ' Forms are matched by Name, so any other open form with the same Name as
                        ' this one also stays visible.
                        For Each frm As Form In Application.OpenForms
                            If frm.Name <> Me.Name Then frm.Visible = False
                        Next
                    Case SC_CLOSE
                        ' Without pending edits the form closes at once. With pending edits, No,
                        ' Cancel or dismissing the box all return before the base call, so the
                        ' close command is dropped and the form stays open.
                        If domandanew = True Then
                            Dim messaggio As String
                            Dim titolo As String
                            Dim icona As MessageBoxIcon
                            Dim bottoni As MessageBoxButtons
                            messaggio = "Si conferma di 'ANNULLARE' le modifiche apportate ? "
                            titolo = "Ge.C.A. Future - Gestione Presenze"
                            icona = MessageBoxIcon.Question
                            bottoni = MessageBoxButtons.YesNoCancel
                            If MessageBox.Show(messaggio, titolo, bottoni, icona) <> DialogResult.Yes Then
                                Exit Sub
                            End If
                        End If
                        ' On a confirmed close, or when nothing is pending, the form is disposed
                        ' here instead of being left to the default close handling.
                        Me.Dispose()
                End Select
        End Select
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Makes every open form visible and restores it to normal size, including this one, which
    ''' undoes the hiding done on minimize. On Error Resume Next keeps the loop going if one form
    ''' rejects the change.
    ''' </summary>
    Private Sub PRESENZECORSI_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        On Error Resume Next
        For Each frm As Form In Application.OpenForms
            frm.Visible = True
            frm.WindowState = FormWindowState.Normal
        Next
    End Sub

    ''' <summary>
    ''' Shared by three buttons and uses the same confirm-then-dispose rule as the title-bar close
    ''' in WndProc.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles btnAnnulla.Click, Button3.Click, btnBack.Click
        If domandanew = True Then
            Dim messaggio As String
            Dim titolo As String
            Dim icona As MessageBoxIcon
            Dim bottoni As MessageBoxButtons
            messaggio = "Si conferma di 'ANNULLARE' le modifiche apportate ? "
            titolo = "Ge.C.A. Future - Gestione Presenze"
            icona = MessageBoxIcon.Question
            bottoni = MessageBoxButtons.YesNoCancel
            If MessageBox.Show(messaggio, titolo, bottoni, icona) <> DialogResult.Yes Then
                Exit Sub
            End If
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A checkbox cell does not raise CellValueChanged until its edit is committed. Committing
    ''' while the cell is dirty makes the colouring handlers run on each click, and it also records
    ''' that there are unsaved changes.
    ''' </summary>
    Private Sub elePresenze_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles elePresenze.CurrentCellDirtyStateChanged
        If elePresenze.IsCurrentCellDirty() Then
            domandanew = True
            elePresenze.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    ''' <summary>
    ''' Keeps lezPresente and lezAssente mutually exclusive and paints the row green for present,
    ''' coral for absent and white for neither. Ticking lezPresente first sets lezAssente to False,
    ''' and that re-enters this handler for lezAssente with False, which paints the row white. The
    ''' outer call then repaints it LightGreen, so green is the final colour. Unticking a box paints
    ''' the row white and leaves the other box alone. Any conversion failure is shown in a message
    ''' box instead of propagating.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles elePresenze.CellValueChanged
        Try
            If Me.elePresenze.Columns(e.ColumnIndex).Name = "lezPresente" Then
                Dim checkState As Boolean = CType(Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente"), DataGridViewCheckBoxCell).Value
                If checkState = True Then
                    Me.elePresenze.Item("lezAssente", e.RowIndex).Value = False
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.BackColor = Color.LightGreen
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.SelectionBackColor = Color.LightGreen
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGreen
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.LightGreen
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.BackColor = Color.LightGreen
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.SelectionBackColor = Color.LightGreen
                Else
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.SelectionBackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.SelectionBackColor = Color.White
                End If
                ' Forces a repaint so the new row colours appear at once rather than on the next
                ' paint.
                Me.elePresenze.Invalidate()
            ElseIf Me.elePresenze.Columns(e.ColumnIndex).Name = "lezAssente" Then
                Dim checkState As Boolean = CType(Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente"), DataGridViewCheckBoxCell).Value
                If checkState = True Then
                    Me.elePresenze.Item("lezPresente", e.RowIndex).Value = False
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.BackColor = Color.LightCoral
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.SelectionBackColor = Color.LightCoral
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightCoral
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.LightCoral
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.BackColor = Color.LightCoral
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.SelectionBackColor = Color.LightCoral
                Else
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezAssente").Style.SelectionBackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.BackColor = Color.White
                    Me.elePresenze.Rows(e.RowIndex).Cells("lezPresente").Style.SelectionBackColor = Color.White
                End If
                Me.elePresenze.Invalidate()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Does for PresenzeSingolo what the elePresenze handler does, but preRec picks the palette.
    ''' With preRec ticked, a present row is Green and an absent row is Red, and clearing either box
    ''' gives Yellow. Without preRec the colours are LightGreen, LightCoral and White. Changing
    ''' preRec itself does not recolour the row, because this handler only reads preRec.
    ''' </summary>
    Private Sub DataGridMostra_CellValueChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PresenzeSingolo.CellValueChanged
        ' Aggiunta del controllo colorato del fk_recupero
        Try
            If PresenzeSingolo.Columns(e.ColumnIndex).Name = "prePres" Then
                Dim checkState As DataGridViewCheckBoxCell = DirectCast(PresenzeSingolo.Rows(e.RowIndex).Cells("prePres"), DataGridViewCheckBoxCell)
                Dim Scu1 As Color
                Dim Scu2 As Color
                ' A preRec value that cannot be converted to Boolean raises an exception, which
                ' the Catch below shows in a message box.
                If CType(Me.PresenzeSingolo.Rows(e.RowIndex).Cells("preRec"), DataGridViewCheckBoxCell).Value Then
                    Scu1 = Color.Green
                    Scu2 = Color.Yellow
                Else
                    Scu1 = Color.LightGreen
                    Scu2 = Color.White
                End If
                If checkState.Value Then
                    ' Setting the other box to False re-enters this handler, which paints the row
                    ' with that branch's Scu2. This call then overwrites it with Scu1.
                    PresenzeSingolo.Item("preAss", e.RowIndex).Value = False
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.SelectionBackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.SelectionBackColor = Scu1
                Else
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.SelectionBackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.SelectionBackColor = Scu2
                End If
            ElseIf PresenzeSingolo.Columns(e.ColumnIndex).Name = "preAss" Then
                Dim checkState As DataGridViewCheckBoxCell = DirectCast(PresenzeSingolo.Rows(e.RowIndex).Cells("preAss"), DataGridViewCheckBoxCell)
                Dim Scu1 As Color
                Dim Scu2 As Color
                If CType(Me.PresenzeSingolo.Rows(e.RowIndex).Cells("preRec"), DataGridViewCheckBoxCell).Value Then
                    Scu1 = Color.Red
                    Scu2 = Color.Yellow
                Else
                    Scu1 = Color.LightCoral
                    Scu2 = Color.White
                End If
                If checkState.Value Then
                    PresenzeSingolo.Item("prePres", e.RowIndex).Value = False
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.SelectionBackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.BackColor = Scu1
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.SelectionBackColor = Scu1
                Else
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("preAss").Style.SelectionBackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.BackColor = Scu2
                    PresenzeSingolo.Rows(e.RowIndex).Cells("prePres").Style.SelectionBackColor = Scu2
                End If
            End If
            ' Runs after a change in any column, not just the two checkbox columns.
            PresenzeSingolo.Invalidate()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens one connection and, for each elePresenze row, sends one query through the shared
    ''' commgeca. It looks up that row's candidate for the lesson whose id is in TXTidDETT. Only the
    ''' first returned record is used, and it also fills lezidPresenza. The first error stops the
    ''' loop and is left in messag for Shown to report.
    ''' </summary>
    Private Sub caricapresenze()
        Dim comando As String = ""
        messag = ""
        commgeca = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Dim dtpresedit As DataTable
            Using Concorso As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                Concorso.Open()
                commgeca.Connection = Concorso
                For z1 = 0 To elePresenze.RowCount - 1
                    dtpresedit = New DataTable
                    ' TXTidDETT is converted with CInt before it is concatenated. Non-numeric text
                    ' throws here, outside the inner Try, so it ends up under the connection-error
                    ' message.
                    comando = "Select presente, assente, idpresenza from presenze where candidati_idcandidato = @idcand and lezioni_idlezione = " & CInt(TXTidDETT.Text)
                    commgeca.CommandText = comando
                    ' Because commgeca is reused on every pass, the parameter list must be cleared
                    ' first, or @idcand would be added a second time.
                    commgeca.Parameters.Clear()
                    commgeca.Parameters.AddWithValue("@idcand", elePresenze("lezIdcand", z1).Value)
                    Try
                        Using reader As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dtpresedit.Load(reader)
                        End Using
                        If dtpresedit.Rows.Count > 0 Then
                            ' Only True flags are copied into the grid, so a False flag or a
                            ' missing record leaves the cell as it was. Setting a cell to True
                            ' raises CellValueChanged, which colours the row and clears the other
                            ' box.
                            If dtpresedit.Rows(0)("presente") = True Then elePresenze("lezPresente", z1).Value = True
                            If dtpresedit.Rows(0)("assente") = True Then elePresenze("lezAssente", z1).Value = True
                            elePresenze("lezidPresenza", z1).Value = dtpresedit.Rows(0)("idpresenza")
                        End If
                    Catch ex As Exception
                        messag = "Errore durante il caricamento delle presenze :" & vbLf & ex.Message
                    End Try
                    dtpresedit.Dispose()
                    ' messag was cleared on entry, so here only the inner Catch can have set it.
                    If messag <> "" Then Exit For
                Next
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' The connection has already been closed by the Using block, so the command is released on
        ' its own afterwards.
        commgeca.Dispose()
    End Sub

    ''' <summary>
    ''' For each PresenzeSingolo row with a lesson id above zero, reads presente and assente for
    ''' that lesson, the row's presidcand and the course in txtidcorso. Rows with no record may be
    ''' hidden. Rows with a lesson id of zero or less are never queried and stay visible.
    ''' </summary>
    Private Sub caricasingolo()
        Dim comando As String = ""
        Dim dtpresedit As New DataTable
        commgeca = New MySql.Data.MySqlClient.MySqlCommand
        messag = ""
        Try
            Using Concorso As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                Concorso.Open()
                commgeca.Connection = Concorso
                For z1 = 0 To PresenzeSingolo.RowCount - 1
                    ' A lesson cell whose value is Nothing fails on ToString. That exception is
                    ' outside the inner Try, so the outer Catch reports it.
                    If CInt(PresenzeSingolo("lezIdlezione", z1).Value.ToString) > 0 Then
                        dtpresedit = New DataTable
                        ' The ids go through CInt before they are concatenated, so a value that is
                        ' not an integer raises an exception instead of entering the query text.
                        comando = "Select presente, assente from presenze where lezioni_idlezione = " & CInt(PresenzeSingolo("lezIdlezione", z1).Value.ToString) & " and candidati_idcandidato = " & CInt(PresenzeSingolo("presidcand", z1).Value.ToString) & " and corsi_idcorso = " & CInt(txtidcorso.Text)
                        Try
                            commgeca.CommandText = comando
                            Using reader As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                                dtpresedit.Load(reader)
                            End Using
                            If dtpresedit.Rows.Count > 0 Then
                                If dtpresedit.Rows(0)("presente") = True Then PresenzeSingolo("prePres", z1).Value = True
                                If dtpresedit.Rows(0)("assente") = True Then PresenzeSingolo("preAss", z1).Value = True
                            Else
                                ' When no record is found, the row stays visible only if
                                ' presCollettivo holds a non-empty value other than "I". For
                                ' example, "I" and an empty value are both hidden, while any other
                                ' text stays shown.
                                If Not String.IsNullOrEmpty(PresenzeSingolo("presCollettivo", z1).Value) Then
                                    If PresenzeSingolo("presCollettivo", z1).Value.ToString = "I" Then
                                        PresenzeSingolo.Rows(z1).Visible = False
                                    End If
                                Else
                                    PresenzeSingolo.Rows(z1).Visible = False
                                End If
                            End If
                            dtpresedit.Dispose()
                        Catch ex As Exception
                            messag = "Errore caricamento presenze :" & vbLf & ex.Message
                            ' The first query error ends the loop and leaves later rows unloaded.
                            ' messag carries the error to Shown.
                            Exit For
                        End Try
                        dtpresedit.Dispose()
                    End If
                Next
            End Using

        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        commgeca.Dispose()
    End Sub

    ''' <summary>
    ''' Runs each loader whose panel is visible, in this fixed order, so more than one may run for
    ''' the same form.
    ''' </summary>
    Private Sub PRESENZECORSI_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Me.base.Visible = True Then caricapresenze()
        If Me.base2.Visible = True Then CARICAASSOCIA()
        If Me.PresenzeSingolo.Visible = True Then caricasingolo()
    End Sub

    ''' <summary>
    ''' Shown runs after Load. If a loader left an error in messag, it is placed in msgeca's avviso,
    ''' shown as a modal dialog, and then the form is disposed. Otherwise domandanew is cleared, so
    ''' only edits made from this point on trigger the close confirmation.
    ''' </summary>
    Private Sub PRESENZECORSI_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        Else
            domandanew = False
        End If
    End Sub

End Class
