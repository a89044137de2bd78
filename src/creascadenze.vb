' Declares the controls and working state of a Windows Forms dialog. The state includes category
' check boxes paired with GarbeTo.MiaData date fields, grids for flow and history rows, rich text
' boxes for letter bodies, and a print preview dialog and print dialog with two PrintDocument
' objects. It also keeps counters and margins for laying out printed pages. Every Friend
' WithEvents field lets Handles clauses bind to that control's events, and assigning a new object
' to such a field moves those handlers onto it. matrPatP and matrPatPData are read as parallel
' lists, so one index must address a check box and its date field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class creascadenze
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the form's non-visual components; it stays Nothing until code creates a container for
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Check boxes and MiaData fields share category suffixes, such as CBpC1 with dataC1 and CBpB
    ''' with dataB, and that suffix is the only link between them.
    ''' </summary>
    Friend WithEvents CBpD1 As System.Windows.Forms.CheckBox
    Friend WithEvents dataD As GarbeTo.MiaData
    Friend WithEvents CBpC As System.Windows.Forms.CheckBox
    Friend WithEvents dataD1 As GarbeTo.MiaData
    Friend WithEvents dataC As GarbeTo.MiaData
    Friend WithEvents dataC1 As GarbeTo.MiaData
    Friend WithEvents CBpC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpA As System.Windows.Forms.CheckBox
    Friend WithEvents dataB As GarbeTo.MiaData
    Friend WithEvents CBpB As System.Windows.Forms.CheckBox
    Friend WithEvents dataB1 As GarbeTo.MiaData
    Friend WithEvents CBpA2 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpB1 As System.Windows.Forms.CheckBox
    Friend WithEvents dataA As GarbeTo.MiaData
    Friend WithEvents dataA2 As GarbeTo.MiaData
    Friend WithEvents dataA1 As GarbeTo.MiaData
    Friend WithEvents CBpA1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBpAM As System.Windows.Forms.CheckBox
    Friend WithEvents nessunaseduta As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbAnno As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PrintPreviewDialog and PrintDialog draw nothing themselves; they show or send whatever
    ''' PrintDocument is set as their Document, and its PrintPage event supplies each page's
    ''' content.
    ''' </summary>
    Friend WithEvents finestraanteprima As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAnteprimaNO As System.Windows.Forms.Button
    Friend WithEvents btnstampaNO As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A second PrintDocument, so two different printouts can keep separate PrintPage handlers
    ''' without sharing one document.
    ''' </summary>
    Friend WithEvents documentodastampare2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Declared Public while the other controls here are Friend, so this list box can also be
    ''' reached from outside the assembly.
    ''' </summary>
    Public WithEvents codicifiscali As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These three GarbeTo.MyTextBox fields are the only custom text boxes among the controls.
    ''' </summary>
    Friend WithEvents INDIEMAIL As GarbeTo.MyTextBox
    Friend WithEvents Ntel1 As GarbeTo.MyTextBox
    Friend WithEvents Dtel1 As GarbeTo.MyTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents attesa As GroupBox
    Friend WithEvents labAttesa As Label
    Friend WithEvents gbDettaglio As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents Label36 As Label
    ''' <summary>
    ''' Its four columns are declared just below as fluno, fluNominativo, fluIndirizzo and
    ''' fluIdspedizione.
    ''' </summary>
    Friend WithEvents dgFlusso As DataGridView
    Friend WithEvents labstatoflusso As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents labdataflusso As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents labnflusso As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents fluno As DataGridViewTextBoxColumn
    Friend WithEvents fluNominativo As DataGridViewTextBoxColumn
    Friend WithEvents fluIndirizzo As DataGridViewTextBoxColumn
    Friend WithEvents fluIdspedizione As DataGridViewTextBoxColumn
    Friend WithEvents listCap As ListBox
    Friend WithEvents btnStato As Button
    Friend WithEvents gbStorico As GroupBox
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label33 As Label
    Friend WithEvents Label35 As Label
    ''' <summary>
    ''' The six st-prefixed column fields declared after this grid, from stNum to stscadenza, are
    ''' named as its columns.
    ''' </summary>
    Friend WithEvents dgStorico As DataGridView
    Friend WithEvents stNominativo As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents btnCrediti As Button
    Friend WithEvents stNum As DataGridViewTextBoxColumn
    Friend WithEvents stnflusso As DataGridViewTextBoxColumn
    Friend WithEvents stnlotto As DataGridViewTextBoxColumn
    Friend WithEvents stdatainvio As DataGridViewTextBoxColumn
    Friend WithEvents stnpatente As DataGridViewTextBoxColumn
    Friend WithEvents stscadenza As DataGridViewTextBoxColumn
    Friend WithEvents Label37 As Label
    ''' <summary>
    ''' Three rich text boxes held as separate fields, so each body text can be read or replaced on
    ''' its own.
    ''' </summary>
    Friend WithEvents corpoCQC As RichTextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents corpo18 As RichTextBox
    Friend WithEvents corpo16 As RichTextBox
    ''' <summary>
    ''' Column fields from codcand to elemessagi are kept as named fields, so code can address a
    ''' column directly rather than by index or name string.
    ''' </summary>
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents eleiscritti_cod_ana As DataGridViewTextBoxColumn
    Friend WithEvents ncol As DataGridViewTextBoxColumn
    Friend WithEvents eleCognome As DataGridViewTextBoxColumn
    Friend WithEvents eleNome As DataGridViewTextBoxColumn
    Friend WithEvents elenpatente As DataGridViewTextBoxColumn
    Friend WithEvents elescadenza As DataGridViewTextBoxColumn
    Friend WithEvents elecqcm As DataGridViewTextBoxColumn
    Friend WithEvents elecqcp As DataGridViewTextBoxColumn
    Friend WithEvents datanx As DataGridViewTextBoxColumn
    Friend WithEvents eledataelab As DataGridViewTextBoxColumn
    Friend WithEvents spnflusso As DataGridViewTextBoxColumn
    Friend WithEvents spnspedizione As DataGridViewTextBoxColumn
    Friend WithEvents spdata As DataGridViewTextBoxColumn
    Friend WithEvents ELECODF As DataGridViewTextBoxColumn
    Friend WithEvents eletopo As DataGridViewTextBoxColumn
    Friend WithEvents eleubi As DataGridViewTextBoxColumn
    Friend WithEvents eletel As DataGridViewTextBoxColumn
    Friend WithEvents eleindi As DataGridViewTextBoxColumn
    Friend WithEvents elenciv As DataGridViewTextBoxColumn
    Friend WithEvents elecittax As DataGridViewTextBoxColumn
    Friend WithEvents eleprovx As DataGridViewTextBoxColumn
    Friend WithEvents elecaprX As DataGridViewTextBoxColumn
    Friend WithEvents etax As DataGridViewTextBoxColumn
    Friend WithEvents elemessagi As DataGridViewTextBoxColumn

#Region "Comandi di Sistema per Toglie Bordo"
#End Region

    ''' <summary>
    ''' Variabile per scorrere i testi nella lettera
    ''' </summary>
    ''' <remarks></remarks>
    Private indiceScroll As Integer

    ''' <summary>
    ''' Variabile per Memorizzare Testo Pre CRTF
    ''' </summary>
    ''' <remarks></remarks>
    Private testoprecrtf As String

    ''' <summary>
    ''' Variabile BindingSource per selezionare dalla Griglia i Codici Fiscali e fare la Ricerca
    ''' </summary>
    ''' <remarks></remarks>
    Private BsPat As New BindingSource

    ''' <summary>
    ''' Variabile per controllare la ricezione della mail dopo la richiesta
    ''' </summary>
    ''' <remarks></remarks>
    Private messag As String

    ''' <summary>
    ''' Variabile comando MySQL;
    ''' </summary>
    ''' <remarks></remarks>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand

    ''' <summary>
    ''' Variabile Contenete il testo da Cercare nel Patente Possibile
    ''' </summary>
    ''' <remarks></remarks>
    Dim radicex1 As String

    ''' <summary>
    ''' Date fields of the licence categories, paired by index with matrPatP (filled at Shown).
    ''' </summary>
    Public matrPatPData As New List(Of MiaData)

    ''' <summary>
    ''' Category check boxes of PanAbilit, in TabIndex order (filled at Shown).
    ''' </summary>
    Public matrPatP As New List(Of CheckBox)

    ''' <summary>
    ''' A Boolean field starts as False and keeps its value across calls until code sets it again.
    ''' </summary>
    Dim fatto As Boolean

    ''' <summary>
    ''' Starts as False, like every Boolean field not given an initializer.
    ''' </summary>
    Dim orizzontale As Boolean

    ''' <summary>
    ''' String fields with no initializer hold Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim passsped As String

    Dim ussped As String

    ''' <summary>
    ''' Fields rather than locals, so a page total and the current page survive from one event call
    ''' to the next; values left from one print run remain until code resets them.
    ''' </summary>
    Dim numeropagine As Integer

    Dim numeropagina As Integer

    ''' <summary>
    ''' Integer counters start at 0; a count kept here persists across calls in the same way.
    ''' </summary>
    Dim elementi As Integer

    Dim progressivo As Integer

    ''' <summary>
    ''' startrigo and rigo are whole-number positions, kept apart so one can record where a block
    ''' began while the other advances.
    ''' </summary>
    Dim startrigo As Integer

    Dim rigo As Integer

    ''' <summary>
    ''' Double where rigo is Integer, so a fractional vertical position can build up without being
    ''' rounded at each step.
    ''' </summary>
    Dim rigom As Double

    ''' <summary>
    ''' Four separate margins, so the left and right or top and bottom edges can differ, for example
    ''' when the page layout changes.
    ''' </summary>
    Dim marginedx As Integer

    Dim marginesx As Integer

    Dim marginetop As Integer

    Dim marginebottom As Integer

    ''' <summary>
    ''' Declared without New, so it is Nothing until a list is assigned; reading Count or looping
    ''' over it before then throws a NullReferenceException.
    ''' </summary>
    Dim selectedRows As List(Of DataGridViewRow)

End Class
