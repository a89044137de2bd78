Imports GarbeTo.My

''' <summary>The start, login, logout, highlights, renewal by protocol, configuration and licence check of the menu (frmmenu).</summary>
Public Class MenuTests

    ''' <summary>
    ''' The menu is the project's default frmmenu instance, so every test in the class drives the
    ''' same window, and whatever one test leaves enabled, visible or typed is still there for the
    ''' next; the constructor below resets the parts the tests touch.
    ''' </summary>
    Private ReadOnly menu As frmmenu = MyProject.Forms.frmmenu

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this setup runs before every
    ''' test: the menu is shown the first time, other windows are hidden and LoginAsOperator runs
    ''' again.
    ''' </summary>
    Public Sub New()
        If Not menu.Visible Then
            menu.Show()
            ' Shown (connection and login button) runs from the message queue.
            For i = 1 To 40
                ' Up to 40 passes of DoEvents plus a 50 ms sleep, about two seconds in all, let
                ' the queued Shown handler run on this thread; the loop stops early once btmLogin
                ' is enabled and otherwise just ends, and the Start test then checks that button.
                Application.DoEvents()
                If menu.btmLogin.Enabled Then Exit For
                Threading.Thread.Sleep(50)
            Next
        End If
        ' The menu as a user finds it: no other window over it, no panel left open.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot menu AndAlso Not x.Modal).ToList()
            ' Modal forms are left out by the filter, so only modeless windows other than the menu
            ' are hidden.
            f.Hide()
        Next
        ' A test that opens a panel or dialog can leave the menu or its base container disabled,
        ' and Button.PerformClick raises Click only when the button and all its parents are
        ' visible and enabled, so both are enabled again here.
        menu.Enabled = True
        menu.base.Enabled = True
        ' grouProtocollo is hidden again so that each test starts with it closed.
        menu.grouProtocollo.Visible = False
        ' Tests that need nobody connected set CoOper to 99999, the value the logout test expects
        ' together with NESSUN UTENTE CONNESSO.
        LoginAsOperator()
    End Sub

    <Fact>
    Public Sub Start_ReadsTheSettingsAndConnectsToTheArchive()
        ' 1001 is the serial ConfigIni_SavesTheConnectionSettings writes back at its end, so the
        ' two tests hold in either order.
        Assert.Equal("1001", menu.codseri.Text)
        Assert.True(menu.dAutoscuole.RowCount >= 1)
        ' Item(column, row): the first row of dAutoscuole must be school TO0001, the code the
        ' configuration and pagoPA tests also look up.
        Assert.Equal("TO0001", menu.dAutoscuole.Item("codaut", 0).Value)
        Assert.True(menu.btmLogin.Enabled)
        ' A lower bound rather than an exact count, so the check holds whatever the exact size of
        ' the province table.
        Assert.True(menu.Dprovince.RowCount > 100)
        ' Only the lengths of the two lists are compared, not their contents.
        Assert.Equal(menu.TIPOISCR.Items.Count, menu.tipoiscrsigle.Items.Count)
    End Sub

    <Fact>
    Public Sub Login_IsStoppedByTheLicenceServer()
        ' Starting from 99999 and a disabled module button, the assertions below can tell whether
        ' the refused login changed anything.
        GarbeTo.modulo.CoOper = 99999
        menu.BtmIscrizioni.Enabled = False
        Using w As New DialogWatcher
            ' The click runs inside the watcher's Using block, so the licence message it raises is
            ' recorded in w.Seen before the block ends.
            menu.btmLogin.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.Contains("Licenza non verificata"))
        End Using
        ' The refused login leaves OkNo false, the module disabled and CoOper unchanged.
        Assert.False(GarbeTo.modulo.OkNo)
        Assert.False(menu.BtmIscrizioni.Enabled)
        Assert.Equal(99999, GarbeTo.modulo.CoOper)
    End Sub

    <Fact>
    Public Sub LoginDialog_RightPinLogsInAndWrongPinIsRefused()
        GarbeTo.modulo.CoOper = 99999
        ' The login dialog is the default instance, shown modeless so its controls can be filled
        ' and clicked from the test thread.
        Dim dlg = MyProject.Forms.login
        dlg.Show()
        ' A wrong PIN first: CoOper must stay 99999 and labmsg must show the refusal.
        dlg.txtpin.Text = "9999"
        dlg.btmconf.PerformClick()
        Assert.Equal(99999, GarbeTo.modulo.CoOper)
        Assert.Equal("P.I.N. non valido.", dlg.labmsg.Text)
        ' The right PIN then sets operator 1 at livcooper 3 and writes AMMINISTRATORE in the
        ' menu's user label.
        dlg.txtpin.Text = "1234"
        dlg.btmconf.PerformClick()
        Assert.Equal(1, GarbeTo.modulo.CoOper)
        Assert.Equal(3, GarbeTo.modulo.livcooper)
        Assert.Equal("AMMINISTRATORE", menu.Lutente.Text)
        ' Nothing here deletes from logope, so the check asks for at least one connection row of
        ' operator 1 instead of an exact count.
        Assert.True(Sql("SELECT * FROM logope WHERE azione = 'CONNESSIONE A GE.C.A.' AND idoperatore = 1").Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub Logout_DisablesTheModulesAndWritesTheLog()
        ' The count is taken before the click so the last assertion checks exactly one new
        ' disconnection row, whatever earlier runs left in logope.
        Dim prima = Sql("SELECT * FROM logope WHERE azione = 'DISCONNESSIONE DA GE.C.A.'").Rows.Count
        ' Both are forced on because PerformClick ignores a hidden or disabled button, and the
        ' module button must start enabled for its disabling to show.
        menu.BtmIscrizioni.Enabled = True
        menu.btmLogout.Visible = True
        menu.btmLogout.PerformClick()
        ' After logout CoOper is back to 99999, the module is disabled and Lutente reads NESSUN
        ' UTENTE CONNESSO.
        Assert.Equal(99999, GarbeTo.modulo.CoOper)
        Assert.False(menu.BtmIscrizioni.Enabled)
        Assert.Equal("NESSUN UTENTE CONNESSO", menu.Lutente.Text)
        Assert.Equal(prima + 1, Sql("SELECT * FROM logope WHERE azione = 'DISCONNESSIONE DA GE.C.A.'").Rows.Count)
    End Sub

    <Fact>
    Public Sub Highlights_OpenTheDetailOrDeleteOneWhoseSourceIsGone()
        ' The two ids are deleted first so rows left by an earlier run don't appear twice in the
        ' grid.
        Sql("DELETE FROM evidenze WHERE idsorgente IN (990001, 990002)")
        ' Two highlights activated today: 990001 of type PATENTE and 990002 of type FATTURA.
        Sql("INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (990001, 'PATENTE', 'patente da ritirare', CURDATE()), (990002, 'FATTURA', 'fattura da incassare', CURDATE())")
        ' The grid shows only what was loaded, so the rows inserted by SQL appear only after
        ' caricaevidenze runs.
        GarbeTo.modulo.caricaevidenze()
        ' riga looks the row index up by eleidsorgente on every call, so it still finds the right
        ' row if the grid is reloaded after a double click.
        Dim riga = Function(id As Integer) menu.eleEvidenze.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("eleidsorgente").Value) = id).Index
        Using w As New DialogWatcher
            ' A double click on column 0 of the FATTURA row must open a window whose title starts
            ' with Dettaglio Evidenza.
            DoppioClic(menu.eleEvidenze, 0, riga(990002))
            Assert.Contains(w.Seen, Function(s) s.StartsWith("Dettaglio Evidenza"))
        End Using
        ' A double click on the PATENTE row is expected to delete its evidenze row and leave
        ' 990002 in place.
        DoppioClic(menu.eleEvidenze, 0, riga(990001))
        Assert.Equal(0, Sql("SELECT * FROM evidenze WHERE idsorgente = 990001").Rows.Count)
        Assert.Equal(1, Sql("SELECT * FROM evidenze WHERE idsorgente = 990002").Rows.Count)
    End Sub

    <Fact>
    Public Sub Highlight_OfAQuizSessionOpensTheSessionForItsOutcomes()
        ' A quiz session dated today at SEDE EVIDENZA; MAX(idseduta) then gives its id, which
        ' holds as long as nothing else inserts sessions meanwhile.
        Sql("INSERT INTO sedute (desame, fascia, sede, tipo) VALUES (CURDATE(), 'AM', 'SEDE EVIDENZA', 'T')")
        Dim id = CInt(Sql("SELECT MAX(idseduta) FROM sedute").Rows(0)(0))
        ' @p0 is bound to the session id, so the highlight's source is the session just created.
        Sql("INSERT INTO evidenze (idsorgente, tipologia, descrizione, dataattivazione) VALUES (@p0, 'ESAMIQUIZ', 'ARCHIVIARE ESITI ESAMI QUIZ', CURDATE())", id)
        GarbeTo.modulo.caricaevidenze()
        ' Both the source id and the type must match, since a highlight of another type could
        ' carry the same number.
        Dim riga = menu.eleEvidenze.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("eleidsorgente").Value) = id AndAlso r.Cells("eletipologia").Value.ToString = "ESAMIQUIZ").Index
        ' The detail window is created only after the current cell is set, and the assertion on
        ' sede expects it to act on this row.
        menu.eleEvidenze.CurrentCell = menu.eleEvidenze.Item(0, riga)
        Dim dett As New dettEvidenza(), sede = ""
        dett.Show()
        ' The handler takes only preTeoria windows: it copies the place from sedeesame, disposes
        ' the window and returns True; for any other window it returns False.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot preTeoria Then Return False
                                         sede = CType(d, preTeoria).sedeesame.Text
                                         d.Dispose()
                                         Return True
                                     End Function)
            ' Apri is clicked inside the watcher's block so the preTeoria window it opens is
            ' caught there.
            dett.btnApri.PerformClick()
        End Using
        dett.Dispose()
        ' The place read from preTeoria equals the one inserted, so the session opened is the one
        ' the highlight points to.
        Assert.Equal("SEDE EVIDENZA", sede)
    End Sub

    <Fact>
    Public Sub RenewalByProtocol_OpensTheRenewalOrSaysWhyNot()
        ' Any renewal left by an earlier run with protocol AAU1990001 is removed first, so exactly
        ' one matches below.
        Sql("DELETE FROM rinnovi WHERE marcaoperativa = 'AAU1990001'")
        Sql("INSERT INTO iscritti (cogn, nom) VALUES ('ROSSI', 'MARIO')")
        ' The enrolled person's key is read with MAX(cod_ana) right after the insert and bound as
        ' @p0 to link the renewal to it.
        Dim cod = CInt(Sql("SELECT MAX(cod_ana) FROM iscritti").Rows(0)(0))
        Sql("INSERT INTO rinnovi (iscritti_cod_ana, marcaoperativa) VALUES (@p0, 'AAU1990001')", cod)
        menu.btnAccRinn.Enabled = True
        ' btnAccRinn is enabled first because PerformClick ignores a disabled button.
        menu.btnAccRinn.PerformClick()
        Using w As New DialogWatcher
            ' Three protocols are tried: XX is refused as invalid, AAU1990009 is well formed but
            ' absent from the archive, AAU1990001 opens the renewal window.
            menu.propat.Text = "XX"
            menu.btmconf.PerformClick()
            menu.propat.Text = "AAU1990009"
            menu.btmconf.PerformClick()
            menu.propat.Text = "AAU1990001"
            menu.btmconf.PerformClick()
            ' Seen(0) and Seen(1) rely on order: the first two messages recorded come from the
            ' first two attempts.
            Assert.Contains("Il protocollo digitato non è valido", w.Seen(0))
            Assert.Contains("non è stato trovato in archivio", w.Seen(1))
            Assert.Contains(w.Seen, Function(s) s.StartsWith("Modifica Dati Iscrizione - Conferma di Validità"))
        End Using
    End Sub

    <Fact>
    Public Sub Config_SavesTheOperatorsAndAsksForANewLogin()
        ' the grid already holds two operators
        Sql("INSERT INTO operatori (nominativo, livello, codpin) VALUES ('ZQA PRIMO', 1, '5511')")
        ' aperti remembers each CONFIG window already handled; mostrati receives the count of the
        ' two test operators found on the third opening.
        Dim aperti As New List(Of Form), mostrati = 0
        ' scrivi moves to the given column of the grid's last row, the new row, and types into the
        ' editing control as a user would, instead of setting the cell's value.
        Dim scrivi = Sub(g As DataGridView, colonna As String, testo As String)
                         g.CurrentCell = g.Item(colonna, g.RowCount - 1)
                         g.BeginEdit(True)
                         g.EditingControl.Text = testo
                     End Sub
        menu.BtmConfig.Enabled = True
        ' The handler acts once per CONFIG window: the first two openings type a new operator and
        ' save, the third only counts the operators shown and goes back.
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is CONFIG Then Return False
                                         ' A window already in aperti is answered True without
                                         ' acting on it again.
                                         If aperti.Contains(d) Then Return True
                                         aperti.Add(d)
                                         Dim cfg = CType(d, CONFIG), g = cfg.gridOperatori
                                         If aperti.Count < 3 Then
                                             ' the new operator typed into the grid's last row, then Salva (after this tick, so that the
                                             ' watcher handles its message), and INDIETRO if it stays open; the first time his P.I.N. is too long
                                             scrivi(g, "nominativo", "SEGRETERIA")
                                             scrivi(g, "livello", "1")
                                             scrivi(g, "codpin", If(aperti.Count = 1, New String("5"c, 21), "5555"))
                                             cfg.BeginInvoke(New MethodInvoker(Sub()
                                                                                  cfg.btmconf.PerformClick()
                                                                                  If cfg.Visible Then cfg.btmback.PerformClick()
                                                                              End Sub))
                                         Else
                                             ' Rows named ZQA PRIMO or SEGRETERIA are counted; 2
                                             ' means both the inserted operator and the saved one
                                             ' are listed.
                                             mostrati = g.Rows.Cast(Of DataGridViewRow).Count(Function(r) {"ZQA PRIMO", "SEGRETERIA"}.Contains(r.Cells("nominativo").Value.ToString))
                                             cfg.btmback.PerformClick()
                                         End If
                                         Return True
                                     End Function)
            ' First opening: with the 21-character PIN saving fails, so exactly one message is
            ' recorded and no SEGRETERIA row exists.
            menu.BtmConfig.PerformClick()
            Assert.Contains("Errore durante il salvataggio delle impostazioni", w.Seen.Single())
            Assert.Empty(Sql("SELECT * FROM operatori WHERE nominativo = 'SEGRETERIA'").Rows)
            ' Second opening saves with PIN 5555; afterwards CoOper is back to 99999, as a new
            ' login is asked for.
            menu.BtmConfig.PerformClick()
            Assert.Equal(99999, GarbeTo.modulo.CoOper)
            ' BtmConfig is enabled again so the third click can open the window.
            menu.BtmConfig.Enabled = True
            menu.BtmConfig.PerformClick()
        End Using
        Assert.Equal(2, mostrati)
        Assert.Equal(1, Sql("SELECT * FROM operatori WHERE nominativo = 'SEGRETERIA'").Rows.Count)
        ' The menu's doperatori grid must list the new operator too.
        Assert.True(menu.doperatori.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells("nominativo").Value.ToString = "SEGRETERIA"))
        ' Both test operators are deleted and the menu's data reloaded, so later tests start from
        ' the operators they had before.
        Sql("DELETE FROM operatori WHERE nominativo IN ('SEGRETERIA', 'ZQA PRIMO')")
        GarbeTo.modulo.caricaautoscuole(menu)
    End Sub

    <Fact>
    Public Sub Config_SavesAnEditOfTheSchoolAndNoBlankOne()
        ' The number of schools is taken first to show below that the blank new row was not saved.
        Dim scuole = Sql("SELECT * FROM autoscuole").Rows.Count
        Dim volta = 0, mostrata = False
        menu.BtmConfig.Enabled = True
        Using w As New DialogWatcher(Function(d)
                                         If Not TypeOf d Is CONFIG Then Return False
                                         Dim g = CType(d, CONFIG).gridAutoscuole
                                         ' volta counts the openings: the first edits the school's
                                         ' tel, the second only enters the empty last row, the
                                         ' third checks the result.
                                         volta += 1
                                         If volta = 1 Then
                                             ' the school's tel typed in its cell, then Salva
                                             g.CurrentCell = g.Item("tel", 0)
                                             ' BeginEdit(True) selects the cell's whole text, so
                                             ' the value typed replaces the old tel.
                                             g.BeginEdit(True)
                                             g.EditingControl.Text = "011ZSF999"
                                         ElseIf volta = 2 Then
                                             ' opened again: a click into the grid's empty last row, then Salva
                                             g.CurrentCell = g.Item("tel", g.RowCount - 1)
                                         Else
                                             ' opened once more: the school shows, with its new tel
                                             mostrata = Not g.Rows(0).IsNewRow AndAlso g.Item("tel", 0).FormattedValue.ToString = "011ZSF999"
                                             CType(d, CONFIG).btmback.PerformClick()
                                             Return True
                                         End If
                                         ' The first two openings both end with Salva.
                                         CType(d, CONFIG).btmconf.PerformClick()
                                         Return True
                                     End Function)
            menu.BtmConfig.PerformClick()
            menu.BtmConfig.PerformClick()
            menu.BtmConfig.PerformClick()
        End Using
        Assert.True(mostrata)
        ' The new tel is saved for TO0001 and the number of schools is unchanged, so the empty row
        ' added nothing.
        Assert.Equal("011ZSF999", Sql("SELECT tel FROM autoscuole WHERE codaut = 'TO0001'").Rows(0)(0))
        Assert.Equal(scuole, Sql("SELECT * FROM autoscuole").Rows.Count)
        ' The tel is set back to 5550000 and the menu reloaded, so later runs find the school as
        ' before.
        Sql("UPDATE autoscuole SET tel = '5550000' WHERE codaut = 'TO0001'")
        GarbeTo.modulo.caricaautoscuole(menu)
    End Sub

    <Fact>
    Public Sub Config_AnEmptyCellOpenedInTheNewRowSavesNothing()
        ' Both counts are taken first so the assertions can show that no row was added to either
        ' table.
        Dim scuole = Sql("SELECT * FROM autoscuole").Rows.Count, operatori = Sql("SELECT * FROM operatori").Rows.Count
        Dim aperto = False
        menu.BtmConfig.Enabled = True
        Using w As New DialogWatcher(Function(d)
                                         ' aperto makes the handler act only on the first CONFIG
                                         ' window.
                                         If Not TypeOf d Is CONFIG OrElse aperto Then Return False
                                         aperto = True
                                         ' F2 in the blank last row of each grid, nothing typed, then Salva
                                         For Each g In {CType(d, CONFIG).gridAutoscuole, CType(d, CONFIG).gridOperatori}
                                             ' Column 1 of the last row, the grid's new row, is
                                             ' put in edit mode with nothing typed.
                                             g.CurrentCell = g.Item(1, g.RowCount - 1)
                                             g.BeginEdit(True)
                                         Next
                                         CType(d, CONFIG).btmconf.PerformClick()
                                         Return True
                                     End Function)
            menu.BtmConfig.PerformClick()
            ' Saving two empty new rows must not raise any message.
            Assert.Empty(w.Seen)
        End Using
        Assert.Equal(scuole, Sql("SELECT * FROM autoscuole").Rows.Count)
        Assert.Equal(operatori, Sql("SELECT * FROM operatori").Rows.Count)
    End Sub

    <Fact>
    Public Sub ConfigIni_SavesTheConnectionSettings()
        Dim dlg = MyProject.Forms.configini
        dlg.Show()
        ' The dialog must open with localhost in its server field.
        Assert.Equal("localhost", dlg.txtserver.Text)
        ' The serial changed to 1002 must reach both the menu's label and My.Settings.
        dlg.txtseriale.Text = "1002"
        dlg.btmconf.PerformClick()
        Assert.Equal("1002", menu.codseri.Text)
        Assert.Equal("1002", GarbeTo.My.Settings.codseri)
        ' The setting is put back to 1001 and saved, since saved settings outlive the run and the
        ' Start test expects 1001; the menu label is reset by hand.
        GarbeTo.My.Settings.codseri = "1001"
        GarbeTo.My.Settings.Save()
        menu.codseri.Text = "1001"
    End Sub

    <Fact>
    Public Sub LicenceCheck_GatedModulesRefuseAndUngatedOnesOpen()
        ' With OkNo false every gated module must refuse with exactly one message.
        GarbeTo.modulo.OkNo = False
        For Each b In {menu.BtmIscrizioni, menu.BtmGuide, menu.BtmContab, menu.BtmStrumenti}
            ' Each button is enabled first because PerformClick ignores a disabled one.
            b.Enabled = True
            Using w As New DialogWatcher
                b.PerformClick()
                ' Assert.Single fails unless exactly one entry is recorded; its text must end with
                ' the licence sentence, preceded by a bar.
                Assert.EndsWith("|I problemi relativi alla licenza non consentono di utilizzare l'applicazione.", Assert.Single(w.Seen))
            End Using
        Next
        ' btnRinnovab is not gated: with the same OkNo false it still opens the renewability
        ' check.
        menu.btnRinnovab.Enabled = True
        Using w As New DialogWatcher
            menu.btnRinnovab.PerformClick()
            Assert.Contains(w.Seen, Function(s) s.StartsWith("Verifica Rinnovabilita' Patente"))
        End Using
    End Sub

    <Fact>
    Public Sub SubMenus_OpenTheirParts()
        ' apre shows a submenu, clicks one of its buttons inside a watcher and expects a window
        ' whose title starts with the given text, then hides the submenu again.
        Dim apre = Sub(f As Form, b As Button, titolo As String)
                       Using w As New DialogWatcher
                           f.Show()
                           b.PerformClick()
                           Assert.Contains(w.Seen, Function(s) s.StartsWith(titolo))
                           f.Hide()
                       End Using
                   End Sub
        ' The expected titles are read from the target forms' Text, so a changed caption doesn't
        ' break the check.
        apre(MyProject.Forms.menuGuide, MyProject.Forms.menuGuide.btnAgenda, MyProject.Forms.newguide.Text)
        apre(MyProject.Forms.gestesame, MyProject.Forms.gestesame.btnTeoria, MyProject.Forms.preTeoria.Text)
        apre(MyProject.Forms.menuCorsi, MyProject.Forms.menuCorsi.btnCorsi, MyProject.Forms.GeCorsi.Text)
        apre(MyProject.Forms.menucontab, MyProject.Forms.menucontab.btnResocon, MyProject.Forms.resocon.Text)
    End Sub

    <Fact>
    Public Sub FiscalCode_IsComputedAndChecked()
        ' Worked case: Rossi Mario, male, born 1 January 1980 at H501, gives the full 16-character
        ' code.
        Assert.Equal("RSSMRA80A01H501U", GarbeTo.modulo.CalcCF("Rossi", "Mario", #1/1/1980#, "M", "H501"))
        ' Only the first 15 characters are compared, leaving out the final check character.
        Assert.Equal("BNCLRA85T52F205", GarbeTo.modulo.CalcCF("Bianchi", "Laura", #12/12/1985#, "F", "F205").Substring(0, 15))
        Assert.True(GarbeTo.modulo.ValidCF("RSSMRA80A01H501U"))
        ' The same code with its last character changed to A must be refused.
        Assert.False(GarbeTo.modulo.ValidCF("RSSMRA80A01H501A"))
        Assert.Equal("ventuno", GarbeTo.modulo.NumToLet(21))
        Assert.Equal("centoventitré", GarbeTo.modulo.NumToLet(123))
        ' Born 15 June 2000, on 14 June 2018 one day is still missing to the eighteenth birthday,
        ' so the age is 17.
        Assert.Equal(17, GarbeTo.modulo.CalcolaEtascad(#6/15/2000#, #6/14/2018#))
    End Sub

    <Fact>
    Public Sub RegisterPicker_BackGivesTheMenusBack()
        ' menucontab is shown so its btnAcconti can be clicked.
        Dim contab = MyProject.Forms.menucontab
        contab.Show()
        Dim usabile As Boolean
        ' When anagrafe opens, the handler records whether its back button can be clicked, then
        ' clicks it.
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot anagrafe Then Return False
                                         Dim b = CType(d, anagrafe).btmback
                                         usabile = b.Visible AndAlso b.Enabled
                                         b.PerformClick()
                                         Return True
                                     End Function)
            contab.btnAcconti.PerformClick()
        End Using
        Assert.True(usabile)
        ' After going back, both the accounting submenu and the menu must be enabled again.
        Assert.True(contab.Enabled AndAlso menu.Enabled)
        contab.Hide()
    End Sub

    <Fact>
    Public Sub Navigator_SummaryPanelClosesByItsButton()
        Dim esami = MyProject.Forms.gestesame
        esami.Show()
        ' passi stays Nothing until the navigator is first seen; it then collects four booleans
        ' joined by spaces.
        Dim passi As String = Nothing
        Using w As New DialogWatcher(Function(d)
                                         If TypeOf d IsNot NAVIGATOREnew Then Return False
                                         Dim n = CType(d, NAVIGATOREnew)
                                         ' Setting passi to an empty string at once keeps later
                                         ' calls for the same window from scheduling the steps
                                         ' twice.
                                         If passi Is Nothing Then
                                             passi = ""
                                             ' BeginInvoke runs the steps after the handler
                                             ' returns, once the navigator has finished opening.
                                             n.BeginInvoke(New MethodInvoker(Sub()
                                                                                 n.btnAutomatico.PerformClick()
                                                                                 n.btnRiepilogo.PerformClick()
                                                                                 ' The first two values: the summary panel is visible
                                                                                 ' and btnBack2 can be clicked.
                                                                                 passi = n.FrmRiepilogo.Visible & " " & (n.btnBack2.Visible AndAlso n.btnBack2.Enabled)
                                                                                 n.btnBack2.PerformClick()
                                                                                 ' After btnBack2 the panel must be hidden and base
                                                                                 ' enabled again, which gives True True False True.
                                                                                 passi &= " " & n.FrmRiepilogo.Visible & " " & n.base.Enabled
                                                                                 ' a form left disabled ends here, for the assertions to say so
                                                                                 n.Enabled = True
                                                                                 n.Close()
                                                                             End Sub))
                                         End If
                                         Return True
                                     End Function)
            esami.btnNavigatore.PerformClick()
        End Using
        Assert.Equal("True True False True", passi)
        ' Closing the navigator must leave gestesame enabled.
        Assert.True(esami.Enabled)
        esami.Hide()
    End Sub
End Class
