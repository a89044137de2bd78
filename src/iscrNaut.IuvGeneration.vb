' Builds, from the driving school and request motive chosen on this form, the list of fee entries
' that the satispay form offers, then opens that form as a modal dialog. The click handler first
' stops while either combo still sits on its first entry. It then appends rows in pairs to two
' satispay combos, readable tariff text in cbTrib and a short code in cbCodTribSING, so that a row
' index in one list matches the same index in the other. National entries come first; when tipTap
' names one of three regions, a regional header and that region's entries follow. Finally it
' passes the candidate code and the school index to the dialog and shows it.
Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    Structure abilitPat
        Dim codab As Integer
    End Structure

    Private Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        ' Index 0 counts as "nothing chosen", so the first row of codautos can never go forward;
        ' the motRich check below applies the same rule.
        If (codautos.SelectedIndex = 0) Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
            Exit Sub
        End If
        If (motRich.SelectedIndex = 0) Then
            MsgBox("Selezionare il 'MOTIVO RICHIESTA'")
            Exit Sub
        End If
        ' The header text and the placeholder code "****" are added together so both lists stay
        ' the same length. Every later Add to cbTrib is matched by exactly one Add to
        ' cbCodTribSING, so picking row i in one list points to the code at row i in the other.
        satispay.cbTrib.Items.Add("                TARIFFARIO NAZIONALE           ")
        satispay.cbCodTribSING.Items.Add("****")

        ' Only the branch whose text equals the selected motive runs. A motive other than these
        ' three leaves just the national header row in both lists.
        If (motRich.SelectedItem = "CONSEGUIMENTO") Then
            satispay.cbTrib.Items.Add("N160 - DIRITTI PER IL RILASCIO DELLO STAMPATO DI PATENTE NAUTICA")
            satispay.cbCodTribSING.Items.Add("N163")
            satispay.cbTrib.Items.Add("N161 - DIRITTI PER L'AMMISSIONE AGLI ESAMI PER IL CONSEGUIMENTO DELLA PATENTE NAUTICA (D.LGS. N.171/2005, ART. 64)")
            satispay.cbCodTribSING.Items.Add("N164")
            satispay.cbTrib.Items.Add("N162 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CATEGORIA A E C (CON DIRITTI STAMPATI E AMMISSIONE ESAMI)")
            satispay.cbCodTribSING.Items.Add("N165")
            satispay.cbTrib.Items.Add("N070 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CAT. A E C (RIPRESENTAZIONE)")
            satispay.cbCodTribSING.Items.Add("NN03")
            satispay.cbTrib.Items.Add("N069 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CATEGORIA A E C (SENZA DIRITTI STAMPATI E AMMISSIONE ESAMI)")
            satispay.cbCodTribSING.Items.Add("CX30")
            satispay.cbTrib.Items.Add("N030 - RILASCIO PATENTE NAUTICA PER CONVERSIONE SENZA ESAMI (SENZA DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("CX56")
            ' tipTap is compared with three fixed region names and can equal at most one of them,
            ' so at most one regional header is added. If it matches none, the lists hold only
            ' national entries.
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO BOLZANO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO TRENO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO SICILIA           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If

            ' The regional entries come after all three header checks, so each region's rows land
            ' directly under its own header. Example: with tipTap "TRENTO" under CONSEGUIMENTO,
            ' row 0 is the national header, rows 1–6 are the six national fees and row 7 is the
            ' Trento header with code "****". Rows 8–10 then pair T043, T048 and T029 with DX42,
            ' DX43 and DX30.
            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("T043 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CATEGORIA A E C")
                satispay.cbCodTribSING.Items.Add("DX42")
                satispay.cbTrib.Items.Add("T048 - ESAME PER IL CONSEGUIMENTO PATENTI NAUTICHE DA DIPORTO DI CATEGORIA A E C")
                satispay.cbCodTribSING.Items.Add("DX43")
                satispay.cbTrib.Items.Add("T029 - ESAME PER LA QUALIFICA DI AUTORIZZATO ED ALTRI TITOLI DELLA NAVIGAZIONE INTERNA")
                satispay.cbCodTribSING.Items.Add("DX30")
            End If
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("B070 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CAT. A E C (RIPRESENTAZIONE)")
                satispay.cbCodTribSING.Items.Add("BB70")
                satispay.cbTrib.Items.Add("B069 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CATEGORIA A E C (SENZA DIRITTI STAMPATI E AMMISSIONE ESAMI)")
                satispay.cbCodTribSING.Items.Add("CX30")
                satispay.cbTrib.Items.Add("B110 - INTEGRAZIONE COSTI PER ESAME PATENTE NAUTICA IN SEDE ESTERNA")
                satispay.cbCodTribSING.Items.Add("NX00")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("S132 - DIRITTI AMMISSIONE ESAMI PATENTE NAUTICA - ART. 64 DLGS 171/2005")
                satispay.cbCodTribSING.Items.Add("CX78 ")
                satispay.cbTrib.Items.Add("S070 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CAT. A E C (RIPRESENTAZIONE)")
                satispay.cbCodTribSING.Items.Add("NN03")
                satispay.cbTrib.Items.Add("S069 - ESAME PER IL CONSEGUIMENTO DI PATENTI NAUTICHE DI CATEGORIA A E C (SENZA DIRITTI STAMPATI E AMMISSIONE ESAMI)")
                satispay.cbCodTribSING.Items.Add("CX30")
                satispay.cbTrib.Items.Add("S030 - RILASCIO PATENTE NAUTICA PER CONVERSIONE SENZA ESAMI (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX56")
            End If
        End If
        ' Renewal uses the same layout as the branch above: three national entries, then the
        ' optional regional header and its entries, each text row paired with its code row.
        If (motRich.SelectedItem = "RINNOVO") Then
            satispay.cbTrib.Items.Add("N030 - CONVALIDA PATENTE NAUTICA CON SOSTITUZIONE MODELLO (SENZA DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("CX18 ")
            satispay.cbTrib.Items.Add("N019 - CONVALIDA PATENTE NAUTICA DA DIPORTO")
            satispay.cbCodTribSING.Items.Add("CX19 ")
            satispay.cbTrib.Items.Add("N163 - CONVALIDA PATENTE NAUTICA CON SOSTITUZIONE MODELLO (CON DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("N168")
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO BOLZANO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO TRENO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO SICILIA           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("N019 - CONVALIDA PATENTE NAUTICA DA DIPORTO")
                satispay.cbCodTribSING.Items.Add("DX04")
                satispay.cbTrib.Items.Add("T030 - CONVALIDA PATENTE NAUTICA DA DIPORTO CON SOSTITUZIONE MODELLO")
                satispay.cbCodTribSING.Items.Add("DX35")
            End If
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("B023 - CONVALIDA PATENTE NAUTICA CON SOSTITUZIONE MODELLO (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX18 ")
                satispay.cbTrib.Items.Add("N019 - CONVALIDA PATENTE NAUTICA DA DIPORTO")
                satispay.cbCodTribSING.Items.Add("CX19 ")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("S030 - CONVALIDA PATENTE NAUTICA CON SOSTITUZIONE MODELLO (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX18 ")
                satispay.cbTrib.Items.Add("S019 - CONVALIDA PATENTE NAUTICA DA DIPORTO")
                satispay.cbCodTribSING.Items.Add("CX19 ")
            End If
        End If
        ' Duplicate requests add five national entries before the regional part. The Trento block
        ' adds a single entry, while Bolzano and Sicilia add four and three.
        If (motRich.SelectedItem = "DUPLICATO") Then
            satispay.cbTrib.Items.Add("N164 - DUPLICATO PATENTE NAUTICA DETERIORATA O ILLEGGIBILE (CON DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("N169")
            satispay.cbTrib.Items.Add("N165 - DUPLICATO PATENTE NAUTICA PER SMARRIMENTO O PERDITA DI POSSESSO DELL'ORIGINALE (CON DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("N170")
            satispay.cbTrib.Items.Add("N036 - DUPLICATO PATENTE NAUTICA DETERIORATA O ILLEGGIBILE (SENZA DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("CX28")
            satispay.cbTrib.Items.Add("N052 - DUPLICATO PATENTE NAUTICA PER SMARRIMENTO O PERDITA DI POSSESSO DELL'ORIGINALE (SENZA DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("CX29")
            satispay.cbTrib.Items.Add("N030 - RILASCIO PATENTE NAUTICA PER CONVERSIONE SENZA ESAMI (SENZA DIRITTI STAMPATI)")
            satispay.cbCodTribSING.Items.Add("CX56")
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO BOLZANO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO TRENO           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("                TARIFFARIO SICILIA           ")
                satispay.cbCodTribSING.Items.Add("****")
            End If

            If (tipTap = "TRENTO") Then
                satispay.cbTrib.Items.Add("T066 - DUPLICATO PATENTE NAUTICA DA DIPORTO PER SMARRIMENTO")
                satispay.cbCodTribSING.Items.Add("DX08")

            End If
            If (tipTap = "BOLZANO") Then
                satispay.cbTrib.Items.Add("N019 - AGGIORNAMENTO PATENTE NAUTICA PER CAMBIO RESIDENZA")
                satispay.cbCodTribSING.Items.Add("CX07 ")
                satispay.cbTrib.Items.Add("B123 - DUPLICATO PATENTE NAUTICA DETERIORATA O ILLEGGIBILE (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX28")
                satispay.cbTrib.Items.Add("B124 - DUPLICATO PATENTE NAUTICA PER SMARRIMENTO O PERDITA DI POSSESSO DELL'ORIGINALE (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX29")
                satispay.cbTrib.Items.Add("B030 - RILASCIO PATENTE NAUTICA PER CONVERSIONE SENZA ESAMI (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX56")
            End If
            If (tipTap = "SICILIA") Then
                satispay.cbTrib.Items.Add("N036 - DUPLICATO PATENTE NAUTICA DETERIORATA O ILLEGGIBILE (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX28")
                satispay.cbTrib.Items.Add("N052 - DUPLICATO PATENTE NAUTICA PER SMARRIMENTO O PERDITA DI POSSESSO DELL'ORIGINALE (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX29")
                satispay.cbTrib.Items.Add("N030 - RILASCIO PATENTE NAUTICA PER CONVERSIONE SENZA ESAMI (SENZA DIRITTI STAMPATI)")
                satispay.cbCodTribSING.Items.Add("CX56")
            End If
        End If
        ' The candidate code reaches the dialog through the Tag of its codautos control. An empty
        ' box sends "0" instead, so the receiving form always finds a string there.
        If Not (codicecandidato.Text = "") Then
            satispay.codautos.Tag = codicecandidato.Text
        Else
            satispay.codautos.Tag = "0"
        End If

        ' The selected index is written, not the item text. Choosing the fourth school row puts
        ' "3" in txtAutoscuola through Visual Basic's implicit integer-to-string conversion.
        satispay.txtAutoscuola.Text = codautos.SelectedIndex
        ' The school combo on the dialog is disabled, so the school chosen on this form cannot be
        ' changed there.
        satispay.codautos.Enabled = False
        ' ShowDialog with Me as owner blocks this handler until the dialog closes. The list
        ' filling and the values set above must therefore all happen before this call for the
        ' dialog to show them.
        satispay.ShowDialog(Me)

    End Sub
End Class
