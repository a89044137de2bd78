' Event handlers for a form that shows detail lists behind the count labels. Each double-click on
' a count label (a single click for the extension label) runs the same sequence. It sets a row
' filter on one binding source (bsCors for CQC courses, bsPunti for point recovery, bsguiacc for
' the main list). It binds one of the two grids to that source and picks the columns to show. It
' builds the totals line from the clicked label's own text, brings the GroupDettaglio box to the
' front, calls contaebasta or contaconta, and disables base. A separate button prints
' documentodastampare on the printer the user chooses.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Math
Imports GarbeTo.Module1

Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Click rather than DoubleClick, and unlike the other handlers it parses the label
    ''' text into two separate totals instead of showing it as is.
    ''' </summary>
    Private Sub cqcEt_Click(sender As Object, e As EventArgs) Handles cqcEt.Click

        ' DataView filter syntax on the bound rows: keeps rows whose rich code is EA or EO and
        ' hides the rest.
        bsCors.Filter = "rich = 'EA' or rich = 'EO' "
        ' Two grids share the detail box, so the main grid is hidden and the duplicate-style grid
        ' is shown and bound to the filtered source.
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsCors
        ' The same grid serves several views, so each handler sets the visibility of the columns
        ' it relies on; this view shows the request and course-type columns.
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("elecqcrich").Visible = True
        eleiscrittiDup.Columns("eletipocorso").Visible = True
        ' Each new view starts with the type combo on its first entry and the selection panel
        ' hidden.
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False

        ' sender is typed Object, so .text is resolved by late binding at run time. Example: text
        ' "12-7" splits on the dash into "12" and "7".
        Dim totcorsi = sender.text.ToString
        Dim totcor() As String = totcorsi.Split("-")
        ' The label text must contain a dash with an integer on each side; otherwise indexing
        ' totcor(1) or the integer conversion throws.
        Dim accel As Integer = CType(totcor(0), Integer)
        Dim ordin As Integer = CType(totcor(1), Integer)
        ordin = Replace(ordin, "-", "")

        ' With "12-7" the label reads "TOTALE ISCRIZIONI : CORSO ACCELERATO 12 - CORSO ORDINARIO
        ' 7".
        lTotali.Text = "TOTALE ISCRIZIONI : CORSO ACCELERATO " & accel & " - CORSO ORDINARIO " & ordin

        GroupDettaglio.Text = " Dettaglio Iscrizioni - ESTENSIONE - TUTTI "
        ' BringToFront puts the detail box above any controls it overlaps before it is made
        ' visible.
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        ' contaebasta runs after the box is visible and the grid is bound; base is disabled as the
        ' last step.
        contaebasta()
        base.Enabled = False

    End Sub

    ''' <summary>
    ''' The periodic-training handlers differ only in the tipocqc part of the filter and in the box
    ''' title.
    ''' </summary>
    Private Sub cqcRm_Click(sender As Object, e As EventArgs) Handles cqcRm.DoubleClick
        bsCors.Filter = "rich = 'RR' and tipocqc = 'M' "
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsCors
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        ' Shows eletipcqci here, where the extension view shows elecqcrich.
        eleiscrittiDup.Columns("eletipcqci").Visible = True
        eleiscrittiDup.Columns("eletipocorso").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        ' The label text is copied unparsed into the totals line.
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - FORMAZIONE PERIODICA - MERCI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub cqcRp_Click(sender As Object, e As EventArgs) Handles cqcRp.DoubleClick

        ' Filter matches only tipocqc exactly 'P'.
        bsCors.Filter = "rich = 'RR' and tipocqc = 'P' "
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsCors
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipcqci").Visible = True
        eleiscrittiDup.Columns("eletipocorso").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - FORMAZIONE PERIODICA - PERSONE "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub cqcRmp_Click(sender As Object, e As EventArgs) Handles cqcRmp.DoubleClick

        ' Equality is exact, so rows with tipocqc 'MP' appear only in this view and not in the M
        ' or P views.
        bsCors.Filter = "rich = 'RR' and tipocqc = 'MP' "
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsCors
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipcqci").Visible = True
        eleiscrittiDup.Columns("eletipocorso").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - FORMAZIONE PERIODICA - MERCI e PERSONE "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub cqcRt_Click(sender As Object, e As EventArgs) Handles cqcRt.DoubleClick

        ' No tipocqc condition, so every RR row appears whatever its tipocqc value.
        bsCors.Filter = "rich = 'RR'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsCors
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipcqci").Visible = True
        eleiscrittiDup.Columns("eletipocorso").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - FORMAZIONE PERIODICA - TUTTI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    ''' <summary>
    ''' Point-recovery views use bsPunti and show eletipocorsopunti in place of the CQC columns.
    ''' </summary>
    Private Sub lPuntiA_DoubleClick(sender As Object, e As EventArgs) Handles lPuntiA.DoubleClick

        bsPunti.Filter = "rich = 'A'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI PATENTE - TIPO 'BASE' "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub lPuntiB_Click(sender As Object, e As EventArgs) Handles lPuntiB.DoubleClick

        ' Same steps as the A view, filtered on rich code B.
        bsPunti.Filter = "rich = 'B'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI PATENTE - TIPO 'SUPERIORE' "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False
    End Sub

    Private Sub lPuntit_Click(sender As Object, e As EventArgs) Handles lPuntiT.DoubleClick

        ' Union of the A and B views.
        bsPunti.Filter = "rich = 'A' or rich = 'B'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        PanSelDup.Visible = False
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI PATENTE - TUTTI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub lPunticqcm_Click(sender As Object, e As EventArgs) Handles lPuntiCQCM.DoubleClick

        ' Point-recovery rows with rich code M.
        bsPunti.Filter = "rich = 'M'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI C.Q.C. - TIPO 'MERCI' "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub lPunticqcp_Click(sender As Object, e As EventArgs) Handles lPuntiCQCP.DoubleClick

        ' Point-recovery rows with rich code P.
        bsPunti.Filter = "rich = 'P'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI C.Q.C. - TIPO 'PERSONE' "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub lPunticqct_Click(sender As Object, e As EventArgs) Handles lPuntiCQCT.DoubleClick

        ' Filters on tipocorso rather than rich, so a row is included by its course type whatever
        ' its rich code.
        bsPunti.Filter = "tipocorso = 'M' or tipocorso = 'P'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        PanSelDup.Visible = False
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI C.Q.C. - TUTTI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False
    End Sub

    Private Sub lPuntiK_Click(sender As Object, e As EventArgs) Handles lPuntiK.DoubleClick

        ' Rows with rich code K.
        bsPunti.Filter = "rich = 'K'"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI C.A.P. - TUTTI "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    Private Sub lPuntiscon_Click(sender As Object, e As EventArgs) Handles lPuntiScon.DoubleClick

        ' Matches rows whose rich value is an empty string.
        bsPunti.Filter = "rich = ''"
        eleIscritti.Visible = False
        eleiscrittiDup.Visible = True
        eleiscrittiDup.DataSource = bsPunti
        eleiscrittiDup.Columns("eleduptipo").Visible = False
        eleiscrittiDup.Columns("eleprotocollodup").Visible = False
        eleiscrittiDup.Columns("eletipocorsopunti").Visible = True
        cmbTipoDup.SelectedIndex = 0
        PanSelDup.Visible = False
        lTotali.Text = "TOTALE ISCRIZIONI : " & sender.text
        GroupDettaglio.Text = " Dettaglio Iscrizioni - RECUPERO PUNTI - TIPO 'NON SPECIFICATO' "
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaebasta()
        base.Enabled = False

    End Sub

    ''' <summary>
    ''' Uses the main grid bound to bsguiacc, sets its column order, and calls contaconta instead of
    ''' contaebasta.
    ''' </summary>
    Private Sub lTguiacc_DoubleClick(sender As Object, e As EventArgs) Handles lTguiacc.DoubleClick

        eleIscritti.Visible = True
        eleiscrittiDup.Visible = False
        eleIscritti.DataSource = bsguiacc
        ' DisplayIndex sets the on-screen column order from 0 upward, independent of the order of
        ' the grid's column collection.
        eleIscritti.Columns("ncol").DisplayIndex = 0
        eleIscritti.Columns("eleCodaut").DisplayIndex = 1
        eleIscritti.Columns("eleCognome").DisplayIndex = 2
        eleIscritti.Columns("eleNome").DisplayIndex = 3
        eleIscritti.Columns("eleTipoIscrizione").DisplayIndex = 4
        eleIscritti.Columns("elenregistro").DisplayIndex = 5
        eleIscritti.Columns("eleDataRegis").DisplayIndex = 6
        eleIscritti.Columns("eleprotocollo").DisplayIndex = 7
        eleIscritti.Columns("protoaggiuntivi").DisplayIndex = 8

        ' Example: text "25 (3)" splits on "(" into "25 " and "3)". Text with no "(" gives a
        ' single element, and tcag stays empty.
        Dim totcorsi = sender.text.ToString
        Dim totcor() As String = totcorsi.Split("(")
        Dim tcor = ""
        Dim tcag = ""
        If totcor.Count > 0 Then
            tcor = totcor(0)
        End If
        If totcor.Count > 1 Then
            tcag = totcor(1)
        End If
        ' Strips the brackets, so "3)" becomes "3".
        tcag = Replace(tcag, "(", "")
        tcag = Replace(tcag, ")", "")

        lTotali.Text = "TOTALE ISCRIZIONI " & tcor
        ' The extra-statements sentence is appended only when the label text carried a bracketed
        ' count, giving "TOTALE ISCRIZIONI 25 , DI CUI 3 SONO ...".
        If tcag <> "" Then
            lTotali.Text = lTotali.Text & ", DI CUI " & tcag & " SONO EMISSIONI DI STATINI AGGIUNTIVI, EVIDENZIATI IN GIALLO NELL'ELENCO SOPRA "
        End If

        ' The box title comes from the label's Tag, also late-bound, rather than from a fixed
        ' string.
        GroupDettaglio.Text = " Dettaglio Iscrizioni - " & sender.tag
        GroupDettaglio.BringToFront()
        GroupDettaglio.Visible = True
        contaconta()
        base.Enabled = False
    End Sub

    ''' <summary>
    ''' Prints only if the user confirms the print dialog, using the printer settings chosen there.
    ''' </summary>
    Private Sub btnStampa_Click(sender As Object, e As EventArgs) Handles btnStampa.Click

        If finestrastampa.ShowDialog() = DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            ' StandardPrintController prints without the page-progress dialog that the default
            ' print controller shows; Print then raises the document's PrintPage events.
            documentodastampare.PrintController = New StandardPrintController
            finestrastampa.Document.Print()
        End If

    End Sub

End Class
