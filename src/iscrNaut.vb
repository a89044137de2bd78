' Declares part of a Windows Forms form class: the controls it exposes through WithEvents fields,
' class-level fields that hold working state and database objects, and Win32 constants for system
' commands. Every field here belongs to the form instance, so each method of the partial class
' sees the same values and they persist between event handlers.
Imports System.Net.Http.Json
Imports System.Net.Http.Headers
Imports System.Text.Json
Imports System.Data.OleDb
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Web.HttpUtility
Imports CERTilia
Imports System.ComponentModel
Imports System.Reactive.Linq

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrNaut
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events whenever a
    ''' control object is assigned to the field.
    ''' </summary>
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
    Friend WithEvents btnImpPrezzi As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents groupPatente As GroupBox
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Groupdocum As GroupBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents btnGenIUV As Button

#Region "Variabili Generali di CLASSE"
    ''' <summary>
    ''' Until assigned, these take the language defaults: False for Booleans, Nothing for strings
    ''' and objects, 0 for Integers, and DateTime.MinValue for iniziata, finita and orarioprelievo.
    ''' </summary>
    Dim iscrarchiviato As Boolean
    Dim messag As String
    Dim domanda As Boolean
    Dim tipocorsocqc As String
    Dim emailprima As String
    Dim nIddocum As Integer
    Dim iniziata As DateTime
    Dim finita As DateTime
    Dim filstr As FileStream
    ''' <summary>
    ''' ConnData and DataAdapter are OleDb objects, kept apart from the MySql command and
    ''' transaction below; both start as Nothing.
    ''' </summary>
    Dim ConnData As OleDbConnection
    Dim DataAdapter As OleDbDataAdapter
    Dim Itipdoc As Integer
    Dim SEX As String
    Dim PatPrima As String
    Dim eta As Integer, orarioprelievo As DateTime
    Dim savevariaz As Boolean
    ''' <summary>
    ''' commgeca is created along with the form, so one MySqlCommand instance is shared by all code
    ''' in the class; OleDbTran, whatever its name, holds a MySqlTransaction and starts as Nothing.
    ''' </summary>
    Dim commgeca As New MySqlCommand
    Dim OleDbTran As MySqlTransaction
    Dim nIdnota As Integer, nIdcqc As Integer
    Dim nIdPatenti As Integer
#End Region

    'Variabile in cui conserveremo la lista delle abilitazioni del candidato.
    'Questa sarà letta dinamicamente al caricamento e poi aggiornata anche quando si inseriscono gli estremi nella tabella "patenti"
    Dim tuttelepat() As abilitPat = {}

    ''' <summary>
    ''' These equal the Win32 WM_SYSCOMMAND message and its SC_MINIMIZE and SC_CLOSE command codes,
    ''' which window-message code can compare against to recognise minimize and close requests.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    Private Const WM_SYSCOMMAND As Integer = &H112

End Class
