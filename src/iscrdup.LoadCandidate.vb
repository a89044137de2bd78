Imports MySql.Data.MySqlClient

Partial Public Class iscrdup
    Inherits Form

    ''' <summary>
    ''' Runs in two phases. It first builds the control lists that map licence categories and
    ''' prescription slots to indexes and puts every combo on a default; then, unless the form was
    ''' opened from the detail view or the candidate code is 0, it reads the stored candidate
    ''' through one shared connection and command, one query at a time, copying each non-null column
    ''' into its control. Database failures are kept in messag rather than raised, and domanda ends
    ''' False only on this full path.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Records when the screen was opened.
        iniziata = Now
        ' The eight prescription combos in slot order: slot t here receives row t of presctecn at
        ' the end of the load. The lists are appended to, not cleared, so they stay correct only
        ' while Load runs once per form instance.
        matrprestecn.Add(PRESTEC1)
        matrprestecn.Add(PRESTEC2)
        matrprestecn.Add(PRESTEC3)
        matrprestecn.Add(PRESTEC4)
        matrprestecn.Add(PRESTEC5)
        matrprestecn.Add(PRESTEC6)
        matrprestecn.Add(PRESTEC7)
        matrprestecn.Add(PRESTEC8)
        ' Reset on every load.
        mostrato = False
        ' Annotation combos are sorted into one list per category by the end of their name. A name
        ' ending in A1 ends in 1, not A, so the one-letter tests never catch a two-letter
        ' category, and C1E ends in 1E, not CE. Any other combo in the panel whose name ends in A,
        ' B, C or D would still join those lists. Each list needs five combos, in tab order, for
        ' the annotations read later.
        For Each ai As ComboBox In PanAbilit.Controls.OfType(Of ComboBox)().OrderBy(Function(b) b.TabIndex)
            If Strings.Right(ai.Name, 2) = "AM" Then matrannAM.Add(ai)
            If Strings.Right(ai.Name, 2) = "A1" Then matrannA1.Add(ai)
            If Strings.Right(ai.Name, 2) = "A2" Then matrannA2.Add(ai)
            If Strings.Right(ai.Name, 1) = "A" Then matrannA.Add(ai)
            If Strings.Right(ai.Name, 2) = "B1" Then matrannB1.Add(ai)
            If Strings.Right(ai.Name, 1) = "B" Then matrannB.Add(ai)
            If Strings.Right(ai.Name, 2) = "C1" Then matrannC1.Add(ai)
            If Strings.Right(ai.Name, 1) = "C" Then matrannC.Add(ai)
            If Strings.Right(ai.Name, 2) = "D1" Then matrannD1.Add(ai)
            If Strings.Right(ai.Name, 1) = "D" Then matrannD.Add(ai)
            If Strings.Right(ai.Name, 2) = "BE" Then matrannBE.Add(ai)
            If Strings.Right(ai.Name, 3) = "C1E" Then matrannC1E.Add(ai)
            If Strings.Right(ai.Name, 2) = "CE" Then matrannCE.Add(ai)
            If Strings.Right(ai.Name, 3) = "D1E" Then matrannD1E.Add(ai)
            If Strings.Right(ai.Name, 2) = "DE" Then matrannDE.Add(ai)
        Next
        ' Date boxes in the fixed category order AM, A1, A2, A, B1, B, C1, C, D1, D, BE, C1E, CE,
        ' D1E, DE, which gives the index K used when the abilitazioni rows are read: C1E, for
        ' example, is position 11 in every list.
        matrPatPData.Add(dataAM)
        matrPatPData.Add(dataA1)
        matrPatPData.Add(dataA2)
        matrPatPData.Add(dataA)
        matrPatPData.Add(dataB1)
        matrPatPData.Add(dataB)
        matrPatPData.Add(dataC1)
        matrPatPData.Add(dataC)
        matrPatPData.Add(dataD1)
        matrPatPData.Add(dataD)
        matrPatPData.Add(dataBE)
        matrPatPData.Add(dataC1E)
        matrPatPData.Add(dataCE)
        matrPatPData.Add(dataD1E)
        matrPatPData.Add(dataDE)
        ' matrANN holds the fifteen suffix lists in the same order, so matrANN(K)(n) is annotation
        ' n+1 of category K.
        matrANN.Add(matrannAM)
        matrANN.Add(matrannA1)
        matrANN.Add(matrannA2)
        matrANN.Add(matrannA)
        matrANN.Add(matrannB1)
        matrANN.Add(matrannB)
        matrANN.Add(matrannC1)
        matrANN.Add(matrannC)
        matrANN.Add(matrannD1)
        matrANN.Add(matrannD)
        matrANN.Add(matrannBE)
        matrANN.Add(matrannC1E)
        matrANN.Add(matrannCE)
        matrANN.Add(matrannD1E)
        matrANN.Add(matrannDE)
        ' One prescription id per slot. 0 means the slot has no stored prescription.
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        ' Checkboxes are split by name prefix and ordered by TabIndex, so their tab order must
        ' follow the same category order. Every checkbox in PanAbilit needs a name of at least
        ' three characters, or Substring throws.
        For Each lp As Control In PanAbilit.Controls.OfType(Of CheckBox)().OrderBy(Function(b) b.TabIndex)
            ' The three lists are indexed by the same K as the dates, so each must end up with
            ' fifteen boxes in category order; a box whose prefix is none of the three joins no
            ' list.
            If lp.Name.ToString.Substring(0, 3) = "CBr" Then matrPatR.Add(lp)
            If lp.Name.ToString.Substring(0, 3) = "CBp" Then matrPatP.Add(lp)
            If lp.Name.ToString.Substring(0, 3) = "CBe" Then matrPatE.Add(lp)
        Next
        ' Every annotation combo starts on its first item, so each one needs at least one item.
        For qr = 0 To matrANN.Count - 1
            ' Every combo of every category is set to its first item, the state a category with no
            ' stored row keeps.
            For ay = 0 To matrANN(qr).Count - 1
                matrANN(qr)(ay).SelectedIndex = 0
            Next
        Next
        ' The date defaults to today until a stored value replaces it.
        dataaccold.MyDate.Text = Now.ToShortDateString
        chiamante = Me
        ' "****" sits at index 0, so each school in codautos is one position after its row in
        ' dAutoscuole.
        codautos.Items.Add("****")
        ' Default for a new registration; a stored candidate overwrites it, and clears it when the
        ' stored citizenship is empty.
        Cittadi.Text = "ITALIANA"
        ' A row with a Nothing code is skipped, so the one-position offset between codautos and
        ' dAutoscuole holds only while no such row comes before a listed school.
        For i = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", i).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
                cmCodautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
            End If
        Next
        ' Clears the stored ability ids so a category with no row in abilitazioni stays at 0.
        For i = 0 To tuttelepat.Count - 1
            tuttelepat(i).codab = 0
        Next
        ' Default selections are set before loading, so a missing column leaves the combo on its
        ' first item.
        cbExtraTime.SelectedIndex = 0 : cbReazione.SelectedIndex = 0
        ' The prescription combos start on their first item and slots with no stored row stay
        ' there; every combo given index 0 in this block needs at least one item.
        PRESTEC1.SelectedIndex = 0 : PRESTEC2.SelectedIndex = 0
        PRESTEC3.SelectedIndex = 0 : PRESTEC4.SelectedIndex = 0
        PRESTEC5.SelectedIndex = 0 : PRESTEC6.SelectedIndex = 0
        PRESTEC7.SelectedIndex = 0 : PRESTEC8.SelectedIndex = 0
        patCerMed.SelectedIndex = 0
        tipdoc.SelectedIndex = 0 : TIPPAG.SelectedIndex = 0
        tipcqcrich.SelectedIndex = 0 : tipcorso.SelectedIndex = 0
        tipoiscr.SelectedIndex = 0 : TIPOISCRSIGLE.SelectedIndex = 0
        SESSO.SelectedIndex = 0 : cbModulo.SelectedIndex = 0
        cbdecreto.SelectedIndex = 0
        ' Unlike the school loop there is no Nothing check, so every row read here needs a
        ' statoestero value.
        For i = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", i).Value.ToString)
        Next
        ' The country list is copied before the prompt is inserted, so StaestC gets the countries
        ' without the selection prompt.
        Dim EST(STAEST.Items.Count - 1) As Object
        STAEST.Items.CopyTo(EST, 0)
        ' AddRange adds the same item objects, so StaestC lists the countries in the order Desteri
        ' gives them.
        StaestC.Items.AddRange(EST)
        ' The prompt goes in at index 0, shifting every country down by one in STAEST only.
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        ' After the insert, index 0 of STAEST is the prompt, while index 0 of StaestC is the first
        ' country, so StaestC needs at least one country.
        STAEST.SelectedIndex = 0
        StaestC.SelectedIndex = 0

        For i = 0 To frmmenu.Dprovince.RowCount - 1
            ' The raw cell value is added without ToString, so the province items keep the type
            ' the table holds.
            PROVN.Items.Add(frmmenu.Dprovince.Item("sigla", i).Value)
        Next
        ' All province combos share the same list of codes, with no placeholder, so index 0 is the
        ' first province.
        Dim PROV(PROVN.Items.Count - 1) As Object
        ' Same sizing rule as the country copy; the copied objects are then added to every
        ' province combo.
        PROVN.Items.CopyTo(PROV, 0)
        PROVR.Items.AddRange(PROV) : ProvSped.Items.AddRange(PROV)
        provv.Items.AddRange(PROV) : provv.SelectedIndex = 0
        provcorso.Items.AddRange(PROV) : provcorso.SelectedIndex = 0
        PROVR.SelectedIndex = 0 : PROVN.SelectedIndex = 0
        ProvSped.SelectedIndex = 0
        ' Defaults to the current date until a stored registration date replaces it.
        datiscr.MyDate.Text = Now
        chiamante.Name = Me.Name
        ' Taken before the record is loaded, so it holds the default document type index.
        Itipdoc = tipdoc.SelectedIndex
        ' Cleared so the sex combo keeps its default when the stored row has no sex.
        SEX = ""
        ' The request status combos start on their first item too; stored status texts move them
        ' later.
        cmStatorichCod.SelectedIndex = 0 : cmStatorich.SelectedIndex = 0
        statorichiesta.SelectedIndex = 0 : statorichiestacod.SelectedIndex = 0
        cmbRiclass.SelectedIndex = 0 : cmPagam.SelectedIndex = 0
        ' Labels are set once here for the defaults and again at the end of a full load, after the
        ' stored values are in place.
        etichette("DP")
        ' With only one school, the list holds the placeholder plus that school, and the school is
        ' selected directly. With more than one, the placeholder is shown.
        If codautos.Items.Count > 2 Then codautos.SelectedIndex = 0 Else codautos.SelectedIndex = 1
        If cmCodautos.Items.Count > 2 Then cmCodautos.SelectedIndex = 0 Else cmCodautos.SelectedIndex = 1
        cmbCausaliCod.SelectedIndex = 0
        ' The delivery option a new or unset record shows; a stored rscelta may move it.
        spedpat2.Checked = True
        ' Opened from the detail view: dettaglio.associa runs, transmission is disabled and
        ' domanda stays True, so closing always asks. The early exit skips the database load and
        ' the final focus and label calls.
        If Not IsNothing(Owner) Then
            If Owner.Name = "dettaglio" Then
                dettaglio.associa()

                btmTrasm.Enabled = False

                domanda = True
                Exit Sub
            End If
        End If

        ' The text must be numeric, because comparing it with 0 converts it to a number; "0" or
        ' "00" ends here with the empty form.
        If Trim(codicecandidato.Text) = 0 Then
            Exit Sub
        End If

        ' Converting to Long rounds, so text "0.4" passes the test above (0.4 is not 0) yet gives
        ' Ctr 0, which the next check catches. Ctr is the key concatenated into every query below.
        Dim Ctr As Long = codicecandidato.Text
        ' A code of 0 means there is no stored candidate to load, so the form stays empty.
        If Ctr = 0 Then
            Exit Sub
        End If

        ' One DataTable variable is reused: each query disposes the previous table and loads a new
        ' one.
        Dim mytable As New DataTable
        Try
            ' The Using block closes the connection even when the inner Catch has handled an
            ' error.
            Using dbX As New MySqlConnection(strMySqlConn)
                dbX.Open()
                ' commgeca is a form-level command; it carries every query below on this
                ' connection and is disposed after the outer Try.
                commgeca = dbX.CreateCommand
                commgeca.Connection = dbX
                Try
                    Dim qry As String
                    ' One wide query brings the candidate and all its side tables back in a single
                    ' row set.
                    qry = "select cogn,nom,diacri,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,"
                    qry += "topo,indi,nciv,cittar,provr,capr,tipoiscrn,datiscr,codautos,priv1,priv2,idpatposs,npatposs,emisspat,scadpat,foto,firma,"
                    qry += "protocollo,stato,"
                    qry += "ncqccard,nreg,datareg,mctc,idrecapitipat,rscelta,rtopo, rindi,rnciv,rlocalita,rprov,rcap,datains,datapre,datavar,dataapp,"
                    qry += "idvisite,datvis,codmed,protmed,note,newscad,extratime,reaz,eliam,elia,espgui,espagam,datpagopa,tippag,aire,"
                    ' The second item of the list, not the selection, picks the column set: a list
                    ' whose item 1 contains CONV reads the foreign licence columns, otherwise the
                    ' course columns. The list must have at least two items, and the columns read
                    ' later under the CONV test of the selected type must be among those chosen
                    ' here.
                    If InStr(tipoiscr.Items(1).ToString, "CONV") <> 0 Then qry += "idpatest,npateste,statopatest,scadeste," Else qry += "provcorso,dafincorso,autcorso,tipocorso,tipocqc,cmodulo,cdecreto,dcomun,diniz,"
                    qry += "protrecu,codrecu,luogopat,iddocum,tipdoc,ndocum,emiss,scadenza,luogo,idnota,txtnote, ubi1,tel1,ubi2,tel2,email from iscritti "
                    ' LEFT JOIN keeps the candidate row even when a side table has no row for it;
                    ' those columns then come back null, which is why most reads below test for
                    ' DBNull.
                    qry += "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                    qry += "LEFT JOIN documenti on iscritti.cod_ana = documenti.iscritti_cod_ana "
                    qry += "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                    qry += "LEFT JOIN patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana "
                    qry += "LEFT JOIN note on iscritti.cod_ana = note.iscritti_cod_ana "
                    qry += "LEFT JOIN visite on visite.iscritti_cod_ana = iscritti.cod_ana "
                    ' The patentiest join is added under the same test as its columns, so the two
                    ' always agree.
                    If InStr(tipoiscr.Items(1).ToString, "CONV") <> 0 Then qry += "LEFT JOIN patentiest on iscritti.cod_ana = patentiest.iscritti_cod_ana "
                    qry += "LEFT JOIN recapitipat on iscritti.cod_ana = recapitipat.iscritti_cod_ana "
                    qry += "LEFT JOIN duplicati on iscritti.cod_ana = duplicati.iscritti_cod_ana "
                    qry += "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = " & Ctr

                    mytable = New DataTable
                    commgeca.CommandText = qry
                    Using myreader As MySqlDataReader = commgeca.ExecuteReader
                        ' Load reads the whole result before the reader is closed.
                        mytable.Load(myreader)
                    End Using
                    ' Each LEFT JOIN can return several rows for one candidate. Only the first row
                    ' is read.
                    If mytable.Rows.Count > 0 Then
                        ' Any stored diacritic text turns the option on.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("diacri").ToString) Then diacritico.Checked = True
                        ' The visit id is kept in a field; it is left unchanged when there is no
                        ' joined visit row.
                        If Not IsDBNull(mytable.Rows(0)("idvisite")) Then nIdvisita = mytable.Rows(0)("idvisite")

                        ' Only "S" checks the box.
                        If Not IsDBNull(mytable.Rows(0)("aire")) Then If mytable.Rows(0)("aire").ToString = "S" Then aire.Checked = True

                        ' DBNull.ToString gives an empty string, so this test skips nulls as well
                        ' as empty values.
                        If mytable.Rows(0)("datvis").ToString <> "" Then datvis.MyDate.Text = Format(mytable.Rows(0)("datvis"), "dd/MM/yyyy")
                        ' The doctor code is copied as text; a null keeps whatever the box held.
                        If Not IsDBNull(mytable.Rows(0)("codmed")) Then codmed.Text = mytable.Rows(0)("codmed").ToString
                        ' A flag is set only when non-null and true, so a false or null value
                        ' leaves it unchecked.
                        If Not IsDBNull(mytable.Rows(0)("eliam")) AndAlso mytable.Rows(0)("eliam") Then cbElimAM.Checked = True
                        If Not IsDBNull(mytable.Rows(0)("elia")) AndAlso mytable.Rows(0)("elia") Then cbElimA.Checked = True
                        If Not IsDBNull(mytable.Rows(0)("espgui")) AndAlso mytable.Rows(0)("espgui") Then cbObbEG.Checked = True
                        ' With reaz or extratime true the combo shows SI; otherwise it keeps the
                        ' first item set before loading.
                        If Not IsDBNull(mytable.Rows(0)("reaz")) AndAlso mytable.Rows(0)("reaz") Then cbReazione.SelectedItem = "SI"
                        If Not IsDBNull(mytable.Rows(0)("extratime")) AndAlso mytable.Rows(0)("extratime") Then cbExtraTime.SelectedItem = "SI"
                        ' The certmedico query further down may overwrite this with its own
                        ' protocol, which it reads later.
                        If Not IsDBNull(mytable.Rows(0)("protmed")) Then protmedico.Text = mytable.Rows(0)("protmed")
                        If Not IsDBNull(mytable.Rows(0)("newscad")) Then newscad.MyDate.Text = Format(CDate(mytable.Rows(0)("newscad")), "dd/MM/yyyy")
                        If Not IsDBNull(mytable.Rows(0)("note")) Then noteSani.Text = mytable.Rows(0)("note").ToString
                        '----------------------- dati anagrafici
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("cogn").ToString) Then
                            cog.Text = mytable.Rows(0)("cogn").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("nom").ToString) Then
                            Nom.Text = mytable.Rows(0)("nom").ToString
                        End If
                        ' Dates are written as day/month/year text into the masked date boxes.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("datan").ToString) Then
                            datn.MyDate.Text = Format(mytable.Rows(0)("datan"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("cittan").ToString) Then
                            Locn.Text = mytable.Rows(0)("cittan").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("provn").ToString) Then
                            PROVN.Text = mytable.Rows(0)("provn").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("statoesteso").ToString) Then
                            ' The stored country name replaces the prompt; an empty name leaves
                            ' the prompt shown.
                            STAEST.Text = mytable.Rows(0)("statoesteso").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("cittae").ToString) Then
                            Loce.Text = mytable.Rows(0)("cittae").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("stat").ToString) Then
                            SiglaEst.Text = mytable.Rows(0)("stat").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("sess").ToString) Then
                            SEX = mytable.Rows(0)("sess").ToString
                        End If
                        ' Values other than "M" or "F" leave SESSO on its default first item.
                        If SEX = "M" Then SESSO.SelectedItem = "UOMO"
                        If SEX = "F" Then SESSO.SelectedItem = "DONNA"
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("codfis").ToString) Then
                            Codf.Text = mytable.Rows(0)("codfis").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("indi").ToString) Then
                            Indr.Text = mytable.Rows(0)("indi").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("cittar").ToString) Then
                            Locr.Text = mytable.Rows(0)("cittar").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("capr").ToString) Then
                            Capr.Text = mytable.Rows(0)("capr").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("provr").ToString) Then
                            PROVR.Text = mytable.Rows(0)("provr").ToString
                        End If
                        ' Unlike the other fields, citizenship is cleared when the stored value is
                        ' empty, replacing the ITALIANA default.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("cittadinanza").ToString) Then
                            Cittadi.Text = mytable.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("topo").ToString) Then
                            Topr.Text = mytable.Rows(0)("topo").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("nciv").ToString) Then
                            NCIVR.Text = mytable.Rows(0)("nciv").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("tel1").ToString) Then
                            Ntel1.Text = mytable.Rows(0)("tel1").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("tel2").ToString) Then
                            Ntel2.Text = mytable.Rows(0)("tel2").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("ubi1").ToString) Then
                            Dtel1.Text = mytable.Rows(0)("ubi1").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("ubi2").ToString) Then
                            Dtel2.Text = mytable.Rows(0)("ubi2").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("email").ToString) Then
                            INDIEMAIL.Text = mytable.Rows(0)("email").ToString
                        End If
                        '------------------------ dati della patente
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("datiscr").ToString) Then
                            ' Replaces the current-date default set above.
                            datiscr.MyDate.Text = Format(mytable.Rows(0)("datiscr"), "dd/MM/yyyy")
                        End If
                        ' A null type leaves the registration type, and the lock test further
                        ' down, on the defaults.
                        If Not IsDBNull(mytable.Rows(0)("tipoiscrn")) Then
                            ' The loop bound comes from frmmenu's list while the items read are
                            ' this form's TIPOISCRSIGLE, so this form's list needs at least as
                            ' many items, each at least two characters long. Example: stored "AB "
                            ' trims to "AB" and matches the item whose first two characters are
                            ' AB; with none matching, tipoiscr keeps its default.
                            For j = 0 To frmmenu.tipoiscrsigle.Items.Count - 1
                                ' Each TIPOISCRSIGLE item starts with the two-letter stored code.
                                ' The matching index j is applied to tipoiscr, so both lists must
                                ' stay in the same order.
                                If TIPOISCRSIGLE.Items.Item(j).ToString.Substring(0, 2) = Trim(mytable.Rows(0)("tipoiscrn").ToString) Then
                                    ' This selection also drives the CONV test further down, which
                                    ' chooses between the foreign licence and delivery branches.
                                    tipoiscr.SelectedIndex = j
                                    Exit For
                                End If
                            Next
                        End If
                        ' SelectedItem only moves when the stored code is one of the listed
                        ' schools; otherwise the default selection stays.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("codautos").ToString) Then
                            codautos.SelectedItem = mytable.Rows(0)("codautos").ToString
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("nreg").ToString) Then
                            ' A registration number of 0 is left blank instead of shown.
                            If mytable.Rows(0)("nreg") > 0 Then nreg.Text = mytable.Rows(0)("nreg")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("datareg")) Then
                            datreg.MyDate.Text = Format(mytable.Rows(0)("datareg"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("priv1")) Then
                            ' Only "SI" and "NO" check a box. Any other value leaves both
                            ' unchecked.
                            If mytable.Rows(0)("priv1").ToString = "SI" Then privCb1ok.Checked = True
                            If mytable.Rows(0)("priv1").ToString = "NO" Then privCb1no.Checked = True
                        End If
                        If Not IsDBNull(mytable.Rows(0)("priv2")) Then
                            If mytable.Rows(0)("priv2").ToString = "SI" Then privCb2ok.Checked = True
                            If mytable.Rows(0)("priv2").ToString = "NO" Then privCb2no.Checked = True
                        End If
                        If Not IsDBNull(mytable.Rows(0)("npatposs")) Then
                            ' npatposs is copied as text even when empty; only a null keeps the
                            ' box unchanged.
                            npatposs.Text = mytable.Rows(0)("npatposs").ToString
                        End If
                        If mytable.Rows(0)("emisspat").ToString <> "" Then
                            emiss.MyDate.Text = Format(mytable.Rows(0)("emisspat"), "dd/MM/yyyy")
                        End If
                        If mytable.Rows(0)("scadpat").ToString <> "" Then
                            scad.MyDate.Text = Format(mytable.Rows(0)("scadpat"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("luogopat")) Then
                            luogo.Text = mytable.Rows(0)("luogopat").ToString
                        End If
                        ''------------------------ dati dei documenti
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("ndocum").ToString) Then
                            Ndoc.Text = mytable.Rows(0)("ndocum").ToString
                        End If
                        ' The stored number is used directly as the list index, so it must lie
                        ' within tipdoc's items; an exception anywhere in this block ends the
                        ' reading at the inner Catch, and every later step of the block is
                        ' skipped.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("tipdoc").ToString) Then
                            tipdoc.SelectedIndex = mytable.Rows(0)("tipdoc")
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("emiss").ToString) Then
                            rildoc.MyDate.Text = Format(mytable.Rows(0)("emiss"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("scadenza").ToString) Then
                            scaddoc.MyDate.Text = Format(mytable.Rows(0)("scadenza"), "dd/MM/yyyy")
                        End If
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("luogo").ToString) Then
                            luogodoc.Text = mytable.Rows(0)("luogo").ToString
                        End If
                        ' This note text is what the notes dialog receives when it is opened.
                        If Not IsDBNullOrEmpty(mytable.Rows(0)("txtnote").ToString) Then
                            txtNote.Text = mytable.Rows(0)("txtnote").ToString
                        End If
                        ' The notes button is highlighted only when there is real note text.
                        If txtNote.Text.Trim <> "" Then btmNote.BackColor = Color.Chartreuse

                        If Not IsDBNull(mytable.Rows(0)("ncqccard")) Then
                            ncqccard.Text = mytable.Rows(0)("ncqccard").ToString
                        End If
                        ' With no stored prefix, the field is enabled when the selected school's
                        ' pref is RM. The school's row is one less than its combo index: index 3
                        ' reads row 2.
                        If Not IsDBNull(mytable.Rows(0)("mctc")) Then
                            prefprot.Text = mytable.Rows(0)("mctc").ToString
                        ElseIf codautos.SelectedIndex > 0 AndAlso frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString = "RM" Then
                            ' A stored prefix leaves prefprot's enabled state as it was.
                            prefprot.Enabled = True
                        End If
                        ' The four licence dates are each set only when present; a missing one
                        ' keeps the box's prior text.
                        If Not IsDBNull(mytable.Rows(0)("datains")) Then
                            datpatins.MyDate.Text = Format(CDate(mytable.Rows(0)("datains")), "dd/MM/yyyy")
                        End If

                        If Not IsDBNull(mytable.Rows(0)("datapre")) Then
                            DatPatpre.MyDate.Text = Format(CDate(mytable.Rows(0)("datapre")), "dd/MM/yyyy")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("datavar")) Then
                            datpatvar.MyDate.Text = Format(CDate(mytable.Rows(0)("datavar")), "dd/MM/yyyy")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("dataapp")) Then
                            datpatApp.MyDate.Text = Format(CDate(mytable.Rows(0)("dataapp")), "dd/MM/yyyy")
                        End If
                        ' propat is loaded before the lock test below, which relies on its text.
                        If Not IsDBNull(mytable.Rows(0)("protocollo")) Then
                            propat.Text = mytable.Rows(0)("protocollo").ToString
                        End If
                        If Not IsDBNull(mytable.Rows(0)("stato")) Then
                            statorichiestacod.Text = mytable.Rows(0)("stato").ToString
                        End If
                        ' Once a protocol exists, the school and registration type are locked, but
                        ' only if a real item is already selected.
                        If propat.Text <> "" Then
                            If codautos.SelectedIndex > 0 Then codautos.Enabled = False
                            If tipoiscr.SelectedIndex > 0 Then tipoiscr.Enabled = False
                        End If
                        ' K carries the category index for the abilitazioni rows read further
                        ' down.
                        Dim K As Integer = 0
                        If Not IsDBNull(mytable.Rows(0)("espagam")) Then
                            idpagass.Text = mytable.Rows(0)("espagam").ToString
                        End If
                        If Not IsDBNull(mytable.Rows(0)("tippag")) Then
                            ' Letters N, R and P map to the payment type items. Others keep the
                            ' default.
                            If mytable.Rows(0)("tippag").ToString = "N" Then TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
                            If mytable.Rows(0)("tippag").ToString = "R" Then TIPPAG.SelectedItem = "RECUPERO CREDITO"
                            If mytable.Rows(0)("tippag").ToString = "P" Then TIPPAG.SelectedItem = "PAGOPA"
                        End If

                        If Not IsDBNull(mytable.Rows(0)("protrecu")) Then
                            protrecucre.Text = mytable.Rows(0)("protrecu").ToString
                        End If
                        If Not IsDBNull(mytable.Rows(0)("codrecu")) Then
                            idpagrecu.Text = mytable.Rows(0)("codrecu").ToString
                        End If

                        If Not IsDBNull(mytable.Rows(0)("datpagopa")) Then
                            ' Stored as parts joined by "|". With two parts, the first is the
                            ' request id and the second the payment code. With three parts, the
                            ' first is skipped: "x|12|34" gives id 12 and code 34. Any other count
                            ' leaves both fields unchanged.
                            Dim T As String() = mytable.Rows(0)("datpagopa").ToString.Split("|")
                            If T.Count = 2 Then
                                idRichPA.Text = T(0) : pagopa.Text = T(1)
                            End If
                            If T.Count = 3 Then
                                idRichPA.Text = T(1) : pagopa.Text = T(2)
                            End If
                        End If
                        ' These ids of the joined rows are kept in fields and stay unchanged when
                        ' the joined row is missing.
                        If Not IsDBNull(mytable.Rows(0)("idnota")) Then
                            nIdnota = mytable.Rows(0)("idnota")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("iddocum")) Then
                            nIddocum = mytable.Rows(0)("iddocum")
                        End If
                        If Not IsDBNull(mytable.Rows(0)("idpatposs")) Then
                            nIdPatenti = mytable.Rows(0)("idpatposs")
                        End If
                        ' The foreign licence fields and the delivery address are mutually
                        ' exclusive here. For conversions, the delivery panel is disabled.
                        If InStr(tipoiscr.SelectedItem, "CONV") <> 0 Then
                            panRecapito.Enabled = False
                            ' The foreign licence id is kept in a field, like the other joined
                            ' ids.
                            If Not IsDBNull(mytable.Rows(0)("idpatest")) Then nIdPatEst = mytable.Rows(0)("idpatest")
                            If Not IsDBNull(mytable.Rows(0)("npateste")) Then
                                NpatEst.Text = mytable.Rows(0)("npateste").ToString
                            End If
                            If Not IsDBNull(mytable.Rows(0)("statopatest")) Then
                                ' The country is trimmed to match StaestC's items, which have no
                                ' prompt; an unmatched name keeps the first country.
                                StaestC.SelectedItem = mytable.Rows(0)("statopatest").ToString.Trim
                            End If
                            If mytable.Rows(0)("scadeste").ToString <> "" Then
                                scadPatEst.MyDate.Text = Format(CDate(mytable.Rows(0)("scadeste")), "dd/MM/yyyy")
                            End If
                        Else
                            ' Delivery branch: the course columns read here exist only when the
                            ' query took the non-CONV column set.
                            If Not IsDBNull(mytable.Rows(0)("idrecapitipat")) Then nIdrecapito = mytable.Rows(0)("idrecapitipat")
                            If Not IsDBNull(mytable.Rows(0)("rscelta")) Then
                                ' rscelta 0, 1 and 2 pick one of three delivery options; any other
                                ' value keeps spedpat2, checked before loading.
                                If mytable.Rows(0)("rscelta") = 0 Then spedpat1.Checked = True
                                If mytable.Rows(0)("rscelta") = 1 Then spedpat2.Checked = True
                                If mytable.Rows(0)("rscelta") = 2 Then spedpat3.Checked = True
                            End If
                            If Not IsDBNull(mytable.Rows(0)("rtopo")) Then
                                toposped.Text = mytable.Rows(0)("rtopo").ToString
                            End If
                            If Not IsDBNull(mytable.Rows(0)("rindi")) Then
                                indisped.Text = mytable.Rows(0)("rindi").ToString
                            End If
                            If Not IsDBNull(mytable.Rows(0)("rnciv")) Then
                                ncivsped.Text = mytable.Rows(0)("rnciv").ToString
                            End If
                            If Not IsDBNull(mytable.Rows(0)("rlocalita")) Then
                                LocSped.Text = mytable.Rows(0)("rlocalita").ToString
                            End If
                            If Not IsDBNull(mytable.Rows(0)("rprov")) Then
                                ProvSped.Text = mytable.Rows(0)("rprov").ToString
                            End If
                            ' Unlike the other address parts, a null postcode clears the box.
                            If Not IsDBNull(mytable.Rows(0)("rcap")) Then
                                capsped.Text = mytable.Rows(0)("rcap").ToString
                            Else
                                capsped.Text = ""
                            End If
                            If Not IsDBNull(mytable.Rows(0)("tipocqc")) Then
                                ' "M", "P" and "MP" map to indexes 1-3. Any other value keeps
                                ' index 0.
                                If mytable.Rows(0)("tipocqc").ToString.Trim = "M" Then tipcqcrich.SelectedIndex = 1
                                If mytable.Rows(0)("tipocqc").ToString.Trim = "P" Then tipcqcrich.SelectedIndex = 2
                                If mytable.Rows(0)("tipocqc").ToString.Trim = "MP" Then tipcqcrich.SelectedIndex = 3
                            End If

                            If Not IsDBNull(mytable.Rows(0)("provcorso")) Then provcorso.Text = mytable.Rows(0)("provcorso").ToString
                            If Not IsDBNull(mytable.Rows(0)("autcorso")) Then autcorso.Text = mytable.Rows(0)("autcorso").ToString
                            If Not IsDBNull(mytable.Rows(0)("tipocorso")) Then
                                ' L, B and P select the course length item; any other code keeps
                                ' the default.
                                If mytable.Rows(0)("tipocorso").ToString = "L" Then tipcorso.SelectedItem = "LUNGO"
                                If mytable.Rows(0)("tipocorso").ToString = "B" Then tipcorso.SelectedItem = "BREVE"
                                If mytable.Rows(0)("tipocorso").ToString = "P" Then tipcorso.SelectedItem = "PERIODICO"
                            End If
                            ' dafincorso, dcomun and diniz are set only when present; the first is
                            ' converted with CDate before formatting.
                            If mytable.Rows(0)("dafincorso").ToString <> "" Then datfincorso.MyDate.Text = Format(CDate(mytable.Rows(0)("dafincorso")), "dd/MM/yyyy")
                            If mytable.Rows(0)("dcomun").ToString <> "" Then dComun.MyDate.Text = Format(mytable.Rows(0)("dcomun"), "dd/MM/yyyy")
                            If mytable.Rows(0)("diniz").ToString <> "" Then dInizio.MyDate.Text = Format(mytable.Rows(0)("diniz"), "dd/MM/yyyy")
                            ' SelectedItem needs the exact text of an item; an unmatched module or
                            ' decree keeps the first item.
                            If Not IsDBNull(mytable.Rows(0)("cmodulo")) Then cbModulo.SelectedItem = mytable.Rows(0)("cmodulo").ToString
                            If Not IsDBNull(mytable.Rows(0)("cdecreto")) Then cbdecreto.SelectedItem = mytable.Rows(0)("cdecreto").ToString
                        End If
                        ' The placeholder label is hidden only when an image was stored.
                        If Not IsDBNull(mytable.Rows(0)("foto")) Then foto.Image = GetImageFromByteArray(mytable.Rows(0)("foto")) : Label49.Visible = False
                        If Not IsDBNull(mytable.Rows(0)("firma")) Then firma.Image = GetImageFromByteArray(mytable.Rows(0)("firma")) : Label50.Visible = False

                        ' The same command and connection are reused for each query. Each reader
                        ' is closed by its Using block before the next ExecuteReader, because a
                        ' MySqlConnection allows only one open reader.
                        commgeca.CommandText = "Select * from abilitazioni where iscritti_cod_ana = " & Ctr
                        ' These two follow-up queries run only when the candidate row was found;
                        ' the certmedico, iscritnew and presctecn queries below run in any case.
                        mytable.Dispose() : mytable = New DataTable
                        Using myreader As MySqlDataReader = commgeca.ExecuteReader
                            mytable.Load(myreader)
                        End Using
                        If mytable.Rows.Count > 0 Then
                            ' Every ability row of the candidate is applied in turn; rows for
                            ' different categories fill different positions.
                            For x As Integer = 0 To mytable.Rows.Count - 1
                                ' K is reset for every row. A TIPO that matches none of the tests
                                ' below leaves K at 0, so that row fills the AM slot.
                                K = 0
                                ' And evaluates both tests; a row missing TIPO or INDICATORE is
                                ' skipped entirely and changes no control.
                                If Not IsDBNull(mytable.Rows(x)("TIPO")) And Not IsDBNull(mytable.Rows(x)("INDICATORE")) Then
                                    ' TIPO is trimmed before comparison; C1E gives K 11, the same
                                    ' position the lists built at the start give it.
                                    If Trim(mytable.Rows(x)("TIPO")) = "AM" Then K = 0

                                    If Trim(mytable.Rows(x)("TIPO")) = "A1" Then K = 1

                                    If Trim(mytable.Rows(x)("TIPO")) = "A2" Then K = 2

                                    If Trim(mytable.Rows(x)("TIPO")) = "A" Then K = 3

                                    If Trim(mytable.Rows(x)("TIPO")) = "B1" Then K = 4

                                    If Trim(mytable.Rows(x)("TIPO")) = "B" Then K = 5

                                    If Trim(mytable.Rows(x)("TIPO")) = "C1" Then K = 6

                                    If Trim(mytable.Rows(x)("TIPO")) = "C" Then K = 7

                                    If Trim(mytable.Rows(x)("TIPO")) = "D1" Then K = 8

                                    If Trim(mytable.Rows(x)("TIPO")) = "D" Then K = 9

                                    If Trim(mytable.Rows(x)("TIPO")) = "BE" Then K = 10

                                    If Trim(mytable.Rows(x)("TIPO")) = "C1E" Then K = 11

                                    If Trim(mytable.Rows(x)("TIPO")) = "CE" Then K = 12

                                    If Trim(mytable.Rows(x)("TIPO")) = "D1E" Then K = 13

                                    If Trim(mytable.Rows(x)("TIPO")) = "DE" Then K = 14
                                    ' P checks the held box and R the requested box; any other
                                    ' indicator checks nothing but still stores the id and
                                    ' annotations below.
                                    If mytable.Rows(x)("INDICATORE") = "P" Then matrPatP(K).Checked = True
                                    ' An "E" row marks the category as both held and to be
                                    ' removed, so both boxes are checked.
                                    If mytable.Rows(x)("INDICATORE") = "E" Then matrPatP(K).Checked = True : matrPatE(K).Checked = True
                                    If mytable.Rows(x)("INDICATORE") = "R" Then matrPatR(K).Checked = True
                                    ' The row id is stored per category; a later row with the same
                                    ' TIPO overwrites the id, annotations and date.
                                    tuttelepat(K).codab = mytable.Rows(x)("idabili")
                                    If Not IsDBNull(mytable.Rows(x)("annotaz1")) Then
                                        ' Five annotations per category, in the tab order of its
                                        ' combos. A null value resets the combo to its first item.
                                        matrANN(K)(0).SelectedItem = mytable.Rows(x)("annotaz1").ToString
                                    Else
                                        ' Setting index 0 explicitly matters when an earlier row
                                        ' for the same category has already moved this combo.
                                        matrANN(K)(0).SelectedIndex = 0
                                    End If
                                    If Not IsDBNull(mytable.Rows(x)("annotaz2")) Then
                                        matrANN(K)(1).SelectedItem = mytable.Rows(x)("annotaz2").ToString
                                    Else
                                        matrANN(K)(1).SelectedIndex = 0
                                    End If
                                    If Not IsDBNull(mytable.Rows(x)("annotaz3")) Then
                                        matrANN(K)(2).SelectedItem = mytable.Rows(x)("annotaz3").ToString
                                    Else
                                        matrANN(K)(2).SelectedIndex = 0
                                    End If
                                    If Not IsDBNull(mytable.Rows(x)("annotaz4")) Then
                                        matrANN(K)(3).SelectedItem = mytable.Rows(x)("annotaz4").ToString
                                    Else
                                        matrANN(K)(3).SelectedIndex = 0
                                    End If
                                    If Not IsDBNull(mytable.Rows(x)("annotaz5")) Then
                                        matrANN(K)(4).SelectedItem = mytable.Rows(x)("annotaz5").ToString
                                    Else
                                        matrANN(K)(4).SelectedIndex = 0
                                    End If
                                    If mytable.Rows(x)("dataabilita").ToString <> "" Then
                                        matrPatPData(K).MyDate.Text = Format(CDate(mytable.Rows(x)("dataabilita")), "dd/MM/yyyy")
                                    Else
                                        ' The masked date box is cleared with its empty mask
                                        ' pattern rather than an empty string.
                                        matrPatPData(K).MyDate.Text = "  /  /    "
                                    End If
                                End If
                            Next
                        End If : commgeca.CommandText = "Select * from newprezzi where iscritti_cod_ana = " & Ctr
                        ' The newprezzi query is set at the end of the abilitazioni block; its
                        ' lines fill dgPrezzi and the variation fields.
                        mytable.Dispose() : mytable = New DataTable
                        Using myreader As MySqlDataReader = commgeca.ExecuteReader
                            mytable.Load(myreader)
                        End Using
                        If mytable.Rows.Count > 0 Then
                            ' Every price row of the candidate is read, and the grid takes them in
                            ' the order returned.
                            For x As Integer = 0 To mytable.Rows.Count - 1
                                ' The single "EV" line goes to the variation fields, not the grid.
                                ' If there are several, the last one read wins. All other lines
                                ' become grid rows.
                                If mytable.Rows(x)("coddett").ToString = "EV" Then
                                    ' "C" formats the amount as currency in the current culture.
                                    cost11.Text = CDbl(mytable.Rows(x)("importo").ToString).ToString("C")
                                    ' The description and id of the variation line are kept beside
                                    ' its amount.
                                    moti11.Text = mytable.Rows(x)("descr").ToString
                                    txtidvariaz.Text = mytable.Rows(x)("idnewprezzi").ToString
                                Else
                                    ' Each line adds a grid row and writes to the last row; a null
                                    ' column leaves that cell empty, while the row id is written
                                    ' unchecked.
                                    dgPrezzi.Rows.Add()
                                    If Not IsDBNull(mytable.Rows(x)("descr")) Then dgPrezzi("dgDescr", dgPrezzi.RowCount - 1).Value = mytable.Rows(x)("descr")
                                    If Not IsDBNull(mytable.Rows(x)("importo")) Then dgPrezzi("dgImp", dgPrezzi.RowCount - 1).Value = mytable.Rows(x)("importo")
                                    If Not IsDBNull(mytable.Rows(x)("coddett")) Then dgPrezzi("dgMulti", dgPrezzi.RowCount - 1).Value = mytable.Rows(x)("coddett")
                                    If Not IsDBNull(mytable.Rows(x)("escl")) Then dgPrezzi("dgCompr", dgPrezzi.RowCount - 1).Value = mytable.Rows(x)("escl")
                                    ' The row id is stored in the grid so each price line can be
                                    ' matched back to its record.
                                    dgPrezzi("dgIdDett", dgPrezzi.RowCount - 1).Value = mytable.Rows(x)("idnewprezzi")
                                End If
                            Next
                        End If
                        mytable.Dispose()
                    End If
                    mytable.Dispose()

                    ' The certmedico query runs whether or not the candidate row was found; only
                    ' its first row is read.
                    mytable = New DataTable
                    qry = "select * from certmedico WHERE iscritti_cod_ana = " & Ctr
                    commgeca.CommandText = qry
                    Using myreader As MySqlDataReader = commgeca.ExecuteReader
                        mytable.Load(myreader)
                    End Using

                    ' With no certificate row, every medical field keeps its default and
                    ' nIdcertmed is left as it was.
                    If mytable.Rows.Count > 0 Then
                        ' This id is read without a null check, so idCertmed must never be null in
                        ' certmedico.
                        nIdcertmed = mytable.Rows(0)("idCertmed")
                        If Not IsDBNull(mytable.Rows(0)("cml")) Then oCml.Text = mytable.Rows(0)("cml").ToString
                        ' ann1 to ann5 select the certificate's five annotations by exact item
                        ' text.
                        If Not IsDBNull(mytable.Rows(0)("ann1")) Then cmAnn1.SelectedItem = mytable.Rows(0)("ann1").ToString
                        If Not IsDBNull(mytable.Rows(0)("ann2")) Then cmAnn2.SelectedItem = mytable.Rows(0)("ann2").ToString
                        If Not IsDBNull(mytable.Rows(0)("ann3")) Then cmAnn3.SelectedItem = mytable.Rows(0)("ann3").ToString
                        If Not IsDBNull(mytable.Rows(0)("ann4")) Then cmAnn4.SelectedItem = mytable.Rows(0)("ann4").ToString
                        If Not IsDBNull(mytable.Rows(0)("ann5")) Then cmAnn5.SelectedItem = mytable.Rows(0)("ann5").ToString
                        If Not IsDBNull(mytable.Rows(0)("noterich")) Then noteRich.Text = mytable.Rows(0)("noterich").ToString
                        ' This protocol overwrites the one read from visite when both exist.
                        If Not IsDBNull(mytable.Rows(0)("protocollo")) Then protmedico.Text = mytable.Rows(0)("protocollo").ToString
                        If Not IsDBNull(mytable.Rows(0)("idrichiesta")) Then idRichiesta.Text = mytable.Rows(0)("idrichiesta").ToString
                        ' Status and reclassification combos are set by exact item text; an
                        ' unmatched value keeps the first item set before loading.
                        If Not IsDBNull(mytable.Rows(0)("stato")) Then cmStatorichCod.SelectedItem = mytable.Rows(0)("stato").ToString
                        If Not IsDBNull(mytable.Rows(0)("ricvol")) Then cmbRiclass.SelectedItem = mytable.Rows(0)("ricvol").ToString
                        ' Stored as the raw column value, without ToString, unlike the other text
                        ' fields.
                        If Not IsDBNull(mytable.Rows(0)("cmcodpagam")) Then cmIdPagam.Text = mytable.Rows(0)("cmcodpagam")
                        ' The date text is taken as stored, without the day/month/year formatting
                        ' used for the other dates.
                        If Not IsDBNull(mytable.Rows(0)("data")) Then cmdatid.MyDate.Text = mytable.Rows(0)("data")

                        If mytable.Rows(0)("cmautos").ToString <> "" Then cmCodautos.SelectedItem = mytable.Rows(0)("cmautos")
                        ' patm is matched against patCerMed's items, which start on index 0.
                        If Not IsDBNull(mytable.Rows(0)("patm")) Then patCerMed.SelectedItem = mytable.Rows(0)("patm")
                        '------- scrittura dei pagamenti
                        If Not IsDBNull(mytable.Rows(0)("cmpagamento")) Then
                            ' Only "N" and "P" are mapped. Any other value keeps the default
                            ' payment item.
                            If mytable.Rows(0)("cmpagamento").ToString = "N" Then cmPagam.SelectedItem = "NESSUNO"
                            If mytable.Rows(0)("cmpagamento").ToString = "P" Then cmPagam.SelectedItem = "PAGOPA"
                        End If
                        If Not IsDBNull(mytable.Rows(0)("cmboll")) Then
                            ' Same layout as the PagoPA field above: "a|b" gives request id a and
                            ' code b, a three-part value skips its first part, and any other count
                            ' changes nothing.
                            Dim T As String() = mytable.Rows(0)("cmboll").ToString.Split("|")
                            If T.Count = 2 Then
                                cmIdRich.Text = T(0) : cmpagopa.Text = T(1)
                            End If
                            If T.Count = 3 Then
                                cmIdRich.Text = T(1) : cmpagopa.Text = T(2)
                            End If
                        End If
                    End If : mytable.Dispose()

                    ' A candidate still in iscritnew is active; a missing row means the record is
                    ' archived.
                    commgeca.CommandText = "select iscritti_cod_ana from iscritnew WHERE iscritti_cod_ana = " & Ctr
                    Using myreader As MySqlDataReader = commgeca.ExecuteReader
                        ' HasRows alone decides; the reader's rows are never read.
                        If myreader.HasRows Then
                            iscrarchiviato = False
                        Else
                            iscrarchiviato = True
                        End If
                    End Using

                    mytable = New DataTable
                    qry = "select * from presctecn WHERE presctecn.iscritti_cod_ana = " & Ctr
                    commgeca.CommandText = qry
                    Using myreader As MySqlDataReader = commgeca.ExecuteReader
                        mytable.Load(myreader)
                    End Using
                    If mytable.Rows.Count > 0 Then
                        ' Rows fill slots in read order, row t to PRESTEC t+1, and at most eight
                        ' are used: with ten rows, rows 8 and 9 are ignored. A prescription text
                        ' not found in presteccod1 keeps the index 0 set just before it, so that
                        ' slot shows the first item.
                        For t = 0 To mytable.Rows.Count - 1
                            If t > 7 Then Exit For
                            ' Slot t gets the row's prescription id; slots with no row keep the 0
                            ' set at load.
                            If IsDBNullOrEmpty(mytable.Rows(t)("idprescrizione").ToString) = False Then matridpt(t) = mytable.Rows(t)("idprescrizione").ToString
                            ' presteccod1 is used as a lookup: it is reset, selected by text, and
                            ' its index is copied into slot t. This needs PRESTEC1-8 to hold the
                            ' same items in the same order as presteccod1.
                            If IsDBNullOrEmpty(mytable.Rows(t)("prescrizione").ToString) = False Then presteccod1.SelectedIndex = 0 : presteccod1.SelectedItem = mytable.Rows(t)("prescrizione").ToString : matrprestecn.Item(t).SelectedIndex = presteccod1.SelectedIndex
                            ' Distance and speed are single fields, so the last non-empty row
                            ' wins.
                            If IsDBNullOrEmpty(mytable.Rows(t)("distanza").ToString) = False Then txtdistanza.Text = mytable.Rows(t)("distanza").ToString
                            If IsDBNullOrEmpty(mytable.Rows(t)("velocita").ToString) = False Then txtvelocita.Text = mytable.Rows(t)("velocita").ToString
                        Next
                    End If

                Catch ex As Exception
                    ' Errors are only stored in messag. Loading continues with the calls after the
                    ' outer Try.
                    messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
                End Try : mytable.Dispose()
            End Using : PanAbilit.Refresh()
            ' Copies the category summaries after the panel is filled.
            abiposs.Text = tPatPoss.Text
            ' These copies run after the inner Try, so they happen even when its Catch stopped the
            ' reading.
            abirich.Text = tPatrich.Text
            abielim.Text = tPatEli.Text
        Catch ex As Exception
            ' A connection failure is also only stored, and the rest of the method still runs.
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try : commgeca.Dispose()
        ' Called after loading so the dependent fields follow the stored registration type.
        patrich_LOSTFocus(tipoiscr, e)
        ' A locked protocol field is given black text so it stays readable.
        If propat.Enabled = False Then propat.ForeColor = Color.Black
        ' Runs after the load and the focus call, with the stored values in place.
        etichette("DP")
        ' Marks the end of a normal load. The detail-view path leaves this True.
        domanda = False
    End Sub

End Class
