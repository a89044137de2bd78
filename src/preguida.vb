' Declares the fields of a Windows Forms form class whose members are spread across partial parts.
' The fields are its controls: group boxes, panels, grids with named columns, text, combo and
' check boxes, buttons, picture boxes, a tool tip, print components and a timer. Four user32
' functions are bound for locating windows by class and caption and sending them messages,
' together with the message and command numbers they take. The remaining private fields hold state
' that the form's methods share across events, such as MySQL command and transaction objects,
' binding sources, print page counters, image encoder settings and timing values.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Threading
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Linq.Expressions
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class preGuida
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that methods of this class can attach to the control's events with a
    ''' Handles clause. The field stays Nothing until a control instance is assigned to it, and
    ''' reassigning it moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupCandidato As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A MaskedTextBox restricts typed characters to its Mask. Its Text may include the mask's
    ''' literal characters, depending on TextMaskFormat, so compare or parse it with that setting in
    ''' mind.
    ''' </summary>
    Friend WithEvents tprot As System.Windows.Forms.MaskedTextBox
    Friend WithEvents codric As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CercaCand As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnConf As System.Windows.Forms.Button
    ''' <summary>
    ''' Column fields keep a reference to each grid column, so cells can be reached by the column's
    ''' Name or Index and stay correct if the display order changes.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaskedEditColumn1 As GarbeTo.MaskedEditColumn
    Friend WithEvents MaskedEditColumn2 As GarbeTo.MaskedEditColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' One ToolTip component serves any number of controls, and the text for each control is
    ''' attached with SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The preview, page-setup and print dialogs each act on a PrintDocument through their Document
    ''' property. Printing raises PrintPage on documentodastampare once per page, for as long as the
    ''' handler sets HasMorePages to True.
    ''' </summary>
    Friend WithEvents anteprima As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents impostapagina As System.Windows.Forms.PageSetupDialog
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    Friend WithEvents GroupInserimento As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' With AllowUserToAddRows on, a DataGridView keeps a trailing row whose IsNewRow is True and
    ''' whose cells hold Nothing, so loops over Rows must skip it.
    ''' </summary>
    Friend WithEvents dgEleInserimento As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents turnoAssegnato As MyTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents codiceLocalita As MyTextBox
    Friend WithEvents btnBackPortale As System.Windows.Forms.Button
    Friend WithEvents BtmTransfer As System.Windows.Forms.Button
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents btnstop As System.Windows.Forms.Button
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents btnImpostaTurnoeLocAll As System.Windows.Forms.Button
    Friend WithEvents groupBollettino As System.Windows.Forms.GroupBox
    Friend WithEvents backBoll As System.Windows.Forms.Button
    ''' <summary>
    ''' When nothing is chosen, SelectedIndex is -1 and SelectedItem is Nothing, and code that reads
    ''' the choice has to handle that case.
    ''' </summary>
    Friend WithEvents modapagamento As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents PANNOPAGAM As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents lcognome2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckVerbale As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents groupEsito As System.Windows.Forms.GroupBox
    Friend WithEvents lCognoEsito As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents eledata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elepratica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleorario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elelink As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleimporto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletributo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecommissione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents elecandidatiportale As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents turno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents autosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents protocollo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btnRecEsPat As System.Windows.Forms.Button
    Friend WithEvents GroupElenco As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnInsEsiti As System.Windows.Forms.Button
    Friend WithEvents BtnSiracusa As System.Windows.Forms.Button
    Friend WithEvents btmadd As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents eleCandidati As System.Windows.Forms.DataGridView
    Friend WithEvents btnconsole As System.Windows.Forms.Panel
    Friend WithEvents btnAnteprima As System.Windows.Forms.Button
    Friend WithEvents BtnEsci As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnsalva As System.Windows.Forms.Button
    Friend WithEvents BtnInsPort As System.Windows.Forms.Button
    Friend WithEvents btndeltutto As System.Windows.Forms.Button
    Friend WithEvents btnStampa As System.Windows.Forms.Button
    Friend WithEvents codidseduta As System.Windows.Forms.Label
    Friend WithEvents btntributiItalia As System.Windows.Forms.Button
    Friend WithEvents GroupDati As System.Windows.Forms.GroupBox
    Friend WithEvents dEsame As MiaData
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lDay As System.Windows.Forms.Label
    Friend WithEvents sedeesame As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Fascia As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents eleeliminati As System.Windows.Forms.ComboBox
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents codicesedutaportale As System.Windows.Forms.Label
    Friend WithEvents picCheckCaptcha As System.Windows.Forms.PictureBox
    Friend WithEvents picunCheckCaptcha As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents verbali As System.Windows.Forms.DataGridView
    Friend WithEvents pNomeSeduta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents puser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ppassword As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ppino As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents porario As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so Tick handlers can update labels such
    ''' as labTimer directly. It fires only while Enabled is True, every Interval milliseconds.
    ''' </summary>
    Friend WithEvents timeresami As System.Windows.Forms.Timer
    Friend WithEvents labTimer As System.Windows.Forms.Label
    Friend WithEvents panPagopa As System.Windows.Forms.Panel
    Friend WithEvents btnGenIUV As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents pagopaes As GarbeTo.MyTextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    ''' <summary>
    ''' Public rather than Friend, so this text box can be reached through a form instance from code
    ''' outside the assembly as well.
    ''' </summary>
    Public WithEvents idRichPAES As GarbeTo.MyTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents elevecchiapat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eledatan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodfisc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleemifr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elenreg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eledatareg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pictNavig As PictureBox
    Friend WithEvents picMinuto As PictureBox
    Friend WithEvents cbMinuto As CheckBox
    Friend WithEvents txtEsamin As TextBox
    Friend WithEvents Label5 As Label
    ''' <summary>
    ''' These columns sit in the grids by name, so cell reads written as row.Cells(column.Name) keep
    ''' working if columns are reordered.
    ''' </summary>
    Friend WithEvents eleInsNumero As DataGridViewTextBoxColumn
    Friend WithEvents eleinscodicesessione As DataGridViewTextBoxColumn
    Friend WithEvents eleinscodcand As DataGridViewTextBoxColumn
    Friend WithEvents username As DataGridViewTextBoxColumn
    Friend WithEvents password As DataGridViewTextBoxColumn
    Friend WithEvents pin As DataGridViewTextBoxColumn
    Friend WithEvents eleInsAutos As DataGridViewTextBoxColumn
    Friend WithEvents eleInsCodStatino As DataGridViewTextBoxColumn
    Friend WithEvents eleInsCognome As DataGridViewTextBoxColumn
    Friend WithEvents eleInsNome As DataGridViewTextBoxColumn
    Friend WithEvents eleInsPatente As DataGridViewTextBoxColumn
    Friend WithEvents eleInsLocalita As DataGridViewTextBoxColumn
    Friend WithEvents eleinsMP As DataGridViewTextBoxColumn
    Friend WithEvents eleInsTurno As DataGridViewTextBoxColumn
    Friend WithEvents eleInsModPag As DataGridViewTextBoxColumn
    Friend WithEvents eleInsEP As DataGridViewTextBoxColumn
    Friend WithEvents eleinsidpagamento As DataGridViewTextBoxColumn
    Friend WithEvents eleInsEsito As DataGridViewTextBoxColumn
    Friend WithEvents nelelocalita As DataGridViewTextBoxColumn
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents eleidpagamesami As DataGridViewTextBoxColumn
    Friend WithEvents eleidrilasci As DataGridViewTextBoxColumn
    Friend WithEvents eleidstatino As DataGridViewTextBoxColumn
    Friend WithEvents elenumero As DataGridViewTextBoxColumn
    Friend WithEvents codinesacand As DataGridViewTextBoxColumn
    Friend WithEvents elecodaut As DataGridViewTextBoxColumn
    Friend WithEvents elecognome As DataGridViewTextBoxColumn
    Friend WithEvents elenome As DataGridViewTextBoxColumn
    Friend WithEvents elepat As DataGridViewTextBoxColumn
    Friend WithEvents elecodcand As DataGridViewTextBoxColumn
    Friend WithEvents elestatino As DataGridViewTextBoxColumn
    Friend WithEvents elescad As DataGridViewTextBoxColumn
    Friend WithEvents eleesito As DataGridViewTextBoxColumn
    Friend WithEvents elenpatente As DataGridViewTextBoxColumn
    Friend WithEvents eleemisspat As DataGridViewTextBoxColumn
    Friend WithEvents elescadpat As DataGridViewTextBoxColumn
    Friend WithEvents nomutente As DataGridViewTextBoxColumn
    Friend WithEvents passutente As DataGridViewTextBoxColumn
    Friend WithEvents pino As DataGridViewTextBoxColumn
    Friend WithEvents elepagam As DataGridViewTextBoxColumn
    Friend WithEvents eleestpag As DataGridViewTextBoxColumn
    Friend WithEvents eleidrichiesta As DataGridViewTextBoxColumn
    Friend WithEvents elelocalita As DataGridViewTextBoxColumn
    Friend WithEvents elenumeroturno As DataGridViewTextBoxColumn
    Friend WithEvents eledatana As DataGridViewTextBoxColumn
    Friend WithEvents eleidpagam As DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' A class-level Dim is a Private field, and a DateTime field holds DateTime.MinValue until it
    ''' is assigned.
    ''' </summary>
    Dim fineConteggio As DateTime
    ''' <summary>
    ''' Declare Auto lets the runtime pick the character-set entry point and marshal the strings to
    ''' match. Passing Nothing for either string leaves that criterion unchecked, and the result is
    ''' IntPtr.Zero when no top-level window matches.
    ''' </summary>
    Private Declare Auto Function FindWindow Lib "user32.dll" (ByVal lpClassName As String, ByVal lpWindowName _
As String) As IntPtr
    ''' <summary>
    ''' The alias binds the ANSI entry point. Because lParam is an IntPtr, no text conversion
    ''' happens, and the return value's meaning depends on the message sent.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, _
      ByVal lParam As IntPtr) As IntPtr
    ''' <summary>
    ''' The search covers only the children of hwndParent, beginning after hwndChildAfter. Passing
    ''' IntPtr.Zero starts at the first child, and passing the previous result steps on through
    ''' matching siblings until IntPtr.Zero is returned.
    ''' </summary>
    Private Declare Auto Function FindWindowEx Lib "user32.dll" Alias "FindWindowEx" (ByVal hwndParent As IntPtr, ByVal hwndChildAfter As IntPtr, ByVal lpszClass As String, ByVal lpszWindow As String) As IntPtr
    ''' <summary>
    ''' This binds the same SendMessageA entry as SendMessage, but with a String lParam. The runtime
    ''' therefore marshals the text as a null-terminated ANSI buffer, and characters outside the
    ''' system code page do not survive that conversion.
    ''' </summary>
    Private Declare Function SendMessageByString Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As String) As IntPtr
    ''' <summary>
    ''' 61472 is &amp;HF020. Passed as wParam of WM_SYSCOMMAND, it asks the target window to
    ''' minimize as if from its system menu.
    ''' </summary>
    Const SC_MINIMIZE As Int32 = 61472
    ''' <summary>
    ''' 61536 is &amp;HF060. Sent with WM_SYSCOMMAND, it asks the window to close as if chosen from
    ''' its system menu.
    ''' </summary>
    Const SC_CLOSE As Int32 = 61536
    ''' <summary>
    ''' 274 is &amp;H112, the message that carries SC_MINIMIZE or SC_CLOSE in wParam.
    ''' </summary>
    Const WM_SYSCOMMAND As Int32 = 274
    ''' <summary>
    ''' 245 is &amp;HF5. Sent to a button's handle with zero wParam and lParam, it makes the button
    ''' act as if clicked.
    ''' </summary>
    Const BM_CLICK As Int32 = 245
    Dim autoscuolaattuale As String
    Dim codlocalitaricerca As String
    ''' <summary>
    ''' HtmlAgilityPack parses markup with LoadHtml into a node tree that can be queried by XPath.
    ''' SelectNodes returns Nothing, not an empty collection, when nothing matches.
    ''' </summary>
    Dim documHttp As HtmlAgilityPack.HtmlDocument
    Dim token As String
    ''' <summary>
    ''' A Bitmap wraps a GDI+ image. Replacing the field without calling Dispose keeps the old
    ''' image's memory until it is finalized.
    ''' </summary>
    Dim bbprima As Bitmap
    Dim FALLO2 As Boolean
    ''' <summary>
    ''' One As clause covers all three names, so each is Object, and any member call on them is
    ''' resolved only at run time. A wrong member name therefore fails when the call runs, not when
    ''' the code is compiled.
    ''' </summary>
    Dim oSM, oDesk, oDoc As Object
    Dim ooEsistente As Boolean
    Dim fallo As Boolean
    ''' <summary>
    ''' Keeps the arguments of a WebBrowser DocumentCompleted event beyond its handler. A page with
    ''' frames raises that event once per frame, each with its own Url.
    ''' </summary>
    Dim bibi As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs
    Dim tempattesa As Integer
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' Holds a MySqlTransaction despite the name. A MySqlCommand joins it only once its Transaction
    ''' property is set, and a connection allows a single open transaction, so BeginTransaction
    ''' fails while one is pending.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction
    Dim messagArch As String
    Dim annulla As Boolean
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Position and
    ''' Current track the selected item, and changing DataSource or Filter refreshes every control
    ''' bound through it.
    ''' </summary>
    Dim elenbs As BindingSource
    Dim idsed As Integer
    Dim Bs As BindingSource
    Dim messagstampa As String
    Dim cosastampa As String
    ''' <summary>
    ''' All six names share the Integer type and start at 0. As fields they keep their values
    ''' between PrintPage calls, but a preview followed by a print runs the pages again on the same
    ''' fields, so counters must be reset before each run.
    ''' </summary>
    Dim numeropagine, numeropagina, elementi, rigo, elementidastampare, posiniziale As Integer
    Dim linkscheda As String
    Dim cosa As String
    Dim arresta As Boolean
    Dim TROVX1 As Boolean
    ''' <summary>
    ''' Image.Save takes a codec and an EncoderParameters together. EncoderParameters has a fixed
    ''' Param array sized by its constructor, and JPEG quality is a Long from 0 to 100.
    ''' </summary>
    Private myImageCodecInfo As System.Drawing.Imaging.ImageCodecInfo
    Private myEncoder As System.Drawing.Imaging.Encoder
    Private myEncoderParameter As System.Drawing.Imaging.EncoderParameter
    Private myEncoderParameters As System.Drawing.Imaging.EncoderParameters
    Dim radicex1 As String
    ''' <summary>
    ''' Both names are String, since one As clause covers the list, and each is Nothing until
    ''' assigned.
    ''' </summary>
    Dim Gettone, Gettone2 As String
    Dim messag As String
    Dim situazione As String
    Dim domanda As Boolean
    ''' <summary>
    ''' A TimeSpan field starts at TimeSpan.Zero. Subtracting DateTime values yields a negative
    ''' TimeSpan once the later moment has passed; for example, 10:00:00 minus 10:00:05 gives
    ''' -00:00:05.
    ''' </summary>
    Dim tempoRimanente As TimeSpan

End Class
