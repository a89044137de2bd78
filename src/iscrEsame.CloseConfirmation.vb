' Intercepts window system commands for the form so the title-bar minimize and close actions run
' custom logic before default handling. Minimizing hides every other open form and minimizes all
' of them; closing may be blocked or confirmed depending on shared state in attesa, modulo and
' domanda.
#Region "Imports"

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MySql.Data.MySqlClient
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Web

#End Region

Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form

    Public WithEvents codicecandidato As Label
    Public WithEvents txtidvariaz As System.Windows.Forms.TextBox
    Public WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Public WithEvents dgPrezzi As System.Windows.Forms.DataGridView
    Public WithEvents patapp As GarbeTo.MyTextBox

    Private Const SC_MINIMIZE As Integer = &HF020 '61472
    Private Const SC_CLOSE As Integer = &HF060 '61536
    Private Const WM_SYSCOMMAND As Integer = &H112 '274

    'per poter gestire il pulsante x che non visualizzo
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of wParam are used by Windows internally, so they are masked
                ' off before comparing.
                Select Case m.WParam.ToInt32() And &HFFF0
                    Case SC_MINIMIZE
                        For Each open_form As Form In Application.OpenForms
                            If open_form.Name <> Name Then
                                open_form.Visible = False
                            End If
                            open_form.WindowState = FormWindowState.Minimized
                        Next

                    Case SC_CLOSE
                        ' Returning here skips MyBase.WndProc, so the close request is swallowed
                        ' while attesa is shown.
                        If attesa.Visible = True Then Exit Sub

                        If modulo.livcooper <> 1 Then

                            ' A codicecandidato of "0" selects the new-entry wording instead of
                            ' the edit wording.
                            If codicecandidato.Text <> "0" Then
                                If domanda = True Then
                                    ' Any answer but Yes, including Cancel, exits and keeps the
                                    ' form open.
                                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                        Exit Sub
                                    End If
                                End If
                            Else
                                If domanda = True Then
                                    If MsgBox("Si conferma di voler annullare la procedura di inserimento 'Nuovo Iscritto' ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If

                        ' Reached when no prompt was needed or the user answered Yes.
                        MyBase.Dispose()
                End Select
        End Select

        MyBase.WndProc(m)
    End Sub

End Class
