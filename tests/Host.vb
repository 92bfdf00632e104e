Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's windows as the start command does: one UI thread, the browser-engine
''' stand-in, the shutdown stand-in first on PATH and the Internet zone key that Windows has.
''' </summary>
Friend Module Host
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    Private Sub Start()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3").Close()
        uiThread = New Thread(Sub()
                                  For Each action In work.GetConsumingEnumerable()
                                      action()
                                  Next
                              End Sub) With {.IsBackground = True}
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
    End Sub

    ''' <summary>Runs a test's body on the UI thread and rethrows what it throws.</summary>
    Public Sub OnUi(body As Action)
        SyncLock work
            If uiThread Is Nothing Then Start()
        End SyncLock
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the windows handle what is queued for them.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 100)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Clicks a control as the user does: its Click event runs its handlers.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Pump(20)
    End Sub

    Public Function OpenForms(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    Public Sub CloseAll(Of T As Form)()
        For Each form In OpenForms(Of T)()
            form.Close()
        Next
        Pump(20)
    End Sub

    ''' <summary>
    ''' Answers the next dialog (an InputBox or a MessageBox) as the user does: types the text,
    ''' if any, and clicks the button.
    ''' </summary>
    Public Sub Answer(button As String, Optional text As String = Nothing)
        Dim answerer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler answerer.Tick, Sub()
                                      Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                      If dialog Is Nothing Then Return
                                      answerer.Dispose()
                                      If text IsNot Nothing Then dialog.Controls.OfType(Of TextBox)().Single().Text = text
                                      dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                                  End Sub
        answerer.Start()
    End Sub

    ''' <summary>Fun Wide Web, opened and started as its opener does.</summary>
    Public Function OpenBrowser() As WideOpen
        SharedMod.ShowWideOpen()
        Pump(300)
        Return OpenForms(Of WideOpen)().Single()
    End Function

    ''' <summary>What the managed stand-ins write to standard output while the action runs.</summary>
    Public Function Output(action As Action) As String
        Dim before As TextWriter = Console.Out
        Dim text As New StringWriter()
        Console.SetOut(text)
        Try
            action()
        Finally
            Console.SetOut(before)
        End Try
        Return text.ToString()
    End Function

    Private Declare Function dup Lib "libc" (fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (oldFd As Integer, newFd As Integer) As Integer
    Private Declare Function close Lib "libc" (fd As Integer) As Integer

    ''' <summary>
    ''' What native stand-ins and commands write to a file descriptor (1: standard output,
    ''' 2: standard error) while the action runs.
    ''' </summary>
    Public Function NativeOutput(descriptor As Integer, action As Action) As String
        Dim file As String = Path.GetTempFileName()
        Dim saved As Integer = dup(descriptor)
        Using capture As New FileStream(file, FileMode.Create)
            dup2(capture.SafeFileHandle.DangerousGetHandle().ToInt32(), descriptor)
            Try
                action()
            Finally
                dup2(saved, descriptor)
                close(saved)
            End Try
        End Using
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function
End Module
