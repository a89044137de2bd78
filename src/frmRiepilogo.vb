<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRiepilogo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The DesignerGenerated attribute ties this class to the Windows Forms Designer. Renaming a
    ''' control in the designer renames its field here, and any Handles clause that still names the
    ''' old field stops compiling.
    ''' </summary>
    Friend WithEvents autoscuola As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnaRes As System.Windows.Forms.GroupBox
    Friend WithEvents Ntel2 As GarbeTo.MyTextBox
    Friend WithEvents Ntel1 As GarbeTo.MyTextBox
    Friend WithEvents Dtel2 As GarbeTo.MyTextBox
    Friend WithEvents Dtel1 As GarbeTo.MyTextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents GroupeSAMI As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents patrilasciata As GarbeTo.MyTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents esitoG As GarbeTo.MyTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents esitoT As GarbeTo.MyTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TOTGUIVERSATO As GarbeTo.MyTextBox
    Friend WithEvents TOTACCVERSATO As GarbeTo.MyTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnStampa As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents TOTALEDOVUTO As GarbeTo.MyTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' The preview dialog and the printer both draw pages by raising this document's PrintPage
    ''' event, so one drawing routine feeds both. Any page counter or row position kept between
    ''' pages must be reset in BeginPrint. Otherwise a print started after a preview begins where
    ''' the preview stopped.
    ''' </summary>
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The preview shows nothing until its Document property points at documentodastampare. Each
    ''' preview builds the pages again by running the full print loop, not by reusing earlier
    ''' output.
    ''' </summary>
    Friend WithEvents anteprima As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. The printer and page range
    ''' chosen here reach the output only if this dialog and the print document share the same
    ''' PrinterSettings through its Document property.
    ''' </summary>
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' A ToolTip holds text for many controls, set one control at a time with SetToolTip. Removing
    ''' a control does not remove its entry here.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents abiPoss As GarbeTo.MyTextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents AbiRich As GarbeTo.MyTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents idpagass As GarbeTo.MyTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ValidiMM As GarbeTo.MyTextBox
    Friend WithEvents codmed As GarbeTo.MyTextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ValidiAA As GarbeTo.MyTextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents protPrec As GarbeTo.MyTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PRESTECNICHE As GarbeTo.MyTextBox
    Friend WithEvents patrich As GarbeTo.MyTextBox
    Friend WithEvents b9001 As GarbeTo.MyTextBox
    Friend WithEvents b4028 As GarbeTo.MyTextBox
    Friend WithEvents btnAnteprima As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupArc As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents tipcqcA As GarbeTo.MyTextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents btnAbilitA As System.Windows.Forms.Button
    Friend WithEvents scapatA As GarbeTo.MyTextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents npatpossA As GarbeTo.MyTextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents emipatA As GarbeTo.MyTextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label

    '' dichiarazioni chiusura maschera

    Const SC_MINIMIZE As Integer = &HF020&
    ''' <summary>
    ''' SC_CLOSE is &amp;HF060 (61536) and SC_MINIMIZE is &amp;HF020 (61472). Both arrive as the
    ''' wParam of WM_SYSCOMMAND. Windows uses the low four bits of wParam itself, so a test must
    ''' compare (wParam And &amp;HFFF0) with these values. For example, &amp;HF063 And &amp;HFFF0
    ''' gives &amp;HF060.
    ''' </summary>
    ''' <summary>
    ''' WM_SYSCOMMAND is &amp;H112 (274). It carries the system-menu commands, including the
    ''' title-bar close button and Alt+F4. Form.Close called from code sends WM_CLOSE, not this
    ''' message, so filtering SC_CLOSE does not stop a close done by a button handler.
    ''' </summary>
    Const WM_SYSCOMMAND As Integer = &H112


    ''' <summary>
    ''' These counters are form fields, so they keep their values for the life of the form. They
    ''' must be set back to zero before each count, or a second load of the same candidate adds to
    ''' the first.
    ''' </summary>
    Dim totStatini As Integer ''STATINO
    Dim totPTeoria As Integer ''PRENOTAZIONE TEORIA
    Dim totPGuide As Integer ''prenotazione materia operativa

    ''' <summary>
    ''' Guide counts are kept apart from costs because, as the existing comment on costoguida says,
    ''' the cost is valued from the number of guides.
    ''' </summary>
    Dim totGuide As Integer ''guide
    Dim totGuideEsame As Integer

    '' Totali calcoli movimenti
    Dim morefr As Double                '' variabile per determinare se ci sono more 
    Dim saldoiscrizione As Double       '' valore residuo pagamenti scuola di guida
    Dim saldoguide As Double            '' valore residuo pagamento guide 
    Dim costoguida As Double            '' costo guida valorizzato in base al numero
    Dim costoguidaesame As Double       '' costo guide esame
    Dim costoesamet As Double           '' costo esame teoria
    Dim costoesameg As Double           '' costo esame guide
    Dim costoesame As Double            '' costo esami 
    ''' <summary>
    ''' accontiv and guidev are running sums held at form level. Like the counters, they must start
    ''' from zero on every recalculation, or the shown balances grow on each pass.
    ''' </summary>
    Dim accontiv As Double              '' variabile cumulativa pagamento esami 
    Dim guidev As Double                '' variabile cumulativa pagamento guide 
    ''' <summary>
    ''' The command and transaction are held at form level, so one command object is reused across
    ''' calls. Its CommandText and parameters must be reset before each new statement, or leftover
    ''' parameters go with the next query.
    ''' </summary>
    Dim commgeca As MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' A MySqlTransaction belongs to the connection that began it. After Commit or Rollback it is
    ''' finished, and further work needs a new BeginTransaction on an open connection.
    ''' </summary>
    Dim OleDbTran As MySql.Data.MySqlClient.MySqlTransaction
    Dim messa As String

End Class
