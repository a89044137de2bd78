Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    ' Any change to the data marks the form as modified, so closing it asks for confirmation.
    Private Sub campo_TextChanged(sender As Object, e As EventArgs) Handles Capr.TextChanged, Cittadi.TextChanged, Codf.TextChanged, Dtel1.TextChanged, Dtel2.TextChanged, INDIEMAIL.TextChanged, Indr.TextChanged, LocSped.TextChanged, Loce.TextChanged, Locn.TextChanged, Locr.TextChanged, NCIVR.TextChanged, Ndoc.TextChanged, Nom.TextChanged, Ntel1.TextChanged, Ntel2.TextChanged, SiglaEst.TextChanged, Topr.TextChanged, capsped.TextChanged, cmIdPagam.TextChanged, codmed.TextChanged, cog.TextChanged, idRichiesta.TextChanged, idpagass.TextChanged, idpagrecu.TextChanged, indisped.TextChanged, luogo.TextChanged, luogodoc.TextChanged, moti11.TextChanged, ncivsped.TextChanged, ncqccard.TextChanged, noteSani.TextChanged, npatposs.TextChanged, propat.TextChanged, protmedico.TextChanged, protrecucre.TextChanged, tPatEli.TextChanged, tPatPoss.TextChanged, tPatrich.TextChanged, txtdistanza.TextChanged, txtvelocita.TextChanged
        ' Every listed TextChanged sets the flag, including changes made by code that fills these
        ' boxes, so whatever loads the form must reset domanda afterwards.
        domanda = True
    End Sub

    ' The two GDPR consents: each pair is answered yes or no, never both.
    Private Sub privCb_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged, privCb1ok.CheckedChanged, privCb2no.CheckedChanged, privCb2ok.CheckedChanged
        domanda = True
        ' The pair is chosen from the sender; coppia(0) is always the yes box of that pair.
        Dim coppia() As CheckBox = If(sender Is privCb1ok OrElse sender Is privCb1no, {privCb1ok, privCb1no}, {privCb2ok, privCb2no})
        ' consensoprivacy receives the clicked box, the other box of its pair, and True only for
        ' the yes box: clicking privCb2no passes privCb2ok and False.
        consensoprivacy(sender, If(sender Is coppia(0), coppia(1), coppia(0)), sender Is coppia(0))
    End Sub

End Class
