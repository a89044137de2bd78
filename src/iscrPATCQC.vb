' Declares the state of a Windows Forms form. Its controls are exposed as Friend WithEvents
' fields, so Handles clauses can bind to their events. Alongside them sit Win32 system-command
' constants, MySQL and OleDb data-access objects, and collections organised by fifteen category
' suffixes running from AM to DE. Those collections are the check box and date lists, the
' per-suffix combo lists, their container matrANN, and the fifteen-slot tuttelepat array. Every
' collection here starts empty or zeroed, so any code that indexes it depends on its having been
' filled first.
Imports System.Runtime.InteropServices
Imports System.Security.Policy
Imports Org.BouncyCastle.Asn1.Cms
Imports System.Text.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrPATCQC
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents request As System.Windows.Forms.RichTextBox
    Friend WithEvents BTMRECU As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tipcorso As System.Windows.Forms.ComboBox
    Friend WithEvents motrichCQC As System.Windows.Forms.ComboBox
    Friend WithEvents motirich As System.Windows.Forms.ComboBox
    Friend WithEvents datfincorso As MiaData
    Friend WithEvents btnVediAnnot As System.Windows.Forms.Button
    Friend WithEvents btnImpPrezzi As System.Windows.Forms.Button
    Friend WithEvents tabPrivacy As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents privCb2no As CheckBox
    Friend WithEvents privCb2ok As CheckBox
    Friend WithEvents Label29 As Label
    Friend WithEvents privCb1no As CheckBox
    Friend WithEvents privCb1ok As CheckBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents BtnNotaInf As Button
    Friend WithEvents documentodastampare As Printing.PrintDocument
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents impoold As TextBox
    Friend WithEvents dataaccold As MiaData
    Friend WithEvents cmbCausaliCod As ComboBox
    Friend WithEvents txtCausale As MyTextBox
    Friend WithEvents INDIEMAIL As MyTextBox
    Friend WithEvents siglaCia As MyTextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents provCia As ComboBox
    Friend WithEvents Label76 As Label
    Friend WithEvents txtNote As MyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents indiSped As MyTextBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents ProvSped As ComboBox
    Friend WithEvents ncivSped As MyTextBox
    Friend WithEvents topoSped As MyTextBox
    Friend WithEvents CapSped As MyTextBox
    Friend WithEvents LocSped As MyTextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents spedpat3 As RadioButton
    Friend WithEvents spedpat2 As RadioButton
    Friend WithEvents spedpat1 As RadioButton
    Friend WithEvents Label95 As Label
    Friend WithEvents cbExtraTime As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents dInizio As MiaData
    Friend WithEvents Label37 As Label
    Friend WithEvents dComun As MiaData
    Friend WithEvents Label36 As Label
    Friend WithEvents cbModulo As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents cbdecreto As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents panPagopa As Panel
    Friend WithEvents Label48 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents pagopa As MyTextBox
    Friend WithEvents btnGenIUV As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Label102 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents ncqccard As MyTextBox
    Friend WithEvents btnAcc As Button
    Friend WithEvents btnTS As Button
    Friend WithEvents nDia As Button
    Friend WithEvents cDia As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents picDiacri As PictureBox
    Friend WithEvents txtidvariaz As TextBox
    Friend WithEvents btnAddPr As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents labTitolo As Label
    Friend WithEvents btnModPr As Button
    Friend WithEvents btnDelPr As Button
    Friend WithEvents dgDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgModi As DataGridViewTextBoxColumn
    Friend WithEvents dgImp As DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As DataGridViewTextBoxColumn
    Friend WithEvents Label56 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents dettPAes As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents pagopaes As MyTextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents scadM As MiaData
    Friend WithEvents scadP As MiaData

    ''' <summary>
    ''' 61472 is &amp;HF020 and 61536 is &amp;HF060, the Win32 SC_MINIMIZE and SC_CLOSE command
    ''' values carried in the wParam of a system-command message.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = 61472
    Private Const SC_CLOSE As Integer = 61536
    ''' <summary>
    ''' 274 is &amp;H0112, the Win32 WM_SYSCOMMAND message identifier that carries the SC_ values
    ''' above.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = 274
    Dim messag As String
    Dim iscrarchiviato As Boolean

    ''' <summary>
    ''' The command and the transaction are form-level fields, so a transaction can stay open across
    ''' several method calls; under the MySQL client, a command joins it only when its Transaction
    ''' property is set to it.
    ''' </summary>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' Despite its prefix, this holds a MySQL transaction, not an OleDb one.
    ''' </summary>
    Dim OleDbTran As MySql.Data.MySqlClient.MySqlTransaction
    Dim nidpagesa As Integer
    Dim domanda As Boolean
    ''' <summary>
    ''' These lists are created empty with the form. The form declares fifteen CBp check boxes and
    ''' fifteen data date controls, one for each suffix from AM to DE.
    ''' </summary>
    Public matrPatPData As New List(Of MiaData)
    Public matrPatP As New List(Of CheckBox)
    ''' <summary>
    ''' The form declares five combos, ann1 to ann5, for each of the fifteen suffixes these lists use:
    ''' AM, A1, A2, A, B1, B, C1, C, D1, D, BE, C1E, CE, D1E, DE.
    ''' </summary>
    Dim matrannAM As New List(Of ComboBox)
    Dim matrannA1 As New List(Of ComboBox)
    Dim matrannA2 As New List(Of ComboBox)
    Dim matrannA As New List(Of ComboBox)
    Dim matrannB1 As New List(Of ComboBox)
    Dim matrannB As New List(Of ComboBox)
    Dim matrannC1 As New List(Of ComboBox)
    Dim matrannC As New List(Of ComboBox)
    Dim matrannD1 As New List(Of ComboBox)
    Dim matrannD As New List(Of ComboBox)
    Dim matrannBE As New List(Of ComboBox)
    Dim matrannC1E As New List(Of ComboBox)
    Dim matrannCE As New List(Of ComboBox)
    Dim matrannD1E As New List(Of ComboBox)
    Dim matrannDE As New List(Of ComboBox)
    ''' <summary>
    ''' Holds the per-suffix combo lists, so a combo is reached in two steps, first the list and
    ''' then the combo within it. The outer list starts empty, so indexing it before anything is
    ''' added throws ArgumentOutOfRangeException.
    ''' </summary>
    Public matrANN As New List(Of List(Of ComboBox))
    ''' <summary>
    ''' Both default to DateTime.MinValue until they are assigned.
    ''' </summary>
    Dim iniziata, finita As DateTime
    ''' <summary>
    ''' Being a form-level field, the stream keeps its file handle open until it is disposed, not
    ''' just until the method that opened it returns.
    ''' </summary>
    Dim filstr As System.IO.FileStream

    ''' <summary>
    ''' The OleDb connection and adapter sit beside the MySQL command and transaction, so this form
    ''' works with two separate data providers.
    ''' </summary>
    Dim ConnData As OleDb.OleDbConnection
    Dim DataAdapter As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' All five integers start at 0 until assigned.
    ''' </summary>
    Dim Itipdoc, nIddocum, nIdnota, idrecap, nIdPatenti As Integer
    Dim SEX As String
    Dim idcqcest As Integer
    Dim savevariaz As Boolean

    ''' <summary>
    ''' One abilitazioni id per category (index 0 AM .. 14 DE); 0 means no stored row.
    ''' </summary>
    Dim tuttelepat(14) As abilitPat
End Class
