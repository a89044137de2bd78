' Intercepts Windows system commands sent to this form before normal handling. Minimize hides
' every other open form whose Name differs from this one. Close is blocked while the attesa
' indicator is visible. Otherwise, unless modulo.livcooper is 1 and domanda is true, the user must
' answer Yes to a confirmation whose wording depends on codicecandidato, and then the form is
' disposed. Messages that are not blocked reach the base handler.
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports Newtonsoft.Json
Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A text of "0" selects the new-record wording of the close confirmation.
    ''' </summary>
    Public WithEvents codicecandidato As System.Windows.Forms.Label
    Public WithEvents dgPrezzi As System.Windows.Forms.DataGridView
    Public WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Public WithEvents txtidvariaz As System.Windows.Forms.TextBox
    Public WithEvents scadM As GarbeTo.MiaData
    Public WithEvents scadP As GarbeTo.MiaData
    Public WithEvents tipCQC As System.Windows.Forms.ComboBox

#Region "disabilita_chiudi"
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_SYSCOMMAND Then
            ' Windows uses the low four bits of wParam internally, so they are masked off before
            ' comparing with the SC_ constants.
            Dim command As Integer = m.WParam.ToInt32() And &HFFF0
            If command = SC_MINIMIZE Then
                'procedure per standard minimizza
                For Each f As Form In Application.OpenForms
                    If Not f.Name = Me.Name Then
                        f.Visible = False
                    End If
                Next
            End If
            If command = SC_CLOSE Then
                If attesa.Visible Then 'se è ancora in upload non si deve chiudere
                    Exit Sub
                Else
                    If Not modulo.livcooper = 1 Then
                        If Not codicecandidato.Text = "0" Then
                            If domanda Then
                                ' Only Yes lets the close proceed, so No and Cancel both leave the
                                ' form open.
                                If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                    Exit Sub
                                End If
                            End If
                        Else
                            If domanda Then
                                If MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    Me.Dispose()
                End If
            End If
        End If
        MyBase.WndProc(m)
    End Sub
#End Region
End Class
