' Prints one page of a driving-licence renewal medical findings form for a page event raised by a
' PrintDocument. It draws onto the page's Graphics at fixed coordinates: a boxed header, tick
' boxes, SI/NO answer columns, blank lines for handwriting and a signature line. Only four values
' come from the calling form, read through late binding on `formcall`: the protocol text, the
' selected operator code and the two licence-category texts. Everything else is static text. The
' function frees its fonts and pen, marks the page as the last one and hands back the same event
' arguments.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports GarbeTo.Enumerations

Partial Module Mostampe


    ''' <summary>
    ''' `formcall` is typed Object, so `protrinn`, `codautos`, `AbiPoss` and `AbiPossR` are resolved
    ''' at run time; any form passed in must expose controls with these names and a `Text`,
    ''' `SelectedIndex` or `SelectedItem` member.
    ''' </summary>
    Public Function anamnesticorinnovo2(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal formcall As Object) As System.Drawing.Printing.PrintPageEventArgs

        ' Every failing statement below is skipped and execution goes on with the next one. A form
        ' without `codautos`, for example, still prints the rest of the page without the operator
        ' code, and the disposal block at the end is still reached.
        On Error Resume Next


        ' All coordinates below are in the page's default units for printing (hundredths of an
        ' inch), so the 735-wide header box spans about 7.35 inches.
        Dim font1 As New Font("Times New Roman", 9, FontStyle.Regular)
        Dim redFont As New Font("Times New Roman", 8, FontStyle.Regular)
        Dim font2 As New Font("Times New Roman", 7, FontStyle.Regular)
        Dim bold As New Font("Times New Roman", 9.0, FontStyle.Bold)
        Dim H1 As New Font("Times New Roman", 15.0, FontStyle.Bold)
        Dim normal15 As New Font("Times New Roman", 15.0, FontStyle.Regular)
        Dim bold15 As New Font("Times New Roman", 15.0, FontStyle.Underline Or FontStyle.Bold)
        Dim bold10 As New Font("Times New Roman", 10.0, FontStyle.Bold)
        Dim normal10 As New Font("Times New Roman", 10.0, FontStyle.Bold)
        Dim bold11 As New Font("Times New Roman", 11.0, FontStyle.Bold)
        Dim normal7 As New Font("Times New Roman", 10.0, FontStyle.Regular)

        Dim normal13 As New Font("Times New Roman", 13.0, FontStyle.Regular)

        ' This one thin pen outlines the header box and every tick box, so changing its width
        ' changes all of them together.
        Dim GreenPen As New Pen(Color.Black, 0.5)

        Dim myrectangle1 As Rectangle

        ' The header box runs from y 30 to 60, and the header labels at y 35 sit inside it. The
        ' protocol value starts at x 140, just after the "Protocollo" label.
        myrectangle1 = New Rectangle(40, 30, 735, 30)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("Protocollo", normal15, Brushes.Black, 40, 35)
        e.Graphics.DrawString(formcall.protrinn.Text, H1, Brushes.Black, 140, 35)
        e.Graphics.DrawString("Cod. Operatore", normal15, Brushes.Black, 570, 35)
        ' The index must be above zero, so both "no selection" (-1) and the first list entry (0)
        ' leave the operator code blank. Only an entry at index 1 or higher is printed, at x 720
        ' near the box's right edge at 775.
        If formcall.codautos.SelectedIndex > 0 Then

            e.Graphics.DrawString(formcall.codautos.SelectedItem, H1, Brushes.Black, 720, 35)
        End If

        e.Graphics.DrawString("Vista tutta la sotto elencata documentazione, prodotta e acquisita agli atti", bold11, Brushes.Black, 35, 70)

        ' Each tick box is 15x15 at x 40 and ends at x 55. Its label starts at x 60, and the rows
        ' are spaced 25 units apart (105, 130, 155...).
        myrectangle1 = New Rectangle(40, 105, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("dichiarazione anamnestica sottoscritta dall'interessato/a", font1, Brushes.Black, 60, 105)

        myrectangle1 = New Rectangle(40, 130, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        ' The underscore runs are blanks for handwriting; nothing from the form fills them.
        e.Graphics.DrawString("attestazione del medico di fiducia Dr. ____________________________________________________ rilasciata il ______________", font1, Brushes.Black, 60, 130)
        myrectangle1 = New Rectangle(40, 155, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("certificazione rilasciata da ____________________________________________________________________ il _______________", font1, Brushes.Black, 60, 155)
        ' This is a second line of the certificate at y 155, drawn without its own box, so the
        ' next box moves down to y 195.
        e.Graphics.DrawString("attestante l'assenza di condizioni di abuso di sostanze alcoliche e il non uso di sostanze stupefacenti o psicotrope", font1, Brushes.Black, 60, 170)
        myrectangle1 = New Rectangle(40, 195, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("valutazione specialistica   _________________________________________________________________________________", font1, Brushes.Black, 60, 195)
        myrectangle1 = New Rectangle(40, 220, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("certificazione del costruttore attestante le caratteristiche tecniche e l'efficienza delle protesi acustiche utilizzate dall'interessato/a", font1, Brushes.Black, 60, 220)

        e.Graphics.DrawString("Verificato che l'interessato/a :", font1, Brushes.Black, 35, 250)

        e.Graphics.DrawString("- Presenta obiettività clinica di malattie fisiche o psichiche in tto, e/o anomalie della conformazione o dello sviluppo somatico o", font1, Brushes.Black, 35, 275)
        e.Graphics.DrawString("deficienze organiche o minorazioni anatomatiche o funzionali che possano comunque pregiudicare la sicurezza della guida di", font1, Brushes.Black, 45, 290)
        e.Graphics.DrawString("veicoli ai quali la patente abilita", font1, Brushes.Black, 45, 305)
        ' All SI/NO answers share the column at x 710. They are drawn in the larger 13-point font
        ' and placed a few units lower than the first line of their question (280 against 275) so
        ' they line up with the question text.
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 280)

        e.Graphics.DrawString("- Presenta obiettività clinica negativa e precedenti anamnestici che facciano sospettare malattie pregresse degli occhi richiedenti", font1, Brushes.Black, 35, 330)
        e.Graphics.DrawString("accertamenti strumentali del campo visivo", font1, Brushes.Black, 45, 345)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 340)

        e.Graphics.DrawString("- Presenta, ai test clinici di screening, alterazioni richiedenti approfondimenti diagnostici specialistici", font1, Brushes.Black, 35, 365)
        e.Graphics.DrawString("della sensibilità al contrasto", font1, Brushes.Black, 45, 390)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 390)
        e.Graphics.DrawString("della sensibilità all'abbagliamento", font1, Brushes.Black, 45, 410)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 410)
        e.Graphics.DrawString("dei tempi di recupero dopo l'abbagliamento", font1, Brushes.Black, 45, 430)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 430)
        e.Graphics.DrawString("della visione crepuscolare", font1, Brushes.Black, 45, 450)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 450)

        ' The run of spaces leaves room for "NATURALE / CORRETTA", which the next line overlays in
        ' bold at x 154. If either font or this text changes, the overlay will no longer fall in
        ' the gap.
        e.Graphics.DrawString("- Possiede acuità visiva                                                         in visione :", font1, Brushes.Black, 35, 475)
        e.Graphics.DrawString("NATURALE / CORRETTA", bold, Brushes.Black, 154, 475)
        myrectangle1 = New Rectangle(40, 500, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("binoculare di _______/decimi all'occhio destro e di _______/decimi all'occhio sinistro", font1, Brushes.Black, 60, 500)
        myrectangle1 = New Rectangle(40, 530, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("monoculare", font1, Brushes.Black, 60, 530)
        ' The bold alternatives on these rows are placed at hand-picked x positions right after
        ' the regular text. For example, "posseduta per un periodo" starts at 328 and its bold
        ' choice at 480.
        e.Graphics.DrawString("ANATOMICA/FUNZIONALE,", bold, Brushes.Black, 135, 530)
        e.Graphics.DrawString("posseduta per un periodo ", font1, Brushes.Black, 328, 530)
        e.Graphics.DrawString("SUFFICIENTE/NON SUFFICIENTE,", bold, Brushes.Black, 480, 530)
        e.Graphics.DrawString("per consentire l'adattamento di _______/decimi dell'occhio", font1, Brushes.Black, 60, 550)
        e.Graphics.DrawString("DESTRO/SINISTRO", bold, Brushes.Black, 360, 550)

        e.Graphics.DrawString("- Percepisce la voce di conversazione a m _____ a destra e a m _____ a sinistra", font1, Brushes.Black, 35, 575)
        e.Graphics.DrawString("SENZA/CON,", bold, Brushes.Black, 440, 575)
        e.Graphics.DrawString("protesi acustica ", font1, Brushes.Black, 525, 575)
        e.Graphics.DrawString("MONOAURALE/BIAURALE", bold, Brushes.Black, 610, 575)

        e.Graphics.DrawString("- Possiede in relazione alla specifica categoria di patente, tempi di reazione a stimoli semplici e complessi, luminosi e acustici", font1, Brushes.Black, 35, 600)
        e.Graphics.DrawString("sufficientemente rapidi e regolari", font1, Brushes.Black, 45, 615)
        e.Graphics.DrawString("SI    NO", normal13, Brushes.Black, 710, 615)

        e.Graphics.DrawString("Si giudica lo stesso/a ", font1, Brushes.Black, 35, 640)
        e.Graphics.DrawString("IDONEO / NON IDONEO", bold, Brushes.Black, 155, 640)
        e.Graphics.DrawString("per la patente con abilitazioni  _________________________________", font1, Brushes.Black, 320, 640)
        ' The categories are drawn over the underscore line that starts at x 320. They begin at x
        ' 480 in 10-point bold, 2 units higher (638) to sit on the same baseline as the 9-point
        ' label.
        e.Graphics.DrawString(formcall.AbiPoss.Text, bold10, Brushes.Black, 480, 638)
        e.Graphics.DrawString("con le seguenti indicazioni :", font1, Brushes.Black, 35, 660)
        ' Also starts at x 480, at the height of the abilitazioni label row (640): AbiPossR holds the
        ' same categories on the forms that have it, not the indicazioni of the row at 660.
        e.Graphics.DrawString(formcall.AbiPossR.Text, bold, Brushes.Black, 480, 640)

        myrectangle1 = New Rectangle(40, 680, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("NESSUNA PRESCRIZIONE", font1, Brushes.Black, 60, 680)
        myrectangle1 = New Rectangle(40, 720, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        ' The code list is too long for one line, so it continues on the next line at y 735,
        ' indented to x 240.
        e.Graphics.DrawString("OBBLIGO LENTI cod. ________ (0101 obbligo occhiali; 0102 obbligo lenti a contatto; 0103 obbligo lente protettiva;", font1, Brushes.Black, 60, 720)
        e.Graphics.DrawString("0104 obbligo lente opaca; 0105 obbligo copri occhio; 0106 obbligo occhiali o lenti a contatto)", font1, Brushes.Black, 240, 735)
        myrectangle1 = New Rectangle(40, 760, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("OBBLIGO PROTESI ACUSTICA", font1, Brushes.Black, 60, 760)
        e.Graphics.DrawString("MONOAURALE/BIAURALE", bold, Brushes.Black, 250, 760)
        e.Graphics.DrawString("cod. ______ (0201 obbligo protesi acustica monoaurale;", font1, Brushes.Black, 445, 760)
        e.Graphics.DrawString("0202 obbligo protesi acustica biaurale)", font1, Brushes.Black, 445, 775)

        myrectangle1 = New Rectangle(40, 800, 15, 15)
        e.Graphics.DrawRectangle(GreenPen, myrectangle1)
        e.Graphics.DrawString("VALIDITA' PATENTE LIMITATA  (su parere del diabetologo) AD ANNI _________", font1, Brushes.Black, 60, 800)

        e.Graphics.DrawString("Annotazioni _____________________________________________________________________________________________________", font1, Brushes.Black, 35, 835)
        e.Graphics.DrawString("_______________________________________________________________________________________________________________________", font1, Brushes.Black, 35, 860)

        e.Graphics.DrawString("Data ____________________ ", bold10, Brushes.Black, 35, 920)

        e.Graphics.DrawString("FIRMA DEL MEDICO", bold10, Brushes.Black, 550, 920)

        ' The signature line runs from x 500 to 730 at y 1000, well below the "FIRMA DEL MEDICO"
        ' label at 920, leaving space for a handwritten signature.
        e.Graphics.DrawLine(Pens.Black, 500, 1000, 730, 1000)

        ' Fonts and pens hold GDI resources, so every object created above is disposed here before
        ' the function returns.
        font1.Dispose() : redFont.Dispose() : font2.Dispose() : bold.Dispose()
        H1.Dispose() : normal15.Dispose() : bold15.Dispose() : bold10.Dispose()
        normal10.Dispose() : bold11.Dispose() : normal7.Dispose() : normal13.Dispose()
        GreenPen.Dispose()

        ' Setting this to False ends the print job after this page, so the form is always a single
        ' page.
        e.HasMorePages = False

        ' The same event-argument object received is returned, so the caller sees the
        ' `HasMorePages` value set just above.
        Return e

    End Function


End Module
