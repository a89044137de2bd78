Imports System.Threading

' The program's forms are default instances shared by all tests: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Set-up shared by the tests: the globals that the menu sets at start and at login, queries on
''' the school's archive (db1001 of db/schema.sql, loaded by .ci/run), and a watcher that closes
''' the modal dialogs a job opens, keeping what they said.
''' </summary>
Public Module TestSupport

    Sub New()
        DialogWatcher.Sorveglia()
    End Sub

    Public Const ConnString As String = "allowuservariables=True;server=localhost;userid=garbeto;password=garbeto;database=db1001;old guids=True"

    ''' <summary>The state after the menu's start and a login of operator 1 at the given level.</summary>
    Public Sub LoginAsOperator(Optional level As Integer = 3)
        ' As on the menu's UI thread (Application.Run), the handlers' continuations come back to this thread
        ' (a test pumps its messages), where the forms' default instances live.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        GarbeTo.modulo.codserver = "localhost"
        GarbeTo.modulo.usserver = "garbeto"
        GarbeTo.modulo.paserver = "garbeto"
        GarbeTo.modulo.strMySqlConn = ConnString
        GarbeTo.modulo.strconncitta = GarbeTo.My.Settings.strconncitta
        GarbeTo.modulo.CoOper = 1
        GarbeTo.modulo.livcooper = level
    End Sub

    ''' <summary>Pumps the form messages until the condition holds (async handlers go on there), at most the given seconds.</summary>
    Public Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 20)
        Dim fine = Now.AddSeconds(secondi)
        While Not condizione() AndAlso Now < fine
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Raises a grid's CellDoubleClick on the given cell, as a double-click of the user does.</summary>
    Public Sub DoppioClic(grid As DataGridView, colonna As Integer, riga As Integer)
        grid.CurrentCell = grid.Item(colonna, riga)
        Dim m = GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(grid, {New DataGridViewCellEventArgs(colonna, riga)})
    End Sub

    ''' <summary>Runs a query on db1001 (parameters @p0, @p1, ...) and returns its rows.</summary>
    Public Function Sql(query As String, ParamArray args As Object()) As DataTable
        Dim dt As New DataTable
        Using conn As New MySqlConnection(ConnString), cmd As New MySqlCommand(query, conn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            Using r = cmd.ExecuteReader()
                dt.Load(r)
            End Using
        End Using
        Return dt
    End Function
End Module

''' <summary>
''' While it lives, closes every modal dialog shown (msgeca, MsgBox, a form opened with
''' ShowDialog; one of another thread on that thread) and records "title|message" for each, in order. Use it around a call that
''' opens dialogs: Using w As New DialogWatcher ... End Using, then look at w.Seen.
''' </summary>
Public NotInheritable Class DialogWatcher
    Implements IDisposable

    Private ReadOnly messaggi As New List(Of String)

    ''' <summary>
    ''' What the dialogs said. A dialog still shown is handled first: under Mono a dialog can outlive
    ''' its ShowDialog (a quit message left by a modal form disposed while shown ends the next modal
    ''' loop at once), and the watcher's timer ticks only while this thread pumps.
    ''' </summary>
    Public ReadOnly Property Seen As List(Of String)
        Get
            Dim fine = Now.AddSeconds(2)
            While keepOpen Is Nothing AndAlso Now < fine AndAlso ApertoUnDialogo()
                Application.DoEvents()
                Thread.Sleep(20)
            End While
            Return messaggi
        End Get
    End Property

    Private Shared Function ApertoUnDialogo() As Boolean
        Try
            Return Dialoghi().Count > 0
        Catch
            Return True
        End Try
    End Function

    ''' <summary>The modal dialogs shown now, on any thread.</summary>
    Private Shared Function Dialoghi() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
    End Function

    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 150}
    ''' <summary>Dialogs of other threads handed to their own thread, with the time (handed again a second later if still shown).</summary>
    Private ReadOnly altrove As New Dictionary(Of Form, Date)
    Private ReadOnly keepOpen As Func(Of Form, Boolean)

    ''' <summary>
    ''' A dialog that a test left open with nobody to close it would stop the whole run: the watchdog
    ''' closes any modal dialog still open after 30 seconds and writes what it said.
    ''' </summary>
    Private Shared avviato As Boolean

    Friend Shared Sub Sorveglia()
        If avviato Then Exit Sub
        avviato = True
        Dim visti As New Dictionary(Of Form, Date)
        Dim t As New Thread(Sub()
                                Do
                                    Thread.Sleep(2000)
                                    Try
                                        Dim aperti = Dialoghi()
                                        ' a dialog shown again (msgeca, a default instance) counts from its new showing
                                        For Each f In visti.Keys.Except(aperti).ToList()
                                            visti.Remove(f)
                                        Next
                                        For Each f In aperti
                                            If Not visti.ContainsKey(f) Then visti(f) = Now
                                            If (Now - visti(f)).TotalSeconds > 30 Then
                                                Console.WriteLine("watchdog: closed " & f.Text & "|" & MessageOf(f))
                                                visti.Remove(f)
                                                f.BeginInvoke(New MethodInvoker(Sub() Chiudi(f)))
                                            End If
                                        Next
                                    Catch
                                    End Try
                                Loop
                            End Sub) With {.IsBackground = True}
        t.Start()
    End Sub

    ''' <param name="keepOpen">Dialogs for which it returns True are left open (the test drives them).</param>
    Public Sub New(Optional keepOpen As Func(Of Form, Boolean) = Nothing)
        Sorveglia()
        ' The messages of forms closed just before are handled first.
        Dim fine = Now.AddMilliseconds(200)
        Attendi(Function() Now > fine)
        Me.keepOpen = keepOpen
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f In Dialoghi()
            If Not f.InvokeRequired Then
                Gestisci(f)
            Else
                ' shown by an async handler's continuation on another thread: handled there
                SyncLock altrove
                    If altrove.ContainsKey(f) AndAlso Now < altrove(f).AddSeconds(1) Then Continue For
                    altrove(f) = Now
                End SyncLock
                f.BeginInvoke(New MethodInvoker(Sub() Gestisci(f)))
            End If
        Next
    End Sub

    ''' <summary>On the dialog's own thread: the test drives it, or what it says is kept and it is closed.</summary>
    Private Sub Gestisci(f As Form)
        SyncLock altrove
            altrove.Remove(f)
        End SyncLock
        If Not f.Visible OrElse (keepOpen IsNot Nothing AndAlso keepOpen(f)) Then Exit Sub
        SyncLock messaggi
            messaggi.Add(f.Text & "|" & MessageOf(f))
        End SyncLock
        Chiudi(f)
    End Sub

    ''' <summary>
    ''' Closes a modal dialog. Mono ignores Close while another modal form is the active window, so a
    ''' dialog still shown after it is ended as its Cancel ends it; else the run would wait for ever.
    ''' </summary>
    Private Shared Sub Chiudi(f As Form)
        f.Close()
        If f.Visible Then f.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>The text of a dialog: msgeca's avviso, or the labels of a message box.</summary>
    Public Shared Function MessageOf(f As Form) As String
        Dim avviso = f.Controls.Find("avviso", True)
        If avviso.Length > 0 Then Return avviso(0).Text
        ' Mono's MessageBox draws its text itself and keeps it in a field.
        Dim testo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If testo IsNot Nothing Then Return CStr(testo.GetValue(f))
        Return String.Join(" ", AllControls(f).Select(Function(c) c.Text).Where(Function(t) t <> ""))
    End Function

    Private Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
