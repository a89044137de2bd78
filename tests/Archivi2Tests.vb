''' <summary>
''' Archive synchronisation (issue 11, sistArchivi) against db1001 and the ministry stand-in
''' (stubs/services/MinisteroStub.vb, setting urlministero).
''' </summary>
Public Class Archivi2Tests

    Public Sub New()
        LoginAsOperator(3)
        Dim altro = Environment.GetEnvironmentVariable("GARBETO_URLMINISTERO")
        If Not String.IsNullOrEmpty(altro) Then GarbeTo.My.Settings.urlministero = altro
        GarbeTo.modulo.caricaautoscuole(GarbeTo.My.MyProject.Forms.frmmenu)
    End Sub

    ''' <summary>A request sent to the stand-in with the school's credentials; returns its protocol.</summary>
    Private Shared Function Inserisci(servizio As String, cognome As String, codf As String) As String
        Dim u = Sql("SELECT usport, pasportdec FROM autoscuole WHERE idautoscuole = 1").Rows(0)
        Dim risp = GarbeTo.modulo.inviows("/services/inserimento" & servizio, GarbeTo.modulo.wsRichiesta("inserimento" & servizio & "Request",
            "<dtt:cognome>" & cognome & "</dtt:cognome><dtt:nome>LUCA</dtt:nome><dtt:codiceFiscale>" & codf & "</dtt:codiceFiscale><dtt:dataNascita>1970-05-12</dtt:dataNascita>"), u(0).ToString, u(1).ToString)
        Return GarbeTo.modulo.wsValore(risp, "pren:protocollo")
    End Function

    ''' <summary>A candidate of the school TO0001 in progress (iscritnew) with the given practice type.</summary>
    Private Shared Function Candidato(cognome As String, tipo As String) As Integer
        Sql("INSERT INTO iscritti (cogn, nom, datan, codfis) VALUES (@p0,'LUCA','1970-05-12','XXXLCU70E12L219X')", cognome)
        Dim id = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        Sql("INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom) VALUES (@p0,@p1,'LUCA')", id, cognome)
        Sql("INSERT INTO interno (iscritti_cod_ana, codautos, tipoiscrn, datiscr) VALUES (@p0,'TO0001',@p1,CURDATE())", id, tipo)
        Return id
    End Function

    Private Shared Function Sincronizza(scelta As Integer) As GarbeTo.sistArchivi
        Dim f As New GarbeTo.sistArchivi()
        f.Show()
        f.ListTipi.SelectedIndex = scelta
        f.BtnAggiorna.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub AggiornaDuplicatiDalCed()
        Dim prot = Inserisci("PrenotazioneDuplicato", "SINCRODUP", "SNCLCU70E12L219X")
        Dim id = Candidato("SINCRODUP", "D|")
        Sql("INSERT INTO duplicati (iscritti_cod_ana, protocollo) VALUES (@p0,@p1)", id, prot)
        Using w As New DialogWatcher()
            Sincronizza(1).Dispose()
        End Using
        Dim r = Sql("SELECT stato, datains FROM duplicati WHERE iscritti_cod_ana = @p0", id).Rows(0)
        Assert.Equal("IN", r("stato"))
        Assert.Equal(Today, CDate(r("datains")))
    End Sub
End Class
