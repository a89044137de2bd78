Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The position of each code here is the category index k used throughout the form. matrPatP,
    ''' matrPatPData, matrANN and the Tag of each annotation combo all use it, so the order must not
    ''' change.
    ''' </summary>
    Private Shared ReadOnly categorie() As String = {"AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"}

    ''' <summary>
    ''' Prepares the category lists and the combos, then fills the form: from dettaglio.associa
    ''' when dettaglio opened it, otherwise from the archive for codicecandidato ("0" = new).
    ''' </summary>
    Private Sub iscrPATCQC_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' liste(k) must belong to categorie(k). Swapping two entries would attach one category's
        ' annotation combos to another's checkbox.
        Dim liste() As List(Of ComboBox) = {matrannAM, matrannA1, matrannA2, matrannA, matrannB1, matrannB, matrannC1, matrannC, matrannD1, matrannD, matrannBE, matrannC1E, matrannCE, matrannD1E, matrannDE}
        For k As Integer = 0 To categorie.Length - 1
            ' Control names are built from a prefix plus the code, e.g. "CBpC1E" and "dataC1E".
            matrPatP.Add(PanAbilit.Controls("CBp" & categorie(k)))
            matrPatPData.Add(PanAbilit.Controls("data" & categorie(k)))
            For n As Integer = 1 To 5
                Dim c As Control = PanAbilit.Controls("ann" & n & categorie(k))
                ' On a single-line If, both statements after Then run only for a control that
                ' exists. Missing ann boxes are skipped, so a list can hold fewer than five
                ' combos. The Tag stores k so the combo points back to its category.
                If c IsNot Nothing Then liste(k).Add(c) : c.Tag = k
            Next
            matrANN.Add(liste(k))
        Next
        modulo.chiamante = Me
        ' "****" sits at index 0, which is why school rows are read at SelectedIndex - 1.
        codautos.Items.Add("****")
        For kd As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", kd).Value IsNot Nothing Then codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", kd).Value.ToString)
        Next
        For kd As Integer = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", kd).Value.ToString)
        Next
        ' The prompt is inserted after the fill, so it lands at index 0 and Desteri row r shows at
        ' index r + 1.
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        For kd As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            ' All four combos receive the same sigla list in the same order. The index copy from
            ' PROVR to ProvSped relies on this.
            For Each c As ComboBox In {PROVN, PROVR, ProvSped, provcorso}
                c.Items.Add(frmmenu.Dprovince.Item("sigla", kd).Value)
            Next
            provCia.Items.Add(frmmenu.Dprovince.Item("provincia", kd).Value)
        Next
        For Each c As ComboBox In {STAEST, PROVN, PROVR, ProvSped, provcorso, provCia, SESSO, tipoiscr, tipdoc, TIPPAG, tipcorso, cbModulo, cbdecreto, cmbCausaliCod}
            ' Empty combos are skipped because setting SelectedIndex 0 on an empty list throws.
            If c.Items.Count > 0 Then c.SelectedIndex = 0
        Next
        For Each l As List(Of ComboBox) In matrANN
            For Each c As ComboBox In l
                If c.Items.Count > 0 Then c.SelectedIndex = 0
            Next
        Next
        ' With exactly one school, Items.Count is 2, so index 1 preselects it. With more schools
        ' the placeholder stays.
        codautos.SelectedIndex = If(codautos.Items.Count > 2, 0, 1)
        datiscr.MyDate.Text = Format(Now, "dd/MM/yyyy")
        dataaccold.MyDate.Text = Format(Now, "dd/MM/yyyy")
        SEX = ""
        ' When dettaglio opened the form, associa fills it and the archive load is skipped.
        If Owner IsNot Nothing AndAlso Owner.Name = "dettaglio" Then
            dettaglio.associa()
            Exit Sub
        End If
        ' Val gives 0 for "0" or for text that is not a number, so a new registration loads
        ' nothing.
        If Val(codicecandidato.Text) > 0 Then caricapatcqc(CInt(codicecandidato.Text))
    End Sub

    ''' <summary>Reads the candidate's CQC file (the tables btmconf_Click writes) into the form.</summary>
    Private Sub caricapatcqc(codana As Integer)
        ' LEFT JOINs let a candidate load even without payment, licence or foreign-CQC rows. Their
        ' columns then come back DBNull.
        Dim r As DataRow = leggianagrafepratica(codana, ", pagamesami.idpagamesame, pagamesami.allpagopa, patentiCQC.*, cqcestere.*",
            "LEFT JOIN pagamesami on iscritti.cod_ana = pagamesami.iscritti_cod_ana LEFT JOIN patentiCQC on iscritti.cod_ana = patentiCQC.iscritti_cod_ana LEFT JOIN cqcestere on iscritti.cod_ana = cqcestere.iscritti_cod_ana")
        If r Is Nothing Then Exit Sub
        caricaanagrafepratica(Me, r)
        SEX = campodb(r, "sess")
        If Not IsDBNull(r("iddocum")) Then nIddocum = r("iddocum")
        If Not IsDBNull(r("idpatposs")) Then nIdPatenti = r("idpatposs")
        If Not IsDBNull(r("idnota")) Then nIdnota = r("idnota")
        If Not IsDBNull(r("idpagamesame")) Then nidpagesa = r("idpagamesame")
        If Not IsDBNull(r("idcqcestera")) Then idcqcest = r("idcqcestera")
        IdRichpaes.Text = campodb(r, "allpagopa")
        If campodb(r, "tipocqc") = "CARD" OrElse campodb(r, "npatestera") <> "" Then tipoiscr.SelectedIndex = 1
        ' The stored code is looked up in the code combo and its index is applied to the
        ' description combo, whose handler mirrors it back. A code that is not found gives -1 and
        ' leaves the state unchanged.
        Dim ist As Integer = statorichiestacod.Items.IndexOf(campodb(r, "stato"))
        If ist >= 0 AndAlso ist < statorichiesta.Items.Count Then statorichiesta.SelectedIndex = ist
        protprec.Text = campodb(r, "protprec") : protrichpat.Text = campodb(r, "protpat") : autcorso.Text = campodb(r, "autcorso")
        If campodb(r, "provcorso") <> "" Then provcorso.SelectedItem = campodb(r, "provcorso")
        ncqccard.Text = campodb(r, "ncqccard") : propat.Text = campodb(r, "protocollo")
        datpatins.MyDate.Text = datadb(r, "datains") : DatPatpre.MyDate.Text = datadb(r, "datapre") : datpatvar.MyDate.Text = datadb(r, "datavar")
        datpatApp.MyDate.Text = datadb(r, "dataapp") : datfincorso.MyDate.Text = datadb(r, "dafincorso") : dComun.MyDate.Text = datadb(r, "dcomun") : dInizio.MyDate.Text = datadb(r, "diniz")
        If campodb(r, "mctc") <> "" Then prefprot.Text = campodb(r, "mctc")
        For Each a As CheckBox In {AbiC1, AbiC1E, AbiD1, AbiD1E, AbiC, AbiCE, AbiD, AbiDE}
            ' The column name is the checkbox name without "Abi", lower-cased, e.g. AbiC1E reads
            ' "c1e". DBNull counts as unchecked.
            Dim col As String = a.Name.Substring(3).ToLower
            a.Checked = Not IsDBNull(r(col)) AndAlso CBool(r(col))
        Next
        For Each a As DataRow In leggirighe("abilitazioni", codana).Rows
            ' A category type that is not in categorie gives -1, and the row is ignored.
            Dim k As Integer = Array.IndexOf(categorie, campodb(a, "tipo"))
            If k < 0 Then Continue For
            tuttelepat(k).codab = a("idabili")
            ' Setting Checked raises the CBp handler, which shows the date and annotation fields
            ' for this category.
            matrPatP(k).Checked = True
            matrPatPData(k).MyDate.Text = datadb(a, "dataabilita")
            ' Math.Min limits the loop to the combos that exist. Columns annotaz1 to annotaz5 fill
            ' combos 0 to 4.
            For n As Integer = 0 To Math.Min(5, matrANN(k).Count) - 1
                If campodb(a, "annotaz" & (n + 1)) <> "" Then matrANN(k)(n).SelectedItem = campodb(a, "annotaz" & (n + 1))
            Next
        Next
        mostraprezzi(Me, leggirighe("newprezzi", codana)) ' the practice's prices, as the other enrolment forms show them
    End Sub

End Class
