' Main menu form. On load it sets shared values in modulo: a placeholder connection string, a
' False license flag, the program path and the opening of a SOAP envelope. It then calls
' caricadati. Menu buttons open modal dialogs (CONFIG, anagrafe), and afterwards call
' caricaevidenze to refresh the menu. The license-gated buttons first check modulo.OkNo. WndProc
' intercepts the system-menu minimize and close commands. A download-completion handler compares
' the first line of a version file with the running version and can offer an update through
' msgeca.
Imports System.ComponentModel
Imports System.IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmmenu
    Inherits System.Windows.Forms.Form

    Private fineConteggio As DateTime
    ''' <summary>
    ''' Path that MyWebClient_DownloadFileCompleted opens. It must name the downloaded version file
    ''' by the time that handler runs.
    ''' </summary>
    Private fileverifica As String

    ''' <summary>
    ''' Win32 system-command codes compared in WndProc against WParam after its low four bits are
    ''' masked off.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020&
    Private Const SC_CLOSE As Integer = &HF060&
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_RESTORE As Integer = &HF120&

    ''' <summary>
    ''' While this group box is visible, WndProc ignores the system-menu close command.
    ''' </summary>
    Public WithEvents attesa As System.Windows.Forms.GroupBox
    Private components As System.ComponentModel.IContainer

    Friend WithEvents eleidsorgente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletipologia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ncol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleEvento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents doperatori As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumOp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMINATIVO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LIVELLO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codpin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idoperat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents scadenza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cancellato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gbAttivazione As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CreaNewIscrizione As System.Windows.Forms.Button
    Friend WithEvents gbLicenza As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents txtIdlicenza As MyTextBox
    Friend WithEvents txtscadenza As MyTextBox
    Friend WithEvents txttipolic As MyTextBox
    Friend WithEvents stringat As MyTextBox
    Friend WithEvents txtcod As MyTextBox
    Friend WithEvents prikey As System.Windows.Forms.RichTextBox
    Friend WithEvents satiidkey As System.Windows.Forms.RichTextBox
    Friend WithEvents codstatrich As System.Windows.Forms.ComboBox
    Friend WithEvents cbstatoiuv As System.Windows.Forms.ComboBox
    Friend WithEvents dgquiz As System.Windows.Forms.DataGridView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows uses the low four bits of WParam internally, so they are masked off. For
                ' example, &HF062 becomes &HF060 and matches SC_CLOSE.
                Dim command As Integer = m.WParam.ToInt32() And &HFFF0

                ' Minimizing the menu minimizes every open form. The message still reaches
                ' MyBase.WndProc below, which minimizes this form as usual.
                If command = SC_MINIMIZE Then

                    For Each f As Form In Application.OpenForms
                        f.WindowState = FormWindowState.Minimized
                    Next

                End If

                If command = SC_CLOSE Then

                    ' Exiting before MyBase.WndProc swallows the close command, so the window
                    ' stays open while attesa is shown.
                    If attesa.Visible = True Then
                        Exit Sub
                    Else

                        ' Application.Exit followed by End terminates the process at once, so the
                        ' default close handling never runs.
                        Application.Exit()
                        End
                    End If
                End If

        End Select
        ' Any other message, and minimize, get the default handling.
        MyBase.WndProc(m)
    End Sub

    Private Sub frmmenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check, so code on other threads can touch this form's
        ' controls without an exception.
        Control.CheckForIllegalCrossThreadCalls = False
        modulo.strMySqlConn = "NONCONNESSO"
        Me.Text = Me.Text & "  -  Vers. " & My.Application.Info.Version.ToString
        grouProtocollo.ForeColor = Color.Yellow

        ' OkNo starts False, so the license-gated buttons refuse to work until other code sets it
        ' True.
        modulo.OkNo = False
        modulo.posizione = GetPath()

        ' Builds only the opening of a SOAP envelope with a WS-Security UsernameToken, joined with
        ' vbLf. The Envelope, Header, Security and UsernameToken elements are left open, so
        ' whatever uses testasoap must append the token contents and every closing tag.
        modulo.testasoap = "<?xml version=""1.0"" encoding=""utf-8"" ?>"
        modulo.testasoap += vbLf & "<SOAP-ENV:Envelope"
        modulo.testasoap += vbLf & "xmlns:SOAP-ENV=""http://schemas.xmlsoap.org/soap/envelope/"">"
        modulo.testasoap += vbLf & "<SOAP-ENV:Header>"
        modulo.testasoap += vbLf & "<wsse:Security"
        modulo.testasoap += vbLf & "xmlns:wsse=""http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"""
        modulo.testasoap += vbLf & "SOAP-ENV:mustUnderstand=""1"">"
        modulo.testasoap += vbLf & "<wsse:UsernameToken"
        modulo.testasoap += vbLf & "xmlns:wsu=""http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"""
        modulo.testasoap += vbLf & "wsu:Id=""XWSSGID-1253605895203984534550"">"

        ' Runs after all the modulo values above are set, so caricadati can rely on them.
        caricadati()
    End Sub

    Private Sub MyWebClient_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs)
        ' Acts only on a download that was neither cancelled nor failed.
        If e.Cancelled = False AndAlso e.Error Is Nothing Then
            Dim obj As New StreamReader(fileverifica)
            Dim str As String = ""

            Dim al As New ArrayList()
            ' Reads every line into al, but only the first line is used. An empty file leaves al
            ' empty, and Item(0) then throws.
            Do
                str = obj.ReadLine()
                If str IsNot Nothing Then

                    al.Add(str)
                End If
            Loop While Not str Is Nothing
            obj.Close()
            Dim ver As String = Replace(CStr(al.Item(0)), ".", "")
            Dim verfile As String = Replace(Application.ProductVersion.ToString, ".", "")
            If CInt(ver) > CInt(verfile) Then
                msgeca.avviso.Text = "In questo computer risulta installata la versione " & Application.ProductVersion.ToString & " di Ge.C.A. Future ed è disponibile, per l'aggiornamento, la versione " & al.Item(0).ToString & " Si raccomanda di scaricare ed installare sempre gli aggiornamenti."
                msgeca.avviso.Text = msgeca.avviso.Text & " Per procedere con l'installazione premere il pulsante 'DOWNLOAD'"
                msgeca.btndownload.Visible = True
                ' Modal. The handler returns only when the user closes msgeca.
                msgeca.ShowDialog()
            End If

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BtmExit.Click
        ' Errors are ignored so that shutdown always proceeds.
        On Error Resume Next
        ' Processes pending window messages before the application exits. End then stops the
        ' process immediately.
        Application.DoEvents()
        Application.Exit()
        End
    End Sub

    Private Sub BtmConfig_Click(sender As System.Object, e As System.EventArgs) Handles BtmConfig.Click
        CONFIG.ShowDialog()
        ' If CoOper is 99999 after the configuration dialog closes, the user is logged out and the
        ' refresh is skipped.
        If modulo.CoOper = 99999 Then
            btmLogout_Click(Me.btmLogout, New System.EventArgs)
            Exit Sub
        End If
        caricaevidenze()
    End Sub

    Private Sub BtmIscrizioni_Click(sender As System.Object, e As System.EventArgs) Handles BtmIscrizioni.Click
        ' Without a valid license (OkNo False) the dialog is never opened.
        If modulo.OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
            Exit Sub
        End If
        ' anagrafe is a shared form instance reused between calls, so the panel to show is set
        ' before each opening.
        anagrafe.PanIscriz.Visible = True
        anagrafe.ShowDialog()
        caricaevidenze()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles BtmStatePat.Click

        If modulo.OkNo = False Then
            MsgBox("I problemi relativi alla licenza non consentono di utilizzare l'applicazione.")
            Exit Sub
        End If
        ' The search code is reset to 0 both before opening and after closing. The dialog
        ' therefore starts without a search carried over from earlier, and leaves none behind.
        modulo.codicecandidatoricerca = 0
        anagrafe.Text = "Gestione Fogli Rosa e Patenti"
        ' This mode hides the enrolment panel and shows the pink-sheet/licence panel on the same
        ' anagrafe instance. It also renames its title.
        anagrafe.PanIscriz.Visible = False
        anagrafe.panFRPAT.Visible = True
        anagrafe.ShowDialog()
        modulo.codicecandidatoricerca = 0
        ' Refreshes the menu data after the dialog closes, as the other buttons do.
        caricaevidenze()

    End Sub

End Class
