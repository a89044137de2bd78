Imports MySql.Data.MySqlClient

''' <summary>
''' School fiscal data (table datifatt): e-invoicing data (regime, REA, payment, IBAN) and the
''' tax agency portal credentials used by cassa. Opened from cassa ("Dati fiscali") and from
''' newfatturaz (verify data); the school is picked in fatCodautos.
''' </summary>
Partial Public Class datifisc

    Private modificato As Boolean
    Private caricamento As Boolean

    ''' <summary>
    ''' caricamento is set first because filling the lists and setting SelectedIndex below raise
    ''' change events; while it is True those events neither mark the data as edited nor call
    ''' mostrariga before the grid has its table.
    ''' </summary>
    Private Sub datifisc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        caricamento = True
        fatCodautos.Items.Clear()
        ' Index 0 is a placeholder, and riga and btmconf treat any index of 0 or less as no school
        ' picked.
        fatCodautos.Items.Add("***selezionare***")
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            fatCodautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
        Next
        provsigla.Items.Clear() : provEstesa.Items.Clear()
        ' Both province lists get the same placeholder and then the rows in the same order, so an
        ' abbreviation and its full name always share an index.
        provsigla.Items.Add("***selezionare***") : provEstesa.Items.Add("***selezionare***")
        For i As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            provsigla.Items.Add(frmmenu.Dprovince.Item("sigla", i).Value.ToString)
            provEstesa.Items.Add(frmmenu.Dprovince.Item("provincia", i).Value.ToString)
        Next
        Dim dt As New DataTable
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySqlCommand("select * from datifatt order by codautos asc", cn)
                    Using rdr = cmd.ExecuteReader
                        ' If the query fails, dt stays an empty table with no columns, and testo
                        ' then returns "" for every field, so the form opens blank.
                        dt.Load(rdr)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Caricamento Dati Autoscuole :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
        gridAutos.DataSource = dt
        ' With exactly one school (the placeholder plus one code), that school is preselected;
        ' otherwise the placeholder is shown.
        fatCodautos.SelectedIndex = If(fatCodautos.Items.Count = 2, 1, 0)
        caricamento = False
        ' This explicit call is needed because the SelectedIndexChanged raised just above ran
        ' while caricamento was still True and did nothing.
        mostrariga()
    End Sub

    ''' <summary>The datifatt row of the school picked, or Nothing.</summary>
    Private Function riga() As DataRow
        If fatCodautos.SelectedIndex <= 0 Then Return Nothing
        ' Matching is by the codautos text; a school with no datifatt row yet gives Nothing, which
        ' mostrariga shows as empty fields.
        Return CType(gridAutos.DataSource, DataTable).AsEnumerable.FirstOrDefault(Function(r) r("codautos").ToString = fatCodautos.SelectedItem.ToString)
    End Function

    Private Shared Function testo(r As DataRow, col As String) As String
        ' An empty string comes back for a missing row, a missing column or a database null, so
        ' each field below can be filled without further checks.
        If r Is Nothing OrElse Not r.Table.Columns.Contains(col) OrElse IsDBNull(r(col)) Then Return ""
        Return r(col).ToString
    End Function

    ''' <summary>Shows the stored data of the school picked (empty fields for a new one).</summary>
    Private Sub mostrariga()
        If caricamento Then Exit Sub
        ' Every assignment below raises TextChanged or SelectedIndexChanged; the flag stops
        ' campo_Changed from marking them as edits.
        caricamento = True
        Dim r = riga()
        fatDenom.Text = testo(r, "denom")
        fatIndirizzo.Text = testo(r, "indi")
        fatLocalita.Text = testo(r, "localita")
        fatCap.Text = testo(r, "cap")
        fatProv.Text = testo(r, "prov")
        fatPiva.Text = testo(r, "piva")
        fatTelefono.Text = testo(r, "recapito")
        fatEmail.Text = testo(r, "email")
        BIS.Text = testo(r, "bis")
        nRea.Text = testo(r, "nrea")
        txtIban.Text = testo(r, "iban")
        txtIst.Text = testo(r, "istituto")
        txtCFCas.Text = testo(r, "cfdc")
        txtPassCas.Text = DecryptData(testo(r, "passdc"))
        txtPinCas.Text = DecryptData(testo(r, "pindc"))
        txtcfaz.Text = testo(r, "cfazdc")
        ' The stored code selects the hidden code list, and the shown list is moved to the same
        ' index; a code not in the list falls back to index 0.
        seleziona(regimesigle, testo(r, "regime")) : fatRegime.SelectedIndex = regimesigle.SelectedIndex
        seleziona(pagamSigle, testo(r, "pagam")) : modpagam.SelectedIndex = pagamSigle.SelectedIndex
        seleziona(provsigla, testo(r, "provrea")) : provEstesa.SelectedIndex = provsigla.SelectedIndex
        ' The position of the stored code in this fixed array is the list index: "SM" gives 2,
        ' while an empty or unknown code gives -1, which Math.Max turns into 0; btmconf maps back
        ' through the same array.
        soci.SelectedIndex = Math.Max(0, Array.IndexOf({"", "SU", "SM"}, testo(r, "soci")))
        liquidaz.SelectedIndex = Math.Max(0, Array.IndexOf({"", "LS", "LN"}, testo(r, "liqui")))
        cbTipaz.SelectedIndex = Math.Max(0, Array.IndexOf({"", "1", "2"}, testo(r, "tipazdc")))
        cbUtenza.SelectedIndex = Math.Max(0, Array.IndexOf({"", "1", "2"}, testo(r, "tiputdc")))
        ' The company's tax code box is usable only at index 2.
        txtcfaz.Enabled = cbTipaz.SelectedIndex = 2
        caricamento = False
        ' The values now shown are the stored ones, so nothing counts as edited yet.
        modificato = False
    End Sub

    Private Shared Sub seleziona(lista As ComboBox, valore As String)
        ' IndexOf returns -1 for a value not in the list, and Math.Max turns that into the
        ' placeholder at 0.
        lista.SelectedIndex = Math.Max(0, lista.Items.IndexOf(valore))
    End Sub

    Private Sub fatCodautos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fatCodautos.SelectedIndexChanged
        mostrariga()
    End Sub

    Private Sub campo_Changed(sender As Object, e As EventArgs) Handles BIS.TextChanged, fatCap.TextChanged, fatDenom.TextChanged, fatEmail.TextChanged,
            fatIndirizzo.TextChanged, fatLocalita.TextChanged, fatPiva.TextChanged, fatProv.TextChanged, fatTelefono.TextChanged, nRea.TextChanged,
            txtCFCas.TextChanged, txtIban.TextChanged, txtIst.TextChanged, txtPassCas.TextChanged, txtPinCas.TextChanged, txtcfaz.TextChanged,
            soci.SelectedIndexChanged, liquidaz.SelectedIndexChanged, cbUtenza.SelectedIndexChanged
        If Not caricamento Then modificato = True
    End Sub

    ' The shown lists and the hidden code lists are kept at the same index.
    Private Sub fatRegime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fatRegime.SelectedIndexChanged
        regimesigle.SelectedIndex = fatRegime.SelectedIndex
        campo_Changed(sender, e)
    End Sub

    Private Sub modpagam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles modpagam.SelectedIndexChanged
        pagamSigle.SelectedIndex = modpagam.SelectedIndex
        campo_Changed(sender, e)
    End Sub

    Private Sub provEstesa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles provEstesa.SelectedIndexChanged
        provsigla.SelectedIndex = provEstesa.SelectedIndex
        campo_Changed(sender, e)
    End Sub

    ''' <summary>The company's tax code is asked only for a legal person.</summary>
    Private Sub cbTipaz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipaz.SelectedIndexChanged
        txtcfaz.Enabled = cbTipaz.SelectedIndex = 2
        ' A cleared box is also what gets saved, so cfazdc is stored as "" unless index 2 is
        ' chosen.
        If Not txtcfaz.Enabled Then txtcfaz.Text = ""
        campo_Changed(sender, e)
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        ' Only an explicit Yes closes with unsaved edits; No and Cancel both keep the form open.
        If modificato AndAlso MsgBox("I dati modificati non sono stati salvati, si desidera uscire comunque ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        Close()
    End Sub

    ''' <summary>Checks and saves the school's data (insert or update of its datifatt row).</summary>
    Private Sub btmconf_Click(sender As Object, e As EventArgs) Handles btmconf.Click
        ' The checks run in order and only the first failing one is reported.
        Dim errore As String = ""
        If fatCodautos.SelectedIndex <= 0 Then
            errore = "Selezionare l'autoscuola."
        ElseIf fatDenom.Text.Trim = "" OrElse fatIndirizzo.Text.Trim = "" OrElse fatLocalita.Text.Trim = "" OrElse fatCap.Text.Trim = "" Then
            errore = "Indicare denominazione e indirizzo completo."
        ElseIf fatPiva.Text.Trim.Length <> 11 OrElse Not IsNumeric(fatPiva.Text.Trim) Then
            errore = "La partita IVA deve essere di 11 cifre."
        ElseIf fatRegime.SelectedIndex <= 0 Then
            errore = "Selezionare il regime fiscale."
        ElseIf cbTipaz.SelectedIndex = 2 AndAlso txtcfaz.Text.Trim = "" Then
            errore = "Indicare il codice fiscale dell'azienda."
        End If
        If errore <> "" Then
            msgeca.avviso.Text = errore
            msgeca.ShowDialog()
            Exit Sub
        End If
        ' Each key is both a datifatt column name and a parameter name; codautos must stay first
        ' because the update clause below skips the first key.
        Dim valori As New Dictionary(Of String, Object) From {
            {"codautos", fatCodautos.SelectedItem.ToString}, {"denom", fatDenom.Text.Trim}, {"indi", fatIndirizzo.Text.Trim}, {"localita", fatLocalita.Text.Trim},
            {"cap", fatCap.Text.Trim}, {"prov", fatProv.Text.Trim}, {"piva", fatPiva.Text.Trim}, {"recapito", fatTelefono.Text.Trim}, {"email", fatEmail.Text.Trim},
            {"bis", BIS.Text.Trim}, {"regime", regimesigle.SelectedItem.ToString}, {"pagam", If(pagamSigle.SelectedIndex > 0, pagamSigle.SelectedItem, "")},
            {"provrea", If(provsigla.SelectedIndex > 0, provsigla.SelectedItem, "")}, {"nrea", nRea.Text.Trim}, {"soci", {"", "SU", "SM"}(Math.Max(0, soci.SelectedIndex))},
            {"liqui", {"", "LS", "LN"}(Math.Max(0, liquidaz.SelectedIndex))}, {"iban", txtIban.Text.Trim}, {"istituto", txtIst.Text.Trim},
            {"cfdc", txtCFCas.Text.Trim}, {"passdc", txtPassCas.Text}, {"pindc", txtPinCas.Text},
            {"tipazdc", If(cbTipaz.SelectedIndex > 0, cbTipaz.SelectedIndex.ToString, "")}, {"cfazdc", txtcfaz.Text.Trim},
            {"tiputdc", If(cbUtenza.SelectedIndex > 0, cbUtenza.SelectedIndex.ToString, "")}}
        ' For keys codautos, denom, … the statement is "insert into datifatt (codautos,denom,…)
        ' values (@codautos,@denom,…) on duplicate key update denom=values(denom),…"; MySQL turns
        ' the insert into that update only when it collides with a primary or unique key.
        Dim sql As String = "insert into datifatt (" & String.Join(",", valori.Keys) & ") values (" & String.Join(",", valori.Keys.Select(Function(k) "@" & k)) &
            ") on duplicate key update " & String.Join(",", valori.Keys.Skip(1).Select(Function(k) k & "=values(" & k & ")"))
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Using cmd As New MySqlCommand(sql, cn)
                    For Each v In valori
                        ' Every value is passed as a parameter, so only the column names come from
                        ' the string built above.
                        cmd.Parameters.AddWithValue("@" & v.Key, v.Value)
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il salvataggio dei dati :" & vbLf & ex.Message
            msgeca.ShowDialog()
            ' On failure the form stays open and modificato is unchanged, so the edits are still
            ' on screen and still count as unsaved.
            Exit Sub
        End Try
        ' Cleared before Close so that no unsaved-data question follows a save.
        modificato = False
        Close()
    End Sub

End Class
