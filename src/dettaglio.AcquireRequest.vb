Imports PdfSharp.Fonts
Imports MySql.Data.MySqlClient
Imports System.Web
Imports System.Web.HttpUtility
Imports System.IO.File
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Xml.Serialization
Imports System.Data.Odbc
Partial Public Class dettaglio
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For an ESAME action, this first checks the statini table for the request's protocol and may
    ''' ask before going on, then opens the enrolment dialog that matches the action.
    ''' </summary>
    Private Sub BtnAcquisisci_Click(sender As Object, e As EventArgs) Handles BtnAcquisisci.Click
        If vAzione.Text = "ESAME" Then
            Dim verificaesame As Boolean = False
            commgeca = New MySqlCommand
            Dim A8 As New DataTable
            ' If the lookup fails, the exception is swallowed and verificaesame stays False, so
            ' acquisition goes on without the duplicate prompt.
            Try
                Using conngeca As New MySqlConnection(strMySqlConn)
                    conngeca.Open()
                    commgeca.Connection = conngeca
                    ' Any row for the trimmed protocol counts as a duplicate; only the row count
                    ' is used, not the returned column.
                    commgeca.CommandText = "Select iscritti_cod_ana from statini where statino = @statino"
                    commgeca.Parameters.AddWithValue("@statino", protoco.Text.Trim)
                    Using Datar As MySqlDataReader = commgeca.ExecuteReader
                        A8.Load(Datar)
                    End Using

                    If A8.Rows.Count > 0 Then
                        verificaesame = True
                    End If
                End Using
            Catch ex As Exception

            End Try

            A8.Dispose()
            commgeca.Dispose()
            If verificaesame Then
                ' Only Yes continues; No and Cancel both abandon the acquisition.
                If MsgBox("Attenzione, il 'PROTOCOLLO' di questa richiesta risulta già presente in archivio Ge.C.A., si desidera comunque recuperarla per salvarla in archivio ?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
                    Return
                End If
            End If
        End If

        ' vAzione is tested again so that other actions skip the duplicate lookup but still reach
        ' the dialog selection below.
        If vAzione.Text = "ESAME" Then
            ' formdaaprire records which dialog is being opened before it is shown modally, with
            ' this form as its owner.
            formdaaprire = iscrEsame
            iscrEsame.ShowDialog(Me)
            ' This window closes only after the enrolment dialog returns; with no matching action
            ' it stays open.
            Me.Dispose()
        ElseIf vAzione.Text = "PATENTE" = True Or InStr(TIPRICH.Text, "CONVERSIONE") Then
            formdaaprire = iscrdup
            iscrdup.ShowDialog(Me)
            Me.Dispose()
        ElseIf vAzione.Text = "RINNOVO" Then
            formdaaprire = iscrRinnovo
            iscrRinnovo.ShowDialog(Me)
            Me.Dispose()
        ElseIf vAzione.Text = "PATENTECQC" Or vAzione.Text = "CQCCARD" Then
            formdaaprire = iscrPATCQC
            iscrPATCQC.ShowDialog(Me)
            Me.Dispose()
        End If
    End Sub

End Class
