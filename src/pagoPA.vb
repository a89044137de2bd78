' Declares the controls and per-instance working state of a Windows Forms window named pagoPA, as
' one part of a partial class that the compiler merges with its other parts into a single type.
' The controls include a tab control with three pages, panels and group boxes, combo boxes, check
' boxes, picture boxes, several DataGridView grids with their text and button columns, and a
' PrintDocument. After the controls come Windows message constants for system-menu commands, and
' private counters, sums, a DataTable, binding sources and an address string that last as long as
' the form instance. Each field starts at its type default until code assigns it. The Imports at
' the top bring OleDb, printing, Json.NET and HttpClient names into scope for this file only, not
' for the other parts of the class.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class pagoPA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach each control, not only this form. WithEvents
    ''' turns the field into a property, so assigning a different control to it moves any
    ''' Handles-bound event handlers from the old instance to the new one. Setting it to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents panTributi As System.Windows.Forms.Panel
    ''' <summary>
    ''' A column object can belong to only one DataGridView at a time. Adding one that is already in
    ''' another grid's Columns collection throws InvalidOperationException, so each grid needs its
    ''' own column instances.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A grid shows these column fields only after they are added to its Columns collection. Cells
    ''' are addressed either by the column object or by its Name property, and the Name is
    ''' independent of the field name used here.
    ''' </summary>
    Friend WithEvents dgTipocrediti As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListaPagamenti As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddCarr As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents iuvDal As MiaData
    Friend WithEvents iuvAl As MiaData
    ''' <summary>
    ''' codautos, codautos2 and codautos3 are separate combo boxes. If two of them are bound to the
    ''' same DataSource under the form's shared BindingContext, they share one CurrencyManager, so
    ''' choosing an item in one moves the selection in the other unless each has its own source.
    ''' </summary>
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Only the selected page's controls are visible. Controls on the other pages still exist and
    ''' keep their values while hidden, and SelectedIndexChanged is raised when the selected page
    ''' changes, whether the user or code changes it.
    ''' </summary>
    Friend WithEvents tabPag As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged is raised both when the user clicks and when code assigns Checked. Handlers
    ''' that react to these boxes therefore also run during programmatic resets.
    ''' </summary>
    Friend WithEvents checkCum As System.Windows.Forms.CheckBox
    Friend WithEvents checkEse As System.Windows.Forms.CheckBox
    Friend WithEvents checkUrg As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal held between Minimum and Maximum. Assigning a value outside
    ''' that range throws ArgumentOutOfRangeException instead of clamping, so code setting it must
    ''' respect the configured bounds.
    ''' </summary>
    Friend WithEvents nUDqta As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnConCarr As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imgEse As System.Windows.Forms.PictureBox
    Friend WithEvents imgUrg As System.Windows.Forms.PictureBox
    Friend WithEvents imgCum As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnStampaAvv As System.Windows.Forms.Button
    Friend WithEvents btnDelIUV As System.Windows.Forms.Button
    Friend WithEvents btnCaricaCarrelli As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCampoRic As GarbeTo.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a DataSource to a combo box selects its first item and raises SelectedIndexChanged
    ''' and SelectedValueChanged. Handlers on combo boxes like this one can therefore run while
    ''' lists are still being loaded.
    ''' </summary>
    Friend WithEvents cbStatoRich As System.Windows.Forms.ComboBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents codstatrich As System.Windows.Forms.ComboBox
    Friend WithEvents cbstatoiuv As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents labMatr2 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView raises CellContentClick and CellClick with RowIndex -1 when the header row is
    ''' clicked. Handlers must check for a negative index before reading Rows(e.RowIndex).
    ''' </summary>
    Friend WithEvents dgRich As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnStampaRic As System.Windows.Forms.Button
    Friend WithEvents imgAbb As System.Windows.Forms.PictureBox
    Friend WithEvents checkAbb As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnStampaIUV As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents lets BeginPrint, PrintPage and EndPrint be handled through Handles clauses. Each
    ''' PrintPage call draws one page, and the document asks for another call only while the handler
    ''' sets e.HasMorePages to True. The PrintDocument keeps no row position between pages, so any
    ''' progress has to be kept in form fields.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents cbCategoria As System.Windows.Forms.ComboBox
    Friend WithEvents cbCatal0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents BtnSalCred As System.Windows.Forms.Button
    Friend WithEvents cbTrib As GarbeTo.HortLaptopApp.ComboBoxWrap
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents codautos3 As System.Windows.Forms.ComboBox
    Friend WithEvents imgDataIuv As System.Windows.Forms.PictureBox
    Friend WithEvents cbDataIuv As System.Windows.Forms.CheckBox
    Friend WithEvents imgDataRic As System.Windows.Forms.PictureBox
    Friend WithEvents cbDataRic As System.Windows.Forms.CheckBox
    Friend WithEvents imgEsPag As System.Windows.Forms.PictureBox
    Friend WithEvents cbEsPag As System.Windows.Forms.CheckBox
    Friend WithEvents imgIdIUV As System.Windows.Forms.PictureBox
    Friend WithEvents cbIdIUV As System.Windows.Forms.CheckBox
    Friend WithEvents imgIdCarr As System.Windows.Forms.PictureBox
    Friend WithEvents cbIdCarr As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting DataSource on a grid with AutoGenerateColumns left True adds a column for each
    ''' source property alongside the designer-declared columns. Columns whose DataPropertyName
    ''' matches a property are bound to it instead.
    ''' </summary>
    Friend WithEvents dgCarr As System.Windows.Forms.DataGridView
    Friend WithEvents codautos2 As System.Windows.Forms.ComboBox
    Friend WithEvents labMatr As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbTariffari As System.Windows.Forms.ComboBox
    Friend WithEvents cbCodTrib As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents gbCorrispondenze As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents dgCorrisp As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtImporti As GarbeTo.MyTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtCodTar As GarbeTo.MyTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dgCorrispTarif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCorrispTrib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents dgsaldo As System.Windows.Forms.DataGridView
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents gbsaldo As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCarrData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCarrN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCarrSati As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgCarrImp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cbTotale As System.Windows.Forms.ComboBox
    Friend WithEvents dgListTariffario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListCodTrib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListMat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListDescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListImpTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListAbb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListCum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListEse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgListUrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GbMission As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtEsamin As GarbeTo.MyTextBox
    Friend WithEvents gbEsitoEP As System.Windows.Forms.GroupBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents dgEsPa As System.Windows.Forms.DataGridView
    Friend WithEvents dgEsPaNom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgEsPaDatn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgEsPaIscr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgEsPaDatI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalTariffario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalcodice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalTributo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalQuanti As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalAbb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgSalLib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents dgrN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRidCarr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrIdrich As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRdatacreaz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrTrib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrStato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrAbb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrUrg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrCum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrEse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrPagatore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrEstPagam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents btnAggRich As System.Windows.Forms.Button
    Friend WithEvents dgRichN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichTariffario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichTrib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgrichStato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichAbb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichImp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichIdR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgRichEP As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicking a cell in a button column raises the grid's CellContentClick event with that
    ''' column's index, not a Click event on the column. Handlers identify the button by comparing
    ''' e.ColumnIndex with this column's Index.
    ''' </summary>
    Friend WithEvents dgRichSeek As System.Windows.Forms.DataGridViewButtonColumn

    ''' <summary>
    ''' SC_MINIMIZE and SC_CLOSE are system-menu command codes that arrive in wParam of a
    ''' WM_SYSCOMMAND message. Because the system uses the low four bits of wParam internally, a
    ''' comparison is made against wParam And &amp;HFFF0. For example, &amp;HF061 masks to
    ''' &amp;HF060, which is SC_CLOSE.
    ''' </summary>
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' WM_SYSCOMMAND is the window message sent for title-bar and system-menu actions such as
    ''' minimize and close. An override of WndProc can inspect it before passing it to the base
    ''' implementation, or suppress it by not passing it on.
    ''' </summary>
    Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this class. This Boolean starts
    ''' False, and each Integer below starts at 0.
    ''' </summary>
    Dim mostrato As Boolean
    Dim elementi As Integer
    Dim startrigo As Integer
    ''' <summary>
    ''' Holds Nothing until code assigns a table. Reading its Rows before that throws
    ''' NullReferenceException.
    ''' </summary>
    Dim dtiuvstampa As DataTable
    Dim contarich As Integer
    ''' <summary>
    ''' These Double fields start at 0.0 and accumulate values as binary floating-point numbers.
    ''' Displayed totals depend on the format string used when they are shown.
    ''' </summary>
    Dim sommaiuv As Double
    Dim sommafee As Double
    ''' <summary>
    ''' A BindingSource sits between a data source and bound controls and provides the current
    ''' position, filtering and sorting. This field and the two at the end of the list are Nothing
    ''' until assigned, so bound controls show nothing until then.
    ''' </summary>
    Dim tarifBs As BindingSource
    Dim contaiuv As Integer
    ''' <summary>
    ''' Starts as Nothing, not as an empty string. String concatenation treats Nothing as empty, but
    ''' instance calls such as Length on the field throw until it is assigned.
    ''' </summary>
    Dim baseUri As String
    ''' <summary>
    ''' In Visual Basic, one As clause after a comma list gives every name in the list that type, so
    ''' all four of these fields are Integer and start at 0.
    ''' </summary>
    Dim pcateg, ptarif, pcatag, pprat As Integer
    Dim bsrisric As BindingSource
    Dim bsrisiuv As BindingSource

End Class
