' Sets which action and print checkboxes on the transmission form are enabled and checked. The
' choice depends on the request type passed in and on the state of the forms that opened it. The
' single routine, sistemaattivita, reads fields on formchiamante, iscrEsame, iscrdup, iscrRinnovo
' and iscrCerMed. It then sets Enabled and Checked on the operaz, stam, Oprinn, opmed and
' stamcermed boxes. An empty type is driven by formchiamante.azione, RINNOVO by the Tag values of
' the GroupRinnovo boxes, and CERTIFICATO by the opmed, stamcermed and GroupCertMed boxes. The
' other forms are read only at call time, so it must be called after they hold their current
' values.
Imports System.Net.Mail
Imports MySql.Data.MySqlClient


Partial Public Class Trasmiss
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' operaz1 to operaz9 are the operation choices used when the type is empty; sistemaattivita
    ''' decides which of them are enabled, and Friend WithEvents lets handlers elsewhere in the
    ''' class attach to them with Handles.
    ''' </summary>
    Friend WithEvents operaz6 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz5 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz4 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz3 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz2 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz1 As System.Windows.Forms.CheckBox
    Friend WithEvents stam3 As System.Windows.Forms.CheckBox
    Friend WithEvents stam2 As System.Windows.Forms.CheckBox
    Friend WithEvents stam1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The RINNOVO loops visit only the checkboxes that are direct children of this group, and they
    ''' pick each box by its Tag string rather than by its name.
    ''' </summary>
    Friend WithEvents GroupRinnovo As System.Windows.Forms.GroupBox
    Friend WithEvents Oprinn8 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn3 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn6 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn2 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn11 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn7 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn4 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn9 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn5 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn12 As System.Windows.Forms.CheckBox
    Friend WithEvents Oprinn10 As System.Windows.Forms.CheckBox
    Friend WithEvents stam4 As System.Windows.Forms.CheckBox
    Friend WithEvents stamcermed4 As System.Windows.Forms.CheckBox
    Friend WithEvents stamcermed3 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz9 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz8 As System.Windows.Forms.CheckBox
    Friend WithEvents operaz7 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Each branch clears Checked on its boxes before setting Enabled, so a selection from an
    ''' earlier call is not carried into the new configuration.
    ''' </summary>
    Private Sub sistemaattivita(ByVal sTipo As String)
        ' operaz7, operaz8 and operaz9 start disabled on every call; only the empty-type branches
        ' below turn them back on, so in RINNOVO or CERTIFICATO mode they stay off.
        operaz7.Enabled = False
        operaz8.Enabled = False
        operaz9.Enabled = False

        If sTipo = "" Then
            operaz1.Checked = False
            operaz2.Checked = False
            operaz3.Checked = False
            operaz4.Checked = False
            operaz5.Checked = False
            operaz6.Checked = False

            operaz8.Checked = False

            ' The azione tests are separate Ifs. With a value other than ESAME, PATENTE,
            ' PATENTECQC or CQCCARD, the operaz and stam boxes keep their previous Enabled state,
            ' and only Checked is cleared.
            If formchiamante.azione.Text = "ESAME" Then

                ' An empty PROTOCO offers only operaz1 and the stam1, stam2 and stam4 prints. A
                ' filled one enables operaz1 to operaz6, operaz8 and all four prints.
                If iscrEsame.PROTOCO.Text.Trim = "" Then
                    operaz1.Enabled = True
                    operaz2.Enabled = False
                    operaz3.Enabled = False
                    operaz4.Enabled = False
                    operaz5.Enabled = False
                    operaz6.Enabled = False

                    operaz8.Enabled = False
                    stam1.Enabled = True
                    stam4.Enabled = True
                    stam2.Enabled = True
                    stam3.Enabled = False

                    ' operaz9 needs cbEsaA set to NO plus one licence pairing. InStr returns a
                    ' 1-based position or 0, so any nonzero result counts as a match: with patrich
                    ' "A2" and tPatPoss "AM A1", InStr returns 4 and the first clause holds. Index
                    ' 0 instead relies on any of CBpA1, CBpA2 or CBpA being ticked. Only the "A"
                    ' comparison trims the selected item.
                    If ((iscrEsame.patrich.SelectedItem = "A2" And InStr(iscrEsame.tPatPoss.Text, "A1")) Or (Trim(iscrEsame.patrich.SelectedItem) = "A" And InStr(iscrEsame.tPatPoss.Text, "A2")) Or (iscrEsame.patrich.SelectedIndex = 0 And (iscrEsame.CBpA1.Checked Or iscrEsame.CBpA2.Checked Or iscrEsame.CBpA.Checked))) AndAlso iscrEsame.cbEsaA.SelectedItem = "NO" Then
                        operaz9.Enabled = True
                    End If
                Else
                    operaz1.Enabled = True
                    operaz2.Enabled = True
                    operaz3.Enabled = True
                    operaz4.Enabled = True
                    operaz5.Enabled = True
                    operaz6.Enabled = True

                    operaz8.Enabled = True
                    stam1.Enabled = True
                    stam4.Enabled = True
                    stam2.Enabled = True
                    stam3.Enabled = True
                End If
            End If

            ' PATENTE always enables operaz7. An empty propat allows only operaz1; otherwise
            ' operaz1 is replaced by operaz2 to operaz6. stam3 stays disabled either way.
            If formchiamante.azione.Text = "PATENTE" Then
                operaz7.Enabled = True
                If iscrdup.propat.Text.Trim = "" Then

                    operaz1.Enabled = True
                    operaz2.Enabled = False
                    operaz3.Enabled = False
                    operaz4.Enabled = False
                    operaz5.Enabled = False
                    operaz6.Enabled = False
                    stam1.Enabled = True
                    stam4.Enabled = True
                    stam2.Enabled = True
                    stam3.Enabled = False
                Else
                    operaz1.Enabled = False
                    operaz2.Enabled = True
                    operaz3.Enabled = True
                    operaz4.Enabled = True
                    operaz5.Enabled = True
                    operaz6.Enabled = True
                    stam1.Enabled = True
                    stam4.Enabled = True
                    stam2.Enabled = True
                    stam3.Enabled = False
                End If
            End If

            ' Same split as PATENTE, but propat is read from formchiamante itself and without
            ' Trim, so a propat made only of spaces counts as filled.
            If formchiamante.azione.Text = "PATENTECQC" Or formchiamante.azione.Text = "CQCCARD" Then
                If formchiamante.propat.Text = "" Then

                    operaz1.Enabled = True
                    operaz2.Enabled = False
                    operaz3.Enabled = False
                    operaz4.Enabled = False
                    operaz5.Enabled = False
                    operaz6.Enabled = False
                    stam1.Enabled = True
                    stam2.Enabled = True
                    stam4.Enabled = True
                    stam3.Enabled = False
                Else
                    operaz1.Enabled = False
                    operaz2.Enabled = True
                    operaz3.Enabled = True
                    operaz4.Enabled = True
                    operaz5.Enabled = True
                    operaz6.Enabled = True
                    stam1.Enabled = True
                    stam2.Enabled = True
                    stam4.Enabled = True
                    stam3.Enabled = False
                End If
            End If
        End If

        ' All twelve Oprinn boxes are unchecked first; only their Enabled state depends on the
        ' request.
        If sTipo = "RINNOVO" Then

            Oprinn1.Checked = False
            Oprinn2.Checked = False
            Oprinn3.Checked = False
            Oprinn4.Checked = False
            Oprinn5.Checked = False
            Oprinn6.Checked = False
            Oprinn7.Checked = False
            Oprinn8.Checked = False
            Oprinn9.Checked = False
            Oprinn10.Checked = False
            Oprinn11.Checked = False
            Oprinn12.Checked = False

            'se è proveniente da nr non abilita tutte le opzioni disponibili
            If iscrRinnovo.propat.Text = "" Then
                ' With no propat, only boxes tagged "1" are usable and every other box in the
                ' group is disabled.
                For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                    If cb.Tag = "1" Then
                        cb.Enabled = True
                    Else
                        cb.Enabled = False
                    End If
                Next
            Else

                ' The code is read from statorichiestacod at the index selected in statorichiesta,
                ' so the two lists must stay in the same order. PF allows tags 2, 3, 4, 5, 9 and
                ' 11 and disables the rest.
                If iscrRinnovo.statorichiestacod.Items(iscrRinnovo.statorichiesta.SelectedIndex) = "PF" Then
                    For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "2" Or cb.Tag = "3" Or cb.Tag = "4" Or cb.Tag = "5" Or cb.Tag = "9" Or cb.Tag = "11") Then
                            cb.Enabled = True
                        Else
                            cb.Enabled = False
                        End If
                    Next

                End If

                ' AN allows only tags 4 and 11.
                If iscrRinnovo.statorichiestacod.Items(iscrRinnovo.statorichiesta.SelectedIndex) = "AN" Then
                    For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "4" Or cb.Tag = "11") Then
                            cb.Enabled = True
                        Else
                            cb.Enabled = False
                        End If
                    Next

                End If
                ' RP allows tags 4, 9 and 11.
                If iscrRinnovo.statorichiestacod.Items(iscrRinnovo.statorichiesta.SelectedIndex) = "RP" Then
                    For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "4" Or cb.Tag = "9" Or cb.Tag = "11") Then
                            cb.Enabled = True
                        Else
                            cb.Enabled = False
                        End If
                    Next

                End If

                ' AT reverses the pattern: every box is enabled except those tagged 1, 5, 10, 11
                ' and 12.
                If iscrRinnovo.statorichiestacod.Items(iscrRinnovo.statorichiesta.SelectedIndex) = "AT" Then
                    For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "1" Or cb.Tag = "5" Or cb.Tag = "10" Or cb.Tag = "11" Or cb.Tag = "12") Then
                            cb.Enabled = False
                        Else
                            cb.Enabled = True
                        End If
                    Next

                End If

                ' NR disables the whole group. A code matching none of PF, AN, RP, AT or NR leaves
                ' each box's Enabled state as it was before the call.
                If iscrRinnovo.statorichiestacod.Items(iscrRinnovo.statorichiesta.SelectedIndex) = "NR" Then
                    For Each cb As CheckBox In GroupRinnovo.Controls.OfType(Of CheckBox)()
                        cb.Enabled = False
                    Next

                End If

            End If


        End If

        ' Both certificate groups are unchecked and every opmed box is disabled. The later steps
        ' only set Enabled to True, so the final state is the union of all the rules that match.
        If sTipo = "CERTIFICATO" Then

            opmed1.Checked = False
            opmed2.Checked = False
            opmed3.Checked = False
            opmed5.Checked = False
            opmed6.Checked = False
            opmed9.Checked = False
            opmed10.Checked = False

            stamcermed1.Checked = False
            stamcermed2.Checked = False
            stamcermed3.Checked = False
            stamcermed4.Checked = False

            opmed1.Enabled = False
            opmed2.Enabled = False
            opmed3.Enabled = False
            opmed5.Enabled = False
            opmed6.Enabled = False
            opmed9.Enabled = False
            opmed10.Enabled = False

            ' stamcermed1 is always offered; stamcermed2 to stamcermed4 need an idRichiesta or a
            ' propat.
            stamcermed1.Enabled = True
            stamcermed2.Enabled = False
            stamcermed3.Enabled = False
            stamcermed4.Enabled = False

            If iscrCerMed.idRichiesta.Text.Trim() <> "" Or iscrCerMed.propat.Text.Trim() <> "" Then
                stamcermed2.Enabled = True
                stamcermed3.Enabled = True
                stamcermed4.Enabled = True
            End If


            ' With neither value, this loop also disables any other checkbox inside GroupCertMed
            ' whose Tag is not "1".
            If iscrCerMed.propat.Text.Trim = "" And iscrCerMed.idRichiesta.Text.Trim() = "" Then
                'se è proveniente da nr non abilita tutte le opzioni disponibili
                For Each cb As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox)()
                    If cb.Tag = "1" Then
                        cb.Enabled = True
                    Else
                        cb.Enabled = False
                    End If
                Next
            Else
                ' A request id without a propat enables the boxes tagged 2, 3, 5, 9 and 10.
                If iscrCerMed.idRichiesta.Text.Trim() <> "" And iscrCerMed.propat.Text.Trim() = "" Then
                    'se è proveniente da nr non abilita tutte le opzioni disponibili
                    For Each cb As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "2" Or
                                cb.Tag = "3" Or
                                cb.Tag = "5" Or
                                cb.Tag = "9" Or
                                cb.Tag = "10") Then
                            cb.Enabled = True
                        End If
                    Next
                End If

                ' With both values present, tags 3, 6, 9 and 10 are enabled. With a propat but no
                ' idRichiesta, none of these loops run, so every opmed box stays disabled.
                If iscrCerMed.idRichiesta.Text.Trim() <> "" And iscrCerMed.propat.Text.Trim() <> "" Then
                    For Each cb As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "3" Or
                                cb.Tag = "6" Or
                                cb.Tag = "9" Or
                                cb.Tag = "10") Then
                            cb.Enabled = True
                        End If
                    Next
                End If

                ' And evaluates both sides, so statorichiestacod is indexed even when idRichiesta
                ' is empty; on an RP request with an id, tags 3 and 10 are enabled.
                If iscrCerMed.statorichiestacod.Items(iscrCerMed.statorichiesta.SelectedIndex) = "RP" And iscrCerMed.idRichiesta.Text.Trim() <> "" Then
                    For Each cb As CheckBox In GroupCertMed.Controls.OfType(Of CheckBox)()
                        If (cb.Tag = "3" Or cb.Tag = "10") Then
                            cb.Enabled = True
                        End If
                    Next
                End If
            End If

        End If
    End Sub

End Class
