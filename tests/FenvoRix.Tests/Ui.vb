Imports System.Reflection
Imports System.Threading

''' <summary>
''' Test helper: runs the program's forms on one UI thread with its own message loop, as the
''' program does; answers modal forms when they show, and closes message boxes, keeping their
''' text in Messages. Actions run from the thread's own loop, not through Control.Invoke, so the
''' program's default form instances (My.Forms) stay the same from one call to the next.
''' </summary>
Public Module Ui
    Private Started As Boolean
    Private UiThread As Thread
    Private Stopping As Boolean
    Private ReadOnly Queue As New System.Collections.Concurrent.ConcurrentQueue(Of Action)
    Private ReadOnly Pending As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button that closes the next message boxes.</summary>
    Public MessageAnswer As DialogResult = DialogResult.OK
    ''' <summary>The folder of the files the tests give the file dialogs.</summary>
    Public ReadOnly Files As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix.Tests")).FullName
    ''' <summary>An empty folder, the one the file dialogs list (the folder last used, which Mono keeps in
    ''' ~/.mono/mwf_config: a saved folder that no longer exists leaves the dialog unanswerable). Mono lists
    ''' it on a thread of its own, so an empty one is listed at once.</summary>
    Private ReadOnly Listed As String = IO.Directory.CreateDirectory(IO.Path.Combine(Files, "listed")).FullName
    Private Dumped As Boolean
    ''' <summary>Pictures given to the dialogs, apart: a dialog listing a picture makes its thumbnail on a
    ''' thread of its own, which ends the process when the dialog closes under it.</summary>
    Public ReadOnly Pictures As String = IO.Directory.CreateDirectory(IO.Path.Combine(Files, "pictures")).FullName

    Private Sub Start()
        If Started Then Return
        Started = True
        If FenvoRix.Configuration.LoginLevel = "" Then FenvoRix.Configuration.LoginLevel = "1" ' logged in: the seeded admin level (db/01-login.sql)
        GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", Listed})
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                ' A control with a handle gives the thread its message queue for the timers.
                                Dim anchor As New Control()
                                anchor.CreateControl()
                                ' Two timers, since a timer does not tick again while its own Tick runs:
                                ' one closes message boxes, the other answers the forms awaited, so the
                                ' boxes that an answer opens are closed too. The loop runs the queued
                                ' actions on this thread itself and keeps its messages flowing.
                                Dim boxes As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler boxes.Tick, AddressOf CloseMessageBoxes
                                boxes.Start()
                                Dim answers As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler answers.Tick, AddressOf AnswerForms
                                answers.Start()
                                ready.Set()
                                Do Until Stopping
                                    Dim queued As Action = Nothing
                                    If Queue.TryDequeue(queued) Then queued()
                                    Application.DoEvents()
                                    Thread.Sleep(10)
                                Loop
                            End Sub)
        UiThread = t
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ' The loop ends before the runner unloads the test domain.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             Stopping = True
                                                             t.Join(5000)
                                                         End Sub
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread and waits for it, modal forms included.</summary>
    Public Sub Run(action As Action)
        Start()
        Dim err As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Queue.Enqueue(Sub()
                          Try
                              action()
                          Catch ex As Exception
                              err = ex
                          End Try
                          done.Set()
                      End Sub)
        If Not done.WaitOne(TimeSpan.FromSeconds(120)) Then
            DumpThreads()
            Throw New TimeoutException("UI action did not finish; forms open: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(o) o.GetType().Name)))
        End If
        If err IsNot Nothing Then Throw New Exception(err.GetType.Name & ": " & err.Message, err)
    End Sub

    ''' <summary>Once, Mono prints every thread's stack (SIGQUIT): what holds the UI thread when it hangs.</summary>
    Private Sub DumpThreads()
        If Dumped Then Return
        Dumped = True
        Process.Start("kill", "-QUIT " & Process.GetCurrentProcess().Id).WaitForExit()
        Thread.Sleep(2000)
    End Sub

    ''' <summary>Runs the function on the UI thread and returns its value.</summary>
    Public Function [Get](Of T)(f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>Once a form of type T shows, runs the action on it (on the UI thread).</summary>
    Public Sub WhenShown(Of T As Form)(action As Action(Of T))
        SyncLock Pending
            Pending.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(DirectCast(f, T))))
        End SyncLock
    End Sub

    ''' <summary>Once Mono's file dialog shows and has listed its folder, types the file name into it and
    ''' clicks Save (or Open). The list is made on a thread of its own, which fails when the dialog
    ''' closes before the list is in.</summary>
    Public Sub AnswerFileDialog(fileName As String)
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        SyncLock Pending
            Pending.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic),
                Sub(f)
                    Dim dialog = f.GetType().GetField("owner", hidden).GetValue(f)
                    Dim vfs = GetType(FileDialog).GetField("vfs", hidden).GetValue(dialog)
                    ' The thread is read again each time: an update of the list starts another.
                    ' A listing still running after 30 s of an empty folder is stuck, and shown.
                    Dim worker = vfs.GetType().GetField("worker", hidden)
                    Dim waited = Stopwatch.StartNew()
                    Do
                        Application.DoEvents()
                        Dim lister = DirectCast(worker.GetValue(vfs), Thread)
                        If lister Is Nothing OrElse Not lister.IsAlive Then Exit Do
                        If waited.Elapsed.TotalSeconds > 30 Then DumpThreads() : Exit Do
                        Thread.Sleep(10)
                    Loop
                    Application.DoEvents()
                    DirectCast(GetType(FileDialog).GetField("fileNameComboBox", hidden).GetValue(dialog), ComboBox).Text = fileName
                    DirectCast(GetType(FileDialog).GetField("openSaveButton", hidden).GetValue(dialog), Button).PerformClick()
                End Sub))
        End SyncLock
    End Sub

    ''' <summary>
    ''' Clicks an export button, answers its save dialog with a new file and gives back the text of the
    ''' file's cells, a line each ("" when nothing was written); the file is removed again.
    ''' </summary>
    Public Function Exported(f As Form, button As String) As String
        If Thread.CurrentThread IsNot UiThread Then Return [Get](Function() Exported(f, button))
        Dim path = IO.Path.Combine(Files, "export-" & Guid.NewGuid.ToString("N") & ".xls")
        AnswerFileDialog(path)
        Click(f, button)
        ' An export refused before its dialog leaves no answer for a later one.
        SyncLock Pending
            Pending.RemoveAll(Function(p) p.Key Is GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic))
        End SyncLock
        If Not IO.File.Exists(path) Then Return ""
        Try
            Using s = IO.File.OpenRead(path)
                Dim sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(s).GetSheetAt(0)
                Return String.Join(vbLf, From r In Enumerable.Range(0, sheet.LastRowNum + 1) Let row = sheet.GetRow(r) Where row IsNot Nothing From c In row.Cells Select text = c.ToString())
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Function

    ''' <summary>The program's default instance of a form (My.Forms), as its screens reach it.</summary>
    Public Function DefaultForm(Of T As Form)() As T
        Dim project = GetType(T).Assembly.GetType("FenvoRix.My.MyProject")
        Dim forms = project.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return DirectCast(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            SyncLock Messages
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            End SyncLock
            f.DialogResult = MessageAnswer
        Next
    End Sub

    Private Sub AnswerForms(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse f.GetType().Name = "MessageBoxForm" Then Continue For
            Dim act As Action(Of Form) = Nothing
            SyncLock Pending
                Dim i = Pending.FindIndex(Function(p) p.Key.IsInstanceOfType(f))
                If i >= 0 Then act = Pending(i).Value : Pending.RemoveAt(i)
            End SyncLock
            If act IsNot Nothing Then act(f)
        Next
    End Sub

    ''' <summary>The control of a form with that name, wherever it sits.</summary>
    Public Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the button of a form with that name, as the user does.</summary>
    Public Sub Click(f As Form, name As String)
        DirectCast(Find(f, name), IButtonControl).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks a button that previews a label report, as the user does; gives back the preview's title
    ''' and page label, and closes it. A preview shown modally is taken while it shows; one shown
    ''' without waiting is still open after the click.
    ''' </summary>
    Public Function Preview(f As Form, button As String) As String
        Return Preview(Sub() Click(f, button))
    End Function

    ''' <summary>The same, for a click made otherwise.</summary>
    Public Function Preview(click As Action) As String
        If Thread.CurrentThread IsNot UiThread Then Return [Get](Function() Preview(click))
        Dim text As String = Nothing
        Dim clicked As Boolean = False
        Dim take = Function()
                       Dim p = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.GetType().Name = "ReportPreviewForm" AndAlso o.Visible)
                       If p Is Nothing Then Return False
                       text = p.Text & " " & p.Controls.OfType(Of ToolStrip)().First().Items.OfType(Of ToolStripLabel)().First().Text
                       p.Close()
                       Return True
                   End Function
        Dim onShown As Action(Of Form) = Nothing
        onShown = Sub(shown)
                      ' Once the click has returned, the watch is spent (a later preview is another's).
                      If clicked Then Return
                      If Not take() Then WhenShown(Of Form)(onShown)
                  End Sub
        WhenShown(Of Form)(onShown)
        Try
            click()
        Finally
            clicked = True
        End Try
        take()
        Return text
    End Function

    ''' <summary>Waits until the condition holds on the UI thread, or fails after the timeout.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not [Get](condition)
            If DateTime.Now > until Then Throw New TimeoutException("condition not met")
            Thread.Sleep(50)
        End While
    End Sub
End Module
