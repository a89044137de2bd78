' Loads registrants that have a licence number from MySQL into the eleIscritti grid through BsAna,
' and lists already saved licence records in ELEISCRITTIELAB through BsPat. The start button
' validates the selection and opens a portal dialog with the chosen driving school's credentials.
' salvadati writes the licence details typed into the form's fields, the ticked categories and the
' grid row's contacts into dbpatenti and its related tables in one transaction. Errors travel
' between methods through the shared messag string. The Shown handler must fill matrPatP and
' matrPatPData before salvadati can save categories.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports GarbeTo.isplWebRequest

Partial Public Class creaarchivio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the registrant query and binds the result to the grid. Any failure is reported only
    ''' through messag, and the grid keeps its previous source.
    ''' </summary>
    Private Sub CaricaDatixxx(ByVal sAnno As String)
        Me.Cursor = Cursors.WaitCursor
        ' CARICA GLI ISCRITTI DA ELABORARE
        Dim strsql As String = ""
        Dim dtb As New DataTable
        Dim cmdM As New MySqlClient.MySqlCommand

        ' INNER JOIN drops registrants with no rilasci row, while LEFT JOIN keeps those without a
        ' recapititel row. A registrant with several rilasci or contact rows appears once per
        ' combination.
        strsql = "SELECT iscritti.cod_ana, iscritti.cogn, iscritti.nom, iscritti.codfis, rilasci.npatente, rilasci.datarilas, rilasci.datascad, year(rilasci.datarilas) as annori, rilasci.elaborato, tel1,ubi1,email from "
        strsql = strsql & "iscritti INNER JOIN rilasci on iscritti.cod_ana = rilasci.iscritti_cod_ana left JOIN RECAPITITEL ON recapititel.iscritti_cod_ana = iscritti.cod_ana "
        ' Whether to filter by year depends on the combo's item, but the value bound is sAnno.
        ' "TUTTO" skips the year clause, leaving just "where" before the licence condition.
        If cmbAnno.SelectedItem <> "TUTTO" Then
            strsql = strsql & "where year(rilasci.datarilas)= @anno and "
            cmdM.Parameters.AddWithValue("@anno", sAnno)
        Else
            strsql = strsql & "where "
        End If
        ' The quoting produces `trim(rilasci.npatente) <> ""`, so rows whose licence number is
        ' blank or only spaces are excluded just like NULL ones.
        strsql = strsql & "rilasci.npatente Is Not NULL And trim(rilasci.npatente) <> """ & """ " & "order by rilasci.datarilas, iscritti.cogn ASC, iscritti.nom ASC"


        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                cmdM.Connection = cn
                cmdM.CommandText = strsql
                Try
                    Using dr As MySqlDataReader = cmdM.ExecuteReader
                        dtb.Load(dr)
                    End Using
                    ' Adds an empty text column after loading, so each row has a message slot that
                    ' is not part of the query.
                    Dim datC As New DataColumn("messagi", GetType(String))
                    datC.DefaultValue = ""
                    dtb.Columns.Add(datC)
                    BsAna.DataSource = dtb
                    eleIscritti.DataSource = BsAna


                    ' Clone copies only the columns, so dtprov starts with no rows.
                    dtprov = dtb.Clone

                Catch ex As Exception
                    messag = "Errore durante il caricamento degli iscritti :" & vbLf & ex.Message
                End Try
            End Using

        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message

        End Try
        dtb.Dispose()
        cmdM.Dispose()

        txtanno.Text = cmbAnno.SelectedItem
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Each time this form is activated, every open form of the application is made visible and
    ''' restored to normal size. On Error Resume Next lets the loop continue past a form that
    ''' refuses the change.
    ''' </summary>
    Private Sub creaScadenze_Activated(sender As System.Object, e As System.EventArgs) Handles MyBase.Activated
        Dim f As Form

        On Error Resume Next

        For Each f In Application.OpenForms
            f.Visible = True
            f.WindowState = FormWindowState.Normal
        Next
    End Sub

    ''' <summary>
    ''' Index 0 of codautos is treated as "no choice", so row SelectedIndex - 1 of
    ''' frmmenu.dAutoscuole supplies the credentials. For example, item 2 reads row 1.
    ''' </summary>
    Private Sub BtnConfImpegno_Click(sender As Object, e As EventArgs) Handles BtnAvvia.Click

        ' VERIFICA CHE CI SIANO ISCRITTI DA ELABORARE
        If eleIscritti.RowCount = 0 Then
            MsgBox("Nessun iscritto da elaborare.")
            Exit Sub
        End If
        'CONTROLLA LA SELEZIONE DELL'AUTOSCUOLA
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare l'autoscuola da utilizzare per questa connessione.")
            codautos.DroppedDown = True

            Exit Sub
        End If

        ' SVUOTA LE CASELLE DI TESTO
        svuotatutto()

        'Carica url del posrale automobilista
        Dim url_portale As String = My.Settings.urlministero & "RichiestaPatenti"

        ' ShowDialog blocks until the dialog closes. Its DATO is read only afterwards.
        Dim dlg_login As New connessioneportalenew
        dlg_login.userp.Text = frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString
        dlg_login.passp.Text = frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        dlg_login.pinp.Text = frmmenu.dAutoscuole("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        dlg_login.linkdestinazione.Text = url_portale
        dlg_login.azione.Text = "RECUPERAARCHIVIO"
        dlg_login.ShowDialog(Me)
        Dim Str_risp As String = dlg_login.DATO

        ' Rows whose message text contains the update-and-insert phrase get today's date. CDate of
        ' the short date string drops the time part.
        For icsc As Integer = eleIscritti.RowCount - 1 To 0 Step -1
            If InStr(eleIscritti("elemessagi", icsc).Value.ToString.ToUpper, "AGGIORNAMENTO ED INSERIMENTO") Then
                eleIscritti("eledataelab", icsc).Value = CDate(Now.ToShortDateString)
            End If
        Next
        ' While dtprov has rows, only the row numbers are rewritten. Otherwise IMPOSTAFILTRI
        ' reapplies the filter, which also renumbers.
        If dtprov.Rows.Count > 0 Then
            For icsc As Integer = 0 To eleIscritti.Rows.Count - 1
                eleIscritti("ncol", icsc).Value = icsc + 1
            Next
        Else
            IMPOSTAFILTRI()
        End If

        ' rielabora gli elaborati
        caricaelaborati()

    End Sub

    ''' <summary>
    ''' Saves the form's current fields for registrant nCodIscritto, using grid row nIcscan for the
    ''' contacts. Returns "OK", or the error text when something failed. In both cases the form's
    ''' fields are cleared afterwards.
    ''' </summary>
    Public Function salvadati(nCodIscritto As Integer, nIcscan As Integer) As String
        Dim nCodiceDBPAT As Integer
        Dim strsql As String = ""
        nCodiceDBPAT = 0
        Dim strRis As String
        ' Cleared first, so a non-empty messag at the end can only come from this call.
        messag = ""
        Dim cMySqlTrans As MySqlTransaction
        Dim cmdM As New MySqlClient.MySqlCommand
        Try

            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                cmdM.Connection = cn
                ' All statements below run on cmdM or cmdC inside this one transaction, so a
                ' failure at any step undoes the earlier ones.
                cMySqlTrans = cn.BeginTransaction()
                cmdM.Transaction = cMySqlTrans

                '--------------------
                ' INSERIMENTO RECORD
                '--------------------
                Try
                    strsql = "INSERT INTO DBPATENTI (cogn, nom, datan, cittan, provn, cittae, stat, statoesteso,sess, codfis, indi, cittar, capr, provr,"
                    strsql = strsql & " topo, nciv, npatposs, emisspat, scadpat, tipocqc, scadm, scadp, lastUpdate,iscritti_cod_ana)"
                    ' The ? placeholders are bound by position, so the 24 Add calls below must
                    ' stay in exactly this column order. ON DUPLICATE KEY UPDATE turns the insert
                    ' into an update when a unique key already matches.
                    strsql = strsql & " VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?) on duplicate key update cogn=VALUES(cogn), nom=VALUES(nom),datan=VALUES(datan),"
                    strsql = strsql & "cittan=VALUES(cittan),provn=VALUES(provn),cittae=VALUES(cittae),stat=VALUES(stat),statoesteso=VALUES(statoesteso),sess=VALUES(sess),codfis=VALUES(codfis),indi=VALUES(indi),"
                    strsql = strsql & "cittar=VALUES(cittar),capr=VALUES(capr),provr=VALUES(provr),"
                    strsql = strsql & "topo=VALUES(topo),nciv=VALUES(nciv),npatposs=VALUES(npatposs),emisspat=VALUES(emisspat),scadpat=VALUES(scadpat),scadm=VALUES(scadm),scadp=VALUES(scadp),lastupdate=VALUES(lastupdate),iscritti_cod_ana=VALUES(iscritti_cod_ana)"

                    cmdM.CommandText = strsql
                    cmdM.Parameters.Add("@cogn", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@nom", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@datan", MySqlDbType.Date)
                    cmdM.Parameters.Add("@cittan", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@provn", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@cittae", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@stat", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@statoesteso", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@sess", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@codfis", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@indi", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@cittar", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@capr", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@provr", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@topo", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@nciv", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@npatposs", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@emisspat", MySqlDbType.Date)
                    cmdM.Parameters.Add("@scadpat", MySqlDbType.Date)
                    cmdM.Parameters.Add("@tipocqc", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@scadm", MySqlDbType.Date)
                    cmdM.Parameters.Add("@scadp", MySqlDbType.Date)
                    cmdM.Parameters.Add("@lastupdate", MySqlDbType.Date)
                    cmdM.Parameters.Add("@iscritti_cod_ana", MySqlDbType.Int32)
                    cmdM.Parameters("@cogn").Value = Trim(cog.Text)
                    cmdM.Parameters("@nom").Value = Trim(Nom.Text)
                    ' The birth date has no empty check. A blank or invalid date makes CDate
                    ' throw, which reaches the catch below, rolls back and sets messag.
                    cmdM.Parameters("@datan").Value = Format(CDate(datn.MyDate.Text), "yyyy-MM-dd")
                    ' Optional text fields are trimmed and sent as NULL when empty, instead of as
                    ' an empty string.
                    If Trim(Locn.Text) <> "" Then
                        cmdM.Parameters("@cittan").Value = Trim(Locn.Text)
                    Else
                        cmdM.Parameters("@cittan").Value = DBNull.Value
                    End If
                    If provn.Text <> "" Then
                        cmdM.Parameters("@provn").Value = provn.Text
                    Else
                        cmdM.Parameters("@provn").Value = DBNull.Value
                    End If
                    If Trim(Loce.Text) <> "" Then
                        cmdM.Parameters("@cittae").Value = Trim(Loce.Text)
                    Else
                        cmdM.Parameters("@cittae").Value = DBNull.Value
                    End If
                    If SiglaEst.Text <> "" Then
                        cmdM.Parameters("@stat").Value = SiglaEst.Text
                    Else
                        cmdM.Parameters("@stat").Value = DBNull.Value
                    End If
                    If staest.Text <> "" Then
                        cmdM.Parameters("@statoesteso").Value = staest.Text
                    Else
                        cmdM.Parameters("@statoesteso").Value = DBNull.Value
                    End If
                    cmdM.Parameters("@sess").Value = sesso.Text
                    If Trim(Codf.Text) <> "" Then
                        cmdM.Parameters("@codfis").Value = Trim(Codf.Text)
                    Else
                        cmdM.Parameters("@codfis").Value = DBNull.Value
                    End If
                    If Trim(Indr.Text) <> "" Then
                        cmdM.Parameters("@indi").Value = Trim(Indr.Text)
                    Else
                        cmdM.Parameters("@indi").Value = DBNull.Value
                    End If
                    If Trim(Locr.Text) <> "" Then
                        cmdM.Parameters("@cittar").Value = Trim(Locr.Text)
                    Else
                        cmdM.Parameters("@cittar").Value = DBNull.Value
                    End If
                    If Trim(Capr.Text) <> "" Then
                        cmdM.Parameters("@capr").Value = Trim(Capr.Text)
                    Else
                        cmdM.Parameters("@capr").Value = DBNull.Value
                    End If
                    If provr.Text <> "" Then
                        cmdM.Parameters("@provr").Value = provr.Text
                    Else
                        cmdM.Parameters("@provr").Value = DBNull.Value
                    End If
                    If Trim(Topr.Text) <> "" Then
                        cmdM.Parameters("@topo").Value = Trim(Topr.Text)
                    Else
                        cmdM.Parameters("@topo").Value = DBNull.Value
                    End If
                    If Trim(NCIVR.Text) <> "" Then
                        cmdM.Parameters("@nciv").Value = Trim(NCIVR.Text)
                    Else
                        cmdM.Parameters("@nciv").Value = DBNull.Value
                    End If
                    If Trim(npatposs.Text) <> "" Then
                        cmdM.Parameters("@npatposs").Value = Trim(npatposs.Text)
                    Else
                        cmdM.Parameters("@npatposs").Value = DBNull.Value
                    End If
                    ' "  /  /    " is the empty state of the date mask, the same value svuotatutto
                    ' writes, and it is stored as NULL.
                    If emiss.MyDate.Text <> "  /  /    " Then
                        cmdM.Parameters("@emisspat").Value = Format(CDate(emiss.MyDate.Text), "yyyy-MM-dd")
                    Else
                        cmdM.Parameters("@emisspat").Value = DBNull.Value
                    End If
                    If scad.MyDate.Text <> "  /  /    " Then
                        cmdM.Parameters("@scadpat").Value = Format(CDate(scad.MyDate.Text), "yyyy-MM-dd")
                    Else
                        cmdM.Parameters("@scadpat").Value = DBNull.Value
                    End If
                    If Trim(tipocqc.Text) <> "" Then
                        cmdM.Parameters("@tipocqc").Value = Trim(tipocqc.Text)
                    Else
                        cmdM.Parameters("@tipocqc").Value = DBNull.Value
                    End If
                    If scadm.MyDate.Text <> "  /  /    " Then
                        cmdM.Parameters("@scadm").Value = Format(CDate(scadm.MyDate.Text), "yyyy-MM-dd")
                    Else
                        cmdM.Parameters("@scadm").Value = DBNull.Value
                    End If
                    If scadp.MyDate.Text <> "  /  /    " Then
                        cmdM.Parameters("@scadp").Value = Format(CDate(scadp.MyDate.Text), "yyyy-MM-dd")
                    Else
                        cmdM.Parameters("@scadp").Value = DBNull.Value
                    End If
                    ' The date without time, formatted for MySQL. For example, any moment of a
                    ' given day yields that day as yyyy-MM-dd.
                    cmdM.Parameters("@lastupdate").Value = Format(CDate(Now.ToShortDateString), "yyyy-MM-dd")
                    cmdM.Parameters("@iscritti_cod_ana").Value = nCodIscritto
                    cmdM.ExecuteNonQuery()
                    ' inserisce le abilitazioni della patente
                    strsql = "select iddbpatenti from dbpatenti where codfis = @codfisric"
                    ' A command that has bound unnamed (?) parameters refuses a named one, so this
                    ' select runs on a command of its own, in the same transaction.
                    Using cmdC As New MySqlCommand(strsql, cn, cMySqlTrans)
                        cmdC.Parameters.AddWithValue("@codfisric", Codf.Text.Trim)
                        Using dr As MySqlDataReader = cmdC.ExecuteReader
                            If dr.HasRows Then
                                dr.Read()
                                ' If no dbpatenti row has this tax code, nCodiceDBPAT keeps its
                                ' initial 0 and the statements below use 0 as the id.
                                nCodiceDBPAT = dr.Item(0)
                            End If
                        End Using
                    End Using
                    ' Deletes every category of this record and then reinserts only the ticked
                    ' ones, so the stored set matches the checkboxes.
                    cmdM.CommandText = "DELETE FROM abidbpat WHERE dbpatenti_id = " & nCodiceDBPAT
                    cmdM.ExecuteNonQuery()
                    ' Removes the 24 positional parameters, so the category insert binds only its
                    ' own three.
                    cmdM.Parameters.Clear()
                    cmdM.Parameters.Add("@dbpatenti_id", MySqlDbType.Int32)
                    cmdM.Parameters.Add("@tipo", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@dataabi", MySqlDbType.Date)
                    ' matrPatP and matrPatPData are paired by index. The checkbox tab order must
                    ' follow the same category sequence in which the date controls were added.
                    For i = 0 To matrPatP.Count - 1
                        If matrPatP(i).Checked Then
                            strsql = "INSERT INTO abidbpat (dbpatenti_id, tipo, dataabi) VALUES (?,?,?)"
                            cmdM.CommandText = strsql
                            cmdM.Parameters("@dbpatenti_id").Value = nCodiceDBPAT
                            ' Drops the "CBp" prefix to get the category. For example, CBpB1 gives
                            ' "B1" and CBpC1E gives "C1E".
                            cmdM.Parameters("@tipo").Value = matrPatP(i).Name.Substring(3)
                            If matrPatPData(i).MyDate.Text <> "  /  /    " Then
                                cmdM.Parameters("@dataabi").Value = Format(CDate(matrPatPData(i).MyDate.Text), "yyyy-MM-dd")
                            Else
                                cmdM.Parameters("@dataabi").Value = DBNull.Value
                            End If
                            cmdM.ExecuteNonQuery()
                        End If
                    Next
                    cmdM.Parameters.Clear()

                    ' One contact row per record, inserted or overwritten through its key. The
                    ' values come from the grid row nIcscan, which the load query filled from
                    ' tel1, ubi1 and email.
                    cmdM.CommandText = "INSERT INTO recdbpat (dbpatenti_id, tel1, ubi1, indirizzo) VALUES (?,?,?,?) on duplicate key update tel1=VALUES(tel1), ubi1=VALUES(ubi1), indirizzo =VALUES(indirizzo)"
                    cmdM.Parameters.Add("@dbpatenti_id", MySqlDbType.Int32)
                    cmdM.Parameters.Add("@tel1", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@ubi1", MySqlDbType.VarChar)
                    cmdM.Parameters.Add("@indirizzo", MySqlDbType.VarChar)
                    cmdM.Parameters("@dbpatenti_id").Value = nCodiceDBPAT
                    If IsDBNullOrEmpty(eleIscritti("eletel1", nIcscan).Value.ToString) = False Then
                        cmdM.Parameters("@tel1").Value = eleIscritti("eletel1", nIcscan).Value.ToString
                    Else
                        cmdM.Parameters("@tel1").Value = DBNull.Value
                    End If
                    If IsDBNullOrEmpty(eleIscritti("eledesc1", nIcscan).Value.ToString) = False Then
                        cmdM.Parameters("@ubi1").Value = eleIscritti("eledesc1", nIcscan).Value.ToString
                    Else
                        cmdM.Parameters("@ubi1").Value = DBNull.Value
                    End If
                    If IsDBNullOrEmpty(eleIscritti("eleemail", nIcscan).Value.ToString) = False Then
                        cmdM.Parameters("@indirizzo").Value = eleIscritti("eleemail", nIcscan).Value.ToString
                    Else
                        cmdM.Parameters("@indirizzo").Value = DBNull.Value
                    End If
                    cmdM.ExecuteNonQuery()
                    cmdM.Parameters.Clear()

                    cmdM.Parameters.Add("@elaborato", MySqlDbType.Date)
                    ' Marks every rilasci row of the registrant with today's date. After a reload,
                    ' these rows are the ones the "elaborato Is Null" filter hides.
                    strsql = "Update rilasci set elaborato=? where iscritti_cod_ana =" & nCodIscritto
                    cmdM.CommandText = strsql
                    cmdM.Parameters("@elaborato").Value = Format(Now, "yyyy-MM-dd")
                    cmdM.ExecuteNonQuery()
                    cMySqlTrans.Commit()

                Catch ex As Exception
                    ' The rollback has its own Try so that a rollback failure does not replace the
                    ' original error in messag.
                    Try
                        cMySqlTrans.Rollback()
                    Catch ex2 As Exception

                    End Try
                    messag = "Errore durante il salvataggio dei dati :" & vbLf & ex.Message
                End Try
                cMySqlTrans.Dispose()
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        cmdM.Dispose()

        ' On success, the tax code is added to the codicifiscali list before the fields are
        ' cleared. DoEvents lets the form repaint between saves.
        If messag <> "" Then
            svuotatutto()
            strRis = messag
        Else
            codicifiscali.Items.Add(Codf.Text)
            svuotatutto()
            Application.DoEvents()
            strRis = "OK"
        End If
        Return strRis
    End Function

    ''' <summary>
    ''' Swaps the two images that stand in for the checkbox state, then reapplies the grid filter.
    ''' </summary>
    Private Sub nascondiElaborati_CheckedChanged(sender As Object, e As EventArgs) Handles nascondiElaborati.CheckedChanged
        If nascondiElaborati.Checked Then
            picCheck.Visible = True
            picunCheck.Visible = False
        Else
            picunCheck.Visible = True
            picCheck.Visible = False
        End If
        IMPOSTAFILTRI()
    End Sub

    ''' <summary>
    ''' A messag left over from loading closes the form right after showing the error. Otherwise the
    ''' parallel category lists are built, the saved records are loaded and FATTO is set.
    ''' </summary>
    Private Sub creaScadenze_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()

            Me.Dispose()
            Exit Sub
        End If
        ' The order of these additions fixes the index of each category's date, which salvadati
        ' matches with matrPatP.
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
        ' Collects only checkboxes whose name starts with CBp, sorted by TabIndex, so their index
        ' follows the tab order of the panel.
        For Each cx As Control In Me.PanAbilit.Controls.OfType(Of CheckBox)().OrderBy(Function(b) b.TabIndex)
            If cx.Name.ToString.Substring(0, 3) = "CBp" Then
                matrPatP.Add(cx)
            End If
        Next
        caricaelaborati()

        FATTO = True
    End Sub

    Private Sub BtmBackDettaglio_Click(sender As Object, e As EventArgs) Handles BtmBackDettaglio.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reloads every dbpatenti record, sorted by surname, name and issue date, into
    ''' ELEISCRITTIELAB. Because messag is reset at the start, any earlier message is replaced. On
    ''' failure, the message is shown in a box instead of being returned.
    ''' </summary>
    Private Sub caricaelaborati()
        Me.Cursor = Cursors.WaitCursor
        ' CARICA ELABORATI
        Dim dtb As New DataTable
        Dim cmdM As New MySqlClient.MySqlCommand
        messag = ""
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                Dim strsql As String = "SELECT dbpatenti.iddbpatenti, dbpatenti.cogn, dbpatenti.nom, dbpatenti.npatposs, dbpatenti.lastUpdate, dbpatenti.emisspat, dbpatenti.scadpat from "
                strsql = strsql & "dbpatenti order by dbpatenti.cogn ASC, dbpatenti.nom ASC, dbpatenti.emisspat ASC"
                cn.Open()
                Try
                    cmdM.Connection = cn
                    cmdM.CommandText = strsql
                    Using dr As MySqlDataReader = cmdM.ExecuteReader
                        dtb.Load(dr)
                    End Using
                    BsPat.DataSource = dtb
                    ELEISCRITTIELAB.DataSource = BsPat
                Catch ex As Exception
                    messag = "Errore durante il caricamento dei dati :" & vbLf & ex.Message
                End Try
            End Using
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message

        End Try
        dtb.Dispose()
        cmdM.Dispose()
        Me.Cursor = Cursors.Default
        If messag <> "" Then
            MsgBox(messag)
        End If
    End Sub


    ''' <summary>
    ''' Resets every input to its empty state. The dates receive the blank mask that salvadati
    ''' recognises as NULL.
    ''' </summary>
    Public Sub svuotatutto()
        ' SVUOTA TUTTE LE CASELLE PER METTERLE NUOVAMENTE IN CONDIZIONE DI  FUNZIONARE
        cog.Text = "" : Nom.Text = "" : sesso.Text = "" : datn.MyDate.Text = "  /  /    " : Locn.Text = "" : Loce.Text = "" : SiglaEst.Text = "" : provn.Text = "" : staest.Text = ""
        Codf.Text = "" : Cittadi.Text = "" : Locr.Text = "" : provr.Text = "" : Capr.Text = "" : Topr.Text = "" : Indr.Text = "" : NCIVR.Text = "" : npatposs.Text = ""
        emiss.MyDate.Text = "  /  /    " : luogo.Text = "" : scad.MyDate.Text = "  /  /    " : tipocqc.Text = "" : scadm.MyDate.Text = "  /  /    " : scadp.MyDate.Text = "  /  /    "


        ' Every category checkbox and its date are cleared, so the next save starts with no
        ' categories ticked.
        CBpAM.Checked = False
        CBpA1.Checked = False
        CBpA2.Checked = False
        CBpA.Checked = False
        CBpB1.Checked = False
        CBpB.Checked = False
        CBpC1.Checked = False
        CBpC.Checked = False
        CBpD1.Checked = False
        CBpD.Checked = False
        CBpBE.Checked = False
        CBpC1E.Checked = False
        CBpCE.Checked = False
        CBpD1E.Checked = False
        CBpDE.Checked = False

        dataAM.MyDate.Text = "  /  /    "
        dataA1.MyDate.Text = "  /  /    "
        dataA2.MyDate.Text = "  /  /    "
        dataA.MyDate.Text = "  /  /    "
        dataB1.MyDate.Text = "  /  /    "
        dataB.MyDate.Text = "  /  /    "
        dataC1.MyDate.Text = "  /  /    "
        dataC.MyDate.Text = "  /  /    "
        dataD1.MyDate.Text = "  /  /    "
        dataD.MyDate.Text = "  /  /    "
        dataBE.MyDate.Text = "  /  /    "
        dataC1E.MyDate.Text = "  /  /    "
        dataCE.MyDate.Text = "  /  /    "
        dataD1E.MyDate.Text = "  /  /    "
        dataDE.MyDate.Text = "  /  /    "

    End Sub

    ''' <summary>
    ''' Setting Checked raises CheckedChanged, which swaps the images and reapplies the filter.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles picunCheck.Click
        nascondiElaborati.Checked = True
    End Sub

    Private Sub picCheckCaptcha_Click(sender As Object, e As EventArgs) Handles picCheck.Click
        nascondiElaborati.Checked = False
    End Sub

    ''' <summary>
    ''' The filter string is applied to BsAna's view. "elaborato Is Null" keeps only registrants not
    ''' yet marked as processed, and an empty string shows all rows.
    ''' </summary>
    Private Sub IMPOSTAFILTRI()
        If nascondiElaborati.Checked = True Then
            filtrobsAna = "elaborato Is Null"
        Else
            filtrobsAna = ""
        End If
        BsAna.Filter = filtrobsAna
        ' Renumbers the visible rows from 1 after filtering. For example, if three rows remain,
        ' they get 1, 2 and 3.
        For icsc As Integer = 0 To eleIscritti.Rows.Count - 1
            eleIscritti("ncol", icsc).Value = icsc + 1
        Next
    End Sub
End Class
