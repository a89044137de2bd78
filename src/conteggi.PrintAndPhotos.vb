' Renders a one-page printed summary of registration, service, C.Q.C. course and point-recovery
' counts, and shows the photo and signature of the candidate selected in either detail grid. The
' print handler reads only the Text of the form's labels, so those labels must be filled before
' the preview button hands the print document to the preview dialog. Both selection handlers
' assign a new command to the shared commgeca field and open their own connection from
' strMySqlConn. They also report failures through the msgeca dialog. Double-clicking the lTR total
' filters and sorts the shared Bs binding source, reorders the grid columns, fills the detail
' captions from the label's text and tag, and then calls contaconta.
Imports MySql.Data.MySqlClient

Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

#Region "STAMPA CONTEGGIO"

    ''' <summary>
    ''' Builds the whole page from the current Text of the form's labels, with no database access,
    ''' so the printout matches whatever the screen shows when printing or previewing starts. Every
    ''' position is a fixed coordinate on the page. Moving a column or row means changing its
    ''' divider line and each DrawString that sits against it.
    ''' </summary>
    Private Sub printDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles documentodastampare.PrintPage
        'dichiarazione delle variabili
        Dim fontPFNN As New Font("Times New Roman", 7)
        Dim fontPFN As New Font("Times New Roman", 9)
        Dim fontPF As New Font("Times New Roman", 12)
        Dim fontPGr As New Font("Times New Roman", 11, FontStyle.Bold)
        Dim fontPFNr As New Font("Times New Roman", 8, FontStyle.Bold)
        Dim fontInt As New Font("Times New Roman", 12, FontStyle.Underline Or FontStyle.Italic Or FontStyle.Bold)
        Dim fontPFGr As New Font("Times New Roman", 12, FontStyle.Bold)
        Dim BrushNero As Brush = Brushes.Black
        Dim pen As New Pen(Color.Black, 0.5F)
        ' The rectangle spans the full paper width, 25 units tall at y 30. Combined with the
        ' centred StringFormat, this centres the title horizontally and vertically inside that
        ' strip.
        Dim rectF As New Rectangle(0, 30, e.PageSettings.PaperSize.Width, 25)
        Dim strFormat As New StringFormat()
        Dim RectDes As New Rectangle


        strFormat.Alignment = StringAlignment.Center
        strFormat.LineAlignment = StringAlignment.Center

        'Here we draw the string of text
        e.Graphics.DrawString("CONTEGGIO ISCRIZIONI", fontInt, BrushNero, rectF, strFormat)
        e.Graphics.DrawString("Autoscuola : ", fontPF, BrushNero, 25, 70)
        e.Graphics.DrawString(lCodautos.Text, fontPGr, BrushNero, 120, 70)
        e.Graphics.DrawString("Periodo Valutato :  dal ", fontPF, BrushNero, 160, 70)
        e.Graphics.DrawString(lDataini.Text, fontPGr, BrushNero, 320, 70)
        e.Graphics.DrawString("al ", fontPF, BrushNero, 400, 70)
        e.Graphics.DrawString(lDatafin.Text, fontPGr, BrushNero, 420, 70)

        e.Graphics.DrawString("Per i 'Conseg. per Esame' vengono conteggiati :", fontPF, BrushNero, 25, 90)
        e.Graphics.DrawString(lcmbCausali.Text, fontPGr, BrushNero, 350, 90)

        ' The origin moves to (5, 650) and the drawing then rotates by 270 degrees. The footer
        ' line drawn at (7, 7) therefore runs upward along the left margin, starting near y 643.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)

        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fontPFNN, BrushNero, 7, 7)
        ' Without this reset, every table below would also be drawn rotated and shifted.
        e.Graphics.ResetTransform()
        'FINE CORDINATE INTESTAZIONE

        ' inizio TABELLA ISCRIZIONI
        RectDes = New Rectangle(25, 130, 745, 135)
        ' The registrations table spans x 25 to 770 and y 130 to 265. The header row sits at y
        ' 130, and the Int., Priv., Rev. and Totali rows sit at y 160, 190, 220 and 250, separated
        ' by the horizontal lines at 150, 175, 205 and 235.
        e.Graphics.DrawRectangle(pen, RectDes)

        e.Graphics.DrawString("Iscr.", fontPFNr, BrushNero, 25, 130)
        e.Graphics.DrawString("Int.", fontPFNr, BrushNero, 25, 160)
        e.Graphics.DrawLine(pen, 25, 175, 770, 175)


        e.Graphics.DrawString("Priv.", fontPFNr, BrushNero, 25, 190)
        e.Graphics.DrawLine(pen, 25, 205, 770, 205)


        e.Graphics.DrawString("Rev.", fontPFNr, BrushNero, 25, 220)
        e.Graphics.DrawLine(pen, 25, 235, 770, 235)

        e.Graphics.DrawString("Totali", fontPFNr, BrushNero, 25, 250)

        ' The parenthesised numbers arrive as part of the label text, for example "12(3)".
        ' lTR_DoubleClick splits the same format back into its two parts.
        e.Graphics.DrawString("Tra parentesi vengono indicati il numero di statini aggiuntivi compresi nel conteggio.", fontPFN, BrushNero, 25, 275)

        e.Graphics.DrawLine(pen, 25, 175, 770, 175)
        e.Graphics.DrawLine(pen, 25, 150, 770, 150)

        ' Each category column is about 51 units wide, for example 60, 111, 162 and so on. The
        ' header and the four values are drawn 2 units to the right of the column's divider.
        e.Graphics.DrawLine(pen, 60, 130, 60, 265)
        e.Graphics.DrawString("AM", fontPFNr, BrushNero, 62, 130)
        e.Graphics.DrawString(lAMI.Text.Trim, fontPFNr, BrushNero, 62, 160)
        e.Graphics.DrawString(lAMP.Text.Trim, fontPFNr, BrushNero, 62, 190)
        e.Graphics.DrawString(lAMR.Text.Trim, fontPFNr, BrushNero, 62, 220)
        e.Graphics.DrawString(lTAM.Text.Trim, fontPFNr, BrushNero, 62, 250)

        e.Graphics.DrawLine(pen, 111, 130, 113, 265)
        e.Graphics.DrawString("A1", fontPFNr, BrushNero, 113, 130)
        e.Graphics.DrawString(lA1I.Text.Trim, fontPFNr, BrushNero, 113, 160)
        e.Graphics.DrawString(lA1P.Text.Trim, fontPFNr, BrushNero, 113, 190)
        e.Graphics.DrawString(lA1R.Text.Trim, fontPFNr, BrushNero, 113, 220)
        e.Graphics.DrawString(lTA1.Text.Trim, fontPFNr, BrushNero, 113, 250)

        e.Graphics.DrawLine(pen, 162, 130, 162, 265)
        e.Graphics.DrawString("B1", fontPFNr, BrushNero, 164, 130)
        e.Graphics.DrawString(lB1I.Text.Trim, fontPFNr, BrushNero, 164, 160)
        e.Graphics.DrawString(lB1P.Text.Trim, fontPFNr, BrushNero, 164, 190)
        e.Graphics.DrawString(lB1R.Text.Trim, fontPFNr, BrushNero, 164, 220)
        e.Graphics.DrawString(lTB1.Text.Trim, fontPFNr, BrushNero, 164, 250)

        e.Graphics.DrawLine(pen, 213, 130, 213, 265)
        e.Graphics.DrawString("A2", fontPFNr, BrushNero, 215, 130)
        e.Graphics.DrawString(lA2I.Text.Trim, fontPFNr, BrushNero, 215, 160)
        e.Graphics.DrawString(lA2P.Text.Trim, fontPFNr, BrushNero, 215, 190)
        e.Graphics.DrawString(lA2R.Text.Trim, fontPFNr, BrushNero, 215, 220)
        e.Graphics.DrawString(lTA2.Text.Trim, fontPFNr, BrushNero, 215, 250)

        e.Graphics.DrawLine(pen, 264, 130, 264, 265)
        e.Graphics.DrawString("A", fontPFNr, BrushNero, 266, 130)
        e.Graphics.DrawString(lAI.Text.Trim, fontPFNr, BrushNero, 266, 160)
        e.Graphics.DrawString(lAP.Text.Trim, fontPFNr, BrushNero, 266, 190)
        e.Graphics.DrawString(lAR.Text.Trim, fontPFNr, BrushNero, 266, 220)
        e.Graphics.DrawString(lTA.Text.Trim, fontPFNr, BrushNero, 266, 250)

        e.Graphics.DrawLine(pen, 315, 130, 315, 265)
        e.Graphics.DrawString("Est A2", fontPFNr, BrushNero, 317, 130)
        e.Graphics.DrawString(lEA2I.Text.Trim, fontPFNr, BrushNero, 317, 160)
        ' Est A2 has no private or revision value on the form, so dashes fill those two cells. The
        ' same pattern is used for Est A and Est B, and for the private cell of E.
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 317, 190)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 317, 220)
        e.Graphics.DrawString(lTEA2.Text.Trim, fontPFNr, BrushNero, 317, 250)

        e.Graphics.DrawLine(pen, 366, 130, 366, 265)
        e.Graphics.DrawString("Est A", fontPFNr, BrushNero, 368, 130)
        e.Graphics.DrawString(lEAI.Text.Trim, fontPFNr, BrushNero, 368, 160)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 368, 190)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 368, 220)
        e.Graphics.DrawString(lTEA.Text.Trim, fontPFNr, BrushNero, 368, 250)

        e.Graphics.DrawLine(pen, 417, 130, 417, 265)
        e.Graphics.DrawString("B", fontPFNr, BrushNero, 419, 130)
        e.Graphics.DrawString(lBI.Text.Trim, fontPFNr, BrushNero, 419, 160)
        e.Graphics.DrawString(lBP.Text.Trim, fontPFNr, BrushNero, 419, 190)
        e.Graphics.DrawString(lBR.Text.Trim, fontPFNr, BrushNero, 419, 220)
        e.Graphics.DrawString(lTB.Text.Trim, fontPFNr, BrushNero, 419, 250)

        e.Graphics.DrawLine(pen, 468, 130, 468, 265)
        e.Graphics.DrawString("Est B", fontPFNr, BrushNero, 470, 130)
        e.Graphics.DrawString(lEBI.Text.Trim, fontPFNr, BrushNero, 470, 160)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 470, 190)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 470, 220)
        e.Graphics.DrawString(lTEB.Text.Trim, fontPFNr, BrushNero, 470, 250)

        e.Graphics.DrawLine(pen, 519, 130, 519, 265)
        e.Graphics.DrawString("C1", fontPFNr, BrushNero, 521, 130)
        e.Graphics.DrawString(lC1I.Text.Trim, fontPFNr, BrushNero, 521, 160)
        e.Graphics.DrawString(lC1P.Text.Trim, fontPFNr, BrushNero, 521, 190)
        e.Graphics.DrawString(lC1R.Text.Trim, fontPFNr, BrushNero, 521, 220)
        e.Graphics.DrawString(lTC1.Text.Trim, fontPFNr, BrushNero, 521, 250)

        e.Graphics.DrawLine(pen, 570, 130, 570, 265)
        e.Graphics.DrawString("C", fontPFNr, BrushNero, 572, 130)
        e.Graphics.DrawString(lCI.Text.Trim, fontPFNr, BrushNero, 572, 160)
        e.Graphics.DrawString(lCP.Text.Trim, fontPFNr, BrushNero, 572, 190)
        e.Graphics.DrawString(lCR.Text.Trim, fontPFNr, BrushNero, 572, 220)
        e.Graphics.DrawString(lTC.Text.Trim, fontPFNr, BrushNero, 572, 250)

        e.Graphics.DrawLine(pen, 621, 130, 621, 265)
        e.Graphics.DrawString("D1", fontPFNr, BrushNero, 623, 130)
        e.Graphics.DrawString(lD1I.Text.Trim, fontPFNr, BrushNero, 623, 160)
        e.Graphics.DrawString(lD1P.Text.Trim, fontPFNr, BrushNero, 623, 190)
        e.Graphics.DrawString(lD1R.Text.Trim, fontPFNr, BrushNero, 623, 220)
        e.Graphics.DrawString(lTD1.Text.Trim, fontPFNr, BrushNero, 623, 250)

        e.Graphics.DrawLine(pen, 672, 130, 672, 265)
        e.Graphics.DrawString("D", fontPFNr, BrushNero, 674, 130)
        e.Graphics.DrawString(lDI.Text.Trim, fontPFNr, BrushNero, 674, 160)
        e.Graphics.DrawString(lDP.Text.Trim, fontPFNr, BrushNero, 674, 190)
        e.Graphics.DrawString(lDR.Text.Trim, fontPFNr, BrushNero, 674, 220)
        e.Graphics.DrawString(lTD.Text.Trim, fontPFNr, BrushNero, 674, 250)

        e.Graphics.DrawLine(pen, 723, 130, 723, 265)
        e.Graphics.DrawString("E", fontPFNr, BrushNero, 725, 130)
        e.Graphics.DrawString(lEI.Text.Trim, fontPFNr, BrushNero, 725, 160)
        e.Graphics.DrawString("------", fontPFNr, BrushNero, 725, 190)
        e.Graphics.DrawString(lER.Text.Trim, fontPFNr, BrushNero, 725, 220)
        e.Graphics.DrawString(lTE.Text.Trim, fontPFNr, BrushNero, 725, 250)

        ' fine TABELLA ISCRIZIONI

        ' inizio TABELLA SERVIZI
        '---------------------------------------------------------


        RectDes = New Rectangle(25, 320, 250, 145)
        ' The services table spans x 25 to 275 and y 320 to 465. The divider at 178 separates the
        ' description column from the totals column at x 180. Each service row is 20 units tall,
        ' starting at y 350.
        e.Graphics.DrawRectangle(pen, RectDes)
        e.Graphics.DrawLine(pen, 25, 345, 275, 345)
        e.Graphics.DrawString("SERVIZI : ", fontPFGr, BrushNero, 25, 325)
        e.Graphics.DrawString("TOTALI", fontPFGr, BrushNero, 180, 325)
        '-----------------------------------------------------------------
        e.Graphics.DrawString("GUIDA ACCOMPAGNATA", fontPFN, BrushNero, 25, 350)
        e.Graphics.DrawString(lTguiacc.Text.Trim, fontPFNr, BrushNero, 180, 350)
        e.Graphics.DrawLine(pen, 25, 365, 275, 365)
        e.Graphics.DrawLine(pen, 178, 320, 178, 465)
        e.Graphics.DrawString("DUPLICATI", fontPFN, BrushNero, 25, 370)
        e.Graphics.DrawString(lTdupl.Text.Trim, fontPFNr, BrushNero, 180, 370)
        e.Graphics.DrawLine(pen, 25, 385, 275, 385)
        e.Graphics.DrawString("CONVERSIONI", fontPFN, BrushNero, 25, 390)
        e.Graphics.DrawString(lTconv.Text.Trim, fontPFNr, BrushNero, 180, 390)
        e.Graphics.DrawLine(pen, 25, 405, 275, 405)
        e.Graphics.DrawString("RINNOVI", fontPFN, BrushNero, 25, 410)
        e.Graphics.DrawString(lTRINNOVI.Text.Trim, fontPFNr, BrushNero, 180, 410)
        e.Graphics.DrawLine(pen, 25, 425, 275, 425)
        e.Graphics.DrawString("PATENTI C.Q.C.", fontPFN, BrushNero, 25, 430)
        e.Graphics.DrawString(lTpatCQC.Text.Trim, fontPFNr, BrushNero, 180, 430)
        e.Graphics.DrawLine(pen, 25, 445, 275, 445)
        e.Graphics.DrawString("C.Q.C. CARD", fontPFN, BrushNero, 25, 450)
        e.Graphics.DrawString(lTCQCCARD.Text.Trim, fontPFNr, BrushNero, 180, 450)


        ' fine TABELLA SERVIZI


        ' inizio TABELLA CORSI C.Q.C. 
        '---------------------------------------------------------


        RectDes = New Rectangle(25, 500, 340, 85)
        ' The C.Q.C. courses table has value columns M, P, M+P and TOT, bounded by the dividers at
        ' 160, 210, 260 and 310. Only the FORMAZ. PERIODICA row fills the M+P column, through
        ' cqcRmp; the other two rows leave it blank.
        e.Graphics.DrawRectangle(pen, RectDes)
        e.Graphics.DrawLine(pen, 25, 525, 365, 525)
        e.Graphics.DrawString("CORSI C.Q.C. : ", fontPFGr, BrushNero, 25, 505)
        e.Graphics.DrawString("M", fontPFGr, BrushNero, 175, 505)
        e.Graphics.DrawString("P", fontPFGr, BrushNero, 225, 505)
        e.Graphics.DrawString("M+P.", fontPFGr, BrushNero, 265, 505)
        e.Graphics.DrawString("TOT.", fontPFGr, BrushNero, 314, 505)

        e.Graphics.DrawLine(pen, 160, 500, 160, 585)
        e.Graphics.DrawLine(pen, 210, 500, 210, 585)
        e.Graphics.DrawLine(pen, 260, 500, 260, 585)
        e.Graphics.DrawLine(pen, 310, 500, 310, 585)

        e.Graphics.DrawString("FORMAZ. INIZIALE", fontPFN, BrushNero, 25, 530)
        e.Graphics.DrawString(cqcIm.Text.Trim, fontPFNr, BrushNero, 162, 530)
        e.Graphics.DrawString(cqcIp.Text.Trim, fontPFNr, BrushNero, 212, 530)
        e.Graphics.DrawString(cqcIt.Text.Trim, fontPFNr, BrushNero, 312, 530)
        e.Graphics.DrawLine(pen, 25, 545, 365, 545)
        e.Graphics.DrawString("ESTENSIONE", fontPFN, BrushNero, 25, 550)
        e.Graphics.DrawString(cqcEm.Text.Trim, fontPFNr, BrushNero, 162, 550)
        e.Graphics.DrawString(cqcEP.Text.Trim, fontPFNr, BrushNero, 212, 550)
        e.Graphics.DrawString(cqcEt.Text.Trim, fontPFNr, BrushNero, 312, 550)
        e.Graphics.DrawLine(pen, 25, 565, 365, 565)

        e.Graphics.DrawString("FORMAZ. PERIODICA", fontPFN, BrushNero, 25, 570)
        e.Graphics.DrawString(cqcRm.Text.Trim, fontPFNr, BrushNero, 162, 570)
        e.Graphics.DrawString(cqcRp.Text.Trim, fontPFNr, BrushNero, 212, 570)
        e.Graphics.DrawString(cqcRmp.Text.Trim, fontPFNr, BrushNero, 262, 570)
        e.Graphics.DrawString(cqcRt.Text.Trim, fontPFNr, BrushNero, 312, 570)
        e.Graphics.DrawString("I conteggi riportati per 'INIZIALE' ed 'ESTENSIONE' si riferiscono rispettivamente a 'ACCELERATO-ORDINARIO'. ", fontPFN, BrushNero, 25, 595)

        ' fine TABELLA CORSI C.Q.C. 

        ' inizio TABELLA RECUPERO PUNTI
        '---------------------------------------------------------


        RectDes = New Rectangle(25, 650, 450, 85)
        ' In the point-recovery table, each of the first two rows holds a pair of categories: base
        ' and superior licence, then C.Q.C. goods and passengers. Their totals are drawn at x 390,
        ' right of the divider at 388.
        e.Graphics.DrawRectangle(pen, RectDes)
        e.Graphics.DrawLine(pen, 25, 675, 475, 675)

        e.Graphics.DrawString("RECUPERO PUNTI ", fontPFGr, BrushNero, 25, 655)
        e.Graphics.DrawString("TOTALI", fontPFGr, BrushNero, 390, 655)

        e.Graphics.DrawLine(pen, 140, 675, 140, 735)
        e.Graphics.DrawLine(pen, 223, 675, 223, 735)
        ' This divider stops at y 715, so the C.A.P. row has no second category cell. lPuntiK is
        ' therefore drawn both in the first value column and in the totals column.
        e.Graphics.DrawLine(pen, 305, 675, 305, 715)
        e.Graphics.DrawLine(pen, 388, 650, 388, 735)

        e.Graphics.DrawString("PATENTE BASE", fontPFN, BrushNero, 25, 680)
        e.Graphics.DrawString("SUPERIORE", fontPFN, BrushNero, 225, 680)
        e.Graphics.DrawString(lPuntiA.Text.Trim, fontPFNr, BrushNero, 142, 680)
        e.Graphics.DrawString(lPuntiB.Text.Trim, fontPFNr, BrushNero, 307, 680)
        e.Graphics.DrawString(lPuntiT.Text.Trim, fontPFNr, BrushNero, 390, 680)

        e.Graphics.DrawLine(pen, 25, 695, 475, 695)

        e.Graphics.DrawString("C.Q.C. MERCI", fontPFN, BrushNero, 25, 700)
        e.Graphics.DrawString("PERSONE", fontPFN, BrushNero, 225, 700)
        e.Graphics.DrawString(lPuntiCQCM.Text.Trim, fontPFNr, BrushNero, 142, 700)
        e.Graphics.DrawString(lPuntiCQCP.Text.Trim, fontPFNr, BrushNero, 307, 700)
        e.Graphics.DrawString(lPuntiCQCT.Text.Trim, fontPFNr, BrushNero, 390, 700)

        e.Graphics.DrawLine(pen, 25, 715, 475, 715)

        e.Graphics.DrawString("C.A.P.", fontPFN, BrushNero, 25, 720)
        e.Graphics.DrawString(lPuntiK.Text.Trim, fontPFNr, BrushNero, 142, 720)
        e.Graphics.DrawString(lPuntiK.Text.Trim, fontPFNr, BrushNero, 390, 720)

        ' Val reads the leading number of the label text. For "3", the extra sentence is printed
        ' at y 745. An empty text or "0" gives 0, so the sentence is left out.
        If Val(lPuntiScon.Text) > 0 Then
            e.Graphics.DrawString("A questi corsi di 'RECUPERO PUNTI' vanno aggiunti ulteriori " & lPuntiScon.Text.Trim & " non associati a nessuna tipologia di corso.", fontPFN, BrushNero, 25, 745)
        End If


        ' Everything fits on one page, so printing stops after this call.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' The preview dialog raises PrintPage on documentodastampare to draw what it shows. The dialog
    ''' opens maximized and modal, so the form waits until it is closed.
    ''' </summary>
    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click
        finestraanteprima.Document = documentodastampare
        finestraanteprima.WindowState = FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub

#End Region

#Region "GRID ISCRITTI MOVIMENTATI"

    ''' <summary>
    ''' Both picture boxes are cleared first, so a candidate with no stored row, or with null
    ''' columns, never keeps the previous candidate's images. If the grid has no current cell, the
    ''' handler returns with the boxes left empty.
    ''' </summary>
    Private Sub eleIscritti_SelectionChanged(sender As Object, e As EventArgs) Handles eleIscritti.SelectionChanged
        foto.Image = Nothing
        firma.Image = Nothing

        Dim dt As New DataTable
        commgeca = New MySqlCommand
        Dim strerr As String = ""

        Try

            If eleIscritti.CurrentCell Is Nothing Then Exit Sub

            ' Only a row whose codcand cell holds a value triggers the query. An empty cell leaves
            ' both images cleared and reports nothing.
            If eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value Is Nothing Then
                ' non carico la foto
            Else
                Try
                    Using myConn = New MySqlConnection(strMySqlConn)
                        myConn.Open()
                        commgeca.Connection = myConn
                        Dim strSql = "select foto, firma from fotodb WHERE iscritti_cod_ana = @codcand"
                        ' The candidate code is bound as a parameter on the freshly created
                        ' command. Only the first returned row is used, even if several rows
                        ' match.
                        commgeca.Parameters.AddWithValue("@codcand", eleIscritti("codcand", eleIscritti.CurrentRow.Index).Value)
                        commgeca.CommandText = strSql
                        Using drGarbeto As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            ' The reader is fully loaded into dt and closed before the columns are
                            ' examined. The images are then built from the in-memory table.
                            dt.Load(drGarbeto)
                        End Using
                        If dt.Rows.Count > 0 Then
                            ' Photo and signature are checked separately for DBNull, so a
                            ' candidate can show a photo without a signature, or the reverse. The
                            ' stored value is passed to GetImageFromByteArray to build each image.
                            If Not IsDBNull(dt.Rows(0).Item("foto")) Then
                                foto.Image = GetImageFromByteArray(dt.Rows(0).Item("foto"))
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("firma")) Then
                                firma.Image = GetImageFromByteArray(dt.Rows(0).Item("firma"))
                            End If
                        End If
                    End Using
                Catch ex As Exception
                    ' Failures while opening the connection, querying or building an image are
                    ' labelled as photo and signature errors. The outer catch below gets errors
                    ' raised before this block, such as a failed lookup of the codcand cell.
                    strerr = "Errore Caricamento Foto e Firma :" & vbLf & ex.Message
                End Try
            End If

        Catch ex As Exception
            strerr = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        ' dt and the command are released after both catch blocks, on every path that reaches this
        ' point.
        dt.Dispose()
        commgeca.Dispose()


        ' The error is shown only after cleanup, in the modal msgeca dialog, with the message text
        ' placed in its avviso control.
        If strerr <> "" Then
            msgeca.avviso.Text = strerr
            msgeca.ShowDialog()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' This repeats the photo and signature loading for the eleiscrittiDup grid, reading the
    ''' candidate code from its codcanddup column. Results go into the same foto and firma boxes.
    ''' </summary>
    Private Sub eleiscrittiDup_SelectionChanged(sender As Object, e As EventArgs) Handles eleiscrittiDup.SelectionChanged

        foto.Image = Nothing
        firma.Image = Nothing

        Dim dt As New DataTable
        commgeca = New MySqlCommand
        Dim strerr As String = ""

        Try

            If eleiscrittiDup.CurrentCell Is Nothing Then Exit Sub

            If eleiscrittiDup("codcanddup", eleiscrittiDup.CurrentRow.Index).Value Is Nothing Then
                ' non carico la foto
            Else
                Try
                    Using myConn = New MySqlConnection(strMySqlConn)
                        myConn.Open()
                        commgeca.Connection = myConn
                        ' The code is converted with CInt and written directly into the SQL text
                        ' rather than bound as a parameter. A value that cannot convert to Integer
                        ' throws here, and the inner catch reports it as a photo and signature
                        ' loading error.
                        Dim strSql = "select foto, firma from fotodb WHERE iscritti_cod_ana = " & CInt(eleiscrittiDup("codcanddup", eleiscrittiDup.CurrentRow.Index).Value.ToString)
                        commgeca.CommandText = strSql
                        Using drGarbeto As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader
                            dt.Load(drGarbeto)
                        End Using
                        If dt.Rows.Count > 0 Then
                            If Not IsDBNull(dt.Rows(0).Item("foto")) Then
                                foto.Image = GetImageFromByteArray(dt.Rows(0).Item("foto"))
                            End If
                            If Not IsDBNull(dt.Rows(0).Item("firma")) Then
                                firma.Image = GetImageFromByteArray(dt.Rows(0).Item("firma"))
                            End If
                        End If
                    End Using
                Catch ex As Exception
                    strerr = "Errore Caricamento Foto e Firma :" & vbLf & ex.Message
                End Try
            End If

        Catch ex As Exception
            strerr = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try

        dt.Dispose()
        commgeca.Dispose()


        If strerr <> "" Then
            msgeca.avviso.Text = strerr
            msgeca.ShowDialog()
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Switches the detail view to the registrations grid and hides the eleiscrittiDup grid, so
    ''' only one grid sits under the shared foto and firma boxes.
    ''' </summary>
    Private Sub lTR_DoubleClick(sender As Object, e As EventArgs) Handles lTR.DoubleClick

        eleIscritti.Visible = True
        eleiscrittiDup.Visible = False

        ' Keeps only rows whose tipoiscrn equals IN and whose patrich is null or blank after
        ' trimming. The rows are then ordered by nreg and, for equal nreg, by datareg.
        Bs.Filter = "tipoiscrn = '" & "IN".ToUpper & "' and (patrich IS NULL OR TRIM(patrich) = '')"
        Bs.Sort = "nreg, datareg"

        ' DisplayIndex changes only the on-screen order of the columns. Columns are still looked
        ' up by name, as in the selection handlers.
        eleIscritti.Columns("ncol").DisplayIndex = 0
        eleIscritti.Columns("eleCodaut").DisplayIndex = 1
        eleIscritti.Columns("eleCognome").DisplayIndex = 2
        eleIscritti.Columns("eleNome").DisplayIndex = 3
        eleIscritti.Columns("eleTipoIscrizione").DisplayIndex = 4
        eleIscritti.Columns("elenregistro").DisplayIndex = 5
        eleIscritti.Columns("eleDataRegis").DisplayIndex = 6
        eleIscritti.Columns("eleprotocollo").DisplayIndex = 7
        eleIscritti.Columns("protoaggiuntivi").DisplayIndex = 8

        ' sender is typed as Object, so text and tag are resolved at run time. For a label reading
        ' "12(3)", the split gives "12" and "3)", and removing ")" leaves "3" as the additional
        ' count. For "12", aggiunti stays empty.
        Dim ts As String() = sender.text.ToString.Split("(")
        Dim totali As String = ""
        Dim aggiunti As String = ""
        If ts.Count > 0 Then totali = ts(0)
        If ts.Count > 1 Then aggiunti = ts(1)
        aggiunti = Replace(aggiunti, "(", "")
        aggiunti = Replace(aggiunti, ")", "")


        lTotali.Text = "TOTALE ISCRIZIONI " & totali
        ' The second sentence is added only when the label carried a parenthesised count. For
        ' "12(3)", the caption reports 12 registrations, of which 3 are additional statini
        ' highlighted in yellow in the list above.
        If aggiunti <> "" Then lTotali.Text &= ", DI CUI " & aggiunti & " SONO EMISSIONI DI STATINI AGGIUNTIVI, EVIDENZIATI IN GIALLO NELL'ELENCO SOPRA "

        ' The label's Tag supplies the name placed in the group caption. BringToFront keeps the
        ' detail group above the controls it overlaps.
        GroupDettaglio.Text = " Dettaglio Iscrizioni - " & sender.tag & " - RICONSEGUIMENTI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True

        ' contaconta is called only after the filter, sort, column order and captions are set.
        contaconta()

        ' base is disabled while the detail group is shown on top.
        base.Enabled = False

    End Sub

    ''' <summary>
    ''' The body is empty, so clicking Label65 has no effect.
    ''' </summary>
    Private Sub Label65_Click(sender As Object, e As EventArgs) Handles Label65.Click

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause and an empty body, so this declaration wires it to no
    ''' event.
    ''' </summary>
    Private Sub Label42_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The body is empty, so clicking cell content in eleiscrittiDup does nothing beyond the
    ''' selection change handled above.
    ''' </summary>
    Private Sub eleiscrittiDup_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles eleiscrittiDup.CellContentClick

    End Sub
#End Region

End Class
