Imports MySql.Data.MySqlClient

''' <summary>
''' Shows an exam quiz sheet (schedees) ten true/false questions a page: the text, the picture,
''' and the answer given marked green when right, red when wrong, the right one yellow when none
''' was given. The caller sets idscheda and labnominativo before ShowDialog.
''' </summary>
Partial Public Class schedaquiz

    Friend idscheda As Integer
    ''' <summary>
    ''' domande holds every row of the sheet. vista is the filtered view over it that the pages are
    ''' drawn from.
    ''' </summary>
    Private domande As DataTable
    Private vista As DataView

    Private Sub schedaquiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Slot i on a page uses element i of each of the four lists, so all four must stay in the
        ' same order.
        tuttiquesiti = New List(Of Label) From {lab1, lab2, lab3, lab4, lab5, lab6, lab7, lab8, lab9, lab10}
        tuttiimmagini = New List(Of PictureBox) From {pict1, pict2, pict3, pict4, pict5, pict6, pict7, pict8, pict9, pict10}
        tuttiesitivero = New List(Of Label) From {vero1, vero2, vero3, vero4, vero5, vero6, vero7, vero8, vero9, vero10}
        tuttiesitifalso = New List(Of Label) From {falso1, falso2, falso3, falso4, falso5, falso6, falso7, falso8, falso9, falso10}
        domande = New DataTable
        messagx = ""
        ' A load error is kept in messagx and shown from the Shown handler, once the form is on
        ' screen.
        Try
            Using conn As New MySqlConnection(strMySqlConn)
                conn.Open()
                commgecax = New MySqlCommand("select numero, quesito, immagine, risposta, esatta from domandescheda where schedees_idscheda = @id order by numero", conn)
                commgecax.Parameters.AddWithValue("@id", idscheda)
                Using reader = commgecax.ExecuteReader()
                    domande.Load(reader)
                End Using
            End Using
        Catch ex As Exception
            messagx = "Errore durante il caricamento della scheda :" & vbLf & ex.Message
        End Try
        Dim ok As Integer = 0, errate As Integer = 0
        For Each r As DataRow In domande.Rows
            ' A missing answer counts as wrong. For example, 30 rows with 27 right, 2 wrong and 1
            ' blank gives 3 errors, which is IDONEO. An empty sheet is always RESPINTO.
            If r("risposta").ToString <> "" AndAlso r("risposta").ToString = r("esatta").ToString Then ok += 1 Else errate += 1
        Next
        labtotdom.Text = domande.Rows.Count.ToString
        labrispok.Text = ok.ToString
        labrispnook.Text = errate.ToString
        ' A theory sheet is passed with at most 3 wrong or missing answers.
        labesito.Text = If(domande.Rows.Count > 0 AndAlso errate <= 3, "IDONEO", "RESPINTO")
        labesito.ForeColor = If(labesito.Text = "IDONEO", Color.Green, Color.Red)
        vista = New DataView(domande)
        domandescheda.DataSource = vista
        ' vista must exist before this line, because the index change runs the filter and draws
        ' page 1.
        cmbOrdine.SelectedIndex = 0
    End Sub

    Private Sub schedaquiz_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If messagx <> "" Then
            msgeca.avviso.Text = messagx
            msgeca.ShowDialog()
        End If
    End Sub

    ''' <summary>All the questions, only the wrong ones, or only the ones with no answer.</summary>
    Private Sub cmbOrdine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOrdine.SelectedIndexChanged
        If vista Is Nothing Then Exit Sub
        Select Case cmbOrdine.SelectedIndex
            Case 1 : vista.RowFilter = "risposta <> '' and risposta <> esatta"
            Case 2 : vista.RowFilter = "risposta is null or risposta = ''"
            Case Else : vista.RowFilter = ""
        End Select
        ' There is always at least one page, so an empty filter shows "PAGINA 1/1". For example,
        ' 23 rows give 3 pages.
        totalpagine = Math.Max(1, CInt(Math.Ceiling(vista.Count / 10)))
        paginaattuale = 1
        mostrapagina()
    End Sub

    Private Sub mostrapagina()
        LABPAGINA.Text = "PAGINA " & paginaattuale & "/" & totalpagine
        For i As Integer = 0 To 9
            ' k is the row in the filtered view: page 3, slot 2 gives row 22.
            Dim k As Integer = (paginaattuale - 1) * 10 + i
            Dim presente As Boolean = k < vista.Count
            tuttiquesiti(i).Visible = presente
            tuttiimmagini(i).Visible = presente
            tuttiesitivero(i).Visible = presente
            tuttiesitifalso(i).Visible = presente
            If Not presente Then Continue For
            Dim r As DataRowView = vista(k)
            tuttiquesiti(i).Text = r("numero").ToString & ") " & r("quesito").ToString
            tuttiimmagini(i).Image = If(IsDBNull(r("immagine")), Nothing, GetImageFromByteArray(CType(r("immagine"), Byte())))
            Dim data As String = r("risposta").ToString, esatta As String = r("esatta").ToString
            tuttiesitivero(i).BackColor = Color.White
            tuttiesitifalso(i).BackColor = Color.White
            ' Only "V" and "F" count as answers. Anything else is treated as unanswered, and the
            ' right answer is painted yellow, falso whenever esatta is not "V".
            Dim scelta As Label = If(data = "V", tuttiesitivero(i), If(data = "F", tuttiesitifalso(i), Nothing))
            If scelta Is Nothing Then
                If esatta = "V" Then tuttiesitivero(i).BackColor = Color.Yellow Else tuttiesitifalso(i).BackColor = Color.Yellow
            Else
                scelta.BackColor = If(data = esatta, Color.LightGreen, Color.LightCoral)
            End If
        Next
    End Sub

    Private Sub btnesitoavanti_Click(sender As Object, e As EventArgs) Handles btnesitoavanti.Click, btnesitoindietro.Click
        ' One handler serves both buttons: the sender picks the direction, and the page is clamped
        ' between 1 and totalpagine.
        paginaattuale = Math.Min(totalpagine, Math.Max(1, paginaattuale + If(sender Is btnesitoavanti, 1, -1)))
        mostrapagina()
    End Sub

    Private Sub pict_DoubleClick(sender As Object, e As EventArgs) Handles pict1.DoubleClick, pict2.DoubleClick, pict3.DoubleClick, pict4.DoubleClick, pict5.DoubleClick, pict6.DoubleClick, pict7.DoubleClick, pict8.DoubleClick, pict9.DoubleClick, pict10.DoubleClick
        If CType(sender, PictureBox).Image Is Nothing Then Exit Sub
        pictZoom.Image = CType(sender, PictureBox).Image
        pictZoom.Visible = True
        pictZoom.BringToFront()
    End Sub

    Private Sub pictZoom_Click(sender As Object, e As EventArgs) Handles pictZoom.Click
        pictZoom.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
        Me.Dispose()
    End Sub

End Class
