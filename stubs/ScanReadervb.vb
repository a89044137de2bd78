' Stand-in for ScanReadervb, the reader of the CIE (electronic identity card) and of the health card
' (tessera sanitaria) that the enrolment forms open with btnTS (ScanReadervb.ShowDialog(Me)).
' There is no card reader here: the "card in the reader" is a text file of KEY=VALUE lines
' (COGNOME, NOME, CODICEFISCALE, DATANASCITA dd/mm/yyyy, SESSO M/F, LUOGONASCITA, PROVINCIA),
' by default lettorecard.txt in the program folder, or the file named by GARBETO_CARDFILE.
' Its data is written into the personal-data fields of the form that opened the dialog.
Imports System.IO

Public Class ScanReadervb
    Inherits Form

    Friend WithEvents lblStato As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

    Public Sub New()
        Text = "Lettura CIE / Tessera Sanitaria"
        Size = New Size(420, 140)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(lblStato)
    End Sub

    ''' <summary>File standing for the card in the reader.</summary>
    Public Shared Function FileCarta() As String
        Dim f = Environment.GetEnvironmentVariable("GARBETO_CARDFILE")
        If String.IsNullOrEmpty(f) Then f = Path.Combine(Application.StartupPath, "lettorecard.txt")
        Return f
    End Function

    Private Sub ScanReadervb_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lblStato.Text = Leggi(Owner)
        Refresh()
        Threading.Thread.Sleep(600)
        ' Closed from its modal loop (under Mono a Close inside Shown is lost), and disposed so that
        ' the next press reads the card with a new reader (Shown comes once per form).
        BeginInvoke(New MethodInvoker(Sub()
                                          Close()
                                          Dispose()
                                      End Sub))
    End Sub

    ''' <summary>Reads the card and fills cog, Nom, Codf, datn, SESSO, Locn, PROVN of the form; returns the outcome.</summary>
    Public Shared Function Leggi(frm As Object) As String
        Dim f = FileCarta()
        If Not File.Exists(f) Then Return "Nessuna carta inserita nel lettore."
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each riga In File.ReadAllLines(f)
            Dim p = riga.IndexOf("="c)
            If p > 0 Then d(riga.Substring(0, p).Trim) = riga.Substring(p + 1).Trim
        Next
        If Not d.ContainsKey("CODICEFISCALE") Then Return "Carta non leggibile."
        If frm Is Nothing Then Return "Carta letta."
        If d.ContainsKey("COGNOME") Then frm.cog.Text = d("COGNOME").ToUpper
        If d.ContainsKey("NOME") Then frm.Nom.Text = d("NOME").ToUpper
        frm.Codf.Text = d("CODICEFISCALE").ToUpper
        If d.ContainsKey("DATANASCITA") Then frm.datn.Text = d("DATANASCITA")
        If d.ContainsKey("SESSO") Then frm.SESSO.SelectedIndex = If(d("SESSO").ToUpper.StartsWith("F"), 2, 1)
        If d.ContainsKey("LUOGONASCITA") Then frm.Locn.Text = d("LUOGONASCITA").ToUpper
        If d.ContainsKey("PROVINCIA") Then frm.PROVN.Text = d("PROVINCIA").ToUpper
        Return "Carta letta: " & d("CODICEFISCALE").ToUpper
    End Function
End Class
