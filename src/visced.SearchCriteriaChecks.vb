' Validates the search criteria set on the form and, once they pass, lays out the result grid and
' runs the search for the chosen request type. The request type combo selects one of six groups,
' and within a group each ticked option checkbox adds its own required fields. Any check that
' fails shows a message, moves focus to the control at fault, and leaves the handler before
' anything is searched. Only after every check passes does the handler clear the grid, set the
' columns for that request type, call that type's search routine with the waiting panel visible,
' and show the outcome panel if rows came back.
Imports System.Text.RegularExpressions

Partial Public Class visced
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in two phases that must stay in this order: validation, which may exit at any point,
    ''' and then grid setup plus search. Each check exits on its first failure, so the user hears of
    ''' one problem per click. The grid keeps its earlier rows until a click passes every check,
    ''' because clearing happens only after validation.
    ''' </summary>
    Private Sub btmTrasm_Click(sender As Object, e As EventArgs) Handles btmTrasm.Click
        'verifica che tutti i valori siano stati inseriti

        If codautos.SelectedIndex = 0 Then
            MsgBox("Selezionare il codice autoscuola.", MsgBoxStyle.OkOnly)
            codautos.Focus()
            codautos.DroppedDown = True
            Exit Sub
        End If

        ' Every later block keys off this combo's index, so it must hold a real request type
        ' before any group-specific check can mean anything.
        If TIPOISCR.SelectedIndex = 0 Then
            MsgBox("Selezionare il 'TIPO RICHIESTA' da ricercare.", MsgBoxStyle.OkOnly)
            TIPOISCR.Focus()
            TIPOISCR.DroppedDown = True
            Exit Sub
        End If

        ' The option checkboxes in a group are tested independently: if several are ticked, all of
        ' their fields must pass, and if none is ticked the group adds no checks of its own.
        If TIPOISCR.SelectedIndex = 1 Then


            ' The trimmed length must be at least two, so a single character or only blanks is
            ' rejected.
            If prefprot.Text.Trim.Length < 2 Then
                MsgBox("Digitare la sigla MCTC in cui effettuare la richiesta.", MsgBoxStyle.OkOnly)
                prefprot.Focus()
                Exit Sub
            End If

            If ESAM1.Checked Then
                ' This length test uses the untrimmed text, so spaces count toward the ten
                ' characters required.
                If ricprot.Text.Length < 10 Then
                    MsgBox("Digitare il 'Protocollo' della richiesta da ricercare.", MsgBoxStyle.OkOnly)
                    ricprot.Focus()
                    Exit Sub
                End If
            End If

            If ESAM2.Checked Then
                ' Empty and too-short licence numbers get different messages; a trimmed value of
                ' nine or more characters passes, and its content is not examined.
                If ricpatente.Text.Trim = "" Then
                    MsgBox("Digitare il 'Numero Patente' posseduta del candidato da ricercare.", MsgBoxStyle.OkOnly)
                    ricpatente.Focus()
                    Exit Sub
                ElseIf ricpatente.Text.Trim.Length < 9 Then
                    MsgBox("Il 'Numero Patente' digitato non è valido.", MsgBoxStyle.OkOnly)
                    ricpatente.Focus()
                    Exit Sub
                End If
            End If

            If ESAM3.Checked Then
                ' A trimmed value of sixteen or more characters is accepted; anything shorter but
                ' non-blank gets the "not valid" message instead.
                If riccodfisc.Text.Trim = "" Then
                    MsgBox("Digitare il'Codice Fiscale' del candidato da ricercare.", MsgBoxStyle.OkOnly)
                    riccodfisc.Focus()
                    Exit Sub
                ElseIf riccodfisc.Text.Trim.Length < 16 Then
                    MsgBox("Il 'Codice Fiscale' digitato non è valido.", MsgBoxStyle.OkOnly)
                    riccodfisc.Focus()
                    Exit Sub
                End If
            End If

            If ESAM4.Checked Then
                ' For a search by state, a state and a complete date range are all required
                ' together.
                If ricstatorich.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorich.Focus()
                    Exit Sub
                End If
                ' An empty masked date reads as the mask's literal separators and spaces, and a
                ' partly typed one is not a complete date, so each field must hold a valid date.
                If Not IsDate(dalesami.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    dalesami.Focus()
                    Exit Sub
                End If
                If Not IsDate(alesami.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' di fine ricerca.", MsgBoxStyle.OkOnly)
                    alesami.Focus()
                    Exit Sub
                End If
                ' Both fields are known to hold dates here, so CDate can convert them; equal start
                ' and end dates pass, because only a strictly later start is rejected.
                If CDate(dalesami.MyDate.Text) > CDate(alesami.MyDate.Text) Then
                    MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                    dalesami.Focus()
                    Exit Sub
                End If
                ' Now carries the time of day while a typed date converts to midnight, so an end
                ' date of today is not later than Now and passes, while tomorrow fails.
                If CDate(alesami.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca non deve essere superiore alla data odierna.", MsgBoxStyle.OkOnly)
                    alesami.Focus()
                    Exit Sub
                End If

                'controllo che le date non siano superiori ad un mese
                If DateAdd("m", 1, CDate(dalesami.MyDate.Text)) < CDate(alesami.MyDate.Text) Then
                    MsgBox("L'intervallo tra le 'Date' non deve essere superiore ad un mese.", MsgBoxStyle.OkOnly)
                    dalesami.Focus()
                    Exit Sub
                End If

            End If

        End If

        If TIPOISCR.SelectedIndex = 2 Then

            If CHECKPAT1.Checked Then
                ' A protocol shorter than ten characters is rejected before the pattern test, so
                ' the user sees the "type the protocol" message rather than the format message.
                If ricprotpat.Text.Length < 10 Then
                    MsgBox("Digitare il 'Protocollo' della richiesta da ricercare.", MsgBoxStyle.OkOnly)
                    ricprotpat.Focus()
                    Exit Sub
                Else
                    ' The pattern is "75", two uppercase letters A–Z and six digits, e.g.
                    ' "75AB123456" passes; Regex is case-sensitive by default, so "75ab123456"
                    ' fails.
                    Dim regprot As Regex = New Regex("75[A-Z]{2}[0-9]{6}")
                    'Se il protocollo inserito NON supera il test della regular expression:
                    If (regprot.IsMatch(ricprotpat.Text) = False) Then
                        MsgBox("Il protocollo digitato non è valido. Il formato accettato è : '75XX123456'.", MsgBoxStyle.OkOnly) 'Messaggio di errore
                        ricprotpat.Focus()
                        Exit Sub
                    End If
                End If
            End If

            If CHECKPAT2.Checked Then
                ' The surname only has to be non-blank after trimming; no length or format is
                ' checked.
                If cognoPat.Text.Trim = "" Then
                    MsgBox("Digitare il 'Cognome' del soggetto di cui cercare la richiesta.", MsgBoxStyle.OkOnly)
                    cognoPat.Focus()
                    Exit Sub
                End If
            End If

            If CHECKPAT3.Checked Then
                If ricstatorichpat.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorichpat.Focus()
                    Exit Sub
                End If
                ' The same date rules as the exams group apply: both dates valid, start not after
                ' end, end not after now, span at most one calendar month.
                If Not IsDate(dalPat.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    dalPat.Focus()
                    Exit Sub
                End If
                If Not IsDate(AlPat.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' di fine ricerca.", MsgBoxStyle.OkOnly)
                    AlPat.Focus()
                    Exit Sub
                End If
                If CDate(dalPat.MyDate.Text) > CDate(AlPat.MyDate.Text) Then
                    MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                    dalPat.Focus()
                    Exit Sub
                End If
                If CDate(AlPat.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca non deve essere superiore alla data odierna.", MsgBoxStyle.OkOnly)
                    AlPat.Focus()
                    Exit Sub
                End If

                'controllo che le date non siano superiori ad un mese
                If DateAdd("m", 1, CDate(dalPat.MyDate.Text)) < CDate(AlPat.MyDate.Text) Then
                    MsgBox("L'intervallo tra le 'Date' non deve essere superiore ad un mese.", MsgBoxStyle.OkOnly)
                    dalPat.Focus()
                    Exit Sub
                End If
            End If

        End If

        If TIPOISCR.SelectedIndex = 3 Then

            If RIN1.Checked Then
                ' Same two-stage protocol check as the duplication group: ten characters first,
                ' then the pattern.
                If ricprotrinn.Text.Length < 10 Then
                    MsgBox("Digitare il 'Protocollo' della richiesta da ricercare.", MsgBoxStyle.OkOnly)
                    ricprotrinn.Focus()
                    Exit Sub
                Else
                    ' The pattern is two uppercase letters, "U1" and six digits, e.g. "ABU1123456"
                    ' passes.
                    Dim regprot As Regex = New Regex("[A-Z]{2}U1[0-9]{6}")
                    'Se il protocollo inserito NON supera il test della regular expression:
                    If (regprot.IsMatch(ricprotrinn.Text) = False) Then
                        MsgBox("Il protocollo digitato non è valido. Il formato accettato è : 'XXU1123456'.", MsgBoxStyle.OkOnly) 'Messaggio di errore
                        ricprotrinn.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' This option demands two fields: a licence number of at least nine trimmed characters
            ' and a non-blank surname, checked in that order.
            If RIN2.Checked Then
                If ricpatenterinn.Text.Trim = "" Then
                    MsgBox("Digitare il 'Numero Patente' dell'utente di cui ricercare il rinnovo.", MsgBoxStyle.OkOnly)
                    ricpatenterinn.Focus()
                    Exit Sub
                ElseIf ricpatenterinn.Text.Trim.Length < 9 Then
                    MsgBox("Il 'Numero Patente' digitato non è valido.", MsgBoxStyle.OkOnly)
                    ricpatenterinn.Focus()
                    Exit Sub
                End If
                If cognoRinn.Text.Trim = "" Then
                    MsgBox("Digitare il 'Cognome' del soggetto di cui cercare la richiesta.", MsgBoxStyle.OkOnly)
                    cognoRinn.Focus()
                    Exit Sub
                End If
            End If

            If RIN3.Checked Then
                If ricstatorichrinn.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorichrinn.Focus()
                    Exit Sub
                End If
                If Not IsDate(DalRinn.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    DalRinn.Focus()
                    Exit Sub
                End If
                If Not IsDate(AlRinn.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' di fine ricerca.", MsgBoxStyle.OkOnly)
                    AlRinn.Focus()
                    Exit Sub
                End If
                If CDate(DalRinn.MyDate.Text) > CDate(AlRinn.MyDate.Text) Then
                    MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                    DalRinn.Focus()
                    Exit Sub
                End If
                ' As in the other groups, an end date of today passes because it converts to
                ' midnight, which is not later than Now.
                If CDate(AlRinn.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca deve essere inferiore o uguale alla data odierna.", MsgBoxStyle.OkOnly)
                    AlRinn.Focus()
                    Exit Sub
                End If
                ' The end may be at most 30 days after the start; for example, a start on the 1st
                ' gives the 31st, so an end on the 31st passes and the 1st of the next month
                ' fails. Counting both ends, that is the 31 days named in the message.
                If DateAdd("d", 30, CDate(DalRinn.MyDate.Text)) < CDate(AlRinn.MyDate.Text) Then
                    MsgBox("L'intervallo tra le 'Date' non deve esere superiore ad 31 giorni.", MsgBoxStyle.OkOnly)
                    DalRinn.Focus()
                    Exit Sub
                End If
            End If

        End If

        If TIPOISCR.SelectedIndex = 4 Then

            If CQCPAT1.Checked Then
                ' In this group the protocol only has to be non-blank before the pattern test,
                ' rather than ten characters long as in the exams, duplication and renewal groups.
                If ricprotpatcqc.Text.Trim = "" Then
                    MsgBox("Digitare il 'Protocollo' della richiesta da ricercare.", MsgBoxStyle.OkOnly)
                    ricprotpatcqc.Focus()
                    Exit Sub
                Else
                    ' The pattern is "74", two uppercase letters A–Z and six digits, e.g.
                    ' "74AB123456" passes.
                    Dim regprot As Regex = New Regex("74[A-Z]{2}[0-9]{6}")
                    'Se il protocollo inserito NON supera il test della regular expression:
                    If (regprot.IsMatch(ricprotpatcqc.Text) = False) Then
                        MsgBox("Il protocollo digitato non è valido. Il formato accettato è : '74XX123456'.", MsgBoxStyle.OkOnly) 'Messaggio di errore
                        ricprotpatcqc.Focus()
                        Exit Sub
                    End If
                End If
            End If

            If CQCPAT2.Checked Then
                ' Same licence-number rule as elsewhere: blank and short values get separate
                ' messages, and nine or more trimmed characters pass.
                If ricpatentepatcqc.Text.Trim = "" Then
                    MsgBox("Digitare il 'Numero Patente' dell'utente di cui ricercare il rinnovo.", MsgBoxStyle.OkOnly)
                    ricpatentepatcqc.Focus()
                    Exit Sub
                ElseIf ricpatentepatcqc.Text.Trim.Length < 9 Then
                    MsgBox("Il 'Numero Patente' digitato non è valido.", MsgBoxStyle.OkOnly)
                    ricpatentepatcqc.Focus()
                    Exit Sub
                End If
            End If

            If CQCPAT3.Checked Then
                If cognocqc.Text.Trim = "" Then
                    MsgBox("Digitare il 'Cognome' dell'utente di cui ricercare la richiesta.", MsgBoxStyle.OkOnly)
                    cognocqc.Focus()
                    Exit Sub
                End If
            End If

            If CQCPAT4.Checked Then
                If ricstatorichpatcqc.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorichpatcqc.Focus()
                    Exit Sub
                End If
                ' Only the start date has to be a valid date in this group; the end date may be
                ' left as the empty mask.
                If Not IsDate(dalpatcqc.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    dalpatcqc.Focus()
                    Exit Sub
                End If


                ' The order comparison runs only when neither field shows the empty mask text, so
                ' leaving the end date blank skips it. And evaluates both sides, but both are
                ' plain string comparisons, so that does no harm.
                If dalpatcqc.MyDate.Text <> "  /  /    " And alpatcqc.MyDate.Text <> "  /  /    " Then
                    If CDate(dalpatcqc.MyDate.Text) > CDate(alpatcqc.MyDate.Text) Then
                        MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                        dalpatcqc.Focus()
                        Exit Sub
                    End If
                End If
                ' AndAlso makes CDate run only when the end date is not the empty mask, so a blank
                ' end date passes this test.
                If alpatcqc.MyDate.Text <> "  /  /    " AndAlso CDate(alpatcqc.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca, non deve essere superiore alla data odierna.", MsgBoxStyle.OkOnly)
                    alpatcqc.Focus()
                    Exit Sub
                End If

            End If

        End If

        If TIPOISCR.SelectedIndex = 5 Then

            If CQCCARD1.Checked Then
                If ricprotcqccard.Text.Trim = "" Then
                    MsgBox("Digitare il 'Protocollo' della richiesta da ricercare.", MsgBoxStyle.OkOnly)
                    ricprotcqccard.Focus()
                    Exit Sub
                Else
                    ' Same "74" pattern as the qualification-licence group, e.g. "74AB123456"
                    ' passes.
                    Dim regprot As Regex = New Regex("74[A-Z]{2}[0-9]{6}")
                    'Se il protocollo inserito NON supera il test della regular expression:
                    If (regprot.IsMatch(ricprotcqccard.Text) = False) Then
                        MsgBox("Il protocollo digitato non è valido. Il formato accettato è : '74XX123456'.", MsgBoxStyle.OkOnly) 'Messaggio di errore
                        ricprotcqccard.Focus()
                        Exit Sub
                    End If
                End If
            End If

            If CQCCARD2.Checked Then
                If ricpatentecqccard.Text.Trim = "" Then
                    MsgBox("Digitare il 'Numero Patente' dell'utente di cui ricercare il rinnovo.", MsgBoxStyle.OkOnly)
                    ricpatentecqccard.Focus()
                    Exit Sub
                ElseIf ricpatentecqccard.Text.Trim.Length < 9 Then
                    MsgBox("Il 'Numero Patente' digitato non è valido.", MsgBoxStyle.OkOnly)
                    ricpatentecqccard.Focus()
                    Exit Sub
                End If
            End If

            If CQCCARD3.Checked Then
                If cognocqccard.Text.Trim = "" Then
                    MsgBox("Digitare il 'Cognome' dell'utente di cui ricercare la richiesta.", MsgBoxStyle.OkOnly)
                    cognocqccard.Focus()
                    Exit Sub
                End If
            End If

            ' As in the qualification-licence group, the state and a valid start date are
            ' required, and the end date may stay blank.
            If CQCCARD4.Checked Then
                If ricstatorichcqccard.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorichcqccard.Focus()
                    Exit Sub
                End If
                If Not IsDate(dalpatcqccard.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    dalpatcqccard.Focus()
                    Exit Sub
                End If


                ' The order comparison is skipped when either date shows the empty mask text.
                If dalpatcqccard.MyDate.Text <> "  /  /    " And alpatcqccard.MyDate.Text <> "  /  /    " Then
                    If CDate(dalpatcqccard.MyDate.Text) > CDate(alpatcqccard.MyDate.Text) Then
                        MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                        dalpatcqccard.Focus()
                        Exit Sub
                    End If
                End If

            End If

        End If

        If TIPOISCR.SelectedIndex = 6 Then

            If CM1.Checked Then
                ' Unlike the other groups, the medical-certificate request ID is compared with the
                ' empty string as typed, not after trimming.
                If ricidrichiesta.Text = "" Then
                    MsgBox("Digitare l'ID RICHIESTA' del certificato medico da ricercare.", MsgBoxStyle.OkOnly)
                    ricidrichiesta.Focus()
                    Exit Sub
                End If
            End If

            ' Here the state and the date range are separate options, so a state can be searched
            ' without dates and dates without a state.
            If cm2.Checked Then
                If ricstatorichCM.SelectedIndex = 0 Then
                    MsgBox("Selezionare lo 'Stato della Richiesta' da ricercare.", MsgBoxStyle.OkOnly)
                    ricstatorichCM.Focus()
                    Exit Sub
                End If
            End If

            If cm3.Checked Then
                ' The date rules match the renewal group: both dates valid, start not after end,
                ' end not after now, span at most 30 days.
                If Not IsDate(dalCM.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' da cui iniziare la ricerca.", MsgBoxStyle.OkOnly)
                    dalCM.Focus()
                    Exit Sub
                End If
                If Not IsDate(alCM.MyDate.Text) Then
                    MsgBox("Digitare la 'Data' di fine ricerca.", MsgBoxStyle.OkOnly)
                    alCM.Focus()
                    Exit Sub
                End If
                If CDate(dalCM.MyDate.Text) > CDate(alCM.MyDate.Text) Then
                    MsgBox("La 'Data' di inizio ricerca è successiva alla 'Data' di fine. Correggere.", MsgBoxStyle.OkOnly)
                    dalCM.Focus()
                    Exit Sub
                End If
                If CDate(alCM.MyDate.Text) > Now Then
                    MsgBox("La 'Data' di fine ricerca deve essere inferiore o uguale alla data odierna.", MsgBoxStyle.OkOnly)
                    alCM.Focus()
                    Exit Sub
                End If
                ' Same 30-day limit as the renewal group, e.g. a start on the 1st allows an end up
                ' to the 31st.
                If DateAdd("d", 30, CDate(dalCM.MyDate.Text)) < CDate(alCM.MyDate.Text) Then
                    MsgBox("L'intervallo tra le 'Date' non deve esere superiore ad 31 giorni.", MsgBoxStyle.OkOnly)
                    dalCM.Focus()
                    Exit Sub
                End If
            End If

        End If

        ' Assigned only after every check has passed, so this happens only on clicks that go on to
        ' search.
        chiamante = Me

        msgattesa.Text = "Attendere, Ricerca Richieste in corso ...."

        ' Old rows and the outcome panel are cleared before any branch runs, so they always
        ' reflect only this click. An index outside 1–6 runs no branch below and leaves the grid
        ' empty.
        eleRicerca.Rows.Clear()
        esitooperazione.Visible = False

        lRisultatiTOT.Text = "RISULTATI DELL RICERCA"

        'ESAMI
        If TIPOISCR.SelectedIndex = 1 Then

            ' Each branch first sets which grid columns show and how wide the name columns are for
            ' its request type, then calls its search routine. The exams layout shows date, state,
            ' photo and signature columns at the widest name widths.
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 200
            eleRicerca.Columns("elenome").Width = 200
            eleRicerca.Columns("eledata").Visible = True
            eleRicerca.Columns("elestato").Visible = True
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = False
            eleRicerca.Columns("elestatodata").Visible = False
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = False
            eleRicerca.Columns("eleidrichiesta").Visible = False

            ' The waiting panel is shown just before the search call and hidden just after. The
            ' outcome panel is made visible only when the call leaves at least one row in the
            ' grid.
            attesa.Visible = True

            ricEsame()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        'PATENTI DUPLICAZIONE
        ElseIf TIPOISCR.SelectedIndex = 2 Then

            ' The duplication layout narrows the name columns and shows the reason, state-date and
            ' anomaly columns instead of the date and state columns.
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 130
            eleRicerca.Columns("elenome").Width = 130
            eleRicerca.Columns("eledata").Visible = False
            eleRicerca.Columns("elestato").Visible = False
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = True
            eleRicerca.Columns("elestatodata").Visible = True
            eleRicerca.Columns("eleanomalia").Visible = True
            eleRicerca.Columns("elepagam").Visible = False
            eleRicerca.Columns("eleidrichiesta").Visible = False

            attesa.Visible = True

            ricDupl()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        'PATENTI RINNOVO
        ElseIf TIPOISCR.SelectedIndex = 3 Then

            ' The renewal layout shows date, state and the payment column, and hides photo,
            ' signature and the duplication-specific columns.
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 190
            eleRicerca.Columns("elenome").Width = 180
            eleRicerca.Columns("eledata").Visible = True
            eleRicerca.Columns("elestato").Visible = True
            eleRicerca.Columns("elefoto").Visible = False
            eleRicerca.Columns("elefirma").Visible = False
            eleRicerca.Columns("elemotivo").Visible = False
            eleRicerca.Columns("elestatodata").Visible = False
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = True
            eleRicerca.Columns("eleidrichiesta").Visible = False

            attesa.Visible = True

            ricRinn()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        'PATENTI QUALIFICA PATENTE
        ElseIf TIPOISCR.SelectedIndex = 4 Then

            ' Both qualification branches use this same layout and are the only ones that show the
            ' qualification-type column; they differ only in the search routine they call.
            eleRicerca.Columns("eletipcqc").Visible = True
            eleRicerca.Columns("elecognome").Width = 130
            eleRicerca.Columns("elenome").Width = 130
            eleRicerca.Columns("eledata").Visible = False
            eleRicerca.Columns("elestato").Visible = False
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = True
            eleRicerca.Columns("elestatodata").Visible = True
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = False
            eleRicerca.Columns("eleidrichiesta").Visible = False

            attesa.Visible = True

            ricPatcqc()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        'PATENTI QUALIFICA CARD
        ElseIf TIPOISCR.SelectedIndex = 5 Then

            ' Identical column setup to the qualification-licence branch; only the search routine
            ' called below differs.
            eleRicerca.Columns("eletipcqc").Visible = True
            eleRicerca.Columns("elecognome").Width = 130
            eleRicerca.Columns("elenome").Width = 130
            eleRicerca.Columns("eledata").Visible = False
            eleRicerca.Columns("elestato").Visible = False
            eleRicerca.Columns("elefoto").Visible = True
            eleRicerca.Columns("elefirma").Visible = True
            eleRicerca.Columns("elemotivo").Visible = True
            eleRicerca.Columns("elestatodata").Visible = True
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = False
            eleRicerca.Columns("eleidrichiesta").Visible = False

            attesa.Visible = True

            ricPatcqcCARD()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        'CERTIFICATI MEDICI
        ElseIf TIPOISCR.SelectedIndex = 6 Then

            ' The medical-certificate layout is the only one that shows the request-ID column, and
            ' it hides photo, signature and payment.
            eleRicerca.Columns("eletipcqc").Visible = False
            eleRicerca.Columns("elecognome").Width = 200
            eleRicerca.Columns("elenome").Width = 200
            eleRicerca.Columns("eledata").Visible = True
            eleRicerca.Columns("elestato").Visible = True
            eleRicerca.Columns("eleidrichiesta").Visible = True
            eleRicerca.Columns("elefoto").Visible = False
            eleRicerca.Columns("elefirma").Visible = False
            eleRicerca.Columns("elemotivo").Visible = False
            eleRicerca.Columns("elestatodata").Visible = False
            eleRicerca.Columns("eleanomalia").Visible = False
            eleRicerca.Columns("elepagam").Visible = False

            attesa.Visible = True

            ricCM()

            If eleRicerca.RowCount > 0 Then
                esitooperazione.Visible = True
            End If

            attesa.Visible = False

        End If

    End Sub

End Class
