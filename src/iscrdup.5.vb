Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Drawing.Imaging
Imports HtmlAgilityPack
Imports Newtonsoft.Json


Partial Public Class iscrdup
    Inherits Form

    Private Async Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        ' Item 0 is the prompt entry, so item N maps to dAutoscuole row N-1.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare l'Autoscuola con cui effettuare la connessione.")
            codautos.Focus()
            Return
        End If

        If (Codf.Text.Trim = "" Or npatposs.Text.Trim = "") Then

            MsgBox("Per effettuare la verifica è necessario digitare 'Codice Fiscale' 'Numero Patente Posseduta'.")
            If Codf.Text.Trim = "" Then
                Codf.Focus()
            ElseIf npatposs.Text.Trim = "" Then
                npatposs.Focus()
            End If
            Return
        End If
        ' A trimmed licence number under 9 characters is rejected before any request.
        If npatposs.Text.Trim.Length < 9 Then
            MsgBox("Il 'Numero Patente' digitato non è corretto.")
            npatposs.Focus()
            Return
        End If
        attesa.BringToFront()
        attesa.Visible = True
        BASE.Enabled = False
        Try


            'sincronizza con patente a punti
            Dim leggidatop As String = Await modConnPort.recuperasaldopunti("https://www.ilportaledellautomobilista.it/interrogazionipuntipatente/api/v1/puntipatente/cf/" + Codf.Text.Trim + "/" + npatposs.Text.Trim, frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString)
            If leggidatop <> "" Then
                ' The JSON is wrapped in a "root" element so its fields can be read as child
                ' elements.
                Dim doc As XDocument = JsonConvert.DeserializeXNode(leggidatop, "root")

                doc.ToString()

                ' Any code other than "200" shows the portal message and skips processing.
                If doc.Root.Element("codice").Value <> "200" Then
                    msgeca.avviso.Text = "Errore durante la ricerca del 'Saldo Punti' : " + vbLf + doc.Root.Element("messaggio").Value
                    msgeca.ShowDialog()
                Else
                    'movimenti notifiche da eliminare per evitare doppiioni
                    Dim queryduplicati = From j In doc.Root.Element("datiPatente").Elements("movPat") _
                                                                       Group By Key = CStr(j.Element("dataAttribuzionePunteggio")) _
                                                                       Into g = Group _
                                        From d In g.Skip(1) _
                                        Select d
                    ' Removing from the query detaches the nodes from the document, so only the
                    ' first movement for each date is kept; three movements on one date leave one.
                    queryduplicati.Remove()

                    leggipunti2(doc)

                End If
            End If
        Catch ex As Exception
            MsgBox("Errore durante l'elaborazione della richiesta." + ex.Message)
        End Try
        ' Runs after the Catch too, so the form is always re-enabled.
        attesa.Visible = False
        BASE.Enabled = True
    End Sub


    ''' <summary>
    ''' Shows the points balance read from the portal on Button14 and lists the movements (one per
    ''' date) in its tooltip.
    ''' </summary>
    Private Sub leggipunti2(doc As XDocument)
        Dim dati As XElement = doc.Root.Element("datiPatente")
        Button14.Text = dati.Element("saldoPunti").Value
        Dim elenco As String = "Saldo Punti Patente: " & Button14.Text
        For Each mov As XElement In dati.Elements("movPat")
            elenco &= vbLf & mov.Element("dataAttribuzionePunteggio").Value & "  " & mov.Element("punteggio").Value & "  " & mov.Element("descrizione").Value
        Next
        ToolTip1.SetToolTip(Button14, elenco)
    End Sub

    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles tipdoc.GotFocus, tipoiscr.GotFocus, SESSO.GotFocus, PROVR.GotFocus, STAEST.GotFocus, PROVN.GotFocus, TIPPAG.GotFocus, statorichiesta.GotFocus, codautos.GotFocus, prefprot.GotFocus, PRESTEC1.GotFocus, PRESTEC2.GotFocus, PRESTEC3.GotFocus, PRESTEC4.GotFocus, PRESTEC5.GotFocus, PRESTEC6.GotFocus, PRESTEC7.GotFocus, PRESTEC8.GotFocus
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles tipdoc.LostFocus, tipoiscr.LostFocus, SESSO.LostFocus, PROVR.LostFocus, STAEST.LostFocus, PROVN.LostFocus, TIPPAG.LostFocus, statorichiesta.LostFocus, codautos.LostFocus, prefprot.LostFocus, ProvSped.LostFocus, StaestC.LostFocus, cmbRiclass.LostFocus, cmCodautos.LostFocus, PRESTEC1.LostFocus, PRESTEC2.LostFocus, PRESTEC3.LostFocus, PRESTEC4.LostFocus, PRESTEC5.LostFocus, PRESTEC6.LostFocus, PRESTEC7.LostFocus, PRESTEC8.LostFocus
        sender.backcolor = Color.White
    End Sub

End Class
