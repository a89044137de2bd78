Imports System.IO
Imports System.IO.Directory
Imports System.Data.OleDb

Imports MySql.Data.MySqlClient
Imports System.Runtime.InteropServices
Imports CIE.MRTD.SDK
Imports System.Text.Json
Imports System.Drawing.Printing

Imports System.Net.Http
Imports System.Web
Imports Newtonsoft.Json
Imports System.Text.Json.Serialization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrdup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbReazione As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cbExtraTime As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cbElimA As System.Windows.Forms.CheckBox
    Friend WithEvents cbElimAM As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents panConv As System.Windows.Forms.Panel
    Friend WithEvents cbObbEG As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents patCerMed As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents noteRich As MyTextBox
    Friend WithEvents panCertpagoPA As System.Windows.Forms.Panel
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents cmIdRich As MyTextBox
    Friend WithEvents btnDettIUV As System.Windows.Forms.Button
    Friend WithEvents cmpagopa As MyTextBox
    Friend WithEvents btnGenIUVmedico As System.Windows.Forms.Button
    Friend WithEvents panPagopa As System.Windows.Forms.Panel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents idRichPA As MyTextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents pagopa As MyTextBox
    Friend WithEvents btnGenIUV As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents panRecapito As System.Windows.Forms.Panel
    Friend WithEvents pandupl As System.Windows.Forms.Panel
    Friend WithEvents dInizio As MiaData
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents dComun As MiaData
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents cbdecreto As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cbModulo As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tipcqcrich As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents tipcorso As System.Windows.Forms.ComboBox
    Friend WithEvents provcorso As System.Windows.Forms.ComboBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents datfincorso As MiaData
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents autcorso As MyTextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents codicecandidato As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents btnAcc As System.Windows.Forms.Button
    Friend WithEvents btnTS As System.Windows.Forms.Button
    Friend WithEvents picAire As System.Windows.Forms.PictureBox
    Friend WithEvents aire As System.Windows.Forms.CheckBox
    Friend WithEvents nDia As System.Windows.Forms.Button
    Friend WithEvents cDia As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents picDiacri As System.Windows.Forms.PictureBox
    Public WithEvents diacritico As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents oCml As MyTextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents cmAnn5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmAnn3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmAnn4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmAnn1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmAnn2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents txtidvariaz As System.Windows.Forms.TextBox
    Friend WithEvents btnAddPr As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbcostrem As System.Windows.Forms.ComboBox
    Friend WithEvents labTitolo As System.Windows.Forms.Label
    ''' <summary>
    ''' Cell values are Objects. On the empty new row at the bottom, which is shown while
    ''' AllowUserToAddRows is True, they are Nothing.
    ''' </summary>
    Friend WithEvents dgPrezzi As System.Windows.Forms.DataGridView
    Friend WithEvents btnModPr As System.Windows.Forms.Button
    Friend WithEvents btnDelPr As System.Windows.Forms.Button
    Friend WithEvents dgDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgModi As DataGridViewTextBoxColumn
    Friend WithEvents dgImp As DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As DataGridViewTextBoxColumn

    Dim messag As String
    Dim domanda As Boolean
    Dim mostrato As Boolean
    Dim iscrarchiviato As Boolean


    ''' <summary>
    ''' These lists are Public, so code outside the form can reach them. They are created empty and
    ''' filled by the Load; an index names the same category in each list only if all of them, and
    ''' matrANN, are filled in the same category order.
    ''' </summary>
    Public matrPatPData As New List(Of MiaData)
    Public matrPatR As New List(Of CheckBox)
    Public matrPatP As New List(Of CheckBox)
    Public matrPatE As New List(Of CheckBox)
    ''' <summary>
    ''' The form declares fifteen categories: AM, A1, A2, A, B1, B, C1, C, D1, D, BE, C1E, CE, D1E and
    ''' DE. Each has five annotation combos, ann1 to ann5, one dataXX date control, and the CBp, CBr and
    ''' CBe check boxes. These lists are created empty and filled by the Load.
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
    ''' This is a list of lists, so the outer list and each inner list must all be created before
    ''' any item is added.
    ''' </summary>
    Public matrANN As New List(Of List(Of ComboBox))
    ''' <summary>
    ''' The form declares eight combos, PRESTEC1 to PRESTEC8, besides presteccod1. The order items are
    ''' added in decides which combo an index points to.
    ''' </summary>
    Public matrprestecn As New List(Of ComboBox)

    ''' <summary>
    ''' Both hold DateTime.MinValue until assigned. A difference taken before both are set gives a
    ''' span covering most of the DateTime range, not an elapsed time.
    ''' </summary>
    Dim iniziata As DateTime
    Dim finita As DateTime

    ''' <summary>
    ''' The file stays open, and may stay locked for other processes, until Close or Dispose is
    ''' called on the stream.
    ''' </summary>
    Dim filstr As FileStream    ' variabile globale per la connessione al file
    Dim ConnData As OleDb.OleDbConnection  'variabile che viene associata alla connessione (Connect) e al Tipo di database (JET in questo caso)
    ''' <summary>
    ''' If Fill is called on a closed connection, the adapter opens it and closes it again
    ''' afterwards. An already open connection is left open.
    ''' </summary>
    Dim DataAdapter As OleDb.OleDbDataAdapter 'variabile che viene associata alla Connessione e prende le righe del database in base alla Query inviata

    Dim Itipdoc As Integer
    Dim SEX As String
    Dim savevariaz As Boolean
    Dim matridpt As New List(Of Integer) ' matrice per salvare gli id dei presteccola del Discente
    ''' <summary>
    ''' Declared without New, so it is Nothing until a MySqlCommand is created and assigned.
    ''' </summary>
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' Despite its name, this holds a MySqlTransaction, not an OLE DB one. It belongs to a single
    ''' MySqlConnection, so commands that are meant to be part of it, such as commgeca, must run on
    ''' that connection. Their changes become permanent only when Commit is called, as far as the
    ''' tables support transactions.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction

    Dim nIdnota As Integer
    Dim nIdvisita As Integer
    Dim nIddocum As Integer

    Dim nIdPatenti As Integer
    Dim nIdPatEst As Integer

    Dim nIdrecapito As Integer
    Dim nIdcertmed As Integer

    ''' <summary>
    ''' One abilitazioni id per category (index 0 AM .. 14 DE); 0 means no stored row.
    ''' </summary>
    Dim tuttelepat(14) As abilitPat

    ' NASCONDE PULSANTE X e rende inattivo
    Private Const SC_MINIMIZE As Integer = &HF020&
    ''' <summary>
    ''' SC_CLOSE and SC_MINIMIZE are the Win32 system-command codes carried in the WParam of a
    ''' WM_SYSCOMMAND message. The system uses the four low bits of WParam itself, so mask WParam
    ''' with &amp;HFFF0 before comparing it with these codes, or a close coming from the title-bar
    ''' button may not match.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060&
    ''' <summary>
    ''' WM_SYSCOMMAND is the Win32 message a window gets when a command is picked from the window
    ''' menu or the title-bar buttons, including the X. The trailing &amp; makes these literals
    ''' Long; each value fits in an Integer, so the constant conversion is accepted.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112&

End Class
