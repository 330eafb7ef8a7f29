Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test steps on one UI thread with its own message loop, the way the program runs, and
''' answers the modal dialogs and message boxes the program opens.
''' </summary>
Public Module Ui
    Private host As Form

    ' Started on first use, not in a type initializer: the new thread must not wait on this module's initialisation.
    Private Sub StartThread()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim f As Form = Nothing
        Dim failed As Exception = Nothing
        ' Without a display the window system throws here; the tests then fail instead of waiting.
        Dim t As New Thread(Sub()
                                Try
                                    f = New Form
                                    Dim h = f.Handle
                                Catch ex As Exception
                                    failed = ex
                                End Try
                                ready.Set()
                                If failed Is Nothing Then Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        If failed IsNot Nothing Then Throw New InvalidOperationException("no window system: " & failed.Message, failed)
        host = f
        ' A message box that no test answers is closed after a while, so a test fails instead of hanging.
        host.Invoke(Sub()
                        Dim firstSeen As New Dictionary(Of Form, Date)
                        Dim watchdog As New System.Windows.Forms.Timer With {.Interval = 1000}
                        AddHandler watchdog.Tick, Sub()
                                                      For Each box In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
                                                          If Not firstSeen.ContainsKey(box) Then firstSeen(box) = Date.Now
                                                          If Date.Now - firstSeen(box) > TimeSpan.FromSeconds(10) Then box.BeginInvoke(New Action(AddressOf box.Close))
                                                      Next
                                                  End Sub
                        watchdog.Start()
                    End Sub)
    End Sub

    ''' <summary>Runs action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        StartThread()
        Dim err As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    Public Function [Get](Of T)(f As Func(Of T)) As T
        Dim r As T
        Run(Sub() r = f())
        Return r
    End Function

    ''' <summary>
    ''' Once a window whose type name is typeName (or a message box, for "MessageBoxForm") opens,
    ''' runs answer on it. Call before the step that opens it.
    ''' </summary>
    Public Sub OnDialog(typeName As String, answer As Action(Of Form))
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 50}
        pending.Add(tmr)
        ' A window that was answered and hidden (a closed default instance, a dialog kept by its
        ' component) may be shown again; it is then a new window to answer.
        answered.RemoveWhere(Function(x) Not x.Visible)
        AddHandler tmr.Tick, Sub()
                                 answered.RemoveWhere(Function(x) Not x.Visible)
                                 For Each f As Form In Application.OpenForms
                                     If f.GetType().Name = typeName AndAlso f.Visible AndAlso answered.Add(f) Then
                                         tmr.Dispose()
                                         answer(f)
                                         Return
                                     End If
                                 Next
                             End Sub
        tmr.Start()
    End Sub

    Private ReadOnly pending As New List(Of System.Windows.Forms.Timer)
    Private ReadOnly answered As New HashSet(Of Form)

    ''' <summary>Forgets the answers still waiting for a window, so they cannot answer a later one.</summary>
    Public Sub ClearDialogs()
        For Each t In pending
            t.Dispose()
        Next
        pending.Clear()
    End Sub

    ''' <summary>Clicks the button named name inside root, answering what it opens; then forgets unused answers.</summary>
    Public Sub Click(root As Control, name As String, ParamArray answers() As Action)
        Run(Sub()
                For Each a In answers
                    a()
                Next
                Ctl(Of Button)(root, name).PerformClick()
                ClearDialogs()
            End Sub)
        Pump()
    End Sub

    ''' <summary>Answers the next message box with the button whose text starts with one of texts; returns its message.</summary>
    Public Sub AnswerBox(Optional button As String = "OK", Optional seen As List(Of String) = Nothing)
        OnDialog("MessageBoxForm", Sub(f)
                                       seen?.Add(String.Join(" ", AllTexts(f)))
                                       For Each b In AllControls(f).OfType(Of Button)()
                                           If b.Text.Replace("&", "") = button Then b.PerformClick() : Return
                                       Next
                                       f.Close()
                                   End Sub)
    End Sub

    ''' <summary>Answers the next open or save file dialog with path.</summary>
    Public Sub AnswerFile(path As String)
        OnDialog("DialogForm", Sub(f)
                                   Dim name = AllControls(f).OfType(Of ComboBox).Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First()
                                   name.Text = path
                                   AllControls(f).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                               End Sub)
    End Sub

    ''' <summary>The control named name inside root, not inside a page or control that root hosts.</summary>
    Public Function Ctl(Of T As Control)(root As Control, name As String) As T
        Dim found = root.Controls.Find(name, True)
        Return CType(If(found.FirstOrDefault(Function(c) OwnControl(root, c)), found(0)), T)
    End Function

    ' c belongs to root itself: no other window or user control stands between them.
    Private Function OwnControl(root As Control, c As Control) As Boolean
        Dim p = c.Parent
        While p IsNot Nothing AndAlso p IsNot root
            If TypeOf p Is UserControl OrElse TypeOf p Is Form Then Return False
            p = p.Parent
        End While
        Return p Is root
    End Function

    Public Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each child As Control In c.Controls
            Yield child
            For Each g In AllControls(child)
                Yield g
            Next
        Next
    End Function

    ' A message box draws its text; Mono keeps it in a field of the box.
    Private Function AllTexts(f As Form) As IEnumerable(Of String)
        Dim fields = f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
        Return {f.Text}.Concat(fields).Concat(AllControls(f).Select(Function(c) c.Text))
    End Function

    ''' <summary>Raises a control's protected On… event method, as the user's click, double-click, cell click or drag would.</summary>
    Public Sub Raise(c As Control, method As String, Optional e As EventArgs = Nothing)
        c.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Delivers a drag of data to target the way Windows Forms does once the pointer is over it:
    ''' enter, over, and the drop if the target chose an effect. Returns that effect.
    ''' </summary>
    Public Function Drop(target As Control, data As Object, allowed As DragDropEffects) As DragDropEffects
        Dim e As New DragEventArgs(New DataObject(data), 1, 0, 0, allowed, DragDropEffects.None)
        Raise(target, "OnDragEnter", e)
        Raise(target, "OnDragOver", e)
        If e.Effect <> DragDropEffects.None Then Raise(target, "OnDragDrop", e)
        Return e.Effect
    End Function

    ''' <summary>The control as it draws itself on screen.</summary>
    Public Function Shown(c As Control) As Bitmap
        Dim b As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(b, New Rectangle(Point.Empty, c.Size))
        Return b
    End Function

    ''' <summary>How many dark pixels (text, lines) the control draws.</summary>
    Public Function Ink(c As Control) As Integer
        Using b = Shown(c)
            Return Enumerable.Range(0, b.Width * b.Height).Count(Function(i) b.GetPixel(i Mod b.Width, i \ b.Width).GetBrightness() < 0.5)
        End Using
    End Function

    ''' <summary>A TCP port on 127.0.0.1 that nothing listens on now.</summary>
    Public Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim p = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    ''' <summary>Waits on the UI thread's messages until cond holds.</summary>
    Public Sub WaitFor(cond As Func(Of Boolean), Optional ms As Integer = 5000)
        Dim until = Date.Now.AddMilliseconds(ms)
        While Not [Get](cond)
            If Date.Now > until Then Throw New TimeoutException()
            Pump(100)
        End While
    End Sub

    ''' <summary>Lets the UI thread process pending messages for ms milliseconds.</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(ms)
        While Date.Now < until
            Run(Sub() Application.DoEvents())
            Thread.Sleep(20)
        End While
    End Sub
End Module
