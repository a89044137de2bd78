' Fills code lists from the main menu's dAutoscuole grid, sets the status filter combos to their
' first entries, and coordinates this window with the application's other open forms. Minimising
' this window from the system menu hides every other open form. Activating it shows and restores
' every open form again, so the two handlers work as a pair. A system-menu close is swallowed
' while attesa is visible and otherwise disposes the form, as the back button also does after
' setting arresta and clearing stoppaws.
Imports System.Drawing.Printing
Imports System.Web
Imports GarbeTo.modulemotor
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Text.Json.Serialization

Imports System.Net.Http.Json

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid columns and controls are declared WithEvents so handlers in the class can bind to them
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents msgattesa2 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TIPOISCRSIGLE As ComboBox
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents eleufficio As DataGridViewTextBoxColumn
    Friend WithEvents eleCodaut As DataGridViewTextBoxColumn
    Friend WithEvents elecogn As DataGridViewTextBoxColumn
    Friend WithEvents elenom As DataGridViewTextBoxColumn
    Friend WithEvents elestatino As DataGridViewTextBoxColumn
    Friend WithEvents eledata As DataGridViewTextBoxColumn
    Friend WithEvents eleStatoPratica As DataGridViewTextBoxColumn
    Friend WithEvents eleidpagamento As DataGridViewTextBoxColumn
    Friend WithEvents eleesito As DataGridViewTextBoxColumn
    Friend WithEvents tipoiscrn As DataGridViewTextBoxColumn
    Friend WithEvents elenumero As DataGridViewTextBoxColumn
    Friend WithEvents eleautosc As DataGridViewTextBoxColumn
    Friend WithEvents elecognome As DataGridViewTextBoxColumn
    Friend WithEvents elenome As DataGridViewTextBoxColumn
    Friend WithEvents eleprotocollo As DataGridViewTextBoxColumn
    Friend WithEvents eledatarec As DataGridViewTextBoxColumn
    Friend WithEvents ELETIPOISCR As DataGridViewTextBoxColumn
    Friend WithEvents elestato As DataGridViewTextBoxColumn
    Friend WithEvents elemotivo As DataGridViewTextBoxColumn
    Friend WithEvents eletipcqc As DataGridViewTextBoxColumn
    Friend WithEvents elestatodata As DataGridViewTextBoxColumn
    Friend WithEvents elefirma As DataGridViewTextBoxColumn
    Friend WithEvents elefoto As DataGridViewTextBoxColumn
    Friend WithEvents eleanomalia As DataGridViewTextBoxColumn
    Friend WithEvents elepagam As DataGridViewTextBoxColumn
    Friend WithEvents eleutente As DataGridViewTextBoxColumn
    Friend WithEvents elepassword As DataGridViewTextBoxColumn
    Friend WithEvents elemctc As DataGridViewTextBoxColumn
    Friend WithEvents elerec As DataGridViewCheckBoxColumn
    Friend WithEvents elesitorecupero As DataGridViewTextBoxColumn
    Friend WithEvents PANESAMI As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents autEsami As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents recuCQCcod As ComboBox
    Friend WithEvents recuCQC As ComboBox
    Friend WithEvents recuRinn As ComboBox
    Friend WithEvents recrRinncod As ComboBox
    Friend WithEvents recuDUP As ComboBox
    Friend WithEvents recuDUPcod As ComboBox

    ''' <summary>
    ''' Set to True by the back button just before the form is disposed.
    ''' </summary>
    Private arresta As Boolean
    ''' <summary>
    ''' Win32 system-command codes: SC_MINIMIZE and SC_CLOSE arrive in the WParam of WM_SYSCOMMAND
    ''' when the window's minimise or close commands are used.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    Private Const WM_SYSCOMMAND As Integer = &H112
    Protected Overrides Sub WndProc(ByRef m As Message)
        Dim i As Form
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of WParam internally, so they are masked off
                ' before comparing; for example &HF061 becomes &HF060 and still matches SC_CLOSE.
                Dim msg As Integer = m.WParam.ToInt32() And &HFFF0

                If msg = SC_MINIMIZE Then
                    ' Forms are compared by Name, so another open form that shares this form's
                    ' Name stays visible.
                    For Each i In Application.OpenForms
                        If i.Name <> Me.Name Then
                            i.Visible = False
                        End If
                    Next
                End If

                If msg = SC_CLOSE Then
                    ' Exiting before MyBase.WndProc keeps the default close handling from running,
                    ' so the window stays open while attesa is shown.
                    If attesa.Visible Then
                        Exit Sub
                    Else
                        Me.Dispose()
                    End If

                End If
        End Select
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Reverses the minimise handling in WndProc by showing and restoring every open form, this one
    ''' included; On Error Resume Next lets the loop go on if one form fails to change.
    ''' </summary>
    Private Sub Stampe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        On Error Resume Next
        Dim form As Form
        For Each form In Application.OpenForms
            form.Visible = True
            form.WindowState = FormWindowState.Normal
        Next
    End Sub

    Private Sub BtnBack_Click(sender As Object, e As EventArgs) Handles BtnBack.Click
        arresta = True
        stoppaws = False
        Me.Dispose()

    End Sub

    Private Sub sistArchivi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Cells whose codaut value is Nothing are skipped, so codautos and autEsami receive the
        ' same codes in the same grid order.
        For i = 0 To frmmenu.dAutoscuole.RowCount - 1
            If frmmenu.dAutoscuole.Item("codaut", i).Value IsNot Nothing Then
                codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
                autEsami.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
            End If
        Next
        ' With more than two codes the first entry is selected, and with one or two codes the
        ' second entry is selected.
        If codautos.Items.Count > 2 Then
            codautos.SelectedIndex = 0
        Else
            If codautos.Items.Count > 0 Then
                codautos.SelectedIndex = 1
            Else
                codautos.SelectedIndex = 0
            End If
        End If
        autEsami.SelectedIndex = 0

        ' stoppaws is cleared here as well as by the back button, so each opening of the form
        ' starts with it False.
        stoppaws = False
        ListTipi.SelectedIndex = 0

        ' Each status combo and its cod companion are set to index 0 together, so each pair starts
        ' on the same position.
        dstatorichiesta.SelectedIndex = 0
        dstatorichiestacod.SelectedIndex = 0
        rstatorichiesta.SelectedIndex = 0
        rstatorichiestacod.SelectedIndex = 0
        ccstatorichiesta.SelectedIndex = 0
        ccstatorichiestacod.SelectedIndex = 0
        qstatorichiesta.SelectedIndex = 0
        qstatorichiestacod.SelectedIndex = 0

    End Sub

End Class
