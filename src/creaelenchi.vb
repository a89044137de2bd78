Imports MySql.Data.MySqlClient

''' <summary>
''' The lists of the automatic exam booking (NAVIGATOREnew): exam dates per school (dateesame)
''' and the candidates to book on each (precandidati). A candidate is picked in anagrafe
''' (BtnSeleziona.Tag "creaelenchi"), which fills codric and tIniCogn.
''' </summary>
Public Class creaelenchi

    Private Sub creaelenchi_Load(sender As Object, e As EventArgs) Handles Me.Load
        cAutosc.Items.Clear()
        For Each r As DataGridViewRow In frmmenu.dAutoscuole.Rows
            If Not r.IsNewRow Then cAutosc.Items.Add(r.Cells("codaut").Value.ToString)
        Next
        If cAutosc.Items.Count > 0 Then cAutosc.SelectedIndex = 0
        cTipo.Items.Clear()
        cTipo.Items.AddRange(New Object() {"QUIZ", "GUIDA"})
        cTipo.SelectedIndex = 0
        cLingua.Items.Clear()
        cLingua.Items.AddRange(New Object() {"ITALIANO", "FRANCESE", "TEDESCO"})
        cLingua.SelectedIndex = 0
        cAudio.Items.Clear()
        cAudio.Items.AddRange(New Object() {"NO", "ITALIANO", "FRANCESE", "TEDESCO"})
        cAudio.SelectedIndex = 0
        codric.Text = "0"
        tIniCogn.Text = ""
        caricadate()
    End Sub

    ''' <summary>LeggiTabella, showing the error and returning an empty table when the query fails.</summary>
    Private Function esegui(sql As String, ParamArray valori As Object()) As DataTable
        Try
            Return LeggiTabella(sql, valori)
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Return New DataTable
        End Try
    End Function

    Private Sub caricadate()
        ' A missing school selection filters on "", and the candidate list is then reloaded from
        ' whichever date row the new binding makes current.
        EleDateAut.DataSource = esegui("SELECT iddateesame, autosc AS eAutoscuola, tipo, data, aula, fo FROM dateesame WHERE autosc = @p0 ORDER BY data, aula, fo", If(cAutosc.SelectedItem, "").ToString)
        caricacandidati()
    End Sub

    Private Sub caricacandidati()
        Dim id As Integer = 0
        ' With no current date row the id stays 0, and candidates are filtered on
        ' dateesame_iddateesame = 0.
        If EleDateAut.CurrentRow IsNot Nothing Then id = CInt(EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value)
        EleCand.DataSource = esegui("SELECT idprecandidati, cognome, codice, lingua, audio, turno, prenotato FROM precandidati WHERE dateesame_iddateesame = @p0", id)
    End Sub

    Private Sub cAutosc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cAutosc.SelectedIndexChanged
        ' Events raised before the form is visible, such as setting SelectedIndex in Load, do not
        ' reload here; Load calls caricadate itself at the end.
        If Visible Then caricadate()
    End Sub

    Private Sub EleDateAut_SelectionChanged(sender As Object, e As EventArgs) Handles EleDateAut.SelectionChanged
        caricacandidati()
    End Sub

    Private Sub btnAddData_Click(sender As Object, e As EventArgs) Handles btnAddData.Click
        ' The session number (aula) must be numeric, while fo is not checked; dData is stored as
        ' its date part only, so the time of day is dropped.
        If cAutosc.SelectedIndex < 0 Or Not IsNumeric(tAula.Text) Then
            MsgBox("Indicare autoscuola e aula della seduta.")
            Exit Sub
        End If
        esegui("INSERT INTO dateesame (autosc, tipo, data, aula, fo) VALUES (@p0, @p1, @p2, @p3, @p4)", cAutosc.SelectedItem.ToString, cTipo.SelectedItem.ToString, dData.Value.Date, tAula.Text.Trim, tFo.Text.Trim)
        caricadate()
    End Sub

    Private Sub btnDelData_Click(sender As Object, e As EventArgs) Handles btnDelData.Click
        If EleDateAut.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("Eliminare l'elenco selezionato e i suoi candidati ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        Dim id = EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value
        ' Candidates of the date are deleted before the date row itself, so no precandidati row is
        ' left pointing at a removed id.
        esegui("DELETE FROM precandidati WHERE dateesame_iddateesame = @p0", id)
        esegui("DELETE FROM dateesame WHERE iddateesame = @p0", id)
        caricadate()
    End Sub

    Private Sub btnCercaCand_Click(sender As Object, e As EventArgs) Handles btnCercaCand.Click
        If EleDateAut.CurrentRow Is Nothing Then
            MsgBox("Selezionare prima l'elenco (data d'esame).")
            Exit Sub
        End If
        ' codric goes back to "0" before anagrafe opens, so if the user closes it without
        ' choosing, btnAddCand still refuses; the Tag tells anagrafe which form to fill with
        ' codric and tIniCogn.
        codric.Text = "0"
        anagrafe.BtnSeleziona.Tag = "creaelenchi"
        anagrafe.BtnSeleziona.Visible = True
        anagrafe.ShowDialog()
    End Sub

    Private Sub btnAddCand_Click(sender As Object, e As EventArgs) Handles btnAddCand.Click
        ' "0" in codric is the mark for no candidate picked, set on Load, before each search and
        ' after each add.
        If EleDateAut.CurrentRow Is Nothing Or codric.Text = "0" Then
            MsgBox("Selezionare l'elenco e il candidato da aggiungere.")
            Exit Sub
        End If
        ' Each candidate starts with prenotato 0; turno goes through Val then CInt, so "3a" gives
        ' 3, an empty box gives 0 and "2.6" rounds to 3.
        esegui("INSERT INTO precandidati (dateesame_iddateesame, cognome, codice, lingua, audio, turno, prenotato) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0)",
               EleDateAut("iddateesame", EleDateAut.CurrentRow.Index).Value, tIniCogn.Text, codric.Text, cLingua.SelectedItem.ToString, cAudio.SelectedItem.ToString, CInt(Val(tTurno.Text)))
        ' Clearing the picked candidate makes a second click refuse instead of inserting the same
        ' person again.
        codric.Text = "0"
        tIniCogn.Text = ""
        caricacandidati()
    End Sub

    Private Sub btnDelCand_Click(sender As Object, e As EventArgs) Handles btnDelCand.Click
        If EleCand.CurrentRow Is Nothing Then Exit Sub
        ' Unlike deleting a date, removing one candidate asks for no confirmation.
        esegui("DELETE FROM precandidati WHERE idprecandidati = @p0", EleCand("idprecandidati", EleCand.CurrentRow.Index).Value)
        caricacandidati()
    End Sub

    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        Me.Close()
    End Sub
End Class
