Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class cassa
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared WithEvents are what let Handles clauses attach event handlers. Assigning a
    ''' different control to one of these fields moves those handlers to the new object, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents base As Panel
    ''' <summary>
    ''' Friend makes each of these fields reachable from any code in the same assembly, not only
    ''' from this form. Renaming or retyping one therefore breaks every outside reference to it, as
    ''' well as every Handles clause that names it.
    ''' </summary>
    Friend WithEvents panCalc As Panel
    Friend WithEvents panDett As Panel
    Friend WithEvents panDesc As Panel
    ''' <summary>
    ''' A Button raises Click for a mouse click, for the space bar while it has focus, and for Enter
    ''' when it is the form's AcceptButton. A Click handler therefore cannot assume the mouse was
    ''' used.
    ''' </summary>
    Friend WithEvents btnSend As Button
    Friend WithEvents btnPanDc As Button
    Friend WithEvents labDescr As Label
    ''' <summary>
    ''' A DataGridView raises CellValueChanged for a text cell only once the edit is committed,
    ''' usually when the current cell loses focus. A handler relying on that event sees a typed
    ''' value only after the user leaves the cell.
    ''' </summary>
    Friend WithEvents dgDett As DataGridView
    Friend WithEvents labTotale As Label
    Friend WithEvents btnModDett As Button
    Friend WithEvents btnDelDett As Button
    Friend WithEvents timpo As TextBox
    Friend WithEvents Label1 As Label
    ''' <summary>
    ''' This ToolTip is fully qualified, like the Timer further down, so the name resolves to the
    ''' Windows Forms type whatever other namespaces are imported.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The numbers in names such as Button7 or Label22 are only counters. They imply no order, tab
    ''' sequence or screen position, so find such a control by its properties and container rather
    ''' than by its name.
    ''' </summary>
    Friend WithEvents Button7 As Button
    ''' <summary>
    ''' A GroupBox or Panel acts as a parent for the controls inside it. Setting the container's
    ''' Visible or Enabled to False hides or disables every child control along with it, without
    ''' changing the children's own property values.
    ''' </summary>
    Friend WithEvents gbStaScon As GroupBox
    Friend WithEvents btnPrint As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents btnEmail As Button
    Friend WithEvents btnWA As Button
    ''' <summary>
    ''' MyTextBox is not a standard Windows Forms type. Declaring it WithEvents still lets Handles
    ''' clauses attach to any event that type exposes.
    ''' </summary>
    Friend WithEvents txttel As MyTextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents txtemail As MyTextBox
    Friend WithEvents btnNew As Button
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 and SelectedItem as Nothing while no item is chosen.
    ''' SelectedIndexChanged fires when code changes the selection as well as when the user does, so
    ''' its handlers also run while the list is being filled or preset.
    ''' </summary>
    Friend WithEvents codautos As ComboBox
    ''' <summary>
    ''' RadioButtons that share a parent container clear each other automatically. Switching from
    ''' one to the other raises CheckedChanged twice, first on the button being cleared and then on
    ''' the one being set, so a handler shared by both must read Checked to tell the two calls
    ''' apart.
    ''' </summary>
    Friend WithEvents rbContanti As RadioButton
    Friend WithEvents rbElettronico As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbPagam As ComboBox
    Friend WithEvents cmbIvacod As ComboBox
    Friend WithEvents cmbIva As ComboBox
    ''' <summary>
    ''' A DataGridViewTextBoxColumn is a component, so WithEvents on it can bind column events such
    ''' as Disposed. The number in its name says nothing about which grid owns the column or where
    ''' it sits; that follows from the Columns collection it is added to.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents txtQta As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents panElenchi As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents txtDescr As TextBox
    Friend WithEvents btnSendAdE As Button
    Friend WithEvents PanAde As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents txtstatus As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txtDataade As TextBox
    Friend WithEvents txtIdade As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents labMod As Label
    Friend WithEvents attesa As GroupBox
    Friend WithEvents msgattesa As Label
    Friend WithEvents txtriferim As TextBox
    Friend WithEvents txtIdgeca As TextBox
    Friend WithEvents btnScontrino As Button
    Friend WithEvents txtmodpagam As TextBox
    ''' <summary>
    ''' A RichTextBox keeps formatted content in its Rtf property and only the plain characters in
    ''' Text. Assigning Text replaces the whole content and drops any formatting previously loaded
    ''' through Rtf.
    ''' </summary>
    Friend WithEvents rtBody As RichTextBox
    Friend WithEvents wb1 As WebBrowserStampa
    Friend WithEvents rtTesta As RichTextBox
    Friend WithEvents rtFinale As RichTextBox
    Friend WithEvents rtEsenzione As RichTextBox
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents btnOrEl As Button
    Friend WithEvents btnOrDe As Button
    Friend WithEvents gbRicerca As GroupBox
    Friend WithEvents panRicerca As Panel
    Friend WithEvents Button2 As Button
    ''' <summary>
    ''' Once a DataGridView is bound through DataSource, its rows mirror that source. Calling
    ''' Rows.Add on a bound grid throws InvalidOperationException, so rows are added through the
    ''' source instead.
    ''' </summary>
    Friend WithEvents dgRic As DataGridView
    ''' <summary>
    ''' MonthCalendar raises DateChanged whenever the selected range changes, including when the
    ''' user moves between months with the arrows. DateSelected fires only on an explicit mouse
    ''' selection. SelectionStart and SelectionEnd hold the range and are equal when one day is
    ''' chosen.
    ''' </summary>
    Friend WithEvents calendario As MonthCalendar
    Friend WithEvents txtImpo As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents btnAnnullo As Button
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents Label16 As Label
    Friend WithEvents txtnscontrino As TextBox
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents gbElenchi As GroupBox
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' When AllowUserToAddRows is True, a DataGridView shows a blank new row that Rows.Count
    ''' includes. A loop over Rows meets that row last, and its IsNewRow property is True.
    ''' </summary>
    Friend WithEvents eledettagli As DataGridView
    Friend WithEvents btnBackelen As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents elDescr As MyTextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents elImp As TextBox
    Friend WithEvents elQta As TextBox
    Friend WithEvents Label26 As Label
    ''' <summary>
    ''' With the default DropDown style a ComboBox accepts typed text that matches no item, leaving
    ''' SelectedIndex at -1 while Text holds what was typed. Only the DropDownList style limits the
    ''' value to the list entries.
    ''' </summary>
    Friend WithEvents elIva As ComboBox
    Friend WithEvents Label25 As Label
    Friend WithEvents btmdel As Button
    Friend WithEvents btnMod As Button
    Friend WithEvents btmadd As Button
    Friend WithEvents btnElconf As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btnModModello As Button
    Friend WithEvents btnAddModello As Button
    Friend WithEvents btnDelModello As Button
    Friend WithEvents eleModelli As DataGridView
    Friend WithEvents frmNomeModello As GroupBox
    Friend WithEvents Label19 As Label
    Friend WithEvents textNomeModello As MyTextBox
    Friend WithEvents btnBackNome As Button
    Friend WithEvents BtmConfNome As Button
    Friend WithEvents elenomemodello As DataGridViewTextBoxColumn
    Friend WithEvents elecodmodello As DataGridViewTextBoxColumn
    Friend WithEvents dgSelEle As DataGridView
    Friend WithEvents dgAllelenchi As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As Panel
    Friend WithEvents gbAddDett As GroupBox
    Friend WithEvents btnElAnn As Button
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents elIvacod As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents dgidDett As DataGridViewTextBoxColumn
    Friend WithEvents dgDescrDett As DataGridViewTextBoxColumn
    Friend WithEvents dgqtaDett As DataGridViewTextBoxColumn
    Friend WithEvents dgImpDett As DataGridViewTextBoxColumn
    Friend WithEvents dgIvaDett As DataGridViewTextBoxColumn
    Friend WithEvents dgTotDett As DataGridViewTextBoxColumn
    Friend WithEvents dgIvaScoDett As DataGridViewTextBoxColumn
    Friend WithEvents dgSelDett As DataGridView
    Friend WithEvents dgSelElenome As DataGridViewTextBoxColumn
    Friend WithEvents dgSelEleId As DataGridViewTextBoxColumn
    Friend WithEvents eledettiddett As DataGridViewTextBoxColumn
    Friend WithEvents eleidmodello As DataGridViewTextBoxColumn
    Friend WithEvents eledettqta As DataGridViewTextBoxColumn
    Friend WithEvents eledettdescr As DataGridViewTextBoxColumn
    Friend WithEvents eledettimpo As DataGridViewTextBoxColumn
    Friend WithEvents eledettiva As DataGridViewTextBoxColumn
    Friend WithEvents eledetttot As DataGridViewTextBoxColumn
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents eledettfree As DataGridView
    Friend WithEvents Button6 As Button
    Friend WithEvents btndeletedettfree As Button
    Friend WithEvents gbdettfree As GroupBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button12 As Button
    Friend WithEvents eledettfreeid As DataGridViewTextBoxColumn
    Friend WithEvents eledettfreedescr As DataGridViewTextBoxColumn
    Friend WithEvents eledettfreeimpo As DataGridViewTextBoxColumn
    Friend WithEvents eledettfreeiva As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As DataGridViewTextBoxColumn
    Friend WithEvents txtidscontrino As TextBox
    Friend WithEvents dgseldettdescr As DataGridViewTextBoxColumn
    Friend WithEvents dgseldettimpo As DataGridViewTextBoxColumn
    Friend WithEvents dgseldettiva As DataGridViewTextBoxColumn
    Friend WithEvents Button9 As Button
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents gbOpzioni As GroupBox
    Friend WithEvents panButton As Panel
    Friend WithEvents btnRicercadc As Button
    Friend WithEvents btnCambPassDC As Button
    Friend WithEvents btnBackOpz As Button
    Friend WithEvents btnresocon As Button
    Friend WithEvents panpass As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents autosDC As ComboBox
    ''' <summary>
    ''' Whether characters typed into these TextBoxes are hidden depends on their PasswordChar or
    ''' UseSystemPasswordChar setting, not on their declared type. The Text property returns the
    ''' unmasked string either way.
    ''' </summary>
    Friend WithEvents txtPassCasNewConf As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents txtPassCasNew As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents txtPassCas As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txtCF As TextBox
    Friend WithEvents BtmVedi As Button
    Friend WithEvents BtmHide As Button
    Friend WithEvents gbPIN As GroupBox
    Friend WithEvents btnConf As Button
    Friend WithEvents btnback As Button
    Friend WithEvents pinpin As MyTextBox
    Friend WithEvents btnSendPass As Button
    Friend WithEvents btnDatiFisc As Button
    Friend WithEvents gridAutos As DataGridView
    Friend WithEvents panParamRic As Panel
    Friend WithEvents Label37 As Label
    Friend WithEvents BtnSendRic As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents autosR As ComboBox
    Friend WithEvents Label36 As Label
    ''' <summary>
    ''' Several fields share the MiaData type, and each WithEvents field binds only its own
    ''' handlers. A handler whose Handles clause names ricDal does not run for ricAl unless that
    ''' clause lists both.
    ''' </summary>
    Friend WithEvents ricDal As MiaData
    Friend WithEvents ricAl As MiaData
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ricSing As MiaData
    Friend WithEvents AggStato As Button
    Friend WithEvents txttiposco As TextBox
    Friend WithEvents DataGridViewTextBoxColumn36 As DataGridViewTextBoxColumn
    Friend WithEvents Label5 As Label
    Friend WithEvents panResocon As Panel
    Friend WithEvents ricsing2 As MiaData
    Friend WithEvents Label12 As Label
    Friend WithEvents calendario2 As MonthCalendar
    Friend WithEvents Label13 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents autresocon As ComboBox
    Friend WithEvents gbResoconAdE As GroupBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents dgResAde As DataGridView
    Friend WithEvents Button3 As Button
    Friend WithEvents labRicerca As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents dataResocon As MiaData
    Friend WithEvents txtelettr As MyTextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents txtContanti As MyTextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents txtTotaPag As MyTextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents txtpiva As MyTextBox
    Friend WithEvents DataGridViewTextBoxColumn37 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As DataGridViewTextBoxColumn
    Friend WithEvents Label41 As Label
    Friend WithEvents txtndoc As MyTextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents dgResAdeIva As DataGridViewTextBoxColumn
    Friend WithEvents dgResAdeDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgResAdeImp As DataGridViewTextBoxColumn
    Friend WithEvents dgResAdeImpIVA As DataGridViewTextBoxColumn
    Friend WithEvents dgResAdeResi As DataGridViewTextBoxColumn
    Friend WithEvents dgResAdeAnnulli As DataGridViewTextBoxColumn
    Friend WithEvents dalArc As MiaData
    Friend WithEvents alArc As MiaData
    Friend WithEvents Label33 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents cbAutArc As ComboBox
    Friend WithEvents txtndocArc As TextBox
    Friend WithEvents Label46 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents panArch As Panel
    Friend WithEvents labRicCass As Label
    Friend WithEvents txtdatarif As TextBox
    Friend WithEvents ricScAut As DataGridViewTextBoxColumn
    Friend WithEvents ricScData As DataGridViewTextBoxColumn
    Friend WithEvents ricScIdscontrino As DataGridViewTextBoxColumn
    Friend WithEvents ricsconsco As DataGridViewTextBoxColumn
    Friend WithEvents RicScoTipo As DataGridViewTextBoxColumn
    Friend WithEvents RicScoTotale As DataGridViewTextBoxColumn
    Friend WithEvents ricscostato As DataGridViewTextBoxColumn
    Friend WithEvents ricscotp As DataGridViewTextBoxColumn
    Friend WithEvents ricscoop As DataGridViewTextBoxColumn
    Friend WithEvents ricscoRifermento As DataGridViewTextBoxColumn
    Friend WithEvents ricScDatarif As DataGridViewTextBoxColumn
    Friend WithEvents Button8 As Button
    ''' <summary>
    ''' The PrintDocument is WithEvents, so its page handler can use a Handles clause. The page and
    ''' row counters declared below live on the form, not inside the handler, so they keep their
    ''' values from one printed page to the next.
    ''' </summary>
    Friend WithEvents finestrastampa As PrintDialog
    ''' <summary>
    ''' PrintDocument.Print raises BeginPrint, then PrintPage once per page for as long as the
    ''' handler sets e.HasMorePages to True, and finally EndPrint. Leaving HasMorePages True on the
    ''' last page keeps requesting further pages. The dialog above passes the chosen printer to this
    ''' document only when its Document property is set to it.
    ''' </summary>
    Friend WithEvents documentodastampare As PrintDocument
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Its handler can touch controls
    ''' directly, but a slow handler freezes the window while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' At class level, Dim declares a Private field, the same access as the fields marked Private
    ''' here.
    ''' </summary>
    Dim sec As Integer
    ''' <summary>
    ''' Unlike wb1, this field is not WithEvents, so no Handles clause can bind to it. Its events
    ''' must be wired with AddHandler.
    ''' </summary>
    Private web As WebBrowser

    ''' <summary>
    ''' Double stores binary fractions, so decimal amounts are held approximately: adding 0.1 and
    ''' 0.2 gives 0.30000000000000004. An exact equality test against a total of this type can fail
    ''' where the same sum held in Decimal would match.
    ''' </summary>
    Dim totvendita As Double
    ''' <summary>
    ''' Like totvendita, this starts at 0 for each form instance and keeps its value until code
    ''' assigns it again.
    ''' </summary>
    Dim totannulli As Double
    ''' <summary>
    ''' These counters start at 0 for each new form instance. They are not reset on their own
    ''' between print jobs unless code sets them.
    ''' </summary>
    Dim numeropagine As Integer
    ''' <summary>
    ''' Integer arithmetic in Visual Basic checks for overflow by default. Incrementing one of these
    ''' counters past 2,147,483,647 raises OverflowException instead of wrapping to a negative
    ''' value.
    ''' </summary>
    Dim numeropagina As Integer
    Dim elementi As Integer
    Dim rigo As Integer
    Dim startrigo As Integer
    Dim progressivo As Integer
    ''' <summary>
    ''' These are the standard Win32 values for WM_SYSCOMMAND and its SC_MINIMIZE and SC_CLOSE
    ''' commands. Windows uses the low four bits of a WM_SYSCOMMAND wParam internally, so compare
    ''' against these constants only after masking wParam with &amp;HFFF0.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020
    ''' <summary>
    ''' Worked example: a wParam of &amp;HF061 masked with &amp;HFFF0 gives &amp;HF060, which
    ''' matches SC_CLOSE, while comparing &amp;HF061 directly would not match. SC_MINIMIZE,
    ''' &amp;HF020, differs from SC_CLOSE only in bits above the four masked off, so masking never
    ''' merges the two.
    ''' </summary>
    Private Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' WM_SYSCOMMAND is &amp;H112, or 274 in decimal. Such a message reaches a form through
    ''' WndProc, with the number in Message.Msg and the command in Message.WParam, an IntPtr that
    ''' must be converted to an integer before the &amp;HFFF0 mask applies. A message not passed on
    ''' to MyBase.WndProc never gets the default handling that minimizes or closes the window.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112

    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned.
    ''' </summary>
    Private idModello As Integer

    ''' <summary>
    ''' The connection string is held per form instance, so every query made by this form uses
    ''' whatever value is stored here at the time of the call.
    ''' </summary>
    Private strMySqlConnS As String
    ''' <summary>
    ''' Like every Boolean field, mostrato starts as False for each new instance of the form.
    ''' </summary>
    Dim mostrato As Boolean

    ''' <summary>
    ''' Both BindingSource fields are Nothing until they are assigned. Reading or binding through
    ''' them before that throws a NullReferenceException.
    ''' </summary>
    Private bs As BindingSource
    ''' <summary>
    ''' Each BindingSource keeps its own Position and current item, so moving through bs leaves the
    ''' current row of bsall unchanged. Two grids bound to separate BindingSource objects over the
    ''' same data therefore select rows independently.
    ''' </summary>
    Private bsall As BindingSource

    ''' <summary>
    ''' messag starts as Nothing. The &amp; operator treats Nothing as no text, but calling a member
    ''' such as Length or Trim on it before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim messag As String

End Class
