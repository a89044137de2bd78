' Declares the controls and private state of a Windows Forms form, and holds no logic of its own.
' Because the class is Partial, these members are shared with every other declaration of
' iscrCorso. WithEvents lets Handles clauses in those declarations attach event handlers to the
' controls.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports System.Net.Http
Imports HtmlAgilityPack
Imports System.IO.Path
Imports iTextSharp.text
Imports System.Drawing.Imaging
Imports CIE.MRTD.SDK
Imports MySql.Data.MySqlClient
Imports System.Text.Json

Imports GarbeTo.CQC.Operation
Imports System.IO
Imports GarbeTo.FirebaseSistema
Imports GarbeTo.FirebaseManager


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class iscrCorso
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents controls can be reached from anywhere in the assembly, and a Handles
    ''' clause can wire their events.
    ''' </summary>
    Friend WithEvents labcqccap As Label
    Friend WithEvents lidcorso As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BTMRECU As Button
    Friend WithEvents txtNote As MyTextBox
    Friend WithEvents ncqcposs As MyTextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents panCQC As Panel
    ''' <summary>
    ''' Unlike most controls here, this combo box is Public, so code outside the assembly can also
    ''' reach it, as can cmbCorsi.
    ''' </summary>
    Public WithEvents cmbCQCrich As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents lorecqc As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents lncorsocqc As Label
    Public WithEvents cmbCorsi As ComboBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents dataregCQC As MiaData
    Friend WithEvents ldatainiziocqc As Label
    Friend WithEvents ldatafinecqc As Label
    Friend WithEvents nregCQC As MyTextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents corsCQCposs As ComboBox
    Friend WithEvents Label27 As Label
    Friend WithEvents cbmTipicorsosigle As ComboBox
    Friend WithEvents protRichPat As MyTextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents tipcap As ComboBox
    Friend WithEvents ltipocorsoassociato As Label
    Friend WithEvents tabPrivacy As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents privCb2no As CheckBox
    Friend WithEvents privCb2ok As CheckBox
    Friend WithEvents Label24 As Label
    Friend WithEvents privCb1no As CheckBox
    Friend WithEvents privCb1ok As CheckBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents BtnNotaInf As Button
    ''' <summary>
    ''' The PrintDocument raises a PrintPage event for each page. WithEvents lets a handler draw the
    ''' page content.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents dataaccold As MiaData
    Friend WithEvents cmbCausaliCod As ComboBox
    Friend WithEvents txtCausale As MyTextBox
    Friend WithEvents impoold As TextBox
    Friend WithEvents INDIEMAIL As MyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents btnApp As Button
    Friend WithEvents btnAcc As Button
    Friend WithEvents btnTS As Button
    Friend WithEvents picDiacri As PictureBox
    Friend WithEvents nDia As Button
    Friend WithEvents cDia As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents diacritico As CheckBox
    Friend WithEvents txtidvariaz As TextBox
    Friend WithEvents btnAddPr As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents cmbcostrem As ComboBox
    Friend WithEvents labTitolo As Label

    ''' <summary>
    ''' The fields from here on are plain state rather than designer controls. Each one starts at
    ''' its type default: 0 for Integer, False for Boolean, Nothing for String and reference types.
    ''' </summary>
    Private nidpagesa As Integer
    Private iscrarchiviato As Boolean
    Private messag As String
    Private domanda As Boolean
    Private tipocorsocqc As String
    Private emailprima As String
    ''' <summary>
    ''' These public lists are Nothing until something assigns a New list, so calling Add on them
    ''' before that throws NullReferenceException.
    ''' </summary>
    Public matrPatPData As List(Of MiaData)
    Public matrPatP As List(Of CheckBox)
    ''' <summary>
    ''' A single statement declares six separate lists, and each is Nothing until it is created.
    ''' </summary>
    Private matrannAM, matrannA1, matrannA2, matrannA, matrannB1, matrannB As List(Of ComboBox)
    Private matrannC1, matrannC As List(Of ComboBox)
    Private matrannD1, matrannD As List(Of ComboBox)
    Private matrannBE, matrannC1E, matrannCE, matrannD1E, matrannDE As List(Of ComboBox)
    ''' <summary>
    ''' This field is a list whose items are ComboBox lists, so both the outer list and each inner
    ''' list must be created before use.
    ''' </summary>
    Public matrANN As List(Of List(Of ComboBox))
    ''' <summary>
    ''' Until assigned, both DateTime fields hold DateTime.MinValue.
    ''' </summary>
    Private iniziata As DateTime
    Private finita As DateTime
    ''' <summary>
    ''' A FileStream keeps its file handle open until it is closed or disposed.
    ''' </summary>
    Private filstr As FileStream
    Private ConnData As OleDbConnection
    Private DataAdapter As OleDbDataAdapter
    Private Itipdoc As Integer
    Private SEX As String
    Private PatPrima As String
    Private eta As Integer
    Private orarioprelievo As DateTime
    Private savevariaz As Boolean
    ''' <summary>
    ''' Despite its name, OleDbTran is a MySqlTransaction. It works with MySqlCommand and has no
    ''' link to the OleDb connection above.
    ''' </summary>
    Private commgeca As MySqlCommand
    Private OleDbTran As MySqlTransaction
    Private nIdnota As Integer
    Private nIdcqc As Integer


    Private nIdPatenti As Integer
    ''' <summary>
    ''' The array is Nothing until it is assigned or sized with ReDim.
    ''' </summary>
    Private tuttelepat() As abilitPat




End Class
