' Part of a form that reacts to window system commands and resets its incasso view: minimizing
' hides every other open form, and closing or the exit button disposes this one. The reset routine
' needs dtRisultato and Bs already assigned, since it uses both directly.
Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    Friend WithEvents labDettaglio As Windows.Forms.Label
    Friend WithEvents elescoes0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elescoAN0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotaleC0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotaleE0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecancellato0 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletotale0 As Windows.Forms.DataGridViewTextBoxColumn

    Private Const SC_MINIMIZE As Integer = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private dtRisultato As DataTable 'x esposizone dati!
    Dim Bs As BindingSource

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_SYSCOMMAND Then
            ' The low four bits of wParam are masked off because the system may set them, so the
            ' SC_ comparisons still match.
            Dim wParam As Integer = (m.WParam.ToInt32() And &HFFF0)

            If wParam = SC_MINIMIZE Then
                ' L'utente ha premuto "-" (Minimizza)
                For Each frm As Form In System.Windows.Forms.Application.OpenForms
                    ' Forms are matched by Name, so any form sharing this Name also stays visible.
                    If frm.Name <> Name Then
                        frm.Visible = False
                    End If
                Next

            End If
            If wParam = SC_CLOSE Then
                ' L'utente ha premuto "x" (Chiudi)
                Dispose()
            End If
        End If
        ' The message still reaches the base handler, so the default minimize or close runs after
        ' the custom step.
        MyBase.WndProc(m)
    End Sub

    Private Sub BtnEsci_Click(sender As Object, e As EventArgs) Handles BtnEsci.Click
        Dispose()
    End Sub


    Private Sub azzeratutto()
        eleOperatori.Tag = ""
        operat0.Tag = ""
        labDettaglio.Text = " DETTAGLIO INCASSO "
        ' Only rows are removed, so the columns stay in place for the next result.
        dtRisultato.Rows.Clear()
        Ltotincasso.Text = ""
        ' An empty filter lets the binding source show every row again.
        Bs.Filter = ""
    End Sub

End Class
