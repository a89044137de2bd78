' Validates a registration form and keeps its registration, fiscal-code, licence-category and
' payment controls in step with one another. controlli is the gate that checks required data and
' privacy consent, switching tab and focusing the first problem before returning False. The change
' handlers set the shared domanda flag whenever the user edits something, and the Shown handler
' resets it and savevariaz to False. The selected driving school drives other controls: its row in
' frmmenu.dAutoscuole, read at SelectedIndex - 1 because index 0 of codautos is the unselected
' entry, sets the payment type, the protocol prefix and the credentials passed to the
' credit-search and payment-retry helpers.
Imports System.Data.OleDb


Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Protocol prefix box; codautos_SelectedIndexChanged sets its mask and decides whether the
    ''' user may edit it.
    ''' </summary>
    Public WithEvents prefprot As System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failing group: school, then sex, then the
    ''' four text and date fields together, then the two consent questions; the result is True only
    ''' when all pass.
    ''' </summary>
    Function controlli()
        Dim er As Integer

        ' Index 0 is the empty choice, so it counts as missing; the tab is switched and the list
        ' opened so the user sees where to act.
        If codautos.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            codautos.Focus()
            codautos.DroppedDown = True
            Return False
        End If
        If SESSO.SelectedIndex = 0 Then
            schede.SelectedTab = TabPage1
            MsgBox("Selezionare il 'Sesso'.")
            SESSO.Focus()
            SESSO.DroppedDown = True
            Return False
        End If
        ' er collects failures so every empty field is coloured red before a single message is
        ' shown, instead of stopping at the first one.
        er = 0
        ' This is the text of the masked date control when no digit has been typed.
        If datiscr.MyDate.Text = "  /  /    " Then
            datiscr.MyDate.BackColor = Color.Red
            er = 1
        End If
        If Trim(cog.Text) = "" Then

            cog.BackColor = Color.Red
            er = 1
        End If
        If Trim(Nom.Text) = "" Then

            Nom.BackColor = Color.Red
            er = 1
        End If
        If datn.MyDate.Text = "  /  /    " Then
            datn.MyDate.BackColor = Color.Red
            er = 1
        End If
        If er = 1 Then
            MsgBox("I campi evidenziati In rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If
        Dim i As Integer

        ' Each question needs either its yes or its no box ticked, so a refusal still passes and
        ' only an unanswered question fails; for example privCb1ok ticked with neither privCb2 box
        ' ticked fails through the second clause.
        If (privCb1no.Checked = False And privCb1ok.Checked = False) Or (privCb2no.Checked = False And privCb2ok.Checked = False) Then
            schede.SelectedTab = tabPrivacy
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If

        Return True
    End Function

    Private Sub codautos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles codautos.SelectedIndexChanged
        Dim i As Integer

        ' Changing school counts as an edit for the shared domanda flag.
        domanda = True
        If codautos.SelectedIndex > 0 Then
            ' An empty pagonline value leaves TIPPAG as it is; "A" fills in PAGOPA only while no
            ' payment type is chosen, and any other value forces NESSUN PAGAMENTO.
            If frmmenu.dAutoscuole("pagonline", codautos.SelectedIndex - 1).Value.ToString <> "" Then
                If frmmenu.dAutoscuole("pagonline", codautos.SelectedIndex - 1).Value.ToString = "A" Then
                    If TIPPAG.SelectedIndex = 0 Then
                        TIPPAG.SelectedItem = "PAGOPA"
                    End If
                Else
                    TIPPAG.SelectedItem = "NESSUN PAGAMENTO"
                End If

            End If
            ' For "RM" the mask is a literal R followed by one digit the user types; any other
            ' prefix is copied in and the box locked.
            If frmmenu.dAutoscuole("pref", codautos.SelectedIndex - 1).Value.ToString = "RM" Then
                prefprot.Mask = "\R#"
                prefprot.Enabled = True
            Else
                prefprot.Mask = ""
                prefprot.Text = frmmenu.dAutoscuole("pref", codautos.SelectedIndex - 1).Value.ToString
                prefprot.Enabled = False
            End If
        Else
            ' With no school selected the prefix is emptied and locked.
            prefprot.Mask = ""
            prefprot.Text = ""
            prefprot.Enabled = False
        End If
    End Sub

    Private Sub btmStampe_Click(sender As Object, e As EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnCF.Click
        Dim comune As String
        Dim daritese As String
        ' A selected province means a birthplace in Italy, looked up by town and province in the
        ' city database; otherwise the code comes from the selected foreign state in
        ' frmmenu.Desteri.
        If PROVN.SelectedIndex > 0 Then
            If Trim(Locn.Text) <> "" Then
                comune = Locn.Text
                ' OleDb binds the ? markers by position, not by name, so the two AddWithValue
                ' calls must stay in this order: town first, then province code.
                daritese = "SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?"
                Try
                    Using conC As New OleDb.OleDbConnection(strconncitta)

                        conC.Open()
                        Dim cmdC As OleDbCommand
                        Dim indexval As Integer
                        Dim res As System.Data.DataTable
                        Dim i As Integer

                        res = New System.Data.DataTable()
                        cmdC = New OleDbCommand(daritese, conC)
                        cmdC.Parameters.AddWithValue("@comune", Trim(comune))
                        cmdC.Parameters.AddWithValue("@sigla", PROVN.SelectedItem.ToString)
                        Using readerC As OleDbDataReader = cmdC.ExecuteReader()
                            res.Load(readerC)
                        End Using
                        ' Only the first matching row is used. If nothing matches, CODCODF is
                        ' cleared.
                        CODCODF.Text = ""
                        If res.Rows.Count > 0 Then 'salvo solo se ho trovato un solo record

                            If Not IsDBNull(res.Rows(0)("codf")) Then
                                CODCODF.Text = res.Rows(0)("codf").ToString
                            End If
                        End If

                        cmdC.Dispose()
                        res.Dispose()
                    End Using
                Catch ex As Exception
                    MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)
                End Try

            End If
        Else
            ' When neither a province nor a state is selected, CODCODF keeps whatever it held
            ' before.
            If STAEST.SelectedIndex > 0 Then
                CODCODF.Text = frmmenu.Desteri("codf", STAEST.SelectedIndex - 1).Value.ToString
            End If
        End If


        ' All five inputs are required; the fiscal code is written only when the cadastral code
        ' was found or was already present.
        If Trim(cog.Text) <> "" And Trim(Nom.Text) <> "" And datn.MyDate.Text <> "  /  /    " And SEX <> "" And Trim(CODCODF.Text) <> "" Then
            Codf.Text = CalcCF(cog.Text, Nom.Text, datn.MyDate.Text, SEX, CODCODF.Text)
            Codf.BackColor = Color.White
        Else
            ' The message tells a missing cadastral code apart from other missing data so the user
            ' knows what to fix.
            If Trim(CODCODF.Text) = "" Then
                MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
            Else
                MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Substring(3) drops the "CBp" prefix, so CBpC1E yields "C1E" and mirrors its state onto
    ''' AbiC1E; only the C and D families have such a mirror.
    ''' </summary>
    Private Sub CBpAM_CheckedChanged(sender As Object, e As EventArgs) Handles CBpAM.CheckedChanged, CBpA.CheckedChanged, _
            CBpA1.CheckedChanged, CBpA2.CheckedChanged, CBpB.CheckedChanged, CBpB1.CheckedChanged, _
            CBpC.CheckedChanged, CBpC1.CheckedChanged, CBpC1E.CheckedChanged, CBpD.CheckedChanged, _
        CBpD1.CheckedChanged, CBpD1E.CheckedChanged, CBpBE.CheckedChanged, CBpCE.CheckedChanged, _
        CBpDE.CheckedChanged
        ' attivo le caselle di testo della categoria richiesta solo se spunto il checkbox della categoria
        If sender.name.ToString.Substring(3) = "C1" Then
            AbiC1.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "C" Then
            AbiC.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "C1E" Then
            AbiC1E.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "CE" Then
            AbiCE.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "D1" Then
            AbiD1.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "D" Then
            AbiD.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "D1E" Then
            AbiD1E.CheckState = sender.CHECKSTATE
        End If
        If sender.name.ToString.Substring(3) = "DE" Then
            AbiDE.CheckState = sender.CHECKSTATE
        End If

        ' The checkbox Tag is the index into matrANN and matrPatPData, so each category box must
        ' carry a Tag matching its row; each row holds five controls that are shown or hidden
        ' together.
        If sender.checked = True Then
            matrANN(sender.tag)(0).Visible = True
            matrANN(sender.tag)(1).Visible = True
            matrANN(sender.tag)(2).Visible = True
            matrANN(sender.tag)(3).Visible = True
            matrANN(sender.tag)(4).Visible = True
            matrPatPData(sender.tag).Visible = True
            sender.backcolor = Color.DarkOliveGreen
        Else
            matrPatPData(sender.tag).Visible = False
            matrANN(sender.tag)(0).Visible = False
            matrANN(sender.tag)(1).Visible = False
            matrANN(sender.tag)(2).Visible = False
            matrANN(sender.tag)(3).Visible = False
            matrANN(sender.tag)(4).Visible = False
            sender.backcolor = Color.Transparent
        End If
        ' RIEMPICAMPI runs after every toggle, in both directions, once visibility has been
        ' updated.
        RIEMPICAMPI()
    End Sub

    ''' <summary>
    ''' Each index shows exactly one of the four elements and hides the rest; an index above 3
    ''' leaves the panels as they were.
    ''' </summary>
    Private Sub TIPPAG_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPPAG.SelectedIndexChanged
        domanda = True
        If TIPPAG.SelectedIndex = 0 Then
            panPagopa.Visible = False
            Panrecucre.Visible = False
            Pannopag.Visible = False
            labpagpat.Visible = True
        End If
        If TIPPAG.SelectedIndex = 1 Then
            panPagopa.Visible = False
            Panrecucre.Visible = False
            Pannopag.Visible = True
            labpagpat.Visible = False
        End If
        If TIPPAG.SelectedIndex = 2 Then
            panPagopa.Visible = True
            Panrecucre.Visible = False
            Pannopag.Visible = False
            labpagpat.Visible = False
        End If
        If TIPPAG.SelectedIndex = 3 Then
            panPagopa.Visible = False
            Label147.Text = "DIGITARE IL PROTOCOLLO DELLA RICHIESTA DA CUI RECUPERARE IL CREDITO"
            Panrecucre.Visible = True
            Pannopag.Visible = False
            labpagpat.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Finds the TextBox in GroupBox1 whose name is the sender's name without its fifth character,
    ''' e.g. "costo1" gives "cost" &amp; "1" = "cost1", writes the value there as currency in the
    ''' current culture, and shows it in place of the sender.
    ''' </summary>
    Private Sub costo1_LostFocus(sender As Object, e As EventArgs)
        Dim valp As Single
        Dim valx As New TextBox

        valp = Convert.ToSingle(sender.Value)
        For Each c As TextBox In GroupBox1.Controls.OfType(Of TextBox)()
            If c.Name = sender.Name.ToString.Substring(0, 4) & sender.name.ToString.Substring(5) Then
                valx = c
                Exit For
            End If
        Next
        valx.Text = valp.ToString("C")
        valx.Visible = True
        sender.Visible = False

    End Sub

    Private Sub schede_TabIndexChanged(sender As Object, e As EventArgs) Handles schede.SelectedIndexChanged
        ' RitPag is offered only for the "PAGAMENTO DA RIPETERE" status whenever the tab changes.
        If statorichiesta.SelectedItem <> "PAGAMENTO DA RIPETERE" Then
            RitPag.Visible = False
        Else
            RitPag.Visible = True
        End If

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles BtnRicCre.Click
        Dim nomefunz As String
        Dim esito As String


        If codautos.SelectedIndex = 0 Then
            MsgBox("E' necessario selezionare prima il 'CODICE AUTOSCUOLA'.")
            Return
        End If

        ' BASE is disabled and the wait panel shown, and DoEvents lets it paint before the
        ' blocking helper calls begin.
        BASE.Enabled = False
        attesa.BringToFront() ' metto il contenitore degli oggetti come sfondo dell'azione SECONDO LE DIMENSIONI DEL CONTENITORE.
        attesa.Visible = True
        Application.DoEvents()
        esito = ""
        ' The search covers 1 January 2013 to today, both sent as yyyy-MM-dd, with the selected
        ' school's port credentials.
        esito = ricercacrediti(azione.Text, frmmenu.dAutoscuole("usport", (codautos.SelectedIndex - 1)).Value.ToString, frmmenu.dAutoscuole("pasportdec", (codautos.SelectedIndex - 1)).Value.ToString, Format(CDate("01/01/2013"), "yyyy-MM-dd"), Format(CDate(Now.ToShortDateString), "yyyy-MM-dd"), codautos.SelectedItem, codautos.SelectedIndex)
        ' These three results end the search with no dialog; any other result carries a number
        ' after its first two characters.
        If esito = "KO" Or esito = "NO" Or esito = "TERMINA" Then
            attesa.Visible = False
            BASE.Enabled = True
            Return
        End If
        Dim examt As Double
        Dim cont As Double
        ' Val reads the digits after the two leading characters; if there are none it gives 0 and
        ' the loop below does nothing. A count of 3 calls mostracrediti with 1, 2 and 3.
        examt = Val(esito.ToString.Substring(2))
        For cont = 1 To examt
            esito = mostracrediti(azione.Text, frmmenu.dAutoscuole("usport", (codautos.SelectedIndex - 1)).Value.ToString, frmmenu.dAutoscuole("pasportdec", (codautos.SelectedIndex - 1)).Value.ToString, CInt(cont), Format(CDate("01/01/2013"), "yyyy-MM-dd"), Format(CDate(Now.ToShortDateString), "yyyy-MM-dd"), codautos.SelectedItem, codautos.SelectedIndex)
            ' A "NO" from any call stops the loop and warns that the results may be incomplete,
            ' but the credit dialog still opens.
            If esito = "NO" Then
                attesa.Visible = False
                MsgBox("Attenzione. La ricerca delle richieste non è stata del tutto completata. Riprovare.")
                Exit For
            End If
        Next
        attesa.Visible = False

        dettcrediti.codpoeratore.Text = codautos.SelectedItem
        dettcrediti.ShowDialog(Me)
        BASE.Enabled = True


    End Sub

    Private Sub statopatesame_SelectedIndexChanged(sender As Object, e As EventArgs) Handles statorichiesta.SelectedIndexChanged
        ' The code combo follows the status combo by index, so both lists must keep the same
        ' order; SelectedIndexChanged fires only on an actual change, so the two handlers do not
        ' bounce back and forth.
        statorichiestacod.SelectedIndex = statorichiesta.SelectedIndex

        If statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then
            RitPag.Visible = True
        Else
            RitPag.Visible = False
        End If
    End Sub

    Private Sub RitPagRinn_Click(sender As Object, e As EventArgs) Handles RitPag.Click
        Dim esito As String
        ' Three guards come before the payment check: a school selected, status "PAGAMENTO DA
        ' RIPETERE" and payment type PAGOPA.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Return
        End If
        If statorichiesta.SelectedItem <> "PAGAMENTO DA RIPETERE" Then
            MsgBox("Il servizio di 'RITENTA PAGAMENTO' è accessibile solo se lo stato della richiesta è 'PAGAMENTO DA RIPETERE'.")
            Return
        End If
        If TIPPAG.SelectedItem <> "PAGOPA" Then
            MsgBox("E' possibile ritentare il pagamento solo con la modalità di pagamento 'PAGOPA'.")
            Return
        End If
        ' The retry is sent only when controllapagam approves, with the wait panel shown during
        ' the call.
        If controllapagam(azione.Text, statorichiesta.SelectedItem, Me) = True Then
            attesa.Visible = True
            attesa.BringToFront()
            Application.DoEvents()
            esito = ritentapag(frmmenu.dAutoscuole("usport", (codautos.SelectedIndex - 1)).Value.ToString, frmmenu.dAutoscuole("pasportdec", (codautos.SelectedIndex - 1)).Value.ToString, azione.Text)
            attesa.Visible = False
            If esito = "NO" Then

            End If

        End If


    End Sub

    Private Sub Bol118_TextChanged(sender As Object, e As EventArgs)
        domanda = True
        ' Once the text reaches MaxLength, focus moves on to the next tab stop so entry can
        ' continue without a click.
        If sender.TEXT.ToString.Length = sender.maxLENGTh Then
            Me.SelectNextControl(DirectCast(sender, Control), True, True, True, False)
        End If
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Portale.ShowDialog(Me)
    End Sub

    Private Sub Nom_TextChanged(sender As Object, e As EventArgs) Handles Nom.TextChanged, cog.TextChanged, Codf.TextChanged, Locn.TextChanged, _
        Loce.TextChanged, NCIVR.TextChanged, Dtel2.TextChanged, Dtel1.TextChanged, _
        Ntel2.TextChanged, Ntel1.TextChanged, Capr.TextChanged, Locr.TextChanged, Indr.TextChanged, Topr.TextChanged, SiglaEst.TextChanged, _
        luogodoc.TextChanged, Ndoc.TextChanged, _
        protrecucre.TextChanged, idpagrecu.TextChanged, idpagass.TextChanged, _
        tPatPoss.TextChanged
        ' Any edit in these boxes marks the form as changed through domanda.
        domanda = True

    End Sub


    Private Sub PROVN_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PROVN.SelectedIndexChanged, PROVR.SelectedIndexChanged
        ' Changing either province list also marks the form as changed.
        domanda = True
    End Sub


    Private Sub iscrizione_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A pending message is shown modally and the form is then disposed instead of being used.
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
            Me.Dispose()
        End If
        ' Both flags are cleared once the form is visible, dropping any set by handlers while the
        ' controls were being filled.
        domanda = False
        savevariaz = False
    End Sub

    Private Sub statopatesamecod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles statorichiestacod.SelectedIndexChanged
        ' Mirrors statopatesame_SelectedIndexChanged in the other direction so a choice in either
        ' combo updates the other.
        statorichiesta.SelectedIndex = statorichiestacod.SelectedIndex
    End Sub


End Class
