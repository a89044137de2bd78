' Declares the fields of a Windows Forms window: labels, picture boxes, panels, buttons, a grid
' and a combo box in numbered sets, plus private state for two separate page counters, a MySQL
' command and a binding source. No methods are declared here, so each private field starts at its
' type's default: False for the Boolean flags, 0 for the Integer counters and Nothing for the
' object and list fields. The Imports bring the OLE DB, MySQL, iTextSharp and PdfSharp namespaces
' into scope.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports PdfSharp.Pdf
Imports PdfSharp
Imports PdfSharp.Drawing
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class schedaquiz
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses, and if one of these
    ''' fields is assigned a different control, those handlers move to the new instance.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents labesito As Label
    Friend WithEvents labrispnook As Label
    Friend WithEvents labrispok As Label
    Friend WithEvents labtotdom As Label
    Friend WithEvents labnominativo As Label
    Friend WithEvents pict2 As PictureBox
    ''' <summary>
    ''' The vero and falso labels, like lab and pict, are numbered 1 to 10, while the panQuiz, labQ
    ''' and selQ controls are numbered from 0, so equal digits in the two families do not mark the
    ''' same position.
    ''' </summary>
    Friend WithEvents falso1 As Label
    Friend WithEvents vero1 As Label
    Friend WithEvents lab1 As Label
    Friend WithEvents pict1 As PictureBox
    Friend WithEvents lab10 As Label
    Friend WithEvents lab9 As Label
    Friend WithEvents lab8 As Label
    Friend WithEvents lab7 As Label
    Friend WithEvents lab3 As Label
    Friend WithEvents lab2 As Label
    Friend WithEvents lab4 As Label
    Friend WithEvents lab6 As Label
    Friend WithEvents lab5 As Label
    Friend WithEvents pict10 As PictureBox
    Friend WithEvents pict9 As PictureBox
    Friend WithEvents pict8 As PictureBox
    Friend WithEvents pict7 As PictureBox
    Friend WithEvents pict6 As PictureBox
    Friend WithEvents pict5 As PictureBox
    Friend WithEvents pict4 As PictureBox
    Friend WithEvents pict3 As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents btnesitoavanti As Button
    Friend WithEvents btnesitoindietro As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents falso10 As Label
    Friend WithEvents falso9 As Label
    Friend WithEvents vero10 As Label
    Friend WithEvents falso8 As Label
    Friend WithEvents vero9 As Label
    Friend WithEvents vero8 As Label
    Friend WithEvents falso7 As Label
    Friend WithEvents vero7 As Label
    Friend WithEvents falso6 As Label
    Friend WithEvents vero6 As Label
    Friend WithEvents falso2 As Label
    Friend WithEvents vero2 As Label
    Friend WithEvents falso3 As Label
    Friend WithEvents vero3 As Label
    Friend WithEvents falso4 As Label
    Friend WithEvents vero4 As Label
    Friend WithEvents falso5 As Label
    Friend WithEvents vero5 As Label
    Friend WithEvents domandescheda As DataGridView
    Friend WithEvents LABPAGINA As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents pictZoom As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents cmbOrdine As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents panAdr As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents labpaginakb As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents btnAvanti As Button
    Friend WithEvents btnIndietro As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents adrEsito As Label
    Friend WithEvents adrQnook As Label
    Friend WithEvents adrQok As Label
    Friend WithEvents adrTotQ As Label
    Friend WithEvents adrNominativo As Label
    ''' <summary>
    ''' Names in this set carry a quiz index and a row index: labQ0r0 to labQ0r2 are rows 0 to 2 of
    ''' index 0, and selQ9p0 to selQ9p2 follow the same shape.
    ''' </summary>
    Friend WithEvents panQuiz0 As Panel
    Friend WithEvents labQ0r0 As Label
    Friend WithEvents labQ0 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents panQuiz1 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents labQ1r2 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents labQ1r1 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents labQ1r0 As Label
    Friend WithEvents labQ1 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents labQ0r2 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents labQ0r1 As Label
    Friend WithEvents panQuiz8 As Panel
    Friend WithEvents Label92 As Label
    Friend WithEvents labQ8r2 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents labQ8r1 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents labQ8r0 As Label
    Friend WithEvents labQ8 As Label
    Friend WithEvents panQuiz6 As Panel
    Friend WithEvents Label59 As Label
    Friend WithEvents labQ6r2 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents labQ6r1 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents labQ6r0 As Label
    Friend WithEvents labQ6 As Label
    Friend WithEvents panQuiz7 As Panel
    Friend WithEvents Label68 As Label
    Friend WithEvents labQ7r2 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents labQ7r1 As Label
    Friend WithEvents selQ8p0 As PictureBox
    Friend WithEvents selQ9p2 As PictureBox
    Friend WithEvents selQ9p1 As PictureBox
    Friend WithEvents selQ9p0 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox

    ''' <summary>
    ''' Declared with Dim at class level, these fields are Private; termina and mostrato start False
    ''' until assigned.
    ''' </summary>
    Dim termina As Boolean
    Dim commgecax As MySqlCommand
    ''' <summary>
    ''' Held as a Double, unlike the other page counters, so a total computed by division keeps its
    ''' fraction: 25 items at 10 per page give 2.5, not 3, unless rounded up.
    ''' </summary>
    Dim totalpaginek As Double
    Dim paginaattualek As Integer
    Dim totalpagine As Integer
    Dim paginaattuale As Integer

    Dim messagx As String

    ''' <summary>
    ''' Starts as Nothing; it must be created before any control can bind to it.
    ''' </summary>
    Dim test As BindingSource
    Dim mostrato As Boolean

    Dim tipoprima As Integer
    ''' <summary>
    ''' These lists start as Nothing, so they must each be created with New before Add or indexing,
    ''' or a NullReferenceException follows.
    ''' </summary>
    Dim tuttiquesiti As List(Of Label)
    Dim tuttiimmagini As List(Of PictureBox)
    Dim tuttiesitivero As List(Of Label)
    Dim tuttiesitifalso As List(Of Label)
    Dim panQuiz As List(Of Panel)

    Dim tuttikb As List(Of Label)


    Dim rispkb As List(Of Label)
    Dim selkb As List(Of PictureBox)

    ''' <summary>
    ''' These match the Win32 system-command codes carried in the wParam of a WM_SYSCOMMAND message;
    ''' the low four bits of that value are used by Windows, so wParam is masked with &amp;HFFF0
    ''' before comparing, for example &amp;HF032 And &amp;HFFF0 gives &amp;HF030, equal to
    ''' SC_MAXIMIZE.
    ''' </summary>
    Private Const SC_MAXIMIZE As Integer = &HF030
    Private Const SC_MINIMIZE As Integer = &HF020
    Private Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' Message number that a window procedure override such as WndProc sees when the user picks a
    ''' command from the window menu or title-bar buttons.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112

End Class
