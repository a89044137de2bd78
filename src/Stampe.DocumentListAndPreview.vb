Imports System.Drawing.Printing

Partial Public Class Stampe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three fields hold the duplex mode, orientation and paper size found at BeginPrint, so
    ''' EndPrint can put them back after a bollettino job changes them.
    ''' </summary>
    Private fronteeretro As Duplex
    Private orizzontale As Boolean
    Private dimensioniprima As PaperSize

    Private Sub Stampe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' formCallante is the owning form, and its name and controls decide which documents are
        ' offered, so this window has to be shown with an owner.
        formCallante = Me.Owner
        tipBollettino.SelectedIndex = 0
        ' Setting index 0 raises SelectedIndexChanged, so the button and panel state for the first
        ' entry is set before any trimming below.
        EleDocumenti.SelectedIndex = 0
        EleDocumenti.DrawMode = DrawMode.OwnerDrawVariable
        Dim caricaparametri As String
        ' The ini sits in the folder held by posizione2; when the file is missing, the existing
        ' margin values stay as they are.
        caricaparametri = posizione2 & "\configST.ini"
        Dim appIniRead As String
        appIniRead = ""
        If FileExist(caricaparametri) Then
            ' A key overwrites its value only when the read returns non-empty text, so an absent
            ' key keeps the earlier value. Section 90014028 feeds the pre-filled bollettino; ccp2
            ' and ccp3 feed the blank bollettino types matched by DUE and TRE.
            appIniRead = IniRead(caricaparametri, "90014028", "nValSup", "", False)
            If appIniRead <> "" Then Sup4028 = appIniRead
            appIniRead = ""
            appIniRead = IniRead(caricaparametri, "90014028", "nValSin", "", False)
            If appIniRead <> "" Then Sin4028 = appIniRead
            appIniRead = ""

            appIniRead = IniRead(caricaparametri, "ccp2", "nValSup", "", False)
            If appIniRead <> "" Then Supccp2 = appIniRead
            appIniRead = ""
            appIniRead = IniRead(caricaparametri, "ccp2", "nValSin", "", False)
            If appIniRead <> "" Then Sinccp2 = appIniRead
            appIniRead = ""

            appIniRead = IniRead(caricaparametri, "ccp3", "nValSup", "", False)
            If appIniRead <> "" Then Supccp3 = appIniRead
            appIniRead = ""
            appIniRead = IniRead(caricaparametri, "ccp3", "nValSin", "", False)
            If appIniRead <> "" Then Sinccp3 = appIniRead
        End If

        ' The same documents are removed from EleDocumenti and eledocAnteprime because the
        ' selection handler reads eledocAnteprime at EleDocumenti's index. eledocumentipdf uses
        ' its own short keys. Removing an entry that is not in a list leaves the list unchanged,
        ' so the overlapping removals below do nothing the second time.
        If formCallante.name.ToString.ToUpper = "ISCRDUP" Or formCallante.name.ToString.ToUpper = "ISCRALTRO" Or formCallante.name.ToString.ToUpper = "ISCRPATCQC" Or formCallante.name.ToString.ToUpper = "ISCRRINNOVO" Or formCallante.name.ToString.ToUpper = "ISCRCERMED" Then

            EleDocumenti.Items.Remove("**ATTESTATO")
            EleDocumenti.Items.Remove("LIBERATORIA ESAME DI GUIDA")
            EleDocumenti.Items.Remove("ATTESTATO CORSO C.Q.C.")
            EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDA ACCOMPAGNATA")
            EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDE CERTIFICATE")
            EleDocumenti.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")
            EleDocumenti.Items.Remove("ATTESTATO RECUPERO PUNTI")
            EleDocumenti.Items.Remove("FAC-SIMILE FOGLIO ROSA")
            EleDocumenti.Items.Remove("DICHIARAZIONE CONFORMITA' MODULI PAT. A SENZA ESAMI")

            eledocumentipdf.Items.Remove("liberatoria")
            eledocumentipdf.Items.Remove("ATTESTATI VARI")
            eledocumentipdf.Items.Remove("ATTESTATO CORSO C.Q.C.")
            eledocumentipdf.Items.Remove("guiacc")
            eledocumentipdf.Items.Remove("guicert")
            eledocumentipdf.Items.Remove("recpunti")
            eledocumentipdf.Items.Remove("basefr")
            eledocumentipdf.Items.Remove("confomodb")
            eledocumentipdf.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

            eledocAnteprime.Items.Remove("PDF**DICHIARAZIONE CONFORMITA' MODULI PAT. A SENZA ESAMI")
            eledocAnteprime.Items.Remove("PDF**FAC-SIMILE FOGLIO ROSA")
            eledocAnteprime.Items.Remove("AA**LIBERATORIA ESAME DI GUIDA")
            eledocAnteprime.Items.Remove("**ATTESTATI VARI")
            eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO C.Q.C.")
            eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDA ACCOMPAGNATA")
            eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDE CERTIFICATE")
            eledocAnteprime.Items.Remove("AAPDF**ATTESTATO RECUPERO PUNTI")
            eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO PRIMO SOCCORSO")

        Else

            ' In this branch the caller is already neither ISCRPATCQC nor ISCRDUP, so the CQC
            ' permit entries are removed for every caller that reaches it; for those two callers
            ' they stay.
            If formCallante.name.ToString.ToUpper <> "ISCRPATCQC" And formCallante.name.ToString.ToUpper <> "ISCRDUP" Then
                EleDocumenti.Items.Remove("PERMESSO PROVVISORIO QUALIFICAZIONE CQC")
                eledocumentipdf.Items.Remove("PERMESSOCQC")

                eledocAnteprime.Items.Remove("AA**PERMESSO PROVVISORIO QUALIFICAZIONE CQC")
            End If
            If formCallante.name.ToString.ToUpper = "ISCRESAME" Then

                EleDocumenti.Items.Remove("ATTESTATO CORSO C.Q.C.")
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                EleDocumenti.Items.Remove("ATTESTATO RECUPERO PUNTI")

                eledocumentipdf.Items.Remove("ATTESTATO CORSO C.Q.C.")
                eledocumentipdf.Items.Remove("guiacc")
                eledocumentipdf.Items.Remove("recpunti")

                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO C.Q.C.")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO RECUPERO PUNTI")

            End If


            ' tipoiscr on the calling form narrows the course certificates to the one matching the
            ' registration type. For example, RECUPERO PUNTI keeps ATTESTATO RECUPERO PUNTI and
            ' drops the CQC, accompanied-driving, certified-driving and first-aid certificates.
            If formCallante.tipoiscr.selecteditem = "RECUPERO PUNTI" Then
                EleDocumenti.Items.Remove("ATTESTATO CORSO C.Q.C.")
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDE CERTIFICATE")
                EleDocumenti.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocumentipdf.Items.Remove("ATTESTATO CORSO C.Q.C.")
                eledocumentipdf.Items.Remove("guiacc")
                eledocumentipdf.Items.Remove("guicert")
                eledocumentipdf.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO C.Q.C.")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDE CERTIFICATE")
                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO PRIMO SOCCORSO")
            End If

            If formCallante.tipoiscr.selecteditem = "CORSI C.Q.C." Then
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDE CERTIFICATE")
                EleDocumenti.Items.Remove("ATTESTATO RECUPERO PUNTI")
                EleDocumenti.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocumentipdf.Items.Remove("guiacc")
                eledocumentipdf.Items.Remove("guicert")
                eledocumentipdf.Items.Remove("recpunti")
                eledocumentipdf.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDA ACCOMPAGNATA")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDE CERTIFICATE")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO RECUPERO PUNTI")
                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO PRIMO SOCCORSO")

            End If
            If formCallante.tipoiscr.selecteditem = "GUIDA ACCOMPAGNATA" Then
                EleDocumenti.Items.Remove("ATTESTATO CORSO C.Q.C.")
                EleDocumenti.Items.Remove("ATTESTATO CORSO GUIDE CERTIFICATE")
                EleDocumenti.Items.Remove("ATTESTATO RECUPERO PUNTI")
                EleDocumenti.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocumentipdf.Items.Remove("ATTESTATO CORSO C.Q.C.")
                eledocumentipdf.Items.Remove("guicert")
                eledocumentipdf.Items.Remove("recpunti")
                eledocumentipdf.Items.Remove("ATTESTATO CORSO PRIMO SOCCORSO")

                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO C.Q.C.")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO CORSO GUIDE CERTIFICATE")
                eledocAnteprime.Items.Remove("AAPDF**ATTESTATO RECUPERO PUNTI")
                eledocAnteprime.Items.Remove("AA**ATTESTATO CORSO PRIMO SOCCORSO")
            End If
        End If

        ' Callers other than ISCRNAUT lose the nautical heading and its four forms, plus whichever
        ' entry is last after all the earlier removals. Only EleDocumenti is trimmed in this
        ' block; eledocAnteprime keeps its entries.
        If formCallante.name.toupper <> "ISCRNAUT" Then
            EleDocumenti.Items.Remove("**MODULISTICA NAUTICA")
            EleDocumenti.Items.Remove("DOMANDA X CAPITANERIA - 'MODULO UNICO'")
            EleDocumenti.Items.Remove("DISPONIBILITA' ESAMI")
            EleDocumenti.Items.Remove("DICHIARAZIONE DOMICILIO (SE DIVERSO DA RESIDENZA)")
            EleDocumenti.Items.Remove("DOMANDA PER MOTORIZZAZIONE")

            EleDocumenti.Items.RemoveAt(EleDocumenti.Items.Count - 1)
        End If
    End Sub

    Private Sub EleDocumenti_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles EleDocumenti.DrawItem
        ' Entries containing ** are section headings and are drawn in 14-point bold, other entries
        ' in 11-point. Both branches draw the default background and focus rectangle so selection
        ' highlighting still shows.
        If InStr(EleDocumenti.Items(e.Index), "**") <> 0 Then
            e.DrawBackground()
            Using fontTitolo As New Font("Times New Roman", 14, FontStyle.Bold), pennello As New SolidBrush(Color.Black)
                e.Graphics.DrawString(EleDocumenti.Items(e.Index), fontTitolo, pennello, e.Bounds)
            End Using
            e.DrawFocusRectangle()
        Else
            e.DrawBackground()
            Using fontVoce As New Font("Times New Roman", 11), pennello As New SolidBrush(Color.Black)
                e.Graphics.DrawString(EleDocumenti.Items(e.Index), fontVoce, pennello, e.Bounds)
            End Using
            e.DrawFocusRectangle()
        End If
    End Sub

    Private Sub ComboBox1_MeasureItem(sender As Object, e As System.Windows.Forms.MeasureItemEventArgs) Handles EleDocumenti.MeasureItem
        ' With OwnerDrawVariable every entry gets a fixed 25-pixel row, which leaves room for the
        ' 14-point heading font.
        e.ItemHeight = 25
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles BtnBack.Click
        ' Dispose closes and frees the window at once.
        Me.Dispose()
    End Sub

    Private Sub EleDocumenti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EleDocumenti.SelectedIndexChanged


        ' eledocAnteprime is read at the same index as the visible list; an AA prefix marks
        ' documents that can be previewed and sent to a printer.
        If eledocAnteprime.Items(EleDocumenti.SelectedIndex).ToString().Substring(0, 2) = "AA" Then

            BtnAnteprima.Enabled = True
            BtnStampanti.Enabled = True
        Else
            BtnStampanti.Enabled = False
            BtnAnteprima.Enabled = False
        End If

        ' PDF anywhere in the first five characters enables both PDF buttons. For example, AAPDF**
        ' matches both this rule and the AA rule, PDF** only this one, and AA** only the AA rule.
        If InStr(eledocAnteprime.Items(EleDocumenti.SelectedIndex).ToString().Substring(0, 5), "PDF") <> 0 Then
            StaDocPdf.Enabled = True
            StaDocPdfvuoti.Enabled = True
        Else
            StaDocPdf.Enabled = False
            StaDocPdfvuoti.Enabled = False
        End If

        If EleDocumenti.SelectedItem.ToString = "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE" Then
            panCertMed.BringToFront()
            panCertMed.Visible = True

            ' The nostamcurante option on the medical certificate panel is offered only when the
            ' caller is ISCRESAME.
            If formCallante.name.ToString.ToUpper() = "ISCRESAME" Then
                nostamcurante.Visible = True
            Else
                nostamcurante.Visible = False

            End If
        Else
            panCertMed.Visible = False

        End If

        If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO C.Q.C." Then
            panCQC.Visible = True
        Else
            panCQC.Visible = False
        End If

        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC) FORMATO A3" Or EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC)" Then

            If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC) FORMATO A3" Then
                singolo746c.Visible = True
            Else
                ' Unchecking before hiding keeps a single-copy choice made for the A3 form from
                ' carrying over to the standard form.
                singolo746c.Checked = False
                singolo746c.Visible = False
            End If

            pan746.BringToFront()
            pan746.Visible = True
        Else
            pan746.Visible = False
        End If



        ' The TT2112 pair follows the same rule: the single-copy option exists only for the A3
        ' variant and is cleared otherwise.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112" Or EleDocumenti.SelectedItem.ToString = "MODELLO TT2112 FORMATO A3" Then
            If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112 FORMATO A3" Then
                singolo2112.Visible = True
            Else
                singolo2112.Visible = False
                singolo2112.Checked = False
            End If

            pantt2112.BringToFront()
            pantt2112.Visible = True
        Else
            pantt2112.Visible = False
        End If


        ' Both TT746 variants share one panel; only the ALTRA RICHIESTA variant shows the
        ' free-text field and its label.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746 'ALTRA RICHIESTA'" Or EleDocumenti.SelectedItem.ToString = "MODELLO TT746" Then
            If EleDocumenti.SelectedItem.ToString = "MODELLO TT746 'ALTRA RICHIESTA'" Then
                Label2.Visible = True
                testolibero.Visible = True

            Else

                Label2.Visible = False
                testolibero.Visible = False

            End If
            pan746Altro.BringToFront()
            pan746Altro.Visible = True

        Else
            pan746Altro.Visible = False
        End If

        ' Any entry containing BOLLETTINO shows the panel, and the two specific bollettini are
        ' configured further below.
        If InStr(EleDocumenti.SelectedItem.ToString, "BOLLETTINO") <> 0 Then
            panbollettino.Visible = True
        Else
            panbollettino.Visible = False
        End If


        ' This step can only turn the printer button off. Index 0, a blank entry, any MODELLO
        ' entry, or an entry right after a blank separator stays preview-only. InStr returns a
        ' position, and any nonzero position counts as True in the Or.
        If EleDocumenti.SelectedIndex > 0 Then

            If EleDocumenti.SelectedItem = "" Or InStr(EleDocumenti.SelectedItem, "MODELLO") Or EleDocumenti.Items(EleDocumenti.SelectedIndex - 1) = "" Then
                BtnStampanti.Enabled = False
            End If

        Else
            BtnStampanti.Enabled = False
        End If

        ' The pre-filled bollettino takes the 90014028 margins from the ini and locks the account
        ' and heading fields to fixed text.
        If EleDocumenti.SelectedItem.ToString = "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)" Then
            mSup.Value = Sup4028
            mSin.Value = Sin4028
            tipBollettino.Enabled = False
            nccp.Text = "9001 O 4028"
            nccp.ReadOnly = True
            panbollettino.Visible = True
            intestazione.Text = "DIPARTIMENTO TRASPORTI TERRESTRI"
            intestazione.Enabled = False

        End If

        If EleDocumenti.SelectedItem.ToString = "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)" Then
            ' Margins follow the DUE or TRE bollettino type; if the selected type contains
            ' neither, mSup and mSin keep their current values. The account and heading fields are
            ' then cleared and unlocked for manual entry.
            If InStr(tipBollettino.SelectedItem, "DUE") <> 0 Then
                mSup.Value = Supccp2
                mSin.Value = Sinccp2
            End If
            If InStr(tipBollettino.SelectedItem, "TRE") <> 0 Then
                mSup.Value = Supccp3
                mSin.Value = Sinccp3

            End If
            tipBollettino.Enabled = True
            nccp.Text = ""
            nccp.ReadOnly = False
            panbollettino.BringToFront()
            panbollettino.Visible = True
            intestazione.Text = ""
            intestazione.Enabled = True

        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles BtnAnteprima.Click
        ' Blank entries and headings, which start with *, are not previewed.
        If EleDocumenti.SelectedItem.ToString.Trim <> "" AndAlso EleDocumenti.SelectedItem.ToString.Substring(0, 1) <> "*" Then
            ' Documents containing ACCOMPAGNATA are refused unless the caller is ISCRGUIACC.
            If formCallante.name.ToString.ToUpper <> "ISCRGUIACC" And InStr(EleDocumenti.SelectedItem, "ACCOMPAGNATA") Then
                MsgBox("Impossibile stampare il modulo selezionato, 'TIPO ISCRIZIONE' incongruente.")
                Exit Sub
            Else

                ' For course registrations, index 0 of each combo counts as no choice. The CQC
                ' certificate also needs the requested CQC, unless the course is RINNOVO C.Q.C.
                If formCallante.name.ToString.ToUpper = "ISCRCORSO" Then
                    If EleDocumenti.SelectedItem = "ATTESTATO RECUPERO PUNTI" Then

                        If formCallante.TIPCORSO.SelectedIndex = 0 Then
                            MsgBox("Per effettuare la stampa di un attestato 'RECUPERO PUNTI', selezionare il 'TIPO CORSO' richiesto dall'iscritto.")
                            Exit Sub
                        End If
                    End If

                    If EleDocumenti.SelectedItem = "ATTESTATO CORSO C.Q.C." Then

                        If formCallante.cmbcorsi.SelectedIndex = 0 Then
                            MsgBox("Per effettuare la stampa di un attestato 'CORSO C.Q.C.', selezionare il 'TIPO CORSO' richiesto dall'iscritto.")
                            Exit Sub
                        End If

                        If formCallante.cmbcorsi.selectedItem <> "RINNOVO C.Q.C." Then
                            If formCallante.cmbCQCrich.selectedindex = 0 Then
                                MsgBox("Per effettuare la stampa di un attestato 'CORSO C.Q.C.', selezionare la 'C.Q.C. RICHIESTA' dall'iscritto.")
                                Exit Sub
                            End If
                        End If
                    End If
                End If

            End If

            ' Showing the preview runs the print pipeline, so BeginPrint and EndPrint fire for the
            ' preview and again for each print started from it.
            finestraanteprima.Document = documentodastampare
            finestraanteprima.WindowState = FormWindowState.Maximized
            finestraanteprima.ShowDialog()

        End If
    End Sub

    Private Sub PrintDocument1_BeginPrint1(sender As Object, e As PrintEventArgs) Handles documentodastampare.BeginPrint

        ' NUMEROPAGINA is reset so each job, whether preview or print, counts pages from zero.
        NUMEROPAGINA = 0
        ' The current duplex, orientation and paper size are captured before any change so
        ' EndPrint can restore them.
        fronteeretro = documentodastampare.PrinterSettings.Duplex

        orizzontale = documentodastampare.DefaultPageSettings.Landscape

        dimensioniprima = documentodastampare.DefaultPageSettings.PaperSize

        If EleDocumenti.SelectedItem.ToString = "BOLLETTINO 4028/9001 SOLO DATI (STAMPA SU BOLLETTINO)" Or EleDocumenti.SelectedItem.ToString = "BOLLETTINO DA COMPILARE (STAMPA SU BOLLETTINO)" Then

            ' PaperSize takes hundredths of an inch, so 402 by 1300 is a 4.02 by 13 inch strip,
            ' printed landscape for the bollettino form.
            Dim width As Integer = 402
            Dim height As Integer = 1300
            Dim paperSize As New PaperSize("Custom Paper Size", width, height)
            documentodastampare.DefaultPageSettings.PaperSize = paperSize
            documentodastampare.DefaultPageSettings.Landscape = True


        End If

    End Sub

    Private Sub documentodastampare_EndPrint(sender As Object, e As PrintEventArgs) Handles documentodastampare.EndPrint

        NUMEROPAGINA = 0
        ' Restoring here keeps a bollettino job from leaving its custom size and landscape setting
        ' on documentodastampare for the next document.
        documentodastampare.PrinterSettings.Duplex = fronteeretro
        documentodastampare.DefaultPageSettings.Landscape = orizzontale
        documentodastampare.DefaultPageSettings.PaperSize = dimensioniprima
    End Sub

    Private Sub EleDocumenti_GotFocus(sender As Object, e As EventArgs) Handles EleDocumenti.GotFocus
        ' sender is late-bound, so BackColor is set on whichever control raised the event, turning
        ' the list yellow once it has focus.
        sender.backcolor = Color.Yellow
    End Sub

End Class
