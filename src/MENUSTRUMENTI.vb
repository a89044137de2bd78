' Declares the controls, print objects, Win32 message constants and form-wide fields of a Windows
' Forms form that also holds a MySQL command and transaction. The WithEvents fields let Handles
' clauses in this class receive their controls' events, so event wiring follows whichever instance
' is stored in each field. The print document, preview dialog and print dialog are separate
' objects, and a dialog works on a document only once its Document property refers to it. The
' remaining private fields keep their values between event handler calls and start at zero or
' Nothing.
Imports System.Data.OleDb
Imports System.Drawing.Imaging.ImageAttributes
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MENUSTRUMENTI
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field routes its control's events to Handles clauses in this class.
    ''' Assigning a different control to the field moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents base As Panel
    Friend WithEvents btmback As Button
    Friend WithEvents BtnEmail As Button
    Friend WithEvents BtnStampe As Button
    Friend WithEvents btmCrono As Button
    Friend WithEvents BtmPortale As Button
    Friend WithEvents btngesaula As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents btnScadenze As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' One ToolTip serves many controls, and each control's text is set on this component with
    ''' SetToolTip rather than on the control itself.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    ''' <summary>
    ''' Both dialogs drive a PrintDocument, which raises PrintPage once per page and continues while
    ''' the handler sets HasMorePages to True. Any position that must carry from one page to the
    ''' next therefore has to live in fields, not locals.
    ''' </summary>
    Friend WithEvents finestraanteprima As PrintPreviewDialog
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents documentodastampare As Drawing.Printing.PrintDocument
    Friend WithEvents groupStampe As GroupBox
    Friend WithEvents BtmBackDettaglio As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents groupTT1561 As GroupBox
    Friend WithEvents listStampe As ListBox
    Friend WithEvents pan15661 As Panel
    Friend WithEvents codautos As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents indGiac As CheckBox
    Friend WithEvents BtnAnteprima As Button
    Friend WithEvents btnStampa As Button
    Friend WithEvents nMod1561GIAC As MyTextBox
    Friend WithEvents nMod1561 As MyTextBox
    Friend WithEvents panLibretti As Panel
    Friend WithEvents Nlibretti As MyTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbTipoLibretto As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents panElencoPratiche As Panel
    Friend WithEvents eleCandidati As DataGridView
    Friend WithEvents btmadd As Button
    Friend WithEvents btmdel As Button
    Friend WithEvents btnElabora As Button
    ''' <summary>
    ''' The numbered column names say nothing about content, so check each column's settings before
    ''' relying on its position or meaning.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents Panguiobb As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents cogistrgui As TextBox
    Friend WithEvents nomistrgui As TextBox
    Friend WithEvents targagui As MaskedTextBox
    Friend WithEvents dataguiFIN As MiaData
    Friend WithEvents dataguiINI As MiaData
    Friend WithEvents Label10 As Label
    Friend WithEvents btnguide As Button
    Friend WithEvents Groupelegui As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents gridGuide As DataGridView
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' When a column's Name matches its field, a row's Cells collection can be indexed by that
    ''' name, which keeps cell access stable if the columns are reordered.
    ''' </summary>
    Friend WithEvents guiData As DataGridViewTextBoxColumn
    Friend WithEvents guiIni As DataGridViewTextBoxColumn
    Friend WithEvents guiFin As DataGridViewTextBoxColumn
    Friend WithEvents guidurata As DataGridViewTextBoxColumn
    Friend WithEvents guiTipo As DataGridViewTextBoxColumn
    Friend WithEvents guicandidato As DataGridViewTextBoxColumn
    Friend WithEvents guiIstr As DataGridViewTextBoxColumn
    Friend WithEvents guiTarga As DataGridViewTextBoxColumn
    Friend WithEvents GroupVisite As GroupBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents gridVisite As DataGridView
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents PanVISITE As Panel
    Friend WithEvents Button11 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents visdatfin As MiaData
    Friend WithEvents visdatini As MiaData
    Friend WithEvents Label13 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents TOTVISITE As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents Label19 As Label
    Friend WithEvents cmbIscrizione As ComboBox
    Friend WithEvents codmed As MyTextBox
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents panEmiss As Panel
    Friend WithEvents scadDal As MiaData
    Friend WithEvents Label20 As Label
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents Label21 As Label
    Friend WithEvents scadAl As MiaData
    Friend WithEvents medData As DataGridViewTextBoxColumn
    Friend WithEvents MedCod As DataGridViewTextBoxColumn
    Friend WithEvents medIscrizione As DataGridViewTextBoxColumn
    Friend WithEvents mediscritto As DataGridViewTextBoxColumn
    Friend WithEvents medcf As DataGridViewTextBoxColumn
    Friend WithEvents Button12 As Button
    Friend WithEvents panEsamin As Panel
    Friend WithEvents btnEsamin As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents alEsamin As MiaData
    Friend WithEvents dalEsamin As MiaData
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents gbEsaminat As GroupBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents dgEsaminat As DataGridView
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Codautos2 As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents cbNominativi As ComboBox
    Friend WithEvents esaminNome As DataGridViewTextBoxColumn
    Friend WithEvents esamiPres As DataGridViewTextBoxColumn
    Friend WithEvents esaminTit As DataGridViewTextBoxColumn
    Friend WithEvents esaminI As DataGridViewTextBoxColumn
    Friend WithEvents esaminR As DataGridViewTextBoxColumn
    Friend WithEvents esaminA As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents elenumero As DataGridViewTextBoxColumn
    Friend WithEvents elecodautos As DataGridViewTextBoxColumn
    Friend WithEvents elecognome As DataGridViewTextBoxColumn
    Friend WithEvents elenome As DataGridViewTextBoxColumn
    Friend WithEvents elerichiesta As DataGridViewTextBoxColumn
    Friend WithEvents elestatino As DataGridViewTextBoxColumn
    Friend WithEvents elemotivo As DataGridViewTextBoxColumn
    Friend WithEvents elescadm As DataGridViewTextBoxColumn
    Friend WithEvents elescadp As DataGridViewTextBoxColumn
    Friend WithEvents eledatino As DataGridViewTextBoxColumn
    Friend WithEvents elescadenza As DataGridViewTextBoxColumn
    Friend WithEvents elecodcand As DataGridViewTextBoxColumn
    Friend WithEvents elepat As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These are the Win32 values for the system-command message and its minimize and close codes
    ''' carried in WParam, so a window procedure can compare Msg and WParam against them. The
    ''' trailing &amp; makes each literal a Long, and every value fits in Int32, so no value is
    ''' lost.
    ''' </summary>
    Private Const SC_MINIMIZE As Int32 = &HF020&
    Private Const SC_CLOSE As Int32 = &HF060&
    Private Const WM_SYSCOMMAND As Int32 = &H112&

    ''' <summary>
    ''' A class-level Dim declares a private field. These Integers start at 0 and keep their value
    ''' for the life of the form instance.
    ''' </summary>
    Dim startrigo As Integer
    Dim numeropagine As Integer
    Dim numeropagina As Integer
    Dim elementi As Integer
    Dim vecchioindex As Integer
    ''' <summary>
    ''' This field starts as Nothing until assigned, so calling a member on it before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim messag As String
    ''' <summary>
    ''' A MySqlCommand kept at form level can be reused with new CommandText, but its Parameters
    ''' collection keeps earlier entries unless it is cleared.
    ''' </summary>
    Dim commgeca As MySqlCommand
    'Transazione
    Dim OleDbTran As MySqlTransaction

    ''' <summary>
    ''' These three Doubles start at 0.0 and hold fractional values. Sums of them can carry small
    ''' rounding differences, so compare them with a tolerance or round them before display.
    ''' </summary>
    Dim oreguideA As Double
    Dim oreguideB As Double
    Dim oreguideC As Double

End Class
