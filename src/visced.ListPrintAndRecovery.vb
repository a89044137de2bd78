' Prints the search grid eleRicerca as a paged list and re-fetches online requests that are
' missing from the local database. The print handlers share form-level counters across PrintPage
' calls: elementi, the next row to print; numeropagina, the pages printed so far; and startrigo
' and rigo, the row count and vertical position on the current page. EndPrint resets these
' counters after the job. Button1_Click reads protocols from a central recovery table and checks
' each one against the local statini table. For each protocol not found there, it calls ricEsamex,
' which queries the web service, fills the grid and then runs the grid's double-click handler.
' Three checkbox handlers show and hide pictures, and a sort handler orders the date column by
' date.
Imports System.Drawing.Printing

Partial Public Class visced
    Inherits System.Windows.Forms.Form

    Public WithEvents diacritico As System.Windows.Forms.CheckBox
    Public WithEvents diaPat As System.Windows.Forms.CheckBox
    Public WithEvents diaCard As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Draws one page per call, starting at grid row elementi and printing at most 36 visible rows.
    ''' Header text, column layout and which cells are printed all depend on the ELETIPOISCR value
    ''' of row 0, so the whole list is printed with the layout of its first row. Because of On Error
    ''' Resume Next, a failing statement, such as a cell that cannot be read, is skipped and drawing
    ''' goes on.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(sender As Object, e As PrintPageEventArgs) Handles documentodastampare.PrintPage
        On Error Resume Next
        Dim linea As Integer
        Dim Font As Font
        Dim Font1 As Font
        Dim Font2 As Font
        Dim Font3 As Font
        Dim Font5 As Font
        Dim Font6 As Font
        Dim bordo As Pen


        Font = New Font("Times New Roman", 9)
        Font1 = New Font("Times New Roman", 11)
        Font2 = New Font("Times New Roman", 8, FontStyle.Bold)
        Font3 = New Font("Times New Roman", 11, FontStyle.Bold)
        Font5 = New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
        Font6 = New Font("Times New Roman", 12, FontStyle.Bold)

        bordo = New Pen(Color.Black, 0.5)
        ' startrigo counts the rows drawn on this page only, so it restarts at zero on every call.
        startrigo = 0
        e.Graphics.DrawString("ELENCO RICHIESTE INVIATE ON LINE PER :", Font6, Brushes.Black, 180, 40)
        e.Graphics.DrawString(eleRicerca("ELETIPOISCR", 0).Value.ToString, Font5, Brushes.Black, 180, 60)
        e.Graphics.DrawString("AUTOSCUOLA   : ", Font1, Brushes.Black, 30, 120)
        e.Graphics.DrawString(eleRicerca("eleautosc", 0).Value.ToString, Font3, Brushes.Black, 157, 120)
        ' The Then branch is empty, so the legend is drawn only when the type contains none of
        ' ESAME, RINNOVI or CERTIFICATI. InStr returns 0 when a word is not found, and Or of these
        ' positions is nonzero if any word is found.
        If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "ESAME") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "RINNOVI") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CERTIFICATI") Then
        Else
            e.Graphics.DrawString("LEGENDA TIPO :", Font3, Brushes.Black, 30, 150)
            e.Graphics.DrawString("EST. = CONV. ESTERA                           MIL. = CONV. MILITARE", Font1, Brushes.Black, 30, 170)
            e.Graphics.DrawString("DET. = DETERIORAMENTO                 RIC. = RICLASSIFICAZIONE", Font1, Brushes.Black, 30, 190)
            e.Graphics.DrawString("SMA. = SMARRIMENTO                        RIN. = RINNOVO DOCUMENTO", Font1, Brushes.Black, 30, 210)
        End If

        ' The frame spans x 20 to 790 and y 260 to 1015, and each column divider below is drawn
        ' over the same height, 260 to 1015.
        Dim sw As Rectangle = New Rectangle(20, 260, 770, 755)

        e.Graphics.DrawRectangle(bordo, sw)
        e.Graphics.DrawLine(bordo, 20, 290, 790, 290)


        e.Graphics.DrawString("N°", Font2, Brushes.Black, 25, 270)
        e.Graphics.DrawLine(bordo, 45, 260, 45, 1015)
        e.Graphics.DrawString("COGNOME", Font2, Brushes.Black, 47, 270)
        e.Graphics.DrawLine(bordo, 216, 260, 216, 1015)
        e.Graphics.DrawString("NOME", Font2, Brushes.Black, 218, 270)
        e.Graphics.DrawLine(bordo, 418, 260, 418, 1015)
        If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CERTIFICATI") Then
            e.Graphics.DrawString("ID. RICHIESTA", Font2, Brushes.Black, 421, 270)
        Else
            e.Graphics.DrawString("PROTOCOLLO", Font2, Brushes.Black, 421, 270)
        End If
        e.Graphics.DrawLine(bordo, 508, 260, 508, 1015)
        ' For exam, renewal or certificate lists, a date column sits at 512 and the status column
        ' at 584. Other lists get a narrow type column at 510 and a combined status and date
        ' column at 544.
        If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "ESAME") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "RINNOVI") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CERTIFICATI") Then
            e.Graphics.DrawString("EMISSIONE", Font2, Brushes.Black, 512, 270)
            e.Graphics.DrawLine(bordo, 582, 260, 582, 1015)
            e.Graphics.DrawString("STATO RICHIESTA", Font2, Brushes.Black, 584, 270)
        Else
            e.Graphics.DrawString("TIPO", Font2, Brushes.Black, 510, 270)
            e.Graphics.DrawLine(bordo, 541, 260, 541, 1015)
            e.Graphics.DrawString("STATO RICHIESTA E DATA", Font2, Brushes.Black, 544, 270)
        End If
        ' Rows start at y 300 and step by 20, so the 36th row lands at 300 + 35 × 20 = 1000, just
        ' inside the frame bottom at 1015.
        rigo = 300
        ' Hidden rows are skipped and do not count toward the 36 rows of a page.
        For linea = elementi To eleRicerca.RowCount - 1
            If eleRicerca.Rows(linea).Visible = True Then
                e.Graphics.DrawString(eleRicerca("elenumero", linea).Value, Font, Brushes.Black, 24, rigo)
                e.Graphics.DrawString(eleRicerca("elecognome", linea).Value, Font, Brushes.Black, 48, rigo)
                e.Graphics.DrawString(eleRicerca("elenome", linea).Value, Font, Brushes.Black, 219, rigo)
                If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CERTIFICATI") Then
                    e.Graphics.DrawString(eleRicerca("eleidrichiesta", linea).Value, Font, Brushes.Black, 425, rigo)
                Else
                    e.Graphics.DrawString(eleRicerca("eleprotocollo", linea).Value, Font, Brushes.Black, 422, rigo)
                End If
                If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "ESAME") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "RINNOVI") Or InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CERTIFICATI") Then
                    e.Graphics.DrawString(eleRicerca("elestato", linea).Value.ToString, Font, Brushes.Black, 586, rigo)
                    e.Graphics.DrawString(eleRicerca("eledata", linea).Value.ToString, Font, Brushes.Black, 515, rigo)
                Else
                    If InStr(eleRicerca("ELETIPOISCR", 0).Value.ToString, "CQC") Then
                        ' For CQC lists the type cell's displayed text is printed with every "+"
                        ' and space removed.
                        e.Graphics.DrawString(eleRicerca("eletipcqc", linea).FormattedValue.ToString.Replace("+", "").Replace(" ", ""), Font, Brushes.Black, 514, rigo)
                    Else
                        ' These are separate If tests, not ElseIf, so a reason that contains
                        ' several keywords draws each abbreviation at the same spot.
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "ESTERA") Then
                            e.Graphics.DrawString("EST.", Font, Brushes.Black, 513, rigo)
                        End If
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "MILITARE") Then
                            e.Graphics.DrawString("MIL.", Font, Brushes.Black, 513, rigo)
                        End If
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "SMARRIMENTO") Then
                            e.Graphics.DrawString("SMA.", Font, Brushes.Black, 513, rigo)
                        End If
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "RICLASSIFICAZIONE") Then
                            e.Graphics.DrawString("RIC.", Font, Brushes.Black, 513, rigo)
                        End If
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "DETERIORAMENTO") Then
                            e.Graphics.DrawString("DET.", Font, Brushes.Black, 513, rigo)
                        End If
                        If InStr(eleRicerca("elemotivo", linea).Value.ToString, "RINNOVO") Then
                            e.Graphics.DrawString("RIN.", Font, Brushes.Black, 513, rigo)
                        End If
                    End If
                    e.Graphics.DrawString(eleRicerca("elestatodata", linea).Value.ToString, Font, Brushes.Black, 545, rigo)
                End If
                startrigo = startrigo + 1
                ' The separator goes 14 units under each row's text. It is left out after the 36th
                ' row, where it would fall at 1014, right against the frame's bottom edge at 1015.
                If startrigo <> 36 Then e.Graphics.DrawLine(bordo, 20, rigo + 14, 790, rigo + 14)
                rigo = rigo + 20
                ' Exit For skips the loop's own increment, so linea is raised by hand so that
                ' elementi points past the last printed row. For example, if the 36th visible row
                ' is row 40, the next page starts at 41. If the loop ends on its own, linea
                ' already equals RowCount.
                If startrigo = 36 Then
                    linea = linea + 1
                    Exit For
                End If
            End If
        Next
        ' numeropagine is only read here, never changed.
        numeropagina = numeropagina + 1
        e.Graphics.DrawString("Stampa del " & Now & " Pagina " & numeropagina & " di " & numeropagine, Font, Brushes.Black, 500, 1060)
        elementi = linea
        ' Another page is requested until every row has been passed, so a list whose last rows are
        ' hidden can still produce a page that has only the header.
        If elementi = eleRicerca.RowCount Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        ' The fonts and the pen are created again on each call, so they are disposed at the end of
        ' every page.
        Font.Dispose()
        Font1.Dispose()
        Font2.Dispose()
        Font3.Dispose()
        Font5.Dispose()
        Font6.Dispose()
        bordo.Dispose()
    End Sub

    ''' <summary>
    ''' Resetting the counters makes the next print job start again at row 0 and page 1.
    ''' </summary>
    Private Sub documentodastampare_EndPrint(sender As Object, e As PrintEventArgs) Handles documentodastampare.EndPrint
        elementi = 0
        numeropagina = 0
    End Sub


    ''' <summary>
    ''' Loads the protocols recorded for the database "db" + the series code and for the selected
    ''' driving school, ordered by protocol. For each protocol, it asks the local database whether a
    ''' statino already exists and fetches the request from the web service only when none does.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        modulo.chiamante = Me
        Dim sqlservercomm As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim sql As String
        sql = "allowuservariables=True;server=" & codserver & ";userid=" & usserver &
            ";password=" & paserver & ";database=aprotocolli;old guids=True"
        Try
            Using cnMY As New MySql.Data.MySqlClient.MySqlConnection(sql)
                cnMY.Open()
                sqlservercomm.Connection = cnMY
                sqlservercomm.CommandText = "select * from recuperi where nomdb = @nomdb and autos = @autos  order by protocollo  "
                sqlservercomm.Parameters.AddWithValue("@nomdb", "db" & frmmenu.codseri.Text.Trim)
                sqlservercomm.Parameters.AddWithValue("@autos", Convert.ToString(codautos.SelectedItem))
                Using drMY As MySql.Data.MySqlClient.MySqlDataReader = sqlservercomm.ExecuteReader
                    dt.Load(drMY)
                End Using
            End Using
        Catch ex As Exception
            ' If the load fails, dt stays empty, so the count shown below is 0 and the loop does
            ' nothing.
            MsgBox(ex.Message)
        End Try
        MsgBox("caricato" & dt.Rows.Count)
        For K = 0 To dt.Rows.Count - 1
            ' The grid and text box are cleared before every protocol, so after the loop they hold
            ' only the last fetched request.
            RichTextBox1.Text = ""
            eleRicerca.Rows.Clear()
            ' A fresh command is used for each protocol, because AddWithValue on the same command
            ' would add a second @statino parameter.
            sqlservercomm = New MySql.Data.MySqlClient.MySqlCommand
            Try
                Using conn1MY As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                    conn1MY.Open()
                    sqlservercomm.Connection = conn1MY
                    sqlservercomm.CommandText = "Select iscritti_cod_ana from statini where statino = @statino"
                    sqlservercomm.Parameters.AddWithValue("@statino", dt.Rows(K)("protocollo").ToString)
                    Using drMY As MySql.Data.MySqlClient.MySqlDataReader = sqlservercomm.ExecuteReader
                        Try
                            ' No matching statino row means this protocol is not yet stored
                            ' locally.
                            If drMY.HasRows = False Then
                                msgattesa.Text = "Attendere Caricamento Richiesta in Corso ......."
                                attesa.BringToFront()
                                attesa.Visible = True
                                Application.DoEvents()
                                ricEsamex(dt.Rows(K)("protocollo").ToString)

                            End If
                        Catch up As Exception
                            MsgBox(up.Message)
                        End Try

                    End Using
                End Using
            Catch en As Exception
                MsgBox(en.Message)
            End Try
            ' An error opening the local connection is caught and shown, and the loop moves on to
            ' the next protocol.
            sqlservercomm.Dispose()
        Next
        MsgBox("terminato")
    End Sub

    ''' <summary>
    ''' Sends a search request for one protocol to the booking web service and loads the result into
    ''' the grid. It returns "NO" when the reply is not a SOAP envelope or reports no match.
    ''' Otherwise it returns "", including after an exception, whose message is shown first.
    ''' Button1_Click ignores this return value.
    ''' </summary>
    Function ricEsamex(sprotric As String)
        Dim stringaElenco As String = ""
        Dim richiesta As String = ""
        Dim stringarisp As String = ""
        Dim rispostaXML As String = ""
        Try
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            Dim URLService As String = "/services/ricercaRichiestaEsame"
            richiesta = "<dtt:ricercaRichiestaEsameRequest "
            rispostaXML = "ricercaRichiestaEsameResponse"
            richiesta &= vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
            richiesta &= vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
            richiesta &= vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
            richiesta &= vbLf & "<dtt:login>"
            richiesta &= vbLf & "<dtt:codicePin></dtt:codicePin>"
            richiesta &= vbLf & "</dtt:login>"
            ' The operator code comes from the selected school, the office from prefprot, and only
            ' page 1 of the results is asked for.
            richiesta &= vbLf & "<dtt:codOperatore>" & Trim(codautos.SelectedItem) & "</dtt:codOperatore>"
            richiesta &= vbLf & "<dtt:uffOperativo>" & prefprot.Text & "</dtt:uffOperativo>"
            richiesta &= vbLf & "<dtt:marcaOperativaProtocolloRichiesta>" & sprotric & "</dtt:marcaOperativaProtocolloRichiesta>"
            richiesta &= vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"
            richiesta &= vbLf & "</dtt:ricercaRichiestaEsameRequest>"
            ' The web credentials are read from frmmenu.dAutoscuole at row SelectedIndex - 1, so
            ' item 1 of the combo maps to grid row 0.
            stringaElenco = modulo.inviows(URLService, richiesta, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)
            ' Any reply that is empty or lacks a SOAP envelope is shown as raw text in the msgeca
            ' dialog.
            If stringaElenco <> "" And InStr(stringaElenco, "<SOAP-ENV:Envelope") Then
                ' The CONTARECORD pass yields the match count followed by "OK". For "3OK", InStr
                ' gives 2 and Substring(0, 1) gives "3".
                stringarisp = modulo.LeggiWsEsami(stringaElenco, "ESAME", "CONTARECORD", rispostaXML, "pren:elencoRichiesteEsame")
                If InStr(stringarisp, "OK") Then
                    msgattesa.Text = "Attendere il Recupero di Tutte le Richieste"
                    lRisultatiTOT.Text = "RISULTATI DELLA RICERCA   (" & stringarisp.ToString.Substring(0, InStr(stringarisp, "OK") - 1) & "  CORRISPONDENZA TROVATA)"
                    stringarisp = modulo.LeggiWsEsami(stringaElenco, "ESAME", "ELENCO", rispostaXML, "pren:elencoRichiesteEsame")
                    ' Row 0 of eleRicerca must exist by now, since the credentials are written
                    ' into it after the ELENCO pass.
                    eleRicerca("eleutente", 0).Value = frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString
                    eleRicerca("elepassword", 0).Value = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString
                    ' Calls the double-click handler directly, as if cell (1, 1) had been
                    ' double-clicked, so its processing runs without user input.
                    eleRicerca_CellDoubleClick(eleRicerca, New DataGridViewCellEventArgs(1, 1))
                Else
                    Return "NO"
                End If
            Else
                msgeca.avviso.Text = stringaElenco
                msgeca.ShowDialog()
                Return "NO"
            End If
        Catch up As Exception
            MsgBox(up.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Each of the three checkbox handlers keeps one picture's visibility equal to its box's
    ''' Checked state.
    ''' </summary>
    Private Sub diaCri_CheckedChanged(sender As Object, e As EventArgs) Handles diacritico.CheckedChanged
        If diacritico.Checked = True Then
            picDiacri.Visible = True
        Else
            picDiacri.Visible = False
        End If
    End Sub

    Private Sub diaPat_CheckedChanged(sender As Object, e As EventArgs) Handles diaPat.CheckedChanged
        If diaPat.Checked Then
            picPat.Visible = True
        Else
            picPat.Visible = False
        End If
    End Sub

    Private Sub diaCard_CheckedChanged(sender As Object, e As EventArgs) Handles diaCard.CheckedChanged
        If diaCard.Checked Then
            picCard.Visible = True
        Else
            picCard.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The eledata column is compared as dates, so "10/01/2020" sorts before "09/12/2021", which a
    ''' text comparison would put the other way round. Every other column uses culture-aware string
    ''' comparison.
    ''' </summary>
    Private Sub eleRicerca_SortCompare(sender As Object, e As DataGridViewSortCompareEventArgs) Handles eleRicerca.SortCompare
        If e.Column.Name = "eledata" Then
            e.SortResult = Date.Compare(CDate(e.CellValue1), CDate(e.CellValue2))
        Else
            e.SortResult = String.Compare(e.CellValue1, e.CellValue2)
        End If
        ' Setting Handled makes the grid use SortResult instead of its default comparison.
        e.Handled = True
    End Sub
End Class
