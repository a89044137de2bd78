Partial Public Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    ' Any change to the data marks the form as modified, so closing it asks for confirmation.
    Private Sub campo_TextChanged(sender As Object, e As EventArgs) Handles CapSped.TextChanged, Capr.TextChanged, Codf.TextChanged, Dtel1.TextChanged, Dtel2.TextChanged, Indr.TextChanged, LocSped.TextChanged, Loce.TextChanged, Locn.TextChanged, Locr.TextChanged, Locv.TextChanged, NCIVR.TextChanged, Ndoc.TextChanged, Nom.TextChanged, SiglaEst.TextChanged, Topr.TextChanged, codmed.TextChanged, cog.TextChanged, idpagass.TextChanged, indiSped.TextChanged, luogodoc.TextChanged, ncivSped.TextChanged, propat.TextChanged, protrecucre.TextChanged
        domanda = True
    End Sub

    ' The two GDPR consents: each pair is answered yes or no, never both.
    Private Sub privCb_CheckedChanged(sender As Object, e As EventArgs) Handles privCb1no.CheckedChanged, privCb1ok.CheckedChanged, privCb2no.CheckedChanged, privCb2ok.CheckedChanged
        domanda = True
        Dim coppia() As CheckBox = If(sender Is privCb1ok OrElse sender Is privCb1no, {privCb1ok, privCb1no}, {privCb2ok, privCb2no})
        consensoprivacy(sender, If(sender Is coppia(0), coppia(1), coppia(0)), sender Is coppia(0))
    End Sub

End Class
