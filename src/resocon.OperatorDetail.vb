' Adds the operator-detail behaviour to the resocon form. Double-clicking an operator filters the
' shared binding source Bs down to that operator's registrations and shows them in the
' GroupTuttoOp panel, disabling base until the close button re-enables it. The dettaglio grid
' turns short registration-type codes into readable labels as it draws them. The preview button
' shows documentodastampare in a maximised print-preview dialog.
Imports System.Drawing.Printing
Imports Firebase
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports MySql.Data.MySqlClient

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so its events can be handled by Handles clauses in this class.
    ''' </summary>
    Friend WithEvents documentodastampare As PrintDocument
    Friend WithEvents finestraanteprima As PrintPreviewDialog
    Friend WithEvents GroupTuttoOp As GroupBox
    Friend WithEvents eletipoiscr As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Changes only the displayed text of eletipoiscr cells, not the bound data. For example, "PR"
    ''' is drawn as "PRIVATISTA", while any code not listed is shown unchanged.
    ''' </summary>
    Private Sub dettaglio_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) _
            Handles dettaglio.CellFormatting
        If dettaglio.Columns(e.ColumnIndex).Name.Equals("eletipoiscr") Then
            Dim v = TryCast(e.Value, String)
            ' Null or non-string cell values are left alone, so empty cells draw without error.
            If v IsNot Nothing Then
                Select Case v
                    Case "IN".ToUpper
                        e.Value = "INTERNO"
                    Case "PR"
                        e.Value = "PRIVATISTA"
                    Case "RE"
                        e.Value = "REVISIONE"
                    Case "D|"
                        e.Value = "DUPL. DETERIORAMENTO"
                    Case "L|"
                        e.Value = "DUPL. RICLASSIFICAZIONE"
                    Case "S|"
                        e.Value = "DUPL. SMARRIMENTO"
                    Case "R|"
                        e.Value = "DUPLICATO PATENTE"
                    Case "M|"
                        e.Value = "CONV. MILITARE"
                    Case "PC"
                        e.Value = "PATENTE CQC - ITALIANI"
                    Case "CC"
                        e.Value = "CQC CARD - STRANIERI"
                    Case "E|"
                        e.Value = "CONV. ESTERA"
                    Case "CV"
                        e.Value = "CONFERMA VALIDITA'"
                    Case "EG"
                        e.Value = "ESERCITAZIONE GUIDA"
                    Case "AD"
                        e.Value = "ARCHIVIO DATI"
                    Case "RP"
                        e.Value = "RECUPERO PUNTI"
                    Case "PI"
                        e.Value = "PERMESSO INTERNAZIONALE"
                    Case "CQ"
                        e.Value = "CORSO C.Q.C."
                    Case "CK"
                        e.Value = "CORSO C.A.P."
                    Case "CA"
                        e.Value = "CORSO A.D.R."
                    Case "GA"
                        e.Value = "GUIDA ACCOMPAGNATA"
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes what the double-click handler does: it hides the panel and enables base again.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles btnChiudiDett.Click
        GroupTuttoOp.Visible = False
        base.Enabled = True
    End Sub

    Private Sub eleOperatori_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles eleOperatori.CellDoubleClick
        ' Nothing happens if the operator grid has no visible rows.
        If eleOperatori.Rows.GetRowCount(DataGridViewElementStates.Visible) = 0 Then
        Else
            ' Clears the previous operator's filter before applying the new one.
            Bs.Filter = ""
            ' Doubling each single quote keeps a code that contains an apostrophe from breaking
            ' the filter expression.
            Bs.Filter = "codiceoperatore = '" & eleOperatori("elecodiceoperatore", eleOperatori.CurrentRow.Index).Value.ToString.Replace("'", "''") & "'"
            Bs.Sort = Nothing
            GroupTuttoOp.Text = " Registrazioni Effettuate - " & eleOperatori("elenomeoperatore", eleOperatori.CurrentRow.Index).Value.ToString & " "
            ' If the operator has no registrations, the panel stays hidden, but the filter and
            ' title are still set.
            If Bs.Count = 0 Then
            Else
                Bs.Sort = "datapagamento ASC"
                GroupTuttoOp.BringToFront()
                GroupTuttoOp.Visible = True
                ' Disables base while the detail panel is open, so the user works only in that
                ' panel until closing it.
                base.Enabled = False
            End If

        End If
    End Sub

    Private Sub eleOperatori_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles eleOperatori.CellContentClick
    End Sub


    Private Sub BtnAnteprima_Click(sender As Object, e As EventArgs) Handles BtnAnteprima.Click
        ' Resets the shared cosastampo field before the preview dialog is shown.
        cosastampo = ""
        finestraanteprima.Document = documentodastampare
        finestraanteprima.WindowState = FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub

End Class
