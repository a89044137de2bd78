' Draws a one-page course attendance certificate straight onto the print page supplied by a
' PrintDocument page event, for the candidate whose code is passed in. It first queries MySQL for
' the candidate's licence issue date, issuing place and the list of licence categories. It then
' reads the selected driving school from the school combo and grid on the main menu, and the
' candidate's personal data from the current row of the enrolment grid on the course form. The
' course-type code picks the title, the legal reference and which body paragraph is printed, and
' fixed pre-printed underscore lines are overlaid with values at hard-coded coordinates.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Partial Module Mostampe
	'GENERA ATTESTATO
	
	Function attestaCQCDIRETTO(ByVal e As PrintPageEventArgs, ByVal nCodCand As Integer, ByVal sTipoCorso As String) As PrintPageEventArgs
		' stampa diretta
		On Error Resume Next
		' The command is created outside the connection's Using block and is disposed by hand
		' after the connection closes. Because On Error Resume Next is active, any failing
		' statement, in the query or in a later grid lookup, is skipped and drawing continues with
		' whatever values were already set.
		Dim cmd As New MySqlCommand
		' Data, luogo and abi keep their empty defaults when the query finds no row, so the
		' licence fields then print blank.
		Dim Data As String = ""
		Dim luogo As String = ""
		Dim abi As String = ""

		Using FrmConnection As New MySqlConnection(strMySqlConn)
			FrmConnection.Open()
			cmd.Connection = FrmConnection
			Dim esisto As New DataTable
			Dim strSqlStmp = ""
			' The left join on the candidate code yields one row per linked abilitazioni record,
			' repeating the patent columns each time, so the date and place are read from the
			' first row only.
			strSqlStmp = "select emisspat, luogopat, tipo from patentiposs left join abilitazioni on " _
				& "abilitazioni.iscritti_cod_ana = patentiposs.iscritti_cod_ana  " _
				& "WHERE patentiposs.iscritti_cod_ana = @codana and indicatore = ""P"""

			cmd.CommandText = strSqlStmp
			' The candidate code is bound as a parameter rather than concatenated into the SQL
			' text.
			cmd.Parameters.AddWithValue("@codana", nCodCand)
			Using datar = cmd.ExecuteReader
				' Loading into a DataTable lets the reader close at once, so the rows can be read
				' by index after the reader is gone.
				esisto.Load(datar)
			End Using
			Dim p As Integer = 0
			If esisto.Rows.Count > 0 Then
				If Not IsDBNull(esisto.Rows(0).Item("emisspat")) Then
					' The issue date is formatted as day/month/four-digit year, for example
					' 05/03/2019.
					Data = Format(esisto.Rows(0).Item("emisspat"), "dd/MM/yyyy")
				End If
				If Not IsDBNull(esisto.Rows(0).Item("luogopat")) Then
					luogo = esisto.Rows(0).Item("luogopat").ToString.Trim
				End If
				' Every non-null category is appended with a trailing separator, so rows C and CE
				' give "C - CE - ", dash included.
				For p = 0 To esisto.Rows.Count - 1
					If Not IsDBNull(esisto.Rows(p).Item("tipo")) Then
						abi = abi & esisto.Rows(p).Item("tipo").ToString.Trim & " - "
					End If
				Next
			End If
			' The table is disposed while the connection is still open; only the strings built
			' from it are used later.
			esisto.Dispose()
		End Using

		cmd.Dispose()
		' Every font, the pen and the StringFormat are disposed together at the end of the method.
		Dim fo As New Font("Times New Roman", 7)
		Dim fi As New Font("Times New Roman", 10)
		Dim f5 As New Font("Times New Roman", 10, FontStyle.Bold)
		Dim fn As New Font("Times New Roman", 8)
		Dim fo1 As New Font("Times New Roman", 11)

		Dim fp1 As New Font("Times New Roman", 9, FontStyle.Underline Or FontStyle.Bold)


		Dim f3 As New Font("Times New Roman", 11, FontStyle.Bold)
		Dim f4 As New Font("Times New Roman", 11, FontStyle.Bold Or FontStyle.Italic)

		Dim f6 As New Font("Times New Roman", 9)
		Dim f7 As New Font("Times New Roman", 8, FontStyle.Bold)
		Dim f15 As New Font("Times New Roman", 12, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
		Dim f16 As New Font("Times New Roman", 12, FontStyle.Bold)

		Dim mypen1 As New Pen(Color.Black, 0.5)
		Dim strFormat As New StringFormat()
		Dim myRectangle As New Rectangle


		Dim cAtt As String = ""
		Dim cRif As String = ""

		' The current enrolment-grid row is the candidate whose personal data is printed; later
		' lookups that read CurrentRow.Index directly get the same row.
		Dim indice = GeCorsi.eleIscritti.CurrentRow.Index


		' InStr returns a position, so Or combines the four positions bitwise and the test is true
		' when any of the substrings occurs anywhere in the code. A code containing "N" also gets
		' the course-number reference line instead of the article citation.
		If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EO") Then
			cAtt = "ATTESTATO DI FREQUENZA DEL CORSO DI QUALIFICAZIONE INIZIALE"
			If InStr(sTipoCorso, "N") Then
				cRif = "CORSO N " & GeCorsi.ncorso.Text & "/" & GeCorsi.AnnCorso.Text & " DATA COMUNICAZIONE AVVIO DEL CORSO _______________"
			Else
				cRif = ("Art. 10, comma 6, del DM 20 settembre 2013")
			End If
		End If
		' These blocks use exact matches, and each later match overwrites cAtt and cRif. RPF and
		' RMF match none of them, so for those codes the title and reference print as empty
		' strings.
		If (sTipoCorso = "RRM" Or sTipoCorso = "RRP") Then
			cAtt = "ATTESTATO DI FREQUENZA DEL CORSO DI FORMAZIONE PERIODICA"
			cRif = ("Art. 13, Comma 9, del DM 20 settembre 2013")
		End If
		If (sTipoCorso = "RMI" Or sTipoCorso = "RPI") Then
			cAtt = "ATTESTATO DI FREQUENZA DEL CORSO DI FORMAZIONE PERIODICA"
			cRif = "CORSO N " & GeCorsi.ncorso.Text & "/" & GeCorsi.AnnCorso.Text & " DATA COMUNICAZIONE AVVIO DEL CORSO _______________"
		End If

		If (sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK") Then
			cAtt = "ATTESTATO DI FREQUENZA DEL CORSO PER IL RECUPERO DEI PUNTI"
			If (sTipoCorso = "RPM" Or sTipoCorso = "RPP") Then
				cRif = ("DELLA CARTA DI QUALIFICAZIONE DEL CONDUCENTE")
			End If
			If (sTipoCorso = "RPK") Then
				cRif = ("DEL CERTIFICATO DI ABILITAZIONE PROFESSIONALE")
			End If
		End If

		If (sTipoCorso = "RPA" Or sTipoCorso = "RPB") Then
			cAtt = " ATTESTATO DI FREQUENZA DEL CORSO PER IL RECUPERO DEI PUNTI DELLA PATENTE DI GUIDA"
			cRif = ("Art. 7, D.Lgs. 15 Gennaio 2002, n° 9")
		End If

		' Both alignments are centred, so the title sits in the middle of a 755-wide band that
		' starts at x 15. The same StringFormat is reused for the reference line and the "SI
		' ATTESTA CHE" line.
		myRectangle = New Rectangle(15, 25, 755, 30)
		strFormat.Alignment = StringAlignment.Center
		strFormat.LineAlignment = StringAlignment.Center

		e.Graphics.DrawString(cAtt, f4, Brushes.Black, myRectangle, strFormat)

		myRectangle = New Rectangle(15, 55, 755, 30)

		' A reference containing "COMUNICAZIONE", the course-number line, is printed in bold
		' without italic. Every other reference uses bold italic.
		If InStr(cRif, "COMUNICAZIONE") Then
			e.Graphics.DrawString(cRif, f3, Brushes.Black, myRectangle, strFormat)
		Else
			e.Graphics.DrawString(cRif, f4, Brushes.Black, myRectangle, strFormat)
		End If


		' Index 0 of the school combo is treated as having no grid row, so combo item n maps to
		' row n-1 of the school grid; item 3, for example, reads row 2. Each header line repeats
		' this check, and nothing is printed when index 0 is selected.
		If GeCorsi.codautos.SelectedIndex > 0 Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom", GeCorsi.codautos.SelectedIndex - 1).Value, fp1, Brushes.Black, 20, 110)
		End If
		If GeCorsi.codautos.SelectedIndex > 0 Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("denom2", GeCorsi.codautos.SelectedIndex - 1).Value, fp1, Brushes.Black, 20, 125)
		End If

		If GeCorsi.codautos.SelectedIndex > 0 Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("toponimo", GeCorsi.codautos.SelectedIndex - 1).Value & " " & frmmenu.dAutoscuole.Item("indi", GeCorsi.codautos.SelectedIndex - 1).Value & " " & frmmenu.dAutoscuole.Item("ncivico", GeCorsi.codautos.SelectedIndex - 1).Value, fp1, Brushes.Black, 20, 140)
		End If

		If GeCorsi.codautos.SelectedIndex > 0 Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("cap", GeCorsi.codautos.SelectedIndex - 1).Value & " - " & frmmenu.dAutoscuole.Item("citta", GeCorsi.codautos.SelectedIndex - 1).Value & " (" & frmmenu.dAutoscuole.Item("prov", GeCorsi.codautos.SelectedIndex - 1).Value & ")", fp1, Brushes.Black, 20, 155)
		End If

		If GeCorsi.codautos.SelectedIndex > 0 Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("tel", GeCorsi.codautos.SelectedIndex - 1).Value, fp1, Brushes.Black, 20, 170)
		End If

		myRectangle = New Rectangle(15, 270, 755, 30)
		e.Graphics.DrawString("SI ATTESTA CHE", fo1, Brushes.Black, myRectangle, strFormat)

		' "D" selects the feminine wording. A non-empty iscrStaest value selects the birth-line
		' template that has no province box.
		If GeCorsi.eleIscritti.Item("iscrsesso", indice).Value.ToString = "D" Then
			e.Graphics.DrawString("La Signora  ", fo1, Brushes.Black, 35, 330)
			If GeCorsi.eleIscritti.Item("iscrStaest", indice).Value.ToString <> "" Then
				e.Graphics.DrawString("nata a ____________________________________________________________________________________ il ____________", fo1, Brushes.Black, 35, 370)
			Else
				e.Graphics.DrawString("nata a ________________________________________________________________ Prov. ( _____ ) il ____________", fo1, Brushes.Black, 35, 370)
			End If
		Else
			e.Graphics.DrawString("Il Signor  ", fo1, Brushes.Black, 35, 330)
			If GeCorsi.eleIscritti.Item("iscrStaest", indice).Value.ToString <> "" Then
				e.Graphics.DrawString("nato a ____________________________________________________________________________ il ____________", fo1, Brushes.Black, 35, 370)
			Else
				e.Graphics.DrawString("nato a ________________________________________________________________ Prov. ( _____ ) il ____________", fo1, Brushes.Black, 35, 370)
			End If
		End If

		' The birthplace is overlaid on the template at x 91. When iscrStaest is filled, it prints
		' as "place (iscrStaest)", or as iscrStaest alone if there is no place. Otherwise the
		' place and province print separately, with the province at x 625 to land in the Prov.
		' box.
		If GeCorsi.eleIscritti.Item("iscrStaest", indice).Value.ToString <> "" Then
			If GeCorsi.eleIscritti.Item("iscrloce", indice).Value.ToString <> "" Then
				e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrloce", indice).Value.ToString & " (" & GeCorsi.eleIscritti.Item("iscrStaest", indice).Value.ToString & ")", f4, Brushes.Black, 91, 370)
			Else
				e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrStaest", indice).Value.ToString, f5, Brushes.Black, 91, 370)
			End If
		Else
			If GeCorsi.eleIscritti.Item("iscrlocn", indice).Value.ToString <> "" Then
				e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrlocn", indice).Value.ToString, f4, Brushes.Black, 91, 370)
			End If
			If GeCorsi.eleIscritti.Item("iscrprovn", indice).Value.ToString <> "" Then
				e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrprovn", indice).Value.ToString, f4, Brushes.Black, 625, 370)
			End If
		End If

		' The underline for the name is drawn as a real line at y 344, just below the name text
		' drawn at y 328.
		e.Graphics.DrawLine(mypen1, 120, 344, 760, 344)

		e.Graphics.DrawString("residente in _______________________________________________________________________  prov. ( ______ )", fo1, Brushes.Black, 35, 410)

		e.Graphics.DrawString("indirizzo ", fo1, Brushes.Black, 35, 450)


		e.Graphics.DrawLine(mypen1, 91, 464, 760, 464)

		' The origin moves to (5, 900) and the axes rotate 270 degrees, so the text reads bottom
		' to top along the left margin, starting near page point (12, 893).
		e.Graphics.TranslateTransform(5, 900)
		e.Graphics.RotateTransform(270)
		e.Graphics.DrawString("Ge.C.A. Future by WelteVo", fo, Brushes.Black, 7, 7)
		' The transform is reset so that every later DrawString uses unrotated page coordinates
		' again.
		e.Graphics.ResetTransform()

		'   POPOLA DATI DEL CORSO
		e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrCognome", indice).Value.ToString & "  " & GeCorsi.eleIscritti.Item("iscrNome", indice).Value.ToString, f4, Brushes.Black, 123, 328)

		' The birth date is placed at x 695 to fall on the "il ____" blank at the end of the birth
		' line.
		If GeCorsi.eleIscritti.Item("iscrdatn", indice).Value.ToString <> "" Then
			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrdatn", indice).Value.ToString, f4, Brushes.Black, 695, 370)
		End If

		e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrlocr", indice).Value.ToString, f4, Brushes.Black, 115, 410)

		e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrprovr", indice).Value.ToString, f4, Brushes.Black, 720, 410)

		e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrindir", indice).Value.ToString, f4, Brushes.Black, 100, 447)

		' This is the same initial-qualification test as for the title. Inside it, a non-empty
		' iscrprotpat selects the learner-permit wording, and otherwise the licence number and
		' categories are printed. The two branches place the dates at different x positions
		' because their sentences differ.
		If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EO") Then
			If GeCorsi.eleIscritti.Item("iscrprotpat", GeCorsi.eleIscritti.CurrentRow.Index).Value.ToString.Trim <> "" Then
				e.Graphics.DrawString("titolare di foglio rosa per il conseguimento della categoria di patente presupposta dalla qualificazione CQC che", fo1, Brushes.Black, 35, 490)
				e.Graphics.DrawString("intende conseguire(1), ha frequentato presso questa autoscuola, il corso di qualificazione iniziale per conducenti di", fo1, Brushes.Black, 35, 530)
				' "M" prints the COSE variant with comma 2, and "P" the PERSONE variant with comma
				' 3. A code containing both letters would draw both texts at the same y.
				If InStr(sTipoCorso, "M") Then
					e.Graphics.DrawString("veicoli adibiti al trasporto di _________________________ di cui all'art. 18, comma 2, lettera ___ del decreto", fo1, Brushes.Black, 35, 570)
					e.Graphics.DrawString("COSE", f4, Brushes.Black, 270, 570)
				End If
				If InStr(sTipoCorso, "P") Then
					e.Graphics.DrawString("veicoli adibiti al trasporto di _________________________ di cui all'art. 18, comma 3, lettera ___ del decreto", fo1, Brushes.Black, 35, 570)
					e.Graphics.DrawString("PERSONE", f4, Brushes.Black, 260, 570)
				End If
				e.Graphics.DrawString("legislativo 21 Novembre 2005, n. 286 e s.m.i., che si è tenuto dal ______________ al _____________.", fo1, Brushes.Black, 35, 610)
				' An unfilled masked date box still returns its mask placeholders rather than an
				' empty string, so this comparison is what detects a missing date.
				If GeCorsi.dataIni.MyDate.Text <> "  /  /    " Then
					e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, f4, Brushes.Black, 445, 610)
				End If
				If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
					e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, f4, Brushes.Black, 570, 610)
				End If
			Else
				e.Graphics.DrawString("titolare della patente di guida N° _______________  con abilitazioni ___________________________________________", fo1, Brushes.Black, 35, 490)

				e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrDocumento", GeCorsi.eleIscritti.CurrentRow.Index).Value.ToString, f4, Brushes.Black, 250, 490)
				e.Graphics.DrawString(abi, f4, Brushes.Black, 470, 490)

				e.Graphics.DrawString("presupposta dalla qualificazione CQC che intende conseguire(1), ha frequentato presso questa autoscuola, il corso di", fo1, Brushes.Black, 35, 530)
				If InStr(sTipoCorso, "M") Then
					e.Graphics.DrawString("qualificazione iniziale per conducenti di veicoli adibiti al trasporto di __________________________ di cui all'art. 18,", fo1, Brushes.Black, 35, 570)
					e.Graphics.DrawString("comma 2, lettera ___  del decreto legislativo 21 Novembre 2005, n. 286 e s.m.i., dal ___________ al __________.", fo1, Brushes.Black, 35, 610)
					e.Graphics.DrawString("COSE", f4, Brushes.Black, 520, 570)
				End If
				If InStr(sTipoCorso, "P") Then
					e.Graphics.DrawString("qualificazione iniziale per conducenti di veicoli adibiti al trasporto di __________________________ di cui all'art. 18,", fo1, Brushes.Black, 35, 570)
					e.Graphics.DrawString("comma 3, lettera ___  del decreto legislativo 21 Novembre 2005, n. 286 e s.m.i., dal ___________ al __________.", fo1, Brushes.Black, 35, 610)
					e.Graphics.DrawString("PERSONE", f4, Brushes.Black, 510, 570)
				End If

				If GeCorsi.dataIni.MyDate.Text <> "  /  /    " Then
					e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, f4, Brushes.Black, 565, 610)
				End If
				If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
					e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, f4, Brushes.Black, 665, 610)
				End If
			End If
		End If

		' This block covers the exact periodic-training codes. It adds the issuing place and date
		' of the first query row on the code-95 line, at y 520, which the other paragraphs do not
		' have.
		If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RMI" Or sTipoCorso = "RPF" Or sTipoCorso = "RMF" Then
			e.Graphics.DrawString("titolare della patente di guida N° _______________  con abilitazioni ___________________________________________", fo1, Brushes.Black, 35, 490)

			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrDocumento", GeCorsi.eleIscritti.CurrentRow.Index).Value.ToString, f4, Brushes.Black, 250, 490)
			e.Graphics.DrawString(abi, f4, Brushes.Black, 470, 490)
			e.Graphics.DrawString("con codice 95 rilasciata da  _______________________________________________ in data ___________", fo1, Brushes.Black, 35, 520)
			e.Graphics.DrawString(luogo, f4, Brushes.Black, 210, 520)
			e.Graphics.DrawString(Data, f4, Brushes.Black, 620, 520)
			e.Graphics.DrawString("ha frequentato presso questa autoscuola, il corso di formazione periodica per conducenti di veicoli adibiti al trasporto di", fo1, Brushes.Black, 35, 550)
			e.Graphics.DrawString("______________________________ di cui all'art. 20 del decreto degislativo 21 Novembre 2005, n. 286 e s.m.i. che si", fo1, Brushes.Black, 35, 580)
			e.Graphics.DrawString(" è tenuto dal _____________ al _____________", fo1, Brushes.Black, 35, 610)
			' Only RRM, RMI and RMF contain "M", and only RRP, RPI and RPF contain "P", so each
			' periodic code prints exactly one of the two words.
			If InStr(sTipoCorso, "M") Then
				e.Graphics.DrawString("COSE", f4, Brushes.Black, 60, 580)
			End If
			If InStr(sTipoCorso, "P") Then
				e.Graphics.DrawString("PERSONE", f4, Brushes.Black, 60, 580)
			End If
			If GeCorsi.dataIni.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, f4, Brushes.Black, 130, 610)
			End If
			If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, f4, Brushes.Black, 250, 610)
			End If
		End If
		' For the points-recovery codes, the fixed text lines at y 530 to 610 are printed in this
		' method, not taken from cRif.
		If sTipoCorso = "RPM" Or sTipoCorso = "RPP" Or sTipoCorso = "RPK" Then
			e.Graphics.DrawString("titolare della patente di guida N° _______________  con abilitazioni ___________________________________________", fo1, Brushes.Black, 35, 490)
			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrDocumento", GeCorsi.eleIscritti.CurrentRow.Index).Value.ToString, f4, Brushes.Black, 250, 490)
			e.Graphics.DrawString(abi, f4, Brushes.Black, 470, 490)
			e.Graphics.DrawString("ha frequentato presso questa autoscuola, il CORSO PER IL RECUPERO DEI PUNTI :", fo1, Brushes.Black, 35, 530)
			If (sTipoCorso = "RPM" Or sTipoCorso = "RPP") Then
				e.Graphics.DrawString("     - DELLA CARTA DI QUALIFICAZIONE DEL CONDUCENTE", fo1, Brushes.Black, 35, 570)
			End If
			If sTipoCorso = "RPK" Then
				e.Graphics.DrawString("     - DEL CERTIFICATO DI ABILITAZIONE PROFESSIONALE", fo1, Brushes.Black, 35, 570)
			End If
			e.Graphics.DrawString("che si è svolto dal _____________ al _____________ . ", fo1, Brushes.Black, 35, 610)
			If GeCorsi.dataIni.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, f4, Brushes.Black, 160, 610)
			End If
			If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, f4, Brushes.Black, 280, 610)
			End If
		End If

		' Only this variant also prints the course hours, read unchecked from the tOre text box at
		' x 480.
		If sTipoCorso = "RPA" Or sTipoCorso = "RPB" Then
			e.Graphics.DrawString("titolare della patente di guida N° _______________  con abilitazioni ___________________________________________", fo1, Brushes.Black, 35, 490)
			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrDocumento", GeCorsi.eleIscritti.CurrentRow.Index).Value.ToString, f4, Brushes.Black, 250, 490)
			e.Graphics.DrawString(abi, f4, Brushes.Black, 470, 490)
			e.Graphics.DrawString("ha frequentato presso questa autoscuola, il CORSO PER IL RECUPERO DEI PUNTI :", fo1, Brushes.Black, 35, 530)
			e.Graphics.DrawString("     - DELLA PATENTE DI GUIDA", fo1, Brushes.Black, 35, 570)
			e.Graphics.DrawString("che si è svolto dal _____________ al _____________ , per un totale di _____ ORE. ", fo1, Brushes.Black, 35, 610)
			e.Graphics.DrawString(GeCorsi.tOre.Text, f4, Brushes.Black, 480, 610)
			If GeCorsi.dataIni.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataIni.MyDate.Text, f4, Brushes.Black, 160, 610)
			End If
			If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
				e.Graphics.DrawString(GeCorsi.dataFine.MyDate.Text, f4, Brushes.Black, 280, 610)
			End If

		End If

		' The registry sentence is omitted when the school's "pref" column equals "FR". The
		' registry number and date below are still printed whenever their cells hold a value.
		If GeCorsi.codautos.SelectedIndex > 0 Then
			If frmmenu.dAutoscuole.Item("pref", GeCorsi.codautos.SelectedIndex - 1).Value.ToString <> "FR" Then
				e.Graphics.DrawString("Il candidato risulta iscritto nell'apposito Registo al N°  ________ del _______________ .", fo1, Brushes.Black, 35, 650)
			End If

		End If


		' IsNothing tests the cell's value object, so the number and date are drawn at their
		' blanks at x 380 and x 470 whenever the cell is set.
		If Not IsNothing(GeCorsi.eleIscritti.Item("iscrnreg", GeCorsi.eleIscritti.CurrentRow.Index).Value) Then
			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrnreg", GeCorsi.eleIscritti.CurrentRow.Index).Value, f4, Brushes.Black, 380, 650)
		End If
		If Not IsNothing(GeCorsi.eleIscritti.Item("iscrdatreg", GeCorsi.eleIscritti.CurrentRow.Index).Value) Then
			e.Graphics.DrawString(GeCorsi.eleIscritti.Item("iscrdatreg", GeCorsi.eleIscritti.CurrentRow.Index).Value, f4, Brushes.Black, 470, 650)
		End If
		e.Graphics.DrawString("Luogo e data _________________________________", fo1, Brushes.Black, 35, 712)
		' The place printed with the date is the school's city from the grid row at combo index
		' minus one. It is printed only when the course end date is filled in.
		If GeCorsi.dataFine.MyDate.Text <> "  /  /    " Then
			e.Graphics.DrawString(frmmenu.dAutoscuole.Item("citta", GeCorsi.codautos.SelectedIndex - 1).Value & "  " & GeCorsi.dataFine.MyDate.Text, f16, Brushes.Black, 130, 710)
		End If
		e.Graphics.DrawString("Il Responsabile del Corso", fo1, Brushes.Black, 540, 780)
		e.Graphics.DrawString("_____________________________________", fi, Brushes.Black, 475, 850)

		e.Graphics.DrawString("Il firmatario del presente attestato si assume tutte le responsabilità giuridiche, ai sensi delle norme vigenti in ordine all'autenticità", fi, Brushes.Black, 20, 1020)
		e.Graphics.DrawString("di quanto dichiarato.", fi, Brushes.Black, 20, 1040)


		' The periodic codes get the provider's signature-and-stamp caption. The
		' initial-qualification codes get the school stamp caption, plus a two-line footnote for
		' the (1) mark when the code contains "N".
		If sTipoCorso = "RRM" Or sTipoCorso = "RRP" Or sTipoCorso = "RPI" Or sTipoCorso = "RMI" Or sTipoCorso = "RPF" Or sTipoCorso = "RMF" Then
			e.Graphics.DrawString("Firma e timbro del", fo1, Brushes.Black, 550, 870)
			e.Graphics.DrawString("soggetto erogatore del corso", fo1, Brushes.Black, 530, 885)
		End If

		If InStr(sTipoCorso, "IO") Or InStr(sTipoCorso, "EA") Or InStr(sTipoCorso, "IA") Or InStr(sTipoCorso, "EO") Then
			e.Graphics.DrawString("TIMBRO DELL'AUTOSCUOLA", fo1, Brushes.Black, 505, 870)
			If (InStr(sTipoCorso, "N")) Then
				e.Graphics.DrawString("(1) ai sensi dell’articolo 8, comma 3, del DM 30 luglio 2021, il possesso della patente di categoria corrispondente a quella presupposta dalla", f6, Brushes.Black, 20, 1080)
				e.Graphics.DrawString("abilitazione di tipo CQC che si intende conseguire è condizione obbligatoria per l'iscrizione ad un corso di qualificazione iniziale presso un Ente.", f6, Brushes.Black, 20, 1100)
			End If

		End If

		' The certificate always fits on one page, so the print job ends after this page.
		e.HasMorePages = False

		fo.Dispose() : fi.Dispose() : f5.Dispose() : fn.Dispose() : fo1.Dispose() : fp1.Dispose()
		f3.Dispose() : f4.Dispose() : f6.Dispose() : f7.Dispose() : f15.Dispose() : f16.Dispose()
		mypen1.Dispose() : strFormat.Dispose()

	End Function


End Module
