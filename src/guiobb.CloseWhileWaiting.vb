' Intercepts window system commands so that minimizing hides every other open form whose Name
' differs, then lets this form minimize too. A close request is dropped entirely while the attesa
' control is visible, because returning early skips the base handler. Otherwise the form is
' disposed, as the exit button also does. WParam is masked with &HFFF0 because Windows uses its
' low four bits internally.
Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

#Region " Dichiarazione del form "
#End Region

    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                Select Case m.WParam.ToInt32() And &HFFF0
                    Case SC_MINIMIZE
                        For Each frm As Form In Application.OpenForms
                            If frm.Name <> Me.Name Then frm.Visible = False
                        Next
                    Case SC_CLOSE
                        If attesa.Visible Then Exit Sub
                        Me.Dispose()
                End Select
        End Select
        MyBase.WndProc(m)
    End Sub

#Region "Dichiarazioni di sistema"
#End Region

#Region "Dichiarazioni generali"
#End Region

#Region "Dichiarazioni DB"
#End Region

#Region "Funzioni"
#End Region

#Region " Ingresso nel form "
#End Region

#Region " Uscita dal form "
    Private Sub BtnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEsci.Click
        Me.Dispose()
    End Sub
#End Region

End Class
