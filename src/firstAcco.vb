Imports MySql.Data.MySqlClient

''' <summary>
''' One deposit. Opened by an enrolment form for a candidate not saved yet, it hands the values back
''' to that form (impoold, dataaccold, cmbCausaliCod, txtCausale), which stores them on its save.
''' Opened by acconti, it records the deposit of codicecandidatoricerca at once (contab, notecontab).
''' </summary>
Public Class firstAcco

    ' Causes of a deposit; the index is what contab.idcausale stores (the enrolment forms keep the
    ' same order in cmbCausaliCod: "", AI, AG, CS, AD, AC, AV, AS).
    Friend Shared ReadOnly causali As String() = {"", "ACCONTO ISCRIZIONE", "ACCONTO GUIDE", "CORSO DI SICUREZZA", "ACCONTO DOCUMENTI",
                                                   "ACCONTO CORSO", "ACCONTO VISITA MEDICA", "DESCRIZIONE LIBERA"}

    Public Sub New()
        InitializeComponent()
        cmbCausali.Items.AddRange(causali)
        cmbCausali.SelectedIndex = 0
        dataacc.MyDate.Text = Format(Now, "dd/MM/yyyy")
    End Sub

    Private Sub btnConf_Click(sender As Object, e As EventArgs) Handles btnConf.Click
        Dim importo As String = If(IsNumeric(timpo.Text), timpo.Text, timpo.Text.Replace("€", "").Trim)
        If Not IsNumeric(importo) OrElse CDbl(importo) <= 0 Then
            MsgBox("Digitare l'importo dell'acconto.")
            timpo.Focus()
            Exit Sub
        End If
        If Not IsDate(dataacc.MyDate.Text) Then
            MsgBox("Digitare la data dell'acconto.")
            dataacc.Focus()
            Exit Sub
        End If
        If TypeOf Owner Is acconti Then
            Try
                registraacconto(codicecandidatoricerca, CDate(dataacc.MyDate.Text), CDec(importo), cmbCausali.SelectedIndex, txtCausale.Text.Trim)
            Catch ex As Exception
                msgeca.avviso.Text = "Errore registrazione acconto :" & vbLf & ex.Message
                msgeca.ShowDialog()
                Exit Sub
            End Try
        ElseIf Owner IsNot Nothing Then
            ctlis(Owner, "impoold").Text = CDbl(importo).ToString
            CType(ctlis(Owner, "dataaccold"), MiaData).MyDate.Text = dataacc.MyDate.Text
            CType(ctlis(Owner, "cmbCausaliCod"), ComboBox).SelectedIndex = cmbCausali.SelectedIndex
            ctlis(Owner, "txtCausale").Text = txtCausale.Text.Trim
        End If
        Close()
    End Sub

    ''' <summary>Records a deposit of a candidate: contab, and notecontab when a note is given.</summary>
    Friend Shared Sub registraacconto(cod As Integer, data As Date, importo As Decimal, causale As Integer, nota As String)
        Using conn As New MySqlConnection(strMySqlConn)
            conn.Open()
            Using cmd As New MySqlCommand("INSERT INTO contab (data_acconto, acconto, operatori_idoperatori, iscritti_cod_ana, idcausale) VALUES (@data, @acconto, @oper, @cod, @causale)", conn)
                cmd.Parameters.AddWithValue("@data", data.Date)
                cmd.Parameters.AddWithValue("@acconto", importo)
                cmd.Parameters.AddWithValue("@oper", CoOper)
                cmd.Parameters.AddWithValue("@cod", cod)
                cmd.Parameters.AddWithValue("@causale", causale)
                cmd.ExecuteNonQuery()
                If nota <> "" Then
                    cmd.CommandText = "INSERT INTO notecontab (txtnotaC, acc_idacconto) VALUES (@nota, @id)"
                    cmd.Parameters.AddWithValue("@nota", nota)
                    cmd.Parameters.AddWithValue("@id", cmd.LastInsertedId)
                    cmd.ExecuteNonQuery()
                End If
            End Using
        End Using
    End Sub

    Private Sub btmback_Click(sender As Object, e As EventArgs) Handles btmback.Click
        Close()
    End Sub

    Private Sub firstAcco_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub
End Class
