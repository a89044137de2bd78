Partial Class newguide
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents anteprima As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents documentodastampare As System.Drawing.Printing.PrintDocument
    Friend WithEvents OPZIONISTAMPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stPiano As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stSelez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    Friend WithEvents antStPiano As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents antStSelez As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stSchedaVal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rigoingrid As GarbeTo.MyTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dgluncand As DD_DataGridView
    Friend WithEvents dgdomcand As DD_DataGridView
    Friend WithEvents dgsabcand As DD_DataGridView
    Friend WithEvents dgvencand As DD_DataGridView
    Friend WithEvents dggiocand As DD_DataGridView
    Friend WithEvents dgmercand As DD_DataGridView
    Friend WithEvents dgmarcand As DD_DataGridView
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents calendario As System.Windows.Forms.MonthCalendar
    Friend WithEvents escodana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents esguiesa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents esNord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents esNominativo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents essoldi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents esOperatore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents esnomoper As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
