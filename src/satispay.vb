' Declares the controls and private state of the satispay Windows Forms form, marked as
' designer-generated. The state includes data grid columns, labels, text boxes, combo boxes,
' panels, a BackgroundWorker, a Timer, integer counters, Boolean flags and a BindingSource. The
' class is Partial, so every Partial declaration of satispay in the project merges into one type,
' and any method of the class can read and write these fields directly. The Imports at the top are
' file-scoped and bring printing, component model, MySQL client, Json.NET and threading types into
' scope for this file only.
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class satispay
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to a column's events with a Handles clause, and assigning a new
    ''' object to the field moves those bindings to it, so renaming a field here breaks every
    ''' Handles clause that names it.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents costo As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents utilefee As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents costofee As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents Label4 As Label
    Friend WithEvents residuo As Label
    Friend WithEvents idcarrello As Label
    Friend WithEvents Button2 As Button
    ''' <summary>
    ''' The type comes from the GarbeTo.HortLaptopApp namespace, so its behaviour depends on that
    ''' wrapper class rather than on the standard ComboBox.
    ''' </summary>
    Friend WithEvents cbEleTrib As GarbeTo.HortLaptopApp.ComboBoxWrap
    Friend WithEvents Label6 As Label
    Friend WithEvents btnFree As Button
    Friend WithEvents gbPagofree As GroupBox
    Friend WithEvents txtstato As MyTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtcausale As MyTextBox
    Friend WithEvents txtimptot As MyTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtfee As MyTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txtIdoperazione As MyTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtcreest As MyTextBox
    Friend WithEvents btnRecupera As Button
    Friend WithEvents btnPagfree As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtcodEC As MyTextBox
    Friend WithEvents txtniuv As MyTextBox
    Friend WithEvents txtdataop As MyTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents txtesitopagam As MyTextBox
    Friend WithEvents btnbackfree As Button
    Friend WithEvents btnSRfree As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents codautos2 As System.Windows.Forms.ComboBox
    Friend WithEvents basefree As System.Windows.Forms.Panel
    Friend WithEvents txtimpo As System.Windows.Forms.TextBox
    Friend WithEvents btnnew As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents gbcode As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btmconfQR As System.Windows.Forms.Button
    Friend WithEvents btnBackQR As System.Windows.Forms.Button
    ''' <summary>
    ''' BackgroundWorker runs its DoWork handler on a thread-pool thread, so that handler must not
    ''' touch controls directly. Control updates belong in ProgressChanged or RunWorkerCompleted,
    ''' which are raised back on the thread that started the worker, or in an Invoke call.
    ''' </summary>
    Friend WithEvents worker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers may update
    ''' controls directly. A long-running Tick handler freezes the form while it runs.
    ''' </summary>
    Friend WithEvents t As System.Windows.Forms.Timer
    Friend WithEvents btnCercaPag As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents dgRisul As System.Windows.Forms.DataGridView
    Friend WithEvents risUtile As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents risFee As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents risImpo As System.Windows.Forms.Label
    Friend WithEvents risCount As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents imgCaus As System.Windows.Forms.PictureBox
    Friend WithEvents cbCausale As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents imgIdpag As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbIdPagam As System.Windows.Forms.CheckBox
    Friend WithEvents codautos3 As System.Windows.Forms.ComboBox
    Friend WithEvents imgDataRic As System.Windows.Forms.PictureBox
    Friend WithEvents cbDataPag As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents iuvAl As MiaData
    Friend WithEvents txtCampoRic As MyTextBox
    Friend WithEvents iuvDal As MiaData
    Friend WithEvents imgNiuv As PictureBox
    Friend WithEvents cbNiuv As CheckBox
    Friend WithEvents gbRicerca As GroupBox
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnTerzi As System.Windows.Forms.Button
    Friend WithEvents gbTerzi As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents SESSO As System.Windows.Forms.ComboBox
    Friend WithEvents datn As GarbeTo.MiaData
    Friend WithEvents Codf As GarbeTo.MyTextBox
    Friend WithEvents Locn As GarbeTo.MyTextBox
    Friend WithEvents Nom As GarbeTo.MyTextBox
    Friend WithEvents cog As GarbeTo.MyTextBox
    Friend WithEvents STAEST As System.Windows.Forms.ComboBox
    Friend WithEvents PROVN As System.Windows.Forms.ComboBox
    Friend WithEvents cbCategoria As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents dgtertotpag As DataGridViewTextBoxColumn
    Friend WithEvents dgterdatap As DataGridViewTextBoxColumn
    Friend WithEvents dgteridpagam As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewButtonColumn raises no Click event of its own, so a press on one of its cells
    ''' reaches code only through the grid's cell events, such as CellContentClick, with the column
    ''' and row indexes identifying the button.
    ''' </summary>
    Friend WithEvents dgterSR As DataGridViewButtonColumn
    Friend WithEvents dgTerCF As DataGridViewTextBoxColumn
    Friend WithEvents Button10 As Button

    ''' <summary>
    ''' All six counters start at 0 when the form is created and keep their values for the life of
    ''' the form instance, so any method that relies on a fresh count must reset them itself.
    ''' </summary>
    Private elementi, contarich, contaiuv, sommafee, sommaiuv, startrigo As Integer
    ''' <summary>
    ''' Starts as False, like the other Boolean fields, until some method sets it.
    ''' </summary>
    Private svuotato As Boolean
    Private pcateg, pcatag, pprat, ptarif As Integer
    ''' <summary>
    ''' Holds Nothing until a BindingSource is assigned, so reading its members before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private tarifBs As BindingSource
    Private mostrato As Boolean
    ''' <summary>
    ''' As a plain field of the form, it is shared by the UI thread and any worker thread that reads
    ''' it.
    ''' </summary>
    Private stoppa As Boolean 'variabile globale usata per fermare il tread del progresso
    ''' <summary>
    ''' These match the Win32 constants. WM_SYSCOMMAND is the window message for system menu and
    ''' title bar commands, and SC_MINIMIZE and SC_CLOSE are its WParam values for minimize and
    ''' close, so code that compares a window message against them can tell these two commands
    ''' apart.
    ''' </summary>
    Const SC_MINIMIZE As Integer = &HF020
    Const SC_CLOSE As Integer = &HF060
    Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' Typed as Object, so it can hold a reference to any form or control. Calling that object's
    ''' members therefore needs a cast to the real type or late binding, and late binding fails at
    ''' run time if the member does not exist.
    ''' </summary>
    Private formdariempire As Object
End Class
