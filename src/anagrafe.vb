' A Windows Forms window showing registered people in a grid, which overrides two low-level hooks:
' system-menu commands and arrow keys. Minimizing this window hides the other open forms and
' minimizes them all. Closing it disposes the form before default handling runs. Up and Down move
' the current record of the shared BindingSource by one, first pulling focus from the three action
' buttons back to the grid.
Imports Newtonsoft.Json.Linq

Partial Public Class anagrafe
    Inherits System.Windows.Forms.Form

    Friend WithEvents eleIscritti As System.Windows.Forms.DataGridView
    Friend WithEvents btmedit As System.Windows.Forms.Button
    Friend WithEvents btmadd As System.Windows.Forms.Button
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbtipisigle As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cmbpat As ComboBox
    Friend WithEvents cmbpatsigle As ComboBox
    Friend WithEvents txtEmail As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtTel As TextBox
    Public WithEvents BTMRECU As Button
    Friend WithEvents cbAutosc As ComboBox
    Friend WithEvents Label7 As Label
    Public WithEvents btnWA As Button
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents btmNote As Button
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents eleAnoes As DataGridViewTextBoxColumn
    Friend WithEvents ncol As DataGridViewTextBoxColumn
    Friend WithEvents eleCodaut As DataGridViewTextBoxColumn
    Friend WithEvents eleCognome As DataGridViewTextBoxColumn
    Friend WithEvents eleNome As DataGridViewTextBoxColumn
    Friend WithEvents eleDataNascita As DataGridViewTextBoxColumn
    Friend WithEvents eleTipoIscrizione As DataGridViewTextBoxColumn
    Friend WithEvents elemotrich As DataGridViewTextBoxColumn
    Friend WithEvents eleDataRegis As DataGridViewTextBoxColumn
    Friend WithEvents elecqcposs As DataGridViewTextBoxColumn
    Friend WithEvents elecqcrich As DataGridViewTextBoxColumn
    Friend WithEvents elecatpat As DataGridViewTextBoxColumn
    Friend WithEvents elePat As DataGridViewTextBoxColumn
    Friend WithEvents elenpatposs As DataGridViewTextBoxColumn
    Friend WithEvents elescad As DataGridViewTextBoxColumn
    Friend WithEvents elecodf As DataGridViewTextBoxColumn
    Friend WithEvents elefoto As DataGridViewTextBoxColumn
    Friend WithEvents elefirma As DataGridViewTextBoxColumn
    Friend WithEvents idiscritnew As DataGridViewTextBoxColumn
    Friend WithEvents elenote As DataGridViewTextBoxColumn
    Private WithEvents MyTimer As System.Timers.Timer

    ''' <summary>
    ''' Its Position drives arrow-key navigation. It must be non-Nothing whenever Up or Down reaches
    ''' ProcessCmdKey from a control other than the grid.
    ''' </summary>
    Private Bs As BindingSource
    ''' <summary>
    ''' 61472 is &amp;HF020, the system-menu minimize command, written in decimal unlike its
    ''' neighbours.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = 61472
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112

    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of WParam internally, so they are masked off
                ' before comparing. For example, &HF022 becomes &HF020 and matches SC_MINIMIZE.
                Select Case m.WParam.ToInt32() And &HFFF0
                    Case SC_MINIMIZE
                        ' A form is hidden only when its Name differs from this one. Every form,
                        ' this one included, is then set to minimized.
                        For Each frm As Form In Application.OpenForms
                            If frm.Name <> Me.Name Then
                                frm.Visible = False
                            End If
                            frm.WindowState = FormWindowState.Minimized
                        Next
                    Case SC_CLOSE
                        ' The message still falls through to MyBase.WndProc after disposal.
                        Me.Dispose()
                End Select
        End Select
        MyBase.WndProc(m)
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' &H100 and &H104 are WM_KEYDOWN and WM_SYSKEYDOWN, so Alt-modified key presses are
        ' handled too. Only exact Keys.Up and Keys.Down values match below.
        If msg.Msg = &H100 Or msg.Msg = &H104 Then
            Select Case keyData

                Case Keys.Up
                    ' Controls are identified by their Name strings. Moving focus here does not
                    ' end handling, so the same key press also moves the record below.
                    If Me.ActiveControl.Name = "btmadd" Then
                        eleIscritti.Focus()
                    End If
                    If Me.ActiveControl.Name = "btmedit" Then
                        eleIscritti.Focus()
                    End If
                    If Me.ActiveControl.Name = "btmback" Then
                        eleIscritti.Focus()
                    End If
                    ' Leaving here returns False without calling the base method. The grid then
                    ' handles the arrow itself, so the row does not move twice.
                    If Me.ActiveControl.Name = "eleIscritti" Then
                        Exit Function
                    End If

                    ' The binding source's currency manager keeps Position within range. At the
                    ' first row, 0 - 1 stays at 0.
                    Bs.Position = Bs.Position - 1

                Case Keys.Down
                    If Me.ActiveControl.Name = "btmadd" Then
                        eleIscritti.Focus()
                    End If
                    If Me.ActiveControl.Name = "btmedit" Then
                        eleIscritti.Focus()
                    End If
                    If Me.ActiveControl.Name = "btmback" Then
                        eleIscritti.Focus()
                    End If
                    If Me.ActiveControl.Name = "eleIscritti" Then
                        Exit Function
                    End If
                    Bs.Position = Bs.Position + 1


            End Select
        End If
        ' This is reached after moving Bs and for every other key, so default key processing still
        ' runs in those cases.
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
