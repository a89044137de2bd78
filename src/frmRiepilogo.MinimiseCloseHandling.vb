' Intercepts system menu commands: minimizing hides every other open form with a different Name,
' while closing disposes this form, as the back button does.
Partial Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    Const SC_CLOSE As Integer = &HF060
    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of WParam internally, so they are masked off
                ' before comparing command codes.
                Dim Value As Integer = m.WParam.ToInt32() And &HFFF0
                Select Case Value
                    Case SC_MINIMIZE
                        For Each f As Form In Application.OpenForms
                            ' Forms are compared by Name, so another form sharing this name stays
                            ' visible.
                            If f.Name <> Me.Name Then
                                f.Visible = False
                            End If
                        Next
                    Case SC_CLOSE
                        Me.Dispose()
                End Select
        End Select

        ' The base handler still runs afterwards, so default minimize and close processing also
        ' occurs.
        MyBase.WndProc(m)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click

        Me.Dispose()
    End Sub

    Public WithEvents INDIEMAIL As GarbeTo.MyTextBox
    Public WithEvents scaperA As GarbeTo.MyTextBox
    Public WithEvents scamerA As GarbeTo.MyTextBox
    Public WithEvents abipossA As GarbeTo.MyTextBox
End Class
