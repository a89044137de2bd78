Partial Public Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order here fixes the index shared by matrPatP, matrPatPData and tuttelepat: the load
    ''' loop builds the first two in this order, and caricarinnovo maps each abilitazioni "tipo" to
    ''' its position, so "B" is index 5 in all three.
    ''' </summary>
    Private Shared ReadOnly categorie() As String = {"AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"}

    ''' <summary>
    ''' Prepares the lists and combos, then fills the form: from dettaglio.associa when dettaglio
    ''' opened it, otherwise from the archive for codicecandidato (set by the menu's renewal
    ''' search; "0" is a new renewal).
    ''' </summary>
    Private Sub iscrRinnovo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each category adds exactly one entry to each list, for example "CBpB" and "dataB", so
        ' both lists stay index-aligned with categorie.
        For Each cat As String In categorie
            matrPatP.Add(PanAbilit.Controls("CBp" & cat))
            matrPatPData.Add(PanAbilit.Controls("data" & cat))
        Next
        matrprestecn.AddRange({PRESTEC1, PRESTEC2, PRESTEC3, PRESTEC4, PRESTEC5, PRESTEC6, PRESTEC7, PRESTEC8})
        For Each p As ComboBox In matrprestecn
            ' One 0 per prescription combo, so matridpt(i) is the stored idprescrizione of combo
            ' i; caricarinnovo overwrites it for each row read, and combos without a stored row
            ' keep 0.
            matridpt.Add(0)
            If p.Items.Count > 0 Then p.SelectedIndex = 0
        Next
        modulo.chiamante = Me
        codautos.Items.Add("****")
        For kd As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", kd).Value IsNot Nothing Then codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", kd).Value.ToString)
        Next
        ' With "****" and exactly one school the single school is preselected at index 1; with
        ' more schools "****" stays selected.
        codautos.SelectedIndex = If(codautos.Items.Count > 2, 0, 1)
        For kd As Integer = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", kd).Value.ToString)
        Next
        ' The prompt is inserted after the loop so it lands at index 0, which the next loop
        ' selects.
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        For kd As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            For Each c As ComboBox In {PROVN, PROVR, provv, ProvSped}
                c.Items.Add(frmmenu.Dprovince.Item("sigla", kd).Value)
            Next
        Next
        For Each c As ComboBox In {STAEST, PROVN, PROVR, provv, ProvSped, SESSO, tipoiscr, tipdoc, TIPPAG, statorichiesta, cmbCausaliCod}
            If c.Items.Count > 0 Then c.SelectedIndex = 0
        Next
        datiscr.MyDate.Text = Format(Now, "dd/MM/yyyy")
        dataaccold.MyDate.Text = Format(Now, "dd/MM/yyyy")
        SEX = ""
        ' When opened by dettaglio the archive is not read: dettaglio.associa fills the form and
        ' it stays marked as modified, so closing asks for confirmation.
        If Owner IsNot Nothing AndAlso Owner.Name = "dettaglio" Then
            dettaglio.associa()
            domanda = True
            Exit Sub
        End If
        ' Val of an empty or non-numeric code is 0, which leaves the blank new form.
        If Val(codicecandidato.Text) = 0 Then Exit Sub
        caricarinnovo(CInt(codicecandidato.Text))
        ' Filling the boxes fires their TextChanged handlers, which set domanda, so it is reset
        ' here to treat a freshly loaded renewal as unchanged.
        domanda = False
    End Sub

    ''' <summary>Reads the candidate's renewal file (the tables btmconf_Click writes) into the form.</summary>
    Private Sub caricarinnovo(codana As Integer)
        ' The LEFT JOINs keep the candidate even without a visit, renewal or delivery-address row;
        ' those columns then come back as DBNull.
        Dim r As DataRow = leggianagrafepratica(codana, ", visite.idvisite, visite.datvis, visite.codmed, visite.newscad, visite.note as notevisita, rinnovi.stato as statorin, rinnovi.marcaoperativa, rinnovi.datamarca, recapitipat.*",
            "LEFT JOIN visite on iscritti.cod_ana = visite.iscritti_cod_ana LEFT JOIN rinnovi on iscritti.cod_ana = rinnovi.iscritti_cod_ana LEFT JOIN recapitipat on iscritti.cod_ana = recapitipat.iscritti_cod_ana")
        If r Is Nothing Then Exit Sub
        caricaanagrafepratica(Me, r)
        SEX = campodb(r, "sess")
        ' Each id is taken only when present, so a missing document, licence, note or visit leaves
        ' the field's previous value.
        If Not IsDBNull(r("iddocum")) Then nIddocum = r("iddocum")
        If Not IsDBNull(r("idpatposs")) Then nIdPatenti = r("idpatposs")
        If Not IsDBNull(r("idnota")) Then nIdnota = r("idnota")
        If Not IsDBNull(r("idvisite")) Then nIdvisita = r("idvisite")
        datvis.MyDate.Text = datadb(r, "datvis") : codmed.Text = campodb(r, "codmed") : newscad.MyDate.Text = datadb(r, "newscad") : noteSani.Text = campodb(r, "notevisita")
        ' statorichiestacod holds the codes at the same positions as statorichiesta's labels; an
        ' unknown stored state gives -1 and leaves the selection as it was.
        Dim ist As Integer = statorichiestacod.Items.IndexOf(campodb(r, "statorin"))
        If ist >= 0 AndAlso ist < statorichiesta.Items.Count Then statorichiesta.SelectedIndex = ist
        propat.Text = campodb(r, "marcaoperativa") : datpatins.MyDate.Text = datadb(r, "datamarca")
        ' The choice first, as dettaglio gives it: checking it fills the address, which the stored one then replaces.
        Dim scelte() As RadioButton = {spedpat1, spedpat2, spedpat3}
        ' rscelta is the index of the radio button, so "1" checks spedpat2.
        If campodb(r, "rscelta") <> "" Then scelte(CInt(campodb(r, "rscelta"))).Checked = True
        topoSped.Text = campodb(r, "rtopo") : indiSped.Text = campodb(r, "rindi") : ncivSped.Text = campodb(r, "rnciv") : LocSped.Text = campodb(r, "rlocalita") : CapSped.Text = campodb(r, "rcap")
        If campodb(r, "rprov") <> "" Then ProvSped.Text = campodb(r, "rprov")
        ' Categories held, with their dates and the abilitazioni ids the save updates.
        For Each a As DataRow In leggirighe("abilitazioni", codana).Rows
            Dim k As Integer = Array.IndexOf(categorie, campodb(a, "tipo"))
            ' A category code not in categorie is skipped.
            If k < 0 Then Continue For
            ' Keeping idabili lets the save update the existing abilitazioni row instead of adding
            ' one.
            tuttelepat(k).codab = a("idabili")
            matrPatP(k).Checked = True
            matrPatPData(k).MyDate.Text = datadb(a, "dataabilita")
        Next
        ' Runs once after every category is set, as categoria_CheckedChanged also calls it on each
        ' change.
        RIEMPICAMPI()
        Dim pt As DataTable = leggirighe("presctecn", codana)
        ' At most eight rows are read, one per combo: with 3 rows, combos 4 to 8 keep index 0 and
        ' id 0; rows past the eighth are ignored.
        For i As Integer = 0 To Math.Min(pt.Rows.Count, matrprestecn.Count) - 1
            matridpt(i) = pt.Rows(i)("idprescrizione")
            ' A prescription missing from presteccod1 gives -1, which Math.Max turns into the
            ' first entry.
            matrprestecn(i).SelectedIndex = Math.Max(0, presteccod1.Items.IndexOf(campodb(pt.Rows(i), "prescrizione")))
            ' Speed and distance are single fields, so the last row carrying a value wins.
            If campodb(pt.Rows(i), "velocita") <> "" Then txtvelocita.Text = campodb(pt.Rows(i), "velocita")
            If campodb(pt.Rows(i), "distanza") <> "" Then txtdistanza.Text = campodb(pt.Rows(i), "distanza")
        Next
        mostraprezzi(Me, leggirighe("newprezzi", codana)) ' the practice's prices, as the other enrolment forms show them
    End Sub


    ' Searches the request on the C.E.D. to take its protocol and dates into this form (dettaglio's
    ' "PRELEVA PROTOCOLLO E DATA").
    Private Sub BtnRicProt_Click(sender As Object, e As EventArgs) Handles BtnRicProt.Click
        visced.ShowDialog(Me)
    End Sub

    Private Sub btmStampe_Click(sender As Object, e As EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub

    ' Current state of the renewal on the C.E.D.
    Private Sub AggStato_Click(sender As Object, e As EventArgs) Handles AggStato.Click
        ' The request body wraps the trimmed protocol in dtt:protocollo, while the untrimmed text
        ' is passed separately.
        If aggiornastatopratica(Me, "dettaglioRinnovoPatente", "<dtt:protocollo>" & propat.Text.Trim & "</dtt:protocollo>", propat.Text) <> "" Then domanda = True
    End Sub
End Class
