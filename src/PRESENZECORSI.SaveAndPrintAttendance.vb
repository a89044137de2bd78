Imports MySql.Data.MySqlClient

Partial Public Class PRESENZECORSI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills "Associa Lezione" (base2) with the course's candidates; the ones that already have a
    ''' presenze row for the practical lesson TXTidDETT come ticked, with present/absent.
    ''' </summary>
    Private Sub CARICAASSOCIA()
        messag = ""
        ' Clearing the grid first lets a reload start from an empty list, so calling this again
        ' never leaves duplicate rows.
        pPresenzePrat.Rows.Clear()
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                Dim dt As New DataTable
                ' The lesson filter sits in the LEFT JOIN's ON clause, not in WHERE, so a
                ' candidate with no presenze row for this lesson is still listed, with a null
                ' idpresenza. The LEFT JOIN on interno likewise keeps candidates that have no
                ' interno row.
                Dim cmd As New MySqlCommand("select candidati.idcandidato, interno.codautos, interno.nreg, interno.datareg, iscritti.cogn, iscritti.nom, " &
                    "presenze.idpresenza, presenze.presente, presenze.assente from candidati " &
                    "inner join iscritti on iscritti.cod_ana = candidati.iscritti_cod_ana " &
                    "left join interno on interno.iscritti_cod_ana = candidati.iscritti_cod_ana " &
                    "left join presenze on presenze.candidati_idcandidato = candidati.idcandidato and presenze.lezioni_idlezione = @idlez " &
                    "where candidati.corsi_idcorso = @idcorso order by iscritti.cogn, iscritti.nom", conn)
                ' Val reads the leading number of the text and gives 0 when there is none, so an
                ' empty lesson id matches no presenze row and every candidate comes back unticked.
                cmd.Parameters.AddWithValue("@idlez", CInt(Val(TXTidDETT.Text)))
                cmd.Parameters.AddWithValue("@idcorso", CInt(Val(txtidcorso.Text)))
                Using reader = cmd.ExecuteReader()
                    dt.Load(reader)
                End Using
                For Each r As DataRow In dt.Rows
                    Dim n As Integer = pPresenzePrat.Rows.Add()
                    pPresenzePrat("pIdcand", n).Value = r("idcandidato")
                    pPresenzePrat("pIdDett", n).Value = TXTidDETT.Text
                    pPresenzePrat("pAutos", n).Value = r("codautos").ToString
                    pPresenzePrat("pNreg", n).Value = r("nreg").ToString
                    ' datareg is checked for DBNull before Format, while the other columns rely on
                    ' DBNull.ToString giving an empty string.
                    pPresenzePrat("pDataReg", n).Value = If(IsDBNull(r("datareg")), "", Format(r("datareg"), "dd/MM/yyyy"))
                    pPresenzePrat("pCognome", n).Value = r("cogn").ToString
                    pPresenzePrat("pNome", n).Value = r("nom").ToString
                    ' A candidate is ticked exactly when a presenze row exists for this lesson.
                    pPresenzePrat("pAssocia", n).Value = Not IsDBNull(r("idpresenza"))
                    ' Unticked rows keep pIdpresenza empty. Button2_Click relies on that to choose
                    ' between insert, update, delete or skip.
                    If Not IsDBNull(r("idpresenza")) Then
                        pPresenzePrat("pIdpresenza", n).Value = r("idpresenza")
                        pPresenzePrat("pPresente", n).Value = CBool(r("presente"))
                        pPresenzePrat("pAssente", n).Value = CBool(r("assente"))
                    End If
                Next
            End Using
        Catch ex As Exception
            ' Nothing is shown here; the text is only left in messag.
            messag = "Errore caricamento candidati del corso :" & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes one presenze row of a candidate for lesson idlez: updated when it exists, added otherwise.
    ''' </summary>
    Private Sub salvapresenza(cmd As MySqlCommand, idpres As Object, idcand As Object, idlez As Integer, pres As Boolean, ass As Boolean)
        ' The same command is reused for every row inside one transaction, so the previous row's
        ' parameters must go before new ones with the same names are added.
        cmd.Parameters.Clear()
        ' Rows that already carry a presenza id are updated by that id alone. Otherwise a new row
        ' links candidate, lesson and the course id read from txtidcorso.
        If Not IsDBNullOrEmpty(idpres) Then
            cmd.CommandText = "update presenze set presente=@pres, assente=@ass where idpresenza=@id"
            cmd.Parameters.AddWithValue("@id", CInt(idpres))
        Else
            cmd.CommandText = "insert into presenze (presente, assente, candidati_idcandidato, lezioni_idlezione, corsi_idcorso) values (@pres, @ass, @cand, @lez, @corso)"
            cmd.Parameters.AddWithValue("@cand", CInt(idcand))
            cmd.Parameters.AddWithValue("@lez", idlez)
            cmd.Parameters.AddWithValue("@corso", CInt(Val(txtidcorso.Text)))
        End If
        ' Both statements use @pres and @ass, so they are added after the branch.
        cmd.Parameters.AddWithValue("@pres", pres)
        cmd.Parameters.AddWithValue("@ass", ass)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>Saves the attendance of the lesson (base) or the association of the practical lesson (base2).</summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, btnConfInd.Click
        messag = ""
        ' The lesson id is read once and shared by every row written below.
        Dim idlez As Integer = CInt(Val(TXTidDETT.Text))
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                ' All row writes share one transaction, so either every change of the grid is
                ' stored or none is.
                Dim tr As MySqlTransaction = conn.BeginTransaction
                Dim cmd As New MySqlCommand With {.Connection = conn, .Transaction = tr}
                Try
                    ' Both buttons run this handler; sender picks which grid is saved.
                    If sender Is Button2 Then
                        ' Every row of the lesson grid is written. If(value, False) turns an unset
                        ' checkbox cell into False before CBool.
                        For i As Integer = 0 To elePresenze.RowCount - 1
                            salvapresenza(cmd, elePresenze("lezidPresenza", i).Value, elePresenze("lezIdcand", i).Value, idlez,
                                          CBool(If(elePresenze("lezPresente", i).Value, False)), CBool(If(elePresenze("lezAssente", i).Value, False)))
                        Next
                    Else
                        For i As Integer = 0 To pPresenzePrat.RowCount - 1
                            ' A ticked row is inserted or updated. An unticked row that had a
                            ' presenze row has it deleted. An unticked row without one is skipped.
                            If CBool(If(pPresenzePrat("pAssocia", i).Value, False)) Then
                                salvapresenza(cmd, pPresenzePrat("pIdpresenza", i).Value, pPresenzePrat("pIdcand", i).Value, idlez,
                                              CBool(If(pPresenzePrat("pPresente", i).Value, False)), CBool(If(pPresenzePrat("pAssente", i).Value, False)))
                            ElseIf Not IsDBNullOrEmpty(pPresenzePrat("pIdpresenza", i).Value) Then
                                cmd.Parameters.Clear()
                                cmd.CommandText = "delete from presenze where idpresenza=@id"
                                cmd.Parameters.AddWithValue("@id", CInt(pPresenzePrat("pIdpresenza", i).Value))
                                cmd.ExecuteNonQuery()
                            End If
                        Next
                    End If
                    ' The commit comes only after every row has succeeded.
                    tr.Commit()
                Catch ex As Exception
                    messag = "Errore durante il salvataggio delle presenze :" & vbLf & ex.Message
                    ' The rollback undoes the rows already written in this loop.
                    tr.Rollback()
                End Try
            End Using
        Catch ex As Exception
            ' This outer handler covers failures to open the connection or begin the transaction.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        ' On any error the dialog is shown and the form stays open with the grids as edited.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        Else
            ' Cleared because the edits are now stored; btnPres_Click sets it True when the grid
            ' changes.
            domandanew = False
            Me.Close()
        End If
    End Sub

    ''' <summary>"TUTTI PRESENTI" / "TUTTI ASSENTI".</summary>
    Private Sub btnPres_Click(sender As Object, e As EventArgs) Handles btnPres.Click, BtnAss.Click
        ' Each row gets exactly one of the two flags, the one matching the pressed button.
        For i As Integer = 0 To elePresenze.RowCount - 1
            elePresenze("lezPresente", i).Value = (sender Is btnPres)
            elePresenze("lezAssente", i).Value = (sender Is BtnAss)
        Next
        domandanew = True
    End Sub

    Private Sub BtnStampa_Click(sender As Object, e As EventArgs) Handles BtnStampa.Click
        ' The preview dialog raises documentodastampare's PrintPage to render the page.
        finestraanteprima.Document = documentodastampare
        finestraanteprima.ShowDialog()
    End Sub

    ''' <summary>The lesson's register: course, lesson data and each student with present/absent.</summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Dim f As New Font("Times New Roman", 11)
        Dim fb As New Font("Times New Roman", 12, FontStyle.Bold)
        ' Positions are in page units from the top. The title is at 40, the lesson line at 70, and
        ' students start at 110, 22 apart. The tenth student is at 110 + 9×22 = 308.
        Dim y As Integer = 40
        e.Graphics.DrawString("REGISTRO PRESENZE - CORSO N° " & txtNcorso.Text & " " & txtTipoCorso.Text & " - " & txtCodaut.Text, fb, Brushes.Black, 40, y)
        y += 30
        e.Graphics.DrawString("LEZIONE DEL " & txtdatacorso.Text & " ORE " & txtinizio.Text & " (" & txtdurata.Text & ") " & txtargomento.Text & " - DOCENTE: " & txtdocente.Text, f, Brushes.Black, 40, y)
        y += 40
        For i As Integer = 0 To elePresenze.RowCount - 1
            ' Present wins when both boxes are ticked; a row with neither box ticked prints an
            ' empty status.
            Dim stato As String = If(CBool(If(elePresenze("lezPresente", i).Value, False)), "PRESENTE", If(CBool(If(elePresenze("lezAssente", i).Value, False)), "ASSENTE", ""))
            e.Graphics.DrawString((i + 1).ToString & ". " & elePresenze("lezCognome", i).Value & " " & elePresenze("lezNome", i).Value, f, Brushes.Black, 40, y)
            e.Graphics.DrawString(stato, f, Brushes.Black, 500, y)
            y += 22
        Next
        ' Everything is drawn on a single page.
        e.HasMorePages = False
    End Sub

End Class
