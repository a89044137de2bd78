Imports MySql.Data.MySqlClient

Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the lists, then, for an existing candidate, shows the enrolment: personal data,
    ''' categories, price list, the latest statino (protocol, date, registry) and the guardian and
    ''' companions (guiaccomp). An error is kept in messag, which iscrizione_Shown shows.
    ''' </summary>
    Private Sub iscrizione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Records when this load started.
        iniziata = Now
        matrPatP = New List(Of CheckBox) : matrPatPData = New List(Of MiaData) : matrANN = New List(Of List(Of ComboBox))
        matriciiscr(Me, matrPatP, matrPatPData, matrANN)
        ' Sizes tuttelepat so that slot i pairs with checkbox i of matrPatP. An empty list gives
        ' an empty array.
        ReDim tuttelepat(matrPatP.Count - 1)
        listeiscr(Me)
        tipoiscr.SelectedIndex = 0
        For Each cb In {tipdoc, cmbCausaliCod}
            If cb.Items.Count > 0 Then cb.SelectedIndex = 0
        Next
        dataaccold.MyDate.Text = Today.ToShortDateString
        SEX = ""
        ' Val returns 0 for "0", for blank text and for text that starts with a letter, so all of
        ' these stop here with only the defaults set.
        If Val(codicecandidato.Text) = 0 Then Exit Sub
        Try
            ' Text such as "12abc" passes the Val check (12) but makes CLng throw, which lands in
            ' the Catch below.
            Dim coda = CLng(codicecandidato.Text)
            Dim d = caricaiscr(Me, coda, iscrarchiviato)
            Dim cods = abilitaiscr(Me, coda)
            ' The codes are stored by position, so entry i belongs to the licence checkbox at
            ' index i.
            For i = 0 To cods.Length - 1 : tuttelepat(i).codab = cods(i) : Next
            SEX = d("sess").ToString
            ' A null column leaves the id it would set untouched.
            If Not IsDBNull(d("idnota")) Then nIdnota = CInt(d("idnota"))
            If Not IsDBNull(d("idpatposs")) Then nIdPatenti = CInt(d("idpatposs"))
            If Not IsDBNull(d("iddocum")) Then nIddocum = CInt(d("iddocum"))
            Dim st As New DataTable, g As New DataTable
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                ' Ordering by idstatino descending with limit 1 returns only the latest statino.
                Using cmd As New MySqlCommand("select * from statini where iscritti_cod_ana = @coda order by idstatino desc limit 1", cn)
                    cmd.Parameters.AddWithValue("@coda", coda)
                    Using r = cmd.ExecuteReader : st.Load(r) : End Using
                    ' The @coda parameter is kept when only the text changes, so both queries
                    ' filter on the same candidate.
                    cmd.CommandText = "select * from guiaccomp where iscritti_cod_ana = @coda"
                    Using r = cmd.ExecuteReader : g.Load(r) : End Using
                End Using
            End Using
            ' With no statino row, oldcodprot and the protocol fields keep their current values.
            If st.Rows.Count > 0 Then
                oldcodprot = CInt(st.Rows(0)("idstatino"))
                mostrais(Me, "propat", st.Rows(0)("statino"))
                mostrais(Me, "datemi", st.Rows(0)("datains"))
                ' The registry number is shown only if it is numeric and above zero, so "0" or an
                ' empty value is skipped.
                If Val(st.Rows(0)("nreg").ToString) > 0 Then mostrais(Me, "nreg", st.Rows(0)("nreg"))
                mostrais(Me, "datreg", st.Rows(0)("datareg"))
            End If
            If g.Rows.Count > 0 Then
                Dim r = g.Rows(0)
                ' Each entry is "control|column". For example, "nomgen|nominativo" shows column
                ' nominativo in control nomgen. Only the first guiaccomp row is read.
                For Each c In {"nomgen|nominativo", "Tnatoil|datan", "locnT|cittan", "provnT|provn", "staestT|stat", "siglaestT|siglas", "loceT|cittae"}
                    mostrais(Me, c.Split("|"c)(0), r(c.Split("|"c)(1)))
                Next
                For n = 1 To 3
                    For Each c In {"noma|nominativoa", "EMISSA|datemissa", "NPATPOSSA|npatpossa", "natoila|datana", "locna|cittana", "provna|provna", "staesta|stata", "siglaesta|siglaa", "locea|cittaea"}
                        ' The companion number goes on both names. For n = 2, column nominativoa2
                        ' fills control noma2.
                        mostrais(Me, c.Split("|"c)(0) & n, r(c.Split("|"c)(1) & n))
                    Next
                Next
                ' A null genitore becomes "" and Val gives 0, so the box is left unchecked.
                gentut1.Checked = Val(r("genitore").ToString) = 1
            End If
            ' Runs after the licence checkboxes have been loaded, so the licence text reflects
            ' them.
            RIEMPICAMPI()
        Catch ex As Exception
            ' Any failure skips the remaining steps, so the form can stay partly filled.
            messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
        End Try
    End Sub

    Private Function LOCN_Validaloca(sender As Object) As Boolean
        Return validaloca(Me, sender)
    End Function

    Private Sub locn_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Locn.Validating, Locr.Validating, locna1.Validating, locna2.Validating, locna3.Validating
        If sender.Text.Trim = "" Then
            If sender.Name = "Locn" Then PROVN.SelectedIndex = 0
            ' Both statements after Then belong to the If, so Capr is cleared only for Locr.
            If sender.Name = "Locr" Then PROVR.SelectedIndex = 0 : Capr.Text = ""
        ElseIf Not LOCN_Validaloca(sender) Then
            ' A locality that fails the check keeps focus in the field.
            e.Cancel = True
        End If
    End Sub

    Private Sub STAEST_SelectedIndexChanged(sender As Object, e As EventArgs) Handles STAEST.SelectedIndexChanged
        domanda = True
        ' domanda is set first, so any change counts as an edit even when an Italian locality
        ' blocks the update.
        If Locn.Text.Trim <> "" Then Exit Sub
        ' Index 0 means no country, so item n reads row n-1 of frmmenu.Desteri.
        SiglaEst.Text = If(STAEST.SelectedIndex > 0, frmmenu.Desteri.Item("sigla", STAEST.SelectedIndex - 1).Value.ToString, "")
        CODCODF.Text = If(STAEST.SelectedIndex > 0, frmmenu.Desteri.Item("codf", STAEST.SelectedIndex - 1).Value.ToString, "")
    End Sub
End Class
