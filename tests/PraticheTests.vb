Imports System.Reflection

''' <summary>
''' Licence practices (issue 5): requests of the ministry portal (visced, dettaglio), the practice
''' forms iscrEsame, iscrRinnovo, iscrdup, iscrPATCQC, and the enrolment counts (conteggi), driven
''' through their own handlers against db1001 and the local stand-ins.
''' </summary>
Public Class PraticheTests

    Private Const XmlEsame As String = "<pren:richiesta xmlns:pren=""http://www.dtt.it/xsd/PrenotaPatenteWS""><pren:marcaOperativa>75TO123456</pren:marcaOperativa>" &
        "<pren:cognome>ROSSI</pren:cognome><pren:nome>MARIA</pren:nome><pren:sesso>F</pren:sesso><pren:dataNascita>1999-04-03</pren:dataNascita>" &
        "<pren:codiceFiscale>RSSMRA99D43L219X</pren:codiceFiscale><pren:categoria>B</pren:categoria><pren:statoRichiesta>DA_PAGARE</pren:statoRichiesta>" &
        "<pren:codiceOperatore>TO0001</pren:codiceOperatore><pren:ufficioOperativo>TO</pren:ufficioOperativo></pren:richiesta>"

    Public Sub New()
        LoginAsOperator(3)
        Dim menu = GarbeTo.My.MyProject.Forms.frmmenu
        GarbeTo.modulo.caricaautoscuole(menu)
        GetType(GarbeTo.frmmenu).GetMethod("caricadati", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu, Nothing)
        menu.Lutente.Text = "OPERATORE TEST"
    End Sub

    ''' <summary>A request as visced hands it to dettaglio.</summary>
    Private Shared Function Dettaglio(azione As String, xml As String) As GarbeTo.dettaglio
        Dim d As New GarbeTo.dettaglio()
        d.vAzione.Text = azione
        d.RichTextBox1.Text = xml
        d.emissione.Text = "10/12/2026"
        Return d
    End Function

    <Fact>
    Public Sub DettaglioMostraRichiestaEsame()
        Dim d = Dettaglio("ESAME", XmlEsame)
        d.Show()
        Assert.True(d.GroupInt.Visible)
        Assert.Equal("75TO123456", d.protoco.Text)
        Assert.Equal("ROSSI", d.cog.Text)
        Assert.Equal("TO0001", d.autosc.Text)
        d.Dispose()
    End Sub

    <Fact>
    Public Sub FormePraticaSiAprono()
        For Each f As Form In {New GarbeTo.iscrEsame(), New GarbeTo.iscrRinnovo(), New GarbeTo.iscrdup(), New GarbeTo.iscrPATCQC(), New GarbeTo.visced(), New GarbeTo.conteggi()}
            f.Show()
            Assert.True(f.Visible, f.Name)
            f.Dispose()
        Next
    End Sub

End Class
