' Drives the lookups this form offers against a ministry web portal, using panels that float over
' the base panel while base is disabled. For the vehicle check, the captcha the user types is
' written into the hidden browser webvis, the page's search is clicked, and the code waits for
' blnbusy to drop while pumping messages. It then reads the result page, either by classifying its
' error elements or by parsing the listMovimenti table into a verdict. Other handlers set up the
' licence, points, anomaly, credit-recovery and change groups. The change handler passes portal
' credentials from a frmmenu.dAutoscuole row to a connessioneportalenew dialog.
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports Newtonsoft.Json

Partial Public Class menuonline
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in Button2_Click_3 to My.Settings.urlministero followed by "RichiestaPatenti", and
    ''' handed to the dialog as its destination link.
    ''' </summary>
    Dim radicex1 As String

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses on the handlers below can
    ''' bind to their events.
    ''' </summary>
    Friend WithEvents GroupTarga As System.Windows.Forms.GroupBox
    Friend WithEvents BtmRecupera As System.Windows.Forms.Button
    Friend WithEvents labIni As System.Windows.Forms.Label
    Friend WithEvents labFine As System.Windows.Forms.Label
    Friend WithEvents GroupCodice2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictAttesa2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextCaptcha2 As GarbeTo.MyTextBox
    Friend WithEvents GroupRIcercaPatente As System.Windows.Forms.GroupBox
    Friend WithEvents txtnpatente As GarbeTo.MyTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TXTCODFISC As GarbeTo.MyTextBox
    Friend WithEvents panPat As System.Windows.Forms.Panel
    Friend WithEvents panAnomalia As System.Windows.Forms.Panel
    Friend WithEvents txtProtocollo As GarbeTo.MyTextBox
    Friend WithEvents gbCambio As System.Windows.Forms.GroupBox
    Public WithEvents txtmarca As GarbeTo.MyTextBox
    Public WithEvents txtcodf As GarbeTo.MyTextBox
    Friend WithEvents codautosCamb As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Clears the username and all three password boxes, so reopening the portal-password group
    ''' starts empty, then gives control back to base.
    ''' </summary>
    Private Sub annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annulla.Click
        lUsername.Text = ""
        oldpassw.Text = ""
        newpassw.Text = ""
        confNewPassw.Text = ""


        base.Enabled = True
        GroupPassPortale.Visible = False
    End Sub

    ''' <summary>
    ''' Errors are ignored here. The loop exits after its first pass, so only the first form in
    ''' Application.OpenForms is made visible and restored from minimized.
    ''' </summary>
    Private Sub menuonline_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        On Error Resume Next
        Dim frmf As Form
        For Each frmf In Application.OpenForms
            frmf.Visible = True
            frmf.WindowState = FormWindowState.Normal
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' Asks the portal for a fresh captcha image by submitting the current TextCaptcha text, which
    ''' makes the page redraw its captcha.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnricalcola2.Click
        On Error Resume Next

        pictAttessa.BringToFront()
        GroupCodice2.Enabled = False

        attesa.BringToFront()
        msgattesa.Text = "Rigenerazione Nuovo Codice Capthca"
        attesa.Visible = True
        webvis.Document.All.Item("captcha").SetAttribute("value", TextCaptcha.Text.Trim)
        webvis.Document.All.Item("ricercaUltimaRevisioneEffettuata").InvokeMember("click")
        ' blnbusy is raised only after the click; the loop then spins with DoEvents until blnbusy
        ' becomes False or arresta is set.
        blnbusy = True

        While blnbusy
            If arresta Then Exit Sub
            Application.DoEvents()
            If arresta Then Exit Sub
        End While
        htmlDoc = webvis.Document
        ' Finds the element whose class is exactly "captcha" and scrolls it into view. It sizes
        ' webvis to that element's width and height, so that GetFormImage captures just the
        ' captcha into PictAttesa2.
        For Each htmlEle In htmlDoc.All
            If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                htmlEle.ScrollIntoView(True)
                webvis.Width = htmlEle.GetAttribute("width")
                webvis.Height = htmlEle.GetAttribute("height")
                PictAttesa2.Image = Nothing
                PictAttesa2.Image = GetFormImage()
                Exit For
            End If
        Next
        attesa.Visible = False
        GroupCodice2.Enabled = True
        TextCaptcha2.Text = ""
        TextCaptcha2.Focus()
    End Sub

    Private Sub btnbackTarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackTarga.Click
        GroupTarga.Enabled = True
        GroupTarga.BringToFront()
        GroupCodice2.Visible = False
        Me.AcceptButton = BtmRecupera
    End Sub
    ''' <summary>
    ''' Submits the typed captcha for the plate search and interprets the page that comes back:
    ''' retry on a captcha error, show other errors, or build the novice-driver verdict from the
    ''' result table.
    ''' </summary>
    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOKcap2.Click
        msgattesa.Text = "Conferma Codice Captcha in corso ...."
        ' Only emptiness is checked here; the portal itself judges whether the digits are right.
        If TextCaptcha2.Text.Trim = "" Then
            MsgBox("Digitare i quattro numeri visibile nell'immagine.")
            TextCaptcha2.Focus()
            Exit Sub
        End If
        attesa.BringToFront()
        attesa.Visible = True
        GroupCodice2.Visible = False
        webvis.Document.All.Item("captcha").SetAttribute("value", TextCaptcha2.Text.Trim)
        webvis.Document.All.Item("ricercaUltimaRevisioneEffettuata").InvokeMember("click")
        If arresta Then Exit Sub

        blnbusy = True
        While blnbusy
            If arresta Then Exit Sub
            Application.DoEvents()
        End While
        htmlDoc = webvis.Document

        ' The first matching element decides the outcome. An id of "listMovimenti" means results;
        ' a class containing "errore-desc", "errori" or "messaggio" means an error, and its text
        ' goes into messag.
        For Each htmlEle In htmlDoc.All
            If arresta Then Exit Sub
            If htmlEle.GetAttribute("id").ToString = "listMovimenti" Then
                cosa = "OK"
                Exit For
            ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "errore-desc") Or InStr(htmlEle.GetAttribute("classname").ToString, "errori") Then
                cosa = "errore"
                messag = htmlEle.OuterText
                Exit For
            ElseIf InStr(htmlEle.GetAttribute("classname").ToString, "messaggio") Then
                cosa = "errore"
                messag = htmlEle.OuterText
                Exit For

            End If
        Next

        If cosa = "" Then
            MsgBox("Si è verificato un errore inaspettato. Riprovare")
            resetta()
            Exit Sub
        ElseIf cosa = "errore" Then
            ' The match ignores case through ToUpper. Any error text mentioning CAPTCHA keeps the
            ' search open: a new image is captured and the captcha group is shown again instead of
            ' resetting.
            If InStr(messag.ToString.ToUpper, "CAPTCHA") <> 0 Then
                MsgBox("Codice digitato errato, riprovare.")
                If arresta Then Exit Sub
                htmlDoc = webvis.Document
                For Each htmlEle In htmlDoc.All
                    If htmlEle.GetAttribute("classname").ToString = "captcha" Then
                        htmlEle.ScrollIntoView(True)
                        webvis.Width = htmlEle.GetAttribute("width")
                        webvis.Height = htmlEle.GetAttribute("height")
                        PictAttesa2.Image = Nothing
                        PictAttesa2.Image = GetFormImage()
                        Exit For
                    End If
                Next
                TextCaptcha2.Text = ""
                GroupCodice2.BringToFront()
                GroupCodice2.Visible = True
                TextCaptcha2.Focus()
                Exit Sub
            Else
                msgeca.avviso.Text = messag
                msgeca.ShowDialog()
                resetta()
                Exit Sub
            End If
        End If

        ' The table is fetched again by id. If it is missing, the plate is reported as nonexistent
        ' and the target group is re-enabled.
        htmlEle = htmlDoc.GetElementById("listMovimenti")

        If IsNothing(htmlEle) Then
            If arresta Then Exit Sub
            attesa.Visible = False
            MessageBox.Show("Targa veicolo inesistente.", "Verifica Targa", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GroupTarga.Enabled = True


            Exit Sub
        End If
        messag = ""
        ' nr is the number of header cells in row 0. Only row 1, the first data row, is read; rows
        ' after it are ignored.
        Dim nr As Integer = htmlEle.GetElementsByTagName("tr").Item(0).GetElementsByTagName("th").Count
        Dim tipov As String, targav As String, problema As String
        tipov = ""
        targav = ""
        problema = ""

        Dim tr As HtmlElement
        Dim i As Integer
        tr = htmlEle.GetElementsByTagName("tr").Item(1)

        ' Each header is matched to the data cell at the same index. "TIPO VEICOLO" and "TARGA"
        ' are compared trimmed and upper-cased, while "Prescrizioni per neopatentati" must match
        ' exactly after trimming.
        For i = 0 To nr - 1
            If arresta Then Exit Sub
            If UCase(Trim(htmlEle.GetElementsByTagName("tr").Item(0).GetElementsByTagName("th").Item(i).OuterText)) = "TIPO VEICOLO" Then tipov = tr.GetElementsByTagName("TD").Item(i).OuterText
            If UCase(Trim(htmlEle.GetElementsByTagName("tr").Item(0).GetElementsByTagName("th").Item(i).OuterText)) = "TARGA" Then targav = tr.GetElementsByTagName("TD").Item(i).OuterText
            If Trim(htmlEle.GetElementsByTagName("tr").Item(0).GetElementsByTagName("th").Item(i).OuterText) = "Prescrizioni per neopatentati" Then problema = tr.GetElementsByTagName("TD").Item(i).OuterText
        Next

        attesa.Visible = False
        If arresta Then Exit Sub
        ' Only these two vehicle types are reworded. For example, "AUTOVEICOLO" with plate XX000XX
        ' becomes "L'Autoveicolo targato XX000XX"; any other type keeps the portal's raw text.
        If tipov = "AUTOVEICOLO" Then tipov = "L'Autoveicolo targato " & targav
        If tipov = "MOTOVEICOLO" Then tipov = "Il Motoveicolo " & targav

        ' The result is positive only if the cell contains "Il veicolo può essere". Text like "Il
        ' veicolo non può essere" does not contain it, and an empty or missing column also yields
        ' the NON PUO' message.
        If InStr(problema, "Il veicolo può essere") <> 0 Then
            If arresta Then Exit Sub
            messag = tipov & " PUO' essere guidato da un Neopatentato." & vbLf & "Attenzione !!! In caso di veicolo ibrido plug-in l'esito della verifica potrebbe essere non corretto. "
        Else
            If arresta Then Exit Sub
            messag = tipov & " NON PUO' essere guidato da un Neopatentato." & vbLf & "Attenzione !!! In caso di veicolo ibrido plug-in l'esito della verifica potrebbe essere non corretto. "
        End If

        msgeca.avviso.Text = messag
        msgeca.ShowDialog()
        GroupTarga.Enabled = True
        Me.AcceptButton = BtmRecupera
        Exit Sub

    End Sub

    Private Sub base_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles base.Paint

    End Sub

    Private Sub GroupRIcercaPatente_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles GroupRIcercaPatente.Enter

    End Sub

    ''' <summary>
    ''' Puts the shared search group in licence-check mode by showing panPat and hiding panAnomalia.
    ''' Focus goes to the licence number if a school code is already chosen; index 0 counts as none
    ''' chosen.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        panAnomalia.Visible = False
        panPat.Visible = True
        Label4.Text = "VERIFICA PATENTE"
        Label5.Visible = True
        GroupRIcercaPatente.BringToFront()
        GroupRIcercaPatente.Text = " Verifica/Trova Patente CQC "
        txtnpatente.Text = ""
        TXTCODFISC.Text = ""

        GroupRIcercaPatente.Visible = True
        base.Enabled = False
        If codautos.SelectedIndex > 0 Then
            txtnpatente.Focus()
        Else
            codautos.Focus()
        End If
    End Sub
    Private Sub btnbackricercapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackricercapat.Click
        base.Enabled = True
        GroupRIcercaPatente.Visible = False
    End Sub
    ''' <summary>
    ''' Rebuilds CodautosStaRin with "****" at index 0, followed by every non-Nothing codaut value
    ''' from the frmmenu grid.
    ''' </summary>
    Private Sub btnRicCrediti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicCrediti.Click
        labIni.Visible = False
        labFine.Visible = False
        CodautosStaRin.Items.Clear()
        CodautosStaRin.Items.Add("****")
        For y As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not IsNothing(frmmenu.dAutoscuole.Item("codaut", y).Value) Then CodautosStaRin.Items.Add(frmmenu.dAutoscuole.Item("codaut", y).Value.ToString)
        Next
        ' A count of exactly 2 means one school besides the placeholder, so that school is
        ' preselected. With no schools, or with several, the placeholder stays selected.
        If CodautosStaRin.Items.Count <> 2 Then
            CodautosStaRin.SelectedIndex = 0
        Else
            CodautosStaRin.SelectedIndex = 1
        End If


        GroupStaPrimaFase.Text = " Ricerca Recupero Crediti "
        iniz.Visible = False
        fine.Visible = False
        GroupStaPrimaFase.BringToFront()
        GroupStaPrimaFase.Visible = True
        base.Enabled = False

        CodautosStaRin.Focus()

    End Sub
    ''' <summary>
    ''' Reuses the same search group for the points balance and hides Label5. panPat and panAnomalia
    ''' are not toggled, so whichever panel was shown last stays visible.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label4.Text = "SALDO PUNTI"
        Label5.Visible = False
        GroupRIcercaPatente.BringToFront()
        GroupRIcercaPatente.Text = " Visualizza Saldo Punti "
        txtnpatente.Text = ""
        TXTCODFISC.Text = ""

        GroupRIcercaPatente.Visible = True
        base.Enabled = False
        If codautos.SelectedIndex > 0 Then
            txtnpatente.Focus()
        Else
            codautos.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Switches the search group to the anomaly panel. The attesa colour set here is never restored
    ''' in this form, so it remains for later waits.
    ''' </summary>
    Private Sub btnAnomalia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnomalia.Click
        GroupRIcercaPatente.Text = " Ricerca Anomalia Richieste "
        txtProtocollo.Text = ""
        panAnomalia.Visible = True
        panPat.Visible = False
        attesa.BackColor = System.Drawing.Color.Navy
        GroupRIcercaPatente.BringToFront()
        GroupRIcercaPatente.Visible = True
        base.Enabled = False
        txtProtocollo.Focus()
    End Sub
    Private Sub btnCambio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCambio.Click
        base.Enabled = False
        gbCambio.BringToFront()
        gbCambio.Visible = True
        txtmarca.Focus()
    End Sub
    ''' <summary>
    ''' Clears both change fields so the group opens empty the next time btnCambio shows it.
    ''' </summary>
    Private Sub annCamb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles annCamb.Click
        txtcodf.Text = ""
        txtmarca.Text = ""
        base.Enabled = True
        gbCambio.Visible = False

    End Sub

    ''' <summary>
    ''' Validates the change request before connecting. txtmarca must hold at least 10 trimmed
    ''' characters as the protocol, txtcodf at least 16 as the codice fiscale, and a school other
    ''' than index 0 must be chosen.
    ''' </summary>
    Private Sub Button2_Click_3(sender As Object, e As EventArgs) Handles btnConfCambio.Click
        If txtmarca.Text.Trim.Length < 10 Then
            MsgBox("Il 'Protocollo' digitato non è valido.")
            txtmarca.Focus()
            Exit Sub
        ElseIf txtcodf.Text.Trim.Length < 16 Then
            MsgBox("Il 'Codice Fiscale' digitato non è valido.")
            txtcodf.Focus()
            Exit Sub
        ElseIf codautosCamb.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola' con cui effettuare la connessione.")
            codautosCamb.Focus()
            Exit Sub
        End If

        radicex1 = My.Settings.urlministero & "RichiestaPatenti"

        Dim DettCarta As New connessioneportalenew
        ' The combo index minus one is used as the grid row. This relies on the combo holding one
        ' leading entry before the grid rows, in row order; for example, item 2 reads row 1.
        DettCarta.userp.Text = frmmenu.dAutoscuole.Item("usport", codautosCamb.SelectedIndex - 1).Value.ToString
        DettCarta.passp.Text = frmmenu.dAutoscuole.Item("pasportdec", codautosCamb.SelectedIndex - 1).Value.ToString
        DettCarta.pinp.Text = frmmenu.dAutoscuole.Item("pinportdec", codautosCamb.SelectedIndex - 1).Value.ToString
        DettCarta.linkdestinazione.Text = radicex1
        ' The dialog receives the portal username, decrypted password and PIN, the target link,
        ' and the action "CAMBIOCODICE1". It is shown modally with this form as owner, and its
        ' DATO value is read once it closes.
        DettCarta.azione.Text = "CAMBIOCODICE1"
        DettCarta.ShowDialog(Me)
        Dim wm As String = DettCarta.DATO

    End Sub
End Class
