Imports System.Drawing.Printing
Imports System.IO
Imports System.Net

''' <summary>
''' Archives and tools (creascadenze, scansione, QColorMatrix) and the quiz-app users
''' (msgapp, userMobile), against MariaDB (quizmobile, dbpatenti) and the stand-ins of
''' stubs/services on 127.0.0.1:8765.
''' </summary>
Public Class ArchiviAppTests

    ''' <summary>
    ''' School code for every quiz-app fixture: quizmobile.utenti.db and schede.dbautosc are
    ''' filtered on it, so the DELETEs clear this school's rows and leave other schools' rows alone.
    ''' </summary>
    Private Const Seriale As String = "1001"

    ''' <summary>The program started (menu shown: settings, provinces, schools) and an operator of level 3 logged in.</summary>
    Public Sub New()
        ' The culture is set before any form opens. The expected texts below, such as the shipment
        ' date and time and the typed dd/MM/yyyy field values, are written in the Italian format.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        ' frmmenu is the My.Forms default instance. Later tests read its codseri field, so it must
        ' exist before any archive form does. The constructor runs once for each test, so the
        ' visibility check keeps an already shown menu as it is.
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        If Not menu.Visible Then menu.Show()
        ' Lets the menu's pending load and paint messages run before the login step uses it.
        Application.DoEvents()
        ' CancellazioneSoloOperatoreLivello3 lowers modulo.livcooper to 1 and then sets it back to
        ' 3, the level this login starts from.
        LoginAsOperator(3)
    End Sub

    ''' <summary>The members of an enrolment form that userMobile and scansione read from their owner.</summary>
    Public Class Iscrizione
        Inherits Form
        ''' <summary>
        ''' The fields are public and carry the names the owned forms look up. Iscrizione is passed
        ''' to Show as the owner, and the tests then read what userMobile and scansione wrote back:
        ''' patApp, the foto and firma images, and the delfoto and delfirma tags.
        ''' </summary>
        Public patApp As New TextBox
        Public codf As New TextBox
        Public tipoiscr As New ComboBox
        Public foto As New PictureBox, firma As New PictureBox
        Public delfoto As New Button, delfirma As New Button
        Public Label49 As New Label, Label50 As New Label
    End Class

    ''' <summary>
    ''' Opens a fresh connection to quizmobile by rewriting the database name in ConnString. If
    ''' ConnString did not contain exactly "database=db1001", the Replace would change nothing and
    ''' the statement would run against the default database. Each call commits on its own, with no
    ''' transaction.
    ''' </summary>
    Private Shared Sub Quiz(query As String, ParamArray args As Object())
        Using conn As New MySqlConnection(ConnString.Replace("database=db1001", "database=quizmobile")), cmd As New MySqlCommand(query, conn)
            ' Arguments bind by position as @p0, @p1 and so on. For example, Quiz("... @p0 ...",
            ' Seriale) binds @p0 to "1001", and a parameter used twice in one statement receives
            ' the same value both times.
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Two app users of the school, ROSSI with a push token and VERDI without.</summary>
    Private Shared Function AppUtenti() As GarbeTo.msgapp
        ' Clearing this school's users first keeps the count at exactly two on every run.
        ' ListaUtentiAppEFiltro asserts that count.
        Quiz("DELETE FROM utenti WHERE db = @p0", Seriale)
        ' ROSSI has a push token, ONLINE status and nmsg 'SI'. VERDI has empty strings in all
        ' three. The notification test depends on VERDI having no token and on "tok-rossi"
        ' reaching the notifications service.
        Quiz("INSERT INTO utenti (db, cod_ana, codaut, nome, pat, idcell, status, nmsg) VALUES (@p0,'901','TS01','ROSSI MARIO','BI','tok-rossi','ONLINE','SI'),(@p0,'902','TS01','VERDI ANNA','AMI','','','')", Seriale)
        ' The form is created after the inserts so that its load reads both users.
        Dim f As New GarbeTo.msgapp()
        f.Show()
        Return f
    End Function

    Private Shared Sub Seleziona(f As GarbeTo.msgapp, nome As String)
        ' Matches on the full text of the eleCognome cell, for example "ROSSI MARIO". First throws
        ' if no row matches.
        Dim r = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Cells("eleCognome").Value.ToString = nome)
        ' CurrentCell is set before the selection is cleared and one row is reselected, so
        ' CurrentRow and the selected rows both point at the same user. ChiusuraChatAzzeraMessaggi
        ' reads CurrentRow.
        f.eleIscritti.CurrentCell = r.Cells("eleCognome")
        f.eleIscritti.ClearSelection()
        r.Selected = True
    End Sub

    <Fact>
    Public Sub ListaUtentiAppEFiltro()
        Dim f = AppUtenti()
        Assert.Equal(2, f.eleIscritti.RowCount)
        ' Typing in the search box filters by hiding rows. RowCount stays at 2, so only the rows
        ' in the Visible state are counted.
        f.txtcerca.Text = "VERDI"
        Assert.Equal(1, f.eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible))
        f.Close()
    End Sub

    <Fact>
    Public Sub NuovoMessaggioRestaEvidenziato()
        ' The first form only creates the two users and is closed. The UPDATE then gives VERDI
        ' nmsg 'SI' as well, so both rows have a new message.
        AppUtenti().Close()
        Quiz("UPDATE utenti SET nmsg = 'SI' WHERE db = @p0 AND cod_ana = '902'", Seriale)
        Dim f As New GarbeTo.msgapp()
        f.Show()
        ' Forces a repaint so cell formatting runs before the styles are read.
        f.eleIscritti.Refresh()
        ' The state cell formatted on its own, as when only it is repainted: online (ROSSI) or not (VERDI).
        For Each r As DataGridViewRow In f.eleIscritti.Rows
            Assert.NotNull(r.Cells("eleonline").FormattedValue)
            ' Both rows must keep the yellow highlight, because both have nmsg 'SI' whatever their
            ' online state.
            Assert.Equal(Color.Yellow, r.DefaultCellStyle.BackColor)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub NotificaPushUnaChiamataPerToken()
        Dim f = AppUtenti()
        ' The watcher is active while the buttons are pressed; the assertions read the strings it
        ' collects in Seen.
        Using w As New DialogWatcher
            Seleziona(f, "VERDI ANNA")
            ' VERDI's empty token gives exactly one dialog, and the notification panel does not
            ' open.
            f.Button1.PerformClick()
            Assert.Single(w.Seen)
            Assert.False(f.gbNotifiche.Visible)
            Seleziona(f, "ROSSI MARIO")
            ' With ROSSI's token the panel opens, so the text can be typed and sent.
            f.Button1.PerformClick()
            f.txtnotifica.Text = "Guida spostata alle 15"
            f.btnSendNot.PerformClick()
        End Using
        ' One result line is expected for the one selected token, and it reads "OK".
        Assert.Equal("OK", f.lbEsiti.Items(0))
        Using c As New WebClient
            Assert.Contains("""messaggio"":""Guida spostata alle 15"",""regapp"":""tok-rossi""", c.DownloadString(GarbeTo.My.Settings.urlnotifiche & "elenco"))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub StoricoQuizDelCandidato()
        Dim f = AppUtenti()
        ' Answers reference their sheet, so they are deleted through the join before the sheets
        ' themselves.
        Quiz("DELETE domande FROM domande JOIN schede ON idschede = schede_idschede WHERE dbautosc = @p0", Seriale)
        Quiz("DELETE FROM schede WHERE dbautosc = @p0", Seriale)
        Quiz("INSERT INTO schede (idschede, dbautosc, cod_ana, dataora, tipo, patente, esito) VALUES (9101,@p0,'901','2026-12-01 10:00','E','BI','I'),(9102,@p0,'901','2026-12-02 10:00','E','BI','R')", Seriale)
        Quiz("INSERT INTO domande (schede_idschede, idquesito, answer, ordine) VALUES (9101,1,'R',1),(9101,2,'R',2),(9102,3,'W',1),(9102,4,'N',2)")
        Seleziona(f, "ROSSI MARIO")
        f.Button5.PerformClick()
        Assert.True(f.groupQuiz.Visible)
        Assert.Equal({"2", "4", "2", "1", "1", "1", "1", "50 %"}, {f.labtotschede.Text, f.labtotquiz.Text, f.labcorrette.Text, f.laberrate.Text, f.labnondate.Text, f.labIdoneo.Text, f.labRespinto.Text, f.labpererrori.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub ChiusuraChatAzzeraMessaggi()
        Dim f = AppUtenti()
        Seleziona(f, "ROSSI MARIO")
        ' The chat group is shown directly, as if the chat were open, without going through its
        ' opening button.
        f.groupchat.Visible = True
        f.btnBackAutom.PerformClick()
        Assert.False(f.groupchat.Visible)
        ' Closing the chat clears the nmsg cell of the current row. ROSSI's value was 'SI'.
        Assert.Equal("", f.eleIscritti.CurrentRow.Cells("nmsg").Value)
    End Sub

    <Fact>
    Public Sub RegistraUtenteAppDaIscrizioneCqc()
        ' Only user 777 is removed, so the rows made by AppUtenti for this school are untouched.
        Quiz("DELETE FROM utenti WHERE db = @p0 AND cod_ana = '777'", Seriale)
        Dim iscr As New Iscrizione()
        Dim u As New GarbeTo.userMobile()
        u.txtcodana.Text = "777" : u.txtcodautos.Text = "TS01" : u.txtcog.Text = "BIANCHI LUCA" : u.txtemail.Text = "luca@example.org"
        ' The licence combo is hidden and the CQC combo is shown, as for a CQC enrolment.
        u.cmbPat.Visible = False : u.cmbCqc.Visible = True
        ' Showing with iscr as the owner is what lets userMobile write the licence code back into
        ' iscr.patApp.
        u.Show(iscr)
        Using w As New DialogWatcher
            ' With no CQC type chosen, confirming gives one dialog, and the user is written only
            ' by the second confirmation.
            u.btmconf.PerformClick()
            Assert.Single(w.Seen)
        End Using
        u.cmbCqc.SelectedItem = "COMUNE E PERSONE"
        u.btmconf.PerformClick()
        ' The table is named with its schema because this query goes through Sql, not through
        ' Quiz's rewritten connection.
        Dim dt = Sql("SELECT nome, email, pat FROM quizmobile.utenti WHERE db = @p0 AND cod_ana = '777'", Seriale)
        ' "COMUNE E PERSONE" is stored as the code IAP. The same code must appear in the owner's
        ' patApp field.
        Assert.Equal("BIANCHI LUCA|luca@example.org|IAP", String.Join("|", dt.Rows(0).ItemArray))
        Assert.Equal("IAP", iscr.patApp.Text)
    End Sub

    ''' <summary>Two licences in the archive, one expiring next year and one the year after.</summary>
    Private Shared Function Scadenze() As GarbeTo.creascadenze
        ' Both fixture licences are removed by fiscal code first, so reruns do not add duplicates.
        Sql("DELETE FROM dbpatenti WHERE codfis IN ('TSTSCA80A01L424A','TSTSCB80A01L424B')")
        ' With Y as next year, UNO expires in March of Y and DUE in March of Y+1. Choosing year Y
        ' in cmbAnno should then list UNO and not DUE.
        Dim anno = Year(Now) + 1
        Sql("INSERT INTO dbpatenti (cogn, nom, datan, codfis, npatposs, scadpat, indi, cittar, capr, provr, topo, nciv) VALUES " &
            "('SCADENTE','UNO','1980-01-01','TSTSCA80A01L424A','TS12345678A',@p0,'ROMA','TRIESTE','34100','TS','VIA','1')," &
            "('SCADENTE','DUE','1980-01-01','TSTSCB80A01L424B','TS12345678B',@p1,'ROMA','TRIESTE','34100','TS','VIA','2')", New Date(anno, 3, 10), New Date(anno + 1, 3, 10))
        Dim f As New GarbeTo.creascadenze()
        ' The form's opening and the two selections run inside a watcher whose list is not checked
        ' here.
        Using New DialogWatcher
            f.Show()
            ' The document type is chosen before the year. Callers check the list as it stands
            ' after the year is set.
            f.cmbTipodoc.SelectedItem = "PATENTE"
            f.cmbAnno.SelectedItem = CStr(anno)
        End Using
        Return f
    End Function

    <Fact>
    Public Sub ElencoPatentiInScadenzaEStampa()
        Dim f = Scadenze()
        ' Only visible rows count, because the list may hide rows rather than remove them.
        Dim nomi = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) r.Cells("eleNome").Value.ToString).ToList()
        Assert.Contains("UNO", nomi)
        Assert.DoesNotContain("DUE", nomi)
        ' PreviewPrintController renders the pages into in-memory images, so Print sends nothing
        ' to a printer. GetPreviewPageInfo then returns one entry for each page.
        Dim pagine As New PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        Assert.True(pagine.GetPreviewPageInfo().Length >= 1)
        f.Close()
    End Sub

    ''' <summary>Double-clicks the row of UNO, as the user opens a person's detail.</summary>
    Private Shared Sub ApriDettaglio(f As GarbeTo.creascadenze)
        Dim r = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Cells("eleNome").Value.ToString = "UNO")
        f.eleIscritti.CurrentCell = r.Cells("eleNome")
        ' The double-click handler is non-public and is invoked through reflection with the grid
        ' as sender. CurrentCell is set first, so the handler finds UNO's row whether it reads
        ' e.RowIndex or CurrentRow.
        GetType(GarbeTo.creascadenze).GetMethod("eleIscritti_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(f, {f.eleIscritti, New DataGridViewCellEventArgs(r.Cells("eleNome").ColumnIndex, r.Index)})
    End Sub

    <Fact>
    Public Sub ModificaIndirizzoERecapiti()
        Dim f = Scadenze()
        ApriDettaglio(f)
        Assert.True(f.panDettaglio.Visible)
        ' The detail panel shows the indi value from the fixture, "ROMA". The text is trimmed
        ' before comparing in case the field is padded.
        Assert.Equal("ROMA", f.Indr.Text.Trim)
        f.Indr.Text = "CARDUCCI"
        f.Ntel1.Text = "040123456"
        Using New DialogWatcher
            f.btmconf.PerformClick()
        End Using
        ' The address is stored in dbpatenti and the phone number in recdbpat. The LEFT JOIN still
        ' returns the address row if no recdbpat row exists.
        Dim dt = Sql("SELECT indi, tel1 FROM dbpatenti LEFT JOIN recdbpat ON dbpatenti_id = iddbpatenti WHERE codfis = 'TSTSCA80A01L424A'")
        Assert.Equal("CARDUCCI|040123456", String.Join("|", dt.Rows(0).ItemArray))
        f.Close()
    End Sub

    <Fact>
    Public Sub CancellazioneSoloOperatoreLivello3()
        Dim f = Scadenze()
        ApriDettaglio(f)
        ' The level is lowered directly on modulo. The delete must be refused with the
        ' account-security dialog and leave the row in place.
        GarbeTo.modulo.livcooper = 1
        Using w As New DialogWatcher
            f.btmdel.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.StartsWith("Ge.C.A. Future - Sicurezza Account"))
        End Using
        Assert.Equal(1, Sql("SELECT 1 FROM dbpatenti WHERE codfis = 'TSTSCA80A01L424A'").Rows.Count)
        ' At level 3 the callback answers Yes to the confirmation dialog by setting its
        ' DialogResult and returning True. It returns False for any other dialog.
        GarbeTo.modulo.livcooper = 3
        Using w As New DialogWatcher(Function(d)
                                         If d.Text.Contains("Conferma Cancellazione") Then d.DialogResult = DialogResult.Yes : Return True
                                         Return False
                                     End Function)
            f.btmdel.PerformClick()
        End Using
        Assert.Equal(0, Sql("SELECT 1 FROM dbpatenti WHERE codfis = 'TSTSCA80A01L424A'").Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ServizioLettereModelliESpedizioni()
        Dim f = Scadenze()
        ' The lettere tables are keyed by the school code shown in the menu's codseri field.
        Dim autos = GarbeTo.My.MyProject.Forms.frmmenu.codseri.Text.Trim
        Sql("DELETE FROM lettere.autoscu WHERE autos = @p0", autos)
        ' The LEFT JOIN also removes flows that have no shipments.
        Sql("DELETE s, fl FROM lettere.flussi fl LEFT JOIN lettere.spediz s ON s.flussi_idflussi = fl.idflussi WHERE fl.autos = @p0", autos)
        Using w As New DialogWatcher
            ' With no autoscu row for the school, the letter service reports that the school is
            ' not enabled and the panel stays hidden.
            f.btnPanSP.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("non risulta abilitato"))
        End Using
        Assert.False(f.gbSpedizioni.Visible)
        Sql("INSERT INTO lettere.accesso (usersped, passw) VALUES ('postino','segreta')")
        ' MAX(idaccesso) picks the access row inserted just before. The letter is stored as the
        ' UTF-8 bytes of an RTF document.
        Sql("INSERT INTO lettere.autoscu (idaccesso, autos, lettera) SELECT MAX(idaccesso), @p0, @p1 FROM lettere.accesso", autos, Text.Encoding.UTF8.GetBytes("{\rtf1 Vi aspettiamo in autoscuola.}"))
        Sql("INSERT INTO lettere.flussi (nflusso, datainvio, autos) VALUES ('F77', '2026-01-05 14:07', @p0)", autos)
        ' One flow, F77, with one batch, L9, is created for UNO's licence, using UNO's expiry
        ' date. The subquery names db1001 because the statement's tables are in lettere.
        Sql("INSERT INTO lettere.spediz (flussi_idflussi, nlotto, dbpatenti_idDbPatenti, npatente, scadpat) SELECT MAX(idflussi), 'L9', (SELECT iddbpatenti FROM db1001.dbpatenti WHERE codfis = 'TSTSCA80A01L424A'), 'TS12345678A', @p0 FROM lettere.flussi", New Date(Year(Now) + 1, 3, 10))
        f.btnPanSP.PerformClick()
        Assert.True(f.gbSpedizioni.Visible)
        ' corpo2 shows the RTF rendered as text, so the plain sentence is what must appear.
        Assert.Contains("Vi aspettiamo in autoscuola.", f.corpo2.Text)
        Dim r = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Cells("eleNome").Value.ToString = "UNO")
        ' Each listed person carries the flow, the batch and the send time of their last shipment.
        Assert.Equal("F77|L9|05/01/2026 14:07:00", r.Cells("spnflusso").Value & "|" & r.Cells("spnspedizione").Value & "|" & r.Cells("spdata").Value)
        ApriDettaglio(f)
        f.btnStorico.PerformClick()
        Assert.True(f.gbStorico.Visible)
        Assert.Equal("1|F77|L9", String.Join("|", f.dgStorico.Rows(0).Cells.Cast(Of DataGridViewCell)().Take(3).Select(Function(c) c.Value)))
        ' The history and the person's panel are closed before the letter panel (under the list) is.
        f.Button5.PerformClick()
        f.Button1.PerformClick()
        f.btnCloseSp.PerformClick()
        Assert.False(f.gbSpedizioni.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ServizioLettereModificaLetteraELogo()
        Dim f = Scadenze()
        Dim autos = GarbeTo.My.MyProject.Forms.frmmenu.codseri.Text.Trim
        Sql("DELETE FROM lettere.autoscu WHERE autos = @p0", autos)
        Sql("INSERT INTO lettere.accesso (usersped, passw) VALUES ('postino','segreta')")
        ' This time the autoscu row has no letter, so the letter editor opens on its own starting
        ' text.
        Sql("INSERT INTO lettere.autoscu (idaccesso, autos) SELECT MAX(idaccesso), @p0 FROM lettere.accesso", autos)
        f.btnPanSP.PerformClick()
        f.btnCreaLettera.PerformClick()
        Assert.True(f.gblettera.Visible)
        f.corpo2.Text = "Testo sbagliato"
        ' Restore discards the edit, so the typed wrong text must disappear.
        f.btnRpristina.PerformClick()
        Assert.DoesNotContain("sbagliato", f.corpo2.Text)
        f.corpo2.Text = "Rinnova la patente con noi."
        ' Saving hides the letter panel. The database check at the end shows the text was stored.
        f.btnSalvaPdf.PerformClick()
        Assert.False(f.gblettera.Visible)
        ' GetTempFileName creates an empty file. Appending ".png" gives a new path, and the bitmap
        ' is saved there.
        Dim logo = Path.GetTempFileName() & ".png"
        Using b As New Bitmap(40, 20)
            b.Save(logo, Imaging.ImageFormat.Png)
        End Using
        Using New DialogWatcher(ScegliFile(logo))
            f.btnLogo.PerformClick()
        End Using
        ' The logo is stored only after this confirmation. Decoding the stored bytes back to a
        ' 40×20 image shows the chosen file was saved.
        f.btnConfLogo.PerformClick()
        Dim r = Sql("SELECT lettera, logo FROM lettere.autoscu WHERE autos = @p0", autos).Rows(0)
        Assert.Contains("Rinnova la patente con noi.", Text.Encoding.UTF8.GetString(CType(r("lettera"), Byte())))
        Assert.Equal(New Size(40, 20), GarbeTo.modulo.GetImageFromByteArray(r("logo")).Size)
        f.Close()
    End Sub

    <Fact>
    Public Sub ArchivioPatentiRilasciatePerAnno()
        ' The year is ten years back, and expiry is ten years after issue.
        Dim anno = Year(Now) - 10
        Sql("DELETE rilasci, iscritti FROM iscritti JOIN rilasci ON iscritti_cod_ana = cod_ana WHERE codfis LIKE 'TSTARC%'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('ARCHIVIO','NUOVO','TSTARC80A01L424A'),('ARCHIVIO','FATTO','TSTARC80A01L424B')")
        ' Both people get a licence number of 'TS' plus the last 8 characters of their code.
        ' elaborato is set to today for FATTO and left NULL for NUOVO.
        Sql("INSERT INTO rilasci (iscritti_cod_ana, npatente, datarilas, datascad, elaborato) SELECT cod_ana, CONCAT('TS', RIGHT(codfis, 8)), @p0, @p1, IF(nom = 'FATTO', CURDATE(), NULL) FROM iscritti WHERE codfis LIKE 'TSTARC%'", New Date(anno, 5, 2), New Date(anno + 10, 5, 2))
        Dim f As New GarbeTo.creaarchivio()
        Using New DialogWatcher
            f.Show()
            Application.DoEvents()
            f.cmbAnno.SelectedItem = CStr(anno)
        End Using
        ' nomi is a function, so each call recounts the visible rows after the checkbox has
        ' changed.
        Dim nomi = Function() f.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso r.Cells("eleCognome").Value.ToString = "ARCHIVIO").Count()
        Assert.Equal(2, nomi())
        f.nascondiElaborati.Checked = True
        ' Hiding processed rows leaves only NUOVO, whose elaborato is NULL.
        Assert.Equal(1, nomi())
        f.Close()
    End Sub

    ''' <summary>Types the path in Mono's file dialog and presses its Open button, as the user picks a file.</summary>
    Private Shared Function ScegliFile(percorso As String) As Func(Of Form, Boolean)
        Return Function(d)
                   ' Returns False for any other dialog, so it acts only on the file dialog.
                   If d.GetType().Name <> "DialogForm" Then Return False
                   Dim priv = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                   Dim fd = d.GetType().GetField("owner", priv).GetValue(d)
                   ' The file dialog is reached through private fields of the dialog form and of
                   ' FileDialog. If those private names change, GetField returns Nothing and the
                   ' call throws.
                   CType(GetType(FileDialog).GetField("fileNameComboBox", priv).GetValue(fd), ComboBox).Text = percorso
                   CType(GetType(FileDialog).GetField("openSaveButton", priv).GetValue(fd), Button).PerformClick()
                   Return True
               End Function
    End Function

    <Fact>
    Public Sub ArchivioPatentiDaFileDiTesto()
        Dim elenco = Path.GetTempFileName()
        ' Three lines: a code, a licence number padded with spaces, and the word ERRATO. Two rows
        ' are expected, and the padding must be trimmed.
        File.WriteAllLines(elenco, {"TSTTXT80A01L424A", " TO1234567Z ", "ERRATO"})
        Dim f As New GarbeTo.creaarchivio()
        Using New DialogWatcher
            f.Show()
            Application.DoEvents()
        End Using
        Using w As New DialogWatcher(ScegliFile(elenco))
            f.Button1.PerformClick()
            ' Waits until the watcher has seen a dialog, with 10 as the limit. Exactly one dialog
            ' is expected.
            Attendi(Function() w.Seen.Count > 0, 10)
            Assert.Single(w.Seen)
        End Using
        Assert.Equal(elenco, f.txtSorgente.Text)
        Assert.Equal(2, f.eleIscritti.RowCount)
        ' The first row carries the code and the second the trimmed licence number.
        Assert.Equal("TSTTXT80A01L424A|TO1234567Z", f.eleIscritti("elecodf", 0).Value & "|" & f.eleIscritti("elenpatente", 1).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiVisiteMedicheCercaEStampa()
        ' The inner joins delete only people who have both an interno row and a visite row.
        Sql("DELETE visite, interno, iscritti FROM iscritti JOIN interno ON interno.iscritti_cod_ana = cod_ana JOIN visite ON visite.iscritti_cod_ana = cod_ana WHERE codfis = 'TSTVIS80A01L424A'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('VISITA','MEDICA','TSTVIS80A01L424A')")
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn) SELECT cod_ana, 'TO0001', 'IN' FROM iscritti WHERE codfis = 'TSTVIS80A01L424A'")
        Sql("INSERT INTO visite (iscritti_cod_ana, datvis, codmed) SELECT cod_ana, '1999-05-10', 'MED1' FROM iscritti WHERE codfis = 'TSTVIS80A01L424A'")
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        ' Index 4 of the print list is the medical-visit print.
        f.listStampe.SelectedIndex = 4
        Using w As New DialogWatcher
            f.Button11.PerformClick()
            ' With no dates typed, searching gives one dialog and the result panel stays hidden.
            Assert.Single(w.Seen)
        End Using
        Assert.False(f.GroupVisite.Visible)
        f.visdatini.MyDate.Text = "01/05/1999"
        ' The range covers the fixture visit in May 1999.
        f.visdatfin.MyDate.Text = "31/05/1999"
        f.Button11.PerformClick()
        Assert.True(f.GroupVisite.Visible)
        ' The person is shown as surname and first name joined by a space.
        Assert.Equal("VISITA MEDICA", f.gridVisite.Item("mediscritto", 0).Value)
        Dim pagine As New PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        ' A single visit fits on exactly one page.
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiVisiteDiUnMedicoStampateSottoLeSueTestate()
        Sql("DELETE visite, interno, iscritti FROM iscritti JOIN interno ON interno.iscritti_cod_ana = cod_ana JOIN visite ON visite.iscritti_cod_ana = cod_ana WHERE codfis = 'TSTVMD80A01L424A'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('ZV','A','TSTVMD80A01L424A')")
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn) SELECT cod_ana, 'TO0001', 'IN' FROM iscritti WHERE codfis = 'TSTVMD80A01L424A'")
        Sql("INSERT INTO visite (iscritti_cod_ana, datvis, codmed) SELECT cod_ana, '1999-07-10', 'MEDZV' FROM iscritti WHERE codfis = 'TSTVMD80A01L424A'")
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 4
        f.visdatini.MyDate.Text = "01/07/1999"
        f.visdatfin.MyDate.Text = "31/07/1999"
        f.codmed.Text = "MEDZV"
        f.Button11.PerformClick()
        Dim pagine As New PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        ' The preview image is copied into a Bitmap so its pixels can be read.
        Dim pagina As New Bitmap(pagine.GetPreviewPageInfo()(0).Image)
        ' Scans the rows with y from 134 to 143 and the columns with x from x0 to x1-1. It returns
        ' True if any pixel there has brightness below 0.5.
        Dim scuro = Function(x0 As Integer, x1 As Integer) Enumerable.Range(134, 10).Any(Function(y) Enumerable.Range(x0, x1 - x0).Any(Function(x) pagina.GetPixel(x, y).GetBrightness < 0.5))
        ' With a doctor's code the columns are Tipo Iscrizione (93), Codice Fiscale (223) and Candidato (493).
        Assert.False(scuro(140, 220))
        ' Dark pixels between 495 and 599 mean the candidate name is drawn under the Candidato
        ' heading.
        Assert.True(scuro(495, 600))
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiVisiteMedicheDataImpossibile()
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 4
        ' 31 February does not exist, so the search must stop with the invalid-date message.
        f.visdatini.MyDate.Text = "31/02/1999"
        f.visdatfin.MyDate.Text = "31/05/1999"
        Using w As New DialogWatcher
            f.Button11.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Le date digitate non sono valide"))
        End Using
        Assert.False(f.GroupVisite.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiElencoPraticheConsegnate()
        Sql("DELETE statini, interno, iscritti FROM iscritti JOIN interno ON interno.iscritti_cod_ana = cod_ana JOIN statini ON statini.iscritti_cod_ana = cod_ana WHERE codfis = 'TSTPRA80A01L424A'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('PRATICA','CONSEGNATA','TSTPRA80A01L424A')")
        ' The code is read once and bound as a parameter in the two inserts that follow.
        Dim cod = Sql("SELECT cod_ana FROM iscritti WHERE codfis = 'TSTPRA80A01L424A'").Rows(0)(0)
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, patrich) VALUES (@p0, 'TO0001', 'IN', 'B')", cod)
        Sql("INSERT INTO statini (iscritti_cod_ana, statino, datains) VALUES (@p0, 'TO1234567', '2026-03-02')", cod)
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 2
        f.codautos.SelectedIndex = 1
        ' What the register picker (btmadd) hands back: enrolment type + code.
        f.btnElabora.Tag = "IN" & cod.ToString
        f.btnElabora.PerformClick()
        ' Pressed twice. The count of one shows that a second run does not add the same row again.
        f.btnElabora.PerformClick()
        Assert.Equal(1, f.eleCandidati.RowCount)
        ' The enrolment type 'IN' is listed as INTERNO, with the exam sheet and its insertion
        ' date.
        Assert.Equal("INTERNO|TO1234567|02/03/2026", f.eleCandidati("elerichiesta", 0).Value & "|" & f.eleCandidati("elestatino", 0).Value & "|" & f.eleCandidati("eledatino", 0).Value)
        ' STAMPA: each page's footer "Pagina x di y", as the page draws it.
        Dim piede = ""
        ' Reads the form's private page counters by name through reflection.
        Dim campo = Function(nome As String) GetType(GarbeTo.MENUSTRUMENTI).GetField(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        ' This handler is added after the form's own PrintPage handler, so it runs after each page
        ' is drawn. It appends that page's counters to piede. "1 di 1" means exactly one page
        ' event was raised.
        AddHandler f.documentodastampare.PrintPage, Sub() piede &= campo("numeropagina") & " di " & campo("numeropagine")
        Using w As New DialogWatcher(AddressOf ScadenzeTests.Stampa)
            f.btnStampa.PerformClick()
        End Using
        Assert.Equal("1 di 1", piede)
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiSenzaRegistroEScadenzeCQCDaProtocollare()
        ' LEFT JOINs clear leftovers even when some related rows are missing. The pattern's last
        ' character matches the suffixes A, B and C.
        Sql("DELETE iscritti, interno, statini, duplicati, daticqc FROM iscritti JOIN interno ON interno.iscritti_cod_ana = cod_ana LEFT JOIN statini ON statini.iscritti_cod_ana = cod_ana " &
            "LEFT JOIN duplicati ON duplicati.iscritti_cod_ana = cod_ana LEFT JOIN daticqc ON daticqc.iscritti_cod_ana = cod_ana WHERE codfis LIKE 'TSTSRG80A01L424_'")
        ' For "ESAME|IN|A": the first field, ESAME, is the surname. The two characters after the
        ' first bar, IN, are the enrolment type. The last character, A, completes the fiscal code.
        For Each c In {"ESAME|IN|A", "DUPLICATO|D||B", "CQC|AD|C"}
            Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES (@p0, 'SENZAREGISTRO', @p1)", c.Split("|"c)(0), "TSTSRG80A01L424" & c.Last)
            ' nreg 0 marks each person as having no register number.
            Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, nreg) SELECT cod_ana, 'TO0001', @p0, 0 FROM iscritti WHERE codfis = @p1", c.Substring(c.IndexOf("|") + 1, 2), "TSTSRG80A01L424" & c.Last)
        Next
        ' Two exam sheets of the period: the one with register number 15 is not listed.
        Sql("INSERT INTO statini (iscritti_cod_ana, statino, datains, nreg) SELECT cod_ana, v.s, '2041-02-10', v.n FROM iscritti, (SELECT 'ZSBST7' s, NULL n UNION SELECT 'ZSBST8', '15') v WHERE codfis = 'TSTSRG80A01L424A'")
        Sql("INSERT INTO duplicati (iscritti_cod_ana, protocollo, datains) SELECT cod_ana, 'ZSBDU1', '2041-02-11' FROM iscritti WHERE codfis = 'TSTSRG80A01L424B'")
        Sql("INSERT INTO daticqc (iscritti_cod_ana, tipocqc, scadm) SELECT cod_ana, 'M ', '2041-02-12' FROM iscritti WHERE codfis = 'TSTSRG80A01L424C'")
        ' Each entry is a print-list index followed by the expected values of six columns. For
        ' example, "7|ESAME|INTERNO|ZSBST7|…||" ends with an empty motive and an empty CQC expiry.
        For Each voce In {"7|ESAME|INTERNO|ZSBST7|10/02/2041||", "8|DUPLICATO|DUPL. DETERIORAMENTO|ZSBDU1|11/02/2041||", "10|CQC|ARCHIVIO DATI|||ARCHIVIO DATI|12/02/2041"}
            Dim f As New GarbeTo.MENUSTRUMENTI()
            f.Show()
            f.listStampe.SelectedIndex = CInt(voce.Split("|"c)(0))
            f.codautos.SelectedItem = "TO0001"
            f.scadDal.MyDate.Text = "10/02/2041"
            f.scadAl.MyDate.Text = "12/02/2041"
            Using w As New DialogWatcher
                f.btnElabora.PerformClick()
                ' Each of the three prints must run without showing any dialog.
                Assert.Empty(w.Seen)
            End Using
            Assert.Equal(1, f.eleCandidati.RowCount)
            ' The expected text is everything after the first bar. String.Join writes empty cells
            ' as empty strings, which is why the entries end in "||".
            Assert.Equal(voce.Substring(voce.IndexOf("|") + 1), String.Join("|", {"elecognome", "elerichiesta", "elestatino", "eledatino", "elemotivo", "elescadm"}.Select(Function(c) f.eleCandidati(c, 0).Value)))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub StrumentiPresenzeEdEsitiEsaminatori()
        Sql("DELETE esacand, sedute FROM sedute LEFT JOIN esacand ON sedute_idseduta = idseduta WHERE esaminat = 'ESAMINATORE PROVA'")
        Sql("INSERT INTO sedute (desame, tipo, esaminat) VALUES ('1999-06-01', 'G', 'ESAMINATORE PROVA')")
        ' One session with three candidates and one result each of I, R and A. The expected row's
        ' counts are built from these.
        Sql("INSERT INTO esacand (sedute_idseduta, iscritti_cod_ana, esito) SELECT idseduta, v.c, v.e FROM sedute, (SELECT 1 c, 'I' e UNION SELECT 2, 'R' UNION SELECT 3, 'A') v WHERE esaminat = 'ESAMINATORE PROVA'")
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 9
        f.dalEsamin.MyDate.Text = "01/06/1999"
        f.alEsamin.MyDate.Text = "30/06/1999"
        Using w As New DialogWatcher
            f.btnEsamin.PerformClick()
            ' With no examiner chosen, searching gives one dialog.
            Assert.Single(w.Seen)
        End Using
        f.cbNominativi.SelectedIndex = f.cbNominativi.FindStringExact("ESAMINATORE PROVA")
        f.btnEsamin.PerformClick()
        Assert.True(f.gbEsaminat.Visible)
        Assert.Equal("ESAMINATORE PROVA|1|3|1|1|1", String.Join("|", f.dgEsaminat.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value.ToString)))
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiEsaminatoriArchivioNonRaggiungibile()
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 9
        f.dalEsamin.MyDate.Text = "01/06/1999"
        f.alEsamin.MyDate.Text = "30/06/1999"
        f.cbNominativi.SelectedIndex = 1
        ' Pointing the shared connection at a missing database forces a connection error. Finally
        ' restores it so later tests reach the real archive.
        GarbeTo.modulo.strMySqlConn = ConnString.Replace("database=db1001", "database=dbassente")
        Try
            Using w As New DialogWatcher
                f.btnEsamin.PerformClick()
                Assert.Contains(w.Seen, Function(s) s.Contains("Errore Connessione Archivi"))
            End Using
        Finally
            GarbeTo.modulo.strMySqlConn = ConnString
        End Try
        ' No empty result panel as if the search had worked; the prints stay usable.
        Assert.False(f.gbEsaminat.Visible)
        ' The prints group must stay enabled after the failure.
        Assert.True(f.groupStampe.Enabled)
        f.Close()
        ' The examiners' list read on opening says so too, instead of an empty list.
        f = New GarbeTo.MENUSTRUMENTI()
        GarbeTo.modulo.strMySqlConn = ConnString.Replace("database=db1001", "database=dbassente")
        Try
            Using w As New DialogWatcher
                f.Show()
                Assert.Contains(w.Seen, Function(s) s.Contains("Errore Connessione Archivi"))
            End Using
        Finally
            GarbeTo.modulo.strMySqlConn = ConnString
        End Try
        f.Close()
    End Sub

    ''' <summary>scansione opened by an enrolment form, as its photo button does.</summary>
    Private Shared Function Scansione() As GarbeTo.scansione
        Dim iscr As New Iscrizione()
        ' scansione reads the enrolment type from its owner, so a CQC type is selected before it
        ' opens.
        iscr.tipoiscr.Items.Add("PATENTE C.Q.C.")
        iscr.tipoiscr.SelectedIndex = 0
        iscr.Show()
        Dim s As New GarbeTo.scansione()
        s.Show(iscr)
        Return s
    End Function

    <Fact>
    Public Sub AcquisizioneDalloScanner()
        Dim s = Scansione()
        ' A page path that does not exist must leave the image empty.
        Environment.SetEnvironmentVariable("EZTWAIN_SOURCE", "/nessuno/pagina.png")
        Using New DialogWatcher
            s.ScansImage.PerformClick()
        End Using
        Assert.Null(s.immagine.Image)
        Dim pagina = Path.Combine(Path.GetTempPath(), "pagina-scanner.png")
        Using b As New Bitmap(600, 800)
            b.Save(pagina, Imaging.ImageFormat.Png)
        End Using
        ' With an existing 600×800 page, originale keeps the page's size, and immagine is also
        ' filled.
        Environment.SetEnvironmentVariable("EZTWAIN_SOURCE", pagina)
        s.ScansImage.PerformClick()
        Assert.Equal(New Size(600, 800), s.originale.Image.Size)
        Assert.NotNull(s.immagine.Image)
    End Sub

    <Fact>
    Public Sub FotoEFirmaConsegnateAllIscrizione()
        Dim s = Scansione()
        Dim iscr As Iscrizione = s.Owner
        ' The fixed seed makes the noise, and so the JPEG sizes, the same on every run. Noise also
        ' resists compression, which makes the size limit a real test.
        Dim caso As New Random(7)
        Dim rumore = Function(w As Integer, h As Integer)
                         Dim b As New Bitmap(w, h)
                         For x As Integer = 0 To w - 1
                             For y As Integer = 0 To h - 1
                                 b.SetPixel(x, y, Color.FromArgb(caso.Next(256), caso.Next(256), caso.Next(256)))
                             Next
                         Next
                         Return b
                     End Function
        s.foto2.Image = rumore(400, 480) : s.fotopresa.Text = "si"
        s.firma2.Image = rumore(360, 72) : s.firmapresa.Text = "si"
        ' Starting one second early allows for coarse file timestamps.
        Dim inizio = Now.AddSeconds(-1)
        s.btnconf.PerformClick()
        ' The photo reaches the owner resized to 260×315. The signature keeps its 360×72 size, and
        ' both delete buttons are tagged "S".
        Assert.Equal(New Size(260, 315), iscr.foto.Image.Size)
        Assert.Equal(New Size(360, 72), iscr.firma.Image.Size)
        Assert.Equal("S|S", iscr.delfoto.Tag & "|" & iscr.delfirma.Tag)
        Dim jpg = New DirectoryInfo(Path.GetTempPath()).GetFiles("gec*.jpg").Where(Function(f) f.LastWriteTime >= inizio).ToList()
        Assert.NotEmpty(jpg)
        ' Every JPEG written since the start must be smaller than 34900 bytes.
        Assert.All(jpg, Sub(f) Assert.True(f.Length < 34900))
    End Sub

    <Fact>
    Public Sub FileCaricatiDalCliente()
        Using c As New WebClient, ms As New MemoryStream
            Using b As New Bitmap(320, 240)
                b.Save(ms, Imaging.ImageFormat.Png)
            End Using
            ' Uploads a 320×240 PNG to the load service as file type FO for this school and code.
            c.UploadData(GarbeTo.My.Settings.urlloaddati & "file?seriale=1001&cf=TSTLOA80A01L424A&tipo=FO", "POST", ms.ToArray())
        End Using
        Dim s = Scansione()
        ' Only the first 11 characters of the code are set on the owner. The first search with
        ' them gives one dialog, and the full 16-character code is then typed into txtcodf.
        CType(s.Owner, Iscrizione).codf.Text = "TSTLOA80A01"
        s.btnLoadDati.PerformClick()
        Using w As New DialogWatcher
            s.Button13.PerformClick()
            Assert.Single(w.Seen)
        End Using
        s.txtcodf.Text = "TSTLOA80A01L424A"
        ' With the service out of reach the error is shown and the wait is over.
        Dim servizio = GarbeTo.My.Settings.urlloaddati
        ' Port 1 on localhost cannot be reached. The original URL is restored in Finally.
        GarbeTo.My.Settings.urlloaddati = "http://localhost:1/"
        Try
            Using w As New DialogWatcher
                s.Button13.PerformClick()
                Assert.Contains(w.Seen, Function(m) m.Contains("Errore durante l'invio della richiesta"))
            End Using
        Finally
            GarbeTo.My.Settings.urlloaddati = servizio
        End Try
        ' After the error, the wait indicator is hidden and the cursor is no longer the wait
        ' cursor.
        Assert.False(s.attesa2.Visible)
        Assert.NotEqual(Cursors.WaitCursor, s.Cursor)
        s.Button13.PerformClick()
        Assert.True(s.fraiscr.Visible)
        Assert.Equal("TSTLOA80A01L424A|FO", s.eleIscritti("eleCodf", 0).Value & "|" & s.eleIscritti("eleTipo", 0).Value)
        s.btnUsaFile.PerformClick()
        ' Using the listed file loads the uploaded image at its own size.
        Assert.Equal(New Size(320, 240), s.originale.Image.Size)
    End Sub

    <Fact>
    Public Sub FileCaricatiElencoVuoto()
        Dim s = Scansione()
        Dim m = GetType(DataGridView).GetMethod("OnSelectionChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Raises the grid's selection-changed handler directly on an empty list. No photo may
        ' appear.
        m.Invoke(s.eleIscritti, {EventArgs.Empty})
        Assert.Null(s.lnkfoto.Image)
    End Sub

    <Fact>
    Public Sub FotoDalFotografo()
        Using c As New WebClient
            Using ms As New MemoryStream
                Using b As New Bitmap(300, 400)
                    b.Save(ms, Imaging.ImageFormat.Jpeg)
                End Using
                c.UploadData(GarbeTo.My.Settings.urlfotonline & "foto/ROSSI123", "PUT", ms.ToArray())
            End Using
        End Using
        Dim s = Scansione()
        s.btnfotoonline.PerformClick()
        s.fotoseek.Text = "ROSSI123"
        s.Button5.PerformClick()
        Assert.Equal(New Size(300, 400), s.originale.Image.Size)
        ' The image is cleared, so the Null check below shows the failed search left it empty.
        s.originale.Image = Nothing
        s.btnfotoonline.PerformClick()
        s.fotoseek.Text = "NESSUNO"
        Using w As New DialogWatcher
            s.Button5.PerformClick()
        End Using
        Assert.Null(s.originale.Image)
    End Sub

    <Fact>
    Public Sub MatriceColoriSaturazioneZeroDaGrigio()
        Using b As New Bitmap(2, 2)
            b.SetPixel(0, 0, Color.FromArgb(255, 200, 40, 40))
            Dim cm As New GarbeTo.QColorMatrix()
            cm.SetSaturation(0, GarbeTo.QColorMatrix.MatrixOrder.MatrixOrderAppend)
            ' Pixel (0,0) is red: 200, 40, 40. With saturation 0 its three channels must come out
            ' equal, allowing 1 for rounding.
            Dim p = cm.Adjust(b, 1).GetPixel(0, 0)
            Assert.True(Math.Abs(CInt(p.R) - p.G) <= 1 AndAlso Math.Abs(CInt(p.G) - p.B) <= 1)
        End Using
    End Sub

End Class
