Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Resources
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Security.Cryptography
Imports Firebase.Auth
Imports System.Net.Mail
Imports MySql.Data
Imports Firebase
Imports GarbeTo.modulo
Imports Newtonsoft.Json
Imports CIE.MRTD.SDK
Imports System.Drawing.Imaging

Imports Microsoft.VisualBasic.FileIO
Imports System.Web


Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the send button for every request type. formchiamante.azione.Text picks the branch:
    ''' ESAME, PATENTE, PATENTECQC and CQCCARD share the first one, and RINNOVO and CERTIFICATO have
    ''' their own. Inside a branch every ticked operation and print option runs in turn, top to
    ''' bottom, so one click can run several of them, and any Exit Sub stops all the ones below it.
    ''' When a check helper (controllabase, controllapagam and similar) fails, this form is
    ''' disposed. When the user declines a question or a required field is missing, the handler only
    ''' exits and the form stays open.
    ''' </summary>
    Private Sub invio_Click(sender As Object, e As EventArgs) Handles invio.Click

        ' An operator with livcooper = 1 is refused before anything on the form changes.
        If livcooper = 1 Then
            MessageBox.Show("Non si dispone dell'autorizzazione per inviare richiesta al C.E.D.", "Ge.C.A. Future - Sicurezza Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' attesa is only brought to the front here, not shown. Each operation below sets it
        ' visible just before its portal call and hides it again after the call returns.
        attesa.BringToFront()
        ' The print button is relabelled and made visible on every click, whatever branch runs
        ' next, even when a later check stops the handler straight away.
        btnStampa.Text = "STAMPA PAGINA"
        btnStampa.Visible = True

        ' The previous portal response is cleared on every click, before validation, so a click
        ' that stops at a check still leaves the response area empty.
        rispostaced.BackColor = Color.White
        rispostaced.Text = ""

        ' Every azione value other than RINNOVO and CERTIFICATO enters this branch. The blocks
        ' inside then test azione again by exact, case-sensitive comparison, so a value that
        ' matches none of ESAME, PATENTE, PATENTECQC or CQCCARD runs none of the type-specific
        ' blocks.
        If formchiamante.azione.Text <> "RINNOVO" AndAlso formchiamante.azione.text <> "CERTIFICATO" Then

            ' vmarca becomes True as soon as either loop finds a ticked box. The second loop still
            ' runs when the first has already set it, and only assigns True again.
            Dim vmarca As Boolean = False
            ' At least one box in the operations group or in the print group must be ticked; with
            ' none, there is nothing to run.
            For Each c As CheckBox In GroupInterno.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            ' Controls.OfType(Of CheckBox) sees only the direct CheckBox children of the group, so
            ' a box placed inside a nested container within stampe is not counted by this test.
            For Each c As CheckBox In stampe.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            If Not vmarca Then
                MsgBox("Non è stata selezionata nessuna 'Operazione Richiesta' ne 'Opzione Stampa'.")
                Exit Sub
            End If

            ' operaz1 sends a new request. The request-type blocks below are separate If
            ' statements, not ElseIf, but azione holds a single value, so at most one of them
            ' runs.
            If operaz1.Checked Then

                ' vinodef exists only inside this operation. The modify, cancel and view
                ' operations compute the same category A test again into vinodef2, vinodef3 and
                ' vinodef4.
                Dim vinodef As Boolean = False


                ' vinodef marks a category A request without the A exam, the case named in the
                ' "senza esami" message below. It is set for a requested "A" with CBpA2 ticked, a
                ' requested "A2" with CBpA1 ticked, or no category (index 0) with any A box
                ' ticked, in every case with cbEsaA = "NO". Such requests go through the
                ' interactive connessioneportalenew window instead of the web service helper.
                ' patrich needs a selected item, because SelectedItem.ToString is called on it.
                If formchiamante.azione.Text = "ESAME" Then
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A" And iscrEsame.CBpA2.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef = True
                    End If
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A2" And iscrEsame.CBpA1.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef = True
                    End If

                    If iscrEsame.patrich.SelectedIndex = 0 And iscrEsame.cbEsaA.SelectedItem = "NO" And (iscrEsame.CBpA1.Checked Or iscrEsame.CBpA2.Checked Or iscrEsame.CBpA.Checked) Then vinodef = True
                    ' The base check runs after vinodef is computed but before the payment and
                    ' internal checks. A failure here closes this form before any portal call or
                    ' question.
                    If Not controllabase(formchiamante) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    ' The interactive path does not accept "RECUPERO CREDITO", so the form is
                    ' closed before any portal call.
                    If vinodef Then
                        If iscrEsame.TIPPAG.SelectedItem = "RECUPERO CREDITO" Then
                            MsgBox("Allo stato attuale non è possibile inviare richieste per patente 'A' senza esami con 'Recupero Credito'")
                            Me.Dispose()
                            Exit Sub
                        End If

                    End If
                    ' controllapagam receives the type name, an empty second argument and the
                    ' calling form. The PATENTE modify operation instead passes "RE" together with
                    ' the current request state.
                    If Not controllapagam("ESAME", "", formchiamante) Then
                        Me.Dispose()
                        Exit Sub
                    End If

                    '            'nuova verifica 07102019
                    If Not controllainterno(formchiamante.protmedico.text.trim) Then
                        Me.Dispose()
                        Exit Sub
                    End If

                    ' A return of 1 stops the send without closing the form, unlike the check
                    ' helpers above.
                    If calcValPattrasmiss() = 1 Then
                        Exit Sub
                    End If
                    ' AM requests skip this question. Any other category sent as AUTOMATICO needs
                    ' an explicit Yes.
                    If iscrEsame.patrich.SelectedItem <> "AM" And iscrEsame.cambio.SelectedItem = "AUTOMATICO" Then
                        ' Only vbNo stops the send. A YesNo box offers no Cancel, so any other
                        ' answer is Yes and the send continues.
                        If MsgBox("Attenzione, stai inviando una richiesta per patente '" & iscrEsame.patrich.SelectedItem & " con 'CAMBIO AUTOMATICO'. Confermi la correttezza del 'CAMBIO AUTOMATICO' ?", MsgBoxStyle.YesNo) = vbNo Then
                            Exit Sub
                        End If
                    End If
                    ' An existing protocol is not a block here: answering Yes asks the portal for
                    ' a new protocol on top of it.
                    If Trim(iscrEsame.PROTOCO.Text) <> "" Then
                        ' datemi is read from its MyDate mask as it stands, so a date that was
                        ' never filled in appears in the question as the empty mask text.
                        If MsgBox("Attenzione, l'iscritto possiede il protocollo N° " & iscrEsame.PROTOCO.Text & " del " & iscrEsame.datemi.MyDate.Text & ". Si desidera inviare un NUOVA RICHIESTA per un NUOVO PROTOCOLLO ? ", MsgBoxStyle.YesNo) = vbNo Then
                            Exit Sub
                        End If

                    End If

                    If vinodef = False Then
                        ' Maps the payment choice to the helper's code: "NESSUN PAGAMENTO" becomes
                        ' "NP", "RECUPERO CREDITO" "RC" and "PAGOPA" "PA". Any other item,
                        ' including the empty first entry, leaves an empty string.
                        Dim VPAGAM As String = ""
                        If iscrEsame.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then VPAGAM = "NP"
                        If iscrEsame.TIPPAG.SelectedItem = "RECUPERO CREDITO" Then VPAGAM = "RC"
                        If iscrEsame.TIPPAG.SelectedItem = "PAGOPA" Then VPAGAM = "PA"
                        attesa.BringToFront()
                        attesa.Visible = True
                        ' The portal call below runs on the UI thread and blocks it. DoEvents lets
                        ' the waiting panel paint first; without it the panel would not appear
                        ' until the call had finished.
                        System.Windows.Forms.Application.DoEvents()

                        ' codautos keeps the non-selection at index 0 (see the "Selezionare il
                        ' 'Codice Autoscuola'" check below), so combo index n reads dAutoscuole
                        ' row n - 1. A school must therefore be selected before any portal call.
                        ' Column "usport" supplies the portal user and "pasportdec" the password,
                        ' and every call in this method uses the same pairing.
                        Dim vist As String = invioesamepromed(VPAGAM, frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, "DECURTAZIONE CREDITO")
                        ' The panel is hidden before the result is tested, so it disappears both
                        ' when the helper succeeds and when it returns "NO".
                        attesa.Visible = False
                        ' Only the exact string "NO" counts as a failure. Any other return,
                        ' including an empty string, goes on to build and write the log line.
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        ' PROTOCO is read after the call, so the log shows the protocol the form
                        ' holds once invioesamepromed returns. Log codes by type: "WE" for ESAME
                        ' and CERTIFICATO, "WP" for PATENTE, "WQ" for PATENTECQC and CQCCARD, "WR"
                        ' for RINNOVO.
                        Dim vincipal As String = "GENERATO PROTOCOLLO RICHIESTA PER ESAME N° " & iscrEsame.PROTOCO.Text & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrEsame.codicecandidato.Text, "WE")

                    Else

                        ' The modal window receives the school's user, password and PIN and runs
                        ' the operation named in azione itself. No log line is written on this
                        ' path.
                        Dim connettiPortalenew As New connessioneportalenew
                        ' All three credential fields read dAutoscuole at the same codautos row,
                        ' so user, password and PIN always come from the one school selected on
                        ' the form.
                        connettiPortalenew.userp.Text = frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'userp
                        connettiPortalenew.passp.Text = frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'passp
                        ' Column pinportdec is read only when filling the interactive window. The
                        ' web-service helpers in this method receive user and password only.
                        connettiPortalenew.pinp.Text = frmmenu.dAutoscuole("pinportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'pinp
                        ' The target address is the urlministero setting with "RichiestaPatenti"
                        ' appended directly, so any separator the path needs must already be at
                        ' the end of the setting.
                        connettiPortalenew.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
                        connettiPortalenew.azione.Text = "PATENTEANEW"
                        ' ShowDialog(Me) makes this form the owner and blocks the handler until
                        ' the window closes. The operation named in azione is carried out inside
                        ' that window.
                        connettiPortalenew.ShowDialog(Me)

                        Dim ddato As String = connettiPortalenew.DATO
                        ' The window is disposed straight after DATO is read, because a form shown
                        ' with ShowDialog is hidden, not disposed, when it closes.
                        connettiPortalenew.Dispose()

                    End If

                End If
                ' Apart from this type test, the PATENTE blocks read everything from iscrdup, not
                ' from formchiamante.
                If formchiamante.azione.Text = "PATENTE" Then
                    ' A PATENTE registration carries at most one request. Once propat holds a
                    ' protocol, another request needs a new registration.
                    If Trim(iscrdup.propat.Text) <> "" Then
                        MsgBox("Attenzione, l'iscritto possiede il protocollo N° " & iscrdup.propat.Text & " del " & iscrdup.datpatins.MyDate.Text & ". Non è possibile inviare più di una richiesta, se necessario effettuare una nuova registrazione.")
                        Exit Sub
                    End If
                    ' The existing-protocol test comes before controllabase, so a registration
                    ' that already holds a protocol only shows its message and exits, leaving this
                    ' form open.
                    If Not controllabase(iscrdup) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllapagam("PATENTE", "", iscrdup) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    '4-3-2021
                    Dim VPAGAM As String = ""
                    ' This is the same payment mapping as in the exam branch. The one value is
                    ' used by both the duplicate block and the conversion block below.
                    If iscrdup.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then VPAGAM = "NP"
                    If iscrdup.TIPPAG.SelectedItem = "RECUPERO CREDITO" Then VPAGAM = "RC"
                    If iscrdup.TIPPAG.SelectedItem = "PAGOPA" Then VPAGAM = "PA"
                    ' InStr returns the 1-based position or 0, and Or combines those integers. The
                    ' test is therefore true when tipoiscr contains any one of the four words. A
                    ' null SelectedItem gives 0 for every InStr.
                    If InStr(iscrdup.tipoiscr.SelectedItem, "DETERIORAMENTO") Or InStr(iscrdup.tipoiscr.SelectedItem, "RICLASSIFICAZIONE") Or InStr(iscrdup.tipoiscr.SelectedItem, "RINNOVO") Or InStr(iscrdup.tipoiscr.SelectedItem, "SMARRIMENTO") Then
                        ' A failed duplicate check closes the form before either question about
                        ' the medical certificate is asked.
                        If Not controlladupl(iscrdup.protmedico.text.trim) Then
                            Me.Dispose()
                            Exit Sub
                        End If
                        ' A request id without a medical protocol means the certificate's second
                        ' phase has not been retrieved. The operator may still send without it,
                        ' but only an explicit Yes continues; No and Cancel both stop.
                        If iscrdup.idRichiesta.Text.Trim <> "" And iscrdup.protmedico.text = "" Then
                            Dim vmsg As String
                            vmsg = "Attenzione !!! Risulta NON completata la procedura per il rilascio del 'Certificato Medico'. Se il medico ha completato la 'Seconda Fase' dal Portale, aggiornare lo stato del certificato medico per recuperare i dati della visita. Se non indicato il 'PROTOCOLLO MEDICO' la richiesta verrà inviata senza. Si vuole inviare la richiesta comunque ?"

                            If MsgBox(vmsg, MsgBoxStyle.YesNoCancel) <> vbYes Then
                                Exit Sub
                            End If

                        ElseIf InStr(iscrdup.tipoiscr.SelectedItem, "RICLASSIFICAZIONE") <> 0 And iscrdup.idRichiesta.Text = "" And iscrdup.protmedico.text = "" Then

                            ' This second question covers a reclassification with neither a
                            ' request id nor a medical protocol, that is, with no certificate
                            ' procedure on record at all.
                            Dim vmsg As String
                            vmsg = "Attenzione !!! Dati visita mancanti. Se non indicato il 'PROTOCOLLO MEDICO' la richiesta verrà inviata senza e la patente potrebbe arrivare già scaduta. Si vuole inviare la richiesta comunque ?"
                            If MsgBox(vmsg, MsgBoxStyle.YesNoCancel) <> vbYes Then
                                Exit Sub
                            End If

                        End If


                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        Dim vist As String = ""
                        ' With a medical protocol the "promed" variant is called, otherwise the
                        ' plain one. Conversions and the modify calls below use the same split.
                        If iscrdup.protmedico.text.Trim = "" Then
                            ' The variant is chosen on the trimmed protmedico. The question above
                            ' compared the untrimmed text with "", so a protmedico made only of
                            ' spaces skips that question and still gets the plain call here.
                            vist = inviopatente(VPAGAM, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, "DECURTAZIONE CREDITO")
                        Else
                            vist = inviopatentepromed(VPAGAM, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, "DECURTAZIONE CREDITO")


                        End If
                        attesa.Visible = False
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        Dim vincipal As String = "GENERATO PROTOCOLLO RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")
                    End If
                    ' This block is separate from the one above, not an ElseIf, so each one runs
                    ' when its own keyword is present in tipoiscr.
                    If InStr(iscrdup.tipoiscr.SelectedItem, "CONVERSIONE") Then
                        ' Conversions are checked by controllaconv instead of controlladupl. A
                        ' failure closes the form, as the other checks do.
                        If Not controllaconv(iscrdup.protmedico.text.trim) Then
                            Me.Dispose()
                            Exit Sub
                        End If

                        ' While the certificate is in "PRIMA FASE" or "PAGAMENTO DA RIPETERE", the
                        ' operator must confirm sending the conversion without a medical protocol.
                        If (iscrdup.idRichiesta.Text.Trim <> "") And (iscrdup.cmStatorich.SelectedItem = "PRIMA FASE" Or iscrdup.cmStatorich.SelectedItem = "PAGAMENTO DA RIPETERE") Then
                            If MsgBox("Attenzione !!! Risulta inviata la 'PRIMA FASE' per il certificato medico. Se non indicato il 'PROTOCOLLO MEDICO' la richiesta verrà inviata senza. Si vuole inviare la richiesta comunque ?", MsgBoxStyle.YesNoCancel) <> vbYes Then
                                Exit Sub
                            End If

                        End If

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        Dim vist As String = ""
                        If iscrdup.protmedico.text.Trim = "" Then
                            vist = invioconversione(VPAGAM, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, "DECURTAZIONE CREDITO")
                        Else
                            vist = invioconversionepromed(VPAGAM, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, "DECURTAZIONE CREDITO")

                        End If

                        attesa.Visible = False
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        Dim vincipal As String = "GENERATO PROTOCOLLO RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        ' Conversions are logged under "WP", the same code as duplicates and
                        ' renewals of the licence.
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")
                    End If
                End If
                ' PATENTECQC and CQCCARD both read from iscrPATCQC. They differ only in their
                ' check and send helpers, and neither passes the "DECURTAZIONE CREDITO" argument.
                If formchiamante.azione.Text = "PATENTECQC" Then

                    ' For PATENTECQC the order is base check, then controllapatCQC, then payment
                    ' check. Any one of them failing closes the form.
                    If Not controllabase(iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    ' "NUOVO" tells controllapatCQC that a new request is being checked. The
                    ' modify operation passes "MODIFICA" to the same helper.
                    If Not controllapatCQC("NUOVO") Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllapagam("PATENTECQC", "", iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    '4-3-2021
                    Dim VPAGAM As String = ""
                    If iscrPATCQC.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then VPAGAM = "NP"
                    If iscrPATCQC.TIPPAG.SelectedItem = "RECUPERO CREDITO" Then VPAGAM = "RC"
                    If iscrPATCQC.TIPPAG.SelectedItem = "PAGOPA" Then VPAGAM = "PA"

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = inviopatenteCQC(VPAGAM, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "GENERATO PROTOCOLLO RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")
                End If

                If formchiamante.azione.Text = "CQCCARD" Then
                    If Not controllabase(iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    ' controllaCQCCARD gets "NUOVO" here and "MODIFICA" in the modify operation,
                    ' matching the way controllapatCQC is called.
                    If Not controllaCQCCARD("NUOVO") Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllapagam("CQCCARD", "", iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    '4-3-2021
                    Dim VPAGAM As String = ""
                    If iscrPATCQC.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then VPAGAM = "NP"
                    If iscrPATCQC.TIPPAG.SelectedItem = "RECUPERO CREDITO" Then VPAGAM = "RC"
                    If iscrPATCQC.TIPPAG.SelectedItem = "PAGOPA" Then VPAGAM = "PA"

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = inviopatenteCQCCARD(VPAGAM, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "GENERATO PROTOCOLLO RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")
                End If

            End If
            ' operaz2 modifies a request already sent. It can run in the same click right after
            ' operaz1, since both boxes may be ticked together.
            If operaz2.Checked Then

                Dim vinodef2 As Boolean = False
                ' Same test for category A without the exam as for a new request. Here it selects
                ' the "PATENTEAMOD" window instead of modesamepromed, and no payment or protocol
                ' check runs before the change.
                If formchiamante.azione.Text = "ESAME" Then
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A" And iscrEsame.CBpA2.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef2 = True
                    End If
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A2" And iscrEsame.CBpA1.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef2 = True
                    End If
                    If iscrEsame.patrich.SelectedIndex = 0 And iscrEsame.cbEsaA.SelectedItem = "NO" And (iscrEsame.CBpA1.Checked Or iscrEsame.CBpA2.Checked Or iscrEsame.CBpA.Checked) Then vinodef2 = True
                    ' In the modify operation controllabase receives iscrEsame directly, whereas
                    ' the new-request block passed formchiamante.
                    If Not controllabase(iscrEsame) Then
                        Me.Dispose()
                        Exit Sub
                    End If

                    If Not controllainterno(iscrEsame.protmedico.text.trim) Then
                        Me.Dispose()
                        Exit Sub
                    End If

                    If Not vinodef2 Then

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        ' modesamepromed receives only the school's user and password. Unlike
                        ' invioesamepromed, it takes no payment code and no credit argument.
                        Dim vist As String = modesamepromed(frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString)

                        attesa.Visible = False
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        Dim vincipal As String = "MODIFICATA RICHIESTA PER ESAME PROTOCOLLO N° " & iscrEsame.PROTOCO.Text & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrEsame.codicecandidato.Text, "WE")
                    Else

                        Dim connettiPortalenew As New connessioneportalenew
                        connettiPortalenew.userp.Text = frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'userp
                        connettiPortalenew.passp.Text = frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'passp
                        connettiPortalenew.pinp.Text = frmmenu.dAutoscuole("pinportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'pinp
                        connettiPortalenew.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
                        connettiPortalenew.azione.Text = "PATENTEAMOD"
                        connettiPortalenew.ShowDialog(Me)

                        Dim ddato As String = connettiPortalenew.DATO
                        connettiPortalenew.Dispose()

                    End If

                End If
                If formchiamante.azione.Text = "PATENTE" Then
                    If Not controllabase(iscrdup) Then
                        Me.Dispose()
                        Exit Sub
                    End If

                    '4-3-2021
                    If Not controllapagam("RE", iscrdup.statorichiesta.SelectedItem, iscrdup) Then
                        Me.Dispose()
                        Exit Sub
                    End If


                    If InStr(iscrdup.tipoiscr.SelectedItem, "DETERIORAMENTO") Or InStr(iscrdup.tipoiscr.SelectedItem, "RICLASSIFICAZIONE") Or InStr(iscrdup.tipoiscr.SelectedItem, "RINNOVO") Or InStr(iscrdup.tipoiscr.SelectedItem, "SMARRIMENTO") Then
                        ' Only the duplicate-type check runs before the modify call. The
                        ' medical-certificate questions asked for a new request are not repeated
                        ' here.
                        If Not controlladupl(iscrdup.protmedico.text.trim) Then
                            Me.Dispose()
                            Exit Sub
                        End If
                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        Dim vist As String = ""
                        If iscrdup.protmedico.text.Trim = "" Then
                            ' The modify helpers take the first letter of the payment item, not
                            ' the two-letter code: "NESSUN PAGAMENTO" gives "N", "RECUPERO
                            ' CREDITO" gives "R" and "PAGOPA" gives "P". TIPPAG must have a
                            ' selection for ToString to work.
                            vist = modpatente(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, iscrdup.TIPPAG.SelectedItem.ToString.Substring(0, 1))

                        Else
                            ' modpatentepromed takes the same three arguments as modpatente. The
                            ' choice between them depends only on whether protmedico is blank
                            ' after trimming.
                            vist = modpatentepromed(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, iscrdup.TIPPAG.SelectedItem.ToString.Substring(0, 1))

                        End If

                        attesa.Visible = False
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        Dim vincipal As String = "MODIFICATA RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")

                    End If
                    ' Because this If is separate from the duplicate block, a tipoiscr containing
                    ' both a duplicate keyword and "CONVERSIONE" runs both the duplicate and the
                    ' conversion modify calls, and logs each one.
                    If InStr(iscrdup.tipoiscr.SelectedItem, "CONVERSIONE") Then
                        If Not controllaconv(iscrdup.protmedico.text.trim) Then
                            Me.Dispose()
                            Exit Sub
                        End If

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        Dim vist As String = ""
                        If iscrdup.protmedico.text.Trim = "" Then
                            vist = modconversione(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, iscrdup.TIPPAG.SelectedItem.ToString.Substring(0, 1))
                        Else
                            vist = modconversionepromed(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, iscrdup.TIPPAG.SelectedItem.ToString.Substring(0, 1))

                        End If

                        attesa.Visible = False
                        If vist = "NO" Then
                            Exit Sub
                        End If
                        Dim vincipal As String = "MODIFICATA RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")

                    End If

                End If
                If formchiamante.azione.Text = "PATENTECQC" Then
                    If Not controllabase(iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllapatCQC("MODIFICA") Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' No payment check runs before a CQC modify. modpatenteCQC receives only the
                    ' school's credentials.
                    Dim vist As String = modpatenteCQC(frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "MODIFICATA RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")

                End If
                If formchiamante.azione.Text = "CQCCARD" Then
                    If Not controllabase(iscrPATCQC) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllaCQCCARD("MODIFICA") Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = MODPATENTECQCCARD(frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "MODIFICATA RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")

                End If


            End If

            ' operaz3 cancels a request on the portal. For ESAME the category A test chooses
            ' between cancrilesame and the interactive window.
            If operaz3.Checked Then
                Dim vinodef3 As Boolean = False


                If formchiamante.azione.Text = "ESAME" Then
                    '             controlli operazioni
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A" And iscrEsame.CBpA2.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef3 = True
                    End If
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A2" And iscrEsame.CBpA1.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef3 = True
                    End If
                    If iscrEsame.patrich.SelectedIndex = 0 And iscrEsame.cbEsaA.SelectedItem = "NO" And (iscrEsame.CBpA1.Checked Or iscrEsame.CBpA2.Checked Or iscrEsame.CBpA.Checked) Then vinodef3 = True
                    ' A cancellation needs the protocol on the record; without one the request is
                    ' refused.
                    If iscrEsame.PROTOCO.Text = "" Then
                        MsgBox("Nessun protocollo associato all'iscritto. Impossibile inviare una richiesta di 'ANNULLAMENTO' al C.E.D.")
                        Exit Sub
                    End If

                    ' The protocol check above applies to both paths. The payment selection below
                    ' is required only on the web-service path.
                    If Not vinodef3 Then
                        Dim VPAGAM As String = ""
                        ' Index 0 is the empty choice. The payment mode must be the one used when
                        ' the request was sent.
                        If iscrEsame.TIPPAG.SelectedIndex = 0 Then

                            MsgBox("E' necessario selezionare la 'Modalità Pagamento' utilizzata quando è stata inviata la richiesta.")
                            Exit Sub
                        End If


                        ' Cancellation codes differ from the send codes. Any paid mode becomes
                        ' "PG", no payment stays "NP", and "RP" overrides both while the request
                        ' state is "PAGAMENTO DA RIPETERE". Example: PAGOPA with state "PAGAMENTO
                        ' DA RIPETERE" sends "RP".
                        If iscrEsame.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then
                            VPAGAM = "NP"
                        Else
                            VPAGAM = "PG"
                        End If
                        If iscrEsame.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then VPAGAM = "RP"

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()

                        ' Cancellation helpers report success with "SI". Any other result leaves
                        ' the form and the database as they were.
                        Dim Vrisp As String = cancrilesame(VPAGAM, frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString)
                        attesa.Visible = False
                        If Vrisp = "SI" Then
                            ' The log line is built before PROTOCO is cleared, so it still names
                            ' the protocol that was just cancelled.
                            Dim vincipal As String = "CANCELLATA RICHIESTA PER ESAME PROTOCOLLO N° " & iscrEsame.PROTOCO.Text & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                            SALVALOG(CoOper, vincipal, iscrEsame.codicecandidato.Text, "WE")
                            ' On success the print options and all protocol fields are cleared, so
                            ' the print steps below find no protocol and stop instead of using the
                            ' cancelled one.
                            stam1.Checked = False
                            stam2.Checked = False
                            stam3.Checked = False
                            stam4.Checked = False
                            ' The protocol is saved here, before PROTOCO is blanked, because the
                            ' statini DELETE below needs it.
                            Dim vprot As String = iscrEsame.PROTOCO.Text
                            ' These l-prefixed fields are blanked directly here. etichette("RE")
                            ' is called only later, inside the database step, so the early exit on
                            ' code "0" leaves them blank.
                            iscrEsame.lprotoco.Text = ""
                            iscrEsame.ldatemi.Text = ""
                            iscrEsame.lscadins.Text = ""
                            iscrEsame.lemifr.Text = ""
                            iscrEsame.lscademi.Text = ""
                            iscrEsame.lcodcan.Text = ""
                            iscrEsame.lstatorichiesta.Text = ""

                            iscrEsame.PROTOCO.Text = ""
                            ' "  /  /    " is the empty text of the MyDate mask; assigning it
                            ' clears the date.
                            iscrEsame.datemi.MyDate.Text = "  /  /    "
                            iscrEsame.scadins.MyDate.Text = "  /  /    "
                            iscrEsame.emifr.MyDate.Text = "  /  /    "
                            iscrEsame.scadfr.MyDate.Text = "  /  /    "


                            ' CodCan and both state lists are reset together with the protocol, so
                            ' after the cancellation the form holds none of the cancelled
                            ' request's data.
                            iscrEsame.CodCan.Text = ""
                            ' statorichiesta and statorichiestacod are both reset to index 0,
                            ' which keeps the two lists at the same position. The reload below
                            ' relies on this pairing when it copies one list's index to the other.
                            iscrEsame.statorichiesta.SelectedIndex = 0
                            iscrEsame.statorichiestacod.SelectedIndex = 0


                            ' A candidate code of "0" stops here: the form has been cleared, but
                            ' statini is not touched.
                            If iscrEsame.codicecandidato.Text = "0" Then Exit Sub

                            '***************   GESTIONE TABELLA STATINI GARBETO

                            messag = ""

                            commgecax = New MySqlCommand()



                            ' prentsx collects the candidate's statini rows that remain after the
                            ' delete. It is disposed after the Try, whatever the outcome.
                            Dim prentsx As New DataTable
                            Try

                                ' The Using block closes the connection on every way out of it,
                                ' including after the inner Catch has handled an error.
                                Using cn As New MySqlConnection(strMySqlConn)
                                    cn.Open()
                                    Try
                                        commgecax = cn.CreateCommand

                                        ' OleDbTranx is not declared in this method. It receives
                                        ' the transaction begun on cn, and the Catch below uses
                                        ' the same variable to roll back.
                                        OleDbTranx = cn.BeginTransaction
                                        ' The candidate code goes through CInt before it is joined
                                        ' into the SQL text, so non-numeric text throws before the
                                        ' command runs and ends in the Catch below. The protocol
                                        ' travels as the @statino parameter. Only rows with both
                                        ' this candidate and this protocol are deleted.
                                        commgecax.CommandText = "DELETE FROM statini WHERE iscritti_cod_ana = " & CInt(iscrEsame.codicecandidato.Text) & " And statino = @statino"
                                        commgecax.Parameters.AddWithValue("@statino", vprot)

                                        ' The command is attached to the transaction before it
                                        ' runs, so the delete belongs to that transaction and the
                                        ' Commit below applies to it.
                                        commgecax.Transaction = OleDbTranx
                                        commgecax.ExecuteNonQuery()

                                        ' The delete is committed immediately. A rollback in the
                                        ' Catch below can only undo it when the failure happens
                                        ' before this point.
                                        OleDbTranx.Commit()
                                        ' Transaction is cleared after the commit, so the SELECT
                                        ' that follows runs with no transaction attached.
                                        commgecax.Transaction = Nothing
                                        ' The reload reads every remaining statini row for the
                                        ' candidate, newest datains first, so row 0 is the most
                                        ' recent protocol still stored for that candidate.
                                        commgecax.CommandText = "SELECT * FROM statini WHERE iscritti_cod_ana = " & CInt(iscrEsame.codicecandidato.Text) & " ORDER BY datains DESC"

                                        ' Using closes the reader as soon as Load has copied all
                                        ' of its rows into prentsx, before any row is read.
                                        Using myReaderx As MySqlDataReader = commgecax.ExecuteReader()



                                            prentsx.Load(myReaderx)
                                        End Using


                                        Dim rowCount As Integer = prentsx.Rows.Count

                                        ' When at least one row is left, the form takes row 0's
                                        ' protocol and dates, so the candidate shows the newest
                                        ' stored protocol instead of an empty record.
                                        If rowCount > 0 Then


                                            ' Loldcodprot receives the key of the row now shown on
                                            ' the form. The no-row branch sets it to "0" instead.
                                            iscrEsame.Loldcodprot.Text = prentsx.Rows(0).Item("idstatino")

                                            If Not IsDBNull(prentsx.Rows(0).Item("statino")) Then
                                                iscrEsame.PROTOCO.Text = prentsx.Rows(0).Item("statino").ToString
                                            End If
                                            ' protocoprima copies PROTOCO after the optional
                                            ' assignment above. When statino is null, it therefore
                                            ' keeps the blank that was set during the clearing
                                            ' step.
                                            iscrEsame.protocoprima.Text = iscrEsame.PROTOCO.Text
                                            If Not IsDBNull(prentsx.Rows(0).Item("marchetta")) Then iscrEsame.CodCan.Text = prentsx.Rows(0).Item("marchetta").ToString
                                            If Not IsDBNull(prentsx.Rows(0).Item("stato")) Then
                                                ' Setting SelectedItem on statorichiestacod selects
                                                ' the item with that text. Its index is then copied
                                                ' to statorichiesta, so both lists must hold their
                                                ' states in the same order.
                                                iscrEsame.statorichiestacod.SelectedItem = prentsx.Rows(0).Item("stato").ToString
                                                iscrEsame.statorichiesta.SelectedIndex = iscrEsame.statorichiestacod.SelectedIndex
                                            End If
                                            ' nreg is written only when the column is not null and
                                            ' is greater than zero. A zero or a null leaves the
                                            ' field as it was.
                                            If Not IsDBNull(prentsx.Rows(0).Item("nreg")) AndAlso prentsx.Rows(0).Item("nreg") > 0 Then iscrEsame.nreg.Text = prentsx.Rows(0).Item("nreg").ToString
                                            ' The same column is read again as "STATO". DataTable
                                            ' falls back to a case-insensitive match on column
                                            ' names, so this resolves to stato, and this time its
                                            ' text is written straight into statorichiestacod.
                                            If Not IsDBNull(prentsx.Rows(0).Item("STATO")) Then iscrEsame.statorichiestacod.Text = prentsx.Rows(0).Item("STATO").ToString

                                            ' Each date is written only when its column is not
                                            ' null. For datemi, scadins, emifr and scadfr, a null
                                            ' keeps the empty mask set during clearing. datreg was
                                            ' not cleared, so it keeps its previous value.
                                            If Not IsDBNull(prentsx.Rows(0).Item("datareg")) Then iscrEsame.datreg.MyDate.Text = prentsx.Rows(0).Item("datareg")
                                            If Not IsDBNull(prentsx.Rows(0).Item("datains")) Then iscrEsame.datemi.MyDate.Text = prentsx.Rows(0).Item("datains")
                                            If Not IsDBNull(prentsx.Rows(0).Item("datscad")) Then iscrEsame.scadins.MyDate.Text = prentsx.Rows(0).Item("datscad")
                                            If Not IsDBNull(prentsx.Rows(0).Item("datafrosa")) Then
                                                iscrEsame.emifr.MyDate.Text = prentsx.Rows(0).Item("datafrosa")
                                            End If

                                            If Not IsDBNull(prentsx.Rows(0).Item("scadfrosa")) Then iscrEsame.scadfr.MyDate.Text = prentsx.Rows(0).Item("scadfrosa")



                                        Else
                                            ' With no rows left, the candidate has no stored
                                            ' protocol. The fields are blanked again and TIPOISCR
                                            ' and codautos are enabled, so a new registration type
                                            ' and school can be chosen.
                                            iscrEsame.protocoprima.Text = ""
                                            iscrEsame.Loldcodprot.Text = "0"
                                            iscrEsame.TIPOISCR.Enabled = True
                                            iscrEsame.codautos.Enabled = True
                                            iscrEsame.PROTOCO.Text = ""
                                            iscrEsame.datemi.MyDate.Text = "  /  /    "
                                            iscrEsame.scadins.MyDate.Text = "  /  /    "

                                            iscrEsame.emifr.MyDate.Text = "  /  /    "
                                            iscrEsame.scadfr.MyDate.Text = "  /  /    "
                                            iscrEsame.CodCan.Text = ""

                                        End If

                                        ' etichette("RE") runs after both the row path and the
                                        ' no-row path, but not when an exception jumps to the
                                        ' Catch.
                                        etichette("RE")
                                    Catch Ex As Exception
                                        ' messag receives the exception text. The dialog below
                                        ' shows it only after the Using has closed the connection.
                                        messag = "Errore durante la cancellazione del protocollo in archivio :" & vbLf & Ex.Message

                                        Try
                                            ' Rollback on a transaction that has already been
                                            ' committed throws. The empty Catch keeps that second
                                            ' error from replacing the message already stored in
                                            ' messag.
                                            OleDbTranx.Rollback()
                                        Catch
                                        End Try
                                    End Try
                                End Using
                            Catch exc As Exception

                                ' Failures in opening the connection land here. Both error paths
                                ' leave messag non-empty, so the message box below appears.
                                messag = "Errore Connessione Archivi :" & vbLf & exc.Message

                            End Try
                            ' Both objects are disposed after the outer Try, so they are released
                            ' on success and after either kind of error.
                            prentsx.Dispose()
                            commgecax.Dispose()

                            ' messag was reset to "" before the database step, so this dialog
                            ' appears only when one of the two Catch blocks has run.
                            If messag <> "" Then
                                msgeca.avviso.Text = messag
                                msgeca.ShowDialog()

                            End If
                        End If


                    Else

                        ' On this path the interactive window performs the cancellation with
                        ' "PATENTEADEL", and neither the form fields nor statini are changed here.
                        Dim connettiPortalenew As New connessioneportalenew
                        connettiPortalenew.userp.Text = frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'userp
                        connettiPortalenew.passp.Text = frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'passp
                        connettiPortalenew.pinp.Text = frmmenu.dAutoscuole("pinportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'pinp
                        connettiPortalenew.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
                        connettiPortalenew.azione.Text = "PATENTEADEL"
                        connettiPortalenew.ShowDialog(Me)

                        Dim ddato As String = connettiPortalenew.DATO
                        connettiPortalenew.Dispose()

                    End If

                End If

                If formchiamante.azione.Text = "PATENTE" Then
                    ' PATENTE cancellation runs no base check and no category test. It needs only
                    ' a protocol and the payment mode used for the original request.
                    If iscrdup.propat.Text = "" Then
                        MsgBox("Nessun protocollo associato all'iscritto. Impossibile inviare una richiesta di 'ANNULLAMENTO' al C.E.D.")
                        Exit Sub
                    End If

                    Dim VPAGAM As String = ""
                    ' The payment mode used for the original request must be chosen, with index 0
                    ' as the empty choice. The codes follow the same NP/PG/RP rule as for exams.
                    If iscrdup.TIPPAG.SelectedIndex = 0 Then

                        MsgBox("E' necessario selezionare la 'Modalità Pagamento' utilizzata per l'invio della richiesta.")
                        Exit Sub
                    End If

                    If iscrdup.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then
                        VPAGAM = "NP"
                    Else
                        VPAGAM = "PG"
                    End If

                    If iscrdup.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then VPAGAM = "RP"

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' cancPATENTE takes the payment code as its last argument, while cancrilesame
                    ' and cancPATENTEcqc take it first.
                    Dim Vrisp As String = cancPATENTE(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, VPAGAM)
                    attesa.Visible = False

                    ' On "SI" the log line is written first, while propat still holds the
                    ' cancelled protocol.
                    If Vrisp = "SI" Then


                        Dim vincipal As String = "CANCELLATA RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")

                        stam1.Checked = False
                        stam2.Checked = False
                        stam3.Checked = False
                        stam4.Checked = False

                        ' Unlike the CQC types, PATENTE clears no l-prefixed field here. It calls
                        ' etichette("DP") after resetting the protocol, the dates and the state.
                        iscrdup.propat.Text = ""

                        iscrdup.datpatApp.MyDate.Text = "  /  /    "
                        iscrdup.datpatins.MyDate.Text = "  /  /    "
                        iscrdup.DatPatpre.MyDate.Text = "  /  /    "
                        iscrdup.datpatvar.MyDate.Text = "  /  /    "
                        iscrdup.statorichiesta.SelectedIndex = 0

                        etichette("DP")

                        ' codautos and tipoiscr are enabled again once the protocol is gone, so
                        ' the school and the registration type can be changed on this record.
                        iscrdup.codautos.Enabled = True
                        iscrdup.tipoiscr.Enabled = True

                    End If
                End If
                If formchiamante.azione.Text = "PATENTECQC" Then
                    If iscrPATCQC.propat.Text = "" Then
                        MsgBox("Nessun protocollo associato all'iscritto. Impossibile inviare una richiesta di 'ANNULLAMENTO' al C.E.D.")
                        Exit Sub
                    End If

                    Dim VPAGAM As String = ""
                    If iscrPATCQC.TIPPAG.SelectedIndex = 0 Then

                        MsgBox("E' necessario selezionare la 'Modalità Pagamento' utilizzata.")
                        Exit Sub
                    End If

                    If iscrPATCQC.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then
                        VPAGAM = "NP"
                    Else
                        VPAGAM = "PG"
                    End If

                    If iscrPATCQC.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then VPAGAM = "RP"

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim Vrisp As String = cancPATENTEcqc(VPAGAM, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False

                    If Vrisp = "SI" Then


                        Dim vincipal As String = "CANCELLATA RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")

                        stam1.Checked = False
                        stam2.Checked = False
                        stam3.Checked = False
                        stam4.Checked = False

                        iscrPATCQC.propat.Text = ""

                        iscrPATCQC.datpatApp.MyDate.Text = "  /  /    "
                        iscrPATCQC.datpatins.MyDate.Text = "  /  /    "
                        iscrPATCQC.DatPatpre.MyDate.Text = "  /  /    "
                        iscrPATCQC.datpatvar.MyDate.Text = "  /  /    "
                        iscrPATCQC.statorichiesta.SelectedIndex = 0
                        ' propat was blanked just above, so lpropat is cleared as well.
                        iscrPATCQC.lpropat.Text = iscrPATCQC.propat.Text
                        iscrPATCQC.ldatpatapp.Text = ""
                        iscrPATCQC.ldatpatins.Text = ""
                        iscrPATCQC.ldatpatpre.Text = ""
                        iscrPATCQC.lDatpatvar.Text = ""
                        iscrPATCQC.lStatorichiesta.Text = ""
                        ' PATENTECQC cancellation enables both codautos and tipoiscr again. The
                        ' CQCCARD block below enables only codautos.
                        iscrPATCQC.codautos.Enabled = True
                        iscrPATCQC.tipoiscr.Enabled = True

                    End If
                End If
                If formchiamante.azione.Text = "CQCCARD" Then
                    If iscrPATCQC.propat.Text = "" Then
                        MsgBox("Nessun protocollo associato all'iscritto. Impossibile inviare una richiesta di 'ANNULLAMENTO' al C.E.D.")
                        Exit Sub
                    End If

                    Dim VPAGAM As String = ""
                    If iscrPATCQC.TIPPAG.SelectedIndex = 0 Then

                        MsgBox("E' necessario selezionare la 'Modalità Pagamento' utilizzata.")
                        Exit Sub
                    End If

                    If iscrPATCQC.TIPPAG.SelectedItem = "NESSUN PAGAMENTO" Then
                        VPAGAM = "NP"
                    Else
                        VPAGAM = "PG"
                    End If

                    If iscrPATCQC.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then VPAGAM = "RP"

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' CQCCARD cancellation uses the same cancPATENTEcqc helper as PATENTECQC.
                    Dim Vrisp As String = cancPATENTEcqc(VPAGAM, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False

                    If Vrisp = "SI" Then


                        Dim vincipal As String = "CANCELLA RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")

                        stam1.Checked = False
                        stam2.Checked = False
                        stam3.Checked = False
                        stam4.Checked = False

                        iscrPATCQC.propat.Text = ""

                        iscrPATCQC.datpatApp.MyDate.Text = "  /  /    "
                        iscrPATCQC.datpatins.MyDate.Text = "  /  /    "
                        iscrPATCQC.DatPatpre.MyDate.Text = "  /  /    "
                        iscrPATCQC.datpatvar.MyDate.Text = "  /  /    "
                        iscrPATCQC.statorichiesta.SelectedIndex = 0
                        iscrPATCQC.lpropat.Text = iscrPATCQC.propat.Text
                        iscrPATCQC.ldatpatapp.Text = ""
                        iscrPATCQC.ldatpatins.Text = ""
                        iscrPATCQC.ldatpatpre.Text = ""
                        iscrPATCQC.lDatpatvar.Text = ""
                        iscrPATCQC.lStatorichiesta.Text = ""
                        iscrPATCQC.codautos.Enabled = True

                    End If
                End If

            End If
            ' operaz4 looks the request up on the portal. For every type the stored protocol is
            ' validated before any call is made.
            If operaz4.Checked Then
                Dim vinodef4 As Boolean = False

                If formchiamante.azione.Text = "ESAME" Then
                    ' An empty protocol stops with a message, and the Else then requires exactly
                    ' ten characters. OrElse skips Substring when the length is wrong. Example: a
                    ' nine-character protocol fails on its length alone; "98" followed by eight
                    ' more characters passes.
                    If iscrEsame.PROTOCO.Text = "" Then

                        MsgBox("L'iscritto non possiede il protocollo, impossibile visualizzarne la richiesta.")
                        Exit Sub
                    Else

                        ' Only a ten-character protocol starting with "98" can be looked up as an
                        ' exam request. PATENTE needs the prefix "75", and PATENTECQC and CQCCARD
                        ' need "74".
                        If iscrEsame.PROTOCO.Text.Length <> 10 OrElse (iscrEsame.PROTOCO.Text.ToString.Substring(0, 2) <> "98") Then
                            MsgBox("Il protocollo di questo iscritto non è valido per visualizzarne la richiesta.")
                            Exit Sub
                        End If
                    End If
                    ' For viewing, the category A test runs after the protocol checks, and no
                    ' controllabase precedes it.
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A" And iscrEsame.CBpA2.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef4 = True
                    End If
                    If (iscrEsame.patrich.SelectedItem.ToString.Trim = "A2" And iscrEsame.CBpA1.Checked) And iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        vinodef4 = True
                    End If
                    If iscrEsame.patrich.SelectedIndex = 0 And iscrEsame.cbEsaA.SelectedItem = "NO" And (iscrEsame.CBpA1.Checked Or iscrEsame.CBpA2.Checked Or iscrEsame.CBpA.Checked) Then vinodef4 = True


                    ' The provincial office code must have at least two characters; it is sent as
                    ' uffOperativo.
                    If iscrEsame.prefprot.Text.Trim.Length < 2 Then
                        MsgBox("Digitare la sigla dell'Ufficio provinciale in cui effettuare la ricerca.")
                        Exit Sub
                    End If
                    If Not vinodef4 Then

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()
                        Dim vret As String = ""
                        ' The SOAP body for ricercaRichiestaEsame is built as text. The PIN
                        ' element is left empty, the school code comes from codautos.SelectedItem,
                        ' and only page 1 of the results is requested.
                        Dim datiuffrich As String = "<dtt:ricercaRichiestaEsameRequest "
                        Dim vaction As String = "/services/ricercaRichiestaEsame"
                        Dim vnomeroutrisp As String = "ricercaRichiestaEsameResponse"
                        Dim varegistro As String = ""
                        ' Chr(34) puts double quotes around each namespace value, and vbLf
                        ' separates the lines of the request body.
                        datiuffrich &= vbLf & "xmlns:dtt=" & Chr(34) & "http://www.dtt.it/xsd/PrenotaPatenteWS" & Chr(34)
                        datiuffrich &= vbLf & "xmlns:xsi=" & Chr(34) & "http://www.w3.org/2001/XMLSchema-instance" & Chr(34)
                        datiuffrich &= vbLf & "xsi:schemaLocation=" & Chr(34) & "http://www.dtt.it/xsd/PrenotaPatenteWS" & Chr(34) & ">"

                        datiuffrich &= vbLf & "<dtt:login>"
                        datiuffrich &= vbLf & "<dtt:codicePin></dtt:codicePin>"
                        datiuffrich &= vbLf & "</dtt:login>"

                        ' The school code and the office code are inserted without any XML
                        ' escaping, so characters such as < or & in them would become part of the
                        ' markup.
                        datiuffrich &= vbLf & "<dtt:codOperatore>" & iscrEsame.codautos.SelectedItem & "</dtt:codOperatore>"
                        datiuffrich &= vbLf & "<dtt:uffOperativo>" & iscrEsame.prefprot.Text & "</dtt:uffOperativo>"
                        ' The protocol is trimmed for the request, while the length and prefix
                        ' checks above used the untrimmed text.
                        datiuffrich &= vbLf & "<dtt:marcaOperativaProtocolloRichiesta>" & iscrEsame.PROTOCO.Text.Trim & "</dtt:marcaOperativaProtocolloRichiesta>"

                        datiuffrich &= vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"


                        datiuffrich &= vbLf & "</dtt:ricercaRichiestaEsameRequest>"
                        ' inviows receives the action path, the request body and the school's
                        ' credentials. Only the text it returns decides the next step.
                        vret = inviows(vaction, datiuffrich, frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString)

                        ' The reply is used only when it contains a SOAP envelope; any other text
                        ' is shown whole in msgeca. InStr yields an integer, and And with the
                        ' Boolean stays non-zero only when both tests hold.
                        If vret <> "" And InStr(vret, "<SOAP-ENV:Envelope") Then
                            ' LeggiWsEsami is told the response element to read and the list
                            ' element "pren:elencoRichiesteEsame" to look for inside it.
                            varegistro = LeggiWsEsami(vret, "ESAME", "RICERCAPROTOCOLLO", vnomeroutrisp, "pren:elencoRichiesteEsame")


                            ' LeggiWsEsami must report "OK". The ten characters starting at index
                            ' 12 of its result (characters 13 to 22), trimmed, are passed to
                            ' visualizzaCED, so that result has to be at least 22 characters long.
                            If InStr(varegistro, "OK") Then

                                ' visualizzaCED receives codautos.SelectedIndex - 1 as the school
                                ' row here. The RINNOVO view passes SelectedIndex without the
                                ' subtraction, and the certificate view passes 0.
                                Dim VERPROT As String = visualizzaCED("ESAME", iscrEsame.PROTOCO.Text, frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, Trim(varegistro.Substring(12, 10)), iscrEsame.codautos.SelectedIndex - 1, iscrEsame.codautos.SelectedItem, iscrEsame.prefprot.Text)

                                attesa.Visible = False
                                If VERPROT = "NO" Then
                                    Exit Sub


                                End If
                            Else
                                ' When LeggiWsEsami does not report OK, the handler stops without
                                ' a message. Only a reply without a SOAP envelope is shown to the
                                ' operator.
                                attesa.Visible = False
                                Exit Sub

                            End If

                        Else
                            attesa.Visible = False
                            msgeca.avviso.Text = vret
                            msgeca.ShowDialog()
                            Exit Sub
                        End If
                    Else

                        ' A category A request without the exam is printed straight from the
                        ' portal using protoco.
                        Panwebvis.Enabled = False

                        attesa.BringToFront()
                        attesa.Visible = True
                        ' No DoEvents runs before this portal print, unlike the web-service calls,
                        ' so the waiting panel may not be painted before STAMPAPORTALE returns.
                        STAMPAPORTALE(formchiamante.protoco.text)


                        attesa.Visible = False
                    End If
                End If
                If formchiamante.azione.Text = "PATENTE" Then
                    If iscrdup.propat.Text = "" Then

                        MsgBox("L'iscritto non possiede il protocollo, impossibile visualizzarne la richiesta.")
                        Exit Sub
                    Else

                        If iscrdup.propat.Text.Length <> 10 OrElse (iscrdup.propat.Text.ToString.Substring(0, 2) <> "75") Then
                            MsgBox("Il protocollo di questo iscritto non è valido per visualizzarne la richiesta.")
                            Exit Sub
                        End If

                    End If

                    ' VTIPRIK tells visualizzaCED which kind of licence request to search: "DUPL"
                    ' for duplicates and renewals, "CONV" for conversions. When both words appear,
                    ' the later assignment, "CONV", wins. When neither appears, the string stays
                    ' empty.
                    Dim VTIPRIK As String = ""
                    If InStr(iscrdup.tipoiscr.SelectedItem, "DUPL") Or InStr(iscrdup.tipoiscr.SelectedItem, "RINNOVO") Then
                        VTIPRIK = "DUPL"
                    End If
                    If InStr(iscrdup.tipoiscr.SelectedItem, "CONVERS") Then
                        VTIPRIK = "CONV"
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    ' PATENTE passes an empty office code to visualizzaCED, while the ESAME view
                    ' passes prefprot.
                    Dim VERPROT As String = visualizzaCED("PATENTE", iscrdup.propat.Text, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, VTIPRIK, iscrdup.codautos.SelectedIndex - 1, iscrdup.codautos.SelectedItem, "")
                    attesa.Visible = False
                    If VERPROT = "NO" Then
                        Exit Sub
                    End If

                End If

                If formchiamante.azione.Text = "PATENTECQC" Then
                    If iscrPATCQC.propat.Text = "" Then

                        MsgBox("L'iscritto non possiede il protocollo, impossibile visualizzarne la richiesta.")
                        Exit Sub
                    Else

                        If iscrPATCQC.propat.Text.Length <> 10 OrElse (iscrPATCQC.propat.Text.ToString.Substring(0, 2) <> "74") Then
                            MsgBox("Il protocollo di questo iscritto non è valido per visualizzarne la richiesta.")
                            Exit Sub
                        End If

                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    ' The CQC types pass their own type name both as the request type and as the
                    ' search type.
                    Dim VERPROT As String = visualizzaCED("PATENTECQC", iscrPATCQC.propat.Text, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, "PATENTECQC", iscrPATCQC.codautos.SelectedIndex - 1, iscrPATCQC.codautos.SelectedItem, "")
                    attesa.Visible = False
                    If VERPROT = "NO" Then
                        Exit Sub
                    End If

                End If

                If formchiamante.azione.Text = "CQCCARD" Then
                    If iscrPATCQC.propat.Text = "" Then

                        MsgBox("L'iscritto non possiede il protocollo, impossibile visualizzarne la richiesta.")
                        Exit Sub
                    Else

                        If iscrPATCQC.propat.Text.Length <> 10 OrElse (iscrPATCQC.propat.Text.ToString.Substring(0, 2) <> "74") Then
                            MsgBox("Il protocollo di questo iscritto non è valido per visualizzarne la richiesta.")
                            Exit Sub
                        End If

                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    Dim VERPROT As String = visualizzaCED("CQCCARD", iscrPATCQC.propat.Text, frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, "CQCCARD", iscrPATCQC.codautos.SelectedIndex - 1, iscrPATCQC.codautos.SelectedItem, "")
                    attesa.Visible = False
                    If VERPROT = "NO" Then
                        Exit Sub
                    End If

                End If

            End If

            If operaz5.Checked Then
                ' Photo and signature must both be on the calling form before any request type can
                ' have them changed.
                If formchiamante.foto.Image Is Nothing Then
                    MsgBox("Foto non acquisita.")
                    Exit Sub
                End If
                If formchiamante.firma.Image Is Nothing Then
                    MsgBox("Firma non acquisita.")
                    Exit Sub
                End If

                ' Only ESAME checks the protocol for a photo and signature change. PATENTE and
                ' PATENTECQC go straight to their helpers.
                If formchiamante.azione.Text = "ESAME" Then
                    If iscrEsame.PROTOCO.Text = "" Then
                        MsgBox("L'iscritto non possiede il protocollo, impossibile inviare una richiesta di 'MODIFICA FOTO e FIRMA' al C.E.D. .")
                        Exit Sub
                    End If
                    If iscrEsame.PROTOCO.Text.Length <> 10 OrElse (iscrEsame.PROTOCO.Text.ToString.Substring(0, 2) <> "98") Then
                        MsgBox("Il protocollo di questo iscritto non è valido per modifcare 'FOTO e FIRMA' al C.E.D..")
                        Exit Sub
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = modfotoefirma(frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False

                    If vist = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "MODIFICA FOTO E FIRMA RICHIESTA PER ESAME PROTOCOLLO N° " & iscrEsame.PROTOCO.Text & " PER L'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrEsame.codicecandidato.Text, "WE")

                End If
                If formchiamante.azione.Text = "PATENTE" Then
                    ' For PATENTE the panel is shown before tipoiscr is tested. The final Else
                    ' hides it again when tipoiscr matches none of the keywords.
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    ' Duplicates are matched by substring, but renewals only by the exact item
                    ' "RINNOVO DOCUMENTO".
                    If InStr(iscrdup.tipoiscr.SelectedItem, "DUPL") Or iscrdup.tipoiscr.SelectedItem = "RINNOVO DOCUMENTO" Then
                        Dim vistd As String = modfotoefirmadup(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString)
                        ' Each helper's result is tested right after it. A tipoiscr matching both
                        ' the duplicate test and "CONVERSIONE" runs both helpers and still gets a
                        ' single log line.
                        attesa.Visible = False
                        If vistd = "NO" Then
                            Exit Sub
                        End If
                    End If
                    If InStr(iscrdup.tipoiscr.SelectedItem, "CONVERSIONE") Then
                        Dim viste As String = modfotoefirmacon(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString)
                        attesa.Visible = False
                        If viste = "NO" Then
                            Exit Sub
                        End If
                    End If
                    ' The log condition repeats the two tests above. A helper that returned "NO"
                    ' has already left the handler, so this line is reached only after the helpers
                    ' that ran have all returned something else.
                    If InStr(iscrdup.tipoiscr.SelectedItem, "DUPL") Or iscrdup.tipoiscr.SelectedItem = "RINNOVO DOCUMENTO" Or InStr(iscrdup.tipoiscr.SelectedItem, "CONVERSIONE") Then
                        Dim vincipal As String = "MODIFICA FOTO E FIRMA RICHIESTA PER " & iscrdup.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrdup.propat.Text & " PER L'ISCRITTO " & iscrdup.cog.Text & " " & iscrdup.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrdup.codicecandidato.Text, "WP")
                    Else
                        attesa.Visible = False
                    End If

                End If
                If formchiamante.azione.Text = "PATENTECQC" Then
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    Dim vistd As String = modfotoefirmaCQC(frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString)
                    attesa.Visible = False
                    If vistd = "NO" Then
                        Exit Sub
                    End If
                    Dim vincipal As String = "MODIFICA FOTO E FIRMA RICHIESTA PER " & iscrPATCQC.tipoiscr.SelectedItem & " PROTOCOLLO N° " & iscrPATCQC.propat.Text & " PER L'ISCRITTO " & iscrPATCQC.cog.Text & " " & iscrPATCQC.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrPATCQC.codicecandidato.Text, "WQ")


                End If
            End If

            ' operaz6 prints the request from the portal for whatever type is open. It runs no
            ' check of its own and no DoEvents.
            If operaz6.Checked Then
                Panwebvis.Enabled = False
                'per patente visualizza foto  provv al CED

                attesa.BringToFront()
                attesa.Visible = True
                ' ESAME forms keep the protocol in protoco, and the other forms keep it in propat.
                If formchiamante.azione.text = "ESAME" Then

                    STAMPAPORTALE(formchiamante.protoco.text)
                Else
                    STAMPAPORTALE(formchiamante.propat.text)
                End If

                attesa.Visible = False
            End If
            ' operaz7 produces the substitute receipt and handles only PATENTE. For any other type
            ' it only hides the panel.
            If operaz7.Checked Then
                If formchiamante.azione.text = "PATENTE" Then
                    ' tipoiscr index 0 is the empty choice, which would leave ricevutasost with no
                    ' registration type.
                    If formchiamante.tipoiscr.SelectedIndex = 0 Then
                        MsgBox("Per la ricevuta sostitutiva, selezionare il 'Tipo Iscrizione'.")
                        Exit Sub
                    End If

                    ' The two InStr results are ORed and compared with 0, so surname, birth date
                    ' and licence number are required only when tipoiscr contains neither "ESTERA"
                    ' nor "MILITARE". The date test compares against the empty mask text.
                    If (InStr(formchiamante.tipoiscr.SelectedItem, "ESTERA") Or InStr(formchiamante.tipoiscr.SelectedItem, "MILITARE")) = 0 Then
                        ' All three Or operands are evaluated. datn is cast to MiaData so that its
                        ' MyDate text can be compared with the empty mask.
                        If formchiamante.npatposs.text.trim = "" Or formchiamante.cog.text.trim = "" Or CType(formchiamante.datn, MiaData).MyDate.Text = "  /  /    " Then
                            MsgBox("Il 'Cognome', la 'Data Nascita' e il 'Numero Patente', sono obbligatori.")
                            Exit Sub
                        End If
                    End If
                    ' Panwebvis is enabled for the receipt, while the portal prints in operaz4 and
                    ' operaz6 disable it.
                    Panwebvis.Enabled = True
                    attesa.BringToFront()
                    attesa.Visible = True
                    ricevutasost(formchiamante.tipoiscr.SelectedItem)
                End If
                attesa.Visible = False
            End If

            ' operaz8 sends the CIA data and is handled only for ESAME. The base and internal
            ' checks close the form on failure, as in the other operations.
            If operaz8.Checked Then
                If formchiamante.azione.text = "ESAME" Then
                    If Not controllabase(iscrEsame) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllainterno(iscrEsame.protmedico.text.trim) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    ' CIA province and CIA code must both be filled in; provCia index 0 is the
                    ' empty choice.
                    If iscrEsame.provCia.SelectedIndex = 0 Or iscrEsame.siglaCia.Text.Trim = "" Then
                        MsgBox("'Provincia 'C.I.A.' 'Codice C.I.A.' devono essere entrambi valorizzati.")
                        Exit Sub
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True

                    System.Windows.Forms.Application.DoEvents()
                    ' vTIPPUF decides how the CIA data is sent. "G" goes through modesamepromed,
                    ' and the default "TG" goes through the interactive "ADDCIA" window. "G" is
                    ' chosen when TIPOISCR starts with "PR". It is also chosen when TIPOISCR
                    ' starts with "IN" and either the requested category contains "E", or the
                    ' category is A1, A2, A or B1/B while the held categories include A, B, C or
                    ' D.
                    Dim vTIPPUF As String = "TG"
                    ' "AM" is removed first because its "A" would otherwise count as a held A
                    ' category in the InStr tests below. Example: abiPoss "AM" becomes "", so a B
                    ' request on an "IN" registration stays "TG"; "AMB" becomes "B" and gives "G".
                    Dim vABIPATRICH As String = iscrEsame.abiPoss.Text.Replace("AM", "")

                    ' "PR".ToUpper is already upper case, so this is an exact, case-sensitive
                    ' match on the first two characters. TIPOISCR needs a selection at least two
                    ' characters long for Substring to work.
                    If (iscrEsame.TIPOISCR.SelectedItem.ToString.Substring(0, 2) = "PR".ToUpper) Then
                        vTIPPUF = "G"
                    End If
                    If (iscrEsame.TIPOISCR.SelectedItem.ToString.Substring(0, 2) = "IN".ToUpper) Then
                        ' patrich items carry padding (the checks above Trim before comparing with
                        ' "A"), so this untrimmed comparison lists the one-letter categories as "A
                        ' " and "B ".
                        If ((iscrEsame.patrich.SelectedItem = "A1" Or iscrEsame.patrich.SelectedItem = "A2" Or iscrEsame.patrich.SelectedItem = "A ") Or (iscrEsame.patrich.SelectedItem = "B1") Or (iscrEsame.patrich.SelectedItem = "B ")) Then
                            If InStr(vABIPATRICH, "A") Or InStr(vABIPATRICH, "B") Or InStr(vABIPATRICH, "C") Or InStr(vABIPATRICH, "D") Then
                                vTIPPUF = "G"
                            End If

                        End If
                        ' The "E" test runs after the A and B test and can only set "G". Example:
                        ' on an "IN" registration, a patrich item containing "E" gives "G"
                        ' whatever abiPoss holds.
                        If InStr(iscrEsame.patrich.SelectedItem, "E") Then
                            vTIPPUF = "G"
                        End If
                    End If
                    If vTIPPUF = "G" Then
                        modesamepromed(frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString)
                    Else

                        Dim connettiPortalenew As New connessioneportalenew
                        connettiPortalenew.userp.Text = frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'userp
                        connettiPortalenew.passp.Text = frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'passp
                        connettiPortalenew.pinp.Text = frmmenu.dAutoscuole("pinportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'pinp
                        connettiPortalenew.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
                        connettiPortalenew.azione.Text = "ADDCIA"
                        connettiPortalenew.ShowDialog(Me)

                        Dim ddato As String = connettiPortalenew.DATO
                        connettiPortalenew.Dispose()
                    End If
                    attesa.Visible = False

                End If
                attesa.Visible = False

            End If

            If operaz9.Checked Then

            End If

            ' A single TT2112 print runs whether stam1, stam4 or both are ticked; stam4 switches
            ' the mode flag to "SI".
            If stam1.Checked Or stam4.Checked Then
                Dim vmod As String = "NO"
                If stam4.Checked Then vmod = "SI"
                If formchiamante.azione.text = "ESAME" Then
                    If Trim(iscrEsame.PROTOCO.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, impossibile effettuare la STAMPA selezionata.")
                        Exit Sub
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' stampatt2112 receives the school code, the office code, the type name, the
                    ' protocol, the school's credentials and the mode flag. ESAME and PATENTE both
                    ' pass their own prefprot.
                    Dim vist As String = stampatt2112(iscrEsame.codautos.SelectedItem, iscrEsame.prefprot.Text, "ESAME", iscrEsame.PROTOCO.Text, frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, vmod)

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If

                If formchiamante.azione.text = "PATENTE" Then
                    If Trim(iscrdup.propat.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, impossibile effettuare la STAMPA selezionata.")
                        Exit Sub
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = stampatt2112(iscrdup.codautos.SelectedItem, iscrdup.prefprot.Text, "PATENTE", iscrdup.propat.Text, frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, vmod)

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If
                ' ESAME and PATENTE are the only types with a TT2112 print in this branch; the CQC
                ' types stop at this message.
                If formchiamante.azione.text <> "PATENTE" And formchiamante.azione.text <> "ESAME" Then
                    MsgBox("Per il tipo di iscrizione scelta non è possibile ottenere la stampa del 'Modello TT2112' dal C.E.D.")
                    Exit Sub
                End If

            End If


            ' stam2 requests the licence facsimile. Each type first needs a protocol on its own
            ' form.
            If stam2.Checked Then
                If formchiamante.azione.text = "ESAME" Then
                    If Trim(iscrEsame.PROTOCO.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, mpossibile richiedere il 'Fac-Simile Patente'.")
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' The last argument depends on the type: ESAME asks for "pdf", PATENTE and the
                    ' CQC types for "facsimile", and renewals for "documento".
                    Dim vist As String = facsimile(frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, "ESAME", "pdf")

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If

                ' This is the only type test in the handler that trims azione before comparing it.
                If Trim(formchiamante.azione.Text) = "PATENTE" Then
                    If Trim(iscrdup.propat.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, mpossibile richiedere il 'Fac-Simile Patente'.")
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = facsimile(frmmenu.dAutoscuole("usport", iscrdup.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrdup.codautos.SelectedIndex - 1).Value.ToString, "PATENTE", "facsimile")

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If
                If formchiamante.azione.Text = "PATENTECQC" Or formchiamante.azione.Text = "CQCCARD" Then
                    If Trim(iscrPATCQC.propat.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, impossibile richiedere il 'Fac-Simile Patente'.")
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    ' For the CQC types, the request type is taken from iscrPATCQC.azione instead
                    ' of a literal.
                    Dim vist As String = facsimile(frmmenu.dAutoscuole("usport", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrPATCQC.codautos.SelectedIndex - 1).Value.ToString, iscrPATCQC.azione.Text, "facsimile")

                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If
            End If
            ' stam3 prints the pink sheet and is offered only for ESAME. Every other type gets a
            ' message and stops.
            If stam3.Checked Then
                If formchiamante.azione.text = "ESAME" Then
                    If Trim(iscrEsame.PROTOCO.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, Impossibile stamparne il 'Foglio Rosa'.")
                        Exit Sub
                    End If
                    ' codautos index 0 means no school is chosen, which would make every
                    ' dAutoscuole lookup read row -1.
                    If iscrEsame.codautos.SelectedIndex < 1 Then
                        MsgBox("Selezionare il 'Codice Autoscuola'")
                        Exit Sub
                    End If
                    If iscrEsame.prefprot.Text.Trim.Length < 2 Then
                        MsgBox("Digitare la sigla dell'Ufficio Provinciale in cui effettuare la ricerca.")
                        Exit Sub
                    End If

                    ' Without the A exam the pink sheet is printed through the interactive window
                    ' with "STAMPAFRPATA". Otherwise stampafr needs the candidate code.
                    If iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        ' Here cbEsaA = "NO" alone selects the interactive window, without the
                        ' A-box conditions that make up vinodef.
                        Dim fallaEsame As New connessioneportalenew
                        fallaEsame.userp.Text = frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString   'userp
                        fallaEsame.passp.Text = frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'passp
                        fallaEsame.pinp.Text = frmmenu.dAutoscuole("pinportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString  'pinp
                        fallaEsame.linkdestinazione.Text = My.Settings.urlministero & "RichiestaPatenti"
                        fallaEsame.azione.Text = "STAMPAFRPATA"
                        fallaEsame.ShowDialog(Me)

                        Dim ddato As String = fallaEsame.DATO
                        fallaEsame.Dispose()


                    Else
                        'controllo presenza coodice candidato

                        If iscrEsame.CodCan.Text.Trim = "" Then
                            MsgBox("Il candidato è privo di 'Codice Candidato', cliccare sul pulsante accanto alla casella con il simbolo della 'bacchetta'.")
                            Exit Sub
                        End If

                        attesa.BringToFront()
                        attesa.Visible = True
                        System.Windows.Forms.Application.DoEvents()
                        ' The first call uses mode "STAMPAFR". Any result other than "OK" leads to
                        ' a second call with mode "RISTAMPA" and the same arguments.
                        Dim vist As String = stampafr("STAMPAFR", iscrEsame.CodCan.Text.Trim(), frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, iscrEsame.PROTOCO.Text, iscrEsame.codautos.SelectedItem, iscrEsame.prefprot.Text)

                        ' A success on the first try logs and leaves the whole handler at once, so
                        ' sistemaattivita("") below does not run in that case. The retry path
                        ' falls through and does reach it.
                        If vist = "OK" Then
                            Dim vincipal1 As String = "STAMPATO FOGLIO ROSA PROTOCOLLO N° " & iscrEsame.PROTOCO.Text & " DELL'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                            SALVALOG(CoOper, vincipal1, iscrEsame.codicecandidato.Text, "WE")
                            attesa.Visible = False
                            Exit Sub
                        End If
                        '**********************************riprovo xke primo messaggio va in errore perchè  angular  ci mette x caricare la pagina
                        Dim vist2 As String = stampafr("RISTAMPA", iscrEsame.CodCan.Text.Trim(), frmmenu.dAutoscuole("usport", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrEsame.codautos.SelectedIndex - 1).Value.ToString, iscrEsame.PROTOCO.Text, iscrEsame.codautos.SelectedItem, iscrEsame.prefprot.Text)


                        ' Only "NO" from the retry stops the handler. Any other retry result is
                        ' logged as a reprint.
                        attesa.Visible = False
                        If vist2 = "NO" Then


                            Exit Sub
                        End If
                        Dim vincipal As String = "RISTAMPATO FOGLIO ROSA PROTOCOLLO N° " & iscrEsame.PROTOCO.Text & " DELL'ISCRITTO " & iscrEsame.cog.Text & " " & iscrEsame.Nom.Text
                        SALVALOG(CoOper, vincipal, iscrEsame.codicecandidato.Text, "WE")
                    End If
                Else
                    MsgBox("Il servizio di 'Stampa Foglio Rosa' non è previsto per questo tipo di richiesta.")
                    Exit Sub
                End If

            End If

            ' Reached only when no step above took an Exit Sub. Any abort, and the early exit
            ' after a first-try pink-sheet print, skip it.
            sistemaattivita("")
        ElseIf formchiamante.azione.text = "RINNOVO" Then

            ' Renewals apply the same at-least-one-box rule, using the GroupRinnovo and
            ' StampRinnovi groups.
            Dim vmarca As Boolean = False
            For Each c As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            For Each c As CheckBox In StampRinnovi.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            If Not vmarca Then
                MsgBox("Non è stata selezionata nessuna 'Operazione Richiesta' ne 'Opzione Stampa'.")
                Exit Sub
            End If


            ' Oprinn1 sends the renewal's first phase. The base, payment and renewal checks must
            ' all pass, and each one closes the form when it fails.
            If Oprinn1.Checked Then
                If Not controllabase(iscrRinnovo) Then
                    Me.Dispose()
                    Exit Sub
                End If

                If Not controllapagam("RINNOVO", "", iscrRinnovo) Then
                    Me.Dispose()
                    Exit Sub
                End If
                ' controllarinnovo receives the number of the operation being run: 1 here, vtcad
                ' for the modify operations, 9 for cancellation and 11 for the attachment print.
                If Not controllarinnovo(1) Then
                    Me.Dispose()
                    Exit Sub
                End If

                ' Renewals pass the first letter of the payment item, like the modify calls:
                ' "PAGOPA" gives "P".
                Dim vkpag As String = iscrRinnovo.TIPPAG.SelectedItem.ToString.Substring(0, 1)

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                Dim VRISPPATP As String = inviorinnovo(vkpag, frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString)
                attesa.Visible = False
                If VRISPPATP = "NO" Then
                    Exit Sub
                End If
                Dim vincipal As String = "INVIATA PRIMA FASE - PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text
                SALVALOG(CoOper, vincipal, iscrRinnovo.codicecandidato.Text, "WR")

            End If

            ' Operation 2 uses the school's portal credentials and operation 6 the doctor's. The
            ' doctor's login dialog opens only when userMedico is empty, so a login already given
            ' is reused, and PanCredMedico is shown once credentials exist.
            If Oprinn2.Checked Or Oprinn6.Checked Then
                ' With both Oprinn2 and Oprinn6 ticked, vtcad ends as 6 because it is assigned
                ' second. Both modRinnovo calls below then pass 6, vist keeps the second result,
                ' and the log uses the medical wording.
                Dim vtcad As Integer
                If Oprinn2.Checked Then vtcad = 2
                If Oprinn6.Checked Then vtcad = 6
                If vtcad = 6 AndAlso Trim(userMedico) = "" Then

                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If

                ' For operations 2 and 6 the doctor's login, when needed, is asked before
                ' controllabase, so it can appear even when the base check then closes the form.
                If Not controllabase(iscrRinnovo) Then
                    Me.Dispose()
                    Exit Sub
                End If
                If Not controllarinnovo(vtcad) Then
                    Me.Dispose()
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                Dim vist As String = ""
                If Oprinn2.Checked Then vist = modRinnovo(vtcad, frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString)

                If Oprinn6.Checked Then vist = modRinnovo(vtcad, userMedico, passMedico)

                attesa.Visible = False
                If vist = "NO" Then
                    Exit Sub
                End If

                Dim vincipal As String = ""
                If Oprinn2.Checked Then vincipal = "MODIFICATO RECAPITO PATENTE RINNOVO - PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text
                If Oprinn6.Checked Then vincipal = "MODIFICATI DATI MEDICI RINNOVO - PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text

                SALVALOG(CoOper, vincipal, iscrRinnovo.codicecandidato.Text, "WR")
            End If
            ' The photo and signature change follows the same split: 3 uses the school's
            ' credentials, 7 the doctor's. No controllabase runs for this operation.
            If Oprinn3.Checked Or Oprinn7.Checked Then
                ' With both 3 and 7 ticked, vtcad is 7, and the If/ElseIf below runs only the
                ' doctor's call.
                Dim vtcad As Integer
                If Oprinn3.Checked Then vtcad = 3
                If Oprinn7.Checked Then vtcad = 7
                If vtcad = 7 AndAlso Trim(userMedico) = "" Then
                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If


                If Not controllarinnovo(vtcad) Then
                    Me.Dispose()
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                Dim vist As String = ""
                If vtcad = 3 Then
                    vist = modfotofirmaRinn(vtcad, frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString)
                ElseIf vtcad = 7 Then
                    vist = modfotofirmaRinn(vtcad, userMedico, passMedico)
                End If

                attesa.Visible = False
                If vist = "NO" Then
                    Exit Sub
                End If

                Dim vincipal As String = "MODIFICATI FOTO E FIRMA RINNOVO - PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text
                SALVALOG(CoOper, vincipal, iscrRinnovo.codicecandidato.Text, "WR")
            End If
            If Oprinn4.Checked Or Oprinn8.Checked Then

                If iscrRinnovo.propat.Text = "" Then
                    MsgBox("L'iscritto non possiede il protocollo, impossibile visualizzarne la richiesta.")
                    Exit Sub
                Else

                    ' A renewal protocol must be ten characters long with "U1" in positions 3 and
                    ' 4.
                    If iscrRinnovo.propat.Text.Length <> 10 OrElse (iscrRinnovo.propat.Text.ToString.Substring(2, 2) <> "U1") Then
                        MsgBox("Il protocollo di questo iscritto non è valido per visualizzarne la richiesta.")
                        Exit Sub
                    End If

                End If
                ' With both Oprinn4 and Oprinn8 ticked, "MEDICO" wins because it is assigned
                ' second.
                Dim vtcad As String = ""
                ' "AGENZIA" or "MEDICO" is passed to visualizzaCED as the search type; "MEDICO"
                ' requires the doctor's login first.
                If Oprinn4.Checked Then vtcad = "AGENZIA"
                If Oprinn8.Checked Then vtcad = "MEDICO"
                If vtcad = "MEDICO" AndAlso Trim(userMedico) = "" Then

                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If


                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' visualizzaCED receives the school's user and password for both search types,
                ' together with codautos.SelectedIndex without the subtraction used in the other
                ' views.
                Dim VERPROT As String = visualizzaCED("RINNOVO", iscrRinnovo.propat.Text, frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, vtcad, iscrRinnovo.codautos.SelectedIndex, iscrRinnovo.codautos.SelectedItem, "")
                attesa.Visible = False
                If VERPROT = "NO" Then
                    Exit Sub
                End If

            End If

            ' The renewal's second phase is always sent with the doctor's credentials.
            If Oprinn5.Checked Then
                ' The value 5 is passed to both controllarinnovo and secfase.
                Dim vtcad As Integer = 5
                If Trim(userMedico) = "" Then

                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If

                If Not controllabase(iscrRinnovo) Then
                    Me.Dispose()
                    Exit Sub
                End If
                If Not controllarinnovo(vtcad) Then
                    Me.Dispose()
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                Dim vist As String = secfase(vtcad, userMedico, passMedico)
                attesa.Visible = False
                If vist = "NO" Then
                    Exit Sub
                End If
                Dim vincipal As String = "COMPLETATA SECONDA FASE RINNOVO - PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text
                SALVALOG(CoOper, vincipal, iscrRinnovo.codicecandidato.Text, "WR")

            End If

            ' Renewal cancellation runs controllarinnovo(9) without controllabase.
            If Oprinn9.Checked Then



                If Not controllarinnovo(9) Then
                    Me.Dispose()
                    Exit Sub
                End If

                ' The stored request state selects the cancellation variant: 1 for "PRIMA FASE
                ' RINNOVO COMPLETATA", 2 for "ATTIVO" and 3 for "PAGAMENTO DA RIPETERE". Any other
                ' state leaves 0 and is refused, and the operator is told to refresh the state and
                ' try again.
                Dim vlistox As Integer = 0
                If iscrRinnovo.statorichiesta.SelectedItem = "PRIMA FASE RINNOVO COMPLETATA" Then vlistox = 1
                If iscrRinnovo.statorichiesta.SelectedItem = "ATTIVO" Then vlistox = 2
                If iscrRinnovo.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then vlistox = 3

                If vlistox = 0 Then
                    MsgBox("Lo 'Stato' di questa richiesta non consente la cancellazione. Provare ad aggiornarlo cliccando sul pulsante in alto (con il simbolo delle frecce) e ripetere l'operazione.")
                    Exit Sub
                End If
                ' Only an active request (2) is cancelled with the doctor's credentials; 1 and 3
                ' use the school's.
                If vlistox = 2 AndAlso Trim(userMedico) = "" Then
                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                Dim vistu As String = ""
                If vlistox <> 2 Then
                    vistu = cancrinnovo(vlistox, frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString)
                Else
                    vistu = cancrinnovo(vlistox, userMedico, passMedico)
                End If
                attesa.Visible = False
                If vistu = "NO" Then
                    Exit Sub
                End If

                Dim vincipal As String = "CANCELLATA RICHIESTA DI PROTOCOLLO N° " & iscrRinnovo.propat.Text & " ISCRITTO " & iscrRinnovo.cog.Text & " " & iscrRinnovo.Nom.Text
                SALVALOG(CoOper, vincipal, iscrRinnovo.codicecandidato.Text, "WR")

            End If
            ' The renewal print options and sistemaattivita("RINNOVO") run only while Oprinn10 is
            ' unticked.
            If Oprinn10.Checked = False Then

                ' stamrinn1 prints the renewal receipt. staMPARICEVUTA receives the doctor's user
                ' and password directly.
                If stamrinn1.Checked Then
                    ' The receipt needs the doctor's login. Here the prompt is triggered by an
                    ' empty passMedico rather than an empty userMedico.
                    If passMedico = "" Then
                        LoginMedico.ShowDialog()
                        If Trim(passMedico) = "" Then
                            MsgBox("Le credenziali del medico non sono state inserite, impossibile effettuare la 'Stampa Ricevuta' di questo rinnovo.")
                            Exit Sub
                        End If

                        PanCredMedico.Visible = True
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    Dim VIST As String = staMPARICEVUTA(userMedico, passMedico)
                    attesa.Visible = False
                    If VIST = "NO" Then
                        Exit Sub
                    End If
                End If

                ' The attachment print runs the base check and controllarinnovo(11) before
                ' stampepdf produces the document.
                If stamrinn2.Checked Then
                    If Not controllabase(iscrRinnovo) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    If Not controllarinnovo(11) Then
                        Me.Dispose()
                        Exit Sub
                    End If
                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()
                    Dim VIST As String = stampepdf.staMPAallegato1rinnovo()
                    attesa.Visible = False
                    If VIST = "NO" Then
                        Exit Sub
                    End If

                End If
                If stamrinn3.Checked Then

                    If Trim(iscrRinnovo.propat.Text) = "" Then
                        MsgBox("Nessun 'PROTOCOLLO' associato a questo iscritto, impossibile richiedere il 'Fac-Simile Patente'.")
                        Exit Sub
                    End If

                    attesa.BringToFront()
                    attesa.Visible = True
                    System.Windows.Forms.Application.DoEvents()

                    Dim vist As String = facsimile(frmmenu.dAutoscuole("usport", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrRinnovo.codautos.SelectedIndex - 1).Value.ToString, "RINNOVO", "documento")
                    attesa.Visible = False
                    If vist = "NO" Then
                        Exit Sub
                    End If
                End If
                ' This call is reached only while Oprinn10 is unticked and no operation or print
                ' above has taken an Exit Sub.
                sistemaattivita("RINNOVO")

            End If


        ElseIf formchiamante.azione.text = "CERTIFICATO" Then
            ' VRET is shared by every certificate operation below, so each step overwrites the
            ' result left by the one before it.
            Dim VRET As String = ""
            'controlli checked per certificato
            Dim vmarca As Boolean = False
            ' The certificate groups GroupCertMed and GroupStampCerMed get the same
            ' at-least-one-box check as the other branches.
            For Each c As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            For Each c As CheckBox In GroupStampCerMed.Controls.OfType(Of CheckBox)()
                If c.Checked Then
                    vmarca = True
                    Exit For
                End If
            Next

            If Not vmarca Then
                MsgBox("Non è stata selezionata nessuna 'Operazione Richiesta' ne 'Opzione Stampa'.")
                Exit Sub
            End If

            ' vst holds the log text and is assigned just before each SALVALOG call that uses it.
            Dim vst As String

            ' For the first phase, the first letter of cmPagam is the payment code and "NPF" is
            ' the operation. The payment is checked by controllapagamRP, not controllapagam.
            If opmed1.Checked Then
                ' controllacertmedico is told which phase to check: "PF" for the first phase and
                ' "SF" for the second.
                If Not controllacertmedico("PF") Then
                    Me.Dispose()
                    Exit Sub
                End If

                If Not controllapagamRP(formchiamante) Then
                    Me.Dispose()
                    Exit Sub
                End If

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()

                VRET = primafaseCM(iscrCerMed.cmPagam.SelectedItem.ToString.Substring(0, 1), "NPF", frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)

                ' On "NO" the panel is hidden and the handler stops. On any other result the panel
                ' stays visible until the end of this branch hides it.
                If VRET = "NO" Then
                    attesa.Visible = False
                    Exit Sub
                End If

                vst = "INVIATA PRIMA FASE CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text
                SALVALOG(CoOper, vst, iscrCerMed.codicecandidato.Text, "WE")

            End If
            ' A first phase can be changed only while the state is "PRIMA FASE" and a request id
            ' exists. The payment is always sent as "N".
            If opmed2.Checked Then
                If iscrCerMed.idRichiesta.Text.Trim = "" Then
                    MsgBox("Impossibile effettuare la modifica, 'Identificativo Richiesta' mancante.")
                    Exit Sub
                End If
                ' statorichiesta is compared by its trimmed text, so the shown state must read
                ' exactly "PRIMA FASE".
                If iscrCerMed.statorichiesta.Text.Trim <> "PRIMA FASE" Then
                    MsgBox("E' possibile effettuare la modifica solo con stato richiesta 'PRIMA FASE'")
                    Exit Sub
                End If


                If Not controllacertmedico("PF") Then
                    Me.Dispose()
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                VRET = primafaseCM("N", "MPF", frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)


                If VRET = "NO" Then
                    attesa.Visible = False
                    Exit Sub
                End If
                vst = "MODIFICATA PRIMA FASE CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text
                SALVALOG(CoOper, vst, iscrCerMed.codicecandidato.Text, "WE")
            End If
            ' opmed3 opens the certificate request by its id, and no check helper runs first.
            If opmed3.Checked Then
                If iscrCerMed.idRichiesta.Text.Trim = "" Then
                    MsgBox("Impossibile visualizzare la richiesta, 'Identificativo Richiesta' mancante.")
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' visualizzaCED receives "idRichiesta" as the search type, 0 as the school row and
                ' empty school and office codes.
                VRET = visualizzaCED("CERTIFICATO", iscrCerMed.idRichiesta.Text.Trim, frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, "idRichiesta", 0, "", "")
                If VRET = "NO" Then
                    attesa.Visible = False
                    Exit Sub
                End If
            End If

            ' opmed5 sends the second phase. It requires the request id and a passing
            ' controllacertmedico("SF").
            If opmed5.Checked Then

                If iscrCerMed.idRichiesta.Text.Trim = "" Then
                    MsgBox("Impossibile inviare la 'SECONDA FASE', 'Identificativo Richiesta' mancante.")
                    Exit Sub
                End If
                If Not controllacertmedico("SF") Then
                    Me.Dispose()
                    Exit Sub
                End If
                ' Sending and changing the second phase ("NSF", "MSF") always use the doctor's
                ' credentials.
                If Trim(userMedico) = "" Then

                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                If formchiamante.patrich.SelectedIndex > 0 Then
                    Dim VINDXPATCM As Integer = formchiamante.patrich.SelectedIndex - 1
                Else
                    Dim sex As Integer
                    For sex = 14 To 0 Step -1

                        If formchiamante.matrPatP(sex).Checked = True Then
                            Exit For
                        End If

                    Next
                End If

                VRET = primafaseCM("N", "NSF", userMedico, passMedico)
                If VRET = "NO" Then
                    attesa.Visible = False
                    Exit Sub
                End If
                vst = "INVIATA SECONDA FASE CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text
                SALVALOG(CoOper, vst, iscrCerMed.codicecandidato.Text, "WE")
            End If
            ' Changing the second phase requires the certificate protocol in propat instead of the
            ' request id.
            If opmed6.Checked Then
                If iscrCerMed.propat.Text.Trim = "" Then
                    MsgBox("Impossibile modificare la 'SECONDA FASE', 'Protocollo Certificato' mancante.")
                    Exit Sub
                End If
                If Not controllacertmedico("SF") Then
                    Me.Dispose()
                    Exit Sub
                End If
                If Trim(userMedico) = "" Then

                    LoginMedico.ShowDialog()
                    If Trim(userMedico) = "" Then
                        MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                        Exit Sub
                    End If
                    PanCredMedico.Visible = True
                End If

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                If formchiamante.patrich.SelectedIndex > 0 Then
                    Dim VINDXPATCM As Integer = formchiamante.patrich.SelectedIndex - 1
                Else
                    Dim sex As Integer
                    For sex = 14 To 0 Step -1
                        If formchiamante.matrPatP(sex).Checked = True Then
                            Exit For
                        End If

                    Next
                End If

                VRET = primafaseCM("N", "MSF", userMedico, passMedico)
                If VRET = "NO" Then
                    attesa.Visible = False
                    Exit Sub
                End If
                vst = "MODIFICATA SECONDA FASE CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text
                SALVALOG(CoOper, vst, iscrCerMed.codicecandidato.Text, "WE")
            End If

            If opmed9.Checked Then

                ' The operation stops only when both values are missing. The id is compared
                ' untrimmed and the protocol after Trim.
                If iscrCerMed.idRichiesta.Text = "" And iscrCerMed.propat.Text.Trim = "" Then
                    MsgBox("Impossibile effettuare la modifica, 'Identificativo Richiesta' e 'Protocollo' mancanti.")
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                VRET = ""

                ' ricercaxstatoCM runs first and returns "SI" when it succeeds; the branch below
                ' then reads statorichiesta as it stands after that call. A "PRIMA FASE" request
                ' is changed with the school's credentials, an "INSERITA" one with the doctor's.
                VRET = ricercaxstatoCM(iscrCerMed.idRichiesta.Text.Trim, frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)
                ' When ricercaxstatoCM does not return "SI", no change is attempted, and only the
                ' panel is hidden after this If.
                If VRET = "SI" Then
                    If iscrCerMed.statorichiesta.Text = "PRIMA FASE" Then
                        VRET = modfotofirmaCM("MFF", frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)
                    ElseIf iscrCerMed.statorichiesta.Text = "INSERITA" Then
                        If Trim(userMedico) = "" Then

                            LoginMedico.ShowDialog()
                            If Trim(userMedico) = "" Then
                                MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                                attesa.Visible = False
                                Exit Sub
                            End If
                            PanCredMedico.Visible = True
                        End If

                        VRET = modfotofirmaCM("MFF", userMedico, passMedico)
                    Else
                        ' Any other state shows a message and sets VRET to "NO", so the failure
                        ' path below handles it.
                        MsgBox("Lo 'Stato' di questa richiesta non consente la modifica di 'FOTO e FIRMA'.")
                        VRET = "NO"
                    End If
                    If VRET = "NO" Then

                        attesa.Visible = False
                        Exit Sub
                    End If
                    Dim vincipal As String = "MODIFICATI FOTO E FIRMA CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text
                    SALVALOG(CoOper, vincipal, iscrCerMed.codicecandidato.Text, "WE")

                End If
                attesa.Visible = False
            End If
            ' opmed10 cancels the certificate after refreshing its state through ricercaxstatoCM.
            If opmed10.Checked Then
                'cancellazione
                Dim vmsgann As String = ""
                Dim vopzCanc As String = ""
                If iscrCerMed.idRichiesta.Text = "" And iscrCerMed.propat.Text.Trim = "" Then
                    MsgBox("Impossibile cancellare la richiesta, 'Identificativo Richiesta' e 'Protocollo' mancanti.")
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                VRET = ""

                VRET = ricercaxstatoCM(iscrCerMed.idRichiesta.Text.Trim, frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)
                If VRET = "SI" Then
                    ' Cancellation identifies the request according to its state. Before the
                    ' second phase ("PRIMA FASE", "PAGAMENTO DA RIPETERE") it uses idRichiesta and
                    ' the school's credentials. Once the state is "INSERITA" it uses the protocol
                    ' and the doctor's credentials. On "OK", the record's id, protocol, date and
                    ' state are reset and codautos is enabled again.
                    If iscrCerMed.statorichiesta.SelectedItem = "PRIMA FASE" Or iscrCerMed.statorichiesta.SelectedItem = "PAGAMENTO DA RIPETERE" Then
                        vmsgann = " ID RICH. " & iscrCerMed.idRichiesta.Text.Trim
                        vopzCanc = "<dtt:idRichiesta>" & iscrCerMed.idRichiesta.Text.Trim & "</dtt:idRichiesta>"
                        VRET = cancCM(frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, vopzCanc)

                        If VRET = "OK" Then
                            iscrCerMed.idRichiesta.Text = ""
                            iscrCerMed.propat.Text = ""
                            iscrCerMed.datpatins.MyDate.Text = "  /  /    "
                            iscrCerMed.statorichiesta.SelectedIndex = 0
                            iscrCerMed.codautos.Enabled = True
                        End If

                    End If
                    ' This second If reads statorichiesta after the first block, which on "OK" has
                    ' already reset it to index 0.
                    If iscrCerMed.statorichiesta.SelectedItem = "INSERITA" Then
                        If Trim(userMedico) = "" Then

                            LoginMedico.ShowDialog()
                            If Trim(userMedico) = "" Then
                                MsgBox("Le credenziali del medico nono state inserite, impossibile procedere.")
                                attesa.Visible = False
                                Exit Sub
                            End If
                            PanCredMedico.Visible = True
                        End If
                        vmsgann = " PROTOCOLLO MEDICO " & iscrCerMed.propat.Text.Trim
                        vopzCanc = "<dtt:protocollo>" & iscrCerMed.propat.Text.Trim & "</dtt:protocollo>"
                        VRET = cancCM(userMedico, passMedico, vopzCanc)
                        If VRET = "OK" Then
                            iscrCerMed.idRichiesta.Text = ""
                            iscrCerMed.propat.Text = ""
                            iscrCerMed.datpatins.MyDate.Text = "  /  /    "
                            iscrCerMed.statorichiesta.SelectedIndex = 0
                            iscrCerMed.codautos.Enabled = True
                        End If

                    End If

                    ' Only "OK" writes the log line.
                    If VRET <> "OK" Then
                        attesa.Visible = False
                    Else
                        Dim vincipal As String = "CANCELLATO CERTIFICATO MEDICO PER L'ISCRITTO " & iscrCerMed.cog.Text & " " & iscrCerMed.Nom.Text & vmsgann
                        SALVALOG(CoOper, vincipal, iscrCerMed.codicecandidato.Text, "WE")
                    End If

                End If

                attesa.Visible = False
            End If

            ' stamcermed1 prints the first-phase receipt and needs only the request id.
            If stamcermed1.Checked Then
                If iscrCerMed.idRichiesta.Text.Trim = "" Then
                    MsgBox("Impossibile stampare la ricevuta della 'Prima Fase', 'Identificativo Richiesta' mancante.")
                    Exit Sub
                End If
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                VRET = stampapfcm(frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString)
                attesa.Visible = False

            End If

            If stamcermed2.Checked Then
                ' The receipt lookup needs both the protocol and the surname, and both are trimmed
                ' before sending.
                If iscrCerMed.propat.Text.Trim = "" Or iscrCerMed.cog.Text.Trim = "" Then
                    MsgBox("Per stampare la ricevuta è necessario sia il 'Protocollo Certificato' che il cognome del soggetto.")
                    Exit Sub
                End If

                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                VRET = stampaRICCM(frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, iscrCerMed.propat.Text.Trim, iscrCerMed.cog.Text.Trim)

                attesa.Visible = False

            End If

            If stamcermed3.Checked Or stamcermed4.Checked Then
                Dim vcomando As String = ""
                ' As in opmed9, the id is compared untrimmed and the protocol after Trim.
                If iscrCerMed.idRichiesta.Text = "" And iscrCerMed.propat.Text.Trim = "" Then
                    MsgBox("Impossibile effettuare la 'STAMPA' selezionata, 'Identificativo Richiesta' e 'Protocollo' mancanti.")
                    Exit Sub
                End If

                ' When both values are present, the protocol replaces the request id because it is
                ' assigned second. stamcermed4 sets the mode flag to "SI".
                If iscrCerMed.idRichiesta.Text <> "" Then vcomando = "<dtt:idRichiesta>" & iscrCerMed.idRichiesta.Text & "</dtt:idRichiesta>"
                If iscrCerMed.propat.Text <> "" Then vcomando = "<dtt:protocollo>" & iscrCerMed.propat.Text & "</dtt:protocollo>"
                Dim vmod As String = "NO"
                If stamcermed4.Checked Then vmod = "SI"
                attesa.BringToFront()
                attesa.Visible = True
                System.Windows.Forms.Application.DoEvents()
                ' The certificate print goes through stampatt2112 with an empty office code and
                ' the XML fragment in vcomando in place of a protocol.
                VRET = stampatt2112(iscrCerMed.codautos.SelectedItem, "", "CERTIFICATO", vcomando, frmmenu.dAutoscuole("usport", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", iscrCerMed.codautos.SelectedIndex - 1).Value.ToString, vmod)

                attesa.Visible = False

            End If

            ' Every path through this branch that has not taken an Exit Sub reaches this call.
            sistemaattivita("CERTIFICATO")

            ' Only this branch hides the waiting panel and re-enables the form at the end.
            attesa.Visible = False
            Me.Enabled = True
        End If
    End Sub
End Class
