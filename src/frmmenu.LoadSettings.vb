Imports System.Data.OleDb

Partial Public Class frmmenu

    ''' <summary>
    ''' Reads the settings (archive server and login, serial, cities database), loads the provinces
    ''' and foreign states from the cities database and the enrolment types (TIPOISCR with their
    ''' codes in tipoiscrsigle, in the same order).
    ''' </summary>
    Private Sub caricadati()
        codserver = My.Settings.server
        usserver = My.Settings.userid
        paserver = My.Settings.password
        strconncitta = My.Settings.strconncitta
        posizione2 = posizione
        codseri.Text = My.Settings.codseri
        versprogr.Text = Application.ProductVersion
        ' Position I of a code is the index iscrEsame gives its TIPOISCR (prompt, INTERNO, PRIVATISTA,
        ' REVISIONE); frmRiepilogo and MENUSTRUMENTI show the type's text, as the practice forms name it.
        Dim tipi = {"**|*** SELEZIONARE ***", "IN|INTERNO", "PR|PRIVATISTA", "RE|REVISIONE", "D||DUPL. DETERIORAMENTO", "L||DUPL. RICLASSIFICAZIONE",
            "S||DUPL. SMARRIMENTO", "R||RINNOVO DOCUMENTO", "Y||RINNOVO PATENTE E CQC", "E||CONVERSIONE ESTERA", "M||CONVERSIONE MILITARE",
            "CV|CONFERMA VALIDITA'", "GA|GUIDA ACCOMPAGNATA", "PC|PATENTE CQC - ITALIANI", "CC|CQC CARD - STRANIERI", "CM|CERTIFICATO MEDICO",
            "PN|PATENTI NAUTICHE", "RP|RECUPERO PUNTI", "CQ|CORSO C.Q.C.", "CA|CORSO A.D.R.", "EG|ESERCITAZIONE GUIDA", "AD|ARCHIVIO DATI",
            "PI|PERMESSO INTERNAZIONALE", "PP|PERMESSO PROVV. DI GUIDA"}
        TIPOISCR.Items.Clear()
        tipoiscrsigle.Items.Clear()
        For Each t In tipi
            tipoiscrsigle.Items.Add(t.Substring(0, 2))
            TIPOISCR.Items.Add(t.Substring(3))
        Next
        Try
            Using conn As New OleDbConnection(strconncitta)
                conn.Open()
                Dim prov As New DataTable, est As New DataTable
                Using cmd As New OleDbCommand("SELECT codprov, provincia, sigla FROM province ORDER BY provincia", conn), r = cmd.ExecuteReader()
                    prov.Load(r)
                End Using
                Using cmd As New OleDbCommand("SELECT statoestero, codsta, sigla, codf FROM esteri ORDER BY statoestero", conn), r = cmd.ExecuteReader()
                    est.Load(r)
                End Using
                Dprovince.DataSource = prov
                Desteri.DataSource = est
            End Using
        Catch ex As Exception
            msgeca.avviso.Text = "Errore durante il caricamento di province e stati esteri :" & vbLf & ex.Message
            msgeca.ShowDialog()
        End Try
    End Sub

    ''' <summary>The code list follows the type list.</summary>
    Private Sub TIPOISCR_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TIPOISCR.SelectedIndexChanged
        If TIPOISCR.SelectedIndex < tipoiscrsigle.Items.Count Then tipoiscrsigle.SelectedIndex = TIPOISCR.SelectedIndex
    End Sub

    Private Sub Dprovince_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dprovince.CellContentClick

    End Sub

    ''' <summary>The hint of a service button goes away with the pointer.</summary>
    Private Sub servizi_MouseLeave(sender As Object, e As EventArgs) Handles btnAccRinn.MouseLeave, btnEsami.MouseLeave, btnNaviga.MouseLeave, btnPratiche.MouseLeave, btnRinnovab.MouseLeave
        ToolTip1.Hide(CType(sender, Control))
    End Sub
End Class
