Imports System.Data.SqlClient
Imports System.Web
Partial Public Class frmRiepilogo
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Loads the candidate whose code is in codicecandidato into every group of the summary. The
    ''' cost and balance block at the end runs only when no error was recorded in messa while
    ''' loading.
    ''' </summary>
    Private Sub frmRiepilogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every list starts on its first entry. The later lookups that read SelectedIndex into a
        ' paired list then point at an existing item even when no stored value gets selected.
        STATOPATCQCARDCOD.SelectedIndex = 0
        ' Setting SelectedIndex to 0 on a list with no items throws ArgumentOutOfRangeException.
        ' These assignments run before any Try, so each of the eight lists set here must already
        ' hold at least one entry when Load starts, or the form fails to load.
        statpatcqcCARD.SelectedIndex = 0
        ' statpatcqc and statpatcqccod form the licence-side pair that the PATENTE CQC branch
        ' copies into the request status lists. Both are read with the same index, so their items
        ' must line up one to one.
        statpatcqc.SelectedIndex = 0
        statpatcqccod.SelectedIndex = 0
        ' motrichCQC gives the description for the reason code picked in motrichCQCcod. Because
        ' both start at index 0, a null rich column leaves the description of the first entry as
        ' the text shown in motirichiesta.
        motrichCQC.SelectedIndex = 0
        motrichCQCcod.SelectedIndex = 0
        ' The two request status lists start with index 0 selected, and the CQC branch later
        ' appends more items after the ones already present. When stato is null or no code
        ' matches, Textstatorichiesta shows the description at index 0.
        statorichiestaCQC.SelectedIndex = 0
        statorichiestacqccod.SelectedIndex = 0


        ' Holds the candidate code that every query below uses in its WHERE clause.
        Dim codc As Long

        ' This runs before any Try, so a code that is not numeric raises out of Load. Because codc
        ' is a Long, only its numeric form is concatenated into the SQL text below.
        codc = codicecandidato.Text

        ' vcondes records that a price row with code SG was read, and that turns on the lesson
        ' query on candguide. vcon does the same for code GE and the canguiesa query. Without
        ' those rows no lesson cost is computed.
        Dim vcondes As Boolean = False
        Dim vcon As Boolean = False
        ' Each count is how many units the enrolment already covers before a unit price applies:
        ' inclusi for statini (PA), incguid for lessons (SG), totesami for exams of either kind
        ' (PG), ingresso for exam lessons (GE) and incesg for driving exams (PP). inclusi starts
        ' at 1, so when no PA row gives escl, the first statino is never charged. The others start
        ' at 0, so every unit is charged.
        Dim inclusi As Integer = 1
        Dim incguid As Integer = 0
        Dim totesami As Integer = 0
        Dim ingresso As Integer = 0
        Dim incesg As Integer = 0
        Dim greg As Integer

        ' ri is reused for the main row, the price rows and several later result sets. Each load
        ' goes into a newly created table, so columns from one query never mix with another.
        Dim ri As DataTable
        ' commsql serves the contab, candguide and canguiesa queries. Each is built with its own
        ' text on the open connection.
        Dim commsql As MySql.Data.MySqlClient.MySqlCommand

        ri = New DataTable
        ' commgeca is a form-level field, not a local. The command created here is shared by most
        ' of the queries below, which change only its CommandText.
        commgeca = New MySql.Data.MySqlClient.MySqlCommand
        ' greg is the number of theory exams already covered. It stays 0 when no PT row supplies
        ' escl, so every theory exam is then charged at costoesamet.
        greg = 0
        Try
            ' One connection serves every query. Each reader is closed by its Using block before
            ' the next ExecuteReader, because a MySQL connection allows only one open reader at a
            ' time. The outer Catch reports failures to open; the inner one reports failures while
            ' reading or formatting.
            Using connmysql As New MySql.Data.MySqlClient.MySqlConnection(strMySqlConn)
                ' Open runs inside the outer Try. A server that cannot be reached or a bad
                ' strMySqlConn ends up in messa as a connection error, and every group keeps its
                ' initial content.
                connmysql.Open()
                ' Binding the shared command to this connection lets later queries reuse it. The
                ' connection closes when the Using block ends, after every query in this method.
                commgeca.Connection = connmysql
                ' str2 holds the SQL text of each query in turn and is overwritten before every
                ' new command.
                Dim str2 As String
                ' Every join is a LEFT JOIN keyed on cod_ana, so a candidate missing from any side
                ' table still yields a row, with DBNull in that table's columns. Only iscritti has
                ' to hold the code.
                str2 = "select cogn,nom,datan,cittan,provn,cittadinanza,cittae,stat,statoesteso,sess,codfis,foto,firma,"
                ' Where two joined tables share a column name, the select list must qualify or
                ' alias it, as with abilitazioni.tipo. MySQL rejects an unqualified name that more
                ' than one joined table provides, and the whole load would then stop in the inner
                ' Catch.
                str2 = str2 & "topo,indi,nciv,cittar,provr,capr,tipoiscrn,datiscr,rich,codautos,priv1,priv2,npatposs,emisspat,scadpat,"
                str2 = str2 & "abilitazioni.tipo,scadm, scadp,annotaz1,annotaz2,annotaz3,annotaz4,annotaz5,dataabilita,indicatore,"
                ' rilasci.tipocqc comes back under the plain name tipocqc and feeds the
                ' released-licence block. The daticqc column of the same name is renamed tipcqc on
                ' the next line for the archive group. The two must keep different result names so
                ' the row lookups find the right one.
                str2 = str2 & "npatente, datarilas, datascad,rilasci.tipocqc,scadpers,scadmerc,patrich,espagam,tippag,datpagopa,cambio,nreg,datareg,"
                str2 = str2 & "rtopo,rindi,rlocalita,rprov,rcap,rnciv,"
                str2 = str2 & "daticqc.tipocqc As tipcqc,"
                ' tel1, tel2, ubi1, ubi2 and email feed the contact boxes. email carries the
                ' recapititel prefix, so its result name stays plain email.
                str2 = str2 & "luogopat,tipdoc,ndocum,emiss,scadenza,luogo,txtnote, ubi1,tel1,ubi2,tel2,recapititel.email from iscritti "
                str2 = str2 & "LEFT JOIN daticqc On iscritti.cod_ana = daticqc.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN note On iscritti.cod_ana = note.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN interno On iscritti.cod_ana = interno.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN documenti On iscritti.cod_ana = documenti.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN patentiposs On iscritti.cod_ana = patentiposs.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN abilitazioni On iscritti.cod_ana = abilitazioni.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN fotodb On iscritti.cod_ana = fotodb.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN prezzi On iscritti.cod_ana = prezzi.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN rilasci On iscritti.cod_ana = rilasci.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN recapitipat On iscritti.cod_ana = recapitipat.iscritti_cod_ana "
                str2 = str2 & "LEFT JOIN recapititel On iscritti.cod_ana = recapititel.iscritti_cod_ana WHERE iscritti.cod_ana = " & codc
                ' Any failure from here on stops loading at that point. Groups already filled keep
                ' their values, and messa gets the loading-error text.
                Try
                    ' A fresh table keeps the schema of the main query apart from the empty table
                    ' created before the Try.
                    ri = New DataTable

                    commgeca.CommandText = str2
                    Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                        ' DataTable.Load reads every row and builds the columns from the reader's
                        ' schema. The result names in the select list therefore become the keys
                        ' used with ri.Rows(...)(name).
                        ri.Load(ddr)
                    End Using

                    ' When the code matches no candidate, everything down to the end of this block
                    ' is skipped. The request groups below then depend only on tipoiscr.Text as it
                    ' already stands.
                    If ri.Rows.Count > 0 Then
                        ' For a null column the row yields DBNull.Value, whose ToString is empty,
                        ' so a missing value leaves the box blank.
                        If ri.Rows(0)("cogn") IsNot Nothing Then
                            ' Column lookup is by result name. Renaming cogn in the query would
                            ' make this line throw, and the load would stop in the inner Catch
                            ' with only the earlier lists set.
                            cog.Text = ri.Rows(0)("cogn").ToString
                        End If

                        If ri.Rows(0)("nom") IsNot Nothing Then
                            Nom.Text = ri.Rows(0)("nom").ToString
                        End If

                        ' A null date has empty text, so this test keeps Format from being called
                        ' on DBNull.
                        If ri.Rows(0)("datan").ToString <> "" Then
                            ' The pattern gives a two-digit day, a two-digit month and a
                            ' four-digit year in that order. The slash in a .NET custom pattern is
                            ' the current culture's date separator.
                            datn.Text = Format(ri.Rows(0)("datan"), "dd/MM/yyyy")
                        End If

                        ' Maps the province abbreviation to its full name through the sigla and
                        ' provincia columns of frmmenu.Dprovince. If no sigla matches, Provn is
                        ' left as it was.
                        If Not IsDBNullOrEmpty(ri.Rows(0)("provn").ToString) Then
                            Dim iu As Integer
                            For iu = 0 To frmmenu.Dprovince.RowCount - 1
                                ' Compares the grid's sigla text with the stored value as they
                                ' are, without trimming either side. The first matching row wins,
                                ' and Exit For stops the scan there.
                                If frmmenu.Dprovince.Item("sigla", iu).Value.ToString = ri.Rows(0)("provn").ToString Then
                                    ' Provn shows the full name from the provincia column of the
                                    ' same grid row that matched.
                                    Provn.Text = frmmenu.Dprovince.Item("provincia", iu).Value.ToString
                                    Exit For
                                End If
                            Next
                        End If
                        ' The foreign-birth values in statoesteso and cittae are written after the
                        ' Italian ones. When both are present, they override Provn and Locn.
                        If Not IsDBNullOrEmpty(ri.Rows(0)("cittan").ToString) Then Locn.Text = ri.Rows(0)("cittan").ToString
                        If Not IsDBNullOrEmpty(ri.Rows(0)("statoesteso").ToString) Then Provn.Text = ri.Rows(0)("statoesteso").ToString
                        If Not IsDBNullOrEmpty(ri.Rows(0)("cittae").ToString) Then Locn.Text = ri.Rows(0)("cittae").ToString
                        ' SiglaEst is set from stat independently of the birth-place fields above
                        ' it.
                        If Not IsDBNullOrEmpty(ri.Rows(0)("stat").ToString) Then SiglaEst.Text = ri.Rows(0)("stat").ToString
                        If ri.Rows(0)("sess") IsNot Nothing Then
                            ' Only M and F are mapped. Any other sess code leaves sesso with its
                            ' previous text.
                            If ri.Rows(0)("sess").ToString = "M" Then sesso.Text = "UOMO"
                            If ri.Rows(0)("sess").ToString = "F" Then sesso.Text = "DONNA"
                        End If

                        If ri.Rows(0)("codfis") IsNot Nothing Then

                            Codf.Text = ri.Rows(0)("codfis").ToString
                        End If

                        ' These are the residence lines from the main record. They are separate
                        ' from the delivery address that is assembled into recapitor further down
                        ' from the columns starting with r.
                        If ri.Rows(0)("indi") IsNot Nothing Then Indr.Text = ri.Rows(0)("indi").ToString
                        If ri.Rows(0)("cittar") IsNot Nothing Then Locr.Text = ri.Rows(0)("cittar").ToString
                        If ri.Rows(0)("capr") IsNot Nothing Then Capr.Text = ri.Rows(0)("capr").ToString
                        If ri.Rows(0)("provr") IsNot Nothing Then provr.Text = ri.Rows(0)("provr").ToString
                        If ri.Rows(0)("cittadinanza") IsNot Nothing Then

                            Cittadi.Text = ri.Rows(0)("cittadinanza").ToString
                        Else
                            Cittadi.Text = ""
                        End If
                        If ri.Rows(0)("topo") IsNot Nothing Then Topr.Text = ri.Rows(0)("topo").ToString
                        If ri.Rows(0)("nciv") IsNot Nothing Then NCIVR.Text = ri.Rows(0)("nciv").ToString
                        ' tel1 pairs with ubi1 and tel2 with ubi2. They are shown in Ntel1/Dtel1
                        ' and Ntel2/Dtel2.
                        If ri.Rows(0)("tel1") IsNot Nothing Then Ntel1.Text = ri.Rows(0)("tel1").ToString
                        If ri.Rows(0)("tel2") IsNot Nothing Then Ntel2.Text = ri.Rows(0)("tel2").ToString
                        If ri.Rows(0)("ubi1") IsNot Nothing Then Dtel1.Text = ri.Rows(0)("ubi1").ToString
                        If ri.Rows(0)("ubi2") IsNot Nothing Then Dtel2.Text = ri.Rows(0)("ubi2").ToString
                        ' With no recapititel row, the LEFT JOIN gives DBNull here, and INDIEMAIL
                        ' ends up blank.
                        If ri.Rows(0)("email") IsNot Nothing Then INDIEMAIL.Text = ri.Rows(0)("email").ToString
                        ' datiscr shows the enrolment date in the same day/month/year pattern as
                        ' the other dates.
                        If Not IsDBNullOrEmpty(ri.Rows(0)("datiscr").ToString) Then datiscr.Text = Format(ri.Rows(0)("datiscr"), "dd/MM/yyyy")

                        ' The first two characters of each tipoiscrsigle item are matched against
                        ' the trimmed code, and the index found is read from frmmenu.TIPOISCR. The
                        ' two lists must keep the same order. Every later branch keys off the
                        ' tipoiscr.Text chosen here.
                        If Not IsDBNull(ri.Rows(0)("tipoiscrn")) Then
                            Dim do1 As Integer
                            For do1 = 0 To frmmenu.tipoiscrsigle.Items.Count - 1
                                ' Mid(..., 1, 2) takes the first two characters, so each
                                ' tipoiscrsigle item must begin with the two-character code. A
                                ' stored code longer than two characters after Trim never matches,
                                ' and tipoiscr keeps its previous text.
                                If Mid(frmmenu.tipoiscrsigle.Items.Item(do1), 1, 2) = Trim(ri.Rows(0)("tipoiscrn").ToString) Then
                                    tipoiscr.Text = frmmenu.TIPOISCR.Items(do1).ToString
                                    Exit For
                                End If
                            Next
                        End If
                        If Not IsDBNullOrEmpty(ri.Rows(0)("codautos").ToString) Then
                            codautos.Text = ri.Rows(0)("codautos").ToString
                        End If
                        ' patrich is copied as stored, with no mapping to a description.
                        If Not IsDBNull(ri.Rows(0)("patrich")) Then
                            patrich.Text = ri.Rows(0)("patrich").ToString
                        End If
                        If Not IsDBNull(ri.Rows(0)("cambio")) Then
                            ' Only M and A are translated. Any other cambio code leaves the box
                            ' with its previous text.
                            If ri.Rows(0)("cambio").ToString = "M" Then cambio.Text = "MECCANICO"
                            If ri.Rows(0)("cambio").ToString = "A" Then cambio.Text = "AUTOMATICO"
                        End If
                        ' npatposs is the held licence number, which the lines after the dates
                        ' copy into the other groups.
                        If Not IsDBNull(ri.Rows(0)("npatposs")) Then
                            npatposs.Text = ri.Rows(0)("npatposs").ToString
                        End If
                        ' The held licence's issue and expiry dates are formatted only when
                        ' present. When they are null, emipossr and scadpossr keep their earlier
                        ' text, and the copies below carry that text too.
                        If ri.Rows(0)("emisspat").ToString <> "" Then
                            emipossr.Text = Format(ri.Rows(0)("emisspat"), "dd/MM/yyyy")
                        End If
                        If ri.Rows(0)("scadpat").ToString <> "" Then
                            scadpossr.Text = Format(ri.Rows(0)("scadpat"), "dd/MM/yyyy")
                        End If

                        ' The licence held is copied into the renewal, duplicate, CQC and archive
                        ' groups so each group shows the same numbers and dates.
                        npatpossr.Text = npatposs.Text
                        npatpossd.Text = npatposs.Text
                        npatposscqc.Text = npatposs.Text
                        npatpossA.Text = npatposs.Text

                        ' Only the duplicate and archive groups receive the held licence dates.
                        ' The renewal and CQC groups get the number alone.
                        emisspatd.Text = emipossr.Text
                        scadpatd.Text = scadpossr.Text

                        emipatA.Text = emipossr.Text
                        scapatA.Text = scadpossr.Text

                        ' InStr returns the match position, so any non-zero position counts as
                        ' true.
                        If InStr(tipoiscr.Text, "ARCHIVIO") Then


                            ' tipcqc is the daticqc alias, so these codes describe the archive
                            ' record. It is separate from the tipocqc column used for the released
                            ' licence.
                            If Not IsDBNull(ri.Rows(0)("tipcqc")) Then
                                If ri.Rows(0)("tipcqc").ToString = "M" Then tipcqcA.Text = "MERCI"
                                If ri.Rows(0)("tipcqc").ToString = "P" Then tipcqcA.Text = "PERSONE"
                                ' No Trim is applied here, unlike in the tipocqc checks further
                                ' down, so a padded code such as "M " matches none of the three
                                ' texts.
                                If ri.Rows(0)("tipcqc").ToString = "MP" Then tipcqcA.Text = "MERCI E PERSONE"
                            End If

                            ' scadm and scadp go to scamerA and scaperA only for archive types,
                            ' each formatted when present.
                            If ri.Rows(0)("scadm").ToString <> "" Then
                                scamerA.Text = Format(ri.Rows(0)("scadm"), "dd/MM/yyyy")
                            End If
                            If ri.Rows(0)("scadp").ToString <> "" Then
                                scaperA.Text = Format(ri.Rows(0)("scadp"), "dd/MM/yyyy")
                            End If

                        End If

                        ' luogopat is copied to luogo for every request type, not only archive
                        ' ones.
                        If Not IsDBNull(ri.Rows(0)("luogopat")) Then
                            luogo.Text = ri.Rows(0)("luogopat").ToString
                        End If


                        ' Or on the Integer results of InStr is bitwise. A bitwise Or of
                        ' non-negative positions is non-zero exactly when at least one position
                        ' is, so the test passes if any of the five texts occurs. Example: a type
                        ' with DUPL at position 1 and no other match gives 0 Or 1 Or 0 Or 0 Or 0 =
                        ' 1.
                        If InStr(tipoiscr.Text, "CONFERMA") Or InStr(tipoiscr.Text, "DUPL") Or InStr(tipoiscr.Text, "CONVE") Or InStr(tipoiscr.Text, "CQC CARD") Or InStr(tipoiscr.Text, "PATENTE CQC") Then
                            ' For the statini types, INTERNO, PRIVATISTA and REVISIONE, the
                            ' registration boxes are filled instead from the latest statino
                            ' further down.
                            If Not IsDBNullOrEmpty(ri.Rows(0)("nreg").ToString) Then
                                ' Zero is treated as no registration, and the box keeps its
                                ' previous text.
                                If ri.Rows(0)("nreg") > 0 Then nreg.Text = ri.Rows(0)("nreg")

                            End If
                            If Not IsDBNullOrEmpty(ri.Rows(0)("datareg").ToString) Then

                                datreg.Text = Format(ri.Rows(0)("datareg"), "dd/MM/yyyy")
                            End If

                        End If

                        Dim dtr As Integer
                        ' The main query returns one row per abilitazioni record, because of the
                        ' LEFT JOIN, and other joined tables can multiply the rows further. This
                        ' loop reads TIPO and INDICATORE from every row, while all single-value
                        ' fields above and below are read from row 0 only. A candidate with no
                        ' abilitazioni still gets one row, with null TIPO and INDICATORE, and this
                        ' check skips it.
                        For dtr = 0 To ri.Rows.Count - 1
                            ' A row is used only when both TIPO and INDICATORE are non-null. A row
                            ' with a TIPO but no indicator ticks no boxes and fills none of that
                            ' code's notes. DataTable column lookup falls back to a
                            ' case-insensitive match, so TIPO finds the column selected as
                            ' abilitazioni.tipo.
                            If Not IsDBNull(ri.Rows(dtr)("TIPO")) And (Not IsDBNull(ri.Rows(dtr)("INDICATORE"))) Then

                                ' TIPO is trimmed before comparing, so a padded value such as "B "
                                ' still matches its codes.
                                If Trim(ri.Rows(dtr)("TIPO")) = "AM" Then
                                    ' INDICATORE is compared untrimmed, so only the exact letters
                                    ' P, R and E tick boxes. The p boxes feed the held list built
                                    ' at the end, and the r boxes feed the requested list.
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpAM.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrAM.Checked = True
                                    ' Indicator E ticks both the p and the e box. The code then
                                    ' appears in abiPoss, is listed again in abieli, and is left
                                    ' out of abipossfinali.
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpAM.Checked = True
                                        CBeAM.Checked = True
                                    End If

                                    ' Each code has its own five note boxes and its own date box.
                                    ' When several rows share the same TIPO, the last such row in
                                    ' ri wins, and a null note keeps the text an earlier row
                                    ' wrote.
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1AM.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2AM.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3AM.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4AM.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5AM.Text = ri.Rows(dtr)("annotaz5").ToString

                                    ' The enabling date is kept per code and uses the same
                                    ' day/month/year pattern as the other dates.
                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataAM.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                ' A1 follows the AM pattern with its own boxes. The test is exact
                                ' equality on the trimmed text, so A1 rows never enter the A or A2
                                ' blocks.
                                If Trim(ri.Rows(dtr)("TIPO")) = "A1" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpA1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrA1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpA1.Checked = True
                                        CBeA1.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1A1.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2A1.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3A1.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4A1.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5A1.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataA1.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "A2" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpA2.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrA2.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpA2.Checked = True
                                        CBeA2.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1A2.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2A2.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3A2.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4A2.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5A2.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataA2.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                ' Plain A is tested after A1 and A2, but the order does not
                                ' matter, because each test is exact equality and a row matches at
                                ' most one block.
                                If Trim(ri.Rows(dtr)("TIPO")) = "A" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpA.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrA.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpA.Checked = True
                                        CBeA.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1A.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2A.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3A.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4A.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5A.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataA.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "B1" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpB1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrB1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpB1.Checked = True
                                        CBeB1.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1B1.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2B1.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3B1.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4B1.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5B1.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataB1.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                ' B is also tested with exact equality, so BE rows fall only into
                                ' the BE block further down.
                                If Trim(ri.Rows(dtr)("TIPO")) = "B" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpB.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrB.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpB.Checked = True
                                        CBeB.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1B.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2B.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3B.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4B.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5B.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataB.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "C1" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpC1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrC1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpC1.Checked = True
                                        CBeC1.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1C1.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2C1.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3C1.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4C1.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5C1.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataC1.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "C" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpC.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrC.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpC.Checked = True
                                        CBeC.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1C.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2C.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3C.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4C.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5C.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataC.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "D1" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpD1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrD1.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpD1.Checked = True
                                        CBeD1.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1D1.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2D1.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3D1.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4D1.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5D1.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataD1.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "D" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpD.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrD.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpD.Checked = True
                                        CBeD.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1D.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2D.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3D.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4D.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5D.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataD.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                ' The E-suffixed codes BE, C1E, CE, D1E and DE each have their own
                                ' check boxes, note boxes and date box. They are filled exactly
                                ' like the single codes.
                                If Trim(ri.Rows(dtr)("TIPO")) = "BE" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpBE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrBE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpBE.Checked = True
                                        CBeBE.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1BE.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2BE.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3BE.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4BE.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5BE.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataBE.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If

                                If Trim(ri.Rows(dtr)("TIPO")) = "C1E" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpC1E.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrC1E.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpC1E.Checked = True
                                        CBeC1E.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1C1E.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2C1E.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3C1E.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4C1E.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5C1E.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataC1E.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If

                                If Trim(ri.Rows(dtr)("TIPO")) = "CE" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpCE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrCE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpCE.Checked = True
                                        CBeCE.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1CE.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2CE.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3CE.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4CE.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5CE.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataCE.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                                If Trim(ri.Rows(dtr)("TIPO")) = "D1E" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpD1E.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrD1E.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpD1E.Checked = True
                                        CBeD1E.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1D1E.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2D1E.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3D1E.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4D1E.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5D1E.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataD1E.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If

                                ' DE is the last code tested. A TIPO outside these fifteen codes
                                ' ticks nothing, and its notes and date are dropped.
                                If Trim(ri.Rows(dtr)("TIPO")) = "DE" Then
                                    If ri.Rows(dtr)("INDICATORE") = "P" Then CBpDE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "R" Then CBrDE.Checked = True
                                    If ri.Rows(dtr)("INDICATORE") = "E" Then
                                        CBpDE.Checked = True
                                        CBeDE.Checked = True
                                    End If

                                    If Not IsDBNull(ri.Rows(dtr)("annotaz1")) Then ann1DE.Text = ri.Rows(dtr)("annotaz1").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz2")) Then ann2DE.Text = ri.Rows(dtr)("annotaz2").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz3")) Then ann3DE.Text = ri.Rows(dtr)("annotaz3").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz4")) Then ann4DE.Text = ri.Rows(dtr)("annotaz4").ToString
                                    If Not IsDBNull(ri.Rows(dtr)("annotaz5")) Then ann5DE.Text = ri.Rows(dtr)("annotaz5").ToString

                                    If ri.Rows(dtr)("dataabilita").ToString <> "" Then dataDE.Text = Format(ri.Rows(dtr)("dataabilita"), "dd/MM/yyyy")

                                End If
                            End If
                        Next

                        ' The placeholder label is hidden only when a photo is stored. Otherwise
                        ' it stays over the empty picture box.
                        If Not IsDBNull(ri.Rows(0)("foto")) Then
                            ' The label is hidden only after the image has been assigned. If
                            ' GetImageFromByteArray throws, the label stays visible and the load
                            ' stops in the inner Catch.
                            foto.Image = GetImageFromByteArray(ri.Rows(0)("foto"))
                            Label49.Visible = False
                        End If

                        ' The released-licence fields, including CQC expiry dates and type, are
                        ' filled only when a licence number exists. A null npatente leaves the
                        ' whole block untouched.
                        If Not IsDBNull(ri.Rows(0)("npatente")) Then
                            ' patrilasciata and npatril both show npatente, and npatcqc copies
                            ' patrilasciata, so all three boxes carry the same number.
                            patrilasciata.Text = ri.Rows(0)("npatente").ToString
                            If ri.Rows(0)("datarilas").ToString <> "" Then
                                patemi.Text = Format(ri.Rows(0)("datarilas"), "dd/MM/yyyy")
                            End If
                            If ri.Rows(0)("datascad").ToString <> "" Then
                                patscad.Text = Format(ri.Rows(0)("datascad"), "dd/MM/yyyy")
                            End If

                            npatril.Text = ri.Rows(0)("npatente").ToString
                            npatcqc.Text = patrilasciata.Text

                            If ri.Rows(0)("datarilas").ToString <> "" Then
                                ' The release date is formatted again for emipatril rather than
                                ' copied from patemi. Both use the same value and pattern.
                                emipatril.Text = Format(ri.Rows(0)("datarilas"), "dd/MM/yyyy")
                            End If
                            ' Copied after the conditional format, so a null release date leaves
                            ' emipatcqc with whatever emipatril already held.
                            emipatcqc.Text = emipatril.Text


                            If ri.Rows(0)("datascad").ToString <> "" Then
                                scadpatril.Text = Format(ri.Rows(0)("datascad"), "dd/MM/yyyy")
                            End If
                            ' Like emipatcqc, scadpatcqc copies scadpatril after the conditional
                            ' format. A null expiry leaves it with whatever text scadpatril
                            ' already had.
                            scadpatcqc.Text = scadpatril.Text


                            ' These CQC expiry dates come from the row's scadpers and scadmerc
                            ' columns. They are shown only when a released licence number exists,
                            ' and the archive group uses its own scadm and scadp.
                            If ri.Rows(0)("scadpers").ToString <> "" Then
                                scadperscqc.Text = Format(ri.Rows(0)("scadpers"), "dd/MM/yyyy")
                            End If

                            If ri.Rows(0)("scadmerc").ToString <> "" Then
                                scadmerccqc.Text = Format(ri.Rows(0)("scadmerc"), "dd/MM/yyyy")
                            End If

                            ' This tipocqc is the rilasci column. The value is trimmed before
                            ' comparing, so padded codes still map to the three texts.
                            If Not IsDBNull(ri.Rows(0)("tipocqc")) Then
                                If ri.Rows(0)("tipocqc").ToString.Trim = "M" Then tipocqcril.Text = "MERCI"
                                If ri.Rows(0)("tipocqc").ToString.Trim = "MP" Then tipocqcril.Text = "MERCI E PERSONE"
                                If ri.Rows(0)("tipocqc").ToString.Trim = "P" Then tipocqcril.Text = "PERSONE"
                            End If
                        End If

                        ' The signature follows the photo pattern: the image comes from the stored
                        ' bytes, and the placeholder label is hidden only after it is assigned.
                        If Not IsDBNull(ri.Rows(0)("firma")) Then
                            firma.Image = GetImageFromByteArray(ri.Rows(0)("firma"))
                            Label50.Visible = False
                        End If
                        ' espagam is shown as stored in idpagass and is later copied to the
                        ' renewal and duplicate groups.
                        If Not IsDBNull(ri.Rows(0)("espagam")) Then
                            idpagass.Text = ri.Rows(0)("espagam").ToString

                        End If
                        ' Only N, R and P are mapped. Another code leaves tippag unchanged, and
                        ' tippagr then copies that unchanged text.
                        If Not IsDBNull(ri.Rows(0)("tippag")) Then
                            If ri.Rows(0)("tippag").ToString = "N" Then tippag.Text = "NESSUN PAGAMENTO"
                            If ri.Rows(0)("tippag").ToString = "R" Then tippag.Text = "RECUPERO CREDITO"
                            If ri.Rows(0)("tippag").ToString = "P" Then tippag.Text = "PAGOPA"

                        End If

                        ' Builds the delivery address one part at a time, each only when not null.
                        ' Example: "VIA" "ROMA" "5" "00100" "ROMA" "RM" gives "VIA ROMA, 5 -00100
                        ' ROMA (RM)".
                        If Not IsDBNull(ri.Rows(0)("rtopo")) Then
                            ' rtopo assigns rather than appends, so a stored rtopo starts
                            ' recapitor afresh. When rtopo is null, the pieces below are appended
                            ' to whatever recapitor already held.
                            recapitor.Text = ri.Rows(0)("rtopo").ToString
                        End If

                        If Not IsDBNull(ri.Rows(0)("rindi")) Then
                            recapitor.Text = recapitor.Text & " " & ri.Rows(0)("rindi").ToString
                        End If

                        If Not IsDBNull(ri.Rows(0)("rnciv")) Then
                            recapitor.Text = recapitor.Text & ", " & ri.Rows(0)("rnciv").ToString
                        End If
                        If Not IsDBNull(ri.Rows(0)("rcap")) Then
                            recapitor.Text = recapitor.Text & " -" & ri.Rows(0)("rcap").ToString
                        End If

                        If Not IsDBNull(ri.Rows(0)("rlocalita")) Then
                            recapitor.Text = recapitor.Text & " " & ri.Rows(0)("rlocalita").ToString
                        End If
                        If Not IsDBNull(ri.Rows(0)("rprov")) Then
                            ' rprov is wrapped in parentheses. A null rprov leaves the address
                            ' ending with the locality.
                            recapitor.Text = recapitor.Text & " (" & ri.Rows(0)("rprov").ToString & ")"
                        End If
                        ' motrichCQCcod holds codes and motrichCQC holds descriptions in the same
                        ' order. The index chosen in one list is read in the other, so both lists
                        ' must have matching entries.
                        If InStr(tipoiscr.Text, "PATENTE CQC") Or InStr(tipoiscr.Text, "CQC CARD") Then
                            ' rich is matched by setting SelectedItem on the code list. With a
                            ' null rich, the list keeps index 0 from the start of Load.
                            If Not IsDBNull(ri.Rows(0)("rich")) Then
                                motrichCQCcod.SelectedItem = ri.Rows(0)("rich").ToString
                            End If
                            motirichiesta.Text = motrichCQC.Items(motrichCQCcod.SelectedIndex).ToString
                            ' The card group shows the same reason text as motirichiesta.
                            motirichiestacard.Text = motirichiesta.Text
                        End If

                        ' Payment type and identifier are copied for every request type, after
                        ' both have been filled above.
                        tippagr.Text = tippag.Text
                        idpagassr.Text = idpagass.Text
                        idpagassd.Text = idpagass.Text

                        ' ri is replaced before the next query so the price rows do not mix with
                        ' the summary row.
                        ri.Dispose()
                        ri = New DataTable
                        'RICERCA COSTI ISCRIZIONE

                        str2 = "Select * from newprezzi WHERE iscritti_cod_ana = " & codc

                        commgeca.CommandText = str2
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                            ri.Load(ddr)
                        End Using
                        Dim ip As Integer
                        ' Each newprezzi row is told apart by coddett. TL and EV amounts go
                        ' straight into saldoiscrizione. SG, PA, GE and PT set a unit price, and
                        ' escl sets how many units come at no extra charge before that price
                        ' applies per unit. Rows with other codes are ignored.
                        For ip = 0 To ri.Rows.Count - 1
                            ' CDbl on the text of a null importo fails. The catch below then sets
                            ' messa, and the whole cost summary at the end is skipped.
                            If ri.Rows(ip)("coddett").ToString = "TL" Then saldoiscrizione = saldoiscrizione + CDbl(ri.Rows(ip)("importo").ToString)
                            ' A later SG row replaces the unit price set by an earlier one. Its
                            ' escl replaces incguid only when escl is non-null.
                            If ri.Rows(ip)("coddett").ToString = "SG" Then
                                vcondes = True
                                costoguida = CDbl(ri.Rows(ip)("importo").ToString)
                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    incguid = CInt(ri.Rows(ip)("escl").ToString)
                                End If
                            End If
                            ' PA sets morefr, the price of each statino beyond inclusi. It is used
                            ' only by the INTERNO, PRIVATISTA and REVISIONE block.
                            If ri.Rows(ip)("coddett").ToString = "PA" Then
                                morefr = CDbl(ri.Rows(ip)("importo").ToString)
                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    inclusi = CInt(ri.Rows(ip)("escl").ToString)
                                End If

                            End If

                            ' GE turns on the exam-lesson query. costoguidaesame is the price of
                            ' each exam lesson beyond ingresso.
                            If ri.Rows(ip)("coddett").ToString = "GE" Then
                                vcon = True
                                costoguidaesame = CDbl(ri.Rows(ip)("importo").ToString)
                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    ingresso = CInt(ri.Rows(ip)("escl").ToString)
                                End If
                            End If
                            ' PG sets costoesame, which the final totals charge for each exam of
                            ' either kind beyond totesami.
                            If ri.Rows(ip)("coddett").ToString = "PG" Then
                                costoesame = CDbl(ri.Rows(ip)("importo").ToString)
                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    totesami = CInt(ri.Rows(ip)("escl").ToString)
                                End If
                            End If
                            ' PT sets costoesamet and greg, which the totals use for theory exams
                            ' only.
                            If ri.Rows(ip)("coddett").ToString = "PT" Then
                                costoesamet = CDbl(ri.Rows(ip)("importo").ToString)

                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    greg = CInt(ri.Rows(ip)("escl").ToString)
                                End If

                            End If
                            ' PP sets costoesameg and incesg, which the totals use for driving
                            ' exams only.
                            If ri.Rows(ip)("coddett").ToString = "PP" Then
                                costoesameg = CDbl(ri.Rows(ip)("importo").ToString)
                                If Not IsDBNull(ri.Rows(ip)("escl")) Then
                                    incesg = CInt(ri.Rows(ip)("escl").ToString)
                                End If

                            End If
                            ' EV amounts are added like TL ones, and any number of TL or EV rows
                            ' accumulate. saldoiscrizione is a form field that this method never
                            ' resets, so the sum starts from its value on entry.
                            If ri.Rows(ip)("coddett").ToString = "EV" Then saldoiscrizione = saldoiscrizione + CDbl(ri.Rows(ip)("importo").ToString)
                        Next
                        ri.Dispose()

                        ' rf is reused for each later query and is replaced with a fresh table
                        ' before each load.
                        Dim rf As New DataTable

                        ' This test trims tipoiscr.Text, while the richesami test below compares
                        ' it untrimmed. A padded type therefore shows the statini data but not the
                        ' previous protocol.
                        If tipoiscr.Text.Trim = "INTERNO" Or tipoiscr.Text.Trim = "PRIVATISTA" Or tipoiscr.Text.Trim = "REVISIONE" Then

                            ' GroupInt becomes visible before the query, so it appears even when
                            ' the candidate has no statini.
                            GroupInt.Visible = True

                            ' Ordered newest first, so row 0 is the latest statino. The row count
                            ' is the number of statini used for the extra charge.
                            str2 = "Select * from statini WHERE iscritti_cod_ana = " & codc & " order by datains DESC, datafrosa DESC "
                            commgeca.CommandText = str2
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                                rf.Load(ddr)
                            End Using

                            If rf.Rows.Count > 0 Then
                                ' totStatini is a form field that is set only when at least one
                                ' statino exists. With none, it keeps its value on entry and no
                                ' statini charge is added.
                                totStatini = rf.Rows.Count
                                ' Only statini beyond the number covered by the enrolment are
                                ' charged. Example: 3 statini, inclusi 1 (the default when no PA
                                ' row gives escl), morefr 20 gives 20 * (3 - 1) = 40 added to
                                ' saldoiscrizione.
                                If totStatini > inclusi Then
                                    saldoiscrizione += morefr * (totStatini - inclusi)
                                End If
                                ' PROTOCO, codcand and statorichiestacod take the newest statino's
                                ' values. Rows after row 0 count only toward totStatini.
                                If Not IsDBNull(rf.Rows(0)("statino")) Then
                                    PROTOCO.Text = rf.Rows(0)("statino").ToString
                                End If
                                If Not IsDBNull(rf.Rows(0)("marchetta")) Then
                                    codcand.Text = rf.Rows(0)("marchetta").ToString
                                End If
                                If Not IsDBNull(rf.Rows(0)("stato")) Then
                                    statorichiestacod.Text = rf.Rows(0)("stato").ToString
                                End If

                                ' AndAlso keeps the zero test from running on DBNull. A zero nreg
                                ' leaves the box unchanged, as in the earlier nreg check.
                                If Not IsDBNull(rf.Rows(0)("nreg")) AndAlso rf.Rows(0)("nreg") <> 0 Then
                                    nreg.Text = rf.Rows(0)("nreg").ToString

                                End If

                                If rf.Rows(0)("datareg").ToString <> "" Then
                                    datreg.Text = Format(rf.Rows(0)("datareg"), "dd/MM/yyyy")

                                End If


                                ' datains fills both datemi and protemi. datscad fills scadins and
                                ' protscad the same way.
                                If rf.Rows(0)("datains").ToString <> "" Then
                                    datemi.Text = Format(rf.Rows(0)("datains"), "dd/MM/yyyy")
                                    protemi.Text = Format(rf.Rows(0)("datains"), "dd/MM/yyyy")
                                End If

                                If rf.Rows(0)("datscad").ToString <> "" Then
                                    scadins.Text = Format(rf.Rows(0)("datscad"), "dd/MM/yyyy")
                                    protscad.Text = Format(rf.Rows(0)("datscad"), "dd/MM/yyyy")
                                End If

                                ' When a datafrosa exists, it replaces the issue and expiry dates
                                ' just taken from datains and datscad in datemi and scadins.
                                If rf.Rows(0)("datafrosa").ToString <> "" Then
                                    ' datfrosa and scadfrosa keep their own copies of these dates,
                                    ' while datemi and scadins switch to them. A scadfrosa is read
                                    ' only when a datafrosa exists.
                                    datemi.Text = Format(rf.Rows(0)("datafrosa"), "dd/MM/yyyy")
                                    datfrosa.Text = Format(rf.Rows(0)("datafrosa"), "dd/MM/yyyy")

                                    If rf.Rows(0)("scadfrosa").ToString <> "" Then
                                        scadins.Text = Format(rf.Rows(0)("scadfrosa"), "dd/MM/yyyy")
                                        scadfrosa.Text = Format(rf.Rows(0)("scadfrosa"), "dd/MM/yyyy")
                                    End If
                                End If



                            End If

                        End If

                        rf.Dispose()
                        rf = New DataTable
                        ' This query uses its own command on the same connection. commgeca keeps
                        ' its command text for the later queries.
                        str2 = "Select acconto from contab where iscritti_cod_ana = " & codc
                        commsql = New MySql.Data.MySqlClient.MySqlCommand(str2, connmysql)
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commsql.ExecuteReader()
                            rf.Load(ddr)
                        End Using
                        If rf.Rows.Count > 0 Then
                            ' Sum over no non-null acconto values gives DBNull, and in that case
                            ' accontiv keeps its previous value.
                            If Not IsDBNull(rf.Compute("Sum(acconto)", "")) Then accontiv = CDbl(rf.Compute("Sum(acconto)", ""))
                        End If
                        rf.Dispose()

                        ' Lessons are counted and charged only when an SG price row was found.
                        If vcondes = True Then
                            rf = New DataTable
                            str2 = "Select soldi from candguide where iscritti_cod_ana = " & codc
                            commsql = New MySql.Data.MySqlClient.MySqlCommand(str2, connmysql)
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commsql.ExecuteReader()
                                rf.Load(ddr)
                            End Using
                            ' With no candguide rows, saldoguide, totGuide and guidev keep their
                            ' values on entry, and TOTGUIVERSATO is not written here.
                            If rf.Rows.Count > 0 Then
                                ' totGuide counts rows rather than adding soldi. Each row counts
                                ' as one lesson when lessons are charged.
                                totGuide = rf.Rows.Count
                                If totGuide > incguid Then
                                    ' This assigns rather than adds, so saldoguide is set from
                                    ' scratch, and the exam-lesson charge below is added on top.
                                    ' Example: 12 lessons, incguid 2 and costoguida 30 give 30 *
                                    ' (12 - 2) = 300.
                                    saldoguide = costoguida * (totGuide - incguid)
                                End If
                                ' guidev accumulates the money paid for lessons. A DBNull from Sum
                                ' means no paid amounts, and nothing is added.
                                If Not IsDBNull(rf.Compute("Sum(soldi)", "")) Then guidev += rf.Compute("Sum(soldi)", "")
                                ' The c format writes the amount as currency in the current
                                ' culture.
                                TOTGUIVERSATO.Text = guidev.ToString("c")

                            End If
                            rf.Dispose()
                        End If


                        ' Exam lessons are charged only when a GE price row was found.
                        If vcon = True Then
                            str2 = "Select soldi from canguiesa where iscritti_cod_ana = " & codc
                            commsql = New MySql.Data.MySqlClient.MySqlCommand(str2, connmysql)
                            rf = New DataTable
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commsql.ExecuteReader()
                                rf.Load(ddr)
                            End Using
                            If ri.Rows.Count > 0 Then
                                totGuideEsame = rf.Rows.Count
                                If totGuideEsame > ingresso Then
                                    ' Example: 4 exam lessons, ingresso 1, costoguidaesame 50 adds
                                    ' 50 * (4 - 1) = 150 to saldoguide.
                                    saldoguide += costoguidaesame * (totGuideEsame - ingresso)
                                End If
                                ' Exam-lesson payments add to the same guidev total as ordinary
                                ' lessons, so TOTGUIVERSATO shows both together.
                                If Not IsDBNull(rf.Compute("Sum(soldi)", "")) Then


                                    guidev += rf.Compute("Sum(soldi)", "")
                                End If
                            End If
                            rf.Dispose()
                            TOTGUIVERSATO.Text = guidev.ToString("c")

                        End If

                        ri = New DataTable


                        ' "INTERNO".ToUpper is still INTERNO, so this compares exactly with
                        ' INTERNO or PRIVATISTA. REVISIONE is not included here, unlike in the
                        ' statini test.
                        If tipoiscr.Text = "INTERNO".ToUpper Or tipoiscr.Text = "PRIVATISTA" Then


                            ' Only the first richesami row is used, to show the previous protocol.
                            str2 = "Select * from richesami WHERE iscritti_cod_ana = " & codc
                            commgeca.CommandText = str2
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                                ri.Load(ddr)
                            End Using
                            If ri.Rows.Count > 0 Then
                                If Not IsDBNull(ri.Rows(0)("protprec")) Then
                                    ' protPrec gets the previous protocol text only when it is
                                    ' non-null.
                                    protPrec.Text = ri.Rows(0)("protprec").ToString
                                End If
                            End If
                        End If

                        ri = New DataTable
                        ' The join returns one visit row per technical prescription. The date and
                        ' doctor come from row 0.
                        str2 = "Select * from visite LEFT JOIN presctecn On presctecn.iscritti_cod_ana = visite.iscritti_cod_ana WHERE visite.iscritti_cod_ana = " & codc
                        commgeca.CommandText = str2
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                            ri.Load(ddr)
                        End Using
                        If ri.Rows.Count > 0 Then
                            If ri.Rows(0)("datvis").ToString <> "" Then

                                datvis.Text = Format(ri.Rows(0)("datvis"), "dd/MM/yyyy")
                            End If
                            ' datvisr and datvisd copy datvis after the conditional format. A null
                            ' visit date leaves all three with the text datvis already had.
                            datvisr.Text = datvis.Text
                            datvisd.Text = datvis.Text

                            If Not IsDBNull(ri.Rows(0)("codmed")) Then
                                codmed.Text = ri.Rows(0)("codmed").ToString
                            End If
                            ' The doctor code is copied the same way into the renewal and
                            ' duplicate groups.
                            codmedr.Text = codmed.Text
                            codmedd.Text = codmed.Text

                            Dim am As Integer
                            For am = 0 To ri.Rows.Count - 1
                                ' At most eight rows are visited.
                                If am > 7 Then Exit For
                                ' Each non-empty prescription overwrites PRESTECNICHE, so the box
                                ' ends with the value from the last such row among the first
                                ' eight, not a list. Example: a text "ABCDEF" yields "DE".
                                If ri.Rows(am)("prescrizione").ToString.Trim <> "" Then
                                    ' Takes two characters starting at index 3. A prescription
                                    ' shorter than five characters makes Substring throw, so messa
                                    ' is set and the totals are skipped.
                                    PRESTECNICHE.Text = ri.Rows(am)("prescrizione").ToString.Substring(3, 2)
                                End If
                            Next
                            ' When no prescription text was found, the box shows NESSUNA.
                            If PRESTECNICHE.Text = "" Then PRESTECNICHE.Text = "NESSUNA"

                            ' The renewal and duplicate groups show the same prescription text,
                            ' including NESSUNA.
                            prestecnicher.Text = PRESTECNICHE.Text
                            prestecniched.Text = PRESTECNICHE.Text

                        End If
                        ri.Dispose()

                        ' Exam history is read only for these exact request type texts.
                        If tipoiscr.Text = "INTERNO" Or tipoiscr.Text = "PRIVATISTA" Or tipoiscr.Text = "REVISIONE" Or tipoiscr.Text = "CORSO C.Q.C." Or tipoiscr.Text = "CORSO C.A.P." Or tipoiscr.Text = "CORSO A.D.R." Then

                            ri = New DataTable
                            ' Theory sessions, newest first. The row count is the number of theory
                            ' exams taken, and row 0 gives the last date and its outcome.
                            str2 = "Select sedute.desame, sedute.tipo, esacand.esito from sedute INNER JOIN esacand On sedute.idseduta = esacand.sedute_idseduta WHERE esacand.iscritti_cod_ana = " & codc & " And sedute.tipo = 'T' order by desame DESC"
                            ' From here on commgeca refers to this new command, built with the
                            ' query text and the open connection.
                            commgeca = New MySql.Data.MySqlClient.MySqlCommand(str2, connmysql)
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                                ri.Load(ddr)
                            End Using

                            If ri.Rows.Count > 0 Then
                                ' totPTeoria counts theory exams and is compared with greg in the
                                ' final totals.
                                totPTeoria = ri.Rows.Count

                                ' desame is formatted without a null test. Format on a DBNull
                                ' value would stop the load in the inner Catch.
                                ulteoria.Text = Format(ri.Rows(0)("desame"), "dd/MM/yyyy")

                                If Not IsDBNull(ri.Rows(0)("esito")) Then
                                    ' Outcome codes I, R and A map to texts. Any other code leaves
                                    ' esitoT as it was, and the check below marks it NON REGISTR.
                                    ' only if it is still blank.
                                    If ri.Rows(0)("esito").ToString = "I" Then esitoT.Text = "IDONEO"
                                    If ri.Rows(0)("esito").ToString = "R" Then esitoT.Text = "RESPINTO"
                                    If ri.Rows(0)("esito").ToString = "A" Then esitoT.Text = "ASSENTE"

                                End If
                                ' A last exam date with no known outcome is shown as NON REGISTR.
                                If ulteoria.Text <> "" And esitoT.Text.Trim = "" Then esitoT.Text = "NON REGISTR."
                            End If

                            ri.Dispose()

                            ri = New DataTable
                            ' Driving-test sessions, handled the same way as the theory query.
                            ' totPGuide feeds the exam charges at the end.
                            str2 = "Select sedute.desame, sedute.tipo, esacand.esito from sedute INNER JOIN esacand On sedute.idseduta = esacand.SEDUTE_idseduta WHERE esacand.iscritti_cod_ana = " & codc & " And sedute.tipo = 'G' order by desame DESC"
                            commgeca = New MySql.Data.MySqlClient.MySqlCommand(str2, connmysql)
                            Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                                ri.Load(ddr)
                            End Using

                            If ri.Rows.Count > 0 Then

                                ' totPGuide is a form field. The totals compare it with incesg and
                                ' add it to totPTeoria.
                                totPGuide = ri.Rows.Count

                                ultguida.Text = Format(ri.Rows(0)("desame"), "dd/MM/yyyy")

                                If Not IsDBNull(ri.Rows(0)("esito")) Then
                                    If ri.Rows(0)("esito").ToString = "I" Then esitoG.Text = "IDONEO"
                                    If ri.Rows(0)("esito").ToString = "R" Then esitoG.Text = "RESPINTO"
                                    If ri.Rows(0)("esito").ToString = "A" Then esitoG.Text = "ASSENTE"

                                End If


                            End If
                            ' This check is outside the row-count test, unlike the theory one, so
                            ' it also runs when no driving exam row was found but ultguida already
                            ' held text.
                            If ultguida.Text <> "" And esitoG.Text.Trim = "" Then esitoG.Text = "NON REGISTR."

                            commgeca.Dispose()

                        End If

                    End If

                    ' This is an exact match, apostrophe included. Only the latest rinnovi values
                    ' for state, operating mark and new expiry are shown.
                    If tipoiscr.Text = "CONFERMA VALIDITA'" Then
                        ' This is an exact match, so the renewal and released-licence groups
                        ' appear only for this one type.
                        GroupRinn.Visible = True
                        GroupPatRil.Visible = True

                        ri = New DataTable

                        ' Both lists start at index 0. stato then selects its code through
                        ' SelectedItem, and when stato is null the first entry stays selected.
                        statorichiestaR.SelectedIndex = 0
                        statorichiestacodR.SelectedIndex = 0

                        ri = New DataTable
                        str2 = "SELECT stato, marcaoperativa, datamarca, scadpatente from rinnovi where iscritti_cod_ana = " & codc
                        commgeca.CommandText = str2
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                            ri.Load(ddr)
                        End Using

                        If ri.Rows.Count > 0 Then
                            If Not IsDBNull(ri.Rows(0)("stato")) Then
                                statorichiestacodR.SelectedItem = ri.Rows(0)("stato").ToString
                            End If

                            If Not IsDBNull(ri.Rows(0)("marcaoperativa")) Then
                                ' For this type, PROTOCO shows the operating mark, datemi shows
                                ' the mark date and newscadr shows the new licence expiry.
                                PROTOCO.Text = ri.Rows(0)("marcaoperativa").ToString
                            End If
                            If ri.Rows(0)("datamarca").ToString <> "" Then
                                datemi.Text = Format(ri.Rows(0)("datamarca"), "dd/MM/yyyy")
                            End If
                            If ri.Rows(0)("scadpatente").ToString <> "" Then
                                newscadr.Text = Format(ri.Rows(0)("scadpatente"), "dd/MM/yyyy")
                            End If

                        End If
                        ri.Dispose()
                    End If

                    ' Covers renewal, duplicate and conversion requests. The grid labels are
                    ' renamed so the issue and approval dates read as protocol and approval.
                    If tipoiscr.Text = "RINNOVO PATENTE E CQC" Or tipoiscr.Text = "RINNOVO DOCUMENTO" Or InStr(tipoiscr.Text, "DUPL") Or InStr(tipoiscr.Text, "CONV") Then
                        ' The labels are renamed before the query, so the new texts appear even
                        ' when no duplicati row exists.
                        Label146.Text = "APPROVATA"
                        Label36.Text = "PROTOCOLLO"
                        GroupDupl.Visible = True
                        GroupPatRil.Visible = True

                        ri = New DataTable
                        ' The duplicate status lists start at index 0. stato is later written to
                        ' the code list through Text rather than SelectedItem.
                        statorichiestad.SelectedIndex = 0
                        statorichiestacodd.SelectedIndex = 0
                        ' patentiest is left-joined, so duplicate data still loads when no foreign
                        ' licence is stored.
                        str2 = "select duplicati.*, patentiest.* from duplicati left join patentiest on patentiest.iscritti_cod_ana = duplicati.iscritti_cod_ana WHERE duplicati.iscritti_cod_ana = " & codc
                        commgeca.CommandText = str2
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                            ri.Load(ddr)
                        End Using
                        If ri.Rows.Count > 0 Then
                            If Not IsDBNull(ri.Rows(0)("ncqccard")) Then
                                ncqccardd.Text = ri.Rows(0)("ncqccard").ToString
                            End If
                            ' datains goes to datemi and dataapp goes to scadins, each formatted
                            ' only when present.
                            If ri.Rows(0)("datains").ToString <> "" Then
                                datemi.Text = Format(ri.Rows(0)("datains"), "dd/MM/yyyy")
                            End If
                            If ri.Rows(0)("dataapp").ToString <> "" Then

                                scadins.Text = Format(ri.Rows(0)("dataapp"), "dd/MM/yyyy")
                            End If

                            If Not IsDBNull(ri.Rows(0)("protocollo")) Then
                                PROTOCO.Text = ri.Rows(0)("protocollo").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("stato")) Then
                                statorichiestacodd.Text = ri.Rows(0)("stato").ToString
                            End If


                            ' Conversion shows the requested licences and the foreign-licence
                            ' panel in place of the held licences and the address.
                            If InStr(tipoiscr.Text, "CONVERSIONE") Then
                                ' This hides abiposselid, which shows the codes loaded with E, and
                                ' the address, and shows abirichconv, filled at the end from
                                ' AbiRich, and the foreign-licence panel.
                                abiposselid.Visible = False
                                abirichconv.Visible = True
                                Label76.Text = "ABILITAZ. RICHIESTE"
                                recapitod.Visible = False
                                Panconv.Visible = True
                                ' The foreign-licence fields come from the left-joined patentiest
                                ' row. When it is missing, its columns are DBNull and these boxes
                                ' stay untouched.
                                If Not IsDBNull(ri.Rows(0)("validiA")) Then
                                    validiAAD.Text = ri.Rows(0)("validiA").ToString
                                End If
                                If Not IsDBNull(ri.Rows(0)("validiM")) Then
                                    validimmd.Text = ri.Rows(0)("validiM").ToString
                                End If
                                If Not IsDBNull(ri.Rows(0)("npateste")) Then
                                    NPATESTERA.Text = ri.Rows(0)("npateste").ToString
                                End If
                                If Not IsDBNull(ri.Rows(0)("statopatest")) Then
                                    STATOESTERO.Text = ri.Rows(0)("statopatest").ToString
                                End If
                                If ri.Rows(0)("scadeste").ToString <> "" Then
                                    SCADESTE.Text = Format(ri.Rows(0)("scadeste"), "dd/MM/yyyy")
                                End If
                            End If
                            ' An empty CQC card number, including a missing one, is shown as
                            ' NESSUNA.
                            If ncqccardd.Text.Trim = "" Then ncqccardd.Text = "NESSUNA"

                        End If
                        ri.Dispose()

                    End If

                    ' The archive group is only made visible here. Its fields were filled earlier
                    ' from the main row.
                    If InStr(tipoiscr.Text, "ARCHIVIO") Then GroupArc.Visible = True

                    ' The status lists are filled by appending either the card set or the licence
                    ' set. The code list and the description list get their items in the same
                    ' order, so one index addresses both.
                    If InStr(tipoiscr.Text, "PATENTE CQC") Or InStr(tipoiscr.Text, "CQC CARD") Then
                        ' The released-CQC group is shown before the query runs, even when no
                        ' patentiCQC row exists.
                        GrouppatCQCRil.Visible = True
                        ri = New DataTable
                        str2 = "select patentiCQC.*, cqcestere.*  from patentiCQC left join cqcestere on patentiCQC.iscritti_cod_ana = cqcestere.iscritti_cod_ana WHERE patenticqc.iscritti_cod_ana = " & codc
                        commgeca.CommandText = str2
                        Using ddr As MySql.Data.MySqlClient.MySqlDataReader = commgeca.ExecuteReader()
                            ri.Load(ddr)
                        End Using
                        If ri.Rows.Count > 0 Then
                            ' "CQC CARD" contains CARD and "PATENTE CQC" contains PATENTE, so for
                            ' these two types only one of the two blocks below runs.
                            If InStr(tipoiscr.Text, "CARD") Then
                                Dim df1 As Integer
                                ' The loop bound comes from the code list, while the description
                                ' list is read with the same counter. statpatcqcCARD must
                                ' therefore hold at least as many items as STATOPATCQCARDCOD.
                                For df1 = 0 To STATOPATCQCARDCOD.Items.Count - 1
                                    ' Items are appended after the entries the lists already hold,
                                    ' so the first-character search below meets those earlier
                                    ' entries first.
                                    statorichiestaCQC.Items.Add(statpatcqcCARD.Items(df1))
                                    statorichiestacqccod.Items.Add(STATOPATCQCARDCOD.Items(df1))
                                Next
                                GroupCQCcard.Visible = True
                                GroupPatCQC.Visible = False
                            End If

                            If InStr(tipoiscr.Text, "PATENTE") Then
                                Dim df1 As Integer
                                For df1 = 0 To statpatcqccod.Items.Count - 1
                                    statorichiestaCQC.Items.Add(statpatcqc.Items(df1))
                                    statorichiestacqccod.Items.Add(statpatcqccod.Items(df1))
                                Next
                                GroupCQCcard.Visible = False
                                GroupPatCQC.Visible = True
                            End If
                            If Not IsDBNull(ri.Rows(0)("stato")) Then

                                Dim df2 As Integer
                                For df2 = 0 To statorichiestacqccod.Items.Count - 1
                                    ' Only the first character of each code item is compared with
                                    ' stato, and the first match wins.
                                    If Mid(statorichiestacqccod.Items(df2), 1, 1) = ri.Rows(0)("stato").ToString Then statorichiestacqccod.SelectedIndex = df2 : Exit For
                                Next

                            End If
                            ' The index selected in the code list is read in the description list,
                            ' so both lists must hold matching items.
                            Textstatorichiesta.Text = statorichiestaCQC.Items(statorichiestacqccod.SelectedIndex).ToString
                            If Not IsDBNull(ri.Rows(0)("tipocqc")) Then
                                ' This is the same trimmed mapping as for the released licence,
                                ' here read from the patentiCQC row. The card group copies the
                                ' result.
                                If ri.Rows(0)("tipocqc").ToString.Trim = "M" Then tipocqc.Text = "MERCI"
                                If ri.Rows(0)("tipocqc").ToString.Trim = "P" Then tipocqc.Text = "PERSONE"
                                If ri.Rows(0)("tipocqc").ToString.Trim = "MP" Then tipocqc.Text = "MERCI E PERSONE"
                            End If
                            tipocqccard.Text = tipocqc.Text
                            If Not IsDBNull(ri.Rows(0)("npatestera")) Then
                                npatestcqc.Text = ri.Rows(0)("npatestera").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("ncqccard")) Then
                                ncqccardcqc.Text = ri.Rows(0)("ncqccard").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("protprec")) Then
                                protpreccqc.Text = ri.Rows(0)("protprec").ToString
                            End If

                            If Not IsDBNull(ri.Rows(0)("protpat")) Then
                                protrichpat.Text = ri.Rows(0)("protpat").ToString
                            End If

                            If Not IsDBNull(ri.Rows(0)("provcorso")) Then
                                provcorso.Text = ri.Rows(0)("provcorso").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("autcorso")) Then
                                autcorso.Text = ri.Rows(0)("autcorso").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("tipocorso")) Then
                                ' Only L and B are mapped for tipocorso. The card group then
                                ' copies whatever tipocorso shows.
                                If ri.Rows(0)("tipocorso").ToString = "L" Then tipocorso.Text = "LUNGO"
                                If ri.Rows(0)("tipocorso").ToString = "B" Then tipocorso.Text = "BREVE"
                            End If
                            tipocorsocard.Text = tipocorso.Text
                            protpreccqccard.Text = protpreccqc.Text
                            provcorsocard.Text = provcorso.Text
                            autcorsocard.Text = autcorso.Text

                            ' The foreign CQC fields come from the left-joined cqcestere row and
                            ' stay untouched when it is missing.
                            If Not IsDBNull(ri.Rows(0)("statocqcest")) Then
                                statoestcqc.Text = ri.Rows(0)("statocqcest").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("ncqcestera")) Then
                                ncqccardest.Text = ri.Rows(0)("ncqcestera").ToString
                            End If
                            If Not IsDBNull(ri.Rows(0)("tipocqcest")) Then
                                If ri.Rows(0)("tipocqcest").ToString.Trim = "M" Then tipocqcest.Text = "MERCI"
                                If ri.Rows(0)("tipocqcest").ToString.Trim = "P" Then tipocqcest.Text = "PERSONE"
                                If ri.Rows(0)("tipocqcest").ToString.Trim = "MP" Then tipocqcest.Text = "MERCI E PERSONE"
                            End If
                            ' These dates are assigned without the dd/MM/yyyy format used
                            ' elsewhere, so they show the value's default text form.
                            If ri.Rows(0)("scadmest").ToString <> "" Then scadcqcestm.Text = ri.Rows(0)("scadmest")
                            If ri.Rows(0)("scadpest").ToString <> "" Then scadcqcestp.Text = ri.Rows(0)("scadpest")

                            ' datains and dataapp are also assigned without Format, so for CQC
                            ' types datemi and scadins show the values' default text rather than
                            ' the day/month/year pattern.
                            If ri.Rows(0)("datains").ToString <> "" Then datemi.Text = ri.Rows(0)("datains")
                            If ri.Rows(0)("dataapp").ToString <> "" Then scadins.Text = ri.Rows(0)("dataapp")
                            ' For CQC types only Label146 is renamed here.
                            Label146.Text = "APPROVATA"

                            If Not IsDBNull(ri.Rows(0)("protocollo")) Then
                                PROTOCO.Text = ri.Rows(0)("protocollo").ToString
                            End If
                            If ri.Rows(0)("dafincorso").ToString <> "" Then
                                ' dafincorso goes to finecorso without date formatting and is then
                                ' copied to the card group.
                                finecorso.Text = ri.Rows(0)("dafincorso")
                            End If
                            finecorsocard.Text = finecorso.Text

                        End If

                    End If


                Catch ex As Exception
                    messa = "Errore durante il caricamento dei dati :" & vbLf & ex.Message

                End Try


            End Using
        Catch ex As Exception

            ' Covers failures outside the inner Try, such as opening the connection.
            messa = "Errore Connessione Archivi :" & vbLf & ex.Message


        End Try
        ' commgeca was created before the Try, so it exists here even when the connection failed.
        commgeca.Dispose()

        ' messa is written only on failure in this method, so the totals rely on it being empty on
        ' entry.
        If messa = "" Then

            ' saldoiscrizione, saldoguide, guidev and accontiv are form fields read with whatever
            ' the earlier steps added. None of them is reset in this method.
            TOTGUIVERSATO.Text = guidev.ToString("c")

            ' Only theory exams beyond greg are charged. Example: 3 exams, greg 1, costoesamet 50
            ' adds 100.
            If totPTeoria > greg Then
                saldoiscrizione += costoesamet * (totPTeoria - greg)
            End If
            ' Only driving exams beyond the count included by the PP row are charged, each at
            ' costoesameg.
            If totPGuide > incesg Then
                ' Example: 3 driving exams, incesg 1 and costoesameg 60 add 60 * (3 - 1) = 120.
                saldoiscrizione += costoesameg * (totPGuide - incesg)
            End If
            ' The PG charge counts theory and driving exams together against totesami, on top of
            ' the separate PT and PP charges. Example: 2 theory and 3 driving exams, totesami 4
            ' and costoesame 40 add 40 * (5 - 4) = 40.
            If (totPTeoria + totPGuide) > totesami Then
                saldoiscrizione += costoesame * (totPTeoria + totPGuide - totesami)
            End If

            ' Every amount uses the c format, so the currency symbol and decimal separator follow
            ' the current culture.
            TOTCOSTIISCR.Text = saldoiscrizione.ToString("c")
            TOTCOSTOGUI.Text = saldoguide.ToString("c")
            ' TOTCOSTI is the sum of lesson and enrolment costs, the same figure the balance below
            ' compares with the payments.
            TOTCOSTI.Text = (saldoguide + saldoiscrizione).ToString("c")
            TOTGUIVERSATO.Text = guidev.ToString("c")
            TOTACCVERSATO.Text = accontiv.ToString("c")
            ' Balance = costs (lessons + enrolment) minus paid (lessons + deposits). Example:
            ' costs 800 and paid 650 leave 150 due, shown on salmon. Paid 900 shows 100 as a
            ' credit on green under TOTALE AVERE, with the sign flipped. Exactly zero is shown on
            ' yellow.
            If (saldoguide + saldoiscrizione) - (guidev + Me.accontiv) < 0 Then
                Label26.Text = "TOTALE AVERE"
                TOTALEDOVUTO.BackColor = Color.LawnGreen
                TOTALEDOVUTO.Text = (((saldoguide + saldoiscrizione) - (guidev + Me.accontiv)) * -1).ToString("c")

            ElseIf (saldoguide + saldoiscrizione) - (guidev + Me.accontiv) > 0 Then
                TOTALEDOVUTO.BackColor = Color.Salmon
                TOTALEDOVUTO.Text = ((saldoguide + saldoiscrizione) - (guidev + Me.accontiv)).ToString("c")

            ElseIf (saldoguide + saldoiscrizione) - (guidev + Me.accontiv) = 0 Then
                TOTALEDOVUTO.BackColor = Color.LightYellow
                TOTALEDOVUTO.Text = ((saldoguide + saldoiscrizione) - (guidev + Me.accontiv)).ToString("c")
            End If


            'compongo stringa abilitazioni richieste

            If CBrAM.Checked Then AbiRich.Text = ", AM"
            ' The codes are tested in a fixed order, so the list reads AM, A1, A2, A, B1, B, C1,
            ' C, D1, D, BE, C1E, CE, D1E, DE, filtered to the ticked ones.
            If CBrA1.Checked Then AbiRich.Text = AbiRich.Text & ", A1"
            If CBrA2.Checked Then AbiRich.Text = AbiRich.Text & ", A2"
            If CBrA.Checked Then AbiRich.Text = AbiRich.Text & ", A"
            If CBrB1.Checked Then AbiRich.Text = AbiRich.Text & ", B1"
            If CBrB.Checked Then AbiRich.Text = AbiRich.Text & ", B"
            If CBrC1.Checked Then AbiRich.Text = AbiRich.Text & ", C1"
            If CBrC.Checked Then AbiRich.Text = AbiRich.Text & ", C"
            If CBrD1.Checked Then AbiRich.Text = AbiRich.Text & ", D1"
            If CBrD.Checked Then AbiRich.Text = AbiRich.Text & ", D"

            If CBrBE.Checked Then AbiRich.Text = AbiRich.Text & ", BE"
            If CBrC1E.Checked Then AbiRich.Text = AbiRich.Text & ", C1E"
            If CBrCE.Checked Then AbiRich.Text = AbiRich.Text & ", CE"
            If CBrD1E.Checked Then AbiRich.Text = AbiRich.Text & ", D1E"
            If CBrDE.Checked Then AbiRich.Text = AbiRich.Text & ", DE"

            ' Every code is appended with a leading ", ", so the first two characters are dropped.
            ' Example: ", A, B" becomes "A, B". The first line assigns rather than appends, so
            ' text left from before is replaced when AM is requested.
            If AbiRich.Text.Length > 1 Then AbiRich.Text = AbiRich.Text.Substring(2)


            ' The conversion group shows the same requested list as AbiRich.
            abirichconv.Text = AbiRich.Text

            'compongo stringa abilitazioni possedute

            If CBpAM.Checked Then abiPoss.Text = ", AM"
            ' abiPoss is built from the p boxes, which include codes loaded with E, because E
            ' ticks the p box as well.
            If CBpA1.Checked Then abiPoss.Text = abiPoss.Text & ", A1"
            If CBpA2.Checked Then abiPoss.Text = abiPoss.Text & ", A2"
            If CBpA.Checked Then abiPoss.Text = abiPoss.Text & ", A"
            If CBpB1.Checked Then abiPoss.Text = abiPoss.Text & ", B1"
            If CBpB.Checked Then abiPoss.Text = abiPoss.Text & ", B"
            If CBpC1.Checked Then abiPoss.Text = abiPoss.Text & ", C1"
            If CBpC.Checked Then abiPoss.Text = abiPoss.Text & ", C"
            If CBpD1.Checked Then abiPoss.Text = abiPoss.Text & ", D1"
            If CBpD.Checked Then abiPoss.Text = abiPoss.Text & ", D"

            If CBpBE.Checked Then abiPoss.Text = abiPoss.Text & ", BE"
            If CBpC1E.Checked Then abiPoss.Text = abiPoss.Text & ", C1E"
            If CBpCE.Checked Then abiPoss.Text = abiPoss.Text & ", CE"
            If CBpD1E.Checked Then abiPoss.Text = abiPoss.Text & ", D1E"
            If CBpDE.Checked Then abiPoss.Text = abiPoss.Text & ", DE"

            ' Same stripping of the leading ", " as for the requested list. An empty result is
            ' shown as NESSUNA.
            If abiPoss.Text.Length > 1 Then abiPoss.Text = abiPoss.Text.Substring(2)

            If abiPoss.Text.Trim = "" Then abiPoss.Text = "NESSUNA"

            ' The held list is copied to the renewal, duplicate, CQC, card and archive groups.
            abipossr.Text = abiPoss.Text

            abipossd.Text = abiPoss.Text

            abiposscqc.Text = abiPoss.Text
            abiposscqccard.Text = abiPoss.Text

            abipossfinali.Text = abiPoss.Text
            abipossA.Text = abiPoss.Text

            'compongo stringa abilitazioni
            If CBeAM.Checked Then abieli.Text = ", AM"
            If CBeA1.Checked Then abieli.Text = abieli.Text & ", A1"
            If CBeA2.Checked Then abieli.Text = abieli.Text & ", A2"
            If CBeA.Checked Then abieli.Text = abieli.Text & ", A"
            If CBeB1.Checked Then abieli.Text = abieli.Text & ", B1"
            If CBeB.Checked Then abieli.Text = abieli.Text & ", B"
            If CBeC1.Checked Then abieli.Text = abieli.Text & ", C1"
            If CBeC.Checked Then abieli.Text = abieli.Text & ", C"
            If CBeD1.Checked Then abieli.Text = abieli.Text & ", D1"
            If CBeD.Checked Then abieli.Text = abieli.Text & ", D"

            If CBeBE.Checked Then abieli.Text = abieli.Text & ", BE"
            If CBeC1E.Checked Then abieli.Text = abieli.Text & ", C1E"
            If CBeCE.Checked Then abieli.Text = abieli.Text & ", CE"
            If CBeD1E.Checked Then abieli.Text = abieli.Text & ", D1E"
            If CBeDE.Checked Then abieli.Text = abieli.Text & ", DE"

            ' Lists the codes whose e box is ticked, which at this point are exactly those loaded
            ' with indicator E.
            If abieli.Text.Length > 1 Then abieli.Text = abieli.Text.Substring(2)

            If abieli.Text.Trim = "" Then abieli.Text = "NESSUNA"

            ' abiposselid, the box hidden for conversions, shows this list of codes loaded with E.
            abiposselid.Text = abieli.Text

            abipossfinali.Text = ""

            ' A code enters the final list when it is requested or held, and in either case only
            ' if its e box is clear. = binds tighter than And, and And tighter than Or, so each
            ' half reads as box ticked And e box clear.
            If (CBrAM.Checked And CBeAM.Checked = False) Or (CBpAM.Checked And CBeAM.Checked = False) Then abipossfinali.Text = ", AM"
            If (CBrA1.Checked And CBeA1.Checked = False) Or (CBpA1.Checked And CBeA1.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", A1"
            If (CBrA2.Checked And CBeA2.Checked = False) Or (CBpA2.Checked And CBeA2.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", A2"
            If (CBrA.Checked And CBeA.Checked = False) Or (CBpA.Checked And CBeA.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", A"
            If (CBrB1.Checked And CBeB1.Checked = False) Or (CBpB1.Checked And CBeB1.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", B1"
            If (CBrB.Checked And CBeB.Checked = False) Or (CBpB.Checked And CBeB.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", B"
            If (CBrC1.Checked And CBeC1.Checked = False) Or (CBpC1.Checked And CBeC1.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", C1"
            If (CBrC.Checked And CBeC.Checked = False) Or (CBpC.Checked And CBeC.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", C"
            If (CBrD1.Checked And CBeD1.Checked = False) Or (CBpD1.Checked And CBeD1.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", D1"
            If (CBrD.Checked And CBeD.Checked = False) Or (CBpD.Checked And CBeD.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", D"
            If (CBrBE.Checked And CBeBE.Checked = False) Or (CBpBE.Checked And CBeBE.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", BE"
            If (CBrC1E.Checked And CBeC1E.Checked = False) Or (CBpC1E.Checked And CBeC1E.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", C1E"
            If (CBrCE.Checked And CBeCE.Checked = False) Or (CBpCE.Checked And CBeCE.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", CE"
            If (CBrD1E.Checked And CBeD1E.Checked = False) Or (CBpD1E.Checked And CBeD1E.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", D1E"
            ' Worked through all fifteen lines: B loaded with P, C with R and A with E give ", B,
            ' C", because A's e box drops it.
            If (CBrDE.Checked And CBeDE.Checked = False) Or (CBpDE.Checked And CBeDE.Checked = False) Then abipossfinali.Text = abipossfinali.Text & ", DE"

            ' Drops the leading ", ". When nothing qualifies, the box stays empty instead of
            ' showing NESSUNA.
            If abipossfinali.Text.Length > 1 Then abipossfinali.Text = abipossfinali.Text.Substring(2)
        End If

    End Sub

End Class
