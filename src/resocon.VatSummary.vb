' Builds a VAT summary of the result table and shows it in a panel over the main area. Button1
' groups the rows of dtRisultato by their iva value into rows of dgProspetto, summing importo into
' the cash, deposit and guide columns and into a running total. Formatting adds a readable label
' to each rate or exemption code, and selecting a row with a numeric rate shows the VAT contained
' in its total. Button3 hides the panel and empties the grid; Button1 never clears the grid
' itself, so without that reset a second run would add onto the old totals. Print and preview both
' set cosastampo to "PROSPETTO" and then pass documentodastampare to their dialog.
Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class resocon
    Inherits System.Windows.Forms.Form

    Friend WithEvents finestrastampa As System.Windows.Forms.PrintDialog
    Friend WithEvents PanDett As System.Windows.Forms.Panel
    ''' <summary>
    ''' Holds one row per distinct iva description, with the amounts in the columns dgPacc, dgPgui
    ''' and dgPCassa, and their sum in dgPtot.
    ''' </summary>
    Friend WithEvents dgProspetto As System.Windows.Forms.DataGridView
    Friend WithEvents labTotIva As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents labTot As System.Windows.Forms.Label
    Friend WithEvents labCassa As System.Windows.Forms.Label
    Friend WithEvents labGuide As System.Windows.Forms.Label
    Friend WithEvents labAcc As System.Windows.Forms.Label
    Friend WithEvents dgPdescr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPacc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPgui As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPCassa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgPtot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panScontrini As System.Windows.Forms.Panel

    Private Sub PanSingolo_Paint(sender As Object, e As PaintEventArgs) Handles PanSingolo.Paint

    End Sub

    Private Sub operat0_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles operat0.CellContentClick

    End Sub

    Private Sub operat0_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles operat0.CellFormatting

    End Sub

    ''' <summary>
    ''' Closes the summary and hands control back to base. Setting RowCount to 0 throws away every
    ''' grouped row, so the next Button1 run starts from empty cells.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        PanDett.Visible = False
        base.Enabled = True
        dgProspetto.RowCount = 0
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Runs only when Ltotincasso shows some text, meaning a total is present.
        If Not Ltotincasso.Text.Trim = "" Then
            Dim finito As Boolean = False
            Dim indexpro As Integer = 0
            Dim descr As String = ""
            For i = 0 To dtRisultato.Rows.Count - 1
                finito = False
                indexpro = 0
                descr = ""
                ' Rows with an empty iva all fall into one shared group with a fixed description.
                If Not dtRisultato.Rows(i)("iva").ToString = "" Then
                    descr = dtRisultato.Rows(i)("iva").ToString
                Else
                    descr = "I.V.A. O ESENZIONE NON SPECIFICATA"

                End If
                ' Searches the existing rows for an exact string match, so "22" and "22.00" would
                ' become two separate rows.
                For a = 0 To dgProspetto.RowCount - 1
                    If dgProspetto.Item("dgPdescr", a).Value.ToString = descr Then
                        indexpro = a
                        finito = True
                        Exit For
                    End If
                Next
                ' A newly added row has Nothing in every amount column, which is why each sum
                ' below checks IsNothing before adding. A row whose tipologia matches none of the
                ' three values still creates its description row but adds no amount to it.
                If Not finito Then
                    dgProspetto.Rows.Add()
                    dgProspetto.Item("dgPdescr", dgProspetto.RowCount - 1).Value = descr
                    indexpro = dgProspetto.RowCount - 1
                End If
                ' Each amount goes to its own column and also to dgPtot. For example, two rows
                ' with iva 10, one CASSA with 50 and one ACCONTI with 20, give a single "10" row
                ' with Cassa 50, Acc 20 and Tot 70.
                If dtRisultato.Rows(i)("tipologia").ToString = "CASSA" Then
                    If IsNothing(dgProspetto.Item("dgPCassa", indexpro).Value) Then
                        dgProspetto.Item("dgPCassa", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPCassa", indexpro).Value = CDbl(dgProspetto.Item("dgPCassa", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                    If IsNothing(dgProspetto.Item("dgPtot", indexpro).Value) Then
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dgProspetto.Item("dgPtot", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                End If
                If dtRisultato.Rows(i)("tipologia").ToString = "ACCONTI" Then
                    If IsNothing(dgProspetto.Item("dgPacc", indexpro).Value) Then
                        dgProspetto.Item("dgPacc", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPacc", indexpro).Value = CDbl(dgProspetto.Item("dgPacc", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                    If IsNothing(dgProspetto.Item("dgPtot", indexpro).Value) Then
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dgProspetto.Item("dgPtot", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                End If
                If dtRisultato.Rows(i)("tipologia").ToString = "GUIDE" Then
                    If IsNothing(dgProspetto.Item("dgPgui", indexpro).Value) Then
                        dgProspetto.Item("dgPgui", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPgui", indexpro).Value = CDbl(dgProspetto.Item("dgPgui", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                    If IsNothing(dgProspetto.Item("dgPtot", indexpro).Value) Then
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dtRisultato.Rows(i)("importo").ToString)
                    Else
                        dgProspetto.Item("dgPtot", indexpro).Value = CDbl(dgProspetto.Item("dgPtot", indexpro).Value.ToString) + CDbl(dtRisultato.Rows(i)("importo").ToString)
                    End If

                End If
            Next
            ' Disabling base while the panel is open leaves the panel as the only active area
            ' until Button3 closes it.
            PanDett.BringToFront()
            PanDett.Visible = True
            base.Enabled = False
        End If

    End Sub

    Private Sub Button1_Click_3(sender As Object, e As EventArgs)

    End Sub

    Private Sub dgProspetto_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProspetto.CellContentClick

    End Sub


    ''' <summary>
    ''' Only the displayed value changes, through e.Value. The cell keeps its raw code, so
    ''' dgProspetto_SelectionChanged can still test it with IsNumeric; for example, "22" shows as
    ''' "22 % I.V.A.".
    ''' </summary>
    Private Sub dgProspetto_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgProspetto.CellFormatting
        If dgProspetto.Columns(e.ColumnIndex).Name.Equals("dgPdescr") _
       AndAlso Not IsNothing(dgProspetto.Item("dgPdescr", e.RowIndex).Value) Then
            If IsNumeric(dgProspetto.Item("dgPdescr", e.RowIndex).Value) Then
                e.Value &= " % I.V.A."

            Else
                ' The codes N1 to N6 receive their exemption text. Any other string, including the
                ' fixed label for a missing iva, is shown unchanged.
                Dim currentCellValue = TryCast(e.Value, String)
                If currentCellValue IsNot Nothing Then
                    Select Case currentCellValue
                        Case "N1".ToUpper()
                            e.Value &= " - ESCLUSE EX ART. 15"
                        Case "N2"
                            e.Value &= " - NON SOGGETTE"
                        Case "N3"
                            e.Value &= " - NON IMPONIBILI"
                        Case "N4"
                            e.Value &= " - ESENTI"
                        Case "N5"
                            e.Value &= " - REGIME DEL MARGINE"
                        Case "N6"
                            e.Value &= " - ALTRO NON I.V.A."

                    End Select


                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Works out the VAT included in a total at the given rate. It divides the total by 1 +
    ''' rate/100, rounds that net amount to 2 decimals away from zero, and subtracts it from the
    ''' total. For example, a total of 122 at 22 gives a net of 100 and VAT of 22; a total of 100 at
    ''' 10 gives a net of 90.91 and VAT of about 9.09. Rows whose description is not numeric, or
    ''' that have no total, hide both labels.
    ''' </summary>
    Private Sub dgProspetto_SelectionChanged(sender As Object, e As EventArgs) Handles dgProspetto.SelectionChanged
        If dgProspetto.CurrentRow Is Nothing Then Exit Sub
        If IsNumeric(dgProspetto.Item("dgPdescr", dgProspetto.CurrentRow.Index).Value) _
       AndAlso Not IsNothing(dgProspetto.Item("dgPtot", dgProspetto.CurrentRow.Index).Value) Then
            labTotIva.Text = ""
            Label11.Visible = True
            Dim ma As Double = CDbl(dgProspetto.Item("dgPdescr", dgProspetto.CurrentRow.Index).Value) / 100
            ma += 1
            Dim tot As Double = CDbl(dgProspetto.Item("dgPtot", dgProspetto.CurrentRow.Index).Value.ToString) / ma
            tot = Math.Round(tot, 2, MidpointRounding.AwayFromZero)
            tot = CDbl(dgProspetto.Item("dgPtot", dgProspetto.CurrentRow.Index).Value.ToString) - tot
            labTotIva.Visible = True
            labTotIva.Text = tot
        Else
            labTotIva.Visible = False
            Label11.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' On horizontal scroll, each pair of total labels moves left by the scroll offset, so they
    ''' stay lined up with their columns. The constants are the labels' left positions when the
    ''' scroll is at zero.
    ''' </summary>
    Private Sub operat0_Scroll(sender As Object, e As ScrollEventArgs) Handles operat0.Scroll
        If e.ScrollOrientation = ScrollOrientation.HorizontalScroll Then
            labTotali.Left = 925 - e.NewValue
            labTot.Left = 925 - e.NewValue
            labTotAcc.Left = 158 - e.NewValue
            labAcc.Left = 158 - e.NewValue
            labTotGui.Left = 415 - e.NewValue
            labGuide.Left = 415 - e.NewValue
            labTotCassa.Left = 670 - e.NewValue
            labCassa.Left = 670 - e.NewValue

        End If
    End Sub
    ''' <summary>
    ''' The printer chosen in the dialog is copied onto the document before printing.
    ''' StandardPrintController prints without the usual progress dialog.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        cosastampo = "PROSPETTO"

        If finestrastampa.ShowDialog = Windows.Forms.DialogResult.OK Then
            documentodastampare.PrinterSettings = finestrastampa.PrinterSettings
            finestrastampa.Document = documentodastampare
            documentodastampare.PrintController = New Printing.StandardPrintController
            finestrastampa.Document.Print()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same document and the same cosastampo value as Button2, so the preview shows the
    ''' same summary that Button2 prints.
    ''' </summary>
    Private Sub Button1_Click_4(sender As Object, e As EventArgs) Handles btnAnteProsp.Click

        cosastampo = "PROSPETTO"
        finestraanteprima.Document = documentodastampare
        finestraanteprima.WindowState = FormWindowState.Maximized
        finestraanteprima.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        panScontrini.Visible = False
        base.Enabled = True
    End Sub
End Class
