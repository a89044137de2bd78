' Declares the fields of a Windows Forms form class marked as designer-generated: control
' references, print components, three timers, and a set of private state fields for totals, paging
' and database work. No methods are declared here, so the class only holds references and state.
' Every control field is declared WithEvents, which lets methods of this class attach to its
' events with Handles clauses. All fields are instance fields, so their values are shared by every
' method of one form instance and persist between calls until reset. Imports bring in the MySQL
' client, Newtonsoft.Json and System.Net.Http namespaces for use elsewhere in the class.
Imports System.Data.OleDb
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports MySql
Imports System.Data
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class arubafattura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface and never initialised here, so it stays Nothing until code
    ''' assigns a container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, reassigning this field detaches any Handles-bound handlers from the old
    ''' panel and attaches them to the new one. Setting it to Nothing leaves those handlers
    ''' connected to no control.
    ''' </summary>
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents groupIntesta As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed as the project type MiaData rather than a standard WinForms control, so its members
    ''' and events come from that type.
    ''' </summary>
    Friend WithEvents datafattura As MiaData
    Friend WithEvents nfattura As MyTextBox
    Friend WithEvents codautos As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents denom As MyTextBox
    Friend WithEvents citta As MyTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents indicompleto As MyTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BTMRECU As System.Windows.Forms.Button
    Friend WithEvents piva As MyTextBox
    Friend WithEvents codfisc As MyTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents prov As MyTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cap As MyTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupDettFattura As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents elefatture As System.Windows.Forms.DataGridView
    Friend WithEvents btnModdett As System.Windows.Forms.Button
    Friend WithEvents btnAddDEtt As System.Windows.Forms.Button
    Friend WithEvents btndelDett As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolTip is a component, not a control, so it is not placed in any control's Controls
    ''' collection to work.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupDettaglio As System.Windows.Forms.GroupBox
    Friend WithEvents btnAnnDett As System.Windows.Forms.Button
    Friend WithEvents panButton As System.Windows.Forms.Panel
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so Tick
    ''' handlers can touch controls directly. A long handler blocks the form while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents codricercafattura As System.Windows.Forms.Label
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
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents codautos2 As System.Windows.Forms.ComboBox
    Friend WithEvents partiteiva As System.Windows.Forms.ComboBox
    Friend WithEvents numerifatture As System.Windows.Forms.ComboBox
    Friend WithEvents btmconfdett As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents expoXml As System.Windows.Forms.Button
    Friend WithEvents BtnAnteprima As System.Windows.Forms.Button
    Friend WithEvents BtnStampanti As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintDialog only sets printer and settings; it prints nothing until a PrintDocument's Print
    ''' method is called.
    ''' </summary>
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page. A handler that sets HasMorePages to True gets
    ''' another PrintPage call, so any page counter or starting index must be kept in fields across
    ''' calls rather than in locals.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' PrintPreviewDialog renders its Document by running the same PrintPage cycle, so fields
    ''' advanced during a preview must be reset before a real print starts.
    ''' </summary>
    Friend WithEvents anteprima As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupElenco As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnAddMod As System.Windows.Forms.Button
    Friend WithEvents eleModelliFattura As System.Windows.Forms.DataGridView
    Friend WithEvents elenomemodello As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodmodello As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupDatiDoc As System.Windows.Forms.GroupBox
    Friend WithEvents tipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tipoCliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents nome As MyTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cognome As MyTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents panDitt As System.Windows.Forms.Panel
    Friend WithEvents MyTextBox1 As MyTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents totFatt As MyTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtTotIva As MyTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtTotImp As MyTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents verieinvia As System.Windows.Forms.Button
    Friend WithEvents pec As MyTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents gridIVA As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents coddest As MyTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PanGen As System.Windows.Forms.Panel
    Friend WithEvents impoBolloT As System.Windows.Forms.TextBox
    Friend WithEvents txtNonImponibile As MyTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents modPagamSigle As System.Windows.Forms.ComboBox
    Friend WithEvents panFE As System.Windows.Forms.Panel
    Friend WithEvents txtEsito As MyTextBox
    Friend WithEvents txtDataInvio As MyTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtStato As MyTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmbstato As System.Windows.Forms.ComboBox
    Friend WithEvents bis As MyTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivaidiva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivaDescrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivapercentuale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivaSigla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivacodae As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ivanorma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents attesa As System.Windows.Forms.GroupBox
    Friend WithEvents msgattesa As System.Windows.Forms.Label
    Friend WithEvents datefatture As System.Windows.Forms.ComboBox
    Friend WithEvents txtRitenuta As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoRitenuta As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCodiciEsenzioni As System.Windows.Forms.ComboBox
    Friend WithEvents tipodocSigle As System.Windows.Forms.ComboBox
    Friend WithEvents panNominativo As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoIntes As System.Windows.Forms.ComboBox
    Friend WithEvents modPagam As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtCausale As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnRitenuta As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupRitenuta As System.Windows.Forms.GroupBox
    Friend WithEvents btmModProt As System.Windows.Forms.Button
    Friend WithEvents btmdel As System.Windows.Forms.Button
    Friend WithEvents btmadd As System.Windows.Forms.Button
    Friend WithEvents GroupAddFatt As System.Windows.Forms.GroupBox
    Friend WithEvents btncerca As System.Windows.Forms.Button
    Friend WithEvents emissrif As MiaData
    Friend WithEvents ndocrif As MyTextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents gbFatture As System.Windows.Forms.GroupBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents fattCollegate As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgFattColl As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents causRitenuta As System.Windows.Forms.ComboBox
    Friend WithEvents BtmConfRif As System.Windows.Forms.Button
    Friend WithEvents numerinote As System.Windows.Forms.ComboBox
    Friend WithEvents datenote As System.Windows.Forms.ComboBox
    Friend WithEvents gridAutos As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A plain Dim at class level is Private, and a Boolean field starts as False.
    ''' </summary>
    Dim stamparitenuta As Boolean
    ''' <summary>
    ''' Double fields start at 0. Because they are instance fields, a running total keeps growing
    ''' across calls, including successive PrintPage calls, unless code sets it back to 0.
    ''' </summary>
    Dim grantotaimponibile As Double
    Dim grantotanonimponibile As Double
    Dim grantotaimposte As Double
    Dim grantotale As Double
    ''' <summary>
    ''' One Dim with several names and a single As clause gives all three names the type Double.
    ''' </summary>
    Dim totimponibile, totimposta, totalerigo As Double
    Dim stampatotali As Boolean
    Dim stampatestariepilogo As Boolean
    Dim stamparigoiva As Boolean
    Dim inviosdi As Boolean
    Dim moveToRight As Boolean
    Dim moveToRight2 As Boolean
    Dim moveToRight3 As Boolean
    Dim mostrato As Boolean
    Dim domanda As Boolean
    ''' <summary>
    ''' An unassigned DateTime field holds DateTime.MinValue, not Nothing, so a check for "not yet
    ''' set" has to compare against that value.
    ''' </summary>
    Dim orarioprelievo As DateTime
    ''' <summary>
    ''' Integer fields start at 0. Values kept here, unlike locals, survive between PrintPage calls,
    ''' so a loop can resume from the stored position on the next page.
    ''' </summary>
    Private elempartenza As Integer
    Private ivapartenza As Integer
    Private gridpartenza As Integer
    ''' <summary>
    ''' Both counters start at 0. Any code that treats a page number as 1-based must set it
    ''' explicitly before printing.
    ''' </summary>
    Dim numeropagine As Integer
    Dim numeropagina As Integer
    Dim elementidastampare As Integer
    ''' <summary>
    ''' BindingSource and DataTable fields start as Nothing. Reading them before an instance is
    ''' created raises NullReferenceException.
    ''' </summary>
    Dim bs As BindingSource
    Dim dtIva As DataTable
    Dim bsIva As BindingSource
    ''' <summary>
    ''' A vertical position in pixels would fit an Integer field kept between drawing steps. It
    ''' starts at 0, the top edge of the drawing surface.
    ''' </summary>
    Private rigoY As Integer
    ''' <summary>
    ''' SC_MINIMIZE and SC_CLOSE are the standard Win32 system-command codes for minimize and close.
    ''' They are sent as the wParam of a WM_SYSCOMMAND message.
    ''' </summary>
    Private Const SC_MINIMIZE As Int32 = &HF020
    Private Const SC_CLOSE As Int32 = &HF060
    ''' <summary>
    ''' WM_SYSCOMMAND is the Win32 message a window receives when a window-menu or title-bar command
    ''' is chosen. Sending it with SC_CLOSE makes the window act as if its close button were
    ''' pressed.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Int32 = &H112
    ''' <summary>
    ''' Binds to the ANSI entry point SendMessageA in user32. SendMessage is synchronous and returns
    ''' only after the target window has processed the message. lParam is passed as IntPtr, so no
    ''' string marshalling happens and the Ansi modifier only selects the entry point.
    ''' </summary>
    Private Declare Ansi Function SendMessage Lib "user32.dll" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As IntPtr) As IntPtr

    ''' <summary>
    ''' Starts as Nothing. A MySqlCommand must have its Connection set and that connection open
    ''' before it is executed.
    ''' </summary>
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' Despite its name, this field is typed MySqlTransaction, not an OleDb transaction. It belongs
    ''' to the MySqlConnection that began it and stays Nothing until a transaction is started.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction
    ''' <summary>
    ''' String fields start as Nothing rather than an empty string. Concatenation with &amp; treats
    ''' Nothing as empty, but calling a method on it throws.
    ''' </summary>
    Dim messag As String
    ''' <summary>
    ''' Starts at 0, so code that treats 0 as "no value" cannot tell an unset field from a stored 0.
    ''' </summary>
    Dim idcausale As Integer

End Class
