' Declares part of a Windows Forms form: a DataGridView, groups of image, text and masked-edit
' columns, a label, a print button, and some private fields shared by the form. The controls are
' declared WithEvents, so other methods of the class can attach to their events with Handles
' clauses. The command, transaction, culture, row-index and string fields are instance state, so
' their values persist from one event handler to the next on the same form.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Globalization
Imports System.Xml.XPath
Imports System.Drawing.Printing
Imports GarbeTo.BCrypt
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Net.Http.Headers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class guiobb
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new grid to it moves every Handles-based
    ''' handler from the old grid to the new one.
    ''' </summary>
    Friend WithEvents dgGBpro As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' This group and the one starting at elemodulo follow the same leading pattern: one image
    ''' column, three text columns, then seven MaskedEditColumn fields.
    ''' </summary>
    Friend WithEvents elemoduloc As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents eleprogrc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleupc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodautc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eledatac As GarbeTo.MaskedEditColumn
    Friend WithEvents eleorainic As GarbeTo.MaskedEditColumn
    Friend WithEvents eleduratac As GarbeTo.MaskedEditColumn
    Friend WithEvents eleorafinec As GarbeTo.MaskedEditColumn
    Friend WithEvents eletargac As GarbeTo.MaskedEditColumn
    Friend WithEvents elecognomec As GarbeTo.MaskedEditColumn
    Friend WithEvents elenomec As GarbeTo.MaskedEditColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eletterac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' This group holds eleven text columns and one image column, dgGBpromOD.
    ''' </summary>
    Friend WithEvents dgGBproid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBpromOD As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents dgGBproOra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproIni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproDurata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproIstr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproTarga As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproCog As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproNom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproSeq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGBproModgui As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnStampa As System.Windows.Forms.Button
    Friend WithEvents elemodulo As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents eleprogr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elecodaut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eledata As GarbeTo.MaskedEditColumn
    Friend WithEvents eleoraini As GarbeTo.MaskedEditColumn
    Friend WithEvents eledurata As GarbeTo.MaskedEditColumn
    Friend WithEvents eleorafine As GarbeTo.MaskedEditColumn
    Friend WithEvents eletarga As GarbeTo.MaskedEditColumn
    Friend WithEvents elecognome As GarbeTo.MaskedEditColumn
    Friend WithEvents elenome As GarbeTo.MaskedEditColumn
    Friend WithEvents idguida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elelettera As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleregistrato As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Both are kept at form level, so a transaction begun in one method can be committed or rolled
    ''' back in another. MySqlCommand must use the transaction's own connection to run inside it.
    ''' </summary>
    Dim commgeca As MySqlCommand
    Dim OleDbTran As MySqlTransaction
    Dim messag As String
    ''' <summary>
    ''' Reads 0 until assigned, which is also the index of a grid's first row.
    ''' </summary>
    Dim rigoattuale As Integer
    ''' <summary>
    ''' Stays Nothing until assigned; .NET formatting and parsing given a Nothing provider use the
    ''' current culture.
    ''' </summary>
    Dim ci As CultureInfo
    Dim scelta As String
    Dim autoscuolaindex As Integer

End Class
