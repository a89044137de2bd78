' Declares part of a Windows Forms form: the controls it exposes as WithEvents fields, so their
' events can be bound with Handles clauses, and the form-level state its members share. That state
' includes lists for grouping checkboxes and combo boxes, start and end timestamps, OLE DB and
' MySQL data objects, record ids and Windows system-command constants.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Bitmap
Imports Firebase.Database
Imports Firebase.Database.Query
Imports itextsharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Drawing.Printing
Imports Newtonsoft.Json.Linq
Imports CIE.MRTD.MAIN_API
Imports CIE.MRTD.Tools
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Http
Imports System.Net.Http.Json
Imports Newtonsoft.Json
Imports System.Text.Json
Imports System.Reactive.Linq
Imports HtmlAgilityPack


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrCerMed
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CBpCE As System.Windows.Forms.CheckBox
    Friend WithEvents CBpDE As System.Windows.Forms.CheckBox
    Friend WithEvents CBpA As System.Windows.Forms.CheckBox
    Friend WithEvents CBpB As System.Windows.Forms.CheckBox
    Friend WithEvents CBpD1E As System.Windows.Forms.CheckBox
    Friend WithEvents CBpC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpC As System.Windows.Forms.CheckBox
    Friend WithEvents CBpB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpBE As System.Windows.Forms.CheckBox
    Friend WithEvents CBpD1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpD As System.Windows.Forms.CheckBox
    Friend WithEvents CBpA1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpAM As System.Windows.Forms.CheckBox
    Friend WithEvents CBpC1E As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' abiPoss is Public rather than Friend, so code outside the assembly can reach it, unlike most
    ''' controls here.
    ''' </summary>
    Public WithEvents abiPoss As MyTextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents noteRich As MyTextBox
    Friend WithEvents panCertpagoPA As System.Windows.Forms.Panel
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnDettIUV As System.Windows.Forms.Button
    Friend WithEvents cmpagopa As MyTextBox
    Friend WithEvents btnGenIUVmedico As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents codicecandidato As System.Windows.Forms.Label
    Friend WithEvents btnTS As System.Windows.Forms.Button
    Friend WithEvents nDia As System.Windows.Forms.Button
    Friend WithEvents cDia As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents picDiacri As System.Windows.Forms.PictureBox
    Friend WithEvents picAire As System.Windows.Forms.PictureBox

    Dim iscrarchiviato As Boolean
    Dim messag As String
    Dim domanda As Boolean
    Dim nidvisita As Integer
    ''' <summary>
    ''' matrPatP and matrprestecn are Public and start as Nothing, so iterating them before a list
    ''' is assigned throws NullReferenceException.
    ''' </summary>
    Public matrPatP As List(Of CheckBox)
    Public matrprestecn As List(Of ComboBox)
    ''' <summary>
    ''' iniziata and finita hold DateTime.MinValue until set, so a duration taken from them before
    ''' assignment is meaningless.
    ''' </summary>
    Dim iniziata As DateTime
    Dim finita As DateTime

    Dim filstr As System.IO.FileStream
    Dim ConnData As OleDb.OleDbConnection
    Dim DataAdapter As OleDb.OleDbDataAdapter

    Dim Itipdoc As Integer 'impostato dal cambio valore, indica quale è il tipo documento scelto
    Dim SEX As String  'cambiato da result al click
    Dim PatPrima As String
    Dim eta As Integer 'contiene l'età della'utente
    Dim orarioprelievo As DateTime
    ''' <summary>
    ''' matridpt is Nothing until a List is created for it.
    ''' </summary>
    Dim matridpt As List(Of Integer)

    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' OleDbTran holds a MySqlTransaction, so it pairs only with MySQL commands such as commgeca on
    ''' the same connection.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction
    ''' <summary>
    ''' These ids default to 0, which is what any reader sees before a record id is stored.
    ''' </summary>
    Dim nIdnota As Integer
    Dim nIddocum As Integer
    Dim nIdPatenti As Integer

    Dim idrecapiti As Integer

    ''' <summary>
    ''' tuttelepat is declared without a size, so it stays Nothing until an array is assigned or
    ''' ReDim runs.
    ''' </summary>
    Dim tuttelepat() As abilitPat

    Const SC_MINIMIZE = &HF020I
    Const SC_CLOSE = &HF060I
    Const WM_SYSCOMMAND = &H112I

End Class
