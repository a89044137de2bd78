' Windows form that lists a candidate's deposits and prints a commercial receipt for the selected
' one. On load it fills the cause, VAT, payment and school combos, writes the four HTML templates
' into the rich text boxes, and loads the deposits grid. Selecting a grid row copies its amount,
' cause, note, number and date into the receipt fields. The PDF button fills the template
' placeholders with the school's data from frmmenu.dAutoscuole and with those fields, joins the
' parts and opens wb1's print dialog. cmbIva and cmbIvacod are read by the same index, and each
' codautos item sits one position after its school row because of a leading placeholder item.
Partial Public Class acconti
    Inherits System.Windows.Forms.Form

    Friend WithEvents lcodaut As System.Windows.Forms.Label
    Friend WithEvents lpatente As System.Windows.Forms.Label
    Friend WithEvents ldatareg As System.Windows.Forms.Label
    Friend WithEvents foto As System.Windows.Forms.PictureBox
    Friend WithEvents lnome As System.Windows.Forms.Label
    Friend WithEvents lcognome As System.Windows.Forms.Label
    Friend WithEvents ltipoiscr As System.Windows.Forms.Label
    Friend WithEvents timpo As System.Windows.Forms.TextBox
    Friend WithEvents cmbCausali As System.Windows.Forms.ComboBox
    Friend WithEvents cmbIva As System.Windows.Forms.ComboBox
    Friend WithEvents txtFree As GarbeTo.MyTextBox
    Friend WithEvents cmbPagam As System.Windows.Forms.ComboBox
    Friend WithEvents txtIdade As System.Windows.Forms.TextBox
    Friend WithEvents txtDataade As System.Windows.Forms.TextBox
    Friend WithEvents txtdatarif As System.Windows.Forms.TextBox
    Friend WithEvents txtriferim As System.Windows.Forms.TextBox
    Friend WithEvents cmbIvacod As System.Windows.Forms.ComboBox
    Friend WithEvents rtTesta As System.Windows.Forms.RichTextBox
    Friend WithEvents rtFinale As System.Windows.Forms.RichTextBox
    Friend WithEvents rtBody As System.Windows.Forms.RichTextBox
    Friend WithEvents rtEsenzione As System.Windows.Forms.RichTextBox
    Friend WithEvents wb1 As WebBrowserStampa
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holding "ANNULLO" switches BtnPdf_Click to the cancellation heading with reference number
    ''' and date.
    ''' </summary>
    Friend WithEvents txttiposco As System.Windows.Forms.TextBox

    <Obsolete()>
    Private Sub BtnPdf_Click(sender As Object, e As EventArgs) Handles BtnPdf.Click

        Me.wb1.Navigate("about:blank")
        System.Windows.Forms.Application.DoEvents()        'Se no viene visualizzato il doc precedente
        Dim denominaz As String = ""
        Dim indirizzo As String = ""
        Dim capcittaprov As String = ""
        Dim tel As String = ""
        Dim emailaut As String = ""
        Dim pivaaut As String = ""

        ' Item 0 of codautos is the "** SELEZIONARE **" placeholder, so combo item i+1 matches row
        ' i of dAutoscuole.
        denominaz = frmmenu.dAutoscuole.Item("denom", codautos.SelectedIndex - 1).Value.ToString()
        ' The parts are joined with &nbsp; so the browser keeps each header line unbroken.
        indirizzo = frmmenu.dAutoscuole.Item("toponimo", codautos.SelectedIndex - 1).Value.ToString() + "&nbsp;" +
            frmmenu.dAutoscuole.Item("indi", codautos.SelectedIndex - 1).Value.ToString() + "&nbsp;" +
            frmmenu.dAutoscuole.Item("ncivico", codautos.SelectedIndex - 1).Value.ToString()
        capcittaprov = frmmenu.dAutoscuole.Item("cap", codautos.SelectedIndex - 1).Value.ToString() + "&nbsp;" +
            frmmenu.dAutoscuole.Item("citta", codautos.SelectedIndex - 1).Value.ToString() + "&nbsp;(" +
            frmmenu.dAutoscuole.Item("prov", codautos.SelectedIndex - 1).Value.ToString() + ")"
        If Not frmmenu.dAutoscuole.Item("tel", codautos.SelectedIndex - 1).Value.ToString() = "" Then
            tel = "tel.&nbsp;" + frmmenu.dAutoscuole.Item("tel", codautos.SelectedIndex - 1).Value.ToString()
        End If
        emailaut = frmmenu.dAutoscuole.Item("email", codautos.SelectedIndex - 1).Value.ToString()
        pivaaut = "P.I.  " + frmmenu.dAutoscuole.Item("iva", codautos.SelectedIndex - 1).Value.ToString()

        Dim tmpText As String
        tmpText = rtTesta.Text
        ' For a cancellation, the sale wording is replaced and the reference is filled with the
        ' first ten characters of txtdatarif. Both markers are then deleted, leaving their content
        ' visible.
        If Me.txttiposco.Text = "ANNULLO" Then
            tmpText = tmpText.Replace("di&nbsp;vendita&nbsp;o&nbsp;prestazione", "emesso&nbsp;per&nbsp;ANNULLAMENTO")
            tmpText = tmpText.Replace("xxxnumeroedatariferimentoxxx", "N.&nbsp;" + Me.txtriferim.Text + "&nbsp;del&nbsp;" + Me.txtdatarif.Text.Substring(0, 10))
            tmpText = tmpText.Replace("annullamentoscontrino", "")
            tmpText = tmpText.Replace("fineannullamento", "")
        Else
            ' InStr is 1-based and returns the position of each marker's first character. Both
            ' markers must be present, with the start marker first.
            Dim posizioneAnnullamento As Integer = InStr(tmpText, "annullamentoscontrino")
            Dim posizioneFineAnnullamento As Integer = InStr(tmpText, "fineannullamento")
            ' Cuts from the start marker through the end marker. With the start marker at InStr
            ' 10, Substring(0, 9) keeps the first nine characters. Adding the 16-character length
            ' of "fineannullamento" to its InStr position skips one character past it.
            tmpText = tmpText.Substring(0, posizioneAnnullamento - 1) + tmpText.Substring(posizioneFineAnnullamento + 16)
            tmpText = tmpText.Replace("fineannullamento", "")
            tmpText = tmpText.Replace("annullamentoscontrino", "")
        End If
        tmpText = tmpText.Replace("xxdenominazionexx", denominaz)
        tmpText = tmpText.Replace("xxindirizzoxx", indirizzo)
        tmpText = tmpText.Replace("xxcapcittaprovxx", capcittaprov)
        If Not tel = "" Then
            tmpText = tmpText.Replace("xxtelefonoxx", tel)
        Else
            ' With no phone number, the placeholder and the hyphen after it are removed, so the
            ' line starts with the email.
            tmpText = tmpText.Replace("xxtelefonoxx-", "")
        End If
        tmpText = tmpText.Replace("xxindirizzoemailxx", emailaut)
        tmpText = tmpText.Replace("xxpartitaivaxx", pivaaut)


        Dim Desc As String = ""
        ' The free-description cause takes its text from txtFree. Every other cause prints the
        ' combo text itself.
        If Me.cmbCausali.SelectedItem = "DESCRIZIONE LIBERA" Then
            Desc = txtFree.Text.Trim
        Else
            Desc = cmbCausali.SelectedItem
        End If
        Dim descLimited As String = cassa.WrapTextEmail(Desc, 20)

        Dim tmpDettText As String
        tmpDettText = rtBody.Text
        Dim prefissoIVA As String = ""
        ' Only the euro sign and spaces are removed. The rest of the text is passed to CDbl and
        ' into every amount placeholder unchanged.
        Dim importo As String = Me.timpo.Text.Replace("€", "").Replace(" ", "")
        Dim dataite As String = Me.txtDataade.Text
        Dim Ivav As Double = 0.0
        Dim Ivav2 As Double = 0.0
        Dim esenzione As String = ""

        ' A numeric rate code selects the VAT path. The non-numeric "N4 ..." code selects the
        ' exemption path, which leaves Ivav2 at 0, so "di cui IVA" prints 0.
        If IsNumeric(Me.cmbIvacod.Items(Me.cmbIva.SelectedIndex)) Then
            prefissoIVA = cmbIva.SelectedItem.ToString.Substring(0, 3).Trim
            ' The gross amount is divided by 1 + rate, and the rounded net is subtracted from it.
            ' For 122 at 22%, 122 / 1.22 = 100.00 and the VAT is 22. For 100, the net 81.967
            ' rounds to 81.97 and the VAT is 18.03.
            Ivav = CDbl(Me.cmbIvacod.Items(Me.cmbIva.SelectedIndex)) / 100
            Ivav = Ivav + 1
            ' This uses the stripped importo text, converted to a number.
            Ivav2 = CDbl(importo) / Ivav
            Ivav2 = Math.Round(Ivav2, 2, MidpointRounding.AwayFromZero)
            Ivav2 = CDbl(importo) - Ivav2
        Else
            prefissoIVA = Me.cmbIvacod.Items(Me.cmbIva.SelectedIndex).ToString.Substring(0, 3)
            esenzione = rtEsenzione.Text
            esenzione = esenzione.Replace("xxesenzionexx", Me.cmbIvacod.Items(Me.cmbIva.SelectedIndex).ToString.Substring(0, 3) + " = " + Me.cmbIvacod.Items(Me.cmbIva.SelectedIndex).ToString.Substring(3))

        End If

        tmpDettText = tmpDettText.Replace("xxdettagliosingoloxx", descLimited)
        tmpDettText = tmpDettText.Replace("xxivaxx", prefissoIVA)
        tmpDettText = tmpDettText.Replace("xximportodettaglioxx", importo)
        ' A deposit is always printed as a single item of quantity 1 at the full amount.
        tmpDettText = tmpDettText.Replace("xxqtaxx-xximportosingoloxx", "qta 1 - prz " + importo)
        tmpDettText = tmpDettText.Replace("xximportodettaglioxx", importo)
        tmpDettText = tmpDettText.Replace("xxtotalecomplessivoxx", importo)
        ' The Double is converted implicitly to text, so the decimal separator follows the current
        ' culture.
        tmpDettText = tmpDettText.Replace("xximportoivaxx", Ivav2)

        tmpDettText = tmpDettText.Replace("xxpagamentoxx", CStr(cmbPagam.SelectedItem))
        tmpDettText = tmpDettText.Replace("xximportopagamentoxx", importo)
        tmpDettText = tmpDettText.Replace("xximportopagatoxx", importo)

        Dim tmpcda As String
        tmpcda = Me.rtFinale.Text

        tmpcda = tmpcda.Replace("xxdataoraxx", dataite)
        tmpcda = tmpcda.Replace("xxnumerodocumentoxx", Me.txtIdade.Text)
        tmpcda = tmpcda.Replace("xximportopagatoxx", importo)

        Dim tmpTextFull As String
        ' The parts must be joined in this order. The head opens html, body, center and table, the
        ' body rows close the table, the exemption paragraph is empty on the VAT path, and the
        ' final part closes body and html.
        tmpTextFull = tmpText + tmpDettText + esenzione + tmpcda
        ' The lottery tax-code placeholder is always blanked.
        tmpTextFull = tmpTextFull.Replace("xxxcodicefiscalelotteriaxxx", "")

        Me.wb1.DocumentText = tmpTextFull

        ' Lets the browser load DocumentText before the print dialog opens.
        Application.DoEvents()        'Se no viene visualizzato il doc precedente
        Me.wb1.ShowPrintDialog()


    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        'riapri la form newschecont
        newschecont.lcognome.Text = lcognome.Text.Trim + " " + lnome.Text.Trim
        newschecont.lcodaut.Text = Me.lcodaut.Text
        newschecont.ldatareg.Text = Me.ldatareg.Text
        newschecont.ltipoiscr.Text = Me.ltipoiscr.Text
        newschecont.lpatente.Text = Me.lpatente.Text
        newschecont.foto.Image = foto.Image
        newschecont.ShowDialog()
    End Sub
    ''' <summary>
    ''' Deposits of the candidate codicecandidatoricerca; the caller fills the header labels. The
    ''' receipt of the chosen deposit is printed from the HTML templates rtTesta, rtBody,
    ''' rtEsenzione and rtFinale with the school of codautos.
    ''' </summary>
    Private Sub acconti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' An exception from construction is ignored and wb1 keeps its previous value.
            wb1 = New WebBrowserStampa
        Catch
        End Try
        ' The cause index matches the CAUSALE value that eleAcconti_SelectionChanged uses as
        ' SelectedIndex.
        cmbCausali.Items.AddRange(firstAcco.causali)
        ' These two lists are parallel: index i of cmbIva is looked up as index i of cmbIvacod in
        ' BtnPdf_Click.
        cmbIva.Items.AddRange({"22 - ALIQUOTA 22%", "N4 - ESENTE ART. 10"})
        cmbIvacod.Items.AddRange({"22", "N4 ESENTE ART.10 DPR 633/72"})
        cmbIva.SelectedIndex = 0
        cmbPagam.Items.AddRange({"CONTANTI", "ELETTRONICO"})
        cmbPagam.SelectedIndex = 0
        codautos.Items.Add("** SELEZIONARE **")
        For i As Integer = 0 To frmmenu.dAutoscuole.Rows.Count - 1
            codautos.Items.Add(frmmenu.dAutoscuole("codaut", i).Value.ToString)
        Next
        ' Preselects the school shown in lcodaut. If it is absent, a lone school (Count = 2 with
        ' the placeholder) is chosen, otherwise the placeholder.
        codautos.SelectedItem = lcodaut.Text
        If codautos.SelectedIndex < 0 Then codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        ' BtnPdf_Click drops the character after the end marker "fineannullamento": a space stands there.
        rtTesta.Text = "<html><body style='font-family:monospace'><center><b>xxdenominazionexx</b><br>xxindirizzoxx<br>xxcapcittaprovxx<br>xxtelefonoxx-xxindirizzoemailxx<br>xxpartitaivaxx<br><br>" &
            "DOCUMENTO&nbsp;COMMERCIALE<br>di&nbsp;vendita&nbsp;o&nbsp;prestazione<br>annullamentoscontrinoxxxnumeroedatariferimentoxxx<br>fineannullamento </center><table width='100%'>"
        rtBody.Text = "<tr><td>xxdettagliosingoloxx</td><td>xxivaxx</td><td align=right>xximportodettaglioxx</td></tr><tr><td colspan=3>xxqtaxx-xximportosingoloxx</td></tr>" &
            "<tr><td colspan=2><b>TOTALE COMPLESSIVO</b></td><td align=right><b>xxtotalecomplessivoxx</b></td></tr><tr><td colspan=2>di cui IVA</td><td align=right>xximportoivaxx</td></tr>" &
            "<tr><td colspan=2>Pagamento xxpagamentoxx</td><td align=right>xximportopagamentoxx</td></tr><tr><td colspan=2>Importo pagato</td><td align=right>xximportopagatoxx</td></tr></table>"
        rtEsenzione.Text = "<p>xxesenzionexx</p>"
        ' xxxcodicefiscalelotteriaxxx is blanked in BtnPdf_Click.
        rtFinale.Text = "<center>xxdataoraxx<br>DOCUMENTO N.&nbsp;xxnumerodocumentoxx<br>xxxcodicefiscalelotteriaxxx</center></body></html>"
        caricaacconti()
    End Sub

    Friend Sub caricaacconti()
        Try
            ' The left join keeps deposits that have no note, with an empty NOTA. Rows are ordered
            ' by date, with ties broken by deposit id.
            eleAcconti.DataSource = tabellacandidato("select contab.idacconto as N, contab.data_acconto as DATA, contab.acconto as IMPORTO, contab.idcausale as CAUSALE, " &
                "notecontab.txtnotaC as NOTA from contab left join notecontab on notecontab.acc_idacconto = contab.idacconto " &
                "where contab.iscritti_cod_ana = @cod order by contab.data_acconto, contab.idacconto", codicecandidatoricerca)
            ' CAUSALE is hidden in the grid but still read when a row is selected.
            eleAcconti.Columns("CAUSALE").Visible = False
        Catch ex As Exception
            ' Load errors are shown in the msgeca dialog and the grid keeps its previous data
            ' source.
            msgeca.avviso.Text = "Errore caricamento acconti :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    ''' <summary>The chosen deposit fills the receipt fields (amount, cause, number and date).</summary>
    Private Sub eleAcconti_SelectionChanged(sender As Object, e As EventArgs) Handles eleAcconti.SelectionChanged
        If eleAcconti.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = eleAcconti.CurrentRow.Index
        timpo.Text = eleAcconti("IMPORTO", r).Value.ToString
        ' Val turns an empty or non-numeric cell into 0. An out-of-range value leaves the cause
        ' combo unchanged.
        Dim causale As Integer = CInt(Val(eleAcconti("CAUSALE", r).Value.ToString))
        If causale >= 0 AndAlso causale < cmbCausali.Items.Count Then cmbCausali.SelectedIndex = causale
        txtFree.Text = eleAcconti("NOTA", r).Value.ToString
        txtIdade.Text = eleAcconti("N", r).Value.ToString
        ' The date formatted as dd/MM/yyyy here becomes the date/time line of the printed receipt.
        txtDataade.Text = Format(eleAcconti("DATA", r).Value, "dd/MM/yyyy")
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Opens the deposit entry form modally with this form as owner, then reloads the grid so a
        ' new deposit appears.
        firstAcco.ShowDialog(Me)
        caricaacconti()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub acconti_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed on close, so a fresh instance is needed to reopen it.
        Dispose()
    End Sub
End Class
