' Rewrites the abbreviated lesson-topic codes in the PresenzeSingolo grid's lezArgomento column
' into full Italian descriptions as the cells are formatted for display. The single CellFormatting
' handler does all the work through a fixed lookup, and every other column passes through
' untouched. The other handlers in the file have empty bodies.
Imports GarbeTo.clsCalendar

Partial Public Class PRESENZECORSI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid raises CellFormatting each time a cell is painted, so setting e.Value changes only
    ''' the text shown; the bound data keeps the abbreviation.
    ''' </summary>
    Private Sub PresenzeSingolo_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles PresenzeSingolo.CellFormatting

        ' The column is matched by its Name, not its header text, so renaming the column in the
        ' designer silently turns off the mapping.
        If Me.PresenzeSingolo.Columns(e.ColumnIndex).Name.Equals("lezArgomento") Then

            ' TryCast gives Nothing for DBNull or any non-string value, so empty database cells
            ' are skipped instead of raising a cast error.
            Dim str As String = TryCast(e.Value, String)
            If str IsNot Nothing Then
                ' Each Case matches only its exact string, so spacing and trailing dots matter,
                ' and any code not listed is shown as stored. For example, "SOST. PNEUMAT."
                ' displays as "SOSTITUZIONE PNEUMATICO".
                Select Case str
                    Case "GUID.AUTOSTRADA"
                        e.Value = "GUIDA IN AUTOSTRADA"
                    ' Some codes map to identical text, which leaves the displayed value
                    ' unchanged.
                    Case "GUIDA NOTTURNA"
                        e.Value = "GUIDA NOTTURNA"
                    Case "ATTREZZI MANUT."
                        e.Value = "USO ATTREZZI PER PICCOLA MANUTENZIONE"
                    Case "SOST. PNEUMAT."
                        e.Value = "SOSTITUZIONE PNEUMATICO"
                    Case "MONTAG. CATENE"
                        e.Value = "MONTAGGIO CATENE DA NEVE"
                    Case "CRONOTACHIGRAFO"
                        e.Value = "CRONOTACHIGRAFO"
                    Case "MAN. PRECISIONE"
                        e.Value = "MANOVRE DI PRECISIONE"
                    Case "MAN. EMERGENZA"
                        e.Value = "MANOVRE DI EMERGENZA"
                    Case "USO DEL CAMBIO"
                        e.Value = "USO DEL CAMBIO"
                    ' Both "FRENO MOTORE .." and "FRENO MOTORE ." map to the same description, and
                    ' the two extinguisher codes below behave the same way, so either stored
                    ' spelling shows one label.
                    Case "FRENO MOTORE .."
                        e.Value = "FRENO MOTORE E/O RALLENTATORE"
                    Case "USO ESTINTORI"
                        e.Value = "USO DEGLI ESTINTORI"
                    Case "FRENO MOTORE ."
                        e.Value = "FRENO MOTORE E/O RALLENTATORE"
                    Case "USO ESTINTORI."
                        e.Value = "USO DEGLI ESTINTORI"
                    Case "CARICO/SCARICO"
                        e.Value = "SISTEMAZIONE CARICO/SCARICO MERCI"
                    Case "SIST. BAGAGLIO"
                        e.Value = "SISTEMAZIONE BAGAGLI"
                    Case "MANOVRE PARTIC."
                        e.Value = "MANOVRE PARTICOLARI"
                    Case "CONFORT PASSEG."
                        e.Value = "GUIDA CONFORTEVOLE PER I PASSEGGERI"
                    Case "SEGN. STRADALE"
                        e.Value = "SEGNALETICA STRADALE"
                    Case "NORME COMPORT."
                        e.Value = "NORME COMPORTAMENTO"
                    Case "CAUSE INCIDENTI"
                        e.Value = "CAUSE INCIDENTI"
                    Case "STATO PSICOFIS."
                        e.Value = "STATO PSICOFISICO"
                    Case "RESP. CIV. PEN."
                        e.Value = "RESP. CIVILE E PENALE"
                    Case "DISP. SANZION."
                        e.Value = "DISPOSIZIONI SANZIONATORIE"
                    Case "ELEMEN. VEICOLO"
                        e.Value = "ELEMENTI DEL VEICOLO"
                    Case "TEMPI DI GUIDA"
                        e.Value = "TEMPI DI GUIDA"
                    ' The stored codes have no dots, while the displayed text uses the dotted
                    ' abbreviation "RESP.".
                    Case "RESP TRASP COSE"
                        e.Value = "RESP. TRASPORTO COSE"
                    Case "RESP TRASP PERS"
                        e.Value = "RESP. TRASPORTO PERSONE"
                End Select
            End If
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub PresenzeSingolo_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub


    Private Sub Label23_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub elePresenze_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub
    Private Sub elePresenze_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)

    End Sub
End Class
