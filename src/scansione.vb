' Runs a scanning form that acquires an image through TWAIN, shows a proportionally reduced
' preview and lets the user position red selection rectangles over it. Load picks one of two
' layouts from the owner form's Name: a document-scanning layout for "gestPatA", otherwise a
' photo-and-signature layout whose rectangles depend on the owner's enrolment type. After a scan,
' ScansImage_Click records the preview size in proporw/proporh and the scale factor cofw. The
' mouse handlers then read DragRect, Adornments, MouseInRect and ActiveAdornment to decide between
' dragging and resizing. WndProc intercepts minimize and close from the system menu.
Imports System.IO


Partial Public Class scansione
    Inherits System.Windows.Forms.Form

    Friend WithEvents immagine As PictureBox
    Friend WithEvents ScansImage As Button
    Friend WithEvents foto As PictureBox
    Friend WithEvents originale As PictureBox
    Friend WithEvents SaveFoto As Button
    Friend WithEvents firma As PictureBox
    Friend WithEvents base As Panel
    Friend WithEvents RISDPI As ComboBox
    Friend WithEvents btnconf As Button
    Friend WithEvents btnfotoonline As Button
    Friend WithEvents AcqFile As Button
    Friend WithEvents ATTESA As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents RuotaSx As Button
    Friend WithEvents RuotaDX As Button
    Friend WithEvents lock As Button
    Friend WithEvents lockf As Button
    Friend WithEvents firmasi As Label
    Friend WithEvents fotosi As Label
    Friend WithEvents picDest As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents btnIncldx As Button
    Friend WithEvents btnInclsx As Button
    Friend WithEvents foto2 As PictureBox
    Friend WithEvents firma2 As PictureBox
    Friend WithEvents SaveFirma As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents QUALITA As ComboBox
    Friend WithEvents btnVerifFoto As Button
    Friend WithEvents FOTOcqc As PictureBox
    Friend WithEvents FotoCQC2 As PictureBox
    Private WithEvents lumFoto As TrackBar
    Private WithEvents contrFoto As TrackBar
    Private WithEvents GammaFoto As TrackBar
    Friend WithEvents btnLoadDati As Button
    Friend WithEvents Label18 As Label
    Public WithEvents codautos As ComboBox
    Friend WithEvents Label20 As Label
    Friend WithEvents btnScanDoc As Button
    Friend WithEvents btnStampaCompleto As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btmdelDoc As Button
    Friend WithEvents eleFile As DataGridView
    Friend WithEvents eleord As DataGridViewTextBoxColumn
    Friend WithEvents elenomfile As DataGridViewTextBoxColumn
    Friend WithEvents esitiIcao As ComboBox
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents pictNavig As PictureBox
    Friend WithEvents eleCodf As DataGridViewTextBoxColumn
    Friend WithEvents eleData As DataGridViewTextBoxColumn
    Friend WithEvents eleTipo As DataGridViewTextBoxColumn
    Friend WithEvents linkimage As DataGridViewTextBoxColumn

    Dim X As Integer
    Dim Y As Integer
    ''' <summary>
    ''' Set to True when the system menu closes the form, just before pending messages are pumped
    ''' and the form is disposed.
    ''' </summary>
    Dim arresta As Boolean
    Dim midratio As Double ' Variabile che conterrà il rapporto tra dimensione della Picturebox e la dimensione dell'immagine
    ' Variabili correlate all'inclinazione dell'immagine


    Dim inclinazione As Single
    ''' <summary>
    ''' Scale between picDest and the reduced preview, taken from picDest's longer side; e.g.
    ''' picDest 400x300 with a 200x150 preview gives 400 / 200 = 2.
    ''' </summary>
    Dim cofw As Double
    ''' <summary>
    ''' Width and height of the reduced preview bitmap, saved after each scan.
    ''' </summary>
    Dim proporw As Integer, proporh As Integer
    'Variabili per la selezione
    'Dichiaro lo Array che conterrà i mie rettangoli
    Dim DragRect(2) As myRect
    'Array che conterrà le coordinate x,y,w,h di quale parte va ridimensionato
    'di ogni rettangolo
    Dim Adornments(7) As RectangleF
    ' Eraser state (PanGomma / PanFirma): pen down, last point, colour and the bitmaps being erased.
    Dim drawOn As Boolean
    Dim prevX As Single, prevY As Single
    Dim drawColor As Color
    Dim bmpCorrente As Bitmap, bmpCorrente2 As Bitmap, bmpCorrentef As Bitmap, bmpCorrentef2 As Bitmap
    ' Outcome text and kind of the ICAO photo check (verificafoto2).
    Dim messag As String = ""
    Dim cosa As String = ""
    'Flag che specifica se il cursore del mouse si trova dentro uno dei rettangoli
    Dim MouseInRect As Boolean
    'Flag che specifica se stiamo draggando dentro uno dei rettangoli
    Dim RectDragging As Boolean
    'Flag che specifica se il mouse si sta spostando in una parte del rettangolo
    'che ne implica il ridimensionamento
    Dim RectResizing As Boolean
    'Variabile che segna l'adornment selezionato
    Dim ActiveAdornment As Integer
    ''' <summary>
    ''' Press position, stored in screen coordinates.
    ''' </summary>
    Dim MousePos As Point
    Dim MousePremuto As Boolean

    ''' <summary>
    ''' wParam values for minimize and close, compared after masking in WndProc.
    ''' </summary>
    Private Const SC_MINIMIZE As Int32 = &HF020
    Private Const SC_CLOSE As Int32 = &HF060
    Private Const WM_SYSCOMMAND As Int32 = &H112

    ''' <summary>
    ''' Both handled commands still reach MyBase.WndProc after the custom work; minimize hides every
    ''' open form whose Name differs from this one, so forms sharing this Name stay visible.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Win32 uses the low four bits of the SC_ value internally, so they are masked off
                ' before comparing.
                Dim wparam As Int32 = m.WParam.ToInt32 And &HFFF0

                Select Case wparam
                    Case SC_MINIMIZE
                        For Each form As Windows.Forms.Form In Windows.Forms.Application.OpenForms
                            If (form.Name <> Me.Name) Then
                                form.Visible = False
                            End If
                        Next
                        Exit Select
                    Case SC_CLOSE
                        ' Raising the flag before DoEvents lets handlers that run during the pump
                        ' see that the form is closing.
                        arresta = True
                        Windows.Forms.Application.DoEvents()
                        Me.Dispose()
                        Exit Select
                End Select
                Exit Select
            Case Else
        End Select
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Checks that TWAIN is present, scans to a temporary .bmp, loads it into originale and
    ''' picDest, resets the image adjustments, then builds the preview and cofw; any runtime error
    ''' jumps to Errori.
    ''' </summary>
    Private Sub ScansImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScansImage.Click
        On Error GoTo Errori
        ScansImage.Enabled = False

        Dim risp As Integer
        'controlla se Twain.dll è installato
        risp = EZTwain.IsAvailable
        If risp = 0 Then
            MsgBox("Impossibile procedere con la scansione. Non risulta installata la libreria Twain.dll")
            ScansImage.Enabled = True
            Exit Sub
        End If
        ATTESA.BringToFront()
        Label4.Text = "ATTENDERE LA FINE DELL'ACQUISIZIONE"
        ATTESA.Visible = True
        Dim nomefile As String
        Dim nomefile2 As String
        nomefile = CreateTemporaryFile("gec")
        ' For a name ending in a dot and a three-letter extension, such as "abc.tmp", both this
        ' and the later rewrite yield "abc.bmp", so the stale file deleted here is the one the
        ' scanner writes.
        nomefile2 = nomefile.Substring(0, nomefile.Length - 3) & "bmp"
        If FileExist(nomefile2) Then File.Delete(nomefile2)
        ' Lets the waiting panel paint before the acquisition call blocks.
        Windows.Forms.Application.DoEvents()
        nomefile = nomefile.Substring(0, Len(nomefile) - 4)
        nomefile = nomefile & ".bmp"
        risp = EZTwain.AcquireToFilename(Me.Handle, nomefile)
        ScansImage.Enabled = True
        ATTESA.Visible = False
        base.Enabled = True
        ' -1 is a user cancel and shows no message; any other nonzero code reports an error and
        ' leaves the previous images in place.
        If risp <> 0 Then
            Select Case risp
                Case -2
                    MsgBox("Impossibile accedere al file immagine appena creato.")
                Case -3
                    MsgBox("L'immagine creata non è valida o incompatibile.")
                Case -4
                    MsgBox("Impossibile effettuare la scrittura del file immagine.")
                Case -1
                    'è stato interrotto dall'utente
                Case Else
                    MsgBox("Errore di accesso allo scanner, codice  " & risp)
            End Select
            ScansImage.Enabled = True
            Exit Sub
        End If
        originale.Load(nomefile)
        picDest.Load(nomefile)
        ' Sliders go back to their neutral positions, so adjustments from an earlier scan are not
        ' carried over.
        GammaFoto.Value = 20
        lumFoto.Value = 0
        contrFoto.Value = 20
        mettidefault(1)
        ScansImage.Enabled = True
        Dim bmm As Drawing.Bitmap
        bmm = originale.Image
        ' fare riduzione proporzionale
        Dim ratioX = CDbl(immagine.Size.Width) / bmm.Width
        Dim ratioY = CDbl(immagine.Size.Height) / bmm.Height
        ' Use whichever multiplier is smaller
        Dim ratio = Math.Min(ratioX, ratioY)
        ' now we can get the new Size of bm

        Dim newSize = New Drawing.Size(CInt(bmm.Width * ratio), CInt(bmm.Height * ratio))
        Dim bm As Drawing.Bitmap = New Drawing.Bitmap(bmm, newSize)

        immagine.Image = bm
        proporw = bm.Width
        proporh = bm.Height
        ' Exactly one of the three branches assigns cofw, so it never keeps a stale value after a
        ' scan; the square case divides by the width.
        If picDest.Height > picDest.Width Then cofw = picDest.Height / proporh

        If picDest.Height < picDest.Width Then cofw = picDest.Width / proporw

        If picDest.Height = picDest.Width Then cofw = picDest.Height / proporw
        ' Tilt tracking restarts at zero for the new image.
        inclinazione = 0
        Exit Sub
' Hides the waiting panel and re-enables the button so a failed scan leaves the form usable.
Errori:
        ATTESA.Visible = False
        ScansImage.Enabled = True
        MsgBox("Errore durante l'avvio della scansione : " & vbLf & Err.Description.ToString)
    End Sub

    ''' <summary>
    ''' Under On Error Resume Next a failing statement, such as a missing owner or list entry, is
    ''' skipped and setup continues with the next line.
    ''' </summary>
    Private Sub scansione_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        pictNavig.Image = CaricaImmagine(posizione2 & "\img\caricamento.gif", False)

        formcallante = Me.Owner
        ' Document mode hides the photo, signature, rotation and check controls and shows the
        ' document scan button and file list instead.
        If formcallante.Name = "gestPatA" Then
            Me.Text = "Scansione Documenti"
            eleFile.Columns("elenomfile").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            eleFile.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
            AcqFile.Visible = False
            btnLoadDati.Visible = False
            btnfotoonline.Visible = False
            ScansImage.Visible = False

            Label1.Visible = False
            Label5.Visible = False
            btnIncldx.Visible = False
            btnInclsx.Visible = False
            RuotaDX.Visible = False
            RuotaSx.Visible = False
            btnVerifFoto.Visible = False
            codautos.Visible = False
            SaveFoto.Visible = False
            SaveFirma.Visible = False
            foto2.Visible = False
            foto.Visible = False
            firma2.Visible = False
            btnconf.Visible = False
            Label20.Visible = False
            btnScanDoc.Visible = True
            GroupBox1.Visible = True


        Else
            Me.Text = "Scansione Foto e Firma"
            ' Entry 0 is the placeholder: the photo check refuses it and reads school row index - 1.
            codautos.Items.Add("****")
            ' Rows whose codaut cell is Nothing are skipped, so indexes past the placeholder
            ' follow the added codes, not always the grid rows.
            For riga As Integer = 0 To frmmenu.dAutoscuole.RowCount - 1
                If frmmenu.dAutoscuole.Item("codaut", riga).Value IsNot Nothing Then
                    codautos.Items.Add(frmmenu.dAutoscuole.Item("codaut", riga).Value.ToString)
                End If
            Next
            ' With two or more schools the placeholder stays selected, so the user has to choose
            ' one.
            If codautos.Items.Count > 2 Then
                codautos.SelectedIndex = 0
            Else
                ' The last item is selected: the only school, or the placeholder when there is none.
                codautos.SelectedIndex = codautos.Items.Count - 1

            End If
            ' Default geometry: a 100x100 square and a 100x120 box sharing the origin (62,80),
            ' plus a 135x27 strip at y 280.
            DragRect(2) = New myRect(New RectangleF(62, 80, 100, 100), Color.Red, True)
            DragRect(1) = New myRect(New RectangleF(62, 80, 100, 120), Color.Red, True)
            DragRect(0) = New myRect(New RectangleF(50, 280, 135, 27), Color.Red, True)


            ' InStr returns the match position, and any nonzero value counts as True; a "CARD"
            ' type keeps only the square and shows the CQC photo boxes.
            If InStr(formcallante.tipoiscr.selecteditem, "CARD") Then
                DragRect(1) = New myRect(New RectangleF(0, 0, 0, 0), Color.Red, True)
                DragRect(0) = New myRect(New RectangleF(0, 0, 0, 0), Color.Red, True)
                DragRect(2).RectIsVisible = True
                DragRect(1).RectIsVisible = False
                DragRect(0).RectIsVisible = False
                btnVerifFoto.Visible = False
                FotoCQC2.Visible = True
                FOTOcqc.Visible = True
                Label18.Visible = False
                foto2.Visible = False
                foto2.Visible = False
                firma2.Visible = False
                foto.Visible = False
                firma.Visible = False
                lockf.Visible = False
                Label8.Visible = False
                SaveFirma.Visible = False

            Else
                ' Outside the "CARD" case the square is collapsed and hidden, leaving rectangles 0
                ' and 1 active.
                DragRect(2) = New myRect(New RectangleF(0, 0, 0, 0), Color.Red, True)
                DragRect(2).RectIsVisible = False
            End If

            ' The lock buttons show only when the matching label already holds text.
            If Not fotosi.Text = "" Then
                lock.Visible = True
            End If
            If Not firmasi.Text = "" Then
                lockf.Visible = True
            End If

            inclinazione = 0
            midratio = 0.5
            ' Needs at least three items in RISDPI; with On Error Resume Next a shorter list is
            ' skipped silently and leaves no selection.
            RISDPI.SelectedIndex = 2
            QUALITA.SelectedIndex = 0

        End If

    End Sub


    ''' <summary>
    ''' Builds an 8x8 handle whose right and bottom edges lie one pixel inside the rectangle's
    ''' corner; e.g. (62,80,100,120) gives (153,191,8,8), reaching 161,199 against the corner at
    ''' 162,200.
    ''' </summary>
    Private Sub CalcAdornments(ByVal rettangolo As RectangleF)
        'Piccolo quadrato che serve a ridimensionare dall'angolo in basso a destra
        Adornments(4) = New RectangleF(rettangolo.X + rettangolo.Width - 9, _
                                       rettangolo.Y + rettangolo.Height - 9, _
                                       8, 8)
    End Sub

    ''' <summary>
    ''' Opposite handles share a cursor (0 and 4 diagonal, 1 and 5 vertical, 2 and 6 anti-diagonal,
    ''' 3 and 7 horizontal); any value outside -1 to 7 leaves the cursor unchanged.
    ''' </summary>
    Private Sub SetAdornmentCursor()
        'In base all'ActiveAdornment settiamo il puntatore in maniera appropriata in modo
        'da rendere visibile la dinamica del ridimensionamento'
        Select Case ActiveAdornment
            Case -1 'Nessun adornment'
                Me.Cursor = Cursors.Default
            Case 0, 4 'L'angolo'
                Me.Cursor = Cursors.SizeNWSE
            Case 1, 5 'Lato sopra o sotto'
                Me.Cursor = Cursors.SizeNS
            Case 2, 6 'Angolo'
                Me.Cursor = Cursors.SizeNESW
            Case 3, 7 'Lato sinistro o destro'
                Me.Cursor = Cursors.SizeWE
        End Select
    End Sub


    ''' <summary>
    ''' Any button sets MousePremuto, but only the left button starts an action, chosen from
    ''' MouseInRect and ActiveAdornment as they stand at the moment of the press.
    ''' </summary>
    Private Sub immagine_MouseDown(sender As Object, e As MouseEventArgs) Handles immagine.MouseDown
        On Error Resume Next
        'Check se il mouse è entrato in un rettangolo, in altro caso non facciamo niente'
        MousePremuto = True
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' An active handle takes priority: the press starts a resize even when it also falls
            ' inside the rectangle, and it drags only with no handle under the mouse.
            If MouseInRect And ActiveAdornment = -1 Then
                RectDragging = True
            ElseIf ActiveAdornment <> -1 Then
                RectResizing = True
            End If
            ' Only a left-button press records the position, converted with the form's
            ' PointToScreen.
            MousePos = New Point(e.X, e.Y)
            MousePos = PointToScreen(MousePos)
        End If
    End Sub

End Class
