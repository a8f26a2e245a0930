Imports System.Reflection
Imports System.Threading
Imports Automatic_Shutdown_N.My

''' <summary>
''' Runs the program as its Sub Main does (My.Application.Run), on a UI thread of its own, so each
''' run has its own My.Application and default form instances. Tests act on that thread through Ui
''' and Answer, raising the controls' events as a user's clicks would.
''' </summary>
Public NotInheritable Class ProgramRun
    Implements IDisposable

    Public Shared ReadOnly Temp As String = Path.GetTempPath()
    Public Shared ReadOnly ShutdownLog As String = Path.Combine(Temp, "shutdown.log")
    Private ReadOnly thread As Thread
    Private marshal As Control
    Friend Forms As MyProject.MyForms
    Friend Program As MyApplication
    Public Failure As Exception

    Public Sub New(Optional autoUpdate As Boolean = False)
        MySettings.Default.auto_update = autoUpdate.ToString()
        Dim ready As New ManualResetEvent(False)
        thread = New Thread(
            Sub()
                marshal = New Control()
                marshal.CreateControl()
                Forms = MyProject.Forms
                Program = MyProject.Application
                ready.Set()
                Try
                    Program.Run(New String() {})
                Catch ex As Exception
                    Failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
        Ui(Sub()
           End Sub)
    End Sub

    Public ReadOnly Property Ended As Boolean
        Get
            Return Not thread.IsAlive
        End Get
    End Property

    ''' <summary>Runs f on the UI thread; a thread that gives no answer in a minute fails the test.</summary>
    Public Function Ui(Of T)(f As Func(Of T)) As T
        Dim running = marshal.BeginInvoke(f)
        If Not running.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("The program's thread did not answer.", Failure)
        Return CType(marshal.EndInvoke(running), T)
    End Function

    Public Sub Ui(a As Action)
        Ui(Function()
               a()
               Return Nothing
           End Function)
    End Sub

    ''' <summary>Waits up to 20 s for a condition, polled from the test thread.</summary>
    Public Shared Sub Wait(done As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(20)
        While Not done()
            If DateTime.Now > until Then Throw New TimeoutException()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Runs a on the UI thread. If it, or a message that follows within two seconds, raises a
    ''' message box, closes the box with the given result and returns its text; else Nothing.
    ''' </summary>
    Public Function Answer(a As Action, Optional result As DialogResult = DialogResult.OK) As String
        Dim running = marshal.BeginInvoke(a)
        Dim text As String = Nothing
        Dim quiet As DateTime = DateTime.MaxValue
        Wait(Function()
                 text = Ui(Function()
                               Dim box = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                               If box Is Nothing Then Return Nothing
                               box.DialogResult = result
                               Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                           End Function)
                 If text IsNot Nothing Then Return True
                 If running.IsCompleted AndAlso quiet = DateTime.MaxValue Then quiet = DateTime.Now.AddSeconds(2)
                 Return DateTime.Now > quiet
             End Function)
        marshal.EndInvoke(running)
        ' Once the box is gone, a call to the UI thread runs after the handler that raised it.
        Wait(Function() Ui(Function() Not System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = "MessageBoxForm")))
        Ui(Sub()
           End Sub)
        Return text
    End Function

    ''' <summary>Raises a control's protected On... event method, as Windows Forms does for input.</summary>
    Public Shared Sub Raise(target As Object, method As String, Optional args As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    Public Shared Sub Click(target As Control)
        Raise(target, "OnClick")
    End Sub

    Public Shared Sub Follow(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>The stand-in shutdown command's log, once it holds at least count lines.</summary>
    Public Shared Function Log(count As Integer) As String()
        Wait(Function() File.Exists(ShutdownLog) AndAlso File.ReadAllLines(ShutdownLog).Length >= count)
        Return File.ReadAllLines(ShutdownLog)
    End Function

    Public Shared Function TempFile(name As String) As String
        Return File.ReadAllText(Path.Combine(Temp, name))
    End Function

    ''' <summary>The Run entry the program writes under its product name.</summary>
    Public Shared Function RunEntry() As Object
        Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("AutomaticShutdownN")
    End Function

    ''' <summary>
    ''' Disposes the run's other windows (Mono lists every thread's forms in OpenForms and its modal
    ''' loops act on them all), closes Main as its close buttons do, and clears the run's files.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If thread.IsAlive Then
            ' A dialog closed from a timer ends its modal loop at the next message; disposed before
            ' that, Mono's loop would wait for a quit message that never comes.
            Wait(Function() Ui(Function() Not System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal)))
            Ui(Sub()
                   For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(o) Not o.InvokeRequired AndAlso o IsNot Forms.Main).ToArray()
                       f.Dispose()
                   Next
                   Forms.Main.Close()
               End Sub)
        End If
        ' After a message box raised from a timer or WndProc, Mono's thread loop can miss Main's
        ' closing when other runs' forms were about; then the run's thread is ended directly.
        If Not thread.Join(3000) Then marshal.BeginInvoke(New Action(AddressOf System.Windows.Forms.Application.ExitThread))
        If Not thread.Join(20000) Then Throw New TimeoutException()
        For Each name In Directory.GetFiles(Temp, "ASG2_*").Concat({ShutdownLog})
            File.Delete(name)
        Next
    End Sub
End Class
