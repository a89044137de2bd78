' Handlers on the Stampe form that produce blank PDF forms for the record on the calling form
' (formCallante), and that keep print margins for payment slips. The StaDocPdfvuoti click builds a
' template path under posizione2\pdf. It uses the name in eledocumentipdf at the same index as the
' EleDocumenti selection, then either hands that path to a document-specific filler with the
' literal "VUOTO" or copies the template to a temporary file and opens it. The six margin fields
' cache values per slip type: btnSalvaMarg writes them to configST.ini and refreshes the cache,
' and tipBollettino changes load them back into mSup and mSin. The checkbox handlers show or hide
' a matching picture.
Imports System.Windows.Forms
Imports System.Data.SqlClient 'imports microsoft sql server data provider (namespace) so you do not need to specify the full namespace everytime you define a variable.
Imports System.Drawing
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Printing

Partial Public Class Stampe
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "
    ''' <summary>
    ''' Set from mSup and mSin when margins are saved while the selected document title contains
    ''' "4028".
    ''' </summary>
    Dim Sup4028 As Int32
    Dim Sin4028 As Int32
    ''' <summary>
    ''' Margin pair for slips whose tipBollettino text contains "DUE"; copied into mSup and mSin
    ''' when that type is chosen.
    ''' </summary>
    Dim Supccp2 As Int32
    Dim Sinccp2 As Int32
    ''' <summary>
    ''' Margin pair for slips whose tipBollettino text contains "TRE"; same round trip as the "DUE"
    ''' pair.
    ''' </summary>
    Dim Supccp3 As Int32
    Dim Sinccp3 As Int32

    ''' <summary>
    ''' Two passes pick what to produce. The first depends on a template file existing for the name
    ''' in eledocumentipdf. The second is reached only when that name is blank or its file is
    ''' missing, and it matches the visible EleDocumenti title.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaDocPdfvuoti.Click
        ' eledocumentipdf is read at EleDocumenti's index, so the two lists must stay parallel.
        ' With no selection the index is -1 and the lookup throws.
        If Trim(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString) <> "" Then
            Dim az As String = ""
            ' The prefix is d or u from SESSO being "DONNA", then s or i from STAEST having an
            ' index above 0. For example, a woman with STAEST index 2 gets "ds", giving
            ' posizione2\pdf\ds<name>.pdf.
            If formCallante.SESSO.SelectedItem = "DONNA" Then
                If formCallante.STAEST.SelectedIndex > 0 Then
                    az = "ds"
                Else
                    az = "di"
                End If
            Else
                If formCallante.STAEST.SelectedIndex > 0 Then
                    az = "us"
                Else
                    az = "ui"
                End If
            End If
            ' These documents have a single unprefixed template. InStr returns a position, so any
            ' nonzero result counts as True in the Or.
            If InStr(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString.ToUpper, "SONNOLENZA") _
                Or InStr(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString.ToUpper, "ISTGUIACC") _
            Or (EleDocumenti.SelectedItem.ToString.ToUpper = "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE") Then
                az = ""
            End If

            ' If the prefixed file is missing, control skips this block and continues to the title
            ' checks below, which build unprefixed paths.
            If FileExist(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf") = True Then

                ' Each declaration title passes a keyword to dichiarazionepdf to choose its
                ' content. Exit Sub keeps the generic copy further down from also running.
                If EleDocumenti.SelectedItem.ToString = "DATA E LUOGO DI NASCITA" Then
                    dichiarazionepdf(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "nascita", "DATI", formCallante)
                    Exit Sub
                End If
                If EleDocumenti.SelectedItem.ToString = "RESIDENZA" Then
                    dichiarazionepdf(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "residenza", "DATI", formCallante)
                    Exit Sub
                End If
                If EleDocumenti.SelectedItem.ToString = "RESIDENZA E CITTADINANZA" Then
                    dichiarazionepdf(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "residenzaecittadinanza", "DATI", formCallante)
                    Exit Sub
                End If
                If EleDocumenti.SelectedItem.ToString = "CITTADINANZA" Then
                    dichiarazionepdf(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "cittadinanza", "DATI", formCallante)
                    Exit Sub
                End If
                If EleDocumenti.SelectedItem.ToString = "POSSESSO E NUMERO DI CODICE FISCALE" Then
                    dichiarazionepdf(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "codfisc", "DATI", formCallante)
                    Exit Sub
                End If
                ' The code drops the last four characters of the returned name and appends .pdf,
                ' so a name ending in a four-character extension such as ".tmp" becomes a .pdf
                ' path of the same stem.
                Dim fil As String = CreateTemporaryFile("gec")
                fil = Mid(fil, 1, Len(fil) - 4)
                fil += ".pdf"
                ' This branch hands off to certmedicopdf and never uses fil. Because az was
                ' cleared for this title, the existence check above tested the same unprefixed
                ' base name used here.
                If EleDocumenti.SelectedItem = "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE" Then
                    Dim TIPMOTIVO As String = formCallante.tipoiscr.selecteditem
                    '////////////////////////////////////////////////////////////////////////////
                    Dim SUBTITOLO As String = " "
                    Dim paragrafo As String = " "
                    Dim CATDU2 As String = " "
                    Dim CATDU3 As String = " "
                    Dim CORSO2 As String = " "

                    ' Base wording depends on the caller form's name. ISCRESAME picks the
                    ' obtaining wording, with CATDU2 set by whether patrich contains "K"; any
                    ' other form gets the duplicate wording.
                    If formCallante.name.ToString.ToUpper = "ISCRESAME" Then
                        SUBTITOLO = "il CONSEGUIMENTO"
                        If InStr(formCallante.patrich.selecteditem, "K") = 0 Then
                            CATDU2 = "della patente di guida di categoria :"
                        Else
                            CATDU2 = "del Certificato di  Abilitazione Professionale : "
                        End If
                    Else
                        SUBTITOLO = "il DUPLICATO"
                        CORSO2 = "della patente di guida con abilitazioni :"
                    End If

                    ' The checks on TIPMOTIVO override the base wording in order, so the last
                    ' match wins: text containing both "DUPLICATO" and "CONFERMA" ends as "il
                    ' RINNOVO". CATDU2 set above is not cleared, so both CATDU2 and CORSO2 can be
                    ' filled.
                    If InStr(TIPMOTIVO, "DETERIORAMENTO") Or InStr(TIPMOTIVO, "DUPLICATO") Or InStr(TIPMOTIVO, "SMARRIMENTO") Then
                        SUBTITOLO = "il DUPLICATO"
                        CORSO2 = "della patente di guida con abilitazioni :"
                    End If


                    If InStr(TIPMOTIVO, "RICLASSIFICAZIONE") Then
                        SUBTITOLO = "la RICLASSIFICAZIONE"
                        CORSO2 = "della patente di guida alle abilitazioni :"
                    End If
                    If InStr(TIPMOTIVO, "MILITARE") Then
                        SUBTITOLO = "la CONVERS. MILITARE"
                        CORSO2 = "della patente di guida con abilitazioni :"
                    End If
                    If InStr(TIPMOTIVO, "ESTERA") Then
                        SUBTITOLO = "la CONVERS. ESTERA"
                        CORSO2 = "della patente di guida con abilitazioni :"
                    End If
                    If InStr(TIPMOTIVO, "CONFERMA") Then
                        SUBTITOLO = "il RINNOVO"
                        CORSO2 = "della patente di guida con abilitazioni :"
                    End If

                    ' When staautentica is checked, the template whose name ends in "si" is used
                    ' instead of the plain one.
                    If staautentica.Checked Then
                        certmedicopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "si.pdf", SUBTITOLO, paragrafo, CATDU2, CATDU3, CORSO2, formCallante, True)
                    Else
                        certmedicopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", SUBTITOLO, paragrafo, CATDU2, CATDU3, CORSO2, formCallante, True)
                    End If
                    '/////////////////////////////////////////////////////////////////////////////
                    Exit Sub
                End If
                ' The template is copied over the temporary path, overwriting it, and the copy is
                ' opened, so the stored template is never changed.
                FileIO.FileSystem.CopyFile(posizione2 & "\pdf\" & az & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", fil, True)
                apripdf(fil)

                Exit Sub
            End If
        End If
        ' Fallback by title: for each branch below, only the one whose title equals the selection
        ' runs. A codautos index above 0 looks up dAutoscuole at index-1; a "pref" of "FG" picks
        ' the FG template and passes True, while index 0 always gets the plain one.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112 FORMATO A3" Then
            If formCallante.codautos.SelectedIndex > 0 AndAlso frmmenu.dAutoscuole("pref", formCallante.codautos.SelectedIndex - 1).Value.ToString = "FG" Then
                tt2112pdfA3FR(posizione2 & "\pdf\TT2112A3FRFG.pdf", True, "VUOTO", formCallante)
            Else
                tt2112pdfA3FR(posizione2 & "\pdf\TT2112A3FR.pdf", False, "VUOTO", formCallante)
            End If
            ' When singolo2112 is checked, a single-sheet version is also produced on top of the
            ' A3 output.
            If singolo2112.Checked = True Then
                tt2112pdfsingola(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112singolo.pdf", stafirma, "VUOTO", formCallante)
            End If
        End If
        '//////////////////////////////////////////////////////////////////////////////////
        If EleDocumenti.SelectedItem.ToString = "CONTRATTO" Then

            ' Calls from ISCRESAME or ISCRCORSO use the template with the "ES" suffix.
            If formCallante.name.ToString.ToUpper = "ISCRESAME" Or formCallante.name.ToString.ToUpper = "ISCRCORSO" Then
                contrattopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "ES.pdf", "VUOTO", formCallante)
            Else
                contrattopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)
            End If
        End If
        '///////////////////////////////////////////////////////////////////////////////
        If EleDocumenti.SelectedItem.ToString = "INFORMATIVA PRIVACY" Then
            privacypdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)
        End If
        '///////////////////////////////////////////////////////////////////////////////
        '//////////////////////////////////////////////////////////////////////////////
        If EleDocumenti.SelectedItem = "FRONTESPIZIO PER MODELLO TT2112 'SEMPLICE'" Then

            ' Same FG rule as the A3 model: index 0 or any other prefix falls back to
            ' fronteeasy.pdf.
            If formCallante.codautos.SelectedIndex > 0 Then

                If frmmenu.dAutoscuole("pref", formCallante.codautos.SelectedIndex - 1).Value.ToString = "FG" Then
                    frontett2112(posizione2 & "\pdf\fronteeasyFG.pdf", "FG", "VUOTO", formCallante)
                Else
                    frontett2112(posizione2 & "\pdf\fronteeasy.pdf", "", "VUOTO", formCallante)
                End If
            Else
                frontett2112(posizione2 & "\pdf\fronteeasy.pdf", "", "VUOTO", formCallante)
            End If

        End If
        '///////////////////////////////////////////////////////////////////////////////
        If EleDocumenti.SelectedItem.ToString = "FRONTESPIZIO PER MODELLO TT2112 'INFORMATIVO'" Then
            ' The AZIONE text picks the template. Any value other than "PATENTE" or "ESAME"
            ' produces nothing for this title.
            If formCallante.AZIONE.text = "PATENTE" Then
                frontett2112inf(posizione2 & "\pdf\frontepraticadup.pdf", formCallante.TIPOISCR.SelectedItem, "VUOTO", formCallante)
            End If

            If formCallante.AZIONE.text = "ESAME" Then
                frontett2112inf(posizione2 & "\pdf\frontepraticacons.pdf", "", "VUOTO", formCallante)
            End If
        End If

        '//////////////////////////////////////////////////////////////////////////////
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112" Then
            ' stafirma is passed on, so the signature checkbox controls this document as well as
            ' pict1.
            tt2112pdf(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112.pdf", stafirma, "VUOTO", formCallante)
        End If


        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746" Then

            tt746pdf(formCallante.firma, posizione2 & "\pdf\tt746.pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC)" Then

            tt746Cpdf(formCallante.firma, posizione2 & "\pdf\tt746C.pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "ACCETTAZIONE TARIFFARIO" Then

            tariffepdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "NOTA INFORMATIVA DSA" Then

            notadsapdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO DEFRIBILLATORE" Then

            ' The filler's return value is stored in e, the handler's own event-args parameter.
            e = defrinautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO CARDIOLOGO" Then

            e = cardionautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "DOMANDA PER MOTORIZZAZIONE" Then
            ' A TipTap value of "SICILIA" selects the template with the "sic" suffix.
            If TipTap = "SICILIA" Then
                e = domanautmctc(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "sic.pdf", "VUOTO", formCallante)

            Else

                e = domanautmctc(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)
            End If
        End If
        If EleDocumenti.SelectedItem.ToString = "DISPONIBILITA' ESAMI" Then

            e = dispesami(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If

        If EleDocumenti.SelectedItem.ToString = "DOMANDA X CAPITANERIA - 'MODULO UNICO'" Then
            e = domanautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "DICHIARAZIONE DOMICILIO (SE DIVERSO DA RESIDENZA)" Then
            e = domicnaut(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO ANAMNESTICO" Then

            e = anamnautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO MEDICO" Then

            e = cmnautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If
        If EleDocumenti.SelectedItem.ToString = "PORTO D'ARMI - CERTIFICATO ANAMNESTICO" Then

            e = anamnARMI(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "VUOTO", formCallante)

        End If

    End Sub

    Private Sub eledocumentipdf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eledocumentipdf.SelectedIndexChanged
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
    End Sub

    Private Sub tipBollettino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tipBollettino.SelectedIndexChanged

        ' When the item contains neither "DUE" nor "TRE", mSup and mSin keep their current values.
        ' The cached fields come from btnSalvaMarg within this class.
        If InStr(tipBollettino.SelectedItem, "DUE") <> 0 Then
            mSup.Value = Supccp2
            mSin.Value = Sinccp2
        End If
        If InStr(tipBollettino.SelectedItem, "TRE") <> 0 Then
            mSup.Value = Supccp3
            mSin.Value = Sinccp3
        End If

    End Sub

    Private Sub nccp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nccp.KeyPress, ImpEuro.KeyPress, ImpCentesimi.KeyPress
        ' Only digits and backspace (character code 8) reach the three fields; every other key
        ' press is marked handled and dropped.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

    Private Sub EleDocumenti_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles EleDocumenti.Invalidated
    End Sub

    ''' <summary>
    ''' Each time this form is activated, every open form is restored to normal size and made
    ''' visible.
    ''' </summary>
    Private Sub Stampe_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated


        ' Any error while walking the open forms is shown in a message box instead of being
        ' raised.
        On Error GoTo hand
        Dim fd As System.Windows.Forms.Form
        For Each fd In Application.OpenForms
            fd.WindowState = System.Windows.Forms.FormWindowState.Normal
            fd.Visible = True
        Next
        Exit Sub
hand:
        MsgBox(Err.Description)

    End Sub

    Private Sub mSup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mSup.LostFocus
    End Sub


    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
    End Sub

    ''' <summary>
    ''' Margins are saved to configST.ini with keys nValSup and nValSin. The section is "90014028"
    ''' when the document title contains "4028"; otherwise it is "ccp2" or "ccp3" by slip type. The
    ''' cached fields are updated too, so the next tipBollettino change shows the new values.
    ''' </summary>
    Private Sub btnSalvaMarg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvaMarg.Click
        Dim FINCONF As String = posizione2 & "\configST.ini"
        If InStr(EleDocumenti.SelectedItem, "4028") <> 0 Then
            IniWrite(FINCONF, "90014028", "nValSup", mSup.Value.ToString, False)
            IniWrite(FINCONF, "90014028", "nValSin", mSin.Value.ToString, False)
            ' CInt rounds half to even, so a value of 12.5 caches as 12 and 13.5 as 14. The ini
            ' file, however, keeps the unrounded text written above.
            Sup4028 = CInt(mSup.Value)
            Sin4028 = CInt(mSin.Value)

        Else
            ' If the slip type contains neither word, nothing is written and the cache is left
            ' unchanged.
            If InStr(tipBollettino.SelectedItem, "DUE") <> 0 Then
                IniWrite(FINCONF, "ccp2", "nValSup", mSup.Value.ToString, False)
                IniWrite(FINCONF, "ccp2", "nValSin", mSin.Value.ToString, False)
                Supccp2 = CInt(mSup.Value)
                Sinccp2 = CInt(mSin.Value)
            End If
            If InStr(tipBollettino.SelectedItem, "TRE") <> 0 Then
                IniWrite(FINCONF, "ccp3", "nValSup", mSup.Value.ToString, False)
                IniWrite(FINCONF, "ccp3", "nValSin", mSin.Value.ToString, False)
                Supccp3 = CInt(mSup.Value)
                Sinccp3 = CInt(mSin.Value)
            End If
        End If


    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
    End Sub

    Private Sub mSup_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mSup.ValueChanged
    End Sub

    Private Sub groupbollettino_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The dialog's printer settings are copied to the document before printing, so the printer the
    ''' user chose is used.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If finestrastampa.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub


    Private Sub stafirma_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stafirma.CheckedChanged


        ' pict1 is shown exactly while stafirma is checked.
        If stafirma.Checked = True Then
            pict1.Visible = True

        Else
            pict1.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' pictAuten mirrors staautentica, which also chooses the "si" certificate template.
    ''' </summary>
    Private Sub staautentica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles staautentica.CheckedChanged
        If staautentica.Checked = True Then
            pictAuten.Visible = True

        Else
            pictAuten.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' pictcurante mirrors nostamcurante.
    ''' </summary>
    Private Sub nostamcurante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nostamcurante.CheckedChanged
        If nostamcurante.Checked = True Then
            pictcurante.Visible = True

        Else
            pictcurante.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Clicking the picture flips staautentica. That fires its CheckedChanged handler, so
    ''' unchecking from here also hides pictAuten.
    ''' </summary>
    Private Sub pictAuten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictAuten.Click
        If staautentica.Checked = True Then
            staautentica.Checked = False
        Else
            staautentica.Checked = True
        End If
    End Sub


#End Region

End Class
