' Declares the state of a Windows Forms window as one part of a partial class. Every control, grid
' column and component on it, except the components container, is a Friend WithEvents field, so
' handlers in the class can attach through Handles clauses and any code in the same assembly can
' reach it. The controls include several DataGridView grids with text and button columns, combo
' boxes, text boxes, labels, buttons, two rich text boxes and a print preview, print document and
' print dialog trio. Alongside them sit private fields that the class's methods share: a
' BindingSource, two Boolean flags, a sort string, a MySQL command and transaction, a message
' string and three Win32 constants for WM_SYSCOMMAND.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class newfatturaz
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents ties handlers to the field, not to one object: assigning a new control to one of
    ''' these fields moves Handles-clause handlers from the old instance to the new one, and setting
    ''' it to Nothing leaves them attached to nothing.
    ''' </summary>
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupElenco As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents elefatture As System.Windows.Forms.DataGridView
    Friend WithEvents btmedit As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents btmadd As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnModelli As Button
    ''' <summary>
    ''' The numbered DataGridViewTextBoxColumn fields are plain text columns; a column appears only
    ''' once added to a grid's Columns collection, and adding one instance to a second grid throws
    ''' because a column belongs to one grid at a time.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Lnpartiva As System.Windows.Forms.Label
    Friend WithEvents partiteiva As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' One ToolTip instance serves any number of controls, each with its own text given through
    ''' SetToolTip, so a single field is enough for the whole form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lNewidfattura As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnFattInv As System.Windows.Forms.Button
    Friend WithEvents btnFattRicev As System.Windows.Forms.Button
    Friend WithEvents btnVerifDati As System.Windows.Forms.Button
    Friend WithEvents pagamSigle As System.Windows.Forms.ComboBox
    Friend WithEvents tipDocSigle As System.Windows.Forms.ComboBox
    Friend WithEvents GroupDatiElett As System.Windows.Forms.GroupBox
    Friend WithEvents fatRegime As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fatCodautos As System.Windows.Forms.ComboBox
    Friend WithEvents btmback As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents fatDenom As MyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents fatpagamento As ComboBox
    Friend WithEvents fatEmail As MyTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents fatTelefono As MyTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents fatCap As MyTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents fatProv As MyTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents fatLocalita As MyTextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents fatIndirizzo As MyTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents gridAutos As DataGridView
    Friend WithEvents regimesigle As System.Windows.Forms.ComboBox
    Friend WithEvents lidautos As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents fatPiva As MyTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents BIS As MyTextBox
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents sChiaveInv As MyTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents groupFattRicev As System.Windows.Forms.GroupBox
    Friend WithEvents DATAINIZIO As GarbeTo.MiaData
    Friend WithEvents DATAFINE As GarbeTo.MiaData
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btmTrasm As System.Windows.Forms.Button
    Friend WithEvents Label16 As Label
    ''' <summary>
    ''' A RichTextBox keeps both Text and Rtf; assigning Text replaces earlier content and
    ''' formatting, while AppendText adds to the end and keeps what was already there.
    ''' </summary>
    Friend WithEvents esitojs As RichTextBox
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents esitotutto As RichTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents nRea As MyTextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents provsigla As ComboBox
    Friend WithEvents provEstesa As ComboBox
    Friend WithEvents liquidaz As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents soci As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents cmbstato As ComboBox
    Friend WithEvents codEsenzioni As ComboBox
    Friend WithEvents modpagam As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents txtIban As MyTextBox
    Friend WithEvents txtIst As MyTextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents autId As DataGridViewTextBoxColumn
    Friend WithEvents autReg As DataGridViewTextBoxColumn
    Friend WithEvents autPagam As DataGridViewTextBoxColumn
    Friend WithEvents autRecap As DataGridViewTextBoxColumn
    Friend WithEvents autEmail As DataGridViewTextBoxColumn
    Friend WithEvents autDenom As DataGridViewTextBoxColumn
    Friend WithEvents autIndir As DataGridViewTextBoxColumn
    Friend WithEvents autLoc As DataGridViewTextBoxColumn
    Friend WithEvents autCap As DataGridViewTextBoxColumn
    Friend WithEvents autProv As DataGridViewTextBoxColumn
    Friend WithEvents autIva As DataGridViewTextBoxColumn
    Friend WithEvents autcodautos As DataGridViewTextBoxColumn
    Friend WithEvents autbis As DataGridViewTextBoxColumn
    Friend WithEvents autChiave As DataGridViewTextBoxColumn
    Friend WithEvents autprovrea As DataGridViewTextBoxColumn
    Friend WithEvents autnrea As DataGridViewTextBoxColumn
    Friend WithEvents autliqui As DataGridViewTextBoxColumn
    Friend WithEvents autsoci As DataGridViewTextBoxColumn
    Friend WithEvents autFaptu As DataGridViewTextBoxColumn
    Friend WithEvents cmbstatoN As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents PanDett As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents labtitolo As System.Windows.Forms.Label
    Friend WithEvents dgProspetto As System.Windows.Forms.DataGridView
    Friend WithEvents labTotale As System.Windows.Forms.Label
    Friend WithEvents labIva As System.Windows.Forms.Label
    Friend WithEvents labImponibile As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents gridIVA As System.Windows.Forms.DataGridView
    Friend WithEvents ivaidiva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivaDescrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivapercentuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivaSigla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivacodae As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivanorma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPCodIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPdescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPIMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPTotale As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The preview dialog renders whatever PrintDocument is assigned to its Document property, and
    ''' a PrintDialog given the same document edits that document's printer settings, so the three
    ''' only cooperate once they point at one document instance.
    ''' </summary>
    Friend WithEvents anteprima As PrintPreviewDialog
    ''' <summary>
    ''' Printing and previewing both raise the same PrintPage event once per page; a handler sets
    ''' e.HasMorePages to True to ask for another page, so any page counter it uses has to be reset
    ''' in BeginPrint or a preview followed by a print starts past the first page.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents BtnAnteprima As Button
    Friend WithEvents eletipo As DataGridViewTextBoxColumn
    Friend WithEvents elenfattura As DataGridViewTextBoxColumn
    Friend WithEvents elebis As DataGridViewTextBoxColumn
    Friend WithEvents codfatt As DataGridViewTextBoxColumn
    Friend WithEvents elenfb As DataGridViewTextBoxColumn
    Friend WithEvents eledatafatt As DataGridViewTextBoxColumn
    Friend WithEvents elecodaut As DataGridViewTextBoxColumn
    Friend WithEvents eleDestfatt As DataGridViewTextBoxColumn
    Friend WithEvents eleStato As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicking a cell in a DataGridViewButtonColumn raises the grid's CellContentClick or
    ''' CellClick event rather than a Button Click event, so a handler tells these button columns
    ''' apart by e.ColumnIndex and has to ignore the header row, where e.RowIndex is -1.
    ''' </summary>
    Friend WithEvents elecheck As DataGridViewButtonColumn
    Friend WithEvents elemostra As DataGridViewButtonColumn
    Friend WithEvents newf As DataGridViewTextBoxColumn
    Friend WithEvents elestatoN As DataGridViewTextBoxColumn
    Friend WithEvents eleprogr As DataGridViewTextBoxColumn
    Friend WithEvents elenomefile As DataGridViewTextBoxColumn
    Friend WithEvents eledatainvio As DataGridViewTextBoxColumn
    Friend WithEvents eledatacons As DataGridViewTextBoxColumn
    Friend WithEvents Label28 As Label
    ''' <summary>
    ''' A plain TextBox, unlike the MyTextBox fields above it.
    ''' </summary>
    Friend WithEvents cogno As TextBox

    ''' <summary>
    ''' A BindingSource placed between a data list and a grid lets the grid follow its Position and
    ''' Filter; its Sort string, such as "Name ASC, Id DESC", only takes effect when the underlying
    ''' list supports sorting, and otherwise assigning it throws.
    ''' </summary>
    Private Bs As BindingSource
    ''' <summary>
    ''' A class-level Dim is Private; both Boolean flags start False until code in the class sets
    ''' them.
    ''' </summary>
    Dim blocca As Boolean
    ''' <summary>
    ''' Starts as Nothing; the &amp; operator treats Nothing as an empty string, so concatenating it
    ''' before any assignment adds nothing rather than throwing.
    ''' </summary>
    Dim strOrdinamento As String

    Dim mostrato As Boolean

    ''' <summary>
    ''' Command value carried in wParam of WM_SYSCOMMAND when the user minimizes the window; Win32
    ''' reserves the four low-order bits of wParam, so the received value matches this constant once
    ''' those bits are masked off with &amp;HFFF0.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020

    ''' <summary>
    ''' Command value for Close from the title-bar button, Alt+F4 or the window menu; it arrives
    ''' through WM_SYSCOMMAND before Windows sends WM_CLOSE, so a window procedure that does not
    ''' pass it on stops the close before FormClosing is raised.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' Message that Windows delivers to the window procedure for window-menu and title-bar
    ''' commands; its wParam holds a command value such as the two above.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' A command kept at class level can run several statements on the same connection and
    ''' transaction; its Connection must be open when ExecuteNonQuery, ExecuteScalar or
    ''' ExecuteReader is called, or the call throws.
    ''' </summary>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' Keeps a MySqlTransaction alive across method calls; it stays pending on its connection until
    ''' Commit or Rollback is called, and a MySQL connection holds only one transaction at a time,
    ''' so calling BeginTransaction again before either throws.
    ''' </summary>
    Dim OleDbTran As MySql.Data.MySqlClient.MySqlTransaction
    ''' <summary>
    ''' Starts as Nothing, like the other reference fields, and keeps its last value between calls
    ''' because it lives on the form instance rather than in a method.
    ''' </summary>
    Dim messag As String
End Class
