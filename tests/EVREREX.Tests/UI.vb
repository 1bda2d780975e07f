' Test helper: runs the program's forms on one UI thread, answers its modal message boxes
' (msgOK/msgErr/msgWarn/msgQA/MsgBox) and scripted dialogs, and lets a test read what they said.
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

Public Module UI
    Private host As Control
    Private ReadOnly ready As New ManualResetEvent(False)
    Private WithEvents watcher As System.Windows.Forms.Timer
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly scripts As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    ''' <summary>The texts of the message boxes shown so far.</summary>
    Public ReadOnly Said As New List(Of String)
    ''' <summary>An exception the program's message loop did not handle, for the running test to report.</summary>
    Private unhandled As Exception

    ''' <summary>Runs the action on the UI thread and waits for it; its exception is the test's.</summary>
    Public Sub Run(ByVal action As Action)
        If host Is Nothing Then App.Main()
        Dim err As ExceptionDispatchInfo = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              err = ExceptionDispatchInfo.Capture(ex)
                                          End Try
                                      End Sub))
        If err IsNot Nothing Then err.Throw()
        Dim loose = Threading.Interlocked.Exchange(unhandled, Nothing)
        If loose IsNot Nothing Then ExceptionDispatchInfo.Capture(loose).Throw()
    End Sub

    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>The next message box is answered with this result (Yes when none is queued).</summary>
    Public Sub Answer(ByVal result As DialogResult)
        SyncLock answers
            answers.Enqueue(result)
        End SyncLock
    End Sub

    ''' <summary>When a form of type T next shows, the script runs on it once.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal script As Action(Of T))
        SyncLock scripts
            scripts.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) script(DirectCast(f, T))))
        End SyncLock
    End Sub

    ''' <summary>The last message box text, or "" when none was shown.</summary>
    Public Function LastSaid() As String
        SyncLock Said
            Return If(Said.Count = 0, "", Said(Said.Count - 1))
        End SyncLock
    End Function

    Public Sub ClearSaid()
        SyncLock Said
            Said.Clear()
        End SyncLock
    End Sub

    ''' <summary>Lets the UI thread handle its pending messages for a while.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 100)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Run(Sub() Application.DoEvents())
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Starts the UI thread running the program's message loop on its main form.</summary>
    Public Sub Start(ByVal mainForm As Func(Of Form))
        Dim t As New Thread(Sub()
                                host = New Control()
                                host.CreateControl()
                                Dim h = host.Handle
                                watcher = New System.Windows.Forms.Timer With {.Interval = 30}
                                watcher.Start()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                AddHandler Application.ThreadException, Sub(sender, e) unhandled = e.Exception
                                ready.Set()
                                Application.Run(mainForm())
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    Private Sub watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watcher.Tick
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            open.Add(f)
        Next
        For Each f In open
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                SyncLock Said
                    Said.Add(CStr(text))
                End SyncLock
                Dim result = DialogResult.Yes
                SyncLock answers
                    If answers.Count > 0 Then result = answers.Dequeue()
                End SyncLock
                f.DialogResult = result
                Continue For
            End If
            Dim script As Action(Of Form) = Nothing
            SyncLock scripts
                Dim i = scripts.FindIndex(Function(s) s.Key.IsInstanceOfType(f))
                If i >= 0 Then
                    script = scripts(i).Value
                    scripts.RemoveAt(i)
                End If
            End SyncLock
            ' Posted, so that a dialog the script opens does not hold up this timer.
            If script IsNot Nothing Then host.BeginInvoke(New MethodInvoker(Sub() script(f)))
        Next
    End Sub
End Module
