' Edits lessons, requests or prints the driving-lesson attendance certificate, and prints the
' lesson grids for the enrolled candidate shown on this form. All printing goes through one
' PrintDocument, documentodastampare, and its PrintPage handler reads the form-level field scelta
' to pick the layout, so each print button must set scelta before calling Print. The school row
' index autoscuolaindex, where 99 means the school code is not in the archive, gates the edit and
' certificate paths. It also selects the credentials and letterhead data from frmmenu.dAutoscuole.
' Remote replies go to LeggiWsGO only when they contain a SOAP envelope; any other reply text is
' shown in msgeca.
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the selected eleGuide row into the GroupGuide edit panel and opens it. The checks run
    ''' in this order: the edit permission, then the ownership of the row. The panel fields are
    ''' reset and the category list is rebuilt between these two checks, so a refused ownership
    ''' check still leaves them cleared.
    ''' </summary>
    Private Sub btnModOspite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMod.Click
        ' The handler does nothing unless the current row has a date cell value.
        If Not IsNothing(eleGuide.Item("eledata", eleGuide.CurrentRow.Index).Value) Then

            ' An account with livcooper equal to 1 gets a warning and the panel is not opened.
            If livcooper = 1 Then
                Dim messaggio As String = "Non si dispone dell'autorizzazione per modificare le guide."
                Dim titolo As String = "Ge.C.A. Future - Sicurezza Account"
                Dim icona As MessageBoxIcon = MessageBoxIcon.Warning
                Dim pulsanti As MessageBoxButtons = MessageBoxButtons.OK
                MessageBox.Show(messaggio, titolo, pulsanti, icona)
                Exit Sub
            End If


            ' Clearing first keeps values from a previously edited row from carrying over when the
            ' new row lacks them. oraprima starts at "0".
            targagui.Text = ""
            cogistrgui.Text = ""
            nomistrgui.Text = ""
            oraprima.Text = "0"
            rigoattuale = eleGuide.CurrentRow.Index
            ' The item order is relied on below: index 0 is the placeholder, and indexes 1, 2 and
            ' 3 match the stored letters A, B and C.
            Modgui.Items.Clear()
            Modgui.Items.Add("****")
            Modgui.Items.Add("'A'    (GUIDA NOTTURNA)")
            Modgui.Items.Add("'B'    (GUIDA EXTRAURBANA)")
            Modgui.Items.Add("'C'    (GUIDA AUTOSTRADA)")
            Modgui.SelectedIndex = 0

            ' When the school is in the archive, the row's eleup value must equal the school's
            ' pref. Otherwise the edit is refused and only deletion is offered. With index 99 this
            ' check is skipped and any row can be edited.
            If Not autoscuolaindex = 99 Then
                If eleGuide.Item("eleup", eleGuide.CurrentRow.Index).Value <> frmmenu.dAutoscuole.Item("pref", autoscuolaindex).Value Then
                    MsgBox("Impossibile modificare la guida selezionata, in quanto registrata da un altra autoscuola. L'unica azione possibile è la cancellazione.")

                    Exit Sub

                End If

            End If

            If Not IsNothing(eleGuide.Item("eledata", eleGuide.CurrentRow.Index).Value) Then
                ' The date goes into the inner MyDate text box of datagui. CDate parses it with
                ' the current culture, and the "dddd" format gives the weekday name, which is
                ' uppercased in brackets. For a Monday under an Italian culture this is
                ' "(LUNEDÌ)".
                datagui.MyDate.Text = eleGuide.Item("eledata", eleGuide.CurrentRow.Index).Value
                labgiorno.Text = "(" & UCase(CDate(datagui.MyDate.Text).ToString("dddd")) & ")"
            End If

            ' Any letter other than A, B or C leaves the placeholder "****" selected.
            If eleGuide.Item("elelettera", eleGuide.CurrentRow.Index).Value.ToString = "A" Then
                Modgui.SelectedIndex = 1
            End If

            If eleGuide.Item("elelettera", eleGuide.CurrentRow.Index).Value.ToString = "B" Then
                Modgui.SelectedIndex = 2
            End If

            If eleGuide.Item("elelettera", eleGuide.CurrentRow.Index).Value.ToString = "C" Then
                Modgui.SelectedIndex = 3
            End If

            ' The category is shown but locked, so an edit cannot change it.
            Modgui.Enabled = False

            If Not IsNothing(eleGuide.Item("eleoraini", eleGuide.CurrentRow.Index).Value) Then
                oraigui.Text = eleGuide.Item("eleoraini", eleGuide.CurrentRow.Index).Value
            End If

            ' The trimmed duration maps "30" to index 1, "60" to 2, "90" to 3 and "120" to 4. Any
            ' other value keeps index 0. oraprima still receives the raw value, so "45" leaves
            ' index 0 but sets oraprima to "45".
            duratagui.SelectedIndex = 0
            If Not IsNothing(eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value) Then
                If Trim(eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value.ToString) = "30" Then
                    duratagui.SelectedIndex = 1
                End If

                If Trim(eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value.ToString) = "60" Then
                    duratagui.SelectedIndex = 2
                End If

                If Trim(eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value.ToString) = "90" Then
                    duratagui.SelectedIndex = 3
                End If

                If Trim(eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value.ToString) = "120" Then
                    duratagui.SelectedIndex = 4
                End If

                oraprima.Text = eleGuide.Item("eledurata", eleGuide.CurrentRow.Index).Value.ToString
            End If

            If Not IsNothing(eleGuide.Item("eletarga", eleGuide.CurrentRow.Index).Value) Then
                targagui.Text = eleGuide.Item("eletarga", eleGuide.CurrentRow.Index).Value
            End If

            If Not IsNothing(eleGuide.Item("elecognome", eleGuide.CurrentRow.Index).Value) Then
                cogistrgui.Text = eleGuide.Item("elecognome", eleGuide.CurrentRow.Index).Value
            End If

            If Not IsNothing(eleGuide.Item("elenome", eleGuide.CurrentRow.Index).Value) Then
                nomistrgui.Text = eleGuide.Item("elenome", eleGuide.CurrentRow.Index).Value
            End If

            ' When veicolo is checked and the row has no plate, the plate in Targa is used.
            If veicolo.Checked And targagui.Text.Trim() = "" Then
                targagui.Text = Targa.Text
            End If

            ' The instructor combo's item 0 has no row in eleIstrut, so the row index is
            ' SelectedIndex minus one: SelectedIndex 3 reads eleIstrut row 2. This default applies
            ' only when both name fields are blank.
            If istruttore.Checked And eleistruttori.SelectedIndex > 0 And cogistrgui.Text.Trim() = "" And nomistrgui.Text.Trim() = "" Then
                cogistrgui.Text = eleIstrut.Item("istrCognome", eleistruttori.SelectedIndex - 1).Value.ToString
                nomistrgui.Text = eleIstrut.Item("istrNome", eleistruttori.SelectedIndex - 1).Value.ToString
            End If

            ' The main panel stays disabled while the edit panel is open; its closing path must
            ' re-enable it.
            base.Enabled = False
            ' The shared GroupGuide panel is retitled for editing, raised above other controls,
            ' and focus is put on the date.
            GroupGuide.Text = " Modifica Dati Guida "
            GroupGuide.BringToFront()
            GroupGuide.Visible = True
            datagui.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Produces the attendance certificate in one of two ways. With optAttCed the certificate is
    ''' requested from the remote service. With optAttGarbeto it is drawn locally through the
    ''' "attestato" layout. Each option is tested independently.
    ''' </summary>
    Private Sub btnStamAtt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStamAtt.Click
        ' A school code and a matching archive row are both required, because the credentials and
        ' the letterhead come from that row.
        If Trim(lcodaut.Text) = "" Then
            MsgBox("'Codice Autoscuola' mancante.")
            Exit Sub
        End If

        If autoscuolaindex = 99 Then
            MsgBox("Il 'Codice Autoscuola' associato a questo iscritto non è presente nell'archivio di Ge.C.A.")
            Exit Sub
        End If

        If optAttCed.Checked = True Then

            ' Both the user name (usport) and the decoded password (pasportdec) must be present.
            ' Or evaluates both cells either way.
            If IsNothing(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value) Or IsNothing(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value) Then
                MsgBox("Impossibile procedere con l'invio. Per l'autoscuola di questo iscritto non risulta associato il 'Nome Utente' e/o la 'Password' per accedere ai servizi del C.E.D.")
                Exit Sub
            End If

            ' The surname and the pink-sheet number are the two values that identify the candidate
            ' in the request, so both must be non-blank.
            If Trim(lcognome.Text) = "" Then
                MsgBox("Il candidato è sprovvisto di cognome. Impossibile procedere. Impossibile inviare la richiesta al C.E.D.")
                Exit Sub
            End If

            If Trim(lstatino.Text) = "" Then
                MsgBox("Il candidato è sprovvisto del numero di Foglio Rosa. Impossibile inviare la richiesta al C.E.D.")
                Exit Sub
            End If


            Dim dati As String = ""
            Dim inpost As String = ""


            ' DoEvents lets the wait panel paint before the blocking web call holds the UI thread.
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()

            ' The request body is built by plain string concatenation against the endpoint path in
            ' intr. The trimmed pink-sheet number goes into marcaOperativa and the trimmed surname
            ' into cognome. Both are inserted as they are.
            Dim intr As String = "/services/stampaAttestatoEsercitazioniGuida"
            inpost = "<dtt:stampaAttestatoEsercitazioniGuidaRequest "
            inpost &= vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
            inpost &= vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
            inpost &= vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
            inpost &= vbLf & "<dtt:login>"
            inpost &= vbLf & "<dtt:codicePin></dtt:codicePin>"
            inpost &= vbLf & "</dtt:login>"
            inpost = inpost & vbLf & "<dtt:marcaOperativa>" & Trim(lstatino.Text) & "</dtt:marcaOperativa>"
            inpost = inpost & vbLf & "<dtt:cognome>" & Trim(lcognome.Text) & "</dtt:cognome>"
            inpost &= vbLf & "</dtt:stampaAttestatoEsercitazioniGuidaRequest>"
            ' inviows receives the path, the body and the school's trimmed credentials, and
            ' returns the reply text.
            dati = inviows(intr, inpost, Trim(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value), Trim(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value))
            ' A reply counts as valid when it is non-empty and contains "<SOAP-ENV:Envelope". A
            ' positive InStr position converts to True. LeggiWsGO is called in "STAMPA" mode with
            ' the response element name and the "pren:documento" element. Any other reply,
            ' including an empty one, is shown as it is in msgeca.
            If dati <> "" And InStr(dati, "<SOAP-ENV:Envelope") Then
                LeggiWsGO(dati, "STAMPA", "stampaAttestatoEsercitazioniGuidaResponse", "pren:documento")
            Else
                msgeca.avviso.Text = dati
                msgeca.ShowDialog()
            End If

            ' Here the wait panel is hidden only after the reply has been handled.
            attesa.Visible = False

        End If

        If optAttGarbeto.Checked = True Then

            ' scelta must be set before Print, because PrintPage chooses its layout from this
            ' value.
            scelta = "attestato"
            If finestrastampa.ShowDialog() = DialogResult.OK Then
                ' The chosen printer settings are copied to the document, and Print raises
                ' PrintPage once for each page.
                documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
                finestrastampa.Document = documentodastampare
                finestrastampa.Document.Print()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Draws one of three layouts, chosen by scelta: "griglia", "griglia2" or "attestato". Any
    ''' other value prints an empty page. Each branch creates its own fonts and pen and disposes
    ''' them before leaving.
    ''' </summary>
    Private Sub documentodastampare_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage

        If scelta = "griglia" Then

            ' The "griglia" layout prints a header of candidate data, then an image of the
            ' eleGuide grid, then a footnote.
            Dim fontstampa1 As New Font("Times New Roman", 10)
            Dim matita As Pen = New Pen(Color.Black, 0.5F)
            e.Graphics.DrawString("GRIGLIA GUIDE CERTIFICATE PRESENTI IN ARCHIVIO *", fontstampa1, Brushes.Black, 400, 50)


            e.Graphics.DrawString("COGNOME :   " & lcognome.Text & "             NOME :   " & lnome.Text, fontstampa1, Brushes.Black, 90, 90)
            e.Graphics.DrawString("FOGLIO ROSA N°  :   " & lstatino.Text & "     EMESSO IL  :   " & ldatastatino.Text, fontstampa1, Brushes.Black, 90, 115)
            e.Graphics.DrawString("AUTOSCUOLA :   " & lcodaut.Text & "     N° REGISTRO  :   " & lnreg.Text & "     DATA ISCRIZ. REGISTRO :   " & ldatareg.Text, fontstampa1, Brushes.Black, 90, 140)

            Dim colorbackswgui As Color
            Dim colorforeswgui As Color
            ' The selection colours are saved and then set to white on black, so the selected row
            ' prints like the others. They are restored right after the snapshot.
            colorbackswgui = eleGuide.RowsDefaultCellStyle.SelectionBackColor
            colorforeswgui = eleGuide.RowsDefaultCellStyle.SelectionForeColor

            eleGuide.RowsDefaultCellStyle.SelectionBackColor = Color.White
            eleGuide.RowsDefaultCellStyle.SelectionForeColor = Color.Black

            ' The bitmap captures the grid at its on-screen Width and Height and is drawn at
            ' 80,190 in page units, which by default are hundredths of an inch.
            Dim bitma1 As New Bitmap(eleGuide.Width, eleGuide.Height)
            eleGuide.DrawToBitmap(bitma1, New Rectangle(0, 0, eleGuide.Width, eleGuide.Height))
            e.Graphics.DrawImage(bitma1, 80, 190)
            bitma1.Dispose()

            eleGuide.RowsDefaultCellStyle.SelectionBackColor = colorbackswgui
            eleGuide.RowsDefaultCellStyle.SelectionForeColor = colorforeswgui


            ' The footnote sits at y 550. A grid image taller than 360 units, starting at 190,
            ' would overlap it.
            e.Graphics.DrawString("* Le guide in elenco sono registrate nell'archivio di Ge.C.A. e potrebbero non coincidere con quelle inviate al C.E.D., o potrebbero non essere state ancora inviate. ", fontstampa1, Brushes.Black, 80, 550)
            fontstampa1.Dispose()
            matita.Dispose()

            Exit Sub

        End If

        If scelta = "griglia2" Then

            ' The "griglia2" layout prints the same header-plus-snapshot layout for eleguideced,
            ' using the lCed labels for the candidate data.
            Dim fontstampa1 As New Font("Times New Roman", 10)
            Dim matita As Pen = New Pen(Color.Black, 0.5F)
            e.Graphics.DrawString("GRIGLIA GUIDE CERTIFICATE GIA' INVIATE AL C.E.D.", fontstampa1, Brushes.Black, 400, 50)


            e.Graphics.DrawString("NOMINATIVO CANDIDATO :   " & lCedNominativo.Text, fontstampa1, Brushes.Black, 90, 90)
            e.Graphics.DrawString("FOGLIO ROSA N°  :   " & lCedStatino.Text, fontstampa1, Brushes.Black, 90, 115)
            e.Graphics.DrawString("AUTOSCUOLA :   " & lcodaut.Text & "     N° REGISTRO  :   " & lCedNreg.Text, fontstampa1, Brushes.Black, 90, 140)

            Dim colorbackswgui As Color
            Dim colorforeswgui As Color
            colorbackswgui = eleguideced.RowsDefaultCellStyle.SelectionBackColor
            colorforeswgui = eleguideced.RowsDefaultCellStyle.SelectionForeColor

            eleguideced.RowsDefaultCellStyle.SelectionBackColor = Color.White
            eleguideced.RowsDefaultCellStyle.SelectionForeColor = Color.Black

            Dim bitma2 As New Bitmap(eleguideced.Width, eleguideced.Height)
            eleguideced.DrawToBitmap(bitma2, New Rectangle(0, 0, eleguideced.Width, eleguideced.Height))
            e.Graphics.DrawImage(bitma2, 80, 190)

            eleguideced.RowsDefaultCellStyle.SelectionBackColor = colorbackswgui
            eleguideced.RowsDefaultCellStyle.SelectionForeColor = colorforeswgui
            bitma2.Dispose()
            fontstampa1.Dispose()
            matita.Dispose()

            Exit Sub

        End If

        If scelta = "attestato" Then

            ' The "attestato" layout prints a fill-in certificate. It draws blank template lines,
            ' then overlays the candidate's data in bold at fixed coordinates that line up with
            ' those blanks.
            Dim fontstampa1 As New Font("Times New Roman", 7)
            Dim fontstampa2 As New Font("Times New Roman", 10)
            Dim fontstatistica As New Font("Times New Roman", 10, FontStyle.Bold)
            Dim fontstampa3 As New Font("Times New Roman", 8)
            Dim fontstampasmall As New Font("Times New Roman", 11)
            Dim fontestremis As New Font("Times New Roman", 9, FontStyle.Bold Or FontStyle.Underline)
            Dim fontstampasmallGr As New Font("Times New Roman", 11, FontStyle.Bold)
            Dim fontstampalegBDsmall As New Font("Times New Roman", 8, FontStyle.Bold)
            Dim fontstampalegBD As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
            Dim fontstampaGr As New Font("Times New Roman", 12, FontStyle.Bold)
            Dim matita As Pen = New Pen(Color.Black, 0.5F)

            ' The school letterhead is drawn at x 15, starting at y 25 and going down in 15-unit
            ' steps.
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", autoscuolaindex).Value, fontestremis, Brushes.Black, 15, 25)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", autoscuolaindex).Value, fontestremis, Brushes.Black, 15, 40)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", autoscuolaindex).Value & " " & frmmenu.dAutoscuole.Item("indi", autoscuolaindex).Value & " " & frmmenu.dAutoscuole.Item("ncivico", autoscuolaindex).Value, fontestremis, Brushes.Black, 15, 55)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", autoscuolaindex).Value & " - " & frmmenu.dAutoscuole.Item("citta", autoscuolaindex).Value & " (" & frmmenu.dAutoscuole.Item("prov", autoscuolaindex).Value & ")", fontestremis, Brushes.Black, 15, 70)
            e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", autoscuolaindex).Value, fontestremis, Brushes.Black, 15, 85)

            Dim StringFormat As StringFormat = New StringFormat()
            Dim Area As Rectangle = New Rectangle()
            ' Each title line is centred in a 755-wide band starting at x 15, and each line's band
            ' is 20 units below the previous one.
            Area = New Rectangle(15, 150, 755, 30)
            StringFormat.Alignment = StringAlignment.Center
            StringFormat.LineAlignment = StringAlignment.Center

            e.Graphics.DrawString("ATTESTATO DI FREQUENZA DELLE ESERCITAZIONI", fontstampasmallGr, Brushes.Black, Area, StringFormat)
            Area = New Rectangle(15, 170, 755, 30)
            e.Graphics.DrawString("DI GUIDA OBBLIGATORIE AI FINI DEL CONSEGUIMENTO DELLA", fontstampasmallGr, Brushes.Black, Area, StringFormat)
            Area = New Rectangle(15, 190, 755, 30)
            e.Graphics.DrawString("DELLA PATENTE DI GUIDA DI CATEGORIA B", fontstampasmallGr, Brushes.Black, Area, StringFormat)

            Area = New Rectangle(15, 210, 755, 30)
            e.Graphics.DrawString("(Art. 122, co. 5-bis, codice della strada ed art. 1, co. 6, DM 20/04/2012)", fontstampasmallGr, Brushes.Black, Area, StringFormat)


            Area = New Rectangle(15, 290, 755, 30)
            e.Graphics.DrawString("SI ATTESTA CHE", fontstampasmall, Brushes.Black, Area, StringFormat)

            ' lSesso "F" selects the feminine wording, and any other value selects the masculine
            ' one. When elestato has text, the birth line has no province box.
            If Me.lSesso.Text = "F" Then
                e.Graphics.DrawString("La Signora  ", fontstampa2, Brushes.Black, 35, 330)
                If Len(Trim(Me.elestato.Text)) <> 0 Then
                    e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", fontstampa2, Brushes.Black, 35, 370)
                Else
                    e.Graphics.DrawString("nata a _______________________________________________________________________ Prov. ( _____ ) il ____________", fontstampa2, Brushes.Black, 35, 370)
                End If

            Else
                e.Graphics.DrawString("Il Signor  ", fontstampa2, Brushes.Black, 35, 330)
                If Len(Trim(Me.elestato.Text)) <> 0 Then
                    e.Graphics.DrawString("nato a ____________________________________________________________________________________ il ____________", fontstampa2, Brushes.Black, 35, 370)
                Else
                    e.Graphics.DrawString("nato a _______________________________________________________________________ Prov. ( _____ ) il ____________", fontstampa2, Brushes.Black, 35, 370)
                End If
            End If

            ' If elestato has text, the birthplace is written as "locality (state)", or as the
            ' state alone, at x 91. Otherwise the city is written at x 91 and the province at x
            ' 625, inside the Prov. box.
            If Len(Trim(Me.elestato.Text)) <> 0 Then
                If Len(Trim(Me.elelocalitaest.Text)) <> 0 Then
                    e.Graphics.DrawString(Me.elelocalitaest.Text & " (" & elestato.Text & ")", fontstatistica, Brushes.Black, 91, 370)
                Else
                    e.Graphics.DrawString(Me.elestato.Text, fontstatistica, Brushes.Black, 91, 370)
                End If
            Else

                If Trim(Me.elecittan.Text) <> "" Then
                    e.Graphics.DrawString(Me.elecittan.Text, fontstatistica, Brushes.Black, 91, 370)
                End If

                If Trim(Me.eleprovn.Text) <> "" Then
                    e.Graphics.DrawString(Me.eleprovn.Text, fontstatistica, Brushes.Black, 625, 370)
                End If
            End If

            ' Underline for the name written at y 330.
            e.Graphics.DrawLine(matita, 120, 344, 760, 344)

            e.Graphics.DrawString("residente in _______________________________________________________________________________  prov. ( ______ )", fontstampa2, Brushes.Black, 35, 410)
            e.Graphics.DrawString("indirizzo ", fontstampa2, Brushes.Black, 35, 450)
            e.Graphics.DrawLine(matita, 91, 464, 760, 464)

            ' The origin is moved to (5,650) and rotated 270 degrees, so the footer text reads
            ' upward along the left margin. ResetTransform is needed so that later drawing is not
            ' rotated.
            e.Graphics.TranslateTransform(5, 650)
            e.Graphics.RotateTransform(270)
            e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontstampa1, Brushes.Black, 7, 7)
            e.Graphics.ResetTransform()

            ' These overlays depend on the template coordinates. For example, the birth date at x
            ' 695 fills the "il ____" blank on y 370. Moving a template string means moving its
            ' overlay as well.
            e.Graphics.DrawString(lcognome.Text & "  " & lnome.Text, fontstatistica, Brushes.Black, 123, 330)

            If Trim(Me.eledatan.Text) <> "" Then
                e.Graphics.DrawString(eledatan.Text, fontstatistica, Brushes.Black, 695, 370)
            End If

            If Trim(Me.elecittar.Text) <> "" Then
                e.Graphics.DrawString(elecittar.Text, fontstatistica, Brushes.Black, 110, 410)
            End If

            If Trim(Me.eleprovr.Text) <> "" Then
                e.Graphics.DrawString(eleprovr.Text, fontstatistica, Brushes.Black, 720, 410)
            End If

            e.Graphics.DrawString(eletopo.Text & "  " & eleindi.Text & "  " & elenciv.Text, fontstatistica, Brushes.Black, 100, 450)


            ' The register number at x 245 and the register date at x 360 fill the two blanks of
            ' this line.
            e.Graphics.DrawString("iscritto nel Registro Iscrizioni al N° ________  in data _____________ ha frequentato presso questa autoscuola le esercitazioni", fontstampa2, Brushes.Black, 35, 490)
            e.Graphics.DrawString(lnreg.Text, fontstatistica, Brushes.Black, 245, 490)
            e.Graphics.DrawString(ldatareg.Text, fontstatistica, Brushes.Black, 360, 490)
            e.Graphics.DrawString("di guida obbligatorie ai fini del conseguimento della patente di guida di categoria 'B', di cui all'art. 122 co. 5-bis C.d.S. e di cui ", fontstampa2, Brushes.Black, 35, 530)
            e.Graphics.DrawString("al Decreto del Ministero delle Infrastrutture e dei Trasporti del 20/04/2012.", fontstampa2, Brushes.Black, 35, 570)
            e.Graphics.DrawString("Luogo e data _________________________________", fontstampa2, Brushes.Black, 35, 680)
            e.Graphics.DrawString("Il titolare ovvero il responsabile didattico", fontstampa2, Brushes.Black, 472, 750)
            e.Graphics.DrawString("_____________________________________", fontstampa2, Brushes.Black, 455, 820)
            e.Graphics.DrawString("firma", fontstampa2, Brushes.Black, 570, 835)
            e.Graphics.DrawString("Timbro dell'autoscuola", fontstampa2, Brushes.Black, 515, 920)

            ' The certificate is always a single page.
            e.HasMorePages = False

            fontstampa1.Dispose()
            fontstampa2.Dispose()
            fontstatistica.Dispose()
            fontstampa3.Dispose()
            fontstampasmall.Dispose()
            fontestremis.Dispose()
            fontstampasmallGr.Dispose()
            fontstampalegBDsmall.Dispose()
            fontstampalegBD.Dispose()
            fontstampaGr.Dispose()
            matita.Dispose()

        End If

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elestato.Click

    End Sub

    ''' <summary>
    ''' Closes the panel and re-enables the main panel that was disabled while the panel was open.
    ''' </summary>
    Private Sub btnbackAtt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackAtt.Click
        GroupStaatt.Visible = False
        base.Enabled = True
    End Sub

    ''' <summary>
    ''' Prints the eleGuide grid in the "griglia" layout. Landscape is set on the document's default
    ''' page settings before Print and reset to False afterwards, so the next print, such as the
    ''' certificate, comes out in portrait.
    ''' </summary>
    Private Sub btnStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStampa.Click

        scelta = "griglia"
        If finestrastampa.ShowDialog() = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.DefaultPageSettings.Landscape = True
            finestrastampa.Document.Print()
            finestrastampa.Document.DefaultPageSettings.Landscape = False

        End If

    End Sub

    ''' <summary>
    ''' This sends the same request as the C.E.D. branch of btnStamAtt_Click. Of that branch's
    ''' checks it keeps only the archive check on the school code.
    ''' </summary>
    Private Sub btnattestato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnattestato.Click

        If autoscuolaindex = 99 Then
            MsgBox("Il 'Codice Autoscuola' associato a questo iscritto non è presente nell'archivio di Ge.C.A.")
            Exit Sub
        End If

        Dim dati As String = ""
        Dim inpost As String = ""


        ' The remote service is called without the credential, surname and pink-sheet checks made
        ' by the other path.
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        Dim intr As String = "/services/stampaAttestatoEsercitazioniGuida"
        inpost = "<dtt:stampaAttestatoEsercitazioniGuidaRequest "
        inpost &= vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        inpost &= vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        inpost &= vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
        inpost &= vbLf & "<dtt:login>"
        inpost &= vbLf & "<dtt:codicePin></dtt:codicePin>"
        inpost &= vbLf & "</dtt:login>"
        inpost = inpost & vbLf & "<dtt:marcaOperativa>" & Trim(lstatino.Text) & "</dtt:marcaOperativa>"
        inpost = inpost & vbLf & "<dtt:cognome>" & Trim(lcognome.Text) & "</dtt:cognome>"
        inpost &= vbLf & "</dtt:stampaAttestatoEsercitazioniGuidaRequest>"
        dati = inviows(intr, inpost, Trim(frmmenu.dAutoscuole.Item("usport", autoscuolaindex).Value), Trim(frmmenu.dAutoscuole.Item("pasportdec", autoscuolaindex).Value))
        ' Here the wait panel is hidden before the reply is examined, so it is already gone while
        ' msgeca or LeggiWsGO is showing.
        attesa.Visible = False

        If dati <> "" And InStr(dati, "<SOAP-ENV:Envelope") Then
            LeggiWsGO(dati, "STAMPA", "stampaAttestatoEsercitazioniGuidaResponse", "pren:documento")
        Else
            msgeca.avviso.Text = dati
            msgeca.ShowDialog()
        End If

    End Sub

    Private Sub msgesitoinvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msgesitoinvio.Click

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
