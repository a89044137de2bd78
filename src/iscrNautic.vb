' Loads the enrolment form for a nautical licence: it fills the combo boxes from grids held by
' frmmenu and sets default values, then, when codicecandidato holds a nonzero code, loads that
' candidate's saved record. One MySQL command, with its @coda parameter added once, runs three
' queries in turn: the joined personal data, the price lines, and a presence check in iscritnew.
' Values from the record overwrite the defaults, and the ids of the related rows are kept in
' variables. Errors are stored in messag instead of being raised. Because STAEST gets a
' placeholder at index 0, its selection handler reads frmmenu.Desteri one row below the chosen
' index.
Imports MySql.Data.MySqlClient

Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: every list is filled and given a default selection before the saved record is
    ''' read, so that setting Text or SelectedItem from the record can find a matching entry.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Records when the form was opened in iniziata.
        iniziata = Now()

        motRich.SelectedIndex = 0
        catp.SelectedIndex = 0
        tipR.SelectedIndex = 0
        tipP.SelectedIndex = 0
        tipUP.SelectedIndex = 0
        tipUR.SelectedIndex = 0
        catr.SelectedIndex = 0
        ' The access date starts as today's short date.
        dataaccold.MyDate.Text = Date.Now.ToShortDateString
        TIPOISCR.SelectedIndex = 0

        modulo.chiamante = Me
        ' "****" is always item 0 of codautos, ahead of the codes read from the grid, so the real
        ' codes start at index 1.
        codautos.Items.Add("****")
        Cittadi.Text = "ITALIANA"

        ' Grid rows whose codaut cell is Nothing are skipped, so the list can be shorter than the
        ' grid.
        For riga As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", riga).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", riga).Value.ToString)
            End If
        Next
        ' Sets codab to 0 on every entry of tuttelepat before any record is loaded.
        For CIC As Integer = 0 To tuttelepat.Count - 1
            tuttelepat(CIC).codab = 0
        Next

        ' With more than one real code the "****" entry is selected. With exactly one, that code
        ' is selected by default: one grid row gives Items "****" plus the code, so Count is 2 and
        ' index 1 is chosen.
        If codautos.Items.Count > 2 Then
            codautos.SelectedIndex = 0
        Else
            codautos.SelectedIndex = 1
        End If

        SESSO.SelectedIndex = 0

        ' STAEST is filled in the same order as the rows of frmmenu.Desteri, and
        ' STAEST_SelectedIndexChanged depends on that order.
        For I As Integer = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", I).Value.ToString)
        Next

        Dim NX(0 To STAEST.Items.Count - 1) As Object
        STAEST.Items.CopyTo(NX, 0)
        ' The placeholder moves each state down by one place. Desteri row 0 becomes item 1, so the
        ' handler subtracts 1 from SelectedIndex.
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        STAEST.SelectedIndex = 0

        For riga As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            PROVN.Items.Add(frmmenu.Dprovince.Item("sigla", riga).Value)
        Next
        ' The birth-province list is copied into PROVR, so birth and residence provinces offer the
        ' same sigla values in the same order.
        Dim PY(0 To PROVN.Items.Count - 1) As Object
        PROVN.Items.CopyTo(PY, 0)
        PROVR.Items.AddRange(PY)
        PROVR.SelectedIndex = 0
        PROVN.SelectedIndex = 0
        ' Defaults the enrolment date to now. A stored datiscr replaces it further down.
        datiscr.MyDate.Text = Now()
        modulo.chiamante.Name = Me.Name
        ' SEX is cleared, so a record without sess leaves SESSO at its first item.
        SEX = ""
        cmbCausaliCod.SelectedIndex = 0
        ' The saved record is loaded only for a nonzero candidate code. Otherwise the form keeps
        ' the defaults set above.
        If Not Trim(codicecandidato.Text) = 0 Then

            Dim CODA As Long
            CODA = CLng(codicecandidato.Text)
            If Not CODA = 0 Then

                Dim tabisc As New DataTable
                Dim iniziadatab As Date = Now()
                Try
                    Using connessione As New MySqlConnection(strMySqlConn)
                        connessione.Open()
                        commgeca.Connection = connessione
                        commgeca = connessione.CreateCommand
                        ' @coda is added once, and the same command object reuses it for all three
                        ' queries below.
                        commgeca.Parameters.AddWithValue("@coda", CODA)
                        Try
                            Dim sqlquery As String
                            ' LEFT JOINs return the iscritti row even when a related table has no
                            ' row for it, and those columns then come back as DBNull. If a related
                            ' table holds several rows for the candidate, several result rows come
                            ' back, and only row 0 is read below.
                            sqlquery = "select cogn,nom,diacri,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,foto,firma,"
                            sqlquery &= "topo,indi,nciv,cittar,provr,capr,patapp,tipoiscrn,rich,datiscr,codautos,priv1,priv2,patrich,categpat,cambio,anoes,npatposs,emisspat,scadpat,idpatposs,luogopat,"
                            sqlquery &= "txtnote,idnota, ubi1,tel1,ubi2,tel2,email,iddocum,tipdoc,ndocum,emiss,scadenza,luogo from iscritti "
                            sqlquery &= "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                            sqlquery &= "LEFT JOIN documenti on iscritti.cod_ana = documenti.iscritti_cod_ana "
                            sqlquery &= "LEFT JOIN patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana "
                            sqlquery &= "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                            sqlquery &= "LEFT JOIN note on iscritti.cod_ana = note.iscritti_cod_ana "
                            sqlquery &= "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = @coda"

                            tabisc = New DataTable
                            commgeca.CommandText = sqlquery
                            Using reader As MySqlDataReader = commgeca.ExecuteReader
                                tabisc.Load(reader)
                            End Using

                            ' When no row matches, every field keeps its default, but the price
                            ' and archive queries still run.
                            If tabisc.Rows.Count > 0 Then
                                ' A non-empty diacri only ever checks the box. It never unchecks
                                ' it.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("diacri").ToString) Then
                                    diacritico.Checked = True
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cogn").ToString) Then
                                    cog.Text = tabisc.Rows(0).Item("cogn").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("nom").ToString) Then
                                    Nom.Text = tabisc.Rows(0).Item("nom").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("datan").ToString) Then
                                    ' Dates are put into the date controls as dd/MM/yyyy text.
                                    datn.MyDate.Text = Format(tabisc.Rows(0).Item("datan"), "dd/MM/yyyy")
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cittan").ToString) Then
                                    Locn.Text = tabisc.Rows(0).Item("cittan").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("provn").ToString) Then
                                    PROVN.Text = tabisc.Rows(0).Item("provn").ToString
                                End If


                                ' Setting STAEST.Text to a listed state selects it, which raises
                                ' STAEST_SelectedIndexChanged. That handler may write SiglaEst, so
                                ' the stored stat is applied after it and takes precedence.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("statoesteso").ToString) Then
                                    STAEST.Text = tabisc.Rows(0).Item("statoesteso").ToString

                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cittae").ToString) Then
                                    Loce.Text = tabisc.Rows(0).Item("cittae").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("stat").ToString) Then
                                    SiglaEst.Text = tabisc.Rows(0).Item("stat").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("sess").ToString) Then
                                    SEX = tabisc.Rows(0).Item("sess").ToString
                                End If
                                ' Only "M" and "F" are mapped, to UOMO and DONNA. Any other value
                                ' leaves SESSO at index 0.
                                If SEX = "M" Then
                                    SESSO.SelectedItem = "UOMO"
                                End If
                                If SEX = "F" Then
                                    SESSO.SelectedItem = "DONNA"
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("codfis").ToString) Then
                                    Codf.Text = tabisc.Rows(0).Item("codfis").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("indi").ToString) Then
                                    Indr.Text = tabisc.Rows(0).Item("indi").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cittar").ToString) Then
                                    Locr.Text = tabisc.Rows(0).Item("cittar").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("capr").ToString) Then
                                    Capr.Text = tabisc.Rows(0).Item("capr").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("provr").ToString) Then
                                    PROVR.Text = tabisc.Rows(0).Item("provr").ToString
                                End If
                                ' Unlike the other fields, an empty cittadinanza clears the
                                ' "ITALIANA" default set at load, so a stored record never shows a
                                ' citizenship it lacks.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cittadinanza").ToString) Then
                                    Cittadi.Text = tabisc.Rows(0).Item("cittadinanza").ToString
                                Else
                                    Cittadi.Text = ""
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("topo").ToString) Then
                                    Topr.Text = tabisc.Rows(0).Item("topo").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("nciv").ToString) Then
                                    NCIVR.Text = tabisc.Rows(0).Item("nciv").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("tel1").ToString) Then
                                    Ntel1.Text = tabisc.Rows(0).Item("tel1").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("tel2").ToString) Then
                                    Ntel2.Text = tabisc.Rows(0).Item("tel2").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("ubi1").ToString) Then
                                    Dtel1.Text = tabisc.Rows(0).Item("ubi1").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("ubi2").ToString) Then
                                    Dtel2.Text = tabisc.Rows(0).Item("ubi2").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("datiscr").ToString) Then
                                    datiscr.MyDate.Text = Format(tabisc.Rows(0).Item("datiscr"), "dd/MM/yyyy")
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("email").ToString) Then
                                    INDIEMAIL.Text = tabisc.Rows(0).Item("email").ToString
                                    ' Keeps the trimmed address as loaded in emailprima.
                                    emailprima = INDIEMAIL.Text.Trim
                                End If

                                ' rich holds a one-letter code: C for CONSEGUIMENTO, R for
                                ' RINNOVO, D for DUPLICATO. Other letters leave motRich at its
                                ' default.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("rich").ToString) Then
                                    If tabisc.Rows(0).Item("rich").ToString = "C" Then
                                        motRich.SelectedItem = "CONSEGUIMENTO"
                                    End If
                                    If tabisc.Rows(0).Item("rich").ToString = "R" Then
                                        motRich.SelectedItem = "RINNOVO"
                                    End If
                                    If tabisc.Rows(0).Item("rich").ToString = "D" Then
                                        motRich.SelectedItem = "DUPLICATO"
                                    End If

                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("patrich").ToString) Then
                                    ' The stored category letter is prefixed to match the list
                                    ' text. For example "B " becomes "CATEGORIA B".
                                    catr.SelectedItem = "CATEGORIA " & tabisc.Rows(0).Item("patrich").ToString.Trim
                                End If
                                ' cambio holds E for ENTRO 12 MIGLIA or S for SENZA LIMITI, and
                                ' anoes below holds S for SOLO MOTORE or M for MOTORE E VELA.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("cambio").ToString) Then

                                    If tabisc.Rows(0).Item("cambio").ToString = "E" Then
                                        tipR.SelectedItem = "ENTRO 12 MIGLIA"
                                    End If
                                    If tabisc.Rows(0).Item("cambio").ToString = "S" Then
                                        tipR.SelectedItem = "SENZA LIMITI"
                                    End If
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("anoes").ToString) Then
                                    If tabisc.Rows(0).Item("anoes").ToString = "S" Then
                                        tipUR.SelectedItem = "SOLO MOTORE"
                                    End If
                                    If tabisc.Rows(0).Item("anoes").ToString = "M" Then
                                        tipUR.SelectedItem = "MOTORE E VELA"
                                    End If
                                End If


                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("patapp").ToString) Then
                                    patApp.Text = tabisc.Rows(0).Item("patapp").ToString.Trim
                                End If
                                ' These licence columns are tested with IsDBNull or with ToString
                                ' = "". DBNull.ToString gives an empty string, so both tests skip
                                ' a missing value.
                                If Not IsDBNull(tabisc.Rows(0).Item("npatposs")) Then
                                    npatpossn.Text = tabisc.Rows(0).Item("npatposs").ToString
                                End If
                                If Not tabisc.Rows(0).Item("emisspat").ToString = "" Then
                                    emissn.MyDate.Text = Format(tabisc.Rows(0).Item("emisspat"), "dd/MM/yyyy")
                                End If
                                If Not tabisc.Rows(0).Item("scadpat").ToString = "" Then
                                    scadn.MyDate.Text = Format(tabisc.Rows(0).Item("scadpat"), "dd/MM/yyyy")
                                End If
                                If Not IsDBNull(tabisc.Rows(0).Item("luogopat")) Then
                                    luogon.Text = tabisc.Rows(0).Item("luogopat").ToString
                                End If

                                If Not IsDBNull(tabisc.Rows(0).Item("idpatposs")) Then
                                    ' The id of the held-licence row is kept in nIdPatenti.
                                    nIdPatenti = tabisc.Rows(0).Item("idpatposs")
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("categpat").ToString) Then
                                    ' categpat packs three characters: the category letter, then E
                                    ' or S for the range, then S or M for the propulsion. For
                                    ' example "AEM" selects "CATEGORIA A", "ENTRO 12 MIGLIA" and
                                    ' "MOTORE E VELA". A value shorter than three characters makes
                                    ' Substring throw, which jumps to the inner Catch and skips
                                    ' every field after this one.
                                    catp.SelectedItem = "CATEGORIA " & tabisc.Rows(0).Item("categpat").ToString.Substring(0, 1)
                                    If tabisc.Rows(0).Item("categpat").ToString.Substring(1, 1) = "E" Then
                                        tipP.SelectedItem = "ENTRO 12 MIGLIA"
                                    End If
                                    If tabisc.Rows(0).Item("categpat").ToString.Substring(1, 1) = "S" Then
                                        tipP.SelectedItem = "SENZA LIMITI"
                                    End If
                                    If tabisc.Rows(0).Item("categpat").ToString.Substring(2, 1) = "S" Then
                                        tipUP.SelectedItem = "SOLO MOTORE"

                                    End If
                                    If tabisc.Rows(0).Item("categpat").ToString.Substring(2, 1) = "M" Then
                                        tipUP.SelectedItem = "MOTORE E VELA"
                                    End If

                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("ndocum").ToString) Then
                                    Ndoc.Text = tabisc.Rows(0).Item("ndocum").ToString
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("tipdoc").ToString) Then
                                    ' tipdoc is stored as the index into the document-type list,
                                    ' not as its text.
                                    tipdoc.SelectedIndex = CInt(tabisc.Rows(0).Item("tipdoc"))
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("emiss").ToString) Then
                                    rildoc.MyDate.Text = Format(tabisc.Rows(0).Item("emiss"), "dd/MM/yyyy")
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("scadenza").ToString) Then
                                    scaddoc.MyDate.Text = Format(tabisc.Rows(0).Item("scadenza"), "dd/MM/yyyy")
                                End If

                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("luogo").ToString) Then
                                    luogodoc.Text = tabisc.Rows(0).Item("luogo").ToString
                                End If

                                If Not IsDBNull(tabisc.Rows(0).Item("iddocum")) Then
                                    ' The id of the document row is kept in nIddocum.
                                    nIddocum = tabisc.Rows(0).Item("iddocum")
                                End If

                                ' SelectedItem is set to the stored code, which is present when
                                ' that code was among those loaded from frmmenu.dAutoscuole.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("codautos").ToString) Then
                                    codautos.SelectedItem = tabisc.Rows(0).Item("codautos").ToString
                                End If
                                ' priv1 and priv2 hold "SI" or "NO" and check the matching box of
                                ' each pair. Other values check neither box.
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("priv1").ToString) Then
                                    If tabisc.Rows(0).Item("priv1").ToString = "SI" Then
                                        privCb1ok.Checked = True
                                    End If
                                    If tabisc.Rows(0).Item("priv1").ToString = "NO" Then
                                        privCb1no.Checked = True
                                    End If
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("priv2").ToString) Then
                                    If tabisc.Rows(0).Item("priv2").ToString = "SI" Then
                                        privCb2ok.Checked = True
                                    End If
                                    If tabisc.Rows(0).Item("priv2").ToString = "NO" Then
                                        privCb2no.Checked = True
                                    End If
                                End If
                                If Not IsDBNullOrEmpty(tabisc.Rows(0).Item("txtnote").ToString) Then
                                    txtNote.Text = tabisc.Rows(0).Item("txtnote").ToString
                                End If
                                ' The note button turns green whenever note text is present, so a
                                ' note shows without opening it.
                                If Not txtNote.Text.Trim = "" Then
                                    btmNote.BackColor = Color.Chartreuse
                                End If
                                If Not IsDBNull(tabisc.Rows(0).Item("idnota")) Then
                                    ' The id of the note row is kept in nIdnota.
                                    nIdnota = tabisc.Rows(0).Item("idnota")
                                End If
                                ' Photo and signature are stored as binary columns and turned into
                                ' images. The placeholder label is hidden only when an image
                                ' exists.
                                If Not IsDBNull(tabisc.Rows(0).Item("foto")) Then
                                    foto.Image = GetImageFromByteArray(tabisc.Rows(0).Item("foto"))
                                    Label49.Visible = False
                                End If
                                If Not IsDBNull(tabisc.Rows(0).Item("firma")) Then
                                    firma.Image = GetImageFromByteArray(tabisc.Rows(0).Item("firma"))
                                    Label50.Visible = False
                                End If

                            End If

                            ' The same command and @coda parameter are reused, and a fresh
                            ' DataTable receives the price lines.
                            commgeca.CommandText = "Select * from newprezzi where iscritti_cod_ana = @coda"
                            tabisc.Dispose()

                            tabisc = New DataTable
                            Using reader As MySqlDataReader = commgeca.ExecuteReader
                                tabisc.Load(reader)
                            End Using
                            For riga As Integer = 0 To tabisc.Rows.Count - 1

                                ' A line with coddett "EV" fills the single variation fields
                                ' instead of the grid. If several EV lines exist, the last one
                                ' read wins. CDbl followed by "C" shows the amount as currency in
                                ' the current culture.
                                If tabisc.Rows(riga).Item("coddett").ToString = "EV" Then

                                    cost11.Text = CDbl(tabisc.Rows(riga).Item("importo").ToString).ToString("C")
                                    moti11.Text = tabisc.Rows(riga).Item("descr").ToString
                                    txtidvariaz.Text = tabisc.Rows(riga).Item("idnewprezzi").ToString
                                Else
                                    ' Each other line adds a grid row and fills its last row.
                                    ' idnewprezzi is written to dgIdDett unconditionally so that
                                    ' every row carries its id.
                                    dgPrezzi.Rows.Add()
                                    If Not IsDBNull(tabisc.Rows(riga).Item("descr")) Then dgPrezzi.Item("dgDescr", dgPrezzi.RowCount - 1).Value = tabisc.Rows(riga).Item("descr")
                                    If Not IsDBNull(tabisc.Rows(riga).Item("importo")) Then dgPrezzi.Item("dgImp", dgPrezzi.RowCount - 1).Value = tabisc.Rows(riga).Item("importo")
                                    If Not IsDBNull(tabisc.Rows(riga).Item("coddett")) Then dgPrezzi.Item("dgMulti", dgPrezzi.RowCount - 1).Value = tabisc.Rows(riga).Item("coddett")
                                    If Not IsDBNull(tabisc.Rows(riga).Item("escl")) Then dgPrezzi.Item("dgCompr", dgPrezzi.RowCount - 1).Value = tabisc.Rows(riga).Item("escl")
                                    dgPrezzi.Item("dgIdDett", dgPrezzi.RowCount - 1).Value = tabisc.Rows(riga).Item("idnewprezzi")
                                End If
                            Next

                            tabisc.Dispose()
                            ' iscrarchiviato is True exactly when the candidate has no row in
                            ' iscritnew. Only the presence of a row is checked.
                            commgeca.CommandText = "select iscritti_cod_ana from iscritnew WHERE iscritti_cod_ana = @coda"
                            Using reader As MySqlDataReader = commgeca.ExecuteReader
                                If reader.HasRows Then
                                    iscrarchiviato = False
                                Else
                                    iscrarchiviato = True
                                End If
                            End Using


                        Catch ex As Exception
                            ' Any failure while reading stops the remaining assignments, and the
                            ' message is kept in messag. Fields filled before the failure keep
                            ' their values.
                            messag = "Errore durante il caricamentodei dati :" & ChrW(10) & ex.Message
                        End Try
                        tabisc.Dispose()
                    End Using

                Catch ex As Exception
                    ' Connection failures are stored the same way, with a different prefix.
                    messag = "Errore Connessione Archivi :" & ChrW(10) & ex.Message

                End Try
                commgeca.Dispose()
                ' domanda is cleared after loading, which also undoes the True set when STAEST is
                ' filled programmatically.
                domanda = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting a birth state marks the form as changed. The foreign fields are written only when
    ''' no birth city is entered in Locn.
    ''' </summary>
    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        If Trim(Locn.Text) = "" Then
            ' A foreign birth has no Italian province, so PROVN goes back to its first entry.
            PROVN.SelectedIndex = 0
            ' Choosing the placeholder clears the state code and CODCODF and returns.
            If STAEST.SelectedIndex = 0 Then
                SiglaEst.Text = ""
                CODCODF.Text = ""
                Exit Sub
            End If
            ' The offset undoes the placeholder insert. For example, SelectedIndex 5 reads Desteri
            ' row 4, its sigla into SiglaEst and its codf into CODCODF.
            SiglaEst.Text = frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString
            CODCODF.Text = frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString
        End If
    End Sub


End Class
