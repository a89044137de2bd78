' Declares part of a Windows Forms form class: the controls it holds, lists that group those
' controls, MySQL command and transaction fields, and Win32 system-command constants. Every
' control field is declared WithEvents, so event handlers can bind to it by name. The public lists
' expose groups of check boxes and text boxes to code outside the form, while the Dim lists stay
' private to it. The constants are suited to comparing window messages against the system menu's
' minimize and close commands.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.Design
Imports System.Threading.Thread
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a different control to one of these fields detaches handlers
    ''' declared with Handles from the old control and attaches them to the new one. A field that is
    ''' still Nothing raises no events.
    ''' </summary>
    Friend WithEvents Label89 As Label
    Friend WithEvents GroupCert As GroupBox
    Friend WithEvents GroupDup As GroupBox
    Friend WithEvents npatpossD As MyTextBox
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents tPatEli As MyTextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents tPatPoss As MyTextBox
    Friend WithEvents tPatrich As MyTextBox
    ''' <summary>
    ''' These check boxes form families that share a suffix: A, B, A1, A2, AM and BE, combined with
    ''' the prefixes CBp, CBr and CBe.
    ''' </summary>
    Friend WithEvents CBpA As CheckBox
    Friend WithEvents CBrB As CheckBox
    Friend WithEvents CBrA As CheckBox
    Friend WithEvents CBpB As CheckBox
    Friend WithEvents CBeA As CheckBox
    Friend WithEvents CBpA2 As CheckBox
    Friend WithEvents CBrB1 As CheckBox
    Friend WithEvents CBpB1 As CheckBox
    Friend WithEvents CBrA2 As CheckBox
    Friend WithEvents CBeA2 As CheckBox
    Friend WithEvents CBeA1 As CheckBox
    Friend WithEvents CBeAM As CheckBox
    Friend WithEvents CBrA1 As CheckBox
    Friend WithEvents CBpA1 As CheckBox
    Friend WithEvents CBrAM As CheckBox
    Friend WithEvents CBpAM As CheckBox
    ''' <summary>
    ''' These five text boxes share the AM suffix with CBpAM, CBrAM and CBeAM.
    ''' </summary>
    Friend WithEvents ann1AM As MyTextBox
    Friend WithEvents ann2AM As MyTextBox
    Friend WithEvents ann3AM As MyTextBox
    Friend WithEvents ann4AM As MyTextBox
    Friend WithEvents ann5AM As MyTextBox
    Friend WithEvents CBpBE As CheckBox
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents PanAbilit As Panel
    Friend WithEvents GAbilitazioni As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtObbGui As MyTextBox
    Friend WithEvents txtreaz As MyTextBox
    Friend WithEvents txtExtraT As MyTextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents txtabcm As MyTextBox
    Friend WithEvents Label103 As Label
    Friend WithEvents provspedcqc As MyTextBox
    Friend WithEvents ncivspedcqc As MyTextBox
    Friend WithEvents indispedcqc As MyTextBox
    Friend WithEvents topospedcqc As MyTextBox
    Friend WithEvents capspedcqc As MyTextBox
    Friend WithEvents locspedcqc As MyTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents tmpExtraxcqc As MyTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents corsprovdup As MyTextBox
    Friend WithEvents corsfinedup As MyTextBox
    Friend WithEvents corstipodup As MyTextBox
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents corsautdup As MyTextBox
    Friend WithEvents Label108 As Label
    Friend WithEvents TIPRICH As MyTextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents corscqcdup As MyTextBox
    Friend WithEvents Label109 As Label
    Friend WithEvents panconv As Panel
    Friend WithEvents pandup As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents cmann5 As MyTextBox
    Friend WithEvents cmann4 As MyTextBox
    Friend WithEvents cmann3 As MyTextBox
    Friend WithEvents cmann2 As MyTextBox
    Friend WithEvents cmann1 As MyTextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents cmAbiposs As MyTextBox
    Friend WithEvents btnVediAnnot As Button
    Friend WithEvents Label55 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents cmLocvisita As MyTextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents statorichiestacod As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents MODULO As MyTextBox
    Friend WithEvents DECRETO As MyTextBox
    Friend WithEvents DCOMUN As MyTextBox
    Friend WithEvents DINIZ As MyTextBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents abieli As MyTextBox
    Friend WithEvents corsndecdup As MyTextBox
    Friend WithEvents corsmoddup As MyTextBox
    Friend WithEvents corsinidup As MyTextBox
    Friend WithEvents corsdcomdup As MyTextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents picDiacri As PictureBox

    ''' <summary>
    ''' Dim at class level makes this field Private. Because it is typed Object, it can hold any
    ''' reference, but calling members through it is late-bound.
    ''' </summary>
    Dim formdaaprire As Object
    ''' <summary>
    ''' These lists are Public, so other forms can read them. They are created empty with the form and
    ''' filled by dettaglio_Load.
    ''' </summary>
    Public vmatrPatPData As New List(Of MyTextBox)
    ''' <summary>
    ''' Public lists can be read and changed by other forms. Because each list is created with New,
    ''' reading one before it is filled gives Count 0 rather than a NullReferenceException.
    ''' </summary>
    Public vmatrPatR As New List(Of CheckBox)
    Public vmatrPatP As New List(Of CheckBox)
    Public vmatrPatE As New List(Of CheckBox)
    Public vmatrIndT As New List(Of CheckBox)
    ''' <summary>
    ''' These Dim lists are private to the form. Their suffixes AM, A1, A2, B1, BE, C1E and so on
    ''' mirror the check-box families above.
    ''' </summary>
    Dim vmatrannAM As New List(Of MyTextBox)
    Dim vmatrannA1 As New List(Of MyTextBox)
    Dim vmatrannA2 As New List(Of MyTextBox)
    Dim vmatrannA As New List(Of MyTextBox)
    Dim vmatrannB1 As New List(Of MyTextBox)
    Dim vmatrannB As New List(Of MyTextBox)
    Dim vmatrannC1 As New List(Of MyTextBox)
    Dim vmatrannC As New List(Of MyTextBox)
    Dim vmatrannD1 As New List(Of MyTextBox)
    Dim vmatrannD As New List(Of MyTextBox)
    Dim vmatrannBE As New List(Of MyTextBox)
    Dim vmatrannC1E As New List(Of MyTextBox)
    Dim vmatrannCE As New List(Of MyTextBox)
    Dim vmatrannD1E As New List(Of MyTextBox)
    Dim vmatrannDE As New List(Of MyTextBox)
    ''' <summary>
    ''' Each element is itself a list, so a text box is reached as vmatrANN(i)(j). Both indexes are
    ''' zero-based, so with three inner lists vmatrANN(3) throws ArgumentOutOfRangeException.
    ''' </summary>
    Public vmatrANN As New List(Of List(Of MyTextBox))
    Public vmatrANNCcert As New List(Of MyTextBox)
    ''' <summary>
    ''' Both fields are MySQL client types. A MySqlCommand runs inside a transaction only when its
    ''' Transaction property refers to that transaction and its Connection is the connection that
    ''' began it.
    ''' </summary>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand
    Dim oledbtran As MySql.Data.MySqlClient.MySqlTransaction
    ''' <summary>
    ''' &amp;HF020 and &amp;HF060 are the Win32 system-command codes for minimize and close. Int32
    ''' and Integer are the same type in Visual Basic.
    ''' </summary>
    Private Const SC_MINIMIZE As Int32 = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' 274 is the decimal form of &amp;H112, the WM_SYSCOMMAND message number. A WndProc override
    ''' can compare Message.Msg with this value and WParam with the codes above to act on minimize
    ''' or close requests.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = 274

End Class
