Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class iscrRinnovo
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso Me.Modal AndAlso Me.Visible Then Me.Close()
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnTS As Button
    Friend WithEvents btnAcc As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents txtEta As MyTextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents nDia As Button
    Friend WithEvents cDia As Button
    Friend WithEvents Label54 As Label
    Friend WithEvents INDIEMAIL As MyTextBox
    Friend WithEvents Ntel2 As MyTextBox
    Friend WithEvents Ntel1 As MyTextBox
    Friend WithEvents BTMRECU As Button
    Friend WithEvents picDiacri As PictureBox
    Public WithEvents diacritico As CheckBox
    Friend WithEvents PRESTEC1 As ComboBox
    Friend WithEvents PRESTEC2 As ComboBox
    Friend WithEvents PRESTEC3 As ComboBox
    Friend WithEvents PRESTEC4 As ComboBox
    Friend WithEvents PRESTEC5 As ComboBox
    Friend WithEvents PRESTEC6 As ComboBox
    Friend WithEvents PRESTEC7 As ComboBox
    Friend WithEvents PRESTEC8 As ComboBox
    Friend WithEvents presteccod1 As ComboBox
    Friend WithEvents codicecandidato As Label
    Friend WithEvents RitPag As Button
    Friend WithEvents Label53 As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Label102 As Label
    Friend WithEvents pagopa As MyTextBox
    Friend WithEvents btnGenIUV As Button
    Friend WithEvents txtidvariaz As TextBox
    Friend WithEvents btnAddPr As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents cmbcostrem As ComboBox
    Friend WithEvents labTitolo As Label
    Friend WithEvents dgPrezzi As DataGridView
    Friend WithEvents dgDescr As DataGridViewTextBoxColumn
    Friend WithEvents dgModi As DataGridViewTextBoxColumn
    Friend WithEvents dgImp As DataGridViewTextBoxColumn
    Friend WithEvents dgMulti As DataGridViewTextBoxColumn
    Friend WithEvents dgCompr As DataGridViewTextBoxColumn
    Friend WithEvents dgIdDett As DataGridViewTextBoxColumn
    Friend WithEvents btnModPr As Button
    Friend WithEvents btnDelPr As Button

    Dim messag As String
    Dim domanda As Boolean
    Dim iscrarchiviato As Boolean
    Dim SEX As String
    Dim savevariaz As Boolean

    Public matrPatPData As New List(Of MiaData)
    Public matrPatP As New List(Of CheckBox)
    Public matrprestecn As New List(Of ComboBox)
    Dim matridpt As New List(Of Integer) ' matrice per salvare gli id dei presteccola del Discente
    Dim tuttelepat(14) As abilitPat

    Dim commgeca As MySqlCommand
    Dim OleDbTran As MySqlTransaction

    Dim nIdnota As Integer
    Dim nIdvisita As Integer
    Dim nIddocum As Integer
    Dim nIdPatenti As Integer

End Class
