' Windows form that prints a document chosen from a list and overrides how the window's minimize
' and close commands behave. Minimizing hides every other open form and minimizes all of them,
' while closing disposes this form. Before printing, the print button checks the chosen entry
' against the name of the form held in formCallante and against that form's combo boxes. The
' printer settings picked in the print dialog are then applied to the document, which prints.
' formCallante is read late-bound, so it must hold a form before printing.
Partial Public Class Stampe
  Inherits System.Windows.Forms.Form

  Friend WithEvents pictfirma2 As System.Windows.Forms.PictureBox
  Friend WithEvents stafirma2 As System.Windows.Forms.CheckBox
  Friend WithEvents pictsingolocqc As System.Windows.Forms.PictureBox
  Friend WithEvents pictfirmacap As System.Windows.Forms.PictureBox
  Friend WithEvents stafirmacap As System.Windows.Forms.CheckBox
  Friend WithEvents pict4 As System.Windows.Forms.PictureBox
  Friend WithEvents cbProtocollo As System.Windows.Forms.CheckBox

  Private formCallante As Object

  Private Const SC_MINIMIZE As Integer = 61472
  Private Const SC_CLOSE As Integer = 61536
  Private Const WM_SYSCOMMAND As Integer = 274

  Protected Overrides Sub WndProc(ByRef m As Message)

    If m.Msg = WM_SYSCOMMAND Then

      ' Windows uses the low four bits of wParam internally, so masking with &HFFF0 leaves only
      ' the system command code.
      Dim command As Integer = m.WParam.ToInt32() And &HFFF0

      If command = SC_MINIMIZE Then
        For Each frm As Form In Application.OpenForms
          ' Every open form is minimized, this one included, but only the others are hidden.
          If frm.Name <> Name Then
            frm.Visible = False
          End If
          frm.WindowState = FormWindowState.Minimized
        Next
      End If
      If command = SC_CLOSE Then
        ' The message still reaches the base handler below after the form is disposed.
        MyBase.Dispose()
      End If
    End If
    ' Every message, including the two handled above, goes on to default processing.
    MyBase.WndProc(m)
  End Sub

#Region "GESTIONE DELLA STAMPA"

  'button PRINT DIALOG su eventoClick stampa il documento mediante l'apertura della classe stampante e la definisce tramite DOCUMENTo DA STAMPARE
  Private Sub btnPrintDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStampanti.Click

    If EleDocumenti.SelectedItem.ToString.Trim <> "" Then
      ' Entries starting with "*" are not printed.
      If EleDocumenti.SelectedItem.ToString.Substring(0, 1) <> "*" Then
          'controllo di congruenza tra tipo iscrizione e tipo documento selezionato
          If formCallante.name.ToString.ToUpper <> "ISCRGUIACC" And InStr(EleDocumenti.SelectedItem, "ACCOMPAGNATA") Then
            ' Any entry containing ACCOMPAGNATA is refused unless the caller's upper-cased name is
            ' ISCRGUIACC.
            MsgBox("Impossibile stampare il modulo selezionato, 'TIPO ISCRIZIONE' incongruente.")
            Exit Sub
          ElseIf formCallante.name.ToString.ToUpper = "ISCRCORSO" Then
            ' Index 0 of the caller's combo boxes counts as no course chosen.
            If EleDocumenti.SelectedItem = "ATTESTATO RECUPERO PUNTI" AndAlso formCallante.TIPCORSO.SelectedIndex = 0 Then
              MsgBox("Per effettuare la stampa di un attestato 'RECUPERO PUNTI', selezionare il 'TIPO CORSO' richiesto dall'iscritto.")
              Exit Sub
            End If
            If EleDocumenti.SelectedItem = "ATTESTATO CORSO C.Q.C." Then
              If formCallante.cmbcorsi.SelectedIndex = 0 Then
                MsgBox("Per effettuare la stampa di un attestato 'CORSO C.Q.C.', selezionare il 'TIPO CORSO' richiesto dall'iscritto.")
                Exit Sub
              End If
              If formCallante.cmbCQCrich.selectedindex = 0 Then
                MsgBox("Per effettuare la stampa di un attestato 'CORSO C.Q.C.', selezionare la 'C.Q.C. RICHIESTA' dall'iscritto.")
                Exit Sub
              End If
            End If
          End If
          'fine controllo di congruenza, procede se tutto ok   

        If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then
          documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
          finestrastampa.Document = documentodastampare
          ' StandardPrintController prints without showing a progress dialog.
          documentodastampare.PrintController = New Printing.StandardPrintController
          finestrastampa.Document.Print()
        End If   
      End If
    End If

  End Sub

  Private Sub btnPageSetupDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ' New page and printer settings each time, so earlier choices are not kept.
    impostapagina.PageSettings = New System.Drawing.Printing.PageSettings
    impostapagina.PrinterSettings = New System.Drawing.Printing.PrinterSettings

    impostapagina.Document = documentodastampare
    impostapagina.ShowDialog()

  End Sub

#End Region

End Class
