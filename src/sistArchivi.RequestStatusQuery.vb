' Builds a SOAP request body that asks a remote booking service for the detail of one request,
' picked by a two-character type code. It sends the body through modulo.inviows and reads the
' returned status with leggiWsRisposta. The shared flag arresta is checked around the send, and
' the result is one of the strings SI, NO or FINE.
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class sistArchivi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns SI when the status read is OK. It returns FINE when arresta is set or the status
    ''' contains "password", and NO otherwise; nPosGriglia is the row of eleIscritti that receives
    ''' results.
    ''' </summary>
    Public Function aggiornarich(stip As String, sProt As String, sUsern As String, sPasswo As String, nPosGriglia As Integer) As String
        Dim srisposta As String = ""
        Dim stato As String = ""
        Dim branca As String = ""
        Dim sCorpo As String = ""

        ' Each code sets both the endpoint path and the opening tag, and the matching closing tag
        ' is appended further down.
        If stip = "CV" Then
            branca = "/services/dettaglioRinnovoPatente"
            sCorpo = "<dtt:dettaglioRinnovoPatenteRequest "
        End If
        If stip = "D|" Then
            branca = "/services/dettaglioPrenotazioneDuplicato"
            sCorpo = "<dtt:dettaglioPrenotazioneDuplicatoRequest"
        End If
        If stip = "E|" Then
            branca = "/services/dettaglioPrenotazioneConversione"
            sCorpo = "<dtt:dettaglioPrenotazioneConversioneRequest"
        End If
        If stip = "PC" Then
            branca = "/services/dettaglioPrenotazionePatentiCqc"
            sCorpo = "<dtt:dettaglioPrenotazionePatentiCqcRequest"
        End If
        If stip = "CC" Then
            branca = "/services/dettaglioPrenotazioneCQC"
            sCorpo = "<dtt:dettaglioPrenotazioneCQCRequest"
        End If

        sCorpo &= vbLf & "xmlns:dtt=""http://www.dtt.it/xsd/PrenotaPatenteWS"""
        sCorpo &= vbLf & "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"""
        sCorpo &= vbLf & "xsi:schemaLocation=""http://www.dtt.it/xsd/PrenotaPatenteWS"">"

        sCorpo &= vbLf & "<dtt:login>"
        sCorpo &= vbLf & "<dtt:codicePin></dtt:codicePin>"
        sCorpo &= vbLf & "</dtt:login>"
        ' CV identifies the request by protocollo; every other code uses marcaOperativa, with
        ' sProt trimmed of spaces.
        If stip = "CV" Then
            sCorpo &= vbLf & "<dtt:protocollo>" & Trim(sProt) & "</dtt:protocollo>"
        Else
            sCorpo &= vbLf & "<dtt:marcaOperativa>" & Trim(sProt) & "</dtt:marcaOperativa>"
        End If
        If stip = "D|" Then
            sCorpo &= vbLf & "</dtt:dettaglioPrenotazioneDuplicatoRequest>"
        End If
        If stip = "E|" Then
            sCorpo &= vbLf & "</dtt:dettaglioPrenotazioneConversioneRequest>"
        End If
        If stip = "PC" Then
            sCorpo &= vbLf & "</dtt:dettaglioPrenotazionePatentiCqcRequest>"
        End If
        If stip = "CC" Then
            sCorpo &= vbLf & "</dtt:dettaglioPrenotazioneCQCRequest>"
        End If

        If stip = "CV" Then
            sCorpo &= vbLf & "</dtt:dettaglioRinnovoPatenteRequest>"
        End If


        ' Checked before and after the send, so a stop prevents a new call and a reply that
        ' arrives after a stop is not processed.
        If arresta Then
            aggiornarich = "FINE"
            Exit Function
        End If
        srisposta = modulo.inviows(branca, sCorpo, sUsern, sPasswo)

        If arresta Then
            aggiornarich = "FINE"
            Exit Function
        End If
        ' InStr gives a position, and any nonzero position counts as True, so the reply must be
        ' non-empty and contain a SOAP envelope.
        If srisposta <> "" And InStr(srisposta, "<SOAP-ENV:Envelope") Then
            If stip = "D|" Then
                stato = leggiWsRisposta(srisposta, stip, "STATO", nPosGriglia)
            End If
            If stip = "E|" Then
                stato = leggiWsRisposta(srisposta, stip, "STATO", nPosGriglia)
            End If
            If stip = "PC" Then
                ' PC, CC and CV pass a section name to the reader, while D| and E| pass the code
                ' itself.
                stato = leggiWsRisposta(srisposta, "PATENTECQC", "STATO", nPosGriglia)
            End If
            If stip = "CC" Then
                stato = leggiWsRisposta(srisposta, "CQCCARD", "STATO", nPosGriglia)
            End If
            If stip = "CV" Then
                stato = leggiWsRisposta(srisposta, "RINNOVO", "STATO", nPosGriglia)
            End If

            If stato = "OK" Then
                aggiornarich = "SI"
            ElseIf InStr(stato, "password") Then
                aggiornarich = "FINE"
            Else
                aggiornarich = "NO"
            End If
        Else
            ' An empty or non-SOAP reply is written unchanged into the eleesito column of the grid
            ' row.
            eleIscritti.Item("eleesito", nPosGriglia).Value = srisposta
            aggiornarich = "NO"
        End If

    End Function

End Class
