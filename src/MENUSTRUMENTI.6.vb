Imports MySql.Data.MySqlClient

Partial Public Class MENUSTRUMENTI

    ''' <summary>
    ''' Draws the page of the layout chosen in listStampe: the requests of TT1561 forms (moduli1561) and
    ''' of the booklets' validation (libGuide), the lists of practices (PRATICHE), the
    ''' candidates to book for theory "T" or driving "G" (PRATICHE2), the certified lessons
    ''' (staguiobb) and the medical visits (staVISITE). The school is the one chosen in codautos
    ''' (item n = row n-1 of dAutoscuole).
    ''' </summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        Select Case listStampe.SelectedIndex
            Case 0
                moduli1561(e, codautos.SelectedIndex - 1, Val(nMod1561.Text), indGiac.Checked, Val(nMod1561GIAC.Text))
            Case 1
                libGuide(e, codautos.SelectedIndex - 1, Val(Nlibretti.Text), cmbTipoLibretto.Text)
            Case 2, 7, 8, 10
                PRATICHE(e, codautos.SelectedIndex - 1)
            Case 5
                PRATICHE2(e, codautos.SelectedIndex - 1, "T")
            Case 6
                PRATICHE2(e, codautos.SelectedIndex - 1, "G")
            Case 3
                staguiobb(e)
            Case 4
                staVISITE(e)
        End Select
    End Sub

    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click
        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            documentodastampare.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()
        End If
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds candidates to the list through the register picker: it hands back in btnElabora.Tag the
    ''' chosen ones as enrolment type + code, comma separated (e.g. "IN57,D|102").
    ''' </summary>
    Private Sub btmadd_Click(sender As Object, e As EventArgs) Handles btmadd.Click
        btnElabora.Tag = ""
        Dim destinazione As String = "MENUSTRUMENTI"
        If listStampe.SelectedIndex = 5 Then destinazione = "MENUSTRUMENTIQUIZ"
        If listStampe.SelectedIndex = 6 Then destinazione = "MENUSTRUMENTIGUIDA"
        ScegliCandidato("Seleziona i candidati da inserire nell'elenco", destinazione)
        If btnElabora.Tag.ToString <> "" Then btnElabora_Click(btnElabora, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Fills a row of eleCandidati for each candidate of btnElabora.Tag: school, name, request (the
    ''' enrolment type as the menu lists it), licence requested and the last exam sheet (statino) with
    ''' its dates. A candidate already in the list is not added twice.
    ''' </summary>
    Private Sub btnElabora_Click(sender As Object, e As EventArgs) Handles btnElabora.Click
        messag = ""
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                For Each voce As String In btnElabora.Tag.ToString.Split(","c)
                    If voce.Length < 3 Then Continue For
                    Dim cod As Integer = CInt(Val(voce.Substring(2)))
                    If eleCandidati.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells("codcand").Value) = cod.ToString) Then Continue For
                    Dim dt As New DataTable
                    Using cmd As New MySqlCommand("SELECT iscritti.cod_ana, interno.codautos, cogn, nom, interno.tipoiscrn, interno.patrich, statini.statino, statini.datains, statini.datscad " &
                                                  "FROM iscritti INNER JOIN interno ON interno.iscritti_cod_ana = iscritti.cod_ana LEFT JOIN statini ON statini.iscritti_cod_ana = iscritti.cod_ana " &
                                                  "WHERE iscritti.cod_ana = @cod ORDER BY statini.datains DESC LIMIT 1", cn)
                        cmd.Parameters.AddWithValue("@cod", cod)
                        Using r = cmd.ExecuteReader()
                            dt.Load(r)
                        End Using
                    End Using
                    If dt.Rows.Count = 0 Then Continue For
                    Dim riga = dt.Rows(0)
                    Dim n = eleCandidati.Rows.Add()
                    Dim tipo As Integer = frmmenu.tipoiscrsigle.Items.IndexOf(riga("tipoiscrn").ToString)
                    eleCandidati("codcand", n).Value = riga("cod_ana").ToString
                    eleCandidati("elecodcand", n).Value = riga("cod_ana").ToString
                    eleCandidati("elecodautos", n).Value = riga("codautos").ToString
                    eleCandidati("elecognome", n).Value = riga("cogn").ToString
                    eleCandidati("elenome", n).Value = riga("nom").ToString
                    eleCandidati("elerichiesta", n).Value = If(tipo >= 0, frmmenu.TIPOISCR.Items(tipo).ToString, riga("tipoiscrn").ToString)
                    eleCandidati("elepat", n).Value = riga("patrich").ToString
                    eleCandidati("elestatino", n).Value = riga("statino").ToString
                    If Not IsDBNull(riga("datains")) Then eleCandidati("eledatino", n).Value = CDate(riga("datains")).ToShortDateString
                    If Not IsDBNull(riga("datscad")) Then eleCandidati("elescadenza", n).Value = CDate(riga("datscad")).ToShortDateString
                Next
            End Using
        Catch ex As Exception
            messag = "Errore durante la ricerca :" & vbLf & ex.Message
        End Try
        For i As Integer = 0 To eleCandidati.RowCount - 1
            eleCandidati("elenumero", i).Value = i + 1
        Next
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If eleCandidati.CurrentRow Is Nothing Then Exit Sub
        eleCandidati.Rows.RemoveAt(eleCandidati.CurrentRow.Index)
        For i As Integer = 0 To eleCandidati.RowCount - 1
            eleCandidati("elenumero", i).Value = i + 1
        Next
    End Sub

End Class
