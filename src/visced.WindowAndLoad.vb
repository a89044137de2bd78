' Handles window behaviour and first-time setup for the visced form. WndProc intercepts
' system-menu commands, so that minimizing minimizes every open form and closing is refused while
' attesa is visible. visced_Load fills codautos from frmmenu's dAutoscuole grid, sets every filter
' combo box to its first entry, and chooses which eleRicerca columns appear.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.Drawing.Imaging
Imports GarbeTo.SavePdf

Partial Public Class visced
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_SYSCOMMAND Then
            ' Windows uses the low four bits of WParam internally, so the value is masked with
            ' &HFFF0 before it is compared with the SC_ constants.
            Select Case m.WParam.ToInt32() And &HFFF0
                Case SC_MINIMIZE
                    For Each frm As Form In Application.OpenForms
                        frm.WindowState = FormWindowState.Minimized
                    Next
                    ' After every form is minimized, the message still reaches MyBase.WndProc.
                    Exit Select
                Case SC_CLOSE
                    If attesa.Visible Then
                        ' Returning before MyBase.WndProc means the close command is never
                        ' processed, so the form stays open while attesa is shown.
                        Exit Sub
                    Else
                        Me.Dispose()
                    End If
                    Exit Select
            End Select
        End If
        MyBase.WndProc(m)
    End Sub


    Private Sub visced_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.AcceptButton = Me.btmTrasm

        chiamante = Me
        For righemenuA As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            ' Rows whose codaut cell is Nothing are skipped, so no empty entry is added to the
            ' list.
            If Not frmmenu.dAutoscuole.Item("codaut", righemenuA).Value Is Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", righemenuA).Value.ToString)
            End If
        Next
        ' With three or more codes, the first is selected. Otherwise index 1 is chosen, so two
        ' codes select the second.
        If codautos.Items.Count > 2 Then
            codautos.SelectedIndex = 0  ' selezionare prima riga
        Else
            codautos.SelectedIndex = 1
        End If
        TIPOISCR.SelectedIndex = 0
        ricstatorich.SelectedIndex = 0
        ricstatorichcod.SelectedIndex = 0
        ricstatorichpat.SelectedIndex = 0
        ricstatorichpatcod.SelectedIndex = 0

        ricstatorichrinn.SelectedIndex = 0
        ricstatorichrinncod.SelectedIndex = 0
        ricstatorichpatcqc.SelectedIndex = 0
        ricstatorichpatcqccod.SelectedIndex = 0
        ricstatorichcqccard.SelectedIndex = 0
        ricstatorichcqccardcod.SelectedIndex = 0

        eleRicerca.Columns.Item("elecognome").Width = 200
        eleRicerca.Columns.Item("elenome").Width = 200
        eleRicerca.Columns.Item("eledata").Visible = True
        eleRicerca.Columns.Item("elestato").Visible = True
        eleRicerca.Columns.Item("elefoto").Visible = True
        eleRicerca.Columns.Item("elefirma").Visible = True
        eleRicerca.Columns.Item("elemotivo").Visible = False
        eleRicerca.Columns.Item("elestatodata").Visible = False
        eleRicerca.Columns.Item("eleanomalia").Visible = False
        eleRicerca.Columns.Item("elepagam").Visible = False
        Me.GroupRicerca.Focus()
    End Sub

End Class
