' Handles the form's system-menu commands: minimizing hides every other open form, and closing can
' be stopped by a wait indicator or by the user's answer to a confirmation prompt before the form
' is disposed.
Imports System.Drawing.Printing
Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    Public WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Public WithEvents dgPrezzi As System.Windows.Forms.DataGridView
    Public WithEvents patApp As MyTextBox
    Public WithEvents emissn As MiaData
    Public WithEvents scadn As MiaData
    Public WithEvents luogon As MyTextBox
    Public WithEvents npatpossn As MyTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents scaddoc As MiaData
    Public WithEvents rildoc As MiaData
    Public WithEvents luogodoc As MyTextBox
    Public WithEvents Ndoc As MyTextBox
    Public WithEvents tipdoc As System.Windows.Forms.ComboBox
    Public WithEvents catp As System.Windows.Forms.ComboBox
    Public WithEvents motRich As System.Windows.Forms.ComboBox
    Public WithEvents tipUP As System.Windows.Forms.ComboBox
    Public WithEvents tipP As System.Windows.Forms.ComboBox
    Public WithEvents tipUR As System.Windows.Forms.ComboBox
    Public WithEvents tipR As System.Windows.Forms.ComboBox
    Public WithEvents Ntel1 As MyTextBox
    Public WithEvents INDIEMAIL As MyTextBox

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_SYSCOMMAND Then
            ' The low four bits of WParam are reserved for system use, so they are masked off with
            ' &HFFF0 before comparing against the SC_ constants.
            Select Case (m.WParam.ToInt32() And &HFFF0)
                Case SC_MINIMIZE
                    For Each f As Form In Application.OpenForms
                        ' Forms are matched by Name, so any other open form with this form's name
                        ' also stays visible.
                        If f.Name <> Me.Name Then f.Visible = False
                    Next
                Case SC_CLOSE
                    ' Returning here skips MyBase.WndProc, so the close request is dropped while
                    ' attesa is shown.
                    If attesa.Visible = True Then Exit Sub
                    ' When livcooper is 1, the form closes with no prompt.
                    If modulo.livcooper <> 1 Then
                        ' A codicecandidato of "0" selects the new-entry prompt. Any other value
                        ' selects the edit prompt.
                        If codicecandidato.Text <> "0" Then
                            If domanda = True Then
                                ' No and Cancel both abort the close. Only Yes lets it continue.
                                If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                            End If
                        Else
                            If domanda = True Then
                                If MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
                            End If
                        End If
                    End If
                    Me.Dispose()
            End Select
        End If
        MyBase.WndProc(m)
    End Sub
End Class
