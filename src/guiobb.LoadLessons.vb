' Loads one candidate's record into the form when it opens. Personal and registration details go
' into labels, twelve fixed lesson slots into eleGuide, and the lesson history built from
' scheduled units into dgGBpro, while the instructors are bound to eleIstrut. guiobb_Load calls
' azzerariche first, so the twelve slots already exist when the guiobb query writes into them by
' computed row index. All four queries share one command, and its @codana parameter is added only
' once. The instructor combo is filled from eleIstrut, and the two handlers read that grid back
' using an offset of one for the blank first entry.
Imports MySql.Data.MySqlClient
Imports System.Globalization

Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on form load and returns before touching any control when codicecandidatoricerca
    ''' is Nothing, since every candidate query filters on it.
    ''' </summary>
    Private Sub guiobb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (codicecandidatoricerca = Nothing) Then
            Exit Sub
        End If

        ' The slots must be rebuilt before the guiobb rows are written, because that loop
        ' addresses rows 0 to 11 directly.
        azzerariche()
        ' Italian culture with ':' as time separator is stored in ci; this method passes ci to
        ' none of its own Format or time-string calls.
        ci = New CultureInfo("it-IT")
        ci.DateTimeFormat.TimeSeparator = ":"
        ' The mask takes four digits, read as hours and minutes.
        oraigui.Mask = "00:00"
        Dim dats As New DataTable
        Dim objCommand As New MySqlCommand
        messag = ""
        Dim sqlSTR As String = ""
        messag = ""
        Try
            Using mysqlconn As New MySqlConnection(strMySqlConn)
                mysqlconn.Open()
                objCommand.Connection = mysqlconn
                Try
                    ' Only instructors whose cancella is '0' are listed, sorted by surname then
                    ' name. The left join keeps instructors with no matching car, so targa or
                    ' descrizione can come back as DBNull, which the handlers test with IsDBNull.
                    objCommand.CommandText = "select idistruttori, cognome, nome, istruttori.targa, car.descrizione from istruttori left join car on car.targa = istruttori.targa  WHERE cancella= '0' order by cognome, nome"
                    Using reader As MySqlDataReader = objCommand.ExecuteReader
                        dats.Load(reader)
                        ' eleIstrut keeps this row order, and the combo items are added in the
                        ' same order at the end of the method, so combo item k matches grid row
                        ' k-1.
                        eleIstrut.DataSource = dats
                    End Using
                    dats.Dispose()

                    ' The joins can return several rows for one candidate, sorted by datains
                    ' descending; only row 0 is read, so the newest row supplies every field.
                    sqlSTR = "Select iscritti.datan, iscritti.cogn, iscritti.nom, iscritti.sess, iscritti.cittan, iscritti.provn, iscritti.cittae, iscritti.stat,iscritti.cittar, iscritti.provr, iscritti.topo, iscritti.indi, iscritti.nciv,"
                    sqlSTR += "statini.datareg, statini.datafrosa, statini.statino, statini.nreg, interno.codautos, fotodb.foto from iscritti "
                    sqlSTR += " LEFT JOIN statini on statini.iscritti_cod_ana = iscritti.cod_ana"
                    sqlSTR += " LEFT JOIN fotodb on fotodb.iscritti_cod_ana = iscritti.cod_ana"
                    sqlSTR += " LEFT JOIN interno on interno.iscritti_cod_ana= iscritti.cod_ana WHERE iscritti.cod_ana = @codana order by datains DESC "
                    ' The parameter stays on objCommand, and the guiobb and dayguide queries below
                    ' reuse it through their own @codana references.
                    objCommand.Parameters.AddWithValue("@codana", codicecandidatoricerca)
                    dats = New DataTable
                    objCommand.CommandText = sqlSTR
                    Using reader As MySqlDataReader = objCommand.ExecuteReader
                        dats.Load(reader)
                    End Using
                    ' When no candidate row matches, the labels keep their current text and the
                    ' missing-data checks after the connection block judge whatever is there.
                    If dats.Rows.Count > 0 Then
                        If (Not dats.Rows(0).IsNull("cogn")) Then
                            lcognome.Text = dats.Rows(0)("cogn").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("nom")) Then
                            lnome.Text = dats.Rows(0)("nom").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("codautos")) Then
                            lcodaut.Text = dats.Rows(0)("codautos").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("datareg")) Then
                            ldatareg.Text = Format(dats.Rows(0)("datareg"), "dd/MM/yyyy")
                        End If
                        If (Not dats.Rows(0).IsNull("datafrosa")) Then
                            ldatastatino.Text = Format(dats.Rows(0)("datafrosa"), "dd/MM/yyyy")
                        End If
                        If (Not dats.Rows(0).IsNull("statino")) Then
                            lstatino.Text = dats.Rows(0)("statino").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("codautos")) Then
                            lcodaut.Text = dats.Rows(0)("codautos").ToString
                        End If
                        ' nreg has no null check, because a DBNull turns into an empty string
                        ' here. A stored zero is also blanked, so both cases count as missing and
                        ' are coloured later.
                        lnreg.Text = dats.Rows(0)("nreg").ToString
                        If lnreg.Text = "0" Then
                            lnreg.Text = ""
                        End If

                        If (Not dats.Rows(0).IsNull("sess")) Then
                            lSesso.Text = dats.Rows(0)("sess").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("cittan")) Then
                            elecittan.Text = dats.Rows(0)("cittan").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("stat")) Then
                            elestato.Text = dats.Rows(0)("stat").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("cittae")) Then
                            elelocalitaest.Text = dats.Rows(0)("cittae").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("provn")) Then
                            eleprovn.Text = dats.Rows(0)("provn").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("cittar")) Then
                            elecittar.Text = dats.Rows(0)("cittar").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("provr")) Then
                            eleprovr.Text = dats.Rows(0)("provr").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("datan")) Then
                            eledatan.Text = Format(dats.Rows(0)("datan"), "dd/MM/yyyy")
                        End If
                        If (Not dats.Rows(0).IsNull("topo")) Then
                            eletopo.Text = dats.Rows(0)("topo").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("indi")) Then
                            eleindi.Text = dats.Rows(0)("indi").ToString
                        End If
                        If (Not dats.Rows(0).IsNull("nciv")) Then
                            elenciv.Text = dats.Rows(0)("nciv").ToString
                        End If

                        If (Not dats.Rows(0).IsNull("foto")) Then
                            ' GetImageFromByteArray turns the stored bytes into the picture;
                            ' without a joined photo row the image is left as it was.
                            foto.Image = GetImageFromByteArray(dats.Rows(0)("foto"))
                        End If
                    End If


                    dats.Dispose()

                    dats = New DataTable
                    ' TIPO DESC puts C rows first, then B, then A, each by ascending date. The
                    ' twelve-row cap below counts rows in that order.
                    sqlSTR = "select * from guiobb WHERE iscritti_cod_ana = @codana order by TIPO DESC, datag asc "
                    objCommand.CommandText = sqlSTR
                    Using reader As MySqlDataReader = objCommand.ExecuteReader
                        dats.Load(reader)
                    End Using
                    'popolazione griglie
                    Dim indiceutile As Integer = 0
                    Dim i As Integer = 0
                    Dim indice As Integer = 0
                    If dats.Rows.Count > 0 Then
                        For i = 0 To dats.Rows.Count - 1
                            ' Rows lacking a date, type or progr are skipped entirely and do not
                            ' count towards the cap.
                            If (Not dats.Rows(i).IsNull("datag") And Not dats.Rows(i).IsNull("tipo") And Not dats.Rows(i).IsNull("progr")) Then
                                indice = indice + 1
                                If dats.Rows(i)("tipo") = "A" Then
                                    ' Type A maps progr 1 to 4 onto rows 0 to 3, the slots
                                    ' azzerariche tags as A; for example, progr 2 gives row 1.
                                    ' progr is converted through Double to Integer.
                                    indiceutile = CInt(CDbl(dats.Rows(i)("progr").ToString) - 1)
                                    eleGuide("elemodulo", indiceutile).Value = New Bitmap(My.Resources.notturna)
                                    eleGuide("elelettera", indiceutile).Value = "A"
                                End If
                                If dats.Rows(i)("tipo") = "B" Then
                                    ' Type B is offset by 3, so progr 1 to 4 lands on rows 4 to 7;
                                    ' for example, progr 1 gives row 4.
                                    indiceutile = CInt(CDbl(dats.Rows(i)("progr").ToString) + 3)
                                    eleGuide("elemodulo", indiceutile).Value = New Bitmap(My.Resources.extraurbana)
                                    eleGuide("elelettera", indiceutile).Value = "B"
                                End If
                                If dats.Rows(i)("tipo") = "C" Then
                                    ' Type C is offset by 7, so progr 1 to 4 lands on rows 8 to
                                    ' 11; for example, progr 4 gives row 11, the last slot.
                                    indiceutile = CInt(CDbl(dats.Rows(i)("progr").ToString) + 7)
                                    eleGuide("elemodulo", indiceutile).Value = New Bitmap(My.Resources.AUTOSTRADA)
                                    eleGuide("elelettera", indiceutile).Value = "C"
                                End If
                                ' The cells below go to the row chosen by whichever type branch
                                ' matched above.
                                eleGuide("eledata", indiceutile).Value = Format(dats.Rows(i)("datag"), "dd/MM/yyyy")
                                ' The stored key replaces the '0' placeholder that azzerariche put
                                ' in idguida.
                                eleGuide("idguida", indiceutile).Value = dats.Rows(i)("idguiobb")
                                eleGuide("eleprogr", indiceutile).Value = dats.Rows(i)("progr").ToString
                                If (Not dats.Rows(i).IsNull("uffi")) Then
                                    eleGuide("eleup", indiceutile).Value = dats.Rows(i)("uffi").ToString
                                End If
                                ' Every filled slot shows the candidate code already read into
                                ' lcodaut, not a value from the guiobb row.
                                eleGuide("elecodaut", indiceutile).Value = lcodaut.Text

                                If (Not dats.Rows(i).IsNull("cognome")) Then
                                    eleGuide("elecognome", indiceutile).Value = dats.Rows(i)("cognome").ToString
                                End If
                                If (Not dats.Rows(i).IsNull("nome")) Then
                                    eleGuide("elenome", indiceutile).Value = dats.Rows(i)("nome").ToString
                                End If
                                If (Not dats.Rows(i).IsNull("targa")) Then
                                    eleGuide("eletarga", indiceutile).Value = dats.Rows(i)("targa").ToString
                                End If
                                If (Not dats.Rows(i).IsNull("orain")) Then
                                    eleGuide("eleoraini", indiceutile).Value = Format(CDate(dats.Rows(i)("orain").ToString), "HH:mm")
                                End If
                                If (Not dats.Rows(i).IsNull("orafi")) Then
                                    eleGuide("eleorafine", indiceutile).Value = Format(CDate(dats.Rows(i)("orafi").ToString), "HH:mm")
                                End If
                                ' Both times are first cut to hours and minutes, so seconds are
                                ' dropped before subtracting. For example, 09:00:30 to 09:45:10
                                ' becomes 09:00 to 09:45 and yields 45.
                                If (Not dats.Rows(i).IsNull("orain") And Not dats.Rows(i).IsNull("orafi")) Then
                                    Dim dataorain As DateTime = CDate(Format(CDate(dats.Rows(i)("orain").ToString), "HH:mm"))
                                    Dim dataorafi As DateTime = CDate(Format(CDate(dats.Rows(i)("orafi").ToString), "HH:mm"))
                                    Dim diff As Integer = 0
                                    ' "n" counts whole minutes, so an end time earlier than the
                                    ' start gives a negative duration.
                                    diff = DateDiff("n", dataorain, dataorafi)
                                    eleGuide("eledurata", indiceutile).Value = diff
                                End If

                                ' The loop stops after the twelfth counted row, as only twelve
                                ' slots exist.
                                If (indice = 12) Then
                                    Exit For
                                End If
                            End If
                        Next i
                    End If


                    dats = New DataTable

                    ' Each result row is one scheduled unit. Its sequenza is used both to compute
                    ' its start time and to decide whether it continues the previous unit.
                    sqlSTR = "select modgui, candguide.targa, dataguida, dayguide.durata, cognome, nome, CONCAT(cognome, ' ', nome) as nominativoIstr, dayguide.orainizio, sequenza from dayguide "
                    sqlSTR += "INNER JOIN candguide on dayguide.iddayguide = candguide.dayguide_iddayguide "
                    sqlSTR += "INNER JOIN istruttori on istruttori.idistruttori= dayguide.istruttore_idistruttore "
                    ' Only types A, B and C are read. Sorting by newest date, then ascending
                    ' sequenza, places consecutive units of the same date next to each other,
                    ' which the merge test below relies on.
                    sqlSTR += " where iscritti_cod_ana =  @codana and (modgui='A' or modgui='B' or modgui='C') order by dataguida DESC, sequenza asc "
                    objCommand.CommandText = sqlSTR
                    Using reader As MySqlDataReader = objCommand.ExecuteReader
                        dats.Load(reader)
                    End Using
                    ' duratasejour sums the minutes of the merged grid row being built, and
                    ' rigapartenza holds that row's index in dgGBpro.
                    Dim duratasejour As Integer = 0
                    Dim rigapartenza As Integer = 0
                    i = 0
                    For i = 0 To dats.Rows.Count - 1
                        If i > 0 Then
                            ' A unit is merged into the previous grid row only when date, type and
                            ' plate match and its sequenza is exactly one more. For example, two
                            ' 30-minute units with sequenza 2 and 3 become one 60-minute row,
                            ' while a jump from 3 to 5 opens a new row.
                            If ((CDate(dats.Rows(i)("dataguida").ToString) = CDate(dats.Rows(i - 1)("dataguida").ToString)) And dats.Rows(i)("modgui") = dats.Rows(i - 1)("modgui") And (dats.Rows(i - 1)("sequenza") + 1 = dats.Rows(i)("sequenza")) And dats.Rows(i)("targa").ToString = dats.Rows(i - 1)("targa").ToString) Then
                                duratasejour = CInt(duratasejour + CInt(dats.Rows(i)("durata").ToString))
                                ' Only the duration of the starting row changes; its start time,
                                ' sequenza and instructor stay those of the first unit.
                                dgGBpro("dgGBproDurata", rigapartenza).Value = duratasejour
                            Else
                                'inizio a riempire una nuova riga
                                dgGBpro.Rows.Add()
                                ' The new grid row is the last one, and it becomes the start row
                                ' for any units that follow.
                                indice = dgGBpro.RowCount - 1
                                rigapartenza = indice
                                duratasejour = CInt(dats.Rows(i)("durata").ToString)
                                Dim deb As DateTime = CDate(dats.Rows(i)("orainizio").ToString)
                                ' The start time is orainizio plus durata times sequenza minutes.
                                ' For example, 08:00 with durata 30 and sequenza 2 gives 09:00,
                                ' shown in the current culture's short time pattern.
                                dgGBpro("dgGBproOra", indice).Value = deb.AddMinutes(CDbl(dats.Rows(i)("durata").ToString) * CInt(dats.Rows(i)("sequenza").ToString)).ToShortTimeString.ToString
                                dgGBpro("dgGBproTarga", indice).Value = dats.Rows(i)("targa")
                                dgGBpro("dgGBproModgui", indice).Value = dats.Rows(i)("modgui")
                                dgGBpro("dgGBproData", indice).Value = Format(CDate(dats.Rows(i)("dataguida").ToString), "dd/MM/yyyy")
                                dgGBpro("dgGBproDurata", indice).Value = duratasejour
                                dgGBpro("dgGBproIni", indice).Value = dats.Rows(i)("orainizio")
                                dgGBpro("dgGBproCog", indice).Value = dats.Rows(i)("cognome")
                                dgGBpro("dgGBproNom", indice).Value = dats.Rows(i)("nome")
                                dgGBpro("dgGBproIstr", indice).Value = dats.Rows(i)("nominativoIstr")
                                dgGBpro("dgGBproSeq", indice).Value = dats.Rows(i)("sequenza")
                                If dats.Rows(i)("modgui").ToString = "A" Then
                                    dgGBpro("dgGBpromOD", indice).Value = New Bitmap(My.Resources.notturna)
                                End If
                                If dats.Rows(i)("modgui").ToString = "B" Then
                                    dgGBpro("dgGBpromOD", indice).Value = New Bitmap(My.Resources.extraurbana)
                                End If
                                If dats.Rows(i)("modgui").ToString = "C" Then
                                    dgGBpro("dgGBpromOD", indice).Value = New Bitmap(My.Resources.AUTOSTRADA)
                                End If
                            End If

                        Else
                            ' The first result row always opens a grid row, as there is no earlier
                            ' unit to compare with.
                            dgGBpro.Rows.Add()
                            indice = dgGBpro.RowCount - 1
                            rigapartenza = indice
                            Dim deb As DateTime = CDate(dats.Rows(i)("orainizio").ToString)
                            ' Cells on this branch are addressed with i, which is 0 here, while
                            ' the branch above uses indice.
                            dgGBpro("dgGBproOra", i).Value = deb.AddMinutes(CDbl(dats.Rows(i)("durata").ToString) * CInt(dats.Rows(i)("sequenza").ToString)).ToShortTimeString.ToString
                            dgGBpro("dgGBproTarga", i).Value = dats.Rows(i)("targa")
                            dgGBpro("dgGBproModgui", i).Value = dats.Rows(i)("modgui")
                            dgGBpro("dgGBproData", i).Value = Format(CDate(dats.Rows(i)("dataguida").ToString), "dd/MM/yyyy")
                            ' The duration string is converted implicitly to Integer so that later
                            ' merged units can add to it.
                            duratasejour = dats.Rows(i)("durata").ToString
                            dgGBpro("dgGBproDurata", i).Value = duratasejour
                            dgGBpro("dgGBproIni", i).Value = dats.Rows(i)("orainizio")
                            dgGBpro("dgGBproCog", i).Value = dats.Rows(i)("cognome")
                            dgGBpro("dgGBproNom", i).Value = dats.Rows(i)("nome")
                            dgGBpro("dgGBproIstr", i).Value = dats.Rows(i)("nominativoIstr")
                            dgGBpro("dgGBproSeq", i).Value = dats.Rows(i)("sequenza")
                            If dats.Rows(i)("modgui").ToString = "A" Then
                                dgGBpro("dgGBpromOD", i).Value = New Bitmap(My.Resources.notturna)
                            End If
                            If dats.Rows(i)("modgui").ToString = "B" Then
                                dgGBpro("dgGBpromOD", i).Value = New Bitmap(My.Resources.extraurbana)
                            End If
                            If dats.Rows(i)("modgui").ToString = "C" Then
                                dgGBpro("dgGBpromOD", i).Value = New Bitmap(My.Resources.AUTOSTRADA)
                            End If
                        End If
                    Next i
                    dats.Dispose()
                Catch ex As Exception
                    ' Query errors are kept as text in messag; rows already written into the grids
                    ' remain.
                    messag = "Errore durante la ricerca dei dati iscritto :" & vbLf & ex.Message
                End Try

            End Using
        Catch ex As Exception
            ' For connection failures, the inner exception's message is used when there is one.
            messag = "Errore Connessione Archivi :" & vbLf & If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message)
        End Try

        ' This runs even after an error; with no instructor rows, no items are added.
        For i As Integer = 0 To eleIstrut.RowCount - 1
            eleistruttori.Items.Add(eleIstrut("istrCognome", i).Value.ToString & " " & eleIstrut("istrNome", i).Value.ToString)
            ' Assigning 0 on each pass leaves the blank first entry selected, which the handlers
            ' treat as no instructor.
            eleistruttori.SelectedIndex = 0
        Next i
        ' Selecting index 1 fires SelectedIndexChanged, which copies the plate only if veicolo is
        ' already checked. Checking veicolo afterwards can fire its own handler, which fills Targa
        ' only when it is still empty.
        If eleistruttori.Items.Count = 2 Then '1 guidatore +1 l'opzione vuota
            eleistruttori.SelectedIndex = 1
            istruttore.Checked = True
            veicolo.Checked = True
        End If
        ' Each empty registration field is coloured, and a single empty field is enough to show
        ' the missing-data labels.
        If (Trim(lnreg.Text) = "") Then
            lnreg.BackColor = Color.LightCoral
            llmancanti.Visible = True
            lmancanti.Visible = True
        End If
        If (Trim(lcodaut.Text) = "") Then
            lcodaut.BackColor = Color.LightCoral
            llmancanti.Visible = True
            lmancanti.Visible = True
        End If
        If (Trim(ldatareg.Text) = "") Then
            ldatareg.BackColor = Color.LightCoral
            llmancanti.Visible = True
            lmancanti.Visible = True
        End If
        If (Trim(ldatastatino.Text) = "") Then
            ldatastatino.BackColor = Color.LightCoral
            llmancanti.Visible = True
            lmancanti.Visible = True
        End If
        If (Trim(lstatino.Text) = "") Then
            lstatino.BackColor = Color.LightCoral
            llmancanti.Visible = True
            lmancanti.Visible = True
        End If
        ' Finds the first dAutoscuole row whose codaut equals the candidate code; when none
        ' matches, autoscuolaindex keeps its previous value.
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not frmmenu.dAutoscuole("codaut", i).Value Is Nothing Then
                If frmmenu.dAutoscuole("codaut", i).Value = lcodaut.Text Then
                    autoscuolaindex = i
                    Exit For
                End If
            End If
        Next
        ' ricontaore runs last, after both grids and the instructor selection are in place.
        ricontaore()
    End Sub
    ''' <summary>
    ''' Rebuilds eleGuide as exactly twelve rows: rows 0 to 3 for type A, 4 to 7 for B and 8 to 11
    ''' for C. This is the layout the load loop assumes when it maps progr to a row.
    ''' </summary>
    Private Sub azzerariche()
        Me.eleGuide.RowCount = 0

        eleGuide.Rows().Add(12)
        ' The type text is kept in each cell's Tag, not in its displayed value.
        eleGuide("elemodulo", 0).Tag = "A ('NOTTURNA')"
        eleGuide("elemodulo", 1).Tag = "A ('NOTTURNA')"
        eleGuide("elemodulo", 2).Tag = "A ('NOTTURNA')"
        eleGuide("elemodulo", 3).Tag = "A ('NOTTURNA')"
        eleGuide("elemodulo", 4).Tag = "B ('EXTRAURBANA')"
        eleGuide("elemodulo", 5).Tag = "B ('EXTRAURBANA')"
        eleGuide("elemodulo", 6).Tag = "B ('EXTRAURBANA')"
        eleGuide("elemodulo", 7).Tag = "B ('EXTRAURBANA')"
        eleGuide("elemodulo", 8).Tag = "C ('AUTOSTRADA')"
        eleGuide("elemodulo", 9).Tag = "C ('AUTOSTRADA')"
        eleGuide("elemodulo", 10).Tag = "C ('AUTOSTRADA')"
        eleGuide("elemodulo", 11).Tag = "C ('AUTOSTRADA')"


        ' '0' marks a slot with no stored guiobb row; the load loop overwrites it with idguiobb
        ' when such a row exists.
        eleGuide("idguida", 0).Value = "0"
        eleGuide("idguida", 1).Value = "0"
        eleGuide("idguida", 2).Value = "0"
        eleGuide("idguida", 3).Value = "0"
        eleGuide("idguida", 4).Value = "0"
        eleGuide("idguida", 5).Value = "0"
        eleGuide("idguida", 6).Value = "0"
        eleGuide("idguida", 7).Value = "0"
        eleGuide("idguida", 8).Value = "0"
        eleGuide("idguida", 9).Value = "0"
        eleGuide("idguida", 10).Value = "0"
        eleGuide("idguida", 11).Value = "0"

    End Sub

    ''' <summary>
    ''' Index 0 is the blank entry, so the chosen instructor's data lies in eleIstrut row
    ''' SelectedIndex - 1.
    ''' </summary>
    Private Sub eleistruttori_SelectedIndexChanged(sender As Object, e As EventArgs) Handles eleistruttori.SelectedIndexChanged
        ' Choosing the blank entry clears plate and description. With an instructor chosen but
        ' veicolo unchecked, both fields are left untouched.
        If eleistruttori.SelectedIndex > 0 Then
            If veicolo.Checked Then
                ' A null plate clears both fields, even if the description has a value.
                If (Not IsDBNull(eleIstrut("istrTarga", eleistruttori.SelectedIndex - 1).Value)) Then
                    Targa.Text = eleIstrut("istrTarga", eleistruttori.SelectedIndex - 1).Value
                    If (Not IsDBNull(eleIstrut("istrDescrizione", eleistruttori.SelectedIndex - 1).Value)) Then
                        ldescrveicolo.Text = eleIstrut("istrDescrizione", eleistruttori.SelectedIndex - 1).Value.ToString
                    Else
                        ldescrveicolo.Text = ""
                    End If
                Else
                    ldescrveicolo.Text = ""
                    Targa.Text = ""
                End If
            End If
        Else
            ldescrveicolo.Text = ""
            Targa.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checking veicolo fills the plate from the selected instructor only when Targa is empty, so a
    ''' plate already present is kept. Unchecking changes nothing.
    ''' </summary>
    Private Sub veicolo_CheckedChanged(sender As Object, e As EventArgs) Handles veicolo.CheckedChanged
        If veicolo.Checked Then
            If eleistruttori.SelectedIndex > 0 Then
                If Trim(Targa.Text) = "" Then
                    If (Not IsDBNull(eleIstrut("istrTarga", eleistruttori.SelectedIndex - 1).Value)) Then
                        ' A null description leaves ldescrveicolo as it was, while the plate is
                        ' still filled.
                        If (Not IsDBNull(eleIstrut("istrDescrizione", eleistruttori.SelectedIndex - 1).Value)) Then
                            ldescrveicolo.Text = eleIstrut("istrDescrizione", eleistruttori.SelectedIndex - 1).Value.ToString
                        End If
                        Targa.Text = eleIstrut("istrTarga", eleistruttori.SelectedIndex - 1).Value.ToString
                    End If
                End If
            Else
                ' With no instructor selected, checking veicolo clears both fields.
                Targa.Text = ""
                ldescrveicolo.Text = ""
            End If
        End If
    End Sub

End Class
