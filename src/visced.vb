' Declares the fields of a Windows Forms window: checkboxes, labels, combo boxes, date and text
' inputs, a grid's text columns, picture boxes and printing components. All of these are declared
' WithEvents, so Handles clauses elsewhere in the class can receive their events. Next to the
' controls, the class keeps integer counters and an Object reference as form-level state, plus
' three Win32 system-command constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class visced
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With Friend WithEvents, assigning a new instance to one of these fields moves every
    ''' Handles-bound handler to the new object, and code anywhere in the assembly can reach the
    ''' control.
    ''' </summary>
    Friend WithEvents RIN2 As CheckBox
    Friend WithEvents RIN1 As CheckBox
    Friend WithEvents CHECKPAT3 As CheckBox
    Friend WithEvents CHECKPAT2 As CheckBox
    Friend WithEvents CHECKPAT1 As CheckBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents ESAM4 As CheckBox
    Friend WithEvents ESAM3 As CheckBox
    Friend WithEvents ESAM2 As CheckBox
    Friend WithEvents ESAM1 As CheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents prefprot As MaskedTextBox
    Friend WithEvents esitooperazione As Label
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents groupCM As Panel
    Friend WithEvents cm2 As CheckBox
    Friend WithEvents CM1 As CheckBox
    Friend WithEvents labcm1 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents alCM As MiaData
    Friend WithEvents dalCM As MiaData
    Friend WithEvents labcm4 As Label
    Friend WithEvents labcm3 As Label
    Friend WithEvents ricstatorichCM As ComboBox
    Friend WithEvents labcm2 As Label
    Friend WithEvents ricstatorichCMcod As ComboBox
    Friend WithEvents cm3 As CheckBox
    Friend WithEvents ricidrichiesta As MyTextBox
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents ricstatorichCM2 As ComboBox
    Friend WithEvents labcm5 As Label
    Friend WithEvents btnStampa As Button
    ''' <summary>
    ''' A PrintDocument raises PrintPage once per page and stops when the handler leaves
    ''' HasMorePages False; the print and preview dialogs act on whichever PrintDocument is assigned
    ''' to their Document property.
    ''' </summary>
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents documentodastampare As Printing.PrintDocument
    Friend WithEvents anteprima As PrintPreviewDialog
    Friend WithEvents BtnAnteprima As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents labDia As Label
    Friend WithEvents picDiacri As PictureBox
    Friend WithEvents labPat As Label
    Friend WithEvents picPat As PictureBox
    Friend WithEvents labCard As Label
    Friend WithEvents picCard As PictureBox
    Friend WithEvents picRinn As PictureBox
    Friend WithEvents labRinn As Label
    Friend WithEvents diaRinn As CheckBox
    Friend WithEvents alesami As MiaData
    Friend WithEvents dalesami As MiaData
    Friend WithEvents labesa6 As Label
    Friend WithEvents labesa5 As Label
    Friend WithEvents elenumero As DataGridViewTextBoxColumn
    Friend WithEvents eleautosc As DataGridViewTextBoxColumn
    Friend WithEvents elecognome As DataGridViewTextBoxColumn
    Friend WithEvents elenome As DataGridViewTextBoxColumn
    Friend WithEvents eleprotocollo As DataGridViewTextBoxColumn
    Friend WithEvents eleidrichiesta As DataGridViewTextBoxColumn
    Friend WithEvents eledata As DataGridViewTextBoxColumn
    Friend WithEvents ELETIPOISCR As DataGridViewTextBoxColumn
    Friend WithEvents elestato As DataGridViewTextBoxColumn
    Friend WithEvents elemotivo As DataGridViewTextBoxColumn
    Friend WithEvents eletipcqc As DataGridViewTextBoxColumn
    Friend WithEvents elestatodata As DataGridViewTextBoxColumn
    Friend WithEvents elefirma As DataGridViewTextBoxColumn
    Friend WithEvents elefoto As DataGridViewTextBoxColumn
    Friend WithEvents eleanomalia As DataGridViewTextBoxColumn
    Friend WithEvents elepagam As DataGridViewTextBoxColumn
    Friend WithEvents eleutente As DataGridViewTextBoxColumn
    Friend WithEvents elepassword As DataGridViewTextBoxColumn
    Friend WithEvents elemctc As DataGridViewTextBoxColumn

    ''' <summary>
    ''' As fields rather than locals, these integers start at zero for each new form and keep their
    ''' values between event handler calls.
    ''' </summary>
    Private numeropagine As Integer
    Private numeropagina As Integer
    Private elementi As Integer
    Private rigo As Integer
    Private startrigo As Integer
    ''' <summary>
    ''' Declared As Object, so any member call on it is late-bound and compiles only with Option
    ''' Strict Off.
    ''' </summary>
    Private formdaaprire As Object

    ''' <summary>
    ''' These match Win32 values: WM_SYSCOMMAND is the message for window-menu commands, and
    ''' SC_CLOSE and SC_MINIMIZE are its close and minimize codes carried in wParam, whose low four
    ''' bits Windows uses internally, so comparisons mask wParam with &amp;HFFF0.
    ''' </summary>
    Private Const SC_MINIMIZE As Integer = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    Private Const WM_SYSCOMMAND As Integer = &H112

End Class
