' Reconfigures the form whenever a print type is picked in listStampe. Each index from 0 to 10
' shows one working panel and brings it to the front, sets the caption of groupTT1561 and toggles
' the preview, print and process buttons. For the list-based types it also chooses which
' eleCandidati columns are visible. A grid that still has rows must be confirmed away first,
' because switching clears it; if the user refuses, the previous choice is restored. The field
' vecchioindex holds the last applied index between calls, and a separate key filter lets only
' digits and backspace into nMod1561.
Partial Public Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form

    Private Sub listStampe_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles listStampe.SelectedIndexChanged

        ' The prompt appears only when visible rows exist and the index really moved. When the
        ' revert below re-enters this handler, the index equals vecchioindex, so that nested call
        ' skips the prompt.
        If eleCandidati.Rows.GetRowCount(DataGridViewElementStates.Visible) > 0 And listStampe.SelectedIndex <> vecchioindex Then
            ' Only an explicit Yes goes ahead; No and Cancel both take the revert branch.
            If MsgBox("Attenzione cambiando tipologia di stampa, l'elenco attualmente inserito verrà cancellato. Si vuole procedere comunque ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                ' Clearing the grid here means every layout below starts from an empty list, as
                ' the warning promised.
                eleCandidati.RowCount = 0
            Else
                ' Setting the old index raises SelectedIndexChanged again. In that nested call no
                ' prompt is shown, the old layout is reapplied and vecchioindex is rewritten with
                ' the same value.
                listStampe.SelectedIndex = vecchioindex
                ' Leaving here stops the outer call from applying a layout for the refused index.
                Exit Sub
            End If
        End If

        ' These are separate Ifs, but at most one matches. An index outside 0 to 10, such as -1
        ' with nothing selected, changes no control and only updates vecchioindex. Index 0 leaves
        ' Panguiobb, Label20, btmadd, btmdel and the grid columns as the previous selection set
        ' them.
        If listStampe.SelectedIndex = 0 Then
            panEsamin.Visible = False
            panEmiss.Visible = False
            groupTT1561.Text = " Moduli TT1561NN "
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            codautos.Visible = True
            btnElabora.Visible = False
            pan15661.Visible = True

            panElencoPratiche.Visible = False
            panLibretti.Visible = False
            pan15661.BringToFront()
        End If
        ' Index 1 shows panLibretti and, like index 0, leaves the grid columns, Label20 and
        ' btmadd/btmdel untouched.
        If listStampe.SelectedIndex = 1 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Libretti Guide "
            panEmiss.Visible = False
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            codautos.Visible = True
            Panguiobb.Visible = False
            btnElabora.Visible = False
            panLibretti.Visible = True
            pan15661.Visible = False
            panElencoPratiche.Visible = False
            panLibretti.BringToFront()
        End If
        ' Index 2 uses the list panel with btnElabora and the add/remove buttons shown.
        ' elerichiesta, elestatino and eledatino are visible, while elemotivo, elescadm, elescadp,
        ' elecodcand and elescadenza are hidden.
        If listStampe.SelectedIndex = 2 Then
            panEsamin.Visible = False
            btmadd.Visible = True
            btmdel.Visible = True
            groupTT1561.Text = " Elenco Pratiche "
            eleCandidati.Columns("elemotivo").Visible = False
            eleCandidati.Columns("elescadm").Visible = False
            eleCandidati.Columns("elescadp").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("elestatino").Visible = True
            eleCandidati.Columns("elecodcand").Visible = False
            eleCandidati.Columns("elescadenza").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            panEmiss.Visible = False
            eleCandidati.Columns("eledatino").Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            codautos.Visible = True
            btnElabora.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
        End If
        ' Index 3 hides preview, print, codautos and btnElabora and shows only Panguiobb; the grid
        ' columns and Label20 are not touched.
        If listStampe.SelectedIndex = 3 Then
            panEsamin.Visible = False
            panEmiss.Visible = False
            groupTT1561.Text = " Guide Certificate "
            PanVISITE.Visible = False
            BtnAnteprima.Visible = False
            btnStampa.Visible = False
            codautos.Visible = False
            btnElabora.Visible = False
            panElencoPratiche.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            Panguiobb.Visible = True
            Panguiobb.BringToFront()
        End If
        ' Index 4 follows the same pattern as index 3 but shows PanVISITE instead of Panguiobb.
        If listStampe.SelectedIndex = 4 Then
            panEsamin.Visible = False
            panEmiss.Visible = False
            groupTT1561.Text = " Visite Mediche "
            PanVISITE.Visible = True
            BtnAnteprima.Visible = False
            btnStampa.Visible = False
            codautos.Visible = False
            btnElabora.Visible = False
            panElencoPratiche.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            Panguiobb.Visible = False
            PanVISITE.BringToFront()
        End If
        ' Indexes 5 and 6 apply the same layout and differ only in caption. Label20 reads "SCAD.
        ' DAL", panEmiss is shown and btnElabora hidden. elecodcand and elescadenza become
        ' visible, and elerichiesta ends up hidden because its later assignment to False wins.
        If listStampe.SelectedIndex = 5 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Elenco Pratiche Quiz "
            Label20.Text = "SCAD. DAL"
            btmadd.Visible = True
            btmdel.Visible = True
            eleCandidati.Columns("elemotivo").Visible = False
            eleCandidati.Columns("elescadm").Visible = False
            eleCandidati.Columns("elescadp").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("elestatino").Visible = True
            eleCandidati.Columns("elecodcand").Visible = True
            eleCandidati.Columns("elescadenza").Visible = True
            eleCandidati.Columns("elerichiesta").Visible = False
            eleCandidati.Columns("eledatino").Visible = True
            codautos.Visible = True
            btnElabora.Visible = False
            panEmiss.Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
        End If
        If listStampe.SelectedIndex = 6 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Elenco Pratiche Guida "
            Label20.Text = "SCAD. DAL"
            btmadd.Visible = True
            btmdel.Visible = True
            eleCandidati.Columns("elemotivo").Visible = False
            eleCandidati.Columns("elescadm").Visible = False
            eleCandidati.Columns("elescadp").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("elestatino").Visible = True
            eleCandidati.Columns("elecodcand").Visible = True
            eleCandidati.Columns("elescadenza").Visible = True
            eleCandidati.Columns("elerichiesta").Visible = False
            eleCandidati.Columns("eledatino").Visible = True
            codautos.Visible = True
            btnElabora.Visible = False
            panEmiss.Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
        End If
        ' Indexes 7 and 8 share one layout and differ only in caption. Label20 switches to "EMES.
        ' DAL", btnElabora is shown and the add/remove buttons are hidden. The columns match index
        ' 2.
        If listStampe.SelectedIndex = 7 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Esami Con Statino Senza Registro "
            eleCandidati.Columns("elemotivo").Visible = False
            eleCandidati.Columns("elescadm").Visible = False
            eleCandidati.Columns("elescadp").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("elestatino").Visible = True
            eleCandidati.Columns("elecodcand").Visible = False
            eleCandidati.Columns("elescadenza").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("eledatino").Visible = True
            codautos.Visible = True
            Label20.Text = "EMES. DAL"
            btnElabora.Visible = True
            panEmiss.Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
            btmadd.Visible = False
            btmdel.Visible = False
        End If
        If listStampe.SelectedIndex = 8 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Pratiche Protocollate Senza Registro "
            eleCandidati.Columns("elemotivo").Visible = False
            eleCandidati.Columns("elescadm").Visible = False
            eleCandidati.Columns("elescadp").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("elestatino").Visible = True
            eleCandidati.Columns("elecodcand").Visible = False
            eleCandidati.Columns("elescadenza").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = True
            eleCandidati.Columns("eledatino").Visible = True
            codautos.Visible = True
            Label20.Text = "EMES. DAL"
            btnElabora.Visible = True
            panEmiss.Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
            btmadd.Visible = False
            btmdel.Visible = False
        End If
        ' Index 9 shows panEsamin and hides codautos, btnElabora, preview, print and the
        ' add/remove buttons. Label20 and the grid columns keep whatever the previous selection
        ' set.
        If listStampe.SelectedIndex = 9 Then
            panEsamin.BringToFront()
            panEsamin.Visible = True
            codautos.Visible = False
            btnElabora.Visible = False
            panEmiss.Visible = False
            PanVISITE.Visible = False
            BtnAnteprima.Visible = False
            btnStampa.Visible = False

            panElencoPratiche.Visible = False
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
            btmadd.Visible = False
            btmdel.Visible = False
            groupTT1561.Text = " Presenze ed Esiti Esaminatori Guida "
        End If
        ' Index 10 inverts the column set: among the listed columns, only elemotivo, elescadm and
        ' elescadp stay visible. Manual add/remove is hidden while btnElabora is shown, and
        ' Label20 returns to "SCAD. DAL".
        If listStampe.SelectedIndex = 10 Then
            panEsamin.Visible = False
            groupTT1561.Text = " Scadenze C.Q.C. da Protocollare "
            Label20.Text = "SCAD. DAL"
            btmadd.Visible = False
            btmdel.Visible = False
            eleCandidati.Columns("elemotivo").Visible = True
            eleCandidati.Columns("elescadm").Visible = True
            eleCandidati.Columns("elescadp").Visible = True
            eleCandidati.Columns("elerichiesta").Visible = False
            eleCandidati.Columns("elestatino").Visible = False
            eleCandidati.Columns("elecodcand").Visible = False
            eleCandidati.Columns("elescadenza").Visible = False
            eleCandidati.Columns("elerichiesta").Visible = False
            eleCandidati.Columns("eledatino").Visible = False
            codautos.Visible = True
            btnElabora.Visible = True
            panEmiss.Visible = True
            PanVISITE.Visible = False
            BtnAnteprima.Visible = True
            btnStampa.Visible = True
            panElencoPratiche.Visible = True
            Panguiobb.Visible = False
            panLibretti.Visible = False
            pan15661.Visible = False
            panElencoPratiche.BringToFront()
        End If
        ' This is stored after the layout is applied, so the next change can compare against it
        ' and revert to it. It is written even when the index matched no block.
        vecchioindex = listStampe.SelectedIndex
    End Sub
    ''' <summary>
    ''' Filters typed characters for nMod1561 by marking unwanted ones as handled, which stops them
    ''' from reaching the control.
    ''' </summary>
    Private Sub nMod1561_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles nMod1561.KeyPress

        ' IsNumeric treats the character as a one-character string, so typing "7" passes and "A"
        ' is dropped. Asc 8 is Backspace, which is kept so the user can still delete.
        If Not IsNumeric(e.KeyChar) And Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        End If
    End Sub

End Class
