' Lists registry records due in a chosen year and month: licence expiries, C.Q.C. expiries, or
' members turning 16 or 18. The records are loaded from MySQL into one DataTable that both the
' BsPat binding source and the eleIscritti grid show. caricaelaborati fetches a whole year for the
' chosen type, and Button1_Click then narrows it to a month with a BsPat filter and numbers the
' rows; every reload path calls the two in that order. Changing the year reloads, while changing
' the month only refilters. BtnAvvia refreshes the archive through a portal dialog, and two print
' documents save page settings in BeginPrint and restore them in EndPrint.
Imports MySql.Data.MySqlClient
Imports System.Globalization

Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form

    Public WithEvents sexTXT As GarbeTo.MyTextBox
    Public WithEvents provnTXT As GarbeTo.MyTextBox
    ''' <summary>
    ''' txtanno's text is compared with the selected year in cmbAnno_SelectedIndexChanged to skip a
    ''' reload; sexTXT and provnTXT are cleared by svuotatutto.
    ''' </summary>
    Public WithEvents txtanno As GarbeTo.MyTextBox

    'Define the constants you will need. 
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112

    ' Override the WnProc function in your form. 
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of a WM_SYSCOMMAND wParam internally, so they are
                ' masked off before comparing with SC_ codes.
                Dim command As Integer = m.WParam.ToInt32() And &HFFF0

                If command = SC_MINIMIZE Then
                    ' Minimizing this form hides every other open form, compared by Name, while
                    ' this one is left for the base handler to minimize.
                    For Each ofm As Form In Application.OpenForms
                        'in order to avoid this form itself being made invisible put the condition below
                        If Not ofm.Name = Me.Name Then
                            ofm.Visible = False
                        End If
                    Next
                End If
                If command = SC_CLOSE Then
                    Me.Dispose()
                End If

        End Select

        ' The base handler still runs for every message, so minimize and close keep their default
        ' behaviour after the extra steps above.
        MyBase.WndProc(m)
    End Sub

    Private Sub caricaelaborati(ByVal sAnno As String, ByVal sTipo As String)
        ' messag collects the first error from either try block, and a single msgeca dialog shows
        ' it at the end.
        messag = ""
        Dim mdb As New DataTable, sqlstring As String = ""
        ' The old month filter is cleared so it is not applied to the new table; Button1_Click
        ' sets a new one after each load.
        BsPat.Filter = ""
        commgeca = New MySqlCommand
        Try
            Using mycn As New MySqlConnection(strMySqlConn)
                mycn.Open()
                commgeca.Connection = mycn

                ' sTipo must match the cmbTipodoc item text exactly. If no branch matches, the
                ' command text stays empty, the query fails, and its error is shown.
                If sTipo = "COMPIMENTO 16 ANNI" Then
                    ' The query selects by birth year, so the 16-year target year is moved back:
                    ' for year 2025 it looks for datan in 2009.
                    Dim annoqqq = CInt(sAnno) - 16
                    sqlstring = "SELECT iddbpatenti,iscritti_cod_ana, cogn, nom, npatposs,scadpat, scadm,scadp,lastupdate,CODFIS,cittar, provr, capr, topo, indi, nciv, datan, ubi1, tel1 from "
                    sqlstring = sqlstring & "dbpatenti left join recdbpat on dbpatenti.iddbpatenti = recdbpat.dbpatenti_id where year(datan) = @anno order by datan Desc, cogn ASC, nom ASC"
                    commgeca.Parameters.AddWithValue("@anno", annoqqq.ToString.Trim)
                End If
                If sTipo = "COMPIMENTO 18 ANNI" Then
                    Dim annoqqq = CInt(sAnno) - 18
                    sqlstring = "SELECT iddbpatenti,iscritti_cod_ana, cogn, nom, npatposs,scadpat,  scadm,scadp,lastupdate,CODFIS,cittar, provr, capr, topo, indi, nciv, datan, ubi1, tel1 from "
                    sqlstring = sqlstring & "dbpatenti left join recdbpat on dbpatenti.iddbpatenti = recdbpat.dbpatenti_id where year(datan) = @anno order by datan Desc, cogn ASC, nom ASC"
                    commgeca.Parameters.AddWithValue("@anno", annoqqq.ToString.Trim)
                End If
                If sTipo = "PATENTE" Then
                    sqlstring = "SELECT iddbpatenti,iscritti_cod_ana, cogn, nom, npatposs,scadpat,  scadm,scadp,lastupdate,CODFIS,cittar, provr, capr, topo, indi, nciv, datan, ubi1, tel1 from "
                    sqlstring = sqlstring & "dbpatenti left join recdbpat on dbpatenti.iddbpatenti = recdbpat.dbpatenti_id where year(scadpat) = @anno order by scadpat Desc, cogn ASC, nom ASC"
                    commgeca.Parameters.AddWithValue("@anno", sAnno)
                End If
                If sTipo = "PATENTE C.Q.C." Then
                    sqlstring = "SELECT iddbpatenti, iscritti_cod_ana, cogn, nom,npatposs, scadpat, scadm,scadp,lastupdate,CODFIS, cittar, provr, capr, topo, indi, nciv, datan,ubi1, tel1 from "
                    ' C.Q.C. rows match when either expiry, scadm or scadp, falls in the year, and
                    ' the same @anno parameter serves both tests.
                    sqlstring = sqlstring & "dbpatenti left join recdbpat on dbpatenti.iddbpatenti = recdbpat.dbpatenti_id where year(scadm) = @anno or year(scadp) = @anno order by scadm DESC,scadp Desc, cogn ASC, nom ASC"
                    commgeca.Parameters.AddWithValue("@anno", sAnno)
                End If
                commgeca.CommandText = sqlstring

                ' If loading fails, the grid and BsPat keep their previous data source, and the
                ' error is shown at the end.
                Try
                    Using myreader As MySqlDataReader = commgeca.ExecuteReader
                        mdb.Load(myreader)
                    End Using
                    BsPat.DataSource = mdb
                    eleIscritti.DataSource = mdb
                Catch ex As Exception
                    messag = "Errore durante il caricamento dei dati patente :" & vbLf & ex.Message
                End Try
            End Using
            mdb.Dispose()
        Catch ex As Exception
            messag = "Errore Connessione Archivi :" & vbLf & ex.Message
        End Try
        commgeca.Dispose()
        If messag <> "" Then
            msgeca.avviso.Text = messag
            msgeca.ShowDialog()
        End If
    End Sub

    Private Sub creascadenze_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' matrPatPData holds the category date fields in a fixed order from AM to DE, paired by
        ' position with the checkboxes gathered next.
        matrPatPData.Add(dataAM)
        matrPatPData.Add(dataA1)
        matrPatPData.Add(dataA2)
        matrPatPData.Add(dataA)
        matrPatPData.Add(dataB1)
        matrPatPData.Add(dataB)
        matrPatPData.Add(dataC1)
        matrPatPData.Add(dataC)
        matrPatPData.Add(dataD1)
        matrPatPData.Add(dataD)
        matrPatPData.Add(dataBE)
        matrPatPData.Add(dataC1E)
        matrPatPData.Add(dataCE)
        matrPatPData.Add(dataD1E)
        matrPatPData.Add(dataDE)

        ' Checkboxes whose names start with CBp are taken in TabIndex order, so changing their tab
        ' order changes their position in matrPatP.
        For Each c As Control In PanAbilit.Controls.OfType(Of CheckBox).OrderBy(Function(b) b.TabIndex)
            If c.Name.ToString.Substring(0, 3) = "CBp" Then
                matrPatP.Add(c)
            End If
        Next
        For iny As Integer = 0 To frmmenu.Dprovince.RowCount - 1
            PROVN.Items.Add(frmmenu.Dprovince.Item("sigla", iny).Value)
        Next
        ' PROVR receives a copy of the province codes just loaded into PROVN, so both lists hold
        ' the same items.
        Dim elenco(0 To PROVN.Items.Count - 1) As Object
        PROVN.Items.CopyTo(elenco, 0)
        PROVR.Items.AddRange(elenco)
        PROVR.SelectedIndex = 0
        PROVN.SelectedIndex = 0
        For iny As Integer = 0 To frmmenu.Desteri.RowCount - 1
            STAEST.Items.Add(frmmenu.Desteri.Item("statoestero", iny).Value.ToString)
        Next
        ' Index 0 of STAEST is a placeholder prompt, and svuotatutto resets the list to it.
        STAEST.Items.Insert(0, "*** SELEZIONARE STATO DI NASCITA ***")
        STAEST.SelectedIndex = 0
        ' fatto stays False until here, so setting the year during Load does not trigger a second
        ' reload in cmbAnno_SelectedIndexChanged.
        fatto = True
    End Sub
    Private Sub creascadenze_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, any failing step is skipped; for example, selecting index 1
        ' when no school codes were added.
        On Error Resume Next
        passsped = ""
        cmbTipodoc.SelectedIndex = 0
        ' Index 0 of codautos is the "****" placeholder, so grid row n of dAutoscuole sits at
        ' index n+1; BtnAvvia subtracts one for this reason.
        codautos.Items.Add("****")
        For iny As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If Not frmmenu.dAutoscuole.Item("codaut", iny).Value Is Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", iny).Value.ToString)
            End If
        Next
        codautos.SelectedIndex = 1
        cmbMesi.SelectedIndex = 0
        ' The year list runs from three years back to five years ahead, nine entries in all: for
        ' 2025 that is 2022 through 2030, with 2025 selected.
        cmbAnno.Items.Add(CStr(Year(Now()) - 3))
        cmbAnno.Items.Add(CStr(Year(Now()) - 2))
        cmbAnno.Items.Add(CStr(Year(Now()) - 1))

        For ppp As Integer = 0 To 5
            cmbAnno.Items.Add(CStr(Year(Now()) + ppp))
        Next
        cmbAnno.SelectedItem = CStr(Year(Now()))
        ' This is the first load; the month filter is applied right after, because caricaelaborati
        ' leaves BsPat unfiltered.
        caricaelaborati(cmbAnno.SelectedItem, cmbTipodoc.SelectedItem)
        Button1_Click(btnFiltra, New System.EventArgs())
    End Sub

    Private Sub BtmBackDettaglio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Dispose()
    End Sub
    ''' <summary>
    ''' The if-branches here test cmbTipodoc indexes 0 to 3 (licence, C.Q.C., 16, 18), while
    ''' caricaelaborati tests item texts, so the combo's item order must match both.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltra.Click
        Dim datain As Date
        Dim datafin As Date
        Dim annoselez As Integer = CInt(cmbAnno.SelectedItem)
        Dim annoselez1 As String = cmbAnno.SelectedItem.ToString
        ' For the age types the month range moves to the birth year, matching the query: for year
        ' 2025 and type 18, the range is in 2007.
        If cmbTipodoc.SelectedIndex = 2 Then
            annoselez = annoselez - 16
            annoselez1 = annoselez.ToString.Trim
        End If
        If cmbTipodoc.SelectedIndex = 3 Then
            annoselez = annoselez - 18
            annoselez1 = annoselez.ToString.Trim
        End If

        If cmbMesi.SelectedIndex = 0 Then
            datain = CDate("01/01/" & annoselez1)
            datafin = CDate("31/12/" & annoselez1)
        Else
            ' cmbMesi index 1 to 12 is used as the month number. For March 2009 the range is
            ' 01/3/2009 to 31/3/2009, because it adds one month to reach 01/4 and then takes one
            ' day off.
            datain = CDate("01/" & cmbMesi.SelectedIndex.ToString & "/" & annoselez1)
            datafin = datain.AddMonths(1)
            datafin = datafin.AddDays(-1)
        End If
        If cmbTipodoc.SelectedIndex = 0 Then
            lPatentiFiltrate.Text = "Patenti - Scadenze dal " & CStr(datain) & " al " & CStr(datafin)

            ' DataView filter expressions read #...# date literals in US month/day order, so they
            ' are formatted with the invariant culture whatever the user's locale.
            BsPat.Filter = String.Format(CultureInfo.InvariantCulture, "scadpat >= #{0:M/dd/yyyy}#",
                                         datain) & " and " & String.Format(CultureInfo.InvariantCulture, "scadpat <= #{0:M/dd/yyyy}#", datafin)
        End If
        If cmbTipodoc.SelectedIndex = 1 Then
            lPatentiFiltrate.Text = "Patenti C.Q.C. - Scadenze dal " & CStr(datain) & " al " & CStr(datafin)

            BsPat.Filter = String.Format(CultureInfo.InvariantCulture, "scadm >= #{0:M/dd/yyyy}#",
                                         datain) & " and " & String.Format(CultureInfo.InvariantCulture, "scadm <= #{0:M/dd/yyyy}#", datafin) & " or " & String.Format(CultureInfo.InvariantCulture, "scadp >= #{0:M/dd/yyyy}#",
                                         datain) & " and " & String.Format(CultureInfo.InvariantCulture, "scadp <= #{0:M/dd/yyyy}#", datafin)
        End If
        If cmbTipodoc.SelectedIndex = 2 Then
            ' The label adds the years back, so a 2009 birth range is shown as the 2025 dates when
            ' the members turn 16.
            lPatentiFiltrate.Text = "Iscritti che compiranno 16 anni dal " & CStr(datain.AddYears(16)) & " al " & CStr(datafin.AddYears(16))

            BsPat.Filter = String.Format(CultureInfo.InvariantCulture, "datan >= #{0:M/dd/yyyy}#",
                                         datain) & " and " & String.Format(CultureInfo.InvariantCulture, "datan <= #{0:M/dd/yyyy}#", datafin)
        End If
        If cmbTipodoc.SelectedIndex = 3 Then
            lPatentiFiltrate.Text = "Iscritti che compiranno 18 anni dal " & CStr(datain.AddYears(18)) & " al " & CStr(datafin.AddYears(18))

            BsPat.Filter = String.Format(CultureInfo.InvariantCulture, "datan >= #{0:M/dd/yyyy}#",
                                         datain) & " and " & String.Format(CultureInfo.InvariantCulture, "datan <= #{0:M/dd/yyyy}#", datafin)
        End If
        If BsPat.Count > 0 Then
            nessunaseduta.Visible = False
        Else
            nessunaseduta.Visible = True
        End If

        ' BsPat and the grid are bound to the same DataTable and so share its default view, which
        ' lets the index passo address the same filtered row in both; ncol counts from 1.
        For passo As Integer = 0 To BsPat.Count - 1
            eleIscritti.Item("ncol", passo).Value = passo + 1
            If cmbTipodoc.SelectedIndex = 0 Then
                ' Age at expiry is computed only for licence rows where both birth date and expiry
                ' date are present.
                If Not IsDBNull(eleIscritti.Item("datanx", passo).Value) And Not IsDBNull(eleIscritti.Item("elescadenza", passo).Value) Then
                    eleIscritti.Item("etax", passo).Value = CalcolaEtascad(CDate(eleIscritti.Item("datanx", passo).Value), CDate(eleIscritti.Item("elescadenza", passo).Value))
                End If

            End If
        Next
        If gbSpedizioni.Visible Then
            caricaspedizioni()
        End If
    End Sub

    Private Sub BtnAvvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAvvia.Click
        If eleIscritti.RowCount = 0 Then
            MsgBox("Per procedere con l'aggiornamento dei dati è necessario creare prima l'archivio patenti da 'GESTIONE ARCHIVIO PATENTI'")
            Exit Sub
        End If
        ' Index 0 is the "****" placeholder, so a real school code must be chosen before its
        ' portal user, password and PIN can be read.
        If codautos.SelectedIndex < 1 Then
            MsgBox("Selezionare il 'Codice Autoscuola' con cui effettuare la connessione al Portale.")
            codautos.Focus()
            Exit Sub
        End If
        svuotatutto()
        ' The portal address is the configured base URL from settings with "RichiestaPatenti"
        ' appended.
        radicex1 = My.Settings.urlministero & "RichiestaPatenti"
        Dim oPat As New connessioneportalenew
        oPat.userp.Text = frmmenu.dAutoscuole.Item("usport", codautos.SelectedIndex - 1).Value.ToString
        oPat.passp.Text = frmmenu.dAutoscuole.Item("pasportdec", codautos.SelectedIndex - 1).Value.ToString
        oPat.pinp.Text = frmmenu.dAutoscuole.Item("pinportdec", codautos.SelectedIndex - 1).Value.ToString
        oPat.linkdestinazione.Text = radicex1
        oPat.azione.Text = "RECUPERAARCHIVIO"
        ' The dialog is modal with this form as owner, so the reload below runs only after it
        ' closes.
        oPat.ShowDialog(Me)
        Dim risu As String = oPat.DATO
        ' The archive is reloaded after the portal dialog closes, so refreshed data shows for the
        ' current year and type, then the month filter is applied again.
        caricaelaborati(cmbAnno.SelectedItem, cmbTipodoc.SelectedItem)
        Button1_Click(btnFiltra, New System.EventArgs())
    End Sub
    ''' <summary>
    ''' Resets the detail fields, checkboxes and category dates before a portal request; masked date
    ''' fields are blanked with the mask's empty text.
    ''' </summary>
    Public Sub svuotatutto()
        Ntel1.Text = ""
        Dtel1.Text = ""
        cog.Text = ""
        Nom.Text = ""
        sexTXT.Text = ""
        SESSO.SelectedIndex = 0
        datn.MyDate.Text = "  /  /    "
        Locn.Text = ""
        Loce.Text = ""
        SiglaEst.Text = ""
        provnTXT.Text = ""
        PROVN.SelectedIndex = 0
        STAEST.SelectedIndex = 0
        Codf.Text = ""
        Locr.Text = ""
        PROVR.SelectedIndex = 0
        Capr.Text = ""
        Topr.Text = ""
        Indr.Text = ""
        NCIVR.Text = ""
        npatposs.Text = ""
        emiss.MyDate.Text = "  /  /    "
        scad.MyDate.Text = "  /  /    "
        tipocqc.Text = ""
        scadm.MyDate.Text = "  /  /    "
        scadP.MyDate.Text = "  /  /    "
        CBpAM.Checked = False
        CBpA1.Checked = False
        CBpA2.Checked = False
        CBpA.Checked = False
        CBpB1.Checked = False
        CBpB.Checked = False
        CBpC1.Checked = False
        CBpC.Checked = False
        CBpD1.Checked = False
        CBpD.Checked = False
        CBpBE.Checked = False
        CBpC1E.Checked = False
        CBpCE.Checked = False
        CBpD1E.Checked = False
        CBpDE.Checked = False
        dataAM.MyDate.Text = "  /  /    "
        dataA1.MyDate.Text = "  /  /    "
        dataA2.MyDate.Text = "  /  /    "
        dataA.MyDate.Text = "  /  /    "
        dataB1.MyDate.Text = "  /  /    "
        dataB.MyDate.Text = "  /  /    "
        dataC1.MyDate.Text = "  /  /    "
        dataC.MyDate.Text = "  /  /    "
        dataD1.MyDate.Text = "  /  /    "
        dataD.MyDate.Text = "  /  /    "
        dataBE.MyDate.Text = "  /  /    "
        dataC1E.MyDate.Text = "  /  /    "
        dataCE.MyDate.Text = "  /  /    "
        dataD1E.MyDate.Text = "  /  /    "
        dataDE.MyDate.Text = "  /  /    "
        INDIEMAIL.Text = ""

    End Sub
    Private Sub cmbMesi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMesi.SelectedIndexChanged
        ' Changing the month only refilters the loaded year. The guard skips this while Load sets
        ' the month before any year items exist.
        If cmbAnno.SelectedIndex > -1 Then Button1_Click(btnFiltra, New System.EventArgs())
    End Sub
    Private Sub cmbAnno_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnno.SelectedIndexChanged
        If fatto Then
            ' The reload is skipped when the newly chosen year equals txtanno's text.
            If Not cmbAnno.SelectedItem = txtanno.Text.Trim Then
                caricaelaborati(cmbAnno.SelectedItem, cmbTipodoc.SelectedItem)
                Button1_Click(btnFiltra, New System.EventArgs())
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends documentodastampare to the printer chosen in the dialog. The BeginPrint and EndPrint
    ''' handlers reset and restore its settings around the job.
    ''' </summary>
    Private Sub BtnStampanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            finestrastampa.Document.Print()
        End If
    End Sub
    Private Sub BtnAnteprima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Preview raises BeginPrint and EndPrint too, so counters and margins are reset and
        ' restored here as when printing.
        finestraanteprima.Document = documentodastampare
        finestraanteprima.WindowState = FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub
    Private Sub documentodastampare_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.BeginPrint
        progressivo = 0
        elementi = 0
        numeropagina = 0
        'numero pagine 20 elementi per pagina
        numeropagine = Math.Ceiling(eleIscritti.RowCount / 20)
        documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
        ' The original orientation and margins are kept in form fields, margins are zeroed for the
        ' job, and EndPrint puts them back.
        orizzontale = documentodastampare.DefaultPageSettings.Landscape
        marginedx = documentodastampare.DefaultPageSettings.Margins.Right
        marginesx = documentodastampare.DefaultPageSettings.Margins.Left
        marginetop = documentodastampare.DefaultPageSettings.Margins.Top
        marginebottom = documentodastampare.DefaultPageSettings.Margins.Bottom
        documentodastampare.DefaultPageSettings.Margins.Right = 0
        documentodastampare.DefaultPageSettings.Margins.Left = 0
        documentodastampare.DefaultPageSettings.Margins.Top = 0
        documentodastampare.DefaultPageSettings.Margins.Bottom = 0
    End Sub
    Private Sub btnstampaNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstampaNO.Click

        If finestrastampa.ShowDialog() = Windows.Forms.DialogResult.OK Then
            documentodastampare2.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare2
            ' StandardPrintController prints without the default printing-progress dialog.
            documentodastampare2.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()
        End If

    End Sub
    Private Sub documentodastampare2_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare2.BeginPrint
        progressivo = 0
        elementi = 0
        numeropagina = 0
        'numero pagine 20 elementi per pagina
        numeropagine = Math.Ceiling(eleIscritti.RowCount / 20)
        documentodastampare2.PrinterSettings = finestrastampa.PrinterSettings
        orizzontale = documentodastampare2.DefaultPageSettings.Landscape
        ' This document always prints landscape. The previous orientation is saved first and
        ' EndPrint restores it, together with the left and right margins.
        documentodastampare2.DefaultPageSettings.Landscape = True
        marginedx = documentodastampare2.DefaultPageSettings.Margins.Right
        marginesx = documentodastampare2.DefaultPageSettings.Margins.Left
        documentodastampare2.DefaultPageSettings.Margins.Right = 0
        documentodastampare2.DefaultPageSettings.Margins.Left = 0
    End Sub
    Private Sub documentodastampare2_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare2.EndPrint
        ' Counters and page settings go back to their state before the job, so the next print or
        ' preview starts from the first row. The orientation and margin fields are shared with the
        ' other document, so only one job should run at a time.
        numeropagina = 0
        elementi = 0
        progressivo = 0
        documentodastampare2.DefaultPageSettings.Landscape = orizzontale
        documentodastampare2.DefaultPageSettings.Margins.Right = marginedx
        documentodastampare2.DefaultPageSettings.Margins.Left = marginesx
    End Sub
    Private Sub documentodastampare_EndPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles documentodastampare.EndPrint
        numeropagina = 0
        elementi = 0
        progressivo = 0
        documentodastampare.DefaultPageSettings.Margins.Right = marginedx
        documentodastampare.DefaultPageSettings.Margins.Left = marginesx
        documentodastampare.DefaultPageSettings.Margins.Top = marginetop
        documentodastampare.DefaultPageSettings.Margins.Bottom = marginebottom
    End Sub
End Class
