' Handles the Stampe form's print button. It turns the document chosen in EleDocumenti into a call
' on stampepdf, passing a .pdf path under posizione2 & "\pdf\" and the calling form formCallante,
' whose controls hold the data and pick the template variant. The file name is either a fixed
' literal or the eledocumentipdf item at the same index as the selection, so the two lists must
' stay aligned item for item. The handler is a flat run of independent If tests on the exact item
' text, not an ElseIf chain, so a new label needs its own test. A final block handles another
' group of labels and runs only when the mapped name is not blank and the file exists. Template
' variants are picked by suffixes and prefixes (FG, ES, sic, si, ds/di/us/ui) taken from caller
' state: the pref cell in frmmenu.dautoscuole, azione text, tipTap, checkboxes and the caller's
' form name.
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Drawing.Printing
Partial Public Class Stampe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every branch compares EleDocumenti.SelectedItem.ToString with a literal, so each label below
    ''' must match the list text exactly, including spacing, apostrophes and case. Labels that match
    ''' no test print nothing and show no message.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles StaDocPdf.Click
        ' The guard for accompanied-driving documents: InStr returns the 1-based position of
        ' "ACCOMPAGNATA", or 0 when it is absent. A nonzero result counts as True in the And, so
        ' any label containing that word is refused unless the caller's form name, uppercased, is
        ' "ISCRGUIACC". Because And does not short-circuit, both sides are always evaluated.
        If formCallante.name.ToString.ToUpper <> "ISCRGUIACC" And InStr(EleDocumenti.SelectedItem, "ACCOMPAGNATA") Then
            MsgBox("Impossibile stampare il modulo selezionato, 'TIPO ISCRIZIONE' incongruente.")
            Exit Sub
        End If
        ' The plain front page has two templates: fronteeasyFG.pdf with the "FG" argument, or
        ' fronteeasy.pdf with an empty one.
        If EleDocumenti.SelectedItem.ToString = "FRONTESPIZIO PER MODELLO TT2112 'SEMPLICE'" Then
            ' Index 0 of codautos is skipped, and combo index i reads row i-1 of
            ' frmmenu.dautoscuole. For example, SelectedIndex 3 reads the "pref" cell of row 2,
            ' and index 0 falls to the default template.
            If formCallante.codautos.SelectedIndex > 0 Then
                If frmmenu.dautoscuole.Item("pref", formCallante.codautos.SelectedIndex - 1).Value.ToString = "FG" Then
                    stampepdf.frontett2112(posizione2 & "\pdf\fronteeasyFG.pdf", "FG", "", formCallante)
                Else
                    stampepdf.frontett2112(posizione2 & "\pdf\fronteeasy.pdf", "", "", formCallante)
                End If
            Else
                stampepdf.frontett2112(posizione2 & "\pdf\fronteeasy.pdf", "", "", formCallante)
            End If
        End If
        ' The informative front page depends on azione.text. "PATENTE" or "RINNOVO" use
        ' frontepraticadup.pdf and pass the selected TIPOISCR item. "ESAME" uses
        ' frontepraticacons.pdf. Any other azione value prints nothing for this label.
        If EleDocumenti.SelectedItem.ToString = "FRONTESPIZIO PER MODELLO TT2112 'INFORMATIVO'" Then
            If formCallante.azione.text = "PATENTE" Or formCallante.azione.text = "RINNOVO" Then
                stampepdf.frontett2112inf(posizione2 & "\pdf\frontepraticadup.pdf", formCallante.TIPOISCR.SelectedItem, "", formCallante)
            End If
            If formCallante.azione.text = "ESAME" Then
                stampepdf.frontett2112inf(posizione2 & "\pdf\frontepraticacons.pdf", "", "", formCallante)
            End If
        End If
        ' The same tt2112pdf call is used with either TT2112ES.pdf, when azione is "ESAME", or
        ' TT2112.pdf. The caller's firma, the literal "GARBETO" and the stafirma value are passed
        ' unchanged.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112" Then
            If formCallante.azione.text = "ESAME" Then
                stampepdf.tt2112pdf(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112ES.pdf", stafirma, "", formCallante)
            Else
                stampepdf.tt2112pdf(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112.pdf", stafirma, "", formCallante)
            End If
        End If
        ' The A3 version picks its template with the same codautos/pref rule as the plain front
        ' page. The True/False argument tells tt2112pdfA3FR whether the FG variant was chosen.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112 FORMATO A3" Then
            If formCallante.codautos.SelectedIndex > 0 Then
                If frmmenu.dautoscuole.Item("pref", formCallante.codautos.SelectedIndex - 1).Value.ToString = "FG" Then
                    stampepdf.tt2112pdfA3FR(posizione2 & "\pdf\TT2112A3FRFG.pdf", True, "DATI", formCallante)
                Else
                    stampepdf.tt2112pdfA3FR(posizione2 & "\pdf\TT2112A3FR.pdf", False, "DATI", formCallante)
                End If
            Else
                stampepdf.tt2112pdfA3FR(posizione2 & "\pdf\TT2112A3FR.pdf", False, "DATI", formCallante)
            End If
            ' With singolo2112 ticked, a second call prints TT2112singolo.pdf after the A3 one.
            ' Both outputs come from one click.
            If singolo2112.Checked Then
                stampepdf.tt2112pdfsingola(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112singolo.pdf", stafirma, "", formCallante)
            End If
        End If
        ' The path comes from the parallel list: if eledocumentipdf holds name N at the selected
        ' index, the file is posizione2 & "\pdf\N.pdf". The same pattern is used by most
        ' single-line branches below.
        If EleDocumenti.SelectedItem.ToString = "RICEVUTA PRENOTAZIONE ESPERIMENTO GUIDA" Then stampepdf.PERMESPE(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        ' This branch passes formCallante.filefirma.Text as its first argument, where the other
        ' TT2112/TT746 calls pass formCallante.firma. With singolo746c ticked, it also calls
        ' tt746Cpdfsingola on TT746csingoli.pdf.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC) FORMATO A3" Then
            stampepdf.tt746cpdfA3(formCallante.filefirma.Text, "GARBETO", posizione2 & "\pdf\TT746CA3.pdf", stafirma, "DATI", formCallante)
            If singolo746c.Checked Then
                stampepdf.tt746Cpdfsingola(formCallante.firma, posizione2 & "\pdf\TT746csingoli.pdf", "DATI", formCallante)
            End If
        End If
        ' These single-line branches store the stampepdf result in the handler's e parameter.
        ' Nothing later in the handler reads e.
        If EleDocumenti.SelectedItem.ToString = "DICHIARAZIONE DOMICILIO (SE DIVERSO DA RESIDENZA)" Then e = stampepdf.domicnaut(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "DISPONIBILITA' ESAMI" Then e = stampepdf.dispesami(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "DOMANDA PER MOTORIZZAZIONE" Then
            ' When tipTap is "SICILIA", "sic" goes before the extension, so a mapped name N
            ' becomes Nsic.pdf instead of N.pdf.
            If tipTap = "SICILIA" Then
                e = stampepdf.domanautmctc(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "sic.pdf", "DATI", formCallante)
            Else
                e = stampepdf.domanautmctc(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
            End If
        End If
        If EleDocumenti.SelectedItem.ToString = "DOMANDA X CAPITANERIA - 'MODULO UNICO'" Then e = stampepdf.domanautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO ANAMNESTICO" Then e = stampepdf.anamnautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO CARDIOLOGO" Then e = stampepdf.cardionautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO DEFRIBILLATORE" Then e = stampepdf.defrinautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - QUESTIONARIO SONNOLENZA" Then e = stampepdf.sonnonautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "PORTO D'ARMI - CERTIFICATO ANAMNESTICO" Then e = stampepdf.anamnARMI(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        ' The "SOLO DATI PER PRESTAMPATI" variant reuses the TT2112.pdf path of the normal model
        ' but calls tt2112pdfOLD with "DATI".
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT2112 SOLO DATI PER PRESTAMPATI" Then stampepdf.tt2112pdfOLD(formCallante.firma, "GARBETO", posizione2 & "\pdf\TT2112.pdf", stafirma, "DATI", formCallante)
        If EleDocumenti.SelectedItem.ToString = "NAUTICA - CERTIFICATO MEDICO" Then e = stampepdf.cmnautica(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)


        ' "MODELLO TT746 'ALTRA RICHIESTA'" and "MODELLO TT746" make the same tt746pdf call with
        ' the same arguments. A change to one branch needs matching thought for the other.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746 'ALTRA RICHIESTA'" Then
            stampepdf.tt746pdf(formCallante.firma, posizione2 & "\pdf\tt746.pdf", "DATI", formCallante)
        End If
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746" Then
            stampepdf.tt746pdf(formCallante.firma, posizione2 & "\pdf\tt746.pdf", "DATI", formCallante)
        End If
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC)" Then
            stampepdf.tt746Cpdf(formCallante.firma, posizione2 & "\pdf\tt746C.pdf", "DATI", formCallante)
        End If
        ' The pre-printed-form variant of TT746C calls tt746Cpdfsingola on the fixed file
        ' VUOTO.pdf instead of a name from eledocumentipdf.
        If EleDocumenti.SelectedItem.ToString = "MODELLO TT746C (CAP E CQC) SOLO DATI PER PRESTAMPATI" Then
            stampepdf.tt746Cpdfsingola(formCallante.firma, posizione2 & "\pdf\VUOTO.pdf", "DATI", formCallante)
        End If
        If EleDocumenti.SelectedItem.ToString = "FAC-SIMILE FOGLIO ROSA" Then
            stampepdf.creafogliorosa(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
        End If
        If EleDocumenti.SelectedItem.ToString = "TESSERA CODICE FISCALE" Then
            stampepdf.stampaCF(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
        End If
        If EleDocumenti.SelectedItem.ToString = "ACCETTAZIONE TARIFFARIO" Then
            stampepdf.tariffepdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        End If

        If EleDocumenti.SelectedItem.ToString = "NOTA INFORMATIVA DSA" Then
            stampepdf.notadsapdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        End If

        ' The contract has an "ES" variant (NES.pdf for mapped name N) used when the caller form
        ' is ISCRESAME or ISCRCORSO. Every other caller gets N.pdf.
        If EleDocumenti.SelectedItem.ToString = "CONTRATTO" Then
            If formCallante.name.ToString.ToUpper = "ISCRESAME" Or formCallante.name.ToString.ToUpper = "ISCRCORSO" Then
                stampepdf.contrattopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "ES.pdf", "DATI", formCallante)
            Else
                stampepdf.contrattopdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
            End If
        End If
        If EleDocumenti.SelectedItem.ToString = "INFORMATIVA PRIVACY" Then
            stampepdf.privacypdf(posizione2 & "\pdf\" & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "DATI", formCallante)
        End If
        ' The medical certificate builds a file prefix and five text fragments from caller fields.
        ' It then passes them, with a final False, to certmedicopdf.
        If EleDocumenti.SelectedItem.ToString = "CERTIFICATO MEDICO PER RILASCIO O DUPLICATO PATENTE" Then
            ' The two-letter prefix: "d" when SESSO is "DONNA", otherwise "u". Then "s" when
            ' STAEST has an index above 0, otherwise "i". For example, a woman with STAEST index 0
            ' gets "di", and a man with index 2 gets "us". Any SESSO value other than "DONNA",
            ' including none, counts as "u".
            Dim sda As String = ""
            If formCallante.SESSO.SelectedItem = "DONNA" Then
                If formCallante.STAEST.SelectedIndex > 0 Then
                    sda = "ds"
                Else
                    sda = "di"
                End If
            Else
                If formCallante.STAEST.SelectedIndex > 0 Then
                    sda = "us"
                Else
                    sda = "ui"
                End If
            End If
            ' The fragments start as a single space, not an empty string, so a part never set
            ' below still reaches certmedicopdf as " ". tipoiscr keeps the raw selection and
            ' drives the keyword overrides further down.
            Dim tipoiscr As String = formCallante.tipoiscr.selecteditem
            Dim tipoiscra As String = " "
            Dim tipoiscrb As String = " "
            Dim tipoiscrc As String = " "
            Dim tipoiscrd As String = " "
            Dim tipoiscre As String = " "
            ' An exam caller starts from "il CONSEGUIMENTO". Any other caller starts from "il
            ' DUPLICATO" with the abilitazioni wording in tipoiscre. Only the exam path sets
            ' tipoiscrc.
            If formCallante.name.ToString.ToUpper = "ISCRESAME" Then
                tipoiscra = "il CONSEGUIMENTO"
                ' A "K" anywhere in the requested patrich selects the Certificato di Abilitazione
                ' Professionale wording. Without it, the category wording is used.
                If InStr(formCallante.patrich.selecteditem, "K") = 0 Then
                    tipoiscrc = "della patente di guida di categoria :"
                Else
                    tipoiscrc = "del Certificato di  Abilitazione Professionale : "
                End If
                ' A non-blank abirich wins for tipoiscrd. Otherwise patrich itself is used, but
                ' only when it contains "K", so a plain category request with empty abirich leaves
                ' tipoiscrd as " ".
                If formCallante.abirich.TEXT.trim <> "" Then
                    tipoiscrd = formCallante.abirich.Text
                Else
                    If InStr(formCallante.patrich.selecteditem, "K") <> 0 Then
                        tipoiscrd = formCallante.patrich.selecteditem
                    End If
                End If
            Else
                tipoiscra = "il DUPLICATO"
                tipoiscre = "della patente di guida con abilitazioni :"
            End If
            ' The keyword tests run in order and each overwrites tipoiscra, b, d and e, so the
            ' last matching keyword wins. For example, a type containing both "DUPLICATO" and
            ' "CONFERMA" ends as "il RINNOVO". tipoiscrc is never touched here and keeps whatever
            ' the exam branch set. InStr returns 0 for a missing selection, so no override applies
            ' then.
            If InStr(tipoiscr, "DETERIORAMENTO") Or InStr(tipoiscr, "DUPLICATO") Or InStr(tipoiscr, "SMARRIMENTO") Then
                tipoiscra = "il DUPLICATO"
                tipoiscrb = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & "certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
                tipoiscrd = formCallante.abiposs.Text
                tipoiscre = "della patente di guida con abilitazioni :"
            End If
            ' Reclassification differs from the duplicate case only in its opening words and in
            ' the "alle abilitazioni" phrasing. It takes the abilities from abiposs.
            If InStr(tipoiscr, "RICLASSIFICAZIONE") Then
                tipoiscra = "la RICLASSIFICAZIONE"
                tipoiscrb = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & "certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
                tipoiscrd = formCallante.abiposs.Text
                tipoiscre = "della patente di guida alle abilitazioni :"
            End If
            ' Military and foreign conversions take the abilities from AbiRich, the requested
            ' ones. Duplicate, reclassification and renewal use abiposs, the held ones.
            If InStr(tipoiscr, "MILITARE") Then
                tipoiscra = "la CONVERS. MILITARE"
                tipoiscrb = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & "certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
                tipoiscrd = formCallante.AbiRich.Text
                tipoiscre = "della patente di guida con abilitazioni :"
            End If
            If InStr(tipoiscr, "ESTERA") Then
                tipoiscra = "la CONVERS. ESTERA"
                tipoiscrb = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & "certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
                tipoiscrd = formCallante.AbiRich.Text
                tipoiscre = "della patente di guida con abilitazioni :"
            End If
            If InStr(tipoiscr, "CONFERMA") Then
                tipoiscra = "il RINNOVO"
                tipoiscrb = "Vista la dichiarazione anamnestica negativa per patologie invalidanti per la guida sottoscritta dall'interessato in presenza del medico" & vbLf & "certificatore ai sensi della circ. Prot. N. B5664/60D3 del 18 Luglio 1995 del Ministero dei Trasporti."
                tipoiscrd = formCallante.abiposs.Text
                tipoiscre = "della patente di guida con abilitazioni :"
            End If
            ' When staautentica is ticked, the "si" variant of the template is used. For example,
            ' a woman with STAEST index 0 and mapped name N gets diNsi.pdf instead of diN.pdf.
            If staautentica.Checked Then
                stampepdf.certmedicopdf(posizione2 & "\pdf\" & sda & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & "si.pdf", tipoiscra, tipoiscrb, tipoiscrc, tipoiscrd, tipoiscre, formCallante, False)
            Else
                stampepdf.certmedicopdf(posizione2 & "\pdf\" & sda & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", tipoiscra, tipoiscrb, tipoiscrc, tipoiscrd, tipoiscre, formCallante, False)
            End If
        End If
        ' This block runs for any selection, including ones already handled above. Labels printed
        ' earlier do not match any test inside it, so they get no second print.
        Dim sx As String = ""
        ' An empty or whitespace-only eledocumentipdf entry skips the whole block. The file check
        ' and every call below are then bypassed.
        If Trim(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString) <> "" Then
            If formCallante.SESSO.SelectedItem = "DONNA" Then
                If formCallante.STAEST.SelectedIndex > 0 Then
                    sx = "ds"
                Else
                    sx = "di"
                End If
            Else
                If formCallante.STAEST.SelectedIndex > 0 Then
                    sx = "us"
                Else
                    sx = "ui"
                End If
            End If
            ' Names containing "sonnolenza" or "istguiacc" have a single template without a
            ' sex/state prefix, so sx is cleared. The path becomes posizione2 & "\pdf\" & N &
            ' ".pdf".
            If InStr(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString, "sonnolenza") Or InStr(eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString, "istguiacc") Then
                sx = ""
            End If
            ' All calls below need the prefixed template to exist on disk. If it is missing,
            ' nothing is printed and no message is shown.
            If FileExist(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf") Then
                If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO NUOVO CONSEGUIMENTO" Then
                    stampepdf.anamnesticonuovopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO PER DUPLICATI PATENTE" Then
                    stampepdf.anamnesticoduplicatopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "CERTIFICATO ANAMNESTICO PER CONFERMA VALIDITA'" Then
                    stampepdf.anamnesticorinnovopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                ' Both COVID-19 labels call covidpdf. They differ only in the template file that
                ' eledocumentipdf maps each label to.
                If EleDocumenti.SelectedItem.ToString = "AUTODICHIARAZIONE SANITARIA COVID-19" Then
                    stampepdf.covidpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "AUTODICHIARAZIONE COVID-19 (GENERICA)" Then
                    stampepdf.covidpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "PERMESSO PROVVISORIO DI GUIDA RINNOVO PATENTE" Then
                    stampepdf.provvrinnovopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "QUESTIONARIO SU SONNOLENZA DIURNA" Then
                    stampepdf.SONNOLENZAPDF(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                ' These declaration labels share dichiarazionepdf. The second argument names the
                ' variant ("nascita", "residenza", "residenzaecittadinanza",
                ' "residenzaecittadinanzaminori", "cittadinanza", "codfisc"), and the third is
                ' always empty.
                If EleDocumenti.SelectedItem.ToString = "DATA E LUOGO DI NASCITA" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "nascita", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RESIDENZA" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "residenza", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RESIDENZA E CITTADINANZA" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "residenzaecittadinanza", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RESIDENZA E CITTADINANZA PER MINORI" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "residenzaecittadinanzaminori", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "CITTADINANZA" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "cittadinanza", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "POSSESSO E NUMERO DI CODICE FISCALE" Then
                    stampepdf.dichiarazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", "codfisc", "", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "ISCRITTI RESIDENTI FUORI PROVINCIA" Then
                    stampepdf.fuoriprovpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "AUTENTICA FOTO  (PATENTE CQC)" Then
                    stampepdf.dichfotocqcpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "CORREZIONE DATI PATENTE (ALLINEAMENTO DATI RINNOVO)" Then
                    stampepdf.corrdatirinnovopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "POSSESSO PERMESSO DI SOGGIORNO" Then
                    stampepdf.soggiornopdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "DICHIARAZIONE LIBERA" Then
                    stampepdf.liberapdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "ASSENZA DI PROVVEDIMENTI SU PATENTE (CONVERSIONE ESTERA)" Then
                    stampepdf.dichconvesterapdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "SCELTA TIPO PATENTE A - CAMBIO AUTOMATICO/MECCANICO" Then
                    stampepdf.sceltapatapdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RICHIESTA LINGUA E SUPPORTO AUDIO ESAMI QUIZ INFORMATIZZATO" Then
                    stampepdf.audiolinguapdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "PERMESSO PROVVISORIO DI GUIDA ATTESA VISITA COMM. MEDICA" Then
                    stampepdf.permcmpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RICHIESTA PER SOTTOPORSI A REVISIONE PATENTE" Then
                    stampepdf.domrevispdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "DOMANDA PER INFORMAZIONI/VARIAZIONI PRATICHE" Then
                    stampepdf.richvariazionepdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                ' The accompanied-driving request reaches this point only past the guard at the
                ' top, which needs an ISCRGUIACC caller for any label containing "ACCOMPAGNATA".
                ' It also uses an unprefixed path when its mapped name contains "istguiacc".
                If EleDocumenti.SelectedItem.ToString = "MODULI E ISTANZA PER GUIDA ACCOMPAGNATA" Then
                    stampepdf.istguiaccpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "RICHIESTA PERMESSO INTERNAZIONE DI GUIDA" Then
                    stampepdf.istpermint(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
                If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO GUIDE CERTIFICATE" Then
                    stampepdf.attguicertpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If

                If EleDocumenti.SelectedItem.ToString = "ATTESTATO CORSO GUIDA ACCOMPAGNATA" Then
                    stampepdf.attguiaccpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If

                ' This is the last test in the block. A new label that needs the sex/state prefix
                ' and the file check is added inside this If, and labels with their own path rules
                ' go in the upper section.
                If EleDocumenti.SelectedItem.ToString = "ATTESTATO RECUPERO PUNTI" Then
                    stampepdf.attrecpunpdf(posizione2 & "\pdf\" & sx & eledocumentipdf.Items(EleDocumenti.SelectedIndex).ToString & ".pdf", formCallante)
                End If
            End If
        End If
    End Sub

End Class
