' Fills controls on another form from data returned by an online portal. leggiabilitazioni parses
' an HTML page with HtmlAgilityPack, and leggidatipatente scans plain text for licence issue and
' expiry dates. Both methods write through the late-bound formdariempirePORT field, so that form
' must be assigned before either is called. Both use On Error Resume Next, so a failing lookup or
' conversion skips only that statement and the rest of the fill carries on.
Imports System.Drawing.Imaging.ColorMatrix
Imports System.Net, System.IO, System.Text
Imports System.Data.OleDb
Imports System.Net.Http.Headers
Imports System.Web
Imports System.Net.Http
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Web.UI
Imports System.Drawing.Drawing2D
Imports System.Reactive.Subjects
Imports CIE.MRTD.SDK
Imports System.Reactive
Imports System.Net.Http.Json
Imports HtmlAgilityPack
Imports GarbeTo.GarbetoSettings


Partial Public Class connessioneportalenew
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Declared without a type, so it is Object and every member access on it is resolved at run
    ''' time.
    ''' </summary>
    Dim formdariempirePORT

    Dim documHttp As HtmlAgilityPack.HtmlDocument

    ''' <summary>
    ''' Shows progress text to the user while portal data is being applied.
    ''' </summary>
    Friend WithEvents msgattesa As System.Windows.Forms.Label

    ' MiaData.MyDate is not Public, so late binding cannot reach it: the date controls are cast.
    Private Sub leggiabilitazioni(ByVal strEsito As String)
        On Error Resume Next
        ' LoadHtml replaces whatever document was parsed before, so each call reads only the page
        ' passed in strEsito.
        documHttp.LoadHtml(strEsito)

        ' matrPatp, matrPatPData and matrANN are parallel arrays: index i addresses the same
        ' entry's checkbox, date control and five annotation combos.
        For i = 0 To formdariempirePORT.matrPatp.Count - 1
            ' The field key is the checkbox name minus its first three characters; for example a
            ' box named "chkB" looks for input elencoAbilitazioni.abilB.presente. A missing input
            ' leaves that entry untouched rather than unchecking it.
            If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//input[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".presente']")) Then

                formdariempirePORT.matrPatP(i).Checked = True
                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//input[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".dataAbilitazione']")) Then
                    ' The date comes from the input's value attribute, or an empty string if the
                    ' attribute is absent.
                    CType(formdariempirePORT.matrPatPData(i), MiaData).MyDate.Text = documHttp.DocumentNode.SelectSingleNode("//input[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".dataAbilitazione']").GetAttributeValue("value", "")

                End If
                ' Each of the five annotation selects is matched only through its option marked
                ' selected="selected", and that option's value is assigned as the combo's
                ' SelectedItem. Annotations 1 to 5 map to items 0 to 4 of matrANN(i).
                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione1']//*[@selected='selected']")) Then

                    formdariempirePORT.matrANN(i).Item(0).SelectedItem = documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione1']//*[@selected='selected']").GetAttributeValue("value", "")
                End If

                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione2']//*[@selected='selected']")) Then

                    formdariempirePORT.matrANN(i).Item(1).SelectedItem = documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione2']//*[@selected='selected']").GetAttributeValue("value", "")
                End If

                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione3']//*[@selected='selected']")) Then

                    formdariempirePORT.matrANN(i).Item(2).SelectedItem = documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione3']//*[@selected='selected']").GetAttributeValue("value", "")
                End If

                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione4']//*[@selected='selected']")) Then

                    formdariempirePORT.matrANN(i).Item(3).SelectedItem = documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione4']//*[@selected='selected']").GetAttributeValue("value", "")
                End If

                If Not IsNothing(documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione5']//*[@selected='selected']")) Then

                    formdariempirePORT.matrANN(i).Item(4).SelectedItem = documHttp.DocumentNode.SelectSingleNode("//select[@name='elencoAbilitazioni.abil" & Trim(formdariempirePORT.matrPatp(i).Name.Substring(3).ToString) & ".annotazione5']//*[@selected='selected']").GetAttributeValue("value", "")
                End If

            End If

        Next
    End Sub

    Private Sub leggidatipatente(ByVal sDatiPat As String)
        On Error Resume Next
        Dim rilasciopat As String = ""
        Dim scadenzapat As String = ""
        ' InStr returns 0 when the label is absent and Nothing converts to 0 for an Integer, so
        ' this test means the label was found.
        If InStr(sDatiPat, "DATA RILASCIO") <> Nothing Then
            ' The 28-character window starts at the 13-character label, leaving 15 characters for
            ' the date and surrounding spaces. If the text ends sooner, Substring throws, the
            ' assignment is skipped and the value stays empty.
            rilasciopat = sDatiPat.Substring(InStr(sDatiPat, "DATA RILASCIO") - 1, 28).Replace("DATA RILASCIO", "").Trim
        End If

        If InStr(sDatiPat, "DATA SCADENZA") <> Nothing Then
            scadenzapat = sDatiPat.Substring(InStr(sDatiPat, "DATA SCADENZA") - 1, 28).Replace("DATA SCADENZA", "").Trim
        End If
        msgattesa.Text = "Recupero Dati Patente in corso...."


        ' Empty values are skipped so fields already filled are not blanked when the text lacks a
        ' date.
        If rilasciopat <> "" Then
            CType(formdariempirePORT.emiss, MiaData).MyDate.Text = rilasciopat
            ' The place is recomputed from the licence number and the freshly set issue date.
            formdariempirePORT.luogo.Text = calcololuogo2(formdariempirePORT.npatposs.Text, CType(formdariempirePORT.emiss, MiaData).MyDate.Text)
            ' When the chosen identity document is the driving licence, its issue date and place
            ' mirror the licence fields.
            If formdariempirePORT.tipdoc.selecteditem = "PATENTE DI GUIDA" Then
                CType(formdariempirePORT.rildoc, MiaData).MyDate.Text = rilasciopat
                formdariempirePORT.luogodoc.text = formdariempirePORT.luogo.Text
            End If
        End If

        If scadenzapat <> "" Then
            CType(formdariempirePORT.scad, MiaData).MyDate.Text = scadenzapat
            ' The expiry date is copied to the document expiry only for the same driving licence
            ' document type.
            If formdariempirePORT.tipdoc.selecteditem = "PATENTE DI GUIDA" Then
                CType(formdariempirePORT.scaddoc, MiaData).MyDate.Text = scadenzapat
            End If
        End If


    End Sub


End Class
