Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form

    ' Any change to the data marks the form as modified, so closing it asks for confirmation.
    Private Sub campo_TextChanged(sender As Object, e As EventArgs) Handles Capr.TextChanged, Cittadi.TextChanged, CodCan.TextChanged, Codf.TextChanged, Dtel1.TextChanged, Dtel2.TextChanged, INDIEMAIL.TextChanged, Indr.TextChanged, Loce.TextChanged, Locn.TextChanged, Locr.TextChanged, NCIVR.TextChanged, Nom.TextChanged, Ntel1.TextChanged, Ntel2.TextChanged, PROTOCO.TextChanged, Topr.TextChanged, cog.TextChanged, datemi.TextChanged, datiscr.TextChanged, datreg.TextChanged, emifr.TextChanged, idRichiesta.TextChanged, ncqccard.TextChanged, noteSani.TextChanged, nreg.TextChanged, patapp.TextChanged, protmedico.TextChanged, request.TextChanged, scadfr.TextChanged, scadins.TextChanged, tPatPoss.TextChanged, tPatrich.TextChanged, txtdistanza.TextChanged, txtvelocita.TextChanged
        domanda = True
    End Sub

    ' The two GDPR consents: each pair is answered yes or no, never both.
    Private Sub privCb_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged, privCb1ok.CheckedChanged, privCb2ok.CheckedChanged, privCb2no.CheckedChanged
        domanda = True
        Dim coppia() As CheckBox = If(sender Is privCb1ok OrElse sender Is privCb1no, {privCb1ok, privCb1no}, {privCb2ok, privCb2no})
        consensoprivacy(sender, If(sender Is coppia(0), coppia(1), coppia(0)), sender Is coppia(0))
    End Sub

End Class
