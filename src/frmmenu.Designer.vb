Partial Class frmmenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents BtmExit As System.Windows.Forms.Button
    Friend WithEvents dAutoscuole As System.Windows.Forms.DataGridView

    Friend WithEvents BtmConfig As System.Windows.Forms.Button
    Friend WithEvents Dprovince As System.Windows.Forms.DataGridView
    Friend WithEvents Desteri As System.Windows.Forms.DataGridView
    Friend WithEvents Dcomuni As System.Windows.Forms.DataGridView
    Friend WithEvents BtmIscrizioni As System.Windows.Forms.Button
    Friend WithEvents TIPOISCR As System.Windows.Forms.ListBox
    Friend WithEvents BtmStatePat As System.Windows.Forms.Button
    Friend WithEvents BtmEsami As System.Windows.Forms.Button
    Friend WithEvents BtmGuide As System.Windows.Forms.Button
    Friend WithEvents BtmApp As System.Windows.Forms.Button
    Friend WithEvents BtmSerOnline As System.Windows.Forms.Button
    Friend WithEvents BtmStrumenti As System.Windows.Forms.Button
    Friend WithEvents BtmContab As System.Windows.Forms.Button
    Friend WithEvents BtmCorsi As System.Windows.Forms.Button
    Friend WithEvents BtmUnicredit As System.Windows.Forms.Button
    Friend WithEvents gbEvidenze As System.Windows.Forms.GroupBox
    Friend WithEvents tipoiscrsigle As System.Windows.Forms.ListBox
    Friend WithEvents codseri As GarbeTo.MyTextBox
    Friend WithEvents btmLogin As System.Windows.Forms.Button
    Friend WithEvents groupLogin As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Lutente As System.Windows.Forms.Label
    Friend WithEvents btmLogout As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents versprogr As GarbeTo.MyTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents eleEvidenze As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents response As System.Windows.Forms.RichTextBox
    Friend WithEvents SOLUTION As System.Windows.Forms.Label
    Friend WithEvents webvis As System.Windows.Forms.WebBrowser
    Friend WithEvents LServizi As System.Windows.Forms.Label
    Friend WithEvents LBASE As System.Windows.Forms.Label
    Friend WithEvents btnRinnovab As System.Windows.Forms.Button
    Friend WithEvents btnEsami As System.Windows.Forms.Button
    Friend WithEvents btnNaviga As System.Windows.Forms.Button
    Friend WithEvents btnAccRinn As System.Windows.Forms.Button
    Friend WithEvents btnPratiche As System.Windows.Forms.Button
    Friend WithEvents btnSati As System.Windows.Forms.Button
    Friend WithEvents base As System.Windows.Forms.Panel
    Friend WithEvents grouProtocollo As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents propat As System.Windows.Forms.MaskedTextBox
    Friend WithEvents backCand As System.Windows.Forms.Button
    Friend WithEvents btmconf As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eleidevidenza As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
