''' <summary>
''' Legend of the annotation codes the category panels offer (ann1..ann5 of each category): the
''' EU harmonised codes of Directive 2006/126/EC, Annex I.
''' </summary>
Public Class Annoteadatt

    ''' <summary>
    ''' Each row pairs the code shown in the list's first column with its text in the second, so a
    ''' new code is one more pair of strings that the load loop picks up by itself.
    ''' </summary>
    Private Shared ReadOnly codici(,) As String = {
        {"05", "Limitazioni d'uso per motivi medici (es. 05.01 solo diurna, 05.02 entro un raggio di ... km)"},
        {"78", "Limitata ai veicoli con cambio automatico"},
        {"7901", "79.01 - Limitata ai veicoli a due ruote, con o senza sidecar"},
        {"7902", "79.02 - Limitata ai veicoli di categoria AM a tre ruote o quadricicli leggeri"},
        {"7903", "79.03 - Limitata ai tricicli"},
        {"7904", "79.04 - Limitata ai tricicli con rimorchio di massa massima autorizzata fino a 750 kg"},
        {"7905", "79.05 - Motocicli A1 con rapporto potenza/peso superiore a 0,1 kW/kg"},
        {"7906", "79.06 - Veicoli BE con rimorchio di massa massima autorizzata superiore a 3500 kg"},
        {"80", "Titolari di patente A per tricicli a motore che non hanno compiuto 24 anni"},
        {"81", "Titolari di patente A per motocicli a due ruote che non hanno compiuto 21 anni"},
        {"96", "Complessi B con rimorchio oltre 750 kg e massa del complesso oltre 3500 kg fino a 4250 kg"},
        {"97", "Non abilitata alla guida dei veicoli C1 soggetti all'obbligo del tachigrafo"}}

    ''' <summary>
    ''' Clearing first leaves the list holding only the table's rows.
    ''' </summary>
    Private Sub Annoteadatt_Load(sender As Object, e As EventArgs) Handles Me.Load
        eleAnnotazioni.Items.Clear()
        ' GetUpperBound(0) is the last row index: with the twelve rows above the loop runs from 0
        ' to 11.
        For i As Integer = 0 To codici.GetUpperBound(0)
            eleAnnotazioni.Items.Add(New ListViewItem(New String() {codici(i, 0), codici(i, 1)}))
        Next
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub
End Class
