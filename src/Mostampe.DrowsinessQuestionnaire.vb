' Prints a fixed one-page daytime-sleepiness questionnaire for drivers with suspected sleep
' apnoea. The page is drawn straight onto the print event's graphics surface at hard-coded
' coordinates. The only variable data are the subject's sex and name, read from the calling form.
' Every question carries a printed SI/NO pair, and there are three blank tick boxes for the risk
' outcome, so the answers are marked by hand on paper rather than taken from the form.
Imports GarbeTo.DBUtil
Imports GarbeTo.Utilities
Imports System.Web
Imports System.Web.HttpUtility
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports MySql.Data.MySqlClient
Imports HtmlAgilityPack

Partial Module Mostampe
    ''' <summary>
    ''' Draws the page onto e.Graphics and returns the same e. The changes, including HasMorePages,
    ''' are made on the caller's object in place. formcall is typed Object, so its SESSO, cog and
    ''' Nom members are resolved at run time. The form passed in must expose a selectable SESSO and
    ''' text-bearing cog and Nom controls.
    ''' </summary>
    Function sonnolenza(ByVal e As System.Drawing.Printing.PrintPageEventArgs, formcall As Object) As System.Drawing.Printing.PrintPageEventArgs
        ' Any runtime error jumps to the next statement. A missing or failing member on formcall
        ' therefore leaves only that string undrawn. The rest of the page, and the Dispose calls
        ' at the end, still run.
        On Error Resume Next
        ' Every font and the pen are created fresh on each call and disposed just before
        ' returning, so nothing is shared between pages or calls. Corpo_3 is 7 point and is used
        ' for the rotated footer tag and the small-print notes.
        Dim Corpo_3 As New Font("Times New Roman", 7)
        Dim Corpo_8 As New Font("Times New Roman", 8)
        Dim Corpo_9 As New Font("Times New Roman", 9)
        Dim Corpo_9b As New Font("Times New Roman", 9, FontStyle.Bold)
        Dim fontName As String = "Times New Roman"
        Dim f15b As New Font(fontName, 15, FontStyle.Bold)
        Dim f15bu As New Font(fontName, 15, FontStyle.Bold Or FontStyle.Underline)
        Dim f10b As New Font(fontName, 10, FontStyle.Bold)
        Dim f10bu As New Font(fontName, 10, FontStyle.Bold Or FontStyle.Underline)
        Dim f10 As New Font(fontName, 10)
        Dim f13 As New Font(fontName, 13)
        Dim f12 As New Font(fontName, 12)
        Dim f11b As New Font(fontName, 11, FontStyle.Bold)
        Dim pen50 = New Pen(Color.Black, 0.5F)
        Dim Corpo_12b As New Font("Times New Roman", 12, FontStyle.Bold)
        ' Moves the origin and then rotates by 270 degrees, so the string runs upward along the
        ' left margin. Worked through: local point (7,7) rotates to (7,-7), and the translation
        ' then moves it to about (12,643) on the page. ResetTransform must follow, or every later
        ' coordinate would be rotated too.
        e.Graphics.TranslateTransform(5, 650)
        e.Graphics.RotateTransform(270)
        e.Graphics.DrawString("Ge.C.A. Future by WelteVo", Corpo_3, Brushes.Black, 7, 7)
        e.Graphics.ResetTransform()
        e.Graphics.DrawString("SONNOLENZA DIURNA - QUESTIONARIO PER SOGGETTI CON SOSPETTA 'OSAS'", f11b, Brushes.Black, 110, 10)
        e.Graphics.DrawString("In osservanza alle disposizioni del Decreto Dirigenziale del 03/02/2016 del Ministero della Salute, pubblicato sulla G.U. N° 41", f10, Brushes.Black, 30, 50)
        e.Graphics.DrawString("del 19/02/2016 che stabilisce gli indirizzi medico-legali da osservare per l'accertamento dell'idoneità alla guida dei soggetti", f10, Brushes.Black, 30, 70)
        e.Graphics.DrawString("affetti o sospettati di esserlo, da disturbi del sonno da apnee notturne, sulla base dei seguenti stati patologici e/o condizioni", f10, Brushes.Black, 30, 90)

        ' Compares against "DONNA" only. Any other selection, or no selection at all, prints the
        ' male title. In both branches the name starts at x = 93 (30 + 63), so either title must
        ' fit in 63 units.
        If formcall.SESSO.SelectedItem = "DONNA" Then
            e.Graphics.DrawString("della S.ra ", f10, Brushes.Black, 30, 110)
            e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, Corpo_12b, Brushes.Black, 30 + 63, 110)
        Else
            e.Graphics.DrawString("del Sig. ", f10, Brushes.Black, 30, 110)
            e.Graphics.DrawString(formcall.cog.Text & "  " & formcall.Nom.Text, Corpo_12b, Brushes.Black, 30 + 63, 110)
        End If

        ' The yes/no column sits at x = 350 for every question, so the answers line up vertically.
        ' Sub-items are indented to x = 60, and rows step by 25 units.
        e.Graphics.DrawString("1) russamento rumoroso e abituale (tutte le notti), persistente (da almeno sei mesi) 'intermittente' per la presenza di 'pause'", f10, Brushes.Black, 30, 140)
        e.Graphics.DrawString("respiratorie (apnee) e sonnolenza diurna. ", f10, Brushes.Black, 30, 155)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 160)
        e.Graphics.DrawString("2) soggetto di cui oltre al dato anamnestico del russamento, sia riscontrabile una delle seguenti condizioni: ", f10, Brushes.Black, 30, 195)
        e.Graphics.DrawString("obesità", f10, Brushes.Black, 60, 225)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 225)
        e.Graphics.DrawString("micrognatia e/o retrognatia", f10, Brushes.Black, 60, 250)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 250)
        e.Graphics.DrawString("collo grosso", f10, Brushes.Black, 60, 275)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 275)
        e.Graphics.DrawString("3) soggetto per il quale emerga russamento e la presenza di una o più delle seguenti patologie :", f10, Brushes.Black, 30, 310)
        e.Graphics.DrawString("ipertensione arteriosa farmaco resistente", f10, Brushes.Black, 60, 340)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 340)
        e.Graphics.DrawString("aritmie (FA)", f10, Brushes.Black, 60, 365)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 365)
        e.Graphics.DrawString("diabete mellito di tipo 2", f10, Brushes.Black, 60, 390)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 390)
        e.Graphics.DrawString("cardiopatia ischemica cronica", f10, Brushes.Black, 60, 415)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 415)
        e.Graphics.DrawString("eventi ischemici cerebrali", f10, Brushes.Black, 60, 440)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 440)
        e.Graphics.DrawString("broncopneumopatie", f10, Brushes.Black, 60, 465)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 465)
        ' The six follow-up questions run from y = 565 to y = 690 in steps of 25, using the same
        ' SI/NO column as the sections above.
        e.Graphics.DrawString("si procede ad approfondimento somministrando il seguente questionario :", f10, Brushes.Black, 30, 510)
        e.Graphics.DrawString("capita di appisolarsi frequentemente nelle seguenti situazioni ?", f10, Brushes.Black, 30, 540)
        e.Graphics.DrawString("1 - davanti alla televisione ", f10, Brushes.Black, 30, 565)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 565)
        e.Graphics.DrawString("2 - in treno o in autobus o in macchina se non guida ", f10, Brushes.Black, 30, 590)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 590)
        e.Graphics.DrawString("3 - leggendo il giornale", f10, Brushes.Black, 30, 615)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 615)
        e.Graphics.DrawString("4 - al cinema o ad una conferenza", f10, Brushes.Black, 30, 640)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 640)
        e.Graphics.DrawString("5 - conversando con qualcuno o durante i pasti ", f10, Brushes.Black, 30, 665)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 665)
        e.Graphics.DrawString("6 - alla guida, nelle brevi soste del traffico", f10, Brushes.Black, 30, 690)
        e.Graphics.DrawString("SI    NO", f12, Brushes.Black, 350, 690)

        ' The three outcome labels at y = 760, 785 and 810 match the three boxes drawn below. The
        ' boxes start at x = 35 and are 15 wide, so they end exactly where the labels begin at x =
        ' 50. The middle label uses the larger 13-point font.
        e.Graphics.DrawString("Dall'interpretazione del questionario, si individua il seguente profilo di rischio per la circolazione stradale :", f10, Brushes.Black, 30, 730)
        e.Graphics.DrawString("BASSO RISCHIO", f12, Brushes.Black, 50, 760)
        e.Graphics.DrawString("MEDIO RISCHIO - (si demanda la valutazione dell'idoneità alla guida alla C.M.L.     SI     NO  )", f13, Brushes.Black, 50, 785 - 0)
        e.Graphics.DrawString("ELEVATO RISCHIO", f12, Brushes.Black, 50, 810)

        ' One Rectangle variable is reused for all three boxes. Each assignment replaces the
        ' previous value before it is drawn.
        Dim rect4 As Rectangle
        rect4 = New Rectangle(35, 760, 15, 15)
        e.Graphics.DrawRectangle(pen50, rect4)

        rect4 = New Rectangle(35, 785, 15, 15)
        e.Graphics.DrawRectangle(pen50, rect4)

        rect4 = New Rectangle(35, 810, 15, 15)
        e.Graphics.DrawRectangle(pen50, rect4)

        e.Graphics.DrawString("DATA _____________________", f10b, Brushes.Black, 30, 870)
        e.Graphics.DrawString("FIRMA DELL'INTERESSATO", f10b, Brushes.Black, 50, 920)
        e.Graphics.DrawLine(Pens.Black, 30, 990, 260, 990)
        e.Graphics.DrawString("FIRMA DEL MEDICO", f10b, Brushes.Black, 550, 920)
        e.Graphics.DrawLine(Pens.Black, 500, 990, 730, 990)

        'note
        e.Graphics.DrawString("NOTE :", Corpo_3, Brushes.Black, 25, 1000)

        ' The explanatory notes use the 7-point font. Lines within a paragraph are 10 units apart
        ' and paragraphs are 13 apart, ending at y = 1114, which is the lowest drawing on the
        ' page.
        e.Graphics.DrawString("BASSO RISCHIO : rientrano in tale profilo i soggetti, russatori abituali, con sonnolenza assente o di lieve entità; nei confronti degli stessi il medico monocratico è in condizione di poter", Corpo_3, Brushes.Black, 25, 1015)
        e.Graphics.DrawString("procedere al rilascio della certificazione dell'idoneità alla guida.", Corpo_3, Brushes.Black, 25, 1025)

        e.Graphics.DrawString("MEDIO RISCHIO : sono inquadrabili in tale livello i soggetti con sonnolenza lieve che presentano una delle condizioni elencate ai punti 2 o 3. Per questi soggetti, il medico monocratico, ", Corpo_3, Brushes.Black, 25, 1038)
        e.Graphics.DrawString("potendo dubitare sulla sussistenza di adeguate condizioni di sicurezza alla guida, potrà demandare la valutazione dell'idoneità alla guida alla Commissione medico locale (CML), ai sensi ", Corpo_3, Brushes.Black, 25, 1048)
        e.Graphics.DrawString("del comma 4, lettera d) dell'art. 119 del Codice della Strada anche in relazione alla specifica patologia presentata.", Corpo_3, Brushes.Black, 25, 1058)

        e.Graphics.DrawString("ALTO RISCHIO : elevato rischio: i soggetti per i quali emerga una condizione di eccessiva sonnolenza diurna. In tali soggetti il giudizio sull'idoneità alla guida deve essere sospeso da ", Corpo_3, Brushes.Black, 25, 1071)
        e.Graphics.DrawString("parte del medico monocratico e rimesso alle valutazioni della CML.", Corpo_3, Brushes.Black, 25, 1081)

        e.Graphics.DrawString("Rientrano in un profilo di BASSO RISCHIO i soggetti con diagnosi di OSAS che possono documentare l'assenza di sonnolenza diurna con dichiarazione di uno specialista esperto ", Corpo_3, Brushes.Black, 25, 1094)
        e.Graphics.DrawString("in disturbi del sonno, appartenente a struttura pubblica, attestante l'efficacia della terapia prescritta e l'aderenza al trattamento. In caso di assenza di documentazione specialistica", Corpo_3, Brushes.Black, 25, 1104)
        e.Graphics.DrawString("il medico monocratico deve demandare la valutazione dell'idoneità alla guida alla CML.", Corpo_3, Brushes.Black, 25, 1114)

        ' The form is always a single page. Setting this false ends the print job after this call.
        e.HasMorePages = False
        ' These release every GDI object created at the top of the function. Any font or pen added
        ' to this function needs a matching Dispose here.
        Corpo_3.Dispose() : Corpo_8.Dispose() : Corpo_9.Dispose() : Corpo_9b.Dispose() : Corpo_12b.Dispose()
        f15b.Dispose() : f15bu.Dispose() : f10b.Dispose() : f10bu.Dispose() : f10.Dispose() : f13.Dispose() : f12.Dispose() : f11b.Dispose()
        pen50.Dispose()
        ' Returns the same event-args instance that was passed in, so a caller can chain on it.
        Return e
    End Function

End Module
