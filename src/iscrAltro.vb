' Declares the state of the iscrAltro Windows Forms form: designer-created controls on tab pages,
' panels and group boxes, plus fields for smart-card reader handles, an OLE DB connection and
' adapter, a MySQL command and transaction, printing, and lists that group combo boxes, check
' boxes and date controls. Apart from the three constants at the end, no field is given a value
' here. Reference fields therefore start as Nothing, numeric fields at 0, Booleans at False and
' DateTime fields at DateTime.MinValue until code assigns them. Controls are declared WithEvents
' so their events can be handled through Handles clauses.
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Collections.Generic
Imports System.Security.Cryptography
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Web.HttpUtility
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Security.Policy
Imports System.Windows.Forms
Imports HtmlAgilityPack
Imports Newtonsoft.Json.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrAltro
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend, so the rest of the assembly can reach it but code outside
    ''' cannot. WithEvents lets a method name it in a Handles clause, and the handler is re-attached
    ''' whenever a new instance is assigned to the field.
    ''' </summary>
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents moti11 As GarbeTo.MyTextBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents cost11 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents staestPerm As System.Windows.Forms.ComboBox
    Friend WithEvents tabPrivacy As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents privCb1no As System.Windows.Forms.CheckBox
    Friend WithEvents privCb1ok As System.Windows.Forms.CheckBox
    Friend WithEvents privCb2no As System.Windows.Forms.CheckBox
    Friend WithEvents privCb2ok As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents BtnNotaInf As System.Windows.Forms.Button
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page and keeps raising it while the handler sets
    ''' HasMorePages to True, so page drawing is tied to this WithEvents field.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    Friend WithEvents INDIEMAIL As GarbeTo.MyTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents panPagopa As System.Windows.Forms.Panel
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents btnShowPa As System.Windows.Forms.Button
    Friend WithEvents pagopa As GarbeTo.MyTextBox
    Friend WithEvents btnGenIUV As System.Windows.Forms.Button
    Friend WithEvents BtnSalCred As System.Windows.Forms.Button
    Friend WithEvents btnAcc As System.Windows.Forms.Button
    Friend WithEvents btnTS As System.Windows.Forms.Button
    Friend WithEvents picDiacri As System.Windows.Forms.PictureBox
    Friend WithEvents nDia As System.Windows.Forms.Button
    Friend WithEvents cDia As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents btnPunti As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents picunCheckppg As System.Windows.Forms.PictureBox
    Friend WithEvents btnRistampaPPG As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ppStampa As GarbeTo.MyTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ppBtnAgg As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ppDatins As GarbeTo.MiaData
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents ppStatoCod As System.Windows.Forms.ComboBox
    Friend WithEvents btnInviappg As System.Windows.Forms.Button
    Friend WithEvents btnCancPPG As System.Windows.Forms.Button
    Friend WithEvents btnModppg As System.Windows.Forms.Button
    Friend WithEvents btnVisPPG As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ppDescrCM As GarbeTo.MyTextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ppDatVis As GarbeTo.MiaData
    Friend WithEvents picCheckppg As System.Windows.Forms.PictureBox
    Friend WithEvents cbStampaPM As System.Windows.Forms.CheckBox
    Friend WithEvents GroupPag As System.Windows.Forms.GroupBox
    Friend WithEvents btnRiPagPP As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ppTipPag As System.Windows.Forms.ComboBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ppIdPagam As GarbeTo.MyTextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' idRichPApp is the only control field here declared Public, so it is reachable from outside
    ''' the assembly as well as from within it.
    ''' </summary>
    Public WithEvents idRichPApp As GarbeTo.MyTextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents pagopapp As GarbeTo.MyTextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents MostraRegistri As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents nreg As GarbeTo.MyTextBox
    Friend WithEvents datreg As GarbeTo.MiaData
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents nregpp As GarbeTo.MyTextBox
    Friend WithEvents datregPP As GarbeTo.MiaData
    Friend WithEvents response As System.Windows.Forms.RichTextBox
    Friend WithEvents ppProvVis As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnAddPr As System.Windows.Forms.Button
    Friend WithEvents btnModPr As System.Windows.Forms.Button
    Friend WithEvents btnEliPr As System.Windows.Forms.Button
    Friend WithEvents labTitolo As System.Windows.Forms.Label
    ''' <summary>
    ''' Text-box columns display and edit their cell values as text, so any numeric content in these
    ''' columns has to be parsed before it is used in calculations.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgDescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgModi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgImp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Both handles are IntPtr.Zero until assigned, so comparing them with IntPtr.Zero tells
    ''' whether a context or card handle has been stored yet.
    ''' </summary>
    Dim hContext As IntPtr, hCard As IntPtr
    Dim retval As Integer
    ''' <summary>
    ''' VBFixedString only tells the VB file and length functions to treat the field as 256
    ''' characters. It does not allocate or pad the string, which stays Nothing until assigned.
    ''' </summary>
    <VBFixedString(256)> Dim readers As String
    <VBFixedString(256)> Dim groups As String
    Dim pcchReaders As Long
    Dim activeprotocol As IntPtr
    Dim readerlen As Integer
    Dim szReaderName As String
    Dim SW1 As IntPtr, SW2 As IntPtr
    ''' <summary>
    ''' Though named like smart-card API constants, these are ordinary Integer variables, not Const,
    ''' so each holds 0 until code stores the needed value in it.
    ''' </summary>
    Dim scard_protocol_t0_or_t1 As Integer
    Dim SCARD_SHARE_SHARED As Integer
    Dim SCARD_SCOPE_USER As Integer
    Dim SCARD_SCOPE_SYSTEM As Integer
    ''' <summary>
    ''' These flags all start False, so any check on them before they are set sees the negative
    ''' case.
    ''' </summary>
    Dim savevariaz As Boolean
    Dim caricato As Boolean
    Dim messag As String
    Dim domanda As Boolean
    Dim iscrarchiviato As Boolean

    ''' <summary>
    ''' These public lists are declared without New, so they are Nothing until an instance is
    ''' assigned. Reading Count or indexing them before then throws NullReferenceException.
    ''' </summary>
    Public matrPatPData As List(Of MiaData)
    Public matrPatP As List(Of CheckBox)
    ''' <summary>
    ''' One As clause gives all ten names the type List(Of ComboBox). Like the five on the next
    ''' line, each is Nothing until a list is created for it.
    ''' </summary>
    Dim matrannAM, matrannA1, matrannA2, matrannA, matrannB1, matrannB, matrannC1, matrannC, matrannD1, matrannD As List(Of ComboBox)
    Dim matrannBE, matrannC1E, matrannCE, matrannD1E, matrannDE As List(Of ComboBox)
    ''' <summary>
    ''' Each entry of matrANN is itself a List(Of ComboBox), so matrANN(i)(j) reaches a single combo
    ''' box, and both indexes must be below the respective Count values.
    ''' </summary>
    Public matrANN As List(Of List(Of ComboBox))

    ''' <summary>
    ''' Unassigned DateTime fields hold DateTime.MinValue, so computing a duration from them before
    ''' both are set gives a meaningless span.
    ''' </summary>
    Dim iniziata, finita As DateTime
    ''' <summary>
    ''' A FileStream keeps its operating-system file handle open until Close or Dispose is called on
    ''' it, so the file stays locked while this field holds an open stream.
    ''' </summary>
    Dim filstr As FileStream
    ''' <summary>
    ''' The OLE DB connection and adapter form a separate data path from the MySQL objects declared
    ''' below.
    ''' </summary>
    Dim ConnData As OleDbConnection
    Dim DataAdapter As OleDbDataAdapter
    Dim SEX As String
    Dim orarioprelievo As DateTime
    ''' <summary>
    ''' Despite its name, OleDbTran is a MySqlTransaction. It can apply only to MySqlCommand objects
    ''' on the MySQL connection it was begun on, never to the OleDbConnection above.
    ''' </summary>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand
    Dim OleDbTran As MySql.Data.MySqlClient.MySqlTransaction

    ''' <summary>
    ''' All four counters start at 0 until code assigns them.
    ''' </summary>
    Dim nIdnota, nIdcqc, nIddocum, nIdPatenti As Integer

    ''' <summary>
    ''' The array is declared without bounds, so tuttelepat is Nothing until an array is assigned
    ''' and its Length cannot be read before then.
    ''' </summary>
    Dim tuttelepat() As abilitPat

    ''' <summary>
    ''' These values are the Win32 WM_SYSCOMMAND message and its minimize and close command codes.
    ''' Win32 reserves the low four bits of the command value, so a comparison with these codes
    ''' masks wParam with &amp;HFFF0 first.
    ''' </summary>
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112

    'fine matrici e liste
    '---------------------------------------------------------------------------------------------------------
End Class
