' Window that links its minimize and close commands to the other open forms and fills a code list
' from frmmenu's grid when it loads. Minimizing hides every other open form, activating shows and
' restores all of them, and closing or the back button disposes this window.
Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

    Private Const SC_MINIMIZE As Int32 = &HF020
    Private Const SC_CLOSE As Int32 = &HF060

    Private Const WM_SYSCOMMAND As Int32 = &H112

    Public WithEvents codautos As System.Windows.Forms.ComboBox
    Public WithEvents cmbCausali As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Gestione closeX
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub WndProc(ByRef m As Message)

        Dim i As Integer

        Select Case m.Msg
            Case WM_SYSCOMMAND
                'Intercept System Command
                i = m.WParam.ToInt32() And &HFFF0
                Select Case i

                    Case SC_MINIMIZE
                        For Each frm As Form In Application.OpenForms 'gestione icone minimizza
                            If frm.Name <> Me.Name Then frm.Visible = False
                        Next
                    Case SC_CLOSE
                        Me.Dispose()

                End Select

        End Select

        ' Intercepted messages still go to the base handler, so this window still minimizes
        ' itself.
        MyBase.WndProc(m)

    End Sub

    Private Sub btnBackAutom_Click(sender As Object, e As EventArgs) Handles btnBackAutom.Click

        Me.Dispose()
    End Sub

    Private Sub conteggi_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Errors are ignored, so one failing form does not stop the restore of the rest.
        On Error Resume Next
        For Each f As Form In Application.OpenForms
            f.Visible = True
            f.WindowState = FormWindowState.Normal
        Next

    End Sub

    Private Sub conteggi_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' cmbCausali must already hold an item, or this assignment throws.
        cmbCausali.SelectedIndex = 0
        For col As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole("codaut", col).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole("codaut", col).Value.ToString)
            End If
        Next
        ' With exactly two entries, the second one is selected. Otherwise the first is selected,
        ' which throws if nothing was added.
        If codautos.Items.Count = 2 Then
            codautos.SelectedIndex = 1
        Else
            codautos.SelectedIndex = 0
        End If


    End Sub

End Class
