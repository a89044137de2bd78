Imports System.Drawing.Printing
Imports System.IO
Imports System.Net

''' <summary>
''' Archives and tools (issue 11: creascadenze, scansione, QColorMatrix) and the quiz-app users
''' (issue 12: msgapp, userMobile), against MariaDB (quizmobile, dbpatenti) and the stand-ins of
''' stubs/services on 127.0.0.1:8765.
''' </summary>
Public Class ArchiviAppTests

    Private Const Seriale As String = "1001"

    ''' <summary>The program started (menu shown: settings, provinces, schools) and an operator of level 3 logged in.</summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        If Not menu.Visible Then menu.Show()
        Application.DoEvents()
        LoginAsOperator(3)
    End Sub

    ''' <summary>The members of an enrolment form that userMobile and scansione read from their owner.</summary>
    Public Class Iscrizione
        Inherits Form
        Public patApp As New TextBox
        Public codf As New TextBox
        Public tipoiscr As New ComboBox
    End Class

    Private Shared Sub Quiz(query As String, ParamArray args As Object())
        Using conn As New MySqlConnection(ConnString.Replace("database=db1001", "database=quizmobile")), cmd As New MySqlCommand(query, conn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Two app users of the school, ROSSI with a push token and VERDI without.</summary>
    Private Shared Function AppUtenti() As GarbeTo.msgapp
        Quiz("DELETE FROM utenti WHERE db = @p0", Seriale)
        Quiz("INSERT INTO utenti (db, cod_ana, codaut, nome, pat, idcell, status, nmsg) VALUES (@p0,'901','TS01','ROSSI MARIO','BI','tok-rossi','ONLINE','SI'),(@p0,'902','TS01','VERDI ANNA','AMI','','','')", Seriale)
        Dim f As New GarbeTo.msgapp()
        f.Show()
        Return f
    End Function

    Private Shared Sub Seleziona(f As GarbeTo.msgapp, nome As String)
        Dim r = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Cells("eleCognome").Value.ToString = nome)
        f.eleIscritti.CurrentCell = r.Cells("eleCognome")
        f.eleIscritti.ClearSelection()
        r.Selected = True
    End Sub

    <Fact>
    Public Sub ListaUtentiAppEFiltro()
        Dim f = AppUtenti()
        Assert.Equal(2, f.eleIscritti.RowCount)
        f.txtcerca.Text = "VERDI"
        Assert.Equal(1, f.eleIscritti.Rows.GetRowCount(DataGridViewElementStates.Visible))
        f.Close()
    End Sub

    <Fact>
    Public Sub NotificaPushUnaChiamataPerToken()
        Dim f = AppUtenti()
        Using w As New DialogWatcher
            Seleziona(f, "VERDI ANNA")
            f.Button1.PerformClick()
            Assert.Single(w.Seen)
            Assert.False(f.gbNotifiche.Visible)
            Seleziona(f, "ROSSI MARIO")
            f.Button1.PerformClick()
            f.txtnotifica.Text = "Guida spostata alle 15"
            f.btnSendNot.PerformClick()
        End Using
        Assert.Equal("OK", f.lbEsiti.Items(0))
        Using c As New WebClient
            Assert.Contains("""messaggio"":""Guida spostata alle 15"",""regapp"":""tok-rossi""", c.DownloadString(GarbeTo.My.Settings.urlnotifiche & "elenco"))
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub StoricoQuizDelCandidato()
        Dim f = AppUtenti()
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
        f.groupchat.Visible = True
        f.btnBackAutom.PerformClick()
        Assert.False(f.groupchat.Visible)
        Assert.Equal("", f.eleIscritti.CurrentRow.Cells("nmsg").Value)
    End Sub

    <Fact>
    Public Sub RegistraUtenteAppDaIscrizioneCqc()
        Quiz("DELETE FROM utenti WHERE db = @p0 AND cod_ana = '777'", Seriale)
        Dim iscr As New Iscrizione()
        Dim u As New GarbeTo.userMobile()
        u.txtcodana.Text = "777" : u.txtcodautos.Text = "TS01" : u.txtcog.Text = "BIANCHI LUCA" : u.txtemail.Text = "luca@example.org"
        u.cmbPat.Visible = False : u.cmbCqc.Visible = True
        u.Show(iscr)
        Using w As New DialogWatcher
            u.btmconf.PerformClick()
            Assert.Single(w.Seen)
        End Using
        u.cmbCqc.SelectedItem = "COMUNE E PERSONE"
        u.btmconf.PerformClick()
        Dim dt = Sql("SELECT nome, email, pat FROM quizmobile.utenti WHERE db = @p0 AND cod_ana = '777'", Seriale)
        Assert.Equal("BIANCHI LUCA|luca@example.org|IAP", String.Join("|", dt.Rows(0).ItemArray))
        Assert.Equal("IAP", iscr.patApp.Text)
    End Sub

    ''' <summary>Two licences in the archive, one expiring next year and one the year after.</summary>
    Private Shared Function Scadenze() As GarbeTo.creascadenze
        Sql("DELETE FROM dbpatenti WHERE codfis IN ('TSTSCA80A01L424A','TSTSCB80A01L424B')")
        Dim anno = Year(Now) + 1
        Sql("INSERT INTO dbpatenti (cogn, nom, datan, codfis, npatposs, scadpat, indi, cittar, capr, provr, topo, nciv) VALUES " &
            "('SCADENTE','UNO','1980-01-01','TSTSCA80A01L424A','TS12345678A',@p0,'ROMA','TRIESTE','34100','TS','VIA','1')," &
            "('SCADENTE','DUE','1980-01-01','TSTSCB80A01L424B','TS12345678B',@p1,'ROMA','TRIESTE','34100','TS','VIA','2')", New Date(anno, 3, 10), New Date(anno + 1, 3, 10))
        Dim f As New GarbeTo.creascadenze()
        Using New DialogWatcher
            f.Show()
            f.cmbTipodoc.SelectedItem = "PATENTE"
            f.cmbAnno.SelectedItem = CStr(anno)
        End Using
        Return f
    End Function

    <Fact>
    Public Sub ElencoPatentiInScadenzaEStampa()
        Dim f = Scadenze()
        Dim nomi = f.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) r.Cells("eleNome").Value.ToString).ToList()
        Assert.Contains("UNO", nomi)
        Assert.DoesNotContain("DUE", nomi)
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
        GetType(GarbeTo.creascadenze).GetMethod("eleIscritti_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(f, {f.eleIscritti, New DataGridViewCellEventArgs(r.Cells("eleNome").ColumnIndex, r.Index)})
    End Sub

    <Fact>
    Public Sub ModificaIndirizzoERecapiti()
        Dim f = Scadenze()
        ApriDettaglio(f)
        Assert.True(f.panDettaglio.Visible)
        Assert.Equal("ROMA", f.Indr.Text.Trim)
        f.Indr.Text = "CARDUCCI"
        f.Ntel1.Text = "040123456"
        Using New DialogWatcher
            f.btmconf.PerformClick()
        End Using
        Dim dt = Sql("SELECT indi, tel1 FROM dbpatenti LEFT JOIN recdbpat ON dbpatenti_id = iddbpatenti WHERE codfis = 'TSTSCA80A01L424A'")
        Assert.Equal("CARDUCCI|040123456", String.Join("|", dt.Rows(0).ItemArray))
        f.Close()
    End Sub

    <Fact>
    Public Sub CancellazioneSoloOperatoreLivello3()
        Dim f = Scadenze()
        ApriDettaglio(f)
        GarbeTo.modulo.livcooper = 1
        Using w As New DialogWatcher
            f.btmdel.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.StartsWith("Ge.C.A. Future - Sicurezza Account"))
        End Using
        Assert.Equal(1, Sql("SELECT 1 FROM dbpatenti WHERE codfis = 'TSTSCA80A01L424A'").Rows.Count)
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
    Public Sub ArchivioPatentiRilasciatePerAnno()
        Dim anno = Year(Now) - 10
        Sql("DELETE rilasci, iscritti FROM iscritti JOIN rilasci ON iscritti_cod_ana = cod_ana WHERE codfis LIKE 'TSTARC%'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('ARCHIVIO','NUOVO','TSTARC80A01L424A'),('ARCHIVIO','FATTO','TSTARC80A01L424B')")
        Sql("INSERT INTO rilasci (iscritti_cod_ana, npatente, datarilas, datascad, elaborato) SELECT cod_ana, CONCAT('TS', RIGHT(codfis, 8)), @p0, @p1, IF(nom = 'FATTO', CURDATE(), NULL) FROM iscritti WHERE codfis LIKE 'TSTARC%'", New Date(anno, 5, 2), New Date(anno + 10, 5, 2))
        Dim f As New GarbeTo.creaarchivio()
        Using New DialogWatcher
            f.Show()
            Application.DoEvents()
            f.cmbAnno.SelectedItem = CStr(anno)
        End Using
        Dim nomi = Function() f.eleIscritti.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso r.Cells("eleCognome").Value.ToString = "ARCHIVIO").Count()
        Assert.Equal(2, nomi())
        f.nascondiElaborati.Checked = True
        Assert.Equal(1, nomi())
        f.Close()
    End Sub

    <Fact>
    Public Sub StrumentiVisiteMedicheCercaEStampa()
        Sql("DELETE visite, interno, iscritti FROM iscritti JOIN interno ON interno.iscritti_cod_ana = cod_ana JOIN visite ON visite.iscritti_cod_ana = cod_ana WHERE codfis = 'TSTVIS80A01L424A'")
        Sql("INSERT INTO iscritti (cogn, nom, codfis) VALUES ('VISITA','MEDICA','TSTVIS80A01L424A')")
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn) SELECT cod_ana, 'TO0001', 'IN' FROM iscritti WHERE codfis = 'TSTVIS80A01L424A'")
        Sql("INSERT INTO visite (iscritti_cod_ana, datvis, codmed) SELECT cod_ana, '1999-05-10', 'MED1' FROM iscritti WHERE codfis = 'TSTVIS80A01L424A'")
        Dim f As New GarbeTo.MENUSTRUMENTI()
        f.Show()
        f.listStampe.SelectedIndex = 4
        Using w As New DialogWatcher
            f.Button11.PerformClick()
            Assert.Single(w.Seen)
        End Using
        Assert.False(f.GroupVisite.Visible)
        f.visdatini.MyDate.Text = "01/05/1999"
        f.visdatfin.MyDate.Text = "31/05/1999"
        f.Button11.PerformClick()
        Assert.True(f.GroupVisite.Visible)
        Assert.Equal("VISITA MEDICA", f.gridVisite.Item("mediscritto", 0).Value)
        Dim pagine As New PreviewPrintController()
        f.documentodastampare.PrintController = pagine
        f.documentodastampare.Print()
        Assert.Equal(1, pagine.GetPreviewPageInfo().Length)
        f.Close()
    End Sub

    ''' <summary>scansione opened by an enrolment form, as its photo button does.</summary>
    Private Shared Function Scansione() As GarbeTo.scansione
        Dim iscr As New Iscrizione()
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
        Environment.SetEnvironmentVariable("EZTWAIN_SOURCE", "/nessuno/pagina.png")
        Using New DialogWatcher
            s.ScansImage.PerformClick()
        End Using
        Assert.Null(s.immagine.Image)
        Dim pagina = Path.Combine(Path.GetTempPath(), "pagina-scanner.png")
        Using b As New Bitmap(600, 800)
            b.Save(pagina, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("EZTWAIN_SOURCE", pagina)
        s.ScansImage.PerformClick()
        Assert.Equal(New Size(600, 800), s.originale.Image.Size)
        Assert.NotNull(s.immagine.Image)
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
            Dim p = cm.Adjust(b, 1).GetPixel(0, 0)
            Assert.True(Math.Abs(CInt(p.R) - p.G) <= 1 AndAlso Math.Abs(CInt(p.G) - p.B) <= 1)
        End Using
    End Sub

End Class
