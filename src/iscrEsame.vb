' Declares the fields of a designer-generated Windows Forms form: WithEvents references to its
' labels, buttons, check boxes, combo boxes, masked and custom text boxes, date controls and grid
' columns, followed by private working state. No control is created here. WithEvents lets Handles
' clauses in the class attach to each control, and assigning a new object to one of these fields
' moves those handlers to it. The working state includes lists that group check boxes and combo
' boxes, id counters, database command and connection objects, and a fixed fifteen-slot array, all
' shared by the form's methods as fields rather than passed between them.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports iTextSharp.text
Imports iTextSharp.text.exceptions
Imports iTextSharp.text.pdf
Imports iTextSharp.text.pdf.parser
Imports MySql.Data.MySqlClient
Imports Org.BouncyCastle.Bcpg
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Web


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class iscrEsame
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Most controls here are Friend, but this one and a few others are Public, so code outside the
    ''' assembly can also reach them. Replacing one of these fields from outside unhooks its
    ''' Handles-bound events from the old control.
    ''' </summary>
    Public WithEvents filefirma As Label
    Public WithEvents filefoto As Label
    Public WithEvents datvis As MiaData
    Public WithEvents codmed As MyTextBox
    Public WithEvents idpagass As MyTextBox
    Friend WithEvents scaddoc As MiaData
    Friend WithEvents scad As MiaData
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label190 As Label
    Friend WithEvents moti11 As MyTextBox
    Friend WithEvents Label188 As Label
    Friend WithEvents Label189 As Label
    Friend WithEvents cost11 As TextBox
    Friend WithEvents protrecucre As MyTextBox
    Friend WithEvents idpagrecu As MyTextBox
    Friend WithEvents BtnRicProt As Button
    Friend WithEvents BTMRECU As Button
    Friend WithEvents Label57 As Label
    Public WithEvents prefprot As MaskedTextBox
    Friend WithEvents Protprec As MaskedTextBox
    Friend WithEvents btnVediAnnot As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents btnImpPrezzi As Button
    Friend WithEvents tabPrivacy As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents privCb2no As CheckBox
    Friend WithEvents cmAggStato As Button
    Friend WithEvents Label153 As Label
    Friend WithEvents cmStatorichCod As ComboBox
    Friend WithEvents Label142 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents cmdatid As MiaData
    Friend WithEvents cmStatorich As ComboBox
    Friend WithEvents provv As ComboBox
    Friend WithEvents Label99 As Label
    Friend WithEvents Locv As MyTextBox
    Friend WithEvents cmbRiclass As ComboBox
    Friend WithEvents Label63 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents cmRitPag As Button
    Friend WithEvents Label64 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents cmPagam As ComboBox
    Friend WithEvents Label79 As Label
    Friend WithEvents cmIdPagam As MyTextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents panCMnopag As Panel
    Friend WithEvents Label89 As Label
    Friend WithEvents panCMselPag As Panel
    Friend WithEvents Label90 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents btnMFF As Button
    Friend WithEvents btnRCM As Button
    Friend WithEvents btnVCM As Button
    Friend WithEvents btnCCM As Button
    Friend WithEvents btnPF As Button
    Friend WithEvents btnMSF As Button
    Friend WithEvents btnSF As Button
    Friend WithEvents btnMPF As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents cbReazione As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents cbExtraTime As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents cbElimA As CheckBox
    Friend WithEvents cbElimAM As CheckBox
    Friend WithEvents cbObbEG As CheckBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents patCerMed As ComboBox
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents noteRich As MyTextBox
    ''' <summary>
    ''' There are fifteen of these check boxes, and their suffixes from DE down to AM match the
    ''' fifteen per-category combo box lists below and the fifteen slots of tuttelepat.
    ''' </summary>
    Friend WithEvents CBeDE As CheckBox
    Friend WithEvents CBeD1E As CheckBox
    Friend WithEvents CBeCE As CheckBox
    Friend WithEvents CBeC1E As CheckBox
    Friend WithEvents CBeBE As CheckBox
    Friend WithEvents CBeD As CheckBox
    Friend WithEvents CBeD1 As CheckBox
    Friend WithEvents CBeC As CheckBox
    Friend WithEvents CBeC1 As CheckBox
    Friend WithEvents CBeB As CheckBox
    Friend WithEvents CBeB1 As CheckBox
    Friend WithEvents CBeA As CheckBox
    Friend WithEvents CBeA2 As CheckBox
    Friend WithEvents CBeA1 As CheckBox
    Friend WithEvents CBeAM As CheckBox
    Friend WithEvents tPatEli As MyTextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents panCertpagoPA As Panel
    Friend WithEvents btnGenIUVmedico As Button
    Friend WithEvents cmpagopa As MyTextBox
    Friend WithEvents btnDettIUV As Button
    Friend WithEvents cmIdRich As MyTextBox
    Friend WithEvents Label100 As Label
    Friend WithEvents panPagopa As Panel
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Public WithEvents idRichPA As MyTextBox
    Friend WithEvents dettPA As Button
    Friend WithEvents pagopa As MyTextBox
    Friend WithEvents btnGenIUV As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Label48 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label101 As Label
    Friend WithEvents Button9 As Button
    Public WithEvents IdRichpaes As MyTextBox
    Friend WithEvents dettPAes As Button
    Friend WithEvents pagopaes As MyTextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents btnAcc As Button
    Friend WithEvents btnTS As Button
    Friend WithEvents Label81 As Label
    Public WithEvents diacritico As CheckBox
    Friend WithEvents picDiacri As PictureBox
    Friend WithEvents nDia As Button
    Friend WithEvents cDia As Button
    Friend WithEvents oCml As MyTextBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Label83 As Label
    Friend WithEvents cmAnn5 As ComboBox
    Friend WithEvents cmAnn3 As ComboBox
    Friend WithEvents cmAnn4 As ComboBox
    Friend WithEvents cmAnn1 As ComboBox
    Friend WithEvents cmAnn2 As ComboBox
    Friend WithEvents Label85 As Label
    Friend WithEvents dApproA As MiaData
    Friend WithEvents Label82 As Label
    Friend WithEvents btnLezione As Button
    Friend WithEvents btnAggRich As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents txtEta As MyTextBox
    Friend WithEvents Label86 As Label
    Friend WithEvents btnAddPr As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents labTitolo As Label
    Friend WithEvents btnModPr As Button
    Friend WithEvents btnDelPr As Button
    ''' <summary>
    ''' Keeping the grid columns as fields lets code address cells through a column object instead
    ''' of a hard-coded index or column name.
    ''' </summary>
    Friend WithEvents dgDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgModi As DataGridViewTextBoxColumn
    Friend WithEvents dgImp As DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these fields Private. Booleans start as False, so each flag reads
    ''' as off until some method sets it.
    ''' </summary>
    Dim arContab As Boolean
    Dim arCermed As Boolean

    Dim iscrarchiviato As Boolean
    Dim domanda As Boolean
    ''' <summary>
    ''' messag starts as Nothing. The = operator treats Nothing as equal to an empty string, but
    ''' calling a member such as Length on it before assignment throws.
    ''' </summary>
    Dim messag As String
    Dim mostrato As Boolean

    ''' <summary>
    ''' These public lists are created empty with the form and filled by iscrizione_Load.
    ''' </summary>
    Public matrPatE As New List(Of CheckBox)
    ''' <summary>
    ''' Every list is created by its field initializer, so it already exists once the form is
    ''' constructed. Adding to it is therefore valid before any load code runs, but the list is
    ''' empty until then.
    ''' </summary>
    Public matrPatPData As New List(Of MiaData)
    Public matrPatR As New List(Of CheckBox)
    Public matrPatP As New List(Of CheckBox)
    Public matrIndT As New List(Of CheckBox)

    ''' <summary>
    ''' These per-category ComboBox lists are created empty with the form and filled by iscrizione_Load.
    ''' </summary>
    Private matrannAM As New List(Of ComboBox)
    Private matrannA1 As New List(Of ComboBox)
    Private matrannA2 As New List(Of ComboBox)
    Private matrannA As New List(Of ComboBox)
    Private matrannB1 As New List(Of ComboBox)
    Private matrannB As New List(Of ComboBox)
    Private matrannC1 As New List(Of ComboBox)
    Private matrannC As New List(Of ComboBox)
    Private matrannD1 As New List(Of ComboBox)
    Private matrannD As New List(Of ComboBox)
    Private matrannBE As New List(Of ComboBox)
    Private matrannC1E As New List(Of ComboBox)
    Private matrannCE As New List(Of ComboBox)
    Private matrannD1E As New List(Of ComboBox)
    Private matrannDE As New List(Of ComboBox)


    ''' <summary>
    ''' The element type is List(Of ComboBox), the same type as the per-category lists above, so one
    ''' entry can hold a reference to a whole category list.
    ''' </summary>
    Public matrANN As New List(Of List(Of ComboBox))
    Public matrprestecn As New List(Of ComboBox)
    ''' <summary>
    ''' This is an Integer list, so its entries are plain values. They are not tied to the combo
    ''' boxes in the lists around it.
    ''' </summary>
    Private matridpt As New List(Of Integer)

    ''' <summary>
    ''' This command stays Nothing until a method assigns it. Once assigned, it persists between
    ''' calls, so code that uses it must first check that it has been set.
    ''' </summary>
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' These id counters start at 0 and live for the whole life of the form. Every method that
    ''' reads or writes them shares the same value.
    ''' </summary>
    Dim nIdnota As Integer
    Dim nIdtarghe As Integer
    Dim nIdvisita As Integer
    Dim nIddocum As Integer
    Dim nIdPatenti As Integer
    Dim nIdcertMed As Integer
    Dim nidpagesa As Integer
    ''' <summary>
    ''' A FileStream held in a field keeps its file handle open until the stream is closed or
    ''' disposed. This can happen outside the method that opened it.
    ''' </summary>
    Dim filstr As System.IO.FileStream
    ''' <summary>
    ''' The connection and the adapter are separate fields. The adapter only reaches the database
    ''' through whatever connection its commands are given.
    ''' </summary>
    Dim ConnData As System.Data.OleDb.OleDbConnection
    Dim DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Dim Itipdoc As Integer
    Dim SEX As String
    Dim PatPrima As String
    Dim eta As Integer
    ''' <summary>
    ''' Under a single As clause both names are declared as Integer, so both start at 0.
    ''' </summary>
    Dim oldcodprot, newcodprot As Integer
    Dim savevariaz As Boolean

    ''' <summary>
    ''' One abilitazioni id per category (index 0 AM .. 14 DE); 0 means no stored row.
    ''' </summary>
    Dim tuttelepat(14) As abilitPat

    ''' <summary>
    ''' This has the same value as the Win32 SC_RESTORE system command, which is passed in the
    ''' wParam of WM_SYSCOMMAND when a minimized or maximized window is restored. With no As clause,
    ''' the constant takes the type Integer from its literal.
    ''' </summary>
    Const SC_RESTORE = &HF120

End Class
