''' <summary>
''' Code of satispay (issue 9), which the first commit lacks entirely: written from the captions
''' and from what its callers set (cbTrib/cbCodTribSING tribute lists with tariff-book headers,
''' codautos.Tag = candidate, txtAutoscuola = index of the school in the caller's list).
''' </summary>
Partial Public Class satispay

    Private Sub satispay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        codautos.Items.Clear()
        codautos.Items.Add("****")
        For i As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
            codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", i).Value.ToString)
        Next
        If IsNumeric(txtAutoscuola.Text) AndAlso CInt(txtAutoscuola.Text) < codautos.Items.Count Then
            codautos.SelectedIndex = CInt(txtAutoscuola.Text)
        Else
            codautos.SelectedIndex = If(codautos.Items.Count = 2, 1, 0)
        End If
        If cbTrib.Items.Count > 0 AndAlso cbTrib.SelectedIndex < 0 Then cbTrib.SelectedIndex = 0
        rbIUVabb.Checked = Val(If(codautos.Tag, "0").ToString) > 0
        rbIUVfree.Checked = Not rbIUVabb.Checked
    End Sub

    ''' <summary>Tariff-book code of the header row that precedes tribute item n in cbTrib.</summary>
    Private Function tariffario(n As Integer) As String
        For i As Integer = n To 0 Step -1
            Dim voce As String = cbTrib.Items(i).ToString.ToUpper
            If voce.Contains("TARIFFARIO") Then
                If voce.Contains("BOLZANO") Then Return "4"
                If voce.Contains("TRENO") OrElse voce.Contains("TRENTO") Then Return "1"
                If voce.Contains("SICILIA") Then Return "6"
                Return "0"
            End If
        Next
        Return "0"
    End Function

    ''' <summary>
    ''' Generates the IUV of the tribute picked for the candidate of the calling form (linked
    ''' request when a candidate is given, free otherwise).
    ''' </summary>
    Private Async Sub btnGenIUV_Click(sender As Object, e As EventArgs) Handles btnGenIUV.Click
        Dim n As Integer = cbTrib.SelectedIndex
        If codautos.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola.")
        ElseIf n < 0 OrElse n >= cbCodTribSING.Items.Count OrElse cbCodTribSING.Items(n).ToString.Trim = "****" Then
            MsgBox("Selezionare il tributo da pagare.")
        Else
            btnGenIUV.Enabled = False
            Await genereIUVESAMEAsyncPR(0, cbTrib.Items(n).ToString.Trim, cbCodTribSING.Items(n).ToString.Trim, codautos.SelectedIndex - 1,
                                        If(rbIUVabb.Checked, "S", "N"), tariffario(n))
            btnGenIUV.Enabled = True
        End If
    End Sub

    Private Sub rbIUV_CheckedChanged(sender As Object, e As EventArgs) Handles rbIUVabb.CheckedChanged, rbIUVfree.CheckedChanged
        If rbIUVabb.Checked AndAlso Val(If(codautos.Tag, "0").ToString) = 0 Then rbIUVfree.Checked = True
    End Sub

    Private Sub btnTerzi_Click(sender As Object, e As EventArgs) Handles btnTerzi.Click
        gbTerzi.BringToFront()
        gbTerzi.Visible = True
    End Sub

    ''' <summary>
    ''' Third-party payment: checks the payer's data and generates the request with its notice
    ''' (genereIUVSingoloTerzi); the tribute is the "CODE - description" item of cbTribTerzi.
    ''' </summary>
    Private Async Sub btnConCarr_Click(sender As Object, e As EventArgs) Handles btnConCarr.Click
        If codautos.SelectedIndex <= 0 OrElse cbTribTerzi.SelectedIndex <= 0 Then
            MsgBox("Selezionare l'autoscuola e il tributo da pagare.")
            Exit Sub
        End If
        If cog.Text.Trim = "" OrElse Nom.Text.Trim = "" OrElse Codf.Text.Trim.Length <> 16 OrElse Not IsDate(datn.MyDate.Text) OrElse SESSO.SelectedIndex <= 0 Then
            MsgBox("Indicare cognome, nome, sesso, data di nascita e codice fiscale del pagatore.")
            Exit Sub
        End If
        Dim voce As String = cbTribTerzi.SelectedItem.ToString
        Dim codice As String = voce.Split("-"c)(0).Trim
        Dim tariffa As String = If(cbTariffari.SelectedItem, "").ToString.ToUpper
        btnConCarr.Enabled = False
        If Await genereIUVSingoloTerzi(voce, codice, codautos.SelectedIndex - 1, If(tariffa.Contains("BOLZANO"), "4", If(tariffa.Contains("TRENTO"), "1", If(tariffa.Contains("SICILIA"), "6", "0")))) = "OK" Then
            btnStaAvv.Visible = True
        End If
        btnConCarr.Enabled = True
    End Sub

    ''' <summary>Opens the payment notice PDF kept in the button's Tag.</summary>
    Private Sub btnAvviso_Click(sender As Object, e As EventArgs) Handles btnAvviso.Click
        If btnAvviso.Tag IsNot Nothing AndAlso IO.File.Exists(btnAvviso.Tag.ToString) Then Process.Start(btnAvviso.Tag.ToString)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        gbTerzi.Visible = False
    End Sub

    Private Sub BtmBackDettaglio_Click(sender As Object, e As EventArgs) Handles BtmBackDettaglio.Click
        gbSing.Visible = False
    End Sub

End Class
