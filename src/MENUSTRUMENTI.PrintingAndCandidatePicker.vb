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
        If listStampe.SelectedIndex = 2 Or listStampe.SelectedIndex = 5 Or listStampe.SelectedIndex = 6 Or listStampe.SelectedIndex = 7 Then numeropagine = Math.Ceiling(eleCandidati.RowCount / 30)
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
    ''' its dates. A candidate already in the list is not added twice. Lists 7, 8 and 10 have no
    ''' picker: their list is the search of cercaelenco in the chosen school and period.
    ''' </summary>
    Private Sub btnElabora_Click(sender As Object, e As EventArgs) Handles btnElabora.Click
        Dim ricerca As Boolean = listStampe.SelectedIndex = 7 Or listStampe.SelectedIndex = 8 Or listStampe.SelectedIndex = 10
        If ricerca Then
            If codautos.SelectedIndex = 0 Then
                MsgBox("Selezionare il 'Cod. Autoscuola'.")
                codautos.Focus()
                Exit Sub
            End If
            If Not IsDate(scadDal.MyDate.Text) Or Not IsDate(scadAl.MyDate.Text) Then
                MsgBox("Digitare le date del periodo da elaborare.")
                scadDal.Focus()
                Exit Sub
            End If
            eleCandidati.RowCount = 0
        End If
        messag = ""
        Try
            If ricerca Then
                For Each riga As DataRow In cercaelenco().Rows
                    aggiungicandidato(riga)
                Next
                Exit Try
            End If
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
                    aggiungicandidato(dt.Rows(0))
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

    ''' <summary>
    ''' Adds a row of eleCandidati from riga: school, name, request (the enrolment type as the menu
    ''' lists it, also the reason of list 10), licence requested, the protocol (statino) with its
    ''' dates and, where riga has them, the CQC expiries of goods (scadm) and persons (scadp).
    ''' </summary>
    Private Sub aggiungicandidato(riga As DataRow)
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
        If Not riga.Table.Columns.Contains("scadm") Then Exit Sub
        eleCandidati("elemotivo", n).Value = eleCandidati("elerichiesta", n).Value
        If Not IsDBNull(riga("scadm")) Then eleCandidati("elescadm", n).Value = CDate(riga("scadm")).ToShortDateString
        If Not IsDBNull(riga("scadp")) Then eleCandidati("elescadp", n).Value = CDate(riga("scadp")).ToShortDateString
    End Sub

    ''' <summary>
    ''' The rows of list 7, 8 or 10 for the school of codautos (@p0) in the period scadDal-scadAl
    ''' (@p1, @p2), read where the practices keep them: 7, the exam sheets (statini) issued in the
    ''' period with no register number (statini.nreg, where the exam practices write it); 8, the
    ''' practices protocolled in the period (duplicati, patentiCQC, rinnovi: the protocol conteggi
    ''' reads) with no register number (interno.nreg, conteggi's N° REGISTRO); 10, the CQC expiries
    ''' of goods or persons (daticqc) in the period of the candidates whose practice has no protocol yet.
    ''' </summary>
    Private Function cercaelenco() As DataTable
        Dim protocollo As String = "coalesce(duplicati.protocollo, patentiCQC.protocollo, rinnovi.marcaoperativa)"
        Dim dataprot As String = "coalesce(duplicati.datains, patentiCQC.datains, rinnovi.datamarca)"
        Dim pratiche As String = "FROM iscritti INNER JOIN interno ON interno.iscritti_cod_ana = iscritti.cod_ana LEFT JOIN duplicati ON duplicati.iscritti_cod_ana = iscritti.cod_ana " &
                                 "LEFT JOIN patentiCQC ON patentiCQC.iscritti_cod_ana = iscritti.cod_ana LEFT JOIN rinnovi ON rinnovi.iscritti_cod_ana = iscritti.cod_ana "
        Dim sql As String = "SELECT iscritti.cod_ana, interno.codautos, cogn, nom, interno.tipoiscrn, interno.patrich, "
        Select Case listStampe.SelectedIndex
            Case 7
                sql &= "statini.statino, statini.datains, statini.datscad FROM iscritti INNER JOIN interno ON interno.iscritti_cod_ana = iscritti.cod_ana " &
                       "INNER JOIN statini ON statini.iscritti_cod_ana = iscritti.cod_ana WHERE statini.statino <> '' AND ifnull(statini.nreg, 0) = 0 AND statini.datains BETWEEN @p1 AND @p2"
            Case 8
                sql &= protocollo & " AS statino, " & dataprot & " AS datains, NULL AS datscad " & pratiche &
                       "WHERE " & protocollo & " <> '' AND ifnull(interno.nreg, 0) = 0 AND " & dataprot & " BETWEEN @p1 AND @p2"
            Case 10
                sql &= "NULL AS statino, NULL AS datains, NULL AS datscad, daticqc.scadm, daticqc.scadp " & pratiche & "INNER JOIN daticqc ON daticqc.iscritti_cod_ana = iscritti.cod_ana " &
                       "WHERE (daticqc.scadm BETWEEN @p1 AND @p2 OR daticqc.scadp BETWEEN @p1 AND @p2) AND ifnull(" & protocollo & ", '') = ''"
        End Select
        Return LeggiTabella(sql & " AND interno.codautos = @p0 ORDER BY cogn, nom", codautos.SelectedItem.ToString, CDate(scadDal.MyDate.Text), CDate(scadAl.MyDate.Text))
    End Function

    Private Sub btmdel_Click(sender As Object, e As EventArgs) Handles btmdel.Click
        If eleCandidati.CurrentRow Is Nothing Then Exit Sub
        eleCandidati.Rows.RemoveAt(eleCandidati.CurrentRow.Index)
        For i As Integer = 0 To eleCandidati.RowCount - 1
            eleCandidati("elenumero", i).Value = i + 1
        Next
    End Sub

End Class
