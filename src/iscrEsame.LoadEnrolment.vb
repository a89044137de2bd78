' Prepares the exam enrolment form when it loads, then fills it with one candidate's stored
' record. It first groups the licence-category controls into parallel lists: per-category
' annotation combos, date fields and checkboxes, all ordered so that position 0 to 14 is AM, A1,
' A2, A, B1, B, C1, C, D1, D, BE, C1E, CE, D1E, DE. It then resets every combo and fills the
' school, country and province lists from grids on frmmenu. If the form is owned by "dettaglio" or
' the candidate code is zero, it stops there. Otherwise one MySQL connection runs a series of
' queries keyed on @codana, each into a fresh DataTable, and copies the first row, or every row
' for categories, prices and prescriptions, into the controls before age and labels are refreshed.
Partial Class iscrEsame
    Inherits System.Windows.Forms.Form

    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The approval date can only be shown here, never typed; it is filled from "datappr" when
        ' a record is loaded.
        dApproA.MyDate.ReadOnly = True
        matrprestecn.Add(PRESTEC1)
        matrprestecn.Add(PRESTEC2)
        matrprestecn.Add(PRESTEC3)
        matrprestecn.Add(PRESTEC4)
        matrprestecn.Add(PRESTEC5)
        matrprestecn.Add(PRESTEC6)
        matrprestecn.Add(PRESTEC7)
        matrprestecn.Add(PRESTEC8)
        ' Each prescription slot starts with id 0; only slots filled from presctecn get a real
        ' idprescrizione.
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        matridpt.Add(0)
        ' Ordering by TabIndex fixes the order inside each category list, so the first five combos
        ' by tab order become annotations 1 to 5 for that category. The suffixes do not overlap:
        ' "A" catches only names ending in A, since "AM", "A1" and "A2" end in other characters,
        ' and "C1E" and "D1E" end in "1E", which neither "CE" nor "DE" matches.
        For Each aa As ComboBox In PanAbilit.Controls.OfType(Of ComboBox).OrderBy(Function(b) b.TabIndex)
            If Strings.Right(aa.Name, 2) = "AM" Then matrannAM.Add(aa)
            If Strings.Right(aa.Name, 2) = "A1" Then matrannA1.Add(aa)
            If Strings.Right(aa.Name, 2) = "A2" Then matrannA2.Add(aa)
            If Strings.Right(aa.Name, 1) = "A" Then matrannA.Add(aa)
            If Strings.Right(aa.Name, 2) = "B1" Then matrannB1.Add(aa)
            If Strings.Right(aa.Name, 1) = "B" Then matrannB.Add(aa)
            If Strings.Right(aa.Name, 2) = "C1" Then matrannC1.Add(aa)
            If Strings.Right(aa.Name, 1) = "C" Then matrannC.Add(aa)
            If Strings.Right(aa.Name, 2) = "D1" Then matrannD1.Add(aa)
            If Strings.Right(aa.Name, 1) = "D" Then matrannD.Add(aa)
            If Strings.Right(aa.Name, 2) = "BE" Then matrannBE.Add(aa)
            If Strings.Right(aa.Name, 3) = "C1E" Then matrannC1E.Add(aa)
            If Strings.Right(aa.Name, 2) = "CE" Then matrannCE.Add(aa)
            If Strings.Right(aa.Name, 3) = "D1E" Then matrannD1E.Add(aa)
            If Strings.Right(aa.Name, 2) = "DE" Then matrannDE.Add(aa)
        Next

        ' The date fields are added in the same category order used by matrANN and by the indxpt
        ' mapping further down, so matrPatPData(5) is the date for category B.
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

        ' matrANN is a list of the per-category combo lists; matrANN(indxpt)(k) is annotation k+1
        ' of category indxpt, so the order of these Add calls must match the indxpt mapping.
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
        ' Checkboxes are sorted into four lists by the first three letters of their name; TabIndex
        ' order keeps each list in category order, so matrPatP(indxpt) is the checkbox of the
        ' category with that index.
        For Each CUc As CheckBox In PanAbilit.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.TabIndex)
            If CUc.Name.ToString.Substring(0, 3) = "CBr" Then matrPatR.Add(CUc)
            If CUc.Name.ToString.Substring(0, 3) = "CBp" Then matrPatP.Add(CUc)
            If CUc.Name.ToString.Substring(0, 3) = "CBe" Then matrPatE.Add(CUc)
            If CUc.Name.ToString.Substring(0, 3) = "CBt" Then matrIndT.Add(CUc)
        Next
        patrich.SelectedIndex = 0
        ' Every annotation combo is reset to its first item, so a category with no stored row
        ' shows that first item rather than a blank selection.
        For cn As Integer = 0 To matrANN.Count - 1
            For cm As Integer = 0 To matrANN(cn).Count - 1
                matrANN(cn)(cm).SelectedIndex = 0
            Next
        Next
        ' The date field gets today's short date as its starting text.
        dataaccold.MyDate.Text = Now.ToShortDateString
        cbEsaA.SelectedIndex = 0
        TIPOISCR.SelectedIndex = 0
        protocoprima.Text = ""
        Loldcodprot.Text = ""
        oldnreg.Text = ""

        modulo.chiamante = Me
        ' Both protocol ids start at 0; oldcodprot is replaced by the newest statini idstatino
        ' when a record is loaded.
        newcodprot = 0
        oldcodprot = 0
        'carica combo codautos
        codautos.Items.Add("****")
        Cittadi.Text = "ITALIANA"
        ' Grid rows whose "codaut" cell is Nothing are skipped, so they add nothing to either
        ' school list.
        For kd = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", kd).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", kd).Value.ToString)
                cmCodautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", kd).Value.ToString)
            End If
        Next

        ' Every category's stored abilitazioni id is cleared to 0, so only categories that get a
        ' row from the database carry a non-zero codab afterwards.
        For ko = 0 To tuttelepat.Count - 1
            tuttelepat(ko).codab = 0
        Next
        cbExtraTime.SelectedIndex = 0
        cbReazione.SelectedIndex = 0
        PRESTEC1.SelectedIndex = 0
        PRESTEC2.SelectedIndex = 0
        PRESTEC3.SelectedIndex = 0
        PRESTEC4.SelectedIndex = 0
        PRESTEC5.SelectedIndex = 0
        PRESTEC6.SelectedIndex = 0
        PRESTEC7.SelectedIndex = 0
        PRESTEC8.SelectedIndex = 0
        patCerMed.SelectedIndex = 0
        ' PatPrima stays empty unless the record has a "patrich" value, in which case it keeps the
        ' licence type as first loaded.
        PatPrima = ""
        tipdoc.SelectedIndex = 0
        TIPPAG.SelectedIndex = 0
        SESSO.SelectedIndex = 0
        cambio.SelectedIndex = 0
        patrich.SelectedIndex = 0

        ' The birth-country list is built from the Desteri grid first, and the prompt is inserted
        ' at index 0 afterwards, so it ends up above all country names.
        For kd = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", kd).Value.ToString)
        Next

        Dim aArrestat(STAEST.Items.Count - 1) As Object
        STAEST.Items.CopyTo(aArrestat, 0)
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        STAEST.SelectedIndex = 0

        ' PROVN gets the province codes ("sigla") and provCia gets the full names ("provincia"),
        ' one item per Dprovince row, so both lists have the same length and order.
        For kd = 0 To frmmenu.Dprovince.RowCount - 1
            PROVN.Items.Add(frmmenu.Dprovince.Item("sigla", kd).Value)
            provCia.Items.Add(frmmenu.Dprovince.Item("provincia", kd).Value)
        Next
        ' The code list is copied into an array sized to its count, then added to PROVR and provv,
        ' so all three province combos offer the same codes.
        Dim aArr(PROVN.Items.Count - 1) As Object

        PROVN.Items.CopyTo(aArr, 0)
        PROVR.Items.AddRange(aArr)
        provv.Items.AddRange(aArr)
        provv.SelectedIndex = 0
        PROVR.SelectedIndex = 0
        PROVN.SelectedIndex = 0
        provCia.SelectedIndex = 0
        statorichiesta.SelectedIndex = 0
        datiscr.MyDate.Text = Now
        cmStatorichCod.SelectedIndex = 0
        cmStatorich.SelectedIndex = 0

        modulo.chiamante.Name = Me.Name
        ' Itipdoc captures tipdoc's index before any record is read, so it holds the default index
        ' 0 set a few lines above, not the stored document type.
        Itipdoc = tipdoc.SelectedIndex
        SEX = ""
        cmPagam.SelectedIndex = 0
        cmbRiclass.SelectedIndex = 0
        ' With more than two items, meaning the placeholder and at least two schools, the
        ' placeholder stays selected; otherwise index 1, the only school, is preselected.
        ' cmCodautos uses the same count rule.
        If codautos.Items.Count > 2 Then
            codautos.SelectedIndex = 0
        Else
            codautos.SelectedIndex = 1
        End If
        If cmCodautos.Items.Count > 2 Then
            cmCodautos.SelectedIndex = 0
        Else
            cmCodautos.SelectedIndex = 1
        End If
        cmbCausaliCod.SelectedIndex = 0
        etichette("RE")
        ' When the form is opened from "dettaglio", the data comes from dettaglio.associa,
        ' transmission is disabled and domanda is set to True; the database load below is skipped.
        If Not IsNothing(Owner) Then
            If Owner.Name = "dettaglio" Then
                dettaglio.associa()
                btmTrasm.Enabled = False
                domanda = True
                Exit Sub
            End If
        End If
        ' A candidate code of 0 means there is no stored record to load, so the form stays with
        ' its defaults.
        If Trim(codicecandidato.Text) = 0 Then
            Exit Sub
        End If
        Dim oldanno As String = ""
        ' CLng converts the candidate code text, so "125" gives 125, and that value is bound once
        ' as @codana for every query below.
        Dim iditerdg As Long = CLng(codicecandidato.Text)
        Dim strSQl As String = ""
        If iditerdg <> 0 Then
            Dim dt As New DataTable ' Multiple records in a dataset
            Dim myNow As Date = Now
            Try
                Using dbGarbeto As New MySql.Data.MySqlClient.MySqlConnection(modulo.strMySqlConn)
                    dbGarbeto.Open()
                    ' The command is replaced by one created from dbGarbeto. @codana is added once,
                    ' and every query below reuses it, changing only CommandText.
                    commgeca = dbGarbeto.CreateCommand
                    commgeca.Connection = dbGarbeto
                    commgeca.Parameters.AddWithValue("@codana", iditerdg)
                    Try
                        ' A single query gathers the candidate's main data by LEFT JOINing nine
                        ' side tables on cod_ana, so a missing side row gives DBNull columns
                        ' instead of dropping the candidate. Only dt.Rows(0) is read below.
                        strSQl = "select cogn,nom,diacri,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,foto,firma,"
                        strSQl = strSQl & "topo,indi,nciv,cittar,provr,capr,tipoiscrn,patapp, datiscr,interno.codautos,priv1,priv2,npatposs,emisspat,scadpat,idpatposs,"
                        strSQl = strSQl & "idpagamesame,pagamesami.allpagopa as allpagopaes,"
                        strSQl = strSQl & "datinicorscqc,protprec,ncqccard,patrich,provcia,siglacia,cambio,idnota,espagam,datpagopa,tippag,anoes,datappr,"
                        strSQl = strSQl & "idvisite,datvis,codmed,protmed,note,newscad,extratime,reaz,eliam,elia,espgui,"
                        strSQl = strSQl & "protrecu,codrecu,luogopat,iddocum,tipdoc,ndocum,emiss,scadenza,luogo, txtnote, ubi1,tel1,ubi2,tel2,recapititel.email,teogui from iscritti "
                        strSQl = strSQl & "LEFT JOIN pagamesami on iscritti.cod_ana = pagamesami.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN documenti on iscritti.cod_ana = documenti.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN note on iscritti.cod_ana = note.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN visite on visite.iscritti_cod_ana = iscritti.cod_ana "
                        strSQl = strSQl & "LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN richesami on iscritti.cod_ana = richesami.iscritti_cod_ana "
                        strSQl = strSQl & "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = @codana"
                        dt = New DataTable
                        commgeca.CommandText = strSQl
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using

                        If dt.Rows.Count > 0 Then
                            ' IsDBNullOrEmpty is given the column's ToString, and DBNull.ToString
                            ' returns an empty string, so a null and an empty value are both
                            ' treated as absent and the control keeps its default.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("datappr").ToString) Then dApproA.MyDate.Text = dt.Rows(0).Item("datappr").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("diacri").ToString) Then diacritico.Checked = True
                            If Not IsDBNull(dt.Rows(0).Item("teogui")) Then teoriaguida.Text = dt.Rows(0).Item("teogui")
                            If Not IsDBNull(dt.Rows(0).Item("idvisite")) Then nIdvisita = dt.Rows(0).Item("idvisite")
                            ' The ToString test filters out DBNull before Format is applied; a
                            ' stored date then appears as, for example, "05/03/2021".
                            If dt.Rows(0).Item("datvis").ToString <> "" Then datvis.MyDate.Text = Format(dt.Rows(0).Item("datvis"), "dd/MM/yyyy")
                            If Not IsDBNull(dt.Rows(0).Item("codmed")) Then codmed.Text = dt.Rows(0).Item("codmed").ToString
                            ' AndAlso evaluates the flag only when the column is not DBNull, and
                            ' the box is only ever ticked here, never cleared; the next four lines
                            ' follow the same pattern.
                            If Not IsDBNull(dt.Rows(0).Item("eliam")) AndAlso dt.Rows(0).Item("eliam") Then cbElimAM.Checked = True
                            If Not IsDBNull(dt.Rows(0).Item("elia")) AndAlso dt.Rows(0).Item("elia") Then cbElimA.Checked = True
                            If Not IsDBNull(dt.Rows(0).Item("espgui")) AndAlso dt.Rows(0).Item("espgui") Then cbObbEG.Checked = True
                            If Not IsDBNull(dt.Rows(0).Item("reaz")) AndAlso dt.Rows(0).Item("reaz") Then cbReazione.SelectedItem = "SI"
                            If Not IsDBNull(dt.Rows(0).Item("extratime")) AndAlso dt.Rows(0).Item("extratime") Then cbExtraTime.SelectedItem = "SI"
                            ' protmedico may be overwritten later by the certmedico "protocollo"
                            ' column, which is read after this one.
                            If Not IsDBNull(dt.Rows(0).Item("protmed")) Then protmedico.Text = dt.Rows(0).Item("protmed")
                            If Not IsDBNull(dt.Rows(0).Item("newscad")) Then newscad.MyDate.Text = Format(CDate(dt.Rows(0).Item("newscad")), "dd/MM/yyyy")
                            If Not IsDBNull(dt.Rows(0).Item("note")) Then noteSani.Text = dt.Rows(0).Item("note").ToString

                            '******** iscritti*****************
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("cogn").ToString) Then cog.Text = dt.Rows(0).Item("cogn").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("nom").ToString) Then Nom.Text = dt.Rows(0).Item("nom").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("datan").ToString) Then datn.MyDate.Text = Format(dt.Rows(0).Item("datan"), "dd/MM/yyyy")
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("cittan").ToString) Then Locn.Text = dt.Rows(0).Item("cittan").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("provn").ToString) Then PROVN.Text = dt.Rows(0).Item("provn").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("statoesteso").ToString) Then STAEST.Text = dt.Rows(0).Item("statoesteso").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("cittae").ToString) Then Loce.Text = dt.Rows(0).Item("cittae").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("stat").ToString) Then SiglaEst.Text = dt.Rows(0).Item("stat").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("sess").ToString) Then SEX = dt.Rows(0).Item("sess").ToString
                            ' Only "M" and "F" change SESSO; any other value, or none, leaves the
                            ' index 0 set earlier.
                            If SEX = "M" Then SESSO.SelectedItem = "UOMO"
                            If SEX = "F" Then SESSO.SelectedItem = "DONNA"
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("codfis").ToString) Then Codf.Text = dt.Rows(0).Item("codfis").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("indi").ToString) Then Indr.Text = dt.Rows(0).Item("indi").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("cittar").ToString) Then Locr.Text = dt.Rows(0).Item("cittar").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("capr").ToString) Then Capr.Text = dt.Rows(0).Item("capr").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("provr").ToString) Then PROVR.Text = dt.Rows(0).Item("provr").ToString
                            ' Unlike the other fields, an empty citizenship clears Cittadi and
                            ' overrides the "ITALIANA" default set during initialization.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("cittadinanza").ToString) Then Cittadi.Text = dt.Rows(0).Item("cittadinanza").ToString Else Cittadi.Text = ""
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("topo").ToString) Then Topr.Text = dt.Rows(0).Item("topo").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("nciv").ToString) Then NCIVR.Text = dt.Rows(0).Item("nciv").ToString

                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("tel1").ToString) Then Ntel1.Text = dt.Rows(0).Item("tel1").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("tel2").ToString) Then Ntel2.Text = dt.Rows(0).Item("tel2").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("ubi1").ToString) Then Dtel1.Text = dt.Rows(0).Item("ubi1").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("ubi2").ToString) Then Dtel2.Text = dt.Rows(0).Item("ubi2").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("email").ToString) Then INDIEMAIL.Text = dt.Rows(0).Item("email").ToString

                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("datiscr").ToString) Then datiscr.MyDate.Text() = Format(dt.Rows(0).Item("datiscr"), "dd/MM/yyyy")
                            ' The trimmed value loses its last character, so a stored " B1X " is
                            ' shown as "B1".
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("patapp").ToString) Then patapp.Text = dt.Rows(0).Item("patapp").ToString.Trim.Substring(0, dt.Rows(0).Item("patapp").ToString.Trim.Length - 1)
                            ' The first item of frmmenu.tipoiscrsigle whose first two characters
                            ' equal tipoiscrn gives the index used for TIPOISCR, so the two lists
                            ' must have matching order; with no match TIPOISCR stays at 0.
                            If Not IsDBNull(dt.Rows(0).Item("tipoiscrn")) Then
                                For I = 0 To frmmenu.tipoiscrsigle.Items.Count - 1
                                    If frmmenu.tipoiscrsigle.Items(I).ToString.Substring(0, 2) = dt.Rows(0).Item("tipoiscrn").ToString Then
                                        TIPOISCR.SelectedIndex = I
                                        Exit For
                                    End If
                                Next
                            End If

                            ' Setting SelectedItem to text not in the list leaves the current
                            ' selection unchanged, so an unknown school code keeps the default
                            ' chosen above; the same holds for the other SelectedItem assignments
                            ' in this method.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("codautos").ToString) Then codautos.SelectedItem = dt.Rows(0).Item("codautos").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("priv1").ToString) Then
                                If dt.Rows(0).Item("priv1").ToString = "SI" Then privCb1ok.Checked = True
                                If dt.Rows(0).Item("priv1").ToString = "NO" Then privCb1no.Checked = True
                            End If
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("priv2").ToString) Then
                                If dt.Rows(0).Item("priv2").ToString = "SI" Then privCb2ok.Checked = True
                                If dt.Rows(0).Item("priv2").ToString = "NO" Then privCb2no.Checked = True
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("npatposs")) Then npatposs.Text = dt.Rows(0).Item("npatposs").ToString
                            If dt.Rows(0).Item("emisspat").ToString <> "" Then emiss.MyDate.Text = Format(dt.Rows(0).Item("emisspat"), "dd/MM/yyyy")
                            If dt.Rows(0).Item("scadpat").ToString <> "" Then scad.MyDate.Text = Format(dt.Rows(0).Item("scadpat"), "dd/MM/yyyy")
                            If Not IsDBNull(dt.Rows(0).Item("luogopat")) Then luogo.Text = dt.Rows(0).Item("luogopat").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("ndocum").ToString) Then Ndoc.Text = dt.Rows(0).Item("ndocum").ToString
                            ' The stored tipdoc value is used directly as the combo index, so it
                            ' must lie within tipdoc's item range.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("tipdoc").ToString) Then tipdoc.SelectedIndex = dt.Rows(0).Item("tipdoc")
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("emiss").ToString) Then rildoc.MyDate.Text = Format(dt.Rows(0).Item("emiss"), "dd/MM/yyyy")
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("scadenza").ToString) Then scaddoc.MyDate.Text = Format(dt.Rows(0).Item("scadenza"), "dd/MM/yyyy")
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("luogo").ToString) Then luogodoc.Text = dt.Rows(0).Item("luogo").ToString
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("txtnote").ToString) Then txtNote.Text = dt.Rows(0).Item("txtnote").ToString
                            If Trim(txtNote.Text) <> "" Then btmNote.BackColor = Color.Chartreuse
                            ' "  /  /    " is the text of an empty date field; it is used here, at
                            ' the category dates, and at the age check to mean "no date".
                            If dt.Rows(0).Item("datinicorscqc").ToString <> "" Then datcorcqc.MyDate.Text = Format(dt.Rows(0).Item("datinicorscqc"), "dd/MM/yyyy") Else datcorcqc.MyDate.Text = "  /  /    "
                            If Not IsDBNull(dt.Rows(0).Item("protprec")) Then Protprec.Text = dt.Rows(0).Item("protprec").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ncqccard")) Then ncqccard.Text = dt.Rows(0).Item("ncqccard").ToString
                            If Not IsDBNull(dt.Rows(0).Item("siglacia")) Then siglaCia.Text = dt.Rows(0).Item("siglacia").ToString
                            If Not IsDBNull(dt.Rows(0).Item("provcia")) Then provCia.SelectedItem = dt.Rows(0).Item("provcia").ToString
                            ' PadRight turns a one-character value such as "B" into "B " to match
                            ' two-character list items; the statement after the colon is part of
                            ' the Then, so PatPrima is set only when "patrich" is not null.
                            If Not IsDBNull(dt.Rows(0).Item("patrich")) Then patrich.SelectedItem = dt.Rows(0).Item("patrich").ToString.PadRight(2, " "c) : PatPrima = patrich.SelectedItem
                            If Not IsDBNull(dt.Rows(0).Item("cambio")) Then
                                If dt.Rows(0).Item("cambio").ToString = "M" Then cambio.SelectedItem = "MECCANICO"
                                If dt.Rows(0).Item("cambio").ToString = "A" Then cambio.SelectedItem = "AUTOMATICO"
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("espagam")) Then idpagass.Text = dt.Rows(0).Item("espagam").ToString
                            If Not IsDBNull(dt.Rows(0).Item("tippag")) Then
                                If dt.Rows(0).Item("tippag").ToString = "N" Then TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
                                If dt.Rows(0).Item("tippag").ToString = "R" Then TIPPAG.SelectedItem = "RECUPERO CREDITO"
                                If dt.Rows(0).Item("tippag").ToString = "P" Then TIPPAG.SelectedItem = "PAGOPA"
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("datpagopa")) Then
                                ' The payment data is split on "|": "123|ABC" fills the request id
                                ' and code from parts 0 and 1, while "X|123|ABC" skips the first
                                ' part; any other number of parts leaves both fields unchanged.
                                Dim aPAsmy() As String = dt.Rows(0).Item("datpagopa").ToString.Split("|"c)
                                If aPAsmy.Count = 2 Then
                                    idRichPA.Text = aPAsmy(0)
                                    pagopa.Text = aPAsmy(1)
                                End If
                                If aPAsmy.Count = 3 Then
                                    idRichPA.Text = aPAsmy(1)
                                    pagopa.Text = aPAsmy(2)
                                End If
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("allpagopaes")) Then
                                ' The exam payment string is read as request id in part 0 and code
                                ' in part 1, and only in this case is nidpagesa set from
                                ' idpagamesame.
                                Dim aPAes() As String = dt.Rows(0).Item("allpagopaes").ToString.Split("|"c)
                                IdRichpaes.Text = aPAes(0)
                                pagopaes.Text = aPAes(1)
                                nidpagesa = dt.Rows(0).Item("idpagamesame")
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("protrecu")) Then protrecucre.Text = dt.Rows(0).Item("protrecu").ToString
                            If Not IsDBNull(dt.Rows(0).Item("codrecu")) Then idpagrecu.Text = dt.Rows(0).Item("codrecu").ToString

                            ' oldanno keeps the stored exam year so it can be selected again once
                            ' the licence categories are filled in below.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("anoes").ToString) Then cbEsaA.SelectedItem = dt.Rows(0).Item("anoes").ToString : oldanno = cbEsaA.SelectedItem
                            If Not IsDBNull(dt.Rows(0).Item("idnota")) Then nIdnota = dt.Rows(0).Item("idnota")
                            If Not IsDBNull(dt.Rows(0).Item("iddocum")) Then nIddocum = dt.Rows(0).Item("iddocum")
                            If Not IsDBNull(dt.Rows(0).Item("idpatposs")) Then nIdPatenti = dt.Rows(0).Item("idpatposs")
                            If Not IsDBNull(dt.Rows(0).Item("foto")) Then
                                ' Photo and signature come from byte columns; each placeholder
                                ' label is hidden only when its image exists.
                                foto.Image = GetImageFromByteArray(dt.Rows(0).Item("foto"))
                                Label49.Visible = False
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("firma")) Then
                                firma.Image = GetImageFromByteArray(dt.Rows(0).Item("firma"))
                                Label50.Visible = False
                            End If
                        End If
                        ' Each query gets its own DataTable: the previous one is disposed and a
                        ' new one created before the command text changes.
                        dt.Dispose()
                        dt = New DataTable
                        '****************campi visite medico e certmedico*********************
                        strSQl = "select * from certmedico WHERE iscritti_cod_ana = @codana"
                        commgeca.CommandText = strSQl
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using
                        If dt.Rows.Count > 0 Then
                            nIdcertMed = dt.Rows(0).Item("idcertmed")
                            If Not IsDBNull(dt.Rows(0).Item("cml")) Then oCml.Text = dt.Rows(0).Item("cml").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ann1")) Then cmAnn1.SelectedItem = dt.Rows(0).Item("ann1").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ann2")) Then cmAnn2.SelectedItem = dt.Rows(0).Item("ann2").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ann3")) Then cmAnn3.SelectedItem = dt.Rows(0).Item("ann3").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ann4")) Then cmAnn4.SelectedItem = dt.Rows(0).Item("ann4").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ann5")) Then cmAnn5.SelectedItem = dt.Rows(0).Item("ann5").ToString
                            If Not IsDBNull(dt.Rows(0).Item("noterich")) Then noteRich.Text = dt.Rows(0).Item("noterich").ToString
                            If Not IsDBNull(dt.Rows(0).Item("protocollo")) Then protmedico.Text = dt.Rows(0).Item("protocollo").ToString
                            If Not IsDBNull(dt.Rows(0).Item("idrichiesta")) Then idRichiesta.Text = dt.Rows(0).Item("idrichiesta").ToString
                            ' The request state code selects an item in cmStatorichCod; unmatched
                            ' codes keep index 0.
                            If Not IsDBNull(dt.Rows(0).Item("stato")) Then cmStatorichCod.SelectedItem = dt.Rows(0).Item("stato").ToString
                            If Not IsDBNull(dt.Rows(0).Item("ricvol")) Then cmbRiclass.SelectedItem = dt.Rows(0).Item("ricvol").ToString
                            If Not IsDBNull(dt.Rows(0).Item("cmcodpagam")) Then cmIdPagam.Text = dt.Rows(0).Item("cmcodpagam")
                            If Not IsDBNull(dt.Rows(0).Item("data")) Then cmdatid.MyDate.Text = dt.Rows(0).Item("data")
                            If dt.Rows(0).Item("cmautos").ToString <> "" Then cmCodautos.SelectedItem = dt.Rows(0).Item("cmautos")
                            If Not IsDBNull(dt.Rows(0).Item("cmpagamento")) Then
                                If dt.Rows(0).Item("cmpagamento").ToString = "N" Then cmPagam.SelectedItem = "NESSUNO"
                                If dt.Rows(0).Item("cmpagamento").ToString = "P" Then cmPagam.SelectedItem = "PAGOPA"
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("patm")) Then patCerMed.SelectedItem = dt.Rows(0).Item("patm")
                            If Not IsDBNull(dt.Rows(0).Item("cmboll")) Then
                                ' cmboll uses the same two- or three-part "|" layout as datpagopa,
                                ' so "X|123|ABC" puts 123 in cmIdRich and ABC in cmpagopa.
                                Dim aPAsmy() As String = dt.Rows(0).Item("cmboll").ToString.Split("|"c)
                                If aPAsmy.Count = 2 Then
                                    cmIdRich.Text = aPAsmy(0)
                                    cmpagopa.Text = aPAsmy(1)
                                End If
                                If aPAsmy.Count = 3 Then
                                    cmIdRich.Text = aPAsmy(1)
                                    cmpagopa.Text = aPAsmy(2)
                                End If
                            End If
                        End If
                        '**************************************************************************
                        dt.Dispose()
                        '********** carico abilitazioni ************************************
                        commgeca.CommandText = "Select * from abilitazioni where iscritti_cod_ana = @codana"
                        dt = New DataTable
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using
                        ' indxpt turns the category text into its position 0 to 14, the same order
                        ' used by matrANN, matrPatPData and the checkbox lists; a "tipo" that
                        ' matches none keeps the index of the previous row, 0 on the first.
                        Dim indxpt As Integer = 0
                        For I = 0 To dt.Rows.Count - 1
                            ' Rows lacking either category or indicator are skipped entirely,
                            ' leaving that category's controls at their reset values.
                            If Not IsDBNull(dt.Rows(I).Item("tipo")) And Not IsDBNull(dt.Rows(I).Item("indicatore")) Then
                                If Trim(dt.Rows(I).Item("tipo")) = "AM" Then indxpt = 0
                                If Trim(dt.Rows(I).Item("tipo")) = "A1" Then indxpt = 1
                                If Trim(dt.Rows(I).Item("tipo")) = "A2" Then indxpt = 2
                                If Trim(dt.Rows(I).Item("tipo")) = "A" Then indxpt = 3
                                If Trim(dt.Rows(I).Item("tipo")) = "B1" Then indxpt = 4
                                If Trim(dt.Rows(I).Item("tipo")) = "B" Then indxpt = 5
                                If Trim(dt.Rows(I).Item("tipo")) = "C1" Then indxpt = 6
                                If Trim(dt.Rows(I).Item("tipo")) = "C" Then indxpt = 7
                                If Trim(dt.Rows(I).Item("tipo")) = "D1" Then indxpt = 8
                                If Trim(dt.Rows(I).Item("tipo")) = "D" Then indxpt = 9
                                If Trim(dt.Rows(I).Item("tipo")) = "BE" Then indxpt = 10
                                If Trim(dt.Rows(I).Item("tipo")) = "C1E" Then indxpt = 11
                                If Trim(dt.Rows(I).Item("tipo")) = "CE" Then indxpt = 12
                                If Trim(dt.Rows(I).Item("tipo")) = "D1E" Then indxpt = 13
                                If Trim(dt.Rows(I).Item("tipo")) = "DE" Then indxpt = 14
                                ' "P" ticks the P box only, "E" ticks both P and E, and "R" ticks
                                ' the R box; boxes are only set, never cleared, in this loop.
                                If dt.Rows(I).Item("indicatore") = "P" Then
                                    matrPatP(indxpt).Checked = True
                                End If
                                If dt.Rows(I).Item("indicatore") = "E" Then
                                    matrPatP(indxpt).Checked = True
                                    matrPatE(indxpt).Checked = True
                                End If
                                If dt.Rows(I).Item("indicatore").ToString = "R" Then
                                    matrPatR(indxpt).Checked = True
                                End If
                                ' The idabili of each loaded category is stored in tuttelepat at
                                ' the same index, replacing the 0 set at initialization.
                                tuttelepat(indxpt).codab = dt.Rows(I).Item("idabili")
                                ' Each of the five annotations selects its text in the matching
                                ' combo of that category, so a category needs at least five combos
                                ' in matrANN.
                                If Not IsDBNull(dt.Rows(I).Item("annotaz1")) Then matrANN(indxpt)(0).SelectedItem = dt.Rows(I).Item("annotaz1").ToString
                                If Not IsDBNull(dt.Rows(I).Item("annotaz2")) Then matrANN(indxpt)(1).SelectedItem = dt.Rows(I).Item("annotaz2").ToString
                                If Not IsDBNull(dt.Rows(I).Item("annotaz3")) Then matrANN(indxpt)(2).SelectedItem = dt.Rows(I).Item("annotaz3").ToString
                                If Not IsDBNull(dt.Rows(I).Item("annotaz4")) Then matrANN(indxpt)(3).SelectedItem = dt.Rows(I).Item("annotaz4").ToString
                                If Not IsDBNull(dt.Rows(I).Item("annotaz5")) Then matrANN(indxpt)(4).SelectedItem = dt.Rows(I).Item("annotaz5").ToString
                                ' Only the five categories from BE (10) to DE (14) have a theory
                                ' box; indxpt-10 maps them to matrIndT 0 to 4, so CE at 12 uses
                                ' matrIndT(2). Here the box is set or cleared explicitly.
                                If indxpt > 9 Then
                                    If Not IsDBNull(dt.Rows(I).Item("TeoriaE")) AndAlso dt.Rows(I).Item("TeoriaE") = "S" Then matrIndT(indxpt - 10).Checked = True Else matrIndT(indxpt - 10).Checked = False
                                End If
                                ' A missing category date writes the empty-mask text, so a date
                                ' left by another row is not kept.
                                If dt.Rows(I).Item("dataabilita").ToString <> "" Then
                                    matrPatPData(indxpt).MyDate.Text = Format(dt.Rows(I).Item("dataabilita"), "dd/MM/yyyy")
                                Else
                                    matrPatPData(indxpt).MyDate.Text = "  /  /    "
                                End If

                            End If
                        Next

                        commgeca.CommandText = "Select * from newprezzi where iscritti_cod_ana = @codana"
                        dt.Dispose()
                        ' The exam year read earlier is selected again after the categories are
                        ' filled, so the stored year is the final selection.
                        If oldanno <> "" Then cbEsaA.SelectedItem = oldanno
                        dt = New DataTable
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using
                        For I = 0 To dt.Rows.Count - 1
                            ' An "EV" row fills the price-variation fields, with the amount shown
                            ' as currency in the current culture; with several such rows the last
                            ' one wins. All other rows each add a line to dgPrezzi.
                            If dt.Rows(I).Item("coddett").ToString = "EV" Then
                                cost11.Text = CDbl(dt.Rows(I).Item("importo").ToString).ToString("C")
                                moti11.Text = dt.Rows(I).Item("descr").ToString
                                txtidvariaz.Text = dt.Rows(I).Item("idnewprezzi").ToString

                            Else
                                ' The row just added is addressed as RowCount-1, and each cell is
                                ' filled only when its column is not DBNull, except the id, which
                                ' is always copied.
                                dgPrezzi.Rows.Add()
                                If Not IsDBNull(dt.Rows(I).Item("descr")) Then dgPrezzi.Item("dgDescr", dgPrezzi.RowCount - 1).Value = dt.Rows(I).Item("descr")
                                If Not IsDBNull(dt.Rows(I).Item("importo")) Then dgPrezzi.Item("dgImp", dgPrezzi.RowCount - 1).Value = dt.Rows(I).Item("importo")
                                If Not IsDBNull(dt.Rows(I).Item("coddett")) Then dgPrezzi.Item("dgMulti", dgPrezzi.RowCount - 1).Value = dt.Rows(I).Item("coddett")
                                If Not IsDBNull(dt.Rows(I).Item("escl")) Then dgPrezzi.Item("dgCompr", dgPrezzi.RowCount - 1).Value = dt.Rows(I).Item("escl")
                                dgPrezzi.Item("dgIdDett", dgPrezzi.RowCount - 1).Value = dt.Rows(I).Item("idnewprezzi")
                            End If
                        Next
                        dt.Dispose()
                        '******************** carico statini ********************************
                        dt = New DataTable
                        ' Statini rows without a protocol and with nreg not above 0 are excluded,
                        ' and rows are sorted newest datains first, then newest datafrosa, so
                        ' Rows(0) is the latest registration.
                        strSQl = "select * from statini WHERE iscritti_cod_ana = @codana and (STATINO IS NOT NULL or nreg > 0) order by datains DESC, datafrosa DESC "
                        commgeca.CommandText = strSQl
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using
                        If dt.Rows.Count > 0 Then
                            oldcodprot = dt.Rows(0).Item("idstatino")
                            ' Once a protocol exists, enrolment type, school and prefix are
                            ' locked; protocoprima keeps the loaded protocol.
                            If Not IsDBNull(dt.Rows(0).Item("statino")) Then PROTOCO.Text = dt.Rows(0).Item("statino").ToString : protocoprima.Text = PROTOCO.Text : TIPOISCR.Enabled = False : codautos.Enabled = False : prefprot.Enabled = False
                            If Not IsDBNull(dt.Rows(0).Item("marchetta")) Then CodCan.Text = dt.Rows(0).Item("marchetta").ToString
                            ' The state code is put in statorichiestacod; if it resolves to an
                            ' index above 0, statorichiesta gets the same index, so both lists
                            ' must be in the same order.
                            If Not IsDBNull(dt.Rows(0).Item("stato")) Then statorichiestacod.Text = dt.Rows(0).Item("stato").ToString : If statorichiestacod.SelectedIndex > 0 Then statorichiesta.SelectedIndex = statorichiestacod.SelectedIndex
                            ' A positive registration number is also copied to oldnreg, which
                            ' otherwise stays empty.
                            If Not modulo.IsDBNullOrEmpty(dt.Rows(0).Item("nreg").ToString) AndAlso dt.Rows(0).Item("nreg") > 0 Then nreg.Text = dt.Rows(0).Item("nreg").ToString : oldnreg.Text = nreg.Text
                            If dt.Rows(0).Item("datareg").ToString <> "" Then datreg.MyDate.Text() = dt.Rows(0).Item("datareg")
                            If dt.Rows(0).Item("datains").ToString <> "" Then datemi.MyDate.Text() = dt.Rows(0).Item("datains")
                            If dt.Rows(0).Item("datscad").ToString <> "" Then scadins.MyDate.Text() = dt.Rows(0).Item("datscad")
                            If dt.Rows(0).Item("datafrosa").ToString <> "" Then emifr.MyDate.Text() = dt.Rows(0).Item("datafrosa")
                            If dt.Rows(0).Item("scadfrosa").ToString <> "" Then scadfr.MyDate.Text() = dt.Rows(0).Item("scadfrosa")
                            ' The prefix comes from the stored "mctc" value when present;
                            ' otherwise it comes from the selected school's "pref" in dAutoscuole,
                            ' at row SelectedIndex-1 because of the "****" item, so school index 3
                            ' reads row 2. An "RM" prefix re-enables the field even if it was
                            ' locked above.
                            If Not IsDBNull(dt.Rows(0).Item("mctc")) AndAlso Trim(dt.Rows(0).Item("mctc").ToString) <> "" Then
                                prefprot.Text = dt.Rows(0).Item("mctc").ToString
                            ElseIf codautos.SelectedIndex <= 0 Then
                                ' No school is selected, so there is no pref to read.
                            ElseIf frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString = "RM" Then
                                prefprot.Enabled = True
                            Else
                                prefprot.Text = frmmenu.dAutoscuole.Item("pref", codautos.SelectedIndex - 1).Value.ToString
                                prefprot.Enabled = False
                            End If

                        End If
                        dt.Dispose()
                        '*********** carico prescizioni ************************************
                        dt = New DataTable
                        strSQl = "select * from presctecn WHERE iscritti_cod_ana = @codana"
                        commgeca.CommandText = strSQl
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(rdgeca)
                        End Using
                        If dt.Rows.Count > 0 Then

                            ' At most eight prescription rows are read, one per slot in
                            ' matrprestecn and matridpt; further rows are ignored.
                            For I = 0 To dt.Rows.Count - 1
                                If I > 7 Then Exit For
                                If Not modulo.IsDBNullOrEmpty(dt.Rows(I).Item("idprescrizione").ToString) Then matridpt(I) = CInt(dt.Rows(I).Item("idprescrizione").ToString)
                                If Not modulo.IsDBNullOrEmpty(dt.Rows(I).Item("prescrizione").ToString) Then
                                    ' presteccod1 is reset to index 0 before selecting the stored
                                    ' text, so text that matches no item gives index 0 instead of
                                    ' the previous row's choice; that index is then copied to the
                                    ' slot's combo, so presteccod1 and the PRESTEC combos must
                                    ' list items in the same order.
                                    presteccod1.SelectedIndex = 0
                                    presteccod1.SelectedItem = dt.Rows(I).Item("prescrizione").ToString
                                    matrprestecn(I).SelectedIndex = presteccod1.SelectedIndex
                                End If
                                ' Distance and speed are single fields, so the last row carrying a
                                ' value decides what is shown.
                                If Not modulo.IsDBNullOrEmpty(dt.Rows(I).Item("distanza").ToString) Then txtdistanza.Text = dt.Rows(I).Item("distanza").ToString
                                If Not modulo.IsDBNullOrEmpty(dt.Rows(I).Item("velocita").ToString) Then txtvelocita.Text = dt.Rows(I).Item("velocita").ToString
                            Next
                        End If
                        ' iscrarchiviato is True when the candidate has no row in iscritnew and
                        ' False when one exists; only row presence is tested.
                        commgeca.CommandText = "select iscritti_cod_ana from iscritnew WHERE iscritti_cod_ana = @codana"
                        Using rdgeca As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            If rdgeca.HasRows Then
                                iscrarchiviato = False
                            Else
                                iscrarchiviato = True
                            End If
                        End Using

                    Catch ex As Exception
                        ' Any failure while reading stops the remaining queries and leaves their
                        ' controls at their defaults; the text is kept in messag and is not shown
                        ' here.
                        messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
                    End Try
                    dt.Dispose()

                End Using
                ' The title and panel refresh run even after a read error, because that error was
                ' already caught; a failed connection skips them.
                Me.Text = "Modifica Dati Iscrizione - Rilascio per ESAME"
                PanAbilit.Refresh()

            Catch ex As Exception
                messag = "Errore Connessione Archivi :" & vbLf & ex.Message
            End Try
            ' Disposes the command created from dbGarbeto; the connection itself is closed by its
            ' Using block.
            commgeca.Dispose()
            ' The closing steps run whether or not loading succeeded: labels are refreshed,
            ' arContab and domanda are cleared, and checkpatente runs on the filled controls.
            etichette("RE")
            arContab = False
            checkpatente()
            domanda = False

            ' Age is computed only when a birth date is present, from that date and today's date
            ' without time.
            If datn.MyDate.Text <> "  /  /    " Then
                eta = modulo.CalcolaEtascad(CDate(datn.MyDate.Text), CDate(Now.ToShortDateString))
                txtEta.Text = eta
            End If
        End If
    End Sub

End Class
