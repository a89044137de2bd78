' Keeps the exam-request form's licence-category checkboxes, summary text boxes and annotation
' combos consistent, and gates the request's transmission. checkpatente ticks the requested
' category among the matrPatR boxes and adds the E-type extras implied by the CBp boxes, then
' calls RIEMPICAMPI, which turns the ticked boxes into comma lists. matrPatR, matrPatP and
' matrPatE are read with one shared index, and matrANN holds each row's annotation combos, whose
' Tag gives the row number used by the duplicate check. The cambio combo writes or clears
' annotation code 78 in the requested category's row, and transmission passes the old protocol
' code through the Loldcodprot label.
Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AbiRich and abiPoss receive, at the end of RIEMPICAMPI, copies of the requested list and of
    ''' the CBp-box list.
    ''' </summary>
    Public WithEvents AbiRich As MyTextBox
    Public WithEvents abiPoss As MyTextBox
    ''' <summary>
    ''' Index 0 or the item MECCANICO clears annotation 78 in the requested row; any other choice
    ''' adds it (see cambio_SelectedIndexChanged).
    ''' </summary>
    Public WithEvents cambio As ComboBox
    ''' <summary>
    ''' Its selection is compared sometimes trimmed and sometimes raw, so a raw comparison such as
    ''' "C " matches only an item stored with that trailing space.
    ''' </summary>
    Public WithEvents patrich As ComboBox
    ''' <summary>
    ''' Enabled only in the A-category cases of patrich_SelectedIndexChanged, and reset to index 0
    ''' whenever it is disabled.
    ''' </summary>
    Public WithEvents cbEsaA As ComboBox

#Region "ControlloCheck"


    ''' <summary>
    ''' Rebuilds the requested-category ticks from the patrich selection, derives E-type extras from
    ''' the CBp boxes, then refreshes the text summaries.
    ''' </summary>
    Public Function checkpatente()
        ' Clears extras added by an earlier call, so changing the category does not leave stale
        ' ticks.
        CBrBE.Checked = False
        CBrC1E.Checked = False
        CBrD1E.Checked = False
        CBrCE.Checked = False
        CBrDE.Checked = False

        ' Ticks the box whose name after its first three characters equals the trimmed selection
        ' (a box named with a three-character prefix plus C1E for C1E) and unticks every other
        ' box.
        For intCount As Integer = 0 To matrPatR.Count - 1
            If matrPatR(intCount).Name.Substring(3) = patrich.SelectedItem.ToString.Trim Then
                matrPatR(intCount).Checked = True
            Else
                matrPatR(intCount).Checked = False
            End If
        Next
        If (InStr(patrich.SelectedItem, "E") Or patrich.SelectedItem = "KA" Or patrich.SelectedItem = "KB") Then
            If InStr(patrich.SelectedItem, "E") Then
                If patrich.SelectedItem = "BE" Then
                    If CBpB.Checked Then
                        If CBpBE.Checked Then

                        End If
                    End If
                End If
                ' C1E adds D1E and BE when C1 is ticked without C1E and, respectively, D1 is
                ' ticked without D1E or B is ticked without BE.
                If patrich.SelectedItem = "C1E" Then
                    If CBpC1.Checked Then
                        If Not CBpC1E.Checked Then
                            If CBpD1.Checked Then
                                If Not CBpD1E.Checked Then
                                    CBrD1E.Checked = True
                                End If
                            End If
                            If CBpB.Checked Then
                                If Not CBpBE.Checked Then
                                    CBrBE.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
                ' D1E adds only BE, and only when D1 is ticked without D1E and B is ticked without
                ' BE.
                If patrich.SelectedItem = "D1E" Then
                    If CBpD1.Checked Then
                        If Not CBpD1E.Checked Then
                            If CBpB.Checked Then
                                If Not CBpBE.Checked Then
                                    CBrBE.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
                ' Example: CE requested with C, B and D ticked and CE, BE, DE unticked gives CBrBE
                ' and CBrDE ticked, while CBrC1E and CBrD1E stay clear.
                If patrich.SelectedItem = "CE" Then
                    If CBpC.Checked Then
                        If Not CBpCE.Checked Then
                            If CBpB.Checked Then
                                If Not CBpBE.Checked Then
                                    CBrBE.Checked = True
                                End If
                            End If
                            If CBpC1.Checked Then
                                If Not CBpC1E.Checked Then
                                    CBrC1E.Checked = True
                                End If
                            End If

                            If CBpD1.Checked Then
                                If Not CBpD1E.Checked Then
                                    CBrD1E.Checked = True
                                End If
                            End If
                            If CBpD.Checked Then
                                If Not CBpDE.Checked Then
                                    CBrDE.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
                ' DE adds BE and D1E under the same held-without-E rule, gated on D ticked without
                ' DE.
                If patrich.SelectedItem = "DE" Then
                    If CBpD.Checked Then
                        If Not CBpDE.Checked Then
                            If CBpB.Checked Then
                                If Not CBpBE.Checked Then
                                    CBrBE.Checked = True
                                End If
                            End If
                            If CBpD1.Checked Then
                                If Not CBpD1E.Checked Then
                                    CBrD1E.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' With DE ticked, requesting "C " ticks CE as an extra and unticks CBpCE; the D/CE, C1/D1E
        ' and D1/C1E pairs below mirror this.
        If patrich.SelectedItem = "C " And CBpDE.Checked Then
            CBrCE.Checked = True
            CBpCE.Checked = False
        End If

        If patrich.SelectedItem = "D " And CBpCE.Checked Then
            CBrDE.Checked = True
            CBpDE.Checked = False

        End If
        If patrich.SelectedItem = "C1" And CBpD1E.Checked Then
            CBrC1E.Checked = True
            CBpC1E.Checked = False

        End If
        If patrich.SelectedItem = "D1" And CBpC1E.Checked Then
            CBrD1E.Checked = True
            CBpD1E.Checked = False
        End If
        ' Summaries are built from the final tick state; the True result is constant.
        RIEMPICAMPI()
        Return True
    End Function
    ''' <summary>
    ''' Reads matrPatP and matrPatE at matrPatR's indexes, so both must be at least as long. Names
    ''' lose their first three characters and follow array order; the requested list is joined with
    ''' "," and the others with ", ", so C then BE gives "C,BE" in tPatrich but "C, BE" in tPatPoss.
    ''' </summary>
    Private Sub RIEMPICAMPI()
        ' Cleared first because the loop appends, and an empty box is how the first name is
        ' detected.
        tPatrich.Text = ""
        tPatPoss.Text = ""
        tPatEli.Text = ""
        For intCount As Integer = 0 To matrPatR.Count - 1
            If matrPatR(intCount).Checked Then
                If Trim(tPatrich.Text) = "" Then
                    tPatrich.Text = matrPatR(intCount).Name.Substring(3)
                Else
                    tPatrich.Text = tPatrich.Text & "," & matrPatR(intCount).Name.Substring(3)
                End If
            End If
            If matrPatP(intCount).Checked Then
                If Trim(tPatPoss.Text) = "" Then
                    tPatPoss.Text = matrPatP(intCount).Name.Substring(3)
                Else
                    tPatPoss.Text = tPatPoss.Text & ", " & matrPatP(intCount).Name.Substring(3)
                End If
            End If
            If matrPatE(intCount).Checked Then
                If Trim(tPatEli.Text) = "" Then
                    tPatEli.Text = matrPatE(intCount).Name.Substring(3)
                Else
                    tPatEli.Text = tPatEli.Text & ", " & matrPatE(intCount).Name.Substring(3)

                End If
            End If
        Next
        ' The Abi boxes are filled only after all three lists are complete.
        AbiRich.Text = tPatrich.Text
        abiPoss.Text = tPatPoss.Text
        AbiElim.Text = tPatEli.Text
    End Sub
#End Region

    ''' <summary>
    ''' Highlights the focused input in yellow; late-bound sender.backcolor works for any listed
    ''' control that has a BackColor property.
    ''' </summary>
    Private Sub patrich_gotfocus(sender As Object, e As EventArgs) Handles SESSO.GotFocus, STAEST.GotFocus, TIPPAG.GotFocus, PROVN.GotFocus, PROVR.GotFocus, codautos.GotFocus, statorichiesta.GotFocus, PRESTEC1.GotFocus, PRESTEC2.GotFocus, PRESTEC3.GotFocus, PRESTEC4.GotFocus, PRESTEC5.GotFocus, PRESTEC6.GotFocus, PRESTEC7.GotFocus, PRESTEC8.GotFocus, CodCan.GotFocus, PROTOCO.GotFocus
        sender.backcolor = Color.Yellow
    End Sub

    ''' <summary>
    ''' Restores white on leaving; this list also covers cmCodautos, which has no GotFocus entry
    ''' here.
    ''' </summary>
    Private Sub patrich_LOSTFocus(sender As Object, e As EventArgs) Handles SESSO.LostFocus, STAEST.LostFocus, TIPPAG.LostFocus, PROVN.LostFocus, PROVR.LostFocus, codautos.LostFocus, statorichiesta.LostFocus, PRESTEC1.LostFocus, PRESTEC2.LostFocus, PRESTEC3.LostFocus, PRESTEC4.LostFocus, PRESTEC5.LostFocus, PRESTEC6.LostFocus, PRESTEC7.LostFocus, PRESTEC8.LostFocus, cmCodautos.LostFocus, CodCan.LostFocus, PROTOCO.LostFocus
        sender.backcolor = Color.White
    End Sub

    ''' <summary>
    ''' Decides whether the A-category exam controls are usable for the current requested category.
    ''' </summary>
    Private Sub patrich_SelectedIndexChanged(sender As Object, e As EventArgs) Handles patrich.SelectedIndexChanged
        ' Enabled cases: A2 requested with A1 ticked, A (trimmed) requested with A2 ticked, or the
        ' first item selected with any of A1, A2 or A ticked. Every other case disables the three
        ' controls and returns cbEsaA to its first item.
        If (patrich.SelectedItem = "A2" And CBpA1.Checked) _
        Or (patrich.SelectedItem.ToString.Trim() = "A" And CBpA2.Checked) _
        Or (patrich.SelectedIndex = 0 And (CBpA1.Checked Or CBpA2.Checked Or CBpA.Checked)) Then
            cbEsaA.Enabled = True
            btnAggRich.Enabled = True
            btnLezione.Enabled = True
        Else
            cbEsaA.Enabled = False
            cbEsaA.SelectedIndex = 0
            btnAggRich.Enabled = False
            btnLezione.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Keeps annotation 78 in the requested category's row in step with the cambio choice.
    ''' </summary>
    Private Sub cambio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cambio.SelectedIndexChanged
        ' Set on every change, even when no matching row is found.
        domanda = True
        Dim vielim As Boolean = False
        ' 99 is the not-found value; the loop compares each box name from its fourth character,
        ' upper-cased, with the trimmed patrich text.
        Dim idx As Integer = 99
        For intCount As Integer = 0 To matrPatR.Count() - 1
            If UCase(Trim(Mid(matrPatR(intCount).Name, 4))) = Trim(patrich.Text) Then
                vielim = True
                idx = intCount
                Exit For
            End If
        Next
        If vielim And Not idx = 99 Then
            ' Index 0 or MECCANICO removes every 78 in the row by resetting those combos to their
            ' first item.
            If cambio.SelectedIndex = 0 Or cambio.SelectedItem = "MECCANICO" Then
                ''Annullare '78'
                For intCount As Integer = 0 To matrANN(idx).Count - 1
                    If matrANN(idx)(intCount).SelectedItem = "78" Then
                        matrANN(idx)(intCount).SelectedIndex = 0
                    End If
                Next
            Else
                ' Otherwise 78 is added once: skipped if it is already present, else placed in the
                ' first combo still at index 0.
                Dim p As Boolean = False
                For intCount As Integer = 0 To matrANN(idx).Count - 1
                    If matrANN(idx)(intCount).SelectedItem = "78" Then
                        p = True
                        Exit For
                    End If
                Next
                If Not p Then
                    For intCount As Integer = 0 To matrANN(idx).Count - 1
                        If matrANN(idx)(intCount).SelectedIndex = 0 Then
                            matrANN(idx)(intCount).SelectedItem = "78"
                            p = True
                            Exit For
                        End If
                    Next
                    ' With no free combo, resetting cambio to 0 raises this handler again, which
                    ' takes the removal branch; since the row has no 78, that changes nothing.
                    If Not p Then
                        MsgBox("Attenzione risultano impostate già 5 annotazioni e non possibile impostare il codice '78 per il cambio automatico.")
                        cambio.SelectedIndex = 0
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each annotation combo's Tag is its row index into matrANN, and the loop rejects an item
    ''' another combo in that row already shows. Combos at index 0 are exempt, so several can stay
    ''' blank.
    ''' </summary>
    Private Sub ann1AM_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ann1AM.Validating, ann2AM.Validating, ann3AM.Validating, ann4AM.Validating, ann5AM.Validating, ann1A.Validating, ann2A.Validating, ann3A.Validating, ann4A.Validating, ann5A.Validating, ann1A1.Validating, ann2A1.Validating, ann3A1.Validating, ann4A1.Validating, ann5A1.Validating, ann1A2.Validating, ann2A2.Validating, ann3A2.Validating, ann4A2.Validating, ann5A2.Validating, ann1B.Validating, ann2B.Validating, ann3B.Validating, ann4B.Validating, ann5B.Validating, ann1B1.Validating, ann2B1.Validating, ann3B1.Validating, ann4B1.Validating, ann5B1.Validating, ann1BE.Validating, ann2BE.Validating, ann3BE.Validating, ann4BE.Validating, ann5BE.Validating, ann1C.Validating, ann2C.Validating, ann3C.Validating, ann4C.Validating, ann5C.Validating, ann1C1.Validating, ann2C1.Validating, ann3C1.Validating, ann4C1.Validating, ann5C1.Validating, ann1CE.Validating, ann2CE.Validating, ann3CE.Validating, ann4CE.Validating, ann5CE.Validating, ann1C1E.Validating, ann2C1E.Validating, ann3C1E.Validating, ann4C1E.Validating, ann5C1E.Validating, ann1D.Validating, ann2D.Validating, ann3D.Validating, ann4D.Validating, ann5D.Validating, ann1D1.Validating, ann2D1.Validating, ann3D1.Validating, ann4D1.Validating, ann5D1.Validating, ann1DE.Validating, ann2DE.Validating, ann3DE.Validating, ann4DE.Validating, ann5DE.Validating, ann1D1E.Validating, ann2D1E.Validating, ann3D1E.Validating, ann4D1E.Validating, ann5D1E.Validating
        For I As Integer = 0 To matrANN(sender.tag).Count - 1
            If matrANN(sender.tag)(I).SelectedIndex > 0 AndAlso (matrANN(sender.tag)(I).Name <> sender.name And matrANN(sender.tag)(I).SelectedItem = sender.selecteditem) Then
                If Abilitaz.Visible Then MsgBox("Attenzione l'annotazione scelta è stata già selezionata.")
                ' Cancelling keeps focus on the combo and the dropdown opens for a new choice; the
                ' message appears only while Abilitaz is visible, but the cancel happens
                ' regardless.
                e.Cancel = True
                sender.DroppedDown = True
                Exit Sub
            End If
        Next
    End Sub
    Private Sub ann1AM_lOSTFOCUS(sender As Object, e As EventArgs) Handles ann1AM.LostFocus, ann2AM.LostFocus, ann3AM.LostFocus, ann4AM.LostFocus, ann5AM.LostFocus, ann1A.LostFocus, ann2A.LostFocus, ann3A.LostFocus, ann4A.LostFocus, ann5A.LostFocus, ann1A1.LostFocus, ann2A1.LostFocus, ann3A1.LostFocus, ann4A1.LostFocus, ann5A1.LostFocus, ann1A2.LostFocus, ann2A2.LostFocus, ann3A2.LostFocus, ann4A2.LostFocus, ann5A2.LostFocus, ann1B.LostFocus, ann2B.LostFocus, ann3B.LostFocus, ann4B.LostFocus, ann5B.LostFocus, ann1B1.LostFocus, ann2B1.LostFocus, ann3B1.LostFocus, ann4B1.LostFocus, ann5B1.LostFocus, ann1BE.LostFocus, ann2BE.LostFocus, ann3BE.LostFocus, ann4BE.LostFocus, ann5BE.LostFocus, ann1C.LostFocus, ann2C.LostFocus, ann3C.LostFocus, ann4C.LostFocus, ann5C.LostFocus, ann1C1.LostFocus, ann2C1.LostFocus, ann3C1.LostFocus, ann4C1.LostFocus, ann5C1.LostFocus, ann1CE.LostFocus, ann2CE.LostFocus, ann3CE.LostFocus, ann4CE.LostFocus, ann5CE.LostFocus, ann1C1E.LostFocus, ann2C1E.LostFocus, ann3C1E.LostFocus, ann4C1E.LostFocus, ann5C1E.LostFocus, ann1D.LostFocus, ann2D.LostFocus, ann3D.LostFocus, ann4D.LostFocus, ann5D.LostFocus, ann1D1.LostFocus, ann2D1.LostFocus, ann3D1.LostFocus, ann4D1.LostFocus, ann5D1.LostFocus, ann1DE.LostFocus, ann2DE.LostFocus, ann3DE.LostFocus, ann4DE.LostFocus, ann5DE.LostFocus, ann1D1E.LostFocus, ann2D1E.LostFocus, ann3D1E.LostFocus, ann4D1E.LostFocus, ann5D1E.LostFocus
    End Sub
    ''' <summary>
    ''' KA and KB requests are stopped before any field checks; then codautos and TIPOISCR must both
    ''' be past index 0.
    ''' </summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        If patrich.SelectedItem = "KA" Or patrich.SelectedItem = "KB" Then
            msgeca.avviso.Text = "Attenzione, per le richieste di tipo 'KA' e 'KB', il C.E.D. di motorizzazione non ha creato i relativi servizi di invio telematico. Le richieste vanno consegnate direttamente in ufficio."
            msgeca.ShowDialog()
            Exit Sub
        End If

        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.")
            schede.SelectedTab = TabPage1
            ' DoEvents lets the tab switch take effect before focus and the dropdown are set on a
            ' control on that tab.
            Application.DoEvents()
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If

        If TIPOISCR.SelectedIndex = 0 Then
            MsgBox("Selezionare il TIPO ISCRIZIONE.")
            schede.SelectedTab = TabPage1
            Application.DoEvents()
            TIPOISCR.Focus()
            TIPOISCR.DroppedDown = True
            Exit Sub
        End If

        ' The old protocol code reaches the Trasmiss dialog through the Loldcodprot label, and the
        ' label's text when the dialog closes decides the outcome.
        Loldcodprot.Text = oldcodprot
        Trasmiss.ShowDialog(Me)

        ' Val gives 0 for empty or non-numeric text, which leads to the reset branch, and "0" is
        ' converted for a numeric comparison. A positive code is kept, and the current PROTOCO and
        ' nreg are copied as the previous values.
        If Val(Loldcodprot.Text) > "0" Then
            oldcodprot = Loldcodprot.Text
            protocoprima.Text = PROTOCO.Text
            oldnreg.Text = nreg.Text
        Else
            oldcodprot = 0
            protocoprima.Text = ""
        End If
        ' Cleared so a later transmission starts from oldcodprot rather than from leftover label
        ' text.
        Loldcodprot.Text = ""
    End Sub


    ''' <summary>
    ''' Delegates this form's validation to controllipratica, also passing TIPOISCR.
    ''' </summary>
    Function controlli() As Boolean
        Return controllipratica(Me, TIPOISCR)
    End Function

    ' Searches the request on the C.E.D. to take its protocol and dates into this form (dettaglio's
    ' "PRELEVA PROTOCOLLO E DATA").
    Private Sub BtnRicProt_Click(sender As Object, e As EventArgs) Handles BtnRicProt.Click
        visced.ShowDialog(Me)
    End Sub

    Private Sub btmStampe_Click(sender As Object, e As EventArgs) Handles btmStampe.Click
        Stampe.ShowDialog(Me)
    End Sub

    ' Current state of the exam request on the C.E.D.
    Private Sub AggStato_Click(sender As Object, e As EventArgs) Handles AggStato.Click
        ' Sends ricercaRichiestaEsame with a vbLf-separated fragment of dtt elements: the codautos
        ' item, prefprot, trimmed PROTOCO and page 1. Any non-empty result sets domanda, as a
        ' cambio change does.
        If aggiornastatopratica(Me, "ricercaRichiestaEsame", "<dtt:codOperatore>" & Trim(codautos.SelectedItem) & "</dtt:codOperatore>" & vbLf & "<dtt:uffOperativo>" & prefprot.Text &
            "</dtt:uffOperativo>" & vbLf & "<dtt:marcaOperativaProtocolloRichiesta>" & PROTOCO.Text.Trim & "</dtt:marcaOperativaProtocolloRichiesta>" & vbLf & "<dtt:numeroPagina>1</dtt:numeroPagina>", PROTOCO.Text) <> "" Then domanda = True
    End Sub
End Class
