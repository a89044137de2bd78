' Lists pending renewal, duplicate, licence and registration records from the local MySQL archive,
' asks the remote SOAP service for request lists by state and date range, and updates the listed
' requests one grid row at a time. caricarinnovi picks a query by a two-letter request type and
' binds the rows to eleIscritti through the shared Bs, whose Count then drives the totals and
' progress text. ricRINN, ricDUPL and ricPatcqc build an XML request and send it through inviows
' with the portal credentials of the school chosen in codautos. They read the reply with
' leggiWsRisposta and return "SI", "NO" or "FINE". The update button walks the grid, finds
' credentials per row in frmmenu.dAutoscuole, and calls aggiornarich and a save routine chosen by
' the ListTipi index. The arresta flag is set by the stop button, which can run because the loops
' call Application.DoEvents; the loops poll it between steps and end early with "FINE" or Exit
' For.
Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.HttpUtility
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Web
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Net.Http.Headers
Imports System.Reactive.Subjects
Imports System.Reactive.Linq
Imports System.Reactive
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar



Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared between the loaded DataTable and the eleIscritti grid; its Count is shown as the
    ''' archive total and as the denominator of the progress text in the update loop.
    ''' </summary>
    Dim Bs As New BindingSource

    ''' <summary>
    ''' Starts every query with the same five columns, then appends one branch chosen by sTipoRich
    ''' (CV, PC, DP, CP, RE or EC). Each branch aliases its own protocol, date and state columns to
    ''' marcaoperativa, datamarca and stato, so the grid always binds the same names. Any other code
    ''' leaves the column list ending at "tipoiscrn,", so the query raises an error that ends up in
    ''' messag.
    ''' </summary>
    Private Sub caricarinnovi(ByVal sTipoRich As String)

        Dim sSql As String
        ' A new command is created before the branches so the RE branch can attach its parameter
        ' to it; it is disposed once the query has run.
        commgecax = New MySqlCommand
        ' Cleared first because after the query a non-empty messag is what chooses the error
        ' dialog over the total label.
        messag = ""

        sSql = "SELECT iscritnew.iscritti_cod_ana, interno.codautos, iscritnew.cogn, iscritnew.nom, " & _
               " interno.tipoiscrn,"

        If sTipoRich = "CV" Then

            sSql = sSql & " rinnovi.marcaoperativa, rinnovi.datamarca, rinnovi.stato from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO ON interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " INNER JOIN RINNOVI ON rinnovi.iscritti_cod_ana = iscritnew.iscritti_cod_ana "


            ' MySQL mid is 1-based, so this compares characters 3 and 4 of marcaoperativa with U1,
            ' e.g. a value whose third and fourth characters are U1 passes; rows in state NR are
            ' dropped.
            sSql = sSql & " where mid(rinnovi.marcaoperativa,3,2) = ""U1"" and rinnovi.stato <> 'NR' " & _
                   "order by rinnovi.datamarca "

        End If

        If sTipoRich = "PC" Then

            sSql = sSql & " patenticqc.protocollo as marcaoperativa, patenticqc.datains as datamarca, patenticqc.stato from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO on interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " INNER JOIN patenticqc on patenticqc.iscritti_cod_ana = iscritnew.iscritti_cod_ana "

            ' Keeps only protocols whose first two characters are 74, oldest insertion first.
            sSql = sSql & " where mid(patenticqc.protocollo,1,2)  = ""74"" order by patenticqc.datains "

        End If

        If sTipoRich = "DP" Then

            sSql = sSql & " duplicati.protocollo as marcaoperativa, duplicati.datains as datamarca, duplicati.stato from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO ON interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " INNER JOIN duplicati ON duplicati.iscritti_cod_ana = iscritnew.iscritti_cod_ana "

            ' DP and CP read the same duplicati rows with the same protocol prefix and differ only
            ' in the interno.tipoiscrn values they accept: S|, D|, R|, L| here against E| and M|
            ' in CP.
            sSql = sSql & " where mid(duplicati.protocollo,1,2)  = ""75"" and (tipoiscrn = 'S|' or tipoiscrn = 'D|' or tipoiscrn ='R|' or tipoiscrn = 'L|')  order by duplicati.datains "

        End If

        If sTipoRich = "CP" Then

            sSql = sSql & " duplicati.protocollo as marcaoperativa, duplicati.datains as datamarca, duplicati.stato from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO ON interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " INNER JOIN duplicati ON duplicati.iscritti_cod_ana = iscritnew.iscritti_cod_ana "

            sSql = sSql & " where mid(duplicati.protocollo,1,2)  = ""75"" and (tipoiscrn = 'E|' or tipoiscrn = 'M|')  order by duplicati.datains "

        End If

        If sTipoRich = "RE" Then

            ' In this branch the stato column carries statini.idstatino, not a state code.
            sSql = sSql & " STATINI.STATINO as marcaoperativa, STATINI.datains as datamarca, statini.idstatino as stato from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO ON interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " inner JOIN STATINI ON statini.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " left JOIN rilasci on rilasci.iscritti_cod_ana = iscritnew.iscritti_cod_ana"

            ' With the LEFT JOIN, npatente IS NULL keeps candidates with no rilasci row or with a
            ' null npatente; blank or null statino values are skipped and only the school chosen
            ' in autEsami is listed.
            sSql = sSql & " where rilasci.npatente IS NULL and statini.statino is not null and trim(statini.statino) <> '' AND interno.codautos = @codautos " & _
                   "order by INTERNO.CODAUTOS ASC, STATINI.DATAINS asc, statini.ISCRITTI_COD_ANA asc"
            ' If(…, "") turns a missing selection into an empty string so the parameter never
            ' holds Nothing.
            commgecax.Parameters.AddWithValue("@codautos", If(autEsami.SelectedItem, ""))


        End If
        If sTipoRich = "EC" Then

            ' Columns come in a different order than the other branches, which is harmless because
            ' DataTable columns bind by name; stato here holds idpatenticqc.
            sSql = sSql & " patenticqc.protocollo as marcaoperativa,patenticqc.idpatenticqc as stato, patenticqc.datains as datamarca from iscritnew "
            sSql = sSql & " INNER JOIN INTERNO on interno.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " INNER JOIN patenticqc on patenticqc.iscritti_cod_ana = iscritnew.iscritti_cod_ana "
            sSql = sSql & " left JOIN rilasci on rilasci.iscritti_cod_ana = iscritnew.iscritti_cod_ana"

            ' Unlike PC, this branch takes any non-null protocol and filters on interno.rich being
            ' Z, N, U or P.
            sSql = sSql & " where patenticqc.protocollo is not null and (interno.rich ='Z' or interno.rich = 'N' or interno.rich ='U' or interno.rich ='P') order by patenticqc.datains "

        End If




        Dim dt As New DataTable()
        Try

            ' The outer Try catches failures opening the connection and the inner one catches
            ' failures in the query or load, so each case gets its own message.
            Using connection As MySqlConnection = New MySqlConnection(strMySqlConn)
                connection.Open()
                commgecax.Connection = connection
                commgecax.CommandText = sSql
                Try

                    Using reader As MySqlDataReader = commgecax.ExecuteReader()

                        ' Load reads the whole result set into dt before the reader is closed by
                        ' End Using.
                        dt.Load(reader)

                    End Using
                    Bs.DataSource = dt
                    eleIscritti.DataSource = Bs
                Catch ex As Exception

                    messag = "Errore durante il caricamento delle richieste in archivio :" & vbLf & ex.Message
                End Try

            End Using

        Catch ex As Exception

            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        dt.Dispose()

        commgecax.Dispose()

        ' The error dialog and the total label exclude each other; the total is only refreshed
        ' after a clean load.
        If messag <> "" Then

            msgeca.avviso.Text = messag
            msgeca.ShowDialog()

        Else
            Label3.Text = "TOTALE CORRISPONDENZE IN ARCHIVIO " & Bs.Count.ToString


        End If
    End Sub
    ''' <summary>
    ''' Asks the renewal search service for requests in state nTipocqccerca inserted within the date
    ''' range, with both dates sent as four-digit year, month and day. Returns "SI" when the parsed
    ''' reply contains OK, "FINE" when arresta is set or the reply mentions password, and "NO" for
    ''' an empty or non-SOAP reply or any other answer.
    ''' </summary>
    Public Function ricRINN(ByVal nTipocqccerca As String, ByVal dDataInizio As Date, ByVal dDataFine As Date) As String

        '<stato>I</stato>
        '        <!-- opzionale, elenco degli stati possibili = I - inserita, E errata, S sospesa, N non modificabile, 
        '             C controllato, V convalida, A annullata, L lavorabile, X cup errata, 0 icar errata, Z da verificare, Y respinta-->
        '        <dataInserimentoDa>2010-01-01</dataInserimentoDa>
        '        <!-- opzionale, formato yyyy-MM-dd, data di inizio per ricerca per data inserimento  -->
        '        <dataInserimentoA>2010-01-01</dataInserimentoA>


        Dim XMLRichieste, SoapResult, endpoint, codrisposta As String
        XMLRichieste = ""
        SoapResult = ""
        endpoint = ""
        codrisposta = ""

        ' The wait overlay is raised and DoEvents lets it paint before the blocking web call.
        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        endpoint = "/services/ricercaGestioneRinnovo"

        XMLRichieste = "<dtt:ricercaGestioneRinnovoRequest "
        XMLRichieste = XMLRichieste & vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        XMLRichieste = XMLRichieste & vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        XMLRichieste = XMLRichieste & vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:login>"
        ' The login element goes out with an empty codicePin; user and password are passed to
        ' inviows separately.
        XMLRichieste = XMLRichieste & vbLf & "<dtt:codicePin></dtt:codicePin>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:login>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:statoDataInserimento>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:stato>" & nTipocqccerca & "</dtt:stato>"

        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataInserimentoDa>" & Format(dDataInizio, "yyyy-MM-dd") & "</dtt:dataInserimentoDa>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataInserimentoA>" & Format(dDataFine, "yyyy-MM-dd") & "</dtt:dataInserimentoA>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:statoDataInserimento>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:ricercaGestioneRinnovoRequest>"

        If arresta Then
            Return "FINE"
        End If

        ' The dAutoscuole row used for the portal user and decoded password is one less than the
        ' codautos selected index.
        SoapResult = inviows(endpoint, XMLRichieste, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)

        ' True converts to -1, so the bitwise And yields InStr's position when the reply is
        ' non-empty and contains a SOAP envelope, and 0 otherwise.
        If (SoapResult <> "" And InStr(SoapResult, "<SOAP-ENV:Envelope")) Then

            If arresta Then
                Return "FINE"
            End If

            ' The returned text is searched first for OK and then for password to choose the
            ' result.
            codrisposta = leggiWsRisposta(SoapResult, "RINNOVO", "ELENCO", 0)

            If arresta Then
                Return "FINE"
            End If

            If InStr(codrisposta, "OK") Then


                msgattesa.Text = "Attendere il Recupero di Tutte le Richieste"

                Return "SI"
            Else
                If InStr(codrisposta, "password") Then

                    Return "FINE"

                Else

                    Return "NO"
                End If

            End If

        Else
            Return "NO"

        End If

    End Function
    ''' <summary>
    ''' Searches bookings by state and state-change date range, page by page. The first call only
    ''' reads a count reply of the form number, OK, number: the part before OK is tested against 1
    ''' and the part after it is the last page to fetch. For example, "25OK3" fetches pages 1 to 3
    ''' again, each parsed with ELENCO, while "1OK…" parses the first reply and returns at once.
    ''' </summary>
    Public Function ricDUPL(ByVal nTipocqccerca As String, ByVal dDataInizio As Date, ByVal dDataFine As Date) As String

        Dim XMLRichieste, SoapResult, endpoint, codrisposta, XMLBase As String
        SoapResult = ""
        XMLRichieste = ""
        endpoint = ""
        codrisposta = ""

        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        endpoint = "/services/ricercaPrenotazione"

        XMLRichieste = "<dtt:ricercaPrenotazioneRequest "
        XMLRichieste = XMLRichieste & vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        XMLRichieste = XMLRichieste & vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        XMLRichieste = XMLRichieste & vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:login>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:codicePin></dtt:codicePin>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:login>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:statoEDate>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:statoPrenotazione>" & nTipocqccerca & "</dtt:statoPrenotazione>"

        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataVariazioneStatoDA>" & Format(dDataInizio, "yyyy-MM-dd") & "</dtt:dataVariazioneStatoDA>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataVariazioneStatoA>" & Format(dDataFine, "yyyy-MM-dd") & "</dtt:dataVariazioneStatoA>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:statoEDate>"

        ' Everything up to the search criteria is kept so each page request only appends its page
        ' number and closing tag.
        XMLBase = XMLRichieste

        XMLRichieste = XMLRichieste & vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:ricercaPrenotazioneRequest>"

        If arresta Then
            Return "FINE"
        End If

        SoapResult = inviows(endpoint, XMLRichieste, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)

        If (SoapResult <> "" And InStr(SoapResult, "<SOAP-ENV:Envelope")) Then

            If arresta Then
                Return "FINE"
            End If

            codrisposta = leggiWsRisposta(SoapResult, "PATENTE", "CONTARECORD", 0)

            If arresta Then
                Return "FINE"
            End If

            If InStr(codrisposta, "OK") Then

                msgattesa.Text = "Attendere il Recupero di Tutte le Richieste"

                ' Substring(0, InStr − 1) takes the characters before OK; with "1OK1", InStr gives
                ' 2 and the substring is "1".
                If CInt(codrisposta.ToString.Substring(0, InStr(codrisposta, "OK") - 1)) = 1 Then

                    codrisposta = leggiWsRisposta(SoapResult, "PATENTE", "ELENCO", 0)

                    If arresta Then
                        Return "FINE"
                    End If

                    Return "SI"

                End If

                ' From here codrisposta holds only the text after OK, used as the upper bound of
                ' the page loop.
                codrisposta = Mid(codrisposta, InStr(codrisposta, "OK") + 2)

                Dim rispostaPagina As String = ""

                For pagina = 1 To CInt(codrisposta)

                    If arresta Then
                        Return "FINE"
                    End If

                    ' Reset per page so a failed call cannot leave the previous page's reply in
                    ' place.
                    SoapResult = ""
                    rispostaPagina = ""

                    XMLRichieste = XMLBase & vbLf & "<dtt:numeroPagina>" & pagina & "</dtt:numeroPagina>"
                    XMLRichieste = XMLRichieste & vbLf & "</dtt:ricercaPrenotazioneRequest>"

                    Application.DoEvents()

                    If arresta Then
                        Return "FINE"
                    End If

                    SoapResult = inviows(endpoint, XMLRichieste, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)

                    If (SoapResult <> "" And InStr(SoapResult, "<SOAP-ENV:Envelope")) Then

                        If arresta Then
                            Return "FINE"
                        End If

                        rispostaPagina = leggiWsRisposta(SoapResult, "PATENTE", "ELENCO", 0)

                        If arresta Then
                            Return "FINE"
                        End If

                        ' The loop stops at the first page whose parse result is not exactly OK,
                        ' yet the method still returns "SI" below.
                        If rispostaPagina <> "OK" Then
                            Exit For
                        End If

                    Else
                        If InStr(codrisposta, "password") Then
                            Return "FINE"
                        End If

                        Return "NO"

                    End If

                Next

                If arresta Then
                    Return "FINE"
                End If

                Return "SI"
            Else
                If InStr(codrisposta, "password") Then

                    Return "FINE"

                Else

                    Return "NO"
                End If

            End If

        Else
            Return "NO"

        End If

    End Function
    ''' <summary>
    ''' Searches licence bookings by state code and state start date range. Unlike ricDUPL, the
    ''' first reply is parsed directly as page 1 with ELENCO and is expected to read OK followed by
    ''' the total record count. The remaining pages are then fetched at ten records per page.
    ''' </summary>
    Public Function ricPatcqc(ByVal sCosStatoRich As String, ByVal dDataInizio As Date, ByVal dDataFine As Date) As String

        Dim XMLRichieste, SoapResult, endpoint, codrisposta, XMLBase As String
        SoapResult = ""
        XMLRichieste = ""
        endpoint = ""
        codrisposta = ""

        attesa.BringToFront()
        attesa.Visible = True
        Application.DoEvents()

        endpoint = "/services/ricercaPrenotazionePatentiCqc"

        XMLRichieste = "<dtt:ricercaPrenotazionePatentiCqcRequest "
        XMLRichieste = XMLRichieste & vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        XMLRichieste = XMLRichieste & vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        XMLRichieste = XMLRichieste & vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:login>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:codicePin></dtt:codicePin>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:login>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:statoEDateECodOperatore>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:codiceStato>" & sCosStatoRich & "</dtt:codiceStato>"

        ' The date range comes from the dDataInizio and dDataFine parameters.
        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataDecorrenzaStatoDa>" & Format(dDataInizio, "yyyy-MM-dd") & "</dtt:dataDecorrenzaStatoDa>"
        XMLRichieste = XMLRichieste & vbLf & "<dtt:dataDecorrenzaStatoA>" & Format(dDataFine, "yyyy-MM-dd") & "</dtt:dataDecorrenzaStatoA>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:statoEDateECodOperatore>"

        XMLBase = XMLRichieste

        XMLRichieste = XMLRichieste & vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>"
        XMLRichieste = XMLRichieste & vbLf & "</dtt:ricercaPrenotazionePatentiCqcRequest>"

        If arresta Then
            Return "FINE"
        End If

        SoapResult = inviows(endpoint, XMLRichieste, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)

        If arresta Then
            Return "FINE"
        End If

        If (SoapResult <> "" And InStr(SoapResult, "<SOAP-ENV:Envelope")) Then

            If arresta Then
                Return "FINE"
            End If

            codrisposta = leggiWsRisposta(SoapResult, "PATENTECQC", "ELENCO", 0)

            If InStr(codrisposta, "OK") Then

                ' Substring(2) takes everything after the first two characters, so a reply such as
                ' "OK1" gives a count of 1 and returns without further pages.
                If CInt(codrisposta.ToString.Substring(2)) = 1 Then

                    If arresta Then
                        Return "FINE"
                    End If

                    If arresta Then
                        Return "FINE"
                    End If

                    Return "SI"

                End If

                ' Page 1 came with the first reply, so the loop starts at 2. With "OK35",
                ' Ceiling(35/10) is 4 and pages 2 to 4 are requested; any count up to 10, or 0,
                ' gives an empty loop and the method returns "SI".
                For pagina = 2 To CInt(Math.Ceiling(CInt(codrisposta.ToString.Substring(2)) / 10))

                    If arresta Then
                        Return "FINE"
                    End If

                    SoapResult = ""

                    XMLRichieste = XMLBase & vbLf & "<dtt:numeroPagina>" & pagina & "</dtt:numeroPagina>"
                    XMLRichieste = XMLRichieste & vbLf & "</dtt:ricercaPrenotazionePatentiCqcRequest>"

                    Application.DoEvents()

                    If arresta Then
                        Return "FINE"
                    End If

                    SoapResult = inviows(endpoint, XMLRichieste, frmmenu.dAutoscuole("usport", codautos.SelectedIndex - 1).Value.ToString, frmmenu.dAutoscuole("pasportdec", codautos.SelectedIndex - 1).Value.ToString)

                    If arresta Then
                        Return "FINE"
                    End If

                    If (SoapResult <> "" And InStr(SoapResult, "<SOAP-ENV:Envelope")) Then

                        If arresta Then
                            Return "FINE"
                        End If

                        ' Stops paging at the first page whose parse result is not exactly OK.
                        If leggiWsRisposta(SoapResult, "PATENTECQC", "ELENCO", 0) <> "OK" Then
                            Exit For
                        End If

                    Else
                        If InStr(codrisposta, "password") Then
                            Return "FINE"
                        End If

                        Return "NO"

                    End If

                Next

                Return "SI"
            Else
                If InStr(codrisposta, "password") Then

                    Return "FINE"

                Else

                    Return "NO"
                End If

            End If

        Else
            Return "NO"

        End If

    End Function
    ''' <summary>
    ''' Walks every grid row in order, selecting each one so the user sees which row is being
    ''' processed, and updates it with the credentials of its own school. Only "SI" counts toward
    ''' the final total and triggers a save.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtnAggiorna.Click
        Dim nrighe As Integer
        Dim statouscita, uportale, pportale, pinportale As String

        ' Both stop flags are cleared before the loop so a stop from an earlier run does not end
        ' this one at once.
        stoppaws = False

        attesa.BringToFront()
        attesa.Visible = True

        nrighe = 0
        statouscita = ""
        uportale = ""
        pportale = ""
        pinportale = ""

        arresta = False

        For x As Integer = 0 To eleIscritti.RowCount - 1


            ' Disabled for the duration of the run; re-enabled after the loop or by the stop
            ' button.
            base.Enabled = False

            foto.Image = Nothing
            firma.Image = Nothing
            RT1.Text = ""

            eleIscritti.ClearSelection()
            eleIscritti.CurrentCell = eleIscritti.Item("eleCodaut", x)
            eleIscritti.CurrentRow.Selected = True

            statouscita = ""

            uportale = ""
            pportale = ""
            ' Every school row is scanned and the last one whose codaut matches wins. uportale and
            ' pportale are reset per grid row, so a row with no match falls through to the
            ' missing-data message.
            For autos = 0 To frmmenu.dAutoscuole.RowCount - 1

                If frmmenu.dAutoscuole.Item("codaut", autos).Value.ToString = eleIscritti.Item("eleCodaut", x).Value.ToString Then

                    uportale = frmmenu.dAutoscuole.Item("usport", autos).Value.ToString
                    pportale = frmmenu.dAutoscuole.Item("pasportdec", autos).Value.ToString

                    pinportale = frmmenu.dAutoscuole.Item("pinportdec", autos).Value.ToString
                End If

            Next


            If uportale <> "" Then

                ' Indexes 7 and 8 open the portal connection dialog once, for the first row that
                ' has credentials, and then leave the loop without updating any row.
                If ListTipi.SelectedIndex = 7 Or ListTipi.SelectedIndex = 8 Then

                    attesa.Visible = False

                    Dim connesso2 As New connessioneportalenew


                    ' The destination is the configured ministry base URL with "prenotazione"
                    ' appended.
                    Dim ALGO As String = My.Settings.urlministero & "prenotazione"

                    connesso2.userp.Text = uportale
                    connesso2.passp.Text = pportale
                    connesso2.pinp.Text = pinportale

                    connesso2.linkdestinazione.Text = ALGO
                    connesso2.azione.Text = "DATEEDESAMI"
                    Dim dato2 As String
                    connesso2.ShowDialog(Me)
                    dato2 = connesso2.DATO

                    Exit For

                End If


                If arresta Then
                    Exit For
                End If

                msgattesa.Text = "AGGIORNAMENTO DATI RICHIESTA "
                msgattesa2.Text = "PROTOCOLLO " & eleIscritti.Item("elestatino", x).Value.ToString
                esitooperazione.Text = "ELABORAZIONE IN CORSO DELLA RICHIESTA N ° " & (x + 1) & " DI " & Bs.Count.ToString

                Application.DoEvents()

                ' The ListTipi index picks the request type: 0 is CV, 1 is D|, 2 is E| and 3 uses
                ' the row's own tipoiscrn. Indexes 4 to 6 leave statouscita empty, so the loop
                ' ends at the first row that has credentials.
                If ListTipi.SelectedIndex = 0 Then
                    statouscita = aggiornarich("CV", eleIscritti.Item("elestatino", x).Value.ToString, uportale, pportale, x)
                End If

                If ListTipi.SelectedIndex = 1 Then
                    statouscita = aggiornarich("D|", eleIscritti.Item("elestatino", x).Value.ToString, uportale, pportale, x)
                End If

                If ListTipi.SelectedIndex = 2 Then
                    statouscita = aggiornarich("E|", eleIscritti.Item("elestatino", x).Value.ToString, uportale, pportale, x)
                End If

                If ListTipi.SelectedIndex = 3 Then
                    statouscita = aggiornarich(eleIscritti.Item("tipoiscrn", x).Value.ToString, eleIscritti.Item("elestatino", x).Value.ToString, uportale, pportale, x)
                End If

                Application.DoEvents()

                ' On "SI" the row is counted and saved with its row index, codcand and school
                ' code: index 0 through salvarinnovi, 1 and 2 through salvaduplicati, 3 through
                ' salvacqc.
                If statouscita = "SI" Then

                    nrighe = nrighe + 1
                    Application.DoEvents()


                    If ListTipi.SelectedIndex = 0 Then
                        salvarinnovi(x, eleIscritti.Item("codcand", x).Value, eleIscritti.Item("eleCodaut", x).Value.ToString)
                    End If

                    If ListTipi.SelectedIndex = 1 Then
                        salvaduplicati(x, eleIscritti.Item("codcand", x).Value, eleIscritti.Item("eleCodaut", x).Value.ToString)
                    End If

                    If ListTipi.SelectedIndex = 2 Then
                        salvaduplicati(x, eleIscritti.Item("codcand", x).Value, eleIscritti.Item("eleCodaut", x).Value.ToString)
                    End If

                    If ListTipi.SelectedIndex = 3 Then

                        salvacqc(x, eleIscritti.Item("codcand", x).Value, eleIscritti.Item("eleCodaut", x).Value.ToString)

                    End If
                    If arresta Then
                        Exit For
                    End If


                Else
                    ' "NO" moves on to the next row; "FINE" or an empty result ends the whole
                    ' loop.
                    If statouscita = "NO" Then


                    Else
                        Exit For

                    End If

                End If

            Else
                ' parametri connessione non sufficienti

                eleIscritti.Item("eleesito", x).Value = "DATI CONNESSIONE ASSENTI PER AUTOSCUOLA '" & eleIscritti.Item("eleCodaut", x).Value.ToString & "'"


            End If


        Next
        base.Enabled = True

        attesa.Visible = False


        ' The summary is skipped for indexes 7 and 8 because that path counts nothing.
        If ListTipi.SelectedIndex < 7 Then
            esitooperazione.Text = "ELABORATE POSITIVAMENTE N ° " & nrighe & " RICHIESTE SU UN TOTALE DI " & Bs.Count.ToString

        End If

    End Sub
    ''' <summary>
    ''' Sets both stop flags; the running loops and web searches see arresta at their next check,
    ''' which happens only because they call DoEvents. The message is painted first so the user sees
    ''' it before the flags take effect.
    ''' </summary>
    Private Sub btnStoppa_Click(sender As Object, e As EventArgs) Handles btnStoppa.Click
        msgattesa.Text = "Attendere Interruzione in corso ..."
        Application.DoEvents()

        stoppaws = True
        arresta = True

        attesa.Visible = False
        base.Enabled = True

    End Sub
End Class
