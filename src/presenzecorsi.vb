Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports GarbeTo.PRESENZECORSIAMB

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PRESENZECORSI
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are declared WithEvents so their event handlers can bind with Handles clauses.
    ''' Renaming a field here breaks every Handles clause that names it. Keep the full
    ''' System.Windows.Forms qualification: the imported VisualStyleElement class has nested types
    ''' named Button and TextBox, so unqualified names there would not resolve to the Windows Forms
    ''' controls.
    ''' </summary>
    Friend WithEvents base As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each control field is declared Friend, so any code in the same assembly can reach it, not
    ''' only this form; a rename or a change of type can break callers outside this class as well as
    ''' the Handles clauses.
    ''' </summary>
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
    ''' <summary>
    ''' The text fields use GarbeTo.MyTextBox, a type from the project's own namespace rather than
    ''' System.Windows.Forms.TextBox, so code written against TextBox members compiles only where
    ''' MyTextBox offers the same member.
    ''' </summary>
    Friend WithEvents txtTipoCorso As GarbeTo.MyTextBox
    Friend WithEvents txtCodaut As GarbeTo.MyTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtNcorso As GarbeTo.MyTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtdocente As GarbeTo.MyTextBox
    Friend WithEvents txtargomento As GarbeTo.MyTextBox
    Friend WithEvents txtdurata As GarbeTo.MyTextBox
    Friend WithEvents txtinizio As GarbeTo.MyTextBox
    Friend WithEvents txtdatacorso As GarbeTo.MyTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents elePresenze As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Despite the txt prefix, TXTidDETT is a Label, and so is txtidcorso below; a user cannot type
    ''' into either, so any value they show is set by code, and their Text is a String that must be
    ''' converted before it is used as a number.
    ''' </summary>
    Friend WithEvents TXTidDETT As System.Windows.Forms.Label
    ''' <summary>
    ''' Button2 and Button3 keep the designer's default names, so their handlers tell what they do,
    ''' not their names.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtidcorso As System.Windows.Forms.Label
    Friend WithEvents BtnStampa As System.Windows.Forms.Button
    ''' <summary>
    ''' The three dialogs below each work on the PrintDocument assigned to their Document property.
    ''' The page content itself is drawn by the PrintPage event of this document, which is why it is
    ''' declared WithEvents.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A PageSetupDialog writes the chosen paper and margins into the DefaultPageSettings of its
    ''' document, so a PrintPage handler that lays out from e.MarginBounds follows the user's choice
    ''' with no further code.
    ''' </summary>
    Friend WithEvents impostapagina As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' PrintDialog.ShowDialog only updates PrinterSettings and returns a DialogResult; nothing is
    ''' printed until Print is called on the document, and each Print call raises PrintPage again
    ''' from the first page.
    ''' </summary>
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintPreviewDialogStampa is written without a namespace, so it resolves through this file's
    ''' Imports or the project's root namespace; if it previews the way the standard
    ''' PrintPreviewDialog does, it runs the same PrintPage handler, so any page counter kept
    ''' between pages must be reset before each run, for example in BeginPrint, or the preview and
    ''' the later print start on different pages.
    ''' </summary>
    Friend WithEvents finestraanteprima As PrintPreviewDialogStampa
    Friend WithEvents BtnAss As System.Windows.Forms.Button
    Friend WithEvents btnPres As System.Windows.Forms.Button
    ''' <summary>
    ''' The numbered text box columns carry no hint of which grid owns them; a column belongs to the
    ''' grid whose Columns collection it is added to, and one column instance can sit in only one
    ''' grid at a time.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents datalezione As GarbeTo.MyTextBox
    Friend WithEvents txtfine As GarbeTo.MyTextBox
    Friend WithEvents PresenzeSingolo As System.Windows.Forms.DataGridView
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Addressing a cell through its column, as row.Cells(praidcand.Index), keeps working if the
    ''' columns are reordered, whereas a fixed index such as Cells(0) would then read a different
    ''' column without any error.
    ''' </summary>
    Friend WithEvents praAssociazioni As System.Windows.Forms.DataGridView
    Friend WithEvents praidcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praiddett As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praidpres As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praCogn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praNom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praNasc As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Presence and absence are two separate checkbox columns rather than one flag, so a row can
    ''' hold both, neither, or one of them.
    ''' </summary>
    Friend WithEvents praPresente As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A checkbox cell's value is an Object that can be Nothing or DBNull until it is set or bound;
    ''' CBool turns Nothing into False but throws InvalidCastException on DBNull, so test for DBNull
    ''' before converting.
    ''' </summary>
    Friend WithEvents praAssente As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents praSvolta As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' base2 and base3 are further Panels beside base; a control shows only while its parent panel
    ''' is visible, so hiding a panel hides every control placed on it.
    ''' </summary>
    Friend WithEvents base2 As System.Windows.Forms.Panel
    Friend WithEvents pPresenzePrat As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents labAssocia As System.Windows.Forms.Label
    Friend WithEvents praArgomento As GarbeTo.MyTextBox
    Friend WithEvents oraDurata As GarbeTo.MyTextBox
    Friend WithEvents praoraini As GarbeTo.MyTextBox
    Friend WithEvents praData As GarbeTo.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pradocente As GarbeTo.MyTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents duratanumero As GarbeTo.MyTextBox
    Friend WithEvents btnConfInd As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents testaSingolo As System.Windows.Forms.Label
    Friend WithEvents pIdcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pIdDett As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pIdpresenza As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' pAssocia is a checkbox column, and a user's click on a checkbox cell reaches the cell's
    ''' Value only when the edit is committed; code reacting to the click should call CommitEdit or
    ''' read EditedFormattedValue, otherwise it sees the state before the click.
    ''' </summary>
    Friend WithEvents pAssocia As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pAutos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pNreg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDataReg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pCognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pNome As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The same two-checkbox layout as praPresente and praAssente, applied to this grid.
    ''' </summary>
    Friend WithEvents pPresente As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pAssente As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pdatalezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pOraini As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDurata As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' pduratanumero sits beside pDurata as a separate column; a grid ties no cell to another, so
    ''' when either is written the other must be updated by the same code to stay in step.
    ''' </summary>
    Friend WithEvents pduratanumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDurataPrevista As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents praselezionata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents base3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order in which the lez columns appear on screen follows each column's DisplayIndex, not
    ''' the order of these declarations, so reordering these lines changes nothing the user sees.
    ''' </summary>
    Friend WithEvents lezIdlezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents presCollettivo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents presidcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezDataLezione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezdatanumero As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezArgomento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezOrainizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezDurata As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEORIAoPRATICA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezDocente As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This grid has a third checkbox (preRec) next to presence and absence, so code reading these
    ''' columns must handle three flags per row, not two.
    ''' </summary>
    Friend WithEvents prePres As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents preAss As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents preRec As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lezIdcand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezidPresenza As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezCognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezNome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lezregis As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' lezPresente and lezAssente are a second pair of presence and absence checkboxes, separate
    ''' from prePres and preAss; setting one pair leaves the other untouched.
    ''' </summary>
    Friend WithEvents lezPresente As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lezAssente As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' MyTextBox1 keeps the designer's default name, so only the code that reads or writes it shows
    ''' its role.
    ''' </summary>
    Friend WithEvents MyTextBox1 As GarbeTo.MyTextBox
    Friend WithEvents tipolez As GarbeTo.MyTextBox
    Friend WithEvents dataavvio As GarbeTo.MyTextBox
    Friend WithEvents area As GarbeTo.MyTextBox
    Friend WithEvents parte As GarbeTo.MyTextBox
    Friend WithEvents txtNomebreve As GarbeTo.MyTextBox

    ''' <summary>
    ''' Class-level fields keep their values for the life of the form instance, across calls and
    ''' while the form is hidden; domandanew starts as False.
    ''' </summary>
    Private domandanew As Boolean
    ''' <summary>
    ''' rigosele starts at 0, which is also the index of a grid's first row, so the value alone
    ''' cannot tell no row chosen from the first row; a stored row index can also point past the end
    ''' once a grid is refilled with fewer rows, for example index 4 after a reload down to 3 rows.
    ''' </summary>
    Private rigosele As Integer
    ''' <summary>
    ''' messag starts as Nothing; VB functions such as Len treat Nothing as empty, so Len(messag)
    ''' gives 0, but an instance member such as messag.Length throws NullReferenceException until a
    ''' value is assigned.
    ''' </summary>
    Private messag As String
    ''' <summary>
    ''' Dim at class level is Private, so this command and transaction are shared by every method of
    ''' the form rather than being local to one call. A MySqlTransaction holds its connection until
    ''' Commit or Rollback is called. Connector/NET also refuses to begin a second transaction on a
    ''' connection that already has one open.
    ''' </summary>
    Dim commgeca As MySqlCommand
    ''' <summary>
    ''' Despite its name, OleDbTran is typed as MySqlTransaction, so it can hold only a transaction
    ''' begun on a MySqlConnection; it starts as Nothing, and Commit or Rollback cannot clear this
    ''' field, so after either call it still refers to the finished transaction unless code sets it
    ''' back to Nothing.
    ''' </summary>
    Dim OleDbTran As MySqlTransaction
End Class
