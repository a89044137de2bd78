''' <summary>
''' One item of an enrolment's price list, written into the caller's dgPrezzi: btnConf.Tag "NEW"
''' adds a row, "EDIT" changes the current one. The code (cmbSigla) says how the amount is charged:
''' TL once (free description in txtFree), the others per protocol, lesson or booking beyond the
''' number included (txtnEscl). Changed rows are marked in dgModi for the caller's save.
''' </summary>
Public Class ConfPrezzi

    Private Shared ReadOnly voci As New Dictionary(Of String, String) From {{"PA", "PER OGNI PROTOCOLLO OLTRE IL PRIMO"}, {"SG", "PER OGNI ESERCITAZIONE GUIDA"},
        {"GE", "PER OGNI GUIDA ESAME REGISTRATA"}, {"PG", "PER OGNI PRENOTAZIONE ESAME (GENERICA)"}, {"PT", "PER OGNI PRENOTAZIONE ESAME TEORICO"},
        {"PP", "PER OGNI PRENOTAZIONE ESAME PRATICO"}, {"TL", "UNA SINGOLA VOLTA"}}

    Public Sub New()
        InitializeComponent()
        cmbSigla.Items.AddRange(voci.Keys.ToArray)
        cmbSigla.SelectedItem = "TL"
    End Sub

    Private Sub cmbSigla_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSigla.SelectedIndexChanged
        lsigla.Text = voci(cmbSigla.SelectedItem.ToString)
        txtFree.Enabled = cmbSigla.SelectedItem.ToString = "TL"
        txtnEscl.Enabled = Not txtFree.Enabled
    End Sub

    Private Sub btnConf_Click(sender As Object, e As EventArgs) Handles btnConf.Click
        Dim importo As String = If(IsNumeric(impo.Text), impo.Text, impo.Text.Replace("€", "").Trim)
        If Not IsNumeric(importo) Then
            MsgBox("Digitare l'importo della voce.")
            impo.Focus()
            Exit Sub
        End If
        Dim sigla As String = cmbSigla.SelectedItem.ToString
        If sigla = "TL" AndAlso txtFree.Text.Trim = "" Then
            MsgBox("Digitare la descrizione della voce.")
            txtFree.Focus()
            Exit Sub
        End If
        If Owner Is Nothing Then Exit Sub
        Dim dg As DataGridView = CType(ctlis(Owner, "dgPrezzi"), DataGridView)
        Dim r As Integer
        If CStr(btnConf.Tag) = "EDIT" AndAlso dg.CurrentRow IsNot Nothing Then
            r = dg.CurrentRow.Index
        Else
            r = dg.Rows.Add()
        End If
        dg.Item("dgDescr", r).Value = If(sigla = "TL", txtFree.Text.Trim, voci(sigla))
        dg.Item("dgImp", r).Value = CDbl(importo)
        dg.Item("dgMulti", r).Value = sigla
        dg.Item("dgCompr", r).Value = If(sigla <> "TL" AndAlso IsNumeric(txtnEscl.Text), CObj(CInt(txtnEscl.Text)), Nothing)
        dg.Item("dgModi", r).Value = "S"
        Close()
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub ConfPrezzi_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
