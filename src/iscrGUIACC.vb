' Partial designer class for a Windows Forms form that declares its controls and its form-level
' state. The controls are declared WithEvents, so handlers elsewhere in the class can bind to them
' with Handles clauses. Alongside the controls it keeps lists of combo boxes and check boxes, date
' and identifier fields, and the objects used to reach a database through both OleDb and MySQL.
Imports System.Drawing.Printing
Imports System.IO
Imports iTextSharp.text.pdf
Imports MySql.Data.MySqlClient
Imports Org.BouncyCastle.Asn1.Crmf

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class iscrGUIACC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container the designer uses to track non-visual components that are created for the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents locnT As MyTextBox
    Friend WithEvents staestT As ComboBox
    Friend WithEvents provnT As ComboBox
    Friend WithEvents Tnatoil As MiaData
    Friend WithEvents nomgen As MyTextBox
    Friend WithEvents panPagopa As Panel
    Friend WithEvents Label102 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents Label96 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents pagopa As MyTextBox
    Friend WithEvents btnGenIUV As Button
    Friend WithEvents attesa As GroupBox
    Friend WithEvents Label148 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button8 As Button
    Friend WithEvents btnAcc As Button
    Friend WithEvents btnTS As Button
    Friend WithEvents picDiacri As PictureBox
    Friend WithEvents nDia As Button
    Friend WithEvents cDia As Button
    Friend WithEvents Label81 As Label
    Friend WithEvents txtidvariaz As TextBox
    Friend WithEvents btnAddPr As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents labTitolo As Label
    Friend WithEvents btnModPr As Button
    Friend WithEvents btnEliPr As Button
    ''' <summary>
    ''' Text columns for a DataGridView; the grid control that holds them is not declared among
    ''' these fields.
    ''' </summary>
    Friend WithEvents dgDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgModi As DataGridViewTextBoxColumn
    Friend WithEvents dgImp As DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As DataGridViewTextBoxColumn

    'dichiarazioni per impedire il minimizza e la chiusura del form 
    Private Const SC_MINIMIZE As Integer = &HF020&
    ''' <summary>
    ''' SC_MINIMIZE and SC_CLOSE are the Win32 command values that arrive in wParam with
    ''' WM_SYSCOMMAND when the user picks Minimize or Close, so a message handler can compare
    ''' against them.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060&
    Private Const WM_SYSCOMMAND As Integer = &H112
    Dim iscrarchiviato As Boolean
    Dim domanda As Boolean
    Dim messag As String
    ''' <summary>
    ''' These lists are only declared here, so each stays Nothing until assigned and must be created
    ''' before Add or indexing.
    ''' </summary>
    Public matrPatPData As List(Of MiaData)
    Public matrPatP As List(Of CheckBox)
    Dim matrannAM As List(Of ComboBox)
    Dim matrannA1 As List(Of ComboBox)
    Dim matrannA2 As List(Of ComboBox)
    Dim matrannA As List(Of ComboBox)
    Dim matrannB1 As List(Of ComboBox)
    Dim matrannB As List(Of ComboBox)
    Dim matrannC1 As List(Of ComboBox)
    Dim matrannC As List(Of ComboBox)
    Dim matrannD1 As List(Of ComboBox)
    Dim matrannD As List(Of ComboBox)
    Dim matrannBE As List(Of ComboBox)
    Dim matrannC1E As List(Of ComboBox)
    Dim matrannCE As List(Of ComboBox)
    Dim matrannD1E As List(Of ComboBox)
    Dim matrannDE As List(Of ComboBox)
    ''' <summary>
    ''' Its element type is List(Of ComboBox), so it can hold the group lists declared above.
    ''' </summary>
    Public matrANN As List(Of List(Of ComboBox))
    ''' <summary>
    ''' Until set, both hold DateTime.MinValue.
    ''' </summary>
    Dim iniziata, finita As DateTime
    Dim filstr As System.IO.FileStream
    Dim ConnData As OleDb.OleDbConnection
    Dim DataAdapter As OleDb.OleDbDataAdapter

    Dim Itipdoc As Integer
    Dim SEX As String
    Dim PatPrima As String
    Dim eta As Integer
    Dim orarioprelievo As DateTime
    Dim oldcodprot As Integer
    Dim matridpt As List(Of Integer)

    'DICHIARAZ varCommand/varOleDbTran pervoal gestione dbase
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' Holds a MySqlTransaction, the type that pairs with the MySqlCommand above.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction
    Dim nIdnota As Integer
    Dim nIddocum As Integer
    Dim nIdPatenti As Integer
    Dim savevariaz As Boolean
    ''' <summary>
    ''' Array of abilitPat, Nothing until it is sized or assigned.
    ''' </summary>
    Dim tuttelepat As abilitPat()


End Class
