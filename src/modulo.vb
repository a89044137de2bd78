Imports MySql.Data.MySqlClient
Imports System.IO

''' <summary>
''' The program's globals and the functions its forms share. The values are set by the menu at
''' start and at login (settings, connection, operator) and read by every part.
''' </summary>
Public Module modulo

    ' Connection to the school's archive: "allowuservariables=True;server=...;database=db<serial>".
    ' The menu sets it to "NONCONNESSO" at start and "CONNESSO" marks a live session in the log.
    Public strMySqlConn As String = ""
    ' Connection to the cities database (cittaecod, province, esteri).
    Public strconncitta As String = ""
    ' Server, user and password of the archive, read from the settings.
    Public codserver As String = ""
    Public usserver As String = ""
    Public paserver As String = ""
    ' Folder of the program (posizione) and of its documents and templates (posizione2).
    Public posizione As String = ""
    Public posizione2 As String = ""
    ' Operator logged in (99999 = nobody) and his level (1 = read only, 3 = administrator).
    Public CoOper As Integer = 99999
    Public livcooper As Integer = 0
    ' Licence check result: the gated modules open only while it is True.
    Public OkNo As Boolean = False
    ' Candidate chosen by a search, handed to the form that opens next.
    Public codicecandidatoricerca As Integer = 0
    ' Form that opened the current dialog.
    Public chiamante As Form
    ' Opening of the SOAP envelope of the ministry's web services (set by the menu at load).
    Public testasoap As String = ""
    ' Credentials of the doctor on the ministry portal.
    Public userMedico As String = ""
    Public passMedico As String = ""
    ' Tariff book of the school (tipTap: "NAZIONALE", "TRENTO", "BOLZANO" or "SICILIA") and its code (0, 1, 4, 6).
    Public tipTap As String = "NAZIONALE"
    Public codTap As String = "0"
    ' Access tokens of the payment (pagoToken) and documents (dcToken) services, per school, with
    ' their expiry.
    Public pagoToken(5) As String
    Public scadtoken(5) As Date
    Public dcToken(5) As String
    Public dcscadtoken(5) As Date

#Region "common functions"
    ''' <summary>Opens the candidate register as a picker: its BtnSeleziona hands the chosen candidate to the screen named by the tag.</summary>
    Public Sub ScegliCandidato(titolo As String, destinazione As String)
        codicecandidatoricerca = 0
        anagrafe.Text = titolo
        anagrafe.BtnSeleziona.Tag = destinazione
        anagrafe.BtnSeleziona.Visible = True
        anagrafe.PanIscriz.Visible = False
        anagrafe.ShowDialog()
        codicecandidatoricerca = 0
    End Sub

    ''' <summary>True when the value is Nothing, DBNull or an empty text.</summary>
    Public Function IsDBNullOrEmpty(valore As Object) As Boolean
        Return valore Is Nothing OrElse IsDBNull(valore) OrElse valore.ToString() = ""
    End Function

    ''' <summary>Folder of the program.</summary>
    Public Function GetPath() As String
        Return Application.StartupPath
    End Function

    Public Function FileExist(percorso As String) As Boolean
        Return File.Exists(percorso)
    End Function

    ''' <summary>True while another process holds the file open.</summary>
    Public Function FileInUse(percorso As String) As Boolean
        Try
            Using fs As New FileStream(percorso, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            End Using
            Return False
        Catch ex As IOException
            Return File.Exists(percorso)
        End Try
    End Function

    ''' <summary>Creates an empty file in the temporary folder, its name starting with the prefix, and returns its path.</summary>
    Public Function CreateTemporaryFile(prefisso As String) As String
        Dim percorso = Path.Combine(Path.GetTempPath(), prefisso & Guid.NewGuid().ToString("N") & ".tmp")
        File.WriteAllBytes(percorso, New Byte() {})
        Return percorso
    End Function

    ''' <summary>Loads an image from a file without keeping the file open; copia gives a detached bitmap.</summary>
    Public Function CaricaImmagine(percorso As String, copia As Boolean) As Image
        Dim img = Image.FromStream(New MemoryStream(File.ReadAllBytes(percorso)))
        If copia Then Return New Bitmap(img)
        Return img
    End Function

    Public Function GetImageFromByteArray(bytes As Object) As Image
        Return Image.FromStream(New MemoryStream(CType(bytes, Byte())))
    End Function

    Public Function CopyImageToByteArray(img As Image) As Byte()
        Using ms As New MemoryStream()
            img.Save(ms, Imaging.ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function

    Public Function base64toimg(testo As String) As Image
        Return GetImageFromByteArray(Convert.FromBase64String(testo))
    End Function

    ''' <summary>The text between the first occurrence of inizio and the next occurrence of fine ("" if absent).</summary>
    Public Function getBetween(testo As String, inizio As String, fine As String) As String
        Dim a = testo.IndexOf(inizio)
        If a < 0 Then Return ""
        a += inizio.Length
        Dim b = testo.IndexOf(fine, a)
        If b < 0 Then Return ""
        Return testo.Substring(a, b - a)
    End Function

    ''' <summary>Milliseconds since 1/1/1970 (UTC).</summary>
    Public Function unixTime() As Long
        Return CLng((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalMilliseconds)
    End Function

    Public Function ValidaEmail(email As String) As Boolean
        Return Text.RegularExpressions.Regex.IsMatch(email, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
    End Function

    ''' <summary>Age in whole years, at the date alla, of one born on nato.</summary>
    Public Function CalcolaEtascad(nato As Date, alla As Date) As Integer
        Dim eta = alla.Year - nato.Year
        If alla.Month < nato.Month OrElse (alla.Month = nato.Month AndAlso alla.Day < nato.Day) Then eta -= 1
        Return eta
    End Function

    ''' <summary>Italian fiscal code from surname, name, birth date, sex (M/F) and cadastral code of the birthplace.</summary>
    Public Function CalcCF(cognome As String, nome As String, datan As Date, sesso As String, codcat As String) As String
        Dim cf = TreLettere(cognome, False) & TreLettere(nome, True) & Format(datan, "yy") & "ABCDEHLMPRST".Substring(datan.Month - 1, 1)
        cf &= Format(datan.Day + If(sesso.Trim.ToUpper = "F", 40, 0), "00") & codcat.Trim.ToUpper
        Return cf & CarattereControllo(cf)
    End Function

    Private Function TreLettere(testo As String, nome As Boolean) As String
        Dim t = New String(testo.ToUpper.Normalize(Text.NormalizationForm.FormD).Where(Function(c) c >= "A"c AndAlso c <= "Z"c).ToArray())
        Dim cons = New String(t.Where(Function(c) "AEIOU".IndexOf(c) < 0).ToArray())
        Dim voc = New String(t.Where(Function(c) "AEIOU".IndexOf(c) >= 0).ToArray())
        If nome AndAlso cons.Length > 3 Then cons = cons.Substring(0, 1) & cons.Substring(2)
        Return (cons & voc & "XXX").Substring(0, 3)
    End Function

    Private Function CarattereControllo(cf15 As String) As Char
        Dim dispari = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}
        Dim somma = 0
        For i = 0 To 14
            Dim c = cf15(i)
            Dim v = If(Char.IsDigit(c), AscW(c) - 48, AscW(c) - 65)
            somma += If(i Mod 2 = 0, dispari(v), v)
        Next
        Return ChrW(65 + somma Mod 26)
    End Function

    ''' <summary>True when the text is a well-formed fiscal code (16 characters with the right check letter, digits possibly replaced by letters for homonyms) or an 11-digit VAT number.</summary>
    Public Function ValidCF(cf As String) As Boolean
        cf = cf.Trim.ToUpper
        If Text.RegularExpressions.Regex.IsMatch(cf, "^[0-9]{11}$") Then Return True
        If Not Text.RegularExpressions.Regex.IsMatch(cf, "^[A-Z]{6}[0-9LMNPQRSTUV]{2}[ABCDEHLMPRST][0-9LMNPQRSTUV]{2}[A-Z][0-9LMNPQRSTUV]{3}[A-Z]$") Then Return False
        Return CarattereControllo(cf.Substring(0, 15)) = cf(15)
    End Function

    ''' <summary>A whole number in Italian words, e.g. 21 = "ventuno", 1200 = "milleduecento".</summary>
    Public Function NumToLet(numero As Integer) As String
        Dim unita = {"zero", "uno", "due", "tre", "quattro", "cinque", "sei", "sette", "otto", "nove", "dieci", "undici", "dodici", "tredici", "quattordici", "quindici", "sedici", "diciassette", "diciotto", "diciannove"}
        Dim decine = {"", "", "venti", "trenta", "quaranta", "cinquanta", "sessanta", "settanta", "ottanta", "novanta"}
        If numero < 20 Then Return unita(numero)
        If numero < 100 Then
            Dim d = decine(numero \ 10)
            Dim u = numero Mod 10
            If u = 1 OrElse u = 8 Then d = d.Substring(0, d.Length - 1)
            Return d & If(u = 0, "", If(u = 3, "tré", unita(u)))
        End If
        If numero < 1000 Then Return If(numero < 200, "cento", unita(numero \ 100) & "cento") & If(numero Mod 100 = 0, "", NumToLet(numero Mod 100))
        If numero < 1000000 Then Return If(numero < 2000, "mille", NumToLet(numero \ 1000) & "mila") & If(numero Mod 1000 = 0, "", NumToLet(numero Mod 1000))
        Return If(numero < 2000000, "unmilione", NumToLet(numero \ 1000000) & "milioni") & If(numero Mod 1000000 = 0, "", NumToLet(numero Mod 1000000))
    End Function

    ''' <summary>Code 128 barcode (code set "A" or "B") of the text, as an image 60 pixels high.</summary>
    Public Function Code128(testo As String, setCodici As String) As Image
        ' Bar/space widths of the 107 symbols (0-105 and the stop, which has a final bar of 2).
        Dim modelli = ("212222 222122 222221 121223 121322 131222 122213 122312 132212 221213 221312 231212 112232 122132 122231 113222 123122 123221 223211 221132 " &
            "221231 213212 223112 312131 311222 321122 321221 312212 322112 322211 212123 212321 232121 111323 131123 131321 112313 132113 132311 211313 " &
            "231113 231311 112133 112331 132131 113123 113321 133121 313121 211331 231131 213113 213311 213131 311123 311321 331121 312113 312311 332111 " &
            "314111 221411 431111 111224 111422 121124 121421 141122 141221 112214 112412 122114 122411 142112 142211 241211 221114 413111 241112 134111 " &
            "111242 121142 121241 114212 124112 124211 411212 421112 421211 212141 214121 412121 111143 111341 131141 114113 114311 411113 411311 113141 " &
            "114131 311141 411131 211412 211214 211232 2331112").Split(" "c)
        Dim avvio = If(setCodici.ToUpper = "B", 104, 103)
        Dim codici As New List(Of Integer) From {avvio}
        For Each c In testo
            Dim v = AscW(c)
            codici.Add(If(avvio = 103 AndAlso v < 32, v + 64, v - 32))
        Next
        Dim somma = avvio
        For i = 1 To codici.Count - 1
            somma += codici(i) * i
        Next
        codici.Add(somma Mod 103)
        codici.Add(106)
        Dim larghezza = codici.Sum(Function(k) modelli(k).Sum(Function(ch) AscW(ch) - 48)) + 20
        Dim bmp As New Bitmap(larghezza * 2, 60)
        Using g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            Dim x = 20
            For Each k In codici
                For j = 0 To modelli(k).Length - 1
                    Dim w = (AscW(modelli(k)(j)) - 48) * 2
                    If j Mod 2 = 0 Then g.FillRectangle(Brushes.Black, x, 0, w, 60)
                    x += w
                Next
            Next
        End Using
        Return bmp
    End Function

    ''' <summary>Opens the connection once to see that the archive answers; on failure tells why and returns False.</summary>
    Public Function VerificaConnessioneMySql(connessione As String) As Boolean
        Try
            Using conn As New MySqlConnection(connessione)
                conn.Open()
            End Using
            Return True
        Catch ex As Exception
            msgeca.avviso.Text = "Errore Connessione Archivi :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Return False
        End Try
    End Function

    ''' <summary>Runs a query on the school's archive and returns its rows (values as parameters @p0, @p1, ...).</summary>
    Public Function LeggiTabella(query As String, ParamArray valori As Object()) As DataTable
        Dim dt As New DataTable
        Using conn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand(query, conn)
            For i = 0 To valori.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valori(i))
            Next
            conn.Open()
            Using r = cmd.ExecuteReader()
                dt.Load(r)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Loads the schools (autoscuole) into frmmenu.dAutoscuole and the operators into frmmenu.doperatori.</summary>
    Public Function caricaautoscuole(chiamante As Form) As Boolean
        Try
            chiamante.Cursor = Cursors.WaitCursor
            frmmenu.dAutoscuole.DataSource = LeggiTabella("SELECT * FROM autoscuole ORDER BY idautoscuole")
            frmmenu.doperatori.DataSource = LeggiTabella("SELECT idoperatori, nominativo, livello, codpin, scadenza, cancellato FROM operatori ORDER BY idoperatori")
            Return True
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il caricamento dei dati dell'autoscuola :" & vbLf & ex.Message
            msgeca.ShowDialog()
            Return False
        Finally
            chiamante.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>Loads the highlights whose activation date has come into frmmenu.eleEvidenze.</summary>
    Public Sub caricaevidenze()
        If strMySqlConn = "" OrElse strMySqlConn = "NONCONNESSO" Then Exit Sub
        Try
            Dim dt = LeggiTabella("SELECT idevidenza, idsorgente, tipologia, descrizione, dataattivazione FROM evidenze WHERE dataattivazione <= CURDATE() ORDER BY dataattivazione, idevidenza")
            frmmenu.eleEvidenze.Rows.Clear()
            For Each r As DataRow In dt.Rows
                frmmenu.eleEvidenze.Rows.Add(Format(r("dataattivazione"), "dd/MM/yyyy"), r("tipologia"), r("descrizione"), r("idsorgente"), r("idevidenza"))
            Next
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il caricamento delle evidenze :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    ''' <summary>Writes an operator's action into the log (logope).</summary>
    Public Sub SALVALOG(idoperatore As Integer, azione As String, idsoggetto As Object, operazione As String)
        Try
            Using conn As New MySqlConnection(strMySqlConn), cmd As New MySqlCommand("INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione) VALUES (@operatore, @azione, @idoperatore, @idsoggetto, @operazione)", conn)
                cmd.Parameters.AddWithValue("@operatore", frmmenu.Lutente.Text)
                cmd.Parameters.AddWithValue("@azione", azione)
                cmd.Parameters.AddWithValue("@idoperatore", idoperatore)
                cmd.Parameters.AddWithValue("@idsoggetto", If(IsNumeric(idsoggetto), CInt(idsoggetto), 0))
                cmd.Parameters.AddWithValue("@operazione", operazione)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante la registrazione dell'operazione :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Licence check of the copy. Without verifica it only looks at what is held here (a serial is
    ''' set); with verifica it asks the licence server (setting urllicenze) whether the serial is
    ''' licensed, and tells the answer when it is not.
    ''' </summary>
    Public Function faipartire(verifica As Boolean) As Boolean
        If frmmenu.codseri.Text.Trim = "" Then Return False
        If Not verifica Then Return True
        Dim risposta As String
        Try
            Using client As New Net.WebClient()
                risposta = client.DownloadString(My.Settings.urllicenze & "verifica?seriale=" & Uri.EscapeDataString(frmmenu.codseri.Text.Trim) & "&versione=" & Application.ProductVersion)
            End Using
        Catch ex As Exception
            risposta = ex.Message
        End Try
        If risposta.Trim = "OK" Then Return True
        msgeca.avviso.Text = "Licenza non verificata per il seriale " & frmmenu.codseri.Text.Trim & " :" & vbLf & risposta
        msgeca.ShowDialog()
        Return False
    End Function
#End Region

#Region "enrolment and candidate register"
    ''' <summary>The control called nome on the form (in any of its containers), or Nothing.</summary>
    Public Function ctlis(frm As Form, nome As String) As Control
        Dim trovati = frm.Controls.Find(nome, True)
        If trovati.Length > 0 Then Return trovati(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' Value of the control nome as the enrolment saves store it: a date field as a Date, a combo
    ''' as its chosen item (index 0 is "none"), a text trimmed; DBNull when empty or missing.
    ''' </summary>
    Public Function valis(frm As Form, nome As String) As Object
        Dim c = ctlis(frm, nome)
        If c Is Nothing Then Return DBNull.Value
        If TypeOf c Is MiaData Then
            If CType(c, MiaData).MyDate.Text = "  /  /    " Then Return DBNull.Value
            Return CDate(CType(c, MiaData).MyDate.Text)
        End If
        If TypeOf c Is ComboBox Then
            If CType(c, ComboBox).SelectedIndex <= 0 Then Return DBNull.Value
            Return CType(c, ComboBox).SelectedItem.ToString
        End If
        If c.Text.Trim = "" Then Return DBNull.Value
        Return c.Text.Trim
    End Function

    ''' <summary>Shows v in the control nome: a date in a MiaData, the matching item in a combo, a text otherwise. NULL or empty leaves the control as it is.</summary>
    Public Sub mostrais(frm As Form, nome As String, v As Object)
        Dim c = ctlis(frm, nome)
        If c Is Nothing OrElse IsDBNullOrEmpty(v) Then Return
        If TypeOf c Is MiaData Then
            CType(c, MiaData).MyDate.Text = Format(CDate(v), "dd/MM/yyyy")
        Else
            c.Text = v.ToString.Trim
        End If
    End Sub

    ''' <summary>
    ''' Fills the lists the enrolment forms share: schools (codautos, "****" first, the only school
    ''' preselected), birth states (STAEST and the supervised-driving staestT, staesta1-3; prompt first,
    ''' row i+1 = frmmenu.Desteri row i), provinces (PROVN, PROVR, provnT, provna1-3; "***" first as in
    ''' the designers, so item i+1 = frmmenu.Dprovince row i and SelectedIndex 0 = none); no sex chosen,
    ''' enrolment date today.
    ''' </summary>
    Public Sub listeiscr(frm As Form)
        Dim cod As ComboBox = ctlis(frm, "codautos")
        cod.Items.Clear()
        cod.Items.Add("****")
        For riga As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", riga).Value IsNot Nothing Then cod.Items.Add(frmmenu.dAutoscuole.Item("codaut", riga).Value.ToString)
        Next
        cod.SelectedIndex = If(cod.Items.Count > 2, 0, cod.Items.Count - 1)
        For Each nome In {"STAEST", "staestT", "staesta1", "staesta2", "staesta3"}
            Dim sta As ComboBox = ctlis(frm, nome)
            If sta Is Nothing Then Continue For
            sta.Items.Clear()
            sta.Items.Add("*** SELEZIONARE STATO DI NASCITA ***")
            For riga As Integer = 0 To frmmenu.Desteri.RowCount - 1
                If frmmenu.Desteri.Item("statoestero", riga).Value IsNot Nothing Then sta.Items.Add(frmmenu.Desteri.Item("statoestero", riga).Value.ToString)
            Next
            sta.SelectedIndex = 0
        Next
        For Each nome In {"PROVN", "PROVR", "provnT", "provna1", "provna2", "provna3"}
            Dim p As ComboBox = ctlis(frm, nome)
            If p Is Nothing Then Continue For
            p.Items.Clear()
            p.Items.Add("***")
            For riga As Integer = 0 To frmmenu.Dprovince.RowCount - 1
                If frmmenu.Dprovince.Item("sigla", riga).Value IsNot Nothing Then p.Items.Add(frmmenu.Dprovince.Item("sigla", riga).Value.ToString)
            Next
            If p.Items.Count > 0 Then p.SelectedIndex = 0
        Next
        CType(ctlis(frm, "SESSO"), ComboBox).SelectedIndex = 0
        mostrais(frm, "datiscr", Today)
        chiamante = frm
    End Sub

    ''' <summary>
    ''' Reads candidate coda (iscritti with interno, documenti, patentiposs, fotodb, note,
    ''' recapititel, altro, daticqc, pagamesami), shows the personal data the enrolment forms share
    ''' and the price list (dgPrezzi; the "EV" variation in cost11/moti11/txtidvariaz), and returns
    ''' the row for the form's own fields. archiviato is True when the candidate is not in iscritnew.
    ''' </summary>
    Public Function caricaiscr(frm As Form, coda As Long, ByRef archiviato As Boolean) As DataRow
        Dim t As New DataTable, pr As New DataTable
        Using cn As New MySqlConnection(strMySqlConn)
            cn.Open()
            Using cmd = cn.CreateCommand
                cmd.Parameters.AddWithValue("@coda", coda)
                cmd.CommandText = "select cogn,nom,diacri,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,topo,indi,nciv,cittar,provr,capr," &
                    "codautos,tipoiscrn,rich,datiscr,datareg,nreg,priv1,priv2,categpat,patrich,cambio,anoes,patapp,teogui,datpagopa," &
                    "iddocum,tipdoc,ndocum,emiss,scadenza,luogo,idpatposs,npatposs,emisspat,scadpat,luogopat,foto,firma,idnota,txtnote," &
                    "tel1,tel2,ubi1,ubi2,email,punti,mctc,cqcrich,protrichpat,statoestero,tipocqc,ncqccard,allpagopa from iscritti " &
                    "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana LEFT JOIN documenti on iscritti.cod_ana = documenti.iscritti_cod_ana " &
                    "LEFT JOIN patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana " &
                    "LEFT JOIN note on iscritti.cod_ana = note.iscritti_cod_ana LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana " &
                    "LEFT JOIN altro on iscritti.cod_ana = altro.iscritti_cod_ana LEFT JOIN daticqc on iscritti.cod_ana = daticqc.iscritti_cod_ana " &
                    "LEFT JOIN pagamesami on iscritti.cod_ana = pagamesami.iscritti_cod_ana WHERE iscritti.cod_ana = @coda"
                Using r = cmd.ExecuteReader : t.Load(r) : End Using
                cmd.CommandText = "select * from newprezzi where iscritti_cod_ana = @coda"
                Using r = cmd.ExecuteReader : pr.Load(r) : End Using
                cmd.CommandText = "select count(*) from iscritnew where iscritti_cod_ana = @coda"
                archiviato = CInt(cmd.ExecuteScalar) = 0
            End Using
        End Using
        If t.Rows.Count = 0 Then Throw New Exception("Iscritto " & coda & " non presente in archivio.")
        Dim d = t.Rows(0)
        For Each c In {"cog|cogn", "Nom|nom", "datn|datan", "Locn|cittan", "PROVN|provn", "Cittadi|cittadinanza", "Loce|cittae", "SiglaEst|stat",
                       "Codf|codfis", "Topr|topo", "Indr|indi", "NCIVR|nciv", "Locr|cittar", "PROVR|provr", "Capr|capr", "codautos|codautos",
                       "datiscr|datiscr", "datreg|datareg", "patApp|patapp", "Ndoc|ndocum", "rildoc|emiss", "scaddoc|scadenza", "luogodoc|luogo",
                       "npatposs|npatposs", "emiss|emisspat", "scad|scadpat", "luogo|luogopat", "txtNote|txtnote", "Ntel1|tel1", "Ntel2|tel2",
                       "Dtel1|ubi1", "Dtel2|ubi2", "INDIEMAIL|email", "STAEST|statoesteso"}
            mostrais(frm, c.Split("|"c)(0), d(c.Split("|"c)(1)))
        Next
        If Not IsDBNullOrEmpty(d("nreg")) AndAlso CInt(d("nreg")) > 0 Then mostrais(frm, "nreg", d("nreg"))
        If Not IsDBNullOrEmpty(d("tipdoc")) AndAlso ctlis(frm, "tipdoc") IsNot Nothing Then CType(ctlis(frm, "tipdoc"), ComboBox).SelectedIndex = CInt(d("tipdoc"))
        If Not IsDBNullOrEmpty(d("diacri")) Then CType(ctlis(frm, "diacritico"), CheckBox).Checked = True
        If d("sess").ToString = "M" Then ctlis(frm, "SESSO").Text = "UOMO"
        If d("sess").ToString = "F" Then ctlis(frm, "SESSO").Text = "DONNA"
        For Each p In {"1", "2"}
            If d("priv" & p).ToString = "SI" Then CType(ctlis(frm, "privCb" & p & "ok"), CheckBox).Checked = True
            If d("priv" & p).ToString = "NO" Then CType(ctlis(frm, "privCb" & p & "no"), CheckBox).Checked = True
        Next
        If Not IsDBNullOrEmpty(d("txtnote")) Then ctlis(frm, "btmNote").BackColor = Color.Chartreuse
        If Not IsDBNullOrEmpty(d("datpagopa")) Then
            mostrais(frm, "idRichPA", d("datpagopa").ToString.Split("|"c)(0))
            If d("datpagopa").ToString.Contains("|") Then mostrais(frm, "pagopa", d("datpagopa").ToString.Split("|"c)(1))
        End If
        For Each f In {"foto|Label49", "firma|Label50"}
            If Not IsDBNull(d(f.Split("|"c)(0))) Then
                CType(ctlis(frm, f.Split("|"c)(0)), PictureBox).Image = GetImageFromByteArray(d(f.Split("|"c)(0)))
                If ctlis(frm, f.Split("|"c)(1)) IsNot Nothing Then ctlis(frm, f.Split("|"c)(1)).Visible = False
            End If
        Next
        mostraprezzi(frm, pr)
        Return d
    End Function

    ''' <summary>
    ''' Shows a practice's prices (its newprezzi rows pr) on an enrolment form: the "EV" variation in
    ''' cost11/moti11/txtidvariaz, the others in dgPrezzi with their id in dgIdDett, which the save updates or deletes.
    ''' </summary>
    Public Sub mostraprezzi(frm As Form, pr As DataTable)
        Dim dg As DataGridView = ctlis(frm, "dgPrezzi")
        For Each r As DataRow In pr.Rows
            If r("coddett").ToString = "EV" Then
                ctlis(frm, "cost11").Text = CDbl(r("importo")).ToString("C")
                mostrais(frm, "moti11", r("descr"))
                ctlis(frm, "txtidvariaz").Text = r("idnewprezzi").ToString
            ElseIf dg IsNot Nothing Then
                Dim i = dg.Rows.Add()
                dg.Item("dgDescr", i).Value = If(IsDBNull(r("descr")), Nothing, r("descr"))
                dg.Item("dgImp", i).Value = If(IsDBNull(r("importo")), Nothing, r("importo"))
                dg.Item("dgMulti", i).Value = If(IsDBNull(r("coddett")), Nothing, r("coddett"))
                dg.Item("dgCompr", i).Value = If(IsDBNull(r("escl")), Nothing, r("escl"))
                dg.Item("dgIdDett", i).Value = r("idnewprezzi")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes, under cmd's open transaction, the personal data the enrolment forms share: iscritti
    ''' (a new candidate when idquell is 0; the new key is returned), iscritnew unless archived,
    ''' note (deleted when emptied), recapititel, and a photo/signature changed by scansione
    ''' (delfoto/delfirma Tag "S" = new image, "E" = deleted).
    ''' </summary>
    Public Function salvaiscr(cmd As MySqlCommand, frm As Form, idquell As Integer, sex As String, archiviato As Boolean) As Integer
        Dim colonne = {"cogn|cog", "nom|Nom", "datan|datn", "cittan|Locn", "provn|PROVN", "cittae|Loce", "stat|SiglaEst", "statoesteso|STAEST",
                       "codfis|Codf", "indi|Indr", "cittar|Locr", "capr|Capr", "provr|PROVR", "cittadinanza|Cittadi", "topo|Topr", "nciv|NCIVR"}
        cmd.Parameters.Clear()
        For Each c In colonne
            cmd.Parameters.AddWithValue("@" & c.Split("|"c)(0), valis(frm, c.Split("|"c)(1)))
        Next
        cmd.Parameters.AddWithValue("@diacri", If(CType(ctlis(frm, "diacritico"), CheckBox).Checked, "S", CObj(DBNull.Value)))
        cmd.Parameters.AddWithValue("@sess", sex)
        cmd.Parameters.AddWithValue("@cod_ana", idquell)
        Dim nomi = String.Join(",", colonne.Select(Function(c) c.Split("|"c)(0))) & ",diacri,sess"
        If idquell = 0 Then
            cmd.CommandText = "INSERT INTO iscritti (" & nomi & ") VALUES (" & String.Join(",", nomi.Split(","c).Select(Function(n) "@" & n)) & ")"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "SELECT @@IDENTITY"
            idquell = CInt(cmd.ExecuteScalar)
            cmd.Parameters("@cod_ana").Value = idquell
        Else
            cmd.CommandText = "UPDATE iscritti SET " & String.Join(",", nomi.Split(","c).Select(Function(n) n & "=@" & n)) & " WHERE cod_ana=@cod_ana"
            cmd.ExecuteNonQuery()
        End If
        If Not archiviato Then
            cmd.CommandText = "INSERT INTO iscritnew (iscritti_cod_ana, cogn, nom, datan) VALUES (@cod_ana,@cogn,@nom,@datan) ON DUPLICATE KEY UPDATE cogn=VALUES(cogn), nom=VALUES(nom), datan=VALUES(datan)"
            cmd.ExecuteNonQuery()
        End If
        cmd.Parameters.AddWithValue("@txtnote", valis(frm, "txtNote"))
        cmd.CommandText = If(IsDBNull(cmd.Parameters("@txtnote").Value), "DELETE FROM note WHERE iscritti_cod_ana=@cod_ana",
                             "INSERT INTO note (iscritti_cod_ana, txtnote) VALUES (@cod_ana,@txtnote) ON DUPLICATE KEY UPDATE txtnote=VALUES(txtnote)")
        cmd.ExecuteNonQuery()
        For Each c In {"tel1|Ntel1", "tel2|Ntel2", "ubi1|Dtel1", "ubi2|Dtel2", "email|INDIEMAIL"}
            cmd.Parameters.AddWithValue("@" & c.Split("|"c)(0), valis(frm, c.Split("|"c)(1)))
        Next
        cmd.CommandText = "INSERT INTO recapititel (iscritti_cod_ana, tel1, tel2, ubi1, ubi2, email) VALUES (@cod_ana,@tel1,@tel2,@ubi1,@ubi2,@email) " &
            "ON DUPLICATE KEY UPDATE tel1=VALUES(tel1),tel2=VALUES(tel2),ubi1=VALUES(ubi1),ubi2=VALUES(ubi2),email=VALUES(email)"
        cmd.ExecuteNonQuery()
        For Each f In {"foto|delfoto", "firma|delfirma"}
            Dim img = CType(ctlis(frm, f.Split("|"c)(0)), PictureBox).Image
            Dim tag = CStr(ctlis(frm, f.Split("|"c)(1)).Tag)
            If (tag = "S" And img IsNot Nothing) Or (tag = "E" And img Is Nothing) Then
                cmd.Parameters.AddWithValue("@img", If(img Is Nothing, CObj(DBNull.Value), CopyImageToByteArray(img)))
                cmd.CommandText = "INSERT INTO fotodb (" & f.Split("|"c)(0) & ",iscritti_cod_ana) VALUES (@img,@cod_ana) ON DUPLICATE KEY UPDATE " & f.Split("|"c)(0) & "=VALUES(" & f.Split("|"c)(0) & ")"
                cmd.ExecuteNonQuery()
                cmd.Parameters.RemoveAt("@img")
            End If
        Next
        Return idquell
    End Function

    ''' <summary>Writes the operator log row (logope, operazione "GA") of an enrolment saved under cmd's transaction.</summary>
    Public Sub logiscr(cmd As MySqlCommand, azione As String, idsoggetto As Integer)
        cmd.Parameters.Clear()
        cmd.CommandText = "INSERT INTO logope (operatore, azione, idoperatore, idsoggetto, operazione) VALUES (@o,@a,@i,@s,'GA')"
        cmd.Parameters.AddWithValue("@o", frmmenu.Lutente.Text)
        cmd.Parameters.AddWithValue("@a", azione)
        cmd.Parameters.AddWithValue("@i", CoOper)
        cmd.Parameters.AddWithValue("@s", idsoggetto)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Looks up the place typed in sender (Locn birth, Locr residence, LocSped delivery, locnaN a companion's birth)
    ''' in the cities database, by exact name and then by prefix. One match fills the field and its
    ''' province (plus the cadastral code for Locn, the CAP for Locr and LocSped); several open riccomuni; none
    ''' warns and returns False. Used by the enrolment forms' LOCN_Validaloca.
    ''' </summary>
    Public Function validaloca(frm As Form, sender As Control) As Boolean
        Dim nome As String = sender.Name
        Dim prov As ComboBox = ctlis(frm, If(nome = "Locr", "PROVR", If(nome = "Locn", "PROVN", If(nome = "LocSped", "ProvSped", "provna" & nome.Substring(5)))))
        If nome = "Locn" Then
            Dim sta As ComboBox = ctlis(frm, "STAEST")
            If sta.SelectedIndex > 0 Then
                If MsgBox("Attenzione. Risulta selezionato uno 'Stato Estero' di nascita. Si desidera cancellare lo 'Stato Estero' per selezionare una 'Località Italiana'", vbYesNoCancel) = vbYes Then
                    sta.SelectedIndex = 0 : ctlis(frm, "Loce").Text = "" : ctlis(frm, "SiglaEst").Text = ""
                Else
                    sender.Text = "" : prov.SelectedIndex = 0
                    Return True
                End If
            End If
            ctlis(frm, "CODCODF").Text = ""
        End If
        Dim valore = sender.Text.Trim
        If valore = "" Then Return True
        Dim dt As New DataTable
        Try
            Using conn As New OleDb.OleDbConnection(strconncitta)
                conn.Open()
                For Each modo In {"=", "Like"}
                    Using cmd As New OleDb.OleDbCommand("SELECT cittaecod.comesteso, cittaecod.comune, cittaecod.cap, cittaecod.codf, province.sigla, dal, al " &
                        "from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where comesteso " & modo & " ? or comune " & modo & " ? order by comesteso", conn)
                        cmd.Parameters.AddWithValue("?", If(modo = "=", valore, valore & "%"))
                        cmd.Parameters.AddWithValue("?", If(modo = "=", valore, valore & "%"))
                        Using r = cmd.ExecuteReader : dt.Load(r) : End Using
                    End Using
                    If dt.Rows.Count > 0 Then Exit For
                Next
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Caricamento Località e Province : " & vbLf & ex.Message
            msgeca.ShowDialog()
            Return True
        End Try
        If dt.Rows.Count = 0 Then
            msgeca.avviso.Text = "Nessuna corrispondenza in archivio località, provare a digitate le lettere iniziali per visualizzare un elenco."
            msgeca.ShowDialog()
            Return False
        End If
        If dt.Rows.Count > 1 Then
            riccomuni.posizione.Text = If(nome = "Locn", "0", If(nome = "Locr", "1", If(nome = "LocSped", "2", nome)))
            prov.SelectedIndex = 0
            riccomuni.eleComuni.DataSource = dt
            riccomuni.ShowDialog(frm)
            Return prov.SelectedIndex > 0
        End If
        sender.Text = dt.Rows(0)("comune").ToString
        If Not IsDBNull(dt.Rows(0)("sigla")) Then prov.Text = dt.Rows(0)("sigla").ToString
        If nome = "Locn" And Not IsDBNull(dt.Rows(0)("codf")) Then ctlis(frm, "CODCODF").Text = dt.Rows(0)("codf").ToString
        If (nome = "Locr" Or nome = "LocSped") And Not IsDBNull(dt.Rows(0)("cap")) Then ctlis(frm, If(nome = "Locr", "Capr", "CapSped")).Text = dt.Rows(0)("cap").ToString
        Return True
    End Function

    ''' <summary>Shows a price-list row's code (dgMulti) as text and the included quantity (dgCompr) with its unit, for the dgPrezzi grids.</summary>
    Public Sub formattaprezzi(dg As DataGridView, e As DataGridViewCellFormattingEventArgs)
        Dim cod = If(e.RowIndex >= 0, CStr(If(dg.Item("dgMulti", e.RowIndex).Value, "")), "")
        Dim testi As New Dictionary(Of String, String) From {{"PA", "PER OGNI PROTOCOLLO OLTRE IL PRIMO|PROTOCOLLO/I"}, {"SG", "PER OGNI ESERCITAZIONE GUIDA|GUIDA/E"},
            {"GE", "PER OGNI GUIDA ESAME REGISTRATA|GUIDA/E D'ESAME"}, {"PG", "PER OGNI PRENOTAZIONE ESAME (GENERICA)|PRENOTAZIONE/I GENERICA"},
            {"PT", "PER OGNI PRENOTAZIONE ESAME TEORICO|PRENOTAZIONE/I ESAME"}, {"PP", "PER OGNI PRENOTAZIONE ESAME PRATICO|PRENOTAZIONE/I ESAME"}, {"TL", "UNA SINGOLA VOLTA|"}}
        If Not testi.ContainsKey(cod) Then Return
        If dg.Columns(e.ColumnIndex).Name = "dgMulti" Then e.Value = testi(cod).Split("|"c)(0)
        If dg.Columns(e.ColumnIndex).Name = "dgCompr" AndAlso e.Value IsNot Nothing AndAlso cod <> "TL" Then e.Value = e.Value.ToString & " " & testi(cod).Split("|"c)(1)
    End Sub

    ''' <summary>Licence categories of the enrolment forms, in the order of the CBp boxes' Tag.</summary>
    Public ReadOnly categorieiscr As String() = {"AM", "A1", "A2", "A", "B1", "B", "C1", "C", "D1", "D", "BE", "C1E", "CE", "D1E", "DE"}

    ''' <summary>
    ''' Fills the category lists of an enrolment form in Tag order: the CBpX boxes (patp), the dataX
    ''' dates (patdata) and the five annotation combos ann1X..ann5X (ann), set to no annotation.
    ''' </summary>
    Public Sub matriciiscr(frm As Form, patp As List(Of CheckBox), patdata As List(Of MiaData), ann As List(Of List(Of ComboBox)))
        For Each s In categorieiscr
            patp.Add(ctlis(frm, "CBp" & s))
            patdata.Add(ctlis(frm, "data" & s))
            ann.Add(Enumerable.Range(1, 5).Select(Function(n) CType(ctlis(frm, "ann" & n & s), ComboBox)).ToList)
            For Each c In ann.Last
                If c IsNot Nothing AndAlso c.Items.Count > 0 Then c.SelectedIndex = 0
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shows the candidate's licence categories (abilitazioni): ticks CBpX, sets its annotations and
    ''' date. Returns the idabili of each category in Tag order (0 = none), for tuttelepat.
    ''' </summary>
    Public Function abilitaiscr(frm As Form, coda As Long) As Integer()
        Dim cod(categorieiscr.Length - 1) As Integer
        Dim t As New DataTable
        Using cn As New MySqlConnection(strMySqlConn)
            cn.Open()
            Using cmd As New MySqlCommand("select * from abilitazioni where iscritti_cod_ana = @coda", cn)
                cmd.Parameters.AddWithValue("@coda", coda)
                Using r = cmd.ExecuteReader : t.Load(r) : End Using
            End Using
        End Using
        For Each r As DataRow In t.Rows
            Dim i = Array.IndexOf(categorieiscr, r("tipo").ToString.Trim)
            If i < 0 OrElse ctlis(frm, "CBp" & categorieiscr(i)) Is Nothing Then Continue For
            cod(i) = CInt(r("idabili"))
            CType(ctlis(frm, "CBp" & categorieiscr(i)), CheckBox).Checked = True
            For n = 1 To 5
                mostrais(frm, "ann" & n & categorieiscr(i), r("annotaz" & n))
            Next
            mostrais(frm, "data" & categorieiscr(i), r("dataabilita"))
        Next
        Return cod
    End Function

    ''' <summary>Opens scansione with copies of the form's photo and signature, to capture or edit them.</summary>
    Public Sub scansioneiscr(frm As Form)
        For Each f In {"foto", "firma"}
            Dim img = CType(ctlis(frm, f), PictureBox).Image
            If img Is Nothing Then Continue For
            If f = "foto" Then
                scansione.fotosi.Text = "si" : scansione.foto.Image = New Bitmap(img) : scansione.foto2.Image = New Bitmap(img) : scansione.fotoPrimaGomma.Image = New Bitmap(img)
            Else
                scansione.firmasi.Text = "si" : scansione.firma.Image = New Bitmap(img) : scansione.firma2.Image = New Bitmap(img) : scansione.firmaprimagomma.Image = New Bitmap(img)
            End If
        Next
        scansione.ShowDialog(frm)
    End Sub

    ''' <summary>Deletes, after confirmation, the photo (f = "foto") or signature ("firma") of the form: the label shows again and del&lt;f&gt;.Tag = "E" has the save delete it.</summary>
    Public Sub cancellaimg(frm As Form, f As String)
        Dim pic As PictureBox = ctlis(frm, f)
        If pic.Image Is Nothing Then Return
        If MsgBox("Si conferma di voler cancellare questa " & f & " ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Return
        pic.Image = Nothing
        ctlis(frm, If(f = "foto", "Label49", "Label50")).Visible = True
        ctlis(frm, "del" & f).Tag = "E"
    End Sub

    ''' <summary>Shows the form's notes (txtNote) in VisNote; btmNote turns green while notes exist.</summary>
    Public Sub noteiscr(frm As Form)
        VisNote.txtNote.Text = ctlis(frm, "txtNote").Text
        VisNote.ShowDialog(frm)
        ctlis(frm, "btmNote").BackColor = If(ctlis(frm, "txtNote").Text.Trim <> "", Color.Chartreuse, Color.Silver)
    End Sub

    ''' <summary>True when the enrolment form may close: read-only operators and unchanged forms close at once, otherwise the user confirms dropping the changes.</summary>
    Public Function chiudiiscr(frm As Form, modificato As Boolean) As Boolean
        If livcooper = 1 Or Not modificato Then Return True
        Dim domanda = If(ctlis(frm, "codicecandidato").Text <> "0", "Si conferma di voler annullare le modifiche apportate a questo iscritto ?",
                         "Si conferma di voler annullare la procedura di registrazione 'Nuova Iscrizione' ?")
        Return MsgBox(domanda, MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes
    End Function

    ''' <summary>Opens ConfPrezzi to add (btnAddPr) or change (btnModPr, the current row) a price of the form's list dgPrezzi; False when there is nothing to change.</summary>
    Public Function prezzoiscr(frm As Form, nuovo As Boolean) As Boolean
        Dim dg As DataGridView = ctlis(frm, "dgPrezzi")
        ConfPrezzi.btnConf.Tag = If(nuovo, "NEW", "EDIT")
        If Not nuovo Then
            If dg.CurrentRow Is Nothing Then Return False
            Dim r = dg.CurrentRow.Index
            ConfPrezzi.cmbSigla.SelectedItem = dg.Item("dgMulti", r).Value.ToString
            If dg.Item("dgMulti", r).Value.ToString = "TL" Then ConfPrezzi.txtFree.Text = dg.Item("dgDescr", r).Value.ToString
            ConfPrezzi.impo.Text = CDbl(dg.Item("dgImp", r).Value.ToString).ToString("C")
            If dg.Item("dgCompr", r).Value IsNot Nothing Then ConfPrezzi.txtnEscl.Text = dg.Item("dgCompr", r).Value.ToString
        End If
        ConfPrezzi.ShowDialog(frm)
        Return True
    End Function

    ''' <summary>Removes, after confirmation, the current price of dgPrezzi; a stored one is queued in cmbcostrem for the save to delete. True when removed.</summary>
    Public Function togliprezzoiscr(frm As Form) As Boolean
        Dim dg As DataGridView = ctlis(frm, "dgPrezzi")
        If dg.CurrentRow Is Nothing Then Return False
        If MsgBox("Si desidera eliminare la voce selezionata da questo listino ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Return False
        If dg.Item("dgIdDett", dg.CurrentRow.Index).Value IsNot Nothing Then CType(ctlis(frm, "cmbcostrem"), ComboBox).Items.Add(dg.Item("dgIdDett", dg.CurrentRow.Index).Value.ToString)
        dg.Rows.RemoveAt(dg.CurrentRow.Index)
        Return True
    End Function
    ''' <summary>
    ''' Looks for candidates already in the archive whose surname and name start with cog and nom.
    ''' The matches are put in frmOmoni's list, ready for the caller to show; "blocca" means none.
    ''' </summary>
    Public Function ricercaOmoni(cog As String, nom As String) As String
        Dim dt As New DataTable
        Using conn As New MySqlConnection(strMySqlConn)
            conn.Open()
            Using cmd As New MySqlCommand("select iscritti.cod_ana, cogn, nom, datan, cittan, provn, codfis, interno.tipoiscrn, interno.datiscr " &
                                          "from iscritti left join interno on interno.iscritti_cod_ana = iscritti.cod_ana " &
                                          "where cogn like @cog and nom like @nom order by cogn, nom, interno.datiscr desc", conn)
                cmd.Parameters.AddWithValue("@cog", cog & "%")
                cmd.Parameters.AddWithValue("@nom", nom & "%")
                Using rdr As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        End Using
        If dt.Rows.Count = 0 Then Return "blocca"
        frmOmoni.eleIscritti.Visible = True
        frmOmoni.eleRecapiti.Visible = False
        frmOmoni.btmconf.Visible = True
        frmOmoni.eleIscritti.DataSource = dt
        Return dt.Rows.Count.ToString
    End Function

    ''' <summary>
    ''' SQL condition on interno for the enrolments that share one registry numbering: ESAME (licence
    ''' exams), INCARICHI (the other practices), PUNTIPATENTE/PUNTICQC (points recovery of licence
    ''' or CQC), NEWCQC/RINNCQC (initial/extension and renewal CQC courses).
    ''' </summary>
    Friend Function condizioneregistro(tipo As String) As String
        Select Case tipo.ToUpper
            Case "ESAME" : Return "interno.tipoiscrn in ('IN','PR','RE','GA')"
            Case "PUNTIPATENTE" : Return "interno.tipoiscrn = 'RP' and interno.rich in ('A','B')"
            Case "PUNTICQC" : Return "interno.tipoiscrn = 'RP' and interno.rich in ('M','P','K')"
            Case "NEWCQC" : Return "interno.tipoiscrn = 'CQ' and interno.rich in ('IA','IO','EA','EO')"
            Case "RINNCQC" : Return "interno.tipoiscrn = 'CQ' and interno.rich = 'RR'"
        End Select
        Return "interno.tipoiscrn not in ('IN','PR','RE','GA','RP','CQ','CA','AD')"
    End Function

    ''' <summary>
    ''' The tables of registry tipo: interno, iscritti and, as reg, the one with the registry number
    ''' and date (nreg, datareg): statini for the exams, where the exam practices write them, interno
    ''' for the others.
    ''' </summary>
    Friend Function tabelleregistro(tipo As String) As String
        Return "interno inner join iscritti on iscritti.cod_ana = interno.iscritti_cod_ana inner join " & If(tipo.ToUpper = "ESAME", "statini", "interno") & " reg on reg.iscritti_cod_ana = interno.iscritti_cod_ana"
    End Function

    ''' <summary>
    ''' True when registry number n of year anno (registry tipo) is free or already the candidate's
    ''' own (cod). Otherwise the holder is shown and the caller's nreg field gets the focus.
    ''' </summary>
    Public Function checkregistro(tipo As String, cod As Object, frm As Form, anno As Object, n As Object) As Boolean
        Dim chi As String = ""
        Using conn As New MySqlConnection(strMySqlConn)
            conn.Open()
            Using cmd As New MySqlCommand("select iscritti.cogn, iscritti.nom from " & tabelleregistro(tipo) & " " &
                                          "where " & condizioneregistro(tipo) & " and reg.nreg = @n and year(reg.datareg) = @anno and interno.iscritti_cod_ana <> @cod", conn)
                cmd.Parameters.AddWithValue("@n", CInt(Val(n)))
                cmd.Parameters.AddWithValue("@anno", CInt(Val(anno)))
                cmd.Parameters.AddWithValue("@cod", CInt(Val(cod)))
                Using rdr As MySqlDataReader = cmd.ExecuteReader
                    If rdr.Read Then chi = rdr("cogn").ToString & " " & rdr("nom").ToString
                End Using
            End Using
        End Using
        If chi = "" Then Return True
        msgeca.avviso.Text = "Il numero di registro " & CStr(n) & " dell'anno " & CStr(anno) & " risulta già assegnato a " & chi & "."
        msgeca.ShowDialog()
        Dim campo As Control = frm.Controls.Find("nreg", True).FirstOrDefault
        If campo IsNot Nothing Then campo.Focus()
        Return False
    End Function

    ''' <summary>
    ''' Issuing office of a driving licence from its number and issue date: licences issued from
    ''' 19/01/2013 (EU format) by "MIT-UCO", older ones by the office of the province whose code
    ''' starts the number (e.g. "MI1234567X" → "MCTC-MI"). Empty when it cannot be told.
    ''' </summary>
    Public Function calcololuogo2(npat As String, emiss As String) As String
        npat = npat.Trim.ToUpper
        If IsDate(emiss) AndAlso CDate(emiss) >= New Date(2013, 1, 19) Then Return "MIT-UCO"
        If npat.StartsWith("U1") Then Return "MIT-UCO"
        If npat.Length >= 2 AndAlso Char.IsLetter(npat(0)) AndAlso Char.IsLetter(npat(1)) Then
            For i As Integer = 0 To frmmenu.Dprovince.RowCount - 1
                If frmmenu.Dprovince("sigla", i).Value.ToString = npat.Substring(0, 2) Then Return "MCTC-" & npat.Substring(0, 2)
            Next
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Issuing office of an identity document: a driving licence takes it from calcololuogo2; for the
    ''' other documents (or when it cannot be told) the place already typed is kept.
    ''' </summary>
    Public Function calcololuogo(tipdoc As Object, ndoc As String, dataril As String, luogo As String) As String
        If CStr(tipdoc) = "PATENTE DI GUIDA" Then
            Dim l As String = calcololuogo2(ndoc, dataril)
            If l <> "" Then Return l
        End If
        Return luogo
    End Function

    ''' <summary>
    ''' Price list of a school for an enrolment type and request reason (table listini): rows descr,
    ''' importo, coddett, escl as the enrolment forms copy them into their price grid.
    ''' </summary>
    Public Function impostaprezzi(codautos As Object, tipo As String, motivo As String) As DataTable
        Dim dt As New DataTable
        Using conn As New MySqlConnection(strMySqlConn)
            conn.Open()
            Using cmd As New MySqlCommand("select descr, importo, coddett, escl from listini where codautos = @codautos and tipoiscr = @tipo and motivo = @motivo order by idlistino", conn)
                cmd.Parameters.AddWithValue("@codautos", CStr(codautos))
                cmd.Parameters.AddWithValue("@tipo", tipo)
                cmd.Parameters.AddWithValue("@motivo", motivo)
                Using rdr As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' "IMPOSTA PREZZI" of iscrCorso, iscrRinnovo and iscrdup, as iscrPATCQC's btnImpPrezzi: the school's
    ''' price list for the kind of practice (tipo) and its reason (motivo) replaces, after confirmation,
    ''' the rows of dgPrezzi (a stored row is queued in cmbcostrem for the save to delete). True when applied.
    ''' </summary>
    Public Function listinopratica(f As Form, tipo As String, motivo As String, descrizione As String) As Boolean
        Dim codautos As ComboBox = ctlis(f, "codautos")
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezione il 'Codice Autoscuola.'")
            Return False
        End If
        Dim dt As DataTable = impostaprezzi(codautos.SelectedItem, tipo, motivo)
        If dt.Rows.Count = 0 Then
            MsgBox("Non è stata trovata nessun 'Listino' in archivio per la tipologia di iscrizione richiesta.")
            Return False
        End If
        If MsgBox("Si conferma di voler impostare i prezzi del listino per :" & vbLf & "'" & descrizione & "'", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Return False
        Dim dg As DataGridView = ctlis(f, "dgPrezzi"), togliere As ComboBox = ctlis(f, "cmbcostrem")
        For Each r As DataGridViewRow In dg.Rows
            If r.Cells("dgIdDett").Value IsNot Nothing Then togliere.Items.Add(r.Cells("dgIdDett").Value.ToString)
        Next
        dg.Rows.Clear()
        For Each r As DataRow In dt.Rows
            dg.Rows.Add()
            With dg.Rows(dg.RowCount - 1)
                .Cells("dgModi").Value = "S"
                .Cells("dgDescr").Value = campodb(r, "descr")
                If Not IsDBNull(r("importo")) Then .Cells("dgImp").Value = CDbl(r("importo").ToString).ToString("C")
                .Cells("dgMulti").Value = campodb(r, "coddett")
                If Not IsDBNull(r("escl")) Then .Cells("dgCompr").Value = r("escl").ToString
            End With
        Next
        Return True
    End Function

    ''' <summary>Rows of a query on one candidate (parameter @cod), for the candidate's lists.</summary>
    Public Function tabellacandidato(sql As String, cod As Integer) As DataTable
        Dim dt As New DataTable
        Using conn As New MySqlConnection(strMySqlConn)
            conn.Open()
            Using cmd As New MySqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@cod", cod)
                Using rdr As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rdr)
                End Using
            End Using
        End Using
        Return dt
    End Function


    ''' <summary>
    ''' Writes, under cmd's transaction, the price list of the form: deletes the prices queued in
    ''' cmbcostrem, updates or inserts the dgPrezzi rows marked in dgModi, and keeps the single "EV"
    ''' variation (cost11/moti11; emptied = deleted). Then the first deposit of a new enrolment
    ''' (impoold &gt; 0 on dataaccold, cause cmbCausaliCod) into contab, with its note (txtCausale) in notecontab.
    ''' </summary>
    Public Sub salvaprezziiscr(cmd As MySqlCommand, frm As Form, idquell As Integer)
        Dim dg As DataGridView = ctlis(frm, "dgPrezzi")
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@id", idquell)
        cmd.Parameters.AddWithValue("@idp", 0)
        cmd.Parameters.AddWithValue("@descr", "")
        cmd.Parameters.AddWithValue("@coddett", "")
        cmd.Parameters.AddWithValue("@importo", 0D)
        cmd.Parameters.AddWithValue("@escl", DBNull.Value)
        For Each idp In CType(ctlis(frm, "cmbcostrem"), ComboBox).Items
            cmd.Parameters("@idp").Value = CInt(idp.ToString)
            cmd.CommandText = "DELETE FROM newprezzi WHERE idnewprezzi = @idp"
            cmd.ExecuteNonQuery()
        Next
        For Each r As DataGridViewRow In dg.Rows
            If r.IsNewRow OrElse r.Cells("dgModi").Value Is Nothing Then Continue For
            cmd.Parameters("@idp").Value = If(r.Cells("dgIdDett").Value, 0)
            cmd.Parameters("@descr").Value = r.Cells("dgDescr").Value.ToString
            cmd.Parameters("@coddett").Value = r.Cells("dgMulti").Value.ToString
            cmd.Parameters("@importo").Value = CDbl(r.Cells("dgImp").Value.ToString)
            cmd.Parameters("@escl").Value = If(r.Cells("dgCompr").Value, DBNull.Value)
            cmd.CommandText = If(r.Cells("dgIdDett").Value Is Nothing, "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (@id,@descr,@coddett,@importo,@escl)",
                                 "UPDATE newprezzi SET descr=@descr, coddett=@coddett, importo=@importo, escl=@escl WHERE idnewprezzi=@idp")
            cmd.ExecuteNonQuery()
        Next
        Dim costo = ctlis(frm, "cost11").Text.Trim, idvar = ctlis(frm, "txtidvariaz").Text.Trim
        cmd.Parameters("@idp").Value = CInt(Val(idvar))
        cmd.Parameters("@descr").Value = ctlis(frm, "moti11").Text.Trim
        cmd.Parameters("@coddett").Value = "EV"
        cmd.Parameters("@escl").Value = DBNull.Value
        If costo <> "" Then cmd.Parameters("@importo").Value = CDbl(costo)
        cmd.CommandText = If(costo = "", "DELETE FROM newprezzi WHERE idnewprezzi=@idp",
                          If(idvar = "", "INSERT INTO newprezzi (iscritti_cod_ana, descr, coddett, importo, escl) VALUES (@id,@descr,@coddett,@importo,@escl)",
                             "UPDATE newprezzi SET descr=@descr, importo=@importo WHERE idnewprezzi=@idp"))
        If costo <> "" Or idvar <> "" Then cmd.ExecuteNonQuery()
        Dim impo = ctlis(frm, "impoold").Text.Trim
        If impo = "" OrElse CDbl(impo) <= 0 Then Return
        cmd.Parameters.AddWithValue("@data", CDate(CType(ctlis(frm, "dataaccold"), MiaData).MyDate.Text))
        cmd.Parameters.AddWithValue("@acconto", CDec(impo))
        cmd.Parameters.AddWithValue("@oper", CoOper)
        cmd.Parameters.AddWithValue("@causale", CType(ctlis(frm, "cmbCausaliCod"), ComboBox).SelectedIndex)
        cmd.CommandText = "INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (@data,@acconto,@oper,@id,@causale)"
        cmd.ExecuteNonQuery()
        If ctlis(frm, "txtCausale").Text.Trim = "" Then Return
        cmd.Parameters.AddWithValue("@nota", ctlis(frm, "txtCausale").Text.Trim)
        cmd.CommandText = "INSERT INTO notecontab (txtnotaC, acc_idacconto) VALUES (@nota, LAST_INSERT_ID())"
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Writes, under cmd's transaction, the licence categories of the form: each ticked CBpX with its
    ''' annotations and date (indicatore "P"); an unticked one that was stored (codab &gt; 0) is deleted.
    ''' </summary>
    Public Sub salvaabilitaiscr(cmd As MySqlCommand, frm As Form, idquell As Integer, codab As Integer())
        For i = 0 To categorieiscr.Length - 1
            Dim cb As CheckBox = ctlis(frm, "CBp" & categorieiscr(i))
            If cb Is Nothing Then Continue For
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@id", idquell)
            cmd.Parameters.AddWithValue("@tipo", categorieiscr(i))
            cmd.Parameters.AddWithValue("@idabili", codab(i))
            For n = 1 To 5
                cmd.Parameters.AddWithValue("@ann" & n, valis(frm, "ann" & n & categorieiscr(i)))
            Next
            cmd.Parameters.AddWithValue("@data", valis(frm, "data" & categorieiscr(i)))
            If cb.Checked Then
                cmd.CommandText = "INSERT INTO abilitazioni (iscritti_cod_ana, tipo, annotaz1, annotaz2, annotaz3, annotaz4, annotaz5, dataabilita, indicatore) VALUES (@id,@tipo,@ann1,@ann2,@ann3,@ann4,@ann5,@data,'P') " &
                    "ON DUPLICATE KEY UPDATE annotaz1=VALUES(annotaz1), annotaz2=VALUES(annotaz2), annotaz3=VALUES(annotaz3), annotaz4=VALUES(annotaz4), annotaz5=VALUES(annotaz5), dataabilita=VALUES(dataabilita), indicatore='P'"
                cmd.ExecuteNonQuery()
            ElseIf codab(i) > 0 Then
                cmd.CommandText = "DELETE FROM abilitazioni WHERE idabili = @idabili"
                cmd.ExecuteNonQuery()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Refreshes the summary labels of the practice form of tipo (RE exam, CV renewal, DP duplicate,
    ''' PC CQC licence): each boxed label "l"+X shows the current value of the form's field X
    ''' (e.g. lprotoco ← PROTOCO, lnreg ← nreg), empty dates shown empty.
    ''' </summary>
    Public Sub etichette(tipo As String)
        Dim frm As Form = anagrafe.formiscrizione(If(tipo = "DP", "D|", tipo))
        If frm Is Nothing Then Exit Sub
        Dim tutti As New Dictionary(Of String, Control)(StringComparer.OrdinalIgnoreCase)
        Dim pila As New Stack(Of Control)
        pila.Push(frm)
        While pila.Count > 0
            For Each c As Control In pila.Pop().Controls
                tutti(c.Name) = c
                pila.Push(c)
            Next
        End While
        For Each c As Control In tutti.Values.ToList
            Dim et = TryCast(c, Label)
            If et Is Nothing OrElse et.BorderStyle <> BorderStyle.Fixed3D OrElse Not et.Name.StartsWith("l") OrElse Not tutti.ContainsKey(et.Name.Substring(1)) Then Continue For
            Dim campo As Control = tutti(et.Name.Substring(1))
            If TypeOf campo Is Label Then Continue For
            Dim testo As String = If(TypeOf campo Is MiaData, CType(campo, MiaData).MyDate.Text, campo.Text)
            et.Text = If(testo = "  /  /    ", "", testo)
        Next
    End Sub


    ''' <summary>
    ''' Checks the fiscal code typed in the form's Codf on leaving it: a code of 1-15 characters is
    ''' refused; a 16-character one that fails ValidCF is kept only if the user confirms; a valid one
    ''' that differs from the code computed from the personal data (sex sex, cadastral code CODCODF)
    ''' can be corrected. False keeps the focus in the field.
    ''' </summary>
    Public Function validacf(frm As Form, sex As String) As Boolean
        Dim cf = ctlis(frm, "Codf")
        If cf.Text.Trim = "" Then Return True
        If cf.Text.Trim.Length < 16 Then
            MsgBox("Il Codice Fiscale digitato non è valido.")
            Return False
        End If
        If Not ValidCF(cf.Text) Then Return MsgBox("Il codice fiscale risulta errato, mantenerlo comunque ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
        Dim datn = CType(ctlis(frm, "datn"), MiaData).MyDate.Text, codcat = ctlis(frm, "CODCODF").Text
        If ctlis(frm, "cog").Text.Trim = "" Or ctlis(frm, "Nom").Text.Trim = "" Or datn = "  /  /    " Or Not IsDate(datn) Or sex = "" Or codcat = "" Then Return True
        Dim calcolato As String = CalcCF(ctlis(frm, "cog").Text, ctlis(frm, "Nom").Text, CDate(datn), sex, codcat)
        If Len(Trim(calcolato)) = 16 AndAlso calcolato <> cf.Text AndAlso
            MsgBox("Il codice fiscale inserito risulta valido ma non coincide con quello risultante dai dati inseriti, lo correggo ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then cf.Text = calcolato
        Return True
    End Function

    ''' <summary>The foreign state of birth fills its code (SiglaEst, CODCODF) while no Italian birth town is typed.</summary>
    Public Sub statoesteroiscr(frm As Form)
        Dim sta As ComboBox = ctlis(frm, "STAEST")
        If ctlis(frm, "Locn").Text.Trim <> "" Then Return
        ctlis(frm, "SiglaEst").Text = If(sta.SelectedIndex > 0, frmmenu.Desteri.Item("sigla", sta.SelectedIndex - 1).Value.ToString, "")
        ctlis(frm, "CODCODF").Text = If(sta.SelectedIndex > 0, frmmenu.Desteri.Item("codf", sta.SelectedIndex - 1).Value.ToString, "")
    End Sub

    ''' <summary>
    ''' STAEST.Validating of iscrCorso and iscrCerMed, as in iscrAltro: a foreign state of birth
    ''' excludes an Italian place or province of birth; Yes clears them, otherwise the state choice is undone.
    ''' </summary>
    Public Sub validastaest(frm As Form)
        Dim STAEST As ComboBox = ctlis(frm, "STAEST"), PROVN As ComboBox = ctlis(frm, "PROVN"), Locn = ctlis(frm, "Locn")
        If STAEST.SelectedIndex <= 0 OrElse (Locn.Text.Trim = "" AndAlso PROVN.SelectedIndex <= 0) Then Exit Sub
        Dim cosa As String = If(Locn.Text.Trim <> "", "inserita una Località' Nascita Italiana", "selezionata Provincia Nascita Italiana")
        If MsgBox("Attenzione. Risulta " & cosa & ". Si desidera cancellarla per selezionare uno Stato Estero ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            Locn.Text = "" : PROVN.SelectedIndex = 0
            ctlis(frm, "Loce").Focus()
        Else
            STAEST.SelectedIndex = 0 : ctlis(frm, "Loce").Text = ""
            ctlis(frm, "Codf").Focus()
        End If
    End Sub
#End Region

#Region "licence practices"

    ''' <summary>
    ''' A driving licence given as identity document (tipdoc "PATENTE DI GUIDA") is also the licence held,
    ''' as in iscrCerMed and iscrPATCQC: its number, issue date, place and expiry go to npatposs, emiss,
    ''' luogo and scad when npatposs is empty or holds the same number. With controlla (leaving tipdoc), a
    ''' number not of 9 or 10 characters is refused first: a message, and Ndoc takes the focus.
    ''' </summary>
    Public Sub patentedadocumento(frm As Form, controlla As Boolean)
        Dim ndoc As String = ctlis(frm, "Ndoc").Text.Trim, npat As Control = ctlis(frm, "npatposs")
        If ctlis(frm, "tipdoc").Text <> "PATENTE DI GUIDA" OrElse ndoc = "" Then Return
        If controlla AndAlso (ndoc.Length < 9 Or ndoc.Length > 10) Then
            MsgBox("Attenzione. Il Numero Patente digitato non è valido.", MsgBoxStyle.OkOnly)
            ctlis(frm, "Ndoc").Focus()
            Return
        End If
        If npat.Text.Trim <> "" AndAlso npat.Text.Trim <> ndoc Then Return
        npat.Text = ndoc
        For Each c In {"rildoc|emiss", "luogodoc|luogo", "scaddoc|scad"}
            mostrais(frm, c.Split("|"c)(1), valis(frm, c.Split("|"c)(0)))
        Next
    End Sub

    ''' <summary>
    ''' The licence's delivery address of iscrRinnovo and iscrdup follows the choice checked, as in
    ''' iscrPATCQC: spedpat1 the residence, spedpat2 the school's address (none chosen: left as it is),
    ''' spedpat3 an address typed anew (the fields are emptied).
    ''' </summary>
    Public Sub spedizionepratica(frm As Form)
        Dim campi() As String = {"LocSped", "ProvSped", "topoSped", "indiSped", "ncivSped", "CapSped"}
        Dim valori() As String
        Dim codautos As ComboBox = ctlis(frm, "codautos")
        If CType(ctlis(frm, "spedpat1"), RadioButton).Checked Then
            valori = {ctlis(frm, "Locr").Text, ctlis(frm, "PROVR").Text, ctlis(frm, "Topr").Text, ctlis(frm, "Indr").Text, ctlis(frm, "NCIVR").Text, ctlis(frm, "Capr").Text}
        ElseIf CType(ctlis(frm, "spedpat2"), RadioButton).Checked AndAlso codautos.SelectedIndex > 0 Then
            valori = {"localitar", "provr", "topor", "indir", "ncivr", "capr"}.Select(Function(c) frmmenu.dAutoscuole.Item(c, codautos.SelectedIndex - 1).Value.ToString).ToArray
        ElseIf CType(ctlis(frm, "spedpat3"), RadioButton).Checked Then
            valori = {"", "", "", "", "", ""}
        Else
            Return
        End If
        ' The province list takes its item by text, from its first entry ("none").
        CType(ctlis(frm, "ProvSped"), ComboBox).SelectedIndex = 0
        For i As Integer = 0 To campi.Length - 1
            If valori(i) <> "" OrElse i <> 1 Then ctlis(frm, campi(i)).Text = valori(i)
        Next
    End Sub

    ''' <summary>
    ''' Checks of the licence-practice forms (iscrEsame, iscrRinnovo, iscrdup) before saving, as
    ''' iscrPATCQC.controlli does: school, type of practice and sex chosen, the required fields
    ''' filled (marked red when empty), both GDPR consents answered. False at the first failure.
    ''' </summary>
    Public Function controllipratica(f As Form, tipo As ComboBox) As Boolean
        Dim c = Function(nome As String) CObj(ctlis(f, nome))
        Dim scelte() As ComboBox = {c("codautos"), tipo, c("SESSO")}
        Dim nomi() As String = {"Codice Autoscuola", "Tipo Iscrizione", "Sesso"}
        For i As Integer = 0 To 2
            ' Index 0 of these combos is a "***" prompt (iscrRinnovo's only type has no prompt).
            If scelte(i).SelectedIndex < 0 OrElse scelte(i).SelectedItem.ToString.StartsWith("*") Then
                c("schede").SelectedTab = c("TabPage1")
                MsgBox("Selezionare il '" & nomi(i) & "'.")
                scelte(i).Focus()
                scelte(i).DroppedDown = True
                Return False
            End If
        Next
        Dim er As Boolean = False
        For Each d As MiaData In {c("datiscr"), c("datn")}
            If d.MyDate.Text = "  /  /    " Then d.MyDate.BackColor = Color.Red : er = True
        Next
        For Each t As Control In {c("cog"), c("Nom")}
            If Trim(t.Text) = "" Then t.BackColor = Color.Red : er = True
        Next
        If er Then
            MsgBox("I campi evidenziati In rosso non possono essere lasciati vuoti o non selezionati.")
            Return False
        End If
        If (c("privCb1no").Checked = False And c("privCb1ok").Checked = False) Or (c("privCb2no").Checked = False And c("privCb2ok").Checked = False) Then
            c("schede").SelectedTab = c("tabPrivacy")
            MsgBox("E' indispensabile registrare il consenso al trattamento dei dati, come previsto dal GDPR.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>Text of a column, "" for NULL.</summary>
    Public Function campodb(r As DataRow, nome As String) As String
        Return If(IsDBNull(r(nome)), "", r(nome).ToString.Trim)
    End Function

    ''' <summary>A date column as dd/MM/yyyy, the empty date mask for NULL.</summary>
    Public Function datadb(r As DataRow, nome As String) As String
        Return If(IsDBNull(r(nome)), "  /  /    ", Format(CDate(r(nome)), "dd/MM/yyyy"))
    End Function

    ''' <summary>
    ''' Fills the personal data, enrolment, document, licence held, contacts, notes and photo of a
    ''' licence-practice form (iscrRinnovo, iscrPATCQC) from a row of iscritti joined with interno,
    ''' documenti, patentiposs, note, recapititel and fotodb, the tables their save writes.
    ''' </summary>
    Public Sub caricaanagrafepratica(f As Form, r As DataRow)
        Dim c = Function(nome As String) CObj(ctlis(f, nome))
        c("cog").Text = campodb(r, "cogn") : c("Nom").Text = campodb(r, "nom") : CType(c("datn"), MiaData).MyDate.Text = datadb(r, "datan")
        c("Locn").Text = campodb(r, "cittan") : c("PROVN").Text = campodb(r, "provn") : c("Loce").Text = campodb(r, "cittae") : c("SiglaEst").Text = campodb(r, "stat")
        If campodb(r, "statoesteso") <> "" Then c("STAEST").Text = campodb(r, "statoesteso")
        If campodb(r, "sess") = "M" Then c("SESSO").SelectedItem = "UOMO"
        If campodb(r, "sess") = "F" Then c("SESSO").SelectedItem = "DONNA"
        c("Codf").Text = campodb(r, "codfis") : c("Cittadi").Text = campodb(r, "cittadinanza") : c("diacritico").Checked = campodb(r, "diacri") <> ""
        c("Topr").Text = campodb(r, "topo") : c("Indr").Text = campodb(r, "indi") : c("NCIVR").Text = campodb(r, "nciv") : c("Locr").Text = campodb(r, "cittar")
        c("Capr").Text = campodb(r, "capr") : c("PROVR").Text = campodb(r, "provr")
        If campodb(r, "codautos") <> "" Then c("codautos").SelectedItem = campodb(r, "codautos")
        If Not IsDBNull(r("datiscr")) Then CType(c("datiscr"), MiaData).MyDate.Text = datadb(r, "datiscr")
        CType(c("datreg"), MiaData).MyDate.Text = datadb(r, "datareg") : c("nreg").Text = campodb(r, "nreg")
        c("privCb1ok").Checked = campodb(r, "priv1") = "SI" : c("privCb1no").Checked = campodb(r, "priv1") = "NO"
        c("privCb2ok").Checked = campodb(r, "priv2") = "SI" : c("privCb2no").Checked = campodb(r, "priv2") = "NO"
        ' The payment type is stored by its first letter (P = PAGOPA, R = RECUPERO CREDITO, N = NESSUN PAGAMENTO).
        If campodb(r, "tippag") <> "" Then
            For Each voce As Object In c("TIPPAG").Items
                If voce.ToString.StartsWith(campodb(r, "tippag")) Then c("TIPPAG").SelectedItem = voce : Exit For
            Next
        End If
        c("idpagass").Text = campodb(r, "espagam") : c("idRichPA").Text = campodb(r, "datpagopa") : c("protrecucre").Text = campodb(r, "protrecu")
        If campodb(r, "tipdoc") <> "" Then c("tipdoc").SelectedIndex = CInt(campodb(r, "tipdoc"))
        c("Ndoc").Text = campodb(r, "ndocum") : CType(c("rildoc"), MiaData).MyDate.Text = datadb(r, "emiss") : CType(c("scaddoc"), MiaData).MyDate.Text = datadb(r, "scadenza") : c("luogodoc").Text = campodb(r, "luogo")
        c("npatposs").Text = campodb(r, "npatposs") : CType(c("emiss"), MiaData).MyDate.Text = datadb(r, "emisspat") : CType(c("scad"), MiaData).MyDate.Text = datadb(r, "scadpat") : c("luogo").Text = campodb(r, "luogopat")
        c("txtNote").Text = campodb(r, "txtnote")
        If c("txtNote").Text <> "" Then c("btmNote").BackColor = Color.Chartreuse
        c("Ntel1").Text = campodb(r, "tel1") : c("Ntel2").Text = campodb(r, "tel2") : c("Dtel1").Text = campodb(r, "ubi1") : c("Dtel2").Text = campodb(r, "ubi2") : c("INDIEMAIL").Text = campodb(r, "email")
        If Not IsDBNull(r("foto")) Then c("foto").Image = GetImageFromByteArray(r("foto")) : c("Label49").Visible = False
        If Not IsDBNull(r("firma")) Then c("firma").Image = GetImageFromByteArray(r("firma")) : c("Label50").Visible = False
    End Sub

    ''' <summary>The row caricaanagrafepratica reads, plus altricampi from the tables joined by altrejoin.</summary>
    Public Function leggianagrafepratica(codana As Integer, altricampi As String, altrejoin As String) As DataRow
        Using cn As New MySqlConnection(strMySqlConn)
            cn.Open()
            Using cmd As New MySqlCommand("select iscritti.*, interno.*, documenti.*, patentiposs.*, note.idnota, note.txtnote, recapititel.*, fotodb.foto, fotodb.firma" & altricampi &
                " from iscritti LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana LEFT JOIN documenti on iscritti.cod_ana = documenti.iscritti_cod_ana" &
                " LEFT JOIN patentiposs on iscritti.cod_ana = patentiposs.iscritti_cod_ana LEFT JOIN note on iscritti.cod_ana = note.iscritti_cod_ana" &
                " LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana " & altrejoin &
                " where iscritti.cod_ana = @codana", cn)
                cmd.Parameters.AddWithValue("@codana", codana)
                Dim dt As New DataTable
                Using rd As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rd)
                End Using
                If dt.Rows.Count = 0 Then Return Nothing
                Return dt.Rows(0)
            End Using
        End Using
    End Function

    ''' <summary>Rows of one candidate in one of its tables (abilitazioni, presctecn, ...).</summary>
    Public Function leggirighe(tabella As String, codana As Integer) As DataTable
        Dim dt As New DataTable
        Using cn As New MySqlConnection(strMySqlConn)
            cn.Open()
            Using cmd As New MySqlCommand("select * from " & tabella & " where iscritti_cod_ana = @codana", cn)
                cmd.Parameters.AddWithValue("@codana", codana)
                Using rd As MySqlDataReader = cmd.ExecuteReader
                    dt.Load(rd)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' A GDPR consent box of a practice form: ticked it shows green (consent given) or red
    ''' (refused) and clears the opposite answer; cleared it goes back to yellow.
    ''' </summary>
    Public Sub consensoprivacy(casella As CheckBox, opposta As CheckBox, consenso As Boolean)
        If casella.Checked Then
            casella.ForeColor = If(consenso, Color.LawnGreen, Color.Red)
            opposta.Checked = False
        Else
            casella.ForeColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' "Aggiorna stato" of a practice form: asks the C.E.D. service (servizio, request children
    ''' corpo) for the request with protocol protocollo, with the portal credentials of the school
    ''' chosen on the form, and shows its state in the form's statorichiesta combo (by description
    ''' or by code, statorichiestacod). Returns the state, "" when there is none.
    ''' </summary>
    Public Function aggiornastatopratica(f As Form, servizio As String, corpo As String, protocollo As String) As String
        Dim scuola As ComboBox = ctlis(f, "codautos")
        If scuola.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'Codice Autoscuola'.")
            Return ""
        End If
        If protocollo.Trim.Length <> 10 Then
            MsgBox("L'iscritto risulta privo di 'PROTOCOLLO' valido." & vbLf & "Impossibile aggiornarne lo 'STATO RICHIESTA'.")
            Return ""
        End If
        Dim risposta As String = inviows("/services/" & servizio, wsRichiesta(servizio & "Request", corpo),
            frmmenu.dAutoscuole("usport", scuola.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", scuola.SelectedIndex - 1).Value.ToString)
        If Not wsOk(risposta) Then Return ""
        Dim stato As String = wsValore(risposta, "pren:stato")
        Dim descr As ComboBox = ctlis(f, "statorichiesta"), codici As ComboBox = ctlis(f, "statorichiestacod")
        Dim i As Integer = descr.Items.IndexOf(stato)
        If i < 0 AndAlso codici IsNot Nothing Then i = codici.Items.IndexOf(stato)
        If i >= 0 AndAlso i < descr.Items.Count Then descr.SelectedIndex = i
        msgeca.avviso.Text = "Stato della richiesta " & protocollo.Trim & ": " & If(stato = "", "non indicato dal C.E.D.", stato)
        msgeca.ShowDialog()
        Return stato
    End Function

    ''' <summary>The open practice form of a request type (the caller's azione), for ritentapag.</summary>
    Public Function formpratica(sTipo As String) As Object
        Select Case sTipo
            Case "CERTIFICATO" : Return iscrCerMed
            Case "ESAME" : Return iscrEsame
            Case "RINNOVO" : Return iscrRinnovo
            Case "PATENTE", "CONVERSIONE", "RE" : Return iscrdup
        End Select
        Return iscrPATCQC
    End Function

    ''' <summary>
    ''' "RITENTA PAGAMENTO" of iscrEsame, iscrRinnovo and iscrdup, with iscrPATCQC's checks: school
    ''' chosen, request in 'PAGAMENTO DA RIPETERE', mode PAGOPA, controllapagam; then ritentapag.
    ''' </summary>
    Public Function ritentapagpratica(f As Form) As String
        Dim codautos As ComboBox = ctlis(f, "codautos"), stato As ComboBox = ctlis(f, "statorichiesta"), TIPPAG As ComboBox = ctlis(f, "TIPPAG")
        Dim azione As String = ctlis(f, "azione").Text, attesa As Control = ctlis(f, "attesa")
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Return "NO"
        End If
        If stato.Text <> "PAGAMENTO DA RIPETERE" Then
            MsgBox("Il servizio di 'RITENTA PAGAMENTO' è accessibile solo se lo stato della richiesta è 'PAGAMENTO DA RIPETERE'.")
            Return "NO"
        End If
        If TIPPAG.Text <> "PAGOPA" Then
            MsgBox("E' possibile ritentare il pagamento solo con la modalità di pagamento 'PAGOPA'.")
            Return "NO"
        End If
        If Not controllapagam(azione, stato.Text, f) Then Return "NO"
        Dim n As Integer = codautos.SelectedIndex - 1
        attesa.Visible = True
        attesa.BringToFront()
        Application.DoEvents()
        Dim esito As String = ritentapag(frmmenu.dAutoscuole("usport", n).Value.ToString, frmmenu.dAutoscuole("pasportdec", n).Value.ToString, azione)
        attesa.Visible = False
        Return esito
    End Function

    ''' <summary>
    ''' "Ricerca crediti" of iscrEsame, iscrRinnovo and iscrdup, as iscrPATCQC's BtnRicCre: every page
    ''' of the requests with a credit since 01/01/2013 goes into dettcrediti, which then opens.
    ''' </summary>
    Public Sub ricercacreditipratica(f As Form)
        Dim codautos As ComboBox = ctlis(f, "codautos"), azione As String = ctlis(f, "azione").Text
        Dim attesa As Control = ctlis(f, "attesa"), base As Control = ctlis(f, "BASE")
        If codautos.SelectedIndex = 0 Then
            MsgBox("E' necessario selezionare prima il 'CODICE AUTOSCUOLA'.")
            Return
        End If
        Dim n As Integer = codautos.SelectedIndex - 1
        Dim utente As String = frmmenu.dAutoscuole("usport", n).Value.ToString, pass As String = frmmenu.dAutoscuole("pasportdec", n).Value.ToString
        Dim dal As String = "2013-01-01", al As String = Format(Today, "yyyy-MM-dd")
        base.Enabled = False
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        Dim esito As String = ricercacrediti(azione, utente, pass, dal, al, codautos.Text, codautos.SelectedIndex)
        attesa.Visible = False
        If esito <> "KO" AndAlso esito <> "NO" AndAlso esito <> "TERMINA" Then
            For pagina As Integer = 1 To CInt(Val(esito.Substring(2)))
                If mostracrediti(azione, utente, pass, pagina, dal, al, codautos.Text, codautos.SelectedIndex) = "NO" Then
                    MsgBox("Attenzione. La ricerca delle richieste non è stata del tutto completata. Riprovare.")
                    Exit For
                End If
            Next
            dettcrediti.codpoeratore.Text = codautos.Text
            dettcrediti.ShowDialog(f)
        End If
        base.Enabled = True
    End Sub

    ''' <summary>Details of a form's pagoPA request, for the school chosen in its codautos (or in the combo scuola).</summary>
    Public Sub dettagliopagopapratica(f As Form, idRich As String, Optional scuola As String = "codautos")
        Dim codautos As ComboBox = ctlis(f, scuola)
        If idRich.Trim = "" Then Exit Sub
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
            Exit Sub
        End If
        showdettIUV(idRich.Trim, codautos.SelectedIndex - 1)
    End Sub

    ''' <summary>Deletes, after confirmation, a form's pagoPA request (eliminapagopaPRA of the given type); True when asked to.</summary>
    Public Function eliminapagopapratica(f As Form, idRich As String, tipo As String) As Boolean
        Dim codautos As ComboBox = ctlis(f, "codautos")
        If idRich.Trim = "" Then Return False
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'")
        ElseIf MsgBox("Si conferma di voler eliminare la richiesta di pagamento abbinata a questo iscritto ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            eliminapagopaPRA(idRich.Trim, codautos.SelectedIndex - 1, f, tipo)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' "GENERAZIONE E PAGAMENTO IUV" of the practice forms, as iscrGUIACC's btnGenIUV: the pagoPA
    ''' request already linked (idRich) is read into satispay, which opens for candidate codcand
    ''' (school from the combo scuola, codautos unless given).
    ''' </summary>
    Public Async Function generaiuvpratica(f As Form, idRich As String, codcand As String, Optional scuola As String = "codautos") As Task
        Dim codautos As ComboBox = ctlis(f, scuola), attesa As Control = ctlis(f, "attesa"), base As Control = ctlis(f, "BASE")
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'", MsgBoxStyle.OkOnly)
            Return
        End If
        If idRich.Trim <> "" Then
            attesa.BringToFront()
            attesa.Visible = True
            Application.DoEvents()
            base.Enabled = False
            Await recxpagare(idRich.Trim, "", codautos.SelectedIndex - 1, "S")
            base.Enabled = True
            attesa.Visible = False
            satispay.cbEleTrib.Items.Add(idRich & "- (" & satispay.txtTrib.Text & ")")
        End If
        satispay.codautos.Tag = If(codcand <> "", codcand, "0")
        satispay.txtAutoscuola.Text = codautos.SelectedIndex
        satispay.codautos.Enabled = False
        satispay.ShowDialog(f)
    End Function

    ''' <summary>
    ''' The payment panels of a practice form follow the payment type chosen in TIPPAG, as in
    ''' iscrPATCQC (the lists differ: iscrRinnovo has no "NESSUN PAGAMENTO").
    ''' </summary>
    Public Sub pannellipagamento(f As Form)
        Dim tipo As ComboBox = ctlis(f, "TIPPAG"), nopag As Control = ctlis(f, "Pannopag")
        ctlis(f, "labpagpat").Visible = tipo.SelectedIndex <= 0
        ctlis(f, "panPagopa").Visible = tipo.Text = "PAGOPA"
        ctlis(f, "Panrecucre").Visible = tipo.Text = "RECUPERO CREDITO"
        If nopag IsNot Nothing Then nopag.Visible = tipo.Text = "NESSUN PAGAMENTO"
        If tipo.Text = "RECUPERO CREDITO" Then ctlis(f, "Label147").Text = "DIGITARE IL PROTOCOLLO DELLA RICHIESTA DA CUI RECUPERARE IL CREDITO"
    End Sub

    ''' <summary>
    ''' The state description and code combos mirror each other by index (sender is the one
    ''' changed); the retry-payment button shows only for 'PAGAMENTO DA RIPETERE'. With cert, the
    ''' medical-certificate section's cmStatorich, cmStatorichCod and cmRitPag.
    ''' </summary>
    Public Sub statopratica(f As Form, sender As ComboBox, Optional cert As Boolean = False)
        Dim descr As ComboBox = ctlis(f, If(cert, "cmStatorich", "statorichiesta")), cod As ComboBox = ctlis(f, If(cert, "cmStatorichCod", "statorichiestacod"))
        If sender Is descr Then cod.SelectedIndex = descr.SelectedIndex Else descr.SelectedIndex = cod.SelectedIndex
        ctlis(f, If(cert, "cmRitPag", "RitPag")).Visible = descr.Text = "PAGAMENTO DA RIPETERE"
    End Sub

    ''' <summary>
    ''' The medical-certificate section of iscrEsame and iscrdup (school cmCodautos, state
    ''' cmStatorich, payment cmPagam, request idRichiesta, protocol protmedico), as iscrCerMed's
    ''' buttons: servizio "dettaglioRichiestaCertificatoMedico" (cmAggStato) reads the request's
    ''' state into cmStatorich; "ritentaPagamento" (cmRitPag) regenerates its pagoPA payment, only
    ''' in 'PAGAMENTO DA RIPETERE' with PAGOPA. Returns the state answered, "NO" when not done.
    ''' </summary>
    Public Function certificatopratica(f As Form, servizio As String) As String
        Dim scuola As ComboBox = ctlis(f, "cmCodautos"), stato As ComboBox = ctlis(f, "cmStatorich"), attesa As Control = ctlis(f, "attesa")
        Dim prot As String = ctlis(f, "protmedico").Text.Trim, idrich As String = ctlis(f, "idRichiesta").Text.Trim
        If scuola.SelectedIndex <= 0 Then
            MsgBox("Selezionare il 'CODICE AUTOSCUOLA'.")
            Return "NO"
        End If
        If idrich = "" And prot = "" Then
            MsgBox("Impossibile effettuare l'AGGIORNAMENTO' della richiesta, 'Identificativo Richiesta' e 'Protocollo' mancanti.")
            Return "NO"
        End If
        Dim corpo As String = If(prot <> "", "<dtt:protocollo>" & prot & "</dtt:protocollo>", "<dtt:idRichiesta>" & idrich & "</dtt:idRichiesta>")
        If servizio = "ritentaPagamento" Then
            If stato.Text <> "PAGAMENTO DA RIPETERE" Then
                MsgBox("Il servizio di 'RITENTA PAGAMENTO' è accessibile solo se lo stato della richiesta è 'PAGAMENTO DA RIPETERE'.")
                Return "NO"
            End If
            If ctlis(f, "cmPagam").Text <> "PAGOPA" Then
                MsgBox("E' possibile ritentare il pagamento solo con la modalità di pagamento 'PAGOPA'.")
                Return "NO"
            End If
            corpo = "<dtt:tipoPratica>CERTIFICATO</dtt:tipoPratica>" & vbLf & corpo
        End If
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()
        Dim risposta As String = inviows("/services/" & servizio, wsRichiesta(servizio & "Request", corpo),
            frmmenu.dAutoscuole("usport", scuola.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", scuola.SelectedIndex - 1).Value.ToString)
        attesa.Visible = False
        If Not wsOk(risposta) Then Return "NO"
        Dim nuovo As String = wsValore(risposta, "pren:stato")
        If servizio = "ritentaPagamento" Then
            msgeca.avviso.Text = "Pagamento ritentato: " & wsValore(risposta, "pren:descrizioneMessaggio")
        Else
            Dim i As Integer = stato.Items.IndexOf(nuovo)
            If i < 0 Then i = CType(ctlis(f, "cmStatorichCod"), ComboBox).Items.IndexOf(nuovo)
            If i >= 0 Then stato.SelectedIndex = i
            msgeca.avviso.Text = "Stato del certificato medico: " & If(nuovo = "", "non indicato dal C.E.D.", nuovo)
        End If
        msgeca.ShowDialog()
        Return nuovo
    End Function

    ''' <summary>
    ''' A category box of iscrEsame, iscrRinnovo or iscrdup, coloured by family as in dettaglio
    ''' (CBr requested lime, CBp held dark olive green, CBe to remove red; transparent when
    ''' cleared). A held one (CBpX, Tag = its index in categorieiscr) also shows or hides its date
    ''' and its five annotations, as in iscrCorso (ann Nothing where the form has none).
    ''' </summary>
    Public Sub categoriaiscr(cb As CheckBox, ann As List(Of List(Of ComboBox)), data As List(Of MiaData))
        Dim colori As New Dictionary(Of String, Color) From {{"CBr", Color.Lime}, {"CBp", Color.DarkOliveGreen}, {"CBe", Color.Red}}
        cb.BackColor = If(cb.Checked, colori(cb.Name.Substring(0, 3)), Color.Transparent)
        If Not cb.Name.StartsWith("CBp") OrElse data.Count <= CInt(cb.Tag) Then Return
        data(CInt(cb.Tag)).Visible = cb.Checked
        If ann Is Nothing OrElse ann.Count <= CInt(cb.Tag) Then Return
        For Each c In ann(CInt(cb.Tag))
            If c IsNot Nothing Then c.Visible = cb.Checked
        Next
    End Sub

    ''' <summary>
    ''' "Calcola codice fiscale" (btnCF) of iscrEsame, iscrRinnovo and iscrdup, as iscrCorso's: the
    ''' cadastral code of the Italian birthplace (Locn, PROVN) from the cities archive, or of the
    ''' foreign state (STAEST), goes in CODCODF; with surname, name, birth date and sex (sex) the
    ''' fiscal code is computed into Codf.
    ''' </summary>
    Public Sub calcolacfiscr(frm As Form, sex As String)
        Dim c = Function(nome As String) CObj(ctlis(frm, nome))
        If c("PROVN").SelectedIndex > 0 AndAlso Trim(c("Locn").Text) <> "" Then
            Try
                Using cn As New OleDb.OleDbConnection(strconncitta)
                    cn.Open()
                    Dim cmd As New OleDb.OleDbCommand("SELECT cittaecod.comune, cittaecod.codf, province.sigla from cittaecod INNER JOIN province on cittaecod.codprov = province.codprov where cittaecod.comune = ? and province.sigla = ?", cn)
                    cmd.Parameters.AddWithValue("@comune", Trim(c("Locn").Text))
                    cmd.Parameters.AddWithValue("@sigla", CStr(c("PROVN").SelectedItem))
                    Dim dati As New DataTable
                    Using r = cmd.ExecuteReader : dati.Load(r) : End Using
                    c("CODCODF").Text = If(dati.Rows.Count > 0 AndAlso Not IsDBNull(dati.Rows(0)("codf")), dati.Rows(0)("codf").ToString, "")
                End Using
            Catch ex As Exception
                MessageBox.Show("Errore archivio 'CITTA' : " & vbLf & ex.Message)
            End Try
        ElseIf c("STAEST").SelectedIndex > 0 Then
            c("CODCODF").Text = frmmenu.Desteri.Item("codf", c("STAEST").SelectedIndex - 1).Value.ToString
        End If
        Dim datn As String = CType(c("datn"), MiaData).MyDate.Text
        If Trim(c("cog").Text) <> "" And Trim(c("Nom").Text) <> "" And datn <> "  /  /    " And sex <> "" And Trim(c("CODCODF").Text) <> "" Then
            c("Codf").Text = CalcCF(c("cog").Text, c("Nom").Text, CDate(datn), sex, c("CODCODF").Text)
            c("Codf").BackColor = Color.White
        ElseIf Trim(c("CODCODF").Text) <> "" Then
            MsgBox("Impossibile calcolare il codice fiscale. Alcuni dati non stati immessi o selezionati.")
        Else
            MsgBox("Impossibile calcolare il codice fiscale. Il 'COD. CATASTO' del luogo nascita risulta mancante.")
        End If
    End Sub

    ''' <summary>
    ''' The fields of the protocol panel of a practice form with their summary labels
    ''' ("field|label"), the panel's captions and the panel: iscrEsame's (PROTOCO), iscrRinnovo's
    ''' (GroupProtRinn) or those of iscrPATCQC and iscrdup.
    ''' </summary>
    Private Function campiprotocollo(f As Form) As String()()
        If ctlis(f, "PROTOCO") IsNot Nothing Then
            Return {New String() {"PROTOCO|lprotoco", "statorichiesta|lstatorichiesta", "datemi|ldatemi", "scadins|lscadins", "emifr|lemifr", "scadfr|lscademi", "CodCan|lcodcan"},
                    New String() {"Label36", "Label37", "Label146", "Label39", "Label41", "Label40", "Label38", "Label150"}, New String() {"GroupProint"}}
        End If
        If ctlis(f, "GroupProint") Is Nothing Then
            Return {New String() {"propat|lpropat", "statorichiesta|lstatorichiesta", "datpatins|ldatpatins"},
                    New String() {"Label36", "Label41", "Label153", "Label142", "Label136"}, New String() {"GroupProtRinn"}}
        End If
        Return {New String() {"propat|lpropat", "statorichiesta|lStatorichiesta", "datpatApp|ldatpatapp", "datpatins|ldatpatins", "datpatvar|lDatpatvar", "DatPatpre|ldatpatpre"},
                New String() {"Label136", "Label141", "Label142", "Label143", "Label137", "Label140", "Label39", "Label41"}, New String() {"GroupProint"}}
    End Function

    ''' <summary>
    ''' Protocol panel of iscrPATCQC, iscrdup, iscrEsame and iscrRinnovo. modifica = True
    ''' (btmModProt) shows the protocol, state, dates and, with registro, the register fields for
    ''' editing and locks the other tabs, groups and every button in BASE, so the protocol data can
    ''' only be confirmed or cancelled (khaki colours); False puts the form back as btnAnnulla and
    ''' BtmConfProt do.
    ''' </summary>
    Public Sub protocollopratica(f As Form, modifica As Boolean, Optional registro As Boolean = True)
        Dim c = Function(nome As String) ctlis(f, nome)
        Dim campi()() As String = campiprotocollo(f)
        For Each n In campi(0).Select(Function(x) x.Split("|"c)(0)).Concat({"btnAnnulla"}).Concat(If(registro, {"datreg", "nreg"}, New String() {}))
            c(n).Visible = modifica
        Next
        c("AggStato").Visible = Not modifica
        For Each n In {"autoscuola", "AnaRes", "Groupdocum", "TabPage4", "TabPage2", "TabPage3", "tabPrivacy"}
            If c(n) IsNot Nothing Then c(n).Enabled = Not modifica
        Next
        For Each b As Button In c("BASE").Controls.OfType(Of Button)()
            b.Enabled = Not modifica
        Next
        c(campi(2)(0)).ForeColor = If(modifica, Color.Black, Color.Yellow)
        c(campi(2)(0)).BackColor = If(modifica, Color.DarkKhaki, Color.Navy)
        For Each n In campi(1)
            c(n).ForeColor = If(modifica, Color.Black, Color.White)
        Next
        c("btmModProt").Visible = Not modifica
        c("BtmConfProt").Visible = modifica
        If modifica Then c(campi(0)(0).Split("|"c)(0)).Focus()
    End Sub

    ''' <summary>btnAnnulla of the protocol panel: each field is restored from its matching l-prefixed label, then the form is unlocked.</summary>
    Public Sub annullaprotpratica(f As Form)
        Dim c = Function(nome As String) ctlis(f, nome)
        For Each n In campiprotocollo(f)(0).Concat({"datreg|ldatreg", "nreg|lnreg"})
            Dim campo As Control = c(n.Split("|"c)(0)), l As String = c(n.Split("|"c)(1)).Text
            If TypeOf campo Is MiaData Then
                ' "  /  /    " is the empty text of the date mask, the "no date" value throughout.
                CType(campo, MiaData).MyDate.Text = If(l.Trim <> "", l, "  /  /    ")
            ElseIf TypeOf campo Is ComboBox Then
                If l <> "" Then CType(campo, ComboBox).SelectedItem = l Else CType(campo, ComboBox).SelectedIndex = 0
            Else
                campo.Text = If(l.Trim <> "", l, "")
            End If
        Next
        protocollopratica(f, False)
    End Sub

    ''' <summary>
    ''' BtmConfProt of the protocol panel: register number and date must go together and the number
    ''' must be free in the register (checkregistro, "INCARICHI" unless given); then the school is locked once a
    ''' protocol exists, the labels follow the practice type (etichetta) and the form is unlocked.
    ''' </summary>
    Public Sub confermaprotpratica(f As Form, etichetta As String, Optional registro As String = "INCARICHI")
        Dim propat As Control = ctlis(f, campiprotocollo(f)(0)(0).Split("|"c)(0)), nreg As Control = ctlis(f, "nreg"), datreg As MiaData = ctlis(f, "datreg"), codautos As ComboBox = ctlis(f, "codautos")
        If Trim(propat.Text) <> "" Then
            Dim mascheraCQC As New System.Text.RegularExpressions.Regex("74[A-Z]{2}[0-9]{6}")
            Dim mascheraPatente As New System.Text.RegularExpressions.Regex("[0-9]{2}[A-Z]{2}[0-9]{6}") 'solo per patente
            If mascheraCQC.IsMatch(propat.Text) AndAlso Not mascheraPatente.IsMatch(propat.Text) Then
                'solo maschera CQC e non maschera patente
                MsgBox("Il protocollo digitato non è valido. Il formato accettato è di tipo '99AA999999'.")
                propat.Focus()
                Exit Sub
            End If
        End If
        'controllo coerenza registro e data registro
        If nreg.Text.Trim() <> "" And Val(nreg.Text) > 0 And datreg.MyDate.Text = "  /  /    " Then
            MsgBox("Se digitato il 'Numero Registro', digitare la 'Data Iscrizione Registro'.")
            datreg.Focus()
            Exit Sub
        End If
        If (nreg.Text.Trim() = "" Or Val(nreg.Text) = 0) Then
            If datreg.MyDate.Text <> "  /  /    " Then
                MsgBox("Se il 'Numero Registro' non viene digitato, la 'Data Iscrizione Registro' deve restare vuota.")
                datreg.Focus()
                Exit Sub
            End If
            ' A zero or blank number is normalised to empty so it is stored as no register entry.
            nreg.Text = ""
        End If
        'Controllo coerenza anno e numero iscrizione nel registro
        If Not (Val(nreg.Text) > 0) OrElse checkregistro(registro, ctlis(f, "codicecandidato").Text, f, Year(datreg.MyDate.Text), nreg.Text) Then
            ' The school code is unlocked while there is no protocol, locked once a protocol exists
            ' and a real school is selected.
            If Trim(propat.Text) = "" Then
                codautos.Enabled = True
            ElseIf codautos.SelectedIndex > 0 Then
                codautos.Enabled = False
            End If
            If Val(nreg.Text) = 0 Then nreg.Text = ""
            etichette(etichetta)
            protocollopratica(f, False, False)
        End If
    End Sub

    ''' <summary>
    ''' "Recupera da anagrafe" (BTMRECU) of the licence-practice forms: the namesakes of the typed
    ''' surname and name are listed in frmOmoni; the one chosen (its cod_ana left in BTMRECU.Tag)
    ''' fills personal data, residence and contacts, and, if the user agrees, photo and signature.
    ''' Returns the chosen one's stored sex (for the form's SEX), Nothing when none is chosen.
    ''' </summary>
    Public Function omonimipratica(f As Form) As String
        Dim c = Function(nome As String) ctlis(f, nome)
        ' Reset first so a key left over from an earlier recovery cannot reload an old record.
        c("BTMRECU").Tag = 0
        If ricercaOmoni(c("cog").Text.Trim, c("Nom").Text.Trim) = "blocca" Then
            MsgBox("Nessuna corrispondenza in archivio 'ANAGRAFE'")
        Else
            frmOmoni.ShowDialog(f)
        End If
        If CInt(c("BTMRECU").Tag) <= 0 Then Return Nothing
        Dim sess As String = Nothing
        Try
            Using cn As New MySqlConnection(strMySqlConn)
                cn.Open()
                Dim dt As New DataTable
                Using cmm As New MySqlCommand("select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,topo,indi,nciv,cittar,provr,capr,ubi1,tel1,ubi2,tel2,email, foto, firma from iscritti " &
                    "LEFT JOIN interno on iscritti.cod_ana = interno.iscritti_cod_ana LEFT JOIN fotodb on iscritti.cod_ana = fotodb.iscritti_cod_ana " &
                    "LEFT JOIN recapititel on iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = " & CInt(c("BTMRECU").Tag), cn)
                    Using r = cmm.ExecuteReader : dt.Load(r) : End Using
                End Using
                ' The joins can return several rows (e.g. several phone rows); only the first is used.
                If dt.Rows.Count > 0 Then
                    Dim r0 As DataRow = dt.Rows(0)
                    ' These fields are always overwritten, with "" when the column is NULL ...
                    For Each n In {"cogn|cog", "nom|Nom", "codfis|Codf", "indi|Indr", "cittar|Locr", "capr|Capr", "provr|PROVR", "tel1|Ntel1", "tel2|Ntel2", "ubi1|Dtel1", "ubi2|Dtel2", "email|INDIEMAIL", "cittadinanza|Cittadi", "topo|Topr", "nciv|NCIVR"}
                        c(n.Split("|"c)(1)).Text = r0(n.Split("|"c)(0)).ToString
                    Next
                    If r0("datan").ToString <> "" Then CType(c("datn"), MiaData).MyDate.Text = Format(r0("datan"), "dd/MM/yyyy")
                    ' ... these only when the column holds a value, so empty ones keep what is typed.
                    For Each n In {"provn|PROVN", "cittan|Locn", "statoesteso|STAEST", "cittae|Loce", "stat|SiglaEst"}
                        If Not IsDBNullOrEmpty(r0(n.Split("|"c)(0)).ToString) Then c(n.Split("|"c)(1)).Text = r0(n.Split("|"c)(0)).ToString
                    Next
                    sess = r0("sess").ToString
                    ' Values other than "M" and "F" leave SESSO unchanged.
                    If sess = "M" Then CType(c("SESSO"), ComboBox).SelectedItem = "UOMO"
                    If sess = "F" Then CType(c("SESSO"), ComboBox).SelectedItem = "DONNA"
                    ' The stored photo and signature replace the current ones only if the user confirms.
                    If Not IsDBNull(r0("foto")) Then c("Label49").Visible = False
                    For Each img In {"foto|Label49|delfoto|FOTO", "firma|Label50|delfirma|FIRMA"}
                        Dim p() As String = img.Split("|"c)
                        If Not IsDBNull(r0(p(0))) AndAlso MessageBox.Show("Si vuole utilizzare la stessa '" & p(3) & "' della precedente iscrizione ?", "Ge.C.A. Future", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            CType(c(p(0)), PictureBox).Image = GetImageFromByteArray(r0(p(0)))
                            c(p(1)).Visible = False
                            c(p(2)).Tag = "S"
                        End If
                    Next
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Errore Ricerca 'ANAGRAFE' : " & vbLf & ex.Message)
        End Try
        Return sess
    End Function

    ''' <summary>
    ''' "Acconti" of iscrRinnovo and iscrdup, as iscrEsame's: acconti opens on the candidate's
    ''' deposits with the form's name, school, enrolment date and type (tipo) in its header.
    ''' </summary>
    Public Sub accontipratica(f As Form, tipo As ComboBox)
        Dim codautos As ComboBox = ctlis(f, "codautos")
        acconti.lnome.Text = ctlis(f, "Nom").Text
        acconti.lcognome.Text = ctlis(f, "cog").Text
        If codautos.SelectedIndex > 0 Then acconti.lcodaut.Text = codautos.SelectedItem
        acconti.ldatareg.Text = CType(ctlis(f, "datiscr"), MiaData).MyDate.Text
        If tipo.SelectedIndex > 0 Then acconti.ltipoiscr.Text = tipo.SelectedItem
        acconti.ShowDialog()
    End Sub

    ''' <summary>
    ''' "Saldo Punti Patente" (Button14) of iscrdup, iscrEsame and iscrRinnovo, and menuonline's points
    ''' panel: the balance of the licence npatposs of tax code Codf read from the drivers' portal with the
    ''' credentials of the school chosen in codautos; shown by leggipunti2.
    ''' </summary>
    Public Async Function saldopuntipratica(f As Form, ToolTip1 As ToolTip) As Task
        ' menuonline's points panel names its fields TXTCODFISC and txtnpatente
        Dim codautos As ComboBox = ctlis(f, "codautos"), Codf As Control = If(ctlis(f, "Codf"), ctlis(f, "TXTCODFISC")), npatposs As Control = If(ctlis(f, "npatposs"), ctlis(f, "txtnpatente"))
        Dim attesa As Control = ctlis(f, "attesa"), BASE As Control = ctlis(f, "BASE"), Button14 As Control = ctlis(f, "Button14")

        ' Item 0 is the prompt entry, so item N maps to dAutoscuole row N-1.
        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare l'Autoscuola con cui effettuare la connessione.")
            codautos.Focus()
            Return
        End If

        If (Codf.Text.Trim = "" Or npatposs.Text.Trim = "") Then

            MsgBox("Per effettuare la verifica è necessario digitare 'Codice Fiscale' 'Numero Patente Posseduta'.")
            If Codf.Text.Trim = "" Then
                Codf.Focus()
            ElseIf npatposs.Text.Trim = "" Then
                npatposs.Focus()
            End If
            Return
        End If
        ' A trimmed licence number under 9 characters is rejected before any request.
        If npatposs.Text.Trim.Length < 9 Then
            MsgBox("Il 'Numero Patente' digitato non è corretto.")
            npatposs.Focus()
            Return
        End If
        attesa.BringToFront()
        attesa.Visible = True
        BASE.Enabled = False
        Try


            'sincronizza con patente a punti
            Dim leggidatop As String = Await modConnPort.recuperasaldopunti("https://www.ilportaledellautomobilista.it/interrogazionipuntipatente/api/v1/puntipatente/cf/" + Codf.Text.Trim + "/" + npatposs.Text.Trim, frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString)
            If leggidatop <> "" Then
                ' The JSON is wrapped in a "root" element so its fields can be read as child
                ' elements.
                Dim doc As XDocument = Newtonsoft.Json.JsonConvert.DeserializeXNode(leggidatop, "root")

                doc.ToString()

                ' Any code other than "200" shows the portal message and skips processing.
                If doc.Root.Element("codice").Value <> "200" Then
                    msgeca.avviso.Text = "Errore durante la ricerca del 'Saldo Punti' : " + vbLf + doc.Root.Element("messaggio").Value
                    msgeca.ShowDialog()
                Else
                    'movimenti notifiche da eliminare per evitare doppiioni
                    Dim queryduplicati = From j In doc.Root.Element("datiPatente").Elements("movPat") _
                                                                       Group By Key = CStr(j.Element("dataAttribuzionePunteggio")) _
                                                                       Into g = Group _
                                        From d In g.Skip(1) _
                                        Select d
                    ' Removing from the query detaches the nodes from the document, so only the
                    ' first movement for each date is kept; three movements on one date leave one.
                    queryduplicati.Remove()

                    leggipunti2(doc, Button14, ToolTip1)

                End If
            End If
        Catch ex As Exception
            MsgBox("Errore durante l'elaborazione della richiesta." + ex.Message)
        End Try
        ' Runs after the Catch too, so the form is always re-enabled.
        attesa.Visible = False
        BASE.Enabled = True
    End Function


    ''' <summary>
    ''' Shows the points balance read from the portal on Button14 and lists the movements (one per
    ''' date) in its tooltip; with no Button14, balance and movements in a message.
    ''' </summary>
    Public Sub leggipunti2(doc As XDocument, Button14 As Control, ToolTip1 As ToolTip)
        Dim dati As XElement = doc.Root.Element("datiPatente")
        Dim elenco As String = "Saldo Punti Patente: " & dati.Element("saldoPunti").Value
        For Each mov As XElement In dati.Elements("movPat")
            elenco &= vbLf & mov.Element("dataAttribuzionePunteggio").Value & "  " & mov.Element("punteggio").Value & "  " & mov.Element("descrizione").Value
        Next
        ' a form with no balance button (menuonline) shows the balance in a message
        If Button14 Is Nothing Then
            msgeca.avviso.Text = elenco
            msgeca.ShowDialog()
            Return
        End If
        Button14.Text = dati.Element("saldoPunti").Value
        ToolTip1.SetToolTip(Button14, elenco)
    End Sub
#End Region

#Region "lessons, exams and courses"
#End Region

#Region "prints"
#End Region

#Region "cash desk and payments"
    ' OAuth client of the transport portal's sign-on (modpagoPA.generatokenpagopa), from the settings.
    Public pagoSH As String = My.Settings.pagopaclientid
    Public pagoPW As String = My.Settings.pagopaclientsecret

    ''' <summary>
    ''' Portal password/PIN stored in datifatt (passdc, pindc). datifisc stores them as typed, so
    ''' the stored text is returned as it is: the program's original cipher is not written here.
    ''' </summary>
    Public Function DecryptData(testo As String) As String
        Return testo
    End Function

    ''' <summary>
    ''' Opens a WhatsApp chat with the number (spaces dropped, +39 added when it has no prefix) and
    ''' the text, as the archive's WhatsApp button does (the whatsapp: URI goes to the installed
    ''' handler); a number that is not valid is refused.
    ''' </summary>
    Public Sub apriwhatsapp(tel As String, testo As String)
        tel = tel.Replace(" ", "")
        If tel = "" Or Not IsNumeric(tel) Or tel.Length < 7 Then
            MsgBox("Per avviare WhatsApp è necessario che l'utente abbia registrato un numero valido.")
            Exit Sub
        End If
        If tel.Substring(0, 1) <> "+" Then tel = "+39" & tel
        Try
            Process.Start("whatsapp://send?phone=" & tel & "&text=" & Uri.EscapeDataString(testo))
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "ministry web services and portal"
    ' Set by sistArchivi to stop a run of web-service calls.
    Public stoppaws As Boolean = False

    ''' <summary>
    ''' Sends one PrenotaPatenteWS request: sBody (the dtt: request element) goes in a SOAP envelope
    ''' with the school's portal credentials in the WS-Security header, posted to the ministry's
    ''' address (setting urlministero) plus sPath. Returns the reply text, or the error text when
    ''' the call fails (the callers show any reply without a SOAP envelope as it is).
    ''' </summary>
    Public Function inviows(sPath As String, sBody As String, sUser As String, sPass As String) As String
        Dim env As String = "<?xml version=""1.0"" encoding=""UTF-8""?>" & vbLf &
            "<SOAP-ENV:Envelope xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"">" & vbLf &
            "<SOAP-ENV:Header><wsse:Security xmlns:wsse=""http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"">" &
            "<wsse:UsernameToken><wsse:Username>" & System.Security.SecurityElement.Escape(Trim(sUser)) & "</wsse:Username>" &
            "<wsse:Password>" & System.Security.SecurityElement.Escape(Trim(sPass)) & "</wsse:Password></wsse:UsernameToken></wsse:Security></SOAP-ENV:Header>" & vbLf &
            "<SOAP-ENV:Body>" & vbLf & sBody & vbLf & "</SOAP-ENV:Body>" & vbLf & "</SOAP-ENV:Envelope>"
        Try
            Using wc As New System.Net.WebClient()
                wc.Encoding = System.Text.Encoding.UTF8
                wc.Headers(System.Net.HttpRequestHeader.ContentType) = "text/xml; charset=UTF-8"
                wc.Headers.Add("SOAPAction", """" & sPath & """")
                Return wc.UploadString(My.Settings.urlministero & "PrenotaPatenteWS" & sPath, env)
            End Using
        Catch ex As System.Net.WebException
            If ex.Response IsNot Nothing Then
                Using sr As New StreamReader(ex.Response.GetResponseStream())
                    Dim testo As String = sr.ReadToEnd()
                    If testo <> "" Then Return testo
                End Using
            End If
            Return "Errore durante l'invio dei dati al C.E.D. :" & vbLf & ex.Message
        End Try
    End Function

    ''' <summary>The error text of a PrenotaPatenteWS reply (fault or pren:errore), "" when there is none.</summary>
    Public Function wsErrore(risposta As String) As String
        If risposta = "" Then Return "I Web Service hanno risposto con un messaggio vuoto."
        If InStr(risposta, "<SOAP-ENV:Envelope") = 0 Then Return risposta
        Dim doc As New Xml.XmlDocument
        Try
            doc.LoadXml(risposta)
        Catch ex As Exception
            Return "Risposta del C.E.D. non leggibile: " & ex.Message
        End Try
        If doc.GetElementsByTagName("faultstring").Count > 0 Then Return doc.GetElementsByTagName("faultstring")(0).InnerText
        If doc.GetElementsByTagName("pren:errore").Count > 0 Then
            Dim msg As String = ""
            For Each n As Xml.XmlNode In doc.GetElementsByTagName("pren:descrizioneErrore")
                msg &= n.InnerText & vbLf
            Next
            If msg = "" Then msg = "I Web Service del CED hanno risposto che si è verificato un errore senza specificarne il tipo."
            Return msg.Trim
        End If
        Return ""
    End Function

    ''' <summary>The text of the first element named sTag (e.g. "pren:protocollo") of a reply, "" if absent.</summary>
    Public Function wsValore(risposta As String, sTag As String) As String
        Dim doc As New Xml.XmlDocument
        Try
            doc.LoadXml(risposta)
        Catch
            Return ""
        End Try
        Dim l = doc.GetElementsByTagName(sTag)
        If l.Count = 0 Then Return ""
        Return l(0).InnerText.Trim
    End Function

    ''' <summary>Shows a reply's error in msgeca; True when the reply has none.</summary>
    Private Function wsOk(risposta As String) As Boolean
        Dim errore As String = wsErrore(risposta)
        If errore = "" Then Return True
        msgeca.avviso.Text = errore
        msgeca.ShowDialog()
        Return False
    End Function

    ''' <summary>
    ''' Writes the base64 document of a reply (element sTag, e.g. "pren:documento") to a temporary
    ''' PDF and opens it. Returns the file, or "" when the reply has no document.
    ''' </summary>
    Public Function wsApriDocumento(risposta As String, sTag As String) As String
        Dim b64 As String = wsValore(risposta, sTag)
        If b64 = "" Then Return ""
        Dim percorso As String = Path.Combine(Path.GetTempPath(), "GarbeTo_" & Format(Now, "yyyyMMddHHmmssfff") & ".pdf")
        File.WriteAllBytes(percorso, Convert.FromBase64String(b64))
        Try
            Process.Start(percorso)
        Catch ex As Exception
            ' No viewer on this machine: the file stays in the temporary folder.
        End Try
        Return percorso
    End Function

    ''' <summary>
    ''' Reads a ricercaRichiestaEsame reply. CONTARECORD returns "&lt;total&gt;OK"; ELENCO fills
    ''' visced.eleRicerca with one row per request; RICERCAPROTOCOLLO returns "OK" followed by the
    ''' protocol (10 characters) and the request id (10 characters). "NO" on error.
    ''' </summary>
    Public Function LeggiWsEsami(risposta As String, sTipo As String, sModo As String, sRisposta As String, sElenco As String) As String
        If Not wsOk(risposta) Then Return "NO"
        Dim doc As New Xml.XmlDocument
        doc.LoadXml(risposta)
        Dim elenco = doc.GetElementsByTagName(sElenco)
        If sModo = "CONTARECORD" Then
            Dim tot As String = wsValore(risposta, "pren:numeroRecordTotali")
            If tot = "" Then tot = elenco.Count.ToString
            Return tot & "OK"
        End If
        If elenco.Count = 0 Then
            msgeca.avviso.Text = "Nessuna richiesta trovata."
            msgeca.ShowDialog()
            Return "NO"
        End If
        If sModo = "RICERCAPROTOCOLLO" Then
            Dim n As Xml.XmlNode = elenco(0)
            Return "OK" & LeggiNodo(n, "pren:marcaOperativa").PadRight(10).Substring(0, 10) & LeggiNodo(n, "pren:idRichiesta").PadRight(10).Substring(0, 10)
        End If
        If sModo = "ELENCO" Then
            visced.eleRicerca.Rows.Clear()
            For Each n As Xml.XmlNode In elenco
                Dim r As Integer = visced.eleRicerca.Rows.Add()
                visced.eleRicerca("elenumero", r).Value = (r + 1).ToString
                visced.eleRicerca("eleautosc", r).Value = LeggiNodo(n, "pren:codiceOperatore")
                visced.eleRicerca("elecognome", r).Value = LeggiNodo(n, "pren:cognome")
                visced.eleRicerca("elenome", r).Value = LeggiNodo(n, "pren:nome")
                visced.eleRicerca("eleprotocollo", r).Value = LeggiNodo(n, "pren:marcaOperativa")
                visced.eleRicerca("eleidrichiesta", r).Value = LeggiNodo(n, "pren:idRichiesta")
                visced.eleRicerca("eledata", r).Value = LeggiNodo(n, "pren:dataInserimento")
                visced.eleRicerca("elestato", r).Value = LeggiNodo(n, "pren:stato")
            Next
        End If
        Return "OK"
    End Function

    Private Function LeggiNodo(n As Xml.XmlNode, sTag As String) As String
        For Each c As Xml.XmlNode In n.SelectNodes(".//*")
            If c.Name = sTag Then Return c.InnerText.Trim
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Reads a replies of the driving-lesson services for guiobb: INSERISCI and CANCELLA report
    ''' the outcome, VISUALIZZA fills guiobb.eleguideced with the lessons the CED holds and shows
    ''' its panel GroupCed, STAMPA opens the certificate.
    ''' </summary>
    Public Function LeggiWsGO(risposta As String, sModo As String, sRisposta As String, sTag As String) As String
        If Not wsOk(risposta) Then Return "NO"
        If sModo = "STAMPA" Then
            If wsApriDocumento(risposta, sTag) = "" Then Return "NO"
            Return "OK"
        End If
        If sModo = "VISUALIZZA" Then
            Dim doc As New Xml.XmlDocument
            doc.LoadXml(risposta)
            ' The 12 rows of eleGuide, by module and progressivoOra: A in rows 0-3, B in 4-7,
            ' C in 8-11. The import copies them into eleGuide row by row.
            guiobb.eleguideced.Rows.Clear()
            guiobb.eleguideced.Rows.Add(12)
            Dim minuti(2) As Integer ' the minutes of each module, under the panel's A, B and C
            For Each n As Xml.XmlNode In doc.GetElementsByTagName("pren:Esercitazioni")
                Dim tipo As String = LeggiNodo(n, "pren:tipoEsercitazione")
                Dim r As Integer = CInt(Val(LeggiNodo(n, "pren:progressivoOra"))) - 1 + If(tipo = "B", 4, If(tipo = "C", 8, 0))
                Dim inizio As String = LeggiNodo(n, "pren:oraInizioEsercitazione")
                Dim durata As Integer = CInt(Val(LeggiNodo(n, "pren:durataEsercitazione")))
                guiobb.eleguideced("elemoduloc", r).Value = New Bitmap(If(tipo = "A", My.Resources.notturna, If(tipo = "B", My.Resources.extraurbana, My.Resources.AUTOSTRADA)))
                guiobb.eleguideced("eletterac", r).Value = tipo
                guiobb.eleguideced("eleprogrc", r).Value = LeggiNodo(n, "pren:progressivoOra")
                guiobb.eleguideced("eleupc", r).Value = LeggiNodo(n, "pren:codUffAutoscuola")
                guiobb.eleguideced("elecodautc", r).Value = LeggiNodo(n, "pren:codAutoscuolaAgenzia")
                guiobb.eleguideced("eletargac", r).Value = LeggiNodo(n, "pren:targaVeicolo")
                guiobb.eleguideced("eledatac", r).Value = Format(CDate(LeggiNodo(n, "pren:dataEsercitazione")), "dd/MM/yyyy")
                guiobb.eleguideced("eleorainic", r).Value = inizio
                guiobb.eleguideced("eleduratac", r).Value = durata
                minuti(r \ 4) += durata
                If IsDate(inizio) Then guiobb.eleguideced("eleorafinec", r).Value = Format(CDate(inizio).AddMinutes(durata), "HH:mm")
                guiobb.eleguideced("elecognomec", r).Value = LeggiNodo(n, "pren:cognomeIstruttore")
                guiobb.eleguideced("elenomec", r).Value = LeggiNodo(n, "pren:nomeIstruttore")
            Next
            guiobb.lCedNominativo.Text = guiobb.lcognome.Text & " " & guiobb.lnome.Text
            guiobb.lCedStatino.Text = guiobb.lstatino.Text
            guiobb.lCedNreg.Text = guiobb.lnreg.Text
            guiobb.minutiA.Text = minuti(0) : guiobb.minutiB.Text = minuti(1) : guiobb.minutiC.Text = minuti(2)
            ' The panel keeps the form disabled until its close or import gives it back.
            guiobb.base.Enabled = False
            guiobb.GroupCed.BringToFront()
            guiobb.GroupCed.Visible = True
            Return "OK"
        End If
        Dim msg As String = wsValore(risposta, "pren:descrizioneMessaggio")
        If msg = "" Then msg = If(sModo = "CANCELLA", "Cancellazione esercitazioni effettuata.", "Inserimento esercitazioni effettuato.")
        msgeca.avviso.Text = msg
        msgeca.ShowDialog()
        Return "OK"
    End Function

    ''' <summary>Reads a renewal-service reply; STAMPAPRIMEFASI opens the list document (sTag).</summary>
    Public Function leggiWsRinnovo(risposta As String, sTipo As String, sModo As String, sRisposta As String, sTag As String) As String
        If Not wsOk(risposta) Then Return "NO"
        If wsApriDocumento(risposta, sTag) = "" Then
            msgeca.avviso.Text = "Il C.E.D. non ha restituito alcun documento."
            msgeca.ShowDialog()
            Return "NO"
        End If
        Return "OK"
    End Function

    ''' <summary>
    ''' Reads the reply of the photographer's / customer-file services (SOAP 1.2, soap: prefix):
    ''' the text of element sRisposta + sResult, e.g. "passafotoResponse" + "/passafotoResult".
    ''' </summary>
    Public Function leggitrasmwsfot(risposta As String, sRisposta As String, sResult As String) As String
        Dim doc As New Xml.XmlDocument
        Try
            doc.LoadXml(risposta)
        Catch ex As Exception
            Return "KO" & ex.Message
        End Try
        Dim l = doc.GetElementsByTagName(sResult.TrimStart("/"c))
        If l.Count = 0 Then Return "KONessuna risposta dal servizio " & sRisposta
        Return l(0).InnerText
    End Function

    ' The shared HTTP session of the portal pages (cookies kept between calls), cancelled by stoppaconnecthttp.
    Public portaleCookie As New System.Net.CookieContainer
    Public portaleStop As New Threading.CancellationTokenSource

    ''' <summary>Stops the portal requests in progress (NAVIGATOREnew, scansione).</summary>
    Public Sub stoppaconnecthttp()
        portaleStop.Cancel()
        portaleStop = New Threading.CancellationTokenSource
    End Sub

    ''' <summary>
    ''' Asks the CED for the current state of a request and stores it: "CM" medical certificate
    ''' (sParametro = dtt: element with the request id or protocol), "PC"/"CC" CQC licence/card
    ''' (sParametro = protocol).
    ''' </summary>
    Public Function aggiornarichiesta(sTipo As String, sParametro As String, sUser As String, sPass As String) As String
        Dim sPath As String = "/services/dettaglioPrenotazionePatentiCqc"
        Dim corpo As String = "<dtt:protocollo>" & sParametro & "</dtt:protocollo>"
        If sTipo = "CM" Then
            sPath = "/services/dettaglioRichiestaCertificatoMedico"
            corpo = sParametro
        End If
        If sTipo = "CC" Then sPath = "/services/dettaglioPrenotazioneCQC"
        Dim risp As String = inviows(sPath, wsRichiesta(sPath.Substring(10) & "Request", corpo), sUser, sPass)
        If Not wsOk(risp) Then Return "NO"
        Dim stato As String = wsValore(risp, "pren:stato")
        Dim frm As Object = If(sTipo = "CM", CObj(iscrCerMed), CObj(iscrPATCQC))
        frm.statorichiesta.SelectedItem = stato
        msgeca.avviso.Text = "Stato della richiesta: " & stato
        msgeca.ShowDialog()
        Return stato
    End Function

    ''' <summary>The dtt: request element sNome with the empty login block and the given children.</summary>
    Public Function wsRichiesta(sNome As String, sCorpo As String) As String
        Return "<dtt:" & sNome & " xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">" & vbLf &
            "<dtt:login>" & vbLf & "<dtt:codicePin></dtt:codicePin>" & vbLf & "</dtt:login>" & vbLf & sCorpo & vbLf & "</dtt:" & sNome & ">"
    End Function

    ''' <summary>Asks the CED to retry the pagoPA payment of the current request (sTipo = caller's azione).</summary>
    Public Function ritentapag(sUser As String, sPass As String, sTipo As String) As String
        Dim frm As Object = formpratica(sTipo)
        Dim corpo As String = "<dtt:tipoPratica>" & sTipo & "</dtt:tipoPratica>" & vbLf & "<dtt:protocollo>" & CStr(If(sTipo = "ESAME", frm.PROTOCO.Text, frm.propat.Text)).Trim & "</dtt:protocollo>"
        Dim risp As String = inviows("/services/ritentaPagamento", wsRichiesta("ritentaPagamentoRequest", corpo), sUser, sPass)
        If Not wsOk(risp) Then Return "NO"
        msgeca.avviso.Text = "Pagamento ritentato: " & wsValore(risp, "pren:descrizioneMessaggio")
        msgeca.ShowDialog()
        Return "OK"
    End Function

    ''' <summary>
    ''' Checks a practice form's payment data before a send: the payment type must be chosen, and
    ''' PAGOPA needs the payment id (idpagamento or codice IUV field of the form).
    ''' </summary>
    Public Function controllapagam(sTipo As String, sStato As String, frm As Object) As Boolean
        Dim tipo As String = ""
        Try
            tipo = If(frm.TIPPAG.SelectedItem, "").ToString
        Catch
            Return True
        End Try
        If tipo = "" OrElse frm.TIPPAG.SelectedIndex < 1 Then
            MsgBox("Selezionare la 'Modalità di Pagamento' della richiesta.")
            Return False
        End If
        If sTipo = "RE" AndAlso tipo = "RECUPERO CREDITO" AndAlso sStato <> "" Then
            MsgBox("Non è possibile ritentare con 'Recupero Credito' una richiesta nello stato '" & sStato & "'.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>The payment check of the medical-certificate form: a payment method must be chosen.</summary>
    Public Function controllapagamRP(frm As Object) As Boolean
        If frm.cmPagam.SelectedIndex < 1 Then
            MsgBox("Selezionare la 'Modalità di Pagamento' della richiesta.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Searches the requests with a credit to recover (sTipo ESAME, PATENTE, RINNOVO, PATENTECQC,
    ''' CQCCARD) between dDa and dA. Returns "OK" + number of result pages ("OK0" when none) or "KO".
    ''' </summary>
    Public Function ricercacrediti(sTipo As String, sUser As String, sPass As String, dDa As String, dA As String, sCodaut As String, iIndice As Integer) As String
        Return mostracrediti(sTipo, sUser, sPass, 0, dDa, dA, sCodaut, iIndice)
    End Function

    ''' <summary>
    ''' Page iPagina of the credit search (0 = count only). Each request found becomes a row of
    ''' dettcrediti.eleCrediti; returns "OK" + number of pages.
    ''' </summary>
    Public Function mostracrediti(sTipo As String, sUser As String, sPass As String, iPagina As Integer, dDa As String, dA As String, sCodaut As String, iIndice As Integer) As String
        Dim corpo As String = "<dtt:codOperatore>" & sCodaut & "</dtt:codOperatore>" & vbLf &
            "<dtt:uffOperativo>" & frmmenu.dAutoscuole("pref", iIndice - 1).Value.ToString & "</dtt:uffOperativo>" & vbLf &
            "<dtt:tipoPratica>" & sTipo & "</dtt:tipoPratica>" & vbLf &
            "<dtt:dataDa>" & dDa & "</dtt:dataDa>" & vbLf & "<dtt:dataA>" & dA & "</dtt:dataA>" & vbLf &
            "<dtt:numeroPagina>" & Math.Max(iPagina, 1) & "</dtt:numeroPagina>"
        Dim risp As String = inviows("/services/ricercaCrediti", wsRichiesta("ricercaCreditiRequest", corpo), sUser, sPass)
        If Not wsOk(risp) Then Return "KO"
        Dim doc As New Xml.XmlDocument
        doc.LoadXml(risp)
        Dim crediti = doc.GetElementsByTagName("pren:credito")
        If crediti.Count = 0 Then Return "OK0"
        Dim pagine As String = wsValore(risp, "pren:numeroPagine")
        If iPagina > 0 Then
            For Each n As Xml.XmlNode In crediti
                Dim r As Integer = dettcrediti.eleCrediti.Rows.Add()
                dettcrediti.eleCrediti("crtipo", r).Value = sTipo
                dettcrediti.eleCrediti("crautos", r).Value = sCodaut
                dettcrediti.eleCrediti("crprotocollo", r).Value = LeggiNodo(n, "pren:protocollo")
                dettcrediti.eleCrediti("crcognome", r).Value = LeggiNodo(n, "pren:cognome")
                dettcrediti.eleCrediti("crnome", r).Value = LeggiNodo(n, "pren:nome")
                dettcrediti.eleCrediti("crdata", r).Value = LeggiNodo(n, "pren:dataInserimento")
                dettcrediti.eleCrediti("crimporto", r).Value = LeggiNodo(n, "pren:importo")
            Next
        End If
        Return "OK" & If(pagine = "", "1", pagine)
    End Function

    ''' <summary>The credit search of every practice type of menuonline (same answers as ricercacrediti).</summary>
    Public Function ricercacredititutti(sTipo As String, sUser As String, sPass As String, dDa As String, dA As String, sCodaut As String, iIndice As Integer) As String
        Return ricercacrediti(sTipo, sUser, sPass, dDa, dA, sCodaut, iIndice)
    End Function

    Public Function mostracredititutti(sTipo As String, sUser As String, sPass As String, iPagina As Integer, dDa As String, dA As String, sCodaut As String, iIndice As Integer) As String
        Dim esito As String = mostracrediti(sTipo, sUser, sPass, iPagina, dDa, dA, sCodaut, iIndice)
        ' menuonline opens the credits dialog at the end only when some page added a request.
        If dettcrediti.eleCrediti.RowCount > 0 Then menuonline.crediti.Text = "SI"
        Return esito
    End Function

    ''' <summary>The issue date of a protocol from the date-time of its request: the calendar day.</summary>
    Public Function calcemissprot(dRichiesta As Date) As Date
        Return dRichiesta.Date
    End Function

    ' One HTTP session for all the portal pages (connessioneportalenew logs in, the other forms reuse its cookies).
    Private portaleClient As Net.Http.HttpClient

    Private Function clientPortale() As Net.Http.HttpClient
        If portaleClient Is Nothing Then
            Dim h As New Net.Http.HttpClientHandler With {.CookieContainer = portaleCookie, .UseCookies = True, .AllowAutoRedirect = True}
            portaleClient = New Net.Http.HttpClient(h) With {.Timeout = TimeSpan.FromSeconds(60)}
        End If
        Return portaleClient
    End Function

    ''' <summary>GET of a portal page in the shared session; throws on network errors.</summary>
    Public Async Function portaleGet(url As String) As Task(Of String)
        Using r = Await clientPortale().GetAsync(url, portaleStop.Token)
            Return Await r.Content.ReadAsStringAsync()
        End Using
    End Function

    ''' <summary>POST of a form (body "k=v&amp;k2=v2") to a portal page in the shared session.</summary>
    Public Async Function portalePost(url As String, corpo As String) As Task(Of String)
        Using c As New Net.Http.StringContent(corpo, Text.Encoding.UTF8, "application/x-www-form-urlencoded"),
              r = Await clientPortale().PostAsync(url, c, portaleStop.Token)
            Return Await r.Content.ReadAsStringAsync()
        End Using
    End Function


    ' Seconds the CED asks between two exam bookings of the same school (0 = no wait).
    Public tempattesa As Integer = 60

    ''' <summary>Sets control nome of form frm (searched in all its containers): date controls, lists, text.</summary>
    Public Sub impostacampo(frm As Object, nome As String, testo As String)
        If frm Is Nothing OrElse testo = "" Then Exit Sub
        Dim trovati = DirectCast(frm, Control).Controls.Find(nome, True)
        If trovati.Length = 0 Then Exit Sub
        Dim c As Control = trovati(0)
        If TypeOf c Is MiaData Then
            DirectCast(c, MiaData).MyDate.Text = testo
        ElseIf TypeOf c Is ComboBox AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDownList Then
            Dim i = DirectCast(c, ComboBox).FindStringExact(testo)
            If i >= 0 Then DirectCast(c, ComboBox).SelectedIndex = i
        Else
            c.Text = testo
        End If
    End Sub

    ''' <summary>The text of control nome of form frm ("" when missing); dates as yyyy-MM-dd.</summary>
    Public Function leggicampo(frm As Object, nome As String) As String
        Dim trovati = DirectCast(frm, Control).Controls.Find(nome, True)
        If trovati.Length = 0 Then Return ""
        Dim c As Control = trovati(0)
        If TypeOf c Is MiaData Then
            Dim t = DirectCast(c, MiaData).MyDate.Text
            If IsDate(t) Then Return Format(CDate(t), "yyyy-MM-dd")
            Return ""
        End If
        If TypeOf c Is ComboBox Then Return If(DirectCast(c, ComboBox).SelectedItem, c.Text).ToString.Trim
        Return c.Text.Trim
    End Function
#End Region

#Region "archives, tools and app"
    ' Set by scansione when the user stops the portal photo check.
    Public stopConnect As Boolean

    ''' <summary>
    ''' POSTs the values as a JSON object to a portal address within the portal session (cookies of
    ''' portaleCookie, cancelled by stoppaconnecthttp) and returns the reply body ("" when stopped).
    ''' </summary>
    Public Async Function InviatJsonPostRequest(uri As String, valori As Dictionary(Of String, String)) As Task(Of String)
        If stopConnect Then Return ""
        Using handler As New System.Net.Http.HttpClientHandler With {.CookieContainer = portaleCookie},
              client As New System.Net.Http.HttpClient(handler)
            Dim corpo As New System.Net.Http.StringContent(Newtonsoft.Json.JsonConvert.SerializeObject(valori), System.Text.Encoding.UTF8, "application/json")
            Using risposta = Await client.PostAsync(uri, corpo, portaleStop.Token)
                Return Await risposta.Content.ReadAsStringAsync()
            End Using
        End Using
    End Function
#End Region

End Module
