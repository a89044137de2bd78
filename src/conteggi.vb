' Declares the designer-managed half of a Windows Forms window. It holds fields for its panels,
' group boxes, labels, buttons, date fields, a data grid with its text columns, picture boxes, a
' tooltip, and print and print-preview dialogs. Each control is declared WithEvents, so methods of
' the class can handle its events through Handles clauses. Alongside the controls it keeps
' form-wide state: seven BindingSource fields, one MySqlCommand and one Bitmap, each Nothing until
' assigned. A GDI BitBlt import adds raw pixel copying between device contexts.
Imports MySql.Data.MySqlClient
Imports System
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports PdfSharp.Drawing
Imports Newtonsoft.Json
Imports System.Web
Imports System.Net.Http
Imports System.Net.Http.Json
Imports HtmlAgilityPack
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class conteggi
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code in the same assembly access to the control. WithEvents moves any
    ''' Handles-bound handlers to whatever instance is later assigned to the field.
    ''' </summary>
    Friend WithEvents base As Panel
    Friend WithEvents fraric As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' dataini and datafin share the MiaData type, so a change to that type affects both fields at
    ''' once.
    ''' </summary>
    Friend WithEvents dataini As MiaData
    Friend WithEvents Button1 As Button
    Friend WithEvents datafin As MiaData
    Friend WithEvents Label3 As Label
    Friend WithEvents groupConteggi As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    ''' <summary>
    ''' A DataGridViewColumn can belong to only one grid at a time, so each grid that needs a column
    ''' must hold its own instance.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These short-named labels are plain Label fields whose text is set elsewhere in the class.
    ''' Renaming one means updating every reference to the old name.
    ''' </summary>
    Friend WithEvents lAMI As Label
    Friend WithEvents lTK As Label
    Friend WithEvents lTE As Label
    Friend WithEvents lTD As Label
    Friend WithEvents lTD1 As Label
    Friend WithEvents lTC As Label
    Friend WithEvents lTC1 As Label
    Friend WithEvents lTEB As Label
    Friend WithEvents lTB As Label
    Friend WithEvents lTEA As Label
    Friend WithEvents lTEA2 As Label
    Friend WithEvents lTA As Label
    Friend WithEvents lTA2 As Label
    Friend WithEvents lTB1 As Label
    Friend WithEvents lTA1 As Label
    Friend WithEvents lTAM As Label
    Friend WithEvents lKR As Label
    Friend WithEvents lER As Label
    Friend WithEvents lDR As Label
    Friend WithEvents lD1R As Label
    Friend WithEvents lCR As Label
    Friend WithEvents lC1R As Label
    Friend WithEvents lBR As Label
    Friend WithEvents lAR As Label
    Friend WithEvents lA2R As Label
    Friend WithEvents lB1R As Label
    Friend WithEvents lA1R As Label
    Friend WithEvents lAMR As Label
    Friend WithEvents lDP As Label
    Friend WithEvents lD1P As Label
    Friend WithEvents lCP As Label
    Friend WithEvents lC1P As Label
    Friend WithEvents lBP As Label
    Friend WithEvents lAP As Label
    Friend WithEvents lA2P As Label
    Friend WithEvents lB1P As Label
    Friend WithEvents lA1P As Label
    Friend WithEvents lAMP As Label
    Friend WithEvents lKI As Label
    Friend WithEvents lEI As Label
    Friend WithEvents lDI As Label
    Friend WithEvents lD1I As Label
    Friend WithEvents lCI As Label
    Friend WithEvents lC1I As Label
    Friend WithEvents lEBI As Label
    Friend WithEvents lBI As Label
    Friend WithEvents lEAI As Label
    Friend WithEvents lEA2I As Label
    Friend WithEvents lAI As Label
    Friend WithEvents lA2I As Label
    Friend WithEvents lB1I As Label
    Friend WithEvents lA1I As Label
    ''' <summary>
    ''' One ToolTip instance serves many controls, because tip text is registered per control on it.
    ''' Disposing or replacing it drops every tip at once.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents GroupDettaglio As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents firma As PictureBox
    Friend WithEvents eleIscritti As DataGridView
    Friend WithEvents foto As PictureBox
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents cqcRm As Label
    Friend WithEvents cqcEm As Label
    Friend WithEvents cqcIm As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    ''' <summary>
    ''' Both dialogs act on the PrintDocument assigned to their Document property. Preview and print
    ''' show the same pages only when they share that document.
    ''' </summary>
    Friend WithEvents finestrastampa As PrintDialog
    Friend WithEvents finestraanteprima As PrintPreviewDialog
    Friend WithEvents lcmbCausali As Label
    Friend WithEvents lDatafin As Label
    Friend WithEvents lDataini As Label
    Friend WithEvents lCodautos As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents BtnAnteprima As Button
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents lTotali As Label
    ''' <summary>
    ''' Unlike the numbered columns, these carry names. String lookups through a grid's Columns
    ''' collection use each column's Name property, not this field name.
    ''' </summary>
    Friend WithEvents codcand As DataGridViewTextBoxColumn
    Friend WithEvents elepatrich As DataGridViewTextBoxColumn
    Friend WithEvents ncol As DataGridViewTextBoxColumn
    Friend WithEvents eleCodaut As DataGridViewTextBoxColumn
    Friend WithEvents eleCognome As DataGridViewTextBoxColumn
    Friend WithEvents eleNome As DataGridViewTextBoxColumn
    Friend WithEvents eleTipoIscrizione As DataGridViewTextBoxColumn
    Friend WithEvents elemotrich As DataGridViewTextBoxColumn
    Friend WithEvents elenregistro As DataGridViewTextBoxColumn
    Friend WithEvents eleDataRegis As DataGridViewTextBoxColumn
    Friend WithEvents eleprotocollo As DataGridViewTextBoxColumn
    Friend WithEvents eleabilitazioni As DataGridViewTextBoxColumn
    Friend WithEvents primoprotocollo As DataGridViewTextBoxColumn
    Friend WithEvents protoaggiuntivi As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Fields ending in dup mirror earlier names, such as codcanddup beside codcand. They are
    ''' separate column objects, so changing one leaves its counterpart untouched.
    ''' </summary>
    Friend WithEvents codcanddup As DataGridViewTextBoxColumn
    Friend WithEvents ncoldup As DataGridViewTextBoxColumn
    Friend WithEvents elecodautdup As DataGridViewTextBoxColumn
    Friend WithEvents elecognomedup As DataGridViewTextBoxColumn
    Friend WithEvents elenomedup As DataGridViewTextBoxColumn
    Friend WithEvents eleduptipo As DataGridViewTextBoxColumn
    Friend WithEvents elenregistrodup As DataGridViewTextBoxColumn
    Friend WithEvents eleDataRegisdup As DataGridViewTextBoxColumn
    Friend WithEvents eletipcqci As DataGridViewTextBoxColumn
    Friend WithEvents elecqcrich As DataGridViewTextBoxColumn
    Friend WithEvents eletipocorso As DataGridViewTextBoxColumn
    Friend WithEvents eletipocorsopunti As DataGridViewTextBoxColumn
    Friend WithEvents eleprotocollodup As DataGridViewTextBoxColumn
    Friend WithEvents Label41 As Label
    Friend WithEvents cqcRmp As Label
    Friend WithEvents lTR As Label
    Friend WithEvents Label40 As Label


    ''' <summary>
    ''' None of these is created here, so any use before assignment throws NullReferenceException.
    ''' Setting DataSource or Filter refreshes every control bound through that source, so two grids
    ''' sharing one source show the same rows.
    ''' </summary>
    Private Bs As BindingSource
    Private bsDUp As BindingSource
    Private bsCQC As BindingSource
    Private bsRin As BindingSource
    Private bsCors As BindingSource
    Private bsPunti As BindingSource
    Private bsguiacc As BindingSource
    ''' <summary>
    ''' The command is kept as form state rather than as a local, so its Parameters collection
    ''' persists between executions. Reusing it needs the parameters and CommandText reset before
    ''' each query.
    ''' </summary>
    Private commgeca As MySqlCommand
    ''' <summary>
    ''' A Bitmap holds GDI+ resources. Replacing this one without disposing the old one keeps those
    ''' resources alive until finalization.
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' Imports GDI's bit-block transfer, which copies an nWidth by nHeight pixel rectangle from
    ''' hdcSrc at (nXSrc, nYSrc) to hdcDest at (nXDest, nYDest), combined as the raster code dwRop
    ''' says. ExactSpelling stops the runtime searching for A or W suffixed names. SetLastError lets
    ''' Marshal.GetLastWin32Error explain a zero return. Both handles must stay valid device
    ''' contexts during the call, for example one taken from Graphics.GetHdc and released with
    ''' ReleaseHdc afterwards.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
    Public Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As _
        Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As _
        Integer,
     ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal _
        dwRop As Integer) As Long
    End Function
End Class
