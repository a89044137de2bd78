' Intercepts window system commands for this form before default handling. A minimize request
' hides every other open form, judged by form name. A close request can ask the user to confirm
' discarding changes, then disposes the form.
Imports System.Data.Odbc
Imports System.Windows.Forms.ToolTip
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography

Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    Public WithEvents codicecandidato As System.Windows.Forms.Label

    Private Const SC_MINIMIZE As Integer = 61472
    Private Const SC_CLOSE As Integer = 61536
    Private Const WM_SYSCOMMAND As Integer = &H112
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of the command word are reserved by Windows, so they are
                ' masked off before comparing.
                Select Case m.WParam.ToInt32 And &HFFF0
                    Case SC_MINIMIZE
                        For Each frm As Form In Application.OpenForms
                            If frm.Name <> Me.Name Then frm.Visible = False
                        Next
                    Case SC_CLOSE
                        ' Leaving before the base handler swallows the close request while attesa
                        ' is shown, so the window stays open.
                        If Me.attesa.Visible Then Exit Sub
                        If livcooper <> 1 Then
                            If codicecandidato.Text <> "0" Then
                                If domanda = True Then
                                    ' Both No and Cancel return before the base handler, which
                                    ' cancels the close.
                                    If MsgBox("Si conferma di voler annullare le modifiche apportate a questo iscritto ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                                        Return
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
                        MyBase.Dispose()
                End Select
        End Select

        ' Minimize and all other messages continue here, so the form itself still minimizes
        ' normally.
        MyBase.WndProc(m)
    End Sub

End Class
