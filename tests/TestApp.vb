' Shared test harness: starts GartaZo's main window as the program does, on a data folder of the
' test's own, and answers its modal windows.
'
' How to use:
'   Dim folder = TestApp.StartMain()          ' fresh temp data folder; StartMain(folder) reuses one
'   TestApp.Run(Sub() TestApp.M.tmiClass1.PerformClick())
'   Dim n = TestApp.Run(Function() TestApp.M.SelectedClass)
'   TestApp.Restart()                          ' close (FormClosed saves) and start again, same folder
'   TestApp.CloseMain()
' - Every form lives on ONE UI thread owned by this module, and My.Forms default instances belong to
'   the thread that made them: touch main (TestApp.M) and all other forms only inside Run(...).
' - StartMain sets main.CD (the data folder) on the new main before it is shown, so Load uses the
'   test's folder and never the remembered one (GetSetting "GartaZo", "Start", "DataFolder", shared
'   by every process of the user: only DataFolders' OK writes it; a test that presses it puts the
'   old value back itself). The test data is unlicensed: only class 0 can be chosen.
' - Modal windows (MsgBox, ShowDialog) are answered by a timer on the UI thread.
'   TestApp.Answer(Sub(f) ...) queues a handler for the next modal window of any kind (f is the
'   Form, e.g. CType(f, GartaZo.InstallKey); TestApp.Press(f, "Yes") clicks a button by its text,
'   also in a MsgBox). A window with no queued handler, or still open after its handler, is closed
'   (a MsgBox gets OK, else No, else Cancel). TestApp.Dialogs records each modal window seen: a
'   MsgBox as its message text, a form as "FormName: " and the text of its labels.
' - TestApp.Wait(ms) lets the UI loop run (timers tick). TestApp.Errors lists exceptions thrown on
'   the UI thread outside Run (in timer ticks or event handlers).

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestApp
    Public ReadOnly Dialogs As New List(Of String)
    Public ReadOnly Errors As New List(Of String)
    Public Folder As String
    Private ReadOnly Handlers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New Dictionary(Of Form, Date)
    Private Pump As Control
    Private Closer As Timer
    Private ReadOnly Made As New List(Of String)

    ''' <summary>The program's main window (the My.Forms default instance); use inside Run only.</summary>
    Public ReadOnly Property M As GartaZo.main
        Get
            Return GartaZo.My.MyProject.Forms.main
        End Get
    End Property

    Public Function StartMain(Optional dataFolder As String = Nothing) As String
        StartUi()
        CloseMain()
        If dataFolder Is Nothing Then
            RemoveFolders()
            dataFolder = Path.Combine(Path.GetTempPath(), "GartaZoTest-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(dataFolder)
            Made.Add(dataFolder)
        End If
        Folder = dataFolder
        Dialogs.Clear()
        Errors.Clear()
        Run(Sub()
                M.CD = dataFolder
                M.Show()
                Application.DoEvents()
            End Sub)
        Return dataFolder
    End Function

    Public Sub Restart()
        StartMain(Folder)
    End Sub

    ''' <summary>Closes every window (main's FormClosed saves).</summary>
    Public Sub CloseMain()
        If Pump Is Nothing Then Return
        Run(Sub()
                Dim forms As New List(Of Form)
                For Each f As Form In Application.OpenForms
                    forms.Add(f)
                Next
                For Each f In forms
                    f.Close()
                    ' Mono may dispose a closed form later; My.Forms must make a new main at once
                    If Not f.IsDisposed Then f.Dispose()
                Next
            End Sub)
    End Sub

    Public Sub Run(action As Action)
        Pump.Invoke(action)
    End Sub

    Public Function Run(Of T)(f As Func(Of T)) As T
        Return CType(Pump.Invoke(f), T)
    End Function

    Public Sub Answer(handler As Action(Of Form))
        SyncLock Handlers
            Handlers.Enqueue(handler)
        End SyncLock
    End Sub

    Public Sub Wait(ms As Integer)
        Threading.Thread.Sleep(ms)
        Run(Sub() Application.DoEvents())
    End Sub

    Private Sub StartUi()
        If Pump IsNot Nothing Then Return
        Dim ready As New Threading.ManualResetEvent(False)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(s, ev) RemoveFolders()
        Dim ui As New Threading.Thread(
            Sub()
                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                AddHandler Application.ThreadException, Sub(s, ev) Errors.Add(ev.Exception.ToString())
                Pump = New Control()
                Pump.CreateControl()
                Dim h = Pump.Handle
                Closer = New Timer() With {.Interval = 100}
                AddHandler Closer.Tick, AddressOf AnswerModal
                Closer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ready.WaitOne()
    End Sub

    Private Sub RemoveFolders()
        For Each d In Made
            Try
                Directory.Delete(d, True)
            Catch
            End Try
        Next
        Made.Clear()
    End Sub


    ''' <summary>Finds the topmost modal window, records its text and answers or closes it.</summary>
    Private Sub AnswerModal(sender As Object, e As EventArgs)
        Dim top As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then top = f
        Next
        For Each f In Handled.Keys.ToList()
            If Not (f.Visible AndAlso f.Modal) Then Handled.Remove(f)
        Next
        If top Is Nothing Then Return
        If Handled.ContainsKey(top) Then
            ' its handler is still running (or left it open): close it after a while
            If (Date.Now - Handled(top)).TotalMilliseconds < 500 Then Return
            Handled.Remove(top)
            CloseModal(top)
            Return
        End If
        Dialogs.Add(TextOf(top))
        Dim handler As Action(Of Form) = Nothing
        SyncLock Handlers
            If Handlers.Count > 0 Then handler = Handlers.Dequeue()
        End SyncLock
        If handler Is Nothing Then
            CloseModal(top)
        Else
            Handled(top) = Date.Now
            Dim target = top
            ' run it from the message loop, so a MsgBox it opens is answered too
            top.BeginInvoke(Sub() handler(target))
        End If
    End Sub

    ''' <summary>Clicks the button of f whose text is buttonText (a MsgBox's "Yes", a form's "Ok").</summary>
    Public Sub Press(f As Form, buttonText As String)
        For Each b In AllControls(f).OfType(Of Button)()
            If b.Text.Replace("&", "") = buttonText Then
                b.PerformClick()
                Return
            End If
        Next
        Throw New ArgumentException("no button " & buttonText & " in " & f.Name)
    End Sub

    ''' <summary>Answers a file dialog with a full path (its file name box, then Save or Open).</summary>
    Public Function FileDialog(file As String) As Action(Of Form)
        Return Sub(f)
                   AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   AllControls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" Or b.Text.Replace("&", "") = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Whether a modal window seen so far (Dialogs) holds text.</summary>
    Public Function Said(text As String) As Boolean
        Return Dialogs.Any(Function(d) d.Contains(text))
    End Function

    ''' <summary>Raises MouseDown with button on a control, as a press on it does.</summary>
    Public Sub Mouse(c As Control, button As MouseButtons)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(button, 1, 1, 1, 0)})
    End Sub

    ''' <summary>A seat menu item clicked on seat ss.</summary>
    Public Sub OnSeat(ss As Integer, item As Func(Of GartaZo.main, ToolStripItem))
        Run(Sub()
                M.selectedSeat = ss
                item(M).PerformClick()
            End Sub)
    End Sub

    ''' <summary>DtPoints column col of seat ss in class 0.</summary>
    Public Function Points(ss As Integer, col As Integer) As Integer
        Return Run(Function() CInt(M.DtPoints(0).Rows(ss)(col)))
    End Function

    Public Function AllControls(c As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In c.Controls
            all.Add(child)
            all.AddRange(AllControls(child))
        Next
        Return all
    End Function

    Private Function IsMessageBox(f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    Private Sub CloseModal(f As Form)
        If IsMessageBox(f) Then
            For Each choice In {"OK", "No", "Cancel"}
                If AllControls(f).OfType(Of Button)().Any(Function(b) b.Text.Replace("&", "") = choice) Then
                    Press(f, choice)
                    Return
                End If
            Next
        End If
        f.Close()
    End Sub

    Private Function TextOf(f As Form) As String
        If IsMessageBox(f) Then
            Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If field IsNot Nothing Then Return CStr(field.GetValue(f))
        End If
        Dim texts = AllControls(f).OfType(Of Label)().Where(Function(l) l.Text <> "").Select(Function(l) l.Text)
        Return f.Name & ": " & String.Join(" | ", texts)
    End Function
End Module
